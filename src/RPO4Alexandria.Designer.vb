<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class RPO4Alexandria
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Print Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Print Designer
    'It can be modified using the Print Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RPO4Alexandria))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable
        Me.tblDetails = New DevExpress.XtraReports.UI.XRTableRow
        Me.cellAltProdCode = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellDesc = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellQty = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellUM = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellRate = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellAmt = New DevExpress.XtraReports.UI.XRTableCell
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblAttention = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.lblSupplierDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInvoiceDate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPODate = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellPONumber = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell33 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.CellTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.pbxClientLogo = New DevExpress.XtraReports.UI.XRPictureBox
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.lblStoreBrand = New DevExpress.XtraReports.UI.XRLabel
        Me.lblStoreDetails = New DevExpress.XtraReports.UI.XRLabel
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand
        Me.XrTable7 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        Me.lblApproved = New DevExpress.XtraReports.UI.XRLabel
        Me.lblTerms = New DevExpress.XtraReports.UI.XRRichText
        Me.tblFooter1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.cellInvVal = New DevExpress.XtraReports.UI.XRTableCell
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tblFooter1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5})
        Me.Detail.Height = 20
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 100.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable5
        '
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.Location = New System.Drawing.Point(0, 0)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.tblDetails})
        Me.XrTable5.Size = New System.Drawing.Size(808, 20)
        Me.XrTable5.StylePriority.UseFont = False
        '
        'tblDetails
        '
        Me.tblDetails.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.cellAltProdCode, Me.cellDesc, Me.cellQty, Me.cellUM, Me.cellRate, Me.cellAmt})
        Me.tblDetails.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDetails.Name = "tblDetails"
        Me.tblDetails.Size = New System.Drawing.Size(808, 20)
        Me.tblDetails.StylePriority.UseFont = False
        Me.tblDetails.StylePriority.UseTextAlignment = False
        Me.tblDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'cellAltProdCode
        '
        Me.cellAltProdCode.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellAltProdCode.Location = New System.Drawing.Point(0, 0)
        Me.cellAltProdCode.Name = "cellAltProdCode"
        Me.cellAltProdCode.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAltProdCode.Size = New System.Drawing.Size(117, 20)
        Me.cellAltProdCode.StylePriority.UseBorders = False
        Me.cellAltProdCode.StylePriority.UseTextAlignment = False
        Me.cellAltProdCode.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellDesc
        '
        Me.cellDesc.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellDesc.Location = New System.Drawing.Point(117, 0)
        Me.cellDesc.Name = "cellDesc"
        Me.cellDesc.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellDesc.Size = New System.Drawing.Size(375, 20)
        Me.cellDesc.StylePriority.UseBorders = False
        Me.cellDesc.StylePriority.UseTextAlignment = False
        Me.cellDesc.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellQty
        '
        Me.cellQty.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellQty.Location = New System.Drawing.Point(492, 0)
        Me.cellQty.Name = "cellQty"
        Me.cellQty.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellQty.Size = New System.Drawing.Size(66, 20)
        Me.cellQty.StylePriority.UseBorders = False
        Me.cellQty.StylePriority.UseTextAlignment = False
        Me.cellQty.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellUM
        '
        Me.cellUM.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.cellUM.Location = New System.Drawing.Point(558, 0)
        Me.cellUM.Name = "cellUM"
        Me.cellUM.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellUM.Size = New System.Drawing.Size(84, 20)
        Me.cellUM.StylePriority.UseBorders = False
        Me.cellUM.StylePriority.UseTextAlignment = False
        Me.cellUM.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellRate
        '
        Me.cellRate.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.cellRate.Location = New System.Drawing.Point(642, 0)
        Me.cellRate.Name = "cellRate"
        Me.cellRate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellRate.Size = New System.Drawing.Size(83, 20)
        Me.cellRate.StylePriority.UseBorders = False
        Me.cellRate.StylePriority.UseTextAlignment = False
        Me.cellRate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'cellAmt
        '
        Me.cellAmt.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.cellAmt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellAmt.Location = New System.Drawing.Point(725, 0)
        Me.cellAmt.Name = "cellAmt"
        Me.cellAmt.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellAmt.Size = New System.Drawing.Size(83, 20)
        Me.cellAmt.StylePriority.UseBorders = False
        Me.cellAmt.StylePriority.UseFont = False
        Me.cellAmt.StylePriority.UseTextAlignment = False
        Me.cellAmt.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable4, Me.XrTable1})
        Me.ReportHeader.Height = 242
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTable3
        '
        Me.XrTable3.Location = New System.Drawing.Point(0, 100)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable3.Size = New System.Drawing.Size(808, 117)
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6, Me.XrTableCell8})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Size = New System.Drawing.Size(808, 117)
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblAttention, Me.XrLabel2, Me.lblSupplierDetails, Me.XrLabel1})
        Me.XrTableCell6.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.Size = New System.Drawing.Size(400, 117)
        Me.XrTableCell6.StylePriority.UseBorders = False
        '
        'lblAttention
        '
        Me.lblAttention.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblAttention.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAttention.Location = New System.Drawing.Point(125, 92)
        Me.lblAttention.Name = "lblAttention"
        Me.lblAttention.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblAttention.Size = New System.Drawing.Size(217, 19)
        Me.lblAttention.StylePriority.UseBorders = False
        Me.lblAttention.StylePriority.UseFont = False
        Me.lblAttention.StylePriority.UseTextAlignment = False
        Me.lblAttention.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.Location = New System.Drawing.Point(16, 92)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.Size = New System.Drawing.Size(107, 19)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Attention:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblSupplierDetails
        '
        Me.lblSupplierDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblSupplierDetails.Location = New System.Drawing.Point(33, 33)
        Me.lblSupplierDetails.Name = "lblSupplierDetails"
        Me.lblSupplierDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblSupplierDetails.Size = New System.Drawing.Size(325, 58)
        Me.lblSupplierDetails.StylePriority.UseBorders = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.Location = New System.Drawing.Point(16, 8)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.Size = New System.Drawing.Size(182, 25)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Vendor:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableCell8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.XrTableCell8.Location = New System.Drawing.Point(400, 0)
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.Size = New System.Drawing.Size(408, 117)
        Me.XrTableCell8.StylePriority.UseBorders = False
        '
        'XrTable2
        '
        Me.XrTable2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable2.Location = New System.Drawing.Point(183, 8)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6, Me.XrTableRow8, Me.XrTableRow12, Me.XrTableRow11})
        Me.XrTable2.Size = New System.Drawing.Size(183, 88)
        Me.XrTable2.StylePriority.UseBorders = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.cellInvoiceDate})
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Size = New System.Drawing.Size(183, 22)
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Size = New System.Drawing.Size(88, 22)
        '
        'cellInvoiceDate
        '
        Me.cellInvoiceDate.Location = New System.Drawing.Point(88, 0)
        Me.cellInvoiceDate.Name = "cellInvoiceDate"
        Me.cellInvoiceDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvoiceDate.Size = New System.Drawing.Size(95, 22)
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell10, Me.cellPODate})
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Size = New System.Drawing.Size(183, 22)
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.Size = New System.Drawing.Size(88, 22)
        Me.XrTableCell10.Text = "Date:"
        '
        'cellPODate
        '
        Me.cellPODate.Location = New System.Drawing.Point(88, 0)
        Me.cellPODate.Name = "cellPODate"
        Me.cellPODate.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPODate.Size = New System.Drawing.Size(95, 22)
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell20, Me.cellPONumber})
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Size = New System.Drawing.Size(183, 22)
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.Size = New System.Drawing.Size(88, 22)
        Me.XrTableCell20.Text = "P.O.No:"
        '
        'cellPONumber
        '
        Me.cellPONumber.Location = New System.Drawing.Point(88, 0)
        Me.cellPONumber.Name = "cellPONumber"
        Me.cellPONumber.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellPONumber.Size = New System.Drawing.Size(95, 22)
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell16, Me.XrTableCell17})
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Size = New System.Drawing.Size(183, 22)
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.Size = New System.Drawing.Size(88, 22)
        Me.XrTableCell16.Text = "Ref No:"
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Location = New System.Drawing.Point(88, 0)
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.Size = New System.Drawing.Size(95, 22)
        '
        'XrTable4
        '
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.Location = New System.Drawing.Point(0, 217)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable4.Size = New System.Drawing.Size(808, 25)
        Me.XrTable4.StylePriority.UseFont = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell33, Me.XrTableCell15, Me.XrTableCell9, Me.XrTableCell14, Me.XrTableCell13})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Size = New System.Drawing.Size(808, 25)
        Me.XrTableRow4.StylePriority.UseTextAlignment = False
        Me.XrTableRow4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableCell11
        '
        Me.XrTableCell11.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell11.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.Size = New System.Drawing.Size(117, 25)
        Me.XrTableCell11.StylePriority.UseBackColor = False
        Me.XrTableCell11.StylePriority.UseBorders = False
        Me.XrTableCell11.Text = "Code"
        '
        'XrTableCell33
        '
        Me.XrTableCell33.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell33.Location = New System.Drawing.Point(117, 0)
        Me.XrTableCell33.Name = "XrTableCell33"
        Me.XrTableCell33.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell33.Size = New System.Drawing.Size(375, 25)
        Me.XrTableCell33.StylePriority.UseBackColor = False
        Me.XrTableCell33.StylePriority.UseBorders = False
        Me.XrTableCell33.Text = "Description"
        '
        'XrTableCell15
        '
        Me.XrTableCell15.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Location = New System.Drawing.Point(492, 0)
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.Size = New System.Drawing.Size(66, 25)
        Me.XrTableCell15.StylePriority.UseBackColor = False
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.Text = "Qty"
        '
        'XrTableCell9
        '
        Me.XrTableCell9.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Location = New System.Drawing.Point(558, 0)
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.Size = New System.Drawing.Size(84, 25)
        Me.XrTableCell9.StylePriority.UseBackColor = False
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.Text = "U/M"
        '
        'XrTableCell14
        '
        Me.XrTableCell14.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Location = New System.Drawing.Point(642, 0)
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.Size = New System.Drawing.Size(83, 25)
        Me.XrTableCell14.StylePriority.UseBackColor = False
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = "Rate"
        '
        'XrTableCell13
        '
        Me.XrTableCell13.BackColor = System.Drawing.Color.LightGray
        Me.XrTableCell13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell13.Location = New System.Drawing.Point(725, 0)
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.Size = New System.Drawing.Size(83, 25)
        Me.XrTableCell13.StylePriority.UseBackColor = False
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.Text = "Amount"
        '
        'XrTable1
        '
        Me.XrTable1.Location = New System.Drawing.Point(0, 0)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.Size = New System.Drawing.Size(808, 100)
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Size = New System.Drawing.Size(808, 100)
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.CellTitle})
        Me.XrTableCell1.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.Size = New System.Drawing.Size(253, 100)
        Me.XrTableCell1.StylePriority.UseBorders = False
        '
        'CellTitle
        '
        Me.CellTitle.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellTitle.ForeColor = System.Drawing.Color.Blue
        Me.CellTitle.Location = New System.Drawing.Point(17, 33)
        Me.CellTitle.Name = "CellTitle"
        Me.CellTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.CellTitle.Size = New System.Drawing.Size(167, 42)
        Me.CellTitle.StylePriority.UseFont = False
        Me.CellTitle.StylePriority.UseForeColor = False
        Me.CellTitle.StylePriority.UseTextAlignment = False
        Me.CellTitle.Text = "Purchase Order"
        Me.CellTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pbxClientLogo})
        Me.XrTableCell2.Location = New System.Drawing.Point(253, 0)
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.Size = New System.Drawing.Size(269, 100)
        Me.XrTableCell2.StylePriority.UseBorders = False
        '
        'pbxClientLogo
        '
        Me.pbxClientLogo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pbxClientLogo.Location = New System.Drawing.Point(14, 0)
        Me.pbxClientLogo.Name = "pbxClientLogo"
        Me.pbxClientLogo.Size = New System.Drawing.Size(250, 100)
        Me.pbxClientLogo.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.pbxClientLogo.StylePriority.UseBorders = False
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.lblStoreBrand, Me.lblStoreDetails})
        Me.XrTableCell3.Location = New System.Drawing.Point(522, 0)
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.Size = New System.Drawing.Size(286, 100)
        Me.XrTableCell3.StylePriority.UseBorders = False
        '
        'lblStoreBrand
        '
        Me.lblStoreBrand.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStoreBrand.Location = New System.Drawing.Point(53, 0)
        Me.lblStoreBrand.Name = "lblStoreBrand"
        Me.lblStoreBrand.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreBrand.Size = New System.Drawing.Size(226, 25)
        Me.lblStoreBrand.StylePriority.UseFont = False
        Me.lblStoreBrand.StylePriority.UseTextAlignment = False
        Me.lblStoreBrand.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'lblStoreDetails
        '
        Me.lblStoreDetails.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblStoreDetails.Location = New System.Drawing.Point(53, 33)
        Me.lblStoreDetails.Name = "lblStoreDetails"
        Me.lblStoreDetails.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblStoreDetails.Size = New System.Drawing.Size(226, 63)
        Me.lblStoreDetails.StylePriority.UseBorders = False
        Me.lblStoreDetails.StylePriority.UseTextAlignment = False
        Me.lblStoreDetails.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable7, Me.tblFooter1})
        Me.ReportFooter.Height = 176
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable7
        '
        Me.XrTable7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable7.Location = New System.Drawing.Point(0, 33)
        Me.XrTable7.Name = "XrTable7"
        Me.XrTable7.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        Me.XrTable7.Size = New System.Drawing.Size(808, 142)
        Me.XrTable7.StylePriority.UseBorders = False
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell22})
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Size = New System.Drawing.Size(808, 142)
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell22.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.lblApproved, Me.lblTerms})
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.Size = New System.Drawing.Size(808, 142)
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        '
        'XrLine1
        '
        Me.XrLine1.Location = New System.Drawing.Point(500, 117)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Size = New System.Drawing.Size(300, 8)
        '
        'lblApproved
        '
        Me.lblApproved.Location = New System.Drawing.Point(492, 9)
        Me.lblApproved.Name = "lblApproved"
        Me.lblApproved.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.lblApproved.Size = New System.Drawing.Size(167, 34)
        Me.lblApproved.StylePriority.UseTextAlignment = False
        Me.lblApproved.Text = "Approved:"
        Me.lblApproved.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'lblTerms
        '
        Me.lblTerms.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.lblTerms.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTerms.Location = New System.Drawing.Point(0, 0)
        Me.lblTerms.Name = "lblTerms"
        Me.lblTerms.SerializableRtfString = resources.GetString("lblTerms.SerializableRtfString")
        Me.lblTerms.Size = New System.Drawing.Size(406, 142)
        Me.lblTerms.StylePriority.UseBorders = False
        Me.lblTerms.StylePriority.UseFont = False
        '
        'tblFooter1
        '
        Me.tblFooter1.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.tblFooter1.Location = New System.Drawing.Point(0, 0)
        Me.tblFooter1.Name = "tblFooter1"
        Me.tblFooter1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.tblFooter1.Size = New System.Drawing.Size(808, 33)
        Me.tblFooter1.StylePriority.UseBorders = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell19})
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Size = New System.Drawing.Size(808, 33)
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = DevExpress.XtraPrinting.BorderSide.Top
        Me.XrTableCell19.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6})
        Me.XrTableCell19.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.Size = New System.Drawing.Size(808, 33)
        Me.XrTableCell19.StylePriority.UseBorders = False
        '
        'XrTable6
        '
        Me.XrTable6.BackColor = System.Drawing.Color.LightGray
        Me.XrTable6.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable6.Location = New System.Drawing.Point(517, 8)
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable6.Size = New System.Drawing.Size(291, 22)
        Me.XrTable6.StylePriority.UseBackColor = False
        Me.XrTable6.StylePriority.UseBorders = False
        Me.XrTable6.StylePriority.UseFont = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.cellInvVal})
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Size = New System.Drawing.Size(291, 22)
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Location = New System.Drawing.Point(0, 0)
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.Size = New System.Drawing.Size(150, 22)
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Grand Total"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'cellInvVal
        '
        Me.cellInvVal.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.cellInvVal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cellInvVal.Location = New System.Drawing.Point(150, 0)
        Me.cellInvVal.Name = "cellInvVal"
        Me.cellInvVal.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.cellInvVal.Size = New System.Drawing.Size(141, 22)
        Me.cellInvVal.StylePriority.UseBorders = False
        Me.cellInvVal.StylePriority.UseFont = False
        Me.cellInvVal.StylePriority.UseTextAlignment = False
        Me.cellInvVal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'RPO4Alexandria
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.ReportHeader, Me.ReportFooter})
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margins = New System.Drawing.Printing.Margins(10, 10, 10, 0)
        Me.Version = "8.2"
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tblFooter1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents tblDetails As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents cellAltProdCode As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellQty As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellRate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellAmt As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable7 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellDesc As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell33 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellUM As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblTerms As DevExpress.XtraReports.UI.XRRichText
    Friend WithEvents pbxClientLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents tblFooter1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvVal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents CellTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreDetails As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblStoreBrand As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblAttention As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblSupplierDetails As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellInvoiceDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPODate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents cellPONumber As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents lblApproved As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
End Class
