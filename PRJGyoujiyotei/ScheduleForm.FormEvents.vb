' Lays out a six-row, seven-column calendar grid of day labels, text boxes and panels when the
' form loads, then handles month navigation, switching between calendar and list views, jumping to
' today, the settings dialog, print and Excel output, and closing. Most handlers first close and
' dispose the child form held in F_CalendarYotei and clear undo/redo information. They then
' rebuild the month by calling subSetHtDate, subSetDayWeek and subSetDayData, in that order, with
' the first day of the selected month. _LoadFlg is raised while code sets cmbMonth itself, so that
' the change handler does not reload a second time. Orange (245,150,0) marks the focused or
' current day cell.
Imports ComShare.GL

Partial Public Class ScheduleForm
    Inherits ComControl.ComHimaFormC

#Region "フォームイベント処理"

#Region "カレンダー作成"

    ''' <summary>
    ''' フォーム読込時のイベント
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)

        '---------------------------------------------------
        'カレンダー項目のｻｲｽﾞｺﾝﾄﾛｰﾙ
        Dim RetuCnt As Integer = 0
        Dim RowCnt As Integer = 28

        '曜日の位置調整
        Dim Lbls(41) As Label
        Lbls(0) = lblDayC1_1
        Lbls(1) = lblDayC1_2
        Lbls(2) = lblDayC1_3
        Lbls(3) = lblDayC1_4
        Lbls(4) = lblDayC1_5
        Lbls(5) = lblDayC1_6
        Lbls(6) = lblDayC1_7

        Lbls(7) = lblDayC2_1
        Lbls(8) = lblDayC2_2
        Lbls(9) = lblDayC2_3
        Lbls(10) = lblDayC2_4
        Lbls(11) = lblDayC2_5
        Lbls(12) = lblDayC2_6
        Lbls(13) = lblDayC2_7

        Lbls(14) = lblDayC3_1
        Lbls(15) = lblDayC3_2
        Lbls(16) = lblDayC3_3
        Lbls(17) = lblDayC3_4
        Lbls(18) = lblDayC3_5
        Lbls(19) = lblDayC3_6
        Lbls(20) = lblDayC3_7

        Lbls(21) = lblDayC4_1
        Lbls(22) = lblDayC4_2
        Lbls(23) = lblDayC4_3
        Lbls(24) = lblDayC4_4
        Lbls(25) = lblDayC4_5
        Lbls(26) = lblDayC4_6
        Lbls(27) = lblDayC4_7

        Lbls(28) = lblDayC5_1
        Lbls(29) = lblDayC5_2
        Lbls(30) = lblDayC5_3
        Lbls(31) = lblDayC5_4
        Lbls(32) = lblDayC5_5
        Lbls(33) = lblDayC5_6
        Lbls(34) = lblDayC5_7

        Lbls(35) = lblDayC6_1
        Lbls(36) = lblDayC6_2
        Lbls(37) = lblDayC6_3
        Lbls(38) = lblDayC6_4
        Lbls(39) = lblDayC6_5
        Lbls(40) = lblDayC6_6
        Lbls(41) = lblDayC6_7
        ' Each label sits at (1,1) relative to its parent, above the text box placed below it.
        For Each lbl As Label In Lbls
            lbl.Left = 1
            lbl.Top = 1
        Next lbl

        '日付内容の設定
        Dim Txts(41) As TextBox
        Txts(0) = txtDayC1_1
        Txts(1) = txtDayC1_2
        Txts(2) = txtDayC1_3
        Txts(3) = txtDayC1_4
        Txts(4) = txtDayC1_5
        Txts(5) = txtDayC1_6
        Txts(6) = txtDayC1_7

        Txts(7) = txtDayC2_1
        Txts(8) = txtDayC2_2
        Txts(9) = txtDayC2_3
        Txts(10) = txtDayC2_4
        Txts(11) = txtDayC2_5
        Txts(12) = txtDayC2_6
        Txts(13) = txtDayC2_7

        Txts(14) = txtDayC3_1
        Txts(15) = txtDayC3_2
        Txts(16) = txtDayC3_3
        Txts(17) = txtDayC3_4
        Txts(18) = txtDayC3_5
        Txts(19) = txtDayC3_6
        Txts(20) = txtDayC3_7

        Txts(21) = txtDayC4_1
        Txts(22) = txtDayC4_2
        Txts(23) = txtDayC4_3
        Txts(24) = txtDayC4_4
        Txts(25) = txtDayC4_5
        Txts(26) = txtDayC4_6
        Txts(27) = txtDayC4_7

        Txts(28) = txtDayC5_1
        Txts(29) = txtDayC5_2
        Txts(30) = txtDayC5_3
        Txts(31) = txtDayC5_4
        Txts(32) = txtDayC5_5
        Txts(33) = txtDayC5_6
        Txts(34) = txtDayC5_7

        Txts(35) = txtDayC6_1
        Txts(36) = txtDayC6_2
        Txts(37) = txtDayC6_3
        Txts(38) = txtDayC6_4
        Txts(39) = txtDayC6_5
        Txts(40) = txtDayC6_6
        Txts(41) = txtDayC6_7
        ' Each box starts at y=21, below the day label, and is 64 pixels tall.
        For Each txt As TextBox In Txts
            txt.Left = 1
            txt.Top = 21
            txt.Height = 64
        Next txt

        '日付内容の背景色
        Dim Pnls(6) As Panel
        Pnls(0) = pnlDayC1_1
        Pnls(1) = pnlDayC1_2
        Pnls(2) = pnlDayC1_3
        Pnls(3) = pnlDayC1_4
        Pnls(4) = pnlDayC1_5
        Pnls(5) = pnlDayC1_6
        Pnls(6) = pnlDayC1_7
        For Each pnl As Panel In Pnls
            pnl.Left = RetuCnt
            pnl.Top = RowCnt

            RetuCnt = RetuCnt + 126
        Next pnl

        '2行目
        RetuCnt = 0
        RowCnt = RowCnt + 88

        Pnls(0) = pnlDayC2_1
        Pnls(1) = pnlDayC2_2
        Pnls(2) = pnlDayC2_3
        Pnls(3) = pnlDayC2_4
        Pnls(4) = pnlDayC2_5
        Pnls(5) = pnlDayC2_6
        Pnls(6) = pnlDayC2_7
        For Each pnl As Panel In Pnls
            pnl.Left = RetuCnt
            pnl.Top = RowCnt

            RetuCnt = RetuCnt + 126
        Next pnl

        '3行目
        RetuCnt = 0
        RowCnt = RowCnt + 88

        Pnls(0) = pnlDayC3_1
        Pnls(1) = pnlDayC3_2
        Pnls(2) = pnlDayC3_3
        Pnls(3) = pnlDayC3_4
        Pnls(4) = pnlDayC3_5
        Pnls(5) = pnlDayC3_6
        Pnls(6) = pnlDayC3_7
        For Each pnl As Panel In Pnls
            pnl.Left = RetuCnt
            pnl.Top = RowCnt

            RetuCnt = RetuCnt + 126
        Next pnl

        '4行目
        RetuCnt = 0
        RowCnt = RowCnt + 88

        Pnls(0) = pnlDayC4_1
        Pnls(1) = pnlDayC4_2
        Pnls(2) = pnlDayC4_3
        Pnls(3) = pnlDayC4_4
        Pnls(4) = pnlDayC4_5
        Pnls(5) = pnlDayC4_6
        Pnls(6) = pnlDayC4_7
        For Each pnl As Panel In Pnls
            pnl.Left = RetuCnt
            pnl.Top = RowCnt

            RetuCnt = RetuCnt + 126
        Next pnl

        '5行目
        RetuCnt = 0
        RowCnt = RowCnt + 88

        Pnls(0) = pnlDayC5_1
        Pnls(1) = pnlDayC5_2
        Pnls(2) = pnlDayC5_3
        Pnls(3) = pnlDayC5_4
        Pnls(4) = pnlDayC5_5
        Pnls(5) = pnlDayC5_6
        Pnls(6) = pnlDayC5_7
        For Each pnl As Panel In Pnls
            pnl.Left = RetuCnt
            pnl.Top = RowCnt

            RetuCnt = RetuCnt + 126
        Next pnl

        '6行目
        RetuCnt = 0
        RowCnt = RowCnt + 88

        Pnls(0) = pnlDayC6_1
        Pnls(1) = pnlDayC6_2
        Pnls(2) = pnlDayC6_3
        Pnls(3) = pnlDayC6_4
        Pnls(4) = pnlDayC6_5
        Pnls(5) = pnlDayC6_6
        Pnls(6) = pnlDayC6_7
        For Each pnl As Panel In Pnls
            pnl.Left = RetuCnt
            pnl.Top = RowCnt

            RetuCnt = RetuCnt + 126
        Next pnl

    End Sub

#End Region

    ''' <summary>
    ''' 画面表示時のイベント
    ''' </summary>
    Private Sub ScheduleForm_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Dim FocusTextbox As Boolean

        '初期表示月が未設定か本日の月と同じ場合
        If _InitMonth = -1 OrElse _InitMonth = _ToDayMonth Then

            FocusTextbox = True
        Else

            FocusTextbox = False
        End If

        '本日の日付にフォーカスを設定
        If FocusTextbox = True Then
            Dim strKey As String

            If True = rdoCal.Checked Then

                ' HtDbDateCal keys are the "row_column" suffix of the cell names, such as "2_3",
                ' and each value converts to a date. ToShortDateString compares the date part
                ' only, so the time of day is ignored. The cell that matches today gets focus and
                ' is highlighted.
                For Each strKey In HtDbDateCal.Keys
                    If CDate(HtDbDateCal(strKey)).ToShortDateString = Now.ToShortDateString Then
                        CType(Me.pnlCalendar.Controls.Find("txtDayC" & strKey, True)(0), ComControl.ComEdit).Focus()
                        CType(Me.pnlCalendar.Controls.Find("pnlDayC" & strKey, True)(0), Panel).BackColor = Color.FromArgb(245, 150, 0)

                    End If
                Next

            ElseIf True = rdoList.Checked Then

                ' List-view boxes are named by day number, so this requires a control named
                ' "txtDay" plus today's day (for example "txtDay17") to exist in pnlList.
                CType(Me.pnlList.Controls.Find("txtDay" & Now.Day, True)(0), ComControl.ComEdit).Focus()

            End If
        Else

            ' When the form opens on another month, focus goes to the first day of the list.
            Me.txtDay1.Focus()
        End If

    End Sub

#End Region

#Region "イベント項目"

    ''' <summary>
    ''' 何かの操作で月が変更された時
    ''' </summary>
    Private Sub cmbMonth_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbMonth.SelectedIndexChanged
        ' Code that sets cmbMonth itself raises _LoadFlg first, so this handler only reacts to
        ' changes made by the user.
        If _LoadFlg = True Then
            Return
        End If

        '開かれているフォームがあれば閉じる
        If Me.F_CalendarYotei IsNot Nothing Then

            ' Setting the reference to Nothing after Close and Dispose lets later IsNot Nothing
            ' checks see that no child form is open.
            Me.F_CalendarYotei.Close()
            Me.F_CalendarYotei.Dispose()
            Me.F_CalendarYotei = Nothing
        End If

        '取消・再実行情報の制御
        Call Me.AllClearUndoRedo()

        Call subChkMonth()
    End Sub

    ''' <summary>
    ''' カレンダーとリストの表示切り替え
    ''' </summary>
    Private Sub rdoCalList_Click(sender As Object, e As EventArgs) Handles rdoList.Click, rdoCal.Click
        Try
            '同じボタンを押した場合は処理を抜ける
            If rdoCal.Checked AndAlso _SectOptCal = OptCal.Cal Then Exit Sub
            If rdoList.Checked AndAlso _SectOptCal = OptCal.List Then Exit Sub

            Select Case True
                Case rdoCal.Checked

                    _SectOptCal = OptCal.Cal
                Case rdoList.Checked

                    _SectOptCal = OptCal.List
            End Select

            If Me.F_CalendarYotei IsNot Nothing Then

                Me.F_CalendarYotei.Close()
                Me.F_CalendarYotei.Dispose()
                Me.F_CalendarYotei = Nothing
            End If

            ' The flag stays raised while the month is rebuilt. Finally lowers it even if a step
            ' throws.
            _LoadFlg = True

            '取消・再実行情報の制御
            Call AllClearUndoRedo()

            Dim SetDate As DateTime
            ' Months 1–3 belong to the year after G_Nendo and the others to G_Nendo itself. With
            ' G_Nendo = N, month 2 gives "N+1/02/01" and month 5 gives "N/05/01". The string then
            ' converts to a DateTime.
            Select Case _Sectmonth
                Case 1 To 3
                    SetDate = (clsGlobal.G_Nendo + 1) & "/" & _Sectmonth.ToString.PadLeft(2, "0"c) & "/01"
                Case Else
                    SetDate = clsGlobal.G_Nendo & "/" & _Sectmonth.ToString.PadLeft(2, "0"c) & "/01"
            End Select

            'ﾘｽﾄを表示するかカレンダーで表示を切り替え
            Call subSetList(IIf(True = rdoCal.Checked, OptCal.List, OptCal.Cal))

            Select Case True
                Case rdoCal.Checked

                    pnlCalendar.Visible = True
                    pnlList.Visible = False
                Case rdoList.Checked

                    pnlCalendar.Visible = False
                    pnlList.Visible = True
            End Select
            ' Every rebuild in this file runs these three calls in this same order.
            Call subSetHtDate(SetDate)
            Call subSetDayWeek(SetDate)
            Call subSetDayData(SetDate)
        Catch ex As Exception
            Throw ex
        Finally
            _LoadFlg = False
        End Try
    End Sub

    ''' <summary>
    ''' 表示中月を本日の月に変更する
    ''' </summary>
    Private Sub btnToday_Click(sender As Object, e As EventArgs) Handles btnToday.Click
        Try
            ' The flag is raised before cmbMonth.SelectedValue is set below, so
            ' cmbMonth_SelectedIndexChanged returns at once.
            _LoadFlg = True

            If Me.F_CalendarYotei IsNot Nothing Then

                Me.F_CalendarYotei.Close()
                Me.F_CalendarYotei.Dispose()
                Me.F_CalendarYotei = Nothing
            End If

            '取消・再実行情報の制御
            Call AllClearUndoRedo()

            'ﾘｽﾄを表示するかカレンダーで表示を切り替え
            Call subSetList(IIf(True = rdoCal.Checked, OptCal.Cal, OptCal.List))

            Dim i As Integer

            ' The loop ends with _Sectmonth equal to the current month (1–12).
            For i = 1 To 12
                If i = Now.Month Then
                    _Sectmonth = i
                End If
            Next

            ' Selecting today's month in the combo box keeps it in step with _Sectmonth, without a
            ' reload because _LoadFlg is raised.
            cmbMonth.SelectedValue = _Sectmonth

            Dim SetDate As DateTime
            Select Case _Sectmonth
                Case 1 To 3
                    SetDate = (clsGlobal.G_Nendo + 1) & "/" & _Sectmonth.ToString.PadLeft(2, "0"c) & "/01"
                Case Else
                    SetDate = clsGlobal.G_Nendo & "/" & _Sectmonth.ToString.PadLeft(2, "0"c) & "/01"
            End Select

            Call subSetHtDate(SetDate)
            Call subSetDayWeek(SetDate)
            Call subSetDayData(SetDate)

            Dim iX As Integer
            Dim iY As Integer

            ' All 42 cell highlights are cleared first, so only today's cell is orange after the
            ' loop below.
            For iX = 1 To 6
                For iY = 1 To 7
                    CType(Me.pnlCalendar.Controls.Find("pnlDayC" & iX & "_" & iY, True)(0), Panel).BackColor = Color.Transparent
                Next
            Next

            Select Case True
                Case rdoCal.Checked
                    Dim strKey As String

                    For Each strKey In HtDbDateCal.Keys

                        Dim myDay As Date = CDate(HtDbDateCal(strKey))

                        ' This uses the same date-only comparison as the Shown handler: the cell
                        ' whose stored date is today gets focus and the highlight.
                        If myDay.ToShortDateString = Now.ToShortDateString Then

                            CType(Me.pnlCalendar.Controls.Find("txtDayC" & strKey, True)(0), ComControl.ComEdit).Focus()
                            CType(Me.pnlCalendar.Controls.Find("pnlDayC" & strKey, True)(0), Panel).BackColor = Color.FromArgb(245, 150, 0)

                        End If
                    Next

                Case rdoList.Checked

                    CType(Me.pnlList.Controls.Find("txtDay" & Now.Day, True)(0), ComControl.ComEdit).Focus()

            End Select

        Catch ex As Exception
            ' Any exception is rethrown, and Finally still clears _LoadFlg.
            Throw
        Finally
            _LoadFlg = False
        End Try

    End Sub

    ''' <summary>
    ''' 表示月を一ヶ月戻し
    ''' </summary>
    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click

        ' Month 4 is the first month of the year range, because months 1–3 map to the following
        ' year, so Back stops at April.
        If _Sectmonth = 4 Then Exit Sub

        If Me.F_CalendarYotei IsNot Nothing Then

            Me.F_CalendarYotei.Close()
            Me.F_CalendarYotei.Dispose()
            Me.F_CalendarYotei = Nothing
        End If

        '取消・再実行情報の制御
        Call Me.AllClearUndoRedo()

        Try
            _LoadFlg = True

            ' Going back from January wraps to December, which is still inside the same range.
            If _Sectmonth = 1 Then
                cmbMonth.SelectedValue = 12
            Else
                cmbMonth.SelectedValue = _Sectmonth - 1
            End If

            ' subChkMonth is called here directly because the combo box handler skips while
            ' _LoadFlg is raised.
            Call subChkMonth()

        Finally
            _LoadFlg = False
        End Try


    End Sub

    ''' <summary>
    ''' 表示月を一ヶ月進め
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click

        ' Month 3 is the last month of the range, so Next stops at March.
        If _Sectmonth = 3 Then Exit Sub

        If Me.F_CalendarYotei IsNot Nothing Then

            Me.F_CalendarYotei.Close()
            Me.F_CalendarYotei.Dispose()
            Me.F_CalendarYotei = Nothing
        End If

        '取消・再実行情報の制御
        Call Me.AllClearUndoRedo()

        Try
            _LoadFlg = True

            ' Going forward from December wraps to January, which falls in year G_Nendo+1.
            If _Sectmonth = 12 Then
                cmbMonth.SelectedValue = 1
            Else
                cmbMonth.SelectedValue = _Sectmonth + 1
            End If

            Call subChkMonth()
        Finally
            _LoadFlg = False
        End Try

    End Sub

    ''' <summary>
    ''' 行事予定を設定するクリック時のイベント
    ''' </summary>
    Private Sub btnEventPlanWR_Click(sender As Object, e As EventArgs) Handles btnEventPlanWR.Click

        If Me.F_CalendarYotei IsNot Nothing Then

            Me.F_CalendarYotei.Close()
            Me.F_CalendarYotei.Dispose()
            Me.F_CalendarYotei = Nothing
        End If

        ' The shown view's mode is passed before fncUpd(True), which is the same argument
        ' OnCloseButton uses in insert mode.
        Call subSetList(IIf(True = rdoCal.Checked, OptCal.Cal, OptCal.List))

        Call fncUpd(True)

        Using sForm As New F_Settei

            ' The month is rebuilt only when the dialog returns OK. Using disposes the dialog on
            ' either result.
            If sForm.ShowDialog(Me) = DialogResult.OK Then

                '取消・再実行情報の制御
                Call Me.AllClearUndoRedo()

                Dim SetDate As DateTime
                Select Case _Sectmonth
                    Case 1 To 3
                        SetDate = (clsGlobal.G_Nendo + 1) & "/" & _Sectmonth.ToString.PadLeft(2, "0"c) & "/01"
                    Case Else
                        SetDate = clsGlobal.G_Nendo & "/" & _Sectmonth.ToString.PadLeft(2, "0"c) & "/01"
                End Select

                Call subSetHtDate(SetDate)
                Call subSetDayWeek(SetDate)
                Call subSetDayData(SetDate)

            End If
        End Using

    End Sub

    '帳票出力時：プレビュー画面表示（閉じるボタン以外の動作）
    Protected Overrides Sub OnPrintButton()
        ' Any open child form is closed before the print output starts.
        If Me.F_CalendarYotei IsNot Nothing Then

            Me.F_CalendarYotei.Close()
            Me.F_CalendarYotei.Dispose()
            Me.F_CalendarYotei = Nothing
        End If
        Call subPrintExcelExec(ComShare.clsCommon.FORM_MODE.OUTPUT_PRINT)
    End Sub

    'Excel出力時（閉じるボタン以外の動作）
    Protected Overrides Sub OnExcelButton()
        ' Any open child form is closed before the Excel output starts.
        If Me.F_CalendarYotei IsNot Nothing Then

            Me.F_CalendarYotei.Close()
            Me.F_CalendarYotei.Dispose()
            Me.F_CalendarYotei = Nothing
        End If
        Call subPrintExcelExec(ComShare.clsCommon.FORM_MODE.OUTPUT_EXCEL)
    End Sub

    ''' <summary>
    ''' 閉じるボタン処理オーバーライド
    ''' </summary>
    Protected Overrides Function OnCloseButton() As Boolean
        'ﾘｽﾄを表示するかカレンダーで表示を切り替え
        Call subSetList(IIf(True = rdoCal.Checked, OptCal.Cal, OptCal.List))

        ' Insert mode calls fncUpd(True), delete and update modes call fncUpd(False), and any
        ' other mode skips it.
        Select Case Me.execMode
            Case clsZaiko.ProcMode.MODE_INSERT

                Call fncUpd(True)
            Case clsZaiko.ProcMode.MODE_DELETE, clsZaiko.ProcMode.MODE_UPDATE

                Call fncUpd(False)
        End Select

        ' The child form is closed after the update step, not before it.
        If Me.F_CalendarYotei IsNot Nothing Then

            Me.F_CalendarYotei.Close()
            Me.F_CalendarYotei.Dispose()
            Me.F_CalendarYotei = Nothing
        End If

        ' True is returned on every path that reaches this line.
        Return True
    End Function

    ''' <summary>
    ''' テキストにフォーカスが合った時にその周りのカレンダーの色を変える
    ''' </summary>
    Private Sub txtDayC_GotFocus(sender As Object, e As EventArgs) Handles txtDayC1_1.GotFocus, txtDayC1_2.GotFocus, txtDayC1_3.GotFocus, _
                        txtDayC1_4.GotFocus, txtDayC1_5.GotFocus, txtDayC1_6.GotFocus, txtDayC1_7.GotFocus, _
                        txtDayC2_1.GotFocus, txtDayC2_2.GotFocus, txtDayC2_3.GotFocus, txtDayC2_4.GotFocus, txtDayC2_5.GotFocus, _
                        txtDayC2_6.GotFocus, txtDayC2_7.GotFocus, _
                        txtDayC3_1.GotFocus, txtDayC3_2.GotFocus, txtDayC3_3.GotFocus, txtDayC3_4.GotFocus, txtDayC3_5.GotFocus, _
                        txtDayC3_6.GotFocus, txtDayC3_7.GotFocus, _
                        txtDayC4_1.GotFocus, txtDayC4_2.GotFocus, txtDayC4_3.GotFocus, txtDayC4_4.GotFocus, txtDayC4_5.GotFocus, _
                        txtDayC4_6.GotFocus, txtDayC4_7.GotFocus, _
                        txtDayC5_1.GotFocus, txtDayC5_2.GotFocus, txtDayC5_3.GotFocus, txtDayC5_4.GotFocus, txtDayC5_5.GotFocus, _
                        txtDayC5_6.GotFocus, txtDayC5_7.GotFocus, _
                        txtDayC6_1.GotFocus, txtDayC6_2.GotFocus, txtDayC6_3.GotFocus, txtDayC6_4.GotFocus, txtDayC6_5.GotFocus, _
                        txtDayC6_6.GotFocus, txtDayC6_7.GotFocus


        Dim strKey As String

        ' The key is taken from the control name, so txtDayC4_6 gives "4_6". The key is then used
        ' to find pnlDayC4_6.
        strKey = Replace(CType(sender, ComControl.ComEdit).Name, "txtDayC", "")

        Dim iX As Integer
        Dim iY As Integer

        ' Every panel is cleared before the focused cell is coloured, so at most one cell is
        ' highlighted at a time.
        For iX = 1 To 6
            For iY = 1 To 7
                CType(Me.pnlCalendar.Controls.Find("pnlDayC" & iX & "_" & iY, True)(0), Panel).BackColor = Color.Transparent
            Next
        Next

        CType(Me.pnlCalendar.Controls.Find("pnlDayC" & strKey, True)(0), Panel).BackColor = Color.FromArgb(245, 150, 0)

    End Sub

#End Region

End Class
