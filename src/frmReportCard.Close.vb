' Closes this form when the user clicks the cmdClose button.
Partial Public Class frmReportCard
    Inherits Form

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
