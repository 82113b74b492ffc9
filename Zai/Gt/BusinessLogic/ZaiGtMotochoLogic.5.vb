' Builds the page-split rows of the PDF general-ledger sub-account total report. For each selected
' account and each month index from the period's start to its end, it can write these rows: a
' carry-forward row, one row per sub-account, an account-total row, a month-total row, a
' cumulative row and a closing break row. Every row goes through HojoGokeiMeisaiDataOutput into
' one CZaiMotochoHojoGokeiData. Client, basic-info, output-style, account, sub-account, balance
' and month tables are loaded first and copied into a ZaiGtMotochoLogicData that GetMotoZandaka
' and HojoGokeiMeisaiDataOutput read on every call. Page and line counters advance with each row,
' and a row with Syubetsu 71 is written whenever the line count passes pageGyosu. With dataFlg
' True the loops stop once any row exists, so the result then only shows whether there is data.
Option Explicit On
Option Strict Off

Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

    ''-------------------------------------------------------------------------------
    '''<summary>
    '''PDFモード, PDFモード用.月毎の総勘定元帳補助科目データのリストを作成
    '''</summary>
    '''<param name="userContext">ログインユーザのコンテキスト・データ</param>
    ''' <param name="pageGyosu">用紙の行数</param>
    ''' <param name="zaiGtMotocho">対象の期から、会計区分、月From、月To等を取得する</param>
    ''' <param name="dataFlg">データあるなしフラグ</param>
    ''' <returns>データリスト</returns>
    ''' <remarks>月毎の総勘定元帳補助科目データのリストを返す</remarks>
    ''' <history>2016/03/01 新２次開発・マルチベース対応(ManagedCode)</history>
    ''' <history>2016/05/31 新２次開発・マルチベース対応(ManagedCode)</history>
    '''-------------------------------------------------------------------------------
    Private Function CreateHojoGokeiList(ByVal userContext As UserContextData, _
                                     ByVal pageGyosu As Integer, _
                                     ByVal zaiGtMotocho As ZaiGtMotochoData, _
                                     ByVal dataFlg As Boolean) As CZaiMotochoHojoGokeiData

        Dim hojoGokeiData As CZaiMotochoHojoGokeiData
        Dim zaiGtMotoHojoGokeiData As ZaiGtMotoHojoGokeiLogicOutData
        Dim zaiGtMotoZandakaData As ZaiGtMotoZandakaData
        Dim komonsakiInfoData As CmmKomonsakiInfoData
        Dim basicInfoData As ZaiBasicInfoData
        Dim outputStyleData As ZaiOutputStyleData
        Dim kanjoKamokuData As ZaiKanjoKamokuData
        Dim hojoKamokuData As ZaiHojoKamokuData
        Dim tsukiInfo As CZaiTsukisuData
        Dim kamokuZandaka As CZaiKamokuZandakaData
        Dim hojoZandaka As CZaiKamokuZandakaData
        Dim aryDr() As System.Data.DataRow
        Dim aryHojoDr() As System.Data.DataRow
        Dim sbSql As StringBuilder

        ' Account-total figures for the current month, taken from the sub-account entry with
        ' HojoNaibuID 0. They are not reset per month and are only read when flgHojo shows they
        ' were set in that same month.
        Dim kariKin As Decimal
        Dim kashiKin As Decimal
        Dim zandaka As Decimal
        Dim zenkiZengetsuZandaka As Decimal
        Dim kurikoshiZandaka As Object
        Dim strTekiyo As String
        Dim strAnMatchKbn As String
        Dim flgHojo As Boolean
        ' sd and sk become the debit and credit cells of the carry-forward row. One holds the
        ' absolute balance and the other DBNull.Value, which is why they are Object rather than
        ' Decimal.
        Dim sd As Object
        Dim sk As Object

        ' page and gyo are the current page number and the next line on that page. Both restart at
        ' 1 for each account, and gyo is compared with pageGyosu after rows are written to decide
        ' on a break row.
        Dim page As Integer
        Dim gyo As Integer
        ' dateDitto is False on the first detail row after a page start and True once a
        ' sub-account or account-total row has been written; every row carries it in DateDittoFlg.
        ' tougetsuDitto records that the month produced at least one row, and only then is the
        ' month-total block run.
        Dim dateDitto As Boolean
        Dim tougetsuDitto As Boolean
        Dim getsu As Integer
        ' Set only in dataFlg mode once a row exists; it ends both the month loop and the account
        ' loop.
        Dim flgHojoGokei As Boolean
        Dim zaikanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim zaihojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        Dim bf As New StringBuilder
        Dim hojoCodeWhere As New StringBuilder
        ' Month index within the period, counted in Tsukisu units from TsukisuuFrom to TsukisuuTo.
        Dim wTukisu As Integer

        Dim tuki As Integer

        'Data取得クラス
        kanjoKamokuData = Nothing
        komonsakiInfoData = Nothing
        outputStyleData = Nothing
        kanjoKamokuData = Nothing
        sbSql = Nothing
        basicInfoData = Nothing
        kamokuZandaka = Nothing
        hojoZandaka = Nothing

        'データ有無
        '初期化
        flgHojo = False

        sd = Nothing
        sk = Nothing

        '必要なデータを取得
        Dim komonsakiInfoLogic As New ZaiFwKomonsakiInfoLogic
        komonsakiInfoData = komonsakiInfoLogic.GetKomonsakiInfoData(userContext)

        Dim basicInfoLogic As New ZaiFwBasicInfoLogic
        basicInfoData = basicInfoLogic.GetBasicInfoData(userContext)

        ' Each required set is checked and the method returns Nothing at once if one is missing,
        ' before any row is built, so callers must treat Nothing as no report rather than as an
        ' empty list.
        If basicInfoData Is Nothing Then

            Return Nothing
        End If

        Dim outPutStyleDac As New ZaiOutputStyleDac
        outputStyleData = outPutStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        If outputStyleData Is Nothing Then

            Return Nothing
        End If

        Dim kanjoKamokuDac As New ZaiKanjoKamokuDac
        kanjoKamokuData = kanjoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        If kanjoKamokuData Is Nothing Then
            Return Nothing
        End If

        'スキーマクラスに定義されたDBにアクセスし補助科目情報を取得
        Dim hojoKamokuDac As New ZaiHojoKamokuDac
        hojoKamokuData = hojoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        If hojoKamokuData Is Nothing Then
            Return Nothing
        End If


        Dim Tsukidt As New DataTable

        'スキーマクラスに定義されたDBにアクセスし、指定された年月をためた記憶テーブルを返す
        Dim zaiZandakaLogic As New ZaiFw2ZandakaLogic

        '指定期をもとに対象期間情報を取得。対象期間情報内にあるカラムすべてをもち、補助科目名をとっていないテーブルを取得する。
        kamokuZandaka = zaiZandakaLogic.GetKamokuZandakaInfo(userContext, zaiGtMotocho.KiKbn, Nothing, Nothing, 0)

        If kamokuZandaka Is Nothing Then

            Return Nothing
        End If

        hojoZandaka = zaiZandakaLogic.GetHojoZandakaInfo(userContext, zaiGtMotocho.KiKbn, Nothing, Nothing, 0)

        If hojoZandaka Is Nothing Then

            Return Nothing
        End If

        Dim zaiTsuki As New ZaiFwTsukisuCalcLogic
        ' tsukiInfo links the period's calendar months (Tsuki) to month indexes (Tsukisu). It is
        ' used here to convert TsukiFrom and TsukiTo, and later, through CZaiTsukisu, to turn an
        ' index back into a month for the month-total caption.
        tsukiInfo = zaiTsuki.GetTsukiInfo(userContext, zaiGtMotocho.KiKbn)

        Dim zaiGtMotochoLogicData As New ZaiGtMotochoLogicData
        zaiGtMotochoLogicData.SyoriKbn = 2  'ページ行数ごと1ページを作成するために必要
        zaiGtMotochoLogicData.DataFlg = dataFlg     'データあるなしを設定
        '対象期区分、月From、月Toの設定
        zaiGtMotochoLogicData.KiKbn = zaiGtMotocho.KiKbn
        zaiGtMotochoLogicData.KessanShiwakeKbn = zaiGtMotocho.KessanShiwakeKbn

        '開始月、終了月の月数（Tukisu)を取り出す
        '月の配列番号に変換

        sbSql = New StringBuilder

        ' Filter text for DataTable.Select: only valid rows (YukoKbn = 1) of this period whose
        ' calendar month equals TsukiFrom. For example, KiKbn 1 and TsukiFrom 4 give "KiKbn = 1
        ' AND Tsuki = 4 AND YukoKbn = 1", and the first match's Tsukisu becomes TsukisuuFrom.
        sbSql.Append("KiKbn = ")
        sbSql.Append(zaiGtMotocho.KiKbn)
        sbSql.Append(" AND Tsuki = ")
        sbSql.Append(zaiGtMotocho.TsukiFrom)
        sbSql.Append(" AND YukoKbn = 1")

        aryDr = tsukiInfo.C_ZaiTsukisu.Select(sbSql.ToString())
        If Not aryDr.Length = 0 Then
            zaiGtMotochoLogicData.TsukisuuFrom = DirectCast(aryDr(0), CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
        Else
            ' With no match the index falls back to 0. A TsukisuuTo of 0 with a positive
            ' TsukisuuFrom leaves the month loop with no iterations, so no account writes any row.
            zaiGtMotochoLogicData.TsukisuuFrom = 0
        End If

        aryDr = Nothing
        ' Setting Length to 0 empties the builder so the same instance can hold the TsukiTo
        ' filter.
        sbSql.Length = 0
        sbSql.Append("KiKbn = ")
        sbSql.Append(zaiGtMotocho.KiKbn)
        sbSql.Append(" AND Tsuki = ")
        sbSql.Append(zaiGtMotocho.TsukiTo)
        sbSql.Append(" AND YukoKbn = 1")

        aryDr = tsukiInfo.C_ZaiTsukisu.Select(sbSql.ToString())
        If Not aryDr.Length = 0 Then
            zaiGtMotochoLogicData.TsukisuuTo = DirectCast(aryDr(0), CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
        Else
            zaiGtMotochoLogicData.TsukisuuTo = 0
        End If

        aryDr = Nothing

        ' Only the first row of each settings table is read; these flags travel inside
        ' zaiGtMotochoLogicData to GetMotoZandaka and HojoGokeiMeisaiDataOutput.
        zaiGtMotochoLogicData.MenzeiShohizeiCalcKbn = basicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn
        zaiGtMotochoLogicData.DirectDebitKbn = basicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn
        zaiGtMotochoLogicData.HojinKojinKbn = komonsakiInfoData.M_CmmKomonsakiInfo(0).HojinKojinKbn
        zaiGtMotochoLogicData.KazeiKbn = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
        zaiGtMotochoLogicData.ShohizeiShoriHoho = komonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeiShoriHoho
        zaiGtMotochoLogicData.ShirekojoAnbunKbn = komonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn

        zaiGtMotochoLogicData.MotoRuikeiKbn = outputStyleData.M_ZaiOutputStyle(0).MotoRuikeiKbn
        zaiGtMotochoLogicData.MotoFukugoKanjoKbn = outputStyleData.M_ZaiOutputStyle(0).MotoFukugoKanjoKbn
        zaiGtMotochoLogicData.MotoFukugoKanjoKbn = outputStyleData.M_ZaiOutputStyle(0).MotoFukugoKanjoKbn
        '現在は ”MotoFukugoKanjoKbn” を渡しているが、後でSPに渡すことが確定している
        '複合仮受消費税がDMなので、これで確定
        zaiGtMotochoLogicData.MotoFurikaeMeisaiKbn = outputStyleData.M_ZaiOutputStyle(0).MotoFurikaeMeisaiKbn
        zaiGtMotochoLogicData.MotoTorihikiNashiKamokuKbn = outputStyleData.M_ZaiOutputStyle(0).MotoTorihikiNashiKamokuKbn
        zaiGtMotochoLogicData.MotoTorihikiNashiHojoKbn = outputStyleData.M_ZaiOutputStyle(0).MotoTorihikiNashiHojoKbn
        zaiGtMotochoLogicData.MotoChangePageMonthlyKbn = outputStyleData.M_ZaiOutputStyle(0).MotoChangePageMonthlyKbn
        zaiGtMotochoLogicData.MotoPageRenbanKbn = outputStyleData.M_ZaiOutputStyle(0).MotoPageRenbanKbn

        ' The account, sub-account and month tables are handed over by reference, so the helpers
        ' called in the loop can look rows up without reloading them.
        zaiGtMotochoLogicData.ZaiKanjoKamoku = kanjoKamokuData
        zaiGtMotochoLogicData.ZaiHojoKamoku = hojoKamokuData
        zaiGtMotochoLogicData.CZaiTsukisu = tsukiInfo

        ' The client, basic-info and output-style sets are not read again after their values were
        ' copied above.
        komonsakiInfoData.Dispose()
        basicInfoData.Dispose()
        outputStyleData.Dispose()
        tsukiInfo.Dispose()


        ' Collects every output row. Each HojoGokeiMeisaiDataOutput call receives this set and its
        ' return value replaces it, so one set threads through the whole method and is what is
        ' returned.
        hojoGokeiData = New CZaiMotochoHojoGokeiData
        sbSql.Length = 0
        bf.Length = 0


        '自由指定出力科目Where句設定-----------------------------------------------------------
        If Not zaiGtMotocho.JiShiteiKamoku1 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku1.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku2 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku2.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku3 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku3.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku4 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku4.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku5 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku5.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku6 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku6.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku7 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku7.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku8 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku8.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku9 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku9.ToString)
            bf.Append(",")
        End If
        If Not zaiGtMotocho.JiShiteiKamoku10 = 0 Then
            bf.Append(zaiGtMotocho.JiShiteiKamoku10.ToString)
            bf.Append(",")
        End If

        ' The trailing comma is removed before wrapping. "101,205," becomes "KamokuCode
        ' In(101,205) " when OutPutKamoku is 2, or "KamokuCode Not In(101,205) " for 0 and 1,
        ' which excludes those codes from the full or ranged list.
        If Not bf.Length = 0 Then
            bf.Remove(bf.Length - 1, 1)
            'OutPutKamokuの条件設定
            '０:全科目、１:範囲指定、２：自由指定
            'bfの”,”除去後の文字数が”0”でないときのみ判断される
            '”0”のときは、”１:範囲指定” と同じ処理になる
            If zaiGtMotocho.OutPutKamoku = 0 OrElse zaiGtMotocho.OutPutKamoku = 1 Then
                bf.Insert(0, "KamokuCode Not In(")
                bf.Append(") ")
            ElseIf zaiGtMotocho.OutPutKamoku = 2 Then
                bf.Insert(0, "KamokuCode In(")
                bf.Append(") ")
            End If
        End If
        '---------------------------------------------------------------------------------------

        sbSql.Append("ShiyoKbn = 1 AND ")
        sbSql.Append("HojoShiyoKbn = 1 ")

        If zaiGtMotocho.OutPutKamoku = 1 Then
            ' The range compares the text column KamokuCodeChar, so both bounds are padded with
            ' trailing spaces to four characters. For example, From 100 and To 199 give "('100 '
            ' <= KamokuCodeChar AND KamokuCodeChar <= '199 ')", compared in string order, not by
            ' number.
            sbSql.Append(" AND ('")
            sbSql.Append(CType(zaiGtMotocho.JiKamokuCodeFrom.ToString, String).PadRight(4))
            sbSql.Append("' <= KamokuCodeChar")
            sbSql.Append(" AND KamokuCodeChar <= '")
            sbSql.Append(CType(zaiGtMotocho.JiKamokuCodeTo.ToString, String).PadRight(4))
            sbSql.Append("')")
        End If
        If Not bf.Length = 0 Then
            sbSql.Append(" AND ")
            sbSql.Append(bf.ToString)
        End If

        ' Matching accounts come back sorted by KamokuCodeChar, which sets the order in which
        ' accounts appear in the output.
        aryDr = kanjoKamokuData.M_ZaiKanjoKamoku.Select(sbSql.ToString(), "KamokuCodeChar")

        zaiGtMotoZandakaData = New ZaiGtMotoZandakaData

        ' A single row-data object is reused for every row. Each write sets all of its fields
        ' first, so no value carries over from one row into the next.
        zaiGtMotoHojoGokeiData = New ZaiGtMotoHojoGokeiLogicOutData

        For Each zaikanjoKamoku In aryDr

            If flgHojoGokei Then
                'データがある状態なら処理を抜ける
                Exit For
            End If

            '補助科目データ設定
            '前月繰越データ設定
            '日付から数字への変換関数を用いて、とる。
            tuki = zaiGtMotochoLogicData.TsukisuuFrom
            page = 1
            gyo = 1
            getsu = 1

            wTukisu = tuki  '月

            hojoCodeWhere.Length = 0
            hojoCodeWhere.Append("KamokuNaibuID = ")
            hojoCodeWhere.Append(zaikanjoKamoku.KamokuNaibuID)

            ' Sub-accounts of this account in HojoCode order, fetched once and reused for every
            ' month. The HojoNaibuID 0 entry, if present, carries the account total.
            aryHojoDr = hojoKamokuData.M_ZaiHojoKamoku.Select(hojoCodeWhere.ToString, "HojoCode")
            ' Runs once per month index from TsukisuuFrom to TsukisuuTo inclusive; when both
            ' lookups fell back to 0 it still runs once, for index 0.
            Do While wTukisu <= zaiGtMotochoLogicData.TsukisuuTo
                ' Exit For here leaves the enclosing account loop, not just the month loop, so no
                ' further months or accounts are processed once the flag is set.
                If flgHojoGokei Then
                    'データがある状態なら処理を抜ける
                    Exit For
                End If
                ' The month's running debit, credit and balance totals live on
                ' zaiGtMotochoLogicData and restart at zero each month; the sub-account rows and
                ' the account-total row add to them.
                zaiGtMotochoLogicData.TougetsuKariHasseiGoukei = 0
                zaiGtMotochoLogicData.TougetsuKashiHasseiGoukei = 0
                zaiGtMotochoLogicData.TougetsuZandaka = 0
                flgHojo = False '補助科目あるなしフラグ
                dateDitto = False
                tougetsuDitto = False
                ' Kind 1 with flag "0" against the account balance table yields the balance
                ' brought into this month, ZenkiZengetsuZandaka, which drives the carry-forward
                ' row.
                zaiGtMotoZandakaData = Me.GetMotoZandaka(userContext, zaiGtMotochoLogicData, wTukisu, 1, "0", zaikanjoKamoku.KamokuNaibuID, 0, 0, kamokuZandaka.C_ZaiKamokuZandaka)

                ' B/S accounts use the prior-period caption in month 1 and the prior-month caption
                ' later; when wTukisu is below 1 neither is assigned and strTekiyo keeps its
                ' previous value. P/L accounts have the brought-forward balance forced to 0 in
                ' month 1, so no carry row is written for them then.
                If zaikanjoKamoku.BSPLKbn.Equals("B") Then
                    'B/S科目 -- 繰越科目あり
                    'Ｂ／Ｓ科目は貸借逆転合算されていない為、ボックスのソート“Sort11”の選択によっては
                    '前月(期)繰越が貸・借どちらでも表示可能である。
                    If wTukisu.Equals(1) Then
                        strTekiyo = TekiyoZenkiKurikoshi
                    ElseIf 1 < wTukisu Then
                        strTekiyo = TekiyoZengetsuKurikoshi
                    End If

                ElseIf zaikanjoKamoku.BSPLKbn.Equals("P") Then
                    'P/L科目 -- 繰越科目なし 前月(期)繰越無し

                    If wTukisu = 1 Then
                        'P/L科目の前期繰越はない（貸借逆転をした場合、データとして前期繰越は表示されるが、
                        '印字するときは前期繰越の印字は行わない）
                        '貸金額に金額が入る。借金額が0。
                        zaiGtMotoZandakaData.ZenkiZengetsuZandaka = 0
                    Else
                        strTekiyo = TekiyoZengetsuKurikoshi
                    End If
                End If

                ' Reset so the carry row's Zandaka never reuses last month's value; either branch
                ' below replaces it with the signed balance.
                kurikoshiZandaka = 0

                '前月(期)繰越(貸)
                If zaiGtMotoZandakaData.ZenkiZengetsuZandaka > 0 AndAlso zaikanjoKamoku.KariKashiKbn.Equals("0") _
                    OrElse zaiGtMotoZandakaData.ZenkiZengetsuZandaka < 0 AndAlso zaikanjoKamoku.KariKashiKbn.Equals("1") Then
                    ' The absolute balance goes to sd (KariKingaku) when a positive balance meets
                    ' KariKashiKbn "0" or a negative one meets "1", and to sk (KashiKingaku) in
                    ' the opposite cases; the signed balance is kept for Zandaka. For example,
                    ' KariKashiKbn "1" with -5000 gives KariKingaku 5000, KashiKingaku DBNull and
                    ' Zandaka -5000.
                    sd = System.Math.Abs(zaiGtMotoZandakaData.ZenkiZengetsuZandaka)
                    sk = System.DBNull.Value
                    'SP 12.09.14
                    kurikoshiZandaka = zaiGtMotoZandakaData.ZenkiZengetsuZandaka
                ElseIf zaiGtMotoZandakaData.ZenkiZengetsuZandaka < 0 AndAlso zaikanjoKamoku.KariKashiKbn.Equals("0") _
                OrElse zaiGtMotoZandakaData.ZenkiZengetsuZandaka > 0 AndAlso zaikanjoKamoku.KariKashiKbn.Equals("1") Then
                    '前月(期)繰越(借)
                    sd = System.DBNull.Value
                    sk = System.Math.Abs(zaiGtMotoZandakaData.ZenkiZengetsuZandaka)
                    'SP 12.09.14
                    kurikoshiZandaka = zaiGtMotoZandakaData.ZenkiZengetsuZandaka
                End If

                '金額データに値を挿入
                If Not zaiGtMotoZandakaData.ZenkiZengetsuZandaka = 0 Then
                    '繰り越し行を作成
                    zaiGtMotoHojoGokeiData.Syubetsu = 1
                    ' A zero brought-forward balance writes no carry row; when one is written it
                    ' takes a line and marks the month as having output.
                    zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                    zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                    zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                    zaiGtMotoHojoGokeiData.HojoNameTekiyo = strTekiyo
                    zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                    zaiGtMotoHojoGokeiData.KariKingaku = sd
                    zaiGtMotoHojoGokeiData.KashiKingaku = sk
                    zaiGtMotoHojoGokeiData.Zandaka = kurikoshiZandaka
                    zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                    zaiGtMotoHojoGokeiData.Page = page
                    zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                    hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                    gyo = gyo + 1 '不具合対応 修正995
                    tougetsuDitto = True

                End If

                '用紙分の行数が１月分の行数より多いときはデータの最後に繰り越しの（ページ）を挿入
                If pageGyosu < gyo Then
                    zaiGtMotoHojoGokeiData.Syubetsu = 71
                    zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                    zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                    zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                    zaiGtMotoHojoGokeiData.HojoNameTekiyo = ""
                    zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                    zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                    zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                    zaiGtMotoHojoGokeiData.Zandaka = DBNull.Value
                    zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                    zaiGtMotoHojoGokeiData.Page = page
                    zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                    hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                    gyo = 1
                    page = page + 1
                    dateDitto = False
                End If

                ' Each sub-account is fetched with kind 2 from the sub-account balance table. The
                ' HojoNaibuID 0 entry is only remembered for the account-total row; every other
                ' entry is added to the month totals and written as its own row.
                For Each zaihojoKamoku In aryHojoDr
                    '補助科目データあり

                    If dataFlg Then
                        ' In dataFlg mode the caller only needs to know whether any row exists, so
                        ' the first row in C_ZaiMotoHojoGokei stops the search. The rest of the
                        ' current month still runs, and the flag then ends the loops at the next
                        ' month or account check.
                        If 0 < hojoGokeiData.C_ZaiMotoHojoGokei.Count Then
                            'データがある状態なら処理を抜けて、次の科目を探しに行く
                            flgHojoGokei = True
                            Exit For
                        End If
                    End If

                    zaiGtMotoZandakaData = Me.GetMotoZandaka(userContext, zaiGtMotochoLogicData, wTukisu, 2, "0", zaihojoKamoku.KamokuNaibuID, zaihojoKamoku.HojoNaibuID, 0, hojoZandaka.C_ZaiKamokuZandaka)
                    If zaihojoKamoku.HojoNaibuID.Equals(0) Then
                        '科目合計
                        zenkiZengetsuZandaka = zaiGtMotoZandakaData.ZenkiZengetsuZandaka
                        kariKin = zaiGtMotoZandakaData.KariHassei
                        kashiKin = zaiGtMotoZandakaData.KashiHassei
                        zandaka = zaiGtMotoZandakaData.Zandaka
                        ' flgHojo records that the account total was found this month, which makes
                        ' kariKin, kashiKin, zandaka and zenkiZengetsuZandaka current for the
                        ' account-total row.
                        flgHojo = True
                    End If

                    If Not zaihojoKamoku.HojoNaibuID = 0 Then
                        '科目合計ではない（要するに、科目合計の補助科目と、その他の補助科目がある場合
                        '科目合計は出してほしくない指定のとき）
                        zaiGtMotochoLogicData.TougetsuKariHasseiGoukei = zaiGtMotochoLogicData.TougetsuKariHasseiGoukei + zaiGtMotoZandakaData.KariHassei
                        zaiGtMotochoLogicData.TougetsuKashiHasseiGoukei = zaiGtMotochoLogicData.TougetsuKashiHasseiGoukei + zaiGtMotoZandakaData.KashiHassei
                        zaiGtMotochoLogicData.TougetsuZandaka = zaiGtMotochoLogicData.TougetsuZandaka + zaiGtMotoZandakaData.Zandaka
                        zaiGtMotoHojoGokeiData.Syubetsu = 10
                        zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                        zaiGtMotoHojoGokeiData.KamokuNaibuID = zaihojoKamoku.KamokuNaibuID
                        zaiGtMotoHojoGokeiData.HojoNaibuID = zaihojoKamoku.HojoNaibuID
                        zaiGtMotoHojoGokeiData.HojoNameTekiyo = ""
                        zaiGtMotoHojoGokeiData.Zenzan = zaiGtMotoZandakaData.ZenkiZengetsuZandaka
                        ' Zero amounts are written as DBNull.Value so the cell is left blank
                        ' rather than holding 0; the same rule applies to the amount cells of the
                        ' account-total, month-total and cumulative rows.
                        If Not zaiGtMotoZandakaData.KariHassei = 0 Then
                            zaiGtMotoHojoGokeiData.KariKingaku = zaiGtMotoZandakaData.KariHassei
                        Else
                            zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                        End If
                        If Not zaiGtMotoZandakaData.KashiHassei = 0 Then
                            zaiGtMotoHojoGokeiData.KashiKingaku = zaiGtMotoZandakaData.KashiHassei
                        Else
                            zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                        End If
                        zaiGtMotoHojoGokeiData.Zandaka = zaiGtMotoZandakaData.Zandaka
                        zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                        zaiGtMotoHojoGokeiData.Page = page
                        zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                        hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                        ' After the first detail row, later rows on the same page carry
                        ' DateDittoFlg True until a page break clears it.
                        dateDitto = True
                        '用紙分の行数が貸借反転行挿入前行数より多いときはデータの最後に繰り越しの（ページ）を挿入
                        gyo = gyo + 1
                        tougetsuDitto = True

                        ' The same overflow rule as after the carry row, checked after each
                        ' sub-account row, so one month's rows can span several pages.
                        If pageGyosu < gyo Then
                            zaiGtMotoHojoGokeiData.Syubetsu = 71
                            zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                            zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                            zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                            zaiGtMotoHojoGokeiData.HojoNameTekiyo = ""
                            zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                            zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                            zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                            zaiGtMotoHojoGokeiData.Zandaka = DBNull.Value
                            zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                            zaiGtMotoHojoGokeiData.Page = page
                            zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                            hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                            gyo = 1
                            page = page + 1
                            dateDitto = False
                        End If
                    End If
                Next

                ''貸借反転行のデータ挿入は、COの設定がある場合はそのデータに、
                ''それ以外はデータが１件以上あるときのみ
                ''対象月のデータがある場合
                If flgHojo Then
                    '科目合計が試算表に該当する場合
                    If Not (zenkiZengetsuZandaka = 0 AndAlso _
                        zandaka = 0 AndAlso _
                        kariKin = 0 AndAlso _
                        kashiKin = 0 AndAlso zaikanjoKamoku.SpaceHojoShiyoKbn = False) Then
                        '当期残高調整行データ追加
                        zaiGtMotochoLogicData.TougetsuKariHasseiGoukei = zaiGtMotochoLogicData.TougetsuKariHasseiGoukei + kariKin
                        ' The account-total row is skipped only when all four figures are 0 and
                        ' SpaceHojoShiyoKbn is False. Otherwise its amounts join the month totals,
                        ' so with SpaceHojoShiyoKbn True a zero total row is still written. It
                        ' follows its sub-account rows and gets the same overflow check.
                        zaiGtMotochoLogicData.TougetsuKashiHasseiGoukei = zaiGtMotochoLogicData.TougetsuKashiHasseiGoukei + kashiKin
                        zaiGtMotochoLogicData.TougetsuZandaka = zaiGtMotochoLogicData.TougetsuZandaka + zandaka

                        zaiGtMotoHojoGokeiData.Syubetsu = 18
                        zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                        zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                        zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                        zaiGtMotoHojoGokeiData.HojoNameTekiyo = ""
                        zaiGtMotoHojoGokeiData.Zenzan = zenkiZengetsuZandaka
                        If Not kariKin = 0 Then
                            zaiGtMotoHojoGokeiData.KariKingaku = kariKin
                        Else
                            zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                        End If
                        If Not kashiKin = 0 Then
                            zaiGtMotoHojoGokeiData.KashiKingaku = kashiKin
                        Else
                            zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                        End If
                        zaiGtMotoHojoGokeiData.Zandaka = zandaka
                        zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                        zaiGtMotoHojoGokeiData.Page = page
                        zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                        hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                        dateDitto = True
                        gyo = gyo + 1
                        tougetsuDitto = True

                        '用紙分の行数が貸借反転行挿入前行数より多いときはデータの最後に繰り越しの（ページ）を挿入
                        If pageGyosu < gyo Then
                            zaiGtMotoHojoGokeiData.Syubetsu = 71
                            zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                            zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                            zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                            zaiGtMotoHojoGokeiData.HojoNameTekiyo = ""
                            zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                            zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                            zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                            zaiGtMotoHojoGokeiData.Zandaka = DBNull.Value
                            zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                            zaiGtMotoHojoGokeiData.Page = page
                            zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                            hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                            gyo = 1
                            page = page + 1
                            dateDitto = False
                        End If
                    End If
                End If

                '"月計データの追加---------------------------
                If tougetsuDitto Then
                    'Sortの選択により、該当月のデータがないときは追加しない
                    '繰り越しのみ等）

                    If pageGyosu <= gyo Then
                        ' Before the total rows the break test is pageGyosu <= gyo rather than <,
                        ' so a page whose last line has been reached is broken before the month
                        ' totals start.
                        zaiGtMotoHojoGokeiData.Syubetsu = 71
                        zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                        zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                        zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                        zaiGtMotoHojoGokeiData.HojoNameTekiyo = ""
                        zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                        zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                        zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                        zaiGtMotoHojoGokeiData.Zandaka = DBNull.Value
                        zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                        zaiGtMotoHojoGokeiData.Page = page
                        zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                        hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                        gyo = 1
                        page = page + 1
                        dateDitto = False
                    End If

                    'SP 121128
                    If wTukisu = KessanTsuki Then
                        ' To label the month total, the index is turned back into a calendar month
                        ' through the month table. When wTukisu equals KessanTsuki, the Tsukisu 12
                        ' row is used instead of the index itself, and with no matching valid row
                        ' getsu is 0.
                        hojoCodeWhere.Length = 0
                        hojoCodeWhere.AppendFormat("KiKbn = {0} AND Tsukisu = 12 AND YukoKbn = 1", zaiGtMotochoLogicData.KiKbn)
                    Else
                        hojoCodeWhere.Length = 0
                        hojoCodeWhere.AppendFormat("KiKbn = {0}", zaiGtMotochoLogicData.KiKbn)
                        hojoCodeWhere.AppendFormat(" AND Tsukisu = {0} AND YukoKbn = 1", wTukisu)
                    End If

                    aryDr = zaiGtMotochoLogicData.CZaiTsukisu.C_ZaiTsukisu.Select(hojoCodeWhere.ToString)

                    If Not aryDr.Length = 0 Then
                        getsu = DirectCast(aryDr(0), CZaiTsukisuData.C_ZaiTsukisuRow).Tsuki
                    Else
                        getsu = 0
                    End If

                    aryDr = Nothing

                    ' The month number is right-aligned to two characters after a fixed run of
                    ' spaces, so month 3 ends in " 3 月 計" and month 12 in "12 月 計".
                    strTekiyo = "　　　　　　　 " & (getsu).ToString.PadLeft(2) & " 月 計"

                    ' The month-total row shows the summed sub-account and account-total amounts,
                    ' with a blank balance.
                    zaiGtMotoHojoGokeiData.Syubetsu = 20
                    zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                    zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                    zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                    zaiGtMotoHojoGokeiData.HojoNameTekiyo = strTekiyo
                    zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                    If Not zaiGtMotochoLogicData.TougetsuKariHasseiGoukei = 0 Then
                        zaiGtMotoHojoGokeiData.KariKingaku = zaiGtMotochoLogicData.TougetsuKariHasseiGoukei
                    Else
                        zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                    End If
                    If Not zaiGtMotochoLogicData.TougetsuKashiHasseiGoukei = 0 Then
                        zaiGtMotoHojoGokeiData.KashiKingaku = zaiGtMotochoLogicData.TougetsuKashiHasseiGoukei
                    Else
                        zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                    End If
                    zaiGtMotoHojoGokeiData.Zandaka = DBNull.Value
                    zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                    zaiGtMotoHojoGokeiData.Page = page
                    zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                    hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                    gyo = gyo + 1

                    '月計残高取得（比較し″*″をつけるため）
                    'SP 981　科目合計DB追加　科目合計のみのとき残高比較して*ついてしまう　更新 12.08.01
                    zaiGtMotoZandakaData = Me.GetMotoZandaka(userContext, zaiGtMotochoLogicData, wTukisu, 1, "1", _
                            zaikanjoKamoku.KamokuNaibuID, 0, 0, kamokuZandaka.C_ZaiKamokuZandaka)

                    ' The cumulative figures come from a kind 1 lookup with flag "1" on the
                    ' account balance table. When that balance differs from the month's summed
                    ' TougetsuZandaka the cumulative row is marked "*"; for example, a looked-up
                    ' 12000 against a summed 11500 gives "*".
                    If zaiGtMotoZandakaData.Zandaka = zaiGtMotochoLogicData.TougetsuZandaka Then
                        strAnMatchKbn = ""
                    Else
                        strAnMatchKbn = "*"
                    End If

                    ' The cumulative row uses the looked-up debit and credit amounts, with zero
                    ' amounts again left blank.
                    zaiGtMotoHojoGokeiData.Syubetsu = 30
                    zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                    zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                    zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                    zaiGtMotoHojoGokeiData.HojoNameTekiyo = TekiyoRuikei
                    zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                    If Not zaiGtMotoZandakaData.KariHassei = 0 Then
                        zaiGtMotoHojoGokeiData.KariKingaku = zaiGtMotoZandakaData.KariHassei
                    Else
                        zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                    End If
                    If Not zaiGtMotoZandakaData.KashiHassei = 0 Then
                        zaiGtMotoHojoGokeiData.KashiKingaku = zaiGtMotoZandakaData.KashiHassei
                    Else
                        zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                    End If
                    zaiGtMotoHojoGokeiData.Zandaka = zaiGtMotoZandakaData.Zandaka
                    zaiGtMotoHojoGokeiData.AnMatchKbn = strAnMatchKbn
                    zaiGtMotoHojoGokeiData.Page = page
                    zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                    hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)
                    gyo = gyo + 1

                    ' getsuCnt is 71 when pages change monthly, when fewer than four lines would
                    ' remain (gyo above pageGyosu - 4), or in the last month; otherwise it is 60.
                    ' For example, pageGyosu 30 and gyo 27 give 71 because 26 < 27.
                    Dim getsuCnt As Integer
                    If zaiGtMotochoLogicData.MotoChangePageMonthlyKbn = True Then '月ごとにページを改める
                        getsuCnt = 71       '改行・改ページ・改頁
                    Else
                        If pageGyosu - 4 < gyo Then
                            getsuCnt = 71   '改行・改ページ・改頁
                        ElseIf wTukisu = zaiGtMotochoLogicData.TsukisuuTo Then
                            getsuCnt = 71   '改行・改ページ・改頁
                        Else
                            getsuCnt = 60       '改行するのみ
                        End If
                    End If

                    ' The closing row takes getsuCnt as its Syubetsu, so the value chosen above
                    ' both marks the row and decides the counter update below.
                    zaiGtMotoHojoGokeiData.Syubetsu = getsuCnt
                    zaiGtMotoHojoGokeiData.Tsukisuu = wTukisu
                    zaiGtMotoHojoGokeiData.KamokuNaibuID = zaikanjoKamoku.KamokuNaibuID
                    zaiGtMotoHojoGokeiData.HojoNaibuID = 0
                    zaiGtMotoHojoGokeiData.HojoNameTekiyo = ""
                    zaiGtMotoHojoGokeiData.Zenzan = DBNull.Value
                    zaiGtMotoHojoGokeiData.KariKingaku = DBNull.Value
                    zaiGtMotoHojoGokeiData.KashiKingaku = DBNull.Value
                    zaiGtMotoHojoGokeiData.Zandaka = DBNull.Value
                    zaiGtMotoHojoGokeiData.AnMatchKbn = ""
                    zaiGtMotoHojoGokeiData.Page = page
                    zaiGtMotoHojoGokeiData.DateDittoFlg = dateDitto
                    hojoGokeiData = Me.HojoGokeiMeisaiDataOutput(userContext, zaiGtMotoHojoGokeiData, zaiGtMotochoLogicData, zaiGtMotocho, hojoGokeiData)

                    ' After a 71 row with monthly page changes, page restarts at 1 when
                    ' MotoPageRenbanKbn is "1" and advances when it is "0", with gyo back at 1;
                    ' for any other value neither counter changes. Without monthly page changes
                    ' page advances and gyo restarts. After a 60 row only gyo moves on by one.
                    If getsuCnt = 71 Then
                        If zaiGtMotochoLogicData.MotoChangePageMonthlyKbn = True Then   '月ごとにページを改める
                            If zaiGtMotochoLogicData.MotoPageRenbanKbn.Equals("1") Then 'ページ01指定
                                page = 1
                                gyo = 1
                            ElseIf zaiGtMotochoLogicData.MotoPageRenbanKbn.Equals("0") Then 'ページ連番指定
                                page = page + 1
                                gyo = 1
                            End If
                        Else
                            page = page + 1 'ページ数
                            gyo = 1 '行数
                        End If
                    Else
                        gyo = gyo + 1   '行数
                    End If      'getsuCnt = 71
                End If

                ' Advancing the index here is what ends the month loop; a month with no output
                ' skips the total block but still advances.
                wTukisu = wTukisu + 1
            Loop

        Next

        ' The working data are released. hojoGokeiData holds the rows written, can stop early in
        ' dataFlg mode, and has no rows when no account matched the filter.
        zaiGtMotoZandakaData = Nothing
        zaiGtMotochoLogicData = Nothing

        Return hojoGokeiData

    End Function   'of Private Function CreateHojoGokeiList


End Class   'of Partial Public Class ZaiGtMotochoLogic
