' Holds the constants and per-form state of a partial project-input form built on
' frmZaiFwFormBase: label texts for two entry modes and six sort orders, matching sort codes,
' datasets and a view, editing and deletion flags, focus-tracking values, and the purple and empty
' background colours for editable and non-editable toggles.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input
Imports System.Data.SqlClient
Partial Public Class frmZaiPjInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"
    Private Const tsuikaModeText As String = "追加モード"
    Private Const teiseiModeText As String = "訂正モード"
    Private Const pjCodeAscText As String = "プロジェクトコード昇順"
    Private Const pjCodeDescText As String = "プロジェクトコード降順"
    Private Const bumonCodeAscText As String = "部門コード昇順"
    Private Const bumonCodeDescText As String = "部門コード降順"
    Private Const kanseiAscText As String = "完成年月日昇順"
    Private Const kanseiDescText As String = "完成年月日降順"

    ''' <summary>
    ''' The six codes run "0" to "5" in the same order as the six sort texts above, with ascending
    ''' before descending for each key.
    ''' </summary>
    Private Const pjCodeAsc As String = "0"
    Private Const pjCodeDesc As String = "1"
    Private Const bumonCodeAsc As String = "2"
    Private Const bumonCodeDesc As String = "3"
    Private Const kanseiAsc As String = "4"
    Private Const kanseiDesc As String = "5"

    ''' <summary>
    ''' &amp;H20A is the Windows message number for a mouse-wheel turn.
    ''' </summary>
    Private Const WM_MOUSEWHEEL As Integer = &H20A
#End Region

#Region "変数"
    Private PjInputData As ZaiPjInputResultData
    Private BasicInfoDs As ZaiBasicInfoData
    Private ZaiBumonInfoDs As CmmZaiKomonsakiBumonInfoData
    Private CPjBmInfoDs As CZaiProjectBumonInfoData
    Private CPjKanseiDs As CZaiProjectKanseiDateData

    Private PjBmInfoDv As DataView

    Private IsTsuikaMode As Boolean = True

    ''' <summary>
    ''' Starts at "0", the same value as pjCodeAsc.
    ''' </summary>
    Private FlgSort As String = "0"

    'フリガナコントロール
    Private WithEvents furigana As New Ime
    '変更前のフリガナを保持する変数
    Private TmpFurigana As String

    ''' <summary>
    '''日付作成APIクラス
    ''' </summary>
    Private DateUtil As New DateUtil

    Private MaxNaibuID As Integer = 0

    ''検索枠の表示部門内部Idを記録する変数
    Private DlBumonNaibuID As String

    ''データが変更されたか示すフラグ
    Private IsDataHenko As Boolean = False

    ''削除の場合にTRUE
    Private IsDataDelete As Boolean = False

    '' プロジェクトコード先頭2文字の部門コードを変更したときに、画面によって表示部門が変更されても表示部門全てを更新して上げるフラグ
    Private IsPjCodeHenkoUpFlg As Boolean = False

#Region "プロジェクトテーブル"
    'トグルコントロールオブジェクトの背景色(編集不可)
    Private ColorEmpty As System.Drawing.Color = System.Drawing.Color.Empty

    'トグルコントロールオブジェクトの背景色(編集可)
    Private ColorMurasaki As System.Drawing.Color = System.Drawing.Color.FromArgb(220, 210, 255)

    'フォーカスが移動する前の行番号
    Private BeforeRow As Integer = -1
    'フォーカスが移動する前のコード
    Private BeforeCode As String = ""
    'フォーカスが移動する前のコントロールオブジェクト
    Private BeforeObject As System.Windows.Forms.Control = Me.txtProjectCode

    'クリックキャンセルフラグ
    Private IsProjectListClickCancel As Boolean = False
    '前期行チェックキャンセルフラグ
    Private IsZenkiProjectCheckCancel As Boolean = False
#End Region

    Private CPjBmInfoDsLoad As CZaiProjectBumonInfoData
#End Region

    ''' <summary>
    ''' Builds the designer-generated controls; nothing else runs here.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
