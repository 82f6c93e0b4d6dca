''' <summary>
''' A dialog that either exports the logged-in teacher's schedule for the current year into a new
''' database file, or imports schedule entries for chosen months into the current teacher's
''' schedule. The source of an import is either a file written by the export or another teacher
''' picked from the combo. On load the combo is filled from three teacher lists, leaving out the
''' current teacher and duplicates. btnOk_Click checks the inputs, then calls ExportData or
''' ImportData. The export writes a marker table through CreateTableM_EXPORT_YOTEI, and
''' CheckImportDB requires that table before a file is read.
''' </summary>
Public Class F_Settei

    ''' ; <summary>行事予定表の書出・読込  フォームロードイベント</summary>
    ''' ; <param name="sender">呼び出しもとオブジェクト</param>
    ''' ; <param name="e">発生したイベント情報</param>
    Private Sub F_Settei_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        '初期表示
        Me.rdbWriteTable.Checked = True

        '先生IDコンボボックス
        '教員一覧を取得
        Dim stNoneTeacher As New ComSys.SY_LOGIN
        ' This entry has an empty TeacherId and stands for "read an exported file". ImportData
        ' branches on the empty id, and the entry is made the default selection at the end of the
        ' load.
        With stNoneTeacher
            .TeacherId = String.Empty
            .TeacherNm = "書き出したファイルを読み込む"
        End With
        Me.cmbTeacherId.Items.Add(stNoneTeacher)

        ' The shared connection is closed in Finally even if the reload throws. The placeholder
        ' added above stays in the combo either way.
        Try
            ComDB.DBGlobal.G_DB.Connect()
            ComDB.DBGlobal.G_SY.L_SY_LOGIN.Reload()

            '自分以外を表示
            For Each item In ComDB.DBGlobal.G_SY.L_SY_LOGIN.LIST_ALL_OPEN
                ' The logged-in teacher is skipped in every list, so the combo never offers the
                ' current teacher as an import source.
                If ComShare.GL.clsGlobal.G_TeacherId = item.TeacherId Then

                Else
                    Me.cmbTeacherId.Items.Add(item)
                End If
            Next

            '管理・担任区分で閉じてれば閉じない
            For Each item In ComDB.DBGlobal.G_SY.L_SY_LOGIN.LIST_TAN_OPEN
                ' Teachers from this list and the next are added only when the combo has no entry
                ' with the same TeacherId. For example, a teacher found in both LIST_ALL_OPEN and
                ' LIST_TAN_OPEN is added by the first loop and skipped here.
                If ComShare.GL.clsGlobal.G_TeacherId = item.TeacherId Then

                Else
                    Dim existFlg As Boolean = False
                    ' The scan also covers the placeholder, whose empty id matches only a teacher
                    ' whose id is also empty.
                    For Each item2 As ComSys.SY_LOGIN In cmbTeacherId.Items
                        If item2.TeacherId = item.TeacherId Then
                            existFlg = True
                            Exit For
                        End If
                    Next

                    If existFlg = True Then
                        Continue For
                    End If

                    Me.cmbTeacherId.Items.Add(item)
                End If
            Next

            '先科で閉じてれば閉じない
            For Each item In ComDB.DBGlobal.G_SY.L_SY_LOGIN.LIST_SENKA_OPEN
                If ComShare.GL.clsGlobal.G_TeacherId = item.TeacherId Then

                Else
                    Dim existFlg As Boolean = False
                    For Each item2 As ComSys.SY_LOGIN In cmbTeacherId.Items
                        If item2.TeacherId = item.TeacherId Then
                            existFlg = True
                            Exit For
                        End If
                    Next

                    If existFlg = True Then
                        Continue For
                    End If

                    Me.cmbTeacherId.Items.Add(item)
                End If
            Next

        Finally
            ComDB.DBGlobal.G_DB.DisConnect(True)
        End Try

        '初期表示
        Me.cmbTeacherId.SelectedItem = stNoneTeacher

    End Sub

    ''' ; <summary>OKボタンクリック</summary>
    ''' ; <param name="sender">呼び出しもとオブジェクト</param>
    ''' ; <param name="e">発生したイベント情報</param>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        If Me.rdbWriteTable.Checked = True Then
            'ファイル書き出し処理

            If ExportData() = False Then
                ' ExportData returns False when there are no rows, the save dialog is cancelled or
                ' the file can't be created; the form then stays open.
                Exit Sub
            End If

            '謎だが、DialogControlのキャンセルを押したことにする、そうしないとエラーになるらしい
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Else
            'ファイル読み込み処理

            '月が1つも選択されていないのであればチェック
            Dim checkFlg As Boolean = False
            ' Import needs at least one of chkmon1 to chkmon12 checked. The loop stops at the
            ' first checked box, and if none is checked a message is shown and the form stays
            ' open.
            For i As Integer = 1 To 12

                ' Find searches nested controls and takes the first match. If a box with that name
                ' is missing, the index 0 access throws.
                If DirectCast(Me.pnlMain.Controls.Find("chkmon" & i, True)(0), ComControl.ComCheckBox).Checked = True Then
                    checkFlg = True
                    Exit For
                End If
            Next

            If checkFlg = False Then
                ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.確認4)
                Exit Sub
            End If

            If ImportData() = False Then
                Exit Sub
            End If

            ' Only a successful import closes the form with OK; an export closes it with Cancel.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If

        Me.Close()

    End Sub

    ''' ; <summary>キャンセルボタンクリック</summary>
    ''' ; <param name="sender">呼び出しもとオブジェクト</param>
    ''' ; <param name="e">発生したイベント情報</param>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub


    '----------------------------------------------------------------------------------------------------
    'その他
    '----------------------------------------------------------------------------------------------------

    ''' <summary>
    ''' データを書き出す。
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ExportData() As Boolean

        ' If the in-memory schedule list is empty, the user is warned and nothing is written.
        If ComDB.DBGlobal.G_TC.L_TC_YOTEI.LIST.Count = 0 Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.警告6, "行事予定データ")
            Return False
        End If

        Dim WriteFileName As String
        If ComDB.DBGlobal.G_TC.D_TC_INFO.TeacherKbn.ToString() = ComShare.CS.InputCharTypeExtend.ToID(ComShare.CS.clsCst.先生区分.全校管理) Then
            WriteFileName = ComShare.GL.clsGlobal.G_Wareki & "_全校管理　" & ComDB.DBGlobal.G_TC.D_TC_INFO.TeacherNm & "先生_行事予定"
        Else
            WriteFileName = ComShare.GL.clsGlobal.G_Wareki & "_" & ComDB.DBGlobal.G_TC.D_TC_INFO.TeacherNm & "先生_行事予定"
        End If
        Dim savePath As String = ComShare.clsUtil.SDFSaveDialog(Me, WriteFileName, "保存先を指定してください")

        ' An empty path means the save dialog was cancelled.
        If String.IsNullOrEmpty(savePath) Then
            Return False
        End If

        ' The export goes into a new database file created at savePath. If creation fails, an
        ' error is shown and the copy is not attempted.
        If ComLib.DB.clsDB.CreateDataBase(savePath) = False Then
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.エラー17)
            Return False
        End If

        Dim DB As New ComLib.DB.clsDB
        Try
            ComDB.DBGlobal.G_DB.Connect()
            ' The shared database is the copy source and the new file is the target. The
            ' transaction is opened on the target only.
            DB.Connect(savePath, False)
            ' The marker table and the copied rows are committed together. On failure the
            ' transaction is rolled back, the new file is closed and deleted so no half-written
            ' export is left, and the error is rethrown.
            DB.BeginTransaction()

            'テーブル作成
            CreateTableM_EXPORT_YOTEI(DB)

            '必要なデータを入れる
            ComDB.DBGlobal.G_DB.CopyTable(DB, "M_YOTEI", "TeacherId = " & ComShare.clsUtil.gfncNullCnvStr(ComShare.GL.clsGlobal.G_TeacherId) & " AND Nendo = " & ComShare.clsUtil.gfncNullCnvInt(ComShare.GL.clsGlobal.G_Nendo), True)

            DB.Commit()
        Catch ex As Exception
            DB.RollBack()
            DB.DisConnect(True)

            If System.IO.File.Exists(savePath) = True Then
                System.IO.File.Delete(savePath)
            End If
            Throw
        Finally
            ' The shared connection is closed on both success and failure.
            ComDB.DBGlobal.G_DB.DisConnect(True)
            DB.DisConnect(True)
        End Try


        '終了メッセージ
        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.確認9)
        Return True

    End Function

    ''' <summary>
    ''' データを読み込む
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ImportData() As Boolean

        '読込む対象のファイル
        Dim path As String = String.Empty

        '読込む先生
        Dim stTarget As ComSys.SY_LOGIN = DirectCast(cmbTeacherId.SelectedItem, ComSys.SY_LOGIN)

        ' With the placeholder selected, the user picks a file. Cancelling the file dialog ends
        ' the import before the overwrite confirmation is shown.
        If String.IsNullOrEmpty(stTarget.TeacherId) = True Then

            'ファイル選択ダイアログ表示
            path = ComShare.clsUtil.SDFOpenDialog(Me, "読込むファイルを指定してください", False)

            '開く規定が未入力ならば処理を中断する。
            If String.IsNullOrEmpty(path) Then
                Return False
            End If
        End If

        ' Answering No to the overwrite confirmation stops here, and nothing has been changed yet.
        If ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.確認10, "行事予定表") = Windows.Forms.DialogResult.No Then
            Return False
        End If

        If String.IsNullOrEmpty(stTarget.TeacherId) Then
            Dim DB As New ComLib.DB.clsDB
            Try
                ' A file CheckDB reports as from another year, or as invalid or belonging to
                ' another party, is rejected with 警告99. The check's connection is closed in
                ' Finally before the file is opened again below.
                Select Case DB.CheckDB(path)
                    Case ComLib.DB.clsDB.チェック結果.他年度DB, ComLib.DB.clsDB.チェック結果.無効または他相手DB
                        ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.警告99, ComShare.GL.clsGlobal.G_Nendo.ToString(), ComShare.GL.clsGlobal.G_Nendo.ToString())
                        Return False
                End Select
            Catch ex As Exception
                Throw
            Finally
                DB.DisConnect(True)
            End Try
        End If

        Dim DB_Lst As ComLib.DB.clsDB
        Dim P_List_TC_YOTEI As ComTeacher.LIST_TC_YOTEI

        ' The file connection stays open for reading. It is closed here only when CheckImportDB
        ' fails or an exception occurs; otherwise the Finally at the end closes it.
        If String.IsNullOrEmpty(stTarget.TeacherId) Then
            DB_Lst = New ComLib.DB.clsDB
            DB_Lst.Connect(path, False)
            Try
                If CheckImportDB(DB_Lst) = False Then
                    DB_Lst.DisConnect(True)
                    Return False
                End If

                ' An empty teacher id is passed when the rows come from an exported file.
                P_List_TC_YOTEI = New ComTeacher.LIST_TC_YOTEI(DB_Lst, String.Empty)
            Catch
                DB_Lst.DisConnect(True)
                Throw
            End Try
        Else
            ' When P_LanDBFlg and G_LocalCopyMode are both set, another teacher's schedule is read
            ' through a separate connection to P_ORIGINALDB. Otherwise the shared G_DB is reused,
            ' which is why the final Finally closes DB_Lst only when it is a different object.
            If ComShare.GL.Path.P_LanDBFlg AndAlso ComShare.GL.clsGlobal.G_LocalCopyMode Then
                DB_Lst = New ComLib.DB.clsDB
                DB_Lst.Connect(ComShare.GL.Path.P_ORIGINALDB, False)
            Else
                DB_Lst = ComDB.DBGlobal.G_DB
                DB_Lst.Connect()
            End If
            P_List_TC_YOTEI = New ComTeacher.LIST_TC_YOTEI(DB_Lst, stTarget.TeacherId)
        End If

        ' For each checked month i, SetDeleteFlag(i) runs before that month's entries from
        ' FindList(i) are passed to SetData, and unchecked months are left as they are. For
        ' example, with only chkmon4 checked, only month 4 is flagged and refilled.
        For i As Integer = 1 To 12

            If DirectCast(Me.pnlMain.Controls.Find("chkmon" & i, True)(0), ComControl.ComCheckBox).Checked = True Then
                ComDB.DBGlobal.G_TC.L_TC_YOTEI.SetDeleteFlag(i)

                For Each stItem In P_List_TC_YOTEI.FindList(i)
                    ' Each imported entry is reassigned to the logged-in teacher before SetData,
                    ' replacing the source teacher's id or the exporter's id.
                    stItem.TeacherId = ComShare.GL.clsGlobal.G_TeacherId
                    ComDB.DBGlobal.G_TC.L_TC_YOTEI.SetData(stItem)
                Next
            End If
        Next


        ' The in-memory changes are written to M_YOTEI by updateM_YOTEI inside one transaction on
        ' the shared connection.
        Try
            ComDB.DBGlobal.G_DB.Connect()
            ComDB.DBGlobal.G_DB.BeginTransaction()

            ComDB.DBGlobal.G_TC.L_TC_YOTEI.updateM_YOTEI()

            ComDB.DBGlobal.G_DB.Commit()

            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.確認24)

        Catch ex As Exception
            ComDB.DBGlobal.G_DB.RollBack()
            ' Nothing was saved: the list is read again as it was saved before the dialog opened,
            ' and the error is rethrown.
            ComDB.DBGlobal.G_TC.L_TC_YOTEI = New ComTeacher.LIST_TC_YOTEI(ComDB.DBGlobal.G_DB, ComShare.GL.clsGlobal.G_TeacherId)
            Throw
        Finally
            ComDB.DBGlobal.G_DB.DisConnect(True)
            ' Is compares references, so a shared G_DB that was reused as the source is not
            ' disconnected a second time.
            If DB_Lst Is ComDB.DBGlobal.G_DB = False Then
                DB_Lst.DisConnect(True)
            End If
        End Try

        Return True

    End Function

    ''' ; <summary>ラジオボタンValueChanged</summary>
    ''' ; <param name="sender">呼び出しもとオブジェクト</param>
    ''' ; <param name="e">発生したイベント情報</param>
    Private Sub rdbWriteTable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbWriteTable.CheckedChanged

        ' The month boxes and the teacher combo are used only by the import path.
        For i As Integer = 1 To 12
            Me.pnlMain.Controls("chkmon" & i).Enabled = False
        Next

        Me.cmbTeacherId.Enabled = False

    End Sub

    ''' ; <summary>ラジオボタンValueChanged</summary>
    ''' ; <param name="sender">呼び出しもとオブジェクト</param>
    ''' ; <param name="e">発生したイベント情報</param>
    Private Sub rdbReadTable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbReadTable.CheckedChanged

        ' Here the boxes are looked up by name in pnlMain's own Controls collection, unlike the
        ' recursive Find used in btnOk_Click and ImportData.
        For i As Integer = 1 To 12
            Me.pnlMain.Controls("chkmon" & i).Enabled = True
        Next

        Me.cmbTeacherId.Enabled = True

    End Sub

    ''' <summary>
    ''' エクスポートしたことを表すテーブルを作成する
    ''' </summary>
    ''' <param name="DB">書き出し対象のDB</param>
    ''' <remarks></remarks>
    Public Sub CreateTableM_EXPORT_YOTEI(ByVal DB As ComLib.DB.clsDB)

        'テーブル作成
        Dim sbCREATE As New System.Text.StringBuilder
        ' A marker table with one row of Nendo, Nen and CreateDateTime. CheckImportDB requires
        ' this table and compares its Nendo with G_Nendo before accepting a file.
        sbCREATE.AppendLine("CREATE TABLE M_EXPORT_YOTEI (")
        sbCREATE.AppendLine("     Nendo          smallint")
        sbCREATE.AppendLine("    ,Nen            tinyint")
        sbCREATE.AppendLine("    ,CreateDateTime nvarchar(30)")
        sbCREATE.AppendLine(")")

        DB.Execute(sbCREATE.ToString(), False)

        Dim sbINSERT As New System.Text.StringBuilder
        ' Custom format with literal labels around month/day and a 24-hour time; for example,
        ' 14:05 on 3 April gives "日付:04/03 時刻:14:05" under a culture that uses "/" and ":" as
        ' separators.
        Dim CreateDateTime As String = Now.ToString("日付:MM/dd 時刻:HH:mm")
        sbINSERT.AppendLine("INSERT INTO M_EXPORT_YOTEI (")
        sbINSERT.AppendLine("     Nendo ")
        sbINSERT.AppendLine("    ,Nen ")
        sbINSERT.AppendLine("    ,CreateDateTime ")
        sbINSERT.AppendLine(") VALUES (")
        ' Nendo and Nen come from G_Nendo and G_Nen through the clsUtil converters, written inside
        ' the same transaction as the copied rows.
        sbINSERT.AppendLine("     " & ComShare.clsUtil.gfncNullCnvInt(ComShare.GL.clsGlobal.G_Nendo))
        sbINSERT.AppendLine("    ," & ComShare.clsUtil.gfncNullCnvInt(ComShare.GL.clsGlobal.G_Nen))
        sbINSERT.AppendLine("    ," & ComShare.clsUtil.gfncNullCnvStr(CreateDateTime))
        sbINSERT.AppendLine(")")
        DB.Execute(sbINSERT.ToString(), False)

    End Sub

    ''' <summary>
    ''' インポートするDBのチェック
    ''' </summary>
    ''' <param name="DB">インポート対象のDB</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckImportDB(ByVal DB As ComLib.DB.clsDB) As Boolean

        'エクスポートテーブルがあるかどうか
        If DB.IsExist("M_EXPORT_YOTEI") = False Then
            ' A file without the marker table is rejected with 警告10.
            ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.警告10)
            Return False
        End If

        Dim dt As System.Data.DataTable
        Dim sbSELECT As New System.Text.StringBuilder
        sbSELECT.AppendLine("SELECT ")
        sbSELECT.AppendLine("      Nendo ")
        sbSELECT.AppendLine("     ,Nen ")
        sbSELECT.AppendLine("     ,CreateDateTime ")
        sbSELECT.AppendLine("FROM ")
        sbSELECT.AppendLine("     M_EXPORT_YOTEI ")

        dt = DB.Fill(sbSELECT.ToString)
        Try
            ' ExportData inserts a single row, so only the first row's Nendo is checked. A table
            ' with no rows makes Rows(0) throw, and the Finally still disposes dt.
            If CInt(dt.Rows(0).Item("Nendo").ToString) <> ComShare.GL.clsGlobal.G_Nendo Then
                ComShare.MS.clsMsg.ShowMessage(Me, ComShare.MS.clsMsg.メッセージID.エラー23, "ひまわり先生" & ComShare.GL.clsGlobal.G_Nendo.ToString())
                Return False
            End If
        Finally
            If dt IsNot Nothing Then
                dt.Dispose()
            End If
        End Try

        ' True means the marker table exists and its year matches G_Nendo.
        Return True

    End Function

End Class
