' Moves the data of the 付加情報設定 screen between the database and ZaiMsFukaJohoSetteiResultData.
' SelectData fills that object from four Dacs, each reading on its own without a shared
' connection. CreateData works on an object shaped as SelectData returns it and fills gaps in
' memory: it adds a ChohyoKbn '1' usage row for each name item that lacks one, and it loads
' default account settings when the usage table was empty. DeleteInsertData writes the object back
' in one transaction, updating basic info and replacing the usage and account settings by
' delete-then-insert. Every read and write is scoped by userContext.JimushoID and
' userContext.Komonsaki.NaibuID.
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

' 「付加情報設定」画面のPresenter～Dac間値渡し用クラスです。
''' <summary>
'''付加情報設定のResultDataにデータをセットする
''' </summary>
Public Class ZaiMsFukaJohoSetteiResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' This is the ChohyoKbn value written into new usage rows and used in the key lookup. It
    ''' equals the '1' that ZaiMsFukaInfoShiyoDac filters and deletes by, so rows added with it are
    ''' the ones that Dac later reads and replaces.
    ''' </summary>
    Private Const KbnUchiwakesho As String = "1"

    '***********************************
    '　初期表示
    '***********************************
    ''' <summary>
    ''' 該当データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiMsFukaJohoSetteiResultData

        ' Any failure in the four reads is wrapped in Pap05DBException by the catch below. This
        ' includes an InvalidCastException from a DirectCast when a Dac returns another DataSet
        ' type.
        Try

            ' ResultDataを作成する
            Dim resultData As New ZaiMsFukaJohoSetteiResultData

            ' ５大事業体基本情報
            Dim basicInfoDac As New ZaiBasicInfoDac
            ' Nothing is passed for con and trans in each read, so the four reads share no
            ' transaction.
            Dim ds As DataSet = basicInfoDac.SelectInfo( _
                                userContext.JimushoID, _
                                userContext.Komonsaki.NaibuID, _
                                Nothing, _
                                Nothing, _
                                userContext.SubSystemVersion)
            resultData.ZaiBasicInfoData = DirectCast(ds, ZaiBasicInfoData)

            ' 科目別付加情報指定設定
            Dim fukaInfoShiyoDac As New ZaiMsFukaInfoShiyoDac
            ' This returns only ChohyoKbn '1' rows, sorted by ChohyoID. CreateData checks this
            ' table to decide which name items still need a row.
            ds = fukaInfoShiyoDac.SelectInfoMsChohyoKbn( _
                                    userContext.JimushoID, _
                                    userContext.Komonsaki.NaibuID, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion)
            resultData.ZaiFukaInfoShiyoData = DirectCast(ds, ZaiFukaInfoShiyoData)

            ' 科目別付加情報設定
            Dim fukaInfoDac As New ZaiMsFukaInfoKamokuSetteiDac
            ' The result is a CZaiFukaInfoKamokuSetteiData with a C_ table. DeleteInsertData later
            ' turns its rows into M_ZaiFukaInfoKamokuSettei rows for insertion.
            ds = fukaInfoDac.SelectInfoMsKanjoKamokuJoin( _
                                    userContext.JimushoID, _
                                    userContext.Komonsaki.NaibuID, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion)
            resultData.ZaiFukaInfoKamokuSetteiData = DirectCast(ds, CZaiFukaInfoKamokuSetteiData)

            ' 帳票区分名称情報 （汎用帳票区分）
            Dim kbnNamInfoDac As New ZaiMsKbnNameInfoDac
            ' The fixed 84 selects which name list is read. CreateData turns each returned row's
            ' KbnNameItemID into a ChohyoID with CInt, so a non-numeric value fails there.
            ds = kbnNamInfoDac.SelectInfoMsKbnNameID( _
                                    userContext.JimushoID, _
                                    84, _
                                    Nothing, _
                                    Nothing, _
                                    userContext.SubSystemVersion)
            resultData.ZaiKbnNameInfoData = DirectCast(ds, ZaiKbnNameInfoData)

            Return resultData

        Catch ex As Exception
            ' database access failed
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    '***********************************
    '　保存処理
    '　　なし
    '***********************************
    '***********************************
    '　アップデート
    '***********************************
    ''' <summary>
    ''' 該当データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub DeleteInsertData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsFukaJohoSetteiResultData, _
                                    ByVal updateBasicInfo As Boolean, ByVal updateFukaInfo As Boolean)

        ' Declared outside the Try so that the Finally blocks can close and dispose it, and
        ' guarded against Nothing for the case where Create throws.
        Dim con As SqlClient.SqlConnection = Nothing

        Try
            ' A failure in Create, Open or BeginTransaction skips the inner block, so no rollback
            ' runs. Only a SqlException is wrapped as Pap05DBException; other exceptions pass
            ' through unchanged.
            con = Connection.Create("Pap05DB")
            con.Open()

            ' トランザクションを開始する
            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction

            ' Every write below runs on con and trans, so the basic info update, both deletes and
            ' both inserts commit or roll back together.
            Try
                '　該当データを更新する
                If updateBasicInfo = True Then
                    ' ５大事業体基本情報Dac
                    Dim basicInfoDac As New ZaiBasicInfoDac
                    Dim ds As DataSet
                    ds = resultData.ZaiBasicInfoData
                    basicInfoDac.UpdateInfo( _
                        ds, _
                        con, _
                        trans, _
                        userContext.SubSystemVersion, _
                        userContext.User.UserID)
                End If

                ' When updateFukaInfo is False, neither the usage settings nor the account
                ' settings are touched, even if resultData holds changes to them.
                If updateFukaInfo = True Then

                    Dim setteiDs As DataSet

                    ' 科目別付加情報指定設定の新規登録

                    setteiDs = resultData.ZaiFukaInfoShiyoData
                    Dim fukaInfoShiyoDac As New ZaiMsFukaInfoShiyoDac
                    ' All ChohyoKbn '1' rows are deleted first. This lets the rows in setteiDs,
                    ' which include those SelectData read under the same keys, be inserted again
                    ' without key clashes. The literal 0 is passed as dataVersion.
                    fukaInfoShiyoDac.DeleteInfoMsChohyoKbn(userContext.JimushoID, _
                                                           userContext.Komonsaki.NaibuID, _
                                                           con, _
                                                           trans, _
                                                           0)
                    ' If the usage dataset is Nothing, the delete above still stands, so the
                    ' commit leaves no ChohyoKbn '1' rows for this JimushoID and NaibuID.
                    If (Not setteiDs Is Nothing) Then
                        fukaInfoShiyoDac.InsertInfo( _
                            setteiDs, _
                            con, _
                            trans, _
                            userContext.SubSystemVersion, _
                            userContext.User.UserID)
                    End If

                    ' 科目別付加情報設定の新規登録
                    ' 科目別付加情報設定削除処理
                    Dim fukaInfoDac As New ZaiMsFukaInfoKamokuSetteiDac
                    ' Account settings are replaced the same way: first a delete for this
                    ' JimushoID and NaibuID, then an insert of the rebuilt rows.
                    fukaInfoDac.DeleteInfo( _
                        userContext.JimushoID, _
                        userContext.Komonsaki.NaibuID, _
                        con, _
                        trans, _
                        0)

                    ' Rows are rebuilt in the M_ table type that is passed to InsertInfo, because
                    ' resultData carries the C_ table instead.
                    Dim kamokuSetteiDs As New ZaiFukaInfoKamokuSetteiData
                    Dim keijoRow As ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow
                    For Each sourceRow As CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow _
                    In resultData.ZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSettei
                        ' Insert対象DataTableへ行追加
                        keijoRow = kamokuSetteiDs.M_ZaiFukaInfoKamokuSettei.NewM_ZaiFukaInfoKamokuSetteiRow()

                        ' 行にデータをセットする
                        keijoRow.JimushoID = userContext.JimushoID
                        ' JimushoID and NaibuID come from userContext, not from the source row, so
                        ' every inserted row gets the current pair. Only ChohyoKbn, ChohyoID and
                        ' KamokuNaibuID are copied; columns such as KamokuCode, HyojiName and
                        ' ShiyoKbn are not.
                        keijoRow.NaibuID = userContext.Komonsaki.NaibuID
                        keijoRow.ChohyoKbn = sourceRow.ChohyoKbn
                        keijoRow.ChohyoID = sourceRow.ChohyoID
                        keijoRow.KamokuNaibuID = sourceRow.KamokuNaibuID

                        kamokuSetteiDs.M_ZaiFukaInfoKamokuSettei. _
                            AddM_ZaiFukaInfoKamokuSetteiRow(keijoRow)
                    Next

                    ' With an empty C_ table, no rows are added to kamokuSetteiDs, and InsertInfo
                    ' receives an empty table.
                    setteiDs = kamokuSetteiDs
                    If (Not setteiDs Is Nothing) Then
                        ' データベースに書き込む
                        fukaInfoDac.InsertInfo(setteiDs, _
                                                con, _
                                                trans, _
                                                userContext.SubSystemVersion, _
                                                userContext.User.UserID)
                    End If
                End If

                ' Commit is reached only when every enabled step succeeded. Otherwise the rollback
                ' below rethrows the original exception, which the outer catch wraps if it is a
                ' SqlException.
                trans.Commit()

            Catch ex As Exception
                ' db operation failed
                trans.Rollback()
                ' preserverでエラーを判断するためrollback後throwする
                Throw
            Finally
                ' The connection is closed here after either commit or rollback, then disposed in
                ' the outer Finally.
                If con IsNot Nothing Then con.Close()
            End Try
        Catch ex As SqlClient.SqlException
            ' database access failed
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Sub

    '***********************************
    '　新規作成処理
    '***********************************
    ''' <summary>
    ''' 該当データをセットする
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub CreateData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsFukaJohoSetteiResultData)

        Dim con As SqlClient.SqlConnection = Nothing

        ' Only a SqlException is wrapped as Pap05DBException. Other failures, such as an
        ' InvalidCastException from CInt below or a NullReferenceException on missing datasets,
        ' propagate unchanged.
        Try
            con = Connection.Create("Pap05DB")
            con.Open()

            Try
                ' 画面表示時に該当データが存在しない場合の処理(科目別付加情報指定設定)
                Dim dsSetteiShiyo As ZaiFukaInfoShiyoData = _
                    DirectCast(resultData.ZaiFukaInfoShiyoData, ZaiFukaInfoShiyoData)
                Dim ds As DataSet

                ' 初期表示時の状態を扱うため、ZaiFukaInfoShiyoが新規状態かどうかを取得する
                Dim isInitial As Boolean = (dsSetteiShiyo.M_ZaiFukaInfoShiyo.Count = 0)

                ' 汎用帳票IDのループを行う
                ' 汎用帳票IDが設定テーブルに存在していない場合データを追加する。
                ' 初期表示時にはデータベースに１件もデータがなくinsert判定を行わなければならない為。
                ' M_ZaiFukaInfoShiyoにデータがない場合は全件データを追加する。
                ' 初期表示時のデータ挿入処理
                Dim rowShiyo As ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow
                ' Example: with existing rows for ChohyoID 1 and 2 and name items 1, 2 and 3, only
                ' a row for 3 is added, with MakeKbn False. With no existing rows, all three are
                ' added with MakeKbn True.
                For Each r As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow In resultData.ZaiKbnNameInfoData.M_ZaiKbnNameInfo
                    ' When isInitial is True, the key lookup is skipped and every name item gets a
                    ' row, so duplicate KbnNameItemID values would try to add the same key twice.
                    If (isInitial = True) OrElse _
                        (dsSetteiShiyo.M_ZaiFukaInfoShiyo. _
                             FindByJimushoIDNaibuIDChohyoKbnChohyoID( _
                                                    userContext.JimushoID, _
                                                    userContext.Komonsaki.NaibuID, _
                                                    KbnUchiwakesho, _
                                                    CInt(r.KbnNameItemID)) Is Nothing) Then
                        rowShiyo = dsSetteiShiyo.M_ZaiFukaInfoShiyo.NewM_ZaiFukaInfoShiyoRow()

                        ' 該当データがまだ無い場合新規作成を行いデータセットする
                        rowShiyo.JimushoID = userContext.JimushoID
                        rowShiyo.NaibuID = userContext.Komonsaki.NaibuID
                        rowShiyo.ChohyoKbn = KbnUchiwakesho
                        rowShiyo.ChohyoID = CInt(r.KbnNameItemID)
                        ' MakeKbn is True for rows created while the table was empty and False for
                        ' rows added next to existing ones.
                        rowShiyo.MakeKbn = isInitial

                        ' Rows are added to resultData's dataset in memory only. Nothing in this
                        ' method writes to the database; DeleteInsertData is where this class
                        ' stores the table.
                        dsSetteiShiyo.M_ZaiFukaInfoShiyo.AddM_ZaiFukaInfoShiyoRow(rowShiyo)

                    End If
                Next

                ' 科目別付加情報設定未設定であれば、デフォルトの値をセット
                If (isInitial = True) Then
                    Dim zaiFukakamokuInitialDac As New ZaiMsFukaInfoKamokuSetteiInitialDac
                    ds = zaiFukakamokuInitialDac.SelectInfoMsKanjoKamokuJoin(userContext.JimushoID, _
                                                                        userContext.Komonsaki.NaibuID, _
                                                                        Nothing, _
                                                                        Nothing, _
                                                                        userContext.SubSystemVersion)

                    Dim dsFukakamoku As CZaiFukaInfoKamokuSetteiData = _
                      DirectCast(ds, CZaiFukaInfoKamokuSetteiData)

                    ' DatasetとZaiFukaInfoKamokuSetteiDataのテーブルID不一致対応
                    resultData.ZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSettei.Clear()

                    Dim rowKamoku As CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow
                    For Each r As CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow In dsFukakamoku.C_ZaiFukaInfoKamokuSettei
                        ' Seven columns are copied per row. KamokuCode, KamokuCodeChar, HyojiName
                        ' and ShiyoKbn are not among the columns DeleteInsertData later inserts.
                        rowKamoku = resultData.ZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSettei.NewC_ZaiFukaInfoKamokuSetteiRow()

                        ' 該当データがまだ無い場合新規作成を行いデータセットする
                        rowKamoku.ChohyoKbn = r.ChohyoKbn
                        rowKamoku.ChohyoID = r.ChohyoID
                        rowKamoku.KamokuNaibuID = r.KamokuNaibuID
                        rowKamoku.KamokuCode = r.KamokuCode
                        rowKamoku.KamokuCodeChar = r.KamokuCodeChar
                        rowKamoku.HyojiName = r.HyojiName
                        rowKamoku.ShiyoKbn = r.ShiyoKbn

                        resultData.ZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSettei. _
                            AddC_ZaiFukaInfoKamokuSetteiRow(rowKamoku)
                    Next
                End If

            Finally
                ' The connection is closed here and disposed in the outer Finally, whether or not
                ' the copy succeeded.
                If con IsNot Nothing Then con.Close()
            End Try
        Catch ex As SqlClient.SqlException
            ' database access failed
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If con IsNot Nothing Then con.Dispose()
        End Try
    End Sub

End Class
