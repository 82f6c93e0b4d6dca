' Shows six weeks of schedule entries in a FarPoint Spread grid laid out as a calendar, with date
' rows over taller schedule rows and thin spacer rows and columns between them. Initialize builds
' the fixed 18-by-13 layout. SetGyojiYotei(Date) then fills 42 consecutive days: it tags each date
' cell with its Date and each schedule cell with its data object, and the per-cell overload
' colours every pair. SetToday outlines one day, and SaveData writes the tagged objects back
' through the given DB. Behaviour splits throughout on whether G_TeacherKbn matches the 事務 kind:
' that kind works with school-wide LIST_TC_ZENKO_YOTEI lists, and other kinds work with their own
' TC_YOTEI entries.
Imports FarPoint.Win.Spread
Imports ComShare
Imports ComShare.CS
Imports ComShare.GL.clsGlobal
Imports ComTeacher

Public Class CalenderSpread
    Inherits ComSpread.ComSpread

    ''' <summary>
    ''' Palette used by the per-cell SetGyojiYotei. 月外 is for days outside the shown month, 平日/土曜/休日
    ''' for weekday, Saturday and holiday, and the 当日 backgrounds for the day equal to
    ''' F_Gyoujiyotei.NOW_DATE. Foreground colours are applied only to the schedule cell, never to
    ''' the date cell.
    ''' </summary>
    Private CLR_FORE_月外 As Color = Color.FromArgb(80, 80, 80)
    Private CLR_FORE_平日 As Color = Color.FromArgb(110, 90, 70)
    Private CLR_FORE_土曜 As Color = Color.FromArgb(70, 110, 180)
    Private CLR_FORE_休日 As Color = Color.FromArgb(210, 85, 80)
    Private CLR_BACK_月外 As Color = Color.FromArgb(245, 245, 235)
    Private CLR_BACK_平日 As Color = Color.FromArgb(250, 245, 210)
    Private CLR_BACK_土曜 As Color = Color.FromArgb(232, 236, 234)
    Private CLR_BACK_休日 As Color = Color.FromArgb(246, 233, 224)
    Private CLR_BACK_当日平日 As Color = Color.FromArgb(250, 245, 160)
    Private CLR_BACK_当日土曜 As Color = Color.FromArgb(214, 222, 228)
    Private CLR_BACK_当日休日 As Color = Color.FromArgb(242, 217, 208)

    ''' <summary>
    ''' Date passed to the last SetGyojiYotei(Date) call; only its Month is read, to grey out days
    ''' that belong to another month.
    ''' </summary>
    Private _Date As DateTime
    ''' <summary>
    ''' Date-row cell currently outlined by SetBorder, paired with _BorderCol; -1 means no outline
    ''' has been drawn yet, which ClearBorder checks before touching any cell.
    ''' </summary>
    Private _BorderRow As Integer = -1
    Private _BorderCol As Integer = -1

    ''' <summary>
    ''' Must run before SetGyojiYotei, which relies on the counts and cell types set here. After
    ''' header row 0, rows cycle in threes: date rows 1, 4, … 16, schedule rows 2, 5, … 17, and
    ''' spacer rows 3, 6, … 15. Even columns 0 to 12 are the seven days, and odd columns are 6-pixel
    ''' spacers.
    ''' </summary>
    Public Sub Initialize()
        Dim r As Integer, c As Integer

        '全体設定
        Me.ActiveSheet.ColumnHeaderRowCount = 0 'ヘッダー非表示
        Me.ActiveSheet.RowHeaderColumnCount = 0 'ヘッダー非表示
        Me.AllowUserZoom = False
        Me.BorderStyle = BorderStyle.None
        Me.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        Me.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
        ' A zero-thickness focus indicator, so the active cell shows no focus frame.
        Me.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)
        Me.InterfaceRenderer = Nothing

        '2013/10/15追加
        Me.BorderCollapse = FarPoint.Win.Spread.BorderCollapse.Separate

        '操作設定
        SetContextMenu = False
        Me.EditMode = True
        Me.EditModePermanent = True  ''2016/04/14
        TabKeyAction = 移動方向.右
        ShiftTabKeyAction = 移動方向.左
        UpKeyAction = 移動方向.上
        DownKeyAction = 移動方向.下
        ' Enter moves right like Tab, so keyboard input steps along the days of a week.
        EnterKeyAction = 移動方向.右
        RightKeyAction = 移動方向.右
        LeftKeyAction = 移動方向.左

        '2014/10/21
        If G_TeacherKbn.ToString() <> InputCharTypeExtend.ToID(clsCst.先生区分.事務) Then
            SetContextMenu = True
            '標準メニュー設定
            CreateContextMenu(Enmメニュー種類.スプレッド標準)
        End If

        '行高さデフォルト設定
        Me.ActiveSheet.Rows.Default.Height = 64
        '列幅デフォルト設定
        Me.ActiveSheet.Columns.Default.Width = 120

        ' 18 rows = header row plus six weeks of three rows each; 13 columns = seven day columns
        ' plus six spacer columns.
        Me.ActiveSheet.RowCount = 18
        Me.ActiveSheet.ColumnCount = 13

        'セル設定-----------------------------------------
        Me.ActiveSheet.HorizontalGridLine = New FarPoint.Win.Spread.GridLine(GridLineType.None) 'グリッド線
        Me.ActiveSheet.VerticalGridLine = New FarPoint.Win.Spread.GridLine(GridLineType.None) 'グリッド線

        '月用ヘッター行
        Me.ActiveSheet.Rows(0).Height = 26

        '日付行
        For r = 1 To Me.ActiveSheet.RowCount - 1 Step 3
            Me.ActiveSheet.Rows(r).Height = 20
        Next
        '行間隔
        For r = 3 To Me.ActiveSheet.RowCount - 1 Step 3
            Me.ActiveSheet.Rows(r).Height = 4
            Me.ActiveSheet.Rows(r).BackColor = Color.Transparent
        Next

        '列間隔
        For c = 1 To Me.ActiveSheet.ColumnCount - 1 Step 2
            Me.ActiveSheet.Columns(c).Width = 6
            Me.ActiveSheet.Columns(c).BackColor = Color.Transparent
        Next

        '全体設定
        Call CustomCellSetText(0, 0, Me.ActiveSheet.RowCount - 1, Me.ActiveSheet.ColumnCount - 1, _
            FarPoint.Win.Spread.CellHorizontalAlignment.Center, _
            FarPoint.Win.Spread.CellVerticalAlignment.Center, _
            FarPoint.Win.TextOrientation.TextHorizontal, False, True, "ＭＳ ゴシック", 9.75, _
            FontStyle.Regular, ImeMode.Disable, True, False)

        '月用ヘッター行
        Dim c1 As Integer
        ' Weekday labels go on the even columns only. Their colours repeat the RGB values of
        ' CLR_FORE_平日, CLR_FORE_土曜 and CLR_FORE_休日, so the headings match the day cells.
        For c1 = 0 To Me.ActiveSheet.ColumnCount - 1 Step 2
            Me.ActiveSheet.Cells(0, c1).Font = New Font("メイリオ", 14.25, FontStyle.Bold)
            Me.ActiveSheet.Cells(0, c1).BackColor = Color.Transparent

            Select Case c1
                Case 0
                    Me.ActiveSheet.Cells(0, c1).Text = "月"
                    Me.ActiveSheet.Cells(0, c1).ForeColor = Color.FromArgb(110, 90, 70)

                Case 2
                    Me.ActiveSheet.Cells(0, c1).Text = "火"
                    Me.ActiveSheet.Cells(0, c1).ForeColor = Color.FromArgb(110, 90, 70)

                Case 4
                    Me.ActiveSheet.Cells(0, c1).Text = "水"
                    Me.ActiveSheet.Cells(0, c1).ForeColor = Color.FromArgb(110, 90, 70)

                Case 6
                    Me.ActiveSheet.Cells(0, c1).Text = "木"
                    Me.ActiveSheet.Cells(0, c1).ForeColor = Color.FromArgb(110, 90, 70)

                Case 8
                    Me.ActiveSheet.Cells(0, c1).Text = "金"
                    Me.ActiveSheet.Cells(0, c1).ForeColor = Color.FromArgb(110, 90, 70)

                Case 10
                    Me.ActiveSheet.Cells(0, c1).Text = "土"
                    Me.ActiveSheet.Cells(0, c1).ForeColor = Color.FromArgb(70, 110, 180)

                Case 12
                    Me.ActiveSheet.Cells(0, c1).Text = "日"
                    Me.ActiveSheet.Cells(0, c1).ForeColor = Color.FromArgb(210, 85, 80)
            End Select
        Next

        ' Date rows get a larger 12-point font over the sheet-wide 9.75-point setting.
        For r = 1 To Me.ActiveSheet.RowCount - 1 Step 3
            For c = 0 To Me.ActiveSheet.ColumnCount - 1 Step 2
                CustomCellSetText(r, c, _
                    FarPoint.Win.Spread.CellHorizontalAlignment.Center, _
                    FarPoint.Win.Spread.CellVerticalAlignment.Center, _
                    FarPoint.Win.TextOrientation.TextHorizontal, _
                    False, True, "メイリオ", 12, FontStyle.Regular, ImeMode.Disable, True, False)
            Next
        Next

        '予定部分
        For r = 2 To Me.ActiveSheet.RowCount - 1 Step 3
            ' For the 事務 kind, schedule cells stay editable text. For other kinds, the cell type
            ' is switched to read-only, with the caret at the first input position and no scroll
            ' bars.
            For c = 0 To Me.ActiveSheet.ColumnCount - 1 Step 2

                If G_TeacherKbn.ToString() = InputCharTypeExtend.ToID(clsCst.先生区分.事務) Then
                    CustomCellSetText(r, c, _
                        FarPoint.Win.Spread.CellHorizontalAlignment.Left, _
                        FarPoint.Win.Spread.CellVerticalAlignment.Top, _
                        FarPoint.Win.TextOrientation.TextHorizontal, _
                        True, True, "ＭＳ ゴシック", 9.75, _
                        FontStyle.Regular, ImeMode.Disable, True, False)
                Else
                    CustomCellSetText(r, c, _
                        FarPoint.Win.Spread.CellHorizontalAlignment.Left, _
                        FarPoint.Win.Spread.CellVerticalAlignment.Top, _
                        FarPoint.Win.TextOrientation.TextHorizontal, _
                        True, True, "ＭＳ ゴシック", 9.75, _
                        FontStyle.Regular, ImeMode.Disable, False, True)
                    ' The cast assumes CustomCellSetText left a ComSpread.CustomTextCellType on
                    ' this cell; any other cell type would throw InvalidCastException.
                    Dim ct As ComSpread.CustomTextCellType = DirectCast(Me.ActiveSheet.Cells(r, c).CellType, ComSpread.CustomTextCellType)
                    ct.ReadOnly = True
                    ct.FocusPosition = FarPoint.Win.Spread.CellType.EditorFocusCursorPosition.FirstInputPosition
                    ct.ScrollBars = ScrollBars.None
                End If
            Next
        Next
    End Sub

    '枠設定
    Private Sub SetBorder(ByVal intRow As Integer, ByVal intCol As Integer)
        'クリア
        ClearBorder()

        _BorderRow = intRow
        _BorderCol = intCol

        ' ClearBorder ran first, so only one day is outlined at a time. The date cell gets left,
        ' top and right edges and the schedule cell below gets left, right and bottom edges, so
        ' the two cells share a single red box.
        Me.ActiveSheet.Cells(_BorderRow + 0, _BorderCol).Border = New FarPoint.Win.LineBorder(Color.Red, 1, True, True, True, False)
        Me.ActiveSheet.Cells(_BorderRow + 1, _BorderCol).Border = New FarPoint.Win.LineBorder(Color.Red, 1, True, False, True, True)
    End Sub

    '枠クリア
    Private Sub ClearBorder()
        ' _BorderRow is not reset after clearing, so a later call sets the same two borders to
        ' Nothing again.
        If _BorderRow = -1 Then Exit Sub
        Me.ActiveSheet.Cells(_BorderRow + 0, _BorderCol).Border = Nothing
        Me.ActiveSheet.Cells(_BorderRow + 1, _BorderCol).Border = Nothing
    End Sub


    '今日の日付を指定した曜日のセルにセット
    Public Sub SetToday(ByVal dt As DateTime)
        ' Scans date rows in order and stops at the first date cell whose Tag equals dt, so
        ' SetGyojiYotei(Date) must have tagged the grid first. A date outside the 42 shown leaves
        ' the grid unchanged.
        Dim r As Integer, c As Integer

        For r = 1 To Me.ActiveSheet.RowCount - 1 Step 3
            For c = 0 To Me.ActiveSheet.ColumnCount - 1 Step 2
                If Me.ActiveSheet.Cells(r, c).Tag = dt Then
                    If G_TeacherKbn.ToString() = InputCharTypeExtend.ToID(clsCst.先生区分.事務) Then
                        SetBorder(r, c)
                    Else
                        SetBorder(r, c)
                        ' Non-事務 kinds also move the active cell to that day's schedule cell,
                        ' which sits one row below the date.
                        CustomSetActiveCell(r + 1, c, True)
                    End If
                    Exit Sub
                End If
            Next
        Next

    End Sub

    '行事予定の設定(開始日を指定する)
    Public Sub SetGyojiYotei(ByVal dt As Date)
        ' Kept for the per-cell overload, which compares each shown day's month with this one.
        _Date = dt
        Dim r As Integer, c As Integer
        ' The walk starts at the date clsUtil.GetMonday returns and advances one day per cell, row
        ' by row over the even columns. For example, the date cell at row 4, column 6 is week
        ' (4-1)/3 = 1 and day 6/2 = 3, so it holds the start date plus 1*7 + 3 = 10 days.
        Dim dtm As Date = clsUtil.GetMonday(dt)

        With ComDB.DBGlobal.G_TC
            Dim wkYotei As TC_YOTEI
            For r = 1 To Me.ActiveSheet.RowCount - 1 Step 3
                For c = 0 To Me.ActiveSheet.ColumnCount - 1 Step 2
                    Me.ActiveSheet.Cells(r, c).Text = dtm.Day.ToString()
                    Me.ActiveSheet.Cells(r, c).Tag = dtm

                    If G_TeacherKbn.ToString() = InputCharTypeExtend.ToID(clsCst.先生区分.事務) Then
                        ' 事務: the schedule cell is tagged with whatever Pickup returns for the
                        ' yyyyMMdd key. SaveData skips cells whose Tag is Nothing.
                        Me.ActiveSheet.Cells(r + 1, c).Tag = F_Gyoujiyotei.ZENKO_YOTEI.Pickup(dtm.ToString("yyyyMMdd"))
                    Else
                        wkYotei = .L_TC_YOTEI.FindData(dtm.ToString("yyyyMMdd"))
                        ' When the found entry has an empty TeacherId, it is given this date, Nen
                        ' 0 and a KyujitsuFlg of 1 for Saturday or Sunday (0 otherwise), then
                        ' added to G_TC.L_TC_YOTEI.LIST.
                        If String.IsNullOrEmpty(wkYotei.TeacherId) Then
                            wkYotei.KyujitsuFlg = If(dtm.DayOfWeek = DayOfWeek.Saturday OrElse dtm.DayOfWeek = DayOfWeek.Sunday, 1, 0)
                            wkYotei.datDate = dtm.ToString("yyyyMMdd")
                            wkYotei.Nen = 0

                            .L_TC_YOTEI.LIST.Add(wkYotei)
                        End If
                        Me.ActiveSheet.Cells(r + 1, c).Tag = wkYotei
                    End If

                    ' The Tag must be set above before this call, because the overload reads it
                    ' back to choose colours and text.
                    SetGyojiYotei(r, c)

                    dtm = dtm.AddDays(1)
                Next
            Next
        End With

        ' Called only after all 42 pairs are coloured; the old outline is then removed, and
        ' SetToday can draw a new one.
        CustomSaveBackColorAll()
        ClearBorder()
    End Sub

    '行事予定の設定(開始位置を指定する)
    Public Sub SetGyojiYotei(ByVal intRow As Integer, ByVal intCol As Integer)
        ' intRow is a date row, and r is the schedule row under it. For 事務, the school-wide list
        ' is merged by 連結 into one TC_YOTEI used for colouring and text. Colour precedence:
        ' outside the month first, then today, then KyujitsuFlg = 1, then Saturday, Sunday and
        ' weekday.
        Dim wkYotei As TC_YOTEI
        Dim wkData As LIST_TC_ZENKO_YOTEI
        Dim r As Integer = intRow + 1
        If G_TeacherKbn.ToString() = InputCharTypeExtend.ToID(clsCst.先生区分.事務) Then
            wkData = DirectCast(Me.ActiveSheet.Cells(r, intCol).Tag, LIST_TC_ZENKO_YOTEI)
            wkYotei = wkData.連結()
        Else
            wkYotei = DirectCast(Me.ActiveSheet.Cells(r, intCol).Tag, TC_YOTEI)
        End If
        ' The date comes from the Tag of the date cell, set by SetGyojiYotei(Date); the cast fails
        ' if that Tag is missing.
        Dim dt As DateTime = CDate(Me.ActiveSheet.Cells(intRow, intCol).Tag)

        ' Example: the leading days shown from the previous month get CLR_BACK_月外 on both cells,
        ' even if they are holidays or equal NOW_DATE. Only Month is compared, not Year.
        If dt.Month <> _Date.Month Then
            '月外の時は灰色
            Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_月外
            Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_月外

            Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_月外
        Else
            If dt = F_Gyoujiyotei.NOW_DATE Then
                ' KyujitsuFlg = 1 overrides the weekday, so a weekday holiday gets holiday
                ' colours. Sunday gets them even with a flag of 0, while Saturday with flag 0
                ' keeps its own 土曜 colours.
                If wkYotei.KyujitsuFlg = 1 Then
                    Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_当日休日
                    Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_当日休日

                    Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_休日
                Else
                    Select Case dt.DayOfWeek
                        Case DayOfWeek.Saturday
                            Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_当日土曜
                            Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_当日土曜

                            Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_土曜
                        Case DayOfWeek.Sunday
                            Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_当日休日
                            Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_当日休日

                            Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_休日
                        Case Else
                            Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_当日平日
                            Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_当日平日

                            Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_平日
                    End Select
                End If
            Else
                ' Same split as the today branch above, using the non-当日 backgrounds.
                If wkYotei.KyujitsuFlg = 1 Then
                    Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_休日
                    Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_休日

                    Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_休日
                Else
                    Select Case dt.DayOfWeek
                        Case DayOfWeek.Saturday
                            Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_土曜
                            Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_土曜

                            Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_土曜
                        Case DayOfWeek.Sunday
                            Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_休日
                            Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_休日

                            Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_休日
                        Case Else
                            Me.ActiveSheet.Cells(intRow + 0, intCol).BackColor = CLR_BACK_平日
                            Me.ActiveSheet.Cells(intRow + 1, intCol).BackColor = CLR_BACK_平日

                            Me.ActiveSheet.Cells(r, intCol).ForeColor = CLR_FORE_平日
                    End Select
                End If
            End If
        End If

        ' The entry text is written last, after whichever colour branch ran.
        Me.ActiveSheet.Cells(r, intCol).Text = wkYotei.Yotei
    End Sub

    Protected Overrides Sub OnEditModeOn(ByVal e As System.EventArgs)
        ' The handler is attached to the current editing control whenever edit mode starts and
        ' detached in OnEditModeOff, so clicks inside the editor reach Editor_MouseUp.
        MyBase.OnEditModeOn(e)

        Dim ce As FarPoint.Win.Spread.CellType.GeneralEditor = Me.EditingControl
        AddHandler DirectCast(ce, FarPoint.Win.Spread.CellType.GeneralEditor).MouseUp, AddressOf Editor_MouseUp

    End Sub

    Protected Overrides Sub OnEditModeOff(ByVal e As System.EventArgs)
        MyBase.OnEditModeOff(e)

        Dim ce As FarPoint.Win.Spread.CellType.GeneralEditor = Me.EditingControl
        RemoveHandler DirectCast(ce, FarPoint.Win.Spread.CellType.GeneralEditor).MouseUp, AddressOf Editor_MouseUp
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        ' For non-事務 kinds, a mouse press opens the cell editor immediately; 事務 clicks do not
        ' start editing here.
        If G_TeacherKbn.ToString() <> InputCharTypeExtend.ToID(clsCst.先生区分.事務) Then
            '編集モードへ
            Me.StartCellEditing(EventArgs.Empty, False)
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Only left clicks are handled. GetCellFromPixel on viewport 0,0 gives -1 for row or
        ' column when the point lies outside every cell, and that ends the handler.
        If e.Button <> MouseButtons.Left Then Exit Sub

        Dim CR As FarPoint.Win.Spread.Model.CellRange = Me.GetCellFromPixel(0, 0, e.X, e.Y)
        If CR.Row = -1 OrElse CR.Column = -1 Then Exit Sub

        OpenEditWindow(CR.Row, CR.Column)
    End Sub

    Private Sub Editor_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
        ' Editor mouse positions are relative to the editor control, not the grid, so the active
        ' cell is used instead of a pixel lookup.
        Dim r As Integer = Me.ActiveSheet.ActiveRowIndex
        Dim c As Integer = Me.ActiveSheet.ActiveColumnIndex

        OpenEditWindow(r, c)
    End Sub

    Private Sub OpenEditWindow(ByVal intRow As Integer, ByVal intCol As Integer)
    End Sub

    '予定データの保存処理
    Public Sub SaveData(ByVal DB As ComLib.DB.clsDB)
        ' Walks only the schedule rows 2, 5, … 17 at even columns and persists each cell's Tag, so
        ' SetGyojiYotei(Date) must have run first. 事務 updates the school-wide list. Other kinds
        ' stamp the entry with G_TeacherId, G_Nendo, Nen 0, AddFlg 1 and DelFlg 0 before
        ' updateM_YOTEI.
        Dim r As Integer, c As Integer

        For r = 2 To Me.ActiveSheet.RowCount - 1 Step 3
            For c = 0 To Me.ActiveSheet.ColumnCount - 1 Step 2

                If G_TeacherKbn.ToString() = InputCharTypeExtend.ToID(clsCst.先生区分.事務) Then
                    '全校予定
                    Dim wkData1 As LIST_TC_ZENKO_YOTEI = DirectCast(Me.ActiveSheet.Cells(r, c).Tag, LIST_TC_ZENKO_YOTEI)
                    ' A cell without a school-wide list is skipped.
                    If wkData1 Is Nothing Then Continue For
                    wkData1.Update(DB)
                Else
                    '先生個人分
                    Dim wkData2 As TC_YOTEI = DirectCast(Me.ActiveSheet.Cells(r, c).Tag, TC_YOTEI)
                    wkData2.TeacherId = G_TeacherId
                    wkData2.Nendo = G_Nendo
                    wkData2.Nen = 0
                    wkData2.AddFlg = 1
                    wkData2.DelFlg = 0
                    ' ClassId is set only for the 先生 kind; other non-事務 kinds keep whatever
                    ' ClassId the entry already holds.
                    If G_TeacherKbn.ToString() = InputCharTypeExtend.ToID(clsCst.先生区分.先生) Then
                        wkData2.ClassId = G_ClassId
                    End If
                    wkData2.updateM_YOTEI(DB)
                End If

            Next
        Next
    End Sub


End Class
