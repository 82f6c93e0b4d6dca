' Shows one month of school events in a spread grid, one row per day under a frozen header row, in
' two layouts chosen from G_TeacherKbn. For the principal (校長) there are four read-only columns,
' each row's Tag holds a LIST_TC_ZENKO_YOTEI, a left click raises OpenZenkoWindow and a right
' click offers pasting clipboard lines into the whole school or one grade. Other teachers get a
' fifth column, so column 3 is a holiday checkbox and column 4 an editable event cell, and each
' row's Tag holds a TC_YOTEI that SaveData writes back. SetGyojiYotei(Date) must run first: it
' puts each day's Date into the weekday cell's Tag, SetObject reads those dates to attach the row
' objects, and every later display, paste and save works from those row Tags.
Imports ComTeacher
Imports ComShare
Imports ComShare.CS
Imports ComShare.CS.clsCst
Imports ComShare.GL.clsGlobal
Imports ComDB.DBGlobal
Imports FarPoint.Win
Imports FarPoint.Win.Spread.Model
Imports FarPoint.Win.Spread

''' <summary>
''' 行事予定一覧スプレッド
''' </summary>
''' <remarks></remarks>
Public Class YoteiListSpread
    Inherits ComSpread.ComSpread

    ''' <summary>
    ''' Raised on a left click on a principal-mode event cell, passing that day's
    ''' LIST_TC_ZENKO_YOTEI from the row Tag.
    ''' </summary>
    Public Event OpenZenkoWindow(ByVal LST As LIST_TC_ZENKO_YOTEI)

    ''' <summary>
    ''' Row currently framed by SetBorder; -1 means no row has been framed yet, and ClearBorder then
    ''' does nothing.
    ''' </summary>
    Private _BorderRow As Integer = -1

    ''' <summary>
    ''' The last right-click menu; it is disposed when the next one is made.
    ''' </summary>
    Private _メニュー As ContextMenuStrip

    ''' <summary>
    ''' 初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Initialize()
        '列ヘッダーを表示しない
        Me.ActiveSheet.ColumnHeaderRowCount = 0
        '行ヘッダーを表示しない
        Me.ActiveSheet.RowHeaderColumnCount = 0
        '拡大縮小ボタンを表示しない
        Me.AllowUserZoom = False
        '罫線を引く
        Me.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
        '行を分割する
        Me.RowSplitBoxPolicy = SplitBoxPolicy.Always
        '列を分割する
        Me.ColumnSplitBoxPolicy = SplitBoxPolicy.Always
        'フォーカスインジケータの設定
        Me.FocusRenderer = New DefaultFocusIndicatorRenderer(0)
        '選択時の色を通常と一緒にする
        Me.InterfaceRenderer = Nothing
        Me.BorderCollapse = BorderCollapse.Separate
        'メニューは使わない
        SetContextMenu = False
        '編集モードにする
        Me.EditMode = True

        ' Keeps the active cell in edit mode, so moving with the keys below goes straight into
        ' editing the next cell.
        Me.EditModePermanent = True
        'タブキーの移動モード初期化
        TabKeyAction = 移動方向.右へ移動
        ShiftTabKeyAction = 移動方向.左へ移動
        UpKeyAction = 移動方向.上へ移動
        DownKeyAction = 移動方向.下へ移動
        EnterKeyAction = 移動方向.右へ移動
        RightKeyAction = 移動方向.右へ移動
        LeftKeyAction = 移動方向.左へ移動
        'コンテクストメニュー表示設定
        If G_TeacherKbn.ToString <> InputCharTypeExtend.ToID(先生区分.校長) Then
            SetContextMenu = True
            'コンテクストメニュー作成
            CreateContextMenu(Enmメニュー種類.行挿入)
        End If
        'デフォルトの行の高さ30
        DirectCast(Me.ActiveSheet.Rows.Default, FarPoint.Win.Spread.Row).Height = 30
    End Sub

    ''' <summary>
    ''' 行事予定を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetGyojiYotei(ByVal dt As Date)
        '表示行数の設定
        Me.ActiveSheet.RowCount = Date.DaysInMonth(dt.Year, dt.Month) + 1
        'フリーズ行（ヘッダー）
        Me.ActiveSheet.FrozenRowCount = 1

        ' The principal layout drops the holiday checkbox column, so the event text sits in column
        ' 3 instead of column 4.
        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            '表示列数の設定
            Me.ActiveSheet.ColumnCount = 4
        Else
            '表示列数の設定
            Me.ActiveSheet.ColumnCount = 5
        End If


        'ヘッダーの高さ
        Me.ActiveSheet.Rows(0).Height = 28
        '日付ヘッダー
        Me.ActiveSheet.Columns(0).Width = 1
        ' Column 0 is only 1 pixel wide, so it stays as an almost invisible spacer; the day number
        ' shows in column 1.
        Me.ActiveSheet.Columns(1).Width = 30

        '曜日幅
        Me.ActiveSheet.Columns(2).Width = 50

        ' The event column takes the remaining width of an 866-pixel budget less 20:
        ' 866-1-30-50-20 = 765 for the principal, and 866-1-30-50-50-20 = 715 once the 50-pixel
        ' holiday column is added.
        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            '行事幅
            Me.ActiveSheet.Columns(3).Width = 866 - Me.ActiveSheet.Columns(0).Width - Me.ActiveSheet.Columns(1).Width - Me.ActiveSheet.Columns(2).Width - 20
        Else
            '行事幅
            Me.ActiveSheet.Columns(3).Width = 50
            Me.ActiveSheet.Columns(4).Width = 866 - Me.ActiveSheet.Columns(0).Width - Me.ActiveSheet.Columns(1).Width - Me.ActiveSheet.Columns(2).Width - Me.ActiveSheet.Columns(3).Width - 20

        End If


        'ヘッダー書式設定
        CustomCellSetText(0, 0, 0, Me.ActiveSheet.ColumnCount - 1, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9.75!, FontStyle.Regular, ImeMode.Disable, True, False)

        ' Header and date columns share the same beige background, so the editable area stands
        ' out.
        Me.ActiveSheet.Cells(0, 0, 0, Me.ActiveSheet.ColumnCount - 1).BackColor = Color.FromArgb(245, 240, 220)
        '1行目のテキスト設定
        Me.ActiveSheet.Cells(0, 1).Text = "日"
        Me.ActiveSheet.Cells(0, 2).Text = "曜日"
        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            Me.ActiveSheet.Cells(0, 3).Text = "行事"
        Else
            Me.ActiveSheet.Cells(0, 3).Text = "休日"
            '行事
            Me.ActiveSheet.Cells(0, 4).Text = "行事"
        End If
        '日付部分
        CustomCellSetText(1, 0, Me.ActiveSheet.RowCount - 1, 2, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9.75!, FontStyle.Regular, ImeMode.Disable, True, False)
        Me.ActiveSheet.Cells(1, 0, Me.ActiveSheet.RowCount - 1, 2).BackColor = Color.FromArgb(245, 240, 220)
        '休日チェック欄
        If G_TeacherKbn.ToString <> InputCharTypeExtend.ToID(先生区分.校長) Then
            ' Holiday checkboxes cover only the day rows 1 through RowCount-1, never the header.
            CustomCellSetCheck(1, 3, Me.ActiveSheet.RowCount - 1, 3, CellHorizontalAlignment.Center, CellVerticalAlignment.Center, False, True)
        End If

        '行事予定
        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            '行事予定
            CustomCellSetText(1, 3, Me.ActiveSheet.RowCount - 1, 3, CellHorizontalAlignment.Left, CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.TextHorizontal, False, True, "ＭＳ ゴシック", 9.75!, FontStyle.Regular, ImeMode.Disable, True, False)
        Else
            '行事予定
            CustomCellSetText(1, 4, Me.ActiveSheet.RowCount - 1, 4, CellHorizontalAlignment.Left, CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.TextHorizontal, False, True, "ＭＳ ゴシック", 9.75!, FontStyle.Regular, ImeMode.Hiragana, False, True)
        End If

        ' Row n shows dt plus n-1 days, so passing the first of a month lines the rows up with its
        ' days; for February 2024 RowCount is 29+1 = 30 and rows 1–29 hold the 1st to the 29th.
        For intRow As Integer = 1 To Me.ActiveSheet.RowCount - 1
            '日
            Me.ActiveSheet.Cells(intRow, 1).Text = dt.Day.ToString
            '曜日
            Me.ActiveSheet.Cells(intRow, 2).Text = dt.ToString("ddd")
            ' The Date stored here is the key that SetObject, UpdateYotei and SetToday use to
            ' match rows to days, so it must be set before SetObject runs.
            Me.ActiveSheet.Cells(intRow, 2).Tag = dt

            dt = dt.AddDays(1)
        Next

        '行事予定オブジェクトをセット
        SetObject()

        '行事予定を表示する
        SetGyojiYotei()

        CustomSaveBackColorAll()
        '枠を解除する
        ClearBorder()
        '上にスクロールする
        Me.SetViewportTopRow(0, 0)

        If G_TeacherKbn.ToString <> InputCharTypeExtend.ToID(先生区分.校長) Then
            ' Outside principal mode, focus starts in the first day's event cell.
            CustomSetActiveCell(1, 4, True)
        End If
    End Sub

    ''' <summary>
    ''' オブジェクトをセット
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetObject()

        ' Attaches one data object per day row, keyed by the date string in yyyyMMdd form (for
        ' example 20240305).
        For intRow As Integer = 1 To Me.ActiveSheet.RowCount - 1
            Dim dt As Date = CDate(Me.ActiveSheet.Cells(intRow, 2).Tag)

            If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
                ' Reuses the shared ZENKO_YOTEI entry for the day, or creates an empty one and
                ' registers it, so every row ends up with a non-null list.
                Dim LST As LIST_TC_ZENKO_YOTEI = F_Gyoujiyotei.ZENKO_YOTEI.Pickup(dt.ToString("yyyyMMdd"))
                If LST Is Nothing Then
                    LST = New LIST_TC_ZENKO_YOTEI(dt)
                    F_Gyoujiyotei.ZENKO_YOTEI.Add(dt.ToString("yyyyMMdd"), LST)
                End If
                Me.ActiveSheet.Rows(intRow).Tag = LST
            Else
                '行事予定取得
                Dim udtYotei As TC_YOTEI = G_TC.L_TC_YOTEI.FindData(dt.ToString("yyyyMMdd"))
                ' An empty TeacherId is treated as no saved record: the day gets defaults, with
                ' Saturday and Sunday pre-marked as holidays (KyujitsuFlg 1) and Nen 0.
                If String.IsNullOrEmpty(udtYotei.TeacherId) Then
                    If dt.DayOfWeek = DayOfWeek.Saturday OrElse dt.DayOfWeek = DayOfWeek.Sunday Then
                        udtYotei.KyujitsuFlg = 1

                    Else
                        udtYotei.KyujitsuFlg = 0
                    End If
                    udtYotei.datDate = dt.ToString("yyyyMMdd")
                    udtYotei.Nen = 0

                End If
                Me.ActiveSheet.Rows(intRow).Tag = udtYotei

            End If

        Next
    End Sub

    ''' <summary>
    ''' 行事予定を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetGyojiYotei()
        ' Redraws every day row from its Tag; the Tags must already be set by SetObject.
        For intRow As Integer = 1 To Me.ActiveSheet.RowCount - 1
            SetGyojiYotei(intRow)
        Next

    End Sub

    ''' <summary>
    ''' 行事予定を表示する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetGyojiYotei(ByVal intRow As Integer)
        Dim udtYotei As TC_YOTEI
        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            ' In principal mode the row's list is turned into a single TC_YOTEI through 連結, and
            ' its KyujitsuFlg and Yotei drive the display.
            Dim LST As LIST_TC_ZENKO_YOTEI = Me.ActiveSheet.Rows(intRow).Tag
            udtYotei = LST.連結()
        Else
            udtYotei = Me.ActiveSheet.Rows(intRow).Tag
        End If

        ' The day is parsed back from datDate rather than read from the cell Tag.
        Dim dt As Date = clsUtil.StringToDate(udtYotei.datDate, "yyyyMMdd")
        ' The flag is checked first, so a flagged day is red and checked on any weekday; an
        ' unflagged Sunday is still shown red but left unchecked, while an unflagged Saturday is
        ' black.
        If udtYotei.KyujitsuFlg = 1 Then
            Me.ActiveSheet.Cells(intRow, 1).ForeColor = Color.Red
            Me.ActiveSheet.Cells(intRow, 2).ForeColor = Color.Red
            If G_TeacherKbn.ToString <> InputCharTypeExtend.ToID(先生区分.校長) Then
                Me.ActiveSheet.Cells(intRow, 3).Value = True
            End If

        ElseIf dt.DayOfWeek = DayOfWeek.Sunday Then
            Me.ActiveSheet.Cells(intRow, 1).ForeColor = Color.Red
            Me.ActiveSheet.Cells(intRow, 2).ForeColor = Color.Red
            If G_TeacherKbn.ToString <> InputCharTypeExtend.ToID(先生区分.校長) Then
                Me.ActiveSheet.Cells(intRow, 3).Value = False
            End If

        Else
            Me.ActiveSheet.Cells(intRow, 1).ForeColor = Color.Black
            Me.ActiveSheet.Cells(intRow, 2).ForeColor = Color.Black
            If G_TeacherKbn.ToString <> InputCharTypeExtend.ToID(先生区分.校長) Then
                Me.ActiveSheet.Cells(intRow, 3).Value = False
            End If

        End If


        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            Me.ActiveSheet.Cells(intRow, 3).Text = udtYotei.Yotei
        Else
            Me.ActiveSheet.Cells(intRow, 4).Text = udtYotei.Yotei
        End If


    End Sub

    ''' <summary>
    ''' 行事予定を更新する
    ''' </summary>
    ''' <param name="LST"></param>
    ''' <remarks></remarks>
    Public Sub UpdateYotei(ByVal LST As LIST_TC_ZENKO_YOTEI)

        For intRow As Integer = 1 To Me.ActiveSheet.RowCount - 1
            ' Finds the single row whose weekday-cell Tag equals the list's date, redraws only
            ' that row, and stops at the first match.
            If Me.ActiveSheet.Cells(intRow, 2).Tag = LST.dt Then
                SetGyojiYotei(intRow)
                Exit For
            End If

        Next

    End Sub

    ''' <summary>
    ''' 日付を指定して、該当行へまで行く
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <remarks></remarks>
    Public Sub SetToday(ByVal dt As Date)
        ' Looks for the row whose stored date equals dt with the time part dropped; if no row
        ' matches, the loop ends and the frame is cleared.
        For intRow As Integer = 1 To Me.ActiveSheet.RowCount - 1
            If Me.ActiveSheet.Cells(intRow, 2).Tag = dt.Date Then
                If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
                    '表示されている先頭行を取得
                    Dim TopRow As Integer = Me.GetViewportTopRow(0)
                    Dim SubRow As Integer = Me.GetViewportBottomRow(0)
                    ' The bottom viewport row is excluded from the visible range, so a row sitting
                    ' on the lower edge is also scrolled into view.
                    If intRow >= TopRow AndAlso intRow <= SubRow - 1 Then
                        '何もしない
                    Else
                        ' A row above the view is scrolled to the top edge and a row below it to
                        ' the bottom edge, so the viewport moves as little as possible.
                        If intRow < TopRow Then
                            '該当行に表示位置を移動
                            Me.ShowRow(0, intRow, VerticalPosition.Top)
                        Else
                            Me.ShowRow(0, intRow, VerticalPosition.Bottom)

                        End If
                    End If
                    SetBorder(intRow)
                Else
                    CustomSetActiveCell(intRow, 4, True)
                End If

                ' Leaves right after the first match so the ClearBorder below runs only when the
                ' date is not in the list.
                Exit Sub
            End If
        Next
        '枠を解除する
        ClearBorder()
    End Sub

    ''' <summary>
    ''' 枠をセットする
    ''' </summary>
    ''' <param name="intRow"></param>
    ''' <remarks></remarks>
    Private Sub SetBorder(ByVal intRow As Integer)
        '枠を解除する
        ClearBorder()
        ' Only principal mode draws a frame; the side flags leave out the inner edges of columns
        ' 1–3, so the three cells read as one red box around the day.
        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            _BorderRow = intRow
            '枠をセット
            Me.ActiveSheet.Cells(_BorderRow, 1).Border = New LineBorder(Color.Red, 1, True, True, False, True)
            Me.ActiveSheet.Cells(_BorderRow, 2).Border = New LineBorder(Color.Red, 1, False, True, False, True)
            '枠をセット
            Me.ActiveSheet.Cells(_BorderRow, 3).Border = New LineBorder(Color.Red, 1, False, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' 枠を解除する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearBorder()
        ' Also called before any row was framed, for example from SetGyojiYotei(Date), so -1 must
        ' be a no-op.
        If _BorderRow = -1 Then Exit Sub

        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.校長) Then
            '枠解除
            If _BorderRow < Me.ActiveSheet.RowCount Then

                Me.ActiveSheet.Cells(_BorderRow, 1).Border = Nothing
                Me.ActiveSheet.Cells(_BorderRow, 2).Border = Nothing
                Me.ActiveSheet.Cells(_BorderRow, 3).Border = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' マウスダウンイベント
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnMouseDown(ByVal e As System.Windows.Forms.MouseEventArgs)
        ' Middle and other buttons keep the base behaviour untouched.
        If e.Button = Windows.Forms.MouseButtons.Left OrElse e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            MyBase.OnMouseDown(e)
            Exit Sub
        End If

        ' Outside principal mode all clicks go to the base control for normal editing.
        If G_TeacherKbn.ToString <> InputCharTypeExtend.ToID(先生区分.校長) Then
            MyBase.OnMouseDown(e)
            Exit Sub
        End If
        Dim objRange As CellRange = Me.GetCellFromPixel(0, 0, e.X, e.Y)
        ' In principal mode clicks on the header row or outside the event column are swallowed:
        ' the base handler is not called.
        If objRange.Row < 1 OrElse objRange.Column <> 3 Then
            Exit Sub
        Else
            '枠をセットする
            SetBorder(objRange.Row)

            '行事予定入力欄にアクティブセルを設定
            Me.ActiveSheet.SetActiveCell(objRange.Row, 3)

            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' Only one paste menu is kept at a time; the previous one is disposed before a new
                ' one is built for the clicked row.
                If _メニュー IsNot Nothing Then _メニュー.Dispose()
                Dim メニュー As New ContextMenuStrip
                _メニュー = メニュー
                Dim EXCELからの貼り付け As New ToolStripMenuItem

                EXCELからの貼り付け.Text = "EXCELからの貼り付け"
                メニュー.Items.Add(EXCELからの貼り付け)

                ' Index 0 is labelled 全校 and 1–6 become full-width digits plus 年, for example 3
                ' gives ３年.
                For intCount As Integer = 0 To 6
                    Dim ToolStripMenuItem1 As New ToolStripMenuItem
                    If intCount = 0 Then
                        ToolStripMenuItem1.Text = "全校"
                    Else
                        ToolStripMenuItem1.Text = StrConv(intCount.ToString, VbStrConv.Wide) & "年"
                    End If
                    ' The menu item carries the clicked row and the grade index, which
                    ' PasteFromExcelText reads back as intArr(0) and intArr(1).
                    ToolStripMenuItem1.Tag = New Integer() {objRange.Row, intCount}
                    AddHandler ToolStripMenuItem1.Click, AddressOf PasteFromExcelText
                    EXCELからの貼り付け.DropDownItems.Add(ToolStripMenuItem1)
                Next

                Dim pt As Point = Me.PointToScreen(New System.Drawing.Point(e.X, e.Y))
                メニュー.Show(pt)
            Else

                ' A left click hands the day's list to whoever handles OpenZenkoWindow.
                Dim LST As LIST_TC_ZENKO_YOTEI = Me.ActiveSheet.Rows(objRange.Row).Tag
                RaiseEvent OpenZenkoWindow(LST)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes each clipboard line into the chosen grade slot of consecutive days, starting at the
    ''' row where the menu was opened.
    ''' </summary>
    Private Sub PasteFromExcelText(ByVal sender As Object, ByVal e As EventArgs)
        Dim objToolStripMenuItem As ToolStripMenuItem = DirectCast(sender, ToolStripMenuItem)
        'クリップボードのテキストを取得
        Dim strText As String = Clipboard.GetText()
        'クリップボードが空の時は、処理中断
        If String.IsNullOrEmpty(strText) Then Exit Sub

        ' intArr(0) is the first target row and intArr(1) the grade index, 0 meaning the whole
        ' school.
        Dim intArr() As Integer = DirectCast(objToolStripMenuItem.Tag, Integer())
        Dim intRow As Integer = intArr(0)

        '行列形式に変換するのに、MyBase.OnClipboardPastingを呼ぶのはイマイチなので
        '一度選択開始位置に行列形式に変換したテキストをセット
        Dim strPasteText As List(Of String())
        ' PasteTextHenkanEx splits the clipboard text into lines, each an array of cell strings.
        strPasteText = clsUtil.PasteTextHenkanEx(strText)

        For Each objText() As String In strPasteText
            Dim LST As LIST_TC_ZENKO_YOTEI = Me.ActiveSheet.Rows(intRow).Tag
            ' A missing entry for this grade is created with the day's date, the grade as Nen and
            ' a holiday flag on weekends, then stored back in the list.
            Dim udtYotei As TC_YOTEI = LST(intArr(1))
            If udtYotei Is Nothing Then
                udtYotei = New TC_YOTEI
                udtYotei.datDate = LST.dt.ToString("yyyyMMdd")
                udtYotei.Nen = intArr(1)
                If LST.dt.DayOfWeek = DayOfWeek.Saturday OrElse LST.dt.DayOfWeek = DayOfWeek.Sunday Then
                    udtYotei.KyujitsuFlg = 1

                End If
                LST(intArr(1)) = udtYotei
            End If
            ' Cells of one clipboard line are joined with tabs and stray line feeds are dropped,
            ' so each line becomes one event text; UpdateYotei then redraws that day.
            udtYotei.Yotei = String.Join(vbTab, objText).Replace(vbLf, "")
            UpdateYotei(LST)

            '次データへ
            intRow = intRow + 1
            ' Lines beyond the last day are dropped: pasting three lines from row 29 when RowCount
            ' is 31 fills rows 29 and 30, then stops with intRow 31.
            If intRow > Me.ActiveSheet.RowCount - 1 Then Exit For
        Next
        '最終行が表示されるまでスクロール
        If intRow > Me.ActiveSheet.RowCount - 1 Then
            intRow = Me.ActiveSheet.RowCount - 1
        End If
        SetBorder(intRow)
        Me.ActiveSheet.SetActiveCell(intRow, 3)

    End Sub

    ''' <summary>
    ''' An empty clipboard cancels the paste entirely, because the base handler is not called.
    ''' </summary>
    Protected Overrides Sub OnClipboardPasting(ByVal e As FarPoint.Win.Spread.ClipboardPastingEventArgs)
        Dim strText As String = Clipboard.GetText()
        If String.IsNullOrEmpty(strText) Then Exit Sub

        ' For a plain paste the clipboard itself is overwritten with the text minus CR-LF pairs
        ' before the base paste reads it, so the text lands in one cell.
        If Me.ExcelPaste = False Then
            '改行を抜く
            strText = strText.Replace(vbCrLf, "")
            Clipboard.SetText(strText)
            MyBase.OnClipboardPasting(e)
        Else
            ' In Excel mode each clipboard line fills column 4 of the next row down from the
            ' active row, and the base paste is not called.
            Dim intRow As Integer = Me.ActiveSheet.ActiveRowIndex

            '行列形式に変換するのに、MyBase.OnClipboardPastingを呼ぶのはイマイチなので
            '一度選択開始位置に行列形式に変換したテキストをセット
            Dim strPasteText As List(Of String())
            strPasteText = clsUtil.PasteTextHenkanEx(strText)

            For Each objText() As String In strPasteText
                Me.ActiveSheet.Cells(intRow, 4).Value = String.Join(vbTab, objText).Replace(vbLf, "")

                '次データへ
                intRow = intRow + 1
                ' Extra lines past the last day are discarded, and the clamp below keeps the final
                ' active cell inside the sheet.
                If intRow > Me.ActiveSheet.RowCount - 1 Then Exit For
            Next
            '最終行が表示されるまでスクロール
            If intRow > Me.ActiveSheet.RowCount - 1 Then
                intRow = Me.ActiveSheet.RowCount - 1
            End If
            CustomSetActiveCell(intRow, 4, True)
        End If
    End Sub

    ''' <summary>
    ''' 休日チェック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub xxx() Handles MyBase.CustomCellCheckedChanged
        ' Works on the active row, so the checked cell is expected to be in the row that is
        ' active.
        Dim intRow As Integer = Me.ActiveSheet.ActiveRowIndex

        Dim udtYotei As TC_YOTEI = Me.ActiveSheet.Rows(intRow).Tag

        ' Copies the checkbox and the current event text into the row's TC_YOTEI and marks it as
        ' an added, not deleted, record for this teacher and year.
        If CBool(Me.ActiveSheet.Cells(intRow, 3).Value) Then
            '休日
            udtYotei.KyujitsuFlg = 1

        Else
            '通常
            udtYotei.KyujitsuFlg = 0

        End If

        udtYotei.TeacherId = G_TeacherId
        udtYotei.Nendo = G_Nendo
        udtYotei.Nen = 0
        udtYotei.AddFlg = 1
        udtYotei.DelFlg = 0
        udtYotei.Yotei = Me.ActiveSheet.Cells(intRow, 4).Text

        ' Only for the 主幹 teacher type is the record also tied to the current class.
        If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.主幹) Then
            udtYotei.ClassId = G_ClassId
        End If

        ' Redraws the row so the day and weekday colours follow the new holiday state.
        SetGyojiYotei(intRow)

    End Sub

    ''' <summary>
    ''' データを保存する
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SaveData(ByVal DB As ComLib.DB.clsDB)
        ' Every day row is written, changed or not, using the TC_YOTEI Tags that SetObject stores
        ' outside principal mode.
        For intRow As Integer = 1 To Me.ActiveSheet.RowCount - 1
            Dim udtYotei As TC_YOTEI = Me.ActiveSheet.Rows(intRow).Tag

            ' Holiday and event values come from the cells, not from the Tag, so unsaved edits in
            ' the grid are what get stored.
            If CBool(Me.ActiveSheet.Cells(intRow, 3).Value) Then
                '休日
                udtYotei.KyujitsuFlg = 1

            Else
                '通常
                udtYotei.KyujitsuFlg = 0

            End If

            udtYotei.TeacherId = G_TeacherId
            udtYotei.Nendo = G_Nendo
            udtYotei.Nen = 0
            udtYotei.Yotei = Me.ActiveSheet.Cells(intRow, 4).Text
            udtYotei.DelFlg = 0
            udtYotei.AddFlg = 1

            If G_TeacherKbn.ToString = InputCharTypeExtend.ToID(先生区分.主幹) Then
                udtYotei.ClassId = G_ClassId
            End If

            ' Each row is sent through the same DB object passed in by the caller.
            udtYotei.updateM_YOTEI(DB)
        Next

    End Sub
End Class
