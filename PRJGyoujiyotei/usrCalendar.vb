' Declares a calendar user control whose day cells are each built from a Panel, a Label and a
' ComControl.ComEdit, along with seven further labels, two public events and a set of colours. The
' colours pair foreground and background values for out-of-month, weekday, Saturday and holiday
' cells, with separate darker backgrounds for the current-day case. Four typed lists hold cell
' panels, labels and edit boxes, while _当月 holds a date and _選択日 holds a Panel reference that
' starts as Nothing. Dispose releases the component container before the base control.
Imports System.Collections.Generic

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class usrCalendar
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes MyBase.Dispose run even when disposing the component container
        ' throws.
        Try
            ' The container is disposed only on an explicit Dispose call (disposing True) and only
            ' if it was ever created; otherwise it is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Fields sharing a DayC suffix form one cell triple of Panel, Label and ComEdit; WithEvents
    ''' lets methods attach to their events with Handles clauses.
    ''' </summary>
    Friend WithEvents pnlDayC6_1 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC6_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_1 As ComControl.ComEdit
    Friend WithEvents pnlDayC3_3 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC3_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_3 As ComControl.ComEdit
    Friend WithEvents pnlDayC5_2 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC5_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_2 As ComControl.ComEdit
    Friend WithEvents pnlDayC2_3 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC2_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_3 As ComControl.ComEdit
    Friend WithEvents pnlDayC1_6 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC1_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_6 As ComControl.ComEdit
    Friend WithEvents pnlDayC3_2 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC3_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_2 As ComControl.ComEdit
    Friend WithEvents pnlDayC1_5 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC1_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_5 As ComControl.ComEdit
    Friend WithEvents pnlDayC2_2 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC2_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_2 As ComControl.ComEdit
    Friend WithEvents pnlDayC4_1 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC4_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_1 As ComControl.ComEdit
    Friend WithEvents pnlDayC1_2 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC1_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_2 As ComControl.ComEdit
    Friend WithEvents pnlDayC3_1 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC3_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_1 As ComControl.ComEdit
    Friend WithEvents pnlDayC1_4 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC1_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_4 As ComControl.ComEdit
    Friend WithEvents pnlDayC2_1 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC2_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_1 As ComControl.ComEdit
    Friend WithEvents pnlDayC1_3 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC1_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_3 As ComControl.ComEdit
    Friend WithEvents pnlDayC1_1 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC1_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_1 As ComControl.ComEdit
    ''' <summary>
    ''' Seven labels are declared apart from the cell triples.
    ''' </summary>
    Friend WithEvents lblNiti As System.Windows.Forms.Label
    Friend WithEvents lblDo As System.Windows.Forms.Label
    Friend WithEvents lblKin As System.Windows.Forms.Label
    Friend WithEvents lblMoku As System.Windows.Forms.Label
    Friend WithEvents lblSui As System.Windows.Forms.Label
    Friend WithEvents lblKa As System.Windows.Forms.Label
    Friend WithEvents lblGetu As System.Windows.Forms.Label
    ''' <summary>
    ''' This triple is declared after the label group, and declaration order has no effect on
    ''' layout.
    ''' </summary>
    Friend WithEvents pnlDayC5_1 As System.Windows.Forms.Panel
    Friend WithEvents lblDayC5_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_1 As ComControl.ComEdit

#Region "コントロール内のイベント定義"
    ''' <summary>
    ''' Listeners attach with AddHandler or a Handles clause, and the delegate types fix each
    ''' event's argument list.
    ''' </summary>
    Public Event OpenZenkoWindow As OpenZenkoWindowEventHandler
    Public Event OpenSubWindow As OpenSubWindowEventHandler
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' The base UserControl is constructed before InitializeComponent, so the control exists before
    ''' its child controls are set up.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
#End Region

#Region "定数"
    ''背景色（平日）
    ''暦の背景色案
    ''　平日　　　薄オレンジ　　　 　ベージュ　ハーフベージュ　ライトベージュ
    ''　土曜　　　薄グリーン 　　　 リリー     リリーホワイト
    ''　日曜　　       　　　　    　　　　　　 ローズベージュ　朱色っぽい
    ''　除外日　　             　　　　　　　　　　　　           ホワイト
    Private CLR_FORE_月外 As Color = Color.FromArgb(80, 80, 80)
    ''' <summary>
    ''' Each FromArgb call here takes red, green and blue from 0 to 255 with full opacity, so (110,
    ''' 90, 70) is a dark brown against the 月外 background of (245, 245, 235).
    ''' </summary>
    Private CLR_FORE_平日 As Color = Color.FromArgb(110, 90, 70)
    Private CLR_FORE_土曜 As Color = Color.FromArgb(70, 110, 180)
    Private CLR_FORE_休日 As Color = Color.FromArgb(210, 85, 80)

    ''' <summary>
    ''' Each background shares its suffix with a foreground above, so a cell category picks one
    ''' matching pair.
    ''' </summary>
    Private CLR_BACK_月外 As Color = Color.FromArgb(245, 245, 235)
    Private CLR_BACK_平日 As Color = Color.FromArgb(250, 245, 210)
    Private CLR_BACK_土曜 As Color = Color.FromArgb(232, 236, 234)
    Private CLR_BACK_休日 As Color = Color.FromArgb(246, 233, 224)

    ''' <summary>
    ''' The current-day backgrounds are darker versions of the plain ones: the weekday blue falls
    ''' from 210 to 160, Saturday goes from (232, 236, 234) to (214, 222, 228), and holiday from
    ''' (246, 233, 224) to (242, 217, 208).
    ''' </summary>
    Private CLR_BACK_当日平日 As Color = Color.FromArgb(250, 245, 160)
    Private CLR_BACK_当日土曜 As Color = Color.FromArgb(214, 222, 228)
    Private CLR_BACK_当日休日 As Color = Color.FromArgb(242, 217, 208)
#End Region

#Region "フィールド"
    '***************************************************************************
    'カレンダー上の日付値を持つテキストボックスコントロールリスト
    '***************************************************************************
    '日付のパネル
    Private _DayPn As List(Of Panel)
    ''' <summary>
    ''' These lists are declared without New and stay Nothing until assigned, so adding to them
    ''' earlier would throw.
    ''' </summary>
    Private _DayLb As List(Of Label)
    Private _DayTx As List(Of ComControl.ComEdit)
    ''' <summary>
    ''' _DayYb is a fourth list of labels, separate from _DayLb.
    ''' </summary>
    Private _DayYb As List(Of Label)
    '***************************************************************************
    ' 当月
    '***************************************************************************
    Private _当月 As DateTime
    ''' <summary>
    ''' Code that reads _選択日 must allow for Nothing, which is its starting value.
    ''' </summary>
    Private _選択日 As Panel = Nothing

#End Region

End Class
