' Prints one month of the budget management table from the result data in OutputInfo.Customize.
' ReportStart must run first: it fixes headerRow, sets the month's detail rows, sorted by
' YosanKanriKbn then Renban, as DataSource, and sets the number formats. DataInitialize links the
' amount and ratio boxes to the columns of the same name. PageHeader_Format fills the client,
' title, period dates and headcounts from headerRow. Detail_Format builds the account label,
' breaks pages between sections and draws the underline, and ReportEnd drops the references.
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' 予算管理表（1か月分）の帳票編集クラスです。
''' ZaiKaYosanKanriOutputEditControl が明細のある月ごとに作り、OutputInfo の
''' ZaiKaYosanKanriOutputResultData の HairetsuNumber 番目の見出し・明細を出力します。
''' </summary>
Public Class ZaiKaYosanKanriOutputEdit
    Inherits Fw.Report.ZaiFwAREditBase

#Region "フォーム宣言"

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

#End Region

#Region "フィールド宣言"

    ''' <summary>
    ''' Set in ReportStart from OutputInfo.Customize, and released in ReportEnd.
    ''' </summary>
    Private customInfo As ZaiKaYosanKanriOutputResultData
    ''' <summary>
    ''' Row 0 of the chosen month's header table; PageHeader_Format reads every header value from it
    ''' by column name.
    ''' </summary>
    Private headerRow As CZaiYosanKanriOutputHeaderData.C_ZaiYosanKanriOutputHeaderRow
    ''' <summary>前の明細の予算管理区分（0 損益計算書、1 製造原価報告書）</summary>
    Private yosanKanriKbn As Object

    ''' <summary>金額の項目（DataField と同じ名前）</summary>
    Private ReadOnly kingakuFields As String() = {"ZengetsuRuikei", "TogetsuHassei", "TogetsuRuikei", "HeikinHasseiGaku", "HitoriHeikinTogetsu", "HitoriHeikinRuikei", "TogetsuYosan", "RuikeiYosan", "NenkanYosan"}
    ''' <summary>率の項目（DataField と同じ名前）</summary>
    Private ReadOnly ritsuFields As String() = {"UriageWariai", "TogetsuShokaritsu", "RuikeiShokaritsu", "NenkanShokaritsu"}

#End Region

#Region "初期処理"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    ''' <summary>
    ''' 全体初期処理
    ''' </summary>
    Private Sub ZaiKaYosanKanriOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.ReportStart

        'カスタム情報を取得する
        customInfo = CType(OutputInfo.Customize, ZaiKaYosanKanriOutputResultData)

        ' HairetsuNumber picks the month's header and detail pair; only the first header row is read.
        headerRow = customInfo.YosanKanriOutputHeaderDs(customInfo.HairetsuNumber).C_ZaiYosanKanriOutputHeader(0)

        'データソースをコネクトする（損益計算書、製造原価報告書の部ごとに行番号順）
        DataSource = customInfo.YosanKanriOutputMeisaiData(customInfo.HairetsuNumber).C_ZaiYosanKanriOutputMeisai.Select("", "YosanKanriKbn, Renban")

        '書式（マイナス記号は出力様式に従う）
        For Each name As String In kingakuFields
            ' Each name must be a TextBox in Detail; amounts get a whole-number pattern with
            ' thousands separators, ratios the same pattern with two decimals.
            DirectCast(Detail.Controls(name), TextBox).OutputFormat = GetOutputFormat("#,##0")
        Next
        For Each name As String In ritsuFields
            DirectCast(Detail.Controls(name), TextBox).OutputFormat = GetOutputFormat("#,##0.00")
        Next

        '頁の設定
        Me.Page.SummaryRunning = SectionReportModel.SummaryRunning.All
        Me.Page.SummaryType = SectionReportModel.SummaryType.PageCount

        JustifyFieldInit(PageHeader)

    End Sub

    ''' <summary>
    ''' データ関連付け初期化
    ''' </summary>
    Private Sub ZaiKaYosanKanriOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.DataInitialize

        For Each name As String In kingakuFields
            ' Binding each box to the column of the same name lets the report fill it from the
            ' DataRow array set as DataSource.
            Detail.Controls(name).DataField = name
        Next
        For Each name As String In ritsuFields
            Detail.Controls(name).DataField = name
        Next

    End Sub

#End Region

#Region "PageHeaderイベント"

    ''' <summary>
    ''' PageHeaderフォーマットイベント
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        MyBase.PageHeaderFormat(sender, e)

        '顧問先
        KomonsakiID.Value = MyClass.UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = MyClass.UserContext.Komonsaki.Name

        '帳票名（ロジック(047)の ShoTitle は製造原価報告書の表題：そのページの部の表題、損益の部は損益計算書）
        Title.Value = If(NullReplace.NInt(Me.Fields("YosanKanriKbn").Value) = 1, headerRow("ShoTitle"), "損益計算書")

        '事業年度・決算年月・単位
        FromJigyoNendoGGG.Value = headerRow("FromJigyoNendoGGG")
        ' Only the year values go through NInt and ReplaceGannen; era, month, day and unit are
        ' copied as stored.
        FromJigyoNendoYY.Value = ReplaceGannen(NullReplace.NInt(headerRow("FromJigyoNendoYY")))
        FromJigyoNendoMM.Value = headerRow("FromJigyoNendoMM")
        FromJigyoNendoDD.Value = headerRow("FromJigyoNendoDD")
        ToJigyoNendoGGG.Value = headerRow("ToJigyoNendoGGG")
        ToJigyoNendoYY.Value = ReplaceGannen(NullReplace.NInt(headerRow("ToJigyoNendoYY")))
        ToJigyoNendoMM.Value = headerRow("ToJigyoNendoMM")
        ToJigyoNendoDD.Value = headerRow("ToJigyoNendoDD")
        ' The settlement date carries only era, year and month, so there is no day box to fill.
        KessanDateGGG.Value = headerRow("KessanDateGGG")
        KessanDateYY.Value = ReplaceGannen(NullReplace.NInt(headerRow("KessanDateYY")))
        KessanDateMM.Value = headerRow("KessanDateMM")
        Tanni.Value = headerRow("Tanni")

        '人数
        SetNinzu(TogetsuEigyoNinzu, NullReplace.NDec(headerRow("TogetsuEigyoNinzu")))
        ' Headcounts, including the two-decimal cumulative averages, are read as Decimal and
        ' passed with their target box to SetNinzu.
        SetNinzu(TogetsuSeizoNinzu, NullReplace.NDec(headerRow("TogetsuSeizoNinzu")))
        SetNinzu(RuikeiEigyoNinzu, NullReplace.NDec(headerRow("RuikeiEigyoNinzu")))
        SetNinzu(RuikeiSeizoNinzu, NullReplace.NDec(headerRow("RuikeiSeizoNinzu")))

    End Sub

#End Region

#Region "Detailイベント"

    ''' <summary>
    ''' Detailフォーマットイベント
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        MyBase.DetailFormat(sender, e)

        '部の変わる明細（製造原価の部の初め）は新しいページから
        Dim kbn As Object = Me.Fields("YosanKanriKbn").Value
        ' The first detail sees Nothing and never breaks. After that, a change of YosanKanriKbn,
        ' compared by value, starts a new page. Because the rows are sorted by YosanKanriKbn,
        ' kinds 0, 0, 1 give one break, before the third row.
        Detail.NewPage = If(yosanKanriKbn IsNot Nothing AndAlso Not Object.Equals(kbn, yosanKanriKbn), SectionReportModel.NewPage.Before, SectionReportModel.NewPage.None)
        ' Kept for the next Detail_Format call, so this must run after the comparison above.
        yosanKanriKbn = kbn

        '科目名は括弧で囲む
        KamokuName.Value = NullReplace.NStr(Me.Fields("Kakko1").Value) & NullReplace.NStr(Me.Fields("KamokuName").Value) & NullReplace.NStr(Me.Fields("Kakko2").Value)

        '率は数値にする（文字で来た場合）
        For Each name As String In ritsuFields
            Dim ritsu As Decimal
            Dim box As TextBox = DirectCast(Detail.Controls(name), TextBox)
            ' Ratios that arrive as strings are parsed with the current culture so the numeric
            ' format applies; numbers and unparseable strings are left unchanged.
            If TypeOf box.Value Is String AndAlso Decimal.TryParse(CStr(box.Value), ritsu) Then
                box.Value = ritsu
            End If
        Next

        '下線区分
        Line1.Visible = NullReplace.NStr(Me.Fields("KasenKbn").Value).Equals("1")

    End Sub

#End Region

#Region "終了処理"

    ''' <summary>
    ''' 終了処理
    ''' </summary>
    Private Sub ZaiKaYosanKanriOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.ReportEnd

        ' Released so the report does not keep the month's data sets after it ends.
        customInfo = Nothing
        headerRow = Nothing

    End Sub

#End Region

End Class
