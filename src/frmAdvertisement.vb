''' <summary>
''' Product info dialog; lblMsg2 opens the website, and Close returns OK.
''' </summary>
Public Class frmAdvertisement
    'Form that displays information about tutor
    Private Sub lblMsg2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblMsg2.LinkClicked
        'Open default internet browser and go to a certain link
        Process.Start("http://www.tutor.example")
    End Sub

    Private Sub frmAdvertisement_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
