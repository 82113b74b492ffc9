' ActiveReports section report that prints the profit-and-loss detail of work-in-progress projects
' for one month and one output kind. ReportStart picks the unfinished or finished header and
' detail sets by OutputTargetKbn, then binds a list of detail rows ordered by that month's header
' rows. Groups on BumonNaibuID and Renban give each header row its own block. PageHeader and
' GroupHeader2 find the header row that matches the current detail fields through
' CurrentHeaderRow, and Detail formats each line. ReportEnd drops the references that ReportStart
' set.
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' 仕掛プロジェクト損益計算明細表（1か月・1出力対象区分分）の帳票編集クラスです。
''' ZaiPjSonnekiOutputEditControl が月と出力対象区分ごとに作り、OutputInfo の
''' ZaiPjSonnekiOutputResultData（FromTsukisu が対象月、OutputTargetKbn が 0:未成 1:完成）を読みます。
''' 1ページは見出し行 C_ZaiPjSonnekiOutputHeader の1行（部門・連番ごとに最大5列のプロジェクト）で、
''' 明細は同じ月・部門・連番の C_ZaiPjSonnekiOutputMeisai の行です。
''' </summary>
Public Class ZaiPjSonnekiOutputEdit
    Inherits Fw.Report.ZaiFwAREditBase

#Region "フォーム宣言"

    ''' <summary>
    ''' Declared WithEvents so the Format handlers below can attach through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter

#End Region

#Region "フィールド宣言"

    '出力対象区分
    Private Const Misei As Integer = 0

    '列数
    Private Const ColumnCount As Integer = 5

    ''' <summary>
    ''' Set in ReportStart from OutputInfo.Customize, and released in ReportEnd.
    ''' </summary>
    Private customInfo As ZaiPjSonnekiOutputResultData
    ''' <summary>
    ''' Header set for the chosen output kind, kept so CurrentHeaderRow can look up the heading
    ''' while pages are formatted.
    ''' </summary>
    Private headerDs As CZaiPjSonnekiOutputHeaderData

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
    Private Sub ZaiPjSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.ReportStart

        'カスタム情報を取得する
        customInfo = CType(OutputInfo.Customize, ZaiPjSonnekiOutputResultData)

        '出力対象区分の見出し・明細
        Dim meisaiDs As CZaiPjSonnekiOutputMeisaiData
        ' Any OutputTargetKbn other than Misei (0) selects the finished sets.
        If customInfo.OutputTargetKbn = Misei Then
            headerDs = customInfo.MiseiSonnekiOutputHeaderDs
            meisaiDs = customInfo.MiseiSonnekiOutputMeisaiDs
        Else
            headerDs = customInfo.KanseiSonnekiOutputHeaderDs
            meisaiDs = customInfo.KanseiSonnekiOutputMeisaiDs
        End If

        '見出し行の順に、その部門・連番の明細を並べる（明細は作成順）
        Dim rows As New List(Of DataRow)
        ' Detail rows are gathered one header row at a time, so the bound order follows the header
        ' order and rows of one department and Renban stay together, as the groups need. Detail
        ' rows of the month that have no header row are never bound.
        For Each headerRow As DataRow In headerDs.C_ZaiPjSonnekiOutputHeader.Select(String.Format("Tsukisu = {0}", customInfo.FromTsukisu))
            rows.AddRange(meisaiDs.C_ZaiPjSonnekiOutputMeisai.Select(String.Format("Tsukisu = {0} AND BumonNaibuID = {1} AND Renban = {2}", _
                customInfo.FromTsukisu, headerRow("BumonNaibuID"), headerRow("Renban"))))
        Next

        'データソースをコネクトする
        DataSource = rows

        '金額の書式（マイナス記号は出力様式に従う）
        For col As Integer = 1 To ColumnCount
            ' Both amount controls in each of the five columns get the same pattern once, before
            ' any line is formatted.
            HasseiKin(col).OutputFormat = GetOutputFormat("#,##0")
            RuikeiKin(col).OutputFormat = GetOutputFormat("#,##0")
        Next

        '頁の設定
        Me.Page.SummaryRunning = SectionReportModel.SummaryRunning.All
        Me.Page.SummaryType = SectionReportModel.SummaryType.PageCount

        JustifyFieldInit(PageHeader)

    End Sub

    ''' <summary>
    ''' データ関連付け初期化
    ''' </summary>
    Private Sub ZaiPjSonnekiOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.DataInitialize

        ' 部門が変わるごと、部門内の連番（5列の組）が変わるごとに改頁する
        GroupHeader1.DataField = "BumonNaibuID"
        ' The Renban group nests inside the BumonNaibuID group, so a new Renban under the same
        ' department also starts a new group.
        GroupHeader2.DataField = "Renban"

        KamokuCode.DataField = "KamokuCode"
        For col As Integer = 1 To ColumnCount
            HasseiKin(col).DataField = "HasseiKin" & col
            RuikeiKin(col).DataField = "RuikeiKin" & col
        Next

    End Sub

#End Region

#Region "PageHeaderイベント"

    ''' <summary>
    ''' PageHeaderフォーマットイベント
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format

        ' Base page-header formatting runs before this report sets its own fields.
        MyBase.PageHeaderFormat(sender, e)

        '顧問先
        KomonsakiID.Value = MyClass.UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = MyClass.UserContext.Komonsaki.Name

        '帳票名を出力
        Title.Value = customInfo.Title

        ' With no matching header row, only the client and title are set, and the period, month
        ' and unit fields are left as they were.
        Dim headerRow As DataRow = CurrentHeaderRow()
        If headerRow Is Nothing Then
            Exit Sub
        End If

        '事業年度・提出月・単位
        FromJigyoNendoGGG.Value = headerRow("FromJigyoNendoGGG")
        ' Years go through NInt and then ReplaceGannen, while era, month and day are printed as
        ' stored.
        FromJigyoNendoYY.Value = ReplaceGannen(NullReplace.NInt(headerRow("FromJigyoNendoYY")))
        FromJigyoNendoMM.Value = headerRow("FromJigyoNendoMM")
        FromJigyoNendoDD.Value = headerRow("FromJigyoNendoDD")
        ToJigyoNendoGGG.Value = headerRow("ToJigyoNendoGGG")
        ToJigyoNendoYY.Value = ReplaceGannen(NullReplace.NInt(headerRow("ToJigyoNendoYY")))
        ToJigyoNendoMM.Value = headerRow("ToJigyoNendoMM")
        ToJigyoNendoDD.Value = headerRow("ToJigyoNendoDD")
        TeishutsuGengo.Value = headerRow("TeishutsuGengo")
        TeishutsuNen.Value = ReplaceGannen(NullReplace.NInt(headerRow("TeishutsuNen")))
        TeishutsuTsuki.Value = headerRow("TeishutsuTsuki")
        Tanni.Value = headerRow("Tanni")

    End Sub

#End Region

#Region "GroupHeaderイベント"

    ''' <summary>
    ''' 列見出し（プロジェクトコード・名称）
    ''' </summary>
    Private Sub GroupHeader2_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format

        Dim headerRow As DataRow = CurrentHeaderRow()
        For col As Integer = 1 To ColumnCount
            ' The PjName column's presence is checked before PjCode is read as well. Missing
            ' columns, or no matching header row, blank the rest of the five columns.
            If headerRow Is Nothing OrElse Not headerRow.Table.Columns.Contains("PjName" & col) Then
                PjCode(col).Value = String.Empty
                PjName(col).Value = String.Empty
            Else
                PjCode(col).Value = headerRow("PjCode" & col)
                PjName(col).Value = headerRow("PjName" & col)
            End If
        Next

    End Sub

#End Region

#Region "Detailイベント"

    ''' <summary>
    ''' Detailフォーマットイベント
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        MyBase.DetailFormat(sender, e)

        '科目名は括弧で囲む
        KamokuName.Value = NullReplace.NStr(Me.Fields("Kakko1").Value) & NullReplace.NStr(Me.Fields("KamokuName").Value) & NullReplace.NStr(Me.Fields("Kakko2").Value)

        '金額は数値にして書式を当てる（空欄は空欄のまま）
        For col As Integer = 1 To ColumnCount
            ' ToKingaku returns a Decimal for numeric text so the OutputFormat from ReportStart
            ' applies. For example, "-1500" becomes -1500 and prints with the #,##0 pattern, while
            ' DBNull prints blank.
            HasseiKin(col).Value = ToKingaku(Me.Fields("HasseiKin" & col).Value)
            RuikeiKin(col).Value = ToKingaku(Me.Fields("RuikeiKin" & col).Value)
        Next

        '下線区分
        Line1.Visible = NullReplace.NStr(Me.Fields("KasenKbn").Value).Equals("1")

    End Sub

#End Region

#Region "終了処理"

    ''' <summary>
    ''' 終了処理
    ''' </summary>
    Private Sub ZaiPjSonnekiOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyClass.ReportEnd

        ' Cleared so the result data and header set are not held after the run.
        customInfo = Nothing
        headerDs = Nothing

    End Sub

#End Region

#Region "内部処理"

    ''' <summary>
    ''' 今の明細行（月・部門・連番）の見出し行
    ''' </summary>
    Private Function CurrentHeaderRow() As DataRow

        ' When Fields holds no Renban field, there is nothing to match, and Nothing is returned
        ' instead of building a filter.
        If Not Me.Fields.Contains("Renban") Then
            Return Nothing
        End If
        ' The filter uses the current field values. If several header rows share month, department
        ' and Renban, the first one is used.
        Dim found As DataRow() = headerDs.C_ZaiPjSonnekiOutputHeader.Select(String.Format("Tsukisu = {0} AND BumonNaibuID = {1} AND Renban = {2}", _
            customInfo.FromTsukisu, Me.Fields("BumonNaibuID").Value, Me.Fields("Renban").Value))
        If found.Length = 0 Then
            Return Nothing
        End If
        Return found(0)

    End Function

    ''' <summary>
    ''' 金額の文字を数値にする（数値でなければそのまま）
    ''' </summary>
    Private Shared Function ToKingaku(ByVal value As Object) As Object

        Dim kingaku As Decimal
        ' Nothing and DBNull become an empty string; other values are parsed with Decimal.TryParse
        ' under the current culture.
        If value Is Nothing OrElse TypeOf value Is DBNull Then
            Return String.Empty
        End If
        If Decimal.TryParse(Convert.ToString(value), kingaku) Then
            Return kingaku
        End If
        Return value

    End Function

#End Region

End Class
