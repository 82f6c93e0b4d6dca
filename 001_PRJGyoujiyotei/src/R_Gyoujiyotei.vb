' PLACEHOLDER (to be written): report of the schedule.
Public Class R_Gyoujiyotei
    Inherits GrapeCity.ActiveReports.SectionReport
    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI)
    End Sub
    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI, ByVal month As Integer)
    End Sub
End Class
