' Stand-in for ComClass.LIST_JD_SYUUAN (the maker's weekly-plan lessons): the lessons held in one
' plan of a teacher (D_JD_SYUUAN), one per date and period, each with its subject.
Imports ComLib.DB

Namespace ComClass

    Public Class JD_SYUUAN
        ''' <summary>yyyyMMdd</summary>
        Public Property datDate As String
        Public Property Period As Integer
        Public Property SubjectSeqNo As Integer
    End Class

    Public Class LIST_JD_SYUUAN
        ''' <summary>The plans: the teacher's own, a class's copy, a pupil's own.</summary>
        Public Enum Enum週案種別
            計画 = 1
            複写 = 2
            個人 = 3
        End Enum

        Public ReadOnly Property LIST As New List(Of JD_SYUUAN)

        ''' <summary>Id: the ClassId of a copy, the JidoId of a pupil's plan, blank for the teacher's plan.</summary>
        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String, ByVal Syubetu As Enum週案種別, ByVal Id As String)
            For Each row As DataRow In DB.FillParam("SELECT datDate, Period, SubjectSeqNo FROM D_JD_SYUUAN WHERE TeacherId = @p0 AND Syubetu = @p1 AND Id = @p2 ORDER BY datDate, Period", TeacherId, CInt(Syubetu), Id.Trim()).Rows
                LIST.Add(New JD_SYUUAN With {.datDate = row("datDate").ToString(), .Period = CInt(row("Period")), .SubjectSeqNo = CInt(row("SubjectSeqNo"))})
            Next
        End Sub
    End Class

End Namespace
