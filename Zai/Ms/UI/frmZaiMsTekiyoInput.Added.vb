' 摘要入力: 帳票決定画面(frmZaiMsTekiyoOutput.ChohyoNameKbn)に渡す帳票の種類。値は frmZaiMsTekiyoOutput の MsRensoTekiyoCode / MsKeyTekiyoCode / MsCodeTekiyoCode と同じ。
Partial Public Class frmZaiMsTekiyoInput

    Private Enum TekiyoOutputPatternKbn
        Renso = 0
        Key = 1
        Code = 2
    End Enum

End Class
