' Reads and saves the project information screen. GetData gathers basic info, project departments
' filtered by the given code ranges, department assignments, completion dates and one account row.
' It also reads the prior year's project info when a prior-year context exists. WriteData replaces
' the department assignments and project info for the current office and client in one
' transaction. Inside that transaction it optionally purges data for the given department IDs and
' writes history rows.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

''' <summary>
''' Each call creates its own DAC and logic objects, so the class keeps no state between calls.
''' </summary>
Public Class ZaiPjInputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' プロジェクト情報入力初期データ取得
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <param name="sortNumber">プロジェクト情報のソートキー</param>
    ''' <param name="mode">検索種別（"0"：部門コード指定検索,"1":上位部門コード指定検索,"2":both)</param>
    ''' <param name="fromBumonCode">プロジェクト情報の検索開始部門コード</param>
    ''' <param name="toBumonCode">プロジェクト情報の検索終了部門コード</param>
    ''' <param name="fromParentBumonCode">プロジェクト情報の検索開始上位部門コード</param>
    ''' <param name="toParentBumonCode">プロジェクト情報の検索終了上位部門コード</param>
    ''' <returns>ZaiPjInputResultData：プロジェクト情報入力データ</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal UserContext As UserContextData, _
                            ByVal sortNumber As String, _
                            ByVal mode As String, _
                            ByVal fromBumonCode As String, _
                            ByVal toBumonCode As String, _
                            ByVal fromParentBumonCode As String, _
                            ByVal toParentBumonCode As String) As ZaiPjInputResultData

        ' Filled step by step; every property is set before it is returned.
        Dim PjImputResultData As New ZaiPjInputResultData

        '基本情報
        Dim basicDac As New ZaiBasicInfoDac
        ' Basic info is read for the current office and client only.
        PjImputResultData.BasicInfoDs = basicDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        'プロジェクト情報
        Dim pjDac As New ZaiPjBasicInfoResultDac
        ' Passes the caller's sort key, mode and code ranges through; the True argument differs
        ' from the report logic, which passes False.
        PjImputResultData.CZaiProjectBumonInfoDs = pjDac.SelectProjectBumonInfo(UserContext, sortNumber, mode, fromBumonCode, toBumonCode, fromParentBumonCode, toParentBumonCode, True, Nothing, Nothing, 0)

        'プロジェクト部門情報-共通費使用部門情報
        Dim ckbDac As New CmmZaiKomonsakiBumonInfoDac
        ' These assignment rows are what WriteData later replaces wholesale.
        PjImputResultData.CmmZaiKomonsakiBumonInfoDs = ckbDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        'プロジェクト完成年月日
        PjImputResultData.CZaiProjectKanseiDateDs = pjDac.SelectProjectKanseiDate(UserContext, Nothing, Nothing, 0)

        'ミセジ工事仕出金を、カスタマイズ用テーブルに追加のため、勘定科目からデータを取得
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        ' Takes row 0 of the account data found by that identifier string, so at least one row is
        ' expected.
        PjImputResultData.MiseikojiKamokuRow = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(UserContext, "MiseiKojiShisyutsukin").M_ZaiKanjoKamoku(0)

        Dim zennendoUserContext As UserContextData

        '前年度が存在しなければ次期がプロジェクト計上
        '戻り値となるUserContextがNothingならば存在していない
        Dim komonsakiUtilLogic As New FwkKomonsakiUtilLogic
        ' Returns Nothing when no prior year exists for this client and subsystem.
        zennendoUserContext = komonsakiUtilLogic.GetZennenUserContext(UserContext, UserContext.Komonsaki.NaibuID, UserContext.SubSystemID)

        ' An empty dataset instead of Nothing lets callers read LastYearKanseiProject without a
        ' null check.
        If zennendoUserContext Is Nothing Then
            PjImputResultData.LastYearKanseiProject = New ZaiProjectInfoData
        Else
            Dim projectInfoDac As New ZaiProjectInfoDac
            ' Reads with the prior year's office and client IDs, not the current ones.
            PjImputResultData.LastYearKanseiProject = projectInfoDac.SelectInfo(zennendoUserContext.JimushoID, zennendoUserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        End If

        '結果を返す
        Return PjImputResultData

    End Function

    ''' <summary>
    ''' プロジェクト情報の登録
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="PjInputData">プロジェクト情報、プロジェクト部門情報-共通費使用部門情報の格納データセット</param>
    ''' <param name="DlBumonNaibuID">全削除対象のプロジェクト部門内部ID</param>
    ''' <remarks></remarks>
    Public Sub WriteData(ByVal userContext As UserContextData, _
                         ByVal PjInputData As ZaiPjInputResultData, _
                         ByVal DlBumonNaibuID As String, _
                         ByVal historyMaster As ZaiHistoryMasterData)

        ' Declared outside Try so Catch and Finally can test them for Nothing.
        Dim dbConnection As SqlClient.SqlConnection = Nothing
        Dim transaction As SqlClient.SqlTransaction = Nothing

        ' Every write below uses the same connection and transaction, so they commit or roll back
        ' together.
        Try
            'コネクションの作成、オープン
            dbConnection = Connection.Create("Pap05DB")
            dbConnection.Open()

            'トランザクションの作成
            transaction = dbConnection.BeginTransaction()

            'プロジェクト部門情報-共通費使用部門情報は全件削除
            Dim ckbDac As New CmmZaiKomonsakiBumonInfoDac
            ' Delete-all then insert leaves the table holding exactly the rows in
            ' CmmZaiKomonsakiBumonInfoDs.
            ckbDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, dbConnection, transaction, userContext.SubSystemVersion)

            'プロジェクト部門情報-共通費使用部門情報の登録
            ckbDac.InsertInfo(PjInputData.CmmZaiKomonsakiBumonInfoDs, dbConnection, transaction, userContext.SubSystemVersion, userContext.User.UserID)

            'プロジェクト情報は全件削除
            Dim projectInfoDac As New ZaiProjectInfoDac
            ' Project info is replaced the same way, after the assignments.
            projectInfoDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, dbConnection, transaction, userContext.SubSystemVersion)

            'プロジェクト情報の登録
            projectInfoDac.InsertInfo(PjInputData.ZaiProjectInfoDs, dbConnection, transaction, userContext.SubSystemVersion, "")

            'プロジェクト情報の削除部門が""でない場合削除部門のプロジェクト情報を削除する
            If DlBumonNaibuID <> "" Then
                'NO.856
                '    datacなど元々あったDACを呼ぶ様に変更
                Dim allDeleteDac As New ZaiPjAllDeleteDac
                ' The ID string is passed as given, to the same parameter that the allocation
                ' WriteData fills with a comma-joined ID list.
                allDeleteDac.DeleteProject(userContext.JimushoID, userContext.Komonsaki.NaibuID, DlBumonNaibuID, dbConnection, transaction, userContext.SubSystemVersion)
            End If

            ' History is written only when there are rows.
            If historyMaster.M_ZaiHistoryMaster.Rows.Count <> 0 Then
                ' The column removal below changes the caller's history table, not a copy.
                Dim historyDac As New ZaiHistoryMasterDac
                '2010/02/03 タイムスタンプ列削除(SQLに渡せない為)START
                historyMaster.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
                '2010/02/03 タイムスタンプ列削除(SQLに渡せない為)END
                historyDac.InsertInfo(historyMaster, dbConnection, transaction, userContext.SubSystemVersion, userContext.User.UserID)
            End If

            'コミット
            transaction.Commit()

        Catch ex As Exception
            'ロールバック
            If Not transaction Is Nothing Then
                ' A failure before BeginTransaction leaves transaction Nothing, so only the
                ' exception is rethrown.
                transaction.Rollback()
            End If
            ' Throw without an argument keeps the original stack trace.
            Throw
        Finally
            '破棄
            If Not transaction Is Nothing Then
                ' The transaction is disposed before its connection.
                transaction.Dispose()
            End If
            If Not dbConnection Is Nothing Then
                'クローズ
                dbConnection.Close()
                ' Closing here covers both commit and failure paths, since Finally always runs.
                dbConnection.Dispose()
            End If
        End Try

    End Sub

End Class
