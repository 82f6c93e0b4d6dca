' Stand-in for ComControl.ComExcel, the maker's wrapper of the ExcelCreator component: opens a
' workbook, copies sheets, writes cell values, merges and fill colours on the chosen sheet and
' saves it, handing on to ClosedXML.

Imports ClosedXML.Excel

Namespace ComControl

    Public Class ComExcel
        Inherits System.ComponentModel.Component

        Private _Book As XLWorkbook
        Private _Sheet As IXLWorksheet
        Private _Path As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property ChangeNameAddressMode As Boolean
        Public Property ChangeRefSheetAddressMode As Boolean
        Public Property DoubleMode As Boolean
        Public Property TemporaryPath As String

        Public Sub OpenBook(ByVal path As String, ByVal password As String)
            _Path = path
            _Book = New XLWorkbook(path)
            _Sheet = _Book.Worksheet(1)
        End Sub

        ''' <summary>The sheet written to, counted from 0.</summary>
        Public WriteOnly Property SheetNo As Integer
            Set(ByVal value As Integer)
                _Sheet = _Book.Worksheet(value + 1)
            End Set
        End Property

        Public WriteOnly Property SheetName As String
            Set(ByVal value As String)
                _Sheet.Name = value
            End Set
        End Property

        ''' <summary>Adds a copy of a sheet (counted from 0) after the last sheet.</summary>
        Public Sub CopySheet(ByVal SheetNo As Integer)
            _Book.Worksheet(SheetNo + 1).CopyTo("Sheet" & (_Book.Worksheets.Count + 1))
        End Sub

        ''' <summary>Merges the cells of a range ("A7:A9") of the chosen sheet.</summary>
        Public Sub CellMerge(ByVal address As String)
            _Sheet.Range(address).Merge()
        End Sub

        Public Function Cell(ByVal address As String) As ExcelCell
            Return New ExcelCell(_Sheet.Cell(address))
        End Function

        Public Sub CloseBook(ByVal saveFlg As Boolean)
            If saveFlg Then _Book.SaveAs(_Path)
            _Book.Dispose()
            _Book = Nothing
        End Sub

    End Class

    Public Class ExcelCell
        Private ReadOnly _Cell As IXLCell

        Friend Sub New(ByVal cell As IXLCell)
            _Cell = cell
        End Sub

        ''' <summary>Writes the value as text, as it is given (no date or number is read into it).</summary>
        Public WriteOnly Property Value As Object
            Set(ByVal v As Object)
                _Cell.SetValue(Of String)(CStr(v))
            End Set
        End Property

        Public ReadOnly Property Attr As New ExcelCellAttr(Me)

        Friend ReadOnly Property XLCell As IXLCell
            Get
                Return _Cell
            End Get
        End Property
    End Class

    Public Class ExcelCellAttr
        Private ReadOnly _Owner As ExcelCell

        Friend Sub New(ByVal owner As ExcelCell)
            _Owner = owner
        End Sub

        Public WriteOnly Property BackColor As AdvanceSoftware.ExcelCreator.xlColor
            Set(ByVal value As AdvanceSoftware.ExcelCreator.xlColor)
                _Owner.XLCell.Style.Fill.BackgroundColor = If(value = AdvanceSoftware.ExcelCreator.xlColor.LightGray, XLColor.LightGray, XLColor.White)
            End Set
        End Property
    End Class

End Namespace
