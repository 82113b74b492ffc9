Imports System.ComponentModel

Imports Jalnorex.Ixvorio.Framework.Business
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' 財務：部門別元帳印刷指示画面クラス
''' </summary>
Partial Public Class frmZaiBmMotochoOutput
    Inherits frmZaiFwPrintShijiBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' 出力区分パネル
    ''' </summary>
    Friend WithEvents pnlOutputKbn As JalnorexPanel
    ''' <summary>
    ''' 出力区分0
    ''' </summary>
    Friend WithEvents optOutputKbn0 As JalnorexRadioButton
    ''' <summary>
    ''' 出力区分1
    ''' </summary>
    Friend WithEvents optOutputKbn1 As JalnorexRadioButton
    ''' <summary>
    ''' 出力区分
    ''' </summary>
    Friend WithEvents uclOutputKbn As ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' 出力月パネル
    ''' </summary>
    Friend WithEvents pnlOutputMonth As JalnorexPanel
    ''' <summary>
    ''' 出力月
    ''' </summary>
    Friend WithEvents uclOutputMonth As ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' 出力月まで
    ''' </summary>
    Friend WithEvents lblToOutputMonth As JalnorexLabel
    ''' <summary>
    ''' 出力月範囲～
    ''' </summary>
    Friend WithEvents lblFromToOutputMonth As JalnorexLabel
    ''' <summary>
    ''' 出力月から
    ''' </summary>
    Friend WithEvents lblFromOutputMonth As JalnorexLabel
    ''' <summary>
    ''' 出力月までを表す
    ''' </summary>
    Friend WithEvents uclToOutputMonth As ZaiFwTsukiAppointTextEditor
    ''' <summary>
    ''' 出力月からを表す
    ''' </summary>
    Friend WithEvents uclFromOutputMonth As ZaiFwTsukiAppointTextEditor
    ''' <summary>
    ''' 決算仕訳パネル
    ''' </summary>
    Friend WithEvents pnlKessanShiwake As JalnorexPanel
    ''' <summary>
    '''  含むラジオボタン
    ''' </summary>
    Friend WithEvents optKessanShiwake1 As JalnorexRadioButton
    ''' <summary>
    '''  含まないラジオボタン
    ''' </summary>
    Friend WithEvents optKessanShiwake0 As JalnorexRadioButton
    ''' <summary>
    ''' 決算仕訳区分
    ''' </summary>
    Friend WithEvents uclKessanShiwake As ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' 印刷範囲部門範囲CD1
    ''' </summary>
    Friend WithEvents uclFromBumonCode As ZaiFwBumonIDTextEditor
    ''' <summary>
    ''' 印刷範囲部門名1
    ''' </summary>
    Friend WithEvents txtFromBumonName As JalnorexTextEditor
    ''' <summary>
    ''' 印刷範囲部門ハイフン1
    ''' </summary>
    Friend WithEvents lblFromToBumonHanni As JalnorexLabel
    ''' <summary>
    ''' 印刷範囲部門範囲CD2
    ''' </summary>
    Friend WithEvents uclToBumonCode As ZaiFwBumonIDTextEditor
    ''' <summary>
    ''' 出力科目グループボックス
    ''' </summary>
    Friend WithEvents gpbOutputKamoku As JalnorexGroupBox

#Region "定数"
    ''' <summary>
    ''' 内部Id無効値
    ''' </summary>
    ''' <remarks></remarks>
    Private Const InvalidNaibuId As Integer = -1

    ''' <summary>
    ''' 除外科目識別
    ''' </summary>
    Private Const JogaiKamoku As String = "除外科目"
    ''' <summary>
    ''' 指定科目識別
    ''' </summary>
    Private Const ShiteiKamoku As String = "指定科目"

    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

    ''' <summary>
    ''' 用紙区分（白紙Ａ４）
    ''' </summary>
    Private Const PaperKbnHakushiA4 As String = "0"
    ''' <summary>
    ''' 用紙区分（定型Ａ４）
    ''' </summary>
    Private Const PaperKbnTeikeiA4 As String = "1"
    ''' <summary>
    ''' 用紙区分（白紙Ｂ５）
    ''' </summary>
    Private Const PaperKbnHakushiB5 As String = "2"
    ''' <summary>
    ''' 用紙区分（定型Ｂ５）
    ''' </summary>
    Private Const PaperKbnTeikeiB5 As String = "3"

    ''' <summary>
    ''' 帳表名（白紙Ａ４）
    ''' </summary>
    Private Const ChohyoNameHakushiA4 As String = "Ａ４白紙部門別元帳"
    ''' <summary>
    ''' 帳表名（定型Ａ４）
    ''' </summary>
    Private Const ChohyoNameTeikeiA4 As String = "Ａ４定型部門別元帳"
    ''' <summary>
    ''' 帳表名（白紙Ｂ５）
    ''' </summary>
    Private Const ChohyoNameHakushiB5 As String = "Ｂ５白紙部門別元帳"
    ''' <summary>
    ''' 帳表名（定型Ｂ５）
    ''' </summary>
    Private Const ChohyoNameTeikeiB5 As String = "Ｂ５定型部門別元帳"


    Private Const MotochoEdit As String = "ZaiBmMotochoOutputEdit"
#End Region

#Region "メンバー変数"

    ''' <summary>
    ''' This field holds Nothing until an output style is assigned, so readers must not assume a
    ''' value before then.
    ''' </summary>
    Private m_OutputStyle As ZaiOutputStyleData

    ''' <summary>
    ''' 印刷中フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_PrintingFlag As Boolean = False

    ''' <summary>
    ''' 画面共通情報
    ''' </summary>
    ''' <remarks></remarks>
    Private m_BasicInfoData As ZaiBasicInfoData

    ''' <summary>
    ''' This field holds Nothing until the form assigns it a DataSet.
    ''' </summary>
    Private reportListMaster As DataSet

    ''' <summary>
    ''' This starts as False, so anything gated on it stays off unless the form sets it.
    ''' </summary>
    Private isEnableR03License As Boolean = False
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' The base print-instruction form is fully constructed before this form's controls are added.
    ''' </summary>
    Public Sub New()
        ' InitializeComponent creates every WithEvents control declared above. Until it runs,
        ' those fields are Nothing, so no code may touch a control before this call.
        MyBase.New()
        InitializeComponent()
    End Sub

#End Region

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. A False value means the
        ' finalizer is running, and other managed objects may already be gone by then. The Nothing
        ' check covers the case where the designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed last and in both cases, so its own resources are released
        ' whatever the value of disposing.
        MyBase.Dispose(disposing)
    End Sub
End Class
