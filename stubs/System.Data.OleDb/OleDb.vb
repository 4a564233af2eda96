' Stand-in for System.Data.OleDb with the Microsoft Jet 4.0 provider, which does not exist here
' (Mono's OleDb is not implemented). Only the members the program calls; the work is handed on
' to Mono.Data.Sqlite, and each .mdb file is an SQLite database. The Jet password is accepted and
' not enforced. Parameters bind by position, in the order they were added, to the "?" and "@Name"
' placeholders in the order they stand in the SQL, as OLE DB does.
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim strFile As String = ""
            For Each strPart As String In connectionString.Split(";"c)
                Dim intEquals As Integer = strPart.IndexOf("="c)
                If intEquals > 0 AndAlso strPart.Substring(0, intEquals).Trim().ToLower() = "data source" Then
                    strFile = strPart.Substring(intEquals + 1).Trim().Replace("\", "/")
                End If
            Next
            Sqlite = New SqliteConnection("Data Source=" & strFile & ";Version=3;FailIfMissing=True")
        End Sub

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Values As New List(Of Object)

        ''' <summary>
        ''' The parameter name is ignored and the value itself is returned, whereas the real
        ''' AddWithValue returns the new OleDbParameter. Binding is by position in both.
        ''' </summary>
        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Object
            Values.Add(value)
            Return value
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ' Turns every placeholder outside quotes and brackets into "?" and binds the values in order.
        Private Function MakeCommand() As SqliteCommand
            Dim sbSql As New StringBuilder
            Dim intPos As Integer = 0
            Dim strText As String = CommandText
            Do While intPos < strText.Length
                Dim c As Char = strText(intPos)
                If c = "'"c OrElse c = """"c OrElse c = "["c Then
                    Dim cEnd As Char = If(c = "["c, "]"c, c)
                    Dim intEnd As Integer = strText.IndexOf(cEnd, intPos + 1)
                    If intEnd < 0 Then intEnd = strText.Length - 1
                    sbSql.Append(strText, intPos, intEnd - intPos + 1)
                    intPos = intEnd + 1
                ElseIf c = "@"c Then
                    intPos += 1
                    Do While intPos < strText.Length AndAlso (Char.IsLetterOrDigit(strText(intPos)) OrElse strText(intPos) = "_"c)
                        intPos += 1
                    Loop
                    sbSql.Append("?"c)
                Else
                    sbSql.Append(c)
                    intPos += 1
                End If
            Loop
            Dim cmdSqlite As New SqliteCommand(sbSql.ToString(), Connection.Sqlite)
            For Each objValue As Object In Parameters.Values
                cmdSqlite.Parameters.Add(New SqliteParameter() With {.Value = objValue})
            Next
            Return cmdSqlite
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(MakeCommand().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmdSqlite As SqliteCommand = MakeCommand()
                Return cmdSqlite.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>
        ''' This disposes nothing, unlike the real OleDbCommand, which releases its resources on
        ''' Dispose.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly rdrSqlite As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            rdrSqlite = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return rdrSqlite.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return rdrSqlite(name)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return rdrSqlite(ordinal)
            End Get
        End Property

        Public Function Read() As Boolean
            Return rdrSqlite.Read()
        End Function

        ' With no buffer, the field's length; otherwise the bytes copied.
        Public Function GetBytes(ByVal ordinal As Integer, ByVal dataIndex As Long, ByVal buffer As Byte(), ByVal bufferIndex As Integer, ByVal length As Integer) As Long
            Dim bytField As Byte() = TryCast(rdrSqlite.GetValue(ordinal), Byte())
            If bytField Is Nothing Then bytField = New Byte() {}
            If buffer Is Nothing Then Return bytField.Length
            Dim intCount As Integer = CInt(Math.Max(0, Math.Min(length, bytField.Length - dataIndex)))
            Array.Copy(bytField, dataIndex, buffer, bufferIndex, intCount)
            Return intCount
        End Function

        Public Sub Close()
            rdrSqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            rdrSqlite.Dispose()
        End Sub
    End Class

End Namespace
