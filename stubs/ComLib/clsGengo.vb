' Stand-in for the maker's era table (ComLib.ext): the Japanese era of a year.
' 令和 from 2019 (year 1), 平成 from 1989 before it.
Namespace ComLib.ext

    Public Class GengoData
        Public Property GengoName As String
        Public Property Wareki1 As Integer
    End Class

    Public Class clsGengo
        Public Function GetGengoData(ByVal year As Integer, ByVal kbn As String) As GengoData
            If year >= 2019 Then
                Return New GengoData With {.GengoName = "令和", .Wareki1 = year - 2018}
            End If
            Return New GengoData With {.GengoName = "平成", .Wareki1 = year - 1988}
        End Function
    End Class

End Namespace
