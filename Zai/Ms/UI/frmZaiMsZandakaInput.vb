' Declares the controls and private state of a Windows Forms input form derived from
' frmZaiFwFormBase, plus its constructor and disposal. The controls include radio-button groups, a
' combo editor, and numeric editors for a debit-side total, a credit-side total and their
' difference. Integer and string constants name fixed mode and display values. Object arrays and
' scalar fields can hold saved copies of entered values, and two row-index fields record a
' previous position per mode. The constructor must run before any control field is used, because
' the fields are empty until InitializeComponent fills them.
Option Explicit On

Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report

Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiMsZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses anywhere in the partial class receive these
    ''' controls' events, and a handler stays attached when the field is reassigned.
    ''' </summary>
    Friend WithEvents gpbInputStyle As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optInputStyle0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputStyle1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents cboKiKbn As Jalnorex.Ixvorio.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblShiwakeInputKaishiTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbInputMethod As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlInputMethod As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optInputMethod1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputMethod0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblKarikataTotalGaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKashikataTotalGaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents txtKarikataTotalGaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKashikataTotalGaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSagaku As Jalnorex.Ixvorio.Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlKamokuZandakaTsuki As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents pnlInputTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents optInputTanni1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputTanni0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclAtamadashiKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclAtamadashiKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShiwakeInputKaishi As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblMonth As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeikaTsukiTanni As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel

    ''' <summary>
    ''' Each pair of mode codes only needs to hold distinct values, so code that compares against
    ''' them can tell the two cases apart.
    ''' </summary>
    Private Const TsukiBetsu As Integer = 0
    Private Const Rengetsu As Integer = 1

    Private Const Touki As Integer = 1
    Private Const Kishu As Integer = 0

    ''' <summary>
    ''' Here 13 lies outside the 0 to 11 row range of rengetsuDataTaihi.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13

    Private Const MojiTsuki As String = "月"

    Private Const SF2KeyText As String = "案内前進"
    Private Const SF3KeyText As String = "案内後退"
    Private Const PLKbn As String = "P"

    Private zandakaInputResultData As ZaiMsZandakaInputResultData
    Private hojoInputHolder As New ZaiMsHojoInputHolder

    Private tsukisuData As CZaiTsukisuData
    Private basicInfoData As ZaiBasicInfoData
    Private cKamokuZandakaData As Fw2.Data.CZaiKamokuZandakaData

    Private sheetDrawPattern As Integer
    Private sheetDataPattern As Integer

    ''' <summary>
    ''' rengetsuDataTaihi(11, 0) has upper bounds, not counts: 12 rows by 1 column, indices 0–11 and
    ''' 0. ReDim Preserve can resize only its last dimension. The unsized arrays stay Nothing until
    ''' they are assigned or ReDim'd.
    ''' </summary>
    Private rengetsuKishuZandakaTaihi() As Object
    Private rengetsuDataTaihi(11, 0) As Object
    Private rengetsuKessanTsukiTaihi() As Object
    Private kiKbnSelectIndexTaihi As Integer
    Private keikaTsukiTaihi As Object
    Private keikaTsukiKiKbnTaihi As Object

    Private shiwakeInputKaishiTsukisu As Integer

    ''' <summary>
    ''' isExecuting starts True, so any check on it is already set while the form is being built.
    ''' </summary>
    Private isExecuting As Boolean = True
    Private isCheckedSagaku As Boolean = False

    '表示色定数
    Private inputColor As Color = SystemColors.Window
    ''' <summary>
    ''' The three-argument FromArgb call gives a fully opaque colour from red, green and blue
    ''' values.
    ''' </summary>
    Private readOnlyColor As Color = Color.FromArgb(220, 210, 255)
    Private hojoColor As Color = Color.FromArgb(255, 250, 205)

    ''' <summary>
    ''' A value of -1 means no row has been recorded yet, because valid grid row indices start at 0.
    ''' </summary>
    Private _beforeRengetsuRowIndex As Integer = -1
    Private _beforeTangetsuRowIndex As Integer = -1

    Public Sub New()
        ' The base form is initialised first so that InitializeComponent can add controls to an
        ' already constructed form.
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Container components are released only on an explicit Dispose, not during finalisation,
        ' and only if the container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs last so that the form and its controls are released after the
        ' container.
        MyBase.Dispose(disposing)
    End Sub

End Class
