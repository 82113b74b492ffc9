' Declares the controls, constants and fields of a form derived from frmZaiFwPrintShijiBase, and
' handles its construction and disposal. The constructor runs InitializeComponent before anything
' else, so the WithEvents control fields are set up before other code in the form uses them.
' Dispose frees the components container only on an explicit dispose, and then always passes the
' call on to the base class.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiHjHibetsuShukeiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so that methods in this class can attach to their events with Handles
    ''' clauses. Friend keeps them reachable from elsewhere in the same assembly.
    ''' </summary>
    Friend WithEvents pnlOutputKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblOutputMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclOutputMonthColon As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents gpbSelectOutputType As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optSelectOutputType0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSelectOutputType1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    ''' <summary>
    ''' The suffixes 0 to 2 line up with the values of OutputTypeHassei, OutputTypeHasseiZandaka and
    ''' OutputTypeKariKashiZandaka.
    ''' </summary>
    Friend WithEvents optSelectOutputType2 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlOutputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    ''' <summary>
    ''' The suffix 1 matches the value of Senyen among the amount-unit constants.
    ''' </summary>
    Friend WithEvents optOutputTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton

#Region "クラス定数"
    Private Const ScrollUp As Boolean = True
    Private Const ScrollDown As Boolean = False

    Private Const ShoriTsukiNashi As Integer = 0  '処理月なし

    Private Const GroupCode1 As String = "HjHibetsuShukei"
    Private Const GroupCode2 As String = "HjHibetsuShukei2"
    Private Const GroupCode3 As String = "HjHibetsuShukei3"

    '出力種類
    Private Const OutputTypeHassei As Integer = 0 '発生額
    Private Const OutputTypeHasseiZandaka As Integer = 1 '発生額・残高
    Private Const OutputTypeKariKashiZandaka As Integer = 2 '貸借残高

    '処理月
    Private Const Yokuki As Integer = 1
    Private Const Touki As Integer = 0

    '決算仕訳
    Private Const Fukumu As Integer = 0
    ''' <summary>
    ''' Here 0 stands for included and 1 for excluded, so a test for zero selects the inclusive
    ''' case.
    ''' </summary>
    Private Const Fukumanai As Integer = 1

    '金額単位
    Private Const Yen As Integer = 0
    Private Const Senyen As Integer = 1


    '勘定補助選択
    Private Const Kamoku As Integer = 0
    Private Const Hojo As Integer = 1

    '指定方法
    Private Const ShiteihouhouSubete As Integer = 0
    Private Const ShiteihouhouHani As Integer = 1
    ''' <summary>
    ''' The three ways of specifying are 0 for all, 1 for a range and 2 for individual codes.
    ''' </summary>
    Private Const ShiteihouhouKamoku As Integer = 2

    '出力対象が0件の時のエラー
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"

    '書式エラー
    Private Const ErrKamokuCode As String = "Zai_Err_KamokuCode"
    '書式エラー
    Private Const ErrHojoCode As String = "Zai_Err_HojoCode"

    '事業年度範囲外エラー
    Private Const ErrJiOver As String = "Zai_Err_JiOver"

    '勘定科目指定が範囲外のとき用：集計帳票用
    Private Const ErrAppointKamokuHanni As String = "Zai_Err_AppointKamokuHanni"

    '月範囲外のとき用
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"
    '事業年度範囲外エラー
    Private Const ErrJigyonendoHanni As String = "Zai_Err_JigyonendoHanni"
    '勘定科目指定のコード重複エラー
    Private Const ErrDuplicationKanjo As String = "Zai_Err_DuplicationKanjoCode"
    '補助科目指定のコード重複エラー
    Private Const ErrDuplicationHojo As String = "Zai_Err_DuplicationHojoCode"
#End Region

#Region "クラス変数"

    '資金名
    Private m_group() As String = New String(0) {}

    ''' <summary>
    ''' An untyped ArrayList, so every element comes back as Object and must be cast when it is
    ''' read.
    ''' </summary>
    Private m_JogaiIntList As New ArrayList

    '使用禁止コードオーバーレイ用
    Private m_KamokuId As ZaiFwKamokuIDTextEditor
    Private m_HojoId As ZaiFwHojoIDTextEditor

    '使用禁止コードオーバーレイ用
    Private m_JogaiControl As Control

    ''' <summary>
    ''' The field initializer creates this as the form is constructed, so it is already non-Nothing
    ''' when the constructor body runs.
    ''' </summary>
    Private m_ShiteiKamokuCodeData As New CZaiShiteiKamokuCodeData

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components remains Nothing when the form holds no container-tracked components, which is
        ' why it is checked here. When disposing is False, as from a finalizer, managed members
        ' are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
