' Stand-in for ComLib.DB.clsDB, the maker's database access over local database files (.sdf).
' Here the files are SQLite databases through Mono.Data.Sqlite. A database of this program holds
' the table M_SYSTEM with its school year. SQL that the stand-ins build takes its values as
' parameters (@p0, @p1, ...) through ExecuteParam and FillParam.
Imports Mono.Data.Sqlite
Imports ComShare.GL

Namespace ComLib.DB

    Public Class clsDB

        Public Enum チェック結果
            正常
            他年度DB
            無効または他相手DB
        End Enum

        Private _Path As String = Nothing
        Private _Conn As SqliteConnection
        Private _Tran As SqliteTransaction

        ''' <summary>Makes a new database file of this program for the current school year.</summary>
        Public Shared Function CreateDataBase(ByVal path As String) As Boolean
            Try
                If IO.File.Exists(path) Then IO.File.Delete(path)
                Dim db As New clsDB
                db.Connect(path, False)
                Try
                    db.Execute("CREATE TABLE M_SYSTEM (Nendo INTEGER)", False)
                    db.ExecuteParam("INSERT INTO M_SYSTEM (Nendo) VALUES (@p0)", clsGlobal.G_Nendo)
                Finally
                    db.DisConnect(True)
                End Try
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Opens the school database (ComShare.GL.Path.P_DB), or the file last opened.</summary>
        Public Sub Connect()
            Connect(If(_Path, Path.P_DB), False)
        End Sub

        Public Sub Connect(ByVal path As String, ByVal readOnlyFlg As Boolean)
            If _Conn IsNot Nothing Then
                If path = _Path Then Return
                DisConnect(True)
            End If
            _Path = path
            _Conn = New SqliteConnection("Data Source=" & path)
            _Conn.Open()
        End Sub

        Public Sub DisConnect(ByVal disposeFlg As Boolean)
            If _Tran IsNot Nothing Then RollBack()
            If _Conn IsNot Nothing Then _Conn.Dispose()
            _Conn = Nothing
        End Sub

        Public Sub BeginTransaction()
            _Tran = _Conn.BeginTransaction()
        End Sub

        Public Sub Commit()
            _Tran.Commit()
            _Tran = Nothing
        End Sub

        Public Sub RollBack()
            If _Tran Is Nothing Then Return
            _Tran.Rollback()
            _Tran = Nothing
        End Sub

        Public Function Execute(ByVal sql As String, ByVal logFlg As Boolean) As Integer
            Return ExecuteParam(sql)
        End Function

        Public Function ExecuteParam(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Using cmd As SqliteCommand = NewCommand(sql, values)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function Fill(ByVal sql As String) As DataTable
            Return FillParam(sql)
        End Function

        Public Function FillParam(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim dt As New DataTable
            Using cmd As SqliteCommand = NewCommand(sql, values), adapter As New SqliteDataAdapter(cmd)
                adapter.Fill(dt)
            End Using
            Return dt
        End Function

        Public Function IsExist(ByVal tableName As String) As Boolean
            Return FillParam("SELECT name FROM sqlite_master WHERE type = 'table' AND name = @p0", tableName).Rows.Count > 0
        End Function

        ''' <summary>Opens the file and tells whether it is a database of this program and year.</summary>
        Public Function CheckDB(ByVal path As String) As チェック結果
            Try
                Connect(path, False)
                If Not IsExist("M_SYSTEM") Then Return チェック結果.無効または他相手DB
                Dim dt As DataTable = Fill("SELECT Nendo FROM M_SYSTEM")
                If dt.Rows.Count = 0 OrElse CInt(dt.Rows(0)("Nendo")) <> clsGlobal.G_Nendo Then Return チェック結果.他年度DB
                Return チェック結果.正常
            Catch ex As SqliteException
                Return チェック結果.無効または他相手DB
            End Try
        End Function

        ''' <summary>Copies the rows of a table that meet the condition into another database,
        ''' creating the table there first when createFlg is set.</summary>
        Public Sub CopyTable(ByVal toDB As clsDB, ByVal tableName As String, ByVal where As String, ByVal createFlg As Boolean)
            If createFlg Then
                Dim ddl As DataTable = FillParam("SELECT sql FROM sqlite_master WHERE type = 'table' AND name = @p0", tableName)
                toDB.Execute(ddl.Rows(0)("sql").ToString(), False)
            End If
            Dim dt As DataTable = Fill("SELECT * FROM " & tableName & " WHERE " & where)
            Dim names As New List(Of String)
            Dim marks As New List(Of String)
            For Each col As DataColumn In dt.Columns
                marks.Add("@p" & names.Count)
                names.Add(col.ColumnName)
            Next
            Dim insert As String = "INSERT INTO " & tableName & " (" & String.Join(",", names) & ") VALUES (" & String.Join(",", marks) & ")"
            For Each row As DataRow In dt.Rows
                toDB.ExecuteParam(insert, row.ItemArray)
            Next
        End Sub

        Private Function NewCommand(ByVal sql As String, ByVal values() As Object) As SqliteCommand
            Dim cmd As New SqliteCommand(sql, _Conn, _Tran)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.Add(New SqliteParameter("@p" & i, values(i)))
            Next
            Return cmd
        End Function

    End Class

End Namespace
