' Shows a consumption-tax breakdown for sales in two grids: a detail sheet (shtKazeiList) with one
' row per account and rate, and a totals sheet (shtGokeiList) with one row per tax rate plus a
' final sum row. The public constructor fixes the breakdown type, which must be one of four
' ShohizeiUchiwakeID values. From that type it registers which detail columns refuse drill-down,
' and the same type later selects the tax-category codes used in drill-down filters and decides
' whether Enter/Tab jump between columns. BindData fills the sheets in a fixed order: header
' captions from the first header row, then detail rows, then per-rate rows and their sums.
' GetDrillDownFilterExpression turns a clicked detail cell into a row-filter string over the
' Kashi-side and Kari-side columns of the underlying rows, matched on the clicked row's account
' code.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst
Imports Jalnorex.Ixvorio.Framework.UI.Const_Form

''' <summary>
''' 消費税計算明細（売上[処理種別：売上]）の定義を行うクラスです。
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiKcShohizeiKeisanUriage
    Inherits frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase

#Region "★★★ 定数定義 ★★★"

    ''' <summary>
    ''' 消費税計算内訳表で使用するヘッダー比較用文字列の定数です。(税抜取引積上計算方式)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const CompareHeaderZeinukiTorihikiTsumiage As String = "税抜取引(積上計算方式)"

    ''' <summary>
    ''' 消費税計算内訳表で使用するヘッダーの表示文字列の定数です。(税抜取引)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HeaderValueZeinukiTorihiki As String = "税抜取引"

    ''' <summary>
    ''' Display-caption counterpart of CompareHeaderZeinukiTorihikiTsumiage.
    ''' SetMeisaiListColumnHeader sets the tax-exclusive caption to HeaderValueZeinukiTorihiki and
    ''' compares against neither of these two.
    ''' </summary>
    Private Const HeaderValueZeinukiTorihikiTsumiage As String = "税抜取引(積上計算)"

    ''' <summary>
    ''' 消費税計算内訳表で使用するヘッダー比較用文字列の定数です。(税込金額)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const CompareHeaderZeikomiKingaku As String = "税込金額　Ｃ"

    ''' <summary>
    ''' 消費税計算内訳表で使用するヘッダーの表示文字列の定数です。(税込金額)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HeaderValueZeikomiKingaku As String = "税込金額"

    ''' <summary>
    ''' 消費税計算内訳表で使用するヘッダーの表示文字列の定数です。(税抜本体金額)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HeaderValueZeinukiHontaiKingaku As String = "税抜本体金額"

    ''' <summary>
    ''' 消費税計算内訳表で使用するヘッダー比較用文字列の定数です。(振替消費税等)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const CompareHeaderFurikaeShohizei As String = "振替消費税等Ｄ"

    ''' <summary>
    ''' 消費税計算内訳表で使用するヘッダーの表示文字列の定数です。(振替消費税等)
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HeaderValueFurikaeShohizei As String = "振替消費税等"

    ''' <summary>
    ''' 消費税計算内訳表明細一覧のフィルタ式パターン(消費税計算内訳表売上税抜本体金額)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const FilterExpressionPatternUriage1 As String = _
        "((({4} <= {0} AND {0} <= {5}) AND {1} = '{6}' AND {7} = {9}) " & _
        "OR (({4} <= {2} AND {2} <= {5}) AND {3} = '{6}' AND {8} = {9})" & _
        ") AND IsMenzei=0"

    ''' <summary>
    ''' 消費税計算内訳表明細一覧のフィルタ式パターン(消費税計算内訳表売上振替消費税等)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const FilterExpressionPatternUriage2 As String = _
        "(({4} = {0} AND {1} = '{5}' AND {6} = {8}) OR " & _
        "({4} = {2} AND {3} = '{5}' AND {7} = {8})" & ") AND IsMenzei=0"

    ''' <summary>
    ''' Range filter for the taxable-sales column. Placeholders: {0}/{2} are the Kashi/Kari
    ''' tax-category columns, {1}/{3} their input-category columns, {4}..{5} the inclusive category
    ''' bounds, {6}/{7} the Kashi/Kari account-code columns and {8} the row's account code. Unlike
    ''' pattern 1, the input category is not a parameter: both '1' and '2' are accepted, so rows of
    ''' both input kinds match. Each side is tested on its own, so a row matches when either side
    ''' meets all three conditions. Rows with IsMenzei other than 0 are excluded.
    ''' </summary>
    Private Const FilterExpressionPatternUriage3 As String = _
        "((({4} <= {0} AND {0} <= {5}) AND ({1} = '2' OR {1} = '1') AND {6} = {8}) OR " & _
        "(({4} <= {2} AND {2} <= {5}) AND ({3} = '2' OR {3} = '1') AND {7} = {8})" & _
        ") AND IsMenzei=0"

    ''' <summary>
    ''' Exact-code form of pattern 3, for the types that use a single category code. Placeholders:
    ''' {0}/{2} are the category columns, {1}/{3} the input-category columns, {4} the code, {5}/{6}
    ''' the account-code columns and {7} the account code. With {4}=37, a Kari-side row matches when
    ''' its category equals 37, its input category is '1' or '2', its Kari account code equals the
    ''' row's code, and IsMenzei is 0.
    ''' </summary>
    Private Const FilterExpressionPatternUriage4 As String = _
        "((({4} = {0}) AND ({1} = '2' OR {1} = '1') AND {5} = {7}) OR " & _
        "(({4} = {2}) AND ({3} = '2' OR {3} = '1') AND {6} = {7})" & ") AND IsMenzei=0"


    ''' <summary>
    ''' 消費税計算内訳表明細一覧のフィルタ式パターン(消費税計算内訳表売上出,非売上出)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const FilterExpressionPatternUriage5 As String = "(((({2} <= {0} AND {0} <= {3} AND {5} = {7}) OR ({2} <= {1} AND {1} <= {3} AND {6} = {7})) AND ({4}))) AND IsMenzei=0"

    ''' <summary>
    ''' 消費税計算内訳表明細一覧のフィルタ式パターン(消費税計算内訳表売上科目コード,貸借税区分)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const FilterExpressionPatternUriage6 As String = "((((80 <= {0} AND {0} <= 82) OR (99 = {0}) OR (0 = {0})) AND {2} = {4}) OR " & _
                                                                "(((80 <= {1} AND {1} <= 82) OR (99 = {1}) OR (0 = {1})) AND {3} = {4}) OR " & _
                                                                "({5}='9' OR {6}='9')) OR IsMenzei=1"

    ''' <summary>
    ''' 課税区分(10)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn10 As Integer = 10

    ''' <summary>
    ''' 課税区分(16)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn16 As Integer = 16

    ''' <summary>
    ''' 課税区分(20)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn20 As Integer = 20

    ''' <summary>
    ''' 課税区分(26)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn26 As Integer = 26

    ''' <summary>
    ''' 課税区分(30)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn30 As Integer = 30

    ''' <summary>
    ''' 課税区分(31)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn31 As Integer = 31

    ''' <summary>
    ''' 課税区分(32)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn32 As Integer = 32

    ''' <summary>
    ''' 課税区分(33)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn33 As Integer = 33

    ''' <summary>
    ''' 課税区分(34)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn34 As Integer = 34

    ''' <summary>
    ''' 課税区分(36)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn36 As Integer = 36

    ''' <summary>
    ''' 課税区分(37)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn37 As Integer = 37

    ''' <summary>
    ''' 課税区分(70)の定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KaziKbn70 As Integer = 70

#End Region

#Region "★★★ 列挙定数 ★★★"
    ''' <summary>
    ''' 消費税計算内訳表明細一覧の列名を表す列挙定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum KeisanMeisaiColumnIndex
        ''' <summary>
        ''' 勘定科目名の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        KamokuMei = 0

        ''' <summary>
        ''' 勘定科目コードの定数です。
        ''' </summary>
        ''' <remarks></remarks>
        KamokuCode = 1

        ''' <summary>
        ''' 消費税率の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        Zeiritsu = 2

        ''' <summary>
        ''' 税抜取引本体金額の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeinukiTorihikiHontaiKingaku = 3

        ''' <summary>
        ''' 税抜取引消費税の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeinukiTorihikiShohizei = 4

        ''' <summary>
        ''' 税込取引税抜金額の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeikomiTorihikiZeinukiKingaku = 5

        ''' <summary>
        ''' 税込取引振替税の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeikomiTorihikiFurikaezei = 6

        ''' <summary>
        ''' 課税売上高の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        KazeiUriageDaka = 7

        ''' <summary>
        ''' 売上に係る消費税の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        YushutsuUriageDaka = 8

        ''' <summary>
        ''' 非課税売上額の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        HiKazeiYushutsu = 9

        ''' <summary>
        ''' 非課税売上額に含まれる消費税額の定数です。(消費税計算内訳表売上[処理種別：売上]と消費税計算内訳表(一括)の場合)
        ''' </summary>
        ''' <remarks></remarks>
        HikazeiUriageDaka = 10

        ''' <summary>
        ''' 対象外取引の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeigaiTorihiki = 11

        ''' <summary>
        ''' 消費税計算内訳表明細一覧の総計金額の列の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        GokeiKingaku

        ''' <summary>
        ''' 消費税計算内訳表明細一覧の勘定科目区分の列の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        KamokuKubun

        ''' <summary>
        ''' 消費税計算内訳表明細一覧の勘定科目内部コードの列の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        KamokuNaibuID

    End Enum

    ''' <summary>
    ''' 消費税計算内訳表計算一覧の列名を表す列挙定数です。
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum KeisanGoukeiColumnIndex

        ''' <summary>
        ''' 税率の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        Zeiritsu = 2

        ''' <summary>
        ''' 税抜取引本体金額の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeinukiTorihikiKingaku = 3

        ''' <summary>
        ''' 税抜取引消費税の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeinukiTorihikiShohizei = 4

        ''' <summary>
        ''' 税込取引税抜金額の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeikomiTorihikiKingaku = 5

        ''' <summary>
        ''' 税込取引振替税の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeikomiTorihikiFurikaeShohizei = 6

        ''' <summary>
        ''' 課税売上高の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        KazeiUriagedaka = 7

        ''' <summary>
        ''' 売上に係る消費税の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        Yushutsu = 8

        ''' <summary>
        ''' 非課税売上額の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        HiKazeiYushutsu = 9

        ''' <summary>
        ''' 非課税売上高に対応する消費税額の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        Hikazei = 10

        ''' <summary>
        ''' 対象外取引の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        ZeigaiTorihiki = 11

        ''' <summary>
        ''' 消費税計算内訳表計算一覧の合計金額の列の定数です。
        ''' </summary>
        ''' <remarks></remarks>
        GokeiKingaku = 12
    End Enum

#End Region

#Region "★★★ 初期処理 ★★★"
    ''' <summary>
    ''' インスタンスを初期化し、シートの初期設定を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub New()
        ' This constructor is Private, so outside code must use the constructor that takes a
        ' breakdown type, which calls this one first. The sheets are configured only after
        ' MyBase.New and InitializeComponent, which builds the designer-declared controls.
        MyBase.New()
        InitializeComponent()
        ' Switches off the controller's own Enter/Tab movement on the detail sheet before
        ' InitCell. The Enter/Tab column jumps are made in TargetMeisaiSheetKeyDown by setting
        ' ActivePosition directly.
        Me.shtKazeiList.Controller.IsFocusMoveOnEnter = False
        Me.shtKazeiList.Controller.IsMoveOnTab = False
        Me.shtKazeiList.Controller.IsCellMoveOnTab = False
        Me.shtKazeiList.Controller.InitCell()

        ' The totals sheet only gets InitCell; its Enter/Tab movement settings are left at their
        ' defaults.
        Me.shtGokeiList.Controller.InitCell()

    End Sub

    ''' <summary>
    ''' Builds the control for one breakdown type. The type is stored before anything else because
    ''' the drill-down exclusions below are chosen from it.
    ''' </summary>
    Public Sub New(ByVal gridType As ShohizeiUchiwakeID)

        ' Runs the sheet setup of the private constructor before any type-specific work.
        Me.New()

        ' This assignment goes through the Shadows property below, which throws ArgumentException
        ' for any ID other than the four handled here. An unsupported type therefore fails before
        ' any drill-down setup runs.
        Me.GridUchiwakehyoType = gridType

        ' ドリルダウン不可列を指定
        ' 消費税計算内訳表（売上）画面
        If Me.GridUchiwakehyoType = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou Then
            ' For the plain sales breakdown, only GokeiKingaku is blocked. YushutsuUriageDaka,
            ' HiKazeiYushutsu and HikazeiUriageDaka stay drillable because
            ' GetDrillDownFilterExpression builds pattern-5 filters for them in this type.
            Me.AddIgnoreDrillDownMeisaiIndex(KeisanMeisaiColumnIndex.GokeiKingaku)

            ' 消費税計算内訳表（売上[処理種別：売上]）画面
        ElseIf Me.GridUchiwakehyoType = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou1 Then
            ' The other three types block YushutsuUriageDaka, HiKazeiYushutsu, HikazeiUriageDaka
            ' and GokeiKingaku. For these types GetDrillDownFilterExpression has no branch for
            ' those columns and would return an empty string.
            Me.AddIgnoreDrillDownMeisaiIndex(KeisanMeisaiColumnIndex.YushutsuUriageDaka, KeisanMeisaiColumnIndex.HiKazeiYushutsu, _
                                             KeisanMeisaiColumnIndex.HikazeiUriageDaka, KeisanMeisaiColumnIndex.GokeiKingaku)

            ' 消費税計算内訳表(一括)
        ElseIf Me.GridUchiwakehyoType = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetail Then
            ' Same four blocked columns as UriageUchiwakehyou1.
            Me.AddIgnoreDrillDownMeisaiIndex(KeisanMeisaiColumnIndex.YushutsuUriageDaka, KeisanMeisaiColumnIndex.HiKazeiYushutsu, _
                                             KeisanMeisaiColumnIndex.HikazeiUriageDaka, KeisanMeisaiColumnIndex.GokeiKingaku)

            ' 消費税計算内訳表(一括内訳)
        ElseIf Me.GridUchiwakehyoType = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetailUriage Then
            ' Same four blocked columns as UriageUchiwakehyou1.
            Me.AddIgnoreDrillDownMeisaiIndex(KeisanMeisaiColumnIndex.YushutsuUriageDaka, KeisanMeisaiColumnIndex.HiKazeiYushutsu, _
                                             KeisanMeisaiColumnIndex.HikazeiUriageDaka, KeisanMeisaiColumnIndex.GokeiKingaku)

        End If


        ' 消費税計算内訳表画面
        Me.AvoidZeiritsuSearchConditionMeisaiColumnIndex = New Integer() {KeisanMeisaiColumnIndex.YushutsuUriageDaka, _
                                                                          KeisanMeisaiColumnIndex.HiKazeiYushutsu, _
                                                                          KeisanMeisaiColumnIndex.HikazeiUriageDaka, _
                                                                          KeisanMeisaiColumnIndex.ZeigaiTorihiki}

    End Sub

#End Region

#Region "fomゲッター / フォームセッター"

    ''' <summary>
    ''' 消費税計算内訳表種別を取得または設定します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shadows Property GridUchiwakehyoType() As ShohizeiUchiwakeID
        Set(ByVal value As ShohizeiUchiwakeID)
            ' Accepts only the four breakdown types that the constructor and
            ' GetDrillDownFilterExpression handle. Any other value throws before the base is
            ' touched, so the previously stored type stays unchanged.
            If (Not (value = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou) AndAlso
               Not (value = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou1) AndAlso
                Not (value = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetail) AndAlso
                Not (value = ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetailUriage)) Then
                ' Callers get ArgumentException, so a constructor call with an unsupported ID
                ' fails as a whole.
                Throw New ArgumentException("対応していない UchiwakehyoType が指定されました。")
            End If
            ' The value is stored in the base class; this member adds only the check. Because it
            ' is Private and Shadows, only code in this class goes through it. Code that reaches
            ' GridUchiwakehyoType through a base-class reference uses the base member and skips
            ' the check.
            MyBase.GridUchiwakehyoType = value
        End Set
        Get
            Return MyBase.GridUchiwakehyoType
        End Get
    End Property

#End Region

#Region "★★★ ドリルダウンフィルタ式の作成 ★★★"
    ''' <summary>
    ''' 指定された列のフィルタ式を返します。
    ''' </summary>
    ''' <param name="columnIndex">調査対象の列</param>
    ''' <param name="rowindex">調査対象の行</param>
    ''' <returns>フィルタ式</returns>
    ''' <remarks></remarks>
    Protected Overrides Function GetDrillDownFilterExpression(ByVal columnIndex As Integer, ByVal rowindex As Integer) As String
        ' Holds the pattern chosen in a branch; it is used only by that branch's String.Format
        ' call.
        Dim format As String = String.Empty
        Dim inputKubun As String
        ' Stays empty when the column has no branch for the current type, for example KamokuMei,
        ' Zeiritsu or GokeiKingaku. That empty string is what gets returned.
        Dim filterExpression As String = String.Empty
        ' Each breakdown type has its own category codes. UriageUchiwakehyou uses the range 10–16,
        ' plus 30–31, 32–33 and 34–36 for three columns. Detail uses 20–26, UriageUchiwakehyou1
        ' the single code 37 and DetailUriage the single code 70.
        Select Case GridUchiwakehyoType
            Case ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou
                ' The four amount columns of the tax-exclusive and tax-inclusive groups share one
                ' pattern and differ only in the input category.
                If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                   columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei OrElse _
                   columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku OrElse _
                   columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei Then
                    ' Columns 3 and 4 filter on NyuryokuKubunZeiNuki; columns 5 and 6 filter on
                    ' NyuryokuKubunZeiKomi.
                    If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                       columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei Then
                        inputKubun = NyuryokuKubunZeiNuki
                    Else
                        inputKubun = NyuryokuKubunZeiKomi
                    End If

                    ' In pattern 1 the input category {6} sits inside quotes and is compared as
                    ' text. The account code {9} is unquoted and is compared as a value.
                    format = FilterExpressionPatternUriage1
                    ' Placeholders: {0}/{2} are the category columns, {1}/{3} the input-category
                    ' columns, {4}..{5} the bounds 10 and 16, {6} inputKubun, {7}/{8} the
                    ' account-code columns and {9} the row's account code. For column 3 the Kashi
                    ' half reads ((10 <= KashiKazei AND KashiKazei <= 16) AND KashiInput =
                    ' 'ZeiNuki code' AND KashiKamoku = code). It is OR-ed with the same test on
                    ' the Kari columns, and the whole is AND-ed with IsMenzei=0.
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, FilterColumnKashiInputKbn, _
                                                     FilterColumnKariKazeiKbn, FilterColumnKariInputKbn, _
                                                     KaziKbn10, KaziKbn16, inputKubun, _
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.KazeiUriageDaka Then
                    ' The taxable-sales column uses the same 10–16 range but accepts either input
                    ' category. It therefore covers the rows behind both the tax-exclusive and the
                    ' tax-inclusive columns.
                    format = FilterExpressionPatternUriage3
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, FilterColumnKashiInputKbn, _
                                                     FilterColumnKariKazeiKbn, FilterColumnKariInputKbn, _
                                                     KaziKbn10, KaziKbn16, _
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.YushutsuUriageDaka Then
                    ' Pattern 5 has no input-category test and adds a date condition instead.
                    ' Placeholders: {0}/{1} are the category columns, {2}..{3} the bounds (here
                    ' 30–31), {4} the text from GetMeisaiHidukeFilterString for this row, {5}/{6}
                    ' the account-code columns and {7} the account code.
                    format = FilterExpressionPatternUriage5
                    ' The date text is inserted as it is, in parentheses, and AND-ed with the
                    ' combined Kashi/Kari test. A Kari row with category 31 and a matching Kari
                    ' account code passes the first part but is kept only if the date condition
                    ' also holds.
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, FilterColumnKariKazeiKbn, _
                                                     KaziKbn30, _
                                                     KaziKbn31, _
                                                     GetMeisaiHidukeFilterString(rowindex),
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, _
                                                     GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.HiKazeiYushutsu Then
                    ' Same pattern 5 with the bounds 32 and 33.
                    format = FilterExpressionPatternUriage5
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, FilterColumnKariKazeiKbn, _
                                                     KaziKbn32, _
                                                     KaziKbn33, _
                                                     GetMeisaiHidukeFilterString(rowindex),
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, _
                                                     GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.HikazeiUriageDaka Then
                    ' Same pattern 5 with the bounds 34 and 36, so category 35 also falls inside.
                    format = FilterExpressionPatternUriage5
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, FilterColumnKariKazeiKbn, _
                                                     KaziKbn34, _
                                                     KaziKbn36, _
                                                     GetMeisaiHidukeFilterString(rowindex),
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, _
                                                     GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.ZeigaiTorihiki Then
                    ' Pattern 6 placeholders: {0}/{1} are the Kashi/Kari category columns, {2}/{3}
                    ' the account-code columns, {4} the account code and {5}/{6} the Kashi/Kari
                    ' tax-rate category columns. A side matches when its category is 80–82, 99 or
                    ' 0 and its account code equals the row's. For example, Kashi 81 with a
                    ' matching Kashi code matches, while Kari 83 does not.
                    format = FilterExpressionPatternUriage6
                    ' The clauses on rate category '9' and IsMenzei=1 are OR-ed at the top level
                    ' without the account-code test. Rows meeting them are included whichever row
                    ' was clicked.
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, _
                                                     FilterColumnKariKazeiKbn, _
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, GetMeisaiKamokuCode(rowindex),
                                                     FilterColumnKashiZeiritsuKbn, FilterColumnKariZeiritsuKbn)
                End If

            ' UriageUchiwakehyou1 uses the single code 37 with patterns 2 and 4. It has no
            ' branches for YushutsuUriageDaka, HiKazeiYushutsu or HikazeiUriageDaka, which the
            ' constructor blocks from drill-down.
            Case ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou1

                'ドリルダウンフィルタ式
                If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                   columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei OrElse _
                   columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku OrElse _
                 columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei Then

                    If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                       columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei Then
                        inputKubun = NyuryokuKubunZeiNuki
                    Else
                        inputKubun = NyuryokuKubunZeiKomi
                    End If
                    format = FilterExpressionPatternUriage2
                    ' Pattern 2 placeholders: {0}/{2} are the category columns, {1}/{3} the input
                    ' columns, {4} the category code, {5} the quoted input category, {6}/{7} the
                    ' account-code columns and {8} the account code. With 37 the Kashi half reads
                    ' (37 = KashiKazei AND KashiInput = 'code' AND KashiKamoku = account).
                    filterExpression = String.Format(format, _
                                                FilterColumnKashiKazeiKbn, _
                                                FilterColumnKashiInputKbn, _
                                                FilterColumnKariKazeiKbn, _
                                                FilterColumnKariInputKbn, _
                                                KaziKbn37, _
                                                inputKubun, _
                                                FilterColumnKashiKamokuCode, _
                                                FilterColumnKariKamokuCode, _
                                                GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.KazeiUriageDaka Then
                    ' Same single code 37, with either input category '1' or '2' accepted.
                    format = FilterExpressionPatternUriage4
                    filterExpression = String.Format(format, _
                                                FilterColumnKashiKazeiKbn, _
                                                FilterColumnKashiInputKbn, _
                                                FilterColumnKariKazeiKbn, _
                                                FilterColumnKariInputKbn, _
                                                KaziKbn37, _
                                                FilterColumnKashiKamokuCode, _
                                                FilterColumnKariKamokuCode, _
                                                GetMeisaiKamokuCode(rowindex))
                    'ドリルダウンフィルタ式
                ElseIf columnIndex = KeisanMeisaiColumnIndex.ZeigaiTorihiki Then
                    ' The out-of-scope column filter is the same in all four types; the type's
                    ' category codes play no part in it.
                    format = FilterExpressionPatternUriage6
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, _
                                                     FilterColumnKariKazeiKbn, _
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, GetMeisaiKamokuCode(rowindex),
                                                     FilterColumnKashiZeiritsuKbn, FilterColumnKariZeiritsuKbn)
                End If

            ' Detail reuses range patterns 1 and 3 with the bounds 20 and 26. For example,
            ' category 23 on either side falls inside.
            Case ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetail
                'ドリルダウンフィルタ式
                If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei OrElse _
                columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku OrElse _
                columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei Then
                    If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                       columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei Then
                        inputKubun = NyuryokuKubunZeiNuki
                    Else
                        inputKubun = NyuryokuKubunZeiKomi
                    End If
                    format = FilterExpressionPatternUriage1
                    ' Same argument order as the UriageUchiwakehyou branch; only the bounds change
                    ' to 20 and 26.
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, _
                                                     FilterColumnKashiInputKbn, _
                                                     FilterColumnKariKazeiKbn, _
                                                     FilterColumnKariInputKbn, _
                                                     KaziKbn20, _
                                                     KaziKbn26, _
                                                     inputKubun, _
                                                     FilterColumnKashiKamokuCode, _
                                                     FilterColumnKariKamokuCode, _
                                                     GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.KazeiUriageDaka Then
                    format = FilterExpressionPatternUriage3
                    ' Either input category is accepted within 20–26, as in pattern 3 for
                    ' UriageUchiwakehyou.
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, _
                                                     FilterColumnKashiInputKbn, _
                                                     FilterColumnKariKazeiKbn, _
                                                     FilterColumnKariInputKbn, _
                                                     KaziKbn20, _
                                                     KaziKbn26, _
                                                     FilterColumnKashiKamokuCode, _
                                                     FilterColumnKariKamokuCode, _
                                                     GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.ZeigaiTorihiki Then
                    format = FilterExpressionPatternUriage6
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, _
                                                     FilterColumnKariKazeiKbn, _
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, GetMeisaiKamokuCode(rowindex),
                                                     FilterColumnKashiZeiritsuKbn, FilterColumnKariZeiritsuKbn)
                End If

            ' DetailUriage mirrors UriageUchiwakehyou1, with the single code 70 in place of 37.
            Case ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetailUriage
                'ドリルダウンフィルタ式
                If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                  columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei OrElse _
                  columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku OrElse _
                columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei Then

                    If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse _
                       columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei Then
                        inputKubun = NyuryokuKubunZeiNuki
                    Else
                        inputKubun = NyuryokuKubunZeiKomi
                    End If
                    format = FilterExpressionPatternUriage2
                    ' Example: a row with Kari category 70, Kari input category equal to
                    ' inputKubun and Kari account code equal to the row's code matches, provided
                    ' IsMenzei is 0.
                    filterExpression = String.Format(format, _
                                                FilterColumnKashiKazeiKbn, _
                                                FilterColumnKashiInputKbn, _
                                                FilterColumnKariKazeiKbn, _
                                                FilterColumnKariInputKbn, _
                                                KaziKbn70, _
                                                inputKubun, _
                                                FilterColumnKashiKamokuCode, _
                                                FilterColumnKariKamokuCode, _
                                                GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.KazeiUriageDaka Then
                    format = FilterExpressionPatternUriage4
                    ' Same exact-code test as the taxable-sales branch of UriageUchiwakehyou1,
                    ' with 70 in place of 37.
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, _
                                                     FilterColumnKashiInputKbn, _
                                                     FilterColumnKariKazeiKbn, _
                                                     FilterColumnKariInputKbn, _
                                                     KaziKbn70, _
                                                     FilterColumnKashiKamokuCode, _
                                                     FilterColumnKariKamokuCode, _
                                                     GetMeisaiKamokuCode(rowindex))
                ElseIf columnIndex = KeisanMeisaiColumnIndex.ZeigaiTorihiki Then
                    format = FilterExpressionPatternUriage6
                    filterExpression = String.Format(format, _
                                                     FilterColumnKashiKazeiKbn, _
                                                     FilterColumnKariKazeiKbn, _
                                                     FilterColumnKashiKamokuCode, FilterColumnKariKamokuCode, GetMeisaiKamokuCode(rowindex),
                                                     FilterColumnKashiZeiritsuKbn, FilterColumnKariZeiritsuKbn)
                End If

        End Select

        ' Callers get an empty string for any column and type that has no branch above.
        Return filterExpression
    End Function

#End Region

#Region "★★★　データバインド・非同期処理 ★★★"
    ''' <summary>
    ''' データをシートにバインドする
    ''' </summary>
    ''' <param name="headerData">列名データ</param>
    ''' <param name="meisaiData">明細データ</param>
    ''' <param name="goukeiData">全行データ</param>
    ''' <remarks></remarks>
    Protected Overrides Sub BindData(ByVal headerData As DataTable, ByVal meisaiData As DataTable, ByVal goukeiData As DataTable)
        ' 消費税計算明細一覧のヘッダーセット
        Me.SetMeisaiListColumnHeader(headerData)

        ' 消費税計算内訳表明細一覧にデータをセットします。
        Me.SetMeisaiList(meisaiData)

        ' 消費税計算内訳表計一覧にデータをセットします。
        Me.SetGoukeiList(goukeiData)

    End Sub

    ''' <summary>
    ''' 消費税計算内訳表明細一覧の列ヘッダーを設定します。
    ''' </summary>
    ''' <param name="headerData">列名データ</param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiListColumnHeader(ByVal headerData As DataTable)
        ' 列ヘッダーの行データを取得
        Dim row As DataRow = headerData.Rows(0)

        ' ヘッダーセット変数を設定
        Dim header6 As String
        ' header5 and header6 are always assigned by the If/Else branches below before they are
        ' used.
        Dim header5 As String
        ' headerData must hold at least one row, since only Rows(0) is read. The column 3 caption
        ' in header row 0 is fixed to HeaderValueZeinukiTorihiki and does not depend on the data.
        Dim header3 As String = HeaderValueZeinukiTorihiki

        ' 消費税計算明細一覧の場合はヘッダーを取得
        Me.shtKazeiList.ColumnHeaders(KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku, 0).Caption = header3

        ' 金額内部列ヘッダーセット
        If CompareHeaderZeikomiKingaku.Equals(Convert.ToString(row.Item(DataColumnHeaderZeikomiTorihikiKingakuName))) Then
            ' The comparison is exact, including the full-width space and letter. A DBNull cell
            ' converts to an empty string and falls to the else branch.
            header5 = HeaderValueZeikomiKingaku
        Else
            header5 = HeaderValueZeinukiHontaiKingaku
        End If
        ' Captions for columns 5 and 6 go into header row 1, whereas the column 3 caption above
        ' was written to header row 0.
        Me.shtKazeiList.ColumnHeaders(KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku, 1).Caption = header5

        ' 消費税内部列ヘッダーセット
        If CompareHeaderFurikaeShohizei.Equals(Convert.ToString(row.Item(DataColumnHeaderZeikomiTorihikiFurikaeShohizeiName))) Then
            header6 = HeaderValueFurikaeShohizei
        Else
            ' Any other header text, including an empty one, shows the MeisaiColumnHeaderNoData
            ' caption.
            header6 = MeisaiColumnHeaderNoData
        End If
        Me.shtKazeiList.ColumnHeaders(KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei, 1).Caption = header6

        row = Nothing
    End Sub

    ''' <summary>
    ''' 消費税計算内訳表明細一覧にデータをセットします。
    ''' </summary>
    ''' <param name="meisaiData">非同期取得明細データ</param>
    ''' <remarks></remarks>
    Private Sub SetMeisaiList(ByVal meisaiData As DataTable)
        ' 明細データの行数が0でなければシートの行数をデータの行数に変更する
        If meisaiData.Rows.Count <> 0 Then
            ' With zero rows the sheet's row count is left as it was, and the loop below writes
            ' nothing. Otherwise row i of meisaiData goes to sheet row i, in DataTable order.
            Me.ChangeMaxRow(meisaiData.Rows.Count)
        End If

        ' 行インデックスを定義する
        Dim rowIndex As Integer = 0

        ' 勘定科目区分を保持する変数を定義、初期化する
        Dim kamokuKubun As String = String.Empty

        ' 明細データを順次書き出す
        For Each row As DataRow In meisaiData.Rows

            ' 行ヘッダーを表示します。
            Me.SetMeisaiRowHeaderCaption(rowIndex, NBool(row.Item(DataColumnMeisaiRowHeaderHyoJiKbn)))

            ' 科目グループの区分を取得
            kamokuKubun = NStr(row.Item(DataColumnMeisaiKamokuKbn))

            ' 勘定科目設定
            Me.SetMeisaiKamokuValue(rowIndex,
                                    NStr(row.Item(DataColumnMeisaiHyojiName)),
                                    NStr(row.Item(DataColumnMeisaiKamokuCode)),
                                    NInt(row.Item(DataColumnMeisaiKanjoKamokuCode)),
                                    NStr(row.Item(DataColumnMeisaiHojoKamokuCode)),
                                    kamokuKubun)

            ' 税率設定
            Me.SetMeisaiZeiritsuValue(rowIndex, row.Item("Zeiritsu"), row.Item(DataColumnMeisaiZeiritsuKubun), CType(row.Item("IsReducedTax"), Boolean))

            ' 税抜取引本体金額
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku, rowIndex, row.Item("ZeinukiTorihikiKingaku"))

            ' 税抜取引消費税
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei, rowIndex, row.Item("ZeinukiTorihikiShohizei"))

            ' 税込取引税抜金額
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku, rowIndex, row.Item("ZeikomiTorihikiKingaku"))

            ' 税込取引振替消費税
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei, rowIndex, row.Item("ZeikomiTorihikiFurikaeShohizei"))

            ' 課税売上高
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.KazeiUriageDaka, rowIndex, row.Item("KazeiUriagedaka"))

            ' 売上高に係る消費税
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.YushutsuUriageDaka, rowIndex, row.Item(DataColumnMeisaiYushutsuKbn), row.Item("Yushutsu"))

            ' 非課税売上高
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.HiKazeiYushutsu, rowIndex, row.Item(DataColumnMeisaiHiKazeiYushutsuKbn), row.Item("HiKazeiYushutsu"))

            ' 非課税売上高に含まれる消費税
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.HikazeiUriageDaka, rowIndex, row.Item(DataColumnMeisaiHikazeiKbn), row.Item("Hikazei"))

            ' 対象外取引
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeigaiTorihiki, rowIndex, row.Item(DataColumnMeisaiZeigaiTorihikiKbn), row.Item(DataColumnMeisaiZeigaiTorihiki))

            ' 総計金額
            Me.SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.GokeiKingaku, rowIndex, row.Item(DataColumnMeisaiTotalKingakuKbn), row.Item(DataColumnMeisaiTotalKingaku))

            ' 勘定科目区分
            Me.SetMeisaiCellValue(KeisanMeisaiColumnIndex.KamokuKubun, rowIndex, kamokuKubun)

            ' 勘定科目内部コード
            Me.SetMeisaiCellValue(KeisanMeisaiColumnIndex.KamokuNaibuID, rowIndex, row.Item(DataColumnMeisaiKamokuNaibuID))

            ' 行インデックスをインクリメントする
            rowIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' 消費税計算内訳表計算一覧にデータをセットします。
    ''' </summary>
    ''' <param name="goukeiData">全行データ</param>
    ''' <remarks></remarks>
    Private Sub SetGoukeiList(ByVal goukeiData As DataTable)
        ' シートの行数をデータの行数に設定する
        Me.ChangeMaxGokeiRow(goukeiData.Rows.Count + 1)
        ' 行インデックスを定義する
        Dim rowIndex As Integer = 0

        ' 合計で使用する変数を宣言する
        Dim selectRows() As DataRow ' 合計を算出する税率の一覧を取得するために使用する
        ' Each amount column has one Decimal accumulator, shown in the extra row reserved by
        ' ChangeMaxGokeiRow (Count + 1). goukeiGoukei sums ZeinukiTorihikiKingaku and is not a
        ' grand total across columns.
        Dim goukeiGoukei As Decimal         ' 合計を算出するために使用する
        Dim goukeiZeinukiTorihikiShohizei As Decimal
        Dim goukeiZeikomiTorihikiKingaku As Decimal
        Dim goukeiZeikomiTorihikiFurikaeShohizei As Decimal
        Dim goukeiKazeiUriageDaka As Decimal
        Dim goukeiYushutsuUriageDaka As Decimal
        Dim goukeiHiKazeiYushutsu As Decimal
        ' ZeigaiTorihiki and GokeiKingaku are neither written per rate nor summed here. Example:
        ' rate rows with Yushutsu 200 and 50 give 250 in the Yushutsu column of the final row.
        Dim goukeiHikazeiUriageDaka As Decimal

        ' 合計を算出する開始金額を設定する
        goukeiGoukei = 0
        ' 合計を算出する開始金額を設定する
        goukeiZeinukiTorihikiShohizei = 0
        ' 合計を算出する開始金額を設定する
        goukeiZeikomiTorihikiKingaku = 0
        ' 合計を算出する開始金額を設定する
        goukeiZeikomiTorihikiFurikaeShohizei = 0
        ' 合計を算出する開始金額を設定する
        goukeiKazeiUriageDaka = 0
        ' 合計を算出する開始金額を設定する
        goukeiYushutsuUriageDaka = 0
        ' 合計を算出する開始金額を設定する
        goukeiHiKazeiYushutsu = 0
        ' 合計を算出する開始金額を設定する
        goukeiHikazeiUriageDaka = 0

        ' 全行データから合計を算出する税率の一覧を取得する
        selectRows = goukeiData.Select(String.Empty, "ZeiritsuKbn DESC")
        ' 明細データを順次書き出す
        For Each dr As DataRow In selectRows
            ' 税率の行ヘッダーを表示します。
            Me.SetGoukeiNameValue(rowIndex, dr.Item("Zeiritsu"), dr.Item("IsReducedTax"))

            ' Rows come from Select sorted by ZeiritsuKbn descending, so rate rows are written in
            ' that order. After the loop rowIndex equals Count, the last sheet row. IsReducedTax
            ' is cast to Boolean here but passed uncast to SetGoukeiNameValue.
            Me.SetGoukeiZeiritsuValue(rowIndex, dr.Item("Zeiritsu"), CType(dr.Item("IsReducedTax"), Boolean))

            ' 税抜取引本体金額
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeinukiTorihikiKingaku, rowIndex, dr.Item("ZeinukiTorihikiKingaku"))
            ' 合計を加算する
            goukeiGoukei = goukeiGoukei + NDec(dr.Item("ZeinukiTorihikiKingaku"))
            ' 税抜取引消費税
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeinukiTorihikiShohizei, rowIndex, dr.Item("ZeinukiTorihikiShohizei"))
            ' 合計を加算する
            goukeiZeinukiTorihikiShohizei = goukeiZeinukiTorihikiShohizei + NDec(dr.Item("ZeinukiTorihikiShohizei"))
            ' 税込取引税抜金額
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeikomiTorihikiKingaku, rowIndex, dr.Item("ZeikomiTorihikiKingaku"))
            ' 合計を加算する
            goukeiZeikomiTorihikiKingaku = goukeiZeikomiTorihikiKingaku + NDec(dr.Item("ZeikomiTorihikiKingaku"))
            ' 税込取引振替消費税
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeikomiTorihikiFurikaeShohizei, rowIndex, dr.Item("ZeikomiTorihikiFurikaeShohizei"))
            ' 合計を加算する
            goukeiZeikomiTorihikiFurikaeShohizei = goukeiZeikomiTorihikiFurikaeShohizei + NDec(dr.Item("ZeikomiTorihikiFurikaeShohizei"))
            ' 課税売上高
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.KazeiUriagedaka, rowIndex, dr.Item("KazeiUriagedaka"))
            ' 合計を加算する
            goukeiKazeiUriageDaka = goukeiKazeiUriageDaka + NDec(dr.Item("KazeiUriagedaka"))
            ' 売上高に係る消費税
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.Yushutsu, rowIndex, dr.Item("Yushutsu"))
            ' 合計を加算する
            goukeiYushutsuUriageDaka = goukeiYushutsuUriageDaka + NDec(dr.Item("Yushutsu"))
            ' 非課税売上高
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.HiKazeiYushutsu, rowIndex, dr.Item("HiKazeiYushutsu"))
            ' 合計を加算する
            goukeiHiKazeiYushutsu = goukeiHiKazeiYushutsu + NDec(dr.Item("HiKazeiYushutsu"))
            ' 非課税売上高に対応する消費税額
            Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.Hikazei, rowIndex, dr.Item("Hikazei"))
            ' 合計を加算する
            goukeiHikazeiUriageDaka = goukeiHikazeiUriageDaka + NDec(dr.Item("Hikazei"))
            ' 行インデックスをインクリメントする
            rowIndex += 1
        Next
        ' 合計の行ヘッダーを表示します。
        Me.SetGoukeiNameValue(rowIndex, Nothing, Nothing)
        ' 税抜取引本体金額
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeinukiTorihikiKingaku, rowIndex, goukeiGoukei)
        ' 税抜取引消費税
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeinukiTorihikiShohizei, rowIndex, goukeiZeinukiTorihikiShohizei)
        ' 税込取引税抜金額
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeikomiTorihikiKingaku, rowIndex, goukeiZeikomiTorihikiKingaku)
        ' 税込取引振替消費税
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.ZeikomiTorihikiFurikaeShohizei, rowIndex, goukeiZeikomiTorihikiFurikaeShohizei)
        ' 課税売上高
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.KazeiUriagedaka, rowIndex, goukeiKazeiUriageDaka)
        ' 売上高に係る消費税
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.Yushutsu, rowIndex, goukeiYushutsuUriageDaka)
        ' 非課税売上高
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.HiKazeiYushutsu, rowIndex, goukeiHiKazeiYushutsu)
        ' 非課税売上高に対応する消費税額
        Me.SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiColumnIndex.Hikazei, rowIndex, goukeiHikazeiUriageDaka)
    End Sub
#End Region

#Region "★★★ イベントハンドラ ★★★"
    ''' <summary>
    ''' フォーム読み込み時の処理を行います。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Under the designer the handler leaves at once; no other work is done here in either
        ' mode.
        If Me.DesignMode Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' グリッドのキーダウン時イベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub TargetMeisaiSheetKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' 消費税計算内訳表（売上[処理種別：売上]），消費税計算内訳表（仕入[処理種別：売上]），消費税計算内訳表（売上[処理種別：売上]）一括の自動計算列定義
        If Me.GridUchiwakehyoType.Equals(ShohizeiUchiwakeID.ZaiKcShohizeiKeisanUriageUchiwakehyou1) OrElse _
            Me.GridUchiwakehyoType.Equals(ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetail) OrElse _
            Me.GridUchiwakehyoType.Equals(ShohizeiUchiwakeID.ZaiKcShohizeiKeisanDetailUriage) Then

            ' Only the three types tested above redirect Enter/Tab. For UriageUchiwakehyou, and
            ' for all other keys, control goes straight to the base handler below.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                ' The active cell is read before any change, so a jump stays on the same row.
                Dim column As Integer = Me.shtKazeiList.ActivePosition.Column
                Dim row As Integer = Me.shtKazeiList.ActivePosition.Row
                '   Shift 押下時:輸出～対象外取引列の場合、課税売上高列へ移動します
                If e.Modifiers = Keys.Shift Then
                    ' This branch is reached only when Shift alone is held. With Ctrl or Alt also
                    ' held, Modifiers differs from Keys.Shift and the forward branch runs.
                    ' Example: Shift+Tab in column 10 (HikazeiUriageDaka) jumps back to column 7,
                    ' skipping 8 and 9.
                    If column = KeisanMeisaiColumnIndex.ZeigaiTorihiki OrElse column = KeisanMeisaiColumnIndex.HikazeiUriageDaka _
                                OrElse column = KeisanMeisaiColumnIndex.HiKazeiYushutsu OrElse column = KeisanMeisaiColumnIndex.YushutsuUriageDaka Then
                        ' 行インデックス、列インデックスを設定する
                        Me.shtKazeiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(KeisanMeisaiColumnIndex.KazeiUriageDaka, row)
                        ' Marks the key as consumed, so the base handler is skipped.
                        e.Handled = True
                    End If
                Else
                    '   課税売上高～非課税売上高列の場合、対象外取引列へ移動します
                    If column = KeisanMeisaiColumnIndex.KazeiUriageDaka OrElse column = KeisanMeisaiColumnIndex.YushutsuUriageDaka _
                                OrElse column = KeisanMeisaiColumnIndex.HiKazeiYushutsu OrElse column = KeisanMeisaiColumnIndex.HikazeiUriageDaka Then
                        ' 行インデックス、列インデックスを設定する
                        Me.shtKazeiList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(KeisanMeisaiColumnIndex.ZeigaiTorihiki, row)
                        ' Example: Enter or Tab in column 7 lands on column 11 (ZeigaiTorihiki),
                        ' passing 8–10 in one step. From column 11 itself nothing is done here,
                        ' and the base handler decides.
                        e.Handled = True
                    End If
                End If

            End If
        End If
        ' The base handler runs for every key not consumed above, including Enter/Tab outside the
        ' redirected columns.
        If e.Handled = False Then
            ' Called only when no redirect took place, so a redirected Enter/Tab never also
            ' triggers the base's handling.
            MyBase.TargetMeisaiSheetKeyDown(sender, e)
        End If


    End Sub
#End Region

End Class
