' Loads and saves the assignments of project departments to allocation-target and common-cost
' departments. SelectData builds the screen dataset from basic info, the department assignments
' and the name entries for ID 92. WriteData splits the edited rows by RowState, replaces the
' stored assignments inside one transaction, purges data for removed department IDs and writes
' history rows. After a successful commit it recalculates the project posting category.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' Stateless apart from what BusinessLogicBase holds; each call creates its own DAC and logic
''' objects.
''' </summary>
Public Class ZaiPjHaifusakiInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 初期データの取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>ZaiPjHaifusakiInputData</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiPjHaifusakiInputData

        ' Every property of the result is filled from a separate read, so none of these reads
        ' depends on the others.
        Dim result As New ZaiPjHaifusakiInputData

        '基本情報取得
        result.ZaiBasicInfo = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)

        '配分先部門、共通費部門に登録されているプロジェクト部門を取得
        result.CmmZaiBumonInfo = New ZaiFwBumonLogic().GetKomonsakiBumonInfo(userContext)

        'CMメッセージ取得
        Dim kbnNameDac As New ZaiKbnNameInfoDac
        ' Uses the same name ID 92 that the output logic filters on, read here by office ID only.
        result.ZaiKbnNameInfo = kbnNameDac.SelectInfoFwKbnNameID(userContext.JimushoID, 92, Nothing, Nothing, 0)

        Return result

    End Function

    ''' <summary>
    ''' 入力データの登録
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="haifusakiData">登録するデータ</param>
    ''' <remarks></remarks>
    Public Sub WriteData(ByVal userContext As UserContextData, ByVal haifusakiData As ZaiPjHaifusakiInputData, ByVal historyMaster As ZaiHistoryMasterData)

        '登録対象のデータを取得
        Dim regData As New CmmZaiKomonsakiBumonInfoData
        ' regData and delData are separate datasets, so importing rows leaves the caller's dataset
        ' untouched.
        Dim delData As New CmmZaiKomonsakiBumonInfoData

        ' Rows with state Detached are not enumerated by a table and fall through, as do any
        ' states not listed below.
        For Each mdr As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In haifusakiData.CmmZaiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Rows
            Select Case mdr.RowState

                '変更、追加
                Case DataRowState.Unchanged, DataRowState.Added, DataRowState.Modified
                    ' Unchanged rows are imported too, so regData holds every surviving row; the
                    ' later delete-then-insert needs the full set, not just edits.
                    regData.M_CmmZaiKomonsakiBumonInfo.ImportRow(mdr)

                    '削除
                Case DataRowState.Deleted
                    ' ImportRow keeps the Deleted state and the original values, which the ID loop
                    ' below reads.
                    delData.M_CmmZaiKomonsakiBumonInfo.ImportRow(mdr)
            End Select
        Next

        Dim dbConnection As SqlConnection = Nothing
        Dim transaction As SqlTransaction = Nothing

        Try
            'コネクションの作成、オープン
            dbConnection = Connection.Create("Pap05DB")
            dbConnection.Open()

            'トランザクションの作成
            transaction = dbConnection.BeginTransaction()

            '入力データ登録
            Dim regDac As New CmmZaiKomonsakiBumonInfoDac
            Dim jimushoID As String = userContext.JimushoID
            Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
            Dim subSystemVersion As Integer = userContext.SubSystemVersion
            ' Deleting all rows for this office and client before inserting makes the store equal
            ' to regData; both run on one transaction, so a failed insert rolls back the delete.
            regDac.DeleteInfo(jimushoID, komonsakiNaibuID, dbConnection, transaction, subSystemVersion)
            regDac.InsertInfo(regData, dbConnection, transaction, subSystemVersion, userContext.User.UserID)

            '都道府県名に関しては,削除されたものに関して全削除を実行
            '文字列で削除されるプロジェクト部門内部IDを結合し全削除SPに渡す
            Dim filter As String = String.Empty
            For Each mdr As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow In delData.M_CmmZaiKomonsakiBumonInfo.Rows
                ' A Deleted row has no Current version, so the ID must come from the Original
                ' version.
                Dim bumonNaibuID As Integer = NullReplace.NInt(mdr.Item("BumonNaibuID", DataRowVersion.Original))
                ' Negative IDs are skipped. Example: deleted rows with IDs 3, -1 and 7 give the
                ' string "3,7".
                If bumonNaibuID >= 0 Then
                    If filter <> String.Empty Then
                        filter += ","
                    End If
                    filter += bumonNaibuID.ToString
                End If
            Next

            ' The purge runs only when at least one ID was collected.
            If filter <> String.Empty Then
                Dim allDac As New ZaiPjAllDeleteDac
                allDac.DeleteProject(jimushoID, komonsakiNaibuID, filter, dbConnection, transaction, subSystemVersion)
            End If

            '履歴マスタへの登録
            If historyMaster.M_ZaiHistoryMaster.Rows.Count <> 0 Then
                Dim historyDac As New ZaiHistoryMasterDac
                '履歴マスタのタイムスタンプ列削除
                historyMaster.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
                ' The TimeStampDate column is removed from the caller's table itself, so the table
                ' lacks it after this call.
                historyDac.InsertInfo(historyMaster, dbConnection, transaction, userContext.SubSystemVersion, userContext.User.UserID)
            End If

            'コミット
            transaction.Commit()

            'クローズ
            dbConnection.Close()

        Catch ex As Exception
            'ロールバック
            If Not transaction Is Nothing Then
                ' Rollback runs only if the transaction was started; Throw rethrows the original
                ' exception with its stack.
                transaction.Rollback()
            End If
            Throw
        Finally
            '破棄
            If Not transaction Is Nothing Then
                ' Disposal runs on both paths; on success the connection was already closed inside
                ' the Try.
                transaction.Dispose()
            End If
            If Not dbConnection Is Nothing Then
                dbConnection.Dispose()
            End If
        End Try

        '場費のプロジェクト計上区分を設定する
        Dim pjGenkaLogic As New ZaiFwPjGenkaCalcLogic
        ' Reached only after a commit, since failures rethrow; this runs outside the transaction
        ' and the connection used above.
        pjGenkaLogic.SetProjectCalcKbn(userContext)

    End Sub
End Class
