Partial Public Class ZaiFw2ZandakaLogic

    ''' <summary>
    ''' 残高を読む期区分（kiKbn）。CF の財務引用（ZaiCfZaimuInyoLogic）が当期の科目残高・合計科目残高を読むときに渡す。
    ''' 値は C_ZaiTsukisu / 残高関数の KiKbn（1 が当期）。
    ''' </summary>
    Public Enum GetKamokuFalFlg As Integer
        SerMeiServerZandaka = 1
    End Enum

End Class
