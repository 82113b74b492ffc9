' Serves a menu screen by reading and writing per-office, per-client records through data-access
' classes keyed on UserContext.JimushoID and UserContext.Komonsaki.NaibuID. The getters turn a
' lookup with zero rows into Nothing, so callers test for Nothing rather than for an empty
' dataset. The distributed-input methods share one table: SetBunsanControl decides whether the
' current user gets the main or sub input role and stores that as the user's own row, and
' SetSubInputKbn later tries to move the user into the sub role. Both open their own "Pap05DB"
' connection and transaction so their reads and writes commit or roll back together.
' SetKaikeiDataChushutsuDefaultData seeds default accounting-extraction settings, per user for
' client users and per office otherwise, only where none exist yet.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' (工事・製調)メニュー画面用ロジッククラス
''' </summary>
Public Class ZaiFwMenuLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' システム基本情報データ取得処理
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>システム基本情報データ（警告在り）</returns>
    Public Function GetSystemInfoData(ByVal UserContext As UserContextData) As ZaiSystemInfoData
        '検索条件設定 
        Dim ZaiSystemInfoDac As New ZaiSystemInfoDac
        ' The returned dataset is read without a null check, so this relies on SelectInfo
        ' returning an object even when no row matches.
        Dim ZaiSystemInfo As ZaiSystemInfoData = ZaiSystemInfoDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)

        ' An empty table is reported as Nothing, so callers only ever receive a dataset holding at
        ' least one row.
        If ZaiSystemInfo.M_ZaiSystemInfo.Rows.Count = 0 Then
            ZaiSystemInfo = Nothing
            Return Nothing
        End If
        Return ZaiSystemInfo
    End Function

    ''' <summary>
    ''' 分散制御データ取得処理
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>分散制御データ（警告在り）</returns>
    Public Function GetBunsanControl(ByVal UserContext As UserContextData) As ZaiBunsanControlData
        '検索条件設定 
        Dim ZaiBunsanControlDac As New ZaiBunsanControlDac
        ' This overload has no user ID, so rows of every user under the office and client are
        ' included.
        Dim ZiaBunsanControl As ZaiBunsanControlData = ZaiBunsanControlDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)

        If ZiaBunsanControl.M_ZaiBunsanControl.Rows.Count = 0 Then
            ZiaBunsanControl = Nothing
            Return Nothing
        End If
        Return ZiaBunsanControl
    End Function

    ''' <summary>
    ''' 分散データ利用状況データ取得処理
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>存在する場合TRUE、存在しない場合False</returns>
    Public Function IsBunsanUser(ByVal UserContext As UserContextData) As Boolean
        '検索条件設定 
        Dim ZaiBunsanControlDac As New ZaiBunsanControlDac
        ' The extra UserID narrows the lookup to the current user's row, and the result only tells
        ' whether at least one such row exists.
        Dim ZiaBunsanControl As ZaiBunsanControlData = ZaiBunsanControlDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, UserContext.User.UserID)

        If ZiaBunsanControl.M_ZaiBunsanControl.Rows.Count = 0 Then
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 分散データ利用状況データ登録処理
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>登録数</returns>
    Public Function InsertBunsanControl(ByVal UserContext As UserContextData, ByVal Value As ZaiBunsanControlData) As Integer
        Dim ZaiBunsanControlDac As New ZaiBunsanControlDac

        ' The count comes straight from InsertInfo, which gets no connection or transaction here,
        ' unlike the writes in SetBunsanControl.
        Return ZaiBunsanControlDac.InsertInfo(Value)

    End Function

    ''' <summary>
    ''' (工事・製調)分散利用状況設定処理
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="isMultiUserEnable">MasterMultiSekinDF</param>
    ''' <returns>(工事・製調)分散制御設定データ</returns>
    Public Function SetBunsanControl(ByVal UserContext As UserContextData, ByVal isMultiUserEnable As Boolean) As ZaiFwSetBunsanControlData
        ' Assigning to the function name sets the return value, which is filled in below and
        ' returned when the Try block ends; on an exception it is never returned because the error
        ' is rethrown.
        SetBunsanControl = New ZaiFwSetBunsanControlData
        Dim DB As SqlConnection = Nothing
        Dim Tran As SqlTransaction = Nothing

        Dim ZaiBunsanControlDac As New ZaiBunsanControlDac
        Try
            ' Every data-access call below receives DB and Tran, so the purge, the locking read,
            ' the delete and the insert all commit or roll back as one unit.
            DB = Connection.Create("Pap05DB")
            DB.Open()
            Tran = DB.BeginTransaction
            'ログインしていないユーザーのレコードを消す
            ZaiBunsanControlDac.DeleteNotLoginUser(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, DB, Tran)

            '自分以外のログイン中のユーザーがいるかチェックする(ロックを掛けて)
            Dim ds As ZaiBunsanControlData = ZaiBunsanControlDac.SelectLock(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, DB, Tran)

            'メイン入力区分=1のレコードがあるかチェック
            Dim MainRows As ZaiBunsanControlData.M_ZaiBunsanControlRow() = _
                                    DirectCast(ds.M_ZaiBunsanControl.Select("MainInputKbn = 1"), ZaiBunsanControlData.M_ZaiBunsanControlRow())

            ' Only the first main-role row is examined. For example, with no row having
            ' MainInputKbn = 1, or with the current user already holding it, the user becomes
            ' main.
            If (MainRows.Length = 0 OrElse MainRows(0).UserID = UserContext.User.UserID) Then
                'メイン入力区分=1が存在しないか、存在していても自分が既にメイン入力区分を持っている場合
                SetBunsanControl.IsMainInputKbn = True
                ' In every branch at most one of the two flags is True, so a user never holds main
                ' and sub together.
                SetBunsanControl.IsSubInputKbn = False
                SetBunsanControl.MainUserID = UserContext.User.UserID
            Else
                'メイン入力区分を既に別のユーザーが持っている
                If isMultiUserEnable = False Then
                    'MultiUserEnable=Falseの場合
                    SetBunsanControl.IsMainInputKbn = False
                    ' Without multi-user support, a second user gets neither role, and MainUserID
                    ' tells the caller who holds main.
                    SetBunsanControl.IsSubInputKbn = False
                    SetBunsanControl.MainUserID = MainRows(0).UserID
                Else
                    'MultiUserEnable=Trueの場合

                    '自分以外の副入力区分を持っているユーザをカウントする
                    Dim SubRows As ZaiBunsanControlData.M_ZaiBunsanControlRow() = _
                                DirectCast(ds.M_ZaiBunsanControl.Select(String.Format("SubInputKbn = 1 AND UserID<>'{0}'", UserContext.User.UserID.Replace("'", "''"))), ZaiBunsanControlData.M_ZaiBunsanControlRow())
                    ' The filter above excludes the current user and doubles single quotes so the
                    ' ID stays a valid DataTable.Select literal. With 0 or 1 other sub holders the
                    ' user joins as sub; with 2 or more the user gets no role.
                    If SubRows.Length < 2 Then
                        SetBunsanControl.IsMainInputKbn = False
                        SetBunsanControl.IsSubInputKbn = True
                        SetBunsanControl.MainUserID = MainRows(0).UserID
                    Else
                        SetBunsanControl.IsMainInputKbn = False
                        SetBunsanControl.IsSubInputKbn = False
                        SetBunsanControl.MainUserID = MainRows(0).UserID
                    End If
                    ' SubUserID lists the other sub holders in both multi-user branches, so the
                    ' caller can show them whether or not the user joined.
                    For Each SubRow As ZaiBunsanControlData.M_ZaiBunsanControlRow In SubRows
                        SetBunsanControl.SubUserID.Add(SubRow.UserID)
                    Next
                End If
            End If

            ' A fresh dataset holds one row for the current user with the chosen flags; a user who
            ' got no role still gets a row with both flags False.
            Dim zaiBunsanControlDs As New ZaiBunsanControlData
            Dim tmpM_ZaiBunsanControlRow As ZaiBunsanControlData.M_ZaiBunsanControlRow
            tmpM_ZaiBunsanControlRow = zaiBunsanControlDs.M_ZaiBunsanControl.NewM_ZaiBunsanControlRow
            tmpM_ZaiBunsanControlRow.JimushoID = UserContext.JimushoID
            tmpM_ZaiBunsanControlRow.NaibuID = UserContext.Komonsaki.NaibuID
            tmpM_ZaiBunsanControlRow.UserID = UserContext.User.UserID
            tmpM_ZaiBunsanControlRow.MainInputKbn = SetBunsanControl.IsMainInputKbn
            tmpM_ZaiBunsanControlRow.SubInputKbn = SetBunsanControl.IsSubInputKbn

            zaiBunsanControlDs.M_ZaiBunsanControl.AddM_ZaiBunsanControlRow(tmpM_ZaiBunsanControlRow)

            ' The delete before the insert replaces any existing row for this user, leaving one
            ' row per office, client and user.
            ZaiBunsanControlDac.DeleteInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, UserContext.User.UserID, DB, Tran, 0)
            ZaiBunsanControlDac.InsertInfo(zaiBunsanControlDs, DB, Tran, 0)

            ' Commit happens only after both writes have succeeded, so the user's old row is never
            ' removed without the new one being added.
            Tran.Commit()
        Catch ex As Exception
            ' Tran is still Nothing if creating or opening the connection failed, hence the check;
            ' Throw rethrows the original exception with its stack trace intact.
            If Not Tran Is Nothing Then
                Tran.Rollback()
            End If
            Throw
        Finally
            ' Runs after a commit, a rollback or an exception, so the transaction and connection
            ' are always released.
            If Not Tran Is Nothing Then
                Tran.Dispose()
            End If
            If Not DB Is Nothing Then
                DB.Dispose()
            End If
        End Try

    End Function

    ''' <summary>
    ''' 分散データ利用状況データ削除処理(工事製造は呼ばない)
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <param name="UserID">ユーザーID</param>
    ''' <returns>削除数</returns>
    Public Function DeleteBunsanControl(ByVal UserContext As UserContextData, ByVal UserID As String) As Integer
        Dim ZaiBunsanControlDac As New ZaiBunsanControlDac

        ' Runs without a caller-supplied transaction and deletes by the UserID argument, so it can
        ' remove a row of a user other than the one in the context.
        Return ZaiBunsanControlDac.DeleteInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, UserID)

    End Function

    ''' <summary>
    ''' 工事・製造工事基本データを取得(警告なし)
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    Public Function GetCmmKomonsakiInfoData(ByVal UserContext As UserContextData) As CmmKomonsakiInfoData
        ' 検索条件設定
        Dim CmmKomonsakiInfoDac As New CmmKomonsakiInfoDac
        ' Same empty-to-Nothing rule as the other getters, applied to the client info table.
        Dim CmmKomonsakiInfo As CmmKomonsakiInfoData = CmmKomonsakiInfoDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)

        ' データが存在しない場合はNothingを返す
        If CmmKomonsakiInfo.M_CmmKomonsakiInfo.Rows.Count = 0 Then
            CmmKomonsakiInfo = Nothing
            Return Nothing
        End If

        Return CmmKomonsakiInfo
    End Function

    ''' <summary>
    ''' 工事・製造営業成績データ取得
    ''' </summary>
    Public Function GetCmmKomonsakiEigyoSeisekiData(ByVal UserContext As UserContextData, ByVal kisu As Integer) As CmmKomonsakiEigyoSeisekiData
        Dim CmmKomonsakiEigyoSeisekiDac As New CmmKomonsakiEigyoSeisekiDac
        ' kisu is passed through as the third key, so each value selects a separate set of
        ' sales-result rows.
        Dim ds As CmmKomonsakiEigyoSeisekiData = CmmKomonsakiEigyoSeisekiDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, kisu)

        If ds.M_CmmKomonsakiEigyoSeiseki.Rows.Count = 0 Then
            ds = Nothing
            Return Nothing
        End If
        Return ds
    End Function

    ''' <summary>
    ''' 工事・製造営業成績データ更新(登録と更新を分ける)
    ''' </summary>
    Public Function UpdateInfoCmmEigyoSeisekiData(ByVal UserContext As UserContextData, ByVal ds As DataSet) As Integer
        Dim CmmKomonsakiEigyoSeisekiDac As New CmmKomonsakiEigyoSeisekiDac

        ' Whether rows are updated or inserted is decided by which of these two methods the caller
        ' picks; both pass the untyped DataSet through unchanged.
        Return CmmKomonsakiEigyoSeisekiDac.UpdateInfo(ds)
    End Function

    ''' <summary>
    ''' 工事・製造営業成績データ登録処理
    ''' </summary>
    Public Function InsertInfoCmmEigyoSeisekiData(ByVal UserContext As UserContextData, ByVal ds As DataSet) As Integer
        Dim CmmKomonsakiEigyoSeisekiDac As New CmmKomonsakiEigyoSeisekiDac

        Return CmmKomonsakiEigyoSeisekiDac.InsertInfo(ds)
    End Function

    ''' <summary>
    ''' 会計データ抽出のデフォルトデータを挿入
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    Public Sub SetKaikeiDataChushutsuDefaultData(ByVal UserContext As UserContextData)

        ' Client users get defaults keyed by their own user ID; every other user gets office-wide
        ' defaults selected with 0 as the second key.
        If UserContext.User.IsKomonsakiUser = True Then

            Dim zaiKaikeiDataExportShijiUserDac As New ZaiKaikeiDataExportShijiUserDac
            Dim zaiKaikeiDataExportShijiData As New ZaiKaikeiDataExportShijiData
            ' The header row is seeded only when the user has none, so calling this on every menu
            ' load never creates duplicates.
            zaiKaikeiDataExportShijiData = zaiKaikeiDataExportShijiUserDac.SelectInfoUser(UserContext.JimushoID, UserContext.User.UserID)

            If zaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji.Rows.Count = 0 Then
                Dim zaiKaikeiDataExportShijiUserData As New ZaiKaikeiDataExportShijiUserData
                Dim userRow As ZaiKaikeiDataExportShijiUserData.M_ZaiKaikeiDataExportShijiUserRow
                userRow = zaiKaikeiDataExportShijiUserData.M_ZaiKaikeiDataExportShijiUser.NewM_ZaiKaikeiDataExportShijiUserRow
                userRow.NJimushoID = UserContext.JimushoID
                userRow.NUserID = UserContext.User.UserID
                ' Serial number 1 ties this header to the eight detail rows below, which also use
                ' NSerialNumber 1.
                userRow.NSerialNumber = 1
                userRow.NSortNumber = 1
                userRow.NHyodai = "残高出力用"
                userRow.NDataKbn = "0"
                userRow.NKessanShiwakeKbn = True
                userRow.NMeisaiGokeiKbn = "2"
                ' Both the from and to bounds for account and sub-account codes are left null, so
                ' the default extraction has no code range.
                userRow.SetKamokuCodeFromNull()
                userRow.SetHojoCodeFromNull()
                userRow.SetKamokuCodeToNull()
                userRow.SetHojoCodeToNull()
                userRow.NOutputFileName = "抽出１"

                zaiKaikeiDataExportShijiUserData.M_ZaiKaikeiDataExportShijiUser.AddM_ZaiKaikeiDataExportShijiUserRow(userRow)

                ' The skipped optional arguments keep their defaults; the user ID goes in the last
                ' position.
                zaiKaikeiDataExportShijiUserDac.InsertInfo(zaiKaikeiDataExportShijiUserData, , , , UserContext.User.UserID)

            End If

            Dim zaiKaikeiDataExportShijiShosaiUserDac As New ZaiKaikeiDataExportShijiShosaiUserDac
            Dim zaiKaikeiDataExportShijiShosaiData As New ZaiKaikeiDataExportShijiShosaiData
            zaiKaikeiDataExportShijiShosaiData = zaiKaikeiDataExportShijiShosaiUserDac.SelectInfoUser(UserContext.JimushoID, UserContext.User.UserID)

            ' Detail rows are checked separately from the header, so missing details are seeded
            ' even when a header already exists.
            If zaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosai.Rows.Count = 0 Then
                Dim zaiKaikeiDataExportShijiShosaiUserData As New ZaiKaikeiDataExportShijiShosaiUserData
                Dim userShosaiRow As ZaiKaikeiDataExportShijiShosaiUserData.M_ZaiKaikeiDataExportShijiShosaiUserRow

                ' i is used as the detail serial number, the sort order and the data type, so the
                ' eight rows come out in the same order as their types.
                For i As Integer = 1 To 8

                    userShosaiRow = zaiKaikeiDataExportShijiShosaiUserData.M_ZaiKaikeiDataExportShijiShosaiUser.NewM_ZaiKaikeiDataExportShijiShosaiUserRow
                    userShosaiRow.NJimushoID = UserContext.JimushoID
                    userShosaiRow.NUserID = UserContext.User.UserID
                    userShosaiRow.NSerialNumber = 1
                    userShosaiRow.NShosaiSerialNumber = i
                    userShosaiRow.NSortNumber = i
                    userShosaiRow.SetBumonCodeNull()
                    ' Prefixing "0" gives "01" through "08" for i from 1 to 8; a loop bound above
                    ' 9 would produce a three-character value such as "010".
                    userShosaiRow.NDataType = "0" + i.ToString
                    userShosaiRow.NNendoKbn = "1"
                    userShosaiRow.NTsukisuKbn = "01"
                    userShosaiRow.NZengetsuKbn = "01"

                    ' Each i from 1 to 8 has a case, so every row gets an item name; a value
                    ' outside that range would leave the name unset.
                    Select Case i
                        Case 1
                            userShosaiRow.NKomokuName = "残高"
                        Case 2
                            userShosaiRow.NKomokuName = "期首残高"
                        Case 3
                            userShosaiRow.NKomokuName = "借方発生"
                        Case 4
                            userShosaiRow.NKomokuName = "借方累計"
                        Case 5
                            userShosaiRow.NKomokuName = "貸方発生"
                        Case 6
                            userShosaiRow.NKomokuName = "貸方累計"
                        Case 7
                            userShosaiRow.NKomokuName = "発生"
                        Case 8
                            userShosaiRow.NKomokuName = "発生累計"
                    End Select

                    zaiKaikeiDataExportShijiShosaiUserData.M_ZaiKaikeiDataExportShijiShosaiUser.AddM_ZaiKaikeiDataExportShijiShosaiUserRow(userShosaiRow)
                Next

                ' All eight detail rows are inserted in a single call after the loop has built
                ' them.
                zaiKaikeiDataExportShijiShosaiUserDac.InsertInfo(zaiKaikeiDataExportShijiShosaiUserData, , , , UserContext.User.UserID)

            End If

        Else
            Dim zaiKaikeiDataExportShijiDac As New ZaiKaikeiDataExportShijiDac
            Dim zaiKaikeiDataExportShijiData As New ZaiKaikeiDataExportShijiData
            ' Same check as the per-user branch, but against the office-wide table; the header
            ' values match the per-user ones apart from having no user ID.
            zaiKaikeiDataExportShijiData = zaiKaikeiDataExportShijiDac.SelectInfo(UserContext.JimushoID, 0)

            If zaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji.Rows.Count = 0 Then
                Dim krow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
                krow = zaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji.NewM_ZaiKaikeiDataExportShijiRow

                krow.NJimushoID = UserContext.JimushoID
                krow.NSerialNumber = 1
                krow.NSortNumber = 1
                krow.NHyodai = "残高出力用"
                krow.NDataKbn = "0"
                krow.NKessanShiwakeKbn = True
                krow.NMeisaiGokeiKbn = "2"
                krow.SetKamokuCodeFromNull()
                krow.SetHojoCodeFromNull()
                krow.SetKamokuCodeToNull()
                krow.SetHojoCodeToNull()
                krow.NOutputFileName = "抽出１"

                zaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShiji.AddM_ZaiKaikeiDataExportShijiRow(krow)

                ' The user ID is passed even for office-wide rows, in the same argument position
                ' as the per-user inserts.
                zaiKaikeiDataExportShijiDac.InsertInfo(zaiKaikeiDataExportShijiData, , , , UserContext.User.UserID)
            End If

            Dim zaiKaikeiDataExportShijiShosaiDac As New ZaiKaikeiDataExportShijiShosaiDac
            Dim zaiKaikeiDataExportShijiShosaiData As New ZaiKaikeiDataExportShijiShosaiData
            ' Detail rows are again checked independently of the header, keyed by office and the
            ' same 0 argument.
            zaiKaikeiDataExportShijiShosaiData = zaiKaikeiDataExportShijiShosaiDac.SelectInfo(UserContext.JimushoID, 0)

            If zaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosai.Rows.Count = 0 Then
                Dim krow As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow

                ' Builds the same eight detail rows, types "01" to "08", as the per-user branch,
                ' only without a user ID column.
                For i As Integer = 1 To 8

                    krow = zaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosai.NewM_ZaiKaikeiDataExportShijiShosaiRow
                    krow.NJimushoID = UserContext.JimushoID
                    krow.NSerialNumber = 1
                    krow.NShosaiSerialNumber = i
                    krow.NSortNumber = i
                    krow.SetBumonCodeNull()
                    krow.NDataType = "0" + i.ToString
                    krow.NNendoKbn = "1"
                    krow.NTsukisuKbn = "01"
                    krow.NZengetsuKbn = "01"

                    Select Case i
                        Case 1
                            krow.NKomokuName = "残高"
                        Case 2
                            krow.NKomokuName = "期首残高"
                        Case 3
                            krow.NKomokuName = "借方発生"
                        Case 4
                            krow.NKomokuName = "借方累計"
                        Case 5
                            krow.NKomokuName = "貸方発生"
                        Case 6
                            krow.NKomokuName = "貸方累計"
                        Case 7
                            krow.NKomokuName = "発生"
                        Case 8
                            krow.NKomokuName = "発生累計"
                    End Select

                    zaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosai.AddM_ZaiKaikeiDataExportShijiShosaiRow(krow)
                Next
                zaiKaikeiDataExportShijiShosaiDac.InsertInfo(zaiKaikeiDataExportShijiShosaiData, , , , UserContext.User.UserID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 異常終了したユーザーの一覧を取得
    ''' </summary>
    Public Function GetAbnormalEndUserList(ByVal usercontext As UserContextData, ByVal isMainInputKbn As Boolean) As DataSet
        ' A new data-access object is created for each call; the shape of the returned DataSet is
        ' decided entirely by the data-access class.
        Return (New ZaiBunsanControlDac).GetAbnormalEndUserList(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, usercontext.User.UserID, isMainInputKbn)
    End Function

    ''' <summary>
    ''' 前回計上DBを開く時に異常終了判定を行います。
    ''' </summary>
    Public Function GetAbnormalEndUserByTsukisu(ByVal usercontext As UserContextData) As DataSet
        ' Takes the same three keys as GetAbnormalEndUserList but has no main-role argument.
        Return (New ZaiBunsanControlDac).GetAbnormalEndUserByTsukisu(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, usercontext.User.UserID)
    End Function

    ''' <summary>
    ''' 異常終了した抽出のDBをバックアップ、更新
    ''' </summary>
    Public Sub AbnormalEndRestore(ByVal userContext As UserContextData, ByVal isMultiUserEnable As Boolean, ByVal userID As String)
        ' Restores by the userID argument rather than the context user, always using the
        ' NendoKaikei space kind.
        Dim ds As DataSet = (New ZaiBunsanControlDac).AbnormalEndRestore(userContext, userID, BunsanSpaceKbnType.NendoKaikei)
        ' The master-update mark is set only when multi-user mode is on and the restore returned
        ' rows; Tables(0) assumes the returned DataSet has at least one table.
        If isMultiUserEnable AndAlso ds IsNot Nothing Then
            If ds.Tables(0).Rows.Count <> 0 Then

                Dim zaiFwCommonLogic As New ZaiFwCommonLogic()
                ' Marks the distributed control master as updated, so that change is recorded only
                ' when rows were actually restored.
                zaiFwCommonLogic.SetMasterUpdate(userContext, ZaiFwConst.UpdateMaster.M_ZaiBunsanControl)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 仕訳反映待ちデータ件数取得準備
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Function GetReflectWaitingBunsanShiwakeCount(ByVal userContext As UserContextData) As Integer
        Dim dac As New ZaiBunsanControlDac
        ' The whole user context is passed through, and the count comes back unchanged.
        Return dac.GetReflectWaitingBunsanShiwakeCount(userContext)
    End Function

    ''' <summary>
    ''' フィンテック情報データを取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    Public Function GetFintechInfo(ByVal UserContext As UserContextData) As ZaiFintechInfoData
        '検索条件設定
        Dim fintechInfoDac As New ZaiFintechInfoDac
        ' No early return here, but the effect matches the other getters: zero rows become
        ' Nothing.
        Dim ZaiFintechInfo As ZaiFintechInfoData = fintechInfoDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID)

        If ZaiFintechInfo.M_ZaiFintechInfo.Rows.Count = 0 Then
            ZaiFintechInfo = Nothing
        End If
        Return ZaiFintechInfo
    End Function

    ''' <summary>
    ''' フィンテック情報データを更新する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="ds">ZaiFintechInfoData</param>
    ''' <remarks>int</remarks>
    Public Function SetFintechInfo(ByVal userContext As UserContextData, ByVal ds As ZaiFintechInfoData) As Integer
        Dim fintechInfoDac As New ZaiFintechInfoDac

        ' The returned integer comes straight from UpdateInfo; no transaction is supplied.
        Return fintechInfoDac.UpdateInfo(ds)

    End Function

    ''' <summary>
    ''' 工事製造プロ時消費税計算チェック
    ''' </summary>
    Public Function GetPjKazeiShohizeiKeisanCheck(userContext As UserContextData) As Boolean
        Dim util As New FwkKomonsakiUtilLogic
        ' lastNaibuID is the newest internal ID for this client and subsystem. For example, with
        ' lastNaibuID 5 and the current NaibuID 4 the result is False, and AndAlso skips the
        ' tax-calculation query altogether.
        Dim lastNaibuID As Integer = util.GetLastNaibuID(userContext, userContext.Komonsaki.KomonsakiID, userContext.SubSystemID)

        Dim dacPjcalc As New ZaiFwPjCalcDac()
        Return lastNaibuID = userContext.Komonsaki.NaibuID _
                AndAlso dacPjcalc.GetPjKazeiShohizeiKeisanCheck(userContext.JimushoID, userContext.Komonsaki.NaibuID)
    End Function

    ''' <summary>
    ''' 副入力区分情報を解除する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Function RemoveSubInputKbn(userContext As UserContextData) As Integer
        Dim dacBS As New ZaiBunsanControlDac
        Return dacBS.RemoveSubInputKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.User.UserID)
    End Function

    ''' <summary>
    ''' 副入力区分情報を設定する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Function SetSubInputKbn(userContext As UserContextData) As String
        ' The return value encodes the outcome: empty means success, a single space means the user
        ' has no row, and anything else is the newline-joined IDs of the current sub holders.
        Dim errorMsg As String = String.Empty
        Dim dacBS As New ZaiBunsanControlDac

        Dim baseDb As SqlConnection = Nothing
        Dim baseTran As SqlTransaction = Nothing
        Try
            baseDb = Connection.Create("Pap05DB")
            baseDb.Open()
            baseTran = baseDb.BeginTransaction()

            ' A plain SelectInfo inside the transaction, unlike the SelectLock read used in
            ' SetBunsanControl.
            Dim ds As ZaiBunsanControlData = dacBS.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, baseDb,
                                                              baseTran)

            ' The current user is not excluded here. A user who already holds sub, plus one other
            ' sub holder, gives a length of 2, so the request is refused and both IDs are
            ' returned.
            Dim subRows As ZaiBunsanControlData.M_ZaiBunsanControlRow() = CType(ds.M_ZaiBunsanControl.Select("SubInputKbn = 1"), ZaiBunsanControlData.M_ZaiBunsanControlRow())

            If subRows.Length < 2 Then
                ' Looks up the row by office, client and user; Nothing means the user never got a
                ' row, for example because SetBunsanControl was not run.
                Dim setRow = ds.M_ZaiBunsanControl.FindByJimushoIDNaibuIDUserID(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.User.UserID)
                If setRow IsNot Nothing Then
                    setRow.MainInputKbn = False
                    setRow.SubInputKbn = True

                    ' The changed values are copied into a new one-row dataset through ItemArray,
                    ' so UpdateInfo receives only this user's row rather than every row read
                    ' above.
                    Dim updDs As New ZaiBunsanControlData
                    Dim updRow As ZaiBunsanControlData.M_ZaiBunsanControlRow = updDs.M_ZaiBunsanControl.NewM_ZaiBunsanControlRow
                    updRow.ItemArray = setRow.ItemArray
                    updDs.M_ZaiBunsanControl.AddM_ZaiBunsanControlRow(updRow)
                    dacBS.UpdateInfo(updDs, baseDb, baseTran)
                    ' Commits and returns from inside the Try block; the Finally block still
                    ' disposes the transaction and connection.
                    baseTran.Commit()
                    Return errorMsg
                Else
                    errorMsg = " "
                End If
            Else
                Dim userIDList As New List(Of String)
                For Each subRow As ZaiBunsanControlData.M_ZaiBunsanControlRow In subRows
                    userIDList.Add(subRow.UserID)
                Next
                errorMsg = String.Join(vbCrLf, userIDList.ToArray())

            End If
            ' Every path that does not succeed writes nothing, so the transaction is rolled back
            ' before the message is returned.
            baseTran.Rollback()
            Return errorMsg

        Catch ex As Exception
            ' Rolls back only if the transaction was started, then rethrows the original
            ' exception.
            If baseTran IsNot Nothing Then baseTran.Rollback()
            Throw

        Finally
            ' Closes and disposes on every path, including the early return after the commit.
            If baseTran IsNot Nothing Then baseTran.Dispose()
            If baseDb IsNot Nothing Then
                baseDb.Close()
                baseDb.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' 工事製造 発生主義第一レコード数取得準備
    ''' </summary>
    Public Function CheckKomonsakiEarlyShohizeiRecord(usercontext As UserContextData) As Integer
        Dim dac As New CmmKomonsakiEarlyShohizeiInfoDac()
        ' Passes the office, client and user keys through and returns the count unchanged.
        Return dac.CheckKomonsakiEarlyShohizeiRecord(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, usercontext.User.UserID)
    End Function

    ''' <summary>
    ''' 対象年度の工事情報の末日が、期首月によって決まる翌計上期判定の根拠となる年度より1年古い場合翌計上期判定の根拠となる年度の工事情報を取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>工事・製造工事名マッチ解消帳データ</returns>
    Public Function GetNameMatchSuitocho(ByVal userContext As UserContextData) As CZaiNameMatchSuitochoData
        ' -1 is passed to the query when no previous-year context is found, so the query still
        ' runs with only the current year's key being meaningful.
        Dim zennenNaibuID As Integer = -1

        ' The previous-year context comes from the current NaibuID and subsystem; only its NaibuID
        ' is used below.
        Dim zennenUserContext = New FwkKomonsakiUtilLogic().GetZennenUserContext2(userContext, userContext.Komonsaki.NaibuID, userContext.SubSystemID)
        If zennenUserContext IsNot Nothing Then
            zennenNaibuID = zennenUserContext.Komonsaki.NaibuID
        End If

        Dim dac As New VZaiShiwakeDenpyoInputDac
        ' 検索処理して結果を返す。
        Return dac.GetNameMatchSuitocho(userContext.JimushoID, userContext.Komonsaki.NaibuID, zennenNaibuID)

    End Function

End Class
