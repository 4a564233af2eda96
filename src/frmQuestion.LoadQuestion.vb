' Loads the question row whose QuestionNumber equals CurrentQuestion from the strTableName table
' of the question bank and lays it out on the form. It uses either a written-answer layout
' (bConstructed) or a multiple-choice layout. Each text block is read from a byte field into its
' text control and placed directly below the control before it, so every position depends on the
' loaded height of the one above. The row's Done field, together with the shared flags bTest,
' bSolutions and bResetTime, decides which marking, solution, timer and navigation controls appear
' or are enabled. pnlCover stays up while this runs, and any exception ends in an error dialog.
Imports System.Data.OleDb
Partial Public Class frmQuestion
    Inherits System.Windows.Forms.Form

#Region "Functions/Routines"
    ''' <summary>
    ''' Callers must set strFileName, BankPwd, strTableName, CurrentQuestion and TotalQuestions
    ''' first; the method reads them but never changes them. It writes TimeRemaining, intScore,
    ''' intTotalScore, bReLoadControls, bFormLoaded and bResetTime, which other code on this form
    ''' shares, and it starts or stops Timer1. A caller that wants the stored time and the timer
    ''' left alone for one load can set bResetTime to False before calling, because the method sets
    ''' it back to True when it finishes.
    ''' </summary>
    Private Sub LoadQuestion()

        ' -----------------------------------------------------
        ' Load Question
        ' We load the question from it's corresponding table
        ' in the question bank.  This routine gets called each
        ' time a new question is requested, either by you or
        ' by the code itself.
        ' -----------------------------------------------------
        ' [21.1.2.0]  02/02/15 - Improved.
        ' [22.1.2.0]  09/23/15 - Improved.
        ' [22.2.1.0]  12/10/16 - Improved.
        ' [25.1.0.0]  09/26/24 - Rewrote back end logic.
        ' -----------------------------------------------------

        Dim bNextWrong As Boolean = False
        ' bQuestionDone copies the row's Done field in the paths below and then picks what is
        ' shown. When True, the marking criteria and the model solution appear; when False, only
        ' the answer area does. bNextWrong reaches a control only in the multiple-choice branch,
        ' where it enables cmdMoveNextWrong.
        Dim bQuestionDone As Boolean = False

        ' =====================================================
        ' Used to control re-size events and prevent window
        ' re-sizing when we don't want to.
        bFormLoaded = True

        ' =====================================================
        '  Show that we are loading 
        '  the question.
        pnlCover.Visible = True

        ' =====================================================
        '  Setup score and other variables
        '  on form.
        intScore = 0
        ' Both totals restart at zero on every load. intTotalScore is built up with += from the
        ' ten Score fields further down and would otherwise carry the previous question's marks.
        ' Nothing in this method raises intScore, so the score label reads 0 of the loaded total,
        ' for example "0 of 7 Marks".
        intTotalScore = 0

        ' =====================================================
        '  Connect to database using OLEDB.
        Dim strCon As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        ' The Jet 4.0 OLE DB provider opens the bank file named by strFileName as user Admin, with
        ' BankPwd as the database password. The connection lives only for this call and is closed
        ' on both the success path and the error path.
        Dim oCN As New OleDb.OleDbConnection(strCon)

        ' Everything from opening the connection to closing the reader sits inside this Try. A
        ' failure at any step, including a bad cast of a null field, stops the layout wherever it
        ' had reached and jumps to the error report below.
        Try

            ' =====================================================
            '  Open Connection
            oCN.Open()

            ' =====================================================
            '  Query database using OLEDB
            '  on database objects and specific table.
            '  We don't care about any other table, just the table
            '  we specify our query on.
            Dim oCMD As New OleDb.OleDbCommand("SELECT * from " & strTableName & " where [QuestionNumber] = ?", oCN)
            ' OLE DB binds parameters by position, not by name, so the single ? placeholder
            ' receives CurrentQuestion and the "@QuestionNumber" name serves only as a label. A
            ' table name cannot be a parameter, so strTableName is joined into the command text.
            oCMD.Parameters.AddWithValue("@QuestionNumber", CurrentQuestion)

            ' =====================================================
            '  Specify that we are going to read a stream of data.
            '  Read query.  We could use a OleDbDataAdapter but there
            '  really is no need to, since we already know what we
            '  are doing.
            Dim oDR As OleDbDataReader = oCMD.ExecuteReader

            ' =====================================================
            '  Put information from table into appropriate
            '  controls.
            If oDR.HasRows Then
                ' =====================================================
                '  Read data from table.  The memo fields are stored
                '  as byte arrays and are loaded into their
                '  text controls further down.
                oDR.Read()
                ' Only the first matching row is read; if the table held two rows with the same
                ' QuestionNumber, the later ones would be ignored. With CurrentQuestion 3 and
                ' TotalQuestions 40, the label reads "Question:  3  of  40", with two spaces
                ' around each part.
                lblQuestionNumber.Text = "Question:  " & CurrentQuestion & "  of  " & TotalQuestions

                ' =====================================================
                '  Change properties on form to allow for maximum question
                '  viewing per question.
                bReLoadControls = False

                ' The layout rule is that each text box ends 24 pixels inside Panel1's right edge.
                ' Only txQuestion is tested; if its right edge already sits there, every other box
                ' is assumed to match and none is resized. Example: Panel1.Width 800 and
                ' txQuestion.Left 12 give a width of 764 and a right edge of 776, which is 800
                ' minus 24. bReLoadControls, cleared just above, is set back to True only in the
                ' multiple-choice branch, after its question text loads.
                If txQuestion.Left + txQuestion.Width <> Panel1.Width - 24 Then
                    ' =====================================================
                    '  Change where each rich text box control ends
                    '  on the needed named control, by finding the
                    '  proper locations for left and size.
                    ' -----------------------------------------------------
                    txQuestion.Width = Panel1.Width - txQuestion.Left - 24
                    txAnswer1.Width = Panel1.Width - txAnswer1.Left - 24
                    txAnswer2.Width = Panel1.Width - txAnswer2.Left - 24
                    txAnswer3.Width = Panel1.Width - txAnswer3.Left - 24
                    txAnswer4.Width = Panel1.Width - txAnswer4.Left - 24
                    txAnswer5.Width = Panel1.Width - txAnswer5.Left - 24
                    txAnswer6.Width = Panel1.Width - txAnswer6.Left - 24
                    txAnswer7.Width = Panel1.Width - txAnswer7.Left - 24
                    txSolution.Width = Panel1.Width - txSolution.Left - 24

                    ' The ten criteria boxes follow the same 24-pixel rule. They are sized again
                    ' at the end of the written branch, so their width holds there even when this
                    ' block is skipped.
                    txCriteria01.Width = Panel1.Width - txCriteria01.Left - 24
                    txCriteria02.Width = Panel1.Width - txCriteria02.Left - 24
                    txCriteria03.Width = Panel1.Width - txCriteria03.Left - 24
                    txCriteria04.Width = Panel1.Width - txCriteria04.Left - 24
                    txCriteria05.Width = Panel1.Width - txCriteria05.Left - 24
                    txCriteria06.Width = Panel1.Width - txCriteria06.Left - 24
                    txCriteria07.Width = Panel1.Width - txCriteria07.Left - 24
                    txCriteria08.Width = Panel1.Width - txCriteria08.Left - 24
                    txCriteria09.Width = Panel1.Width - txCriteria09.Left - 24
                    txCriteria10.Width = Panel1.Width - txCriteria10.Left - 24

                    txUserSolution.Width = Panel1.Width - txUserSolution.Left - 24
                    ' The written branch below sets txUserSolution.Height back to 18 before
                    ' loading it, and the multiple-choice branch hides the control, so this
                    ' 300-pixel height does not carry into either layout.
                    txUserSolution.Height = 300
                End If

                ' =====================================================
                '  Show/hide questions, user solution, sound bites,
                '  future button options, and score.
                If bConstructed Then
                    ' =====================================================
                    '  Make answer buttons, boxes, etc. invisible.
                    '  Make user solution, etc. Visible.
                    txAnswer1.Visible = False
                    ' The written layout hides every multiple-choice control: the seven answer
                    ' boxes, their option buttons, and the correct and wrong pictures. Nothing
                    ' from a multiple-choice question viewed earlier stays on screen.
                    txAnswer2.Visible = False
                    txAnswer3.Visible = False
                    txAnswer4.Visible = False
                    txAnswer5.Visible = False
                    txAnswer6.Visible = False
                    txAnswer7.Visible = False
                    optAnswer1.Visible = False
                    optAnswer2.Visible = False
                    optAnswer3.Visible = False
                    optAnswer4.Visible = False
                    optAnswer5.Visible = False
                    optAnswer6.Visible = False
                    optAnswer7.Visible = False
                    picCorrect.Visible = False
                    picWrong.Visible = False

                    ' The next-wrong, sound-bite and unanswered-question buttons belong to the
                    ' multiple-choice layout. The written layout shows first and last navigation
                    ' instead, and the multiple-choice branch hides those two again.
                    cmdMoveNextWrong.Visible = False
                    cmdSoundBite.Visible = False
                    cmdPreviousUnanswered.Visible = False
                    cmdMoveNextUnanswered.Visible = False

                    cmdMoveFirst.Visible = True
                    cmdMoveLast.Visible = True

                    lblUsersSolution.Visible = True

                    ' lblScore stays hidden here and is shown again only in the Done path, once it
                    ' has been placed beside the answer key label.
                    lblScore.Visible = False

                    txCriteria01.Visible = False
                    txCriteria02.Visible = False
                    txCriteria03.Visible = False
                    txCriteria04.Visible = False
                    txCriteria05.Visible = False
                    txCriteria06.Visible = False
                    txCriteria07.Visible = False
                    txCriteria08.Visible = False
                    txCriteria09.Visible = False
                    txCriteria10.Visible = False
                    chkCriteria01.Visible = False
                    chkCriteria02.Visible = False
                    chkCriteria03.Visible = False
                    chkCriteria04.Visible = False
                    chkCriteria05.Visible = False
                    chkCriteria06.Visible = False
                    chkCriteria07.Visible = False
                    chkCriteria08.Visible = False
                    chkCriteria09.Visible = False
                    chkCriteria10.Visible = False

                    ' The ticks are cleared before any row data is read, so a question that is not
                    ' Done shows no leftover marks from the question viewed before it.
                    chkCriteria01.Checked = False
                    chkCriteria02.Checked = False
                    chkCriteria03.Checked = False
                    chkCriteria04.Checked = False
                    chkCriteria05.Checked = False
                    chkCriteria06.Checked = False
                    chkCriteria07.Checked = False
                    chkCriteria08.Checked = False
                    chkCriteria09.Checked = False
                    chkCriteria10.Checked = False

                    lblAnswerKey.Visible = False
                    lblSolution.Visible = False

                    intScore = 0
                    ' The go-to group and its four jump buttons appear only for written answers;
                    ' the multiple-choice branch hides the group and each button.
                    grpGoto.Visible = True
                    cmdGotoClientSit.Visible = True
                    cmdGotoMarkingKey.Visible = True
                    cmdGotoSolution.Visible = True
                    cmdGotoYourAnswer.Visible = True

                    ' =====================================================
                    '  Reset text in Rich Text boxes on form
                    '  to get rid of any visual and other data that is too
                    '  large.  This reloads the current question.
                    txQuestion.ResetContents()
                    ' txUserSolution gets a height of 18 before its content is loaded. The
                    ' placement below reads Size.Height after each Load, so the height a control
                    ' has after loading is what pushes the next control down.
                    txUserSolution.ResetContents()
                    txUserSolution.Height = 18
                    ' txSolution is cleared here but reloaded only in the Done path below; in the
                    ' other path it is hidden.
                    txSolution.ResetContents()

                    ' Clearing all ten criteria boxes means a question that is not Done keeps no
                    ' criteria text from a question shown earlier.
                    txCriteria01.ResetContents()
                    txCriteria02.ResetContents()
                    txCriteria03.ResetContents()
                    txCriteria04.ResetContents()
                    txCriteria05.ResetContents()
                    txCriteria06.ResetContents()
                    txCriteria07.ResetContents()
                    txCriteria08.ResetContents()
                    txCriteria09.ResetContents()
                    txCriteria10.ResetContents()

                    ' =====================================================
                    '  Put information from table into appropriate
                    '  controls.
                    ' ------------------------------------------------------
                    '  Data is being stored as blob (byte arrays).  We
                    '  must load the text control from the stream data
                    '  that is being found, converted as a byte array.
                    Dim b_data() As Byte

                    ' =====================================================
                    '  For Constructed Response form
                    '  Here we read in the byte data of the memo fields
                    '  off each data point.
                    '  These correspond to the questions on the form.
                    b_data = oDR.Item("Question")
                    Me.txQuestion.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                    ' Each block in the vertical chain starts from the bottom of the one above.
                    ' Here the label sits 25 pixels below the question box, so txQuestion at Y 10
                    ' with height 200 puts lblUsersSolution at Y 235.
                    lblUsersSolution.Location = New Point(lblUsersSolution.Location.X, txQuestion.Location.Y + txQuestion.Size.Height + 25)
                    ' In this written branch the Solution field holds the user's own answer. The
                    ' multiple-choice branch reads Solution as the model solution, and this branch
                    ' takes its model solution from OurSolution.
                    b_data = oDR.Item("Solution")
                    ' The answer is loaded as internal Unicode format, while every other field in
                    ' this method uses internal format; the stored bytes have to match the format
                    ' named in each Load call.
                    Me.txUserSolution.Load(b_data, TXTextControl.BinaryStreamType.InternalUnicodeFormat)
                    ' The answer box follows the label with no gap. With the label at Y 235 and a
                    ' height of 20, the box starts at Y 255. Everything placed later in this
                    ' layout measures from this box's bottom edge.
                    txUserSolution.Location = New Point(txUserSolution.Location.X, lblUsersSolution.Location.Y + lblUsersSolution.Size.Height)

                    ' VB's And evaluates both sides, so CheckForUnanswered runs even on the last
                    ' question. The button is enabled only when the question is not the last and
                    ' the check with argument 1 returns True. Both branches pass 1 for the
                    ' next-unanswered button and 0 for the previous one.
                    If CurrentQuestion <> TotalQuestions And CheckForUnanswered(1) Then
                        cmdMoveNextUnanswered.Enabled = True
                    Else
                        cmdMoveNextUnanswered.Enabled = False
                    End If

                    ' The mirror test for the previous-unanswered button needs a question other
                    ' than 1 and a True result from CheckForUnanswered(0). In this layout both
                    ' buttons were hidden above, so only their enabled state is set.
                    If CurrentQuestion <> 1 And CheckForUnanswered(0) Then
                        cmdPreviousUnanswered.Enabled = True
                    Else
                        cmdPreviousUnanswered.Enabled = False
                    End If

                    ' =====================================================
                    '  Enable move controls.
                    cmdMovePrevious.Enabled = True
                    ' Both move buttons start enabled, and the two checks below switch one off at
                    ' either end. With TotalQuestions 1 both checks match and the second one wins,
                    ' leaving Previous enabled and Next disabled.
                    cmdMoveNext.Enabled = True

                    ' =====================================================
                    '  Find out if first question, enable/disable previous
                    '  command button.
                    If CurrentQuestion = 1 Then
                        cmdMovePrevious.Enabled = False
                        cmdMoveNext.Enabled = True
                        bNextWrong = True
                    End If

                    ' =====================================================
                    '  Find out if last question, enable/disable next
                    '  command button.
                    If CurrentQuestion = TotalQuestions Then
                        cmdMovePrevious.Enabled = True
                        cmdMoveNext.Enabled = False
                        bNextWrong = False
                    End If

                    ' =====================================================
                    '  Check to see if user has solved question,
                    '  enable/disable solve and hint command buttons.
                    '  Punch in right answer and messages if the
                    '  user has it correctly.
                    If bTest = False Then
                        ' A Done row must hold a TimeElapsed value. A DBNull there makes the
                        ' conversion throw, and the load ends in the Catch block with the form half
                        ' updated.
                        If oDR.Item("Done") = True Then
                            bQuestionDone = True
                            ' A Done written answer is locked. The solution and hint buttons are
                            ' disabled, the answer box becomes read-only, and Timer1 stops, so the
                            ' label shows the stored total rather than a running count.
                            cmdSolution.Enabled = False
                            cmdHint.Enabled = False
                            txUserSolution.EditMode = TXTextControl.EditMode.ReadOnly
                            Timer1.Enabled = False
                            TimeRemaining = oDR.Item("TimeElapsed")
                            lblTime.Text = "Time Elapsed:  " & ConvertTime(TimeRemaining)
                        Else
                            bQuestionDone = False
                            cmdSolution.Enabled = True
                            ' A question not yet done reopens the answer box for editing and
                            ' enables the solution button. The hint button follows the row's
                            ' HasConcept flag, so it is enabled only when that field is True.
                            If oDR.Item("HasConcept") = True Then
                                cmdHint.Enabled = True
                            Else
                                cmdHint.Enabled = False
                            End If
                            txUserSolution.EditMode = TXTextControl.EditMode.Edit
                            ' bResetTime is True on every call unless a caller cleared it just
                            ' before, because this method sets it back to True at the end. When it
                            ' is False, the timer and the time label are left as they were for
                            ' this load.
                            If bResetTime = True Then
                                ' =====================================================
                                '  We want to report the user's time as the time
                                '  to answer the question, even if the question
                                '  has been loaded out of order.
                                ' -----------------------------------------------------
                                If IsDBNull(oDR.Item("TimeElapsed")) Then
                                    ' =====================================================
                                    '  Set all values associated with timer to zero
                                    '  if we haven't started timing it.
                                    TimeRemaining = 0
                                Else
                                    ' =====================================================
                                    '  Otherwise carry on from the time
                                    '  already spent on the question.
                                    TimeRemaining = oDR.Item("TimeElapsed")
                                End If
                                ' TimeRemaining is set before Timer1 is enabled, and the label is
                                ' written straight away, so the shown value matches the stored
                                ' time (or 0 for a question never timed) even before the timer
                                ' fires.
                                Timer1.Enabled = True
                                lblTime.Text = "Time Elapsed:  " & ConvertTime(TimeRemaining)
                            End If
                        End If
                    End If

                    ' When bTest is True, none of the Done checks above run in this branch.
                    ' bQuestionDone stays False, so the marking block stays hidden, and the
                    ' buttons and timer keep whatever state they already had.
                    If bQuestionDone = False Then
                        lblScore.Visible = False

                        txCriteria01.Visible = False
                        txCriteria02.Visible = False
                        txCriteria03.Visible = False
                        txCriteria04.Visible = False
                        txCriteria05.Visible = False
                        txCriteria06.Visible = False
                        txCriteria07.Visible = False
                        txCriteria08.Visible = False
                        txCriteria09.Visible = False
                        txCriteria10.Visible = False
                        chkCriteria01.Visible = False
                        chkCriteria02.Visible = False
                        chkCriteria03.Visible = False
                        chkCriteria04.Visible = False
                        chkCriteria05.Visible = False
                        chkCriteria06.Visible = False
                        chkCriteria07.Visible = False
                        chkCriteria08.Visible = False
                        chkCriteria09.Visible = False
                        chkCriteria10.Visible = False

                        txSolution.Visible = False
                        lblAnswerKey.Visible = False
                        lblSolution.Visible = False
                        lblBuffer.Visible = False

                        lblBuffer.Visible = True
                        ' lblBuffer moves to the bottom edge of the answer box, the last visible
                        ' block in this layout. In the Done path it goes under the model solution
                        ' instead.
                        lblBuffer.Location = New Point(lblBuffer.Location.X, txUserSolution.Location.Y + txUserSolution.Size.Height)
                    Else
                        ' The answer key label starts 25 pixels below the user's answer. lblScore
                        ' shares its Y and begins 45 pixels right of the label's right edge, so a
                        ' key label at X 20 with width 100 puts lblScore at X 165.
                        lblAnswerKey.Location = New Point(lblAnswerKey.Location.X, txUserSolution.Location.Y + txUserSolution.Size.Height + 25)
                        lblAnswerKey.Visible = True
                        lblScore.Location = New Point(lblAnswerKey.Location.X + lblAnswerKey.Size.Width + 45, txUserSolution.Location.Y + txUserSolution.Size.Height + 25)
                        lblScore.Visible = True

                        ' Criteria 01 to 10 follow one pattern: load Criteria0n, place the box 25
                        ' pixels below the box before it (the first goes under the answer key),
                        ' line its check box up at the same Y, then read Score0n and Check0n. Each
                        ' Y uses the previous box's loaded height, so the ten blocks must stay in
                        ' this order.
                        b_data = oDR.Item("Criteria01")
                        Me.txCriteria01.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria01.Location = New Point(txCriteria01.Location.X, lblAnswerKey.Location.Y + lblAnswerKey.Size.Height + 25)
                        txCriteria01.Visible = True
                        chkCriteria01.Location = New Point(chkCriteria01.Location.X, txCriteria01.Location.Y)
                        ' Assigning a null Score field to the string Text throws, which ends the
                        ' load in the Catch block. CDbl adds the score to intTotalScore before the
                        ' unit is appended, so scores of 2, 1 and 4 make a total of 7.
                        chkCriteria01.Text = oDR.Item("Score01")
                        intTotalScore += CDbl(chkCriteria01.Text)
                        ' Only the exact text "1" takes the singular. "1" becomes "1 Mark", while
                        ' "2" becomes "2 Marks" and "0.5" becomes "0.5 Marks".
                        If chkCriteria01.Text = "1" Then
                            chkCriteria01.Text = chkCriteria01.Text & " Mark"
                        Else
                            chkCriteria01.Text = chkCriteria01.Text & " Marks"
                        End If
                        ' A Check01 value of 1 restores the saved tick on this criterion; any
                        ' other number leaves it clear.
                        If oDR.Item("Check01") = 1 Then
                            chkCriteria01.Checked = True
                        Else
                            chkCriteria01.Checked = False
                        End If
                        chkCriteria01.Visible = True


                        ' From the second criterion on, the box X comes from txCriteria01 and the
                        ' check box X from chkCriteria01, so all ten share one column.
                        b_data = oDR.Item("Criteria02")
                        Me.txCriteria02.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria02.Location = New Point(txCriteria01.Location.X, txCriteria01.Location.Y + txCriteria01.Size.Height + 25)
                        txCriteria02.Visible = True
                        chkCriteria02.Location = New Point(chkCriteria01.Location.X, txCriteria02.Location.Y)
                        chkCriteria02.Text = oDR.Item("Score02")
                        intTotalScore += CDbl(chkCriteria02.Text)
                        If chkCriteria02.Text = "1" Then
                            chkCriteria02.Text = chkCriteria02.Text & " Mark"
                        Else
                            chkCriteria02.Text = chkCriteria02.Text & " Marks"
                        End If
                        If oDR.Item("Check02") = 1 Then
                            chkCriteria02.Checked = True
                        Else
                            chkCriteria02.Checked = False
                        End If
                        chkCriteria02.Visible = True


                        b_data = oDR.Item("Criteria03")
                        Me.txCriteria03.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria03.Location = New Point(txCriteria01.Location.X, txCriteria02.Location.Y + txCriteria02.Size.Height + 25)
                        txCriteria03.Visible = True
                        chkCriteria03.Location = New Point(chkCriteria01.Location.X, txCriteria03.Location.Y)
                        chkCriteria03.Text = oDR.Item("Score03")
                        intTotalScore += CDbl(chkCriteria03.Text)
                        If chkCriteria03.Text = "1" Then
                            chkCriteria03.Text = chkCriteria03.Text & " Mark"
                        Else
                            chkCriteria03.Text = chkCriteria03.Text & " Marks"
                        End If
                        If oDR.Item("Check03") = 1 Then
                            chkCriteria03.Checked = True
                        Else
                            chkCriteria03.Checked = False
                        End If
                        chkCriteria03.Visible = True

                        b_data = oDR.Item("Criteria04")
                        Me.txCriteria04.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria04.Location = New Point(txCriteria01.Location.X, txCriteria03.Location.Y + txCriteria03.Size.Height + 25)
                        txCriteria04.Visible = True
                        chkCriteria04.Location = New Point(chkCriteria01.Location.X, txCriteria04.Location.Y)
                        chkCriteria04.Text = oDR.Item("Score04")
                        intTotalScore += CDbl(chkCriteria04.Text)
                        If chkCriteria04.Text = "1" Then
                            chkCriteria04.Text = chkCriteria04.Text & " Mark"
                        Else
                            chkCriteria04.Text = chkCriteria04.Text & " Marks"
                        End If
                        If oDR.Item("Check04") = 1 Then
                            chkCriteria04.Checked = True
                        Else
                            chkCriteria04.Checked = False
                        End If
                        chkCriteria04.Visible = True

                        b_data = oDR.Item("Criteria05")
                        Me.txCriteria05.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria05.Location = New Point(txCriteria01.Location.X, txCriteria04.Location.Y + txCriteria04.Size.Height + 25)
                        txCriteria05.Visible = True
                        chkCriteria05.Location = New Point(chkCriteria01.Location.X, txCriteria05.Location.Y)
                        chkCriteria05.Text = oDR.Item("Score05")
                        intTotalScore += CDbl(chkCriteria05.Text)
                        If chkCriteria05.Text = "1" Then
                            chkCriteria05.Text = chkCriteria05.Text & " Mark"
                        Else
                            chkCriteria05.Text = chkCriteria05.Text & " Marks"
                        End If
                        If oDR.Item("Check05") = 1 Then
                            chkCriteria05.Checked = True
                        Else
                            chkCriteria05.Checked = False
                        End If
                        chkCriteria05.Visible = True

                        b_data = oDR.Item("Criteria06")
                        Me.txCriteria06.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria06.Location = New Point(txCriteria01.Location.X, txCriteria05.Location.Y + txCriteria05.Size.Height + 25)
                        txCriteria06.Visible = True
                        chkCriteria06.Location = New Point(chkCriteria01.Location.X, txCriteria06.Location.Y)
                        chkCriteria06.Text = oDR.Item("Score06")
                        intTotalScore += CDbl(chkCriteria06.Text)
                        If chkCriteria06.Text = "1" Then
                            chkCriteria06.Text = chkCriteria06.Text & " Mark"
                        Else
                            chkCriteria06.Text = chkCriteria06.Text & " Marks"
                        End If
                        If oDR.Item("Check06") = 1 Then
                            chkCriteria06.Checked = True
                        Else
                            chkCriteria06.Checked = False
                        End If
                        chkCriteria06.Visible = True

                        b_data = oDR.Item("Criteria07")
                        Me.txCriteria07.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria07.Location = New Point(txCriteria01.Location.X, txCriteria06.Location.Y + txCriteria06.Size.Height + 25)
                        txCriteria07.Visible = True
                        chkCriteria07.Location = New Point(chkCriteria01.Location.X, txCriteria07.Location.Y)
                        chkCriteria07.Text = oDR.Item("Score07")
                        intTotalScore += CDbl(chkCriteria07.Text)
                        If chkCriteria07.Text = "1" Then
                            chkCriteria07.Text = chkCriteria07.Text & " Mark"
                        Else
                            chkCriteria07.Text = chkCriteria07.Text & " Marks"
                        End If
                        If oDR.Item("Check07") = 1 Then
                            chkCriteria07.Checked = True
                        Else
                            chkCriteria07.Checked = False
                        End If
                        chkCriteria07.Visible = True

                        b_data = oDR.Item("Criteria08")
                        Me.txCriteria08.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria08.Location = New Point(txCriteria01.Location.X, txCriteria07.Location.Y + txCriteria07.Size.Height + 25)
                        txCriteria08.Visible = True
                        chkCriteria08.Location = New Point(chkCriteria01.Location.X, txCriteria08.Location.Y)
                        chkCriteria08.Text = oDR.Item("Score08")
                        intTotalScore += CDbl(chkCriteria08.Text)
                        If chkCriteria08.Text = "1" Then
                            chkCriteria08.Text = chkCriteria08.Text & " Mark"
                        Else
                            chkCriteria08.Text = chkCriteria08.Text & " Marks"
                        End If
                        If oDR.Item("Check08") = 1 Then
                            chkCriteria08.Checked = True
                        Else
                            chkCriteria08.Checked = False
                        End If
                        chkCriteria08.Visible = True

                        b_data = oDR.Item("Criteria09")
                        Me.txCriteria09.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria09.Location = New Point(txCriteria01.Location.X, txCriteria08.Location.Y + txCriteria08.Size.Height + 25)
                        txCriteria09.Visible = True
                        chkCriteria09.Location = New Point(chkCriteria01.Location.X, txCriteria09.Location.Y)
                        chkCriteria09.Text = oDR.Item("Score09")
                        intTotalScore += CDbl(chkCriteria09.Text)
                        If chkCriteria09.Text = "1" Then
                            chkCriteria09.Text = chkCriteria09.Text & " Mark"
                        Else
                            chkCriteria09.Text = chkCriteria09.Text & " Marks"
                        End If
                        If oDR.Item("Check09") = 1 Then
                            chkCriteria09.Checked = True
                        Else
                            chkCriteria09.Checked = False
                        End If
                        chkCriteria09.Visible = True

                        ' The tenth block ends the chain. lblSolution is first placed from its
                        ' bottom edge, unless short boxes move the label up below.
                        b_data = oDR.Item("Criteria10")
                        Me.txCriteria10.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txCriteria10.Location = New Point(txCriteria01.Location.X, txCriteria09.Location.Y + txCriteria09.Size.Height + 25)
                        txCriteria10.Visible = True
                        chkCriteria10.Location = New Point(chkCriteria01.Location.X, txCriteria10.Location.Y)
                        chkCriteria10.Text = oDR.Item("Score10")
                        intTotalScore += CDbl(chkCriteria10.Text)
                        If chkCriteria10.Text = "1" Then
                            chkCriteria10.Text = chkCriteria10.Text & " Mark"
                        Else
                            chkCriteria10.Text = chkCriteria10.Text & " Marks"
                        End If
                        If oDR.Item("Check10") = 1 Then
                            chkCriteria10.Checked = True
                        Else
                            chkCriteria10.Checked = False
                        End If
                        chkCriteria10.Visible = True

                        ' A criterion worth nothing keeps its text box but hides its check box.
                        ' The test reads only the first character, so "0 Marks" hides it and so
                        ' does "0.5 Marks", while "10 Marks" stays because it starts with "1".
                        If Microsoft.VisualBasic.Left(chkCriteria01.Text, 1) = "0" Then
                            chkCriteria01.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria02.Text, 1) = "0" Then
                            chkCriteria02.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria03.Text, 1) = "0" Then
                            chkCriteria03.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria04.Text, 1) = "0" Then
                            chkCriteria04.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria05.Text, 1) = "0" Then
                            chkCriteria05.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria06.Text, 1) = "0" Then
                            chkCriteria06.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria07.Text, 1) = "0" Then
                            chkCriteria07.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria08.Text, 1) = "0" Then
                            chkCriteria08.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria09.Text, 1) = "0" Then
                            chkCriteria09.Visible = False
                        End If
                        If Microsoft.VisualBasic.Left(chkCriteria10.Text, 1) = "0" Then
                            chkCriteria10.Visible = False
                        End If

                        ' lblSolution first assumes all ten criteria are used and sits under
                        ' txCriteria10. The checks then run from 10 down to 1. Each box with fewer
                        ' than three characters of text is hidden with its check box and moves the
                        ' label under the box before it. Later assignments win, so the final
                        ' position comes from the lowest-numbered short box. Example: with text in
                        ' 1 to 3 only, checks 10 down to 4 fire, and the check on 4 leaves the
                        ' label under txCriteria03.
                        lblSolution.Location = New Point(lblSolution.Location.X, txCriteria10.Location.Y + txCriteria10.Size.Height + 25)
                        If Len(txCriteria10.Text) < 3 Then
                            txCriteria10.Visible = False
                            chkCriteria10.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria09.Location.Y + txCriteria09.Size.Height + 25)
                        End If
                        If Len(txCriteria09.Text) < 3 Then
                            txCriteria09.Visible = False
                            chkCriteria09.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria08.Location.Y + txCriteria08.Size.Height + 25)
                        End If
                        If Len(txCriteria08.Text) < 3 Then
                            txCriteria08.Visible = False
                            chkCriteria08.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria07.Location.Y + txCriteria07.Size.Height + 25)
                        End If
                        If Len(txCriteria07.Text) < 3 Then
                            txCriteria07.Visible = False
                            chkCriteria07.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria06.Location.Y + txCriteria06.Size.Height + 25)
                        End If
                        If Len(txCriteria06.Text) < 3 Then
                            txCriteria06.Visible = False
                            chkCriteria06.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria05.Location.Y + txCriteria05.Size.Height + 25)
                        End If
                        If Len(txCriteria05.Text) < 3 Then
                            txCriteria05.Visible = False
                            chkCriteria05.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria04.Location.Y + txCriteria04.Size.Height + 25)
                        End If
                        If Len(txCriteria04.Text) < 3 Then
                            txCriteria04.Visible = False
                            chkCriteria04.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria03.Location.Y + txCriteria03.Size.Height + 25)
                        End If
                        If Len(txCriteria03.Text) < 3 Then
                            txCriteria03.Visible = False
                            chkCriteria03.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria02.Location.Y + txCriteria02.Size.Height + 25)
                        End If
                        If Len(txCriteria02.Text) < 3 Then
                            txCriteria02.Visible = False
                            chkCriteria02.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, txCriteria01.Location.Y + txCriteria01.Size.Height + 25)
                        End If
                        ' If even the first criterion is short, the label goes back to 25 pixels
                        ' below the answer key, where the first criterion would have started.
                        If Len(txCriteria01.Text) < 3 Then
                            txCriteria01.Visible = False
                            chkCriteria01.Visible = False
                            lblSolution.Location = New Point(lblSolution.Location.X, lblAnswerKey.Location.Y + lblAnswerKey.Size.Height + 25)
                        End If
                        lblSolution.Visible = True

                        ' The model solution comes from OurSolution and sits directly under
                        ' lblSolution with no gap. lblBuffer then marks the bottom of the whole
                        ' written layout.
                        b_data = oDR.Item("OurSolution")
                        Me.txSolution.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txSolution.Location = New Point(txSolution.Location.X, lblSolution.Location.Y + lblSolution.Size.Height)
                        txSolution.Visible = True
                        lblBuffer.Visible = True
                        lblBuffer.Location = New Point(lblBuffer.Location.X, txSolution.Location.Y + txSolution.Size.Height)
                    End If


                    ' This text is written in both the done and the not-done cases, but the label
                    ' is visible only in the done case. When the row is not Done, the criteria are
                    ' never read and intTotalScore stays 0, giving "0 of 0 Marks".
                    lblScore.Text = intScore & " of " & intTotalScore & " Marks"

                    ' The criteria widths are reapplied on every written load, not only when the
                    ' question box was found out of line, so the boxes loaded above always end 24
                    ' pixels inside Panel1.
                    txCriteria01.Width = Panel1.Width - txCriteria01.Left - 24
                    txCriteria02.Width = Panel1.Width - txCriteria02.Left - 24
                    txCriteria03.Width = Panel1.Width - txCriteria03.Left - 24
                    txCriteria04.Width = Panel1.Width - txCriteria04.Left - 24
                    txCriteria05.Width = Panel1.Width - txCriteria05.Left - 24
                    txCriteria06.Width = Panel1.Width - txCriteria06.Left - 24
                    txCriteria07.Width = Panel1.Width - txCriteria07.Left - 24
                    txCriteria08.Width = Panel1.Width - txCriteria08.Left - 24
                    txCriteria09.Width = Panel1.Width - txCriteria09.Left - 24
                    txCriteria10.Width = Panel1.Width - txCriteria10.Left - 24
                Else
                    ' =====================================================
                    '  For Multiple Choice Response form
                    ' -----------------------------------------------------
                    '  Make user solution, etc. invisible.
                    '  Make answer buttons, boxes, etc. visible.
                    txUserSolution.Visible = False
                    ' The multiple-choice layout hides the written-only controls: first and last
                    ' navigation, the answer key, the score and all criteria. It also clears the
                    ' criteria ticks, so none stays from a written question viewed before.
                    cmdMoveFirst.Visible = False
                    cmdMoveLast.Visible = False
                    lblUsersSolution.Visible = False
                    lblAnswerKey.Visible = False
                    lblSolution.Visible = False
                    lblScore.Visible = False

                    txCriteria01.Visible = False
                    txCriteria02.Visible = False
                    txCriteria03.Visible = False
                    txCriteria04.Visible = False
                    txCriteria05.Visible = False
                    txCriteria06.Visible = False
                    txCriteria07.Visible = False
                    txCriteria08.Visible = False
                    txCriteria09.Visible = False
                    txCriteria10.Visible = False
                    chkCriteria01.Visible = False
                    chkCriteria02.Visible = False
                    chkCriteria03.Visible = False
                    chkCriteria04.Visible = False
                    chkCriteria05.Visible = False
                    chkCriteria06.Visible = False
                    chkCriteria07.Visible = False
                    chkCriteria08.Visible = False
                    chkCriteria09.Visible = False
                    chkCriteria10.Visible = False

                    chkCriteria01.Checked = False
                    chkCriteria02.Checked = False
                    chkCriteria03.Checked = False
                    chkCriteria04.Checked = False
                    chkCriteria05.Checked = False
                    chkCriteria06.Checked = False
                    chkCriteria07.Checked = False
                    chkCriteria08.Checked = False
                    chkCriteria09.Checked = False
                    chkCriteria10.Checked = False

                    lblAnswerKey.Visible = False
                    lblSolution.Visible = False

                    grpGoto.Visible = False
                    cmdGotoClientSit.Visible = False
                    cmdGotoMarkingKey.Visible = False
                    cmdGotoSolution.Visible = False
                    cmdGotoYourAnswer.Visible = False

                    ' The unanswered-question buttons are shown only in this layout; the written
                    ' branch hides them.
                    cmdPreviousUnanswered.Visible = True
                    cmdMoveNextUnanswered.Visible = True

                    ' =====================================================
                    '  Reset text in Rich Text boxes on form
                    '  to get rid of any visual and other data that is too
                    '  large.  This reloads the current question.
                    txQuestion.ResetContents()

                    ' =====================================================
                    '  Put information from table into appropriate
                    '  controls.
                    ' ------------------------------------------------------
                    '  Data is being stored as blob (byte arrays).  We
                    '  must load the text control from the stream data
                    '  that is being found, converted as a byte array.
                    Dim b_data() As Byte

                    ' =====================================================
                    '  This is the important part of this routine.
                    '  Here we read in the byte data of the memo fields
                    '  off each data point.
                    '  These correspond to the questions on the form.
                    b_data = oDR.Item("Question")
                    ' Only the question box is cleared before this Load; each answer box is
                    ' cleared just before its own Load below.
                    Me.txQuestion.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)

                    bReLoadControls = True

                    ' Answers 1 to 4 are always loaded. Each box sits directly under the one above
                    ' with no gap, the first under the question, and its option button takes the
                    ' box's Y, so the order of these blocks must not change.
                    txAnswer1.ResetContents()
                    b_data = oDR.Item("Answer1")
                    Me.txAnswer1.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                    txAnswer1.Location = New Point(txAnswer1.Location.X, txQuestion.Location.Y + txQuestion.Size.Height)
                    optAnswer1.Location = New Point(optAnswer1.Location.X, txAnswer1.Location.Y)

                    txAnswer2.ResetContents()
                    b_data = oDR.Item("Answer2")
                    Me.txAnswer2.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                    txAnswer2.Location = New Point(txAnswer2.Location.X, txAnswer1.Location.Y + txAnswer1.Size.Height)
                    optAnswer2.Location = New Point(optAnswer2.Location.X, txAnswer2.Location.Y)

                    txAnswer3.ResetContents()
                    b_data = oDR.Item("Answer3")
                    Me.txAnswer3.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                    txAnswer3.Location = New Point(txAnswer3.Location.X, txAnswer2.Location.Y + txAnswer2.Size.Height)
                    optAnswer3.Location = New Point(optAnswer3.Location.X, txAnswer3.Location.Y)

                    txAnswer4.ResetContents()
                    b_data = oDR.Item("Answer4")
                    Me.txAnswer4.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                    txAnswer4.Location = New Point(txAnswer4.Location.X, txAnswer3.Location.Y + txAnswer3.Size.Height)
                    optAnswer4.Location = New Point(optAnswer4.Location.X, txAnswer4.Location.Y)

                    ' NumberOfAnswers decides whether boxes 5 and 6 appear. A value of 4 shows
                    ' boxes 1 to 4, 5 adds box 5, and 6 or more adds box 6 as well. A hidden box
                    ' keeps its old position and content.
                    If oDR.Item("NumberOfAnswers") >= 5 Then
                        txAnswer5.Visible = True
                        optAnswer5.Visible = True
                        txAnswer5.ResetContents()
                        b_data = oDR.Item("Answer5")
                        Me.txAnswer5.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txAnswer5.Location = New Point(txAnswer5.Location.X, txAnswer4.Location.Y + txAnswer4.Size.Height)
                        optAnswer5.Location = New Point(optAnswer5.Location.X, txAnswer5.Location.Y)
                    Else
                        txAnswer5.Visible = False
                        optAnswer5.Visible = False
                    End If

                    If oDR.Item("NumberOfAnswers") >= 6 Then
                        txAnswer6.Visible = True
                        optAnswer6.Visible = True
                        txAnswer6.ResetContents()
                        b_data = oDR.Item("Answer6")
                        Me.txAnswer6.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        txAnswer6.Location = New Point(txAnswer6.Location.X, txAnswer5.Location.Y + txAnswer5.Size.Height)
                        optAnswer6.Location = New Point(optAnswer6.Location.X, txAnswer6.Location.Y)
                    Else
                        txAnswer6.Visible = False
                        optAnswer6.Visible = False
                    End If

                    ' Box 7 and its option button are hidden. The solution box and the sound-bite
                    ' button go directly under the lowest visible answer box among 6, 5 and 4, so
                    ' NumberOfAnswers 5 places both at txAnswer5's bottom edge.
                    txAnswer7.Visible = False
                    optAnswer7.Visible = False
                    If txAnswer7.Visible Then
                        txSolution.Location = New Point(txSolution.Location.X, txAnswer7.Location.Y + txAnswer7.Size.Height)
                        cmdSoundBite.Location = New Point(cmdSoundBite.Location.X, txAnswer7.Location.Y + txAnswer7.Size.Height)
                    ElseIf txAnswer6.Visible Then
                        txSolution.Location = New Point(txSolution.Location.X, txAnswer6.Location.Y + txAnswer6.Size.Height)
                        cmdSoundBite.Location = New Point(cmdSoundBite.Location.X, txAnswer6.Location.Y + txAnswer6.Size.Height)
                    ElseIf txAnswer5.Visible Then
                        txSolution.Location = New Point(txSolution.Location.X, txAnswer5.Location.Y + txAnswer5.Size.Height)
                        cmdSoundBite.Location = New Point(cmdSoundBite.Location.X, txAnswer5.Location.Y + txAnswer5.Size.Height)
                    Else
                        txSolution.Location = New Point(txSolution.Location.X, txAnswer4.Location.Y + txAnswer4.Size.Height)
                        cmdSoundBite.Location = New Point(cmdSoundBite.Location.X, txAnswer4.Location.Y + txAnswer4.Size.Height)
                    End If

                    ' The same rule as in the written branch: the button is enabled only away from
                    ' the last question and when CheckForUnanswered(1) returns True.
                    If CurrentQuestion <> TotalQuestions And CheckForUnanswered(1) Then
                        cmdMoveNextUnanswered.Enabled = True
                    Else
                        cmdMoveNextUnanswered.Enabled = False
                    End If

                    If CurrentQuestion <> 1 And CheckForUnanswered(0) Then
                        cmdPreviousUnanswered.Enabled = True
                    Else
                        cmdPreviousUnanswered.Enabled = False
                    End If

                    ' =====================================================
                    '  Enable move controls.
                    cmdMovePrevious.Enabled = True
                    cmdMoveNext.Enabled = True

                    ' =====================================================
                    '  Find out if first question, enable/disable previous
                    '  command button.
                    If CurrentQuestion = 1 Then
                        cmdMovePrevious.Enabled = False
                        cmdMoveNext.Enabled = True
                        bNextWrong = True
                    End If

                    ' =====================================================
                    '  Find out if last question, enable/disable next
                    '  command button.
                    If CurrentQuestion = TotalQuestions Then
                        cmdMovePrevious.Enabled = True
                        cmdMoveNext.Enabled = False
                        bNextWrong = False
                    End If

                    ' This result replaces the bNextWrong values set by the first and last question
                    ' checks above. Only this call, and the live-test case further down, decide
                    ' whether cmdMoveNextWrong is enabled.
                    If CheckForWrongAnswer() Then
                        bNextWrong = True
                    Else
                        bNextWrong = False
                    End If

                    '  Set correct/incorrect icons to invisible.
                    picCorrect.Visible = False
                    ' Both pictures start hidden. Only a Done question in practice mode, or in
                    ' test review with bSolutions set, shows one of them below.
                    picWrong.Visible = False

                    '  Enable answer buttons.  Just in
                    '  case we turned them off when we solved
                    '  a question previously.
                    optAnswer1.Enabled = True
                    ' All seven option buttons are enabled first, and the Done and review paths
                    ' below disable them again, so a question still open can always take a choice.
                    optAnswer2.Enabled = True
                    optAnswer3.Enabled = True
                    optAnswer4.Enabled = True
                    optAnswer5.Enabled = True
                    optAnswer6.Enabled = True
                    optAnswer7.Enabled = True

                    ' =====================================================
                    '  Check to see if user has solved question,
                    '  enable/disable solve and hint command buttons.
                    '  Punch in right answer and messages if the
                    '  user has it correctly.
                    If bTest = True Then
                        ' In test mode the solution and hint buttons are always off. With
                        ' bSolutions set this is review: Timer1 stops, the label shows the
                        ' remaining time rather than the elapsed time, the stored answer is marked
                        ' and every option is locked. Without bSolutions the test is running, the
                        ' timer keeps going and cmdMoveNextWrong ends up disabled.
                        cmdSolution.Enabled = False
                        cmdHint.Enabled = False
                        If bSolutions = True Then
                            Timer1.Enabled = False
                            lblTime.Text = "Time Remaining:  " & ConvertTime(TimeRemaining)
                            If oDR.Item("Done") = True Then
                                bQuestionDone = True
                                ' YourAnswer holds a zero-based choice: 0 marks optAnswer1 and 6
                                ' marks optAnswer7, so a value of 2 places the picture at
                                ' optAnswer3's Y. A value outside 0 to 6 leaves the picture where
                                ' it was but still shows it.
                                If oDR.Item("Correct") = True Then
                                    If oDR.Item("YourAnswer") = 0 Then
                                        picCorrect.Location = New Point(picCorrect.Location.X, optAnswer1.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 1 Then
                                        picCorrect.Location = New Point(picCorrect.Location.X, optAnswer2.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 2 Then
                                        picCorrect.Location = New Point(picCorrect.Location.X, optAnswer3.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 3 Then
                                        picCorrect.Location = New Point(picCorrect.Location.X, optAnswer4.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 4 Then
                                        picCorrect.Location = New Point(picCorrect.Location.X, optAnswer5.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 5 Then
                                        picCorrect.Location = New Point(picCorrect.Location.X, optAnswer6.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 6 Then
                                        picCorrect.Location = New Point(picCorrect.Location.X, optAnswer7.Location.Y)
                                    End If
                                    picCorrect.Visible = True
                                Else
                                    If oDR.Item("YourAnswer") = 0 Then
                                        ' picWrong takes its X from picCorrect, so both pictures
                                        ' use the same column beside the options and only the Y
                                        ' changes.
                                        picWrong.Location = New Point(picCorrect.Location.X, optAnswer1.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 1 Then
                                        picWrong.Location = New Point(picCorrect.Location.X, optAnswer2.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 2 Then
                                        picWrong.Location = New Point(picCorrect.Location.X, optAnswer3.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 3 Then
                                        picWrong.Location = New Point(picCorrect.Location.X, optAnswer4.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 4 Then
                                        picWrong.Location = New Point(picCorrect.Location.X, optAnswer5.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 5 Then
                                        picWrong.Location = New Point(picCorrect.Location.X, optAnswer6.Location.Y)
                                    ElseIf oDR.Item("YourAnswer") = 6 Then
                                        picWrong.Location = New Point(picCorrect.Location.X, optAnswer7.Location.Y)
                                    End If
                                    picWrong.Visible = True
                                End If
                            Else
                                bQuestionDone = False
                                picCorrect.Visible = False
                                picWrong.Visible = False
                            End If
                            ' In review every option is locked, even for a question that was never
                            ' answered.
                            optAnswer1.Enabled = False
                            optAnswer2.Enabled = False
                            optAnswer3.Enabled = False
                            optAnswer4.Enabled = False
                            optAnswer5.Enabled = False
                            optAnswer6.Enabled = False
                            optAnswer7.Enabled = False
                        Else
                            ' A running test never allows a jump to a wrong answer, whatever
                            ' CheckForWrongAnswer returned above. It also never treats the
                            ' question as Done here.
                            bNextWrong = False
                            bQuestionDone = False
                            Timer1.Enabled = True
                            lblTime.Text = "Time Remaining:  " & ConvertTime(TimeRemaining)
                        End If
                    ElseIf oDR.Item("Done") = True Then
                        ' In practice mode, a Done row marks the stored answer correct or wrong
                        ' the same way as test review does. The solution and hint buttons are
                        ' disabled, Timer1 stops, the label shows the stored elapsed time and the
                        ' options are locked.
                        bQuestionDone = True
                        cmdSolution.Enabled = False
                        cmdHint.Enabled = False
                        If oDR.Item("Correct") = True Then
                            If oDR.Item("YourAnswer") = 0 Then
                                picCorrect.Location = New Point(picCorrect.Location.X, optAnswer1.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 1 Then
                                picCorrect.Location = New Point(picCorrect.Location.X, optAnswer2.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 2 Then
                                picCorrect.Location = New Point(picCorrect.Location.X, optAnswer3.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 3 Then
                                picCorrect.Location = New Point(picCorrect.Location.X, optAnswer4.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 4 Then
                                picCorrect.Location = New Point(picCorrect.Location.X, optAnswer5.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 5 Then
                                picCorrect.Location = New Point(picCorrect.Location.X, optAnswer6.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 6 Then
                                picCorrect.Location = New Point(picCorrect.Location.X, optAnswer7.Location.Y)
                            End If
                            picCorrect.Visible = True
                        Else
                            If oDR.Item("YourAnswer") = 0 Then
                                picWrong.Location = New Point(picCorrect.Location.X, optAnswer1.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 1 Then
                                picWrong.Location = New Point(picCorrect.Location.X, optAnswer2.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 2 Then
                                picWrong.Location = New Point(picCorrect.Location.X, optAnswer3.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 3 Then
                                picWrong.Location = New Point(picCorrect.Location.X, optAnswer4.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 4 Then
                                picWrong.Location = New Point(picCorrect.Location.X, optAnswer5.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 5 Then
                                picWrong.Location = New Point(picCorrect.Location.X, optAnswer6.Location.Y)
                            ElseIf oDR.Item("YourAnswer") = 6 Then
                                picWrong.Location = New Point(picCorrect.Location.X, optAnswer7.Location.Y)
                            End If
                            picWrong.Visible = True
                        End If
                        Timer1.Enabled = False
                        ' As with written answers, a Done row needs a non-null TimeElapsed, or the
                        ' conversion throws into the Catch block.
                        TimeRemaining = oDR.Item("TimeElapsed")
                        ' The label reads Time Elapsed from the row here. Test review, by
                        ' contrast, shows Time Remaining from the current TimeRemaining value
                        ' without reading the row.
                        lblTime.Text = "Time Elapsed:  " & ConvertTime(TimeRemaining)
                        optAnswer1.Enabled = False
                        optAnswer2.Enabled = False
                        optAnswer3.Enabled = False
                        optAnswer4.Enabled = False
                        optAnswer5.Enabled = False
                        optAnswer6.Enabled = False
                        optAnswer7.Enabled = False
                    Else
                        ' Not Done in practice mode: the solution button is enabled, the hint
                        ' button follows HasConcept, and the time is restored only when bResetTime
                        ' is True, as in the written branch. The options stay enabled.
                        bQuestionDone = False
                        cmdSolution.Enabled = True
                        If oDR.Item("HasConcept") = True Then
                            cmdHint.Enabled = True
                        Else
                            cmdHint.Enabled = False
                        End If
                        If bResetTime = True Then
                            ' =====================================================
                            '  We want to report the user's time as the time
                            '  to answer the question, even if the question
                            '  has been loaded out of order.
                            ' -----------------------------------------------------
                            If IsDBNull(oDR.Item("TimeElapsed")) Then
                                ' =====================================================
                                '  Set all values associated with timer to zero
                                '  if we haven't started timing it.
                                TimeRemaining = 0
                            Else
                                ' =====================================================
                                '  Otherwise carry on from the time
                                '  already spent on the question.
                                TimeRemaining = oDR.Item("TimeElapsed")
                            End If
                            Timer1.Enabled = True
                            lblTime.Text = "Time Elapsed:  " & ConvertTime(TimeRemaining)
                        End If
                    End If

                    If bQuestionDone = False Then
                        ' The solution box and the sound bite stay hidden until the question is
                        ' Done. When it is Done, the sound bite's visibility is left as it was.
                        txSolution.Visible = False
                        cmdSoundBite.Visible = False
                    Else
                        txSolution.Visible = True

                        txSolution.ResetContents()
                        ' In this branch the Solution field is the model solution, loaded in
                        ' internal format.
                        b_data = oDR.Item("Solution")
                        Me.txSolution.Load(b_data, TXTextControl.BinaryStreamType.InternalFormat)
                        ' Fifty pixels are added to whatever height the box has after loading, so
                        ' a height of 200 becomes 250, leaving space below the text.
                        txSolution.Height = txSolution.Size.Height + 50
                    End If

                    ' The final bNextWrong is True only when CheckForWrongAnswer returned True and
                    ' the test is not running.
                    If bNextWrong = True Then
                        cmdMoveNextWrong.Enabled = True
                    Else
                        cmdMoveNextWrong.Enabled = False
                    End If

                    ' The stored choice is compared as text, so values 0 to 6 restore optAnswer1
                    ' to optAnswer7. A null YourAnswer, or any other value, reaches the last
                    ' branch and clears all seven, leaving no choice shown for an unanswered
                    ' question.
                    If oDR.Item("YourAnswer").ToString = "0" Then
                        optAnswer1.Checked = True
                    ElseIf oDR.Item("YourAnswer").ToString = "1" Then
                        optAnswer2.Checked = True
                    ElseIf oDR.Item("YourAnswer").ToString = "2" Then
                        optAnswer3.Checked = True
                    ElseIf oDR.Item("YourAnswer").ToString = "3" Then
                        optAnswer4.Checked = True
                    ElseIf oDR.Item("YourAnswer").ToString = "4" Then
                        optAnswer5.Checked = True
                    ElseIf oDR.Item("YourAnswer").ToString = "5" Then
                        optAnswer6.Checked = True
                    ElseIf oDR.Item("YourAnswer").ToString = "6" Then
                        optAnswer7.Checked = True
                    Else
                        optAnswer1.Checked = False
                        optAnswer2.Checked = False
                        optAnswer3.Checked = False
                        optAnswer4.Checked = False
                        optAnswer5.Checked = False
                        optAnswer6.Checked = False
                        optAnswer7.Checked = False
                    End If
                End If

                ' The reader is closed on both the found path and the not-found path before the
                ' connection closes.
                oDR.Close()
            Else
                ' If no row matches CurrentQuestion, the user sees this message and nothing else
                ' on the form changes, apart from what was reset before the query.
                MessageBox.Show("Trying to load question, unable to load question " & CurrentQuestion, "Error - Unable To Load Question")
                oDR.Close()
            End If
            oCN.Close()
        Catch ex As Exception
            ' The connection is closed first, so the bank file is not left open while the modal
            ' error dialog waits.
            oCN.Close()

            ' =====================================================
            '  Something happened while trying to load the
            '  question.
            Dim frmError As New frmErrorReport
            ' In VB, comparing a string with Nothing by <> treats Nothing as an empty string. This
            ' test is therefore False both for a missing stack trace and for an empty one, and in
            ' that case the report leaves the trace out.
            If ex.StackTrace <> Nothing Then
                ' The report holds the fixed code GT039, the exception message and the Windows
                ' version from OS_Version, followed by the stack trace.
                frmError.txtError.Text = "Code:  GT039" & vbNewLine & "Error while loading question from question bank." & vbNewLine & ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version() & vbNewLine & vbNewLine & ex.StackTrace
            Else
                frmError.txtError.Text = "Code:  GT039" & vbNewLine & "Error while loading question from question bank." & vbNewLine & ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version()
            End If
            ' The dialog is modal, so the code after the Try runs only once the dialog is closed.
            ' On success or failure, that code sets bResetTime back to True, scrolls Panel1 to its
            ' top and hides pnlCover.
            frmError.ShowDialog()
        End Try

        ' =====================================================
        '  Necessary to make sure the right time
        '  is reported as the user's time.
        bResetTime = True

        '  Go to top of the question
        Me.Panel1.AutoScrollPosition = New System.Drawing.Point(1, 1)

        '  Hide the user interface and let user
        '  know that we are done and re-drawing code is
        '  completed.
        pnlCover.Visible = False

    End Sub

#End Region

End Class
