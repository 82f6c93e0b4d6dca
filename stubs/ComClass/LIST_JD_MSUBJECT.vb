' Stand-in for ComClass.LIST_JD_MSUBJECT and LIST_JD_JISUU (the maker's subjects of a weekly plan
' and their standard hours): the subjects of one plan in order, each with its sub-subjects
' (M_JD_SUBJECT), and the standard hours per subject and month (D_JD_JISUU). The plan is found by
' teacher, kind and Id (the ClassId of a copy, the JidoId of a pupil's plan, blank for the
' teacher's plan); the grade goes with the class.
Imports ComLib.DB

Namespace ComClass

    Public Class JD_MSUBJECT
        Public Property SubjectSeqNo As Integer
        Public Property SubjectNm As String
        ''' <summary>1: the sub-subjects are not listed, the subject shows their sum with its own.</summary>
        Public Property KeiHyojiFlg As Decimal
        Public ReadOnly Property SubKamoku As New List(Of JD_MSUBJECT)

        ''' <summary>The number of sub-subjects listed on their own lines.</summary>
        Public Function GetSubKamokuCount() As Integer
            Return If(KeiHyojiFlg = 1, 0, SubKamoku.Count)
        End Function
    End Class

    Public Class LIST_JD_MSUBJECT
        Public Enum Enum週案種別
            計画 = 1
            複写 = 2
            個人 = 3
        End Enum

        ''' <summary>The subjects in order, each holding its sub-subjects.</summary>
        Public ReadOnly Property LIST As New List(Of JD_MSUBJECT)

        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String, ByVal Syubetu As Enum週案種別, ByVal Nen As Integer, ByVal ClassId As String)
            Dim all As New Dictionary(Of Integer, JD_MSUBJECT)
            For Each row As DataRow In DB.FillParam("SELECT * FROM M_JD_SUBJECT WHERE TeacherId = @p0 AND Syubetu = @p1 AND Id = @p2 ORDER BY SubjectSeqNo", TeacherId, CInt(Syubetu), ClassId.Trim()).Rows
                Dim item As New JD_MSUBJECT With {.SubjectSeqNo = CInt(row("SubjectSeqNo")), .SubjectNm = row("SubjectNm").ToString(), .KeiHyojiFlg = CDec(row("KeiHyojiFlg"))}
                all(item.SubjectSeqNo) = item
                Dim oya As Integer = CInt(row("OyaSeqNo"))
                If oya = 0 Then LIST.Add(item) Else all(oya).SubKamoku.Add(item)
            Next
        End Sub
    End Class

    Public Class LIST_JD_JISUU
        Public Enum Enum週案種別
            計画 = 1
            複写 = 2
            個人 = 3
        End Enum

        Private ReadOnly _Jisu As New Dictionary(Of Tuple(Of Integer, Integer), Decimal)

        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String, ByVal Syubetu As Enum週案種別, ByVal Nen As Integer, ByVal Id As String)
            For Each row As DataRow In DB.FillParam("SELECT SubjectSeqNo, Tuki, Jisu FROM D_JD_JISUU WHERE TeacherId = @p0 AND Syubetu = @p1 AND Id = @p2", TeacherId, CInt(Syubetu), Id.Trim()).Rows
                _Jisu(Tuple.Create(CInt(row("SubjectSeqNo")), CInt(row("Tuki")))) = CDec(row("Jisu"))
            Next
        End Sub

        ''' <summary>The standard hours of a subject in a month (1-12), 0 when none are set.</summary>
        Public Function GetJisu(ByVal SubjectSeqNo As Integer, ByVal Tuki As Integer) As Decimal
            Dim jisu As Decimal = 0
            _Jisu.TryGetValue(Tuple.Create(SubjectSeqNo, Tuki), jisu)
            Return jisu
        End Function
    End Class

End Namespace
