-- Zai: the program's SQL functions and stored procedures (T-SQL), loaded after schema.sql.
-- Each routine is one batch (GO). Inline table functions: CREATE FUNCTION ... RETURNS TABLE AS RETURN (SELECT ...).

-- UF_ZaiFwGetTsukiInfo: the months of a fiscal year of the client, in the columns and order of
-- C_ZaiTsukisu: KiKbn, Tsukisu, Tsuki, KikanFrom, KikanTo, SortNumber, YukoKbn, ShiwakeInputUmu.
-- The year comes from M_CmmKomonsakiInfo (FromJigyoNendo/ToJigyoNendo): KiKbn 1 the current year, 0 the year after it,
-- 2 to 5 one to four years before it. Months are calendar months from the first day of the year: Tsukisu 1-12, and 13 (the
-- settlement, Tsuki 13) on the dates of month 12. For KiKbn 1 the three months after the year follow as KiKbn 0,
-- Tsukisu 1-3 (SortNumber 14-16). Entry is open (ShiwakeInputUmu) for KiKbn 1 from the month
-- M_ZaiBasicInfo.ShiwakeInputKaishiTsuki names (all months when it names none), for the first three months of KiKbn 0.
CREATE FUNCTION UF_ZaiFwGetTsukiInfo (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT CAST(@KiKbn AS int) AS KiKbn,
           M.Tsukisu,
           CASE WHEN M.Tsukisu = 13 THEN 13 ELSE MONTH(DATEADD(day, -1, DATEADD(month, M.Months, Y.StartDate))) END AS Tsuki,
           DATEADD(month, M.Months - 1, Y.StartDate) AS KikanFrom,
           DATEADD(day, -1, DATEADD(month, M.Months, Y.StartDate)) AS KikanTo,
           M.Tsukisu AS SortNumber,
           CAST(1 AS bit) AS YukoKbn,
           CAST(CASE WHEN CAST(@KiKbn AS int) = 1 AND M.Tsukisu >= Y.KaishiTsukisu THEN 1
                     WHEN CAST(@KiKbn AS int) = 0 AND M.Tsukisu <= 3 THEN 1
                     ELSE 0 END AS bit) AS ShiwakeInputUmu
      FROM (SELECT 1 AS Tsukisu, 1 AS Months UNION ALL SELECT 2, 2 UNION ALL SELECT 3, 3 UNION ALL SELECT 4, 4 UNION ALL SELECT 5, 5 UNION ALL SELECT 6, 6 UNION ALL SELECT 7, 7 UNION ALL SELECT 8, 8 UNION ALL SELECT 9, 9 UNION ALL SELECT 10, 10 UNION ALL SELECT 11, 11 UNION ALL SELECT 12, 12 UNION ALL SELECT 13, 12) AS M
     CROSS JOIN (SELECT CASE WHEN CAST(@KiKbn AS int) = 1 THEN CAST(K.FromJigyoNendo AS datetime)
                             WHEN CAST(@KiKbn AS int) = 0 THEN DATEADD(day, 1, CAST(K.ToJigyoNendo AS datetime))
                             ELSE DATEADD(year, 1 - CAST(@KiKbn AS int), CAST(K.FromJigyoNendo AS datetime)) END AS StartDate,
                        ISNULL((SELECT CASE WHEN B.ShiwakeInputKaishiTsuki BETWEEN 1 AND 12
                                            THEN (B.ShiwakeInputKaishiTsuki - MONTH(K.FromJigyoNendo) + 12) % 12 + 1 ELSE 0 END
                                  FROM M_ZaiBasicInfo AS B
                                 WHERE B.JimushoID = K.JimushoID AND B.NaibuID = K.NaibuID), 0) AS KaishiTsukisu
                   FROM M_CmmKomonsakiInfo AS K
                  WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID) AS Y
    UNION ALL
    SELECT 0, M.Tsukisu,
           MONTH(DATEADD(day, -1, DATEADD(month, M.Tsukisu, DATEADD(day, 1, CAST(K.ToJigyoNendo AS datetime))))),
           DATEADD(month, M.Tsukisu - 1, DATEADD(day, 1, CAST(K.ToJigyoNendo AS datetime))),
           DATEADD(day, -1, DATEADD(month, M.Tsukisu, DATEADD(day, 1, CAST(K.ToJigyoNendo AS datetime)))),
           M.Tsukisu + 13,
           CAST(1 AS bit),
           CAST(1 AS bit)
      FROM (SELECT 1 AS Tsukisu UNION ALL SELECT 2 UNION ALL SELECT 3) AS M
     CROSS JOIN M_CmmKomonsakiInfo AS K
     WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND CAST(@KiKbn AS int) = 1
)
GO

-- UF_ZaiFwGetTsukiInfoEx: the months of UF_ZaiFwGetTsukiInfo in the columns of C_ZaiTsukisuExpansion, where the month
-- selector indexes its sixteen month states by Tsukisu: the months after the year (KiKbn 0 of a KiKbn 1 call) are
-- Tsukisu 14-16 here. KakuteiTsukiStatus: the month is confirmed in M_ZaiShiwakeKakuteiTsuki (KakuteiTsukiKbn1-13,
-- KakuteiTsukiKbnYoku1-3). ShiwakeInputsheetsStatus: the month holds a live voucher (M_ZaiShiwakeDenpyo), or one the user
-- (@UserID) is still entering (T_ZaiShiwakeDenpyoTemp); settlement vouchers (KessanKbn 2) belong to month 13.
CREATE FUNCTION UF_ZaiFwGetTsukiInfoEx (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @UserID nvarchar(20))
RETURNS TABLE
AS
RETURN (
    SELECT T.KikanFrom, T.KikanTo, T.KiKbn, T.Tsuki, T.YukoKbn, T.ShiwakeInputUmu,
           CASE WHEN T.KiKbn = 0 AND CAST(@KiKbn AS int) = 1 THEN T.Tsukisu + 13 ELSE T.Tsukisu END AS Tsukisu,
           T.SortNumber,
           CAST(ISNULL(CASE WHEN T.KiKbn = 0 AND CAST(@KiKbn AS int) = 1 THEN
                           CASE T.Tsukisu WHEN 1 THEN C.KakuteiTsukiKbnYoku1 WHEN 2 THEN C.KakuteiTsukiKbnYoku2 WHEN 3 THEN C.KakuteiTsukiKbnYoku3 END
                       ELSE
                           CASE T.Tsukisu WHEN 1 THEN C.KakuteiTsukiKbn1 WHEN 2 THEN C.KakuteiTsukiKbn2 WHEN 3 THEN C.KakuteiTsukiKbn3 WHEN 4 THEN C.KakuteiTsukiKbn4 WHEN 5 THEN C.KakuteiTsukiKbn5 WHEN 6 THEN C.KakuteiTsukiKbn6 WHEN 7 THEN C.KakuteiTsukiKbn7 WHEN 8 THEN C.KakuteiTsukiKbn8 WHEN 9 THEN C.KakuteiTsukiKbn9 WHEN 10 THEN C.KakuteiTsukiKbn10 WHEN 11 THEN C.KakuteiTsukiKbn11 WHEN 12 THEN C.KakuteiTsukiKbn12 WHEN 13 THEN C.KakuteiTsukiKbn13 END
                       END, 0) AS bit) AS KakuteiTsukiStatus,
           CAST(CASE WHEN EXISTS (SELECT 1 FROM M_ZaiShiwakeDenpyo AS D
                                   WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
                                     AND CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                                     AND ((T.Tsukisu = 13 AND T.KiKbn = CAST(@KiKbn AS int) AND D.KessanKbn = '2')
                                       OR (NOT (T.Tsukisu = 13 AND T.KiKbn = CAST(@KiKbn AS int)) AND D.KessanKbn <> '2')))
                       OR EXISTS (SELECT 1 FROM T_ZaiShiwakeDenpyoTemp AS D
                                   WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.LastUpdateUserID = @UserID
                                     AND CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                                     AND ((T.Tsukisu = 13 AND T.KiKbn = CAST(@KiKbn AS int) AND D.KessanKbn = '2')
                                       OR (NOT (T.Tsukisu = 13 AND T.KiKbn = CAST(@KiKbn AS int)) AND D.KessanKbn <> '2')))
                     THEN 1 ELSE 0 END AS bit) AS ShiwakeInputsheetsStatus
      FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
      LEFT JOIN M_ZaiShiwakeKakuteiTsuki AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID
)
GO

-- UF_ZaiFwGetShiwakeTsukiMeisai (helper of the balance functions): each side of each live voucher of the year KiKbn
-- (M_ZaiShiwakeDenpyo, DeleteKbn 0) as one line: the account, sub-account and department of the side, the debit
-- (Kari) or credit (Kashi) amount (Kingaku), and its month Tsukisu: 13 for settlement vouchers (KessanKbn 2) of the year,
-- else the month 1-12 whose dates hold DenpyoDate. KessanNashi is 1 for the vouchers that are not settlement vouchers.
-- A voucher that keeps its outside tax (IsZeigakuDenpyoOmit, a side of InputKbn 1, none of 2) posts as 031
-- ZaiFw2DenpyoSearchLogic's per-account totals take it (GetHasseigaku, GetZeinukiHasseigaku): the side of InputKbn 0
-- its Hasseigaku and the other side's tax, a side of InputKbn 1 its Hasseigaku, and that side's tax one more line on
-- the 仮受/仮払消費税 account (the first account of the element KariukeShohizei / KaribaraiShohizei, as 007
-- ZaiKanjoKamokuDac.SelectInfoByYosoShikibetsuID takes it).
CREATE FUNCTION UF_ZaiFwGetShiwakeTsukiMeisai (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT S.KamokuNaibuID, S.HojoNaibuID, S.BumonNaibuID, T.Tsukisu, S.KessanNashi, S.Kari, S.Kashi
      FROM (SELECT D.KariKamokuNaibuID AS KamokuNaibuID, D.KariHojoNaibuID AS HojoNaibuID, D.KariBumonNaibuID AS BumonNaibuID,
                   CAST(D.DenpyoDate AS datetime) AS DenpyoDate, CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END AS KessanNashi,
                   CASE WHEN D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2'
                        THEN ISNULL(D.KariHasseigaku, 0) + CASE WHEN D.KariInputKbn = '0' THEN ISNULL(D.KashiKariUkeShohizei, 0) + ISNULL(D.KashiKariBaraiShohizei, 0) ELSE 0 END
                        ELSE ISNULL(D.Kingaku, 0) END AS Kari, 0 AS Kashi
              FROM M_ZaiShiwakeDenpyo AS D
             WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
            UNION ALL
            SELECT D.KashiKamokuNaibuID, D.KashiHojoNaibuID, D.KashiBumonNaibuID,
                   CAST(D.DenpyoDate AS datetime) AS DenpyoDate, CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END, 0,
                   CASE WHEN D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2'
                        THEN ISNULL(D.KashiHasseigaku, 0) + CASE WHEN D.KashiInputKbn = '0' THEN ISNULL(D.KariKariUkeShohizei, 0) + ISNULL(D.KariKariBaraiShohizei, 0) ELSE 0 END
                        ELSE ISNULL(D.Kingaku, 0) END
              FROM M_ZaiShiwakeDenpyo AS D
             WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
            UNION ALL
            SELECT (SELECT TOP 1 K.KamokuNaibuID
                      FROM M_ZaiYosoShikibetsu AS Y
                      JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Y.JimushoID AND K.NaibuID = @NaibuID AND K.YosoKbn LIKE Y.YosoKbn + '%'
                     WHERE Y.JimushoID = @JimushoID AND Y.KamokuKbn = '0' AND Y.YosoShikibetsuID = Z.YosoShikibetsuID
                     ORDER BY Y.YosoKbn, K.KamokuCodeChar),
                   NULL, Z.BumonNaibuID, Z.DenpyoDate, Z.KessanNashi, Z.Kari, Z.Kashi
              FROM (SELECT 'KariukeShohizei' AS YosoShikibetsuID, D.KariBumonNaibuID AS BumonNaibuID, CAST(D.DenpyoDate AS datetime) AS DenpyoDate,
                           CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END AS KessanNashi, ISNULL(D.KariKariUkeShohizei, 0) AS Kari, 0 AS Kashi
                      FROM M_ZaiShiwakeDenpyo AS D
                     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2' AND D.KariInputKbn = '1'
                    UNION ALL
                    SELECT 'KaribaraiShohizei', D.KariBumonNaibuID, CAST(D.DenpyoDate AS datetime), CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END, ISNULL(D.KariKariBaraiShohizei, 0), 0
                      FROM M_ZaiShiwakeDenpyo AS D
                     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2' AND D.KariInputKbn = '1'
                    UNION ALL
                    SELECT 'KariukeShohizei', D.KashiBumonNaibuID, CAST(D.DenpyoDate AS datetime), CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END, 0, ISNULL(D.KashiKariUkeShohizei, 0)
                      FROM M_ZaiShiwakeDenpyo AS D
                     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2' AND D.KashiInputKbn = '1'
                    UNION ALL
                    SELECT 'KaribaraiShohizei', D.KashiBumonNaibuID, CAST(D.DenpyoDate AS datetime), CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END, 0, ISNULL(D.KashiKariBaraiShohizei, 0)
                      FROM M_ZaiShiwakeDenpyo AS D
                     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2' AND D.KashiInputKbn = '1') AS Z) AS S
      JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
        ON T.KiKbn = CAST(@KiKbn AS int) AND S.DenpyoDate BETWEEN T.KikanFrom AND T.KikanTo
       AND ((T.Tsukisu = 13 AND S.KessanNashi = 0) OR (T.Tsukisu <> 13 AND S.KessanNashi = 1))
)
GO

-- UF_ZaiFwGetKamokuZandakaInfo: the balances of each account (M_ZaiKanjoKamoku) of the year KiKbn, in the columns of
-- C_ZaiKamokuZandaka: the account's columns, the opening balance KishuZandaka (M_ZaiKamokuZandaka of the year, else 0),
-- and for each month 1-13 the debit and credit totals of the journal (UF_ZaiFwGetShiwakeTsukiMeisai), the month's
-- change HasseiGaku (debit - credit for a debit account, KariKashiKbn 0; credit - debit for a credit account) and the
-- balance Zandaka at the month's end; the ...KessanNashi columns leave out the settlement vouchers.
CREATE FUNCTION UF_ZaiFwGetKamokuZandakaInfo (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT A.KamokuNaibuID,
           A.HojoNaibuID,
           A.KamokuCode,
           A.KamokuCodeChar,
           A.HojoCode,
           A.KamokuHyojiName,
           A.HojoName,
           A.HojoHyojiName,
           A.YosoKbn,
           A.KariKashiKbn,
           A.BSPLKbn,
           A.TotalHyoKbn,
           A.TotalLevelKbn,
           A.TotalSeifuKbn,
           A.ShukeisakiNaibuID,
           A.HojoShiyoKbn,
           A.SpaceHojoShiyoKbn,
           A.KishuZandaka,
           A.Kari1N AS KarikataHasseiGaku1KessanNashi,
           A.Kashi1N AS KashikataHasseiGaku1KessanNashi,
           A.Sign * (A.Kari1N - A.Kashi1N) AS HasseiGaku1KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N) AS Zandaka1KessanNashi,
           A.Kari2N AS KarikataHasseiGaku2KessanNashi,
           A.Kashi2N AS KashikataHasseiGaku2KessanNashi,
           A.Sign * (A.Kari2N - A.Kashi2N) AS HasseiGaku2KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N) AS Zandaka2KessanNashi,
           A.Kari3N AS KarikataHasseiGaku3KessanNashi,
           A.Kashi3N AS KashikataHasseiGaku3KessanNashi,
           A.Sign * (A.Kari3N - A.Kashi3N) AS HasseiGaku3KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N) AS Zandaka3KessanNashi,
           A.Kari4N AS KarikataHasseiGaku4KessanNashi,
           A.Kashi4N AS KashikataHasseiGaku4KessanNashi,
           A.Sign * (A.Kari4N - A.Kashi4N) AS HasseiGaku4KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N) AS Zandaka4KessanNashi,
           A.Kari5N AS KarikataHasseiGaku5KessanNashi,
           A.Kashi5N AS KashikataHasseiGaku5KessanNashi,
           A.Sign * (A.Kari5N - A.Kashi5N) AS HasseiGaku5KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N) AS Zandaka5KessanNashi,
           A.Kari6N AS KarikataHasseiGaku6KessanNashi,
           A.Kashi6N AS KashikataHasseiGaku6KessanNashi,
           A.Sign * (A.Kari6N - A.Kashi6N) AS HasseiGaku6KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N) AS Zandaka6KessanNashi,
           A.Kari7N AS KarikataHasseiGaku7KessanNashi,
           A.Kashi7N AS KashikataHasseiGaku7KessanNashi,
           A.Sign * (A.Kari7N - A.Kashi7N) AS HasseiGaku7KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N) AS Zandaka7KessanNashi,
           A.Kari8N AS KarikataHasseiGaku8KessanNashi,
           A.Kashi8N AS KashikataHasseiGaku8KessanNashi,
           A.Sign * (A.Kari8N - A.Kashi8N) AS HasseiGaku8KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N) AS Zandaka8KessanNashi,
           A.Kari9N AS KarikataHasseiGaku9KessanNashi,
           A.Kashi9N AS KashikataHasseiGaku9KessanNashi,
           A.Sign * (A.Kari9N - A.Kashi9N) AS HasseiGaku9KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N) AS Zandaka9KessanNashi,
           A.Kari10N AS KarikataHasseiGaku10KessanNashi,
           A.Kashi10N AS KashikataHasseiGaku10KessanNashi,
           A.Sign * (A.Kari10N - A.Kashi10N) AS HasseiGaku10KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N) AS Zandaka10KessanNashi,
           A.Kari11N AS KarikataHasseiGaku11KessanNashi,
           A.Kashi11N AS KashikataHasseiGaku11KessanNashi,
           A.Sign * (A.Kari11N - A.Kashi11N) AS HasseiGaku11KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N + A.Kari11N - A.Kashi11N) AS Zandaka11KessanNashi,
           A.Kari12N AS KarikataHasseiGaku12KessanNashi,
           A.Kashi12N AS KashikataHasseiGaku12KessanNashi,
           A.Sign * (A.Kari12N - A.Kashi12N) AS HasseiGaku12KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N + A.Kari11N - A.Kashi11N + A.Kari12N - A.Kashi12N) AS Zandaka12KessanNashi,
           A.Kari13N AS KarikataHasseiGaku13KessanNashi,
           A.Kashi13N AS KashikataHasseiGaku13KessanNashi,
           A.Sign * (A.Kari13N - A.Kashi13N) AS HasseiGaku13KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N + A.Kari11N - A.Kashi11N + A.Kari12N - A.Kashi12N + A.Kari13N - A.Kashi13N) AS Zandaka13KessanNashi,
           A.Kari1 AS KarikataHasseiGaku1,
           A.Kashi1 AS KashikataHasseiGaku1,
           A.Sign * (A.Kari1 - A.Kashi1) AS HasseiGaku1,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1) AS Zandaka1,
           A.Kari2 AS KarikataHasseiGaku2,
           A.Kashi2 AS KashikataHasseiGaku2,
           A.Sign * (A.Kari2 - A.Kashi2) AS HasseiGaku2,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2) AS Zandaka2,
           A.Kari3 AS KarikataHasseiGaku3,
           A.Kashi3 AS KashikataHasseiGaku3,
           A.Sign * (A.Kari3 - A.Kashi3) AS HasseiGaku3,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3) AS Zandaka3,
           A.Kari4 AS KarikataHasseiGaku4,
           A.Kashi4 AS KashikataHasseiGaku4,
           A.Sign * (A.Kari4 - A.Kashi4) AS HasseiGaku4,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4) AS Zandaka4,
           A.Kari5 AS KarikataHasseiGaku5,
           A.Kashi5 AS KashikataHasseiGaku5,
           A.Sign * (A.Kari5 - A.Kashi5) AS HasseiGaku5,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5) AS Zandaka5,
           A.Kari6 AS KarikataHasseiGaku6,
           A.Kashi6 AS KashikataHasseiGaku6,
           A.Sign * (A.Kari6 - A.Kashi6) AS HasseiGaku6,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6) AS Zandaka6,
           A.Kari7 AS KarikataHasseiGaku7,
           A.Kashi7 AS KashikataHasseiGaku7,
           A.Sign * (A.Kari7 - A.Kashi7) AS HasseiGaku7,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7) AS Zandaka7,
           A.Kari8 AS KarikataHasseiGaku8,
           A.Kashi8 AS KashikataHasseiGaku8,
           A.Sign * (A.Kari8 - A.Kashi8) AS HasseiGaku8,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8) AS Zandaka8,
           A.Kari9 AS KarikataHasseiGaku9,
           A.Kashi9 AS KashikataHasseiGaku9,
           A.Sign * (A.Kari9 - A.Kashi9) AS HasseiGaku9,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9) AS Zandaka9,
           A.Kari10 AS KarikataHasseiGaku10,
           A.Kashi10 AS KashikataHasseiGaku10,
           A.Sign * (A.Kari10 - A.Kashi10) AS HasseiGaku10,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10) AS Zandaka10,
           A.Kari11 AS KarikataHasseiGaku11,
           A.Kashi11 AS KashikataHasseiGaku11,
           A.Sign * (A.Kari11 - A.Kashi11) AS HasseiGaku11,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11) AS Zandaka11,
           A.Kari12 AS KarikataHasseiGaku12,
           A.Kashi12 AS KashikataHasseiGaku12,
           A.Sign * (A.Kari12 - A.Kashi12) AS HasseiGaku12,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11 + A.Kari12 - A.Kashi12) AS Zandaka12,
           A.Kari13 AS KarikataHasseiGaku13,
           A.Kashi13 AS KashikataHasseiGaku13,
           A.Sign * (A.Kari13 - A.Kashi13) AS HasseiGaku13,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11 + A.Kari12 - A.Kashi12 + A.Kari13 - A.Kashi13) AS Zandaka13
      FROM (SELECT K.KamokuNaibuID,
                   CAST(NULL AS int) AS HojoNaibuID,
                   K.KamokuCode,
                   K.KamokuCodeChar,
                   CAST(NULL AS nvarchar(20)) AS HojoCode,
                   K.HyojiName AS KamokuHyojiName,
                   CAST(NULL AS nvarchar(100)) AS HojoName,
                   CAST(NULL AS nvarchar(100)) AS HojoHyojiName,
                   K.YosoKbn,
                   K.KariKashiKbn,
                   K.BSPLKbn,
                   K.TotalHyoKbn,
                   K.TotalLevelKbn,
                   K.TotalSeifuKbn,
                   K.ShukeisakiNaibuID,
                   K.HojoShiyoKbn,
                   K.SpaceHojoShiyoKbn,
                   CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END AS Sign,
                   ISNULL(MAX(Z.KishuZandaka), 0) AS KishuZandaka,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari1N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 THEN J.Kari END), 0) AS Kari1,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi1N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 THEN J.Kashi END), 0) AS Kashi1,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari2N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 THEN J.Kari END), 0) AS Kari2,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi2N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 THEN J.Kashi END), 0) AS Kashi2,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari3N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 THEN J.Kari END), 0) AS Kari3,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi3N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 THEN J.Kashi END), 0) AS Kashi3,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari4N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 THEN J.Kari END), 0) AS Kari4,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi4N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 THEN J.Kashi END), 0) AS Kashi4,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari5N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 THEN J.Kari END), 0) AS Kari5,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi5N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 THEN J.Kashi END), 0) AS Kashi5,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari6N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 THEN J.Kari END), 0) AS Kari6,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi6N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 THEN J.Kashi END), 0) AS Kashi6,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari7N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 THEN J.Kari END), 0) AS Kari7,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi7N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 THEN J.Kashi END), 0) AS Kashi7,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari8N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 THEN J.Kari END), 0) AS Kari8,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi8N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 THEN J.Kashi END), 0) AS Kashi8,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari9N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 THEN J.Kari END), 0) AS Kari9,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi9N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 THEN J.Kashi END), 0) AS Kashi9,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari10N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 THEN J.Kari END), 0) AS Kari10,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi10N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 THEN J.Kashi END), 0) AS Kashi10,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari11N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 THEN J.Kari END), 0) AS Kari11,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi11N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 THEN J.Kashi END), 0) AS Kashi11,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari12N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 THEN J.Kari END), 0) AS Kari12,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi12N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 THEN J.Kashi END), 0) AS Kashi12,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari13N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 THEN J.Kari END), 0) AS Kari13,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi13N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 THEN J.Kashi END), 0) AS Kashi13
      FROM M_ZaiKanjoKamoku AS K
      LEFT JOIN M_ZaiKamokuZandaka AS Z ON Z.JimushoID = K.JimushoID AND Z.NaibuID = K.NaibuID AND Z.KamokuNaibuID = K.KamokuNaibuID
                                       AND Z.KiKbn = CAST(@KiKbn AS int)
      LEFT JOIN UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn) AS J ON J.KamokuNaibuID = K.KamokuNaibuID
     WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID
             GROUP BY K.KamokuNaibuID, K.KamokuCode, K.KamokuCodeChar, K.HyojiName, K.YosoKbn, K.KariKashiKbn, K.BSPLKbn, K.TotalHyoKbn, K.TotalLevelKbn, K.TotalSeifuKbn, K.ShukeisakiNaibuID, K.HojoShiyoKbn, K.SpaceHojoShiyoKbn) AS A
)
GO

-- UF_ZaiFwGetHojoZandakaInfo: as UF_ZaiFwGetKamokuZandakaInfo, for each sub-account (M_ZaiHojoKamoku not deleted) with
-- its account's columns, the opening balance from M_ZaiHojoZandaka and the journal lines of the sub-account.
CREATE FUNCTION UF_ZaiFwGetHojoZandakaInfo (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT A.KamokuNaibuID,
           A.HojoNaibuID,
           A.KamokuCode,
           A.KamokuCodeChar,
           A.HojoCode,
           A.KamokuHyojiName,
           A.HojoName,
           A.HojoHyojiName,
           A.YosoKbn,
           A.KariKashiKbn,
           A.BSPLKbn,
           A.TotalHyoKbn,
           A.TotalLevelKbn,
           A.TotalSeifuKbn,
           A.ShukeisakiNaibuID,
           A.HojoShiyoKbn,
           A.SpaceHojoShiyoKbn,
           A.KishuZandaka,
           A.Kari1N AS KarikataHasseiGaku1KessanNashi,
           A.Kashi1N AS KashikataHasseiGaku1KessanNashi,
           A.Sign * (A.Kari1N - A.Kashi1N) AS HasseiGaku1KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N) AS Zandaka1KessanNashi,
           A.Kari2N AS KarikataHasseiGaku2KessanNashi,
           A.Kashi2N AS KashikataHasseiGaku2KessanNashi,
           A.Sign * (A.Kari2N - A.Kashi2N) AS HasseiGaku2KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N) AS Zandaka2KessanNashi,
           A.Kari3N AS KarikataHasseiGaku3KessanNashi,
           A.Kashi3N AS KashikataHasseiGaku3KessanNashi,
           A.Sign * (A.Kari3N - A.Kashi3N) AS HasseiGaku3KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N) AS Zandaka3KessanNashi,
           A.Kari4N AS KarikataHasseiGaku4KessanNashi,
           A.Kashi4N AS KashikataHasseiGaku4KessanNashi,
           A.Sign * (A.Kari4N - A.Kashi4N) AS HasseiGaku4KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N) AS Zandaka4KessanNashi,
           A.Kari5N AS KarikataHasseiGaku5KessanNashi,
           A.Kashi5N AS KashikataHasseiGaku5KessanNashi,
           A.Sign * (A.Kari5N - A.Kashi5N) AS HasseiGaku5KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N) AS Zandaka5KessanNashi,
           A.Kari6N AS KarikataHasseiGaku6KessanNashi,
           A.Kashi6N AS KashikataHasseiGaku6KessanNashi,
           A.Sign * (A.Kari6N - A.Kashi6N) AS HasseiGaku6KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N) AS Zandaka6KessanNashi,
           A.Kari7N AS KarikataHasseiGaku7KessanNashi,
           A.Kashi7N AS KashikataHasseiGaku7KessanNashi,
           A.Sign * (A.Kari7N - A.Kashi7N) AS HasseiGaku7KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N) AS Zandaka7KessanNashi,
           A.Kari8N AS KarikataHasseiGaku8KessanNashi,
           A.Kashi8N AS KashikataHasseiGaku8KessanNashi,
           A.Sign * (A.Kari8N - A.Kashi8N) AS HasseiGaku8KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N) AS Zandaka8KessanNashi,
           A.Kari9N AS KarikataHasseiGaku9KessanNashi,
           A.Kashi9N AS KashikataHasseiGaku9KessanNashi,
           A.Sign * (A.Kari9N - A.Kashi9N) AS HasseiGaku9KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N) AS Zandaka9KessanNashi,
           A.Kari10N AS KarikataHasseiGaku10KessanNashi,
           A.Kashi10N AS KashikataHasseiGaku10KessanNashi,
           A.Sign * (A.Kari10N - A.Kashi10N) AS HasseiGaku10KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N) AS Zandaka10KessanNashi,
           A.Kari11N AS KarikataHasseiGaku11KessanNashi,
           A.Kashi11N AS KashikataHasseiGaku11KessanNashi,
           A.Sign * (A.Kari11N - A.Kashi11N) AS HasseiGaku11KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N + A.Kari11N - A.Kashi11N) AS Zandaka11KessanNashi,
           A.Kari12N AS KarikataHasseiGaku12KessanNashi,
           A.Kashi12N AS KashikataHasseiGaku12KessanNashi,
           A.Sign * (A.Kari12N - A.Kashi12N) AS HasseiGaku12KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N + A.Kari11N - A.Kashi11N + A.Kari12N - A.Kashi12N) AS Zandaka12KessanNashi,
           A.Kari13N AS KarikataHasseiGaku13KessanNashi,
           A.Kashi13N AS KashikataHasseiGaku13KessanNashi,
           A.Sign * (A.Kari13N - A.Kashi13N) AS HasseiGaku13KessanNashi,
           A.KishuZandaka + A.Sign * (A.Kari1N - A.Kashi1N + A.Kari2N - A.Kashi2N + A.Kari3N - A.Kashi3N + A.Kari4N - A.Kashi4N + A.Kari5N - A.Kashi5N + A.Kari6N - A.Kashi6N + A.Kari7N - A.Kashi7N + A.Kari8N - A.Kashi8N + A.Kari9N - A.Kashi9N + A.Kari10N - A.Kashi10N + A.Kari11N - A.Kashi11N + A.Kari12N - A.Kashi12N + A.Kari13N - A.Kashi13N) AS Zandaka13KessanNashi,
           A.Kari1 AS KarikataHasseiGaku1,
           A.Kashi1 AS KashikataHasseiGaku1,
           A.Sign * (A.Kari1 - A.Kashi1) AS HasseiGaku1,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1) AS Zandaka1,
           A.Kari2 AS KarikataHasseiGaku2,
           A.Kashi2 AS KashikataHasseiGaku2,
           A.Sign * (A.Kari2 - A.Kashi2) AS HasseiGaku2,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2) AS Zandaka2,
           A.Kari3 AS KarikataHasseiGaku3,
           A.Kashi3 AS KashikataHasseiGaku3,
           A.Sign * (A.Kari3 - A.Kashi3) AS HasseiGaku3,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3) AS Zandaka3,
           A.Kari4 AS KarikataHasseiGaku4,
           A.Kashi4 AS KashikataHasseiGaku4,
           A.Sign * (A.Kari4 - A.Kashi4) AS HasseiGaku4,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4) AS Zandaka4,
           A.Kari5 AS KarikataHasseiGaku5,
           A.Kashi5 AS KashikataHasseiGaku5,
           A.Sign * (A.Kari5 - A.Kashi5) AS HasseiGaku5,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5) AS Zandaka5,
           A.Kari6 AS KarikataHasseiGaku6,
           A.Kashi6 AS KashikataHasseiGaku6,
           A.Sign * (A.Kari6 - A.Kashi6) AS HasseiGaku6,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6) AS Zandaka6,
           A.Kari7 AS KarikataHasseiGaku7,
           A.Kashi7 AS KashikataHasseiGaku7,
           A.Sign * (A.Kari7 - A.Kashi7) AS HasseiGaku7,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7) AS Zandaka7,
           A.Kari8 AS KarikataHasseiGaku8,
           A.Kashi8 AS KashikataHasseiGaku8,
           A.Sign * (A.Kari8 - A.Kashi8) AS HasseiGaku8,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8) AS Zandaka8,
           A.Kari9 AS KarikataHasseiGaku9,
           A.Kashi9 AS KashikataHasseiGaku9,
           A.Sign * (A.Kari9 - A.Kashi9) AS HasseiGaku9,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9) AS Zandaka9,
           A.Kari10 AS KarikataHasseiGaku10,
           A.Kashi10 AS KashikataHasseiGaku10,
           A.Sign * (A.Kari10 - A.Kashi10) AS HasseiGaku10,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10) AS Zandaka10,
           A.Kari11 AS KarikataHasseiGaku11,
           A.Kashi11 AS KashikataHasseiGaku11,
           A.Sign * (A.Kari11 - A.Kashi11) AS HasseiGaku11,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11) AS Zandaka11,
           A.Kari12 AS KarikataHasseiGaku12,
           A.Kashi12 AS KashikataHasseiGaku12,
           A.Sign * (A.Kari12 - A.Kashi12) AS HasseiGaku12,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11 + A.Kari12 - A.Kashi12) AS Zandaka12,
           A.Kari13 AS KarikataHasseiGaku13,
           A.Kashi13 AS KashikataHasseiGaku13,
           A.Sign * (A.Kari13 - A.Kashi13) AS HasseiGaku13,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11 + A.Kari12 - A.Kashi12 + A.Kari13 - A.Kashi13) AS Zandaka13
      FROM (SELECT K.KamokuNaibuID,
                   H.HojoNaibuID,
                   K.KamokuCode,
                   K.KamokuCodeChar,
                   H.HojoCode,
                   K.HyojiName AS KamokuHyojiName,
                   H.HojoName,
                   H.HyojiName AS HojoHyojiName,
                   K.YosoKbn,
                   K.KariKashiKbn,
                   K.BSPLKbn,
                   K.TotalHyoKbn,
                   K.TotalLevelKbn,
                   K.TotalSeifuKbn,
                   K.ShukeisakiNaibuID,
                   K.HojoShiyoKbn,
                   K.SpaceHojoShiyoKbn,
                   CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END AS Sign,
                   ISNULL(MAX(Z.KishuZandaka), 0) AS KishuZandaka,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari1N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 THEN J.Kari END), 0) AS Kari1,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi1N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 1 THEN J.Kashi END), 0) AS Kashi1,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari2N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 THEN J.Kari END), 0) AS Kari2,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi2N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 2 THEN J.Kashi END), 0) AS Kashi2,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari3N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 THEN J.Kari END), 0) AS Kari3,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi3N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 3 THEN J.Kashi END), 0) AS Kashi3,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari4N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 THEN J.Kari END), 0) AS Kari4,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi4N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 4 THEN J.Kashi END), 0) AS Kashi4,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari5N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 THEN J.Kari END), 0) AS Kari5,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi5N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 5 THEN J.Kashi END), 0) AS Kashi5,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari6N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 THEN J.Kari END), 0) AS Kari6,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi6N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 6 THEN J.Kashi END), 0) AS Kashi6,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari7N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 THEN J.Kari END), 0) AS Kari7,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi7N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 7 THEN J.Kashi END), 0) AS Kashi7,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari8N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 THEN J.Kari END), 0) AS Kari8,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi8N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 8 THEN J.Kashi END), 0) AS Kashi8,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari9N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 THEN J.Kari END), 0) AS Kari9,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi9N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 9 THEN J.Kashi END), 0) AS Kashi9,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari10N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 THEN J.Kari END), 0) AS Kari10,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi10N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 10 THEN J.Kashi END), 0) AS Kashi10,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari11N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 THEN J.Kari END), 0) AS Kari11,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi11N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 11 THEN J.Kashi END), 0) AS Kashi11,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari12N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 THEN J.Kari END), 0) AS Kari12,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi12N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 12 THEN J.Kashi END), 0) AS Kashi12,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 AND J.KessanNashi = 1 THEN J.Kari END), 0) AS Kari13N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 THEN J.Kari END), 0) AS Kari13,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 AND J.KessanNashi = 1 THEN J.Kashi END), 0) AS Kashi13N,
                   ISNULL(SUM(CASE WHEN J.Tsukisu = 13 THEN J.Kashi END), 0) AS Kashi13
      FROM M_ZaiHojoKamoku AS H
      JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = H.JimushoID AND K.NaibuID = H.NaibuID AND K.KamokuNaibuID = H.KamokuNaibuID
      LEFT JOIN M_ZaiHojoZandaka AS Z ON Z.JimushoID = H.JimushoID AND Z.NaibuID = H.NaibuID AND Z.KamokuNaibuID = H.KamokuNaibuID
                                     AND Z.HojoNaibuID = H.HojoNaibuID AND Z.KiKbn = CAST(@KiKbn AS int)
      LEFT JOIN UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn) AS J ON J.KamokuNaibuID = H.KamokuNaibuID AND J.HojoNaibuID = H.HojoNaibuID
     WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND ISNULL(H.DeleteKbn, 0) = 0
             GROUP BY K.KamokuNaibuID, K.KamokuCode, K.KamokuCodeChar, K.HyojiName, K.YosoKbn, K.KariKashiKbn, K.BSPLKbn, K.TotalHyoKbn, K.TotalLevelKbn, K.TotalSeifuKbn, K.ShukeisakiNaibuID, K.HojoShiyoKbn, K.SpaceHojoShiyoKbn, H.HojoNaibuID, H.HojoCode, H.HojoName, H.HyojiName) AS A
)
GO

-- UF_ZaiFwGetGokeiKamokuZandakaInfo: the balances of each total account (M_ZaiGokeiKamoku) of the year KiKbn, in the
-- columns of C_ZaiGokeiKamokuZandaka plus KamokuKbn '1' (a total account row): the sums over the accounts that total
-- into it (M_ZaiKanjoKamoku.ShukeisakiNaibuID), directly or through total accounts under it (M_ZaiGokeiKamoku.ShukeisakiNaibuID),
-- of their debit and credit totals and opening balances (UF_ZaiFwGetKamokuZandakaInfo), signed by the total account's
-- KariKashiKbn as there. @FukugokanjoOutputKbn is taken and not used: every account counts.
CREATE FUNCTION UF_ZaiFwGetGokeiKamokuZandakaInfo (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @FukugokanjoOutputKbn bit)
RETURNS TABLE
AS
RETURN (
    WITH GokeiTree (GokeiNaibuID, ChildNaibuID) AS (
        SELECT G.GokeiNaibuID, G.GokeiNaibuID
          FROM M_ZaiGokeiKamoku AS G
         WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
        UNION ALL
        SELECT T.GokeiNaibuID, C.GokeiNaibuID
          FROM GokeiTree AS T
          JOIN M_ZaiGokeiKamoku AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.ShukeisakiNaibuID = T.ChildNaibuID
                                    AND C.GokeiNaibuID <> C.ShukeisakiNaibuID
    )
    SELECT B.GokeiNaibuID,
           B.GokeiCode,
           B.GokeiCodeChar,
           B.GokeiHyojiName,
           B.YosoKbn,
           B.KariKashiKbn,
           B.BSPLKbn,
           B.HyoKbn,
           B.LevelKbn,
           B.SeifuKbn,
           B.ShukeisakiNaibuID,
           '1' AS KamokuKbn,
           B.KishuZandaka,
           B.Kari1N AS KarikataHasseiGaku1KessanNashi,
           B.Kashi1N AS KashikataHasseiGaku1KessanNashi,
           B.Sign * (B.Kari1N - B.Kashi1N) AS HasseiGaku1KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N) AS Zandaka1KessanNashi,
           B.Kari2N AS KarikataHasseiGaku2KessanNashi,
           B.Kashi2N AS KashikataHasseiGaku2KessanNashi,
           B.Sign * (B.Kari2N - B.Kashi2N) AS HasseiGaku2KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N) AS Zandaka2KessanNashi,
           B.Kari3N AS KarikataHasseiGaku3KessanNashi,
           B.Kashi3N AS KashikataHasseiGaku3KessanNashi,
           B.Sign * (B.Kari3N - B.Kashi3N) AS HasseiGaku3KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N) AS Zandaka3KessanNashi,
           B.Kari4N AS KarikataHasseiGaku4KessanNashi,
           B.Kashi4N AS KashikataHasseiGaku4KessanNashi,
           B.Sign * (B.Kari4N - B.Kashi4N) AS HasseiGaku4KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N) AS Zandaka4KessanNashi,
           B.Kari5N AS KarikataHasseiGaku5KessanNashi,
           B.Kashi5N AS KashikataHasseiGaku5KessanNashi,
           B.Sign * (B.Kari5N - B.Kashi5N) AS HasseiGaku5KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N) AS Zandaka5KessanNashi,
           B.Kari6N AS KarikataHasseiGaku6KessanNashi,
           B.Kashi6N AS KashikataHasseiGaku6KessanNashi,
           B.Sign * (B.Kari6N - B.Kashi6N) AS HasseiGaku6KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N) AS Zandaka6KessanNashi,
           B.Kari7N AS KarikataHasseiGaku7KessanNashi,
           B.Kashi7N AS KashikataHasseiGaku7KessanNashi,
           B.Sign * (B.Kari7N - B.Kashi7N) AS HasseiGaku7KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N) AS Zandaka7KessanNashi,
           B.Kari8N AS KarikataHasseiGaku8KessanNashi,
           B.Kashi8N AS KashikataHasseiGaku8KessanNashi,
           B.Sign * (B.Kari8N - B.Kashi8N) AS HasseiGaku8KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N) AS Zandaka8KessanNashi,
           B.Kari9N AS KarikataHasseiGaku9KessanNashi,
           B.Kashi9N AS KashikataHasseiGaku9KessanNashi,
           B.Sign * (B.Kari9N - B.Kashi9N) AS HasseiGaku9KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N) AS Zandaka9KessanNashi,
           B.Kari10N AS KarikataHasseiGaku10KessanNashi,
           B.Kashi10N AS KashikataHasseiGaku10KessanNashi,
           B.Sign * (B.Kari10N - B.Kashi10N) AS HasseiGaku10KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N) AS Zandaka10KessanNashi,
           B.Kari11N AS KarikataHasseiGaku11KessanNashi,
           B.Kashi11N AS KashikataHasseiGaku11KessanNashi,
           B.Sign * (B.Kari11N - B.Kashi11N) AS HasseiGaku11KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N + B.Kari11N - B.Kashi11N) AS Zandaka11KessanNashi,
           B.Kari12N AS KarikataHasseiGaku12KessanNashi,
           B.Kashi12N AS KashikataHasseiGaku12KessanNashi,
           B.Sign * (B.Kari12N - B.Kashi12N) AS HasseiGaku12KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N + B.Kari11N - B.Kashi11N + B.Kari12N - B.Kashi12N) AS Zandaka12KessanNashi,
           B.Kari13N AS KarikataHasseiGaku13KessanNashi,
           B.Kashi13N AS KashikataHasseiGaku13KessanNashi,
           B.Sign * (B.Kari13N - B.Kashi13N) AS HasseiGaku13KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N + B.Kari11N - B.Kashi11N + B.Kari12N - B.Kashi12N + B.Kari13N - B.Kashi13N) AS Zandaka13KessanNashi,
           B.Kari1 AS KarikataHasseiGaku1,
           B.Kashi1 AS KashikataHasseiGaku1,
           B.Sign * (B.Kari1 - B.Kashi1) AS HasseiGaku1,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1) AS Zandaka1,
           B.Kari2 AS KarikataHasseiGaku2,
           B.Kashi2 AS KashikataHasseiGaku2,
           B.Sign * (B.Kari2 - B.Kashi2) AS HasseiGaku2,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2) AS Zandaka2,
           B.Kari3 AS KarikataHasseiGaku3,
           B.Kashi3 AS KashikataHasseiGaku3,
           B.Sign * (B.Kari3 - B.Kashi3) AS HasseiGaku3,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3) AS Zandaka3,
           B.Kari4 AS KarikataHasseiGaku4,
           B.Kashi4 AS KashikataHasseiGaku4,
           B.Sign * (B.Kari4 - B.Kashi4) AS HasseiGaku4,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4) AS Zandaka4,
           B.Kari5 AS KarikataHasseiGaku5,
           B.Kashi5 AS KashikataHasseiGaku5,
           B.Sign * (B.Kari5 - B.Kashi5) AS HasseiGaku5,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5) AS Zandaka5,
           B.Kari6 AS KarikataHasseiGaku6,
           B.Kashi6 AS KashikataHasseiGaku6,
           B.Sign * (B.Kari6 - B.Kashi6) AS HasseiGaku6,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6) AS Zandaka6,
           B.Kari7 AS KarikataHasseiGaku7,
           B.Kashi7 AS KashikataHasseiGaku7,
           B.Sign * (B.Kari7 - B.Kashi7) AS HasseiGaku7,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7) AS Zandaka7,
           B.Kari8 AS KarikataHasseiGaku8,
           B.Kashi8 AS KashikataHasseiGaku8,
           B.Sign * (B.Kari8 - B.Kashi8) AS HasseiGaku8,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8) AS Zandaka8,
           B.Kari9 AS KarikataHasseiGaku9,
           B.Kashi9 AS KashikataHasseiGaku9,
           B.Sign * (B.Kari9 - B.Kashi9) AS HasseiGaku9,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9) AS Zandaka9,
           B.Kari10 AS KarikataHasseiGaku10,
           B.Kashi10 AS KashikataHasseiGaku10,
           B.Sign * (B.Kari10 - B.Kashi10) AS HasseiGaku10,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10) AS Zandaka10,
           B.Kari11 AS KarikataHasseiGaku11,
           B.Kashi11 AS KashikataHasseiGaku11,
           B.Sign * (B.Kari11 - B.Kashi11) AS HasseiGaku11,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10 + B.Kari11 - B.Kashi11) AS Zandaka11,
           B.Kari12 AS KarikataHasseiGaku12,
           B.Kashi12 AS KashikataHasseiGaku12,
           B.Sign * (B.Kari12 - B.Kashi12) AS HasseiGaku12,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10 + B.Kari11 - B.Kashi11 + B.Kari12 - B.Kashi12) AS Zandaka12,
           B.Kari13 AS KarikataHasseiGaku13,
           B.Kashi13 AS KashikataHasseiGaku13,
           B.Sign * (B.Kari13 - B.Kashi13) AS HasseiGaku13,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10 + B.Kari11 - B.Kashi11 + B.Kari12 - B.Kashi12 + B.Kari13 - B.Kashi13) AS Zandaka13
      FROM (SELECT B0.GokeiNaibuID, B0.GokeiCode, B0.GokeiCodeChar, B0.GokeiHyojiName, B0.YosoKbn, B0.KariKashiKbn, B0.BSPLKbn, B0.HyoKbn, B0.LevelKbn, B0.SeifuKbn, B0.ShukeisakiNaibuID, B0.Sign, B0.Kari1N, B0.Kashi1N, B0.Kari2N, B0.Kashi2N, B0.Kari3N, B0.Kashi3N, B0.Kari4N, B0.Kashi4N, B0.Kari5N, B0.Kashi5N, B0.Kari6N, B0.Kashi6N, B0.Kari7N, B0.Kashi7N, B0.Kari8N, B0.Kashi8N, B0.Kari9N, B0.Kashi9N, B0.Kari10N, B0.Kashi10N, B0.Kari11N, B0.Kashi11N, B0.Kari12N, B0.Kashi12N, B0.Kari13N, B0.Kashi13N, B0.Kari1, B0.Kashi1, B0.Kari2, B0.Kashi2, B0.Kari3, B0.Kashi3, B0.Kari4, B0.Kashi4, B0.Kari5, B0.Kashi5, B0.Kari6, B0.Kashi6, B0.Kari7, B0.Kashi7, B0.Kari8, B0.Kashi8, B0.Kari9, B0.Kashi9, B0.Kari10, B0.Kashi10, B0.Kari11, B0.Kashi11, B0.Kari12, B0.Kashi12, B0.Kari13, B0.Kashi13, B0.Sign * B0.KishuDr AS KishuZandaka
              FROM (SELECT G.GokeiNaibuID,
                           G.GokeiCode,
                           G.GokeiCodeChar,
                           G.HyojiName AS GokeiHyojiName,
                           G.YosoKbn,
                           G.KariKashiKbn,
                           G.BSPLKbn,
                           G.HyoKbn,
                           G.LevelKbn,
                           G.SeifuKbn,
                           G.ShukeisakiNaibuID,
                           CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END AS Sign,
                           ISNULL(SUM(A.Sign * A.KishuZandaka), 0) AS KishuDr,
                           ISNULL(SUM(A.KarikataHasseiGaku1KessanNashi), 0) AS Kari1N,
                           ISNULL(SUM(A.KashikataHasseiGaku1KessanNashi), 0) AS Kashi1N,
                           ISNULL(SUM(A.KarikataHasseiGaku2KessanNashi), 0) AS Kari2N,
                           ISNULL(SUM(A.KashikataHasseiGaku2KessanNashi), 0) AS Kashi2N,
                           ISNULL(SUM(A.KarikataHasseiGaku3KessanNashi), 0) AS Kari3N,
                           ISNULL(SUM(A.KashikataHasseiGaku3KessanNashi), 0) AS Kashi3N,
                           ISNULL(SUM(A.KarikataHasseiGaku4KessanNashi), 0) AS Kari4N,
                           ISNULL(SUM(A.KashikataHasseiGaku4KessanNashi), 0) AS Kashi4N,
                           ISNULL(SUM(A.KarikataHasseiGaku5KessanNashi), 0) AS Kari5N,
                           ISNULL(SUM(A.KashikataHasseiGaku5KessanNashi), 0) AS Kashi5N,
                           ISNULL(SUM(A.KarikataHasseiGaku6KessanNashi), 0) AS Kari6N,
                           ISNULL(SUM(A.KashikataHasseiGaku6KessanNashi), 0) AS Kashi6N,
                           ISNULL(SUM(A.KarikataHasseiGaku7KessanNashi), 0) AS Kari7N,
                           ISNULL(SUM(A.KashikataHasseiGaku7KessanNashi), 0) AS Kashi7N,
                           ISNULL(SUM(A.KarikataHasseiGaku8KessanNashi), 0) AS Kari8N,
                           ISNULL(SUM(A.KashikataHasseiGaku8KessanNashi), 0) AS Kashi8N,
                           ISNULL(SUM(A.KarikataHasseiGaku9KessanNashi), 0) AS Kari9N,
                           ISNULL(SUM(A.KashikataHasseiGaku9KessanNashi), 0) AS Kashi9N,
                           ISNULL(SUM(A.KarikataHasseiGaku10KessanNashi), 0) AS Kari10N,
                           ISNULL(SUM(A.KashikataHasseiGaku10KessanNashi), 0) AS Kashi10N,
                           ISNULL(SUM(A.KarikataHasseiGaku11KessanNashi), 0) AS Kari11N,
                           ISNULL(SUM(A.KashikataHasseiGaku11KessanNashi), 0) AS Kashi11N,
                           ISNULL(SUM(A.KarikataHasseiGaku12KessanNashi), 0) AS Kari12N,
                           ISNULL(SUM(A.KashikataHasseiGaku12KessanNashi), 0) AS Kashi12N,
                           ISNULL(SUM(A.KarikataHasseiGaku13KessanNashi), 0) AS Kari13N,
                           ISNULL(SUM(A.KashikataHasseiGaku13KessanNashi), 0) AS Kashi13N,
                           ISNULL(SUM(A.KarikataHasseiGaku1), 0) AS Kari1,
                           ISNULL(SUM(A.KashikataHasseiGaku1), 0) AS Kashi1,
                           ISNULL(SUM(A.KarikataHasseiGaku2), 0) AS Kari2,
                           ISNULL(SUM(A.KashikataHasseiGaku2), 0) AS Kashi2,
                           ISNULL(SUM(A.KarikataHasseiGaku3), 0) AS Kari3,
                           ISNULL(SUM(A.KashikataHasseiGaku3), 0) AS Kashi3,
                           ISNULL(SUM(A.KarikataHasseiGaku4), 0) AS Kari4,
                           ISNULL(SUM(A.KashikataHasseiGaku4), 0) AS Kashi4,
                           ISNULL(SUM(A.KarikataHasseiGaku5), 0) AS Kari5,
                           ISNULL(SUM(A.KashikataHasseiGaku5), 0) AS Kashi5,
                           ISNULL(SUM(A.KarikataHasseiGaku6), 0) AS Kari6,
                           ISNULL(SUM(A.KashikataHasseiGaku6), 0) AS Kashi6,
                           ISNULL(SUM(A.KarikataHasseiGaku7), 0) AS Kari7,
                           ISNULL(SUM(A.KashikataHasseiGaku7), 0) AS Kashi7,
                           ISNULL(SUM(A.KarikataHasseiGaku8), 0) AS Kari8,
                           ISNULL(SUM(A.KashikataHasseiGaku8), 0) AS Kashi8,
                           ISNULL(SUM(A.KarikataHasseiGaku9), 0) AS Kari9,
                           ISNULL(SUM(A.KashikataHasseiGaku9), 0) AS Kashi9,
                           ISNULL(SUM(A.KarikataHasseiGaku10), 0) AS Kari10,
                           ISNULL(SUM(A.KashikataHasseiGaku10), 0) AS Kashi10,
                           ISNULL(SUM(A.KarikataHasseiGaku11), 0) AS Kari11,
                           ISNULL(SUM(A.KashikataHasseiGaku11), 0) AS Kashi11,
                           ISNULL(SUM(A.KarikataHasseiGaku12), 0) AS Kari12,
                           ISNULL(SUM(A.KashikataHasseiGaku12), 0) AS Kashi12,
                           ISNULL(SUM(A.KarikataHasseiGaku13), 0) AS Kari13,
                           ISNULL(SUM(A.KashikataHasseiGaku13), 0) AS Kashi13
                      FROM M_ZaiGokeiKamoku AS G
                      LEFT JOIN GokeiTree AS T ON T.GokeiNaibuID = G.GokeiNaibuID
                      LEFT JOIN (SELECT Z.*, CASE WHEN Z.KariKashiKbn = '1' THEN -1 ELSE 1 END AS Sign
                                   FROM UF_ZaiFwGetKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn) AS Z) AS A
                             ON A.ShukeisakiNaibuID = T.ChildNaibuID
                     WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
                     GROUP BY G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.YosoKbn, G.KariKashiKbn, G.BSPLKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID) AS B0) AS B
)
GO

-- UF_ZaiFwGetGokeiKamokuZandakaInfoEx: UF_ZaiFwGetGokeiKamokuZandakaInfo with, for each month, IsItem1-13 and
-- IsItem1-13KessanNashi: the month has debit or credit amounts. @IsItem is taken and not used.
CREATE FUNCTION UF_ZaiFwGetGokeiKamokuZandakaInfoEx (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @FukugokanjoOutputKbn bit, @IsItem int)
RETURNS TABLE
AS
RETURN (
    WITH GokeiTree (GokeiNaibuID, ChildNaibuID) AS (
        SELECT G.GokeiNaibuID, G.GokeiNaibuID
          FROM M_ZaiGokeiKamoku AS G
         WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
        UNION ALL
        SELECT T.GokeiNaibuID, C.GokeiNaibuID
          FROM GokeiTree AS T
          JOIN M_ZaiGokeiKamoku AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.ShukeisakiNaibuID = T.ChildNaibuID
                                    AND C.GokeiNaibuID <> C.ShukeisakiNaibuID
    )
    SELECT B.GokeiNaibuID,
           B.GokeiCode,
           B.GokeiCodeChar,
           B.GokeiHyojiName,
           B.YosoKbn,
           B.KariKashiKbn,
           B.BSPLKbn,
           B.HyoKbn,
           B.LevelKbn,
           B.SeifuKbn,
           B.ShukeisakiNaibuID,
           '1' AS KamokuKbn,
           B.KishuZandaka,
           B.Kari1N AS KarikataHasseiGaku1KessanNashi,
           B.Kashi1N AS KashikataHasseiGaku1KessanNashi,
           B.Sign * (B.Kari1N - B.Kashi1N) AS HasseiGaku1KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N) AS Zandaka1KessanNashi,
           B.Kari2N AS KarikataHasseiGaku2KessanNashi,
           B.Kashi2N AS KashikataHasseiGaku2KessanNashi,
           B.Sign * (B.Kari2N - B.Kashi2N) AS HasseiGaku2KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N) AS Zandaka2KessanNashi,
           B.Kari3N AS KarikataHasseiGaku3KessanNashi,
           B.Kashi3N AS KashikataHasseiGaku3KessanNashi,
           B.Sign * (B.Kari3N - B.Kashi3N) AS HasseiGaku3KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N) AS Zandaka3KessanNashi,
           B.Kari4N AS KarikataHasseiGaku4KessanNashi,
           B.Kashi4N AS KashikataHasseiGaku4KessanNashi,
           B.Sign * (B.Kari4N - B.Kashi4N) AS HasseiGaku4KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N) AS Zandaka4KessanNashi,
           B.Kari5N AS KarikataHasseiGaku5KessanNashi,
           B.Kashi5N AS KashikataHasseiGaku5KessanNashi,
           B.Sign * (B.Kari5N - B.Kashi5N) AS HasseiGaku5KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N) AS Zandaka5KessanNashi,
           B.Kari6N AS KarikataHasseiGaku6KessanNashi,
           B.Kashi6N AS KashikataHasseiGaku6KessanNashi,
           B.Sign * (B.Kari6N - B.Kashi6N) AS HasseiGaku6KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N) AS Zandaka6KessanNashi,
           B.Kari7N AS KarikataHasseiGaku7KessanNashi,
           B.Kashi7N AS KashikataHasseiGaku7KessanNashi,
           B.Sign * (B.Kari7N - B.Kashi7N) AS HasseiGaku7KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N) AS Zandaka7KessanNashi,
           B.Kari8N AS KarikataHasseiGaku8KessanNashi,
           B.Kashi8N AS KashikataHasseiGaku8KessanNashi,
           B.Sign * (B.Kari8N - B.Kashi8N) AS HasseiGaku8KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N) AS Zandaka8KessanNashi,
           B.Kari9N AS KarikataHasseiGaku9KessanNashi,
           B.Kashi9N AS KashikataHasseiGaku9KessanNashi,
           B.Sign * (B.Kari9N - B.Kashi9N) AS HasseiGaku9KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N) AS Zandaka9KessanNashi,
           B.Kari10N AS KarikataHasseiGaku10KessanNashi,
           B.Kashi10N AS KashikataHasseiGaku10KessanNashi,
           B.Sign * (B.Kari10N - B.Kashi10N) AS HasseiGaku10KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N) AS Zandaka10KessanNashi,
           B.Kari11N AS KarikataHasseiGaku11KessanNashi,
           B.Kashi11N AS KashikataHasseiGaku11KessanNashi,
           B.Sign * (B.Kari11N - B.Kashi11N) AS HasseiGaku11KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N + B.Kari11N - B.Kashi11N) AS Zandaka11KessanNashi,
           B.Kari12N AS KarikataHasseiGaku12KessanNashi,
           B.Kashi12N AS KashikataHasseiGaku12KessanNashi,
           B.Sign * (B.Kari12N - B.Kashi12N) AS HasseiGaku12KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N + B.Kari11N - B.Kashi11N + B.Kari12N - B.Kashi12N) AS Zandaka12KessanNashi,
           B.Kari13N AS KarikataHasseiGaku13KessanNashi,
           B.Kashi13N AS KashikataHasseiGaku13KessanNashi,
           B.Sign * (B.Kari13N - B.Kashi13N) AS HasseiGaku13KessanNashi,
           B.KishuZandaka + B.Sign * (B.Kari1N - B.Kashi1N + B.Kari2N - B.Kashi2N + B.Kari3N - B.Kashi3N + B.Kari4N - B.Kashi4N + B.Kari5N - B.Kashi5N + B.Kari6N - B.Kashi6N + B.Kari7N - B.Kashi7N + B.Kari8N - B.Kashi8N + B.Kari9N - B.Kashi9N + B.Kari10N - B.Kashi10N + B.Kari11N - B.Kashi11N + B.Kari12N - B.Kashi12N + B.Kari13N - B.Kashi13N) AS Zandaka13KessanNashi,
           B.Kari1 AS KarikataHasseiGaku1,
           B.Kashi1 AS KashikataHasseiGaku1,
           B.Sign * (B.Kari1 - B.Kashi1) AS HasseiGaku1,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1) AS Zandaka1,
           B.Kari2 AS KarikataHasseiGaku2,
           B.Kashi2 AS KashikataHasseiGaku2,
           B.Sign * (B.Kari2 - B.Kashi2) AS HasseiGaku2,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2) AS Zandaka2,
           B.Kari3 AS KarikataHasseiGaku3,
           B.Kashi3 AS KashikataHasseiGaku3,
           B.Sign * (B.Kari3 - B.Kashi3) AS HasseiGaku3,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3) AS Zandaka3,
           B.Kari4 AS KarikataHasseiGaku4,
           B.Kashi4 AS KashikataHasseiGaku4,
           B.Sign * (B.Kari4 - B.Kashi4) AS HasseiGaku4,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4) AS Zandaka4,
           B.Kari5 AS KarikataHasseiGaku5,
           B.Kashi5 AS KashikataHasseiGaku5,
           B.Sign * (B.Kari5 - B.Kashi5) AS HasseiGaku5,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5) AS Zandaka5,
           B.Kari6 AS KarikataHasseiGaku6,
           B.Kashi6 AS KashikataHasseiGaku6,
           B.Sign * (B.Kari6 - B.Kashi6) AS HasseiGaku6,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6) AS Zandaka6,
           B.Kari7 AS KarikataHasseiGaku7,
           B.Kashi7 AS KashikataHasseiGaku7,
           B.Sign * (B.Kari7 - B.Kashi7) AS HasseiGaku7,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7) AS Zandaka7,
           B.Kari8 AS KarikataHasseiGaku8,
           B.Kashi8 AS KashikataHasseiGaku8,
           B.Sign * (B.Kari8 - B.Kashi8) AS HasseiGaku8,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8) AS Zandaka8,
           B.Kari9 AS KarikataHasseiGaku9,
           B.Kashi9 AS KashikataHasseiGaku9,
           B.Sign * (B.Kari9 - B.Kashi9) AS HasseiGaku9,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9) AS Zandaka9,
           B.Kari10 AS KarikataHasseiGaku10,
           B.Kashi10 AS KashikataHasseiGaku10,
           B.Sign * (B.Kari10 - B.Kashi10) AS HasseiGaku10,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10) AS Zandaka10,
           B.Kari11 AS KarikataHasseiGaku11,
           B.Kashi11 AS KashikataHasseiGaku11,
           B.Sign * (B.Kari11 - B.Kashi11) AS HasseiGaku11,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10 + B.Kari11 - B.Kashi11) AS Zandaka11,
           B.Kari12 AS KarikataHasseiGaku12,
           B.Kashi12 AS KashikataHasseiGaku12,
           B.Sign * (B.Kari12 - B.Kashi12) AS HasseiGaku12,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10 + B.Kari11 - B.Kashi11 + B.Kari12 - B.Kashi12) AS Zandaka12,
           B.Kari13 AS KarikataHasseiGaku13,
           B.Kashi13 AS KashikataHasseiGaku13,
           B.Sign * (B.Kari13 - B.Kashi13) AS HasseiGaku13,
           B.KishuZandaka + B.Sign * (B.Kari1 - B.Kashi1 + B.Kari2 - B.Kashi2 + B.Kari3 - B.Kashi3 + B.Kari4 - B.Kashi4 + B.Kari5 - B.Kashi5 + B.Kari6 - B.Kashi6 + B.Kari7 - B.Kashi7 + B.Kari8 - B.Kashi8 + B.Kari9 - B.Kashi9 + B.Kari10 - B.Kashi10 + B.Kari11 - B.Kashi11 + B.Kari12 - B.Kashi12 + B.Kari13 - B.Kashi13) AS Zandaka13,
           CAST(CASE WHEN B.Kari1N <> 0 OR B.Kashi1N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem1KessanNashi,
           CAST(CASE WHEN B.Kari2N <> 0 OR B.Kashi2N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem2KessanNashi,
           CAST(CASE WHEN B.Kari3N <> 0 OR B.Kashi3N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem3KessanNashi,
           CAST(CASE WHEN B.Kari4N <> 0 OR B.Kashi4N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem4KessanNashi,
           CAST(CASE WHEN B.Kari5N <> 0 OR B.Kashi5N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem5KessanNashi,
           CAST(CASE WHEN B.Kari6N <> 0 OR B.Kashi6N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem6KessanNashi,
           CAST(CASE WHEN B.Kari7N <> 0 OR B.Kashi7N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem7KessanNashi,
           CAST(CASE WHEN B.Kari8N <> 0 OR B.Kashi8N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem8KessanNashi,
           CAST(CASE WHEN B.Kari9N <> 0 OR B.Kashi9N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem9KessanNashi,
           CAST(CASE WHEN B.Kari10N <> 0 OR B.Kashi10N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem10KessanNashi,
           CAST(CASE WHEN B.Kari11N <> 0 OR B.Kashi11N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem11KessanNashi,
           CAST(CASE WHEN B.Kari12N <> 0 OR B.Kashi12N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem12KessanNashi,
           CAST(CASE WHEN B.Kari13N <> 0 OR B.Kashi13N <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem13KessanNashi,
           CAST(CASE WHEN B.Kari1 <> 0 OR B.Kashi1 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem1,
           CAST(CASE WHEN B.Kari2 <> 0 OR B.Kashi2 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem2,
           CAST(CASE WHEN B.Kari3 <> 0 OR B.Kashi3 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem3,
           CAST(CASE WHEN B.Kari4 <> 0 OR B.Kashi4 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem4,
           CAST(CASE WHEN B.Kari5 <> 0 OR B.Kashi5 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem5,
           CAST(CASE WHEN B.Kari6 <> 0 OR B.Kashi6 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem6,
           CAST(CASE WHEN B.Kari7 <> 0 OR B.Kashi7 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem7,
           CAST(CASE WHEN B.Kari8 <> 0 OR B.Kashi8 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem8,
           CAST(CASE WHEN B.Kari9 <> 0 OR B.Kashi9 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem9,
           CAST(CASE WHEN B.Kari10 <> 0 OR B.Kashi10 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem10,
           CAST(CASE WHEN B.Kari11 <> 0 OR B.Kashi11 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem11,
           CAST(CASE WHEN B.Kari12 <> 0 OR B.Kashi12 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem12,
           CAST(CASE WHEN B.Kari13 <> 0 OR B.Kashi13 <> 0 THEN 1 ELSE 0 END AS bit) AS IsItem13
      FROM (SELECT B0.GokeiNaibuID, B0.GokeiCode, B0.GokeiCodeChar, B0.GokeiHyojiName, B0.YosoKbn, B0.KariKashiKbn, B0.BSPLKbn, B0.HyoKbn, B0.LevelKbn, B0.SeifuKbn, B0.ShukeisakiNaibuID, B0.Sign, B0.Kari1N, B0.Kashi1N, B0.Kari2N, B0.Kashi2N, B0.Kari3N, B0.Kashi3N, B0.Kari4N, B0.Kashi4N, B0.Kari5N, B0.Kashi5N, B0.Kari6N, B0.Kashi6N, B0.Kari7N, B0.Kashi7N, B0.Kari8N, B0.Kashi8N, B0.Kari9N, B0.Kashi9N, B0.Kari10N, B0.Kashi10N, B0.Kari11N, B0.Kashi11N, B0.Kari12N, B0.Kashi12N, B0.Kari13N, B0.Kashi13N, B0.Kari1, B0.Kashi1, B0.Kari2, B0.Kashi2, B0.Kari3, B0.Kashi3, B0.Kari4, B0.Kashi4, B0.Kari5, B0.Kashi5, B0.Kari6, B0.Kashi6, B0.Kari7, B0.Kashi7, B0.Kari8, B0.Kashi8, B0.Kari9, B0.Kashi9, B0.Kari10, B0.Kashi10, B0.Kari11, B0.Kashi11, B0.Kari12, B0.Kashi12, B0.Kari13, B0.Kashi13, B0.Sign * B0.KishuDr AS KishuZandaka
              FROM (SELECT G.GokeiNaibuID,
                           G.GokeiCode,
                           G.GokeiCodeChar,
                           G.HyojiName AS GokeiHyojiName,
                           G.YosoKbn,
                           G.KariKashiKbn,
                           G.BSPLKbn,
                           G.HyoKbn,
                           G.LevelKbn,
                           G.SeifuKbn,
                           G.ShukeisakiNaibuID,
                           CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END AS Sign,
                           ISNULL(SUM(A.Sign * A.KishuZandaka), 0) AS KishuDr,
                           ISNULL(SUM(A.KarikataHasseiGaku1KessanNashi), 0) AS Kari1N,
                           ISNULL(SUM(A.KashikataHasseiGaku1KessanNashi), 0) AS Kashi1N,
                           ISNULL(SUM(A.KarikataHasseiGaku2KessanNashi), 0) AS Kari2N,
                           ISNULL(SUM(A.KashikataHasseiGaku2KessanNashi), 0) AS Kashi2N,
                           ISNULL(SUM(A.KarikataHasseiGaku3KessanNashi), 0) AS Kari3N,
                           ISNULL(SUM(A.KashikataHasseiGaku3KessanNashi), 0) AS Kashi3N,
                           ISNULL(SUM(A.KarikataHasseiGaku4KessanNashi), 0) AS Kari4N,
                           ISNULL(SUM(A.KashikataHasseiGaku4KessanNashi), 0) AS Kashi4N,
                           ISNULL(SUM(A.KarikataHasseiGaku5KessanNashi), 0) AS Kari5N,
                           ISNULL(SUM(A.KashikataHasseiGaku5KessanNashi), 0) AS Kashi5N,
                           ISNULL(SUM(A.KarikataHasseiGaku6KessanNashi), 0) AS Kari6N,
                           ISNULL(SUM(A.KashikataHasseiGaku6KessanNashi), 0) AS Kashi6N,
                           ISNULL(SUM(A.KarikataHasseiGaku7KessanNashi), 0) AS Kari7N,
                           ISNULL(SUM(A.KashikataHasseiGaku7KessanNashi), 0) AS Kashi7N,
                           ISNULL(SUM(A.KarikataHasseiGaku8KessanNashi), 0) AS Kari8N,
                           ISNULL(SUM(A.KashikataHasseiGaku8KessanNashi), 0) AS Kashi8N,
                           ISNULL(SUM(A.KarikataHasseiGaku9KessanNashi), 0) AS Kari9N,
                           ISNULL(SUM(A.KashikataHasseiGaku9KessanNashi), 0) AS Kashi9N,
                           ISNULL(SUM(A.KarikataHasseiGaku10KessanNashi), 0) AS Kari10N,
                           ISNULL(SUM(A.KashikataHasseiGaku10KessanNashi), 0) AS Kashi10N,
                           ISNULL(SUM(A.KarikataHasseiGaku11KessanNashi), 0) AS Kari11N,
                           ISNULL(SUM(A.KashikataHasseiGaku11KessanNashi), 0) AS Kashi11N,
                           ISNULL(SUM(A.KarikataHasseiGaku12KessanNashi), 0) AS Kari12N,
                           ISNULL(SUM(A.KashikataHasseiGaku12KessanNashi), 0) AS Kashi12N,
                           ISNULL(SUM(A.KarikataHasseiGaku13KessanNashi), 0) AS Kari13N,
                           ISNULL(SUM(A.KashikataHasseiGaku13KessanNashi), 0) AS Kashi13N,
                           ISNULL(SUM(A.KarikataHasseiGaku1), 0) AS Kari1,
                           ISNULL(SUM(A.KashikataHasseiGaku1), 0) AS Kashi1,
                           ISNULL(SUM(A.KarikataHasseiGaku2), 0) AS Kari2,
                           ISNULL(SUM(A.KashikataHasseiGaku2), 0) AS Kashi2,
                           ISNULL(SUM(A.KarikataHasseiGaku3), 0) AS Kari3,
                           ISNULL(SUM(A.KashikataHasseiGaku3), 0) AS Kashi3,
                           ISNULL(SUM(A.KarikataHasseiGaku4), 0) AS Kari4,
                           ISNULL(SUM(A.KashikataHasseiGaku4), 0) AS Kashi4,
                           ISNULL(SUM(A.KarikataHasseiGaku5), 0) AS Kari5,
                           ISNULL(SUM(A.KashikataHasseiGaku5), 0) AS Kashi5,
                           ISNULL(SUM(A.KarikataHasseiGaku6), 0) AS Kari6,
                           ISNULL(SUM(A.KashikataHasseiGaku6), 0) AS Kashi6,
                           ISNULL(SUM(A.KarikataHasseiGaku7), 0) AS Kari7,
                           ISNULL(SUM(A.KashikataHasseiGaku7), 0) AS Kashi7,
                           ISNULL(SUM(A.KarikataHasseiGaku8), 0) AS Kari8,
                           ISNULL(SUM(A.KashikataHasseiGaku8), 0) AS Kashi8,
                           ISNULL(SUM(A.KarikataHasseiGaku9), 0) AS Kari9,
                           ISNULL(SUM(A.KashikataHasseiGaku9), 0) AS Kashi9,
                           ISNULL(SUM(A.KarikataHasseiGaku10), 0) AS Kari10,
                           ISNULL(SUM(A.KashikataHasseiGaku10), 0) AS Kashi10,
                           ISNULL(SUM(A.KarikataHasseiGaku11), 0) AS Kari11,
                           ISNULL(SUM(A.KashikataHasseiGaku11), 0) AS Kashi11,
                           ISNULL(SUM(A.KarikataHasseiGaku12), 0) AS Kari12,
                           ISNULL(SUM(A.KashikataHasseiGaku12), 0) AS Kashi12,
                           ISNULL(SUM(A.KarikataHasseiGaku13), 0) AS Kari13,
                           ISNULL(SUM(A.KashikataHasseiGaku13), 0) AS Kashi13
                      FROM M_ZaiGokeiKamoku AS G
                      LEFT JOIN GokeiTree AS T ON T.GokeiNaibuID = G.GokeiNaibuID
                      LEFT JOIN (SELECT Z.*, CASE WHEN Z.KariKashiKbn = '1' THEN -1 ELSE 1 END AS Sign
                                   FROM UF_ZaiFwGetKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn) AS Z) AS A
                             ON A.ShukeisakiNaibuID = T.ChildNaibuID
                     WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
                     GROUP BY G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.YosoKbn, G.KariKashiKbn, G.BSPLKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID) AS B0) AS B
)
GO

-- UF_FwkSplitText: the items of a comma-separated text (e.g. '12,15,20'), one row each, trimmed; empty items and a
-- NULL text give no rows.
CREATE FUNCTION UF_FwkSplitText (@Text nvarchar(max))
RETURNS TABLE
AS
RETURN (
    WITH Parts (Item, Rest) AS (
        SELECT CAST(NULL AS nvarchar(max)), CAST(@Text + ',' AS nvarchar(max))
        UNION ALL
        SELECT CAST(LEFT(Rest, CHARINDEX(',', Rest) - 1) AS nvarchar(max)), CAST(SUBSTRING(Rest, CHARINDEX(',', Rest) + 1, LEN(Rest)) AS nvarchar(max))
          FROM Parts
         WHERE CHARINDEX(',', Rest) > 0
    )
    SELECT LTRIM(RTRIM(Item)) AS Item
      FROM Parts
     WHERE Item IS NOT NULL AND LTRIM(RTRIM(Item)) <> ''
)
GO

-- UF_ZaiFw2GetKanjoAndHojoZandaka: the account rows of UF_ZaiFwGetKamokuZandakaInfo (no HojoNaibuID, no HojoCode) and the
-- sub-account rows of UF_ZaiFwGetHojoZandakaInfo together. @KakuchoKbn is taken and not used.
CREATE FUNCTION UF_ZaiFw2GetKanjoAndHojoZandaka (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @KakuchoKbn nvarchar(2))
RETURNS TABLE
AS
RETURN (
    SELECT * FROM UF_ZaiFwGetKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn)
    UNION ALL
    SELECT * FROM UF_ZaiFwGetHojoZandakaInfo(@JimushoID, @NaibuID, @KiKbn)
)
GO

-- UF_ZaiFw2GetKanjoZandakaAndKoteihi: the account rows of UF_ZaiFwGetKamokuZandakaInfo with, for each month, the fixed
-- cost part of the month's change (Koteihi: HasseiGaku x M_ZaiKoteihiHiritsu.KoteihiHiritsu % of the account and year,
-- rounded; 0 without a ratio), the variable part (Hendohi: the rest), and both summed from month 1 (...Ruikei).
CREATE FUNCTION UF_ZaiFw2GetKanjoZandakaAndKoteihi (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT A.*,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi1KessanNashi,
           A.HasseiGaku1KessanNashi - ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi1KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei1KessanNashi,
           A.HasseiGaku1KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei1KessanNashi,
           ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi2KessanNashi,
           A.HasseiGaku2KessanNashi - ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi2KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei2KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei2KessanNashi,
           ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi3KessanNashi,
           A.HasseiGaku3KessanNashi - ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi3KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei3KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei3KessanNashi,
           ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi4KessanNashi,
           A.HasseiGaku4KessanNashi - ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi4KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei4KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei4KessanNashi,
           ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi5KessanNashi,
           A.HasseiGaku5KessanNashi - ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi5KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei5KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei5KessanNashi,
           ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi6KessanNashi,
           A.HasseiGaku6KessanNashi - ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi6KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei6KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei6KessanNashi,
           ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi7KessanNashi,
           A.HasseiGaku7KessanNashi - ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi7KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei7KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi + A.HasseiGaku7KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei7KessanNashi,
           ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi8KessanNashi,
           A.HasseiGaku8KessanNashi - ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi8KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei8KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi + A.HasseiGaku7KessanNashi + A.HasseiGaku8KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei8KessanNashi,
           ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi9KessanNashi,
           A.HasseiGaku9KessanNashi - ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi9KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei9KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi + A.HasseiGaku7KessanNashi + A.HasseiGaku8KessanNashi + A.HasseiGaku9KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei9KessanNashi,
           ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi10KessanNashi,
           A.HasseiGaku10KessanNashi - ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi10KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei10KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi + A.HasseiGaku7KessanNashi + A.HasseiGaku8KessanNashi + A.HasseiGaku9KessanNashi + A.HasseiGaku10KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei10KessanNashi,
           ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi11KessanNashi,
           A.HasseiGaku11KessanNashi - ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi11KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei11KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi + A.HasseiGaku7KessanNashi + A.HasseiGaku8KessanNashi + A.HasseiGaku9KessanNashi + A.HasseiGaku10KessanNashi + A.HasseiGaku11KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei11KessanNashi,
           ROUND(A.HasseiGaku12KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi12KessanNashi,
           A.HasseiGaku12KessanNashi - ROUND(A.HasseiGaku12KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi12KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei12KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi + A.HasseiGaku7KessanNashi + A.HasseiGaku8KessanNashi + A.HasseiGaku9KessanNashi + A.HasseiGaku10KessanNashi + A.HasseiGaku11KessanNashi + A.HasseiGaku12KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei12KessanNashi,
           ROUND(A.HasseiGaku13KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi13KessanNashi,
           A.HasseiGaku13KessanNashi - ROUND(A.HasseiGaku13KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi13KessanNashi,
           ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku13KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei13KessanNashi,
           A.HasseiGaku1KessanNashi + A.HasseiGaku2KessanNashi + A.HasseiGaku3KessanNashi + A.HasseiGaku4KessanNashi + A.HasseiGaku5KessanNashi + A.HasseiGaku6KessanNashi + A.HasseiGaku7KessanNashi + A.HasseiGaku8KessanNashi + A.HasseiGaku9KessanNashi + A.HasseiGaku10KessanNashi + A.HasseiGaku11KessanNashi + A.HasseiGaku12KessanNashi + A.HasseiGaku13KessanNashi - (ROUND(A.HasseiGaku1KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku13KessanNashi * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei13KessanNashi,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi1,
           A.HasseiGaku1 - ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi1,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei1,
           A.HasseiGaku1 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei1,
           ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi2,
           A.HasseiGaku2 - ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi2,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei2,
           A.HasseiGaku1 + A.HasseiGaku2 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei2,
           ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi3,
           A.HasseiGaku3 - ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi3,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei3,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei3,
           ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi4,
           A.HasseiGaku4 - ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi4,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei4,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei4,
           ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi5,
           A.HasseiGaku5 - ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi5,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei5,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei5,
           ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi6,
           A.HasseiGaku6 - ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi6,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei6,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei6,
           ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi7,
           A.HasseiGaku7 - ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi7,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei7,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 + A.HasseiGaku7 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei7,
           ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi8,
           A.HasseiGaku8 - ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi8,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei8,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 + A.HasseiGaku7 + A.HasseiGaku8 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei8,
           ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi9,
           A.HasseiGaku9 - ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi9,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei9,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 + A.HasseiGaku7 + A.HasseiGaku8 + A.HasseiGaku9 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei9,
           ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi10,
           A.HasseiGaku10 - ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi10,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei10,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 + A.HasseiGaku7 + A.HasseiGaku8 + A.HasseiGaku9 + A.HasseiGaku10 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei10,
           ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi11,
           A.HasseiGaku11 - ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi11,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei11,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 + A.HasseiGaku7 + A.HasseiGaku8 + A.HasseiGaku9 + A.HasseiGaku10 + A.HasseiGaku11 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei11,
           ROUND(A.HasseiGaku12 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi12,
           A.HasseiGaku12 - ROUND(A.HasseiGaku12 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi12,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei12,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 + A.HasseiGaku7 + A.HasseiGaku8 + A.HasseiGaku9 + A.HasseiGaku10 + A.HasseiGaku11 + A.HasseiGaku12 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei12,
           ROUND(A.HasseiGaku13 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Koteihi13,
           A.HasseiGaku13 - ROUND(A.HasseiGaku13 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS Hendohi13,
           ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku13 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) AS KoteihiRuikei13,
           A.HasseiGaku1 + A.HasseiGaku2 + A.HasseiGaku3 + A.HasseiGaku4 + A.HasseiGaku5 + A.HasseiGaku6 + A.HasseiGaku7 + A.HasseiGaku8 + A.HasseiGaku9 + A.HasseiGaku10 + A.HasseiGaku11 + A.HasseiGaku12 + A.HasseiGaku13 - (ROUND(A.HasseiGaku1 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku2 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku3 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku4 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku5 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku6 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku7 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku8 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku9 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku10 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku11 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku12 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0) + ROUND(A.HasseiGaku13 * ISNULL(R.KoteihiHiritsu, 0) / 100, 0)) AS HendohiRuikei13
      FROM UF_ZaiFwGetKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn) AS A
      LEFT JOIN M_ZaiKoteihiHiritsu AS R ON R.JimushoID = @JimushoID AND R.NaibuID = @NaibuID AND R.KamokuNaibuID = A.KamokuNaibuID
                                        AND R.KiKbn = CAST(@KiKbn AS int)
)
GO

-- UP_ZaiFw2GetShiwakeDenpyoJoinShikinGuriName: the live vouchers of the client (M_ZaiShiwakeDenpyo, DeleteKbn 0), in the
-- columns of C_ZaiShikinGuriShukei, each with the code of every cash-flow item (M_ZaiShikinGuriName of the office and
-- @GyoshuKbn) whose debit and credit elements (Kari/KashiYosoShikibetsuID -> M_ZaiYosoShikibetsu.YosoKbn, KamokuKbn 0)
-- hold the voucher's debit and credit accounts (M_ZaiKanjoKamoku.YosoKbn starting with the element's YosoKbn).
CREATE PROCEDURE UP_ZaiFw2GetShiwakeDenpyoJoinShikinGuriName
    @JimushoID nvarchar(20),
    @NaibuID int,
    @GyoshuKbn nvarchar(2)
AS
SELECT D.JimushoID, D.NaibuID, D.KessanKbn, D.InputSortNumber, D.DenpyoNumber, D.DenpyoDate,
       D.KariKamokuNaibuID, D.KashiKamokuNaibuID, D.Kingaku,
       KariK.KamokuCodeChar AS KariKamokuCodeChar, KashiK.KamokuCodeChar AS KashiKamokuCodeChar, N.ShikinGuriCode
  FROM M_ZaiShiwakeDenpyo AS D
  JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = D.JimushoID AND KariK.NaibuID = D.NaibuID AND KariK.KamokuNaibuID = D.KariKamokuNaibuID
  JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = D.JimushoID AND KashiK.NaibuID = D.NaibuID AND KashiK.KamokuNaibuID = D.KashiKamokuNaibuID
  JOIN M_ZaiShikinGuriName AS N ON N.JimushoID = D.JimushoID AND N.GyoshuKbn = @GyoshuKbn
  JOIN M_ZaiYosoShikibetsu AS KariY ON KariY.JimushoID = D.JimushoID AND KariY.KamokuKbn = '0' AND KariY.YosoShikibetsuID = N.KariYosoShikibetsuID
  JOIN M_ZaiYosoShikibetsu AS KashiY ON KashiY.JimushoID = D.JimushoID AND KashiY.KamokuKbn = '0' AND KashiY.YosoShikibetsuID = N.KashiYosoShikibetsuID
 WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
   AND KariK.YosoKbn LIKE KariY.YosoKbn + '%'
   AND KashiK.YosoKbn LIKE KashiY.YosoKbn + '%'
 ORDER BY D.DenpyoDate, D.InputSortNumber
GO

-- UF_ZaiFwGetKamokuZandakaInfoSeiki: UF_ZaiFwGetKamokuZandakaInfo one row per account and month (Tsukisu 1-13):
-- KamokuKbn '0', the account, KiKbn, Tsukisu, the balance at the end of the month before (ZengetsuZandaka, the opening
-- balance for month 1), the month's debit and credit totals (KariHassei, KashiHassei), change and balance; with the
-- settlement vouchers when @KessanUmuKbn is 1, else without them (the ...KessanNashi columns).
CREATE FUNCTION UF_ZaiFwGetKamokuZandakaInfoSeiki (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @KessanUmuKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT '0' AS KamokuKbn, A.KamokuNaibuID, A.KamokuNaibuID AS GokeiNaibuID, A.KamokuCode, A.KamokuCodeChar, A.KamokuHyojiName,
           A.YosoKbn, A.KariKashiKbn, A.BSPLKbn, A.TotalSeifuKbn, A.ShukeisakiNaibuID,
           CAST(@KiKbn AS int) AS KiKbn, M.Tsukisu,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN A.KishuZandaka WHEN 2 THEN A.Zandaka1 WHEN 3 THEN A.Zandaka2 WHEN 4 THEN A.Zandaka3 WHEN 5 THEN A.Zandaka4 WHEN 6 THEN A.Zandaka5 WHEN 7 THEN A.Zandaka6 WHEN 8 THEN A.Zandaka7 WHEN 9 THEN A.Zandaka8 WHEN 10 THEN A.Zandaka9 WHEN 11 THEN A.Zandaka10 WHEN 12 THEN A.Zandaka11 WHEN 13 THEN A.Zandaka12 END ELSE CASE M.Tsukisu WHEN 1 THEN A.KishuZandaka WHEN 2 THEN A.Zandaka1KessanNashi WHEN 3 THEN A.Zandaka2KessanNashi WHEN 4 THEN A.Zandaka3KessanNashi WHEN 5 THEN A.Zandaka4KessanNashi WHEN 6 THEN A.Zandaka5KessanNashi WHEN 7 THEN A.Zandaka6KessanNashi WHEN 8 THEN A.Zandaka7KessanNashi WHEN 9 THEN A.Zandaka8KessanNashi WHEN 10 THEN A.Zandaka9KessanNashi WHEN 11 THEN A.Zandaka10KessanNashi WHEN 12 THEN A.Zandaka11KessanNashi WHEN 13 THEN A.Zandaka12KessanNashi END END AS ZengetsuZandaka,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN A.KarikataHasseiGaku1 WHEN 2 THEN A.KarikataHasseiGaku2 WHEN 3 THEN A.KarikataHasseiGaku3 WHEN 4 THEN A.KarikataHasseiGaku4 WHEN 5 THEN A.KarikataHasseiGaku5 WHEN 6 THEN A.KarikataHasseiGaku6 WHEN 7 THEN A.KarikataHasseiGaku7 WHEN 8 THEN A.KarikataHasseiGaku8 WHEN 9 THEN A.KarikataHasseiGaku9 WHEN 10 THEN A.KarikataHasseiGaku10 WHEN 11 THEN A.KarikataHasseiGaku11 WHEN 12 THEN A.KarikataHasseiGaku12 WHEN 13 THEN A.KarikataHasseiGaku13 END ELSE CASE M.Tsukisu WHEN 1 THEN A.KarikataHasseiGaku1KessanNashi WHEN 2 THEN A.KarikataHasseiGaku2KessanNashi WHEN 3 THEN A.KarikataHasseiGaku3KessanNashi WHEN 4 THEN A.KarikataHasseiGaku4KessanNashi WHEN 5 THEN A.KarikataHasseiGaku5KessanNashi WHEN 6 THEN A.KarikataHasseiGaku6KessanNashi WHEN 7 THEN A.KarikataHasseiGaku7KessanNashi WHEN 8 THEN A.KarikataHasseiGaku8KessanNashi WHEN 9 THEN A.KarikataHasseiGaku9KessanNashi WHEN 10 THEN A.KarikataHasseiGaku10KessanNashi WHEN 11 THEN A.KarikataHasseiGaku11KessanNashi WHEN 12 THEN A.KarikataHasseiGaku12KessanNashi WHEN 13 THEN A.KarikataHasseiGaku13KessanNashi END END AS KariHassei,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN A.KashikataHasseiGaku1 WHEN 2 THEN A.KashikataHasseiGaku2 WHEN 3 THEN A.KashikataHasseiGaku3 WHEN 4 THEN A.KashikataHasseiGaku4 WHEN 5 THEN A.KashikataHasseiGaku5 WHEN 6 THEN A.KashikataHasseiGaku6 WHEN 7 THEN A.KashikataHasseiGaku7 WHEN 8 THEN A.KashikataHasseiGaku8 WHEN 9 THEN A.KashikataHasseiGaku9 WHEN 10 THEN A.KashikataHasseiGaku10 WHEN 11 THEN A.KashikataHasseiGaku11 WHEN 12 THEN A.KashikataHasseiGaku12 WHEN 13 THEN A.KashikataHasseiGaku13 END ELSE CASE M.Tsukisu WHEN 1 THEN A.KashikataHasseiGaku1KessanNashi WHEN 2 THEN A.KashikataHasseiGaku2KessanNashi WHEN 3 THEN A.KashikataHasseiGaku3KessanNashi WHEN 4 THEN A.KashikataHasseiGaku4KessanNashi WHEN 5 THEN A.KashikataHasseiGaku5KessanNashi WHEN 6 THEN A.KashikataHasseiGaku6KessanNashi WHEN 7 THEN A.KashikataHasseiGaku7KessanNashi WHEN 8 THEN A.KashikataHasseiGaku8KessanNashi WHEN 9 THEN A.KashikataHasseiGaku9KessanNashi WHEN 10 THEN A.KashikataHasseiGaku10KessanNashi WHEN 11 THEN A.KashikataHasseiGaku11KessanNashi WHEN 12 THEN A.KashikataHasseiGaku12KessanNashi WHEN 13 THEN A.KashikataHasseiGaku13KessanNashi END END AS KashiHassei,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN A.HasseiGaku1 WHEN 2 THEN A.HasseiGaku2 WHEN 3 THEN A.HasseiGaku3 WHEN 4 THEN A.HasseiGaku4 WHEN 5 THEN A.HasseiGaku5 WHEN 6 THEN A.HasseiGaku6 WHEN 7 THEN A.HasseiGaku7 WHEN 8 THEN A.HasseiGaku8 WHEN 9 THEN A.HasseiGaku9 WHEN 10 THEN A.HasseiGaku10 WHEN 11 THEN A.HasseiGaku11 WHEN 12 THEN A.HasseiGaku12 WHEN 13 THEN A.HasseiGaku13 END ELSE CASE M.Tsukisu WHEN 1 THEN A.HasseiGaku1KessanNashi WHEN 2 THEN A.HasseiGaku2KessanNashi WHEN 3 THEN A.HasseiGaku3KessanNashi WHEN 4 THEN A.HasseiGaku4KessanNashi WHEN 5 THEN A.HasseiGaku5KessanNashi WHEN 6 THEN A.HasseiGaku6KessanNashi WHEN 7 THEN A.HasseiGaku7KessanNashi WHEN 8 THEN A.HasseiGaku8KessanNashi WHEN 9 THEN A.HasseiGaku9KessanNashi WHEN 10 THEN A.HasseiGaku10KessanNashi WHEN 11 THEN A.HasseiGaku11KessanNashi WHEN 12 THEN A.HasseiGaku12KessanNashi WHEN 13 THEN A.HasseiGaku13KessanNashi END END AS HasseiGaku,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN A.Zandaka1 WHEN 2 THEN A.Zandaka2 WHEN 3 THEN A.Zandaka3 WHEN 4 THEN A.Zandaka4 WHEN 5 THEN A.Zandaka5 WHEN 6 THEN A.Zandaka6 WHEN 7 THEN A.Zandaka7 WHEN 8 THEN A.Zandaka8 WHEN 9 THEN A.Zandaka9 WHEN 10 THEN A.Zandaka10 WHEN 11 THEN A.Zandaka11 WHEN 12 THEN A.Zandaka12 WHEN 13 THEN A.Zandaka13 END ELSE CASE M.Tsukisu WHEN 1 THEN A.Zandaka1KessanNashi WHEN 2 THEN A.Zandaka2KessanNashi WHEN 3 THEN A.Zandaka3KessanNashi WHEN 4 THEN A.Zandaka4KessanNashi WHEN 5 THEN A.Zandaka5KessanNashi WHEN 6 THEN A.Zandaka6KessanNashi WHEN 7 THEN A.Zandaka7KessanNashi WHEN 8 THEN A.Zandaka8KessanNashi WHEN 9 THEN A.Zandaka9KessanNashi WHEN 10 THEN A.Zandaka10KessanNashi WHEN 11 THEN A.Zandaka11KessanNashi WHEN 12 THEN A.Zandaka12KessanNashi WHEN 13 THEN A.Zandaka13KessanNashi END END AS Zandaka
      FROM UF_ZaiFwGetKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn) AS A
     CROSS JOIN (SELECT 1 AS Tsukisu UNION ALL SELECT 2 UNION ALL SELECT 3 UNION ALL SELECT 4 UNION ALL SELECT 5 UNION ALL SELECT 6 UNION ALL SELECT 7 UNION ALL SELECT 8 UNION ALL SELECT 9 UNION ALL SELECT 10 UNION ALL SELECT 11 UNION ALL SELECT 12 UNION ALL SELECT 13) AS M
)
GO

-- UF_ZaiFwGetGokeiKamokuZandakaInfoSeiki: as UF_ZaiFwGetKamokuZandakaInfoSeiki, for the accounts (KamokuKbn '0', GokeiNaibuID
-- the account's KamokuNaibuID) and the total accounts of UF_ZaiFwGetGokeiKamokuZandakaInfo (KamokuKbn '1', TotalSeifuKbn
-- their SeifuKbn). TotalSeifuKbn is given as its one caller (025 ZaiSwShisanhyoKanjoShukeiDac) reads it, an int that is
-- 1 for 'P' (0 for 'M'). The fifth argument is taken and not used.
CREATE FUNCTION UF_ZaiFwGetGokeiKamokuZandakaInfoSeiki (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @KessanUmuKbn int, @Option int)
RETURNS TABLE
AS
RETURN (
    SELECT KamokuKbn, KamokuNaibuID, GokeiNaibuID, KamokuCode, KamokuCodeChar, KamokuHyojiName, YosoKbn, KariKashiKbn, BSPLKbn,
           CASE TotalSeifuKbn WHEN 'P' THEN 1 ELSE 0 END AS TotalSeifuKbn, ShukeisakiNaibuID, KiKbn, Tsukisu, ZengetsuZandaka, KariHassei, KashiHassei, HasseiGaku, Zandaka
      FROM UF_ZaiFwGetKamokuZandakaInfoSeiki(@JimushoID, @NaibuID, @KiKbn, @KessanUmuKbn)
    UNION ALL
    SELECT '1', NULL, G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.GokeiHyojiName, G.YosoKbn, G.KariKashiKbn, G.BSPLKbn,
           CASE G.SeifuKbn WHEN 'P' THEN 1 ELSE 0 END, G.ShukeisakiNaibuID, CAST(@KiKbn AS int), M.Tsukisu,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN G.KishuZandaka WHEN 2 THEN G.Zandaka1 WHEN 3 THEN G.Zandaka2 WHEN 4 THEN G.Zandaka3 WHEN 5 THEN G.Zandaka4 WHEN 6 THEN G.Zandaka5 WHEN 7 THEN G.Zandaka6 WHEN 8 THEN G.Zandaka7 WHEN 9 THEN G.Zandaka8 WHEN 10 THEN G.Zandaka9 WHEN 11 THEN G.Zandaka10 WHEN 12 THEN G.Zandaka11 WHEN 13 THEN G.Zandaka12 END ELSE CASE M.Tsukisu WHEN 1 THEN G.KishuZandaka WHEN 2 THEN G.Zandaka1KessanNashi WHEN 3 THEN G.Zandaka2KessanNashi WHEN 4 THEN G.Zandaka3KessanNashi WHEN 5 THEN G.Zandaka4KessanNashi WHEN 6 THEN G.Zandaka5KessanNashi WHEN 7 THEN G.Zandaka6KessanNashi WHEN 8 THEN G.Zandaka7KessanNashi WHEN 9 THEN G.Zandaka8KessanNashi WHEN 10 THEN G.Zandaka9KessanNashi WHEN 11 THEN G.Zandaka10KessanNashi WHEN 12 THEN G.Zandaka11KessanNashi WHEN 13 THEN G.Zandaka12KessanNashi END END AS ZengetsuZandaka,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN G.KarikataHasseiGaku1 WHEN 2 THEN G.KarikataHasseiGaku2 WHEN 3 THEN G.KarikataHasseiGaku3 WHEN 4 THEN G.KarikataHasseiGaku4 WHEN 5 THEN G.KarikataHasseiGaku5 WHEN 6 THEN G.KarikataHasseiGaku6 WHEN 7 THEN G.KarikataHasseiGaku7 WHEN 8 THEN G.KarikataHasseiGaku8 WHEN 9 THEN G.KarikataHasseiGaku9 WHEN 10 THEN G.KarikataHasseiGaku10 WHEN 11 THEN G.KarikataHasseiGaku11 WHEN 12 THEN G.KarikataHasseiGaku12 WHEN 13 THEN G.KarikataHasseiGaku13 END ELSE CASE M.Tsukisu WHEN 1 THEN G.KarikataHasseiGaku1KessanNashi WHEN 2 THEN G.KarikataHasseiGaku2KessanNashi WHEN 3 THEN G.KarikataHasseiGaku3KessanNashi WHEN 4 THEN G.KarikataHasseiGaku4KessanNashi WHEN 5 THEN G.KarikataHasseiGaku5KessanNashi WHEN 6 THEN G.KarikataHasseiGaku6KessanNashi WHEN 7 THEN G.KarikataHasseiGaku7KessanNashi WHEN 8 THEN G.KarikataHasseiGaku8KessanNashi WHEN 9 THEN G.KarikataHasseiGaku9KessanNashi WHEN 10 THEN G.KarikataHasseiGaku10KessanNashi WHEN 11 THEN G.KarikataHasseiGaku11KessanNashi WHEN 12 THEN G.KarikataHasseiGaku12KessanNashi WHEN 13 THEN G.KarikataHasseiGaku13KessanNashi END END AS KariHassei,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN G.KashikataHasseiGaku1 WHEN 2 THEN G.KashikataHasseiGaku2 WHEN 3 THEN G.KashikataHasseiGaku3 WHEN 4 THEN G.KashikataHasseiGaku4 WHEN 5 THEN G.KashikataHasseiGaku5 WHEN 6 THEN G.KashikataHasseiGaku6 WHEN 7 THEN G.KashikataHasseiGaku7 WHEN 8 THEN G.KashikataHasseiGaku8 WHEN 9 THEN G.KashikataHasseiGaku9 WHEN 10 THEN G.KashikataHasseiGaku10 WHEN 11 THEN G.KashikataHasseiGaku11 WHEN 12 THEN G.KashikataHasseiGaku12 WHEN 13 THEN G.KashikataHasseiGaku13 END ELSE CASE M.Tsukisu WHEN 1 THEN G.KashikataHasseiGaku1KessanNashi WHEN 2 THEN G.KashikataHasseiGaku2KessanNashi WHEN 3 THEN G.KashikataHasseiGaku3KessanNashi WHEN 4 THEN G.KashikataHasseiGaku4KessanNashi WHEN 5 THEN G.KashikataHasseiGaku5KessanNashi WHEN 6 THEN G.KashikataHasseiGaku6KessanNashi WHEN 7 THEN G.KashikataHasseiGaku7KessanNashi WHEN 8 THEN G.KashikataHasseiGaku8KessanNashi WHEN 9 THEN G.KashikataHasseiGaku9KessanNashi WHEN 10 THEN G.KashikataHasseiGaku10KessanNashi WHEN 11 THEN G.KashikataHasseiGaku11KessanNashi WHEN 12 THEN G.KashikataHasseiGaku12KessanNashi WHEN 13 THEN G.KashikataHasseiGaku13KessanNashi END END AS KashiHassei,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN G.HasseiGaku1 WHEN 2 THEN G.HasseiGaku2 WHEN 3 THEN G.HasseiGaku3 WHEN 4 THEN G.HasseiGaku4 WHEN 5 THEN G.HasseiGaku5 WHEN 6 THEN G.HasseiGaku6 WHEN 7 THEN G.HasseiGaku7 WHEN 8 THEN G.HasseiGaku8 WHEN 9 THEN G.HasseiGaku9 WHEN 10 THEN G.HasseiGaku10 WHEN 11 THEN G.HasseiGaku11 WHEN 12 THEN G.HasseiGaku12 WHEN 13 THEN G.HasseiGaku13 END ELSE CASE M.Tsukisu WHEN 1 THEN G.HasseiGaku1KessanNashi WHEN 2 THEN G.HasseiGaku2KessanNashi WHEN 3 THEN G.HasseiGaku3KessanNashi WHEN 4 THEN G.HasseiGaku4KessanNashi WHEN 5 THEN G.HasseiGaku5KessanNashi WHEN 6 THEN G.HasseiGaku6KessanNashi WHEN 7 THEN G.HasseiGaku7KessanNashi WHEN 8 THEN G.HasseiGaku8KessanNashi WHEN 9 THEN G.HasseiGaku9KessanNashi WHEN 10 THEN G.HasseiGaku10KessanNashi WHEN 11 THEN G.HasseiGaku11KessanNashi WHEN 12 THEN G.HasseiGaku12KessanNashi WHEN 13 THEN G.HasseiGaku13KessanNashi END END AS HasseiGaku,
           CASE WHEN CAST(@KessanUmuKbn AS int) = 1 THEN CASE M.Tsukisu WHEN 1 THEN G.Zandaka1 WHEN 2 THEN G.Zandaka2 WHEN 3 THEN G.Zandaka3 WHEN 4 THEN G.Zandaka4 WHEN 5 THEN G.Zandaka5 WHEN 6 THEN G.Zandaka6 WHEN 7 THEN G.Zandaka7 WHEN 8 THEN G.Zandaka8 WHEN 9 THEN G.Zandaka9 WHEN 10 THEN G.Zandaka10 WHEN 11 THEN G.Zandaka11 WHEN 12 THEN G.Zandaka12 WHEN 13 THEN G.Zandaka13 END ELSE CASE M.Tsukisu WHEN 1 THEN G.Zandaka1KessanNashi WHEN 2 THEN G.Zandaka2KessanNashi WHEN 3 THEN G.Zandaka3KessanNashi WHEN 4 THEN G.Zandaka4KessanNashi WHEN 5 THEN G.Zandaka5KessanNashi WHEN 6 THEN G.Zandaka6KessanNashi WHEN 7 THEN G.Zandaka7KessanNashi WHEN 8 THEN G.Zandaka8KessanNashi WHEN 9 THEN G.Zandaka9KessanNashi WHEN 10 THEN G.Zandaka10KessanNashi WHEN 11 THEN G.Zandaka11KessanNashi WHEN 12 THEN G.Zandaka12KessanNashi WHEN 13 THEN G.Zandaka13KessanNashi END END AS Zandaka
      FROM UF_ZaiFwGetGokeiKamokuZandakaInfo(@JimushoID, @NaibuID, @KiKbn, 1) AS G
     CROSS JOIN (SELECT 1 AS Tsukisu UNION ALL SELECT 2 UNION ALL SELECT 3 UNION ALL SELECT 4 UNION ALL SELECT 5 UNION ALL SELECT 6 UNION ALL SELECT 7 UNION ALL SELECT 8 UNION ALL SELECT 9 UNION ALL SELECT 10 UNION ALL SELECT 11 UNION ALL SELECT 12 UNION ALL SELECT 13) AS M
)
GO

-- UF_ZaiPjGetGokeiZandakaInfo: the balances of each project (department of the client with KyotsuhiBumon 5 and a code
-- within @FromBumonCode-@ToBumonCode, '' leaving a side open) for the year KiKbn, in the columns of
-- C_ZaiProjectGokeiZandaka: one row per project and account used for projects (M_ZaiKanjoKamoku.ProjectShiyoKbn 1,
-- KamokuKbn '0'), and, when @GokeiKamokuKbn is 1, per project and total account used for projects (M_ZaiGokeiKamoku,
-- KamokuKbn '1', summing the accounts that total into it as UF_ZaiFwGetGokeiKamokuZandakaInfo does). Each month holds
-- the journal lines of the project's department (UF_ZaiFwGetShiwakeTsukiMeisai; settlement vouchers only when
-- @KessanShiwake is 1) and, when @HaifuFlg is 1, the allocated amounts of M_ZaiProjectHaifuHassei (HaifuHasseiGaku,
-- HaifuRuikeiGaku summed from month 1). The balances start from the project's opening balance (KishuZandaka): the month-0
-- row of M_ZaiProjectKamokuZandaka of the year KiKbn that 062 frmZaiPjZandakaInput stores (its debit - credit for a debit
-- account, credit - debit for a credit account, by the total account's side for a total); the allocations from 0
-- (HaifuKishuZandaka: no table gives allocations before month 1). @KansetsuhiMeisaiFlg is taken and not used.
CREATE FUNCTION UF_ZaiPjGetGokeiZandakaInfo (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @GokeiKamokuKbn bit,
    @KessanShiwake bit, @HaifuFlg bit, @KansetsuhiMeisaiFlg bit, @FromBumonCode nvarchar(20), @ToBumonCode nvarchar(20))
RETURNS TABLE
AS
RETURN (
    WITH GokeiTree (GokeiNaibuID, ChildNaibuID) AS (
        SELECT G.GokeiNaibuID, G.GokeiNaibuID
          FROM M_ZaiGokeiKamoku AS G
         WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
        UNION ALL
        SELECT T.GokeiNaibuID, C.GokeiNaibuID
          FROM GokeiTree AS T
          JOIN M_ZaiGokeiKamoku AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.ShukeisakiNaibuID = T.ChildNaibuID
                                    AND C.GokeiNaibuID <> C.ShukeisakiNaibuID
    ),
    Kamoku (BumonNaibuID, BumonCode, BumonName, KamokuNaibuID, ShukeisakiNaibuID, Sign, KishuKari, KishuKashi, Kari1, Kashi1, Haifu1, Kari2, Kashi2, Haifu2, Kari3, Kashi3, Haifu3, Kari4, Kashi4, Haifu4, Kari5, Kashi5, Haifu5, Kari6, Kashi6, Haifu6, Kari7, Kashi7, Haifu7, Kari8, Kashi8, Haifu8, Kari9, Kashi9, Haifu9, Kari10, Kashi10, Haifu10, Kari11, Kashi11, Haifu11, Kari12, Kashi12, Haifu12, Kari13, Kashi13, Haifu13) AS (
        SELECT P.BumonNaibuID, P.BumonCode, P.BumonName, K.KamokuNaibuID, K.ShukeisakiNaibuID, CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 0 THEN L.Kari END), 0) AS KishuKari, ISNULL(SUM(CASE WHEN L.Tsukisu = 0 THEN L.Kashi END), 0) AS KishuKashi,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari1,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi1,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu1,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari2,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi2,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu2,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari3,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi3,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu3,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari4,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi4,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu4,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari5,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi5,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu5,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari6,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi6,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu6,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari7,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi7,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu7,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari8,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi8,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu8,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari9,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi9,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu9,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari10,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi10,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu10,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari11,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi11,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu11,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari12,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi12,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu12,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kari END), 0) AS Kari13,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS Kashi13,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND CAST(@HaifuFlg AS int) = 1 THEN L.Haifu END), 0) AS Haifu13
          FROM (SELECT B.BumonNaibuID, B.BumonCode, B.BumonName
                   FROM M_CmmZaiKomonsakiBumonInfo AS B
                  WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.KyotsuhiBumon = 5
                    AND (@FromBumonCode = '' OR @FromBumonCode <= B.BumonCode) AND (@ToBumonCode = '' OR B.BumonCode <= @ToBumonCode)) AS P
         CROSS JOIN M_ZaiKanjoKamoku AS K
          LEFT JOIN (SELECT J.KamokuNaibuID, J.BumonNaibuID, J.Tsukisu, J.KessanNashi, J.Kari, J.Kashi, 0 AS Haifu
                           FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn) AS J
                         UNION ALL
                         SELECT H.KamokuNaibuID, H.BumonNaibuID, H.Tsukisu, 1, 0, 0, ISNULL(H.HaifuHasseiGaku, 0)
                           FROM M_ZaiProjectHaifuHassei AS H
                          WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.KiKbn = CAST(@KiKbn AS int)
                         UNION ALL
                         SELECT Z.KamokuNaibuID, Z.BumonNaibuID, 0, 1, ISNULL(Z.KarikataHasseiGaku, 0), ISNULL(Z.KashikataHasseiGaku, 0), 0
                           FROM M_ZaiProjectKamokuZandaka AS Z
                          WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.KiKbn = CAST(@KiKbn AS nvarchar(2)) AND Z.Tsukisu = 0) AS L ON L.BumonNaibuID = P.BumonNaibuID AND L.KamokuNaibuID = K.KamokuNaibuID
         WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.ProjectShiyoKbn = 1
         GROUP BY P.BumonNaibuID, P.BumonCode, P.BumonName, K.KamokuNaibuID, K.ShukeisakiNaibuID, K.KariKashiKbn
    )
    SELECT @JimushoID AS JimushoID, CAST(@NaibuID AS int) AS NaibuID, A.BumonNaibuID, A.BumonCode, A.BumonName, A.KamokuKbn,
           A.GokeiNaibuID, A.GokeiCode, A.GokeiCodeChar, A.GokeiHyojiName, A.YosoKbn, A.KariKashiKbn, A.HyoKbn, A.LevelKbn, A.SeifuKbn,
           A.ShukeisakiNaibuID, CAST(CAST(@KiKbn AS int) AS nvarchar(2)) AS KiKbn, A.KishuZandaka, 0 AS HaifuKishuZandaka,
           A.Kari1 AS KarikataHasseiGaku1,
           A.Kashi1 AS KashikataHasseiGaku1,
           A.Sign * (A.Kari1 - A.Kashi1) AS HasseiGaku1,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1) AS Zandaka1,
           A.Haifu1 AS HaifuHasseiGaku1,
           A.Haifu1 AS HaifuRuikeiGaku1,
           A.Kari2 AS KarikataHasseiGaku2,
           A.Kashi2 AS KashikataHasseiGaku2,
           A.Sign * (A.Kari2 - A.Kashi2) AS HasseiGaku2,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2) AS Zandaka2,
           A.Haifu2 AS HaifuHasseiGaku2,
           A.Haifu1 + A.Haifu2 AS HaifuRuikeiGaku2,
           A.Kari3 AS KarikataHasseiGaku3,
           A.Kashi3 AS KashikataHasseiGaku3,
           A.Sign * (A.Kari3 - A.Kashi3) AS HasseiGaku3,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3) AS Zandaka3,
           A.Haifu3 AS HaifuHasseiGaku3,
           A.Haifu1 + A.Haifu2 + A.Haifu3 AS HaifuRuikeiGaku3,
           A.Kari4 AS KarikataHasseiGaku4,
           A.Kashi4 AS KashikataHasseiGaku4,
           A.Sign * (A.Kari4 - A.Kashi4) AS HasseiGaku4,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4) AS Zandaka4,
           A.Haifu4 AS HaifuHasseiGaku4,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 AS HaifuRuikeiGaku4,
           A.Kari5 AS KarikataHasseiGaku5,
           A.Kashi5 AS KashikataHasseiGaku5,
           A.Sign * (A.Kari5 - A.Kashi5) AS HasseiGaku5,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5) AS Zandaka5,
           A.Haifu5 AS HaifuHasseiGaku5,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 AS HaifuRuikeiGaku5,
           A.Kari6 AS KarikataHasseiGaku6,
           A.Kashi6 AS KashikataHasseiGaku6,
           A.Sign * (A.Kari6 - A.Kashi6) AS HasseiGaku6,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6) AS Zandaka6,
           A.Haifu6 AS HaifuHasseiGaku6,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 AS HaifuRuikeiGaku6,
           A.Kari7 AS KarikataHasseiGaku7,
           A.Kashi7 AS KashikataHasseiGaku7,
           A.Sign * (A.Kari7 - A.Kashi7) AS HasseiGaku7,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7) AS Zandaka7,
           A.Haifu7 AS HaifuHasseiGaku7,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 + A.Haifu7 AS HaifuRuikeiGaku7,
           A.Kari8 AS KarikataHasseiGaku8,
           A.Kashi8 AS KashikataHasseiGaku8,
           A.Sign * (A.Kari8 - A.Kashi8) AS HasseiGaku8,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8) AS Zandaka8,
           A.Haifu8 AS HaifuHasseiGaku8,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 + A.Haifu7 + A.Haifu8 AS HaifuRuikeiGaku8,
           A.Kari9 AS KarikataHasseiGaku9,
           A.Kashi9 AS KashikataHasseiGaku9,
           A.Sign * (A.Kari9 - A.Kashi9) AS HasseiGaku9,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9) AS Zandaka9,
           A.Haifu9 AS HaifuHasseiGaku9,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 + A.Haifu7 + A.Haifu8 + A.Haifu9 AS HaifuRuikeiGaku9,
           A.Kari10 AS KarikataHasseiGaku10,
           A.Kashi10 AS KashikataHasseiGaku10,
           A.Sign * (A.Kari10 - A.Kashi10) AS HasseiGaku10,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10) AS Zandaka10,
           A.Haifu10 AS HaifuHasseiGaku10,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 + A.Haifu7 + A.Haifu8 + A.Haifu9 + A.Haifu10 AS HaifuRuikeiGaku10,
           A.Kari11 AS KarikataHasseiGaku11,
           A.Kashi11 AS KashikataHasseiGaku11,
           A.Sign * (A.Kari11 - A.Kashi11) AS HasseiGaku11,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11) AS Zandaka11,
           A.Haifu11 AS HaifuHasseiGaku11,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 + A.Haifu7 + A.Haifu8 + A.Haifu9 + A.Haifu10 + A.Haifu11 AS HaifuRuikeiGaku11,
           A.Kari12 AS KarikataHasseiGaku12,
           A.Kashi12 AS KashikataHasseiGaku12,
           A.Sign * (A.Kari12 - A.Kashi12) AS HasseiGaku12,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11 + A.Kari12 - A.Kashi12) AS Zandaka12,
           A.Haifu12 AS HaifuHasseiGaku12,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 + A.Haifu7 + A.Haifu8 + A.Haifu9 + A.Haifu10 + A.Haifu11 + A.Haifu12 AS HaifuRuikeiGaku12,
           A.Kari13 AS KarikataHasseiGaku13,
           A.Kashi13 AS KashikataHasseiGaku13,
           A.Sign * (A.Kari13 - A.Kashi13) AS HasseiGaku13,
           A.KishuZandaka + A.Sign * (A.Kari1 - A.Kashi1 + A.Kari2 - A.Kashi2 + A.Kari3 - A.Kashi3 + A.Kari4 - A.Kashi4 + A.Kari5 - A.Kashi5 + A.Kari6 - A.Kashi6 + A.Kari7 - A.Kashi7 + A.Kari8 - A.Kashi8 + A.Kari9 - A.Kashi9 + A.Kari10 - A.Kashi10 + A.Kari11 - A.Kashi11 + A.Kari12 - A.Kashi12 + A.Kari13 - A.Kashi13) AS Zandaka13,
           A.Haifu13 AS HaifuHasseiGaku13,
           A.Haifu1 + A.Haifu2 + A.Haifu3 + A.Haifu4 + A.Haifu5 + A.Haifu6 + A.Haifu7 + A.Haifu8 + A.Haifu9 + A.Haifu10 + A.Haifu11 + A.Haifu12 + A.Haifu13 AS HaifuRuikeiGaku13,
           CAST(NULL AS varbinary(8)) AS RowVersion, CAST(NULL AS nvarchar(20)) AS LastUpdateUserID, CAST(NULL AS datetime) AS LastUpdateTime
      FROM (SELECT A0.BumonNaibuID, A0.BumonCode, A0.BumonName, '0' AS KamokuKbn, K.KamokuNaibuID AS GokeiNaibuID, K.KamokuCode AS GokeiCode,
                   K.KamokuCodeChar AS GokeiCodeChar, K.HyojiName AS GokeiHyojiName, K.YosoKbn, K.KariKashiKbn, K.TotalHyoKbn AS HyoKbn,
                   K.TotalLevelKbn AS LevelKbn, K.TotalSeifuKbn AS SeifuKbn, K.ShukeisakiNaibuID, A0.Sign, A0.Sign * (A0.KishuKari - A0.KishuKashi) AS KishuZandaka, A0.Kari1, A0.Kashi1, A0.Haifu1, A0.Kari2, A0.Kashi2, A0.Haifu2, A0.Kari3, A0.Kashi3, A0.Haifu3, A0.Kari4, A0.Kashi4, A0.Haifu4, A0.Kari5, A0.Kashi5, A0.Haifu5, A0.Kari6, A0.Kashi6, A0.Haifu6, A0.Kari7, A0.Kashi7, A0.Haifu7, A0.Kari8, A0.Kashi8, A0.Haifu8, A0.Kari9, A0.Kashi9, A0.Haifu9, A0.Kari10, A0.Kashi10, A0.Haifu10, A0.Kari11, A0.Kashi11, A0.Haifu11, A0.Kari12, A0.Kashi12, A0.Haifu12, A0.Kari13, A0.Kashi13, A0.Haifu13
              FROM Kamoku AS A0
              JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = A0.KamokuNaibuID
            UNION ALL
            SELECT P.BumonNaibuID, P.BumonCode, P.BumonName, '1', G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.YosoKbn,
                   G.KariKashiKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID, CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END,
                   CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END * (ISNULL(SUM(A0.KishuKari), 0) - ISNULL(SUM(A0.KishuKashi), 0)),
                   ISNULL(SUM(A0.Kari1), 0) AS Kari1, ISNULL(SUM(A0.Kashi1), 0) AS Kashi1, ISNULL(SUM(A0.Haifu1), 0) AS Haifu1,
                   ISNULL(SUM(A0.Kari2), 0) AS Kari2, ISNULL(SUM(A0.Kashi2), 0) AS Kashi2, ISNULL(SUM(A0.Haifu2), 0) AS Haifu2,
                   ISNULL(SUM(A0.Kari3), 0) AS Kari3, ISNULL(SUM(A0.Kashi3), 0) AS Kashi3, ISNULL(SUM(A0.Haifu3), 0) AS Haifu3,
                   ISNULL(SUM(A0.Kari4), 0) AS Kari4, ISNULL(SUM(A0.Kashi4), 0) AS Kashi4, ISNULL(SUM(A0.Haifu4), 0) AS Haifu4,
                   ISNULL(SUM(A0.Kari5), 0) AS Kari5, ISNULL(SUM(A0.Kashi5), 0) AS Kashi5, ISNULL(SUM(A0.Haifu5), 0) AS Haifu5,
                   ISNULL(SUM(A0.Kari6), 0) AS Kari6, ISNULL(SUM(A0.Kashi6), 0) AS Kashi6, ISNULL(SUM(A0.Haifu6), 0) AS Haifu6,
                   ISNULL(SUM(A0.Kari7), 0) AS Kari7, ISNULL(SUM(A0.Kashi7), 0) AS Kashi7, ISNULL(SUM(A0.Haifu7), 0) AS Haifu7,
                   ISNULL(SUM(A0.Kari8), 0) AS Kari8, ISNULL(SUM(A0.Kashi8), 0) AS Kashi8, ISNULL(SUM(A0.Haifu8), 0) AS Haifu8,
                   ISNULL(SUM(A0.Kari9), 0) AS Kari9, ISNULL(SUM(A0.Kashi9), 0) AS Kashi9, ISNULL(SUM(A0.Haifu9), 0) AS Haifu9,
                   ISNULL(SUM(A0.Kari10), 0) AS Kari10, ISNULL(SUM(A0.Kashi10), 0) AS Kashi10, ISNULL(SUM(A0.Haifu10), 0) AS Haifu10,
                   ISNULL(SUM(A0.Kari11), 0) AS Kari11, ISNULL(SUM(A0.Kashi11), 0) AS Kashi11, ISNULL(SUM(A0.Haifu11), 0) AS Haifu11,
                   ISNULL(SUM(A0.Kari12), 0) AS Kari12, ISNULL(SUM(A0.Kashi12), 0) AS Kashi12, ISNULL(SUM(A0.Haifu12), 0) AS Haifu12,
                   ISNULL(SUM(A0.Kari13), 0) AS Kari13, ISNULL(SUM(A0.Kashi13), 0) AS Kashi13, ISNULL(SUM(A0.Haifu13), 0) AS Haifu13
              FROM (SELECT B.BumonNaibuID, B.BumonCode, B.BumonName
                   FROM M_CmmZaiKomonsakiBumonInfo AS B
                  WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.KyotsuhiBumon = 5
                    AND (@FromBumonCode = '' OR @FromBumonCode <= B.BumonCode) AND (@ToBumonCode = '' OR B.BumonCode <= @ToBumonCode)) AS P
             CROSS JOIN M_ZaiGokeiKamoku AS G
              LEFT JOIN GokeiTree AS T ON T.GokeiNaibuID = G.GokeiNaibuID
              LEFT JOIN Kamoku AS A0 ON A0.BumonNaibuID = P.BumonNaibuID AND A0.ShukeisakiNaibuID = T.ChildNaibuID
             WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID AND G.ProjectShiyoKbn = 1 AND CAST(@GokeiKamokuKbn AS int) = 1
             GROUP BY P.BumonNaibuID, P.BumonCode, P.BumonName, G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.YosoKbn,
                   G.KariKashiKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID) AS A
)
GO

-- UP_ZaiFwGetShiwakeMaisuCount: the journal counts of the sixteen periods of the month guide (C_ZaiTsukisuExpansion rows
-- 1-16, the dates of period n in @ShiwakeDateBefore n - @ShiwakeDateAfter n), one row per period in that order, as
-- ZaiFwShohizeiKbnGenponLogic pairs each row with the period at its index: ShiwakeCount the live vouchers
-- (M_ZaiShiwakeDenpyo, DeleteKbn 0) other than monthly closing ones (KessanKbn 1), GetujiKessanShiwakeCount the live
-- monthly closing vouchers, DeleteCount the deleted vouchers (DeleteKbn 1). Period 13 is the settlement month, on the
-- dates of month 12: it counts the settlement vouchers (KessanKbn 2), the other periods the vouchers that are not.
CREATE PROCEDURE UP_ZaiFwGetShiwakeMaisuCount
    @JimushoID nvarchar(20),
    @NaibuID int,
    @ShiwakeDateBefore1 datetime,
    @ShiwakeDateAfter1 datetime,
    @ShiwakeDateBefore2 datetime,
    @ShiwakeDateAfter2 datetime,
    @ShiwakeDateBefore3 datetime,
    @ShiwakeDateAfter3 datetime,
    @ShiwakeDateBefore4 datetime,
    @ShiwakeDateAfter4 datetime,
    @ShiwakeDateBefore5 datetime,
    @ShiwakeDateAfter5 datetime,
    @ShiwakeDateBefore6 datetime,
    @ShiwakeDateAfter6 datetime,
    @ShiwakeDateBefore7 datetime,
    @ShiwakeDateAfter7 datetime,
    @ShiwakeDateBefore8 datetime,
    @ShiwakeDateAfter8 datetime,
    @ShiwakeDateBefore9 datetime,
    @ShiwakeDateAfter9 datetime,
    @ShiwakeDateBefore10 datetime,
    @ShiwakeDateAfter10 datetime,
    @ShiwakeDateBefore11 datetime,
    @ShiwakeDateAfter11 datetime,
    @ShiwakeDateBefore12 datetime,
    @ShiwakeDateAfter12 datetime,
    @ShiwakeDateBefore13 datetime,
    @ShiwakeDateAfter13 datetime,
    @ShiwakeDateBefore14 datetime,
    @ShiwakeDateAfter14 datetime,
    @ShiwakeDateBefore15 datetime,
    @ShiwakeDateAfter15 datetime,
    @ShiwakeDateBefore16 datetime,
    @ShiwakeDateAfter16 datetime
AS
SELECT P.SortNumber,
       COUNT(CASE WHEN D.DeleteKbn = 0 AND ISNULL(D.KessanKbn, '0') <> '1' THEN 1 END) AS ShiwakeCount,
       COUNT(CASE WHEN D.DeleteKbn = 0 AND D.KessanKbn = '1' THEN 1 END) AS GetujiKessanShiwakeCount,
       COUNT(CASE WHEN D.DeleteKbn = 1 THEN 1 END) AS DeleteCount
  FROM (SELECT 1 AS SortNumber, @ShiwakeDateBefore1 AS KikanFrom, @ShiwakeDateAfter1 AS KikanTo
            UNION ALL SELECT 2, @ShiwakeDateBefore2, @ShiwakeDateAfter2
            UNION ALL SELECT 3, @ShiwakeDateBefore3, @ShiwakeDateAfter3
            UNION ALL SELECT 4, @ShiwakeDateBefore4, @ShiwakeDateAfter4
            UNION ALL SELECT 5, @ShiwakeDateBefore5, @ShiwakeDateAfter5
            UNION ALL SELECT 6, @ShiwakeDateBefore6, @ShiwakeDateAfter6
            UNION ALL SELECT 7, @ShiwakeDateBefore7, @ShiwakeDateAfter7
            UNION ALL SELECT 8, @ShiwakeDateBefore8, @ShiwakeDateAfter8
            UNION ALL SELECT 9, @ShiwakeDateBefore9, @ShiwakeDateAfter9
            UNION ALL SELECT 10, @ShiwakeDateBefore10, @ShiwakeDateAfter10
            UNION ALL SELECT 11, @ShiwakeDateBefore11, @ShiwakeDateAfter11
            UNION ALL SELECT 12, @ShiwakeDateBefore12, @ShiwakeDateAfter12
            UNION ALL SELECT 13, @ShiwakeDateBefore13, @ShiwakeDateAfter13
            UNION ALL SELECT 14, @ShiwakeDateBefore14, @ShiwakeDateAfter14
            UNION ALL SELECT 15, @ShiwakeDateBefore15, @ShiwakeDateAfter15
            UNION ALL SELECT 16, @ShiwakeDateBefore16, @ShiwakeDateAfter16) AS P
  LEFT JOIN M_ZaiShiwakeDenpyo AS D
    ON D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID
   AND CAST(D.DenpyoDate AS datetime) BETWEEN P.KikanFrom AND P.KikanTo
   AND ((P.SortNumber = 13 AND D.KessanKbn = '2') OR (P.SortNumber <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
 GROUP BY P.SortNumber
 ORDER BY P.SortNumber
GO

-- UF_ZaiShGetShiwakeZeiMeisai (helper of the consumption-tax totals): each side of each live voucher of the client
-- (M_ZaiShiwakeDenpyo, DeleteKbn 0) dated @FromDate-@ToDate as one line: the side (Side '0' debit, '1' credit), its
-- account, sub-account and department, tax category (KazeiKbn), rate (ZeiritsuKbn, with the rate of M_ZaiZeiritsu in force
-- on the voucher date), input kind (InputKbn '1' tax kept apart, else tax included), the voucher amount (Kingaku) and the
-- side's tax (KariUkeShohizei + KariBaraiShohizei), the amount of a side whose tax is kept apart (InputKbn '1') its own
-- Hasseigaku (the voucher's Kingaku is the gross: 031 ZaiFw2DenpyoSearchLogic.GetHasseigaku), both signed + on the side the category stands on
-- (M_ZaiKazeiKbn.KariKashiKbn) and - on the other (a return); SideKingaku the amount as it stands on the side. Settlement vouchers (KessanKbn 2) only when @IsKessan is '1';
-- the vouchers whose SerialNumber is in the comma-separated @ErrorSerialNumber (the error vouchers the user set aside)
-- are left out.
CREATE FUNCTION UF_ZaiShGetShiwakeZeiMeisai (@JimushoID nvarchar(20), @NaibuID int, @FromDate datetime, @ToDate datetime,
    @IsKessan nvarchar(2), @ErrorSerialNumber nvarchar(max))
RETURNS TABLE
AS
RETURN (
    SELECT S.SerialNumber, S.DenpyoDate, S.KessanKbn, S.Side, S.KamokuNaibuID, S.HojoNaibuID, S.BumonNaibuID,
           S.KazeiKbn, S.ZeiritsuKbn, S.InputKbn,
           ISNULL(Z.Zeiritsu, 0) AS Zeiritsu, ISNULL(Z.NationalTexRate, 0) AS NationalTexRate, ISNULL(Z.IsReducedTax, 0) AS IsReducedTax,
           CASE WHEN C.KariKashiKbn IS NULL OR C.KariKashiKbn = S.Side THEN 1 ELSE -1 END * S.Kingaku AS Kingaku,
           CASE WHEN C.KariKashiKbn IS NULL OR C.KariKashiKbn = S.Side THEN 1 ELSE -1 END * S.Zeigaku AS Zeigaku,
           S.Kingaku AS SideKingaku
      FROM (SELECT D.SerialNumber, CAST(D.DenpyoDate AS datetime) AS DenpyoDate, D.KessanKbn, '0' AS Side,
                   D.KariKamokuNaibuID AS KamokuNaibuID, D.KariHojoNaibuID AS HojoNaibuID, D.KariBumonNaibuID AS BumonNaibuID,
                   ISNULL(D.KariKazeiKbn, 0) AS KazeiKbn, D.KariZeiritsuKbn AS ZeiritsuKbn, D.KariInputKbn AS InputKbn,
                   CASE WHEN D.KariInputKbn = '1' THEN ISNULL(D.KariHasseigaku, 0) ELSE ISNULL(D.Kingaku, 0) END AS Kingaku, ISNULL(D.KariKariUkeShohizei, 0) + ISNULL(D.KariKariBaraiShohizei, 0) AS Zeigaku
              FROM M_ZaiShiwakeDenpyo AS D
             WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND D.KariKamokuNaibuID IS NOT NULL
            UNION ALL
            SELECT D.SerialNumber, CAST(D.DenpyoDate AS datetime), D.KessanKbn, '1',
                   D.KashiKamokuNaibuID, D.KashiHojoNaibuID, D.KashiBumonNaibuID,
                   ISNULL(D.KashiKazeiKbn, 0), D.KashiZeiritsuKbn, D.KashiInputKbn,
                   CASE WHEN D.KashiInputKbn = '1' THEN ISNULL(D.KashiHasseigaku, 0) ELSE ISNULL(D.Kingaku, 0) END, ISNULL(D.KashiKariUkeShohizei, 0) + ISNULL(D.KashiKariBaraiShohizei, 0)
              FROM M_ZaiShiwakeDenpyo AS D
             WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND D.KashiKamokuNaibuID IS NOT NULL) AS S
      LEFT JOIN M_ZaiKazeiKbn AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.KazeiKbn = S.KazeiKbn
      LEFT JOIN M_ZaiZeiritsu AS Z ON Z.JimushoID = @JimushoID AND Z.ZeiritsuKbn = S.ZeiritsuKbn
                                  AND S.DenpyoDate BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo
     WHERE S.DenpyoDate BETWEEN @FromDate AND @ToDate
       AND (ISNULL(S.KessanKbn, '0') <> '2' OR @IsKessan = '1')
       AND CAST(S.SerialNumber AS nvarchar(20)) NOT IN (SELECT E.Item FROM UF_FwkSplitText(@ErrorSerialNumber) AS E)
)
GO

-- UF_ZaiShGetDenpyoShukeiBase: the consumption-tax totals of the vouchers dated @FromDate-@ToDate
-- (UF_ZaiShGetShiwakeZeiMeisai; settlement vouchers when @IsKessan is '1'; the error vouchers of @ErrorSerialNumber left
-- out) per tax category and rate, in the columns of C_ZaiTotalShohizeiDenpyoKekkaInfo / C_ZaiYosokuTotalShohizeiInfo:
-- as the callers read them (the calculation's A, B, C; the forecast's (A * 100 / (100 + rate)) + B, or (A + B + C) as
-- amounts with their tax): ZeikomiKingaku the amounts entered with their tax in (InputKbn other than '1'),
-- ZeinukiKingaku the amounts whose tax is kept apart (InputKbn '1') and ZeigakuKingaku that kept-apart tax; each amount
-- in one of them only. FurikaegozeinukiKingaku and FurikaeshohizeiKingaku: every amount without its tax and every tax,
-- after the tax has been moved out (the journal keeps the tax on each side); SonotaKingakku 0. Categories 0 (outside the tax) are left out. IsAfterKeikasochi is 0: no transitional
-- measure is kept in the journal. @YosokuKbn is taken and not used: both lists have these columns.
CREATE FUNCTION UF_ZaiShGetDenpyoShukeiBase (@JimushoID nvarchar(20), @NaibuID int, @ToJigyoNendo datetime, @FromDate datetime,
    @ToDate datetime, @IsKessan nvarchar(2), @YosokuKbn int, @ErrorSerialNumber nvarchar(max))
RETURNS TABLE
AS
RETURN (
    SELECT M.KazeiKbn, ISNULL(M.ZeiritsuKbn, '') AS ZeiritsuKbn, M.Zeiritsu, CAST(0 AS bit) AS IsAfterKeikasochi,
           SUM(CASE WHEN M.InputKbn = '1' THEN 0 ELSE M.Kingaku END) AS ZeikomiKingaku,
           SUM(CASE WHEN M.InputKbn = '1' THEN M.Kingaku ELSE 0 END) AS ZeinukiKingaku,
           SUM(CASE WHEN M.InputKbn = '1' THEN M.Zeigaku ELSE 0 END) AS ZeigakuKingaku,
           SUM(M.Kingaku - CASE WHEN M.InputKbn = '1' THEN 0 ELSE M.Zeigaku END) AS FurikaegozeinukiKingaku,
           SUM(M.Zeigaku) AS FurikaeshohizeiKingaku,
           0 AS SonotaKingakku
      FROM UF_ZaiShGetShiwakeZeiMeisai(@JimushoID, @NaibuID, @FromDate, @ToDate, @IsKessan, @ErrorSerialNumber) AS M
     WHERE M.KazeiKbn <> 0
     GROUP BY M.KazeiKbn, M.ZeiritsuKbn, M.Zeiritsu
)
GO

-- UF_ZaiShGetDenpyoShukei: UF_ZaiShGetDenpyoShukeiBase over the months @FromMonth-@ToMonth of the client's current year
-- (months as the screens pass them, Tsuki: from the first day of the one to the last of the other in UF_ZaiFwGetTsukiInfo,
-- KiKbn 1; 13 the settlement month, on the dates of month 12). The settlement vouchers count when @ToMonth is 13.
-- @ToJigyoNendo is taken and not used: the year is the client's (M_CmmKomonsakiInfo).
CREATE FUNCTION UF_ZaiShGetDenpyoShukei (@JimushoID nvarchar(20), @NaibuID int, @ToJigyoNendo datetime, @FromMonth int,
    @ToMonth int, @YosokuKbn int, @ErrorSerialNumber nvarchar(max))
RETURNS TABLE
AS
RETURN (
    SELECT B.*
      FROM UF_ZaiShGetDenpyoShukeiBase(@JimushoID, @NaibuID, @ToJigyoNendo,
               (SELECT F.KikanFrom FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS F WHERE F.KiKbn = CAST(1 AS int) AND F.Tsuki = @FromMonth),
               (SELECT T.KikanTo FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS T WHERE T.KiKbn = CAST(1 AS int) AND T.Tsuki = @ToMonth),
               CASE WHEN CAST(@ToMonth AS int) = 13 THEN '1' ELSE '0' END, @YosokuKbn, @ErrorSerialNumber) AS B
)
GO

-- UF_ZaiShGetDenpyoUchiwakeBase: the consumption-tax totals of the vouchers dated @FromDate-@ToDate
-- (UF_ZaiShGetShiwakeZeiMeisai; settlement vouchers when @IsKessan is '1'; the error vouchers left out) per tax category,
-- rate and account (KamokuKbn '0', HojoNaibuID 0: all the account's lines, with or without a sub-account), and besides
-- per sub-account (KamokuKbn '1', the lines on that sub-account) when @HojoMeisaiKbn is '1', or '2' and the account
-- outputs its sub-accounts (HojoMeisaiOutputKbn, 01-33): 028 ZaiShShohizeiCalcLogic totals the '0' rows and shows the
-- '1' rows under their account, in the columns of C_ZaiShohizeiUchiwakeShukeiInfo. Taxable
-- lines: an amount whose tax is kept apart (InputKbn '1') goes to ZeinukiTorihikiKingaku with its tax in
-- ZeinukiTorihikiShohizei, the others to ZeikomiTorihikiKingaku (...Kari/...Kashi by side) with their tax in
-- ZeikomiTorihikiFurikaeShohizei. The other columns hold the amounts of their categories: Yushutsu 30-31 (exports),
-- HiKazeiYushutsu 32-33, HiKazeiUriage 34-35, YukashokenJyoto 36, HiKazeiShiire 72, ZeigaiTorihiki 0 (outside the tax),
-- TokuteiKazeiShiire 42-43, 52-53, 62-63. @KiKbn, @JigyoKbnFlg and @IsNenIkkatsu are taken and not used: the dates
-- give the period, and the journal keeps no business kind apart from the category.
CREATE FUNCTION UF_ZaiShGetDenpyoUchiwakeBase (@JimushoID nvarchar(20), @NaibuID int, @ToJigyoNendo datetime, @KiKbn int,
    @FromDate datetime, @ToDate datetime, @IsKessan nvarchar(2), @JigyoKbnFlg bit, @HojoMeisaiKbn nvarchar(2), @IsNenIkkatsu bit,
    @ErrorSerialNumber nvarchar(max))
RETURNS TABLE
AS
RETURN (
    SELECT A.KazeiKbn, A.KamokuNaibuID, A.HojoNaibuID, A.ZeiritsuKbn, A.Zeiritsu, A.NationalTexRate, A.IsReducedTax,
           K.KamokuCode, K.KamokuCodeChar, K.HyojiName, ISNULL(H.HojoCode, '') AS HojoCode, ISNULL(H.HyojiName, '') AS HojoHyojiName,
           K.KariKashiKbn, K.BSPLKbn, A.KamokuKbn,
           CAST(ISNULL(NULLIF(LEFT(K.YosoKbn, 1), ''), '0') AS int) AS YosoShurui,
           A.ZeinukiTorihikiKingaku, A.ZeinukiTorihikiShohizei, A.ZeikomiTorihikiKingaku, A.ZeikomiTorihikiKingakuKari,
           A.ZeikomiTorihikiKingakuKashi, A.ZeikomiTorihikiFurikaeShohizei, A.ZeikomiTorihikiFurikaeShohizeiKari,
           A.ZeikomiTorihikiFurikaeShohizeiKashi, A.Yushutsu, A.HiKazeiYushutsu, A.HiKazeiUriage, A.HiKazeiShiire,
           A.YukashokenJyoto, A.ZeigaiTorihiki, A.TokuteiKazeiShiire
      FROM (SELECT M.KazeiKbn, M.KamokuNaibuID, L.KamokuKbn,
                   CASE WHEN L.KamokuKbn = '1' THEN M.HojoNaibuID ELSE 0 END AS HojoNaibuID,
                   ISNULL(M.ZeiritsuKbn, '') AS ZeiritsuKbn, M.Zeiritsu, M.NationalTexRate, M.IsReducedTax,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND M.InputKbn = '1' THEN M.Kingaku ELSE 0 END) AS ZeinukiTorihikiKingaku,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND M.InputKbn = '1' THEN M.Zeigaku ELSE 0 END) AS ZeinukiTorihikiShohizei,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND ISNULL(M.InputKbn, '0') <> '1' THEN M.Kingaku ELSE 0 END) AS ZeikomiTorihikiKingaku,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND ISNULL(M.InputKbn, '0') <> '1' AND M.Side = '0' THEN M.Kingaku ELSE 0 END) AS ZeikomiTorihikiKingakuKari,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND ISNULL(M.InputKbn, '0') <> '1' AND M.Side = '1' THEN M.Kingaku ELSE 0 END) AS ZeikomiTorihikiKingakuKashi,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND ISNULL(M.InputKbn, '0') <> '1' THEN M.Zeigaku ELSE 0 END) AS ZeikomiTorihikiFurikaeShohizei,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND ISNULL(M.InputKbn, '0') <> '1' AND M.Side = '0' THEN M.Zeigaku ELSE 0 END) AS ZeikomiTorihikiFurikaeShohizeiKari,
                   SUM(CASE WHEN M.Zeiritsu <> 0 AND ISNULL(M.InputKbn, '0') <> '1' AND M.Side = '1' THEN M.Zeigaku ELSE 0 END) AS ZeikomiTorihikiFurikaeShohizeiKashi,
                   SUM(CASE WHEN M.KazeiKbn IN (30, 31) THEN M.Kingaku ELSE 0 END) AS Yushutsu,
                   SUM(CASE WHEN M.KazeiKbn IN (32, 33) THEN M.Kingaku ELSE 0 END) AS HiKazeiYushutsu,
                   SUM(CASE WHEN M.KazeiKbn IN (34, 35) THEN M.Kingaku ELSE 0 END) AS HiKazeiUriage,
                   SUM(CASE WHEN M.KazeiKbn = 72 THEN M.Kingaku ELSE 0 END) AS HiKazeiShiire,
                   SUM(CASE WHEN M.KazeiKbn = 36 THEN M.Kingaku ELSE 0 END) AS YukashokenJyoto,
                   SUM(CASE WHEN M.KazeiKbn = 0 THEN M.Kingaku ELSE 0 END) AS ZeigaiTorihiki,
                   SUM(CASE WHEN M.KazeiKbn IN (42, 43, 52, 53, 62, 63) THEN M.Kingaku ELSE 0 END) AS TokuteiKazeiShiire
              FROM UF_ZaiShGetShiwakeZeiMeisai(@JimushoID, @NaibuID, @FromDate, @ToDate, @IsKessan, @ErrorSerialNumber) AS M
              JOIN (SELECT '0' AS KamokuKbn UNION ALL SELECT '1') AS L ON L.KamokuKbn = '0' OR ISNULL(M.HojoNaibuID, 0) <> 0
             GROUP BY M.KazeiKbn, M.KamokuNaibuID, L.KamokuKbn, CASE WHEN L.KamokuKbn = '1' THEN M.HojoNaibuID ELSE 0 END,
                      M.ZeiritsuKbn, M.Zeiritsu, M.NationalTexRate, M.IsReducedTax) AS A
      JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = A.KamokuNaibuID
      LEFT JOIN M_ZaiHojoKamoku AS H ON H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.KamokuNaibuID = A.KamokuNaibuID
                                    AND H.HojoNaibuID = A.HojoNaibuID
     WHERE A.KamokuKbn = '0' OR @HojoMeisaiKbn = '1' OR (@HojoMeisaiKbn = '2' AND K.HojoMeisaiOutputKbn = 1)
)
GO

-- UF_ZaiShGetDenpyoUchiwake: UF_ZaiShGetDenpyoUchiwakeBase over the months @FromMonth-@ToMonth of the year @KiKbn (1 the
-- client's current year, 0 the year after it, 2-5 one to four years before it; months as the screens pass them, Tsuki:
-- from the first day of the one to the last of the other in UF_ZaiFwGetTsukiInfo, 13 the settlement month on the dates of
-- month 12). Settlement vouchers count when @KessanShiwakeKbn is 1.
CREATE FUNCTION UF_ZaiShGetDenpyoUchiwake (@JimushoID nvarchar(20), @NaibuID int, @ToJigyoNendo datetime, @KiKbn int,
    @FromMonth int, @ToMonth int, @JigyoKbnFlg bit, @KessanShiwakeKbn bit, @HojoMeisaiKbn nvarchar(2), @ErrorSerialNumber nvarchar(max))
RETURNS TABLE
AS
RETURN (
    SELECT B.*
      FROM UF_ZaiShGetDenpyoUchiwakeBase(@JimushoID, @NaibuID, @ToJigyoNendo, @KiKbn,
               (SELECT F.KikanFrom FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @FromMonth),
               (SELECT T.KikanTo FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T WHERE T.KiKbn = CAST(@KiKbn AS int) AND T.Tsuki = @ToMonth),
               CASE WHEN CAST(@KessanShiwakeKbn AS int) = 1 THEN '1' ELSE '0' END, @JigyoKbnFlg, @HojoMeisaiKbn, 0, @ErrorSerialNumber) AS B
)
GO


-- UF_ZaiShGetKamokuShukeihyo: the consumption-tax account summary of the months @FromMonth-@ToMonth (Tsuki) of the year
-- @KiKbn (as UF_ZaiShGetDenpyoUchiwake), in the columns of C_ZaiShKamokuShukeiMeisai:
-- one row per account in use (M_ZaiKanjoKamoku.ShiyoKbn 1; KamokuKbn '0', all its lines, with or without a sub-account), and
-- besides per sub-account (KamokuKbn '1', the lines on it) when @HojoMeisaiKbn is '1', or '2' and the account outputs its
-- sub-accounts (HojoMeisaiOutputKbn, 01-33): 028 ZaiShKamokuShukeihyoOutputCreateLogic totals the '0' rows and names the '1'
-- rows by their sub-account,
-- with the period's change of the account (KichuZogengaku: debit - credit for a debit account, credit - debit for a credit
-- account, as the balances post the journal: UF_ZaiFwGetShiwakeTsukiMeisai, the tax kept apart on 仮受/仮払消費税) and the amounts of its journal lines (UF_ZaiShGetShiwakeZeiMeisai) by tax category: FukazeiTorihiki 0,
-- YushutsuTorihiki 30-33, HikazeiTorihiki 34-36 and 72, TokuteiKazeiShiire 42-43, 52-53, 62-63, and the taxable sales
-- (10-26, 37, 70), taxable imports (45, 46, 55, 65, 66) and taxable purchases (40-41, 44, 50-51, 54, 60-61, 64 and their
-- 80%/50% forms) in total and by the national rate of their tax rate (3, 4, 6.3, 6.24, 7.8 %). UriageShiireKbn '0' for a
-- credit account (sales side), '1' for a debit account; the layout columns (HyoKbn from TotalHyoKbn, GyoRenban the account
-- code, NameKbn, NameKakkoKbn, KasenKbn '0', no given names, GokeiKamokuKbn '0') are those of a plain account line.
-- @JigyoKbnFlg is taken and not used.
CREATE FUNCTION UF_ZaiShGetKamokuShukeihyo (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @FromMonth int, @ToMonth int,
    @JigyoKbnFlg bit, @KessanShiwakeKbn bit, @HojoMeisaiKbn nvarchar(2), @ErrorSerialNumber nvarchar(max))
RETURNS TABLE
AS
RETURN (
    SELECT K.YosoKbn, K.KamokuNaibuID, L.HojoNaibuID, K.KamokuCode, K.KamokuCodeChar, K.HyojiName,
           ISNULL(H.HojoCode, '') AS HojoCode, ISNULL(H.HyojiName, '') AS HojoHyojiName, K.BSPLKbn,
           CASE WHEN L.HojoNaibuID = 0 THEN '0' ELSE '1' END AS KamokuKbn,
           CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * ISNULL(P.KariKashiSagaku, 0) AS KichuZogengaku,
           ISNULL(A.FukazeiTorihiki, 0) AS FukazeiTorihiki, ISNULL(A.YushutsuTorihiki, 0) AS YushutsuTorihiki, ISNULL(A.HikazeiTorihiki, 0) AS HikazeiTorihiki, ISNULL(A.TokuteiKazeiShiire, 0) AS TokuteiKazeiShiire, ISNULL(A.KazeiTorihikiTotal, 0) AS KazeiTorihikiTotal, ISNULL(A.KazeiTorihiki3percent, 0) AS KazeiTorihiki3percent, ISNULL(A.KazeiTorihiki4percent, 0) AS KazeiTorihiki4percent, ISNULL(A.KazeiTorihiki6_3percent, 0) AS KazeiTorihiki6_3percent, ISNULL(A.KazeiTorihiki6_24percent, 0) AS KazeiTorihiki6_24percent, ISNULL(A.KazeiTorihiki7_8percent, 0) AS KazeiTorihiki7_8percent, ISNULL(A.KazeiKamotsuTotal, 0) AS KazeiKamotsuTotal, ISNULL(A.KazeiKamotsu3percent, 0) AS KazeiKamotsu3percent, ISNULL(A.KazeiKamotsu4percent, 0) AS KazeiKamotsu4percent, ISNULL(A.KazeiKamotsu6_3percent, 0) AS KazeiKamotsu6_3percent, ISNULL(A.KazeiKamotsu6_24percent, 0) AS KazeiKamotsu6_24percent, ISNULL(A.KazeiKamotsu7_8percent, 0) AS KazeiKamotsu7_8percent, ISNULL(A.KazeiShiireTotal, 0) AS KazeiShiireTotal, ISNULL(A.KazeiShiire3percent, 0) AS KazeiShiire3percent, ISNULL(A.KazeiShiire4percent, 0) AS KazeiShiire4percent, ISNULL(A.KazeiShiire6_3percent, 0) AS KazeiShiire6_3percent, ISNULL(A.KazeiShiire6_24percent, 0) AS KazeiShiire6_24percent, ISNULL(A.KazeiShiire7_8percent, 0) AS KazeiShiire7_8percent, ISNULL(A.TokuteiKazeiShiireTotal, 0) AS TokuteiKazeiShiireTotal, ISNULL(A.TokuteiKazeiShiire6_3percent, 0) AS TokuteiKazeiShiire6_3percent, ISNULL(A.TokuteiKazeiShiire6_24percent, 0) AS TokuteiKazeiShiire6_24percent, ISNULL(A.TokuteiKazeiShiire7_8percent, 0) AS TokuteiKazeiShiire7_8percent,
           CASE WHEN K.KariKashiKbn = '1' THEN '0' ELSE '1' END AS UriageShiireKbn,
           CAST(ISNULL(NULLIF(K.TotalHyoKbn, ''), '0') AS int) AS HyoKbn, K.KamokuCode AS GyoRenban, '0' AS NameKbn, '' AS ShiteiHyojiNameH,
           '0' AS NameKakkoKbn, '0' AS KasenKbn, '' AS GokeiHyojiName, '0' AS GokeiKamokuKbn
      FROM M_ZaiKanjoKamoku AS K
      JOIN (SELECT K0.KamokuNaibuID, 0 AS HojoNaibuID
              FROM M_ZaiKanjoKamoku AS K0
             WHERE K0.JimushoID = @JimushoID AND K0.NaibuID = @NaibuID
            UNION ALL
            SELECT H0.KamokuNaibuID, H0.HojoNaibuID
              FROM M_ZaiHojoKamoku AS H0
             WHERE H0.JimushoID = @JimushoID AND H0.NaibuID = @NaibuID AND H0.HojoNaibuID <> 0) AS L ON L.KamokuNaibuID = K.KamokuNaibuID
      LEFT JOIN M_ZaiHojoKamoku AS H ON H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.KamokuNaibuID = L.KamokuNaibuID
                                    AND H.HojoNaibuID = L.HojoNaibuID
      LEFT JOIN (SELECT M.KamokuNaibuID, CASE WHEN S.KamokuKbn = '1' THEN M.HojoNaibuID ELSE 0 END AS HojoNaibuID,
                   SUM(CASE WHEN M.KazeiKbn = 0 THEN M.Kingaku ELSE 0 END) AS FukazeiTorihiki,
                   SUM(CASE WHEN M.KazeiKbn BETWEEN 30 AND 33 THEN M.Kingaku ELSE 0 END) AS YushutsuTorihiki,
                   SUM(CASE WHEN M.KazeiKbn IN (34, 35, 36, 72) THEN M.Kingaku ELSE 0 END) AS HikazeiTorihiki,
                   SUM(CASE WHEN M.KazeiKbn IN (42, 43, 52, 53, 62, 63) THEN M.Kingaku ELSE 0 END) AS TokuteiKazeiShiire,
                   SUM(CASE WHEN M.KazeiKbn BETWEEN 10 AND 26 OR M.KazeiKbn IN (37, 70) THEN M.Kingaku ELSE 0 END) AS KazeiTorihikiTotal,
                   SUM(CASE WHEN (M.KazeiKbn BETWEEN 10 AND 26 OR M.KazeiKbn IN (37, 70)) AND M.NationalTexRate = 3 THEN M.Kingaku ELSE 0 END) AS KazeiTorihiki3percent,
                   SUM(CASE WHEN (M.KazeiKbn BETWEEN 10 AND 26 OR M.KazeiKbn IN (37, 70)) AND M.NationalTexRate = 4 THEN M.Kingaku ELSE 0 END) AS KazeiTorihiki4percent,
                   SUM(CASE WHEN (M.KazeiKbn BETWEEN 10 AND 26 OR M.KazeiKbn IN (37, 70)) AND M.NationalTexRate = 6.3 THEN M.Kingaku ELSE 0 END) AS KazeiTorihiki6_3percent,
                   SUM(CASE WHEN (M.KazeiKbn BETWEEN 10 AND 26 OR M.KazeiKbn IN (37, 70)) AND M.NationalTexRate = 6.24 THEN M.Kingaku ELSE 0 END) AS KazeiTorihiki6_24percent,
                   SUM(CASE WHEN (M.KazeiKbn BETWEEN 10 AND 26 OR M.KazeiKbn IN (37, 70)) AND M.NationalTexRate = 7.8 THEN M.Kingaku ELSE 0 END) AS KazeiTorihiki7_8percent,
                   SUM(CASE WHEN M.KazeiKbn IN (45, 46, 55, 65, 66) THEN M.Kingaku ELSE 0 END) AS KazeiKamotsuTotal,
                   SUM(CASE WHEN (M.KazeiKbn IN (45, 46, 55, 65, 66)) AND M.NationalTexRate = 3 THEN M.Kingaku ELSE 0 END) AS KazeiKamotsu3percent,
                   SUM(CASE WHEN (M.KazeiKbn IN (45, 46, 55, 65, 66)) AND M.NationalTexRate = 4 THEN M.Kingaku ELSE 0 END) AS KazeiKamotsu4percent,
                   SUM(CASE WHEN (M.KazeiKbn IN (45, 46, 55, 65, 66)) AND M.NationalTexRate = 6.3 THEN M.Kingaku ELSE 0 END) AS KazeiKamotsu6_3percent,
                   SUM(CASE WHEN (M.KazeiKbn IN (45, 46, 55, 65, 66)) AND M.NationalTexRate = 6.24 THEN M.Kingaku ELSE 0 END) AS KazeiKamotsu6_24percent,
                   SUM(CASE WHEN (M.KazeiKbn IN (45, 46, 55, 65, 66)) AND M.NationalTexRate = 7.8 THEN M.Kingaku ELSE 0 END) AS KazeiKamotsu7_8percent,
                   SUM(CASE WHEN M.KazeiKbn % 100 IN (40, 41, 50, 51, 60, 61, 44, 54, 64) THEN M.Kingaku ELSE 0 END) AS KazeiShiireTotal,
                   SUM(CASE WHEN (M.KazeiKbn % 100 IN (40, 41, 50, 51, 60, 61, 44, 54, 64)) AND M.NationalTexRate = 3 THEN M.Kingaku ELSE 0 END) AS KazeiShiire3percent,
                   SUM(CASE WHEN (M.KazeiKbn % 100 IN (40, 41, 50, 51, 60, 61, 44, 54, 64)) AND M.NationalTexRate = 4 THEN M.Kingaku ELSE 0 END) AS KazeiShiire4percent,
                   SUM(CASE WHEN (M.KazeiKbn % 100 IN (40, 41, 50, 51, 60, 61, 44, 54, 64)) AND M.NationalTexRate = 6.3 THEN M.Kingaku ELSE 0 END) AS KazeiShiire6_3percent,
                   SUM(CASE WHEN (M.KazeiKbn % 100 IN (40, 41, 50, 51, 60, 61, 44, 54, 64)) AND M.NationalTexRate = 6.24 THEN M.Kingaku ELSE 0 END) AS KazeiShiire6_24percent,
                   SUM(CASE WHEN (M.KazeiKbn % 100 IN (40, 41, 50, 51, 60, 61, 44, 54, 64)) AND M.NationalTexRate = 7.8 THEN M.Kingaku ELSE 0 END) AS KazeiShiire7_8percent,
                   SUM(CASE WHEN M.KazeiKbn IN (42, 43, 52, 53, 62, 63) THEN M.Kingaku ELSE 0 END) AS TokuteiKazeiShiireTotal,
                   SUM(CASE WHEN (M.KazeiKbn IN (42, 43, 52, 53, 62, 63)) AND M.NationalTexRate = 6.3 THEN M.Kingaku ELSE 0 END) AS TokuteiKazeiShiire6_3percent,
                   SUM(CASE WHEN (M.KazeiKbn IN (42, 43, 52, 53, 62, 63)) AND M.NationalTexRate = 6.24 THEN M.Kingaku ELSE 0 END) AS TokuteiKazeiShiire6_24percent,
                   SUM(CASE WHEN (M.KazeiKbn IN (42, 43, 52, 53, 62, 63)) AND M.NationalTexRate = 7.8 THEN M.Kingaku ELSE 0 END) AS TokuteiKazeiShiire7_8percent
              FROM UF_ZaiShGetShiwakeZeiMeisai(@JimushoID, @NaibuID,
                       (SELECT F.KikanFrom FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @FromMonth),
                       (SELECT T.KikanTo FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T WHERE T.KiKbn = CAST(@KiKbn AS int) AND T.Tsuki = @ToMonth),
                       CASE WHEN CAST(@KessanShiwakeKbn AS int) = 1 THEN '1' ELSE '0' END, @ErrorSerialNumber) AS M
              JOIN (SELECT '0' AS KamokuKbn UNION ALL SELECT '1') AS S ON S.KamokuKbn = '0' OR ISNULL(M.HojoNaibuID, 0) <> 0
             GROUP BY M.KamokuNaibuID, CASE WHEN S.KamokuKbn = '1' THEN M.HojoNaibuID ELSE 0 END) AS A
        ON A.KamokuNaibuID = L.KamokuNaibuID AND A.HojoNaibuID = L.HojoNaibuID
      LEFT JOIN (SELECT M.KamokuNaibuID, CASE WHEN S.KamokuKbn = '1' THEN M.HojoNaibuID ELSE 0 END AS HojoNaibuID, SUM(M.Kari - M.Kashi) AS KariKashiSagaku
              FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn) AS M
              JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T ON T.KiKbn = CAST(@KiKbn AS int) AND T.Tsukisu = M.Tsukisu
              JOIN (SELECT '0' AS KamokuKbn UNION ALL SELECT '1') AS S ON S.KamokuKbn = '0' OR ISNULL(M.HojoNaibuID, 0) <> 0
             WHERE T.KikanFrom >= (SELECT F.KikanFrom FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @FromMonth)
               AND T.KikanTo <= (SELECT F.KikanTo FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @ToMonth)
               AND (M.KessanNashi = 1 OR CAST(@KessanShiwakeKbn AS int) = 1)
             GROUP BY M.KamokuNaibuID, CASE WHEN S.KamokuKbn = '1' THEN M.HojoNaibuID ELSE 0 END) AS P
        ON P.KamokuNaibuID = L.KamokuNaibuID AND P.HojoNaibuID = L.HojoNaibuID
     WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.ShiyoKbn = '1'
       AND (L.HojoNaibuID = 0 OR @HojoMeisaiKbn = '1' OR (@HojoMeisaiKbn = '2' AND K.HojoMeisaiOutputKbn = 1))
)
GO

-- UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei: one row in the columns of C_ZaiShohizeiKentoTokuteiKikan for the first six
-- months of the client's fiscal year (M_CmmKomonsakiInfo.FromJigyoNendo, the specified period of the tax-liability test),
-- settlement vouchers left out: KamikiKazeiUriage the taxable sales without their tax (categories 10-16 less the returns
-- 20-26, as UF_ZaiShGetDenpyoShukeiBase totals them), KamikiKyuyoShiharaiGaku the salaries paid: debit - credit of the
-- accounts in the ranges of officers' pay, wages and salaries (M_ZaiYosoShikibetsu, KamokuKbn '0', RangeYakuinhoshu,
-- RangeKyuryochingin, RangeKyuyohi: the account's YosoKbn starts with the range's; an account counts once).
-- @ShoriKbn (0 journal entry, 1 settlement) and @UserID are taken and not used.
CREATE PROCEDURE UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei
    @JimushoID nvarchar(20),
    @NaibuID int,
    @ShoriKbn nvarchar(2),
    @UserID nvarchar(20)
AS
SELECT ISNULL((SELECT SUM(CASE WHEN B.KazeiKbn BETWEEN 20 AND 26 THEN -B.FurikaegozeinukiKingaku ELSE B.FurikaegozeinukiKingaku END)
                 FROM UF_ZaiShGetDenpyoShukeiBase(@JimushoID, @NaibuID, NULL,
                          (SELECT CAST(K.FromJigyoNendo AS datetime) FROM M_CmmKomonsakiInfo AS K WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID),
                          (SELECT DATEADD(day, -1, DATEADD(month, 6, CAST(K.FromJigyoNendo AS datetime))) FROM M_CmmKomonsakiInfo AS K WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID),
                          '0', 0, '') AS B
                WHERE B.KazeiKbn BETWEEN 10 AND 16 OR B.KazeiKbn BETWEEN 20 AND 26), 0) AS KamikiKazeiUriage,
       ISNULL((SELECT SUM(CASE WHEN M.Side = '0' THEN M.SideKingaku ELSE -M.SideKingaku END)
                 FROM UF_ZaiShGetShiwakeZeiMeisai(@JimushoID, @NaibuID,
                          (SELECT CAST(K.FromJigyoNendo AS datetime) FROM M_CmmKomonsakiInfo AS K WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID),
                          (SELECT DATEADD(day, -1, DATEADD(month, 6, CAST(K.FromJigyoNendo AS datetime))) FROM M_CmmKomonsakiInfo AS K WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID),
                          '0', '') AS M
                 JOIN M_ZaiKanjoKamoku AS A ON A.JimushoID = @JimushoID AND A.NaibuID = @NaibuID AND A.KamokuNaibuID = M.KamokuNaibuID
                WHERE EXISTS (SELECT 1 FROM M_ZaiYosoShikibetsu AS E
                               WHERE E.JimushoID = @JimushoID AND E.KamokuKbn = '0' AND E.YosoKbn <> ''
                                 AND E.YosoShikibetsuID IN ('RangeYakuinhoshu', 'RangeKyuryochingin', 'RangeKyuyohi')
                                 AND A.YosoKbn LIKE E.YosoKbn + '%')), 0) AS KamikiKyuyoShiharaiGaku
GO

-- UP_ZaiShGetKentoShukei: one row in the columns of C_ZaiShohizeiKentoShukei for the client's fiscal year
-- (M_CmmKomonsakiInfo), settlement vouchers included: KazeiUriage the taxable sales without their tax (categories 10-16 less
-- the returns 20-26), KazeiShiire the taxable purchases without their tax (the purchase categories 40-41, 44, 50-51, 54,
-- 60-61, 64 and their 80%/50% forms, returns 41/51/61 taken off), as UF_ZaiShGetDenpyoShukeiBase totals them.
CREATE PROCEDURE UP_ZaiShGetKentoShukei
    @JimushoID nvarchar(20),
    @NaibuID int
AS
SELECT ISNULL(SUM(CASE WHEN B.KazeiKbn BETWEEN 10 AND 16 THEN B.FurikaegozeinukiKingaku WHEN B.KazeiKbn BETWEEN 20 AND 26 THEN -B.FurikaegozeinukiKingaku ELSE 0 END), 0) AS KazeiUriage,
       ISNULL(SUM(CASE WHEN B.KazeiKbn % 100 IN (40, 44, 50, 54, 60, 64) THEN B.FurikaegozeinukiKingaku
                       WHEN B.KazeiKbn % 100 IN (41, 51, 61) THEN -B.FurikaegozeinukiKingaku ELSE 0 END), 0) AS KazeiShiire
  FROM UF_ZaiShGetDenpyoShukeiBase(@JimushoID, @NaibuID, NULL,
           (SELECT CAST(K.FromJigyoNendo AS datetime) FROM M_CmmKomonsakiInfo AS K WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID),
           (SELECT CAST(K.ToJigyoNendo AS datetime) FROM M_CmmKomonsakiInfo AS K WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID),
           '1', 0, '') AS B
GO

-- UP_ZaiShGetShohizeiErrCheck: the consumption-tax errors of the live vouchers of the months @fromMonth-@toMonth of the year
-- @kiKbn (months as the screens pass them, Tsuki, taken from the Tsukisu of the one to that of the other in the months of
-- UF_ZaiFwGetTsukiInfo; month 13 the settlement vouchers), one row per voucher side in error, in the
-- columns of C_ZaiShohizeiErrorListOutputMeisai (the voucher's columns, GyoKbn 1, ShiwakeSerialNumber, the month Tsukisu and
-- Tsuki, the day Hi, the account codes and names of both sides), ordered by pattern, month, date and entry order. Patterns
-- (ErrPatternID): 1 a side whose tax category is not one of the client's (M_ZaiKazeiKbn); 2 a side of a category with tax
-- (not 0 outside the tax, 30-36 exports and non-taxable, 72, 80-82, 99) whose rate (ZeiritsuKbn) has no rate in force on the
-- voucher date (M_ZaiZeiritsu); a voucher with both errors stands once under each. @ProcessKbn and @IsKazeiKbnHyojunCheck are taken and not used.
CREATE PROCEDURE UP_ZaiShGetShohizeiErrCheck
    @JimushoID nvarchar(20),
    @NaibuID int,
    @kiKbn int,
    @fromMonth int,
    @toMonth int,
    @ProcessKbn int = 0,
    @IsKazeiKbnHyojunCheck bit = 0
AS
SELECT E.ErrPatternID, 1 AS GyoKbn, D.SerialNumber AS ShiwakeSerialNumber, T.Tsukisu, T.Tsuki AS Tsuki, DAY(D.DenpyoDate) AS Hi,
       CAST(T.KiKbn AS nvarchar(2)) AS KiKbn,
       D.DeleteKbn, D.KessanKbn, D.NaibuTorihikiKbn, D.InputSortNumber, D.DenpyoNumber, D.DenpyoDate,
       D.KariKamokuNaibuID, D.KariHojoNaibuID, D.KariBumonNaibuID, D.KariKingaku, D.KariHasseigaku, D.KariKariUkeShohizei,
       D.KariKariBaraiShohizei, D.KariInputKbn, D.KariZeiritsuKbn, D.KariKazeiKbn, D.KariSeikyuKbn,
       D.KashiKamokuNaibuID, D.KashiHojoNaibuID, D.KashiBumonNaibuID, D.KashiKingaku, D.KashiHasseigaku, D.KashiKariUkeShohizei,
       D.KashiKariBaraiShohizei, D.KashiInputKbn, D.KashiZeiritsuKbn, D.KashiKazeiKbn, D.KashiSeikyuKbn,
       D.Kingaku, D.Tekiyo, D.KakuninMarkNaibuID, D.InputStyleKbn, D.ModeKbn, D.RowVersion, D.LastUpdateUserID, D.LastUpdateTime,
       D.TokureiName, D.IsZeigakuOverWrite, D.IsZeigakuDenpyoOmit,
       KariK.KamokuCode AS KariKamokuCode, KariK.KamokuName AS KariKamokuName, KariK.HyojiName AS KariHyojiName,
       KashiK.KamokuCode AS KashiKamokuCode, KashiK.KamokuName AS KashiKamokuName, KashiK.HyojiName AS KashiHyojiName
  FROM M_ZaiShiwakeDenpyo AS D
  JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @kiKbn) AS T
    ON T.KiKbn = CAST(@kiKbn AS int)
   AND T.Tsukisu BETWEEN (SELECT F.Tsukisu FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @kiKbn) AS F WHERE F.KiKbn = CAST(@kiKbn AS int) AND F.Tsuki = @fromMonth)
                     AND (SELECT E.Tsukisu FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @kiKbn) AS E WHERE E.KiKbn = CAST(@kiKbn AS int) AND E.Tsuki = @toMonth)
   AND CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
   AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
  JOIN (SELECT 1 AS ErrPatternID UNION ALL SELECT 2) AS E
    ON (E.ErrPatternID = 1 AND ((D.KariKazeiKbn IS NOT NULL AND NOT EXISTS (SELECT 1 FROM M_ZaiKazeiKbn AS C WHERE C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.KazeiKbn = D.KariKazeiKbn))
                               OR (D.KashiKazeiKbn IS NOT NULL AND NOT EXISTS (SELECT 1 FROM M_ZaiKazeiKbn AS C WHERE C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.KazeiKbn = D.KashiKazeiKbn))))
    OR (E.ErrPatternID = 2 AND ((ISNULL(D.KariKazeiKbn, 0) NOT IN (0, 30, 31, 32, 33, 34, 35, 36, 72, 80, 81, 82, 99)
                    AND NOT EXISTS (SELECT 1 FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = @JimushoID AND Z.ZeiritsuKbn = D.KariZeiritsuKbn
                                       AND CAST(D.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo))
                               OR (ISNULL(D.KashiKazeiKbn, 0) NOT IN (0, 30, 31, 32, 33, 34, 35, 36, 72, 80, 81, 82, 99)
                    AND NOT EXISTS (SELECT 1 FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = @JimushoID AND Z.ZeiritsuKbn = D.KashiZeiritsuKbn
                                       AND CAST(D.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo))))
  LEFT JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = D.JimushoID AND KariK.NaibuID = D.NaibuID AND KariK.KamokuNaibuID = D.KariKamokuNaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = D.JimushoID AND KashiK.NaibuID = D.NaibuID AND KashiK.KamokuNaibuID = D.KashiKamokuNaibuID
 WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
 ORDER BY E.ErrPatternID, T.Tsukisu, D.DenpyoDate, D.InputSortNumber
GO

-- UF_ZaiPjGetYosanInfo: the budgets of each project (department of the client with KyotsuhiBumon 5, as in
-- UF_ZaiPjGetGokeiZandakaInfo), in the columns of C_ZaiProjectYosan: one row per project and account used for projects
-- (M_ZaiKanjoKamoku.ProjectShiyoKbn 1, KamokuKbn '0') with its budget of M_ZaiProjectYosan (0 without one, RowVersion and
-- the last update of the budget row), and, when @GokeiKamokuKbn is 1, per project and total account used for projects
-- (M_ZaiGokeiKamoku, KamokuKbn '1') with the sum of the budgets of the accounts that total into it, directly or through
-- total accounts under it.
CREATE FUNCTION UF_ZaiPjGetYosanInfo (@JimushoID nvarchar(20), @NaibuID int, @GokeiKamokuKbn bit)
RETURNS TABLE
AS
RETURN (
    WITH GokeiTree (GokeiNaibuID, ChildNaibuID) AS (
        SELECT G.GokeiNaibuID, G.GokeiNaibuID
          FROM M_ZaiGokeiKamoku AS G
         WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
        UNION ALL
        SELECT T.GokeiNaibuID, C.GokeiNaibuID
          FROM GokeiTree AS T
          JOIN M_ZaiGokeiKamoku AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.ShukeisakiNaibuID = T.ChildNaibuID
                                    AND C.GokeiNaibuID <> C.ShukeisakiNaibuID
    ),
    Project (BumonNaibuID, BumonCode, BumonName) AS (
        SELECT B.BumonNaibuID, B.BumonCode, B.BumonName
          FROM M_CmmZaiKomonsakiBumonInfo AS B
         WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.KyotsuhiBumon = 5
    )
    SELECT @JimushoID AS JimushoID, CAST(@NaibuID AS int) AS NaibuID, P.BumonNaibuID, P.BumonCode, P.BumonName, CAST('0' AS nvarchar(2)) AS KamokuKbn,
           K.KamokuNaibuID AS GokeiNaibuID, CAST(K.KamokuCode AS nvarchar(20)) AS GokeiCode, K.KamokuCodeChar AS GokeiCodeChar, K.HyojiName,
           K.YosoKbn, CAST(K.TotalHyoKbn AS int) AS HyoKbn, CAST(K.TotalLevelKbn AS nvarchar(2)) AS LevelKbn, K.TotalSeifuKbn AS SeifuKbn,
           K.ShukeisakiNaibuID, ISNULL(Y.YosanGaku, 0) AS YosanGaku, Y.RowVersion, Y.LastUpdateUserID, Y.LastUpdateTime
      FROM Project AS P
     CROSS JOIN M_ZaiKanjoKamoku AS K
      LEFT JOIN M_ZaiProjectYosan AS Y ON Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID
                                      AND Y.KamokuNaibuID = K.KamokuNaibuID
     WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.ProjectShiyoKbn = 1
    UNION ALL
    SELECT @JimushoID, CAST(@NaibuID AS int), P.BumonNaibuID, P.BumonCode, P.BumonName, CAST('1' AS nvarchar(2)),
           G.GokeiNaibuID, CAST(G.GokeiCode AS nvarchar(20)), G.GokeiCodeChar, G.HyojiName,
           G.YosoKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn,
           G.ShukeisakiNaibuID, ISNULL(SUM(Y.YosanGaku), 0), CAST(NULL AS varbinary(8)), CAST(NULL AS nvarchar(20)), CAST(NULL AS datetime)
      FROM Project AS P
     CROSS JOIN M_ZaiGokeiKamoku AS G
      LEFT JOIN GokeiTree AS T ON T.GokeiNaibuID = G.GokeiNaibuID
      LEFT JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.ShukeisakiNaibuID = T.ChildNaibuID
                                     AND K.ProjectShiyoKbn = 1
      LEFT JOIN M_ZaiProjectYosan AS Y ON Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID
                                      AND Y.KamokuNaibuID = K.KamokuNaibuID
     WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID AND G.ProjectShiyoKbn = 1 AND CAST(@GokeiKamokuKbn AS int) = 1
     GROUP BY P.BumonNaibuID, P.BumonCode, P.BumonName, G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.YosoKbn,
              G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID
)
GO


-- UF_ZaiFw2GetBumonNyuryokuMeisai (helper of the department balance functions): the amounts typed on 05-37 部門別残高登録
-- (060 frmZaiBmZandakaInput, M_ZaiBumonKamokuZandaka of the year KiKbn) for the months the journal does not give, in the
-- columns of UF_ZaiFwGetShiwakeTsukiMeisai: the settlement month 13, which the screen always leaves open, and in the
-- current year the months before the journal's start month (the first month open for entry, UF_ZaiFwGetTsukiInfo
-- ShiwakeInputUmu), which it leaves open while it locks the others as the vouchers' months. Each month gives a line
-- KessanNashi 1 of its ...KessanNashi amounts and a line KessanNashi 0 of the rest of its plain amounts.
CREATE FUNCTION UF_ZaiFw2GetBumonNyuryokuMeisai (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT U.KamokuNaibuID, CAST(NULL AS int) AS HojoNaibuID, U.BumonNaibuID, U.Tsukisu, N.KessanNashi,
           CASE WHEN N.KessanNashi = 1 THEN ISNULL(U.KariN, 0) ELSE ISNULL(U.Kari, 0) - ISNULL(U.KariN, 0) END AS Kari,
           CASE WHEN N.KessanNashi = 1 THEN ISNULL(U.KashiN, 0) ELSE ISNULL(U.Kashi, 0) - ISNULL(U.KashiN, 0) END AS Kashi
      FROM (SELECT Z.KamokuNaibuID, Z.BumonNaibuID, M.Tsukisu,
                   CASE M.Tsukisu WHEN 1 THEN Z.KarikataHasseiGaku1 WHEN 2 THEN Z.KarikataHasseiGaku2 WHEN 3 THEN Z.KarikataHasseiGaku3 WHEN 4 THEN Z.KarikataHasseiGaku4 WHEN 5 THEN Z.KarikataHasseiGaku5 WHEN 6 THEN Z.KarikataHasseiGaku6 WHEN 7 THEN Z.KarikataHasseiGaku7 WHEN 8 THEN Z.KarikataHasseiGaku8 WHEN 9 THEN Z.KarikataHasseiGaku9 WHEN 10 THEN Z.KarikataHasseiGaku10 WHEN 11 THEN Z.KarikataHasseiGaku11 WHEN 12 THEN Z.KarikataHasseiGaku12 WHEN 13 THEN Z.KarikataHasseiGaku13 END AS Kari,
                   CASE M.Tsukisu WHEN 1 THEN Z.KarikataHasseiGaku1KessanNashi WHEN 2 THEN Z.KarikataHasseiGaku2KessanNashi WHEN 3 THEN Z.KarikataHasseiGaku3KessanNashi WHEN 4 THEN Z.KarikataHasseiGaku4KessanNashi WHEN 5 THEN Z.KarikataHasseiGaku5KessanNashi WHEN 6 THEN Z.KarikataHasseiGaku6KessanNashi WHEN 7 THEN Z.KarikataHasseiGaku7KessanNashi WHEN 8 THEN Z.KarikataHasseiGaku8KessanNashi WHEN 9 THEN Z.KarikataHasseiGaku9KessanNashi WHEN 10 THEN Z.KarikataHasseiGaku10KessanNashi WHEN 11 THEN Z.KarikataHasseiGaku11KessanNashi WHEN 12 THEN Z.KarikataHasseiGaku12KessanNashi WHEN 13 THEN Z.KarikataHasseiGaku13KessanNashi END AS KariN,
                   CASE M.Tsukisu WHEN 1 THEN Z.KashikataHasseiGaku1 WHEN 2 THEN Z.KashikataHasseiGaku2 WHEN 3 THEN Z.KashikataHasseiGaku3 WHEN 4 THEN Z.KashikataHasseiGaku4 WHEN 5 THEN Z.KashikataHasseiGaku5 WHEN 6 THEN Z.KashikataHasseiGaku6 WHEN 7 THEN Z.KashikataHasseiGaku7 WHEN 8 THEN Z.KashikataHasseiGaku8 WHEN 9 THEN Z.KashikataHasseiGaku9 WHEN 10 THEN Z.KashikataHasseiGaku10 WHEN 11 THEN Z.KashikataHasseiGaku11 WHEN 12 THEN Z.KashikataHasseiGaku12 WHEN 13 THEN Z.KashikataHasseiGaku13 END AS Kashi,
                   CASE M.Tsukisu WHEN 1 THEN Z.KashikataHasseiGaku1KessanNashi WHEN 2 THEN Z.KashikataHasseiGaku2KessanNashi WHEN 3 THEN Z.KashikataHasseiGaku3KessanNashi WHEN 4 THEN Z.KashikataHasseiGaku4KessanNashi WHEN 5 THEN Z.KashikataHasseiGaku5KessanNashi WHEN 6 THEN Z.KashikataHasseiGaku6KessanNashi WHEN 7 THEN Z.KashikataHasseiGaku7KessanNashi WHEN 8 THEN Z.KashikataHasseiGaku8KessanNashi WHEN 9 THEN Z.KashikataHasseiGaku9KessanNashi WHEN 10 THEN Z.KashikataHasseiGaku10KessanNashi WHEN 11 THEN Z.KashikataHasseiGaku11KessanNashi WHEN 12 THEN Z.KashikataHasseiGaku12KessanNashi WHEN 13 THEN Z.KashikataHasseiGaku13KessanNashi END AS KashiN
              FROM M_ZaiBumonKamokuZandaka AS Z
             CROSS JOIN (SELECT 1 AS Tsukisu UNION ALL SELECT 2 UNION ALL SELECT 3 UNION ALL SELECT 4 UNION ALL SELECT 5 UNION ALL SELECT 6 UNION ALL SELECT 7 UNION ALL SELECT 8 UNION ALL SELECT 9 UNION ALL SELECT 10 UNION ALL SELECT 11 UNION ALL SELECT 12 UNION ALL SELECT 13) AS M
             WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.KiKbn = CAST(@KiKbn AS nvarchar(2))
               AND (M.Tsukisu = 13 OR (@KiKbn = 1 AND M.Tsukisu < ISNULL((SELECT MIN(T.Tsukisu) FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS T
                                                                          WHERE T.KiKbn = 1 AND T.ShiwakeInputUmu = 1), 1)))) AS U
     CROSS JOIN (SELECT 1 AS KessanNashi UNION ALL SELECT 0) AS N
)
GO

-- UF_ZaiFw2GetBumonHaifuCalc: the common-cost allocation of the year KiKbn, in the columns of C_ZaiBumonKyotsuhiHaifu (plus
-- KamokuKbn '0'): one row per common-cost department (M_CmmZaiKomonsakiBumonInfo.KyotsuhiBumon 1), receiving department and
-- account it allocates: by its allocation rates (M_ZaiBumonHaifuritsu: BumonNaibuID the common-cost department,
-- HaihusakiBumonNaibuID the receiving one, Haifuritsu a fraction, 1 for 100 %: 087 ZaiBmHaifugakuOutputCreateLogic prints it
-- x 100), or, for an account whose basis (M_ZaiHaifuKijun.HaifuKijunCode, as 05-35 stores it) is 2-8, to each of its receiving
-- departments (M_ZaiBumonHaifuShukei kind 1, as 05-32 stores them); and one per common-cost department itself and account (its
-- own figures, the first column and the rates' base of 087's statement; nothing allocated to it). For each month 1-13: the
-- receiving department's own debit and credit totals of the
-- account (UF_ZaiFwGetShiwakeTsukiMeisai, and the amounts typed on 05-37, UF_ZaiFw2GetBumonNyuryokuMeisai), its change
-- (HasseiGaku: debit - credit for a debit account, credit - debit for a credit account) and balance from month 1 (Zandaka,
-- from 0), the allocated part of the common-cost department's change of the account (HaifuHasseiGaku) and the allocations
-- summed from month 1 (HaifuRuikeiGaku). The part is the change x the rate, or x the receiving department's share of the
-- basis among the receiving departments (none when they all have 0): 2 人数比率 its head counts on 05-34 (SetteiKbn 1 and 2,
-- 営業 and 製造, as 087's profit and loss counts them), 3 面積比率 its area (SetteiKbn 3), 4 指定科目比率 its change of the
-- accounts chosen on 05-35 (M_ZaiHaifuritsuSanshutsuKamoku), each by its side, 5 売上高, 6 売上原価, 7 製造原価, 8 販管費比率 its
-- change of the accounts under the total accounts that 087's outputs take for them (M_ZaiYosoShikibetsu JunUriage,
-- UriageGenka, TokiSeizoGenka, Hankanhi, as 007 ZaiGokeiKamokuDac.SelectInfoByYosoShikibetsuID), by the total's side; each
-- rounded. A common-cost department whose allocation is 累計 (HaifuGakuKbn '1', 05-35) takes the change and the basis summed
-- from month 1, and a month allocates the rounded part less the part of the month before. The ...KessanNashi columns leave
-- out the settlement vouchers; the others hold them when @KessanShiwake is 'True' or '1'.
CREATE FUNCTION UF_ZaiFw2GetBumonHaifuCalc (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @KessanShiwake nvarchar(10))
RETURNS TABLE
AS
RETURN (
    WITH GokeiTree (GokeiNaibuID, ChildNaibuID) AS (
        SELECT G.GokeiNaibuID, G.GokeiNaibuID
          FROM M_ZaiGokeiKamoku AS G
         WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
        UNION ALL
        SELECT T.GokeiNaibuID, C.GokeiNaibuID
          FROM GokeiTree AS T
          JOIN M_ZaiGokeiKamoku AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.ShukeisakiNaibuID = T.ChildNaibuID
                                    AND C.GokeiNaibuID <> C.ShukeisakiNaibuID
    ),
    L AS (
        SELECT * FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn)
        UNION ALL SELECT * FROM UF_ZaiFw2GetBumonNyuryokuMeisai(@JimushoID, @NaibuID, @KiKbn)
    ),
    Haifusaki (KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode, Ritsu, HaifuGakuKbn, Sign) AS (
        SELECT R.BumonNaibuID, R.HaihusakiBumonNaibuID, R.KamokuNaibuID, '1', ISNULL(R.Haifuritsu, 0), KB.HaifuGakuKbn,
               CASE WHEN K0.KariKashiKbn = '1' THEN -1 ELSE 1 END
          FROM M_ZaiBumonHaifuritsu AS R
          JOIN M_CmmZaiKomonsakiBumonInfo AS KB ON KB.JimushoID = R.JimushoID AND KB.NaibuID = R.NaibuID
                                               AND KB.BumonNaibuID = R.BumonNaibuID AND KB.KyotsuhiBumon = 1
          JOIN M_ZaiKanjoKamoku AS K0 ON K0.JimushoID = R.JimushoID AND K0.NaibuID = R.NaibuID AND K0.KamokuNaibuID = R.KamokuNaibuID
         WHERE R.JimushoID = @JimushoID AND R.NaibuID = @NaibuID
        UNION
        SELECT H.BumonNaibuID, S.HaihusakiBumonNaibuID, H.KamokuNaibuID, H.HaifuKijunCode, 0, KB.HaifuGakuKbn,
               CASE WHEN K0.KariKashiKbn = '1' THEN -1 ELSE 1 END
          FROM M_ZaiHaifuKijun AS H
          JOIN M_CmmZaiKomonsakiBumonInfo AS KB ON KB.JimushoID = H.JimushoID AND KB.NaibuID = H.NaibuID
                                               AND KB.BumonNaibuID = H.BumonNaibuID AND KB.KyotsuhiBumon = 1
          JOIN M_ZaiBumonHaifuShukei AS S ON S.JimushoID = H.JimushoID AND S.NaibuID = H.NaibuID AND S.BumonNaibuID = H.BumonNaibuID
                                         AND S.KyotsuhiBumon = '1'
          JOIN M_ZaiKanjoKamoku AS K0 ON K0.JimushoID = H.JimushoID AND K0.NaibuID = H.NaibuID AND K0.KamokuNaibuID = H.KamokuNaibuID
         WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.HaifuKijunCode IN ('2', '3', '4', '5', '6', '7', '8')
    ),
    P AS (
        SELECT * FROM Haifusaki
        UNION
        SELECT KyotsuhiBumonNaibuID, KyotsuhiBumonNaibuID, KamokuNaibuID, '0', 0, HaifuGakuKbn, Sign FROM Haifusaki
    ),
    KijunKamoku (KyotsuhiBumonNaibuID, KamokuNaibuID, HaifuKijunCode, KijunKamokuNaibuID, Sign) AS (
        SELECT A.BumonNaibuID, A.KamokuNaibuID, '4', A.SanshutsuKamokuNaibuID, CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END
          FROM M_ZaiHaifuritsuSanshutsuKamoku AS A
          JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = A.JimushoID AND K.NaibuID = A.NaibuID AND K.KamokuNaibuID = A.SanshutsuKamokuNaibuID
         WHERE A.JimushoID = @JimushoID AND A.NaibuID = @NaibuID
        UNION
        SELECT H.BumonNaibuID, H.KamokuNaibuID, H.HaifuKijunCode, K.KamokuNaibuID, CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END
          FROM M_ZaiHaifuKijun AS H
          JOIN M_ZaiYosoShikibetsu AS Y ON Y.JimushoID = H.JimushoID AND Y.KamokuKbn = '1'
                                       AND Y.YosoShikibetsuID = CASE H.HaifuKijunCode WHEN '5' THEN 'JunUriage' WHEN '6' THEN 'UriageGenka'
                                                                                       WHEN '7' THEN 'TokiSeizoGenka' WHEN '8' THEN 'Hankanhi' END
          JOIN M_ZaiGokeiKamoku AS G ON G.JimushoID = H.JimushoID AND G.NaibuID = H.NaibuID AND G.YosoKbn LIKE Y.YosoKbn + '%'
          JOIN GokeiTree AS T ON T.GokeiNaibuID = G.GokeiNaibuID
          JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = H.JimushoID AND K.NaibuID = H.NaibuID AND K.ShukeisakiNaibuID = T.ChildNaibuID
         WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID
    ),
    Getsu (KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode, Ritsu, HaifuGakuKbn, KessanNashi, Tsukisu, Gaku, KijunGaku) AS (
        SELECT P.KyotsuhiBumonNaibuID, P.BumonNaibuID, P.KamokuNaibuID, P.HaifuKijunCode, P.Ritsu, P.HaifuGakuKbn, N.KessanNashi, M.Tsukisu,
               P.Sign * ISNULL((SELECT SUM(L.Kari - L.Kashi) FROM L
                                 WHERE L.BumonNaibuID = P.KyotsuhiBumonNaibuID AND L.KamokuNaibuID = P.KamokuNaibuID AND L.Tsukisu = M.Tsukisu
                                   AND (L.KessanNashi = 1 OR (N.KessanNashi = 0 AND @KessanShiwake IN ('True', '1')))), 0),
               CASE WHEN P.HaifuKijunCode IN ('2', '3')
                    THEN ISNULL((SELECT SUM(CASE M.Tsukisu WHEN 1 THEN Z.Tsuki1 WHEN 2 THEN Z.Tsuki2 WHEN 3 THEN Z.Tsuki3 WHEN 4 THEN Z.Tsuki4 WHEN 5 THEN Z.Tsuki5 WHEN 6 THEN Z.Tsuki6 WHEN 7 THEN Z.Tsuki7 WHEN 8 THEN Z.Tsuki8 WHEN 9 THEN Z.Tsuki9 WHEN 10 THEN Z.Tsuki10 WHEN 11 THEN Z.Tsuki11 WHEN 12 THEN Z.Tsuki12 ELSE Z.Tsuki13 END)
                                   FROM M_ZaiBumonNinzuMenseki AS Z
                                  WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.BumonNaibuID = P.BumonNaibuID
                                    AND Z.SetteiKbn IN (CASE WHEN P.HaifuKijunCode = '2' THEN '1' ELSE '3' END, CASE WHEN P.HaifuKijunCode = '2' THEN '2' ELSE '3' END)), 0)
                    ELSE ISNULL((SELECT SUM(A.Sign * (L.Kari - L.Kashi)) FROM KijunKamoku AS A
                                   JOIN L ON L.KamokuNaibuID = A.KijunKamokuNaibuID
                                  WHERE A.KyotsuhiBumonNaibuID = P.KyotsuhiBumonNaibuID AND A.KamokuNaibuID = P.KamokuNaibuID
                                    AND A.HaifuKijunCode = P.HaifuKijunCode AND L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = M.Tsukisu
                                    AND (L.KessanNashi = 1 OR (N.KessanNashi = 0 AND @KessanShiwake IN ('True', '1')))), 0) END
          FROM P
         CROSS JOIN (SELECT 1 AS Tsukisu UNION ALL SELECT 2 UNION ALL SELECT 3 UNION ALL SELECT 4 UNION ALL SELECT 5 UNION ALL SELECT 6 UNION ALL SELECT 7 UNION ALL SELECT 8 UNION ALL SELECT 9 UNION ALL SELECT 10 UNION ALL SELECT 11 UNION ALL SELECT 12 UNION ALL SELECT 13) AS M
         CROSS JOIN (SELECT 1 AS KessanNashi UNION ALL SELECT 0) AS N
    ),
    Kikan (KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID, HaifuKijunCode, Ritsu, HaifuGakuKbn, KessanNashi, Tsukisu, Gaku, KijunGaku) AS (
        SELECT G.KyotsuhiBumonNaibuID, G.BumonNaibuID, G.KamokuNaibuID, G.HaifuKijunCode, G.Ritsu, G.HaifuGakuKbn, G.KessanNashi, G.Tsukisu,
               CASE WHEN G.HaifuGakuKbn = '1' THEN SUM(G.Gaku) OVER (PARTITION BY G.KyotsuhiBumonNaibuID, G.BumonNaibuID, G.KamokuNaibuID, G.KessanNashi ORDER BY G.Tsukisu) ELSE G.Gaku END,
               CASE WHEN G.HaifuGakuKbn = '1' THEN SUM(G.KijunGaku) OVER (PARTITION BY G.KyotsuhiBumonNaibuID, G.BumonNaibuID, G.KamokuNaibuID, G.KessanNashi ORDER BY G.Tsukisu) ELSE G.KijunGaku END
          FROM Getsu AS G
    ),
    Haifu (KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID, HaifuGakuKbn, KessanNashi, Tsukisu, Gaku) AS (
        SELECT K.KyotsuhiBumonNaibuID, K.BumonNaibuID, K.KamokuNaibuID, K.HaifuGakuKbn, K.KessanNashi, K.Tsukisu,
               ROUND(CASE WHEN K.HaifuKijunCode = '1' THEN K.Gaku * K.Ritsu
                          ELSE ISNULL(K.Gaku * K.KijunGaku * 1.0 / NULLIF(SUM(K.KijunGaku) OVER (PARTITION BY K.KyotsuhiBumonNaibuID, K.KamokuNaibuID, K.KessanNashi, K.Tsukisu), 0), 0) END, 0)
          FROM Kikan AS K
    )
    SELECT S.KyotsuhiBumonNaibuID, S.BumonNaibuID, S.KamokuNaibuID, B.BumonCode, K.KamokuCode, K.KamokuCodeChar,
           K.HyojiName AS KamokuHyojiName, K.KariKashiKbn, K.TotalHyoKbn AS HyoKbn, K.TotalLevelKbn AS LevelKbn,
           K.TotalSeifuKbn AS SeifuKbn, K.ShukeisakiNaibuID, CAST('0' AS nvarchar(2)) AS KamokuKbn,
           S.KariN1 AS KarikataHasseiGaku1KessanNashi,
           S.KashiN1 AS KashikataHasseiGaku1KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) AS HasseiGaku1KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) AS Zandaka1KessanNashi,
           H.HN1 AS HaifuHasseiGaku1KessanNashi,
           H.HN1 AS HaifuRuikeiGaku1KessanNashi,
           S.KariN2 AS KarikataHasseiGaku2KessanNashi,
           S.KashiN2 AS KashikataHasseiGaku2KessanNashi,
           S.Sign * (S.KariN2 - S.KashiN2) AS HasseiGaku2KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) AS Zandaka2KessanNashi,
           H.HN2 AS HaifuHasseiGaku2KessanNashi,
           H.HN1 + H.HN2 AS HaifuRuikeiGaku2KessanNashi,
           S.KariN3 AS KarikataHasseiGaku3KessanNashi,
           S.KashiN3 AS KashikataHasseiGaku3KessanNashi,
           S.Sign * (S.KariN3 - S.KashiN3) AS HasseiGaku3KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) AS Zandaka3KessanNashi,
           H.HN3 AS HaifuHasseiGaku3KessanNashi,
           H.HN1 + H.HN2 + H.HN3 AS HaifuRuikeiGaku3KessanNashi,
           S.KariN4 AS KarikataHasseiGaku4KessanNashi,
           S.KashiN4 AS KashikataHasseiGaku4KessanNashi,
           S.Sign * (S.KariN4 - S.KashiN4) AS HasseiGaku4KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) AS Zandaka4KessanNashi,
           H.HN4 AS HaifuHasseiGaku4KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 AS HaifuRuikeiGaku4KessanNashi,
           S.KariN5 AS KarikataHasseiGaku5KessanNashi,
           S.KashiN5 AS KashikataHasseiGaku5KessanNashi,
           S.Sign * (S.KariN5 - S.KashiN5) AS HasseiGaku5KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) AS Zandaka5KessanNashi,
           H.HN5 AS HaifuHasseiGaku5KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 AS HaifuRuikeiGaku5KessanNashi,
           S.KariN6 AS KarikataHasseiGaku6KessanNashi,
           S.KashiN6 AS KashikataHasseiGaku6KessanNashi,
           S.Sign * (S.KariN6 - S.KashiN6) AS HasseiGaku6KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) AS Zandaka6KessanNashi,
           H.HN6 AS HaifuHasseiGaku6KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 AS HaifuRuikeiGaku6KessanNashi,
           S.KariN7 AS KarikataHasseiGaku7KessanNashi,
           S.KashiN7 AS KashikataHasseiGaku7KessanNashi,
           S.Sign * (S.KariN7 - S.KashiN7) AS HasseiGaku7KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) + S.Sign * (S.KariN7 - S.KashiN7) AS Zandaka7KessanNashi,
           H.HN7 AS HaifuHasseiGaku7KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 + H.HN7 AS HaifuRuikeiGaku7KessanNashi,
           S.KariN8 AS KarikataHasseiGaku8KessanNashi,
           S.KashiN8 AS KashikataHasseiGaku8KessanNashi,
           S.Sign * (S.KariN8 - S.KashiN8) AS HasseiGaku8KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) + S.Sign * (S.KariN7 - S.KashiN7) + S.Sign * (S.KariN8 - S.KashiN8) AS Zandaka8KessanNashi,
           H.HN8 AS HaifuHasseiGaku8KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 + H.HN7 + H.HN8 AS HaifuRuikeiGaku8KessanNashi,
           S.KariN9 AS KarikataHasseiGaku9KessanNashi,
           S.KashiN9 AS KashikataHasseiGaku9KessanNashi,
           S.Sign * (S.KariN9 - S.KashiN9) AS HasseiGaku9KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) + S.Sign * (S.KariN7 - S.KashiN7) + S.Sign * (S.KariN8 - S.KashiN8) + S.Sign * (S.KariN9 - S.KashiN9) AS Zandaka9KessanNashi,
           H.HN9 AS HaifuHasseiGaku9KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 + H.HN7 + H.HN8 + H.HN9 AS HaifuRuikeiGaku9KessanNashi,
           S.KariN10 AS KarikataHasseiGaku10KessanNashi,
           S.KashiN10 AS KashikataHasseiGaku10KessanNashi,
           S.Sign * (S.KariN10 - S.KashiN10) AS HasseiGaku10KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) + S.Sign * (S.KariN7 - S.KashiN7) + S.Sign * (S.KariN8 - S.KashiN8) + S.Sign * (S.KariN9 - S.KashiN9) + S.Sign * (S.KariN10 - S.KashiN10) AS Zandaka10KessanNashi,
           H.HN10 AS HaifuHasseiGaku10KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 + H.HN7 + H.HN8 + H.HN9 + H.HN10 AS HaifuRuikeiGaku10KessanNashi,
           S.KariN11 AS KarikataHasseiGaku11KessanNashi,
           S.KashiN11 AS KashikataHasseiGaku11KessanNashi,
           S.Sign * (S.KariN11 - S.KashiN11) AS HasseiGaku11KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) + S.Sign * (S.KariN7 - S.KashiN7) + S.Sign * (S.KariN8 - S.KashiN8) + S.Sign * (S.KariN9 - S.KashiN9) + S.Sign * (S.KariN10 - S.KashiN10) + S.Sign * (S.KariN11 - S.KashiN11) AS Zandaka11KessanNashi,
           H.HN11 AS HaifuHasseiGaku11KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 + H.HN7 + H.HN8 + H.HN9 + H.HN10 + H.HN11 AS HaifuRuikeiGaku11KessanNashi,
           S.KariN12 AS KarikataHasseiGaku12KessanNashi,
           S.KashiN12 AS KashikataHasseiGaku12KessanNashi,
           S.Sign * (S.KariN12 - S.KashiN12) AS HasseiGaku12KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) + S.Sign * (S.KariN7 - S.KashiN7) + S.Sign * (S.KariN8 - S.KashiN8) + S.Sign * (S.KariN9 - S.KashiN9) + S.Sign * (S.KariN10 - S.KashiN10) + S.Sign * (S.KariN11 - S.KashiN11) + S.Sign * (S.KariN12 - S.KashiN12) AS Zandaka12KessanNashi,
           H.HN12 AS HaifuHasseiGaku12KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 + H.HN7 + H.HN8 + H.HN9 + H.HN10 + H.HN11 + H.HN12 AS HaifuRuikeiGaku12KessanNashi,
           S.KariN13 AS KarikataHasseiGaku13KessanNashi,
           S.KashiN13 AS KashikataHasseiGaku13KessanNashi,
           S.Sign * (S.KariN13 - S.KashiN13) AS HasseiGaku13KessanNashi,
           S.Sign * (S.KariN1 - S.KashiN1) + S.Sign * (S.KariN2 - S.KashiN2) + S.Sign * (S.KariN3 - S.KashiN3) + S.Sign * (S.KariN4 - S.KashiN4) + S.Sign * (S.KariN5 - S.KashiN5) + S.Sign * (S.KariN6 - S.KashiN6) + S.Sign * (S.KariN7 - S.KashiN7) + S.Sign * (S.KariN8 - S.KashiN8) + S.Sign * (S.KariN9 - S.KashiN9) + S.Sign * (S.KariN10 - S.KashiN10) + S.Sign * (S.KariN11 - S.KashiN11) + S.Sign * (S.KariN12 - S.KashiN12) + S.Sign * (S.KariN13 - S.KashiN13) AS Zandaka13KessanNashi,
           H.HN13 AS HaifuHasseiGaku13KessanNashi,
           H.HN1 + H.HN2 + H.HN3 + H.HN4 + H.HN5 + H.HN6 + H.HN7 + H.HN8 + H.HN9 + H.HN10 + H.HN11 + H.HN12 + H.HN13 AS HaifuRuikeiGaku13KessanNashi,
           S.KariF1 AS KarikataHasseiGaku1,
           S.KashiF1 AS KashikataHasseiGaku1,
           S.Sign * (S.KariF1 - S.KashiF1) AS HasseiGaku1,
           S.Sign * (S.KariF1 - S.KashiF1) AS Zandaka1,
           H.HF1 AS HaifuHasseiGaku1,
           H.HF1 AS HaifuRuikeiGaku1,
           S.KariF2 AS KarikataHasseiGaku2,
           S.KashiF2 AS KashikataHasseiGaku2,
           S.Sign * (S.KariF2 - S.KashiF2) AS HasseiGaku2,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) AS Zandaka2,
           H.HF2 AS HaifuHasseiGaku2,
           H.HF1 + H.HF2 AS HaifuRuikeiGaku2,
           S.KariF3 AS KarikataHasseiGaku3,
           S.KashiF3 AS KashikataHasseiGaku3,
           S.Sign * (S.KariF3 - S.KashiF3) AS HasseiGaku3,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) AS Zandaka3,
           H.HF3 AS HaifuHasseiGaku3,
           H.HF1 + H.HF2 + H.HF3 AS HaifuRuikeiGaku3,
           S.KariF4 AS KarikataHasseiGaku4,
           S.KashiF4 AS KashikataHasseiGaku4,
           S.Sign * (S.KariF4 - S.KashiF4) AS HasseiGaku4,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) AS Zandaka4,
           H.HF4 AS HaifuHasseiGaku4,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 AS HaifuRuikeiGaku4,
           S.KariF5 AS KarikataHasseiGaku5,
           S.KashiF5 AS KashikataHasseiGaku5,
           S.Sign * (S.KariF5 - S.KashiF5) AS HasseiGaku5,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) AS Zandaka5,
           H.HF5 AS HaifuHasseiGaku5,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 AS HaifuRuikeiGaku5,
           S.KariF6 AS KarikataHasseiGaku6,
           S.KashiF6 AS KashikataHasseiGaku6,
           S.Sign * (S.KariF6 - S.KashiF6) AS HasseiGaku6,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) AS Zandaka6,
           H.HF6 AS HaifuHasseiGaku6,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 AS HaifuRuikeiGaku6,
           S.KariF7 AS KarikataHasseiGaku7,
           S.KashiF7 AS KashikataHasseiGaku7,
           S.Sign * (S.KariF7 - S.KashiF7) AS HasseiGaku7,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) + S.Sign * (S.KariF7 - S.KashiF7) AS Zandaka7,
           H.HF7 AS HaifuHasseiGaku7,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 + H.HF7 AS HaifuRuikeiGaku7,
           S.KariF8 AS KarikataHasseiGaku8,
           S.KashiF8 AS KashikataHasseiGaku8,
           S.Sign * (S.KariF8 - S.KashiF8) AS HasseiGaku8,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) + S.Sign * (S.KariF7 - S.KashiF7) + S.Sign * (S.KariF8 - S.KashiF8) AS Zandaka8,
           H.HF8 AS HaifuHasseiGaku8,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 + H.HF7 + H.HF8 AS HaifuRuikeiGaku8,
           S.KariF9 AS KarikataHasseiGaku9,
           S.KashiF9 AS KashikataHasseiGaku9,
           S.Sign * (S.KariF9 - S.KashiF9) AS HasseiGaku9,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) + S.Sign * (S.KariF7 - S.KashiF7) + S.Sign * (S.KariF8 - S.KashiF8) + S.Sign * (S.KariF9 - S.KashiF9) AS Zandaka9,
           H.HF9 AS HaifuHasseiGaku9,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 + H.HF7 + H.HF8 + H.HF9 AS HaifuRuikeiGaku9,
           S.KariF10 AS KarikataHasseiGaku10,
           S.KashiF10 AS KashikataHasseiGaku10,
           S.Sign * (S.KariF10 - S.KashiF10) AS HasseiGaku10,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) + S.Sign * (S.KariF7 - S.KashiF7) + S.Sign * (S.KariF8 - S.KashiF8) + S.Sign * (S.KariF9 - S.KashiF9) + S.Sign * (S.KariF10 - S.KashiF10) AS Zandaka10,
           H.HF10 AS HaifuHasseiGaku10,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 + H.HF7 + H.HF8 + H.HF9 + H.HF10 AS HaifuRuikeiGaku10,
           S.KariF11 AS KarikataHasseiGaku11,
           S.KashiF11 AS KashikataHasseiGaku11,
           S.Sign * (S.KariF11 - S.KashiF11) AS HasseiGaku11,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) + S.Sign * (S.KariF7 - S.KashiF7) + S.Sign * (S.KariF8 - S.KashiF8) + S.Sign * (S.KariF9 - S.KashiF9) + S.Sign * (S.KariF10 - S.KashiF10) + S.Sign * (S.KariF11 - S.KashiF11) AS Zandaka11,
           H.HF11 AS HaifuHasseiGaku11,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 + H.HF7 + H.HF8 + H.HF9 + H.HF10 + H.HF11 AS HaifuRuikeiGaku11,
           S.KariF12 AS KarikataHasseiGaku12,
           S.KashiF12 AS KashikataHasseiGaku12,
           S.Sign * (S.KariF12 - S.KashiF12) AS HasseiGaku12,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) + S.Sign * (S.KariF7 - S.KashiF7) + S.Sign * (S.KariF8 - S.KashiF8) + S.Sign * (S.KariF9 - S.KashiF9) + S.Sign * (S.KariF10 - S.KashiF10) + S.Sign * (S.KariF11 - S.KashiF11) + S.Sign * (S.KariF12 - S.KashiF12) AS Zandaka12,
           H.HF12 AS HaifuHasseiGaku12,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 + H.HF7 + H.HF8 + H.HF9 + H.HF10 + H.HF11 + H.HF12 AS HaifuRuikeiGaku12,
           S.KariF13 AS KarikataHasseiGaku13,
           S.KashiF13 AS KashikataHasseiGaku13,
           S.Sign * (S.KariF13 - S.KashiF13) AS HasseiGaku13,
           S.Sign * (S.KariF1 - S.KashiF1) + S.Sign * (S.KariF2 - S.KashiF2) + S.Sign * (S.KariF3 - S.KashiF3) + S.Sign * (S.KariF4 - S.KashiF4) + S.Sign * (S.KariF5 - S.KashiF5) + S.Sign * (S.KariF6 - S.KashiF6) + S.Sign * (S.KariF7 - S.KashiF7) + S.Sign * (S.KariF8 - S.KashiF8) + S.Sign * (S.KariF9 - S.KashiF9) + S.Sign * (S.KariF10 - S.KashiF10) + S.Sign * (S.KariF11 - S.KashiF11) + S.Sign * (S.KariF12 - S.KashiF12) + S.Sign * (S.KariF13 - S.KashiF13) AS Zandaka13,
           H.HF13 AS HaifuHasseiGaku13,
           H.HF1 + H.HF2 + H.HF3 + H.HF4 + H.HF5 + H.HF6 + H.HF7 + H.HF8 + H.HF9 + H.HF10 + H.HF11 + H.HF12 + H.HF13 AS HaifuRuikeiGaku13
      FROM (SELECT P.KyotsuhiBumonNaibuID, P.BumonNaibuID, P.KamokuNaibuID, P.Sign,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN1,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN1,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 1 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF1,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 1 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF1,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN2,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN2,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 2 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF2,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 2 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF2,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN3,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN3,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 3 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF3,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 3 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF3,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN4,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN4,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 4 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF4,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 4 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF4,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN5,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN5,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 5 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF5,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 5 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF5,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN6,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN6,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 6 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF6,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 6 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF6,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN7,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN7,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 7 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF7,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 7 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF7,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN8,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN8,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 8 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF8,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 8 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF8,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN9,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN9,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 9 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF9,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 9 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF9,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN10,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN10,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 10 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF10,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 10 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF10,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN11,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN11,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 11 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF11,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 11 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF11,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN12,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN12,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 12 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF12,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 12 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF12,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN13,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN13,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 13 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF13,
               ISNULL(SUM(CASE WHEN L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu = 13 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF13
              FROM P
              LEFT JOIN L ON L.KamokuNaibuID = P.KamokuNaibuID AND L.BumonNaibuID = P.BumonNaibuID
             GROUP BY P.KyotsuhiBumonNaibuID, P.BumonNaibuID, P.KamokuNaibuID, P.Sign) AS S
      JOIN (SELECT D.KyotsuhiBumonNaibuID, D.BumonNaibuID, D.KamokuNaibuID,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 1 THEN D.Gaku END) AS HN1, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 1 THEN D.Gaku END) AS HF1,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 2 THEN D.Gaku END) AS HN2, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 2 THEN D.Gaku END) AS HF2,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 3 THEN D.Gaku END) AS HN3, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 3 THEN D.Gaku END) AS HF3,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 4 THEN D.Gaku END) AS HN4, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 4 THEN D.Gaku END) AS HF4,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 5 THEN D.Gaku END) AS HN5, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 5 THEN D.Gaku END) AS HF5,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 6 THEN D.Gaku END) AS HN6, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 6 THEN D.Gaku END) AS HF6,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 7 THEN D.Gaku END) AS HN7, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 7 THEN D.Gaku END) AS HF7,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 8 THEN D.Gaku END) AS HN8, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 8 THEN D.Gaku END) AS HF8,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 9 THEN D.Gaku END) AS HN9, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 9 THEN D.Gaku END) AS HF9,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 10 THEN D.Gaku END) AS HN10, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 10 THEN D.Gaku END) AS HF10,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 11 THEN D.Gaku END) AS HN11, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 11 THEN D.Gaku END) AS HF11,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 12 THEN D.Gaku END) AS HN12, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 12 THEN D.Gaku END) AS HF12,
                   SUM(CASE WHEN D.KessanNashi = 1 AND D.Tsukisu = 13 THEN D.Gaku END) AS HN13, SUM(CASE WHEN D.KessanNashi = 0 AND D.Tsukisu = 13 THEN D.Gaku END) AS HF13
              FROM (SELECT H0.KyotsuhiBumonNaibuID, H0.BumonNaibuID, H0.KamokuNaibuID, H0.KessanNashi, H0.Tsukisu,
                           H0.Gaku - CASE WHEN H0.HaifuGakuKbn = '1' THEN LAG(H0.Gaku, 1, 0) OVER (PARTITION BY H0.KyotsuhiBumonNaibuID, H0.BumonNaibuID, H0.KamokuNaibuID, H0.KessanNashi ORDER BY H0.Tsukisu) ELSE 0 END AS Gaku
                      FROM Haifu AS H0) AS D
             GROUP BY D.KyotsuhiBumonNaibuID, D.BumonNaibuID, D.KamokuNaibuID) AS H
        ON H.KyotsuhiBumonNaibuID = S.KyotsuhiBumonNaibuID AND H.BumonNaibuID = S.BumonNaibuID AND H.KamokuNaibuID = S.KamokuNaibuID
      JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.BumonNaibuID = S.BumonNaibuID
      JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = S.KamokuNaibuID
)
GO

-- UF_ZaiPjGetGokeiHaifugakuInfo: the indirect costs allocated to the projects in the year KiKbn, in the columns of
-- C_ZaiProjectGokeiHaifuHassei: one row per indirect-cost department (M_CmmZaiKomonsakiBumonInfo.KyotsuhiBumon 6, its code
-- within @FromKansetsuhiCode-@ToKansetsuhiCode, '' leaving a side open), project with allocation rates from it
-- (M_ZaiProjectHaifuRitsu of the year), and for the indirect-cost department itself (BumonNaibuID 0, its code and name:
-- the whole cost it hands out, the first column of 086 ZaiPjHaifugakuOutputCreateLogic), and account used for projects
-- (M_ZaiKanjoKamoku.ProjectShiyoKbn 1, KamokuKbn '0'),
-- and, when @GokeiKamokuKbn is 1, per total account used for projects (KamokuKbn '1', summing the accounts that total into
-- it as UF_ZaiPjGetGokeiZandakaInfo does). HaifuHasseiGaku of a month is the change of the account in the indirect-cost
-- department that month (UF_ZaiFwGetShiwakeTsukiMeisai: debit - credit for a debit account, credit - debit for a credit
-- account) x the month's rate (a fraction, 0.25 a quarter: the output's header shows it x 100), rounded: HaifuRitsu with the settlement vouchers when @KessanShiwake is 1, else
-- HaifuRitsuKessanNashi without them; HaifuRuikeiGaku sums them from month 1, HaifuKishuZandaka is 0.
CREATE FUNCTION UF_ZaiPjGetGokeiHaifugakuInfo (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @GokeiKamokuKbn bit,
    @KessanShiwake bit, @FromKansetsuhiCode nvarchar(20), @ToKansetsuhiCode nvarchar(20))
RETURNS TABLE
AS
RETURN (
    WITH GokeiTree (GokeiNaibuID, ChildNaibuID) AS (
        SELECT G.GokeiNaibuID, G.GokeiNaibuID
          FROM M_ZaiGokeiKamoku AS G
         WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
        UNION ALL
        SELECT T.GokeiNaibuID, C.GokeiNaibuID
          FROM GokeiTree AS T
          JOIN M_ZaiGokeiKamoku AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.ShukeisakiNaibuID = T.ChildNaibuID
                                    AND C.GokeiNaibuID <> C.ShukeisakiNaibuID
    ),
    Pair (KansetsuhiNaibuID, KansetsuhiCode, KansetsuhiName, BumonNaibuID, BumonCode, BumonName) AS (
        SELECT DISTINCT KB.BumonNaibuID, KB.BumonCode, KB.BumonName, PB.BumonNaibuID, PB.BumonCode, PB.BumonName
          FROM M_ZaiProjectHaifuRitsu AS R
          JOIN M_CmmZaiKomonsakiBumonInfo AS KB ON KB.JimushoID = R.JimushoID AND KB.NaibuID = R.NaibuID
                                               AND KB.BumonNaibuID = R.KansetsuhiNaibuID AND KB.KyotsuhiBumon = 6
          JOIN M_CmmZaiKomonsakiBumonInfo AS PB ON PB.JimushoID = R.JimushoID AND PB.NaibuID = R.NaibuID AND PB.BumonNaibuID = R.BumonNaibuID
         WHERE R.JimushoID = @JimushoID AND R.NaibuID = @NaibuID AND R.KiKbn = CAST(@KiKbn AS int)
           AND (@FromKansetsuhiCode = '' OR @FromKansetsuhiCode <= KB.BumonCode) AND (@ToKansetsuhiCode = '' OR KB.BumonCode <= @ToKansetsuhiCode)
        UNION
        SELECT DISTINCT KB.BumonNaibuID, KB.BumonCode, KB.BumonName, 0, KB.BumonCode, KB.BumonName
          FROM M_ZaiProjectHaifuRitsu AS R
          JOIN M_CmmZaiKomonsakiBumonInfo AS KB ON KB.JimushoID = R.JimushoID AND KB.NaibuID = R.NaibuID
                                               AND KB.BumonNaibuID = R.KansetsuhiNaibuID AND KB.KyotsuhiBumon = 6
         WHERE R.JimushoID = @JimushoID AND R.NaibuID = @NaibuID AND R.KiKbn = CAST(@KiKbn AS int)
           AND (@FromKansetsuhiCode = '' OR @FromKansetsuhiCode <= KB.BumonCode) AND (@ToKansetsuhiCode = '' OR KB.BumonCode <= @ToKansetsuhiCode)
    ),
    Cost (KansetsuhiNaibuID, KamokuNaibuID, Tsukisu, Net) AS (
        SELECT L.BumonNaibuID, L.KamokuNaibuID, L.Tsukisu, SUM(CASE WHEN K.KariKashiKbn = '1' THEN L.Kashi - L.Kari ELSE L.Kari - L.Kashi END)
          FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn) AS L
          JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = L.KamokuNaibuID
         WHERE CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1
         GROUP BY L.BumonNaibuID, L.KamokuNaibuID, L.Tsukisu
    ),
    Kamoku (KansetsuhiNaibuID, BumonNaibuID, KamokuNaibuID, ShukeisakiNaibuID, H1, H2, H3, H4, H5, H6, H7, H8, H9, H10, H11, H12, H13) AS (
        SELECT P.KansetsuhiNaibuID, P.BumonNaibuID, K.KamokuNaibuID, K.ShukeisakiNaibuID,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 1 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H1,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 2 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H2,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 3 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H3,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 4 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H4,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 5 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H5,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 6 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H6,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 7 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H7,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 8 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H8,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 9 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H9,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 10 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H10,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 11 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H11,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 12 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H12,
                   ISNULL(SUM(CASE WHEN C.Tsukisu = 13 THEN ROUND(C.Net * CASE WHEN P.BumonNaibuID = 0 THEN 1 WHEN CAST(@KessanShiwake AS int) = 1 THEN ISNULL(R.HaifuRitsu, 0) ELSE ISNULL(R.HaifuRitsuKessanNashi, 0) END, 0) END), 0) AS H13
          FROM Pair AS P
         CROSS JOIN M_ZaiKanjoKamoku AS K
          LEFT JOIN Cost AS C ON C.KansetsuhiNaibuID = P.KansetsuhiNaibuID AND C.KamokuNaibuID = K.KamokuNaibuID
          LEFT JOIN M_ZaiProjectHaifuRitsu AS R ON R.JimushoID = @JimushoID AND R.NaibuID = @NaibuID AND R.KiKbn = CAST(@KiKbn AS int)
                                               AND R.KansetsuhiNaibuID = P.KansetsuhiNaibuID AND R.BumonNaibuID = P.BumonNaibuID
                                               AND R.Tsukisu = C.Tsukisu
         WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.ProjectShiyoKbn = 1
         GROUP BY P.KansetsuhiNaibuID, P.BumonNaibuID, K.KamokuNaibuID, K.ShukeisakiNaibuID
    )
    SELECT P.KansetsuhiNaibuID, P.KansetsuhiCode, P.KansetsuhiName, P.BumonNaibuID, P.BumonCode, P.BumonName, A.KamokuKbn,
           A.GokeiNaibuID, A.GokeiCode, A.GokeiCodeChar, A.GokeiHyojiName, A.YosoKbn, A.KariKashiKbn, A.HyoKbn, A.LevelKbn, A.SeifuKbn,
           A.ShukeisakiNaibuID, CAST(CAST(@KiKbn AS int) AS nvarchar(2)) AS KiKbn, 0 AS HaifuKishuZandaka,
           A.H1 AS HaifuHasseiGaku1,
           A.H1 AS HaifuRuikeiGaku1,
           A.H2 AS HaifuHasseiGaku2,
           A.H1 + A.H2 AS HaifuRuikeiGaku2,
           A.H3 AS HaifuHasseiGaku3,
           A.H1 + A.H2 + A.H3 AS HaifuRuikeiGaku3,
           A.H4 AS HaifuHasseiGaku4,
           A.H1 + A.H2 + A.H3 + A.H4 AS HaifuRuikeiGaku4,
           A.H5 AS HaifuHasseiGaku5,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 AS HaifuRuikeiGaku5,
           A.H6 AS HaifuHasseiGaku6,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 AS HaifuRuikeiGaku6,
           A.H7 AS HaifuHasseiGaku7,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 + A.H7 AS HaifuRuikeiGaku7,
           A.H8 AS HaifuHasseiGaku8,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 + A.H7 + A.H8 AS HaifuRuikeiGaku8,
           A.H9 AS HaifuHasseiGaku9,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 + A.H7 + A.H8 + A.H9 AS HaifuRuikeiGaku9,
           A.H10 AS HaifuHasseiGaku10,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 + A.H7 + A.H8 + A.H9 + A.H10 AS HaifuRuikeiGaku10,
           A.H11 AS HaifuHasseiGaku11,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 + A.H7 + A.H8 + A.H9 + A.H10 + A.H11 AS HaifuRuikeiGaku11,
           A.H12 AS HaifuHasseiGaku12,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 + A.H7 + A.H8 + A.H9 + A.H10 + A.H11 + A.H12 AS HaifuRuikeiGaku12,
           A.H13 AS HaifuHasseiGaku13,
           A.H1 + A.H2 + A.H3 + A.H4 + A.H5 + A.H6 + A.H7 + A.H8 + A.H9 + A.H10 + A.H11 + A.H12 + A.H13 AS HaifuRuikeiGaku13
      FROM (SELECT A0.KansetsuhiNaibuID, A0.BumonNaibuID, CAST('0' AS nvarchar(2)) AS KamokuKbn, K.KamokuNaibuID AS GokeiNaibuID,
                   K.KamokuCode AS GokeiCode, K.KamokuCodeChar AS GokeiCodeChar, K.HyojiName AS GokeiHyojiName, K.YosoKbn, K.KariKashiKbn,
                   K.TotalHyoKbn AS HyoKbn, K.TotalLevelKbn AS LevelKbn, K.TotalSeifuKbn AS SeifuKbn, K.ShukeisakiNaibuID, A0.H1, A0.H2, A0.H3, A0.H4, A0.H5, A0.H6, A0.H7, A0.H8, A0.H9, A0.H10, A0.H11, A0.H12, A0.H13
              FROM Kamoku AS A0
              JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = A0.KamokuNaibuID
            UNION ALL
            SELECT P0.KansetsuhiNaibuID, P0.BumonNaibuID, CAST('1' AS nvarchar(2)), G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName,
                   G.YosoKbn, G.KariKashiKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID, ISNULL(SUM(A0.H1), 0), ISNULL(SUM(A0.H2), 0), ISNULL(SUM(A0.H3), 0), ISNULL(SUM(A0.H4), 0), ISNULL(SUM(A0.H5), 0), ISNULL(SUM(A0.H6), 0), ISNULL(SUM(A0.H7), 0), ISNULL(SUM(A0.H8), 0), ISNULL(SUM(A0.H9), 0), ISNULL(SUM(A0.H10), 0), ISNULL(SUM(A0.H11), 0), ISNULL(SUM(A0.H12), 0), ISNULL(SUM(A0.H13), 0)
              FROM Pair AS P0
             CROSS JOIN M_ZaiGokeiKamoku AS G
              LEFT JOIN GokeiTree AS T ON T.GokeiNaibuID = G.GokeiNaibuID
              LEFT JOIN Kamoku AS A0 ON A0.KansetsuhiNaibuID = P0.KansetsuhiNaibuID AND A0.BumonNaibuID = P0.BumonNaibuID
                                    AND A0.ShukeisakiNaibuID = T.ChildNaibuID
             WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID AND G.ProjectShiyoKbn = 1 AND CAST(@GokeiKamokuKbn AS int) = 1
             GROUP BY P0.KansetsuhiNaibuID, P0.BumonNaibuID, G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.YosoKbn,
                   G.KariKashiKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID) AS A
      JOIN Pair AS P ON P.KansetsuhiNaibuID = A.KansetsuhiNaibuID AND P.BumonNaibuID = A.BumonNaibuID
)
GO


-- UF_ZaiPjGetYosoZandakaData: the balances of each project (department with KyotsuhiBumon 5) by cost element, one row per
-- project and month 1-13 of the year KiKbn, in the columns of C_ZaiProjectYosoZandaka. An account belongs to the element
-- whose YosoKbn (M_ZaiYosoShikibetsu, KamokuKbn '1', YosoShikibetsuID MiseiKojiUkeireKin, Zairyohi, Romuhi, Gaichuhi,
-- Keihi, Keihi1-Keihi8) its own YosoKbn starts with (the longest such). Per element: the project's change of the month
-- (HasseiGaku: its journal lines, UF_ZaiFwGetShiwakeTsukiMeisai, debit - credit for a debit account, credit - debit for a
-- credit account; settlement vouchers only when @KessanShiwake is 1), the balance before the month (ZengetsuZandaka, from
-- 0) and after it (Zandaka); the same for the allocated amounts of M_ZaiProjectHaifuHassei when @HaifuFlg is 1
-- (Haifu...); the project's budget of the element's accounts (JikkoYosangaku, M_ZaiProjectYosan). The parent department
-- (ParentBumon..., ParentBumonSortKbn '0', '1' without one); KanseiTsukisu the month of the year holding the project's
-- completion date (M_ZaiProjectInfo.KanseiDate; the settlement month 13 when KanseiDateKessanKbn), else 0; KanseiKbn 1 from
-- that month on. Projects completed before the year are left out unless @ZenkiKanryoFlg is 1. @KeihiMeisaiFlg is taken
-- and not used.
CREATE FUNCTION UF_ZaiPjGetYosoZandakaData (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @KessanShiwake bit, @HaifuFlg bit,
    @KeihiMeisaiFlg bit, @ZenkiKanryoFlg bit)
RETURNS TABLE
AS
RETURN (
    WITH Kamoku (KamokuNaibuID, KariKashiKbn, Elem) AS (
        SELECT K.KamokuNaibuID, K.KariKashiKbn,
               (SELECT TOP 1 E.YosoShikibetsuID
                  FROM M_ZaiYosoShikibetsu AS E
                 WHERE E.JimushoID = @JimushoID AND E.KamokuKbn = '1' AND E.YosoKbn <> '' AND K.YosoKbn LIKE E.YosoKbn + '%'
                   AND E.YosoShikibetsuID IN ('MiseiKojiUkeireKin', 'Zairyohi', 'Romuhi', 'Gaichuhi', 'Keihi', 'Keihi1', 'Keihi2', 'Keihi3', 'Keihi4', 'Keihi5', 'Keihi6', 'Keihi7', 'Keihi8')
                 ORDER BY LEN(E.YosoKbn) DESC)
          FROM M_ZaiKanjoKamoku AS K
         WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID
    ),
    Line (BumonNaibuID, Elem, Tsukisu, Net, Haifu) AS (
        SELECT L.BumonNaibuID, K.Elem, L.Tsukisu, CASE WHEN K.KariKashiKbn = '1' THEN L.Kashi - L.Kari ELSE L.Kari - L.Kashi END, 0
          FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn) AS L
          JOIN Kamoku AS K ON K.KamokuNaibuID = L.KamokuNaibuID
         WHERE K.Elem IS NOT NULL AND (CAST(@KessanShiwake AS int) = 1 OR L.KessanNashi = 1)
        UNION ALL
        SELECT H.BumonNaibuID, K.Elem, H.Tsukisu, 0, ISNULL(H.HaifuHasseiGaku, 0)
          FROM M_ZaiProjectHaifuHassei AS H
          JOIN Kamoku AS K ON K.KamokuNaibuID = H.KamokuNaibuID
         WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.KiKbn = CAST(@KiKbn AS int) AND K.Elem IS NOT NULL
           AND CAST(@HaifuFlg AS int) = 1
    )
    SELECT P.BumonNaibuID, P.BumonCode, P.BumonName, P.ParentBumonNaibuID, PP.BumonCode AS ParentBumonCode, PP.BumonName AS ParentBumonName,
           CASE WHEN PP.BumonNaibuID IS NULL THEN '1' ELSE '0' END AS ParentBumonSortKbn, M.Tsukisu,
           ISNULL(KT.Tsukisu, 0) AS KanseiTsukisu, CASE WHEN KT.Tsukisu IS NOT NULL AND M.Tsukisu >= KT.Tsukisu THEN 1 ELSE 0 END AS KanseiKbn,
           ISNULL(SUM(CASE WHEN L.Elem = 'MiseiKojiUkeireKin' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS MiseiKojiUkeireKinZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'MiseiKojiUkeireKin' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS MiseiKojiUkeireKinHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'MiseiKojiUkeireKin' THEN L.Net END), 0) AS MiseiKojiUkeireKinZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Zairyohi' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS ZairyohiZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Zairyohi' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS ZairyohiHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Zairyohi' THEN L.Net END), 0) AS ZairyohiZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Zairyohi' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS ZairyohiHaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Zairyohi' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS ZairyohiHaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Zairyohi' THEN L.Haifu END), 0) AS ZairyohiHaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Zairyohi' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS ZairyohiJikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Romuhi' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS RomuhiZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Romuhi' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS RomuhiHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Romuhi' THEN L.Net END), 0) AS RomuhiZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Romuhi' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS RomuhiHaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Romuhi' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS RomuhiHaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Romuhi' THEN L.Haifu END), 0) AS RomuhiHaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Romuhi' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS RomuhiJikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Gaichuhi' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS GaichuhiZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Gaichuhi' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS GaichuhiHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Gaichuhi' THEN L.Net END), 0) AS GaichuhiZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Gaichuhi' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS GaichuhiHaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Gaichuhi' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS GaichuhiHaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Gaichuhi' THEN L.Haifu END), 0) AS GaichuhiHaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Gaichuhi' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS GaichuhiJikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS KeihiZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS KeihiHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi' THEN L.Net END), 0) AS KeihiZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS KeihiHaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS KeihiHaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi' THEN L.Haifu END), 0) AS KeihiHaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS KeihiJikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi1' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi1ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi1' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi1HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi1' THEN L.Net END), 0) AS Keihi1Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi1' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi1HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi1' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi1HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi1' THEN L.Haifu END), 0) AS Keihi1HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi1' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi1JikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi2' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi2ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi2' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi2HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi2' THEN L.Net END), 0) AS Keihi2Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi2' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi2HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi2' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi2HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi2' THEN L.Haifu END), 0) AS Keihi2HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi2' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi2JikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi3' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi3ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi3' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi3HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi3' THEN L.Net END), 0) AS Keihi3Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi3' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi3HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi3' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi3HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi3' THEN L.Haifu END), 0) AS Keihi3HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi3' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi3JikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi4' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi4ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi4' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi4HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi4' THEN L.Net END), 0) AS Keihi4Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi4' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi4HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi4' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi4HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi4' THEN L.Haifu END), 0) AS Keihi4HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi4' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi4JikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi5' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi5ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi5' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi5HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi5' THEN L.Net END), 0) AS Keihi5Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi5' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi5HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi5' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi5HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi5' THEN L.Haifu END), 0) AS Keihi5HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi5' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi5JikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi6' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi6ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi6' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi6HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi6' THEN L.Net END), 0) AS Keihi6Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi6' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi6HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi6' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi6HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi6' THEN L.Haifu END), 0) AS Keihi6HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi6' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi6JikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi7' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi7ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi7' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi7HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi7' THEN L.Net END), 0) AS Keihi7Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi7' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi7HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi7' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi7HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi7' THEN L.Haifu END), 0) AS Keihi7HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi7' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi7JikkoYosangaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi8' AND L.Tsukisu < M.Tsukisu THEN L.Net END), 0) AS Keihi8ZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi8' AND L.Tsukisu = M.Tsukisu THEN L.Net END), 0) AS Keihi8HasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi8' THEN L.Net END), 0) AS Keihi8Zandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi8' AND L.Tsukisu < M.Tsukisu THEN L.Haifu END), 0) AS Keihi8HaifuZengetsuZandaka,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi8' AND L.Tsukisu = M.Tsukisu THEN L.Haifu END), 0) AS Keihi8HaifuHasseiGaku,
           ISNULL(SUM(CASE WHEN L.Elem = 'Keihi8' THEN L.Haifu END), 0) AS Keihi8HaifuZandaka,
           ISNULL((SELECT SUM(Y.YosanGaku) FROM M_ZaiProjectYosan AS Y JOIN Kamoku AS KY ON KY.KamokuNaibuID = Y.KamokuNaibuID AND KY.Elem = 'Keihi8' WHERE Y.JimushoID = @JimushoID AND Y.NaibuID = @NaibuID AND Y.BumonNaibuID = P.BumonNaibuID), 0) AS Keihi8JikkoYosangaku
      FROM M_CmmZaiKomonsakiBumonInfo AS P
     CROSS JOIN (SELECT T.Tsukisu FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T WHERE T.KiKbn = CAST(@KiKbn AS int)) AS M
      LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS PP ON PP.JimushoID = P.JimushoID AND PP.NaibuID = P.NaibuID AND PP.BumonNaibuID = P.ParentBumonNaibuID
      LEFT JOIN M_ZaiProjectInfo AS I ON I.JimushoID = P.JimushoID AND I.NaibuID = P.NaibuID AND I.BumonNaibuID = P.BumonNaibuID
      LEFT JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS KT
        ON KT.KiKbn = CAST(@KiKbn AS int) AND I.KanseiSetteiKbn = 1 AND CAST(I.KanseiDate AS datetime) BETWEEN KT.KikanFrom AND KT.KikanTo
       AND ((KT.Tsukisu = 13 AND I.KanseiDateKessanKbn = 1) OR (KT.Tsukisu <> 13 AND ISNULL(I.KanseiDateKessanKbn, 0) = 0))
      LEFT JOIN Line AS L ON L.BumonNaibuID = P.BumonNaibuID AND L.Tsukisu <= M.Tsukisu
     WHERE P.JimushoID = @JimushoID AND P.NaibuID = @NaibuID AND P.KyotsuhiBumon = 5
       AND (CAST(@ZenkiKanryoFlg AS int) = 1 OR NOT (ISNULL(I.KanseiSetteiKbn, 0) = 1 AND CAST(I.KanseiDate AS datetime) <
            (SELECT MIN(T0.KikanFrom) FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T0 WHERE T0.KiKbn = CAST(@KiKbn AS int))))
     GROUP BY P.BumonNaibuID, P.BumonCode, P.BumonName, P.ParentBumonNaibuID, PP.BumonNaibuID, PP.BumonCode, PP.BumonName, M.Tsukisu, KT.Tsukisu
)
GO


-- UF_ZaiFw2GetGokeiBumonZandaka: the department balances of the year KiKbn, in the columns of C_ZaiBumonGokeiZandaka: one row
-- per department of the client (M_CmmZaiKomonsakiBumonInfo) and account in use (KamokuKbn '0'), and per department and total
-- account (M_ZaiGokeiKamoku, KamokuKbn '1', summing the accounts that total into it directly or through total accounts under
-- it). For each month 1-13: the department's debit and credit totals (UF_ZaiFwGetShiwakeTsukiMeisai, and the amounts
-- typed on 05-37, UF_ZaiFw2GetBumonNyuryokuMeisai), the change
-- (HasseiGaku: debit - credit for a debit account, credit - debit for a credit account, by the total account's side for a
-- total) and the balance from month 1 (Zandaka, from 0: no table keeps a department's opening balance); when @HaifuFlg is
-- '1', the common-cost allocations the department receives (UF_ZaiFw2GetBumonHaifuCalc, HaifuHasseiGaku) and their sum from
-- month 1 (HaifuRuikeiGaku), else 0; a total account's allocations are signed by its side (an expense allocated lowers a
-- profit total), and with @HaifuFlg '1' (the outputs' 配賦額 含む) they count in the total's change and balance too, as the
-- outputs print them under the total as (内共通費配賦額). The ...KessanNashi columns leave out the settlement vouchers; the
-- others hold them when @KessanShiwake is 'True' or '1'. A summary department (任意集計先) holds, besides its own, the figures
-- and allocations of the departments it sums: its links of kind 2 in M_ZaiBumonHaifuShukei, as 05-33's 設定 saves them.
CREATE FUNCTION UF_ZaiFw2GetGokeiBumonZandaka (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @KessanShiwake nvarchar(10),
    @HaifuFlg nvarchar(2))
RETURNS TABLE
AS
RETURN (
    WITH GokeiTree (GokeiNaibuID, ChildNaibuID) AS (
        SELECT G.GokeiNaibuID, G.GokeiNaibuID
          FROM M_ZaiGokeiKamoku AS G
         WHERE G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
        UNION ALL
        SELECT T.GokeiNaibuID, C.GokeiNaibuID
          FROM GokeiTree AS T
          JOIN M_ZaiGokeiKamoku AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.ShukeisakiNaibuID = T.ChildNaibuID
                                    AND C.GokeiNaibuID <> C.ShukeisakiNaibuID
    ),
    Shukei (BumonNaibuID, MeisaiNaibuID) AS (
        SELECT B.BumonNaibuID, B.BumonNaibuID
          FROM M_CmmZaiKomonsakiBumonInfo AS B
         WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID
        UNION
        SELECT S.BumonNaibuID, S.HaihusakiBumonNaibuID
          FROM M_ZaiBumonHaifuShukei AS S
         WHERE S.JimushoID = @JimushoID AND S.NaibuID = @NaibuID AND S.KyotsuhiBumon = '2'
    ),
    Haifu (BumonNaibuID, KamokuNaibuID, HN1, HN2, HN3, HN4, HN5, HN6, HN7, HN8, HN9, HN10, HN11, HN12, HN13, HF1, HF2, HF3, HF4, HF5, HF6, HF7, HF8, HF9, HF10, HF11, HF12, HF13) AS (
        SELECT S.BumonNaibuID, H.KamokuNaibuID,
               SUM(H.HaifuHasseiGaku1KessanNashi) AS HN1, SUM(H.HaifuHasseiGaku2KessanNashi) AS HN2, SUM(H.HaifuHasseiGaku3KessanNashi) AS HN3, SUM(H.HaifuHasseiGaku4KessanNashi) AS HN4, SUM(H.HaifuHasseiGaku5KessanNashi) AS HN5, SUM(H.HaifuHasseiGaku6KessanNashi) AS HN6, SUM(H.HaifuHasseiGaku7KessanNashi) AS HN7, SUM(H.HaifuHasseiGaku8KessanNashi) AS HN8, SUM(H.HaifuHasseiGaku9KessanNashi) AS HN9, SUM(H.HaifuHasseiGaku10KessanNashi) AS HN10, SUM(H.HaifuHasseiGaku11KessanNashi) AS HN11, SUM(H.HaifuHasseiGaku12KessanNashi) AS HN12, SUM(H.HaifuHasseiGaku13KessanNashi) AS HN13, SUM(H.HaifuHasseiGaku1) AS HF1, SUM(H.HaifuHasseiGaku2) AS HF2, SUM(H.HaifuHasseiGaku3) AS HF3, SUM(H.HaifuHasseiGaku4) AS HF4, SUM(H.HaifuHasseiGaku5) AS HF5, SUM(H.HaifuHasseiGaku6) AS HF6, SUM(H.HaifuHasseiGaku7) AS HF7, SUM(H.HaifuHasseiGaku8) AS HF8, SUM(H.HaifuHasseiGaku9) AS HF9, SUM(H.HaifuHasseiGaku10) AS HF10, SUM(H.HaifuHasseiGaku11) AS HF11, SUM(H.HaifuHasseiGaku12) AS HF12, SUM(H.HaifuHasseiGaku13) AS HF13
          FROM UF_ZaiFw2GetBumonHaifuCalc(@JimushoID, @NaibuID, @KiKbn, @KessanShiwake) AS H
          JOIN Shukei AS S ON S.MeisaiNaibuID = H.BumonNaibuID
         GROUP BY S.BumonNaibuID, H.KamokuNaibuID
    ),
    Kamoku (BumonNaibuID, KamokuNaibuID, ShukeisakiNaibuID, KariN1, KashiN1, KariN2, KashiN2, KariN3, KashiN3, KariN4, KashiN4, KariN5, KashiN5, KariN6, KashiN6, KariN7, KashiN7, KariN8, KashiN8, KariN9, KashiN9, KariN10, KashiN10, KariN11, KashiN11, KariN12, KashiN12, KariN13, KashiN13, KariF1, KashiF1, KariF2, KashiF2, KariF3, KashiF3, KariF4, KashiF4, KariF5, KashiF5, KariF6, KashiF6, KariF7, KashiF7, KariF8, KashiF8, KariF9, KashiF9, KariF10, KashiF10, KariF11, KashiF11, KariF12, KashiF12, KariF13, KashiF13, HN1, HN2, HN3, HN4, HN5, HN6, HN7, HN8, HN9, HN10, HN11, HN12, HN13, HF1, HF2, HF3, HF4, HF5, HF6, HF7, HF8, HF9, HF10, HF11, HF12, HF13, KSign) AS (
        SELECT B.BumonNaibuID, K.KamokuNaibuID, K.ShukeisakiNaibuID,
               ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN1, ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN1, ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN2, ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN2, ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN3, ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN3, ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN4, ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN4, ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN5, ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN5, ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN6, ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN6, ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN7, ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN7, ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN8, ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN8, ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN9, ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN9, ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN10, ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN10, ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN11, ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN11, ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN12, ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN12, ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kari END), 0) AS KariN13, ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kashi END), 0) AS KashiN13, ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF1, ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF1, ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF2, ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF2, ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF3, ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF3, ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF4, ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF4, ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF5, ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF5, ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF6, ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF6, ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF7, ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF7, ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF8, ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF8, ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF9, ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF9, ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF10, ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF10, ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF11, ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF11, ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF12, ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF12, ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kari END), 0) AS KariF13, ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND (@KessanShiwake IN ('True', '1') OR L.KessanNashi = 1) THEN L.Kashi END), 0) AS KashiF13,
               ISNULL(MAX(H.HN1), 0), ISNULL(MAX(H.HN2), 0), ISNULL(MAX(H.HN3), 0), ISNULL(MAX(H.HN4), 0), ISNULL(MAX(H.HN5), 0), ISNULL(MAX(H.HN6), 0), ISNULL(MAX(H.HN7), 0), ISNULL(MAX(H.HN8), 0), ISNULL(MAX(H.HN9), 0), ISNULL(MAX(H.HN10), 0), ISNULL(MAX(H.HN11), 0), ISNULL(MAX(H.HN12), 0), ISNULL(MAX(H.HN13), 0), ISNULL(MAX(H.HF1), 0), ISNULL(MAX(H.HF2), 0), ISNULL(MAX(H.HF3), 0), ISNULL(MAX(H.HF4), 0), ISNULL(MAX(H.HF5), 0), ISNULL(MAX(H.HF6), 0), ISNULL(MAX(H.HF7), 0), ISNULL(MAX(H.HF8), 0), ISNULL(MAX(H.HF9), 0), ISNULL(MAX(H.HF10), 0), ISNULL(MAX(H.HF11), 0), ISNULL(MAX(H.HF12), 0), ISNULL(MAX(H.HF13), 0), CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END
          FROM M_CmmZaiKomonsakiBumonInfo AS B
         CROSS JOIN M_ZaiKanjoKamoku AS K
          JOIN Shukei AS S ON S.BumonNaibuID = B.BumonNaibuID
          LEFT JOIN (SELECT * FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, @KiKbn)
                     UNION ALL SELECT * FROM UF_ZaiFw2GetBumonNyuryokuMeisai(@JimushoID, @NaibuID, @KiKbn)) AS L ON L.BumonNaibuID = S.MeisaiNaibuID AND L.KamokuNaibuID = K.KamokuNaibuID
          LEFT JOIN Haifu AS H ON H.BumonNaibuID = B.BumonNaibuID AND H.KamokuNaibuID = K.KamokuNaibuID
         WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.ShiyoKbn = '1'
         GROUP BY B.BumonNaibuID, K.KamokuNaibuID, K.ShukeisakiNaibuID, K.KariKashiKbn
    )
    SELECT A.BumonNaibuID, B.BumonCode, A.KamokuKbn, A.GokeiNaibuID, A.GokeiCode, A.GokeiCodeChar, A.GokeiHyojiName, A.HyoKbn,
           A.LevelKbn, A.SeifuKbn, A.ShukeisakiNaibuID, A.KariKashiKbn,
           A.KariN1 AS KarikataHasseiGaku1KessanNashi,
           A.KashiN1 AS KashikataHasseiGaku1KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 ELSE 0 END AS HasseiGaku1KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 ELSE 0 END AS Zandaka1KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 ELSE 0 END AS HaifuHasseiGaku1KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 ELSE 0 END AS HaifuRuikeiGaku1KessanNashi,
           A.KariN2 AS KarikataHasseiGaku2KessanNashi,
           A.KashiN2 AS KashikataHasseiGaku2KessanNashi,
           A.Sign * (A.KariN2 - A.KashiN2) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN2 ELSE 0 END AS HasseiGaku2KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 ELSE 0 END AS Zandaka2KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN2 ELSE 0 END AS HaifuHasseiGaku2KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 ELSE 0 END AS HaifuRuikeiGaku2KessanNashi,
           A.KariN3 AS KarikataHasseiGaku3KessanNashi,
           A.KashiN3 AS KashikataHasseiGaku3KessanNashi,
           A.Sign * (A.KariN3 - A.KashiN3) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN3 ELSE 0 END AS HasseiGaku3KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 ELSE 0 END AS Zandaka3KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN3 ELSE 0 END AS HaifuHasseiGaku3KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 ELSE 0 END AS HaifuRuikeiGaku3KessanNashi,
           A.KariN4 AS KarikataHasseiGaku4KessanNashi,
           A.KashiN4 AS KashikataHasseiGaku4KessanNashi,
           A.Sign * (A.KariN4 - A.KashiN4) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN4 ELSE 0 END AS HasseiGaku4KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 ELSE 0 END AS Zandaka4KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN4 ELSE 0 END AS HaifuHasseiGaku4KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 ELSE 0 END AS HaifuRuikeiGaku4KessanNashi,
           A.KariN5 AS KarikataHasseiGaku5KessanNashi,
           A.KashiN5 AS KashikataHasseiGaku5KessanNashi,
           A.Sign * (A.KariN5 - A.KashiN5) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN5 ELSE 0 END AS HasseiGaku5KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 ELSE 0 END AS Zandaka5KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN5 ELSE 0 END AS HaifuHasseiGaku5KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 ELSE 0 END AS HaifuRuikeiGaku5KessanNashi,
           A.KariN6 AS KarikataHasseiGaku6KessanNashi,
           A.KashiN6 AS KashikataHasseiGaku6KessanNashi,
           A.Sign * (A.KariN6 - A.KashiN6) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN6 ELSE 0 END AS HasseiGaku6KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 ELSE 0 END AS Zandaka6KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN6 ELSE 0 END AS HaifuHasseiGaku6KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 ELSE 0 END AS HaifuRuikeiGaku6KessanNashi,
           A.KariN7 AS KarikataHasseiGaku7KessanNashi,
           A.KashiN7 AS KashikataHasseiGaku7KessanNashi,
           A.Sign * (A.KariN7 - A.KashiN7) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN7 ELSE 0 END AS HasseiGaku7KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + A.Sign * (A.KariN7 - A.KashiN7) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 ELSE 0 END AS Zandaka7KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN7 ELSE 0 END AS HaifuHasseiGaku7KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 ELSE 0 END AS HaifuRuikeiGaku7KessanNashi,
           A.KariN8 AS KarikataHasseiGaku8KessanNashi,
           A.KashiN8 AS KashikataHasseiGaku8KessanNashi,
           A.Sign * (A.KariN8 - A.KashiN8) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN8 ELSE 0 END AS HasseiGaku8KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + A.Sign * (A.KariN7 - A.KashiN7) + A.Sign * (A.KariN8 - A.KashiN8) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 ELSE 0 END AS Zandaka8KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN8 ELSE 0 END AS HaifuHasseiGaku8KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 ELSE 0 END AS HaifuRuikeiGaku8KessanNashi,
           A.KariN9 AS KarikataHasseiGaku9KessanNashi,
           A.KashiN9 AS KashikataHasseiGaku9KessanNashi,
           A.Sign * (A.KariN9 - A.KashiN9) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN9 ELSE 0 END AS HasseiGaku9KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + A.Sign * (A.KariN7 - A.KashiN7) + A.Sign * (A.KariN8 - A.KashiN8) + A.Sign * (A.KariN9 - A.KashiN9) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 ELSE 0 END AS Zandaka9KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN9 ELSE 0 END AS HaifuHasseiGaku9KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 ELSE 0 END AS HaifuRuikeiGaku9KessanNashi,
           A.KariN10 AS KarikataHasseiGaku10KessanNashi,
           A.KashiN10 AS KashikataHasseiGaku10KessanNashi,
           A.Sign * (A.KariN10 - A.KashiN10) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN10 ELSE 0 END AS HasseiGaku10KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + A.Sign * (A.KariN7 - A.KashiN7) + A.Sign * (A.KariN8 - A.KashiN8) + A.Sign * (A.KariN9 - A.KashiN9) + A.Sign * (A.KariN10 - A.KashiN10) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 ELSE 0 END AS Zandaka10KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN10 ELSE 0 END AS HaifuHasseiGaku10KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 ELSE 0 END AS HaifuRuikeiGaku10KessanNashi,
           A.KariN11 AS KarikataHasseiGaku11KessanNashi,
           A.KashiN11 AS KashikataHasseiGaku11KessanNashi,
           A.Sign * (A.KariN11 - A.KashiN11) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN11 ELSE 0 END AS HasseiGaku11KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + A.Sign * (A.KariN7 - A.KashiN7) + A.Sign * (A.KariN8 - A.KashiN8) + A.Sign * (A.KariN9 - A.KashiN9) + A.Sign * (A.KariN10 - A.KashiN10) + A.Sign * (A.KariN11 - A.KashiN11) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 + A.HN11 ELSE 0 END AS Zandaka11KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN11 ELSE 0 END AS HaifuHasseiGaku11KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 + A.HN11 ELSE 0 END AS HaifuRuikeiGaku11KessanNashi,
           A.KariN12 AS KarikataHasseiGaku12KessanNashi,
           A.KashiN12 AS KashikataHasseiGaku12KessanNashi,
           A.Sign * (A.KariN12 - A.KashiN12) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN12 ELSE 0 END AS HasseiGaku12KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + A.Sign * (A.KariN7 - A.KashiN7) + A.Sign * (A.KariN8 - A.KashiN8) + A.Sign * (A.KariN9 - A.KashiN9) + A.Sign * (A.KariN10 - A.KashiN10) + A.Sign * (A.KariN11 - A.KashiN11) + A.Sign * (A.KariN12 - A.KashiN12) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 + A.HN11 + A.HN12 ELSE 0 END AS Zandaka12KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN12 ELSE 0 END AS HaifuHasseiGaku12KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 + A.HN11 + A.HN12 ELSE 0 END AS HaifuRuikeiGaku12KessanNashi,
           A.KariN13 AS KarikataHasseiGaku13KessanNashi,
           A.KashiN13 AS KashikataHasseiGaku13KessanNashi,
           A.Sign * (A.KariN13 - A.KashiN13) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN13 ELSE 0 END AS HasseiGaku13KessanNashi,
           A.Sign * (A.KariN1 - A.KashiN1) + A.Sign * (A.KariN2 - A.KashiN2) + A.Sign * (A.KariN3 - A.KashiN3) + A.Sign * (A.KariN4 - A.KashiN4) + A.Sign * (A.KariN5 - A.KashiN5) + A.Sign * (A.KariN6 - A.KashiN6) + A.Sign * (A.KariN7 - A.KashiN7) + A.Sign * (A.KariN8 - A.KashiN8) + A.Sign * (A.KariN9 - A.KashiN9) + A.Sign * (A.KariN10 - A.KashiN10) + A.Sign * (A.KariN11 - A.KashiN11) + A.Sign * (A.KariN12 - A.KashiN12) + A.Sign * (A.KariN13 - A.KashiN13) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 + A.HN11 + A.HN12 + A.HN13 ELSE 0 END AS Zandaka13KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN13 ELSE 0 END AS HaifuHasseiGaku13KessanNashi,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HN1 + A.HN2 + A.HN3 + A.HN4 + A.HN5 + A.HN6 + A.HN7 + A.HN8 + A.HN9 + A.HN10 + A.HN11 + A.HN12 + A.HN13 ELSE 0 END AS HaifuRuikeiGaku13KessanNashi,
           A.KariF1 AS KarikataHasseiGaku1,
           A.KashiF1 AS KashikataHasseiGaku1,
           A.Sign * (A.KariF1 - A.KashiF1) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 ELSE 0 END AS HasseiGaku1,
           A.Sign * (A.KariF1 - A.KashiF1) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 ELSE 0 END AS Zandaka1,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 ELSE 0 END AS HaifuHasseiGaku1,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 ELSE 0 END AS HaifuRuikeiGaku1,
           A.KariF2 AS KarikataHasseiGaku2,
           A.KashiF2 AS KashikataHasseiGaku2,
           A.Sign * (A.KariF2 - A.KashiF2) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF2 ELSE 0 END AS HasseiGaku2,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 ELSE 0 END AS Zandaka2,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF2 ELSE 0 END AS HaifuHasseiGaku2,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 ELSE 0 END AS HaifuRuikeiGaku2,
           A.KariF3 AS KarikataHasseiGaku3,
           A.KashiF3 AS KashikataHasseiGaku3,
           A.Sign * (A.KariF3 - A.KashiF3) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF3 ELSE 0 END AS HasseiGaku3,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 ELSE 0 END AS Zandaka3,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF3 ELSE 0 END AS HaifuHasseiGaku3,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 ELSE 0 END AS HaifuRuikeiGaku3,
           A.KariF4 AS KarikataHasseiGaku4,
           A.KashiF4 AS KashikataHasseiGaku4,
           A.Sign * (A.KariF4 - A.KashiF4) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF4 ELSE 0 END AS HasseiGaku4,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 ELSE 0 END AS Zandaka4,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF4 ELSE 0 END AS HaifuHasseiGaku4,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 ELSE 0 END AS HaifuRuikeiGaku4,
           A.KariF5 AS KarikataHasseiGaku5,
           A.KashiF5 AS KashikataHasseiGaku5,
           A.Sign * (A.KariF5 - A.KashiF5) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF5 ELSE 0 END AS HasseiGaku5,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 ELSE 0 END AS Zandaka5,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF5 ELSE 0 END AS HaifuHasseiGaku5,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 ELSE 0 END AS HaifuRuikeiGaku5,
           A.KariF6 AS KarikataHasseiGaku6,
           A.KashiF6 AS KashikataHasseiGaku6,
           A.Sign * (A.KariF6 - A.KashiF6) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF6 ELSE 0 END AS HasseiGaku6,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 ELSE 0 END AS Zandaka6,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF6 ELSE 0 END AS HaifuHasseiGaku6,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 ELSE 0 END AS HaifuRuikeiGaku6,
           A.KariF7 AS KarikataHasseiGaku7,
           A.KashiF7 AS KashikataHasseiGaku7,
           A.Sign * (A.KariF7 - A.KashiF7) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF7 ELSE 0 END AS HasseiGaku7,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + A.Sign * (A.KariF7 - A.KashiF7) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 ELSE 0 END AS Zandaka7,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF7 ELSE 0 END AS HaifuHasseiGaku7,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 ELSE 0 END AS HaifuRuikeiGaku7,
           A.KariF8 AS KarikataHasseiGaku8,
           A.KashiF8 AS KashikataHasseiGaku8,
           A.Sign * (A.KariF8 - A.KashiF8) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF8 ELSE 0 END AS HasseiGaku8,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + A.Sign * (A.KariF7 - A.KashiF7) + A.Sign * (A.KariF8 - A.KashiF8) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 ELSE 0 END AS Zandaka8,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF8 ELSE 0 END AS HaifuHasseiGaku8,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 ELSE 0 END AS HaifuRuikeiGaku8,
           A.KariF9 AS KarikataHasseiGaku9,
           A.KashiF9 AS KashikataHasseiGaku9,
           A.Sign * (A.KariF9 - A.KashiF9) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF9 ELSE 0 END AS HasseiGaku9,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + A.Sign * (A.KariF7 - A.KashiF7) + A.Sign * (A.KariF8 - A.KashiF8) + A.Sign * (A.KariF9 - A.KashiF9) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 ELSE 0 END AS Zandaka9,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF9 ELSE 0 END AS HaifuHasseiGaku9,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 ELSE 0 END AS HaifuRuikeiGaku9,
           A.KariF10 AS KarikataHasseiGaku10,
           A.KashiF10 AS KashikataHasseiGaku10,
           A.Sign * (A.KariF10 - A.KashiF10) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF10 ELSE 0 END AS HasseiGaku10,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + A.Sign * (A.KariF7 - A.KashiF7) + A.Sign * (A.KariF8 - A.KashiF8) + A.Sign * (A.KariF9 - A.KashiF9) + A.Sign * (A.KariF10 - A.KashiF10) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 ELSE 0 END AS Zandaka10,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF10 ELSE 0 END AS HaifuHasseiGaku10,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 ELSE 0 END AS HaifuRuikeiGaku10,
           A.KariF11 AS KarikataHasseiGaku11,
           A.KashiF11 AS KashikataHasseiGaku11,
           A.Sign * (A.KariF11 - A.KashiF11) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF11 ELSE 0 END AS HasseiGaku11,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + A.Sign * (A.KariF7 - A.KashiF7) + A.Sign * (A.KariF8 - A.KashiF8) + A.Sign * (A.KariF9 - A.KashiF9) + A.Sign * (A.KariF10 - A.KashiF10) + A.Sign * (A.KariF11 - A.KashiF11) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 + A.HF11 ELSE 0 END AS Zandaka11,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF11 ELSE 0 END AS HaifuHasseiGaku11,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 + A.HF11 ELSE 0 END AS HaifuRuikeiGaku11,
           A.KariF12 AS KarikataHasseiGaku12,
           A.KashiF12 AS KashikataHasseiGaku12,
           A.Sign * (A.KariF12 - A.KashiF12) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF12 ELSE 0 END AS HasseiGaku12,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + A.Sign * (A.KariF7 - A.KashiF7) + A.Sign * (A.KariF8 - A.KashiF8) + A.Sign * (A.KariF9 - A.KashiF9) + A.Sign * (A.KariF10 - A.KashiF10) + A.Sign * (A.KariF11 - A.KashiF11) + A.Sign * (A.KariF12 - A.KashiF12) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 + A.HF11 + A.HF12 ELSE 0 END AS Zandaka12,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF12 ELSE 0 END AS HaifuHasseiGaku12,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 + A.HF11 + A.HF12 ELSE 0 END AS HaifuRuikeiGaku12,
           A.KariF13 AS KarikataHasseiGaku13,
           A.KashiF13 AS KashikataHasseiGaku13,
           A.Sign * (A.KariF13 - A.KashiF13) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF13 ELSE 0 END AS HasseiGaku13,
           A.Sign * (A.KariF1 - A.KashiF1) + A.Sign * (A.KariF2 - A.KashiF2) + A.Sign * (A.KariF3 - A.KashiF3) + A.Sign * (A.KariF4 - A.KashiF4) + A.Sign * (A.KariF5 - A.KashiF5) + A.Sign * (A.KariF6 - A.KashiF6) + A.Sign * (A.KariF7 - A.KashiF7) + A.Sign * (A.KariF8 - A.KashiF8) + A.Sign * (A.KariF9 - A.KashiF9) + A.Sign * (A.KariF10 - A.KashiF10) + A.Sign * (A.KariF11 - A.KashiF11) + A.Sign * (A.KariF12 - A.KashiF12) + A.Sign * (A.KariF13 - A.KashiF13) + CASE WHEN A.KamokuKbn = '1' AND CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 + A.HF11 + A.HF12 + A.HF13 ELSE 0 END AS Zandaka13,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF13 ELSE 0 END AS HaifuHasseiGaku13,
           CASE WHEN CAST(@HaifuFlg AS int) = 1 THEN A.HF1 + A.HF2 + A.HF3 + A.HF4 + A.HF5 + A.HF6 + A.HF7 + A.HF8 + A.HF9 + A.HF10 + A.HF11 + A.HF12 + A.HF13 ELSE 0 END AS HaifuRuikeiGaku13
      FROM (SELECT A0.BumonNaibuID, CAST('0' AS nvarchar(2)) AS KamokuKbn, K.KamokuNaibuID AS GokeiNaibuID, K.KamokuCode AS GokeiCode,
                   K.KamokuCodeChar AS GokeiCodeChar, K.HyojiName AS GokeiHyojiName, K.TotalHyoKbn AS HyoKbn, K.TotalLevelKbn AS LevelKbn,
                   K.TotalSeifuKbn AS SeifuKbn, K.ShukeisakiNaibuID, K.KariKashiKbn, CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END AS Sign, A0.KariN1, A0.KashiN1, A0.KariN2, A0.KashiN2, A0.KariN3, A0.KashiN3, A0.KariN4, A0.KashiN4, A0.KariN5, A0.KashiN5, A0.KariN6, A0.KashiN6, A0.KariN7, A0.KashiN7, A0.KariN8, A0.KashiN8, A0.KariN9, A0.KashiN9, A0.KariN10, A0.KashiN10, A0.KariN11, A0.KashiN11, A0.KariN12, A0.KashiN12, A0.KariN13, A0.KashiN13, A0.KariF1, A0.KashiF1, A0.KariF2, A0.KashiF2, A0.KariF3, A0.KashiF3, A0.KariF4, A0.KashiF4, A0.KariF5, A0.KashiF5, A0.KariF6, A0.KashiF6, A0.KariF7, A0.KashiF7, A0.KariF8, A0.KashiF8, A0.KariF9, A0.KashiF9, A0.KariF10, A0.KashiF10, A0.KariF11, A0.KashiF11, A0.KariF12, A0.KashiF12, A0.KariF13, A0.KashiF13, A0.HN1, A0.HN2, A0.HN3, A0.HN4, A0.HN5, A0.HN6, A0.HN7, A0.HN8, A0.HN9, A0.HN10, A0.HN11, A0.HN12, A0.HN13, A0.HF1, A0.HF2, A0.HF3, A0.HF4, A0.HF5, A0.HF6, A0.HF7, A0.HF8, A0.HF9, A0.HF10, A0.HF11, A0.HF12, A0.HF13
              FROM Kamoku AS A0
              JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = A0.KamokuNaibuID
            UNION ALL
            SELECT B0.BumonNaibuID, CAST('1' AS nvarchar(2)), G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.HyoKbn, G.LevelKbn,
                   G.SeifuKbn, G.ShukeisakiNaibuID, G.KariKashiKbn, CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KariN1), 0), ISNULL(SUM(A0.KashiN1), 0), ISNULL(SUM(A0.KariN2), 0), ISNULL(SUM(A0.KashiN2), 0), ISNULL(SUM(A0.KariN3), 0), ISNULL(SUM(A0.KashiN3), 0), ISNULL(SUM(A0.KariN4), 0), ISNULL(SUM(A0.KashiN4), 0), ISNULL(SUM(A0.KariN5), 0), ISNULL(SUM(A0.KashiN5), 0), ISNULL(SUM(A0.KariN6), 0), ISNULL(SUM(A0.KashiN6), 0), ISNULL(SUM(A0.KariN7), 0), ISNULL(SUM(A0.KashiN7), 0), ISNULL(SUM(A0.KariN8), 0), ISNULL(SUM(A0.KashiN8), 0), ISNULL(SUM(A0.KariN9), 0), ISNULL(SUM(A0.KashiN9), 0), ISNULL(SUM(A0.KariN10), 0), ISNULL(SUM(A0.KashiN10), 0), ISNULL(SUM(A0.KariN11), 0), ISNULL(SUM(A0.KashiN11), 0), ISNULL(SUM(A0.KariN12), 0), ISNULL(SUM(A0.KashiN12), 0), ISNULL(SUM(A0.KariN13), 0), ISNULL(SUM(A0.KashiN13), 0), ISNULL(SUM(A0.KariF1), 0), ISNULL(SUM(A0.KashiF1), 0), ISNULL(SUM(A0.KariF2), 0), ISNULL(SUM(A0.KashiF2), 0), ISNULL(SUM(A0.KariF3), 0), ISNULL(SUM(A0.KashiF3), 0), ISNULL(SUM(A0.KariF4), 0), ISNULL(SUM(A0.KashiF4), 0), ISNULL(SUM(A0.KariF5), 0), ISNULL(SUM(A0.KashiF5), 0), ISNULL(SUM(A0.KariF6), 0), ISNULL(SUM(A0.KashiF6), 0), ISNULL(SUM(A0.KariF7), 0), ISNULL(SUM(A0.KashiF7), 0), ISNULL(SUM(A0.KariF8), 0), ISNULL(SUM(A0.KashiF8), 0), ISNULL(SUM(A0.KariF9), 0), ISNULL(SUM(A0.KashiF9), 0), ISNULL(SUM(A0.KariF10), 0), ISNULL(SUM(A0.KashiF10), 0), ISNULL(SUM(A0.KariF11), 0), ISNULL(SUM(A0.KashiF11), 0), ISNULL(SUM(A0.KariF12), 0), ISNULL(SUM(A0.KashiF12), 0), ISNULL(SUM(A0.KariF13), 0), ISNULL(SUM(A0.KashiF13), 0), ISNULL(SUM(A0.KSign * A0.HN1), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN2), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN3), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN4), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN5), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN6), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN7), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN8), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN9), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN10), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN11), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN12), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HN13), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF1), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF2), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF3), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF4), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF5), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF6), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF7), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF8), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF9), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF10), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF11), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF12), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, ISNULL(SUM(A0.KSign * A0.HF13), 0) * CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END
              FROM M_CmmZaiKomonsakiBumonInfo AS B0
             CROSS JOIN M_ZaiGokeiKamoku AS G
              LEFT JOIN GokeiTree AS T ON T.GokeiNaibuID = G.GokeiNaibuID
              LEFT JOIN Kamoku AS A0 ON A0.BumonNaibuID = B0.BumonNaibuID AND A0.ShukeisakiNaibuID = T.ChildNaibuID
             WHERE B0.JimushoID = @JimushoID AND B0.NaibuID = @NaibuID AND G.JimushoID = @JimushoID AND G.NaibuID = @NaibuID
             GROUP BY B0.BumonNaibuID, G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.HyoKbn, G.LevelKbn, G.SeifuKbn,
                   G.ShukeisakiNaibuID, G.KariKashiKbn) AS A
      JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.BumonNaibuID = A.BumonNaibuID
)
GO

-- UF_ZaiPjGetDaichoData: the project ledger lines of the months @FromOutputMonth-@ToOutputMonth of the year @KiKbn (the months
-- as 062 frmZaiPjDaichoOutput passes its month editors' values: the calendar month, 13 the settlement), in the
-- columns of C_ZaiDaichoMeisai, for each project (department with KyotsuhiBumon 5, its code within
-- @FromProjectCode-@ToProjectCode, '' leaving a side open). MeisaiKind 1: each side of a live voucher that stands on the
-- project with an account of a cost element (the element whose YosoKbn of M_ZaiYosoShikibetsu, KamokuKbn '1', the
-- account's YosoKbn starts with; Keihi1-8 count as Keihi), its month (UF_ZaiFwGetTsukiInfo; settlement vouchers in month 13,
-- only when @KessanShiwake is '1' or 'True'), the side's account, the voucher's text, the side's tax category and rate
-- names (ShohizeiInfoJodan, ShohizeiInfoGedan), and its amount in the element's column and in Total (debit - credit for a
-- debit account, credit - debit for a credit account); DaichoSortKey '0' for a debit side, '1' for a credit side.
-- MeisaiKind 2: the allocated amount of the month and account (M_ZaiProjectHaifuHassei), dated the month's last day.
CREATE FUNCTION UF_ZaiPjGetDaichoData (@JimushoID nvarchar(20), @NaibuID int, @KiKbn nvarchar(2), @FromOutputMonth int,
    @ToOutputMonth int, @KessanShiwake nvarchar(10), @FromProjectCode nvarchar(20), @ToProjectCode nvarchar(20))
RETURNS TABLE
AS
RETURN (
    WITH Kamoku (KamokuNaibuID, KamokuCode, KamokuCodeChar, HyojiName, Sign, Elem) AS (
        SELECT K.KamokuNaibuID, K.KamokuCode, K.KamokuCodeChar, K.HyojiName, CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END,
               (SELECT TOP 1 CASE WHEN E.YosoShikibetsuID LIKE 'Keihi%' THEN 'Keihi' ELSE E.YosoShikibetsuID END
                  FROM M_ZaiYosoShikibetsu AS E
                 WHERE E.JimushoID = @JimushoID AND E.KamokuKbn = '1' AND E.YosoKbn <> '' AND K.YosoKbn LIKE E.YosoKbn + '%'
                   AND E.YosoShikibetsuID IN ('Zairyohi', 'Romuhi', 'Gaichuhi', 'Keihi', 'Keihi1', 'Keihi2', 'Keihi3', 'Keihi4', 'Keihi5', 'Keihi6', 'Keihi7', 'Keihi8')
                 ORDER BY LEN(E.YosoKbn) DESC)
          FROM M_ZaiKanjoKamoku AS K
         WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID
    ),
    Project (BumonNaibuID, BumonCode) AS (
        SELECT B.BumonNaibuID, B.BumonCode
          FROM M_CmmZaiKomonsakiBumonInfo AS B
         WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.KyotsuhiBumon = 5
           AND (@FromProjectCode = '' OR @FromProjectCode <= B.BumonCode) AND (@ToProjectCode = '' OR B.BumonCode <= @ToProjectCode)
    ),
    Tsuki (Tsukisu, KikanFrom, KikanTo) AS (
        SELECT T.Tsukisu, T.KikanFrom, T.KikanTo
          FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
         WHERE T.KiKbn = CAST(@KiKbn AS int)
           AND T.Tsukisu BETWEEN (SELECT MIN(F.Tsukisu) FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @FromOutputMonth)
                             AND (SELECT MAX(F.Tsukisu) FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @ToOutputMonth)
    ),
    Line (BumonNaibuID, MeisaiKind, SerialNumber, Tsukisu, DenpyoDate, InputSortNumber, DenpyoNumber, KamokuNaibuID, Tekiyo,
          KazeiKbn, ZeiritsuKbn, Kari, Kashi, DaichoSortKey) AS (
        SELECT D.KariBumonNaibuID, 1, D.SerialNumber, T.Tsukisu, CAST(D.DenpyoDate AS datetime), D.InputSortNumber, D.DenpyoNumber,
               D.KariKamokuNaibuID, D.Tekiyo, D.KariKazeiKbn, D.KariZeiritsuKbn, ISNULL(D.Kingaku, 0), 0, '0'
          FROM M_ZaiShiwakeDenpyo AS D
          JOIN Tsuki AS T ON CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                         AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
         WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
           AND (ISNULL(D.KessanKbn, '0') <> '2' OR @KessanShiwake IN ('1', 'True'))
        UNION ALL
        SELECT D.KashiBumonNaibuID, 1, D.SerialNumber, T.Tsukisu, CAST(D.DenpyoDate AS datetime), D.InputSortNumber, D.DenpyoNumber,
               D.KashiKamokuNaibuID, D.Tekiyo, D.KashiKazeiKbn, D.KashiZeiritsuKbn, 0, ISNULL(D.Kingaku, 0), '1'
          FROM M_ZaiShiwakeDenpyo AS D
          JOIN Tsuki AS T ON CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                         AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
         WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
           AND (ISNULL(D.KessanKbn, '0') <> '2' OR @KessanShiwake IN ('1', 'True'))
        UNION ALL
        SELECT H.BumonNaibuID, 2, 0, T.Tsukisu, T.KikanTo, 0, 0, H.KamokuNaibuID, '', NULL, NULL,
               CASE WHEN K.Sign = 1 THEN ISNULL(H.HaifuHasseiGaku, 0) ELSE 0 END, CASE WHEN K.Sign = 1 THEN 0 ELSE ISNULL(H.HaifuHasseiGaku, 0) END, '2'
          FROM M_ZaiProjectHaifuHassei AS H
          JOIN Tsuki AS T ON T.Tsukisu = H.Tsukisu
          JOIN Kamoku AS K ON K.KamokuNaibuID = H.KamokuNaibuID
         WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.KiKbn = CAST(@KiKbn AS int)
    )
    SELECT P.BumonNaibuID, P.BumonCode, L.MeisaiKind, L.SerialNumber, L.Tsukisu, L.DenpyoDate,
           CONVERT(nvarchar(10), L.DenpyoDate, 111) AS OutputDenpyoDate, L.InputSortNumber, L.DenpyoNumber, K.KamokuCode,
           K.KamokuCodeChar AS JiKamokuCodeChar, K.HyojiName AS KamokuHyojiName, L.Tekiyo,
           ISNULL(C.HyojiName1, '') AS ShohizeiInfoJodan, ISNULL(Z.ZeiritsuName, '') AS ShohizeiInfoGedan,
           CASE WHEN K.Elem = 'Zairyohi' THEN K.Sign * (L.Kari - L.Kashi) ELSE 0 END AS Zairyohi,
           CASE WHEN K.Elem = 'Romuhi' THEN K.Sign * (L.Kari - L.Kashi) ELSE 0 END AS Romuhi,
           CASE WHEN K.Elem = 'Gaichuhi' THEN K.Sign * (L.Kari - L.Kashi) ELSE 0 END AS Gaichuhi,
           CASE WHEN K.Elem = 'Keihi' THEN K.Sign * (L.Kari - L.Kashi) ELSE 0 END AS Keihi,
           K.Sign * (L.Kari - L.Kashi) AS Total, '' AS JiInvoceAddName, '' AS JiSeikyuControlKbn, CAST(0 AS bit) AS IsMenzei,
           L.DaichoSortKey
      FROM Line AS L
      JOIN Project AS P ON P.BumonNaibuID = L.BumonNaibuID
      JOIN Kamoku AS K ON K.KamokuNaibuID = L.KamokuNaibuID AND K.Elem IS NOT NULL
      LEFT JOIN M_ZaiKazeiKbn AS C ON C.JimushoID = @JimushoID AND C.NaibuID = @NaibuID AND C.KazeiKbn = L.KazeiKbn
      LEFT JOIN M_ZaiZeiritsu AS Z ON Z.JimushoID = @JimushoID AND Z.ZeiritsuKbn = L.ZeiritsuKbn
                                  AND L.DenpyoDate BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo
)
GO


-- UP_ZaiFw2ZandakaCalc: recalculates the stored balances of the client from its journal, for the current year (KiKbn '1') and
-- the year after it ('0'): the monthly debit and credit totals (months 1-13, with and without the settlement vouchers) of
-- every account (M_ZaiKamokuZandaka) and sub-account (M_ZaiHojoZandaka), keeping their opening balances (KishuZandaka), and
-- of every department and account (M_ZaiBumonKamokuZandaka) and department, account and sub-account
-- (M_ZaiBumonHojoKamokuZandaka) the journal names, as UF_ZaiFwGetShiwakeTsukiMeisai sorts the vouchers into months (a
-- department's months that 05-37 lets its user type, UF_ZaiFw2GetBumonNyuryokuMeisai, keep the typed amounts: the
-- settlement month's vouchers count in the outputs from the journal itself); with
-- @ModeFlg 1 (054 ZaiFwPjGenkaCalcLogic's project calculation, 007 ZaiFwPjCalcDac.ProjectCalc) also the monthly totals of
-- each project (KyotsuhiBumon 5) and indirect-cost (6) department and account, one row per month (M_ZaiProjectKamokuZandaka,
-- month 0, the opening row, kept), and the allocation of each indirect-cost department's change of the month to the
-- projects its user gave rates for (M_ZaiProjectHaifuHassei: the change, debit - credit for a debit account, credit -
-- debit for a credit account, x the month's rate M_ZaiProjectHaifuRitsu, a fraction, rounded; with and without the
-- settlement vouchers), which the indirect-cost check (007 ZaiFwPjCalcDac.CheckKansetsuhi) compares with the change. Every month is recalculated, so the month ranges and the other @ModeFlg values (0 opening, 2
-- monthly, 3 departments; 024's doc also names 1 the carry-forward month, which no caller passes) ask for no less than is
-- done; @HojinKojinKbn is taken and not used.
CREATE PROCEDURE UP_ZaiFw2ZandakaCalc
    @JimushoID nvarchar(20),
    @NaibuID int,
    @TokiCalcStartTsukisu int,
    @TokiCalcEndTsukisu int,
    @YokukiCalcStartTsukisu int,
    @YokukiCalcEndTsukisu int,
    @TokiBumonStartTsukisu int,
    @YokukiBumonStartTsukisu int,
    @HojinKojinKbn nvarchar(2),
    @UpdateUserID nvarchar(20),
    @ModeFlg int = 0
AS
SELECT KamokuNaibuID, KiKbn, KishuZandaka INTO #KamokuKishu
  FROM M_ZaiKamokuZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1');
DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1');
INSERT INTO M_ZaiKamokuZandaka (JimushoID, NaibuID, KamokuNaibuID, KiKbn, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, KarikataHasseiGaku2, KashikataHasseiGaku2, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, KarikataHasseiGaku3, KashikataHasseiGaku3, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, KarikataHasseiGaku4, KashikataHasseiGaku4, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, KarikataHasseiGaku5, KashikataHasseiGaku5, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, KarikataHasseiGaku6, KashikataHasseiGaku6, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, KarikataHasseiGaku7, KashikataHasseiGaku7, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, KarikataHasseiGaku8, KashikataHasseiGaku8, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, KarikataHasseiGaku9, KashikataHasseiGaku9, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, KarikataHasseiGaku10, KashikataHasseiGaku10, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, KarikataHasseiGaku11, KashikataHasseiGaku11, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, KarikataHasseiGaku12, KashikataHasseiGaku12, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, KarikataHasseiGaku13, KashikataHasseiGaku13, KishuZandaka, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID, K.KamokuNaibuID, Y.KiKbn,
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kashi END), 0),
       ISNULL(P.KishuZandaka, 0), @UpdateUserID, GETDATE()
  FROM M_ZaiKanjoKamoku AS K
 CROSS JOIN (SELECT '1' AS KiKbn UNION ALL SELECT '0') AS Y
  LEFT JOIN (SELECT 1 AS KiKbnN, L1.KamokuNaibuID, L1.HojoNaibuID, L1.BumonNaibuID, L1.Tsukisu, L1.KessanNashi, L1.Kari, L1.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 1) AS L1
                UNION ALL
                SELECT 0, L0.KamokuNaibuID, L0.HojoNaibuID, L0.BumonNaibuID, L0.Tsukisu, L0.KessanNashi, L0.Kari, L0.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 0) AS L0) AS L ON L.KiKbnN = CAST(Y.KiKbn AS int) AND L.KamokuNaibuID = K.KamokuNaibuID
  LEFT JOIN #KamokuKishu AS P ON P.KamokuNaibuID = K.KamokuNaibuID AND P.KiKbn = Y.KiKbn
 WHERE K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID
 GROUP BY K.KamokuNaibuID, Y.KiKbn, P.KishuZandaka;
DROP TABLE #KamokuKishu;
SELECT KamokuNaibuID, HojoNaibuID, KiKbn, KishuZandaka INTO #HojoKishu
  FROM M_ZaiHojoZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1');
DELETE FROM M_ZaiHojoZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1');
INSERT INTO M_ZaiHojoZandaka (JimushoID, NaibuID, KamokuNaibuID, HojoNaibuID, KiKbn, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, KarikataHasseiGaku2, KashikataHasseiGaku2, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, KarikataHasseiGaku3, KashikataHasseiGaku3, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, KarikataHasseiGaku4, KashikataHasseiGaku4, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, KarikataHasseiGaku5, KashikataHasseiGaku5, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, KarikataHasseiGaku6, KashikataHasseiGaku6, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, KarikataHasseiGaku7, KashikataHasseiGaku7, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, KarikataHasseiGaku8, KashikataHasseiGaku8, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, KarikataHasseiGaku9, KashikataHasseiGaku9, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, KarikataHasseiGaku10, KashikataHasseiGaku10, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, KarikataHasseiGaku11, KashikataHasseiGaku11, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, KarikataHasseiGaku12, KashikataHasseiGaku12, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, KarikataHasseiGaku13, KashikataHasseiGaku13, KishuZandaka, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID, H.KamokuNaibuID, H.HojoNaibuID, Y.KiKbn,
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kashi END), 0),
       ISNULL(P.KishuZandaka, 0), @UpdateUserID, GETDATE()
  FROM M_ZaiHojoKamoku AS H
 CROSS JOIN (SELECT '1' AS KiKbn UNION ALL SELECT '0') AS Y
  LEFT JOIN (SELECT 1 AS KiKbnN, L1.KamokuNaibuID, L1.HojoNaibuID, L1.BumonNaibuID, L1.Tsukisu, L1.KessanNashi, L1.Kari, L1.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 1) AS L1
                UNION ALL
                SELECT 0, L0.KamokuNaibuID, L0.HojoNaibuID, L0.BumonNaibuID, L0.Tsukisu, L0.KessanNashi, L0.Kari, L0.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 0) AS L0) AS L ON L.KiKbnN = CAST(Y.KiKbn AS int) AND L.KamokuNaibuID = H.KamokuNaibuID AND L.HojoNaibuID = H.HojoNaibuID
  LEFT JOIN #HojoKishu AS P ON P.KamokuNaibuID = H.KamokuNaibuID AND P.HojoNaibuID = H.HojoNaibuID AND P.KiKbn = Y.KiKbn
 WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID
 GROUP BY H.KamokuNaibuID, H.HojoNaibuID, Y.KiKbn, P.KishuZandaka;
DROP TABLE #HojoKishu;
SELECT * INTO #BumonNyuryoku
  FROM (SELECT 1 AS KiKbnN, N1.KamokuNaibuID, N1.HojoNaibuID, N1.BumonNaibuID, N1.Tsukisu, N1.KessanNashi, N1.Kari, N1.Kashi
          FROM UF_ZaiFw2GetBumonNyuryokuMeisai(@JimushoID, @NaibuID, 1) AS N1
        UNION ALL
        SELECT 0, N0.KamokuNaibuID, N0.HojoNaibuID, N0.BumonNaibuID, N0.Tsukisu, N0.KessanNashi, N0.Kari, N0.Kashi
          FROM UF_ZaiFw2GetBumonNyuryokuMeisai(@JimushoID, @NaibuID, 0) AS N0) AS N;
DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1');
INSERT INTO M_ZaiBumonKamokuZandaka (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, KiKbn, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, KarikataHasseiGaku2, KashikataHasseiGaku2, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, KarikataHasseiGaku3, KashikataHasseiGaku3, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, KarikataHasseiGaku4, KashikataHasseiGaku4, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, KarikataHasseiGaku5, KashikataHasseiGaku5, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, KarikataHasseiGaku6, KashikataHasseiGaku6, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, KarikataHasseiGaku7, KashikataHasseiGaku7, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, KarikataHasseiGaku8, KashikataHasseiGaku8, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, KarikataHasseiGaku9, KashikataHasseiGaku9, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, KarikataHasseiGaku10, KashikataHasseiGaku10, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, KarikataHasseiGaku11, KashikataHasseiGaku11, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, KarikataHasseiGaku12, KashikataHasseiGaku12, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, KarikataHasseiGaku13, KashikataHasseiGaku13, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID, L.BumonNaibuID, L.KamokuNaibuID, CAST(L.KiKbnN AS nvarchar(2)),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kashi END), 0),
       @UpdateUserID, GETDATE()
  FROM (SELECT 1 AS KiKbnN, L1.KamokuNaibuID, L1.HojoNaibuID, L1.BumonNaibuID, L1.Tsukisu, L1.KessanNashi,
                       CASE WHEN L1.Tsukisu = 13 THEN 0 ELSE L1.Kari END AS Kari, CASE WHEN L1.Tsukisu = 13 THEN 0 ELSE L1.Kashi END AS Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 1) AS L1
                UNION ALL
                SELECT 0, L0.KamokuNaibuID, L0.HojoNaibuID, L0.BumonNaibuID, L0.Tsukisu, L0.KessanNashi,
                       CASE WHEN L0.Tsukisu = 13 THEN 0 ELSE L0.Kari END, CASE WHEN L0.Tsukisu = 13 THEN 0 ELSE L0.Kashi END
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 0) AS L0
                UNION ALL
                SELECT N.KiKbnN, N.KamokuNaibuID, N.HojoNaibuID, N.BumonNaibuID, N.Tsukisu, N.KessanNashi, N.Kari, N.Kashi
                  FROM #BumonNyuryoku AS N) AS L
 WHERE L.BumonNaibuID IS NOT NULL AND L.BumonNaibuID <> 0
 GROUP BY L.BumonNaibuID, L.KamokuNaibuID, L.KiKbnN;
DROP TABLE #BumonNyuryoku;
DELETE FROM M_ZaiBumonHojoKamokuZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1');
INSERT INTO M_ZaiBumonHojoKamokuZandaka (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, HojoNaibuID, KiKbn, KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, KarikataHasseiGaku1, KashikataHasseiGaku1, KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, KarikataHasseiGaku2, KashikataHasseiGaku2, KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, KarikataHasseiGaku3, KashikataHasseiGaku3, KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, KarikataHasseiGaku4, KashikataHasseiGaku4, KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, KarikataHasseiGaku5, KashikataHasseiGaku5, KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, KarikataHasseiGaku6, KashikataHasseiGaku6, KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, KarikataHasseiGaku7, KashikataHasseiGaku7, KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, KarikataHasseiGaku8, KashikataHasseiGaku8, KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, KarikataHasseiGaku9, KashikataHasseiGaku9, KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, KarikataHasseiGaku10, KashikataHasseiGaku10, KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, KarikataHasseiGaku11, KashikataHasseiGaku11, KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, KarikataHasseiGaku12, KashikataHasseiGaku12, KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, KarikataHasseiGaku13, KashikataHasseiGaku13, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID, L.BumonNaibuID, L.KamokuNaibuID, L.HojoNaibuID, CAST(L.KiKbnN AS nvarchar(2)),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 1 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 2 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 3 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 4 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 5 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 6 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 7 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 8 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 9 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 10 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 11 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 12 AND 1 = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND L.KessanNashi = 1 THEN L.Kashi END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kari END), 0),
           ISNULL(SUM(CASE WHEN L.Tsukisu = 13 AND 1 = 1 THEN L.Kashi END), 0),
       @UpdateUserID, GETDATE()
  FROM (SELECT 1 AS KiKbnN, L1.KamokuNaibuID, L1.HojoNaibuID, L1.BumonNaibuID, L1.Tsukisu, L1.KessanNashi, L1.Kari, L1.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 1) AS L1
                UNION ALL
                SELECT 0, L0.KamokuNaibuID, L0.HojoNaibuID, L0.BumonNaibuID, L0.Tsukisu, L0.KessanNashi, L0.Kari, L0.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 0) AS L0) AS L
 WHERE L.BumonNaibuID IS NOT NULL AND L.BumonNaibuID <> 0 AND L.HojoNaibuID IS NOT NULL AND L.HojoNaibuID <> 0
 GROUP BY L.BumonNaibuID, L.KamokuNaibuID, L.HojoNaibuID, L.KiKbnN;
IF @ModeFlg = 1
BEGIN
DELETE FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1') AND Tsukisu <> 0;
INSERT INTO M_ZaiProjectKamokuZandaka (JimushoID, NaibuID, BumonNaibuID, KamokuNaibuID, KiKbn, Tsukisu, KarikataHasseiGakuKessanNashi, KashikataHasseiGakuKessanNashi, KarikataHasseiGaku, KashikataHasseiGaku, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID, L.BumonNaibuID, L.KamokuNaibuID, CAST(L.KiKbnN AS nvarchar(2)), L.Tsukisu,
       ISNULL(SUM(CASE WHEN L.KessanNashi = 1 THEN L.Kari END), 0), ISNULL(SUM(CASE WHEN L.KessanNashi = 1 THEN L.Kashi END), 0),
       ISNULL(SUM(L.Kari), 0), ISNULL(SUM(L.Kashi), 0), @UpdateUserID, GETDATE()
  FROM (SELECT 1 AS KiKbnN, L1.KamokuNaibuID, L1.BumonNaibuID, L1.Tsukisu, L1.KessanNashi, L1.Kari, L1.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 1) AS L1
                UNION ALL
                SELECT 0, L0.KamokuNaibuID, L0.BumonNaibuID, L0.Tsukisu, L0.KessanNashi, L0.Kari, L0.Kashi
                  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoID, @NaibuID, 0) AS L0) AS L
  JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.BumonNaibuID = L.BumonNaibuID
                                     AND B.KyotsuhiBumon IN ('5', '6')
 GROUP BY L.BumonNaibuID, L.KamokuNaibuID, L.KiKbnN, L.Tsukisu;
DELETE FROM M_ZaiProjectHaifuHassei WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn IN ('0', '1');
INSERT INTO M_ZaiProjectHaifuHassei (JimushoID, NaibuID, BumonNaibuID, KansetsuhiNaibuID, KamokuNaibuID, KiKbn, Tsukisu, HaifuHasseiGaku, HaifuHasseiGakuKessanNashi, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID, R.BumonNaibuID, Z.BumonNaibuID, Z.KamokuNaibuID, Z.KiKbn, Z.Tsukisu,
       ROUND(CASE WHEN K.KariKashiKbn = '1' THEN Z.KashikataHasseiGaku - Z.KarikataHasseiGaku ELSE Z.KarikataHasseiGaku - Z.KashikataHasseiGaku END * ISNULL(R.HaifuRitsu, 0), 0),
       ROUND(CASE WHEN K.KariKashiKbn = '1' THEN Z.KashikataHasseiGakuKessanNashi - Z.KarikataHasseiGakuKessanNashi ELSE Z.KarikataHasseiGakuKessanNashi - Z.KashikataHasseiGakuKessanNashi END * ISNULL(R.HaifuRitsuKessanNashi, 0), 0),
       @UpdateUserID, GETDATE()
  FROM M_ZaiProjectKamokuZandaka AS Z
  JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.BumonNaibuID = Z.BumonNaibuID AND B.KyotsuhiBumon = '6'
  JOIN M_ZaiProjectHaifuRitsu AS R ON R.JimushoID = @JimushoID AND R.NaibuID = @NaibuID AND R.KansetsuhiNaibuID = Z.BumonNaibuID
                                  AND R.KiKbn = Z.KiKbn AND R.Tsukisu = Z.Tsukisu
  JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = Z.KamokuNaibuID
 WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.Tsukisu <> 0;
END
GO


-- UP_ZaiFwUpdateShiwakeZeigaku: recalculates the consumption tax kept on each side of the client's live vouchers
-- (M_ZaiShiwakeDenpyo, DeleteKbn 0) whose tax was not entered by hand (IsZeigakuOverWrite 0): a side of a category with tax
-- (not 0, 30-36, 72, 80-82, 99) gets the tax of the voucher amount at the rate of its ZeiritsuKbn in force on the voucher
-- date (M_ZaiZeiritsu) - amount x rate / (100 + rate) when the amount holds its tax, amount x rate / 100 when the tax is kept
-- apart (InputKbn '1'), cut to whole yen - in KariUkeShohizei for a sales category (M_ZaiKazeiKbn.KariKashiKbn '1') or
-- KariBaraiShohizei for the others; the other column and the sides without tax get 0. @Mode 1 takes every voucher of the
-- client, 0 only those @UserID wrote last; @ActionKinoKbn is taken and not used.
CREATE PROCEDURE UP_ZaiFwUpdateShiwakeZeigaku
    @JimushoID nvarchar(20),
    @NaibuID int,
    @UserID nvarchar(20),
    @Mode bit,
    @ActionKinoKbn nvarchar(2)
AS
UPDATE M_ZaiShiwakeDenpyo
   SET KariKariUkeShohizei = CASE WHEN ISNULL(KariKazeiKbn, 0) NOT IN (0, 30, 31, 32, 33, 34, 35, 36, 72, 80, 81, 82, 99) AND ISNULL((SELECT C.KariKashiKbn FROM M_ZaiKazeiKbn AS C WHERE C.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND C.NaibuID = M_ZaiShiwakeDenpyo.NaibuID AND C.KazeiKbn = M_ZaiShiwakeDenpyo.KariKazeiKbn), '0') = '1'
              THEN CAST(CASE WHEN KariInputKbn = '1' THEN ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KariZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / 100
                        ELSE ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KariZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / (100 + ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KariZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0)) END AS bigint) ELSE 0 END,
       KariKariBaraiShohizei = CASE WHEN ISNULL(KariKazeiKbn, 0) NOT IN (0, 30, 31, 32, 33, 34, 35, 36, 72, 80, 81, 82, 99) AND ISNULL((SELECT C.KariKashiKbn FROM M_ZaiKazeiKbn AS C WHERE C.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND C.NaibuID = M_ZaiShiwakeDenpyo.NaibuID AND C.KazeiKbn = M_ZaiShiwakeDenpyo.KariKazeiKbn), '0') = '0'
              THEN CAST(CASE WHEN KariInputKbn = '1' THEN ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KariZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / 100
                        ELSE ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KariZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / (100 + ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KariZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0)) END AS bigint) ELSE 0 END,
       KashiKariUkeShohizei = CASE WHEN ISNULL(KashiKazeiKbn, 0) NOT IN (0, 30, 31, 32, 33, 34, 35, 36, 72, 80, 81, 82, 99) AND ISNULL((SELECT C.KariKashiKbn FROM M_ZaiKazeiKbn AS C WHERE C.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND C.NaibuID = M_ZaiShiwakeDenpyo.NaibuID AND C.KazeiKbn = M_ZaiShiwakeDenpyo.KashiKazeiKbn), '0') = '1'
              THEN CAST(CASE WHEN KashiInputKbn = '1' THEN ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KashiZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / 100
                        ELSE ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KashiZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / (100 + ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KashiZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0)) END AS bigint) ELSE 0 END,
       KashiKariBaraiShohizei = CASE WHEN ISNULL(KashiKazeiKbn, 0) NOT IN (0, 30, 31, 32, 33, 34, 35, 36, 72, 80, 81, 82, 99) AND ISNULL((SELECT C.KariKashiKbn FROM M_ZaiKazeiKbn AS C WHERE C.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND C.NaibuID = M_ZaiShiwakeDenpyo.NaibuID AND C.KazeiKbn = M_ZaiShiwakeDenpyo.KashiKazeiKbn), '0') = '0'
              THEN CAST(CASE WHEN KashiInputKbn = '1' THEN ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KashiZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / 100
                        ELSE ISNULL(Kingaku, 0) * ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KashiZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0) / (100 + ISNULL((SELECT MAX(Z.Zeiritsu) FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = M_ZaiShiwakeDenpyo.JimushoID AND Z.ZeiritsuKbn = M_ZaiShiwakeDenpyo.KashiZeiritsuKbn AND CAST(M_ZaiShiwakeDenpyo.DenpyoDate AS datetime) BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo), 0)) END AS bigint) ELSE 0 END
 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DeleteKbn = 0 AND ISNULL(IsZeigakuOverWrite, 0) = 0
   AND (CAST(@Mode AS int) = 1 OR LastUpdateUserID = @UserID)
GO


-- UP_ZaiFw2SetBumonHaifugaku: stores the common-cost allocations of the year @KiKbn (UF_ZaiFw2GetBumonHaifuCalc, with the
-- settlement vouchers in the plain columns when @KessanUmuKbn is '1' or 'True') in M_ZaiBumonHaifuHassei, one row per
-- common-cost department, receiving department and account, replacing the client's rows of that year. Every month is
-- stored, so @Tsuki (the month the caller changed) asks for no less.
CREATE PROCEDURE UP_ZaiFw2SetBumonHaifugaku
    @JimushoID nvarchar(20),
    @NaibuID int,
    @KiKbn int,
    @Tsuki int,
    @KessanUmuKbn nvarchar(10),
    @UserID nvarchar(20)
AS
DELETE FROM M_ZaiBumonHaifuHassei WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn = CAST(@KiKbn AS nvarchar(2));
INSERT INTO M_ZaiBumonHaifuHassei (JimushoID, NaibuID, KyotsuhiBumonNaibuID, BumonNaibuID, KamokuNaibuID, KiKbn, HaifuHasseiGaku1KessanNashi, HaifuHasseiGaku1, HaifuHasseiGaku2KessanNashi, HaifuHasseiGaku2, HaifuHasseiGaku3KessanNashi, HaifuHasseiGaku3, HaifuHasseiGaku4KessanNashi, HaifuHasseiGaku4, HaifuHasseiGaku5KessanNashi, HaifuHasseiGaku5, HaifuHasseiGaku6KessanNashi, HaifuHasseiGaku6, HaifuHasseiGaku7KessanNashi, HaifuHasseiGaku7, HaifuHasseiGaku8KessanNashi, HaifuHasseiGaku8, HaifuHasseiGaku9KessanNashi, HaifuHasseiGaku9, HaifuHasseiGaku10KessanNashi, HaifuHasseiGaku10, HaifuHasseiGaku11KessanNashi, HaifuHasseiGaku11, HaifuHasseiGaku12KessanNashi, HaifuHasseiGaku12, HaifuHasseiGaku13KessanNashi, HaifuHasseiGaku13, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID, H.KyotsuhiBumonNaibuID, H.BumonNaibuID, H.KamokuNaibuID, CAST(@KiKbn AS nvarchar(2)), H.HaifuHasseiGaku1KessanNashi, H.HaifuHasseiGaku1, H.HaifuHasseiGaku2KessanNashi, H.HaifuHasseiGaku2, H.HaifuHasseiGaku3KessanNashi, H.HaifuHasseiGaku3, H.HaifuHasseiGaku4KessanNashi, H.HaifuHasseiGaku4, H.HaifuHasseiGaku5KessanNashi, H.HaifuHasseiGaku5, H.HaifuHasseiGaku6KessanNashi, H.HaifuHasseiGaku6, H.HaifuHasseiGaku7KessanNashi, H.HaifuHasseiGaku7, H.HaifuHasseiGaku8KessanNashi, H.HaifuHasseiGaku8, H.HaifuHasseiGaku9KessanNashi, H.HaifuHasseiGaku9, H.HaifuHasseiGaku10KessanNashi, H.HaifuHasseiGaku10, H.HaifuHasseiGaku11KessanNashi, H.HaifuHasseiGaku11, H.HaifuHasseiGaku12KessanNashi, H.HaifuHasseiGaku12, H.HaifuHasseiGaku13KessanNashi, H.HaifuHasseiGaku13, @UserID, GETDATE()
  FROM UF_ZaiFw2GetBumonHaifuCalc(@JimushoID, @NaibuID, @KiKbn, CASE WHEN @KessanUmuKbn IN ('1', 'True') THEN 'True' ELSE 'False' END) AS H;
GO


-- UP_ZaiShiwakeDenpyoTempInsert: writes the voucher the user (@UserID) is entering to the entry tables and returns its
-- number (DenpyoKanriNumber) as the one value of its result: a new voucher (@DenpyoKanriNumber -1) gets the client's next
-- number; inserted at an entry position (@InsertInputSortNumber 0 or more) it moves the user's vouchers from that position
-- one place on. The voucher row (T_ZaiShiwakeDenpyoTemp) is replaced by the given values, its note (T_ZaiFusenTemp) by the
-- @F_ values when @IsFusen is 1 (else removed), and, when @IsHistory is 1, a history row (T_ZaiHistoryTemp) with the next
-- history number, the @H_ values, @ActionKinoKbn and the voucher's values is added. @MainInputKbn, @IsMultiUserEnable and
-- the @Ins_ values (an operation log of the caller) are taken and not used.
CREATE PROCEDURE UP_ZaiShiwakeDenpyoTempInsert
    @UserID nvarchar(20),
    @JimushoID nvarchar(20),
    @NaibuID int,
    @DenpyoKanriNumber int,
    @SerialNumber int,
    @DeleteKbn bit,
    @KessanKbn nvarchar(2),
    @NaibuTorihikiKbn bit,
    @InputSortNumber int,
    @DenpyoNumber int,
    @DenpyoDate datetime,
    @KariKamokuNaibuID int,
    @KariHojoNaibuID int,
    @KariBumonNaibuID int,
    @KariKingaku decimal(15,0),
    @KariInputKbn nvarchar(2),
    @KariZeiritsuKbn nvarchar(2),
    @KariKazeiKbn int,
    @KariSeikyuKbn nvarchar(2),
    @KashiKamokuNaibuID int,
    @KashiHojoNaibuID int,
    @KashiBumonNaibuID int,
    @KashiKingaku decimal(15,0),
    @KashiInputKbn nvarchar(2),
    @KashiZeiritsuKbn nvarchar(2),
    @KashiKazeiKbn int,
    @KashiSeikyuKbn nvarchar(2),
    @Kingaku decimal(15,0),
    @Tekiyo nvarchar(400),
    @KariHasseigaku decimal(15,0),
    @KariKariUkeShohizei decimal(15,0),
    @KariKariBaraiShohizei decimal(15,0),
    @KashiHasseigaku decimal(15,0),
    @KashiKariUkeShohizei decimal(15,0),
    @KashiKariBaraiShohizei decimal(15,0),
    @TokureiName nvarchar(100),
    @IsZeigakuOverWrite bit,
    @IsZeigakuDenpyoOmit bit,
    @KakuninMarkNaibuID int,
    @InputStyleKbn nvarchar(2),
    @ModeKbn nvarchar(2),
    @SakuseiKbn nvarchar(2),
    @KakuteiKbn nvarchar(2),
    @KoshinKbn nvarchar(2),
    @IsFusen bit,
    @F_DeleteKbn bit = NULL,
    @F_FusenTitle nvarchar(100) = NULL,
    @F_FusenText nvarchar(100) = NULL,
    @F_FusenColorKbn int = NULL,
    @IsHistory bit,
    @ActionKinoKbn nvarchar(2) = '00',
    @H_Renban int = NULL,
    @H_ActionKbn nvarchar(2) = NULL,
    @H_UserID nvarchar(20) = NULL,
    @InsertInputSortNumber int = -1,
    @MainInputKbn bit = 0,
    @IsMultiUserEnable bit = 0,
    @Ins_DateFrom datetime = NULL,
    @Ins_DateTo datetime = NULL,
    @Ins_SubSystemID nvarchar(20) = NULL,
    @Ins_SubSystemVersion int = 0,
    @Ins_Identifier nvarchar(100) = NULL,
    @Ins_Paramater1 nvarchar(400) = NULL,
    @Ins_Paramater2 nvarchar(400) = NULL,
    @Ins_Paramater3 nvarchar(400) = NULL
AS
DECLARE @No int;
SET @No = @DenpyoKanriNumber;
IF @No = -1
    SET @No = (SELECT ISNULL(MAX(T.DenpyoKanriNumber), 0) + 1 FROM T_ZaiShiwakeDenpyoTemp AS T WHERE T.JimushoID = @JimushoID AND T.NaibuID = @NaibuID);
IF @DenpyoKanriNumber = -1 AND @InsertInputSortNumber >= 0
    UPDATE T_ZaiShiwakeDenpyoTemp SET InputSortNumber = InputSortNumber + 1
     WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND LastUpdateUserID = @UserID AND InputSortNumber >= @InsertInputSortNumber;
DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoKanriNumber = @No;
INSERT INTO T_ZaiShiwakeDenpyoTemp (JimushoID, NaibuID, DenpyoKanriNumber, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, SakuseiKbn, KakuteiKbn, KoshinKbn, LastUpdateUserID, LastUpdateTime)
VALUES (@JimushoID, @NaibuID, @No, @SerialNumber, @DeleteKbn, @KessanKbn, @NaibuTorihikiKbn, @InputSortNumber, @DenpyoNumber, @DenpyoDate, @KariKamokuNaibuID, @KariHojoNaibuID, @KariBumonNaibuID, @KariKingaku, @KariInputKbn, @KariZeiritsuKbn, @KariKazeiKbn, @KariSeikyuKbn, @KashiKamokuNaibuID, @KashiHojoNaibuID, @KashiBumonNaibuID, @KashiKingaku, @KashiInputKbn, @KashiZeiritsuKbn, @KashiKazeiKbn, @KashiSeikyuKbn, @Kingaku, @Tekiyo, @KariHasseigaku, @KariKariUkeShohizei, @KariKariBaraiShohizei, @KashiHasseigaku, @KashiKariUkeShohizei, @KashiKariBaraiShohizei, @TokureiName, @IsZeigakuOverWrite, @IsZeigakuDenpyoOmit, @KakuninMarkNaibuID, @InputStyleKbn, @ModeKbn, @SakuseiKbn, @KakuteiKbn, @KoshinKbn, @UserID, GETDATE());
DELETE FROM T_ZaiFusenTemp WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoKanriNumber = @No;
IF @IsFusen = 1
    INSERT INTO T_ZaiFusenTemp (JimushoID, NaibuID, DenpyoKanriNumber, SerialNumber, DeleteKbn, FusenTitle, FusenText, FusenColorKbn, LastUpdateUserID, LastUpdateTime)
    VALUES (@JimushoID, @NaibuID, @No, @SerialNumber, @F_DeleteKbn, @F_FusenTitle, @F_FusenText, @F_FusenColorKbn, @UserID, GETDATE());
IF @IsHistory = 1
    INSERT INTO T_ZaiHistoryTemp (JimushoID, NaibuID, DenpyoKanriNumber, RirekiKanriNumber, Renban, ActionKbn, UserID, TimeStampDate, ActionKinoKbn,
                                  SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, LastUpdateUserID, LastUpdateTime)
    VALUES (@JimushoID, @NaibuID, @No,
            (SELECT ISNULL(MAX(H.RirekiKanriNumber), 0) + 1 FROM T_ZaiHistoryTemp AS H WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.DenpyoKanriNumber = @No),
            @H_Renban, @H_ActionKbn, @H_UserID, GETDATE(), @ActionKinoKbn,
            @SerialNumber, @DeleteKbn, @KessanKbn, @DenpyoNumber, @DenpyoDate, @KariKamokuNaibuID, @KariHojoNaibuID, @KariBumonNaibuID, @KariKingaku, @KariInputKbn, @KariZeiritsuKbn, @KariKazeiKbn, @KariSeikyuKbn, @KashiKamokuNaibuID, @KashiHojoNaibuID, @KashiBumonNaibuID, @KashiKingaku, @KashiInputKbn, @KashiZeiritsuKbn, @KashiKazeiKbn, @KashiSeikyuKbn, @Kingaku, @Tekiyo, @KariHasseigaku, @KariKariUkeShohizei, @KariKariBaraiShohizei, @KashiHasseigaku, @KashiKariUkeShohizei, @KashiKariBaraiShohizei, @TokureiName, @IsZeigakuOverWrite, @IsZeigakuDenpyoOmit, @UserID, GETDATE());
SELECT @No AS DenpyoKanriNumber;
GO

-- UP_ZaiSpSetSiwakeNumbering: renumbers the live vouchers (M_ZaiShiwakeDenpyo, DeleteKbn 0) of the months @FromTsuki-@ToTsuki
-- of the year @KiKbn (UF_ZaiFwGetTsukiInfo: 1 the current year, 0 the next one; the months are calendar months, Tsuki, as the
-- screens' month editors give them, 13 the settlement vouchers; the range runs in the year's order, from the From month's
-- Tsukisu to the To month's). The lines that shared a voucher number in a month keep sharing their new one. Numbers run from
-- @StartNo: anew in each month (@NumberingShiteiKbn '0') or on through the months ('1'), in the months' entry order
-- (@NumberingOrderKbn '0': month, then the first InputSortNumber) or by date ('1': month when numbered per month, then the
-- first DenpyoDate, then the first InputSortNumber). LastUpdateUserID/LastUpdateTime record the change.
CREATE PROCEDURE UP_ZaiSpSetSiwakeNumbering
    @JimushoID nvarchar(20),
    @NaibuID int,
    @KiKbn nvarchar(2),
    @FromTsuki int,
    @ToTsuki int,
    @NumberingOrderKbn nvarchar(2),
    @NumberingShiteiKbn nvarchar(2),
    @StartNo int,
    @UpdateUserID nvarchar(20)
AS
UPDATE D
   SET DenpyoNumber = N.NewNumber, LastUpdateUserID = @UpdateUserID, LastUpdateTime = GETDATE()
  FROM M_ZaiShiwakeDenpyo AS D
  JOIN (SELECT G.Tsukisu, G.DenpyoNumber,
               @StartNo - 1 + ROW_NUMBER() OVER (PARTITION BY CASE WHEN CAST(@NumberingShiteiKbn AS nvarchar(2)) = '1' THEN 0 ELSE G.Tsukisu END
                                                 ORDER BY CASE WHEN CAST(@NumberingOrderKbn AS nvarchar(2)) = '1' AND CAST(@NumberingShiteiKbn AS nvarchar(2)) = '1' THEN 0 ELSE G.Tsukisu END,
                                                          CASE WHEN CAST(@NumberingOrderKbn AS nvarchar(2)) = '1' THEN G.FirstDate ELSE NULL END,
                                                          G.FirstSort, G.DenpyoNumber) AS NewNumber
          FROM (SELECT T.Tsukisu, D0.DenpyoNumber, MIN(CAST(D0.DenpyoDate AS datetime)) AS FirstDate, MIN(D0.InputSortNumber) AS FirstSort
                  FROM M_ZaiShiwakeDenpyo AS D0
                  JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
                    ON T.KiKbn = CAST(@KiKbn AS int)
                   AND T.Tsukisu BETWEEN (SELECT F.Tsukisu FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @FromTsuki)
                                     AND (SELECT E.Tsukisu FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS E WHERE E.KiKbn = CAST(@KiKbn AS int) AND E.Tsuki = @ToTsuki)
                   AND CAST(D0.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                   AND ((T.Tsukisu = 13 AND D0.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D0.KessanKbn, '0') <> '2'))
                 WHERE D0.JimushoID = @JimushoID AND D0.NaibuID = @NaibuID AND D0.DeleteKbn = 0
                 GROUP BY T.Tsukisu, D0.DenpyoNumber) AS G) AS N ON N.DenpyoNumber = D.DenpyoNumber
  JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T2
    ON T2.KiKbn = CAST(@KiKbn AS int) AND T2.Tsukisu = N.Tsukisu AND CAST(D.DenpyoDate AS datetime) BETWEEN T2.KikanFrom AND T2.KikanTo
   AND ((T2.Tsukisu = 13 AND D.KessanKbn = '2') OR (T2.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
 WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
GO

-- UP_ZaiSpSetShiwakeKazeiKubunDefault: gives each side of the live vouchers of the months @FromTsuki-@ToTsuki of the year
-- @KiKbn (as UP_ZaiSpSetSiwakeNumbering takes them) the tax category, rate and input kind its account sets
-- (M_ZaiKanjoKamoku.KazeiKbn, ZeirituKbn, InputKbn), or its sub-account when that sets a category (M_ZaiHojoKamoku).
-- The tax amounts are left as they are (UP_ZaiFwUpdateShiwakeZeigaku recalculates them); @IsAlwaysCalc is taken and not used.
CREATE PROCEDURE UP_ZaiSpSetShiwakeKazeiKubunDefault
    @JimushoID nvarchar(20),
    @NaibuID int,
    @KiKbn nvarchar(2),
    @FromTsuki int,
    @ToTsuki int,
    @UpdateUserID nvarchar(20),
    @IsAlwaysCalc bit = 0
AS
UPDATE D
   SET KariKazeiKbn = CASE WHEN KariH.KazeiKbn IS NOT NULL THEN KariH.KazeiKbn ELSE KariK.KazeiKbn END,
       KariZeiritsuKbn = CASE WHEN KariH.KazeiKbn IS NOT NULL THEN KariH.ZeirituKbn ELSE KariK.ZeirituKbn END,
       KariInputKbn = CASE WHEN KariH.KazeiKbn IS NOT NULL THEN KariH.InputKbn ELSE KariK.InputKbn END,
       KashiKazeiKbn = CASE WHEN KashiH.KazeiKbn IS NOT NULL THEN KashiH.KazeiKbn ELSE KashiK.KazeiKbn END,
       KashiZeiritsuKbn = CASE WHEN KashiH.KazeiKbn IS NOT NULL THEN KashiH.ZeirituKbn ELSE KashiK.ZeirituKbn END,
       KashiInputKbn = CASE WHEN KashiH.KazeiKbn IS NOT NULL THEN KashiH.InputKbn ELSE KashiK.InputKbn END,
       LastUpdateUserID = @UpdateUserID, LastUpdateTime = GETDATE()
  FROM M_ZaiShiwakeDenpyo AS D
  JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
    ON T.KiKbn = CAST(@KiKbn AS int)
   AND T.Tsukisu BETWEEN (SELECT F.Tsukisu FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS F WHERE F.KiKbn = CAST(@KiKbn AS int) AND F.Tsuki = @FromTsuki)
                     AND (SELECT E.Tsukisu FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS E WHERE E.KiKbn = CAST(@KiKbn AS int) AND E.Tsuki = @ToTsuki)
   AND CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
   AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
  JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = D.JimushoID AND KariK.NaibuID = D.NaibuID AND KariK.KamokuNaibuID = D.KariKamokuNaibuID
  JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = D.JimushoID AND KashiK.NaibuID = D.NaibuID AND KashiK.KamokuNaibuID = D.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = D.JimushoID AND KariH.NaibuID = D.NaibuID AND KariH.KamokuNaibuID = D.KariKamokuNaibuID
                                    AND KariH.HojoNaibuID = D.KariHojoNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = D.JimushoID AND KashiH.NaibuID = D.NaibuID AND KashiH.KamokuNaibuID = D.KashiKamokuNaibuID
                                     AND KashiH.HojoNaibuID = D.KashiHojoNaibuID
 WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
GO


-- UP_ZaiSwShiwakeWriteKariDBToHonDB: after an entry was cut off, writes the vouchers the users of @UserID (one user or a
-- comma-separated list; none, as the journal screens pass when they close (084 ZaiSwShiwakeDataWriteLogic
-- .ShiwakeWriteKariDBToHonDB), is the calling user @UpdateUserID) left in the entry table (T_ZaiShiwakeDenpyoTemp, by
-- LastUpdateUserID) to the journal
-- (M_ZaiShiwakeDenpyo): a voucher with a SerialNumber replaces that journal row, a new one gets the client's next serial
-- numbers in entry order; the entry's history rows (T_ZaiHistoryTemp) go to the voucher's history (M_ZaiHistory, Renban after
-- its last one), which 13-34's erase numbers on from; the entry rows and their notes and history are removed. The
-- result (the table SerialNumberData) lists the JimushoID, NaibuID and SerialNumber of every voucher written for @UserID
-- (019 frmZaiSpIjyoRestoreShori counts them); for the journal screens only of those written under another number than
-- their list gave them (083: a new voucher the list's largest number plus one, in the order typed), as
-- frmZaiSwShiwakeInputBase.8.vb reads them. The client's last processed month (M_ZaiBasicInfo.SaishuShoriTsukiToki,
-- SaishuShoriTsukiYokuki, which the menu, the month dialogs and 02-38's upper bound read) becomes the month of its latest
-- voucher, as 031 ZaiTransferLogic records it at the year's transfer: that month of the year, or 13 and the month of the
-- next year for a voucher after the year's end (019 frmZaiSpTsukiShitei reads 13 with a next-year month so). The stored
-- balances are then recalculated from the journal (UP_ZaiFw2ZandakaCalc): the department balances
-- (M_ZaiBumonKamokuZandaka), which 05-37 shows and 05-54 looks for, are kept from the vouchers as they are saved.
-- A voucher's entry note (T_ZaiFusenTemp, one a save) replaces its note (M_ZaiFusen, by the voucher's serial number), or
-- takes it off when the note was removed (DeleteKbn); a voucher with no entry note keeps its note.
-- @ProcessKbn is taken and not used.
CREATE PROCEDURE UP_ZaiSwShiwakeWriteKariDBToHonDB
    @JimushoID nvarchar(20),
    @NaibuID int,
    @UpdateUserID nvarchar(20),
    @HojinKojinKbn nvarchar(2),
    @UserID nvarchar(max),
    @ProcessKbn int
AS
SELECT T.DenpyoKanriNumber,
       CASE WHEN ISNULL(T.SerialNumber, 0) > 0 THEN T.SerialNumber
            ELSE (SELECT ISNULL(MAX(D.SerialNumber), 0) FROM M_ZaiShiwakeDenpyo AS D WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID)
                 + ROW_NUMBER() OVER (PARTITION BY CASE WHEN ISNULL(T.SerialNumber, 0) > 0 THEN 1 ELSE 0 END ORDER BY T.DenpyoKanriNumber) END AS ListSerialNumber,
       CASE WHEN ISNULL(T.SerialNumber, 0) > 0 THEN T.SerialNumber
            ELSE (SELECT ISNULL(MAX(D.SerialNumber), 0) FROM M_ZaiShiwakeDenpyo AS D WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID)
                 + ROW_NUMBER() OVER (PARTITION BY CASE WHEN ISNULL(T.SerialNumber, 0) > 0 THEN 1 ELSE 0 END ORDER BY T.InputSortNumber, T.DenpyoKanriNumber) END AS SerialNumber
  INTO #Restore
  FROM T_ZaiShiwakeDenpyoTemp AS T
 WHERE T.JimushoID = @JimushoID AND T.NaibuID = @NaibuID
   AND (T.LastUpdateUserID IN (SELECT U.Item FROM UF_FwkSplitText(@UserID) AS U) OR (ISNULL(@UserID, '') = '' AND T.LastUpdateUserID = @UpdateUserID));
DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND SerialNumber IN (SELECT R.SerialNumber FROM #Restore AS R);
INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, LastUpdateUserID, LastUpdateTime)
SELECT T.JimushoID, T.NaibuID, R.SerialNumber, T.DeleteKbn, T.KessanKbn, T.NaibuTorihikiKbn, T.InputSortNumber, T.DenpyoNumber, T.DenpyoDate, T.KariKamokuNaibuID, T.KariHojoNaibuID, T.KariBumonNaibuID, T.KariKingaku, T.KariHasseigaku, T.KariKariUkeShohizei, T.KariKariBaraiShohizei, T.KariInputKbn, T.KariZeiritsuKbn, T.KariKazeiKbn, T.KariSeikyuKbn, T.KashiKamokuNaibuID, T.KashiHojoNaibuID, T.KashiBumonNaibuID, T.KashiKingaku, T.KashiHasseigaku, T.KashiKariUkeShohizei, T.KashiKariBaraiShohizei, T.KashiInputKbn, T.KashiZeiritsuKbn, T.KashiKazeiKbn, T.KashiSeikyuKbn, T.Kingaku, T.Tekiyo, T.KakuninMarkNaibuID, T.InputStyleKbn, T.ModeKbn, T.TokureiName, T.IsZeigakuOverWrite, T.IsZeigakuDenpyoOmit, @UpdateUserID, GETDATE()
  FROM T_ZaiShiwakeDenpyoTemp AS T
  JOIN #Restore AS R ON R.DenpyoKanriNumber = T.DenpyoKanriNumber
 WHERE T.JimushoID = @JimushoID AND T.NaibuID = @NaibuID;
INSERT INTO M_ZaiHistory (JimushoID, NaibuID, SerialNumber, Renban, ActionKbn, UserID, TimeStampDate, ActionKinoKbn, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, LastUpdateUserID, LastUpdateTime)
SELECT H.JimushoID, H.NaibuID, R.SerialNumber,
       (SELECT ISNULL(MAX(M.Renban), 0) FROM M_ZaiHistory AS M WHERE M.JimushoID = @JimushoID AND M.NaibuID = @NaibuID AND M.SerialNumber = R.SerialNumber)
       + ROW_NUMBER() OVER (PARTITION BY R.SerialNumber ORDER BY H.RirekiKanriNumber),
       H.ActionKbn, H.UserID, H.TimeStampDate, H.ActionKinoKbn, H.DeleteKbn, H.KessanKbn, H.DenpyoNumber, H.DenpyoDate, H.KariKamokuNaibuID, H.KariHojoNaibuID, H.KariBumonNaibuID, H.KariKingaku, H.KariHasseigaku, H.KariKariUkeShohizei, H.KariKariBaraiShohizei, H.KariInputKbn, H.KariZeiritsuKbn, H.KariKazeiKbn, H.KariSeikyuKbn, H.KashiKamokuNaibuID, H.KashiHojoNaibuID, H.KashiBumonNaibuID, H.KashiKingaku, H.KashiHasseigaku, H.KashiKariUkeShohizei, H.KashiKariBaraiShohizei, H.KashiInputKbn, H.KashiZeiritsuKbn, H.KashiKazeiKbn, H.KashiSeikyuKbn, H.Kingaku, H.Tekiyo, H.TokureiName, H.IsZeigakuOverWrite, H.IsZeigakuDenpyoOmit, @UpdateUserID, GETDATE()
  FROM T_ZaiHistoryTemp AS H
  JOIN #Restore AS R ON R.DenpyoKanriNumber = H.DenpyoKanriNumber
 WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID;
DELETE FROM M_ZaiFusen WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID
   AND SerialNumber IN (SELECT R.SerialNumber FROM #Restore AS R JOIN T_ZaiFusenTemp AS F ON F.DenpyoKanriNumber = R.DenpyoKanriNumber AND F.JimushoID = @JimushoID AND F.NaibuID = @NaibuID);
INSERT INTO M_ZaiFusen (JimushoID, NaibuID, SerialNumber, FusenColorKbn, FusenText, FusenTitle, LastUpdateUserID, LastUpdateTime)
SELECT F.JimushoID, F.NaibuID, R.SerialNumber, CAST(F.FusenColorKbn AS nvarchar(2)), F.FusenText, F.FusenTitle, @UpdateUserID, GETDATE()
  FROM T_ZaiFusenTemp AS F
  JOIN #Restore AS R ON R.DenpyoKanriNumber = F.DenpyoKanriNumber
 WHERE F.JimushoID = @JimushoID AND F.NaibuID = @NaibuID AND ISNULL(F.DeleteKbn, 0) = 0;
DELETE FROM T_ZaiFusenTemp WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoKanriNumber IN (SELECT R.DenpyoKanriNumber FROM #Restore AS R);
DELETE FROM T_ZaiHistoryTemp WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoKanriNumber IN (SELECT R.DenpyoKanriNumber FROM #Restore AS R);
DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DenpyoKanriNumber IN (SELECT R.DenpyoKanriNumber FROM #Restore AS R);
UPDATE M_ZaiBasicInfo
   SET SaishuShoriTsukiToki = ISNULL((SELECT CASE WHEN T.KiKbn = 0 THEN 13 ELSE T.Tsuki END
                                        FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS T
                                       WHERE T.Tsukisu <> 13
                                         AND (SELECT MAX(CAST(D.DenpyoDate AS datetime)) FROM M_ZaiShiwakeDenpyo AS D
                                               WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0) BETWEEN T.KikanFrom AND T.KikanTo), 0),
       SaishuShoriTsukiYokuki = ISNULL((SELECT T.Tsuki
                                          FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS T
                                         WHERE T.KiKbn = 0
                                           AND (SELECT MAX(CAST(D.DenpyoDate AS datetime)) FROM M_ZaiShiwakeDenpyo AS D
                                                 WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0) BETWEEN T.KikanFrom AND T.KikanTo), 0)
 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID;
EXEC UP_ZaiFw2ZandakaCalc @JimushoID = @JimushoID, @NaibuID = @NaibuID, @TokiCalcStartTsukisu = 1, @TokiCalcEndTsukisu = 13,
     @YokukiCalcStartTsukisu = 1, @YokukiCalcEndTsukisu = 3, @TokiBumonStartTsukisu = 1, @YokukiBumonStartTsukisu = 1,
     @HojinKojinKbn = @HojinKojinKbn, @UpdateUserID = @UpdateUserID;
SELECT @JimushoID AS JimushoID, @NaibuID AS NaibuID, R.SerialNumber FROM #Restore AS R WHERE R.ListSerialNumber <> R.SerialNumber OR ISNULL(@UserID, '') <> '' ORDER BY R.SerialNumber;
DROP TABLE #Restore;
GO


-- UP_ZaiSpSetIkkatsuChikan: the bulk replacement of the journal for the live vouchers whose SerialNumber is in @SerialNumber
-- (a comma-separated list the screen chose). On each side that meets the given @Before values (account code, sub-account
-- code, department code, tax category and rate; an empty or NULL value meets every side), the given @After values replace
-- the account (sub-account then 0 unless one is given), sub-account, department, tax category and rate; the voucher's amount
-- (where it equals @BeforeKingaku, when given), its text (@BeforeTekiyo replaced by @AfterTekiyo wherever it stands, or
-- set to @AfterTekiyo), its day of the month (where it equals @BeforeHi, when given) and its settlement kind take their
-- @After values. @Mode 1 only shows the result: the vouchers as they would be, in the columns of C_ZaiTannitsuInfo (numbered
-- 1 to N in their order by TanitsuUIKanriID, by which the preview pages them, with the accounts' and sub-accounts' names); @Mode 0
-- also writes them (LastUpdateUserID @UpdateUserID), with the client's exemption IsMenzei (as UP_ZaiFw2DenpyoSearch gives it)
-- and ErrCode 0 that the preview (frmZaiSpIkkatsuChikanList) reads beside them (no voucher check is made here). @KiKbn, @FromTsuki, @ToTsuki, @BeforeTsuki, @AfterTsuki are taken
-- and not used: the screen has chosen the vouchers, and a move to another month is left to it.
CREATE PROCEDURE UP_ZaiSpSetIkkatsuChikan
    @JimushoID nvarchar(20),
    @NaibuID int,
    @KiKbn int,
    @FromTsuki int,
    @ToTsuki int,
    @BeforeTsuki nvarchar(400) = NULL,
    @BeforeHi nvarchar(400) = NULL,
    @BeforeKamokuCode nvarchar(400) = NULL,
    @BeforeHojoCode nvarchar(400) = NULL,
    @BeforeBumonCode nvarchar(400) = NULL,
    @BeforeKingaku nvarchar(400) = NULL,
    @BeforeTekiyo nvarchar(400) = NULL,
    @BeforeKazeikbn nvarchar(400) = NULL,
    @BeforeZeiritsukbn nvarchar(400) = NULL,
    @BeforeKessankbn nvarchar(400) = NULL,
    @AfterTsuki nvarchar(400) = NULL,
    @AfterHi nvarchar(400) = NULL,
    @AfterKamokuCode nvarchar(400) = NULL,
    @AfterHojoCode nvarchar(400) = NULL,
    @AfterBumonCode nvarchar(400) = NULL,
    @AfterKingaku nvarchar(400) = NULL,
    @AfterTekiyo nvarchar(400) = NULL,
    @AfterKazeikbn nvarchar(400) = NULL,
    @AfterZeiritsukbn nvarchar(400) = NULL,
    @AfterKessankbn nvarchar(400) = NULL,
    @SerialNumber nvarchar(max),
    @UpdateUserID nvarchar(20),
    @Mode int
AS
IF @Mode = 0
    UPDATE M_ZaiShiwakeDenpyo
       SET KariKamokuNaibuID = A.KariKamokuNaibuID,
       KariHojoNaibuID = A.KariHojoNaibuID,
       KariBumonNaibuID = A.KariBumonNaibuID,
       KariKazeiKbn = A.KariKazeiKbn,
       KariZeiritsuKbn = A.KariZeiritsuKbn,
       KashiKamokuNaibuID = A.KashiKamokuNaibuID,
       KashiHojoNaibuID = A.KashiHojoNaibuID,
       KashiBumonNaibuID = A.KashiBumonNaibuID,
       KashiKazeiKbn = A.KashiKazeiKbn,
       KashiZeiritsuKbn = A.KashiZeiritsuKbn,
       Kingaku = A.Kingaku,
       Tekiyo = A.Tekiyo,
       DenpyoDate = A.DenpyoDate,
       KessanKbn = A.KessanKbn,
           LastUpdateUserID = @UpdateUserID, LastUpdateTime = GETDATE()
      FROM (SELECT D.JimushoID,
               D.NaibuID,
               D.SerialNumber,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KariKamokuNaibuID END AS KariKamokuNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterHojoCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NH.HojoNaibuID FROM M_ZaiHojoKamoku AS NH WHERE NH.JimushoID = D.JimushoID AND NH.NaibuID = D.NaibuID AND NH.KamokuNaibuID = (CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KariKamokuNaibuID END) AND NH.HojoCode = CAST(@AfterHojoCode AS nvarchar(20))), 0) WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN 0 ELSE D.KariHojoNaibuID END AS KariHojoNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterBumonCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NB.BumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo AS NB WHERE NB.JimushoID = D.JimushoID AND NB.NaibuID = D.NaibuID AND NB.BumonCode = CAST(@AfterBumonCode AS nvarchar(20))), D.KariBumonNaibuID) ELSE D.KariBumonNaibuID END AS KariBumonNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKazeikbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterKazeikbn AS int) ELSE D.KariKazeiKbn END AS KariKazeiKbn,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterZeiritsukbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterZeiritsukbn AS nvarchar(2)) ELSE D.KariZeiritsuKbn END AS KariZeiritsuKbn,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KashiKamokuNaibuID END AS KashiKamokuNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterHojoCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NH.HojoNaibuID FROM M_ZaiHojoKamoku AS NH WHERE NH.JimushoID = D.JimushoID AND NH.NaibuID = D.NaibuID AND NH.KamokuNaibuID = (CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KashiKamokuNaibuID END) AND NH.HojoCode = CAST(@AfterHojoCode AS nvarchar(20))), 0) WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN 0 ELSE D.KashiHojoNaibuID END AS KashiHojoNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterBumonCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NB.BumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo AS NB WHERE NB.JimushoID = D.JimushoID AND NB.NaibuID = D.NaibuID AND NB.BumonCode = CAST(@AfterBumonCode AS nvarchar(20))), D.KashiBumonNaibuID) ELSE D.KashiBumonNaibuID END AS KashiBumonNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKazeikbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterKazeikbn AS int) ELSE D.KashiKazeiKbn END AS KashiKazeiKbn,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterZeiritsukbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterZeiritsukbn AS nvarchar(2)) ELSE D.KashiZeiritsuKbn END AS KashiZeiritsuKbn,
               CASE WHEN ISNULL(CAST(@AfterKingaku AS nvarchar(400)), '') <> '' AND (NOT (ISNULL(CAST(@BeforeKingaku AS nvarchar(400)), '') <> '') OR D.Kingaku = CAST(@BeforeKingaku AS decimal(15,0))) THEN CAST(@AfterKingaku AS decimal(15,0)) ELSE D.Kingaku END AS Kingaku,
               CASE WHEN ISNULL(CAST(@BeforeTekiyo AS nvarchar(400)), '') <> '' THEN REPLACE(ISNULL(D.Tekiyo, ''), CAST(@BeforeTekiyo AS nvarchar(400)), ISNULL(CAST(@AfterTekiyo AS nvarchar(400)), '')) WHEN ISNULL(CAST(@AfterTekiyo AS nvarchar(400)), '') <> '' THEN CAST(@AfterTekiyo AS nvarchar(400)) ELSE D.Tekiyo END AS Tekiyo,
               CASE WHEN ISNULL(CAST(@AfterHi AS nvarchar(400)), '') <> '' AND (NOT (ISNULL(CAST(@BeforeHi AS nvarchar(400)), '') <> '') OR DAY(D.DenpyoDate) = CAST(@BeforeHi AS int)) THEN DATEADD(day, CAST(@AfterHi AS int) - DAY(D.DenpyoDate), CAST(D.DenpyoDate AS datetime)) ELSE CAST(D.DenpyoDate AS datetime) END AS DenpyoDate,
               CASE WHEN ISNULL(CAST(@AfterKessankbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterKessankbn AS nvarchar(2)) ELSE D.KessanKbn END AS KessanKbn,
               D.DeleteKbn,
               D.NaibuTorihikiKbn,
               D.InputSortNumber,
               D.DenpyoNumber,
               D.KariKingaku,
               D.KariInputKbn,
               D.KariSeikyuKbn,
               D.KashiKingaku,
               D.KashiInputKbn,
               D.KashiSeikyuKbn,
               D.KakuninMarkNaibuID,
               D.InputStyleKbn,
               D.ModeKbn,
               D.TokureiName,
               D.IsZeigakuOverWrite,
               D.IsZeigakuDenpyoOmit
          FROM M_ZaiShiwakeDenpyo AS D
          LEFT JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = D.JimushoID AND KariK.NaibuID = D.NaibuID AND KariK.KamokuNaibuID = D.KariKamokuNaibuID
          LEFT JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = D.JimushoID AND KashiK.NaibuID = D.NaibuID AND KashiK.KamokuNaibuID = D.KashiKamokuNaibuID
          LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = D.JimushoID AND KariH.NaibuID = D.NaibuID AND KariH.KamokuNaibuID = D.KariKamokuNaibuID AND KariH.HojoNaibuID = D.KariHojoNaibuID
          LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = D.JimushoID AND KashiH.NaibuID = D.NaibuID AND KashiH.KamokuNaibuID = D.KashiKamokuNaibuID AND KashiH.HojoNaibuID = D.KashiHojoNaibuID
          LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KariB ON KariB.JimushoID = D.JimushoID AND KariB.NaibuID = D.NaibuID AND KariB.BumonNaibuID = D.KariBumonNaibuID
          LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KashiB ON KashiB.JimushoID = D.JimushoID AND KashiB.NaibuID = D.NaibuID AND KashiB.BumonNaibuID = D.KashiBumonNaibuID
         WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
           AND CAST(D.SerialNumber AS nvarchar(20)) IN (SELECT S.Item FROM UF_FwkSplitText(@SerialNumber) AS S)) AS A
     WHERE M_ZaiShiwakeDenpyo.JimushoID = A.JimushoID AND M_ZaiShiwakeDenpyo.NaibuID = A.NaibuID AND M_ZaiShiwakeDenpyo.SerialNumber = A.SerialNumber;
SELECT ROW_NUMBER() OVER (ORDER BY A.DenpyoDate, A.InputSortNumber, A.SerialNumber) AS TanitsuUIKanriID, A.JimushoID, A.NaibuID, A.SerialNumber, A.DeleteKbn, A.KessanKbn, A.NaibuTorihikiKbn, A.InputSortNumber, A.DenpyoNumber, A.DenpyoDate, YEAR(A.DenpyoDate) AS DenpyoYear, MONTH(A.DenpyoDate) AS DenpyoMonth, DAY(A.DenpyoDate) AS DenpyoDay, A.KariKamokuNaibuID, A.KariHojoNaibuID, A.KariBumonNaibuID, KariK.KamokuCode AS KariKamokuCode, KariH.HojoCode AS KariHojoCode, KariB.BumonCode AS KariBumonCode,
       KariK.KamokuName AS KariKamokuName, KariH.HojoName AS KariHojoName, KashiK.KamokuName AS KashiKamokuName, KashiH.HojoName AS KashiHojoName, A.KariKingaku, A.KariInputKbn, A.KariZeiritsuKbn, A.KariKazeiKbn, A.KariSeikyuKbn, A.KashiKamokuNaibuID, A.KashiHojoNaibuID, A.KashiBumonNaibuID, KashiK.KamokuCode AS KashiKamokuCode, KashiH.HojoCode AS KashiHojoCode, KashiB.BumonCode AS KashiBumonCode, A.KashiKingaku, A.KashiInputKbn, A.KashiZeiritsuKbn, A.KashiKazeiKbn, A.KashiSeikyuKbn, A.Kingaku, A.Tekiyo, A.KakuninMarkNaibuID, A.InputStyleKbn, A.ModeKbn, A.TokureiName, A.IsZeigakuOverWrite, A.IsZeigakuDenpyoOmit,
       CAST(CASE WHEN KI.KazeiKbn = '0' AND ISNULL(BI.MenzeiShohizeiCalcKbn, 0) = 0 THEN 1 ELSE 0 END AS bit) AS IsMenzei, 0 AS ErrCode
  FROM (SELECT D.JimushoID,
               D.NaibuID,
               D.SerialNumber,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KariKamokuNaibuID END AS KariKamokuNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterHojoCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NH.HojoNaibuID FROM M_ZaiHojoKamoku AS NH WHERE NH.JimushoID = D.JimushoID AND NH.NaibuID = D.NaibuID AND NH.KamokuNaibuID = (CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KariKamokuNaibuID END) AND NH.HojoCode = CAST(@AfterHojoCode AS nvarchar(20))), 0) WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN 0 ELSE D.KariHojoNaibuID END AS KariHojoNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterBumonCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NB.BumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo AS NB WHERE NB.JimushoID = D.JimushoID AND NB.NaibuID = D.NaibuID AND NB.BumonCode = CAST(@AfterBumonCode AS nvarchar(20))), D.KariBumonNaibuID) ELSE D.KariBumonNaibuID END AS KariBumonNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKazeikbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterKazeikbn AS int) ELSE D.KariKazeiKbn END AS KariKazeiKbn,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KariK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KariH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KariB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KariKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KariZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterZeiritsukbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterZeiritsukbn AS nvarchar(2)) ELSE D.KariZeiritsuKbn END AS KariZeiritsuKbn,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KashiKamokuNaibuID END AS KashiKamokuNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterHojoCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NH.HojoNaibuID FROM M_ZaiHojoKamoku AS NH WHERE NH.JimushoID = D.JimushoID AND NH.NaibuID = D.NaibuID AND NH.KamokuNaibuID = (CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN (SELECT NK.KamokuNaibuID FROM M_ZaiKanjoKamoku AS NK WHERE NK.JimushoID = D.JimushoID AND NK.NaibuID = D.NaibuID AND NK.KamokuCode = CAST(@AfterKamokuCode AS int)) ELSE D.KashiKamokuNaibuID END) AND NH.HojoCode = CAST(@AfterHojoCode AS nvarchar(20))), 0) WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKamokuCode AS nvarchar(400)), '') <> '' THEN 0 ELSE D.KashiHojoNaibuID END AS KashiHojoNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterBumonCode AS nvarchar(400)), '') <> '' THEN ISNULL((SELECT NB.BumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo AS NB WHERE NB.JimushoID = D.JimushoID AND NB.NaibuID = D.NaibuID AND NB.BumonCode = CAST(@AfterBumonCode AS nvarchar(20))), D.KashiBumonNaibuID) ELSE D.KashiBumonNaibuID END AS KashiBumonNaibuID,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterKazeikbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterKazeikbn AS int) ELSE D.KashiKazeiKbn END AS KashiKazeiKbn,
               CASE WHEN (NOT (ISNULL(CAST(@BeforeKamokuCode AS nvarchar(400)), '') <> '') OR KashiK.KamokuCode = CAST(@BeforeKamokuCode AS int)) AND (NOT (ISNULL(CAST(@BeforeHojoCode AS nvarchar(400)), '') <> '') OR KashiH.HojoCode = CAST(@BeforeHojoCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeBumonCode AS nvarchar(400)), '') <> '') OR KashiB.BumonCode = CAST(@BeforeBumonCode AS nvarchar(20))) AND (NOT (ISNULL(CAST(@BeforeKazeikbn AS nvarchar(400)), '') <> '') OR D.KashiKazeiKbn = CAST(@BeforeKazeikbn AS int)) AND (NOT (ISNULL(CAST(@BeforeZeiritsukbn AS nvarchar(400)), '') <> '') OR D.KashiZeiritsuKbn = CAST(@BeforeZeiritsukbn AS nvarchar(2))) AND ISNULL(CAST(@AfterZeiritsukbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterZeiritsukbn AS nvarchar(2)) ELSE D.KashiZeiritsuKbn END AS KashiZeiritsuKbn,
               CASE WHEN ISNULL(CAST(@AfterKingaku AS nvarchar(400)), '') <> '' AND (NOT (ISNULL(CAST(@BeforeKingaku AS nvarchar(400)), '') <> '') OR D.Kingaku = CAST(@BeforeKingaku AS decimal(15,0))) THEN CAST(@AfterKingaku AS decimal(15,0)) ELSE D.Kingaku END AS Kingaku,
               CASE WHEN ISNULL(CAST(@BeforeTekiyo AS nvarchar(400)), '') <> '' THEN REPLACE(ISNULL(D.Tekiyo, ''), CAST(@BeforeTekiyo AS nvarchar(400)), ISNULL(CAST(@AfterTekiyo AS nvarchar(400)), '')) WHEN ISNULL(CAST(@AfterTekiyo AS nvarchar(400)), '') <> '' THEN CAST(@AfterTekiyo AS nvarchar(400)) ELSE D.Tekiyo END AS Tekiyo,
               CASE WHEN ISNULL(CAST(@AfterHi AS nvarchar(400)), '') <> '' AND (NOT (ISNULL(CAST(@BeforeHi AS nvarchar(400)), '') <> '') OR DAY(D.DenpyoDate) = CAST(@BeforeHi AS int)) THEN DATEADD(day, CAST(@AfterHi AS int) - DAY(D.DenpyoDate), CAST(D.DenpyoDate AS datetime)) ELSE CAST(D.DenpyoDate AS datetime) END AS DenpyoDate,
               CASE WHEN ISNULL(CAST(@AfterKessankbn AS nvarchar(400)), '') <> '' THEN CAST(@AfterKessankbn AS nvarchar(2)) ELSE D.KessanKbn END AS KessanKbn,
               D.DeleteKbn,
               D.NaibuTorihikiKbn,
               D.InputSortNumber,
               D.DenpyoNumber,
               D.KariKingaku,
               D.KariInputKbn,
               D.KariSeikyuKbn,
               D.KashiKingaku,
               D.KashiInputKbn,
               D.KashiSeikyuKbn,
               D.KakuninMarkNaibuID,
               D.InputStyleKbn,
               D.ModeKbn,
               D.TokureiName,
               D.IsZeigakuOverWrite,
               D.IsZeigakuDenpyoOmit
          FROM M_ZaiShiwakeDenpyo AS D
          LEFT JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = D.JimushoID AND KariK.NaibuID = D.NaibuID AND KariK.KamokuNaibuID = D.KariKamokuNaibuID
          LEFT JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = D.JimushoID AND KashiK.NaibuID = D.NaibuID AND KashiK.KamokuNaibuID = D.KashiKamokuNaibuID
          LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = D.JimushoID AND KariH.NaibuID = D.NaibuID AND KariH.KamokuNaibuID = D.KariKamokuNaibuID AND KariH.HojoNaibuID = D.KariHojoNaibuID
          LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = D.JimushoID AND KashiH.NaibuID = D.NaibuID AND KashiH.KamokuNaibuID = D.KashiKamokuNaibuID AND KashiH.HojoNaibuID = D.KashiHojoNaibuID
          LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KariB ON KariB.JimushoID = D.JimushoID AND KariB.NaibuID = D.NaibuID AND KariB.BumonNaibuID = D.KariBumonNaibuID
          LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KashiB ON KashiB.JimushoID = D.JimushoID AND KashiB.NaibuID = D.NaibuID AND KashiB.BumonNaibuID = D.KashiBumonNaibuID
         WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
           AND CAST(D.SerialNumber AS nvarchar(20)) IN (SELECT S.Item FROM UF_FwkSplitText(@SerialNumber) AS S)) AS A
  LEFT JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = A.JimushoID AND KariK.NaibuID = A.NaibuID AND KariK.KamokuNaibuID = A.KariKamokuNaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = A.JimushoID AND KashiK.NaibuID = A.NaibuID AND KashiK.KamokuNaibuID = A.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = A.JimushoID AND KariH.NaibuID = A.NaibuID AND KariH.KamokuNaibuID = A.KariKamokuNaibuID AND KariH.HojoNaibuID = A.KariHojoNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = A.JimushoID AND KashiH.NaibuID = A.NaibuID AND KashiH.KamokuNaibuID = A.KashiKamokuNaibuID AND KashiH.HojoNaibuID = A.KashiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KariB ON KariB.JimushoID = A.JimushoID AND KariB.NaibuID = A.NaibuID AND KariB.BumonNaibuID = A.KariBumonNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KashiB ON KashiB.JimushoID = A.JimushoID AND KashiB.NaibuID = A.NaibuID AND KashiB.BumonNaibuID = A.KashiBumonNaibuID
  LEFT JOIN M_CmmKomonsakiInfo AS KI ON KI.JimushoID = A.JimushoID AND KI.NaibuID = A.NaibuID
  LEFT JOIN M_ZaiBasicInfo AS BI ON BI.JimushoID = A.JimushoID AND BI.NaibuID = A.NaibuID
 ORDER BY A.DenpyoDate, A.InputSortNumber, A.SerialNumber;
GO


-- UP_ZaiSpHonshitenMerge: merges the journals of the branch clients (@MergeNaibuID, a comma-separated list of NaibuIDs of the
-- office) into the client: each live voucher of a branch dated in the months @FromMonth-@ToMonth of the client's year @KiKbn
-- (calendar months, Tsuki, as the screen's month boxes hold them: the year's months of UF_ZaiFwGetTsukiInfo of the client
-- from the first one's Tsukisu to the second one's; month 13 the settlement vouchers) is added to the client's journal with the next
-- serial numbers, its accounts, sub-accounts and departments taken by code (KamokuCode, HojoCode, BumonCode) among the
-- client's own; a voucher with an account the client lacks is left out, and so are internal transactions
-- (NaibuTorihikiKbn 1) when @NaibuTorihikiKbn is 1. The voucher numbers are kept, or cleared to 0 when @IsDenpyoNoReset is
-- 1. When @ZenkiIzenZandakaKbn is 1 the branches' opening balances of the year (M_ZaiKamokuZandaka.KishuZandaka, KiKbn '1')
-- are added to the client's by account code. Written by @UserID.
CREATE PROCEDURE UP_ZaiSpHonshitenMerge
    @JimushoID nvarchar(20),
    @NaibuID int,
    @UserID nvarchar(20),
    @KiKbn int,
    @FromMonth int,
    @ToMonth int,
    @ZenkiIzenZandakaKbn bit,
    @NaibuTorihikiKbn bit,
    @MergeNaibuID nvarchar(max),
    @IsDenpyoNoReset bit
AS
INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DenpyoNumber, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID,
                                KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoDate, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, InputStyleKbn, ModeKbn, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, LastUpdateUserID, LastUpdateTime)
SELECT @JimushoID, @NaibuID,
       (SELECT ISNULL(MAX(X.SerialNumber), 0) FROM M_ZaiShiwakeDenpyo AS X WHERE X.JimushoID = @JimushoID AND X.NaibuID = @NaibuID)
         + ROW_NUMBER() OVER (ORDER BY CAST(D.DenpyoDate AS datetime), D.NaibuID, D.InputSortNumber, D.SerialNumber),
       CASE WHEN CAST(@IsDenpyoNoReset AS int) = 1 THEN 0 ELSE D.DenpyoNumber END,
       KariK.KamokuNaibuID, ISNULL(KariH.HojoNaibuID, 0), ISNULL(KariB.BumonNaibuID, 0),
       KashiK.KamokuNaibuID, ISNULL(KashiH.HojoNaibuID, 0), ISNULL(KashiB.BumonNaibuID, 0),
       D.DeleteKbn, D.KessanKbn, D.NaibuTorihikiKbn, D.InputSortNumber, D.DenpyoDate, D.KariKingaku, D.KariHasseigaku, D.KariKariUkeShohizei, D.KariKariBaraiShohizei, D.KariInputKbn, D.KariZeiritsuKbn, D.KariKazeiKbn, D.KariSeikyuKbn, D.KashiKingaku, D.KashiHasseigaku, D.KashiKariUkeShohizei, D.KashiKariBaraiShohizei, D.KashiInputKbn, D.KashiZeiritsuKbn, D.KashiKazeiKbn, D.KashiSeikyuKbn, D.Kingaku, D.Tekiyo, D.InputStyleKbn, D.ModeKbn, D.TokureiName, D.IsZeigakuOverWrite, D.IsZeigakuDenpyoOmit, @UserID, GETDATE()
  FROM M_ZaiShiwakeDenpyo AS D
  JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS TF ON TF.KiKbn = CAST(@KiKbn AS int) AND TF.Tsuki = @FromMonth
  JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS TT ON TT.KiKbn = CAST(@KiKbn AS int) AND TT.Tsuki = @ToMonth
  JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
    ON T.KiKbn = CAST(@KiKbn AS int) AND T.Tsukisu BETWEEN TF.Tsukisu AND TT.Tsukisu
   AND CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
   AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
  JOIN M_ZaiKanjoKamoku AS SKariK ON SKariK.JimushoID = D.JimushoID AND SKariK.NaibuID = D.NaibuID AND SKariK.KamokuNaibuID = D.KariKamokuNaibuID
  JOIN M_ZaiKanjoKamoku AS SKashiK ON SKashiK.JimushoID = D.JimushoID AND SKashiK.NaibuID = D.NaibuID AND SKashiK.KamokuNaibuID = D.KashiKamokuNaibuID
  JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = @JimushoID AND KariK.NaibuID = @NaibuID AND KariK.KamokuCode = SKariK.KamokuCode
  JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = @JimushoID AND KashiK.NaibuID = @NaibuID AND KashiK.KamokuCode = SKashiK.KamokuCode
  LEFT JOIN M_ZaiHojoKamoku AS SKariH ON SKariH.JimushoID = D.JimushoID AND SKariH.NaibuID = D.NaibuID AND SKariH.KamokuNaibuID = D.KariKamokuNaibuID AND SKariH.HojoNaibuID = D.KariHojoNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = @JimushoID AND KariH.NaibuID = @NaibuID AND KariH.KamokuNaibuID = KariK.KamokuNaibuID AND KariH.HojoCode = SKariH.HojoCode
  LEFT JOIN M_ZaiHojoKamoku AS SKashiH ON SKashiH.JimushoID = D.JimushoID AND SKashiH.NaibuID = D.NaibuID AND SKashiH.KamokuNaibuID = D.KashiKamokuNaibuID AND SKashiH.HojoNaibuID = D.KashiHojoNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = @JimushoID AND KashiH.NaibuID = @NaibuID AND KashiH.KamokuNaibuID = KashiK.KamokuNaibuID AND KashiH.HojoCode = SKashiH.HojoCode
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS SKariB ON SKariB.JimushoID = D.JimushoID AND SKariB.NaibuID = D.NaibuID AND SKariB.BumonNaibuID = D.KariBumonNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KariB ON KariB.JimushoID = @JimushoID AND KariB.NaibuID = @NaibuID AND KariB.BumonCode = SKariB.BumonCode
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS SKashiB ON SKashiB.JimushoID = D.JimushoID AND SKashiB.NaibuID = D.NaibuID AND SKashiB.BumonNaibuID = D.KashiBumonNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KashiB ON KashiB.JimushoID = @JimushoID AND KashiB.NaibuID = @NaibuID AND KashiB.BumonCode = SKashiB.BumonCode
 WHERE D.JimushoID = @JimushoID AND D.DeleteKbn = 0
   AND CAST(D.NaibuID AS nvarchar(20)) IN (SELECT S.Item FROM UF_FwkSplitText(@MergeNaibuID) AS S) AND D.NaibuID <> @NaibuID
   AND (CAST(@NaibuTorihikiKbn AS int) = 0 OR ISNULL(D.NaibuTorihikiKbn, 0) = 0);
IF @ZenkiIzenZandakaKbn = 1
    UPDATE M_ZaiKamokuZandaka
       SET KishuZandaka = ISNULL(KishuZandaka, 0)
                          + ISNULL((SELECT SUM(ISNULL(SZ.KishuZandaka, 0))
                                      FROM M_ZaiKamokuZandaka AS SZ
                                      JOIN M_ZaiKanjoKamoku AS SK ON SK.JimushoID = SZ.JimushoID AND SK.NaibuID = SZ.NaibuID AND SK.KamokuNaibuID = SZ.KamokuNaibuID
                                      JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuCode = SK.KamokuCode
                                     WHERE SZ.JimushoID = @JimushoID AND SZ.KiKbn = '1' AND K.KamokuNaibuID = M_ZaiKamokuZandaka.KamokuNaibuID
                                       AND CAST(SZ.NaibuID AS nvarchar(20)) IN (SELECT S.Item FROM UF_FwkSplitText(@MergeNaibuID) AS S) AND SZ.NaibuID <> @NaibuID), 0),
           LastUpdateUserID = @UserID, LastUpdateTime = GETDATE()
     WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KiKbn = '1';
GO


-- UP_ZaiFw2DenpyoSearch: the voucher search, in the columns of C_ZaiShiwakeSearchKekkaInfo (the voucher's columns, and the
-- codes and names of the accounts, sub-accounts, departments, tax categories (whether taxable, whether billing), input kinds
-- (M_ZaiKbnNameInfo 1) and rates of both sides, and the voucher's
-- year and month KiKbn/Tsukisu in the current year's months, 13 for a settlement voucher, whether the client is exempt from
-- the tax (IsMenzei, as V_ZaiShiwakeDenpyoOutput gives it; 028 ZaiShShohyoHozonchoOutputCreateLogic keeps the vouchers of
-- IsMenzei 0), and each side's two lines of tax words
-- (input kind and tax category; rate, as SetJoGedanShohizeiKbn words them by name), as 031 ZaiFw2DenpyoSearchLogic
-- sets them for its other searches; 084 ZaiSwCheckListOutputCreateLogic reads them). Conditions, each left
-- out when not given (0, -1, '' or NULL): the dates @DenpyoDateYear/Month/DayFrom-To (month 13, the settlement month, on the
-- dates of month 12); the debit and the credit account (and sub-account) code ranges, joined by @KariRonriKbn ('0' or, '1'
-- and) when both are given; settlement vouchers (@KessanShiwakeKbn '0' with, '1' without: KessanKbn '0', '2' only them:
-- KessanKbn '1' or '2'); the voucher number and amount ranges (a To not given: the From exactly); up to three words of the
-- text (escaped by the DAC for LIKE as [[], [%], [_]; @TekiyoRonriKbn '0' any, '1' all); the department code range on the
-- debit side (@BumonKariKashiKbn '1'), the credit side ('2'), both ('3') or either; the tax category range
-- (@KazeiKbnFrom-To, @KazeiMatchKbn '1' outside it) and the input kind, rate and billing codes (@...MatchKbn '1' other than
-- it), sides by their @...KariKashiKbn as for departments; the check mark; internal transactions (@NaibuTorihikiKbn '1'
-- without, '2' only them); deleted vouchers (@DeleteKbn '0' live, '1' both, '2' deleted), as 031 ZaiFw2DenpyoSearchLogic
-- words the same conditions for its count. Ordered by date and entry order (@SortNumberKbn '0') or by voucher number ('1').
-- With @IsZeinukiOmitSeparate (the prints: 084 振替伝票, 046 仕訳日記帳, 028 証憑保存帳) a voucher that keeps its outside tax
-- stands as V_ZaiShiwakeDenpyoOutput gives it, its tax a row of its own (IsZeinukiSeparation 1, as 031's department journal
-- reads that view); without it (the screens) the voucher as stored. ZeiritsuValidDate is the date the rates are taken at
-- (the voucher's date; 13-33 takes the latest of its vouchers for the tax settings).
-- The note, import, special-case and 30,000-yen conditions and the tax-included voucher switch @ZeiDenpyoKbn are taken and
-- not used (the vouchers here hold no note or tax-included amount).
CREATE PROCEDURE UP_ZaiFw2DenpyoSearch
    @JimushoID nvarchar(20), @NaibuID int, @IsZeinukiOmitSeparate bit, @ZeiDenpyoKbn bit, @SortNumberKbn nvarchar(2), @SearchJyokenKbn bit,
    @DenpyoDateYearFrom int, @DenpyoDateMonthFrom int, @DenpyoDateDayFrom int, @DenpyoDateYearTo int, @DenpyoDateMonthTo int, @DenpyoDateDayTo int,
    @KariKamokuCodeFrom int, @KariHojoCodeFrom nvarchar(20), @KariKamokuCodeTo int, @KariHojoCodeTo nvarchar(20), @KariRonriKbn nvarchar(2),
    @KashiKamokuCodeFrom int, @KashiHojoCodeFrom nvarchar(20), @KashiKamokuCodeTo int, @KashiHojoCodeTo nvarchar(20), @KessanShiwakeKbn nvarchar(2),
    @DenpyoNumberFrom int, @DenpyoNumberTo int, @KingakuFrom decimal(15,0), @KingakuTo decimal(15,0),
    @Tekiyo1 nvarchar(400), @Tekiyo2 nvarchar(400), @Tekiyo3 nvarchar(400), @TekiyoRonriKbn nvarchar(2),
    @BumonKariKashiKbn nvarchar(2), @BumonCodeFrom nvarchar(20), @BumonCodeTo nvarchar(20),
    @InputKariKashiKbn nvarchar(2), @InputMatchKbn nvarchar(2), @InputKbn nvarchar(2),
    @ZeiritsuKariKashiKbn nvarchar(2), @ZeiritsuMatchKbn nvarchar(2), @ZeiritsuKbn nvarchar(2),
    @KazeiKariKashiKbn nvarchar(2), @KazeiMatchKbn nvarchar(2), @KazeiKbnFrom int, @KazeiKbnTo int,
    @SeikyuKariKashiKbn nvarchar(2), @SeikyuMatchKbn nvarchar(2), @SeikyuKbn nvarchar(2), @ZeikomiSanmanKbn int, @ImportShiwake int,
    @KakuninMarkNaibuID int, @FusenColorKbn nvarchar(2), @FusenText nvarchar(100), @NaibuTorihikiKbn nvarchar(2), @DeleteKbn nvarchar(2),
    @TokureiName nvarchar(100) = NULL
AS
SELECT D.JimushoID, D.NaibuID, D.SerialNumber, D.DeleteKbn, D.KessanKbn, D.NaibuTorihikiKbn, D.InputSortNumber, D.DenpyoNumber, D.DenpyoDate, D.KariKamokuNaibuID, D.KariHojoNaibuID, D.KariBumonNaibuID, D.KariKingaku, D.KariHasseigaku, D.KariKariUkeShohizei, D.KariKariBaraiShohizei, D.KariInputKbn, D.KariZeiritsuKbn, D.KariKazeiKbn, D.KariSeikyuKbn, D.KashiKamokuNaibuID, D.KashiHojoNaibuID, D.KashiBumonNaibuID, D.KashiKingaku, D.KashiHasseigaku, D.KashiKariUkeShohizei, D.KashiKariBaraiShohizei, D.KashiInputKbn, D.KashiZeiritsuKbn, D.KashiKazeiKbn, D.KashiSeikyuKbn, D.Kingaku, D.Tekiyo, D.KakuninMarkNaibuID, D.InputStyleKbn, D.ModeKbn, D.RowVersion, D.LastUpdateUserID, D.LastUpdateTime, D.TokureiName, D.IsZeigakuOverWrite, D.IsZeigakuDenpyoOmit,
       KariK.KamokuCode AS KariKamokuCode,
       KariK.KamokuName AS KariKamokuName,
       KariK.HyojiName AS KariHyojiName,
       KariK.HojoShiyoKbn AS KariHojoShiyoKbn,
       KariH.HojoCode AS KariHojoCode,
       KariH.HojoName AS KariHojoName,
       KariH.HyojiName AS KariHojoHyojiName,
       KariB.BumonCode AS KariBumonCode,
       KariB.BumonName AS KariBumonName,
       KariC.HyojiName1 AS KariKazeiKbnName1,
       KariC.HyojiName2 AS KariKazeiKbnName2,
       KariC.HyojiName3 AS KariKazeiKbnName3,
       KariC.KazeiYukoKbn AS KariKazeiYukoKbn, KariC.SeikyuYukoKbn AS KariSeikyuYukoKbn,
       KariN.KbnNameItemName1 AS KariInputKbnName1, KariN.KbnNameItemName2 AS KariInputKbnName2, KariN.KbnNameItemName3 AS KariInputKbnName3,
       KariZ.Zeiritsu AS KariZeiritsu,
       KariZ.ZeiritsuName AS KariZeiritsuName,
       KashiK.KamokuCode AS KashiKamokuCode,
       KashiK.KamokuName AS KashiKamokuName,
       KashiK.HyojiName AS KashiHyojiName,
       KashiK.HojoShiyoKbn AS KashiHojoShiyoKbn,
       KashiH.HojoCode AS KashiHojoCode,
       KashiH.HojoName AS KashiHojoName,
       KashiH.HyojiName AS KashiHojoHyojiName,
       KashiB.BumonCode AS KashiBumonCode,
       KashiB.BumonName AS KashiBumonName,
       KashiC.HyojiName1 AS KashiKazeiKbnName1,
       KashiC.HyojiName2 AS KashiKazeiKbnName2,
       KashiC.HyojiName3 AS KashiKazeiKbnName3,
       KashiC.KazeiYukoKbn AS KashiKazeiYukoKbn, KashiC.SeikyuYukoKbn AS KashiSeikyuYukoKbn,
       KashiN.KbnNameItemName1 AS KashiInputKbnName1, KashiN.KbnNameItemName2 AS KashiInputKbnName2, KashiN.KbnNameItemName3 AS KashiInputKbnName3,
       KashiZ.Zeiritsu AS KashiZeiritsu,
       KashiZ.ZeiritsuName AS KashiZeiritsuName,
       CASE WHEN ISNULL(KariC.HyojiName2, '') IN ('', N'不', N'輸', N'ヒ', N'非') THEN ISNULL(KariC.HyojiName2, '') ELSE ISNULL(KariN.KbnNameItemName2, '') + ' ' + KariC.HyojiName2 END AS KariJodanInputKazeiKbnName,
       CASE WHEN KariZ.Zeiritsu <> 0 OR D.KariZeiritsuKbn = '9' THEN REPLACE(REPLACE(KariZ.ZeiritsuName, '0%', '%'), '.0%', '%') ELSE '' END AS KariGedanZeiritsuKbnName,
       CASE WHEN ISNULL(KashiC.HyojiName2, '') IN ('', N'不', N'輸', N'ヒ', N'非') THEN ISNULL(KashiC.HyojiName2, '') ELSE ISNULL(KashiN.KbnNameItemName2, '') + ' ' + KashiC.HyojiName2 END AS KashiJodanInputKazeiKbnName,
       CASE WHEN KashiZ.Zeiritsu <> 0 OR D.KashiZeiritsuKbn = '9' THEN REPLACE(REPLACE(KashiZ.ZeiritsuName, '0%', '%'), '.0%', '%') ELSE '' END AS KashiGedanZeiritsuKbnName,
       T.KiKbn AS KiKbn,
       T.Tsukisu AS Tsukisu,
       CAST(CASE WHEN KI.KazeiKbn = '0' AND ISNULL(BI.MenzeiShohizeiCalcKbn, 0) = 0 THEN 1 ELSE 0 END AS bit) AS IsMenzei,
       D.IsZeinukiSeparation, CAST(D.DenpyoDate AS datetime) AS ZeiritsuValidDate
  FROM (SELECT M.*, CAST(0 AS bit) AS IsZeinukiSeparation FROM M_ZaiShiwakeDenpyo AS M WHERE ISNULL(@IsZeinukiOmitSeparate, 0) = 0
        UNION ALL
        SELECT JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariHojoNaibuID, KariBumonNaibuID, KariKingaku, KariHasseigaku, KariKariUkeShohizei, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiBumonNaibuID, KashiKingaku, KashiHasseigaku, KashiKariUkeShohizei, KashiKariBaraiShohizei, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, KakuninMarkNaibuID, InputStyleKbn, ModeKbn, KariShohizeiSeikyuKbn, KashiShohizeiSeikyuKbn, RowVersion, LastUpdateUserID, LastUpdateTime, TokureiName, IsZeigakuOverWrite, IsZeigakuDenpyoOmit, IsZeinukiSeparation
          FROM V_ZaiShiwakeDenpyoOutput WHERE @IsZeinukiOmitSeparate = 1) AS D
  LEFT JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS T ON CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
        AND ((T.Tsukisu = 13 AND T.KiKbn = 1 AND D.KessanKbn = '2') OR (NOT (T.Tsukisu = 13 AND T.KiKbn = 1) AND ISNULL(D.KessanKbn, '0') <> '2'))
  LEFT JOIN M_CmmKomonsakiInfo AS KI ON KI.JimushoID = D.JimushoID AND KI.NaibuID = D.NaibuID
  LEFT JOIN M_ZaiBasicInfo AS BI ON BI.JimushoID = D.JimushoID AND BI.NaibuID = D.NaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = D.JimushoID AND KariK.NaibuID = D.NaibuID AND KariK.KamokuNaibuID = D.KariKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = D.JimushoID AND KariH.NaibuID = D.NaibuID AND KariH.KamokuNaibuID = D.KariKamokuNaibuID AND KariH.HojoNaibuID = D.KariHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KariB ON KariB.JimushoID = D.JimushoID AND KariB.NaibuID = D.NaibuID AND KariB.BumonNaibuID = D.KariBumonNaibuID
  LEFT JOIN M_ZaiKazeiKbn AS KariC ON KariC.JimushoID = D.JimushoID AND KariC.NaibuID = D.NaibuID AND KariC.KazeiKbn = D.KariKazeiKbn
  LEFT JOIN M_ZaiKbnNameInfo AS KariN ON KariN.JimushoID = D.JimushoID AND KariN.KbnNameID = 1 AND KariN.KbnNameItemID = D.KariInputKbn
  LEFT JOIN M_ZaiZeiritsu AS KariZ ON KariZ.JimushoID = D.JimushoID AND KariZ.ZeiritsuKbn = D.KariZeiritsuKbn AND CAST(D.DenpyoDate AS datetime) BETWEEN KariZ.ZeiritsuTekiyoKikanFrom AND KariZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = D.JimushoID AND KashiK.NaibuID = D.NaibuID AND KashiK.KamokuNaibuID = D.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = D.JimushoID AND KashiH.NaibuID = D.NaibuID AND KashiH.KamokuNaibuID = D.KashiKamokuNaibuID AND KashiH.HojoNaibuID = D.KashiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KashiB ON KashiB.JimushoID = D.JimushoID AND KashiB.NaibuID = D.NaibuID AND KashiB.BumonNaibuID = D.KashiBumonNaibuID
  LEFT JOIN M_ZaiKazeiKbn AS KashiC ON KashiC.JimushoID = D.JimushoID AND KashiC.NaibuID = D.NaibuID AND KashiC.KazeiKbn = D.KashiKazeiKbn
  LEFT JOIN M_ZaiKbnNameInfo AS KashiN ON KashiN.JimushoID = D.JimushoID AND KashiN.KbnNameID = 1 AND KashiN.KbnNameItemID = D.KashiInputKbn
  LEFT JOIN M_ZaiZeiritsu AS KashiZ ON KashiZ.JimushoID = D.JimushoID AND KashiZ.ZeiritsuKbn = D.KashiZeiritsuKbn AND CAST(D.DenpyoDate AS datetime) BETWEEN KashiZ.ZeiritsuTekiyoKikanFrom AND KashiZ.ZeiritsuTekiyoKikanTo
 WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID
   AND (ISNULL(@DeleteKbn, '') NOT IN ('0', '2') OR D.DeleteKbn = CASE @DeleteKbn WHEN '2' THEN 1 ELSE 0 END)
   AND (ISNULL(@DenpyoDateYearFrom, 0) = 0 OR CAST(D.DenpyoDate AS datetime) >= DATEADD(day, @DenpyoDateDayFrom - 1, DATEADD(month, CASE WHEN @DenpyoDateMonthFrom > 12 THEN 12 ELSE @DenpyoDateMonthFrom END - 1, DATEADD(year, @DenpyoDateYearFrom - 1900, CAST('1900-01-01' AS datetime)))))
   AND (ISNULL(@DenpyoDateYearTo, 0) = 0 OR CAST(D.DenpyoDate AS datetime) <= DATEADD(day, @DenpyoDateDayTo - 1, DATEADD(month, CASE WHEN @DenpyoDateMonthTo > 12 THEN 12 ELSE @DenpyoDateMonthTo END - 1, DATEADD(year, @DenpyoDateYearTo - 1900, CAST('1900-01-01' AS datetime)))))
   AND ((NOT (@KariKamokuCodeFrom > 0 OR @KariKamokuCodeTo > 0) AND NOT (@KashiKamokuCodeFrom > 0 OR @KashiKamokuCodeTo > 0)) OR ((@KariKamokuCodeFrom > 0 OR @KariKamokuCodeTo > 0) AND NOT (@KashiKamokuCodeFrom > 0 OR @KashiKamokuCodeTo > 0) AND ((@KariKamokuCodeFrom <= 0 OR KariK.KamokuCode > @KariKamokuCodeFrom OR (KariK.KamokuCode = @KariKamokuCodeFrom AND (ISNULL(@KariHojoCodeFrom, '') = '' OR KariH.HojoCode >= @KariHojoCodeFrom))) AND (@KariKamokuCodeTo <= 0 OR KariK.KamokuCode < @KariKamokuCodeTo OR (KariK.KamokuCode = @KariKamokuCodeTo AND (ISNULL(@KariHojoCodeTo, '') = '' OR KariH.HojoCode <= @KariHojoCodeTo))))) OR ((@KashiKamokuCodeFrom > 0 OR @KashiKamokuCodeTo > 0) AND NOT (@KariKamokuCodeFrom > 0 OR @KariKamokuCodeTo > 0) AND ((@KashiKamokuCodeFrom <= 0 OR KashiK.KamokuCode > @KashiKamokuCodeFrom OR (KashiK.KamokuCode = @KashiKamokuCodeFrom AND (ISNULL(@KashiHojoCodeFrom, '') = '' OR KashiH.HojoCode >= @KashiHojoCodeFrom))) AND (@KashiKamokuCodeTo <= 0 OR KashiK.KamokuCode < @KashiKamokuCodeTo OR (KashiK.KamokuCode = @KashiKamokuCodeTo AND (ISNULL(@KashiHojoCodeTo, '') = '' OR KashiH.HojoCode <= @KashiHojoCodeTo)))))
        OR ((@KariKamokuCodeFrom > 0 OR @KariKamokuCodeTo > 0) AND (@KashiKamokuCodeFrom > 0 OR @KashiKamokuCodeTo > 0) AND ((@KariRonriKbn = '1' AND ((@KariKamokuCodeFrom <= 0 OR KariK.KamokuCode > @KariKamokuCodeFrom OR (KariK.KamokuCode = @KariKamokuCodeFrom AND (ISNULL(@KariHojoCodeFrom, '') = '' OR KariH.HojoCode >= @KariHojoCodeFrom))) AND (@KariKamokuCodeTo <= 0 OR KariK.KamokuCode < @KariKamokuCodeTo OR (KariK.KamokuCode = @KariKamokuCodeTo AND (ISNULL(@KariHojoCodeTo, '') = '' OR KariH.HojoCode <= @KariHojoCodeTo)))) AND ((@KashiKamokuCodeFrom <= 0 OR KashiK.KamokuCode > @KashiKamokuCodeFrom OR (KashiK.KamokuCode = @KashiKamokuCodeFrom AND (ISNULL(@KashiHojoCodeFrom, '') = '' OR KashiH.HojoCode >= @KashiHojoCodeFrom))) AND (@KashiKamokuCodeTo <= 0 OR KashiK.KamokuCode < @KashiKamokuCodeTo OR (KashiK.KamokuCode = @KashiKamokuCodeTo AND (ISNULL(@KashiHojoCodeTo, '') = '' OR KashiH.HojoCode <= @KashiHojoCodeTo))))) OR (ISNULL(@KariRonriKbn, '0') <> '1' AND (((@KariKamokuCodeFrom <= 0 OR KariK.KamokuCode > @KariKamokuCodeFrom OR (KariK.KamokuCode = @KariKamokuCodeFrom AND (ISNULL(@KariHojoCodeFrom, '') = '' OR KariH.HojoCode >= @KariHojoCodeFrom))) AND (@KariKamokuCodeTo <= 0 OR KariK.KamokuCode < @KariKamokuCodeTo OR (KariK.KamokuCode = @KariKamokuCodeTo AND (ISNULL(@KariHojoCodeTo, '') = '' OR KariH.HojoCode <= @KariHojoCodeTo)))) OR ((@KashiKamokuCodeFrom <= 0 OR KashiK.KamokuCode > @KashiKamokuCodeFrom OR (KashiK.KamokuCode = @KashiKamokuCodeFrom AND (ISNULL(@KashiHojoCodeFrom, '') = '' OR KashiH.HojoCode >= @KashiHojoCodeFrom))) AND (@KashiKamokuCodeTo <= 0 OR KashiK.KamokuCode < @KashiKamokuCodeTo OR (KashiK.KamokuCode = @KashiKamokuCodeTo AND (ISNULL(@KashiHojoCodeTo, '') = '' OR KashiH.HojoCode <= @KashiHojoCodeTo)))))))))
   AND (ISNULL(@KessanShiwakeKbn, '0') = '0' OR (@KessanShiwakeKbn = '1' AND ISNULL(D.KessanKbn, '0') = '0') OR (@KessanShiwakeKbn = '2' AND D.KessanKbn IN ('1', '2')))
   AND (ISNULL(@DenpyoNumberFrom, 0) = 0 OR D.DenpyoNumber BETWEEN @DenpyoNumberFrom AND CASE WHEN ISNULL(@DenpyoNumberTo, 0) = 0 THEN @DenpyoNumberFrom ELSE @DenpyoNumberTo END)
   AND (@KingakuFrom IS NULL OR D.Kingaku BETWEEN @KingakuFrom AND ISNULL(@KingakuTo, @KingakuFrom))
   AND ((NOT ISNULL(@Tekiyo1, '') <> '' AND NOT ISNULL(@Tekiyo2, '') <> '' AND NOT ISNULL(@Tekiyo3, '') <> '')
        OR (@TekiyoRonriKbn = '1' AND (NOT ISNULL(@Tekiyo1, '') <> '' OR CHARINDEX(REPLACE(REPLACE(REPLACE(@Tekiyo1, '[[]', '['), '[%]', '%'), '[_]', '_'), ISNULL(D.Tekiyo, '')) > 0) AND (NOT ISNULL(@Tekiyo2, '') <> '' OR CHARINDEX(REPLACE(REPLACE(REPLACE(@Tekiyo2, '[[]', '['), '[%]', '%'), '[_]', '_'), ISNULL(D.Tekiyo, '')) > 0) AND (NOT ISNULL(@Tekiyo3, '') <> '' OR CHARINDEX(REPLACE(REPLACE(REPLACE(@Tekiyo3, '[[]', '['), '[%]', '%'), '[_]', '_'), ISNULL(D.Tekiyo, '')) > 0))
        OR (ISNULL(@TekiyoRonriKbn, '0') <> '1' AND ((ISNULL(@Tekiyo1, '') <> '' AND CHARINDEX(REPLACE(REPLACE(REPLACE(@Tekiyo1, '[[]', '['), '[%]', '%'), '[_]', '_'), ISNULL(D.Tekiyo, '')) > 0) OR (ISNULL(@Tekiyo2, '') <> '' AND CHARINDEX(REPLACE(REPLACE(REPLACE(@Tekiyo2, '[[]', '['), '[%]', '%'), '[_]', '_'), ISNULL(D.Tekiyo, '')) > 0) OR (ISNULL(@Tekiyo3, '') <> '' AND CHARINDEX(REPLACE(REPLACE(REPLACE(@Tekiyo3, '[[]', '['), '[%]', '%'), '[_]', '_'), ISNULL(D.Tekiyo, '')) > 0))))
   AND ((ISNULL(@BumonCodeFrom, '') = '' AND ISNULL(@BumonCodeTo, '') = '')
        OR (@BumonKariKashiKbn = '1' AND ((ISNULL(@BumonCodeFrom, '') = '' OR KariB.BumonCode >= @BumonCodeFrom) AND (ISNULL(@BumonCodeTo, '') = '' OR KariB.BumonCode <= @BumonCodeTo) AND KariB.BumonNaibuID IS NOT NULL)) OR (@BumonKariKashiKbn = '2' AND ((ISNULL(@BumonCodeFrom, '') = '' OR KashiB.BumonCode >= @BumonCodeFrom) AND (ISNULL(@BumonCodeTo, '') = '' OR KashiB.BumonCode <= @BumonCodeTo) AND KashiB.BumonNaibuID IS NOT NULL))
        OR (ISNULL(@BumonKariKashiKbn, '0') NOT IN ('1', '2', '3') AND (((ISNULL(@BumonCodeFrom, '') = '' OR KariB.BumonCode >= @BumonCodeFrom) AND (ISNULL(@BumonCodeTo, '') = '' OR KariB.BumonCode <= @BumonCodeTo) AND KariB.BumonNaibuID IS NOT NULL) OR ((ISNULL(@BumonCodeFrom, '') = '' OR KashiB.BumonCode >= @BumonCodeFrom) AND (ISNULL(@BumonCodeTo, '') = '' OR KashiB.BumonCode <= @BumonCodeTo) AND KashiB.BumonNaibuID IS NOT NULL)))
        OR (@BumonKariKashiKbn = '3' AND ((ISNULL(@BumonCodeFrom, '') = '' OR KariB.BumonCode >= @BumonCodeFrom) AND (ISNULL(@BumonCodeTo, '') = '' OR KariB.BumonCode <= @BumonCodeTo) AND KariB.BumonNaibuID IS NOT NULL) AND ((ISNULL(@BumonCodeFrom, '') = '' OR KashiB.BumonCode >= @BumonCodeFrom) AND (ISNULL(@BumonCodeTo, '') = '' OR KashiB.BumonCode <= @BumonCodeTo) AND KashiB.BumonNaibuID IS NOT NULL)))
   AND ((@KazeiKbnFrom < 0 AND @KazeiKbnTo < 0)
        OR (@KazeiKariKashiKbn = '1' AND (CASE WHEN D.KariKazeiKbn BETWEEN CASE WHEN @KazeiKbnFrom < 0 THEN 0 ELSE @KazeiKbnFrom END AND CASE WHEN @KazeiKbnTo < 0 THEN 999 ELSE @KazeiKbnTo END THEN '0' ELSE '1' END = CASE WHEN @KazeiMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@KazeiKariKashiKbn = '2' AND (CASE WHEN D.KashiKazeiKbn BETWEEN CASE WHEN @KazeiKbnFrom < 0 THEN 0 ELSE @KazeiKbnFrom END AND CASE WHEN @KazeiKbnTo < 0 THEN 999 ELSE @KazeiKbnTo END THEN '0' ELSE '1' END = CASE WHEN @KazeiMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@KazeiKariKashiKbn = '3' AND (CASE WHEN D.KariKazeiKbn BETWEEN CASE WHEN @KazeiKbnFrom < 0 THEN 0 ELSE @KazeiKbnFrom END AND CASE WHEN @KazeiKbnTo < 0 THEN 999 ELSE @KazeiKbnTo END THEN '0' ELSE '1' END = CASE WHEN @KazeiMatchKbn = '1' THEN '1' ELSE '0' END) AND (CASE WHEN D.KashiKazeiKbn BETWEEN CASE WHEN @KazeiKbnFrom < 0 THEN 0 ELSE @KazeiKbnFrom END AND CASE WHEN @KazeiKbnTo < 0 THEN 999 ELSE @KazeiKbnTo END THEN '0' ELSE '1' END = CASE WHEN @KazeiMatchKbn = '1' THEN '1' ELSE '0' END))
        OR (ISNULL(@KazeiKariKashiKbn, '0') NOT IN ('1', '2', '3') AND (((CASE WHEN D.KariKazeiKbn BETWEEN CASE WHEN @KazeiKbnFrom < 0 THEN 0 ELSE @KazeiKbnFrom END AND CASE WHEN @KazeiKbnTo < 0 THEN 999 ELSE @KazeiKbnTo END THEN '0' ELSE '1' END = CASE WHEN @KazeiMatchKbn = '1' THEN '1' ELSE '0' END)) OR ((CASE WHEN D.KashiKazeiKbn BETWEEN CASE WHEN @KazeiKbnFrom < 0 THEN 0 ELSE @KazeiKbnFrom END AND CASE WHEN @KazeiKbnTo < 0 THEN 999 ELSE @KazeiKbnTo END THEN '0' ELSE '1' END = CASE WHEN @KazeiMatchKbn = '1' THEN '1' ELSE '0' END)))))
   AND (ISNULL(@InputKbn, '') = ''
        OR (@InputKariKashiKbn = '1' AND (CASE WHEN ISNULL(D.KariInputKbn, '') = @InputKbn THEN '0' ELSE '1' END = CASE WHEN @InputMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@InputKariKashiKbn = '2' AND (CASE WHEN ISNULL(D.KashiInputKbn, '') = @InputKbn THEN '0' ELSE '1' END = CASE WHEN @InputMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@InputKariKashiKbn = '3' AND (CASE WHEN ISNULL(D.KariInputKbn, '') = @InputKbn THEN '0' ELSE '1' END = CASE WHEN @InputMatchKbn = '1' THEN '1' ELSE '0' END) AND (CASE WHEN ISNULL(D.KashiInputKbn, '') = @InputKbn THEN '0' ELSE '1' END = CASE WHEN @InputMatchKbn = '1' THEN '1' ELSE '0' END))
        OR (ISNULL(@InputKariKashiKbn, '0') NOT IN ('1', '2', '3') AND (((CASE WHEN ISNULL(D.KariInputKbn, '') = @InputKbn THEN '0' ELSE '1' END = CASE WHEN @InputMatchKbn = '1' THEN '1' ELSE '0' END)) OR ((CASE WHEN ISNULL(D.KashiInputKbn, '') = @InputKbn THEN '0' ELSE '1' END = CASE WHEN @InputMatchKbn = '1' THEN '1' ELSE '0' END)))))
   AND (ISNULL(@ZeiritsuKbn, '') = ''
        OR (@ZeiritsuKariKashiKbn = '1' AND (CASE WHEN ISNULL(D.KariZeiritsuKbn, '') = @ZeiritsuKbn THEN '0' ELSE '1' END = CASE WHEN @ZeiritsuMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@ZeiritsuKariKashiKbn = '2' AND (CASE WHEN ISNULL(D.KashiZeiritsuKbn, '') = @ZeiritsuKbn THEN '0' ELSE '1' END = CASE WHEN @ZeiritsuMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@ZeiritsuKariKashiKbn = '3' AND (CASE WHEN ISNULL(D.KariZeiritsuKbn, '') = @ZeiritsuKbn THEN '0' ELSE '1' END = CASE WHEN @ZeiritsuMatchKbn = '1' THEN '1' ELSE '0' END) AND (CASE WHEN ISNULL(D.KashiZeiritsuKbn, '') = @ZeiritsuKbn THEN '0' ELSE '1' END = CASE WHEN @ZeiritsuMatchKbn = '1' THEN '1' ELSE '0' END))
        OR (ISNULL(@ZeiritsuKariKashiKbn, '0') NOT IN ('1', '2', '3') AND (((CASE WHEN ISNULL(D.KariZeiritsuKbn, '') = @ZeiritsuKbn THEN '0' ELSE '1' END = CASE WHEN @ZeiritsuMatchKbn = '1' THEN '1' ELSE '0' END)) OR ((CASE WHEN ISNULL(D.KashiZeiritsuKbn, '') = @ZeiritsuKbn THEN '0' ELSE '1' END = CASE WHEN @ZeiritsuMatchKbn = '1' THEN '1' ELSE '0' END)))))
   AND (ISNULL(@SeikyuKbn, '') = ''
        OR (@SeikyuKariKashiKbn = '1' AND (CASE WHEN ISNULL(D.KariSeikyuKbn, '') = @SeikyuKbn THEN '0' ELSE '1' END = CASE WHEN @SeikyuMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@SeikyuKariKashiKbn = '2' AND (CASE WHEN ISNULL(D.KashiSeikyuKbn, '') = @SeikyuKbn THEN '0' ELSE '1' END = CASE WHEN @SeikyuMatchKbn = '1' THEN '1' ELSE '0' END)) OR (@SeikyuKariKashiKbn = '3' AND (CASE WHEN ISNULL(D.KariSeikyuKbn, '') = @SeikyuKbn THEN '0' ELSE '1' END = CASE WHEN @SeikyuMatchKbn = '1' THEN '1' ELSE '0' END) AND (CASE WHEN ISNULL(D.KashiSeikyuKbn, '') = @SeikyuKbn THEN '0' ELSE '1' END = CASE WHEN @SeikyuMatchKbn = '1' THEN '1' ELSE '0' END))
        OR (ISNULL(@SeikyuKariKashiKbn, '0') NOT IN ('1', '2', '3') AND (((CASE WHEN ISNULL(D.KariSeikyuKbn, '') = @SeikyuKbn THEN '0' ELSE '1' END = CASE WHEN @SeikyuMatchKbn = '1' THEN '1' ELSE '0' END)) OR ((CASE WHEN ISNULL(D.KashiSeikyuKbn, '') = @SeikyuKbn THEN '0' ELSE '1' END = CASE WHEN @SeikyuMatchKbn = '1' THEN '1' ELSE '0' END)))))
   AND (ISNULL(@KakuninMarkNaibuID, 0) <= 0 OR D.KakuninMarkNaibuID = @KakuninMarkNaibuID)
   AND (ISNULL(@NaibuTorihikiKbn, '') NOT IN ('1', '2') OR ISNULL(D.NaibuTorihikiKbn, 0) = CASE @NaibuTorihikiKbn WHEN '2' THEN 1 ELSE 0 END)
 ORDER BY CASE WHEN @SortNumberKbn = '1' THEN D.DenpyoNumber ELSE 0 END, CAST(D.DenpyoDate AS datetime), D.InputSortNumber, D.SerialNumber, D.IsZeinukiSeparation
GO


-- UP_ZaiGtGetMotochoData: the ledger of the months @FromTsuki-@ToTsuki of the year @KiKbn (calendar months, as the
-- ledger screens pass their month boxes and ZaiGtMotochoLogic reads them: Tsuki of UF_ZaiFwGetTsukiInfo, whose month counts
-- the rows carry; month 13
-- the settlement vouchers, left out when @KessanShiwakeKbn is 1), in the columns of C_ZaiMotochoResult, per account
-- (@syoriKbn 1), account and sub-account (2), or department and account (3; 4 also per month): for each group a balance
-- row for @FromTsuki and for each later month that has its rows, as ZaiGtMotochoLogic starts each month's running balance
-- from its month's balance row (Syubetsu 1: the opening balance of the year - M_ZaiKamokuZandaka.KishuZandaka for accounts, M_ZaiHojoZandaka for
-- sub-accounts, 0 for departments - with the change of the months before that month, on the debit side for a debit
-- account, the credit side for a credit account; dated the first day of its month and with an empty MotoMMDD, as
-- ZaiGtMotochoLogic dates the carry-forward rows it makes itself), then one row per voucher side standing on it (Syubetsu 10: the own side
-- Ji..., the other side Aite..., the amount and the side's tax in MotoKari/Kashi...Kingaku by the own side,
-- JiKariKashiFlg '0' debit, '1' credit; JiZeiritsu the M_ZaiZeiritsu rate of its JiZeiritsuKbn on its date, as
-- ZaiFwShohizeiKbnLogic.GetZeiritsu gives it), in date and entry order (MotochoSortKey), and after each month's rows its month
-- total (Syubetsu 20: the month's debits and credits, dated the month's last day, Tekiyo " n 月 計" as ZaiGtMotochoLogic
-- words the month totals it makes itself; ZaiGtMotochoLogic.PageControl gives a row its running balance when a row
-- follows it). Accounts: all (@OutPutKamoku 0), the
-- code range @JiKamokuCodeFrom-To with the sub-account codes at its ends (1), or the listed @JiShiteiKamoku/Hojo (2);
-- departments within @JiBumonCodeFrom-To when given (per department, 3 and 4, only the sides that name a department of the
-- client: 060 frmZaiBmMotochoOutput builds a page per department); per sub-account (2) only the accounts that use
-- sub-accounts (HojoShiyoKbn), as the sub-ledger's totals list them (046 ZaiGtMotochoLogic.5.vb) and the cash book takes
-- this list only for such accounts (ZaiGtSuitochoOutputCreateLogic). Zandaka is left to the caller; the colour, total-transfer and
-- @outputKbn switches are taken and not used.
-- A voucher that keeps its outside tax (IsZeigakuDenpyoOmit, a side of InputKbn 1, none of 2) stands as 046
-- ZaiGtMotochoLogic.CreateTannitsuToMotocho(.6.vb) / CreateTannitsuToMotochoZeigakuShiwake(.7.vb) make its rows: the side of
-- InputKbn 0 its Kingaku and the other side's tax, a side of InputKbn 1 its Hasseigaku, and that side's tax a row of its
-- own on the 仮受/仮払消費税 account (as UF_ZaiFwGetShiwakeTsukiMeisai takes it), its counterpart the other side.
CREATE PROCEDURE UP_ZaiGtGetMotochoData
    @JimushoID nvarchar(20),
    @NaibuID int,
    @FromTsuki int,
    @ToTsuki int,
    @syoriKbn int,
    @outputKbn int,
    @KessanShiwakeKbn int,
    @KiKbn int,
    @JiKamokuCodeFrom int,
    @JiKamokuCodeTo int,
    @JiHojoCodeFrom nvarchar(20),
    @JiHojoCodeTo nvarchar(20),
    @JiBumonCodeFrom nvarchar(20),
    @JiBumonCodeTo nvarchar(20),
    @OutPutKamoku int,
    @JiShiteiKamoku01 int = 0,
    @JiShiteiHojo01 nvarchar(20) = '',
    @JiShiteiKamoku02 int = 0,
    @JiShiteiHojo02 nvarchar(20) = '',
    @JiShiteiKamoku03 int = 0,
    @JiShiteiHojo03 nvarchar(20) = '',
    @JiShiteiKamoku04 int = 0,
    @JiShiteiHojo04 nvarchar(20) = '',
    @JiShiteiKamoku05 int = 0,
    @JiShiteiHojo05 nvarchar(20) = '',
    @JiShiteiKamoku06 int = 0,
    @JiShiteiHojo06 nvarchar(20) = '',
    @JiShiteiKamoku07 int = 0,
    @JiShiteiHojo07 nvarchar(20) = '',
    @JiShiteiKamoku08 int = 0,
    @JiShiteiHojo08 nvarchar(20) = '',
    @JiShiteiKamoku09 int = 0,
    @JiShiteiHojo09 nvarchar(20) = '',
    @JiShiteiKamoku10 int = 0,
    @JiShiteiHojo10 nvarchar(20) = '',
    @ColorInputKbn nvarchar(2) = NULL,
    @ColorZeiritsuKbn nvarchar(2) = NULL,
    @ColorKazeiKbnFrom int = NULL,
    @ColorKazeiKbnTo int = NULL,
    @ColorSeikyuKbn nvarchar(2) = NULL,
    @DisableGokeiTenki bit = 0
AS
WITH Span (FromTsukisu, ToTsukisu) AS (
    SELECT ISNULL(MIN(CASE WHEN T.Tsuki = @FromTsuki THEN T.Tsukisu END), 0), ISNULL(MIN(CASE WHEN T.Tsuki = @ToTsuki THEN T.Tsukisu END), 0)
      FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
     WHERE T.KiKbn = CAST(@KiKbn AS int)
),
Tsuki (Tsukisu, KikanFrom, KikanTo) AS (
    SELECT T.Tsukisu, T.KikanFrom, T.KikanTo
      FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, @KiKbn) AS T
     CROSS JOIN Span AS P
     WHERE T.KiKbn = CAST(@KiKbn AS int) AND T.Tsukisu <= P.ToTsukisu
),
Side (SerialNumber, Tsukisu, DenpyoDate, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoNumber, Tekiyo, KakuninMarkNaibuID, InputStyleKbn,
      ModeKbn, TokureiName, Flg, JiKamokuNaibuID, JiHojoNaibuID, JiBumonNaibuID, JiInputKbn, JiZeiritsuKbn, JiKazeiKbn, JiSeikyuKbn, JiZeigaku,
      AiteKamokuNaibuID, AiteHojoNaibuID, AiteBumonNaibuID, AiteInputKbn, AiteZeiritsuKbn, AiteKazeiKbn, AiteSeikyuKbn, Kingaku) AS (
    SELECT D.SerialNumber, T.Tsukisu, CAST(D.DenpyoDate AS datetime), D.KessanKbn, D.NaibuTorihikiKbn, D.InputSortNumber, D.DenpyoNumber, D.Tekiyo,
           D.KakuninMarkNaibuID, D.InputStyleKbn, D.ModeKbn, D.TokureiName, '0',
           D.KariKamokuNaibuID, ISNULL(D.KariHojoNaibuID, 0), ISNULL(D.KariBumonNaibuID, 0), D.KariInputKbn, D.KariZeiritsuKbn, D.KariKazeiKbn, D.KariSeikyuKbn,
           ISNULL(D.KariKariUkeShohizei, 0) + ISNULL(D.KariKariBaraiShohizei, 0),
           D.KashiKamokuNaibuID, ISNULL(D.KashiHojoNaibuID, 0), ISNULL(D.KashiBumonNaibuID, 0), D.KashiInputKbn, D.KashiZeiritsuKbn, D.KashiKazeiKbn, D.KashiSeikyuKbn,
           CASE WHEN D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2'
                THEN CASE WHEN D.KariInputKbn = '1' THEN ISNULL(D.KariHasseigaku, 0) ELSE ISNULL(D.Kingaku, 0) END + CASE WHEN D.KariInputKbn = '0' THEN ISNULL(D.KashiKariUkeShohizei, 0) + ISNULL(D.KashiKariBaraiShohizei, 0) ELSE 0 END
                ELSE ISNULL(D.Kingaku, 0) END
      FROM M_ZaiShiwakeDenpyo AS D
      JOIN Tsuki AS T ON CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                     AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND (@KessanShiwakeKbn <> 1 OR ISNULL(D.KessanKbn, '0') <> '2')
    UNION ALL
    SELECT D.SerialNumber, T.Tsukisu, CAST(D.DenpyoDate AS datetime), D.KessanKbn, D.NaibuTorihikiKbn, D.InputSortNumber, D.DenpyoNumber, D.Tekiyo,
           D.KakuninMarkNaibuID, D.InputStyleKbn, D.ModeKbn, D.TokureiName, '1',
           D.KashiKamokuNaibuID, ISNULL(D.KashiHojoNaibuID, 0), ISNULL(D.KashiBumonNaibuID, 0), D.KashiInputKbn, D.KashiZeiritsuKbn, D.KashiKazeiKbn, D.KashiSeikyuKbn,
           ISNULL(D.KashiKariUkeShohizei, 0) + ISNULL(D.KashiKariBaraiShohizei, 0),
           D.KariKamokuNaibuID, ISNULL(D.KariHojoNaibuID, 0), ISNULL(D.KariBumonNaibuID, 0), D.KariInputKbn, D.KariZeiritsuKbn, D.KariKazeiKbn, D.KariSeikyuKbn,
           CASE WHEN D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2'
                THEN CASE WHEN D.KashiInputKbn = '1' THEN ISNULL(D.KashiHasseigaku, 0) ELSE ISNULL(D.Kingaku, 0) END + CASE WHEN D.KashiInputKbn = '0' THEN ISNULL(D.KariKariUkeShohizei, 0) + ISNULL(D.KariKariBaraiShohizei, 0) ELSE 0 END
                ELSE ISNULL(D.Kingaku, 0) END
      FROM M_ZaiShiwakeDenpyo AS D
      JOIN Tsuki AS T ON CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                     AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND (@KessanShiwakeKbn <> 1 OR ISNULL(D.KessanKbn, '0') <> '2')
    UNION ALL
    SELECT D.SerialNumber, T.Tsukisu, CAST(D.DenpyoDate AS datetime), D.KessanKbn, D.NaibuTorihikiKbn, D.InputSortNumber, D.DenpyoNumber, D.Tekiyo,
           D.KakuninMarkNaibuID, D.InputStyleKbn, D.ModeKbn, D.TokureiName, '0',
           (SELECT TOP 1 K.KamokuNaibuID FROM M_ZaiYosoShikibetsu AS Y
              JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Y.JimushoID AND K.NaibuID = @NaibuID AND K.YosoKbn LIKE Y.YosoKbn + '%'
             WHERE Y.JimushoID = @JimushoID AND Y.KamokuKbn = '0' AND Y.YosoShikibetsuID = CASE WHEN ISNULL(D.KariKariUkeShohizei, 0) <> 0 THEN 'KariukeShohizei' ELSE 'KaribaraiShohizei' END
             ORDER BY Y.YosoKbn, K.KamokuCodeChar),
           0, ISNULL(D.KariBumonNaibuID, 0), '0', D.KariZeiritsuKbn, D.KariKazeiKbn, D.KariSeikyuKbn, 0,
           D.KashiKamokuNaibuID, ISNULL(D.KashiHojoNaibuID, 0), ISNULL(D.KashiBumonNaibuID, 0), D.KashiInputKbn, D.KashiZeiritsuKbn, D.KashiKazeiKbn, D.KashiSeikyuKbn,
           ISNULL(D.KariKariUkeShohizei, 0) + ISNULL(D.KariKariBaraiShohizei, 0)
      FROM M_ZaiShiwakeDenpyo AS D
      JOIN Tsuki AS T ON CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                     AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND (@KessanShiwakeKbn <> 1 OR ISNULL(D.KessanKbn, '0') <> '2')
       AND D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2' AND D.KariInputKbn = '1' AND ISNULL(D.KariKariUkeShohizei, 0) + ISNULL(D.KariKariBaraiShohizei, 0) <> 0
    UNION ALL
    SELECT D.SerialNumber, T.Tsukisu, CAST(D.DenpyoDate AS datetime), D.KessanKbn, D.NaibuTorihikiKbn, D.InputSortNumber, D.DenpyoNumber, D.Tekiyo,
           D.KakuninMarkNaibuID, D.InputStyleKbn, D.ModeKbn, D.TokureiName, '1',
           (SELECT TOP 1 K.KamokuNaibuID FROM M_ZaiYosoShikibetsu AS Y
              JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Y.JimushoID AND K.NaibuID = @NaibuID AND K.YosoKbn LIKE Y.YosoKbn + '%'
             WHERE Y.JimushoID = @JimushoID AND Y.KamokuKbn = '0' AND Y.YosoShikibetsuID = CASE WHEN ISNULL(D.KashiKariUkeShohizei, 0) <> 0 THEN 'KariukeShohizei' ELSE 'KaribaraiShohizei' END
             ORDER BY Y.YosoKbn, K.KamokuCodeChar),
           0, ISNULL(D.KashiBumonNaibuID, 0), '0', D.KashiZeiritsuKbn, D.KashiKazeiKbn, D.KashiSeikyuKbn, 0,
           D.KariKamokuNaibuID, ISNULL(D.KariHojoNaibuID, 0), ISNULL(D.KariBumonNaibuID, 0), D.KariInputKbn, D.KariZeiritsuKbn, D.KariKazeiKbn, D.KariSeikyuKbn,
           ISNULL(D.KashiKariUkeShohizei, 0) + ISNULL(D.KashiKariBaraiShohizei, 0)
      FROM M_ZaiShiwakeDenpyo AS D
      JOIN Tsuki AS T ON CAST(D.DenpyoDate AS datetime) BETWEEN T.KikanFrom AND T.KikanTo
                     AND ((T.Tsukisu = 13 AND D.KessanKbn = '2') OR (T.Tsukisu <> 13 AND ISNULL(D.KessanKbn, '0') <> '2'))
     WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0 AND (@KessanShiwakeKbn <> 1 OR ISNULL(D.KessanKbn, '0') <> '2')
       AND D.IsZeigakuDenpyoOmit = 1 AND (D.KariInputKbn = '1' OR D.KashiInputKbn = '1') AND ISNULL(D.KariInputKbn, '') <> '2' AND ISNULL(D.KashiInputKbn, '') <> '2' AND D.KashiInputKbn = '1' AND ISNULL(D.KashiKariUkeShohizei, 0) + ISNULL(D.KashiKariBaraiShohizei, 0) <> 0
),
Line AS (
    SELECT S.*, K.KamokuCode AS JiKamokuCode, K.KamokuCodeChar AS JiKamokuCodeChar, K.HyojiName AS JiHyojiName, K.KariKashiKbn AS JiTaishaku,
           K.HojoShiyoKbn AS JiHojoShiyoKbn, K.BumonShiyoKbn AS JiBumonShiyoKbn, K.ProjectShiyoKbn AS JiProjectShiyoKbn,
           H.HojoCode AS JiHojoCode, H.HyojiName AS JiHojoHyojiName, B.BumonCode AS JiBumonCode, B.BumonName AS JiBumonName,
           CASE WHEN @syoriKbn = 2 THEN S.JiHojoNaibuID ELSE 0 END AS GHojo,
           CASE WHEN @syoriKbn IN (3, 4) THEN S.JiBumonNaibuID ELSE 0 END AS GBumon,
           CASE WHEN @syoriKbn = 4 THEN S.Tsukisu ELSE 0 END AS GTsuki
      FROM Side AS S
      JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = S.JiKamokuNaibuID
      LEFT JOIN M_ZaiHojoKamoku AS H ON H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.KamokuNaibuID = S.JiKamokuNaibuID AND H.HojoNaibuID = S.JiHojoNaibuID
      LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID AND B.BumonNaibuID = S.JiBumonNaibuID
     WHERE (ISNULL(@OutPutKamoku, 0) = 0
            OR (@OutPutKamoku = 1
                AND (@JiKamokuCodeFrom = 0 OR K.KamokuCode > @JiKamokuCodeFrom OR (K.KamokuCode = @JiKamokuCodeFrom AND (ISNULL(@JiHojoCodeFrom, '') = '' OR ISNULL(H.HojoCode, '') >= @JiHojoCodeFrom)))
                AND (@JiKamokuCodeTo = 0 OR K.KamokuCode < @JiKamokuCodeTo OR (K.KamokuCode = @JiKamokuCodeTo AND (ISNULL(@JiHojoCodeTo, '') = '' OR ISNULL(H.HojoCode, '') <= @JiHojoCodeTo))))
            OR (@OutPutKamoku = 2 AND ((K.KamokuCode = @JiShiteiKamoku01 AND (ISNULL(@JiShiteiHojo01, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo01)) OR (K.KamokuCode = @JiShiteiKamoku02 AND (ISNULL(@JiShiteiHojo02, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo02)) OR (K.KamokuCode = @JiShiteiKamoku03 AND (ISNULL(@JiShiteiHojo03, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo03)) OR (K.KamokuCode = @JiShiteiKamoku04 AND (ISNULL(@JiShiteiHojo04, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo04)) OR (K.KamokuCode = @JiShiteiKamoku05 AND (ISNULL(@JiShiteiHojo05, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo05)) OR (K.KamokuCode = @JiShiteiKamoku06 AND (ISNULL(@JiShiteiHojo06, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo06)) OR (K.KamokuCode = @JiShiteiKamoku07 AND (ISNULL(@JiShiteiHojo07, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo07)) OR (K.KamokuCode = @JiShiteiKamoku08 AND (ISNULL(@JiShiteiHojo08, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo08)) OR (K.KamokuCode = @JiShiteiKamoku09 AND (ISNULL(@JiShiteiHojo09, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo09)) OR (K.KamokuCode = @JiShiteiKamoku10 AND (ISNULL(@JiShiteiHojo10, '') = '' OR ISNULL(H.HojoCode, '') = @JiShiteiHojo10)))))
       AND (ISNULL(@JiBumonCodeFrom, '') = '' OR B.BumonCode >= @JiBumonCodeFrom)
       AND (ISNULL(@JiBumonCodeTo, '') = '' OR B.BumonCode <= @JiBumonCodeTo)
       AND (@syoriKbn NOT IN (3, 4) OR B.BumonNaibuID IS NOT NULL)
       AND (@syoriKbn <> 2 OR K.HojoShiyoKbn = 1)
),
BalanceMonth (JiKamokuNaibuID, GHojo, GBumon, Tsukisu) AS (
    SELECT L.JiKamokuNaibuID, L.GHojo, L.GBumon, CASE WHEN @syoriKbn = 4 THEN L.GTsuki ELSE P.FromTsukisu END
      FROM Line AS L
     CROSS JOIN Span AS P
    UNION
    SELECT L.JiKamokuNaibuID, L.GHojo, L.GBumon, L.Tsukisu
      FROM Line AS L
     CROSS JOIN Span AS P
     WHERE @syoriKbn <> 4 AND L.Tsukisu > P.FromTsukisu
),
Result AS (
    SELECT 1 AS Syubetsu, L.JiKamokuNaibuID, L.GHojo, L.GBumon, M.Tsukisu AS Tsukisuu,
           MIN(L.JiKamokuCode) AS JiKamokuCode, MIN(L.JiKamokuCodeChar) AS JiKamokuCodeChar, MIN(L.JiHyojiName) AS JiHyojiName,
           MIN(L.JiHojoShiyoKbn) AS JiHojoShiyoKbn, MIN(L.JiBumonShiyoKbn) AS JiBumonShiyoKbn, MIN(L.JiProjectShiyoKbn) AS JiProjectShiyoKbn,
           MIN(CASE WHEN @syoriKbn = 2 THEN L.JiHojoCode END) AS JiHojoCode, MIN(CASE WHEN @syoriKbn = 2 THEN L.JiHojoHyojiName END) AS JiHojoHyojiName,
           MIN(CASE WHEN @syoriKbn IN (3, 4) THEN L.JiBumonCode END) AS JiBumonCode, MIN(CASE WHEN @syoriKbn IN (3, 4) THEN L.JiBumonName END) AS JiBumonName,
           CASE WHEN MIN(L.JiTaishaku) = '1' THEN 0 ELSE 1 END
             * (CASE WHEN @syoriKbn = 1 THEN ISNULL((SELECT MAX(Z.KishuZandaka) FROM M_ZaiKamokuZandaka AS Z WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.KamokuNaibuID = L.JiKamokuNaibuID AND Z.KiKbn = CAST(@KiKbn AS nvarchar(2))), 0)
                     WHEN @syoriKbn = 2 THEN ISNULL((SELECT MAX(Z.KishuZandaka) FROM M_ZaiHojoZandaka AS Z WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.KamokuNaibuID = L.JiKamokuNaibuID AND Z.HojoNaibuID = L.GHojo AND Z.KiKbn = CAST(@KiKbn AS nvarchar(2))), 0)
                     ELSE 0 END
                + SUM(CASE WHEN L.Tsukisu < M.Tsukisu THEN CASE WHEN L.Flg = '0' THEN L.Kingaku ELSE -L.Kingaku END * CASE WHEN L.JiTaishaku = '1' THEN -1 ELSE 1 END ELSE 0 END)) AS MotoKariKingaku,
           CASE WHEN MIN(L.JiTaishaku) = '1' THEN 1 ELSE 0 END
             * (CASE WHEN @syoriKbn = 1 THEN ISNULL((SELECT MAX(Z.KishuZandaka) FROM M_ZaiKamokuZandaka AS Z WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.KamokuNaibuID = L.JiKamokuNaibuID AND Z.KiKbn = CAST(@KiKbn AS nvarchar(2))), 0)
                     WHEN @syoriKbn = 2 THEN ISNULL((SELECT MAX(Z.KishuZandaka) FROM M_ZaiHojoZandaka AS Z WHERE Z.JimushoID = @JimushoID AND Z.NaibuID = @NaibuID AND Z.KamokuNaibuID = L.JiKamokuNaibuID AND Z.HojoNaibuID = L.GHojo AND Z.KiKbn = CAST(@KiKbn AS nvarchar(2))), 0)
                     ELSE 0 END
                + SUM(CASE WHEN L.Tsukisu < M.Tsukisu THEN CASE WHEN L.Flg = '0' THEN L.Kingaku ELSE -L.Kingaku END * CASE WHEN L.JiTaishaku = '1' THEN -1 ELSE 1 END ELSE 0 END)) AS MotoKashiKingaku,
           CAST(NULL AS int) AS SerialNumber, CAST(NULL AS datetime) AS DenpyoDate, 0 AS InputSortNumber, CAST(NULL AS nvarchar(2)) AS Flg
      FROM Line AS L
       JOIN BalanceMonth AS M ON M.JiKamokuNaibuID = L.JiKamokuNaibuID AND M.GHojo = L.GHojo AND M.GBumon = L.GBumon AND (@syoriKbn <> 4 OR M.Tsukisu = L.GTsuki)
     GROUP BY L.JiKamokuNaibuID, L.GHojo, L.GBumon, M.Tsukisu
    UNION ALL
    SELECT 10, L.JiKamokuNaibuID, L.GHojo, L.GBumon, L.Tsukisu, L.JiKamokuCode, L.JiKamokuCodeChar, L.JiHyojiName, L.JiHojoShiyoKbn, L.JiBumonShiyoKbn,
           L.JiProjectShiyoKbn, L.JiHojoCode, L.JiHojoHyojiName, L.JiBumonCode, L.JiBumonName,
           CASE WHEN L.Flg = '0' THEN L.Kingaku ELSE 0 END, CASE WHEN L.Flg = '1' THEN L.Kingaku ELSE 0 END,
           L.SerialNumber, L.DenpyoDate, L.InputSortNumber, L.Flg
      FROM Line AS L
     CROSS JOIN Span AS P
     WHERE L.Tsukisu >= P.FromTsukisu
    UNION ALL
    SELECT 20, L.JiKamokuNaibuID, L.GHojo, L.GBumon, L.Tsukisu, MIN(L.JiKamokuCode), MIN(L.JiKamokuCodeChar), MIN(L.JiHyojiName), MIN(L.JiHojoShiyoKbn),
           MIN(L.JiBumonShiyoKbn), MIN(L.JiProjectShiyoKbn), MIN(CASE WHEN @syoriKbn = 2 THEN L.JiHojoCode END), MIN(CASE WHEN @syoriKbn = 2 THEN L.JiHojoHyojiName END),
           MIN(CASE WHEN @syoriKbn IN (3, 4) THEN L.JiBumonCode END), MIN(CASE WHEN @syoriKbn IN (3, 4) THEN L.JiBumonName END),
           SUM(CASE WHEN L.Flg = '0' THEN L.Kingaku ELSE 0 END), SUM(CASE WHEN L.Flg = '1' THEN L.Kingaku ELSE 0 END),
           CAST(NULL AS int), CAST(NULL AS datetime), 0, CAST(NULL AS nvarchar(2))
      FROM Line AS L
     CROSS JOIN Span AS P
     WHERE L.Tsukisu >= P.FromTsukisu
     GROUP BY L.JiKamokuNaibuID, L.GHojo, L.GBumon, L.Tsukisu
)
SELECT @JimushoID AS JimushoID, CAST(@NaibuID AS int) AS NaibuID, R.Syubetsu, R.Tsukisuu, R.SerialNumber, ISNULL(R.DenpyoDate, CASE WHEN R.Syubetsu = 20 THEN OT.KikanTo ELSE OT.KikanFrom END) AS DenpyoDate,
       YEAR(ISNULL(R.DenpyoDate, OT.KikanFrom)) AS MotoYY, CASE WHEN R.DenpyoDate IS NULL THEN '' ELSE RIGHT('0' + CAST(MONTH(R.DenpyoDate) AS nvarchar(2)), 2) + '/' + RIGHT('0' + CAST(DAY(R.DenpyoDate) AS nvarchar(2)), 2) END AS MotoMMDD,
       R.JiKamokuNaibuID, R.JiKamokuCode, R.JiKamokuCodeChar, R.JiHyojiName, R.JiHojoShiyoKbn, R.JiBumonShiyoKbn, R.JiProjectShiyoKbn,
       CASE WHEN R.Syubetsu = 1 THEN R.GHojo ELSE L.JiHojoNaibuID END AS JiHojoNaibuID, R.JiHojoCode, R.JiHojoHyojiName,
       CASE WHEN R.Syubetsu = 1 THEN R.GBumon ELSE L.JiBumonNaibuID END AS JiBumonNaibuID, R.JiBumonCode, R.JiBumonName,
       R.Flg AS JiKariKashiFlg, R.MotoKariKingaku, R.MotoKashiKingaku,
       CASE WHEN R.Flg = '0' THEN L.JiZeigaku ELSE 0 END AS MotoKariShohizeiKingaku, CASE WHEN R.Flg = '1' THEN L.JiZeigaku ELSE 0 END AS MotoKashiShohizeiKingaku,
       L.KessanKbn, CASE WHEN R.Tsukisuu = 13 THEN '1' ELSE '0' END AS KessanTsukiKbn, L.NaibuTorihikiKbn, L.InputSortNumber, L.DenpyoNumber,
       CASE WHEN R.Syubetsu = 20 THEN N'　　　　　　　 ' + RIGHT(' ' + CAST(MONTH(OT.KikanTo) AS nvarchar(2)), 2) + N' 月 計' ELSE L.Tekiyo END AS Tekiyo,
       L.KakuninMarkNaibuID, L.InputStyleKbn, L.ModeKbn, L.TokureiName, CAST(0 AS bit) AS IsZeinukiSeparation,
       L.JiInputKbn, L.JiZeiritsuKbn, L.JiKazeiKbn, L.JiSeikyuKbn,
       (SELECT TOP 1 Z.Zeiritsu FROM M_ZaiZeiritsu AS Z WHERE Z.JimushoID = @JimushoID AND Z.ZeiritsuKbn = L.JiZeiritsuKbn AND L.DenpyoDate BETWEEN Z.ZeiritsuTekiyoKikanFrom AND Z.ZeiritsuTekiyoKikanTo ORDER BY Z.ZeiritsuTekiyoKikanFrom) AS JiZeiritsu,
       L.AiteKamokuNaibuID, AK.KamokuCode AS AiteKamokuCode, AK.KamokuCodeChar AS AiteKamokuCodeChar, AK.HyojiName AS AiteHyojiName,
       AK.HojoShiyoKbn AS AiteHojoShiyoKbn, AK.BumonShiyoKbn AS AiteBumonShiyoKbn, AK.ProjectShiyoKbn AS AiteProjectShiyoKbn,
       L.AiteHojoNaibuID, AH.HojoCode AS AiteHojoCode, AH.HyojiName AS AiteHojoHyojiName, L.AiteBumonNaibuID, AB.BumonCode AS AiteBumonCode,
       AB.BumonName AS AiteBumonName, L.AiteInputKbn, L.AiteZeiritsuKbn, L.AiteKazeiKbn, L.AiteSeikyuKbn,
       CASE WHEN R.Syubetsu = 20 THEN CAST(NULL AS decimal(15,0)) ELSE 0 END AS Zandaka, CAST(0 AS bit) AS ColorFlg, CAST(0 AS bit) AS IsMenzei, CAST(0 AS bit) AS IsOutsideData, CAST(0 AS bit) AS IsFilterEdit, 0 AS OutsideKingaku,
       ROW_NUMBER() OVER (ORDER BY R.GBumon, R.JiKamokuCode, R.GHojo, R.Tsukisuu, R.Syubetsu, R.DenpyoDate, R.InputSortNumber, R.SerialNumber, R.Flg) AS MotochoSortKey
  FROM Result AS R
  LEFT JOIN Line AS L ON R.Syubetsu = 10 AND L.SerialNumber = R.SerialNumber AND L.Flg = R.Flg AND L.JiKamokuNaibuID = R.JiKamokuNaibuID
  LEFT JOIN Tsuki AS OT ON R.Syubetsu IN (1, 20) AND OT.Tsukisu = R.Tsukisuu
  LEFT JOIN M_ZaiKanjoKamoku AS AK ON AK.JimushoID = @JimushoID AND AK.NaibuID = @NaibuID AND AK.KamokuNaibuID = L.AiteKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS AH ON AH.JimushoID = @JimushoID AND AH.NaibuID = @NaibuID AND AH.KamokuNaibuID = L.AiteKamokuNaibuID AND AH.HojoNaibuID = L.AiteHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS AB ON AB.JimushoID = @JimushoID AND AB.NaibuID = @NaibuID AND AB.BumonNaibuID = L.AiteBumonNaibuID
 ORDER BY MotochoSortKey
GO
