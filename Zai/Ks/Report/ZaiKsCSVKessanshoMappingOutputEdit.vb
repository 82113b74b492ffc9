Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' CSV形式決算書引用設定's preview (frmZaiKsCSVKessanshoMappingInput, F9 ﾌﾟﾚﾋﾞｭｰ: "ZaiKsCSVKessanshoMappingOutputEdit" with
''' a ZaiKsCSVKessanshoMappingOutputResultData). No piece held it; written from its caller's data on the plain page of
''' Fw.Report.ZaiFwPlainOutputEdit (as 050's and 079's edits): the fiscal year, then one line per row of
''' MappingOutputData, statement by statement: the statement, the line's code and name (indented by its level, as its
''' sibling ZaiKsCSVKessanshoOutputEdit indents), and the e-Tax account it is mapped to, its input number, name and code.
''' </summary>
Public Class ZaiKsCSVKessanshoMappingOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Private Shared ReadOnly Texts As String() = {"HyoKbn", "KamokuCode", "KamokuName", "InputCode", "eTaxKamokuName", "eTaxCode"}

    Public Sub New()
        MyBase.New("CSV形式決算書引用設定", New PlainColumn() {
            New PlainColumn("帳表", "HyoKbn", 1.3!), New PlainColumn("コード", "KamokuCode", 0.6!), New PlainColumn("科目名", "KamokuName", 2.0!),
            New PlainColumn("番号", "InputCode", 0.7!), New PlainColumn("e-Tax勘定科目", "eTaxKamokuName", 2.2!), New PlainColumn("e-Taxコード", "eTaxCode", 1.2!)},
            Fw.Data.ZaiFwConst.Category.Gt, 7.0!)
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Dim table As DataTable = NewTable(Texts, New String() {})
        For Each r As DataRow In CType(customize, ZaiKsCSVKessanshoMappingOutputResultData).MappingOutputData.C_ZaiCSVKessanshoMappingOutput.Rows
            Dim values As Object() = Texts.Select(Function(t) r(t)).ToArray()
            If Not IsDBNull(r("Indent")) Then values(2) = Space(Math.Max(CInt(r("Indent")) - 2, 0) * 2) & Convert.ToString(values(2))
            table.Rows.Add(values)
        Next
        Return table
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiKsCSVKessanshoMappingOutputResultData)
            Return EraDate("自", .FromJigyoEra, .FromJigyoYear, .FromJigyoMonth, .FromJigyoDay) & "  " & EraDate("至", .ToJigyoEra, .ToJigyoYear, .ToJigyoMonth, .ToJigyoDay)
        End With
    End Function

End Class
