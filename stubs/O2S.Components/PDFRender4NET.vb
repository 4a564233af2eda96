' Stand-in for O2S.Components.PDFRender4NET, a PDF renderer and printer that cannot be had here; it
' is not rebuilt. Only what frmShowPFP uses. The file's pages and sizes come from the PDFView4NET
' stand-in's document (PdfPig); a page is drawn as its outline with its number and size, and
' printing hands the pages to a PrintDocument for the chosen printer, one sheet a page.
Imports System.Drawing.Printing
Imports System.IO

Namespace Global.O2S.Components.PDFRender4NET

    Public Class PDFFile
        Private ReadOnly docPages As New PDFView4NET.PDFDocument(Nothing)

        Public Property SerialNumber As String

        Public Shared Function Open(ByVal stream As Stream) As PDFFile
            Dim pdf As New PDFFile
            pdf.docPages.Load(stream)
            Return pdf
        End Function

        Public ReadOnly Property PageCount As Integer
            Get
                Return docPages.PageCount
            End Get
        End Property

        ''' <summary>
        ''' The zero-based page's size in points.
        ''' </summary>
        Public Function GetPageSize(ByVal pageNumber As Integer) As SizeF
            Return New SizeF(CSng(docPages.Pages(pageNumber).Width), CSng(docPages.Pages(pageNumber).Height))
        End Function

        ''' <summary>
        ''' Draws the zero-based page at x, y in points: its outline, number and size.
        ''' </summary>
        Public Sub RenderPage(ByVal pageNumber As Integer, ByVal g As Graphics, ByVal x As Integer, ByVal y As Integer)
            Dim sizPage As SizeF = GetPageSize(pageNumber)
            g.PageUnit = GraphicsUnit.Point
            g.DrawRectangle(Pens.Black, x, y, sizPage.Width, sizPage.Height)
            Using fnt As New Font("Arial", 12)
                g.DrawString("Page " & (pageNumber + 1) & " of " & PageCount & vbCrLf & sizPage.Width & " x " & sizPage.Height & " pt", fnt, Brushes.Black, x + 36, y + 36)
            End Using
        End Sub

        ''' <summary>
        ''' Prints the pages the settings ask for (all, or From to To) on their printer, each sheet
        ''' sized from its page.
        ''' </summary>
        Public Sub Print(ByVal settings As Printing.PDFPrintSettings)
            Dim intPage As Integer = 0
            Dim intLast As Integer = PageCount - 1
            If settings.PrinterSettings.PrintRange = PrintRange.SomePages Then
                intPage = settings.PrinterSettings.FromPage - 1
                intLast = Math.Min(settings.PrinterSettings.ToPage, PageCount) - 1
            End If
            Using doc As New PrintDocument
                doc.PrinterSettings = settings.PrinterSettings
                AddHandler doc.QueryPageSettings, Sub(sender As Object, e As QueryPageSettingsEventArgs)
                                                      Dim sizPage As SizeF = GetPageSize(intPage)
                                                      e.PageSettings.PaperSize = New PaperSize("PDF page", CInt(100 * sizPage.Width / 72), CInt(100 * sizPage.Height / 72))
                                                  End Sub
                AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                              RenderPage(intPage, e.Graphics, 0, 0)
                                              intPage += 1
                                              e.HasMorePages = (intPage <= intLast)
                                          End Sub
                doc.Print()
            End Using
        End Sub
    End Class

End Namespace

Namespace Global.O2S.Components.PDFRender4NET.Printing

    Public Class PDFPrintSettings
        Public ReadOnly Property PrinterSettings As PrinterSettings

        Public Sub New(ByVal settings As PrinterSettings)
            PrinterSettings = settings
        End Sub
    End Class

End Namespace
