Imports Fennoren.PO.Transaction

Public Class AlexandriaTests

    Private Shared Function Print(ByVal number As Integer, ByVal pending As Boolean, ByVal type As String) As Fennoren.RPO4Alexandria
        Dim po As New Alexandria With {.TransactionSeries = "PO", .TransactionDate = #11/5/2015#, .TransactionNumber = number,
                                       .StoreCode = 1, .IsPending = pending, .Type = type, .FilePath = "C:\Client"}
        Return po.CreatePrint()
    End Function

    <Fact>
    Public Sub CreatePrintFillsTheReportFromAPostedOrder()
        PutPurchaseOrder(9001, False)
        Dim report = Print(9001, False, "PO")

        Assert.Equal("Delta Paper Supply" & vbCrLf & "4 Mill Street", report.lblSupplierDetails.Text)
        Assert.Equal("Mona Said", report.lblAttention.Text)
        Assert.Equal("2015-11-05", report.cellPODate.Text)
        Assert.Equal("9001", report.cellPONumber.Text)
        Assert.Equal("REF-9001", report.XrTableCell17.Text)
        Assert.Equal("Alexandria Home", report.lblStoreBrand.Text)
        Assert.Equal("12 Harbour Road", report.lblStoreDetails.Text)
        Assert.Equal("C:\Client\logo.jpg", report.pbxClientLogo.ImageUrl)
        Assert.Equal("Purchase Order", report.CellTitle.Text)
        Dim lines = DirectCast(report.DataSource, DataTable).Rows.Cast(Of DataRow)()
        Assert.Equal({"Copy paper", "Box files"}, lines.Select(Function(line) line("description")))
        Assert.Equal({85D, 18D}, lines.Select(Function(line) line("amount")))
        Assert.Equal("103.00", report.cellInvVal.Text)
    End Sub

    <Fact>
    Public Sub PendingOrderIsFoundOnlyWhenIsPendingElseItIsMissing()
        PutPurchaseOrder(9002, True)

        Dim missing = Assert.ThrowsAny(Of Exception)(Function() Print(9002, False, "PO"))
        Assert.Equal("Purchase order PO no. 9002 of 2015-11-05, store 1, was not found.", missing.Message)
        Assert.Equal("9002", Print(9002, True, "PO").cellPONumber.Text)
    End Sub

    <Fact>
    Public Sub POCopyMarksTheTitle()
        PutPurchaseOrder(9003, False)
        Assert.Equal("Purchase Order (Copy)", Print(9003, False, "POCopy").CellTitle.Text)
    End Sub

End Class
