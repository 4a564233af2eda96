''' <summary>
''' Shows the license terms in two labels and opens the licensing page from a link. The form returns
''' DialogResult.Yes and closes only after a name has been typed, so clicking accept with the name
''' box empty leaves it open.
''' </summary>
Public Class frmAgreement
    Private Sub cmdAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAccept.Click

        If txtName.TextLength > 0 Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Yes
            Me.Close()
        End If

    End Sub


    Private Sub frmAgreement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lblMessage.Text = "As a purchaser of one or more of these Study Aids, I understand that I have a limited time to use the study aids, after which my license expires and the Software will stop working. I also understand that I am the only person licensed and permitted to use this copy of the Software."
        lblMessage2.Text = "I have read the Licensing Agreement: "
    End Sub

    Private Sub lnklblLink1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblLink1.LinkClicked

        ' Hands the address to the shell, which opens it in the default browser.
        System.Diagnostics.Process.Start("https://www.studyaids.example/licensing")
    End Sub
End Class
