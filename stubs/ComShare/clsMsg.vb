' Stand-in for ComShare.MS.clsMsg (the maker's message catalogue): shows a message box with
' the text of a message ID, {0}, {1} filled from the arguments. Questions (確認10) answer Yes or
' No. A test may queue the answers; every message shown is logged by its ID.
Namespace ComShare.MS

    Public Class clsMsg

        Public Enum メッセージID
            確認4
            確認9
            確認10
            確認24
            警告6
            警告10
            警告99
            エラー17
            エラー23
            印刷指定エラーInfo
            File_Save00002
            Excel形式ファイル出力
        End Enum

        ''' <summary>Answers the next message boxes give instead of showing. Only tests fill it.</summary>
        Public Shared ReadOnly QueuedAnswers As New Queue(Of DialogResult)
        ''' <summary>The IDs of the messages shown, in order.</summary>
        Public Shared ReadOnly Log As New List(Of メッセージID)

        Private Shared ReadOnly Texts As New Dictionary(Of メッセージID, String) From {
            {メッセージID.確認4, "読み込む月を選択してください。"},
            {メッセージID.確認9, "書き出しが終了しました。"},
            {メッセージID.確認10, "{0}を読み込みます。選択した月の予定は置き換えられます。よろしいですか？"},
            {メッセージID.確認24, "読み込みが終了しました。"},
            {メッセージID.警告6, "{0}がありません。"},
            {メッセージID.警告10, "書き出したファイルではありません。"},
            {メッセージID.警告99, "{0}年度のデータベースではないか、無効なファイルです。{1}年度のファイルを選択してください。"},
            {メッセージID.エラー17, "ファイルを作成できませんでした。"},
            {メッセージID.エラー23, "{0}年度のファイルではありません。"},
            {メッセージID.印刷指定エラーInfo, "使用できるプリンターがありません。プリンターの設定を確認してください。"},
            {メッセージID.File_Save00002, "ファイルを保存しました。"},
            {メッセージID.Excel形式ファイル出力, "Excel形式のファイルに出力しました。"}
        }

        Public Shared Function ShowMessage(ByVal owner As IWin32Window, ByVal id As メッセージID, ByVal ParamArray args() As String) As DialogResult
            Log.Add(id)
            If QueuedAnswers.Count > 0 Then Return QueuedAnswers.Dequeue()
            Dim text As String = String.Format(Texts(id), args)
            If id = メッセージID.確認10 Then
                Return MessageBox.Show(owner, text, "確認", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            End If
            Return MessageBox.Show(owner, text, "お知らせ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Function

    End Class

End Namespace
