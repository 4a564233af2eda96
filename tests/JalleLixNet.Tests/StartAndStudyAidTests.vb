Imports System.Reflection

''' <summary>
''' The start, the main window and the study aids' sections windows. The study aids begin behind
''' the licence: the tests set SoftwareBits2 and KeyExpiryDate as an accepted key would.
''' </summary>
Public Class StartAndStudyAidTests
    ''' <summary>
    ''' Checks the program's start and its main and sections windows by driving real forms. Start
    ''' runs Sub Main inside Answering with bAnyWindow set, so windows shown without a modal loop
    ''' are caught too, and Titles cuts each record down to its title. MainWindow and Sections build
    ''' a window straight from shared globals (frmMainMenu, SoftwareBits2, KeyExpiryDate,
    ''' ActiveStudyAid, DoomsdayDate) that the tests set, so each value must be in place before the
    ''' window reads it. Data tests call FreshFiles first and read the bank files back with Query.
    ''' </summary>
    Private ReadOnly Property HiddenFile As String
        Get
            Return Path.Combine(FilesDir, ".jallelix")
        End Get
    End Property

    ' Runs Sub Main: the agreement is accepted as Pat Doe, the date fix is left with Exit, the
    ' other windows are closed. Returns the titles in the order they were shown.
    Private Function Start() As List(Of String)
        ' The handler accepts the agreement with a typed name, leaves the date-fix window by Exit
        ' and closes every other window.
        Return Answering(Sub() modMain.Main(),
            Sub(f)
                If TypeOf f Is frmAgreement Then
                    CType(f, frmAgreement).txtName.Text = "Pat Doe"
                    CType(f, frmAgreement).cmdAccept.PerformClick()
                ElseIf TypeOf f Is frmFixDate Then
                    CType(f, frmFixDate).cmdExit.PerformClick()
                Else
                    f.Close()
                End If
            End Sub, True)
    End Function

    Private Function Titles(ByVal lstShown As List(Of String)) As String()
        ' Answering records 'title: texts', so the part before the first colon is the title.
        Return lstShown.Select(Function(s) s.Split(":"c)(0)).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsAgreementOnFirstRunThenProductInfoAndMainWindow()
        FreshFiles()
        ' Without the hidden file the run counts as a first run and opens with the agreement.
        File.Delete(HiddenFile)
        Dim lstShown As List(Of String) = Start()
        Assert.Equal({"License Agreement", "Galbelio & Associates - Product Info", "JalleLix - 25.1.0.0"}, Titles(lstShown))
        ' The accepted name is the file's first line; lstShown(2) holds the main window's texts.
        Assert.Equal("Pat Doe", File.ReadAllLines(HiddenFile)(0))
        Assert.Contains("Licensed for the Exclusive Personal Use of Pat Doe", lstShown(2))
        Assert.Contains("Your Activation Key expires on 2000-01-01", lstShown(2))
        Assert.Contains("Software Expires on " & DoomsdayDate, lstShown(2))
        Assert.Contains("Copyright © 1999 to 2025", lstShown(2))

        ' The file now exists, so a second run skips the agreement.
        Assert.Equal({"Galbelio & Associates - Product Info", "JalleLix - 25.1.0.0"}, Titles(Start()))

        ' The computer's date set back before the last run.
        Dim strLines() As String = File.ReadAllLines(HiddenFile)
        ' The fourth line holds a date; two days after today makes the clock look set back.
        ' Attributes are reset to Normal first, as writing over a hidden or read-only file fails.
        ' Only one window, titled with Version, must then be shown.
        strLines(3) = Date.Today.AddDays(2).ToString("yyyy-MM-dd")
        File.SetAttributes(HiddenFile, FileAttributes.Normal)
        File.WriteAllLines(HiddenFile, strLines)
        Assert.Equal({"JalleLix - " & Version}, Titles(Start()))
    End Sub

    ' The main window as the start shows it, with the study aids of SoftwareBits2 enabled.
    Private Function MainWindow(ByVal intBits As Integer) As frmMain
        FreshFiles()
        Dim frm As New frmMain
        frmMainMenu = frm
        frm.Show()
        ' The key values are set after Show, and the private SetupOptionBoxes is invoked by
        ' reflection so the options follow these values rather than any read during load.
        SoftwareBits2 = intBits
        KeyExpiryDate = Date.Today.AddDays(30).ToString("yyyy-MM-dd")
        frm.GetType().GetMethod("SetupOptionBoxes", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
        Return frm
    End Function

    <Fact>
    Public Sub MainWindowEnablesTheStudyAidsOfTheKey()
        Dim frm As frmMain = MainWindow(21)
        Assert.True(frm.optStrategic.Enabled And frm.optFinCalcs.Enabled And frm.optCollection.Enabled)
        Assert.False(frm.optCaseStudies.Enabled Or frm.optTechniques.Enabled)
        frm.Close()

        frm = MainWindow(0)
        Assert.False(frm.optStrategic.Enabled Or frm.optFinCalcs.Enabled Or frm.optCollection.Enabled Or frm.optCaseStudies.Enabled Or frm.optTechniques.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub UseStudyAidChecksExpiryThenOpensEachAid()
        Dim frm As frmMain = MainWindow(31)
        Assert.StartsWith("No Study Aid Selected", Answering(Sub() frm.cmdUseStudyAid.PerformClick()).Single())

        frm.optCollection.Checked = True
        ' Each expiry is tried alone, with the other date valid, and each must give exactly one
        ' message.
        DoomsdayDate = "2001-01-01"
        Assert.StartsWith("Software Has Expired", Answering(Sub() frm.cmdUseStudyAid.PerformClick()).Single())
        DoomsdayDate = "2027-12-31"
        KeyExpiryDate = "2001-01-01"
        Assert.StartsWith("Key Has Expired", Answering(Sub() frm.cmdUseStudyAid.PerformClick()).Single())
        KeyExpiryDate = Date.Today.AddDays(30).ToString("yyyy-MM-dd")

        ' The options follow the row order of the aids' table, which row 2 being the case studies
        ' one confirms.
        Dim optAids() As RadioButton = {frm.optCollection, frm.optStrategic, frm.optCaseStudies, frm.optFinCalcs, frm.optTechniques}
        Dim tblAids As DataTable = New clsDataTable().MakeDataTable()
        Assert.Equal("Y", tblAids.Rows(2)("IsCaseStudies"))
        For intAid As Integer = 0 To 4
            optAids(intAid).Checked = True
            ' bAnyWindow catches the sections window; the record is cut before 'Practice' and its
            ' first BankName length plus 2 characters compared, so a bank named Abc must give
            ' 'Abc: '.
            Dim lstShown As List(Of String) = Answering(Sub() frm.cmdUseStudyAid.PerformClick(), Nothing, True)
            Assert.Equal(tblAids.Rows(intAid)("BankName") & ": ", lstShown.Single().Split({"Practice"}, StringSplitOptions.None)(0).Substring(0, tblAids.Rows(intAid)("BankName").ToString().Length + 2))
        Next
        frm.Close()
    End Sub

    <Fact>
    Public Sub MainWindowButtonsOpenTheirWindows()
        Dim frm As frmMain = MainWindow(21)
        Dim strExpiry As String = frm.lblExpiryDate.Text
        ' Cancelling the keys window must leave the expiry label and the enabled aids unchanged.
        Assert.StartsWith("JalleLix - Activation Keys", Answering(Sub() frm.cmdGetKey.PerformClick(), Sub(f) CType(f, frmActivationKeys).cmdCancel.PerformClick()).Single())
        Assert.Equal(strExpiry, frm.lblExpiryDate.Text)
        Assert.True(frm.optStrategic.Enabled)
        Assert.StartsWith("JalleLix - Display Options", Answering(Sub() frm.cmdDisplayOptions.PerformClick()).Single())
        Assert.Single(Answering(Sub() frm.cmdHelp.PerformClick()))
        ' Quick reference opens without a modal loop, so only bAnyWindow sees it.
        Assert.Single(Answering(Sub() frm.cmdQuickReference.PerformClick(), Nothing, True))
        frm.cmdExit.PerformClick()
        Assert.False(frm.Visible)
        ' Application.Exit leaves a quit message that ends the next modal loop: spend it here.
        Answering(Sub() Call New Form().ShowDialog())
    End Sub

    ' The sections window of the aid, with section intSection selected.
    Private Function Sections(ByVal intAid As Integer, ByVal intSection As Integer) As frmSections
        ActiveStudyAid = intAid
        ' frmMainMenu gets a bare Form so the global holds a window though no main window is open.
        frmMainMenu = New Form
        Dim frm As New frmSections
        frm.Show()
        frm.lstSections.SelectedIndex = intSection
        Return frm
    End Function

    ' Opens the section's questions with the button and picks the given answers, question by question.
    Private Sub Answer(ByVal cmdOpen As Button, ByVal intAnswers() As Integer, ByVal bShowSolution As Boolean)
        Answering(Sub() cmdOpen.PerformClick(),
            Sub(f)
                Dim frmQ As frmQuestion = TryCast(f, frmQuestion)
                ' Only a question window is answered; any other dialog is closed.
                If frmQ Is Nothing Then f.Close() : Exit Sub
                For Each intAnswer As Integer In intAnswers
                    ' Controls.Find with True also searches nested containers; each entry of
                    ' intAnswers answers one question in order, and the window is closed after the
                    ' last.
                    CType(frmQ.Controls.Find("optAnswer" & intAnswer, True)(0), RadioButton).Checked = True
                    If bShowSolution Then frmQ.cmdSolution.PerformClick()
                    frmQ.cmdMoveNext.PerformClick()
                Next
                frmQ.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub PracticeBringsTheReportCardUpToDate()
        FreshFiles()
        Dim frm As frmSections = Sections(1, 0)
        Assert.Equal(34, frm.lstSections.Items.Count)
        ' Section 0 of aid 1 offers no timed test, while that of aid 2 does.
        Assert.False(frm.cmdTimedTest.Enabled)
        Answer(frm.cmdPractice, {2}, True)
        Dim frmCard As New frmReportCard
        frmCard.Show()
        Assert.Equal("1/2", frmCard.lblTbl01Score.Text)
        Assert.Equal("50%", frmCard.lblTbl01Grade.Text)
        Assert.False(frmCard.picTbl01.Visible)
        frmCard.Close()

        Answer(frm.cmdPractice, {1, 5}, True)
        frmCard = New frmReportCard
        frmCard.Show()
        Assert.Equal("1/2", frmCard.lblTbl01Score.Text)
        Assert.True(frmCard.picTbl01.Visible)
        frmCard.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub TimedTestIsMarkedThenReviewShowsIt()
        FreshFiles()
        Const Bank As String = "GalbelioStrategicFinancialPlanning0125.mdb"
        Dim frm As frmSections = Sections(2, 0)
        Assert.True(frm.cmdTimedTest.Enabled)
        Answer(frm.cmdTimedTest, {2, 1}, False)
        ' Answers 2 then 1 must store Done and Correct as 1 1 and 1 0, and tblSystem must read 2,
        ' a total of 2 and 1 correct.
        Assert.Equal("1 1 1 0", Query(Bank, "SELECT group_concat(Done || ' ' || Correct, ' ') FROM tblBank1"))
        Assert.Equal("2 2 1", Query(Bank, "SELECT tblBank1 || ' ' || tblBank1Total || ' ' || tblBank1Correct FROM tblSystem"))

        Dim bRightMarked, bWrongMarked As Boolean
        ' The review flags are set in the handler and asserted after Answering returns: the first
        ' question shows picCorrect with its answer locked, the second picWrong.
        Answering(Sub() frm.cmdReviewTest.PerformClick(),
            Sub(f)
                Dim frmQ As frmQuestion = CType(f, frmQuestion)
                bRightMarked = frmQ.picCorrect.Visible And Not frmQ.optAnswer2.Enabled
                frmQ.cmdMoveNext.PerformClick()
                bWrongMarked = frmQ.picWrong.Visible
                frmQ.Close()
            End Sub)
        Assert.True(bRightMarked)
        Assert.True(bWrongMarked)

        frm.lstSections.SelectedIndex = 9
        Assert.False(frm.cmdTimedTest.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EachSectionsWindowOpensTheReportCardOfItsOwnAid()
        Dim frm As frmMain = MainWindow(3)
        frm.optCollection.Checked = True
        frm.cmdUseStudyAid.PerformClick()
        ' Strategic is opened after Collection and its frmSections2 closed, yet the Collection
        ' window kept here must still open frmReportCard.
        Dim frmCollection As frmSections = Application.OpenForms.OfType(Of frmSections)().Last()
        frm.optStrategic.Checked = True
        frm.cmdUseStudyAid.PerformClick()
        Application.OpenForms.OfType(Of frmSections2)().Last().Close()
        Dim frmCard As Form = Nothing
        Answering(Sub() frmCollection.cmdReportCard.PerformClick(),
            Sub(f)
                frmCard = f
                f.Close()
            End Sub)
        Assert.IsType(Of frmReportCard)(frmCard)
        frmCollection.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub WrittenAnswersReachTheReportCardAsMarks()
        FreshFiles()
        Dim frm As frmSections = Sections(2, 9)
        Answering(Sub() frm.cmdPractice.PerformClick(),
            Sub(f)
                Dim frmQ As frmQuestion = TryCast(f, frmQuestion)
                ' Section 9 of aid 2 asks for written answers; a window other than a question is
                ' answered with Yes.
                If frmQ Is Nothing Then f.DialogResult = DialogResult.Yes : Exit Sub
                ' The first question gets criteria 2 and 3 ticked, the second criterion 1, each
                ' after a typed solution and a Yes to the prompt that Solution raises.
                For Each chkTicked() As CheckBox In {New CheckBox() {frmQ.chkCriteria02, frmQ.chkCriteria03}, New CheckBox() {frmQ.chkCriteria01}}
                    frmQ.txUserSolution.Text = "My plan in three parts."
                    Answering(Sub() frmQ.cmdSolution.PerformClick(), Sub(m) m.DialogResult = DialogResult.Yes)
                    For Each chk As CheckBox In chkTicked
                        ' Raise calls the protected OnClick, so the box's Click handlers run as on
                        ' a real click.
                        Raise(chk, "OnClick")
                    Next
                    frmQ.cmdMoveNext.PerformClick()
                Next
                frmQ.Close()
            End Sub)
        ' tblSystem must then read 2, a total of 8 and 4 correct, and the card must show 4/8 for
        ' the section and the grand total.
        Assert.Equal("2 8 4", Query("GalbelioStrategicFinancialPlanning0125.mdb", "SELECT tblBank10 || ' ' || tblBank10Total || ' ' || tblBank10Correct FROM tblSystem"))
        Dim frmCard As New frmReportCard2
        frmCard.Show()
        Assert.Equal("4/8", frmCard.lblTbl10Score.Text)
        Assert.Equal("4/8", frmCard.lblCRTotal.Text)
        frmCard.Close()
        frm.Close()
    End Sub

    <Fact>
    Public Sub PracticeAfterATimedTestShowsTheMarkedQuestion()
        FreshFiles()
        Dim frm As frmSections = Sections(5, 0)
        ' One timed question comes first; the practice after it must show a single window, the
        ' question, with the timer at zero and Solution disabled.
        Answer(frm.cmdTimedTest, {2}, False)
        Dim lstShown As New List(Of String)
        Answering(Sub() frm.cmdPractice.PerformClick(),
            Sub(f)
                lstShown.Add(f.GetType().Name)
                If TypeOf f Is frmQuestion Then lstShown.Add(CType(f, frmQuestion).lblTime.Text & " " & CType(f, frmQuestion).cmdSolution.Enabled)
                f.Close()
            End Sub)
        Assert.Equal({"frmQuestion", "Time Elapsed:  00:00:00 False"}, lstShown)
        frm.Close()
    End Sub
End Class
