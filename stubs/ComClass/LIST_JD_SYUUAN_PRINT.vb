' Stand-in for the weekly-plan data that the class-hours list reads from ComClass.CL (the
' maker's class data: subjects, standard hours, lessons held) and for LIST_JD_SYUUAN_PRINT and
' JD_SYUUAN_PRINT, the maker's totals of a plan: per subject, the standard hours (Hyojun), the
' hours held (Ruikei, each lesson counting the hours of its period), the hours remaining (Zansu =
' Hyojun - Ruikei) and the achievement (TasseiValue = Ruikei / Hyojun, 0 without a standard) over
' a range of months (R), a term (G) and the school year (N).
Imports ComShare.GL

Namespace ComClass

    Partial Public Class CL
        Public Property L_JD_MSUBJECT As LIST_JD_MSUBJECT
        Public Property L_JD_JISUU As LIST_JD_JISUU
        Public Property L_JD_SYUUAN As LIST_JD_SYUUAN
    End Class

    Public Class JD_SYUUAN_PRINT
        Public Property RHyojun As Decimal
        Public Property RRuikei As Decimal
        Public Property RZansu As Decimal
        Public Property RTasseiValue As Decimal
        Public Property GHyojun As Decimal
        Public Property GRuikei As Decimal
        Public Property GZansu As Decimal
        Public Property GTasseiValue As Decimal
        Public Property NHyojun As Decimal
        Public Property NRuikei As Decimal
        Public Property NZansu As Decimal
        Public Property NTasseiValue As Decimal

        ''' <summary>Standard hours and hours held of the month range, the term and the year.</summary>
        Friend Sub New(ByVal Hyojun() As Decimal, ByVal Ruikei() As Decimal)
            RHyojun = Hyojun(0) : RRuikei = Ruikei(0) : RZansu = Hyojun(0) - Ruikei(0) : RTasseiValue = Tassei(Hyojun(0), Ruikei(0))
            GHyojun = Hyojun(1) : GRuikei = Ruikei(1) : GZansu = Hyojun(1) - Ruikei(1) : GTasseiValue = Tassei(Hyojun(1), Ruikei(1))
            NHyojun = Hyojun(2) : NRuikei = Ruikei(2) : NZansu = Hyojun(2) - Ruikei(2) : NTasseiValue = Tassei(Hyojun(2), Ruikei(2))
        End Sub

        Private Shared Function Tassei(ByVal Hyojun As Decimal, ByVal Ruikei As Decimal) As Decimal
            Return If(Hyojun = 0, 0, Ruikei / Hyojun)
        End Function

        ''' <summary>The sum of several subjects' figures.</summary>
        Friend Shared Function Sum(ByVal items As IEnumerable(Of JD_SYUUAN_PRINT)) As JD_SYUUAN_PRINT
            Return New JD_SYUUAN_PRINT({items.Sum(Function(x) x.RHyojun), items.Sum(Function(x) x.GHyojun), items.Sum(Function(x) x.NHyojun)},
                                       {items.Sum(Function(x) x.RRuikei), items.Sum(Function(x) x.GRuikei), items.Sum(Function(x) x.NRuikei)})
        End Function
    End Class

    Public Class LIST_JD_SYUUAN_PRINT
        Private ReadOnly _Subjects As List(Of JD_MSUBJECT)
        Private ReadOnly _List As New Dictionary(Of Integer, JD_SYUUAN_PRINT)

        ''' <summary>Totals the plan of CL. FromMonth and ToMonth (1-12, as text) bound the month range
        ''' in the school year's order; Gaki is a term of the signed-in teacher's term system.
        ''' PrintKbn is 1 for the class-hours list.</summary>
        Public Sub New(ByVal CL As CL, ByVal PrintKbn As Integer, ByVal FromMonth As String, ByVal ToMonth As String, ByVal Period As ComTeacher.TC_PERIOD, ByVal Gaki As Integer)
            Dim term As ComSys.SY_GAKI = ComDB.DBGlobal.G_SY.L_SY_GAKI.FindList(ComDB.DBGlobal.G_TC.D_TC_INFO.Gakisei).Find(Function(x) x.Gaki = Gaki)
            Dim froms() As Date = {MonthStart(CInt(FromMonth)), term.FromDate, MonthStart(4)}
            Dim tos() As Date = {MonthStart(CInt(ToMonth)).AddMonths(1).AddDays(-1), term.ToDate, MonthStart(3).AddMonths(1).AddDays(-1)}
            _Subjects = CL.L_JD_MSUBJECT.LIST
            For Each subject As JD_MSUBJECT In _Subjects.Concat(_Subjects.SelectMany(Function(x) x.SubKamoku))
                Dim hyojun(2) As Decimal
                Dim ruikei(2) As Decimal
                For i As Integer = 0 To 2
                    For Each month As Integer In {4, 5, 6, 7, 8, 9, 10, 11, 12, 1, 2, 3}
                        If froms(i) <= MonthStart(month) AndAlso MonthStart(month) <= tos(i) Then hyojun(i) += CL.L_JD_JISUU.GetJisu(subject.SubjectSeqNo, month)
                    Next
                    Dim f As String = froms(i).ToString("yyyyMMdd")
                    Dim t As String = tos(i).ToString("yyyyMMdd")
                    ruikei(i) = CL.L_JD_SYUUAN.LIST.Where(Function(x) x.SubjectSeqNo = subject.SubjectSeqNo AndAlso f <= x.datDate AndAlso x.datDate <= t).Sum(Function(x) Period.GetJisu(x.Period))
                Next
                _List(subject.SubjectSeqNo) = New JD_SYUUAN_PRINT(hyojun, ruikei)
            Next
        End Sub

        ''' <summary>The first day of a month (1-12) of the school year.</summary>
        Private Shared Function MonthStart(ByVal month As Integer) As Date
            Return New Date(If(month >= 4, clsGlobal.G_Nendo, clsGlobal.G_Nendo + 1), month, 1)
        End Function

        ''' <summary>One subject or sub-subject.</summary>
        Public Function FindData(ByVal SubjectSeqNo As Integer) As JD_SYUUAN_PRINT
            Return _List(SubjectSeqNo)
        End Function

        ''' <summary>A subject with its sub-subjects.</summary>
        Public Function FindSyukei(ByVal SubjectSeqNo As Integer) As JD_SYUUAN_PRINT
            Dim subject As JD_MSUBJECT = _Subjects.Find(Function(x) x.SubjectSeqNo = SubjectSeqNo)
            Return JD_SYUUAN_PRINT.Sum({subject}.Concat(subject.SubKamoku).Select(Function(x) _List(x.SubjectSeqNo)))
        End Function

        ''' <summary>The sub-subjects of a subject.</summary>
        Public Function FindKyokaGokei(ByVal SubjectSeqNo As Integer) As JD_SYUUAN_PRINT
            Return JD_SYUUAN_PRINT.Sum(_Subjects.Find(Function(x) x.SubjectSeqNo = SubjectSeqNo).SubKamoku.Select(Function(x) _List(x.SubjectSeqNo)))
        End Function

        ''' <summary>All subjects and sub-subjects.</summary>
        Public Function FindAllTotal() As JD_SYUUAN_PRINT
            Return JD_SYUUAN_PRINT.Sum(_List.Values)
        End Function
    End Class

End Namespace
