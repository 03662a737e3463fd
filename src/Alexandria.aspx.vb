' When the page loads, it sets fixed transaction values on an Alexandria object, builds its print
' and shows it in rptViewer. If any step throws, it hides the toolbar and viewer and shows the
' exception message in lblResult instead.
Partial Public Class WebForm1
    Inherits System.Web.UI.Page

    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            Dim rptAlexandria As New PO.Transaction.Alexandria
            rptAlexandria.TransactionSeries = "PO"
            rptAlexandria.TransactionDate = "2015-11-05 00:00:00.000"
            rptAlexandria.TransactionNumber = 10
            rptAlexandria.StoreCode = 1
            rptAlexandria.IsPending = False
            rptAlexandria.Type = "POCopy"

            rptAlexandria.FilePath = "D:\Projects\Web\Shared\eShopaid\eShopaidPOPrint2\Alexandria\Alexandria"

            ' CreatePrint is called only after every property above has been set.
            rptViewer.Report = rptAlexandria.CreatePrint()

        Catch ex As Exception
            ReportToolbar1.Visible = False
            rptViewer.Visible = False
            lblResult.Visible = True
            lblResult.InnerText = ex.Message
        End Try
    End Sub

End Class
