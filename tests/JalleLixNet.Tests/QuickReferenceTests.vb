Imports System.Reflection

''' <summary>
''' The quick reference guide (4 pages, a bookmark each) opened with LoadPDF as the main menu does.
''' </summary>
Public Class QuickReferenceTests
    ''' <summary>
    ''' Drives the quick reference viewer as a user would: each test opens the four-page guide
    ''' through LoadPDF, takes the newest frmShowPFP, clicks its buttons and menus or types into its
    ''' boxes, then checks page, zoom, layout, search and pane state and closes the window. Enter
    ''' fakes a typed value plus the Enter key, and Typing builds the handler that Answering calls
    ''' for each dialog a click opens, so search prompts and messages never block a test.
    ''' </summary>
    Private Function OpenGuide() As frmShowPFP
        LoadPDF(QuickReference)
        Return Application.OpenForms.OfType(Of frmShowPFP)().Last()
    End Function

    ' Types the text into the box and presses Enter.
    Private Sub Enter(ByVal txt As TextBox, ByVal strText As String)
        txt.Text = strText
        ' OnKeyUp is protected, so reflection reaches it; invoking it runs the box's KeyUp
        ' handlers with Keys.Enter.
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(txt, {New KeyEventArgs(Keys.Enter)})
    End Sub

    ' Answers the search box with strText and OK; closes any other dialog.
    Private Function Typing(ByVal strText As String) As Action(Of Form)
        ' Answering records each dialog's texts before calling this handler, so dialogs it closes
        ' unanswered still appear in the returned list.
        Return Sub(frm)
                   ' Closing any dialog not titled Search ends its modal loop, which lets the
                   ' click under test return.
                   If frm.Text <> "Search" Then frm.Close() : Exit Sub
                   frm.Controls.OfType(Of TextBox)().First().Text = strText
                   frm.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub OpensOnFirstPageAndPagesThrough()
        Dim frm As frmShowPFP = OpenGuide()
        Assert.Equal(4, TotalPages)
        Assert.Equal("of 4", frm.lblTotalPages.Text)
        Assert.Equal("1", frm.txtPage.Text)
        ' Each Page Down or Page Up click moves exactly one page: 1, 2, 3, then back to 2.
        frm.cmdPageDown.PerformClick()
        frm.cmdPageDown.PerformClick()
        Assert.Equal("3", frm.txtPage.Text)
        frm.cmdPageUp.PerformClick()
        Assert.Equal("2", frm.txtPage.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TypedPageNumberGoesThereOrIsRefused()
        Dim frm As frmShowPFP = OpenGuide()
        Enter(frm.txtPage, "4")
        ' PageNumber counts from zero, so typing 4 shows index 3.
        Assert.Equal(3, frm.PdfPageView1.PageNumber)
        ' 0 and 5 fall outside 1 to 4 and the empty string is no number; each must give exactly
        ' one dialog and leave the view on index 3.
        For Each strPage As String In {"0", "5", ""}
            Dim lstSeen As List(Of String) = Answering(Sub() Enter(frm.txtPage, strPage))
            Assert.StartsWith("Invalid Page Number", Assert.Single(lstSeen))
        Next
        Assert.Equal(3, frm.PdfPageView1.PageNumber)
        frm.Close()
    End Sub

    <Fact>
    Public Sub ZoomStepsTypedMenuFitsAndLayouts()
        Dim frm As frmShowPFP = OpenGuide()
        frm.cmdZoomIn.PerformClick()
        Assert.Equal("125", frm.txtZoom.Text)
        frm.mnuZoom50.PerformClick()
        ' From the 50 menu setting, two Zoom Out clicks must land on 25.
        frm.cmdZoomOut.PerformClick()
        frm.cmdZoomOut.PerformClick()
        Assert.Equal(25.0, frm.PdfPageView1.Zoom)
        Assert.Equal("25", frm.txtZoom.Text)
        Enter(frm.txtZoom, "390")
        ' Zoom In from a typed 390 must stop at 400 rather than step past it; a typed 401 is then
        ' refused and 400 kept.
        frm.cmdZoomIn.PerformClick()
        Assert.Equal("400", frm.txtZoom.Text)
        Assert.StartsWith("Invalid Zoom", Assert.Single(Answering(Sub() Enter(frm.txtZoom, "401"))))
        Assert.Equal(400.0, frm.PdfPageView1.Zoom)

        frm.mnuViewFitWidth.PerformClick()
        ' The fit zooms are computed by the viewer, so only their match with the box and their
        ' order are checked: fitting the page must zoom out further than fitting the width.
        Dim dblWidth As Double = frm.PdfPageView1.Zoom
        Assert.Equal(CStr(dblWidth), frm.txtZoom.Text)
        frm.mnuViewFitPage.PerformClick()
        Assert.Equal(CStr(frm.PdfPageView1.Zoom), frm.txtZoom.Text)
        Assert.True(frm.PdfPageView1.Zoom < dblWidth)

        frm.mnuViewTwoColumns.PerformClick()
        Assert.Equal(O2S.Components.PDFView4NET.PDFPageDisplayLayout.TwoColumns, frm.PdfPageView1.PageDisplayLayout)
        Assert.False(frm.mnuviewOneColumn.Checked)
        frm.mnuViewSinglePage.PerformClick()
        Assert.Equal(O2S.Components.PDFView4NET.PDFPageDisplayLayout.SinglePage, frm.PdfPageView1.PageDisplayLayout)
        frm.mnuviewOneColumn.PerformClick()
        Assert.Equal(O2S.Components.PDFView4NET.PDFPageDisplayLayout.OneColumn, frm.PdfPageView1.PageDisplayLayout)
        frm.Close()
    End Sub

    <Fact>
    Public Sub FindGoesToTheWordAndFindNextToTheNextUntilTheEnd()
        Dim frm As frmShowPFP = OpenGuide()
        ' cmdFind and the Search menu item both open the Search dialog; 'hint' is first found on
        ' page 2.
        Answering(Sub() frm.cmdFind.PerformClick(), Typing("hint"))
        Assert.Equal("2", frm.txtPage.Text)

        ' "help" stands once on page 1 and twice on page 3.
        Answering(Sub() frm.mnuSearchFind.PerformClick(), Typing("help"))
        Assert.Equal("1", frm.txtPage.Text)
        ' Find Next walks the hits in order, and one click past the last hit gives a single
        ' message and disables Find Next.
        frm.mnuSearchFindNext.PerformClick()
        Assert.Equal("3", frm.txtPage.Text)
        frm.mnuSearchFindNext.PerformClick()
        Assert.Equal("3", frm.txtPage.Text)
        ' The end is told in a message box (its text is drawn, not held in a control).
        Assert.Single(Answering(Sub() frm.mnuSearchFindNext.PerformClick()))
        Assert.False(frm.mnuSearchFindNext.Enabled)
        frm.Close()
    End Sub

    <Fact>
    Public Sub AbsentWordIsReportedAndCancelOrEmptyChangesNothing()
        Dim frm As frmShowPFP = OpenGuide()
        ' Both the Search dialog and the not-found message are counted, hence 2.
        Dim lstSeen As List(Of String) = Answering(Sub() frm.cmdFind.PerformClick(), Typing("zebra"))
        Assert.Equal(2, lstSeen.Count)
        Assert.False(frm.mnuSearchFindNext.Enabled)
        Assert.Equal("1", frm.txtPage.Text)

        ' After a search on page 2, Cancel and an empty entry leave it going on.
        Answering(Sub() frm.cmdFind.PerformClick(), Typing("section"))
        ' With no handler, Answering just closes the Search dialog, which acts as Cancel.
        Answering(Sub() frm.cmdFind.PerformClick())
        Answering(Sub() frm.cmdFind.PerformClick(), Typing(""))
        Assert.Equal("2", frm.txtPage.Text)
        Assert.True(frm.mnuSearchFindNext.Enabled)
        ' The 'section' search is kept, and its next hit is also on page 2.
        frm.mnuSearchFindNext.PerformClick()
        Assert.Equal("2", frm.txtPage.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub NavigationPaneSwitchesCollapsesAndBookmarksGoToTheirPage()
        Dim frm As frmShowPFP = OpenGuide()
        frm.cmdThumbnailView.PerformClick()
        Assert.True(frm.PdfPageThumbnailView1.Visible)
        Assert.False(frm.PdfBookmarksView1.Visible)
        Assert.Equal("Thumbnails", frm.lblPanel1Title.Text)
        frm.cmdCollapse.PerformClick()
        Assert.True(frm.SplitContainer1.Panel1Collapsed)
        frm.cmdBookmarkView.PerformClick()
        Assert.False(frm.SplitContainer1.Panel1Collapsed)
        Assert.True(frm.PdfBookmarksView1.Visible)
        Assert.Equal("Bookmarks", frm.lblPanel1Title.Text)

        Assert.Equal(4, frm.PdfBookmarksView1.Nodes.Count)
        ' The pointer is put on the third bookmark, then it is clicked.
        Cursor.Position = frm.PdfBookmarksView1.PointToScreen(frm.PdfBookmarksView1.Nodes(2).Bounds.Location + New Drawing.Size(5, 5))
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm.PdfBookmarksView1, {EventArgs.Empty})
        Assert.Equal("3", frm.txtPage.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub FileCloseHidesAndClosingClosesTheDocument()
        Dim frm As frmShowPFP = OpenGuide()
        ' File Close only hides the window; the document keeps its 4 pages until the form is
        ' closed, which empties it.
        frm.mnuFileClose.PerformClick()
        Assert.False(frm.Visible)
        Assert.Equal(4, frm.PdfDocument1.PageCount)
        frm.Close()
        Assert.Equal(0, frm.PdfDocument1.PageCount)
    End Sub

    <Fact>
    Public Sub PrintWithNoPrinterShowsTheReport()
        Dim frm As frmShowPFP = OpenGuide()
        Dim lstSeen As List(Of String) = Answering(Sub() frm.mnuFilePrint.PerformClick(),
                                                   Sub(dlg)
                                                       ' The Print dialog gets OK and any other dialog is
                                                       ' closed; the second dialog seen is the report that
                                                       ' must carry the code.
                                                       If dlg.Text = "Print" Then dlg.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick() Else dlg.Close()
                                                   End Sub)
        Assert.Equal(2, lstSeen.Count)
        Assert.Contains("Code:  GT070", lstSeen(1))
        frm.Close()
    End Sub
End Class
