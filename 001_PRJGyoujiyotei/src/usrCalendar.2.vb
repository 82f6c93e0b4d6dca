Partial Public Class usrCalendar
    Inherits System.Windows.Forms.UserControl

End Class
