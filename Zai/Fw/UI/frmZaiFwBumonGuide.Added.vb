' Holds the department-level enumeration used to narrow the guide's list.
Partial Public Class frmZaiFwBumonGuide

    ''' <summary>ガイドに出す部門の階層(BumonLevel に設定します。All は階層で絞りません)</summary>
    Public Enum emBumonLevel
        All = -1
    End Enum

End Class
