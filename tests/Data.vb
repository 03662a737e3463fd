Imports Npgsql

''' <summary>Puts the rows that a test needs into the database that run.sh starts.</summary>
Module Data

    ''' <summary>Puts in purchase order PO / 2015-11-05 / number / store 1 anew, with two lines that come to 103.00.</summary>
    Sub PutPurchaseOrder(ByVal number As Integer, ByVal pending As Boolean)
        DeletePurchaseOrder(number)
        Run("INSERT INTO store VALUES (1, 'Alexandria Home', '12 Harbour Road') ON CONFLICT (code) DO UPDATE SET brand = EXCLUDED.brand, address = EXCLUDED.address;" &
            "INSERT INTO vendor VALUES ('T1', 'Delta Paper Supply', '4 Mill Street', 'Mona Said') ON CONFLICT DO NOTHING;" &
            "INSERT INTO po_header VALUES ('PO', '2015-11-05', @p0, 1, @p1, 'T1', 'REF-' || @p0);" &
            "INSERT INTO po_line VALUES ('PO', '2015-11-05', @p0, 1, 2, 'P-200', 'Box files', 12, 'pc', 1.5), ('PO', '2015-11-05', @p0, 1, 1, 'P-100', 'Copy paper', 20, 'ream', 4.25)",
            number, pending)
    End Sub

    Sub DeletePurchaseOrder(ByVal number As Integer)
        Run("DELETE FROM po_header WHERE series = 'PO' AND po_date = '2015-11-05' AND po_number = @p0 AND store_code = 1", number)
    End Sub

    Private Sub Run(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New NpgsqlConnection(Fennoren.My.Settings.FennorenConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("p" & i, values(i))
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Module
