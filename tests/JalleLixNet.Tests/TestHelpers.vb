Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Fresh data files, SQL on them, and the closing of modal dialogs that a job opens.
''' </summary>
Module TestHelpers
    Public ReadOnly Property FilesDir As String
        Get
            Return Path.Combine(Application.StartupPath, "Files")
        End Get
    End Property

    ' Copies the fresh data files into Files, so that a test starts from them.
    Public Sub FreshFiles()
        Directory.CreateDirectory(FilesDir)
        For Each strFile As String In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Fresh"), "*.mdb")
            File.Copy(strFile, Path.Combine(FilesDir, Path.GetFileName(strFile)), True)
        Next
    End Sub

    Public Function Query(ByVal strFile As String, ByVal strSql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & Path.Combine(FilesDir, strFile) & ";Version=3")
            cn.Open()
            Using cmd As New SqliteCommand(strSql, cn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Runs the action; each modal dialog it opens is answered by answer (or closed), and its
    ''' title and label texts are kept in the returned list.
    ''' </summary>
    Public Function Answering(ByVal action As Action, Optional ByVal answer As Action(Of Form) = Nothing, Optional ByVal bAnyWindow As Boolean = False) As List(Of String)
        Dim lstSeen As New List(Of String)
        Dim lstBefore As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                     If (frm.Modal OrElse (bAnyWindow AndAlso Not lstBefore.Contains(frm))) AndAlso frm.Visible AndAlso frm.Tag IsNot "seen" Then
                                         frm.Tag = "seen"
                                         lstSeen.Add(frm.Text & ": " & String.Join(" ", AllText(frm)))
                                         If answer IsNot Nothing Then answer(frm) Else frm.Close()
                                     End If
                                 Next
                             End Sub
        tmr.Start()
        Try
            action()
            ' A window shown without a modal loop is seen while the events are handled here.
            Dim dtEnd As Date = Date.Now.AddMilliseconds(If(bAnyWindow, 300, 0))
            Do While Date.Now < dtEnd
                Application.DoEvents()
            Loop
        Finally
            tmr.Stop()
        End Try
        Return lstSeen
    End Function

    ' Raises an event the way the window system does (a key, a click on a text box, leaving the window).
    Public Sub Raise(ByVal ctl As Control, ByVal strMethod As String, Optional ByVal e As EventArgs = Nothing)
        ctl.GetType().GetMethod(strMethod, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {If(e, EventArgs.Empty)})
    End Sub

    Private Function AllText(ByVal ctl As Control) As IEnumerable(Of String)
        Return ctl.Controls.Cast(Of Control)().SelectMany(Function(c) {c.Text}.Concat(AllText(c)))
    End Function
End Module
