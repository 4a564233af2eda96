Imports System.Data.OleDb

''' <summary>
''' Window that shows the hint stored for the current question, using the saved display options for
''' its background colour and zoom.
''' </summary>
Public Class frmHint

    ''' <summary>
    ''' Applies colour and zoom first, then fixes the box width, then loads the content, so the
    ''' final heights come from the zoomed, width-constrained text. Any failure from the connection
    ''' onward is reported as GT057, and the form still opens with whatever loaded before it.
    ''' </summary>
    Private Sub frmHint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A colour failure shows GT056, and the hint still loads.
        SetupBackgroundColour()

        ' Set before loading so vertical auto-size wraps to this width: 776 - 32 = 744.
        txHint.Width = Panel1.Width - 32

        ' Declared outside the Try so the Catch block can close a connection that opened before
        ' the error.
        Dim OleConnBank As OleDbConnection = Nothing
        Try
            Dim OleCmdBank As OleDbCommand
            Dim OleDRBank As OleDbDataReader

            Dim ConnStringFDB As String
            ConnStringFDB = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & strFileName & ";User ID=Admin;" & _
            "Jet OLEDB:Database Password=" & BankPwd
            OleConnBank = New OleDbConnection(ConnStringFDB)
            OleConnBank.Open()

            ' The table name is joined into the SQL text, but the question number goes through the
            ' positional ? parameter. OleDb binds parameters by order, so the "?" name given to
            ' AddWithValue plays no part.
            OleCmdBank = New OleDbCommand("SELECT * from " & strTableName & " where [QuestionNumber] = ?", OleConnBank)
            OleCmdBank.Parameters.AddWithValue("?", CurrentQuestion)
            OleDRBank = OleCmdBank.ExecuteReader
            ' With no matching row, the designer text "Hint" and the default sizes remain.
            If OleDRBank.HasRows Then
                ' Only the first matching row is read; any further rows with the same
                ' QuestionNumber are ignored.
                OleDRBank.Read()

                If bConstructed Then
                    txHint.ResetContents()
                    Dim buffer As Byte()

                    ' Concepts must hold TX Text Control internal Unicode bytes; anything else
                    ' throws and is reported as GT057.
                    buffer = OleDRBank.Item("Concepts")
                    txHint.Load(buffer, TXTextControl.BinaryStreamType.InternalUnicodeFormat)
                Else
                    ' Start 0 with Length -1 selects the whole text, and assigning an empty string
                    ' clears it before the load. The other branch clears the box with
                    ' ResetContents instead.
                    txHint.Selection.Start = 0
                    txHint.Selection.Length = -1
                    txHint.Selection.Text = ""

                    Dim buffer As Byte()

                    buffer = OleDRBank.Item("Concepts")
                    txHint.Load(buffer, TXTextControl.BinaryStreamType.InternalUnicodeFormat)
                End If

                ' Adds a 52-pixel margin to the auto-sized height. Example: if the box sits at Y =
                ' 20 and auto-sizes to 300, it becomes 352 high, and the form becomes 20 + 352 +
                ' 192 = 564 high.
                txHint.Height = txHint.Size.Height + 52
                Me.Height = txHint.Location.Y + txHint.Size.Height + 192

            End If
            OleDRBank.Close()
            OleConnBank.Close()
        Catch Err As Exception
            If OleConnBank IsNot Nothing Then OleConnBank.Close()
            Dim ErrorForm As New frmErrorReport
            ' When there is no stack trace, the report leaves off the trailing stack section.
            If Err.StackTrace <> vbNullString Then
                ErrorForm.txtError.Text = "Code:  GT057" & vbCrLf & "Error while loading hint from question bank." & vbCrLf & Err.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & Err.StackTrace
            Else
                ErrorForm.txtError.Text = "Code:  GT057" & vbCrLf & "Error while loading hint from question bank." & vbCrLf & Err.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            ' ShowDialog blocks until the report is dismissed, and then loading of this form
            ' continues.
            ErrorForm.ShowDialog()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first row of tblDisplayOptions from the security database. It applies that row's
    ''' colour to the form and the hint box, then applies its zoom while keeping the box's width and
    ''' X position.
    ''' </summary>
    Sub SetupBackgroundColour()
        Dim OleConnSecurity As OleDbConnection = Nothing
        Try
            Dim strBackgroundColour As String
            Dim OleCmdSecurity As OleDbCommand
            Dim OleDRSecurity As OleDbDataReader

            Dim ConnStringSDB As String
            ConnStringSDB = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & SecurityDB & ";User ID=Admin;" & _
            "Jet OLEDB:Database Password=" & SecurityPwd

            OleConnSecurity = New OleDbConnection(ConnStringSDB)
            OleConnSecurity.Open()

            OleCmdSecurity = New OleDbCommand("SELECT * from tblDisplayOptions", OleConnSecurity)
            OleDRSecurity = OleCmdSecurity.ExecuteReader
            If OleDRSecurity.HasRows Then
                OleDRSecurity.Read()
                ' Expects the stored value in Color.ToString form. Example: "Color [LightBlue]"
                ' gives "LightBlue]" after the bracket, and the next line drops the last character
                ' to leave "LightBlue". With no "[", IndexOf returns -1, so the whole string is
                ' kept before its last character is cut.
                strBackgroundColour = OleDRSecurity.Item("BackgroundColour").ToString().Substring(OleDRSecurity.Item("BackgroundColour").ToString().IndexOf("[") + 1)
                strBackgroundColour = strBackgroundColour.Substring(0, strBackgroundColour.Length - 1)
            Else
                ' With no saved options row, the form's own colour is reused so the hint box
                ' matches it.
                strBackgroundColour = Me.BackColor.ToString().Substring(Me.BackColor.ToString().IndexOf("[") + 1)
                strBackgroundColour = strBackgroundColour.Substring(0, strBackgroundColour.Length - 1)

            End If

            Me.BackColor = Color.FromName(strBackgroundColour)
            Me.BackColor = Color.FromName(strBackgroundColour)
            txHint.BackColor = Color.FromName(strBackgroundColour)

            Dim width As Integer
            Dim locx As Short
            ' Width and X are kept across the zoom change and put back, so the zoom setting cannot
            ' alter them.
            width = txHint.Width
            locx = txHint.Location.X
            ' HasRows is checked again because the reader is still open, so ZoomFactor is only
            ' read when a row exists.
            If OleDRSecurity.HasRows Then
                txHint.ZoomFactor = OleDRSecurity.Item("ZoomFactor")
            End If
            txHint.Width = width
            txHint.Location = New Point(locx, txHint.Location.Y)

            OleDRSecurity.Close()
            OleConnSecurity.Close()

        Catch Err As Exception
            ' A failure here is reported as GT056, and the caller still goes on to load the hint.
            If OleConnSecurity IsNot Nothing Then OleConnSecurity.Close()
            Dim ErrorForm As New frmErrorReport
            If Err.StackTrace <> vbNullString Then
                ErrorForm.txtError.Text = "Code:  GT056" & vbCrLf & "Error while loading your saved background colour." & vbCrLf & Err.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & Err.StackTrace
            Else
                ErrorForm.txtError.Text = "Code:  GT056" & vbCrLf & "Error while loading your saved background colour." & vbCrLf & Err.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            ErrorForm.ShowDialog()
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' Setting DialogResult on the form closes it and returns OK to whatever opened it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub


    Private Sub frmHint_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        ' AutoScrollPosition reads back negative but is set with positive offsets, so Y is
        ' negated, and wheel-up (positive Delta) scrolls up. Example: at Y = -200 with Delta 120,
        ' the new offset is 200 - 120 = 80.
        Panel1.AutoScrollPosition = New System.Drawing.Point(Panel1.AutoScrollPosition.X, Panel1.AutoScrollPosition.Y * -1 + e.Delta * -1)
    End Sub

    Private Sub frmHint_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
    End Sub
End Class
