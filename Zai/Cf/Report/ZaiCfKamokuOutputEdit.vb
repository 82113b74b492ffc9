Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' キャッシュ・フロー科目情報一覧表の帳票出力クラス (08-41's print screen frmZaiCfKamokuOutput asks for it by name): each
''' cash-flow account with its total account and the financial or adjustment accounts it quotes (the columns of its data set).
''' </summary>
Public Class ZaiCfKamokuOutputEdit
    Inherits ZaiCfPlainOutputEdit

    Public Sub New()
        MyBase.New("キャッシュ・フロー科目情報一覧表", New PlainColumn() {
            New PlainColumn("コード", "CFKamokuCode", 0.5!), New PlainColumn("CF科目", "CFKamokuName", 1.6!),
            New PlainColumn("区分", "MidashiMeisaiKbn", 0.5!), New PlainColumn("集計先", "ShukeiCFKamokuCode", 0.5!),
            New PlainColumn("", "ShukeiCFKamokuName", 1.4!), New PlainColumn("加減", "KagenKbn", 0.4!),
            New PlainColumn("識別", "ShikibetsuKamokuKbn", 0.6!), New PlainColumn("コード", "ZaimuChoseiKamokuCode", 0.5!),
            New PlainColumn("財務科目", "ZaimuKamokuName", 1.4!), New PlainColumn("調整科目", "ChoseiKamokuName", 1.4!),
            New PlainColumn("補助", "HojoKamokuCode", 0.4!), New PlainColumn("", "HojoKamokuName", 0.9!),
            New PlainColumn("引用", "InyoKbn", 0.6!)})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiCfKamokuOutputResultData).C_ZaiCfKamokuOutputDs.C_ZaiCfKamokuOutputData
    End Function

End Class
