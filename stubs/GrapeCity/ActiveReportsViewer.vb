' Stand-in for GrapeCity.ActiveReports.Viewer.Win.Viewer (the report viewer control): a toolbar
' over the pages of Document, drawn one under another at the zoom chosen. The default toolbar has
' 38 places; those a caller keeps hold 2 print (to the default printer, no dialog), 3 a separator,
' 8 zoom out, 9 zoom in, 10 the zoom box, 20 previous page, 21 the page number, 22 next page, and
' the other places separators. This viewer has no sidebar, splitter, galley or touch mode: those
' settings are kept and change nothing.
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Document

Namespace GrapeCity.ActiveReports.Viewer.Win

    Public Class Viewer
        Inherits Control

        Private Shared ReadOnly Zooms() As Single = {0.25, 0.5, 0.75, 1, 1.25, 1.5, 2, 3, PageView.WholePage, PageView.PageWidth}
        Private Shared ReadOnly ZoomNames() As String = {"25%", "50%", "75%", "100%", "125%", "150%", "200%", "300%", "ページ全体", "ページ幅"}
        Private Const Percent100 As Integer = 3
        Private Const LastPercent As Integer = 7

        Private ReadOnly _ZoomBox As New ToolStripComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 80, .DropDownWidth = 110}
        Private ReadOnly _PageNo As New ToolStripLabel

        Public ReadOnly Property ReportViewer As New PageView
        Public ReadOnly Property Toolbar As New ViewerToolbar
        Public ReadOnly Property Sidebar As New ViewerSidebar
        Public Property AllowSplitter As Boolean
        Public Property GalleyMode As Boolean
        Public Property PreviewPages As Integer
        Public Property TouchModeButtonVisibility As GrapeCity.Viewer.Common.Model.TouchModeButtonVisibility

        Public Sub New()
            _ZoomBox.Items.AddRange(ZoomNames)
            AddHandler _ZoomBox.SelectedIndexChanged, Sub() ReportViewer.Zoom = Zooms(_ZoomBox.SelectedIndex)
            AddHandler ReportViewer.Paint, Sub() ShowPageNo()
            For i As Integer = 0 To 37
                Select Case i
                    Case 2 : Toolbar.ToolStrip.Items.Add("印刷", Nothing, Sub() PrintPages())
                    Case 8 : Toolbar.ToolStrip.Items.Add("縮小", Nothing, Sub() StepZoom(-1))
                    Case 9 : Toolbar.ToolStrip.Items.Add("拡大", Nothing, Sub() StepZoom(1))
                    Case 10 : Toolbar.ToolStrip.Items.Add(_ZoomBox)
                    Case 20 : Toolbar.ToolStrip.Items.Add(New ToolStripButton("◀", Nothing, Sub() CurrentPage -= 1) With {.ToolTipText = "前のページ"})
                    Case 21 : Toolbar.ToolStrip.Items.Add(_PageNo)
                    Case 22 : Toolbar.ToolStrip.Items.Add(New ToolStripButton("▶", Nothing, Sub() CurrentPage += 1) With {.ToolTipText = "次のページ"})
                    Case Else : Toolbar.ToolStrip.Items.Add(New ToolStripSeparator)
                End Select
            Next
            ReportViewer.Dock = DockStyle.Fill
            Toolbar.ToolStrip.Dock = DockStyle.Top
            Me.Controls.Add(ReportViewer)
            Me.Controls.Add(Toolbar.ToolStrip)
        End Sub

        Public Property Document As SectionDocument
            Get
                Return ReportViewer.Document
            End Get
            Set(ByVal value As SectionDocument)
                ReportViewer.Document = value
            End Set
        End Property

        ''' <summary>The page shown at the top (0 the first).</summary>
        Public Property CurrentPage As Integer
            Get
                Return ReportViewer.CurrentPage
            End Get
            Set(ByVal value As Integer)
                ReportViewer.CurrentPage = value
            End Set
        End Property

        Private Sub ShowPageNo()
            Dim count As Integer = If(Document Is Nothing, 0, Document.Pages.Count)
            _PageNo.Text = If(count = 0, "", (CurrentPage + 1) & " / " & count)
        End Sub

        ''' <summary>One percentage up or down; from a fitted zoom, 100% first.</summary>
        Private Sub StepZoom(ByVal direction As Integer)
            Dim index As Integer = _ZoomBox.SelectedIndex
            If index < 0 OrElse Zooms(index) < 0 Then
                _ZoomBox.SelectedIndex = Percent100
            Else
                _ZoomBox.SelectedIndex = Math.Max(0, Math.Min(LastPercent, index + direction))
            End If
        End Sub

        ''' <summary>Sends the pages to the default printer on the document's paper.</summary>
        Private Sub PrintPages()
            If Document Is Nothing OrElse Document.Pages.Count = 0 Then Return
            Dim pages As List(Of Page) = Document.Pages
            Using print As New PrintDocument With {.PrintController = New StandardPrintController, .DocumentName = FindForm().Text}
                print.DefaultPageSettings.PaperSize = Document.Printer.PaperSize
                print.DefaultPageSettings.Landscape = Document.Printer.Landscape
                Dim index As Integer = 0
                ' Mono misplaces text drawn straight on its printer surface, so a page goes to the
                ' printer as a picture of 200 dots an inch.
                AddHandler print.PrintPage, Sub(sender, e)
                                                Dim page As Page = pages(index)
                                                Using picture As New Bitmap(CInt(page.Size.Width * 2), CInt(page.Size.Height * 2))
                                                    Using g As Graphics = Graphics.FromImage(picture)
                                                        g.Clear(Color.White)
                                                        g.ScaleTransform(2, 2)
                                                        page.Draw(g)
                                                    End Using
                                                    e.Graphics.DrawImage(picture, 0, 0, page.Size.Width, page.Size.Height)
                                                End Using
                                                index += 1
                                                e.HasMorePages = index < pages.Count
                                            End Sub
                print.Print()
            End Using
        End Sub
    End Class

    ''' <summary>The pages of a document, one under another, scrolled.</summary>
    Public Class PageView
        Inherits ScrollableControl

        Public Const WholePage As Single = -1
        Public Const PageWidth As Single = -2
        Private Const Gap As Integer = 16

        Private _Document As SectionDocument
        Private _Zoom As Single = 1

        Public Sub New()
            Me.AutoScroll = True
            Me.BackColor = Color.DimGray
            Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Document As SectionDocument
            Get
                Return _Document
            End Get
            Set(ByVal value As SectionDocument)
                _Document = value
                Relayout()
            End Set
        End Property

        ''' <summary>1 is 100%; WholePage (-1) fits a whole page, PageWidth (-2) the page's width.</summary>
        Public Property Zoom As Single
            Get
                Return _Zoom
            End Get
            Set(ByVal value As Single)
                _Zoom = value
                Relayout()
            End Set
        End Property

        Private ReadOnly Property HasPages As Boolean
            Get
                Return _Document IsNot Nothing AndAlso _Document.Pages.Count > 0
            End Get
        End Property

        ''' <summary>A page's size on screen, in pixels.</summary>
        Private Function PageSizeOnScreen() As Size
            Dim page As SizeF = _Document.Pages(0).Size
            Dim fitWidth As Single = (ClientSize.Width - 2 * Gap - SystemInformation.VerticalScrollBarWidth) / page.Width
            Dim scale As Single = _Zoom * 0.96F
            If _Zoom = PageWidth Then scale = fitWidth
            If _Zoom = WholePage Then scale = Math.Min(fitWidth, (ClientSize.Height - 2 * Gap) / page.Height)
            Return New Size(CInt(page.Width * Math.Max(scale, 0.05F)), CInt(page.Height * Math.Max(scale, 0.05F)))
        End Function

        Private Sub Relayout()
            If HasPages Then
                Dim size As Size = PageSizeOnScreen()
                Me.AutoScrollMinSize = New Size(size.Width + 2 * Gap, (size.Height + Gap) * _Document.Pages.Count + Gap)
            Else
                Me.AutoScrollMinSize = Size.Empty
            End If
            Invalidate()
        End Sub

        ''' <summary>The page at the top of the view (0 the first).</summary>
        Public Property CurrentPage As Integer
            Get
                If Not HasPages Then Return 0
                Dim index As Integer = (-AutoScrollPosition.Y + ClientSize.Height \ 3) \ (PageSizeOnScreen().Height + Gap)
                Return Math.Min(index, _Document.Pages.Count - 1)
            End Get
            Set(ByVal value As Integer)
                If Not HasPages Then Return
                value = Math.Max(0, Math.Min(_Document.Pages.Count - 1, value))
                Me.AutoScrollPosition = New Point(-AutoScrollPosition.X, value * (PageSizeOnScreen().Height + Gap))
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            Relayout()
        End Sub

        Protected Overrides Sub OnScroll(ByVal se As ScrollEventArgs)
            MyBase.OnScroll(se)
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            If HasPages Then
                Dim size As Size = PageSizeOnScreen()
                Dim x As Integer = Math.Max(Gap, (ClientSize.Width - size.Width) \ 2) + AutoScrollPosition.X
                For i As Integer = 0 To _Document.Pages.Count - 1
                    Dim y As Integer = Gap + i * (size.Height + Gap) + AutoScrollPosition.Y
                    If y > ClientSize.Height OrElse y + size.Height < 0 Then Continue For
                    e.Graphics.FillRectangle(Brushes.White, x, y, size.Width, size.Height)
                    Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
                    e.Graphics.TranslateTransform(x, y)
                    e.Graphics.ScaleTransform(size.Width / _Document.Pages(i).Size.Width, size.Height / _Document.Pages(i).Size.Height)
                    _Document.Pages(i).Draw(e.Graphics)
                    e.Graphics.Restore(state)
                Next
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

    Public Class ViewerToolbar
        Public ReadOnly Property ToolStrip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
    End Class

    Public Class ViewerSidebar
        Public Property Width As Integer
        Public ReadOnly Property ParametersPanel As New ViewerPanel
        Public ReadOnly Property SearchPanel As New ViewerPanel
        Public ReadOnly Property ThumbnailsPanel As New ViewerPanel
        Public ReadOnly Property TocPanel As New ViewerPanel
    End Class

    Public Class ViewerPanel
        Public Property ContextMenu As ContextMenu
        Public Property Width As Integer
    End Class

End Namespace

Namespace GrapeCity.Viewer.Common.Model
    ''' <summary>
    ''' Only None is defined in this stub, while the library's enumeration also has values that show
    ''' the touch-mode button.
    ''' </summary>
    Public Enum TouchModeButtonVisibility
        None
    End Enum
End Namespace
