' Declares part of a print-settings form built on frmZaiFwPrintShijiBase. It holds constants for
' button captions and category codes, fields for settings and month data, a load flag, and the
' designer-created controls for choosing months, categories and account ranges. The constructor
' builds those controls through InitializeComponent. Dispose releases the designer container
' before handing off to the base form, so the form's own parts are freed first.
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiShKamokuOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数"
    ''' <summary>
    ''' 内部ID：-1
    ''' </summary>
    ''' <remarks></remarks>
    Private Const InvalidNaibuId As Integer = -1
    ''' <summary>
    ''' 除外科目ボタン表示名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const JogaiKamoku As String = "除外科目"
    ''' <summary>
    ''' 指定科目ボタン表示名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShiteiKamoku As String = "指定科目"
    ''' <summary>
    ''' F2ボタン表示名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SF2Text As String = "案内前進"
    ''' <summary>
    ''' F3ボタン表示名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SF3Text As String = "案内後退"

    ''' <summary>
    ''' Typed as String, unlike the Integer category codes below, so any comparison against it must
    ''' use the text "1" and not the number 1.
    ''' </summary>
    Private Const KazeiKbnKaniKazei As String = "1"

    ''' <summary>
    ''' 全部
    ''' </summary>
    Private Const JigyoKbnSonota As Integer = 0
    ''' <summary>
    ''' 保育
    ''' </summary>
    Private Const JigyoKbnJigyoName1 As Integer = 1
    ''' <summary>
    ''' 介護
    ''' </summary>
    Private Const JigyoKbnJigyoName2 As Integer = 2
    ''' <summary>
    ''' 障害
    ''' </summary>
    Private Const JigyoKbnJigyoName3 As Integer = 3
    ''' <summary>
    ''' 生活保護
    ''' </summary>
    Private Const JigyoKbnJigyoName4 As Integer = 4
    ''' <summary>
    ''' 一般
    ''' </summary>
    Private Const JigyoKbnJigyoName5 As Integer = 5
    ''' <summary>
    ''' 病児・病後児
    ''' </summary>
    Private Const JigyoKbnJigyoName6 As Integer = 6
    ''' <summary>
    ''' 共通
    ''' </summary>
    Private Const JigyoKbnAll As Integer = 10

#End Region

#Region "フィールド"
    ''' <summary>
    ''' 作成者と承認者と備考が入力項目に含まれているかの情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KomonsakiInfo As CmmKomonsakiInfoData

    ''' <summary>
    ''' 月数データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_tsukisuData As CZaiTsukisuData
    ''' <summary>
    ''' イベントＯＫフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_isLoadStart As Boolean = False
#End Region

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance, and setting a field to Nothing
    ''' detaches them.
    ''' </summary>
    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanShiwake As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents pnlKazeiShiireDenpyo As Framework.UI.JalnorexPanel
    Friend WithEvents uclKazeiShiireDenpyo As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputJigyoKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputJigyoKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents cboOutputJigyoKbn As Framework.UI.JalnorexComboEditor
    Friend WithEvents uclFromOutputMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents gpbOutputKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents optOutputKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclToOutputMonth As Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents gpbKamokuHanni As Framework.UI.JalnorexGroupBox
    Friend WithEvents uclToKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclFromKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents lblFromToKamokuHanni As Framework.UI.JalnorexLabel
    Friend WithEvents txtFromKamokuName As Framework.UI.JalnorexTextEditor
    Friend WithEvents gpbJogaiShiteiKamoku As Framework.UI.JalnorexGroupBox
    Friend WithEvents linKamoku As Framework.UI.JalnorexLine
    Friend WithEvents lblHyojiName As Framework.UI.JalnorexLabel
    Friend WithEvents lblKamokuCode As Framework.UI.JalnorexLabel
    Friend WithEvents txtHyojiName10 As Framework.UI.JalnorexTextEditor

    ''' <summary>
    ''' The implicit base constructor runs before InitializeComponent. During base construction the
    ''' WithEvents controls above are therefore still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when no container-owned parts were created, and the check
        ' guards against that. With disposing False, as on a finalizer path, only the base call
        ' below runs, so other managed objects are not touched.
        If disposing AndAlso components IsNot Nothing Then
            ' Disposing the container releases every component registered in it in one call.
            components.Dispose()
        End If
        ' Runs for both values of disposing, so the inherited form always gets to clean up its own
        ' resources after this class has released the container.
        MyBase.Dispose(disposing)
    End Sub

End Class
