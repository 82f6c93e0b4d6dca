' A spreadsheet control for one day's schedule: a header row plus seven rows (whole school, then
' grades one to six), each with a holiday checkbox in column 1 and event text in column 2.
' Initialize must run first, because it builds the 8-by-3 grid and the cell types that the other
' methods index. SetGyojiYotei fills the grid from a list, the checked-changed handler keeps the
' whole-school box in step with the grade boxes, and SaveToClass writes the grid back into the
' list's items.
Imports ComSpread

Public Class ZenkoYoteiSpread
	Inherits ComSpread.ComSpread

	Public Sub Initialize()
		Me.ActiveSheet.ColumnHeaderRowCount = 0
		Me.ActiveSheet.RowHeaderColumnCount = 0
		Me.AllowUserZoom = False

		Me.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.RowSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
		Me.ColumnSplitBoxPolicy = FarPoint.Win.Spread.SplitBoxPolicy.Never
		Me.FocusRenderer = New FarPoint.Win.Spread.DefaultFocusIndicatorRenderer(0)
		Me.InterfaceRenderer = Nothing
		Me.BorderCollapse = CType(0, FarPoint.Win.Spread.BorderCollapse)
		Me.SetContextMenu = False

		Me.EditMode = True
		Me.EditModePermanent = True

		Me.TabKeyAction = 移動方向.右へ
		Me.ShiftTabKeyAction = 移動方向.左へ
		Me.UpKeyAction = 移動方向.上へ
		Me.DownKeyAction = 移動方向.下へ
		Me.EnterKeyAction = 移動方向.右へ
		Me.RightKeyAction = 移動方向.右へ
		Me.LeftKeyAction = 移動方向.左へ

		' This later assignment overrides the False set above, so the context menu ends up
		' enabled.
		Me.SetContextMenu = True
		Me.PasteFromExcel = False

		Me.ActiveSheet.Rows.Default.Height = 34
		Me.ActiveSheet.RowCount = 8
		Me.ActiveSheet.ColumnCount = 3

		Me.ActiveSheet.Rows(0).Height = 28

		Me.ActiveSheet.Columns(0).Width = 60
		Me.ActiveSheet.Columns(1).Width = 60
		Me.ActiveSheet.Columns(2).Width = 400

		'ヘッダー色付き
		Call Me.CustomCellSetText(0, 0, 0, 2, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9.75, Drawing.FontStyle.Regular, Windows.Forms.ImeMode.Disable, True, False)
		Call Me.CustomCellSetText(1, 0, 7, 0, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9.75, Drawing.FontStyle.Regular, Windows.Forms.ImeMode.Disable, True, False)
		Me.ActiveSheet.Cells(0, 0, 0, 2).BackColor = System.Drawing.Color.FromArgb(245, 240, 220)
		Me.ActiveSheet.Cells(1, 0, 7, 0).BackColor = System.Drawing.Color.FromArgb(245, 240, 220)

		Me.ActiveSheet.Cells(0, 1).Text = "休日"
		Me.ActiveSheet.Cells(0, 2).Text = "行事"
		Call Me.CustomCellSetText(1, 0, 7, 0, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, FarPoint.Win.TextOrientation.TextHorizontal, False, False, "ＭＳ ゴシック", 9.75, Drawing.FontStyle.Regular, Windows.Forms.ImeMode.Disable, True, False)
		Me.ActiveSheet.Cells(1, 0).Text = "全校"
		Me.ActiveSheet.Cells(2, 0).Text = "１年"
		Me.ActiveSheet.Cells(3, 0).Text = "２年"
		Me.ActiveSheet.Cells(4, 0).Text = "３年"
		Me.ActiveSheet.Cells(5, 0).Text = "４年"
		Me.ActiveSheet.Cells(6, 0).Text = "５年"
		Me.ActiveSheet.Cells(7, 0).Text = "６年"

		Call Me.CustomCellSetCheck(1, 1, 7, 1, FarPoint.Win.Spread.CellHorizontalAlignment.Center, FarPoint.Win.Spread.CellVerticalAlignment.Center, False, True)
		Call Me.CustomCellSetText(1, 2, 7, 2, FarPoint.Win.Spread.CellHorizontalAlignment.Left, FarPoint.Win.Spread.CellVerticalAlignment.Top, FarPoint.Win.TextOrientation.TextHorizontal, True, True, "ＭＳ ゴシック", 9.75, Drawing.FontStyle.Regular, Windows.Forms.ImeMode.Hiragana, False, True)
		For i As Integer = 1 To 7
			' The cast assumes the call above left a CustomTextCellType in column 2 of each row 1
			' to 7.
			Dim txtcell As CustomTextCellType = Me.ActiveSheet.Cells(i, 2).CellType
			txtcell.ScrollBars = System.Windows.Forms.ScrollBars.None
			' Caps each event text at 500 characters.
			txtcell.MaxLength = 500
		Next
	End Sub

	''' <summary>
	''' List index i goes to grid row i+1, so index 0 fills the whole-school row and indexes 1 to 6
	''' fill the grade rows.
	''' </summary>
	Public Sub SetGyojiYotei(ByVal LST As ComTeacher.LIST_TC_ZENKO_YOTEI)
		For i As Integer = 0 To 6
			Me.ActiveSheet.Cells(i + 1, 1).Value = LST.IsHoliday(i)
			Me.ActiveSheet.Cells(i + 1, 2).Text = LST.Yotei(i)
		Next
	End Sub

	''' <summary>
	''' The active row tells which checkbox changed. Toggling row 1 copies its state to rows 2 to 7.
	''' Clearing any grade row clears row 1.
	''' </summary>
	Private Sub xxx() Handles Me.CustomCellCheckedChanged
		Dim x As Integer = Me.ActiveSheet.ActiveRowIndex
		If x = 1 Then
			For y As Integer = 2 To 7
				Me.ActiveSheet.Cells(y, 1).Value = Me.ActiveSheet.Cells(1, 1).Value
			Next
		Else
			If Not Me.ActiveSheet.Cells(x, 1).Value Then
				Me.ActiveSheet.Cells(1, 1).Value = False
			End If
		End If
	End Sub

	''' <summary>
	''' The checkboxes are normalized before saving. If rows 2 to 7 are all checked, row 1 becomes
	''' checked. If row 1 is checked, every grade row becomes checked. For example, with row 1
	''' checked and row 3 clear, row 3 is saved as a holiday. The result is True on every path.
	''' </summary>
	Public Function SaveToClass(ByVal f As Form, ByVal LST As ComTeacher.LIST_TC_ZENKO_YOTEI) As Boolean
		Dim f_Ret As Boolean = True

		For i As Integer = 2 To 7
			If Not Me.ActiveSheet.Cells(i, 1).Value Then
				f_Ret = False
				Exit For
			End If
		Next
		If f_Ret Then
			Me.ActiveSheet.Cells(1, 1).Value = True
		End If

		If CBool(Me.ActiveSheet.Cells(1, 1).Value) Then
			For i As Integer = 2 To 7
				Me.ActiveSheet.Cells(i, 1).Value = True
			Next
		End If


		For i As Integer = 0 To 6
			Dim x As ComTeacher.TC_YOTEI = LST.Item(i)
			' A missing item is created with the list's date formatted as yyyyMMdd and Nen equal
			' to its index, so 0 is the whole-school entry.
			If x Is Nothing Then
				x = New ComTeacher.TC_YOTEI
				x.datDate = LST.dt.ToString("yyyyMMdd")
				x.Nen = i
				LST.Item(i) = x
			End If

			If CBool(Me.ActiveSheet.Cells(i + 1, 1).Value) Then
				x.KyujitsuFlg = 1
			Else
				x.KyujitsuFlg = 0
			End If
			x.Yotei = CStr(Me.ActiveSheet.Cells(i + 1, 2).Value)
			' Each of the seven items gets AddFlg 1 and DelFlg 0, whether it was just created or
			' already existed.
			x.AddFlg = 1
			x.DelFlg = 0
		Next

		Return True
	End Function
End Class
