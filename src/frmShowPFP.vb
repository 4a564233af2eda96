' Displays a PDF embedded in the assembly in a viewer window, with page navigation, zoom, layout
' choices, text search and printing. The viewer controls work on PdfDocument1, while a second
' handle, pdfFile, is opened from the resource stream at load and serves printing. Search state
' lives in four fields shared by BeginSearch and the Find Next handler. BeginSearch must run
' first, because it sets the text, page and result collection that Find Next continues from.
' Failures in load, search and print open an error report form with a per-operation code, the
' Windows version, and the stack trace when one exists.
Imports System.IO
Imports System.Drawing.Printing
Imports O2S.Components.PDFView4NET
Imports O2S.Components.PDFView4NET.Text

Public Class frmShowPFP
    ''' <summary>
    ''' strFind holds the last search text, and an empty string means no search is active.
    ''' iCtrPageNumber is the zero-based page of the current results, and iCtrSearchResults indexes
    ''' into colSearchResults.
    ''' </summary>
    Dim strFind As String = ""
    Dim iCtrPageNumber As Integer = 0
    Dim iCtrSearchResults As Integer = 0
    ''' <summary>
    ''' Nothing also means there is no current result to step through, and Find Next then only
    ''' clears the highlight.
    ''' </summary>
    Dim colSearchResults As PDFSearchTextResultCollection = Nothing

    Private Sub mnuFileClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        ' Hides the form rather than closing it, so the loaded document and the view state remain
        ' if the form is shown again.
        Me.Visible = False
    End Sub

    Private Sub frmShowPFP_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Visible = False

        ' The close is not cancelled, so the document is closed after the form is hidden, and
        ' DoEvents then lets pending window messages run.
        PdfDocument1.Close()

        Application.DoEvents()
    End Sub

    Private Sub frmShowPFP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Print is enabled or disabled from the document's permissions only when a security
            ' manager exists; otherwise the menu item keeps its designer state.
            If IsNothing(PdfDocument1.SecurityManager) = False Then

                If PdfDocument1.SecurityManager.AllowPrint = True Then
                    mnuFilePrint.Enabled = True
                Else
                    mnuFilePrint.Enabled = False
                End If

            End If


            PdfPageView1.Focus()

            'Open the file from the assembly and the resource name
            Dim theStream As Stream = Me.GetType().Assembly.GetManifestResourceStream(modMain.PFPresName)


            ' The resource named by modMain.PFPresName is opened here as the separate handle that
            ' the print path uses.
            pdfFile = O2S.Components.PDFRender4NET.PDFFile.Open(theStream)
            pdfFile.SerialNumber = "PDFVIEW4NET-SERIAL-PLACEHOLDER"

            PdfBookmarksView1.CollapseAll()

        Catch ex As Exception
            Dim f As New frmErrorReport

            ' The stack trace is appended only when present; GT069 marks failures during load.
            If ex.StackTrace <> Nothing Then
                f.txtError.Text = "Code:  GT069" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                f.txtError.Text = "Code:  GT069" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version()
            End If
            f.ShowDialog()
        End Try
    End Sub

#Region "ToolBar and Navigation Pane--------------------------------------------------"

    'This routine sets the txtPage textbox to the current page number.
    Private Sub PdfPageView1_PageNumberChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PdfPageView1.PageNumberChanged
        ' PageNumber is zero-based while the box shows one-based numbers, so page index 0 displays
        ' as 1.
        txtPage.Text = PdfPageView1.PageNumber + 1
    End Sub

    'This routine changes view to the previous page.
    Private Sub cmdPageUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPageUp.Click
        PdfPageView1.GoToPrevPage()
    End Sub

    'This routine changes view to the next page.
    Private Sub cmdPageDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPageDown.Click
        PdfPageView1.GoToNextPage()
    End Sub

    'This routine determines whether a digit is entered on the keypress event for the txtPage text box.
    Private Sub txtPage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtPage.KeyPress
        ' Only digits and control keys such as Backspace get through; any other key is swallowed
        ' by setting Handled.
        If (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) = False Then
            e.Handled = True
        End If
    End Sub

    'This routine determines the value in the txtPage text box is a valid number and contains a valid page number.
    Private Sub txtPage_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPage.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Val gives 0 for an empty box, which fails the range check. For example, 12 with
            ' TotalPages of 30 passes and sets PageNumber to 11, while 0 or 31 shows the message
            ' and leaves the page unchanged.
            If (Val(txtPage.Text) >= 1 And Val(txtPage.Text) <= TotalPages) = True Then
                PdfPageView1.PageNumber = Val(txtPage.Text) - 1
            Else
                MessageBox.Show("Invalid Page Number.  You must enter a valid page number.  A valid page number is any number between 1 and " & TotalPages & ".  Please enter a valid page number and try again.", "Invalid Page Number", MessageBoxButtons.OK)
            End If
        End If
    End Sub

    'This routine handles when the text box loses focus.
    Private Sub txtPage_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPage.LostFocus
    End Sub

    'This routine closes the split pane control.
    Private Sub cmdCollapse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCollapse.Click
        ' The thumbnail and bookmark buttons reopen the pane after it is collapsed here.
        SplitContainer1.Panel1Collapsed = True
    End Sub

    'This routine changes the navigation pane to display thumbnails.
    Private Sub cmdThumbnailView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdThumbnailView.Click
        ' Only one of the two navigation views is visible at a time, and the title label follows
        ' whichever is shown.
        PdfBookmarksView1.Visible = False
        PdfPageThumbnailView1.Visible = True
        lblPanel1Title.Text = "Thumbnails"

        SplitContainer1.Panel1Collapsed = False
    End Sub

    'This routine changes the navigation pane to display bookmarks.
    Private Sub cmdBookmarkView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBookmarkView.Click
        PdfBookmarksView1.Visible = True
        PdfPageThumbnailView1.Visible = False
        lblPanel1Title.Text = "Bookmarks"

        SplitContainer1.Panel1Collapsed = False
    End Sub

    'This routine checks the key press on the zoom text box to ensure only digits are entered.
    Private Sub txtZoom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtZoom.KeyPress
        If (Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar)) = False Then
            e.Handled = True
        End If
    End Sub

    'This routine checks if the enter key was pressed and if so, updates the zoom percent in the PDF pageview control.
    Private Sub txtZoom_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtZoom.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Accepts 25 to 400 inclusive, the same limits the zoom buttons clamp to; values
            ' outside that range leave the zoom unchanged.
            If (Val(txtZoom.Text) >= 25 And Val(txtZoom.Text) <= 400) = True Then
                PdfPageView1.Zoom = Val(txtZoom.Text)
            Else
                MessageBox.Show("Invalid Zoom.  You must enter a valid zoom.  A valid zoom number is any number between 25 and 400.  Please enter a valid zoom number and try again.", "Invalid Zoom Number", MessageBoxButtons.OK)
            End If
        End If


    End Sub

    'This routine increases the zoom of the page view when the zoom in button is pressed.
    Private Sub cmdZoomIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdZoomIn.Click
        ' Steps up by 25 and clamps at 400, so 390 becomes 400 rather than 415. The box is then
        ' synced to the zoom the view actually holds.
        If (PdfPageView1.Zoom + 25.0) >= 400 Then
            PdfPageView1.Zoom = 400
        Else
            PdfPageView1.Zoom = PdfPageView1.Zoom + 25.0
        End If

        txtZoom.Text = PdfPageView1.Zoom
    End Sub

    'This routine decreases the zoom of the page view when the zoom out button is pressed.
    Private Sub cmdZoomOut_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdZoomOut.Click
        ' Steps down by 25 and clamps at 25, so 40 becomes 25 rather than 15, and 50 also lands on
        ' 25.
        If (PdfPageView1.Zoom - 25.0) <= 25.0 Then
            PdfPageView1.Zoom = 25
        Else
            PdfPageView1.Zoom = PdfPageView1.Zoom - 25.0
        End If

        txtZoom.Text = PdfPageView1.Zoom
    End Sub

#End Region

#Region "Search------------------------------------------------------------------------"

    ''' <summary>
    ''' The menu item and the toolbar button both start a fresh search through BeginSearch.
    ''' </summary>
    Private Sub mnuSearchFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearchFind.Click
        BeginSearch()
    End Sub

    Private Sub cmdFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFind.Click
        BeginSearch()
    End Sub

    Private Sub BeginSearch()
        Try
            ' The prompt is prefilled with the last search text. An empty reply, which InputBox
            ' also returns on Cancel, leaves the previous search state untouched.
            Dim r As String = InputBox("What would you like to search for?", "Search", strFind)

            If r = "" Then Exit Sub
            strFind = r

            ' A new search always restarts from the first page and removes the highlight left by
            ' the previous search.
            PdfPageView1.ClearSearch()
            iCtrPageNumber = 0
            colSearchResults = PdfDocument1.Pages(iCtrPageNumber).SearchText(r)

            ' Pages are tried in order until one returns a result collection, and a Nothing result
            ' counts as no match on that page. Running past the last page resets all search state
            ' and disables Find Next. For example, a first match on the third page leaves
            ' iCtrPageNumber at 2.
            Do Until IsNothing(colSearchResults) = False
                iCtrPageNumber = iCtrPageNumber + 1

                If iCtrPageNumber >= PdfDocument1.Pages.Count Then
                    MessageBox.Show("Document does not contain specified text.")
                    colSearchResults = Nothing
                    mnuSearchFindNext.Enabled = False
                    strFind = ""
                    Exit Sub
                Else
                    colSearchResults = PdfDocument1.Pages(iCtrPageNumber).SearchText(r)
                End If
            Loop

            ' Shows the page that holds the match and highlights its first result, index 0.
            iCtrSearchResults = 0
            If IsNothing(colSearchResults) = False Then
                PdfPageView1.PageNumber = iCtrPageNumber
                PdfPageView1.HighlightSearchResult(colSearchResults(iCtrSearchResults))
                mnuSearchFindNext.Enabled = True
            End If

        Catch ex As Exception
            Dim f As New frmErrorReport

            ' GT067 marks search failures.
            If ex.StackTrace <> Nothing Then
                f.txtError.Text = "Code:  GT067" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                f.txtError.Text = "Code:  GT067" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version()
            End If
            f.ShowDialog()
        End Try
    End Sub

    Private Sub mnuSearchFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSearchFindNext.Click
        Try
            ' Find Next depends on the state left by BeginSearch or by an earlier Find Next.
            PdfPageView1.ClearSearch()
            If IsNothing(colSearchResults) = False Then
                ' Moves to the next result on the same page. Once the index passes the page's last
                ' result, the scan continues from the following page.
                iCtrSearchResults = iCtrSearchResults + 1

                If iCtrSearchResults >= colSearchResults.Count Then
                    iCtrPageNumber = iCtrPageNumber + 1

                    If iCtrPageNumber < PdfDocument1.Pages.Count Then
                        colSearchResults = PdfDocument1.Pages(iCtrPageNumber).SearchText(strFind)

                        ' Uses the same forward scan as BeginSearch with the stored text. Reaching
                        ' the end clears strFind, so the Search menu then disables Find Next.
                        Do Until IsNothing(colSearchResults) = False
                            iCtrPageNumber = iCtrPageNumber + 1
                            If iCtrPageNumber >= PdfDocument1.Pages.Count Then
                                MessageBox.Show("Search has reached the end of document.")
                                colSearchResults = Nothing
                                mnuSearchFindNext.Enabled = False
                                strFind = ""
                                Exit Sub
                            Else
                                colSearchResults = PdfDocument1.Pages(iCtrPageNumber).SearchText(strFind)
                            End If
                        Loop
                    Else
                        ' Reached when the current page was already the last one.
                        MessageBox.Show("Search has reached the end of document.")
                        mnuSearchFindNext.Enabled = False
                        strFind = ""
                        colSearchResults = Nothing
                        Exit Sub
                    End If

                    If iCtrPageNumber < PdfDocument1.Pages.Count Then
                        PdfPageView1.PageNumber = iCtrPageNumber
                    End If
                    ' Results on the newly found page start from index 0.
                    iCtrSearchResults = 0
                End If
                If IsNothing(colSearchResults) = False Then
                    PdfPageView1.HighlightSearchResult(colSearchResults(iCtrSearchResults))
                    mnuSearchFindNext.Enabled = True
                End If
            End If
        Catch ex As Exception
            Dim f As New frmErrorReport

            If ex.StackTrace <> Nothing Then
                ' GT068 marks failures while stepping to the next result.
                f.txtError.Text = "Code:  GT068" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                f.txtError.Text = "Code:  GT068" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version()
            End If
            f.ShowDialog()
        End Try
    End Sub

    Private Sub mnuSearch_DropDownOpening(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSearch.DropDownOpening
        ' Find Next is available exactly when a search text is stored, and the end-of-document
        ' paths reset that text to empty.
        If strFind.Length = 0 Then
            mnuSearchFindNext.Enabled = False
        Else
            mnuSearchFindNext.Enabled = True
        End If
    End Sub

#End Region

#Region "Printing----------------------------------------------------------------------"

    ''' <summary>
    ''' This handle is separate from PdfDocument1. It is opened in Load from the embedded resource
    ''' and read by each print handler.
    ''' </summary>
    Private pdfFile As O2S.Components.PDFRender4NET.PDFFile
    ''' <summary>
    ''' Zero-based index of the next page to print. BeginPrint resets it, PrintPage advances it, and
    ''' QueryPageSettings reads it, so each page gets its paper size before it is drawn.
    ''' </summary>
    Private currentPage As Integer

    Private Sub PrintDocument1_BeginPrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        currentPage = 0
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' A ratio above 1 means landscape and below 1 means portrait, for both the PDF page and
        ' the paper. PageBounds is in hundredths of an inch and is scaled by 72/100 to points, so
        ' 850 becomes 612.
        Dim pageSize As SizeF = pdfFile.GetPageSize(currentPage)
        Dim pageRate As Single = pageSize.Width / pageSize.Height
        Dim marginRate As Single = e.PageBounds.Width / e.PageBounds.Height
        Dim paperWidth As Single = 72 * e.PageBounds.Width / 100
        Dim paperHeight As Single = 72 * e.PageBounds.Height / 100

        'rotation
        If pageRate > 1 And marginRate < 1 Then
            ' For a landscape page on portrait paper, shifts the origin by the paper width and
            ' turns the drawing a quarter turn, so the wide page runs along the tall paper.
            e.Graphics.TranslateTransform(paperWidth, 0, System.Drawing.Drawing2D.MatrixOrder.Prepend)
            e.Graphics.RotateTransform(90)
        End If
        If pageRate < 1 And marginRate > 1 Then
            ' The reverse case is a portrait page on landscape paper: shifts the origin by the
            ' paper height and turns a quarter turn the other way.
            e.Graphics.TranslateTransform(0, paperHeight, System.Drawing.Drawing2D.MatrixOrder.Prepend)
            e.Graphics.RotateTransform(-90)
        End If

        pdfFile.RenderPage(currentPage, e.Graphics, 0, 0)
        currentPage += 1

        ' Printing continues while pages remain. For a three-page file, the third call sets
        ' currentPage to 3 and stops.
        e.HasMorePages = (currentPage < pdfFile.PageCount)
    End Sub

    Private Sub PrintDocument1_QueryPageSettings(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles PrintDocument1.QueryPageSettings
        Dim pageSize As SizeF
        pageSize = Me.pdfFile.GetPageSize(currentPage)

        e.PageSettings.PaperSize = New PaperSize
        ' PDF sizes are in points, 72 per inch, while PaperSize takes hundredths of an inch, so a
        ' 612 by 792 page asks for 850 by 1100 paper.
        e.PageSettings.PaperSize.Width = 100 * pageSize.Width / 72
        e.PageSettings.PaperSize.Height = 100 * pageSize.Height / 72
    End Sub

    Private Sub mnuFilePrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFilePrint.Click
        Try


            PrintDialog1.AllowSomePages = True

            If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' The dialog's printer settings, including any chosen page range, are handed to
                ' the library's own print routine for pdfFile.
                Dim printSettings As O2S.Components.PDFRender4NET.Printing.PDFPrintSettings = New O2S.Components.PDFRender4NET.Printing.PDFPrintSettings(PrintDialog1.PrinterSettings)

                pdfFile.Print(printSettings)

            End If
        Catch ex As Exception
            Dim f As New frmErrorReport

            If ex.StackTrace <> Nothing Then
                ' GT070 marks printing failures.
                f.txtError.Text = "Code:  GT070" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version() & vbCrLf & vbCrLf & ex.StackTrace
            Else
                f.txtError.Text = "Code:  GT070" & vbCrLf & ex.Message & vbCrLf & vbCrLf & "Windows Version:  " & modMain.OS_Version()
            End If
            f.ShowDialog()
        End Try
    End Sub

#End Region

#Region "View  -----------------------------------------------------------------------"

    Private Sub mnuViewFitPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFitPage.Click
        ' The fit modes compute their own zoom, so the box is refreshed from the view afterwards.
        PdfPageView1.ZoomMode = PDFZoomMode.FitPage
        txtZoom.Text = PdfPageView1.Zoom
    End Sub

    Private Sub mnuViewFitWidth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewFitWidth.Click
        PdfPageView1.ZoomMode = PDFZoomMode.FitWidth
        txtZoom.Text = PdfPageView1.Zoom
    End Sub

    Private Sub mnuZoom25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom25.Click
        ' Each preset sets the view and the box to the same value, and every preset lies within
        ' the 25 to 400 range the box accepts.
        PdfPageView1.Zoom = 25
        txtZoom.Text = 25
    End Sub

    Private Sub mnuZoom50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom50.Click
        PdfPageView1.Zoom = 50
        txtZoom.Text = 50
    End Sub

    Private Sub mnuZoom75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom75.Click
        PdfPageView1.Zoom = 75
        txtZoom.Text = 75
    End Sub

    Private Sub mnuZoom100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom100.Click
        PdfPageView1.Zoom = 100
        txtZoom.Text = 100
    End Sub

    Private Sub mnuZoom125_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom125.Click
        PdfPageView1.Zoom = 125
        txtZoom.Text = 125
    End Sub

    Private Sub mnuZoom150_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom150.Click
        PdfPageView1.Zoom = 150
        txtZoom.Text = 150
    End Sub

    Private Sub mnuZoom175_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom175.Click
        PdfPageView1.Zoom = 175
        txtZoom.Text = 175
    End Sub

    Private Sub mnuZoom200_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuZoom200.Click
        PdfPageView1.Zoom = 200
        txtZoom.Text = 200
    End Sub

    Private Sub mnuViewSinglePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuViewSinglePage.Click
        ' The three layout items act as radio choices: one is checked and the others are cleared
        ' before ModifyPageView reads them.
        mnuViewSinglePage.Checked = True
        mnuviewOneColumn.Checked = False
        mnuViewTwoColumns.Checked = False

        ModifyPageView()
    End Sub

    Private Sub mnuviewOneColumn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuviewOneColumn.Click
        mnuViewSinglePage.Checked = False
        mnuviewOneColumn.Checked = True
        mnuViewTwoColumns.Checked = False

        ModifyPageView()
    End Sub

    Private Sub mnuViewTwoColumns_Click(sender As Object, e As EventArgs) Handles mnuViewTwoColumns.Click
        mnuViewSinglePage.Checked = False
        mnuviewOneColumn.Checked = False
        mnuViewTwoColumns.Checked = True

        ModifyPageView()
    End Sub

    Private Sub ModifyPageView()
        ' The first checked item wins, and with none checked the layout stays as it is.
        If mnuViewSinglePage.Checked = True Then
            PdfPageView1.PageDisplayLayout = PDFPageDisplayLayout.SinglePage
        ElseIf mnuviewOneColumn.Checked = True Then
            PdfPageView1.PageDisplayLayout = PDFPageDisplayLayout.OneColumn
        ElseIf mnuViewTwoColumns.Checked = True Then
            PdfPageView1.PageDisplayLayout = PDFPageDisplayLayout.TwoColumns
        End If
    End Sub

    Private Sub PdfBookmarksView1_Click(sender As Object, e As EventArgs) Handles PdfBookmarksView1.Click
        Try
            ' Runs the selected bookmark's action against the page view. Any exception, such as
            ' the one from having no bookmark selected, is ignored, so such a click does nothing.
            PdfBookmarksView1.SelectedBookmark.Execute(PdfPageView1)
        Catch ex As Exception

        End Try

    End Sub

#End Region


End Class
