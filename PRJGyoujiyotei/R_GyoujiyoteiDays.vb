Imports ComShare.GL.clsGlobal
Imports ComTeacher
Imports GrapeCity.ActiveReports

''' <summary>
''' What the five schedule reports share: the day rules of F_Where's Excel layouts (entry, shading,
''' weekday) and the yearly table of months side by side. Places are in hundredths of an inch.
''' </summary>
Friend Module R_GyoujiyoteiDays

    Friend Const PageMargin As Single = 40

    ''' <summary>A day of a month of the school year: months 1-3 are in G_Nendo + 1.</summary>
    Friend Function DayOf(ByVal month As Integer, ByVal day As Integer) As Date
        Return New Date(If(month < 4, G_Nendo + 1, G_Nendo), month, day)
    End Function

    ''' <summary>The day with its weekday, e.g. "29(水)".</summary>
    Friend Function DayName(ByVal day As Date) As String
        Return day.Day & "(" & "日月火水木金土".Chars(day.DayOfWeek) & ")"
    End Function

    ''' <summary>Shaded when the saved holiday flag is 1, or when the day has no entry and is a
    ''' Saturday or Sunday.</summary>
    Friend Function IsShaded(ByVal L_TC_YOTEI As LIST_TC_YOTEI, ByVal day As Date) As Boolean
        Dim rec As TC_YOTEI = L_TC_YOTEI.FindData(day.ToString("yyyyMMdd"))
        If rec.datDate = "" Then Return day.DayOfWeek = DayOfWeek.Saturday OrElse day.DayOfWeek = DayOfWeek.Sunday
        Return rec.KyujitsuFlg = 1
    End Function

    ''' <summary>The entry on one line: line breaks and tabs taken out, as in the list and year layouts.</summary>
    Friend Function EntryLine(ByVal L_TC_YOTEI As LIST_TC_YOTEI, ByVal day As Date) As String
        Return L_TC_YOTEI.FindData(day.ToString("yyyyMMdd")).Yotei.Replace(ControlChars.CrLf, "").Replace(vbTab, "")
    End Function

    ''' <summary>e.g. "2016年4月の行事予定表".</summary>
    Friend Function MonthTitle(ByVal month As Integer) As String
        Return String.Format("{0}年{1}月の行事予定表", DayOf(month, 1).Year, month)
    End Function

    ''' <summary>The months side by side on one page under the school year's title: a head per
    ''' month, then a row per day with the day, shaded or not, and its entry.</summary>
    Friend Sub PutYear(ByVal rep As SectionReport, ByVal L_TC_YOTEI As LIST_TC_YOTEI, ByVal months() As Integer, ByVal fontSize As Single)
        Dim gengo As ComLib.ext.GengoData = G_Gengo.GetGengoData(G_Nendo, "")
        Dim width As Single = rep.PageSize.Width - 2 * PageMargin
        Dim columnWidth As Single = width / months.Length
        Dim dayWidth As Single = columnWidth * 0.36F
        Dim top As Single = PageMargin + 70
        Dim rowHeight As Single = (rep.PageSize.Height - PageMargin - top) / 31
        rep.NewPage()
        rep.PutCell(PageMargin, PageMargin, width, 40, "■" & gengo.GengoName & gengo.Wareki1 & "年度（" & G_Nendo.ToString & "）　行事予定表■", 14, border:=False)
        For i As Integer = 0 To months.Length - 1
            Dim x As Single = PageMargin + i * columnWidth
            Dim first As Date = DayOf(months(i), 1)
            ' As in the Excel layouts, the first month and January carry their year.
            rep.PutCell(x, top - 24, columnWidth, 24, If(i = 0 OrElse months(i) = 1, "(" & first.Year & "年)", "") & months(i) & "月", fontSize + 1)
            For d As Integer = 0 To Date.DaysInMonth(first.Year, first.Month) - 1
                Dim day As Date = first.AddDays(d)
                rep.PutCell(x, top + d * rowHeight, dayWidth, rowHeight, DayName(day), fontSize, IsShaded(L_TC_YOTEI, day))
                rep.PutCell(x + dayWidth, top + d * rowHeight, columnWidth - dayWidth, rowHeight, EntryLine(L_TC_YOTEI, day), fontSize, align:=ContentAlignment.MiddleLeft)
            Next
        Next
    End Sub

End Module
