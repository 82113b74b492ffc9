Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 予算一覧表 (01-38's print screen frmZaiMsNenkanYosanOutput: printData "ZaiMsYosanOutputEdit" with a
''' ZaiMsYosanOutputResultData). No piece held it; written from its caller's data on the plain page of
''' Fw.Report.ZaiFwPlainOutputEdit (as 050's and 079's edits): the year and unit, then one line per row of YosanMeisaiDs,
''' the account's code and name (in the brackets its line kind gives), the year's budget and the twelve months' budgets
''' under the months the header names.
''' </summary>
Public Class ZaiMsYosanOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Public Sub New()
        MyBase.New("予算一覧表", New PlainColumn() {
            New PlainColumn("ｺｰﾄﾞ", "KamokuCode", 0.45!), New PlainColumn("", "MeishoKakkoKbnHidari", 0.12!),
            New PlainColumn("勘定科目", "KamokuName", 1.2!), New PlainColumn("", "MeishoKakkoKbnMigi", 0.12!),
            New PlainColumn("年間予算", "NenYosanGaku", 0.8!, "#,##0")}.Concat(
            Enumerable.Range(1, 12).Select(Function(m) New PlainColumn("", "YosanGaku" & m, 0.6!, "#,##0"))).ToArray(),
            Fw.Data.ZaiFwConst.Category.mst, 7.0!)
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiMsYosanOutputResultData).YosanMeisaiDs.C_ZaiYosanMeisai
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiMsYosanOutputResultData).YosanHeaderDs.C_ZaiYosanHeader(0)
            Return String.Format("{0}{1,2}年度  単位 {2}", .Gengo, .Nen, .Tanni).Replace(" 1年", "元年")
        End With
    End Function

    ''' <summary>The month columns (from the sixth) take the months the header names (a month the period lacks stays empty)</summary>
    Protected Overrides Function Caption(ByVal customize As Object, ByVal index As Integer) As String
        If index < 5 Then Return MyBase.Caption(customize, index)
        Dim month As Object = CType(customize, ZaiMsYosanOutputResultData).YosanHeaderDs.C_ZaiYosanHeader(0)("Tsuki" & (index - 4))
        Return If(IsDBNull(month), String.Empty, month & "月")
    End Function

End Class
