Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary>
''' Written for this build: the workbook template ZaiMsKakuchoHojoOutputEdit, which ZaiMsKakuchoHojoXlsOutputEdit opens
''' (Report.FormOpen) and fills, and which no part holds (as 050's ZaiCfBunsekiHyoOutputEdit): a sheet per statement by
''' the names the edit selects (GetOutputSheetName, trailing spaces kept), each with its title and, above the edit's start
''' row (the account's header row, which with the detail rows under it the edit copies for each account and sub-account
''' and deletes at the end), the captions of the columns the edit writes, in the words of the data's column names.
''' </summary>
Public Class ZaiMsKakuchoHojoOutputEdit
    Implements ExcelForm

    ''' <summary>Each sheet: its name, then cell:caption of its captions (above the edit's start row, StartIndexUchiwakesho)</summary>
    Private Shared ReadOnly Layouts As String()() = {
        New String() {"預貯金等の内訳書", "G5:金融機関名・支店名", "I5:種類", "K5:口座番号", "M5:摘要"},
        New String() {"受取手形の内訳書 ", "G5:支払銀行名・支店名"},
        New String() {"売掛金（未収入金）の内訳書", "G5:相手先所在地", "I5:摘要"},
        New String() {"仮払金（前渡金）の内訳書", "G5:相手先所在地", "I5:関係"},
        New String() {"貸付金及び受取利息の内訳書", "G5:関係", "I5:所在地"},
        New String() {"棚卸資産の内訳書", "G5:摘要"},
        New String() {"有価証券の内訳書", "G5:区分", "I5:摘要"},
        New String() {"支払手形の内訳書", "G5:支払銀行名・支店名"},
        New String() {"買掛金（未払金・未払費用）の内訳書 ", "G5:相手先所在地", "I5:摘要"},
        New String() {"仮受金（前受金・預り金）の内訳書", "G5:相手先所在地", "I5:関係"},
        New String() {"借入金及び支払利子の内訳書", "G5:関係", "I5:所在地"},
        New String() {"地代家賃等の内訳書 ", "G5:物件の所在地", "I5:支払対象期間", "G6:貸主の名称・所在地", "I6:摘要"}}

    Public Sub Lay(ByVal book As ExcelCreator.XlsCreator) Implements ExcelForm.Lay
        For i As Integer = 0 To Layouts.Length - 1
            If i = 0 Then
                book.SheetName = Layouts(i)(0)
            Else
                book.SheetNo = book.AddSheet(Layouts(i)(0))
            End If
            book.Cell("A1").Value = Layouts(i)(0).Trim()
            book.Cell("B5").Value = "コード"
            book.Cell("D5").Value = "科目・補助科目名"
            For Each caption As String In Layouts(i).Skip(1)
                book.Cell(caption.Split(":"c)(0)).Value = caption.Split(":"c)(1)
            Next
        Next
        book.SheetNo = 0
    End Sub

End Class
