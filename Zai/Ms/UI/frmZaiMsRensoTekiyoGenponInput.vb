' Declares the designer-held controls, constants, state fields and dropdown editors for a
' tree-page screen derived from TreePageBase2, with a grid, an account code editor, a tax-category
' guide and cursor-movement radio buttons. Constants supply function-key captions, message keys
' and fixed code values. Fields keep the selected account IDs, rows marked for update, loaded data
' classes and flags that later handlers read and set. The constructor builds the controls through
' InitializeComponent, and Dispose releases the designer container before the base class cleans
' up.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Standard.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library.Constant.ServiceName
Imports Jalnorex.Ixvorio.Framework.Library.Constant.FunctionName
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Communication.Const
Imports System.Collections.ObjectModel


Partial Public Class frmZaiMsRensoTekiyoGenponInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events with Handles clauses;
    ''' InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents lblFrmTitle As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents gpbRensoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexGroupBox
    Friend WithEvents dgdRensoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents uclFixGuide As Jalnorex.Ixvorio.Framework.UI.JalnorexFixGuide
    Friend WithEvents lblKamokuName As Jalnorex.Ixvorio.Framework.UI.JalnorexLabel
    Friend WithEvents uclCursorIdoSettei As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optCursorIdoSettei1 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Jalnorex.Ixvorio.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlCursorIdoSettei As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel
    Friend WithEvents uclKamoku As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuCode As Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwGenponKamokuIDTextEditor
    Friend WithEvents guiKazeiKbnGuide As Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwGenponKazeiKbnGuide
    Friend WithEvents pnlRensoTekiyo As Jalnorex.Ixvorio.Framework.UI.JalnorexPanel

#Region "実数項目定数"
    Private Const KazeiType As String = "1"             '課税区分１の内容で表示
    Private Const JigyoBunrui As Boolean = True         '事業分類有り表示
    ''' <summary>
    ''' Captions for F6–F8 and shifted F2, F3, F8 and F9 are compile-time constants, so an edit
    ''' changes every place they are referenced.
    ''' </summary>
    Private Const F6Text As String = "行追加"           'F6キーのテキスト
    Private Const F7Text As String = "行挿入"           'F7キーのテキスト
    Private Const F8Text As String = "行削除"           'F8キーのテキスト
    Private Const SF2Text As String = "案内前進"        'SF2キーのテキスト
    Private Const SF3Text As String = "案内後退"        'SF3キーのテキスト
    Private Const SF8Text As String = "行複写"          'SF8キーのテキスト
    Private Const SF9Text As String = "一括削除"        'SF9キーのテキスト
    ''' <summary>
    ''' These are message lookup keys, not the shown text, so they must match the keys defined in
    ''' the message source exactly.
    ''' </summary>
    Private Const MsgDelete As String = "Zai_Con_Delete"        '画面の削除メッセージキー
    '入力チェックのエラーメッセージキー
    Private Const ErrKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"
    Private Const ErrZeiritsuKbn As String = "Zai_Err_SelectTax"
    Private Const ErrInputKbn As String = "Zai_Err_SelectInput"
    Private Const ErrSeikyuKbn As String = "Zai_Err_SelectSeikyu"

    Private Const GridMinimumRowCount As Integer = 20
    ''' <summary>
    ''' The end date is kept as text; any conversion to a date depends on how that text is parsed
    ''' under the current culture.
    ''' </summary>
    Private Const ZeiritsuTekiyoKikanTo As String = "9998/12/31 0:00:00"       '税率２の適用終了日

    '税率適用区分　フラグ表示
    Private Const InputKbnZeiGai As String = "税外"     '税率適用区分　税外
    ''' <summary>
    ''' The labels are full-width Japanese strings, so a comparison against them must match
    ''' character for character.
    ''' </summary>
    Private Const InputKbnZeikomi As String = "税込み"  '税率適用区分　税込み

    '請求内容：有/無
    Private Const SeikyuKbnAri As String = "1"
    Private Const SeikyuKbnIgai As String = "2"

    ''' <summary>
    ''' The codes are strings, not numbers, so comparing them to an Integer needs an explicit
    ''' conversion.
    ''' </summary>
    Private Const KbnZero As String = "0"                     '０
    Private Const KbnOne As String = "1"                     '1
    Private Const KbnTwo As String = "2"                     '2

#End Region

#Region "インナークラス"

#End Region


#Region "プライベート変数定義"
    '共通用機能欄用UCを定義する
    Private uclBaseFunction As JalnorexFunctionControl
    'ユーザーコンテキスト
    Dim userContext As UserContextData
    '連想摘要（現金科目）データクラス
    Private m_ZaiTekiyoRensoGenponData As ZaiTekiyoRensoGenponData
    '区分名称データクラス
    Private m_ZaiKbnNameInfoData As ZaiKbnNameInfoData
    '課税区分データクラス
    Private m_ZaiKazeiKbnGenponData As ZaiKazeiKbnGenponData
    '税率データクラス
    Private m_ZaiZeiritsuData As ZaiZeiritsuData
    'インボイス登録事業者番号取得データクラス
    Private invoiceTokureiInfoData As ZaiInvoiceTokureiInfoData
    '消費税仮受内部ＩＤ
    Private kariukeShohizeiNaibuID As Integer
    '消費税仮払内部ＩＤ
    Private karibaraiShohizeiNaibuID As Integer
    '課税区分を取得（貸倒引当金設定で利用している共通パラメータ）
    Private zeiritsuKbnList As ZaiFwZeiritsuListData()
    '入力区分一覧
    Private inputKbnList As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
    '請求区分一覧
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)


#Region "フラグ"
    ''' <summary>
    ''' All three flags start False and are changed only by the page's own handlers.
    ''' </summary>
    Private isGraySet As Boolean = False        '初期セットで灰色を表示したかの判定
    Private isCancel As Boolean = False         'trueの場合前処理、後処理は実行しない
    Private isUpdate As Boolean = False
#End Region


#End Region
#Region "セッター関係"
    ''' <summary>
    ''' Created at declaration, the handler exists before the constructor body runs
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents furigana As New GrapeCity.Win.ElTabelle.ImeHandler
#End Region

#Region "プロパティ"
    Dim tmpFurigana As String = ""           '前回の科目名称
    ''' <summary>
    ''' ArrayList holds untyped Objects, so reading an entry needs a cast.
    ''' </summary>
    Dim rowNumber As New ArrayList          '更新する行
    Dim updateKamokuNaibuID As New ArrayList '更新するノード連想摘要コード一覧
    ''' <summary>
    ''' Both IDs start at -1 before any selection is assigned.
    ''' </summary>
    Dim kamokuNaibuID As Integer = -1       '選択された科目連想摘要コード
    Dim kamokuTaikeiNaibuID As Integer = -1 '科目体系No（レベル管理科目用）
    Dim isNoLeaveCell As Boolean = False
    ''' <summary>
    ''' It stays Nothing until a value is stored, so reading it first needs a Nothing check.
    ''' </summary>
    Dim beforeKazeiKbn As String            '変更前課税区分ID
    ''' <summary>
    ''' Friend makes the flag readable and writable from other types in the same assembly.
    ''' </summary>
    Friend isKazeiKbnError As Boolean = False         '課税区分エラー判定フラグ
    Dim isKazeiKbnGuideDisplay As Boolean = True      '課税区分ガイド表示フラグ
    Dim isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData        '課税区分表示設定パラメータ

#End Region

#Region "ドロップダウンリスト専用のコントロールエディタ"
    ''' <summary>
    ''' These three editors are Nothing until assigned, unlike the token editor below, which is
    ''' created at declaration.
    ''' </summary>
    Dim zeiritsuComboBoxEditor As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Dim nyuryokuComboBoxEditor As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Dim seikyuComboBoxEditor As GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
    Dim tokureiComboBoxEditor As New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor
#End Region

    Public Sub New()
        'この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call, and components is Nothing when the
        ' designer added no components, so both conditions guard the call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs last, after this form's own container has been released.
        MyBase.Dispose(disposing)
    End Sub
End Class
