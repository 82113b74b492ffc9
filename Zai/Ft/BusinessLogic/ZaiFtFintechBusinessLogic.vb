' Loads and saves the fintech import and mapping settings for the current office and client. Every
' read and every write is keyed by the user context's JimushoID and Komonsaki.NaibuID. Each Get
' method creates data-access objects, runs their select calls one after another without a
' transaction, and puts the results into one container for a screen. Each write method runs its
' steps on a single connection and transaction, so they commit together or roll back together.
' Mapping writes delete the client's stored rows first and then insert the given set, so the rows
' passed in become the whole stored set.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' Keeps no state between calls, so one instance can serve any user context; each method creates
''' its own data-access objects and connections.
''' </summary>
Public Class ZaiFtFintechBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Gathers basic info, the fintech master and the account mapping for the current client into
    ''' one result. The three selects are separate calls, so a write made between them can show up
    ''' in some tables and not others.
    ''' </summary>
    Public Function GetFinancialSelectData(ByVal userContext As UserContextData) As ZaiFtFinancialSelectData
        Dim data As New ZaiFtFinancialSelectData
        Dim dac As New ZaiBasicInfoDac
        data.BasicInfoData = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Dim dacFintech As New ZaiFintechInfoDac
        data.FintechInfoData = dacFintech.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Dim dacmap As New ZaiFintechMappingAccountDac
        data.FintechMappingAccountData = dacmap.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Return data
    End Function

    ''' <summary>
    ''' 領収書取込画面向けデータ取得.
    ''' </summary>
    ''' <param name="usercontext">ユーザ情報.</param>
    ''' <returns>ZaiFtReceiptImportData 取得データ.</returns>
    Public Function GetReceiptImportData(ByVal usercontext As UserContextData) As ZaiFtReceiptImportData

        ' Collects every table the receipt import needs: the fintech master, the shared mappings
        ' for the receipt service type, the conversion and reverse-conversion tables, and the
        ' journal-slip extension data.
        Dim retData As New ZaiFtReceiptImportData

        '領収書フィンテックマスタ取得
        Dim dacFintechInfo As New ZaiFintechInfoDac
        retData.FintechInfoData = dacFintechInfo.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '領収書マッピングテーブル取得.
        Dim dacSharedImportMapping As New ZaiSharedImportMappingDac
        ' Reads only rows of the PassBookReceipt service type. SetReceiptImportData deletes and
        ' re-inserts the same service type, so what this reads is what that method replaces.
        retData.FintechMappingReceiptData = dacSharedImportMapping.SelectServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID,
                                                                          ZaiFwConst.SharedImport.ServiceType.PassBookReceipt.Value)

        '反管精査コンバートテーブル取得.
        Dim dacFintechHankan As New ZaiFintechHankanSeizoConvertDac
        retData.FintechHankanSeizoConvertData = dacFintechHankan.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '領収書預相コンバートテーブル取得
        Dim dacFintechYoso As New ZaiFintechYosoConvertReceiptDac
        retData.FintechYosoConvertReceiptData = dacFintechYoso.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '領収書用預相逆変換(領収書)テーブル取得.
        Dim dacFintechYosoReverse As New ZaiFintechYosoReverseConvertReceiptDac
        retData.FintechYosoReverseConvertReceiptData = dacFintechYosoReverse.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '仕訳伝票拡張テーブル取得
        Dim dacshiwakeDenpyoExtension As New ZaiShiwakeDenpyoExtensionDac
        retData.ShiwakeDenpyoExtensionData = dacshiwakeDenpyoExtension.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        Return retData

    End Function

    ''' <summary>
    ''' 領収書取込データ登録（トランザクション管理　領収書フィンテックマスタ・領収書マッピングテーブル）
    ''' </summary>
    ''' <param name="usercontext">ユーザ情報.</param>
    ''' <param name="data">登録データ.</param>
    ''' <param name="isMappingWrite">領収書マッピングの書込み有無.</param>
    ''' <remarks></remarks>
    Public Sub SetReceiptImportData(ByVal usercontext As UserContextData, ByVal data As ZaiFtReceiptImportData, ByVal isMappingWrite As Boolean)
        ' Writes receipt import data on one connection that it opens and closes itself. ret adds
        ' up the values the data-access calls return, and the method does not return it.
        Dim con As SqlClient.SqlConnection
        Dim ret As Integer = 0
        Dim tran As SqlClient.SqlTransaction

        ' Create and Open are inside the Try. If either throws, tran is still Nothing, so the
        ' Catch skips the rollback and only rethrows.
        Try

            con = Connection.Create("Pap05DB")

            con.Open()
            ' The master update, the delete and the insert all share this transaction, so a
            ' failure in any one of them undoes all of them.
            tran = con.BeginTransaction()

            '領収書フィンテックマスタ更新
            Dim dacFintech As New ZaiFintechInfoDac
            ' The fintech master is written in every case. The mapping rows are replaced only when
            ' isMappingWrite is True.
            ret += dacFintech.UpdateInfo(data.FintechInfoData, con, tran)

            If isMappingWrite Then

                ' 領収書マッピングテーブル登録
                '-------------------------------
                ' DB削除
                Dim dacSharedImportMapping As New ZaiSharedImportMappingDac
                ' The delete is limited to this office, this client and the PassBookReceipt
                ' service type. Mapping rows of other service types for the client stay as they
                ' are.
                ret += dacSharedImportMapping.DeleteServiceType(usercontext.JimushoID, usercontext.Komonsaki.NaibuID,
                                              ZaiFwConst.SharedImport.ServiceType.PassBookReceipt.Value,
                                              con, tran)

                ' DB登録
                Dim dacSharedImportMappingInsert As New ZaiSharedImportMappingDac
                ' Runs after the delete, so the rows in data.FintechMappingReceiptData replace the
                ' old set and are not added to it. With the order swapped, the delete would remove
                ' the rows just inserted.
                ret += dacSharedImportMappingInsert.InsertInfoBulkCopy(data.FintechMappingReceiptData, con, tran)
            End If

            ' Nothing becomes visible to other connections until this commit, so readers never see
            ' the mapping half deleted.
            tran.Commit()

        Catch ex As Exception
            If Not tran Is Nothing Then tran.Rollback()

            ' A bare Throw keeps the original exception and stack trace for the caller after the
            ' rollback.
            Throw

        Finally
            ' Closing runs on success and on failure. If Create failed, con is Nothing and the
            ' close is skipped.
            If Not con Is Nothing Then
                con.Close()
            End If

        End Try
    End Sub

    ''' <summary>
    ''' Collects the tables the bank deposit and withdrawal import uses: the conversion table, the
    ''' bank mapping, the bank conversion table and the journal-slip extension data.
    ''' </summary>
    Public Function GetBankImportData(ByVal usercontext As UserContextData) As ZaiFtBankImportData
        Dim data As New ZaiFtBankImportData

        '反管精査コンバートテーブル取得
        Dim dacFintechHankan As New ZaiFintechHankanSeizoConvertDac
        data.FintechHankanSeizoConvertData = dacFintechHankan.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '入出金情報マッピングテーブル取得
        Dim dacFintechBank As New ZaiFintechMappingBankDac
        data.FintechMappingBankData = dacFintechBank.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '預相コンバート（入出金）
        Dim dacFintechYoso As New ZaiFintechYosoConvertBankDac
        ' Passes a literal 0 as the second key instead of the client's NaibuID. Which rows come
        ' back depends on how ZaiFintechYosoConvertBankDac handles 0.
        data.FintechYosoConvertBankData = dacFintechYoso.SelectInfo(usercontext.JimushoID, 0)

        '仕訳伝票拡張テーブル取得
        Dim dacshiwakeDenpyoExtension As New ZaiShiwakeDenpyoExtensionDac
        data.ShiwakeDenpyoExtensionData = dacshiwakeDenpyoExtension.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        Return data
    End Function

    ''' <summary>
    ''' Creates each data-access object inline for a single select. The result holds the master and
    ''' bank-file mapping together with the receipt conversion, reverse-conversion and extension
    ''' tables.
    ''' </summary>
    Public Function GetBankFileDataImportData(ByVal usercontext As UserContextData) As ZaiFtBankFileDataImportData
        Dim data As New ZaiFtBankFileDataImportData

        '金融機関フィンテックマスタ
        data.FintechInfoData = New ZaiFintechInfoDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '金融機関マッピングテーブル
        data.FintechMappingBankFileData = New ZaiFintechMappingBankFileDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        '反管精査コンバートテーブル
        data.FintechHankanSeizoConvertData = New ZaiFintechHankanSeizoConvertDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        ' 領収書用預相コンバートテーブル
        data.FintechYosoConvertReceiptData = New ZaiFintechYosoConvertReceiptDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        ' 領収書用預相逆変換テーブル
        data.FintechYosoReverseConvertReceiptData = New ZaiFintechYosoReverseConvertReceiptDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        ' 仕訳伝票拡張テーブル
        data.ShiwakeDenpyoExtensionData = New ZaiShiwakeDenpyoExtensionDac().SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)

        Return data
    End Function

    ''' <summary>
    ''' 同日内に同じ入金額で入金取引先で入金がある取引を取得
    ''' </summary>
    '''<param name="denpyoDates">伝票日付（同日の入金額が同じ伝票を検索する為
    ''' </param>
    ''' <param name="kamokuNaibuID">科目GroupNaibuIDリスト（デポジット専用　1 定期預金）
    ''' </param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetDepositDuplicateCheckShiwake(
        ByVal usercontext As UserContextData,
        ByVal denpyoDates As String,
        ByVal kamokuNaibuID As Integer) As ZaiShiwakeDenpyoData

        Dim data As ZaiShiwakeDenpyoData
        Dim dacFintech As New ZaiFtReceiptDataImportDac

        ' Passes the call to the data-access layer with the current office and client. denpyoDates
        ' and kamokuNaibuID go through unchanged, so their format is whatever
        ' GetDepositDuplicateCheckShiwake in ZaiFtReceiptDataImportDac expects.
        data = dacFintech.GetDepositDuplicateCheckShiwake(usercontext.JimushoID,
                                                          usercontext.Komonsaki.NaibuID,
                                                          denpyoDates,
                                                          kamokuNaibuID)

        Return data
    End Function

    ''' <summary>
    ''' Looks up existing journal slips by the given serialNumbers string for duplicate checks. The
    ''' overload with no serial numbers is GetDuplicateCheckShiwakeData further down.
    ''' </summary>
    Public Function GetDuplicateCheckShiwake(ByVal userContext As UserContextData, ByVal serialNumbers As String) As VZaiShiwakeDenpyoData
        Dim dac As New VZaiShiwakeDenpyoInputDac
        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, serialNumbers)
    End Function

    ' ---------------------------------------------------------------------------------
    '  以下、ファイル作成にて作成
    ' ---------------------------------------------------------------------------------

    ''' <summary>
    ''' 入出金情報連携マッピング
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetMappingBankData(ByVal userContext As UserContextData) As ZaiFtMappingBankData
        ' Fills the screen data for the bank mapping: basic info plus the client's current bank
        ' mapping rows. SetMappingBankData writes this data back.
        Dim ret As New ZaiFtMappingBankData

        With userContext
            Dim dacBasic As New ZaiBasicInfoDac
            ret.BasicInfoData = dacBasic.SelectInfo(.JimushoID, .Komonsaki.NaibuID)
            Dim dac As New ZaiFintechMappingBankDac
            ret.FintechMappingBankData = dac.SelectInfo(.JimushoID, .Komonsaki.NaibuID)

        End With

        Return ret
    End Function

    ''' <summary>
    ''' 領収書連携マッピング
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetMappingReceiptData(ByVal userContext As UserContextData) As ZaiFtMappingReceiptData
        Dim ret As New ZaiFtMappingReceiptData

        With userContext
            Dim dacBasic As New ZaiBasicInfoDac
            ret.BasicInfoData = dacBasic.SelectInfo(.JimushoID, .Komonsaki.NaibuID)

            '領収書フィンテックマスタ取得
            Dim dacFintech As New ZaiFintechInfoDac
            ' userContext.JimushoID here is the same value as .JimushoID inside the With block, so
            ' both forms read the same client.
            ret.FintechInfoData = dacFintech.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

            Dim dacFintechMapping As New ZaiFintechMappingReceiptDac
            ret.FintechMappingReceiptData = dacFintechMapping.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

            '領収書預相コンバートテーブル取得
            Dim dacFintechYoso As New ZaiFintechYosoConvertReceiptDac
            ret.FintechYosoConvertReceiptData = dacFintechYoso.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        End With

        Return ret
    End Function

    ''' <summary>
    ''' Saves the receipt mapping screen: the fintech master is updated, then the client's receipt
    ''' mapping rows are replaced. The lambda runs inside ConnectionExecute, on that method's
    ''' connection and transaction.
    ''' </summary>
    Public Sub SetMappingReceiptData(ByVal userContext As UserContextData, ByVal mappingReceiptData As ZaiFtMappingReceiptData)

        Dim prProc As New Action(Of SqlConnection, SqlTransaction)(Sub(con, trans)

                                                                       Dim dacFintech As New ZaiFintechInfoDac
                                                                       dacFintech.UpdateInfo(mappingReceiptData.FintechInfoData, con, trans, 0, userContext.User.UserID)

                                                                       Dim dac As New ZaiFintechMappingReceiptDac
                                                                       ' Deletes every receipt mapping row for this office
                                                                       ' and client with no service-type filter. This
                                                                       ' differs from the shared mapping table, which
                                                                       ' SetReceiptImportData deletes by service type.
                                                                       dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans)

                                                                       ' Inserts after the delete. For example, if A, B and
                                                                       ' C are stored and the dataset holds A and D, then
                                                                       ' after the commit only the inserted rows, A and D,
                                                                       ' remain. If the insert throws, the rollback brings
                                                                       ' back A, B and C.
                                                                       dac.InsertInfo(mappingReceiptData.FintechMappingReceiptData, con, trans, 0, userContext.User.UserID)
                                                                   End Sub)

        ' Runs the delete and the insert in one transaction, so a failed call leaves the stored
        ' rows as they were.
        ConnectionExecute(prProc)
    End Sub

    Public Function GetMappingBankFileData(ByVal userContext As UserContextData) As ZaiFtMappingBankFileData
        Dim ret As New ZaiFtMappingBankFileData

        With userContext

            ' Each select is a separate call, so the tables are not read as a single snapshot.
            ret.BasicInfoData = New ZaiBasicInfoDac().SelectInfo(.JimushoID, .Komonsaki.NaibuID)
            ret.FintechInfoData = New ZaiFintechInfoDac().SelectInfo(.JimushoID, .Komonsaki.NaibuID)
            ret.FintechMappingBankFileData = New ZaiFintechMappingBankFileDac().SelectInfo(.JimushoID, .Komonsaki.NaibuID)

            '小門先取得
            ret.KomonsakiData = New CmmKomonsakiInfoDac().SelectInfo(.JimushoID, .Komonsaki.NaibuID)
            '区分名テーブル
            ret.InputKbnNameData = New ZaiKbnNameInfoDac().SelectInfoFwKbnNameID(.JimushoID, 1)
            ' 適格請求書関連情報
            ret.InvoiceTokureiData = New ZaiInvoiceTokureiInfoDac().SelectInfo(.JimushoID, .Komonsaki.NaibuID)
            ' 税率
            ret.ZeiritsuData = New ZaiZeiritsuDac().SelectInfo(.JimushoID, .Komonsaki.NaibuID)
            ' 小門先早期税率
            ret.KomonsakiEarlyShohizeiData = New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(.JimushoID, .Komonsaki.NaibuID)
        End With

        Return ret
    End Function

    Public Sub SetMappingBankFileData(ByVal userContext As UserContextData, ByVal ds As ZaiFintechMappingBankFileData)
        ' Replaces the client's bank-file mapping rows with the rows in ds. Rows that are not in
        ' ds are not kept.
        Dim prProc As New Action(Of SqlConnection, SqlTransaction)(Sub(con, trans)

                                                                       Dim dac As New ZaiFintechMappingBankFileDac
                                                                       dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans)

                                                                       ' The empty argument takes the default value
                                                                       ' declared by InsertInfoBulkCopy; the user ID is
                                                                       ' passed explicitly.
                                                                       dac.InsertInfoBulkCopy(ds, con, trans, , userContext.User.UserID)
                                                                   End Sub)

        ConnectionExecute(prProc)
    End Sub

    ''' <summary>
    ''' フィンテックマスタの取得(SFINK020)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetFintechData(ByVal userContext As UserContextData) As DataSet

        Dim dac As New ZaiFintechInfoDac

        ' Returns the data-access result as a plain DataSet; SetFintechData writes it back.
        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

    End Function

    ''' <summary>
    ''' フィンテックマスタの登録、更新（全削除、追加）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="ds">ことざきフィンテックマスタデータセット</param>
    Public Sub SetFintechData(ByVal userContext As UserContextData, ByVal ds As DataSet)
        ' Replaces the client's fintech master rows completely instead of updating them one by
        ' one. The delete is scoped to the office and client, so only rows in ds remain after the
        ' commit.
        Dim prProc As New Action(Of SqlConnection, SqlTransaction)(Sub(con, trans)

                                                                       Dim dac As New ZaiFintechInfoDac
                                                                       dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans)

                                                                       dac.InsertInfoBulkCopy(ds, con, trans, , userContext.User.UserID)
                                                                   End Sub)

        ConnectionExecute(prProc)
    End Sub

    ''' <summary>
    ''' フィンテックマッピング預金マスタの見出しデータの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetAccountData(ByVal userContext As UserContextData) As DataSet

        Dim dac As New ZaiFintechMappingAccountDac

        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

    End Function

    ''' <summary>
    ''' フィンテックマッピング預金マスタの更新を行う（更新なし　全削除、追加）フィンテックマスタの更新
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="mappingAccountDs">フィンテックマッピング預金マスタデータセット</param>
    Public Sub SetAccountData(ByVal userContext As UserContextData, ByVal mappingAccountDs As ZaiFintechMappingAccountData, ByVal fintechInfoDs As ZaiFintechInfoData)
        ' Updates the fintech master and replaces the account mapping in one transaction, so the
        ' master never commits without its mapping.
        Dim prProc As New Action(Of SqlConnection, SqlTransaction)(Sub(con, trans)

                                                                       'Fintechマスタを更新する
                                                                       Dim dacFintechInfo As New ZaiFintechInfoDac
                                                                       ' The master update runs first. If it throws, the
                                                                       ' mapping delete never runs and everything rolls
                                                                       ' back.
                                                                       dacFintechInfo.UpdateInfo(fintechInfoDs, con, trans, , userContext.User.UserID)

                                                                       '全削除
                                                                       Dim dacMpingAcount As New ZaiFintechMappingAccountDac
                                                                       ' The mapping is cleared for this office and client,
                                                                       ' then the bulk insert re-adds only the rows in
                                                                       ' mappingAccountDs.
                                                                       dacMpingAcount.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans)

                                                                       '追加
                                                                       dacMpingAcount.InsertInfoBulkCopy(mappingAccountDs, con, trans, , userContext.User.UserID)
                                                                   End Sub)

        ConnectionExecute(prProc)
    End Sub


    ''' <summary>
    ''' 入出金情報連携マッピングをクリアして書込み
    ''' </summary>
    ''' <param name="ds"></param>
    Public Sub SetMappingBankData(ByVal userContext As UserContextData, ByVal ds As DataSet)

        ' Clears and rewrites the client's bank mapping rows in one transaction;
        ' GetMappingBankData reads them back.
        Dim prProc As New Action(Of SqlConnection, SqlTransaction)(Sub(con, trans)

                                                                       Dim dac As New ZaiFintechMappingBankDac
                                                                       dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans)

                                                                       ' Passes 0 explicitly as the fourth argument, where
                                                                       ' some callers above leave it to the default.
                                                                       dac.InsertInfoBulkCopy(ds, con, trans, 0, userContext.User.UserID)
                                                                   End Sub)

        ConnectionExecute(prProc)
    End Sub

    ''' <summary>
    ''' フィンテックマッピング口座マスタ（金融機関向け）の見出しデータの取得
    ''' </summary>
    Public Function GetBankFileAccountData(ByVal userContext As UserContextData) As DataSet

        ' Reads the bank-file account mapping for the current client; SetBankFileAccountData
        ' writes it back.
        Dim dac As New ZaiFintechBankFileMappingAccountDac

        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

    End Function

    ''' <summary>
    ''' フィンテックマッピング口座マスタ（金融機関向け）とフィンテックマスタの更新を行う（フィンテックマスタの更新 全抹消、追加。更新なし）
    ''' </summary>
    Public Sub SetBankFileAccountData(ByVal userContext As UserContextData, ByVal mappingAccountDs As ZaiFintechBankFileMappingAccountData, ByVal fintechInfoDs As ZaiFintechInfoData)
        ' Same sequence as SetAccountData but on the bank-file account mapping table: master
        ' update, then delete, then bulk insert, all in one transaction.
        Dim prProc As New Action(Of SqlConnection, SqlTransaction)(Sub(con, trans)

                                                                       'Fintechマスタを更新する
                                                                       Dim dacFintechInfo As New ZaiFintechInfoDac
                                                                       dacFintechInfo.UpdateInfo(fintechInfoDs, con, trans, , userContext.User.UserID)

                                                                       '全削除
                                                                       Dim dacMpingAcount As New ZaiFintechBankFileMappingAccountDac
                                                                       dacMpingAcount.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, con, trans)

                                                                       '追加
                                                                       dacMpingAcount.InsertInfoBulkCopy(mappingAccountDs, con, trans, , userContext.User.UserID)
                                                                   End Sub)

        ConnectionExecute(prProc)
    End Sub

    ''' <summary>
    ''' 仕訳重複チェック（領収書）
    ''' </summary>
    Public Function GetDuplicateCheckShiwakeData(ByVal usercontext As UserContextData) As DataSet
        ' Reads the client's journal slips with no serial-number filter, unlike
        ' GetDuplicateCheckShiwake.
        Dim dac As New VZaiShiwakeDenpyoInputDac
        Return dac.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID)
    End Function

#Region "共通Privateメソッド"

    ''' <summary>
    ''' DB更新処理 実行関数
    ''' </summary>
    ''' <param name="proc">実処理関数群</param>
    Private Sub ConnectionExecute(ByVal proc As Action(Of SqlConnection, SqlTransaction))
        ' Runs proc on a freshly opened connection and transaction. It commits if proc returns,
        ' and rolls back and rethrows if proc throws. proc must use the connection and transaction
        ' it is given and must not commit or roll back itself, or the calls below would run on a
        ' finished transaction.
        Dim con As SqlClient.SqlConnection
        Dim tran As SqlClient.SqlTransaction

        Try

            con = Connection.Create("Pap05DB")
            con.Open()
            tran = con.BeginTransaction()

            ' proc runs synchronously, so the userContext and dataset arguments captured by the
            ' caller's lambda are read before this method returns.
            proc(con, tran)

            If Not tran Is Nothing Then tran.Commit()

        Catch ex As Exception

            ' If Open or BeginTransaction failed, tran is still Nothing, so only the rethrow
            ' happens.
            If Not tran Is Nothing Then tran.Rollback()

            ' Rethrows after the rollback so the caller sees the original error. The Finally block
            ' below still releases the transaction and connection.
            Throw

        Finally

            ' Disposes the transaction after it has been committed or rolled back, then closes and
            ' disposes the connection, on every path where they were created.
            If Not tran Is Nothing Then
                tran.Dispose()
            End If

            If Not con Is Nothing Then
                con.Close()
                con.Dispose()
            End If

        End Try
    End Sub

#End Region

End Class
