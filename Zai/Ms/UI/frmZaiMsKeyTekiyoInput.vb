' Declares the state of a form class that derives from TreePageBase2. It holds loaded data sets
' with single rows picked from them, constants for function-key captions, message identifiers and
' code values, and Boolean flags that track cell entry, cell exit, focus cancellation and check
' results. The constructor only runs InitializeComponent. Dispose releases the designer component
' container and then hands cleanup to the base class.
Option Explicit On

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.FwDataSet
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwInvalidKazeiKbnUseSetting
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data.FwDataSet.FwTanaDataSet
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCommon

Partial Public Class frmZaiMsKeyTekiyoInput
    Inherits TreePageBase2 '※ 親フォームをチェンジ

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Both fields start as Nothing and get no value in the declarations, so each must be assigned
    ''' before any member is read from it.
    ''' </summary>
    Private uclBaseFunction As JalnorexFunctionControl
    Private userContext As UserContextData

    ''' <summary>
    ''' 項目選択情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Private komonsakiInfoData As CmmKomonsakiInfoData
    ''' <summary>
    ''' A single typed row from the M_CmmKomonsakiInfo table. It is kept next to the whole data set
    ''' and stays Nothing until a row is assigned.
    ''' </summary>
    Private komonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

    ''' <summary>項目選択情報_貸借対照表科目_早期消費税処理取得情報</summary>
    ''' <remarks></remarks>
    Private komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData

    ''' <summary>
    ''' 財務基本情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Private basicInfoData As ZaiBasicInfoData
    ''' <summary>
    ''' A single typed row from the M_ZaiBasicInfo table of the data set above. Like the other row
    ''' fields, it is Nothing until set.
    ''' </summary>
    Private basicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow

    ''' <summary>
    ''' 適用キーデータ
    ''' </summary>
    ''' <remarks></remarks>
    Private tekiyoKeyData As ZaiTekiyoKeyData


    ''' <summary>
    ''' 適用キー明細データ
    ''' </summary>
    ''' <remarks></remarks>
    Private tekiyoKeyMeisai As ZaiTekiyoKeyMeisaiData

    ''' <summary>
    ''' <b>機能：</b>区分名称情報データを保持する変数<br/>
    ''' </summary>
    Private kbnNameInfo As ZaiKbnNameInfoData

    ''' <summary>
    ''' 財務税率マスタデータ
    ''' </summary>
    ''' <remarks>财务税率主数据</remarks>
    Private zaiZeiritsu As ZaiZeiritsuData

    ''' <summary>
    ''' <b>機能：</b>変更後データクラス<br/>
    ''' 画面にて登録された後の値を設定します。<br/>
    ''' </summary>
    Private updateTekiyoKeyMeisai As ZaiTekiyoKeyData

    ''' <summary>
    ''' 財務インボイス特例情報データ
    ''' </summary>
    ''' <remarks></remarks>
    Private invoiceTokureiInfoData As ZaiInvoiceTokureiInfoData

    ''' <summary>財務税率リストデータ</summary>
    ''' <remarks></remarks>
    Private zeiritsuList() As ZaiFwZeiritsuListData

    ''' <summary>財務会計情報_区分名称情報_仮受仮払区分用データ</summary>
    ''' <remarks></remarks>
    Private rowKbnNameKariKashi() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

    ''' <summary>財務会計情報_区分名称情報_入力区分用データ</summary>
    ''' <remarks></remarks>
    Private rowKbnNameInput() As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow

    ''' <summary>財務請求区分データ</summary>
    ''' <remarks></remarks>
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

#Region "定数定義"
    ''' <summary>
    ''' Two integer mode codes, 0 and 1. They must stay distinct, or a comparison against one would
    ''' also match the other.
    ''' </summary>
    Private Const ShokiSettei As Integer = 0
    Private Const Nyuryoku As Integer = 1

    ''' <summary>
    ''' The function-key captions are literal Japanese text and are shown exactly as written.
    ''' </summary>
    Private Const F6Text As String = "行追加"
    Private Const F7Text As String = "行挿入"
    Private Const F8Text As String = "行削除"

    ''' <summary>
    ''' The SF2 and SF3 captions, also held as literal text.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"

    ''' <summary>
    ''' The SF8 and SF9 captions, for row copy and bulk delete.
    ''' </summary>
    Private Const SF8Text As String = "行複写"
    Private Const SF9Text As String = "一括削除"

    ''' <summary>
    ''' These constants hold message identifiers rather than display text. Changing one changes
    ''' which message is requested, not the wording of a message.
    ''' </summary>
    Private Const ErrKariKashi As String = "Zai_Err_SelectKariKashi"
    Private Const ErrKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"
    Private Const ErrZeiritsuKbn As String = "Zai_Err_SelectTax"
    Private Const ErrInputKbn As String = "Zai_Err_SelectInput"
    Private Const ErrSeikyuKbn As String = "Zai_Err_SelectSeikyu"
    Private Const ErrDelete As String = "Zai_Con_Delete"
    Private Const ErrInputTekiyo As String = "Zai_Err_InputTekiyoKey"
    Private Const ErrDuplicationTekiyoKey As String = "Zai_Err_DuplicationTekiyoKey"

    ''' <summary>
    ''' Held as a String, so it matches the text "0", not the number zero.
    ''' </summary>
    Private Const ShohizeiShoriHohoZeinuki As String = "0"
    ''' <summary>
    ''' Input-kind labels held as literal Japanese text. Any comparison against them must use
    ''' exactly the same characters.
    ''' </summary>
    Private Const InputKbnZeiGai As String = "税外"
    Private Const InputKbnZeinuki As String = "税抜き"
    Private Const InputKbnZeikomi As String = "税込み"
    ''' <summary>
    ''' The string "1". As a String it equals only "1", so a value such as "01" would not match.
    ''' </summary>
    Private Const SeikyuKbnAri As String = "1"

    ''' <summary>
    ''' String forms of 0, 1 and 2. Ordinary string equality means " 1" or "01" would not equal
    ''' KbnOne.
    ''' </summary>
    Private Const KbnZero As String = "0"
    Private Const KbnOne As String = "1"
    Private Const KbnTwo As String = "2"

#End Region

    ''' <summary>変更前の摘要キー</summary>
    ''' <remarks></remarks>
    Private beforeChangeKeyTekiyoKey As String

    ''' <summary>
    ''' キー内容の行番号を格納する変数
    ''' </summary>
    ''' <remarks></remarks>
    Private meisaiRowNumber As ArrayList = New ArrayList

    ''' <summary>初期グレーアウト判別用</summary>
    ''' <remarks></remarks>
    Private isShokiGrayOut As Boolean = False

    ''' <summary>摘要キー明細セル入力可能判定用</summary>
    ''' <remarks></remarks>
    Private isTekiyoKeyMeisai As Boolean = False

    ''' <summary>初期表示の判定用</summary>
    ''' <remarks></remarks>
    Private isShokiHyouji As Boolean = False

    ''' <summary>セル離脱判定用</summary>
    ''' <remarks></remarks>
    Private isLeaveCell As Boolean = False
    ''' <summary>セル入室判定用</summary>
    ''' <remarks></remarks>
    Private isEnteredCell As Boolean = False

    ''' <summary>半角のみ対応のふりがな有効化/無効化</summary>
    ''' <remarks></remarks>
    Friend WithEvents furigana As New GrapeCity.Win.ElTabelle.ImeHandler

    ''' <summary>ふりがな判定用文字列</summary>
    ''' <remarks></remarks>
    Private tmpFurigana As String = ""

    ''' <summary>財務摘要キー行取得変数</summary>
    ''' <remarks></remarks>
    Private rowTekiyoKeyMeisaiData() As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow

    ''' <summary>変更前の課税区分</summary>
    ''' <remarks></remarks>
    Private beforeKazeiKbn As String

    ''' <summary>課税区分がエラーの時TRUE</summary>
    ''' <remarks>課税区分入力(Ｃ列)対応</remarks>
    Friend isKazeiKbnError As Boolean = False

    ''' <summary>チェック結果判定</summary>
    ''' <remarks></remarks>
    Private isErrorCheckResult As Boolean = False


    ''' <summary>財務無効課税区分使用設定情報（有効列が「無効」であると使用可能）</summary>
    ''' <remarks></remarks>
    Private isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData
    ''' <summary>フォーカスキャンセル判定</summary>
    ''' <remarks></remarks>
    Private isFocusCancel As Boolean = False

    ''' <summary>
    ''' Only runs the designer initialization. None of the data fields are loaded here, so they keep
    ''' their declared defaults until assigned.
    ''' </summary>
    Public Sub New()
        'この呼び出しはデザイナーで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on explicit disposal (disposing is True) and only when it
        ' exists. A finalizer call or a form with no designer components skips this step.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base cleanup runs on every call, whatever the flag, and only after the component
        ' container has been handled.
        MyBase.Dispose(disposing)
    End Sub
End Class
