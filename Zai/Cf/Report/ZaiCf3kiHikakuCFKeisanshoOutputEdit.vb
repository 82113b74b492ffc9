Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' ３期比較キャッシュ・フロー計算書の帳票出力クラス (preview, print and PDF; its Excel twin
''' ZaiCf3kiHikakuCFKeisanshoOutputEdit_exl writes the same): each line's names and its amounts of the period before last,
''' the last period and this period, under the three periods and the unit. Its Excel twin opens this name as its
''' book's template (report.FormOpen): the title and the three periods' names, as this page prints them.
''' </summary>
Public Class ZaiCf3kiHikakuCFKeisanshoOutputEdit
    Inherits ZaiCfPlainOutputEdit
    Implements ExcelForm

    Private Const Title As String = "３期比較キャッシュ・フロー計算書"

    ''' <summary>Each period's block of the twin's header band: the two columns of its dates (rows 5 and 6, as of its amounts), the column of its name</summary>
    Private Shared ReadOnly Kikan As String()() = {
        New String() {"F", "G", "H", "前々期"}, New String() {"I", "J", "K", "前期"}, New String() {"L", "M", "N", "当期"}}

    Public Sub New()
        MyBase.New(Title, New PlainColumn() {
            New PlainColumn("", "KamokuName1", 2.0!), New PlainColumn("科目", "KamokuName2", 2.0!),
            New PlainColumn("前々期", "ZenzenkiKingaku", 1.2!, "#,##0"), New PlainColumn("前期", "ZenkiKingaku", 1.2!, "#,##0"),
            New PlainColumn("当期", "TokiKingaku", 1.2!, "#,##0")})
    End Sub

    ''' <summary>The title over the twin's header band (D1, its colour and line), each period's name in its block beside its dates</summary>
    Public Sub Lay(ByVal book As ExcelCreator.XlsCreator) Implements ExcelForm.Lay
        book.Cell("D1").Value = Title
        For Each block As String() In Kikan
            book.Cell(block(0) & "5:" & block(1) & "5").Attr.Joint = True
            book.Cell(block(0) & "6:" & block(1) & "6").Attr.Joint = True
            book.Cell(block(2) & "5").Value = block(3)
        Next
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiCf3kiHikakuCFKeisanshoOutputResultData).ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs.Tables(0)
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        Dim header As DataRow = CType(customize, ZaiCf3kiHikakuCFKeisanshoOutputResultData).ZaiCf3kiHikakuCFKeisanshoOutputHeaderDs.Tables(0).Rows(0)
        Return String.Format("前々期 {0}～{1}  前期 {2}～{3}  当期 {4}～{5}  単位 {6}", header("FromJigyoNendo1"), header("ToJigyoNendo1"),
                             header("FromJigyoNendo2"), header("ToJigyoNendo2"), header("FromJigyoNendo3"), header("ToJigyoNendo3"), header("Tanni"))
    End Function

End Class
