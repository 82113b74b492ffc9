' Declares the fixed parts of a selection form that derives from frmZaiFwFormBase: string
' constants naming a help page, two logic classes and a conversion method, three private fields
' that start as Nothing, and the WithEvents controls the user makes choices with. The class and
' method names are held as text rather than type references, so renaming those classes elsewhere
' raises no compile error here. The constructor must run InitializeComponent before any control
' field is used, and Dispose releases the component container before passing control to the base
' class.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Service
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Business
Imports Jalnorex.Ixvorio.Zai.Fw.Service
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sh.Business
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports GrapeCity.Win.MultiRow
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

''' <summary>
'''　消費税申告書様式選択画面
''' </summary>
''' <remarks>消費税申告書様式選択を行う</remarks>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiShVR051YoshikiSelect
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase


#Region "定数"
    ''' <summary>ヘルプファイル名</summary>
    Private Const MyHelpFileName As String = "VR051YoshikiSelectShinkokusho.htm"

    ''' <summary>消費税申告書様式選択用の業務ロジック名</summary>
    Private Const ShzYoshikiSelectBusinessLogicClassName As String = "ShzVR051YoshikiSelectBusinessLogicGW"

    ''' <summary>消費税申告書様式選択用の帳票データ変換ロジック名</summary>
    Private Const ShzOutputStyleConvertLogicClassName As String = "ShzOutputStyleConvertLogicGW"

    ''' <summary>消費税申告書様式選択用の帳票データ変換ロジックのメソッド名</summary>
    Private Const ShzConvertMethodName As String = "ConvertStyleVR051"

#End Region

#Region "内部変数"

    ''' <summary>消費税申告書様式区分</summary>
    Private m_ShinkokushoYoshikiKbn As String = Nothing

    ''' <summary>消費税附表様式区分</summary>
    Private m_FuhyoYoshikiKbn As String = Nothing

    ''' <summary>消費税用ユーザコンテキストデータ</summary>
    Private m_shzUserContext As UserContextData = Nothing

#End Region

    ''' <summary>
    ''' Every WithEvents control field stays Nothing until InitializeComponent creates it, so any
    ''' setup that reads the controls has to come after this call.
    ''' </summary>
    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class still disposes even if releasing the
        ' container throws.
        Try
            ' When disposing is False the call comes from finalization, where other managed
            ' objects must not be touched; components is also Nothing if no container was ever
            ' assigned.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    '主要なフォーム コントロール 
    Friend WithEvents gpbShinkokushoFuhyoYoshikiSelect As Framework.UI.JalnorexGroupBox
    ' 様式選択
    Friend WithEvents lblShinkokushoYoshikiKbn As Framework.UI.JalnorexLinkLabel
    ''' <summary>
    ''' This is the only drop-down among these controls; every other choice is made through radio
    ''' buttons or the single check editor.
    ''' </summary>
    Friend WithEvents cboShinkokushoYoshikiKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents pnlFuhyoYoshiki As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Each option control here is matched by name with a twin that ends in 1 instead of 0.
    ''' </summary>
    Friend WithEvents optFuhyoYoshikiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblFuhyoYoshiki2 As Framework.UI.JalnorexLabel
    Friend WithEvents optFuhyoYoshikiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblFuhyoYoshiki1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblkushoFuhyoYoshikiSelect As Framework.UI.JalnorexLabel
    Friend WithEvents lblShinkokushoYoshiki As Framework.UI.JalnorexLabel
    Friend WithEvents gpbTokuKazeiShiireKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents optTokuKazeiShiireKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTokuKazeiShiireKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblTokuKazeiShiireKbn As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' Declaring a control WithEvents lets a method handle its events through a Handles clause, and
    ''' removing the keyword would break any such clause.
    ''' </summary>
    Friend WithEvents gpbKanpuYoshikiSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKanpuYoshiki2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKanpuYoshiki1 As Framework.UI.JalnorexLabel
    Friend WithEvents optKanpuYoshikiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKanpuYoshikiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKanpuYoshikiSelect As Framework.UI.JalnorexLabel
    Friend WithEvents lblYoshikiKbnChuki As Framework.UI.JalnorexLabel

    ''' <summary>
    ''' Three panels, 5_1, 5_2 and 5_3, each come before their own pair of options ending in 1 and
    ''' 0.
    ''' </summary>
    Friend WithEvents gpbKeigenTokureiSelect As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlKeigenTokurei5_3Kbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKeigenTokurei5_3Kbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_3Kbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKeigenTokurei5_2Kbn As Framework.UI.JalnorexPanel
    Friend WithEvents optKeigenTokurei5_2Kbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_2Kbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlKeigenTokurei5_1Kbn As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' Visual Basic identifiers ignore case, so the lowercase kbn in these two names still matches
    ''' any reference that spells them with Kbn.
    ''' </summary>
    Friend WithEvents optKeigenTokurei5_1kbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeigenTokurei5_1kbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKeigenTokurei5_3Kbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenTokurei5_2Kbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenTokurei5_1Kbn As Framework.UI.JalnorexLabel
    Friend WithEvents lblKeigenTokureiSelect As Framework.UI.JalnorexLabel
    Friend WithEvents pnlChukiR02April As Framework.UI.JalnorexPanel
    Friend WithEvents lblChukiR02April2 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChukiR02April1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblKyuzeiritsuTorihikiNashi As Framework.UI.JalnorexLabel
    Friend WithEvents lblKyuzeiritsuTorihikiAri As Framework.UI.JalnorexLabel
    Friend WithEvents pnlNiwaritokureiKbn As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' This choice is a single check editor, not a 0/1 pair, so it is switched on or off by itself.
    ''' </summary>
    Friend WithEvents chkNiwaritokureiKbn As Framework.UI.JalnorexCheckEditor
    Friend WithEvents lblNiwaritokureiKbn As Framework.UI.JalnorexLabel

End Class
