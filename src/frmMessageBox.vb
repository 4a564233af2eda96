''' <summary>
''' A frmDialog that shows its message with the OK button alone.
''' </summary>
Public Class frmMessageBox
    Inherits frmDialog

    Public Sub New()
        MyBase.New()
        cmdCancel.Visible = False
        cmdOK.Left = (ClientSize.Width - cmdOK.Width) \ 2
    End Sub
End Class
