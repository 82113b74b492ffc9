' Loads the master data a journal (仕訳) import needs for the signed-in office and client, and
' writes the imported journal rows with their history and Fusen rows in one transaction.
' SelectData fills a ZaiSpShiwakeDataImportResultData from many DACs. WriteData reads the import
' rows, flags and masters carried on that same data object and has SetShiwakeHistoryData build
' journal, history and Fusen rows in memory with serial numbers starting at 1. It then optionally
' deletes the chosen months' earlier import rows, shifts the new rows above the highest stored
' serial number and inserts them. GetMessageText fills message texts by ID, and
' GetShiwakeDenpyoExtensionDataUmu reports whether journal rows with extension rows exist in given
' month numbers.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Pap05DBException
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' 会計システム用インポート処理結果データアクセスクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiSpShiwakeDataImportResultDac : Inherits ZaiDacBase
#Region "パブリックメソッド"

#Region "データ取得処理 SelectData"
    ''' <summary>
    ''' データを取得する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <returns>result:取得データ</returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiSpShiwakeDataImportResultData
        'インポート処理後DAC
        Dim zaiBasicInfoDac As ZaiBasicInfoDac
        ' Every lookup below uses the user's JimushoID, and all but the YosoShikibetsu and Seikyu
        ' lookups also use the client's Komonsaki.NaibuID. The early consumption-tax and Seikyu
        ' lookups pass 0 where the others pass the user's SubSystemVersion, and the Bumon lookup
        ' adds a "0" argument.
        Dim cmmKomonsakiBumonInfoDac As CmmFw2ZaiKomonsakiBumonInfoDac
        Dim zaiHojoKamokuDac As ZaiHojoKamokuDac
        Dim zaiKakuninMarkDac As ZaiKakuninMarkDac
        Dim zaiKanjoKamokuDac As ZaiKanjoKamokuDac
        Dim zaiKazeiKbnDac As ZaiKazeiKbnDac
        Dim zaiKazeiKbnSetteiDac As ZaiKazeiKbnSetteiDac
        Dim ZaiKbnNameInfoDac As ZaiKbnNameInfoDac
        Dim cmmKomonsakiInfoDac As CmmFw2KomonsakiInfoDac
        Dim ZaiShiwakeDenpyoDac As ZaiShiwakeDenpyoDac
        Dim zaiYosoShikibetsuDac As ZaiFw2YosoShikibetsuDac
        Dim zaiZeiritsuDac As ZaiZeiritsuDac
        ' A new result object is built on each call, and only the properties assigned below are
        ' filled. Import rows, flags and history masters that WriteData reads are not set here.
        Dim result As ZaiSpShiwakeDataImportResultData = New ZaiSpShiwakeDataImportResultData

        cmmKomonsakiInfoDac = New CmmFw2KomonsakiInfoDac
        zaiBasicInfoDac = New ZaiBasicInfoDac
        zaiKanjoKamokuDac = New ZaiKanjoKamokuDac
        zaiHojoKamokuDac = New ZaiHojoKamokuDac
        cmmKomonsakiBumonInfoDac = New CmmFw2ZaiKomonsakiBumonInfoDac
        ZaiKbnNameInfoDac = New ZaiKbnNameInfoDac
        zaiKazeiKbnDac = New ZaiKazeiKbnDac
        zaiKazeiKbnSetteiDac = New ZaiKazeiKbnSetteiDac
        zaiZeiritsuDac = New ZaiZeiritsuDac
        zaiKakuninMarkDac = New ZaiKakuninMarkDac
        ZaiShiwakeDenpyoDac = New ZaiShiwakeDenpyoDac
        zaiYosoShikibetsuDac = New ZaiFw2YosoShikibetsuDac

        '小門先情報 M_ZaiKomonsakiInfo
        result.CmmKomonsakiInfo = cmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, _
                                                        userContext.Komonsaki.NaibuID, _
                                                        Nothing, _
                                                        Nothing, _
                                                        userContext.SubSystemVersion)

        '小門先初期消費税情報 M_ZaiKomonsakiEarlyShohizeiInfo
        result.CmmKomonsakiEarlyShohizeiInfo = New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(userContext.JimushoID, _
                                                                              userContext.Komonsaki.NaibuID, _
                                                                              Nothing, _
                                                                              Nothing, _
                                                                              0)

        '財務基本情報 M_ZaiBasicInfo
        result.ZaiBasicInfo = zaiBasicInfoDac.SelectInfo(userContext.JimushoID, _
                                                        userContext.Komonsaki.NaibuID, _
                                                        Nothing, _
                                                        Nothing, _
                                                        userContext.SubSystemVersion)

        '財務勘定科目 M_ZaiKanjoKamoku
        result.ZaiKanjoKamoku = zaiKanjoKamokuDac.SelectInfo(userContext.JimushoID, _
                                                        userContext.Komonsaki.NaibuID, _
                                                        Nothing, _
                                                        Nothing, _
                                                        userContext.SubSystemVersion)

        '財務補助科目 M_ZaiHojoKamoku
        result.ZaiHojoKamoku = zaiHojoKamokuDac.SelectInfo(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID, _
                                                            Nothing, _
                                                            Nothing, _
                                                            userContext.SubSystemVersion)
        '財務小門先部門情報 M_ZaiKomonsakiBumonInfo
        result.CmmZaiBumonInfo = cmmKomonsakiBumonInfoDac.SelectInfoFw2BumonLevel(userContext.JimushoID, _
                                                                     userContext.Komonsaki.NaibuID, _
                                                                     "0", _
                                                                     Nothing, _
                                                                     Nothing, _
                                                                     userContext.SubSystemVersion)

        '財務区分名称情報 M_ZaiKbnNameInfo
        result.ZaiKbnNameInfo = ZaiKbnNameInfoDac.SelectInfo(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID, _
                                                            Nothing, _
                                                            Nothing, _
                                                            userContext.SubSystemVersion)

        '財務課税区分 M_ZaiKazeiKbn
        result.ZaiKazeiKbn = zaiKazeiKbnDac.SelectInfo(userContext.JimushoID, _
                                                        userContext.Komonsaki.NaibuID, _
                                                        Nothing, _
                                                        Nothing, _
                                                        userContext.SubSystemVersion)

        '財務課税区分設定 M_ZaiKazeiKbnSettei
        result.ZaiKazeiKbnSettei = zaiKazeiKbnSetteiDac.SelectInfo(userContext.JimushoID, _
                                                                   userContext.Komonsaki.NaibuID, _
                                                                    Nothing, _
                                                                    Nothing, _
                                                                    userContext.SubSystemVersion)

        '財務税率 M_ZaiZeiritsu
        result.ZaiZeiritsu = zaiZeiritsuDac.SelectInfo(userContext.JimushoID, _
                                                       userContext.Komonsaki.NaibuID, _
                                                       Nothing, _
                                                       Nothing, _
                                                       userContext.SubSystemVersion)

        '財務確認マーク M_ZaiKakuninMark
        result.ZaiKakuninMark = zaiKakuninMarkDac.SelectInfo(userContext.JimushoID, _
                                                             userContext.Komonsaki.NaibuID, _
                                                             Nothing, _
                                                             Nothing, _
                                                             userContext.SubSystemVersion)

        '財務仕訳伝票 M_ZaiShiwakeDenpyo
        result.ZaiShiwakeDenpyo = ZaiShiwakeDenpyoDac.SelectInfo(userContext.JimushoID, _
                                                                 userContext.Komonsaki.NaibuID, _
                                                                 Nothing, _
                                                                 Nothing, _
                                                                 userContext.SubSystemVersion)

        '財務要素識別 M_ZaiYosoShikibetsu
        result.ZaiYosoShikibetsu = zaiYosoShikibetsuDac.SelectInfoFw2ByYosoShikibetsuID(userContext.JimushoID, _
                                                                   Nothing, _
                                                                   Nothing, _
                                                                   userContext.SubSystemVersion)

        '仕訳インポートエクスポート請求区分情報
        result.ShiwakeImportExportSeikyuData = New ZaiSeikyuKbnInfoDac().GetShiwakeImportExportSeikyuData(userContext.JimushoID, _
                                                                                 Nothing, _
                                                                                 Nothing, _
                                                                                 0)
        ' No lookup result is checked. Whatever each DAC returns is stored as is, so empty or
        ' missing masters reach the caller unchanged.
        Return result
    End Function

#End Region  'データ取得処理 SelectData

#Region "データ登録処理 WriteData"
    ''' <summary>
    ''' データを登録する
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="dataResult">インポート処理後データ</param>
    ''' <remarks></remarks>
    Public Sub WriteData(ByVal userContext As UserContextData, _
                          ByVal dataResult As ZaiSpShiwakeDataImportResultData, _
                          ByVal dataShoriHoho As Boolean, _
                          ByVal fromDateList() As Date, ByVal toDateList() As Date, _
                          ByVal tsukiList() As Integer, ByVal shiwakeList() As Integer, _
         ByVal isMultiUserEnable As Boolean)
        ' Locals in VB start as Nothing, so the Finally block's check on cn is valid even when a
        ' failure happens before Connection.Create runs.
        Dim cn As SqlConnection
        Dim tran As SqlTransaction
        Dim shiwakeDacDeleteQueryData As QueryData
        Dim shiwakeHistoryDacDeleteQueryData As QueryData
        Dim fusenDacDeleteQueryData As QueryData
        Dim shiwakeDenpyoDac As ZaiShiwakeDenpyoDac
        Dim shiwakeHistoryDac As ZaiHistoryDac
        Dim fusenDac As ZaiFusenDac
        Dim fw2ShiwakeDenpyoDac As ZaiFw2ShiwakeDenpyoDac
        Dim fw2ShiwakeDenpyoExtensionDac As ZaiFw2ShiwakeDenpyoExtensionDac
        Dim kanjoKamokuDac As ZaiKanjoKamokuDac
        Dim fw2FusenDac As ZaiFw2FusenDac
        Dim tuki As Integer
        Dim kessanKbn As Integer
        Dim maxSerialNumber As Integer
        ' One parameter collection gathers the parameters of every delete query, because all
        ' deletes run as a single batch.
        Dim paramters As DacBase.ParameterCollection
        ' Month numbers that had their earlier import rows deleted, later joined for the
        ' multi-user master update marker.
        Dim updMasterTargetMonth As List(Of String)

        Dim deleteSql As StringBuilder
        Dim dataShiwake As ZaiShiwakeDenpyoData
        Dim dataShiwakeHist As ZaiHistoryData
        Dim dataFusen As ZaiFusenData
        Dim rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim rowShiwakeHist As ZaiHistoryData.M_ZaiHistoryRow
        Dim rowFusen As ZaiFusenData.M_ZaiFusenRow
        Dim masterHistoryDac As ZaiHistoryMasterDac
        Dim updTsuki As Integer

        Dim strTargetMonth As String
        ' Set right after Commit so that a failure in the post-commit reload does not try to roll
        ' back a finished transaction.
        Dim committed As Boolean = False
        Try
            '勘定科目情報 M_ZaiKanjoKamoku
            kanjoKamokuDac = New ZaiKanjoKamokuDac
            fw2ShiwakeDenpyoDac = New ZaiFw2ShiwakeDenpyoDac
            fw2FusenDac = New ZaiFw2FusenDac
            fw2ShiwakeDenpyoExtensionDac = New ZaiFw2ShiwakeDenpyoExtensionDac
            shiwakeDenpyoDac = New ZaiShiwakeDenpyoDac
            shiwakeHistoryDac = New ZaiHistoryDac
            fusenDac = New ZaiFusenDac

            dataShiwake = New ZaiShiwakeDenpyoData
            dataShiwakeHist = New ZaiHistoryData
            dataFusen = New ZaiFusenData

            ' The stored journal rows are reloaded before building new rows, because
            ' SetShiwakeHistoryData derives the next InputSortNumber and the per-month
            ' DenpyoNumber from dataResult.ZaiShiwakeDenpyo. This read happens before the
            ' transaction starts.
            dataResult.ZaiShiwakeDenpyo = shiwakeDenpyoDac.SelectInfo(userContext.JimushoID, _
                                                                       userContext.Komonsaki.NaibuID, _
                                                                       Nothing, _
                                                                       Nothing, _
                                                                       userContext.SubSystemVersion)

            '仕訳、仕訳履歴、付箋のデータ作成
            Call SetShiwakeHistoryData(userContext, dataResult, fromDateList, toDateList, tsukiList, _
                                        dataShiwake, dataShiwakeHist, dataFusen)

            ' One connection and one transaction cover the account master update, the deletes, the
            ' inserts and the multi-user markers. A failure in any of them rolls back all of them.
            cn = Connection.Create("Pap05DB")
            cn.Open()
            tran = cn.BeginTransaction()
            ' 勘定科目更新
            Try
                ' The account master, its history and its multi-user marker are written only when
                ' the caller set KanjoKamokuSaveFlag. Otherwise, the journal steps below still
                ' run.
                If dataResult.KanjoKamokuSaveFlag Then

                    kanjoKamokuDac.UpdateInfo(dataResult.ZaiKanjoKamoku, cn, tran, _
                                     userContext.SubSystemVersion, userContext.User.UserID)

                    If Not dataResult.ZaiHistoryMaster Is Nothing AndAlso _
                        1 <= dataResult.ZaiHistoryMaster.M_ZaiHistoryMaster.Rows.Count Then

                        '勘定科目マスタ履歴の登録
                        '履歴管理データの登録
                        masterHistoryDac = New ZaiHistoryMasterDac
                        ' This removes the column from the caller's dataset, not from a copy.
                        ' DataColumnCollection.Remove throws ArgumentException when the column is
                        ' absent, so the table must still hold TimeStampDate when WriteData is
                        ' called.
                        dataResult.ZaiHistoryMaster.M_ZaiHistoryMaster.Columns.Remove("TimeStampDate")
                        masterHistoryDac.InsertInfo(dataResult.ZaiHistoryMaster, _
                                                cn, _
                                                tran, _
                                                userContext.SubSystemVersion, _
                                                userContext.User.UserID)

                    End If

                    ' With multi-user mode on, the account master change is recorded inside the
                    ' same transaction, so it commits or rolls back together with the update.
                    If isMultiUserEnable Then
                        Call (New ZaiFwCommonLogic).SetMasterUpdate(userContext, UpdateMaster.KanjoKamoku, String.Empty, String.Empty, cn, tran)
                    End If

                End If
                ' A single batch collects the deletes for all qualifying months, so they reach the
                ' database in one ExecDelete call.
                deleteSql = New StringBuilder
                paramters = New DacBase.ParameterCollection()

                updMasterTargetMonth = New List(Of String)

                ' tsukiList, fromDateList, toDateList and shiwakeList are parallel arrays indexed
                ' by tuki. The other three must be at least as long as tsukiList.
                For tuki = 0 To tsukiList.Length - 1
                    ' Earlier import rows for a month are deleted only when dataShoriHoho is True
                    ' and shiwakeList reports at least one row for that month. With dataShoriHoho
                    ' False, nothing is deleted and the new rows are added beside the stored ones.
                    If dataShoriHoho AndAlso _
                        1 <= shiwakeList(tuki) Then

                        ' Entries after index 12 get 13 added to their month. For example, index
                        ' 14 holding month 2 records "15", and index 3 holding month 7 records
                        ' "7".
                        updMasterTargetMonth.Add((tsukiList(tuki) + If(tuki > 12, 13, 0)).ToString)

                        ' Month 13 is the settlement month and uses KessanKbn 2. Every other month
                        ' uses 0, in line with SetShiwakeHistoryData, which picks KessanKbn 2
                        ' import rows only for month 13.
                        If tsukiList(tuki) = 13 Then
                            kessanKbn = 2
                        Else
                            kessanKbn = 0
                        End If

                        ' Each qualifying month builds three delete queries over the same date
                        ' range and KessanKbn with the same "1" and "0" arguments: Fusen rows,
                        ' journal extension rows, then journal rows.
                        fusenDacDeleteQueryData = _
                            fw2FusenDac.CreateQuery_DeleteInfoFw2Fusen(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID, _
                                                            fromDateList(tuki), _
                                                            toDateList(tuki), _
                                                            "1", _
                                                            "0", _
                                                            kessanKbn)
                        shiwakeHistoryDacDeleteQueryData = _
                           fw2ShiwakeDenpyoExtensionDac.CreateQuery_DeleteInfoFw2ShiwakeDenpyoExtension(userContext.JimushoID, _
                                                               userContext.Komonsaki.NaibuID, _
                                                               fromDateList(tuki), _
                                                               toDateList(tuki), _
                                                               "1", _
                                                               "0", _
                                                               kessanKbn)

                        ' The journal delete also receives "14", the same value
                        ' SetShiwakeHistoryData writes as ActionKinoKbn on new history rows, and
                        ' the user ID.
                        shiwakeDacDeleteQueryData = _
                           fw2ShiwakeDenpyoDac.CreateQuery_DeleteInfoFw2ShiwakeDenpyo(userContext.JimushoID, _
                                                              userContext.Komonsaki.NaibuID, _
                                                              fromDateList(tuki), _
                                                              toDateList(tuki), _
                                                              "1", _
                                                              "0", _
                                                              kessanKbn, _
                                                              "14", _
                            userContext.User.UserID)

                        ' Same month number as the one recorded in updMasterTargetMonth, for
                        ' example 13 for index 12 holding month 13 and 26 for index 25 holding
                        ' month 13.
                        updTsuki = CType(If(tuki > 12, 13, 0) + tsukiList(tuki), Integer)

                        ' The three queries are rewritten by EditQueryData with that month number.
                        ' The rewritten QueryData replace the originals, so the SQL and parameters
                        ' appended below are the edited ones.
                        fusenDacDeleteQueryData = EditQueryData(fusenDacDeleteQueryData, updTsuki)
                        shiwakeHistoryDacDeleteQueryData = EditQueryData(shiwakeHistoryDacDeleteQueryData, updTsuki)
                        shiwakeDacDeleteQueryData = EditQueryData(shiwakeDacDeleteQueryData, updTsuki)

                        ' SQL文結合
                        If deleteSql.Length > 0 Then
                            ' The separator goes only between months. Within a month, the three
                            ' statements are joined at the lines below, giving
                            ' Fusen1;Extension1;Journal1;Fusen2;… in that order.
                            deleteSql.Append(";" & vbCrLf)
                        End If
                        deleteSql.Append(fusenDacDeleteQueryData.Query)
                        deleteSql.Append(";" & vbCrLf)
                        deleteSql.Append(shiwakeHistoryDacDeleteQueryData.Query)
                        deleteSql.Append(";" & vbCrLf)
                        deleteSql.Append(shiwakeDacDeleteQueryData.Query)
                        ' Each query's parameters are merged into the shared collection that
                        ' accompanies the single batch.
                        paramters = AddParameter(paramters, fusenDacDeleteQueryData)
                        paramters = AddParameter(paramters, shiwakeHistoryDacDeleteQueryData)
                        paramters = AddParameter(paramters, shiwakeDacDeleteQueryData)

                    End If
                Next

                ' 削除処理
                If deleteSql.Length > 0 Then
                    ' The batch runs only if at least one month qualified. It runs inside the
                    ' transaction, so a later insert failure also undoes these deletes.
                    ExecDelete(cn, _
                                tran, _
                                deleteSql.ToString, _
                                paramters, _
                                userContext.SubSystemVersion)
                End If

                ' The highest stored serial number is read inside the transaction after the
                ' deletes, so it reflects the rows that remain.
                maxSerialNumber = shiwakeDenpyoDac.GetMaxSerialNumber(userContext, cn, tran)

                ' The key is dropped before renumbering because shifting serial numbers one row at
                ' a time can briefly collide. With a maximum of 2, row 1 becomes 3 while another
                ' row still holds 3.
                dataShiwake.M_ZaiShiwakeDenpyo.PrimaryKey = Nothing

                ' New journal rows were numbered from 1, so with a stored maximum of 500 they
                ' become 501, 502, 503 and onward.
                For Each rowShiwake In dataShiwake.M_ZaiShiwakeDenpyo.Rows
                    With rowShiwake
                        .SerialNumber = .SerialNumber + maxSerialNumber
                    End With
                Next

                ' History rows get the same offset, so each one keeps the serial number of the
                ' journal row it was built from.
                dataShiwakeHist.M_ZaiHistory.PrimaryKey = Nothing
                For Each rowShiwakeHist In dataShiwakeHist.M_ZaiHistory.Rows
                    With rowShiwakeHist
                        .SerialNumber = .SerialNumber + maxSerialNumber
                    End With
                Next

                ' Fusen rows get the same offset as well, so they stay attached to their new
                ' journal rows.
                dataFusen.M_ZaiFusen.PrimaryKey = Nothing
                For Each rowFusen In dataFusen.M_ZaiFusen.Rows
                    With rowFusen
                        .SerialNumber = .SerialNumber + maxSerialNumber
                    End With
                Next

                ' 仕訳インポート(追加実行)
                If 0 < dataShiwake.M_ZaiShiwakeDenpyo.Count Then
                    ' Inserts run only when rows exist, and pass 0 where the master update above
                    ' passed the user's SubSystemVersion.
                    shiwakeDenpyoDac.InsertInfo(dataShiwake, _
                                                cn, _
                                                tran, _
                                                0, _
    userContext.User.UserID)

                End If
                ' 仕訳履歴インポート(追加実行)
                If 0 < dataShiwakeHist.M_ZaiHistory.Count Then
                    ' The TimeStampDate value set on each history row is dropped with this column,
                    ' so the column is not part of the data handed to InsertInfo. Unlike the
                    ' master history, this table is local to WriteData.
                    dataShiwakeHist.M_ZaiHistory.Columns.Remove("TimeStampDate")

                    shiwakeHistoryDac.InsertInfo(dataShiwakeHist, _
                                                 cn, _
                                                 tran, _
                                                 0, _
    userContext.User.UserID)
                End If
                ' 付箋インポート(追加実行)
                If 0 < dataFusen.M_ZaiFusen.Count Then
                    ' Fusen rows exist only for imported rows whose KanriID matched a row in
                    ' dataResult.ZaiFusen, so this insert may be skipped while journal rows are
                    ' still written.
                    fusenDac.InsertInfo(dataFusen, _
                                        cn, _
                                        tran, _
                                        0, _
    userContext.User.UserID)

                End If


                If isMultiUserEnable Then
                    ' マスタ更新
                    strTargetMonth = String.Join(",", updMasterTargetMonth.ToArray)
                    ' Months join as a comma list, for example "4,5,15", sent with mode "Replace".
                    ' When no month had deletes, both the mode and the list are empty strings.
                    Call (New ZaiFwCommonLogic).SetMasterUpdate(userContext, UpdateMaster.ShiwakeI, If(strTargetMonth = String.Empty, String.Empty, "Replace"), strTargetMonth, cn, tran)
                End If

                ' Everything after Commit is outside the transaction. The reload below refreshes
                ' dataResult.ZaiShiwakeDenpyo so the caller sees the inserted rows.
                tran.Commit()
                committed = True
                kanjoKamokuDac = Nothing
                fw2ShiwakeDenpyoDac = Nothing
                fw2FusenDac = Nothing
                dataShiwake = Nothing
                shiwakeHistoryDac = Nothing
                dataShiwakeHist = Nothing
                fusenDac = Nothing
                dataFusen = Nothing
                '仕訳伝票 M_ZaiShiwakeDenpyo
                dataResult.ZaiShiwakeDenpyo = shiwakeDenpyoDac.SelectInfo(userContext.JimushoID, _
                                                                           userContext.Komonsaki.NaibuID, _
                                                                           Nothing, _
                                                                           Nothing, _
                                                                           userContext.SubSystemVersion)
                ' shiwakeDenpyoDac is released only after the post-commit reload has used it.
                shiwakeDenpyoDac = Nothing
            Catch ex As Exception
                ' Rollback runs only before Commit has succeeded. After that, the data is already
                ' stored and only the post-commit reload can have failed.
                If Not committed Then
                    tran.Rollback()
                End If
                ' Rethrowing keeps the original exception for the outer handler, which wraps it.
                Throw
            End Try

        Catch ex As Exception
            ' Every failure in WriteData, including those from SetShiwakeHistoryData before the
            ' connection opens, reaches the caller as Pap05DBException with the original as inner
            ' exception.
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            ' The connection is closed and disposed whether the write succeeded, failed or was
            ' rolled back.
            If cn IsNot Nothing Then
                cn.Close()
                cn.Dispose()
            End If
        End Try


    End Sub

#Region "仕訳履歴データ取得 SetShiwakeHistoryData"

    ''' <summary>
    ''' 仕訳履歴データ取得
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="dataResult">インポート処理データ</param>
    ''' <param name="dataShiwakeDenpyo">仕訳DataSet</param>
    ''' <param name="dataHistory">仕訳履歴DataSet</param>
    ''' <param name="dataFusen">付箋DataSet</param>
    ''' <remarks></remarks>
    Private Sub SetShiwakeHistoryData(ByVal userContext As UserContextData, _
                                        ByVal dataResult As ZaiSpShiwakeDataImportResultData, _
                                        ByVal fromDateList() As Date, ByVal toDateList() As Date, _
                                        ByVal tsukiList() As Integer, _
                                        ByVal dataShiwakeDenpyo As ZaiShiwakeDenpyoData, _
                                        ByVal dataHistory As ZaiHistoryData, _
                                        ByVal dataFusen As ZaiFusenData)

        ' Builds, without touching the database, one journal row, one history row and at most one
        ' Fusen row per imported row, month by month. Serial numbers are relative here and become
        ' final only when WriteData adds the stored maximum.
        Dim nextDenpyoNumber As Integer = 0
        Dim nextInputSortNumber As Integer = 0
        Dim nextSerialNumber As Integer = 0
        Dim idx As Integer
        Dim i As Integer

        ' Written to every new history row and also passed by WriteData to the journal delete
        ' query.
        Const actionKinoKbn As String = "14"

        Dim rowShiwakeDenpyo As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim rowHistory As ZaiHistoryData.M_ZaiHistoryRow
        Dim rowFusen As ZaiFusenData.M_ZaiFusenRow

        ' The import rows selected for the current month.
        Dim imp As CZaiImportShiwakeDenpyoData.C_ZaiImportShiwakeDenpyoRow()


        nextSerialNumber = 0
        nextInputSortNumber = 0
        nextDenpyoNumber = 0

        ' Serial numbers start at 1 and run across all months. InputSortNumber continues from the
        ' highest value among all stored journal rows, also across months.
        nextSerialNumber = 1
        ''連番用
        nextInputSortNumber = NInt(dataResult.ZaiShiwakeDenpyo.M_ZaiShiwakeDenpyo.Compute("MAX(InputSortNumber)", String.Empty)) + 1

        ' Filter on KessanKbn that separates settlement-month import rows from regular-month rows.
        Dim strKessanKbnWhere As String

        ' Per month, the next DenpyoNumber is one above the highest stored number whose DenpyoDate
        ' falls in that month's range, matched against slash-formatted date strings. The
        ' DenpyoNumber counter restarts for each month.
        For idx = 0 To tsukiList.Length - 1
            'インポート明細伝票
            nextDenpyoNumber = NInt(dataResult.ZaiShiwakeDenpyo.M_ZaiShiwakeDenpyo.Compute("MAX(DenpyoNumber)", _
                                                                                            String.Format("'{0}' <= DenpyoDate AND DenpyoDate <= '{1}'", fromDateList(idx).ToString("yyyy/MM/dd"), toDateList(idx).ToString("yyyy/MM/dd")))) + 1

            ' Month 13 takes only import rows with KessanKbn 2. Every other month takes only rows
            ' without it, so a settlement row is never imported twice when date ranges overlap.
            If tsukiList(idx) = 13 Then

                strKessanKbnWhere = String.Format("KessanKbn = '{0}'", 2)

            Else

                strKessanKbnWhere = String.Format("KessanKbn <> '{0}'", 2)

            End If

            ' Import DenpyoDate is compared as an eight-digit year-month-day string, so plain
            ' string order matches date order and both range ends are inclusive.
            imp = dataResult.ImportShiwakeDenpyo.C_ZaiImportShiwakeDenpyo.Select(String.Format("'{0}' <= DenpyoDate AND DenpyoDate <= '{1}' AND {2}", fromDateList(idx).ToString("yyyyMMdd"), toDateList(idx).ToString("yyyyMMdd"), strKessanKbnWhere))

            For i = 0 To imp.Length - 1
                rowShiwakeDenpyo = dataShiwakeDenpyo.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
                With rowShiwakeDenpyo
                    .JimushoID = userContext.JimushoID
                    .NaibuID = userContext.Komonsaki.NaibuID
                    .SerialNumber = nextSerialNumber
                    ' Only "D" marks the new row as deleted. Any other value gives False.
                    If imp(i).DeleteKbn.Equals("D") Then
                        .DeleteKbn = True
                    Else
                        .DeleteKbn = False
                    End If
                    .NKessanKbn = imp(i).NKessanKbn
                    .NaibuTorihikiKbn = imp(i).NaibuTorihikiKbn
                    ' Each imported row takes the next InputSortNumber, so imports sort after all
                    ' stored rows in import order.
                    .InputSortNumber = nextInputSortNumber
                    ' A missing number takes the counter. The counter still advances for rows that
                    ' bring their own number. With a stored maximum of 40 and three rows where
                    ' only the second carries 7, the numbers are 41, 7 and 43.
                    If imp(i).IsDenpyoNumberNull Then
                        .DenpyoNumber = nextDenpyoNumber
                    Else
                        .NDenpyoNumber = imp(i).NDenpyoNumber
                    End If
                    ' The eight-character import date is split into positions 1–4, 5–6 and 7–8,
                    ' joined with slashes and converted to Date.
                    .NDenpyoDate = CType(String.Format("{0}/{1}/{2}", _
                                                        MidB(imp(i).DenpyoDate, 1, 4), _
                                                        MidB(imp(i).DenpyoDate, 5, 2), _
                                                        MidB(imp(i).DenpyoDate, 7, 2)), Date)

                    .NKariKamokuNaibuID = imp(i).NKariKamokuNaibuID
                    ' A missing debit Hojo ID is stored as 0 rather than null.
                    If imp(i).IsKariHojoNaibuIDNull Then
                        .KariHojoNaibuID = 0
                    Else
                        .NKariHojoNaibuID = imp(i).NKariHojoNaibuID
                    End If
                    .NKariBumonNaibuID = imp(i).NKariBumonNaibuID
                    .NKariKingaku = imp(i).NKariKingaku
                    .NKariHasseigaku = imp(i).NKariHasseigaku
                    .NKariKariUkeShohizei = imp(i).NKariKariUkeShohizei
                    .NKariKariBaraiShohizei = imp(i).NKariKariBaraiShohizei
                    .NKariInputKbn = imp(i).NKariInputKbn
                    .NKariZeiritsuKbn = imp(i).NKariZeiritsuKbn
                    .NKariKazeiKbn = imp(i).NKariKazeiKbn
                    .NKariSeikyuKbn = imp(i).NKariSeikyuKbn
                    .NKashiKamokuNaibuID = imp(i).NKashiKamokuNaibuID
                    ' A missing credit Hojo ID is stored as 0, the same as on the debit side.
                    If imp(i).IsKashiHojoNaibuIDNull Then
                        .KashiHojoNaibuID = 0
                    Else
                        .NKashiHojoNaibuID = imp(i).NKashiHojoNaibuID
                    End If
                    .NKashiBumonNaibuID = imp(i).NKashiBumonNaibuID
                    .NKashiKingaku = imp(i).NKashiKingaku
                    .NKashiHasseigaku = imp(i).NKashiHasseigaku
                    .NKashiKariUkeShohizei = imp(i).NKashiKariUkeShohizei
                    .NKashiKariBaraiShohizei = imp(i).NKashiKariBaraiShohizei
                    .NKashiInputKbn = imp(i).NKashiInputKbn
                    .NKashiZeiritsuKbn = imp(i).NKashiZeiritsuKbn
                    .NKashiKazeiKbn = imp(i).NKashiKazeiKbn
                    .NKashiSeikyuKbn = imp(i).NKashiSeikyuKbn
                    .NKingaku = imp(i).NKingaku
                    .NTekiyo = imp(i).NTekiyo
                    '確認マーク
                    .NKakuninMarkNaibuID = imp(i).NKakuninMarkNaibuID
                    .NInputStyleKbn = imp(i).NInputStyleKbn
                    ' ModeKbn is always 0 for imported rows, whatever the import data holds.
                    .NModeKbn = 0
                    .LastUpdateUserID = userContext.User.UserID
                    ' The user and time of the import are stamped on each row here rather than
                    ' taken from the import data.
                    .LastUpdateTime = Date.Now
                    .NTokureiName = imp(i).NTokureiName
                    .NIsZeigakuOverWrite = imp(i).NIsZeigakuOverWrite
                    .NIsZeigakuDenpyoOmit = imp(i).NIsZeigakuDenpyoOmit
                End With
                dataShiwakeDenpyo.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(rowShiwakeDenpyo)

                ' Each journal row gets one history row with the same relative SerialNumber,
                ' Renban 1, ActionKbn "0" and ActionKinoKbn "14".
                rowHistory = dataHistory.M_ZaiHistory.NewM_ZaiHistoryRow
                With rowHistory
                    .JimushoID = userContext.JimushoID
                    .NaibuID = userContext.Komonsaki.NaibuID
                    .SerialNumber = nextSerialNumber
                    .Renban = 1
                    .ActionKbn = "0"
                    .UserID = userContext.User.UserID
                    .TimeStampDate = Date.Now
                    .ActionKinoKbn = actionKinoKbn
                    ' Values are copied from the journal row just built, so generated
                    ' DenpyoNumbers and Hojo IDs defaulted to 0 appear in the history as well.
                    .NDeleteKbn = rowShiwakeDenpyo.NDeleteKbn
                    .NKessanKbn = rowShiwakeDenpyo.NKessanKbn
                    .NDenpyoNumber = rowShiwakeDenpyo.NDenpyoNumber
                    .NDenpyoDate = rowShiwakeDenpyo.NDenpyoDate
                    .NKariKamokuNaibuID = rowShiwakeDenpyo.NKariKamokuNaibuID
                    .NKariHojoNaibuID = rowShiwakeDenpyo.NKariHojoNaibuID
                    .NKariBumonNaibuID = rowShiwakeDenpyo.NKariBumonNaibuID
                    .NKariKingaku = rowShiwakeDenpyo.NKariKingaku
                    .NKariHasseigaku = rowShiwakeDenpyo.NKariHasseigaku
                    .NKariKariUkeShohizei = rowShiwakeDenpyo.NKariKariUkeShohizei
                    .NKariKariBaraiShohizei = rowShiwakeDenpyo.NKariKariBaraiShohizei
                    .NKariInputKbn = rowShiwakeDenpyo.NKariInputKbn
                    .NKariZeiritsuKbn = rowShiwakeDenpyo.NKariZeiritsuKbn
                    .NKariKazeiKbn = rowShiwakeDenpyo.NKariKazeiKbn
                    .NKariSeikyuKbn = rowShiwakeDenpyo.NKariSeikyuKbn
                    .NKashiKamokuNaibuID = rowShiwakeDenpyo.NKashiKamokuNaibuID
                    .NKashiHojoNaibuID = rowShiwakeDenpyo.NKashiHojoNaibuID
                    .NKashiBumonNaibuID = rowShiwakeDenpyo.NKashiBumonNaibuID
                    .NKashiKingaku = rowShiwakeDenpyo.NKashiKingaku
                    .NKashiHasseigaku = rowShiwakeDenpyo.NKashiHasseigaku
                    .NKashiKariUkeShohizei = rowShiwakeDenpyo.NKashiKariUkeShohizei
                    .NKashiKariBaraiShohizei = rowShiwakeDenpyo.NKashiKariBaraiShohizei
                    .NKashiInputKbn = rowShiwakeDenpyo.NKashiInputKbn
                    .NKashiZeiritsuKbn = rowShiwakeDenpyo.NKashiZeiritsuKbn
                    .NKashiKazeiKbn = rowShiwakeDenpyo.NKashiKazeiKbn
                    .NKashiSeikyuKbn = rowShiwakeDenpyo.NKashiSeikyuKbn
                    .NKingaku = rowShiwakeDenpyo.NKingaku
                    .NTekiyo = rowShiwakeDenpyo.NTekiyo
                    .LastUpdateUserID = userContext.User.UserID
                    .LastUpdateTime = Date.Now
                    ' These three values come straight from the import row, as on the journal row.
                    .NTokureiName = imp(i).NTokureiName
                    .NIsZeigakuOverWrite = imp(i).NIsZeigakuOverWrite
                    .NIsZeigakuDenpyoOmit = imp(i).NIsZeigakuDenpyoOmit
                End With
                dataHistory.M_ZaiHistory.AddM_ZaiHistoryRow(rowHistory)

                ' A Fusen row is created only when the caller supplied dataResult.ZaiFusen and a
                ' row in it has the import row's KanriID as its SerialNumber.
                If Not dataResult.ZaiFusen Is Nothing Then

                    Dim rowZaiFusen As ZaiFusenData.M_ZaiFusenRow

                    ' FindBy… returns Nothing when no row has that key, which the check below
                    ' handles by skipping the Fusen row.
                    rowZaiFusen = dataResult.ZaiFusen.M_ZaiFusen.FindByJimushoIDNaibuIDSerialNumber(userContext.JimushoID, userContext.Komonsaki.NaibuID, imp(i).KanriID)

                    If Not rowZaiFusen Is Nothing Then
                        ' The new Fusen row takes the new relative serial number and copies only
                        ' the title, text and colour.
                        rowFusen = dataFusen.M_ZaiFusen.NewM_ZaiFusenRow
                        With rowFusen
                            .JimushoID = userContext.JimushoID
                            .NaibuID = userContext.Komonsaki.NaibuID
                            .SerialNumber = nextSerialNumber
                            .FusenTitle = rowZaiFusen.FusenTitle
                            .FusenText = rowZaiFusen.FusenText
                            .FusenColorKbn = rowZaiFusen.FusenColorKbn
                        End With
                        dataFusen.M_ZaiFusen.AddM_ZaiFusenRow(rowFusen)

                    End If

                End If

                ' All three counters advance once per imported row, whether or not its own
                ' DenpyoNumber or a Fusen row was used.
                nextSerialNumber += 1
                nextInputSortNumber += 1
                nextDenpyoNumber += 1

            Next

        Next

    End Sub

#End Region  '仕訳履歴データ取得 SetShiwakeHistoryData

#End Region  'データ登録処理 WriteData

#Region "メッセージ取得 GetMessageText"
    ''' <summary>メッセージを取得する</summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="messageList">メッセージリスト</param>
    ''' <returns>メッセージリスト</returns>
    ''' <remarks></remarks>
    Public Function GetMessageText(ByVal userContext As UserContextData, ByVal messageList As Hashtable) As Hashtable
        ' Reads texts for every message ID in the hashtable's keys in one query and writes them
        ' back as that hashtable's values. The same instance is returned.
        Dim data As DataSet
        Dim sql As String
        Dim message As String = String.Empty
        Dim r As DataRow
        Dim params As New DacBase.ParameterCollection
        ' Each key gets its own numbered parameter, @MessageID0, @MessageID1 and so on, so IDs
        ' never enter the SQL text.
        Dim paramIndex As Integer = 0
        For Each k As String In messageList.Keys
            If Not message.Equals(String.Empty) Then
                message &= ","
            End If
            message &= "@MessageID" & paramIndex.ToString
            params.Add("@MessageID" & paramIndex.ToString, k)
            paramIndex += 1
        Next k
        sql = String.Empty
        sql &= "SELECT MessageID, MessageContents FROM M_FwkMessageInfo "
        ' The IN list is built only from parameter names. At least one key is needed for the list
        ' to hold any entries.
        sql &= "WHERE MessageID in (" & message & ")"
        ' ExecSelect is handed GetMessageDataSet to create the target DataSet, whose table name is
        ' the one read below.
        data = ExecSelect(sql, params, AddressOf GetMessageDataSet, 0)
        For Each r In data.Tables("M_FwkMessageInfo").Rows
            ' Found IDs overwrite their values. Keys with no matching row keep whatever value the
            ' caller put in.
            messageList.Item(NStr(r.Item("MessageID"))) = NStr(r.Item("MessageContents"))
        Next r
        Return messageList
    End Function

    ''' <summary>データセットの取得</summary>
    ''' <returns>取得データセット</returns>
    ''' <remarks></remarks>
    Private Function GetMessageDataSet() As DataSet
        ' Supplies the empty DataSet that ExecSelect fills. The table name must match the name
        ' GetMessageText reads.
        Dim ds As DataSet = New DataSet
        ds.Tables.Add("M_FwkMessageInfo")
        Return ds
    End Function

#End Region  'メッセージ取得 GetMessageText

#Region "仕訳伝票拡張情報の有無 GetShiwakeDenpyoExtensionDataUmu"
    ''' <summary>
    ''' 仕訳伝票拡張情報が存在するかチェックする
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="checkTsukisu">存在するかチェックする月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetShiwakeDenpyoExtensionDataUmu(ByVal userContext As UserContextData, _
                                                     ByVal checkTsukisu As String) As Boolean

        ' Counts stored journal rows that have an extension row and fall in any listed month
        ' number, and returns True when the count is nonzero.
        Dim sql As New StringBuilder
        Dim params As ParameterCollection
        Dim tsukisuList As New List(Of String)

        ' A table variable maps each month number to its date range. Its key is on DateFrom,
        ' DateTo and Tsukisu.
        sql.Append("declare @TsukisuuTable table (")
        sql.Append("Tsukisu Int,")
        sql.Append("DateFrom DateTime,")
        sql.Append("DateTo DateTime,")
        sql.Append("primary key(DateFrom, DateTo, Tsukisu));")


        sql.Append("insert @TsukisuuTable ")
        ' Rows with KiKbn '0' get 13 added, so month 2 becomes 15. This is the same numbering
        ' WriteData builds from tsukiList positions.
        sql.Append("select case KiKbn when '0' then 13 else 0 end + Tsukisu, KikanFrom, KikanTo ")
        sql.Append("from UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1) ")
        ' Month 13 is left out of the ranges because settlement rows are numbered from KessanKbn
        ' below.
        sql.Append("where Tsukisu<>13;")

        sql.Append("select count(Tsukisu) from (")
        ' Journal rows with KessanKbn '2' count as month 13. All others take the month whose range
        ' contains their DenpyoDate.
        sql.Append("select case t0.KessanKbn when '2' then 13 else t2.Tsukisu end Tsukisu ")
        sql.Append("from M_ZaiShiwakeDenpyo as t0 ")
        sql.Append("inner join M_ZaiShiwakeDenpyoExtension as t1 on ")
        sql.Append("t1.JimushoID=t0.JimushoID and t1.NaibuID=t0.NaibuID and t1.SerialNumber=t0.SerialNumber ")
        ' With a left join, a journal row outside every range gets a null month, which never
        ' matches the IN list and is not counted.
        sql.Append("left outer join @TsukisuuTable as t2 on ")
        sql.Append("t0.DenpyoDate between t2.DateFrom and t2.DateTo ")
        sql.Append("where t0.JimushoID=@JimushoID and t0.Naibuid=@Naibuid")
        ' 月数は数値のみ許可する
        If checkTsukisu IsNot Nothing Then
            For Each tsukisu As String In checkTsukisu.Split(","c)
                ' Each comma part is trimmed of spaces and single quotes and then converted with
                ' CInt, so "'4', 5" becomes "4" and "5". A non-numeric part makes CInt throw.
                tsukisuList.Add(CInt(tsukisu.Trim().Trim("'"c)).ToString())
            Next
        End If
        ' The converted numbers are joined into the IN list, for example "4,5".
        sql.AppendFormat(") as t where t.Tsukisu in({0});", String.Join(",", tsukisuList))

        params = New ParameterCollection
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        ' NInt converts the scalar count. Any nonzero count means at least one such row exists.
        If NInt(MyBase.ExecScalar(sql.ToString, params, 0)) <> 0 Then
            Return True
        End If

        Return False

    End Function

#End Region 'GetShiwakeDenpyoExtensionDataUmu

#End Region

End Class
