' Defines the control fields, saved-state fields, code constants, construction and disposal for a
' settings form derived from frmZaiFwFormBase, where each group box collects radio buttons for one
' print attribute of a report line. The constructor calls InitializeComponent before any control
' field is used, and Dispose releases the components container before handing off to the base
' form. Setting codes are kept as short strings, so selections are compared against the constants
' below rather than against numbers.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.2.4")> _
Partial Public Class frmZaiSpShosaiGenponSettei
    Inherits frmZaiFwFormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers bound with Handles follow whichever control instance is
    ''' assigned to these fields.
    ''' </summary>
    Friend WithEvents gpbNameKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblNameKbn1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNameKbn2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblNameKbn3 As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The digit suffix matches the name code: optNameKbn0 goes with NameAuto "0" and optNameKbn1
    ''' with NameShitei "1".
    ''' </summary>
    Friend WithEvents optNameKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbSeiFuKbn As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' Unlike the other groups, sign codes are letters ("P" and "M"), so the suffix digit on these
    ''' buttons is not itself the stored value.
    ''' </summary>
    Friend WithEvents optSeiFuKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeiFuKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblSeiFuKbn As Framework.UI.JalnorexLabel
    Friend WithEvents gpbNameKakkoKbn As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' Suffixes 0 to 3 line up with the name bracket codes "0" to "3" defined below.
    ''' </summary>
    Friend WithEvents optNameKakkoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKakkoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKakkoKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNameKakkoKbn3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKingakuKakkoKbn As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' Declared out of numeric order, but suffixes 0 to 3 still line up with the amount bracket
    ''' codes "0" to "3".
    ''' </summary>
    Friend WithEvents optKingakuKakkoKbn3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuKakkoKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuKakkoKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuKakkoKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKasenKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKasenKbn2 As Framework.UI.JalnorexRadioButton

#Region "フィールド・定数"
    ''' <summary>帳票番号</summary>
    Private m_ChohyoNumber As Integer

    ''' <summary>表区分</summary>
    Private m_HyoKbn As Integer

    ''' <summary>行連番</summary>
    Private m_GyoRenban As Integer

    ''' <summary>印字項目区分</summary>
    Private m_InyoKamokuKbn As Integer

    ''' <summary>印字項目名</summary>
    Private m_InyoKamokuName As String

    ''' <summary>変更前の名称区分</summary>
    Private m_NameKbn As String

    ''' <summary>指定名称(+値)</summary>
    Private m_ShiteiNamePlus As String

    ''' <summary>変更前の名称括弧区分</summary>
    Private m_NameKakkoKbn As String

    ''' <summary>更改項目帳票編成情報データクラス</summary>
    ''' <remarks>
    ''' 現在処理している項目の帳票編成情報のデータです。
    ''' </remarks>
    Private m_ZaiChohyoOrderGenpon As ZaiChohyoOrderGenponData

    ''' <summary>更新フラグ</summary>
    Private m_HasUpdate As Boolean

    ''' <summary>更改項目帳票編成情報データクラス</summary>
    Private m_ShosaiGenponSetteiData As ZaiSpShosaiGenponSetteiResultData

    ''' <summary>表示情報の履歴保持クラス</summary>
    Private m_dataHolder As GeneralDataHolder

    ''' <summary>
    ''' Held as String, like m_NameKbn, so a field that was never set is Nothing rather than one of
    ''' these codes.
    ''' </summary>
    Private Const NameAuto As String = "0"      '名称区分：自動(0)
    Private Const NameShitei As String = "1"    '名称区分：指定(1)

    Private Const SeifuKbnP As String = "P"     '符号区分：＋
    Private Const SeifuKbnM As String = "M"     '符号区分：－

    '括弧区分の定数
    Private Const NameKakkoNashi As String = "0"
    Private Const NameSumiKakko As String = "1"
    Private Const NameKameKakko As String = "2"
    Private Const NameMarukakko As String = "3"

    '括弧区分の定数
    Private Const KingakuKakkoNashi As String = "0"
    Private Const KingakuSumiKakko As String = "1"
    Private Const KingakuKameKakko As String = "2"
    Private Const KingakuMaruKakko As String = "3"

    '加線区分の定数
    Private Const KasenKbnHososen As String = "0"
    Private Const KasenKbnJitsusen As String = "1"
    Private Const KasenKbnFutosen As String = "2"

    '発生表現の定数
    Private Const HasseiKihon As String = "0"
    Private Const HasseiTaishaku As String = "1"
    Private Const HasseiGokei As String = "2"
    Private Const HasseiGyakuten As String = "3"

    'ゼロ出力区分の定数
    Private Const ZeroOutputKbnNoPrint As String = "0"
    Private Const ZeroOutputKbnMeisho As String = "1"
    Private Const ZeroOutputKbnZeroOutput As String = "2"

    'コード出力区分の定数
    Private Const CodeOutputKbn0 As String = "0"
    Private Const CodeOutputKbnSento As String = "1"

    '配置区分の定数
    Private Const HaichiKbnLeft As String = "L"
    ''' <summary>
    ''' Placement uses the letter codes L, R and C, not digits.
    ''' </summary>
    Private Const HaichiKbnRight As String = "R"
    Private Const HaichiKbnCenter As String = "C"
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' WithEvents control fields start as Nothing, so InitializeComponent has to run before
    ''' anything reads them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so the managed container is
        ' left alone; the Nothing check covers a form that never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called on both paths so the base form releases its own resources whether or not the
        ' container was disposed.
        MyBase.Dispose(disposing)
    End Sub

End Class
