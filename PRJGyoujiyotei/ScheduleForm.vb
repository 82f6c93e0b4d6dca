Option Strict Off
Option Explicit On

Imports ComClass
Imports ComLib

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    ''' <summary>
    ''' Holds the designer's non-control components. It stays Nothing until one is added, so any
    ''' code that releases it must check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlDayC5_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC2_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC4_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC3_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC2_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_6 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC5_6 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC4_6 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC3_6 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC2_6 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC6_7 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC5_7 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC4_7 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC3_7 As System.Windows.Forms.Panel
    Friend WithEvents pnlDayC2_7 As System.Windows.Forms.Panel
    Friend WithEvents cmbMonth As ComControl.ComHimaMonthCombo
    ''' <summary>
    ''' Context menu with cut, copy, paste, clear and an Excel paste entry. A right-click on a day
    ''' box of the list attaches it to that box.
    ''' </summary>
    Friend WithEvents cmsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmExcelPast As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlDayC5_1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Sub-panel for the registration method, closed or open.
    ''' </summary>
    Friend WithEvents subPnlOpen As ComControl.ComHimaSubPanel
    ''' <summary>
    ''' rdoOpen is checked when the teacher's OpenFlg is 1 and rdoClose otherwise. Saving writes
    ''' OpenFlg back as 1 for open and 0 for closed.
    ''' </summary>
    Friend WithEvents rdoClose As ComControl.ComRadioButton
    Friend WithEvents rdoOpen As ComControl.ComRadioButton

    'メニュー制御用に月単位のカレンダー内容をINデックスキーにもつテーブル
    Private HtDbDateCal As Hashtable

    '行事予定スタンダードのフォーム
    Private F_CalendarYotei As F_CalendarYotei

    '行事の登録方法(1:クローズ 2:オープン)
End Class
