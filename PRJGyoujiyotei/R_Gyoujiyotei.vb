''' <summary>A month as a list on an A4 page: one row a day with its weekday and entry.</summary>
Public Class R_Gyoujiyotei
    Inherits GrapeCity.ActiveReports.SectionReport

    Private ReadOnly L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI
    Private ReadOnly month As Integer

    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI, ByVal month As Integer)
        Me.L_TC_YOTEI = L_TC_YOTEI
        Me.month = month
    End Sub

    Protected Overrides Sub PutPages()
        Dim first As Date = DayOf(month, 1)
        Dim width As Single = PageSize.Width - 2 * PageMargin
        Dim top As Single = PageMargin + 60
        ' The space under the title is split into 31 equal rows whatever the month, so a 30-day
        ' month leaves one row empty at the page foot.
        Dim rowHeight As Single = (PageSize.Height - PageMargin - top) / 31
        NewPage()
        PutCell(PageMargin, PageMargin, width, 40, MonthTitle(month), 16, border:=False)
        ' first.Year already carries the school-year rule from DayOf, so February counts its leap
        ' day in the right calendar year.
        For d As Integer = 0 To Date.DaysInMonth(first.Year, month) - 1
            Dim day As Date = first.AddDays(d)
            ' Each row has a 90-wide day cell, with the entry filling the rest of the width.
            PutCell(PageMargin, top + d * rowHeight, 90, rowHeight, DayName(day), 10, IsShaded(L_TC_YOTEI, day))
            PutCell(PageMargin + 90, top + d * rowHeight, width - 90, rowHeight, EntryLine(L_TC_YOTEI, day), 10, align:=ContentAlignment.MiddleLeft)
        Next
    End Sub
End Class
