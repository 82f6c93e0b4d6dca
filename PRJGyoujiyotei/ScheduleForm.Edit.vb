' Handles the mouse and menu events of the schedule form's two day layouts: a calendar grid of day
' cells keyed by row and column, and a list of day text boxes numbered 1 to 31. A click on a
' calendar cell fills the F_CalendarYotei pop-up with that cell's date, text, colours and flags,
' then shows it. Any mouse press on a list box closes that pop-up. A right press on a list box
' records its day number in _intDay, which the context-menu handlers read and then reset to 0. Day
' check boxes recolour their day's labels unless the form is loading.
Option Explicit On

Imports System.Data.OleDb
Imports ComClass
Imports ComShare
Imports ComTeacher
Imports ComDB
Imports ComSys.clsMid
Imports GrapeCity.ActiveReports

Partial Public Class ScheduleForm
    Inherits ComControl.ComHimaFormC

    ''' <summary>
    ''' The values start at 1, so 0 matches neither member.
    ''' </summary>
    Enum OptCal
        Cal = 1
        List = 2
    End Enum

    ''' <summary>カレンダーの表示/非表示フラグ</summary>
    Enum OptOpenFlg
        '開く
        Open = 1
        '閉じる
        Close = 0
    End Enum

    ''' <summary>実行メニュー</summary>
    Enum ExecM
        ''' <summary>
        ''' The members have no explicit values, so Menu is 0, Syuuan is 1 and SyuketuBo is 2.
        ''' </summary>
        Menu
        Syuuan      '週案
        SyuketuBo   '出欠簿
    End Enum

    Private Sub txtDayC_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDayC1_1.MouseClick, txtDayC1_2.MouseClick, txtDayC1_3.MouseClick, txtDayC1_4.MouseClick, txtDayC1_5.MouseClick, txtDayC1_6.MouseClick, txtDayC1_7.MouseClick _
                                                                                , txtDayC2_1.MouseClick, txtDayC2_2.MouseClick, txtDayC2_3.MouseClick, txtDayC2_4.MouseClick, txtDayC2_5.MouseClick, txtDayC2_6.MouseClick, txtDayC2_7.MouseClick _
                                                                                , txtDayC3_1.MouseClick, txtDayC3_2.MouseClick, txtDayC3_3.MouseClick, txtDayC3_4.MouseClick, txtDayC3_5.MouseClick, txtDayC3_6.MouseClick, txtDayC3_7.MouseClick _
                                                                                , txtDayC4_1.MouseClick, txtDayC4_2.MouseClick, txtDayC4_3.MouseClick, txtDayC4_4.MouseClick, txtDayC4_5.MouseClick, txtDayC4_6.MouseClick, txtDayC4_7.MouseClick _
                                                                                , txtDayC5_1.MouseClick, txtDayC5_2.MouseClick, txtDayC5_3.MouseClick, txtDayC5_4.MouseClick, txtDayC5_5.MouseClick, txtDayC5_6.MouseClick, txtDayC5_7.MouseClick _
                                                                                , txtDayC6_1.MouseClick, txtDayC6_2.MouseClick, txtDayC6_3.MouseClick, txtDayC6_4.MouseClick, txtDayC6_5.MouseClick, txtDayC6_6.MouseClick, txtDayC6_7.MouseClick
        Dim Day As DateTime
        Dim lblDayC As Label = Nothing
        Dim Cal_Month As DateTime
        Dim EndOf_Month As DateTime
        Dim iMonth As Integer
        ' The key is the cell name without its prefix, so txtDayC3_5 gives 3_5. The same key picks
        ' the date from HtDbDateCal and finds the matching lblDayC and txtDayC controls below.
        Dim strKey As String = Replace(CType(sender, ComControl.ComEdit).Name, "txtDayC", "")
        Dim strWeek As String = ""
        Dim txtDayC As ComControl.ComEdit = Nothing

        '***  2015/03/26   vvv****
        If F_CalendarYotei Is Nothing Then
            F_CalendarYotei = New F_CalendarYotei
            F_CalendarYotei.ReVisibleFlg = True
        End If
        '***  2015/03/26   ^^^

        Day = HtDbDateCal(strKey)

        ' Builds a bracketed Japanese weekday suffix for the pop-up's Day text; for example, a
        ' Monday gives (月).
        Select Case Day.DayOfWeek
            Case DayOfWeek.Monday
                strWeek = "(月)"
            Case DayOfWeek.Tuesday
                strWeek = "(火)"
            Case DayOfWeek.Wednesday
                strWeek = "(水)"
            Case DayOfWeek.Thursday
                strWeek = "(木)"
            Case DayOfWeek.Friday
                strWeek = "(金)"
            Case DayOfWeek.Saturday
                strWeek = "(土)"
            Case DayOfWeek.Sunday
                strWeek = "(日)"
        End Select


        ' Find searches nested controls too, and taking element 0 throws if no control with this
        ' key exists in pnlCalendar.
        lblDayC = CType(pnlCalendar.Controls.Find("lblDayC" + strKey, True)(0), Label)
        txtDayC = CType(pnlCalendar.Controls.Find("txtDayC" + strKey, True)(0), ComControl.ComEdit)

        With F_CalendarYotei
            ' The date is formatted as month/day without leading zeros, followed by the weekday
            ' suffix.
            .Day = CDate(HtDbDateCal(strKey)).ToString("M/d") + strWeek
            ' Hol is True only when the label's Tag equals 1; any other Tag value leaves it False.
            .Hol = IIf(lblDayC.Tag = 1, True, False)
            .Yotei = txtDayC.Text
            .strCtlKey = strKey
        End With
        '行事予定（対象外月 追加）
        ' Month 1 to 12 currently shown.
        iMonth = _Sectmonth
        ' Months 1 to 3 fall in the year after G_Nendo and the others in G_Nendo itself. With
        ' G_Nendo N and _Sectmonth 2 the string is N+1/02/01, and with _Sectmonth 4 it is N/04/01.
        ' The string is converted to a DateTime on assignment.
        Select Case iMonth
            Case 1, 2, 3
                Cal_Month = CStr(ComShare.GL.clsGlobal.G_Nendo + 1) + "/" + CStr(iMonth).PadLeft(2, "0"c) + "/01"
            Case Else
                Cal_Month = CStr(ComShare.GL.clsGlobal.G_Nendo) + "/" + CStr(iMonth).PadLeft(2, "0"c) + "/01"
        End Select
        ' Adding one month and then taking away one day gives the last day of the shown month; for
        ' example, the 1st of April becomes the 30th of April.
        EndOf_Month = Cal_Month.AddMonths(1).AddDays(-1)
        ' OutFlg is True for a grid cell whose date falls before Cal_Month or after EndOf_Month,
        ' that is, outside the month being shown.
        If CDate(HtDbDateCal(strKey)) >= Cal_Month And CDate(HtDbDateCal(strKey)) <= EndOf_Month Then
            F_CalendarYotei.OutFlg = False
        Else
            F_CalendarYotei.OutFlg = True
        End If

        ' The font colour follows the weekday (Saturday, Sunday or any other day). The background
        ' also depends on whether the date is today, which gives three font colours and six
        ' background colours.
        If CType(HtDbDateCal(strKey), DateTime).DayOfWeek = DayOfWeek.Saturday Then
            F_CalendarYotei.BeforeFntColor = colorFntSatDay
            ' Today is found by turning Now's short date string back into a date, so the time of
            ' day plays no part in the comparison.
            If CType(HtDbDateCal(strKey), DateTime) = Now.ToShortDateString Then
                F_CalendarYotei.BeforeBkColor = colorBkSatToDay
            Else
                F_CalendarYotei.BeforeBkColor = colorBkSatDay
            End If
        ElseIf CType(HtDbDateCal(strKey), DateTime).DayOfWeek = DayOfWeek.Sunday Then
            F_CalendarYotei.BeforeFntColor = colorFntHolDay
            If CType(HtDbDateCal(strKey), DateTime) = Now.ToShortDateString Then
                F_CalendarYotei.BeforeBkColor = colorBkHolToDay
            Else
                F_CalendarYotei.BeforeBkColor = colorBkHolDay
            End If
        Else
            F_CalendarYotei.BeforeFntColor = colorFntDay
            If CType(HtDbDateCal(strKey), DateTime) = Now.ToShortDateString Then
                F_CalendarYotei.BeforeBkColor = colorBkToDay
            Else
                F_CalendarYotei.BeforeBkColor = colorBkDay
            End If
        End If

        If CType(HtDbDateCal(strKey), DateTime) = Now.ToShortDateString Then
            F_CalendarYotei.TodayFlg = True
        Else
            F_CalendarYotei.TodayFlg = False
        End If
        ' subInit is called only after every property above has been set for this cell.
        F_CalendarYotei.subInit()

        ' Show(Me) makes this form the owner, and it runs only while the pop-up is hidden, after
        ' which ReVisibleFlg is cleared. Activate then brings a pop-up that was already open to
        ' the front.
        If F_CalendarYotei.Visible = False Then
            F_CalendarYotei.Show(Me)
            F_CalendarYotei.ReVisibleFlg = False
        End If

        F_CalendarYotei.Activate()


    End Sub

    ''' <summary>
    ''' テキストボックスマウスボタンダウン
    ''' </summary>
    Private Sub txtDay_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtDay31.MouseDown, txtDay30.MouseDown, txtDay29.MouseDown, txtDay28.MouseDown, txtDay27.MouseDown, txtDay26.MouseDown, txtDay25.MouseDown, txtDay24.MouseDown, txtDay23.MouseDown, txtDay22.MouseDown, txtDay21.MouseDown, txtDay20.MouseDown, txtDay19.MouseDown, txtDay18.MouseDown, txtDay17.MouseDown, txtDay16.MouseDown, txtDay15.MouseDown, txtDay14.MouseDown, txtDay13.MouseDown, txtDay12.MouseDown, txtDay11.MouseDown, txtDay10.MouseDown, txtDay9.MouseDown, txtDay8.MouseDown, txtDay7.MouseDown, txtDay6.MouseDown, txtDay5.MouseDown, txtDay4.MouseDown, txtDay3.MouseDown, txtDay2.MouseDown, txtDay1.MouseDown
        Dim txtDay As ComControl.ComEdit

        '***  2015/03/26   vvv****
        If Not F_CalendarYotei Is Nothing Then
            F_CalendarYotei.Close()
            F_CalendarYotei.Dispose()
            F_CalendarYotei = Nothing
        End If
        '***  2015/03/26   ^^^

        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            txtDay = CType(sender, ComControl.ComEdit)

            ' The day number comes from the name; for example, txtDay12 gives 12. tsmClear_Click
            ' and tsmExcelPast_Click read this value later.
            _intDay = CInt(Replace(txtDay.Name, "txtDay", ""))

            ' The context menu is attached only on a right press, so a box that was never
            ' right-pressed has no menu of its own.
            txtDay.ContextMenuStrip = cmsMenu
        End If
    End Sub

    Private Sub tsmCut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCut.Click
        ' SendWait sends Ctrl+X to the control that has focus and waits until it is processed.
        ' Copy and paste below do the same with Ctrl+C and Ctrl+V.
        SendKeys.SendWait("^x")
        '初期化させないとメニュー表示時に勝手に反応する
        _intDay = 0
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        SendKeys.SendWait("^c")
        '初期化させないとメニュー表示時に勝手に反応する
        _intDay = 0
    End Sub

    Private Sub tsmPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPaste.Click
        SendKeys.SendWait("^v")
        '初期化させないとメニュー表示時に勝手に反応する
        _intDay = 0
    End Sub

    ''' <summary>
    ''' 消去メニュー押下時
    ''' </summary>
    Private Sub tsmClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClear.Click
        ' Relies on _intDay from the preceding right-click. With 0 no day is chosen (the menu was
        ' opened again from the keyboard), and nothing is cleared.
        If _intDay = 0 Then Exit Sub
        ' The number was taken from a txtDay name in txtDay_MouseDown, so it matches one of
        ' txtDay1 to txtDay31 in pnlList. Find also searches nested controls.
        Dim txtDay As ComControl.ComEdit = CType(pnlList.Controls.Find("txtDay" & _intDay.ToString, True)(0), ComControl.ComEdit)

        txtDay.Text = ""

        '初期化させないとメニュー表示時に勝手に反応する
        _intDay = 0
    End Sub

    Private Sub tsmExcelPast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmExcelPast.Click
        Dim strText As String = Clipboard.GetText          'クリップボード取得
        Dim iCnt As Integer
        Dim strWkTxt As String
        Dim lstWkTxt As ArrayList

        ' Clipboard.GetText returns an empty string when there is no text, and both that and text
        ' without a trailing CRLF end the paste here. Only the line-ended form that spreadsheet
        ' copies produce is accepted.
        If Not strText.EndsWith(vbCrLf) Then
            Exit Sub
        End If

        'Excel等からコピーする時、最後が改行になるので見た目いらない部分カット
        strText = strText.Substring(0, strText.LastIndexOf(vbCrLf))

        ' Splitting keeps empty entries, so a blank row clears its day. For example, A CRLF CRLF B
        ' CRLF becomes A, empty and B; starting from _intDay 30, day 30 gets A, day 31 is emptied
        ' and B is dropped. A clipboard holding only CRLF yields one empty line and clears just
        ' the chosen day.
        Dim strspl() As String = strText.Split(New String() {vbCrLf}, StringSplitOptions.None)

        '配列(splarray)からarraylistコレクション(lstWkTxt)へコピー
        lstWkTxt = New ArrayList(strspl)

        If lstWkTxt.Count = 0 Then
            Exit Sub
        End If

        ' The paste starts at the right-clicked day, and each further line goes to the next day.
        ' With _intDay at 0 no day is chosen, and nothing is pasted.
        If _intDay = 0 Then Exit Sub
        ' iCnt starts at the right-clicked day and goes up by one after each line is placed.
        iCnt = _intDay

        For Each strWkTxt In lstWkTxt
            '50byteまで
            strWkTxt = clsUtil.LeftB(strWkTxt, 50)

            ' Lines past day 31 stop the paste.
            Select Case iCnt
                Case 1
                    txtDay1.Text = strWkTxt
                Case 2
                    txtDay2.Text = strWkTxt
                Case 3
                    txtDay3.Text = strWkTxt
                Case 4
                    txtDay4.Text = strWkTxt
                Case 5
                    txtDay5.Text = strWkTxt
                Case 6
                    txtDay6.Text = strWkTxt
                Case 7
                    txtDay7.Text = strWkTxt
                Case 8
                    txtDay8.Text = strWkTxt
                Case 9
                    txtDay9.Text = strWkTxt
                Case 10
                    txtDay10.Text = strWkTxt
                Case 11
                    txtDay11.Text = strWkTxt
                Case 12
                    txtDay12.Text = strWkTxt
                Case 13
                    txtDay13.Text = strWkTxt
                Case 14
                    txtDay14.Text = strWkTxt
                Case 15
                    txtDay15.Text = strWkTxt
                Case 16
                    txtDay16.Text = strWkTxt
                Case 17
                    txtDay17.Text = strWkTxt
                Case 18
                    txtDay18.Text = strWkTxt
                Case 19
                    txtDay19.Text = strWkTxt
                Case 20
                    txtDay20.Text = strWkTxt
                Case 21
                    txtDay21.Text = strWkTxt
                Case 22
                    txtDay22.Text = strWkTxt
                Case 23
                    txtDay23.Text = strWkTxt
                Case 24
                    txtDay24.Text = strWkTxt
                Case 25
                    txtDay25.Text = strWkTxt
                Case 26
                    txtDay26.Text = strWkTxt
                Case 27
                    txtDay27.Text = strWkTxt
                Case 28
                    txtDay28.Text = strWkTxt
                Case 29
                    txtDay29.Text = strWkTxt
                Case 30
                    txtDay30.Text = strWkTxt
                Case 31
                    txtDay31.Text = strWkTxt
                Case Else
                    Exit For
            End Select
            iCnt += 1
        Next strWkTxt

        '改行毎に1件登録する時の動作を行う ****** 2014/10/30 ADD START******
        'コピーした時点のとコピーを実行した時点を戻れるようにする為のUndoListを作成する
        'ステータスバーの戻る、進むが有効になる所を押した時にAllClearUndoRedoが実行されるとそれがなくなり動作不具合が起こる為
        Call AllClearUndoRedo()

    End Sub

    Private Sub chkDay_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
                                                                            Handles chkDay1.CheckedChanged _
                                                                        , chkDay2.CheckedChanged _
                                                                        , chkDay3.CheckedChanged _
                                                                        , chkDay4.CheckedChanged _
                                                                        , chkDay5.CheckedChanged _
                                                                        , chkDay6.CheckedChanged _
                                                                        , chkDay7.CheckedChanged _
                                                                        , chkDay8.CheckedChanged _
                                                                        , chkDay9.CheckedChanged _
                                                                        , chkDay10.CheckedChanged _
                                                                        , chkDay11.CheckedChanged _
                                                                        , chkDay12.CheckedChanged _
                                                                        , chkDay13.CheckedChanged _
                                                                        , chkDay14.CheckedChanged _
                                                                        , chkDay15.CheckedChanged _
                                                                        , chkDay16.CheckedChanged _
                                                                        , chkDay17.CheckedChanged _
                                                                        , chkDay18.CheckedChanged _
                                                                        , chkDay19.CheckedChanged _
                                                                        , chkDay20.CheckedChanged _
                                                                        , chkDay21.CheckedChanged _
                                                                        , chkDay22.CheckedChanged _
                                                                        , chkDay23.CheckedChanged _
                                                                        , chkDay24.CheckedChanged _
                                                                        , chkDay25.CheckedChanged _
                                                                        , chkDay26.CheckedChanged _
                                                                        , chkDay27.CheckedChanged _
                                                                        , chkDay28.CheckedChanged _
                                                                        , chkDay29.CheckedChanged _
                                                                        , chkDay30.CheckedChanged _
                                                                        , chkDay31.CheckedChanged
        Dim intDay As Integer = 0
        ' While _LoadFlg is set the handler does nothing, so setting Checked during loading leaves
        ' the label colours as they are.
        If _LoadFlg Then Exit Sub

        ' The day number comes from the name; for example, chkDay7 gives 7, which selects lblDay7
        ' and lblWd7 in pnlList.
        intDay = CInt(Replace(CType(sender, ComControl.ComCheckBox).Name, "chkDay", ""))

        ' Checking turns both of the day's labels red, and unchecking turns them back to black.
        If CType(sender, ComControl.ComCheckBox).Checked = True Then
            CType(pnlList.Controls.Find("lblDay" + intDay.ToString, True)(0), Label).ForeColor = Color.Red
            CType(pnlList.Controls.Find("lblWd" + intDay.ToString, True)(0), Label).ForeColor = Color.Red
        Else
            CType(pnlList.Controls.Find("lblDay" + intDay.ToString, True)(0), Label).ForeColor = Color.Black
            CType(pnlList.Controls.Find("lblWd" + intDay.ToString, True)(0), Label).ForeColor = Color.Black
        End If

    End Sub

End Class
