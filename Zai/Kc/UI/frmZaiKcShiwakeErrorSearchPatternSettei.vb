' Declares part of a form class derived from frmZaiFwFormBase: its constructor, its disposal, its
' designer-managed controls, its constant codes and its private data fields. Construction builds
' the controls through InitializeComponent before anything else on the form runs. Dispose releases
' the components container first and then hands off to the base class. The controls are WithEvents
' fields, so any Handles clause on them attaches when the field is assigned, and the constants and
' data fields are shared state for the class's methods.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework2.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Kc
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

''' <summary>
''' 検査処理　仕訳に全てエラーが合った場合の検索パターン設定画面
''' </summary>
Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region " Windows フォーム デザイナでサポートされているコード "

    ''' <summary>
    ''' InitializeComponent runs first so that the WithEvents control fields exist before any other
    ''' code of the form reads them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when no container-owned components were created, so the check
        ' avoids a null dereference; when disposing is False, such as on the finalizer path, these
        ' managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs last and on both paths, after the form's own container has been
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Protected Friend lets derived forms and code in the same assembly reach these controls
    ''' directly.
    ''' </summary>
    Protected Friend WithEvents pnlBaseInput As Framework.UI.JalnorexPanel
    Protected Friend WithEvents uclZeiritsuKbn As Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Protected Friend WithEvents lblBumonCodeFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents cboInputMatchKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboSeikyuKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboKazeiKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboZeiritsuKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboInputKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents cboBumonKariKashiKbn As Framework.UI.JalnorexComboEditor
    Protected Friend WithEvents txtTekiyo3 As Framework.UI.JalnorexTextEditor
    Protected Friend WithEvents txtTekiyo2 As Framework.UI.JalnorexTextEditor
#End Region

#Region "定数"

    ''' <summary>
    ''' The two names give readable values to one Boolean direction flag, where True means up and
    ''' False means down.
    ''' </summary>
    Private Const ScrollUp As Boolean = True
    Private Const ScrollDown As Boolean = False

    ' コンボ検索用
    Private Const ComboSearchStart As Integer = -1

    ' コード未入力
    Private Const EmptyCode As Integer = -1

    ' デフォルト
    Private Const KazeiKbnMenzei As String = "0"

    ''' <summary>
    ''' These codes are Strings such as "0" and "1", so they are compared as text and not as
    ''' numbers.
    ''' </summary>
    Private Const JikkoKbn As String = "1"
    Private Const KariRonriKbn0 As String = "0"
    Private Const KariRonriKbn1 As String = "1"

    Private Const KessanShiwakeKbn0 As String = "0"
    Private Const KessanShiwakeKbn1 As String = "1"
    Private Const KessanShiwakeKbn2 As String = "2"
    Private Const TekiyoRonriKbn0 As String = "0"
    Private Const TekiyoRonriKbn1 As String = "1"

    Private Const InputKbn0 As String = "0"
    Private Const InputKbn1 As String = "1"
    Private Const InputKbn2 As String = "2"
    ''' <summary>
    ''' Unlike the other Kbn codes, this pair is Boolean rather than string.
    ''' </summary>
    Private Const ZeiritsuSanmanKbn0 As Boolean = False
    Private Const ZeiritsuSanmanKbn1 As Boolean = True

    Private Const FusenColorTypeW = "0"
    Private Const FusenColorTypeR = "1"
    Private Const FusenColorTypeY = "2"
    Private Const FusenColorTypeB = "3"

    Private Const NaibuTorihikiKbn0 As String = "0"
    Private Const NaibuTorihikiKbn1 As String = "1"
    Private Const NaibuTorihikiKbn2 As String = "2"

    Private Const DeleteKbn0 As String = "0"
    Private Const DeleteKbn1 As String = "1"
    Private Const DeleteKbn2 As String = "2"

    Private Const SortNumberKbn0 As String = "0"
    Private Const SortNumberKbn1 As String = "1"

    ''' <summary>
    ''' These are Integer codes running from 12 to 20 with no gaps; each name keeps its own value,
    ''' so reordering the declarations changes nothing.
    ''' </summary>
    Private Const InputMatchKbn As Integer = 12
    Private Const ZeiritsuMatchKbn As Integer = 13
    Private Const KazeiMatchKbn As Integer = 14
    Private Const SeikyuMatchKbn As Integer = 15
    Private Const BumonKariKashiKbn As Integer = 16
    Private Const InputKariKashiKbn As Integer = 17
    Private Const ZeiritsuKariKashiKbn As Integer = 18
    Private Const KazeiKariKashiKbn As Integer = 19
    Private Const SeikyuKariKashiKbn As Integer = 20

    ''' <summary>
    ''' Each constant holds a message key, not message text. ErrBumonCode maps to a BumonProjectCode
    ''' key and ErrKensakuPatternName to a Zai_Con_ key, so the constant's name and its key do not
    ''' always match.
    ''' </summary>
    Private Const ErrKamokuCode As String = "Zai_Err_KamokuCode"
    Private Const ErrJiOver As String = "Zai_Err_JiOver"
    Private Const ErrDenpyoKingaku As String = "Zai_Err_DenpyoKingaku"
    Private Const ErrSyohizeiKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"
    Private Const ErrBumonCode As String = "Zai_Err_BumonProjectCode"
    Private Const ErrKensakuPatternName As String = "Zai_Con_KensakuPatternName"
    Private Const ErrDenpyoNumberZero As String = "Zai_Err_DenpyoNumberZero"
#End Region

#Region "変数"

    ''' <summary>
    ''' 基本情報データ
    ''' </summary>
    Private m_BasicInfoData As Fw.Data.ZaiBasicInfoData
    ''' <summary>
    ''' 日記帳連続データ
    ''' </summary>
    Private m_NikkiChoRenzokuSearchPatternData As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData
    ''' <summary>
    ''' 仕訳エラー検索パターン設定検査結果データ
    ''' </summary>
    Private m_ShiwakeErrorSearchPatternSetteiResultData As Kc.Data.ZaiKcShiwakeErrorSearchPatternSetteiResultData
    ''' <summary>
    ''' 区分名称情報データ
    ''' </summary>
    Private m_KbnNameInfoData As New Fw.Data.ZaiKbnNameInfoData
    ''' <summary>
    ''' 顧問先情報データ
    ''' </summary>
    Private m_KomonsakiInfoData As Fw.Data.CmmKomonsakiInfoData
    '検索パターン用日記帳連続データ
    Private m_ZaiNikkiChoRenzokuSearchPattern As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData

    ''' <summary>
    ''' This field has no initializer, so it stays Nothing until it is assigned.
    ''' </summary>
    Private m_shiwakeErrorSearchPatternSetteiHolder As ZaiKcShiwakeErrorSearchPatternSetteiHolder

#End Region

End Class
