Imports ClosedXML.Excel
Imports ComShare.GL
Imports ComShare.MS
Imports PRJ_Gyoujiyotei

''' <summary>The five Excel layouts of F_Where (mode 1), written into copies of the templates.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class ExcelTests

    ''' <summary>
    ''' One fixed temp file serves both as the path given to the save dialog and as the workbook
    ''' read back. SetUp deletes it before each test, and File.Delete does not throw when the file
    ''' is missing. Because of this, a file left by an earlier test cannot make
    ''' CancelledSaveDialogWritesNothing pass.
    ''' </summary>
    Private ReadOnly _File As String = IO.Path.Combine(IO.Path.GetTempPath(), "schedule-test.xlsx")
    ''' <summary>
    ''' Indexed by DayOfWeek, so Sunday is 0 and Saturday 6.
    ''' </summary>
    Private Shared ReadOnly Weekdays() As String = {"(日)", "(月)", "(火)", "(水)", "(木)", "(金)", "(土)"}

    <SetUp>
    Public Sub SetUp()
        NewSchool()
        IO.File.Delete(_File)
    End Sub

    ''' <summary>Presses the Excel button, picks a layout (a radio button of F_Where) and saves.</summary>
    Private Function Output(ByVal form As ScheduleForm, ByVal layout As String, Optional ByVal secondHalf As Boolean = False) As IXLWorksheet
        ' The path, the OK answer and the F_Where handler are all set up before the button is
        ' pressed, since they are used while the click runs.
        ComShare.clsUtil.QueuedPaths.Enqueue(_File)
        clsMsg.QueuedAnswers.Enqueue(DialogResult.OK)
        WhenShown(Of F_Where)(Sub(d)
                                  Find(Of RadioButton)(d, layout).Checked = True
                                  d.rdbShimo.Checked = secondHalf
                                  d.btnOk.PerformClick()
                              End Sub)
        Find(Of Button)(form, "btnExcel").PerformClick()
        ThrowFailure()
        ' The written file is opened, and its first worksheet returned, only once the log ends
        ' with File_Save00002.
        Assert.That(clsMsg.Log.Last(), [Is].EqualTo(clsMsg.メッセージID.File_Save00002))
        Return New XLWorkbook(_File).Worksheet(1)
    End Function

    ''' <summary>
    ''' The tests expect this grey on a Sunday with no entry and on holiday-flagged days. They
    ''' expect no grey on a Saturday whose entry has no holiday flag, or on 始業式, which is saved
    ''' without that flag.
    ''' </summary>
    Private Shared Function Grey(ByVal cell As IXLCell) As Boolean
        Return cell.Style.Fill.BackgroundColor.Equals(XLColor.LightGray)
    End Function

    <Test>
    Public Sub MonthAsCalendar()
        ' A Saturday of this month with an entry that is no holiday.
        Dim saturday As New Date(Today.Year, Today.Month, 1)
        Do While saturday.DayOfWeek <> DayOfWeek.Saturday
            saturday = saturday.AddDays(1)
        Loop
        ' A Sunday of this month with no entry.
        Dim sunday As Date = saturday.AddDays(1)
        Do While ComDB.DBGlobal.G_TC.L_TC_YOTEI.FindData(sunday.ToString("yyyyMMdd")).datDate <> ""
            sunday = sunday.AddDays(7)
        Loop
        Using form = OpenSchedule()
            Dim key As String = CellOf(form, saturday)
            Click(Find(Of ComControl.ComEdit)(form, "txtDayC" & key))
            Dim dialog As F_CalendarYotei = DayDialog(form)
            dialog.txtYotei.Text = "授業参観"
            dialog.chkHol.Checked = False
            dialog.btnOk.PerformClick()
            Dim sheet = Output(form, "rdbMonth")
            Assert.That(sheet.Name, [Is].EqualTo(Today.Year & "年" & Today.Month & "月"))
            Assert.That(sheet.Cell("A1").GetString(), [Is].EqualTo(Today.Year & "年" & Today.Month & "月の行事予定表"))
            ' Two columns a weekday from Monday (A, B), two rows a week from row 3.
            Dim cellAt = Function(day As Date) sheet.Cell(3 + 2 * ((day - CellDate(form, "1_1")).Days \ 7), 1 + 2 * ((day.DayOfWeek + 6) Mod 7))
            Dim tenth As New Date(Today.Year, Today.Month, 10)
            Assert.That(cellAt(tenth).GetString(), [Is].EqualTo(Today.Month & "/10"))
            Assert.That(cellAt(tenth).CellRight().GetString(), [Is].EqualTo(Weekdays(tenth.DayOfWeek)))
            Assert.That(cellAt(tenth).CellBelow().GetString(), [Is].EqualTo("校内研修"))
            ' The entry saved through the dialog appears in the cell below the Saturday's date
            ' cell.
            Assert.That(cellAt(saturday).CellBelow().GetString(), [Is].EqualTo("授業参観"))
            Assert.That(Grey(cellAt(saturday)), [Is].False)
            Assert.That(Grey(cellAt(sunday)), [Is].True)
            Assert.That(Grey(cellAt(tenth)), [Is].False)
            ' Days of the months around are left blank.
            Assert.That(sheet.Cell("A3").GetString(), [Is].EqualTo(If(CellDate(form, "1_1").Day = 1, Today.Month & "/1", "")))
        End Using
    End Sub

    <Test>
    Public Sub MonthAsList()
        Using form = OpenSchedule()
            form.rdoList.PerformClick()
            ChooseMonth(form, 4)
            Dim sheet = Output(form, "rdbMonth")
            Dim april As New Date(clsGlobal.G_Nendo, 4, 1)
            Assert.That(sheet.Name, [Is].EqualTo(clsGlobal.G_Nendo & "年4月"))
            ' Days 1-16 in A/B from row 3, days 17 on in D/E from row 3; weekday below the day.
            Assert.That(sheet.Cell("A3").GetString(), [Is].EqualTo("1"))
            Assert.That(sheet.Cell("A4").GetString(), [Is].EqualTo(Weekdays(april.DayOfWeek)))
            Assert.That(sheet.Cell("B17").GetString(), [Is].EqualTo("始業式"))
            Assert.That(sheet.Cell("D27").GetString(), [Is].EqualTo("29"))
            Assert.That(sheet.Cell("E27").GetString(), [Is].EqualTo("昭和の日"))
            ' For the holiday 29 April, both the day cell and the weekday cell below it are grey.
            Assert.That(Grey(sheet.Cell("D27")) AndAlso Grey(sheet.Cell("D28")), [Is].True)
            ' 始業式 is saved without the holiday flag: not grey, on a weekend too.
            Assert.That(Grey(sheet.Cell("A17")), [Is].False)
        End Using
    End Sub

    <Test>
    Public Sub YearOnB4()
        Using form = OpenSchedule()
            Dim sheet = Output(form, "rdbB4")
            Dim gengo = clsGlobal.G_Gengo.GetGengoData(clsGlobal.G_Nendo, "")
            Assert.That(sheet.Name, [Is].EqualTo("行事予定表【年間】"))
            Assert.That(sheet.Cell("A1").GetString(), [Is].EqualTo("■" & gengo.GengoName & gengo.Wareki1 & "年度（" & clsGlobal.G_Nendo & "）　行事予定表■"))
            ' Each month takes three columns from A. The month m places after April starts at
            ' column 1 + 3m, so January (m = 9) starts at AB (28) and March (m = 11) at AH (34).
            Assert.That(sheet.Cell("A2").GetString(), [Is].EqualTo("(" & clsGlobal.G_Nendo & "年)4月"))
            Assert.That(sheet.Cell("AB2").GetString(), [Is].EqualTo("(" & (clsGlobal.G_Nendo + 1) & "年)1月"))
            ' Day d of a month on row 2 + 2d: 8 April, 29 April (a holiday), 25 March.
            Assert.That(sheet.Cell("B18").GetString(), [Is].EqualTo("始業式"))
            Assert.That(Grey(sheet.Cell("A60")), [Is].True)
            Assert.That(sheet.Cell("AH52").GetString(), [Is].EqualTo("25"))
            Assert.That(sheet.Cell("AI52").GetString(), [Is].EqualTo("修了式"))
        End Using
    End Sub

    <Test>
    Public Sub FirstAndSecondHalfOnA4()
        Using form = OpenSchedule()
            Dim sheet = Output(form, "rdbA4")
            Assert.That(sheet.Name, [Is].EqualTo("行事予定表【年間_前半】"))
            Assert.That(sheet.Cell("A2").GetString(), [Is].EqualTo("(" & clsGlobal.G_Nendo & "年)4月"))
            ' 20 July: the fourth block (J/K).
            Assert.That(sheet.Cell("J42").GetString(), [Is].EqualTo("20"))
            Assert.That(sheet.Cell("K42").GetString(), [Is].EqualTo("終業式"))

            ' The file is deleted first so the sheet read back can come only from the second save.
            IO.File.Delete(_File)
            ' With rdbShimo ticked, January lands in the fourth block (J) and March in the sixth
            ' (P, column 16), so the sheet starts at October.
            sheet = Output(form, "rdbA4", True)
            Assert.That(sheet.Name, [Is].EqualTo("行事予定表【年間_後半】"))
            Assert.That(sheet.Cell("J2").GetString(), [Is].EqualTo("(" & (clsGlobal.G_Nendo + 1) & "年)1月"))
            ' 3 November (a holiday) in D/E, 25 March in P/Q.
            Assert.That(sheet.Cell("E8").GetString(), [Is].EqualTo("文化の日"))
            Assert.That(Grey(sheet.Cell("D8")) AndAlso Grey(sheet.Cell("D9")), [Is].True)
            Assert.That(sheet.Cell("Q52").GetString(), [Is].EqualTo("修了式"))
        End Using
    End Sub

    <Test>
    Public Sub CancelledSaveDialogWritesNothing()
        Using form = OpenSchedule()
            ' Only an empty path is queued and no message answer. After OK on F_Where, the test
            ' expects no file, no logged message and no F_Where still open.
            ComShare.clsUtil.QueuedPaths.Enqueue("")
            WhenShown(Of F_Where)(Sub(d) d.btnOk.PerformClick())
            Find(Of Button)(form, "btnExcel").PerformClick()
            ThrowFailure()
            Assert.That(IO.File.Exists(_File), [Is].False)
            Assert.That(clsMsg.Log, [Is].Empty)
            Assert.That(Application.OpenForms.OfType(Of F_Where)(), [Is].Empty)
        End Using
    End Sub

End Class
