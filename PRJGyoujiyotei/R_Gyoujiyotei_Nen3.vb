''' <summary>The whole school year, April to March, on one B4 page (F_Where turns it landscape).</summary>
Public Class R_Gyoujiyotei_Nen3
    Inherits GrapeCity.ActiveReports.SectionReport

    Private ReadOnly L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI

    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI)
        Me.L_TC_YOTEI = L_TC_YOTEI
        Document.Printer.PaperSize = New Drawing.Printing.PaperSize("B4", 1012, 1433)
    End Sub

    Protected Overrides Sub PutPages()
        PutYear(Me, L_TC_YOTEI, {4, 5, 6, 7, 8, 9, 10, 11, 12, 1, 2, 3}, 7)
    End Sub
End Class
