' Declares the disposal logic, control fields, constants and state fields for a form page derived
' from TreePageBase2. Most settings are group boxes that each hold a pair of radio buttons
' suffixed 0 and 1, and those suffixes match the "0"/"1" string codes among the constants. The
' remaining fields hold a base form, a typed output-style dataset, a row type from that dataset,
' several info datasets, and two Boolean flags that start False.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI


Partial Public Class frmZaiFw2SoKanjoMotochoYoshikiSettei
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is only released when disposing is True, which means Dispose
        ' was called explicitly rather than from finalization. The null check covers a form whose
        ' designer never created a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both the explicit and finalizer paths so the base page always releases its own
        ' resources, even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses. Each field stays
    ''' Nothing until the designer initialisation assigns it.
    ''' </summary>
    Friend WithEvents lblTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbMotoPaperKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents cboMotoPaperKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents gpbMotoRuikeiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbMotoFukugoKanjoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbMotoFurikaeMeisaiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbMotoTorihikiNashiKamokuKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbMotoTorihikiNashiHojoKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlMotoChangePageMonthlyKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclMotoChangePageMonthlyKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclMotoPageRenbanKbn As ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlMotoPageRenbanKbn As JalnorexPanel
    ''' <summary>
    ''' Each option pair carries its value in its suffix, 1 or 0, matching codes such as
    ''' PageRenbanKbnTsuki "1" and PageRenbanKbnKamoku "0".
    ''' </summary>
    Friend WithEvents optMotoPageRenbanKbn1 As JalnorexRadioButton
    Friend WithEvents optMotoPageRenbanKbn0 As JalnorexRadioButton
    Friend WithEvents gpbMotoKamokuIndexKbn As JalnorexGroupBox
    Friend WithEvents optMotoKamokuIndexKbn1 As JalnorexRadioButton
    Friend WithEvents optMotoKamokuIndexKbn0 As JalnorexRadioButton
    Friend WithEvents optMotoRuikeiKbn1 As JalnorexRadioButton
    Friend WithEvents optMotoRuikeiKbn0 As JalnorexRadioButton
    Friend WithEvents optMotoFukugoKanjoKbn1 As JalnorexRadioButton
    Friend WithEvents optMotoFukugoKanjoKbn0 As JalnorexRadioButton
    Friend WithEvents optMotoFurikaeMeisaiKbn1 As JalnorexRadioButton
    Friend WithEvents optMotoFurikaeMeisaiKbn0 As JalnorexRadioButton
    Friend WithEvents optMotoTorihikiNashiKamokuKbn1 As JalnorexRadioButton
    Friend WithEvents optMotoTorihikiNashiKamokuKbn0 As JalnorexRadioButton

#Region "定数"
    ''' <summary>
    ''' 頁連番区分 "0":科目
    ''' </summary>
    Private Const PageRenbanKbnKamoku As String = "0"

    ''' <summary>
    ''' 頁連番区分 "1":月
    ''' </summary>
    Private Const PageRenbanKbnTsuki As String = "1"

    ''' <summary>
    ''' 白紙A4
    ''' </summary>
    Private Const HakushiA4 As Integer = 0

    ''' <summary>
    ''' 定形A4
    ''' </summary>
    Private Const TeikeiA4 As Integer = 1

    ''' <summary>
    ''' 定形B5
    ''' </summary>
    Private Const TeikeiB5 As Integer = 3

    '''<summary>相手諸口区分："0":"諸口"勘定で出力</summary>
    Private Const MotoAiteShokuchiKbnShokuchi As String = "0"

    '''<summary>相手諸口区分："1":複数科目で出力</summary>
    Private Const MotoAiteShokuchiKbnFukusu As String = "1"

    ''' <summary>
    ''' 相手諸口区分:「"諸口"勘定で出力」
    ''' </summary>
    Private Const MotoAiteShokuchiKbnShokuchiDisplay As String = """諸口""勘定で出力"

    ''' <summary>
    ''' 相手諸口区分:「複数科目で出力」
    ''' </summary>
    Private Const MotoAiteShokuchiKbnFukusuDisplay As String = "複数科目で出力"

    ''' <summary>
    ''' 課税区分の免税区分
    ''' </summary>
    Private Const KazeiKbnMenzei As String = "0"

#End Region


#Region "変数定義 "

    Private baseForm As frmZaiFw2PrintStyleInput
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' This field's type is the row type of the same typed dataset class as outputStyleData, so
    ''' code can address one style record directly instead of going through the table. It is Nothing
    ''' until assigned.
    ''' </summary>
    Private rowOutputStyleData As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' These three info datasets start as Nothing and hold no data until they are assigned.
    ''' </summary>
    Private kbnNameInfoData As ZaiKbnNameInfoData
    Private komonsakiInfoData As CmmKomonsakiInfoData
    Private basicInfo As ZaiBasicInfoData

    '<summary>
    '消費税ライセンス有無をチェック
    '</summary>
    Private IsLicenseAri As Boolean = False

    '<summary>
    '"科目単位で消費税を集計した資料"の呼び出し元が出納帳の場合、True
    '</summary>
    Private isFromSuitochoOutput As Boolean = False

#End Region

    ''' <summary>
    ''' InitializeComponent runs first so the designer-declared controls exist before any other
    ''' member touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
