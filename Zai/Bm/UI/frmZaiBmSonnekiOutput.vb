' Declares part of a form that derives from Fw.Report.frmZaiFwPrintShijiBase and holds the
' settings for one output run. It sets constants for an invalid internal id (-1), a message key,
' and the title and text of a wait message shown while the allocation calculation runs. It also
' sets captions for two footer keys and a field for the basic information data. The constructor
' builds the designer controls, and Dispose releases the designer container before the base form
' cleans up. The WithEvents fields give the rest of the class handles on the option panels, radio
' buttons, month editors and labels.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Getsuji
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Behavior
Imports Jalnorex.Ixvorio.Framework.UI.Connection
Imports Jalnorex.Ixvorio.Framework.UI.Enums
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.Entity

Partial Public Class frmZaiBmSonnekiOutput
    Inherits Fw.Report.frmZaiFwPrintShijiBase

#Region "定数定義"
    '== クラス内定数 ==
    '無効値
    Private Const InvalidNaibuId As Integer = -1
    'メッセージNo
    Private Const BmSonneki As String = "BmSonneki"
    ''' <summary>議題名</summary>
    Private Const HaifugakuTitle As String = "処理中....."
    ''' <summary>処理中のメッセージ</summary>
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbCrLf & "しばらくお待ちください。"
    '== フッタ関連 ==
    Private Const SF2KeyText As String = "案内前進"
    Private Const SF3KeyText As String = "案内後退"
#End Region

#Region "変数定義"
    '== 操作変数 ==
    ''' <summary>基本情報データクラス</summary>
    Private m_BasicInfoData As Fw.Data.ZaiBasicInfoData
#End Region

    ''' <summary>
    ''' InitializeComponent must run before any control is touched, because until it does every
    ''' WithEvents field below is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit dispose (disposing True) and only
        ' when the designer created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the base form's own cleanup is never skipped, even
        ' when nothing here needs releasing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance to a
    ''' field moves its handlers to that instance.
    ''' </summary>
    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' The To and From month editors form the two ends of the output month range.
    ''' </summary>
    Friend WithEvents uclToOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbNinniShukeiHanni As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblFromToNinniShukeiHanni As Framework.UI.JalnorexLabel
    Friend WithEvents gpbBumonHanniSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents optBumonHanniSelect1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optBumonHanniSelect0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlHyojiKingakuSelect As Framework.UI.JalnorexPanel
    Friend WithEvents pnlOutputKingaku As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKingaku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKingaku0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclOutputKingaku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' The option buttons are numbered from 0 within each group, and optOutputKingaku is the only
    ''' group declared with three choices, 0 to 2.
    ''' </summary>
    Friend WithEvents optOutputKingaku2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputHiritsu As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputHiritsu1 As Framework.UI.JalnorexRadioButton

End Class
