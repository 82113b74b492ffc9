-- GetMap3GokiData.sql: written for this project from its caller (015 ZaiKbTashaImportDataResultDac.GetMap3GokiData, read by
-- 026 ZaiKbTashaImportDataCreateLogic.MapKeiei3GokiDataChushutsu into the columns of CZaiKbMap3GokiData).
-- For each account of the client, its closing balance (month 13, with the settlement vouchers) of each of the four years
-- before the current one: Zandaka1Kimae the year before (KiKbn 2) ... Zandaka4Kimae four years before (KiKbn 5), the years
-- 032 ZaiKsGokiTaihiOutputCreateLogic reads for its five-period comparison; ordered by account code.
SELECT A.KamokuCodeChar, A.KamokuHyojiName,
       ISNULL(Z4.Zandaka13, 0) AS Zandaka4Kimae,
       ISNULL(Z3.Zandaka13, 0) AS Zandaka3Kimae,
       ISNULL(Z2.Zandaka13, 0) AS Zandaka2Kimae,
       ISNULL(Z1.Zandaka13, 0) AS Zandaka1Kimae
  FROM UF_ZaiFwGetKamokuZandakaInfo(@JimushoiD, @NaibuID, 1) AS A
  LEFT JOIN UF_ZaiFwGetKamokuZandakaInfo(@JimushoiD, @NaibuID, 2) AS Z1 ON Z1.KamokuNaibuID = A.KamokuNaibuID
  LEFT JOIN UF_ZaiFwGetKamokuZandakaInfo(@JimushoiD, @NaibuID, 3) AS Z2 ON Z2.KamokuNaibuID = A.KamokuNaibuID
  LEFT JOIN UF_ZaiFwGetKamokuZandakaInfo(@JimushoiD, @NaibuID, 4) AS Z3 ON Z3.KamokuNaibuID = A.KamokuNaibuID
  LEFT JOIN UF_ZaiFwGetKamokuZandakaInfo(@JimushoiD, @NaibuID, 5) AS Z4 ON Z4.KamokuNaibuID = A.KamokuNaibuID
 ORDER BY A.KamokuCode
