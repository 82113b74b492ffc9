Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' 調整入力確認表(財産)の帳票出力クラス (08-33's print screen frmZaiCfChoseiKakuninHyoOutput asks for it by name beside
''' its sibling ZaiCfChoseiKakuninHyoOutputEdit): each adjustment account's quoted account and amount, with the fiscal
''' year and the unit of its header.
''' </summary>
Public Class ZaiCfChoseiKakuninHyoZaiOutputEdit
    Inherits ZaiCfPlainOutputEdit

    Public Sub New()
        MyBase.New("調整入力確認表(財産)", New PlainColumn() {
            New PlainColumn("コード", "ChoseiKamokuCode", 0.5!), New PlainColumn("調整科目", "ChoseiKamokuName", 1.8!),
            New PlainColumn("コード", "KamokuCode", 0.5!), New PlainColumn("科目", "KamokuName", 1.6!),
            New PlainColumn("補助", "HojoCode", 0.5!), New PlainColumn("", "HojoName", 1.2!),
            New PlainColumn("引用", "InyoKbn", 0.8!), New PlainColumn("金額", "Kingaku", 1.3!, "#,##0")})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiCfChoseiKakuninHyoZaiOutputResultData).ChoseiKakuninHyoZaiOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoZaiOutputMeisai
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiCfChoseiKakuninHyoZaiOutputResultData).ChoseiKakuninHyoZaiOutputHeaderDs.C_ZaiCfChoseiKakuninHyoZaiOutputHeader(0)
            Return EraDate("自", .FromJigyoNendoGGG, .FromJigyoNendoYY, .FromJigyoNendoMM, .FromJigyoNendoDD) & "  " &
                EraDate("至", .ToJigyoNendoGGG, .ToJigyoNendoYY, .ToJigyoNendoMM, .ToJigyoNendoDD) & "  単位 " & .Tanni
        End With
    End Function

End Class
