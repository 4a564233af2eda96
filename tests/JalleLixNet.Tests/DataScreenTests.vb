Public Class DataScreenTests
    <Fact>
    Public Sub DisplayOptionsShowsAndSavesZoom()
        FreshFiles()
        Query("Security.mdb", "UPDATE tblDisplayOptions SET ZoomFactor = '140'")
        Dim frm As New frmDisplayOptions
        frm.Show()
        Assert.Equal("140", frm.cboZoom.Text)
        frm.cboZoom.SelectedIndex = 5
        frm.cmdClose.PerformClick()
        frm.Close()
        Assert.Equal("200", Query("Security.mdb", "SELECT ZoomFactor FROM tblDisplayOptions"))
    End Sub
End Class

Public Class ReportCardTests
    <Fact>
    Public Sub CollectionCardShowsSectionsBadgesAndTotals()
        FreshFiles()
        Query("GalbelioCollection0125.mdb", "UPDATE tblSystem SET tblBank4 = 2, tblBank4Correct = 1, tblBank5 = 1, tblBank5Correct = 1")
        Dim frm As New frmReportCard
        frm.Show()
        Assert.Equal("1/2", frm.lblTbl04Score.Text)
        Assert.Equal("50%", frm.lblTbl04Grade.Text)
        Assert.True(frm.picTbl04.Visible)
        Assert.NotNull(frm.picTbl04.Image)
        Assert.False(frm.picTbl05.Visible)
        Assert.Equal("1/2", frm.lblTaxTotal.Text)
        Assert.Equal("Not Bad!", frm.lblComment.Text)
        frm.Close()
    End Sub
End Class
