Public Class F_ZenkoYotei
    Inherits ComControl.ComHimaSubFormA

    Public Event UpdateYotei(ByVal LST As ComTeacher.LIST_TC_ZENKO_YOTEI)
    Public Event DateChanged(ByVal dt As Date)
    Public Property P_CALENDER As Boolean = False

    Private _MIN As Date
    Private _MAX As Date
    Private _DATE As Date
    ''' <summary>
    ''' Builds the title by putting the month and day of _DATE, each left-padded with spaces to two
    ''' characters, into the template; for example, March 5 gives " 3月 5日".
    ''' </summary>
    Private Sub SetTitle()
        Dim S As String = "　　　　　　　　MM月DD日の行事予定"
        S = S.Replace("MM", _DATE.Month.ToString.PadLeft(2, " "c))
        S = S.Replace("DD", _DATE.Day.ToString.PadLeft(2, " "c))
        TitleString = S
    End Sub
    ''' <summary>
    ''' Back is hidden only when _DATE equals _MIN, and Next only when it equals _MAX.
    ''' </summary>
    Private Sub VisibleBackNextButton()
        If _DATE = _MIN Then
            btnBack.Visible = False
        Else
            btnBack.Visible = True
        End If
        If _DATE = _MAX Then
            btnNext.Visible = False
        Else
            btnNext.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the grid into the current day's list first; if SaveToClass returns False, the date
    ''' stays put and nothing is raised. UpdateYotei gets the old day's list before _DATE moves back
    ''' one day, then the new day's list, title and buttons are refreshed before DateChanged.
    ''' </summary>
    Private Sub btnBack_Click() Handles btnBack.Click
        Dim LST As ComTeacher.LIST_TC_ZENKO_YOTEI = F_Gyoujiyotei.ZENKO_YOTEI.Pickup(_DATE.ToString("yyyyMMdd"))
        If Me.sprZenko.SaveToClass(Me, LST) = False Then
            Return
        End If
        RaiseEvent UpdateYotei(LST)
        _DATE = _DATE.AddDays(-1)
        LST = F_Gyoujiyotei.ZENKO_YOTEI.Pickup(_DATE.ToString("yyyyMMdd"))
        sprZenko.SetGyojiYotei(LST)
        Me.SetTitle()
        Me.VisibleBackNextButton()
        RaiseEvent DateChanged(_DATE)
    End Sub

    ''' <summary>
    ''' Same sequence as btnBack_Click, moving one day forward.
    ''' </summary>
    Private Sub btnNext_Click() Handles btnNext.Click
        Dim LST As ComTeacher.LIST_TC_ZENKO_YOTEI = F_Gyoujiyotei.ZENKO_YOTEI.Pickup(_DATE.ToString("yyyyMMdd"))
        If Me.sprZenko.SaveToClass(Me, LST) = False Then
            Return
        End If
        RaiseEvent UpdateYotei(LST)
        _DATE = _DATE.AddDays(1)
        LST = F_Gyoujiyotei.ZENKO_YOTEI.Pickup(_DATE.ToString("yyyyMMdd"))
        sprZenko.SetGyojiYotei(LST)
        Me.SetTitle()
        Me.VisibleBackNextButton()
        RaiseEvent DateChanged(_DATE)
    End Sub

    ''' <summary>
    ''' Returns False when the grid cannot be saved, otherwise raises UpdateYotei for the current
    ''' day and returns True.
    ''' </summary>
    Protected Overrides Function OnOkButton() As Boolean
        Dim LST As ComTeacher.LIST_TC_ZENKO_YOTEI = F_Gyoujiyotei.ZENKO_YOTEI.Pickup(_DATE.ToString("yyyyMMdd"))
        If Me.sprZenko.SaveToClass(Me, LST) = False Then
            Return False
        End If
        RaiseEvent UpdateYotei(LST)
        Return True
    End Function
End Class

Public Class LIST_WK_YOTEI
    Inherits Dictionary(Of String, ComTeacher.LIST_TC_ZENKO_YOTEI)

    Public Sub New(ByVal TC As ComTeacher.TC)

        ' Holds one entry per day, keyed "yyyyMMdd", from April 1 of G_Nendo through LasyDay()
        ' inclusive.
        Dim dtStart As New DateTime(ComShare.GL.clsGlobal.G_Nendo, 4, 1)
        Dim dtLast As Date = TC.L_TC_YOTEI.LasyDay()

        Do
            Dim LST As ComTeacher.LIST_TC_ZENKO_YOTEI = TC.L_TC_YOTEI.FIndZenko(dtStart)
            Me.Add(dtStart.ToString("yyyyMMdd"), LST)
            ' The loop stops only when dtStart equals dtLast exactly.
            If dtStart = dtLast Then Exit Do
            dtStart = dtStart.AddDays(1)
        Loop
    End Sub

    ''' <summary>
    ''' Creates and stores an empty list for an unknown date, so later edits to it are kept and
    ''' written by SaveData.
    ''' </summary>
    Public Function Pickup(ByVal strDate As String) As ComTeacher.LIST_TC_ZENKO_YOTEI
        If Me.ContainsKey(strDate) = True Then
            Return Me(strDate)
        End If
        Dim LST As New ComTeacher.LIST_TC_ZENKO_YOTEI(ComShare.clsUtil.StringToDate(strDate, "yyyyMMdd"))
        Me.Add(strDate, LST)
        Return LST
    End Function

    Public Sub SaveData(ByVal DB As ComLib.DB.clsDB)

        For Each strKey As String In Me.Keys
            Dim LST As ComTeacher.LIST_TC_ZENKO_YOTEI = Me(strKey)

            ' Slots 0 to 6 are read, and empty slots are skipped. Each filled slot is stamped with
            ' "ZENKO", the year, its slot index as Nen and the date key, then written.
            For i As Integer = 0 To 6
                Dim YOTEI As ComTeacher.TC_YOTEI = LST(i)
                If YOTEI Is Nothing Then Continue For

                YOTEI.TeacherId = "ZENKO"
                YOTEI.Nendo = ComShare.GL.clsGlobal.G_Nendo
                YOTEI.Nen = i
                YOTEI.datDate = strKey
                YOTEI.updateM_YOTEI(DB)
            Next
        Next
    End Sub
End Class
