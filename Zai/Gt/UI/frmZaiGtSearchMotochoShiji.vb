''' <summary>
''' 財務応用サービス 元帳照会（時系）検索画面クラス
''' </summary>
Partial Public Class frmZaiGtSearchMotochoShiji
    Inherits Framework.UI.FormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls are declared WithEvents so that handler methods can attach to their events
    ''' through Handles clauses; each stays Nothing until InitializeComponent assigns it.
    ''' </summary>
    Friend WithEvents pnlSearchNaibuTorihikiKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optSearchNaibuTorihikiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchNaibuTorihikiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchNaibuTorihikiKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSearchNaibuTorihikiKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSearchFusen As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSearchKakuninMarkName As Zai.Fw.UI.ZaiFwKakuninMarkComboEditor
    Friend WithEvents uclSearchKakuninMark As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSearchZeikomiSanmanKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSearchZeikomiSanmanKbn As Framework.UI.JalnorexPanel
    Friend WithEvents optSearchZeikomiKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optSearchZeikomiKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents uclSearchSeikyuKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' The from and to editors for the tax category, with the label declared between them, form a
    ''' pair of range bounds for the search condition.
    ''' </summary>
    Friend WithEvents uclToSearchKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents lblFromToSearchKazeiKbn As Framework.UI.JalnorexLabel
    Friend WithEvents uclFromSearchKazeiKbn As Zai.Fw.UI.ZaiFwKazeiKbnTextEditor
    Friend WithEvents uclSearchKazeiKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents uclSearchZeiritsuKbn As Zai.Fw.UI.ZaiFwZeiRitsuKbnComboEditor
    Friend WithEvents uclSearchZeiritsu As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Friend WithEvents pnlSearchInputKbn As Framework.UI.JalnorexPanel
    Friend WithEvents uclSearchInputKbn As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' Only an upper-bound editor for the department code is declared among these fields; no
    ''' matching lower-bound editor appears beside it.
    ''' </summary>
    Friend WithEvents uclToSearchBumonCode As Zai.Fw.UI.ZaiFwBumonIDTextEditor
    Friend WithEvents uclSearchKingaku As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' The from and to numeric editors, with the label declared between them, hold the lower and
    ''' upper bounds of the amount range.
    ''' </summary>
    Friend WithEvents txtFromSearchKingaku As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblFromToSearchKingaku As Framework.UI.JalnorexLabel
    Friend WithEvents txtToSearchKingaku As Framework.UI.JalnorexNumericEditor

    ''' <summary>借方貸方区分:いずれか</summary>
    Private Const KariKashiKbnIzureka As String = "0"

    ''' <summary>借方貸方区分:借方</summary>
    Private Const KariKashiKbnKarikata As String = "1"

    ''' <summary>借方貸方区分:貸方</summary>
    Private Const KariKashiKbnKashikata As String = "2"

    ''' <summary>入出力区分:なし</summary>
    Private Const InputKbnNo As String = ""

    ''' <summary>入出力区分:税外</summary>
    Private Const InputKbnZeigai As String = "0"

    ''' <summary>入出力区分:税抜</summary>
    Private Const InputKbnZeinuki As String = "1"

    ''' <summary>入出力区分:税込</summary>
    Private Const InputKbnZeikomi As String = "2"

    ''' <summary>请求区分:なし</summary>
    Private Const SeikyuKbnNo As String = ""

    ''' <summary>请求区分:なし</summary>
    Private Const SeikyuKbnNashi As String = "1"

    ''' <summary>请求区分:あり</summary>
    Private Const SeikyuKbnAri As String = "2"

    ''' <summary>请求区分:不明</summary>
    Private Const SeikyuKbnHumei As String = "3"

    ''' <summary>内部取引区分（伝票操作Mr1）：含む</summary>
    Private Const NaibuToriKbnHukumu As String = "0"

    ''' <summary>内部取引区分（伝票操作Mr1）：含まない</summary>
    Private Const NaibuToriKbnHukumanai As String = "1"

    ''' <summary>内部取引区分（伝票操作Mr1）：内部取引のみ</summary>
    Private Const NaibuToriKbnNaibuTorihikiNomi As String = "2"

    ''' <summary>内部取引ID無効値</summary>
    Private Const InvalidNaibuId As Integer = -1

    ''' <summary>親画面にて設定された結果データを返すためのデータを保持する</summary>
    Private m_ResultData As Data.ZaiGtSearchMotochoShijiResultData

    ''' <summary>消費税率設定</summary>
    Private shohizeiSetting As Fw.Data.ZaiShohizeiSetting.ShohizeiInfo

    ''' <summary>検索用日付</summary>
    Private _TargetDate As System.DateTime = System.DateTime.MinValue

    ''' <summary>
    ''' InitializeComponent must run first because it creates and lays out every control field
    ''' above; any code touching those fields before this call would meet Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    Protected Overrides Sub Dispose(disposing As Boolean)
        ' disposing is True when Dispose is called explicitly, so managed components are released
        ' only then; on the finalizer path (False) they are left alone and only the base class
        ' cleanup runs.
        If disposing Then
            ' components can be Nothing when the form holds no designer components that need a
            ' container, so the check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs on both paths, after this form's own components, so the inherited
        ' form still frees its controls and handles.
        MyBase.Dispose(disposing)
    End Sub

End Class
