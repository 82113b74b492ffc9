' Loads and saves department-level master data for several input screens; each class pairs a
' SelectData that gathers typed DataSets through other DACs with a WriteData that applies a
' screen's edits. Every WriteData opens its own "Pap05DB" connection and runs all of its changes
' in one SqlTransaction. It commits only when every step succeeds; otherwise it rolls back,
' rethrows, and the outer handler wraps the error in Pap05DBException. Edits are picked out of the
' DataSets by row state with GetChanges, and the order of deleted, added and modified handling
' differs from class to class. The department write also builds history master rows and inserts
' them in the same transaction.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Data.SqlClient

''' <summary>
''' 03-01(1).部門別入力結果DACクラス
''' </summary>
''' <remarks>03-01(1).部門別入力結果のデータアクセスを行うクラス</remarks>
''' <history>
''' 2008.10.31:03-01(1).部門別入力結果
''' </history>
Public Class ZaiBmInputResultDac
    Inherits ZaiDacBase

#Region " 公開メソッド "

    ''' <summary>
    ''' ユーザーコンテキスト情報のデータを元に部門別入力結果を書き込みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="resultData">部門別入力結果データ</param>
    ''' <remarks>部門別入力結果データを書き込みます</remarks>
    ''' <history>
    ''' 2008.10.31:03-01(1).部門別入力結果
    ''' </history>
    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal resultData As ZaiBmInputResultData)

        ' Department internal IDs, as strings, to purge from the department info table. The
        ' deleted phase fills this list, and the modified phase replaces it with a fresh one.
        Dim bwBumonNaibuIDList As New List(Of String)
        ' Subset of IDs whose rows are also purged from the dependent tables (headcount/area,
        ' allocation totals and rates, balances, budget, yearly batch, sub-account balances). A
        ' row lands here only when its level is, or was, "0".
        Dim bwPlusBumonNaibuIDList As New List(Of String)

        ' Collects the history rows from all three phases so they can be inserted once at the end,
        ' inside the same transaction.
        Dim historyMasterDs As New ZaiHistoryMasterData

        ' Taken once before any work, so every history row written by this call shares the same
        ' update time.
        Dim updateTime As DateTime = Now

        Try

            Using cn As SqlConnection = Connection.Create("Pap05DB")

                cn.Open()

                ' Every DAC call below receives cn and tr, so all deletes and inserts commit or
                ' roll back together.
                Dim tr As SqlTransaction = cn.BeginTransaction

                ' Overwritten by each processed row and left holding the last row's values; those
                ' values scope every bulk delete call after the loops.
                Dim jimushoID As String
                Dim naibuID As Integer

                ' Declared before the Try so the Finally can clear them; they are created inside
                ' the Try, so a failure there also reaches the rollback.
                Dim previousFw2BumonInfoDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac
                Dim previousFw2BumonNinzuMensekiDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonNinzuMensekiDac
                Dim previousFw2BumonHaifuSyukeiDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac
                Dim previousFw2BumonHaifuritsuDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuritsuDac
                Dim previousFw2BumonKamokuZandakaDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonKamokuZandakaDac
                Dim previousFw2BumonYosanDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonYosanDac
                Dim previousFw2BumonKamokuNenIkkatsuDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonKamokuNenIkkatsuDac
                Dim previousFw2BumonHojoKamokuZandakaDac As Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHojoKamokuZandakaDac
                ' Starts as Nothing because the Finally disposes it only when a phase has assigned
                ' it.
                Dim bumonInfoData As CmmZaiKomonsakiBumonInfoData = Nothing

                Try

                    previousFw2BumonInfoDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac
                    previousFw2BumonNinzuMensekiDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonNinzuMensekiDac
                    previousFw2BumonHaifuSyukeiDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac
                    previousFw2BumonHaifuritsuDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHaifuritsuDac
                    previousFw2BumonKamokuZandakaDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonKamokuZandakaDac
                    previousFw2BumonYosanDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonYosanDac
                    previousFw2BumonKamokuNenIkkatsuDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonKamokuNenIkkatsuDac
                    previousFw2BumonHojoKamokuZandakaDac = New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonHojoKamokuZandakaDac

                    '2.1 ＤａｔａＳｅｔに対して「Deleted」のフィルタを実施する。
                    'フィルタされた内容の変更を取り消し、削除対象の行を取得する。
                    bumonInfoData = DirectCast(resultData.BumonInfo.GetChanges(DataRowState.Deleted), CmmZaiKomonsakiBumonInfoData)
                    ' GetChanges returns Nothing when no row is in the requested state, so an edit
                    ' with no deletions skips this whole phase.
                    If Not (bumonInfoData Is Nothing) Then

                        ' Reading values from a row in the Deleted state throws. Rejecting changes
                        ' on this copy returns the rows to Unchanged with their original values,
                        ' so the loop can read keys and names. The caller's dataset keeps its own
                        ' row states, because GetChanges returned a copy.
                        bumonInfoData.RejectChanges()

                        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Rows

                            jimushoID = row.JimushoID
                            naibuID = row.NaibuID
                            '一括削除用にDeleteがあった場合は、部門内部IDを記憶する
                            If "0".Equals(row.BumonLevel) Then
                                ' Only level "0" deleted rows also have their data purged from the
                                ' dependent tables.
                                bwPlusBumonNaibuIDList.Add(row.BumonNaibuID.ToString())
                            End If
                            ' Every deleted row, whatever its level, is removed from the
                            ' department info table.
                            bwBumonNaibuIDList.Add(row.BumonNaibuID.ToString())

                            ' 履歴マスタ登録
                            AddHistoryMasterRow(userContext, historyMasterDs, "02", updateTime, row)
                        Next

                        ' Skips the deletes when the change set holds no department rows, for
                        ' example when the deletions were in other tables of the dataset.
                        If bwBumonNaibuIDList.Count > 0 Then

                            '01 全部署、人員面積, 配賦率（部門別)  
                            previousFw2BumonInfoDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                            ' Dependent tables are purged only when at least one level "0"
                            ' department was deleted. For example, deleting IDs 12 (level "0") and
                            ' 15 (level "1") removes both from the info table but purges only 12
                            ' from the tables below.
                            If bwPlusBumonNaibuIDList.Count > 0 Then

                                '02 人員面積
                                previousFw2BumonNinzuMensekiDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 12:配賦集計
                                previousFw2BumonHaifuSyukeiDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 12:配賦集計
                                previousFw2BumonHaifuSyukeiDac.DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 13:配賦率（全工事科目）
                                previousFw2BumonHaifuritsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 13:配賦率（全工事科目）
                                previousFw2BumonHaifuritsuDac.DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '04 各科目毎月残高BumonKamokuZandaka（部門・科目・科区分別)
                                previousFw2BumonKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '05 各科目当初予算BumonYosan
                                previousFw2BumonYosanDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '05b 各科目年度一括(部門・科目・科区分別)
                                previousFw2BumonKamokuNenIkkatsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '07 予定補助科目毎月残高(各部門・各予定補助科目・月別）BumonHojoKamokuZandaka
                                previousFw2BumonHojoKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                            End If
                        End If
                    End If

                    '2.2 ＤａｔａＳｅｔに対して「Modified」のフィルタを実施する。
                    'フィルタされた内容を一括削除した後、追加処理を行う。 
                    bumonInfoData = DirectCast(resultData.BumonInfo.GetChanges(DataRowState.Modified), CmmZaiKomonsakiBumonInfoData)
                    ' Modified rows are written by deleting the stored departments and inserting
                    ' their current values again, not by an update statement.
                    If Not (bumonInfoData Is Nothing) Then

                        ' Fresh lists, so IDs from the deleted phase are not deleted a second
                        ' time.
                        bwBumonNaibuIDList = New List(Of String)
                        bwPlusBumonNaibuIDList = New List(Of String)

                        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Rows

                            jimushoID = row.JimushoID
                            naibuID = row.NaibuID
                            '一括削除用にModifiedがあった場合は、部門内部IDを記憶する
                            bwBumonNaibuIDList.Add(row.BumonNaibuID.ToString())

                            ' A modified row still keeps the value it had when loaded; this reads
                            ' that original level.
                            Dim bumonLevelOrg As String = CStr(row.Item("BumonLevel", DataRowVersion.Original))
                            ' Dependent data is purged only when a department moves away from
                            ' level "0". For example, "0" changed to "2" qualifies, while "1" to
                            ' "0" or "0" to "0" does not.
                            If "0".Equals(bumonLevelOrg) AndAlso Not "0".Equals(row.BumonLevel) Then
                                bwPlusBumonNaibuIDList.Add(row.BumonNaibuID.ToString())
                            End If

                            ' Finds the row as loaded from the database, keyed by the session's
                            ' office and client IDs plus this row's department ID. When nothing
                            ' matches, no history row is written for it.
                            Dim dbRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = resultData.BumonDataLoad.M_CmmZaiKomonsakiBumonInfo.FindByJimushoIDNaibuIDBumonNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.BumonNaibuID)
                            If Not (dbRow Is Nothing) Then
                                ' Only a code or name difference writes an "01" history row. For
                                ' example, code "A01" changed to "A02" is logged, while a level
                                ' change alone is not.
                                If dbRow.BumonCode <> row.BumonCode OrElse _
                                   dbRow.BumonName <> row.BumonName Then

                                    ' 履歴マスタ登録
                                    AddHistoryMasterRow(userContext, historyMasterDs, "01", updateTime, row)
                                End If
                            End If

                        Next

                        ' Removes the stored versions of every modified department first, so the
                        ' insert below writes each one once with its new values.
                        If bwBumonNaibuIDList.Count > 0 Then
                            '01 全部署、人員面積, 配賦率（部門別)  
                            previousFw2BumonInfoDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                            If bwPlusBumonNaibuIDList.Count > 0 Then

                                '02 人員面積
                                previousFw2BumonNinzuMensekiDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 12:配賦集計
                                previousFw2BumonHaifuSyukeiDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 12:配賦集計
                                previousFw2BumonHaifuSyukeiDac.DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 13:配賦率（全工事科目）
                                previousFw2BumonHaifuritsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '03 13:配賦率（全工事科目）
                                previousFw2BumonHaifuritsuDac.DeleteInfoFw2HaifusakiBumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '04 各科目毎月残高BumonKamokuZandaka（部門・科目・科区分別)
                                previousFw2BumonKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '05 各科目当初予算BumonYosan
                                previousFw2BumonYosanDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '05b 各科目年度一括(部門・科目・科区分別)
                                previousFw2BumonKamokuNenIkkatsuDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                                '07 予定補助科目毎月残高(各部門・各予定補助科目・月別）BumonHojoKamokuZandaka
                                previousFw2BumonHojoKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDIkkatsu(jimushoID, naibuID, bwPlusBumonNaibuIDList, cn, tr, userContext.SubSystemVersion)
                            End If
                        End If

                        ' The same DAC instance that ran the bulk deletes does the insert, typed
                        ' as CmmZaiKomonsakiBumonInfoDac. It receives the whole modified change
                        ' set.
                        Dim previousBumonInfoDac As CmmZaiKomonsakiBumonInfoDac = previousFw2BumonInfoDac
                        previousBumonInfoDac.InsertInfo(bumonInfoData, cn, tr, _
                                                        userContext.SubSystemVersion, userContext.User.UserID)

                    End If

                    '2.3 最後にＤａｔａＳｅｔに対して「Added」のフィルタを実施する。
                    bumonInfoData = DirectCast(resultData.BumonInfo.GetChanges(DataRowState.Added), CmmZaiKomonsakiBumonInfoData)
                    ' Added rows run last, after the deletions and modifications have been
                    ' written.
                    If Not (bumonInfoData Is Nothing) Then

                        ' Each added row gets an "00" history row, with no comparison against
                        ' loaded data.
                        For Each row As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In bumonInfoData.M_CmmZaiKomonsakiBumonInfo.Rows

                            ' 履歴マスタ登録
                            AddHistoryMasterRow(userContext, historyMasterDs, "00", updateTime, row)
                        Next

                        ' Added rows are inserted as one batch on the same connection and
                        ' transaction.
                        Dim previousBumonInfoDac As CmmZaiKomonsakiBumonInfoDac = previousFw2BumonInfoDac
                        previousBumonInfoDac.InsertInfo(bumonInfoData, cn, tr, _
                                                        userContext.SubSystemVersion, userContext.User.UserID)

                    End If

                    '***************************************************
                    '2.4 履歴マスタの登録
                    '***************************************************
                    ' 変更が発生している場合のみ処理を実行し、変更がない時には何もしない
                    If historyMasterDs.M_ZaiHistoryMaster.Rows.Count <> 0 Then

                        ' TimeStampDate was filled for every history row but is removed from the
                        ' table before the insert, so it is not handed to InsertInfo. The schema
                        ' change affects only this local dataset, which is disposed afterwards.
                        Dim historyMasterDac As New ZaiHistoryMasterDac

                        ' 履歴マスタから登録に不要なカラムを削除
                        historyMasterDs.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")

                        '登録処理
                        historyMasterDac.InsertInfo(historyMasterDs, cn, tr, _
                                                    userContext.SubSystemVersion, userContext.User.UserID)

                    End If

                    'コミット
                    tr.Commit()

                Catch
                    ' A failure in any phase, including the history insert, undoes every delete
                    ' and insert of this call before the exception moves on.
                    tr.Rollback()
                    ' A bare Throw keeps the original exception and stack trace; the outer Catch
                    ' wraps it.
                    Throw
                Finally
                    ' Only the references are cleared here; none of the DAC objects is disposed.
                    previousFw2BumonInfoDac = Nothing
                    previousFw2BumonNinzuMensekiDac = Nothing
                    previousFw2BumonHaifuSyukeiDac = Nothing
                    previousFw2BumonHaifuritsuDac = Nothing
                    previousFw2BumonKamokuZandakaDac = Nothing
                    previousFw2BumonYosanDac = Nothing
                    previousFw2BumonKamokuNenIkkatsuDac = Nothing
                    previousFw2BumonHojoKamokuZandakaDac = Nothing
                    ' Disposes whichever change set was assigned last, which is the one from the
                    ' last phase that found rows.
                    If Not (bumonInfoData Is Nothing) Then
                        bumonInfoData.Dispose()
                    End If
                    bumonInfoData = Nothing
                    If Not (historyMasterDs Is Nothing) Then
                        historyMasterDs.Dispose()
                    End If
                    historyMasterDs = Nothing
                    ' Closes before the Using block disposes the connection; this runs on both
                    ' success and failure.
                    cn.Close()
                End Try
            End Using
        Catch ex As Exception
            ' Every exception from opening, writing, committing or rolling back surfaces as
            ' Pap05DBException, with the original kept as the inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Sub
#End Region

#Region " プライベートメソッド "
    ''' <summary>
    ''' 履歴マスタを追加します
    ''' </summary>
    ''' <param name="usercontext">ユーザコンテキスト情報</param>
    ''' <param name="historyMaster">履歴マスタ</param>
    ''' <param name="actionKbn">処理区分</param>
    Private Sub AddHistoryMasterRow(ByVal usercontext As UserContextData, _
                                    ByVal historyMaster As ZaiHistoryMasterData, _
                                    ByVal actionKbn As String, _
                                    ByVal updateTime As DateTime, _
                                    ByVal afterRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)

        ' 履歴マスタデータ作成
        Dim histMaster As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = _
        historyMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow

        ' Builds one history row from the session's office and client IDs, MasterKbn "2", the
        ' caller's action code ("00" added, "01" modified, "02" deleted) and the shared timestamp.
        With histMaster
            .JimushoID = usercontext.JimushoID
            .NaibuID = usercontext.Komonsaki.NaibuID
            .MasterKbn = "2"
            .TimeStampDate = updateTime
            .ActionKbn = actionKbn
            ' The session user is recorded both as the acting user and as the last updater below.
            .UserID = usercontext.User.UserID
            ' 科目内部
            .SetKamokuNaibuIDNull()
            ' 補助内部
            .SetHojoNaibuIDNull()

            '後 名称
            .NBumonNaibuID = afterRow.NBumonNaibuID
            ' The after-values come from the row's NBumon columns. For deleted rows these are the
            ' original values restored by RejectChanges.
            .NCode = afterRow.NBumonCode
            .NName = afterRow.NBumonName
            ' 後 最終更新者ID
            .NLastUpdateUserID = usercontext.User.UserID
            ' 後 最終更新日時
            .NLastUpdateTime = updateTime
        End With
        ' 行追加
        historyMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(histMaster)

    End Sub
#End Region

End Class

''' <summary>
''' 03-01-(2).予算を考慮した残高入力結果DACクラス
''' </summary>
''' <remarks>03-01-(2).予算を考慮した残高入力結果のデータアクセスを行うクラス</remarks>
''' <history>
''' 2008.10.31:03-01-(2).予算を考慮した残高入力結果
''' </history>
Public Class ZaiBmNinzuMensekiInputResultDac
    Inherits ZaiDacBase

#Region " 公開メソッド "
    ''' <summary>
    ''' ユーザーコンテキスト情報のデータを元に部門人員面積入力結果を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>部門人員面積入力結果データ</returns>
    ''' <remarks>部門人員面積入力結果データを取得します</remarks>
    ''' <history>
    ''' 2008.10.31:03-01-(2).予算を考慮した残高入力結果
    ''' </history>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiBmNinzuMensekiInputResultData

        ' Assembles three independent reads into one result; no connection is opened by this
        ' method.
        Dim result As New ZaiBmNinzuMensekiInputResultData

        Dim bumonInfoDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.CmmFw2ZaiKomonsakiBumonInfoDac
        result.BumonInfo = bumonInfoDac.SelectInfoFw2BumonLevelAndKyotsuhiBumon(userContext.JimushoID, userContext.Komonsaki.NaibuID, "0", "0", Nothing, Nothing, 0)
        ' FW2分離で切り出し
        bumonInfoDac = Nothing

        Dim bumonNinzuMensekiDac As New ZaiBumonNinzuMensekiDac
        result.BumonNinzuMensekiInfo = bumonNinzuMensekiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        bumonNinzuMensekiDac = Nothing

        Dim basicInfoDac As New ZaiBasicInfoDac
        result.BasicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        basicInfoDac = Nothing

        Return result

    End Function

    ''' <summary>
    ''' ユーザーコンテキスト情報のデータを元に部門人員面積入力結果を書き込みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="resultData">部門人員面積入力結果データ</param>
    ''' <remarks>部門人員面積入力結果データを書き込みます</remarks>
    ''' <history>
    ''' 2008.10.31:03-01-(2).予算を考慮した残高入力結果
    ''' </history>
    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal resultData As ZaiBmNinzuMensekiInputResultData)


        ' Applies headcount/area edits as insert, then update, then writes basic info, all in one
        ' transaction. Rows in the Deleted state are not sent to the database by this method.
        Try

            Using cn As SqlConnection = Connection.Create("Pap05DB")

                cn.Open()

                Dim tr As SqlTransaction = cn.BeginTransaction

                Dim bumonNinzuMensekiDac As New ZaiBumonNinzuMensekiDac
                Dim basicInfoDac As New ZaiBasicInfoDac
                Dim bumonNinzuMensekiData As ZaiBumonNinzuMensekiData = Nothing

                Try

                    '部門人員面積マスタの更新
                    bumonNinzuMensekiData = _
                                   DirectCast(resultData.BumonNinzuMensekiInfo.GetChanges(DataRowState.Added), ZaiBumonNinzuMensekiData)
                    ' Nothing when there are no added rows; the same holds for the modified check
                    ' below.
                    If Not (bumonNinzuMensekiData Is Nothing) Then
                        bumonNinzuMensekiDac.InsertInfo(bumonNinzuMensekiData, cn, tr, _
                                                        userContext.SubSystemVersion, userContext.User.UserID)
                    End If

                    bumonNinzuMensekiData = DirectCast(resultData.BumonNinzuMensekiInfo.GetChanges(DataRowState.Modified), ZaiBumonNinzuMensekiData)
                    If Not (bumonNinzuMensekiData Is Nothing) Then
                        bumonNinzuMensekiDac.UpdateInfo(bumonNinzuMensekiData, cn, tr, _
                                                        userContext.SubSystemVersion, userContext.User.UserID)
                    End If

                    '基本情報マスタ（残高更新）
                    If Not (resultData.BasicInfoData Is Nothing) Then
                        ' The whole basic info dataset goes to UpdateInfo, not only its changed
                        ' rows.
                        basicInfoDac.UpdateInfo(resultData.BasicInfoData, cn, tr, _
                                                userContext.SubSystemVersion, userContext.User.UserID)
                    End If

                    'コミット
                    tr.Commit()

                Catch ex As Exception
                    ' Undoes the headcount and basic info writes together before rethrowing.
                    tr.Rollback()
                    Throw
                Finally
                    ' The connection is closed before the change set is disposed. Only the change
                    ' set assigned last, the modified one when present, is disposed.
                    cn.Close()
                    If Not (bumonNinzuMensekiData Is Nothing) Then
                        bumonNinzuMensekiData.Dispose()
                    End If
                    bumonNinzuMensekiDac = Nothing
                    basicInfoDac = Nothing
                End Try

            End Using

        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Sub
#End Region

End Class

''' <summary>
''' 03-01-(4).部門別予算入力結果DACクラス
''' </summary>
''' <remarks>03-01-(4).部門別予算入力結果のデータアクセスを行うクラス</remarks>
''' <history>
''' 2008.10.31:03-01-(4).部門別予算入力結果
''' </history>
Public Class ZaiBmYosanInputResultDac
    Inherits ZaiDacBase

#Region "公開メソッド"
    ''' <summary>
    ''' ユーザーコンテキスト情報のデータを元に部門別予算入力情報(Bm用）を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>部門別予算入力結果(BM用)データ</returns>
    ''' <remarks>部門別予算入力結果(BM用)を取得します</remarks>
    ''' <history>
    ''' 2008.10.31:03-01-(4).部門別予算入力結果
    ''' </history>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiBmYosanInputResultData

        ' Four independent reads for the budget screen: accounts, initial budget, division names
        ' and departments.
        Dim result As New ZaiBmYosanInputResultData
        ' 科目
        Dim kamokuDac As New ZaiKanjoKamokuDac
        result.KanjoKamokuData = kamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' 当初予算
        Dim bumonYosanDac As New ZaiBumonYosanDac
        result.BumonYosanData = bumonYosanDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' 予算区分用名称マスタ
        Dim kbnNameInfoDac As New ZaiKbnNameInfoDac
        ' Name master rows for the fixed name ID 6 under the session's office; the client ID is
        ' not passed.
        result.KbnNameInfoData = kbnNameInfoDac.SelectInfoFwKbnNameID(userContext.JimushoID, 6, Nothing, Nothing, 0)

        ' 部門情報
        Dim bumonInfoDac As New CmmZaiKomonsakiBumonInfoDac
        result.BumonInfoData = bumonInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result

    End Function

    ''' <summary>
    ''' 部門別予算入力情報(Bm用）を書き込む
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="resultData">部門別予算入力結果(Bm用)データ</param>
    ''' <remarks>部門別予算入力結果データを書き込みます</remarks>
    ''' <history>
    ''' 2008.10.31:03-01-(4).部門別予算入力結果
    ''' </history>
    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal resultData As ZaiBmYosanInputResultData)


        ' Applies budget edits in the order deleted, added, modified, all in one transaction.
        Try

            Using cn As SqlConnection = Connection.Create("Pap05DB")

                cn.Open()

                Dim tr As SqlTransaction = cn.BeginTransaction
                'マスタのインスタンスを生成
                Dim bumonYosanDac As New ZaiBumonYosanDac
                Dim bumonYosanData As ZaiBumonYosanData = Nothing
                Try
                    '部門別予算マスタの更新
                    bumonYosanData = _
                                   DirectCast(resultData.BumonYosanData.GetChanges(DataRowState.Deleted), ZaiBumonYosanData)
                    If Not (bumonYosanData Is Nothing) Then
                        ' Deleted rows are restored on this copy so their key columns can be read
                        ' for the deletes below.
                        bumonYosanData.RejectChanges()

                        For Each bumonYosanRow As ZaiBumonYosanData.M_ZaiBumonYosanRow In bumonYosanData.M_ZaiBumonYosan
                            ' Deletes one row per call by its full key: office, client,
                            ' department, account and period division.
                            bumonYosanDac.DeleteInfo(bumonYosanRow.JimushoID, bumonYosanRow.NaibuID, bumonYosanRow.BumonNaibuID, bumonYosanRow.KamokuNaibuID, bumonYosanRow.KiKbn, cn, tr, userContext.SubSystemVersion)
                        Next
                    End If

                    ' Deletes run before inserts, so a key removed and re-added in the same edit
                    ' is cleared before the new row goes in.
                    bumonYosanData = DirectCast(resultData.BumonYosanData.GetChanges(DataRowState.Added), ZaiBumonYosanData)
                    If Not (bumonYosanData Is Nothing) Then
                        bumonYosanDac.InsertInfo(bumonYosanData, cn, tr, _
                                                 userContext.SubSystemVersion, userContext.User.UserID)
                    End If

                    ' Modified budget rows are updated in place, unlike the department write,
                    ' which deletes and re-inserts them.
                    bumonYosanData = DirectCast(resultData.BumonYosanData.GetChanges(DataRowState.Modified), ZaiBumonYosanData)
                    If Not (bumonYosanData Is Nothing) Then
                        bumonYosanDac.UpdateInfo(bumonYosanData, cn, tr, _
                                                userContext.SubSystemVersion, userContext.User.UserID)
                    End If

                    'コミット
                    tr.Commit()

                Catch
                    ' Any failed delete, insert or update rolls back all budget changes of this
                    ' call.
                    tr.Rollback()
                    Throw
                Finally
                    ' Only the change set assigned last is disposed here.
                    cn.Close()
                    If Not (bumonYosanData Is Nothing) Then
                        bumonYosanData.Dispose()
                    End If
                    bumonYosanDac = Nothing
                End Try

            End Using

        Catch ex As Exception
            ' Wraps the failure in Pap05DBException, keeping the original as the inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Sub
#End Region

End Class

''' <summary>
''' 予実比較（部門別）DACクラス
''' </summary>
''' <remarks>予実比較（部門別）のデータアクセスを行うクラス</remarks>
''' <history>2018.04.03：予実比較戻し集計</history>
<Framework.Library.Attribute.ClassVersion("1.0.1")> _
Public Class ZaiBmYosanInyoResultDac
    Inherits ZaiDacBase

#Region " 公開メソッド "

    ''' <summary>
    ''' 科目別に必要な情報を取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="kbnNameID">名称ID</param>
    ''' <returns>予実比較（部門別）データ</returns>
    ''' <remarks>予実比較（部門別）のデータを取得します</remarks>
    Public Function SelectData(ByVal userContext As UserContextData _
        , ByVal kbnNameID As Integer) As ZaiBmYosanInyoResultData
        ' Name master rows for the caller-chosen kbnNameID plus basic info for the session's
        ' client; read-only, with no transaction.
        Dim result As New ZaiBmYosanInyoResultData
        Dim kbnNameDac As New ZaiKbnNameInfoDac
        result.ZaiKbnNameDs = kbnNameDac.SelectInfoFwKbnNameID(userContext.JimushoID, kbnNameID, Nothing, Nothing, 0)

        Dim basicInfoDac As New ZaiBasicInfoDac
        result.ZaiBasicInfoDs = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result
    End Function

#End Region

End Class

''' <summary>
''' 03-01-(3).残高を考慮した入力結果DACクラス
''' </summary>
''' <remarks>03-01-(3).残高を考慮した入力結果のデータアクセスを行うクラス</remarks>
''' <history>
''' 2008.10.31:03-01-(3).残高を考慮した入力結果
''' </history>
Public Class ZaiBmZandakaInputResultDac
    Inherits ZaiDacBase

#Region " 公開メソッド "

    ''' <summary>
    ''' ユーザーコンテキスト情報のデータを元に残高を考慮した入力結果を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>残高を考慮した入力結果データ</returns>
    ''' <remarks>残高を考慮した入力結果データを取得します</remarks>
    ''' <history>
    ''' 2008.10.31:03-01-(3).残高を考慮した入力結果
    ''' </history>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiBmZandakaInputResultData

        ' Four independent reads for the balance screen: accounts, basic info, departments and
        ' department account balances.
        Dim result As New ZaiBmZandakaInputResultData

        Dim kamokuDac As New ZaiKanjoKamokuDac
        result.KanjoKamokuData = kamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim basicInfoDac As New ZaiBasicInfoDac
        result.BasicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim bumonInfoDac As New CmmZaiKomonsakiBumonInfoDac
        result.BumonInfoData = bumonInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' The balance result can be Nothing, which WriteData checks before inserting.
        Dim bumonKamokuZandakaDac As New ZaiBumonKamokuZandakaDac
        ' 1件も存在しない場合は nothing となる
        result.BumonKamokuZandakaData = bumonKamokuZandakaDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result
    End Function

    ''' <summary>
    ''' ユーザーコンテキスト情報のデータを元に残高を考慮した入力結果を書き込みます。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="resultData">残高を考慮した入力結果データ</param>
    ''' <remarks>残高を考慮した入力結果データを書き込みます</remarks>
    ''' <history>
    ''' 2008.10.31:03-01-(3).残高を考慮した入力結果
    ''' </history>
    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal resultData As ZaiBmZandakaInputResultData)

        ' Replaces one department's balances for one period division, then updates basic info, all
        ' in one transaction.
        Try

            ' Created before the connection is opened and cleared in the inner Finally.
            Dim bumonKamokuZandakaDac As New ZaiBumonKamokuZandakaDac
            Dim basicInfoDac As New ZaiBasicInfoDac

            Using cn As SqlConnection = Connection.Create("Pap05DB")

                cn.Open()

                Dim tr As SqlTransaction = cn.BeginTransaction

                Try

                    ' 【2】部門科目ごとの残高を消し込む

                    ' 【2-1】03-07-01-006 部門内部ID, 03-07-01-003 科区分ごとに一括削除の実行

                    '03 13:配賦率（全工事科目），04 各科目（各科区分・各部門・月毎)BumonKamokuZandaka（部門・科目・科区分別)  delete
                    Dim bumonNaibnID As Integer = resultData.BumonNaibuID
                    ' The replace is scoped by the department and period division carried in
                    ' resultData, not by the rows themselves.
                    Dim kiKbn As Integer = resultData.KiKbn
                    ' FW2分離で切り出し
                    Dim previousBumonKamokuZandakaDac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2BumonKamokuZandakaDac
                    ' Clears every stored balance row for this department and period division
                    ' before the insert. For example, department 5 with division 1 loses all its
                    ' rows and then receives exactly the rows in BumonKamokuZandakaData.
                    previousBumonKamokuZandakaDac.DeleteInfoFw2BumonNaibuIDKiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, bumonNaibnID, kiKbn, cn, tr, userContext.SubSystemVersion)

                    ' 【2-2】03-07-01-006 部門科目残高マスタに対して、登録処理を行う
                    If Not (resultData.BumonKamokuZandakaData Is Nothing) _
                       AndAlso 0 < resultData.BumonKamokuZandakaData.M_ZaiBumonKamokuZandaka.Count Then
                        ' The whole table is inserted, not only its changed rows. When it is
                        ' Nothing or empty, the delete above leaves no rows for that department
                        ' and division.
                        bumonKamokuZandakaDac.InsertInfo(resultData.BumonKamokuZandakaData, cn, tr, _
                                                          userContext.SubSystemVersion, userContext.User.UserID)
                    End If

                    '【3】基本情報マスタ（残高更新）
                    If Not (resultData.BasicInfoData Is Nothing) Then
                        ' The whole basic info dataset is written in the same transaction as the
                        ' balances.
                        basicInfoDac.UpdateInfo(resultData.BasicInfoData, cn, tr, _
                                                userContext.SubSystemVersion, userContext.User.UserID)
                    End If

                    'コミット
                    tr.Commit()

                Catch
                    ' Restores the deleted balances if the insert or the basic info update fails.
                    tr.Rollback()
                    Throw
                Finally
                    cn.Close()
                    bumonKamokuZandakaDac = Nothing
                    basicInfoDac = Nothing
                End Try

            End Using

        Catch ex As Exception
            ' Wraps the failure in Pap05DBException, keeping the original as the inner exception.
            Throw New Pap05DBException("データベースアクセス時に例外が発生しました", ex)
        End Try
    End Sub
#End Region

End Class
