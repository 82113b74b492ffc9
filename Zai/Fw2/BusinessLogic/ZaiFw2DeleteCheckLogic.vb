' Decides whether a department, sub-account, account, or list of project departments can be
' deleted by counting the rows that still refer to it, and returns a message ID that names the
' first kind of data found. Each function builds its data access objects and then runs count
' queries one after another. Every query is scoped to the office ID and client internal ID taken
' from the user context. A function stops at the first count of one or more, so the order of the
' checks decides which message is reported when the key is referenced in several places. The
' Fintech mapping tables are queried only when the first basic-info row has its FintechShiyoKbn
' flag set.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Has no fields, so no state is kept between calls. Each public function is independent and builds
''' its own data access objects on every call.
''' </summary>
Public Class ZaiFw2DeleteCheckLogic

    Inherits BusinessLogicBase

#Region " 部門削除チェック処理 "

    ''' <summary>
    ''' 部門削除チェック処理が行われます。
    ''' </summary>
    ''' <param name="userContext">コンテキストデータオブジェクト</param>
    ''' <param name="processKbn">戻りMessageID区分 True：戻りMessageIDは通常を返す、False：戻りMessageIDは逆仕訳を返す</param>
    ''' <returns>戻りMessageID </returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Function CheckBumonShiyoUmu(ByVal userContext As UserContextData _
        , ByVal bumonNaibuID As Integer _
        , ByVal processKbn As Boolean) As String

        ' Starts as an empty string and is returned unchanged when no check finds a reference, so
        ' an empty result means none of the queried tables refer to the department.
        Dim messageID As String = ""
        Dim dataCount As Integer

        ' Both keys are read before any query runs. A Nothing userContext or Komonsaki throws a
        ' NullReferenceException here, before anything is queried.
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID

        '財務2伝票データアクセスオブジェクトのインスタンス化
        Dim deleteCheckDac As New ZaiFw2ShiwakeDenpyoDac

        '財務2仕訳時書名細データアクセスオブジェクトのインスタンス化
        Dim shiwakeJishoMeisaiDac As New ZaiFw2ShiwakeJishoMeisaiDac

        '財務2元帳、仕訳時書検索パターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2MotoChoSearchPatternDac As New ZaiFw2MotoChoSearchPatternDac

        '財務2日帳、仕訳時書検索パターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2NikkiChoRenzokuSearchPatternDac As New Fw2.DataAccess.ZaiFw2NikkiChoRenzokuSearchPatternDac

        '財務2エラーチェックパターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2ShiwakeErrCheckDac As New Fw2.DataAccess.ZaiFw2ShiwakeErrCheckDac

        '財務2部門科目残高データアクセスオブジェクトのインスタンス化
        Dim returnDac As New ZaiFw2BumonKamokuZandakaDac


        '財務2伝票データの存在チェック
        dataCount = deleteCheckDac.SelectInfoFw2ChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
        ' Setting the variable to Nothing only drops the local reference once its single query is
        ' done; no Dispose call is made on these objects.
        deleteCheckDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            ' processKbn picks which of each pair of message IDs is returned. For example, a
            ' voucher that still uses the department gives "Zai_Err_DenpyoUse" when True and
            ' "Zai_Err_KaisoDenpyoUse" when False.
            If processKbn Then
                messageID = "Zai_Err_DenpyoUse"
            Else
                messageID = "Zai_Err_KaisoDenpyoUse"
            End If
            ' Returning here means the later tables are never queried. A department used both in
            ' vouchers and in balances reports only the voucher message.
            Return messageID
        End If

        '財務2仕訳時書の存在チェック
        dataCount = shiwakeJishoMeisaiDac.SelectInfoFw2ChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
        shiwakeJishoMeisaiDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            If processKbn Then
                messageID = "Zai_Err_SiwakeJisyoUse"
            Else
                messageID = "Zai_Err_KaisoSiwakeJisyoUse"
            End If
            Return messageID
        End If

        '財務2元帳、仕訳時書検索パターンの存在チェック
        dataCount = zaiFw2MotoChoSearchPatternDac.SelectInfoFw2ChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
        zaiFw2MotoChoSearchPatternDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            ' This search-pattern check, the daily-ledger pattern check and the error-check
            ' pattern check below all return the same message pair. The caller therefore cannot
            ' tell which of the three tables held the reference.
            If processKbn Then
                messageID = "Zai_Err_KensakuPatternUse"
            Else
                messageID = "Zai_Err_KaisoKensakuPatternUse"
            End If
            Return messageID
        End If

        '財務2日帳、仕訳時書検索パターンの存在チェック
        dataCount = zaiFw2NikkiChoRenzokuSearchPatternDac.SelectInfoFw2ChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
        zaiFw2NikkiChoRenzokuSearchPatternDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            If processKbn Then
                messageID = "Zai_Err_KensakuPatternUse"
            Else
                messageID = "Zai_Err_KaisoKensakuPatternUse"
            End If
            Return messageID
        End If

        '財務2エラーチェックパターン
        dataCount = zaiFw2ShiwakeErrCheckDac.SelectInfoFw2ChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
        zaiFw2ShiwakeErrCheckDac = Nothing
        If dataCount >= 1 Then
            If processKbn Then
                messageID = "Zai_Err_KensakuPatternUse"
            Else
                messageID = "Zai_Err_KaisoKensakuPatternUse"
            End If
            Return messageID
        End If

        '財務2部門科目残高の存在チェック
        dataCount = returnDac.SelectInfoFw2ChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
        returnDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            ' The balance table is the last non-Fintech check for a department. If all six counts
            ' are zero, the result depends only on the Fintech branch below.
            If processKbn Then
                messageID = "Zai_Err_ZandakaUse"
            Else
                messageID = "Zai_Err_KaisoZandakaUse"
            End If
            Return messageID
        End If

        'fintech 20181212 start
        Using inputBasicInfoData As ZaiBasicInfoData = DirectCast(New ZaiBasicInfoDac().SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

            ' The Fintech tables are checked only when the basic-info result is not Nothing, has
            ' at least one row, and its first row has FintechShiyoKbn True. Otherwise messageID
            ' stays empty and the method reports no use. The Using block disposes the basic-info
            ' data on every exit path, including the early returns inside it.
            If (inputBasicInfoData IsNot Nothing AndAlso inputBasicInfoData.M_ZaiBasicInfo.Count <> 0) AndAlso inputBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn = True Then

                '財務Fintechマッピング(領収)データアクセスオブジェクトのインスタンス化
                Dim zaiFintechMappingReceiptDac As ZaiFintechMappingReceiptDac = New ZaiFintechMappingReceiptDac
                '部門の存在チェック
                dataCount = zaiFintechMappingReceiptDac.SelectInfoChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
                '件数取得時
                If dataCount >= 1 Then
                    ' For a department, only the receipt, bank and bank-file mappings are queried.
                    ' The account mapping table used by the sub-account and account checks is not
                    ' part of this sequence.
                    If processKbn Then
                        messageID = "Zai_Err_FintechReceiptUse"
                    Else
                        messageID = "Zai_Err_KaisoFintechReceiptUse"
                    End If
                    Return messageID

                End If

                '財務Fintechマッピング(銀行系)データアクセスオブジェクトのインスタンス化
                Dim zaiFintechMappingBankDac As ZaiFintechMappingBankDac = New ZaiFintechMappingBankDac
                '部門の存在チェック
                dataCount = zaiFintechMappingBankDac.SelectInfoChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
                '件数取得時
                If dataCount >= 1 Then
                    If processKbn Then
                        messageID = "Zai_Err_FintechBankUse"
                    Else
                        messageID = "Zai_Err_KaisoFintechBankUse"
                    End If
                    Return messageID

                End If

                '財務Fintechマッピング銀行系取込み用データアクセスオブジェクトのインスタンス化
                Dim zaiFintechMappingBankFileDac As ZaiFintechMappingBankFileDac = New ZaiFintechMappingBankFileDac
                '部門の存在チェック
                dataCount = zaiFintechMappingBankFileDac.SelectInfoChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuID, Nothing, Nothing, 0)
                '件数取得時
                If dataCount >= 1 Then
                    ' The bank-file mapping is the final check. Passing it leaves messageID as the
                    ' empty string returned after the Using block.
                    If processKbn Then
                        messageID = "Zai_Err_FintechBankFileUse"
                    Else
                        messageID = "Zai_Err_KaisoFintechBankFileUse"
                    End If
                    Return messageID

                End If
            End If
        End Using
        'fintech 20181212 end

        Return messageID

    End Function

#End Region

#Region " 補助科目削除チェック処理 "
    ''' <summary>
    ''' 補助科目削除チェック処理が行われます。
    ''' </summary>
    ''' <param name="userContext">コンテキストデータオブジェクト</param>
    ''' <returns>戻りMessageID </returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Function CheckHojoKamokuShiyoUmu(ByVal userContext As UserContextData _
        , ByVal hojoNaibuID As Integer _
        , ByVal kamokuNaibuID As Integer) As String

        ' Unlike the department check, this function takes no processKbn, so each table maps to
        ' exactly one fixed message ID.
        Dim messageID As String = ""
        Dim dataCount As Integer

        ' Every query below passes kamokuNaibuID before hojoNaibuID, which is the reverse of this
        ' function's parameter order. A sub-account is therefore always identified by the pair of
        ' account and sub-account.
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID

        '財務2伝票データアクセスオブジェクトのインスタンス化
        Dim deleteCheckDac As New ZaiFw2ShiwakeDenpyoDac

        '財務2仕訳時書名細データアクセスオブジェクトのインスタンス化
        Dim shiwakeJishoMeisaiDac As New ZaiFw2ShiwakeJishoMeisaiDac

        '財務2元帳、仕訳時書検索パターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2MotoChoSearchPatternDac As New ZaiFw2MotoChoSearchPatternDac

        '財務2日帳、仕訳時書検索パターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2NikkiChoRenzokuSearchPatternDac As New Fw2.DataAccess.ZaiFw2NikkiChoRenzokuSearchPatternDac

        '財務2エラーチェックパターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2ShiwakeErrCheckDac As New Fw2.DataAccess.ZaiFw2ShiwakeErrCheckDac

        '財務2補助科目データアクセスオブジェクトのインスタンス化
        Dim returnDac As New ZaiFw2HojoZandakaDac

        '財務2仕訳伝票テンポラリデータアクセスオブジェクトのインスタンス化
        Dim shiwakeDenpyoTempDac As New ZaiFw2ShiwakeDenpyoTempDac


        '財務2伝票データの存在チェック
        dataCount = deleteCheckDac.SelectInfoFw2ChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
        ' Each count is taken once and its data access object is then released. A later edit that
        ' reuses one of these variables after this point would hit a Nothing reference.
        deleteCheckDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_DenpyoUse"
            Return messageID
        End If

        '財務2仕訳時書の存在チェック
        dataCount = shiwakeJishoMeisaiDac.SelectInfoFw2ChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
        shiwakeJishoMeisaiDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_SiwakeJisyoUse"
            Return messageID
        End If

        '財務2元帳、仕訳時書検索パターンの存在チェック
        dataCount = zaiFw2MotoChoSearchPatternDac.SelectInfoFw2ChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
        zaiFw2MotoChoSearchPatternDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KensakuPatternUse"
            Return messageID
        End If

        '財務2日帳、仕訳時書検索パターンの存在チェック
        dataCount = zaiFw2NikkiChoRenzokuSearchPatternDac.SelectInfoFw2ChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
        zaiFw2NikkiChoRenzokuSearchPatternDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KensakuPatternUse"
            Return messageID
        End If

        '財務2エラーチェックパターン
        dataCount = zaiFw2ShiwakeErrCheckDac.SelectInfoFw2ChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
        zaiFw2ShiwakeErrCheckDac = Nothing
        If dataCount >= 1 Then
            messageID = "Zai_Err_KensakuPatternUse"
            Return messageID
        End If

        '財務2補助科目残高の存在チェック
        dataCount = returnDac.SelectInfoFw2ChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
        returnDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_ZandakaUse"
            Return messageID
        End If

        '財務2仕訳伝票テンポラリの存在チェック
        dataCount = shiwakeDenpyoTempDac.SelectInfoFw2ChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
        ' The temporary voucher table is checked after the balances. This table appears in the
        ' sub-account and account checks but not in the department check.
        shiwakeDenpyoTempDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_DenpyoTempUse"
            Return messageID
        End If
        'fintech 20181212 start

        Dim inputBasicInfoData As ZaiBasicInfoData = DirectCast(New ZaiBasicInfoDac().SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
        ' The Fintech branch needs at least one basic-info row whose first entry has
        ' FintechShiyoKbn True. Unlike the department check, the result is used without a Nothing
        ' test.
        If (inputBasicInfoData.M_ZaiBasicInfo.Count <> 0 AndAlso inputBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn) Then

            '財務Fintechマッピング(領収)データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingReceiptDac As ZaiFintechMappingReceiptDac = New ZaiFintechMappingReceiptDac
            '補助科目の存在チェック
            dataCount = zaiFintechMappingReceiptDac.SelectInfoChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                ' Each mapping table checked in this branch is queried by the account and
                ' sub-account pair. The first table with a match ends the method.
                messageID = "Zai_Err_FintechReceiptUse"
                Return messageID

            End If
            '財務Fintechマッピング(入出金)データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingAccountDac As ZaiFintechMappingAccountDac = New ZaiFintechMappingAccountDac
            '補助科目の存在チェック
            dataCount = zaiFintechMappingAccountDac.SelectInfoChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                ' Only the sub-account and account checks query the account mapping table; the
                ' department check does not include it.
                messageID = "Zai_Err_FintechAccountUse"
                Return messageID

            End If

            '財務Fintechマッピング(銀行系)データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingBankDac As ZaiFintechMappingBankDac = New ZaiFintechMappingBankDac
            '補助科目の存在チェック
            dataCount = zaiFintechMappingBankDac.SelectInfoChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                messageID = "Zai_Err_FintechBankUse"
                Return messageID

            End If

            '財務Fintechマッピング銀行系取込み用データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingBankFileDac As ZaiFintechMappingBankFileDac = New ZaiFintechMappingBankFileDac
            '補助科目の存在チェック
            dataCount = zaiFintechMappingBankFileDac.SelectInfoChkHojo(jimushoID, komonsakiNaibuID, kamokuNaibuID, hojoNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                messageID = "Zai_Err_FintechBankFileUse"
                Return messageID

            End If

            'fintech
            Dim zaiFintechInfoDac As ZaiFintechInfoDac = New ZaiFintechInfoDac
            ' Only the first Fintech info row is examined, and only when the table has at least
            ' one row. With zero rows the receipt and wallet comparisons are skipped and the
            ' method returns an empty string.
            Dim zaiFintechInfoData As ZaiFintechInfoData = DirectCast(zaiFintechInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0), ZaiFintechInfoData)
            If zaiFintechInfoData.M_ZaiFintechInfo.Rows.Count > 0 Then
                ' Both IDs must match for the sub-account to count as used. With receipt account
                ' 10 and receipt sub-account 3 configured, the input (10, 3) returns
                ' "Zai_Err_FintechReceiptUse", while (10, 4) falls through to the wallet
                ' comparison.
                If (kamokuNaibuID = zaiFintechInfoData.M_ZaiFintechInfo(0).ReceiptKamokuNaibuID AndAlso hojoNaibuID = zaiFintechInfoData.M_ZaiFintechInfo(0).ReceiptHojoNaibuID) Then
                    messageID = "Zai_Err_FintechReceiptUse"
                    Return messageID

                End If
                ' A match on the wallet pair reports the same "Zai_Err_FintechAccountUse" ID as
                ' the account mapping table, so the two sources are not distinguished.
                If (kamokuNaibuID = zaiFintechInfoData.M_ZaiFintechInfo(0).WalletKamokuNaibuID AndAlso hojoNaibuID = zaiFintechInfoData.M_ZaiFintechInfo(0).WalletHojoNaibuID) Then
                    messageID = "Zai_Err_FintechAccountUse"
                    Return messageID

                End If
            End If
        End If

        'fintech 20181212 end


        Return messageID

    End Function

#End Region


#Region " 科目削除チェック処理 "
    ''' <summary>
    ''' 科目削除チェック処理が行われます。
    ''' </summary>
    ''' <param name="userContext">コンテキストデータオブジェクト</param>
    ''' <returns>戻りMessageID </returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Public Function CheckKamokuShiyoUmu(ByVal userContext As UserContextData _
        , ByVal kamokuNaibuID As Integer) As String

        ' Checks a whole account, so the queries call account-specific methods
        ' (SelectInfoFw2Denpyo, SelectInfoFw2Jisho and so on) with no sub-account or department
        ' key. Any row for the account, under any sub-account, counts.
        Dim messageID As String = ""
        Dim dataCount As Integer


        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID

        '財務2統合伝票データアクセスオブジェクトのインスタンス化
        Dim deleteCheckDenpyoDac As New ZaiFw2ShiwakeDenpyoDac

        '財務2仕訳時書名細データアクセスオブジェクトのインスタンス化
        Dim shiwakeJishoMeisaiDac As New ZaiFw2ShiwakeJishoMeisaiDac

        '財務2元帳、仕訳時書検索パターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2MotoChoSearchPatternDac As New ZaiFw2MotoChoSearchPatternDac

        '財務2日帳、仕訳時書検索パターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2NikkiChoRenzokuSearchPatternDac As New Fw2.DataAccess.ZaiFw2NikkiChoRenzokuSearchPatternDac

        '財務2エラーチェックパターンデータアクセスオブジェクトのインスタンス化
        Dim zaiFw2ShiwakeErrCheckDac As New Fw2.DataAccess.ZaiFw2ShiwakeErrCheckDac

        '財務2科目残高データアクセスオブジェクトのインスタンス化
        Dim zaiFw2KamokuZandakaDac As New ZaiFw2KamokuZandakaDac

        '財務2補助科目データアクセスオブジェクトのインスタンス化
        Dim zaiFw2HojoKamokuDac As New ZaiFw2HojoKamokuDac

        '財務2部門科目残高データアクセスオブジェクトのインスタンス化
        Dim zaiFw2BumonKamokuZandakaDac As New ZaiFw2BumonKamokuZandakaDac

        '財務2プロジェクト科目残高データアクセスオブジェクトのインスタンス化
        Dim zaiFw2ProjectKamokuZandakaDac As New ZaiFw2ProjectKamokuZandakaDac

        '財務2仕訳伝票テンポラリデータアクセスオブジェクトのインスタンス化
        Dim shiwakeDenpyoTempDac As New ZaiFw2ShiwakeDenpyoTempDac

        '財務2伝票データの存在チェック
        dataCount = deleteCheckDenpyoDac.SelectInfoFw2Denpyo(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        ' As in the other checks, the voucher table comes first, so vouchers take priority over
        ' every other reason for blocking the deletion.
        deleteCheckDenpyoDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuDenpyoUse"
            Return messageID
        End If

        '財務2仕訳時書の存在チェック
        dataCount = shiwakeJishoMeisaiDac.SelectInfoFw2Jisho(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        shiwakeJishoMeisaiDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuSiwakeJisyoUse"
            Return messageID
        End If

        '財務2元帳、仕訳時書検索パターンの存在チェック
        dataCount = zaiFw2MotoChoSearchPatternDac.SelectInfoFw2MotoCho(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        zaiFw2MotoChoSearchPatternDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuKensakuPatternUse"
            Return messageID
        End If

        '財務2日帳、仕訳時書検索パターンの存在チェック
        dataCount = zaiFw2NikkiChoRenzokuSearchPatternDac.SelectInfoFw2NikkiCho(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        zaiFw2NikkiChoRenzokuSearchPatternDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuKensakuPatternUse"
            Return messageID
        End If

        '財務2エラーチェックパターン
        dataCount = zaiFw2ShiwakeErrCheckDac.SelectInfoFw2ErrCheck(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        zaiFw2ShiwakeErrCheckDac = Nothing
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuKensakuPatternUse"
            Return messageID
        End If

        '財務2科目残高の存在チェック
        dataCount = zaiFw2KamokuZandakaDac.SelectInfoFw2KamokuZandaka(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        zaiFw2KamokuZandakaDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuZandakaUse"
            Return messageID
        End If

        '財務2補助科目の存在チェック
        dataCount = zaiFw2HojoKamokuDac.SelectInfoFw2HojoKamoku(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        ' Any sub-account defined under the account blocks its deletion. The sub-accounts must be
        ' removed, and pass their own check, before the account can go.
        zaiFw2HojoKamokuDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuHojoUse"
            Return messageID
        End If

        '財務2部門科目残高の存在チェック
        dataCount = zaiFw2BumonKamokuZandakaDac.SelectInfoFw2BumonKamokuZandaka(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        zaiFw2BumonKamokuZandakaDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_BumonKamokuZandakaUse"
            Return messageID
        End If

        '財務2プロジェクト科目残高の存在チェック
        dataCount = zaiFw2ProjectKamokuZandakaDac.SelectInfoFw2ChkKamoku(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        zaiFw2ProjectKamokuZandakaDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            ' The project balance query reuses the ChkKamoku variant rather than an account-named
            ' method, but it is still keyed only by the account.
            messageID = "Zai_Err_ProjectKamokuZandakaUse"
            Return messageID
        End If


        '財務2仕訳伝票テンポラリの存在チェック
        dataCount = shiwakeDenpyoTempDac.SelectInfoFw2Denpyo(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
        shiwakeDenpyoTempDac = Nothing
        '件数取得時
        If dataCount >= 1 Then
            messageID = "Zai_Err_KamokuDenpyoTempUse"
            Return messageID
        End If

        ' This is the same Fintech gate as in the other checks: at least one basic-info row whose
        ' first entry has FintechShiyoKbn True. When the gate is not met, the result is whatever
        ' the non-Fintech checks left, which at this point is empty.
        Dim zaiBasicInfoData1 As ZaiBasicInfoData = DirectCast(New ZaiBasicInfoDac().SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
        If (zaiBasicInfoData1.M_ZaiBasicInfo.Count <> 0 AndAlso zaiBasicInfoData1.M_ZaiBasicInfo(0).FintechShiyoKbn) Then
            '財務Fintechマッピング(領収)データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingReceiptDac As ZaiFintechMappingReceiptDac = New ZaiFintechMappingReceiptDac
            '科目の存在チェック
            dataCount = zaiFintechMappingReceiptDac.SelectInfoChkKamoku(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                ' The Fintech message IDs here carry a "Kamoku" suffix, which separates them from
                ' the sub-account versions returned for the same mapping tables.
                messageID = "Zai_Err_FintechReceiptKamokuUse"
                Return messageID

            End If
            '財務Fintechマッピング(入出金入力)データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingAccountDac As ZaiFintechMappingAccountDac = New ZaiFintechMappingAccountDac
            '科目の存在チェック
            dataCount = zaiFintechMappingAccountDac.SelectInfoChkKamoku(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                messageID = "Zai_Err_FintechAccountKamokuUse"
                Return messageID

            End If


            '財務Fintechマッピング(銀行系)データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingBankDac As ZaiFintechMappingBankDac = New ZaiFintechMappingBankDac
            '科目の存在チェック
            dataCount = zaiFintechMappingBankDac.SelectInfoChkKamoku(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                messageID = "Zai_Err_FintechBankKamokuUse"
                Return messageID

            End If

            '財務Fintechマッピング銀行系取込み用データアクセスオブジェクトのインスタンス化
            Dim zaiFintechMappingBankFileDac As ZaiFintechMappingBankFileDac = New ZaiFintechMappingBankFileDac
            '科目の存在チェック
            dataCount = zaiFintechMappingBankFileDac.SelectInfoChkKamoku(jimushoID, komonsakiNaibuID, kamokuNaibuID, Nothing, Nothing, 0)
            '件数取得時
            If dataCount >= 1 Then
                messageID = "Zai_Err_FintechBankFileKamokuUse"
                Return messageID

            End If

            'fintech
            Dim zaiFintechInfoDac As ZaiFintechInfoDac = New ZaiFintechInfoDac
            Dim zaiFintechInfoData As ZaiFintechInfoData = DirectCast(zaiFintechInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0), ZaiFintechInfoData)
            If zaiFintechInfoData.M_ZaiFintechInfo.Rows.Count > 0 Then
                ' Only the account ID is compared, so any configured receipt sub-account is
                ' irrelevant. With receipt account 10 configured, deleting account 10 returns
                ' "Zai_Err_FintechReceiptKamokuUse" whatever sub-account is set.
                If (kamokuNaibuID = zaiFintechInfoData.M_ZaiFintechInfo(0).ReceiptKamokuNaibuID) Then
                    messageID = "Zai_Err_FintechReceiptKamokuUse"
                    Return messageID

                End If
                ' The receipt test is evaluated first, so an account set as both the receipt and
                ' the wallet account reports the receipt message.
                If (kamokuNaibuID = zaiFintechInfoData.M_ZaiFintechInfo(0).WalletKamokuNaibuID) Then
                    messageID = "Zai_Err_FintechAccountKamokuUse"
                    Return messageID

                End If
            End If
        End If


        ' An empty string here means every table, and every Fintech setting when Fintech is in
        ' use, was free of the account.
        Return messageID

    End Function

#End Region

#Region " プロジェクト管理 "

    ''' <summary>
    ''' プロジェクト部門チェック処理を行います。
    ''' </summary>
    ''' <param name="userContext">コンテキストデータオブジェクト</param>
    ''' <returns>ZaiFw2CheckProjectShiyoUmuResultData</returns>
    ''' <remarks>部門チェック実行</remarks>
    Public Function CheckProjectShiyoUmu(ByVal userContext As UserContextData _
        , ByVal bumonNaibuID As String _
        , ByVal ProjectKansetsuhiKbn As String) As ZaiFw2CheckProjectShiyoUmuResultData

        ' When no department is in use, this object is returned just as it was built, because no
        ' field is set on that path.
        Dim bumonResultData As New ZaiFw2CheckProjectShiyoUmuResultData

        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID

        '配列に変換
        If bumonNaibuID <> "" Then
            ' The departments arrive as one comma-separated string. For example, "5,,12" splits
            ' into "5", "", "12", and the empty middle entry is skipped. A Nothing argument
            ' compares equal to "" in Visual Basic, so it skips the loop and returns the untouched
            ' result.
            Dim bumonIDArray As String() = Split(bumonNaibuID, ",")
            For Each item As String In bumonIDArray
                If item <> "" Then
                    ' Integer.Parse throws a FormatException on a non-numeric entry and an
                    ' OverflowException on an entry out of range. Such an exception ends the whole
                    ' check, including for the departments not yet examined.
                    Dim bumonNaibuIDint As Integer = Integer.Parse(item)
                    '財務２伝票データの存在チェック
                    If 1 <= New ZaiFw2ShiwakeDenpyoDac().SelectInfoFw2ChkBumon(jimushoID,
                                                                                komonsakiNaibuID,
                                                                                bumonNaibuIDint,
                                                                                Nothing,
                                                                                Nothing,
                                                                                0) Then
                        ' ProjectKansetsuhiKbn "0" selects the "...Project" variant of each
                        ' message. Any other value, including Nothing, selects the plain message
                        ' shared with the department check.
                        If ProjectKansetsuhiKbn = "0" Then
                            bumonResultData.messageID = "Zai_Err_DenpyoUseProject"
                        Else
                            bumonResultData.messageID = "Zai_Err_DenpyoUse"
                        End If
                        ' The failing department ID is returned with the message, so the caller
                        ' can tell which entry of the list blocked the deletion. Entries after it
                        ' are never checked.
                        bumonResultData.bumonNaibuID = bumonNaibuIDint
                        Return bumonResultData
                    End If

                    '財務２プロジェクト科目残高の存在チェック
                    If 1 <= New ZaiFw2ProjectKamokuZandakaDac().SelectInfoFw2ChkProject(jimushoID,
                                                                                         komonsakiNaibuID,
                                                                                         bumonNaibuIDint,
                                                                                         Nothing,
                                                                                         Nothing,
                                                                                         0) Then
                        ' Here the department ID is passed to the project-specific query on the
                        ' project balance table, not to the department-balance table used by
                        ' CheckBumonShiyoUmu.
                        If ProjectKansetsuhiKbn = "0" Then
                            bumonResultData.messageID = "Zai_Err_ZandakaUseProject"
                        Else
                            bumonResultData.messageID = "Zai_Err_ZandakaUse"
                        End If
                        bumonResultData.bumonNaibuID = bumonNaibuIDint
                        Return bumonResultData
                    End If

                    ' The basic-info lookup sits inside the loop, so it runs once for each
                    ' non-empty department that passes the voucher and balance checks.
                    Dim inputBasicInfoData As ZaiBasicInfoData = DirectCast(New ZaiBasicInfoDac().SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
                    If inputBasicInfoData.M_ZaiBasicInfo.Count <> 0 AndAlso inputBasicInfoData.M_ZaiBasicInfo(0).FintechShiyoKbn Then
                        '財務Fintechマッピング(領収)データアクセスオブジェクトのインスタンス化
                        Dim zaiFintechMappingReceiptDac As ZaiFintechMappingReceiptDac = New ZaiFintechMappingReceiptDac
                        '部門の存在チェック
                        If 1 <= zaiFintechMappingReceiptDac.SelectInfoChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuIDint, Nothing, Nothing, 0) Then
                            ' Every Fintech message follows the same "0" rule as the checks above,
                            ' pairing a "...Project" ID with the plain one.
                            If ProjectKansetsuhiKbn = "0" Then
                                bumonResultData.messageID = "Zai_Err_FintechReceiptUseProject"
                            Else
                                bumonResultData.messageID = "Zai_Err_FintechReceiptUse"
                            End If
                            bumonResultData.bumonNaibuID = bumonNaibuIDint
                            Return bumonResultData
                        End If
                        '財務Fintechマッピング(銀行系)データアクセスオブジェクトのインスタンス化
                        Dim zaiFintechMappingBankDac As ZaiFintechMappingBankDac = New ZaiFintechMappingBankDac
                        '部門の存在チェック
                        If 1 <= zaiFintechMappingBankDac.SelectInfoChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuIDint, Nothing, Nothing, 0) Then
                            If ProjectKansetsuhiKbn = "0" Then
                                bumonResultData.messageID = "Zai_Err_FintechBankUseProject"
                            Else
                                bumonResultData.messageID = "Zai_Err_FintechBankUse"
                            End If
                            bumonResultData.bumonNaibuID = bumonNaibuIDint
                            Return bumonResultData
                        End If

                        '財務Fintechマッピング銀行系取込み用データアクセスオブジェクトのインスタンス化
                        Dim zaiFintechMappingBankFileDac As ZaiFintechMappingBankFileDac = New ZaiFintechMappingBankFileDac
                        '部門の存在チェック
                        If 1 <= zaiFintechMappingBankFileDac.SelectInfoChkBumon(jimushoID, komonsakiNaibuID, bumonNaibuIDint, Nothing, Nothing, 0) Then
                            If ProjectKansetsuhiKbn = "0" Then
                                bumonResultData.messageID = "Zai_Err_FintechBankFileUseProject"
                            Else
                                bumonResultData.messageID = "Zai_Err_FintechBankFileUse"
                            End If
                            ' Only the receipt, bank and bank-file mappings are checked for each
                            ' department, which matches the set used by CheckBumonShiyoUmu.
                            bumonResultData.bumonNaibuID = bumonNaibuIDint
                            Return bumonResultData
                        End If

                    End If

                End If
            Next
        End If

        ' This is reached only when the input is empty or every listed department passes all of
        ' its checks.
        Return bumonResultData
    End Function

#End Region

End Class
