' Written for this build: the KbnNameID numbers of M_ZaiKbnNameInfo the form reads, with the values the
' form itself uses for the same lists (.2.vb:222-224 labels; .3.vb:80-230 the code lookups per column).
Partial Public Class frmZaiSpKaikeiDataShosaiInput

    ''' <summary>区分名称ID（画面の区分ラベル）</summary>
    Private Enum DisplayKubunId
        ''' <summary>データ区分</summary>
        DataKbn = 70
        ''' <summary>決算仕訳区分</summary>
        KessanShiwakeKbn = 71
        ''' <summary>明細合計区分</summary>
        MeisaiGokeiKbn = 72
    End Enum

    ''' <summary>区分名称ID（ガイド）</summary>
    Private Enum KbnNameIDData
        ''' <summary>データ種別（データ区分 0～3）</summary>
        DataType_1 = 73
        DataType_2 = 74
        DataType_3 = 75
        DataType_4 = 76
        ''' <summary>月数</summary>
        TsukisuKbn_1 = 77
        ''' <summary>前月区分</summary>
        ZengetsuKbn = 78
        ''' <summary>年度区分（データ区分 0・2、1、3、差額データ）</summary>
        NendoKbn_1 = 79
        NendoKbn_2 = 80
        NendoKbn_3 = 81
        NendoKbn_4 = 82
    End Enum

End Class
