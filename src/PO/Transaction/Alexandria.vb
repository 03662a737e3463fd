Imports Npgsql

Namespace PO.Transaction

    ''' <summary>
    ''' The print of one purchase order: reads it with its vendor, store and lines, and fills RPO4Alexandria.
    ''' </summary>
    Public Class Alexandria

        Private Const KeyFilter As String = " WHERE h.series = @series AND h.po_date = @date AND h.po_number = @number AND h.store_code = @store AND h.pending = @pending"

        Public Property TransactionSeries As String
        Public Property TransactionDate As Date
        Public Property TransactionNumber As Integer
        Public Property StoreCode As Integer
        Public Property IsPending As Boolean
        Public Property Type As String
        Public Property FilePath As String

        Public Function CreatePrint() As RPO4Alexandria
            Dim header, lines As DataTable
            Using connection As New NpgsqlConnection(My.Settings.FennorenConnectionString)
                header = Query(connection, "SELECT h.po_date, h.po_number, h.reference_no, v.name, v.address AS vendor_address, v.contact, s.brand, s.address AS store_address" &
                               " FROM po_header h JOIN vendor v ON v.code = h.vendor_code JOIN store s ON s.code = h.store_code" & KeyFilter)
                If header.Rows.Count = 0 Then
                    Throw New ApplicationException(String.Format("Purchase order {0} no. {1} of {2:yyyy-MM-dd}, store {3}, was not found.",
                                                                 TransactionSeries, TransactionNumber, TransactionDate, StoreCode))
                End If
                lines = Query(connection, "SELECT l.code, l.description, l.quantity, l.unit, l.rate, l.quantity * l.rate AS amount" &
                              " FROM po_line l JOIN po_header h USING (series, po_date, po_number, store_code)" & KeyFilter & " ORDER BY l.line_no")
            End Using

            Dim po As DataRow = header.Rows(0)
            Dim report As New RPO4Alexandria
            report.lblSupplierDetails.Text = po("name") & vbCrLf & po("vendor_address")
            report.lblAttention.Text = po("contact")
            report.cellPODate.Text = Format(po("po_date"), "yyyy-MM-dd")
            report.cellPONumber.Text = po("po_number")
            report.XrTableCell17.Text = po("reference_no")
            report.lblStoreBrand.Text = po("brand")
            report.lblStoreDetails.Text = po("store_address")
            report.pbxClientLogo.ImageUrl = FilePath & "\logo.jpg"
            If Type = "POCopy" Then report.CellTitle.Text &= " (Copy)"

            report.DataSource = lines
            report.cellAltProdCode.DataBindings.Add("Text", Nothing, "code")
            report.cellDesc.DataBindings.Add("Text", Nothing, "description")
            report.cellQty.DataBindings.Add("Text", Nothing, "quantity")
            report.cellUM.DataBindings.Add("Text", Nothing, "unit")
            report.cellRate.DataBindings.Add("Text", Nothing, "rate", "{0:n2}")
            report.cellAmt.DataBindings.Add("Text", Nothing, "amount", "{0:n2}")
            Dim total As Decimal
            For Each line As DataRow In lines.Rows
                total += line("amount")
            Next
            report.cellInvVal.Text = total.ToString("n2")
            Return report
        End Function

        ''' <summary>Runs a query of this purchase order's key.</summary>
        Private Function Query(ByVal connection As NpgsqlConnection, ByVal sql As String) As DataTable
            Dim table As New DataTable
            Using adapter As New NpgsqlDataAdapter(sql, connection)
                With adapter.SelectCommand.Parameters
                    .AddWithValue("series", TransactionSeries)
                    .AddWithValue("date", TransactionDate)
                    .AddWithValue("number", TransactionNumber)
                    .AddWithValue("store", StoreCode)
                    .AddWithValue("pending", IsPending)
                End With
                adapter.Fill(table)
            End Using
            Return table
        End Function

    End Class

End Namespace
