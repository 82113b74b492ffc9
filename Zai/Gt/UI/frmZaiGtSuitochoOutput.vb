' Declares the child controls, constants and state fields of a print-instruction form derived from
' frmZaiFwPrintShijiBase, together with its constructor and disposal. The constructor only calls
' InitializeComponent, and Dispose releases the components container before passing control to the
' base class.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' <para>［機能］ 出納帳出力の印刷指令画面クラス</para>
''' <para>［備考］</para>
''' </summary>
Partial Public Class frmZaiGtSuitochoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so that Handles clauses anywhere in this partial
    ''' class can bind to their events; each option block pairs a panel and its radio buttons with a
    ''' ZaiFwEqualLayoutWithColon caption control.
    ''' </summary>
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The from and to month editors form a range, with lblFromToOutputMonth sitting between their
    ''' labels.
    ''' </summary>
    Friend WithEvents uclToOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclOutputMonth As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlMotocho As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' This group box holds the three optOutputKamoku radio buttons inside the pnlMotocho panel.
    ''' </summary>
    Friend WithEvents gpbOutputKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents optOutputKamoku2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKamoku0 As Framework.UI.JalnorexRadioButton

#Region "定数"

    ''' <summary>無効内部ID</summary>
    Private Const InvalidNaibuID As Integer = -1

    ''' <summary>科目コード欄index（Max）</summary>
    Private Const LastKamokuIndex As Integer = 10

    ''' <summary>除外科目グループ</summary>
    Private Const GroupName_Jogai As String = "除外科目"

    ''' <summary>指定科目グループ</summary>
    Private Const GroupName_Shitei As String = "指定科目"

    ''' <summary>F2ボタンの説明（案内前進）</summary>
    Private Const SF2Text As String = "案内前進"

    ''' <summary>F3ボタンの説明（案内後退）</summary>
    Private Const SF3Text As String = "案内後退"

#End Region

#Region "デリゲート"

#End Region

#Region "イベント"

#End Region

#Region "変数定義"

    ''' <summary>基本情報データ</summary>
    Private m_BasicInfoData As ZaiBasicInfoData

    ''' <summary>印刷中か否か</summary>
    Private m_PrintingFlag As Boolean = False

    ''' <summary>帳票リストマスタデータセット</summary>
    Private reportListMaster As DataSet

    ''' <summary>
    ''' REPORTVIEWER利用可否
    ''' </summary>
    Private isEnableR03License As Boolean = False

#End Region

    ''' <summary>
    ''' The controls declared above stay Nothing until InitializeComponent runs, so code that
    ''' touches them must not run before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no designer component was added, and this check prevents a
        ' NullReferenceException in that case; when disposing is False, managed objects are left
        ' untouched.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class Dispose is called on both the disposing and the finalizer path.
        MyBase.Dispose(disposing)
    End Sub

End Class
