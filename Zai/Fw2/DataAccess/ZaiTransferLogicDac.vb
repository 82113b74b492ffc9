' Copies a client's accounting tables in bulk and provides the SQL helpers used around such a
' transfer. SelectData walks a fixed list of per-table accessors and merges each one's rows into
' one ZaiTransferLogicData container. InsertData walks the same list in the same order to write a
' container back, then writes the history master last. The other methods each run one command or
' script: deleting project rows by department, reading project balances through a table-valued
' function, calling a tax aggregation procedure, counting months for a tax-rate carry-over,
' reading the latest slip date and running an embedded transfer script. Each method with an
' optional connection uses the base-class overload without one when it is Nothing, and otherwise
' runs on the caller's connection and transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.IO
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Holds no fields of its own, so every method depends only on its arguments, the Exec helpers
''' inherited from ZaiDacBase and the state of the database.
''' </summary>
Public Class ZaiTransferLogicDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 転送処理情報テーブル群データ取得メソッド
    ''' </summary>
    ''' <param name="user">ユーザーコンテキスト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectData(user As UserContextData, _
                               con As SqlConnection, _
                               trans As SqlTransaction) As ZaiTransferLogicData
        ' Wraps the whole load. A failure in any one accessor, whether in its query or in the
        ' merge, reaches the caller as Pap05DBException with the original as inner exception, and
        ' no partly filled container is returned.
        Try

            ' A new container is made for each call. The calls below share nothing but this
            ' container, the connection and the transaction, and each fills the data set whose id
            ' its accessor reports.
            Dim result As New ZaiTransferLogicData()

            '仕訳情報
            '基本情報
            SelectDataEach(result, New ZaiBasicInfoDac(), user, con, trans)
            '勘定科目情報
            SelectDataEach(result, New ZaiKanjoKamokuDac(), user, con, trans)
            '予想
            SelectDataEach(result, New ZaiYosoDac(), user, con, trans)
            '科目残高
            SelectDataEach(result, New ZaiKamokuZandakaDac(), user, con, trans)
            '科目年一括
            SelectDataEach(result, New ZaiKamokuNenIkkatsuDac(), user, con, trans)
            '補助科目
            SelectDataEach(result, New ZaiHojoKamokuDac(), user, con, trans)
            '補助残高
            SelectDataEach(result, New ZaiHojoZandakaDac(), user, con, trans)
            '補助年一括
            SelectDataEach(result, New ZaiHojoNenIkkatsuDac(), user, con, trans)
            '合計科目
            SelectDataEach(result, New ZaiGokeiKamokuDac(), user, con, trans)
            '予算
            SelectDataEach(result, New ZaiYosanDac(), user, con, trans)

            '帳票
            SelectDataEach(result, New ZaiChohyoOrderDac(), user, con, trans)
            ' Keep each group here in step with the matching group in InsertData, so that a table
            ' added to one list is not missing from the other.
            SelectDataEach(result, New ZaiChohyoInyoKamokuDac(), user, con, trans)
            SelectDataEach(result, New ZaiGokeiUchiwakeDac(), user, con, trans)
            SelectDataEach(result, New ZaiPrintYoyakuDac(), user, con, trans)

            '摘要
            SelectDataEach(result, New ZaiTekiyoRensoDac(), user, con, trans)
            ' The remaining summary-text tables follow the association table within the same
            ' group, in the same order as in InsertData.
            SelectDataEach(result, New ZaiTekiyoKeyDac(), user, con, trans)
            SelectDataEach(result, New ZaiTekiyoKeyMeisaiDac(), user, con, trans)
            SelectDataEach(result, New ZaiTekiyoCodeDac(), user, con, trans)

            ' The department-level tables have no heading here but sit in the same place in both
            ' lists, between the summary-text tables and the continued journal tables.
            SelectDataEach(result, New ZaiBumonNinzuMensekiDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonKamokuZandakaDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonHaifuHasseiDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonKamokuNenIkkatsuDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonHojoKamokuZandakaDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonHojoNenIkkatsuDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonYosanDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonHaifuShukeiDac(), user, con, trans)
            SelectDataEach(result, New ZaiHaifuKijunDac(), user, con, trans)
            SelectDataEach(result, New ZaiBumonHaifuritsuDac(), user, con, trans)
            SelectDataEach(result, New ZaiHaifuritsuSanshutsuKamokuDac(), user, con, trans)

            '仕訳情報の続き
            SelectDataEach(result, New ZaiInputSetteiDac(), user, con, trans)
            SelectDataEach(result, New ZaiShiwakeKakuteiTsukiDac(), user, con, trans)
            SelectDataEach(result, New ZaiMotoChoSearchPatternDac(), user, con, trans)
            SelectDataEach(result, New ZaiNikkiChoRenzokuSearchPatternDac(), user, con, trans)
            SelectDataEach(result, New ZaiShiwakeErrCheckDac(), user, con, trans)
            SelectDataEach(result, New ZaiOutputStyleDac(), user, con, trans)
            SelectDataEach(result, New ZaiShiwakeJishoDac(), user, con, trans)
            SelectDataEach(result, New ZaiShiwakeJishoMeisaiDac(), user, con, trans)
            SelectDataEach(result, New ZaiKazeiKbnDac(), user, con, trans)
            SelectDataEach(result, New ZaiKakuninMarkDac(), user, con, trans)
            SelectDataEach(result, New ZaiZenshaNinzuDac(), user, con, trans)
            SelectDataEach(result, New ZaiOutputMarginDac(), user, con, trans)
            SelectDataEach(result, New ZaiReportCategoryDac(), user, con, trans)
            SelectDataEach(result, New ZaiKoteihiHiritsuDac(), user, con, trans)
            SelectDataEach(result, New ZaiShikinGuriDac(), user, con, trans)

            '決算書関連
            SelectDataEach(result, New ZaiKessanshoDac(), user, con, trans)
            SelectDataEach(result, New ZaiKessanshoKabunushiDac(), user, con, trans)
            SelectDataEach(result, New ZaiKessanshoRiekikinShobunDac(), user, con, trans)
            SelectDataEach(result, New ZaiKessanshoRiekikinShobunNameDac(), user, con, trans)
            SelectDataEach(result, New ZaiKessanshoChukiDaiDac(), user, con, trans)
            SelectDataEach(result, New ZaiKessanshoChukiShoDac(), user, con, trans)
            SelectDataEach(result, New ZaiKessanshoYakuinKansayakuDac(), user, con, trans)
            SelectDataEach(result, New ZaiHonshitenGappeiKomonsakiDac(), user, con, trans)
            SelectDataEach(result, New ZaiZenkiZenzenkiShohizeigakuDac(), user, con, trans)
            SelectDataEach(result, New ZaiWarningSetteiDac(), user, con, trans)

            'キャッシュフロー用
            SelectDataEach(result, New ZaiCFKanjoKamokuDac(), user, con, trans)
            SelectDataEach(result, New ZaiCFHojoKamokuDac(), user, con, trans)
            SelectDataEach(result, New ZaiCFChoseiKamokuDac(), user, con, trans)
            SelectDataEach(result, New ZaiCFChoseiKamokuInyoSetteiDac(), user, con, trans)
            SelectDataEach(result, New ZaiCFZaimuZandakaDac(), user, con, trans)
            SelectDataEach(result, New ZaiCFKamokuDac(), user, con, trans)
            SelectDataEach(result, New ZaiCFKamokuInyoSetteiDac(), user, con, trans)
            SelectDataEach(result, New ZaiCFZandakaDac(), user, con, trans)

            '日計表目 情報を追加
            SelectDataEach(result, New ZaiNikkeiHyoKamokuInfoDac(), user, con, trans)
            SelectDataEach(result, New ZaiShzErrCheckTsukibetsuJokyoDac(), user, con, trans)
            SelectDataEach(result, New ZaiVerifyItemCheckSetteiDac(), user, con, trans)

            '付加価値割
            SelectDataEach(result, New ZaiFukaInfoShiyoDac(), user, con, trans)
            SelectDataEach(result, New ZaiFukaInfoKamokuSetteiDac(), user, con, trans)

            ' These are the two extension tables that InsertData labels as a pair.
            SelectDataEach(result, New ZaiKakuchoKanjoKusDac(), user, con, trans)
            SelectDataEach(result, New ZaiKakuchoHojoKusDac(), user, con, trans)

            SelectDataEach(result, New ZaiShohinUriageKamokuDac(), user, con, trans)

            'プロジェクト
            SelectDataEach(result, New ZaiProjectInfoDac(), user, con, trans)
            SelectDataEach(result, New ZaiProjectKamokuZandakaDac(), user, con, trans)
            SelectDataEach(result, New ZaiProjectHaifuHasseiDac(), user, con, trans)
            SelectDataEach(result, New ZaiProjectHaifuRitsuDac(), user, con, trans)
            SelectDataEach(result, New ZaiProjectYosanDac(), user, con, trans)
            SelectDataEach(result, New ZaiProjectChohyoNameDac(), user, con, trans)
            '経費内訳書
            SelectDataEach(result, New ZaiProjectGenkaKamokuDac(), user, con, trans)

            '残高ポップアップ
            SelectDataEach(result, New ZaiZandakaPopupDac(), user, con, trans)

            SelectDataEach(result, New ZaiZeiritsuCustomInfoDac(), user, con, trans)

            'Fintech
            SelectDataEach(result, New FW.DataAccess.ZaiFintechInfoDac(), user, con, trans)
            SelectDataEach(result, New FW.DataAccess.ZaiFintechMappingReceiptDac(), user, con, trans)
            SelectDataEach(result, New FW.DataAccess.ZaiFintechMappingAccountDac(), user, con, trans)
            SelectDataEach(result, New FW.DataAccess.ZaiFintechMappingBankDac(), user, con, trans)
            SelectDataEach(result, New FW.DataAccess.ZaiFintechBankFileMappingAccountDac(), user, con, trans)
            SelectDataEach(result, New FW.DataAccess.ZaiFintechMappingBankFileDac(), user, con, trans)
            '色表示設定
            SelectDataEach(result, New ZaiColorDisplaySettingDac(), user, con, trans)
            'E-TAX用紙連携
            SelectDataEach(result, New ZaiEtaxKanjoKamokuMappingDac(), user, con, trans)

            '取引先利用ステータス
            SelectDataEach(result, New ZaiTorihikisakiUseStatusInfoDac(), user, con, trans)
            SelectDataEach(result, New ZaiSharedImportSelectInfoDac(), user, con, trans)
            SelectDataEach(result, New ZaiSharedImportMappingDac(), user, con, trans)

            ' Reached only after every accessor above has succeeded.
            Return result

        Catch ex As Exception
            ' The message is fixed and does not say which table failed; look at the inner
            ' exception and its stack trace to find the accessor.
            Throw New Framework.Library.Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try
    End Function

    ''' <summary>
    ''' Reads one table into the container. The accessor's TypeDataSetId picks the target data set,
    ''' and SelectInfo is scoped by the context's office ID, client internal ID and subsystem
    ''' version.
    ''' </summary>
    Private Sub SelectDataEach(result As ZaiTransferLogicData, _
                               dac As ZaiDacInterface, _
                               user As UserContextData, _
                               con As SqlConnection, _
                               trans As SqlTransaction)

        ' Here FindDataSet's result is used without the Nothing check that InsertDataEach makes,
        ' so an id with no data set in the container raises NullReferenceException, which
        ' SelectData then wraps. Merge adds the returned rows into that data set rather than
        ' replacing its contents.
        result.FindDataSet(dac.TypeDataSetId).Merge(dac.SelectInfo(user.JimushoID, user.Komonsaki.NaibuID, con, trans, user.SubSystemVersion))

    End Sub

    ''' <summary>
    ''' 転送処理情報テーブル群の一括登録メソッド
    ''' </summary>
    ''' <param name="user">ユーザーコンテキスト</param>
    ''' <param name="result">転送処理情報テーブル群データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <remarks></remarks>
    Public Sub InsertData(user As UserContextData, _
                          result As ZaiTransferLogicData, _
                          con As SqlConnection, _
                          trans As SqlTransaction)

        '仕訳情報
        '基本情報
        InsertDataEach(result, New ZaiBasicInfoDac(), user, con, trans)
        '勘定科目情報
        InsertDataEach(result, New ZaiKanjoKamokuDac(), user, con, trans)
        '予想
        InsertDataEach(result, New ZaiYosoDac(), user, con, trans)
        '科目残高
        InsertDataEach(result, New ZaiKamokuZandakaDac(), user, con, trans)
        '科目年一括
        InsertDataEach(result, New ZaiKamokuNenIkkatsuDac(), user, con, trans)
        '補助科目
        InsertDataEach(result, New ZaiHojoKamokuDac(), user, con, trans)
        '補助残高
        InsertDataEach(result, New ZaiHojoZandakaDac(), user, con, trans)
        '補助年一括
        InsertDataEach(result, New ZaiHojoNenIkkatsuDac(), user, con, trans)
        '合計科目
        InsertDataEach(result, New ZaiGokeiKamokuDac(), user, con, trans)
        '予算
        InsertDataEach(result, New ZaiYosanDac(), user, con, trans)

        '帳票
        InsertDataEach(result, New ZaiChohyoOrderDac(), user, con, trans)
        ' InsertData has no Try block. An exception from any accessor reaches the caller
        ' unwrapped, and the tables after it in the list are not written. This method neither
        ' commits nor rolls back; that is left to whoever owns the transaction.
        InsertDataEach(result, New ZaiChohyoInyoKamokuDac(), user, con, trans)
        InsertDataEach(result, New ZaiGokeiUchiwakeDac(), user, con, trans)
        InsertDataEach(result, New ZaiPrintYoyakuDac(), user, con, trans)

        '摘要
        InsertDataEach(result, New ZaiTekiyoRensoDac(), user, con, trans)
        InsertDataEach(result, New ZaiTekiyoKeyDac(), user, con, trans)
        InsertDataEach(result, New ZaiTekiyoKeyMeisaiDac(), user, con, trans)
        InsertDataEach(result, New ZaiTekiyoCodeDac(), user, con, trans)

        ' The department-level tables are written in the same position they are read in
        ' SelectData.
        InsertDataEach(result, New ZaiBumonNinzuMensekiDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonKamokuZandakaDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonHaifuHasseiDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonKamokuNenIkkatsuDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonHojoKamokuZandakaDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonHojoNenIkkatsuDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonYosanDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonHaifuShukeiDac(), user, con, trans)
        InsertDataEach(result, New ZaiHaifuKijunDac(), user, con, trans)
        InsertDataEach(result, New ZaiBumonHaifuritsuDac(), user, con, trans)
        InsertDataEach(result, New ZaiHaifuritsuSanshutsuKamokuDac(), user, con, trans)

        '仕訳情報の続き
        InsertDataEach(result, New ZaiInputSetteiDac(), user, con, trans)
        InsertDataEach(result, New ZaiShiwakeKakuteiTsukiDac(), user, con, trans)
        InsertDataEach(result, New ZaiMotoChoSearchPatternDac(), user, con, trans)
        InsertDataEach(result, New ZaiNikkiChoRenzokuSearchPatternDac(), user, con, trans)
        InsertDataEach(result, New ZaiShiwakeErrCheckDac(), user, con, trans)
        InsertDataEach(result, New ZaiOutputStyleDac(), user, con, trans)
        InsertDataEach(result, New ZaiShiwakeJishoDac(), user, con, trans)
        InsertDataEach(result, New ZaiShiwakeJishoMeisaiDac(), user, con, trans)
        InsertDataEach(result, New ZaiKazeiKbnDac(), user, con, trans)
        InsertDataEach(result, New ZaiKakuninMarkDac(), user, con, trans)
        InsertDataEach(result, New ZaiZenshaNinzuDac(), user, con, trans)
        InsertDataEach(result, New ZaiOutputMarginDac(), user, con, trans)
        InsertDataEach(result, New ZaiReportCategoryDac(), user, con, trans)
        InsertDataEach(result, New ZaiKoteihiHiritsuDac(), user, con, trans)
        InsertDataEach(result, New ZaiShikinGuriDac(), user, con, trans)

        '決算書関連
        InsertDataEach(result, New ZaiKessanshoDac(), user, con, trans)
        InsertDataEach(result, New ZaiKessanshoKabunushiDac(), user, con, trans)
        InsertDataEach(result, New ZaiKessanshoRiekikinShobunDac(), user, con, trans)
        InsertDataEach(result, New ZaiKessanshoRiekikinShobunNameDac(), user, con, trans)
        InsertDataEach(result, New ZaiKessanshoChukiDaiDac(), user, con, trans)
        InsertDataEach(result, New ZaiKessanshoChukiShoDac(), user, con, trans)
        InsertDataEach(result, New ZaiKessanshoYakuinKansayakuDac(), user, con, trans)
        InsertDataEach(result, New ZaiHonshitenGappeiKomonsakiDac(), user, con, trans)
        InsertDataEach(result, New ZaiZenkiZenzenkiShohizeigakuDac(), user, con, trans)
        InsertDataEach(result, New ZaiWarningSetteiDac(), user, con, trans)

        'キャッシュフロー用
        InsertDataEach(result, New ZaiCFKanjoKamokuDac(), user, con, trans)
        InsertDataEach(result, New ZaiCFHojoKamokuDac(), user, con, trans)
        InsertDataEach(result, New ZaiCFChoseiKamokuDac(), user, con, trans)
        InsertDataEach(result, New ZaiCFChoseiKamokuInyoSetteiDac(), user, con, trans)
        InsertDataEach(result, New ZaiCFZaimuZandakaDac(), user, con, trans)
        InsertDataEach(result, New ZaiCFKamokuDac(), user, con, trans)
        InsertDataEach(result, New ZaiCFKamokuInyoSetteiDac(), user, con, trans)
        InsertDataEach(result, New ZaiCFZandakaDac(), user, con, trans)

        '日計表目 情報を追加
        InsertDataEach(result, New ZaiNikkeiHyoKamokuInfoDac(), user, con, trans)
        InsertDataEach(result, New ZaiShzErrCheckTsukibetsuJokyoDac(), user, con, trans)
        InsertDataEach(result, New ZaiVerifyItemCheckSetteiDac(), user, con, trans)

        '付加価値割
        InsertDataEach(result, New ZaiFukaInfoShiyoDac(), user, con, trans)
        InsertDataEach(result, New ZaiFukaInfoKamokuSetteiDac(), user, con, trans)

        '拡張勘定科目,拡張補助科目
        InsertDataEach(result, New ZaiKakuchoKanjoKusDac(), user, con, trans)
        InsertDataEach(result, New ZaiKakuchoHojoKusDac(), user, con, trans)

        InsertDataEach(result, New ZaiShohinUriageKamokuDac(), user, con, trans)

        'プロジェクト
        InsertDataEach(result, New ZaiProjectInfoDac(), user, con, trans)
        InsertDataEach(result, New ZaiProjectKamokuZandakaDac(), user, con, trans)
        InsertDataEach(result, New ZaiProjectHaifuHasseiDac(), user, con, trans)
        InsertDataEach(result, New ZaiProjectHaifuRitsuDac(), user, con, trans)
        InsertDataEach(result, New ZaiProjectYosanDac(), user, con, trans)
        InsertDataEach(result, New ZaiProjectChohyoNameDac(), user, con, trans)
        '経費内訳書
        InsertDataEach(result, New ZaiProjectGenkaKamokuDac(), user, con, trans)

        '残高ポップアップ
        InsertDataEach(result, New ZaiZandakaPopupDac(), user, con, trans)

        InsertDataEach(result, New ZaiZeiritsuCustomInfoDac(), user, con, trans)

        'Fintech
        InsertDataEach(result, New FW.DataAccess.ZaiFintechInfoDac(), user, con, trans)
        InsertDataEach(result, New FW.DataAccess.ZaiFintechMappingReceiptDac(), user, con, trans)
        InsertDataEach(result, New FW.DataAccess.ZaiFintechMappingAccountDac(), user, con, trans)
        InsertDataEach(result, New FW.DataAccess.ZaiFintechMappingBankDac(), user, con, trans)
        InsertDataEach(result, New FW.DataAccess.ZaiFintechBankFileMappingAccountDac(), user, con, trans)
        InsertDataEach(result, New FW.DataAccess.ZaiFintechMappingBankFileDac(), user, con, trans)
        '色表示設定
        InsertDataEach(result, New ZaiColorDisplaySettingDac(), user, con, trans)
        'E-TAX用紙連携
        InsertDataEach(result, New ZaiEtaxKanjoKamokuMappingDac(), user, con, trans)

        '取引先利用ステータス
        InsertDataEach(result, New ZaiTorihikisakiUseStatusInfoDac(), user, con, trans)
        InsertDataEach(result, New ZaiSharedImportSelectInfoDac(), user, con, trans)
        InsertDataEach(result, New ZaiSharedImportMappingDac(), user, con, trans)

        ' This changes the caller's container: the TimeStampDate column is removed from the
        ' history master table so the insert below never receives it. DataColumnCollection.Remove
        ' throws ArgumentException when the column is absent, so a second InsertData call with the
        ' same container fails here. SelectData has no step for this table, so its rows come from
        ' however the caller filled the container.
        CType(result.ZaiHistoryMaster.M_ZaiHistoryMaster, DataTable).Columns.Remove("TimeStampDate")
        ' The history master is written last, after every other table in the list.
        InsertDataEach(result, New ZaiHistoryMasterDac(), user, con, trans)
    End Sub

    ''' <summary>
    ''' Writes one table. It looks up the data set for the accessor's id and hands it to InsertInfo
    ''' together with the subsystem version and the acting user's ID.
    ''' </summary>
    Private Sub InsertDataEach(result As ZaiTransferLogicData, _
                               dac As ZaiDacInterface, _
                               user As UserContextData, _
                               con As SqlConnection, _
                               trans As SqlTransaction)

        Dim data As DataSet = result.FindDataSet(dac.TypeDataSetId)
        ' A container with no data set for this id is skipped without error, so a container that
        ' carries only some of the tables can still be written.
        If data IsNot Nothing Then
            ' From here InsertInfo receives no office or client ID, only the rows, the version and
            ' the user ID.
            dac.InsertInfo(data, con, trans, user.SubSystemVersion, user.User.UserID)
        End If

    End Sub

    ''' <summary>
    ''' データ削除するメソッド
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="bumonNaibuID">部門内部ID（カンマ区切り）</param>
    ''' <param name="con">コネクション（省略可）</param>
    ''' <param name="trans">トランザクション（省略可）</param>
    ''' <returns>影響を受けた行数</returns>
    ''' <remarks></remarks>
    Public Function DeleteProject(jimushoID As String, _
                                  naibuID As Integer, _
                                  bumonNaibuID As String, _
                                  Optional ByVal con As SqlConnection = Nothing, _
                                  Optional ByVal trans As SqlTransaction = Nothing, _
                                  Optional ByVal dataVersion As Integer = 0 _
                                  ) As Integer

        ' An empty string still splits into one empty element, so the IN lists below are never
        ' empty and the batch runs with a single blank value. A Nothing argument raises
        ' NullReferenceException here.
        Dim bumonIDs As String() = bumonNaibuID.Split(","c)
        ' Builds one named placeholder per id. For three ids the list becomes "@bumonNaibuID0,
        ' @bumonNaibuID1, @bumonNaibuID2".
        Dim inParams As New List(Of String)()
        ' Runs once per split element, including blank ones from doubled or trailing commas. For
        ' example, "1,,2" yields three placeholders, and the middle value is empty.
        For i As Integer = 0 To bumonIDs.Length - 1
            inParams.Add("@bumonNaibuID" & i.ToString())
        Next
        ' This single placeholder list is pasted into every WHERE clause below, so each value is
        ' bound once and used by all fourteen statements.
        Dim inList As String = String.Join(", ", inParams)

        ' One batch holds five DELETEs on the M_ZaiProject tables and then nine UPDATEs. The
        ' UPDATEs set to NULL every department column that points at one of the given ids, whether
        ' a single reference or a From/To bound. They cover M_ZaiShiwakeJishoMeisai,
        ' M_ZaiMotoChoSearchPattern, M_ZaiNikkiChoRenzokuSearchPattern and M_ZaiShiwakeErrCheck.
        ' Each statement is limited to the given office and client. The statements are separated
        ' only by spaces, which SQL Server accepts within one batch.
        Dim sql As String = "DELETE FROM M_ZaiProjectInfo " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID IN (" + inList + ") " _
            & "DELETE FROM M_ZaiProjectKamokuZandaka " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID IN (" + inList + ") " _
            & "DELETE FROM M_ZaiProjectHaifuHassei " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID IN (" + inList + ") " _
            & "DELETE FROM M_ZaiProjectHaifuRitsu " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID IN (" + inList + ") " _
            & "DELETE FROM M_ZaiProjectYosan " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID IN (" + inList + ") " _
            & "UPDATE M_ZaiShiwakeJishoMeisai " _
            & "SET KariBumonNaibuID = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND KariBumonNaibuID IN (" + inList + ") " _
            & "UPDATE M_ZaiShiwakeJishoMeisai " _
            & "SET KashiBumonNaibuID = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND KashiBumonNaibuID IN (" + inList + ") " _
            & "UPDATE M_ZaiMotoChoSearchPattern " _
            & "SET BumonNaibuID = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuID IN (" + inList + ") " _
            & "UPDATE M_ZaiMotoChoSearchPattern " _
            & "SET SearchBumonNaibuIDFrom = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND SearchBumonNaibuIDFrom IN (" + inList + ") " _
            & "UPDATE M_ZaiMotoChoSearchPattern " _
            & "SET SearchBumonNaibuIDTo = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND SearchBumonNaibuIDTo IN (" + inList + ") " _
            & "UPDATE M_ZaiNikkiChoRenzokuSearchPattern " _
            & "SET BumonNaibuIDFrom = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuIDFrom IN (" + inList + ") " _
            & "UPDATE M_ZaiNikkiChoRenzokuSearchPattern " _
            & "SET BumonNaibuIDTo = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuIDTo IN (" + inList + ") " _
            & "UPDATE M_ZaiShiwakeErrCheck " _
            & "SET BumonNaibuIDFrom = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuIDFrom IN (" + inList + ") " _
            & "UPDATE M_ZaiShiwakeErrCheck " _
            & "SET BumonNaibuIDTo = NULL " _
            & "WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND BumonNaibuIDTo IN (" + inList + ")"

        ' The office and client are bound first. The department values follow in the same index
        ' order as the placeholders, so bumonIDs(i) always pairs with "@bumonNaibuID" & i.
        Dim prms As New DacBase.ParameterCollection()
        prms.Add("@jimushoID", jimushoID)
        prms.Add("@naibuID", naibuID)
        For i As Integer = 0 To bumonIDs.Length - 1
            ' Each id is trimmed of spaces and then of single quotes, so the input "12, '34'"
            ' binds the strings "12" and "34". The values stay strings, and any conversion to the
            ' column type is left to SQL Server.
            prms.Add(inParams(i), bumonIDs(i).Trim().Trim("'"c))
        Next

        ' With no connection, the overload without one is used; otherwise the batch runs on the
        ' caller's connection and transaction. The count returned is whatever ExecDelete reports
        ' for the whole batch.
        If con Is Nothing Then
            Return ExecDelete(sql, prms, dataVersion)
        Else
            Return ExecDelete(con, trans, sql, prms, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' プロジェクト別合計残高情報と予算情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="gokeiKamokuKbn">合計科目区分</param>
    ''' <param name="kessanShiwake">決算仕訳</param>
    ''' <param name="haifuFlg">配賦レコード取得有無</param>
    ''' <param name="kansetsuhiMeisaiFlg">間接費明細残高取得有無</param>
    ''' <param name="fromBumonCode">残高を取得する開始部門コード</param>
    ''' <param name="toBumonCode">残高を取得する終了部門コード</param>
    ''' <returns>プロジェクト別合計残高・予算データ</returns>
    ''' <remarks></remarks>
    Public Function SelectProjectGokeiZandakaData(ByVal userContext As UserContextData,
                                                  ByVal kiKbn As String,
                                                  ByVal gokeiKamokuKbn As Boolean,
                                                  ByVal kessanShiwake As Boolean,
                                                  ByVal haifuFlg As Boolean,
                                                  ByVal kansetsuhiMeisaiFlg As Boolean,
                                                  ByVal fromBumonCode As String,
                                                  ByVal toBumonCode As String,
                                                  ByVal Optional con As SqlConnection = Nothing,
                                                  ByVal Optional trans As SqlTransaction = Nothing,
                                                  ByVal Optional dataVersion As Integer = 0) As CZaiTransferPjGokeiZandakaData

        '-----------------------------------------------------------------
        ' SQL文の作成
        '-----------------------------------------------------------------
        Dim sqlBuilder As New StringBuilder()
        ' The select list has 100 columns. It starts with 17 identifying and classifying columns,
        ' then KishuZandaka and HaifuKishuZandaka. Next come KarikataHasseiGaku,
        ' KashikataHasseiGaku, HasseiGaku, Zandaka, HaifuHasseiGaku and HaifuRuikeiGaku for each
        ' suffix 1 to 13, which makes 78 columns. It ends with RowVersion, LastUpdateUserID and
        ' LastUpdateTime. The rows are loaded into the typed table made by
        ' CreateProjectGokeiZandakaDataSet, so check any change here against that table's columns.
        sqlBuilder.Append("SELECT ")
        sqlBuilder.Append("    JimushoID, ")
        sqlBuilder.Append("    NaibuID, ")
        sqlBuilder.Append("    BumonNaibuID, ")
        sqlBuilder.Append("    BumonCode, ")
        sqlBuilder.Append("    BumonName, ")
        sqlBuilder.Append("    KamokuKbn, ")
        sqlBuilder.Append("    GokeiNaibuID, ")
        sqlBuilder.Append("    GokeiCode, ")
        sqlBuilder.Append("    GokeiCodeChar, ")
        sqlBuilder.Append("    GokeiHyojiName, ")
        sqlBuilder.Append("    YosoKbn, ")
        sqlBuilder.Append("    KariKashiKbn, ")
        sqlBuilder.Append("    HyoKbn, ")
        sqlBuilder.Append("    LevelKbn, ")
        sqlBuilder.Append("    SeifuKbn, ")
        sqlBuilder.Append("    ShukeisakiNaibuID, ")
        sqlBuilder.Append("    KiKbn, ")
        sqlBuilder.Append("    KishuZandaka, ")
        sqlBuilder.Append("    HaifuKishuZandaka, ")
        sqlBuilder.Append("    KarikataHasseiGaku1, ")
        sqlBuilder.Append("    KashikataHasseiGaku1, ")
        sqlBuilder.Append("    HasseiGaku1, ")
        sqlBuilder.Append("    Zandaka1, ")
        sqlBuilder.Append("    HaifuHasseiGaku1, ")
        sqlBuilder.Append("    HaifuRuikeiGaku1, ")
        sqlBuilder.Append("    KarikataHasseiGaku2, ")
        sqlBuilder.Append("    KashikataHasseiGaku2, ")
        sqlBuilder.Append("    HasseiGaku2, ")
        sqlBuilder.Append("    Zandaka2, ")
        sqlBuilder.Append("    HaifuHasseiGaku2, ")
        sqlBuilder.Append("    HaifuRuikeiGaku2, ")
        sqlBuilder.Append("    KarikataHasseiGaku3, ")
        sqlBuilder.Append("    KashikataHasseiGaku3, ")
        sqlBuilder.Append("    HasseiGaku3, ")
        sqlBuilder.Append("    Zandaka3, ")
        sqlBuilder.Append("    HaifuHasseiGaku3, ")
        sqlBuilder.Append("    HaifuRuikeiGaku3, ")
        sqlBuilder.Append("    KarikataHasseiGaku4, ")
        sqlBuilder.Append("    KashikataHasseiGaku4, ")
        sqlBuilder.Append("    HasseiGaku4, ")
        sqlBuilder.Append("    Zandaka4, ")
        sqlBuilder.Append("    HaifuHasseiGaku4, ")
        sqlBuilder.Append("    HaifuRuikeiGaku4, ")
        sqlBuilder.Append("    KarikataHasseiGaku5, ")
        sqlBuilder.Append("    KashikataHasseiGaku5, ")
        sqlBuilder.Append("    HasseiGaku5, ")
        sqlBuilder.Append("    Zandaka5, ")
        sqlBuilder.Append("    HaifuHasseiGaku5, ")
        sqlBuilder.Append("    HaifuRuikeiGaku5, ")
        sqlBuilder.Append("    KarikataHasseiGaku6, ")
        sqlBuilder.Append("    KashikataHasseiGaku6, ")
        sqlBuilder.Append("    HasseiGaku6, ")
        sqlBuilder.Append("    Zandaka6, ")
        sqlBuilder.Append("    HaifuHasseiGaku6, ")
        sqlBuilder.Append("    HaifuRuikeiGaku6, ")
        sqlBuilder.Append("    KarikataHasseiGaku7, ")
        sqlBuilder.Append("    KashikataHasseiGaku7, ")
        sqlBuilder.Append("    HasseiGaku7, ")
        sqlBuilder.Append("    Zandaka7, ")
        sqlBuilder.Append("    HaifuHasseiGaku7, ")
        sqlBuilder.Append("    HaifuRuikeiGaku7, ")
        sqlBuilder.Append("    KarikataHasseiGaku8, ")
        sqlBuilder.Append("    KashikataHasseiGaku8, ")
        sqlBuilder.Append("    HasseiGaku8, ")
        sqlBuilder.Append("    Zandaka8, ")
        sqlBuilder.Append("    HaifuHasseiGaku8, ")
        sqlBuilder.Append("    HaifuRuikeiGaku8, ")
        sqlBuilder.Append("    KarikataHasseiGaku9, ")
        sqlBuilder.Append("    KashikataHasseiGaku9, ")
        sqlBuilder.Append("    HasseiGaku9, ")
        sqlBuilder.Append("    Zandaka9, ")
        sqlBuilder.Append("    HaifuHasseiGaku9, ")
        sqlBuilder.Append("    HaifuRuikeiGaku9, ")
        sqlBuilder.Append("    KarikataHasseiGaku10, ")
        sqlBuilder.Append("    KashikataHasseiGaku10, ")
        sqlBuilder.Append("    HasseiGaku10, ")
        sqlBuilder.Append("    Zandaka10, ")
        sqlBuilder.Append("    HaifuHasseiGaku10, ")
        sqlBuilder.Append("    HaifuRuikeiGaku10, ")
        sqlBuilder.Append("    KarikataHasseiGaku11, ")
        sqlBuilder.Append("    KashikataHasseiGaku11, ")
        sqlBuilder.Append("    HasseiGaku11, ")
        sqlBuilder.Append("    Zandaka11, ")
        sqlBuilder.Append("    HaifuHasseiGaku11, ")
        sqlBuilder.Append("    HaifuRuikeiGaku11, ")
        sqlBuilder.Append("    KarikataHasseiGaku12, ")
        sqlBuilder.Append("    KashikataHasseiGaku12, ")
        sqlBuilder.Append("    HasseiGaku12, ")
        sqlBuilder.Append("    Zandaka12, ")
        sqlBuilder.Append("    HaifuHasseiGaku12, ")
        sqlBuilder.Append("    HaifuRuikeiGaku12, ")
        sqlBuilder.Append("    KarikataHasseiGaku13, ")
        sqlBuilder.Append("    KashikataHasseiGaku13, ")
        sqlBuilder.Append("    HasseiGaku13, ")
        sqlBuilder.Append("    Zandaka13, ")
        sqlBuilder.Append("    HaifuHasseiGaku13, ")
        sqlBuilder.Append("    HaifuRuikeiGaku13, ")
        sqlBuilder.Append("    RowVersion, ")
        sqlBuilder.Append("    LastUpdateUserID, ")
        sqlBuilder.Append("    LastUpdateTime ")
        sqlBuilder.Append("FROM ")
        ' The query adds no WHERE clause, so all selection driven by the nine arguments happens
        ' inside UF_ZaiPjGetGokeiZandakaInfo. The arguments are bound by name below.
        sqlBuilder.Append("    dbo.UF_ZaiPjGetGokeiZandakaInfo(@JimushoID, ")
        sqlBuilder.Append("                                @NaibuID, ")
        sqlBuilder.Append("                                @KiKbn, ")
        sqlBuilder.Append("                                @GokeiKamokuKbn, ")
        sqlBuilder.Append("                                @KessanShiwake, ")
        sqlBuilder.Append("                                @HaifuFlg, ")
        sqlBuilder.Append("                                @KansetsuhiMeisaiFlg, ")
        sqlBuilder.Append("                                @FromBumonCode, ")
        sqlBuilder.Append("                                @ToBumonCode) ")
        ' Rows come back grouped by BumonCode and, within a department, ordered by GokeiCodeChar
        ' as a string.
        sqlBuilder.Append("ORDER BY ")
        sqlBuilder.Append("    BumonCode, GokeiCodeChar ")

        '-----------------------------------------------------------------
        ' パラメーターの設定
        '-----------------------------------------------------------------
        Dim prms As New DacBase.ParameterCollection()
        ' The office and client IDs are taken from the context rather than from arguments. The
        ' remaining seven values are bound exactly as given, with no check here on the department
        ' code range.
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        prms.Add("@KiKbn", kiKbn)
        prms.Add("@GokeiKamokuKbn", gokeiKamokuKbn)
        prms.Add("@KessanShiwake", kessanShiwake)
        prms.Add("@HaifuFlg", haifuFlg)
        prms.Add("@KansetsuhiMeisaiFlg", kansetsuhiMeisaiFlg)
        prms.Add("@FromBumonCode", fromBumonCode)
        prms.Add("@ToBumonCode", toBumonCode)

        '-----------------------------------------------------------------
        ' SQLの発行
        '-----------------------------------------------------------------
        If con Is Nothing Then
            ' CreateProjectGokeiZandakaDataSet is handed to ExecSelect as the factory for the data
            ' set that receives the rows.
            Return ExecSelect(sqlBuilder.ToString(), prms, AddressOf CreateProjectGokeiZandakaDataSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sqlBuilder.ToString(), prms, AddressOf CreateProjectGokeiZandakaDataSet, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' プロジェクト別合計残高情報と予算情報のDataSetを作成する
    ''' </summary>
    ''' <returns>プロジェクト別合計残高・予算データ</returns>
    ''' <remarks></remarks>
    Private Function CreateProjectGokeiZandakaDataSet() As DataSet

        ' A new typed container is created for each query, so results of separate calls never
        ' share a table.
        Dim data As New CZaiTransferPjGokeiZandakaData()
        ' CaseSensitive makes string comparisons in this table's Select, filter expressions and
        ' sorting distinguish upper and lower case.
        data.C_ZaiTransferPjGokeiZandaka.CaseSensitive = True

        Return data

    End Function

    ''' <summary>
    ''' 期首消費税従事者売上、給与、支払を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン(省略可)</param>
    ''' <returns>期首消費税従事者売上、給与、支払</returns>
    ''' <remarks>期首消費税従事者売上、給与、支払を取得します。</remarks>
    Public Function GetKamikiKazeiUriageKyuyoShiharai(
                    ByVal userContext As UserContextData,
                    Optional con As SqlConnection = Nothing,
                    Optional trans As SqlTransaction = Nothing,
                    Optional dataVersion As Integer = 0) As DataSet

        ' These are the inputs for UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei: the context's
        ' office and client, a processing flag and the acting user's ID.
        Dim prms As New DacBase.ParameterCollection()
        prms.Add("@JimushoID", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' ShoriKbn is always the string "2" from this method; callers have no way to pass another
        ' value.
        prms.Add("@ShoriKbn", "2")
        prms.Add("@UserID", userContext.User.UserID)

        If con Is Nothing Then
            ' The procedure's output is loaded into the one-table data set built by
            ' GetKentoTokuteiKikanData.
            Return ExecSelect(CommandType.StoredProcedure, "UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei", prms, AddressOf GetKentoTokuteiKikanData, dataVersion)
        Else
            Return ExecSelect(con, trans, CommandType.StoredProcedure, "UP_ZaiShKamikiKazeiUriageKyuyoShiharaiShukei", prms, AddressOf GetKentoTokuteiKikanData, dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 返却DataSet
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKentoTokuteiKikanData() As DataSet

        Dim resultDs As New DataSet()
        ' Only one table, C_ZaiShohizeiKentoTokuteiKikan, is created, and no columns are defined
        ' for it here.
        resultDs.Tables.Add("C_ZaiShohizeiKentoTokuteiKikan")
        ' Case sensitivity is set for the whole data set through DataSetUtil, rather than on a
        ' single table as in CreateProjectGokeiZandakaDataSet.
        DataSetUtil.SetCaseSensitive(resultDs, True)

        Return resultDs

    End Function

    ''' <summary>
    ''' 諸表示のない年一括データを存在する最後の月から適用月までの月数を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="con">コネクション(省略可)</param>
    '''  <param name="trans">トランザクション(省略可)</param>
    ''' <returns>月数</returns>
    ''' <remarks></remarks>
    Public Function GetUseBeforeTermNewTaxMinusMonth(
                    ByVal userContext As UserContextData,
                    ByVal newUserContext As UserContextData,
                    ByVal useBeforeTermNewTax As Integer,
                    Optional con As SqlConnection = Nothing,
                    Optional trans As SqlTransaction = Nothing,
                    Optional ByVal DataVersion As Integer = 0) As Integer

        '-----------------------------------------------------------------
        ' SQL文の作成
        '-----------------------------------------------------------------
        Dim sql As New StringBuilder()
        ' The outer CASE replaces a negative month count with @UseBeforeTermNewTax itself, so a
        ' negative result comes back only if that argument is negative.
        sql.Append("select case when t.minusTsuki < 0 then @UseBeforeTermNewTax else t.minusTsuki end from (")
        ' Take @UseBeforeTermNewTax = 6 as an example. If the earliest qualifying rate starts 4
        ' months after @NextFromJigyoNendo, moving it back 6 months lands 2 months before, and
        ' DATEDIFF gives 2. If it starts 9 months after, the moved date is 3 months after,
        ' DATEDIFF gives -3, and the CASE returns 6. With no qualifying rate, MIN is NULL and
        ' ISNULL returns 6.
        sql.Append("  select isnull(datediff(month, dateadd(month, -@UseBeforeTermNewTax, min(t1.ZeiritsuTekiyoKikanFrom)), @NextFromJigyoNendo), @UseBeforeTermNewTax) as minusTsuki ")
        sql.Append("  from M_ZaiZeiritsu as t1 ")
        sql.Append("  where ")
        ' A rate qualifies only when it belongs to the context's office and its validity starts
        ' after @ToJigyoNendo. The client internal ID plays no part in this query.
        sql.Append("    t1.JimushoID = @JimushoID and t1.ZeiritsuTekiyoKikanFrom > @ToJigyoNendo and ")
        ' A rate is also excluded when any rate of the same ZeiritsuKbn in that office has a
        ' validity period covering @ToJigyoNendo. Only rate kinds absent on that date count toward
        ' the minimum.
        sql.Append("      not exists(")
        sql.Append("        select * from M_ZaiZeiritsu as t2 ")
        sql.Append("        where ")
        sql.Append("           t2.JimushoID = t1.JimushoID and ")
        sql.Append("           @ToJigyoNendo between t2.ZeiritsuTekiyoKikanFrom and t2.ZeiritsuTekiyoKikanTo and ")
        sql.Append("           t2.ZeiritsuKbn = t1.zeiritsuKbn)) as t;")

        Dim prms As New DacBase.ParameterCollection()
        prms.Add("@JimushoiD", userContext.JimushoID)
        ' @ToJigyoNendo comes from the source context and @NextFromJigyoNendo from the new
        ' context, so the two contexts supply different bounds.
        prms.Add("@ToJigyoNendo", userContext.Komonsaki.ToJigyoNendo)
        prms.Add("@NextFromJigyoNendo", newUserContext.Komonsaki.FromJigyoNendo)
        prms.Add("@UseBeforeTermNewTax", useBeforeTermNewTax)

        '-----------------------------------------------------------------
        ' SQLの発行
        '-----------------------------------------------------------------
        If con Is Nothing Then
            ' The aggregate without GROUP BY always yields exactly one row, and ISNULL and the
            ' CASE keep it non-NULL, so the DirectCast always has a value to unbox. That value
            ' must still come back as a boxed Integer.
            Return DirectCast(ExecScalar(CommandType.Text, sql.ToString(), prms, DataVersion), Integer)
        Else
            Return DirectCast(ExecScalar(con, trans, CommandType.Text, sql.ToString(), prms, DataVersion), Integer)
        End If

    End Function

    ''' <summary>
    ''' MAXの伝票日付
    ''' </summary>
    ''' <param name="userContext">ユーザーID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン(省略可)</param>
    ''' <returns>MAXの伝票日付</returns>
    ''' <remarks>MAXの伝票日付を取得します。</remarks>
    Public Function GetMaxDenpyoDate(
                    ByVal userContext As UserContextData,
                    Optional con As SqlConnection = Nothing,
                    Optional trans As SqlTransaction = Nothing,
                    Optional ByVal DataVersion As Integer = 0) As Object

        '-----------------------------------------------------------------
        ' SQL文の作成
        '-----------------------------------------------------------------
        Dim sql As String = "SELECT MAX(DenpyoDate) FROM M_ZaiShiwakeDenpyo WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND DeleteKbn=0;"

        ' MAX considers only slips with DeleteKbn = 0 for the context's office and client.
        Dim prms As New DacBase.ParameterCollection()
        prms.Add("@JimushoiD", userContext.JimushoID)
        prms.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        '-----------------------------------------------------------------
        ' SQLの発行
        '-----------------------------------------------------------------
        If con Is Nothing Then
            ' SQL MAX yields NULL when no slip matches. The result is returned as Object without
            ' conversion, so callers receive whatever ExecScalar makes of that null.
            Return ExecScalar(CommandType.Text, sql, prms, DataVersion)
        Else
            Return ExecScalar(con, trans, CommandType.Text, sql, prms, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 既存の電帳法データを新しい決算に対して転送します。
    ''' </summary>
    ''' <param name="oldContext">転送元ユーザーコンテキスト</param>
    ''' <param name="newContext">転送先ユーザーコンテキスト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理行数</returns>
    ''' <remarks></remarks>
    Public Function DBTransferData(
                    ByVal oldContext As UserContextData,
                    ByVal newContext As UserContextData,
                    Optional con As SqlConnection = Nothing,
                    Optional trans As SqlTransaction = Nothing,
                    Optional ByVal DataVersion As Integer = 0) As Integer

        Dim sqlText As String
        ' Declared outside the Try so the Finally block can close it.
        Dim sr As StreamReader = Nothing
        ' The script is read from the embedded resource "TransferData.sql", scoped by the runtime
        ' type's namespace, as Shift-JIS. GetManifestResourceStream returns Nothing when the
        ' resource is missing, and the StreamReader constructor then throws.
        Try
            'SQL文の読み込み
            sr = New StreamReader(Me.GetType().Assembly.GetManifestResourceStream(Me.GetType(), "TransferData.sql"), System.Text.Encoding.GetEncoding("Shift-Jis"))
            ' The whole script becomes one command text, so it may hold several statements that
            ' share the parameters bound below.
            sqlText = sr.ReadToEnd()
        Finally
            ' Closing in Finally releases the resource stream even when reading fails. The Nothing
            ' check covers a failure before sr was assigned.
            If sr IsNot Nothing Then
                sr.Close()
            End If
        End Try

        '-----------------------------------------------------------------
        ' パラメーターの設定
        '-----------------------------------------------------------------
        Dim prms As New DacBase.ParameterCollection()
        ' The office, source client, fiscal-year bounds and user all come from the old context.
        ' Only @NewNaibuID comes from the new context, and no office ID is taken from it.
        prms.Add("@JimushoID", oldContext.JimushoID)
        prms.Add("@NaibuID", oldContext.Komonsaki.NaibuID)
        prms.Add("@NewNaibuID", newContext.Komonsaki.NaibuID)
        prms.Add("@FromJigyoNendo", oldContext.Komonsaki.FromJigyoNendo)
        prms.Add("@ToJigyoNendo", oldContext.Komonsaki.ToJigyoNendo)
        prms.Add("@UserID", oldContext.User.UserID)
        ' The two action codes are fixed strings passed to the script unchanged on every call.
        prms.Add("@ActionKbn1", "20")
        prms.Add("@ActionKbn2", "21")

        'SQLの発行
        If con Is Nothing Then
            ' The count returned is whatever ExecUpdate reports for the whole script.
            Return MyBase.ExecUpdate(sqlText, prms, DataVersion)
        Else
            Return MyBase.ExecUpdate(con, trans, sqlText, prms, DataVersion)
        End If

    End Function

End Class
