' Declares the controls, fields and constants of a form that inherits frmZaiFwPrintShijiBase. Each
' output option is a panel holding a colon-layout label and a pair of radio buttons suffixed 0 and
' 1. The output month range is entered in two month editors with labels around them. The
' constructor only runs InitializeComponent, so every control field is set once New returns.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw


Partial Public Class frmZaiGtShisanhyoOutput
    Inherits frmZaiFwPrintShijiBase

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because the WithEvents
    ''' fields stay Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. A finalizer call with False
        ' skips them.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Dispose runs in both cases, and only after this form's components are released.
        MyBase.Dispose(disposing)
    End Sub

    '
    'Windows フォーム デザイナで必要です。
    '
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each option panel pairs a ucl layout label with opt radio buttons ending in 0 and 1, so
    ''' selecting one clears the other.
    ''' </summary>
    Friend WithEvents pnlOutputMonth As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputMonth As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKessanShiwake As Framework.UI.JalnorexPanel
    Friend WithEvents optKessanShiwake1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKessanShiwake0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKessanShiwake As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlKingakuTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optKingakuTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKingakuTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclKingakuTanni As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblToOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromTo As Framework.UI.JalnorexLabel
    Friend WithEvents lblFromOutputMonth As Framework.UI.JalnorexLabel
    Friend WithEvents pnlRuisekiOutput As Framework.UI.JalnorexPanel
    Friend WithEvents optRuisekiOutput1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optRuisekiOutput0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclRusekiOutput As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' The From and To month editors bound the range, with lblFromTo shown between them.
    ''' </summary>
    Friend WithEvents uclToOutputMonthID As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents uclFromOutputMonthID As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents pnlUchiwakesho As Framework.UI.JalnorexPanel
    Friend WithEvents optUchiwakesho1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optUchiwakesho0 As Framework.UI.JalnorexRadioButton

#End Region

    Private shisanhyoResultData As ZaiGtShisanhyoOutputResultData
    Private m_BasicInfoData As ZaiBasicInfoData

    Private kiKbn As Integer = 1
    ''' <summary>
    ''' New String(0) {} makes a one-element array (upper bound 0) whose element is Nothing, not an
    ''' empty array.
    ''' </summary>
    Private group() As String = New String(0) {}
    Private m_chyohyoType As ShisanSeisanKubun

#Region "定数定義"
    ''' <summary>
    ''' With no As clause each constant takes the type of its literal, so these seven codes are the
    ''' Strings "1" to "7", not Integers.
    ''' </summary>
    Private Const HokokushikiShisanhyo = "1"
    Private Const KanjoshikiShisanhyo = "2"
    Private Const HokokushikiShisanhyoA4 = "3"
    Private Const HokokuShisanhyoForm = "4"
    Private Const KanjoshikiShisanhyoForm = "5"
    Private Const KojinShisanhyoForm = "6"
    Private Const EigyoShushihyo = "7"

    '帳票クラス名定数定義
    ''' <summary>
    ''' Report classes are named here by string. Renaming one of those classes is not caught at
    ''' compile time and must be matched here by hand.
    ''' </summary>
    Private Const REPORTCLASSEIGYOSHUSHIHYO = "ZaiGtEigyoShushihyoOutputEditControl"

    '案内ボタンテキスト定数定義
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"
    Private Const Msg_Con_NoData = "Zai_Con_OutputNoData"
    Private Const Msg_Err_NoData = "Zai_Err_OutputNoData"
#End Region

End Class
