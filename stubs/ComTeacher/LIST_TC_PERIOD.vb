' Stand-in for ComTeacher.LIST_TC_PERIOD and TC_PERIOD (the maker's period settings of a
' teacher): the hours a lesson counts in each period of the day (M_TC_PERIOD).
Imports ComLib.DB

Namespace ComTeacher

    Public Class TC_PERIOD
        Private ReadOnly _Jisu As New Dictionary(Of Integer, Decimal)

        Friend Sub New(ByVal dt As DataTable)
            For Each row As DataRow In dt.Rows
                _Jisu(CInt(row("Period"))) = CDec(row("Jisu"))
            Next
        End Sub

        ''' <summary>The hours a lesson in the period counts; 0 for a period the teacher has not.</summary>
        Public Function GetJisu(ByVal Period As Integer) As Decimal
            Dim jisu As Decimal = 0
            _Jisu.TryGetValue(Period, jisu)
            Return jisu
        End Function
    End Class

    Public Class LIST_TC_PERIOD
        Private ReadOnly _Data As TC_PERIOD

        Public Sub New(ByVal DB As clsDB, ByVal TeacherId As String)
            _Data = New TC_PERIOD(DB.FillParam("SELECT Period, Jisu FROM M_TC_PERIOD WHERE TeacherId = @p0", TeacherId))
        End Sub

        Public Function FindData() As TC_PERIOD
            Return _Data
        End Function
    End Class

End Namespace
