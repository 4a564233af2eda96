' Stand-in for O2S.Components.PDFView4NET, a PDF viewer that cannot be had here; it is not rebuilt.
' Only the types and members frmShowPFP and its designer use. The document hands on to PdfPig for
' its pages, their sizes, their text and its bookmarks; the views are plain WinForms controls that
' show the current page's number and size at the zoom instead of a rendered page.
Imports System.ComponentModel
Imports System.IO
Imports UglyToad.PdfPig.Outline

Namespace Global.O2S.Components.PDFView4NET

    Public Enum PDFPageLayout
        None
    End Enum

    Public Enum PDFPageMode
        None
    End Enum

    Public Enum PDFPageDisplayLayout
        SinglePage
        OneColumn
        TwoColumns
    End Enum

    Public Enum PDFZoomMode
        Custom
        FitWidth
        FitPage
    End Enum

    Public Enum UserInteractiveWorkMode
        Interact
    End Enum

    ''' <summary>
    ''' A page: its zero-based number, its size in points and its text, as PdfPig read them.
    ''' </summary>
    Public Class PDFPage
        Public ReadOnly Property PageNumber As Integer
        Public ReadOnly Property Width As Double
        Public ReadOnly Property Height As Double
        Friend ReadOnly strText As String

        Friend Sub New(ByVal intPage As Integer, ByVal dblWidth As Double, ByVal dblHeight As Double, ByVal strPageText As String)
            PageNumber = intPage
            Width = dblWidth
            Height = dblHeight
            strText = strPageText
        End Sub

        ''' <summary>
        ''' Each place the text stands on the page, ignoring case; Nothing when it stands nowhere.
        ''' </summary>
        Public Function SearchText(ByVal text As String) As Text.PDFSearchTextResultCollection
            Dim results As New Text.PDFSearchTextResultCollection
            Dim intAt As Integer = strText.IndexOf(text, StringComparison.CurrentCultureIgnoreCase)
            Do While intAt >= 0 And text.Length > 0
                results.Add(New Text.PDFSearchTextResult(PageNumber, strText.Substring(intAt, text.Length)))
                intAt = strText.IndexOf(text, intAt + text.Length, StringComparison.CurrentCultureIgnoreCase)
            Loop
            If results.Count = 0 Then Return Nothing
            Return results
        End Function
    End Class

    ''' <summary>
    ''' A bookmark: its title, the zero-based page it goes to (-1 for none) and the bookmarks under it.
    ''' </summary>
    Public Class PDFBookmark
        Public ReadOnly Property Title As String
        Public ReadOnly Property PageNumber As Integer
        Public ReadOnly Property Bookmarks As New List(Of PDFBookmark)

        Friend Sub New(ByVal node As BookmarkNode)
            Title = node.Title
            PageNumber = If(TypeOf node Is DocumentBookmarkNode, CType(node, DocumentBookmarkNode).PageNumber - 1, -1)
            For Each child As BookmarkNode In node.Children
                Bookmarks.Add(New PDFBookmark(child))
            Next
        End Sub

        Public Sub Execute(ByVal view As PDFPageView)
            If PageNumber >= 0 Then view.PageNumber = PageNumber
        End Sub
    End Class

    Public Class PDFDocument
        Inherits Component

        Public Property Metadata As Object
        Public Property PageLayout As PDFPageLayout
        Public Property PageMode As PDFPageMode
        Public Property SerialNumber As String
        Public ReadOnly Property Pages As New List(Of PDFPage)
        Public ReadOnly Property Bookmarks As New List(Of PDFBookmark)

        ' Raised when a document is loaded or closed, so the views show it.
        Friend Event Changed As EventHandler

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>
        ''' Documents here carry no security handler, so there is none.
        ''' </summary>
        Public ReadOnly Property SecurityManager As Object
            Get
                Return Nothing
            End Get
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return Pages.Count
            End Get
        End Property

        Public Sub Load(ByVal stream As Stream)
            Pages.Clear()
            Bookmarks.Clear()
            Using doc As UglyToad.PdfPig.PdfDocument = UglyToad.PdfPig.PdfDocument.Open(stream)
                For Each page As UglyToad.PdfPig.Content.Page In doc.GetPages()
                    Pages.Add(New PDFPage(page.Number - 1, page.Width, page.Height, page.Text))
                Next
                Dim marks As UglyToad.PdfPig.Outline.Bookmarks = Nothing
                If doc.TryGetBookmarks(marks) Then
                    For Each node As BookmarkNode In marks.Roots
                        Bookmarks.Add(New PDFBookmark(node))
                    Next
                End If
            End Using
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Public Sub Close()
            Pages.Clear()
            Bookmarks.Clear()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>
    ''' The page view: each page shown is a white sheet, its size at the zoom, labelled with its
    ''' number and size; the highlighted search result is named on its page.
    ''' </summary>
    Public Class PDFPageView
        Inherits Panel

        Private WithEvents m_Document As PDFDocument
        Private intPageNumber As Integer = 0
        Private dblZoom As Double = 100
        Private eZoomMode As PDFZoomMode = PDFZoomMode.Custom
        Private eLayout As PDFPageDisplayLayout = PDFPageDisplayLayout.OneColumn
        Private resHighlight As Text.PDFSearchTextResult = Nothing

        Public Event PageNumberChanged As EventHandler

        Public Property DefaultEllipseAnnotationBorderWidth As Double
        Public Property DefaultInkAnnotationWidth As Double
        Public Property DefaultRectangleAnnotationBorderWidth As Double
        Public Property HorizontalPageSpacing As Integer
        Public Property VerticalPageSpacing As Integer
        Public Property ScrollPosition As Point
        Public Property SubstituteFonts As Object
        Public Property WorkMode As UserInteractiveWorkMode

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property Document As PDFDocument
            Get
                Return m_Document
            End Get
            Set(ByVal value As PDFDocument)
                m_Document = value
                ShowPages()
            End Set
        End Property

        Private Sub m_Document_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles m_Document.Changed
            intPageNumber = 0
            resHighlight = Nothing
            ShowPages()
        End Sub

        ''' <summary>
        ''' The zero-based current page, kept within the document's pages.
        ''' </summary>
        Public Property PageNumber As Integer
            Get
                Return intPageNumber
            End Get
            Set(ByVal value As Integer)
                If m_Document IsNot Nothing AndAlso m_Document.PageCount > 0 Then value = Math.Max(0, Math.Min(value, m_Document.PageCount - 1))
                If value <> intPageNumber Then
                    intPageNumber = value
                    ShowPages()
                    RaiseEvent PageNumberChanged(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Public Sub GoToNextPage()
            PageNumber = intPageNumber + 1
        End Sub

        Public Sub GoToPrevPage()
            PageNumber = intPageNumber - 1
        End Sub

        ''' <summary>
        ''' The zoom in percent; setting it leaves the fit modes.
        ''' </summary>
        Public Property Zoom As Double
            Get
                Return dblZoom
            End Get
            Set(ByVal value As Double)
                dblZoom = value
                eZoomMode = PDFZoomMode.Custom
                ShowPages()
            End Set
        End Property

        ''' <summary>
        ''' The fit modes choose the whole-percent zoom at which the current page (or pair of
        ''' pages) fits the view's width, or its width and height.
        ''' </summary>
        Public Property ZoomMode As PDFZoomMode
            Get
                Return eZoomMode
            End Get
            Set(ByVal value As PDFZoomMode)
                If value <> PDFZoomMode.Custom AndAlso m_Document IsNot Nothing AndAlso m_Document.PageCount > 0 Then
                    Dim page As PDFPage = m_Document.Pages(intPageNumber)
                    Dim intColumns As Integer = If(eLayout = PDFPageDisplayLayout.TwoColumns, 2, 1)
                    Dim dblWidth As Double = (ClientSize.Width - (intColumns + 1) * HorizontalPageSpacing - SystemInformation.VerticalScrollBarWidth) / intColumns / (page.Width * 96 / 72)
                    Dim dblHeight As Double = (ClientSize.Height - 2 * VerticalPageSpacing) / (page.Height * 96 / 72)
                    dblZoom = Math.Max(1, Math.Floor(100 * If(value = PDFZoomMode.FitPage, Math.Min(dblWidth, dblHeight), dblWidth)))
                End If
                eZoomMode = value
                ShowPages()
            End Set
        End Property

        Public Property PageDisplayLayout As PDFPageDisplayLayout
            Get
                Return eLayout
            End Get
            Set(ByVal value As PDFPageDisplayLayout)
                eLayout = value
                ShowPages()
            End Set
        End Property

        Public Sub HighlightSearchResult(ByVal result As Text.PDFSearchTextResult)
            resHighlight = result
            PageNumber = result.PageNumber
            Invalidate()
        End Sub

        Public Sub ClearSearch()
            resHighlight = Nothing
            Invalidate()
        End Sub

        ''' <summary>
        ''' The pages shown and where: the current page alone, the current page and those after it
        ''' in a column, or the current pair side by side.
        ''' </summary>
        Private Function PageBounds() As List(Of KeyValuePair(Of Integer, Rectangle))
            Dim lstPages As New List(Of KeyValuePair(Of Integer, Rectangle))
            If m_Document Is Nothing OrElse m_Document.PageCount = 0 Then Return lstPages
            Dim intFirst As Integer = intPageNumber
            Dim intLast As Integer = intPageNumber
            If eLayout = PDFPageDisplayLayout.OneColumn Then intLast = m_Document.PageCount - 1
            If eLayout = PDFPageDisplayLayout.TwoColumns Then
                intFirst = intPageNumber - intPageNumber Mod 2
                intLast = Math.Min(intFirst + 1, m_Document.PageCount - 1)
            End If
            Dim x As Integer = HorizontalPageSpacing
            Dim y As Integer = VerticalPageSpacing
            For i As Integer = intFirst To intLast
                Dim page As PDFPage = m_Document.Pages(i)
                Dim rect As New Rectangle(x, y, CInt(page.Width * 96 / 72 * dblZoom / 100), CInt(page.Height * 96 / 72 * dblZoom / 100))
                lstPages.Add(New KeyValuePair(Of Integer, Rectangle)(i, rect))
                If eLayout = PDFPageDisplayLayout.TwoColumns Then x = rect.Right + HorizontalPageSpacing Else y = rect.Bottom + VerticalPageSpacing
            Next
            Return lstPages
        End Function

        Private Sub ShowPages()
            Dim sizContent As New Size(0, 0)
            For Each kvp As KeyValuePair(Of Integer, Rectangle) In PageBounds()
                sizContent = New Size(Math.Max(sizContent.Width, kvp.Value.Right + HorizontalPageSpacing), Math.Max(sizContent.Height, kvp.Value.Bottom + VerticalPageSpacing))
            Next
            AutoScrollMinSize = sizContent
            AutoScrollPosition = New Point(0, 0)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            For Each kvp As KeyValuePair(Of Integer, Rectangle) In PageBounds()
                Dim page As PDFPage = m_Document.Pages(kvp.Key)
                Dim strLabel As String = "Page " & (kvp.Key + 1) & " of " & m_Document.PageCount & vbCrLf & page.Width & " x " & page.Height & " pt at " & dblZoom & "%"
                If resHighlight IsNot Nothing AndAlso resHighlight.PageNumber = kvp.Key Then strLabel &= vbCrLf & vbCrLf & "Found: """ & resHighlight.Text & """"
                e.Graphics.FillRectangle(Brushes.White, kvp.Value)
                e.Graphics.DrawRectangle(If(kvp.Key = intPageNumber, Pens.RoyalBlue, Pens.Black), kvp.Value)
                Using fmt As New StringFormat With {.Alignment = StringAlignment.Center}
                    e.Graphics.DrawString(strLabel, Font, Brushes.Black, New RectangleF(kvp.Value.X, kvp.Value.Y + 20, kvp.Value.Width, kvp.Value.Height - 20), fmt)
                End Using
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The thumbnails: a small numbered sheet per page, the current one framed; a click goes there.
    ''' </summary>
    Public Class PDFPageThumbnailView
        Inherits Panel

        Private Const ThumbWidth As Integer = 60
        Private WithEvents m_Document As PDFDocument
        Private WithEvents m_PageView As PDFPageView

        Public Property SelectedPages As Integer()

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public Property Document As PDFDocument
            Get
                Return m_Document
            End Get
            Set(ByVal value As PDFDocument)
                m_Document = value
                Invalidate()
            End Set
        End Property

        Public Property PageView As PDFPageView
            Get
                Return m_PageView
            End Get
            Set(ByVal value As PDFPageView)
                m_PageView = value
                Invalidate()
            End Set
        End Property

        Private Sub Changed(ByVal sender As Object, ByVal e As EventArgs) Handles m_Document.Changed, m_PageView.PageNumberChanged
            Invalidate()
        End Sub

        Private Function ThumbBounds(ByVal intPage As Integer) As Rectangle
            Dim page As PDFPage = m_Document.Pages(intPage)
            Dim intHeight As Integer = CInt(ThumbWidth * page.Height / page.Width)
            Return New Rectangle(10, 10 + intPage * (intHeight + 25), ThumbWidth, intHeight)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If m_Document Is Nothing Then Exit Sub
            e.Graphics.TranslateTransform(AutoScrollPosition.X, AutoScrollPosition.Y)
            For i As Integer = 0 To m_Document.PageCount - 1
                Dim rect As Rectangle = ThumbBounds(i)
                e.Graphics.FillRectangle(Brushes.White, rect)
                e.Graphics.DrawRectangle(If(m_PageView IsNot Nothing AndAlso m_PageView.PageNumber = i, New Pen(Color.RoyalBlue, 3), Pens.Black), rect)
                e.Graphics.DrawString(CStr(i + 1), Font, Brushes.Black, rect.Left + ThumbWidth \ 2 - 4, rect.Bottom + 3)
            Next
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If m_Document Is Nothing OrElse m_PageView Is Nothing Then Exit Sub
            For i As Integer = 0 To m_Document.PageCount - 1
                If ThumbBounds(i).Contains(e.X - AutoScrollPosition.X, e.Y - AutoScrollPosition.Y) Then m_PageView.PageNumber = i
            Next
        End Sub
    End Class

    ''' <summary>
    ''' The bookmarks as a tree; the selected node's bookmark is SelectedBookmark.
    ''' </summary>
    Public Class PDFBookmarksView
        Inherits TreeView

        Private WithEvents m_Document As PDFDocument

        Public Property PageView As PDFPageView

        Public Property Document As PDFDocument
            Get
                Return m_Document
            End Get
            Set(ByVal value As PDFDocument)
                m_Document = value
                m_Document_Changed(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property SelectedBookmark As PDFBookmark
            Get
                Return If(SelectedNode Is Nothing, Nothing, CType(SelectedNode.Tag, PDFBookmark))
            End Get
        End Property

        ' Mono raises Click on the mouse press, before the clicked node is selected; it is selected
        ' here first, so that SelectedBookmark is the one clicked.
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Dim node As TreeNode = GetNodeAt(PointToClient(MousePosition))
            If node IsNot Nothing Then SelectedNode = node
            MyBase.OnClick(e)
        End Sub

        Private Sub m_Document_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles m_Document.Changed
            Nodes.Clear()
            If m_Document IsNot Nothing Then AddNodes(Nodes, m_Document.Bookmarks)
        End Sub

        Private Sub AddNodes(ByVal colNodes As TreeNodeCollection, ByVal lstBookmarks As List(Of PDFBookmark))
            For Each bm As PDFBookmark In lstBookmarks
                Dim node As TreeNode = colNodes.Add(bm.Title)
                node.Tag = bm
                AddNodes(node.Nodes, bm.Bookmarks)
            Next
        End Sub
    End Class

End Namespace

Namespace Global.O2S.Components.PDFView4NET.Text

    ''' <summary>
    ''' One place where the searched text stands: its zero-based page and the text as it stands there.
    ''' </summary>
    Public Class PDFSearchTextResult
        Public ReadOnly Property PageNumber As Integer
        Public ReadOnly Property Text As String

        Friend Sub New(ByVal intPage As Integer, ByVal strFound As String)
            PageNumber = intPage
            Text = strFound
        End Sub
    End Class

    Public Class PDFSearchTextResultCollection
        Inherits List(Of PDFSearchTextResult)
    End Class

End Namespace
