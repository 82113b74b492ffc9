-- CreateKessanshoRiekikinShobunData.sql: written for this project from its caller, 012 ZaiKsKessanshoRiekikinShobunDac.SelectInfo
-- (the statement of profit appropriation that 032 ZaiKsCreateChukanKessanBusinessLogic makes when the client makes it by the
-- guidelines, KabunushiShihontoKeisanshoMakeKbn "1"), into the columns of C_ZaiKessanshoRiekikinShobun (057
-- CZaiKessanshoRiekikinShobunData). One line for each item the client's appropriation (M_ZaiKessanshoRiekikinShobun) holds
-- for the period @Kikbn, in item order. KomokuID as 057 ZaiKsConst.RiekiKomokuName numbers it: x000 heads a block (MeisaiKbn
-- 0, its amount in Kingaku2), its items count up from x001 (MeisaiKbn 1, the amount in Kingaku1), as the readers take them.
-- Its name: the client's (M_ZaiKessanshoRiekikinShobunName: the comparison statement's, @IsHokoku "2", else its own),
-- else the stored line's, else the standard one (M_ZaiKessanshoRiekikinShobunNameGenpon). @Tani 1: in thousands of yen,
-- rounded down. The previous period's amount (ZenkiKingaku) is the line of the period before @Kikbn, and the change the
-- difference. @Tsukisu and @IsZenkiKimatu choose nothing here: the stored appropriation is the period's.
SELECT R.JimushoID, R.NaibuID, CAST(R.KomokuID AS int) AS KomokuID,
       COALESCE(CASE WHEN @IsHokoku = '2' THEN NULLIF(N.HikakuColumnName, N'') ELSE NULLIF(N.ColumnName, N'') END,
                CASE WHEN @IsHokoku = '2' THEN NULLIF(R.HikakuColumnName, N'') ELSE NULLIF(R.ColumnName, N'') END,
                CASE WHEN @IsHokoku = '2' THEN G.HikakuColumnName ELSE G.ColumnName END, N'') AS LineItemName,
       CASE WHEN CAST(R.KomokuID AS int) % 1000 <> 0
            THEN CASE WHEN @Tani = 1 THEN FLOOR(ISNULL(R.Kingaku, 0) / 1000) ELSE ISNULL(R.Kingaku, 0) END END AS Kingaku1,
       CASE WHEN CAST(R.KomokuID AS int) % 1000 = 0
            THEN CASE WHEN @Tani = 1 THEN FLOOR(ISNULL(R.Kingaku, 0) / 1000) ELSE ISNULL(R.Kingaku, 0) END END AS Kingaku2,
       CASE WHEN @Tani = 1 THEN FLOOR(ISNULL(Z.Kingaku, 0) / 1000) ELSE ISNULL(Z.Kingaku, 0) END AS ZenkiKingaku,
       CASE WHEN @Tani = 1 THEN FLOOR(ISNULL(R.Kingaku, 0) / 1000) - FLOOR(ISNULL(Z.Kingaku, 0) / 1000)
            ELSE ISNULL(R.Kingaku, 0) - ISNULL(Z.Kingaku, 0) END AS ZenkihiZogengaku,
       N'' AS Zenkihi, '0' AS KasenKbnL, '0' AS KasenKbnC, '0' AS KasenKbnR,
       CASE WHEN CAST(R.KomokuID AS int) % 1000 <> 0 THEN 1 ELSE 0 END AS MeisaiKbn
  FROM M_ZaiKessanshoRiekikinShobun AS R
  LEFT JOIN M_ZaiKessanshoRiekikinShobunName AS N
    ON N.JimushoID = R.JimushoID AND N.NaibuID = R.NaibuID AND N.KomokuID = R.KomokuID
  LEFT JOIN M_ZaiKessanshoRiekikinShobunNameGenpon AS G
    ON G.JimushoID = R.JimushoID AND G.KomokuID = R.KomokuID
  LEFT JOIN M_ZaiKessanshoRiekikinShobun AS Z
    ON Z.JimushoID = R.JimushoID AND Z.NaibuID = R.NaibuID AND Z.KomokuID = R.KomokuID
   AND Z.KiKbn = CAST(CAST(@Kikbn AS int) + 1 AS nvarchar(2))
 WHERE R.JimushoID = @JimushoiD AND R.NaibuID = @NaibuID AND R.KiKbn = @Kikbn
 ORDER BY CAST(R.KomokuID AS int)
