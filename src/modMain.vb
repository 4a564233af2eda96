''' <summary>
''' The global module: the version, the data files and their passwords, and the helpers every form
''' calls.
''' </summary>
Module modMain
    Public Const Version As String = "25.1.0.0"
    Public Const DefaultYear As String = "2025"
    Public Const PhoneNumber As String = "1-800-555-0199"
    ' This version stops opening the study aids on this date.
    Public DoomsdayDate As String = "2027-12-31"

    ' The Jet passwords of the data files (SQLite files here, which keep none).
    Public SecurityPwd As String = ""
    Public BankPwd As String = ""
    Public SecurityDB As String = Application.StartupPath & "\Files\Security.mdb"

    ' Set from the activation key; an expired date and no study aid until a key is accepted.
    Public KeyExpiryDate As String = NoKeyExpiryDate
    Public SoftwareBits2 As Integer = 0
    Public ClientName As String = ""

    ' The study aid checked on the main window and the one opened (1 to 5), and the section.
    Public CheckedAid As Integer = 0
    Public ActiveStudyAid As Integer = 0
    Public ActiveSection As Integer = 0
    Public BankComingFrom As String = ""

    ' The main window, hidden while a section's questions are open (frmMain is assigned to it).
    Public frmMainMenu As Form
    ' The section being worked: its bank file and question table, the question shown and their
    ' count, the seconds left (timed test) or spent, and its mode: written answers (constructed
    ' response), timed test, and review of a test's solutions.
    Public strFileName As String
    Public strTableName As String
    Public CurrentQuestion As Integer
    Public TotalQuestions As Integer
    Public TimeRemaining As Integer
    Public bTest As Boolean = False
    Public bConstructed As Boolean = False
    Public bSolutions As Boolean = False

    ' Set just before clsNonAutoScrollPanel may scroll to a control, once.
    Public bAllowScrollToControl As Boolean = False

    ' The quick reference: the guide's resource name in the program, the resource frmShowPFP shows
    ' and its number of pages.
    Public Const QuickReference As String = "JalleLix.Net.QuickReference.pdf"
    Public PFPresName As String
    Public TotalPages As Integer

    ''' <summary>
    ''' Shows the PDF embedded in the program under strResName in a new frmShowPFP.
    ''' </summary>
    Public Sub LoadPDF(ByVal strResName As String)
        PFPresName = strResName
        Dim frm As New frmShowPFP
        frm.PdfDocument1.Load(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream(strResName))
        TotalPages = frm.PdfDocument1.PageCount
        frm.lblTotalPages.Text = "of " & TotalPages
        frm.Show()
    End Sub

    Private Declare Sub ResetFPU Lib "msvcrt" Alias "_fpreset" ()
    Private Declare Function UnhookWindowsHookEx Lib "user32" (ByVal hHook As IntPtr) As Boolean
    Private hKeyboardHook As IntPtr = IntPtr.Zero

    ' The hidden file holds the client's name, the activation key, the lock number and the last
    ' date the program ran, a line each.
    Private ReadOnly HiddenFile As String = Application.StartupPath & "\Files\.jallelix"
    Private Const NoKeyExpiryDate As String = "2000-01-01"
    Private strActivationKey As String = ""
    Private strLockNumber As String = ""
    Private dteLastRun As Date = Date.MinValue

    ''' <summary>
    ''' Starts the program behind the licence: the agreement on the first run, the date fix when
    ''' the computer's date is before the last run, the product info, then the main window.
    ''' </summary>
    Public Sub Main()
        Application.EnableVisualStyles()
        ActivationKeys()

        If ClientName = "" Then
            Dim frmAgree As New frmAgreement
            If frmAgree.ShowDialog() <> DialogResult.Yes Then Exit Sub
            ClientName = frmAgree.txtName.Text
        End If

        If Date.Today < dteLastRun Then
            Dim frmDate As New frmFixDate
            If frmDate.ShowDialog() = DialogResult.Cancel Then Exit Sub
        End If
        UpdateHiddenFile()

        Dim frmInfo As New frmAdvertisement
        frmInfo.lblMsg1.LinkArea = New LinkArea(0, 0)
        frmInfo.lblMsg1.Text = "Galbelio && Associates offers five study aids for the financial planning exams: the Collection of 1,000 Questions, the Strategic Study Aid, the Financial Planning Case Studies, Financial Calculations for the Financial Planner and Exam Writing Techniques."
        frmInfo.lblMsg2.Text = "www.tutor.example"
        ' Left-aligned: Mono draws a centred link outside its label.
        frmInfo.lblMsg2.TextAlign = ContentAlignment.TopLeft
        frmInfo.lblTradeMark.Text = "CFP®, AFP® and QAFP™ are trademarks of their owners, used under licence."
        frmInfo.ShowDialog()

        frmMainMenu = New frmMain
        Application.Run(frmMainMenu)
    End Sub

    ''' <summary>
    ''' Resets the floating-point unit through the C runtime; skipped where it has no _fpreset.
    ''' </summary>
    Public Sub FixFPU()
        Try
            ResetFPU()
        Catch ex As Exception When TypeOf ex Is DllNotFoundException OrElse TypeOf ex Is EntryPointNotFoundException
        End Try
    End Sub

    Public Function OS_Version() As String
        Return Environment.OSVersion.VersionString
    End Function

    ''' <summary>
    ''' Releases the keyboard hook, if one is held.
    ''' </summary>
    Public Sub UnhookKeyboard()
        If hKeyboardHook <> IntPtr.Zero Then
            UnhookWindowsHookEx(hKeyboardHook)
            hKeyboardHook = IntPtr.Zero
        End If
    End Sub

    ' Loads the hidden file into the client's name, key, lock number and last-run date; without
    ' it they are empty.
    Private Sub ReadHiddenFile()
        Dim strLines() As String = If(IO.File.Exists(HiddenFile), IO.File.ReadAllLines(HiddenFile), New String() {})
        If strLines.Length < 4 Then strLines = {"", "", "", ""}
        ClientName = strLines(0)
        strActivationKey = strLines(1)
        strLockNumber = strLines(2)
        Date.TryParseExact(strLines(3), "yyyy-MM-dd", Nothing, Globalization.DateTimeStyles.None, dteLastRun)
    End Sub

    ''' <summary>
    ''' Writes the client's name, the key, the lock number and today as the last-run date to the
    ''' hidden file.
    ''' </summary>
    Public Function UpdateHiddenFile() As Boolean
        Try
            dteLastRun = Date.Today
            If IO.File.Exists(HiddenFile) Then IO.File.SetAttributes(HiddenFile, IO.FileAttributes.Normal)
            IO.File.WriteAllLines(HiddenFile, {ClientName, strActivationKey, strLockNumber, dteLastRun.ToString("yyyy-MM-dd")})
            IO.File.SetAttributes(HiddenFile, IO.FileAttributes.Hidden)
            Return True
        Catch ex As Exception
            Dim frmError As New frmErrorReport
            frmError.txtError.Text = "Code:  GT060" & vbNewLine & "Error while saving the licence information." & vbNewLine & _
                ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version()
            frmError.ShowDialog()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The stored lock number; the first call makes a random one and stores it.
    ''' </summary>
    Public Function GenerateLockNumber() As String
        ReadHiddenFile()
        If strLockNumber = "" Then Return ResetLockNumber()
        Return strLockNumber
    End Function

    ''' <summary>
    ''' Makes a new random lock number, stores it and returns it.
    ''' </summary>
    Public Function ResetLockNumber() As String
        ReadHiddenFile()
        strLockNumber = New Random().Next(10000000, 100000000).ToString()
        UpdateHiddenFile()
        Return strLockNumber
    End Function

    ' The check digits of a key: its bitmask and expiry date hashed with this machine's lock number.
    Private Function CheckDigits(ByVal strKeyStart As String, ByVal intDigits As Integer) As String
        Dim bytHash() As Byte = Security.Cryptography.SHA256.Create().ComputeHash(Text.Encoding.ASCII.GetBytes(strLockNumber & "|" & strKeyStart))
        Return (BitConverter.ToUInt64(bytHash, 0) Mod CULng(10 ^ intDigits)).ToString(New String("0"c, intDigits))
    End Function

    ''' <summary>
    ''' Accepts a key of at least 14 digits (the aid bitmask, the expiry date yyyyMMdd and check
    ''' digits) whose check digits match this machine's lock number: then SoftwareBits2 and
    ''' KeyExpiryDate come from it, and with bNewKey it is kept. A refused key changes nothing.
    ''' </summary>
    Public Function CheckActivationKey(ByVal strKey As String, ByVal bSilent As Boolean, ByVal bNewKey As Boolean) As Boolean
        Dim dteExpiry As Date
        GenerateLockNumber()
        If strKey.Length < 14 OrElse Not strKey.All(AddressOf Char.IsDigit) OrElse _
            Not Date.TryParseExact(strKey.Substring(3, 8), "yyyyMMdd", Nothing, Globalization.DateTimeStyles.None, dteExpiry) OrElse _
            CheckDigits(strKey.Substring(0, 11), strKey.Length - 11) <> strKey.Substring(11) Then
            If Not bSilent Then
                Dim msg As New frmMessageBox
                msg.Text = "Invalid Activation Key"
                msg.cmdOK.Text = "OK"
                msg.lblMsg.Text = "This activation key is not valid for your lock number.  Please ensure you typed it properly and try again."
                msg.ShowDialog()
            End If
            Return False
        End If

        SoftwareBits2 = CInt(strKey.Substring(0, 3))
        KeyExpiryDate = dteExpiry.ToString("yyyy-MM-dd")
        If bNewKey Then strActivationKey = strKey
        Return True
    End Function

    ''' <summary>
    ''' Reads the hidden file and tblDeactivated: deactivated, with no key or with a refused key
    ''' no study aid is open and the key has expired; otherwise both come from the key.
    ''' </summary>
    Public Sub ActivationKeys()
        Dim bDeactivated As Boolean = False
        Try
            ReadHiddenFile()
            Dim dbConnection As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SecurityDB & ";User ID=Admin;Jet OLEDB:Database Password=" & SecurityPwd)
            dbConnection.Open()
            Dim dbReader As OleDb.OleDbDataReader = New OleDb.OleDbCommand("SELECT * from tblDeactivated", dbConnection).ExecuteReader
            Do While dbReader.Read
                If dbReader("Deactivated") = True Then bDeactivated = True
            Loop
            dbReader.Close()
            dbConnection.Close()
        Catch ex As Exception
            Dim frmError As New frmErrorReport
            frmError.txtError.Text = "Code:  GT061" & vbNewLine & "Error while reading the activation key." & vbNewLine & _
                ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version()
            frmError.ShowDialog()
            bDeactivated = True
        End Try

        If bDeactivated OrElse Not CheckActivationKey(strActivationKey, True, False) Then
            SoftwareBits2 = 0
            KeyExpiryDate = NoKeyExpiryDate
        End If
    End Sub
End Module
