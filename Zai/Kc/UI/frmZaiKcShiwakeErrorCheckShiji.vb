' Holds the child controls, constants and state fields of a form derived from frmZaiFwFormBase,
' and its constructor builds the controls through InitializeComponent. The controls include from
' and to month and day numeric editors inside a panel, two radio buttons inside another panel, up
' and down buttons, a group box, a workbook and a sheet. Dispose releases the components container
' first and then always passes control to the base class. The remaining fields start empty or at
' fixed defaults and keep the form's state.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Kc.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Sh.UI
Imports Jalnorex.Ixvorio.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports System.Drawing
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiKcShiwakeErrorCheckShiji
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The null check is needed because the container only exists when the designer has added
        ' components that need it. The disposing test keeps managed objects untouched when Dispose
        ' is reached from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls. Assigning a new control to one of
    ''' these fields moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents btnDown As Framework.UI.JalnorexButton
    Friend WithEvents btnUp As Framework.UI.JalnorexButton
    Friend WithEvents gpbSearchPattern As Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdSearchPattern As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents pnlOutputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclOutputKbn As Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' These editors are Protected Friend, unlike the other controls, so derived forms can reach
    ''' them as well as code in the same assembly.
    ''' </summary>
    Protected Friend WithEvents txtFromCheckKikanMonth As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblFromCheckKikanMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblFromCheckKikanDay As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblFromToCheckKikanDate As Framework.UI.JalnorexLabel
    Protected Friend WithEvents lblToCheckKikanMonth As Framework.UI.JalnorexLabel
    Protected Friend WithEvents txtToCheckKikanMonth As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents txtToCheckKikanDay As Framework.UI.JalnorexNumericEditor
    Protected Friend WithEvents lblToCheckKikanDay As Framework.UI.JalnorexLabel
    Friend WithEvents uclCheckKikan As Fw.UI.ZaiFwEqualLayoutWithColon
    Protected Friend WithEvents txtFromCheckKikanDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents pnlCheckKikan As Framework.UI.JalnorexPanel
    Friend WithEvents optOutputKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optOutputKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents shtSearchPattern As Framework.UI.JalnorexSheetEx

#Region "定数"
    ''' <summary>
    ''' Toki is 1 and Yokuki is 0. The Integer field m_Kikbn has the same type and can be compared
    ''' against them directly.
    ''' </summary>
    Private Const Toki As Integer = 1
    Private Const Yokuki As Integer = 0

    ''' <summary>
    ''' 出力パターンデータ件数レコード
    ''' </summary>
    Private Const PatternMax As Integer = 17
    ''' <summary>
    ''' グリッドの行間寸法
    ''' </summary>
    Private Const GridHeight As Integer = 20

    ''' <summary>
    ''' 背景色 R:220
    ''' </summary>
    Private Const Red As Integer = 220
    ''' <summary>
    ''' 背景色 G:210
    ''' </summary>
    Private Const Green As Integer = 210
    ''' <summary>
    ''' 背景色 B:255
    ''' </summary>
    Private Const Blue As Integer = 255

    ''' <summary>
    ''' 戻り先カラム（左端）
    ''' </summary>
    Const LeftColumn = 0
    ''' <summary>
    ''' 戻り先行（上端）
    ''' </summary>
    Const TopRow = 0
    ''' <summary>
    ''' 戻り先カラム（右端）
    ''' </summary>
    Const RightColumn = 2
#End Region

#Region "メッセージ定数"
    ''' <summary>
    ''' The values are identifier strings rather than display text. Each trailing comment gives the
    ''' condition the key is meant for.
    ''' </summary>
    Private Const ErrDate As String = "Zai_Err_Date"  ''入力日付が出力期間と整合しない場合
    Private Const ErrSyoriTsukiHanni As String = "Zai_Err_SyoriTsukiHanni"　''処理月範囲外の場合
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"  ''入力期間が月範囲外の場合
    Private Const ErrJiOver As String = "Zai_Err_JiOver"
    Private Const ConDelete As String = "Zai_Con_Delete"
#End Region

#Region "定数定義"
    ''' <summary>
    ''' The lowest serial number this form uses is 1, not 0.
    ''' </summary>
    Private Const MinSerialNumber As Integer = 1
    ''' <summary>
    ''' These codes are one-character strings, so any comparison with them is a string comparison. A
    ''' numeric 0 would not equal "0" under Option Strict, and would be converted under loose
    ''' typing.
    ''' </summary>
    Private Const JikkoKbn0 As String = "0"
    Private Const JikkoKbn1 As String = "1"
    Private Const KariRonriKbn0 As String = "0"
    Private Const KariRonriKbn1 As String = "1"
    Private Const KessanShiwakeKbn0 As String = "0"
    Private Const KessanShiwakeKbn1 As String = "1"
    Private Const KessanShiwakeKbn2 As String = "2"
    Private Const TekiyoRonriKbn0 As String = "0"
    Private Const TekiyoRonriKbn1 As String = "1"
    Private Const InputKbn0 As String = "0"
    Private Const InputKbn1 As String = "1"
    Private Const InputKbn2 As String = "2"

    ''' <summary>
    ''' 付箋色区分/W
    ''' </summary>
    Private Const FusenColorTypeW As String = "0"
    ''' <summary>
    ''' 付箋色区分/R
    ''' </summary>
    Private Const FusenColorTypeR As String = "1"
    ''' <summary>
    ''' 付箋色区分/Y
    ''' </summary>
    Private Const FusenColorTypeY As String = "2"
    ''' <summary>
    ''' 付箋色区分/B
    ''' </summary>
    Private Const FusenColorTypeB As String = "3"
    ''' <summary>
    ''' 付箋色区分/全部
    ''' </summary>
    Private Const FusenColorTypeAll As String = "8"
    ''' <summary>
    ''' 内部取引/内部取引でない
    ''' </summary>
    Private Const NaibuTorihikiKbn0 As String = "0"
    ''' <summary>
    ''' 内部取引/集約
    ''' </summary>
    Private Const NaibuTorihikiKbn1 As String = "1"
    ''' <summary>
    ''' 内部取引/分割
    ''' </summary>
    Private Const NaibuTorihikiKbn2 As String = "2"
    ''' <summary>
    ''' 削除区分/無
    ''' </summary>
    Private Const DeleteKbn0 As String = "0"
    ''' <summary>
    ''' 削除区分/有
    ''' </summary>
    Private Const DeleteKbn1 As String = "1"
    ''' <summary>
    ''' 削除区分/当日作成
    ''' </summary>
    Private Const DeleteKbn2 As String = "2"

    ''' <summary>
    ''' 並び順区分/入力順
    ''' </summary>
    Private Const SortNumberKbn0 As String = "0"
    ''' <summary>
    ''' 並び順区分/伝票番号順
    ''' </summary>
    Private Const SortNumberKbn1 As String = "1"

    ''' <summary>
    ''' These form names are plain text, so the compiler does not catch a rename of a class with the
    ''' same name.
    ''' </summary>
    Private Const FrmZaiKcShiwakeErrorSearchPatternSettei As String = "frmZaiKcShiwakeErrorSearchPatternSettei"
    Private Const FrmZaiKcErrorList As String = "frmZaiKcErrorList"
#End Region

#Region "TableEvent"
#End Region

#Region "メンバー変数"

    '排他
    Private m_Exclusion As Boolean
    ''' <summary>
    ''' 遷移元が出力パターン設定画面なのか
    ''' errorリスト画面なのかを判断
    ''' </summary>
    Private m_PatternSetteiHolder As ZaiKcShiwakeErrorSearchPatternSetteiHolder
    ''' <summary>
    ''' Starts as Nothing, like the other holder fields, until the form assigns it.
    ''' </summary>
    Private m_CheckShijiHolder As ZaiKcShiwakeErrorCheckShijiHolder

    ''' <summary>
    ''' Starts at 0, so until it is set the form treats the pattern list as empty.
    ''' </summary>
    Private m_SearchPatternCount As Integer = 0

    ''検索結果データ
    Private m_ZaiShiwakeErrCheckData As ZaiShiwakeErrCheckData

    ''決算期区分
    Private m_Kikbn As Integer
    ''入力月
    Private m_Cnt As Integer
    ''開始日
    Private m_CheckFromDate As Date
    ''終了
    Private m_CheckToDate As Date

    ''' <summary>
    ''' This is a row of the typed table M_ZaiShiwakeErrCheck. It is Nothing until a row is
    ''' assigned, so code that reads it must assign it first.
    ''' </summary>
    Private m_ShiwakeDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow

    ''レコード追加判断
    Private m_AddFlag As Boolean


    ''遷移元
    Private m_ErrorListHolder As ZaiKcErrorListHolder


#End Region

    ''' <summary>
    ''' Dim at class level makes this field Private, the same as the explicitly Private fields
    ''' above.
    ''' </summary>
    Dim m_ShiwakeInputBaseDataHolder As Fw.UI.ZaiFwShiwakeInputBaseDataHolder

    ''' <summary>
    ''' These flags start as isMenu False and isMainInput True.
    ''' </summary>
    Private isMenu As Boolean = False
    Private isMainInput As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run before anything touches the control fields, because each of
    ''' them stays Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
