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
