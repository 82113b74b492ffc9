' Shows a consumption-tax breakdown as a detail sheet (shtKazeiList) and a totals sheet
' (shtGokeiList), and builds row filters for drilling down from a detail cell. The public
' constructor stores a breakdown type through a shadowing property that rejects unsupported IDs,
' then tells the base which columns to exclude from drill-down and from the tax-rate search
' condition. BindData takes a header table, a detail table and a totals table and hands each to
' its own setter. The stored type later selects the code lists used in
' GetDrillDownFilterExpression and the Enter/Tab jumps in TargetMeisaiSheetKeyDown. For the Komi
' types, the filter also reads SeikyuKbn fragments from the parent form, which must be a
' frmZaiKcShohizeiKeisanUchiwakeHyo.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports GrapeCity.Win.ElTabelle

Public Partial Class frmZaiKcShohizeiKeisanShiire

    ''' <summary>税抜取引(積上計算方式)の比較値</summary>
    Private Const CompareHeaderZeinukiTorihikiTsumiage As String = "税抜取引(積上計算方式)"
    ''' <summary>列ヘッダーの文字列</summary>
    Private Const HeaderValueZeinukiTorihiki As String = "税抜取引"
    ''' <summary>列ヘッダーの文字列</summary>
    Private Const HeaderValueZeinukiTorihikiTsumiage As String = "税抜取引(積上計算)"
    ''' <summary>税込金額　Ｃの比較値</summary>
    Private Const CompareHeaderZeikomiKingaku As String = "税込金額　Ｃ"
    ''' <summary>列ヘッダーの文字列</summary>
    Private Const HeaderValueZeikomiKingaku As String = "税込金額"
    ''' <summary>列ヘッダーの文字列</summary>
    Private Const HeaderValueZeinukiHontaiKingaku As String = "税抜本体金額"
    ''' <summary>振替消費税等Ｄの比較値</summary>
    Private Const CompareHeaderFurikaeShohizei As String = "振替消費税等Ｄ"
    ''' <summary>列ヘッダーの文字列</summary>
    Private Const HeaderValueFurikaeShohizei As String = "振替消費税等"
    ''' <summary>明細一覧のキーの項目</summary>
    Private Enum KeisanMeisaiColumnIndex
        ''' <summary>
        ''' Members count up from 0 and are used directly as shtKazeiList column numbers and
        ''' compared with the integer columnIndex, so inserting or reordering a member shifts every
        ''' later column.
        ''' </summary>
        KamokuMei = 0
        KamokuCode
        Zeiritsu
        ZeinukiTorihikiHontaiKingaku
        ZeinukiTorihikiShohizei
        ZeikomiTorihikiZeinukiKingaku
        ZeikomiTorihikiFurikaezei
        KazeiShiiredaka
        TokuteiKazeiShiiredaka
        HikazeiShiiredaka
        ''' <summary>２次明細行特有項目</summary>
        ZeigaiTorihiki
        ''' <summary>２次明細行特有項目</summary>
        GokeiKingaku
        ''' <summary>科目区分</summary>
        KamokuKubun
        ''' <summary>科目内部ID</summary>
        KamokuNaibuID
    End Enum
    ''' <summary>合計一覧のキーの項目</summary>
    Private Enum KeisanGoukeiCellIndex
        ''' <summary>
        ''' Numbering starts at 3, so the first three columns of the totals sheet are never
        ''' addressed through this enum; later members follow on consecutively.
        ''' </summary>
        HontaiKingaku = 3
        Shohizei
        ZeinukiKingaku
        Furikaezei
        KazeiShiiredaka
        TokuteiKazeiShiiredaka
        HikazeiShiiredaka
        ZeigaiTorihiki
        GokeiKingaku
    End Enum

    ''' <summary>
    ''' The type is set first so that the validating setter throws ArgumentException before any
    ''' column exclusions are registered. Only TsukeUriage and the three types in the ElseIf get
    ''' drill-down exclusions here; the Komi types get none.
    ''' </summary>
    Public Sub New(ByVal gridType As ZaiShConst.ShohizeiUchiwakeID)
        Me.New()

        Me.GridUchiwakehyoType = gridType

        ' TsukeUriage excludes only the GokeiKingaku column from drill-down; TsukeSonotaUriage,
        ' TsukeYushutsuMenjo and TsukeKadoKenUriage also exclude HikazeiShiiredaka.
        If Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeUriage) Then
            ''消費税付き売上
            AddIgnoreDrillDownMeisaiIndex(KeisanMeisaiColumnIndex.GokeiKingaku)
        ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeSonotaUriage) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeKadoKenUriage) Then
            ''消費税付き(海外)売上、輸出免税、貸倒
            AddIgnoreDrillDownMeisaiIndex(KeisanMeisaiColumnIndex.HikazeiShiiredaka, KeisanMeisaiColumnIndex.GokeiKingaku)
        End If

        ''「消費税の率」検索条件カラム
        AvoidZeiritsuSearchConditionMeisaiColumnIndex = _
        {KeisanMeisaiColumnIndex.HikazeiShiiredaka, KeisanMeisaiColumnIndex.ZeigaiTorihiki}
    End Sub

    ''' <summary>
    ''' Enter and Tab cell movement is switched off on the detail sheet so that
    ''' TargetMeisaiSheetKeyDown and the base handler decide where focus goes; both sheets are
    ''' initialised once, right after InitializeComponent.
    ''' </summary>
    Private Sub New()
        MyBase.New()
        InitializeComponent()
        shtKazeiList.Controller.IsFocusMoveOnEnter = False
        shtKazeiList.Controller.IsMoveOnTab = False
        shtKazeiList.Controller.IsCellMoveOnTab = False
        shtKazeiList.Controller.InitCell()
        shtGokeiList.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' Shadows the base property, so validation applies only when the value is set through this
    ''' class's own reference. The setter accepts exactly twelve IDs: four Tsuke types and eight
    ''' Komi types.
    ''' </summary>
    Private Shadows Property GridUchiwakehyoType() As ZaiShConst.ShohizeiUchiwakeID
        Get
            Return MyBase.GridUchiwakehyoType
        End Get
        Set(ByVal value As ZaiShConst.ShohizeiUchiwakeID)
            If Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeUriage) AndAlso
                Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeSonotaUriage) AndAlso
                Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo) AndAlso
                Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeKadoKenUriage) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiUriage) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjo) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiD) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoD) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiC) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoC) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiB) AndAlso
                 Not value.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoB) Then
                ' Thrown before the base value is written, so a rejected ID leaves the previous
                ' type in place.
                Throw New ArgumentException("対応していない UchiwakehyoType が指定されました。")
            End If
            MyBase.GridUchiwakehyoType = value
        End Set
    End Property

    ''' <summary>
    ''' ドリルダウンした時の移転先のフィルタ文字列を取得する。
    ''' </summary>
    ''' <param name="columnIndex">ドリルダウン元のColumn</param>
    ''' <param name="rowIndex">ドリルダウン元のRow</param>
    ''' <returns>ドリルダウンした時移転先のフィルター文字列</returns>
    Protected Overrides Function GetDrillDownFilterExpression(ByVal columnIndex As Integer, ByVal rowIndex As Integer) As String
        ' Stays empty for columns with no branch below (name, code, rate, GokeiKingaku,
        ' KamokuKubun, KamokuNaibuID).
        Dim result As String = String.Empty
        ' Inserted unquoted into every filter, so the account code is compared as a number.
        Dim kamokuCode As Integer = GetMeisaiKamokuCode(rowIndex)
        Dim aryIn As String = String.Empty
        Dim seikyuKbn As String = String.Empty
        ' Left uninitialised on purpose: the outer If allows only five columns, and the inner If
        ' assigns this variable for each of those five.
        Dim nyuryokuKbn As String
        ''本体金額/消費税列
        If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse
            columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei OrElse
            columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku OrElse
            columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei OrElse
            columnIndex = KeisanMeisaiColumnIndex.KazeiShiiredaka Then
            ' Each breakdown type picks a list of tax-class codes (aryIn) and an optional
            ' billing-class fragment (seikyuKbn). The fragment holds a "{0}" placeholder for a
            ' column name. TsukeSonotaUriage and TsukeKadoKenUriage leave the fragment empty, so
            ' no billing-class condition is added for them.
            If Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeUriage) Then
                ''消費税付き売上
                aryIn = "40, 44, 50, 54, 60, 64"
                ' The leading space here and its absence on the YushutsuMenjo line make no
                ' difference, because kbnFormat already puts a space before {9} and {10}.
                seikyuKbn = " AND {0} IN(0, 1, 2, 3, 9)"
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeSonotaUriage) Then
                ''消費税付き(海外)売上
                aryIn = "45, 46, 47, 55, 56, 57, 65, 66, 67"
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo) Then
                ''消費税付き輸出免税売上
                aryIn = "41, 51, 61"
                seikyuKbn = "AND {0} IN(0, 1, 2, 3, 9)"
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeKadoKenUriage) Then
                ''消費税付き貸倒売上
                aryIn = "74, 75, 76"
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiUriage) Then
                ''消費税込み売上
                aryIn = "40, 44, 50, 54, 60, 64"
                ' The CType fails when the parent form is of another type. The property value must
                ' not be Nothing, because its Length is read when the filter is formatted.
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn80
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjo) Then
                ''消費税込み輸出免税売上
                aryIn = "41, 51, 61"
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn80
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiD) Then
                ''消費税個別 D
                aryIn = "40, 44, 50, 54, 60, 64"
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn70
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoD) Then
                ''消費税個別 D
                aryIn = "41, 51, 61"
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn70
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiC) Then
                ''消費税個別 C
                aryIn = "40, 44, 50, 54, 60, 64"
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn50
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoC) Then
                ''消費税個別 C
                aryIn = "41, 51, 61"
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn50
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiB) Then
                ''消費税個別 B
                aryIn = "40, 44, 50, 54, 60, 64"
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn30
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoB) Then
                ''消費税個別 B
                aryIn = "41, 51, 61"
                seikyuKbn = CType(Me.ParentForm, frmZaiKcShohizeiKeisanUchiwakeHyo).SeikyuKbn30
            End If

            If columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku OrElse
                columnIndex = KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei Then
                ' Tax-exclusive columns match a single quoted input class.
                nyuryokuKbn = String.Format("'{0}'", NyuryokuKubunZeiNuki)
            ElseIf columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku OrElse
                columnIndex = KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei Then
                ' Tax-inclusive columns match the other quoted input class.
                nyuryokuKbn = String.Format("'{0}'", NyuryokuKubunZeiKomi)
            ElseIf columnIndex = KeisanMeisaiColumnIndex.KazeiShiiredaka Then
                ' The taxable column combines both input classes. For example, with code values A
                ' and B this gives "'A', 'B'" for the IN list.
                nyuryokuKbn = String.Format("'{0}', '{1}'", NyuryokuKubunZeiNuki, NyuryokuKubunZeiKomi)
            End If

            ' Matches rows where either the credit (Kashi) side or the debit (Kari) side carries
            ' this account, a tax class in aryIn and an input class in nyuryokuKbn, plus the
            ' optional billing condition. Non-exempt rows are required in every case. Example:
            ' with kamokuCode 500 and TsukeYushutsuMenjo this gives "(({KashiKamoku} = 500 AND
            ' {KashiKazei} IN (41, 51, 61) AND ...) OR (...)) AND IsMenzei=0".
            Dim kbnFormat As String = "(({0} = {6} AND {1} IN ({7}) AND {2} IN ({8}) {9}) OR ({3} = {6} AND {4} IN ({7}) AND {5} IN ({8}) {10})) AND IsMenzei=0"
            ' String.Format does not expand braces inside its arguments, so the fragment's "{0}"
            ' is replaced by hand: once with the credit billing column and once with the debit
            ' billing column. IIf evaluates both branches, so seikyuKbn must be non-Nothing even
            ' when it is empty.
            result = String.Format(kbnFormat, FilterColumnKashiKamokuCode, FilterColumnKashiKazeiKbn, FilterColumnKashiInputKbn, _
                FilterColumnKariKamokuCode, FilterColumnKariKazeiKbn, FilterColumnKariInputKbn, kamokuCode, aryIn, nyuryokuKbn, _
                CStr(IIf(seikyuKbn.Length > 0, seikyuKbn.Replace("{0}", FilterColumnKashiSeikyuKbn), "")), _
                CStr(IIf(seikyuKbn.Length > 0, seikyuKbn.Replace("{0}", FilterColumnKariSeikyuKbn), "")))

        ElseIf columnIndex = KeisanMeisaiColumnIndex.TokuteiKazeiShiiredaka Then
            ' Only TsukeUriage and TsukeYushutsuMenjo assign a code list for the
            ' specified-taxable-purchase column; for every other type, aryIn keeps its empty
            ' initial value.
            If Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeUriage) Then
                ''消費税付き売上
                aryIn = "42, 52, 62"
            ElseIf Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo) Then
                ''消費税付き輸出免税売上
                aryIn = "43, 53, 63"
            End If

            '特定課税仕入
            Dim kbnFormat As String = "(({0} = {6} AND {1} IN ({7}) AND {2} = '{8}') OR ({3} = {6} AND {4} IN ({7}) AND {5} = '{8}')) AND IsMenzei=0"
            ' Unlike the first branch, this one has no billing condition, and the input class must
            ' equal the single quoted NyuryokuKubunZeiGai value.
            result = String.Format(kbnFormat, FilterColumnKashiKamokuCode, FilterColumnKashiKazeiKbn, FilterColumnKashiInputKbn, _
                FilterColumnKariKamokuCode, FilterColumnKariKazeiKbn, FilterColumnKariInputKbn, kamokuCode, aryIn, NyuryokuKubunZeiGai)
        ElseIf columnIndex = KeisanMeisaiColumnIndex.HikazeiShiiredaka Then
            ' Uses one fixed tax class, 72, on either side. There is no input-class condition.
            Dim kbnFormat As String = "((({0} = {4} AND {1} = 72) OR ({2} = {4} AND {3} = 72))) AND IsMenzei=0"
            result = String.Format(kbnFormat, FilterColumnKashiKamokuCode, FilterColumnKashiKazeiKbn, FilterColumnKariKamokuCode, FilterColumnKariKazeiKbn, _
                kamokuCode)
            ' This is the only branch that narrows the drill-down by the clicked row's date
            ' condition.
            result = AppendFilterString(result, GetMeisaiHidukeFilterString(rowIndex))
        ElseIf columnIndex = KeisanMeisaiColumnIndex.ZeigaiTorihiki Then
            ' In the top-level OR, the rate-class term ('9' on either side) and IsMenzei=1 carry
            ' no account condition, so those rows match whatever account the clicked row has.
            Dim kbnFormat As String = "({0} = {4} AND {1} IN (80, 81, 82, 99, 0)) OR ({2} = {4} AND {3} IN (80, 81, 82, 99, 0)) OR ({5}='9' OR {6}='9') OR IsMenzei=1"
            result = String.Format(kbnFormat, FilterColumnKashiKamokuCode, FilterColumnKashiKazeiKbn, FilterColumnKariKamokuCode, _
                FilterColumnKariKazeiKbn, kamokuCode, FilterColumnKashiZeiritsuKbn, FilterColumnKariZeiritsuKbn)
        End If

        ' An empty string is returned for columns that build no filter.
        Return result
    End Function

    ''' <summary>
    ''' ヘッダー、明細、合計のデータを一覧に設定する
    ''' </summary>
    Protected Overrides Sub BindData(ByVal headerData As DataTable, ByVal meisaiData As DataTable, ByVal goukeiData As DataTable)
        ' Each table goes to its own setter: captions first, then detail rows, then the totals.
        SetMeisaiListColumnHeader(headerData)
        SetMeisaiList(meisaiData)
        SetGoukeiList(goukeiData)
    End Sub

    Private Sub SetMeisaiListColumnHeader(ByVal headerData As DataTable)
        ' Only the first header row is read; an empty headerData throws when Rows(0) is accessed.
        Dim dr As DataRow = headerData.Rows(0)
        Dim furikaeShohizei As String
        Dim zeikomiKingaku As String
        Dim zeinukiTorihiki As String
        zeinukiTorihiki = HeaderValueZeinukiTorihiki

        ' The tax-exclusive caption is fixed and goes on header row 0, while the two tax-inclusive
        ' captions below go on header row 1.
        shtKazeiList.ColumnHeaders(KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku, 0).Caption = zeinukiTorihiki
        ' This is an exact match against the value with its full-width space and full-width
        ' letter. A DBNull value converts to an empty string and falls to the Else branch, which
        ' gives the "税抜本体金額" caption.
        If CompareHeaderZeikomiKingaku.Equals( _
            (Convert.ToString(dr.Item(DataColumnHeaderZeikomiTorihikiKingakuName)))) Then
            zeikomiKingaku = HeaderValueZeikomiKingaku
        Else
            zeikomiKingaku = HeaderValueZeinukiHontaiKingaku
        End If
        shtKazeiList.ColumnHeaders(KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku, 1).Caption = zeikomiKingaku

        ' When the header value is anything other than the exact comparison string, the column
        ' shows MeisaiColumnHeaderNoData instead of a caption.
        If CompareHeaderFurikaeShohizei.Equals( _
            (Convert.ToString(dr.Item(DataColumnHeaderZeikomiTorihikiFurikaeShohizeiName)))) Then
            furikaeShohizei = HeaderValueFurikaeShohizei
        Else
            furikaeShohizei = MeisaiColumnHeaderNoData
        End If
        shtKazeiList.ColumnHeaders(KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei, 1).Caption = furikaeShohizei
        ' This only drops the local reference; the row stays in headerData.
        dr = Nothing
    End Sub

    ''' <summary>
    ''' Writes one sheet row per DataRow, in table order. Sheet row idx always equals the row's
    ''' position in meisaiData.
    ''' </summary>
    Private Sub SetMeisaiList(ByVal meisaiData As DataTable)
        ''想定最大行数を超えていたら変更する
        If meisaiData.Rows.Count <> 0 Then
            ' The sheet is resized only when there are rows, so an empty table leaves the current
            ' row count unchanged.
            ChangeMaxRow(meisaiData.Rows.Count)
        End If

        ' Row counter shared by every setter call in the loop, so all cells of one DataRow land on
        ' the same sheet row.
        Dim idx As Integer = 0
        ' Holds the account class so the same value feeds both SetMeisaiKamokuValue and the hidden
        ' KamokuKubun column.
        Dim kamokuKbn As String = String.Empty
        ' Amount cells receive raw field values, including DBNull. The taxable-amount column is
        ' filled from the "KazeiUriagedaka" field, and the last four amount columns take a per-row
        ' flag field next to the amount.
        For Each dr As DataRow In meisaiData.Rows
            ' The row header caption depends on a boolean display flag read from each row.
            Call SetMeisaiRowHeaderCaption(idx, _
                                           NullReplace.NBool(dr(DataColumnMeisaiRowHeaderHyoJiKbn)))

            ''科目区分を保持しておく
            kamokuKbn = NullReplace.NStr(dr(DataColumnMeisaiKamokuKbn))

            '科目名、科目コード、科目内部ID
            Call SetMeisaiKamokuValue(idx, _
                                      NullReplace.NStr(dr(DataColumnMeisaiHyojiName)), _
                                      NullReplace.NStr(dr(DataColumnMeisaiKamokuCode)), _
                                      NullReplace.NInt(dr(DataColumnMeisaiKanjoKamokuCode)), _
                                      NullReplace.NStr(dr(DataColumnMeisaiHojoKamokuCode)), _
                                      kamokuKbn)

            '税率 軽減税率有無 科目名サブタイトル
            Call SetMeisaiZeiritsuValue(idx, _
                                        dr("Zeiritsu"), _
                                        dr(DataColumnMeisaiZeiritsuKubun), _
                                        dr("IsReducedTax"))

            '税抜取引（本体金額）
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeinukiTorihikiHontaiKingaku, idx, _
                                           dr("ZeinukiTorihikiKingaku"))

            '税抜取引（消費税額）
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeinukiTorihikiShohizei, idx, _
                                           dr("ZeinukiTorihikiShohizei"))

            '税込取引（税抜本体金額）
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeikomiTorihikiZeinukiKingaku, idx, _
                                           dr("ZeikomiTorihikiKingaku"))

            '税込取引（振替消費税額）
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeikomiTorihikiFurikaezei, idx, _
                                           dr("ZeikomiTorihikiFurikaeShohizei"))

            '課税売上高
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.KazeiShiiredaka, idx, _
                                           dr("KazeiUriagedaka"))

            ''特定課税仕入
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.TokuteiKazeiShiiredaka, idx, dr(DataColumnMeisaiTokuteiKazeiShiireKbn), _
                                           dr("TokuteiKazeiShiire"))

            ''非課税売上高
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.HikazeiShiiredaka, idx, dr(DataColumnMeisaiHikazeiKbn), dr("Hikazei"))

            '2次明細行のみ処理
            ''対象外取引高
            Call SetMeisaiCellKingakuValue(KeisanMeisaiColumnIndex.ZeigaiTorihiki, idx, _
                                           dr(DataColumnMeisaiZeigaiTorihikiKbn), _
                                           dr(DataColumnMeisaiZeigaiTorihiki))

            '2次明細行のみ処理
            ''控除対象外消費税額 (Total)
            Call SetMeisaiCellGoukeiKingakuValue(KeisanMeisaiColumnIndex.GokeiKingaku, idx, _
                                           dr(DataColumnMeisaiTotalKingakuKbn), dr(DataColumnMeisaiTotalKingaku))

            ''科目区分- KeisanMeisaiColumnIndex.KamokuKubun
            Call SetMeisaiCellValue(KeisanMeisaiColumnIndex.KamokuKubun, idx, kamokuKbn)
            ''科目内部ID
            Call SetMeisaiCellValue(KeisanMeisaiColumnIndex.KamokuNaibuID, idx, dr(DataColumnMeisaiKamokuNaibuID))
            ' Incremented only at the end of the loop body, so a failing setter leaves later rows
            ' unwritten.
            idx += 1
        Next dr
    End Sub

    ''' <summary>
    ''' The totals sheet gets one row per goukeiData row plus a final grand-total row. For example,
    ''' three rate rows use sheet rows 0–2, and the totals go on row 3. With an empty table there is
    ''' one row, and all its totals are 0.
    ''' </summary>
    Private Sub SetGoukeiList(ByVal goukeiData As DataTable)
        ''合計（空行あり）の行数を設定
        ChangeMaxGokeiRow(goukeiData.Rows.Count + 1)

        '税抜取引本体金額の合計
        Dim zeinukiTorihikiHontaiKingakuTotal As Decimal = 0
        '税込取引税抜本体金額の合計
        Dim zeinukiTorihikiKingakuTotal As Decimal = 0
        '税抜取引消費税額の合計
        Dim zeinukiTorihikiShohizeiTotal As Decimal = 0
        '税込取引振替消費税額の合計
        Dim zeikomiTorihikiFurikaeTotal As Decimal = 0
        '課税売上高の合計
        Dim kazeiShiiredakaTotal As Decimal = 0
        ''特定課税仕入の合計
        Dim tokuteiKazeiShiiredakaTotal As Decimal = 0
        ''非課税売上高の合計
        Dim hikazeiShiiredakaTotal As Decimal = 0

        ' After the loop, seq equals the number of rate rows, which is the index of the
        ' grand-total row.
        Dim seq As Integer = 0
        ''「税率」で降順して合計行を設定する。
        Dim goukeiRows As DataRow() = goukeiData.Select(String.Empty, "ZeiritsuKbn DESC")
        ' Select with an empty filter returns every row, ordered by ZeiritsuKbn descending, so the
        ' higher rate class is listed first.
        For Each dr As DataRow In goukeiRows
            ''名称と税率、軽減税率の項目
            Call SetGoukeiNameValue(seq, dr("Zeiritsu"), dr("IsReducedTax"))
            ' The rate cell takes the same raw Zeiritsu and IsReducedTax values as the name cell.
            Call SetGoukeiZeiritsuValue(seq, dr("Zeiritsu"), dr("IsReducedTax"))

            ''税抜取引本体金額
            Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.HontaiKingaku, seq, dr("ZeinukiTorihikiKingaku"))
            ' The cell shows the raw value, while the running total uses NullReplace.NDec.
            ' Decimal.Add keeps the sum exact, for example 1000.5 + 2000 = 3000.5.
            zeinukiTorihikiHontaiKingakuTotal = decimal.Add(zeinukiTorihikiHontaiKingakuTotal, NullReplace.NDec(dr("ZeinukiTorihikiKingaku")))

            ''税抜取引消費税額
            Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.Shohizei, seq, dr("ZeinukiTorihikiShohizei"))
            ' Same pattern: the raw value goes to the cell, and the converted value goes into the
            ' tax total.
            zeinukiTorihikiShohizeiTotal = decimal.Add(zeinukiTorihikiShohizeiTotal, NullReplace.NDec(dr("ZeinukiTorihikiShohizei")))

            ''税込取引税抜本体金額
            Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.ZeinukiKingaku, seq, dr("ZeikomiTorihikiKingaku"))
            ' Tax-inclusive rows add their tax-exclusive base amount to
            ' zeinukiTorihikiKingakuTotal.
            zeinukiTorihikiKingakuTotal = decimal.Add(zeinukiTorihikiKingakuTotal, NullReplace.NDec(dr("ZeikomiTorihikiKingaku")))

            ''税込取引振替消費税額
            Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.Furikaezei, seq, dr("ZeikomiTorihikiFurikaeShohizei"))
            ' The transfer-tax total is built from "ZeikomiTorihikiFurikaeShohizei".
            zeikomiTorihikiFurikaeTotal = decimal.Add(zeikomiTorihikiFurikaeTotal, NullReplace.NDec(dr("ZeikomiTorihikiFurikaeShohizei")))

            ''課税売上高
            Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.KazeiShiiredaka, seq, dr("KazeiUriagedaka"))
            ' The taxable total is summed from the "KazeiUriagedaka" field, matching the detail
            ' sheet's source for this column.
            kazeiShiiredakaTotal = decimal.Add(kazeiShiiredakaTotal, NullReplace.NDec(dr("KazeiUriagedaka")))

            ''特定課税仕入
            Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.TokuteiKazeiShiiredaka, seq, dr("TokuteiKazeiShiire"))
            ' The specified-taxable-purchase total comes from "TokuteiKazeiShiire".
            tokuteiKazeiShiiredakaTotal = decimal.Add(tokuteiKazeiShiiredakaTotal, NullReplace.NDec(dr("TokuteiKazeiShiire")))

            ''非課税売上高
            Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.HikazeiShiiredaka, seq, dr("Hikazei"))
            ' Only these seven amounts are accumulated; the ZeigaiTorihiki and GokeiKingaku total
            ' columns are not written in this method.
            hikazeiShiiredakaTotal = decimal.Add(hikazeiShiiredakaTotal, NullReplace.NDec(dr("Hikazei")))

            ' Moves to the next sheet row, so each rate row keeps its sorted position.
            seq += 1
        Next dr

        ''空行の名前を設定する
        Call SetGoukeiNameValue(seq, Nothing, Nothing)

        ''本体金額 合計
        Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.HontaiKingaku, seq, zeinukiTorihikiHontaiKingakuTotal)

        ''消費税額 合計
        Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.Shohizei, seq, zeinukiTorihikiShohizeiTotal)

        ''税抜本体金額 合計
        Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.ZeinukiKingaku, seq, zeinukiTorihikiKingakuTotal)

        '振替消費税額 合計
        Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.Furikaezei, seq, zeikomiTorihikiFurikaeTotal)

        ''課税対応 合計
        Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.KazeiShiiredaka, seq, kazeiShiiredakaTotal)

        ''特定課税対応 合計
        Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.TokuteiKazeiShiiredaka, seq, tokuteiKazeiShiiredakaTotal)

        ''非課税売上高 合計
        Call SetGoukeiKingakuGoukeiCellValue(KeisanGoukeiCellIndex.HikazeiShiiredaka, seq, hikazeiShiiredakaTotal)

    End Sub

    ''' <summary>
    ''' コントロールの初期化を行います。（フレームワーク制御）
    ''' </summary>
    Private Sub MyLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' At design time the Load handler returns at once; at run time there is no further work
        ' either.
        If Me.DesignMode Then
            Return
        End If
    End Sub

    ''' <summary>
    ''' 表示のシートのキーダウンイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">KeyEventArgs</param>
    Protected Overrides Sub TargetMeisaiSheetKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        ' Custom Enter/Tab jumps apply to eleven of the twelve accepted types; TsukeUriage is
        ' absent, so every key for that type goes straight to the base handler.
        If Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeSonotaUriage) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiUriage) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjo) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiD) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoD) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiC) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoC) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiB) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiKomiYushutsuMenjoB) OrElse
            Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeKadoKenUriage) Then

            ' Only Enter and Tab are redirected; all other keys reach the base handler unchanged.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then

                ' Column and row of the active cell; a jump keeps the row and changes only the
                ' column.
                Dim cellIndex As Integer = shtKazeiList.ActivePosition.Column
                Dim idx As Integer = shtKazeiList.ActivePosition.Row

                ' This compares against Shift alone, so Shift combined with Ctrl or Alt takes the
                ' forward branch.
                If e.Modifiers = Keys.Shift Then
                    ' For TsukeYushutsuMenjo, moving back from ZeigaiTorihiki or HikazeiShiiredaka
                    ' lands on TokuteiKazeiShiiredaka. Moving back from TokuteiKazeiShiiredaka
                    ' itself is left to the base handler.
                    If (Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo)) Then
                        If (cellIndex = KeisanMeisaiColumnIndex.ZeigaiTorihiki OrElse cellIndex = KeisanMeisaiColumnIndex.HikazeiShiiredaka) Then
                            'フォーカスを特定課税仕入セルへ移動、次の操作でフォーカスは対象外取引に移る
                            shtKazeiList.ActivePosition = New Position(KeisanMeisaiColumnIndex.TokuteiKazeiShiiredaka, idx)
                            ' Marking the key handled keeps the base handler from moving focus a
                            ' second time (see the check at the end).
                            e.Handled = True
                        End If
                    Else
                        ''SHIFT＋Enter or TAB
                        If cellIndex = KeisanMeisaiColumnIndex.ZeigaiTorihiki OrElse _
                           cellIndex = KeisanMeisaiColumnIndex.HikazeiShiiredaka OrElse _
                           cellIndex = KeisanMeisaiColumnIndex.TokuteiKazeiShiiredaka Then
                            ''表示の課税売上高セルへ移動、次の操作でフォーカスは対象外取引に移る
                            shtKazeiList.ActivePosition = New Position(KeisanMeisaiColumnIndex.KazeiShiiredaka, idx)
                            ' For the other types, moving back from any of the three columns after
                            ' KazeiShiiredaka (columns 8–10) lands on KazeiShiiredaka (column 7).
                            e.Handled = True
                        End If
                    End If
                Else
                    ' Forward jumps target ZeigaiTorihiki. For TsukeYushutsuMenjo, they start only
                    ' from TokuteiKazeiShiiredaka or HikazeiShiiredaka, and Enter on
                    ' KazeiShiiredaka is left to the base handler.
                    If Me.GridUchiwakehyoType.Equals(ZaiShConst.ShohizeiUchiwakeID.ZaiKcShohizeiTsukeYushutsuMenjo) Then
                        If (cellIndex = KeisanMeisaiColumnIndex.TokuteiKazeiShiiredaka OrElse cellIndex = KeisanMeisaiColumnIndex.HikazeiShiiredaka) Then
                            'フォーカスを対象外取引セルへ移動
                            shtKazeiList.ActivePosition = New Position(KeisanMeisaiColumnIndex.ZeigaiTorihiki, idx)
                            ' Handled stops the base handler from applying its own movement after
                            ' this jump.
                            e.Handled = True
                        End If
                    Else
                        ''Enter or TAB
                        If cellIndex = KeisanMeisaiColumnIndex.KazeiShiiredaka OrElse _
                           cellIndex = KeisanMeisaiColumnIndex.TokuteiKazeiShiiredaka OrElse _
                           cellIndex = KeisanMeisaiColumnIndex.HikazeiShiiredaka Then
                            ''表示の対象外取引セルへ移動
                            shtKazeiList.ActivePosition = New Position(KeisanMeisaiColumnIndex.ZeigaiTorihiki, idx)
                            ' For the other types, Tab on KazeiShiiredaka (column 7) goes directly
                            ' to ZeigaiTorihiki (column 10), skipping columns 8 and 9.
                            e.Handled = True
                        End If
                    End If

                End If

            End If

        End If

        ' The base handler receives every key event this method did not mark as handled.
        If Not e.Handled Then
            MyBase.TargetMeisaiSheetKeyDown(sender, e)
        End If
    End Sub

End Class
