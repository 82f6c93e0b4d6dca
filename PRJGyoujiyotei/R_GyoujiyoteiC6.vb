''' <summary>A month as a calendar on an A4 page: the weeks from firstDate (a Monday) to endDate,
''' each day a box with its date, shaded or not, over its entry; days of other months left blank.</summary>
Public Class R_GyoujiyoteiC6
    Inherits GrapeCity.ActiveReports.SectionReport

    Private ReadOnly L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI
    Private ReadOnly month As Integer
    Private ReadOnly firstDate As Date
    Private ReadOnly endDate As Date

    Public Sub New(ByVal L_TC_YOTEI As ComTeacher.LIST_TC_YOTEI, ByVal month As Integer, ByVal firstDate As String, ByVal endDate As String)
        Me.L_TC_YOTEI = L_TC_YOTEI
        Me.month = month
        Me.firstDate = CDate(firstDate)
        Me.endDate = CDate(endDate)
    End Sub

    Protected Overrides Sub PutPages()
        Dim weeks As Integer = (endDate - firstDate).Days \ 7 + 1
        Dim columnWidth As Single = (PageSize.Width - 2 * PageMargin) / 7
        Dim top As Single = PageMargin + 84
        Dim rowHeight As Single = (PageSize.Height - PageMargin - top) / weeks
        NewPage()
        PutCell(PageMargin, PageMargin, PageSize.Width - 2 * PageMargin, 40, MonthTitle(month), 16, border:=False)
        For i As Integer = 0 To weeks * 7 - 1
            Dim day As Date = firstDate.AddDays(i)
            Dim x As Single = PageMargin + (i Mod 7) * columnWidth
            Dim y As Single = top + (i \ 7) * rowHeight
            If i < 7 Then PutCell(x, top - 24, columnWidth, 24, "日月火水木金土".Chars(day.DayOfWeek), 10)
            If day.Month = month Then
                PutCell(x, y, columnWidth, 22, day.Month & "/" & DayName(day), 9, IsShaded(L_TC_YOTEI, day))
                ' The calendar keeps the entry's line breaks, as its Excel layout does.
                PutCell(x, y + 22, columnWidth, rowHeight - 22, L_TC_YOTEI.FindData(day.ToString("yyyyMMdd")).Yotei, 9, align:=ContentAlignment.TopLeft)
            Else
                PutCell(x, y, columnWidth, rowHeight, "", 9)
            End If
        Next
    End Sub
End Class
