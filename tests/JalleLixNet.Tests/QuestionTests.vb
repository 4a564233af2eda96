Imports System.Drawing

''' <summary>
''' The question screen as a section start opens it: multiple choice (tblBank1) and written
''' answers (tblBank10) of the Strategic aid, each with two questions.
''' </summary>
Public Class QuestionTests
    ''' <summary>
    ''' Open and Query both name this file, so the screen and the asserts read the same data.
    ''' </summary>
    Private Const Bank As String = "GalbelioStrategicFinancialPlanning0125.mdb"

    ' Sets the globals a section start sets and shows the screen; no dialog may open.
    Private Function Open(ByVal strTable As String, Optional ByVal bTestMode As Boolean = False, Optional ByVal bReview As Boolean = False) As frmQuestion
        strFileName = Application.StartupPath & "\Files\" & Bank
        strTableName = strTable
        ' Only the written-answer bank is flagged as constructed, which gives the screen a
        ' free-text answer and a marking key.
        bConstructed = (strTable = "tblBank10")
        bTest = bTestMode
        bSolutions = bReview
        CurrentQuestion = 1
        ' With 0 remaining the screen counts up (the label reads Time Elapsed); the timed test
        ' sets a positive value so that it counts down.
        TimeRemaining = 0
        ' A new plain form serves as the menu, so the tests can see that closing the screen shows
        ' it again.
        frmMainMenu = New Form
        Dim frm As New frmQuestion
        ' Answering with no handler must see no dialog while the screen loads.
        Assert.Empty(Answering(Sub() frm.Show()))
        Return frm
    End Function

    Private Function Bank1(ByVal strColumns As String, Optional ByVal intQuestion As Integer = 1) As String
        ' Callers pass expressions such as Done + 0 or columns joined with ||, which turn booleans
        ' and several columns into one comparable string.
        Return Query(Bank, "SELECT " & strColumns & " FROM tblBank1 WHERE QuestionNumber = " & intQuestion).ToString()
    End Function

    ' Answers the Jump To prompt with strNumber; other dialogs are closed.
    Private Function JumpTo(ByVal frm As frmQuestion, ByVal strNumber As String) As List(Of String)
        Return Answering(Sub() frm.cmdJumpTo.PerformClick(),
                         Sub(f)
                             ' The prompt is recognised by its title; any other dialog, such as
                             ' the range message, is closed and lands second in the returned list.
                             If f.Text = "Jump To Question" Then
                                 f.Controls.OfType(Of TextBox)().First().Text = strNumber
                                 f.AcceptButton.PerformClick()
                             Else
                                 f.Close()
                             End If
                         End Sub)
    End Function

    <Fact>
    Public Sub MultipleChoiceShowsQuestionAndMarksTheChoice()
        FreshFiles()
        Dim frm As frmQuestion = Open("tblBank1")
        Assert.Equal("Question:  1  of  2", frm.lblQuestionNumber.Text)
        Assert.StartsWith("Question 1 of Personal Financial Planning", frm.txQuestion.Text)
        ' The first question has four answers, so the fifth option is hidden.
        Assert.Equal("Option D", frm.txAnswer4.Text)
        Assert.True(frm.txAnswer4.Visible)
        Assert.False(frm.txAnswer5.Visible)
        ' Asking for the solution with nothing chosen only warns; the question is not marked done.
        Assert.StartsWith("Oops...Which Answer?", Answering(Sub() frm.cmdSolution.PerformClick()).Single())
        Assert.Equal("0", Bank1("Done + 0"))

        ' Clicking an answer's text checks its option button.
        Raise(frm.txAnswer2, "OnClick")
        Assert.True(frm.optAnswer2.Checked)
        Assert.Empty(Answering(Sub() frm.cmdSolution.PerformClick()))
        ' YourAnswer is zero-based: option 2 is stored as 1, option 5 as 4, option 3 as 2 and
        ' option 4 as 3.
        Assert.Equal("1 1 1", Bank1("YourAnswer || ' ' || Done || ' ' || Correct"))
        Assert.True(frm.picCorrect.Visible)
        Assert.False(frm.picWrong.Visible)
        Assert.True(frm.txSolution.Visible)
        Assert.StartsWith("Option B is right", frm.txSolution.Text)
        Assert.StartsWith("Time Elapsed:", frm.lblTime.Text)
        ' Once the question is marked, the choices are locked.
        Assert.False(frm.optAnswer1.Enabled)
        Answering(Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub MultipleChoiceWrongAnswerIsMarkedWrong()
        FreshFiles()
        Dim frm As frmQuestion = Open("tblBank1")
        frm.cmdMoveNext.PerformClick()
        frm.optAnswer5.Checked = True
        Answering(Sub() frm.cmdSolution.PerformClick())
        ' Question 2 with option 5 is stored as 4, done, and not correct.
        Assert.Equal("4 1 0", Bank1("YourAnswer || ' ' || Done || ' ' || Correct", 2))
        Assert.True(frm.picWrong.Visible)
        Assert.False(frm.picCorrect.Visible)
        Answering(Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub MovingSavesTheChoiceAndFindsQuestions()
        FreshFiles()
        ' Copies question 1 as question 3, with four answers and Answer 0, so the bank has three
        ' questions and Jump To has a range to test.
        Query(Bank, "INSERT INTO tblBank1 (QuestionNumber, Question, Answer1, Answer2, Answer3, Answer4, NumberOfAnswers, Answer) SELECT 3, Question, Answer1, Answer2, Answer3, Answer4, 4, 0 FROM tblBank1 WHERE QuestionNumber = 1")
        Dim frm As frmQuestion = Open("tblBank1")
        Assert.Equal("Question:  1  of  3", frm.lblQuestionNumber.Text)
        frm.optAnswer3.Checked = True
        frm.cmdMoveNext.PerformClick()
        ' Moving on saves the checked option (option 3 as 2 for question 1), and coming back
        ' checks it again.
        Assert.Equal(2, CurrentQuestion)
        Assert.Equal("2", Bank1("YourAnswer"))
        frm.cmdMovePrevious.PerformClick()
        Assert.Equal(1, CurrentQuestion)
        Assert.True(frm.optAnswer3.Checked)

        ' The single entry is the prompt itself, so no error appears for a number in range.
        Assert.Single(JumpTo(frm, "3"))
        Assert.Equal("Question:  3  of  3", frm.lblQuestionNumber.Text)
        ' 0 and 4 are both out of range; index 1 is the message after the prompt, and the screen
        ' stays on question 3.
        Assert.Contains("less than or equal to 3", JumpTo(frm, "0")(1))
        Assert.Contains("less than or equal to 3", JumpTo(frm, "4")(1))
        Assert.Equal(3, CurrentQuestion)

        ' Question 2 done and wrong: the unanswered moves pass it, next wrong finds it.
        Query(Bank, "UPDATE tblBank1 SET Done = 1, Correct = 0, YourAnswer = 0, TimeElapsed = 5 WHERE QuestionNumber = 2")
        ' From 3, previous unanswered skips the done question 2 and lands on 1; from 1, next
        ' unanswered lands on 3, and with none after it the button is disabled.
        frm.cmdPreviousUnanswered.PerformClick()
        Assert.Equal(1, CurrentQuestion)
        frm.cmdMoveNextUnanswered.PerformClick()
        Assert.Equal(3, CurrentQuestion)
        Assert.False(frm.cmdMoveNextUnanswered.Enabled)
        frm.cmdMovePrevious.PerformClick()
        frm.cmdMovePrevious.PerformClick()
        ' From question 1, next wrong finds question 2 and shows the wrong mark; the button is
        ' then disabled because no wrong question follows.
        Assert.True(frm.cmdMoveNextWrong.Enabled)
        frm.cmdMoveNextWrong.PerformClick()
        Assert.Equal(2, CurrentQuestion)
        Assert.True(frm.picWrong.Visible)
        Assert.False(frm.cmdMoveNextWrong.Enabled)
        Answering(Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub HintShowsConceptsWithSavedColourAndZoom()
        FreshFiles()
        ' Display options are text: the zoom as a number and the colour as Color.ToString writes
        ' it, which the screen turns back into LightBlue.
        Query("Security.mdb", "UPDATE tblDisplayOptions SET ZoomFactor = '150', BackgroundColour = 'Color [LightBlue]'")
        Dim frm As frmQuestion = Open("tblBank1")
        Assert.True(frm.cmdHint.Enabled)
        Dim clrHint As Color, intZoom As Integer
        Dim lstSeen As List(Of String) = Answering(Sub() frm.cmdHint.PerformClick(),
                                                   Sub(f)
                                                       ' The handler reads the hint form while it is open,
                                                       ' then closes it through its own button.
                                                       clrHint = f.BackColor
                                                       intZoom = CType(f, frmHint).txHint.ZoomFactor
                                                       CType(f, frmHint).cmdClose.PerformClick()
                                                   End Sub)
        ' The single collected text is the hint itself, so the hint form counts as a shown dialog.
        Assert.Contains("Hint for question 1 of Personal Financial Planning", lstSeen.Single())
        Assert.Equal(Color.LightBlue, clrHint)
        Assert.Equal(150, intZoom)
        frm.cmdMoveNext.PerformClick()
        ' On question 2 of this bank the hint button is disabled.
        Assert.False(frm.cmdHint.Enabled)
        Answering(Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub WrittenAnswerIsKeptThenMarkedWithTheKey()
        FreshFiles()
        Dim frm As frmQuestion = Open("tblBank10")
        ' Before marking, the written answer can be edited.
        Assert.False(frm.txUserSolution.ReadOnly)
        frm.txUserSolution.Text = "My plan in three parts."
        ' The typed answer is kept per question: the last question shows its own empty answer, and
        ' the first shows the text again.
        frm.cmdMoveLast.PerformClick()
        Assert.Equal("", frm.txUserSolution.Text)
        frm.cmdMoveFirst.PerformClick()
        Assert.Equal("My plan in three parts.", frm.txUserSolution.Text)

        ' Answering No to the prompt leaves the question unmarked and the button enabled;
        ' answering Yes marks it done, locks the answer and shows the answer key.
        Assert.StartsWith("Finished Answering?", Answering(Sub() frm.cmdSolution.PerformClick(), Sub(f) f.DialogResult = DialogResult.No).Single())
        Assert.True(frm.cmdSolution.Enabled)
        Assert.Equal("0", Query(Bank, "SELECT Done + 0 FROM tblBank10 WHERE QuestionNumber = 1").ToString())
        Answering(Sub() frm.cmdSolution.PerformClick(), Sub(f) f.DialogResult = DialogResult.Yes)
        Assert.Equal("1", Query(Bank, "SELECT Done + 0 FROM tblBank10 WHERE QuestionNumber = 1").ToString())
        Assert.True(frm.txUserSolution.ReadOnly)
        Assert.Equal("My plan in three parts.", frm.txUserSolution.Text)
        Assert.True(frm.lblAnswerKey.Visible)
        Assert.True(frm.chkCriteria03.Visible)
        ' This question has three criteria, so the fourth box is hidden.
        Assert.False(frm.chkCriteria04.Visible)
        Assert.Equal("2 Marks", frm.chkCriteria02.Text)
        Assert.StartsWith("Model solution for question 1", frm.txSolution.Text)
        ' Marks add up as boxes are ticked: criterion 02 is worth 2 and 03 adds 1, giving 3 of 4;
        ' unticking 03 drops the score back to 2.
        Assert.Equal("0 of 4 Marks", frm.lblScore.Text)
        Raise(frm.chkCriteria02, "OnClick")
        Raise(frm.chkCriteria03, "OnClick")
        Assert.Equal("3 of 4 Marks", frm.lblScore.Text)
        Raise(frm.chkCriteria03, "OnClick")
        Assert.Equal("2 of 4 Marks", frm.lblScore.Text)

        ' A short window: the goto buttons scroll to the answer key and back to the top.
        frm.Height = 300
        ' Making the window shorter keeps the score, and Panel1 then has room to scroll.
        Assert.Equal("2 of 4 Marks", frm.lblScore.Text)
        frm.cmdGotoMarkingKey.PerformClick()
        Assert.True(frm.Panel1.VerticalScroll.Value > 0)
        frm.cmdGotoClientSit.PerformClick()
        Assert.Equal(0, frm.Panel1.VerticalScroll.Value)
        Answering(Sub() frm.Close())
        ' Closing stores the ticked box and the total: Check02 as 1 and TotalMarks as 2.
        Assert.Equal("1 2", Query(Bank, "SELECT Check02 || ' ' || TotalMarks FROM tblBank10 WHERE QuestionNumber = 1").ToString())
    End Sub

    <Fact>
    Public Sub TimedTestCountsDownSavesUnmarkedAndCloses()
        FreshFiles()
        strFileName = Application.StartupPath & "\Files\" & Bank
        ' The globals are set here without Open, because this test needs ShowDialog and a
        ' two-second limit.
        strTableName = "tblBank1" : bConstructed = False : bTest = True : bSolutions = False
        CurrentQuestion = 1 : TimeRemaining = 2
        frmMainMenu = New Form
        Dim frm As New frmQuestion With {.Tag = "seen"}
        Dim strShown As String = ""
        ' Shown fires once the dialog is up: it records the starting label and whether Solution is
        ' enabled, then picks option 3 before the time runs out.
        AddHandler frm.Shown, Sub()
                                  strShown = frm.lblTime.Text & " " & frm.cmdSolution.Enabled
                                  frm.optAnswer3.Checked = True
                              End Sub
        ' A screen that never closes is closed after 10 seconds.
        Dim tmrStop As New Timer With {.Interval = 10000, .Enabled = True}
        AddHandler tmrStop.Tick, Sub() frm.Close()
        Dim dtStart As Date = Now
        Dim lstSeen As List(Of String) = Answering(Sub() frm.ShowDialog())
        tmrStop.Stop()
        Assert.Empty(lstSeen)
        ' The screen closed itself when the two seconds ran out, well before the 10-second guard.
        Assert.True((Now - dtStart).TotalSeconds < 9)
        Assert.Equal(DialogResult.OK, frm.DialogResult)
        ' A test starts with the full time shown and the solution button disabled.
        Assert.Equal("Time Remaining:  00:00:02 False", strShown)
        Assert.Equal(0, TimeRemaining)
        ' The choice is saved (option 3 as 2) but Done stays 0, so running out of time does not
        ' mark the question.
        Assert.Equal("2 0", Bank1("YourAnswer || ' ' || Done"))
        Assert.True(frmMainMenu.Visible)
    End Sub

    <Fact>
    Public Sub ReviewLocksChoicesAndMarksThem()
        FreshFiles()
        Query(Bank, "UPDATE tblBank1 SET Done = 1, Correct = 0, YourAnswer = 2 WHERE QuestionNumber = 1")
        ' In test mode with review, the stored answer 2 checks option 3 and locks it, the wrong
        ' mark sits level with it, and neither the solution button nor the timer is enabled.
        Dim frm As frmQuestion = Open("tblBank1", True, True)
        Assert.True(frm.optAnswer3.Checked)
        Assert.False(frm.optAnswer3.Enabled)
        Assert.True(frm.picWrong.Visible)
        Assert.Equal(frm.optAnswer3.Top, frm.picWrong.Top)
        Assert.False(frm.cmdSolution.Enabled)
        Assert.False(frm.Timer1.Enabled)
        Answering(Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub DisplayOptionsAreAppliedToTheScreen()
        FreshFiles()
        Query("Security.mdb", "UPDATE tblDisplayOptions SET ZoomFactor = '150', BackgroundColour = 'Color [LightBlue]'")
        Dim frm As frmQuestion = Open("tblBank1")
        ' The saved colour reaches both the form and the answer boxes.
        Assert.Equal(Color.LightBlue, frm.BackColor)
        Assert.Equal(Color.LightBlue, frm.txAnswer1.BackColor)
        ' At 150% zoom the fonts are 15 and 16.5 points; the last argument is the number of
        ' decimals xUnit rounds to before comparing.
        Assert.Equal(15.0F, frm.txQuestion.Font.Size, 1)
        Assert.Equal(16.5F, frm.optAnswer1.Font.Size, 1)
        Answering(Sub() frm.Close())

        ' With no saved options the screen opens at its own sizes, with no error report.
        Query("Security.mdb", "DELETE FROM tblDisplayOptions")
        frm = Open("tblBank1")
        ' With tblDisplayOptions empty, the option font keeps its own 11.25 points and Open still
        ' sees no dialog.
        Assert.Equal(11.25F, frm.optAnswer1.Font.Size, 2)
        Answering(Sub() frm.Close())
    End Sub

    <Fact>
    Public Sub LeavingRaisesBlockerAndClosingSavesAndShowsMenu()
        FreshFiles()
        Dim frm As frmQuestion = Open("tblBank1")
        ' Continue hides the blocker panel, and deactivating the window shows it again.
        frm.cmdContinue.PerformClick()
        Assert.False(frm.pnlBlocker.Visible)
        Raise(frm, "OnDeactivate")
        Assert.True(frm.pnlBlocker.Visible)
        frm.cmdContinue.PerformClick()
        Assert.False(frm.pnlBlocker.Visible)

        frm.optAnswer4.Checked = True
        ' Closing raises no dialog, saves option 4 as 3 unmarked, stops the timer and shows the
        ' menu.
        Assert.Empty(Answering(Sub() frm.cmdClose.PerformClick()))
        Assert.Equal("3 0", Bank1("YourAnswer || ' ' || Done"))
        Assert.False(frm.Timer1.Enabled)
        Assert.True(frmMainMenu.Visible)
    End Sub
End Class
