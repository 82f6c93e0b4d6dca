' Stand-in for GrapeCity.ActiveReports (SectionReport and its SectionDocument): a plain renderer,
' no band engine. Run has the report class (PutPages) put text into cells, page by page, on
' Document's pages, sized by the paper and turned when Landscape is set. A page keeps its cells
' (text, place, shading), draws itself on the viewer or the printer, and a test reads them.
' Places and sizes are in hundredths of an inch.
Imports System.Drawing.Printing

Namespace GrapeCity.ActiveReports

    Public Class SectionReport
        Implements IDisposable

        Public Property Document As New Document.SectionDocument

        ''' <summary>The page as it is printed: the paper, turned when Landscape is set.</summary>
        Public ReadOnly Property PageSize As SizeF
            Get
                Dim paper As PaperSize = Document.Printer.PaperSize
                If Document.Printer.Landscape Then Return New SizeF(paper.Height, paper.Width)
                Return New SizeF(paper.Width, paper.Height)
            End Get
        End Property

        ''' <summary>Draws the report's pages into Document anew.</summary>
        Public Sub Run()
            Document.Pages.Clear()
            PutPages()
        End Sub

        ''' <summary>A report puts its pages and cells here (NewPage, PutCell).</summary>
        Protected Overridable Sub PutPages()
        End Sub

        Public Sub NewPage()
            Document.Pages.Add(New Document.Page(PageSize))
        End Sub

        ''' <summary>Puts text into a cell of the last page: a border, grey when shaded, the text
        ''' wrapped inside at the alignment given.</summary>
        Public Sub PutCell(ByVal x As Single, ByVal y As Single, ByVal width As Single, ByVal height As Single, ByVal text As String, ByVal fontSize As Single,
                           Optional ByVal shaded As Boolean = False, Optional ByVal align As ContentAlignment = ContentAlignment.MiddleCenter, Optional ByVal border As Boolean = True)
            Document.Pages(Document.Pages.Count - 1).Cells.Add(New Document.PageCell With {
                .Bounds = New RectangleF(x, y, width, height), .Text = text, .FontSize = fontSize, .Shaded = shaded, .Align = align, .Border = border})
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Document.Pages.Clear()
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document

    Public Class SectionDocument
        Public Property Printer As New PageSetup
        Public ReadOnly Property Pages As New List(Of Page)
    End Class

    ''' <summary>The paper (A4 unless the report sets another) and its orientation.</summary>
    Public Class PageSetup
        Public Property Landscape As Boolean
        Public Property PaperSize As New PaperSize("A4", 827, 1169)
    End Class

    Public Class PageCell
        Public Property Bounds As RectangleF
        Public Property Text As String
        Public Property FontSize As Single
        Public Property Shaded As Boolean
        Public Property Align As ContentAlignment
        Public Property Border As Boolean
    End Class

    Public Class Page
        Public ReadOnly Property Size As SizeF
        Public ReadOnly Property Cells As New List(Of PageCell)

        Public Sub New(ByVal size As SizeF)
            Me.Size = size
        End Sub

        ''' <summary>Draws the cells; one unit of g is a hundredth of an inch of the page.</summary>
        Public Sub Draw(ByVal g As Graphics)
            Const Left As Integer = ContentAlignment.TopLeft Or ContentAlignment.MiddleLeft Or ContentAlignment.BottomLeft
            Const Right As Integer = ContentAlignment.TopRight Or ContentAlignment.MiddleRight Or ContentAlignment.BottomRight
            Using format As New StringFormat
                For Each cell As PageCell In Cells
                    If cell.Shaded Then g.FillRectangle(Brushes.LightGray, cell.Bounds)
                    If cell.Border Then g.DrawRectangle(Pens.Black, cell.Bounds.X, cell.Bounds.Y, cell.Bounds.Width, cell.Bounds.Height)
                    If cell.Text = "" Then Continue For
                    format.Alignment = If((cell.Align And Left) <> 0, StringAlignment.Near, If((cell.Align And Right) <> 0, StringAlignment.Far, StringAlignment.Center))
                    format.LineAlignment = If(cell.Align < ContentAlignment.MiddleLeft, StringAlignment.Near, If(cell.Align > ContentAlignment.MiddleRight, StringAlignment.Far, StringAlignment.Center))
                    Dim inner As RectangleF = cell.Bounds
                    inner.Inflate(-3, -1)
                    ' Points to hundredths of an inch, so the text scales with the page.
                    Using font As New Font(SystemFonts.DefaultFont.FontFamily, cell.FontSize * 100 / 72, GraphicsUnit.World)
                        g.DrawString(cell.Text, font, Brushes.Black, inner, format)
                    End Using
                Next
            End Using
        End Sub
    End Class

End Namespace
