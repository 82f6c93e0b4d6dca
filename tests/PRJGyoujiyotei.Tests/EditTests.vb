Imports PRJ_Gyoujiyotei

''' <summary>Edit a day in the calendar through its dialog, and in the list.</summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class EditTests

    ''' <summary>
    ''' NUnit runs this before every test in the fixture, so each test starts right after its own
    ''' call to NewSchool.
    ''' </summary>
    <SetUp>
    Public Sub SetUp()
        NewSchool()
    End Sub

    <Test>
    Public Sub CalendarDayDialogWritesTextAndHolidayOnOkAndNothingOnCancel()
        Using form = OpenSchedule()
            ' A weekday of this month that is not today and has no entry.
            Dim day As New Date(Today.Year, Today.Month, 1)
            ' The day moves forward from the 1st until it is a weekday, is not today and has no
            ' entry under its yyyyMMdd key. This is why the dialog opens with the holiday box
            ' unticked, and why the label colours checked after OK can come only from the flag
            ' ticked here.
            Do While day.DayOfWeek = DayOfWeek.Saturday OrElse day.DayOfWeek = DayOfWeek.Sunday OrElse day = Today OrElse ComDB.DBGlobal.G_TC.L_TC_YOTEI.FindData(day.ToString("yyyyMMdd")).datDate <> ""
                day = day.AddDays(1)
            Loop
            Dim key As String = CellOf(form, day)
            Click(Find(Of ComControl.ComEdit)(form, "txtDayC" & key))
            Dim dialog As F_CalendarYotei = DayDialog(form)
            Assert.That(dialog.Visible, [Is].True)
            Assert.That(dialog.lblDay.Text, Does.StartWith(day.ToString("M/d") & "("))
            Assert.That(dialog.chkHol.Checked, [Is].False)
            dialog.txtYotei.Text = "開校記念日"
            dialog.chkHol.Checked = True
            dialog.btnOk.PerformClick()

            Dim lbl As Label = Find(Of Label)(form, "lblDayC" & key)
            Assert.That(dialog.Visible, [Is].False)
            Assert.That(Find(Of ComControl.ComEdit)(form, "txtDayC" & key).Text, [Is].EqualTo("開校記念日"))
            ' The same lbl object is checked again after Cancel. Tag 1 and these two colours are
            ' what OK with the holiday box ticked must leave on it.
            Assert.That(lbl.Tag, [Is].EqualTo(1))
            Assert.That(lbl.ForeColor, [Is].EqualTo(Color.FromArgb(210, 85, 80)))
            Assert.That(lbl.BackColor, [Is].EqualTo(Color.FromArgb(246, 233, 224)))

            ' The next click reuses the dialog; Cancel leaves the day as it is.
            Click(Find(Of ComControl.ComEdit)(form, "txtDayC" & key))
            ' SameAs shows the second click brings up the same dialog object. The ticked box shows
            ' it reloaded the holiday flag that OK saved.
            Assert.That(DayDialog(form), [Is].SameAs(dialog))
            Assert.That(dialog.chkHol.Checked, [Is].True)
            dialog.txtYotei.Text = "取り消す"
            dialog.chkHol.Checked = False
            dialog.btnCancel.PerformClick()
            ' Cancel must drop both the typed text and the unticked box, so the day keeps the
            ' saved text and Tag 1.
            Assert.That(Find(Of ComControl.ComEdit)(form, "txtDayC" & key).Text, [Is].EqualTo("開校記念日"))
            Assert.That(lbl.Tag, [Is].EqualTo(1))
        End Using
    End Sub

    <Test>
    Public Sub ListHolidayBoxRecoloursAndMenuClearsTheDay()
        Using form = OpenSchedule()
            form.rdoList.PerformClick()
            ChooseMonth(form, 7)
            ' 20 July holds 終業式 in the sample.
            Assert.That(form.txtDay20.Text, [Is].EqualTo("終業式"))
            ' Ticking turns both the day and the weekday labels red. After unticking, only the day
            ' label is checked.
            form.chkDay20.Checked = True
            Assert.That(form.lblDay20.ForeColor, [Is].EqualTo(Color.Red))
            Assert.That(form.lblWd20.ForeColor, [Is].EqualTo(Color.Red))
            form.chkDay20.Checked = False
            Assert.That(form.lblDay20.ForeColor, [Is].EqualTo(Color.Black))

            ' A right click on day 20 gives it cmsMenu as its menu, and Clear then empties that
            ' day.
            Click(form.txtDay20, MouseButtons.Right)
            Assert.That(form.txtDay20.ContextMenuStrip, [Is].SameAs(form.cmsMenu))
            form.tsmClear.PerformClick()
            Assert.That(form.txtDay20.Text, [Is].Empty)

            ' The menu opened again from the keyboard has no day: Clear and Excel paste do nothing.
            Clipboard.SetText("一" & vbCrLf & "二" & vbCrLf)
            form.tsmClear.PerformClick()
            form.tsmExcelPast.PerformClick()
            Assert.That(form.txtDay1.Text, [Is].Empty)
        End Using
    End Sub

    <Test>
    Public Sub ExcelPasteFillsDaysFromTheClickedOneCutTo50BytesAndStopsAfterDay31()
        Using form = OpenSchedule()
            form.rdoList.PerformClick()
            ChooseMonth(form, 1)
            Dim longLine As String = New String("あ"c, 30)
            Clipboard.SetText("書き初め" & vbCrLf & longLine & vbCrLf & "" & vbCrLf & "はみ出し" & vbCrLf)
            form.txtDay31.Text = "消える"
            ' The lines go one a day from the clicked day 29. Day 29 gets 書き初め, day 30 the
            ' 30-character line cut down, and day 31 the empty line, which wipes 消える. The fourth
            ' line would fall on day 32 and is dropped, while day 28, before the clicked day,
            ' stays empty.
            Click(form.txtDay29, MouseButtons.Right)
            form.tsmExcelPast.PerformClick()
            Assert.That(form.txtDay28.Text, [Is].Empty)
            Assert.That(form.txtDay29.Text, [Is].EqualTo("書き初め"))
            ' 50 bytes in Shift_JIS: 25 full-width characters.
            Assert.That(form.txtDay30.Text, [Is].EqualTo(New String("あ"c, 25)))
            ' An empty line empties its day; the line after day 31 is dropped.
            Assert.That(form.txtDay31.Text, [Is].Empty)
            ' No day may hold the dropped line, so the paste does not wrap round to the start of
            ' the month.
            For day As Integer = 1 To 31
                Assert.That(Find(Of ComControl.ComEdit)(form, "txtDay" & day).Text, [Is].Not.EqualTo("はみ出し"))
            Next
        End Using
    End Sub

End Class
