' Stand-in for ComDB.DBGlobal (the maker's loaded data) and for the sign-in of the menu program
' that opened the screens: Login opens the school database (made from schema.sql and the
' sample school in sample.sql when the file is missing), signs a teacher in and fills
' ComShare.GL.clsGlobal and these globals. It checks no password: there is no sign-in service.
Imports ComShare.GL

Namespace ComDB

    Public Class DBGlobal
        Public Shared G_DB As ComLib.DB.clsDB
        Public Shared G_TC As ComTeacher.TC
        Public Shared G_SY As ComSys.SY
        Public Shared C_CL As ComClass.CL
        Public Shared C_TCN As ComTeacher.TCN

        ''' <summary>Signs a teacher in (the school's first teacher when TeacherId is empty). A teacher
        ''' the school does not have is refused with a message: False.</summary>
        Public Shared Function Login(ByVal TeacherId As String) As Boolean
            If Not IO.File.Exists(Path.P_DB) Then CreateSchool(Path.P_DB)
            ' The school year runs April to March: January to March belong to the year before.
            clsGlobal.G_Nendo = Now.AddMonths(-3).Year
            Dim gengo As ComLib.ext.GengoData = clsGlobal.G_Gengo.GetGengoData(clsGlobal.G_Nendo, "")
            clsGlobal.G_Wareki = gengo.GengoName & gengo.Wareki1 & "年度"

            G_DB = New ComLib.DB.clsDB
            G_DB.Connect(Path.P_DB, False)
            Try
                If TeacherId = "" Then TeacherId = G_DB.Fill("SELECT MIN(TeacherId) FROM M_SENSEI").Rows(0)(0).ToString()
                If G_DB.FillParam("SELECT TeacherId FROM M_SENSEI WHERE TeacherId = @p0", TeacherId).Rows.Count = 0 Then
                    ComShare.MS.clsMsg.ShowMessage(Nothing, ComShare.MS.clsMsg.メッセージID.警告6, "教員ID " & TeacherId)
                    Return False
                End If
                G_TC = New ComTeacher.TC(G_DB, TeacherId)
                G_SY = New ComSys.SY(G_DB)
                clsGlobal.G_TeacherId = TeacherId
                clsGlobal.G_TeacherKbn = G_TC.D_TC_INFO.TeacherKbn
                clsGlobal.G_ClassKbn = G_TC.D_TC_INFO.ClassKbn
                clsGlobal.G_Nen = G_TC.D_TC_INFO.Nen
                clsGlobal.G_ClassId = G_TC.D_TC_INFO.ClassId
                Dim term As ComSys.SY_GAKI = G_SY.L_SY_GAKI.FindList(G_TC.D_TC_INFO.Gakisei).Find(Function(x) x.FromDate <= Today AndAlso Today <= x.ToDate)
                clsGlobal.G_Gaki = If(term Is Nothing, 1, term.Gaki)
                C_CL = New ComClass.CL With {
                    .L_JD_BASE = New ComClass.LIST_JD_BASE(G_DB, G_TC, clsGlobal.G_ClassId),
                    .L_JD_INFO = New ComClass.LIST_JD_INFO(G_DB, clsGlobal.G_ClassId),
                    .L_JD_SYUSSEKI_D = New ComClass.LIST_JD_SYUSSEKI_D(G_DB, clsGlobal.G_ClassId),
                    .L_JD_SYUSSEKI_M = New ComClass.LIST_JD_SYUSSEKI_M(G_DB, clsGlobal.G_ClassId),
                    .L_JD_SYUSSEKI_S = New ComClass.LIST_JD_SYUSSEKI_S(G_DB, clsGlobal.G_ClassId)}
                C_TCN = New ComTeacher.TCN
            Finally
                G_DB.DisConnect(True)
            End Try
            Return True
        End Function

        Private Shared Sub CreateSchool(ByVal dbPath As String)
            Dim db As New ComLib.DB.clsDB
            db.Connect(dbPath, False)
            Try
                For Each name As String In {"schema.sql", "sample.sql"}
                    Using reader As New IO.StreamReader(GetType(DBGlobal).Assembly.GetManifestResourceStream(name))
                        db.Execute(reader.ReadToEnd(), False)
                    End Using
                Next
            Finally
                db.DisConnect(True)
            End Try
        End Sub
    End Class

End Namespace
