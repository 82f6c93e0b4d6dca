' Stand-in for ComControl.ComHimaMonthCombo, the maker's month picker: a drop-down list of
' "m月" whose SelectedValue is the month number, whether it is set as a number or as text.
' SelectedIndexChanged tells of the user's choice; setting SelectedValue in code raises nothing.
Namespace ComControl

    Public Class ComHimaMonthCombo
        Inherits ComboBox

        Public Sub New()
            Me.DropDownStyle = ComboBoxStyle.DropDownList
            Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property DisplayItems As Integer
        Public Property Radius As Integer

        Private ReadOnly _Months As New List(Of Integer)
        Private _Setting As Boolean = False

        Public Sub AddMonth(ByVal month As Integer)
            _Months.Add(month)
            Me.Items.Add(month & "月")
        End Sub

        Public Shadows Property SelectedValue As Object
            Get
                If Me.SelectedIndex < 0 Then Return -1
                Return _Months(Me.SelectedIndex)
            End Get
            Set(ByVal value As Object)
                _Setting = True
                Try
                    Me.SelectedIndex = _Months.IndexOf(CInt(value))
                Finally
                    _Setting = False
                End Try
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If Not _Setting Then MyBase.OnSelectedIndexChanged(e)
        End Sub

    End Class

End Namespace
