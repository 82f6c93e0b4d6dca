Partial Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    Friend WithEvents txtDayC3_4 As ComControl.ComEdit
    Friend WithEvents lblDayC3_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_5 As ComControl.ComEdit
    Friend WithEvents lblDayC3_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_6 As ComControl.ComEdit
    Friend WithEvents lblDayC3_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC3_7 As ComControl.ComEdit
    Friend WithEvents lblDayC3_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_1 As ComControl.ComEdit
    Friend WithEvents lblDayC4_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_2 As ComControl.ComEdit
    Friend WithEvents lblDayC4_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_3 As ComControl.ComEdit
    Friend WithEvents lblDayC4_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_4 As ComControl.ComEdit
    Friend WithEvents lblDayC4_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_5 As ComControl.ComEdit
    Friend WithEvents lblDayC4_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_6 As ComControl.ComEdit
    Friend WithEvents lblDayC4_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC4_7 As ComControl.ComEdit
    Friend WithEvents lblDayC4_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_1 As ComControl.ComEdit
    Friend WithEvents lblDayC5_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_2 As ComControl.ComEdit
    Friend WithEvents lblDayC5_2 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_3 As ComControl.ComEdit
    Friend WithEvents lblDayC5_3 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_4 As ComControl.ComEdit
    Friend WithEvents lblDayC5_4 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_5 As ComControl.ComEdit
    Friend WithEvents lblDayC5_5 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_6 As ComControl.ComEdit
    Friend WithEvents lblDayC5_6 As System.Windows.Forms.Label
    Friend WithEvents txtDayC5_7 As ComControl.ComEdit
    Friend WithEvents lblDayC5_7 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_1 As ComControl.ComEdit
    Friend WithEvents lblDayC6_1 As System.Windows.Forms.Label
    Friend WithEvents txtDayC6_2 As ComControl.ComEdit
    Friend WithEvents lblDayC6_2 As System.Windows.Forms.Label
End Class
