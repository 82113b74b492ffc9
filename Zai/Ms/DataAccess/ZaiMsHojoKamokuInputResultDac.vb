' Loads and saves the data for the sub-account input screen (補助科目) of the office and client named
' in the user context. SelectData calls one data-access class per master table and casts each
' returned DataSet into the matching typed field of one result object. DeleteInsertData writes the
' edited result back in a fixed order inside one SqlTransaction on the Pap05DB connection. Its
' last step is InsertHojoKamokuHistory, which runs on the same connection and transaction, so the
' master changes and their history rows commit or roll back together. InsertHojoKamokuHistory
' compares the result's before and after copies of the account and sub-account tables through
' DataRelations to build history rows.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' 補助科目入力結果クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiMsHojoKamokuInputResultDac
    Inherits ZaiDacBase
    ''' <summary>
    ''' データを取得します。（明細行)
    ''' </summary>
    ''' <returns>ZaiMsHojoKamokuInputResultData</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsHojoKamokuInputResultData
        ' Each lookup passes JimushoID and Komonsaki.NaibuID with two Nothing arguments. Most also
        ' pass SubSystemVersion, but the early consumption-tax lookup and the invoice lookup pass
        ' 0. Any exception from any lookup or cast is wrapped in Pap05DBException, so the caller
        ' sees one exception type.
        Try
            Dim resultData As New ZaiMsHojoKamokuInputResultData
            '基本情報
            Dim dac As New ZaiBasicInfoDac
            ' One DataSet variable is reused for every lookup, and each result is cast straight to
            ' its typed dataset. A SelectInfo that returned another dataset type would throw
            ' InvalidCastException here, and the Catch below would wrap it.
            Dim data As DataSet = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiBasicInfoData = CType(data, ZaiBasicInfoData)

            '顧問先情報
            Dim cmmKomonsakiDac As New CmmKomonsakiInfoDac
            data = cmmKomonsakiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.CmmKomonsakiInfoData = CType(data, CmmKomonsakiInfoData)

            '顧問先前期消費税情報
            Dim cmmEarlyShohizeiDac As New CmmKomonsakiEarlyShohizeiInfoDac
            resultData.CmmKomonsakiEarlyShohizeiInfoData = CType(cmmEarlyShohizeiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiEarlyShohizeiInfoData)

            '税率情報
            Dim zeiritsuDac As New ZaiZeiritsuDac
            data = zeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiZeiritsuData = CType(data, ZaiZeiritsuData)

            '勘定科目
            Dim kanjoDAc As New ZaiKanjoKamokuDac
            data = kanjoDAc.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKanjoKamokuData = CType(data, ZaiKanjoKamokuData)

            '補助科目
            Dim hojoDac As New ZaiHojoKamokuDac
            data = hojoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiHojoKamokuData = CType(data, ZaiHojoKamokuData)

            '区分名称情報
            Dim kazeiInfoDac As New ZaiKbnNameInfoDac
            data = kazeiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKbnNameInfoData = CType(data, ZaiKbnNameInfoData)

            '課税区分
            Dim kazeiKbnDac As New ZaiKazeiKbnDac
            data = kazeiKbnDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKazeiKbnData = CType(data, ZaiKazeiKbnData)

            '勘定科目残高
            Dim zaiKanjoZandakaDac As New ZaiKamokuZandakaDac
            data = zaiKanjoZandakaDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKamokuZandakaData = CType(data, ZaiKamokuZandakaData)

            '補助科目残高
            Dim zaiHojoZandakaDac As New ZaiHojoZandakaDac
            data = zaiHojoZandakaDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiHojoZandakaData = CType(data, ZaiHojoZandakaData)

            ' 20170927_FW2.0対応 Start
            '使用情報
            Dim zaiShiyoDac As New ZaiFw2FukaInfoShiyoDac
            ' Usage and account-setting rows come from SelectInfoFw2MakeOnly on the Fw2 classes
            ' rather than SelectInfo, but they are stored in the ordinary typed fields.
            data = zaiShiyoDac.SelectInfoFw2MakeOnly(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiFukaInfoShiyoData = CType(data, ZaiFukaInfoShiyoData)
            '科目設定
            Dim zaiKamokuSetteiDac As New ZaiFw2FukaInfoKamokuSetteiDac
            data = zaiKamokuSetteiDac.SelectInfoFw2MakeOnly(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiFukaInfoKamokuSetteiData = CType(data, ZaiFukaInfoKamokuSetteiData)
            '20170927_FW2.0対応End

            '拡張勘定科目
            Dim kanjoKusDac As New ZaiKakuchoKanjoKusDac
            data = kanjoKusDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKakuchoKanjoKusData = CType(data, ZaiKakuchoKanjoKusData)

            '拡張補助科目 20180102
            Dim hojoKusDac As New ZaiKakuchoHojoKusDac
            data = hojoKusDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
            resultData.ZaiKakuchoHojoKusData = CType(data, ZaiKakuchoHojoKusData)

            'インボイス特例情報
            resultData.InvoiceTokureiInfoData = CType(New ZaiInvoiceTokureiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiInvoiceTokureiInfoData)

            ' The result is returned only after every field has been filled, so a failure partway
            ' returns nothing, never a half-filled object.
            Return resultData
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' 勘定科目情報のデータの削除・更新・追加を行います。（明細行)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsHojoKamokuInputResultData)
        ' con is declared outside both Try blocks so the outer Finally can dispose it even when
        ' Open or BeginTransaction throws.
        Dim con As SqlConnection = Nothing
        Try

            con = Connection.Create("Pap05DB")
            con.Open()
            ' Every write below takes both con and trans, so they are all committed at once at the
            ' end or rolled back together on the first error.
            Dim trans As SqlTransaction = con.BeginTransaction()
            Try
                Dim hojoNaibuID As Integer
                Dim kamokuNaibuID As Integer

                '勘定科目マスタ更新
                If Not resultData.ZaiKanjoKamokuData Is Nothing Then
                    Dim kmdac As New ZaiKanjoKamokuDac
                    ' Account rows are written first, before the sub-account merge below, which is
                    ' limited by the KamokuNaibuID values of these same rows.
                    kmdac.UpdateInfo(resultData.ZaiKanjoKamokuData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '補助科目マスタ＆残高マスタの削除・挿入
                Dim kamokuNaibuIDs As New List(Of String)
                ' ToTable(True, "KamokuNaibuID") keeps distinct values only, so each account ID is
                ' listed once. For example, rows with IDs 5, 5 and 12 give {"5", "12"}.
                For Each row As DataRow In resultData.ZaiKanjoKamokuData.Tables(0).DefaultView.ToTable(True, "KamokuNaibuID").Rows
                    kamokuNaibuIDs.Add(CStr(row.Item(0)))
                Next
                ' With no account rows the merge is skipped, which also avoids the invalid filter
                ' "KamokuNaibuID in()". For {"5", "12"} the filter becomes "KamokuNaibuID
                ' in(5,12)", which limits ExecMarge to sub-accounts under those accounts.
                If kamokuNaibuIDs.Count <> 0 Then
                    ' The IN clause supports a maximum of 1000 value expressions explicitly separated by commas. 
                    Dim whereKamokuNaibuID As String = String.Format("KamokuNaibuID in({0})", String.Join(",", kamokuNaibuIDs.ToArray)) '1000を超える場合は、where句の分離が必要
                    Dim hdac As New ZaiHojoKamokuDac
                    hdac.ExecMarge(resultData.ZaiHojoKamokuData, userContext.JimushoID, userContext.Komonsaki.NaibuID, whereKamokuNaibuID, False, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                '補助科目残高　親勘定科目ができていないのにそれを反映すると、取得時にエラーが発生する。（親・子＝入れる順序の問題）
                '　Insertでの動作にすることで対応　FW2では複数が存在する可能性がある
                If Not resultData.ZaiHojoZandakaData Is Nothing AndAlso resultData.ZaiHojoZandakaData.M_ZaiHojoZandaka.Count <> 0 Then
                    ' Only the first balance row's account and sub-account IDs are checked. If
                    ' SelectInfoFw2ChkHojo returns 0 for that pair, the whole balance dataset is
                    ' inserted; otherwise none of it is. This step runs after the account update
                    ' and the sub-account merge so that the parent rows already exist.
                    kamokuNaibuID = resultData.ZaiHojoZandakaData.M_ZaiHojoZandaka.Item(0).KamokuNaibuID
                    hojoNaibuID = resultData.ZaiHojoZandakaData.M_ZaiHojoZandaka.Item(0).HojoNaibuID
                    Dim hojoZandakaDac As New ZaiFw2HojoZandakaDac
                    If hojoZandakaDac.SelectInfoFw2ChkHojo(userContext.JimushoID, userContext.Komonsaki.NaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0) = 0 Then
                        Dim zandakaDac As New ZaiHojoZandakaDac
                        zandakaDac.InsertInfo(resultData.ZaiHojoZandakaData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                    End If
                End If

                '拡張勘定科目　（挿入で十分だが安全のため削除/挿入)
                Dim kakuchoDac As New ZaiKakuchoKanjoKusDac
                ' Extended account rows for the client are always deleted first and are inserted
                ' again only when the result carries extended account data. A Nothing field
                ' therefore leaves the client with no rows in that table.
                kakuchoDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                If Not resultData.ZaiKakuchoKanjoKusData Is Nothing Then
                    kakuchoDac.InsertInfo(resultData.ZaiKakuchoKanjoKusData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                Dim kakuchoHDac As New ZaiKakuchoHojoKusDac
                ' Extended sub-account rows follow the same delete-then-insert rule: removed
                ' first, and restored only when the result holds data for them.
                kakuchoHDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans, userContext.SubSystemVersion)
                If Not resultData.ZaiKakuchoHojoKusData Is Nothing Then
                    kakuchoHDac.InsertInfo(resultData.ZaiKakuchoHojoKusData, con, trans, userContext.SubSystemVersion, userContext.User.UserID)
                End If
                ' 20130710 Mapping対応
                ' 補助科目Mapping
                Dim cmmPckaikeiInfoDac As New CmmPckaikeiInfoDac
                ' Sub-account mapping rows are deleted inside the same transaction, and nothing is
                ' inserted back here.
                cmmPckaikeiInfoDac.DeleteHojoMapping(userContext, con, trans)

                '' 履歴の追加
                With resultData
                    ' History is written last, on the same con and trans, so a failure while
                    ' building or inserting history rows rolls back every master change above. The
                    ' result must carry the Before account and sub-account data for this
                    ' comparison.
                    InsertHojoKamokuHistory(userContext, .BeforeZaiKanjoKamokuData, .BeforeZaiHojoKamokuData, .ZaiKanjoKamokuData, .ZaiHojoKamokuData, con, trans)
                End With

                trans.Commit()
            Catch ex As Exception
                ' On any error the transaction is rolled back and the original exception is
                ' rethrown. The outer Catch converts only SqlException into Pap05DBException;
                ' other exception types pass through unchanged.
                trans.Rollback()
                Throw
            Finally
                ' The inner Finally closes the connection after the commit or the rollback, and
                ' the outer Finally then disposes it.
                If con IsNot Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As SqlException
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' 補助科目の履歴を追加します
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="kanjoKamoku">勘定科目</param>
    ''' <param name="hojoKamoku">補助科目</param>
    ''' <param name="con">接続オブジェクト</param>
    ''' <param name="trans">トランザクション</param>
    ''' <remarks></remarks>
    Private Sub InsertHojoKamokuHistory(ByVal userContext As UserContextData _
                            , ByVal beforeKanjoKamoku As ZaiKanjoKamokuData _
                            , ByVal beforeHojoKamoku As ZaiHojoKamokuData _
                            , ByVal kanjoKamoku As ZaiKanjoKamokuData _
                            , ByVal hojoKamoku As ZaiHojoKamokuData _
                            , Optional ByVal con As SqlConnection = Nothing _
                            , Optional ByVal trans As SqlTransaction = Nothing)

        ' History rows are gathered in this in-memory dataset and written only at the end, in one
        ' bulk copy, and only if at least one row was added.
        Dim zaiHistoryMaster As New ZaiHistoryMasterData
        ' 比較用テーブル勘定科目作成 (←比較のためだけ)
        Dim tempKanjoKamokuBefore As ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable = _
            CType(beforeKanjoKamoku.M_ZaiKanjoKamoku.Copy, ZaiKanjoKamokuData.M_ZaiKanjoKamokuDataTable)
        ' The before table is a copy of the caller's before-account table under a new name, so it
        ' can sit beside M_ZaiKanjoKamoku in the after dataset. Adding it changes the caller's
        ' kanjoKamoku dataset, which keeps this extra table and the relation after the method
        ' returns.
        tempKanjoKamokuBefore.TableName = "M_ZaiKanjoKamokuBefore"
        kanjoKamoku.Tables.Add(tempKanjoKamokuBefore)
        ' Both tables take the dataset's CaseSensitive setting, because a DataRelation cannot join
        ' tables whose case sensitivity differs.
        kanjoKamoku.Tables(0).CaseSensitive = kanjoKamoku.CaseSensitive
        kanjoKamoku.Tables(1).CaseSensitive = kanjoKamoku.CaseSensitive
        ' The relation makes each after row the parent of the before rows that share its
        ' KamokuNaibuID. With createConstraints False, no unique or foreign-key constraint is
        ' added, so duplicate or unmatched rows do not throw.
        kanjoKamoku.Relations.Add("Relation_KanjoKamoku", kanjoKamoku.M_ZaiKanjoKamoku.Columns("KamokuNaibuID"), tempKanjoKamokuBefore.Columns("KamokuNaibuID"), False)

        '勘定科目が存在しない場合、空のテーブルが作成できないため　20140916
        Dim kamokuNaibuIDList As New List(Of Integer)
        For Each row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjoKamoku.M_ZaiKanjoKamoku.Rows
            Dim rows() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = CType(row.GetChildRows("Relation_KanjoKamoku"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
            ' An account with no earlier row is new. It gets no usage history and is kept out
            ' of kamokuNaibuIDList.
            If rows.Length = 0 Then Continue For
            kamokuNaibuIDList.Add(row.KamokuNaibuID)
            '使用状況変更履歴
            If Not row.HojoShiyoKbn = rows(0).HojoShiyoKbn Then
                Dim rowH As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = zaiHistoryMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow()
                rowH.NJimushoID = userContext.JimushoID
                rowH.NNaibuID = userContext.Komonsaki.NaibuID
                rowH.NMasterKbn = "0"                   '勘定科目
                rowH.NTimeStampDate = DateTime.Now
                rowH.NActionKbn = If(row.HojoShiyoKbn = True, "20", "21")   '使用/未使用
                rowH.NUserID = userContext.User.UserID
                rowH.NKamokuNaibuID = row.NKamokuNaibuID    '内部ID
                rowH.NHojoNaibuID = DBNull.Value
                rowH.NBumonNaibuID = DBNull.Value
                rowH.NCode = row.NKamokuCode
                rowH.NName = row.NHyojiName
                ' 履歴テーブルに追加
                zaiHistoryMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(rowH)
            End If
        Next

        '補助科目
        Dim tempHojoKamokuBefore As ZaiHojoKamokuData.M_ZaiHojoKamokuDataTable = CType(New ZaiHojoKamokuData().M_ZaiHojoKamoku.Copy, ZaiHojoKamokuData.M_ZaiHojoKamokuDataTable)
        If kamokuNaibuIDList.Count <> 0 Then
            ' For example, kamokuNaibuIDList = {5, 12} gives the filter "KamokuNaibuID in (5,12)". The Count
            ' check avoids the invalid filter "in ()".
            Dim rows() As DataRow = beforeHojoKamoku.M_ZaiHojoKamoku.Select(String.Format("KamokuNaibuID in ({0})", String.Join(",", kamokuNaibuIDList.ConvertAll(Of String)(Function(x) x.ToString()).ToArray())))
            ' Only sub-accounts of accounts that already existed are copied in. All sub-accounts
            ' of a new account then have no before row and are logged as added ("00") below.
            For Each r As DataRow In rows
                tempHojoKamokuBefore.ImportRow(r)
            Next
        End If
        ' As with the accounts, the before table is renamed and added to the caller's hojoKamoku
        ' dataset so a relation can link the two tables.
        tempHojoKamokuBefore.TableName = "M_ZaiHojoKamokuBefore"
        hojoKamoku.Tables.Add(tempHojoKamokuBefore)
        hojoKamoku.Tables(0).CaseSensitive = hojoKamoku.CaseSensitive
        hojoKamoku.Tables(1).CaseSensitive = hojoKamoku.CaseSensitive
        ' Sub-account rows match on the pair KamokuNaibuID and HojoNaibuID, again without
        ' constraints. A sub-account moved under another account therefore shows up as one
        ' deletion plus one addition.
        hojoKamoku.Relations.Add("Relation_HojoKamoku", _
                                New DataColumn() {hojoKamoku.M_ZaiHojoKamoku.Columns("KamokuNaibuID"), _
                                                  hojoKamoku.M_ZaiHojoKamoku.Columns("HojoNaibuID")}, _
                                New DataColumn() {tempHojoKamokuBefore.Columns("KamokuNaibuID"), _
                                                  tempHojoKamokuBefore.Columns("HojoNaibuID")}, _
                                False)
        ' 補助科目.補助科目削除の場合
        For Each rowHojoKamokuBefore As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In tempHojoKamokuBefore
            ' GetParentRow returns Nothing when no after row has the same pair of IDs. One history
            ' row with MasterKbn "1" and ActionKbn "02" is then written from the before row's
            ' values.
            Dim rowHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow _
                = CType(rowHojoKamokuBefore.GetParentRow("Relation_HojoKamoku"), ZaiHojoKamokuData.M_ZaiHojoKamokuRow)
            If rowHojoKamoku Is Nothing Then
                '-------------
                ' 更新前の補助科目が
                ' 更新後の補助科目にない場合、補助科目が削除されたと認識する。
                ' つまり、更新前の補助科目-更新後の補助科目＝削除された補助科目
                '-------------
                Dim rowH As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = zaiHistoryMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow()
                rowH.NJimushoID = userContext.JimushoID
                rowH.NNaibuID = userContext.Komonsaki.NaibuID
                rowH.NMasterKbn = "1"                   '補助科目
                rowH.NTimeStampDate = DateTime.Now
                rowH.NActionKbn = "02"                  '削除
                rowH.NUserID = userContext.User.UserID
                rowH.NKamokuNaibuID = rowHojoKamokuBefore.NKamokuNaibuID
                rowH.NHojoNaibuID = rowHojoKamokuBefore.NHojoNaibuID
                rowH.NBumonNaibuID = DBNull.Value
                rowH.NCode = rowHojoKamokuBefore.NHojoCode
                rowH.NName = rowHojoKamokuBefore.NHyojiName
                ' 履歴テーブルに追加
                zaiHistoryMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(rowH)
            End If
        Next
        ' 補助科目.変更前後一致した場合、コード、名称が変わるの場合
        Dim sActionKbn As String
        ' Each after row gets "00" when it has no before row and "01" when the trimmed HojoCode or
        ' the untrimmed HyojiName differs. An unchanged row is skipped. For example, before code
        ' "001 " and after code "001" with the same name give no row, because codes are trimmed
        ' before comparing.
        For Each rowHojoKamoku As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In hojoKamoku.M_ZaiHojoKamoku.Rows
            Dim rowHojoKamokuBefore() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow _
                = CType(rowHojoKamoku.GetChildRows("Relation_HojoKamoku"), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
            sActionKbn = String.Empty
            If rowHojoKamokuBefore.Length = 0 Then
                sActionKbn = "00"
            ElseIf Not (rowHojoKamoku.HojoCode.Trim = rowHojoKamokuBefore(0).HojoCode.Trim AndAlso rowHojoKamoku.HyojiName = rowHojoKamokuBefore(0).HyojiName) Then
                sActionKbn = "01"
            End If
            If sActionKbn = String.Empty Then Continue For
            Dim rowH As ZaiHistoryMasterData.M_ZaiHistoryMasterRow = zaiHistoryMaster.M_ZaiHistoryMaster.NewM_ZaiHistoryMasterRow()
            rowH.NJimushoID = userContext.JimushoID
            rowH.NNaibuID = userContext.Komonsaki.NaibuID
            rowH.NMasterKbn = "1"                   '補助科目
            rowH.NTimeStampDate = DateTime.Now
            rowH.NActionKbn = sActionKbn
            rowH.NUserID = userContext.User.UserID
            rowH.NKamokuNaibuID = rowHojoKamoku.NKamokuNaibuID
            rowH.NHojoNaibuID = rowHojoKamoku.NHojoNaibuID
            rowH.NBumonNaibuID = DBNull.Value
            rowH.NCode = rowHojoKamoku.NHojoCode
            rowH.NName = rowHojoKamoku.NHyojiName
            ' 履歴テーブルに追加
            zaiHistoryMaster.M_ZaiHistoryMaster.AddM_ZaiHistoryMasterRow(rowH)
        Next
        ' ######################################################
        If zaiHistoryMaster.M_ZaiHistoryMaster.Rows.Count = 0 Then
            Exit Sub
        End If
        '  履歴マスタ出力
        Dim dac As New ZaiHistoryMasterDac
        ' 20120628 Mod Start
        zaiHistoryMaster.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
        ' 20120628 Mod End
        ' 20130207 Mod Start
        If con Is Nothing Then
            ' Called without a connection, the insert gets Nothing for both the connection and the
            ' transaction. TimeStampDate is removed from the table just before this call, so that
            ' column is not part of the bulk copy.
            dac.InsertInfoBulkCopy(zaiHistoryMaster, Nothing, Nothing, 0, userContext.User.UserID)
        Else
            ' Called from DeleteInsertData, the insert joins the caller's open transaction and is
            ' committed or rolled back with the master changes.
            dac.InsertInfoBulkCopy(zaiHistoryMaster, con, trans, 0, userContext.User.UserID)
        End If
        ' 20130207 Mod End

    End Sub
End Class
