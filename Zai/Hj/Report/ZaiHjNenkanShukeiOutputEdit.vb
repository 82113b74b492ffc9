' Declares the layout controls of a GrapeCity ActiveReports section report as private fields of a
' partial class derived from ZaiFwAREditBase, and gives new instances their report Category. The
' controls are five sections plus text boxes, labels, lines and shapes. Many of them come in sets
' numbered 1 through 12: Nen, Tsuki, Era, HasseiGaku, HasseiGokei and the lblNY_c3 and lblNM_c3
' labels. Single boxes such as HibetsuGokei and SoGokei sit beside those sets. The constructor
' calls InitializeComponent first and then assigns Category. The class also keeps a
' ZaiHjNenkanShukeiOutputResultData reference and two row counters, which start at 0 and 1.
Partial Public Class ZaiHjNenkanShukeiOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwAREditBase

    ''' <summary>
    ''' Only the five section fields are declared WithEvents, so only they can be named in a Handles
    ''' clause in any part of this partial class. Assigning a new object to one of them moves any
    ''' such handlers to the new section automatically. The label, text box, line and shape fields
    ''' are plain Private fields, so code that wants their events must use AddHandler.
    ''' </summary>
    Private WithEvents ReportHeader As GrapeCity.ActiveReports.SectionReportModel.ReportHeader
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents ReportFooter As GrapeCity.ActiveReports.SectionReportModel.ReportFooter
    ''' <summary>
    ''' Every control field is Private, so only code inside this class, in any of its partial parts,
    ''' can reach these controls by name.
    ''' </summary>
    Private Shape_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private Title_c1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblTsuki_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblNanameLine_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblHi_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl1Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl1M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Each numbered slot is its own field rather than an array element. Code that walks the slots
    ''' must therefore name each field or look the control up, and changing how many slots a set has
    ''' means adding or removing fields by hand in every set.
    ''' </summary>
    Private Nen2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl2Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl2M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl3Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl3M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Nen4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl4Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl4M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl5Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl5M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Nen12 is declared among the header labels rather than next to Nen11. In Visual Basic the
    ''' order of field declarations has no effect on behaviour, so the scattered order throughout
    ''' this list can be rearranged freely.
    ''' </summary>
    Private Nen12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblGoukei_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTitle_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblVersion_1_0_21 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl10M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl11M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl12M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl9M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl8M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl7M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl6M_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsuki6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Nen6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl6Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl7Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl8Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl9Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl10Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Nen11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lbl11Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lbl12Y_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line5_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line7_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line8_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line9_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line19_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line13_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line22_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line30_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line31_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line38_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line39_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line6_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line11_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line12_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Tsuki1 and Nen1 complete the Tsuki and Nen sets. With these two, each index from 1 to 12
    ''' appears exactly once in both sets, even though the declarations are spread out and out of
    ''' order.
    ''' </summary>
    Private Tsuki1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Nen1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoNen2111_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' The To and From groups each have GGG, YY and MM text boxes here. Their DD counterparts,
    ''' ToJigyoNendoDD and FromJigyoNendoDD, are declared further down, so the full set of date
    ''' parts spans both places.
    ''' </summary>
    Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTsuki2111_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoHi2111_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNendo2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNen1111_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTsuki1111_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoHi1111_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNendo1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblJigyoNen3111_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TeishutsuGengo, TeishutsuNen and TeishutsuTsuki form a three-part group with no matching day
    ''' text box. This differs from the four-part From and To groups above.
    ''' </summary>
    Private TeishutsuGengo As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private TeishutsuNen As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblJigyoTsuki311_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private TeishutsuTsuki As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKonki_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblKagetsu_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tsukisu As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblKessan_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private lblTanni_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' HibetsuGokei is a single text box declared next to the twelve HasseiGaku boxes. The
    ''' HasseiGaku set runs from 12 down to 1, with 8 placed last, and still covers every index from
    ''' 1 to 12 exactly once.
    ''' </summary>
    Private HibetsuGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGaku1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Inside this class the field name Day shadows the Visual Basic DateAndTime.Day function. An
    ''' unqualified Day in any part of this class therefore refers to this text box, and the
    ''' function must be called as DateAndTime.Day.
    ''' </summary>
    Private Day As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line10_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private HasseiGaku8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line14_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line15_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line16_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line17_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line18_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line20_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line21_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line23_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line24_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line25_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line26_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line27_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line28_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line29_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line32_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblNichi_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Shape1_b1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' SoGokei sits beside the HasseiGokei set in the same way HibetsuGokei sits beside HasseiGaku.
    ''' HasseiGokei repeats that set's order, 12 down to 1 with 8 last, and likewise covers indices
    ''' 1 to 12 once each.
    ''' </summary>
    Private SoGokei As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private HasseiGokei8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line51_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line52_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line53_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line55_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line56_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line57_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line58_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line59_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line60_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line61_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line62_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line63_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line64_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private lblTotal_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Line54_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line33_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line34_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Era1 to Era12 are declared in ascending order and are the last of the twelve-slot sets. A
    ''' change to the number of slots must be made here as well as in the Nen, Tsuki, HasseiGaku and
    ''' HasseiGokei sets and in the matching lblNY_c3 and lblNM_c3 labels.
    ''' </summary>
    Private Era1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Era12 As GrapeCity.ActiveReports.SectionReportModel.TextBox

#Region "定数"

#End Region

#Region "メンバー変数"
    'カスタムデータの参照を保持
    Private m_CustomInfo As Data.ZaiHjNenkanShukeiOutputResultData

    '明細行の最大数
    Private m_MeisaiRowMax As Integer = 0

    '明細行のカウント
    Private m_MeisaRowCount As Integer = 1
#End Region

    ''' <summary>
    ''' Visual Basic runs the implicit base constructor call, then the field initializers, then this
    ''' body. So m_MeisaiRowMax is already 0 and m_MeisaRowCount is already 1 before
    ''' InitializeComponent is called. The constructor takes no parameters and sets nothing else, so
    ''' every instance starts with the same counters and with no custom data reference.
    ''' </summary>
    Public Sub New()
        ' コンポーネント デザイナ サポートに必要です。
        InitializeComponent()

        ' Category is assigned after InitializeComponent returns. Any value that call leaves on
        ' Category is therefore replaced, and every new instance ends construction with the
        ' GappeiHokokusho category regardless of what InitializeComponent sets.
        Me.Category = Fw.Data.ZaiFwConst.Category.GappeiHokokusho

    End Sub

End Class
