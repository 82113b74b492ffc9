Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' 財務科目引用確認表の帳票出力クラス: each financial account with the cash-flow or adjustment item that quotes it (the
''' columns of its data set).
''' </summary>
Public Class ZaiCfZaimuKamokuInyoKakuninHyoOutputEdit
    Inherits ZaiCfPlainOutputEdit

    Public Sub New()
        MyBase.New("財務科目引用確認表", New PlainColumn() {
            New PlainColumn("コード", "ZaimuCode", 0.7!), New PlainColumn("財務科目", "ZaimuName", 2.0!),
            New PlainColumn("区分", "CFChoseiShikibetsuKbn", 1.0!), New PlainColumn("コード", "CFChoseiCode", 0.7!),
            New PlainColumn("キャッシュ・フロー科目・調整科目", "CFChoseiName", 2.6!)})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiCfZaimuKamokuInyoKakuninHyoOutputResultData).ZaimuKakuninHyoZaiOutputDs.C_ZaiCfZaimuKamokuInyoKakuninHyoOutput
    End Function

End Class
