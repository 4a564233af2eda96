' Displays an error text that callers put in txtError before ShowDialog. The user can mail it,
' open it as a text file, or close the dialog with an OK result.
Imports System.IO

Public Class frmErrorReport
    Private Sub frmErrorReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "JalleLix " & Version & " - Error"
    End Sub

    Private Sub cmdSendReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendReport.Click
        ' Only the body is escaped, so the report's line breaks and symbols survive inside the
        ' mailto link, which the shell hands to the default mail program.
        Process.Start("mailto:keys@vendor.example?Subject=JalleLix " & Version & " Error &Body=" & Uri.EscapeDataString("My name is <enter your full name here>. My error report is:  " & txtError.Text))
    End Sub

    Private Sub cmdSendToTextEditor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSendToTextEditor.Click
        Dim fErrorLog As System.IO.FileInfo = New FileInfo(Application.CommonAppDataPath & _
            "\errorreport.txt")

        If fErrorLog.Exists Then
            fErrorLog.Delete()
        End If

        Dim objStream As Stream = File.Open(Application.CommonAppDataPath & "\errorreport.txt", FileMode.Create, FileAccess.Write)
        Dim writer As New StreamWriter(objStream)

        writer.Write(txtError.Text)

        'Close the stream
        writer.Close()

        objStream.Close()
        ' Both closes come first so the written text is flushed to disk; the shell then opens the
        ' file with the program tied to .txt.
        Process.Start(Application.CommonAppDataPath & "\errorreport.txt")

    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
