Imports System.Data.OleDb

''' <summary>
''' The sections window of the study aid in ActiveStudyAid when it opens: it lists the sections
''' that the aid's bank file names in tblSections, and opens them for practice, a timed test, its
''' review or the report card. After each section closes, its tblSystem columns are brought up
''' to date.
''' </summary>
Public Class frmSections
    Inherits Form
    Friend WithEvents lstSections As ListBox
    Friend WithEvents cmdPractice As Button
    Friend WithEvents cmdTimedTest As Button
    Friend WithEvents cmdReviewTest As Button
    Friend WithEvents cmdReportCard As Button
    Friend WithEvents cmdClose As Button

    ' The aid this window was opened for: ActiveStudyAid changes when another aid's window opens.
    Private intStudyAid As Integer = ActiveStudyAid
    Private rowStudyAid As DataRow
    Private tblSections As DataTable

    Public Sub New()
        rowStudyAid = New clsDataTable().MakeDataTable().Rows(intStudyAid - 1)
        Me.Text = rowStudyAid("BankName")
        Me.ClientSize = New Size(520, 400)
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Font = New Font("Arial", 9.75!)

        lstSections = New ListBox With {.Location = New Point(12, 12), .Size = New Size(330, 376), .DisplayMember = "Section"}
        cmdPractice = New Button With {.Text = "Practice", .Location = New Point(360, 12), .Size = New Size(148, 28)}
        cmdTimedTest = New Button With {.Text = "Timed Test", .Location = New Point(360, 48), .Size = New Size(148, 28)}
        cmdReviewTest = New Button With {.Text = "Review Test", .Location = New Point(360, 84), .Size = New Size(148, 28)}
        cmdReportCard = New Button With {.Text = "Report Card", .Location = New Point(360, 120), .Size = New Size(148, 28)}
        cmdClose = New Button With {.Text = "Close", .Location = New Point(360, 360), .Size = New Size(148, 28), .DialogResult = DialogResult.Cancel}
        Me.Controls.AddRange({lstSections, cmdPractice, cmdTimedTest, cmdReviewTest, cmdReportCard, cmdClose})

        ' Only the Collection and the Strategic aid have report cards.
        cmdReportCard.Visible = (intStudyAid = 1 Or intStudyAid = 2)
    End Sub

    Private Sub frmSections_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim dbConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & rowStudyAid("FileName") & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd)
        Try
            tblSections = New clsSectionTable().MakeDataTable()
            dbConnection.Open()
            Dim dbReader As OleDbDataReader = New OleDbCommand("SELECT * from tblSections", dbConnection).ExecuteReader
            Do While dbReader.Read
                tblSections.Rows.Add(dbReader("Section"), rowStudyAid("FileName"), dbReader("TableName"), dbReader("Type"))
            Loop
            dbReader.Close()
            dbConnection.Close()

            lstSections.DataSource = tblSections
            lstSections_SelectedIndexChanged(lstSections, EventArgs.Empty)
        Catch ex As Exception
            dbConnection.Close()
            Dim frmError As New frmErrorReport
            frmError.txtError.Text = "Code:  GT062" & vbNewLine & "Error while reading the sections of the study aid." & vbNewLine & _
                ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version()
            frmError.ShowDialog()
        End Try
    End Sub

    ' Timed tests are only for aids that have them, and only for multiple-choice sections.
    Private Sub lstSections_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSections.SelectedIndexChanged
        Dim bTimed As Boolean = lstSections.SelectedItem IsNot Nothing AndAlso rowStudyAid("IsTest") = "Y" AndAlso _
            lstSections.SelectedItem("Type") = "MC"
        cmdTimedTest.Enabled = bTimed
        cmdReviewTest.Enabled = bTimed
    End Sub

    ' Opens the selected section's questions in frmQuestion, then records its progress.
    Private Sub OpenSection(ByVal bTimedTest As Boolean, ByVal bReview As Boolean)
        If lstSections.SelectedItem Is Nothing Then Exit Sub
        ActiveSection = lstSections.SelectedIndex + 1
        strFileName = lstSections.SelectedItem("FileName")
        strTableName = lstSections.SelectedItem("TableName")
        bConstructed = (lstSections.SelectedItem("Type") = "CR")
        bTest = bTimedTest Or bReview
        bSolutions = bReview
        CurrentQuestion = 1

        Try
            If bTimedTest Then TimeRemaining = 60 * CInt(RunSql("SELECT count(*) from " & strTableName))
            Dim frmQuestions As New frmQuestion
            frmQuestions.ShowDialog()

            ' A timed test is marked when it ends: each answered question is done, and correct
            ' where the answer given is the right one. A done question needs a TimeElapsed.
            If bTimedTest Then RunSql("UPDATE " & strTableName & " Set [Done] = True, [Correct] = ([YourAnswer] = [Answer]), [TimeElapsed] = IIf([TimeElapsed] Is Null, 0, [TimeElapsed]) where [YourAnswer] <> -1")

            Dim intTotal As Integer = CInt(RunSql("SELECT count(*) from " & strTableName))
            Dim intDone As Integer = CInt(RunSql("SELECT count(*) from " & strTableName & " where [Done] = True"))
            Dim intStatus As Integer = If(intDone = 0, 0, If(intDone < intTotal, 1, 2))
            Dim objTotal As Object = intTotal
            Dim objCorrect As Object = RunSql("SELECT count(*) from " & strTableName & " where [Correct] = True")
            If bConstructed Then
                ' Written answers are marked in marks: those earned against those the criteria offer.
                objTotal = RunSql("SELECT sum([Score01] + [Score02] + [Score03] + [Score04] + [Score05] + [Score06] + [Score07] + [Score08] + [Score09] + [Score10]) from " & strTableName)
                objCorrect = RunSql("SELECT sum([TotalMarks]) from " & strTableName)
            End If
            RunSql("UPDATE tblSystem Set [" & strTableName & "] = ?, [" & strTableName & "Total] = ?, [" & strTableName & "Correct] = ?", intStatus, objTotal, objCorrect)
        Catch ex As Exception
            Dim frmError As New frmErrorReport
            frmError.txtError.Text = "Code:  GT063" & vbNewLine & "Error while recording the progress of the section." & vbNewLine & _
                ex.Message & vbNewLine & vbNewLine & "Windows Version:  " & OS_Version()
            frmError.ShowDialog()
        End Try
    End Sub

    ' Runs one statement on the section's bank file; returns the first value a query gives.
    Private Function RunSql(ByVal strSql As String, ByVal ParamArray objValues() As Object) As Object
        Dim dbConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFileName & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd)
        Dim dbCommand As New OleDbCommand(strSql, dbConnection)
        Dim objResult As Object = Nothing
        For Each objValue As Object In objValues
            dbCommand.Parameters.AddWithValue("?", objValue)
        Next
        dbConnection.Open()
        Try
            If strSql.StartsWith("SELECT") Then
                Dim dbReader As OleDbDataReader = dbCommand.ExecuteReader
                If dbReader.Read Then objResult = dbReader(0)
                dbReader.Close()
            Else
                dbCommand.ExecuteNonQuery()
            End If
        Finally
            dbConnection.Close()
        End Try
        Return objResult
    End Function

    Private Sub cmdPractice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPractice.Click
        OpenSection(False, False)
    End Sub

    Private Sub cmdTimedTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTimedTest.Click
        OpenSection(True, False)
    End Sub

    Private Sub cmdReviewTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReviewTest.Click
        OpenSection(False, True)
    End Sub

    Private Sub cmdReportCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReportCard.Click
        If intStudyAid = 1 Then
            Dim frmCard As New frmReportCard
            frmCard.ShowDialog()
        Else
            Dim frmCard As New frmReportCard2
            frmCard.ShowDialog()
        End If
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class

' The sections window under the names frmMain opens it by, one for each study aid.
Public Class frmSections2
    Inherits frmSections
End Class

Public Class frmSections3
    Inherits frmSections
End Class

Public Class frmSections4
    Inherits frmSections
End Class

Public Class frmSections5
    Inherits frmSections
End Class
