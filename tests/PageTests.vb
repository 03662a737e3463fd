Imports System.Net

''' <summary>Asks the page from the host that run.sh starts.</summary>
Public Class PageTests

    Private Shared Function Page() As String
        Return New WebClient().DownloadString("http://127.0.0.1:8080/Alexandria.aspx")
    End Function

    <Fact>
    Public Sub PageShowsItsPurchaseOrderElseTheMessage()
        PutPurchaseOrder(10, False)
        Dim html = Page()
        Assert.Contains("Delta Paper Supply", html)
        Assert.Contains("Copy paper", html)
        Assert.Contains("Box files", html)
        Assert.Contains("103.00", html)

        DeletePurchaseOrder(10)
        html = Page()
        Assert.Contains("Purchase order PO no. 10 of 2015-11-05, store 1, was not found.", html)
        Assert.DoesNotContain("rptViewer", html)
        Assert.DoesNotContain("ReportToolbar1", html)
    End Sub

End Class
