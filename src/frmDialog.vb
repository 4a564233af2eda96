''' <summary>
''' Plain form with an empty load handler and no code of its own.
''' </summary>
Public Class frmDialog

    Private Sub frmDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
