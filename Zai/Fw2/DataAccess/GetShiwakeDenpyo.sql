-- GetShiwakeDenpyo.sql: written for this project from its callers (024 ZaiFw2ShiwakeDenpyoDac.SelectInfoFw2ZaiTannitsuInfo,
-- reached through 084 ZaiSwSuitochoInputLogic and 031 ZaiFw2ShiwakeListInputControlLogic by the journal, cash-book and
-- ledger entry screens of 083) into the columns of C_ZaiTannitsuInfo (042 CZaiTannitsuInfoData). It ends inside its WHERE
-- clause: the DAC appends the serial-number and row-version filters and the ORDER BY, and binds @JimushoID, @NaibuID,
-- @DenpyoDateFrom, @DenpyoDateTo and @InputKbn.
-- The vouchers T are the client's M_ZaiShiwakeDenpyo rows dated in the range, deleted ones too (the screens read
-- DeleteKbn). No code shows the points below, so the plainest readings are taken:
-- TP: the previous version of a voucher. No table keeps one, so TP is an empty row source, and
--   COALESCE(TP.PreRowVersion, T.RowVersion) is the voucher's own version.
-- @InputKbn: every caller passes 0, and M_ZaiShiwakeDenpyo has no InputKbn column, so the text does not use it.
-- Tsukisu: as in db/routines.sql UF_ZaiFwGetShiwakeTsukiMeisai, the month of UF_ZaiFwGetTsukiInfo (current year, KiKbn 1,
--   with the three months after it) whose dates hold DenpyoDate: 13 for settlement vouchers (KessanKbn 2), else 1-12.
--   DenpyoMonth is 13 for those, as the screens keep month 13 (083 frmZaiSwZaimu2InputBase.11.vb).
-- Columns: the voucher's own columns, and the codes and names the screens put into a row they build themselves (083
--   frmZaiSwZaimu2InputBase.11.vb GetInputAreaTannitsuDenpyo): account/sub-account display names (HyojiName) and codes,
--   department codes, tax category names (M_ZaiKazeiKbn.ShiwakeKazeiName, as the â€ãÊ box's
--   GetKazeiKbnName gives them), input kind names (M_ZaiKbnNameInfo KbnNameID 1, KbnNameItemName3, as the ì¸óÕ box's
--   label), tax rate names (M_ZaiZeiritsu.ZeiritsuName in force on the voucher's date, shortened as the ê≈ó¶ box's
--   label shows it; none for rate kind 0), invoice kind names (M_ZaiSeikyuKbnInfo.HyojiName in force on the
--   voucher's date, as the êøãÅ box's label), confirmation mark name, sticky note (M_ZaiFusen, FusenDeleteKbn when it has no colour), and the
--   marks shown for deleted (çÌ) and settlement (åà, KessanKbn 1 or 2) vouchers; TanitsuUIKanriID, the row key, is the
--   voucher's SerialNumber. Columns whose source no code shows are left out (NULL).
-- ShohizeiTorihikiKbn, ShohizeiKingaku: the tax mark and amount the journal screen's list shows, as the screen puts them into
--   its input area from a saved voucher (083 frmZaiSwZaimu2InputBase.11.vb): äO when a side's input kind is 1, ì‡ when 2; the
--   tax pair of the debit side when its input kind is not 0, else the credit side's; no amount for a voucher without tax.
SELECT T.SerialNumber AS TanitsuUIKanriID,
       T.JimushoID,
       T.NaibuID,
       T.SerialNumber,
       T.DeleteKbn,
       CASE WHEN T.DeleteKbn = 1 THEN N'çÌ' END AS DeleteKbnName,
       T.KessanKbn,
       CASE WHEN T.KessanKbn IN ('1', '2') THEN N'åà' END AS KessanKbnName,
       T.NaibuTorihikiKbn,
       T.InputSortNumber,
       T.DenpyoNumber,
       M.Tsukisu AS Tsukisu,
       YEAR(T.DenpyoDate) AS DenpyoYear,
       CASE WHEN M.Tsukisu = 13 THEN 13 ELSE MONTH(T.DenpyoDate) END AS DenpyoMonth,
       DAY(T.DenpyoDate) AS DenpyoDay,
       T.DenpyoDate,
       T.KariKamokuNaibuID,
       T.KariHojoNaibuID,
       T.KariBumonNaibuID,
       KariK.KamokuCode AS KariKamokuCode,
       KariH.HojoCode AS KariHojoCode,
       KariB.BumonCode AS KariBumonCode,
       T.KariInputKbn,
       T.KariZeiritsuKbn,
       T.KariKazeiKbn,
       T.KariSeikyuKbn,
       KariC.ShiwakeKazeiName AS KariKazeiKbnName,
       KariI.KbnNameItemName3 AS KariInputKbnName,
       REPLACE(REPLACE(KariZ.ZeiritsuName, '0%', '%'), '.0%', '%') AS KariZeiritsuKbnName,
       KariS.HyojiName AS KariSeikyuKbnName,
       KariK.HyojiName AS KariKamokuName,
       KariH.HyojiName AS KariHojoName,
       T.KariHasseigaku,
       T.KariKariUkeShohizei,
       T.KariKariBaraiShohizei,
       T.KashiKamokuNaibuID,
       T.KashiHojoNaibuID,
       T.KashiBumonNaibuID,
       KashiK.KamokuCode AS KashiKamokuCode,
       KashiH.HojoCode AS KashiHojoCode,
       KashiB.BumonCode AS KashiBumonCode,
       T.KashiInputKbn,
       T.KashiZeiritsuKbn,
       T.KashiKazeiKbn,
       T.KashiSeikyuKbn,
       KashiC.ShiwakeKazeiName AS KashiKazeiKbnName,
       KashiI.KbnNameItemName3 AS KashiInputKbnName,
       REPLACE(REPLACE(KashiZ.ZeiritsuName, '0%', '%'), '.0%', '%') AS KashiZeiritsuKbnName,
       KashiS.HyojiName AS KashiSeikyuKbnName,
       KashiK.HyojiName AS KashiKamokuName,
       KashiH.HyojiName AS KashiHojoName,
       T.KashiHasseigaku,
       T.KashiKariUkeShohizei,
       T.KashiKariBaraiShohizei,
       T.Kingaku,
       CASE WHEN T.KariInputKbn = '1' OR T.KashiInputKbn = '1' THEN N'äO'
            WHEN T.KariInputKbn = '2' OR T.KashiInputKbn = '2' THEN N'ì‡' END AS ShohizeiTorihikiKbn,
       CASE WHEN ISNULL(T.KariInputKbn, '0') <> '0' THEN ISNULL(T.KariKariBaraiShohizei, 0) + ISNULL(T.KariKariUkeShohizei, 0)
            WHEN ISNULL(T.KashiInputKbn, '0') <> '0' THEN ISNULL(T.KashiKariBaraiShohizei, 0) + ISNULL(T.KashiKariUkeShohizei, 0) END AS ShohizeiKingaku,
       T.Tekiyo,
       T.KakuninMarkNaibuID,
       KM.KakuninMarkName,
       CAST(CASE WHEN F.FusenColorKbn IS NULL THEN 1 ELSE 0 END AS bit) AS FusenDeleteKbn,
       F.FusenTitle,
       F.FusenText,
       F.FusenColorKbn,
       T.InputStyleKbn,
       T.ModeKbn,
       T.TokureiName,
       T.IsZeigakuOverWrite,
       T.IsZeigakuDenpyoOmit,
       T.RowVersion,
       T.LastUpdateUserID,
       T.LastUpdateTime
  FROM M_ZaiShiwakeDenpyo AS T
  LEFT JOIN (SELECT NULL AS SerialNumber, NULL AS PreRowVersion) AS TP ON TP.SerialNumber = T.SerialNumber
  LEFT JOIN UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) AS M
    ON CAST(T.DenpyoDate AS datetime) BETWEEN M.KikanFrom AND M.KikanTo
   AND ((M.Tsukisu = 13 AND T.KessanKbn = '2') OR (M.Tsukisu <> 13 AND ISNULL(T.KessanKbn, '') <> '2'))
  LEFT JOIN M_ZaiKanjoKamoku AS KariK ON KariK.JimushoID = T.JimushoID AND KariK.NaibuID = T.NaibuID AND KariK.KamokuNaibuID = T.KariKamokuNaibuID
  LEFT JOIN M_ZaiKanjoKamoku AS KashiK ON KashiK.JimushoID = T.JimushoID AND KashiK.NaibuID = T.NaibuID AND KashiK.KamokuNaibuID = T.KashiKamokuNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KariH ON KariH.JimushoID = T.JimushoID AND KariH.NaibuID = T.NaibuID AND KariH.KamokuNaibuID = T.KariKamokuNaibuID AND KariH.HojoNaibuID = T.KariHojoNaibuID
  LEFT JOIN M_ZaiHojoKamoku AS KashiH ON KashiH.JimushoID = T.JimushoID AND KashiH.NaibuID = T.NaibuID AND KashiH.KamokuNaibuID = T.KashiKamokuNaibuID AND KashiH.HojoNaibuID = T.KashiHojoNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KariB ON KariB.JimushoID = T.JimushoID AND KariB.NaibuID = T.NaibuID AND KariB.BumonNaibuID = T.KariBumonNaibuID
  LEFT JOIN M_CmmZaiKomonsakiBumonInfo AS KashiB ON KashiB.JimushoID = T.JimushoID AND KashiB.NaibuID = T.NaibuID AND KashiB.BumonNaibuID = T.KashiBumonNaibuID
  LEFT JOIN M_ZaiKazeiKbn AS KariC ON KariC.JimushoID = T.JimushoID AND KariC.NaibuID = T.NaibuID AND KariC.KazeiKbn = T.KariKazeiKbn
  LEFT JOIN M_ZaiKazeiKbn AS KashiC ON KashiC.JimushoID = T.JimushoID AND KashiC.NaibuID = T.NaibuID AND KashiC.KazeiKbn = T.KashiKazeiKbn
  LEFT JOIN M_ZaiKbnNameInfo AS KariI ON KariI.JimushoID = T.JimushoID AND KariI.KbnNameID = 1 AND KariI.KbnNameItemID = T.KariInputKbn
  LEFT JOIN M_ZaiKbnNameInfo AS KashiI ON KashiI.JimushoID = T.JimushoID AND KashiI.KbnNameID = 1 AND KashiI.KbnNameItemID = T.KashiInputKbn
  LEFT JOIN M_ZaiZeiritsu AS KariZ ON KariZ.JimushoID = T.JimushoID AND KariZ.ZeiritsuKbn = T.KariZeiritsuKbn AND T.KariZeiritsuKbn <> '0'
   AND CAST(T.DenpyoDate AS datetime) BETWEEN KariZ.ZeiritsuTekiyoKikanFrom AND KariZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiZeiritsu AS KashiZ ON KashiZ.JimushoID = T.JimushoID AND KashiZ.ZeiritsuKbn = T.KashiZeiritsuKbn AND T.KashiZeiritsuKbn <> '0'
   AND CAST(T.DenpyoDate AS datetime) BETWEEN KashiZ.ZeiritsuTekiyoKikanFrom AND KashiZ.ZeiritsuTekiyoKikanTo
  LEFT JOIN M_ZaiSeikyuKbnInfo AS KariS ON KariS.JimushoID = T.JimushoID AND KariS.SeikyuKbn = T.KariSeikyuKbn
   AND CAST(T.DenpyoDate AS datetime) BETWEEN KariS.FromDate AND KariS.ToDate
  LEFT JOIN M_ZaiSeikyuKbnInfo AS KashiS ON KashiS.JimushoID = T.JimushoID AND KashiS.SeikyuKbn = T.KashiSeikyuKbn
   AND CAST(T.DenpyoDate AS datetime) BETWEEN KashiS.FromDate AND KashiS.ToDate
  LEFT JOIN M_ZaiKakuninMark AS KM ON KM.JimushoID = T.JimushoID AND KM.NaibuID = T.NaibuID AND KM.KakuninMarkNaibuID = T.KakuninMarkNaibuID
  LEFT JOIN M_ZaiFusen AS F ON F.JimushoID = T.JimushoID AND F.NaibuID = T.NaibuID AND F.SerialNumber = T.SerialNumber
 WHERE T.JimushoID = @JimushoID
   AND T.NaibuID = @NaibuID
   AND CAST(T.DenpyoDate AS datetime) BETWEEN CAST(@DenpyoDateFrom AS datetime) AND CAST(@DenpyoDateTo AS datetime)
