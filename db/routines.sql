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
CREATE FUNCTION UF_ZaiFwGetShiwakeTsukiMeisai (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int)
RETURNS TABLE
AS
RETURN (
    SELECT S.KamokuNaibuID, S.HojoNaibuID, S.BumonNaibuID, T.Tsukisu, S.KessanNashi, S.Kari, S.Kashi
      FROM (SELECT D.KariKamokuNaibuID AS KamokuNaibuID, D.KariHojoNaibuID AS HojoNaibuID, D.KariBumonNaibuID AS BumonNaibuID,
                   CAST(D.DenpyoDate AS datetime) AS DenpyoDate, CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END AS KessanNashi, ISNULL(D.Kingaku, 0) AS Kari, 0 AS Kashi
              FROM M_ZaiShiwakeDenpyo AS D
             WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0
            UNION ALL
            SELECT D.KashiKamokuNaibuID, D.KashiHojoNaibuID, D.KashiBumonNaibuID,
                   CAST(D.DenpyoDate AS datetime) AS DenpyoDate, CASE WHEN D.KessanKbn = '2' THEN 0 ELSE 1 END, 0, ISNULL(D.Kingaku, 0)
              FROM M_ZaiShiwakeDenpyo AS D
             WHERE D.JimushoID = @JimushoID AND D.NaibuID = @NaibuID AND D.DeleteKbn = 0) AS S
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
-- their SeifuKbn). The fifth argument is taken and not used.
CREATE FUNCTION UF_ZaiFwGetGokeiKamokuZandakaInfoSeiki (@JimushoID nvarchar(20), @NaibuID int, @KiKbn int, @KessanUmuKbn int, @Option int)
RETURNS TABLE
AS
RETURN (
    SELECT KamokuKbn, KamokuNaibuID, GokeiNaibuID, KamokuCode, KamokuCodeChar, KamokuHyojiName, YosoKbn, KariKashiKbn, BSPLKbn,
           TotalSeifuKbn, ShukeisakiNaibuID, KiKbn, Tsukisu, ZengetsuZandaka, KariHassei, KashiHassei, HasseiGaku, Zandaka
      FROM UF_ZaiFwGetKamokuZandakaInfoSeiki(@JimushoID, @NaibuID, @KiKbn, @KessanUmuKbn)
    UNION ALL
    SELECT '1', NULL, G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.GokeiHyojiName, G.YosoKbn, G.KariKashiKbn, G.BSPLKbn,
           G.SeifuKbn, G.ShukeisakiNaibuID, CAST(@KiKbn AS int), M.Tsukisu,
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
-- HaifuRuikeiGaku summed from month 1). The balances start from 0 (KishuZandaka, HaifuKishuZandaka): no table gives a
-- project's opening balance. @KansetsuhiMeisaiFlg is taken and not used.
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
    Kamoku (BumonNaibuID, BumonCode, BumonName, KamokuNaibuID, ShukeisakiNaibuID, Sign, Kari1, Kashi1, Haifu1, Kari2, Kashi2, Haifu2, Kari3, Kashi3, Haifu3, Kari4, Kashi4, Haifu4, Kari5, Kashi5, Haifu5, Kari6, Kashi6, Haifu6, Kari7, Kashi7, Haifu7, Kari8, Kashi8, Haifu8, Kari9, Kashi9, Haifu9, Kari10, Kashi10, Haifu10, Kari11, Kashi11, Haifu11, Kari12, Kashi12, Haifu12, Kari13, Kashi13, Haifu13) AS (
        SELECT P.BumonNaibuID, P.BumonCode, P.BumonName, K.KamokuNaibuID, K.ShukeisakiNaibuID, CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END,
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
                          WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID AND H.KiKbn = CAST(@KiKbn AS int)) AS L ON L.BumonNaibuID = P.BumonNaibuID AND L.KamokuNaibuID = K.KamokuNaibuID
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
                   K.TotalLevelKbn AS LevelKbn, K.TotalSeifuKbn AS SeifuKbn, K.ShukeisakiNaibuID, A0.Sign, 0 AS KishuZandaka, A0.Kari1, A0.Kashi1, A0.Haifu1, A0.Kari2, A0.Kashi2, A0.Haifu2, A0.Kari3, A0.Kashi3, A0.Haifu3, A0.Kari4, A0.Kashi4, A0.Haifu4, A0.Kari5, A0.Kashi5, A0.Haifu5, A0.Kari6, A0.Kashi6, A0.Haifu6, A0.Kari7, A0.Kashi7, A0.Haifu7, A0.Kari8, A0.Kashi8, A0.Haifu8, A0.Kari9, A0.Kashi9, A0.Haifu9, A0.Kari10, A0.Kashi10, A0.Haifu10, A0.Kari11, A0.Kashi11, A0.Haifu11, A0.Kari12, A0.Kashi12, A0.Haifu12, A0.Kari13, A0.Kashi13, A0.Haifu13
              FROM Kamoku AS A0
              JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoID AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = A0.KamokuNaibuID
            UNION ALL
            SELECT P.BumonNaibuID, P.BumonCode, P.BumonName, '1', G.GokeiNaibuID, G.GokeiCode, G.GokeiCodeChar, G.HyojiName, G.YosoKbn,
                   G.KariKashiKbn, G.HyoKbn, G.LevelKbn, G.SeifuKbn, G.ShukeisakiNaibuID, CASE WHEN G.KariKashiKbn = '1' THEN -1 ELSE 1 END, 0,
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
