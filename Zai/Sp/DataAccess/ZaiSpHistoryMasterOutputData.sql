-- ZaiSpHistoryMasterOutputData.sql: written for this project from its caller, 037 ZaiSpDenshiChoboHistoryDac.
-- GeHistorytMasterOutputData (the master history output of 019 frmZaiSpDenshiChoboHistoryOutput, through 059
-- ZaiSpDenshiChoboOutputCreateLogic.MasterSetData), into the columns of C_ZaiSpHistoryMaster (030 CZaiSpHistoryMasterData).
-- Each row is one change of a master as its screens note it in M_ZaiHistoryMaster. MasterKbn as its writers set it:
-- 0 account (003 frmZaiMsKanjoKamokuInput.8.vb), 1 sub-account (034 ZaiMsHojoKamokuInputResultDac), 2 department (013
-- ZaiBmInputResultDac), 3 allocation and totalling department (013 ZaiBmHaifuShukeiInputResultDac), 4 project; the four
-- flags @IsKanjoOut, @IsHojoOut, @IsBumonOut (2 and 3), @IsProjectOut choose them. ActionKbn as they set it: 00 added,
-- 01 corrected, 02 deleted, 05 deleted by a transfer (031 ZaiTransferLogic.2.vb), 20/21 the account's sub-accounts
-- switched on/off; named as the journal history names its operations (059 SetData). MasterSetData numbers the changes of
-- one master item together, so they come in the order of the item and the time. @OpeFromDate/@OpeToDate, @OpeUserID: the
-- operation's date range and user (NULL, '': any). A row written without its time (037 ZaiSpKamokuTaikeiHenkoResultDac and
-- 061 ZaiMsHojoKamokuCopyLogic drop that column) gives its last update as the operation's time.
SELECT CASE H.MasterKbn WHEN '0' THEN N'勘定科目' WHEN '1' THEN N'補助科目' WHEN '4' THEN N'プロジェクト' ELSE N'部門' END AS OpeMasterShurui,
       COALESCE(H.TimeStampDate, H.LastUpdateTime) AS OpeDate,
       CASE H.ActionKbn WHEN '00' THEN N'追加' WHEN '02' THEN N'削除' WHEN '05' THEN N'削除' ELSE N'訂正' END AS OpeNaiyo,
       ISNULL(H.KamokuNaibuID, 0) AS KamokuNaibuID,
       ISNULL(H.HojoNaibuID, 0) AS HojoNaibuID,
       ISNULL(H.BumonNaibuID, 0) AS BumonNaibuID,
       H.Code,
       H.Name,
       H.UserID,
       H.MasterKbn,
       H.ActionKbn
  FROM M_ZaiHistoryMaster AS H
 WHERE H.JimushoID = @JimushoID AND H.NaibuID = @NaibuID
   AND ((@IsKanjoOut = 1 AND H.MasterKbn = '0') OR (@IsHojoOut = 1 AND H.MasterKbn = '1')
        OR (@IsBumonOut = 1 AND H.MasterKbn IN ('2', '3')) OR (@IsProjectOut = 1 AND H.MasterKbn = '4'))
   AND (@OpeFromDate IS NULL OR CAST(COALESCE(H.TimeStampDate, H.LastUpdateTime) AS datetime) >= @OpeFromDate)
   AND (@OpeToDate IS NULL OR CAST(COALESCE(H.TimeStampDate, H.LastUpdateTime) AS datetime) < DATEADD(day, 1, @OpeToDate))
   AND (ISNULL(@OpeUserID, '') = '' OR H.UserID = @OpeUserID)
 ORDER BY H.MasterKbn, ISNULL(H.KamokuNaibuID, 0), ISNULL(H.HojoNaibuID, 0), ISNULL(H.BumonNaibuID, 0), COALESCE(H.TimeStampDate, H.LastUpdateTime)
