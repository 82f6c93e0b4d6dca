Imports System.Reflection
Imports System.Text.RegularExpressions
Imports ComShare.GL.clsGlobal
Imports ComShare.MS
Imports GrapeCity.ActiveReports.Document
Imports PRJ_Gyoujiyotei

''' <summary>The Print button previews the five reports in F_Viewer through F_Where.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ReportTests

    ''' <summary>
    ''' Timers started by WhenShown, kept so TearDown can dispose those still waiting for a form
    ''' that never showed.
    ''' </summary>
    Private ReadOnly Timers As New List(Of Timer)

    <SetUp>
    Public Sub SetUp()
        ' NewSchool deletes the temporary database file, clears the queued answers, the message
        ' log and the queued paths, and signs in T001, so each test starts from the same sample
        ' school.
        NewSchool()
    End Sub

    <TearDown>
    Public Sub TearDown()
        ' A timer whose form never appeared is still ticking; disposing it keeps it from firing
        ' into a later test.
        Timers.ForEach(Sub(t) t.Dispose())
        Timers.Clear()
    End Sub

    <Test>
    Public Sub MonthlyCalendarShowsTheMonthOnItsDaysWithHolidaysShaded()
        ' The first Wednesday on or after the 15th falls in the middle of April, so it is always a
        ' cell of April's calendar and never a day of March or May.
        Dim outing As Date = FirstOn(MonthStart(4).AddDays(14), DayOfWeek.Wednesday)
        Dim pages As List(Of Page)
        Using form = OpenSchedule()
            ' ChooseMonth selects index (month + 8) Mod 12: April gives 0, so the box runs April
            ' to March.
            ChooseMonth(form, 4)
            ' Calendar text boxes are named by the "row_col" cell that CellOf finds for the date.
            Find(Of ComControl.ComEdit)(form, "txtDayC" & CellOf(form, outing)).Text = "遠足"
            pages = Preview(form)
        End Using
        Assert.That(pages.Count, [Is].EqualTo(1))
        Assert.That(Texts(pages(0)), Does.Contain(MonthStart(4).Year & "年4月の行事予定表"))
        ' below:=True looks for each entry under its day cell, and the day texts carry their
        ' month, as "4/29(水)".
        Dim shown = Days(pages(0), below:=True)
        ' April's days only: those of March and May in the six weeks stay blank.
        Assert.That(shown.Count, [Is].EqualTo(30))
        Assert.That(shown(InCalendar(MonthStart(4).AddDays(7))), [Is].EqualTo((False, "始業式")))
        Assert.That(shown(InCalendar(MonthStart(4).AddDays(28))), [Is].EqualTo((True, "昭和の日")))
        Assert.That(shown(InCalendar(outing)), [Is].EqualTo((False, "遠足")))
        ' A weekend day without an entry is still shaded, with an empty entry.
        Assert.That(shown(InCalendar(FirstOn(MonthStart(4), DayOfWeek.Saturday))), [Is].EqualTo((True, "")))
        Assert.That(shown(InCalendar(FirstOn(MonthStart(4), DayOfWeek.Tuesday))), [Is].EqualTo((False, "")))
    End Sub

    <Test>
    Public Sub MonthlyListShowsEachDayWithItsWeekdayAndAWeekendEntryNotMarkedHolidayUnshaded()
        Dim saturday As Date = FirstOn(MonthStart(7), DayOfWeek.Saturday)
        Dim pages As List(Of Page)
        Using form = OpenSchedule()
            ChooseMonth(form, 7)
            form.rdoList.PerformClick()
            ' List controls are named by the day of the month. Unchecking clears the Saturday's
            ' holiday flag, so the Saturday prints unshaded.
            Find(Of CheckBox)(form, "chkDay" & saturday.Day).Checked = False
            Find(Of ComControl.ComEdit)(form, "txtDay" & saturday.Day).Text = "授業参観"
            pages = Preview(form)
        End Using
        Assert.That(pages.Count, [Is].EqualTo(1))
        Assert.That(Texts(pages(0)), Does.Contain(MonthStart(7).Year & "年7月の行事予定表"))
        Dim shown = Days(pages(0))
        Assert.That(shown.Count, [Is].EqualTo(31))
        Assert.That(shown(DayText(MonthStart(7).AddDays(19))), [Is].EqualTo((False, "終業式")))
        Assert.That(shown(DayText(saturday)), [Is].EqualTo((False, "授業参観")))
        ' The Sunday after keeps its default shading, while the Monday after is not shaded.
        Assert.That(shown(DayText(saturday.AddDays(1))), [Is].EqualTo((True, "")))
        Assert.That(shown(DayText(saturday.AddDays(2))), [Is].EqualTo((False, "")))
    End Sub

    <Test>
    Public Sub YearlyB4ShowsAprilToMarchOnOneLandscapePage()
        Dim meeting As Date = FirstOn(MonthStart(6).AddDays(7), DayOfWeek.Thursday)
        Dim pages As List(Of Page)
        Using form = OpenSchedule()
            ChooseMonth(form, 6)
            Find(Of ComControl.ComEdit)(form, "txtDayC" & CellOf(form, meeting)).Text = "保護者会"
            pages = Preview(form, "rdbB4")
        End Using
        Assert.That(pages.Count, [Is].EqualTo(1))
        ' The B4 page is wider than it is tall.
        Assert.That(pages(0).Size, [Is].EqualTo(New SizeF(1433, 1012)))
        ' The era year is G_Nendo - 2018: a school year of 2024 prints as 令和6年度.
        Assert.That(Texts(pages(0)), Does.Contain("■令和" & (G_Nendo - 2018) & "年度（" & G_Nendo & "）　行事予定表■"))
        Assert.That(Heads(pages(0)).Count, [Is].EqualTo(12))
        ' Twelve columns together hold every day from April to March: 366 when February of G_Nendo
        ' + 1 has 29 days, else 365.
        Assert.That(Heads(pages(0)).Sum(Function(h) Days(pages(0), h).Count), [Is].EqualTo(If(Date.IsLeapYear(G_Nendo + 1), 366, 365)))
        ' Only the first column's head carries the year in brackets.
        Assert.That(Days(pages(0), "(" & G_Nendo & "年)4月")(DayText(MonthStart(4).AddDays(28))), [Is].EqualTo((True, "昭和の日")))
        Assert.That(Days(pages(0), "6月")(DayText(meeting)), [Is].EqualTo((False, "保護者会")))
        Assert.That(Days(pages(0), "11月")(DayText(MonthStart(11).AddDays(2))), [Is].EqualTo((True, "文化の日")))
        Assert.That(Days(pages(0), "3月")(DayText(MonthStart(3).AddDays(24))), [Is].EqualTo((False, "修了式")))
    End Sub

    <Test>
    Public Sub YearlyA4FirstHalfShowsAprilToSeptember()
        Dim festival As Date = FirstOn(MonthStart(9).AddDays(14), DayOfWeek.Friday)
        Dim pages As List(Of Page)
        Using form = OpenSchedule()
            ChooseMonth(form, 9)
            Find(Of ComControl.ComEdit)(form, "txtDayC" & CellOf(form, festival)).Text = "文化祭"
            pages = Preview(form, "rdbA4")
        End Using
        Assert.That(pages.Count, [Is].EqualTo(1))
        ' The A4 page is taller than it is wide.
        Assert.That(pages(0).Size, [Is].EqualTo(New SizeF(827, 1169)))
        Assert.That(Heads(pages(0)), [Is].EqualTo({"(" & G_Nendo & "年)4月", "5月", "6月", "7月", "8月", "9月"}))
        ' April to September always has 30 + 31 + 30 + 31 + 31 + 30 = 183 days.
        Assert.That(Heads(pages(0)).Sum(Function(h) Days(pages(0), h).Count), [Is].EqualTo(183))
        Assert.That(Days(pages(0), "(" & G_Nendo & "年)4月")(DayText(MonthStart(4).AddDays(7))), [Is].EqualTo((False, "始業式")))
        Assert.That(Days(pages(0), "7月")(DayText(MonthStart(7).AddDays(19))), [Is].EqualTo((False, "終業式")))
        Assert.That(Days(pages(0), "9月")(DayText(festival)), [Is].EqualTo((False, "文化祭")))
    End Sub

    <Test>
    Public Sub YearlyA4SecondHalfShowsOctoberToMarchWithJanuaryInTheNextYear()
        Dim skating As Date = FirstOn(MonthStart(1).AddDays(14), DayOfWeek.Tuesday)
        Dim pages As List(Of Page)
        Using form = OpenSchedule()
            ChooseMonth(form, 1)
            Find(Of ComControl.ComEdit)(form, "txtDayC" & CellOf(form, skating)).Text = "スケート教室"
            ' rdbShimo picks the second half, so two radio buttons are clicked in F_Where before
            ' OK.
            pages = Preview(form, "rdbA4", "rdbShimo")
        End Using
        Assert.That(pages.Count, [Is].EqualTo(1))
        ' January starts the next calendar year, so its head shows G_Nendo + 1, as MonthStart(1)
        ' does.
        Assert.That(Heads(pages(0)), [Is].EqualTo({"(" & G_Nendo & "年)10月", "11月", "12月", "(" & G_Nendo + 1 & "年)1月", "2月", "3月"}))
        ' October to March holds 31 + 30 + 31 + 31 + 28 + 31 = 182 days, or 183 with a 29-day
        ' February.
        Assert.That(Heads(pages(0)).Sum(Function(h) Days(pages(0), h).Count), [Is].EqualTo(If(Date.IsLeapYear(G_Nendo + 1), 183, 182)))
        Assert.That(Days(pages(0), "11月")(DayText(MonthStart(11).AddDays(2))), [Is].EqualTo((True, "文化の日")))
        Assert.That(Days(pages(0), "(" & G_Nendo + 1 & "年)1月")(DayText(skating)), [Is].EqualTo((False, "スケート教室")))
        Assert.That(Days(pages(0), "3月")(DayText(MonthStart(3).AddDays(24))), [Is].EqualTo((False, "修了式")))
    End Sub

    <Test>
    Public Sub WithoutAPrinterPrintShowsTheMessageAndOpensNoDialog()
        Dim opened As Boolean = False
        ' If F_Where did appear, it is closed so the test cannot hang in its modal loop.
        WhenShown(Of F_Where)(Sub(where)
                                  opened = True
                                  where.Close()
                              End Sub)
        ' An OK answer is queued for the message the click is expected to show.
        clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
        Using form = OpenSchedule()
            WithoutPrinter(Sub() Find(Of Button)(form, "btnPrint").PerformClick())
        End Using
        Assert.That(clsMsg.Log, [Is].EqualTo({clsMsg.メッセージID.印刷指定エラーInfo}))
        Assert.That(opened, [Is].False)
    End Sub

    ''' <summary>Presses Print, clicks the layout's radio buttons in F_Where and OK, and returns the
    ''' pages the viewer shows before closing it.</summary>
    Private Function Preview(ByVal form As ScheduleForm, ParamArray layout() As String) As List(Of Page)
        ' Stays Nothing if the viewer never shows.
        Dim pages As List(Of Page) = Nothing
        ' Both handlers are set up before the click, because PerformClick does not return while
        ' the dialogs are modal. The timers fire from within that modal loop, first on F_Where and
        ' then, after OK, on F_Viewer.
        WhenShown(Of F_Where)(Sub(where)
                                  For Each name As String In layout
                                      Find(Of RadioButton)(where, name).PerformClick()
                                  Next
                                  where.btnOk.PerformClick()
                              End Sub)
        WhenShown(Of F_Viewer)(Sub(viewer)
                                   ' The pages are copied before Close, while the viewer still
                                   ' holds its document.
                                   pages = viewer.rvwSindan.Document.Pages.ToList()
                                   viewer.btnClose.PerformClick()
                               End Sub)
        Find(Of Button)(form, "btnPrint").PerformClick()
        Return pages
    End Function

    ''' <summary>Runs an action once on the first shown form of a type, from the message loop of
    ''' the modal dialog that shows it.</summary>
    Private Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   ' Only a visible form counts; until one is found, each tick
                                   ' simply returns and the timer keeps going.
                                   Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                   If form Is Nothing Then Return
                                   ' Stopping before the action means a tick during the action's
                                   ' own message processing cannot run it a second time.
                                   timer.Stop()
                                   action(form)
                               End Sub
        Timers.Add(timer)
        timer.Start()
    End Sub

    Private Shared Function Texts(ByVal page As Page) As List(Of String)
        Return page.Cells.Select(Function(c) c.Text).ToList()
    End Function

    ''' <summary>The heads of the month columns, e.g. "(2016年)4月", "5月".</summary>
    Private Shared Function Heads(ByVal page As Page) As List(Of String)
        ' A head is a whole cell text such as "5月", with an optional "(2024年)" in front.
        Return Texts(page).Where(Function(t) Regex.IsMatch(t, "^(\(\d+年\))?\d+月$")).ToList()
    End Function

    ''' <summary>The days a page shows, under a month's head when one is given: the day's text →
    ''' whether it is shaded, and the entry beside it (below it in a calendar).</summary>
    Private Shared Function Days(ByVal page As Page, Optional ByVal head As String = Nothing, Optional ByVal below As Boolean = False) As Dictionary(Of String, (Boolean, String))
        ' With no head the column spans the full page width. Otherwise it is the head cell's
        ' bounds, and only their left and right edges are used.
        Dim column As RectangleF = If(head Is Nothing, New RectangleF(0, 0, page.Size.Width, 1), page.Cells.Single(Function(c) c.Text = head).Bounds)
        Dim result As New Dictionary(Of String, (Boolean, String))
        ' A day cell's text is "29(水)" or "4/29(水)". It belongs to the column when its left edge
        ' lies within the head's horizontal span.
        For Each day As PageCell In page.Cells.Where(Function(c) Regex.IsMatch(c.Text, "^(\d+/)?\d+\(.\)$") AndAlso c.Bounds.Left >= column.Left AndAlso c.Bounds.Left < column.Right)
            ' In a list the entry starts at the day cell's top-right corner. In a calendar it
            ' starts at the bottom-left corner.
            Dim corner As New PointF(If(below, day.Bounds.Left, day.Bounds.Right), If(below, day.Bounds.Bottom, day.Bounds.Top))
            ' Single fails when no cell, or more than one, starts within half a unit of the
            ' corner. Add fails on a repeated day text.
            Dim entry As PageCell = page.Cells.Single(Function(c) Math.Abs(c.Bounds.Left - corner.X) < 0.5 AndAlso Math.Abs(c.Bounds.Top - corner.Y) < 0.5)
            result.Add(day.Text, (day.Shaded, entry.Text))
        Next
        Return result
    End Function

    ''' <summary>The day as the reports name it, e.g. "29(水)".</summary>
    Private Shared Function DayText(ByVal day As Date) As String
        ' DayOfWeek counts from Sunday as 0, so it indexes the string directly: a Wednesday the
        ' 29th gives "29(水)".
        Return day.Day & "(" & "日月火水木金土".Chars(day.DayOfWeek) & ")"
    End Function

    Private Shared Function InCalendar(ByVal day As Date) As String
        Return day.Month & "/" & DayText(day)
    End Function

    Private Shared Function FirstOn(ByVal from As Date, ByVal weekday As DayOfWeek) As Date
        ' Adding 7 keeps the difference non-negative. From a Saturday to a Wednesday: (3 - 6 + 7)
        ' Mod 7 = 4 days. The same weekday gives 0, the day itself.
        Return from.AddDays((weekday - from.DayOfWeek + 7) Mod 7)
    End Function

    ''' <summary>Runs an action with no printer: libcups is pointed at a scheduler that is not
    ''' there, and Mono's printer list is read anew. Mono keeps the default printer's name once it
    ''' has seen one, so that is cleared too. Afterwards both are set back.</summary>
    Private Shared Sub WithoutPrinter(ByVal action As Action)
        Try
            cupsSetServer("/nonexistent/cups.sock")
            ReloadPrinters()
            action()
        Finally
            cupsSetServer(Nothing)
            ReloadPrinters()
        End Try
    End Sub

    ''' <summary>
    ''' The empty Sub is bound to the native libcups function, and the string is passed as a C
    ''' string.
    ''' </summary>
    <Runtime.InteropServices.DllImport("libcups")>
    Private Shared Sub cupsSetServer(ByVal server As String)
    End Sub

    Private Shared Sub ReloadPrinters()
        ' The type is looked up by name in the assembly that holds PrinterSettings. If it is not
        ' there, GetType returns Nothing and the next line throws.
        Dim unix As Type = GetType(Printing.PrinterSettings).Assembly.GetType("System.Drawing.Printing.PrintingServicesUnix")
        unix.GetField("default_printer", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, "")
        ' Reading the list loads it again.
        Dim count As Integer = Printing.PrinterSettings.InstalledPrinters.Count
    End Sub

End Class
