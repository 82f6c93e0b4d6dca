' Stand-in for GrapeCity.ActiveReports (placeholder until the report renderer is written).
Namespace GrapeCity.ActiveReports

    Public Class SectionReport
        Implements IDisposable
        Public Property Document As New Document.SectionDocument
        Public Sub Run()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document
    Public Class SectionDocument
        Public Property Printer As New PrinterSettingsX
    End Class
    Public Class PrinterSettingsX
        Public Property Landscape As Boolean
    End Class
End Namespace

Namespace GrapeCity.ActiveReports.Viewer.Win
    Partial Public Class Viewer
        Inherits Control
    End Class
End Namespace

Namespace GrapeCity.ActiveReports.Viewer.Win
    Partial Public Class Viewer
        Public Property Document As GrapeCity.ActiveReports.Document.SectionDocument
        Public Property AllowSplitter As Boolean
        Public Property CurrentPage As Integer
        Public Property GalleyMode As Boolean
        Public Property PreviewPages As Integer
        Public Property TouchModeButtonVisibility As GrapeCity.Viewer.Common.Model.TouchModeButtonVisibility
        Public ReadOnly Property ReportViewer As New ViewerCore
        Public ReadOnly Property Toolbar As New ViewerToolbar
        Public ReadOnly Property Sidebar As New ViewerSidebar
    End Class
    Public Class ViewerCore
        Public Property Zoom As Single
    End Class
    Public Class ViewerToolbar
        Public ReadOnly Property ToolStrip As New ToolStrip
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
    Public Enum TouchModeButtonVisibility
        None
    End Enum
End Namespace
