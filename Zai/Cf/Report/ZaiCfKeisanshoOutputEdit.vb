Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Cf.Data

''' <summary>
''' キャッシュ・フロー計算書の帳票出力クラス (preview, print and PDF; its Excel twin ZaiCfKeisanshoOutputEdit_exl writes the same
''' names, amount and period): the statement's lines, each item's name in the column of its kind, and its amount. Its
''' Excel twin opens this name as its book's template (report.FormOpen): the title, as this page prints it.
''' </summary>
Public Class ZaiCfKeisanshoOutputEdit
    Inherits ZaiCfPlainOutputEdit
    Implements ExcelForm

    Private Const Title As String = "キャッシュ・フロー計算書"

    Public Sub New()
        MyBase.New(Title, New PlainColumn() {
            New PlainColumn("", "KamokuName1", 2.0!), New PlainColumn("", "KamokuName2", 1.5!),
            New PlainColumn("科目", "KamokuName3", 2.0!), New PlainColumn("金額", "Kingaku", 1.5!, "#,##0")})
    End Sub

    ''' <summary>The title in row 1, above the header cells the twin writes (B4, I3, I4, K4) and its lines (row 6 on)</summary>
    Public Sub Lay(ByVal book As ExcelCreator.XlsCreator) Implements ExcelForm.Lay
        book.Cell("D1").Value = Title
    End Sub

    Protected Overrides Function DetailTable(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiCfKeisanshoOutputResultData).KeisanshoOutputMeisaiDs.C_ZaiCfKeisanshoOutputMeisai
    End Function

    Protected Overrides Function HeaderLine(ByVal customize As Object) As String
        With CType(customize, ZaiCfKeisanshoOutputResultData).KeisanshoOutputHeaderDs.C_ZaiCfKeisanshoOutputHeader(0)
            Return EraDate("自", .FromKeisanKikanGGG, .FromKeisanKikanYY, .FromKeisanKikanMM, .FromKeisanKikanDD) & "  " &
                EraDate("至", .ToKeisanKikanGGG, .ToKeisanKikanYY, .ToKeisanKikanMM, .ToKeisanKikanDD) & "  単位 " & .Tanni
        End With
    End Function

End Class
