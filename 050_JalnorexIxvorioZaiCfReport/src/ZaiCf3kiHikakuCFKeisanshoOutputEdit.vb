Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' ３期比較キャッシュ・フロー計算書の帳票出力クラス (preview, print and PDF; its Excel twin
''' ZaiCf3kiHikakuCFKeisanshoOutputEdit_exl writes the same): each line's names and its amounts of the period before last,
''' the last period and this period, under the three periods and the unit.
''' </summary>
Public Class ZaiCf3kiHikakuCFKeisanshoOutputEdit
    Inherits ZaiCfPlainOutputEdit

    Public Sub New()
        MyBase.New("３期比較キャッシュ・フロー計算書", New PlainColumn() {
            New PlainColumn("", "KamokuName1", 2.0!), New PlainColumn("科目", "KamokuName2", 2.0!),
            New PlainColumn("前々期", "ZenzenkiKingaku", 1.2!, "#,##0"), New PlainColumn("前期", "ZenkiKingaku", 1.2!, "#,##0"),
            New PlainColumn("当期", "TokiKingaku", 1.2!, "#,##0")})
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
