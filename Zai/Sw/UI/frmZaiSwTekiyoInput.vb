' Declares part of a form class based on FormBase: the disposal of its designer component
' container, its buttons, panels, group boxes, radio buttons, text editor and colon-layout
' controls, its string code constants, and its per-instance state fields. Option Strict Off lets
' the Object-typed fields below be assigned and compared through late binding. The constructor
' only runs InitializeComponent.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI.Utilities
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Framework.Library.Attribute
Imports Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports System.ComponentModel

Partial Public Class frmZaiSwTekiyoInput
    Inherits Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True and the container exists; on
        ' the finalizer path (disposing False) they are skipped.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases, so FormBase still releases its own resources even when
        ' there is no component container.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause follows whichever control instance
    ''' is currently assigned, so replacing a control moves its handlers to the new one.
    ''' </summary>
    Friend WithEvents btnCancel As Framework.UI.JalnorexButton
    Friend WithEvents btnOK As Framework.UI.JalnorexButton
    Friend WithEvents pnlTekiyoRenso As Framework.UI.JalnorexPanel
    Friend WithEvents gpbTekiyoRensoEntryContent As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlTekiyoRensoEntryKamoku As Framework.UI.JalnorexPanel
    Friend WithEvents gpbTekiyoKeyEntryContent As Framework.UI.JalnorexGroupBox
    Friend WithEvents optTekiyoKeyKariKashiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoKeyKariKashiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents txtTekiyoKey As Framework.UI.JalnorexTextEditor
    Friend WithEvents pnlTekiyoKey As Framework.UI.JalnorexPanel
    Friend WithEvents pnlTekiyoKeyKariKashiSelect As Framework.UI.JalnorexPanel
    Friend WithEvents pnlTekiyoCode As Framework.UI.JalnorexPanel
    Friend WithEvents gpbTekiyoCodeEntryContent As Framework.UI.JalnorexGroupBox
    Friend WithEvents pnlTekiyoCodeKariKashiSelect As Framework.UI.JalnorexPanel
    Friend WithEvents optTekiyoCodeKariKashiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optTekiyoCodeKariKashiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclTekiyoEntrySaki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoRensoEntryKamoku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoKeyKariKashiSelect As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoKey As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoCode As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoCodeKariKashiSelect As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoRensoZeiRitsu As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclTekiyoKeyZeiRitsu As Zai.Fw.UI.ZaiFwEqualLayoutWithColon

#Region "定数"

    ' 借方貸方フォーム上の項目に設定する値の定数
    Private Const KariKashiKbnKari As String = "0"
    ''' <summary>
    ''' The codes are strings, so they match only string values such as "1", not the number 1,
    ''' unless late-bound conversion under Option Strict Off applies.
    ''' </summary>
    Private Const KariKashiKbnKashi As String = "1"

    ' 課税区分に設定する値の定数
    Private Const KazeiKbnMenzei As String = "0"          ' 免税

    '税区分に設定する値の定数
    Private Const ZeinukiHoshiki As String = "0"           ' 税抜
    ''' <summary>
    ''' The three tax method codes are "0", "1" and "2" and do not overlap, so a single string value
    ''' selects exactly one of them.
    ''' </summary>
    Private Const ZeikomiHoshiki As String = "1"           ' 税込
    Private Const HeiyoHoshiki As String = "2"           ' 併用

    '入力区分に設定する値の定数
    Private Const InputKbnZeigai As String = "0"           ' 税額なし
    Private Const InputKbnZeinuki As String = "1"           ' 税抜入力
    Private Const InputKbnZeikomi As String = "2"           ' 税込入力

    ' 請求区分に設定する値の定数
    Private Const SeikyuKbnAri As String = "1"           ' 請求あり
    Private Const SeikyuKbnIgai As String = "2"           ' 請求以外

#End Region


#Region "変数"

    ''' <summary>呼び出し元フォーム</summary>
    Private shiwakeForm As frmZaiSwShiwakeInputBase

    ''' <summary>摘要入力結果</summary>
    Private m_TekiyoInputResultData As ZaiSwTekiyoInputResultData

    ''' <summary>摘要コード表示データ</summary>
    Private m_TekiyoCodeGuideData As DataSet

    ''' <summary>請求区分マスタデータ</summary>
    Private m_seikyuKbnMasterData As System.Collections.ObjectModel.ReadOnlyCollection(Of ZaiFwSeikyuKbnData)

    ''' <summary>入力区分によるウィンドウ区分</summary>
    Private m_InputWindowKbn As Integer

    ''' <summary>摘要入力立ち上げ時入力区分</summary>
    Private m_TekiyoEntrySaki As Integer = 0

    ''' <summary>計上科目内部ID1</summary>
    Private m_KamokuNaibuID1 As Integer = -1

    ''' <summary>計上科目内部ID2</summary>
    Private m_KamokuNaibuID2 As Integer = -1

    ' 摘要連想入力科目用借方科目行
    Private KariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

    ' 摘要連想入力科目用貸方科目行
    Private KashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

    ''' <summary>
    ''' These three strings start as String.Empty rather than Nothing, so they can be concatenated
    ''' or compared before any value is assigned.
    ''' </summary>
    Private m_KeyTekiyoKey As String = String.Empty

    Private m_Tekiyo As String = String.Empty

    Private m_Furigana As String = String.Empty

    ''' <summary>
    ''' With no initializer these two IDs start at 0, unlike the two account IDs above, which start
    ''' at -1.
    ''' </summary>
    Private m_KariukeShohizeiNaibuID As Integer

    Private m_KaribaraiShohizeiNaibuID As Integer

    ''' <summary>
    ''' This field and the next two have no initializer, so they hold Nothing until assigned, unlike
    ''' m_Furigana.
    ''' </summary>
    Private rensoTekiyoTmpFurigana As String


    Private keyTekiyoTmpFurigana As String


    Private codeTekiyoTmpFurigana As String

    Private commonTekiyo As String

    Private commonFrigana As String

    ''' <summary>
    ''' The five common fields are Object, so they can hold Nothing, DBNull or any value type, and
    ''' code that reads them relies on late-bound conversion.
    ''' </summary>
    Private commonKazeiKbn As Object

    Private commonInputKbn As Object

    Private commonZeiritsuKbn As Object

    Private commonSeikyuKbn As Object

    Private commonTokurei As Object

    ''' <summary>
    ''' The three Ime components are created by field initializers, which run before the constructor
    ''' body.
    ''' </summary>
    Friend WithEvents rensoTekiyoFurigana As New GrapeCity.Win.Input.Ime
    Friend WithEvents keyTekiyoFurigana As New GrapeCity.Win.Input.Ime
    Friend WithEvents codeTekiyoFurigana As New GrapeCity.Win.Input.Ime

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
