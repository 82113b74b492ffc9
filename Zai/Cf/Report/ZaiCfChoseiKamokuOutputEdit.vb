Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' 調整科目一覧表の帳票出力クラス (08-42's print screen frmZaiCfChoseiKamokuOutput asks for it by name): each adjustment
''' account with its kind, note and total account, and the accounts it quotes (the columns of its data set).
''' </summary>
Public Class ZaiCfChoseiKamokuOutputEdit
    Inherits ZaiCfPlainOutputEdit

    Public Sub New()
        MyBase.New("調整科目一覧表", New PlainColumn() {
            New PlainColumn("入力区分", "ChoseiInputKbnName", 0.9!), New PlainColumn("コード", "ChoseiKamokuCode", 0.5!),
            New PlainColumn("調整科目", "ChoseiKamokuName", 1.3!), New PlainColumn("科目区分", "ChoseiKamokuKbn", 0.7!),
            New PlainColumn("備考", "Biko1", 0.9!), New PlainColumn("集計先", "CfKamokuShukeiSaki1", 1.0!),
            New PlainColumn("加減", "KagenKbn", 0.4!), New PlainColumn("識別", "ShikibetsuKamokuKbn", 0.6!),
            New PlainColumn("コード", "ZaimuChoseiKamokuCode", 0.5!), New PlainColumn("財務科目・調整科目", "ZaimuKamokuName", 1.1!),
            New PlainColumn("", "ShikibetsuChoseiKamokuName", 1.0!), New PlainColumn("補助", "HojoCode", 0.4!),
            New PlainColumn("", "HojoName", 0.9!), New PlainColumn("引用", "InyoKbn", 0.6!)})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiCfChoseiKamokuOutputResultData).ChoseiKamokuOutputDs.C_ZaiCfChoseiKamokuOutputData
    End Function

End Class
