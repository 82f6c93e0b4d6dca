Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    Friend WithEvents txtDayC6_3 As ComControl.ComEdit
    Friend WithEvents lblDayC6_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_4 As ComControl.ComEdit
    Friend WithEvents lblDayC6_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_5 As ComControl.ComEdit
    Friend WithEvents lblDayC6_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_6 As ComControl.ComEdit
    Friend WithEvents lblDayC6_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_7 As ComControl.ComEdit
    Friend WithEvents lblDayC6_7 As System.Windows.Forms.Label
    Friend WithEvents pnlList As System.Windows.Forms.Panel
    Friend WithEvents chkDay31 As ComControl.ComCheckBox
    Friend WithEvents chkDay30 As ComControl.ComCheckBox
    Friend WithEvents chkDay29 As ComControl.ComCheckBox
    Friend WithEvents chkDay27 As ComControl.ComCheckBox
    Friend WithEvents chkDay28 As ComControl.ComCheckBox
    Friend WithEvents chkDay26 As ComControl.ComCheckBox
    Friend WithEvents chkDay25 As ComControl.ComCheckBox
    Friend WithEvents chkDay24 As ComControl.ComCheckBox
    Friend WithEvents chkDay23 As ComControl.ComCheckBox
    Friend WithEvents chkDay22 As ComControl.ComCheckBox
    Friend WithEvents chkDay21 As ComControl.ComCheckBox
    Friend WithEvents chkDay20 As ComControl.ComCheckBox
    Friend WithEvents chkDay19 As ComControl.ComCheckBox
    Friend WithEvents chkDay18 As ComControl.ComCheckBox
    Friend WithEvents chkDay17 As ComControl.ComCheckBox
    Friend WithEvents chkDay16 As ComControl.ComCheckBox
    Friend WithEvents chkDay15 As ComControl.ComCheckBox
    Friend WithEvents chkDay14 As ComControl.ComCheckBox
    Friend WithEvents chkDay13 As ComControl.ComCheckBox
    Friend WithEvents chkDay11 As ComControl.ComCheckBox
    Friend WithEvents chkDay12 As ComControl.ComCheckBox
    Friend WithEvents chkDay10 As ComControl.ComCheckBox
    Friend WithEvents chkDay9 As ComControl.ComCheckBox
    Friend WithEvents chkDay8 As ComControl.ComCheckBox
    Friend WithEvents chkDay7 As ComControl.ComCheckBox
    Friend WithEvents chkDay6 As ComControl.ComCheckBox
    Friend WithEvents chkDay5 As ComControl.ComCheckBox
    Friend WithEvents chkDay4 As ComControl.ComCheckBox
    Friend WithEvents chkDay3 As ComControl.ComCheckBox
    Friend WithEvents chkDay2 As ComControl.ComCheckBox
    Friend WithEvents chkDay1 As ComControl.ComCheckBox
End Class
