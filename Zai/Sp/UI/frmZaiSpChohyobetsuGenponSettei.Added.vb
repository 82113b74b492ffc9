' Written for this build: the line kind the form hands to frmZaiSpShosaiGenponSettei.InyoKamokuKbn,
' with the values frmZaiSpChohyobetsuSettei passes for the same rows (0 account line, 1 total line).
Partial Public Class frmZaiSpChohyobetsuGenponSettei

    ''' <summary>引用科目区分</summary>
    Private Enum InyoKamokuKbu
        ''' <summary>科目行</summary>
        KamokuKbu = 0
        ''' <summary>合計行</summary>
        GokeiKbu = 1
    End Enum

End Class
