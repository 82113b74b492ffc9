' Declares the designer-managed controls, constants and state fields of the frmZaiPjZandakaInput
' form, which derives from frmZaiFwFormBase. The constructor builds the controls through
' InitializeComponent, and Dispose releases them again. The controls include radio-button groups
' and panels, code and month text editors, labels, and two ElTabelle WorkBook grids. Only the
' first grid has a JalnorexSheetEx sheet field. The fields hold loaded data objects, sheet
' patterns, row indexes and flags for use by the form's other members.
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Ixvorio.Framework.UI.GridCommon
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiPjCustomExtension
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwCustomExtension
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiPjZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is released only on an explicit Dispose (disposing True) and only
        ' if it was created. On the finalizer path, managed components are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form's cleanup runs in every case, after the container has been released.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These WithEvents fields are assigned by InitializeComponent, so they are Nothing until the
    ''' constructor has run it. Declaring them WithEvents lets handlers with Handles clauses attach
    ''' automatically whenever a field is assigned.
    ''' </summary>
    Friend WithEvents gpbInputStyle As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents optInputStyle0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputStyle1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents lblShiwakeInputKaishiTsuki As Framework.UI.JalnorexLabel
    Friend WithEvents gpbInputMethod As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlInputMethod As Framework.UI.JalnorexPanel
    Friend WithEvents optInputMethod1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputMethod0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlInputTanni As Framework.UI.JalnorexPanel
    Friend WithEvents optInputTanni1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optInputTanni0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclAtamadashiKamokuCode As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents uclAtamadashiKamoku As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents lblShiwakeInputKaishi As Framework.UI.JalnorexLabel
    Friend WithEvents lblMonth As Framework.UI.JalnorexLabel
    Friend WithEvents uclKeikaTsuki As Fw.UI.ZaiFwTsukiAppointTextEditor
    Friend WithEvents lblKeikaTsukiTanni As Framework.UI.JalnorexLabel
    Friend WithEvents lblProjectName As Framework.UI.JalnorexLabel
    Friend WithEvents uclProjectCode As Fw.UI.ZaiFwBumonIDTextEditor
    ''' <summary>
    ''' Each WorkBook field is a separate ElTabelle grid control. shtProjectKamokuZandakaTsuki is
    ''' declared with the sheet type and follows this grid in the declarations.
    ''' </summary>
    Friend WithEvents dgdProjectKamokuZandakaTsuki As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtProjectKamokuZandakaTsuki As Framework.UI.JalnorexSheetEx
    Friend WithEvents dgdProjectKamokuZandakaRengetsu As GrapeCity.Win.ElTabelle.WorkBook

#Region " メンバー定数 "

    ''' <summary>月別のスタイル設定</summary>
    Private Const TsukiBetsu As Integer = 0
    ''' <summary>累月のスタイル設定</summary>
    Private Const Rengetsu As Integer = 1

    ''' <summary>理取か資取かを指定．０が期首．</summary>
    Private Const Kishu As Integer = 0

    ''' <summary>決算月の期の値は13期目。</summary>
    Private Const KessanTsuki As Integer = 13

    ''' <summary>月の漢字</summary>
    Private Const MojiTsuki As String = "月"

#End Region

#Region " メンバー変数 "

    Private resultData As ZaiPjZandakaResultData

    Private tsukisuData As Fw.Data.CZaiTsukisuData

    Private basicInfoData As Fw.Data.ZaiBasicInfoData

    ''' <summary>
    ''' Unlike miseiZanShukei, this field has no New initializer, so it stays Nothing until some
    ''' code assigns it.
    ''' </summary>
    Private cKamokuZandakaData As CZaiProjectGokeiZandakaData

    ''' <summary>シート描画設定</summary>
    ''' <remarks>
    ''' 累月初期表示と月別初期表示を含む値で、
    ''' 累月、月別によらず初期表示時には必ず同じシート描画設定となる。
    ''' </remarks>
    Private sheetDrawPattern As Integer

    ''' <summary>シートのデータ設定</summary>
    Private sheetDataPattern As Integer

    ''' <summary>累月の対比データ</summary>
    Private rengetsuDataTaihi(11, 0) As Object

    ''' <summary>経過月対比のデータ</summary>
    Private keikaTsukiTaihi As Object

    ''' <summary>仕訳の起票開始月数</summary>
    Private shiwakeInputKaishiTsukisu As Integer

    ''' <summary>未成工事残高の行数</summary>
    Private miseiKojiRow As Integer

    ''' <summary>処理中フラグ</summary>
    Private isExecuting As Boolean = True

    ''' <summary>修正フラグ</summary>
    Private isModified As Boolean = False

    ''' <summary>更新フラグ</summary>
    Private isUpdated As Boolean = False

    ''' <summary>変更前工事コード</summary>
    Private beforeProjectCode As String = String.Empty

    ''' <summary>変更前プロジェクトID</summary>
    Private beforeProjectNaibuID As Integer

    ''' <summary>背景色</summary>
    Private readOnlyColor As System.Drawing.Color = System.Drawing.Color.FromArgb(220, 210, 255)

    ''' <summary>未成行のシート内容[95,1,4,15,17]</summary>
    Private miseiKojiZandakaRow() As Object

    ''' <summary>未成行のデータを入れるためのデータクラス</summary>
    Private miseiZanShukei As New CZaiProjectGokeiZandakaData

    ''' <summary>累月のビハインド変数</summary>
    Private _beforeRengetsuRowIndex As Integer = -1

    ''' <summary>当月のビハインド変数</summary>
    Private _beforeTangetsuRowIndex As Integer = -1


#End Region

    ''' <summary>
    ''' VB runs the field initializers before InitializeComponent, so isExecuting is already True
    ''' and both row-index fields are already -1 while the designer code creates the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
