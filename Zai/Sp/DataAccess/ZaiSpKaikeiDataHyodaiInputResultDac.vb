' Loads and saves the data behind the heading input/output screen: export instruction rows, their
' detail rows and category name data. Both SelectData and UpdateData branch on
' userContext.User.IsKomonsakiUser. Client users read and write through the ...UserDac classes,
' called with the office ID and the user ID. Office users go through office-level DACs instead,
' called with the office ID and the client's internal ID. On save, a client user's rows are first
' copied from the office-shaped typed rows into user-shaped rows. Every delete and insert in
' UpdateData runs on one connection inside one transaction, so the whole save commits together or
' rolls back together.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw

''' ------------------------------------------------------------------------------------------------------------------------               
''' <summary>
''' 会別管理会計_表題入出力結果の処理クラス
''' </summary>
''' ------------------------------------------------------------------------------------------------------------------------
Public Class ZaiSpKaikeiDataHyodaiInputResultDac
    Inherits ZaiDacBase

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' 会別管理会計_表題入出力結果 データセットを返します。
    ''' </summary>
    ''' <returns>会別管理会計_表題入出力結果 データセット</returns>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSpKaikeiDataHyodaiInputResultData

        ' Every DAC call below is made without a connection or transaction from this class, and
        ' any failure in any of them is rethrown as a Pap05DBException.
        Try

            Dim resultData As New ZaiSpKaikeiDataHyodaiInputResultData

            ' The branch decides which table family is read. Client users get rows selected by
            ' office ID plus user ID, while office users get rows selected by office ID alone.
            If userContext.User.IsKomonsakiUser = True Then
                ' 顧問先別事務所の場合

                ' ＜会別管理会計＞顧問先ユーザー用データ書出指示Dacを実行
                Dim exportDac As New ZaiKaikeiDataExportShijiUserDac
                Dim exportData As New ZaiKaikeiDataExportShijiUserData
                ' 顧問先用の表題入力データ
                resultData.ZaiKaikeiDataExportShiji = _
                    exportDac.SelectInfoUser(userContext.JimushoID, _
                                                 userContext.User.UserID, _
                                                 Nothing, _
                                                 Nothing, _
                                                 0)
                ' ＜会別管理会計＞会別管理会計データ書出指示User(ユーザー)Dacを実行
                Dim exportShosaiDac As New ZaiKaikeiDataExportShijiShosaiUserDac
                Dim exportShosaiData As New ZaiKaikeiDataExportShijiShosaiUserData
                ' 顧問先用の表題入力詳細データ
                resultData.ZaiKaikeiDataExportShijiShosai = _
                    exportShosaiDac.SelectInfoUser(userContext.JimushoID, _
                                                        userContext.User.UserID, _
                                                        Nothing, _
                                                        Nothing, _
                                                        0)
            Else
                ' 事務所の場合

                ' ＜会別管理会計＞会別管理会計データ書出指示Dacを実行
                Dim zaiKaikeiDataExportShijiDac As New ZaiSpKaikeiDataExportShijiDac
                ' The office branch calls SelectHyodaiInput on both DACs with only the office ID.
                ' For the detail rows, this means every detail of the office, sorted by
                ' SerialNumber and then SortNumber.
                resultData.ZaiKaikeiDataExportShiji = zaiKaikeiDataExportShijiDac.SelectHyodaiInput(userContext.JimushoID)
                ' ＜会別管理会計＞会別管理会計データ書出指示詳細Dacを実行
                Dim zaiKaikeiDataExportShijiShosaiDac As New ZaiSpKaikeiDataExportShijiShosaiDac
                resultData.ZaiKaikeiDataExportShijiShosai = zaiKaikeiDataExportShijiShosaiDac.SelectHyodaiInput(userContext.JimushoID)

            End If

            ' 区分名称取得データ
            Dim kbnNameInfoDac As New ZaiKbnNameInfoDac
            ' Category names are read in both branches, using the office ID and the client's
            ' internal ID from the context.
            resultData.KbnNameInfoData = _
                kbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            Return resultData

        Catch ex As Exception
            ' All exception types are wrapped here, including exceptions from the called DACs, so
            ' the caller receives only a Pap05DBException.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

    End Function

    ''' ------------------------------------------------------------------------------------------------------------------------               
    ''' <summary>
    ''' 会別管理会計_表題入出力結果情報を登録します。
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="resultData">更新条件と更新データ</param>
    ''' ------------------------------------------------------------------------------------------------------------------------
    Public Sub UpdateData(ByVal userContext As UserContextData, _
                          ByVal resultData As ZaiSpKaikeiDataHyodaiInputResultData)


        ' データベース接続オブジェクト
        Dim connectionObject As SqlConnection = Nothing
        ' トランザクションオブジェクト
        Dim transactionObject As SqlTransaction

        ' This method opens its own connection from the "Pap05DB" setting rather than accepting
        ' one from the caller. That connection and its transaction are handed to every delete and
        ' insert below.
        Try
            ' データベース接続オブジェクトを生成
            connectionObject = Connection.Create("Pap05DB")
            ' データベース接続

            connectionObject.Open()
            ' トランザクション開始
            transactionObject = connectionObject.BeginTransaction()


            ' The inner Try rolls back on any exception and then rethrows it. The outer handler
            ' wraps only a SqlException in Pap05DBException, so any other exception type reaches
            ' the caller unwrapped.
            Try
                ' The same flag used in SelectData picks the target tables here, so a screen is
                ' saved back into the table family it was loaded from.
                If userContext.User.IsKomonsakiUser = True Then
                    ' 顧問先別事務所の場合

                    '----------------------------------------
                    ' 会別管理会計: 顧問先(User)データの更新
                    '----------------------------------------
                    ' 顧問先用の書出指示DataSetを作成
                    Dim exportData As New ZaiKaikeiDataExportShijiUserData
                    ' Each office-shaped instruction row from the screen is copied field by field
                    ' into a new user-shaped row, because the user DAC is given a
                    ' ZaiKaikeiDataExportShijiUserData to insert.
                    Dim exportRow As ZaiKaikeiDataExportShijiUserData.M_ZaiKaikeiDataExportShijiUserRow
                    For Each saveRow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow _
                    In resultData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Rows()

                        ' 書出指示を作成
                        exportRow = exportData.M_ZaiKaikeiDataExportShijiUser.NewM_ZaiKaikeiDataExportShijiUserRow()
                        exportRow.NJimushoID = saveRow.NJimushoID
                        ' The user ID always comes from the signed-in user and not from the
                        ' incoming row, so the rows are stored under the user who saves them.
                        exportRow.NUserID = userContext.User.UserID
                        exportRow.NSerialNumber = saveRow.NSerialNumber
                        exportRow.NSortNumber = saveRow.NSortNumber
                        exportRow.NHyodai = saveRow.NHyodai
                        exportRow.NDataKbn = saveRow.NDataKbn
                        exportRow.NKessanShiwakeKbn = saveRow.NKessanShiwakeKbn
                        exportRow.NMeisaiGokeiKbn = saveRow.NMeisaiGokeiKbn
                        exportRow.NKamokuCodeFrom = saveRow.NKamokuCodeFrom
                        exportRow.NHojoCodeFrom = saveRow.NHojoCodeFrom
                        exportRow.NKamokuCodeTo = saveRow.NKamokuCodeTo
                        exportRow.NHojoCodeTo = saveRow.NHojoCodeTo
                        exportRow.NOutputFileName = saveRow.NOutputFileName

                        ' The new row is added to the local dataset only. Nothing is written until
                        ' InsertInfo runs below.
                        exportData.M_ZaiKaikeiDataExportShijiUser.AddM_ZaiKaikeiDataExportShijiUserRow(exportRow)

                    Next

                    ' 顧問先用の書出指示詳細DataSetを作成
                    Dim exportShosaiData As New ZaiKaikeiDataExportShijiShosaiUserData
                    Dim exportShosaiRow As ZaiKaikeiDataExportShijiShosaiUserData.M_ZaiKaikeiDataExportShijiShosaiUserRow
                    ' Detail rows are copied the same way, again stamping the signed-in user's ID
                    ' onto each one.
                    For Each saveRow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow _
                    In resultData.ZaiKaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.Rows()

                        ' 書出指示詳細を作成
                        exportShosaiRow = exportShosaiData.M_ZaiKaikeiDataExportShijiShosaiUser.NewM_ZaiKaikeiDataExportShijiShosaiUserRow
                        exportShosaiRow.NJimushoID = saveRow.NJimushoID
                        exportShosaiRow.NUserID = userContext.User.UserID
                        exportShosaiRow.NSerialNumber = saveRow.NSerialNumber
                        exportShosaiRow.NShosaiSerialNumber = saveRow.NShosaiSerialNumber
                        exportShosaiRow.NSortNumber = saveRow.NSortNumber
                        exportShosaiRow.NKomokuName = saveRow.NKomokuName
                        exportShosaiRow.NBumonCode = saveRow.NBumonCode
                        exportShosaiRow.NDataType = saveRow.NDataType
                        exportShosaiRow.NNendoKbn = saveRow.NNendoKbn
                        exportShosaiRow.NTsukisuKbn = saveRow.NTsukisuKbn
                        exportShosaiRow.NZengetsuKbn = saveRow.NZengetsuKbn

                        exportShosaiData.M_ZaiKaikeiDataExportShijiShosaiUser.AddM_ZaiKaikeiDataExportShijiShosaiUserRow(exportShosaiRow)

                    Next

                    ' ＜会別管理会計＞会別管理会計データ書出指示ユーザーDacを実行
                    Dim zaiKaikeiDataExportShijiDac As New ZaiKaikeiDataExportShijiUserDac
                    Dim zaiKaikeiDataExportShijiShosaiDac As New ZaiKaikeiDataExportShijiShosaiUserDac

                    ' 登録処理を実行(書出指示)
                    zaiKaikeiDataExportShijiDac.DeleteInfoUser(userContext.JimushoID, userContext.User.UserID, connectionObject, transactionObject, 0)
                    ' Deleting and then inserting replaces the user's whole set of instructions.
                    ' Rows missing from resultData are gone after commit, and an empty input table
                    ' leaves the user with no instructions.
                    zaiKaikeiDataExportShijiDac.InsertInfo(exportData, _
                                                            connectionObject, _
                                                            transactionObject, _
                                                            0, _
                                                            userContext.User.UserID)

                    ' 登録処理を実行(書出指示詳細)
                    zaiKaikeiDataExportShijiShosaiDac.DeleteInfoUser(userContext.JimushoID, userContext.User.UserID, connectionObject, transactionObject, 0)
                    ' The details are replaced after the instructions, inside the same
                    ' transaction. A failure here therefore also undoes the instruction delete and
                    ' insert above.
                    zaiKaikeiDataExportShijiShosaiDac.InsertInfo(exportShosaiData, _
                                                            connectionObject, _
                                                            transactionObject, _
                                                            0, _
                                                            userContext.User.UserID)
                Else
                    ' 事務所の場合

                    ' ＜会別管理会計＞会別管理会計データ書出指示Dacを実行
                    Dim zaiKaikeiDataExportShijiDac As New ZaiKaikeiDataExportShijiDac
                    ' The office branch deletes by office ID and the client's internal ID, then
                    ' inserts the datasets from resultData as they are, without copying any rows.
                    Dim zaiKaikeiDataExportShijiShosaiDac As New ZaiKaikeiDataExportShijiShosaiDac

                    ' 登録処理を実行(書出指示)
                    zaiKaikeiDataExportShijiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connectionObject, transactionObject, 0)
                    ' The signed-in user's ID is passed to each insert. This applies in both
                    ' branches.
                    zaiKaikeiDataExportShijiDac.InsertInfo(resultData.ZaiKaikeiDataExportShiji, _
                                                            connectionObject, _
                                                            transactionObject, _
                                                            0, _
                                                            userContext.User.UserID)

                    ' 登録処理を実行(書出指示詳細)
                    zaiKaikeiDataExportShijiShosaiDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, connectionObject, transactionObject, 0)
                    zaiKaikeiDataExportShijiShosaiDac.InsertInfo(resultData.ZaiKaikeiDataExportShijiShosai, _
                                                            connectionObject, _
                                                            transactionObject, _
                                                            0, _
                                                            userContext.User.UserID)

                End If

                ' コミットする
                transactionObject.Commit()

            Catch ex As Exception
                ' ロールバック
                transactionObject.Rollback()
                ' A bare Throw keeps the original exception and its stack trace after the rollback
                ' has run.
                Throw '例外を再スロー
            End Try

        Catch exp As SqlException
            ' DBエラー時
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", exp)

        Finally
            ' The Finally block runs on success and on failure. connectionObject is Nothing only
            ' when Connection.Create itself failed, so this check prevents a second exception
            ' while cleaning up.
            If Not connectionObject Is Nothing Then
                ' データベース切断
                connectionObject.Close()
            End If

            ' Dispose is called after Close on the same connection, under the same Nothing check.
            If Not connectionObject Is Nothing Then
                ' データベースオブジェクト破棄
                connectionObject.Dispose()
            End If

        End Try

    End Sub

End Class
