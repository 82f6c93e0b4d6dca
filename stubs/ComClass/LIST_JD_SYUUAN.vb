' Stand-in for ComClass.LIST_JD_SYUUAN (the maker's weekly-plan lessons).
Namespace ComClass

    Public Class LIST_JD_SYUUAN
    End Class

End Namespace
