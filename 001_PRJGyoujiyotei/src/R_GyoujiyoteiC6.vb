' PLACEHOLDER (to be written): report of the schedule.
Public Class R_GyoujiyoteiC6
    Inherits GrapeCity.ActiveReports.SectionReport
    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI, ByVal month As Integer, ByVal firstDate As String, ByVal endDate As String)
    End Sub
End Class
