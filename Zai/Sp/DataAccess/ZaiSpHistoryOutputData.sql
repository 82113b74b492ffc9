-- ZaiSpHistoryOutputData.sql: written for this project from its caller, 037 ZaiSpDenshiChoboHistoryDac.GetHistoryOutputData
-- (the journal history output of 019 frmZaiSpDenshiChoboHistoryOutput, through 059 ZaiSpDenshiChoboOutputCreateLogic),
-- into the columns of C_ZaiSpHistoryDenpyo (030 CZaiSpHistoryDenpyoData). Each row is one version of a voucher as the
-- journal screens keep it in M_ZaiHistory (one Renban per save; 025 ZaiSwHistoryDac), with the codes and names of its
-- accounts, sub-accounts and departments (as 024 GetShiwakeDenpyo.sql joins them), the input-kind name (KbnNameID 1), the
-- tax rate, the billing kind's display name, the tax amount (the one of the four tax columns the voucher uses) and Œˆ
-- for settlement vouchers. The create logic groups the versions of a voucher, so they come together in Renban order.
-- OpeDate, which the create logic reads on every row, is the time the row notes (TimeStampDate); a row written
-- without one (the writers that copy history rows through a data set) gives its last update, else its voucher's date.
-- The parameters as the DAC binds them:
-- @Kikbn the year ('1' current, '0' the next), @FromMonth/@ToMonth its months as the month editor shows them (the
--   calendar month, 13 the settlement), compared by their place in the year (UF_ZaiFwGetTsukiInfo's Tsukisu);
-- @KessanShiwakeKbn 1 with settlement vouchers, 0 without; @FromNumber/@ToNumber the serial numbers (0 to 0: all);
-- @SortOrder 0 by voucher date and number, 1 by serial number; @OpeFromDate/@OpeToDate, @OpeUserID the operation's date
--   range and user (NULL, '': any); @DenpyoDateFrom/@DenpyoDateTo the voucher dates (NULL: any); @KingakuFrom/@KingakuTo
--   the amounts (NULL: any). @DenpyoDateKessanKbn (which end of the date range is the settlement month) narrows nothing
--   here: no code shows how, and the dates already hold the settlement vouchers of month 12.
SELECT H.SerialNumber,
       H.ActionKbn,
       H.ActionKinoKbn,
       H.DeleteKbn,
       H.Renban,
       COALESCE(H.TimeStampDate, H.LastUpdateTime, H.DenpyoDate) AS OpeDate,
       H.DenpyoNumber,
       CASE WHEN H.DenpyoDate >= '2019-05-01' THEN N'—ß˜a' WHEN H.DenpyoDate >= '1989-01-08' THEN N'•½¬' ELSE N'º˜a' END AS DenpyoDateEra,
       RIGHT('0' + CAST(YEAR(H.DenpyoDate) - CASE WHEN H.DenpyoDate >= '2019-05-01' THEN 2018 WHEN H.DenpyoDate >= '1989-01-08' THEN 1988 ELSE 1925 END AS nvarchar(4)), 2) AS DenpyoDateYear,
       RIGHT('0' + CAST(MONTH(H.DenpyoDate) AS nvarchar(2)), 2) + '.' + RIGHT('0' + CAST(DAY(H.DenpyoDate) AS nvarchar(2)), 2) AS DenpyoDateMonthDay,
       H.DenpyoDate,
       KariK.KamokuCode AS KariKamokuCode,
       KariK.HyojiName AS KariKamokuName,
       KariH.HojoCode AS KariHojoCode,
       KariH.HyojiName AS KariHojoName,
       KariB.BumonCode AS KariBumonCode,
       KariB.BumonName AS KariBumonName,
       KariI.KbnNameItemName1 AS KariInputKbnName,
       CAST(KariZ.Zeiritsu AS nvarchar(20)) AS KariZeiritsu,
       H.KariKazeiKbn,
       KariS.HyojiName AS KariSeikyuKbnName,
       KashiK.KamokuCode AS KashiKamokuCode,
       KashiK.HyojiName AS KashiKamokuName,
       KashiH.HojoCode AS KashiHojoCode,
       KashiH.HyojiName AS KashiHojoName,
       KashiB.BumonCode AS KashiBumonCode,
       KashiB.BumonName AS KashiBumonName,
       KashiI.KbnNameItemName1 AS KashiInputKbnName,
       CAST(KashiZ.Zeiritsu AS nvarchar(20)) AS KashiZeiritsu,
       H.KashiKazeiKbn,
       KashiS.HyojiName AS KashiSeikyuKbnName,
       H.Kingaku,
       ISNULL(H.KariKariUkeShohizei, 0) + ISNULL(H.KariKariBaraiShohizei, 0) + ISNULL(H.KashiKariUkeShohizei, 0) + ISNULL(H.KashiKariBaraiShohizei, 0) AS Shohizeigaku,
       H.Tekiyo,
       H.TokureiName AS InvoceAddName,
       CASE WHEN H.KessanKbn IN ('1', '2') THEN N'Œˆ' ELSE N'' END AS Kessan,
       H.UserID
  FROM M_ZaiHistory AS H
  LEFT JOIN M_ZaiShiwakeDenpyo AS D ON D.JimushoID = H.JimushoID AND D.NaibuID = H.NaibuID AND D.SerialNumber = H.SerialNumber
  LEFT JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, CAST(@Kikbn AS int)) AS M
    ON CAST(H.DenpyoDate AS datetime) BETWEEN M.KikanFrom AND M.KikanTo AND M.KiKbn = CAST(@Kikbn AS int)
   AND ((M.Tsukisu = 13 AND H.KessanKbn = '2') OR (M.Tsukisu <> 13 AND ISNULL(H.KessanKbn, '0') <> '2'))
  LEFT JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = H.JimushoID AND KariK.NaibuID = H.NaibuID AND KariK.KamokuNaibuID = H.KariKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = H.JimushoID AND KariH.NaibuID = H.NaibuID AND KariH.KamokuNaibuID = H.KariKamokuNaibuID AND KariH.HojoNaibuID = H.KariHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KariB ON KariB.JimushoID = H.JimushoID AND KariB.NaibuID = H.NaibuID AND KariB.BumonNaibuID = H.KariBumonNaibuID
  LEFT JOIN M_ZaiKbnNameInfo AS KariI ON KariI.JimushoID = H.JimushoID AND KariI.KbnNameID = 1 AND KariI.KbnNameItemID = H.KariInputKbn
  LEFT JOIN M_ZaiZeiritsu AS KariZ ON KariZ.JimushoID = H.JimushoID AND KariZ.ZeiritsuKbn = H.KariZeiritsuKbn AND CAST(H.DenpyoDate AS datetime) BETWEEN KariZ.ZeiritsuTekiyoKikanFrom AND KariZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiSeikyuKbnInfo AS KariS ON KariS.JimushoID = H.JimushoID AND KariS.SeikyuKbn = H.KariSeikyuKbn AND CAST(H.DenpyoDate AS datetime) BETWEEN KariS.FromDate AND KariS.ToDate
  LEFT JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = H.JimushoID AND KashiK.NaibuID = H.NaibuID AND KashiK.KamokuNaibuID = H.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = H.JimushoID AND KashiH.NaibuID = H.NaibuID AND KashiH.KamokuNaibuID = H.KashiKamokuNaibuID AND KashiH.HojoNaibuID = H.KashiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KashiB ON KashiB.JimushoID = H.JimushoID AND KashiB.NaibuID = H.NaibuID AND KashiB.BumonNaibuID = H.KashiBumonNaibuID
  LEFT JOIN M_ZaiKbnNameInfo AS KashiI ON KashiI.JimushoID = H.JimushoID AND KashiI.KbnNameID = 1 AND KashiI.KbnNameItemID = H.KashiInputKbn
  LEFT JOIN M_ZaiZeiritsu AS KashiZ ON KashiZ.JimushoID = H.JimushoID AND KashiZ.ZeiritsuKbn = H.KashiZeiritsuKbn AND CAST(H.DenpyoDate AS datetime) BETWEEN KashiZ.ZeiritsuTekiyoKikanFrom AND KashiZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiSeikyuKbnInfo AS KashiS ON KashiS.JimushoID = H.JimushoID AND KashiS.SeikyuKbn = H.KashiSeikyuKbn AND CAST(H.DenpyoDate AS datetime) BETWEEN KashiS.FromDate AND KashiS.ToDate
 WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID
   AND M.Tsukisu BETWEEN (SELECT MIN(F.Tsukisu) FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, CAST(@Kikbn AS int)) AS F WHERE F.KiKbn = CAST(@Kikbn AS int) AND F.Tsuki = @FromMonth)
                     AND (SELECT MAX(T.Tsukisu) FROM UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, CAST(@Kikbn AS int)) AS T WHERE T.KiKbn = CAST(@Kikbn AS int) AND T.Tsuki = @ToMonth)
   AND (@KessanShiwakeKbn = 1 OR ISNULL(H.KessanKbn, '0') NOT IN ('1', '2'))
   AND ((@FromNumber = 0 AND @ToNumber = 0) OR H.SerialNumber BETWEEN @FromNumber AND @ToNumber)
   AND (@OpeFromDate IS NULL OR CAST(COALESCE(H.TimeStampDate, H.LastUpdateTime, H.DenpyoDate) AS datetime) >= @OpeFromDate)
   AND (@OpeToDate IS NULL OR CAST(COALESCE(H.TimeStampDate, H.LastUpdateTime, H.DenpyoDate) AS datetime) < DATEADD(day, 1, @OpeToDate))
   AND (ISNULL(@OpeUserID, '') = '' OR H.UserID = @OpeUserID)
   AND (@DenpyoDateFrom IS NULL OR CAST(H.DenpyoDate AS datetime) BETWEEN @DenpyoDateFrom AND @DenpyoDateTo)
   AND (@KingakuFrom IS NULL OR H.Kingaku >= @KingakuFrom)
   AND (@KingakuTo IS NULL OR H.Kingaku <= @KingakuTo)
 ORDER BY CASE WHEN @SortOrder = 0 THEN CAST(ISNULL(D.DenpyoDate, H.DenpyoDate) AS datetime) END,
          CASE WHEN @SortOrder = 0 THEN ISNULL(D.DenpyoNumber, H.DenpyoNumber) END,
          H.SerialNumber, H.Renban
