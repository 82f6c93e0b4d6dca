' Stand-in for ComSys (the maker's school-wide data): the teachers that can be signed in and
' whose schedules are open, and the school year's terms.
Imports ComLib.DB
Imports ComShare.CS
Imports ComShare.GL

Namespace ComSys

    ''' <summary>The school-wide lists (DBGlobal.G_SY).</summary>
    Public Class SY
        Public Property L_SY_LOGIN As LIST_SY_LOGIN
        Public Property L_SY_GAKI As LIST_SY_GAKI

        Public Sub New(ByVal DB As clsDB)
            L_SY_LOGIN = New LIST_SY_LOGIN(DB)
            L_SY_GAKI = New LIST_SY_GAKI(DB)
        End Sub
    End Class

    ''' <summary>A teacher as the sign-in list holds it; a combo box shows the name.</summary>
    Public Class SY_LOGIN
        Public Property TeacherId As String = ""
        Public Property TeacherNm As String = ""
        Public Property TeacherKbn As String = ""
        Public Property OpenFlg As Integer

        Public Overrides Function ToString() As String
            Return TeacherNm
        End Function
    End Class

    Public Class LIST_SY_LOGIN
        Private ReadOnly _DB As clsDB
        Private _List As New List(Of SY_LOGIN)

        Public Sub New(ByVal DB As clsDB)
            _DB = DB
            Reload()
        End Sub

        ''' <summary>Reads the teachers again from the open database.</summary>
        Public Sub Reload()
            _List = New List(Of SY_LOGIN)
            For Each row As DataRow In _DB.Fill("SELECT TeacherId, TeacherNm, TeacherKbn, OpenFlg FROM M_SENSEI ORDER BY TeacherId").Rows
                _List.Add(New SY_LOGIN With {.TeacherId = row("TeacherId").ToString(), .TeacherNm = row("TeacherNm").ToString(), .TeacherKbn = row("TeacherKbn").ToString(), .OpenFlg = CInt(row("OpenFlg"))})
            Next
        End Sub

        ''' <summary>School-wide (全校管理) teachers who opened their schedule.</summary>
        Public ReadOnly Property LIST_ALL_OPEN As List(Of SY_LOGIN)
            Get
                Return OpenOf(clsCst.先生区分.全校管理)
            End Get
        End Property

        ''' <summary>Homeroom (担任者, 総合) teachers who opened their schedule.</summary>
        Public ReadOnly Property LIST_TAN_OPEN As List(Of SY_LOGIN)
            Get
                Return OpenOf(clsCst.先生区分.担任者, clsCst.先生区分.総合)
            End Get
        End Property

        ''' <summary>Subject (専科) teachers who opened their schedule.</summary>
        Public ReadOnly Property LIST_SENKA_OPEN As List(Of SY_LOGIN)
            Get
                Return OpenOf(clsCst.先生区分.専科)
            End Get
        End Property

        Private Function OpenOf(ByVal ParamArray kinds() As clsCst.先生区分) As List(Of SY_LOGIN)
            Dim ids As List(Of String) = kinds.Select(Function(k) InputCharTypeExtend.ToID(k)).ToList()
            Return _List.FindAll(Function(x) x.OpenFlg = 1 AndAlso ids.Contains(x.TeacherKbn))
        End Function
    End Class

    ''' <summary>A term of the school year.</summary>
    Public Class SY_GAKI
        Public Property Gakisei As Integer
        Public Property Gaki As Integer
        Public Property FromDate As Date
        Public Property ToDate As Date
    End Class

    ''' <summary>The terms (M_GAKI) of the 2-term and 3-term systems, dated in the school year.</summary>
    Public Class LIST_SY_GAKI
        Private ReadOnly _List As New List(Of SY_GAKI)

        Public Sub New(ByVal DB As clsDB)
            For Each row As DataRow In DB.Fill("SELECT * FROM M_GAKI ORDER BY Gakisei, Gaki").Rows
                _List.Add(New SY_GAKI With {.Gakisei = CInt(row("Gakisei")), .Gaki = CInt(row("Gaki")), .FromDate = ToDate(row("FromMD").ToString()), .ToDate = ToDate(row("ToMD").ToString())})
            Next
        End Sub

        Public Function FindList(ByVal Gakisei As Integer) As List(Of SY_GAKI)
            Return _List.FindAll(Function(x) x.Gakisei = Gakisei)
        End Function

        ''' <summary>MMdd as a date of the school year: April to December in G_Nendo, else the year after.</summary>
        Private Shared Function ToDate(ByVal md As String) As Date
            Dim month As Integer = CInt(md.Substring(0, 2))
            Return New Date(If(month >= 4, clsGlobal.G_Nendo, clsGlobal.G_Nendo + 1), month, CInt(md.Substring(2, 2)))
        End Function
    End Class

    ''' <summary>Imported by the schedule screen; nothing of it is called.</summary>
    Public Class clsMid
    End Class

End Namespace
