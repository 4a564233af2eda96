Imports System.Data.OleDb
Imports System.IO
Imports TXTextControl
Imports O2S.Components.PDFRender4NET
Imports System.Drawing.Printing
Imports O2S.Components.PDFView4NET


Partial Public Class frmQuestion
    Inherits System.Windows.Forms.Form

#Region "Form Load"


    Private Sub frmQuestion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Clicking the question number label opens the same jump prompt as cmdJumpTo.
        AddHandler lblQuestionNumber.Click, AddressOf cmdJumpTo_Click
        Me.txQuestion.Tables.GridLines = False
        ' frmMainMenu is hidden while this form is open.
        frmMainMenu.Visible = False

        'Set the colour of the background
        SetupBackgroundColour()

        'Count the number of available records
        CountRecords()

        'Load the appropriate question
        LoadQuestion()
        cmdJumpTo.Focus()
    End Sub

    Private Sub frmQuestion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The answer on screen is kept, the clock stops, and the main menu that
        ' frmQuestion_Load hid comes back.
        bFormClosing = True
        Timer1.Enabled = False
        UpdateAnswer()
        frmMainMenu.Visible = True
    End Sub

    ''' <summary>
    ''' Sets TotalQuestions to the number of questions in the section's table. A failure is
    ''' reported as GT048 and leaves TotalQuestions as it was.
    ''' </summary>
    Private Sub CountRecords()
        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnDatabase As New OleDbConnection(strConnection)
        Try
            cnDatabase.Open()

            Dim cmdCount As New OleDbCommand("SELECT COUNT(*) AS [NumberOfQuestions] from " & strTableName, cnDatabase)
            Dim drReader As OleDbDataReader = cmdCount.ExecuteReader()
            drReader.Read()
            TotalQuestions = drReader.Item("NumberOfQuestions")
            drReader.Close()
            cnDatabase.Close()

        Catch ex As Exception
            cnDatabase.Close()
            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT048" & vbCrLf & "Error while counting the questions." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT048" & vbCrLf & "Error while counting the questions." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()
        End Try
    End Sub
#End Region

#Region "Move Buttons"
    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' Unlike the prompt handlers, this one does not clear bFormClosing, because the form is
        ' closing.
        bFormClosing = True
        Me.Close()
    End Sub

    Private Sub cmdMoveNext_Click(sender As Object, e As EventArgs) Handles cmdMoveNext.Click
        ' Saving before CurrentQuestion changes writes the answer to the question being left. At
        ' the last question the answer is still saved, but nothing reloads.
        UpdateAnswer()
        If CurrentQuestion < TotalQuestions Then
            CurrentQuestion += 1
            LoadQuestion()
        End If
    End Sub

    Private Sub cmdMovePrevious_Click(sender As Object, e As EventArgs) Handles cmdMovePrevious.Click
        UpdateAnswer()
        ' At question 1 the answer is saved and the screen stays where it is.
        If CurrentQuestion > 1 Then
            CurrentQuestion -= 1
            LoadQuestion()
        End If
    End Sub

    Private Sub frmQuestion_MouseWheel(sender As Object, e As MouseEventArgs) Handles Me.MouseWheel
        ' AutoScrollPosition reads back as negative offsets but is set with positive ones, hence
        ' the first * -1. A wheel-up Delta is positive, so it is negated to move the view up. For
        ' example, at offset 200 (read as -200) a Delta of 120 sets Y to 80.
        Panel1.AutoScrollPosition = New Drawing.Point(Panel1.AutoScrollPosition.X, (Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1))
    End Sub

#End Region

#Region "Unanswered and Wrong Answer Move Buttons"
    Public Function CheckForUnanswered(Direction As Integer) As Boolean
        'Create a connection to the bank database
        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnDatabase As New OleDbConnection(strConnection)
        Try
            'Check to see if there is another unanswered question.  Direction signifies either forward through 
            'the question or backwards
            Dim sSQL As String
            cnDatabase.Open()

            'Get data going forward or backwards based on what direction is passed on to the function.
            'We also force the loop to take into account whether or not we are in test mode or not.  If
            'test mode is on then we are only looking at ALL unanswered questions, if test mode is off,
            'then we are looking at all unanswered and correctly answered questions
            If bTest = True Then
                ' A Direction of 1 searches forward; any other value searches backward.
                If Direction = 1 Then
                    sSQL = "SELECT * from " & strTableName & " where [Done] = False and [YourAnswer] = -1 and [QuestionNumber] > " & CurrentQuestion
                Else
                    sSQL = "SELECT * from " & strTableName & " where [Done] = False and [YourAnswer] = -1 and [QuestionNumber] < " & CurrentQuestion
                End If
            Else
                If Direction = 1 Then
                    sSQL = "SELECT * from " & strTableName & " where [Done] = False and [QuestionNumber] > " & CurrentQuestion
                Else
                    sSQL = "SELECT * from " & strTableName & " where [Done] = False and [QuestionNumber] < " & CurrentQuestion
                End If
            End If

            'Set the command object
            Dim cmdAnswers As New OleDbCommand(sSQL, cnDatabase)
            Dim drReader As OleDbDataReader
            drReader = cmdAnswers.ExecuteReader
            ' The answer only reports whether at least one row matched, so no ORDER BY is needed.
            If drReader.HasRows = True Then
                'If we find a match, let's get outta here
                drReader.Close()
                cnDatabase.Close()
                Return True
            Else
                'No matching records
                drReader.Close()
                cnDatabase.Close()
                Return False
            End If


        Catch ex As Exception
            cnDatabase.Close()

            'There was an error.  Setup an error handle to give us information for debugging.
            Dim Report As New frmErrorReport
            ' Each handler reports with its own GT code so a report identifies where it came from.
            ' The stack trace is added only when there is one.
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT041" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT041" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()

            ' An error returns False after its report, so a caller cannot tell a failed query from
            ' "no more questions".
            Return False

        End Try

    End Function

    Public Function CheckForWrongAnswer() As Boolean
        'Create a connection to the bank database
        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnDatabase As New OleDbConnection(strConnection)
        Try
            'Check to see if there is another question that was wrong.
            Dim sSQL As String
            cnDatabase.Open()

            ' This check only looks forward from the current question.
            sSQL = "SELECT * from " & strTableName & " where [Correct] = False and [Done] = True and [QuestionNumber] > " & CurrentQuestion

            'Set the command object
            Dim cmdAnswers As New OleDbCommand(sSQL, cnDatabase)
            Dim drReader As OleDbDataReader
            drReader = cmdAnswers.ExecuteReader
            If drReader.HasRows = True Then
                'If we find a match, let's get outta here
                drReader.Close()
                cnDatabase.Close()
                Return True
            Else
                'No matching records
                drReader.Close()
                cnDatabase.Close()
                Return False
            End If


        Catch ex As Exception
            cnDatabase.Close()

            'There was an error.  Setup an error handle to give us information for debugging.
            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT056" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT056" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()

            Return False

        End Try

    End Function

    Private Sub cmdMoveNextUnanswered_Click(sender As Object, e As EventArgs) Handles cmdMoveNextUnanswered.Click
        'Jump to the next unanswered question
        'Create a connection to the bank database
        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnDatabase As New OleDbConnection(strConnection)
        Try
            ' Saving before the search stores the current answer under the current number. Once
            ' CurrentQuestion moves, the answer would be written to the wrong record.
            UpdateAnswer()
            cnDatabase.Open()

            'Declare the command
            Dim cmdAnswers As OleDb.OleDbCommand
            If bTest = True Then
                ' Ascending order makes the first row the nearest unanswered question after the
                ' current one. In test mode a question counts as unanswered only if it is not done
                ' and has no saved choice.
                cmdAnswers = New OleDbCommand("SELECT * from " & strTableName & " where [Done] = False and [YourAnswer] = -1 and [QuestionNumber] > " & CurrentQuestion & " order by [QuestionNumber]", cnDatabase)
            Else
                cmdAnswers = New OleDbCommand("SELECT * from " & strTableName & " where [Done] = False and [QuestionNumber] > " & CurrentQuestion & " order by [QuestionNumber]", cnDatabase)
            End If

            'Execute the command and load the data
            Dim drReader As OleDbDataReader
            drReader = cmdAnswers.ExecuteReader()

            If drReader.HasRows Then
                drReader.Read()
                ' Only the first row is read. The reader and connection stay open until
                ' LoadQuestion returns.
                CurrentQuestion = drReader.Item("QuestionNumber")

                'Load the next question
                LoadQuestion()

                'Close the reader
                drReader.Close()
                cnDatabase.Close()
            Else
                'No records found.  Close the reader and display a message
                drReader.Close()
                cnDatabase.Close()

                Dim Message As New frmMessageBox
                Message.Text = "JalleLix"
                Message.cmdOK.Text = "OK"
                Message.lblMsg.Text = "There are no more unanswered questions after this current question."
                Message.ShowDialog()

            End If

        Catch ex As Exception
            cnDatabase.Close()

            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT042" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT042" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()

        End Try

    End Sub

    Private Sub cmdPreviousUnanswered_Click(sender As Object, e As EventArgs) Handles cmdPreviousUnanswered.Click
        'Jump to the previous unanswered question
        'Create a connection to the bank database
        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnDatabase As New OleDbConnection(strConnection)
        Try
            UpdateAnswer()
            cnDatabase.Open()

            'Declare the command
            Dim cmdAnswers As OleDb.OleDbCommand
            If bTest = True Then
                ' Descending order makes the first row the nearest unanswered question before the
                ' current one.
                cmdAnswers = New OleDbCommand("SELECT * from " & strTableName & " where [Done] = False and [YourAnswer] = -1 and [QuestionNumber] < " & CurrentQuestion & " order by [QuestionNumber] DESC", cnDatabase)
            Else
                cmdAnswers = New OleDbCommand("SELECT * from " & strTableName & " where [Done] = False and [QuestionNumber] < " & CurrentQuestion & " order by [QuestionNumber] DESC", cnDatabase)
            End If

            'Execute the command and load the data
            Dim drReader As OleDbDataReader
            drReader = cmdAnswers.ExecuteReader()

            If drReader.HasRows Then
                drReader.Read()
                CurrentQuestion = drReader.Item("QuestionNumber")

                'Load the previous question
                LoadQuestion()

                'Close the reader
                drReader.Close()
                cnDatabase.Close()
            Else
                'No records found.  Close the reader and display a message
                drReader.Close()
                cnDatabase.Close()

                Dim Message As New frmMessageBox
                Message.Text = "JalleLix"
                Message.cmdOK.Text = "OK"
                Message.lblMsg.Text = "There are no more unanswered questions before this current question."
                Message.ShowDialog()

            End If

        Catch ex As Exception
            cnDatabase.Close()

            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT043" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT043" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()

        End Try

    End Sub

    Private Sub cmdMoveNextWrong_Click(sender As Object, e As EventArgs) Handles cmdMoveNextWrong.Click

        'Create a connection to the bank database
        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnDatabase As New OleDbConnection(strConnection)
        Try
            ' Only questions already marked done and wrong are matched. A question that was
            ' skipped never appears here.
            UpdateAnswer()
            cnDatabase.Open()

            'Declare the command
            Dim cmdAnswers As New OleDbCommand("SELECT * from " & strTableName & " where [Done] = True and [Correct] = False and [QuestionNumber] > " & CurrentQuestion & " order by [QuestionNumber]", cnDatabase)

            'Execute the command and load the data
            Dim drReader As OleDbDataReader
            drReader = cmdAnswers.ExecuteReader()

            If drReader.HasRows Then
                drReader.Read()
                CurrentQuestion = drReader.Item("QuestionNumber")

                'Load the next wrong answer question
                LoadQuestion()

                'Close the reader
                drReader.Close()
                cnDatabase.Close()
            Else
                'No records found.  Close the reader and display a message
                drReader.Close()
                cnDatabase.Close()

                Dim Message As New frmMessageBox
                Message.Text = "JalleLix"
                Message.cmdOK.Text = "OK"
                Message.lblMsg.Text = "There are no more questions with an incorrect answer after this current question."
                Message.ShowDialog()

            End If

        Catch ex As Exception
            cnDatabase.Close()
            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT044" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT044" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()

        End Try

    End Sub

    Private Sub cmdJumpTo_Click(sender As Object, e As EventArgs) Handles cmdJumpTo.Click

        Try
            bFormClosing = True
            ' The answer is saved before the prompt, so it is kept even if the prompt is
            ' cancelled.
            UpdateAnswer()

            'Find out which number the user wants to jump to
            Dim sJumpTo As String = InputBox("Which question would you like to jump to?", "Jump To Question", CurrentQuestion)

            'Check to see if the value entered was valid
            If sJumpTo = "" Then
                ' InputBox returns an empty string both on Cancel and on an empty entry, and both
                ' leave without a message.
                bFormClosing = False
                Exit Sub
            Else
                ' Val reads only the leading number, so text such as "abc" gives 0 and lands here,
                ' while "12abc" is taken as 12.
                If Val(sJumpTo) < 1 Then
                    Dim Message As New frmMessageBox
                    Message.Text = "Invalid Entry"
                    Message.cmdOK.Text = "OK"
                    Message.lblMsg.Text = "You must enter a number greater than 0 and less than or equal to " & TotalQuestions
                    Message.ShowDialog()
                ElseIf Val(sJumpTo) > TotalQuestions Then
                    Dim Message As New frmMessageBox
                    Message.Text = "Invalid Entry"
                    Message.cmdOK.Text = "OK"
                    Message.lblMsg.Text = "You must enter a number greater than 0 and less than or equal to " & TotalQuestions
                    Message.ShowDialog()
                ElseIf Val(sJumpTo) >= 1 And Val(sJumpTo) <= TotalQuestions Then
                    ' Only a value from 1 to TotalQuestions changes CurrentQuestion. Every other
                    ' path leaves the current question shown.
                    CurrentQuestion = Val(sJumpTo)
                    LoadQuestion()
                Else
                    Dim Message As New frmMessageBox
                    Message.Text = "Invalid Entry"
                    Message.cmdOK.Text = "OK"
                    Message.lblMsg.Text = "You must enter a number greater than 0 and less than or equal to " & TotalQuestions
                    Message.ShowDialog()
                End If
            End If

            ' bFormClosing is set only while this handler's prompts are open. Every path out of
            ' the handler, including the Catch, clears it again.
            bFormClosing = False

        Catch ex As Exception

            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT045" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT045" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()
            bFormClosing = False

        End Try

    End Sub
#End Region

#Region "Update Answer"
    Private Sub UpdateAnswer()

        ' UpdateAnswer reports every error in its own dialog and never throws to its caller.
        ' Navigation handlers therefore go on to move even when the save failed.
        Try
            'Update the record to record the user's answer either in test mode
            'or in tutorial mode
            If bConstructed Then
                'This is a constructed response question

                Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
                Dim cnDatabase As New OleDbConnection(strConnection)
                Try
                    ' In test mode this branch opens the connection and serialises the answer but
                    ' writes nothing to the bank.
                    cnDatabase.Open()

                    'First we save the user's temp solution as a mass array
                    Dim bytSolution() As Byte
                    ' The written answer is stored as a byte array in TX Text Control's internal
                    ' Unicode format. Whatever reads [Solution] back must load it with that same
                    ' stream type.
                    txUserSolution.Save(bytSolution, BinaryStreamType.InternalUnicodeFormat)

                    'We then record this in the bank record
                    Dim cmdUpdate As New OleDbCommand("", cnDatabase)

                    'Record the user's stuff if NOT in test mode
                    If Not bTest Then
                        cmdUpdate.CommandText = "Update " & strTableName & " set [Solution]=@UserSolution, [TimeElapsed]='" & TimeRemaining & "', [Check01]=@Check01, [Check02]=@Check02, [Check03]=@Check03, [Check04]=@Check04, [Check05]=@Check05, [Check06]=@Check06, [Check07]=@Check07, [Check08]=@Check08, [Check09]=@Check09, [Check10]=@Check10, [TotalMarks]=@TotalMarks where [QuestionNumber] = " & CurrentQuestion
                        ' OleDb binds parameters by position, not by name. These AddWithValue
                        ' calls must stay in the same order as the @ placeholders in the
                        ' CommandText above: solution, the ten checks, then TotalMarks. Reordering
                        ' either side writes values into the wrong columns.
                        cmdUpdate.Parameters.AddWithValue("@UserSolution", bytSolution)
                        ' Each criterion box is stored as 1 when checked and 0 when not, as a
                        ' 16-bit integer.
                        Dim bCheck01 As Int16
                        If chkCriteria01.Checked Then
                            bCheck01 = 1
                        Else
                            bCheck01 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check01", bCheck01)
                        Dim bCheck02 As Int16
                        If chkCriteria02.Checked Then
                            bCheck02 = 1
                        Else
                            bCheck02 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check02", bCheck02)
                        Dim bCheck03 As Int16
                        If chkCriteria03.Checked Then
                            bCheck03 = 1
                        Else
                            bCheck03 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check03", bCheck03)
                        Dim bCheck04 As Int16
                        If chkCriteria04.Checked Then
                            bCheck04 = 1
                        Else
                            bCheck04 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check04", bCheck04)
                        Dim bCheck05 As Int16
                        If chkCriteria05.Checked Then
                            bCheck05 = 1
                        Else
                            bCheck05 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check05", bCheck05)
                        Dim bCheck06 As Int16
                        If chkCriteria06.Checked Then
                            bCheck06 = 1
                        Else
                            bCheck06 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check06", bCheck06)
                        Dim bCheck07 As Int16
                        If chkCriteria07.Checked Then
                            bCheck07 = 1
                        Else
                            bCheck07 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check07", bCheck07)
                        Dim bCheck08 As Int16
                        If chkCriteria08.Checked Then
                            bCheck08 = 1
                        Else
                            bCheck08 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check08", bCheck08)
                        Dim bCheck09 As Int16
                        If chkCriteria09.Checked Then
                            bCheck09 = 1
                        Else
                            bCheck09 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check09", bCheck09)
                        Dim bCheck10 As Int16
                        If chkCriteria10.Checked Then
                            bCheck10 = 1
                        Else
                            bCheck10 = 0
                        End If
                        cmdUpdate.Parameters.AddWithValue("@Check10", bCheck10)

                        cmdUpdate.Parameters.AddWithValue("@TotalMarks", intScore)

                        cmdUpdate.ExecuteNonQuery()
                    End If

                    cnDatabase.Close()

                Catch ex As Exception
                    cnDatabase.Close()
                    'Error trying to write to the database.  Setup an error handle to give us information for debugging.
                    Dim Report As New frmErrorReport
                    If Not ex.StackTrace = vbNullString Then
                        Report.txtError.Text = "Code:  GT060" & vbCrLf & "Error while updating the answer." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
                    Else
                        Report.txtError.Text = "Code:  GT060" & vbCrLf & "Error while updating the answer." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
                    End If
                    Report.ShowDialog()
                End Try

            Else

                'This is a multiple choice question.

                Dim iUserAnswer As Integer

                'Determine which answer was chosen
                If optAnswer1.Checked Then
                    ' Options 1 to 7 are stored as 0 to 6, with -1 for no choice. This is the same
                    ' encoding that cmdSolution compares against [Answer] and that the unanswered
                    ' searches test with -1.
                    iUserAnswer = 0
                ElseIf optAnswer2.Checked Then
                    iUserAnswer = 1
                ElseIf optAnswer3.Checked Then
                    iUserAnswer = 2
                ElseIf optAnswer4.Checked Then
                    iUserAnswer = 3
                ElseIf optAnswer5.Checked Then
                    iUserAnswer = 4
                ElseIf optAnswer6.Checked Then
                    iUserAnswer = 5
                ElseIf optAnswer7.Checked Then
                    iUserAnswer = 6
                Else
                    iUserAnswer = -1
                End If

                'Now let's update the database with the answer IF we are not in test mode
                'Create a connection to the bank database
                Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
                Dim cnDatabase As New OleDbConnection(strConnection)
                Try

                    cnDatabase.Open()

                    'Set up the command
                    Dim sSQL As String
                    If bTest = True Then
                        ' In test mode only the chosen option is stored and [Done] is left alone.
                        ' [YourAnswer] = -1 is therefore the only sign that a test question was
                        ' never touched, which is why the test-mode searches filter on it.
                        sSQL = "Update " & strTableName & " set [YourAnswer] = " & iUserAnswer & " where [QuestionNumber] = " & CurrentQuestion
                    Else
                        ' Outside test mode the remaining time is saved along with the choice.
                        ' [Done] is still not set here; only cmdSolution_Click sets it.
                        sSQL = "Update " & strTableName & " set [YourAnswer] = " & iUserAnswer & ", [TimeElapsed] = '" & TimeRemaining & "' where [QuestionNumber] = " & CurrentQuestion
                    End If

                    'Set the command object
                    Dim cmdUpdateAnswer As New OleDb.OleDbCommand(sSQL, cnDatabase)

                    'Execute the command
                    cmdUpdateAnswer.ExecuteNonQuery()
                    cnDatabase.Close()

                Catch ex As Exception
                    cnDatabase.Close()

                    'Error trying to write to the database.  Setup an error handle to give us information for debugging.
                    Dim Report As New frmErrorReport
                    If Not ex.StackTrace = vbNullString Then
                        Report.txtError.Text = "Code:  GT047" & vbCrLf & "Error while updating the answer." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
                    Else
                        Report.txtError.Text = "Code:  GT047" & vbCrLf & "Error while updating the answer." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
                    End If
                    Report.ShowDialog()

                End Try
            End If

        Catch ex As Exception

            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT046" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT046" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()

        End Try

    End Sub
#End Region

#Region "Clickable Text Answers"
    ''' <summary>
    ''' Clicking an answer's text selects its option only while that option is enabled. A disabled
    ''' option is left as it is.
    ''' </summary>
    Private Sub txAnswer1_Click(sender As Object, e As EventArgs) Handles txAnswer1.Click
        'If a user clicks the answer in the text box, then check
        'that option.
        If optAnswer1.Enabled = True Then
            optAnswer1.Checked = True
        End If
    End Sub

    Private Sub txAnswer2_Click(sender As Object, e As EventArgs) Handles txAnswer2.Click
        'If a user clicks the answer in the text box, then check
        'that option.
        If optAnswer2.Enabled = True Then
            optAnswer2.Checked = True
        End If
    End Sub

    Private Sub txAnswer3_Click(sender As Object, e As EventArgs) Handles txAnswer3.Click
        'If a user clicks the answer in the text box, then check
        'that option.
        If optAnswer3.Enabled = True Then
            optAnswer3.Checked = True
        End If
    End Sub

    Private Sub txAnswer4_Click(sender As Object, e As EventArgs) Handles txAnswer4.Click
        'If a user clicks the answer in the text box, then check
        'that option.
        If optAnswer4.Enabled = True Then
            optAnswer4.Checked = True
        End If
    End Sub

    Private Sub txAnswer5_Click(sender As Object, e As EventArgs) Handles txAnswer5.Click
        'If a user clicks the answer in the text box, then check
        'that option.
        If optAnswer5.Enabled = True Then
            optAnswer5.Checked = True
        End If
    End Sub

    Private Sub txAnswer6_Click(sender As Object, e As EventArgs) Handles txAnswer6.Click
        'If a user clicks the answer in the text box, then check
        'that option.
        If optAnswer6.Enabled = True Then
            optAnswer6.Checked = True
        End If
    End Sub

    Private Sub txAnswer7_Click(sender As Object, e As EventArgs) Handles txAnswer7.Click
        'If a user clicks the answer in the text box, then check
        'that option.
        If optAnswer7.Enabled = True Then
            optAnswer7.Checked = True
        End If
    End Sub
#End Region

#Region "Show Solution and Calculate Score Button"

    Private Sub cmdSolution_Click(sender As Object, e As EventArgs) Handles cmdSolution.Click

        'Create a connection to the bank database
        Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnDatabase As New OleDbConnection(strConnection)
        Dim strMultiple As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim cnMultiple As New OleDbConnection(strMultiple)
        Try
            If bConstructed = True Then
                bFormClosing = True
                ' Answering No leaves the record untouched, and bFormClosing is cleared on both
                ' the No and the Yes paths.
                Dim MsgFinished As DialogResult = MessageBox.Show("Are you sure you are finished answering this question?  If you click Yes, you will be unable to modify your answer.", "Finished Answering?", MessageBoxButtons.YesNo)
                Select Case MsgFinished
                    Case DialogResult.No
                        bFormClosing = False
                        Exit Sub
                End Select
                bFormClosing = False

                cnDatabase.Open()

                ' This SELECT only confirms that a record exists for CurrentQuestion before it is
                ' overwritten. The row's values are not used.
                Dim cmdGetData As New OleDbCommand("SELECT * from " & strTableName & " where [QuestionNumber] = " & CurrentQuestion, cnDatabase)
                Dim drReader As OleDbDataReader
                drReader = cmdGetData.ExecuteReader()

                If drReader.HasRows Then
                    'We've found our record
                    drReader.Read()
                    ' The reader must be closed before cmdGetData is reused for the UPDATE, because
                    ' the connection cannot run another command while a reader is open on it.
                    drReader.Close()

                    'Update the record in the database to have done = true
                    'First we save the user's temp solution as a mass array
                    Dim bytSolution() As Byte
                    txUserSolution.Save(bytSolution, BinaryStreamType.InternalUnicodeFormat)
                    ' Setting [Done] = True removes this question from the unanswered searches.
                    ' The confirmation above warns that the answer then cannot be changed.
                    cmdGetData.CommandText = "UPDATE " & strTableName & " Set [Solution]=@Solution, [Done]=True, [TimeElapsed]=" & TimeRemaining & " where [QuestionNumber] = " & CurrentQuestion
                    cmdGetData.Parameters.AddWithValue("@Solution", bytSolution)
                    cmdGetData.ExecuteNonQuery()

                    ' CurrentQuestion is not changed, so the LoadQuestion call below reloads the
                    ' same question number after it has been marked done.
                    cnDatabase.Close()
                Else
                    'No record found.  Data bank may be corrupt...exit
                    drReader.Close()
                    cnDatabase.Close()

                    MessageBox.Show("Error trying to read and write to the database file.  Can't find the record for question " & CurrentQuestion, "Error With The Question Bank")

                    Exit Sub
                End If

                'Regardless of whether or not the answer was correct, move on to the next question
                LoadQuestion()

            Else

                'Make sure we have an answer first before we continue...if there is no answer
                'recorded, then exit the sub.
                If optAnswer1.Checked = False And optAnswer2.Checked = False And optAnswer3.Checked = False And optAnswer4.Checked = False And optAnswer5.Checked = False And optAnswer6.Checked = False And optAnswer7.Checked = False Then
                    ' With no option checked, nothing is written and no lookup is made.
                    Dim Message As New frmMessageBox
                    Message.Text = "Oops...Which Answer?"
                    Message.cmdOK.Text = "OK"
                    Message.lblMsg.Text = "You must choose an answer to this question before you can review the solution."
                    bFormClosing = True
                    Message.ShowDialog()
                    bFormClosing = False
                    Exit Sub
                Else
                    'Do nothing...we simply wanted to check to see if there is a valid answer to review
                End If

                ' Timer1 is stopped only once an answer is confirmed. The no-answer path above
                ' returns with it still running.
                Timer1.Enabled = False

                '***************************************TUTORIAL MODE**********************************************************************************
                'We now know that there is a user answer.  Lets record that answer in the question bank
                'as either right or wrong

                'Determine which answer was chosen
                Dim iUserAnswer As Integer
                If optAnswer1.Checked Then
                    iUserAnswer = 0
                ElseIf optAnswer2.Checked Then
                    iUserAnswer = 1
                ElseIf optAnswer3.Checked Then
                    iUserAnswer = 2
                ElseIf optAnswer4.Checked Then
                    iUserAnswer = 3
                ElseIf optAnswer5.Checked Then
                    iUserAnswer = 4
                ElseIf optAnswer6.Checked Then
                    iUserAnswer = 5
                ElseIf optAnswer7.Checked Then
                    iUserAnswer = 6
                Else
                    iUserAnswer = -1
                End If

                cnMultiple.Open()

                'Search the database for the matching record that we need to compare the correct answer
                'to the user's answer
                Dim cmdGetData As New OleDbCommand("SELECT * from " & strTableName & " where [QuestionNumber] = " & CurrentQuestion, cnMultiple)
                Dim drReader As OleDbDataReader
                drReader = cmdGetData.ExecuteReader()

                ' [Answer] is compared with the 0-based option index. Both outcomes set [Done] =
                ' True and differ only in [Correct]. The wrong-answer search relies on that pair,
                ' [Done] = True with [Correct] = False.
                If drReader.HasRows Then
                    'We've found a match...lets read it so we can check the answer
                    drReader.Read()

                    'Compare the answers
                    '******************
                    If drReader.Item("Answer") = iUserAnswer Then
                        'The answer is correct
                        drReader.Close()

                        'Update the record in the database to have done = true, correct = true, and put the user's answer into
                        'the database.
                        cmdGetData.CommandText = "UPDATE " & strTableName & " Set [YourAnswer] = " & iUserAnswer & ", [Done] = True, [Correct] = True, [TimeElapsed] = " & TimeRemaining & " where [QuestionNumber] = " & CurrentQuestion
                        cmdGetData.ExecuteNonQuery()

                    Else
                        'The answer is incorrect
                        drReader.Close()

                        'Update the record in the database to have done = true, correct = false, and put the user's answer into
                        'the database.
                        cmdGetData.CommandText = "UPDATE " & strTableName & " Set [YourAnswer] = " & iUserAnswer & ", [Done] = True, [Correct] = False, [TimeElapsed] = " & TimeRemaining & " where [QuestionNumber] = " & CurrentQuestion
                        cmdGetData.ExecuteNonQuery()

                    End If

                    'Close the database connection
                    cnMultiple.Close()
                Else
                    'No record found.  Data bank may be corrupt...exit
                    drReader.Close()
                    cnMultiple.Close()

                    MessageBox.Show("Error trying to read and write to the database file.  Can't find the record for question " & CurrentQuestion, "Error With The Question Bank")

                    ' If the record is missing, LoadQuestion is skipped and the screen stays as it
                    ' was.
                    Exit Sub
                End If

                'Regardless of whether or not the answer was correct, move on to the next question
                LoadQuestion()

            End If

        Catch ex As Exception
            cnDatabase.Close()
            cnMultiple.Close()
            Dim Report As New frmErrorReport
            If Not ex.StackTrace = vbNullString Then
                Report.txtError.Text = "Code:  GT053" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                Report.txtError.Text = "Code:  GT053" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            Report.ShowDialog()
        End Try

    End Sub

#End Region

#Region "Convert Time"
    ''' <summary>
    ''' Turns a count of seconds into an hh:mm:ss string by building a time on a fixed date and
    ''' returning only its time of day.
    ''' </summary>
    Public Function ConvertTime(iTime As Integer) As String
        'This function simply converts the number of seconds back into a date time formatted string.

        Dim seconds As Integer = iTime Mod 60
        ' iTime minus seconds is always a multiple of 60, so this division is exact even though
        ' the type is Double.
        Dim totalMinutes As Double = (iTime - seconds) / 60
        Dim minutes As Integer = totalMinutes Mod 60
        Dim hours As Integer = (totalMinutes - minutes) / 60
        ' For example, 3725 seconds gives 1 hour, 2 minutes and 5 seconds, which formats as
        ' 01:02:05. An input of 86400 or more makes the hour 24 or higher, and a negative input
        ' gives a negative second; in both cases the Date constructor throws.
        Return New Date(1900, 1, 1, hours, minutes, seconds).TimeOfDay.ToString

    End Function
#End Region

End Class
