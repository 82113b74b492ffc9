' Partial form class holding the control fields, code constants and state for the input-settings
' screen, with its constructor and disposal. The constructor calls InitializeComponent, so the
' WithEvents control fields are filled before other form code uses them. Several constants share
' the string "0" (NyuuryokuKoumoku, NyuuryokuShinai, Menzei), so a stored "0" means whichever of
' these the comparing code checks for. The active and inactive colours start as the system Window
' and Control colours, and the two data holder fields start as Nothing.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway.Proxy
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway.Common
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
'''入力設定画面
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class frmZaiSwFurikaeDenpyoInputSettei
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events with Handles clauses, and Friend
    ''' exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents gpbBasicItem As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlFukugoDenpyoNumberInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents pnlFukugoTekiyoInputSettei As Framework.UI.JalnorexPanel
    Friend WithEvents gpbShienInfo As Framework.UI.JalnorexGroupBox
    Friend WithEvents btnClear As Framework.UI.JalnorexButton
    Friend WithEvents lblShiwakeDenpyoInputImage As Framework.UI.JalnorexLabel
    Friend WithEvents uclFukugoTekiyoInputSettei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optFukugoTekiyoInputSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclFukugoDenpyoNumberInputSettei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon

#Region "定数"
    '' 入力項目 
    Private Const NyuuryokuKoumoku As String = "0"
    '' 固定Copy 
    Private Const KoteiCopy As String = "1"
    '' Skip  
    Private Const SkipKoumoku As String = "2"
    '' 入力しない
    Private Const NyuuryokuShinai As String = "0"
    '' 入力する
    Private Const NyuuryokuSuru As String = "1"
    '' 免税 
    Private Const Menzei As String = "0"
    '' しない
    Private Const Shinai As Boolean = False
    '' 使用しない
    Private Const ShiyoShinai As Boolean = False


#End Region

#Region "メンバー"
    ''T使用中色
    Private m_ActiveColor As Color = SystemColors.Window
    ''T未使用中色 
    Private m_DeActiveColor As Color = SystemColors.Control
    ''T入力設定データ格納用DataHoulder
    Private m_DataHolder As ZaiSwZaimu2InputSetteiHolder
    ''入力設定クラス
    Private m_InputSetteiData As Zai.Fw.Data.ZaiInputSetteiData

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is released only on an explicit Dispose, not from the finalizer path, and is
        ' skipped when no container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed on every path, after the container, so its own handles are
        ' always released.
        MyBase.Dispose(disposing)
    End Sub

End Class
