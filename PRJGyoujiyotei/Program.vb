''' <summary>
''' The start of the schedule screen: it signs the teacher in, as the school system's menu program
''' does, and opens the screen. The teacher ID is the first argument (the school's first teacher
''' when there is none).
''' </summary>
Module Program

    <STAThread>
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        If Not ComDB.DBGlobal.Login(If(args.Length > 0, args(0), "")) Then Return
        Application.Run(New ScheduleForm With {.execMode = ComShare.GL.clsZaiko.ProcMode.MODE_INSERT})
    End Sub

End Module
