' Stand-in for the maker's teacher-side register logic (DBGlobal.C_TCN): reflects a teacher's
' event schedule into a class's attendance register.
Imports ComShare.GL

Namespace ComTeacher

    Public Class TCN

        ''' <summary>Marks each date of the school year a school day unless the schedule makes it a
        ''' holiday: a saved entry's holiday flag, else Saturday and Sunday.</summary>
        Public Sub HanneiGyoujiyoteiToSyussekiBo(ByVal ClassId As String, ByVal L_JD_BASE As ComClass.LIST_JD_BASE, ByVal L_JD_INFO As ComClass.LIST_JD_INFO, ByVal L_JD_SYUSSEKI_D As ComClass.LIST_JD_SYUSSEKI_D, ByVal L_JD_SYUSSEKI_M As ComClass.LIST_JD_SYUSSEKI_M, ByVal L_JD_SYUSSEKI_S As ComClass.LIST_JD_SYUSSEKI_S)
            Dim day As New Date(clsGlobal.G_Nendo, 4, 1)
            Do While day < New Date(clsGlobal.G_Nendo + 1, 4, 1)
                Dim entry As TC_YOTEI = L_JD_BASE.TC.L_TC_YOTEI.FindData(day.ToString("yyyyMMdd"))
                Dim holiday As Boolean
                If entry.datDate = "" Then
                    holiday = day.DayOfWeek = DayOfWeek.Saturday OrElse day.DayOfWeek = DayOfWeek.Sunday
                Else
                    holiday = entry.KyujitsuFlg = 1
                End If
                L_JD_SYUSSEKI_D.SetData(day.ToString("yyyyMMdd"), If(holiday, 0, 1))
                day = day.AddDays(1)
            Loop
        End Sub

    End Class

End Namespace
