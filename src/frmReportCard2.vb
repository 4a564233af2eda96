' Builds a score report for twenty-two question banks from the first row of tblSystem in an Access
' database, and fills this form with it when the form loads. Each bank's correct and total counts
' go into that bank's own score and grade labels. When the bank's status column equals 2, its
' picture is shown and its counts join the running sums. Banks 1 to 9 add to the MC sums, banks 10
' to 22 add to the CR sums, and every included bank adds to the final sums. These sums give three
' summary grades and a closing comment. Any exception while reading or converting is caught and
' shown on the error report form.
Imports System.Data.OleDb

Public Class frmReportCard2
    ''' <summary>
    ''' All the work happens in this Load handler, so every time the form is opened it reads the
    ''' database again and recomputes every label from scratch.
    ''' </summary>
    Private Sub frmReportCard2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AutoSize = True
        ' AutoSize is set before centring, so the form takes its size from its contents when it is
        ' placed on screen.
        Me.CenterToScreen()

        ' Total and Correct are reused for each bank in turn, while the Final, MC and CR pairs
        ' carry across all banks. Every variable is a Short, so a count or sum above 32767 raises
        ' an OverflowException, which is handled by the Catch below.
        Dim Total As Short = 0
        Dim Correct As Short = 0
        Dim FinalTotal As Short = 0
        Dim FinalCorrect As Short = 0

        Dim MCTotal As Short = 0
        Dim MCCorrect As Short = 0
        Dim CRTotal As Short = 0
        Dim CRCorrect As Short = 0

        ' The database file is looked up in a Files folder under the application's startup path,
        ' and the password is taken from BankPwd.
        Dim connString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Files\GalbelioStrategicFinancialPlanning0125.mdb" _
            & ";User ID=Admin;Jet OLEDB:Database Password=" & BankPwd
        Dim conn As New OleDbConnection(connString)
        Try
            Dim cmdCount As OleDbCommand
            Dim dtrCount As OleDbDataReader

            ' Opening inside the Try means that a missing file or a rejected password goes to the
            ' error report rather than ending the load unhandled.
            conn.Open()

            ' Only the first row is used. It holds three columns per bank: tblBankN for the
            ' status, tblBankNTotal and tblBankNCorrect.
            cmdCount = New OleDbCommand("SELECT * from tblSystem", conn)
            dtrCount = cmdCount.ExecuteReader

            ' When the table has no row, every label keeps its designer text and the user only
            ' sees the message box.
            If dtrCount.HasRows Then
                dtrCount.Read()
                '--- Determine the bank numbers.
                Total = dtrCount("tblBank1Total")
                ' The reader values are converted to Short implicitly. A null column cannot
                ' convert, so it throws into the Catch, and the labels for this bank and all later
                ' banks stay unfilled.
                Correct = dtrCount("tblBank1Correct")

                ' The score is shown as correct over total, for example 7/9.
                lblTbl01Score.Text = Correct & "/" & Total
                ' Dividing two Shorts with / gives a Double. Rounding to two places and then
                ' multiplying by 100 gives a whole percentage, for example 7/9 = 0.777… → 0.78 →
                ' 78%. This label is filled whatever the bank's status is.
                lblTbl01Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                ' Only a status of exactly 2 counts the bank toward the summaries. Any other value
                ' hides the picture and leaves all sums unchanged, although the bank's own score
                ' and grade are still displayed.
                If dtrCount("tblBank1") = 2 Then
                    picTbl01.Visible = True
                    ' These additions must stay inside each bank's block, because the next bank's
                    ' read overwrites Total and Correct.
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    ' Banks 1 through 9 are the ones that add to the MC sums.
                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl01.Visible = False
                End If

                ' Bank 2 follows the same pattern as bank 1, using its own columns and controls,
                ' and banks 3 to 9 repeat it unchanged.
                Total = dtrCount("tblBank2Total")
                Correct = dtrCount("tblBank2Correct")

                lblTbl02Score.Text = Correct & "/" & Total
                lblTbl02Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank2") = 2 Then
                    picTbl02.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl02.Visible = False
                End If

                Total = dtrCount("tblBank3Total")
                Correct = dtrCount("tblBank3Correct")

                lblTbl03Score.Text = Correct & "/" & Total
                lblTbl03Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank3") = 2 Then
                    picTbl03.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl03.Visible = False
                End If

                Total = dtrCount("tblBank4Total")
                Correct = dtrCount("tblBank4Correct")

                lblTbl04Score.Text = Correct & "/" & Total
                lblTbl04Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank4") = 2 Then
                    picTbl04.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl04.Visible = False
                End If

                Total = dtrCount("tblBank5Total")
                Correct = dtrCount("tblBank5Correct")

                lblTbl05Score.Text = Correct & "/" & Total
                lblTbl05Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank5") = 2 Then
                    picTbl05.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl05.Visible = False
                End If

                Total = dtrCount("tblBank6Total")
                Correct = dtrCount("tblBank6Correct")

                lblTbl06Score.Text = Correct & "/" & Total
                lblTbl06Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank6") = 2 Then
                    picTbl06.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl06.Visible = False
                End If

                Total = dtrCount("tblBank7Total")
                Correct = dtrCount("tblBank7Correct")

                lblTbl07Score.Text = Correct & "/" & Total
                lblTbl07Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank7") = 2 Then
                    picTbl07.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl07.Visible = False
                End If

                Total = dtrCount("tblBank8Total")
                Correct = dtrCount("tblBank8Correct")

                lblTbl08Score.Text = Correct & "/" & Total
                lblTbl08Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank8") = 2 Then
                    picTbl08.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl08.Visible = False
                End If

                Total = dtrCount("tblBank9Total")
                Correct = dtrCount("tblBank9Correct")

                lblTbl09Score.Text = Correct & "/" & Total
                lblTbl09Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank9") = 2 Then
                    picTbl09.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    MCTotal = MCTotal + Total
                    MCCorrect = MCCorrect + Correct
                Else
                    picTbl09.Visible = False
                End If

                Total = dtrCount("tblBank10Total")
                Correct = dtrCount("tblBank10Correct")

                lblTbl10Score.Text = Correct & "/" & Total
                lblTbl10Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                ' From bank 10 onward, an included bank adds to the CR sums instead of the MC
                ' sums, while the final sums still receive it.
                If dtrCount("tblBank10") = 2 Then
                    picTbl10.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    ' Moving a bank between the MC and CR groups only means switching which pair
                    ' of sums its block updates; its contribution to the final sums stays the
                    ' same.
                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl10.Visible = False
                End If

                Total = dtrCount("tblBank11Total")
                Correct = dtrCount("tblBank11Correct")

                lblTbl11Score.Text = Correct & "/" & Total
                lblTbl11Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank11") = 2 Then
                    picTbl11.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl11.Visible = False
                End If

                Total = dtrCount("tblBank12Total")
                Correct = dtrCount("tblBank12Correct")

                lblTbl12Score.Text = Correct & "/" & Total
                lblTbl12Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank12") = 2 Then
                    picTbl12.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl12.Visible = False
                End If

                Total = dtrCount("tblBank13Total")
                Correct = dtrCount("tblBank13Correct")

                lblTbl13Score.Text = Correct & "/" & Total
                lblTbl13Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank13") = 2 Then
                    picTbl13.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl13.Visible = False
                End If

                Total = dtrCount("tblBank14Total")
                Correct = dtrCount("tblBank14Correct")

                lblTbl14Score.Text = Correct & "/" & Total
                lblTbl14Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank14") = 2 Then
                    picTbl14.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl14.Visible = False
                End If

                Total = dtrCount("tblBank15Total")
                Correct = dtrCount("tblBank15Correct")

                lblTbl15Score.Text = Correct & "/" & Total
                lblTbl15Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank15") = 2 Then
                    picTbl15.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl15.Visible = False
                End If

                Total = dtrCount("tblBank16Total")
                Correct = dtrCount("tblBank16Correct")

                lblTbl16Score.Text = Correct & "/" & Total
                lblTbl16Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank16") = 2 Then
                    picTbl16.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl16.Visible = False
                End If

                Total = dtrCount("tblBank17Total")
                Correct = dtrCount("tblBank17Correct")

                lblTbl17Score.Text = Correct & "/" & Total
                lblTbl17Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank17") = 2 Then
                    picTbl17.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl17.Visible = False
                End If

                Total = dtrCount("tblBank18Total")
                Correct = dtrCount("tblBank18Correct")

                lblTbl18Score.Text = Correct & "/" & Total
                lblTbl18Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank18") = 2 Then
                    picTbl18.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl18.Visible = False
                End If

                Total = dtrCount("tblBank19Total")
                Correct = dtrCount("tblBank19Correct")

                lblTbl19Score.Text = Correct & "/" & Total
                lblTbl19Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank19") = 2 Then
                    picTbl19.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl19.Visible = False
                End If

                Total = dtrCount("tblBank20Total")
                Correct = dtrCount("tblBank20Correct")

                lblTbl20Score.Text = Correct & "/" & Total
                lblTbl20Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank20") = 2 Then
                    picTbl20.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl20.Visible = False
                End If

                Total = dtrCount("tblBank21Total")
                Correct = dtrCount("tblBank21Correct")

                lblTbl21Score.Text = Correct & "/" & Total
                lblTbl21Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank21") = 2 Then
                    picTbl21.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl21.Visible = False
                End If

                ' Bank 22 is the last one. Adding another bank needs a new column triple in
                ' tblSystem, new score, grade and picture controls, and a new block here that
                ' picks MC or CR.
                Total = dtrCount("tblBank22Total")
                Correct = dtrCount("tblBank22Correct")

                lblTbl22Score.Text = Correct & "/" & Total
                lblTbl22Grade.Text = Math.Round(Correct / Total, 2) * 100 & "%"
                If dtrCount("tblBank22") = 2 Then
                    picTbl22.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct

                    CRTotal = CRTotal + Total
                    CRCorrect = CRCorrect + Correct
                Else
                    picTbl22.Visible = False
                End If

                ' The MC summary uses the same correct/total format as the bank labels. If no bank
                ' from 1 to 9 had status 2, MCTotal is 0 and the grade is fixed at 0% instead of
                ' being divided.
                lblMCTotal.Text = MCCorrect & "/" & MCTotal
                If MCTotal = 0 Then
                    lblMCGrade.Text = "0%"
                Else
                    ' For example, included MC banks scoring 30/40 and 12/20 give 42/60 = 0.70 →
                    ' 70%. Because the counts are pooled, this is not the average of the two bank
                    ' percentages (75% and 60%).
                    lblMCGrade.Text = Math.Round(MCCorrect / MCTotal, 2) * 100 & "%"
                End If

                lblCRTotal.Text = CRCorrect & "/" & CRTotal
                ' The CR summary has the same zero guard, covering the case where no bank from 10
                ' to 22 was included.
                If CRTotal = 0 Then
                    lblCRGrade.Text = "0%"
                Else
                    lblCRGrade.Text = Math.Round(CRCorrect / CRTotal, 2) * 100 & "%"
                End If

                ' The final totals combine every included bank from both groups, so FinalCorrect
                ' equals MCCorrect + CRCorrect and FinalTotal equals MCTotal + CRTotal.
                lblFinalTotal.Text = FinalCorrect & "/" & FinalTotal
                If FinalTotal = 0 Then
                    lblFinalScore.Text = "0%"
                Else
                    lblFinalScore.Text = Math.Round(FinalCorrect / FinalTotal, 2) * 100 & "%"
                End If

                ' This recomputes the percentage from the sums rather than reading it back from
                ' the label. When FinalTotal is 0, the Double division gives NaN, every comparison
                ' below is false, and the comment becomes Keep Trying!.
                Dim finalGrade As Double = Math.Round(FinalCorrect / FinalTotal, 2) * 100
                ' The bands are checked from the highest down, so a grade of 62 fails 75 but
                ' passes 60 and shows Good Job!. A grade of exactly 75, 60 or 50 falls into the
                ' higher band.
                If finalGrade >= 75 Then
                    lblComment.Text = "Excellent Work!"
                ElseIf finalGrade >= 60 Then
                    lblComment.Text = "Good Job!"
                ElseIf finalGrade >= 50 Then
                    lblComment.Text = "Not Bad!"
                Else
                    lblComment.Text = "Keep Trying!"
                End If

                ' The reader is closed in both branches before the connection itself is closed
                ' after the If.
                dtrCount.Close()
            Else
                ' The message only appears when tblSystem has no row. The form still opens
                ' afterwards with its unchanged labels.
                MessageBox.Show("Trying to count the number of questions in this study aid.  Returning no number.", "Unable To Count Number Of Questions In Table")
                dtrCount.Close()
            End If

            ' Closing here releases the database file once all values have been read, since no
            ' label depends on the connection after this point.
            conn.Close()
        Catch ex As Exception
            ' The connection is also closed on failure. OleDbConnection.Close does nothing when
            ' the connection never opened, so this line is harmless if Open itself threw.
            conn.Close()
            Dim errorReport As New frmErrorReport()
            ' The stack trace is appended only when it is non-empty. In both cases the report
            ' carries code GT013, the exception message and the result of OS_Version.
            If ex.StackTrace <> vbNullString Then
                errorReport.txtError.Text = "Code:  GT013" & vbCrLf & "Error while counting the total number of records in the question bank." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                errorReport.txtError.Text = "Code:  GT013" & vbCrLf & "Error while counting the total number of records in the question bank." & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & OS_Version()
            End If
            ' The report is shown modally, so the load returns only after the user dismisses it.
            ' This form then appears with whatever labels had been filled before the failure.
            errorReport.ShowDialog()
        End Try

    End Sub

    ''' <summary>
    ''' Closes the report without writing anything back, because the database is only read while the
    ''' form loads.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
