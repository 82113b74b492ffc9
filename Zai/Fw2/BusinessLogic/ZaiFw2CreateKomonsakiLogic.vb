' Seeds the Fw2 database records for one client, identified by the user context's JimushoID and
' Komonsaki.NaibuID, in two public stages. CreateKomonsaki inserts the basic info row and the
' client's fixed settings: check marks, report categories, shareholder lines, notes, margins and
' tekiyo codes. CreateKamoku inserts the account data for a chosen kamoku taikei, rewrites the
' basic info row, adds balance popup rows and adjusts the output style. Each stage first checks
' whether its data already exists and returns True without writing if so. Otherwise it opens its
' own connection and runs every write in one transaction, committing at the end or rolling back
' and rethrowing on any exception. The private helpers run inside CreateKamoku's transaction, and
' GetZaimuRevision supplies the ten-digit revision stored on the basic info row by both stages.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Common2.DataAccess
Imports Jalnorex.Ixvorio.Common2.Data

''' <summary>
''' Holds no per-instance state: each public call creates its own data access objects and
''' connection, so one instance can serve calls one after another.
''' </summary>
Public Class ZaiFw2CreateKomonsakiLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Keys passed to ZaiYosoShikibetsuDac.SelectInfoByKamoku in CreateZandakaPopupData; each picks
    ''' one classification record whose YosoKbn selects an account, and this order is the Renban
    ''' order of the popup rows.
    ''' </summary>
    Private Const Genkin As String = "Genkin"
    Private Const KoguchiGenkin As String = "KoguchiGenkin"
    Private Const FukugoKanjo As String = "FukugoKanjo"
    Private Const ShokuchiKanjo As String = "ShokuchiKanjo"
    ''' <summary>
    ''' Ten zeros used as left padding in GetZaimuRevision and returned whole when no revision is
    ''' found; Right of the padded text keeps the last digits, so "7" becomes "0007" for a
    ''' four-digit part.
    ''' </summary>
    Private Const ConvertAllZero As String = "0000000000"

    ''' <summary>
    ''' 管理先基本情報、入力設定を作成する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateKomonsaki(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Boolean

        Dim basicInfoDac As New ZaiBasicInfoDac
        Dim zaiBasicInfoData As ZaiBasicInfoData
        'Fw2DB取得
        Dim con As SqlClient.SqlConnection
        Dim jimushoID As String
        Dim naibuID As Integer
        Dim userID As String
        Dim subSystemVersion As Integer
        Dim createKomonsakiDac As ZaiFw2CreateKomonsakiDac
        'Fw2DB取得
        Dim trans As SqlClient.SqlTransaction
        '期首の議決権所有者のData
        Dim zaiKessanshoKabunushiGenponData As New ZaiKessanshoKabunushiGenponData
        '期首の議決権所有者のDac
        Dim zaiKessanshoKabunushiGenponDac As ZaiKessanshoKabunushiGenponDac
        '期首の議決権所有者
        Dim zaiKessanshoKabunushiGenponRow As ZaiKessanshoKabunushiGenponData.M_ZaiKessanshoKabunushiGenponRow

        ' Key values are read once and passed to every insert, so all rows of this client share
        ' the same JimushoID, NaibuID and last-update user.
        jimushoID = userContext.JimushoID
        naibuID = userContext.Komonsaki.NaibuID
        userID = userContext.User.UserID
        zaiKessanshoKabunushiGenponDac = New ZaiKessanshoKabunushiGenponDac
        'FwDB取得
        createKomonsakiDac = New ZaiFw2CreateKomonsakiDac
        'FwDB取得
        subSystemVersion = userContext.SubSystemVersion

        Try
            '対象管理先の登録状況を取得する
            zaiBasicInfoData = CType(basicInfoDac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

            ' Any existing basic info row is taken as proof that setup already ran; returning True
            ' before a connection is opened makes a repeat call write nothing.
            If zaiBasicInfoData.M_ZaiBasicInfo.Count > 0 Then
                Return True
            End If

            ' The connection is created only after the existence check, so on the early return con
            ' is still Nothing and both Finally blocks skip it.
            con = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()
            '管理先基本情報、入力設定をINSERTする
            trans = con.BeginTransaction()
            ' All inserts below share con and trans; an exception in any of them reaches the
            ' Catch, which rolls back every earlier insert so no partial set of rows is committed.
            Try

                '管理先基本情報を作成する
                createKomonsakiDac.InsertInfoFw2BasicInfo(jimushoID, naibuID, userID, GetZaimuRevision(userContext), con, trans, subSystemVersion)

                '入力設定情報を作成する
                createKomonsakiDac.InsertInfoFw2InputSettei(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '確認マーク情報を作成する
                '確認マークを作成する
                For i = 1 To 10
                    ' Check marks are numbered 1 through 10, one insert per number.
                    createKomonsakiDac.InsertInfoFw2KakuninMark(jimushoID, naibuID, i, userID, con, trans, subSystemVersion)
                Next

                '決算書情報を作成する
                createKomonsakiDac.InsertInfoFw2Kessansho(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '出力様式情報を作成する
                createKomonsakiDac.InsertInfoFw2OutputStyle(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '決算書様式情報を作成する
                For i As Integer = 0 To 3
                    ' Report categories 0 to 3 each get one row; the flag argument is 1 for 0 and
                    ' 3 (the cost report forms) and 0 for 1 and 2 (the two income statement
                    ' layouts).
                    Select Case i
                        Case 0, 3
                            '製造原価報告書、工事原価報告書
                            createKomonsakiDac.InsertInfoFw2ReportCategory(jimushoID, naibuID, userID, i, 1, con, trans, subSystemVersion)
                        Case 1, 2
                            '損益計算書（収益項目長形式）、損益計算書（費用項目長形式）
                            createKomonsakiDac.InsertInfoFw2ReportCategory(jimushoID, naibuID, userID, i, 0, con, trans, subSystemVersion)
                    End Select
                Next

                '仕訳確定月を作成する
                createKomonsakiDac.InsertInfoFw2ShiwakeKakuteiTsuki(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                ' Template shareholder rows for the office are read on the same connection and
                ' transaction; the result replaces the empty dataset created at declaration, and
                ' that replacement is what the outer Finally disposes.
                zaiKessanshoKabunushiGenponData = CType(zaiKessanshoKabunushiGenponDac.SelectInfo(jimushoID, 0, con, trans, subSystemVersion), ZaiKessanshoKabunushiGenponData)

                ' Every Renban from 1 to 23 is created even when the template lacks it: a missing
                ' row or a DBNull NLineItemName inserts a Nothing name instead of skipping the
                ' number.
                For i As Integer = 1 To 23

                    'ラインアイテム情報
                    zaiKessanshoKabunushiGenponRow = zaiKessanshoKabunushiGenponData.M_ZaiKessanshoKabunushiGenpon.FindByJimushoIDRenban(jimushoID, i)

                    '決算書株主（議決権所有者）を作成する
                    Select Case i
                        ' Renbans 1, 2, 22 and 23 are inserted with flag 0 and 3 to 21 with flag
                        ' 1; apart from that flag the two branches are the same.
                        Case 1, 2, 22, 23
                            ' AndAlso makes LineItemName be read only when a template row exists
                            ' and its nullable name column holds a value.
                            If zaiKessanshoKabunushiGenponRow IsNot Nothing AndAlso
                                zaiKessanshoKabunushiGenponRow.NLineItemName IsNot DBNull.Value Then
                                createKomonsakiDac.InsertInfoFw2KessanshoKabunushi(jimushoID, naibuID, userID, i, 0, zaiKessanshoKabunushiGenponRow.LineItemName, con, trans, subSystemVersion)
                            Else
                                createKomonsakiDac.InsertInfoFw2KessanshoKabunushi(jimushoID, naibuID, userID, i, 0, Nothing, con, trans, subSystemVersion)
                            End If
                        Case 3 To 21
                            If zaiKessanshoKabunushiGenponRow IsNot Nothing AndAlso
                                zaiKessanshoKabunushiGenponRow.NLineItemName IsNot DBNull.Value Then
                                createKomonsakiDac.InsertInfoFw2KessanshoKabunushi(jimushoID, naibuID, userID, i, 1, zaiKessanshoKabunushiGenponRow.LineItemName, con, trans, subSystemVersion)
                            Else
                                createKomonsakiDac.InsertInfoFw2KessanshoKabunushi(jimushoID, naibuID, userID, i, 1, Nothing, con, trans, subSystemVersion)
                            End If
                    End Select
                Next

                '課税区分を作成する
                createKomonsakiDac.InsertInfoFw2KazeiKbn(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '決算書注記（大）を作成する
                createKomonsakiDac.InsertInfoFw2KessanshoChukiDai(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '決算書注記（小）を作成する
                createKomonsakiDac.InsertInfoFw2KessanshoChukiSho(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '印刷余白を作成する
                createKomonsakiDac.InsertInfoFw2PrintYoyaku(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '摘要コードを作成する
                createKomonsakiDac.InsertInfoFw2TekiyoCode(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                '管理先別チェック設定情報を作成する
                createKomonsakiDac.InsertInfoFw2VerifyItemCheckSettei(jimushoID, naibuID, userID, con, trans, subSystemVersion)

                ' Reaching the commit means every insert above succeeded.
                trans.Commit()

            Catch ex As Exception
                ' Rolling back and then rethrowing keeps the original exception for the caller;
                ' the Return True at the end is reached only after a commit.
                trans.Rollback()
                Throw
            Finally
                ' Closing here releases the connection as soon as the transaction ends; the outer
                ' Finally still disposes it.
                If con IsNot Nothing Then
                    con.Close()
                End If
            End Try

        Catch ex As SqlClient.SqlException
            ' A SqlException is rethrown unchanged, and other exceptions have no handler here, so
            ' they propagate as well; only the Finally work runs.
            Throw
        Finally
            If con IsNot Nothing Then
                con.Dispose()
            End If

            basicInfoDac = Nothing
            createKomonsakiDac = Nothing

            ' Disposed on every path; on the early return it is still the instance created at its
            ' declaration.
            zaiKessanshoKabunushiGenponData.Dispose()
        End Try

        Return True

    End Function

    ''' <summary>
    ''' 管理先基本情報を更新する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="shiwakeInputKaishiTsuki">仕訳入力開始陽暦</param>
    ''' <param name="seizogenkaShiyoKbn">製造原価報告書利用区分</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="kamokuTaikeiID">科目体系ID</param>
    ''' <param name="kamokuTaikeiSubID">科目体系編Id</param>
    ''' <param name="gyoshuKbn">業種区分</param>
    ''' <param name="kamokuTaikeiName">科目体系名</param>
    ''' <param name="con">Fw2DBコネクション</param>
    ''' <param name="trans">Fw2DBトランザクション</param>
    ''' <remarks></remarks>
    Private Sub UpdateBasicInfo(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData,
                                ByVal shiwakeInputKaishiTsuki As Integer,
                                ByVal seizogenkaShiyoKbn As Boolean,
                                ByVal kamokuTaikeiNaibuID As Integer,
                                ByVal kamokuTaikeiID As Integer,
                                ByVal kamokuTaikeiSubID As Integer,
                                ByVal gyoshuKbn As String,
                                ByVal kamokuTaikeiName As String,
                                ByVal con As SqlClient.SqlConnection,
                                ByVal trans As SqlClient.SqlTransaction,
                                ByVal createKomonsakiDac As ZaiFw2CreateKomonsakiDac)

        Dim zaiBasicInfoData As New ZaiBasicInfoData
        Dim zaiBasicInfoRow As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Dim subSystemVersion As Integer = userContext.SubSystemVersion

        zaiBasicInfoData = New ZaiBasicInfoData
        ' The row is built from scratch rather than read from the database; every column comes
        ' from the parameters or the context and is handed to UpdateInfoFw2BasicInfo, which runs
        ' in the caller's transaction.
        zaiBasicInfoRow = zaiBasicInfoData.M_ZaiBasicInfo.NewM_ZaiBasicInfoRow

        zaiBasicInfoRow.JimushoID = userContext.JimushoID
        zaiBasicInfoRow.NaibuID = userContext.Komonsaki.NaibuID
        zaiBasicInfoRow.ShiwakeInputKaishiTsuki = shiwakeInputKaishiTsuki
        zaiBasicInfoRow.SeizogenkaShiyoKbn = seizogenkaShiyoKbn
        zaiBasicInfoRow.KamokuTaikeiNaibuID = kamokuTaikeiNaibuID
        zaiBasicInfoRow.KamokuTaikeiID = kamokuTaikeiID
        zaiBasicInfoRow.KamokuTaikeiSubID = kamokuTaikeiSubID
        zaiBasicInfoRow.GyoshuKbn = gyoshuKbn
        zaiBasicInfoRow.KamokuTaikeiName = kamokuTaikeiName
        zaiBasicInfoRow.LastUpdateUserID = userContext.User.UserID
        ' NUpdateVersion gets the padded ten-digit revision, the same form CreateKomonsaki passes
        ' when inserting the row.
        zaiBasicInfoRow.NUpdateVersion = GetZaimuRevision(userContext)
        zaiBasicInfoData.M_ZaiBasicInfo.AddM_ZaiBasicInfoRow(zaiBasicInfoRow)

        ' The dataset carries exactly one row, for the current client.
        createKomonsakiDac.UpdateInfoFw2BasicInfo(zaiBasicInfoData, con, trans, subSystemVersion)

    End Sub

    ''' <summary>
    ''' 科目を作成する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="seizogenkaShiyoKbn">製造原価報告書利用区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateKamoku(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData,
                                 ByVal kamokuTaikeiNaibuID As Integer,
                                 ByVal seizogenkaShiyoKbn As Boolean) As Boolean

        Dim jimushoID As String = userContext.JimushoID
        Dim zaiKanjoKamokuData As ZaiKanjoKamokuData
        Dim zaiKamokuTaikeiData As ZaiKamokuTaikeiData
        Dim createKomonsakiDac As ZaiFw2CreateKomonsakiDac
        Dim subsystemVersion As Integer
        'Fw2DB取得
        Dim con As SqlClient.SqlConnection = Nothing

        subsystemVersion = userContext.SubSystemVersion

        Dim zaiKanjoKamokuDac As New ZaiKanjoKamokuDac
        Dim zaiKamokuTaikeiDac As New ZaiKamokuTaikeiDac
        createKomonsakiDac = New ZaiFw2CreateKomonsakiDac

        Dim naibuID As Integer = userContext.Komonsaki.NaibuID
        Dim userID As String = userContext.User.UserID
        Dim jigyoNendo As Date = userContext.Komonsaki.ToJigyoNendo
        ' One fixed-cost ratio row is inserted per entry here, so the five IDs set the loop bounds
        ' 0 to 4 below.
        Dim tekiyoID() As String = {"1", "2", "3", "4", "5"}

        '科目体系情報
        Dim zaiYosoSeLiByStrings As String

        '月数計算ロジック作成
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic

        Try

            '科目を作成済の場合
            zaiKanjoKamokuData = CType(zaiKanjoKamokuDac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0), ZaiKanjoKamokuData)
            ' Any existing account row for this client means accounts were already created, so
            ' True is returned without opening a connection.
            If zaiKanjoKamokuData.M_ZaiKanjoKamoku.Count > 0 Then
                Return True
            End If

            '科目体系マスタ情報取得
            zaiKamokuTaikeiData = CType(zaiKamokuTaikeiDac.SelectInfo2(jimushoID, kamokuTaikeiNaibuID, Nothing, Nothing, 0), ZaiKamokuTaikeiData)

            '科目体系マスタが無ければ作成処理しない
            If zaiKamokuTaikeiData.M_ZaiKamokuTaikei.Count <= 0 Then
                ' False tells the caller nothing was created because the given taikei has no
                ' master row; both early returns leave con Nothing for the Finally.
                Return False
            End If

            con = Jalnorex.Ixvorio.Framework.DataAccess.Connection.Create("Pap05DB")
            con.Open()

            '科目を作成する
            Dim trans As SqlClient.SqlTransaction = con.BeginTransaction()

            ' Every step up to the commit, including UpdateBasicInfo and CreateZandakaPopupData,
            ' uses this one transaction, so a failure anywhere rolls back accounts, settings and
            ' popup rows together.
            Try
                'Fw2科目情報関連情報をINSERTする
                '帳票員数科目情報を作成する
                createKomonsakiDac.InsertInfoFw2ChohyoInyoKamoku(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, con, trans, subsystemVersion)

                '帳票順序情報を作成する
                createKomonsakiDac.InsertInfoFw2ChohyoOrder(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, con, trans, subsystemVersion)

                '合計科目情報を作成する
                createKomonsakiDac.InsertInfoFw2GokeiKamoku(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, con, trans, subsystemVersion)

                '合計科目内訳情報を作成する
                createKomonsakiDac.InsertInfoFw2GokeiUchiwake(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, con, trans, subsystemVersion)

                '管理科目情報を作成する
                createKomonsakiDac.InsertInfoFw2KanjoKamoku(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, jigyoNendo, con, trans, subsystemVersion)

                '固定費比率情報を作成する
                For i = 0 To 4
                    ' For i 0 to 4, tekiyoID(i) passes "1" through "5" in turn.
                    createKomonsakiDac.InsertInfoFw2KoteihiHiritsu(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, tekiyoID(i), con, trans, subsystemVersion)
                Next

                '摘要連想情報を作成する
                createKomonsakiDac.InsertInfoFw2TekiyoRenso(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, jigyoNendo, con, trans, subsystemVersion)

                '予算情報を作成する
                createKomonsakiDac.InsertInfoFw2Yoso(jimushoID, naibuID, userID, kamokuTaikeiNaibuID, con, trans, subsystemVersion)

                'プロジェクト帳票名称情報を作成する
                createKomonsakiDac.InsertInfoFw2ProjectChohyoName(jimushoID, naibuID, userID, zaiKamokuTaikeiData.M_ZaiKamokuTaikei(0).KamokuTaikeiID, con, trans, subsystemVersion)

                'プロジェクト原価科目情報を作成する
                createKomonsakiDac.InsertInfoFw2ProjectGenkaKamoku(jimushoID, naibuID, userID, zaiKamokuTaikeiData.M_ZaiKamokuTaikei(0).KamokuTaikeiID, con, trans, subsystemVersion)

                ' Runs only when the cost report is not used; the string fetched below is passed
                ' whole to UpdateInfoFw2KanjoKamoku, and an empty result skips the update. The
                ' lookup passes Nothing and 0 rather than con and trans, as the earlier existence
                ' checks do.
                If seizogenkaShiyoKbn = False Then
                    'FW②実業では製造原価報告書を使っていない場合、余剰金等の調整を作成
                    '科目体系に紐づけた科目情報を取得
                    zaiYosoSeLiByStrings = createKomonsakiDac.SelectInfoFw2YosoShikibetsu(jimushoID, "0", "RangeSeizogenka", Nothing, Nothing, 0)
                    If Not zaiYosoSeLiByStrings.Equals(String.Empty) Then
                        createKomonsakiDac.UpdateInfoFw2KanjoKamoku(jimushoID, naibuID, zaiYosoSeLiByStrings, con, trans, subsystemVersion)
                    End If
                End If

                '開始年月をパラメータ(開始年度)に対する頭月へ変換
                Dim shiwakeInputKaishiTsuki As Integer
                ' The start month comes from converting the context's FromJigyoNendo with
                ' ZaiFwTsukisuCalcLogic and is written into the basic info row with the first
                ' taikei master row's ID, sub ID, industry and name.
                shiwakeInputKaishiTsuki = tsukisuCalcLogic.ConvertNengetsuToTsuki(userContext, userContext.Komonsaki.FromJigyoNendo)
                'Fw2基本情報を更新 Ver.当適用Fw2を含め必要。Fw2適用により、科目体系評価が書き換わった物を戻すため。
                UpdateBasicInfo(userContext, shiwakeInputKaishiTsuki, seizogenkaShiyoKbn, kamokuTaikeiNaibuID,
                                zaiKamokuTaikeiData.M_ZaiKamokuTaikei(0).KamokuTaikeiID, zaiKamokuTaikeiData.M_ZaiKamokuTaikei(0).KamokuTaikeiSubID, zaiKamokuTaikeiData.M_ZaiKamokuTaikei(0).GyoshuKbn, zaiKamokuTaikeiData.M_ZaiKamokuTaikei(0).KamokuTaikeiName, con, trans, createKomonsakiDac)

                ''2013/1/28 追加 新規登録の場合にのみ実行
                '新規に残高ポップアップのデータを作成する
                CreateZandakaPopupData(userContext, kamokuTaikeiNaibuID, con, trans)

                ' The output style is changed only for KamokuTaikeiID 0 to 4, and any other ID
                ' leaves it untouched; IDs 1 and 3 pass "6" where 0, 2 and 4 pass "4", and all
                ' pass "3" with a form title.
                Select Case zaiKamokuTaikeiData.M_ZaiKamokuTaikei(0).KamokuTaikeiID
                    Case 0              '製造原価報告書
                        createKomonsakiDac.UpdateInfoFw2OutputStyle(jimushoID, naibuID, userID, "4", "3", "製造原価報告書", con, trans, subsystemVersion)
                    Case 1              '製造原価報告書'Basic版対応
                        createKomonsakiDac.UpdateInfoFw2OutputStyle(jimushoID, naibuID, userID, "6", "3", "製造原価報告書", con, trans, subsystemVersion)
                    Case 2                              '医業費用明細書
                        createKomonsakiDac.UpdateInfoFw2OutputStyle(jimushoID, naibuID, userID, "4", "3", "医業費用明細書", con, trans, subsystemVersion)
                    Case 3                              '医業費用明細書'Basic版対応
                        createKomonsakiDac.UpdateInfoFw2OutputStyle(jimushoID, naibuID, userID, "6", "3", "医業費用明細書", con, trans, subsystemVersion)
                    Case 4                              '工事原価報告書
                        createKomonsakiDac.UpdateInfoFw2OutputStyle(jimushoID, naibuID, userID, "4", "3", "工事原価報告書", con, trans, subsystemVersion)
                End Select
                '履歴マスタ作成 Ver.当適用Fw2を含め必要。Fw2適用により、履歴マスタ作成が書き換わった物を戻すため。
                createKomonsakiDac.InsertInfoFw2HistoryMaster(jimushoID, naibuID, userID, con, trans, subsystemVersion)

                ' Fintech and shared import mapping rows are keyed by kamokuTaikeiNaibuID as well
                ' as the client and are the last writes before the commit.
                createKomonsakiDac.InsertInfoFw2FintechInfo(jimushoID, naibuID, kamokuTaikeiNaibuID, userID, con, trans, subsystemVersion)

                createKomonsakiDac.InsertInfoFw2SharedImportMapping(jimushoID, naibuID, kamokuTaikeiNaibuID, userID, con, trans, subsystemVersion)

                trans.Commit()
            Catch ex As Exception

                ' Rolling back undoes every insert and update made since BeginTransaction,
                ' including the popup rows and the basic info rewrite.
                trans.Rollback()
                Throw
            Finally
                If con IsNot Nothing Then
                    con.Close()
                End If
            End Try
        Catch ex As SqlClient.SqlException
            Throw
        Finally

            ' Disposal happens on every path once a connection was created, after the inner
            ' Finally has closed it.
            If con IsNot Nothing Then
                con.Dispose()
            End If

            zaiKanjoKamokuDac = Nothing
            zaiKamokuTaikeiDac = Nothing
            createKomonsakiDac = Nothing
        End Try

        ' True is returned both when accounts already existed and after a successful commit; only
        ' a missing taikei master yields False.
        Return True

    End Function

#Region "財務Revision"
    ''' <summary>
    ''' 財務Revisionを取得。
    ''' 0000.000.000
    ''' </summary>
    Private Function GetZaimuRevision(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As String
        Dim dac As New FwkVersionSystemDac
        Dim versionSystemData As FwkVersionSystemData
        versionSystemData = dac.SelectSystemListSubNendo(userContext, "Zai", "0", 0)

        ' No dataset, no tables or no rows all fall back to ten zeros, as does a DBNull Revision
        ' below, so callers always get a ten-character string.
        If (versionSystemData.SystemListDs Is Nothing) OrElse
            (versionSystemData.SystemListDs.Tables.Count = 0) OrElse
            (versionSystemData.SystemListDs.Tables(0).Rows.Count = 0) Then
            Return ConvertAllZero
        End If

        If IsDBNull(versionSystemData.SystemListDs.Tables(0).Rows(0).Item("Revision")) Then
            Return ConvertAllZero
        End If

        Dim parts As String()
        parts = Split(NullReplace.NStr(versionSystemData.SystemListDs.Tables(0).Rows(0).Item("Revision")), ".", 3)
        ' ReDim Preserve grows a shorter result to three elements; the added ones are Nothing,
        ' which concatenates as empty text, so for "5.1" parts(2) pads to "000".
        ReDim Preserve parts(2)

        ' Each part is padded and cut to 4, 3 and 3 characters: "12.3.45" becomes "0012" & "003" &
        ' "045" = "0012003045"; a longer part keeps only its rightmost digits, so a first part
        ' "12345" gives "2345".
        Return Right(ConvertAllZero & parts(0), 4) & Right(ConvertAllZero & parts(1), 3) & Right(ConvertAllZero & parts(2), 3)
    End Function

#End Region

    '2013/1/28 追加
#Region "残高ポップアップデータ挿入"

    ''' <summary>
    ''' 残高ポップアップに情報を作成する
    ''' </summary>
    Private Sub CreateZandakaPopupData( _
       ByVal userContext As Framework.Data.UserContextData, _
       ByVal kamokuTaikeiNaibuID As Integer, _
       ByVal con As SqlClient.SqlConnection, _
       ByVal trans As SqlClient.SqlTransaction)

        'データセット
        Dim zaiZandakaPopupData As ZaiZandakaPopupData

        'データアクセス
        Dim zaiKanjoKamokuGenponDac As New ZaiKanjoKamokuGenponDac
        Dim zaiYosoShikibetsuDac As New ZaiYosoShikibetsuDac

        '製造原価報告書の内部IDに対する科目情報を取得
        Dim zaiKanjoKamokuGenponData As ZaiKanjoKamokuGenponData
        '余剰金している科目情報を取得
        Dim zaiYosoSeLiData As ZaiYosoShikibetsuData
        Dim zaiYosoKoguchiSeLiData As ZaiYosoShikibetsuData
        Dim zaiYosoFukugoKanjoSeLiData As ZaiYosoShikibetsuData
        Dim zaiYosoShokuchiSeLiData As ZaiYosoShikibetsuData

        '科目コード取得
        zaiKanjoKamokuGenponData = CType(zaiKanjoKamokuGenponDac.SelectInfoKamokuTaikeiNaibuID(userContext.JimushoID, kamokuTaikeiNaibuID, Nothing, Nothing, 0), ZaiKanjoKamokuGenponData)
        '余剰金科目取得
        zaiYosoSeLiData = CType(zaiYosoShikibetsuDac.SelectInfoByKamoku(userContext.JimushoID, Genkin, Nothing, Nothing, 0), ZaiYosoShikibetsuData)
        '余剰金（小口現金）科目取得
        zaiYosoKoguchiSeLiData = CType(zaiYosoShikibetsuDac.SelectInfoByKamoku(userContext.JimushoID, KoguchiGenkin, Nothing, Nothing, 0), ZaiYosoShikibetsuData)
        '余剰金（複合仮受金（仮払金））科目取得
        zaiYosoFukugoKanjoSeLiData = CType(zaiYosoShikibetsuDac.SelectInfoByKamoku(userContext.JimushoID, FukugoKanjo, Nothing, Nothing, 0), ZaiYosoShikibetsuData)
        '余剰金（職員仮受金（仮払金））科目取得
        zaiYosoShokuchiSeLiData = CType(zaiYosoShikibetsuDac.SelectInfoByKamoku(userContext.JimushoID, ShokuchiKanjo, Nothing, Nothing, 0), ZaiYosoShikibetsuData)

        '余剰金、小口現金等の科目情報を取得
        Dim zaiKamokuYosoSeListRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow() '現金、現金（決算整理仕訳）を一行取得
        ' Each Select filters the taikei's account rows by the YosoKbn of the first classification
        ' record for one key; indexing (0) needs every SelectInfoByKamoku lookup to return a row,
        ' and otherwise the exception reaches CreateKamoku and rolls back its transaction.
        zaiKamokuYosoSeListRow = CType(zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Select("YosoKbn = " & zaiYosoSeLiData.M_ZaiYosoShikibetsu(0).YosoKbn), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())
        Dim zaiKoguchiYosoSeListRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow() '小口現金を一行取得
        zaiKoguchiYosoSeListRow = CType(zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Select("YosoKbn = " & zaiYosoKoguchiSeLiData.M_ZaiYosoShikibetsu(0).YosoKbn), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())
        Dim zaiFukugoKanjoYosoSeListRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow() '複合仮受金（仮払金）を一行取得
        zaiFukugoKanjoYosoSeListRow = CType(zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Select("YosoKbn = " & zaiYosoFukugoKanjoSeLiData.M_ZaiYosoShikibetsu(0).YosoKbn), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())
        Dim zaiShokuchiKanjoYosoSeListRow As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow() '職員仮受金（仮払金）を一行取得
        zaiShokuchiKanjoYosoSeListRow = CType(zaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Select("YosoKbn = " & zaiYosoShokuchiSeLiData.M_ZaiYosoShikibetsu(0).YosoKbn), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

        '残高ポップアップに表示すべき科目を決定する
        zaiZandakaPopupData = New ZaiZandakaPopupData

        ' Renban counts only accounts actually found, so popup rows stay consecutive: if Genkin
        ' and FukugoKanjo match but KoguchiGenkin does not, they get Renban 1 and 2. At most four
        ' rows result, each from the first matching account of its kind.
        Dim rowCount As Integer = 0 '現在カウント中の行
        If zaiKamokuYosoSeListRow.Length > 0 Then
            rowCount += 1
            zaiZandakaPopupData = AddZandakaPopUpRow(userContext, rowCount, zaiKamokuYosoSeListRow(0).KamokuNaibuID, zaiZandakaPopupData)
        End If

        If zaiKoguchiYosoSeListRow.Length > 0 Then
            rowCount += 1
            zaiZandakaPopupData = AddZandakaPopUpRow(userContext, rowCount, zaiKoguchiYosoSeListRow(0).KamokuNaibuID, zaiZandakaPopupData)
        End If

        If zaiFukugoKanjoYosoSeListRow.Length > 0 Then
            rowCount += 1
            zaiZandakaPopupData = AddZandakaPopUpRow(userContext, rowCount, zaiFukugoKanjoYosoSeListRow(0).KamokuNaibuID, zaiZandakaPopupData)
        End If

        If zaiShokuchiKanjoYosoSeListRow.Length > 0 Then
            rowCount += 1
            zaiZandakaPopupData = AddZandakaPopUpRow(userContext, rowCount, zaiShokuchiKanjoYosoSeListRow(0).KamokuNaibuID, zaiZandakaPopupData)
        End If

        '残高ポップアップ作成
        Dim zaiZandakaPopupDac As New ZaiZandakaPopupDac

        ' All popup rows go in through one call within the caller's transaction; the dataset holds
        ' no rows when no account matched.
        zaiZandakaPopupDac.InsertInfo(zaiZandakaPopupData, con, trans, userContext.SubSystemVersion, "")

    End Sub

    ''' <summary>
    ''' 残高ポップアップ対象科目をデータセットに追加する
    ''' </summary>
    Private Function AddZandakaPopUpRow( _
                    ByVal usercontext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
                    ByVal rowCount As Integer, _
                    ByVal kamokuNaibuID As Integer, _
                    ByVal ds As ZaiZandakaPopupData) As ZaiZandakaPopupData

        Dim zaiZandakaPopupRow As ZaiZandakaPopupData.M_ZaiZandakaPopupRow
        ' The row is appended to the dataset passed in, and that same dataset is returned, so the
        ' caller's reassignment keeps one object that gathers every row.
        zaiZandakaPopupRow = ds.M_ZaiZandakaPopup.NewM_ZaiZandakaPopupRow
        zaiZandakaPopupRow.JimushoID = usercontext.JimushoID
        zaiZandakaPopupRow.NaibuID = usercontext.Komonsaki.NaibuID
        zaiZandakaPopupRow.Renban = rowCount
        zaiZandakaPopupRow.NZandakaKamokuNaibuID = kamokuNaibuID
        ' Only the account is set; the sub-account column is explicitly null, so each popup row
        ' names a whole account.
        zaiZandakaPopupRow.SetZandakaHojoKamokuNaibuIDNull()
        zaiZandakaPopupRow.LastUpdateUserID = usercontext.User.UserID
        ' Now gives the local time of the running process, not a database time.
        zaiZandakaPopupRow.LastUpdateTime = Now
        ds.M_ZaiZandakaPopup.Rows.Add(zaiZandakaPopupRow)

        Return ds

    End Function

#End Region

End Class
