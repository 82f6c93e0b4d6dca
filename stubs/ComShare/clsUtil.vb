' Stand-in for ComShare.clsUtil (the maker's helpers): byte-counted cuts, SQL literals for the
' SQL the screens build, and the file dialogs. The dialogs are the real ones; a test may queue
' the path a dialog gives (an empty path is a cancelled dialog).
Imports System.IO

Namespace ComShare

    Public Class clsUtil

        ''' <summary>Paths the next file dialogs give instead of showing. Only tests fill it.</summary>
        Public Shared ReadOnly QueuedPaths As New Queue(Of String)

        Private Shared ReadOnly ShiftJis As System.Text.Encoding = System.Text.Encoding.GetEncoding(932)

        ''' <summary>The longest start of text that is at most bytes long in Shift_JIS.</summary>
        Public Shared Function LeftB(ByVal text As String, ByVal bytes As Integer) As String
            Dim length As Integer = 0
            Do While length < text.Length AndAlso ShiftJis.GetByteCount(text.Substring(0, length + 1)) <= bytes
                length += 1
            Loop
            Return text.Substring(0, length)
        End Function

        Public Shared Function gfncNullDefInt(ByVal value As Object) As Integer
            If value Is Nothing OrElse IsDBNull(value) OrElse Not IsNumeric(value) Then Return 0
            Return CInt(value)
        End Function

        ''' <summary>The value as a quoted SQL string literal, or NULL.</summary>
        Public Shared Function gfncNullCnvStr(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return "NULL"
            Return "'" & value.ToString().Replace("'", "''") & "'"
        End Function

        ''' <summary>The value as an SQL number literal, or NULL.</summary>
        Public Shared Function gfncNullCnvInt(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) OrElse Not IsNumeric(value) Then Return "NULL"
            Return CLng(value).ToString()
        End Function

        Public Shared Function SDFSaveDialog(ByVal owner As IWin32Window, ByVal fileName As String, ByVal title As String) As String
            Using dlg As New SaveFileDialog With {.FileName = fileName, .Title = title, .Filter = "データベース (*.db)|*.db", .DefaultExt = "db"}
                Return ShowFileDialog(owner, dlg)
            End Using
        End Function

        Public Shared Function SDFOpenDialog(ByVal owner As IWin32Window, ByVal title As String, ByVal multiSelect As Boolean) As String
            Using dlg As New OpenFileDialog With {.Title = title, .Filter = "データベース (*.db)|*.db", .Multiselect = multiSelect}
                Return ShowFileDialog(owner, dlg)
            End Using
        End Function

        ''' <summary>Asks where to save, copies the template there and gives the path, or "".</summary>
        Public Shared Function ExcelSaveFileDialog(ByVal owner As IWin32Window, ByVal templateName As String, ByVal fileName As String) As String
            Dim path As String
            Using dlg As New SaveFileDialog With {.FileName = fileName, .Filter = "Excel ブック (*.xlsx)|*.xlsx", .DefaultExt = "xlsx"}
                path = ShowFileDialog(owner, dlg)
            End Using
            If path <> "" Then File.Copy(IO.Path.Combine(GL.Path.P_TEMPLATE, templateName), path, True)
            Return path
        End Function

        Private Shared Function ShowFileDialog(ByVal owner As IWin32Window, ByVal dlg As FileDialog) As String
            If QueuedPaths.Count > 0 Then Return QueuedPaths.Dequeue()
            ' Where a user keeps documents, not the program's folder with its templates.
            dlg.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
            If dlg.ShowDialog(owner) <> DialogResult.OK Then Return ""
            Return dlg.FileName
        End Function

    End Class

End Namespace
