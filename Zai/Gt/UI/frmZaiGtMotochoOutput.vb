' Defines the settings form for printing the general ledger, built on the framework's
' print-instruction base form. Constants pair four paper-kind codes with four report names and
' give two period flags. Fields hold the ledger data, the output style, per-period balances for
' accounts and sub-accounts, and the output-kind and month-range controls. Dispose releases the
' designer's component container before the base form cleans up.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports System.IO.Pipes
Imports Jalnorex.Ixvorio.Zai.Ka.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway

Partial Public Class frmZaiGtMotochoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase
#Region "定数"
    Private Const KessanTsuki As Integer = 13
    '科目内部ID無効値
    Private Const InvalidNaibuId As Integer = -1
    ''' <summary>
    ''' Captions for the two ways of picking accounts: leave out the listed accounts, or output only
    ''' the listed ones.
    ''' </summary>
    Private Const JogaiKamoku As String = "除外科目"
    Private Const ShiteiKamoku As String = "指定科目"
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"
    ''' <summary>
    ''' Paper-kind codes are strings, not numbers. Each code matches the report name below with the
    ''' same size and layout; for example, code "1" goes with the A4 preprinted ledger.
    ''' </summary>
    Private Const PaperKbnHakushiA4 As String = "0"
    Private Const PaperKbnTeikeiA4 As String = "1"
    Private Const PaperKbnHakushiB5 As String = "2"
    Private Const PaperKbnTeikeiB5 As String = "3"
    ''' <summary>
    ''' Period flags: 1 marks the current period and 0 the next one. They match the two pairs of
    ''' balance fields declared further down.
    ''' </summary>
    Private Const KiKbnToki As Integer = 1
    Private Const KiKbnYokuki As Integer = 0
    '帳票名
    Private Const ChohyoNameHakushiA4 As String = "Ａ４白紙総勘定元帳"
    Private Const ChohyoNameTeikeiA4 As String = "Ａ４定型総勘定元帳"
    Private Const ChohyoNameHakushiB5 As String = "Ｂ５白紙総勘定元帳"
    Private Const ChohyoNameTeikeiB5 As String = "Ｂ５定型総勘定元帳"

    ''' <summary>
    ''' 総勘定元帳　設定出力
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MotochoEdit As String = "ZaiGtMotochoOutputEdit"
    ''' <summary>原価計算のプログレスバーのタイトル</summary>
    Private Const ProjectCalcTitle As String = "処理中....."
    ''' <summary>原価計算のプログレスバーのメッセージ</summary>
    Private Const ProjectCalcMessage As String = "原価計算処理中です。" + ControlChars.NewLine + "しばらくお待ちください。"

    Private m_BasicInfoData As ZaiBasicInfoData

    Private m_komonsakiInfoData As CmmKomonsakiInfoData

    '帳表出力スタイル
    Private m_OutputStyle As ZaiOutputStyleData

    Private m_InputKbnNameData As ZaiKbnNameInfoData

    Private m_KazeiKbnData As ZaiKazeiKbnData
    Private m_ZeiritsuData As ZaiZeiritsuData
    'レポート印刷時フラグ
    Private m_PrintingFlag As Boolean = False

    ''' <summary>期中勘定科目残高</summary>
    Private m_TokiZandaka As CZaiKamokuZandakaData
    '余期勘定科目残高
    Private m_YokukiZandaka As CZaiKamokuZandakaData
    '期中補助科目残高
    Private m_TokiHojoZandaka As CZaiKamokuZandakaData
    '余期補助科目残高
    Private m_YokukiHojoZandaka As CZaiKamokuZandakaData
    ''' <summary>検索元帳の設定値を保持するクラス</summary>
    Private m_SearchMotochoShijiData As ZaiGtSearchMotochoShijiHolder = New ZaiGtSearchMotochoShijiHolder

    Private reportListMaster As DataSet

    ''' <summary>
    ''' Both license flags start as False, so anything gated by them stays off until they are set.
    ''' </summary>
    Private isEnableR03License As Boolean = False
    Private isEnableR04License As Boolean = False

    Private thread As System.Threading.Thread
#End Region

    ''' <summary>
    ''' Builds only the designer controls, so every data field here is still unset when the
    ''' constructor returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call (disposing is True) and
        ' only when the container exists. On the finalizer path they are left untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's Dispose runs on both paths and runs last, so its own cleanup follows
        ' this form's.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' The two radio buttons in this panel choose the output kind.
    ''' </summary>
    Friend WithEvents pnlOutputKbn As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' The month range is entered through the from and to month editors, with a label between them.
    ''' </summary>
    Friend WithEvents pnlOutputMonth As Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclToOutputMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
End Class
