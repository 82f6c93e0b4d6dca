' Stand-in for GrapeCity.Win.Input.Interop (InputMan): only the value types and enumerations
' that the designers assign to ComEdit. They carry the setting and change nothing on screen.
Namespace GrapeCity.Win.Input.Interop

    Public Enum EllipsisMode
        None
        CharEllipsis
        [End]
        GM_ELLIPSIS_END
    End Enum

    Public Enum WrapMode
        None
        Ellipsis
        Custom
        GM_WORDWRAP_NONE
    End Enum

    Public Enum ScrollBarMode
        NoneMode
        Automatic
        Vertical
        GM_SCROLLBAR_NONE
    End Enum

    Public Enum LineStyle
        None
        [Single]
        GM_LINESTYLE_NONE
    End Enum

    ''' <summary>
    ''' Only Left is defined in this stub, while InputMan's enumeration also has other horizontal
    ''' alignments.
    ''' </summary>
    Public Enum AlignHorizontal
        Left
    End Enum

    ''' <summary>
    ''' Only Center is defined in this stub, while InputMan's enumeration also has other vertical
    ''' alignments.
    ''' </summary>
    Public Enum AlignVertical
        Center
    End Enum

    Public Class Line
        Public Sub New(ByVal style As LineStyle, ByVal color As Color)
            Me.Style = style
            Me.Color = color
        End Sub
        Public Property Style As LineStyle
        Public Property Color As Color
    End Class

    Public Class Margins
        Public Sub New(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
            Me.Left = left
            Me.Top = top
            Me.Right = right
            Me.Bottom = bottom
        End Sub
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Right As Integer
        Public Property Bottom As Integer
    End Class

End Namespace
