''' <summary>
''' Drives the display options, date reset, help deactivation, error report, agreement and report
''' card screens through their controls, then checks the databases with Query. Each data test calls
''' FreshFiles first, so the rows it changes start from the same state. Query both seeds a case
''' before a form opens and reads back what the form wrote once it closes. Dialogs raised by a click
''' run through Answering, which returns the texts they showed and, where a handler is passed, lets
''' that handler answer each one.
''' </summary>
Public Class DataScreenTests
    <Fact>
    Public Sub DisplayOptionsShowsAndSavesZoom()
        FreshFiles()
        ' ZoomFactor is stored as text, so the seed is quoted and the read-back below compares
        ' with a string.
        Query("Security.mdb", "UPDATE tblDisplayOptions SET ZoomFactor = '140'")
        Dim frm As New frmDisplayOptions
        frm.Show()
        Assert.Equal("140", frm.cboZoom.Text)
        ' Index 5 of the zoom list saves 200 and index 2 (next test) saves 140, so the two tests
        ' pin both entries.
        frm.cboZoom.SelectedIndex = 5
        frm.cmdClose.PerformClick()
        frm.Close()
        Assert.Equal("200", Query("Security.mdb", "SELECT ZoomFactor FROM tblDisplayOptions"))
    End Sub

    <Fact>
    Public Sub DisplayOptionsInsertsWhenTableEmpty()
        FreshFiles()
        Query("Security.mdb", "DELETE FROM tblDisplayOptions")
        Dim frm As New frmDisplayOptions
        frm.Show()
        frm.cboZoom.SelectedIndex = 2
        frm.cmdClose.PerformClick()
        frm.Close()
        ' group_concat joins the value of every row, so a result of exactly "140" proves that one
        ' row was inserted, not several.
        Assert.Equal("140", Query("Security.mdb", "SELECT group_concat(ZoomFactor) FROM tblDisplayOptions"))
    End Sub

    ' The reset code for a date: digits 0 and 1 add to 1, which is taken off each two-digit part.
    Private Function ResetCode(ByVal dteDay As Date) As String
        ' Worked example: month 3, day 7 and two-digit year 25 give 04, 08 and 26. The digits
        ' 0,0,4,8 are interleaved after "01", then 6,2 follow with the year digits swapped, giving
        ' 01004862.
        Dim strMonth As String = (dteDay.Month + 1).ToString("00")
        Dim strDay As String = (dteDay.Day + 1).ToString("00")
        Dim strYear As String = (dteDay.Year - 2000 + 1).ToString("00")
        Return "01" & strMonth(0) & strDay(0) & strMonth(1) & strDay(1) & strYear(1) & strYear(0)
    End Function

    Private Function EnterResetCode(ByVal strCode As String, ByRef result As DialogResult) As List(Of String)
        Dim frm As New frmFixDate
        frm.Show()
        frm.txtResetCode.Text = strCode
        ' Only the reset code click runs inside Answering, so the list holds the messages that
        ' click raised and nothing from opening the form.
        Dim lstSeen As List(Of String) = Answering(Sub() frm.cmdEnterResetCode.PerformClick())
        result = frm.DialogResult
        frm.Dispose()
        Return lstSeen
    End Function

    <Fact>
    Public Sub FixDateChecksAndRecordsResetCodes()
        FreshFiles()
        Dim result As DialogResult
        ' Single fails unless exactly one message appeared, so a four-digit code must be refused
        ' with one length message.
        Assert.Contains("8 digit", EnterResetCode("1234", result).Single())

        Dim strToday As String = ResetCode(Date.Now)
        ' No message for today's code means it was accepted; the form's DialogResult, read in
        ' EnterResetCode before Dispose, carries the OK.
        Assert.Empty(EnterResetCode(strToday, result))
        Assert.Equal(DialogResult.OK, result)
        Assert.Equal(1L, Query("Security.mdb", "SELECT count(*) FROM tblFixDate WHERE ResetCode = '" & strToday & "' AND Accepted"))

        ' Entering the accepted code a second time gives one "used before" message.
        Assert.Contains("used before", EnterResetCode(strToday, result).Single())

        Dim strOther As String = ResetCode(Date.Now.AddDays(-1))
        ' Yesterday's code is well formed but for another date; it is refused and still written to
        ' tblFixDate with Accepted false.
        Assert.Contains("only valid for a specific date", EnterResetCode(strOther, result).Single())
        Assert.NotEqual(DialogResult.OK, result)
        Assert.Equal(1L, Query("Security.mdb", "SELECT count(*) FROM tblFixDate WHERE ResetCode = '" & strOther & "' AND NOT Accepted"))
    End Sub

    ' Clicks Deactivate and types strCode into the input box; returns the messages shown after it.
    Private Function Deactivate(ByVal strCode As String) As List(Of String)
        Dim frm As New frmHelp
        frm.Show()
        Dim lstSeen As List(Of String) = Answering(Sub() frm.cmdDeactivate.PerformClick(),
            Sub(f)
                ' The handler runs for each dialog: the first one with a text box is the code
                ' prompt, which is filled and accepted; any other, such as a message box, is
                ' closed.
                Dim txtInput As TextBox = f.Controls.OfType(Of TextBox)().FirstOrDefault()
                If txtInput Is Nothing Then
                    f.Close()
                Else
                    txtInput.Text = strCode
                    f.AcceptButton.PerformClick()
                End If
            End Sub)
        frm.Dispose()
        ' Application.Exit leaves a quit message that ends the next modal loop: spend it here.
        Answering(Sub() Call New Form().ShowDialog())
        ' The first entry is the code prompt itself, so skipping it leaves only the messages the
        ' entered code produced.
        Return lstSeen.Skip(1).ToList()
    End Function

    <Fact>
    Public Sub HelpDeactivatesOnlyWithTheCode()
        FreshFiles()
        Assert.Contains("Invalid Deactivation Code", Deactivate("wrong").Single())
        Assert.Equal(0L, Query("Security.mdb", "SELECT count(*) FROM tblDeactivated WHERE Deactivated"))

        ' The right code gives a single message carrying GT99 and sets the Deactivated flag.
        Assert.Contains("GT99", Deactivate("GalBelio").Single())
        Assert.Equal(1L, Query("Security.mdb", "SELECT count(*) FROM tblDeactivated WHERE Deactivated"))

        Query("Security.mdb", "DELETE FROM tblDeactivated")
        ' After the row is deleted, a lower-case code still sets the flag, so the check ignores
        ' case; no message is asserted here.
        Deactivate("galbelio")
        Assert.Equal(1L, Query("Security.mdb", "SELECT count(*) FROM tblDeactivated WHERE Deactivated"))
    End Sub

    <Fact>
    Public Sub ErrorReportWritesTextFile()
        Dim frm As New frmErrorReport
        frm.Show()
        ' No FreshFiles here, since only the text file is touched; the report text must be written
        ' exactly as typed, CRLF included.
        frm.txtError.Text = "Code:  GT999" & vbCrLf & "Test report"
        Try
            frm.cmdSendToTextEditor.PerformClick()
        Catch ex As ComponentModel.Win32Exception
            ' Opening the file in an editor is the desktop's part.
        End Try
        frm.Close()
        Assert.Equal("Code:  GT999" & vbCrLf & "Test report", File.ReadAllText(Path.Combine(Application.CommonAppDataPath, "errorreport.txt")))
    End Sub

    <Fact>
    Public Sub AgreementNeedsANameToAccept()
        Dim frm As New frmAgreement
        Dim bOpenWithoutName As Boolean
        Dim result As DialogResult
        Answering(Sub() result = frm.ShowDialog(),
            Sub(f)
                ' Runs while the modal dialog is open: the first Accept with an empty name must
                ' leave it visible, and the second, after a name is typed, closes it with Yes.
                frm.cmdAccept.PerformClick()
                bOpenWithoutName = frm.Visible
                frm.txtName.Text = "Pat Doe"
                frm.cmdAccept.PerformClick()
            End Sub)
        Assert.True(bOpenWithoutName)
        Assert.Equal(DialogResult.Yes, result)

        frm = New frmAgreement
        ' Declining closes the dialog with Cancel.
        Answering(Sub() result = frm.ShowDialog(), Sub(f) frm.cmdDontAccept.PerformClick())
        Assert.Equal(DialogResult.Cancel, result)
    End Sub
End Class

Public Class ReportCardTests
    <Fact>
    Public Sub CollectionCardShowsSectionsBadgesAndTotals()
        FreshFiles()
        ' tblBank4 has 2 answered with 1 correct, which the card must show as 1/2 and 50%, with
        ' "Not Bad!" as the comment for this total.
        Query("GalbelioCollection0125.mdb", "UPDATE tblSystem SET tblBank4 = 2, tblBank4Correct = 1, tblBank5 = 1, tblBank5Correct = 1")
        Dim frm As New frmReportCard
        frm.Show()
        Assert.Equal("1/2", frm.lblTbl04Score.Text)
        Assert.Equal("50%", frm.lblTbl04Grade.Text)
        Assert.True(frm.picTbl04.Visible)
        Assert.NotNull(frm.picTbl04.Image)
        Assert.False(frm.picTbl05.Visible)
        Assert.Equal("1/2", frm.lblTaxTotal.Text)
        Assert.Equal("Not Bad!", frm.lblComment.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub StrategicCardTotalsMultipleChoiceAndWritten()
        FreshFiles()
        ' Multiple choice scores 2 of 2 and the written bank 1 of 2 marks; (2 + 1) / (2 + 2) and
        ' the mean of 100% and 50% both give 75%, so this case does not tell those two sums apart.
        Query("GalbelioStrategicFinancialPlanning0125.mdb", "UPDATE tblSystem SET tblBank1 = 2, tblBank1Correct = 2, tblBank10 = 2, tblBank10Total = 2, tblBank10Correct = 1")
        Dim frm As New frmReportCard2
        frm.Show()
        Assert.Equal("2/2", frm.lblMCTotal.Text)
        Assert.Equal("1/2", frm.lblCRTotal.Text)
        Assert.Equal("75%", frm.lblFinalScore.Text)
        Assert.True(frm.picTbl10.Visible)
        Assert.False(frm.picTbl11.Visible)
        Assert.Equal("Excellent Work!", frm.lblComment.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub EmptySystemTableGivesMessage()
        FreshFiles()
        ' With no tblSystem row there is nothing to count, and opening the card gives exactly one
        ' message.
        Query("GalbelioCollection0125.mdb", "DELETE FROM tblSystem")
        Dim lstSeen As List(Of String) = Answering(Sub() Call New frmReportCard().Show())
        Assert.Contains("Unable To Count", lstSeen.Single())
    End Sub
End Class
