' Builds the print data for four ledgers (cash book, deposit book, receivables book and payables
' book) from the general ledger engine. CreateReportData runs two ledger queries: an account-level
' one on a trimmed copy of the search conditions and a sub-account one on the original conditions.
' It then sorts the account-level rows into the four books by account range, taking sub-account
' rows instead where an account uses sub-accounts. GetSuitochoMeisaiResultData turns each book's
' rows into a header set and a detail set, using GetHeaderRow, GetMeisaiRow, GetKazeiKbnData and
' IsShireKazeiKbn. The instance field UnCheckFlg is raised while details are built and copied into
' the final result, so the four book builds must finish before it is read.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 出納帳出力・作成処理クラス
''' </summary>
Public Class ZaiGtSuitochoOutputCreateLogic
    Inherits BusinessLogicBase
    ''' <summary>
    ''' Passed as the processing kind to GetMotochoList for the account-level ledger query.
    ''' </summary>
    Private Const KanjoMotochoSyoriKbn As Integer = 1
    ''' <summary>
    ''' Passed as the processing kind to GetMotochoList for the sub-account ledger query.
    ''' </summary>
    Private Const HojoboSyoriKbn As Integer = 2
    ''' <summary>
    ''' Passed unchanged as the output kind to both GetMotochoList calls.
    ''' </summary>
    Private Const PrintOutputKbn As Integer = 3
    ''' <summary>
    ''' Passed unchanged as the page-lines argument to both GetMotochoList calls.
    ''' </summary>
    Private Const PageGyosu As Integer = 32
    ''' <summary>
    ''' Starts False for each instance and is only ever set to True, in GetSuitochoMeisaiResultData
    ''' when a detail row carries AnMatchKbn "*". Nothing in this class sets it back, so it stays
    ''' True across later calls on the same instance.
    ''' </summary>
    Private UnCheckFlg As Boolean = False

    ''' <summary>
    ''' 出納帳出力・作成クラスの指定された情報でデータセットを生成する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="motochoData">検索条件データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal motochoData As ZaiGtMotochoData) As ZaiGtSuitochoOutputResultData

        '事務所基本情報データセット
        Dim basicInfoData As ZaiBasicInfoData
        '顧問先情報データセット
        Dim komonsakiInfoData As CmmKomonsakiInfoData
        ' Account-level ledger rows. These drive the sorting loop, and the books take them as they
        ' are for accounts without sub-accounts.
        Dim resultPage1OverData As CZaiMotochoResultData
        ' Sub-account ledger rows, built from the unmodified search conditions. The books read
        ' them by account ID when an account uses sub-accounts.
        Dim resultPage2OverData As CZaiMotochoResultData
        '元帳作成ロジッククラス
        Dim motochoLogic As ZaiGtMotochoLogic
        '売上項目データセット
        Dim uriageKanjoKamokuData As ZaiKanjoKamokuData
        '仕入項目データセット
        Dim kaikakeKanjoKamokuData As ZaiKanjoKamokuData
        '現金/預金（データセット）
        Dim genkinResultData As CZaiMotochoResultData
        Dim yokinResultData As CZaiMotochoResultData
        '売上（データセット）
        Dim uriageResultData As CZaiMotochoResultData
        '仕入（データセット）
        Dim kaikakeResultData As CZaiMotochoResultData
        '項目ロジッククラス
        Dim kanjoLogic As ZaiFwKanjoKamokuLogic
        '現金科目データセット
        Dim genkinGenkinKanjoKamokuData As ZaiKanjoKamokuData
        '預金科目データセット
        Dim genkinYokinKanjoKamokuData As ZaiKanjoKamokuData
        ' Every data set created below is disposed in Finally, whether the method returns or
        ' throws. The returned result keeps OutputStyleDs and the new header and detail sets built
        ' by GetSuitochoMeisaiResultData, so none of those are disposed here.
        Try
            '戻り値クラスのインスタンスを生成。
            Dim result As New ZaiGtSuitochoOutputResultData()
            '出力様式データセットを生成する
            result.OutputStyleDs = (New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiOutputStyleDac()).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            '事務所基本情報データセットを生成する
            basicInfoData = (New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac()).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            '顧問先情報データセットを生成する
            komonsakiInfoData = (New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmKomonsakiInfoDac()).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            '項目用のロジッククラスを生成する
            kanjoLogic = New ZaiFwKanjoKamokuLogic()

            '現金科目データを生成する
            genkinGenkinKanjoKamokuData = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeGenkin")
            '預金科目データを生成する
            genkinYokinKanjoKamokuData = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeYokin")
            '売上科目データを生成する
            uriageKanjoKamokuData = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSuitochoEigyoSaiken")
            '仕入科目データを生成する
            kaikakeKanjoKamokuData = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSuitochoRyudoFusai")

            ' The four range sets have already been fetched, so the logic object is not needed
            ' after this point.
            kanjoLogic = Nothing

            '勘定元帳作成ロジッククラスを生成する
            motochoLogic = New ZaiGtMotochoLogic()
            '出力対象<>科目の場合【1.0追加・修正】
            Dim motochoDataKamoku As ZaiGtMotochoData = New ZaiGtMotochoData()
            ' Works on a clone so that clearing designated fields below leaves motochoData
            ' untouched for the sub-account query.
            motochoDataKamoku = motochoData.Clone()
            ' For every OutPutKamoku other than 2, each of the ten designated account and
            ' sub-account pairs whose sub code is not blank is cleared. For example, Kamoku1=111
            ' with Hojo1="A01" becomes 0 and empty, while Kamoku2=112 with a blank Hojo2 is kept.
            ' The account-level query therefore sees only accounts designated without a sub code.
            ' Each Hojo field must not be Nothing, since Trim is called on it.
            If motochoDataKamoku.OutPutKamoku <> 2 Then
                '科目として指定(勘定科目単位の場合に指定された時に補助を使用しないとき)->科目は見なかったことにする
                If Not (motochoDataKamoku.JiShiteiHojo1.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku1 = 0
                    motochoDataKamoku.JiShiteiHojo1 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo2.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku2 = 0
                    motochoDataKamoku.JiShiteiHojo2 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo3.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku3 = 0
                    motochoDataKamoku.JiShiteiHojo3 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo4.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku4 = 0
                    motochoDataKamoku.JiShiteiHojo4 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo5.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku5 = 0
                    motochoDataKamoku.JiShiteiHojo5 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo6.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku6 = 0
                    motochoDataKamoku.JiShiteiHojo6 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo7.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku7 = 0
                    motochoDataKamoku.JiShiteiHojo7 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo8.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku8 = 0
                    motochoDataKamoku.JiShiteiHojo8 = String.Empty
                End If
                If Not (motochoDataKamoku.JiShiteiHojo9.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku9 = 0
                    motochoDataKamoku.JiShiteiHojo9 = String.Empty
                End If

                ' The tenth pair follows the same rule as the nine above.
                If Not (motochoDataKamoku.JiShiteiHojo10.Trim.Equals(String.Empty)) Then
                    motochoDataKamoku.JiShiteiKamoku10 = 0
                    motochoDataKamoku.JiShiteiHojo10 = String.Empty
                End If
            End If

            '出納帳データを生成する
            resultPage1OverData = motochoLogic.GetMotochoList(userContext, KanjoMotochoSyoriKbn, PrintOutputKbn, PageGyosu, motochoDataKamoku)
            '補助簿の出納帳データを生成する
            resultPage2OverData = motochoLogic.GetMotochoList(userContext, HojoboSyoriKbn, PrintOutputKbn, PageGyosu, motochoData)
            ' Dropped after both queries, because the later steps read only the query results.
            motochoDataKamoku = Nothing
            '現金/預金（データセット）を生成する（出力対象のもの）
            genkinResultData = New CZaiMotochoResultData
            yokinResultData = New CZaiMotochoResultData
            '売上（データセット）を生成する
            uriageResultData = New CZaiMotochoResultData
            '仕入（データセット）を生成する
            kaikakeResultData = New CZaiMotochoResultData

            ' When this is Nothing, the loop is skipped and all four books come out empty.
            If Not (IsNothing(resultPage1OverData)) Then

                '勘定科目ナンバーの初期化
                Dim preJiKanjoKamokuNaibuID As Integer
                ' Uses -1 as the starting value so that the first row is never treated as already
                ' read. This holds as long as no account ID equals -1.
                preJiKanjoKamokuNaibuID = -1

                '現金/預金（データセット）に戻り値の量だけループする
                For Each genkinRow As CZaiMotochoResultData.C_ZaiMotochoResultRow In resultPage1OverData.C_ZaiMotochoResult
                    '勘定科目ナンバーの更新チェック
                    If preJiKanjoKamokuNaibuID <> genkinRow.JiKamokuNaibuID Then
                        '補助使用可能かチェックする
                        Dim shiyoKbn As Boolean = genkinRow.JiHojoShiyoKbn
                        ' table1 filters the account range masters by their KamokuNaibuID column.
                        ' For account ID 205 it reads "KamokuNaibuID=205".
                        Dim table1 As String = String.Format("KamokuNaibuID={0}", genkinRow.JiKamokuNaibuID)
                        ' table2 filters the sub-account ledger by its JiKamokuNaibuID column, so
                        ' every sub-account row of the same account is picked up.
                        Dim table2 As String = String.Format("JiKamokuNaibuID={0}", genkinRow.JiKamokuNaibuID)

                        '現金（データセット）に取得した行をインポートする
                        If NullReplace.NInt(genkinGenkinKanjoKamokuData.M_ZaiKanjoKamoku.Compute("Count(JimushoID)", table1)) > 0 Then
                            ' The cash book ignores shiyoKbn and always takes the account-level
                            ' row. The four range checks are separate Ifs, so one row can land in
                            ' several books if its account sits in several ranges.
                            genkinResultData.C_ZaiMotochoResult.ImportRow(genkinRow)
                        End If
                        '預金（データセット）に取得した行をインポートする
                        If NullReplace.NInt(genkinYokinKanjoKamokuData.M_ZaiKanjoKamoku.Compute("Count(JimushoID)", table1)) > 0 Then
                            '補助の設定がない場合

                            If False = shiyoKbn Then

                                ' Without sub-accounts, the current account-level row is copied.
                                ' preJiKanjoKamokuNaibuID is not updated, so the next row of the
                                ' same account is also processed and copied.
                                yokinResultData.C_ZaiMotochoResult.ImportRow(genkinRow)

                                '補助の設定があった場合
                            Else
                                ' With sub-accounts, every sub-account row of this account is
                                ' copied in one pass. The ID is then remembered, so later
                                ' account-level rows of the same account fall into the Else branch
                                ' and are skipped. If the sub-account result is Nothing, nothing
                                ' is copied and the ID is not remembered.
                                If False = IsNothing(resultPage2OverData) Then
                                    ' For example, for account 101 with sub-accounts, the first
                                    ' account-level row brings in all sub-account rows with
                                    ' JiKamokuNaibuID=101. The remaining account-level rows for
                                    ' 101 add nothing more.
                                    For Each yokinRow As CZaiMotochoResultData.C_ZaiMotochoResultRow In resultPage2OverData.C_ZaiMotochoResult.Select(table2)
                                        yokinResultData.C_ZaiMotochoResult.ImportRow(yokinRow)
                                    Next
                                    '読込済の勘定科目ナンバーを保持する
                                    preJiKanjoKamokuNaibuID = genkinRow.JiKamokuNaibuID
                                End If
                            End If
                        End If

                        '売上（データセット）に取得した行をインポートする
                        If NullReplace.NInt(uriageKanjoKamokuData.M_ZaiKanjoKamoku.Compute("Count(JimushoID)", table1)) > 0 Then
                            '補助の設定がない場合
                            If False = shiyoKbn Then
                                ' The receivables book follows the same split: account-level rows
                                ' without sub-accounts, and all sub-account rows of the account
                                ' otherwise.
                                uriageResultData.C_ZaiMotochoResult.ImportRow(genkinRow)
                                '補助の設定があった場合
                            Else
                                ' As with deposits, the account ID is remembered only when the
                                ' sub-account result exists, and that is what stops repeated
                                ' imports.
                                If False = IsNothing(resultPage2OverData) Then
                                    For Each yokinRow As CZaiMotochoResultData.C_ZaiMotochoResultRow In resultPage2OverData.C_ZaiMotochoResult.Select(table2)
                                        uriageResultData.C_ZaiMotochoResult.ImportRow(yokinRow)
                                    Next
                                    '読込済の勘定科目ナンバーを保持する
                                    preJiKanjoKamokuNaibuID = genkinRow.JiKamokuNaibuID
                                End If
                            End If
                        End If

                        '仕入（データセット）に取得した行をインポートする
                        If NullReplace.NInt(kaikakeKanjoKamokuData.M_ZaiKanjoKamoku.Compute("Count(JimushoID)", table1)) > 0 Then
                            '補助の設定がない場合
                            If False = shiyoKbn Then
                                ' The payables book takes the account-level row when the account
                                ' has no sub-accounts.
                                kaikakeResultData.C_ZaiMotochoResult.ImportRow(genkinRow)
                                '補助の設定があった場合
                            Else
                                ' The sub-account rows for this account are copied once, and later
                                ' rows of the account are skipped.
                                If False = IsNothing(resultPage2OverData) Then
                                    For Each yokinRow As CZaiMotochoResultData.C_ZaiMotochoResultRow In resultPage2OverData.C_ZaiMotochoResult.Select(table2)
                                        kaikakeResultData.C_ZaiMotochoResult.ImportRow(yokinRow)
                                    Next
                                    '読込済の勘定科目ナンバーを保持する
                                    preJiKanjoKamokuNaibuID = genkinRow.JiKamokuNaibuID
                                End If
                            End If
                        End If
                    Else
                        '読込済の場合はスルー
                    End If
                Next
            End If

            '現金出納帳の最終行チェック
            If genkinResultData.C_ZaiMotochoResult.Count > 0 Then
                ' Rows keep the order in which they were imported, so the last index holds the
                ' final imported row.
                Dim lastRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = _
                    CType(genkinResultData.C_ZaiMotochoResult.Rows(genkinResultData.C_ZaiMotochoResult.Count - 1),  _
                    CZaiMotochoResultData.C_ZaiMotochoResultRow)
                ' Only the final row is checked, and earlier type 71 rows stay in place.
                ' GetSuitochoMeisaiResultData would not emit a detail for a trailing 71 row
                ' anyway. Removing it means a book whose only row is a 71 row reaches that method
                ' with zero rows and is built as an empty book.
                If lastRow.Syubetsu = 71 Then
                    '最終行がデータ区分：７１（合計）の場合は、当該行を削除する
                    genkinResultData.C_ZaiMotochoResult.RemoveC_ZaiMotochoResultRow(lastRow)
                End If
            End If

            '預金出納帳の最終行チェック
            If yokinResultData.C_ZaiMotochoResult.Count > 0 Then
                ' This picks the final row of the deposit set, taken the same way as for the cash
                ' set.
                Dim lastRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = _
                    CType(yokinResultData.C_ZaiMotochoResult.Rows(yokinResultData.C_ZaiMotochoResult.Count - 1),  _
                    CZaiMotochoResultData.C_ZaiMotochoResultRow)
                ' The same trailing type 71 removal applies to the deposit book.
                If lastRow.Syubetsu = 71 Then
                    '最終行がデータ区分：７１（合計）の場合は、当該行を削除する
                    yokinResultData.C_ZaiMotochoResult.RemoveC_ZaiMotochoResultRow(lastRow)
                End If
            End If

            '売掛帳の最終行チェック
            If uriageResultData.C_ZaiMotochoResult.Count > 0 Then
                ' This picks the final row of the receivables set.
                Dim lastRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = _
                    CType(uriageResultData.C_ZaiMotochoResult.Rows(uriageResultData.C_ZaiMotochoResult.Count - 1),  _
                    CZaiMotochoResultData.C_ZaiMotochoResultRow)
                ' The same trailing type 71 removal applies to the receivables book.
                If lastRow.Syubetsu = 71 Then
                    '最終行がデータ区分：７１（合計）の場合は、当該行を削除する
                    uriageResultData.C_ZaiMotochoResult.RemoveC_ZaiMotochoResultRow(lastRow)
                End If
            End If

            '買掛帳の最終行チェック
            If kaikakeResultData.C_ZaiMotochoResult.Count > 0 Then
                ' This picks the final row of the payables set.
                Dim lastRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = _
                    CType(kaikakeResultData.C_ZaiMotochoResult.Rows(kaikakeResultData.C_ZaiMotochoResult.Count - 1),  _
                    CZaiMotochoResultData.C_ZaiMotochoResultRow)
                ' The same trailing type 71 removal applies to the payables book.
                If lastRow.Syubetsu = 71 Then
                    '最終行がデータ区分：７１（合計）の場合は、当該行を削除する
                    kaikakeResultData.C_ZaiMotochoResult.RemoveC_ZaiMotochoResultRow(lastRow)
                End If
            End If


            '帳簿の種類：現金出納帳
            result.GenkinSuitochoDs = GetSuitochoMeisaiResultData(userContext,
                                                           ZaiGtSuitochoResultData.SuitochoTypeKbn.Genkin,
                                                           genkinResultData,
                                                           basicInfoData,
                                                           komonsakiInfoData,
                                                           result.OutputStyleDs)
            '帳簿の種類：預金出納帳
            result.YokinSuitochoDs = GetSuitochoMeisaiResultData(userContext,
                                                           ZaiGtSuitochoResultData.SuitochoTypeKbn.Yokin,
                                                           yokinResultData,
                                                           basicInfoData,
                                                           komonsakiInfoData,
                                                           result.OutputStyleDs)
            '帳簿の種類：売掛帳
            result.UrikakechoDs = GetSuitochoMeisaiResultData(userContext,
                                                           ZaiGtSuitochoResultData.SuitochoTypeKbn.Urikake,
                                                           uriageResultData,
                                                           basicInfoData,
                                                           komonsakiInfoData,
                                                           result.OutputStyleDs)
            '帳簿の種類：買掛帳
            result.KaikakechoDs = GetSuitochoMeisaiResultData(userContext,
                                                           ZaiGtSuitochoResultData.SuitochoTypeKbn.Kaikake,
                                                           kaikakeResultData,
                                                           basicInfoData,
                                                           komonsakiInfoData,
                                                           result.OutputStyleDs)
            ' The combined flag is False only when none of the four books produced a detail row.
            ' One book with details is enough to make it True.
            If result.GenkinSuitochoDs.OutputDataFlg = False AndAlso result.YokinSuitochoDs.OutputDataFlg = False AndAlso _
                   result.UrikakechoDs.OutputDataFlg = False AndAlso result.KaikakechoDs.OutputDataFlg = False Then
                ' Reached when all four books are empty, whether built by MakeEmptyResultData or
                ' with no detail rows.
                result.OutputDataFlg = False
            Else
                ' At least one of the four books has output.
                result.OutputDataFlg = True
            End If
            ' Read only after all four books have been built, because each build can raise
            ' UnCheckFlg.
            result.AnMatchUmuFlg = UnCheckFlg
            ' Reads row 0 of the office basic info, so that set must hold at least one row or this
            ' line throws. Only the flag values are copied, which is why basicInfoData can be
            ' disposed in Finally.
            result.BumonKanriShiyoKbn = basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
            ' The project management setting is copied from that same row 0.
            result.ProjectKanriShiyoKbn = basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn
            ' The electronic ledger setting is copied from that same row 0.
            result.DenshiChoboShiyoKbn = basicInfoData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn

            ' Finally still runs after this Return and disposes the working sets. The result does
            ' not reference any of them.
            Return result
        Finally
            ' Locals that were never assigned because of an earlier exception are still Nothing,
            ' and the Is Nothing checks skip them.
            If Not (basicInfoData Is Nothing) Then
                'リソース解放
                basicInfoData.Dispose()
            End If
            ' The client info set is disposed once GetSuitochoMeisaiResultData has finished
            ' reading its row 0.
            If Not (komonsakiInfoData Is Nothing) Then
                'リソース解放
                komonsakiInfoData.Dispose()
            End If
            ' The four account range sets are needed only by the sorting loop.
            If Not (genkinGenkinKanjoKamokuData Is Nothing) Then
                'リソース解放
                genkinGenkinKanjoKamokuData.Dispose()
            End If
            ' This is the deposit range set.
            If Not (genkinYokinKanjoKamokuData Is Nothing) Then
                'リソース解放
                genkinYokinKanjoKamokuData.Dispose()
            End If
            ' This is the receivables range set.
            If Not (uriageKanjoKamokuData Is Nothing) Then
                'リソース解放
                uriageKanjoKamokuData.Dispose()
            End If
            ' This is the payables range set.
            If Not (kaikakeKanjoKamokuData Is Nothing) Then
                'リソース解放
                kaikakeKanjoKamokuData.Dispose()
            End If

            ' The ledger logic object is released by dropping the reference. No Dispose call is
            ' made on it.
            If Not (motochoLogic Is Nothing) Then
                'リソース解放
                motochoLogic = Nothing
            End If
            ' The account-level ledger result is disposed.
            If Not (resultPage1OverData Is Nothing) Then
                'リソース解放
                resultPage1OverData.Dispose()
            End If
            ' The sub-account ledger result is disposed.
            If Not (resultPage2OverData Is Nothing) Then
                'リソース解放
                resultPage2OverData.Dispose()
            End If

            ' The four book sets are inputs to GetSuitochoMeisaiResultData, which copies values
            ' into new rows, so they are disposed here.
            If Not (genkinResultData Is Nothing) Then
                'リソース解放
                genkinResultData.Dispose()
            End If
            ' This is the deposit book set.
            If Not (yokinResultData Is Nothing) Then
                'リソース解放
                yokinResultData.Dispose()
            End If

            ' This is the receivables book set.
            If Not (uriageResultData Is Nothing) Then
                'リソース解放
                uriageResultData.Dispose()
            End If
            ' This is the payables book set.
            If Not (kaikakeResultData Is Nothing) Then
                'リソース解放
                kaikakeResultData.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' 出納帳情報データセットから個々の出納帳用データセットを生成する。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="chohyoType">帳簿の種類</param>
    ''' <param name="motochoResultData">出納帳情報データセット</param>
    ''' <param name="basicInfo">事務所基本情報データセット</param>
    ''' <param name="komonsakiInfoData">顧問先情報データセット</param>
    ''' <param name="outputStyleData">出力様式データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetSuitochoMeisaiResultData(ByVal userContext As UserContextData, _
                                     ByVal chohyoType As ZaiGtSuitochoResultData.SuitochoTypeKbn, _
                                     ByVal motochoResultData As CZaiMotochoResultData, _
                                     ByVal basicInfo As ZaiBasicInfoData, _
                                     ByVal komonsakiInfoData As CmmKomonsakiInfoData, _
                                     ByVal outputStyleData As ZaiOutputStyleData) _
                                     As ZaiGtSuitochoResultData

        ' While True, the next row opens a new header. It is set back to True after a row of type
        ' 71, 80 or 81.
        Dim firstFg As Boolean = True '1度目のループ
        ' Sub-account use for the current header, taken from the first row whose account or sub
        ' code differs from the previous one.
        Dim isUseHojo As Boolean
        ' The sub code last seen when the header settings were recomputed. It starts empty.
        Dim preKojoCode As String
        ' The account code last seen when the header settings were recomputed. It starts at 0.
        Dim preKamokuCode As Integer
        ' Counts the headers created so far in this book. The value is passed as totalPages to
        ' both GetHeaderRow and GetMeisaiRow, which links each detail row to its header.
        Dim pagefuyo As Integer = 0
        ' Holds one row per distinct account, sub-account and tax category triple. It is used to
        ' test for the specific tax categories without scanning every ledger row.
        Dim kamokuNaibuId As DataTable
        Dim motochoResultView As DataView
        Dim headerResult As CZaiMotochoHeaderData
        Dim meisaiResult As CZaiMotochoMeisaiData
        Dim headerRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow
        Dim meisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow
        Dim resultData As ZaiGtSuitochoResultData
        Dim isTokuteiKazeiShiireUmu As Boolean

        Dim basicInfoDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Dim cmmKomonsakiInfoDataRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

        ' The detail line number within the current header. It restarts at 1 whenever a header is
        ' opened.
        Dim meiseaiRowNum As Integer

        ' One result object per book. The empty path fills this same object.
        resultData = New ZaiGtSuitochoResultData
        ''データセットに値が無かった場合の対応
        If motochoResultData Is Nothing OrElse motochoResultData.C_ZaiMotochoResult.Count = 0 Then
            '帳票データの値を設定する
            Return MakeEmptyResultData(userContext, chohyoType, resultData)
        End If

        'ヘッダーデータセットを生成する
        headerResult = New CZaiMotochoHeaderData()
        '詳細データセットを生成する
        meisaiResult = New CZaiMotochoMeisaiData()

        ' Both info sets are read at row 0, so each must hold at least one row.
        cmmKomonsakiInfoDataRow = komonsakiInfoData.M_CmmKomonsakiInfo(0)
        ' The office basic info row is passed to every GetHeaderRow call.
        basicInfoDataRow = basicInfo.M_ZaiBasicInfo(0)
        'インボイスのロジック
        isTokuteiKazeiShiireUmu = False

        '勘定科目番号・補助科目番号・課税区分の重複を除いたデータセットの生成
        motochoResultView = motochoResultData.C_ZaiMotochoResult.DefaultView
        ' Passing True to ToTable keeps only distinct combinations. For example, rows (101,5,42),
        ' (101,5,42) and (101,0,10) give two rows.
        kamokuNaibuId = motochoResultView.ToTable("DistinctTable", True, "JiKamokuNaibuID", "JiHojoNaibuID", "JiKazeiKbn")
        ' The header settings start cleared and are filled from the first row, because
        ' preKamokuCode 0 and an empty preKojoCode rarely match a real row.
        isUseHojo = False
        preKamokuCode = 0
        preKojoCode = System.String.Empty

        '事項データセットのレコード数ループ(FOR分)
        For i As Integer = 0 To motochoResultData.C_ZaiMotochoResult.Rows.Count - 1

            ' Header creation happens only at the start of a block. Rows inside a block add detail
            ' lines only.
            If firstFg = True Then
                '科目コードまたは補助コードが前の帳簿と異なる場合

                If Not motochoResultData.C_ZaiMotochoResult(i).JiKamokuCode.Equals(preKamokuCode) _
                    OrElse Not motochoResultData.C_ZaiMotochoResult(i).JiHojoCode.Equals(preKojoCode) Then

                    ' Recomputed only when the account or sub code changes. A new header for the
                    ' same account and sub code, after a type 80 or 81 row for example, reuses the
                    ' previous isUseHojo and isTokuteiKazeiShiireUmu.
                    isUseHojo = motochoResultData.C_ZaiMotochoResult(i).JiHojoShiyoKbn
                    preKamokuCode = motochoResultData.C_ZaiMotochoResult(i).JiKamokuCode
                    preKojoCode = motochoResultData.C_ZaiMotochoResult(i).JiHojoCode

                    '【条件】補助科目使用区分が有効かつ、補助科目が設定されてる場合
                    If isUseHojo Then
                        '課税区分が対象（42,43,52,53,62,63）で補助科目がセットされた入力が存在する場合

                        If kamokuNaibuId.Select(String.Format( _
                            "JiKamokuNaibuID={0} and JiHojoNaibuID={1} and JiKazeiKbn in(42,43,52,53,62,63)", _
                            motochoResultData.C_ZaiMotochoResult(i).JiKamokuNaibuID, _
                            motochoResultData.C_ZaiMotochoResult(i).JiHojoNaibuID)).Length <> 0 Then
                            ' For example, with account 101 and sub 5, a distinct row (101,5,42)
                            ' makes this True. Rows only for (101,0,42) do not, because the sub ID
                            ' must match.
                            isTokuteiKazeiShiireUmu = True
                        Else
                            isTokuteiKazeiShiireUmu = False
                        End If
                    Else
                        '補助でない時
                        '課税区分が対象（42,43,52,53,62,63）で科目がセットされた入力が存在する場合

                        If kamokuNaibuId.Select(String.Format( _
                                    "JiKamokuNaibuID={0} and JiKazeiKbn in(42,43,52,53,62,63)", _
                                    motochoResultData.C_ZaiMotochoResult(i).JiKamokuNaibuID)).Length <> 0 Then
                            ' Without sub-accounts, any sub ID under the account counts. So
                            ' (101,7,63) makes this True for account 101.
                            isTokuteiKazeiShiireUmu = True
                        Else
                            isTokuteiKazeiShiireUmu = False
                        End If
                    End If
                End If

                '①②④処理
                pagefuyo = pagefuyo + 1
                ' Detail numbering restarts with each header.
                meiseaiRowNum = 1
                '帳簿ヘッダーの行を生成する
                headerRow = headerResult.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow
                ' The header is filled from the current row, which is the first row of the block,
                ' so code, name, year and page all come from that row.
                headerRow = GetHeaderRow(userContext, chohyoType, motochoResultData.C_ZaiMotochoResult(i), headerRow, cmmKomonsakiInfoDataRow, basicInfoDataRow, outputStyleData.M_ZaiOutputStyle(0), pagefuyo, isUseHojo, isTokuteiKazeiShiireUmu)
                '出納帳ヘッダーに行を追加する
                headerResult.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(headerRow)

                ' Later rows join this header until a closing row type is seen.
                firstFg = False
            End If

            ' Types 71, 80 and 81 close the block, and the following row opens a new header. For
            ' example, types [10,10,71,10] give header 1 with details 1 and 2, then header 2 whose
            ' first detail is numbered 1.
            If motochoResultData.C_ZaiMotochoResult(i).Syubetsu = 71 _
                OrElse motochoResultData.C_ZaiMotochoResult(i).Syubetsu = 80 _
                OrElse motochoResultData.C_ZaiMotochoResult(i).Syubetsu = 81 Then
                firstFg = True
            End If

            '③処理
            If motochoResultData.C_ZaiMotochoResult(i).Syubetsu <> 71 Then

                ' Every row except type 71 becomes a detail row, including the closing types 80
                ' and 81.
                meisaiRow = meisaiResult.C_ZaiMotochoMeisai.NewC_ZaiMotochoMeisaiRow
                meisaiRow = GetMeisaiRow(motochoResultData.C_ZaiMotochoResult(i), meisaiRow, pagefuyo, meiseaiRowNum, chohyoType)

                '出納帳詳細に行を追加する
                meisaiResult.C_ZaiMotochoMeisai.AddC_ZaiMotochoMeisaiRow(meisaiRow)

                'アンマッチのチェック
                If meisaiRow.AnMatchKbn.Equals("*") Then
                    ' Sets the instance flag that CreateReportData copies into AnMatchUmuFlg after
                    ' all four books are built.
                    UnCheckFlg = True
                End If
                meiseaiRowNum = meiseaiRowNum + 1
            End If
        Next
        '----------------------------------------------------
        '戻り値データセットに順次データを設定する
        resultData.SuitochoHeaderDs = headerResult
        ' Both sets are handed over to the caller, which becomes responsible for them.
        resultData.SuitochoMeisaiDs = meisaiResult
        'データセットの明細にデータが存在しない場合は出力対象データが存在しないと判断する
        If resultData.SuitochoMeisaiDs.C_ZaiMotochoMeisai.Rows.Count = 0 Then
            ' A book can have headers but no details. For example, if every row is type 71, a
            ' header is still created and the book is marked as having no output.
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If
        ' The type is set on both the normal path and the empty path, so the caller can tell the
        ' four books apart.
        resultData.ChohyoType = chohyoType

        Return resultData
    End Function

    ''' <summary>
    ''' ヘッダー行を生成する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="chohyoType">帳簿の種類</param>
    ''' <param name="row">出納帳情報データセットの行</param>
    ''' <param name="headerRow">帳簿ヘッダーデータセットの行</param>
    ''' <param name="komonsakiInfoDataRow">顧問先情報データセットの行</param>
    ''' <param name="basicDataRow">事務所基本情報データセットの行</param>
    ''' <param name="outputStyleDataRow">出力様式の行</param>
    ''' <returns>帳簿ヘッダーデータセットの行</returns>
    ''' <remarks></remarks>
    Private Function GetHeaderRow(ByVal userContext As UserContextData, _
                                  ByVal chohyoType As ZaiGtSuitochoResultData.SuitochoTypeKbn, _
                                  ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                                  ByVal headerRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow, _
                                  ByVal komonsakiInfoDataRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                  ByVal basicDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow, _
                                  ByVal outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow, _
                                  ByVal totalPages As Integer, ByVal isUseHojo As Boolean, ByVal isTokuteiKazeiShiireUmu As Boolean) As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow
        ' Holds the tax category rows for the header's account, or for its sub-account when
        ' GetKazeiKbnData falls back to the sub-account lookup.
        Dim kazeiKbnData As ZaiKazeiKbnData
        ' Stays empty if chohyoType matches none of the four cases.
        Dim chohyoTitle As String = ""

        ' isUseHojo is passed ByVal, so forcing it False for the cash book changes only this call.
        ' It clears the sub-account header fields and limits the tax lookup to the account.
        Select Case chohyoType
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Genkin
                chohyoTitle = "現金出納帳"
                '現金勘定科目を出力する場合は、補助科目を使用しない
                isUseHojo = False
            ' The deposit book keeps the sub-account setting it was given.
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Yokin
                chohyoTitle = "預金出納帳"
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Urikake
                chohyoTitle = "売掛帳"
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Kaikake
                chohyoTitle = "買掛帳"
        End Select

        ' Receives the header counter from GetSuitochoMeisaiResultData, so this is the number of
        ' the header within its book at the time it was created.
        headerRow.TotalPage = totalPages
        ' The title comes from the Select Case above.
        headerRow.Title = chohyoTitle
        ' The client code and name come from the user context, not from the client info row.
        headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        headerRow.KomonsakiName = userContext.Komonsaki.Name
        ' Account code and name come from the first row of the block.
        headerRow.KamokuCode = row.JiKamokuCode
        ' Removes both half-width and full-width spaces. For example, "現 金" becomes "現金".
        headerRow.KamokuHyojiName = Replace(Replace(row.JiHyojiName, " ", ""), "　", "")
        ' The page number comes from the ledger row.
        headerRow.Page = row.Page
        '項目文字列生成
        If isUseHojo Then
            ' With sub-accounts, the header shows a label, the sub code and a space-stripped sub
            ' name.
            headerRow.Bunrui = "補助:"
            headerRow.BunruiCode = row.JiHojoCode
            headerRow.BunruiHyojiName = Replace(Replace(row.JiHojoHyojiName, " ", ""), "　", "")
        Else
            ' Without sub-accounts, the three sub-account columns are set to null rather than to
            ' empty strings.
            headerRow.SetBunruiNull()
            headerRow.SetBunruiCodeNull()
            headerRow.SetBunruiHyojiNameNull()
        End If
        ' The year is taken from the ledger row.
        headerRow.Nen = row.MotoYY

        ' The lookup uses the local isUseHojo, so the cash book always uses the account-level tax
        ' data.
        kazeiKbnData = GetKazeiKbnData(userContext, row, isUseHojo)

        ' With no tax row, the name and footer are blank and KazeiKbnShosaiDispKbn is left unset.
        If kazeiKbnData.M_ZaiKazeiKbn.Count = 0 Then
            headerRow.KazeiKbnName = ""
            headerRow.Footer = ""
        Else
            ' Only the first tax row is used. It feeds the header name, the footer text from
            ' GetOutputKazeiKbnInfo (built from the style settings, client settings and
            ' isTokuteiKazeiShiireUmu), and the detail display flag.
            Dim kazeiData As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = kazeiKbnData.M_ZaiKazeiKbn(0)

            '顧問先情報の課税区分が「0」でない場合、または事務所基本情報の免税消費税計算区分が有効な場合
            'ヘッダー項目３：消費税の課税区分を設定する

            If Not komonsakiInfoDataRow.KazeiKbn.Equals("0") OrElse basicDataRow.MenzeiShohizeiCalcKbn Then
                ' Tax category 0 leaves the name blank even when the client or office condition
                ' above is met. Otherwise, display name 1 or 3 is chosen by the client's purchase
                ' deduction apportioning flag.
                If Not kazeiData.KazeiKbn = 0 Then
                    'ヘッダー項目３：消費税の課税区分の表示名を設定する
                    If komonsakiInfoDataRow.ShirekojoAnbunKbn = False Then
                        '仕入控除按分区分が無効の場合は表示名1を設定
                        headerRow.KazeiKbnName = kazeiData.HyojiName1
                    Else
                        '仕入控除按分区分が有効の場合は表示名3を設定
                        headerRow.KazeiKbnName = kazeiData.HyojiName3
                    End If
                Else
                    '上記以外の場合、ヘッダー項目３を設定しない
                    headerRow.KazeiKbnName = ""
                End If
            Else
                ' When the client's tax category is "0" and the office exemption flag is off, no
                ' name is shown. The footer is still built below.
                headerRow.KazeiKbnName = ""
            End If

            '課税区分情報の出力内容を取得する
            Dim outputCommonLogic As New ZaiFw2OutputCommonLogic

            'フッター項目に課税区分情報を設定する
            headerRow.Footer = outputCommonLogic.GetOutputKazeiKbnInfo(outputStyleDataRow.MotoShohizeiOutputKbn _
                                                                       , outputStyleDataRow.MotoKazeiKbnOutputKbn _
                                                                       , kazeiData.SeikyuYukoKbn _
                                                                       , komonsakiInfoDataRow.ShirekojoAnbunKbn _
                                                                       , komonsakiInfoDataRow.KazeiKbn _
                                                                       , basicDataRow.MenzeiShohizeiCalcKbn _
                                                                       , kazeiData.KazeiKbn _
                                                                       , isTokuteiKazeiShiireUmu, False)
            '課税事業者かつ仕入課税区分に移項する場合
            If komonsakiInfoDataRow.ShirekojoAnbunKbn = True AndAlso IsShireKazeiKbn(kazeiData.KazeiKbn) Then
                '補足
                '現金出納帳,預金出納帳,売掛帳,買掛帳,の課税区分出力対象が仕入系課税区分の場合、明細に消費税額を出力します。

                'ヘッダー. 課税区分詳細表示フラグに表示する旨設定する
                headerRow.KazeiKbnShosaiDispKbn = True

            Else
                'ヘッダー. 課税区分詳細表示フラグに表示しない旨設定する
                headerRow.KazeiKbnShosaiDispKbn = False
            End If

        End If

        ' The row passed in is filled in place and returned, and the caller adds it to the header
        ' table.
        Return headerRow

    End Function

    ''' <summary>
    ''' 明細行を生成する
    ''' </summary>
    ''' <param name="row">事項データセットの行</param>
    ''' <param name="meisaiRow">帳簿明細データセットの行</param>
    ''' <returns>帳簿明細データセットの新行</returns>
    ''' <remarks></remarks>
    Private Function GetMeisaiRow(ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                                  ByVal meisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow, _
                                  ByVal totalPages As Integer, _
                                  ByVal meisaiRowNum As Integer, _
                                  ByVal chohyoType As ZaiGtSuitochoResultData.SuitochoTypeKbn) As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow

        ' Carries the header counter, so each detail row can be matched to the header it was
        ' created under.
        meisaiRow.TotalPage = totalPages
        ' The line number within the current header, starting at 1.
        meisaiRow.Row = meisaiRowNum
        ' Date, serial number and slip number are copied straight from the ledger row.
        meisaiRow.Tsukihi = row.MotoMMDD
        meisaiRow.SerialNumber = row.SerialNumber
        meisaiRow.DenpyoNumber = row.DenpyoNumber
        ' The account and sub-account columns of a detail come from the counter account, while the
        ' header shows the book's own account.
        meisaiRow.KamokuCode = row.AiteKamokuCode
        ' Counter account names lose half-width and full-width spaces, just as the header names
        ' do.
        meisaiRow.KamokuHyojiName = Replace(Replace(row.AiteHyojiName, " ", ""), "　", "")
        meisaiRow.JiBumonCode = row.JiBumonCode
        meisaiRow.AiteBumonCode = row.AiteBumonCode
        ' Counter sub-account data is copied without checking whether it is in use.
        meisaiRow.HojoShiyoKbn = row.AiteHojoShiyoKbn
        meisaiRow.HojoCode = row.AiteHojoCode
        ' The sub-account name is stripped of both kinds of spaces.
        meisaiRow.HojoHyojiName = Replace(Replace(row.AiteHojoHyojiName, " ", ""), "　", "")
        meisaiRow.Tekiyo = row.Tekiyo
        ' The tax category and rate display names are copied as text.
        meisaiRow.JiJodanInputKazeiKbnName = row.JiJodanInputKazeiKbnName
        meisaiRow.JiGedanZeiritsuKbnName = row.JiGedanZeiritsuKbnName

        ' For the payables book, the debit and credit amounts are swapped. For example, a ledger
        ' debit of 1000 and credit of 0 print as debit 0 and credit 1000.
        If chohyoType = ZaiGtSuitochoResultData.SuitochoTypeKbn.Kaikake Then
            meisaiRow.NKariKingaku = row.NMotoKashiKingaku
            meisaiRow.NKashiKingaku = row.NMotoKariKingaku
            '借方計:税込、かつ免税事業者ではない

            If row.JiInputKbn = "2" AndAlso Not row.IsMenzei Then
                '借方金額がNULL値でない場合、消費税額は登録時の５項目の計算に従うため、元帳の消費税額に基づいて税額を入力する
                If Not meisaiRow.IsKariKingakuNull Then
                    ' The tax amounts follow the same swap, so debit tax comes from the ledger's
                    ' credit tax. Tax is set only when the input kind is "2" and the row is not
                    ' exempt. Otherwise, both tax columns are left as the new row created them.
                    meisaiRow.NKariShohizeiKingaku = row.NMotoKashiShohizeiKingaku
                    '借方金額がNULL値の場合、何も設定しない
                Else
                    meisaiRow.IsKariShohizeiKingakuNull()
                End If
                If Not meisaiRow.IsKashiKingakuNull Then
                    ' The credit tax is taken from the ledger's debit tax.
                    meisaiRow.NKashiShohizeiKingaku = row.NMotoKariShohizeiKingaku
                Else
                    meisaiRow.IsKashiShohizeiKingakuNull()
                End If
            End If
        Else
            ' All other books keep the ledger's sides as they are.
            meisaiRow.NKariKingaku = row.NMotoKariKingaku
            meisaiRow.NKashiKingaku = row.NMotoKashiKingaku
            '借方計:税込、かつ免税事業者ではない

            If row.JiInputKbn = "2" AndAlso Not row.IsMenzei Then
                '借方金額がNULL値でない場合、消費税額は登録時の５項目の計算に従うため、元帳の消費税額に基づいて税額を入力する
                If Not meisaiRow.IsKariKingakuNull Then
                    ' Without the swap, each tax amount comes from its own side.
                    meisaiRow.NKariShohizeiKingaku = row.NMotoKariShohizeiKingaku
                Else
                    '借方金額がNULL値の場合、何も設定しない
                    meisaiRow.IsKariShohizeiKingakuNull()
                End If
                If Not meisaiRow.IsKashiKingakuNull Then
                    ' The credit tax is taken from the ledger's credit tax.
                    meisaiRow.NKashiShohizeiKingaku = row.NMotoKashiShohizeiKingaku
                Else
                    meisaiRow.IsKashiShohizeiKingakuNull()
                End If
            End If
        End If

        ' The balance is copied unchanged for every book, with no swap.
        meisaiRow.NZandaka = row.NZandaka

        ' Row type, mismatch mark, exemption flag and invoice name are copied as they are.
        ' GetSuitochoMeisaiResultData reads AnMatchKbn from here.
        meisaiRow.Syubetsu = row.Syubetsu
        meisaiRow.AnMatchKbn = row.AnMatchKbn
        meisaiRow.IsMenzei = row.IsMenzei
        meisaiRow.JiInvoceAddName = row.JiInvoceAddName
        Return meisaiRow

    End Function

    ''' <summary>
    ''' データが存在しない場合、空のデータを生成します。
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="chohyoType"></param>
    ''' <param name="resultData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeEmptyResultData(ByVal userContext As UserContextData,
                                        ByVal chohyoType As ZaiGtSuitochoResultData.SuitochoTypeKbn,
                                        ByVal resultData As ZaiGtSuitochoResultData) As ZaiGtSuitochoResultData
        ' Only the title and client fields are filled on this header. All other columns keep
        ' whatever the new row was created with.
        Dim headerRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow

        ' A book with no source rows still gets one header row and an empty detail set, so the
        ' caller always receives both sets.
        resultData.SuitochoHeaderDs = New CZaiMotochoHeaderData()
        resultData.SuitochoMeisaiDs = New CZaiMotochoMeisaiData()
        ' The row is created from the new header table and added to it below.
        headerRow = resultData.SuitochoHeaderDs.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow

        Select Case chohyoType
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Genkin
                headerRow.Title = "現金出納帳"
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Yokin
                headerRow.Title = "預金出納帳"
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Urikake
                headerRow.Title = "売掛帳"
            Case ZaiGtSuitochoResultData.SuitochoTypeKbn.Kaikake
                headerRow.Title = "買掛帳"
        End Select

        ' TotalPage is fixed at 1 because exactly one header row exists.
        headerRow.TotalPage = 1
        ' The client code and name come from the user context, as they do on normal headers.
        headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        headerRow.KomonsakiName = userContext.Komonsaki.Name

        ' This is the only header row in the set.
        resultData.SuitochoHeaderDs.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(headerRow)

        resultData.ChohyoType = chohyoType
        ' With OutputDataFlg False, this book does not by itself make the combined result in
        ' CreateReportData count as having output.
        resultData.OutputDataFlg = False
        Return resultData
    End Function

    ''' <summary>
    ''' 消費税区分情報を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="row"></param>
    ''' <param name="isUseHojo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKazeiKbnData(ByVal userContext As UserContextData, ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow, ByVal isUseHojo As Boolean) As ZaiKazeiKbnData
        ' One data access object serves both the account lookup and the sub-account lookup.
        Dim dac As New Jalnorex.Ixvorio.Zai.Fw2.DataAccess.ZaiFw2KazeiKbnDac
        Dim kazeiKbnDataOfHojo As ZaiKazeiKbnData
        ' The first lookup is always by office, client and account internal ID.
        Dim kazeiKbnData As ZaiKazeiKbnData = dac.SelectInfoKazeiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.JiKamokuNaibuID, Nothing, Nothing, 0)

        ' AndAlso short-circuits, so row 0 is read only when the account lookup returned at least
        ' one row. The sub-account lookup runs only when sub-accounts are used and that first
        ' row's category is 99.
        If isUseHojo AndAlso (0 < kazeiKbnData.M_ZaiKazeiKbn.Count) AndAlso (kazeiKbnData.M_ZaiKazeiKbn(0).KazeiKbn = 99) Then
            '消費税が「その他」で補助科目を使用する場合、勘定科目＋補助科目の内部IDで再検索し、
            'データがあればそのデータを採用し、データが無い場合は勘定科目の内部IDで取得した値を採用する
            kazeiKbnDataOfHojo = dac.SelectInfoHojoKazeiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.JiKamokuNaibuID, row.JiHojoNaibuID, Nothing, Nothing, 0)
            ' An empty sub-account result keeps the account-level data. For example, if account
            ' 101 has category 99 and sub 5 has no row of its own, the account row is used.
            If 0 < kazeiKbnDataOfHojo.M_ZaiKazeiKbn.Count Then
                kazeiKbnData = kazeiKbnDataOfHojo
            End If
        End If
        ' The returned set holds whichever lookup was chosen.
        Return kazeiKbnData
    End Function

    ''' <summary>
    ''' 入力された消費税区分が仕入の対象となる消費税区分かのチェック
    ''' </summary>
    ''' <param name="kazeiKbn">消費税区分</param>
    ''' <returns>True:仕入の対象となる消費税区分である</returns>
    ''' <remarks></remarks>
    Private Function IsShireKazeiKbn(ByVal kazeiKbn As Integer) As Boolean
        ' Returns True for exactly 21 codes: 40 to 45, 50 to 55, 60 to 65, and 74 to 76. For
        ' example, 43 gives True and 46 gives False.
        Select Case kazeiKbn
            Case 40, 41, 42, 43, 44, 45 _
                , 50, 51, 52, 53, 54, 55 _
                , 60, 61, 62, 63, 64, 65 _
                , 74, 75, 76
                '仕入の対象となる消費税区分の場合
                Return True
            ' Every other value, including 0 and 99, is not treated as a purchase category, so the
            ' header's detail display flag becomes False.
            Case Else
                Return False
        End Select
    End Function

End Class
