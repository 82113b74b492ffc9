' Appends one change-history row for a department record to an in-memory history dataset, stamping
' it with the office, client and user from UserContext and with the caller's time. The row is only
' added to the table here, so saving it is left to the caller. The file also declares the status
' codes that say whether screen data changed.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data

Partial Public Class frmZaiPjInput
    Inherits frmZaiFwFormBase

#Region "更新関連処理"
    'ログの追加および更新者、更新日時の設定 パラメータオーバーロード
    Private Sub AddHistoryMasterRow(ByVal historyMaster As Zai.Fw.Data.ZaiHistoryMasterData _
                                  , ByVal actionKbn As String, ByVal updateTime As Date _
                                  , ByVal afterRow As Zai.Pj.Data.CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow)

        Dim newHistoryMasterRow As Zai.Fw.Data.ZaiHistoryMasterData.M_ZaiHistoryMasterRow

        ' The new row takes the table's schema but joins the table only at the Add call at the
        ' end, so every field is set before then.
        newHistoryMasterRow = historyMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
        newHistoryMasterRow.JimushoID = UserContext.JimushoID
        newHistoryMasterRow.NaibuID = UserContext.Komonsaki.NaibuID
        newHistoryMasterRow.MasterKbn = "4"
        ' The same updateTime goes into both TimeStampDate and NLastUpdateTime, so the two values
        ' stay equal.
        newHistoryMasterRow.TimeStampDate = updateTime
        newHistoryMasterRow.ActionKbn = actionKbn
        newHistoryMasterRow.UserID = UserContext.User.UserID
        ' The account and sub-account IDs are left null because the row describes a department,
        ' not an account.
        newHistoryMasterRow.SetKamokuNaibuIDNull()                    '科目内部ID
        newHistoryMasterRow.SetHojoNaibuIDNull()                      '補助科目内部ID
        ' The department ID, code and name all come from afterRow, the record as it stands after
        ' the change.
        newHistoryMasterRow.NBumonNaibuID = afterRow.NBumonNaibuID    '部門内部ID
        newHistoryMasterRow.NCode = afterRow.NBumonCode               'コード        
        newHistoryMasterRow.NName = afterRow.NBumonName               '名称
        newHistoryMasterRow.NLastUpdateUserID = _
            UserContext.User.UserID                                   '最終更新者      
        newHistoryMasterRow.NLastUpdateTime = updateTime              '最終更新日時
        historyMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(newHistoryMasterRow)

    End Sub

#End Region

    ''' <summary>
    ''' The values are fixed as 0, 1 and 9 rather than running in sequence, so code that compares
    ''' the numbers relies on these exact codes.
    ''' </summary>
    Public Enum IsDataChengeStatus
        NoDataChange = 0    'データ変更なし
        DataChange = 1      '画面データと同期済み
        DataError = 9       'データ同期エラー
    End Enum

End Class
