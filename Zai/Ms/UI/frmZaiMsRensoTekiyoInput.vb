' Declares the fields, constants and disposal for a tree-page form whose main editor is a
' multi-row sheet inside a group box, with a function-key bar, a code editor and a guide form. The
' constructor runs InitializeComponent to create the WithEvents controls, and Dispose releases the
' designer's component container before the base class cleans up. The constants hold function-key
' captions, message IDs, a grid minimum of 20 rows and category values. Instance fields hold data
' objects, lookup lists, combo-box editors and flags that any method of this class can read and
' change.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


Partial Public Class frmZaiMsRensoTekiyoInput
    Inherits Jalnorex.Ixvorio.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container stays Nothing when the designer added no non-visual components,
        ' so the check avoids a null call. It is released only when disposing is True, which is
        ' the explicit Dispose path rather than finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs on both paths, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses on these fields subscribe to the controls' events, and the
    ''' subscriptions move automatically when a field is reassigned.
    ''' </summary>
    Friend WithEvents lblFrmTitle As Framework.UI.JalnorexLabel
    Friend WithEvents gpbRensoTekiyo As Framework.UI.JalnorexGroupBox
    ''' <summary>
    ''' The sheet is the form's main grid; GridMinimumRowCount below sets its floor at 20 rows.
    ''' </summary>
    Friend WithEvents dgdRensoTekiyo As Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents uclFixGuide As Framework.UI.JalnorexFixGuide
    Friend WithEvents lblKamokuName As Framework.UI.JalnorexLabel
    Friend WithEvents uclCursorIdoSettei As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclKamoku As Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclKamokuCode As Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents guiKazeiKbnGuide As Fw.UI.frmZaiFwKazeiKbnGuide
    Friend WithEvents pnlRensoTekiyo As Framework.UI.JalnorexPanel

#Region "定数"

    ''' <summary>
    ''' Captions shown on the function-key bar, keyed by the F and Shift+F key each constant's name
    ''' encodes.
    ''' </summary>
    Private Const F6Text As String = "行追加"           ' F6に表示する文字列
    Private Const F7Text As String = "行挿入"           ' F7に表示する文字列
    Private Const F8Text As String = "行削除"           ' F8に表示する文字列
    Private Const SF2Text As String = "案内前進"        ' SF2に表示する文字列
    Private Const SF3Text As String = "案内後退"        ' SF3に表示する文字列
    Private Const SF8Text As String = "行複写"    ' SF8に表示する文字列
    Private Const SF9Text As String = "一括削除"    '  SF9に表示する文字列

    ''' <summary>
    ''' These are message ID keys, not message text; each one names the message it selects.
    ''' </summary>
    Private Const MsgDelete As String = "Zai_Con_Delete"
    ' メッセージID：削除確認メッセージ Zai_Con_Delete

    ' メッセージID：消費税課税区分エラー Zai_Err_SyohizeiKazeiKbn

    Private Const ErrKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"

    ' メッセージID：消費税率区分エラー Zai_Err_SelectTax

    Private Const ErrZeiritsuKbn As String = "Zai_Err_SelectTax"

    ' メッセージID：入力区分エラー Zai_Err_SelectInput

    Private Const ErrInputKbn As String = "Zai_Err_SelectInput"

    ' メッセージID：請求区分エラー Zai_Err_SelectSeikyu

    Private Const ErrSeikyuKbn As String = "Zai_Err_SelectSeikyu"

    'Gridの最低行数
    Private Const GridMinimumRowCount As Integer = 20

    ' 消費税処理方法（0：税抜）

    Private Const ShohizeiShoriHohoZeinuki As String = "0"

    ''' <summary>
    ''' The input-category constants hold Japanese display text, while the billing and general
    ''' category constants below hold code strings "0", "1" and "2". In this region and the next,
    ''' each descriptive comment follows the declaration it describes instead of preceding it.
    ''' </summary>
    Private Const InputKbnZeiGai As String = "税外"

    Private Const InputKbnZeinuki As String = "税抜き"

    Private Const InputKbnZeikomi As String = "税込み"

    '税込み

    Private Const SeikyuKbnAri As String = "1"

    '請求計上「有」

    Private Const SeikyuKbnIgai As String = "2"

    '請求計上「有」以外

    Private Const KbnZero As String = "0"

    '区分 "0"

    Private Const KbnOne As String = "1"

    '区分 "1"

    Private Const KbnTwo As String = "2"

    '区分 "2"

#End Region

#Region "変数"

    '基本機能
    Private uclBaseFunction As JalnorexFunctionControl

    ''' ユーザー共通情報
    Private userContext As UserContextData

    '基本情報データクラス
    Private basicInfoData As ZaiBasicInfoData

    '摘要連想データクラス
    Private tekiyoRensoData As ZaiTekiyoRensoData

    '税率データクラス
    Private zeiritsuData As ZaiZeiritsuData

    '区分名データクラス
    Private kbnNameInfoData As ZaiKbnNameInfoData

    ' 顧問先情報共通Data
    Private komonsakiInfoData As CmmKomonsakiInfoData

    ' 顧問先情報早期消費税データClass
    Private komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData

    ''仮受消費税用内部IDを設定します
    Private kariukeShohizeiNaibuID As Integer

    ''仮払消費税用内部IDを設定します
    Private karibaraiShohizeiNaibuID As Integer

    ''税率区分リストデータ
    Private zeiritsuKbnList() As ZaiFwZeiritsuListData

    ''入力区分リストデータ
    Private inputKbnList() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

    ''請求区分リストデータ
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    '表の書式を設定したか
    Private isGraySet As Boolean = False

    'エンドキャンセルをしたか
    Private isCancel As Boolean = False

    ' キャンセル確認が「いいえ」で終了した際にtrueに設定する。
    Private isUpdate As Boolean = False

    ' データ更新時にtrueに設定する。

    Friend WithEvents furigana As New ImeHandler

    'フリガナ
    Private tmpFurigana As String = ""
    '前フリガナ
    Private rowNumber As New ArrayList
    '行位置
    Private updateKamokuNaibuID As New ArrayList
    '科目内部ID
    Private kamokuNaibuID As Integer = -1
    'セルの移動を無効に
    Private isNoLeaveCell As Boolean = False
    '前課税
    Private beforeKazeiKbn As String
    '前消費税区分
    Friend isKazeiKbnError As Boolean = False
    '消費税区分エラー発生フラグ
    '科目コードの課税区分設定処理を行うかの判定フラグ設定用
    Private isKazeiKbnGuideDisplay As Boolean = True

    ''消費税計上課導入している場合にはFalse、導入していない場合にはtrueが設定されます。
    Private isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData

    '税率コンボボックス
    Private zeiritsuComboBoxEditor As ComboBoxEditor

    '入力コンボボックス
    Private nyuryokuComboBoxEditor As ComboBoxEditor

    '請求コンボボックス
    Private seikyuComboBoxEditor As ComboBoxEditor

    ' 特例コンボボックス
    Private tokureiComboBoxEditor As ComboBoxEditor = New ComboBoxEditor()

    ' インボイス特例控除IsidoInfo
    Private invoiceTokureiInfoData As ZaiInvoiceTokureiInfoData

#End Region

    ''' <summary>
    ''' InitializeComponent must run before any code touches the WithEvents controls, because until
    ''' then those fields are Nothing. Field initializers such as the ArrayLists, the ImeHandler and
    ''' the tokurei ComboBoxEditor have already run by this point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
