' Stand-ins for the maker's simple controls (ComControl): check box, radio button, buttons,
' the classic combo box and the titled sub-panel. Each is the plain Windows Forms control with
' the extra settings the designers assign. ComHimaButton draws no image here: it shows its
' ImageName as its text.
Namespace ComControl

    Public Class ComCheckBox
        Inherits CheckBox
    End Class

    Public Class ComRadioButton
        Inherits RadioButton
    End Class

    Public Class ComButton
        Inherits Button
    End Class

    Public Class ComHimaButton
        Inherits Button

        Private _ImageName As String = ""

        Public Property AutoValidate As AutoValidate

        Public Property ImageName As String
            Get
                Return _ImageName
            End Get
            Set(ByVal value As String)
                _ImageName = value
                Me.Text = value
            End Set
        End Property
    End Class

    Public Class ComClassicComboBox
        Inherits ComboBox

        Public Enum 遷移タイプ
            通常
            虹彩ひまわり
        End Enum

        Public Property FirstBrank As Boolean
        Public Property MoveType As 遷移タイプ
        Public Property Value As String

        Public Sub New()
            Me.DrawMode = DrawMode.OwnerDrawFixed
        End Sub

        ''' <summary>Draws each row's text itself, as the maker's combo does (a plain one under Mono
        ''' leaves rows lower than the font blank).</summary>
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then TextRenderer.DrawText(e.Graphics, Me.GetItemText(Me.Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.SingleLine Or TextFormatFlags.VerticalCenter)
            MyBase.OnDrawItem(e)
        End Sub
    End Class

    ''' <summary>A panel with its title drawn across the top.</summary>
    Public Class ComHimaSubPanel
        Inherits Panel

        Private _Title As String = ""

        Public Property ArrangeValue As Integer

        Public Property Title As String
            Get
                Return _Title
            End Get
            Set(ByVal value As String)
                _Title = value
                Me.Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, _Title, Me.Font, New Point(6, 4), Color.FromArgb(110, 90, 70))
        End Sub
    End Class

End Namespace
