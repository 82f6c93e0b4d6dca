''' <summary>The school year's first half, April to September, on an A4 page.</summary>
Public Class R_Gyoujiyotei_Nen
    Inherits GrapeCity.ActiveReports.SectionReport

    Private ReadOnly L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI

    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI)
        Me.L_TC_YOTEI = L_TC_YOTEI
    End Sub

    Protected Overrides Sub PutPages()
        PutYear(Me, L_TC_YOTEI, {4, 5, 6, 7, 8, 9}, 8)
    End Sub
End Class
