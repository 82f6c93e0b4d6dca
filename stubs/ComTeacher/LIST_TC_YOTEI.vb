' Stand-in for ComTeacher.LIST_TC_YOTEI (the maker's event-schedule list): one teacher's
' entries of the school year from M_YOTEI, keyed by date (yyyyMMdd). Changes are kept in memory
' until updateM_YOTEI writes them.
Imports ComLib.DB
Imports ComShare.GL

Namespace ComTeacher

    Public Class TC_YOTEI
        Public Property TeacherId As String = ""
        Public Property Nendo As Integer
        Public Property datDate As String = ""
        Public Property Yotei As String = ""
        Public Property KyujitsuFlg As Integer
        Friend UpdFlg As Boolean
        Friend DelFlg As Boolean
    End Class

    Public Class LIST_TC_YOTEI
        Private ReadOnly _DB As clsDB
        Private ReadOnly _List As New SortedDictionary(Of String, TC_YOTEI)

        ''' <summary>Loads a teacher's entries of this school year; an empty TeacherId loads every row.</summary>
        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String)
            _DB = DB
            Dim dt As DataTable
            If TeacherId = "" Then
                dt = DB.Fill("SELECT * FROM M_YOTEI")
            Else
                dt = DB.FillParam("SELECT * FROM M_YOTEI WHERE TeacherId = @p0 AND Nendo = @p1", TeacherId, clsGlobal.G_Nendo)
            End If
            For Each row As DataRow In dt.Rows
                Dim item As New TC_YOTEI With {.TeacherId = row("TeacherId").ToString(), .Nendo = CInt(row("Nendo")), .datDate = row("datDate").ToString(), .Yotei = row("Yotei").ToString(), .KyujitsuFlg = CInt(row("KyujitsuFlg"))}
                _List(item.datDate) = item
            Next
        End Sub

        ''' <summary>The entries in memory, those marked for deletion left out.</summary>
        Public ReadOnly Property LIST As List(Of TC_YOTEI)
            Get
                Return _List.Values.Where(Function(x) Not x.DelFlg).ToList()
            End Get
        End Property

        ''' <summary>The entry of a date (yyyyMMdd), or an empty one (empty TeacherId and datDate).</summary>
        Public Function FindData(ByVal datDate As String) As TC_YOTEI
            Dim item As TC_YOTEI = Nothing
            If _List.TryGetValue(datDate, item) AndAlso Not item.DelFlg Then Return item
            Return New TC_YOTEI
        End Function

        ''' <summary>The entries of a month (1-12).</summary>
        Public Function FindList(ByVal month As Integer) As List(Of TC_YOTEI)
            Return LIST.FindAll(Function(x) CInt(x.datDate.Substring(4, 2)) = month)
        End Function

        ''' <summary>Keeps a new or changed entry until updateM_YOTEI.</summary>
        Public Sub SetData(ByVal item As TC_YOTEI)
            item.UpdFlg = True
            item.DelFlg = False
            _List(item.datDate) = item
        End Sub

        ''' <summary>Marks every entry of a month (1-12) for deletion.</summary>
        Public Sub SetDeleteFlag(ByVal month As Integer)
            For Each item As TC_YOTEI In FindList(month)
                item.DelFlg = True
            Next
        End Sub

        ''' <summary>Writes the kept changes to M_YOTEI: deletes, inserts and updates.</summary>
        Public Sub updateM_YOTEI()
            For Each item As TC_YOTEI In _List.Values.ToList()
                If item.DelFlg Then
                    _DB.ExecuteParam("DELETE FROM M_YOTEI WHERE TeacherId = @p0 AND datDate = @p1", item.TeacherId, item.datDate)
                    _List.Remove(item.datDate)
                ElseIf item.UpdFlg Then
                    _DB.ExecuteParam("INSERT OR REPLACE INTO M_YOTEI (TeacherId, Nendo, datDate, Yotei, KyujitsuFlg) VALUES (@p0, @p1, @p2, @p3, @p4)", item.TeacherId, item.Nendo, item.datDate, item.Yotei, item.KyujitsuFlg)
                    item.UpdFlg = False
                End If
            Next
        End Sub

    End Class

End Namespace
