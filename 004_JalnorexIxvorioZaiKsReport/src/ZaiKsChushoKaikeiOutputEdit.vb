Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 中小会計要領チェックリスト (09-33's print screen, frmZaiKsChushoKaikeiYoryoCheckListOutput: report list
''' "KsChushoKaikei" with a ZaiKsChushoKaikeiOutputResultData). No part held it; written from its caller, as its sibling
''' list edits (ZaiMsKanjoKamokuOutputEdit): one page per form the data asks for (CheckListOutkbn: the checklist,
''' DouishoOutkbn: the guarantee-fee consent form), each with the client, its fiscal year, the submission date and the
''' tax accountant and office the logic gives.
''' </summary>
Public Class ZaiKsChushoKaikeiOutputEdit
    Inherits ZaiFwAREditBase

    Private WithEvents Detail As New Detail() With {.Name = "Detail", .Height = 3.0!, .NewPage = NewPage.Before}
    Private ReadOnly Title As New Label() With {.Name = "lblTitle", .Left = 0.5!, .Top = 0!, .Width = 6.0!, .Height = 0.35!}
    ' (name, caption) of each line; the value box of each stands right of its caption.
    Private Shared ReadOnly Lines As String(,) = {
        {"KomonsakiName", "会社名"}, {"DaihyoshaName", "代表者"}, {"JigyoNendo", "事業年度"}, {"Teishutsu", "提出日"},
        {"ZeirishiName", "税理士"}, {"ZeirishiNumber", "税理士登録番号"}, {"ZeirishiHojinNumber", "税理士法人番号"},
        {"JimushoName", "事務所"}, {"ZeirishiTel", "電話番号"}, {"ShozokuZeirishikai", "所属税理士会"}}
    Private ReadOnly Boxes As New Dictionary(Of String, TextBox)()
    Private m_Titles As New List(Of String)()

    Public Sub New()
        MyBase.New()
        Detail.Controls.Add(Title)
        For i As Integer = 0 To Lines.GetLength(0) - 1
            Dim top As Single = 0.5! + i * 0.25!
            Detail.Controls.Add(New Label() With {.Name = "lbl" & Lines(i, 0), .Text = Lines(i, 1), .Left = 0!, .Top = top, .Width = 1.4!, .Height = 0.2!})
            Boxes(Lines(i, 0)) = New TextBox() With {.Name = Lines(i, 0), .Left = 1.5!, .Top = top, .Width = 5.0!, .Height = 0.2!}
            Detail.Controls.Add(Boxes(Lines(i, 0)))
        Next
        Sections.Add(Detail)
    End Sub

    Private Sub ZaiKsChushoKaikeiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        Dim data As ZaiKsChushoKaikeiOutputResultData = CType(OutputInfo.Customize, ZaiKsChushoKaikeiOutputResultData)
        If data.CheckListOutkbn Then m_Titles.Add("中小企業の会計に関する基本要領の適用に関するチェックリスト")
        If data.DouishoOutkbn Then m_Titles.Add("保証料割引制度の利用に関する確認・同意書")
        DataSource = m_Titles.Select(Function(t) data).ToList()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        Dim d As ZaiKsChushoKaikeiOutputResultData = CType(OutputInfo.Customize, ZaiKsChushoKaikeiOutputResultData)
        Title.Text = m_Titles(0)
        m_Titles.RemoveAt(0)
        Boxes("KomonsakiName").Text = UserContext.Komonsaki.Name
        Boxes("DaihyoshaName").Text = d.DaihyoshaName
        Boxes("JigyoNendo").Text = String.Format("自 {0}{1,2}年{2,2}月{3,2}日　至 {4}{5,2}年{6,2}月{7,2}日", d.FromJigyoNendoEra, d.FromJigyoNendoYear, d.FromJigyoNendoMonth, d.FromJigyoNendoDay,
                                                 d.ToJigyoNendoEra, d.ToJigyoNendoYear, d.ToJigyoNendoMonth, d.ToJigyoNendoDay)
        Boxes("Teishutsu").Text = String.Format("{0}{1,2}年{2,2}月{3,2}日", d.TeishutsuEra, d.TeishutsuYear, d.TeishutsuMonth, d.TeishutsuDay)
        Boxes("ZeirishiName").Text = d.ZeirishiName
        Boxes("ZeirishiNumber").Text = d.ZeirishiNumber
        Boxes("ZeirishiHojinNumber").Text = d.ZeirishiHojinNumber
        Boxes("JimushoName").Text = If(d.JimushoName, "").Replace(ControlChars.CrLf, "　")
        Boxes("ZeirishiTel").Text = String.Join("-", New String() {d.ZeirishiTel1, d.ZeirishiTel2, d.ZeirishiTel3}.Where(Function(t) Not String.IsNullOrEmpty(t)))
        Boxes("ShozokuZeirishikai").Text = d.ShozokuZeirishikai
    End Sub

End Class
