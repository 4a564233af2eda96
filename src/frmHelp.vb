' Help window whose link labels open web pages in the default browser and whose buttons start a
' manual, an installer or a site through the shell. The deactivation handler asks for a code, and
' on a match it records deactivation in the password-protected security database, shows a success
' code, and ends the application. Each failure report built here has the same layout: an error
' code, a short description, the exception message, the OS version from OS_Version and, when
' present, the stack trace.
Imports System.Data.OleDb

Public Class frmHelp

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a URL lets the shell open the default browser; there is no Try here,
        ' so a failure leaves this event handler as an exception.
        System.Diagnostics.Process.Start("http://www.tutorvendor.example")
    End Sub

    Private Sub cmdLoadManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' The path is built from Application.StartupPath, so the help file must sit in the
            ' same folder as the executable, whatever the current directory is.
            Process.Start(Application.StartupPath & "\JalleLixManual.chm")
        Catch ex As Exception
            Dim err As New frmErrorReport
            ' The stack trace is appended only when one exists; otherwise the report ends after
            ' the OS version.
            If ex.StackTrace <> Nothing Then
                err.txtError.Text = "Code:  GT016" & vbCrLf & "Error with loading the JalleLix Manual." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                err.txtError.Text = "Code:  GT016" & vbCrLf & "Error with loading the JalleLix Manual." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
        End Try
    End Sub

    Private Sub cmdInstallReader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            System.Diagnostics.Process.Start("http://www.adobe.com")
        Catch ex As Exception
            Dim err As New frmErrorReport
            If ex.StackTrace <> Nothing Then
                err.txtError.Text = "Code:  GT017" & vbCrLf & "Error trying to load Adobe's website." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                err.txtError.Text = "Code:  GT017" & vbCrLf & "Error trying to load Adobe's website" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
        End Try
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.tutorvendor.example/download/")
    End Sub

    Private Sub frmHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub cmdInstallPowerPointViewer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Like the manual, the installer is expected beside the executable; a missing file
            ' raises an exception here and lands in the Catch.
            Process.Start(Application.StartupPath & "\ppviewer.exe")
        Catch ex As Exception
            Dim err As New frmErrorReport
            If ex.StackTrace <> Nothing Then
                err.txtError.Text = "Code:  GT017B" & vbCrLf & "Error with running the Powerpoint Viewer installation program." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                err.txtError.Text = "Code:  GT017B" & vbCrLf & "Error with running the Powerpoint Viewer installation program." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
        End Try
    End Sub

    Private Sub cmdDeactivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDeactivate.Click
        Try
            Dim sCode As String
            Dim db As OleDbConnection
            Dim sqlstr As OleDbDataReader
            Dim sqlcmd As OleDbCommand
            Dim ConnectString As String

            ' InputBox returns an empty string both when Cancel is pressed and when nothing is
            ' typed, so the next line treats either case as a silent abort.
            sCode = InputBox("Please phone Galbelio && Associates at " & PhoneNumber & " for the deactivation code, enter it below, and you will receive the deactivation complete code.", "Deactivation Code")

            If sCode = "" Then Return
            ' The input is lowercased before the comparison, so the expected code is accepted in
            ' any mix of upper and lower case.
            If sCode.ToLower() = "galbelio" Then
                ConnectString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SecurityDB & ";User ID=Admin;Jet OLEDB:Database Password=" & SecurityPwd
                db = New OleDbConnection(ConnectString)
                db.Open()
                sqlcmd = New OleDbCommand("Select * from tblDeactivated", db)
                ' The reader serves only to find out whether the table already holds a row.
                sqlstr = sqlcmd.ExecuteReader
                If sqlstr.HasRows Then
                    ' The reader must be closed before the same command and connection run another
                    ' statement, because an open reader keeps the connection busy.
                    sqlstr.Close()
                    ' With no WHERE clause, every existing row is set to True.
                    sqlcmd.CommandText = "UPDATE tblDeactivated Set [Deactivated] = True"
                    sqlcmd.ExecuteNonQuery()
                    db.Close()
                Else
                    sqlstr.Close()
                    ' With no column list, VALUES must give one value per column, so the table is
                    ' expected to have a single column.
                    sqlcmd.CommandText = "INSERT INTO tblDeactivated VALUES (True)"
                    sqlcmd.ExecuteNonQuery()
                    db.Close()
                End If
                Dim msg As New frmMessageBox
                msg.Text = "Software Deactivated"
                msg.cmdOK.Text = "OK"
                ' In label text a doubled ampersand is displayed as a single ampersand.
                msg.lblMsg.Text = "Your software has now been deactivated." & vbCrLf & vbCrLf & "Your deactivation success code is: GT99." & vbCrLf & vbCrLf & "Please call or email Galbelio && Associates with your deactivation success code at " & PhoneNumber & " or send an email to keys@tutorvendor.example."
                msg.ShowDialog()
                ' UnhookKeyboard runs before Application.Exit, so it is done before the
                ' application shuts down.
                UnhookKeyboard()
                Application.Exit()
            Else
                Dim msg As New frmMessageBox
                msg.Text = "Invalid Deactivation Code"
                msg.cmdOK.Text = "OK"
                msg.lblMsg.Text = "Invalid Deactivation Code, please ensure you typed in the code properly and try again.  Please call Galbelio && Associates at " & PhoneNumber & " for the code if you have not gotten it yet."
                msg.ShowDialog()
            End If
        Catch ex As Exception
            Dim err As New frmErrorReport
            If ex.StackTrace <> Nothing Then
                ' This report carries no description line, only the error code, the message and
                ' the system details.
                err.txtError.Text = "Code:  GT058" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                err.txtError.Text = "Code:  GT058" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            ' The report is shown modally, so the handler returns only after the user closes it.
            err.ShowDialog()
        End Try
    End Sub
End Class
