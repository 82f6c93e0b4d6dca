Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    Friend WithEvents btnBack As ComControl.ComHimaButton
    Friend WithEvents btnNext As ComControl.ComHimaButton
    Friend WithEvents btnToday As ComControl.ComHimaButton
    Friend WithEvents pnlCalendar As System.Windows.Forms.Panel
    Friend WithEvents lblNiti As System.Windows.Forms.Label
    Friend WithEvents lblDo As System.Windows.Forms.Label
    Friend WithEvents lblKin As System.Windows.Forms.Label
    Friend WithEvents lblMoku As System.Windows.Forms.Label
    Friend WithEvents lblSui As System.Windows.Forms.Label
    Friend WithEvents lblKa As System.Windows.Forms.Label
    Friend WithEvents lblDayC1_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_1 As ComControl.ComEdit
    Friend WithEvents lblGetu As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_2 As ComControl.ComEdit
    Friend WithEvents lblDayC1_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_3 As ComControl.ComEdit
    Friend WithEvents lblDayC1_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_4 As ComControl.ComEdit
    Friend WithEvents lblDayC1_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_5 As ComControl.ComEdit
    Friend WithEvents lblDayC1_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_6 As ComControl.ComEdit
    Friend WithEvents lblDayC1_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC1_7 As ComControl.ComEdit
    Friend WithEvents lblDayC1_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_1 As ComControl.ComEdit
    Friend WithEvents lblDayC2_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_2 As ComControl.ComEdit
    Friend WithEvents lblDayC2_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_3 As ComControl.ComEdit
    Friend WithEvents lblDayC2_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_4 As ComControl.ComEdit
    Friend WithEvents lblDayC2_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_5 As ComControl.ComEdit
    Friend WithEvents lblDayC2_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_6 As ComControl.ComEdit
    Friend WithEvents lblDayC2_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC2_7 As ComControl.ComEdit
    Friend WithEvents lblDayC2_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_1 As ComControl.ComEdit
    Friend WithEvents lblDayC3_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_2 As ComControl.ComEdit
    Friend WithEvents lblDayC3_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_3 As ComControl.ComEdit
    Friend WithEvents lblDayC3_3 As System.Windows.Forms.Label

End Class
