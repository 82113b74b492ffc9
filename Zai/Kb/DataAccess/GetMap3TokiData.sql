-- GetMap3TokiData.sql: written for this project from its caller (015 ZaiKbTashaImportDataResultDac.GetMap3TokiData, read by
-- 026 ZaiKbTashaImportDataCreateLogic.MapKeiei3TokiDataChushutsu into the columns of CZaiKbMap3TokiData).
-- The month-end balances of the current year (KiKbn 1) of each account of the client, with the settlement vouchers when
-- @Ari is 1 (else the ...KessanNashi balances, @Nashi 1), ordered by account code. With @BumonOutputKbn 1, one row per
-- department and account that has journal lines, from the journal lines of that department (a line without a department
-- gives a row without BumonCode); its opening balance is 0, as no table keeps a department's opening balance.
SELECT X.BumonCode, X.BumonName, X.KamokuCodeChar, X.KamokuHyojiName, X.KishuZandaka,
       X.Zandaka1, X.Zandaka2, X.Zandaka3, X.Zandaka4, X.Zandaka5, X.Zandaka6, X.Zandaka7, X.Zandaka8, X.Zandaka9,
       X.Zandaka10, X.Zandaka11, X.Zandaka12, X.Zandaka13
  FROM (
SELECT CAST(NULL AS nvarchar(20)) AS BumonCode, CAST(NULL AS nvarchar(100)) AS BumonName, A.KamokuCode, A.KamokuCodeChar,
       A.KamokuHyojiName, A.KishuZandaka,
       A.Zandaka1 * @Ari + A.Zandaka1KessanNashi * @Nashi AS Zandaka1,
       A.Zandaka2 * @Ari + A.Zandaka2KessanNashi * @Nashi AS Zandaka2,
       A.Zandaka3 * @Ari + A.Zandaka3KessanNashi * @Nashi AS Zandaka3,
       A.Zandaka4 * @Ari + A.Zandaka4KessanNashi * @Nashi AS Zandaka4,
       A.Zandaka5 * @Ari + A.Zandaka5KessanNashi * @Nashi AS Zandaka5,
       A.Zandaka6 * @Ari + A.Zandaka6KessanNashi * @Nashi AS Zandaka6,
       A.Zandaka7 * @Ari + A.Zandaka7KessanNashi * @Nashi AS Zandaka7,
       A.Zandaka8 * @Ari + A.Zandaka8KessanNashi * @Nashi AS Zandaka8,
       A.Zandaka9 * @Ari + A.Zandaka9KessanNashi * @Nashi AS Zandaka9,
       A.Zandaka10 * @Ari + A.Zandaka10KessanNashi * @Nashi AS Zandaka10,
       A.Zandaka11 * @Ari + A.Zandaka11KessanNashi * @Nashi AS Zandaka11,
       A.Zandaka12 * @Ari + A.Zandaka12KessanNashi * @Nashi AS Zandaka12,
       A.Zandaka13 * @Ari + A.Zandaka13KessanNashi * @Nashi AS Zandaka13
  FROM UF_ZaiFwGetKamokuZandakaInfo(@JimushoiD, @NaibuID, 1) AS A
 WHERE @BumonOutputKbn = 0
UNION ALL
SELECT B.BumonCode, B.BumonName, K.KamokuCode, K.KamokuCodeChar, K.HyojiName AS KamokuHyojiName, 0 AS KishuZandaka,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 1 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka1,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 2 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka2,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 3 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka3,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 4 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka4,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 5 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka5,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 6 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka6,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 7 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka7,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 8 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka8,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 9 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka9,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 10 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka10,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 11 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka11,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 12 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka12,
       CASE WHEN K.KariKashiKbn = '1' THEN -1 ELSE 1 END * SUM(CASE WHEN J.Tsukisu <= 13 AND (J.KessanNashi = 1 OR @Ari = 1) THEN J.Kari - J.Kashi ELSE 0 END) AS Zandaka13
  FROM UF_ZaiFwGetShiwakeTsukiMeisai(@JimushoiD, @NaibuID, 1) AS J
  JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = @JimushoiD AND K.NaibuID = @NaibuID AND K.KamokuNaibuID = J.KamokuNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = @JimushoiD AND B.NaibuID = @NaibuID AND B.BumonNaibuID = J.BumonNaibuID
 WHERE @BumonOutputKbn = 1
 GROUP BY B.BumonCode, B.BumonName, K.KamokuCode, K.KamokuCodeChar, K.HyojiName, K.KariKashiKbn
       ) AS X
 ORDER BY X.BumonCode, X.KamokuCode
