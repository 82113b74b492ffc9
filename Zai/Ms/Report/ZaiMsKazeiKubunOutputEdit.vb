Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 消費税課税区分ガイド表示位置一覧表 (the tax category guide order's print screen frmZaiMsKazeiKubunOutput: printData
''' "ZaiMsKazeiKubunOutputEdit" with a ZaiMsKazeiKubunOutputResultData). No piece held it; written from its caller's data on
''' the plain page of Fw.Report.ZaiFwPlainOutputEdit (as 050's and 079's edits): one line per category of
''' KazeiKubunOutputDs in the guide's order, its place, code and name (the two columns its screen lists).
''' </summary>
Public Class ZaiMsKazeiKubunOutputEdit
    Inherits Fw.Report.ZaiFwPlainOutputEdit

    Public Sub New()
        MyBase.New("消費税課税区分ガイド表示位置一覧表", New PlainColumn() {
            New PlainColumn("表示順", "Junban", 0.6!), New PlainColumn("コード", "KazeiKbn", 0.6!), New PlainColumn("課税区分名", "Name", 3.0!)},
            Fw.Data.ZaiFwConst.Category.mst, 7.0!)
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Dim table As DataTable = NewTable(New String() {"Junban", "KazeiKbn", "Name"}, New String() {})
        Dim kbns As Fw.Data.ZaiFwKazeiKbnData() = CType(customize, ZaiMsKazeiKubunOutputResultData).KazeiKubunOutputDs
        For i As Integer = 0 To kbns.Length - 1
            table.Rows.Add(i + 1, kbns(i).KazeiKbn, kbns(i).Name)
        Next
        Return table
    End Function

End Class
