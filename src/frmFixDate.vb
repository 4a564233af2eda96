' Lets the user unlock the program after the system date was set back, using an 8-digit reset code
' that must decode to today's date. Each code is first looked up in tblFixDate in the security
' database, and a code already marked Accepted is refused. A checked code is stored with Accepted
' True or False, and a match closes the form with OK. An exception shows the error report form and
' closes with Cancel.
Imports System.Data.OleDb

Public Class frmFixDate

    Private Sub frmFixDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "JalleLix - " & Version
        lblLabel2.Text = "Your computer's date has been set back to " & Date.Now.Date & "."
    End Sub

    Private Sub txtResetCode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtResetCode.KeyPress
        ' Drops every typed character except digits and control keys such as Backspace, so the
        ' length check below normally counts digits.
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub cmdEnterResetCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEnterResetCode.Click
        Dim strResetCode As String
        Dim intDay, intYear, intMonth, intCheckYear As Short
        Dim intCheckTest As Short = 0

        If Not txtResetCode.TextLength = 8 Then
            Dim frmBox As New frmMessageBox()
            frmBox.Text = "Missing Proper Reset Code"
            frmBox.cmdOK.Text = "OK"
            frmBox.lblMsg.Text = "The Reset Code is an 8 digit number.  Please enter 8 digits and try again."
            frmBox.ShowDialog()
            Exit Sub
        End If

        Try

            Dim sSourceSettings As String = ("Provider=Microsoft.Jet.OLEDB.4.0;" & ("Data Source=" & (SecurityDB & (";User ID=Admin;Jet OLEDB:Database Password=" & (SecurityPwd)))))
            Dim objConnection As New OleDbConnection(sSourceSettings)
            Dim objCommand As OleDbCommand
            Dim objReader As OleDbDataReader

            objConnection.Open()

            ' OLE DB placeholders are positional, so the name given to the parameter added next is
            ' ignored and only its order matters.
            objCommand = New OleDbCommand("SELECT * from tblFixDate where [ResetCode] = ?", objConnection)
            objCommand.Parameters.AddWithValue("@ResetCode", txtResetCode.Text)

            objReader = objCommand.ExecuteReader
            Do While objReader.Read
                intCheckTest = intCheckTest + 1
                ' Only an earlier Accepted row rejects the code; rows stored as False let the same
                ' code be tried again.
                If objReader("Accepted") = True Then
                    Dim frmBox As New frmMessageBox()
                    frmBox.Text = "Reset Code Has Been Used Before"
                    frmBox.cmdOK.Text = "OK"
                    frmBox.lblMsg.Text = "The Reset Code " & txtResetCode.Text & " has been used before.  Please enter a new Reset Code and try again."
                    frmBox.ShowDialog()
                    objReader.Close()
                    objConnection.Close()
                    Exit Sub
                End If
            Loop
            objReader.Close()

            strResetCode = txtResetCode.Text
            ' The first two digits are summed into an offset that is taken from each two-digit
            ' pair. For 12345678 the offset is 3, intMonth is 35-3=32, intYear is 46-3=43 and
            ' intCheckYear is 87-3+2000=2084.
            intDay = (Val(strResetCode.Chars(0)) + Val(strResetCode.Chars(1)))
            intMonth = (strResetCode.Chars(2) & strResetCode.Chars(4)) - intDay
            intYear = (strResetCode.Chars(3) & strResetCode.Chars(5)) - intDay
            intCheckYear = ((strResetCode.Chars(7) & strResetCode.Chars(6)) - intDay) + 2000

            ' intYear is compared with the current day of the month and later shown in txtDay. The
            ' code therefore matches only on the one calendar date it encodes.
            If Date.Now.Year = intCheckYear And Date.Now.Month = intMonth And _
            Date.Now.Day = intYear Then

                txtYear.Text = intCheckYear
                txtMonth.Text = intMonth
                txtDay.Text = intYear

                ' The command still holds the reset code parameter from the SELECT, so this
                ' placeholder is bound to the entered code.
                objCommand.CommandText = ("INSERT INTO tblFixDate ([ResetCode], [Accepted]) " & _
                    "VALUES (?, True)")
                objCommand.ExecuteNonQuery()

                objConnection.Close()

                Me.DialogResult = Windows.Forms.DialogResult.OK
                Exit Sub

            Else
                Dim frmBox As New frmMessageBox()
                frmBox.Text = "Reset Code Not Valid"
                frmBox.cmdOK.Text = "OK"
                frmBox.lblMsg.Text = "The Reset Code is only valid for a specific date.  Please ensure that your computers date is correct and try again."
                frmBox.ShowDialog()

                objCommand.CommandText = ("INSERT INTO tblFixDate ([ResetCode], [Accepted]) " & _
                    "VALUES (?, False)")
                objCommand.ExecuteNonQuery()

                objConnection.Close()
                Exit Sub
            End If

        Catch ex As Exception

            Dim frmError As New frmErrorReport

            ' The stack trace is appended only when one exists, and GT015 marks this handler in
            ' the report.
            If ex.StackTrace <> vbNullString Then
                frmError.txtError.Text = "Code:  " _
                    & "GT015" & vbNewLine & ex.Message & vbNewLine & _
                    vbNewLine & "Windows Version:  " & OS_Version() & _
                    vbNewLine & vbNewLine & ex.StackTrace

            Else
                frmError.txtError.Text = "Code:  " _
                    & "GT015" & vbNewLine & ex.Message & vbNewLine & _
                    vbNewLine & "Windows Version:  " & OS_Version()
            End If

            frmError.ShowDialog()

            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Exit Sub
        End Try

    End Sub

End Class
