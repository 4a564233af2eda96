' Runs the main window of a study-aid launcher. On load it fills the title and licence labels,
' runs the activation-key step, and enables only the study-aid option buttons whose flags are set
' in SoftwareBits2. The launch button maps the checked option to a number from 1 to 5, then checks
' in turn that an option is chosen, that the software has not expired and that the key has not
' expired; if all pass, it opens the matching sections window. Each Catch builds the same kind of
' frmErrorReport: a code, the exception message, OS_Version() and, when there is one, the stack
' trace. ResetTimer reads a setting from tblSystem, and FixQuotations doubles quote characters
' inside a string.
Imports System.IO
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Management
Imports System.Windows.Forms
Imports System.Data.Odbc
Imports System.Data.OleDb

Public Class frmMain
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblDoomsday.Font = New Font("Arial", 10)
        ' DoomsdayDate is shown as stored; the same string is parsed later with CDate when a study
        ' aid is launched.
        lblDoomsday.Text = "This Version of the Software Expires on " & DoomsdayDate & "."

        ' Set before the Try, so BankComingFrom has its value even if a later load step throws.
        BankComingFrom = "tblBank0"

        Try

            Me.Text = "JalleLix - " & Version
            lblClientName.Text = "Licensed for the Exclusive Personal Use of " & ClientName
            lblExpiryDate.Text = "Your Activation Key expires on " & KeyExpiryDate
            ' A WinForms label treats a single ampersand as a mnemonic marker, so the doubled
            ' ampersand shows as one.
            lblCopywrite.Text = "Copyright © 1999 to " & DefaultYear & " D.R.Galbelio && Associates Ltd.  Version:  " & Version

            ' ActivationKeys runs first, so anything it changes is in place before
            ' SetupOptionBoxes reads SoftwareBits2.
            ActivationKeys()
            SetupOptionBoxes()

        Catch ex As Exception
            Dim myError As New frmErrorReport

            ' In VB, comparing a String with Nothing treats Nothing as an empty string, so this
            ' picks the longer report only when a non-empty stack trace exists.
            If ex.StackTrace <> Nothing Then
                myError.txtError.Text = "Code:  GT018" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                myError.txtError.Text = "Code:  GT018" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If

            myError.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Returns the named column of the first row of tblSystem as an Integer. -1 means no row, or
    ''' any failure, including a missing column or a value that does not convert to an Integer.
    ''' </summary>
    Private Function ResetTimer(ByVal strResetTime As String) As Integer
        Dim cnDatabase As OleDbConnection = Nothing
        Try
            ' The path and password come from shared variables, so the database file must already
            ' be known before this runs.
            Dim strConnection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd

            cnDatabase = New OleDbConnection(strConnection)
            cnDatabase.Open()
            Dim cmdSelect As New OleDbCommand("SELECT * from tblSystem", cnDatabase)
            Dim drReader As OleDbDataReader
            drReader = cmdSelect.ExecuteReader

            ' Only the first row of tblSystem is read, and any further rows are ignored.
            If drReader.HasRows Then
                drReader.Read()

                ' The field value is converted implicitly to Integer on return; a non-numeric
                ' value throws and ends in the Catch, which returns -1.
                Return drReader(strResetTime)
            Else
                MessageBox.Show("There has been an error reading the reset time field.", "Unable To Read Reset Time in ResetTimer")
                Return -1
            End If
        Catch ex As Exception
            Dim myError As New frmErrorReport

            If ex.StackTrace <> Nothing Then
                myError.txtError.Text = "Code:  GT034" & vbCrLf & _
                    "Error trying to reset the timer." & vbCrLf & ex.Message & vbCrLf & vbCrLf & _
                    "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & _
                    ex.StackTrace
            Else
                myError.txtError.Text = "Code:  GT034" & vbCrLf & _
                    "Error trying to reset the timer." & vbCrLf & ex.Message & vbCrLf & vbCrLf & _
                    "Windows Version:  " & OS_Version()
            End If

            myError.ShowDialog()

            Return -1
        Finally
            ' Runs on every exit path, including both Returns and the Catch, so the connection is
            ' closed whether or not the read worked.
            If cnDatabase IsNot Nothing Then cnDatabase.Close()
        End Try
    End Function

    ''' <summary>
    ''' Doubles each double-quote character so the text can sit inside a quoted literal. For
    ''' example, ab"c finds the quote at index 2, appends ab"" and keeps c, which has no quote and
    ''' is appended, giving ab""c. An empty string returns empty. Nothing throws on IndexOf and,
    ''' through the Catch, returns an empty string.
    ''' </summary>
    Public Function FixQuotations(ByVal strField As String) As String
        Dim intPosition As Integer
        Dim strSentenceSoFar, strTempString As String

        strSentenceSoFar = ""

        Try

            Dim blnSearch As Boolean = False

            Do While blnSearch = False
                ' Each pass searches only the part after the last quote found, so a quote that has
                ' already been doubled is never matched again.
                intPosition = strField.IndexOf("""")

                If intPosition >= 0 Then
                    strTempString = strField.Substring(0, intPosition + 1) & """"
                    strSentenceSoFar = strSentenceSoFar & strTempString
                    strField = strField.Substring(intPosition + 1)
                Else
                    strSentenceSoFar = strSentenceSoFar & strField
                    blnSearch = True
                End If
            Loop

            Return strSentenceSoFar

        Catch ex As Exception
            Dim myError As New frmErrorReport

            If ex.StackTrace <> Nothing Then
                myError.txtError.Text = "Code:  GT038" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                myError.txtError.Text = "Code:  GT038" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If

            myError.ShowDialog()

            ' Returns whatever was built before the failure, which may be only part of the input.
            Return strSentenceSoFar
        End Try
    End Function

    Private Sub cmdGetKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGetKey.Click
        Dim myForm As New frmActivationKeys

        myForm.cmdCancel.Text = "Cancel"
        myForm.lblMsg2.Text = "To leave this screen before entering the activation key, select [Cancel]."
        myForm.ShowInTaskbar = False

        ' Any result except Cancel is taken as a changed key, so the expiry label and the enabled
        ' options are refreshed.
        If myForm.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            lblExpiryDate.Text = "Your Activation Key expires on " & KeyExpiryDate
            SetupOptionBoxes()
        End If
    End Sub

    Private Sub cmdQuickReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuickReference.Click
        LoadPDF(QuickReference)
    End Sub

    Private Sub cmdLicensingAgreement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLicensingAgreement.Click
        ' Process.Start with an address opens it in the default browser, and the form stays open.
        System.Diagnostics.Process.Start("https://www.examprep.example/licensing")
    End Sub

    Private Sub cmdVisitWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdVisitWebsite.Click
        System.Diagnostics.Process.Start("https://www.examprep.example/")
    End Sub

    Private Sub cmdCheckForUpdates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckForUpdates.Click
        System.Diagnostics.Process.Start("https://www.examprep.example/latestversion")
    End Sub

    Private Sub cmdUseStudyAid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUseStudyAid.Click
        ' Cleared on every launch attempt, before any check, so a new sections window does not
        ' start from a section left by an earlier one.
        ActiveSection = 0
        Dim boolIsPPT As Boolean = False

        Try
            ' The options are tested in this fixed order, so at most one value from 1 to 5 is
            ' chosen; 0 means no option was checked.
            If optCollection.Checked Then
                CheckedAid = 1
            ElseIf optStrategic.Checked Then
                CheckedAid = 2
            ElseIf optCaseStudies.Checked Then
                CheckedAid = 3
            ElseIf optFinCalcs.Checked Then
                CheckedAid = 4
            ElseIf optTechniques.Checked Then
                CheckedAid = 5
            Else
                CheckedAid = 0
            End If

            If CheckedAid = 0 Then
                Dim msgWhatStudyAid As New frmMessageBox

                msgWhatStudyAid.Text = "No Study Aid Selected"
                msgWhatStudyAid.lblMsg.Text = "Please select which Study Aid you would like to use."
                msgWhatStudyAid.cmdOK.Text = "OK"

                msgWhatStudyAid.ShowDialog()

            ElseIf Date.Now >= CDate(DoomsdayDate) Then
                MessageBox.Show("This version of JalleLix expired on " & _
                DoomsdayDate & _
                ".  If your license is still valid please click on the Check for Updates button on the main screen to download the latest version of JalleLix.", _
                "Software Has Expired", MessageBoxButtons.OK)

            ElseIf Date.Now >= CDate(KeyExpiryDate) Then
                MessageBox.Show("Your activation key expired on " & _
                    KeyExpiryDate & _
                    ".  If your license is still valid please email Galbelio & Associates at keys@examprep.example to get a new activation key.", _
                    "Key Has Expired", MessageBoxButtons.OK)

            Else

                ' The inner Catch reports a failure to open a sections window under its own code,
                ' without reaching the outer GT023 handler.
                Try
                    If CheckedAid = 1 Then
                        ActiveStudyAid = 1

                        Dim myForm As New frmSections
                        ' Show is modeless, so this handler returns at once and the main window
                        ' stays usable while the sections window is open.
                        myForm.Show()
                    ElseIf CheckedAid = 2 Then
                        ActiveStudyAid = 2

                        Dim myForm As New frmSections2
                        myForm.Show()
                    ElseIf CheckedAid = 3 Then
                        ActiveStudyAid = 3

                        Dim myForm As New frmSections3
                        myForm.Show()
                    ElseIf CheckedAid = 4 Then
                        ActiveStudyAid = 4

                        Dim myForm As New frmSections4
                        myForm.Show()
                    ElseIf CheckedAid = 5 Then
                        ActiveStudyAid = 5

                        Dim myForm As New frmSections5
                        myForm.Show()
                    End If
                Catch ex As Exception
                    Dim myError As New frmErrorReport

                    If boolIsPPT Then
                        If ex.StackTrace <> Nothing Then
                            myError.txtError.Text = "Code:  GT024A" & vbCrLf & "Error while loading the requested PowerPoint file." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
                        Else
                            myError.txtError.Text = "Code:  GT024A" & vbCrLf & "Error while loading the requested PowerPoint file." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
                        End If
                    Else
                        If ex.StackTrace <> Nothing Then
                            myError.txtError.Text = "Code:  GT024B" & vbCrLf & "Error while loading the requested PDF file." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
                        Else
                            myError.txtError.Text = "Code:  GT024B" & vbCrLf & "Error while loading the requested PDF file." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
                        End If
                    End If

                    myError.ShowDialog()
                End Try
            End If

        Catch ex As Exception
            Dim myError As New frmErrorReport

            If ex.StackTrace <> Nothing Then
                myError.txtError.Text = "Code:  GT023" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                myError.txtError.Text = "Code:  GT023" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If

            myError.ShowDialog()
        End Try
    End Sub

    Private Sub cmdDisplayOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDisplayOptions.Click
        ' Runs before the display-options dialog is created.
        FixFPU()

        Dim frmDisplayOps As New frmDisplayOptions
        frmDisplayOps.ShowDialog()
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        Dim myForm As New frmHelp
        myForm.ShowDialog()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Called before Application.Exit, while this form's message loop is still running.
        UnhookKeyboard()

        Application.Exit()
    End Sub
    ''' <summary>
    ''' Treats SoftwareBits2 as bit weights: 64 and 32 enable nothing, 16 Strategic, 8 Techniques, 4
    ''' FinCalcs, 2 CaseStudies, 1 Collection. For example, 21 is 16+4+1, which enables Strategic,
    ''' FinCalcs and Collection. Each matched weight is subtracted from the shared SoftwareBits2
    ''' itself, so a value from 0 to 127 is left at 0 afterwards.
    ''' </summary>
    Private Sub SetupOptionBoxes()
        Try
            ' All options are disabled first, so a flag that has been cleared since the last call
            ' leaves its option disabled.
            optCaseStudies.Enabled = False
            optFinCalcs.Enabled = False
            optStrategic.Enabled = False
            optTechniques.Enabled = False
            optCollection.Enabled = False

            ' The weights are removed from largest to smallest, so each comparison after this one
            ' tests only its own bit and the bits below it.
            If SoftwareBits2 >= 64 Then
                SoftwareBits2 = SoftwareBits2 - 64
            End If

            If SoftwareBits2 >= 32 Then
                SoftwareBits2 = SoftwareBits2 - 32
            End If

            If SoftwareBits2 >= 16 Then
                optStrategic.Enabled = True

                SoftwareBits2 -= 16
            End If

            If SoftwareBits2 >= 8 Then
                optTechniques.Enabled = True

                SoftwareBits2 -= 8
            End If

            If SoftwareBits2 >= 4 Then
                optFinCalcs.Enabled = True

                SoftwareBits2 -= 4
            End If

            If SoftwareBits2 >= 2 Then
                optCaseStudies.Enabled = True

                SoftwareBits2 -= 2
            End If

            If SoftwareBits2 >= 1 Then
                optCollection.Enabled = True

                SoftwareBits2 -= 1
            End If

        Catch ex As Exception
            Dim myError As New frmErrorReport

            If ex.StackTrace <> Nothing Then
                myError.txtError.Text = "Code:  GT019" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                myError.txtError.Text = "Code:  GT019" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If

            myError.ShowDialog()
        End Try
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myForm As New frmFixDate

        ' Cancelling the date dialog ends the whole application, not just the dialog.
        If myForm.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Application.Exit()
        End If
    End Sub

    Private Sub cmdCourses_Click(sender As Object, e As EventArgs) Handles cmdCourses.Click
        System.Diagnostics.Process.Start("https://www.examprep.example/courses")
    End Sub
End Class
