''' <summary>The school year's second half, October to March, on an A4 page.</summary>
Public Class R_Gyoujiyotei_Nen2
    Inherits GrapeCity.ActiveReports.SectionReport

    Private ReadOnly L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI

    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI)
        Me.L_TC_YOTEI = L_TC_YOTEI
    End Sub

    Protected Overrides Sub PutPages()
        PutYear(Me, L_TC_YOTEI, {10, 11, 12, 1, 2, 3}, 8)
    End Sub
End Class
