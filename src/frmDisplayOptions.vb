' Lets the user pick a screen zoom percentage and keeps it in tblDisplayOptions in the Jet
' database built from SecurityDB and SecurityPwd. On load, the zoom list is filled and the first
' stored row's ZoomFactor selects the matching entry. On close, the chosen text is saved, updating
' existing rows or inserting one into an empty table. Each handler opens its own connection and
' closes it whether the work succeeds or fails.
Imports Microsoft.Win32
Imports System.Data.OleDb


Public Class frmDisplayOptions

    Private Sub frmDisplayOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Populate Combobox with Screen Zoom % Factors
        cboZoom.Items.Add("100")
        cboZoom.Items.Add("120")
        cboZoom.Items.Add("140")
        cboZoom.Items.Add("160")
        cboZoom.Items.Add("180")
        cboZoom.Items.Add("200")
        cboZoom.Items.Add("220")
        cboZoom.Items.Add("240")
        cboZoom.Items.Add("260")
        cboZoom.Items.Add("280")
        cboZoom.Items.Add("300")

        ' Eleven matches the item count above, so the whole list drops down without a scroll bar.
        cboZoom.MaxDropDownItems = 11

        Dim dbProvider As String
        Dim dbConnection As OleDbConnection = Nothing
        Dim dbCommand As OleDbCommand
        Dim dbReader As OleDbDataReader
        Dim strColour As String

        Try
            dbProvider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + SecurityDB + ";User ID=Admin;Jet OLEDB:Database Password=" + SecurityPwd
            dbConnection = New OleDbConnection(dbProvider)
            dbConnection.Open()

            'Select all records from the Table
            dbCommand = New OleDbCommand("SELECT * from tblDisplayOptions", dbConnection)
            dbReader = dbCommand.ExecuteReader

            If dbReader.HasRows = True Then
                dbReader.Read()

                'Set the dropdown box zoom factor
                For i As Integer = 0 To (cboZoom.Items.Count - 1)
                    ' Compares the stored value with each item in turn. A saved 140 stops the loop
                    ' at index 2, and a value that matches nothing leaves no item selected.
                    If dbReader("ZoomFactor") = cboZoom.Items(i) Then
                        cboZoom.SelectedIndex = i
                        Exit For
                    End If
                Next

                'Strip away the background colour and brackets to get 'Control' string
                strColour = dbReader("BackgroundColour").ToString.Substring(dbReader("BackgroundColour").ToString.IndexOf("[") + 1)
                strColour = strColour.Substring(0, strColour.Length - 1)
            End If

            dbReader.Close()
            dbConnection.Close()

        Catch ex As Exception
            If dbConnection IsNot Nothing Then dbConnection.Close()
            ' Any failure while reading, such as a missing table or database, falls back to the
            ' first entry, 100.
            cboZoom.SelectedIndex = 0
        End Try
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Dim dbProvider As String
        Dim dbConnection As OleDbConnection = Nothing
        Dim dbCommand As OleDbCommand
        Dim dbReader As OleDbDataReader

        Try
            dbProvider = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + SecurityDB + ";User ID=Admin;Jet OLEDB:Database Password=" + SecurityPwd
            dbConnection = New OleDbConnection(dbProvider)
            dbConnection.Open()

            'Select all records from the Table
            dbCommand = New OleDbCommand("SELECT * from tblDisplayOptions", dbConnection)
            dbReader = dbCommand.ExecuteReader

            'See if current options are saved
            If dbReader.HasRows = True Then
                'Update the table
                dbReader.Close()
                ' There is no WHERE clause, so every row in the table gets the new zoom factor.
                dbCommand.CommandText = "UPDATE tblDisplayOptions Set [ZoomFactor] = ?, [BackgroundColour] = 'Color [Control]'"
                dbCommand.Parameters.AddWithValue("@ZoomFactor", cboZoom.Text)
                dbCommand.ExecuteNonQuery()
            Else
                'Add to the table
                dbReader.Close()
                ' This positional insert relies on column order: zoom, then colour text, then
                ' False for the third column.
                dbCommand.CommandText = "INSERT INTO tblDisplayOptions VALUES (?, 'Color [Control]', False)"
                dbCommand.Parameters.AddWithValue("@ZoomFactor", cboZoom.Text)
                dbCommand.ExecuteNonQuery()
            End If

            dbConnection.Close()

        Catch ex As Exception
            If dbConnection IsNot Nothing Then dbConnection.Close()
        End Try

        ' This is set after the Try block, so the form returns OK whether or not the save
        ' succeeded.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
