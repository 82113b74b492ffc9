' Loads the reference data a journal-entry list input screen needs for the user's office
' (JimushoID) and client (Komonsaki.NaibuID), and reads the current maximum voucher numbers and
' processing orders per month and per period. GetShiwakeListInputControlData builds on
' ReloadShiwakeListInputControlData and adds tax and category masters to the client, basic-info
' and month data that Reload fetches. ShiwakeDataInsert shifts the serial numbers of vouchers,
' history, sticky notes and extensions by one shared offset, then merges all four sets in a single
' transaction. GetShiwakeListBySerialNumber reads entries back by serial number, sorted by the
' basic-info sort order.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' ZaiFw2仕訳一覧_仕訳入力用処理クラス
''' </summary>
Public Class ZaiFw2ShiwakeListInputControlLogic : Inherits BusinessLogicBase

    ''' <summary>
    ''' 仕訳一覧_仕訳入力用データの取得
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <returns>取得データ</returns>
    Public Overloads Function GetShiwakeListInputControlData(ByVal usercontext As UserContextData) As ZaiFw2ShiwakeListInputControlData

        ' Reload supplies the client-level data first; the tax rate, tax category, category
        ' settings, element identification and input-category names below are added only by this
        ' method, so a caller of Reload alone does not get them.
        Dim ret As ZaiFw2ShiwakeListInputControlData = ReloadShiwakeListInputControlData(usercontext)

        ' 税率
        ret.ZeiritsuData = CType(New Zai.Fw.DataAccess.ZaiZeiritsuDac().SelectInfo(usercontext.JimushoID, _
                                                                                   usercontext.Komonsaki.NaibuID), _
                                 Zai.Fw.Data.ZaiZeiritsuData)

        ' 課税区分
        ret.KazeiKbnData = CType(New Zai.Fw.DataAccess.ZaiKazeiKbnDac().SelectInfo(usercontext.JimushoID, _
                                                                                   usercontext.Komonsaki.NaibuID), _
                                 Zai.Fw.Data.ZaiKazeiKbnData)

        ' 課税区分設定
        ret.KazeiKbnSetteiData = CType(New Zai.Fw.DataAccess.ZaiKazeiKbnSetteiDac().SelectInfo(usercontext.JimushoID, _
                                                                                               usercontext.Komonsaki.NaibuID), _
                                       Zai.Fw.Data.ZaiKazeiKbnSetteiData)

        ' 要素識別
        ret.YosoShikibetsuData = CType(New Zai.Fw.DataAccess.ZaiYosoShikibetsuDac().SelectInfo(usercontext.JimushoID, _
                                                                                               usercontext.Komonsaki.NaibuID), _
                                       Zai.Fw.Data.ZaiYosoShikibetsuData)

        ' 仕訳入力区分
        ret.InputKbnNameData = CType(New Zai.Fw.DataAccess.ZaiKbnNameInfoDac().SelectInfoFwKbnNameID(usercontext.JimushoID, 1), _
                                     Zai.Fw.Data.ZaiKbnNameInfoData)


        ' The returned object holds both the reloaded client data and the masters added above.
        Return ret

    End Function

    ''' <summary>
    ''' 仕訳一覧_仕訳入力用データの再取得
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <returns>取得データ</returns>
    Public Function ReloadShiwakeListInputControlData(ByVal usercontext As UserContextData) As ZaiFw2ShiwakeListInputControlData

        ' A new object is built on every call, so reloading replaces earlier data rather than
        ' updating it. The month calculation at the end reads the first basic-info row, so
        ' BasicInfoData must be loaded before it and must contain at least one row.
        Dim ret As New ZaiFw2ShiwakeListInputControlData()

        ' 顧問先情報
        ret.KomonsakiData = CType(New Zai.Fw.DataAccess.CmmKomonsakiInfoDac().SelectInfo(usercontext.JimushoID, _
                                                                                         usercontext.Komonsaki.NaibuID), _
                                  Zai.Fw.Data.CmmKomonsakiInfoData)

        ' 顧問先初期消費税情報
        ret.KomonsakiEarlyShohizeiData = CType(New Zai.Fw.DataAccess.CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(usercontext.JimushoID, _
                                                                                                                   usercontext.Komonsaki.NaibuID), _
                                               Zai.Fw.Data.CmmKomonsakiEarlyShohizeiInfoData)

        ' 基本情報
        ret.BasicInfoData = CType(New Zai.Fw.DataAccess.ZaiBasicInfoDac().SelectInfo(usercontext.JimushoID, _
                                                                                     usercontext.Komonsaki.NaibuID), _
                                  Zai.Fw.Data.ZaiBasicInfoData)

        ' 仕訳確定月
        ret.ShiwakeKakuteiTsukiData = CType(New Zai.Fw.DataAccess.ZaiShiwakeKakuteiTsukiDac().SelectInfo(usercontext.JimushoID, _
                                                                                                           usercontext.Komonsaki.NaibuID), _
                                            Zai.Fw.Data.ZaiShiwakeKakuteiTsukiData)

        ' 期間開始年度～終了年度内の月情報取得
        '  連番と仕訳入力開始月が必要
        ret.TsukisuData = New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic().GetTsukiInfoDBLess(usercontext,
                                                                                                           1,
                                                                                                           ret.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

        ' TsukisuData is derived from ShiwakeInputKaishiTsuki of that first basic-info row, with 1
        ' passed as the sequence number.
        Return ret

    End Function

    ''' <summary>
    ''' 作成する仕訳のデータを返す
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    Public Function GetShiwakeToCreateData(ByVal usercontext As UserContextData) As ZaiFw2ShwaikeListInputControlShiwakeToCreateData
        ' One data-access object serves the monthly, per-period voucher-number and input-number
        ' queries.
        Dim _Dac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2ShiwakeListInputControlDac
        Dim _DS As DataSet
        Dim _Ret As New ZaiFw2ShwaikeListInputControlShiwakeToCreateData


        '1. コンマ区切りデータを取得（文字列による暫定対応）
        _Ret.TsukibetsuMaxDenpyoNumberData = _Dac.GetTsukibetsuMaxDenpyoNumber(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
        '2. 期別毎の最大伝票番号
        _DS = _Dac.GetKibetsuMaxDenpyoNumber(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, usercontext.Komonsaki.ToJigyoNendo)
        ' Toki and Yokki are set only when the result has a first table with at least one row;
        ' otherwise KibetsuMaxDenpyoNumberData keeps whatever values it was created with.
        If Not _DS Is Nothing AndAlso _DS.Tables.Count > 0 AndAlso _DS.Tables(0).Rows.Count > 0 Then
            ' Only the first row is read, and each column passes through NullReplace.NInt before
            ' being stored as an integer.
            _Ret.KibetsuMaxDenpyoNumberData.Toki = Ixvorio.Framework.Library.NullReplace.NInt(_DS.Tables(0).Rows(0).Item("Toki"))
            _Ret.KibetsuMaxDenpyoNumberData.Yokki = Ixvorio.Framework.Library.NullReplace.NInt(_DS.Tables(0).Rows(0).Item("Yokki"))
        End If
        ' _DS is reused for the next query, so the first dataset is disposed here.
        _DS.Dispose()
        '期別毎の最大処理順
        _DS = _Dac.GetMaxInputNumber(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, usercontext.Komonsaki.ToJigyoNendo)
        ' Same guard as above, applied to the maximum processing order per period.
        If Not _DS Is Nothing AndAlso _DS.Tables.Count > 0 AndAlso _DS.Tables(0).Rows.Count > 0 Then
            _Ret.KibetsuMaxInputNumberData.Toki = Ixvorio.Framework.Library.NullReplace.NInt(_DS.Tables(0).Rows(0).Item("Toki"))
            _Ret.KibetsuMaxInputNumberData.Yokki = Ixvorio.Framework.Library.NullReplace.NInt(_DS.Tables(0).Rows(0).Item("Yokki"))
        End If
        _DS.Dispose()
        ' The result combines the monthly string data and the two period-level Toki/Yokki pairs.
        Return _Ret
    End Function

    ''' <summary>
    ''' 仕訳データを登録する
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="data">登録データ</param>
    Public Function ShiwakeDataInsert(ByVal usercontext As UserContextData,
            ByVal data As ZaiFw2ShiwakeListInputWriteData) As Boolean
        ' Declared outside the Try so that Catch and Finally can test whether the connection and
        ' transaction were ever created.
        Dim _Con As SqlClient.SqlConnection = Nothing
        Dim _Trans As SqlClient.SqlTransaction = Nothing
        Try
            ' All four merges below share this connection and transaction, so they commit or roll
            ' back as one unit.
            _Con = Connection.Create("Pap05DB")
            _Con.Open()
            _Trans = _Con.BeginTransaction

            ' シリアル番号を全ての仕訳に対し重複しない値にする
            Dim _SerialOffset As Integer = New Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().GetMaxSerialNumber(usercontext, _Con, _Trans)
            ' Serial renumbering rule: a negative serial becomes its absolute value, any other
            ' serial is moved past the current maximum. With offset 500, serial 3 becomes 503 and
            ' serial -42 becomes 42. Descending order shifts the largest values first, so a
            ' shifted value never equals one still waiting: with offset 1 and rows 1 and 2, 2
            ' becomes 3 before 1 becomes 2.
            For Each shiwakeDenpyoRow As Zai.Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow In data.ShiwakeDenpyoData.M_ZaiShiwakeDenpyo.OrderByDescending(Function(x) x.SerialNumber)
                shiwakeDenpyoRow.SerialNumber = If(shiwakeDenpyoRow.SerialNumber < 0, shiwakeDenpyoRow.SerialNumber * -1, shiwakeDenpyoRow.SerialNumber + _SerialOffset)
            Next
            ' History rows get the same rule and offset, so they keep pointing at the same serials
            ' as their vouchers.
            For Each historyRow As Zai.Fw.Data.ZaiHistoryData.M_ZaiHistoryRow In data.HistoryData.M_ZaiHistory.OrderByDescending(Function(x) x.SerialNumber)
                historyRow.SerialNumber = If(historyRow.SerialNumber < 0, historyRow.SerialNumber * -1, historyRow.SerialNumber + _SerialOffset)
            Next
            ' Sticky-note rows are sorted with DataTable.Select, where the empty filter keeps
            ' every row and "SerialNumber DESC" gives the same descending order as the other
            ' loops.
            For Each fusenRow As Zai.Fw.Data.ZaiFusenData.M_ZaiFusenRow In data.FusenData.M_ZaiFusen.Select("", "SerialNumber DESC")
                fusenRow.SerialNumber = If(fusenRow.SerialNumber < 0, fusenRow.SerialNumber * -1, fusenRow.SerialNumber + _SerialOffset)
            Next
            ' Extension rows are renumbered with the same rule so they stay matched to their
            ' vouchers.
            For Each extensionRow As Zai.Fw.Data.ZaiShiwakeDenpyoExtensionData.M_ZaiShiwakeDenpyoExtensionRow In data.ShiwakeExtensionData.M_ZaiShiwakeDenpyoExtension.OrderByDescending(Function(x) x.SerialNumber)
                extensionRow.SerialNumber = If(extensionRow.SerialNumber < 0, extensionRow.SerialNumber * -1, extensionRow.SerialNumber + _SerialOffset)
            Next

            ' Adds up the integer results returned by the four ExecMarge calls.
            Dim _IdoRenId As Integer = 0
            ' Vouchers are merged first, inside the shared transaction, and the user and subsystem
            ' version are passed along with them.
            _IdoRenId += New Zai.Fw.DataAccess.ZaiShiwakeDenpyoDac().ExecMarge(data.ShiwakeDenpyoData, usercontext.JimushoID, usercontext.Komonsaki.NaibuID, String.Empty, , , _Con, _Trans, usercontext.SubSystemVersion, usercontext.User.UserID)

            ' For each row in the temp table #MargeData, Renban is set to the highest Renban
            ' already stored in M_ZaiHistory for the same JimushoID, NaibuID and SerialNumber,
            ' plus one, or to 1 when none exist. For example, existing Renbans 1 to 3 for serial
            ' 503 give the new row 4. The vbTab pieces act only as whitespace between keywords.
            Dim _ExecSQL = "UPDATE t0 SET Renban=ISNULL(t1.MaxRenban,0) + 1 " &
                "FROM" &
                    vbTab & "#MargeData AS t0 LEFT OUTER JOIN (" &
                    vbTab & "SELECT" & vbTab & "t10.JimushoID, t10.NaibuID, t10.SerialNumber, MAX(t10.Renban) AS MaxRenban " &
                    "FROM M_ZaiHistory AS t10 " &
                    vbTab & "WHERE" & vbTab & "EXISTS(SELECT * FROM #MargeData AS t11 WHERE " &
                    "t11.JimushoID=t10.JimushoID AND t11.NaibuID=t10.NaibuID AND t11.SerialNumber=t10.SerialNumber) " &
                    vbTab & "GROUP BY t10.JimushoID, t10.NaibuID, t10.SerialNumber ) AS t1 ON " &
                    vbTab & "t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND t1.SerialNumber=t0.SerialNumber"
            ' The history merge is the only one that receives the Renban statement, and it runs on
            ' the same connection, where a session temp table such as #MargeData is visible.
            _IdoRenId += New Zai.Fw.DataAccess.ZaiHistoryDac().ExecMarge(data.HistoryData, usercontext.JimushoID, usercontext.Komonsaki.NaibuID, String.Empty, , ,
                _ExecSQL, _Con, _Trans, usercontext.SubSystemVersion, usercontext.User.UserID)
            ' Sticky notes and extensions are merged last, with no extra SQL.
            _IdoRenId += New Zai.Fw.DataAccess.ZaiFusenDac().ExecMarge(data.FusenData, usercontext.JimushoID, usercontext.Komonsaki.NaibuID, String.Empty, , , _Con, _Trans, usercontext.SubSystemVersion, usercontext.User.UserID)
            _IdoRenId += New Zai.Fw.DataAccess.ZaiShiwakeDenpyoExtensionDac().ExecMarge(data.ShiwakeExtensionData, usercontext.JimushoID, usercontext.Komonsaki.NaibuID, String.Empty, , , _Con, _Trans, usercontext.SubSystemVersion, usercontext.User.UserID)

            ' Committed only after all four merges have succeeded.
            _Trans.Commit()

            ' A successful insert returns False; a failure is reported only through the rethrown
            ' exception.
            Return False

        Catch ex As Exception
            ' _Trans is still Nothing if opening the connection or starting the transaction
            ' failed, so rollback is attempted only when a transaction exists.
            If _Trans IsNot Nothing Then _Trans.Rollback()
            ' Throw without an argument rethrows the original exception with its stack trace.
            Throw
        Finally
            ' Runs on success and on failure, so the connection is closed on both paths.
            If _Con IsNot Nothing Then
                _Con.Close()
            End If
        End Try
    End Function

    ''' <summary>
    ''' 登録番号指定による仕訳リスト情報の取得（期間・入力区分・登録番号で絞り、並びは基本情報の仕訳ソート順）
    ''' </summary>
    Public Function GetShiwakeListBySerialNumber(ByVal userContext As UserContextData, ByVal fromDate As Date, ByVal toDate As Date, ByVal inputKbn As Integer, ByVal basicInfoDs As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiBasicInfoData, ByVal serialNumber() As Integer) As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTannitsuInfoData
        ' The sort order comes from the first basic-info row, so basicInfoDs must contain at least
        ' one row. The list is filtered by office, client, date range, input category and the
        ' given serial numbers, and the three Nothing arguments leave the remaining parameters
        ' unset.
        Return New ZaiFw2ShiwakeDenpyoDac().SelectInfoFw2ZaiTannitsuInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, fromDate, toDate, inputKbn,
                                                                         basicInfoDs.M_ZaiBasicInfo(0).ShiwakeSortNumber, serialNumber,
                                                                         Nothing, Nothing, Nothing, userContext.SubSystemVersion)
    End Function

End Class
