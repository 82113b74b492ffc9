' Builds and runs one SQL batch that turns a single month's balances into ordered report rows, and
' a second query that totals journal voucher amounts. ShisanhyoSelect reads company settings into
' variables and loads the month's balances into @Zandaka. It joins them to report order rows in
' #tmp, adds fixed, cost split and tax rows, then adjusts signs and amounts. It appends unlisted
' accounts and returns only the non-empty rows. Both methods run on the caller's connection and
' transaction when one is passed, and otherwise on the base class's own.
Imports Jalnorex.Ixvorio.Framework.DataAccess

Public Class ZaiSwShisanhyoKanjoShukeiDac
    Inherits DacBase

#Region "資産表（勘定集計）取得処理"

    ''' <summary>
    ''' 資産表（勘定集計）を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>資産表（勘定集計）データ</returns>
    ''' <remarks></remarks>
    Public Function ShisanhyoSelect(ByVal userContext As Framework.Data.UserContextData _
            , ByVal KiKbn As String _
            , ByVal KessanUmuKbn As String _
            , ByVal Tsukisu As Integer _
            , Optional ByVal con As SqlClient.SqlConnection = Nothing _
            , Optional ByVal trans As SqlClient.SqlTransaction = Nothing _
            , Optional ByVal DataVersion As Integer = 0) As DataSet

        ' The parameter values are added only after the whole text is built; every @name used in
        ' the batch must match one of the five names added below.
        Dim params As New ParameterCollection
        Dim sql As New Text.StringBuilder

        ' A SELECT that assigns to a variable assigns nothing when no row matches, so each setting
        ' stays NULL. A NULL @HojinKojinKbn selects 'ShotokuKingakuPL' in the CASE below and skips
        ' the tax row. A NULL @GyoshuKbn makes the test against '1' unknown, so the cost split
        ' rows are skipped.
        sql.Append("DECLARE @HojinKojinKbn    bit ")

        sql.Append("DECLARE @GyoshuKbn        char(1) ")

        sql.Append("DECLARE @TokiJunsoneki    varchar(14) ")
        sql.Append("DECLARE @UriageGenka      varchar(14) ")
        sql.Append("DECLARE @SeizoGenka       varchar(14) ")

        sql.Append("SELECT @HojinKojinKbn = HojinKojinKbn ")
        sql.Append("  FROM M_CmmKomonsakiInfo ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND NaibuID = @NaibuID ")

        sql.Append("SELECT @GyoshuKbn = GyoshuKbn ")
        sql.Append("  FROM M_ZaiBasicInfo ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND NaibuID = @NaibuID ")

        ' Chooses which YosoKbn marks the net income row: 'TokiJunsoneki' when @HojinKojinKbn is
        ' 0, 'ShotokuKingakuPL' for any other value.
        sql.Append("SELECT @TokiJunsoneki = YosoKbn ")
        sql.Append("  FROM M_ZaiYosoShikibetsu ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND KamokuKbn = '1' ")
        sql.Append("   AND YosoShikibetsuID = CASE @HojinKojinKbn WHEN 0 THEN 'TokiJunsoneki' ELSE 'ShotokuKingakuPL' END ")

        ' When @GyoshuKbn is '2' the cost of sales row is looked up under 'UriageGenkaKei' instead
        ' of 'UriageGenka'; the same switch is repeated in the flag update below.
        sql.Append("SELECT @UriageGenka = YosoKbn ")
        sql.Append("  FROM M_ZaiYosoShikibetsu ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND KamokuKbn = '1' ")
        sql.Append("   AND YosoShikibetsuID = CASE @GyoshuKbn WHEN '2' THEN 'UriageGenkaKei' ELSE 'UriageGenka' END ")

        sql.Append("SELECT @SeizoGenka = YosoKbn ")
        sql.Append("  FROM M_ZaiYosoShikibetsu ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND KamokuKbn = '1' ")
        sql.Append("   AND YosoShikibetsuID = 'TokiSeizoGenka' ")

        ' The primary key allows one balance per (KamokuKbn, GokeiNaibuID). If the function
        ' returned two rows for the same pair in the chosen month, the INSERT would fail and the
        ' whole batch with it.
        sql.Append("DECLARE @Zandaka TABLE ")
        sql.Append("( ")
        sql.Append("      KamokuKbn            char(1) ")
        sql.Append("    , GokeiNaibuID        int ")
        sql.Append("    , YosoKbn            char(14) ")
        sql.Append("    , TotalSeifuKbn        int ")
        sql.Append("    , ZengetsuZandaka    decimal(19,0) ")
        sql.Append("    , KariHassei        decimal(19,0) ")
        sql.Append("    , KashiHassei        decimal(19,0) ")
        sql.Append("    , Zandaka            decimal(19,0) ")
        sql.Append("    PRIMARY KEY ")
        sql.Append("    ( ")
        sql.Append("          KamokuKbn ASC ")
        sql.Append("        , GokeiNaibuID ASC ")
        sql.Append("    ) ")
        sql.Append(") ")

        ' The function returns rows for several months; only the row whose Tsukisu equals the
        ' argument is kept for each account.
        sql.Append("INSERT INTO @Zandaka ")
        sql.Append("    SELECT KamokuKbn, GokeiNaibuID, YosoKbn, TotalSeifuKbn ")
        sql.Append("         , ZengetsuZandaka, KariHassei, KashiHassei, Zandaka ")
        sql.Append("      FROM UF_ZaiFwGetGokeiKamokuZandakaInfoSeiki(@JimushoID,@NaibuID,@KiKbn,@KessanUmuKbn,1) ")
        sql.Append("     WHERE Tsukisu = @Tsukisu ")

        ' Only report order rows of ChohyoNumber 1 that have a matching balance become rows,
        ' because this is an inner join. HyoKbn '4' is reported as '3', and every joined row gets
        ' RenbanSub 1.
        sql.Append("SELECT ")
        sql.Append("       CASE CHO.HyoKbn ")
        sql.Append("           WHEN '4' THEN '3' ")
        sql.Append("           ELSE CHO.HyoKbn ")
        sql.Append("       END AS HyoKbn ")
        sql.Append("     , CHO.GyoRenban AS Renban, 1 AS RenbanSub, CHO.InyoKamokuKbn AS KamokuKbn, CHO.InyoKamokuNaibuID AS KamokuNaibuID ")
        sql.Append("     , 1 AS ShisanhyoHyojiKbn, 0 AS KanjoGokeiHyojiKbn, ISNULL(CHO.KamokuCodeChar,'') AS KamokuCode ")
        sql.Append("     , CASE CHO.NameKakkoKbn ")
        sql.Append("           WHEN '1' THEN '【' ")
        sql.Append("           WHEN '2' THEN '〔' ")
        sql.Append("           WHEN '3' THEN '（' ")
        sql.Append("           ELSE '' ")
        sql.Append("       END AS KamokuHyojiNameKakkoL ")
        ' With NameKbn '1' the label depends on the sign of the month-end balance; for example,
        ' Zandaka -500 takes ShiteiHyojiNameM and 0 takes ShiteiHyojiNameP.
        sql.Append("     , CASE CHO.NameKbn ")
        sql.Append("           WHEN '0' THEN ")
        sql.Append("               CASE CHO.InyoKamokuKbn ")
        sql.Append("                   WHEN '0' THEN CHO.KamokuHyojiName ")
        sql.Append("                   WHEN '1' THEN CHO.GokeiHyojiName ")
        sql.Append("                   ELSE '' ")
        sql.Append("               END ")
        sql.Append("           WHEN '1' THEN ")
        sql.Append("               CASE WHEN ZAN.Zandaka >= 0 ")
        sql.Append("                   THEN CHO.ShiteiHyojiNameP ")
        sql.Append("                   ELSE CHO.ShiteiHyojiNameM ")
        sql.Append("               END ")
        sql.Append("           ELSE '' ")
        sql.Append("       END AS KamokuHyojiName ")
        sql.Append("     , CASE CHO.NameKakkoKbn ")
        sql.Append("           WHEN '1' THEN '】' ")
        sql.Append("           WHEN '2' THEN '〕' ")
        sql.Append("           WHEN '3' THEN '）' ")
        sql.Append("           ELSE '' ")
        sql.Append("       END AS KamokuHyojiNameKakkoR ")
        sql.Append("     , ZAN.ZengetsuZandaka ")
        ' HasseiHyogenKbn '2' and '3' net the two sides and clamp the smaller side to zero; other
        ' values pass both through. For Kari 300 and Kashi 100, '2' gives Kari 0 and Kashi 200,
        ' while '3' gives Kari 200 and Kashi 0.
        sql.Append("     , CASE CHO.HasseiHyogenKbn ")
        sql.Append("           WHEN '2' THEN ")
        sql.Append("               CASE WHEN (ZAN.KashiHassei - ZAN.KariHassei) < 0 ")
        sql.Append("                    THEN  0 ")
        sql.Append("                    ELSE  ZAN.KashiHassei - ZAN.KariHassei ")
        sql.Append("               END ")
        sql.Append("           WHEN '3' THEN ")
        sql.Append("               CASE WHEN (ZAN.KariHassei - ZAN.KashiHassei) < 0 ")
        sql.Append("                    THEN  0 ")
        sql.Append("                    ELSE  ZAN.KariHassei - ZAN.KashiHassei ")
        sql.Append("               END ")
        sql.Append("           ELSE ZAN.KariHassei ")
        sql.Append("       END AS KariHassei ")
        sql.Append("     , CASE CHO.HasseiHyogenKbn ")
        sql.Append("           WHEN '2' THEN ")
        sql.Append("               CASE WHEN (ZAN.KariHassei - ZAN.KashiHassei) < 0 ")
        sql.Append("                    THEN  0 ")
        sql.Append("                    ELSE  ZAN.KariHassei - ZAN.KashiHassei ")
        sql.Append("               END ")
        sql.Append("           WHEN '3' THEN ")
        sql.Append("               CASE WHEN (ZAN.KashiHassei - ZAN.KariHassei) < 0 ")
        sql.Append("                    THEN  0 ")
        sql.Append("                    ELSE  ZAN.KashiHassei - ZAN.KariHassei ")
        sql.Append("               END ")
        sql.Append("           ELSE ZAN.KashiHassei ")
        sql.Append("       END AS KashiHassei ")
        sql.Append("     , ZAN.Zandaka AS TogetsuZandaka ")
        sql.Append("     , ZAN.YosoKbn ")
        ' Any TotalSeifuKbn other than 1, including NULL, becomes 'M'; the sign flip below
        ' compares this with the report order's SeifuKbn.
        sql.Append("     , CASE ZAN.TotalSeifuKbn ")
        sql.Append("           WHEN 1 THEN 'P' ")
        sql.Append("           ELSE 'M' ")
        sql.Append("       END AS KamokuSeifuKbn ")
        sql.Append("     , CHO.SeifuKbn AS ChohyoOrderSeifuKbn, CHO.KasenKbn ")
        ' The raw occurrence amounts are kept before netting, because the net income step reads
        ' them later.
        sql.Append("     , ZAN.KariHassei AS KariHasseiSosaiMae, ZAN.KashiHassei AS KashiHasseiSosaiMae ")
        sql.Append("  INTO #tmp ")
        sql.Append("  FROM V_ZaiChohyoOrderEx AS CHO ")
        sql.Append("        INNER JOIN @Zandaka AS ZAN ON ")
        ' Forces a binary comparison, so the join works whatever collations the table variable and
        ' the view columns carry.
        sql.Append("                ZAN.KamokuKbn = CHO.InyoKamokuKbn COLLATE Japanese_Bin ")
        sql.Append("            AND ZAN.GokeiNaibuID = CHO.InyoKamokuNaibuID ")
        sql.Append(" WHERE CHO.JimushoID = @JimushoID ")
        sql.Append("   AND CHO.NaibuID = @NaibuID ")
        sql.Append("   AND CHO.ChohyoNumber = 1 ")

        ' Flags the total rows listed below with KanjoGokeiHyojiKbn 1; the final filter keeps
        ' flagged rows even when all their amounts are zero.
        sql.Append("UPDATE #tmp ")
        sql.Append("   SET KanjoGokeiHyojiKbn = '1' ")
        sql.Append("  FROM #tmp AS t0 ")
        sql.Append(" WHERE EXISTS(SELECT * ")
        sql.Append("                FROM M_ZaiYosoShikibetsu AS t1 ")
        sql.Append("               WHERE t1.JimushoID = @JimushoID ")
        sql.Append("                 AND t1.KamokuKbn = '1' ")
        sql.Append("                 AND t1.YosoShikibetsuID in('Shisan','Fusai','JunShisan','UriageSoSoneki','Hankanhi' ")
        sql.Append("                                           ,'EigyoSonneki','EigyogaiShueki','EigyogaiHiyo','KeijoSoneki' ")
        sql.Append("                                           ,'TokubetsuRieki','TokubetsuSonshitsu','ZeibikimaeTokiRieki','TokiJunsoneki' ")
        sql.Append("                                           ,CASE @GyoshuKbn WHEN '2' THEN 'JunUriageKei' ELSE 'JunUriage' END ")
        sql.Append("                                           ,CASE @GyoshuKbn WHEN '2' THEN 'UriageGenkaKei' ELSE 'UriageGenka' END ")
        sql.Append("                                           ) ")
        sql.Append("                 AND t1.YosoKbn = t0.YosoKbn COLLATE Japanese_Bin ")
        sql.Append("             ) ")

        ' 始めに仕入高行を事前に作成する
        sql.Append("INSERT INTO #tmp ")
        sql.Append("    ( HyoKbn, Renban, RenbanSub, KamokuKbn, KamokuNaibuID, ShisanhyoHyojiKbn, KanjoGokeiHyojiKbn, KamokuCode ")
        sql.Append("    , KamokuHyojiNameKakkoL, KamokuHyojiName, KamokuHyojiNameKakkoR ")
        sql.Append("    , ZengetsuZandaka, KariHassei, KashiHassei, TogetsuZandaka ")
        sql.Append("    , YosoKbn, KamokuSeifuKbn, ChohyoOrderSeifuKbn, KasenKbn, KariHasseiSosaiMae, KashiHasseiSosaiMae) ")
        sql.Append("    VALUES ")
        ' Fixed row with KamokuKbn '1', KasenKbn '2' and NULL amounts. Its flag of 1 keeps it
        ' through the final filter, and its empty ChohyoOrderSeifuKbn keeps it out of the sign
        ' flip.
        sql.Append("    ( '3',0,0,'1',0,1,1,'','','','',NULL,NULL,NULL,NULL,'','','','2',NULL,NULL) ")

        ' Runs only for a @GyoshuKbn other than '1' and when the cost of sales row exists. The two
        ' derived tables are cross joined, so no rows are added without a manufacturing cost row.
        ' For example, TogetsuZandaka 1000 and 600 gives RenbanSub 2 = 400 and RenbanSub 3 = 600,
        ' under the cost row's HyoKbn and Renban.
        sql.Append("IF @GyoshuKbn <> '1' ")
        sql.Append("    BEGIN ")
        sql.Append("    IF EXISTS(SELECT * FROM #tmp WHERE YosoKbn = @UriageGenka) ")
        sql.Append("        BEGIN ")
        sql.Append("        INSERT INTO #tmp ")
        sql.Append("            ( HyoKbn, Renban, RenbanSub, KamokuKbn, KamokuNaibuID, ShisanhyoHyojiKbn, KanjoGokeiHyojiKbn, KamokuCode ")
        sql.Append("            , KamokuHyojiNameKakkoL, KamokuHyojiName, KamokuHyojiNameKakkoR ")
        sql.Append("            , ZengetsuZandaka, KariHassei, KashiHassei, TogetsuZandaka ")
        sql.Append("            , YosoKbn, KamokuSeifuKbn, ChohyoOrderSeifuKbn, KasenKbn, KariHasseiSosaiMae, KashiHasseiSosaiMae) ")
        ' These rows take amounts after HasseiHyogenKbn netting. Their ChohyoOrderSeifuKbn is '',
        ' so the later sign flip leaves them unchanged even if their source rows are flipped.
        sql.Append("            SELECT t0.HyoKbn, t0.Renban, 2, '1', 0, 0, 1, '', '', '（うち仕入原価）', '' ")
        sql.Append("                 , t0.ZengetsuZandaka - t1.ZengetsuZandaka ")
        sql.Append("                 , t0.KariHassei - t1.KariHassei ")
        sql.Append("                 , t0.KashiHassei - t1.KashiHassei ")
        sql.Append("                 , t0.TogetsuZandaka - t1.TogetsuZandaka ")
        sql.Append("                 , '','','','1' ")
        sql.Append("                 , t0.KariHassei - t1.KariHassei ")
        sql.Append("                 , t0.KashiHassei - t1.KashiHassei ")
        sql.Append("              FROM ")
        sql.Append("                   (SELECT * FROM #tmp WHERE YosoKbn = @UriageGenka) AS t0 ")
        sql.Append("                 , (SELECT * FROM #tmp WHERE YosoKbn = @SeizoGenka) AS t1 ")
        sql.Append("            UNION ALL ")
        sql.Append("            SELECT t0.HyoKbn, t0.Renban, 3, '1', 0, 0, 1, '', '', '（うち製造原価）', '' ")
        sql.Append("                 , t1.ZengetsuZandaka ")
        sql.Append("                 , t1.KariHassei ")
        sql.Append("                 , t1.KashiHassei ")
        sql.Append("                 , t1.TogetsuZandaka ")
        sql.Append("                 , '','','','1' ")
        sql.Append("                 , t1.KariHassei ")
        sql.Append("                 , t1.KashiHassei ")
        sql.Append("              FROM ")
        sql.Append("                   (SELECT * FROM #tmp WHERE YosoKbn = @UriageGenka) AS t0 ")
        sql.Append("                 , (SELECT * FROM #tmp WHERE YosoKbn = @SeizoGenka) AS t1 ")
        sql.Append("        END ")
        sql.Append("    END ")

        ' 法人の場合、当期純利益の上に法人税等行を表示する
        sql.Append("IF @HojinKojinKbn = 0 ")
        sql.Append("    BEGIN ")
        ' Inserts the tax row at the net income row's HyoKbn and Renban, with RenbanSub 0 so it
        ' sorts before it. Its amounts are the raw @Zandaka values, without netting. If no balance
        ' matches 'Hojinzeitou', the cross join is empty and no row is added; the ISNULLs only
        ' cover NULL columns.
        sql.Append("    IF EXISTS(SELECT * FROM #tmp WHERE YosoKbn = @TokiJunsoneki) ")
        sql.Append("        BEGIN ")
        sql.Append("        INSERT INTO #tmp ")
        sql.Append("            ( HyoKbn, Renban, RenbanSub, KamokuKbn, KamokuNaibuID, ShisanhyoHyojiKbn, KanjoGokeiHyojiKbn, KamokuCode ")
        sql.Append("            , KamokuHyojiNameKakkoL, KamokuHyojiName, KamokuHyojiNameKakkoR ")
        sql.Append("            , ZengetsuZandaka, KariHassei, KashiHassei, TogetsuZandaka ")
        sql.Append("            , YosoKbn, KamokuSeifuKbn, ChohyoOrderSeifuKbn, KasenKbn, KariHasseiSosaiMae, KashiHasseiSosaiMae) ")
        sql.Append("            SELECT t2.HyoKbn, t2.Renban, 0, '1', 0, 0, 1, '', '', '法人税等', '' ")
        sql.Append("                 , ISNULL(t1.ZengetsuZandaka,0), ISNULL(t1.KariHassei,0), ISNULL(t1.KashiHassei,0), ISNULL(t1.Zandaka,0) ")
        sql.Append("                 , '', '', '', '1', ISNULL(t1.KariHassei,0), ISNULL(t1.KashiHassei,0) ")
        sql.Append("              FROM ")
        sql.Append("                   (SELECT t11.ZengetsuZandaka, t11.KariHassei, t11.KashiHassei, t11.Zandaka ")
        sql.Append("                      FROM @Zandaka AS t11 ")
        sql.Append("                     WHERE YosoKbn = (SELECT YosoKbn COLLATE Japanese_Bin ")
        sql.Append("                                        FROM M_ZaiYosoShikibetsu AS t12 ")
        sql.Append("                                       WHERE t12.JimushoID = @JimushoID ")
        sql.Append("                                         AND t12.KamokuKbn = '1' ")
        sql.Append("                                         AND t12.YosoShikibetsuID = 'Hojinzeitou' ")
        ' 一般流動地方税等対応-STR-
        sql.Append("                                     ) ")
        sql.Append("                   ) AS t1 ")
        sql.Append("                 , (SELECT HyoKbn, Renban FROM #tmp WHERE YosoKbn = @TokiJunsoneki) AS t2 ")
        ' 一般流動地方税等対応-END-
        sql.Append("        END ")
        sql.Append("    END ")

        ' Negates opening and closing balances, but not occurrences. Account rows are negated when
        ' their own sign class differs from the report's, and total rows when the report marks
        ' them 'M'. For example, 200 becomes -200; NULL amounts stay NULL.
        sql.Append("UPDATE #tmp ")
        sql.Append("   SET ZengetsuZandaka = ZengetsuZandaka * -1 ")
        sql.Append("     , TogetsuZandaka = TogetsuZandaka * -1 ")
        sql.Append(" WHERE ")
        sql.Append("       (KamokuKbn = '0' AND KamokuSeifuKbn <> ChohyoOrderSeifuKbn COLLATE Japanese_Bin) ")
        sql.Append("    OR (KamokuKbn = '1' AND ChohyoOrderSeifuKbn = 'M') ")

        sql.Append("DECLARE @TokiJunsonekiKariHassei DECIMAL(19,0) ")
        sql.Append("DECLARE @TokiJunsonekiKashiHassei DECIMAL(19,0) ")
        sql.Append("DECLARE @TokiJunsonekiSosai DECIMAL(19,0) ")

        ' Starting at zero means that, without a net income row, the following update subtracts
        ' nothing and adds nothing.
        sql.Append("SELECT @TokiJunsonekiKariHassei = 0, @TokiJunsonekiKashiHassei = 0, @TokiJunsonekiSosai = 0 ")

        ' Reads the raw occurrences saved before netting, so @TokiJunsonekiSosai is the credit
        ' minus debit of net income itself.
        sql.Append("SELECT @TokiJunsonekiKariHassei = KariHasseiSosaiMae ")
        sql.Append("     , @TokiJunsonekiKashiHassei = KashiHasseiSosaiMae ")
        sql.Append("     , @TokiJunsonekiSosai = KashiHasseiSosaiMae - KariHasseiSosaiMae ")
        sql.Append("  FROM #tmp ")
        sql.Append(" WHERE YosoKbn = @TokiJunsoneki ")

        ' Reduces both sides of each listed equity-type row by the smaller raw side of net income.
        ' With Kari 300 and Kashi 1000 (Sosai 700), Kari loses 300 and Kashi loses 1000 then gains
        ' 700, also 300. With Kari 1000 and Kashi 300, each side loses 300.
        sql.Append("UPDATE #tmp ")
        sql.Append("   SET KariHassei  = CASE WHEN @TokiJunsonekiSosai >= 0 ")
        sql.Append("                          THEN KariHassei - @TokiJunsonekiKariHassei ")
        sql.Append("                          ELSE KariHassei - @TokiJunsonekiKariHassei + (@TokiJunsonekiSosai * -1) ")
        sql.Append("                     END ")
        sql.Append("     , KashiHassei = CASE WHEN @TokiJunsonekiSosai >= 0 ")
        sql.Append("                          THEN KashiHassei - @TokiJunsonekiKashiHassei + @TokiJunsonekiSosai ")
        sql.Append("                          ELSE KashiHassei - @TokiJunsonekiKashiHassei ")
        sql.Append("                     END ")
        sql.Append("  FROM #tmp AS t0 ")
        sql.Append(" WHERE EXISTS(SELECT YosoKbn ")
        sql.Append("                FROM M_ZaiYosoShikibetsu AS t1 ")
        sql.Append("               WHERE t1.JimushoID = @JimushoID ")
        sql.Append("                 AND t1.KamokuKbn = '1' ")
        sql.Append("                 AND t1.YosoShikibetsuID in( 'KurikoshiRiekiJoyokin', 'UchiTokiJunSoneki', 'EtcRiekiJoyokin' ")
        sql.Append("                                            ,'RiekiJoyokin', 'ShotokuKingakuBS', 'JunShisan', 'Fusaijunsisan') ")
        sql.Append("                 AND t1.YosoKbn = t0.YosoKbn COLLATE Japanese_Bin ")
        sql.Append("             ) ")

        ' Appends every account balance (KamokuKbn '0') that is not already a row, with HyoKbn 0
        ' and RenbanSub set to the account ID. These rows come after the flip and netting steps,
        ' so they carry raw amounts.
        sql.Append("INSERT INTO #tmp ")
        sql.Append("    ( HyoKbn, Renban, RenbanSub, KamokuKbn, KamokuNaibuID, ShisanhyoHyojiKbn, KanjoGokeiHyojiKbn, KamokuCode ")
        sql.Append("    , KamokuHyojiNameKakkoL, KamokuHyojiName, KamokuHyojiNameKakkoR ")
        sql.Append("    , ZengetsuZandaka, KariHassei, KashiHassei, TogetsuZandaka ")
        sql.Append("    , YosoKbn, KamokuSeifuKbn, ChohyoOrderSeifuKbn, KasenKbn, KariHasseiSosaiMae, KashiHasseiSosaiMae) ")
        sql.Append("    SELECT 0, 0, t0.GokeiNaibuID, t0.KamokuKbn, t0.GokeiNaibuID, 0, 0, KMK.KamokuCodeChar ")
        sql.Append("         , '', KMK.HyojiName, '' ")
        sql.Append("         , t0.ZengetsuZandaka, t0.KariHassei, t0.KashiHassei, t0.Zandaka ")
        sql.Append("         , t0.YosoKbn, KMK.TotalSeifuKbn, '', 0, t0.KariHassei, t0.KashiHassei ")
        sql.Append("      FROM @Zandaka AS t0 ")
        ' Being an outer join, a balance with no account master row is still added, with a NULL
        ' code, name and sign class.
        sql.Append("            LEFT OUTER JOIN M_ZaiKanjoKamoku AS KMK ON ")
        sql.Append("                    t0.KamokuKbn = '0' ")
        sql.Append("                AND KMK.JimushoID = @JimushoID ")
        sql.Append("                AND KMK.NaibuID = @NaibuID ")
        sql.Append("                AND KMK.KamokuNaibuID = t0.GokeiNaibuID ")
        sql.Append("     WHERE t0.KamokuKbn = '0' ")
        sql.Append("       AND NOT EXISTS(SELECT * ")
        sql.Append("                        FROM #tmp AS t1 ")
        sql.Append("                       WHERE t1.KamokuKbn = t0.KamokuKbn COLLATE Japanese_Bin ")
        sql.Append("                         AND t1.KamokuNaibuID = t0.GokeiNaibuID) ")

        ' Unflagged rows are dropped when all four amounts are zero. An unflagged row with some
        ' NULL and the rest zero is also dropped, because the condition becomes unknown; any
        ' non-zero amount keeps the row.
        sql.Append("SELECT * ")
        sql.Append("  FROM #tmp ")
        sql.Append(" WHERE NOT(    KanjoGokeiHyojiKbn = 0 ")
        sql.Append("           AND ZengetsuZandaka = 0 ")
        sql.Append("           AND KariHassei = 0 ")
        sql.Append("           AND KashiHassei = 0 ")
        sql.Append("           AND TogetsuZandaka = 0 ")
        sql.Append("          ) ")

        ' The temporary table is dropped inside the same batch, after the result set has been
        ' produced.
        sql.Append("DROP TABLE #tmp ")

        'SQL文の設定
        Dim cmdText As String = sql.ToString()

        ' JimushoID comes from the user context and NaibuID from its Komonsaki; both scope every
        ' table and function read in the batch.
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        params.Add("@KiKbn", KiKbn)
        params.Add("@KessanUmuKbn", KessanUmuKbn)
        params.Add("@Tsukisu", Tsukisu)

        ' With no connection the base class runs the batch on its own connection. Otherwise it
        ' runs on the caller's connection and transaction, which can be Nothing.
        If con Is Nothing Then
            Return Me.ExecSelect(cmdText, params, AddressOf GetCZaiShisanhyoKanjoShukeiData, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, cmdText, params, AddressOf GetCZaiShisanhyoKanjoShukeiData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Passed to ExecSelect as the factory for the DataSet that receives the result. CaseSensitive
    ''' makes string comparisons inside the DataSet, such as filters, distinguish case.
    ''' </summary>
    Private Function GetCZaiShisanhyoKanjoShukeiData() As DataSet
        Dim ds As Data.CZaiShisanhyoKanjoShukeiData = New Data.CZaiShisanhyoKanjoShukeiData
        ds.CaseSensitive = True
        Return ds
    End Function

#End Region

#Region "仕訳伝票の合計を取得する処理"

    ''' <summary>
    ''' 仕訳伝票の合計を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>合計金額</returns>
    ''' <remarks></remarks>
    Public Function ShiwakeTotalSelect(ByVal userContext As Framework.Data.UserContextData, _
                                        ByVal kessanKbn As String, _
                                        ByVal denpyoDateFrom As Date, _
                                        ByVal denpyoDateTo As Date, _
                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal DataVersion As Integer = 0) As Decimal

        Dim params As New ParameterCollection
        Dim sql As New Text.StringBuilder

        ' ISNULL turns the NULL that SUM gives over zero rows into 0.
        sql.Append("SELECT ISNULL(SUM(Kingaku),0) ")
        sql.Append("  FROM V_ZaiShiwakeDenpyoOutputBase ")
        sql.Append(" WHERE JimushoID = @JimushoID ")
        sql.Append("   AND NaibuID = @NaibuID ")
        ' BETWEEN includes both boundary dates, and DeleteKbn 0 limits the total to vouchers that
        ' are not marked deleted.
        sql.Append("   AND DenpyoDate BETWEEN @DenpyoDateFrom AND @DenpyoDateTo ")
        sql.Append("   AND (   (@KessanKbn = 1  AND KessanKbn in('0','1')) ") 'KessanKbn 1:両方 => 0,1が対象
        sql.Append("        OR (@KessanKbn <> 1 AND KessanKbn = @KessanKbn) ") 'KessanKbn 0:通常   => 0が対象
        sql.Append("       ) ")
        sql.Append("   AND DeleteKbn = 0 ")

        'SQL文の設定
        Dim cmdText As String = sql.ToString()

        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        params.Add("@KessanKbn", kessanKbn)
        params.Add("@DenpyoDateFrom", denpyoDateFrom)
        params.Add("@DenpyoDateTo", denpyoDateTo)

        ' The scalar result is passed through NullReplace.NDec before being returned as a Decimal.
        ' The connection choice works as in ShisanhyoSelect.
        If con Is Nothing Then
            Return Framework.Library.NullReplace.NDec(ExecScalar(cmdText, params, DataVersion))
        Else
            Return Framework.Library.NullReplace.NDec(ExecScalar(con, trans, cmdText, params, DataVersion))
        End If
    End Function

#End Region
End Class
