' Stand-in for ComShare.CS and ComShare.clsCommon (the maker's constants): the kinds of
' teacher and list row, menu numbers, report kinds, output modes and month numbers.
Namespace ComShare.CS

    Public Class clsCst
        Public Enum 先生区分
            総合 = 1
            担任者 = 2
            専科 = 3
            全校管理 = 4
            児童生徒 = 5
        End Enum

        Public Enum メニューNO
            行事予定 = 1
        End Enum

        Public Enum rptKbn
            学級数分印刷 = 0
            範囲指定印刷 = 1
        End Enum
    End Class

    Public Class InputCharTypeExtend
        ''' <summary>The code stored in the database for a constant.</summary>
        Public Shared Function ToID(ByVal value As [Enum]) As String
            Return Convert.ToInt32(value).ToString()
        End Function
    End Class

End Namespace

Namespace ComShare

    Public Class clsCommon
        Public Enum FORM_MODE
            OUTPUT_PRINT = 0
            OUTPUT_EXCEL = 1
        End Enum

        Public Enum MONTH_CAL
            CALENDAR = 1
            LIST = 2
        End Enum

        Public Const SECT_MONTH_1TH As Integer = 1
        Public Const SECT_MONTH_2TH As Integer = 2
        Public Const SECT_MONTH_3TH As Integer = 3
        Public Const SECT_MONTH_4TH As Integer = 4
        Public Const SECT_MONTH_5TH As Integer = 5
        Public Const SECT_MONTH_6TH As Integer = 6
        Public Const SECT_MONTH_7TH As Integer = 7
        Public Const SECT_MONTH_8TH As Integer = 8
        Public Const SECT_MONTH_9TH As Integer = 9
        Public Const SECT_MONTH_10TH As Integer = 10
        Public Const SECT_MONTH_11TH As Integer = 11
        Public Const SECT_MONTH_12TH As Integer = 12
    End Class

End Namespace
