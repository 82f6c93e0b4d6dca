' Sets up the schedule screen when it opens and rebuilds it whenever the month changes.
' ModuleInitialize styles the calendar and list day boxes, sets the title and month list, picks
' the close button and the calendar or list view, then works out the first day of the chosen
' month. It passes that date in order to subSetHtDate, subSetDayWeek and subSetDayData, and
' subChkMonth repeats that sequence for a newly picked month. subSetHtDate fills HtDbDateCal, the
' shared map from calendar cell keys to dates, which the initializer then scans to highlight
' today. January to March are placed in the year after G_Nendo, so the year runs April to March.
Imports ComControl
Imports System.Reflection
Imports ComShare.GL.clsGlobal
Imports ComDB.DBGlobal

Partial Public Class ScheduleForm
    Inherits ComHimaFormC

    Public Property C_JD_SYUUAN As ComClass.LIST_JD_SYUUAN

    Public Property execMode As Integer
        Get
            Return _execMode
        End Get
        Set(value As Integer)
            _execMode = value
        End Set
    End Property

    Public WriteOnly Property InitMonth() As Integer
        Set(ByVal Value As Integer)
            _InitMonth = Value
        End Set
    End Property

    ''' <summary>
    ''' 画面初期処理（変更禁止）
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub ModuleInitialize()
        Dim Index As Integer
        Dim txt As ComEdit

        'コンテキストメニューの使用不許可
        For Index2 As Integer = 1 To 6 Step 1
            For Index1 As Integer = 1 To 7 Step 1
                txt = CType(pnlCalendar.Controls.Find("txtDayC" & Index2 & "_" & Index1, True)(0), ComEdit)
                txt.BorderStyle = BorderStyle.None
            Next Index1
        Next Index2

        ' The list view has one box per day, txtDay1 to txtDay31, whatever the month's length.
        For Index = 1 To 31 Step 1
            txt = CType(pnlList.Controls.Find("txtDay" & Index, True)(0), ComEdit)
            txt.ShowContextMenu = False
            txt.BorderStyle = BorderStyle.Fixed3D
        Next Index

        Try
            '初期処理
            Call Me.SetClassInfo()
            Call Me.subSetComboBox()

            ' Mode 0 shows no back button, and the insert and update modes show a close button.
            Select Case _execMode
                Case 0
                    Me.戻るボタン = ComHimaFormB.クローズ種類.なし
                Case ComShare.GL.clsZaiko.ProcMode.MODE_INSERT
                    Me.戻るボタン = ComHimaFormB.クローズ種類.閉じる
                Case ComShare.GL.clsZaiko.ProcMode.MODE_UPDATE
                    Me.戻るボタン = ComHimaFormB.クローズ種類.閉じる
            End Select


            'デフォルト表示（画面種類）の設定
            Dim dataPrint As ComTeacher.TC_PRINT_DEFAULT
            Dim strOptCal As String
            ' The saved default is looked up by this class's name, and its S01 field holds the
            ' view number as text.
            dataPrint = G_TC.L_TC_PRINT_DEFAULT.FindData(MethodBase.GetCurrentMethod.DeclaringType.Name)
            strOptCal = dataPrint.S01

            ' With no saved default the calendar view is used, and the update mode always forces
            ' the list view.
            If strOptCal = "" Then
                strOptCal = OptCal.Cal
            End If

            If _execMode = ComShare.GL.clsZaiko.ProcMode.MODE_UPDATE Then
                strOptCal = OptCal.List
            End If

            ' A value other than Cal or List leaves both panels as they are and leaves _SectOptCal
            ' at 0.
            Select Case CType(strOptCal, Integer)
                Case OptCal.Cal
                    rdoCal.Checked = True
                    pnlCalendar.Visible = True
                    pnlList.Visible = False
                    _SectOptCal = OptCal.Cal
                Case OptCal.List
                    rdoList.Checked = True
                    pnlCalendar.Visible = False
                    pnlList.Visible = True
                    _SectOptCal = OptCal.List
            End Select

            Dim dtStartDate As Date
            _ToDayMonth = Now.Month

            ' An _InitMonth of -1 means no month was passed in, so the current month is shown.
            ' Example: month 2 gives the string (G_Nendo+1)/02/01, which is converted implicitly
            ' to a Date, while month 5 stays in G_Nendo.
            If _InitMonth = -1 Then
                cmbMonth.SelectedValue = _ToDayMonth
                _Sectmonth = _ToDayMonth
                If _ToDayMonth >= 1 And _ToDayMonth <= 3 Then
                    dtStartDate = (G_Nendo + 1) & "/" & _ToDayMonth.PadLeft(2, "0"c) & "/01"
                Else
                    dtStartDate = G_Nendo & "/" & _ToDayMonth.PadLeft(2, "0"c) & "/01"
                End If
            Else
                cmbMonth.SelectedValue = _InitMonth
                _Sectmonth = _InitMonth
                If _InitMonth >= 1 And _InitMonth <= 3 Then
                    dtStartDate = (G_Nendo + 1) & "/" & CStr(_InitMonth).PadLeft(2, "0"c) & "/01"
                Else
                    dtStartDate = G_Nendo & "/" & CStr(_InitMonth).PadLeft(2, "0"c) & "/01"
                End If
            End If

            ' subSetHtDate runs first because it rebuilds HtDbDateCal, which the search for today
            ' below reads.
            Call subSetHtDate(dtStartDate)
            Call subSetDayWeek(dtStartDate)
            Call subSetDayData(dtStartDate)

            ' Today is highlighted only when the shown month is the current one; otherwise focus
            ' goes to the first list box.
            If _InitMonth = -1 OrElse _InitMonth = _ToDayMonth Then

                Select Case CType(strOptCal, Integer)
                    Case OptCal.Cal
                        For Each key As String In HtDbDateCal.Keys
                            Dim dtDate As Date
                            dtDate = HtDbDateCal.Item(key)

                            ' Comparing short date strings ignores the time part of Now. The
                            ' matching cell's box gets focus and its panel turns orange.
                            If dtDate.ToShortDateString = Now.ToShortDateString Then
                                CType(pnlCalendar.Controls.Find("txtDayC" & key, True)(0), ComEdit).Focus()

                                CType(pnlCalendar.Controls.Find("pnlDayC" & key, True)(0), Panel).BackColor = Color.FromArgb(245, 150, 0)

                            End If
                        Next
                    Case OptCal.List
                        ' In list view the box number is today's day of the month, so the 15th
                        ' focuses txtDay15.
                        CType(pnlList.Controls.Find("txtDay" & Now.Day, True)(0), ComEdit).Focus()
                End Select

            Else
                txtDay1.Focus()
            End If

            ' Any flag other than Open, including an unset one, selects the closed option.
            Select Case G_TC.D_TC_INFO.OpenFlg
                Case OptOpenFlg.Open
                    rdoOpen.Checked = True
                Case Else
                    rdoClose.Checked = True
            End Select

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub subSetComboBox()
        ' Months are added in year order: April through December, then January through March.
        For i As Integer = 4 To 12
            cmbMonth.AddMonth(i)
        Next i
        For i As Integer = 1 To 3
            cmbMonth.AddMonth(i)
        Next i
    End Sub

    Private Sub subChkMonth()
        Try
            ' subSetList receives the view that is checked now, before _Sectmonth takes the new
            ' month, so at that point _Sectmonth still holds the previous month.
            Call Me.subSetList(IIf(rdoCal.Checked, OptCal.Cal, OptCal.List))
            _Sectmonth = cmbMonth.SelectedValue

            Dim dtStartDate As Date

            ' This is the same rule as at start-up: January to March fall in G_Nendo + 1.
            Select Case _Sectmonth
                Case 1 To 3
                    dtStartDate = (G_Nendo + 1) & "/" & CStr(_Sectmonth).PadLeft(2, "0"c) & "/01"
                Case Else
                    dtStartDate = G_Nendo & "/" & CStr(_Sectmonth).PadLeft(2, "0"c) & "/01"
            End Select

            Call Me.subSetHtDate(dtStartDate)
            Call Me.subSetDayWeek(dtStartDate)
            Call Me.subSetDayData(dtStartDate)

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub SetClassInfo()
        Dim listClass As List(Of ComTeacher.TC_CLASS)

        listClass = G_TC.L_TC_CLASS.FindList(G_TeacherKbn, G_ClassKbn, G_Nen)

        ' The title depends on how many classes match the teacher kind, class kind and grade. None
        ' gives only the teacher name, one adds grade and class, and more than one adds only the
        ' grade.
        If listClass.Count = 0 Then
            Me.Text = "ひまわり先生　" & G_TC.D_TC_INFO.TeacherNm & "先生"
        ElseIf listClass.Count = 1 Then
            Me.Text = "ひまわり先生　" & listClass(0).Nen.ToString & "年" & listClass(0).Kumi & "組-" & G_TC.D_TC_INFO.TeacherNm & "先生"
        Else
            Me.Text = "ひまわり先生　" & G_Nen.ToString & "年-" & G_TC.D_TC_INFO.TeacherNm & "先生"
        End If
    End Sub

    Private Sub subSetHtDate(ByVal dtStartDate As Date)

        ' The old table is emptied and a new one is created, so no keys from the previous month
        ' remain.
        If HtDbDateCal Is Nothing = False Then
            HtDbDateCal.Clear()
        End If

        HtDbDateCal = New Hashtable

        Dim dtDate1 As Date = Nothing
        Dim dtEndDate As Date = Nothing

        ' The grid starts on the Monday on or before the first of the month. Example: a first
        ' falling on Wednesday (DayOfWeek 3) steps back 3 - 1 = 2 days, and a Sunday (0) steps
        ' back 6.
        If dtStartDate.DayOfWeek = DayOfWeek.Monday Then
            dtDate1 = dtStartDate
        ElseIf dtStartDate.DayOfWeek = DayOfWeek.Sunday Then
            dtDate1 = dtStartDate.AddDays(-6)
        Else
            dtDate1 = dtStartDate.AddDays(-1 * CType(dtStartDate.DayOfWeek - 1, Integer))
        End If

        Dim strDayHyouji As String = ""
        Dim k As Integer = 0

        ' Keys are row_column, with rows 1 to 6 and columns 1 to 7; k counts 1 to 7 and then
        ' resets. Example: i = 7 gives 1_7 because 7 Mod 7 is 0, and i = 8 gives 2_1. Values are
        ' stored as yyyy/MM/dd strings.
        For i As Integer = 1 To 42
            k += 1
            If i Mod 7 = 0 Then
                strDayHyouji = Math.Floor(i / 7) & "_" & k
            Else
                strDayHyouji = (Math.Floor(i / 7) + 1) & "_" & k
            End If
            If k = 7 Then
                k = 0
            End If

            HtDbDateCal.Add(strDayHyouji, dtDate1.AddDays(i - 1).ToString("yyyy/MM/dd"))

        Next

        _bln6WeekExists = True

        ' Cell 1_1 holds the starting Monday, which may fall in the previous month.
        _strFirstDate = HtDbDateCal.Item("1_1")

        If dtEndDate < (dtStartDate.AddMonths(1).AddDays(-1)) Then
            _strEndDate = HtDbDateCal.Item("6_7")
        Else
            _strEndDate = HtDbDateCal.Item("5_7")
        End If

    End Sub
End Class
