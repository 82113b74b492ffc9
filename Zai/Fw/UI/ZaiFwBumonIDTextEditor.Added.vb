' Nests a level enum in the editor; LEVEL_NONE, -1, is its only member.
Partial Public Class ZaiFwBumonIDTextEditor

    ''' <summary>部門の階層の指定(BumonLevel に設定します。LEVEL_NONE は階層で絞りません)</summary>
    Public Enum CHK_LEVEL
        LEVEL_NONE = -1
    End Enum

End Class
