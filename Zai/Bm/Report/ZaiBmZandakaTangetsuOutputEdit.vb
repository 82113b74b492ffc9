Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別残高当月表の帳票出力クラス (05-37's print screen frmZaiBmZandakaOutput asks for it by name, 当月表): each
''' department's lines with the month's opening balance, debits, credits, closing balance and share of sales, under the
''' month and the unit.
''' </summary>
Public Class ZaiBmZandakaTangetsuOutputEdit
    Inherits ZaiBmPlainOutputEdit

    Public Sub New()
        MyBase.New("部門別残高当月表", New PlainColumn() {
            New PlainColumn("前月残高", "ZengetsuZandaka", 1.1!, "#,##0"), New PlainColumn("借方", "KarikataHasseiGaku", 1.1!, "#,##0"),
            New PlainColumn("貸方", "KashikataHasseiGaku", 1.1!, "#,##0"), New PlainColumn("当月残高", "TogetsuZandaka", 1.1!, "#,##0"),
            New PlainColumn("売上比", "Uriagehi", 0.7!)})
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiBmZandakaTangetsuOutputResultData).BumonZandakaTangetsuMeisaiDs.C_ZaiBumonZandakaTangetsuMeisai
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiBmZandakaTangetsuOutputResultData).BumonZandakaTangetsuHeaderDs.C_ZaiBumonZandakaTangetsuHeader(0)
            Return String.Format("{0}  単位 {1}", .Kessan, .Tanni)
        End With
    End Function

End Class
