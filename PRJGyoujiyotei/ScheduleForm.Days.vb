' Shows one month of schedule entries either as a 6×7 calendar grid, whose cells are keyed
' "row_col" in HtDbDateCal, or as a 31-row list, then writes edits back and saves them.
' subSetDayWeek clears every cell and applies the default colors and weekend flags. subSetDayData
' then overlays stored records from G_TC.L_TC_YOTEI and marks today, and it only recolors days
' that have a record, so it expects subSetDayWeek to have run first. subSetList reads the controls
' back and sends each day to subLstUpd_YOTEI, which passes only changed or non-default days to
' SetData. subPrintExcelExec collects edits before opening F_Where, and fncUpd saves print
' defaults, the schedule and the open flag in one transaction, recalculating attendance per class
' for one teacher category.
Imports ComShare
Imports ComShare.clsUtil
Imports ComShare.GL.clsGlobal
Imports ComDB.DBGlobal

Partial Public Class ScheduleForm
    Inherits ComControl.ComHimaFormC


#Region "メンバ変数"

#End Region

#Region "行事予定関連処理"
    ''' <summary>
    ''' Resets all 42 calendar cells and the 31 list rows for the month that starts at dtStartDate.
    ''' Text is cleared, and each cell's colors depend on whether its date falls inside the month
    ''' and on its weekday. Label Tag values and list checkboxes are also set here, and subSetList
    ''' later reads them back as the holiday flag.
    ''' </summary>
    Private Sub subSetDayWeek(dtStartDate As DateTime)
        Dim lblDay As Label = Nothing
        Dim lblWd As Label = Nothing
        Dim chkDay As ComControl.ComCheckBox = Nothing
        Dim txtDay As ComControl.ComEdit = Nothing
        Dim intRowCnt As Integer
        Dim intColCnt As Integer
        Dim dtTempDate As New DateTime
        Dim enableFlg As Boolean
        Dim dtEndDate As DateTime

        ' The last day of the month is the first day of the next month minus one day. For example,
        ' 2024/02/01 gives "2024/03" + "/01" = 2024/03/01, and one day less is 2024/02/29.
        dtEndDate = CDate((dtStartDate.AddMonths(1).ToString("yyyy/MM")) & "/01").AddDays(-1) '対象年月の末日をセット

        For intRowCnt = 1 To 6
            For intColCnt = 1 To 7
                ' Find(...)(0) requires a control with exactly this generated name, such as
                ' "lblDayC3_5", to exist somewhere under pnlCalendar. Otherwise indexing the empty
                ' result throws.
                lblDay = directCast(pnlCalendar.Controls.Find("lblDayC" & intRowCnt & "_" & intColCnt, True)(0), Label)
                txtDay = directCast(pnlCalendar.Controls.Find("txtDayC" & intRowCnt & "_" & intColCnt, True)(0), ComControl.ComEdit)
                txtDay.Text = ""

                directCast(pnlCalendar.Controls.Find("pnlDayC" & intRowCnt & "_" & intColCnt, True)(0), Panel).BackColor = Color.Transparent

                ' HtDbDateCal must hold a date for every key from "1_1" to "6_7". The key uses the
                ' same "row_col" suffix as the control names, which is how a date is tied to its
                ' cell.
                dtTempDate = HtDbDateCal.Item(intRowCnt & "_" & intColCnt)
                lblDay.Text = dtTempDate.Day.ToString

                ' Cells before the start date or after the month end are padding days from the
                ' neighboring months and get the out-of-month colors.
                If dtTempDate < dtStartDate Then
                    lblDay.ForeColor = colorFntOutDay
                    lblDay.BackColor = colorBkOutDay
                    txtDay.BackColor = colorBkOutDay
                    txtDay.ActiveBackColor = colorBkOutDay
                Else
                    If dtTempDate > dtEndDate Then
                        lblDay.ForeColor = colorFntOutDay
                        lblDay.BackColor = colorBkOutDay
                        txtDay.BackColor = colorBkOutDay
                        txtDay.ActiveBackColor = colorBkOutDay
                    Else
                        lblDay.ForeColor = colorFntDay
                        lblDay.BackColor = colorBkDay
                        txtDay.BackColor = colorBkDay
                        txtDay.ActiveBackColor = colorBkDay
                    End If
                End If


                ' Saturdays and Sundays get holiday colors only inside the month. Their Tag is set
                ' to 1 even on padding cells, so those days are also saved as holidays.
                If dtTempDate.DayOfWeek = DayOfWeek.Saturday Then
                    '祝日フラグＯＮ
                    enableFlg = (dtTempDate >= dtStartDate) And (dtTempDate <= dtEndDate)

                    If enableFlg Then
                        lblDay.ForeColor = colorFntHolDay
                        lblDay.BackColor = colorBkHolDay
                        txtDay.BackColor = colorBkHolDay
                        txtDay.ActiveBackColor = colorBkHolDay
                    End If
                    lblDay.Tag = 1
                Else
                    If dtTempDate.DayOfWeek = DayOfWeek.Sunday Then
                        '祝日フラグＯＮ
                        enableFlg = (dtTempDate >= dtStartDate) And (dtTempDate <= dtEndDate)

                        If enableFlg Then
                            lblDay.ForeColor = colorFntHolDay
                            lblDay.BackColor = colorBkHolDay
                            txtDay.BackColor = colorBkHolDay
                            txtDay.ActiveBackColor = colorBkHolDay
                        End If
                        lblDay.Tag = 1
                    Else
                        '祝日フラグＯＦＦ
                        lblDay.Tag = 0
                    End If
                End If

            Next
        Next

        ''一覧表示
        For intColCnt = 1 To 31
            ' List rows are numbered 1 to 31, one per day of the month, and every row's controls
            ' are looked up by name.
            lblDay = directCast(pnlList.Controls.Find("lblDay" & intColCnt, True)(0), Label)
            lblWd = directCast(pnlList.Controls.Find("lblWd" & intColCnt, True)(0), Label)
            chkDay = directCast(pnlList.Controls.Find("chkDay" & intColCnt, True)(0), ComControl.ComCheckBox)

            txtDay = directCast(pnlList.Controls.Find("txtDay" & intColCnt, True)(0), ComControl.ComEdit)
            txtDay.Text = ""
            chkDay.Checked = False

            ' The string only forms a valid date for days that exist. In February 2023,
            ' "2023/02/29" fails IsDate, so rows 29 to 31 are hidden.
            enableFlg = IsDate(dtStartDate.ToString("yyyy/MM/") & intColCnt)
            If enableFlg Then
                dtTempDate = CDate(dtStartDate.ToString("yyyy/MM/") & intColCnt)
                Select Case dtTempDate.DayOfWeek
                    Case DayOfWeek.Monday
                        lblWd.Text = "月"
                    Case DayOfWeek.Tuesday
                        lblWd.Text = "火"
                    Case DayOfWeek.Wednesday
                        lblWd.Text = "水"
                    Case DayOfWeek.Thursday
                        lblWd.Text = "木"
                    Case DayOfWeek.Friday
                        lblWd.Text = "金"
                    Case DayOfWeek.Saturday
                        lblWd.Text = "土"
                    Case DayOfWeek.Sunday
                        lblWd.Text = "日"
                End Select

                ' By default weekends show red labels and a checked holiday box. subSetDayData may
                ' later override this from a stored record.
                enableFlg = (dtTempDate.DayOfWeek = DayOfWeek.Saturday) OrElse (dtTempDate.DayOfWeek = DayOfWeek.Sunday)

                If enableFlg Then
                    lblDay.ForeColor = Color.Red
                    lblWd.ForeColor = Color.Red
                    chkDay.Checked = True
                Else
                    lblDay.ForeColor = Color.Black
                    lblWd.ForeColor = Color.Black
                    chkDay.Checked = False
                End If

                enableFlg = True
            Else
                enableFlg = False
            End If

            lblDay.Visible = enableFlg
            lblWd.Visible = enableFlg
            chkDay.Visible = enableFlg
            txtDay.Visible = enableFlg
        Next
    End Sub

    ''' <summary>
    ''' Overlays stored schedule records on the layout that subSetDayWeek prepared. Only the layout
    ''' whose radio button is checked is filled.
    ''' </summary>
    Private Sub subSetDayData(dtStartDate As DateTime)
        Dim chkDayHoliday As ComControl.ComCheckBox = Nothing
        Dim TC_YOTEI As ComTeacher.TC_YOTEI = Nothing
        Dim lblDay As Label = Nothing
        Dim lblWd As Label = Nothing
        Dim txtDay As ComControl.ComEdit = Nothing

        Dim dtTempDate As New DateTime
        Dim dtEndDate As DateTime
        dtEndDate = CDate((dtStartDate.AddMonths(1).ToString("yyyy/MM")) & "/01").AddDays(-1) '対象年月の末日をセット
        Dim strKey As String
        Dim strKey2 As String
        Dim intDayShift As Integer
        Dim strDay As String
        Dim intCnt As Integer
        Dim enableFlg As Boolean

        If rdoCal.Checked Then
            For Each strKey In HtDbDateCal.Keys
                '年月日順にデータを抽出
                TC_YOTEI = G_TC.L_TC_YOTEI.FindData(HtDbDateCal.Item(strKey).ToString.Replace("/", ""))
                txtDay = directCast(pnlCalendar.Controls.Find("txtDayC" & strKey, True)(0), ComControl.ComEdit)
                lblDay = directCast(pnlCalendar.Controls.Find("lblDayC" & strKey, True)(0), Label)
                dtTempDate = HtDbDateCal.Item(strKey)
                ' The fields are read without a null check, so FindData must return an object even
                ' when no record exists. An empty datDate marks that case, and the cell is left
                ' blank with its default colors.
                If TC_YOTEI.datDate = String.Empty Then
                    txtDay.Text = String.Empty
                Else
                    txtDay.Text = TC_YOTEI.Yotei
                    '祝日フラグ=１回塗り
                    If TC_YOTEI.KyujitsuFlg = 1 Then
                        enableFlg = (dtTempDate >= dtStartDate) And (dtTempDate <= dtEndDate)

                        If enableFlg Then
                            lblDay.ForeColor = colorFntHolDay
                            lblDay.BackColor = colorBkHolDay
                            txtDay.BackColor = colorBkHolDay
                            txtDay.ActiveBackColor = colorBkHolDay
                        End If
                        lblDay.Tag = 1
                    Else
                        lblDay.Tag = 0

                        Select Case dtTempDate.DayOfWeek
                            ' A stored non-holiday Saturday uses its own Saturday colors instead
                            ' of the holiday colors it received by default.
                            Case DayOfWeek.Saturday
                                enableFlg = (dtTempDate >= dtStartDate) And (dtTempDate <= dtEndDate)
                                If enableFlg Then
                                    lblDay.ForeColor = colorFntSatDay
                                    lblDay.BackColor = colorBkSatDay
                                    txtDay.BackColor = colorBkSatDay
                                    txtDay.ActiveBackColor = colorBkSatDay
                                End If
                            Case DayOfWeek.Sunday
                                enableFlg = (dtTempDate >= dtStartDate) And (dtTempDate <= dtEndDate)
                                If enableFlg Then
                                    lblDay.ForeColor = colorFntHolDay
                                    lblDay.BackColor = colorBkHolDay
                                    txtDay.BackColor = colorBkHolDay
                                    txtDay.ActiveBackColor = colorBkHolDay
                                End If
                            Case Else
                                enableFlg = (dtTempDate >= dtStartDate) And (dtTempDate <= dtEndDate)

                                If enableFlg Then
                                    lblDay.ForeColor = colorFntDay
                                    lblDay.BackColor = colorBkDay
                                    txtDay.BackColor = colorBkDay
                                    txtDay.ActiveBackColor = colorBkDay
                                End If
                        End Select

                    End If
                End If
            Next

            ' The today highlight is applied only when today falls within the displayed month. The
            ' date comparisons use the date part only, because the values are rebuilt from
            ' ToShortDateString.
            If (CDate(Now.ToShortDateString) >= dtStartDate) And (CDate(Now.ToShortDateString) <= dtEndDate) Then
                For Each strKey2 In HtDbDateCal.Keys
                    dtTempDate = HtDbDateCal.Item(strKey2)
                    If dtTempDate.ToShortDateString = Now.ToShortDateString Then
                        Dim dayColor As Color = directCast(pnlCalendar.Controls.Find("txtDayC" & strKey2, True)(0), ComControl.ComEdit).BackColor
                        ' The highlight shade is chosen from the cell's current background:
                        ' weekday, Saturday and holiday colors each map to their own "today"
                        ' variant. Any other color, such as the out-of-month color, is left
                        ' unchanged.
                        If dayColor = colorBkDay Then
                            directCast(pnlCalendar.Controls.Find("lblDayC" & strKey2, True)(0), Label).BackColor = colorBkToDay
                            directCast(pnlCalendar.Controls.Find("txtDayC" & strKey2, True)(0), ComControl.ComEdit).BackColor = colorBkToDay
                            directCast(pnlCalendar.Controls.Find("txtDayC" & strKey2, True)(0), ComControl.ComEdit).ActiveBackColor = colorBkToDay
                        Else
                            If dayColor = colorBkSatDay Then
                                directCast(pnlCalendar.Controls.Find("lblDayC" & strKey2, True)(0), Label).BackColor = colorBkSatToDay
                                directCast(pnlCalendar.Controls.Find("txtDayC" & strKey2, True)(0), ComControl.ComEdit).BackColor = colorBkSatToDay
                                directCast(pnlCalendar.Controls.Find("txtDayC" & strKey2, True)(0), ComControl.ComEdit).ActiveBackColor = colorBkSatToDay
                            Else
                                If dayColor = colorBkHolDay Then
                                    directCast(pnlCalendar.Controls.Find("lblDayC" & strKey2, True)(0), Label).BackColor = colorBkHolToDay
                                    directCast(pnlCalendar.Controls.Find("txtDayC" & strKey2, True)(0), ComControl.ComEdit).BackColor = colorBkHolToDay
                                    directCast(pnlCalendar.Controls.Find("txtDayC" & strKey2, True)(0), ComControl.ComEdit).ActiveBackColor = colorBkHolToDay
                                End If
                            End If
                        End If
                    End If
                Next
            End If
        ElseIf rdoList.Checked Then
            ' _Sectmonth is used as the month number. Months 1 to 3 take the year G_Nendo + 1 and
            ' other months take G_Nendo. For example, G_Nendo 2024 with month 2 gives "202502",
            ' and with month 4 gives "202404".
            intDayShift = _Sectmonth
            If 1 <= intDayShift AndAlso intDayShift <= 3 Then
                strDay = (G_Nendo + 1) & intDayShift.ToString.PadLeft(2, "0") '月の開始日付(s)
            Else
                strDay = G_Nendo & intDayShift.ToString.PadLeft(2, "0") '月の開始日付(s)
            End If
            For intCnt = 1 To 31
                ' Appending the zero-padded day builds keys such as "20250207". Rows for days
                ' beyond the month end are looked up too.
                TC_YOTEI = G_TC.L_TC_YOTEI.FindData(strDay & intCnt.ToString.PadLeft(2, "0"))

                lblDay = directCast(pnlList.Controls.Find("lblDay" & intCnt, True)(0), Label)
                lblWd = directCast(pnlList.Controls.Find("lblWd" & intCnt, True)(0), Label)
                chkDayHoliday = directCast(pnlList.Controls.Find("chkDay" & intCnt, True)(0), ComControl.ComCheckBox)

                txtDay = directCast(pnlList.Controls.Find("txtDay" & intCnt, True)(0), ComControl.ComEdit)
                ' Rows without a stored record keep the text, color and checkbox defaults from
                ' subSetDayWeek.
                If TC_YOTEI.datDate <> String.Empty Then
                    txtDay.Text = TC_YOTEI.Yotei
                    If TC_YOTEI.KyujitsuFlg = 1 Then
                        lblDay.ForeColor = Color.Red
                        lblWd.ForeColor = Color.Red
                        chkDayHoliday.Checked = True
                    Else
                        lblDay.ForeColor = Color.Black
                        lblWd.ForeColor = Color.Black
                        chkDayHoliday.Checked = False
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reads the checked layout's controls back and passes each day's date, holiday flag and text
    ''' to subLstUpd_YOTEI, which updates the in-memory schedule list.
    ''' </summary>
    Private Sub subSetList(intOptCal As OptCal)
        Dim strKey As String
        Dim strDay As String
        Dim intDayShift As Integer

        Select Case intOptCal
            Case OptCal.Cal
                For Each strKey In HtDbDateCal.Keys
                    ' Calendar mode also submits the padding cells, so edits made to
                    ' neighboring-month days shown in the grid are kept as well. The label Tag
                    ' supplies the holiday flag.
                    subLstUpd_YOTEI(HtDbDateCal.Item(strKey).ToString, directCast(pnlCalendar.Controls.Find("lblDayC" & strKey, True)(0), Label).Tag, directCast(pnlCalendar.Controls.Find("txtDayC" & strKey, True)(0), ComControl.ComEdit).Text)
                Next

            Case OptCal.List
                Dim intDay As Integer

                intDayShift = _Sectmonth
                If 1 <= intDayShift AndAlso intDayShift <= 3 Then
                    ' The year rule is the same as in subSetDayData, but here the date is built
                    ' with slashes, for example "2025/02". Row 30 then yields "2025/02/30", which
                    ' subLstUpd_YOTEI discards through its IsDate check.
                    strDay = (G_Nendo + 1) & "/" & intDayShift.ToString.PadLeft(2, "0") '月の開始日付(s)
                Else
                    strDay = G_Nendo & "/" & intDayShift.ToString.PadLeft(2, "0") '月の開始日付(s)
                End If

                For intDay = 1 To 31
                    subLstUpd_YOTEI(strDay & "/" & intDay.ToString.PadLeft(2, "0"), IIf(directCast(pnlList.Controls.Find("chkDay" & intDay, True)(0), ComControl.ComCheckBox).Checked = True, 1, 0), directCast(pnlList.Controls.Find("txtDay" & intDay, True)(0), ComControl.ComEdit).Text)
                Next

        End Select
    End Sub

    ''' <summary>
    ''' Decides whether one day must be stored. A new record is skipped while it still matches the
    ''' weekday default, meaning a holiday on weekends and not a holiday on weekdays, with empty
    ''' text. An existing record is stored only when its flag or text has changed.
    ''' </summary>
    Private Sub subLstUpd_YOTEI(ByVal datDate As String, ByVal intHol As Integer, ByVal strNaiyo As String)
        If IsDate(datDate) = False Then
            Return
        End If

        'データ存在なら、ＵＰＤＡＴＥ       
        Dim dtTempDate As DateTime = CDate(datDate)
        ' DayOfWeek converts to an Integer in which Sunday is 0 and Saturday is 6, so it compares
        ' directly with the enum values below.
        Dim tempDayOfWeek As Integer = dtTempDate.DayOfWeek
        datDate = datDate.Replace("/", "")

        Dim TC_YOTEI As ComTeacher.TC_YOTEI = G_TC.L_TC_YOTEI.FindData(datDate)

        Dim updFlg As Boolean = False
        ' An empty TeacherId means FindData found no stored record, so the record is filled in as
        ' a new one for the current teacher and year.
        If TC_YOTEI.TeacherId = "" Then
            TC_YOTEI.TeacherId = G_TeacherId
            TC_YOTEI.Nendo = clsUtil.gfncNullDefInt(G_Nendo.ToString)
            TC_YOTEI.datDate = datDate

            ' Example: a new Saturday with intHol 0 and empty text is stored, because it records
            ' that the weekend is not a holiday. With intHol 1 and empty text it is skipped.
            If tempDayOfWeek = DayOfWeek.Saturday Or tempDayOfWeek = DayOfWeek.Sunday Then
                If intHol <> 0 AndAlso strNaiyo = String.Empty Then
                Else
                    updFlg = True
                End If
            Else
                If intHol <> 1 AndAlso strNaiyo = String.Empty Then
                Else
                    updFlg = True
                End If
            End If
        Else
            ' An unchanged flag and text on an existing record are not submitted again.
            If TC_YOTEI.KyujitsuFlg = intHol AndAlso TC_YOTEI.Yotei = strNaiyo Then
            Else
                updFlg = True
            End If
        End If

        ' The flag and text are assigned even when updFlg is False. Only SetData submits the
        ' record to the list.
        TC_YOTEI.Yotei = strNaiyo
        TC_YOTEI.KyujitsuFlg = intHol

        If updFlg Then
            G_TC.L_TC_YOTEI.SetData(TC_YOTEI)
        End If
    End Sub

    ''' <summary>
    ''' Saves the current edits into the schedule list and then opens the F_Where dialog with the
    ''' month and layout settings for the requested output mode.
    ''' </summary>
    Private Sub subPrintExcelExec(ByVal mode As Integer)
        ' Only the print mode checks for a usable printer first. Other modes go straight to the
        ' dialog.
        If mode = clsCommon.FORM_MODE.OUTPUT_PRINT Then
            ' A PrintDocument that uses the default printer settings is created only to test
            ' whether a valid printer is configured. It is disposed right after the check.
            Using p As New Drawing.Printing.PrintDocument
                If p.PrinterSettings Is Nothing Then
                    MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.印刷指定エラーInfo)
                    Exit Sub
                End If
                If p.PrinterSettings.IsValid = False Then
                    MS.clsMsg.ShowMessage(Me, MS.clsMsg.メッセージID.印刷指定エラーInfo)
                    Exit Sub
                End If
            End Using
        End If

        ' Control edits are copied into the schedule list before the dialog opens, so the output
        ' reflects changes that have not been saved yet.
        subSetList(IIf(rdoCal.Checked, OptCal.Cal, OptCal.List))

        Using fwhere As New F_Where
            fwhere.Mode = mode
            fwhere.SectMonth = _Sectmonth
            Select Case True
                Case rdoCal.Checked
                    ' If neither option is checked, MonthCal is left unset.
                    fwhere.MonthCal = clsCommon.MONTH_CAL.CALENDAR
                Case rdoList.Checked
                    fwhere.MonthCal = clsCommon.MONTH_CAL.LIST
            End Select

            ' The calendar range and the six-week flag are passed through unchanged from the
            ' form's fields.
            fwhere.CalFirstDate = _strFirstDate
            fwhere.CalEndDate = _strEndDate
            fwhere.Cal6WeekExists = _bln6WeekExists
            fwhere.ShowDialog(Me)
        End Using
    End Sub
#End Region
#Region "更新"
    ''' <summary>
    ''' Saves print defaults, schedule entries and the open flag, and for one teacher category
    ''' rebuilds attendance data for each class, all inside one transaction. It returns True
    ''' whenever no exception escapes, since failures are rethrown rather than reported through the
    ''' result.
    ''' </summary>
    Private Function fncUpd(ByVal blnYoteiGet As Boolean) As Boolean
        Try
            G_DB.Connect()

            Try
                G_DB.BeginTransaction()

                ' The print-default record is keyed by the declaring class name, here
                ' "ScheduleForm". S01 stores which layout was last used.
                Dim TC_PRINT_DEFAULT As ComTeacher.TC_PRINT_DEFAULT = G_TC.L_TC_PRINT_DEFAULT.FindData(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.Name)
                Select Case True
                    Case rdoCal.Checked
                        TC_PRINT_DEFAULT.S01 = OptCal.Cal
                    Case rdoList.Checked
                        TC_PRINT_DEFAULT.S01 = OptCal.List
                End Select
                ' An empty Title is treated as a new record, so the owner and key are filled in
                ' before saving.
                If TC_PRINT_DEFAULT.Title = String.Empty Then
                    TC_PRINT_DEFAULT.TeacherId = G_TeacherId
                    TC_PRINT_DEFAULT.Title = System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.Name
                End If

                G_TC.L_TC_PRINT_DEFAULT.updateM_PRINT_DEFAULT()

                G_TC.L_TC_YOTEI.updateM_YOTEI()

                ' If neither radio button is checked, OpenFlg keeps its current value.
                With G_TC.D_TC_INFO
                    Select Case True
                        Case rdoOpen.Checked
                            .OpenFlg = OptOpenFlg.Open
                        Case rdoClose.Checked
                            .OpenFlg = OptOpenFlg.Close
                    End Select
                End With
                G_TC.D_TC_INFO.updateM_SENSEI(G_DB)

                ' Only teachers whose category matches 総合 trigger the attendance rebuild. Other
                ' categories save the schedule only.
                Select Case G_TC.D_TC_INFO.TeacherKbn.ToString
                    Case ComShare.CS.InputCharTypeExtend.ToID(ComShare.CS.clsCst.先生区分.総合)
                        Dim classId As String
                        ' For each class, fresh lists are loaded inside the transaction, the
                        ' schedule is applied to the attendance register, and per-term values are
                        ' recalculated for every term of the teacher's term setting. The results
                        ' are then written back.
                        For Each ClassTemp As ComTeacher.TC_CLASS In G_TC.L_TC_CLASS.LIST
                            classId = ClassTemp.ClassId

                            Dim L_JD_BASE As ComClass.LIST_JD_BASE = New ComClass.LIST_JD_BASE(G_DB, G_TC, classId)
                            Dim L_JD_INFO As ComClass.LIST_JD_INFO = New ComClass.LIST_JD_INFO(G_DB, classId)

                            Dim L_JD_SYUSSEKI_D As ComClass.LIST_JD_SYUSSEKI_D = New ComClass.LIST_JD_SYUSSEKI_D(G_DB, classId)
                            Dim L_JD_SYUSSEKI_M As ComClass.LIST_JD_SYUSSEKI_M = New ComClass.LIST_JD_SYUSSEKI_M(G_DB, classId)
                            Dim L_JD_SYUSSEKI_S As ComClass.LIST_JD_SYUSSEKI_S = New ComClass.LIST_JD_SYUSSEKI_S(G_DB, classId)
                            Call C_TCN.HanneiGyoujiyoteiToSyussekiBo(classId, L_JD_BASE, L_JD_INFO, L_JD_SYUSSEKI_D, L_JD_SYUSSEKI_M, L_JD_SYUSSEKI_S)

                            For Each GakiTemp As ComSys.SY_GAKI In G_SY.L_SY_GAKI.FindList(G_TC.D_TC_INFO.Gakisei)
                                L_JD_INFO.CalcSyusekiVal(G_TC, GakiTemp.Gaki, String.Empty, classId, L_JD_BASE, L_JD_SYUSSEKI_S, L_JD_SYUSSEKI_M, L_JD_SYUSSEKI_D)
                            Next
                            L_JD_SYUSSEKI_D.updateD_SYUSSEKI_D()
                            ' The per-day update flags are cleared after the write, so the same
                            ' rows are not treated as changed on a later save.
                            L_JD_SYUSSEKI_D.ClearUpdFlg_D_SYUSSEKI_D()
                            L_JD_INFO.updateD_JIDO_INFO()
                        Next

                        '先生の出席データを更新した場合は、L_JD_BASEをインスタンス＋配置し直す
                        C_CL.L_JD_BASE = New ComClass.LIST_JD_BASE(G_DB, G_TC, G_ClassId)
                        ' These lists are reloaded from the database inside the still-open
                        ' transaction, so they pick up the attendance rows rewritten above.
                        C_CL.L_JD_INFO = New ComClass.LIST_JD_INFO(G_DB, G_ClassId)
                        C_CL.L_JD_SYUSSEKI_D = New ComClass.LIST_JD_SYUSSEKI_D(G_DB, G_ClassId)
                        C_CL.L_JD_SYUSSEKI_M = New ComClass.LIST_JD_SYUSSEKI_M(G_DB, G_ClassId)
                        C_CL.L_JD_SYUSSEKI_S = New ComClass.LIST_JD_SYUSSEKI_S(G_DB, G_ClassId)
                End Select

                ' The commit happens only after every step has succeeded. The optional reload
                ' afterwards refreshes the schedule list from the committed data while still
                ' connected.
                G_DB.Commit()
                If blnYoteiGet Then
                    G_TC.L_TC_YOTEI = New ComTeacher.LIST_TC_YOTEI(G_DB, G_TeacherId)
                End If
            Catch ex As Exception
                ' On any failure the whole save is rolled back and the exception is rethrown, so
                ' the caller never sees a partial save reported as success.
                G_DB.RollBack()
                Throw
            End Try
        Finally
            ' The connection is closed on both the success path and the failure path.
            G_DB.DisConnect(True)
        End Try

        fncUpd = True
    End Function
#End Region

End Class
