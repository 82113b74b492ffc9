' Declares the controls, constants and data fields of a search-condition form built on the shared
' base form frmZaiFwFormBase. The controls are declared WithEvents so that Handles clauses
' elsewhere in the class can bind to them. The constructor builds the controls through
' InitializeComponent. Dispose releases the components container before handing off to the base
' form.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSearchInfo
Imports Jalnorex.Ixvorio.Zai.Fw.UI


''' <summary>
'''  <b>機能名</b>: 仕訳帳仕訳振替検索条件画面<br/>
'''  <b>機能ID</b>: PGM110500<br/>
'''  <b>機能概要</b>: 仕訳状況を検索するための条件を指定するための仕訳帳仕訳振替検索条件画面<br/>
''' </summary>
Partial Public Class frmZaiMsShiwakeJishoShiwakeSearchShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls declared Protected Friend can be reached from derived forms in any assembly, while
    ''' plain Friend ones such as this label cannot.
    ''' </summary>
    Friend WithEvents JalnorexLabel1 As Framework.UI.JalnorexLabel
    Protected Friend WithEvents gpbShiborikomi1 As Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents pnlKessanShiwakeKbn As Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The three options are Friend, so derived forms outside this assembly cannot reach them,
    ''' unlike the surrounding Protected Friend controls.
    ''' </summary>
    Friend WithEvents optKessanShiwakeKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwakeKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwakeKbn2 As Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' Debit and credit account-and-subsidiary editors each come as a From and To pair with a label
    ''' between them, forming a range.
    ''' </summary>
    Protected Friend WithEvents uclKariKamokuHojoFrom As Fw.UI.ZaiFwKamokuHojoIDTextEditor
    ''' <summary>
    ''' The date range is entered as separate month and day numeric editors for each end, with no
    ''' year editor on this form.
    ''' </summary>
    Protected Friend WithEvents txtFromDenpyoMonth As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents uclKessanShiwakeKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKashiKamokuHojo As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclKariKamokuHojo As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents uclDenpyoDate As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents lblFromDenpyoMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblFromDenpyoDay As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtFromDenpyoDay As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblFromToDenpyoDate As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblToDenpyoMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtToDenpyoMonth As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents txtToDenpyoDay As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblToDenpyoDay As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblKariKamokuHojoFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclKariKamokuHojoTo As Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents uclKashiKamokuHojoFrom As Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents lblKashiKamokuHojoFromTo As Framework.UI.JalnorexLabel
    Protected Friend WithEvents uclKashiKamokuHojoTo As Fw.UI.ZaiFwKamokuHojoIDTextEditor
    Protected Friend WithEvents pnlKariRonriKbn As Framework.UI.JalnorexPanel

#Region "定数"
    ''' <summary>
    ''' 空コード（内部コード=-1）
    ''' </summary>
    Private Const EmptyCode As Integer = -1
    ''' <summary>
    ''' 決算月
    ''' </summary>
    ''' <remarks>決算月を除くマスターコード</remarks>
    Private Const KessanTsuki As Integer = 13
    ''' <summary>
    ''' 部門借貸区分
    ''' </summary>
    ''' <remarks>部門借貸区分を除くマスターコード</remarks>
    Private Const BumonKariKashiKbn As Integer = 16
    ''' <summary>
    ''' 補助科目の空コード内部ID
    ''' </summary>
    Private Const HojoEmptyCodeNaibuID As Integer = 0
#End Region

#Region "インスタンス変数"
    ''' <summary>
    ''' 財務マスタ基本情報データ
    ''' </summary>
    Private m_ZaiBasicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' 財務名称マスタデータ
    ''' </summary>
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' データホルダー
    ''' </summary>
    Private myDataHolder As ZaiMsShiwakeJishoShiwakeSearchShijiHolder
#End Region

#Region "慣習メソッド"
    ''' <summary>
    ''' InitializeComponent has to run before any code uses the control fields, because they stay
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When the call comes from a finalizer, disposing is False and managed objects are left
        ' alone. The Nothing check avoids an exception when no components were ever registered.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is always disposed last, even when there was nothing local to release.
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
