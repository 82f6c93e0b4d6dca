Partial Public Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    Dim _execMode As Integer = 0

    Dim _LoadFlg As Boolean = False

    Dim _ToDayMonth As String = ""


    Dim _Sectmonth As Integer = 0

    Dim _intDay As Integer = 0

    Dim _SectOptCal As Integer = 0


    Dim _strFirstDate As String = ""
    Dim _strEndDate As String = ""

    Dim _bln6WeekExists As Boolean = False

    '''ＣＬ判別色用
    Dim colorFntOutDay As Color = Color.FromArgb(&H50, &H50, &H50)
    Dim colorFntDay As Color = Color.FromArgb(&H6E, &H5A, &H46)
    Dim colorFntSatDay As Color = Color.FromArgb(&H46, &H6E, &HB4)
    Dim colorFntHolDay As Color = Color.FromArgb(&HD2, &H55, &H50)

    ''' <summary>
    ''' Background colours pair with the font colours above, one per day kind.
    ''' </summary>
    Dim colorBkOutDay As Color = Color.FromArgb(&HF5, &HF5, &HEB)
    Dim colorBkDay As Color = Color.FromArgb(&HFA, &HF5, &HD2)
    Dim colorBkSatDay As Color = Color.FromArgb(&HE8, &HEC, &HEA)
    Dim colorBkHolDay As Color = Color.FromArgb(&HF6, &HE9, &HE0)

    ''' <summary>
    ''' Today has its own background for each day kind: weekday, Saturday and holiday.
    ''' </summary>
    Dim colorBkToDay As Color = Color.FromArgb(&HFA, &HF5, &HA0)
    Dim colorBkSatToDay As Color = Color.FromArgb(&HD6, &HDE, &HE4)
    Dim colorBkHolToDay As Color = Color.FromArgb(&HF2, &HD9, &HD0)


    ''改善要望2016/02/23 月操作
    Dim _InitMonth As Integer = -1

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes MyBase.Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit Dispose, not during finalization, and
            ' components stays Nothing when the designer adds none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
