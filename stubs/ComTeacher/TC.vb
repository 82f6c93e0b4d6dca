' Stand-in for ComTeacher (the maker's teacher data): the signed-in teacher's record, classes,
' print defaults and event schedule, loaded from and written to the school database.
Imports ComLib.DB

Namespace ComTeacher

    ''' <summary>Everything loaded for one teacher (DBGlobal.G_TC).</summary>
    Public Class TC
        Public Property D_TC_INFO As TC_INFO
        Public Property L_TC_CLASS As LIST_TC_CLASS
        Public Property L_TC_PRINT_DEFAULT As LIST_TC_PRINT_DEFAULT
        Public Property L_TC_YOTEI As LIST_TC_YOTEI

        ''' <summary>Loads the teacher from an open database.</summary>
        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String)
            D_TC_INFO = New TC_INFO(DB, TeacherId)
            L_TC_CLASS = New LIST_TC_CLASS(DB, TeacherId)
            L_TC_PRINT_DEFAULT = New LIST_TC_PRINT_DEFAULT(DB, TeacherId)
            L_TC_YOTEI = New LIST_TC_YOTEI(DB, TeacherId)
        End Sub
    End Class

    ''' <summary>The teacher's record (M_SENSEI).</summary>
    Public Class TC_INFO
        Public Property TeacherId As String
        Public Property TeacherNm As String
        Public Property TeacherKbn As String
        Public Property ClassKbn As String
        Public Property Nen As Integer
        Public Property ClassId As String
        Public Property Gakisei As Integer
        Public Property OpenFlg As Integer

        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String)
            Dim row As DataRow = DB.FillParam("SELECT * FROM M_SENSEI WHERE TeacherId = @p0", TeacherId).Rows(0)
            Me.TeacherId = TeacherId
            TeacherNm = row("TeacherNm").ToString()
            TeacherKbn = row("TeacherKbn").ToString()
            ClassKbn = row("ClassKbn").ToString()
            Nen = CInt(row("Nen"))
            ClassId = row("ClassId").ToString()
            Gakisei = CInt(row("Gakisei"))
            OpenFlg = CInt(row("OpenFlg"))
        End Sub

        ''' <summary>Writes the open/closed flag.</summary>
        Public Sub updateM_SENSEI(ByVal DB As clsDB)
            DB.ExecuteParam("UPDATE M_SENSEI SET OpenFlg = @p0 WHERE TeacherId = @p1", OpenFlg, TeacherId)
        End Sub
    End Class

    Public Class TC_CLASS
        Public Property ClassId As String
        Public Property Nen As Integer
        Public Property Kumi As String
        Public Property ClassKbn As String
    End Class

    ''' <summary>The teacher's classes (M_CLASS).</summary>
    Public Class LIST_TC_CLASS
        Public ReadOnly Property LIST As New List(Of TC_CLASS)

        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String)
            For Each row As DataRow In DB.FillParam("SELECT * FROM M_CLASS WHERE TeacherId = @p0 ORDER BY Nen, Kumi", TeacherId).Rows
                LIST.Add(New TC_CLASS With {.ClassId = row("ClassId").ToString(), .Nen = CInt(row("Nen")), .Kumi = row("Kumi").ToString(), .ClassKbn = row("ClassKbn").ToString()})
            Next
        End Sub

        ''' <summary>The classes of a class kind, of one grade (or of all grades for 0).</summary>
        Public Function FindList(ByVal TeacherKbn As String, ByVal ClassKbn As String, ByVal Nen As Integer) As List(Of TC_CLASS)
            Return LIST.FindAll(Function(c) c.ClassKbn = ClassKbn AndAlso (Nen = 0 OrElse c.Nen = Nen))
        End Function
    End Class

    Public Class TC_PRINT_DEFAULT
        Public Property TeacherId As String = ""
        Public Property Title As String = ""
        Public Property S01 As String = ""
    End Class

    ''' <summary>The teacher's saved screen and print choices (M_PRINT_DEFAULT), one per title.</summary>
    Public Class LIST_TC_PRINT_DEFAULT
        Private ReadOnly _DB As clsDB
        Private ReadOnly _List As New Dictionary(Of String, TC_PRINT_DEFAULT)

        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String)
            _DB = DB
            For Each row As DataRow In DB.FillParam("SELECT * FROM M_PRINT_DEFAULT WHERE TeacherId = @p0", TeacherId).Rows
                _List(row("Title").ToString()) = New TC_PRINT_DEFAULT With {.TeacherId = TeacherId, .Title = row("Title").ToString(), .S01 = row("S01").ToString()}
            Next
        End Sub

        ''' <summary>The entry for a title; a new blank one (empty Title) is kept when there is none.</summary>
        Public Function FindData(ByVal key As String) As TC_PRINT_DEFAULT
            If Not _List.ContainsKey(key) Then _List(key) = New TC_PRINT_DEFAULT
            Return _List(key)
        End Function

        ''' <summary>Writes every entry that has a title.</summary>
        Public Sub updateM_PRINT_DEFAULT()
            For Each item As TC_PRINT_DEFAULT In _List.Values
                If item.Title = "" Then Continue For
                _DB.ExecuteParam("INSERT OR REPLACE INTO M_PRINT_DEFAULT (TeacherId, Title, S01) VALUES (@p0, @p1, @p2)", item.TeacherId, item.Title, item.S01)
            Next
        End Sub
    End Class

End Namespace
