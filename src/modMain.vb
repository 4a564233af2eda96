''' <summary>
''' The global module: the version, the data files and their passwords, and the helpers every form
''' calls.
''' </summary>
Module modMain
    Public Const Version As String = "25.1.0.0"
    Public Const DefaultYear As String = "2025"
    Public Const PhoneNumber As String = "1-800-555-0199"

    ' The Jet passwords of the data files (SQLite files here, which keep none).
    Public SecurityPwd As String = ""
    Public BankPwd As String = ""
    Public SecurityDB As String = Application.StartupPath & "\Files\Security.mdb"

    Public KeyExpiryDate As String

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

    Private Declare Function UnhookWindowsHookEx Lib "user32" (ByVal hHook As IntPtr) As Boolean
    Private hKeyboardHook As IntPtr = IntPtr.Zero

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
End Module
