' Stand-in for ComShare.GL (the maker's shared globals): the signed-in teacher and school
' year that the menu program set before it opened a screen, the file settings, and the
' processing modes. ComDB.DBGlobal.Login fills them here.
Imports ComLib.ext

Namespace ComShare.GL

    Public Class clsGlobal
        Public Shared G_TeacherId As String = ""
        ''' <summary>School year: April to March, named by the year it starts in.</summary>
        Public Shared G_Nendo As Integer
        Public Shared G_Nen As Integer
        Public Shared G_TeacherKbn As String = ""
        Public Shared G_ClassKbn As String = ""
        Public Shared G_ClassId As String = ""
        Public Shared G_Wareki As String = ""
        ''' <summary>The term of today (1-based) in the teacher's term system.</summary>
        Public Shared G_Gaki As Integer
        Public Shared G_LocalCopyMode As Boolean = False
        Public Shared G_Gengo As New clsGengo
    End Class

    ''' <summary>File settings. Both LAN settings are off by default.</summary>
    Public Class Path
        ''' <summary>The school database; a new one is made from the sample when it is missing.</summary>
        Public Shared P_DB As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "school.db")
        ''' <summary>The folder of the Excel templates.</summary>
        Public Shared P_TEMPLATE As String = AppDomain.CurrentDomain.BaseDirectory
        Public Shared P_LanDBFlg As Boolean = False
        Public Shared P_ORIGINALDB As String = ""
    End Class

    Public Class clsZaiko
        Public Enum ProcMode
            MODE_INSERT = 1
            MODE_UPDATE = 2
            MODE_DELETE = 3
        End Enum
    End Class

End Namespace
