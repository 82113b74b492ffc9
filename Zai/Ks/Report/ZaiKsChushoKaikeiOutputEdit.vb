Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 中小会計要領チェックリスト (09-33's print screen, frmZaiKsChushoKaikeiYoryoCheckListOutput: report list
''' "KsChushoKaikei" with a ZaiKsChushoKaikeiOutputResultData, output Excel, the screen's one choice). No part held it;
''' written from its caller, in the way of the workbook edits (050 ZaiCfBunsekiHyoXlsOutputEdit): a sheet per form the
''' data asks for (CheckListOutkbn: the checklist, DouishoOutkbn: the guarantee-fee consent form), titled in A1, each
''' with the client, its representative, its fiscal year, the submission date and the tax accountant and office the
''' logic gives, a caption in column A and its value in column B.
''' </summary>
Public Class ZaiKsChushoKaikeiOutputEdit
    Inherits ZaiFwEditBase

    ''' <summary>The book the edit opens: it lays no template, the sheets are the forms'</summary>
    Const Form As String = "ZaiKsChushoKaikeiOutputEdit"
    ''' <summary>The caption of each line, from row 3 down</summary>
    Private Shared ReadOnly Lines As String() = {"会社名", "代表者", "事業年度", "提出日", "税理士", "税理士登録番号", "税理士法人番号", "事務所", "電話番号", "所属税理士会"}

    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Dim d As ZaiKsChushoKaikeiOutputResultData = CType(info.Customize, ZaiKsChushoKaikeiOutputResultData)
        Dim titles As New List(Of String)()
        If d.CheckListOutkbn Then titles.Add("中小企業の会計に関する基本要領の適用に関するチェックリスト")
        If d.DouishoOutkbn Then titles.Add("保証料割引制度の利用に関する確認・同意書")
        Dim values As String() = {UserContext.Komonsaki.Name, d.DaihyoshaName,
            String.Format("自 {0}{1,2}年{2,2}月{3,2}日　至 {4}{5,2}年{6,2}月{7,2}日", d.FromJigyoNendoEra, d.FromJigyoNendoYear, d.FromJigyoNendoMonth, d.FromJigyoNendoDay,
                          d.ToJigyoNendoEra, d.ToJigyoNendoYear, d.ToJigyoNendoMonth, d.ToJigyoNendoDay),
            String.Format("{0}{1,2}年{2,2}月{3,2}日", d.TeishutsuEra, d.TeishutsuYear, d.TeishutsuMonth, d.TeishutsuDay),
            d.ZeirishiName, d.ZeirishiNumber, d.ZeirishiHojinNumber, If(d.JimushoName, "").Replace(ControlChars.CrLf, "　"),
            String.Join("-", New String() {d.ZeirishiTel1, d.ZeirishiTel2, d.ZeirishiTel3}.Where(Function(t) Not String.IsNullOrEmpty(t))),
            d.ShozokuZeirishikai}

        report.FormOpen(Form, True)
        Dim book As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        For i As Integer = 0 To titles.Count - 1
            If i = 0 Then
                book.SheetName = titles(i)
            Else
                book.SheetNo = book.AddSheet(titles(i))
            End If
            book.Cell("A1").Value = titles(i)
            For j As Integer = 0 To Lines.Length - 1
                book.Cell("A" & (j + 3)).Value = Lines(j)
                book.Cell("B" & (j + 3)).Value = values(j)
            Next
        Next
        book.SheetNo = 0
    End Sub

End Class
