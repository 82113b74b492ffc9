' Defines the fields, constructor and Dispose override of a designer-generated partial form class
' that inherits frmZaiFwFormBase. Read-only label lists and background colours are fixed at
' construction. Mutable flags, row indexes, dictionaries and the gateway object start with fixed
' initial values. The constructor runs InitializeComponent. Dispose releases the component
' container before handing off to the base form.
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTree
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmZaiKsCSVKessanshoMappingInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

#Region " メンバ変数 "
    ''' <summary>
    ''' Three entries, addressed by position 0 to 2; the middle entry is an empty string, so a
    ''' lookup at index 1 yields blank text.
    ''' </summary>
    Private ReadOnly DataTypeName As New List(Of String) From {"[タイトル]", "", "[合計]"}
    ''' <summary>
    ''' Colours are built once per form instance from fixed RGB components and cannot be reassigned,
    ''' so every use within the form gets the same shade.
    ''' </summary>
    Private ReadOnly BackColor_UnMapping As Color = Color.FromArgb(255, 210, 210)
    Private ReadOnly BackColor_Title As Color = Color.FromArgb(216, 228, 248)
    Private ReadOnly BackColor_Total As Color = Color.FromArgb(216, 228, 187)
    ''' <summary>
    ''' Unlike the three colours above, this one is a named system colour rather than an RGB triple.
    ''' </summary>
    Private ReadOnly BackColor_Industry As Color = Color.Orange

    ''' <summary>
    ''' Starts hidden at the origin with AutoSize, so its size follows whatever text is later set;
    ''' WithEvents lets methods with a Handles clause receive its events.
    ''' </summary>
    Private WithEvents sheetTipLabel As New Framework.UI.JalnorexLabel With {.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!),
                                                                          .Location = New System.Drawing.Point(0, 0),
                                                                          .Visible = False,
                                                                          .Text = "",
                                                                          .AutoSize = True,
                                                                          .BackColor = System.Drawing.SystemColors.Info,
                                                                          .BorderStyleOuter = UIElementBorderStyle.Solid,
                                                                          .Anchor = AnchorStyles.None}

    ''' <summary>
    ''' Not assigned here, so it stays Nothing until set elsewhere in the class.
    ''' </summary>
    Private resultData As Data.ZaiKsCSVKessanshoResultData

    ''' <summary>
    ''' Declared without an initializer, so it starts as Nothing rather than an empty string.
    ''' </summary>
    Private isKabunushiShihon As String
    ''' <summary>
    ''' 株主資本等変動額用の親タグ
    ''' </summary>
    Private kabunushiETaxParentName As New Dictionary(Of String, String)
    ''' <summary>
    ''' 注記内のチェックボックスの子連動対象が有効となる項目
    ''' </summary>
    Private chukiCheckChildEnabled As New Dictionary(Of Integer, List(Of Integer))
    ''' <summary>
    ''' 注記内のチェックボックスの子連動対象が無効となる項目
    ''' </summary>
    Private chukiCheckChildDisabled As New Dictionary(Of Integer, List(Of Integer))

    ''' <summary>
    ''' シートに設定されたヒントラベルが適用されているRange
    ''' </summary>
    Private sheetTipLabel_Range As New Range()

    ''' <summary>
    ''' 検索前の検索条件
    ''' </summary>
    Private beforeSearchCondition As String = ""
    ''' <summary>
    ''' 画面ロード完了か
    ''' </summary>
    Private isLoadComp As Boolean = False
    ''' <summary>
    ''' フォーカスが当たっているノードを展開したか
    ''' </summary>
    Private isFocusNodeExpand As Boolean = False

    ''' <summary>
    ''' セルを編集したか
    ''' </summary>
    Private isCellEdit As Boolean = False
    ''' <summary>
    ''' 編集ステータスにしたセルの行
    ''' </summary>
    Private isCellEditRow As Integer = -1

    ''' <summary>
    ''' 業種の変更がキャンセルされたことを示すフラグ
    ''' </summary>
    ''' <remarks>[業種]コンボで標準の勘定科目体系を作成する際の"キャンセル"操作用のフラグです。</remarks>
    Private isLeaveCancel As Boolean = False
    ''' <summary>
    ''' エラーチェックの結果エラーが無かったことを示すフラグ
    ''' </summary>
    ''' <remarks>[業種]コンボで標準の勘定科目体系を作成する際の"OK"操作用のフラグです。</remarks>
    Private isLeaveNoError As Boolean = False

    ''' <summary>
    ''' 注記初期表示時の業種、比較対象の業種
    ''' </summary>
    Private baseIndustry As String
    ''' <summary>
    ''' 注記初期表示時の時の業種レンジの最小値
    ''' </summary>
    Private industryRengeMin As Integer
    ''' <summary>
    ''' 注記初期表示時の時の業種レンジの最大値
    ''' </summary>
    Private industryRengeMax As Integer

    ''' <summary>
    ''' BLGW
    ''' </summary>
    Private csvKessanshoBLGW As New ServiceGateway.ZaiKsCSVKessanshoBusinessLogicGW

    ''' <summary>
    ''' 内部から呼び出されたフラグ
    ''' </summary>
    Private isDssCall As Boolean = True
    ''' <summary>
    ''' すべてのフォームを閉じたときに処理を行うかのフラグ
    ''' </summary>
    Private isDssAllClose As Boolean = False
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because it creates the controls that any later member
    ''' access on the form relies on.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, the call comes from finalization, so managed components are
            ' left alone and only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form is still disposed even if components.Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
