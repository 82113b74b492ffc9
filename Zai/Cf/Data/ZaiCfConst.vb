' Shared constants for the cash flow feature: an error message key and message texts, enums,
' string keys for identifier, selection and display categories, number formats, button captions
' and a few integer codes. The enums cover calculation period, unit, totalling level, report form
' and period. Every member is a Const or an enum member, so values are fixed at compile time and
' compared by value. Some concepts exist both as a zero-based enum and as a string key starting at
' 1, so conversions need care. In kikbn, futsuKi shares the value 1 with Toki, so the two compare
' equal and cannot be told apart by value.
Option Strict On
Option Explicit On


Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' [CON]財務キャッシュ・フロー状態設定Const
''' [解 説]
''' </summary>
''' <remarks>
''' [変更履歴]
''' </remarks>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfConst
#Region "メッセージID"
    ''' <summary>
    ''' Unlike the entries below, this holds an identifier-style key, not message text; the others
    ''' are complete sentences.
    ''' </summary>
    Public Const ErrOutputNoData As String = "Zai_Err_OutputNoData"
    Public Const ErrOutputLoad As String = "画面をロードするときにエラーが発生しました。"
    Public Const ErrPrintProcess As String = "印刷処理でエラーが発生しました。"
    Public Const ErrScreenEnd As String = "画面終了処理でエラーが発生しました。"
    Public Const ErrSystemEnd As String = "システム全終了時の処理でエラーが発生しました。"
    Public Const ErrPreviousKeyDown As String = "前へボタン押下処理でエラーが発生しました。"
    Public Const ErrNextKeyDown As String = "次へボタン押下処理でエラーが発生しました。"
    Public Const ErrKakuninKeyDown As String = "確認ボタン押下処理でエラーが発生しました。"
    Public Const ErrKakuninheKeyDown As String = "確認へボタン押下処理でエラーが発生しました。"
    Public Const ErrSheetOnEnterKeyDown As String = "シート上Enter押下時処理でエラーが発生しました。"
    Public Const ErrRadioButton As String = "ラジオボタン選択処理でエラーが発生しました。"
    Public Const ErrKaishi As String = "開始ボタン押下処理でエラーが発生しました。"
    Public Const ErrGuideNext As String = "案内前進処理でエラーが発生しました。"
    Public Const ErrGuideBack As String = "案内後退処理でエラーが発生しました。"
    Public Const ErrComboBox As String = "コンボボックス選択処理でエラーが発生しました。"
    Public Const ErrMeisaiNext As String = "明細前進処理でエラーが発生しました。"
    Public Const ErrMeisaiBack As String = "明細後退処理でエラーが発生しました。"
    Public Const ErrDBAccess As String = "データベースアクセス時にエラーが発生しました。"
    Public Const ErrPrintScreenLoad As String = "出力指示画面呼び出し処理でエラーが発生しました。"
    Public Const ErrCellFocus As String = "セルのフォーカス移動処理でエラーが発生しました"
    Public Const ErrOpenReplaceShosaiSettei As String = "調整科目詳細設定(ベース)画面の呼び出し処理でエラーが発生しました。"
    Public Const ErrKeisanKikanTo As String = "計算期間(至)の入力処理でエラーが発生しました。"
    Public Const ErrAddLine As String = "行追加ボタン押下処理でエラーが発生しました。"
    Public Const ErrInsertLine As String = "行挿入ボタン押下処理でエラーが発生しました。"
    Public Const ErrDeleteLine As String = "行削除ボタン押下処理でエラーが発生しました。"
    Public Const ErrZaiBasicInfoDataNoData As String = "財務会計基本情報が取得できませんでした。"
    Public Const ErrChangedInputKbn As String = "調整入力区分変更処理でエラーが発生しました。"
    Public Const ErrKakuninKeyLeave As String = "確認ボタンフォーカス離脱処理でエラーが発生しました。"
    Public Const ErrSheetLeaveCell As String = "シートの項目遷移処理でエラーが発生しました。"
    Public Const ErrSheetLeave As String = "シートフォーカス離脱処理でエラーが発生しました。"
    Public Const ErrSheetEnter As String = "シートフォーカス遷移後処理でエラーが発生しました。"
    Public Const ErrSheetClick As String = "シート押下処理でエラーが発生しました。"
    Public Const ErrComboBoxChanged As String = "コンボボックス値変更処理でエラーが発生しました。"

#End Region
#Region "列挙体"
    ''' <summary>計算期間内訳の計算期間区分</summary>
    Public Enum KeisanKikankbn
        ''' <summary>通期</summary>
        TsuKi
        ''' <summary>半期</summary>
        HanKi
        ''' <summary>四半期</summary>
        ShihanKi
        ''' <summary>月次</summary>
        GetsuJi
    End Enum
    ''' <summary>単位の金額フラグ</summary>
    Public Enum Kingakuflg
        ''' <summary>円単位</summary>
        Yenflg
        ''' <summary>千円単位</summary>
        SenYenflg
    End Enum
    ''' <summary>集計の金額階層フラグ</summary>
    Public Enum ShukeiKingakuLevel
        ''' <summary>目単位</summary>
        Mono
        ''' <summary>銀行等単位</summary>
        All
    End Enum
    ''' <summary>出力帳票フラグ</summary>
    Public Enum ShuturyokuChohyo
        ''' <summary>調整確認表</summary>
        ChoseiKakuninHyo
        ''' <summary>調整入力表</summary>
        ChoseiNyuryokuHyo
    End Enum

    ''' <summary>期区分</summary>
    Public Enum kikbn
        ''' <summary>当期</summary>
        Toki = 1
        ''' <summary>前期</summary>
        zenki = 2
        ''' <summary>前々期</summary>
        zenzenki = 3
        ''' <summary>通常期 (M_ZaiCFZaimuZandaka の期区分：通常期 1、決算整理期 2)</summary>
        futsuKi = 1
    End Enum
#End Region


#Region "共通キー"
    ''' <summary>
    ''' Identifier keys are the one-character strings 0 to 4, so they compare as text; an Integer
    ''' such as 3 must become "3" before it matches.
    ''' </summary>
    Public Const ShikibetsuCfChoseiKamoku As String = "0"
    Public Const ShikibetsuKanjokamoku As String = "1"
    Public Const ShikibetsuGokeikamoku As String = "2"
    Public Const ShikibetsuChoseikamoku As String = "3"
    Public Const ShikibetsuCFKamoku As String = "4"
#End Region


#Region "サーバー側変数用const"
    ''' <summary>単位(円)の表示文字</summary>
    Public Const Yen As String = "円"
    ''' <summary>単位(千円)の表示文字</summary>
    Public Const SenYen As String = "千円"

    '調整科目詳細設定の、科目、全補助の選択状態
    ''' <summary>科目</summary>
    Public Const InyoKamoku As String = "0"
    ''' <summary>
    ''' These selection keys reuse the values of the identifier keys above: NyuryokuKamoku and
    ''' ShikibetsuKanjokamoku are both "1", so a value alone does not show which set it came from.
    ''' </summary>
    Public Const NyuryokuKamoku As String = "1"
    Public Const ShukeiKamoku As String = "2"
    Public Const CheckKamoku As String = "3"
    '全補助に利用する文字定数
    '増減・調整
    Public Const KingakuFormat As String = "#,###"
    ''' <summary>0表示</summary>
    Public Const KingakuZeroFormat As String = "#,##0"
    ''' <summary>0表示とマイナス表示フォーマット</summary>
    Public Const SankakuZeroFormat As String = "#,##0;""△""#,##0"
    ''' <summary>全補助指定 全補助のラジオボタンがCheckされているときに返すkey</summary>
    Public Const ZenHojoShiteiZenHojo As String = "1"
    '調整科目詳細設定、全補助指定の、全補助、個別のラジオボタンの選択状態
    ''' <summary>全補助指定 個別のラジオボタンがCheckされているときに返すkey</summary>
    Public Const ZenHojoShiteiKobetsu As String = "0"
    'CC_CfChoseiKamokuFiledata.xmlの、表示区分を返すためのkey
    Public Const ChoseiKamokuInyoKbnZoGenSagaku As String = "0"
    ''' <summary>
    ''' Display-category keys read from the XML file named above use the text codes 0 through 4; a
    ''' code outside that range matches no constant here.
    ''' </summary>
    Public Const ChoseiKamokuInyoKbnKarikataHassei As String = "1"
    Public Const ChoseiKamokuInyoKbnKashikataHasse As String = "2"
    Public Const ChoseiKamokuInyoKbnKishuZan As String = "3"
    Public Const ChoseiKamokuInyoKbnKimathuZan As String = "4"
    'CC_CfChoseiKamokuFiledata.xmlの、見出し明細区分を返すためのkey

    Public Const MidashiMeisaiKbnMeisai As String = "0"
    ''' <summary>
    ''' Heading/detail keys also run 0 to 4, so they share values with the display keys and must be
    ''' kept apart by context.
    ''' </summary>
    Public Const MidashiMeisaiKbnShukei As String = "1"
    Public Const MidashiMeisaiKbnMidashiTitle As String = "2"
    Public Const MidashiMeisaiKbnMidashiInyo As String = "3"
    Public Const MidashiMeisaiKbnMidashiShukei As String = "4"

    ''' <summary>
    ''' This code is three asterisks, one fewer than MugyoCode below, so the two placeholder codes
    ''' stay distinct when compared.
    ''' </summary>
    Public Const HojoKamokuCodeZenHojo As String = "***"
    Public Const HojoKamokuNameZenHojo As String = "全補助指定"
    Public Const Tanni As String = "単位"

    ''' <summary>下線のスタイル(無し)</summary>
    Public Const KasenKbnNone As String = "0"
    ''' <summary>下線のスタイル(実線)</summary>
    Public Const KasenKbnNormal As String = "1"
    ''' <summary>下線のスタイル(二重線)</summary>
    Public Const KasenKbnThick As String = "2"
    ''' <summary>下線のスタイル(二重線)</summary>
    Public Const KasenKbnDouble As String = "2"
    ''' <summary>詳細符号区分(DBからのデータにある)・マイナス</summary>
    Public Const ShosaiFugoKbnMinus As String = "0"
    ''' <summary>
    ''' KasenKbnThick and KasenKbnDouble above share the value "2", so a key of 2 matches both. For
    ''' the sign styles, SankakuZeroFormat above renders -1234 as △1,234 and 0 as 0, while
    ''' KingakuFormat prints nothing for 0.
    ''' </summary>
    Public Const ShosaiFugoKbnSankaku As String = "1"

    ''' <summary>
    ''' Shading levels are ordered string keys 0, 1 and 2; as strings they sort correctly only while
    ''' each stays a single digit.
    ''' </summary>
    Public Const AmikakeNashi As String = "0"
    Public Const AmikakeSho As String = "1"
    Public Const AmikakeDai As String = "2"
    ''' <summary>計算期間区分-通期</summary>
    Public Const KeisanKikankbnTsuKi As String = "1"
    ''' <summary>計算期間区分-半期</summary>
    Public Const KeisanKikankbnHanKi As String = "2"
    ''' <summary>計算期間区分-四半期</summary>
    Public Const KeisanKikankbnShihanKi As String = "3"
    ''' <summary>
    ''' These string keys run 1 to 4, while KeisanKikankbn above runs 0 to 3 by default numbering.
    ''' GetsuJi therefore converts to 3 but corresponds to key "4", so converting between them needs
    ''' an offset of one.
    ''' </summary>
    Public Const KeisanKikankbnGetsuJi As String = "4"
    ''' <summary>
    ''' Quarter keys also start at 1, unlike the zero-based enums.
    ''' </summary>
    Public Const ShihankiKbn1Shihanki As String = "1"
    Public Const ShihankiKbn2Shihanki As String = "2"
    Public Const ShihankiKbn3Shihanki As String = "3"
    Public Const ShihankiKbn4Shihanki As String = "4"
    Public Const KagenKbnKasan As String = "0"
    Public Const KagenKbnGensan As String = "1"

    ''' <summary>
    ''' These keys start at 1, not 0, so a zero value matches neither.
    ''' </summary>
    Public Const KishuKbn As String = "1"
    Public Const KimatsuKbn As String = "2"

    Public Const TateLineNoDisplay As String = "0"
    Public Const TateLineDisplay As String = "1"

    ''' <summary>決算月指定区分 BCごとに条件が異なる</summary>
    Public Const KessanTsukiShiteiKbnFukumu As String = "1"
    Public Const KessanTsukiShiteiKbnFukumanai As String = "0"
    ''' <summary>
    ''' Button captions are fixed text; changing them changes what users see wherever these
    ''' constants are used.
    ''' </summary>
    Public Const ShosaiSetteiBtnText As String = "詳細設定"
    Public Const AddRowBtnText As String = "行追加"
    Public Const InsertBtnText As String = "行挿入"
    Public Const DeleteRowBtnText As String = "行削除"
    Public Const MugyoCode As String = "****"
    Public Const MugyoName As String = "********************"
    ''' <summary>
    ''' These two are Integers, unlike most keys here, which are Strings, so they compare with
    ''' numeric values without conversion.
    ''' </summary>
    Public Const SagakuNashi As Integer = 0
    Public Const SagakuAri As Integer = 1

    Public Const InyoKbn As Integer = 24
    Public Const ChoseiKamokuKbn As Integer = 25
    Public Const ShikibetsuKbn As Integer = 38

    '前後のボタンのテキスト
    Public Const FncPrev As String = "前へ"
    Public Const FncNext As String = "次へ"

#End Region

End Class
