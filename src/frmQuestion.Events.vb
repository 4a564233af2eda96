' Runs the question form's interactive behaviour: a one-second timer that counts down in a timed
' test or up as a stopwatch, navigation and resize handlers that call UpdateAnswer before changing
' CurrentQuestion and calling LoadQuestion, and a blocker panel raised when the form loses focus.
' On activation or [Continue], the blocker is lowered unless a process whose name starts with
' "Snipping" is running. Other handlers play a question's stored sound bite from the Jet database,
' keep a running mark total as criteria checkboxes toggle, and scroll Panel1 for mouse-wheel and
' jump-button input. The handlers share module state: bTest, TimeRemaining, bFormLoaded,
' bFormClosing, bReLoadControls, intScore and intLastButtonClicked.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class frmQuestion
    Inherits System.Windows.Forms.Form

    'The timer is set to update every second, and either counts
    'down if this is a Timed Test, or up if it's used as a stopwatch.
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeRemaining serves both modes: seconds left when bTest is True, seconds elapsed
        ' otherwise. From 2, one tick shows ConvertTime(1), the next shows ConvertTime(0), and
        ' only the tick after that sees 0 and ends the test, so zero stays on screen for one full
        ' second.
        If bTest = True Then
            'Timed test.
            If TimeRemaining > 0 Then
                TimeRemaining = TimeRemaining - 1
                lblTime.Text = "Time Remaining:  " & ConvertTime(TimeRemaining)
            Else
                'Time has run out.  Stop Timer and close form.
                Timer1.Enabled = False
                ' When the form is shown modally, setting DialogResult ends the dialog, so the
                ' caller receives OK whether time ran out or the user finished.
                Me.DialogResult = DialogResult.OK
            End If
        Else
            'Stopwatch.
            TimeRemaining = TimeRemaining + 1
            ' The stopwatch count has no upper limit and keeps rising for as long as the timer is
            ' enabled.
            lblTime.Text = "Time Elapsed:  " & ConvertTime(TimeRemaining)
        End If
    End Sub

    'Check to see if the form has been resized.  If it has, this is likely because
    'either the screen resolution change, or the window was maximized.
    Private Sub frmQuestion_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Resize events raised before bFormLoaded is set are ignored, so LoadQuestion is not
        ' triggered while the form is still being built.
        If bFormLoaded Then
            ' As in the navigation buttons, UpdateAnswer runs first, while the controls still hold
            ' the current question, and LoadQuestion then refills them for the same
            ' CurrentQuestion.
            UpdateAnswer()
            bResetTime = False         'On a screen-size change, the time shouldn't be reset.
            LoadQuestion()
        End If
    End Sub


    ''' <summary>
    ''' Fetches the SoundBite column for the row whose QuestionNumber equals CurrentQuestion, writes
    ''' it to SoundBite.mp3 and opens that file. Any exception is reported through frmErrorReport
    ''' under code GT055, and the Finally block closes the connection.
    ''' </summary>
    Private Sub cmdSoundBite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSoundBite.Click
        Dim cn As OleDbConnection = Nothing
        Try
            Dim dr As OleDbDataReader
            Dim cmd As OleDbCommand
            Dim sConnect As String
            Dim bytContent() As Byte

            ' The Jet 4.0 provider opens the database file named by strFileName, using BankPwd as
            ' the database password.
            sConnect = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
            cn = New OleDbConnection(sConnect)
            cn.Open()
            ' The table name is concatenated into the SQL because OLE DB parameters cannot stand
            ' in for identifiers. The question number goes through the positional ? placeholder.
            cmd = New OleDbCommand("SELECT SoundBite " &
                                   "from " & strTableName &
                                   " where [QuestionNumber] = ?",
                                   cn)
            ' OleDb binds parameters by position, not by name, so this single value fills the
            ' single ? above.
            cmd.Parameters.AddWithValue("QuestionNumber", CurrentQuestion)
            dr = cmd.ExecuteReader
            If dr.HasRows Then
                ' Only the first matching row is read. Any further rows with the same
                ' QuestionNumber are ignored.
                dr.Read()

                'Get byte stream...
                ReDim bytContent(0 To dr.GetBytes(0, 0, Nothing, 0, Integer.MaxValue) - 1)
                dr.GetBytes(0, 0, bytContent, 0, bytContent.Length)

                dr.Close()
                cn.Close()
                ' Next we need to write that byte array into a file
                Dim fs As FileStream
                ' FileMode.Create overwrites any earlier SoundBite.mp3. The relative path resolves
                ' against the process's current directory.
                fs = New FileStream("SoundBite.mp3", FileMode.Create, FileAccess.Write)
                fs.Write(bytContent, 0, bytContent.Length)
                fs.Close()

                dr.Close()
                cn.Close()
            End If

            ' Passing a document path to Process.Start asks the shell to open it with whatever
            ' program is associated with .mp3 files.
            Process.Start("SoundBite.mp3")
        Catch ex As Exception
            Dim frmError As New frmErrorReport
            ' The stack trace is appended only when one exists. Either way, the report carries the
            ' message and OS_Version().
            If ex.StackTrace <> vbNullString Then
                frmError.txtError.Text = "Code:  GT055" & vbNewLine & ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version() & vbNewLine & vbNewLine & ex.StackTrace
            Else
                frmError.txtError.Text = "Code:  GT055" & vbNewLine & ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version()
            End If
            frmError.ShowDialog()
        Finally
            ' This close covers every exit path, including exceptions thrown before the explicit
            ' Close calls. Closing an already closed OleDbConnection raises no error.
            If cn IsNot Nothing Then cn.Close()
        End Try

    End Sub

    Private Sub frmQuestion_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
    End Sub

    ''' <summary>
    ''' Showing the modal hint window deactivates this form. Raising bFormClosing for the dialog's
    ''' lifetime stops the Deactivate handler from covering the question with the blocker, and the
    ''' flag is cleared once the hint closes.
    ''' </summary>
    Private Sub cmdHint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHint.Click
        Dim frmHint As New frmHint
        bFormClosing = True
        frmHint.ShowDialog()
        bFormClosing = False
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Hide the blocker in the event the snipping tool isn't running and the user still wants to close the form.
        pnlBlocker.Visible = False
    End Sub
    Private Sub cmdContinue_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' Every running process is scanned. A name beginning with "Snipping" (case-sensitive)
        ' keeps the blocker up with an explanatory message and leaves at once.
        Try
            Dim processes() As Process
            processes = Process.GetProcesses
            For i As Integer = 0 To processes.Length - 1
                If processes(i).ProcessName.StartsWith("Snipping") Then
                    lblBlocker.Text = "The Windows Snipping Tool is running.  Please close the Snipping Tool, and then click [Continue] to unblock the screen."
                    Exit Sub
                End If
            Next
            'Proceed if the snipping tool isn't running
            '*or* if the user desires to close the form and end the exam.
            pnlBlocker.Visible = False
        Catch ex As Exception
            'User desires to close the form and end the exam.
            pnlBlocker.Visible = False
        End Try
    End Sub

    'The form has lost focus--display the blocker.
    Private Sub frmQuestion_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Deactivate fires whenever any other window takes focus. bFormClosing is the only way to
        ' suppress the blocker, and cmdHint_Click uses it for the hint dialog.
        If bFormClosing = False Then
            pnlBlocker.Visible = True
        End If
    End Sub

    'The form is active--determine if the blocker should be displayed.
    Private Sub frmQuestion_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Uses the same scan as [Continue]. If a Snipping process is found, the panel stays as
        ' Deactivate left it, and only the label text changes.
        Try
            Dim processes() As Process
            processes = Process.GetProcesses
            For i As Integer = 0 To processes.Length - 1
                If processes(i).ProcessName.StartsWith("Snipping") Then
                    lblBlocker.Text = "The Windows Snipping Tool is running.  Please close the Snipping Tool, and then click [Continue] to unblock the screen."
                    Exit Sub
                End If
            Next
            'If the snipping tool is no longer running, do not block the screen.
            pnlBlocker.Visible = False
        Catch ex As Exception
            'If the snipping tool is no longer running, do not block the screen.
            pnlBlocker.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' bReLoadControls works as a re-entry guard. Setting txQuestion.Width raises this same Resize
    ''' event, and the cleared flag makes that nested call do nothing. The flag is restored
    ''' afterwards.
    ''' </summary>
    Private Sub txQuestion_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txQuestion.Resize

        If bReLoadControls = True Then
            bReLoadControls = False
            ' Only txQuestion's right edge is tested. The question, answer and solution boxes are
            ' then all stretched so their right edges sit 24 pixels inside Panel1. With
            ' Panel1.Width 800 and Left 12, the width becomes 764 and the right edge 776.
            If (txQuestion.Left + txQuestion.Width) <> Panel1.Width - 24 Then
                txQuestion.Width = Panel1.Width - txQuestion.Left - 24
                txAnswer1.Width = Panel1.Width - txAnswer1.Left - 24
                txAnswer2.Width = Panel1.Width - txAnswer2.Left - 24
                txAnswer3.Width = Panel1.Width - txAnswer3.Left - 24
                txAnswer4.Width = Panel1.Width - txAnswer4.Left - 24
                txAnswer5.Width = Panel1.Width - txAnswer5.Left - 24
                txAnswer6.Width = Panel1.Width - txAnswer6.Left - 24
                txAnswer7.Width = Panel1.Width - txAnswer7.Left - 24
                txSolution.Width = Panel1.Width - txSolution.Left - 24
            End If
            bReLoadControls = True
        End If
    End Sub

    'Move to [First] Question.
    Private Sub cmdMoveFirst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveFirst.Click
        ' Question numbers run from 1 to TotalQuestions. The answer is saved before
        ' CurrentQuestion moves, so LoadQuestion shows the new question without losing the old
        ' entry.
        UpdateAnswer()
        CurrentQuestion = 1
        LoadQuestion()
    End Sub

    'Move to [Last] Question.
    Private Sub cmdMoveLast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMoveLast.Click
        ' Same save-then-move order as [First], targeting the highest question number.
        UpdateAnswer()
        CurrentQuestion = TotalQuestions
        LoadQuestion()
    End Sub

    'Handles the scrolling of Panel1 for the text controls, because they are
    'Windows-based RichTextBoxes that will not vertically scroll with the mouse scroll wheel on their own.
    Private Sub txUserSolution_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txUserSolution.MouseWheel
        ' The AutoScrollPosition getter returns negative offsets, while the setter takes positive
        ' ones, so Y is negated. A positive Delta (wheel rolled away from the user) scrolls up.
        ' Scrolled 300 pixels with Delta 120, the new position is 300 - 120 = 180.
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    ''' <summary>
    ''' Same Panel1 scroll computation as txUserSolution, for the question box.
    ''' </summary>
    Private Sub txQuestion_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txQuestion.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txSolution_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txSolution.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    ''' <summary>
    ''' The answer and criteria boxes below all repeat this Panel1 scroll computation. A change to
    ''' the scroll rule has to be made in every one of them.
    ''' </summary>
    Private Sub txAnswer1_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txAnswer1.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txAnswer2_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txAnswer2.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txAnswer3_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txAnswer3.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txAnswer4_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txAnswer4.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    ''' <summary>
    ''' Whenever txUserSolution raises VExpanded, lblBuffer is shown and moved directly under the
    ''' box's bottom edge, keeping its X. A box at Y 500 with height 200 puts the label at Y 700.
    ''' </summary>
    Private Sub txUserSolution_VExpanded(ByVal sender As Object, ByVal e As System.EventArgs) Handles txUserSolution.VExpanded
        lblBuffer.Visible = True
        lblBuffer.Location = New Point(lblBuffer.Location.X, txUserSolution.Location.Y + txUserSolution.Size.Height)
    End Sub

    Private Sub txCriteria01_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria01.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria02_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria02.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria03_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria03.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria04_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria04.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria05_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria05.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria06_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria06.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria07_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria07.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria08_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria08.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria09_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria09.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub txCriteria10_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txCriteria10.MouseWheel
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    ''' <summary>
    ''' Only the first character of the checkbox text is parsed as the mark, so each criterion is
    ''' worth a single digit. Text beginning "3 ..." adds 3 when checked and subtracts 3 when
    ''' unchecked, so toggling twice restores intScore. The text must start with a digit for CDbl to
    ''' succeed.
    ''' </summary>
    Private Sub chkCriteria01_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria01.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria01.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria01.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria01.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same add-on-check, subtract-on-uncheck rule as chkCriteria01, using this checkbox's leading
    ''' digit.
    ''' </summary>
    Private Sub chkCriteria02_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria02.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria02.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria02.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria02.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same scoring as chkCriteria01. lblScore always shows the running intScore against the fixed
    ''' intTotalScore.
    ''' </summary>
    Private Sub chkCriteria03_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria03.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria03.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria03.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria03.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same leading-digit scoring as chkCriteria01.
    ''' </summary>
    Private Sub chkCriteria04_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria04.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria04.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria04.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria04.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same leading-digit scoring as chkCriteria01.
    ''' </summary>
    Private Sub chkCriteria05_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria05.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria05.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria05.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria05.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same leading-digit scoring as chkCriteria01.
    ''' </summary>
    Private Sub chkCriteria06_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria06.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria06.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria06.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria06.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same leading-digit scoring as chkCriteria01.
    ''' </summary>
    Private Sub chkCriteria07_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria07.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria07.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria07.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria07.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same leading-digit scoring as chkCriteria01.
    ''' </summary>
    Private Sub chkCriteria08_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria08.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria08.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria08.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria08.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same leading-digit scoring as chkCriteria01.
    ''' </summary>
    Private Sub chkCriteria09_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria09.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria09.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria09.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria09.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    ''' <summary>
    ''' Same leading-digit scoring as chkCriteria01. Ten checkboxes share the one intScore total.
    ''' </summary>
    Private Sub chkCriteria10_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCriteria10.CheckedChanged
        'Keep track of each answer's score.
        If chkCriteria10.Checked = True Then
            intScore = intScore + CDbl(Microsoft.VisualBasic.Left(chkCriteria10.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        Else
            intScore = intScore - CDbl(Microsoft.VisualBasic.Left(chkCriteria10.Text, 1))
            lblScore.Text = intScore & " of " & intTotalScore & " Marks"
        End If
    End Sub

    Private Sub cmdGotoClientSit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGotoClientSit.Click
        'Set scroll position to the top.
        Panel1.AutoScrollPosition = New Point(0, 0)
        ' intLastButtonClicked records the last jump target as 1 to 4. This button always scrolls,
        ' whatever the value.
        intLastButtonClicked = 1
    End Sub

    Private Sub cmdGotoMarkingKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGotoMarkingKey.Click
        ' A repeat click on the same jump button does nothing. If the user has scrolled away by
        ' hand since, the button stays inert until another jump button has been used.
        If intLastButtonClicked <> 2 Then
            ' Scrolling to the top first is required because a child's Location is measured from
            ' the scrolled view. With the panel scrolled 400 pixels, a label at content Y 900
            ' reports 500. After the reset it reports 900, and that value scrolls the label to the
            ' top.
            Panel1.AutoScrollPosition = New Point(0, 0)
            'Set scroll position to lblAnswerKey's location.
            Panel1.AutoScrollPosition = New Point(lblAnswerKey.Location)
            intLastButtonClicked = 2
        End If
    End Sub

    Private Sub cmdGotoSolution_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGotoSolution.Click
        ' Same guard and reset-then-scroll sequence as the marking-key button, with 3 marking the
        ' solution as the last target.
        If intLastButtonClicked <> 3 Then
            Panel1.AutoScrollPosition = New Point(0, 0)
            'Set scroll position to lblSolution's location.
            Panel1.AutoScrollPosition = New Point(lblSolution.Location)
            intLastButtonClicked = 3
        End If
    End Sub

    Private Sub cmdGotoYourAnswer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGotoYourAnswer.Click
        ' Same guard and reset-then-scroll sequence as the marking-key button, with 4 marking the
        ' user's answer as the last target.
        If intLastButtonClicked <> 4 Then
            Panel1.AutoScrollPosition = New Point(0, 0)
            'Set scroll position to lblUsersSolution's location.
            Panel1.AutoScrollPosition = New Point(lblUsersSolution.Location)
            intLastButtonClicked = 4
        End If
    End Sub

End Class
