' Prints a comparative financial statement as an ActiveReports section report. Each row is one
' account, with its current amount, prior amount, change and ratio. OutputShorikbn selects one of
' six statements: the asset part or the liability part of the balance sheet, the income statement,
' the selling and administrative expense table, the inventory breakdown, or manufacturing cost.
' ReportStart must run first: it fills m_CustomInfo, sizes the header, attaches the footnote
' subreport, picks the data table and estimates pages to fix the shared row height m_gyoKanLv.
' FetchData stores each record's name, bracket and underline codes in fields that Detail_Format
' turns into text, brackets and lines. The other Format handlers read m_CustomInfo for titles,
' company name, period, column label, units and notes.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports GrapeCity.ActiveReports.SectionReport
Imports System.Text

''' <summary>比較決算書のレポートアウトプットクラス</summary>
Public Class ZaiKsHikakuKessanshoOutputEditSub
    Inherits Zai.Fw.Report.ZaiFwAREditBase

    ''' <summary>
    ''' The nine section fields are WithEvents so the Handles clauses below can bind to their Format
    ''' events. They print in the order InitializeComponent adds them, from ReportHeader to
    ''' ReportFooter, and the three group footers have zero height so they take no space.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader2 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupHeader3 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents GroupFooter3 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter2 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Filled from HyoshikomonsakiName only for the income statement, expenses and manufacturing
    ''' cost. It sits at 0.545 inch, between KomonsakiNameUe at 0.469 and KomonsakiNameShita at
    ''' 0.634. ReportHeader_Format blanks all three before it chooses one.
    ''' </summary>
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_10 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Double rule at 0.296 and 0.326 inch under Title. ReportHeader_Format hides both rule pairs
    ''' first and shows this pair only when Title carries the heading.
    ''' </summary>
    Private Line1Title As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2Title As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' FromJigyoNendo is the upper date line at 0.469 inch and ToJigyoNendo the lower one at 0.634
    ''' inch, both right aligned in the same column. Balance sheet headers use only the upper one,
    ''' and the inventory statement may use either.
    ''' </summary>
    Private FromJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Title at the top of the header and Title1 lower at 0.154 inch are two positions for the same
    ''' heading. The inventory statement picks between them, and every other statement uses Title.
    ''' </summary>
    Private Title As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Thick rule along the header's bottom edge. ReportStart moves it to 0.651 or 0.841 inch to
    ''' match the header height it chooses.
    ''' </summary>
    Private Line18 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KomonsakiNameUe As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Second double rule, at 0.450 and 0.480 inch, under Title1. It replaces Line1Title and
    ''' Line2Title when the inventory heading uses the lower layout.
    ''' </summary>
    Private Line1Title1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2Title1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Title1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiNameShita As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Part title printed in GroupHeader1 and set only for the asset and liability parts. The other
    ''' statements hide GroupHeader1.
    ''' </summary>
    Private Title2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Line23_u, Line14_u and Line2_u are horizontal rules at 0.214 inch across the full 6.975 inch
    ''' width of their sections. The AnchorBottom vertical lines in each section form the outer
    ''' frame and the column dividers at 1.847, 3.395, 4.928 and 6.46 inch.
    ''' </summary>
    Private Line23_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Column heading over the prior amounts. GroupHeader2_Format overwrites its designer text with
    ''' Zenki or ZenkiDougetsu.
    ''' </summary>
    Private ZenkiLabel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line14_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line15 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line19 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line20 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Unit boxes for the three money columns. GroupHeader3_Format sets each one to
    ''' m_CustomInfo.Tanni.
    ''' </summary>
    Private TokiZandakaTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkiZandakaTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkihiTanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private LblPercent As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Bracket boxes on either side of each money column. Detail_Format fills all six from
    ''' KingakuKakkoKbn, so the three amounts on a row are bracketed alike.
    ''' </summary>
    Private TokiZandakaKakkoL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkiZandakaKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Name box for top-level rows, those with NameOutPutPos 0. It starts at 0.172 inch, with
    ''' KamokuName1KakkoF and KamokuName1KakkoR at its edges.
    ''' </summary>
    Private KamokuName1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkihiZogengakuKakkoL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line As GrapeCity.ActiveReports.SectionReportModel.Line
    Private ZenkiZandakaKakkoL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName1KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TokiZandakaKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Money boxes bound to columns by DataField in DataInitialize. Their number formats come from
    ''' the resource file rather than from code.
    ''' </summary>
    Private TokiZandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkihiZogengakuKakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName1KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Underline on a detail row; its visibility and weight are reset for each row from KasenKbnL.
    ''' </summary>
    Private Line2_u As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Ratio column, 0.495 inch wide and starting at 6.47 inch; it has no bracket boxes.
    ''' </summary>
    Private Zenkihi As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkihiZogengaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ZenkiZandaka As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' KamokuName2, KamokuName3 and KamokuName4 are three widths for indented names. KamokuName2
    ''' spans 0.406 to 1.626 inch, KamokuName3 spans 0.406 to 1.771 inch, and KamokuName4 spans
    ''' 0.093 to 1.781 inch, so longer names get more room.
    ''' </summary>
    Private KamokuName2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName2KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName2KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName3KakkoR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KamokuName4KakkoF As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Placeholder for the footnote list. ReportStart sets its Report to a
    ''' ZaiKsHikakuKessanshoOutputEditSub2 for assets or a ZaiKsHikakuKessanshoOutputEditSub3 for
    ''' liabilities.
    ''' </summary>
    Private SubReport As GrapeCity.ActiveReports.SectionReportModel.SubReport
    ''' <summary>
    ''' Note text shown after Label4. Only the income statement fills it.
    ''' </summary>
    Private Biko As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Label4 As GrapeCity.ActiveReports.SectionReportModel.Label

#Region "クラス変数"
    ''' <summary>
    ''' Set in ReportStart; every other handler depends on it.
    ''' </summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData
    ''' <summary>
    ''' Per-row values written by FetchData and read by Detail_Format for the same record. Each
    ''' keeps the previous row's value until the next fetch.
    ''' </summary>
    Private m_NameKakkoKbn As String
    Private m_KingakuKakkoKbn As String
    Private m_KasenKbnL As String
    Private m_KasenKbn As String
    Private m_NameL As String
    ''' <summary>
    ''' Footnote rows handed to the subreport. Its Length feeds the footer height estimate, so it
    ''' must be filled before GetGyoKan runs.
    ''' </summary>
    Private m_GetDataRow() As DataRow
    ''' <summary>
    ''' Statement table picked in ReportStart. GetGyoKan counts its rows to estimate pages.
    ''' </summary>
    Private m_DataSource As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable
    ''' <summary>
    ''' A value of 0 (NameOutPutPosLv0) marks a top-level name, and any other value prints the name
    ''' indented.
    ''' </summary>
    Private m_NameOutPutPos As Integer
    ''' <summary>
    ''' Row height in inches chosen by GetGyoKan and applied to the group headers and every detail
    ''' row.
    ''' </summary>
    Private m_gyoKanLv As Single
#End Region

#Region "定数等"
    '見出し用
    Private Const Taishaku As String = "比較貸借対照表"
    ''' <summary>
    ''' Headings that ReportHeader_Format writes into Title or Title1, one for each statement kind.
    ''' </summary>
    Private Const Soneki As String = "比較損益計算書"
    Private Const HanKanhi As String = "販売費及び一般管理費比較表"
    Private Const TanaOroshi As String = "棚卸資産の内訳比較表"
    ''' <summary>
    ''' Prefix only: ReportHeader_Format appends the manufacturing cost heading from the output
    ''' style settings.
    ''' </summary>
    Private Const SeizoGenka As String = "比較"
    ''' <summary>
    ''' Part titles for GroupHeader1, written by GroupHeader1_Format.
    ''' </summary>
    Private Const Shisan As String = "資 　　　　産 　　　　の　　　　 部"
    Private Const FusaiJunShisan As String = "負 　債 　及 　び 　純 　資 　産 　の 　部"
    ''' <summary>
    ''' Labels for the prior column, chosen from KessanshoShiji.ZenkiOutputKingaku.
    ''' </summary>
    Private Const Zenki As String = "前　　　　　期"
    Private Const ZenkiDougetsu As String = "前　期　同　月"

    '出力区分用
    Private Const OutputZenki As Integer = 0   '前期
    ''' <summary>
    ''' Compared with ZenkiOutputKingaku in GroupHeader2_Format.
    ''' </summary>
    Private Const OutputZenkiDougetsu As Integer = 1   '前期同月
    ''' <summary>
    ''' Values of OutputShorikbn that select which statement this report prints.
    ''' </summary>
    Private Const OutputKbnShisan As Integer = 13  '資産の部
    Private Const OutputKbnFusaiJunShisan As Integer = 14  '負債及び純資産の部
    ''' <summary>
    ''' Only 13 and 14 show GroupHeader1 and can attach the footnote subreport. Code 23 shows only a
    ''' note line in the footer, and 33, 43 and 53 hide the footer.
    ''' </summary>
    Private Const OutputKbnSoneki As Integer = 23  '損益計算書
    Private Const OutputKbnHankanhi As Integer = 33  '販管費
    Private Const OutputKbnTanaOroshi As Integer = 43  '棚卸資産の内訳
    Private Const OutputKbnSeizoGenka As Integer = 53  '製造原価

    '均等割付項目用
    Private Const KintouWaritukeCount As Integer = 1  'レポートでプロパティを指定してある分
    ''' <summary>
    ''' Assigned to JustifyFieldCount and JustifyLength in ReportStart before JustifyFieldInit runs.
    ''' </summary>
    Private Const KintouWaritukeLength As Integer = 26
    ''' <summary>
    ''' Passed as the font size argument in every JustifyFull call in this class.
    ''' </summary>
    Private Const KintouWaritukeFontSize As Single = 5

    'サイズ(インチ)用
    Private Const subReport3DetailHeight As Single = 0.2
    ''' <summary>
    ''' Each underline sits 0.009 inch above the bottom of its header height, e.g. 0.66 − 0.651, so
    ''' it stays inside the section.
    ''' </summary>
    Private Const ReportHeaderHeight1 As Single = 0.66
    Private Const ReportHeaderUnderLinePosition1 As Single = 0.651
    ''' <summary>
    ''' 0.85 also equals the designer height of ReportHeader. Statements that print two period lines
    ''' use this taller header.
    ''' </summary>
    Private Const ReportHeaderHeight2 As Single = 0.85
    Private Const ReportHeaderUnderLinePosition2 As Single = 0.841
    ''' <summary>
    ''' Candidate row heights in inches chosen by GetGyoKanHantei.
    ''' </summary>
    Private Const GyoKanLv1 As Single = 0.4
    ''' <summary>
    ''' 0.28 inch is chosen when a single page is more than 45% and at most 70% full below the
    ''' header.
    ''' </summary>
    Private Const GyoKanLv2 As Single = 0.28
    Private Const GyoKanLv3 As Single = 0.22
    ''' <summary>
    ''' 0.208 inch is the tight height chosen when a statement of several pages would leave at most
    ''' two rows' height on its last page.
    ''' </summary>
    Private Const GyoKanLv4 As Single = 0.208

    '科目名の列８個ver3では科目名の列20個
    Private Const KamokumeiByte16 As Integer = 16
    ''' <summary>
    ''' Shift_JIS byte limits that decide which name box an indented account name uses.
    ''' </summary>
    Private Const KamokumeiByte17 As Integer = 17
    ''' <summary>
    ''' Detail_Format compares against these with strict less-than and greater-than, e.g. GetByte
    ''' &lt; 17 for KamokuName2 and GetByte &gt; 20 for KamokuName4.
    ''' </summary>
    Private Const KamokumeiByte20 As Integer = 20
    Private Const KamokumeiByte21 As Integer = 21

    ''' <summary>
    ''' Bracket codes: "1" gives 【】, "2" gives 〔〕, "3" gives （）. Any other code gets no bracket.
    ''' </summary>
    Private Const MeishoKakkoKbnZero As String = "0"
    Private Const MeishoKakkoKbnIti As String = "1"
    Private Const MeishoKakkoKbnNi As String = "2"
    Private Const MeishoKakkoKbnSan As String = "3"
    ''' <summary>
    ''' Front and back constants pair by their digit, e.g. MeishoKakkoFront2 with MeishoKakkoBack2.
    ''' GetMeishoKakkoF, GetMeishoKakkoR and the amount brackets in Detail_Format use the same
    ''' pairs.
    ''' </summary>
    Private Const MeishoKakkoFront1 As String = "【"
    Private Const MeishoKakkoFront2 As String = "〔"
    Private Const MeishoKakkoFront3 As String = "（"
    Private Const MeishoKakkoBack1 As String = "】"
    Private Const MeishoKakkoBack2 As String = "〕"
    Private Const MeishoKakkoBack3 As String = "）"

    '科目名出力位置
    Private Const NameOutPutPosLv0 As Integer = 0

#End Region

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsHikakuKessanshoOutputEditSub))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblVersion_1_0_10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1Title = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2Title = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.FromJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ToJigyoNendo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KomonsakiNameUe = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1Title1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2Title1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Title1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KomonsakiNameShita = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Title2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line23_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.ZenkiLabel = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line14_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TokiZandakaTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkiZandakaTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkihiTanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.LblPercent = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TokiZandakaKakkoL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkiZandakaKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkihiZogengakuKakkoL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ZenkiZandakaKakkoL = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName1KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TokiZandakaKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TokiZandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkihiZogengakuKakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName1KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2_u = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Zenkihi = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkihiZogengaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ZenkiZandaka = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName2KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName2KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName3KakkoR = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.KamokuName4KakkoF = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.SubReport = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Biko = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiNameUe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomonsakiNameShita, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Title2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiLabel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokiZandakaTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiZandakaTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkihiTanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LblPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokiZandakaKakkoL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiZandakaKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkihiZogengakuKakkoL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiZandakaKakkoL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName1KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokiZandakaKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokiZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkihiZogengakuKakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName1KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Zenkihi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkihiZogengaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZenkiZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName2KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName2KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName3KakkoR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName4KakkoF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Biko, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TokiZandakaKakkoL, Me.ZenkiZandakaKakkoR, Me.KamokuName1, Me.ZenkihiZogengakuKakkoL, Me.Line, Me.ZenkiZandakaKakkoL, Me.KamokuName1KakkoR, Me.TokiZandakaKakkoR, Me.TokiZandaka, Me.ZenkihiZogengakuKakkoR, Me.KamokuName1KakkoF, Me.Line8, Me.Line9, Me.Line12, Me.Line2_u, Me.Line1, Me.Zenkihi, Me.ZenkihiZogengaku, Me.ZenkiZandaka, Me.KamokuName2, Me.KamokuName2KakkoF, Me.KamokuName2KakkoR, Me.KamokuName3, Me.KamokuName4, Me.KamokuName3KakkoR, Me.KamokuName4KakkoF, Me.Line10})
        Me.Detail.Height = 0.21875!
        Me.Detail.Name = "Detail"
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.KomonsakiName, Me.lblVersion_1_0_10, Me.Line1Title, Me.Line2Title, Me.FromJigyoNendo, Me.ToJigyoNendo, Me.Title, Me.Line18, Me.KomonsakiNameUe, Me.Line1Title1, Me.Line2Title1, Me.Title1, Me.KomonsakiNameShita})
        Me.ReportHeader.Height = 0.85!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.SubReport, Me.Biko, Me.Label4})
        Me.ReportFooter.Height = 0.1875!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Title2, Me.Line23_u, Me.Line24, Me.Line25})
        Me.GroupHeader1.Height = 0.21875!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label3, Me.ZenkiLabel, Me.Line3, Me.Line4, Me.Label, Me.Line5, Me.Line6, Me.Line11, Me.Line13, Me.Label1, Me.Label2, Me.Line14_u})
        Me.GroupHeader2.Height = 0.21875!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Height = 0!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line7, Me.Line15, Me.Line19, Me.Line20, Me.Line21, Me.Line22, Me.TokiZandakaTanni, Me.ZenkiZandakaTanni, Me.ZenkihiTanni, Me.LblPercent})
        Me.GroupHeader3.Height = 0.21875!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Height = 0!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'KomonsakiName
        '
        Me.KomonsakiName.CanGrow = False
        Me.KomonsakiName.Height = 0.188!
        Me.KomonsakiName.Left = 0.078125!
        Me.KomonsakiName.Name = "KomonsakiName"
        Me.KomonsakiName.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiName.Text = "株式会社　サンプルＸ１２３４５６７８９＠"
        Me.KomonsakiName.Top = 0.5449063!
        Me.KomonsakiName.Width = 3.109!
        '
        'lblVersion_1_0_10
        '
        Me.lblVersion_1_0_10.Height = 0.2!
        Me.lblVersion_1_0_10.HyperLink = Nothing
        Me.lblVersion_1_0_10.Left = 0!
        Me.lblVersion_1_0_10.Name = "lblVersion_1_0_10"
        Me.lblVersion_1_0_10.Style = ""
        Me.lblVersion_1_0_10.Text = "Label1"
        Me.lblVersion_1_0_10.Top = 0!
        Me.lblVersion_1_0_10.Visible = False
        Me.lblVersion_1_0_10.Width = 0.2!
        '
        'Line1Title
        '
        Me.Line1Title.Height = 0!
        Me.Line1Title.Left = 1.968012!
        Me.Line1Title.LineWeight = 1.0!
        Me.Line1Title.Name = "Line1Title"
        Me.Line1Title.Top = 0.296!
        Me.Line1Title.Width = 3.131988!
        Me.Line1Title.X1 = 1.968012!
        Me.Line1Title.X2 = 5.1!
        Me.Line1Title.Y1 = 0.296!
        Me.Line1Title.Y2 = 0.296!
        '
        'Line2Title
        '
        Me.Line2Title.Height = 0!
        Me.Line2Title.Left = 1.968!
        Me.Line2Title.LineWeight = 1.0!
        Me.Line2Title.Name = "Line2Title"
        Me.Line2Title.Top = 0.326!
        Me.Line2Title.Width = 3.131988!
        Me.Line2Title.X1 = 1.968!
        Me.Line2Title.X2 = 5.099988!
        Me.Line2Title.Y1 = 0.326!
        Me.Line2Title.Y2 = 0.326!
        '
        'FromJigyoNendo
        '
        Me.FromJigyoNendo.CanGrow = False
        Me.FromJigyoNendo.Height = 0.197!
        Me.FromJigyoNendo.Left = 4.625!
        Me.FromJigyoNendo.Name = "FromJigyoNendo"
        Me.FromJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.FromJigyoNendo.Text = "自 平成19年 4月 1日現在"
        Me.FromJigyoNendo.Top = 0.46875!
        Me.FromJigyoNendo.Width = 2.256875!
        '
        'ToJigyoNendo
        '
        Me.ToJigyoNendo.CanGrow = False
        Me.ToJigyoNendo.Height = 0.197!
        Me.ToJigyoNendo.Left = 4.625!
        Me.ToJigyoNendo.Name = "ToJigyoNendo"
        Me.ToJigyoNendo.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ToJigyoNendo.Text = "至 平成20年 3月31日現在"
        Me.ToJigyoNendo.Top = 0.634!
        Me.ToJigyoNendo.Width = 2.257!
        '
        'Title
        '
        Me.Title.CanGrow = False
        Me.Title.Height = 0.252!
        Me.Title.Left = 2.0!
        Me.Title.Name = "Title"
        Me.Title.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title.Text = "販売費及び一般管理費比較表"
        Me.Title.Top = 0.0!
        Me.Title.Width = 3.0625!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineWeight = 3.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.85!
        Me.Line18.Width = 6.984!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 6.984!
        Me.Line18.Y1 = 0.85!
        Me.Line18.Y2 = 0.85!
        '
        'KomonsakiNameUe
        '
        Me.KomonsakiNameUe.CanGrow = False
        Me.KomonsakiNameUe.Height = 0.188!
        Me.KomonsakiNameUe.Left = 0.078!
        Me.KomonsakiNameUe.Name = "KomonsakiNameUe"
        Me.KomonsakiNameUe.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiNameUe.Text = "株式会社　サンプルＸ１２３４５６７８９＠"
        Me.KomonsakiNameUe.Top = 0.469!
        Me.KomonsakiNameUe.Width = 3.109!
        '
        'Line1Title1
        '
        Me.Line1Title1.Height = 0!
        Me.Line1Title1.Left = 1.968012!
        Me.Line1Title1.LineWeight = 1.0!
        Me.Line1Title1.Name = "Line1Title1"
        Me.Line1Title1.Top = 0.450125!
        Me.Line1Title1.Width = 3.131988!
        Me.Line1Title1.X1 = 1.968012!
        Me.Line1Title1.X2 = 5.1!
        Me.Line1Title1.Y1 = 0.450125!
        Me.Line1Title1.Y2 = 0.450125!
        '
        'Line2Title1
        '
        Me.Line2Title1.Height = 0!
        Me.Line2Title1.Left = 1.968!
        Me.Line2Title1.LineWeight = 1.0!
        Me.Line2Title1.Name = "Line2Title1"
        Me.Line2Title1.Top = 0.480125!
        Me.Line2Title1.Width = 3.131988!
        Me.Line2Title1.X1 = 1.968!
        Me.Line2Title1.X2 = 5.099988!
        Me.Line2Title1.Y1 = 0.480125!
        Me.Line2Title1.Y2 = 0.480125!
        '
        'Title1
        '
        Me.Title1.CanGrow = False
        Me.Title1.Height = 0.252!
        Me.Title1.Left = 2.0!
        Me.Title1.Name = "Title1"
        Me.Title1.Style = "font-size: 16pt; text-align: center; vertical-align: middle; ddo-char-set: 1"
        Me.Title1.Text = "販売費及び一般管理費比較表"
        Me.Title1.Top = 0.154125!
        Me.Title1.Width = 3.0625!
        '
        'KomonsakiNameShita
        '
        Me.KomonsakiNameShita.CanGrow = False
        Me.KomonsakiNameShita.Height = 0.188!
        Me.KomonsakiNameShita.Left = 0.078!
        Me.KomonsakiNameShita.Name = "KomonsakiNameShita"
        Me.KomonsakiNameShita.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KomonsakiNameShita.Text = "株式会社　サンプルＸ１２３４５６７８９＠"
        Me.KomonsakiNameShita.Top = 0.634!
        Me.KomonsakiNameShita.Width = 3.109!
        '
        'Title2
        '
        Me.Title2.CanGrow = False
        Me.Title2.Height = 0.2007874!
        Me.Title2.Left = 1.564097!
        Me.Title2.Name = "Title2"
        Me.Title2.Style = "font-size: 12pt; text-align: center; vertical-align: bottom; ddo-char-set: 1"
        Me.Title2.Text = "負 　債 　及 　び 　純 　資 　産 　の 　部"
        Me.Title2.Top = 0.01!
        Me.Title2.Width = 3.855807!
        '
        'Line23_u
        '
        Me.Line23_u.Height = 0!
        Me.Line23_u.Left = 0!
        Me.Line23_u.LineWeight = 2.0!
        Me.Line23_u.Name = "Line23_u"
        Me.Line23_u.Top = 0.214!
        Me.Line23_u.Width = 6.975!
        Me.Line23_u.X1 = 0!
        Me.Line23_u.X2 = 6.975!
        Me.Line23_u.Y1 = 0.214!
        Me.Line23_u.Y2 = 0.214!
        '
        'Line24
        '
        Me.Line24.AnchorBottom = True
        Me.Line24.Height = 0.22!
        Me.Line24.Left = 0.009!
        Me.Line24.LineWeight = 3.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 0.0!
        Me.Line24.Width = 0.0!
        Me.Line24.X1 = 0.009!
        Me.Line24.X2 = 0.009!
        Me.Line24.Y1 = 0.0!
        Me.Line24.Y2 = 0.22!
        '
        'Line25
        '
        Me.Line25.AnchorBottom = True
        Me.Line25.Height = 0.22!
        Me.Line25.Left = 6.975!
        Me.Line25.LineWeight = 3.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 0.0!
        Me.Line25.Width = 0.0!
        Me.Line25.X1 = 6.975!
        Me.Line25.X2 = 6.975!
        Me.Line25.Y1 = 0.0!
        Me.Line25.Y2 = 0.22!
        '
        'Label3
        '
        Me.Label3.Height = 0.188!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 6.453125!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: botto" & _
    "m; ddo-char-set: 1"
        Me.Label3.Text = "前期比"
        Me.Label3.Top = 0.016!
        Me.Label3.Width = 0.547!
        '
        'ZenkiLabel
        '
        Me.ZenkiLabel.CanGrow = False
        Me.ZenkiLabel.Height = 0.188!
        Me.ZenkiLabel.Left = 3.42625!
        Me.ZenkiLabel.Name = "ZenkiLabel"
        Me.ZenkiLabel.Style = "font-size: 10.8pt; text-align: center; vertical-align: bottom; ddo-char-set: 1"
        Me.ZenkiLabel.Text = "前　期　同　月"
        Me.ZenkiLabel.Top = 0.016!
        Me.ZenkiLabel.Width = 1.47!
        '
        'Line3
        '
        Me.Line3.AnchorBottom = True
        Me.Line3.Height = 0.22!
        Me.Line3.Left = 0.009!
        Me.Line3.LineWeight = 3.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 0.009!
        Me.Line3.X2 = 0.009!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 0.22!
        '
        'Line4
        '
        Me.Line4.AnchorBottom = True
        Me.Line4.Height = 0.22!
        Me.Line4.Left = 6.975!
        Me.Line4.LineWeight = 3.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 6.975!
        Me.Line4.X2 = 6.975!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 0.22!
        '
        'Label
        '
        Me.Label.Height = 0.188!
        Me.Label.HyperLink = Nothing
        Me.Label.Left = 0.046875!
        Me.Label.Name = "Label"
        Me.Label.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: botto" & _
    "m; ddo-char-set: 1"
        Me.Label.Text = "科　　　   　目"
        Me.Label.Top = 0.016!
        Me.Label.Width = 1.75!
        '
        'Line5
        '
        Me.Line5.AnchorBottom = True
        Me.Line5.Height = 0.22!
        Me.Line5.Left = 1.847375!
        Me.Line5.LineWeight = 2.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 1.847375!
        Me.Line5.X2 = 1.847375!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 0.22!
        '
        'Line6
        '
        Me.Line6.AnchorBottom = True
        Me.Line6.Height = 0.22!
        Me.Line6.Left = 3.395!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.0!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 3.395!
        Me.Line6.X2 = 3.395!
        Me.Line6.Y1 = 0.0!
        Me.Line6.Y2 = 0.22!
        '
        'Line11
        '
        Me.Line11.AnchorBottom = True
        Me.Line11.Height = 0.22!
        Me.Line11.Left = 4.928!
        Me.Line11.LineWeight = 2.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 4.928!
        Me.Line11.X2 = 4.928!
        Me.Line11.Y1 = 0.0!
        Me.Line11.Y2 = 0.22!
        '
        'Line13
        '
        Me.Line13.AnchorBottom = True
        Me.Line13.Height = 0.22!
        Me.Line13.Left = 6.46!
        Me.Line13.LineWeight = 2.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.0!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 6.46!
        Me.Line13.X2 = 6.46!
        Me.Line13.Y1 = 0.0!
        Me.Line13.Y2 = 0.22!
        '
        'Label1
        '
        Me.Label1.Height = 0.188!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 1.98475!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: botto" & _
    "m; ddo-char-set: 1"
        Me.Label1.Text = "当　　　　　期"
        Me.Label1.Top = 0.016!
        Me.Label1.Width = 1.2965!
        '
        'Label2
        '
        Me.Label2.Height = 0.188!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 5.03125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: center; vertical-align: botto" & _
    "m; ddo-char-set: 1"
        Me.Label2.Text = "前期比増減額"
        Me.Label2.Top = 0.016!
        Me.Label2.Width = 1.328125!
        '
        'Line14_u
        '
        Me.Line14_u.Height = 0!
        Me.Line14_u.Left = 0!
        Me.Line14_u.LineWeight = 2.0!
        Me.Line14_u.Name = "Line14_u"
        Me.Line14_u.Top = 0.214!
        Me.Line14_u.Width = 6.975!
        Me.Line14_u.X1 = 0!
        Me.Line14_u.X2 = 6.975!
        Me.Line14_u.Y1 = 0.214!
        Me.Line14_u.Y2 = 0.214!
        '
        'Line7
        '
        Me.Line7.AnchorBottom = True
        Me.Line7.Height = 0.22!
        Me.Line7.Left = 0.009!
        Me.Line7.LineWeight = 3.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.0!
        Me.Line7.Width = 0.0!
        Me.Line7.X1 = 0.009!
        Me.Line7.X2 = 0.009!
        Me.Line7.Y1 = 0.0!
        Me.Line7.Y2 = 0.22!
        '
        'Line15
        '
        Me.Line15.AnchorBottom = True
        Me.Line15.Height = 0.22!
        Me.Line15.Left = 1.847375!
        Me.Line15.LineWeight = 2.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0.0!
        Me.Line15.Width = 0.0!
        Me.Line15.X1 = 1.847375!
        Me.Line15.X2 = 1.847375!
        Me.Line15.Y1 = 0.0!
        Me.Line15.Y2 = 0.22!
        '
        'Line19
        '
        Me.Line19.AnchorBottom = True
        Me.Line19.Height = 0.22!
        Me.Line19.Left = 3.395!
        Me.Line19.LineWeight = 2.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0.0!
        Me.Line19.Width = 0.0!
        Me.Line19.X1 = 3.395!
        Me.Line19.X2 = 3.395!
        Me.Line19.Y1 = 0.0!
        Me.Line19.Y2 = 0.22!
        '
        'Line20
        '
        Me.Line20.AnchorBottom = True
        Me.Line20.Height = 0.22!
        Me.Line20.Left = 4.928!
        Me.Line20.LineWeight = 2.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 0.0!
        Me.Line20.Width = 0.0!
        Me.Line20.X1 = 4.928!
        Me.Line20.X2 = 4.928!
        Me.Line20.Y1 = 0.0!
        Me.Line20.Y2 = 0.22!
        '
        'Line21
        '
        Me.Line21.AnchorBottom = True
        Me.Line21.Height = 0.22!
        Me.Line21.Left = 6.46!
        Me.Line21.LineWeight = 2.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 0.0!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 6.46!
        Me.Line21.X2 = 6.46!
        Me.Line21.Y1 = 0.0!
        Me.Line21.Y2 = 0.22!
        '
        'Line22
        '
        Me.Line22.AnchorBottom = True
        Me.Line22.Height = 0.22!
        Me.Line22.Left = 6.975!
        Me.Line22.LineWeight = 3.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 0.0!
        Me.Line22.Width = 0.0!
        Me.Line22.X1 = 6.975!
        Me.Line22.X2 = 6.975!
        Me.Line22.Y1 = 0.0!
        Me.Line22.Y2 = 0.22!
        '
        'TokiZandakaTanni
        '
        Me.TokiZandakaTanni.CanGrow = False
        Me.TokiZandakaTanni.Height = 0.188!
        Me.TokiZandakaTanni.Left = 2.985!
        Me.TokiZandakaTanni.Name = "TokiZandakaTanni"
        Me.TokiZandakaTanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.TokiZandakaTanni.Text = "千円"
        Me.TokiZandakaTanni.Top = 0.016!
        Me.TokiZandakaTanni.Width = 0.375!
        '
        'ZenkiZandakaTanni
        '
        Me.ZenkiZandakaTanni.CanGrow = False
        Me.ZenkiZandakaTanni.Height = 0.188!
        Me.ZenkiZandakaTanni.Left = 4.5175!
        Me.ZenkiZandakaTanni.Name = "ZenkiZandakaTanni"
        Me.ZenkiZandakaTanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ZenkiZandakaTanni.Text = "千円"
        Me.ZenkiZandakaTanni.Top = 0.016!
        Me.ZenkiZandakaTanni.Width = 0.375!
        '
        'ZenkihiTanni
        '
        Me.ZenkihiTanni.CanGrow = False
        Me.ZenkihiTanni.Height = 0.188!
        Me.ZenkihiTanni.Left = 6.05!
        Me.ZenkihiTanni.Name = "ZenkihiTanni"
        Me.ZenkihiTanni.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ZenkihiTanni.Text = "千円"
        Me.ZenkihiTanni.Top = 0.016!
        Me.ZenkihiTanni.Width = 0.375!
        '
        'LblPercent
        '
        Me.LblPercent.Height = 0.188!
        Me.LblPercent.HyperLink = Nothing
        Me.LblPercent.Left = 6.5!
        Me.LblPercent.Name = "LblPercent"
        Me.LblPercent.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; vertical-align: middle" & _
    "; ddo-char-set: 1"
        Me.LblPercent.Text = "％"
        Me.LblPercent.Top = 0.016!
        Me.LblPercent.Width = 0.437!
        '
        'TokiZandakaKakkoL
        '
        Me.TokiZandakaKakkoL.CanGrow = False
        Me.TokiZandakaKakkoL.Height = 0.188!
        Me.TokiZandakaKakkoL.Left = 1.83375!
        Me.TokiZandakaKakkoL.Name = "TokiZandakaKakkoL"
        Me.TokiZandakaKakkoL.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.TokiZandakaKakkoL.Text = "【"
        Me.TokiZandakaKakkoL.Top = 0.016!
        Me.TokiZandakaKakkoL.Width = 0.159!
        '
        'ZenkiZandakaKakkoR
        '
        Me.ZenkiZandakaKakkoR.CanGrow = False
        Me.ZenkiZandakaKakkoR.Height = 0.188!
        Me.ZenkiZandakaKakkoR.Left = 4.78625!
        Me.ZenkiZandakaKakkoR.Name = "ZenkiZandakaKakkoR"
        Me.ZenkiZandakaKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.ZenkiZandakaKakkoR.Text = "】"
        Me.ZenkiZandakaKakkoR.Top = 0.017!
        Me.ZenkiZandakaKakkoR.Width = 0.16!
        '
        'KamokuName1
        '
        Me.KamokuName1.CanGrow = False
        Me.KamokuName1.Height = 0.188!
        Me.KamokuName1.Left = 0.171625!
        Me.KamokuName1.Name = "KamokuName1"
        Me.KamokuName1.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.KamokuName1.Text = "＠２３４５６７８９０"
        Me.KamokuName1.Top = 0.016!
        Me.KamokuName1.Width = 1.52!
        '
        'ZenkihiZogengakuKakkoL
        '
        Me.ZenkihiZogengakuKakkoL.CanGrow = False
        Me.ZenkihiZogengakuKakkoL.Height = 0.188!
        Me.ZenkihiZogengakuKakkoL.Left = 4.89875!
        Me.ZenkihiZogengakuKakkoL.Name = "ZenkihiZogengakuKakkoL"
        Me.ZenkihiZogengakuKakkoL.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ZenkihiZogengakuKakkoL.Text = "【"
        Me.ZenkihiZogengakuKakkoL.Top = 0.01649999!
        Me.ZenkihiZogengakuKakkoL.Width = 0.16!
        '
        'Line
        '
        Me.Line.AnchorBottom = True
        Me.Line.Height = 0.22!
        Me.Line.Left = 4.927501!
        Me.Line.LineWeight = 2.0!
        Me.Line.Name = "Line"
        Me.Line.Top = 0.0!
        Me.Line.Width = 0.0!
        Me.Line.X1 = 4.927501!
        Me.Line.X2 = 4.927501!
        Me.Line.Y1 = 0.0!
        Me.Line.Y2 = 0.22!
        '
        'ZenkiZandakaKakkoL
        '
        Me.ZenkiZandakaKakkoL.CanGrow = False
        Me.ZenkiZandakaKakkoL.Height = 0.188!
        Me.ZenkiZandakaKakkoL.Left = 3.36625!
        Me.ZenkiZandakaKakkoL.Name = "ZenkiZandakaKakkoL"
        Me.ZenkiZandakaKakkoL.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.ZenkiZandakaKakkoL.Text = "【"
        Me.ZenkiZandakaKakkoL.Top = 0.016!
        Me.ZenkiZandakaKakkoL.Width = 0.159!
        '
        'KamokuName1KakkoR
        '
        Me.KamokuName1KakkoR.CanGrow = False
        Me.KamokuName1KakkoR.Height = 0.188!
        Me.KamokuName1KakkoR.Left = 1.689625!
        Me.KamokuName1KakkoR.Name = "KamokuName1KakkoR"
        Me.KamokuName1KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuName1KakkoR.Text = "】"
        Me.KamokuName1KakkoR.Top = 0.016!
        Me.KamokuName1KakkoR.Width = 0.159!
        '
        'TokiZandakaKakkoR
        '
        Me.TokiZandakaKakkoR.CanGrow = False
        Me.TokiZandakaKakkoR.Height = 0.188!
        Me.TokiZandakaKakkoR.Left = 3.25375!
        Me.TokiZandakaKakkoR.Name = "TokiZandakaKakkoR"
        Me.TokiZandakaKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.TokiZandakaKakkoR.Text = "】"
        Me.TokiZandakaKakkoR.Top = 0.016!
        Me.TokiZandakaKakkoR.Width = 0.16!
        '
        'TokiZandaka
        '
        Me.TokiZandaka.CanGrow = False
        Me.TokiZandaka.Height = 0.188!
        Me.TokiZandaka.Left = 1.77375!
        Me.TokiZandaka.Name = "TokiZandaka"
        Me.TokiZandaka.OutputFormat = resources.GetString("TokiZandaka.OutputFormat")
        Me.TokiZandaka.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.TokiZandaka.Text = "△234,567,890,123"
        Me.TokiZandaka.Top = 0.016!
        Me.TokiZandaka.Width = 1.5!
        '
        'ZenkihiZogengakuKakkoR
        '
        Me.ZenkihiZogengakuKakkoR.CanGrow = False
        Me.ZenkihiZogengakuKakkoR.Height = 0.188!
        Me.ZenkihiZogengakuKakkoR.Left = 6.31875!
        Me.ZenkihiZogengakuKakkoR.Name = "ZenkihiZogengakuKakkoR"
        Me.ZenkihiZogengakuKakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.ZenkihiZogengakuKakkoR.Text = "】"
        Me.ZenkihiZogengakuKakkoR.Top = 0.016!
        Me.ZenkihiZogengakuKakkoR.Width = 0.16!
        '
        'KamokuName1KakkoF
        '
        Me.KamokuName1KakkoF.CanGrow = False
        Me.KamokuName1KakkoF.Height = 0.188!
        Me.KamokuName1KakkoF.Left = -0.0005000011!
        Me.KamokuName1KakkoF.Name = "KamokuName1KakkoF"
        Me.KamokuName1KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuName1KakkoF.Text = "【"
        Me.KamokuName1KakkoF.Top = 0.016!
        Me.KamokuName1KakkoF.Width = 0.159!
        '
        'Line8
        '
        Me.Line8.AnchorBottom = True
        Me.Line8.Height = 0.22!
        Me.Line8.Left = 1.846875!
        Me.Line8.LineWeight = 2.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 1.846875!
        Me.Line8.X2 = 1.846875!
        Me.Line8.Y1 = 0.0!
        Me.Line8.Y2 = 0.22!
        '
        'Line9
        '
        Me.Line9.AnchorBottom = True
        Me.Line9.Height = 0.22!
        Me.Line9.Left = 0.009!
        Me.Line9.LineWeight = 3.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 0.009!
        Me.Line9.X2 = 0.009!
        Me.Line9.Y1 = 0.0!
        Me.Line9.Y2 = 0.22!
        '
        'Line12
        '
        Me.Line12.AnchorBottom = True
        Me.Line12.Height = 0.22!
        Me.Line12.Left = 3.395!
        Me.Line12.LineWeight = 2.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.0!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 3.395!
        Me.Line12.X2 = 3.395!
        Me.Line12.Y1 = 0.0!
        Me.Line12.Y2 = 0.22!
        '
        'Line2_u
        '
        Me.Line2_u.Height = 0!
        Me.Line2_u.Left = 0!
        Me.Line2_u.LineWeight = 2.0!
        Me.Line2_u.Name = "Line2_u"
        Me.Line2_u.Top = 0.214!
        Me.Line2_u.Width = 6.975!
        Me.Line2_u.X1 = 0!
        Me.Line2_u.X2 = 6.975!
        Me.Line2_u.Y1 = 0.214!
        Me.Line2_u.Y2 = 0.214!
        '
        'Line1
        '
        Me.Line1.AnchorBottom = True
        Me.Line1.Height = 0.22!
        Me.Line1.Left = 6.46!
        Me.Line1.LineWeight = 2.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 6.46!
        Me.Line1.X2 = 6.46!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 0.22!
        '
        'Zenkihi
        '
        Me.Zenkihi.CanGrow = False
        Me.Zenkihi.Height = 0.177!
        Me.Zenkihi.Left = 6.47!
        Me.Zenkihi.Name = "Zenkihi"
        Me.Zenkihi.OutputFormat = resources.GetString("Zenkihi.OutputFormat")
        Me.Zenkihi.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.Zenkihi.Text = "823456"
        Me.Zenkihi.Top = 0.016!
        Me.Zenkihi.Width = 0.495!
        '
        'ZenkihiZogengaku
        '
        Me.ZenkihiZogengaku.CanGrow = False
        Me.ZenkihiZogengaku.Height = 0.188!
        Me.ZenkihiZogengaku.Left = 4.83875!
        Me.ZenkihiZogengaku.Name = "ZenkihiZogengaku"
        Me.ZenkihiZogengaku.OutputFormat = resources.GetString("ZenkihiZogengaku.OutputFormat")
        Me.ZenkihiZogengaku.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: mid" & _
    "dle; white-space: nowrap; ddo-char-set: 1"
        Me.ZenkihiZogengaku.Text = "△234,567,890,123"
        Me.ZenkihiZogengaku.Top = 0.016!
        Me.ZenkihiZogengaku.Width = 1.5!
        '
        'ZenkiZandaka
        '
        Me.ZenkiZandaka.CanGrow = False
        Me.ZenkiZandaka.Height = 0.188!
        Me.ZenkiZandaka.Left = 3.30625!
        Me.ZenkiZandaka.Name = "ZenkiZandaka"
        Me.ZenkiZandaka.OutputFormat = resources.GetString("ZenkiZandaka.OutputFormat")
        Me.ZenkiZandaka.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: midd" & _
    "le; white-space: nowrap; ddo-char-set: 1"
        Me.ZenkiZandaka.Text = "△234,567,890,123"
        Me.ZenkiZandaka.Top = 0.016!
        Me.ZenkiZandaka.Width = 1.5!
        '
        'KamokuName2
        '
        Me.KamokuName2.CanGrow = False
        Me.KamokuName2.Height = 0.188!
        Me.KamokuName2.Left = 0.40575!
        Me.KamokuName2.Name = "KamokuName2"
        Me.KamokuName2.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.KamokuName2.Text = "１２３４５６７８"
        Me.KamokuName2.Top = 0.01600003!
        Me.KamokuName2.Width = 1.22!
        '
        'KamokuName2KakkoF
        '
        Me.KamokuName2KakkoF.CanGrow = False
        Me.KamokuName2KakkoF.Height = 0.188!
        Me.KamokuName2KakkoF.Left = 0.234375!
        Me.KamokuName2KakkoF.Name = "KamokuName2KakkoF"
        Me.KamokuName2KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuName2KakkoF.Text = "【"
        Me.KamokuName2KakkoF.Top = 0.01600003!
        Me.KamokuName2KakkoF.Width = 0.159!
        '
        'KamokuName2KakkoR
        '
        Me.KamokuName2KakkoR.CanGrow = False
        Me.KamokuName2KakkoR.Height = 0.188!
        Me.KamokuName2KakkoR.Left = 1.61175!
        Me.KamokuName2KakkoR.Name = "KamokuName2KakkoR"
        Me.KamokuName2KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuName2KakkoR.Text = "】"
        Me.KamokuName2KakkoR.Top = 0.01600003!
        Me.KamokuName2KakkoR.Width = 0.159!
        '
        'KamokuName3
        '
        Me.KamokuName3.CanGrow = False
        Me.KamokuName3.Height = 0.188!
        Me.KamokuName3.Left = 0.406!
        Me.KamokuName3.Name = "KamokuName3"
        Me.KamokuName3.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.KamokuName3.Text = "１２３４５６７８９"
        Me.KamokuName3.Top = 0.016!
        Me.KamokuName3.Width = 1.365!
        '
        'KamokuName4
        '
        Me.KamokuName4.CanGrow = False
        Me.KamokuName4.Height = 0.188!
        Me.KamokuName4.Left = 0.093!
        Me.KamokuName4.Name = "KamokuName4"
        Me.KamokuName4.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; white-space: nowrap;" & _
    " ddo-char-set: 1"
        Me.KamokuName4.Text = "＠０１２３４５６７８９"
        Me.KamokuName4.Top = 0.016!
        Me.KamokuName4.Width = 1.688!
        '
        'KamokuName3KakkoR
        '
        Me.KamokuName3KakkoR.CanGrow = False
        Me.KamokuName3KakkoR.Height = 0.188!
        Me.KamokuName3KakkoR.Left = 1.768!
        Me.KamokuName3KakkoR.Name = "KamokuName3KakkoR"
        Me.KamokuName3KakkoR.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuName3KakkoR.Text = "】"
        Me.KamokuName3KakkoR.Top = 0.016!
        Me.KamokuName3KakkoR.Width = 0.159!
        '
        'KamokuName4KakkoF
        '
        Me.KamokuName4KakkoF.CanGrow = False
        Me.KamokuName4KakkoF.Height = 0.188!
        Me.KamokuName4KakkoF.Left = -0.063!
        Me.KamokuName4KakkoF.Name = "KamokuName4KakkoF"
        Me.KamokuName4KakkoF.Style = "font-size: 10.8pt; text-align: right; vertical-align: middle; ddo-char-set: 1"
        Me.KamokuName4KakkoF.Text = "【"
        Me.KamokuName4KakkoF.Top = 0.016!
        Me.KamokuName4KakkoF.Width = 0.159!
        '
        'Line10
        '
        Me.Line10.AnchorBottom = True
        Me.Line10.Height = 0.22!
        Me.Line10.Left = 6.975!
        Me.Line10.LineWeight = 3.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 6.975!
        Me.Line10.X2 = 6.975!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 0.22!
        '
        'SubReport
        '
        Me.SubReport.CloseBorder = False
        Me.SubReport.Height = 0.1875!
        Me.SubReport.Left = 0!
        Me.SubReport.Name = "SubReport"
        Me.SubReport.Report = Nothing
        Me.SubReport.ReportName = "ZaiKsHikakuKessanshoOutputEditSub2"
        Me.SubReport.Top = 0!
        Me.SubReport.Width = 6.9375!
        '
        'Biko
        '
        Me.Biko.CanGrow = False
        Me.Biko.Height = 0.188!
        Me.Biko.Left = 0.5154999!
        Me.Biko.Name = "Biko"
        Me.Biko.Style = "font-size: 10.8pt; text-align: left; vertical-align: middle; ddo-char-set: 1"
        Me.Biko.Text = "１２３４５６７８９０１２３４５６７８"
        Me.Biko.Top = 0.0005000011!
        Me.Biko.Width = 2.797!
        '
        'Label4
        '
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.0625!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 10.8pt; ddo-char-set: 1"
        Me.Label4.Text = "（注）"
        Me.Label4.Top = 0!
        Me.Label4.Width = 0.5!
        '
        'ZaiKsHikakuKessanshoOutputEditSub
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.6!
        Me.PageSettings.Margins.Left = 0.7!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.6!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 7.0!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-s" & _
    "ize-adjust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FromJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToJigyoNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiNameUe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomonsakiNameShita, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Title2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiLabel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokiZandakaTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiZandakaTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkihiTanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LblPercent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokiZandakaKakkoL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiZandakaKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkihiZogengakuKakkoL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiZandakaKakkoL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName1KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokiZandakaKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokiZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkihiZogengakuKakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName1KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Zenkihi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkihiZogengaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZenkiZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName2KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName2KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName3KakkoR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName4KakkoF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Biko, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' Builds the sections and controls before any report event can fire, and then sets the
    ''' base-class flag.
    ''' </summary>
    Sub New()
        InitializeComponent()
        BoldOutputPermit = False    'ボールド出力不許可
    End Sub

#Region "レポートイベント"

    ''' <summary>
    ''' レポート実行開始
    ''' </summary>
    Private Sub ZaiKsHikakuKessanshoOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The first Select sizes the header, and the second attaches the footnote subreport, picks
        ' the data table and computes the row height. Group headers are resized only after
        ' m_gyoKanLv is known.
        Try

            ' CType throws if Customize holds another type. Every later event reads m_CustomInfo,
            ' so this assignment must come first.
            m_CustomInfo = CType(OutputInfo.Customize, ZaiKsKessanshoResultData)

            ' All six codes have a case. Any other code leaves the designer header height of 0.85
            ' inch and leaves Line18 at 0.85.
            Select Case m_CustomInfo.OutputShorikbn

                Case OutputKbnShisan, OutputKbnFusaiJunShisan

                    ' CanGrow stays False so the header keeps exactly the height that GetGyoKan
                    ' assumes and Line18 stays on its bottom edge.
                    ReportHeader.CanGrow = False
                    ReportHeader.Height = ReportHeaderHeight1
                    Line18.Y1 = ReportHeaderUnderLinePosition1
                    Line18.Y2 = ReportHeaderUnderLinePosition1

                ' These statements print both the from and to period lines. ToJigyoNendo ends at
                ' 0.634 + 0.197 = 0.831 inch, which fits only in the 0.85 inch header.
                Case OutputKbnSoneki, OutputKbnHankanhi, OutputKbnSeizoGenka

                    ReportHeader.CanGrow = False
                    ReportHeader.Height = ReportHeaderHeight2
                    Line18.Y1 = ReportHeaderUnderLinePosition2
                    Line18.Y2 = ReportHeaderUnderLinePosition2

                ' For inventory, the header height must agree with ReportHeader_Format.
                ' HanbaihiNextPageKbn selects the upper Title row and company name; otherwise
                ' Title1 and KomonsakiNameShita sit lower in the taller header.
                Case OutputKbnTanaOroshi

                    ' True gives the 0.66 inch header with the upper Title and company name.
                    ' ReportHeader_Format makes the same test, so the two places must change
                    ' together.
                    If m_CustomInfo.HanbaihiNextPageKbn Then
                        ReportHeader.Height = ReportHeaderHeight1
                        Line18.Y1 = ReportHeaderUnderLinePosition1
                        Line18.Y2 = ReportHeaderUnderLinePosition1
                    Else
                        ReportHeader.Height = ReportHeaderHeight2
                        Line18.Y1 = ReportHeaderUnderLinePosition2
                        Line18.Y2 = ReportHeaderUnderLinePosition2
                    End If

            End Select

            ' Each case sets m_DataSource before it calls GetGyoKan. For the two balance sheet
            ' parts it also fills m_GetDataRow first, because GetGyoKan reads both.
            Select Case m_CustomInfo.OutputShorikbn
                Case OutputKbnShisan

                    '改ページ/別紙添付する場合
                    If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then

                        ' The footer is shown even if no footnote row is kept, unlike the
                        ' liability case.
                        ReportFooter.Visible = True

                        '表示する資産科目
                        Dim CountGetDataRow As Integer = 0
                        Dim I As Integer
                        ' Starting from an empty array rather than Nothing lets GetGyoKan read
                        ' Length as 0 when no row qualifies.
                        m_GetDataRow = New DataRow() {}
                        ' Only footnote rows with a nonzero current or prior amount are kept. When
                        ' none are kept, the footer stays visible with an empty subreport.
                        For I = 0 To m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Count - 1
                            ' A row is kept when either amount is nonzero. For example, current 0
                            ' with prior 500 is kept, while 0 with 0 is dropped. Or evaluates both
                            ' sides.
                            If Not m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(I).KyakuchuKanjoToukiKingaku = 0 _
                             Or Not m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(I).KyakuchuKanjoZenkiKingaku = 0 Then

                                ' Grows the array by one slot for each kept row and keeps the
                                ' source table's order.
                                ReDim Preserve m_GetDataRow(CountGetDataRow)
                                m_GetDataRow(CountGetDataRow) = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(I)
                                CountGetDataRow = CountGetDataRow + 1
                            End If
                        Next

                        '資産科目レポート
                        Dim mReport As New ZaiKsHikakuKessanshoOutputEditSub2
                        ' The subreport gets this report's UserContext before its settings and
                        ' data are set.
                        mReport.UserContext = Me.UserContext
                        ' The subreport receives the same m_CustomInfo, so both read the same
                        ' output settings.
                        CType(mReport, AREditBase).OutputInfo.Customize = m_CustomInfo
                        ' Binding to the filtered array means the subreport prints only the kept
                        ' rows.
                        mReport.DataSource = m_GetDataRow
                        ' Clears the subreport's report script, so no script runs inside it.
                        mReport.Script = ""
                        SubReport.Report = mReport

                    Else

                        '別紙を添付する場合
                        If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then

                            ReportFooter.Visible = False

                        End If

                    End If

                    ' The asset and liability parts show GroupHeader1 for their part title.
                    GroupHeader1.Visible = True
                    m_DataSource = m_CustomInfo.ShisanDs.C_ZaiKessanshoZandaka
                    '行間レベルを階層毎に取得
                    m_gyoKanLv = GetGyoKan()

                Case OutputKbnFusaiJunShisan

                    '改ページ/別紙添付する場合
                    If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then
                        ReportFooter.Visible = True

                        '負債科目
                        m_GetDataRow = New DataRow() {}
                        Dim CountGetDataRow As Integer = 0
                        Dim i As Integer
                        'MPT誤対応のため追加
                        Dim intLoopCount As Integer
                        ' Computed once before the loop. An empty table gives -1, so the loop body
                        ' never runs.
                        intLoopCount = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.Rows.Count - 1
                        For i = 0 To intLoopCount
                            ' Liability footnotes are filtered on non-empty note text rather than
                            ' on amounts, and the footer is hidden when none remain.
                            If Not m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(i).KyakuchuChui.Equals(String.Empty) Then
                                ReDim Preserve m_GetDataRow(CountGetDataRow)
                                m_GetDataRow(CountGetDataRow) = m_CustomInfo.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu(i)
                                CountGetDataRow = CountGetDataRow + 1
                            End If
                        Next

                        ' Hiding the footer leaves the subreport attached but unprinted.
                        If m_GetDataRow.Length = 0 Then
                            ReportFooter.Visible = False
                        End If

                        '負債科目レポート
                        Dim mReport As New ZaiKsHikakuKessanshoOutputEditSub3
                        mReport.UserContext = Me.UserContext
                        ' Both subreport classes receive the same settings object as this report.
                        CType(mReport, AREditBase).OutputInfo.Customize = m_CustomInfo
                        mReport.DataSource = m_GetDataRow
                        mReport.Script = ""
                        SubReport.Report = mReport

                    Else    '別紙を添付する場合

                        If m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then

                            ReportFooter.Visible = False

                        End If

                    End If

                    GroupHeader1.Visible = True
                    m_DataSource = m_CustomInfo.FusaiJunshisanDs.C_ZaiKessanshoZandaka
                    '行間レベルを階層毎に取得
                    m_gyoKanLv = GetGyoKan()

                Case OutputKbnSoneki

                    '改ページ/別紙添付する場合
                    If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then  '改ページ
                        ' String.Empty.Equals returns False for Nothing, so a note of Nothing
                        ' counts as present and shows the footer.
                        If Not String.Empty.Equals(m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui) Then
                            ' Visibility depends only on the note text. ReportFooter_Format later
                            ' copies the same note into Biko.
                            ReportFooter.Visible = True
                        Else
                            ReportFooter.Visible = False
                        End If
                    Else    '別紙を添付する場合
                        ' When the notes go on a separate sheet, nothing is printed in the footer.
                        ReportFooter.Visible = False
                    End If

                    ' The income statement footer carries only the note text, never the subreport.
                    SubReport.Visible = False
                    ' With GroupHeader1 hidden, GetGyoKan counts only two group headers for this
                    ' statement.
                    GroupHeader1.Visible = False
                    m_DataSource = m_CustomInfo.SonekiDs.C_ZaiKessanshoZandaka
                    '行間レベルを階層毎に取得
                    m_gyoKanLv = GetGyoKan()

                Case OutputKbnHankanhi, OutputKbnTanaOroshi, OutputKbnSeizoGenka

                    ' These three statements have neither a footer nor a part header, so GetGyoKan
                    ' reserves no footer space for them.
                    ReportFooter.Visible = False
                    GroupHeader1.Visible = False

                    ' The branch selects the table by code. The same GetGyoKan call follows in
                    ' each branch.
                    If (m_CustomInfo.OutputShorikbn = OutputKbnSeizoGenka) Then
                        m_DataSource = m_CustomInfo.SeizogenkaDs.C_ZaiKessanshoZandaka
                        '行間レベルを階層毎に取得
                        m_gyoKanLv = GetGyoKan()

                    ElseIf (m_CustomInfo.OutputShorikbn = OutputKbnTanaOroshi) Then
                        m_DataSource = m_CustomInfo.TanaoroshiDs.C_ZaiKessanshoZandaka
                        '行間レベルを階層毎に取得
                        m_gyoKanLv = GetGyoKan()

                    ElseIf (m_CustomInfo.OutputShorikbn = OutputKbnHankanhi) Then
                        m_DataSource = m_CustomInfo.HankanhiDs.C_ZaiKessanshoZandaka
                        '行間レベルを階層毎に取得
                        m_gyoKanLv = GetGyoKan()
                    End If

            End Select

            ' All three headers are resized even when GroupHeader1 is hidden.
            Me.SetSectionHeightAndArrangement(GroupHeader1, m_gyoKanLv)
            ' Group headers take the same row height as detail rows, e.g. 0.4 inch on a sparsely
            ' filled single page.
            Me.SetSectionHeightAndArrangement(GroupHeader2, m_gyoKanLv)
            Me.SetSectionHeightAndArrangement(GroupHeader3, m_gyoKanLv)

            '均等割付項目設定
            JustifyFieldCount = CInt(KintouWaritukeCount)
            ' JustifyFull is called from the Format events, which run after this setup.
            JustifyLength = CInt(KintouWaritukeLength)
            ' Only these three sections are prepared. Later, JustifyFull is called on Title and
            ' Title1 in the header and on the four name boxes in the detail.
            JustifyFieldInit(ReportHeader)
            JustifyFieldInit(GroupHeader1)
            JustifyFieldInit(Detail)

        Catch ex As Exception
            ' A bare Throw rethrows the caught exception with its original stack trace. Every
            ' handler here uses the same pattern.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' データセットの設定
    ''' </summary>
    Private Sub ZaiKsHikakuKessanshoOutputEditSub_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        ' Runs before records are fetched. Each string must match a column name in the rows handed
        ' to the report.
        Try
            ' These strings are column names looked up in the bound data table.
            TokiZandaka.DataField = "TokiZandaka"
            ZenkiZandaka.DataField = "ZenkiZandaka"
            ZenkihiZogengaku.DataField = "ZenkihiZogenkaku"
            Zenkihi.DataField = "Zenkihi"
        Catch ex As Exception
            Throw
        End Try
    End Sub

#End Region

#Region "セクションイベント"

    ''' <summary>ヘッダ部発行時イベント</summary>
    Private Sub ReportHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReportHeader.Format
        ' Runs each time the report header is formatted.
        Try
            ' The base handler runs first, and every title, line and name is then reset, so no
            ' value carries over from a previous statement type.
            Me.ReportHeaderFormat(sender, e)

            '見出しを出力
            Title.Value = ""
            Title1.Value = ""

            Line1Title.Visible = False
            Line2Title.Visible = False
            Line1Title1.Visible = False
            Line2Title1.Visible = False

            ' Each case shows only the rule pair under the box that receives text, so no double
            ' rule is drawn under an empty heading.
            Select Case m_CustomInfo.OutputShorikbn
                Case OutputKbnShisan, OutputKbnFusaiJunShisan
                    Title.Value = Taishaku
                    Line1Title.Visible = True
                    Line2Title.Visible = True
                Case OutputKbnSoneki
                    Title.Value = Soneki
                    Line1Title.Visible = True
                    Line2Title.Visible = True
                Case OutputKbnHankanhi    '販管費
                    Title.Value = HanKanhi
                    Line1Title.Visible = True
                    Line2Title.Visible = True
                Case OutputKbnTanaOroshi  '棚卸資産の内訳
                    ' Uses the same flag as ReportStart: true means the upper Title with the 0.66
                    ' inch header, and false means the lower Title1 with the 0.85 inch header.
                    If m_CustomInfo.HanbaihiNextPageKbn Then
                        Title.Value = TanaOroshi
                        Title1.Value = ""
                        Line1Title.Visible = True
                        Line2Title.Visible = True
                    Else
                        Title.Value = ""
                        Title1.Value = TanaOroshi
                        Line1Title1.Visible = True
                        Line2Title1.Visible = True
                    End If

                Case OutputKbnSeizoGenka  '製造原価
                    ' The manufacturing cost title is "比較" followed by the configured heading
                    ' text.
                    Title.Value = SeizoGenka & m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai
                    Line1Title.Visible = True
                    Line2Title.Visible = True
            End Select

            ' Both titles are justified, including whichever one was left empty.
            JustifyFull(Title, True, KintouWaritukeFontSize, 0, 0)
            JustifyFull(Title1, True, KintouWaritukeFontSize, 0, 0)

            '本掛貸借対照表は会社名が２つ
            KomonsakiName.Value = ""
            ' All three name boxes are cleared so that only the one chosen below prints.
            KomonsakiNameUe.Value = ""
            KomonsakiNameShita.Value = ""

            '期間の設定
            FromJigyoNendo.Value = ""
            ToJigyoNendo.Value = ""

            Select Case m_CustomInfo.OutputShorikbn
                ' The balance sheet parts use the upper name box and the upper date box.
                Case OutputKbnShisan, OutputKbnFusaiJunShisan

                    '表紙名称
                    KomonsakiNameUe.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                    ' The balance sheet is dated at ToNendo only and uses the upper date box.
                    FromJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"

                ' The inventory statement mirrors its title choice. The upper layout fills the
                ' upper boxes, and the lower layout fills KomonsakiNameShita and ToJigyoNendo at
                ' 0.634 inch.
                Case OutputKbnTanaOroshi

                    If m_CustomInfo.HanbaihiNextPageKbn Then
                        '表紙名称
                        KomonsakiNameUe.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                        FromJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"
                    Else
                        '表紙名称
                        KomonsakiNameShita.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                        ToJigyoNendo.Value = ChangeGannen(m_CustomInfo.ToNendo) & "現在"
                    End If

                Case OutputKbnSoneki, OutputKbnHankanhi, OutputKbnSeizoGenka

                    '表紙名称
                    KomonsakiName.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
                    ' Income statement style headers print the period as "自" and "至" lines.
                    FromJigyoNendo.Value = "自 " & ChangeGannen(m_CustomInfo.FromNendo)
                    ' Each period text passes through ChangeGannen before it is prefixed, so a
                    ' first year prints as 元年.
                    ToJigyoNendo.Value = "至 " & ChangeGannen(m_CustomInfo.ToNendo)

            End Select

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs for each group. For codes other than 13 and 14 it blanks Title2, although that header
    ''' is hidden for them anyway.
    ''' </summary>
    Private Sub GroupHeader1_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader1.Format
        Try
            If m_CustomInfo.OutputShorikbn = OutputKbnShisan Then
                Title2.Value = Shisan
            ElseIf m_CustomInfo.OutputShorikbn = OutputKbnFusaiJunShisan Then
                Title2.Value = FusaiJunShisan
            Else
                Title2.Value = ""
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub GroupHeader2_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader2.Format
        Try
            ' ZenkiOutputKingaku values other than 0 and 1 leave the label text as it was.
            If m_CustomInfo.KessanshoShiji.ZenkiOutputKingaku = OutputZenki Then
                ZenkiLabel.Value = Zenki
            ElseIf m_CustomInfo.KessanshoShiji.ZenkiOutputKingaku = OutputZenkiDougetsu Then
                ZenkiLabel.Value = ZenkiDougetsu
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    '単位設定
    Private Sub GroupHeader3_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupHeader3.Format
        ' The unit text is applied again on each GroupHeader3 format, so it always follows
        ' m_CustomInfo.Tanni.
        Try
            ' The same unit text is applied to all three money columns; the ratio column keeps its
            ' fixed ％ label.
            TokiZandakaTanni.Value = m_CustomInfo.Tanni
            ZenkiZandakaTanni.Value = m_CustomInfo.Tanni
            ZenkihiTanni.Value = m_CustomInfo.Tanni
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Runs for each record before Detail.Format formats that record.
    ''' </summary>
    Private Sub ZaiKsHikakuKessanshoOutputEditSub_FetchData(ByVal sender As System.Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Try
            ' These fields are captured per record here and consumed by Detail_Format for the same
            ' row.
            m_NameKakkoKbn = NullReplace.NStr(Me.Fields("NameKakkoKbn").Value)
            m_KingakuKakkoKbn = NullReplace.NStr(Me.Fields("KingakuKakkoKbn").Value)
            m_KasenKbnL = NullReplace.NStr(Me.Fields("KasenKbnL").Value)
            m_KasenKbn = NullReplace.NStr(Me.Fields("KasenKbn").Value)
            m_NameL = NullReplace.NStr(Me.Fields("NameL").Value)
            ' Read as an integer so it can be compared with NameOutPutPosLv0.
            m_NameOutPutPos = NullReplace.NInt(Me.Fields("NameOutPutPos").Value)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>明細部発行時イベント</summary>
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' The base DetailFormat runs before any values are set, and the section height is applied
        ' last.
        Try

            '行間設定後、明細部発行時処理へ
            Me.DetailFormat(sender, e)

            '科目名出力
            If m_NameOutPutPos = NameOutPutPosLv0 Then
                '科目設定
                KamokuName1.Value = m_NameL
                ' Unused boxes are cleared explicitly because each row reuses the same controls,
                ' and the previous row's text would otherwise remain.
                KamokuName2.Value = ""
                KamokuName3.Value = ""
                KamokuName4.Value = ""
                'レ点対応
                KamokuName1KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                ' For codes outside 1 to 3 both helpers return Nothing and the bracket boxes print
                ' blank.
                KamokuName1KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
            Else
                ' Any position other than NameOutPutPosLv0 is printed indented through KamokuName2
                ' to KamokuName4, and the top-level bracket boxes are cleared.
                KamokuName1.Value = ""
                KamokuName2.Value = ""
                KamokuName3.Value = ""
                KamokuName4.Value = ""

                ' Routes the name by Shift_JIS byte length, where full-width characters count 2
                ' bytes. Up to 16 bytes (8 full-width characters) goes to KamokuName2, 17 to 20
                ' bytes to KamokuName3, and 21 bytes or more to the wider, further-left
                ' KamokuName4. Every length falls in exactly one branch.
                If GetByte(m_NameL) < KamokumeiByte17 Then
                    ' For example, 売上原価 is four full-width characters, which is 8 bytes, so it
                    ' goes to KamokuName2.
                    KamokuName2.Value = m_NameL
                ElseIf KamokumeiByte16 < GetByte(m_NameL) And GetByte(m_NameL) < KamokumeiByte21 Then
                    ' For example, a name of nine full-width characters is 18 bytes and goes to
                    ' KamokuName3.
                    KamokuName3.Value = m_NameL
                ElseIf KamokumeiByte20 < GetByte(m_NameL) Then
                    ' For example, a name of eleven full-width characters is 22 bytes and goes to
                    ' KamokuName4.
                    KamokuName4.Value = m_NameL
                End If
                'レ点対応
                KamokuName1KakkoF.Value = ""
                KamokuName1KakkoR.Value = ""
            End If

            '科目名出力（科目に【を出力するための対応）
            If m_NameOutPutPos = NameOutPutPosLv0 Then

                ' Top-level rows clear every indented bracket box so that brackets from an earlier
                ' indented row do not remain.
                KamokuName2KakkoF.Value = String.Empty
                KamokuName2KakkoF.Value = String.Empty
                KamokuName2KakkoR.Value = String.Empty
                KamokuName3KakkoR.Value = String.Empty
                KamokuName4KakkoF.Value = String.Empty

            Else
                '科目には「【」を出さない。
                If GetByte(m_NameL) < KamokumeiByte21 Then
                    ' KamokuName2 and KamokuName3 start at nearly the same left edge, so names
                    ' under 21 bytes share KamokuName2KakkoF as the opening bracket.
                    KamokuName2KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                Else
                    ' Trace for code "1": an 18-byte name gets 【 in KamokuName2KakkoF and 】 in
                    ' KamokuName3KakkoR, with KamokuName2KakkoR and KamokuName4KakkoF blank. A
                    ' 22-byte name gets 】 in KamokuName3KakkoR and 【 in KamokuName4KakkoF only.
                    KamokuName2KakkoF.Value = String.Empty
                End If

                '科目には「】」を出さない。
                If GetByte(m_NameL) < KamokumeiByte17 Then
                    ' The closing bracket sits right after KamokuName2 only for names under 17
                    ' bytes.
                    KamokuName2KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                Else
                    KamokuName2KakkoR.Value = String.Empty
                End If

                '科目には「】」を出さない。
                If KamokumeiByte16 < GetByte(m_NameL) Then
                    ' KamokuName3 and KamokuName4 both end near 1.77 inch, so every name of 17
                    ' bytes or more, including the longest, closes with KamokuName3KakkoR.
                    KamokuName3KakkoR.Value = GetMeishoKakkoR(m_NameKakkoKbn)
                Else
                    KamokuName3KakkoR.Value = String.Empty
                End If

                '科目には「【」を出さない。
                If KamokumeiByte20 < GetByte(m_NameL) Then
                    ' Names of 21 bytes or more start further left, so their opening bracket moves
                    ' to KamokuName4KakkoF.
                    KamokuName4KakkoF.Value = GetMeishoKakkoF(m_NameKakkoKbn)
                Else
                    KamokuName4KakkoF.Value = String.Empty
                End If
            End If

            ' The amount bracket code uses the same table as the name brackets and applies to all
            ' three money columns together. The percent column is never bracketed, and codes other
            ' than 1, 2 and 3 clear all six boxes.
            If m_KingakuKakkoKbn.Equals(MeishoKakkoKbnIti) Then
                ' For example, code "1" puts 【 before and 】 after each of the three amounts on the
                ' row.
                TokiZandakaKakkoL.Value = MeishoKakkoFront1
                TokiZandakaKakkoR.Value = MeishoKakkoBack1
                ZenkiZandakaKakkoL.Value = MeishoKakkoFront1
                ZenkiZandakaKakkoR.Value = MeishoKakkoBack1
                ZenkihiZogengakuKakkoL.Value = MeishoKakkoFront1
                ZenkihiZogengakuKakkoR.Value = MeishoKakkoBack1
            ElseIf m_KingakuKakkoKbn.Equals(MeishoKakkoKbnNi) Then
                TokiZandakaKakkoL.Value = MeishoKakkoFront2
                TokiZandakaKakkoR.Value = MeishoKakkoBack2
                ZenkiZandakaKakkoL.Value = MeishoKakkoFront2
                ZenkiZandakaKakkoR.Value = MeishoKakkoBack2
                ZenkihiZogengakuKakkoL.Value = MeishoKakkoFront2
                ZenkihiZogengakuKakkoR.Value = MeishoKakkoBack2
            ElseIf m_KingakuKakkoKbn.Equals(MeishoKakkoKbnSan) Then
                TokiZandakaKakkoL.Value = MeishoKakkoFront3
                TokiZandakaKakkoR.Value = MeishoKakkoBack3
                ZenkiZandakaKakkoL.Value = MeishoKakkoFront3
                ZenkiZandakaKakkoR.Value = MeishoKakkoBack3
                ZenkihiZogengakuKakkoL.Value = MeishoKakkoFront3
                ZenkihiZogengakuKakkoR.Value = MeishoKakkoBack3
            Else
                TokiZandakaKakkoL.Value = ""
                TokiZandakaKakkoR.Value = ""
                ZenkiZandakaKakkoL.Value = ""
                ZenkiZandakaKakkoR.Value = ""
                ZenkihiZogengakuKakkoL.Value = ""
                ZenkihiZogengakuKakkoR.Value = ""
            End If

            '合計科目上段下線出力
            If m_KasenKbnL.Equals("0") Then
                ' KasenKbnL "0" hides the underline, "1" draws it thin and "2" thick. Any other
                ' value leaves Line2_u as the previous row set it.
                Line2_u.Visible = False
            ElseIf m_KasenKbnL.Equals("1") Then
                ' Weight1 and Weight2 are framework constants applied through the base
                ' SetLineWeight.
                Line2_u.Visible = True
                SetLineWeight(Line2_u, FwkConst.LineWeight.Weight1)
            ElseIf m_KasenKbnL.Equals("2") Then
                Line2_u.Visible = True
                SetLineWeight(Line2_u, FwkConst.LineWeight.Weight2)
            End If

            '均等割付項目設定
            JustifyFull(KamokuName1, True, KintouWaritukeFontSize, 0, 0)
            ' All four name boxes are justified on every row, including the ones just cleared.
            JustifyFull(KamokuName2, True, KintouWaritukeFontSize, 0, 0)
            JustifyFull(KamokuName3, True, KintouWaritukeFontSize, 0, 0)
            JustifyFull(KamokuName4, True, KintouWaritukeFontSize, 0, 0)

            '行間設定
            Me.SetSectionHeightAndArrangement(Detail, m_gyoKanLv)

        Catch ex As Exception
            ' Rethrows so a failing row stops the report instead of printing partial values.
            Throw
        End Try
    End Sub

    ''' <summary>フッタ部発行時イベント</summary>
    Private Sub ReportFooter_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportFooter.Format
        Try
            Dim mReport1 As New ZaiKsHikakuKessanshoOutputEditSub2()
            Dim mReport2 As New ZaiKsHikakuKessanshoOutputEditSub3()

            '資産　又は　負債
            If Not m_CustomInfo.OutputShorikbn = OutputKbnShisan AndAlso Not m_CustomInfo.OutputShorikbn = OutputKbnFusaiJunShisan Then
                ' The subreport is only meaningful for assets and liabilities. The （注） label shows
                ' for liabilities and the income statement, and the note text only for the income
                ' statement.
                SubReport.Visible = False
            End If

            ' Biko is reset for every other statement so that it stays blank.
            If m_CustomInfo.OutputShorikbn = OutputKbnSoneki Then
                Biko.Value = m_CustomInfo.KessanshoDs.M_ZaiKessansho(0).KyakuchuPLChui
            Else
                Biko.Value = ""
            End If

            ' Or evaluates both comparisons. Label4 shows for the liability part and the income
            ' statement, and is hidden for every other code.
            If m_CustomInfo.OutputShorikbn = OutputKbnFusaiJunShisan _
             Or m_CustomInfo.OutputShorikbn = OutputKbnSoneki Then
                Me.Label4.Visible = True
            Else
                Me.Label4.Visible = False
            End If

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>行間レベル設定</summary>
    Private Function GetGyoKan() As Single
        ' Simulates pagination at the normal detail height to estimate how many pages the
        ' statement needs, then hands the result to GetGyoKanHantei. m_DataSource, m_GetDataRow
        ' and ReportHeader.Height must already be set for the current statement before this runs.
        Try
            Dim myGyoKan As Single
            Dim myDetailRow As Integer   '1データの行数
            Dim myDetailHeight As Single    '明細部の高さ　
            Dim myGroupHeaderHeight As Single  'グループヘッダーの高さ　
            Dim myReportHeaderHeight As Single   'レポートヘッダーの高さ
            Dim myReportFooterHeight As Single   'レポートフッターの高さ
            Dim index As Integer    '発行件数
            Dim cnt As Single
            ' Local alias of the table chosen in ReportStart.
            Dim myView As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable = m_DataSource

            Dim myPageHeight As Single    '用紙背景
            Dim myPagePrintHeight As Single   '印刷可能高さ
            Dim dataDelete As ZaiKsKessanshoOutputEdit
            Dim dataDelete2 As ZaiKsHikakuKessanshoOutputEditSub3
            Dim lineNum As Integer
            Dim keisanPageHeight As Single

            myPageHeight = 0
            ' A separate ZaiKsKessanshoOutputEdit instance supplies the page settings and the
            ' PageHeader and PageFooter heights, so the estimate follows that report's page
            ' layout.
            dataDelete = New ZaiKsKessanshoOutputEdit
            dataDelete2 = New ZaiKsHikakuKessanshoOutputEditSub3

            myPageHeight = dataDelete.PageSettings.PaperWidth
            ' Printable height is that page height minus the instance's PageHeader and PageFooter
            ' heights and its top and bottom margins.
            myPagePrintHeight = myPageHeight - (dataDelete.Sections("PageHeader").Height) _
                                              - (dataDelete.Sections("PageFooter").Height) _
                                              - dataDelete.PageSettings.Margins.Top _
                                              - dataDelete.PageSettings.Margins.Bottom

            ' Adds 0.0001 inch per row, so the estimate slightly overcounts: 40 rows count 0.004
            ' inch more than the designer height. The same padded value is what GetGyoKanHantei
            ' returns as the normal height.
            myDetailHeight = Detail.Height + 0.0001
            ' Every one of the six cases below overwrites this value.
            myReportFooterHeight = ReportFooter.Height

            '資産　又は　負債
            Select Case m_CustomInfo.OutputShorikbn

                Case OutputKbnShisan     '資産の部
                    If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then  '改ページ
                        myDetailRow = m_GetDataRow.Length
                        ' Footnote footer is estimated at 0.2 inch per footnote row, e.g. 5 rows
                        ' give 1.0 inch. With a separate sheet the footer takes no space.
                        myReportFooterHeight = subReport3DetailHeight * myDetailRow
                    Else    '別紙を添付する場合
                        myReportFooterHeight = 0
                    End If
                    ' The balance sheet shows three group headers; the other statements hide
                    ' GroupHeader1 and count two. All are sized from GroupHeader1.Height.
                    myGroupHeaderHeight = GroupHeader1.Height * 3

                Case OutputKbnFusaiJunShisan '負債及び純資産の部
                    If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then  '改ページ

                        myDetailRow = m_GetDataRow.Length
                        ' Liabilities use 0.2001 inch per footnote row, e.g. three rows give
                        ' 0.6003 inch.
                        myReportFooterHeight = (0.2001) * myDetailRow    'subReport3のDetailセクションの高さ
                    Else  '別紙を添付する場合
                        myDetailRow = 0
                        myReportFooterHeight = 0
                    End If
                    myGroupHeaderHeight = GroupHeader1.Height * 3

                Case OutputKbnSoneki     '損益計算書

                    If Not m_CustomInfo.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn Then    '改ページ
                        ' The income statement footer is counted as its single note line.
                        myDetailRow = 1   '注意事項印字
                        ' This is the designer footer height of 0.1875 inch.
                        myReportFooterHeight = ReportFooter.Height
                    Else    '別紙を添付する場合
                        myDetailRow = 0
                        myReportFooterHeight = 0
                    End If

                    ' Two headers give 2 × 0.21875 = 0.4375 inch.
                    myGroupHeaderHeight = GroupHeader1.Height * 2

                Case OutputKbnHankanhi, OutputKbnTanaOroshi, OutputKbnSeizoGenka  '販管費・棚卸資産の内訳・製造原価
                    myDetailRow = 0 '固定値
                    myReportFooterHeight = 0
                    myGroupHeaderHeight = GroupHeader1.Height * 2

            End Select

            ' ReportHeader.Height was already switched between 0.66 and 0.85 by the first Select
            ' in ReportStart, so that Select must stay before the call to GetGyoKan.
            myReportHeaderHeight = ReportHeader.Height + myGroupHeaderHeight

            ' A table of Nothing counts as zero data rows, which leaves only the header and footer
            ' in the estimate.
            If Not myView Is Nothing Then
                index = myView.Count
            Else
                index = 0
            End If

            ' When OutputGyosu extra rows are requested and the data rows, the extra rows, and the
            ' doubled header and footer all fit on one page, those amounts are used for the rest
            ' of the estimate. If they do not fit, the extra rows are ignored.
            If m_CustomInfo.OutputGyosu > 0 Then
                ' Worked example for assets: 30 rows plus 5 extra at 0.21885 inch make 7.66 inch,
                ' and the doubled header 2 × 1.31625 adds 2.63 inch. With no footer and a print
                ' height of 10.0 inch the total is 10.29 inch, which is over the limit, so the
                ' extra rows are dropped.
                keisanPageHeight = ((index + m_CustomInfo.OutputGyosu) * myDetailHeight) _
                                        + (myReportHeaderHeight * 2) _
                                        + (myReportFooterHeight * 2)
                If keisanPageHeight <= myPagePrintHeight Then
                    index = index + m_CustomInfo.OutputGyosu
                    myReportHeaderHeight = myReportHeaderHeight * 2
                    myReportFooterHeight = myReportFooterHeight * 2
                End If
            End If

            'ページ数を計算
            lineNum = 1
            ' Each row that would overflow starts a new page holding only that row. After the
            ' loop, cnt is the height used on the last page.
            cnt = myReportHeaderHeight  'カウンタの初期値を１ページ目のヘッダー分とする

            ' With a print height of 10.0 inch, a header of 1.31625 and rows of 0.21885, the first
            ' 39 rows end at 9.85 inch. The 40th would reach 10.07 inch, so it starts page 2.
            For i As Integer = 1 To index    '出力件数分ループ
                If myPagePrintHeight < cnt + myDetailHeight Then  '列の行数を一杯に達した場合
                    '改ページ
                    lineNum = lineNum + 1
                    ' Later pages start from zero, because the header is counted only on the first
                    ' page.
                    cnt = 0
                    cnt = cnt + myDetailHeight
                Else
                    cnt = cnt + myDetailHeight
                End If
            Next

            ' The footer either fits on the last page or is pushed to a page of its own, in which
            ' case cnt becomes the footer height alone.
            If myPagePrintHeight < cnt + myReportFooterHeight Then  '列の行数を一杯に達した場合
                '改ページ
                lineNum = lineNum + 1
                cnt = 0
                cnt = cnt + myReportFooterHeight
            Else
                cnt = cnt + myReportFooterHeight
            End If

            '行間設定
            myGyoKan = GetGyoKanHantei(lineNum, cnt, myPagePrintHeight, myReportHeaderHeight, myReportFooterHeight, myDetailHeight)

            Return myGyoKan
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Picks the row height from the simulated page count and the height used on the last page.
    ''' Callers always pass pageCnt of 1 or more, so one of the two branches always sets lineLevel.
    ''' </summary>
    Private Function GetGyoKanHantei(ByVal pageCnt As Integer, _
                   ByVal keisanPageHeight As Single, _
                   ByVal pagePrintHeight As Single, _
                   ByVal myReportHeaderHeight As Single, _
                   ByVal myReportFooterHeight As Single, _
                   ByVal detailHeight As Single) As Single

        Dim lineLevel As Single

        Try
            '列数から行間を選択
            If (pageCnt = 1) Then
                ' On a single page, compare the space used below the header with the space
                ' available below it. Example: print height 10.0, header 1.5, used 5.0 gives 3.5
                ' used against 8.5 available. Since 3.5 ≤ 0.45 × 8.5 = 3.825, rows are spread at
                ' GyoKanLv1 (0.4). Up to 70% uses GyoKanLv2, and above that the normal detail
                ' height.
                If (keisanPageHeight - myReportHeaderHeight <= ((pagePrintHeight - myReportHeaderHeight) * 0.45)) Then
                    ' A page under 45% full gets the widest spacing, so a short statement fills
                    ' more of the sheet.
                    lineLevel = GyoKanLv1
                ElseIf (keisanPageHeight - myReportHeaderHeight <= ((pagePrintHeight - myReportHeaderHeight) * 0.7)) Then
                    lineLevel = GyoKanLv2
                Else
                    lineLevel = detailHeight
                End If
            End If

            ' Continuing the worked example with no footer: 41 rows leave two rows on page 2. Here
            ' cnt = 0.4377, which does not exceed 2 × 0.21885, so GyoKanLv4 is chosen. With 45
            ' rows, page 2 holds 1.31 inch and the normal height stays.
            If (pageCnt > 1) Then
                ' With several pages, a last page holding at most two rows' height switches to the
                ' tighter GyoKanLv4 (0.208). For example, 60 rows that fit 58 per page at the
                ' normal height leave only two rows on page two. Otherwise the normal detail
                ' height is kept.
                If (keisanPageHeight <= detailHeight * 2) Then
                    lineLevel = GyoKanLv4
                Else
                    lineLevel = detailHeight
                End If
            End If

            Return lineLevel

        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>バイト数の取得</summary>
    Private Function GetByte(ByVal stTarget As String) As Integer
        ' Nothing counts as 0 bytes, so it is routed to KamokuName2.
        If stTarget IsNot Nothing Then
            ' Half-width ASCII counts 1 byte and full-width Japanese counts 2 bytes, e.g. "ABC" is
            ' 3 and "売上高" is 6.
            Return Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
        Else
            Return 0
        End If
    End Function

    ''' <summary>名称の前括弧の取得</summary>
    Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String
        ' Returns Nothing for codes outside 1 to 3, which leaves the box blank.
        Dim kakko As String = Nothing

        ' The code must not be Nothing, because Equals is called on it. The comparison is ordinal,
        ' so " 1" does not match "1".
        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then
            kakko = MeishoKakkoFront1
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then
            kakko = MeishoKakkoFront2
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then
            kakko = MeishoKakkoFront3
        End If

        Return kakko
    End Function

    ''' <summary>名称の後括弧の取得</summary>
    Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String
        Dim kakko As String = Nothing

        ' Uses the same mapping as GetMeishoKakkoF, but returns the closing bracket.
        If meishoKakkoKbn.Equals(MeishoKakkoKbnIti) Then
            kakko = MeishoKakkoBack1
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnNi) Then
            kakko = MeishoKakkoBack2
        ElseIf meishoKakkoKbn.Equals(MeishoKakkoKbnSan) Then
            kakko = MeishoKakkoBack3
        End If

        Return kakko
    End Function

    ''' <summary>テキスト変換（元年なら“1年”を“元年”に）</summary>
    Private Function ChangeGannen(ByVal text As String) As String
        ' Only a space-padded single-digit year matches, e.g. "X 1年" becomes "X元年" while " 11年" is
        ' unchanged. A text of Nothing throws here.
        text = text.Replace(" 1年", "元年") ' 1年 ⇒ 元年
        ' The returned text differs from the input only where " 1年" occurred.
        Return text
    End Function

#End Region

End Class
