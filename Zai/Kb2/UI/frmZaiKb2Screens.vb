' Eight screens on frmZaiKb2GraphBase, each giving its data type, its report edit class, a Fill
' that builds a header table and line tables, and a Draw that turns those tables into chart
' categories and series. Most Fill methods copy SonnekiMonths or TaishakuMonth lines through
' CopyRows. 業績推移図, 比較Ｚチャート and 三期月別図表 instead lay out one month per Kingaku column, with
' CalendarMonths giving the header months, and 比較損益分岐点図 adds figures from account balances and
' fixed-cost ratios. Draw reads only the column names that Fill and CopyRows write, so a column
' renamed on one side must be renamed on the other.
Imports Jalnorex.Ixvorio.Zai.Kb.Data

' The eight graph screens. Each fills its data set's tables from the two-period statements' lines (each target column
' from the source column of the same meaning: 当期 = Toki, 前期 = Zen/Zennen, 構成比 = Koseihi, 前期比 = Hiritsu,
' 増減 = Zogen) and draws it. Columns of earlier periods (前々期 and before), which no two-period line holds, stay empty.

''' <summary>比較損益分岐点図: 損益の行の、当月・累計の当期と前期、前期比。前期と当期のグラフを並べます(帳票はグラフを名前で読みます)</summary>
Public Class frmZaiKb2HikakuSonnekiBunkiten
    Inherits frmZaiKb2GraphBase

    ''' <summary>
    ''' Prior-period chart on the left; uclGraph becomes the current-period chart on the right, and
    ''' GraphParts returns both.
    ''' </summary>
    Friend uclZenki As ZaiKb2Chart

    Public Sub New()
        MyBase.New("比較損益分岐点図")
        Me.Name = "frmZaiKb2HikakuSonnekiBunkiten"
        ' The report finds each chart image by these names, so they must match the names the edit
        ' class looks up.
        uclGraph.Name = "uclZaiKb2HikakuSonnekiBunkitenToki"
        uclGraph.Bounds = New Rectangle(500, 48, 476, 560)
        uclZenki = New ZaiKb2Chart() With {.Name = "uclZaiKb2HikakuSonnekiBunkitenZenki", .Bounds = New Rectangle(16, 48, 476, 560)}
        Me.Controls.Add(uclZenki)
    End Sub

    Protected Overrides Function GraphParts() As IEnumerable(Of Control)
        Return New Control() {uclZenki, uclGraph}
    End Function

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2HikakuSonnekiBunkitenData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbHikakuSonnekiBunkitenOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2HikakuSonnekiBunkitenData = DirectCast(data, ZaiKb2HikakuSonnekiBunkitenData)
        ' New header and data sets on every Fill, so the tables start empty.
        d.Header = New CZaiKb2HikakuSonnekiBunkitenHeaderData()
        d.Data = New CZaiKb2HikakuSonnekiBunkitenData()
        Dim header = d.Header.C_ZaiKb2HikakuSonnekiBunkitenHeader.NewC_ZaiKb2HikakuSonnekiBunkitenHeaderRow()
        header.HyojiJigyoNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        header.ShiteiTsukisu = tsukisu
        header.HyojiHeaderZenki = "前期"
        header.HyojiHeaderToki = "当期"
        ' The summary figures the report prints as amounts: the sales line's (the first line) current and prior amounts
        ' and growth of the month, of the cumulative and of the year end (its cumulative); the marginal-profit and
        ' fixed-cost figures below; the year end's other changes, which no two-period line holds, are 0.
        For Each column As DataColumn In d.Header.C_ZaiKb2HikakuSonnekiBunkitenHeader.Columns
            ' Every string Com column not ending in Text starts as "0"; the sales and break-even
            ' figures overwrite theirs below, and the "0" also lets CDec read sales as 0 when no
            ' sales line exists.
            If column.ColumnName.StartsWith("Com") AndAlso Not column.ColumnName.EndsWith("Text") AndAlso column.DataType Is GetType(String) Then header(column) = "0"
        Next
        Dim months As List(Of DataTable) = SonnekiMonths(tsukisu, tsukisu, kessanShiwake)
        ' Only the first line of the first month table is taken as sales; with no month or no
        ' line, the sales figures stay "0".
        If months.Count > 0 AndAlso months(0).Rows.Count > 0 Then
            Dim sales As DataRow = months(0).Rows(0)
            ' Each pair is {header column, line column}; the year-end figures reuse the cumulative
            ' columns, so Kessan and Ruikei sales are the same amounts.
            For Each pair As String() In {({"ComTogetsuUriage", "TogetsuTokiKingaku"}), ({"ComZenkiKingakuUriage", "TogetsuZenKingaku"}), ({"ComUriageNobiRitsu", "TogetsuHiritsu"}),
                                          ({"ComRuikeiUriage", "RuikeiTokiKingaku"}), ({"ComRuikeiZenkiKingakuUriage", "RuikeiZenKingaku"}), ({"ComRuikeiUriageNobiRitsu", "RuikeiHiritsu"}),
                                          ({"ComKessanTokiUriage", "RuikeiTokiKingaku"}), ({"ComKessanZenkiUriage", "RuikeiZenKingaku"}), ({"ComKessanUriageNobiRitsu", "RuikeiHiritsu"})}
                ' DBNull keeps the "0"; other values are converted to the header column's own
                ' type.
                If Not IsDBNull(sales(pair(1))) Then header(pair(0)) = Convert.ChangeType(sales(pair(1)), header.Table.Columns(pair(0)).DataType)
            Next
        End If
        ' 限界利益・固定費・差引 of the month, of the cumulative and of the year end (its cumulative): the expenses' (P/L
        ' accounts of the debit side) balances split into the fixed part (balance × the account's ratio of 06's
        ' 固定費比率入力) and the variable part, as 026 reads them (GetKamokuZandakaAndKoteihiInfo); 限界利益 = sales less
        ' the variable part, 差引 = 限界利益 less the fixed part.
        Dim expenses = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaLogicGW().GetKamokuZandakaAndKoteihiInfo(Me.UserContext, 1).C_ZaiKamokuZandakaAndKoteihi.Select("BSPLKbn = 'P' AND KariKashiKbn = '0'")
        ' Each triple is {header prefix, sales prefix, balance prefix}: Togetsu reads Koteihi and
        ' Hendohi with the month number only, while Ruikei and Kessan both read the cumulative
        ' balances and cumulative sales, so their results match.
        For Each pair As String() In {({"Togetsu", "Togetsu", ""}), ({"Ruikei", "Ruikei", "Ruikei"}), ({"Kessan", "Ruikei", "Ruikei"})}
            ' Month 3 without closing entries gives Ruikei3KessanNashi for the cumulative passes
            ' and 3KessanNashi for Togetsu.
            Dim suffix As String = pair(2) & tsukisu & If(kessanShiwake, "", "KessanNashi")
            ' DBNull counts as 0 in both sums.
            Dim koteihi As Decimal = expenses.Sum(Function(r) CDec(If(IsDBNull(r("Koteihi" & suffix)), 0D, r("Koteihi" & suffix))))
            ' Example: sales 1,000,000 and variable part 600,000 give 限界利益 400,000; a fixed part
            ' of 300,000 then gives 差引 100,000.
            Dim genkaiRieki As Decimal = CDec(header("Com" & pair(1) & "Uriage")) - expenses.Sum(Function(r) CDec(If(IsDBNull(r("Hendohi" & suffix)), 0D, r("Hendohi" & suffix))))
            header("Com" & pair(0) & "GenkaiRieki") = genkaiRieki
            header("Com" & pair(0) & "KoteiHi") = koteihi
            header("Com" & pair(0) & "SashihikiGaku") = genkaiRieki - koteihi
        Next
        ' Added only after all its fields are set.
        d.Header.C_ZaiKb2HikakuSonnekiBunkitenHeader.AddC_ZaiKb2HikakuSonnekiBunkitenHeaderRow(header)
        ' Every month table goes into the same target, and CopyRows keeps numbering across calls.
        For Each month As DataTable In months
            CopyRows(month, d.Data.Tables(0), {"ZennenHassei", "TogetsuZenKingaku"}, {"ZennenHasseiUriageHi", "TogetsuZenKoseihi"},
                     {"ZennenRuikei", "RuikeiZenKingaku"}, {"ZennenRuikeiUriageHi", "RuikeiZenKoseihi"},
                     {"TogetsuHassei", "TogetsuTokiKingaku"}, {"TogetsuHasseiUriageHi", "TogetsuTokiKoseihi"},
                     {"TogetsuRuikei", "RuikeiTokiKingaku"}, {"TogetsuRuikeiUriageHi", "RuikeiTokiKoseihi"},
                     {"ZenkihiHassei", "TogetsuZogen"}, {"ZenkihiHasseiNobiRitsu", "TogetsuHiritsu"},
                     {"ZenkihiRuikei", "RuikeiZogen"}, {"ZenkihiRuikeiNobiRitsu", "RuikeiHiritsu"},
                     {"KessanZenkiKingaku", "RuikeiZenKingaku"}, {"KessanZenkiKingakuUriageHi", "RuikeiZenKoseihi"},
                     {"KessanTokiKingaku", "RuikeiTokiKingaku"}, {"KessanTokiKingakuUriageHi", "RuikeiTokiKoseihi"},
                     {"KessanZenkiHiZogenGaku", "RuikeiZogen"}, {"KessanZenkiHiNobiRitsu", "RuikeiHiritsu"})
        Next
    End Sub

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim table As DataTable = DirectCast(data, ZaiKb2HikakuSonnekiBunkitenData).Data.Tables(0)
        ' Cleared here because LoadGraph clears only uclGraph; the prior chart gets only the line
        ' names and two series.
        uclZenki.Clear()
        uclZenki.Categories.AddRange(Names(table))
        uclZenki.AddSeries("前期当月", Values(table, "ZennenHassei"))
        uclZenki.AddSeries("前期累計", Values(table, "ZennenRuikei"))
        ' Beside the lines, the current period's 限界利益, 固定費, 差引 and break-even sales (固定費 / 限界利益率) of the header
        Dim header = DirectCast(data, ZaiKb2HikakuSonnekiBunkitenData).Header.C_ZaiKb2HikakuSonnekiBunkitenHeader(0)
        ' For a prefix returns 限界利益, 固定費, 差引 and 固定費 × 売上 / 限界利益, with Nothing for the last when
        ' 限界利益 is 0; 固定費 300,000, 売上 1,000,000 and 限界利益 400,000 give 750,000.
        Dim bunkiten As Func(Of String, Decimal?()) = Function(ki) {CDec(header("Com" & ki & "GenkaiRieki")), CDec(header("Com" & ki & "KoteiHi")), CDec(header("Com" & ki & "SashihikiGaku")),
            If(CDec(header("Com" & ki & "GenkaiRieki")) = 0D, New Decimal?(), CDec(header("Com" & ki & "KoteiHi")) * CDec(header("Com" & ki & "Uriage")) / CDec(header("Com" & ki & "GenkaiRieki")))}
        ' The four extra categories line up with the four values bunkiten appends to each
        ' current-period series.
        uclGraph.Categories.AddRange(Names(table).Concat({"限界利益", "固定費", "差引", "損益分岐点売上高"}))
        uclGraph.AddSeries("当期当月", Values(table, "TogetsuHassei").Concat(bunkiten("Togetsu")))
        uclGraph.AddSeries("当期累計", Values(table, "TogetsuRuikei").Concat(bunkiten("Ruikei")))
    End Sub

End Class

''' <summary>ＢＳ／ＰＬ構成図: 指定月の貸借の行(当期残高・構成比)と損益の行(当期累計・構成比)</summary>
Public Class frmZaiKb2BsPlKosei
    Inherits frmZaiKb2GraphBase

    Public Sub New()
        MyBase.New("ＢＳ／ＰＬ構成図")
        Me.Name = "frmZaiKb2BsPlKosei"
    End Sub

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2BsPlKoseiData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbBsPlKoseiOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2BsPlKoseiData = DirectCast(data, ZaiKb2BsPlKoseiData)
        d.Header = New CZaiKb2BsPlKoseiHeaderData()
        d.BsData = New CZaiKb2BsPlKoseiData()
        d.PlData = New CZaiKb2BsPlKoseiData()
        Dim header = d.Header.C_ZaiKb2BsPlKoseiHeader.NewC_ZaiKb2BsPlKoseiHeaderRow()
        header.ShiteiTsukisu = tsukisu
        header.KessanShiwakeKbn = kessanShiwake
        header.HyojiJigyoNendo = Me.UserContext.Komonsaki.FromJigyoNendo
        d.Header.C_ZaiKb2BsPlKoseiHeader.AddC_ZaiKb2BsPlKoseiHeaderRow(header)
        ' B/S lines take the current balance and its ratio; BsData and PlData are separate sets,
        ' so each numbers its lines from 1.
        CopyRows(TaishakuMonth(tsukisu, kessanShiwake), d.BsData.Tables(0), {"Kingaku", "TokiKingaku"}, {"KoseiHi", "TokiKoseihi"})
        For Each month As DataTable In SonnekiMonths(tsukisu, tsukisu, kessanShiwake)
            ' P/L lines take the cumulative current amount, not the month's own.
            CopyRows(month, d.PlData.Tables(0), {"Kingaku", "RuikeiTokiKingaku"}, {"KoseiHi", "RuikeiTokiKoseihi"})
        Next
    End Sub

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim d As ZaiKb2BsPlKoseiData = DirectCast(data, ZaiKb2BsPlKoseiData)
        ' Names and values are concatenated in the same order, B/S then P/L, so each value stays
        ' under its name.
        uclGraph.Categories.AddRange(Names(d.BsData.Tables(0)).Concat(Names(d.PlData.Tables(0))))
        uclGraph.AddSeries("金額", Values(d.BsData.Tables(0), "Kingaku").Concat(Values(d.PlData.Tables(0), "Kingaku")))
    End Sub

End Class

''' <summary>三期比較ＢＳ構成図: 貸借の行の前期・当期の残高と構成比、前期比と増減</summary>
Public Class frmZaiKb2SankiHikakuBsKosei
    Inherits frmZaiKb2GraphBase

    Public Sub New()
        MyBase.New("三期比較ＢＳ構成図")
        Me.Name = "frmZaiKb2SankiHikakuBsKosei"
    End Sub

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2SankiHikakuBsKoseiData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbSankiHikakuBsKoseiOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2SankiHikakuBsKoseiData = DirectCast(data, ZaiKb2SankiHikakuBsKoseiData)
        d.Header = New CZaiKb2SankiHikakuBsKoseiHeaderData()
        d.Data = New CZaiKb2SankiHikakuBsKoseiData()
        Dim header As DataRow = d.Header.Tables(0).NewRow()
        header("ShiteiTsukisu") = tsukisu
        header("KessanShiwakeKbn") = kessanShiwake
        header("HyojiJigyoNendo") = Me.UserContext.Komonsaki.FromJigyoNendo
        header("HyojiHeaderZenzenki") = "前々期"
        header("HyojiHeaderZenki") = "前期"
        header("HyojiHeaderToki") = "当期"
        d.Header.Tables(0).Rows.Add(header)
        ' Prior figures come from the ZenZan columns, and the year-on-year figures from Hiritsu
        ' and ZenkihiZogen of the chosen month's balance lines.
        CopyRows(TaishakuMonth(tsukisu, kessanShiwake), d.Data.Tables(0), {"ZennenKingaku", "ZenZanKingaku"}, {"ZenkiKoseiHi", "ZenZanKoseihi"},
                 {"Kingaku", "TokiKingaku"}, {"KoseiHi", "TokiKoseihi"}, {"ZenkiHi", "Hiritsu"}, {"ZenkiHiZogenGaku", "ZenkihiZogen"})
    End Sub

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim table As DataTable = DirectCast(data, ZaiKb2SankiHikakuBsKoseiData).Data.Tables(0)
        ' Each series gives one value per line in table order, matching the categories.
        uclGraph.Categories.AddRange(Names(table))
        uclGraph.AddSeries("前々期", Values(table, "ZenzennenKingaku"))
        uclGraph.AddSeries("前期", Values(table, "ZennenKingaku"))
        uclGraph.AddSeries("当期", Values(table, "Kingaku"))
    End Sub

End Class

''' <summary>三期比較ＰＬ構成図: 損益の行の前期・当期の累計と構成比、前期比と増減</summary>
Public Class frmZaiKb2SankiHikakuPlKosei
    Inherits frmZaiKb2GraphBase

    Public Sub New()
        MyBase.New("三期比較ＰＬ構成図")
        Me.Name = "frmZaiKb2SankiHikakuPlKosei"
    End Sub

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2SankiHikakuPlKoseiData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbSankiHikakuPlKoseiOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2SankiHikakuPlKoseiData = DirectCast(data, ZaiKb2SankiHikakuPlKoseiData)
        d.Header = New CZaiKb2SankiHikakuPlKoseiHeaderData()
        d.Data = New CZaiKb2SankiHikakuPlKoseiData()
        Dim header = d.Header.C_ZaiKb2SankiHikakuPlKoseiHeader.NewC_ZaiKb2SankiHikakuPlKoseiHeaderRow()
        ' The fiscal-year bounds are stored as eight-digit yyyyMMdd integers.
        header.HyojiJigyoNendoFrom = CInt(Me.UserContext.Komonsaki.FromJigyoNendo.ToString("yyyyMMdd"))
        header.HyojiJigyoNendoTo = CInt(Me.UserContext.Komonsaki.ToJigyoNendo.ToString("yyyyMMdd"))
        header.HyojiHeaderZenzenki = "前々期"
        header.HyojiHeaderZenki = "前期"
        header.HyojiHeaderToki = "当期"
        d.Header.C_ZaiKb2SankiHikakuPlKoseiHeader.AddC_ZaiKb2SankiHikakuPlKoseiHeaderRow(header)
        ' Only the chosen month is requested, and its cumulative columns give year-to-date
        ' figures.
        For Each month As DataTable In SonnekiMonths(tsukisu, tsukisu, kessanShiwake)
            CopyRows(month, d.Data.Tables(0), {"ZennenKingaku", "RuikeiZenKingaku"}, {"ZenkiKoseiHi", "RuikeiZenKoseihi"},
                     {"Kingaku", "RuikeiTokiKingaku"}, {"KoseiHi", "RuikeiTokiKoseihi"}, {"ZenkiHi", "RuikeiHiritsu"}, {"ZenkiHiZogenGaku", "RuikeiZogen"})
        Next
    End Sub

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim table As DataTable = DirectCast(data, ZaiKb2SankiHikakuPlKoseiData).Data.Tables(0)
        uclGraph.Categories.AddRange(Names(table))
        uclGraph.AddSeries("前々期", Values(table, "ZenzennenKingaku"))
        uclGraph.AddSeries("前期", Values(table, "ZennenKingaku"))
        uclGraph.AddSeries("当期", Values(table, "Kingaku"))
    End Sub

End Class

''' <summary>五期売上・利益関係図表: 損益の行の前期・当期の累計と売上比(構成比)、前年比</summary>
Public Class frmZaiKb2GokiUriageRiekiKankei
    Inherits frmZaiKb2GraphBase

    Public Sub New()
        MyBase.New("五期売上・利益関係図表")
        Me.Name = "frmZaiKb2GokiUriageRiekiKankei"
    End Sub

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2GokiUriageRiekiKankeiData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbGokiUriageRiekiKankeiOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2GokiUriageRiekiKankeiData = DirectCast(data, ZaiKb2GokiUriageRiekiKankeiData)
        d.Header = New CZaiKb2GokiUriageRiekiKankeiHeaderData()
        d.Data = New CZaiKb2GokiUriageRiekiKankeiData()
        Dim header = d.Header.C_ZaiKb2GokiUriageRiekiKankeiHeader.NewC_ZaiKb2GokiUriageRiekiKankeiHeaderRow()
        header.HyojiJigyoNendoFrom = CInt(Me.UserContext.Komonsaki.FromJigyoNendo.ToString("yyyyMMdd"))
        header.HyojiJigyoNendoTo = CInt(Me.UserContext.Komonsaki.ToJigyoNendo.ToString("yyyyMMdd"))
        ' Labels for the five periods; Fill puts amounts only into the 前期 and 当期 columns.
        header.HyojiHeaderYonkiMae = "４期前"
        header.HyojiHeaderSankiMae = "３期前"
        header.HyojiHeaderZenzenki = "前々期"
        header.HyojiHeaderZenki = "前期"
        header.HyojiHeaderToki = "当期"
        d.Header.C_ZaiKb2GokiUriageRiekiKankeiHeader.AddC_ZaiKb2GokiUriageRiekiKankeiHeaderRow(header)
        For Each month As DataTable In SonnekiMonths(tsukisu, tsukisu, kessanShiwake)
            CopyRows(month, d.Data.Tables(0), {"ZennenKingaku", "RuikeiZenKingaku"}, {"ZenkiUriageHi", "RuikeiZenKoseihi"},
                     {"Kingaku", "RuikeiTokiKingaku"}, {"UriageHi", "RuikeiTokiKoseihi"}, {"ZennenHi", "RuikeiHiritsu"})
        Next
    End Sub

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim table As DataTable = DirectCast(data, ZaiKb2GokiUriageRiekiKankeiData).Data.Tables(0)
        uclGraph.Categories.AddRange(Names(table))
        ' Five series from oldest to newest period, each with one value per line.
        For Each period As String() In {({"４期前", "YonkiMaeKingaku"}), ({"３期前", "SankiMaeKingaku"}), ({"前々期", "ZenzenkiKingaku"}), ({"前期", "ZennenKingaku"}), ({"当期", "Kingaku"})}
            uclGraph.AddSeries(period(0), Values(table, period(1)))
        Next
    End Sub

End Class

''' <summary>業績推移図: 損益の行の、期首から指定月までの月ごとの当期の発生と累計</summary>
Public Class frmZaiKb2GyosekiSuii
    Inherits frmZaiKb2GraphBase

    Public Sub New()
        MyBase.New("業績推移図")
        Me.Name = "frmZaiKb2GyosekiSuii"
    End Sub

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2GyosekiSuiiData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbGyosekiSuiiOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2GyosekiSuiiData = DirectCast(data, ZaiKb2GyosekiSuiiData)
        d.Header = New CZaiKb2GyosekiSuiiHeaderData()
        d.HasseiData = New CZaiKb2GyosekiSuiiData()
        d.RuikeiData = New CZaiKb2GyosekiSuiiData()
        ' The month information is kept on the data object; CalendarMonths reads the same source
        ' again for the header months.
        d.TsukisuData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, 1)
        Dim header As DataRow = d.Header.Tables(0).NewRow()
        header("HyojiJigyoNendoFrom") = CInt(Me.UserContext.Komonsaki.FromJigyoNendo.ToString("yyyyMMdd"))
        header("HyojiJigyoNendoTo") = CInt(Me.UserContext.Komonsaki.ToJigyoNendo.ToString("yyyyMMdd"))
        Dim months As Integer() = CalendarMonths()
        For m As Integer = 1 To 12
            ' Tsuki1 to Tsuki12 hold calendar months, with 0 where no month number exists.
            header("Tsuki" & m) = months(m - 1)
        Next
        ' The month after the chosen one: month 6 gives 7.
        header("YosokuchiKaishiTsukisu") = tsukisu + 1
        d.Header.Tables(0).Rows.Add(header)
        Dim gateway As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwGokeiKamokuLogicGW()
        ' Display names of the total accounts for the four element IDs; UriageRieki matches lines
        ' against these names.
        Dim rieki As List(Of String) = {"UriageSoSoneki", "EigyoSonneki", "KeijoSoneki", "TokiJunsoneki"}.SelectMany(Function(id) gateway.GetGokeiKamokuDataByYosoShikibetsuID(Me.UserContext, id).M_ZaiGokeiKamoku.Select(Function(g) g.HyojiName)).ToList()
        ' Months 1 to the chosen month, at most 12, each cut down to the lines UriageRieki keeps;
        ' month 3 gives three tables.
        Dim lines As List(Of DataTable) = SonnekiMonths(1, Math.Min(12, tsukisu), kessanShiwake).Select(Function(month) UriageRieki(month, rieki)).ToList()
        ' Both targets use the same cut tables, so Hassei and Ruikei have the same lines in the
        ' same order.
        FillMonths(lines, d.HasseiData.Tables(0), "TogetsuTokiKingaku")
        FillMonths(lines, d.RuikeiData.Tables(0), "RuikeiTokiKingaku")
    End Sub

    ''' <summary>
    ''' 業績推移表(075)の五つの項目: 損益の最初の行(売上高)と利益の合計科目(売上総利益・営業損益・経常損益・当期純損益)の行
    ''' (帳票は五行を読みます。販売費及び一般管理費のような費用の合計の行は入れません)。rieki: 利益の合計科目の表示名
    ''' </summary>
    Private Shared Function UriageRieki(ByVal month As DataTable, ByVal rieki As List(Of String)) As DataTable
        ' Clone copies the columns without rows.
        Dim result As DataTable = month.Clone()
        For Each row As DataRow In month.Rows
            ' The first line (sales) is always imported while the result is empty; later lines are
            ' imported only when GyoKbn is not "0" and their KamokuName is one of the names,
            ' compared exactly.
            If result.Rows.Count = 0 OrElse (row("GyoKbn").ToString() <> "0" AndAlso rieki.Contains(row("KamokuName").ToString())) Then result.ImportRow(row)
        Next
        Return result
    End Function

    ''' <summary>行ごとに、月 m の列 Kingaku m へ月 m の表の元の列の値</summary>
    Friend Shared Sub FillMonths(ByVal months As List(Of DataTable), ByVal target As DataTable, ByVal source As String)
        ' No months leaves the target empty.
        If months.Count = 0 Then Return
        ' Lines and names come from the first month only; later months just fill amounts by row
        ' position.
        CopyRows(months(0), target)
        For m As Integer = 0 To months.Count - 1
            ' If a month has fewer lines than the target, the remaining target rows keep an empty
            ' cell for that month.
            For r As Integer = 0 To Math.Min(target.Rows.Count, months(m).Rows.Count) - 1
                ' Table index m goes to column Kingaku(m + 1): the third table fills Kingaku3.
                target.Rows(r)("Kingaku" & (m + 1)) = months(m).Rows(r)(source)
            Next
        Next
    End Sub

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim d As ZaiKb2GyosekiSuiiData = DirectCast(data, ZaiKb2GyosekiSuiiData)
        Dim header As DataRow = d.Header.Tables(0).Rows(0)
        ' Labels such as 4月 come from the header; a month number without data shows 0月.
        uclGraph.Categories.AddRange(Enumerable.Range(1, 12).Select(Function(m) header("Tsuki" & m).ToString() & "月"))
        For Each row As DataRow In d.HasseiData.Tables(0).Rows
            ' Only HasseiData is drawn, one series per line with twelve points; months past the
            ' chosen one are empty and become Nothing.
            uclGraph.AddSeries(row("HyojiName").ToString(), Enumerable.Range(1, 12).Select(Function(m) If(IsDBNull(row("Kingaku" & m)), New Decimal?(), CDec(row("Kingaku" & m)))), True)
        Next
    End Sub

End Class

''' <summary>比較Ｚチャート: 損益の最初の行(売上高)の月ごとの当期の発生、累計と移動年計(その月までの当期と、その後の月の前期の和)</summary>
Public Class frmZaiKb2ZChart
    Inherits frmZaiKb2GraphBase

    Public Sub New()
        MyBase.New("比較Ｚチャート")
        Me.Name = "frmZaiKb2ZChart"
    End Sub

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2ZChartData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbZChartOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2ZChartData = DirectCast(data, ZaiKb2ZChartData)
        d.Header = New CZaiKb2ZChartHeaderData()
        d.Data = New CZaiKb2ZChartData()
        d.TsukisuData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, 1)
        Dim header As DataRow = d.Header.Tables(0).NewRow()
        header("HyojiJigyoNendoFrom") = CInt(Me.UserContext.Komonsaki.FromJigyoNendo.ToString("yyyyMMdd"))
        header("HyojiJigyoNendoTo") = CInt(Me.UserContext.Komonsaki.ToJigyoNendo.ToString("yyyyMMdd"))
        Dim calendar As Integer() = CalendarMonths()
        For m As Integer = 1 To 12
            header("Tsuki" & m) = calendar(m - 1)
        Next
        header("YosokuchiKaishiTsukisu") = tsukisu + 1
        d.Header.Tables(0).Rows.Add(header)
        ' All twelve months are requested whatever month is chosen, because the moving total needs
        ' the prior period's later months.
        Dim months As List(Of DataTable) = SonnekiMonths(1, 12, kessanShiwake)
        ' First line (sales) of a month table; no line or DBNull gives 0.
        Dim first As Func(Of DataTable, String, Decimal) = Function(t, c) If(t.Rows.Count = 0 OrElse IsDBNull(t.Rows(0)(c)), 0D, CDec(t.Rows(0)(c)))
        Dim table As DataTable = d.Data.Tables(0)
        ' IDs 1, 2 and 3 are monthly sales, cumulative sales and the moving total, the order
        ' Draw's names follow.
        For id As Integer = 1 To 3
            Dim row As DataRow = table.NewRow()
            row("KomokuShikibetsuID") = id
            ' Months after the chosen one, or beyond the tables returned, stay DBNull.
            For m As Integer = 1 To Math.Min(Math.Min(12, tsukisu), months.Count)
                Dim month As Integer = m
                Select Case id
                    Case 1 : row("Kingaku" & m) = first(months(m - 1), "TogetsuTokiKingaku")
                    Case 2 : row("Kingaku" & m) = first(months(m - 1), "RuikeiTokiKingaku")
                    ' Cumulative current sales to month m plus prior monthly sales of months m + 1
                    ' to 12: for m = 3, months 1–3 of this period plus prior months 4–12; for m =
                    ' 12 nothing is added.
                    Case 3 : row("Kingaku" & m) = first(months(m - 1), "RuikeiTokiKingaku") + months.Skip(month).Sum(Function(t) first(t, "TogetsuZenKingaku"))
                End Select
            Next
            table.Rows.Add(row)
        Next
    End Sub

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim d As ZaiKb2ZChartData = DirectCast(data, ZaiKb2ZChartData)
        Dim header As DataRow = d.Header.Tables(0).Rows(0)
        uclGraph.Categories.AddRange(Enumerable.Range(1, 12).Select(Function(m) header("Tsuki" & m).ToString() & "月"))
        Dim names As String() = {"月別売上高", "累計売上高", "移動年計"}
        For Each row As DataRow In d.Data.Tables(0).Rows
            ' KomokuShikibetsuID picks the name by position: 1 is 月別売上高.
            uclGraph.AddSeries(names(CInt(row("KomokuShikibetsuID")) - 1), Enumerable.Range(1, 12).Select(Function(m) If(IsDBNull(row("Kingaku" & m)), New Decimal?(), CDec(row("Kingaku" & m)))), True)
        Next
    End Sub

End Class

''' <summary>三期月別図表: 選んだ種類の損益の行(名前、営業利益・経常利益は合計科目の要素識別ID で探す。売上原価・製造原価・人件費・接待交際費は要素識別ID の科目の残高)の、月ごとの当期(指定月まで)・前期の発生と、その平均</summary>
Public Class frmZaiKb2SankiTsukibetsu
    Inherits frmZaiKb2GraphBase

    ''' <summary>種類の名前(種類の並び)</summary>
    Private Shared ReadOnly KindNames As String() = {"売上高", "売上原価", "売上総利益", "販売費及び一般管理費", "営業利益", "経常利益", "仕入高", "製造原価", "人件費", "接待交際費"}

    ''' <summary>損益の行を合計科目の要素識別IDで探す種類(06-52 と同じ): 営業利益・経常利益の行は顧問先の合計科目の表示名(営業損益・経常損益など)</summary>
    Private Shared ReadOnly KindYosoShikibetsuIDs As New Dictionary(Of Integer, String) From {{4, "EigyoSonneki"}, {5, "KeijoSoneki"}}

    ''' <summary>
    ''' 残高から探す種類(026 の経営内容調べ・建設業営業内容調べと同じ): 売上原価・製造原価・人件費は合計科目の要素識別ID、接待交際費は
    ''' 勘定科目の範囲の要素識別ID(損益の行のない合計科目、範囲の科目の合計)
    ''' </summary>
    Private Shared ReadOnly KindZandakaYosoShikibetsuIDs As New Dictionary(Of Integer, String) From {{1, "UriageGenka"}, {7, "TokiSeizoGenka"}, {8, "Jinkenhi"}, {9, "RangeEigyoHanSettaiKosaihi"}}

    ''' <summary>
    ''' Items are KindNames in order, so the selected index is the graph kind's value.
    ''' </summary>
    Friend cmbGraphKind As ComboBox

    Public Sub New()
        MyBase.New("三期月別図表")
        Me.Name = "frmZaiKb2SankiTsukibetsu"
        cmbGraphKind = New ComboBox() With {.Name = "cmbGraphKind", .DropDownStyle = ComboBoxStyle.DropDownList, .Location = New Point(480, 12), .Size = New Size(200, 22)}
        cmbGraphKind.Items.AddRange(KindNames)
        ' Starts on 売上高, and as a drop-down list it keeps a valid index for SelectedKind.
        cmbGraphKind.SelectedIndex = 0
        Me.Controls.Add(cmbGraphKind)
    End Sub

    Protected Overrides ReadOnly Property SelectedKind As ZaiKb2Const.SankiTsukibetsuGraph
        Get
            Return CType(cmbGraphKind.SelectedIndex, ZaiKb2Const.SankiTsukibetsuGraph)
        End Get
    End Property

    Protected Overrides Function NewData() As ZaiKb2GraphBaseData
        Return New ZaiKb2SankiTsukibetsuData()
    End Function

    Protected Overrides ReadOnly Property EditClassName As String
        Get
            Return "ZaiKbSankiTsukibetsuOutputEdit"
        End Get
    End Property

    Protected Overrides Sub Fill(ByVal data As ZaiKb2GraphBaseData, ByVal tsukisu As Integer, ByVal kessanShiwake As Boolean, ByVal kind As ZaiKb2Const.SankiTsukibetsuGraph)
        Dim d As ZaiKb2SankiTsukibetsuData = DirectCast(data, ZaiKb2SankiTsukibetsuData)
        d.Header = New CZaiKb2SankiTsukibetsuHeaderData()
        d.Data = New CZaiKb2SankiTsukibetsuData()
        d.TsukisuData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW().GetTsukiInfo(Me.UserContext, 1)
        ' kind indexes KindNames directly: kind 4 gives 営業利益.
        Dim name As String = KindNames(CInt(kind))
        Dim lineName As String = name
        ' For 営業利益 and 経常利益, the line looked for is the first trimmed display name of the total
        ' accounts; with none returned, lineName is Nothing.
        If KindYosoShikibetsuIDs.ContainsKey(CInt(kind)) Then lineName = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwGokeiKamokuLogicGW().GetGokeiKamokuDataByYosoShikibetsuID(Me.UserContext, KindYosoShikibetsuIDs(CInt(kind))).M_ZaiGokeiKamoku.Select(Function(g) g.HyojiName.Trim()).FirstOrDefault()
        Dim header As DataRow = d.Header.Tables(0).NewRow()
        header("ChartName") = name
        header("HyojiJigyoNendo") = Me.UserContext.Komonsaki.FromJigyoNendo
        Dim calendar As Integer() = CalendarMonths()
        For m As Integer = 1 To 12
            header("Tsuki" & m) = calendar(m - 1)
        Next
        d.Header.Tables(0).Rows.Add(header)
        ' Rows: the amounts of the current period (up to the chosen month), of the period before and of the one before
        ' that (no two-period line holds it), then the ratios (%) of the current period to the one before and of that
        ' one to the period before it; the last column is the total, or the average when the output style says so.
        Dim months As List(Of DataTable) = If(KindZandakaYosoShikibetsuIDs.ContainsKey(CInt(kind)), ZandakaMonths(KindZandakaYosoShikibetsuIDs(CInt(kind)), lineName, kessanShiwake), SonnekiMonths(1, 12, kessanShiwake))
        ' TsukibetsuShukeiKbn "1" on the first style row selects the average; no style or no row
        ' means the total.
        Dim average As Boolean = data.Style IsNot Nothing AndAlso data.Style.M_ZaiOutputStyle.Count > 0 AndAlso data.Style.M_ZaiOutputStyle(0).TsukibetsuShukeiKbn.Equals("1")
        Dim table As DataTable = d.Data.Tables(0)
        ' The three passes add rows 0, 1 and 2; Draw and the ratio rows below rely on these
        ' positions.
        For Each source As String In {"TogetsuTokiKingaku", "TogetsuZenKingaku", Nothing}
            Dim row As DataRow = table.NewRow()
            Dim amounts As New List(Of Decimal)()
            ' months holds twelve one-line tables built from balances for the kinds in
            ' KindZandakaYosoShikibetsuIDs, or the P/L months 1 to 12 for the others; either way m
            ' is the month number.
            For m As Integer = 1 To months.Count
                ' The Nothing pass adds no amounts, so its row has only empty cells; current
                ' amounts stop after the chosen month.
                If source Is Nothing OrElse (source = "TogetsuTokiKingaku" AndAlso m > tsukisu) Then Continue For
                ' Lines match on trimmed KamokuName; the first match wins, and months without it
                ' stay empty.
                Dim line As DataRow = months(m - 1).Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Convert.ToString(r("KamokuName")).Trim() = lineName)
                If line Is Nothing OrElse IsDBNull(line(source)) Then Continue For
                row("Kingaku" & m) = line(source)
                amounts.Add(CDec(line(source)))
            Next
            ' Amounts 100, 200 and 300 give 600 as the total or 200 as the average; a row without
            ' amounts leaves GokeiHeikin empty.
            If amounts.Count > 0 Then row("GokeiHeikin") = If(average, amounts.Average(), amounts.Sum())
            table.Rows.Add(row)
        Next
        ' Row 3 divides row 0 by row 1, and row 4 divides row 1 by row 2, column by column.
        For Each pair As Integer() In {({0, 1}), ({1, 2})}
            Dim row As DataRow = table.NewRow()
            For Each column As String In Enumerable.Range(1, 12).Select(Function(m) "Kingaku" & m).Concat({"GokeiHeikin"})
                Dim current As Object = table.Rows(pair(0))(column), before As Object = table.Rows(pair(1))(column)
                ' 150 over 120 gives 125.00; an empty cell on either side or a zero divisor leaves
                ' the cell empty, and Math.Round on Decimal rounds halves to even.
                If Not IsDBNull(current) AndAlso Not IsDBNull(before) AndAlso CDec(before) <> 0D Then row(column) = System.Math.Round(CDec(current) / CDec(before) * 100D, 2)
            Next
            table.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' 要素識別IDの合計科目(なければその範囲の勘定科目)の当期・前期の残高(031)の、月ごとの発生(決算仕訳を含まなければ
    ''' KessanNashi)の合計を、名前 name の損益の行(TogetsuTokiKingaku・TogetsuZenKingaku)として月ごとの表に。科目がなければ空
    ''' </summary>
    Private Function ZandakaMonths(ByVal yosoShikibetsuID As String, ByVal name As String, ByVal kessanShiwake As Boolean) As List(Of DataTable)
        Dim gokei = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwGokeiKamokuLogicGW().GetGokeiKamokuDataByYosoShikibetsuID(Me.UserContext, yosoShikibetsuID)
        ' Accounts are looked up only when no total-account result came back.
        Dim kamoku = If(gokei Is Nothing, New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW().GetKamokuDataByYosoShikibetsuID(Me.UserContext, yosoShikibetsuID), Nothing)
        If gokei Is Nothing AndAlso kamoku Is Nothing Then Return New List(Of DataTable)()
        ' IDs of the matched total accounts or accounts; balance rows are kept when their ID is in
        ' this list.
        Dim ids As List(Of Integer) = If(gokei IsNot Nothing, gokei.M_ZaiGokeiKamoku.Select(Function(g) g.GokeiNaibuID), kamoku.M_ZaiKanjoKamoku.Select(Function(k) k.KamokuNaibuID)).ToList()
        Dim zandaka As New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaLogicGW()
        Dim key As String = If(gokei IsNot Nothing, "GokeiNaibuID", "KamokuNaibuID")
        ' Element 0 comes from KiKbn 1 and feeds TogetsuTokiKingaku; element 1 comes from KiKbn 2
        ' and feeds TogetsuZenKingaku.
        Dim periods As List(Of DataRow)() = {1, 2}.Select(Function(kiKbn) If(gokei IsNot Nothing, DirectCast(zandaka.GetGokeiKamokuZandakaInfo(Me.UserContext, kiKbn).C_ZaiGokeiKamokuZandaka, DataTable),
            zandaka.GetKamokuZandakaAndKoteihiInfo(Me.UserContext, kiKbn).C_ZaiKamokuZandakaAndKoteihi).Rows.Cast(Of DataRow)().Where(Function(r) ids.Contains(CInt(r(key)))).ToList()).ToArray()
        Dim months As New List(Of DataTable)()
        For m As Integer = 1 To 12
            ' Month 5 without closing entries reads HasseiGaku5KessanNashi.
            Dim column As String = "HasseiGaku" & m & If(kessanShiwake, "", "KessanNashi")
            Dim month As New DataTable()
            month.Columns.Add("KamokuName", GetType(String))
            month.Columns.Add("TogetsuTokiKingaku", GetType(Decimal))
            month.Columns.Add("TogetsuZenKingaku", GetType(Decimal))
            ' One line named name per month; with no matched balance rows, the sums are 0.
            month.Rows.Add(name, periods(0).Sum(Function(r) CDec(r(column))), periods(1).Sum(Function(r) CDec(r(column))))
            months.Add(month)
        Next
        Return months
    End Function

    Protected Overrides Sub Draw(ByVal data As ZaiKb2GraphBaseData)
        Dim d As ZaiKb2SankiTsukibetsuData = DirectCast(data, ZaiKb2SankiTsukibetsuData)
        Dim header As DataRow = d.Header.Tables(0).Rows(0)
        uclGraph.Categories.AddRange(Enumerable.Range(1, 12).Select(Function(m) header("Tsuki" & m).ToString() & "月"))
        Dim periods As String() = {"当期", "前期", "前々期"}
        ' Only rows 0 to 2 are drawn, as 当期, 前期 and 前々期; the two ratio rows are not drawn.
        For r As Integer = 0 To periods.Length - 1
            Dim row As DataRow = d.Data.Tables(0).Rows(r)
            uclGraph.AddSeries(periods(r), Enumerable.Range(1, 12).Select(Function(m) If(IsDBNull(row("Kingaku" & m)), New Decimal?(), CDec(row("Kingaku" & m)))))
        Next
    End Sub

End Class
