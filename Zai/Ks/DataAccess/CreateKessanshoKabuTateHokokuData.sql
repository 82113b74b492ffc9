-- CreateKessanshoKabuTateHokokuData.sql: written for this project from its callers, 012 ZaiKsKessanshoKabuTateHokokuDataDac.
-- SelectInfoKsTateHokoku (the vertical statement of changes in equity of 032 ZaiKsCreateChukanKessanBusinessLogic, output
-- type "2", which XBRL and the CSV statement always take), into the columns of C_ZaiKessanshoKabuTateHokoku (057
-- CZaiKessanshoKabuTateHokokuData). The client's equity lines (M_ZaiKessanshoKabunushi, Renban 1 opening balance, 2 the
-- changes' heading, 3-21 the changes, 22 their total, 23 closing balance; one amount column each) are turned on their side:
-- one group of rows per amount column, in the order SortNo, Renban that the readers sort by.
-- SortNo, read off its readers (032 ZaiKsCSVKessanshoBusinessLogic): a heading's code names its place in the tree, one
-- character a level (1 株主資本, 11 資本金, 12 資本剰余金, 121 資本準備金, 13 利益剰余金, 132 その他利益剰余金, 1321 and 1322
-- the two reserves the user names (M_ZaiKessansho.KabunushiShihonRowName1/2: a reserve with an amount and no name is what
-- the CSV logic refuses), 1323 繰越利益剰余金, 14 自己株式, 2 評価・換算差額等, 3 新株予約権, 4 純資産合計); a column's lines
-- carry its code and a "0" (13210 the lines of 1321). Renban: a line's own; a heading 80 + its level (81-84, the readers'
-- headings); a total column (123, 133, 15, 23) one line 91 with its closing balance, 純資産合計 its closing balance as 92
-- (the readers' totals and the report's RenbanJunSisanGokei). TabLevel: a heading its level; its lines one deeper, the
-- changes two deeper (the readers move all but Renban 1, 23, 91, 92 one up). Level 1: a change (the report's left amount
-- column), else 0. A column none of whose lines holds an amount is left out with its heading, as are headings over none.
WITH K AS (
    SELECT Renban, ISNULL(LineItemName, N'') AS LineItemName,
           ISNULL(Shihonkin, 0) AS A11, ISNULL(ShihonJunbikin, 0) AS A121, ISNULL(SonotaShihonjoyokin, 0) AS A122,
           ISNULL(ShihonjoyokinGokei, 0) AS A123, ISNULL(RiekiJunbikin, 0) AS A131, ISNULL(Tsumitatekin1, 0) AS A1321,
           ISNULL(Tsumitatekin2, 0) AS A1322, ISNULL(KurinobeRiekiJoyokin, 0) AS A1323, ISNULL(RiekiJoyokinGokei, 0) AS A133,
           ISNULL(JikoKabusiki, 0) AS A14, ISNULL(KabunushiShihonGokei, 0) AS A15,
           ISNULL(SonotaYukashokenHyokasagakukin, 0) AS A21, ISNULL(KurinobeHedgeSonneki, 0) AS A22,
           ISNULL(HyokaKansanSagakutoGokei, 0) AS A23, ISNULL(ShinkabuYoyakuken, 0) AS A3, ISNULL(JunShisanGokei, 0) AS A4
      FROM M_ZaiKessanshoKabunushi
     WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID
),
F AS (
    SELECT MAX(CASE WHEN A11 <> 0 THEN 1 ELSE 0 END) AS F11, MAX(CASE WHEN A121 <> 0 THEN 1 ELSE 0 END) AS F121,
           MAX(CASE WHEN A122 <> 0 THEN 1 ELSE 0 END) AS F122, MAX(CASE WHEN A123 <> 0 THEN 1 ELSE 0 END) AS F123,
           MAX(CASE WHEN A131 <> 0 THEN 1 ELSE 0 END) AS F131, MAX(CASE WHEN A1321 <> 0 THEN 1 ELSE 0 END) AS F1321,
           MAX(CASE WHEN A1322 <> 0 THEN 1 ELSE 0 END) AS F1322, MAX(CASE WHEN A1323 <> 0 THEN 1 ELSE 0 END) AS F1323,
           MAX(CASE WHEN A133 <> 0 THEN 1 ELSE 0 END) AS F133, MAX(CASE WHEN A14 <> 0 THEN 1 ELSE 0 END) AS F14,
           MAX(CASE WHEN A15 <> 0 THEN 1 ELSE 0 END) AS F15, MAX(CASE WHEN A21 <> 0 THEN 1 ELSE 0 END) AS F21,
           MAX(CASE WHEN A22 <> 0 THEN 1 ELSE 0 END) AS F22, MAX(CASE WHEN A23 <> 0 THEN 1 ELSE 0 END) AS F23,
           MAX(CASE WHEN A3 <> 0 THEN 1 ELSE 0 END) AS F3, MAX(CASE WHEN A4 <> 0 THEN 1 ELSE 0 END) AS F4
      FROM K
),
-- Kind: H a heading only, L a column (heading and lines), T a total column (one line 91), N 純資産合計 (heading and 92)
C AS (
    SELECT '1' AS Code, 'H' AS Kind, N'株主資本' AS Name, N'株主資本' AS FieldName1, N'' AS FieldName2, 0 AS Sonota,
           CASE WHEN F11 + F121 + F122 + F123 + F131 + F1321 + F1322 + F1323 + F133 + F14 + F15 > 0 THEN 1 ELSE 0 END AS Shown FROM F
    UNION ALL SELECT '11', 'L', N'資本金', N'株主資本', N'資本金', 0, F11 FROM F
    UNION ALL SELECT '12', 'H', N'資本剰余金', N'株主資本', N'資本剰余金', 0, CASE WHEN F121 + F122 + F123 > 0 THEN 1 ELSE 0 END FROM F
    UNION ALL SELECT '121', 'L', N'資本準備金', N'株主資本', N'資本剰余金', 0, F121 FROM F
    UNION ALL SELECT '122', 'L', N'その他資本剰余金', N'株主資本', N'資本剰余金', 0, F122 FROM F
    UNION ALL SELECT '123', 'T', N'資本剰余金合計', N'株主資本', N'資本剰余金', 0, F123 FROM F
    UNION ALL SELECT '13', 'H', N'利益剰余金', N'株主資本', N'利益剰余金', 0, CASE WHEN F131 + F1321 + F1322 + F1323 + F133 > 0 THEN 1 ELSE 0 END FROM F
    UNION ALL SELECT '131', 'L', N'利益準備金', N'株主資本', N'利益剰余金', 0, F131 FROM F
    UNION ALL SELECT '132', 'H', N'その他利益剰余金', N'株主資本', N'利益剰余金', 0, CASE WHEN F1321 + F1322 + F1323 > 0 THEN 1 ELSE 0 END FROM F
    UNION ALL SELECT '1321', 'L', ISNULL((SELECT KabunushiShihonRowName1 FROM M_ZaiKessansho WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID), N''), N'株主資本', N'利益剰余金', 1, F1321 FROM F
    UNION ALL SELECT '1322', 'L', ISNULL((SELECT KabunushiShihonRowName2 FROM M_ZaiKessansho WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID), N''), N'株主資本', N'利益剰余金', 1, F1322 FROM F
    UNION ALL SELECT '1323', 'L', N'繰越利益剰余金', N'株主資本', N'利益剰余金', 1, F1323 FROM F
    UNION ALL SELECT '133', 'T', N'利益剰余金合計', N'株主資本', N'利益剰余金', 0, F133 FROM F
    UNION ALL SELECT '14', 'L', N'自己株式', N'株主資本', N'自己株式', 0, F14 FROM F
    UNION ALL SELECT '15', 'T', N'株主資本合計', N'株主資本', N'株主資本合計', 0, F15 FROM F
    UNION ALL SELECT '2', 'H', N'評価・換算差額等', N'評価・換算差額等', N'', 0, CASE WHEN F21 + F22 + F23 > 0 THEN 1 ELSE 0 END FROM F
    UNION ALL SELECT '21', 'L', N'その他有価証券評価差額金', N'評価・換算差額等', N'その他有価証券評価差額金', 0, F21 FROM F
    UNION ALL SELECT '22', 'L', N'繰延ヘッジ損益', N'評価・換算差額等', N'繰延ヘッジ損益', 0, F22 FROM F
    UNION ALL SELECT '23', 'T', N'評価・換算差額等合計', N'評価・換算差額等', N'評価・換算差額等合計', 0, F23 FROM F
    UNION ALL SELECT '3', 'L', N'新株予約権', N'新株予約権', N'', 0, F3 FROM F
    UNION ALL SELECT '4', 'N', N'純資産合計', N'純資産合計', N'', 0, F4 FROM F
)
SELECT LEN(C.Code) AS TabLevel, 80 + LEN(C.Code) AS Renban, C.Code AS SortNo, C.Name AS LineItemName, 0 AS Kingaku, 0 AS Level,
       '0' AS KasenKbnL, '0' AS KasenKbnC, '0' AS KasenKbnR, C.FieldName1, C.FieldName2,
       N'' AS FieldName2MaeKakko, N'' AS FieldName2UshiroKakko, C.Sonota AS SonotaRiekiJouyoFlg
  FROM C
 WHERE C.Shown = 1 AND C.Kind IN ('H', 'L', 'N')
UNION ALL
SELECT LEN(C.Code) + CASE WHEN K.Renban BETWEEN 3 AND 21 THEN 2 ELSE 1 END, K.Renban, C.Code + '0', K.LineItemName,
       CASE C.Code WHEN '11' THEN K.A11 WHEN '121' THEN K.A121 WHEN '122' THEN K.A122 WHEN '131' THEN K.A131
                   WHEN '1321' THEN K.A1321 WHEN '1322' THEN K.A1322 WHEN '1323' THEN K.A1323 WHEN '14' THEN K.A14
                   WHEN '21' THEN K.A21 WHEN '22' THEN K.A22 ELSE K.A3 END,
       CASE WHEN K.Renban BETWEEN 3 AND 21 THEN 1 ELSE 0 END,
       '0', '0', '0', C.FieldName1, C.FieldName2, N'', N'', C.Sonota
  FROM C CROSS JOIN K
 WHERE C.Shown = 1 AND C.Kind = 'L'
UNION ALL
SELECT CASE C.Kind WHEN 'N' THEN 2 ELSE LEN(C.Code) END, CASE C.Kind WHEN 'N' THEN 92 ELSE 91 END,
       CASE C.Kind WHEN 'N' THEN C.Code + '0' ELSE C.Code END,
       CASE C.Kind WHEN 'N' THEN K.LineItemName ELSE C.Name END,
       CASE C.Code WHEN '123' THEN K.A123 WHEN '133' THEN K.A133 WHEN '15' THEN K.A15 WHEN '23' THEN K.A23 ELSE K.A4 END,
       0, '0', '0', '0', C.FieldName1, C.FieldName2, N'', N'', C.Sonota
  FROM C INNER JOIN K ON K.Renban = 23
 WHERE C.Shown = 1 AND C.Kind IN ('T', 'N')
 ORDER BY SortNo, Renban
