' Stand-in for ComControl.ComEdit, the maker's text box (an InputMan edit underneath): a plain
' TextBox that accepts the designer's settings. SetValue writes the text. With LengthAsByte,
' MaxLength counts Shift_JIS bytes: text typed or pasted past it is cut.
Imports GrapeCity.Win.Input.Interop

Namespace ComControl

    Public Class ComEdit
        Inherits TextBox
        Implements System.ComponentModel.ISupportInitialize

        Public Enum 遷移タイプ
            無し
            通常
            Tab
            Ver1
            改行
            前項目
            次項目設定なし
            テンキー全角
        End Enum

        Private _ShowContextMenu As Boolean = True

        Public Property ActiveBackColor As Color
        Public Property NoChangeBackColor As Boolean
        Public Property DisabledForeColor As Color
        Public Property Ellipsis As EllipsisMode
        Public Property EnableFromExcel As Boolean
        Public Property GridLine As Line
        Public Property LengthAsByte As Boolean
        Public Property MoveType As 遷移タイプ
        Public Property MoveTypeDown As 遷移タイプ
        Public Property MoveTypeUp As 遷移タイプ
        Public Property ScrollBarControl As Boolean
        Public Property ScrollBarMode As ScrollBarMode
        Public Property TagSave As Boolean
        Public Property TextHAlign As AlignHorizontal
        Public Property TextVAlign As AlignVertical
        Public Property TextMargins As Margins
        Public Property WordWrapEx As Boolean
        Public Property WrapMode As WrapMode

        ''' <summary>False leaves out the text box's own menu (a ContextMenuStrip set on it still shows).</summary>
        Public Property ShowContextMenu As Boolean
            Get
                Return _ShowContextMenu
            End Get
            Set(ByVal value As Boolean)
                _ShowContextMenu = value
                If Not value Then Me.ContextMenu = Nothing
            End Set
        End Property

        Public Sub SetValue(ByVal value As String)
            Me.Text = value
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            Dim cut As String = If(LengthAsByte, ComShare.clsUtil.LeftB(Me.Text, Me.MaxLength), Me.Text)
            If cut <> Me.Text Then
                ' Setting the text raises this again, with the cut text.
                Me.Text = cut
                Me.SelectionStart = cut.Length
                Return
            End If
            MyBase.OnTextChanged(e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace
