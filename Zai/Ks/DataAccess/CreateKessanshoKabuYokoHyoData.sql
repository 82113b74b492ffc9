-- CreateKessanshoKabuYokoHyoData.sql: written for this project from its caller, 012 ZaiKsKessanshoKabuYokoHyouDataDac.
-- SelectInfoKsYokogata (the horizontal statement of changes in equity, output type "0"), into the columns of
-- C_ZaiKessanshoKabuYokoHyou (057 CZaiKessanshoKabuYokoHyouData) and the Renban that 032
-- ZaiKsCreateChukanKessanBusinessLogic selects on. The client's equity lines (M_ZaiKessanshoKabunushi) as they stand: Renban
-- 1 opening balance, 2 the changes' heading, 3-21 the changes (Level 1), 22 their total, 23 closing balance.
SELECT Renban, ISNULL(LineItemName, N'') AS LineItemName,
       ISNULL(Shihonkin, 0) AS Shihonkin, ISNULL(ShihonJunbikin, 0) AS ShihonJunbikin,
       ISNULL(SonotaShihonjoyokin, 0) AS SonotaShihonjoyokin, ISNULL(ShihonjoyokinGokei, 0) AS ShihonjoyokinGokei,
       ISNULL(RiekiJunbikin, 0) AS RiekiJunbikin, ISNULL(Tsumitatekin1, 0) AS Tsumitatekin1,
       ISNULL(Tsumitatekin2, 0) AS Tsumitatekin2, ISNULL(KurinobeRiekiJoyokin, 0) AS KurinobeRiekiJoyokin,
       ISNULL(RiekiJoyokinGokei, 0) AS RiekiJoyokinGokei, ISNULL(JikoKabusiki, 0) AS JikoKabusiki,
       ISNULL(KabunushiShihonGokei, 0) AS KabunushiShihonGokei,
       ISNULL(SonotaYukashokenHyokasagakukin, 0) AS SonotaYukashokenHyokasagakukin,
       ISNULL(KurinobeHedgeSonneki, 0) AS KurinobeHedgeSonneki, ISNULL(HyokaKansanSagakutoGokei, 0) AS HyokaKansanSagakutoGokei,
       ISNULL(ShinkabuYoyakuken, 0) AS ShinkabuYoyakuken, ISNULL(JunShisanGokei, 0) AS JunShisanGokei,
       '0' AS KasenKbn, CASE WHEN Renban BETWEEN 3 AND 21 THEN 1 ELSE 0 END AS Level
  FROM M_ZaiKessanshoKabunushi
 WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID
 ORDER BY Renban
