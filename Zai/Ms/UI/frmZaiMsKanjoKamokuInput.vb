' Declares the controls, constants and held state of a form class that inherits frmZaiFwFormBase,
' together with its constructor and disposal. The constructor only runs InitializeComponent.
' Dispose releases the components container when disposing is True, and then always hands off to
' the base class. The private fields hold master data sets, values captured before an edit, and
' flags. Their initial values set the form's starting state, such as shuyoHenko starting at
' NoChange.
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class frmZaiMsKanjoKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to these controls whenever a
    ''' new instance is assigned to the field.
    ''' </summary>
    Friend WithEvents dgdKanjoKamoku As GrapeCity.Win.ElTabelle.WorkBook
    ''' <summary>
    ''' Created by New at field initialization, so the IME handler exists before the constructor
    ''' body runs, unlike the other controls declared here.
    ''' </summary>
    Friend WithEvents Furigana1 As New GrapeCity.Win.ElTabelle.ImeHandler
    Friend WithEvents uclAtamaDashiKamoku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents optCursorIdoSettei1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optCursorIdoSettei0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclCursorIdoSettei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlCursorIdoSettei As Framework.UI.JalnorexPanel
    Friend WithEvents uclAtamaDashiKamokuCode As Zai.Fw.UI.ZaiFwKamokuIDTextEditor
    Friend WithEvents guiKazeiKbnGuide As Zai.Fw.UI.frmZaiFwKazeiKbnGuide
    Friend WithEvents shtKanjoKamoku As Framework.UI.JalnorexSheetEx
    Friend WithEvents uclNotUseKamoku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlNotUseKamoku As Framework.UI.JalnorexPanel
    Friend WithEvents optNotUseKamoku1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNotUseKamoku0 As Framework.UI.JalnorexRadioButton

    ''' <summary>
    ''' Shared check-state text and "0"/"1" usage values, so comparisons do not repeat the literals.
    ''' </summary>
    Private Const ShiyoUnchecked As String = "Unchecked"
    Private Const ShiyoKbnZero As String = "0"
    Private Const ShiyoKbnOne As String = "1"

    ' 免税
    Private Const Menzei As String = "0"

    '主要変更有無
    Private Const Shuyo As String = "0" '主要変更有
    ''' <summary>
    ''' Together with Shuyo, this gives three distinct codes for the flag, from "0" to "2".
    ''' </summary>
    Private Const Hishuyo As String = "1" '主要変更対象でない
    Private Const TsuneniHishuyo As String = "2" '常に主要科目にならない

    ''' <summary>
    ''' These are the only two values given to shuyoHenko here, and the field starts at NoChange.
    ''' </summary>
    Private Const NoChange As Integer = 0 '主要変更しない
    Private Const Change As Integer = 1 '主要変更する

    ''' <summary>
    ''' Captions for the shifted and plain function keys.
    ''' </summary>
    Private Const SF2KeyText As String = "案内前進"
    Private Const SF3KeyText As String = "案内後退"
    Private Const F5KeyText As String = "均等割付"
    Private Const F6KeyText As String = "補助登録"
    ''' <summary>
    ''' Error identifiers are held as string keys rather than message text.
    ''' </summary>
    Private Const Err_KamokuCode As String = "Zai_Err_KamokuCode"
    Private Const Err_DuplicationKanjoCode As String = "Zai_Err_DuplicationKanjoCode"
    Private Const Err_SyohizeiKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"

    ''' <summary>
    ''' Further error keys for the input, tax and Seikyu selections.
    ''' </summary>
    Private Const Err_SelectInput As String = "Zai_Err_SelectInput"
    Private Const Err_SelectTax As String = "Zai_Err_SelectTax"
    Private Const Err_SelectSeikyu As String = "Zai_Err_SelectSeikyu"
    ''' <summary>
    ''' A width limit measured in bytes, not characters. With double-byte text, for example, 12
    ''' bytes can fit 6 characters.
    ''' </summary>
    Private Const KintoWariMaxByte As Integer = 12 '均等割付の最大バイト
    ''' <summary>
    ''' A digit count kept as a separate constant from the 12-byte limit above.
    ''' </summary>
    Private Const HyojiKamokuSetKetasu As Integer = 16 '表示科目設定桁
    '消費税処理方法
    Private Const ShohizeiShoriHohoZeinuki As String = "0"

    ''' <summary>
    ''' Display text for the three input categories. These are compared as strings, not as codes.
    ''' </summary>
    Private Const InputKbnZeinuki As String = "税抜き"
    Private Const InputKbnZeikomi As String = "税込み"
    Private Const InputKbnZeigai As String = "税外"
    ' 請求項目区分
    Private Const SeikyuKbnAri As String = "1"

    ''' <summary>
    ''' Each data set below starts as Nothing until it is assigned.
    ''' </summary>
    Private kanjoKamokuResultData As ZaiMsKanjoKamokuResultData
    Private kanjoKamokuData As ZaiKanjoKamokuData
    Private komonsakiInfoData As CmmKomonsakiInfoData
    Private komonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
    Private yosoData As ZaiYosoData
    Private kbnNameInfoData As ZaiKbnNameInfoData
    Private zeiritsuData As ZaiZeiritsuData
    Private kazeiKbnData As ZaiKazeiKbnData
    Private basicInfoData As ZaiBasicInfoData

    ''' <summary>
    ''' Starts explicitly as Nothing, so any reader must allow for the value being absent.
    ''' </summary>
    Private genponData As ZaiKanjoKamokuGenponData = Nothing

    '更新用　勘定科目マスタ
    Private writeZaiKanjoKamokuData As New ZaiKanjoKamokuData
    '入力前の勘定科目コードを保持する
    Private beforeChangeKamokuCode As String = String.Empty
    '入力前の課税区分を保持する
    Private beforeChangeKazeiKbn As String = String.Empty

    '入力前の入力区分を保持する
    Private beforeChangeInputKbn As String = String.Empty

    ''' <summary>
    ''' The array stays Nothing until it is filled.
    ''' </summary>
    Private zaiFwZeiritsuList As ZaiFwZeiritsuListData()

    '税率変更区分の一覧を保持
    Private rowZeiritsuHenkoKbn As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()

    '入力区分の一覧を保持
    Private rowInputKbn As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()

    ' 請求項目入力区分
    Private seikyuKbnData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    ' 科目案内区分の一覧を保持
    Private rowKamokuGuide As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()

    '主要科目変更有無
    Private shuyoHenko As Integer = NoChange

    '消費税拡張ボタンから処理で遷移せれたかどうかを確認
    Private isNoSet As Boolean = False

    '消費税拡張ボタンから処理を実行した場合、true
    Private hasUpdateData As Boolean = False

    ''勘定科目保持クラス
    Dim kanjoInputHolder As ZaiMsKanjoInputHolder

    ''補助科目保持クラス
    Dim hojoInputHolder As ZaiMsHojoInputHolder

    ''' <summary>
    ''' A second IME handler, separate from Furigana1, also created when the field is initialized.
    ''' </summary>
    Friend WithEvents furigana As New GrapeCity.Win.ElTabelle.ImeHandler

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so string operations on it do not need a null
    ''' check.
    ''' </summary>
    Private tmpFurigana As String = ""

    ''' <summary>
    ''' Both exclusion flags start False.
    ''' </summary>
    Private hasExclusion As Boolean = False

    Private hasErrorExclusion As Boolean = False

    'キー制御
    Private isExecuting As Boolean = True

    ''' <summary>
    ''' Starts False, like the other error flag.
    ''' </summary>
    Private isActiveErr As Boolean = False

    ' 選択範囲開始行インデックス
    Private m_StartRowIndex As Integer
    ' 選択範囲終了行インデックス
    Private m_LastRowIndex As Integer

    ''' <summary>
    ''' 非活性である課税区分を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private isInvalidKazeiKbnUse As ZaiFwInvalidKazeiKbnUseSettingData

    ''' <summary>
    ''' 消費税区分ロジック服務ゲートウェイ
    ''' </summary>
    ''' <remarks></remarks>
    Private fw2ShohizeiKbnLogicGW As ZaiFw2ShohizeiKbnLogicGW = New ZaiFw2ShohizeiKbnLogicGW()

    ''' <summary>
    ''' 同じ勘定科目コードチェックが合格した後の画面データ(Interfaceデータ)
    ''' </summary>
    ''' <remarks></remarks>
    Private kanjoKamokuDataLoad As ZaiKanjoKamokuData

    ''' <summary>有効開始年月日を保持したインターフェース</summary>
    Private validDate As DateTime

    ''' <summary>
    ''' 設定データの引数
    ''' </summary>
    ''' <remarks></remarks>
    Private inputData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData

    ''' <summary>
    ''' The constructor has InitializeComponent as its only step.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso skips the container when it was never created, which avoids a null dereference.
        ' Finalizer-path calls, where disposing is False, leave the container alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on every path, so the base form always finishes its own cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
