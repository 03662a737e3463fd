''' <summary>
''' Handles the BeforePrint events of the cellUM and XrTableCell9 cells with handlers that leave
''' each cell's printing unchanged.
''' </summary>
Public Class RPO4Alexandria

    Private Sub cellUM_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles cellUM.BeforePrint

    End Sub

    Private Sub XrTableCell9_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrTableCell9.BeforePrint

    End Sub
End Class
