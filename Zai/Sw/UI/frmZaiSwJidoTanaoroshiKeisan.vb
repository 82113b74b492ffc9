' Declares a partial Windows Forms class derived from frmZaiFwFormBase. It holds the form's
' labels, numeric editors, layout controls and a multi-row sheet. It also holds constants for
' sheet column keys and indexes, update kinds and message IDs, and fields that keep screen state.
' The constructor only calls InitializeComponent, and Dispose releases the components container
' before calling the base form. Integer and Boolean fields start at 0 and False and object fields
' start at Nothing, so code that reads them must run after they are set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Framework.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.MultiRow

Partial Public Class frmZaiSwJidoTanaoroshiKeisan '修正禁止(ZaiSw0001JidoTanaoroshiKeisan)
    Inherits Zai.Fw.UI.frmZaiFwFormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events with Handles clauses, and the
    ''' Private ones stay inside the class.
    ''' </summary>
    Private WithEvents lblShohinTanaoroshiKeisan As Framework.UI.JalnorexLabel
    Private WithEvents lblZaimuJokyoKakuZandaka As Framework.UI.JalnorexLabel
    Private WithEvents dgdShohinTanaoroshiKeisan As Framework.UI.JalnorexMultiRowSheetEx
    Private WithEvents lblFromToMonth As Framework.UI.JalnorexLabel
    ''' <summary>
    ''' Friend makes these editors reachable from other code in the same assembly, and WithEvents
    ''' still allows Handles-based event binding.
    ''' </summary>
    Friend WithEvents txtFromMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtToMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNowMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShoriChuMonth As Framework.UI.JalnorexLabel
    Private WithEvents lblFromMonth As Framework.UI.JalnorexLabel
    Private WithEvents lblToMonth As Framework.UI.JalnorexLabel
    Private WithEvents uclShoriMonth As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclTaishoUriagedaka As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclGenkaHiritsu As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclUriagedaka As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclKimatsuShohinTanaoroshi As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclHanbaiKanrikei As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclEigyoTokubetsuSoneki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclSeihinSeizouGenka As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclKishuShohinTanaoroshi As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclZeibikimaeSoneki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclUriageSorieki As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    Private WithEvents uclShohinSiredaka As Zai.Fw.UI.ZaiFwEqualLayoutWithColon
    ''' <summary>
    ''' The amount editors below are Friend like the month editors, so code elsewhere in the
    ''' assembly can read or set their values directly.
    ''' </summary>
    Friend WithEvents txtUriagedaka As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKimatsuShohinTanaoroshi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtUriageSorieki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtZeibikimaeSoneki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKishuShohinTanaoroshi As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtSeihinSeizouGenka As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtHanbaiKanrikei As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtShohinSiredaka As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGenmoHyokazon As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtEigyoTokubetsuSoneki As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTaishoUriagedaka As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtGenkaHiritsu As Framework.UI.JalnorexNumericEditor
    Friend WithEvents uclGenmoHyokazon As Zai.Fw.UI.ZaiFwEqualLayoutWithColon

#Region "定数"
    '更新区分（0：新規 1：時系列)
    Private Const KikbnToki As Integer = 1       '時系列
    ''' <summary>
    ''' NewCreate (0) and KikbnToki (1) are the only update kinds declared here, so any further kind
    ''' needs its own constant with a distinct value.
    ''' </summary>
    Private Const NewCreate As Integer = 0       '新規作成

    Private Const ShiwakeCount1 As Integer = 1
    Private Const ShiwakeCount2 As Integer = 2

    'シート項目名
    Private Const ColGesshoGetsumatsu As String = "Key0"        '月初月末
    ''' <summary>
    ''' Column keys run from Key0 to Key15, one per sheet column in order, so sixteen columns are
    ''' named and a new column would take Key16.
    ''' </summary>
    Private Const ColDenpyoNumber As String = "Key1"            '伝票番号
    Private Const ColDenpyoDate As String = "Key2"              '伝票日付  
    Private Const ColTekiyo As String = "Key3"                  '摘要
    Private Const ColKariKamokuCode As String = "Key4"          '借方科目コード
    Private Const ColKariKamokuName As String = "Key5"          '借方科目名
    Private Const ColKariInputKbn As String = "Key6"            '借方入力区分
    Private Const ColKariZeiritsuKbn As String = "Key7"         '借方税率区分
    Private Const ColKariKazeiKbn As String = "Key8"            '借方課税区分
    Private Const ColKashiKamokuCode As String = "Key9"         '貸方科目コード
    Private Const ColKashiKamokuName As String = "Key10"        '貸方科目名
    Private Const ColKashiInputKbn As String = "Key11"          '貸方入力区分
    Private Const ColKashiZeiritsuKbn As String = "Key12"       '貸方税率区分
    Private Const ColKashiKazeiKbn As String = "Key13"          '貸方課税区分
    Private Const ColTanaoroshiKingaku As String = "Key14"      '棚卸金額
    Private Const ColHasseiKbn As String = "Key15"              '発生区分

    'シート項目列インデックス
    '（QUERY使用）
    Private Const ColIndexGesshoGetsumatsu As Integer = 0       '月初月末
    ''' <summary>
    ''' For the first five columns the index equals the number in the key, from Key0 at 0 through
    ''' Key4 at 4. After that the two lists part: ColTanaoroshiKingaku is Key14 but index 12, and
    ''' ColHasseiKbn is Key15 but index 13. An index and a key for the same column are therefore not
    ''' interchangeable.
    ''' </summary>
    Private Const ColIndexDenpyoNumber As Integer = 1           '伝票番号
    Private Const ColIndexDenpyoDate As Integer = 2             '伝票日付  
    Private Const ColIndexTekiyo As Integer = 3                 '摘要
    Private Const ColIndexKariKamokuCode As Integer = 4         '借方科目コード
    Private Const ColIndexKariKamokuName As Integer = 5         '借方科目名
    Private Const ColIndexKariInputKbn As Integer = 5           '借方入力区分
    Private Const ColIndexKariZeiritsuKbn As Integer = 6        '借方税率区分
    Private Const ColIndexKariKazeiKbn As Integer = 7           '借方課税区分
    Private Const ColIndexKashiKamokuCode As Integer = 8        '貸方科目コード
    Private Const ColIndexKashiKamokuName As Integer = 9        '貸方科目名
    Private Const ColIndexKashiInputKbn As Integer = 9          '貸方入力区分
    Private Const ColIndexKashiZeiritsuKbn As Integer = 10      '貸方税率区分
    Private Const ColIndexKashiKazeiKbn As Integer = 11        '貸方課税区分
    Private Const ColIndexTanaoroshiKingaku As Integer = 12     '棚卸金額
    Private Const ColIndexHasseiKbn As Integer = 13             '発生区分

    'メッセージID
    Private Const ErrTanaoroshiMishiyo As String = "Zai_Err_TanaoroshiMishiyo"  '棚卸金額未使用チェックエラー
    ''' <summary>
    ''' Each constant holds an ID with the Zai_Err_ prefix rather than display text, so any change
    ''' to a value must keep it equal to the ID it names.
    ''' </summary>
    Private Const ErrDenpyoNumberZero As String = "Zai_Err_DenpyoNumberZero"    '伝票時系列データ(伝票番号削除対象）
    Private Const ErrSyohizeiInputKbn As String = "Zai_Err_SyohizeiInputKbn"    '消費税入力区分エラー
    Private Const ErrSyohizeiZeirituKbn As String = "Zai_Err_SyohizeiZeirituKbn"    '消費税率区分エラー
    Private Const ErrSyohizeiKazeiKbn As String = "Zai_Err_SyohizeiKazeiKbn"    '消費税課税区分エラー

#End Region

#Region "フィールド"
    '初期表示を行なったか？
    Private initEndFlg As Boolean
    'ロジッククラス用データ
    Private logicData As ZaiSwJidoTanaoroshiKeisanLogicData
    '表示データ
    Private dispData As ZaiSwJidoTanaoroshiKeisanData
    '対象期間関連
    Private fromShoriTsuki As Integer       '処理開始月
    ''' <summary>
    ''' These Integer fields are 0 until assigned, so a 0 read before assignment cannot be told
    ''' apart from a real zero.
    ''' </summary>
    Private shoriTsukisu As Integer         '処理対象月数
    Private toShoriTsukisu As Integer       '処理終端月数
    'シート用入力区分
    Private gesshoKariSeikyuKbn As String
    ''' <summary>
    ''' These four String fields are Nothing, not an empty string, until they are assigned.
    ''' </summary>
    Private gesshoKashiSeikyuKbn As String
    Private getsumatsuKariSeikyuKbn As String
    Private getsumatsuKashiSeikyuKbn As String
    '編集前のセル内容
    Private oldCellValue As Object
    'ロジック用データ（消費税再計算、期末残高）
    Private cmmKomonsakiInfo As CmmKomonsakiInfoData
    Private cmmKomonsakiEarlyShohizeiInfo As CmmKomonsakiEarlyShohizeiInfoData
    Private zaiBasicInfo As ZaiBasicInfoData
    Private zaiBasicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow
    ''' <summary>
    ''' These Boolean flags start False, so each reads as not set until code sets it.
    ''' </summary>
    Private genkaHiritsuModifiedFlg As Boolean
    Private shohinUriageKamokuModifiedFlg As Boolean
    Private zandakaCalcFlg As Boolean

    '色
    Private readOnlyCellColor As Color
    ''' <summary>
    ''' Color is a structure, so these start as Color.Empty rather than Nothing until they are
    ''' assigned.
    ''' </summary>
    Private inputCellColor As Color
    Private grayCellColor As Color

    '初期値
    Private defaultGesshoShiwake As VZaiShiwakeDenpyoData           '月初初期値
    ''' <summary>
    ''' Both default journal objects are Nothing until assigned, so any copy from them must come
    ''' after that assignment.
    ''' </summary>
    Private defaultGetsumatsuShiwake As VZaiShiwakeDenpyoData       '月末初期値

    '更新不要情報保持データ
    Private hasExclusion As Boolean

    '月数計算処理クラス
    Private _TsukisuCalcLogic As ZaiFwTsukisuCalcLogicGW
    '時系列データロジック
    Private _TanaoroshiKeisanLogic As ZaiSwJidoTanaoroshiKeisanLogicGW
    '時系列データロジック更新情報保持Holder
    Private _JidoTanaoroshiKeisanHolder As ZaiSwJidoTanaoroshiKeisanHolder
    '課税売上売上税額内部ID
    Private kariukeShohizeiNaibuID As Integer
    '課税売上仮払税額内部ID
    Private karibaraiShohizeiNaibuID As Integer
    '消費税設定
    Private shohizeiSetting As ZaiShohizeiSetting

#End Region

    ''' <summary>
    ''' The constructor does nothing but call InitializeComponent, so any setup added here must
    ''' follow that call to find the controls it creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 破棄処理
    ''' </summary>
    ''' <param name="disposing">マネージリソースを破棄する際にはtrue。それ以外はfalse。</param>
    ''' <remarks>
    ''' 既存処理踏襲
    ''' </remarks>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso stops the check when disposing is False, so on the finalizer path the managed
        ' container is left alone. It also skips the call when no container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call sits outside the If, so the base form's cleanup runs whether disposing is True
        ' or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
