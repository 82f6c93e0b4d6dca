' Lets the user pick a school-event schedule layout and then either previews it in a report viewer
' or writes it into an Excel workbook. The layouts are one month as a calendar or a list, a whole
' year on one sheet, or the first or second half of the year. The caller sets the write-only
' properties before showing the form. Load reads the mode and the monthly layout to set captions
' and default choices, and the OK handler branches on the mode and the radio buttons. In Excel
' mode the handler first stores a target path in the shared field strExcelFile, closes without
' writing when that path is empty, and otherwise passes it to one of five writer routines. Each
' writer opens the book, names sheet 0 and writes a title, then walks the days. For each day it
' looks the date up with FindData as a yyyyMMdd key and writes day numbers, weekday labels, gray
' shading and event text into fixed cells, then saves and shows a save message.
Imports System
Imports ComLib.ext
Imports ComShare
Imports ComShare.GL.clsGlobal
Imports ComControl
Imports ComDB.DBGlobal
Imports ComTeacher
Imports AdvanceSoftware.ExcelCreator
Imports ComShare.MS

''' <summary>
''' State flows one way: property setters fill the underscore fields, and Load and btnOk_Click read
''' them. strExcelFile is written by subGetExcelFileName and read by btnOk_Click immediately
''' afterwards.
''' </summary>
Public Class F_Where

#Region "Class Variables"
    ''' <summary>
    ''' Output mode set through Mode. It defaults to print, so a form shown without setting it opens
    ''' the report viewer. Load and btnOk_Click both branch on this value.
    ''' </summary>
    Private _intMode As Integer = clsCommon.FORM_MODE.OUTPUT_PRINT
    ''' <summary>
    ''' Selected month number, compared with real calendar month numbers. Values below 4 are placed
    ''' in the calendar year after G_Nendo. It stays 0 (Integer Nothing) until SectMonth is set.
    ''' </summary>
    Private _intSectMonth As Integer = Nothing
    ''' <summary>
    ''' Monthly layout, compared with clsCommon.MONTH_CAL.CALENDAR or LIST. Any other value makes
    ''' the monthly branches of Load and btnOk_Click do nothing.
    ''' </summary>
    Private _intMonthCal As Integer = Nothing
    ''' <summary>
    ''' Date string that the calendar export converts with CDate and uses as index 0 of a 42-day
    ''' grid. It must parse as a date, or that export throws. It is also passed to the calendar
    ''' print report.
    ''' </summary>
    Private _strFirstDate As String = ""
    ''' <summary>
    ''' Used only as an argument to the calendar print report, together with _strFirstDate.
    ''' </summary>
    Private _strEndDate As String = ""
    Private _bln6WeekExists As Boolean = Nothing
#End Region

    '***************************************
    'declare used variables/constants
    Private strExcelFile As String = Nothing
    ''' <summary>
    ''' Template names are handed to the save dialog, and their names without extension become the
    ''' suggested file names.
    ''' </summary>
    Private Const EXCEL_TEMPLATE_GETU_L As String = "行事予定表【月間_一覧】.xlsx"
    Private Const EXCEL_TEMPLATE_GETU_C As String = "行事予定表【月間_カレンダー】.xlsx"
    Private Const EXCEL_TEMPLATE_NEN As String = "行事予定表【年間】.xlsx"
    Private Const EXCEL_TEMPLATE_KAMI As String = "行事予定表【年間_前半】.xlsx"
    Private Const EXCEL_TEMPLATE_SIMO As String = "行事予定表【年間_後半】.xlsx"
    Private Const EXCEL_DEFAULT_GETU As String = "行事予定表【月間】.xlsx"
    Private Const EXCEL_DEFAULT_NEN As String = "行事予定表【年間】.xlsx"
    Private Const EXCEL_DEFAULT_KAMI As String = "行事予定表【年間_前半】.xlsx"
    Private Const EXCEL_DEFAULT_SIMO As String = "行事予定表【年間_後半】.xlsx"

    '*** write to Excel file ***
    'EXCEL_MODE
    Private Enum EXCEL_MODE
        GEKKANC
        GEKKANL
        NENKAN
        KAMIKI
        SIMOKI
    End Enum
    ''' <summary>
    ''' Cell coordinates in the monthly templates. The second-half export also writes GEKKAN_1MONTH
    ''' (J2), which sits above that layout's January column J.
    ''' </summary>
    Private Const GEKKAN_TITLE As String = "A1"
    ''' <summary>
    ''' The list layout puts days 1 to 16 in the left pair (A day, B event) and day 17 onward in the
    ''' right pair (D day, E event).
    ''' </summary>
    Private Const GEKKAN_DAY_COL_L As String = "A"
    Private Const GEKKAN_DAY_COL_R As String = "D"
    Private Const GEKKAN_YOTEI_COL_L As String = "B"
    Private Const GEKKAN_YOTEI_COL_R As String = "E"
    Private Const GEKKAN_4MONTH As String = "A2"
    Private Const GEKKAN_1MONTH As String = "J2"

    ''' <summary>
    ''' Cell coordinates in the annual templates. AB2 heads the January block, whose day column is
    ''' AB in subExcelNenkan.
    ''' </summary>
    Private Const NENKAN_TITLE As String = "A1"
    Private Const NENKAN_4MONTH As String = "A2"
    Private Const NENKAN_1MONTH As String = "AB2"


#Region "Parameter(Set)"
    ''' <summary>
    ''' PROPERTY:出力モード(0:印刷/1:Excel出力)(SET)
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property Mode() As Integer
        Set(ByVal _v As Integer)
            ' Expects clsCommon.FORM_MODE values. Only OUTPUT_PRINT opens the viewer; any other
            ' value takes the Excel branch in btnOk_Click.
            _intMode = _v
        End Set
    End Property

    ''' <summary>
    ''' PROPERTY:(SET)
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property SectMonth() As Integer
        Set(ByVal _v As Integer)
            ' Month 1 to 12. For example, with G_Nendo 2016, the value 2 makes the monthly export
            ' name its sheet 2017年2月.
            _intSectMonth = _v
        End Set
    End Property

    ''' <summary>
    ''' PROPERTY:(SET)
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property MonthCal() As Integer
        Set(ByVal _v As Integer)
            ' Chooses between the calendar and list monthly layouts for both print and Excel
            ' output.
            _intMonthCal = _v
        End Set
    End Property

    ''' <summary>
    ''' PROPERTY:(SET)
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property CalFirstDate() As String
        Set(ByVal _v As String)
            ' Must be a date CDate can parse. The calendar export steps through 42 consecutive
            ' days from it and puts index 0 in the Monday column.
            _strFirstDate = _v
        End Set
    End Property

    ''' <summary>
    ''' PROPERTY:(SET
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property CalEndDate() As String
        Set(ByVal _v As String)
            _strEndDate = _v
        End Set
    End Property

    ''' <summary>
    ''' PROPERTY:(SET)
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property Cal6WeekExists() As Boolean
        Set(ByVal _v As Boolean)
            _bln6WeekExists = _v
        End Set
    End Property

#End Region

#Region "Form Control"
    ''' <summary>
    ''' Form Load処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub F_Where_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            'Form Settings
            Select Case _intMode
                Case ComShare.clsCommon.FORM_MODE.OUTPUT_PRINT      '印刷モード
                    Me.IconImage = "アイコン_印刷"
                    Me.TitleString = "印刷の設定"
                Case ComShare.clsCommon.FORM_MODE.OUTPUT_EXCEL      'EXCEL出力モード
                    Me.IconImage = "アイコン_Excel出力"
                    Me.TitleString = "出力の設定"
            End Select
            Me.Text = "行事予定表の選択"

            ' The label shows which monthly layout the caller passed; any other value leaves the
            ' label text unchanged.
            Select Case _intMonthCal
                Case clsCommon.MONTH_CAL.CALENDAR
                    Me.lblMonth.Text = "(カレンダー)"
                Case clsCommon.MONTH_CAL.LIST
                    Me.lblMonth.Text = "(一覧)"
            End Select

            ' Defaults are monthly output and the first half. pnlYear starts disabled because the
            ' half-year choice applies only to A4 annual output; rdbA4_CheckedChanged enables it.
            Me.rdbKami.Checked = True
            Me.rdbMonth.Checked = True
            Me.pnlYear.Enabled = False

        Catch ex As System.Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' 処理ボタンの処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim frmViewer As F_Viewer = Nothing
        Dim rep As GrapeCity.ActiveReports.SectionReport

        ' Print mode builds a report chosen from the radio buttons and shows it in F_Viewer; the
        ' Excel branch below writes a workbook instead.
        If _intMode = clsCommon.FORM_MODE.OUTPUT_PRINT Then '印刷モード

            frmViewer = New F_Viewer
            ' This blank report is a fallback: if no option or monthly layout matches, the viewer
            ' still receives a report object instead of Nothing.
            rep = New GrapeCity.ActiveReports.SectionReport

            If rdbMonth.Checked = True Then '月間
                ' The calendar report gets the grid's first and last dates as well as the month;
                ' the list report gets only the month.
                Select Case _intMonthCal
                    Case clsCommon.MONTH_CAL.CALENDAR
                        rep = New R_GyoujiyoteiC6(G_TC.L_TC_YOTEI, _intSectMonth, _strFirstDate, _strEndDate)
                    Case clsCommon.MONTH_CAL.LIST
                        rep = New R_Gyoujiyotei(G_TC.L_TC_YOTEI, _intSectMonth)
                End Select
            ElseIf rdbB4.Checked = True Then '年間_B4
                rep = New R_Gyoujiyotei_Nen3(G_TC.L_TC_YOTEI)
                ' Only the B4 annual report is switched to landscape; the other reports keep their
                ' own page settings.
                rep.Document.Printer.Landscape = True
            ElseIf rdbA4.Checked = True Then '年間_A4
                If rdbKami.Checked = True Then '年間_A4（上期）
                    rep = New R_Gyoujiyotei_Nen(G_TC.L_TC_YOTEI)
                Else                                  '年間_A4（下期）
                    rep = New R_Gyoujiyotei_Nen2(G_TC.L_TC_YOTEI)
                End If
            End If

            'ビュワー起動
            frmViewer.ShowInTaskbar = False
            ' ShowDialog blocks until the viewer closes, so the report and viewer can be disposed
            ' right afterwards.
            frmViewer.ShowDialog(rep)
            rep.Dispose()
            rep = Nothing
            frmViewer.Dispose()

        Else

            ' Every Excel branch follows the same order: get a path, close the form without
            ' writing if it is empty, otherwise write. The dialog must come first because each
            ' writer opens the returned file directly with OpenBook.
            If rdbMonth.Checked = True Then
                Select Case _intMonthCal
                    Case clsCommon.MONTH_CAL.CALENDAR
                        'show filename dialog
                        Call subGetExcelFileName(EXCEL_TEMPLATE_GETU_C, EXCEL_DEFAULT_GETU)
                        If strExcelFile = "" Then
                            Me.Close()
                            Exit Sub
                        End If
                        Call subExcelGekkanC(strExcelFile)
                    Case clsCommon.MONTH_CAL.LIST
                        'show filename dialog
                        Call subGetExcelFileName(EXCEL_TEMPLATE_GETU_L, EXCEL_DEFAULT_GETU)
                        If strExcelFile = "" Then
                            Me.Close()
                            Exit Sub
                        End If
                        Call subExcelGekkanL(strExcelFile)
                End Select
            ElseIf rdbB4.Checked = True Then
                'show filename dialog
                Call subGetExcelFileName(EXCEL_TEMPLATE_NEN, EXCEL_TEMPLATE_NEN)
                If strExcelFile = "" Then
                    Me.Close()
                    Exit Sub
                End If
                Call subExcelNenkan(strExcelFile)
            ElseIf rdbA4.Checked Then
                If rdbKami.Checked Then
                    'show filename dialog
                    Call subGetExcelFileName(EXCEL_TEMPLATE_KAMI, EXCEL_TEMPLATE_KAMI)
                    If strExcelFile = "" Then
                        Me.Close()
                        Exit Sub
                    End If
                    Call subExcelKamiki(strExcelFile)
                Else
                    'show filename dialog
                    Call subGetExcelFileName(EXCEL_TEMPLATE_SIMO, EXCEL_TEMPLATE_SIMO)
                    If strExcelFile = "" Then
                        Me.Close()
                        Exit Sub
                    End If
                    Call subExcelSimoki(strExcelFile)
                End If
            End If
        End If

        ' The form closes after either output path finishes. An exception from a writer propagates
        ' before this line is reached.
        Me.Close()
    End Sub

    ''' <summary>
    ''' cancel button
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The three layout handlers together keep pnlYear enabled only while A4 annual is selected.
    ''' Each acts only when its own button becomes checked, because CheckedChanged also fires when a
    ''' button is unchecked.
    ''' </summary>
    Private Sub rdbMonth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbMonth.CheckedChanged
        If rdbMonth.Checked Then
            Me.pnlYear.Enabled = False
        End If
    End Sub

    Private Sub rdbB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbB4.CheckedChanged
        If rdbB4.Checked Then
            Me.pnlYear.Enabled = False
        End If
    End Sub

    Private Sub rdbA4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbA4.CheckedChanged
        If rdbA4.Checked Then
            Me.pnlYear.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The selected half is shown in red and the other in blue; rdbShimo_CheckedChanged mirrors
    ''' this handler.
    ''' </summary>
    Private Sub rdbKami_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbKami.CheckedChanged
        If rdbKami.Checked Then
            rdbKami.ForeColor = Color.Red
            rdbShimo.ForeColor = Color.Blue
        End If
    End Sub

    Private Sub rdbShimo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbShimo.CheckedChanged
        If rdbShimo.Checked Then
            rdbShimo.ForeColor = Color.Red
            rdbKami.ForeColor = Color.Blue
        End If
    End Sub

#End Region

#Region "Excel"
    ''' <summary>
    ''' Returns nothing directly; the result goes into strExcelFile for the caller to test. The
    ''' template name, and its base name without extension, are passed to
    ''' clsUtil.ExcelSaveFileDialog.
    ''' </summary>
    Private Sub subGetExcelFileName(ByVal strTemplateName As String, ByVal strDefaultName As String)

        'get excel template and save as file
        Dim strName As String = System.IO.Path.GetFileNameWithoutExtension(strTemplateName)
        Dim strSaveFileDialog As String = clsUtil.ExcelSaveFileDialog(Me, strTemplateName, strName)

        ' A Nothing or empty result from the dialog becomes "", the value every caller in
        ' btnOk_Click checks before writing.
        If Not String.IsNullOrEmpty(strSaveFileDialog) Then
            strExcelFile = strSaveFileDialog
        Else
            strExcelFile = ""
        End If

    End Sub

    '********************************************************************************************************************
    'show gekkan calendar data to excel file
    Private Sub subExcelGekkanC(ByVal strExcelFilePath As String)

        ' Writes the monthly calendar layout. Each of the six weeks uses two rows: a date row with
        ' the date and weekday in column pairs A/B through M/N, and an event row beneath it.
        Dim i_Nen As Integer = 0
        Dim gyoujiRec As TC_YOTEI = Nothing
        Dim today As Date
        Dim Month_int As Integer = _intSectMonth
        Dim strGetudo As String = ""
        Dim strWeek As String = ""
        Dim Row_int As Integer = 1
        Dim strDayCell As String = ""
        Dim strEventCell As String = ""
        Dim strWeek2Cell As String = ""

        Try
            With XlsCreator1

                .OpenBook(strExcelFilePath, "")
                '---------------------------------------------------------------
                '1 schedule sheet = 1 month 
                '--------------------------------------------------------------
                If _intSectMonth < 4 Then
                    ' January to March belong to the calendar year after G_Nendo. For example,
                    ' G_Nendo 2016 and month 2 give 2017, so the sheet becomes 2017年2月.
                    i_Nen = G_Nendo + 1
                Else
                    i_Nen = G_Nendo
                End If

                'create sheet name
                strGetudo = String.Format("{0}年{1}月", i_Nen, Month_int)

                ' Only sheet 0 is renamed and filled, so the workbook's first sheet must carry the
                ' calendar layout.
                .SheetNo = 0
                .SheetName = strGetudo
                'write schedule title to A1 cell (ex: 2016年4月の行事予定表)
                .Cell(GEKKAN_TITLE).Value = strGetudo & "の行事予定表"

                'write schedule content from A3 cell
                For Days_int As Integer = 0 To 41
                    ' CDate re-parses _strFirstDate on every pass and adds the index as a day
                    ' offset, so the grid always covers 42 consecutive dates.
                    today = CDate(_strFirstDate).AddDays(Days_int)

                    ' Index mod 7 picks the column pair, from 0 in A/B through 6 in M/N. For
                    ' example, index 16 falls in column E, using the row set at index 14.
                    Select Case Days_int
                        Case 0, 7, 14, 21, 28, 35          'Monday
                            strDayCell = "A"
                            strEventCell = "A"
                            strWeek2Cell = "B"
                            Select Case Days_int
                                Case 0
                                    ' Row_int is reset only at indexes 0, 7, … 35, giving row 3 +
                                    ' 2 × week. The other six days of a week reuse that row.
                                    Row_int = 3
                                Case 7
                                    Row_int = 5
                                Case 14
                                    Row_int = 7
                                Case 21
                                    Row_int = 9
                                Case 28
                                    Row_int = 11
                                Case 35
                                    Row_int = 13
                            End Select
                        Case 1, 8, 15, 22, 29, 36          'Tuesday
                            strDayCell = "C"
                            strEventCell = "C"
                            strWeek2Cell = "D"
                        Case 2, 9, 16, 23, 30, 37          'Wednesday
                            strDayCell = "E"
                            strEventCell = "E"
                            strWeek2Cell = "F"
                        Case 3, 10, 17, 24, 31, 38          'Thursday
                            strDayCell = "G"
                            strEventCell = "G"
                            strWeek2Cell = "H"
                        Case 4, 11, 18, 25, 32, 39          'Friday
                            strDayCell = "I"
                            strEventCell = "I"
                            strWeek2Cell = "J"
                        Case 5, 12, 19, 26, 33, 40          'Saturday
                            strDayCell = "K"
                            strEventCell = "K"
                            strWeek2Cell = "L"
                        Case 6, 13, 20, 27, 34, 41          'Sunday
                            strDayCell = "M"
                            strEventCell = "M"
                            strWeek2Cell = "N"
                    End Select

                    ' Only days of the selected month are written, and days from neighbouring
                    ' months leave their cells empty. For example, with first date 2016/03/28 for
                    ' April, indexes 0 to 3 are skipped and April 1 lands at index 4: column I,
                    ' row 3.
                    If _intSectMonth = today.Month Then
                        ' The weekday label comes from the actual date, not from the column it is
                        ' written into.
                        Select Case today.DayOfWeek
                            Case DayOfWeek.Monday : strWeek = "(月)"
                            Case DayOfWeek.Tuesday : strWeek = "(火)"
                            Case DayOfWeek.Wednesday : strWeek = "(水)"
                            Case DayOfWeek.Thursday : strWeek = "(木)"
                            Case DayOfWeek.Friday : strWeek = "(金)"
                            Case DayOfWeek.Saturday : strWeek = "(土)"
                            Case DayOfWeek.Sunday : strWeek = "(日)"
                        End Select

                        ' The date row holds "M/D" in the day column and the weekday label in the
                        ' next column. Event text goes one row lower, in the day column.
                        .Cell(strDayCell & Row_int.ToString()).Value = today.Month & "/" & today.Day
                        .Cell(strWeek2Cell & Row_int.ToString()).Value = strWeek

                        ' FindData is keyed by yyyyMMdd. An empty datDate on the result is treated
                        ' as no schedule record for that day.
                        gyoujiRec = G_TC.L_TC_YOTEI.FindData(today.ToString("yyyyMMdd"))
                        ' With no record, only Saturday and Sunday are shaded. With a record,
                        ' shading depends on KyujitsuFlg = 1 alone, so a weekend day whose record
                        ' has flag 0 stays unshaded.
                        If gyoujiRec.datDate = "" Then
                            Select Case today.DayOfWeek
                                Case DayOfWeek.Sunday, DayOfWeek.Saturday
                                    .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                    .Cell(strWeek2Cell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                            End Select
                        Else
                            If gyoujiRec.KyujitsuFlg = 1 Then
                                .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                .Cell(strWeek2Cell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                            End If
                            ' The calendar layout writes Yotei unchanged, keeping any line breaks;
                            ' the other writers strip them.
                            .Cell(strEventCell & (Row_int + 1).ToString()).Value = gyoujiRec.Yotei
                        End If
                    End If
                Next

                ' CloseBook(True) saves the book. The success message is shown only after every
                ' write and the save succeed; otherwise the Catch rethrows to btnOk_Click.
                .CloseBook(True)
            End With
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.File_Save00002)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    Private Sub subExcelGekkanL(ByVal strExcelFilePath As String)

        ' Writes the monthly list layout. Each day takes two rows: the day number above its
        ' weekday label in one column, and the event text beside the day number.
        Dim i_Nen As Integer = 0
        Dim gyoujiRec As TC_YOTEI = Nothing
        Dim today As Date
        Dim Month_int As Integer = _intSectMonth
        Dim strGetudo As String = ""
        Dim strWeek As String = ""
        Dim Row_int As Integer = 1
        Dim strDayCell As String = ""
        Dim strEventCell As String = ""

        Try
            With XlsCreator1

                .OpenBook(strExcelFilePath, "")

                ' Same year rule as the calendar export: months below 4 fall in G_Nendo + 1.
                If _intSectMonth < 4 Then
                    i_Nen = G_Nendo + 1
                Else
                    i_Nen = G_Nendo
                End If

                'create sheet name
                strGetudo = String.Format("{0}年{1}月", i_Nen, Month_int)
                .SheetNo = 0
                .SheetName = strGetudo
                'write schedule title to A1 cell (ex: 2016年4月の行事予定表)
                .Cell(GEKKAN_TITLE).Value = strGetudo & "の行事予定表"

                ' The upper bound is the month's last day, found by moving to the first of the
                ' next month and stepping back one day. For example, 2017/2 gives 2017/03/01 minus
                ' one day, so 28.
                For Days_int As Integer = 1 To CDate(i_Nen & "/" & Month_int & "/01").AddMonths(1).AddDays(-1).Day
                    today = CDate(i_Nen & "/" & Month_int & "/" & Days_int)

                    ' Day 16 is the last one in the left half; day 17 onward goes to the right
                    ' half.
                    If Days_int < 17 Then
                        strDayCell = GEKKAN_DAY_COL_L
                        strEventCell = GEKKAN_YOTEI_COL_L
                    Else
                        strDayCell = GEKKAN_DAY_COL_R
                        strEventCell = GEKKAN_YOTEI_COL_R
                    End If

                    ' Row_int starts at 1 and grows by 2 per day, so day 1 goes to row 3 and day
                    ' 16 to row 33. Day 17 restarts at row 3 in the right half, which puts day 20
                    ' at D9 with its event in E9.
                    If Days_int = 17 Then
                        Row_int = 3
                    Else
                        Row_int = Row_int + 2
                    End If

                    .Cell(strDayCell & Row_int.ToString()).Value = CStr(Days_int)
                    Select Case today.DayOfWeek
                        Case DayOfWeek.Monday : strWeek = "(月)"
                        Case DayOfWeek.Tuesday : strWeek = "(火)"
                        Case DayOfWeek.Wednesday : strWeek = "(水)"
                        Case DayOfWeek.Thursday : strWeek = "(木)"
                        Case DayOfWeek.Friday : strWeek = "(金)"
                        Case DayOfWeek.Saturday : strWeek = "(土)"
                        Case DayOfWeek.Sunday : strWeek = "(日)"
                    End Select
                    ' The weekday label sits one row below the day number, in the same column.
                    .Cell(strDayCell & (Row_int + 1).ToString()).Value = strWeek

                    gyoujiRec = G_TC.L_TC_YOTEI.FindData(CDate(i_Nen & "/" & Month_int & "/" & Days_int).ToString("yyyyMMdd"))

                    ' Same shading rule as the calendar export. Here it shades the day number and
                    ' the weekday label beneath it.
                    If gyoujiRec.datDate = "" Then
                        Select Case today.DayOfWeek
                            Case DayOfWeek.Sunday, DayOfWeek.Saturday
                                .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                        End Select
                    Else
                        If gyoujiRec.KyujitsuFlg = 1 Then
                            .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                            .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                        End If
                        ' Carriage-return/line-feed pairs and tab characters are removed from
                        ' Yotei before it is written to the event cell.
                        .Cell(strEventCell & Row_int.ToString()).Value = gyoujiRec.Yotei.Replace(ControlChars.CrLf, "").Replace(vbTab, "")
                    End If
                Next

                .CloseBook(True)
            End With

            clsMsg.ShowMessage(Me, clsMsg.メッセージID.File_Save00002)

        Catch ex As Exception
            Throw
        End Try
    End Sub

    'create schedule sheet and write each day of each month
    Private Sub subExcelNenkan(ByVal strExcelFilePath As String)

        ' Writes all twelve months side by side on one sheet. Each month is a day/event column
        ' pair with one unused column before the next pair, from A/B for April to AH/AI for March.
        Dim gyoujiRec As TC_YOTEI = Nothing
        Dim strWeek As String = ""
        Dim strNenkan As String = "行事予定表【年間】"
        Dim today As Date
        Dim Row_int As Integer = 1
        Dim strDayCell As String = ""
        Dim strEventCell As String = ""
        Dim i_Nen As Integer = 0

        Try
            With XlsCreator1
                .OpenBook(strExcelFilePath, "")
                .SheetNo = 0
                .SheetName = strNenkan
                ' The title combines the era name and era year from GetGengoData with the western
                ' year G_Nendo.
                Dim Gengo As GengoData = G_Gengo.GetGengoData(G_Nendo, "")
                .Cell(NENKAN_TITLE).Value = "■" & Gengo.GengoName & Gengo.Wareki1 & "年度（" & G_Nendo.ToString & "）　行事予定表■"
                ' The April header is labelled with G_Nendo and the January header with the
                ' following year, matching the year split in the loop.
                .Cell(NENKAN_4MONTH).Value = "(" & G_Nendo.ToString & "年)4月"
                .Cell(NENKAN_1MONTH).Value = "(" & (G_Nendo + 1).ToString & "年)1月"

                ' Month_int is both the calendar month in the date strings and the key matched
                ' against the clsCommon month constants. Those constants choose the column pair
                ' and the year, and January to March take G_Nendo + 1.
                For Month_int As Integer = 1 To 12
                    ' Reset for each month, so every block starts at row 4. Day d lands at row 2 +
                    ' 2d; for example, day 31 lands at row 64.
                    Row_int = 2

                    Select Case Month_int
                        Case clsCommon.SECT_MONTH_4TH
                            strDayCell = "A"
                            strEventCell = "B"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_5TH
                            strDayCell = "D"
                            strEventCell = "E"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_6TH
                            strDayCell = "G"
                            strEventCell = "H"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_7TH
                            strDayCell = "J"
                            strEventCell = "K"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_8TH
                            strDayCell = "M"
                            strEventCell = "N"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_9TH
                            strDayCell = "P"
                            strEventCell = "Q"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_10TH
                            strDayCell = "S"
                            strEventCell = "T"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_11TH
                            strDayCell = "V"
                            strEventCell = "W"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_12TH
                            strDayCell = "Y"
                            strEventCell = "Z"
                            i_Nen = G_Nendo
                        Case clsCommon.SECT_MONTH_1TH
                            strDayCell = "AB"
                            strEventCell = "AC"
                            i_Nen = G_Nendo + 1
                        Case clsCommon.SECT_MONTH_2TH
                            strDayCell = "AE"
                            strEventCell = "AF"
                            i_Nen = G_Nendo + 1
                        Case clsCommon.SECT_MONTH_3TH
                            strDayCell = "AH"
                            strEventCell = "AI"
                            i_Nen = G_Nendo + 1
                    End Select

                    ' Same last-day computation as the list layout, so February gets 28 or 29 days
                    ' according to i_Nen.
                    For Days_int As Integer = 1 To CDate(i_Nen & "/" & Month_int & "/01").AddMonths(1).AddDays(-1).Day
                        today = CDate(i_Nen & "/" & Month_int & "/" & Days_int)

                        Row_int = Row_int + 2
                        .Cell(strDayCell & Row_int.ToString()).Value = CStr(Days_int)
                        Select Case today.DayOfWeek
                            Case DayOfWeek.Monday : strWeek = "(月)"
                            Case DayOfWeek.Tuesday : strWeek = "(火)"
                            Case DayOfWeek.Wednesday : strWeek = "(水)"
                            Case DayOfWeek.Thursday : strWeek = "(木)"
                            Case DayOfWeek.Friday : strWeek = "(金)"
                            Case DayOfWeek.Saturday : strWeek = "(土)"
                            Case DayOfWeek.Sunday : strWeek = "(日)"
                        End Select
                        .Cell(strDayCell & (Row_int + 1).ToString()).Value = strWeek

                        gyoujiRec = G_TC.L_TC_YOTEI.FindData(CDate(i_Nen & "/" & Month_int & "/" & Days_int).ToString("yyyyMMdd"))

                        ' Same shading and event rules as the monthly list: weekends are shaded
                        ' without a record, and KyujitsuFlg = 1 shades with one.
                        If gyoujiRec.datDate = "" Then
                            Select Case today.DayOfWeek
                                Case DayOfWeek.Sunday, DayOfWeek.Saturday
                                    .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                    .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                            End Select
                        Else
                            If gyoujiRec.KyujitsuFlg = 1 Then
                                .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                            End If
                            .Cell(strEventCell & Row_int.ToString()).Value = gyoujiRec.Yotei.Replace(ControlChars.CrLf, "").Replace(vbTab, "")
                        End If
                    Next
                Next

                .CloseBook(True)

            End With

            clsMsg.ShowMessage(Me, clsMsg.メッセージID.File_Save00002)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    '********************************************************************************************************************
    Private Sub subExcelKamiki(ByVal strExcelFilePath As String)

        ' Writes April to September on one sheet, in six column pairs from A/B to P/Q, with the
        ' same two-row-per-day scheme as the full-year sheet.
        Dim gyoujiRec As TC_YOTEI = Nothing
        Dim strWeek As String = ""
        Dim strKamiki As String = "行事予定表【年間_前半】"
        Dim today As Date
        Dim Row_int As Integer = 1
        Dim strDayCell As String = ""
        Dim strEventCell As String = ""
        ' The year is fixed to G_Nendo because all six months of this half fall in one calendar
        ' year.
        Dim i_Nen As Integer = G_Nendo

        Try
            With XlsCreator1

                .OpenBook(strExcelFilePath, "")
                .SheetNo = 0
                .SheetName = strKamiki
                Dim Gengo As GengoData = G_Gengo.GetGengoData(G_Nendo, "")
                .Cell(NENKAN_TITLE).Value = "■" & Gengo.GengoName & Gengo.Wareki1 & "年度（" & G_Nendo.ToString & "）　行事予定表■"
                ' Only the April header is written, since this layout has no January block.
                .Cell(NENKAN_4MONTH).Value = "(" & G_Nendo.ToString & "年)4月"

                ' The loop bounds come from clsCommon constants, and Month_int is then used
                ' directly as the calendar month when building dates.
                For Month_int As Integer = clsCommon.SECT_MONTH_4TH To clsCommon.SECT_MONTH_9TH
                    ' Reset for each month, so each block's day 1 lands at row 4.
                    Row_int = 2

                    Select Case Month_int
                        Case clsCommon.SECT_MONTH_4TH
                            strDayCell = "A"
                            strEventCell = "B"
                        Case clsCommon.SECT_MONTH_5TH
                            strDayCell = "D"
                            strEventCell = "E"
                        Case clsCommon.SECT_MONTH_6TH
                            strDayCell = "G"
                            strEventCell = "H"
                        Case clsCommon.SECT_MONTH_7TH
                            strDayCell = "J"
                            strEventCell = "K"
                        Case clsCommon.SECT_MONTH_8TH
                            strDayCell = "M"
                            strEventCell = "N"
                        Case clsCommon.SECT_MONTH_9TH
                            strDayCell = "P"
                            strEventCell = "Q"
                    End Select

                    For Days_int As Integer = 1 To CDate(i_Nen & "/" & Month_int & "/01").AddMonths(1).AddDays(-1).Day
                        today = CDate(i_Nen & "/" & Month_int & "/" & Days_int)

                        Row_int = Row_int + 2
                        .Cell(strDayCell & Row_int.ToString()).Value = CStr(Days_int)
                        Select Case today.DayOfWeek
                            Case DayOfWeek.Monday : strWeek = "(月)"
                            Case DayOfWeek.Tuesday : strWeek = "(火)"
                            Case DayOfWeek.Wednesday : strWeek = "(水)"
                            Case DayOfWeek.Thursday : strWeek = "(木)"
                            Case DayOfWeek.Friday : strWeek = "(金)"
                            Case DayOfWeek.Saturday : strWeek = "(土)"
                            Case DayOfWeek.Sunday : strWeek = "(日)"
                        End Select
                        .Cell(strDayCell & (Row_int + 1).ToString()).Value = strWeek

                        gyoujiRec = G_TC.L_TC_YOTEI.FindData(CDate(i_Nen & "/" & Month_int & "/" & Days_int).ToString("yyyyMMdd"))

                        ' Same shading and event rules as the other writers.
                        If gyoujiRec.datDate = "" Then
                            Select Case today.DayOfWeek
                                Case DayOfWeek.Sunday, DayOfWeek.Saturday
                                    .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                    .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                            End Select
                        Else
                            If gyoujiRec.KyujitsuFlg = 1 Then
                                .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                            End If
                            .Cell(strEventCell & Row_int.ToString()).Value = gyoujiRec.Yotei.Replace(ControlChars.CrLf, "").Replace(vbTab, "")
                        End If
                    Next
                Next

                .CloseBook(True)
            End With
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.File_Save00002)

        Catch ex As Exception
            Throw
        End Try

    End Sub

    Private Sub subExcelSimoki(ByVal strExcelFilePath As String)

        ' Writes October to March on one sheet, reusing the six column pairs A/B to P/Q of the
        ' first-half layout.
        Dim gyoujiRec As TC_YOTEI = Nothing
        Dim strWeek As String = ""
        Dim strSimoki As String = "行事予定表【年間_後半】"
        Dim today As Date
        Dim Row_int As Integer = 1
        Dim strDayCell As String = ""
        Dim strEventCell As String = ""
        ' Holds the month constant that serves as the calendar month in the date strings for the
        ' current block.
        Dim intGetudo As Integer = 0
        Dim i_Nen As Integer = 0

        Try
            With XlsCreator1
                .OpenBook(strExcelFilePath, "")
                .SheetNo = 0
                .SheetName = strSimoki
                Dim Gengo As GengoData = G_Gengo.GetGengoData(G_Nendo, "")
                .Cell(NENKAN_TITLE).Value = "■" & Gengo.GengoName & Gengo.Wareki1 & "年度（" & G_Nendo.ToString & "）　行事予定表■"
                ' J2 sits above column J, where January's block starts in this layout. No April
                ' header is written here.
                .Cell(GEKKAN_1MONTH).Value = "(" & (G_Nendo + 1).ToString & "年)1月"

                ' The loop index 1 to 6 is only a position. The Select maps it to a year and a
                ' month: October to December in G_Nendo, January to March in G_Nendo + 1.
                For Month_int As Integer = 1 To 6
                    Select Case Month_int
                        Case 1
                            i_Nen = G_Nendo
                            intGetudo = clsCommon.SECT_MONTH_10TH
                        Case 2
                            i_Nen = G_Nendo
                            intGetudo = clsCommon.SECT_MONTH_11TH
                        Case 3
                            i_Nen = G_Nendo
                            intGetudo = clsCommon.SECT_MONTH_12TH
                        Case 4
                            i_Nen = G_Nendo + 1
                            intGetudo = clsCommon.SECT_MONTH_1TH
                        Case 5
                            i_Nen = G_Nendo + 1
                            intGetudo = clsCommon.SECT_MONTH_2TH
                        Case 6
                            i_Nen = G_Nendo + 1
                            intGetudo = clsCommon.SECT_MONTH_3TH
                    End Select

                    ' Reset for each month, so each block's day 1 lands at row 4 and day d at row
                    ' 2 + 2d.
                    Row_int = 2

                    Select Case intGetudo
                        Case clsCommon.SECT_MONTH_10TH
                            strDayCell = "A"
                            strEventCell = "B"
                        Case clsCommon.SECT_MONTH_11TH
                            strDayCell = "D"
                            strEventCell = "E"
                        Case clsCommon.SECT_MONTH_12TH
                            strDayCell = "G"
                            strEventCell = "H"
                        Case clsCommon.SECT_MONTH_1TH
                            strDayCell = "J"
                            strEventCell = "K"
                        Case clsCommon.SECT_MONTH_2TH
                            strDayCell = "M"
                            strEventCell = "N"
                        Case clsCommon.SECT_MONTH_3TH
                            strDayCell = "P"
                            strEventCell = "Q"
                    End Select

                    ' Uses intGetudo rather than the loop index as the month, so the last day
                    ' comes from the real month; for example, March gives 31.
                    For Days_int As Integer = 1 To CDate(i_Nen & "/" & intGetudo & "/01").AddMonths(1).AddDays(-1).Day
                        today = CDate(i_Nen & "/" & intGetudo & "/" & Days_int)

                        Row_int = Row_int + 2
                        .Cell(strDayCell & Row_int.ToString()).Value = CStr(Days_int)
                        Select Case today.DayOfWeek
                            Case DayOfWeek.Monday : strWeek = "(月)"
                            Case DayOfWeek.Tuesday : strWeek = "(火)"
                            Case DayOfWeek.Wednesday : strWeek = "(水)"
                            Case DayOfWeek.Thursday : strWeek = "(木)"
                            Case DayOfWeek.Friday : strWeek = "(金)"
                            Case DayOfWeek.Saturday : strWeek = "(土)"
                            Case DayOfWeek.Sunday : strWeek = "(日)"
                        End Select
                        .Cell(strDayCell & (Row_int + 1).ToString()).Value = strWeek

                        gyoujiRec = G_TC.L_TC_YOTEI.FindData(CDate(i_Nen & "/" & intGetudo & "/" & Days_int).ToString("yyyyMMdd"))

                        ' Same shading and event rules as the other writers.
                        If gyoujiRec.datDate = "" Then
                            Select Case today.DayOfWeek
                                Case DayOfWeek.Sunday, DayOfWeek.Saturday
                                    .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                    .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                            End Select
                        Else
                            If gyoujiRec.KyujitsuFlg = 1 Then
                                .Cell(strDayCell & Row_int.ToString()).Attr.BackColor = xlColor.LightGray
                                .Cell(strDayCell & (Row_int + 1).ToString()).Attr.BackColor = xlColor.LightGray
                            End If
                            .Cell(strEventCell & Row_int.ToString()).Value = gyoujiRec.Yotei.Replace(ControlChars.CrLf, "").Replace(vbTab, "")
                        End If
                    Next

                Next

                ' The save and the success message follow the same order as the other writers; any
                ' exception is rethrown to btnOk_Click.
                .CloseBook(True)
            End With
            clsMsg.ShowMessage(Me, clsMsg.メッセージID.File_Save00002)

        Catch ex As Exception
            Throw
        End Try

    End Sub

#End Region

End Class
