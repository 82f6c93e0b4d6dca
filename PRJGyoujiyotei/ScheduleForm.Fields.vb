' Holds the schedule form's per-instance state: modes and flags, the selected month and day, week
' bounds, the display colors for each kind of date, and an initial month that starts at -1, plus
' construction and disposal. The form inherits from ComControl.ComHimaFormC. Field initializers
' run before the constructor body, so these values are set before InitializeComponent runs.
Partial Public Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    Dim _execMode As Integer = 0

    '初期処理完了フラグ
    Dim _LoadFlg As Boolean = False

    '今月
    Dim _ToDayMonth As String = ""


    '一覧で選択されている月のテーブル添え字
    Dim _Sectmonth As Integer = 0

    '一覧クリック時のクリック日
    Dim _intDay As Integer = 0

    '一覧/カレンダー選択制御(0:一覧 1:カレンダー)
    Dim _SectOptCal As Integer = 0


    '週先頭日
    Dim _strFirstDate As String = ""
    '週終了日
    Dim _strEndDate As String = ""

    'カレンダーの6週目のラベルが表示されているかを表す
    Dim _bln6WeekExists As Boolean = False

    '''ＣＬ判別色用
    '非選択月日付の色
    Dim colorFntOutDay As Color = Color.FromArgb(&H50, &H50, &H50)
    '通常月日付の色
    Dim colorFntDay As Color = Color.FromArgb(&H6E, &H5A, &H46)
    '土曜日付の色
    Dim colorFntSatDay As Color = Color.FromArgb(&H46, &H6E, &HB4)
    '祝祭日の色
    Dim colorFntHolDay As Color = Color.FromArgb(&HD2, &H55, &H50)

    '非選択月日付の背景色
    Dim colorBkOutDay As Color = Color.FromArgb(&HF5, &HF5, &HEB)
    '通常月日付の背景色
    Dim colorBkDay As Color = Color.FromArgb(&HFA, &HF5, &HD2)
    '土曜日付の背景色
    Dim colorBkSatDay As Color = Color.FromArgb(&HE8, &HEC, &HEA)
    '祝祭日の背景色
    Dim colorBkHolDay As Color = Color.FromArgb(&HF6, &HE9, &HE0)

    '当日の背景色
    Dim colorBkToDay As Color = Color.FromArgb(&HFA, &HF5, &HA0)
    '当日でかつ土曜日の場合の背景色
    Dim colorBkSatToDay As Color = Color.FromArgb(&HD6, &HDE, &HE4)
    '当日でかつ祝祭日の場合の背景色
    Dim colorBkHolToDay As Color = Color.FromArgb(&HF2, &HD9, &HD0)


    '初期表示月
    ''改善要望2016/02/23 月操作
    Dim _InitMonth As Integer = -1

    ''' <summary>
    ''' InitializeComponent runs after every field initializer above, so the flags and colors
    ''' already hold their starting values when it executes.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The DebuggerNonUserCode attribute makes the debugger step over this override.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Only an explicit Dispose call (disposing True) releases the components container; a
            ' finalizer call skips managed objects.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form's cleanup still runs when components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
