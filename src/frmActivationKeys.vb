Public Class frmActivationKeys
    'Form for user to enter activation keys
    Private Sub frmActivationKeys_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "JalleLix - Activation Keys - " & Version
        lblLockNumber.Text = "Your Lock Number:"
        ' The lock number is W, then the last character of Version, then GenerateLockNumber(); a
        ' Version ending in 3 gives W3 followed by the generated value.
        txtLockNumber.Text = "W" & Strings.Right(Version, 1) & GenerateLockNumber()
    End Sub

    Private Sub lblMsg_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        'When clicked, open the default e-mail client and address it accordingly
        System.Diagnostics.Process.Start("mailto:keys@tutor.example?Subject=Activation Key Request&Body=My name is <enter your full name here>.  My lock number is " & GenerateLockNumber & ".")
    End Sub

    Private Sub txtActKey_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtActKey.KeyPress
        'Ensure only number are entered in the text box
        If Not (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtActKey_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtActKey.KeyDown
        'Holding buttons Alt and R then resets all the lock numbers
        If e.Alt = True AndAlso e.KeyCode = Keys.R Then
            lblLockNumber.Text = "Your Lock Number:  " & ResetLockNumber()
            MessageBox.Show("The lock numbers have been reset.", "Reset Lock Number", MessageBoxButtons.OK)
        End If
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        'Check if the length of the activation key entered is at least 14
        If txtActKey.Text.Length < 14 Then
            Dim msg As New frmMessageBox
            msg.Text = "Not A Complete Activation Key"
            msg.cmdOK.Text = "OK"
            msg.lblMsg.Text = "Please ensure that you enter a proper activation key.  Activation keys are at least 14 digits long."
            msg.ShowDialog()
        Else
            'If check succeeds, update the activation key and the hidden file
            If CheckActivationKey(txtActKey.Text, False, True) And UpdateHiddenFile() Then
                Me.DialogResult = DialogResult.OK
            End If
        End If
    End Sub

    Private Sub lnklblEmail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblEmail.LinkClicked
        'When clicked, open the default e-mail client and address it accordingly
        System.Diagnostics.Process.Start("mailto:keys@tutor.example")
    End Sub

    Private Sub lnklblKeyRequest_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblKeyRequest.LinkClicked
        'Open the default internet browser and goto a certain link
        Process.Start("http://www.tutor.example/activationkeys")
    End Sub
End Class
