' Loads and saves department master data together with department allocation-summary rows and, for
' category "1", the basic information record. SelectData builds one result set from three separate
' DAC reads. WriteData takes that set's pending row changes and applies them in one SQL
' transaction in a fixed order: first deleted departments, with bulk deletes in related tables,
' then modified ones, then added ones, then the basic information update, and last the history
' rows. AddHistoryMasterRow fills a shared history data set during the loops, and that set is
' inserted only at the end so it commits with everything else.
Imports System.Runtime.CompilerServices
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' [ZAI.BM] 配賦集計処理結果入力DACクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiBmHaifuShukeiInputResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 経常費部門区分（経常費）定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KyotsuhiBumonKbnKyotsuhi As String = "1"

    ''' <summary>
    ''' [ZAI.BM] 配賦集計処理結果入力マスタ抽出
    ''' </summary>
    ''' <param name="userContext">[IN]ユーザコンテキスト</param>
    ''' <param name="kyotsuhiBumon">[IN]経常費部門区分</param>
    ''' <returns>[OUT]</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData,
                               ByVal kyotsuhiBumon As String) As Data.ZaiBmHaifuShukeiInputResultData

        ' The result set is filled from independent reads, and each DAC instance is created for a
        ' single call and dropped right after.
        Dim resultData As New Data.ZaiBmHaifuShukeiInputResultData

        '[カスタマイズ]共通部門（小）使用
        '[FW]共通部門情報
        Dim bumonDac As New CmmZaiKomonsakiBumonInfoDac
        ' Loads the department rows for the office and client held in the user context; WriteData
        ' later saves the pending row changes of BumonInfo.
        resultData.BumonInfo = bumonDac.SelectInfo(userContext.JimushoID,
                                                   userContext.Komonsaki.NaibuID,
                                                   Nothing, Nothing, 0)
        bumonDac = Nothing

        '[カスタマイズ]部門配賦集計（小）部門コード版
        Dim bumonHaifuShukeiDac07 As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac
        ' Uses the Fw2 variant, which returns allocation-summary rows with department codes
        ' attached, and runs for any category.
        resultData.BumonHaifuShukeiData = bumonHaifuShukeiDac07.SelectInfoFw2WithBumonCode(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        bumonHaifuShukeiDac07 = Nothing

        '経常費部門の場合、基本情報を取得する
        If KyotsuhiBumonKbnKyotsuhi.Equals(kyotsuhiBumon) Then
            '[FW]基本情報
            Dim basicDac As New ZaiBasicInfoDac
            ' Basic information is loaded only for category "1"; for any other value, including
            ' Nothing, BasicInfoData is not set here, and WriteData skips the basic update when it
            ' is Nothing. Calling Equals on the constant rather than on the argument keeps a
            ' Nothing argument from throwing.
            resultData.BasicInfoData = basicDac.SelectInfo(userContext.JimushoID,
                                                           userContext.Komonsaki.NaibuID,
                                                           Nothing, Nothing, 0)
            basicDac = Nothing
        End If


        Return resultData
    End Function

    ''' <summary>
    ''' [ZAI.BM] 配賦集計処理結果入力マスタ登録
    ''' </summary>
    ''' <param name="userContext">[IN]ユーザコンテキスト</param>
    ''' <param name="kyotsuhiBumon">[IN]経常費部門区分</param>
    ''' <param name="resultData">[IN]登録データクラス</param>
    ''' <remarks></remarks>
    Public Sub WriteData(ByVal userContext As Framework.Data.UserContextData,
                         ByVal kyotsuhiBumon As String,
                         ByVal resultData As Data.ZaiBmHaifuShukeiInputResultData)

        ' Declared outside the Try so the outer Finally can dispose it even when Create or Open
        ' throws.
        Dim con As SqlClient.SqlConnection = Nothing
        '履歴マスター登録用データクラス作成
        Dim dsHistoryMaster As New ZaiHistoryMasterData
        '更新日/時作成
        Dim updateTime As DateTime = Now

        ' The single timestamp taken above is reused for TimeStampDate and NLastUpdateTime on
        ' every history row, so all history from one save shares the same time.
        Try

            con = Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            ' Every DAC write below receives this connection and transaction, so deletes, inserts,
            ' the basic update and the history insert commit or roll back together.
            Dim trn As SqlClient.SqlTransaction = con.BeginTransaction()

            ' Holds BumonNaibuID strings for the delete pass, then is cleared and refilled for the
            ' modify pass.
            Dim listBumon As New List(Of String)
            Dim bumonDac As New CmmFw2ZaiKomonsakiBumonInfoDac
            Dim detailDac As New ZaiBasicInfoDac
            Dim changeDataFw2Bumon As CmmZaiKomonsakiBumonInfoData = Nothing

            ' The inner Try owns the transaction: any failure rolls back and rethrows to the outer
            ' handler, which wraps it.
            Try

                'データの変更内容を列挙
                '部門削除
                changeDataFw2Bumon = resultData.BumonInfo.GetChanges(DataRowState.Deleted)
                ' GetChanges returns Nothing when no row is in the deleted state, and the count
                ' check keeps the bulk deletes from running with an empty list.
                If changeDataFw2Bumon IsNot Nothing AndAlso 0 < changeDataFw2Bumon.M_CmmZaiKomonsakiBumonInfo.Count Then
                    ' Column values of deleted rows cannot be read. RejectChanges on this copy
                    ' restores their original values so BumonNaibuID, BumonCode and RowVersion can
                    ' be read below; resultData.BumonInfo itself is left as is.
                    changeDataFw2Bumon.RejectChanges()
                    For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In changeDataFw2Bumon.M_CmmZaiKomonsakiBumonInfo
                        listBumon.Add(row.BumonNaibuID.ToString())
                        '経常費部門、部門コードが設定されていれば
                        '履歴マスター登録作成してください。：削除
                        If kyotsuhiBumon = KyotsuhiBumonKbnKyotsuhi AndAlso
                            (Not row.BumonCode.Trim.Equals(String.Empty)) AndAlso
                            (Not row.IsRowVersionNull) Then
                            ' History "02" is written only for category "1" rows with a non-blank
                            ' code and a non-null RowVersion; e.g. a deleted row whose BumonCode
                            ' is "  " is still removed but gets no history.
                            AddHistoryMasterRow(userContext, dsHistoryMaster, "02", updateTime, row)
                        End If

                    Next
                    '共通部門（小）部門コード版に部門内部IDを使って一括削除を行う
                    bumonDac.DeleteInfoFw2BumonNaibuIDIkkatsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, listBumon, con, trn, userContext.SubSystemVersion)
                    '部門配賦集計（小）部門コード版に部門内部IDを使って一括削除を行う
                    Dim bumonHaifuShukeiDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac
                    ' The same ID list clears these departments' allocation-summary rows, for any
                    ' category.
                    bumonHaifuShukeiDac.DeleteInfoFw2BumonNaibuIDIkkatsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, listBumon, con, trn, userContext.SubSystemVersion)


                    '経常費部門時の場合の処理
                    If KyotsuhiBumonKbnKyotsuhi.Equals(kyotsuhiBumon) Then
                        '配賦基準（小）部門コード版に部門内部IDを使って一括削除を行う
                        Dim haifuHukeiritsuDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2HaifuKijunDac
                        ' For category "1" only, four more tables are cleared with the same list:
                        ' allocation basis, allocation rate, rate-calculation account and account
                        ' balance.
                        haifuHukeiritsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, listBumon, con, trn, userContext.SubSystemVersion)
                        '部門配賦率（小）部門コード版に部門内部IDを使って一括削除を行う
                        Dim bumonHaifuritsuDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuritsuDac
                        bumonHaifuritsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, listBumon, con, trn, userContext.SubSystemVersion)
                        '配賦率算出科目（小）部門コード版に部門内部IDを使って一括削除を行う
                        Dim haifuritsuSanshutsuKamokuDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2HaifuritsuSanshutsuKamokuDac
                        haifuritsuSanshutsuKamokuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, listBumon, con, trn, userContext.SubSystemVersion)
                        '部門科目残高（小）部門コード版に部門内部IDを使って一括削除を行う
                        Dim bumonKamokuZandakaDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonKamokuZandakaDac
                        bumonKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDIkkatsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, listBumon, con, trn, userContext.SubSystemVersion)
                    End If
                End If


                '　共通部門更新
                changeDataFw2Bumon = resultData.BumonInfo.GetChanges(DataRowState.Modified)
                '配列削除
                listBumon.Clear()

                ' Modified departments are saved by deleting their rows by BumonNaibuID and
                ' inserting the changed rows again, not by an update.
                If changeDataFw2Bumon IsNot Nothing AndAlso 0 < changeDataFw2Bumon.M_CmmZaiKomonsakiBumonInfo.Count Then
                    For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In changeDataFw2Bumon.M_CmmZaiKomonsakiBumonInfo
                        listBumon.Add(row.BumonNaibuID.ToString())

                        '経常費部門の場合、履歴マスターを作成する
                        '履歴マスター登録作成してください。：変更
                        If kyotsuhiBumon = KyotsuhiBumonKbnKyotsuhi Then
                            ' Looks up the row as it stood in BumonDataLoad by office, client and
                            ' department ID; a row that is not found there gets no history.
                            Dim bumonOldRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = resultData.BumonDataLoad.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.BumonNaibuID)
                            If Not bumonOldRow Is Nothing Then
                                ' History "01" is added only when the code or the name changed;
                                ' e.g. old "100"/"Sales" and new "100"/"Sales" with another column
                                ' edited writes no history.
                                If Not (bumonOldRow.BumonCode = row.BumonCode AndAlso bumonOldRow.BumonName = row.BumonName) Then
                                    AddHistoryMasterRow(userContext, dsHistoryMaster, "01", updateTime, row)
                                End If
                            End If
                        End If
                    Next

                    '共通部門（小）部門コード版に部門内部IDを使って一括削除を行う
                    bumonDac.DeleteInfoFw2BumonNaibuIDIkkatsu(userContext.JimushoID, userContext.Komonsaki.NaibuID, listBumon, con, trn, userContext.SubSystemVersion)
                    'DB更新
                    bumonDac.InsertInfo(changeDataFw2Bumon, con, trn, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '追加データが存在する場合
                '共通部門追加
                changeDataFw2Bumon = resultData.BumonInfo.GetChanges(DataRowState.Added)
                ' Unlike the delete and modify passes, there is no row-count check here, so the
                ' insert runs whenever GetChanges returns a set.
                If changeDataFw2Bumon IsNot Nothing Then
                    If kyotsuhiBumon = KyotsuhiBumonKbnKyotsuhi Then
                        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In changeDataFw2Bumon.M_CmmZaiKomonsakiBumonInfo.Rows
                            ' Every added row gets history "00" when the category is "1".
                            AddHistoryMasterRow(userContext, dsHistoryMaster, "00", updateTime, row)
                        Next
                    End If
                    ' Inserts come after the delete-and-reinsert of modified rows, within the same
                    ' transaction.
                    bumonDac.InsertInfo(changeDataFw2Bumon, con, trn, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '共通部門（小）の登録処理がすべて終わったあとに
                '基本情報テーブルの更新を行う
                '経常費部門の場合、基本情報を更新する
                '[FW]基本情報テーブル更新
                If KyotsuhiBumonKbnKyotsuhi.Equals(kyotsuhiBumon) AndAlso resultData.BasicInfoData IsNot Nothing Then
                    ' Skipped for other categories and whenever BasicInfoData is Nothing.
                    detailDac.UpdateInfo(resultData.BasicInfoData, con, trn, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '履歴マスター登録
                If dsHistoryMaster.M_ZaiHistoryMaster.Rows.Count <> 0 Then
                    Dim historyMasterDac As New ZaiHistoryMasterDac
                    ' TimeStampDate, set on each history row, is removed from the table before the
                    ' insert, so InsertInfo receives the rows without that column; NLastUpdateTime
                    ' still carries the same time.
                    dsHistoryMaster.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
                    ' History is inserted last, inside the transaction, so it is committed only if
                    ' every department write succeeded.
                    historyMasterDac.InsertInfo(dsHistoryMaster, con, trn, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                'コミット
                trn.Commit()

            Catch ex As Exception
                'ロールバック
                trn.Rollback()
                ' A bare Throw passes the original exception with its stack trace to the outer
                ' Catch.
                Throw

            Finally
                If con IsNot Nothing Then
                    ' The connection is closed here after commit or rollback, and the outer
                    ' Finally then disposes it.
                    con.Close()
                End If
                If changeDataFw2Bumon IsNot Nothing Then
                    changeDataFw2Bumon.Dispose()
                End If
                If bumonDac IsNot Nothing Then
                    bumonDac = Nothing
                End If
                If detailDac IsNot Nothing Then
                    detailDac = Nothing
                End If
            End Try

        Catch ex As Exception

            ' Every failure, including failure to open the connection, reaches callers as
            ' Pap05DBException with the original as the inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)

        Finally
            'DB切断
            If con IsNot Nothing Then
                con.Dispose()
            End If

        End Try

    End Sub
    ''' <summary>
    ''' Appends one history row to the shared data set without writing it to the database, taking
    ''' department ID, code and name from the N-prefixed columns of the given row; WriteData inserts
    ''' the collected rows once at the end.
    ''' </summary>
    Private Sub AddHistoryMasterRow(ByVal usercontext As Framework.Data.UserContextData,
                                    ByVal historyMaster As ZaiHistoryMasterData,
                                    ByVal actionKbn As String,
                                    ByVal updateTime As DateTime,
                                    ByVal afterRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
        Dim row As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = historyMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
        row.JimushoID = usercontext.JimushoID
        row.NaibuID = usercontext.Komonsaki.NaibuID
        ' The master kind is fixed at "3" for every row built here, while the account and
        ' sub-account IDs are set to null.
        row.MasterKbn = "3"
        row.TimeStampDate = updateTime
        row.ActionKbn = actionKbn
        row.UserID = usercontext.User.UserID
        row.SetKamokuNaibuIDNull()
        row.SetHojoNaibuIDNull()
        row.NBumonNaibuID = afterRow.NBumonNaibuID
        row.NCode = afterRow.NBumonCode
        row.NName = afterRow.NBumonName
        row.NLastUpdateUserID = usercontext.User.UserID
        row.NLastUpdateTime = updateTime
        historyMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(row)
    End Sub

End Class
