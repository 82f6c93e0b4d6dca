' Drives a calendar user control of 42 day cells, six weeks of seven days, where each cell shows a
' day's schedule text. Initialize must run first. It fills four parallel lists: the date labels
' plus the cell panels, and either text boxes or, for the 主任 teacher kind, new labels that take
' the boxes' place. A given index i refers to the same day in every list. SetGyojiYotei dates the
' cells, SetObject binds a record to each cell, and SetColor paints it. Clicks on a cell raise
' events that hand its record or list to the host. SaveData writes back the records held in the
' text boxes' Tags.
Imports ComClass
Imports ComTeacher
Imports ComDB
Imports ComShare
Imports ComShare.CS
Imports ComShare.GL
Partial Public Class usrCalendar
 Inherits System.Windows.Forms.UserControl

 ''' <summary>
 ''' Carries the per-day record that TextBox_MouseClick takes from the clicked text box's Tag.
 ''' </summary>
 Public Delegate Sub OpenSubWindowEventHandler(DAT As TC_YOTEI)
 ''' <summary>
 ''' Carries the per-day list that Label_Click takes from the clicked label's Tag.
 ''' </summary>
 Public Delegate Sub OpenZenkoWindowEventHandler(LST As LIST_TC_ZENKO_YOTEI)

#Region "コントロール生成"
 ''' <summary>
 ''' Builds the cell lists and lays out the panels; each later method indexes these lists, so it has
 ''' to be called before any of them.
 ''' </summary>
 Public Sub Initialize()
   _DayLb = New List(Of Label)
   _DayTx = New List(Of ComControl.ComEdit)
   _DayYb = New List(Of Label)
   _DayPn = New List(Of Panel)

   ' The order of these arrays sets the cell index i: row by row, seven columns each, so _DayLb(0)
   ' is the first column of the first row.
   For Each lb As Label In {lblDayC1_1, lblDayC1_2, lblDayC1_3, lblDayC1_4, lblDayC1_5, lblDayC1_6, lblDayC1_7,
                            lblDayC2_1, lblDayC2_2, lblDayC2_3, lblDayC2_4, lblDayC2_5, lblDayC2_6, lblDayC2_7,
                            lblDayC3_1, lblDayC3_2, lblDayC3_3, lblDayC3_4, lblDayC3_5, lblDayC3_6, lblDayC3_7,
                            lblDayC4_1, lblDayC4_2, lblDayC4_3, lblDayC4_4, lblDayC4_5, lblDayC4_6, lblDayC4_7,
                            lblDayC5_1, lblDayC5_2, lblDayC5_3, lblDayC5_4, lblDayC5_5, lblDayC5_6, lblDayC5_7,
                            lblDayC6_1, lblDayC6_2, lblDayC6_3, lblDayC6_4, lblDayC6_5, lblDayC6_6, lblDayC6_7
   }
     lb.Left = 1
     lb.Top = 1
     lb.Width = 118
     _DayLb.Add(lb)
   Next

   For Each tx As TextBox In {txtDayC1_1, txtDayC1_2, txtDayC1_3, txtDayC1_4, txtDayC1_5, txtDayC1_6, txtDayC1_7,
                            txtDayC2_1, txtDayC2_2, txtDayC2_3, txtDayC2_4, txtDayC2_5, txtDayC2_6, txtDayC2_7,
                            txtDayC3_1, txtDayC3_2, txtDayC3_3, txtDayC3_4, txtDayC3_5, txtDayC3_6, txtDayC3_7,
                            txtDayC4_1, txtDayC4_2, txtDayC4_3, txtDayC4_4, txtDayC4_5, txtDayC4_6, txtDayC4_7,
                            txtDayC5_1, txtDayC5_2, txtDayC5_3, txtDayC5_4, txtDayC5_5, txtDayC5_6, txtDayC5_7,
                            txtDayC6_1, txtDayC6_2, txtDayC6_3, txtDayC6_4, txtDayC6_5, txtDayC6_6, txtDayC6_7
   }
     ' For 主任, each text box is hidden and a new label placed at the same spot goes into _DayYb,
     ' so _DayTx stays empty; for other kinds, only _DayTx is filled.
     If G_TeacherKbn.ToString() = CS.InputCharTypeExtend.ToID(clsCst.先生区分.主任) Then
       Dim lb As Label = New Label
       lb.AutoSize = False
       lb.Left = 1
       lb.Top = 21
       lb.Height = 64
       lb.Width = tx.Width
       lb.Font = New Font(tx.Font.FontFamily, 10)
       lb.Width = 118
       tx.Parent.Controls.Add(lb)
       _DayYb.Add(lb)
       tx.Visible = False

       '先生区分が"主任"の場合
       AddHandler lb.MouseClick, AddressOf Label_Click

     Else
       tx.Left = 1
       tx.Top = 21
       tx.Width = 118
       tx.Height = 64
       tx.BorderStyle = BorderStyle.None
       tx.Font = New Font(tx.Font.FontFamily, 10)
       _DayTx.Add(tx)

       AddHandler tx.Enter, AddressOf TextBox_Enter
       AddHandler tx.MouseClick, AddressOf TextBox_MouseClick
     End If
   Next

   'パネル
   Dim x, y As Integer
   ' Rows start at y 28 and step by 88, giving 28, 116, 204, 292, 380 and 468; columns step by
   ' 124, giving left edges 0, 124 and so on up to 744.
   y = 28
   For Each pn As Panel In {pnlDayC1_1, pnlDayC1_2, pnlDayC1_3, pnlDayC1_4, pnlDayC1_5, pnlDayC1_6, pnlDayC1_7}
     pn.Left = x
     pn.Top = y
     pn.Width = 120
     _DayPn.Add(pn)
     x += (120 + 4)
   Next
   x = 0
   y += 88
   For Each pn As Panel In {pnlDayC2_1, pnlDayC2_2, pnlDayC2_3, pnlDayC2_4, pnlDayC2_5, pnlDayC2_6, pnlDayC2_7}
     pn.Left = x
     pn.Top = y
     pn.Width = 120
     _DayPn.Add(pn)
     x += (120 + 4)
   Next
   x = 0
   y += 88
   For Each pn As Panel In {pnlDayC3_1, pnlDayC3_2, pnlDayC3_3, pnlDayC3_4, pnlDayC3_5, pnlDayC3_6, pnlDayC3_7}
     pn.Left = x
     pn.Top = y
     pn.Width = 120
     _DayPn.Add(pn)
     x += (120 + 4)
   Next
   x = 0
   y += 88
   For Each pn As Panel In {pnlDayC4_1, pnlDayC4_2, pnlDayC4_3, pnlDayC4_4, pnlDayC4_5, pnlDayC4_6, pnlDayC4_7}
     pn.Left = x
     pn.Top = y
     pn.Width = 120
     _DayPn.Add(pn)
     x += (120 + 4)
   Next
   x = 0
   y += 88

   For Each pn As Panel In {pnlDayC5_1, pnlDayC5_2, pnlDayC5_3, pnlDayC5_4, pnlDayC5_5, pnlDayC5_6, pnlDayC5_7}
     pn.Left = x
     pn.Top = y
     pn.Width = 120
     _DayPn.Add(pn)
     x += (120 + 4)
   Next
   x = 0
   y += 88
   For Each pn As Panel In {pnlDayC6_1, pnlDayC6_2, pnlDayC6_3, pnlDayC6_4, pnlDayC6_5, pnlDayC6_6, pnlDayC6_7}
     pn.Left = x
     pn.Top = y
     pn.Width = 120
     _DayPn.Add(pn)
     x += (120 + 4)
   Next

   ' x is not reset after the sixth row, so it holds 7 × 124 = 868, and that becomes the control's
   ' width.
   MyBase.Width = x

 End Sub

#End Region

#Region "日付指定"

 ''' <summary>
 ''' 先生用予定へ日付設定(全校行事予定表使用)
 ''' </summary>
 ''' <param name="dt">指定日付</param>
 ''' <remarks></remarks>
 Public Sub SetGyojiYotei(dt As Date)

   ' Clears the highlighted panel, because the cells are about to show different dates.
   If _選択日 IsNot Nothing Then
     _選択日.BackColor = Color.Transparent
     _選択日 = Nothing
   End If

   _当月 = dt
   ' Dates run on one day per cell from st, so if st is the 28th of a 30-day month, the cells read
   ' 28, 29, 30, 1 and onward; each label's Tag keeps the full Date for later lookups.
   Dim st As Date = clsUtil.GetMonday(dt)

   For i As Integer = 0 To _DayLb.Count - 1
     Dim lb As Label = _DayLb(i)
     lb.Text = st.Day.ToString()
     lb.Tag = st
     st = st.AddDays(1)
   Next
   ' Rebinds the data and colors to the dates just set.
   SetObject()
 End Sub

 ''' <summary>
 ''' 先生用予定オブジェクト設定
 ''' </summary>
 ''' <remarks></remarks>
 Public Sub SetObject()
   Dim dt As Date
   For i As Integer = 0 To _DayLb.Count - 1
     Dim lb As Label = _DayLb(i)
     ' Depends on SetGyojiYotei having already stored a Date in every label's Tag.
     dt = CDate(lb.Tag)

     Dim DAT As TC_YOTEI
     If G_TeacherKbn.ToString() = CS.InputCharTypeExtend.ToID(clsCst.先生区分.主任) Then
       Dim ZENKO As LIST_TC_ZENKO_YOTEI
       ' Gets or creates the list keyed by yyyyMMdd, so each date shares one list object between
       ' this control and F_Gyoujiyotei.ZENKO_YOTEI.
       If F_Gyoujiyotei.ZENKO_YOTEI.ContainsKey(dt.ToString("yyyyMMdd")) Then
         ZENKO = F_Gyoujiyotei.ZENKO_YOTEI(dt.ToString("yyyyMMdd"))
       Else
         ZENKO = New LIST_TC_ZENKO_YOTEI(dt)
         F_Gyoujiyotei.ZENKO_YOTEI.Add(dt.ToString("yyyyMMdd"), ZENKO)
       End If
       DAT = ZENKO.連結()
       Dim txt As Label = _DayYb(i)
       txt.Text = DAT.Yotei
       txt.Tag = ZENKO

       SetColor(DAT, dt, lb, txt)

     Else
       ' If the returned record has no TeacherId, it is given a holiday flag for Saturday or
       ' Sunday, the date, and Nen 0, and is added to the shared list so SaveData can later write
       ' it.
       DAT = ComDB.DBGlobal.G_TC.L_TC_YOTEI.FindData(dt.ToString("yyyyMMdd"))
       If String.IsNullOrEmpty(DAT.TeacherId) Then
         DAT.KyujitsuFlg = If(dt.DayOfWeek = DayOfWeek.Saturday OrElse dt.DayOfWeek = DayOfWeek.Sunday, 1, 0)
         DAT.datDate = dt.ToString("yyyyMMdd")
         DAT.Nen = 0
         ComDB.DBGlobal.G_TC.L_TC_YOTEI.LIST.Add(DAT)
       End If

       Dim txt As ComControl.ComEdit = _DayTx(i)
       txt.Text = DAT.Yotei
       ' The Tag holds the record itself, so edits made through the cell and SaveData act on the
       ' same object.
       txt.Tag = DAT

       SetColor(DAT, dt, lb, txt)

     End If
   Next
 End Sub

 ''' <summary>
 ''' With no label given, the label is found by t's index in _DayTx; that works only for text-box
 ''' cells.
 ''' </summary>
 Private Sub SetColor(DAT As TC_YOTEI, dt As Date, l As Label, t As Control)

   If l Is Nothing Then
     For i As Integer = 0 To _DayTx.Count - 1
       If t Is _DayTx(i) Then
         l = _DayLb(i)
         Exit For
       End If
     Next
   End If

   ' Dates outside the month passed to SetGyojiYotei take precedence; after that, today's date
   ' gets its own palette; within either palette, KyujitsuFlg = 1 comes before the weekday check.
   If dt.Month <> _当月.Month Then
     l.BackColor = CLR_BACK_月外
     t.BackColor = CLR_BACK_月外
     t.ForeColor = CLR_FORE_月外

   ElseIf dt = F_Gyoujiyotei.NOW_DATE Then
     If DAT.KyujitsuFlg = 1 Then
       l.BackColor = CLR_BACK_当日休日
       t.BackColor = CLR_BACK_当日休日
       t.ForeColor = CLR_FORE_休日
     Else
       Select Case dt.DayOfWeek
         Case DayOfWeek.Saturday
           l.BackColor = CLR_BACK_当日土曜
           t.BackColor = CLR_BACK_当日土曜
           t.ForeColor = CLR_FORE_土曜
         Case DayOfWeek.Sunday
           l.BackColor = CLR_BACK_当日休日
           t.BackColor = CLR_BACK_当日休日
           t.ForeColor = CLR_FORE_休日
         Case Else
           l.BackColor = CLR_BACK_当日平日
           t.BackColor = CLR_BACK_当日平日
           t.ForeColor = CLR_FORE_平日
       End Select
     End If

   Else
     If DAT.KyujitsuFlg = 1 Then
       l.BackColor = CLR_BACK_休日
       t.BackColor = CLR_BACK_休日
       t.ForeColor = CLR_FORE_休日
     Else
       Select Case dt.DayOfWeek
         Case DayOfWeek.Saturday
           l.BackColor = CLR_BACK_土曜
           t.BackColor = CLR_BACK_土曜
           t.ForeColor = CLR_FORE_土曜
         Case DayOfWeek.Sunday
           l.BackColor = CLR_BACK_休日
           t.BackColor = CLR_BACK_休日
           t.ForeColor = CLR_FORE_休日
         Case Else
           l.BackColor = CLR_BACK_平日
           t.BackColor = CLR_BACK_平日
           t.ForeColor = CLR_FORE_平日
       End Select
     End If
   End If

 End Sub

 ''' <summary>
 ''' 全校行事予定の更新
 ''' </summary>
 ''' <param name="LST">全校行事予定</param>
 ''' <remarks></remarks>
 Public Sub UpdateYotei(LST As LIST_TC_ZENKO_YOTEI)
   Dim DAT As TC_YOTEI
   Dim lb As Label = Nothing
   Dim yb As Label = Nothing

   For i As Integer = 0 To _DayLb.Count - 1
     ' Looks for the cell showing LST.dt by comparing it with the Date stored in each label's Tag.
     If _DayLb(i).Tag = LST.dt Then
       lb = _DayLb(i)
       yb = _DayYb(i)
       Exit For
     End If
   Next

   ' Returns quietly when the date is not among the 42 shown days.
   If yb Is Nothing Then
     Return
   End If

   DAT = LST.連結()
   yb.Text = DAT.Yotei
   SetColor(DAT, LST.dt, lb, yb)

 End Sub

 ''' <summary>
 ''' 全校行事、各担任保留予定の更新
 ''' </summary>
 ''' <param name="DAT">行事予定</param>
 ''' <remarks></remarks>
 Public Sub UpdateYotei(DAT As TC_YOTEI)

   ' Turns the record's yyyyMMdd string back into a Date so it can be matched with the labels'
   ' Tags.
   Dim dt As Date = clsUtil.StringToDate(DAT.datDate, "yyyyMMdd")

   Dim lb As Label = Nothing
   Dim tx As ComControl.ComEdit = Nothing
   For i As Integer = 0 To _DayLb.Count - 1
     If _DayLb(i).Tag = dt Then
       lb = _DayLb(i)
       tx = _DayTx(i)
       Exit For
     End If
   Next
   ' Uses tx as found by the loop above; the loop assigns it only when the date is shown.
   tx.SetValue(DAT.Yotei)

   SetColor(DAT, dt, lb, tx)

 End Sub

#End Region

#Region "更新日付変更時の処理"
 ''' <summary>
 ''' 更新日付を変更した時の処理
 ''' </summary>
 ''' <param name="dt">更新日付</param>
 ''' <remarks></remarks>
 Public Sub SetToday(dt As Date)
   ' Matches on dt.Date, so a time part in dt does not stop the match.
   For i As Integer = 0 To _DayLb.Count - 1
     If _DayLb(i).Tag = dt.Date Then

       If G_TeacherKbn.ToString() = CS.InputCharTypeExtend.ToID(clsCst.先生区分.主任) Then
         SetPanelColor(_DayYb(i))
       Else
         ' Focusing the box fires its Enter handler, and that handler highlights the panel through
         ' SetPanelColor.
         _DayTx(i).Focus()
       End If

       Return
     End If
   Next
   '該当日付が表示期間に存在しない場合…
   SetPanelColor(Nothing)
 End Sub

 Private Sub SetPanelColor(c As Control)

   '選択日の色を変更
   If _選択日 IsNot Nothing Then
     _選択日.BackColor = Color.Transparent
     _選択日 = Nothing
   End If

   If c Is Nothing Then Return
   ' The highlight goes on the cell's parent panel, not on the control itself, and _選択日 remembers
   ' that panel so the next call can reset it to Transparent.
   _選択日 = c.Parent
   _選択日.BackColor = Color.FromArgb(&HF5, &H96, &H0)
 End Sub
#End Region

#Region "先生用行事予定入力"
 Private Sub TextBox_Enter(sender As Object, e As EventArgs)
   SetPanelColor(sender)
 End Sub

 Private Sub TextBox_MouseClick(sender As Object, e As MouseEventArgs)
   ' Only a left click opens the window; other buttons are ignored.
   If e.Button <> MouseButtons.Left Then Return
   Dim tx As ComControl.ComEdit = sender
   Dim DAT As TC_YOTEI = tx.Tag
   RaiseEvent OpenSubWindow(DAT)
 End Sub

 Private Sub Label_Click(sender As Object, e As MouseEventArgs)
   If e.Button <> MouseButtons.Left Then Return
   Dim lb As Label = sender
   ' The Tag was set by SetObject to the list for that date.
   Dim ZENKO As LIST_TC_ZENKO_YOTEI = lb.Tag
   SetPanelColor(lb)
   RaiseEvent OpenZenkoWindow(ZENKO)
 End Sub

#End Region

#Region "データ保存"
 Public Sub SaveData(ByVal DB As ComLib.DB.clsDB)
   ' Covers only _DayTx, so nothing is saved when the 主任 layout is in use and that list is empty.
   For Each tx As ComControl.ComEdit In _DayTx
     Dim DAT As TC_YOTEI = tx.Tag
     DAT.TeacherId = G_TeacherId
     DAT.Nendo = G_Nendo
     DAT.Nen = 0
     DAT.AddFlg = 1
     DAT.DelFlg = 0
     ' ClassId is set only for the 担任 kind; for other kinds, any ClassId already on the record is
     ' left unchanged.
     If G_TeacherKbn.ToString() = CS.InputCharTypeExtend.ToID(clsCst.先生区分.担任) Then
       DAT.ClassId = G_ClassId
     End If
     DAT.updateM_YOTEI(DB)
   Next
 End Sub
#End Region

End Class
