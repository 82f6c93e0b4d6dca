''' <summary>
''' A dialog that edits one calendar day's schedule text and holiday flag, then writes the result
''' straight into the owning ScheduleForm's day controls. The caller sets Day, Yotei, Hol,
''' strCtlKey, the flags and the previous colours, then calls subInit before showing it. OK stores
''' the edited values, sets UpdFlg, updates the owner's text box and day label (tag and colours),
''' and hides the form; Cancel clears UpdFlg and hides it. Afterwards the owner can read UpdFlg,
''' Yotei and Hol.
''' </summary>
Public Class F_CalendarYotei
    Inherits ComControl.ComHimaSubForm
    Private _Yotei As String = ""
    Private _Day As String = ""
    Private _Hol As Boolean = False
    Private _UpdFlg As Boolean = False
    Private _TodayFlg As Boolean = False
    Private _OutFlg As Boolean = False
    ''' <summary>
    ''' Suffix that picks the owner's controls for this day: for example, "15" selects "txtDayC15"
    ''' and "lblDayC15".
    ''' </summary>
    Private _strCtlKey As String = Nothing
    Private _ReVisibleFlg As Boolean = False

    '親クラスからデフォルトプロパティを変更するため
    '親のBackColor/ForeColor取得できず
    Private colorFntHolDay As Color = Color.FromArgb(210, 85, 80) '祝日画像の文字色 210-85-80

    Private colorBkHolDay As Color = Color.FromArgb(246, 233, 224) '祝日画像の背景色 246-233-224

    Private colorBkHolToDay As Color = Color.FromArgb(242, 217, 208) '祝日今日画像の背景色 242-217-208

    ''' <summary>
    ''' The day label's colours from before the edit, restored when OK clears the holiday flag; if
    ''' the caller never sets them they stay at Color.Empty and that is what gets applied.
    ''' </summary>
    Private _BeforeFntColor As Color = Nothing

    Private _BeforeBkColor As Color = Nothing

    ''' <summary>
    ''' Last position recorded by VisibleChanged; (0, 0) until a position is recorded.
    ''' </summary>
    Private LoadPositionX As Integer = 0
    Private LoadPositionY As Integer = 0


    ''' <summary>
    ''' True for a day outside the displayed month; btnOk_Click then leaves that day's colours
    ''' untouched and only updates the text and tag.
    ''' </summary>
    Public WriteOnly Property OutFlg() As Boolean
        Set(ByVal Value As Boolean)
            _OutFlg = Value
        End Set
    End Property

    Public WriteOnly Property TodayFlg() As Boolean
        Set(ByVal Value As Boolean)
            _TodayFlg = Value
        End Set
    End Property

    Public WriteOnly Property BeforeFntColor() As Color
        Set(ByVal Value As Color)
            _BeforeFntColor = Value
        End Set
    End Property

    Public WriteOnly Property BeforeBkColor() As Color
        Set(ByVal Value As Color)
            _BeforeBkColor = Value
        End Set
    End Property

    Public WriteOnly Property strCtlKey() As String
        Set(ByVal Value As String)
            _strCtlKey = Value
        End Set
    End Property


    Public Property Yotei() As String
        Get
            Return _Yotei
        End Get
        Set(ByVal Value As String)
            _Yotei = Value
        End Set
    End Property

    Public Property Hol() As Boolean
        Get
            Return _Hol
        End Get
        Set(ByVal Value As Boolean)
            _Hol = Value
        End Set
    End Property

    Public WriteOnly Property Day() As String
        Set(ByVal Value As String)
            _Day = Value
        End Set
    End Property

    ''' <summary>
    ''' True only after OK; Cancel resets it to False, so the owner can tell whether Yotei and Hol
    ''' hold edited values.
    ''' </summary>
    Public ReadOnly Property UpdFlg() As Boolean
        Get
            Return _UpdFlg
        End Get
    End Property

    Public WriteOnly Property ReVisibleFlg() As Boolean
        Set(ByVal Value As Boolean)
            _ReVisibleFlg = Value
        End Set
    End Property

    ''' <summary>
    ''' Call this after Day, Yotei and Hol are set. It copies them into the controls, and draws a
    ''' holiday in Color.Red (not colorFntHolDay) and any other day in Color.Black.
    ''' </summary>
    Public Sub subInit()

        Me.lblDay.Text = _Day
        Me.txtYotei.Text = _Yotei
        Me.chkHol.Checked = _Hol

        If _Hol = True Then
            Me.lblDay.ForeColor = Color.Red
        Else
            Me.lblDay.ForeColor = Color.Black
        End If

    End Sub

    '=====================================
    ' F_CalendarYotei_Activated
    '=====================================
    Private Sub F_CalendarYotei_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the caret is always in the schedule text box.
        Me.txtYotei.Focus()
    End Sub

    '=====================================
    ' F_CalendarYotei_VisibleChanged
    '=====================================
    Private Sub F_CalendarYotei_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        ' Position is recorded only when ReVisibleFlg is True. Each hide moves the form back to
        ' the last recorded position, or to (0, 0) when none was recorded.
        If Me.Visible = True Then
            '表示だったら位置を記憶
            If _ReVisibleFlg = True Then
                Me.LoadPositionX = Me.Location.X
                Me.LoadPositionY = Me.Location.Y
            End If

        Else
            '非表示だったら起動時の位置に移動
            Me.Location = New Point(Me.LoadPositionX, Me.LoadPositionY)
        End If
    End Sub

    '=====================================
    ' btnOk_Click
    '=====================================
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click

        ' Copied back only here, so Yotei and Hol keep the caller's values after Cancel.
        _Yotei = txtYotei.Text
        _Hol = chkHol.Checked
        _UpdFlg = True

        '(詳細参照で)日単位の予定テキストの文字だけ変える
        CType(Me.Owner.Controls.Find("txtDayC" & _strCtlKey, True)(0), ComControl.ComEdit).SetValue(_Yotei)


        ' From here on, Owner must be a ScheduleForm or the CType casts throw.
        If Hol = True Then
            '日単位の前日ラベルのタグを更新
            CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("lblDayC" & _strCtlKey, True)(0), Label).Tag = 1

            ' The empty Then branch is the out-of-month case: a holiday there keeps its existing
            ' colours.
            If _OutFlg = True Then '他の月ならば祝日でも黒に
            Else
                '赤(祝日色)に(文字のみ)
                CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("lblDayC" & _strCtlKey, True)(0), Label).ForeColor = colorFntHolDay

                ' Today's holiday gets the darker background (242-217-208); other holidays get the
                ' lighter one (246-233-224).
                If _TodayFlg = True Then
                    '(祝日の)今日は塗りつぶし濃く
                    CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("lblDayC" & _strCtlKey, True)(0), Label).BackColor = colorBkHolToDay

                    '背景色(今日)に
                    CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("txtDayC" & _strCtlKey, True)(0), ComControl.ComEdit).BackColor = colorBkHolToDay
                    ' BackColor and ActiveBackColor always receive the same colour in each branch.
                    CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("txtDayC" & _strCtlKey, True)(0), ComControl.ComEdit).ActiveBackColor = colorBkHolToDay
                Else
                    '(祝日の)今日でないは塗りつぶし薄く
                    CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("lblDayC" & _strCtlKey, True)(0), Label).BackColor = colorBkHolDay

                    '背景色(祝日)に
                    CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("txtDayC" & _strCtlKey, True)(0), ComControl.ComEdit).BackColor = colorBkHolDay
                    CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("txtDayC" & _strCtlKey, True)(0), ComControl.ComEdit).ActiveBackColor = colorBkHolDay
                End If
            End If
        Else
            '日単位の前日ラベルのタグを更新
            CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("lblDayC" & _strCtlKey, True)(0), Label).Tag = 0

            If _OutFlg = True Then          '他の月ならば祝日でも黒に
            Else
                ' A day that is no longer a holiday returns to the colours it had before the
                ' dialog opened, not to fixed defaults.
                CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("lblDayC" & _strCtlKey, True)(0), Label).ForeColor = _BeforeFntColor

                '色によってベース色を選択(文字のみ反転)
                CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("lblDayC" & _strCtlKey, True)(0), Label).BackColor = _BeforeBkColor

                '背景色をベース色に
                CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("txtDayC" & _strCtlKey, True)(0), ComControl.ComEdit).BackColor = _BeforeBkColor
                CType(CType(Me.Owner, ScheduleForm).pnlCalendar.Controls.Find("txtDayC" & _strCtlKey, True)(0), ComControl.ComEdit).ActiveBackColor = _BeforeBkColor
            End If
        End If

        ' The form is hidden rather than closed, which also fires VisibleChanged and moves it back
        ' to the recorded position.
        Me.Visible = False
    End Sub

    ''' <summary>
    ''' Only clears the flag; the owner's controls are left exactly as they were.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        _UpdFlg = False
        Me.Visible = False
    End Sub

End Class
