' Three import routines hand rows of ShiwakeData.C_ZaiShiwakeListInputControlUse to
' WriteShiwakeMeisai and fold each write result into the caller's result and counters. The receipt
' and shared routines walk the table and write one group of rows per UniqueKey. They stamp every
' row of each group with a completed or error status and merge the returned extension data. The
' receipt routine then removes completed vouchers from the grid and refreshes each row's amount
' area, while the bank routine writes the whole table in one call. Each routine shows the
' frmProgress field's dialog before work starts and closes, disposes and clears it in Finally, so
' the field is Nothing again on exit.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

#Region "プロパティ定義"

#Region "フィンテック連携関連プロパティ"


#End Region

#End Region

    '------------------------------------------------------------------------------------------
    '   機能      : 証憑の単票登録
    '------------------------------------------------------------------------------------------
    Private Sub ShiwakeDataImportForReceipt(ByRef result As ZaiFw2ShiwakeListInputImportResultData,
                                            ByRef shiwakeToCreateData As ZaiFw2ShwaikeListInputControlShiwakeToCreateData,
                                            ByRef counters As shiwakeWriteResultInfo,
                                            ByRef minDenpyoDate As DateTime)

        ' The dialog lives in the frmProgress field, and the outer Finally closes and clears that
        ' field, so it must still refer to this dialog when the routine ends.
        frmProgress = New JalnorexProgressDialog

        ' Maximum counts only the rows flagged for import, while Value later advances by the size
        ' of each written group; with flagged keys A, A, B the bar ends at 2 + 1 = 3 of 3.
        frmProgress.Maximum =
            ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(
                Function(x)
                    Return x.ImportFlg
                End Function
            ).Count

        frmProgress.Minimum = 0
        frmProgress.Title = "仕訳取込中....."
        frmProgress.Message = "証憑イメージ登録中です。" & ControlChars.CrLf &
                              "しばらくお待ちください。"
        frmProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Segmented
        frmProgress.UseCancel = False

        frmProgress.Show(ParentForm)

        ' A new extension dataset is created before the loop so that each group's
        ' M_ZaiShiwakeDenpyoExtension rows can be merged into it; if an exception occurs, it keeps
        ' the groups merged before the failure.
        result.ShiwakeDenpyoExtensionData = New ZaiShiwakeDenpyoExtensionData

        Try
            Dim i As Integer

            ' kigyoId is looked up only when at least one row is flagged for import and only while
            ' it is still empty, so a non-empty value from an earlier import is reused as is.
            For i = 0 To ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1

                Dim shiwakeUseRow = ShiwakeData.C_ZaiShiwakeListInputControlUse(i)

                If shiwakeUseRow.ImportFlg = False Then Continue For

                If kigyoId = String.Empty Then
                    kigyoId = fintechUILogic.GetKigyoIdSetFinUserID(UserContext)
                End If

            Next

            ' Only a flagged row whose key differs from the previous flagged row's key starts a
            ' group, so consecutive rows A, A, B give two writes: one for A and one for B.
            Dim befUniqueKey As String = String.Empty

            For rowIndex As Integer = 0 To ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1

                Dim shiwakeUseRow = ShiwakeData.C_ZaiShiwakeListInputControlUse(rowIndex)
                If shiwakeUseRow.ImportFlg = False Then Continue For
                If shiwakeUseRow.UniqueKey = befUniqueKey Then Continue For
                befUniqueKey = shiwakeUseRow.UniqueKey

                ' The group holds every table row with this UniqueKey, flagged or not, sorted by
                ' RowKey before it is passed to WriteShiwakeMeisai.
                Dim denpyoShiwakeRows = ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(
                    Function(x)
                        Return x.UniqueKey = shiwakeUseRow.UniqueKey
                    End Function
                ).OrderBy(
                    Function(x)
                        Return x.RowKey
                    End Function
                ).ToArray

                If denpyoShiwakeRows.Count = 0 Then Continue For

                ' The image hash is looked up by the file name of the row that started the group
                ' and passed to WriteShiwakeMeisai along with that row's UniqueKey.
                Dim imageAnalysisInstructDataOp = ImageAnalysisInstructData(shiwakeUseRow.FileName)
                Dim writeResult As shiwakeWriteResultInfo = Nothing

                writeResult = WriteShiwakeMeisai(denpyoShiwakeRows,
                                                 imageAnalysisInstructDataOp.ImageHash,
                                                 shiwakeUseRow.UniqueKey,
                                                 shiwakeToCreateData,
                                                 minDenpyoDate)

                ' One write result covers the whole group, so an error marks every row of the
                ' group. The status text matters later: only rows holding "取込完了" are removed from
                ' the grid.
                For Each shiwakeRow In denpyoShiwakeRows

                    If writeResult.IsError Then
                        shiwakeRow.Status = "取込エラー"
                    Else
                        shiwakeRow.Status = "取込完了"
                    End If
                Next

                result.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.Merge(writeResult.shiwakeEx.M_ZaiShiwakeDenpyoExtension)

                ' Counters are added to, not replaced, so the totals run across all groups on top
                ' of whatever values the caller passed in.
                counters.ShiwakeCount = counters.ShiwakeCount + writeResult.ShiwakeCount
                counters.BunriCount = counters.BunriCount + writeResult.BunriCount
                counters.ErrorCount = counters.ErrorCount + writeResult.ErrorCount
                counters.DeleteCount = counters.DeleteCount + writeResult.DeleteCount

                frmProgress.Value += denpyoShiwakeRows.Count

            Next

            dgdShiwakeDenpyo.ActiveMRowIndex = 0

            Dim deleteUnqKeyList = New List(Of String)
            Dim completeUnqKeyList = New List(Of String)
            ' Redraw is turned off only if it was on, and the Finally restores it only in that
            ' case, so a grid whose drawing was already suspended stays suspended.
            Dim redraw = dgdShiwakeDenpyo.Redraw

            Try

                If redraw = True Then
                    dgdShiwakeDenpyo.Redraw = False
                End If
                '画面から行削除
                For idx As Integer = ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1 To 0 Step -1
                    ' The loop walks backwards because Remove shifts later rows down; a forward
                    ' loop would skip the row after each removal.
                    Dim ShiwakeUse = ShiwakeData.C_ZaiShiwakeListInputControlUse(idx)
                    If ShiwakeUse.Status = "取込完了" Then
                        ' For image types 3, 4 and 5 the key is only noted as completed. Other
                        ' types queue the key so that the voucher's remaining rows are removed
                        ' too. Either way, the completed row itself is removed here.
                        If ShiwakeUse.ImageType = "4" OrElse ShiwakeUse.ImageType = "3" OrElse ShiwakeUse.ImageType = "5" Then
                            ' 合計仕入・売上 OR 担当者仮払金精算 OR 信販売上の場合
                            If completeUnqKeyList.Contains(ShiwakeUse.UniqueKey) = False Then
                                completeUnqKeyList.Add(ShiwakeUse.UniqueKey)
                            End If
                        Else
                            ' 通常の場合
                            If deleteUnqKeyList.Contains(ShiwakeUse.UniqueKey) = False Then
                                deleteUnqKeyList.Add(ShiwakeUse.UniqueKey)
                            End If
                        End If
                        ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Remove(ShiwakeUse)
                    End If
                Next
                ' AcceptChanges marks every remaining row Unchanged, so the status values written
                ' during the import no longer show as pending edits.
                ShiwakeData.C_ZaiShiwakeListInputControlUse.AcceptChanges() ' 変更を保存
            Catch
                ' The exception is rethrown after the Finally restores Redraw, so the outer Catch
                ' reports it.
                Throw
            Finally
                If redraw = True Then
                    dgdShiwakeDenpyo.Redraw = True
                End If
            End Try

            For Each unqKey In completeUnqKeyList
                ' A completed key of type 3, 4 or 5 joins the delete list only when no row with
                ' that key is left after the removal pass. Keys that still have rows keep them on
                ' screen.
                If ShiwakeData.C_ZaiShiwakeListInputControlUse.FirstOrDefault(Function(x) x.UniqueKey = unqKey) Is Nothing Then
                    ' 作成される仕訳の１行目が設定済みのため作成されない。この為、その場合は削除
                    deleteUnqKeyList.Add(unqKey)
                End If
            Next

            '削除した仕訳の残りの行も画面から削除
            For idx As Integer = ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1 To 0 Step -1
                ' The second backward pass removes every row still in the table whose key is in
                ' the delete list, using the same reverse order so removals do not skip rows.
                Dim shiwakeUse = ShiwakeData.C_ZaiShiwakeListInputControlUse(idx)
                If deleteUnqKeyList.Contains(shiwakeUse.UniqueKey) = True Then
                    ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Remove(shiwakeUse)
                End If
            Next

            ' After the table edits, KingakuAreaControl runs for each row still in
            ' dgdShiwakeDenpyo.MRows, passing the row index with Nothing or False for every other
            ' argument.
            For RowIdx As Integer = 0 To dgdShiwakeDenpyo.MRows.Count - 1

                KingakuAreaControl(RowIdx, Nothing, False, False, Nothing, Nothing)

            Next


        Catch ex As Exception
            ' Row statuses, counters and merged extension rows set before the failure are left as
            ' they are. Only result.Status is changed to report the error.
            UIUtil.ShowErrorMessage("登録処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Errored
        Finally
            ' This runs on success and on failure, so the dialog never outlives the import and the
            ' field is left Nothing for the next routine.
            If Not frmProgress Is Nothing Then
                frmProgress.Close()
                frmProgress.Dispose()
                frmProgress = Nothing
            End If
        End Try
        Exit Sub
    End Sub


    '------------------------------------------------------------------------------------------
    '   機能      : 証憑の一括登録
    '------------------------------------------------------------------------------------------
    Private Sub ShiwakeDataImportForShared(ByRef result As ZaiFw2ShiwakeListInputImportResultData,
                                           ByRef shiwakeToCreateData As ZaiFw2ShwaikeListInputControlShiwakeToCreateData,
                                           ByRef counters As shiwakeWriteResultInfo,
                                           ByRef minDenpyoDate As DateTime)

        ' Setup matches the receipt import, but the message refers to journal import and no rows
        ' are removed from the grid afterwards.
        frmProgress = New JalnorexProgressDialog

        frmProgress.Maximum =
            ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(
                Function(x)
                    Return x.ImportFlg
                End Function
            ).Count
        frmProgress.Minimum = 0
        frmProgress.Title = "仕訳取込中....."
        frmProgress.Message = "仕訳取込中です。" & ControlChars.CrLf &
                              "しばらくお待ちください。"
        frmProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Segmented
        frmProgress.UseCancel = False

        frmProgress.Show(ParentForm)

        result.ShiwakeDenpyoExtensionData = New ZaiShiwakeDenpyoExtensionData

        Try
            Dim i As Integer

            For i = 0 To ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1

                Dim shiwakeUseRow = ShiwakeData.C_ZaiShiwakeListInputControlUse(i)

                If shiwakeUseRow.ImportFlg = False Then Continue For

                If kigyoId = String.Empty Then
                    kigyoId = fintechUILogic.GetKigyoIdSetFinUserID(UserContext)
                End If

            Next

            Dim befUniqueKey As String = String.Empty

            For rowIndex As Integer = 0 To ShiwakeData.C_ZaiShiwakeListInputControlUse.Rows.Count - 1

                Dim shiwakeUseRow = ShiwakeData.C_ZaiShiwakeListInputControlUse(rowIndex)
                If shiwakeUseRow.ImportFlg = False Then Continue For
                If shiwakeUseRow.UniqueKey = befUniqueKey Then Continue For
                befUniqueKey = shiwakeUseRow.UniqueKey

                ' Groups are ordered by GroupIndex1 and then GroupIndex2 instead of RowKey; for
                ' example, pairs (1,2), (1,1), (2,1) are written as (1,1), (1,2), (2,1).
                Dim denpyoShiwakeRows = ShiwakeData.C_ZaiShiwakeListInputControlUse.Where(
                    Function(x)
                        Return x.UniqueKey = shiwakeUseRow.UniqueKey
                    End Function
                ).OrderBy(
                    Function(x)
                        Return x.GroupIndex1
                    End Function
                ).ThenBy(
                    Function(x)
                        Return x.GroupIndex2
                    End Function
                ).ToArray

                If denpyoShiwakeRows.Count = 0 Then Continue For

                Dim writeResult As shiwakeWriteResultInfo = Nothing

                ' No image hash is passed here (Nothing), unlike the receipt import, which
                ' supplies the hash from the row's file.
                writeResult = WriteShiwakeMeisai(denpyoShiwakeRows,
                                                 Nothing,
                                                 shiwakeUseRow.UniqueKey,
                                                 shiwakeToCreateData,
                                                 minDenpyoDate)

                ' Besides the status text, StaticStatus is set to 99 on error and 90 on
                ' completion. The rows stay in the table with these values.
                For Each shiwakeRow In denpyoShiwakeRows

                    If writeResult.IsError Then
                        shiwakeRow.Status = "取込エラー"
                        shiwakeRow.StaticStatus = 99
                    Else
                        shiwakeRow.Status = "取込完了"
                        shiwakeRow.StaticStatus = 90
                    End If
                Next

                ' Each group's extension rows are merged into the dataset created before the loop,
                ' and the counters below add up across groups.
                result.ShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtension.Merge(writeResult.shiwakeEx.M_ZaiShiwakeDenpyoExtension)

                counters.ShiwakeCount = counters.ShiwakeCount + writeResult.ShiwakeCount
                counters.BunriCount = counters.BunriCount + writeResult.BunriCount
                counters.ErrorCount = counters.ErrorCount + writeResult.ErrorCount
                counters.DeleteCount = counters.DeleteCount + writeResult.DeleteCount

                frmProgress.Value += denpyoShiwakeRows.Count

            Next

        Catch ex As Exception
            ' As in the receipt import, the exception is shown to the user and reported through
            ' result.Status; it is not rethrown.
            UIUtil.ShowErrorMessage("登録処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Errored
        Finally
            If Not frmProgress Is Nothing Then
                frmProgress.Close()
                frmProgress.Dispose()
                frmProgress = Nothing
            End If
        End Try
        Exit Sub
    End Sub

    '------------------------------------------------------------------------------------------
    '   機能      : 入金・出金インポート(OneSelect対応のため、1件のみ)
    '------------------------------------------------------------------------------------------
    Private Sub ShiwakeDataImportForBankBillOne(ByRef result As ZaiFw2ShiwakeListInputImportResultData,
                                           ByRef shiwakeToCreateData As ZaiFw2ShwaikeListInputControlShiwakeToCreateData,
                                           ByRef counters As shiwakeWriteResultInfo,
                                           ByRef minDenpyoDate As DateTime)

        ' No Minimum or Maximum is set; the bar's text and a wait message are turned on instead,
        ' since the write is one call with no per-group steps.
        frmProgress = New JalnorexProgressDialog

        frmProgress.Title = "仕訳取込中....."
        frmProgress.Message = "仕訳取込中です。" & ControlChars.CrLf &
                              "しばらくお待ちください。"
        frmProgress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Segmented
        frmProgress.UseCancel = False
        frmProgress.TextVisible = True
        frmProgress.UseWaitMessage = True

        frmProgress.Show(ParentForm)


        Try
            ' The whole table goes to WriteShiwakeMeisai in a single call, with no image hash and
            ' an empty key, without filtering on ImportFlg or grouping by UniqueKey.
            Dim writeResult As shiwakeWriteResultInfo = WriteShiwakeMeisai(ShiwakeData.C_ZaiShiwakeListInputControlUse.ToArray,
                                                                           Nothing,
                                                                           String.Empty,
                                                                           shiwakeToCreateData,
                                                                           minDenpyoDate)

            '取込件数の設定
            counters.ShiwakeCount = writeResult.ShiwakeCount
            ' Like ShiwakeCount above, these counters are overwritten rather than added to, so any
            ' totals the caller passed in are replaced by this single write's figures.
            counters.BunriCount = writeResult.BunriCount
            counters.ErrorCount = writeResult.ErrorCount
            counters.DeleteCount = writeResult.DeleteCount

            ' Here a write error also sets result.Status to Errored, whereas the other two
            ' routines only mark rows on a write error. result.ShiwakeDenpyoExtensionData is not
            ' assigned in this routine.
            If writeResult.IsError = True Then
                result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Errored
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("登録処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            result.Status = ZaiFw2ShiwakeListInputImportResultData.StatusType.Errored
        Finally
            ' Whether the write succeeded or raised an exception, the dialog is closed, disposed
            ' and the field cleared before returning.
            If Not frmProgress Is Nothing Then
                frmProgress.Close()
                frmProgress.Dispose()
                frmProgress = Nothing
            End If
        End Try

    End Sub

End Class
