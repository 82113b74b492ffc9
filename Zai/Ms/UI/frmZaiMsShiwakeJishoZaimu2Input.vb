' Declares the controls, constants and per-instance state of a partial form class derived from
' frmZaiFwShiwakeInputBase, along with its constructor and its Dispose override. Every control
' field is WithEvents, so Handles clauses in the class bind to that control's events, and
' assigning a new instance moves those bindings with it. Field initializers, such as the Ime
' instance and the Protected Integer list, run before the constructor body, so they already exist
' when InitializeComponent is called. Dispose releases the components container only on explicit
' disposal and always forwards to the base class.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Attribute.Controls
Imports Jalnorex.Ixvorio.Framework.Common
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Library
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.esParm
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports Zai.Fw2.UI
Imports Zai.Fw2.Data

Partial Public Class frmZaiMsShiwakeJishoZaimu2Input
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwShiwakeInputBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Most controls come in Kari/Kashi pairs with the same suffix, e.g. txtKariKamokuHyojiName
    ''' with txtKashiKamokuHyojiName and linKari with linKashi, and each lbl field has a same-suffix
    ''' editor beside it.
    ''' </summary>
    Private WithEvents pnlInputArea As Framework.UI.JalnorexPanel
    Private WithEvents linTekiyo As Framework.UI.JalnorexLine
    Private WithEvents lblKari As Framework.UI.JalnorexLabel
    Private WithEvents txtKariKamokuHyojiName As Framework.UI.JalnorexTextEditor
    Private WithEvents lblKariInputKbn As Framework.UI.JalnorexLabel
    Private WithEvents txtKashiHojoHyojiName As Framework.UI.JalnorexTextEditor
    Private WithEvents lblKingaku As Framework.UI.JalnorexLabel
    Private WithEvents txtKingaku As Framework.UI.JalnorexNumericEditor
    Private WithEvents lblKariBumon As Framework.UI.JalnorexLabel

    Private WithEvents lblTekiyo As Framework.UI.JalnorexLabel
    Private WithEvents lblKashiInputKbn As Framework.UI.JalnorexLabel
    Private WithEvents txtKashiKamokuHyojiName As Framework.UI.JalnorexTextEditor
    Private WithEvents lblKashi As Framework.UI.JalnorexLabel
    Private WithEvents lblKashiZeiritsuKbn As Framework.UI.JalnorexLabel
    Private WithEvents lblKariSeikyuKbn As Framework.UI.JalnorexLabel
    Private WithEvents txtKariHojoHyojiName As Framework.UI.JalnorexTextEditor
    Private WithEvents lblKashiBumon As Framework.UI.JalnorexLabel
    Private WithEvents lblKashiSeikyuKbn As Framework.UI.JalnorexLabel

    Private WithEvents lblKashiKazeiKbn As Framework.UI.JalnorexLabel
    Private WithEvents lblKariKazeiKbn As Framework.UI.JalnorexLabel
    Private WithEvents lblKariZeiritsuKbn As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The ucl editors are typed from Zai.Fw.UI while the txt and lbl fields are typed from
    ''' Framework.UI, so swapping a control for another kind also means changing its declared type
    ''' here.
    ''' </summary>
    Private WithEvents uclKashiKamokuCode As Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor
    Private WithEvents uclKashiBumonCode As Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
    Private WithEvents uclKashiZeiritsuKbn As Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
    Private WithEvents uclKashiHojoCode As Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
    Private WithEvents uclKashiKazeiKbn As Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
    Private WithEvents uclKashiInputKbn As Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
    Private WithEvents uclKariBumonCode As Zai.Fw.UI.ZaiFwSwBumonIDTextEditor
    Private WithEvents uclKariInputKbn As Zai.Fw.UI.ZaiFwSwInputKbnTextEditor
    Private WithEvents uclKariKazeiKbn As Zai.Fw.UI.ZaiFwSwKazeiKbnTextEditor
    Private WithEvents uclKariZeiritsuKbn As Zai.Fw.UI.ZaiFwSwZeiRitsuKbnTextEditor
    Private WithEvents uclKariHojoCode As Zai.Fw.UI.ZaiFwSwHojoIDTextEditor
    Private WithEvents uclKariKamokuCode As Zai.Fw.UI.ZaiFwSwKamokuIDTextEditor

    ''' <summary>
    ''' uclTorihikiTekiyoName and uclTorihikiTekiyoNameFurigana are ZaiFwEqualLayoutWithColon
    ''' fields, a different type from the txt editors with the same base names.
    ''' </summary>
    Private WithEvents uclTekiyo As Zai.Fw.UI.ZaiFwSwTekiyoTextEditor
    Private WithEvents txtTorihikiTekiyoNameFurigana As Framework.UI.JalnorexTextEditor
    Private WithEvents txtTorihikiTekiyoName As Framework.UI.JalnorexTextEditor
    Private WithEvents uclTorihikiTekiyoNameFurigana As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclTorihikiTekiyoName As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents dgdShiwakeJishoMeisai As Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents vsbDenpyoIchiran As Framework.UI.JalnorexScrollBar
    Private WithEvents lblMeisaiNumber As Framework.UI.JalnorexLabel
    Private WithEvents lblDisplayMeisaiNumber As Framework.UI.JalnorexLabel
    Private WithEvents linKashi As Framework.UI.JalnorexLine
    Private WithEvents linKari As Framework.UI.JalnorexLine
    Private WithEvents btnGyoAffirmation As Framework.UI.JalnorexButton
    Private WithEvents uclJishoCode As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents lblBaseUserArea As Framework.UI.JalnorexLabel
    Private WithEvents lblKakuchoTekiyo As Framework.UI.JalnorexLabel
    Private WithEvents txtKakuchoTekiyo As Framework.UI.JalnorexTextEditor
    Private WithEvents lblAdditionalInfo As Framework.UI.JalnorexLabel
    Private WithEvents txtZeinukiKingaku As Framework.UI.JalnorexNumericEditor

    Private WithEvents txtShohizeiKbn As Framework.UI.JalnorexTextEditor
    ''' <summary>
    ''' txtShohizeigaku is a ZaiFwFreezableResultNumericEditor, unlike txtKingaku and
    ''' txtZeinukiKingaku, which are both JalnorexNumericEditor.
    ''' </summary>
    Private WithEvents txtShohizeigaku As Zai.Fw.UI.ZaiFwFreezableResultNumericEditor
    Private WithEvents uclKashiSeikyuKbn As Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
    Private WithEvents uclKariSeikyuKbn As Zai.Fw.UI.ZaiFwSwSeikyuKbnTextEditor
    Private WithEvents lblShohizeigaku As Framework.UI.JalnorexLabel
    Private WithEvents btnClear As Framework.UI.JalnorexButton
    Private WithEvents txtInvoiceNumber As Framework.UI.JalnorexTextEditor
    Private WithEvents txtJishoCode As Framework.UI.JalnorexNumericEditor

    ''' <summary>
    ''' InvalidNaibuId and SpaceHojoNaibuId are different values (-1 and 0), so a check against one
    ''' never matches the other.
    ''' </summary>
    Private Const InvalidNaibuId As Integer = -1
    Private Const SpaceHojoNaibuId As Integer = 0
    Private Const ZeiritsuHenkoKbnTyui As String = "2"
    Private Const ShoriKbnTsujo As Integer = 0
    Private Const KazeiKbnTypeMenzei As String = "0"
    Private Const KazeiKbnTypeKanni As String = "1"
    Private Const SortKamokuCode As Integer = 1
    Private Const EntryStyleTannitsu As Integer = 0
    ''' <summary>
    ''' Kari and Kashi are String codes ("0" and "1"), not numbers, as are the InputKbn and
    ''' ZeiritsuKbnZero constants below; keep comparisons with them text-based.
    ''' </summary>
    Private Const Kari As String = "0"
    Private Const Kashi As String = "1"
    Private Const JigyoBunruiSuru As Boolean = True
    Private Const TekiyoTextMaxLength As Integer = 72
    Private Const KazeiMikakutei As Integer = 99
    ''' <summary>
    ''' The F and SF constants hold Japanese caption text, one per key name; SF12KeyDisp has no
    ''' plain F12 counterpart among them.
    ''' </summary>
    Private Const F2KeyDisp As String = "案内前進"
    Private Const F3KeyDisp As String = "案内後退"
    Private Const F5KeyDisp As String = "削除"
    Private Const F7KeyDisp As String = "既存辞書"
    Private Const F8KeyDisp As String = "前の伝票"
    Private Const F9KeyDisp As String = "次の伝票"
    Private Const SF7KeyDisp As String = "仕訳検索"
    Private Const SF8KeyDisp As String = "挿入"
    Private Const SF9KeyDisp As String = "摘要切替"
    Private Const SF12KeyDisp As String = "全終了"
    ''' <summary>
    ''' InputKbnZeigaiText goes with the code InputKbnZeigai ("0"); the three InputKbn codes "0",
    ''' "1" and "2" are distinct, so each maps to exactly one of them.
    ''' </summary>
    Private Const InputKbnZeigaiText As String = "税外"
    Private Const InputKbnZeigai As String = "0"
    Private Const InputKbnZeinuki As String = "1"
    Private Const InputKbnZeikomi As String = "2"
    Private Const ZeiritsuKbnZero As String = "0"
    Private Const KazeiFukazei As Integer = 0
    Private Const SeikyuKbnAri As String = "1"
    Private Const SeikyuKbnIgai As String = "2"
    ''' <summary>
    ''' The Kari and Kashi sides carry separate values (60 and 960), so each side's check must use
    ''' its own constant.
    ''' </summary>
    Private Const kariShohizeiKbnError As Integer = 60
    Private Const kashiShohizeiKbnError As Integer = 960
    ''' <summary>
    ''' This is an instance field, not a Const, so each form gets its own mutable list of 45, 55 and
    ''' 65, and derived classes can read or change it.
    ''' </summary>
    Protected KazeiKbnKamotsuList As List(Of Integer) = New List(Of Integer) From {45, 55, 65}
    Private Const NotRegistedInvoiceNumber As String = "未登録"

    ''' <summary>
    ''' None of these data fields has an initializer, so each stays Nothing until assigned; the
    ''' three view fields share the type VZaiShiwakeJishoMeisaiData.
    ''' </summary>
    Private m_ShiwakeJishoData As Zai.Fw.Data.ZaiShiwakeJishoData
    Private m_ShiwakeJishoMeisaiView As Zai.Fw.Data.VZaiShiwakeJishoMeisaiData
    Private m_TannitsuMeisaiView As Zai.Fw.Data.VZaiShiwakeJishoMeisaiData
    Private m_TmpJishoMeisaiView As Zai.Fw.Data.VZaiShiwakeJishoMeisaiData
    ''' <summary>
    ''' m_MRowHeight and m_CurrentMeisaiIndex start at 0, and m_MRowSheetSizeChanged starts False,
    ''' before any sizing or row movement.
    ''' </summary>
    Private m_MRowHeight As Integer = 0
    Private m_CurrentMeisaiIndex As Integer = 0
    Private m_MRowSheetSizeChanged As Boolean = False
    ''' <summary>
    ''' Input-area mode begins as InputAreaMode.Add for every new instance.
    ''' </summary>
    Private m_CurrentInputAreaMode As InputAreaMode = InputAreaMode.Add
    Private m_IsReBindEnable As Boolean = False
    Private m_JishoID As Integer
    Private m_TransitionKbn As Boolean = False
    ''' <summary>
    ''' m_IsAllClose starts True, unlike the other explicitly set Boolean flags in this class, which
    ''' start False.
    ''' </summary>
    Private m_IsAllClose As Boolean = True
    Private m_SelectTannitsuDenpyo As Zai.Fw.Data.CZaiTannitsuInfoData
    Private m_TannitsuDenpyo As Zai.Fw.Data.CZaiTannitsuInfoData
    Private m_NewJishoID As Integer
    Private m_KanriMeisaiID As Integer
    Private myOwnerForm As Framework.UI.FormBase
    ''' <summary>
    ''' There are six tabStop flags, one per Kari/Kashi ZeiritsuKbn, KazeiKbn and SeikyuKbn editor;
    ''' tabStopShohizeiKbn has no initializer but still defaults to False.
    ''' </summary>
    Private tabStopKariZeiritsuKbn As Boolean = False
    Private tabStopKariKazeiKbn As Boolean = False
    Private tabStopKariSeikyuKbn As Boolean = False
    Private tabStopKashiZeiritsuKbn As Boolean = False
    Private tabStopKashiKazeiKbn As Boolean = False
    Private tabStopKashiSeikyuKbn As Boolean = False
    Private isForwardTabMove As Boolean = False

    ''' <summary>
    ''' Created by a field initializer, so the Ime instance exists and its events are bound before
    ''' InitializeComponent runs in the constructor.
    ''' </summary>
    Private WithEvents furigana As Ime = New Ime
    Private tmpFurigana As String
    Private isMeisaiModified As Boolean = False
    Private isBaseAffirmationClick As Boolean = False
    Private isValidDenpyo As Boolean
    Private tmpJishoCode As String
    Private tmpTekiyoName As String
    Private tmpTekiyoNameFurigana As String
    Private beforeJishoID As Integer
    ''' <summary>
    ''' Declared as Object, so it starts as Nothing and is not limited to the String InputKbn codes.
    ''' </summary>
    Private beforeInputKbn As Object
    Private tabStopShohizeiKbn As Boolean
    Private isItemHelpMode As Boolean = False
    ''' <summary>
    ''' Both holders start as Nothing; code that reads them must run after they are assigned.
    ''' </summary>
    Private m_ShiwakeInputBaseDataHolder As Zai.Fw.UI.ZaiFwShiwakeInputBaseDataHolder
    Private m_ShiwakeJishoZaimu2InputHolder As ZaiMsShiwakeJishoZaimu2InputHolder
    Private isClosedEnd As Boolean = False
    Private m_ShiwakeKingakuInputControlData As Zai.Fw.Data.ZaiFwShiwakeKingakuInputControlData
    Private m_DefaultSetZeiritsuData As Zai.Fw.Data.ZaiFwZeiritsuListData()
    Private shohizeiSetting As Zai.Fw.Data.ZaiShohizeiSetting.ShohizeiInfo
    Private m_IsUseShohizei As Boolean
    Private isSeikyuKbnFocusMode As Boolean = False

    ''' <summary>
    ''' Field initializers such as furigana and KazeiKbnKamotsuList have already run by the time
    ''' InitializeComponent is called here.
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧を消去するために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is released only on explicit disposal; on the finalizer path
        ' (disposing False), other managed objects may already be finalized and must not be
        ' touched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is called on both paths so that its own cleanup runs whether or not
        ' components existed.
        MyBase.Dispose(disposing)
    End Sub
End Class
