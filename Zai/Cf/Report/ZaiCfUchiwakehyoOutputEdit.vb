Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' キャッシュ・フロー内訳表の帳票出力クラス: each cash-flow item with the accounts and adjustment items it quotes, their
''' quote kind, add/subtract and amount (the columns of its detail data set), under the period and unit.
''' </summary>
Public Class ZaiCfUchiwakehyoOutputEdit
    Inherits ZaiCfPlainOutputEdit

    Public Sub New()
        MyBase.New("キャッシュ・フロー内訳表", New PlainColumn() {
            New PlainColumn("コード", "CFKamokuCode", 0.5!), New PlainColumn("キャッシュ・フロー科目", "CFKamokuName", 2.0!),
            New PlainColumn("科目コード", "ShikibetsuKamokuCode", 0.7!), New PlainColumn("財務科目", "ZaimuKamokuName", 1.3!),
            New PlainColumn("調整科目", "ChoseiKamokuName", 1.3!), New PlainColumn("補助科目", "HojoName", 1.0!),
            New PlainColumn("引用", "InyoKbn", 0.6!), New PlainColumn("加減", "KagenKbn", 0.4!), New PlainColumn("金額", "Kingaku", 1.2!, "#,##0")})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiCfUchiwakehyoOutputResultData).UchiwakehyoOutputMeisaiDs.C_ZaiCFUchiwakehyoOutputMeisai
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiCfUchiwakehyoOutputResultData).UchiwakehyoOutputHeaderDs.C_ZaiCFUchiwakehyoOutputHeader(0)
            Return EraDate("自", .FromJigyoNendoGGG, .FromJigyoNendoYY, .FromJigyoNendoMM, .FromJigyoNendoDD) & "  " &
                EraDate("至", .ToJigyoNendoGGG, .ToJigyoNendoYY, .ToJigyoNendoMM, .ToJigyoNendoDD) & "  単位 " & .Tanni
        End With
    End Function

End Class
