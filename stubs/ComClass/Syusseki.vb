' Stand-in for the attendance register of ComClass (the maker's class data): the pupils of a
' class, its school days (one row per date of the school year) and each pupil's number of
' school days per term. Monthly and summary attendance (LIST_JD_SYUSSEKI_M/S) are taken as
' arguments but hold nothing in this small version.
Imports ComLib.DB
Imports ComShare.GL

Namespace ComClass

    ''' <summary>The class data the screens keep loaded (DBGlobal.C_CL).</summary>
    Partial Public Class CL
        Public Property L_JD_BASE As LIST_JD_BASE
        Public Property L_JD_INFO As LIST_JD_INFO
        Public Property L_JD_SYUSSEKI_D As LIST_JD_SYUSSEKI_D
        Public Property L_JD_SYUSSEKI_M As LIST_JD_SYUSSEKI_M
        Public Property L_JD_SYUSSEKI_S As LIST_JD_SYUSSEKI_S
    End Class

    ''' <summary>The pupils of a class (M_JIDO), with the teacher whose schedule they follow.</summary>
    Public Class LIST_JD_BASE
        Public ReadOnly Property TC As ComTeacher.TC
        Public ReadOnly Property LIST As New List(Of String)

        Public Sub New(ByVal DB As clsDB, ByVal TC As ComTeacher.TC, ByVal ClassId As String)
            Me.TC = TC
            For Each row As DataRow In DB.FillParam("SELECT JidoId FROM M_JIDO WHERE ClassId = @p0 ORDER BY JidoId", ClassId).Rows
                LIST.Add(row("JidoId").ToString())
            Next
        End Sub
    End Class

    ''' <summary>The school days of a class (D_SYUSSEKI_D): JugyoFlg 1 on a school day.</summary>
    Public Class LIST_JD_SYUSSEKI_D
        Private ReadOnly _DB As clsDB
        Private ReadOnly _ClassId As String
        Private ReadOnly _List As New SortedDictionary(Of String, Integer)
        Private ReadOnly _Upd As New HashSet(Of String)

        Public Sub New(ByVal DB As clsDB, ByVal ClassId As String)
            _DB = DB
            _ClassId = ClassId
            For Each row As DataRow In DB.FillParam("SELECT datDate, JugyoFlg FROM D_SYUSSEKI_D WHERE ClassId = @p0", ClassId).Rows
                _List(row("datDate").ToString()) = CInt(row("JugyoFlg"))
            Next
        End Sub

        Public Sub SetData(ByVal datDate As String, ByVal JugyoFlg As Integer)
            Dim old As Integer
            If _List.TryGetValue(datDate, old) AndAlso old = JugyoFlg Then Return
            _List(datDate) = JugyoFlg
            _Upd.Add(datDate)
        End Sub

        ''' <summary>The number of school days from one date to another, both included.</summary>
        Public Function CountJugyo(ByVal FromDate As Date, ByVal ToDate As Date) As Integer
            Dim f As String = FromDate.ToString("yyyyMMdd")
            Dim t As String = ToDate.ToString("yyyyMMdd")
            Return _List.Where(Function(x) x.Key >= f AndAlso x.Key <= t AndAlso x.Value = 1).Count()
        End Function

        Public Sub updateD_SYUSSEKI_D()
            For Each key As String In _Upd
                _DB.ExecuteParam("INSERT OR REPLACE INTO D_SYUSSEKI_D (ClassId, datDate, JugyoFlg) VALUES (@p0, @p1, @p2)", _ClassId, key, _List(key))
            Next
        End Sub

        Public Sub ClearUpdFlg_D_SYUSSEKI_D()
            _Upd.Clear()
        End Sub
    End Class

    Public Class LIST_JD_SYUSSEKI_M
        Public Sub New(ByVal DB As clsDB, ByVal ClassId As String)
        End Sub
    End Class

    Public Class LIST_JD_SYUSSEKI_S
        Public Sub New(ByVal DB As clsDB, ByVal ClassId As String)
        End Sub
    End Class

    ''' <summary>Each pupil's number of school days per term (D_JIDO_INFO).</summary>
    Public Class LIST_JD_INFO
        Private ReadOnly _DB As clsDB
        Private ReadOnly _Upd As New Dictionary(Of Tuple(Of String, Integer), Integer)

        Public Sub New(ByVal DB As clsDB, ByVal ClassId As String)
            _DB = DB
        End Sub

        ''' <summary>Counts the school days of a term for every pupil of the class (or for one).</summary>
        Public Sub CalcSyusekiVal(ByVal TC As ComTeacher.TC, ByVal Gaki As Integer, ByVal JidoId As String, ByVal ClassId As String, ByVal L_JD_BASE As LIST_JD_BASE, ByVal L_JD_SYUSSEKI_S As LIST_JD_SYUSSEKI_S, ByVal L_JD_SYUSSEKI_M As LIST_JD_SYUSSEKI_M, ByVal L_JD_SYUSSEKI_D As LIST_JD_SYUSSEKI_D)
            Dim term As ComSys.SY_GAKI = ComDB.DBGlobal.G_SY.L_SY_GAKI.FindList(TC.D_TC_INFO.Gakisei).Find(Function(x) x.Gaki = Gaki)
            Dim days As Integer = L_JD_SYUSSEKI_D.CountJugyo(term.FromDate, term.ToDate)
            For Each pupil As String In L_JD_BASE.LIST
                If JidoId = "" OrElse JidoId = pupil Then _Upd(Tuple.Create(pupil, Gaki)) = days
            Next
        End Sub

        Public Sub updateD_JIDO_INFO()
            For Each item In _Upd
                _DB.ExecuteParam("INSERT OR REPLACE INTO D_JIDO_INFO (JidoId, Nendo, Gaki, JugyoNissu) VALUES (@p0, @p1, @p2, @p3)", item.Key.Item1, clsGlobal.G_Nendo, item.Key.Item2, item.Value)
            Next
            _Upd.Clear()
        End Sub
    End Class

End Namespace
