' Loads the master tables that the automatic summary (tekiyo) processing screen needs into one
' ZaiMsTekiyoInputResultData, and later writes parts of that same object back. SelectData fills
' the object through a series of separate reads, each cast to its typed DataSet. DeleteInsertData
' reads the Update* members set on that object. For each table it deletes the affected rows and
' then re-inserts copies of the matching rows from the loaded tables. All writes share one
' connection and one transaction, committed only after the last insert. The object passed to
' DeleteInsertData must therefore hold both the loaded tables and the Update* selections.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' Data access for the tekiyo screen; unlike the other writers here, DeleteInsertData opens and
''' owns its own connection and transaction instead of taking them from the caller.
''' </summary>
Public Class ZaiMsTekiyoInputResultDac
    Inherits Zai.Fw.DataAccess.ZaiDacBase

    ''' <summary>
    ''' 自動摘要処理画面に表示するデータを取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <returns>表示用データ集合</returns>
    ''' <remarks>
    ''' M_CmmKomonsakiEarlyShohizei,M_ZaiBasicInfo,M_ZaiTekiyoRenso,M_ZaiTekiyoKey,
    ''' M_ZaiTekiyoKeyMeisai,M_ZaiTekiyoCode,M_ZaiKbnNameInfo,M_ZaiZeiritsu
    ''' を先頭からSelect文で取得し以下のデータセットに格納する
    ''' </remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsTekiyoInputResultData

        ' Any exception in the reads below is wrapped in Pap05DBException with the original as
        ' inner exception, including an InvalidCastException from a DirectCast whose DataSet is
        ' not the expected typed class.
        Try
            ' No read below is given a connection or transaction. The object is filled step by
            ' step and is returned only if every read and cast succeeds.
            Dim mainData As New ZaiMsTekiyoInputResultData()
            Dim result As DataSet
            Dim cmmKomonsakiDac As New Zai.Fw.DataAccess.CmmKomonsakiInfoDac

            '校門３級データ取得
            result = cmmKomonsakiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.CmmKomonsakiInfoData = DirectCast(result, Zai.Fw.Data.CmmKomonsakiInfoData)
            '19979 M_CmmKomonsakiEarlyShohizei追加
            Dim cmmKomonsakiEarlyShohizeiDac As New Zai.Fw.DataAccess.CmmKomonsakiEarlyShohizeiInfoDac
            ' This read and the invoice read at the end pass 0 as the last argument, where the
            ' other reads pass userContext.SubSystemVersion.
            Dim resultEarlyShohiZei As DataSet
            '校門３級データ取得
            resultEarlyShohiZei = cmmKomonsakiEarlyShohizeiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            mainData.CmmKomonsakiEarlyShohizeiInfoData = DirectCast(resultEarlyShohiZei, Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData)

            '財務連携基本取得
            Dim zaiBasicInfoDac As New Zai.Fw.DataAccess.ZaiBasicInfoDac
            result = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.ZaiBasicInfoData = DirectCast(result, Zai.Fw.Data.ZaiBasicInfoData)

            '摘要連動設定情報 取得
            Dim zaiTekiyoRensoDac As New Zai.Fw.DataAccess.ZaiTekiyoRensoDac
            result = zaiTekiyoRensoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.ZaiTekiyoRensoData = DirectCast(result, Zai.Fw.Data.ZaiTekiyoRensoData)

            '摘要キー情報取得
            Dim zaiTekiyoKeyDac As New Zai.Fw2.DataAccess.ZaiFw2TekiyoKeyDac
            ' Tekiyo keys come from the Fw2 DAC's sorted query, which takes the whole userContext.
            ' The result is cast to the Fw ZaiTekiyoKeyData type that DeleteInsertData later
            ' copies and re-inserts.
            result = zaiTekiyoKeyDac.SelectInfoFw2SortTekiyo(userContext, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.ZaiTekiyoKeyData = DirectCast(result, Zai.Fw.Data.ZaiTekiyoKeyData)


            '摘要キー明細情報取得
            Dim zaiTekiyoKeyMeisaiDac As New Zai.Fw.DataAccess.ZaiTekiyoKeyMeisaiDac
            result = zaiTekiyoKeyMeisaiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.ZaiTekiyoKeyMeisaiData = DirectCast(result, Zai.Fw.Data.ZaiTekiyoKeyMeisaiData)

            '摘要コード情報取得
            Dim zaiTekiyoCodeDac As New Zai.Fw.DataAccess.ZaiTekiyoCodeDac
            result = zaiTekiyoCodeDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.ZaiTekiyoCodeData = DirectCast(result, Zai.Fw.Data.ZaiTekiyoCodeData)

            '名称マスタ情報取得
            Dim zaiKbnNameInfoDac As New Zai.Fw.DataAccess.ZaiKbnNameInfoDac
            result = zaiKbnNameInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.ZaiKbnNameInfoData = DirectCast(result, Zai.Fw.Data.ZaiKbnNameInfoData)

            '消費税率　取得
            Dim zaiZeiritsuDac As New Zai.Fw.DataAccess.ZaiZeiritsuDac
            result = zaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            mainData.ZaiZeiritsuData = DirectCast(result, Zai.Fw.Data.ZaiZeiritsuData)

            '請求書インボイス特例情報取得
            Dim InvoiceTokureiInfoData As New Zai.Fw.DataAccess.ZaiInvoiceTokureiInfoDac
            Dim resultInvoiceTokureiInfoData As DataSet
            resultInvoiceTokureiInfoData = InvoiceTokureiInfoData.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            mainData.InvoiceTokureiInfoData = DirectCast(resultInvoiceTokureiInfoData, Zai.Fw.Data.ZaiInvoiceTokureiInfoData)

            Return mainData

        Catch ex As Exception
            'データベースアクセス例外
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try


    End Function

    ''' <summary>
    ''' 自動摘要処理の更新処理
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="resultData">表示データ取得クラス</param>
    ''' <remarks>
    ''' 表示データ取得処理で取得された情報集合にて、マスタを更新する。
    ''' </remarks>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsTekiyoInputResultData)

        ' Declared outside the Try so that both Finally blocks can reach it; it stays Nothing if
        ' Connection.Create throws.
        Dim sqlCon As SqlConnection = Nothing
        ' The outer handler wraps only SqlException in Pap05DBException, including one rethrown
        ' from the inner Catch. Any other exception type reaches the caller as it is.
        Try
            'コネクション生成
            sqlCon = Framework.DataAccess.Connection.Create("Pap05DB")
            Dim sqlTran As SqlTransaction
            sqlCon.Open()
            ' The transaction is started before the inner Try, so the Rollback in its Catch always
            ' has a transaction. A failure in Open or BeginTransaction goes straight to the outer
            ' handlers.
            sqlTran = sqlCon.BeginTransaction

            ' Each table is handled in the same order: delete the affected rows, then insert
            ' copies of the loaded rows, all on sqlCon and sqlTran.
            Try

                '----------------------摘要連動を削除する-----------------------
                Dim deleteFw2MsZaiTekiyoRensoDac As New Zai.Fw2.DataAccess.ZaiFw2TekiyoRensoDac
                '摘要連動を削除する
                deleteFw2MsZaiTekiyoRensoDac.DeleteInfoFw2KamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                                        resultData.UpdateKamokuNaibuID, _
                                                                        sqlCon, sqlTran, 0)
                '---------------------摘要連動を登録する-----------------------
                'Fw2MsZaiTekiyoRensoDacは最新のデータを登録するため使用しない
                '摘要連動データ設定
                Dim zaiTekiyoRensoData As New Zai.Fw.Data.ZaiTekiyoRensoData()

                '上記処理にて取得したデータを時価設定の修正がない場合に登録する
                '2017夏時々新摘要連動対応：start
                For intindex As Integer = 0 To resultData.UpdateKamokuNaibuID.Count - 1
                    ' The filter is built by concatenation. An ID of 105 gives "KamokuNaibuID
                    ' =105" and returns every loaded renso row for that account. An ID with no
                    ' loaded rows yields an empty array and adds nothing.
                    Dim readKamokuNaibuIDRow As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow() = _
                        DirectCast(resultData.ZaiTekiyoRensoData.M_ZaiTekiyoRenso.Select("KamokuNaibuID =" & resultData.UpdateKamokuNaibuID(intindex)), Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow())
                    '上記処理にて取得したデータを時価設定の修正がない場合に登録する
                    For counter As Integer = 0 To readKamokuNaibuIDRow.Length - 1
                        ' Rows are copied into a fresh typed DataSet instead of passing
                        ' resultData's table, so only the rows of the updated accounts reach
                        ' InsertInfo. ItemArray copies values by position, which matches because
                        ' source and target are the same typed table.
                        Dim drNewTekiyoRenso As DataRow = zaiTekiyoRensoData.M_ZaiTekiyoRenso.NewM_ZaiTekiyoRensoRow()
                        '読込んだ内容を代入する
                        drNewTekiyoRenso.ItemArray = readKamokuNaibuIDRow(counter).ItemArray
                        ' A row added this way is in the Added state in the new DataSet.
                        zaiTekiyoRensoData.M_ZaiTekiyoRenso.AddM_ZaiTekiyoRensoRow(DirectCast(drNewTekiyoRenso, Zai.Fw.Data.ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow))
                    Next
                Next
                ' This DataSet exists even when no rows matched, so InsertInfo is then called with
                ' an empty table.
                Dim fw2RensoInsertData As System.Data.DataSet = zaiTekiyoRensoData
                If Not (fw2RensoInsertData Is Nothing) Then
                    Dim zaiTekiyoRensoDac As New Zai.Fw.DataAccess.ZaiTekiyoRensoDac
                    zaiTekiyoRensoDac.InsertInfo(fw2RensoInsertData, sqlCon, sqlTran, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '-----------------------摘要コードを削除する-------------------------
                '摘要キーからの参照対象データを削除する
                'DELETE 摘要コード_テーブル 
                '   WHERE 処理年月日より新しい摘要キー情報テーブル.更新日付>摘要コード_テーブル.更新日付
                '      And 摘要キー情報テーブル.摘要コードID = 摘要コード_テーブル.摘要IDをもつレコード 
                '      (摘要キー情報テーブル.摘要種別ID = ”11”)

                Dim zaiTekiyoCodeDac As New Zai.Fw.DataAccess.ZaiTekiyoCodeDac
                Dim deleteCounter As Integer
                ' Each entry of UpdateTekiyoCodeData is deleted in its own call, before any code
                ' row is inserted. The entries must be Strings, since DirectCast does not convert.
                ' An empty list deletes nothing.
                For deleteCounter = 0 To resultData.UpdateTekiyoCodeData.Count - 1

                    zaiTekiyoCodeDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, DirectCast(resultData.UpdateTekiyoCodeData(deleteCounter), String), sqlCon, sqlTran, userContext.SubSystemVersion)

                Next
                '---------------------摘要コードを登録する------------------------------------
                '取得した摘要キーのコードデータを同時に登録する
                Dim tekiyoCodeData As New Zai.Fw.Data.ZaiTekiyoCodeData()
                Dim addZaiTekiyoCodeRow As Zai.Fw.Data.ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow
                '取得した摘要キーのコードデータを同時に登録する
                For intindex = 0 To resultData.UpdateTekiyoCodeData.Count - 1
                    ' The same list is used again as a filter value. An entry of "12" gives
                    ' "CodeTekiyoID =12" and copies every loaded code row with that ID.
                    Dim readTekiyoCodeIDRow As Zai.Fw.Data.ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow() = _
                        DirectCast(resultData.ZaiTekiyoCodeData.M_ZaiTekiyoCode.Select("CodeTekiyoID =" & resultData.UpdateTekiyoCodeData(intindex)), Zai.Fw.Data.ZaiTekiyoCodeData.M_ZaiTekiyoCodeRow())
                    For counter As Integer = 0 To readTekiyoCodeIDRow.Length - 1
                        addZaiTekiyoCodeRow = tekiyoCodeData.M_ZaiTekiyoCode.NewM_ZaiTekiyoCodeRow()
                        '読込んだ内容を代入する
                        addZaiTekiyoCodeRow.ItemArray = readTekiyoCodeIDRow(counter).ItemArray
                        tekiyoCodeData.M_ZaiTekiyoCode.AddM_ZaiTekiyoCodeRow(addZaiTekiyoCodeRow)
                    Next
                Next

                Dim fw2CodeInsertData As System.Data.DataSet = tekiyoCodeData
                If Not (fw2CodeInsertData Is Nothing) Then
                    ' The DAC instance used for the deletes is reused for the insert, inside the
                    ' same transaction.
                    zaiTekiyoCodeDac.InsertInfo(fw2CodeInsertData, sqlCon, sqlTran, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '----------------------摘要キーを削除する-----------------------
                '参照されたデータを削除する　トランザクション制御は無効とする
                'DELETE 摘要キー情報テーブル WHERE 処理年月日より新しい摘要キー情報テーブル.更新日付>摘要キー情報テーブル.更新日付
                '                            And 校門_テーブル.摘要キー摘要種別ID＝”11”かつ校門_テーブル.摘要キー内部ID＝摘要キー情報.摘要キー摘要コードを持つ摘要キー情報が１つ存在する場合 
                If resultData.UpdateTekiyoKeyData = True Then
                    ' Keys are replaced only when UpdateTekiyoKeyData is True. The delete is given
                    ' only the office and client IDs, with no key list. The insert that follows
                    ' sends the whole loaded key DataSet, not a filtered subset.
                    Dim zaiTekiyoKeyDac As New Zai.Fw.DataAccess.ZaiTekiyoKeyDac
                    zaiTekiyoKeyDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlCon, sqlTran, userContext.SubSystemVersion)

                    '摘要キーを登録する
                    '取得した摘要キーのコードデータを同時に登録する
                    Dim fw2KeyInsertData As System.Data.DataSet
                    ' Copy duplicates structure and data, so InsertInfo works on a separate
                    ' DataSet and resultData.ZaiTekiyoKeyData is left as it was. If the loaded key
                    ' data is Nothing, the delete above still runs and nothing is inserted.
                    If Not resultData.ZaiTekiyoKeyData Is Nothing Then
                        fw2KeyInsertData = resultData.ZaiTekiyoKeyData.Copy
                    Else
                        fw2KeyInsertData = Nothing
                    End If
                    If Not (fw2KeyInsertData Is Nothing) Then
                        zaiTekiyoKeyDac.InsertInfo(fw2KeyInsertData, sqlCon, sqlTran, userContext.SubSystemVersion, userContext.User.UserID)
                    End If
                End If

                '----------------------摘要キー明細を削除する-----------------------------
                '摘要キーからの参照対象データを削除する
                'DELETE 摘要キー明細情報テーブル WHERE 処理年月日より新しい
                '                            校門マスタ.更新日付＞摘要キー明細情報テーブル.更新日付 
                '                            And校門_テーブル.摘要キー摘要種別ID＝”11”かつ校門_テーブル.摘要キー内部ID＝摘要キー情報.摘要キー摘要コードを持つ摘要キー情報が１つ存在する場合 
                Dim deleteFw2tekiyoKeyMeisaiDac As New Zai.Fw2.DataAccess.ZaiFw2TekiyoKeyMeisaiDac
                ' The whole UpdateTekiyoKeyMeisaiData DataSet is passed. Its M_ZaiTekiyoKey rows
                ' are the same ones the loop below uses to pick the detail rows to re-insert.
                deleteFw2tekiyoKeyMeisaiDac.DeleteInfoFw2KeyTekiyoNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                                         resultData.UpdateTekiyoKeyMeisaiData, _
                                                                         sqlCon, sqlTran, 0)

                '-------------------------摘要キー明細を登録する--------------------------------
                Dim tekiyoKeyMeisaiData As ZaiTekiyoKeyMeisaiData = New ZaiTekiyoKeyMeisaiData()
                Dim addZaiTekiyoKeyMeisaiRow As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow
                ' For each key row, for example one with KeyTekiyoNaibuID 7, the filter
                ' "KeyTekiyoNaibuID =7" selects the loaded detail rows to copy.
                For intindex = 0 To resultData.UpdateTekiyoKeyMeisaiData.M_ZaiTekiyoKey.Count - 1
                    Dim readTekiyoKeyMeisaiRow As ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow() = _
                        DirectCast(resultData.ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai.Select("KeyTekiyoNaibuID =" & resultData.UpdateTekiyoKeyMeisaiData.M_ZaiTekiyoKey.Item(intindex).KeyTekiyoNaibuID), Zai.Fw.Data.ZaiTekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisaiRow())

                    For counter As Integer = 0 To readTekiyoKeyMeisaiRow.Length - 1
                        addZaiTekiyoKeyMeisaiRow = tekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai.NewM_ZaiTekiyoKeyMeisaiRow()
                        '読込んだ内容を代入する
                        addZaiTekiyoKeyMeisaiRow.ItemArray = readTekiyoKeyMeisaiRow(counter).ItemArray
                        tekiyoKeyMeisaiData.M_ZaiTekiyoKeyMeisai.AddM_ZaiTekiyoKeyMeisaiRow(addZaiTekiyoKeyMeisaiRow)
                    Next
                Next

                Dim fw2KeyMeisaiInsertData As System.Data.DataSet = tekiyoKeyMeisaiData

                'トランザクションで処理
                If Not (fw2KeyMeisaiInsertData Is Nothing) Then
                    Dim zaiTekiyoKeyMeisaiDac As New Zai.Fw.DataAccess.ZaiTekiyoKeyMeisaiDac
                    ' This is the last write. The commit right after it makes every delete and
                    ' insert above take effect together.
                    zaiTekiyoKeyMeisaiDac.InsertInfo(fw2KeyMeisaiInsertData, sqlCon, sqlTran, userContext.SubSystemVersion, userContext.User.UserID)
                End If
                'コミット
                sqlTran.Commit()


            Catch ex As Exception
                '処理失敗
                ' 20190621 Start 288281-000005 BugNo.693 
                ' 例外発生する場合、ロールバックの設定を追加する
                sqlTran.Rollback()
                ' 20190621 End
                Throw
            Finally
                'CLOSE
                If Not (sqlCon Is Nothing) Then
                    ' The inner Catch rolls back and rethrows the same exception. The connection
                    ' is closed here on success and on failure, then disposed in the outer
                    ' Finally.
                    sqlCon.Close()
                End If
            End Try

        Catch ex As SqlException
            'データベースアクセス例外
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If Not (sqlCon Is Nothing) Then
                sqlCon.Dispose()
            End If
        End Try

    End Sub

End Class
