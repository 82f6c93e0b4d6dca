' Stand-in for AdvanceSoftware.ExcelCreator: the cell colours the screens name.
Namespace AdvanceSoftware.ExcelCreator

    Public Enum xlColor
        White
        LightGray
    End Enum

End Namespace
