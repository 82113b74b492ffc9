Partial Public Class frmZaiFtMappingBankFileInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームで使用する列挙体の宣言
    Private Enum CellName
        Summary                            '摘要
        SummaryConditions                  '摘要条件
        KamokuCode                         '科目コード
        KamokuName                         '科目名
        HojoCode                           '補助科目コード
        HojoName                           '補助科目名
        BumonCode                          '部門コード
        BumonName                          '部門名
        Tekiyo                             '摘要項目
        TekiyoConditions                   '摘要条件
        RiyoStoreName                      '利用加盟店名項目
        RiyoStoreConditions                '利用加盟店名条件
        CreditSummary                      'クレジットサマリー
        CreditSummaryConditions            'クレジットサマリー条件
        InputKbn                           '入力区分
        ZeiritsuKbn                        '税率区分
        KazeiKbn                           '課税区分
        SeikyuKbn                          '請求書区分
        Tokurei                            '特例指定名

        InputKbnValue                      '入力区分値
        ZeiritsuKbnValue                   '税率区分値
        KazeiKbnValue                      '課税区分値
        SeikyuKbnValue                     '請求書区分値
        TokureiNameValue                   '特例指定名値

        Blank
    End Enum

End Class
