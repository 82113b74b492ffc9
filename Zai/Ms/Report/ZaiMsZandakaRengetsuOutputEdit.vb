Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 残高一覧表 連月 (01-37's print screen frmZaiMsZandakaOutput, 出力形式 連月: printData "ZaiMsZandakaRengetsuOutputEdit" with
''' a ZaiMsZandakaRengetsuOutputResultData). No piece held it; written from its caller's data on the plain page of
''' Fw.Report.ZaiFwPlainOutputEdit (as 050's and 079's edits): the year and unit, then one line per row of
''' ZandakaRengetsuMeisaiDs, the account (in the brackets its line kind gives) and sub-account, the opening balance, the
''' twelve months' balances under the months the header names, and the closing month's balance.
''' </summary>
Public Class ZaiMsZandakaRengetsuOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Public Sub New()
        MyBase.New("残高一覧表", New PlainColumn() {
            New PlainColumn("ｺｰﾄﾞ", "KamokuCode", 0.45!), New PlainColumn("", "MeishoKakkoHidari", 0.12!),
            New PlainColumn("勘定科目", "KamokuName", 1.0!), New PlainColumn("", "MeishoKakkoMigi", 0.12!),
            New PlainColumn("補助科目", "HojoName", 0.7!), New PlainColumn("期首残高", "KishuZandaka", 0.6!, "#,##0")}.Concat(
            Enumerable.Range(1, 12).Select(Function(m) New PlainColumn("", "Zandaka" & m, 0.6!, "#,##0"))).Concat(
            {New PlainColumn("決算", "KessanZandaka", 0.6!, "#,##0")}).ToArray(),
            Fw.Data.ZaiFwConst.Category.mst, 7.0!)
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiMsZandakaRengetsuOutputResultData).ZandakaRengetsuMeisaiDs.C_ZaiZandakaRengetsuMeisai
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiMsZandakaRengetsuOutputResultData).ZandakaRengetsuHeaderDs.C_ZaiZandakaRengetsuHeader(0)
            Return String.Format("{0}{1,2}年度  単位 {2}", .Gengo, .Nen, .Tanni).Replace(" 1年", "元年")
        End With
    End Function

    ''' <summary>The twelve month columns (from the seventh) take the months the header names (a month the period lacks stays empty)</summary>
    Protected Overrides Function Caption(ByVal customize As Object, ByVal index As Integer) As String
        If index < 6 OrElse index > 17 Then Return MyBase.Caption(customize, index)
        Dim month As Object = CType(customize, ZaiMsZandakaRengetsuOutputResultData).ZandakaRengetsuHeaderDs.C_ZaiZandakaRengetsuHeader(0)("Tsuki" & (index - 5))
        Return If(IsDBNull(month), String.Empty, month & "月")
    End Function

End Class
