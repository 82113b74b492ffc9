' Holds the state and fixed values that the import form's other partial-class code works with:
' designer controls, field widths, column positions, code values, tax kubun numbers and error
' message keys. The constructor builds the controls through InitializeComponent, and Dispose
' releases the designer's component container before the base form's own cleanup. Most values are
' constants, so changing one changes every place that reads it. Most other fields start as
' Nothing, zero or False.
Imports System.Dynamic

Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.CSV

Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSpShiwakeDataImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The guide controls and labels are declared WithEvents, so methods in the class can bind to
    ''' their events with Handles clauses.
    ''' </summary>
    Friend WithEvents ucZaimuDenpyo As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide
    Friend WithEvents uclTorikomiTargetDenpyo As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwInnerShiwakeGuide
    Private WithEvents lblTorikomiTargetDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblZaimuDenpyo As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Private WithEvents lblShiwakeDataImportMessage As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbDataShoriHoho As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optDataShoriHoho0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDataShoriHoho1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

    ''' <summary>
    ''' 決算月
    ''' </summary>
    Const KessanTsukisu As Integer = 13


    ''' <summary>
    ''' Denpyo kind codes are strings "0" to "2", so comparisons must be against string values, not
    ''' integers.
    ''' </summary>
    Const NormalDenpyo As String = "0"
    Const GetsujiDenpyo As String = "1"
    Const KessanDenpyo As String = "2"

    ''' <summary>
    ''' Each Size constant is a character count for one field, for example 8 for DenpyoDateSize and
    ''' 12 for KingakuSize.
    ''' </summary>
    Const DeleteKbnSize As Integer = 1
    Const KessanKbnSize As Integer = 1

    Const DenpyoNumberSize As Integer = 6

    Const NaibuTorihikiKbnSize As Integer = 1

    Const DenpyoDateSize As Integer = 8

    Const KamokuCodeSize As Integer = 4
    Const HojoCodeSize As Integer = 3
    Const BumonCodeSize As Integer = 3
    Const InputKbnSize As Integer = 1
    Const ZeiritsuKbnSize As Integer = 1
    Const KazeiKbnSize As Integer = 2
    Const SeikyuKbnSize As Integer = 1
    Const SeikyuCodeSize As Integer = 2
    Const KingakuSize As Integer = 12

    Const KakuninMarkSize As Integer = 2
    Const InputStyleKbnSize As Integer = 1

    Const TokureiNameSize As Integer = 18

    Const KanjoCodeSize As Integer = 4
    Const KanjoHyojiSize As Integer = 16
    Const KanjoFuriganaSize As Integer = 10


    ''' <summary>
    ''' Column positions start at 0 with DeleteKbn. The Kari fields occupy 5 to 8 and the Kashi
    ''' fields 9 to 12, each in the order kamoku, hojo, bumon, kazei.
    ''' </summary>
    Const DeleteKbnColumn As Integer = 0
    Const DenpyoDateColumn As Integer = 1
    Const KessanKbnColumn As Integer = 2

    Const DenpyoNumberColumn As Integer = 3

    Const NaibuTorihikiKbnColumn As Integer = 4

    Const KariKamokuCodeColumn As Integer = 5
    Const KariHojoCodeColumn As Integer = 6
    Const KariBumonCodeColumn As Integer = 7

    Const KariKazeiKbnColumn As Integer = 8

    Const KashiKamokuCodeColumn As Integer = 9
    Const KashiHojoCodeColumn As Integer = 10
    Const KashiBumonCodeColumn As Integer = 11

    Const kashiKazeiKbnColumn As Integer = 12

    Const KingakuColumn As Integer = 13

    ''' <summary>
    ''' TokureiNameColumn is 15, two past KingakuColumn, so positions here are not contiguous.
    ''' </summary>
    Const TokureiNameColumn As Integer = 15

    Const KariSeikyuKbnColumn As Integer = 16

    Const KariKariUkeShohizeiColumn As Integer = 18

    Const KashiKariUkeShohizeiColumn As Integer = 20

    Const KashiKariBaraiShohizeiColumn As Integer = 21

    ''' <summary>
    ''' Offsets 0 to 3 hold the Kari side and 4 to 7 the Kashi side, both in the order input,
    ''' zeiritsu, kazei, seikyu. A Kashi offset therefore equals its Kari counterpart plus 4, e.g.
    ''' ShohizeiKashiKazei 6 = ShohizeiKariKazei 2 + 4.
    ''' </summary>
    Const ShohizeiKariInput As Integer = 0
    Const ShohizeiKariZeiritsu As Integer = 1
    Const ShohizeiKariKazei As Integer = 2
    Const ShohizeiKariSeikyu As Integer = 3
    Const ShohizeiKashiInput As Integer = 4
    Const ShohizeiKashiZeiritsu As Integer = 5
    Const ShohizeiKashiKazei As Integer = 6
    Const ShohizeiKashiSeikyu As Integer = 7

    ''' <summary>
    ''' Kazei kubun values are Integers, unlike the string codes around them. By name prefix, 10,
    ''' 11, 15 and 16 form one group and 20 and 21 another.
    ''' </summary>
    Const KazeiUriageKazeiKbn As Integer = 10
    Const KazeiUriage1KazeiKbn As Integer = 11
    Const KazeiUriage5KazeiKbn As Integer = 15
    Const KazeiUriage6KazeiKbn As Integer = 16
    Const TaikanoHenkanKazeiKbn As Integer = 20
    Const TaikanoHenkan1KazeiKbn As Integer = 21

    ''' <summary>
    ''' Several constants share the string "0", among them NyuryokuKbnZeigai, ZeiritsuKbnZero,
    ''' KazeiKbnZero, InputStyleKbn0 and RyakushikiOutputKbn. Equal values do not make them
    ''' interchangeable in meaning.
    ''' </summary>
    Const NyuryokuKbnZeigai As String = "0"
    ''' <summary>
    ''' 税率区分(0%)
    ''' </summary>
    Const ZeiritsuKbnZeroPercent As String = "0"

    ''' <summary>
    ''' SeikyuKbnAri is "1" and SeikyuKbnIgai is "2".
    ''' </summary>
    Const SeikyuKbnAri As String = "1"

    Const SeikyuKbnIgai As String = "2"

    Const InputStyleKbn0 As String = "0"
    Const InputStyleKbn1 As String = "1"
    Const InputStyleKbn2 As String = "2"

    ''' <summary>
    ''' Single-character strings compared as text. KanaHi is katakana and KanjiHi is kanji, so both
    ''' forms are kept as separate values.
    ''' </summary>
    Const KanjiFu As String = "不"
    Const KanjiYu As String = "輸"

    Const KanaHi As String = "ヒ"
    Const KanjiHi As String = "非"


    Const ZeiritsuKbnZero As String = "0"

    Const KazeiKbnZero As String = "0"

    '略式出力区分
    Const RyakushikiOutputKbn As String = "0"
    Const RyakushikiOutputKbn2 As String = "2"

    ''' <summary>
    ''' The conversion-mode flag starts False, and the file path and data objects below start as
    ''' Nothing.
    ''' </summary>
    Private m_IsShiwakeDataConvertMode As Boolean

    Private m_ShiwakeDataConvertFilePath As String

    Private m_ShiwakeDataImportResultData As ZaiSpShiwakeDataImportResultData

    Private m_ImportShiwakeDenpyoData As CZaiImportShiwakeDenpyoData

    Private m_TsukisuData As Zai.Fw.Data.CZaiTsukisuData      '月数情報
    Private m_outputStyleData As ZaiOutputStyleData
    Private m_ZeiritsuData As ZaiZeiritsuData
    Private m_Fusen As ZaiFusenData


    ''' <summary>
    ''' The month count and both internal IDs start at zero.
    ''' </summary>
    Private shiwakeTsukisu As Integer = 0

    Private kariukeShohizeiNaibuID As Integer = 0
    Private karibaraiShohizeiNaibuID As Integer = 0

    ''' <summary>
    ''' Both lists are untyped ArrayLists, so items come back as Object and must be cast when read.
    ''' </summary>
    Dim defaultShiwakeDenpyo As ArrayList
    Dim defaultDeleteDenpyo As ArrayList
    Dim loadShiwakeImport As Boolean = False

    Private errorListDataHolder As ZaiSpShiwakeDataErrorHolder

    Private hasExclusion As Boolean = False

    Private kamokuListShokuchi As Zai.Fw.Data.ZaiKanjoKamokuData

    Private seikyuKbnLogicGW As New ZaiFwSeikyuKbnLogicGW

    Private setTsukisu As New List(Of Integer)

    Private errorMessageList As Hashtable
    ''' <summary>
    ''' Holds 26 message keys, starting at Zai_Err_DeleteKbn and ending at
    ''' Zai_Err_DenpyoShohizeigakuSetBoth.
    ''' </summary>
    Private messageIDs As String() = {
        "Zai_Err_DeleteKbn",
        "Zai_Err_Date", "Zai_Err_DateShiwakeInputKaishiTsuki", "Zai_Err_JigyonendoHanni",
        "Zai_Err_KessanKbn", "Zai_Err_DenpyoNumber", "Zai_Err_DenpyoNumberZero",
        "Zai_Err_NaibuTorihikiCheck", "Zai_Err_KamokuCode", "Zai_Err_HojoCode",
        "Zai_Err_BumonProjectCode", "Zai_Err_BumonCode", "Zai_Err_ProjectCode",
        "Zai_Err_SyohizeiInputKbn", "Zai_Err_SyohizeiZeirituKbn", "Zai_Err_SyohizeiKazeiKbn", "Zai_Err_SyohizeiSeikyuKbn",
        "Zai_Err_KariKashiShokuchiKanjo", "Zai_Err_KingakuBlank", "Zai_Err_DenpyoKingaku",
        "Zai_Err_MitorokuKakuninMark",
        "Zai_Err_InvoiceTokurei",
        "Zai_Err_ShohizeigakuOver", "Zai_Err_ShohizeigakuSignMismatch",
        "Zai_Err_DenpyoShohizeigaku", "Zai_Err_DenpyoShohizeigakuSetBoth"}

    '<summary> 
    '         消費税額を設定できる科目体系の科目群
    '</summary> 
    Private KazeiKbnKamotsuList As List(Of Integer) = New List(Of Integer)({
        PostCheckedKazeiKamotsuKbn.KazeiUriageKamotsu,
        PostCheckedKazeiKamotsuKbn.KazeiShireKamotsu,
        PostCheckedKazeiKamotsuKbn.TaikanoHenkanKamotsu}
        )

    Private _ShohizeiSetting As Zai.Fw.Data.ZaiShohizeiSetting

    ''' <summary>
    ''' Control fields stay Nothing until InitializeComponent runs here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, as on a finalizer call, managed components are left alone. The
        ' Nothing check covers a form whose designer never created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called in both cases, after the components, so the base form's cleanup runs last.
        MyBase.Dispose(disposing)
    End Sub

End Class
