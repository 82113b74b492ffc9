Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' Written for this build: the workbook template ZaiCfBunsekiHyoOutputEdit, which ZaiCfBunsekiHyoXlsOutputEdit opens
''' (report.FormOpen) and fills, and which no part holds: its two sheets by the names the edit selects, and on each row
''' the edit fills, the caption of what it writes there, in the words of the edit's and its logic's comments (the
''' figures of 081 ZaiCfBunsekiHyoXlsOutputCreateLogic, in thousands of yen; the cash-flow sections as the seeded
''' cash-flow items name them). The ratio rows, whose cells the edit only formats, stay empty.
''' </summary>
Public Class ZaiCfBunsekiHyoOutputEdit
    Implements ExcelForm

    ''' <summary>The analysis sheet: row and caption of each row the edit writes (column B, left of the periods' columns)</summary>
    Private Shared ReadOnly BunsekiHyo As String() = {
        "46:（千円）", "48:営業活動によるキャッシュ・フロー", "49:純売上高", "52:純損益", "53:純損益、減価償却費", "56:純損益",
        "57:営業活動によるキャッシュ・フロー", "60:減価償却費", "61:営業活動によるキャッシュ・フロー", "64:営業活動によるキャッシュ・フロー",
        "65:流動負債残高", "68:営業活動によるキャッシュ・フロー", "69:長期借入金（社債含む）",
        "72:営業活動によるキャッシュ・フロー、支払利息、税金", "73:支払利息"}

    ''' <summary>The totals sheet: row and caption of each row the edit writes (column B)</summary>
    Private Shared ReadOnly GokeiHyo As String() = {
        "33:（千円）", "34:営業活動によるキャッシュ・フロー", "39:投資活動によるキャッシュ・フロー", "44:財務活動によるキャッシュ・フロー",
        "49:現金及び現金同等物の増減額", "54:現金及び現金同等物の期首残高"}

    Public Sub Lay(ByVal book As ExcelCreator.XlsCreator) Implements ExcelForm.Lay
        book.SheetName = "３期キャッシュ・フロー分析表"
        Caption(book, BunsekiHyo)
        book.SheetNo = book.AddSheet("３期キャッシュ・フロー合計表")
        Caption(book, GokeiHyo)
        book.SheetNo = 0
    End Sub

    Private Shared Sub Caption(ByVal book As ExcelCreator.XlsCreator, ByVal rows As String())
        book.Cell("A1").Value = book.SheetName
        For Each row As String In rows
            book.Cell("B" & row.Split(":"c)(0)).Value = row.Split(":"c)(1)
        Next
    End Sub

End Class
