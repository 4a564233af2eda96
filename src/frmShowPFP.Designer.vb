<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowPFP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShowPFP))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFilePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewFitPage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewFitWidth = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewSetZoom = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom50 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom75 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom100 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom125 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom150 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom175 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuZoom200 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewSinglePage = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuviewOneColumn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewTwoColumns = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearchFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearchFindNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlToolBar = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtZoom = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalPages = New System.Windows.Forms.Label()
        Me.txtPage = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdPageDown = New System.Windows.Forms.Button()
        Me.cmdPageUp = New System.Windows.Forms.Button()
        Me.cmdZoomOut = New System.Windows.Forms.Button()
        Me.cmdZoomIn = New System.Windows.Forms.Button()
        Me.cmdFind = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdThumbnailView = New System.Windows.Forms.Button()
        Me.cmdBookmarkView = New System.Windows.Forms.Button()
        Me.cmdCollapse = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.PdfBookmarksView1 = New O2S.Components.PDFView4NET.PDFBookmarksView()
        Me.PdfDocument1 = New O2S.Components.PDFView4NET.PDFDocument(Me.components)
        Me.PdfPageView1 = New O2S.Components.PDFView4NET.PDFPageView()
        Me.lblPanel1Title = New System.Windows.Forms.Label()
        Me.PdfPageThumbnailView1 = New O2S.Components.PDFView4NET.PDFPageThumbnailView()
        Me.pnlNavigation = New System.Windows.Forms.Panel()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.pnlToolBar.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlNavigation.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.Color.White
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuSearch})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.MenuStrip1.Size = New System.Drawing.Size(671, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFilePrint, Me.ToolStripMenuItem1, Me.mnuFileClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(40, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuFilePrint
        '
        Me.mnuFilePrint.Name = "mnuFilePrint"
        Me.mnuFilePrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuFilePrint.Size = New System.Drawing.Size(152, 22)
        Me.mnuFilePrint.Text = "&Print"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(149, 6)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Size = New System.Drawing.Size(152, 22)
        Me.mnuFileClose.Text = "&Close"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewFitPage, Me.mnuViewFitWidth, Me.mnuViewSetZoom, Me.mnuViewMode})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(48, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuViewFitPage
        '
        Me.mnuViewFitPage.Name = "mnuViewFitPage"
        Me.mnuViewFitPage.Size = New System.Drawing.Size(139, 22)
        Me.mnuViewFitPage.Text = "Fit &Page"
        '
        'mnuViewFitWidth
        '
        Me.mnuViewFitWidth.Name = "mnuViewFitWidth"
        Me.mnuViewFitWidth.Size = New System.Drawing.Size(139, 22)
        Me.mnuViewFitWidth.Text = "Fit &Width"
        '
        'mnuViewSetZoom
        '
        Me.mnuViewSetZoom.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuZoom25, Me.mnuZoom50, Me.mnuZoom75, Me.mnuZoom100, Me.mnuZoom125, Me.mnuZoom150, Me.mnuZoom175, Me.mnuZoom200})
        Me.mnuViewSetZoom.Name = "mnuViewSetZoom"
        Me.mnuViewSetZoom.Size = New System.Drawing.Size(139, 22)
        Me.mnuViewSetZoom.Text = "&Set Zoom"
        '
        'mnuZoom25
        '
        Me.mnuZoom25.Name = "mnuZoom25"
        Me.mnuZoom25.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom25.Text = "25%"
        '
        'mnuZoom50
        '
        Me.mnuZoom50.Name = "mnuZoom50"
        Me.mnuZoom50.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom50.Text = "50%"
        '
        'mnuZoom75
        '
        Me.mnuZoom75.Name = "mnuZoom75"
        Me.mnuZoom75.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom75.Text = "75%"
        '
        'mnuZoom100
        '
        Me.mnuZoom100.Name = "mnuZoom100"
        Me.mnuZoom100.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom100.Text = "100%"
        '
        'mnuZoom125
        '
        Me.mnuZoom125.Name = "mnuZoom125"
        Me.mnuZoom125.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom125.Text = "125%"
        '
        'mnuZoom150
        '
        Me.mnuZoom150.Name = "mnuZoom150"
        Me.mnuZoom150.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom150.Text = "150%"
        '
        'mnuZoom175
        '
        Me.mnuZoom175.Name = "mnuZoom175"
        Me.mnuZoom175.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom175.Text = "175%"
        '
        'mnuZoom200
        '
        Me.mnuZoom200.Name = "mnuZoom200"
        Me.mnuZoom200.Size = New System.Drawing.Size(109, 22)
        Me.mnuZoom200.Text = "200%"
        '
        'mnuViewMode
        '
        Me.mnuViewMode.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewSinglePage, Me.mnuviewOneColumn, Me.mnuViewTwoColumns})
        Me.mnuViewMode.Name = "mnuViewMode"
        Me.mnuViewMode.Size = New System.Drawing.Size(139, 22)
        Me.mnuViewMode.Text = "&View Mode"
        '
        'mnuViewSinglePage
        '
        Me.mnuViewSinglePage.Name = "mnuViewSinglePage"
        Me.mnuViewSinglePage.Size = New System.Drawing.Size(154, 22)
        Me.mnuViewSinglePage.Text = "Single Page"
        '
        'mnuviewOneColumn
        '
        Me.mnuviewOneColumn.Checked = True
        Me.mnuviewOneColumn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuviewOneColumn.Name = "mnuviewOneColumn"
        Me.mnuviewOneColumn.Size = New System.Drawing.Size(154, 22)
        Me.mnuviewOneColumn.Text = "One Column"
        '
        'mnuViewTwoColumns
        '
        Me.mnuViewTwoColumns.Name = "mnuViewTwoColumns"
        Me.mnuViewTwoColumns.Size = New System.Drawing.Size(154, 22)
        Me.mnuViewTwoColumns.Text = "Two Columns"
        '
        'mnuSearch
        '
        Me.mnuSearch.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSearchFind, Me.mnuSearchFindNext})
        Me.mnuSearch.Name = "mnuSearch"
        Me.mnuSearch.Size = New System.Drawing.Size(60, 20)
        Me.mnuSearch.Text = "&Search"
        '
        'mnuSearchFind
        '
        Me.mnuSearchFind.Name = "mnuSearchFind"
        Me.mnuSearchFind.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.mnuSearchFind.Size = New System.Drawing.Size(151, 22)
        Me.mnuSearchFind.Text = "&Find"
        '
        'mnuSearchFindNext
        '
        Me.mnuSearchFindNext.Name = "mnuSearchFindNext"
        Me.mnuSearchFindNext.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.mnuSearchFindNext.Size = New System.Drawing.Size(151, 22)
        Me.mnuSearchFindNext.Text = "Find &Next"
        '
        'pnlToolBar
        '
        Me.pnlToolBar.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlToolBar.Controls.Add(Me.Label3)
        Me.pnlToolBar.Controls.Add(Me.txtZoom)
        Me.pnlToolBar.Controls.Add(Me.Label2)
        Me.pnlToolBar.Controls.Add(Me.lblTotalPages)
        Me.pnlToolBar.Controls.Add(Me.txtPage)
        Me.pnlToolBar.Controls.Add(Me.Label1)
        Me.pnlToolBar.Controls.Add(Me.cmdPageDown)
        Me.pnlToolBar.Controls.Add(Me.cmdPageUp)
        Me.pnlToolBar.Controls.Add(Me.cmdZoomOut)
        Me.pnlToolBar.Controls.Add(Me.cmdZoomIn)
        Me.pnlToolBar.Controls.Add(Me.cmdFind)
        Me.pnlToolBar.Location = New System.Drawing.Point(49, 25)
        Me.pnlToolBar.Name = "pnlToolBar"
        Me.pnlToolBar.Size = New System.Drawing.Size(572, 45)
        Me.pnlToolBar.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(372, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "%"
        '
        'txtZoom
        '
        Me.txtZoom.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtZoom.Location = New System.Drawing.Point(328, 11)
        Me.txtZoom.MaxLength = 3
        Me.txtZoom.Name = "txtZoom"
        Me.txtZoom.Size = New System.Drawing.Size(38, 22)
        Me.txtZoom.TabIndex = 9
        Me.txtZoom.Text = "100"
        Me.ToolTip1.SetToolTip(Me.txtZoom, "Zoom - 25% to 400%")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(276, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Zoom:"
        '
        'lblTotalPages
        '
        Me.lblTotalPages.AutoSize = True
        Me.lblTotalPages.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalPages.Location = New System.Drawing.Point(106, 14)
        Me.lblTotalPages.Name = "lblTotalPages"
        Me.lblTotalPages.Size = New System.Drawing.Size(43, 16)
        Me.lblTotalPages.TabIndex = 7
        Me.lblTotalPages.Text = "of 100"
        '
        'txtPage
        '
        Me.txtPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPage.Location = New System.Drawing.Point(62, 11)
        Me.txtPage.MaxLength = 4
        Me.txtPage.Name = "txtPage"
        Me.txtPage.Size = New System.Drawing.Size(38, 22)
        Me.txtPage.TabIndex = 6
        Me.txtPage.Text = "1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Page:"
        '
        'cmdPageDown
        '
        Me.cmdPageDown.FlatAppearance.BorderSize = 0
        Me.cmdPageDown.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPageDown.Image = CType(resources.GetObject("cmdPageDown.Image"), System.Drawing.Image)
        Me.cmdPageDown.Location = New System.Drawing.Point(191, 7)
        Me.cmdPageDown.Name = "cmdPageDown"
        Me.cmdPageDown.Size = New System.Drawing.Size(30, 30)
        Me.cmdPageDown.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cmdPageDown, "Page Down")
        Me.cmdPageDown.UseVisualStyleBackColor = True
        '
        'cmdPageUp
        '
        Me.cmdPageUp.FlatAppearance.BorderSize = 0
        Me.cmdPageUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPageUp.Image = CType(resources.GetObject("cmdPageUp.Image"), System.Drawing.Image)
        Me.cmdPageUp.Location = New System.Drawing.Point(155, 7)
        Me.cmdPageUp.Name = "cmdPageUp"
        Me.cmdPageUp.Size = New System.Drawing.Size(30, 30)
        Me.cmdPageUp.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cmdPageUp, "Page Up")
        Me.cmdPageUp.UseVisualStyleBackColor = True
        '
        'cmdZoomOut
        '
        Me.cmdZoomOut.FlatAppearance.BorderSize = 0
        Me.cmdZoomOut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdZoomOut.Image = CType(resources.GetObject("cmdZoomOut.Image"), System.Drawing.Image)
        Me.cmdZoomOut.Location = New System.Drawing.Point(434, 7)
        Me.cmdZoomOut.Name = "cmdZoomOut"
        Me.cmdZoomOut.Size = New System.Drawing.Size(30, 30)
        Me.cmdZoomOut.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.cmdZoomOut, "Zoom Out")
        Me.cmdZoomOut.UseVisualStyleBackColor = True
        '
        'cmdZoomIn
        '
        Me.cmdZoomIn.FlatAppearance.BorderSize = 0
        Me.cmdZoomIn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdZoomIn.Image = CType(resources.GetObject("cmdZoomIn.Image"), System.Drawing.Image)
        Me.cmdZoomIn.Location = New System.Drawing.Point(398, 7)
        Me.cmdZoomIn.Name = "cmdZoomIn"
        Me.cmdZoomIn.Size = New System.Drawing.Size(30, 30)
        Me.cmdZoomIn.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.cmdZoomIn, "Zoom In")
        Me.cmdZoomIn.UseVisualStyleBackColor = True
        '
        'cmdFind
        '
        Me.cmdFind.FlatAppearance.BorderSize = 0
        Me.cmdFind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdFind.Image = CType(resources.GetObject("cmdFind.Image"), System.Drawing.Image)
        Me.cmdFind.Location = New System.Drawing.Point(524, 7)
        Me.cmdFind.Name = "cmdFind"
        Me.cmdFind.Size = New System.Drawing.Size(30, 30)
        Me.cmdFind.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cmdFind, "Search")
        Me.cmdFind.UseVisualStyleBackColor = False
        '
        'cmdThumbnailView
        '
        Me.cmdThumbnailView.FlatAppearance.BorderSize = 0
        Me.cmdThumbnailView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdThumbnailView.Image = CType(resources.GetObject("cmdThumbnailView.Image"), System.Drawing.Image)
        Me.cmdThumbnailView.Location = New System.Drawing.Point(10, 35)
        Me.cmdThumbnailView.Name = "cmdThumbnailView"
        Me.cmdThumbnailView.Size = New System.Drawing.Size(30, 30)
        Me.cmdThumbnailView.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.cmdThumbnailView, "Thumbnail View")
        Me.cmdThumbnailView.UseVisualStyleBackColor = True
        '
        'cmdBookmarkView
        '
        Me.cmdBookmarkView.FlatAppearance.BorderSize = 0
        Me.cmdBookmarkView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdBookmarkView.Image = CType(resources.GetObject("cmdBookmarkView.Image"), System.Drawing.Image)
        Me.cmdBookmarkView.Location = New System.Drawing.Point(10, 97)
        Me.cmdBookmarkView.Name = "cmdBookmarkView"
        Me.cmdBookmarkView.Size = New System.Drawing.Size(30, 30)
        Me.cmdBookmarkView.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cmdBookmarkView, "Bookmark View")
        Me.cmdBookmarkView.UseVisualStyleBackColor = True
        '
        'cmdCollapse
        '
        Me.cmdCollapse.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdCollapse.FlatAppearance.BorderSize = 0
        Me.cmdCollapse.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdCollapse.Image = CType(resources.GetObject("cmdCollapse.Image"), System.Drawing.Image)
        Me.cmdCollapse.Location = New System.Drawing.Point(100, 12)
        Me.cmdCollapse.Name = "cmdCollapse"
        Me.cmdCollapse.Size = New System.Drawing.Size(12, 12)
        Me.cmdCollapse.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.cmdCollapse, "Collapse")
        Me.cmdCollapse.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(56, 76)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.PdfBookmarksView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmdCollapse)
        Me.SplitContainer1.Panel1.Controls.Add(Me.lblPanel1Title)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PdfPageThumbnailView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SplitContainer1.Panel2.Controls.Add(Me.PdfPageView1)
        Me.SplitContainer1.Size = New System.Drawing.Size(615, 450)
        Me.SplitContainer1.SplitterDistance = 120
        Me.SplitContainer1.TabIndex = 2
        '
        'PdfBookmarksView1
        '
        Me.PdfBookmarksView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PdfBookmarksView1.Document = Me.PdfDocument1
        Me.PdfBookmarksView1.Location = New System.Drawing.Point(0, 35)
        Me.PdfBookmarksView1.Name = "PdfBookmarksView1"
        Me.PdfBookmarksView1.PageView = Me.PdfPageView1
        Me.PdfBookmarksView1.Size = New System.Drawing.Size(120, 415)
        Me.PdfBookmarksView1.TabIndex = 6
        '
        'PdfDocument1
        '
        Me.PdfDocument1.Metadata = Nothing
        Me.PdfDocument1.PageLayout = O2S.Components.PDFView4NET.PDFPageLayout.None
        Me.PdfDocument1.PageMode = O2S.Components.PDFView4NET.PDFPageMode.None
        Me.PdfDocument1.SerialNumber = "PDFVIEW4NET-SERIAL-PLACEHOLDER"
        '
        'PdfPageView1
        '
        Me.PdfPageView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PdfPageView1.AutoScroll = True
        Me.PdfPageView1.DefaultEllipseAnnotationBorderWidth = 1.0R
        Me.PdfPageView1.DefaultInkAnnotationWidth = 1.0R
        Me.PdfPageView1.DefaultRectangleAnnotationBorderWidth = 1.0R
        Me.PdfPageView1.Document = Me.PdfDocument1
        Me.PdfPageView1.HorizontalPageSpacing = 5
        Me.PdfPageView1.Location = New System.Drawing.Point(3, 3)
        Me.PdfPageView1.Name = "PdfPageView1"
        Me.PdfPageView1.PageDisplayLayout = O2S.Components.PDFView4NET.PDFPageDisplayLayout.OneColumn
        Me.PdfPageView1.PageNumber = 0
        Me.PdfPageView1.ScrollPosition = New System.Drawing.Point(0, 0)
        Me.PdfPageView1.Size = New System.Drawing.Size(485, 447)
        Me.PdfPageView1.SubstituteFonts = Nothing
        Me.PdfPageView1.TabIndex = 0
        Me.PdfPageView1.VerticalPageSpacing = 5
        Me.PdfPageView1.WorkMode = O2S.Components.PDFView4NET.UserInteractiveWorkMode.Interact
        Me.PdfPageView1.Zoom = 100.0R
        '
        'lblPanel1Title
        '
        Me.lblPanel1Title.AutoSize = True
        Me.lblPanel1Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanel1Title.Location = New System.Drawing.Point(5, 10)
        Me.lblPanel1Title.Name = "lblPanel1Title"
        Me.lblPanel1Title.Size = New System.Drawing.Size(77, 16)
        Me.lblPanel1Title.TabIndex = 0
        Me.lblPanel1Title.Text = "Bookmarks"
        '
        'PdfPageThumbnailView1
        '
        Me.PdfPageThumbnailView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PdfPageThumbnailView1.AutoScroll = True
        Me.PdfPageThumbnailView1.Document = Me.PdfDocument1
        Me.PdfPageThumbnailView1.Location = New System.Drawing.Point(0, 35)
        Me.PdfPageThumbnailView1.Name = "PdfPageThumbnailView1"
        Me.PdfPageThumbnailView1.PageView = Me.PdfPageView1
        Me.PdfPageThumbnailView1.SelectedPages = New Integer(-1) {}
        Me.PdfPageThumbnailView1.Size = New System.Drawing.Size(120, 415)
        Me.PdfPageThumbnailView1.TabIndex = 2
        Me.PdfPageThumbnailView1.Visible = False
        '
        'pnlNavigation
        '
        Me.pnlNavigation.Controls.Add(Me.cmdBookmarkView)
        Me.pnlNavigation.Controls.Add(Me.cmdThumbnailView)
        Me.pnlNavigation.Location = New System.Drawing.Point(0, 76)
        Me.pnlNavigation.Name = "pnlNavigation"
        Me.pnlNavigation.Size = New System.Drawing.Size(50, 240)
        Me.pnlNavigation.TabIndex = 3
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.UseEXDialog = True
        '
        'frmShowPFP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(671, 525)
        Me.Controls.Add(Me.pnlNavigation)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.pnlToolBar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(640, 480)
        Me.Name = "frmShowPFP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmShowPFP"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.pnlToolBar.ResumeLayout(False)
        Me.pnlToolBar.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlNavigation.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlToolBar As System.Windows.Forms.Panel
    Friend WithEvents mnuFilePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdFind As System.Windows.Forms.Button
    Friend WithEvents cmdZoomIn As System.Windows.Forms.Button
    Friend WithEvents cmdZoomOut As System.Windows.Forms.Button
    Friend WithEvents cmdPageUp As System.Windows.Forms.Button
    Friend WithEvents cmdPageDown As System.Windows.Forms.Button
    Friend WithEvents txtPage As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTotalPages As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtZoom As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents PdfDocument1 As O2S.Components.PDFView4NET.PDFDocument
    Friend WithEvents PdfPageView1 As O2S.Components.PDFView4NET.PDFPageView
    Friend WithEvents pnlNavigation As System.Windows.Forms.Panel
    Friend WithEvents cmdThumbnailView As System.Windows.Forms.Button
    Friend WithEvents cmdBookmarkView As System.Windows.Forms.Button
    Friend WithEvents lblPanel1Title As System.Windows.Forms.Label
    Friend WithEvents PdfPageThumbnailView1 As O2S.Components.PDFView4NET.PDFPageThumbnailView
    Friend WithEvents cmdCollapse As System.Windows.Forms.Button
    Friend WithEvents mnuSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSearchFindNext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PdfBookmarksView1 As O2S.Components.PDFView4NET.PDFBookmarksView
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewFitPage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewFitWidth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewSetZoom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom125 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom150 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom175 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuZoom200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewSinglePage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuviewOneColumn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewTwoColumns As System.Windows.Forms.ToolStripMenuItem
End Class
