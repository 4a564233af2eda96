' Fills a report card when the form loads, reading one row of per-bank counters from the tblSystem
' table of a Jet database and writing them into labels and pictures. For each of 34 question banks
' the row supplies a question total, a correct count and a status. Every bank gets a score and a
' percentage, but only banks whose status is 2 get their picture shown and are added to the
' running sums. Banks 4 to 34 also feed one of seven subject groups, whose sums give the subject
' subtotal labels and whose counters decide whether each subject picture appears. The grand sums
' then give the final score and a one-line comment, a QAFP column in the same row sets nine banks'
' labels gray or black, and any exception closes the connection and opens an error-report dialog.
Imports System.Data.OleDb

Partial Public Class frmReportCard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All of the form's content is computed here, in one straight pass over a single database row,
    ''' before the form is first shown. The pass has three stages: the 34 bank blocks fill per-bank
    ''' labels and build the sums, the summary section turns the sums into subtotal and final
    ''' labels, and the QAFP check recolors labels. The summary stage reads sums that are complete
    ''' only after every bank block has run, so new banks must be added before the summary section.
    ''' </summary>
    Private Sub frmReportCard_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Turning AutoSize on before CenterToScreen lets the centering use whatever size the form
        ' has after that switch, not the designer size alone.
        Me.AutoSize = True
        Me.CenterToScreen()

        ' Total and Correct hold the counts of the bank being processed and are overwritten at the
        ' start of each bank block. Each block must assign both before it formats labels or adds
        ' to sums, or it would reuse the previous bank's numbers.
        Dim Total As Int16 = 0
        Dim Correct As Int16 = 0

        ' Each xxxDone counts completed banks in a subject and decides that subject's badge. The
        ' matching totXxx and totXxxCorrect hold question sums for the subtotal labels. Mixing the
        ' two up changes both the badges and the percentages.
        Dim TaxDone As Int16 = 0
        ' Each running sum starts at zero and only grows, so each value reflects just the banks
        ' with status 2 in its subject. All of them are Int16, and an addition that passes 32767
        ' raises an overflow that ends up in the Catch below.
        Dim totTaxCorrect As Int16 = 0

        Dim InvestDone As Int16 = 0
        Dim totInvestCorrect As Int16 = 0

        Dim RetireDone As Int16 = 0
        Dim totRetireCorrect As Int16 = 0

        Dim RiskDone As Int16 = 0
        Dim totRiskCorrect As Int16 = 0

        Dim EstateDone As Int16 = 0
        Dim totEstateCorrect As Int16 = 0

        Dim BusinessDone As Int16 = 0
        Dim totBusinessCorrect As Int16 = 0

        Dim FinancialDone As Int16 = 0
        Dim totFinancialCorrect As Int16 = 0

        ' FinalTotal and FinalCorrect gather every bank with status 2, including banks 1 to 3,
        ' which belong to no subject group and so reach only these two sums.
        Dim FinalTotal As Int16 = 0
        Dim FinalCorrect As Int16 = 0

        ' The subject question totals stay 0 when no bank of that subject has status 2, and the
        ' summary section tests for that 0 before dividing.
        Dim totTax As Int16 = 0
        Dim totInvest As Int16 = 0
        Dim totRetire As Int16 = 0
        Dim totRisk As Int16 = 0
        Dim totEstate As Int16 = 0
        Dim totBusiness As Int16 = 0
        Dim totFinancial As Int16 = 0

        ' The database path is built from the folder the executable starts in, so the database
        ' must sit in a Files subfolder beside it. The Jet 4.0 OLE DB provider is available only
        ' to 32-bit processes, so Open succeeds only when the application runs as 32-bit.
        Dim strConn As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Application.StartupPath & "\Files\GalbelioCollection0125.mdb;User ID=Admin;Jet OLEDB:Database Password=" + BankPwd
        ' The connection is created before the Try so that the Catch can still reach it and close
        ' it.
        Dim cnn As New OleDbConnection(strConn)
        Try
            ' Everything from opening the connection through the last label change runs inside the
            ' Try, so a failure at any point stops the remaining updates and jumps to the error
            ' report.
            cnn.Open()
            ' SELECT * exposes every column of tblSystem by name. Each block below looks up its
            ' columns by exact name, so renaming a column in the table makes that lookup throw.
            Dim cmd = New OleDbCommand("SELECT * from tblSystem", cnn)
            Dim rdr As OleDbDataReader = cmd.ExecuteReader()
            ' Only the first row is read, so tblSystem is treated as a one-row table of counters;
            ' any further rows are ignored.
            If rdr.HasRows = True Then
                ' Read moves the reader onto that first row. The column lookups that follow would
                ' fail without this step, even though HasRows has already confirmed there is a
                ' row.
                rdr.Read()

                '*****************************
                '*****************************
                '   TABLE  01  METHODOLOGY
                '*****************************
                '*****************************
                Total = rdr("tblBank1Total")
                ' Reader values arrive as Object and are narrowed to Int16 by implicit conversion.
                ' A null or non-numeric value, or one outside the Int16 range, throws and is
                ' handled by the Catch.
                Correct = rdr("tblBank1Correct")
                ' The score label is shown for every bank, whatever its status, and always reads
                ' correct count over total, for example "15/20".
                lblTbl01Score.Text = Correct & "/" & Total
                ' The slash operator returns a Double even for Int16 operands, so the fraction is
                ' not truncated. Math.Round to two places and times 100 gives a whole-number
                ' percentage: 15 correct of 20 gives 0.75, then 75, shown as "75%". Math.Round
                ' uses round-half-to-even by default.
                lblTbl01Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' The status column is compared with 2 through late binding. Only a value of
                ' exactly 2 shows the bank's picture and adds it to the sums; any other value
                ' hides the picture and leaves the sums unchanged, though the labels above are
                ' already filled.
                If rdr("tblBank1") = 2 Then
                    picTbl01.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                Else
                    ' The picture is hidden explicitly, so its state never depends on the designer
                    ' setting.
                    picTbl01.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  02  BASIC CONCEPTS
                '*****************************
                '*****************************
                Total = rdr("tblBank2Total")
                Correct = rdr("tblBank2Correct")
                lblTbl02Score.Text = Correct & "/" & Total
                lblTbl02Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 2 is handled like bank 1. With status 2 its counts go only into the final
                ' sums, because it belongs to no subject group.
                If rdr("tblBank2") = 2 Then
                    picTbl02.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                Else
                    picTbl02.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  03  INCOME 
                '*****************************
                '*****************************
                Total = rdr("tblBank3Total")
                Correct = rdr("tblBank3Correct")
                lblTbl03Score.Text = Correct & "/" & Total
                lblTbl03Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 3 is the last bank outside any subject. Its counts reach the final score
                ' but no subtotal label or subject picture.
                If rdr("tblBank3") = 2 Then
                    picTbl03.Visible = True
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                Else
                    picTbl03.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  04  INCOME TAX 
                '*****************************
                '*****************************
                Total = rdr("tblBank4Total")
                Correct = rdr("tblBank4Correct")
                lblTbl04Score.Text = Correct & "/" & Total
                lblTbl04Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 4 opens the tax group of banks 4 to 8. With status 2 it adds to four sums
                ' (final total, final correct, tax total, tax correct) and raises TaxDone by one.
                If rdr("tblBank4") = 2 Then
                    picTbl04.Visible = True
                    ' Each tax block can raise TaxDone by at most one, so after bank 8 TaxDone is
                    ' between 0 and 5 and equals the number of tax banks with status 2.
                    TaxDone = TaxDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totTax = totTax + Total
                    totTaxCorrect = totTaxCorrect + Correct
                Else
                    picTbl04.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  05  REAL ESTATE TAX
                '*****************************
                '*****************************
                Total = rdr("tblBank5Total")
                Correct = rdr("tblBank5Correct")
                lblTbl05Score.Text = Correct & "/" & Total
                lblTbl05Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 5 follows the same pattern as bank 4. Because tax questions are summed, not
                ' averaged, a large bank weighs more in the tax percentage than a small one.
                If rdr("tblBank5") = 2 Then
                    picTbl05.Visible = True
                    TaxDone = TaxDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totTax = totTax + Total
                    totTaxCorrect = totTaxCorrect + Correct
                Else
                    picTbl05.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  06  RETIREMENT TAX
                '*****************************
                '*****************************
                Total = rdr("tblBank6Total")
                Correct = rdr("tblBank6Correct")
                lblTbl06Score.Text = Correct & "/" & Total
                lblTbl06Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 6 is the third of the five tax banks. Its status alone decides whether its
                ' counts reach both the tax subtotal and the final score.
                If rdr("tblBank6") = 2 Then
                    picTbl06.Visible = True
                    TaxDone = TaxDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totTax = totTax + Total
                    totTaxCorrect = totTaxCorrect + Correct
                Else
                    picTbl06.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  07  BUSINESS TAX
                '*****************************
                '*****************************
                Total = rdr("tblBank7Total")
                Correct = rdr("tblBank7Correct")
                lblTbl07Score.Text = Correct & "/" & Total
                lblTbl07Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 7 is also one of the nine banks that the QAFP check below can gray out.
                ' Graying changes only the label color, so its counts are still summed here when
                ' its status is 2.
                If rdr("tblBank7") = 2 Then
                    picTbl07.Visible = True
                    TaxDone = TaxDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totTax = totTax + Total
                    totTaxCorrect = totTaxCorrect + Correct
                Else
                    picTbl07.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  08  OTHERS TAX
                '*****************************
                '*****************************
                Total = rdr("tblBank8Total")
                Correct = rdr("tblBank8Correct")
                lblTbl08Score.Text = Correct & "/" & Total
                lblTbl08Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 8 is the last tax bank, so the tax counter is complete only after this
                ' block, which is why the tax picture test comes right after it.
                If rdr("tblBank8") = 2 Then
                    picTbl08.Visible = True
                    TaxDone = TaxDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totTax = totTax + Total
                    totTaxCorrect = totTaxCorrect + Correct
                Else
                    picTbl08.Visible = False
                End If

                ' The 5 equals the number of tax banks (4 to 8), so the tax picture needs every
                ' one of them to have status 2. For example, four banks with status 2 leave
                ' TaxDone at 4 and the picture is not shown. Adding or removing a tax bank means
                ' changing this number.
                If TaxDone = 5 Then
                    ' The subject picture is only ever made visible here, never hidden, so when
                    ' the count falls short it keeps whatever visibility it already had.
                    picTax.Visible = True
                End If


                '*****************************
                '*****************************
                '   TABLE  09  INVESTMENT 1
                '*****************************
                '*****************************
                Total = rdr("tblBank9Total")
                Correct = rdr("tblBank9Correct")
                lblTbl09Score.Text = Correct & "/" & Total
                lblTbl09Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 9 opens the investment group of banks 9 to 15. It feeds InvestDone,
                ' totInvest and totInvestCorrect as well as the final sums.
                If rdr("tblBank9") = 2 Then
                    picTbl09.Visible = True
                    InvestDone = InvestDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totInvest = totInvest + Total
                    totInvestCorrect = totInvestCorrect + Correct
                Else
                    picTbl09.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  10  INVESTMENT 2
                '*****************************
                '*****************************
                Total = rdr("tblBank10Total")
                Correct = rdr("tblBank10Correct")
                lblTbl10Score.Text = Correct & "/" & Total
                lblTbl10Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 10 is the second investment bank. Its question total adds to totInvest only
                ' when its status is 2, so the investment percentage never includes banks without
                ' that status.
                If rdr("tblBank10") = 2 Then
                    picTbl10.Visible = True
                    InvestDone = InvestDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totInvest = totInvest + Total
                    totInvestCorrect = totInvestCorrect + Correct
                Else
                    picTbl10.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  11  INVESTMENT 3
                '*****************************
                '*****************************
                Total = rdr("tblBank11Total")
                Correct = rdr("tblBank11Correct")
                lblTbl11Score.Text = Correct & "/" & Total
                lblTbl11Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 11 is the third investment bank, handled the same way as the others in the
                ' group.
                If rdr("tblBank11") = 2 Then
                    picTbl11.Visible = True
                    InvestDone = InvestDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totInvest = totInvest + Total
                    totInvestCorrect = totInvestCorrect + Correct
                Else
                    picTbl11.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  12  INVESTMENT 4
                '*****************************
                '*****************************
                Total = rdr("tblBank12Total")
                Correct = rdr("tblBank12Correct")
                lblTbl12Score.Text = Correct & "/" & Total
                lblTbl12Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 12 is the fourth investment bank. Its score and percentage labels are
                ' filled even when its status is not 2.
                If rdr("tblBank12") = 2 Then
                    picTbl12.Visible = True
                    InvestDone = InvestDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totInvest = totInvest + Total
                    totInvestCorrect = totInvestCorrect + Correct
                Else
                    picTbl12.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  13  INVESTMENT 5
                '*****************************
                '*****************************
                Total = rdr("tblBank13Total")
                Correct = rdr("tblBank13Correct")
                lblTbl13Score.Text = Correct & "/" & Total
                lblTbl13Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 13 is the fifth investment bank.
                If rdr("tblBank13") = 2 Then
                    picTbl13.Visible = True
                    InvestDone = InvestDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totInvest = totInvest + Total
                    totInvestCorrect = totInvestCorrect + Correct
                Else
                    picTbl13.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  14  INVESTMENT 6
                '*****************************
                '*****************************
                Total = rdr("tblBank14Total")
                Correct = rdr("tblBank14Correct")
                lblTbl14Score.Text = Correct & "/" & Total
                lblTbl14Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 14 is the sixth investment bank.
                If rdr("tblBank14") = 2 Then
                    picTbl14.Visible = True
                    InvestDone = InvestDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totInvest = totInvest + Total
                    totInvestCorrect = totInvestCorrect + Correct
                Else
                    picTbl14.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  15  INVESTMENT 7
                '*****************************
                '*****************************
                Total = rdr("tblBank15Total")
                Correct = rdr("tblBank15Correct")
                lblTbl15Score.Text = Correct & "/" & Total
                lblTbl15Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 15 is the last investment bank and another of the nine banks the QAFP check
                ' can gray. As with bank 7, graying does not remove it from the sums.
                If rdr("tblBank15") = 2 Then
                    picTbl15.Visible = True
                    InvestDone = InvestDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totInvest = totInvest + Total
                    totInvestCorrect = totInvestCorrect + Correct
                Else
                    picTbl15.Visible = False
                End If

                ' The 7 matches the seven investment banks (9 to 15), so the investment picture
                ' appears only when all seven have status 2.
                If InvestDone = 7 Then
                    picInvest.Visible = True
                End If


                '*****************************
                '*****************************
                '   TABLE  16  RETIRE 1
                '*****************************
                '*****************************
                Total = rdr("tblBank16Total")
                Correct = rdr("tblBank16Correct")
                lblTbl16Score.Text = Correct & "/" & Total
                lblTbl16Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 16 opens the retirement group of banks 16 to 19, feeding RetireDone,
                ' totRetire and totRetireCorrect.
                If rdr("tblBank16") = 2 Then
                    picTbl16.Visible = True
                    RetireDone = RetireDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRetire = totRetire + Total
                    totRetireCorrect = totRetireCorrect + Correct
                Else
                    picTbl16.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  17  RETIRE 2
                '*****************************
                '*****************************
                Total = rdr("tblBank17Total")
                Correct = rdr("tblBank17Correct")
                lblTbl17Score.Text = Correct & "/" & Total
                lblTbl17Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 17 is the second retirement bank.
                If rdr("tblBank17") = 2 Then
                    picTbl17.Visible = True
                    RetireDone = RetireDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRetire = totRetire + Total
                    totRetireCorrect = totRetireCorrect + Correct
                Else
                    picTbl17.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  18  RETIRE 3
                '*****************************
                '*****************************
                Total = rdr("tblBank18Total")
                Correct = rdr("tblBank18Correct")
                lblTbl18Score.Text = Correct & "/" & Total
                lblTbl18Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 18 is the third retirement bank.
                If rdr("tblBank18") = 2 Then
                    picTbl18.Visible = True
                    RetireDone = RetireDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRetire = totRetire + Total
                    totRetireCorrect = totRetireCorrect + Correct
                Else
                    picTbl18.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  19  RETIRE 4
                '*****************************
                '*****************************
                Total = rdr("tblBank19Total")
                Correct = rdr("tblBank19Correct")
                lblTbl19Score.Text = Correct & "/" & Total
                lblTbl19Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 19 is the last retirement bank. The group's counter is final after this
                ' block.
                If rdr("tblBank19") = 2 Then
                    picTbl19.Visible = True
                    RetireDone = RetireDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRetire = totRetire + Total
                    totRetireCorrect = totRetireCorrect + Correct
                Else
                    picTbl19.Visible = False
                End If

                ' The 4 matches the four retirement banks (16 to 19). Three banks with status 2
                ' leave RetireDone at 3 and the picture is not shown.
                If RetireDone = 4 Then
                    picRetire.Visible = True
                End If


                '*****************************
                '*****************************
                '   TABLE  20  RISK 1
                '*****************************
                '*****************************
                Total = rdr("tblBank20Total")
                Correct = rdr("tblBank20Correct")
                lblTbl20Score.Text = Correct & "/" & Total
                lblTbl20Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 20 opens the risk group of banks 20 to 23, feeding RiskDone, totRisk and
                ' totRiskCorrect.
                If rdr("tblBank20") = 2 Then
                    picTbl20.Visible = True
                    RiskDone = RiskDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRisk = totRisk + Total
                    totRiskCorrect = totRiskCorrect + Correct
                Else
                    picTbl20.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  21  RISK 2
                '*****************************
                '*****************************
                Total = rdr("tblBank21Total")
                Correct = rdr("tblBank21Correct")
                lblTbl21Score.Text = Correct & "/" & Total
                lblTbl21Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 21 is the second risk bank.
                If rdr("tblBank21") = 2 Then
                    picTbl21.Visible = True
                    RiskDone = RiskDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRisk = totRisk + Total
                    totRiskCorrect = totRiskCorrect + Correct
                Else
                    picTbl21.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  22  RISK 3
                '*****************************
                '*****************************
                Total = rdr("tblBank22Total")
                Correct = rdr("tblBank22Correct")
                lblTbl22Score.Text = Correct & "/" & Total
                lblTbl22Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 22 is the third risk bank and one of the nine QAFP banks, so its labels may
                ' be grayed below while its counts still reach the risk and final sums.
                If rdr("tblBank22") = 2 Then
                    picTbl22.Visible = True
                    RiskDone = RiskDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRisk = totRisk + Total
                    totRiskCorrect = totRiskCorrect + Correct
                Else
                    picTbl22.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  23  RISK 4
                '*****************************
                '*****************************
                Total = rdr("tblBank23Total")
                Correct = rdr("tblBank23Correct")
                lblTbl23Score.Text = Correct & "/" & Total
                lblTbl23Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 23 is the last risk bank.
                If rdr("tblBank23") = 2 Then
                    picTbl23.Visible = True
                    RiskDone = RiskDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totRisk = totRisk + Total
                    totRiskCorrect = totRiskCorrect + Correct
                Else
                    picTbl23.Visible = False
                End If

                ' The 4 matches the four risk banks (20 to 23), so every one of them must have
                ' status 2 for the risk picture.
                If RiskDone = 4 Then
                    picRisk.Visible = True
                End If


                '*****************************
                '*****************************
                '   TABLE  24  ESTATES 1
                '*****************************
                '*****************************
                Total = rdr("tblBank24Total")
                Correct = rdr("tblBank24Correct")
                lblTbl24Score.Text = Correct & "/" & Total
                lblTbl24Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 24 opens the estate group of banks 24 to 28 and is also a QAFP bank whose
                ' labels can be grayed below.
                If rdr("tblBank24") = 2 Then
                    picTbl24.Visible = True
                    EstateDone = EstateDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totEstate = totEstate + Total
                    totEstateCorrect = totEstateCorrect + Correct
                Else
                    picTbl24.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  25  ESTATES 2
                '*****************************
                '*****************************
                Total = rdr("tblBank25Total")
                Correct = rdr("tblBank25Correct")
                lblTbl25Score.Text = Correct & "/" & Total
                lblTbl25Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 25 is the second estate bank.
                If rdr("tblBank25") = 2 Then
                    picTbl25.Visible = True
                    EstateDone = EstateDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totEstate = totEstate + Total
                    totEstateCorrect = totEstateCorrect + Correct
                Else
                    picTbl25.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  26  ESTATES 3
                '*****************************
                '*****************************
                Total = rdr("tblBank26Total")
                Correct = rdr("tblBank26Correct")
                lblTbl26Score.Text = Correct & "/" & Total
                lblTbl26Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 26 is the third estate bank and another QAFP bank, summed like the rest
                ' whenever its status is 2.
                If rdr("tblBank26") = 2 Then
                    picTbl26.Visible = True
                    EstateDone = EstateDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totEstate = totEstate + Total
                    totEstateCorrect = totEstateCorrect + Correct
                Else
                    picTbl26.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  27  ESTATES 4
                '*****************************
                '*****************************
                Total = rdr("tblBank27Total")
                Correct = rdr("tblBank27Correct")
                lblTbl27Score.Text = Correct & "/" & Total
                lblTbl27Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 27 is the fourth estate bank.
                If rdr("tblBank27") = 2 Then
                    picTbl27.Visible = True
                    EstateDone = EstateDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totEstate = totEstate + Total
                    totEstateCorrect = totEstateCorrect + Correct
                Else
                    picTbl27.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  28  ESTATES 5
                '*****************************
                '*****************************
                Total = rdr("tblBank28Total")
                Correct = rdr("tblBank28Correct")
                lblTbl28Score.Text = Correct & "/" & Total
                lblTbl28Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 28 is the last estate bank. The estate counter is complete after this
                ' block.
                If rdr("tblBank28") = 2 Then
                    picTbl28.Visible = True
                    EstateDone = EstateDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totEstate = totEstate + Total
                    totEstateCorrect = totEstateCorrect + Correct
                Else
                    picTbl28.Visible = False
                End If

                ' The 5 matches the five estate banks (24 to 28). The check runs only after bank
                ' 28, since earlier banks alone cannot reach 5.
                If EstateDone = 5 Then
                    picEstate.Visible = True
                End If


                '*****************************
                '*****************************
                '   TABLE  29  BUSINESS 1
                '*****************************
                '*****************************
                Total = rdr("tblBank29Total")
                Correct = rdr("tblBank29Correct")
                lblTbl29Score.Text = Correct & "/" & Total
                lblTbl29Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 29 opens the business group of banks 29 to 32. All four business banks are
                ' QAFP banks, so the whole group can be grayed while still being counted.
                If rdr("tblBank29") = 2 Then
                    picTbl29.Visible = True
                    BusinessDone = BusinessDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totBusiness = totBusiness + Total
                    totBusinessCorrect = totBusinessCorrect + Correct
                Else
                    picTbl29.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  30  BUSINESS 2
                '*****************************
                '*****************************
                Total = rdr("tblBank30Total")
                Correct = rdr("tblBank30Correct")
                lblTbl30Score.Text = Correct & "/" & Total
                lblTbl30Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 30 is the second business bank.
                If rdr("tblBank30") = 2 Then
                    picTbl30.Visible = True
                    BusinessDone = BusinessDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totBusiness = totBusiness + Total
                    totBusinessCorrect = totBusinessCorrect + Correct
                Else
                    picTbl30.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  31  BUSINESS 3
                '*****************************
                '*****************************
                Total = rdr("tblBank31Total")
                Correct = rdr("tblBank31Correct")
                lblTbl31Score.Text = Correct & "/" & Total
                lblTbl31Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 31 is the third business bank.
                If rdr("tblBank31") = 2 Then
                    picTbl31.Visible = True
                    BusinessDone = BusinessDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totBusiness = totBusiness + Total
                    totBusinessCorrect = totBusinessCorrect + Correct
                Else
                    picTbl31.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  32  BUSINESS 4
                '*****************************
                '*****************************
                Total = rdr("tblBank32Total")
                Correct = rdr("tblBank32Correct")
                lblTbl32Score.Text = Correct & "/" & Total
                lblTbl32Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 32 is the last business bank.
                If rdr("tblBank32") = 2 Then
                    picTbl32.Visible = True
                    BusinessDone = BusinessDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totBusiness = totBusiness + Total
                    totBusinessCorrect = totBusinessCorrect + Correct
                Else
                    picTbl32.Visible = False
                End If

                ' The 4 matches the four business banks (29 to 32), so all four need status 2 for
                ' the business picture.
                If BusinessDone = 4 Then
                    picBusiness.Visible = True
                End If


                '*****************************
                '*****************************
                '   TABLE  33  FINANCIAL 1
                '*****************************
                '*****************************
                Total = rdr("tblBank33Total")
                Correct = rdr("tblBank33Correct")
                lblTbl33Score.Text = Correct & "/" & Total
                lblTbl33Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 33 opens the two-bank financial group of banks 33 and 34, feeding
                ' FinancialDone, totFinancial and totFinancialCorrect.
                If rdr("tblBank33") = 2 Then
                    picTbl33.Visible = True
                    FinancialDone = FinancialDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totFinancial = totFinancial + Total
                    totFinancialCorrect = totFinancialCorrect + Correct
                Else
                    picTbl33.Visible = False
                End If


                '*****************************
                '*****************************
                '   TABLE  34  FINANCIAL 2
                '*****************************
                '*****************************
                Total = rdr("tblBank34Total")
                Correct = rdr("tblBank34Correct")
                lblTbl34Score.Text = Correct & "/" & Total
                lblTbl34Grade.Text = (Math.Round(Correct / Total, 2) * 100) & "%"
                ' Bank 34 is the last bank of all. Every running sum is complete only after this
                ' block, so the summary section must stay below it.
                If rdr("tblBank34") = 2 Then
                    picTbl34.Visible = True
                    FinancialDone = FinancialDone + 1
                    FinalTotal = FinalTotal + Total
                    FinalCorrect = FinalCorrect + Correct
                    totFinancial = totFinancial + Total
                    totFinancialCorrect = totFinancialCorrect + Correct
                Else
                    picTbl34.Visible = False
                End If

                ' The 2 matches the two financial banks, so both must have status 2 for the
                ' financial picture.
                If FinancialDone = 2 Then
                    picFinancial.Visible = True
                End If


                '*****************************
                '*****************************
                '   POST SUMMARY VALUES
                '*****************************
                '*****************************

                '*****************************
                '   TAX CARD 
                '*****************************
                lblTaxTotal.Text = totTaxCorrect & "/" & totTax
                ' Subject percentages are weighted by question count, not averaged over banks. For
                ' example, bank 9 at 10/10 and bank 10 at 0/30 give 10/40, so 0.25 and "25%", not
                ' 50%. When no tax bank has status 2, totTax is 0, the label reads "0/0" and the
                ' percentage is set to "0%" instead of dividing by zero.
                If totTax = 0 Then
                    lblTaxScore.Text = "0%"
                Else
                    lblTaxScore.Text = (Math.Round(totTaxCorrect / totTax, 2) * 100) & "%"
                End If

                '*****************************
                '   INVESTMENTS 
                '*****************************
                lblInvestTotal.Text = totInvestCorrect & "/" & totInvest
                ' The investment subtotal uses the same zero check and weighted division, over
                ' banks 9 to 15 with status 2.
                If totInvest = 0 Then
                    lblInvestScore.Text = "0%"
                Else
                    lblInvestScore.Text = (Math.Round(totInvestCorrect / totInvest, 2) * 100) & "%"
                End If

                '*****************************
                '   RETIREMENTS PLANNING
                '*****************************
                lblRetireTotal.Text = totRetireCorrect & "/" & totRetire
                ' The retirement subtotal covers banks 16 to 19 with status 2, with the same
                ' handling of an empty group.
                If totRetire = 0 Then
                    lblRetireScore.Text = "0%"
                Else
                    lblRetireScore.Text = (Math.Round(totRetireCorrect / totRetire, 2) * 100) & "%"
                End If

                '*****************************
                '   LIFE INSURANCE & HEALTH RISK MANAGEMENT
                '*****************************
                lblRiskTotal.Text = totRiskCorrect & "/" & totRisk
                ' The risk subtotal covers banks 20 to 23 with status 2.
                If totRisk = 0 Then
                    lblRiskScore.Text = "0%"
                Else
                    lblRiskScore.Text = (Math.Round(totRiskCorrect / totRisk, 2) * 100) & "%"
                End If

                '*****************************
                '  ESTATE/FINANCIAL PLANNING
                '*****************************
                lblEstateTotal.Text = totEstateCorrect & "/" & totEstate
                ' The estate subtotal covers banks 24 to 28 with status 2.
                If totEstate = 0 Then
                    lblEstateScore.Text = "0%"
                Else
                    lblEstateScore.Text = (Math.Round(totEstateCorrect / totEstate, 2) * 100) & "%"
                End If

                '*****************************
                '  BUSINESS LAW
                '*****************************
                lblBusinessTotal.Text = totBusinessCorrect & "/" & totBusiness
                ' The business subtotal covers banks 29 to 32 with status 2.
                If totBusiness = 0 Then
                    lblBusinessScore.Text = "0%"
                Else
                    lblBusinessScore.Text = (Math.Round(totBusinessCorrect / totBusiness, 2) * 100) & "%"
                End If

                '*****************************
                '  ESTATE/FINANCIAL PLANNING
                '*****************************
                lblFinancialTotal.Text = totFinancialCorrect & "/" & totFinancial
                ' This subtotal sums only banks 33 and 34, using the financial sums and labels.
                If totFinancial = 0 Then
                    lblFinancialScore.Text = "0%"
                Else
                    lblFinancialScore.Text = (Math.Round(totFinancialCorrect / totFinancial, 2) * 100) & "%"
                End If

                '*****************************
                '  FINAL
                '*****************************
                lblFinalTotal.Text = FinalCorrect & "/" & FinalTotal
                ' The final percentage covers banks 1 to 34 with status 2 and is weighted by
                ' question count, the same way as the subject percentages. With no such bank it
                ' shows "0/0" and "0%".
                If FinalTotal = 0 Then
                    lblFinalScore.Text = "0%"
                Else
                    lblFinalScore.Text = (Math.Round(FinalCorrect / FinalTotal, 2) * 100) & "%"
                End If


                '*****************************
                '  ADD TEXT COMMENT
                '*****************************
                Dim finalGrade As Double = (Math.Round(FinalCorrect / FinalTotal, 2) * 100)
                ' The comment uses the same rounded percentage as the final score, checked from
                ' the top threshold down so the first match wins. For example, 45 of 60 gives
                ' 0.75, so 75 and "Excellent Work!", while 30 of 60 gives 50 and "Not Bad!".
                ' Anything under 50 falls through to "Keep Trying!".
                If finalGrade >= 75 Then
                    lblComment.Text = "Excellent Work!"
                ElseIf finalGrade >= 60 Then
                    lblComment.Text = "Good Job!"
                ElseIf finalGrade >= 50 Then
                    lblComment.Text = "Not Bad!"
                Else
                    lblComment.Text = "Keep Trying!"
                End If


                '***********************************************
                ' CHECK STATUS OF FP AND QA QUESTIONS
                ' GRAY THE TEXT OF THOSE THAT ARE OFF FOR FP/QA
                '***********************************************
                If rdr("QAFP") = 1 Then
                    ' When QAFP is 1, nine banks (7, 15, 22, 24, 26, 29, 30, 31 and 32) have their
                    ' name, score and percentage labels set to gray. Only colors change, so these
                    ' banks still count toward every sum, picture and percentage computed above.
                    lblTable07.ForeColor = Color.Gray '(table 7 is lower chart 1/22/25)
                    lblTbl07Score.ForeColor = Color.Gray
                    lblTbl07Grade.ForeColor = Color.Gray

                    lblTable15.ForeColor = Color.Gray '(table 15 is financial 24/25)
                    lblTbl15Score.ForeColor = Color.Gray
                    lblTbl15Grade.ForeColor = Color.Gray

                    lblTable22.ForeColor = Color.Gray '(table 22 is informed/healthy client 1/25)
                    lblTbl22Score.ForeColor = Color.Gray
                    lblTbl22Grade.ForeColor = Color.Gray

                    lblTable24.ForeColor = Color.Gray '(table 24 is A&D client 1/25)
                    lblTbl24Score.ForeColor = Color.Gray
                    lblTbl24Grade.ForeColor = Color.Gray

                    lblTable26.ForeColor = Color.Gray '(table 26 is A&D client 2/25)
                    lblTbl26Score.ForeColor = Color.Gray
                    lblTbl26Grade.ForeColor = Color.Gray

                    lblTable29.ForeColor = Color.Gray '(table 29 is building value 13/25)
                    lblTbl29Score.ForeColor = Color.Gray
                    lblTbl29Grade.ForeColor = Color.Gray

                    lblTable30.ForeColor = Color.Gray '(table 30 is building value 14/24)
                    lblTbl30Score.ForeColor = Color.Gray
                    lblTbl30Grade.ForeColor = Color.Gray

                    lblTable31.ForeColor = Color.Gray '(table 31 is ins trust 3/25)
                    lblTbl31Score.ForeColor = Color.Gray
                    lblTbl31Grade.ForeColor = Color.Gray

                    lblTable32.ForeColor = Color.Gray '(table 32 is building value 15/25)
                    lblTbl32Score.ForeColor = Color.Gray
                    lblTbl32Grade.ForeColor = Color.Gray
                Else
                    ' The other branch sets the same labels to black explicitly, so their colors
                    ' depend only on QAFP, not on the designer settings. It covers any value other
                    ' than 1, not just 0.
                    lblTable07.ForeColor = Color.Black '(table 7 is lower chart 1/21/25)
                    lblTbl07Score.ForeColor = Color.Black
                    lblTbl07Grade.ForeColor = Color.Black

                    lblTable15.ForeColor = Color.Black
                    lblTbl15Score.ForeColor = Color.Black
                    lblTbl15Grade.ForeColor = Color.Black

                    lblTable22.ForeColor = Color.Black '(table 22 is informed/healthy client 1/25)
                    lblTbl22Score.ForeColor = Color.Black
                    lblTbl22Grade.ForeColor = Color.Black

                    lblTable24.ForeColor = Color.Black '(table 24 is A&D client 1/25)
                    lblTbl24Score.ForeColor = Color.Black
                    lblTbl24Grade.ForeColor = Color.Black

                    lblTable26.ForeColor = Color.Black '(table 26 is A&D client 2/25)
                    lblTbl26Score.ForeColor = Color.Black
                    lblTbl26Grade.ForeColor = Color.Black

                    lblTable29.ForeColor = Color.Black '(table 29 is building value 13/25)
                    lblTbl29Score.ForeColor = Color.Black
                    lblTbl29Grade.ForeColor = Color.Black

                    lblTable30.ForeColor = Color.Black '(table 30 is building value 14/24)
                    lblTbl30Score.ForeColor = Color.Black
                    lblTbl30Grade.ForeColor = Color.Black

                    lblTable31.ForeColor = Color.Black '(table 31 is ins trust 3/25)
                    lblTbl31Score.ForeColor = Color.Black
                    lblTbl31Grade.ForeColor = Color.Black

                    lblTable32.ForeColor = Color.Black '(table 32 is building value 15/25)
                    lblTbl32Score.ForeColor = Color.Black
                    lblTbl32Grade.ForeColor = Color.Black
                End If

                ' The reader is closed before the connection, which is closed after the If.
                rdr.Close()
            Else
                ' With an empty table, no label or picture is changed, so the form opens with its
                ' designer values after this message.
                MessageBox.Show("Trying to count the number of questions in this study aid.  Returning no number.", "Unable To Count Number Of Questions In Table")
                rdr.Close()
            End If

            ' This close is reached only when nothing above has thrown. On the error path, the
            ' Catch does the closing.
            cnn.Close()

        Catch ex As Exception
            ' Calling Close on an OleDbConnection that is already closed does nothing, so this
            ' line is fine whether the failure happened before or after Open succeeded.
            cnn.Close()
            'Error while counting the total number of records in the question bank
            Dim f As New frmErrorReport
            ' The report always starts with the code GT013, the fixed description, the exception
            ' message and the Windows version. The stack trace is added only when the exception
            ' has one.
            If ex.StackTrace <> Nothing Then
                f.txtError.Text = "Code:  GT013" & vbNewLine & _
                                  "Error while counting the total number of records in the question bank." & vbNewLine & _
                                  ex.Message & vbNewLine & vbNewLine & _
                                  "Windows Version:  " + OS_Version() + vbNewLine & vbNewLine & _
                                  ex.StackTrace
            Else
                ' Without a stack trace, the same report is built with the trace section left out.
                f.txtError.Text = "Code:  GT013" & vbNewLine & _
                                  "Error while counting the total number of records in the question bank." & vbNewLine & _
                                  ex.Message & vbNewLine & vbNewLine & _
                                  "Windows Version:  " + OS_Version()
            End If
            ' The dialog is modal, so Load waits here until it is closed. After that the form
            ' still opens, showing whichever labels were filled before the exception.
            f.ShowDialog()
        End Try
    End Sub
End Class
