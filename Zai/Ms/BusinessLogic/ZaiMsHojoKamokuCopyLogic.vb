' Copies a given set of sub-account rows into each of several chosen accounts and saves the result
' inside one SQL transaction. HojoCopyToOtherKamoku first reads client, basic-info and tax-class
' settings. Then, for each account, it gathers the account's existing sub-account rows into one
' shared in-memory table and merges the copied rows into it by code. Each change is also recorded
' in a shared history table through SetHojoHistory. After the loop it builds opening sub-balance
' rows for flagged accounts, then writes history, sub-accounts and balances and commits; any
' exception rolls back the transaction and is rethrown.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

''' <summary>
''' 財務会計補助科目一括コピーLogicクラス
''' </summary>
Public Class ZaiMsHojoKamokuCopyLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' selectKanjoKamoku holds account internal IDs, and the rows in zaiCopyHojoInfo.HojoKamokuDs
    ''' are the copy source; rows for every account pile up in zaiHojoKamokuData and historyData and
    ''' are written only once, at the end. An empty selectKanjoKamoku still opens the transaction
    ''' and runs the final history and result writes.
    ''' </summary>
    Public Sub HojoCopyToOtherKamoku(ByVal userContext As UserContextData, ByVal zaiCopyHojoInfo As ZaiMsCopyHojoInfoData, ByVal selectKanjoKamoku() As Integer)
        ' 顧問先情報 
        Dim komonsakiDac As New CmmKomonsakiInfoDac
        Dim komonsakiData As New CmmKomonsakiInfoData

        ' 財務事業所基本情報Dac 
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        ' 財務事業所基本情報Data 
        Dim zaiBasicInfoData As ZaiBasicInfoData
        ' 財務勘定科目Logic 
        Dim zaiKanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
        ' 財務補助科目Dac
        Dim zaiHojoKamokuDac As New ZaiHojoKamokuDac
        ' 財務補助科目Data 
        Dim zaiHojoKamokuData As ZaiHojoKamokuData
        Dim selectHojoKamokuData As ZaiHojoKamokuData
        ' 財務補助科目Row
        Dim selectZaiHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        Dim changeKamoku As Boolean
        Dim isExistsHojoKamokuFlg As Boolean = False
        Dim dac As New ZaiKanjoKamokuDac

        Dim jimushoID As String
        Dim naibuID As Integer
        Dim zaiKamokuDac As ZaiKamokuZandakaDac
        Dim zaiKamokuData As ZaiKamokuZandakaData
        Dim zaiHojoDac As ZaiHojoZandakaDac
        Dim zaiHojoData As ZaiHojoZandakaData
        Dim zaiHojoInsertData As ZaiHojoZandakaData
        Dim data As ZaiKanjoKamokuData
        ' Collects the IDs of accounts that get sub-account use switched on while
        ' SpaceHojoShiyoKbn is set; only these get sub-balance rows derived after the loop.
        Dim delHojoKamoku As ArrayList
        Dim historyData As ZaiHistoryMasterData
        Dim zaiKazeiKbnData As ZaiKazeiKbnData
        ' Highest HojoNaibuID kept for the account now being processed; each newly created
        ' sub-account takes the next number.
        Dim copyHojoMaxNaibuID As Integer
        Dim shouhizeiKbn As String
        Dim calcKbn As Boolean

        Dim sqlConn As SqlConnection
        Dim sqlTrans As SqlTransaction

        jimushoID = userContext.JimushoID
        naibuID = userContext.Komonsaki.NaibuID
        delHojoKamoku = New ArrayList

        Dim zaiHojoIkkatsuInputResultDac As New ZaiMsHojoIkkatsuInputResultDac
        Dim zaiMsHojoIkkatsuInputResultData As New ZaiMsHojoIkkatsuInputResultData

        zaiKamokuDac = New ZaiKamokuZandakaDac
        zaiHojoDac = New ZaiHojoZandakaDac
        zaiHojoData = New ZaiHojoZandakaData
        zaiHojoInsertData = New ZaiHojoZandakaData
        historyData = New ZaiHistoryMasterData

        copyHojoMaxNaibuID = 0
        zaiHojoKamokuData = New ZaiHojoKamokuData

        ' 顧問先情報の取得 
        komonsakiData = komonsakiDac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0)
        ' Only the first client row is read. This value and calcKbn below decide, together with
        ' the account's tax class, whether copied rows keep their tax fields.
        shouhizeiKbn = komonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn

        ' 財務事業所基本情報の取得 
        ' 消費税額計算区分取得 
        zaiBasicInfoData = zaiBasicInfoDac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0)
        calcKbn = zaiBasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn

        ' 財務職員共通処理クラスの呼び出し(有効とする課税区分を取得する処理) 
        zaiKazeiKbnData = New ZaiKazeiKbnDac().SelectInfo(userContext.JimushoID, _
                                                           userContext.Komonsaki.NaibuID, _
                                                           Nothing, Nothing, 0)
        Dim shohizeiBLogic As New ZaiFwShohizeiKbnLogic
        Dim copyTargetZaiKazeiKbnData As ZaiFwKazeiKbnData

        Dim invalidKazeiKbnUseSetting As New ZaiFwInvalidKazeiKbnUseSettingData With {.IsUseVer27_0 = True, .IsUseVer27_2 = True}

        '----------------------------------------------------------------- 
        ' 一括入力処理 
        '----------------------------------------------------------------- 
        Try
            ' コネクションオブジェクト・トランザクションオブジェクト生成 
            sqlConn = Connection.Create("Pap05DB")

            ' コネクションオープン 
            sqlConn.Open()

            ' トランザクション開始 
            sqlTrans = sqlConn.BeginTransaction()

            For Each kanjoKamokuNaibuID As Integer In selectKanjoKamoku
                ' Reset for each account so that numbering of new sub-accounts restarts per
                ' account.
                copyHojoMaxNaibuID = 0

                ' 転送する勘定科目の情報を取り出す
                data = zaiKanjoKamokuLogic.GetKamokuDataByNaibuID(userContext, kanjoKamokuNaibuID)
                Dim hojoShiyoKbn As Boolean = data.M_ZaiKanjoKamoku(0).HojoShiyoKbn     ' 「勘定.補助使用区分」 
                Dim spaceHojoShiyoKbn As Boolean = data.M_ZaiKanjoKamoku(0).SpaceHojoShiyoKbn
                ' Despite its name, this holds the account's KazeiKbn; it is compared with 99 in
                ' the tax-field rule below.
                Dim kanjoHojoShiyoKbn As Integer = data.M_ZaiKanjoKamoku(0).KazeiKbn
                selectHojoKamokuData = zaiHojoKamokuDac.SelectInfoFwIdx3(jimushoID, naibuID, kanjoKamokuNaibuID, Nothing, Nothing, 0)
                ' An account with no sub-account rows gets a HojoNaibuID 0 row with a blank code
                ' first, so the copied rows are numbered from 1 after it.
                If selectHojoKamokuData.M_ZaiHojoKamoku.Count = 0 Then
                    '新しい行を作る
                    selectZaiHojoKamokuRow = zaiHojoKamokuData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow

                    selectZaiHojoKamokuRow.JimushoID = jimushoID
                    selectZaiHojoKamokuRow.NaibuID = naibuID
                    selectZaiHojoKamokuRow.KamokuNaibuID = kanjoKamokuNaibuID
                    selectZaiHojoKamokuRow.HojoNaibuID = 0
                    selectZaiHojoKamokuRow.nHojoCode = ""
                    selectZaiHojoKamokuRow.nHojoName = "補助ｺｰﾄﾞ指定なし"
                    selectZaiHojoKamokuRow.nHyojiName = "補助ｺｰﾄﾞ指定なし"
                    selectZaiHojoKamokuRow.nFurigana = "ﾎｼﾞｮｺｰﾄﾞｼﾃ"
                    selectZaiHojoKamokuRow.SetKazeiKbnNull()
                    selectZaiHojoKamokuRow.ZeirituKbn = "0"
                    selectZaiHojoKamokuRow.ZeiritsuHenkoKbn = "0"
                    selectZaiHojoKamokuRow.InputKbn = "0"
                    selectZaiHojoKamokuRow.SeikyuKbn = "2"

                    selectZaiHojoKamokuRow.TokureiName = String.Empty
                    selectZaiHojoKamokuRow.LastUpdateUserID = userContext.User.UserID
                    selectZaiHojoKamokuRow.nLastUpdateTime = DateTime.Now
                    selectZaiHojoKamokuRow.TokureiName = String.Empty
                    zaiHojoKamokuData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(selectZaiHojoKamokuRow)
                    copyHojoMaxNaibuID = 0
                    SetHojoHistory(historyData, userContext, "00", selectZaiHojoKamokuRow)
                Else
                    ' When the account does not yet use sub-accounts, only the HojoNaibuID 0 row
                    ' with a three-space code is carried into the in-memory table, and the max ID
                    ' stays 0; other existing rows are not carried over.
                    If hojoShiyoKbn = False Then
                        For Each hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In selectHojoKamokuData.M_ZaiHojoKamoku
                            If hojoKamokuRow.HojoNaibuID = 0 And hojoKamokuRow.HojoCode = "   " Then
                                '行追加
                                zaiHojoKamokuData.M_ZaiHojoKamoku.ImportRow(hojoKamokuRow)
                                copyHojoMaxNaibuID = 0
                                Exit For
                            End If
                        Next
                    Else
                        ' All existing rows are kept, and the max ID is tracked; e.g. existing IDs
                        ' 0, 3 and 5 leave 5, so two new codes become 6 and 7.
                        For Each hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In selectHojoKamokuData.M_ZaiHojoKamoku
                            zaiHojoKamokuData.M_ZaiHojoKamoku.ImportRow(hojoKamokuRow)
                            If copyHojoMaxNaibuID < hojoKamokuRow.HojoNaibuID Then
                                copyHojoMaxNaibuID = hojoKamokuRow.HojoNaibuID
                            End If
                        Next
                    End If
                End If

                ' 課税区分算出 
                copyTargetZaiKazeiKbnData = shohizeiBLogic.GetKazeiKbnInfo(userContext, zaiKazeiKbnData, komonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn, komonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn, data.M_ZaiKanjoKamoku(0).KazeiKbn, "1", ZaiFwConst.KiKbn.Kaikei, invalidKazeiKbnUseSetting)

                ' Each source row either updates the row with the same code in this account or is
                ' appended as a new row.
                For Each copyHojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In zaiCopyHojoInfo.HojoKamokuDs.M_ZaiHojoKamoku
                    isExistsHojoKamokuFlg = False
                    ' コピー先の補助科目に存在するか確認 
                    For Each hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In zaiHojoKamokuData.M_ZaiHojoKamoku
                        ' zaiHojoKamokuData holds rows of every account processed so far, so the
                        ' account ID must match as well as the code.
                        If hojoKamokuRow.KamokuNaibuID = kanjoKamokuNaibuID And hojoKamokuRow.HojoCode = copyHojoRow.HojoCode Then
                            ' Worked out before the names are overwritten, so history is written
                            ' only when the display name really changes.
                            changeKamoku = hojoKamokuRow.HyojiName <> copyHojoRow.HyojiName
                            hojoKamokuRow.HojoName = copyHojoRow.HojoName
                            hojoKamokuRow.HyojiName = copyHojoRow.HyojiName
                            hojoKamokuRow.Furigana = copyHojoRow.Furigana
                            ' And binds tighter than Or, so tax fields are cleared when the client
                            ' class is "0" with calcKbn False, or whenever the account class is
                            ' not 99; e.g. class 99 with client class "1" copies the source
                            ' values.
                            If shouhizeiKbn = "0" And calcKbn = False _
                                Or kanjoHojoShiyoKbn <> 99 Then
                                hojoKamokuRow.SetKazeiKbnNull()
                                hojoKamokuRow.ZeirituKbn = "0"
                                hojoKamokuRow.ZeiritsuHenkoKbn = "0"
                                hojoKamokuRow.InputKbn = "0"
                            Else
                                hojoKamokuRow.nKazeiKbn = copyHojoRow.nKazeiKbn
                                hojoKamokuRow.ZeirituKbn = copyHojoRow.ZeirituKbn
                                hojoKamokuRow.ZeiritsuHenkoKbn = copyHojoRow.ZeiritsuHenkoKbn
                                hojoKamokuRow.InputKbn = copyHojoRow.InputKbn
                            End If

                            '消費税業務権限が存在していない場合は、補助科目.請求区分を汎用(2)に設定
                            If copyTargetZaiKazeiKbnData.SeikyuYukoKbn = "0" Then
                                hojoKamokuRow.SeikyuKbn = "2"
                                '請求区分=汎用(2)の場合は、適格事業者名をNULLにする
                                hojoKamokuRow.TokureiName = String.Empty
                            Else
                                hojoKamokuRow.SeikyuKbn = copyHojoRow.SeikyuKbn            ' add 独自施策対応
                                hojoKamokuRow.TokureiName = copyHojoRow.TokureiName            ' add インボイス対応
                            End If

                            isExistsHojoKamokuFlg = True

                            ' Updated rows with an unchanged display name get no history row,
                            ' though their tax and request fields may still have been overwritten.
                            If changeKamoku = True Then
                                SetHojoHistory(historyData, userContext, "01", hojoKamokuRow)
                            End If
                            Exit For
                        End If
                    Next

                    ' No row in this account has the code, so a new row is created with the next
                    ' free HojoNaibuID.
                    If isExistsHojoKamokuFlg = False Then
                        copyHojoMaxNaibuID = copyHojoMaxNaibuID + 1
                        '新しい行を作る
                        selectZaiHojoKamokuRow = zaiHojoKamokuData.M_ZaiHojoKamoku.NewM_ZaiHojoKamokuRow

                        selectZaiHojoKamokuRow.JimushoID = jimushoID
                        selectZaiHojoKamokuRow.NaibuID = naibuID
                        selectZaiHojoKamokuRow.KamokuNaibuID = kanjoKamokuNaibuID
                        selectZaiHojoKamokuRow.HojoNaibuID = copyHojoMaxNaibuID
                        selectZaiHojoKamokuRow.nHojoCode = copyHojoRow.nHojoCode
                        selectZaiHojoKamokuRow.nHojoName = copyHojoRow.nHojoName
                        selectZaiHojoKamokuRow.nHyojiName = copyHojoRow.nHyojiName
                        selectZaiHojoKamokuRow.nFurigana = copyHojoRow.nFurigana

                        ' Same tax-field rule as for updated rows, so a code gets the same fields
                        ' whether it already existed or not.
                        If shouhizeiKbn = "0" And calcKbn = False _
                            Or kanjoHojoShiyoKbn <> 99 Then
                            selectZaiHojoKamokuRow.SetKazeiKbnNull()
                            selectZaiHojoKamokuRow.ZeirituKbn = "0"
                            selectZaiHojoKamokuRow.ZeiritsuHenkoKbn = "0"
                            selectZaiHojoKamokuRow.InputKbn = "0"
                        Else
                            selectZaiHojoKamokuRow.nKazeiKbn = copyHojoRow.nKazeiKbn
                            selectZaiHojoKamokuRow.ZeirituKbn = copyHojoRow.ZeirituKbn
                            selectZaiHojoKamokuRow.ZeiritsuHenkoKbn = copyHojoRow.ZeiritsuHenkoKbn
                            selectZaiHojoKamokuRow.InputKbn = copyHojoRow.InputKbn
                        End If

                        '消費税業務権限が存在していない場合は、補助科目.請求区分を汎用(2)に設定
                        If copyTargetZaiKazeiKbnData.SeikyuYukoKbn = "0" Then
                            selectZaiHojoKamokuRow.SeikyuKbn = "2"
                            '請求区分=汎用(2)の場合は、適格事業者名をNULLにする
                            selectZaiHojoKamokuRow.TokureiName = String.Empty
                        Else
                            selectZaiHojoKamokuRow.SeikyuKbn = copyHojoRow.SeikyuKbn        ' add 独自施策対応
                            selectZaiHojoKamokuRow.TokureiName = copyHojoRow.TokureiName            ' add インボイス対応
                        End If

                        selectZaiHojoKamokuRow.LastUpdateUserID = userContext.User.UserID
                        selectZaiHojoKamokuRow.nLastUpdateTime = DateTime.Now
                        zaiHojoKamokuData.M_ZaiHojoKamoku.AddM_ZaiHojoKamokuRow(selectZaiHojoKamokuRow)
                        ' New rows are always logged, whatever their names.
                        SetHojoHistory(historyData, userContext, "00", selectZaiHojoKamokuRow)
                    End If

                Next
                ' For an account that did not use sub-accounts, the flag is switched on and saved
                ' in the transaction, and one account-level history row with action "20" is added.
                If hojoShiyoKbn = False Then
                    data.M_ZaiKanjoKamoku(0).HojoShiyoKbn = True
                    dac.UpdateInfo(data, sqlConn, sqlTrans, 0, "")
                    If spaceHojoShiyoKbn Then
                        delHojoKamoku.Add(kanjoKamokuNaibuID)
                    End If

                    ' 履歴データの追加 
                    Dim historyMasterRow As ZaiHistoryMasterData.M_ZaiHistoryMasterRow
                    historyMasterRow = historyData.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
                    historyMasterRow.nJimushoID = userContext.JimushoID
                    historyMasterRow.nNaibuID = userContext.Komonsaki.NaibuID
                    historyMasterRow.nMasterKbn = "0"
                    historyMasterRow.nTimeStampDate = DateTime.Now
                    historyMasterRow.nActionKbn = "20"                      ' 処理：20(更新) 
                    historyMasterRow.nUserID = userContext.User.UserID
                    historyMasterRow.nKamokuNaibuID = data.M_ZaiKanjoKamoku(0).KamokuNaibuID          ' 勘定科目内部ID 
                    historyMasterRow.nHojoNaibuID = System.DBNull.Value                         ' 補助部門内部ID 
                    historyMasterRow.nBumonNaibuID = System.DBNull.Value                     ' 部門内部ID 
                    historyMasterRow.nCode = data.M_ZaiKanjoKamoku(0).KamokuCode            ' コード(勘定科目コード、補助(部門)コード) 
                    historyMasterRow.nName = data.M_ZaiKanjoKamoku(0).HyojiName             ' 名称(勘定科目名称、補助(部門)名称)) 
                    historyData.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(historyMasterRow)
                End If
                ' Called for every account, inside the transaction, after the account's existing
                ' rows have already been read into zaiHojoKamokuData, which is what InsertData
                ' later writes.
                zaiHojoKamokuDac.DeleteInfoFwIdx2(jimushoID, _
                                          naibuID, _
                                          kanjoKamokuNaibuID, sqlConn, sqlTrans, 0)


            Next

            ' 勘定科目内訳額 
            zaiKamokuData = zaiKamokuDac.SelectInfo(jimushoID, _
                                                    naibuID, _
                                                    sqlConn, sqlTrans, 0)


            ' 補助内訳額 
            zaiHojoData = zaiHojoDac.SelectInfo(jimushoID, _
                                                naibuID, _
                                                sqlConn, sqlTrans, 0)


            ' 補助内訳額の作成 
            For Each kanjoNaibuID As Integer In delHojoKamoku
                ' Matches the account's sub-balance rows with KiKbn '1' or '0'; e.g. account 12
                ' gives "KamokuNaibuID = 12 AND (KiKbn = '1' OR KiKbn = '0')".
                Dim kensakuValue As String = String.Format( _
                        "KamokuNaibuID = {0} AND (KiKbn = '{1}' OR KiKbn = '{2}')", _
                        kanjoNaibuID, _
                        1, _
                        0)
                Dim zaiHojoRow As ZaiHojoZandakaData.M_ZaiHojoZandakaRow()
                zaiHojoRow = zaiHojoData.M_ZaiHojoZandaka.Select(kensakuValue)

                ' Rows are derived only when the account has no sub-balances yet, so existing
                ' balances are never duplicated.
                If zaiHojoRow.Length = 0 Then
                    '上記検索を行ったデータが存在しない勘定科目について処理を行う
                    '勘定科目内訳額検索条件設定処理
                    Dim filter As String = String.Format("KamokuNaibuID = {0} AND (KiKbn = '{1}' OR KiKbn = '{2}')", kanjoNaibuID, 1, 0)
                    Dim zaiKamokuZandakaRow() As ZaiKamokuZandakaData.M_ZaiKamokuZandakaRow = zaiKamokuData.M_ZaiKamokuZandaka.Select(filter)
                    Dim newHojoRow As ZaiHojoZandakaData.M_ZaiHojoZandakaRow

                    ' 勘定科目内訳額データ 
                    For i As Integer = 0 To zaiKamokuZandakaRow.Length - 1
                        newHojoRow = zaiHojoInsertData.M_ZaiHojoZandaka.NewM_ZaiHojoZandakaRow
                        ' Each account balance row becomes a HojoNaibuID 0 sub-balance row,
                        ' matching the row created for the account above.
                        newHojoRow.HojoNaibuID = 0

                        ' 勘定科目内訳データのカラム毎に比較を行い値の設定する 
                        For Each column As DataColumn In zaiKamokuData.M_ZaiKamokuZandaka.Columns
                            ' Only columns that exist in both tables are copied by name; any other
                            ' column keeps the new row's default.
                            If zaiHojoInsertData.M_ZaiHojoZandaka.Columns.IndexOf(column.ColumnName) <> -1 Then
                                newHojoRow(column.ColumnName) = zaiKamokuZandakaRow(i)(column)
                            End If
                        Next

                        ' 補助内訳額行追加 
                        zaiHojoInsertData.M_ZaiHojoZandaka.AddM_ZaiHojoZandakaRow(newHojoRow)
                    Next
                End If
            Next

            ' 履歴処理 
            Dim historyDac As New ZaiHistoryMasterDac

            ' 履歴データに重複するカラムがあるので、削除 
            historyData.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
            ' Every history row gathered in the loop, for sub-accounts and accounts, is inserted
            ' here in one bulk copy within the transaction.
            historyDac.InsertInfoBulkCopy(historyData, sqlConn, sqlTrans, 0, userContext.User.UserID)

            ' The in-memory sub-account rows of all accounts and the derived sub-balance rows are
            ' handed over together for a single insert.
            zaiMsHojoIkkatsuInputResultData.ZaiHojoKamokuData = zaiHojoKamokuData
            zaiMsHojoIkkatsuInputResultData.ZaiHojoZandakaData = zaiHojoInsertData
            ' データ更新 
            zaiHojoIkkatsuInputResultDac.InsertData(userContext, zaiMsHojoIkkatsuInputResultData, sqlConn, sqlTrans, 0)

            ' コミット 
            sqlTrans.Commit()

            ' Runs after Commit; if it throws, the catch block does not roll back, because a
            ' committed transaction no longer has a Connection.
            If komonsakiData IsNot Nothing Then
                komonsakiData.M_CmmKomonsakiInfo.Dispose()
                komonsakiDac = Nothing
            End If
            If zaiBasicInfoData IsNot Nothing Then
                zaiBasicInfoData.M_ZaiBasicInfo.Dispose()
                zaiBasicInfoDac = Nothing
            End If
        Catch ex As Exception
            'ロールバック処理 
            If sqlTrans IsNot Nothing AndAlso sqlTrans.Connection IsNot Nothing Then
                sqlTrans.Rollback()
            End If
            ' Rethrows the original exception with its stack trace, so callers see the failure
            ' after rollback.
            Throw
        Finally
            ' トランザクションの解放
            If sqlTrans IsNot Nothing Then sqlTrans.Dispose()
            ' コネクションの解放
            If sqlConn IsNot Nothing Then sqlConn.Dispose()
        End Try
    End Sub

    ''' <summary> 
    ''' 補助科目、勘定科目ヒストリー 
    ''' </summary> 
    ''' <param name="historyMaster">ZaiHistoryMasterData</param> 
    ''' <param name="userContext">UserContextData</param> 
    ''' <param name="actionKbn">String</param> 
    ''' <param name="hojoRow">M_ZaiHojoKamokuRow</param> 
    ''' <remarks></remarks> 
    Private Sub SetHojoHistory(ByVal historyMaster As ZaiHistoryMasterData, ByVal userContext As UserContextData, ByVal actionKbn As String, ByVal hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
        ' Adds one history row for a sub-account to the shared table. Callers pass "00" for rows
        ' created in memory and "01" for existing rows whose display name changed. Nothing is
        ' saved here; the rows are bulk inserted at the end of HojoCopyToOtherKamoku.
        Dim newHistoryRow1 As ZaiHistoryMasterData.M_ZaiHistoryMasterRow
        ' 新しい行を作る    
        newHistoryRow1 = historyMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow
        newHistoryRow1.nJimushoID = userContext.JimushoID
        newHistoryRow1.nNaibuID = userContext.Komonsaki.NaibuID
        ' Sub-account history uses master class "1", while the account-level row in
        ' HojoCopyToOtherKamoku uses "0".
        newHistoryRow1.nMasterKbn = "1"
        newHistoryRow1.nTimeStampDate = DateTime.Now
        newHistoryRow1.nActionKbn = actionKbn
        newHistoryRow1.nUserID = userContext.User.UserID
        newHistoryRow1.nKamokuNaibuID = hojoRow.KamokuNaibuID
        newHistoryRow1.nHojoNaibuID = hojoRow.HojoNaibuID
        newHistoryRow1.nBumonNaibuID = System.DBNull.Value
        newHistoryRow1.nCode = hojoRow.HojoCode
        newHistoryRow1.nName = hojoRow.HyojiName
        historyMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(newHistoryRow1)
    End Sub

End Class
