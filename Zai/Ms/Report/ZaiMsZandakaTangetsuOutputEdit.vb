Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 残高一覧表 月別 (01-37's print screen frmZaiMsZandakaOutput, 出力形式 月別: printData "ZaiMsZandakaTangetsuOutputEdit" with
''' a ZaiMsZandakaTangetsuOutputResultData). No piece held it; written from its caller's data on the plain page of
''' Fw.Report.ZaiFwPlainOutputEdit (as 050's and 079's edits): the month and unit, then one line per row of
''' ZandakaTangetsuMeisaiDs, the account (in the brackets its line kind gives) and sub-account, the previous month's
''' balance, the month's debit and credit, the month's balance and its share.
''' </summary>
Public Class ZaiMsZandakaTangetsuOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Public Sub New()
        MyBase.New("残高一覧表", New PlainColumn() {
            New PlainColumn("ｺｰﾄﾞ", "KamokuCode", 0.5!), New PlainColumn("", "MeishoKakkoHidari", 0.15!),
            New PlainColumn("勘定科目", "KamokuName", 1.3!), New PlainColumn("", "MeishoKakkoMigi", 0.15!),
            New PlainColumn("補助科目", "HojoName", 1.3!), New PlainColumn("前月残高", "ZengetsuZandaka", 1.0!, "#,##0"),
            New PlainColumn("借方発生額", "KarikataHasseiGaku", 1.0!, "#,##0"), New PlainColumn("貸方発生額", "KashikataHasseiGaku", 1.0!, "#,##0"),
            New PlainColumn("当月残高", "TogetsuZandaka", 1.0!, "#,##0"), New PlainColumn("構成比", "Koseihi", 0.6!, "0.00")},
            Fw.Data.ZaiFwConst.Category.mst, 7.0!)
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiMsZandakaTangetsuOutputResultData).ZandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiMsZandakaTangetsuOutputResultData).ZandakaTangetsuHeaderDs.C_ZaiZandakaTangetsuHeader(0)
            Return .KishuKessanHyoji & "  単位 " & .Tanni
        End With
    End Function

End Class
