' Reads the user's display preferences from the first row of tblDisplayOptions in the security
' database and applies them to the question form. The saved background colour goes onto the form,
' panel, question, answer and solution text controls, option buttons and buffer label. After that,
' a zoom factor goes onto every text control and scales the fonts of the labels and option
' buttons. With no saved row, the form's current colour is reapplied and no zoom is set. Any
' failure is shown in an error report with code GT040, and the connection is closed in the Finally
' block.
Imports TXTextControl
Imports System.Data.OleDb

Partial Public Class frmQuestion
    Inherits System.Windows.Forms.Form

    Public Sub SetupBackgroundColour()
        'Must check to see if the user has made their own settings.  If not, use default.
        Dim colour As String

        ' The connection string is built from the SecurityDB path and SecurityPwd password, so
        ' both must be set before this method runs.
        Dim sqlConnectionSecurity As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;" + "Data Source=" & SecurityDB & ";" + "User ID=Admin;Jet OLEDB:Database Password=" & SecurityPwd)
        Try

            sqlConnectionSecurity.Open()
            Dim sqlCommandSecurity As New OleDb.OleDbCommand("SELECT * from tblDisplayOptions", sqlConnectionSecurity)
            Dim sqlReaderSecurity As OleDb.OleDbDataReader = sqlCommandSecurity.ExecuteReader()


            ' Only the first row is read; any further rows in tblDisplayOptions are ignored.
            If sqlReaderSecurity.HasRows = True Then
                sqlReaderSecurity.Read()
                colour = sqlReaderSecurity("BackgroundColour").ToString
                ' For "Color [LightBlue]" the first cut leaves "LightBlue]" and the second drops
                ' the last character, giving "LightBlue". If the text has no "[", IndexOf gives
                ' -1, so the first cut keeps the whole text and only its last character is
                ' removed.
                colour = colour.Substring(colour.IndexOf("[") + 1)
                colour = colour.Substring(0, colour.Length - 1)
            Else
                ' The fallback runs the form's own colour through the same two cuts so that
                ' FromName below gets a bare colour name.
                colour = Me.BackColor.ToString
                colour = colour.Substring(colour.IndexOf("[") + 1)
                colour = colour.Substring(0, colour.Length - 1)

            End If

            ' FromName only gives a real colour for a known colour name; the same name is applied
            ' to every control listed here.
            Me.BackColor = Color.FromName(colour)
            Panel1.BackColor = Color.FromName(colour)
            txQuestion.BackColor = Color.FromName(colour)
            txAnswer1.BackColor = Color.FromName(colour)
            txAnswer2.BackColor = Color.FromName(colour)
            txAnswer3.BackColor = Color.FromName(colour)
            txAnswer4.BackColor = Color.FromName(colour)
            txAnswer5.BackColor = Color.FromName(colour)
            txAnswer6.BackColor = Color.FromName(colour)
            txAnswer7.BackColor = Color.FromName(colour)
            txSolution.BackColor = Color.FromName(colour)

            optAnswer1.BackColor = Color.FromName(colour)
            optAnswer2.BackColor = Color.FromName(colour)
            optAnswer3.BackColor = Color.FromName(colour)
            optAnswer4.BackColor = Color.FromName(colour)
            optAnswer5.BackColor = Color.FromName(colour)
            optAnswer6.BackColor = Color.FromName(colour)
            optAnswer7.BackColor = Color.FromName(colour)
            lblBuffer.BackColor = Color.FromName(colour)

            ' With no saved row there is no zoom to apply, and the designer sizes stay.
            If sqlReaderSecurity.HasRows = False Then Exit Sub

            'Modify the zoom factor
            ZoomFactor = sqlReaderSecurity("ZoomFactor")
            ' The width and left edge are saved before the zoom is set and put back afterwards, so
            ' each box keeps its form position and width.
            Dim Width As Integer
            Dim Position As Short

            Width = txQuestion.Width
            Position = txQuestion.Location.X

            txQuestion.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txQuestion.Width = Width
            txQuestion.Location = New Point(Position, txQuestion.Location.Y)

            'Answer1, they must all be changed
            Width = txAnswer1.Width
            Position = txAnswer1.Location.X
            txAnswer1.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txAnswer1.Width = Width
            txAnswer1.Location = New Point(Position, txAnswer1.Location.Y)

            'Answer2, they must all be changed
            txAnswer2.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            ' Answers 2 to 7 reuse the width and X position saved from txAnswer1, so they all line
            ' up with the first answer box.
            txAnswer2.Width = Width
            txAnswer2.Location = New Point(Position, txAnswer2.Location.Y)

            'Answer3, they must all be changed
            txAnswer3.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txAnswer3.Width = Width
            txAnswer3.Location = New Point(Position, txAnswer3.Location.Y)

            'Answer4, they must all be changed
            txAnswer4.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txAnswer4.Width = Width
            txAnswer4.Location = New Point(Position, txAnswer4.Location.Y)

            'Answer5, they must all be changed
            txAnswer5.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txAnswer5.Width = Width
            txAnswer5.Location = New Point(Position, txAnswer5.Location.Y)

            'Answer6, they must all be changed
            txAnswer6.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txAnswer6.Width = Width
            txAnswer6.Location = New Point(Position, txAnswer6.Location.Y)

            'Answer7, they must all be changed
            txAnswer7.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txAnswer7.Width = Width
            txAnswer7.Location = New Point(Position, txAnswer7.Location.Y)

            'Solution box
            Width = txSolution.Width
            Position = txSolution.Location.X
            txSolution.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            txSolution.Width = Width
            txSolution.Location = New Point(Position, txSolution.Location.Y)

            'User Solution box
            txUserSolution.ZoomFactor = sqlReaderSecurity("ZoomFactor")
            ' txUserSolution takes the width and X position saved from txSolution, not its own.
            txUserSolution.Width = Width
            txUserSolution.Location = New Point(Position, txUserSolution.Location.Y)

            'Labels
            lblUsersSolution.Font = New Font(lblUsersSolution.Font.Name, 9.75 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            lblAnswerKey.Font = New Font(lblAnswerKey.Font.Name, 9.75 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            lblSolution.Font = New Font(lblSolution.Font.Name, 9.75 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)

            ' The option buttons use an 11-point base size, so a ZoomFactor of 150 gives 16.5
            ' points.
            optAnswer1.Font = New Font(optAnswer1.Font.Name, 11 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            optAnswer2.Font = New Font(optAnswer2.Font.Name, 11 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            optAnswer3.Font = New Font(optAnswer3.Font.Name, 11 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            optAnswer4.Font = New Font(optAnswer4.Font.Name, 11 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            optAnswer5.Font = New Font(optAnswer5.Font.Name, 11 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            optAnswer6.Font = New Font(optAnswer6.Font.Name, 11 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)
            optAnswer7.Font = New Font(optAnswer7.Font.Name, 11 * (sqlReaderSecurity("ZoomFactor") / 100), FontStyle.Regular)

            ' This close is reached only when a row existed; the other paths rely on the Finally
            ' block.
            sqlReaderSecurity.Close()
            sqlConnectionSecurity.Close()
        Catch ex As Exception
            ' The error report shows code GT040, the exception message and the Windows version
            ' from OS_Version, and is opened as a modal dialog.
            Dim ErrorForm As New frmErrorReport

            ' The stack trace is appended only when it is not empty.
            If ex.StackTrace <> vbNullString Then
                ErrorForm.txtError.Text = "Code:  GT040" & vbCrLf & "Error while loading your saved background colour." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                ErrorForm.txtError.Text = "Code:  GT040" & vbCrLf & "Error while loading your saved background colour." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If

            ErrorForm.ShowDialog()
        Finally
            ' Closing the connection also releases a reader left open by an error or the exit above.
            sqlConnectionSecurity.Close()
        End Try

    End Sub

End Class
