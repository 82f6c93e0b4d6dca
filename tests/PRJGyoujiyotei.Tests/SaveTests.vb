Imports ComDB.DBGlobal
Imports ComShare.GL

''' <summary>Saving on Close (fncUpd): view choice, entries, open flag and, for a 総合
''' teacher, each class's attendance register, in one transaction.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class SaveTests

    <SetUp>
    Public Sub SetUp()
        NewSchool()
    End Sub

    Private Shared Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        G_DB.Connect()
        Try
            Return G_DB.FillParam(sql, values)
        Finally
            G_DB.DisConnect(True)
        End Try
    End Function

    Private Shared Function Entry(ByVal day As Date) As DataRow
        Dim dt As DataTable = Query("SELECT * FROM M_YOTEI WHERE TeacherId = @p0 AND datDate = @p1", "T001", day.ToString("yyyyMMdd"))
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0))
    End Function

    ''' <summary>A weekday of the month (1-12) with no entry, after the given day of the month.</summary>
    Private Shared Function Weekday(ByVal month As Integer, ByVal afterDay As Integer) As Date
        Dim day As Date = MonthStart(month).AddDays(afterDay)
        Do While day.DayOfWeek = DayOfWeek.Saturday OrElse day.DayOfWeek = DayOfWeek.Sunday OrElse Entry(day) IsNot Nothing
            day = day.AddDays(1)
        Loop
        Return day
    End Function

    <Test>
    Public Sub CloseSavesViewEntriesOpenFlagAndTheClassRegister()
        Dim holiday As Date = Weekday(6, 9)
        Using form = OpenSchedule()
            form.rdoList.PerformClick()
            ChooseMonth(form, 6)
            Find(Of ComControl.ComEdit)(form, "txtDay" & holiday.Day).Text = "運動会の振替休日"
            Find(Of ComControl.ComCheckBox)(form, "chkDay" & holiday.Day).Checked = True
            form.rdoClose.Checked = True
            form.Close()
        End Using
        Assert.That(Entry(holiday)("Yotei"), [Is].EqualTo("運動会の振替休日"))
        Assert.That(Entry(holiday)("KyujitsuFlg"), [Is].EqualTo(1))
        Assert.That(Query("SELECT S01 FROM M_PRINT_DEFAULT WHERE TeacherId = @p0 AND Title = @p1", "T001", "ScheduleForm").Rows(0)(0), [Is].EqualTo("2"))
        Assert.That(Query("SELECT OpenFlg FROM M_SENSEI WHERE TeacherId = @p0", "T001").Rows(0)(0), [Is].EqualTo(0))
        ' June lies in the first of three terms: each pupil of both classes has the school days of
        ' April to August, the saved days without the holiday flag and the weekdays without an entry.
        Dim expected As Integer = 0
        Dim day As New Date(clsGlobal.G_Nendo, 4, 1)
        Do While day <= New Date(clsGlobal.G_Nendo, 8, 31)
            Dim saved As DataRow = Entry(day)
            If If(saved Is Nothing, day.DayOfWeek <> DayOfWeek.Saturday AndAlso day.DayOfWeek <> DayOfWeek.Sunday, saved("KyujitsuFlg") = 0) Then expected += 1
            day = day.AddDays(1)
        Loop
        For Each pupil As String In {"J001", "J002", "J003"}
            Assert.That(Query("SELECT JugyoNissu FROM D_JIDO_INFO WHERE JidoId = @p0 AND Gaki = 1", pupil).Rows(0)(0), [Is].EqualTo(expected))
        Next
        Assert.That(Query("SELECT JugyoFlg FROM D_SYUSSEKI_D WHERE ClassId = @p0 AND datDate = @p1", "C12", holiday.ToString("yyyyMMdd")).Rows(0)(0), [Is].EqualTo(0))

        ' Started again, the schedule shows the saved entry in the saved view.
        Login("T001")
        Using form = OpenSchedule()
            ChooseMonth(form, 6)
            Assert.That(form.rdoList.Checked, [Is].True)
            Assert.That(Find(Of ComControl.ComEdit)(form, "txtDay" & holiday.Day).Text, [Is].EqualTo("運動会の振替休日"))
            Assert.That(form.rdoClose.Checked, [Is].True)
        End Using
    End Sub

    <Test>
    Public Sub OnlyChangedOrNonDefaultDaysAreWritten()
        Dim countSql As String = "SELECT COUNT(*) FROM M_YOTEI WHERE TeacherId = @p0 AND datDate LIKE @p1"
        Dim september As Object = Query(countSql, "T001", clsGlobal.G_Nendo & "09%").Rows(0)(0)
        Using form = OpenSchedule()
            ' An untouched month writes nothing: weekends stay holidays by default.
            ChooseMonth(form, 9)
            ' 始業式 is changed behind the screen: an unchanged entry is not written back.
            G_DB.Connect()
            G_DB.ExecuteParam("UPDATE M_YOTEI SET Yotei = @p0 WHERE datDate = @p1", "changed elsewhere", clsGlobal.G_Nendo & "0408")
            G_DB.DisConnect(True)
            form.Close()
        End Using
        Assert.That(Query(countSql, "T001", clsGlobal.G_Nendo & "09%").Rows(0)(0), [Is].EqualTo(september))
        Assert.That(Entry(New Date(clsGlobal.G_Nendo, 4, 8))("Yotei"), [Is].EqualTo("changed elsewhere"))
    End Sub

    <Test>
    Public Sub AFailureRollsEverythingBack()
        Dim day As Date = Weekday(5, 9)
        G_DB.Connect()
        G_DB.ExecuteParam("DROP TABLE D_JIDO_INFO")
        G_DB.DisConnect(True)
        Using form = OpenSchedule()
            form.rdoList.PerformClick()
            ChooseMonth(form, 5)
            Find(Of ComControl.ComEdit)(form, "txtDay" & day.Day).Text = "保存されない"
            Assert.That(Sub() form.Close(), Throws.Exception)
        End Using
        Assert.That(Entry(day), [Is].Null)
        Assert.That(Query("SELECT COUNT(*) FROM M_PRINT_DEFAULT").Rows(0)(0), [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub CloseInViewModeSavesNothing()
        Dim day As Date = Weekday(5, 9)
        Using form = OpenSchedule(0)
            form.rdoList.PerformClick()
            ChooseMonth(form, 5)
            Find(Of ComControl.ComEdit)(form, "txtDay" & day.Day).Text = "保存されない"
            form.Close()
        End Using
        Assert.That(Entry(day), [Is].Null)
    End Sub

End Class
