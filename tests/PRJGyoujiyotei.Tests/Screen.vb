Imports System.Reflection
Imports PRJ_Gyoujiyotei

''' <summary>Starts each test as the program's start does: a new sample school, a teacher signed
''' in, the schedule screen open.</summary>
Public Module Screen

    Public Sub NewSchool(Optional ByVal teacherId As String = "T001")
        ComShare.GL.Path.P_DB = IO.Path.Combine(IO.Path.GetTempPath(), "schedule-test.db")
        IO.File.Delete(ComShare.GL.Path.P_DB)
        ComShare.MS.clsMsg.QueuedAnswers.Clear()
        ComShare.MS.clsMsg.Log.Clear()
        ComShare.clsUtil.QueuedPaths.Clear()
        ComDB.DBGlobal.Login(teacherId)
    End Sub

    Public Function OpenSchedule(Optional ByVal execMode As Integer = 1) As ScheduleForm
        Dim form As New ScheduleForm With {.execMode = execMode}
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Picks a month in the month box as the user does.</summary>
    Public Sub ChooseMonth(ByVal form As ScheduleForm, ByVal month As Integer)
        DirectCast(form.cmbMonth, ComboBox).SelectedIndex = (month + 8) Mod 12
        Application.DoEvents()
    End Sub

    ''' <summary>The date shown in a calendar cell ("row_col").</summary>
    Public Function CellDate(ByVal form As ScheduleForm, ByVal key As String) As Date
        Return CDate(DirectCast(form.GetType().GetField("HtDbDateCal", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Hashtable)(key))
    End Function

    ''' <summary>The calendar cell ("row_col") of a date.</summary>
    Public Function CellOf(ByVal form As ScheduleForm, ByVal day As Date) As String
        For row As Integer = 1 To 6
            For col As Integer = 1 To 7
                If CellDate(form, row & "_" & col) = day Then Return row & "_" & col
            Next
        Next
        Return Nothing
    End Function

    Public Function Find(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>A mouse click as the user gives it.</summary>
    Public Sub Click(ByVal target As Control, Optional ByVal button As MouseButtons = MouseButtons.Left)
        Dim e As New MouseEventArgs(button, 1, 5, 5, 0)
        For Each name As String In {"OnMouseDown", "OnMouseClick"}
            GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The day dialog (F_CalendarYotei) of a schedule screen.</summary>
    Public Function DayDialog(ByVal form As ScheduleForm) As F_CalendarYotei
        Return Application.OpenForms.OfType(Of F_CalendarYotei)().Single(Function(f) f.Owner Is form)
    End Function

    Private _Failure As Exception

    ''' <summary>Runs the action on the dialog of type T once it shows, while the test waits in
    ''' ShowDialog. A failure closes the dialog and is thrown again by ThrowFailure.</summary>
    Public Sub WhenShown(Of T As Form)(ByVal action As Action(Of T))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                      If dialog Is Nothing Then Return
                      RemoveHandler Application.Idle, handler
                      Try
                          action(dialog)
                      Catch ex As Exception
                          _Failure = ex
                          dialog.Close()
                      End Try
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    Public Sub ThrowFailure()
        Dim failure As Exception = _Failure
        _Failure = Nothing
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>The date of a month of the school year.</summary>
    Public Function MonthStart(ByVal month As Integer) As Date
        Return New Date(If(month < 4, ComShare.GL.clsGlobal.G_Nendo + 1, ComShare.GL.clsGlobal.G_Nendo), month, 1)
    End Function

End Module
