' Builds the per-department monthly balance summary report. CreateReportData loads the output
' settings, the department range, the report layout rows, the per-department balances and the
' month information. As soon as any of these is missing, it returns an empty error result.
' Balances come from GetBumonGokeiZandakaData, which puts account-level rows (KamokuKbn "0") and
' recalculated total rows (KamokuKbn "1") into one table. For each department, in BumonCode order,
' MakeBumonZandakaTangetsuMeisai walks the layout rows and calls MakeGokeiZandakaData to sum the
' balance rows behind one layout line. MakeGokeiZandakaData leaves its chosen layout row and the
' count of summed accounts in the fields checkchohyoOrderExRow and gosanCount, which the caller
' reads right after the call, so that order must be kept.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Math = Jalnorex.Ixvorio.Framework.Library.Math

''' <summary>
''' 部門別残高総括表を作成する
''' </summary>
''' <remarks></remarks>
Public Class ZaiBmZandakaTangetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region " Const "
    ''' <summary>
    ''' Report number 1 is used twice: GetChohyoOrderExData passes it to
    ''' VZaiChohyoOrderExDac.SelectInfo to load this report's layout rows, and CreateReportData
    ''' stores it in the result's ChohyoNumber on the success path; the error results built by
    ''' MakeErrorResultData do not set it.
    ''' </summary>
    Private Const ChohyoNumber As Integer = 1
#End Region

#Region " メンバー変数 "
    ''' <summary>
    ''' Layout row chosen by the latest MakeGokeiZandakaData call: the first mapped row when one
    ''' balance row matched, or, among several summed accounts, the one with the smallest
    ''' KamokuCodeChar. MakeBumonZandakaTangetsuMeisai reads its KamokuCode, display names and
    ''' signed names right after that call, so the value only belongs to the detail line being built
    ''' and is replaced by the next call.
    ''' </summary>
    Private checkchohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>
    ''' Number of balance rows that passed the all-zero test in the multi-row branch of the latest
    ''' MakeGokeiZandakaData call; it is reset to 0 at the start of every call and stays 0 in the
    ''' single-row branch. A value above 1 together with CodeOutputKbn "0" prints "****" instead of
    ''' an account code. Example: three mapped accounts, one of them all zero, give 2 and so mask
    ''' the code.
    ''' </summary>
    Private gosanCount As Integer
#End Region

    ''' <summary>
    ''' 部門別残高総括表帳票の作成
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分　ここを元に期情報を取得する</param>
    ''' <param name="tsukisu">作成する帳票の月数</param>
    ''' <param name="kingakuTanni">金額単位区分　0:円 1:千円</param>
    ''' <param name="fromBumonCode"></param>
    ''' <param name="toBumonCode"></param>
    ''' <returns>出力用DS</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsukisu As Integer, ByVal kingakuTanni As Integer, fromBumonCode As String, toBumonCode As String) As ZaiBmZandakaTangetsuOutputResultData

        ' One result object travels through every step; the early exits below hand it to
        ' MakeErrorResultData, so values already stored on it, such as OutputStyleDs, stay in the
        ' error result.
        Dim resultDS As New ZaiBmZandakaTangetsuOutputResultData()

        ' === 出力設定情報取得処理 ===
        resultDS.OutputStyleDs = (New ZaiOutputStyleDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Only the first output style row is read, so SelectInfo is expected to return at least
        ' one; its ShisanhyoSonekiKariKashiKbn later decides how debit and credit movements are
        ' shown for layout rows whose HasseiHyogenKbn is "0".
        Dim OutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = resultDS.OutputStyleDs.M_ZaiOutputStyle(0)

        '' === 部門情報取得 ===
        Dim komonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData = GetBumonData(userContext, fromBumonCode, toBumonCode)
        ' データの有無チェック
        If komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            ' データなしの場合はエラー用のリストをセット
            resultDS = MakeErrorResultData(resultDS)
            ' Each missing input below ends the same way: empty header and detail datasets with
            ' OutputDataFlg False, so the result signals "nothing to print" by the flag rather
            ' than by an exception.
            Return resultDS
        End If

        ' Select with an empty filter and the sort "BumonCode" returns every department row
        ' ordered by code, so departments appear in the report in BumonCode order whatever order
        ' the data access class returned them in.
        Dim sortedKomonsakiBumonRows As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow() = DirectCast(komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode"), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
        ' bumonNaibuIdList keeps the internal IDs in that sorted order; it drives both the balance
        ' query in GetBumonGokeiZandakaData and the per-department loop below, so detail rows end
        ' up grouped by department, which the KasenKbn pass at the end relies on.
        Dim bumonNaibuIdList(sortedKomonsakiBumonRows.Length - 1) As Integer
        For i As Integer = 0 To sortedKomonsakiBumonRows.Length - 1
            bumonNaibuIdList(i) = sortedKomonsakiBumonRows(i).BumonNaibuID
        Next i


        '' === 帳票定義情報取得処理 ===
        Dim chohyoOrderExData As VZaiChohyoOrderExData = Me.GetChohyoOrderExData(userContext)
        ' データの有無チェック
        If chohyoOrderExData.V_ZaiChohyoOrderEx.Count = 0 Then
            ' データなしの場合はエラー用のリストをセット
            resultDS = MakeErrorResultData(resultDS)
            ' GetChohyoOrderExData has already dropped rows by HyoKbn and usage flags, so this
            ' check also fires when the stored layout had rows but every one of them was excluded.
            Return resultDS
        End If

        '' 部門合計残高情報取得
        Dim bumonGokeiZandakaData As CZaiBumonGokeiZandakaData = GetBumonGokeiZandakaData(userContext, kiKbn, bumonNaibuIdList)
        ' The merged table holds both account-level and total rows for all listed departments; an
        ' empty table means no department has balance data for the period, and the report is
        ' abandoned rather than printed with empty lines.
        If bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Count = 0 Then
            ' データなしの場合はエラー用のリストをセット
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        '' 月数情報取得
        Dim tsukisuData As CZaiTsukisuData = GetTsukisuData(userContext, kiKbn)
        ' The month table for the period is loaded once here and filtered in memory below; even a
        ' non-empty table leads to the error result when it has no valid row for the requested
        ' month.
        If tsukisuData.C_ZaiTsukisu.Count = 0 Then
            ' データなしの場合はエラー用のリストをセット
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        '' 指定した月数のデータのみ抽出
        Dim tsukiSuDataRows As CZaiTsukisuData.C_ZaiTsukisuRow() = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND YukoKbn = 1 AND Tsukisu = {1}", kiKbn, tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())
        If 0 = tsukiSuDataRows.Length Then
            ' データなしの場合はエラー用のリストをセット
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        '' === ヘッダー部設定 ===
        resultDS.BumonZandakaTangetsuHeaderDs = MekeBumonZandakaTangetsuHeader(userContext, tsukisu, kingakuTanni, tsukiSuDataRows(0))

        '' 合計科目情報取得
        Dim gokeiKamokuDataJunUriage As ZaiGokeiKamokuData = GetGokeiKamokuKamokuDataJunUriage(userContext)

        '' === 明細部設定 ===
        '' 帳票マッピングリストのGyokbn 0:科目の場合、帳票設定マスタより勘定科目for文
        ''                              2:合計の場合、帳票設定マスタより合計科目for文

        Dim bumonZandakaTangetsuMeisaiData As New CZaiBumonZandakaTangetsuMeisaiData
        ' CaseSensitive makes string comparisons inside this dataset's filter expressions
        ' case-sensitive; the same dataset object is handed to MakeBumonZandakaTangetsuMeisai and
        ' returned from it, so the setting stays in force for every row added across departments.
        bumonZandakaTangetsuMeisaiData.CaseSensitive = True

        '' １部門ずつ処理
        For i As Integer = 0 To bumonNaibuIdList.Length - 1

            '' 集計する時の分母の額を求める
            Dim koseihiDenominator As Decimal = 0
            '' 合計科目情報あり？
            If Not gokeiKamokuDataJunUriage Is Nothing Then
                '' 構成比分母の額取得（純売上）
                koseihiDenominator = GetKoseihiDenominatorJunUriage(userContext, tsukisu, bumonNaibuIdList(i), bumonGokeiZandakaData, gokeiKamokuDataJunUriage, chohyoOrderExData)
            End If

            ' The variable is reused to hold only the rows of the current department;
            ' MakeBumonZandakaTangetsuMeisai takes the code and name from element 0, and since
            ' each ID in bumonNaibuIdList came from this table, the array has at least one row.
            sortedKomonsakiBumonRows = DirectCast(komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID = {0}", bumonNaibuIdList(i))), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

            ' The dataset from the previous department goes in and comes back with this
            ' department's rows appended: first the HyoKbn 3 and 4 lines, then the HyoKbn 5 lines,
            ' each by GyoRenban. koseihiDenominator stays 0 when no net sales total item was
            ' found, which makes every Uriagehi of this department 0.
            bumonZandakaTangetsuMeisaiData = MakeBumonZandakaTangetsuMeisai(tsukisu, kingakuTanni, bumonNaibuIdList(i), chohyoOrderExData, bumonGokeiZandakaData, sortedKomonsakiBumonRows, OutputStyleRow, koseihiDenominator, bumonZandakaTangetsuMeisaiData)
        Next i

        '' 頭からforするのと小計などの処理の関係で最終行はチェックする必要がない
        Dim startBumonCode As String

        ' startBumonCode starts as the department code of the first detail row. Rows are grouped
        ' by department in the order of bumonNaibuIdList. With no rows it stays unassigned,
        ' but then the loop below does not run.
        If Not bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai.Count = 0 Then
            startBumonCode = bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(0).BumonCode
        End If

        '' 最終行の小計貸借区分を上書きする処理
        Dim startKasenKbn As Integer
        ' The loop stops at Count - 2 because each row is compared with the row after it, and
        ' the last row has none. When the next row has a larger KasenKbn and the same
        ' department as startBumonCode, this row takes that value, so 0, 0, 2 becomes 0, 2, 2. The
        ' change never travels further up.
        For i As Integer = 0 To bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai.Count - 2
            startKasenKbn = bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(i).KasenKbn
            startBumonCode = bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(i).BumonCode

            ' startBumonCode holds the department of the current row, so only a next row of the
            ' same department passes its larger KasenKbn back.
            If startKasenKbn < bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(i + 1).KasenKbn Then
                If startBumonCode = bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(i + 1).BumonCode Then
                    ' The loop moves forward, so a row raised here is then compared with its own
                    ' successor using its new value. Example: KasenKbn 0, 1, 2 in one department:
                    ' i = 0 gives 1, 1, 2 and i = 1 gives 1, 2, 2.
                    bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(i).KasenKbn = bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(i + 1).KasenKbn
                Else
                    startBumonCode = bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai(i + 1).BumonCode
                End If
            End If
        Next i

        ' The detail dataset is attached even when it has no rows; in that case the If below does
        ' not run and OutputDataFlg is not set to True.
        resultDS.BumonZandakaTangetsuMeisaiDs = bumonZandakaTangetsuMeisaiData

        '' データがある場合には出力データがある印をつける
        If Not bumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisai.Count = 0 Then
            resultDS.OutputDataFlg = True
        End If

        '' 帳票番号をセット
        resultDS.ChohyoNumber = ChohyoNumber

        ' Only this success path sets ChohyoNumber; header and detail are both filled, although
        ' the detail can still be empty when every line was all zero and skipped.
        Return resultDS
    End Function

    ''' <summary>
    ''' エラー関連の値設定
    ''' </summary>
    ''' <param name="resultDS">出力用DS</param>
    ''' <returns>出力用DS</returns>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmZandakaTangetsuOutputResultData) As ZaiBmZandakaTangetsuOutputResultData
        ' Replaces header and detail with new empty datasets, so on this path the caller gets
        ' empty datasets, not Nothing, and OutputDataFlg False; it returns the same object it was
        ' given, with OutputStyleDs left as it was.
        resultDS.BumonZandakaTangetsuHeaderDs = New CZaiBumonZandakaTangetsuHeaderData
        resultDS.BumonZandakaTangetsuMeisaiDs = New CZaiBumonZandakaTangetsuMeisaiData
        resultDS.OutputDataFlg = False
        Return resultDS
    End Function

    ''' <summary>
    ''' 部門情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>部門情報データセット</returns>
    ''' <remarks></remarks>
    Private Function GetBumonData(ByVal userContext As UserContextData, fromBumonCode As String, toBumonCode As String) As CmmZaiKomonsakiBumonInfoData
        Dim cmmZaiKomonsakiBumonInfoDac As New CmmFw2ZaiKomonsakiBumonInfoDac
        ' The from and to department codes bound the range, and the arguments "0", "2", Nothing,
        ' Nothing and 0 are passed to the data access method as they stand; DirectCast requires
        ' the returned object to be a CmmZaiKomonsakiBumonInfoData.
        Dim komonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData = DirectCast(cmmZaiKomonsakiBumonInfoDac.SelectInfoFw2BumonForZandakaOutput(userContext.JimushoID, userContext.Komonsaki.NaibuID, "0", "2", fromBumonCode, toBumonCode, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)
        Return komonsakiBumonInfoData
    End Function

    ''  現在の理財科目設定に沿った帳票定義情報を取得する
    ''' <summary>
    ''' 帳票定義情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>帳票定義情報データセット</returns>
    ''' <remarks></remarks>
    Private Function GetChohyoOrderExData(ByVal userContext As UserContextData) As VZaiChohyoOrderExData
        '' 帳票定義情報取得
        Dim chohyoOrderExDac As New VZaiChohyoOrderExDac
        ' Loads all layout rows of report number ChohyoNumber for this office and client; they are
        ' then sorted and filtered into a new dataset, so callers only ever see the accepted rows.
        Dim chohyoOrderExData As VZaiChohyoOrderExData = DirectCast(chohyoOrderExDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, ChohyoNumber, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        '' 帳票定義情報並び替え
        Dim sortedChohyoOrderExRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow() = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("", "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        '' 条件に該当する帳票設定情報のみ抽出
        Dim resultChohyoOrderExData As New VZaiChohyoOrderExData
        Dim addFlg As Boolean
        ' Rows are visited in GyoRenban, KamokuCodeChar, GokeiCodeChar order, and because accepted
        ' rows are appended in that order, the returned table keeps it.
        For i As Integer = 0 To sortedChohyoOrderExRows.Length - 1
            addFlg = True

            ' The rules are: HyoKbn 1 or 2 is always dropped; an account line (GyoKbn "0") is kept
            ' only when KamokuShiyoKbn is "1"; a total line (GyoKbn "2") only when GokeiShiyoKbn
            ' is "1"; any other GyoKbn is kept. Example: HyoKbn 3, GyoKbn "2", GokeiShiyoKbn "0"
            ' is dropped.
            If sortedChohyoOrderExRows(i).HyoKbn = 1 OrElse sortedChohyoOrderExRows(i).HyoKbn = 2 Then
                addFlg = False
            ElseIf sortedChohyoOrderExRows(i).GyoKbn.Equals("0") Then
                If Not sortedChohyoOrderExRows(i).KamokuShiyoKbn = "1" Then
                    addFlg = False
                End If
            Else
                If sortedChohyoOrderExRows(i).GyoKbn.Equals("2") Then
                    If Not sortedChohyoOrderExRows(i).GokeiShiyoKbn = "1" Then
                        addFlg = False
                    End If
                End If
            End If

            If addFlg = True Then
                Dim resultRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = resultChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                ' The new row is created by the result table and filled through
                ' CopychohyoOrderExRow, so it belongs to resultChohyoOrderExData rather than to
                ' the loaded dataset.
                resultRow = Me.CopychohyoOrderExRow(resultRow, sortedChohyoOrderExRows(i))
                resultChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(resultRow)
            End If

        Next i

        ' GetSeifuKingaku and MakeBumonZandakaTangetsuMeisai later search this filtered dataset by
        ' InyoKamokuNaibuID, HyoKbn and GyoRenban, so excluded rows can neither supply a sign nor
        ' produce a detail line.
        Return resultChohyoOrderExData
    End Function

    ''' <summary>
    '''  ZaiChohyoOrderExデータのコピー
    ''' </summary>
    ''' <param name="targetRow"></param>
    ''' <param name="sourceRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CopychohyoOrderExRow(ByVal targetRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal sourceRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' Assigning ItemArray copies every column value by position; it lines up because both rows
        ' come from V_ZaiChohyoOrderEx tables of the same typed schema. The returned row is the
        ' same object that was passed in.
        targetRow.ItemArray = sourceRow.ItemArray
        Return targetRow
    End Function

    ''' <summary>
    ''' 部門合計残高情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="bumonList">部門リスト</param>
    ''' <returns>部門合計残高データ</returns>
    ''' <remarks></remarks>
    Private Function GetBumonGokeiZandakaData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal bumonList As Integer()) As CZaiBumonGokeiZandakaData
        Dim resultGokeiZandakaData As CZaiBumonGokeiZandakaData
        Dim zaiZandakaLogic As New ZaiFw2ZandakaLogic
        ' The allocation helper returns a plain DataSet whose first table carries account columns;
        ' the "1" and False arguments are passed as they stand, and the steps below reshape that
        ' table so its rows can be imported into C_ZaiBumonGokeiZandaka.
        Dim bumonZandakaHaifuInfoDs As DataSet = zaiZandakaLogic.GetBumonZandakaHaifuInfo(userContext, kiKbn, bumonList, "1", False)

        ''列名を合わせる処理
        bumonZandakaHaifuInfoDs.Tables(0).Columns.Remove("KariKashiKbn")
        ' After dropping KariKashiKbn and adding KamokuKbn, the Kamoku columns are renamed to
        ' their Gokei names, so the account IDs, codes and names line up by column name with
        ' GokeiNaibuID, GokeiCode, GokeiCodeChar and GokeiHyojiName of the target table.
        bumonZandakaHaifuInfoDs.Tables(0).Columns.Add("KamokuKbn")
        bumonZandakaHaifuInfoDs.Tables(0).Columns("KamokuNaibuID").ColumnName = "GokeiNaibuID"
        bumonZandakaHaifuInfoDs.Tables(0).Columns("KamokuCode").ColumnName = "GokeiCode"
        bumonZandakaHaifuInfoDs.Tables(0).Columns("KamokuCodeChar").ColumnName = "GokeiCodeChar"
        bumonZandakaHaifuInfoDs.Tables(0).Columns("KamokuHyojiName").ColumnName = "GokeiHyojiName"

        ''台帳の合計科目をマージする処理
        resultGokeiZandakaData = New CZaiBumonGokeiZandakaData
        For Each row As DataRow In bumonZandakaHaifuInfoDs.Tables(0).Rows
            ' Rows from the allocation data are tagged KamokuKbn "0";
            ' MakeBumonZandakaTangetsuMeisai filters with KamokuKbn = 0 for account lines and
            ' KamokuKbn = 1 for total lines, so these tags decide which rows a layout line can
            ' find.
            row.Item("KamokuKbn") = "0"
            resultGokeiZandakaData.C_ZaiBumonGokeiZandaka.ImportRow(row)
        Next

        ''再集計
        Dim zandakaIDs As CZaiBumonGokeiZandakaData = zaiZandakaLogic.AddGokeiBumonZandakaInfo(userContext, bumonList, resultGokeiZandakaData, True)
        zaiZandakaLogic = Nothing

        ''部門集計の残高・配賦値をマージする処理
        For Each row As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow In zandakaIDs.C_ZaiBumonGokeiZandaka.Rows
            ' AddGokeiBumonZandakaInfo received the account rows just built and returned total
            ' rows for the listed departments; each is tagged "1" before import, so the final
            ' table holds both kinds side by side, distinguished only by KamokuKbn.
            row.KamokuKbn = "1"
            resultGokeiZandakaData.C_ZaiBumonGokeiZandaka.ImportRow(row)
        Next

        ' The returned table mixes both kinds for every department; GetGokeiKamokuZandakaDataRow
        ' and MakeBumonZandakaTangetsuMeisai narrow it by GokeiNaibuID and BumonNaibuID and, for
        ' layout lines, by KamokuKbn.
        Return resultGokeiZandakaData
    End Function

    ''' <summary>
    ''' 月数情報取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>月数情報データセット</returns>
    ''' <remarks></remarks>
    Private Function GetTsukisuData(ByVal userContext As UserContextData, ByVal kiKbn As Integer) As CZaiTsukisuData
        ' The month information is returned exactly as GetTsukiInfo produced it; CreateReportData
        ' then filters it by YukoKbn and the requested month.
        Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic()
        '' 月数情報取得
        Dim tsukisuData As CZaiTsukisuData = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)

        Return tsukisuData
    End Function

    ''' <summary>
    ''' 出力用DSにヘッダー部を設定する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisu">作成する帳票の月数</param>
    ''' <param name="kingakuTanni">金額単位区分　0:円 1:千円</param>
    ''' <param name="tsukiSuData">月数情報行</param>
    ''' <remarks></remarks>
    Private Function MekeBumonZandakaTangetsuHeader(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal kingakuTanni As Integer, ByVal tsukiSuData As CZaiTsukisuData.C_ZaiTsukisuRow) As CZaiBumonZandakaTangetsuHeaderData
        Dim resultHeaderData As New CZaiBumonZandakaTangetsuHeaderData

        ' The header dataset gets exactly one row, built from the user context, the month row's
        ' KikanTo and the two report options.
        Dim headerRow As CZaiBumonZandakaTangetsuHeaderData.C_ZaiBumonZandakaTangetsuHeaderRow = resultHeaderData.C_ZaiBumonZandakaTangetsuHeader.NewC_ZaiBumonZandakaTangetsuHeaderRow()

        '' 顧問先コード
        headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        '' 顧問先名
        headerRow.KomonsakiName = userContext.Komonsaki.Name

        '' 決算　期間T を日付型に変換
        Dim dateUtil As New DateUtil

        ' KikanTo of the chosen month row is converted to a Japanese era date; its Era, Year and
        ' Month feed the Kessan label below.
        Dim toEra As JapaneseEra = dateUtil.ToJapaneseEra(tsukiSuData.KikanTo)
        ''Kessan
        If tsukisu = 13 Then
            ' Month 13 is labelled as the closing month, other months as an ordinary month. The
            ' {2,2} format right-aligns the month in two characters, and ChangeGannen supplies the
            ' year. Example: year 1, month 3 gives the era followed by "元年 3月 決算月"; for another
            ' month count, year 12 and month 11 give the era followed by "12年11月分".
            headerRow.Kessan = String.Format("{0}{1}年{2,2}月 決算月", toEra.Era, ChangeGannen(toEra.Year), toEra.Month)
        Else
            headerRow.Kessan = String.Format("{0}{1}年{2,2}月分", toEra.Era, ChangeGannen(toEra.Year), toEra.Month)
        End If


        '' 単位      0:円 または、1:千円
        If kingakuTanni = 0 Then
            ' A kingakuTanni other than 0 or 1 leaves Tanni unassigned; the detail amounts are
            ' divided by 1000 only when the value is 1.
            headerRow.Tanni = "円"
        ElseIf kingakuTanni = 1 Then
            headerRow.Tanni = "千円"
        End If

        '' 月数
        headerRow.Tsukisu = tsukisu

        resultHeaderData.C_ZaiBumonZandakaTangetsuHeader.AddC_ZaiBumonZandakaTangetsuHeaderRow(headerRow)

        Return resultHeaderData
    End Function
    ''' <summary>
    ''' 合計科目情報取得(純売上)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>合計科目情報データセット</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuKamokuDataJunUriage(ByVal userContext As UserContextData) As ZaiGokeiKamokuData
        Dim zaiFwBasicInfoLogic As New ZaiFwBasicInfoLogic()

        '' 基本情報
        Dim zaiFwBasicInfoData As ZaiBasicInfoData = zaiFwBasicInfoLogic.GetBasicInfoData(userContext)

        Dim gokeiKamokuData As ZaiGokeiKamokuData

        ' Only the first basic info row is read. GyoshuKbn "2" selects the total item identified
        ' by "JunUriageKei", and any other value selects the one identified by "JunUriage"; that
        ' item's balance becomes each department's denominator for Uriagehi.
        If zaiFwBasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            gokeiKamokuData = (New ZaiFwGokeiKamokuLogic()).GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else
            gokeiKamokuData = (New ZaiFwGokeiKamokuLogic()).GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If

        ' CreateReportData checks this result for Nothing and then leaves the denominator at 0,
        ' which makes every ratio 0.
        Return gokeiKamokuData
    End Function

    ''' <summary>
    ''' 構成比分母の額取得（純売上）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="bumonGokeiZandakaData">部門合計残高データ</param>
    ''' <param name="gokeiKamokuDataJunUriage">合計科目データ(純売上)</param>
    ''' <param name="chohyoOrderExData">帳票定義データ</param>
    ''' <returns>構成比分母の額</returns>
    ''' <remarks></remarks>
    Private Function GetKoseihiDenominatorJunUriage(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal bumonNaibuID As Integer, ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData, ByVal gokeiKamokuDataJunUriage As ZaiGokeiKamokuData, ByVal chohyoOrderExData As VZaiChohyoOrderExData) As Decimal
        '' 対象合計科目に該当する部門別合計残高データを取得
        Dim bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Me.GetGokeiKamokuZandakaDataRow(bumonNaibuID, gokeiKamokuDataJunUriage, bumonGokeiZandakaData)

        ' The function name itself serves as the running total: it starts at 0, and each matching
        ' balance row adds its balance for month tsukisu after the sign rule of GetSeifuKingaku.
        ' Example: two rows with Zandaka3 of 800,000 and 200,000, the second cited by a layout row
        ' with SeifuKbn "M", give 600,000 for tsukisu 3.
        Dim kingakuJunUriage As Decimal
        '' 対象行が存在する場合
        If Not bumonGokeiZandakaDataRow.Length = 0 Then
            '' データ数分の処理を行う
            For i As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1

                ' The Select Case picks the balance column Zandaka1 to Zandaka13 that matches the
                ' requested month count.
                Select Case tsukisu

                    Case 1
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka1
                    Case 2
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka2
                    Case 3
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka3
                    Case 4
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka4
                    Case 5
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka5
                    Case 6
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka6
                    Case 7
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka7
                    Case 8
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka8
                    Case 9
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka9
                    Case 10
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka10
                    Case 11
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka11
                    Case 12
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka12
                    Case 13
                        kingakuJunUriage = bumonGokeiZandakaDataRow(i).Zandaka13

                End Select
                ' 正負を考慮した額の計算
                kingakuJunUriage = GetSeifuKingaku(chohyoOrderExData, bumonGokeiZandakaDataRow(i).GokeiNaibuID, kingakuJunUriage)
                '' 構成比分母の額を積み上げ
                GetKoseihiDenominatorJunUriage += kingakuJunUriage
            Next
        End If

        ' With no matching rows the loop is skipped and 0 is returned, which
        ' MakeBumonZandakaTangetsuMeisai turns into a ratio of 0 instead of dividing.
        Return GetKoseihiDenominatorJunUriage
    End Function


    ''' <summary>
    ''' 合計科目残高データ取得
    ''' </summary>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="gokeiKamokuData">合計科目情報(純売上 or 管理経費)</param>
    ''' <param name="bumonGokeiZandakaData">部門別合計残高データ</param>
    ''' <returns>残高データ</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaDataRow(ByVal bumonNaibuID As Integer, ByVal gokeiKamokuData As ZaiGokeiKamokuData, ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        '' 合計科目ID検索用条件式文字列作成
        Dim gokeiKamokuList As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow() = DirectCast(gokeiKamokuData.M_ZaiGokeiKamoku.Select(), ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        ' The filter ORs every GokeiNaibuID of the given total-item data and then ANDs the
        ' department. Example: items 41 and 42 for department 7 give "(GokeiNaibuID = 41 OR
        ' GokeiNaibuID = 42) AND bumonNaibuID = 7". KamokuKbn is not part of the filter, so rows
        ' of either kind with those IDs are returned.
        Dim selectBumonCodeStr As New StringBuilder
        selectBumonCodeStr.Append("(")
        For i As Integer = 0 To gokeiKamokuList.Length - 1
            selectBumonCodeStr.AppendFormat("GokeiNaibuID = {0}", gokeiKamokuList(i).GokeiNaibuID)
            ' The separator goes only between items, never after the last one, so the
            ' parenthesised expression holds one clause per item.
            If i < gokeiKamokuList.Length - 1 Then
                selectBumonCodeStr.Append(" OR ")
            End If
        Next
        selectBumonCodeStr.Append(")")
        selectBumonCodeStr.AppendFormat(" AND bumonNaibuID = {0}", bumonNaibuID)

        '' 合計科目、部門内部ID一致の残高データを取得
        Dim resultRows As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow() = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(selectBumonCodeStr.ToString()), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

        Return resultRows

    End Function

    ''' <summary> 正負を考慮した額を求める処理 </summary>
    ''' <param name="chohyoOrderExData">帳票定義行</param>
    ''' <param name="kamokuNaibuID">対象科目内部ＩＤ</param>
    ''' <param name="kingaku">判定する額</param>
    ''' <returns>判定後の額</returns>
    Private Function GetSeifuKingaku(ByVal chohyoOrderExData As VZaiChohyoOrderExData, ByVal kamokuNaibuID As Integer, ByVal kingaku As Decimal) As Decimal
        Dim result As Decimal
        result = kingaku

        Dim InyoKamokuRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        '' 科目の正負区分取得
        InyoKamokuRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", kamokuNaibuID)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        ' Only the first layout row that cites the ID is consulted. Without such a row the amount
        ' is returned unchanged; with SeifuKbn "M" it is negated, so 1,500 becomes -1,500 and
        ' -1,500 becomes 1,500.
        If (InyoKamokuRows.Length <> 0) Then
            If (InyoKamokuRows(0).SeifuKbn.Equals("M")) Then 'Minusの値が設定される場合
                result = kingaku * -1
            End If
        End If

        Return result
    End Function


    ''' <summary>
    ''' 出力用DSに明細部を設定する
    ''' </summary>
    ''' <param name="tsukisu">作成する帳票の月数</param>
    ''' <param name="kingakuTanni">金額単位区分　0:円 1:千円</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="chohyoOrderExData">帳票定義情報データセット</param>
    ''' <param name="bumonGokeiZandakaData">部門合計残高情報データセット</param>
    ''' <param name="komonsakiBumonInfoDataRow">顧問先部門データ</param>
    ''' <param name="outputStyleRow">出力設定行データ</param>
    ''' <param name="koseihiDenominator">構成比分母額</param>
    ''' <param name="shoriBumonZandakaTangetsuMeisaiData">明細部設定前のDS</param>
    ''' <returns>明細部設定後のDS</returns>
    ''' <remarks></remarks>
    Private Function MakeBumonZandakaTangetsuMeisai(ByVal tsukisu As Integer, _
                                                    ByVal kingakuTanni As Integer, _
                                                    ByVal bumonNaibuID As Integer, _
                                                    ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                                    ByVal bumonGokeiZandakaData As CZaiBumonGokeiZandakaData, _
                                                    ByVal komonsakiBumonInfoDataRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow(), _
                                                    ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow, _
                                                    ByVal koseihiDenominator As Decimal, _
                                                    ByVal shoriBumonZandakaTangetsuMeisaiData As CZaiBumonZandakaTangetsuMeisaiData) As CZaiBumonZandakaTangetsuMeisaiData
        '' 帳票定義に設定されている行毎にループを行い、データ設定を行う
        '' 帳票定義リスト分、処理を繰り返す
        Dim resultData As CZaiBumonZandakaTangetsuMeisaiData = shoriBumonZandakaTangetsuMeisaiData
        Dim bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim resultRow As CZaiBumonZandakaTangetsuMeisaiData.C_ZaiBumonZandakaTangetsuMeisaiRow
        Dim sortedChohyoOrderExRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim gokeiKamokuKbn As Integer
        Dim kamokuWhereStr As String
        Dim tempGyoRowsRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim resultRowIndex As Integer
        Dim searchFlg As Boolean
        '   3,4. 科目：表区分3または4の行を対象とする
        '   5.   相項目：表区分5の行を対象とする
        For i As Integer = 3 To 5

            '' 帳票マッピングリストのGyokbn 0:科目の場合、帳票設定マスタより勘定科目for文
            ''                              2:合計の場合、帳票設定マスタより合計科目for文

            Select Case i
                Case 3
                    '           1. 科目　　HYOKBN = 3 Or HYOKBN = 4
                    kamokuWhereStr = "(HyoKbn = 3 OR HyoKbn = 4)"
                    ' Changing the loop variable inside the For makes the loop run exactly twice:
                    ' i = 3 selects HyoKbn 3 and 4 and is raised to 4, Next makes it 5, which
                    ' selects HyoKbn 5, and the next increment ends the loop, so HyoKbn 4 is
                    ' handled together with 3.
                    i = i + 1
                Case 5
                    '           3. 相項目  HYOKBN = 5
                    kamokuWhereStr = "(HyoKbn = 5)"
            End Select


            ''科目の場合
            sortedChohyoOrderExRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(kamokuWhereStr, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' Each row j stands for a line number (GyoRenban); all rows with that GyoRenban in the
            ' current HyoKbn group are fetched again. One row is a plain line: GyoKbn "0" looks
            ' among account rows (KamokuKbn 0), GyoKbn "2" among total rows (KamokuKbn 1),
            ' matching InyoKamokuNaibuID against GokeiNaibuID for this department. Several rows
            ' mean several accounts printed as one line.
            For j As Integer = 0 To sortedChohyoOrderExRows.Length() - 1
                '' 同じ行番号のデータを抽出、KamokuWhereStr条件に該当する行数分の配列が戻る
                tempGyoRowsRows = DirectCast(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("{0} AND GyoRenban = {1}", kamokuWhereStr, sortedChohyoOrderExRows(j).GyoRenban), "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                '' データ行可否フラグ初期化
                searchFlg = False

                '' 検索結果が一行の場合（単科目行）
                If tempGyoRowsRows.Length = 1 Then

                    '' 行区分が科目の場合
                    If tempGyoRowsRows(0).GyoKbn.Equals("0") Then
                        '' 科目区分:科目
                        gokeiKamokuKbn = 0

                    ElseIf tempGyoRowsRows(0).GyoKbn.Equals("2") Then

                        '' 科目区分に合計をセット
                        gokeiKamokuKbn = 1
                    End If

                    '' ① 一行の場合
                    '' ② 1:部門内部ID、2:勘定科目内部ID、3:科目区分と一致する部門残高を探し、行を取得

                    '' 科目の条件に該当する残高データ取得
                    bumonGokeiZandakaDataRow = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", tempGyoRowsRows(0).InyoKamokuNaibuID, bumonNaibuID, gokeiKamokuKbn)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
                    '' 上記の条件に該当するデータがあった場合はFlgをTrueにする
                    If bumonGokeiZandakaDataRow.Length <> 0 Then
                        '' データ行可否フラグにTrueをセット
                        searchFlg = True
                    End If
                ElseIf tempGyoRowsRows.Length > 1 Then

                    '' 検索結果が二行以上の場合（複数科目行）

                    '' 残高データ取得条件設定
                    Dim bumonGokeiZandakaWhereStr As New StringBuilder
                    ' For several rows, one OR clause per layout row is built, each matching that
                    ' row's InyoKamokuNaibuID, so every account cited on the line is looked up in
                    ' a single Select.
                    bumonGokeiZandakaWhereStr.Append("(")

                    '' 帳票定義に該当する件数を繰り返す
                    For k As Integer = 0 To tempGyoRowsRows.Length - 1
                        bumonGokeiZandakaWhereStr.AppendFormat("GokeiNaibuID = {0}", tempGyoRowsRows(k).InyoKamokuNaibuID)
                        '' 件数分条件を連結
                        If k = tempGyoRowsRows.Length - 1 Then
                            ' The last clause closes the parenthesis and the others are joined by
                            ' OR, keeping the department and KamokuKbn conditions outside the OR
                            ' group.
                            bumonGokeiZandakaWhereStr.Append(") ")
                        Else
                            bumonGokeiZandakaWhereStr.Append(" OR ")
                        End If
                    Next k
                    ' Unlike the single-row case, KamokuKbn is fixed at 0, so a multi-row line
                    ' only sums account-level rows. Example: "(GokeiNaibuID = 101 OR GokeiNaibuID
                    ' = 102)  AND BumonNaibuID = 7 AND KamokuKbn = 0". Afterwards j jumps past the
                    ' block: for rows at j = 4, 5, 6, j becomes 6 and Next moves to 7, so the line
                    ' is built once.
                    bumonGokeiZandakaWhereStr.AppendFormat(" AND BumonNaibuID = {0} AND KamokuKbn = 0", bumonNaibuID)

                    '' 科目の条件に該当する残高データ取得
                    bumonGokeiZandakaDataRow = DirectCast(bumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(bumonGokeiZandakaWhereStr.ToString()), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                    '' 上記の条件に該当するデータがあった場合はFlgをTrueにする
                    If Not bumonGokeiZandakaDataRow.Length = 0 Then
                        '' データ行可否フラグにTrueをセット
                        searchFlg = True
                    End If

                    '残高算出するために既に計算しているデータを飛ばす処理
                    j = j + tempGyoRowsRows.Length - 1

                Else
                    searchFlg = False
                End If

                ' MakeGokeiZandakaData reduces the found balance rows to at most one summed row
                ' and sets checkchohyoOrderExRow and gosanCount; an empty result means every found
                ' row was all zero for this month, and no line is written.
                If searchFlg Then
                    '' 行番号に該当する帳票定義に対し、集計を行う
                    bumonGokeiZandakaDataRow = MakeGokeiZandakaData(tsukisu, tempGyoRowsRows, bumonGokeiZandakaDataRow)
                    If Not bumonGokeiZandakaDataRow.Length = 0 Then
                        resultRowIndex = 0
                        '' 明細行の作成
                        resultRow = resultData.C_ZaiBumonZandakaTangetsuMeisai.NewC_ZaiBumonZandakaTangetsuMeisaiRow()
                        '' 複数の科目がマージされているうちの一行目を起点にセット
                        For k As Integer = 0 To tempGyoRowsRows.Length - 1
                            ' resultRowIndex selects the layout row that supplies HyoKbn,
                            ' GyoRenban, GyoKbn, brackets, movement style, sign, names rule and
                            ' underline: the one whose InyoKamokuNaibuID equals the summed row's
                            ' GokeiNaibuID, or index 0 when none matches.
                            If bumonGokeiZandakaDataRow(0).GokeiNaibuID = tempGyoRowsRows(k).InyoKamokuNaibuID Then
                                resultRowIndex = k
                                Exit For
                            End If
                        Next
                        '' 1:表区分
                        resultRow.HyoKbn = tempGyoRowsRows(resultRowIndex).HyoKbn
                        '' 2:行連番
                        resultRow.GyoRenban = tempGyoRowsRows(resultRowIndex).GyoRenban
                        '' 3:科目区分
                        resultRow.GyoKbn = tempGyoRowsRows(resultRowIndex).GyoKbn
                        '' 4:部門コード
                        '' 表示順でソートされているリストの[0]を採用
                        resultRow.BumonCode = komonsakiBumonInfoDataRow(0).BumonCode
                        '' 5:部門名
                        '' 表示順でソートされているリストの[0]を採用
                        resultRow.BumonName = komonsakiBumonInfoDataRow(0).BumonName
                        '' 6:名称括弧（左）
                        '' 7:名称括弧（右）

                        If tempGyoRowsRows(resultRowIndex).NameKakkoKbn.Equals("0") Then
                            '' 括弧なし
                            resultRow.MeishoKakkoHidari = ""
                            ' NameKakkoKbn "0" to "3" map to no brackets, 【】, 〔〕 and （）; any other
                            ' value leaves both bracket columns unassigned.
                            resultRow.MeishoKakkoMigi = ""
                        ElseIf tempGyoRowsRows(resultRowIndex).NameKakkoKbn.Equals("1") Then
                            '' 【】
                            resultRow.MeishoKakkoHidari = "【"
                            resultRow.MeishoKakkoMigi = "】"
                        ElseIf tempGyoRowsRows(resultRowIndex).NameKakkoKbn.Equals("2") Then
                            '' 〔〕
                            resultRow.MeishoKakkoHidari = "〔"
                            resultRow.MeishoKakkoMigi = "〕"
                        ElseIf tempGyoRowsRows(resultRowIndex).NameKakkoKbn.Equals("3") Then
                            '' （）
                            resultRow.MeishoKakkoHidari = "（"
                            resultRow.MeishoKakkoMigi = "）"
                        End If

                        '' 8:科目コード
                        '' 科目区分が科目の場合
                        If tempGyoRowsRows(resultRowIndex).GyoKbn.Equals("0") Then

                            '' 複数の科目が集計されている場合、コード出力区分を確認してマスク制御
                            If 1 < gosanCount AndAlso tempGyoRowsRows(resultRowIndex).CodeOutputKbn.Equals("0") Then
                                ' The code is masked only for account lines that summed more than
                                ' one nonzero account and whose layout row has CodeOutputKbn "0";
                                ' otherwise the code of checkchohyoOrderExRow is printed, which
                                ' for a multi-account line is the account with the smallest
                                ' KamokuCodeChar. Non-account lines get a null code.
                                resultRow.KamokuCode = "****"
                            Else
                                resultRow.KamokuCode = checkchohyoOrderExRow.KamokuCode.ToString
                            End If
                        Else
                            '' 科目区分が科目以外の場合、DBNULLをセット
                            resultRow.SetKamokuCodeNull()
                        End If
                        '' 前月残高セット
                        '' 1月データの場合
                        If tsukisu = 1 Then
                            '' 0をセット
                            resultRow.ZengetsuZandaka = 0
                        Else
                            '' 前月の残高を取得
                            resultRow.ZengetsuZandaka = GetKingaku(tsukisu - 1, "Zandaka", bumonGokeiZandakaDataRow(0))

                        End If

                        '' 配分発生区分判定
                        '' 表示形式が2:差額貸借表示
                        If tempGyoRowsRows(resultRowIndex).HasseiHyogenKbn.Equals("2") Then
                            ' HasseiHyogenKbn "2" nets the two movements and places the difference
                            ' on the side opposite to the "3" case. Example: debit 300 and credit
                            ' 1,000 give KarikataHasseiGaku 700 and KashikataHasseiGaku -700,
                            ' which the clamp below turns into 0.
                            resultRow.KarikataHasseiGaku = GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0)) - GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0))
                            resultRow.KashikataHasseiGaku = GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0)) - GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0))
                        Else
                            '' 表示形式が0:表示なし かつ 出力設定が1、または表示形式が1:そのまま表示
                            If (tempGyoRowsRows(resultRowIndex).HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) OrElse tempGyoRowsRows(resultRowIndex).HasseiHyogenKbn.Equals("1") Then
                                ' 取得したデータを表示
                                resultRow.KarikataHasseiGaku = GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0))
                                ' HasseiHyogenKbn "1", or "0" with output style "1", shows both
                                ' movements as they are, for example 300 and 1,000.
                                resultRow.KashikataHasseiGaku = GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0))
                            ElseIf (tempGyoRowsRows(resultRowIndex).HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) OrElse tempGyoRowsRows(resultRowIndex).HasseiHyogenKbn.Equals("3") Then
                                ' 差額貸借して表示
                                resultRow.KarikataHasseiGaku = GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0)) - GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0))
                                ' HasseiHyogenKbn "3", or "0" with output style "0", nets the
                                ' movements on their own sides: debit 300 and credit 1,000 give
                                ' -700 and 700, so after the clamp only the credit side shows 700.
                                resultRow.KashikataHasseiGaku = GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0)) - GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0))
                            End If

                        End If

                        '' マイナスになったら強制的にゼロに
                        If resultRow.KarikataHasseiGaku < 0 Then resultRow.KarikataHasseiGaku = 0
                        ' After the clamp at most one side of a netted pair stays nonzero; equal
                        ' movements such as 500 and 500 leave both at 0.
                        If resultRow.KashikataHasseiGaku < 0 Then resultRow.KashikataHasseiGaku = 0

                        '' 残高を設定
                        resultRow.TogetsuZandaka = GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaDataRow(0))


                        '' 金額正負処理
                        If tempGyoRowsRows(resultRowIndex).SeifuKbn.Equals("M") Then
                            ' SeifuKbn "M" on the chosen layout row flips both balances but not
                            ' the movements. ZengetsuZandaka came from month tsukisu - 1, or was
                            ' set to 0 for month 1, where no earlier month column is read.
                            resultRow.ZengetsuZandaka = resultRow.ZengetsuZandaka * -1
                            resultRow.TogetsuZandaka = resultRow.TogetsuZandaka * -1
                        End If

                        ' 売上比の処理
                        '' 上記で集計した構成比分母額列の額を用い、表示金額に除し、100を乗じて金額を設定
                        '    結果は小数点第3位以下を切り捨て、小数点第2位まで表示
                        '    構成比分母額列（純売上）を除した比が、XXX%となります
                        '    純売上が0の場合も除算せず、□％と表示してください
                        If koseihiDenominator = 0 Then
                            ' A denominator of 0, whether because no net sales total item exists
                            ' or because its balance is zero, yields a ratio of 0 instead of a
                            ' division.
                            resultRow.Uriagehi = 0
                        Else
                            ' The ratio uses the balance after the sign flip and before any
                            ' division by 1000, so it is the same in yen and in thousands.
                            ' Example: 123,456 over 1,000,000 gives 12.3456, cut to 12.34 by
                            ' RoundDown to 2 places.
                            resultRow.Uriagehi = Math.RoundDown((((resultRow.TogetsuZandaka) / koseihiDenominator) * 100), 2)
                        End If
                        '' 下線区分
                        resultRow.KasenKbn = tempGyoRowsRows(resultRowIndex).KasenKbn
                        '' 網掛区分
                        resultRow.AmikakeKbn = resultRow.KasenKbn
                        '' 科目名
                        '' 名称区分が0の場合
                        If tempGyoRowsRows(resultRowIndex).NameKbn.Equals("0") Then
                            '' 科目表示名設定
                            '' 科目区分が科目の場合
                            If tempGyoRowsRows(resultRowIndex).GyoKbn.Equals("0") Then
                                ' Names come from checkchohyoOrderExRow, which
                                ' MakeGokeiZandakaData just set, with half-width and full-width
                                ' spaces removed; NameKbn "0" takes the account display name for
                                ' GyoKbn "0" and the total display name otherwise.
                                resultRow.KamokuName = Replace(Replace(checkchohyoOrderExRow.KamokuHyojiName, " ", ""), "　", "")
                            Else
                                '' 合計名の場合
                                resultRow.KamokuName = Replace(Replace(checkchohyoOrderExRow.GokeiHyojiName, " ", ""), "　", "")
                            End If
                        Else
                            ' NameKbn "1" picks the positive or negative name by the sign of
                            ' TogetsuZandaka after the "M" flip, with 0 counted as positive; any
                            ' other NameKbn leaves KamokuName unset.
                            If tempGyoRowsRows(resultRowIndex).NameKbn.Equals("1") Then
                                '' 正負表示名で残高が0の場合は正名で表示
                                If 0 <= resultRow.TogetsuZandaka Then
                                    '' 正の場合の表示名
                                    resultRow.KamokuName = Replace(Replace(checkchohyoOrderExRow.ShiteiHyojiNameP, " ", ""), "　", "")
                                Else
                                    '' 負の場合の表示名
                                    resultRow.KamokuName = Replace(Replace(checkchohyoOrderExRow.ShiteiHyojiNameM, " ", ""), "　", "")
                                End If
                            End If

                        End If

                        ' ゼロチェック　全てゼロだったら追加を行わない処理
                        If resultRow.ZengetsuZandaka = 0 AndAlso resultRow.TogetsuZandaka = 0 AndAlso resultRow.KarikataHasseiGaku = 0 AndAlso resultRow.KashikataHasseiGaku = 0 Then
                        Else
                            '    千円単位を選択した時に1000で除す。小数点以下は「0」とし、切り捨てる。
                            If kingakuTanni = 1 Then
                                ' The all-zero test above ran on yen values, so a line with
                                ' amounts under 1,000 is still added and prints zeros in
                                ' thousands. RoundDown to 0 places drops the fraction: 1,234,567
                                ' becomes 1,234.
                                resultRow.ZengetsuZandaka = Math.RoundDown(resultRow.ZengetsuZandaka / 1000, 0)
                                resultRow.KarikataHasseiGaku = Math.RoundDown(resultRow.KarikataHasseiGaku / 1000, 0)
                                resultRow.KashikataHasseiGaku = Math.RoundDown(resultRow.KashikataHasseiGaku / 1000, 0)
                                resultRow.TogetsuZandaka = Math.RoundDown(resultRow.TogetsuZandaka / 1000, 0)
                            End If

                            ' Rows are appended in the order built, by HyoKbn group and then
                            ' GyoRenban for the current department, which keeps each department's
                            ' lines adjacent for the KasenKbn pass in CreateReportData.
                            resultData.C_ZaiBumonZandakaTangetsuMeisai.AddC_ZaiBumonZandakaTangetsuMeisaiRow(resultRow)
                        End If
                    End If
                End If
            Next j
        Next i
        ' Returns the dataset object that was passed in, now with this department's lines
        ' appended.
        Return resultData
    End Function

    ''' <summary>
    ''' 月数に応じた合計残高値を返す処理
    ''' </summary>
    ''' <param name="chohyoOrderExRow">帳票定義行</param>
    ''' <param name="bumonGokeiZandakaDataRow">部門集計の残高行</param>
    Private Function MakeGokeiZandakaData( _
                    ByVal tsukisu As Integer, _
                    ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                    ByVal bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow _
                ) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        ' A private scratch dataset holds the rows created here, so the shared balance table is
        ' never modified; the caller only receives the array built from it at the end.
        Dim resultBumonGokeiZandakaData As New CZaiBumonGokeiZandakaData
        Dim insertFlg As Boolean
        Dim bumonGokeiAddRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' 数が一つでも数があれば追加する
        Dim AddFlg As Boolean
        ' 最小の科目コード
        Dim kamokuName As String

        '' 帳票定義でのマッピングが1科目でなされているか
        '' もしくは科目に複数合計科目が該当しているか確認を行う
        insertFlg = True
        AddFlg = False
        kamokuName = String.Empty
        ' gosanCount and checkchohyoOrderExRow are class fields, so each call resets or replaces
        ' what the previous layout line left behind.
        gosanCount = 0

        ' One balance row is skipped only when every amount the detail line would show is 0: for
        ' month 1 the debit movement, credit movement and balance, for later months also the
        ' previous month's balance. Example: tsukisu 4 with Zandaka3 = 5,000 and everything else 0
        ' still yields a line, because its opening balance is shown.
        If bumonGokeiZandakaDataRow.Length = 1 Then
            '' 合計残高情報データ生成
            bumonGokeiAddRow = resultBumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow()

            If tsukisu = 1 Then
                '1月データの場合
                '仕訳発生額が0の時、順集計額が0、残高が存在しなかったら処理を行わない
                If GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                   GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                   GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 Then
                    insertFlg = False
                End If
            Else
                ' それ以外
                '前月残高額が0の時、順集計額が0、残高が存在しなかったら処理を行わない
                If GetKingaku(tsukisu - 1, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                   GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                   GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso _
                   GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 Then
                    insertFlg = False
                End If
            End If

            If insertFlg Then
                bumonGokeiZandakaRow = resultBumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow()
                ' The source values are first copied into a fresh row of the scratch table, and
                ' JoinBumonGokeiZandakaData adds that copy into bumonGokeiAddRow, applying the
                ' KamokuTotalSeifuKbn sign of the matching layout row.
                bumonGokeiZandakaRow = CreateBumonGokeiZandakaData(bumonGokeiZandakaRow, bumonGokeiZandakaDataRow(0))
                bumonGokeiAddRow = JoinBumonGokeiZandakaData(bumonGokeiAddRow, bumonGokeiZandakaRow, chohyoOrderExRow)

                ' The N-prefixed identifying fields of the single source row are then set directly
                ' on the summed row before it is added to the scratch table.
                bumonGokeiAddRow.NBumonNaibuID = bumonGokeiZandakaDataRow(0).NBumonNaibuID
                bumonGokeiAddRow.NBumonCode = bumonGokeiZandakaDataRow(0).NBumonCode
                bumonGokeiAddRow.NKamokuKbn = bumonGokeiZandakaDataRow(0).NKamokuKbn
                bumonGokeiAddRow.NGokeiNaibuID = bumonGokeiZandakaDataRow(0).NGokeiNaibuID
                bumonGokeiAddRow.NGokeiCode = bumonGokeiZandakaDataRow(0).NGokeiCode
                bumonGokeiAddRow.NGokeiHyojiName = bumonGokeiZandakaDataRow(0).NGokeiHyojiName
                bumonGokeiAddRow.NHyoKbn = bumonGokeiZandakaDataRow(0).NHyoKbn
                bumonGokeiAddRow.NLevelKbn = bumonGokeiZandakaDataRow(0).NLevelKbn
                bumonGokeiAddRow.NSeifuKbn = bumonGokeiZandakaDataRow(0).NSeifuKbn
                bumonGokeiAddRow.NShukeisakiNaibuID = bumonGokeiZandakaDataRow(0).NShukeisakiNaibuID
                resultBumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bumonGokeiAddRow)
                ' AddFlg marks that a summed row exists; with a single match the first layout row
                ' of the line becomes checkchohyoOrderExRow and supplies the code and names of the
                ' detail line.
                AddFlg = True

                ' 対象の帳票定義行を保持する
                checkchohyoOrderExRow = chohyoOrderExRow(0)
            End If
        ElseIf bumonGokeiZandakaDataRow.Length > 1 Then
            '' 複数一致
            'Array集計
            bumonGokeiAddRow = resultBumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow()

            ' With several balance rows, each passes the same all-zero test, and every survivor is
            ' added into the one bumonGokeiAddRow, so a line citing accounts A, B and C where B is
            ' all zero sums only A and C.
            For i As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1
                insertFlg = True

                If tsukisu = 1 Then
                    '1月データの場合
                    '仕訳発生額が0の時、順集計額が0、残高が存在しなかったら処理を行わない
                    If GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso _
                       GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso _
                       GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 Then
                        insertFlg = False
                    End If
                Else
                    ' それ以外
                    '前月残高額が0の時、順集計額が0、残高が存在しなかったら処理を行わない
                    If GetKingaku(tsukisu - 1, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 AndAlso _
                       GetKingaku(tsukisu, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso _
                       GetKingaku(tsukisu, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso _
                       GetKingaku(tsukisu, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 Then
                        insertFlg = False
                    End If
                End If

                If insertFlg Then
                    bumonGokeiZandakaRow = resultBumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow()
                    bumonGokeiZandakaRow = CreateBumonGokeiZandakaData(bumonGokeiZandakaRow, bumonGokeiZandakaDataRow(i))

                    bumonGokeiAddRow = JoinBumonGokeiZandakaData(bumonGokeiAddRow, bumonGokeiZandakaRow, chohyoOrderExRow)

                    ' AddFlg records that at least one row was summed; if none was, the
                    ' accumulator row is never added and the caller gets an empty array, just as
                    ' when the single row is all zero.
                    AddFlg = True

                    '' 帳票定義の科目が処理の行と一致するかチェックする
                    For j As Integer = 0 To chohyoOrderExRow.Length - 1
                        If chohyoOrderExRow(j).InyoKamokuNaibuID = bumonGokeiZandakaDataRow(i).GokeiNaibuID Then
                            ' Among the summed rows, the layout row with the smallest
                            ' KamokuCodeChar wins, compared as strings; it becomes
                            ' checkchohyoOrderExRow and its balance row supplies the N-prefixed
                            ' identifying fields. Example: accounts "5120" and "5110" leave "5110"
                            ' in charge of code and names, whatever their order in the array.
                            If String.Empty.Equals(kamokuName) OrElse chohyoOrderExRow(j).KamokuCodeChar < kamokuName Then
                                kamokuName = chohyoOrderExRow(j).KamokuCodeChar
                                checkchohyoOrderExRow = chohyoOrderExRow(j)
                                bumonGokeiAddRow.NBumonNaibuID = bumonGokeiZandakaDataRow(i).NBumonNaibuID
                                bumonGokeiAddRow.NBumonCode = bumonGokeiZandakaDataRow(i).NBumonCode
                                bumonGokeiAddRow.NKamokuKbn = bumonGokeiZandakaDataRow(i).NKamokuKbn
                                bumonGokeiAddRow.NGokeiNaibuID = bumonGokeiZandakaDataRow(i).NGokeiNaibuID
                                bumonGokeiAddRow.NGokeiCode = bumonGokeiZandakaDataRow(i).NGokeiCode
                                bumonGokeiAddRow.NGokeiHyojiName = bumonGokeiZandakaDataRow(i).NGokeiHyojiName
                                bumonGokeiAddRow.NHyoKbn = bumonGokeiZandakaDataRow(i).NHyoKbn
                                bumonGokeiAddRow.NLevelKbn = bumonGokeiZandakaDataRow(i).NLevelKbn
                                bumonGokeiAddRow.NSeifuKbn = bumonGokeiZandakaDataRow(i).NSeifuKbn
                                bumonGokeiAddRow.NShukeisakiNaibuID = bumonGokeiZandakaDataRow(i).NShukeisakiNaibuID
                            End If
                        End If
                    Next

                    ' マスク制御用に集計した科目数を数える
                    gosanCount += 1
                End If
            Next
            If AddFlg Then
                resultBumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bumonGokeiAddRow)
            End If
        End If
        '' 部門集計戻り行配列（0:部門集計なし、1:部門集計あり)
        Dim tempBumonGokeiZandakaRows As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow() = DirectCast(resultBumonGokeiZandakaData.C_ZaiBumonGokeiZandaka.Select(), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
        ' Select with no filter returns every row of the scratch table, here either none or the
        ' single summed row.
        Return tempBumonGokeiZandakaRows
    End Function

    ''' <summary>
    ''' 部門別合計残高情報のコピー
    ''' </summary>
    ''' <param name="targetRow"></param>
    ''' <param name="sourceRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateBumonGokeiZandakaData(ByVal targetRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal sourceRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow

        ' Copies every N-prefixed field from source to target, both the identifying fields and the
        ' 13 monthly values of each amount group in plain and KessanNashi variants, and returns
        ' the target.
        targetRow.NBumonNaibuID = sourceRow.NBumonNaibuID
        targetRow.NBumonCode = sourceRow.NBumonCode
        targetRow.NKamokuKbn = sourceRow.NKamokuKbn
        targetRow.NGokeiNaibuID = sourceRow.NGokeiNaibuID
        targetRow.NGokeiCode = sourceRow.NGokeiCode
        targetRow.NGokeiHyojiName = sourceRow.NGokeiHyojiName
        targetRow.NHyoKbn = sourceRow.NHyoKbn
        targetRow.NLevelKbn = sourceRow.NLevelKbn
        targetRow.NSeifuKbn = sourceRow.NSeifuKbn
        targetRow.NShukeisakiNaibuID = sourceRow.NShukeisakiNaibuID
        targetRow.NKarikataHasseiGaku1KessanNashi = sourceRow.NKarikataHasseiGaku1KessanNashi
        targetRow.NKarikataHasseiGaku2KessanNashi = sourceRow.NKarikataHasseiGaku2KessanNashi
        targetRow.NKarikataHasseiGaku3KessanNashi = sourceRow.NKarikataHasseiGaku3KessanNashi
        targetRow.NKarikataHasseiGaku4KessanNashi = sourceRow.NKarikataHasseiGaku4KessanNashi
        targetRow.NKarikataHasseiGaku5KessanNashi = sourceRow.NKarikataHasseiGaku5KessanNashi
        targetRow.NKarikataHasseiGaku6KessanNashi = sourceRow.NKarikataHasseiGaku6KessanNashi
        targetRow.NKarikataHasseiGaku7KessanNashi = sourceRow.NKarikataHasseiGaku7KessanNashi
        targetRow.NKarikataHasseiGaku8KessanNashi = sourceRow.NKarikataHasseiGaku8KessanNashi
        targetRow.NKarikataHasseiGaku9KessanNashi = sourceRow.NKarikataHasseiGaku9KessanNashi
        targetRow.NKarikataHasseiGaku10KessanNashi = sourceRow.NKarikataHasseiGaku10KessanNashi
        targetRow.NKarikataHasseiGaku11KessanNashi = sourceRow.NKarikataHasseiGaku11KessanNashi
        targetRow.NKarikataHasseiGaku12KessanNashi = sourceRow.NKarikataHasseiGaku12KessanNashi
        targetRow.NKarikataHasseiGaku13KessanNashi = sourceRow.NKarikataHasseiGaku13KessanNashi
        targetRow.NKashikataHasseiGaku1KessanNashi = sourceRow.NKashikataHasseiGaku1KessanNashi
        targetRow.NKashikataHasseiGaku2KessanNashi = sourceRow.NKashikataHasseiGaku2KessanNashi
        targetRow.NKashikataHasseiGaku3KessanNashi = sourceRow.NKashikataHasseiGaku3KessanNashi
        targetRow.NKashikataHasseiGaku4KessanNashi = sourceRow.NKashikataHasseiGaku4KessanNashi
        targetRow.NKashikataHasseiGaku5KessanNashi = sourceRow.NKashikataHasseiGaku5KessanNashi
        targetRow.NKashikataHasseiGaku6KessanNashi = sourceRow.NKashikataHasseiGaku6KessanNashi
        targetRow.NKashikataHasseiGaku7KessanNashi = sourceRow.NKashikataHasseiGaku7KessanNashi
        targetRow.NKashikataHasseiGaku8KessanNashi = sourceRow.NKashikataHasseiGaku8KessanNashi
        targetRow.NKashikataHasseiGaku9KessanNashi = sourceRow.NKashikataHasseiGaku9KessanNashi
        targetRow.NKashikataHasseiGaku10KessanNashi = sourceRow.NKashikataHasseiGaku10KessanNashi
        targetRow.NKashikataHasseiGaku11KessanNashi = sourceRow.NKashikataHasseiGaku11KessanNashi
        targetRow.NKashikataHasseiGaku12KessanNashi = sourceRow.NKashikataHasseiGaku12KessanNashi
        targetRow.NKashikataHasseiGaku13KessanNashi = sourceRow.NKashikataHasseiGaku13KessanNashi
        targetRow.NHasseiGaku1KessanNashi = sourceRow.NHasseiGaku1KessanNashi
        targetRow.NHasseiGaku2KessanNashi = sourceRow.NHasseiGaku2KessanNashi
        targetRow.NHasseiGaku3KessanNashi = sourceRow.NHasseiGaku3KessanNashi
        targetRow.NHasseiGaku4KessanNashi = sourceRow.NHasseiGaku4KessanNashi
        targetRow.NHasseiGaku5KessanNashi = sourceRow.NHasseiGaku5KessanNashi
        targetRow.NHasseiGaku6KessanNashi = sourceRow.NHasseiGaku6KessanNashi
        targetRow.NHasseiGaku7KessanNashi = sourceRow.NHasseiGaku7KessanNashi
        targetRow.NHasseiGaku8KessanNashi = sourceRow.NHasseiGaku8KessanNashi
        targetRow.NHasseiGaku9KessanNashi = sourceRow.NHasseiGaku9KessanNashi
        targetRow.NHasseiGaku10KessanNashi = sourceRow.NHasseiGaku10KessanNashi
        targetRow.NHasseiGaku11KessanNashi = sourceRow.NHasseiGaku11KessanNashi
        targetRow.NHasseiGaku12KessanNashi = sourceRow.NHasseiGaku12KessanNashi
        targetRow.NHasseiGaku13KessanNashi = sourceRow.NHasseiGaku13KessanNashi
        targetRow.NZandaka1KessanNashi = sourceRow.NZandaka1KessanNashi
        targetRow.NZandaka2KessanNashi = sourceRow.NZandaka2KessanNashi
        targetRow.NZandaka3KessanNashi = sourceRow.NZandaka3KessanNashi
        targetRow.NZandaka4KessanNashi = sourceRow.NZandaka4KessanNashi
        targetRow.NZandaka5KessanNashi = sourceRow.NZandaka5KessanNashi
        targetRow.NZandaka6KessanNashi = sourceRow.NZandaka6KessanNashi
        targetRow.NZandaka7KessanNashi = sourceRow.NZandaka7KessanNashi
        targetRow.NZandaka8KessanNashi = sourceRow.NZandaka8KessanNashi
        targetRow.NZandaka9KessanNashi = sourceRow.NZandaka9KessanNashi
        targetRow.NZandaka10KessanNashi = sourceRow.NZandaka10KessanNashi
        targetRow.NZandaka11KessanNashi = sourceRow.NZandaka11KessanNashi
        targetRow.NZandaka12KessanNashi = sourceRow.NZandaka12KessanNashi
        targetRow.NZandaka13KessanNashi = sourceRow.NZandaka13KessanNashi
        targetRow.NHaifuHasseiGaku1KessanNashi = sourceRow.NHaifuHasseiGaku1KessanNashi
        targetRow.NHaifuHasseiGaku2KessanNashi = sourceRow.NHaifuHasseiGaku2KessanNashi
        targetRow.NHaifuHasseiGaku3KessanNashi = sourceRow.NHaifuHasseiGaku3KessanNashi
        targetRow.NHaifuHasseiGaku4KessanNashi = sourceRow.NHaifuHasseiGaku4KessanNashi
        targetRow.NHaifuHasseiGaku5KessanNashi = sourceRow.NHaifuHasseiGaku5KessanNashi
        targetRow.NHaifuHasseiGaku6KessanNashi = sourceRow.NHaifuHasseiGaku6KessanNashi
        targetRow.NHaifuHasseiGaku7KessanNashi = sourceRow.NHaifuHasseiGaku7KessanNashi
        targetRow.NHaifuHasseiGaku8KessanNashi = sourceRow.NHaifuHasseiGaku8KessanNashi
        targetRow.NHaifuHasseiGaku9KessanNashi = sourceRow.NHaifuHasseiGaku9KessanNashi
        targetRow.NHaifuHasseiGaku10KessanNashi = sourceRow.NHaifuHasseiGaku10KessanNashi
        targetRow.NHaifuHasseiGaku11KessanNashi = sourceRow.NHaifuHasseiGaku11KessanNashi
        targetRow.NHaifuHasseiGaku12KessanNashi = sourceRow.NHaifuHasseiGaku12KessanNashi
        targetRow.NHaifuHasseiGaku13KessanNashi = sourceRow.NHaifuHasseiGaku13KessanNashi
        targetRow.NHaifuRuikeiGaku1KessanNashi = sourceRow.NHaifuRuikeiGaku1KessanNashi
        targetRow.NHaifuRuikeiGaku2KessanNashi = sourceRow.NHaifuRuikeiGaku2KessanNashi
        targetRow.NHaifuRuikeiGaku3KessanNashi = sourceRow.NHaifuRuikeiGaku3KessanNashi
        targetRow.NHaifuRuikeiGaku4KessanNashi = sourceRow.NHaifuRuikeiGaku4KessanNashi
        targetRow.NHaifuRuikeiGaku5KessanNashi = sourceRow.NHaifuRuikeiGaku5KessanNashi
        targetRow.NHaifuRuikeiGaku6KessanNashi = sourceRow.NHaifuRuikeiGaku6KessanNashi
        targetRow.NHaifuRuikeiGaku7KessanNashi = sourceRow.NHaifuRuikeiGaku7KessanNashi
        targetRow.NHaifuRuikeiGaku8KessanNashi = sourceRow.NHaifuRuikeiGaku8KessanNashi
        targetRow.NHaifuRuikeiGaku9KessanNashi = sourceRow.NHaifuRuikeiGaku9KessanNashi
        targetRow.NHaifuRuikeiGaku10KessanNashi = sourceRow.NHaifuRuikeiGaku10KessanNashi
        targetRow.NHaifuRuikeiGaku11KessanNashi = sourceRow.NHaifuRuikeiGaku11KessanNashi
        targetRow.NHaifuRuikeiGaku12KessanNashi = sourceRow.NHaifuRuikeiGaku12KessanNashi
        targetRow.NHaifuRuikeiGaku13KessanNashi = sourceRow.NHaifuRuikeiGaku13KessanNashi
        targetRow.NKarikataHasseiGaku1 = sourceRow.NKarikataHasseiGaku1
        targetRow.NKarikataHasseiGaku2 = sourceRow.NKarikataHasseiGaku2
        targetRow.NKarikataHasseiGaku3 = sourceRow.NKarikataHasseiGaku3
        targetRow.NKarikataHasseiGaku4 = sourceRow.NKarikataHasseiGaku4
        targetRow.NKarikataHasseiGaku5 = sourceRow.NKarikataHasseiGaku5
        targetRow.NKarikataHasseiGaku6 = sourceRow.NKarikataHasseiGaku6
        targetRow.NKarikataHasseiGaku7 = sourceRow.NKarikataHasseiGaku7
        targetRow.NKarikataHasseiGaku8 = sourceRow.NKarikataHasseiGaku8
        targetRow.NKarikataHasseiGaku9 = sourceRow.NKarikataHasseiGaku9
        targetRow.NKarikataHasseiGaku10 = sourceRow.NKarikataHasseiGaku10
        targetRow.NKarikataHasseiGaku11 = sourceRow.NKarikataHasseiGaku11
        targetRow.NKarikataHasseiGaku12 = sourceRow.NKarikataHasseiGaku12
        targetRow.NKarikataHasseiGaku13 = sourceRow.NKarikataHasseiGaku13
        targetRow.NKashikataHasseiGaku1 = sourceRow.NKashikataHasseiGaku1
        targetRow.NKashikataHasseiGaku2 = sourceRow.NKashikataHasseiGaku2
        targetRow.NKashikataHasseiGaku3 = sourceRow.NKashikataHasseiGaku3
        targetRow.NKashikataHasseiGaku4 = sourceRow.NKashikataHasseiGaku4
        targetRow.NKashikataHasseiGaku5 = sourceRow.NKashikataHasseiGaku5
        targetRow.NKashikataHasseiGaku6 = sourceRow.NKashikataHasseiGaku6
        targetRow.NKashikataHasseiGaku7 = sourceRow.NKashikataHasseiGaku7
        targetRow.NKashikataHasseiGaku8 = sourceRow.NKashikataHasseiGaku8
        targetRow.NKashikataHasseiGaku9 = sourceRow.NKashikataHasseiGaku9
        targetRow.NKashikataHasseiGaku10 = sourceRow.NKashikataHasseiGaku10
        targetRow.NKashikataHasseiGaku11 = sourceRow.NKashikataHasseiGaku11
        targetRow.NKashikataHasseiGaku12 = sourceRow.NKashikataHasseiGaku12
        targetRow.NKashikataHasseiGaku13 = sourceRow.NKashikataHasseiGaku13
        targetRow.NHasseiGaku1 = sourceRow.NHasseiGaku1
        targetRow.NHasseiGaku2 = sourceRow.NHasseiGaku2
        targetRow.NHasseiGaku3 = sourceRow.NHasseiGaku3
        targetRow.NHasseiGaku4 = sourceRow.NHasseiGaku4
        targetRow.NHasseiGaku5 = sourceRow.NHasseiGaku5
        targetRow.NHasseiGaku6 = sourceRow.NHasseiGaku6
        targetRow.NHasseiGaku7 = sourceRow.NHasseiGaku7
        targetRow.NHasseiGaku8 = sourceRow.NHasseiGaku8
        targetRow.NHasseiGaku9 = sourceRow.NHasseiGaku9
        targetRow.NHasseiGaku10 = sourceRow.NHasseiGaku10
        targetRow.NHasseiGaku11 = sourceRow.NHasseiGaku11
        targetRow.NHasseiGaku12 = sourceRow.NHasseiGaku12
        targetRow.NHasseiGaku13 = sourceRow.NHasseiGaku13
        targetRow.NZandaka1 = sourceRow.NZandaka1
        targetRow.NZandaka2 = sourceRow.NZandaka2
        targetRow.NZandaka3 = sourceRow.NZandaka3
        targetRow.NZandaka4 = sourceRow.NZandaka4
        targetRow.NZandaka5 = sourceRow.NZandaka5
        targetRow.NZandaka6 = sourceRow.NZandaka6
        targetRow.NZandaka7 = sourceRow.NZandaka7
        targetRow.NZandaka8 = sourceRow.NZandaka8
        targetRow.NZandaka9 = sourceRow.NZandaka9
        targetRow.NZandaka10 = sourceRow.NZandaka10
        targetRow.NZandaka11 = sourceRow.NZandaka11
        targetRow.NZandaka12 = sourceRow.NZandaka12
        targetRow.NZandaka13 = sourceRow.NZandaka13
        targetRow.NHaifuHasseiGaku1 = sourceRow.NHaifuHasseiGaku1
        targetRow.NHaifuHasseiGaku2 = sourceRow.NHaifuHasseiGaku2
        targetRow.NHaifuHasseiGaku3 = sourceRow.NHaifuHasseiGaku3
        targetRow.NHaifuHasseiGaku4 = sourceRow.NHaifuHasseiGaku4
        targetRow.NHaifuHasseiGaku5 = sourceRow.NHaifuHasseiGaku5
        targetRow.NHaifuHasseiGaku6 = sourceRow.NHaifuHasseiGaku6
        targetRow.NHaifuHasseiGaku7 = sourceRow.NHaifuHasseiGaku7
        targetRow.NHaifuHasseiGaku8 = sourceRow.NHaifuHasseiGaku8
        targetRow.NHaifuHasseiGaku9 = sourceRow.NHaifuHasseiGaku9
        targetRow.NHaifuHasseiGaku10 = sourceRow.NHaifuHasseiGaku10
        targetRow.NHaifuHasseiGaku11 = sourceRow.NHaifuHasseiGaku11
        targetRow.NHaifuHasseiGaku12 = sourceRow.NHaifuHasseiGaku12
        targetRow.NHaifuHasseiGaku13 = sourceRow.NHaifuHasseiGaku13
        targetRow.NHaifuRuikeiGaku1 = sourceRow.NHaifuRuikeiGaku1
        targetRow.NHaifuRuikeiGaku2 = sourceRow.NHaifuRuikeiGaku2
        targetRow.NHaifuRuikeiGaku3 = sourceRow.NHaifuRuikeiGaku3
        targetRow.NHaifuRuikeiGaku4 = sourceRow.NHaifuRuikeiGaku4
        targetRow.NHaifuRuikeiGaku5 = sourceRow.NHaifuRuikeiGaku5
        targetRow.NHaifuRuikeiGaku6 = sourceRow.NHaifuRuikeiGaku6
        targetRow.NHaifuRuikeiGaku7 = sourceRow.NHaifuRuikeiGaku7
        targetRow.NHaifuRuikeiGaku8 = sourceRow.NHaifuRuikeiGaku8
        targetRow.NHaifuRuikeiGaku9 = sourceRow.NHaifuRuikeiGaku9
        targetRow.NHaifuRuikeiGaku10 = sourceRow.NHaifuRuikeiGaku10
        targetRow.NHaifuRuikeiGaku11 = sourceRow.NHaifuRuikeiGaku11
        targetRow.NHaifuRuikeiGaku12 = sourceRow.NHaifuRuikeiGaku12
        targetRow.NHaifuRuikeiGaku13 = sourceRow.NHaifuRuikeiGaku13

        Return targetRow
    End Function

    ''' <summary>
    ''' 部門別合計残高情報加算処理
    ''' </summary>
    ''' <param name="targetRow"></param>
    ''' <param name="sourceRow"></param>
    ''' <param name="chohyoOrderExRow">帳票定義行</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiZandakaData(ByVal targetRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal sourceRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' seifuKbn becomes -1 when any layout row citing the source's GokeiNaibuID has
        ' KamokuTotalSeifuKbn "M"; the search stops at the first such row, and without one the
        ' sign stays 1.
        Dim seifuKbn As Decimal = 1

        For i As Integer = 0 To chohyoOrderExRow.Length() - 1
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID Then
                If chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then
                    seifuKbn = -1
                    Exit For
                End If
            End If
        Next

        ' Debit and credit movement columns, plain and KessanNashi, are always added unsigned, so
        ' the sign rule never moves an amount from one side to the other.
        targetRow.KarikataHasseiGaku1KessanNashi += sourceRow.KarikataHasseiGaku1KessanNashi
        targetRow.KarikataHasseiGaku2KessanNashi += sourceRow.KarikataHasseiGaku2KessanNashi
        targetRow.KarikataHasseiGaku3KessanNashi += sourceRow.KarikataHasseiGaku3KessanNashi
        targetRow.KarikataHasseiGaku4KessanNashi += sourceRow.KarikataHasseiGaku4KessanNashi
        targetRow.KarikataHasseiGaku5KessanNashi += sourceRow.KarikataHasseiGaku5KessanNashi
        targetRow.KarikataHasseiGaku6KessanNashi += sourceRow.KarikataHasseiGaku6KessanNashi
        targetRow.KarikataHasseiGaku7KessanNashi += sourceRow.KarikataHasseiGaku7KessanNashi
        targetRow.KarikataHasseiGaku8KessanNashi += sourceRow.KarikataHasseiGaku8KessanNashi
        targetRow.KarikataHasseiGaku9KessanNashi += sourceRow.KarikataHasseiGaku9KessanNashi
        targetRow.KarikataHasseiGaku10KessanNashi += sourceRow.KarikataHasseiGaku10KessanNashi
        targetRow.KarikataHasseiGaku11KessanNashi += sourceRow.KarikataHasseiGaku11KessanNashi
        targetRow.KarikataHasseiGaku12KessanNashi += sourceRow.KarikataHasseiGaku12KessanNashi
        targetRow.KarikataHasseiGaku13KessanNashi += sourceRow.KarikataHasseiGaku13KessanNashi
        targetRow.KashikataHasseiGaku1KessanNashi += sourceRow.KashikataHasseiGaku1KessanNashi
        targetRow.KashikataHasseiGaku2KessanNashi += sourceRow.KashikataHasseiGaku2KessanNashi
        targetRow.KashikataHasseiGaku3KessanNashi += sourceRow.KashikataHasseiGaku3KessanNashi
        targetRow.KashikataHasseiGaku4KessanNashi += sourceRow.KashikataHasseiGaku4KessanNashi
        targetRow.KashikataHasseiGaku5KessanNashi += sourceRow.KashikataHasseiGaku5KessanNashi
        targetRow.KashikataHasseiGaku6KessanNashi += sourceRow.KashikataHasseiGaku6KessanNashi
        targetRow.KashikataHasseiGaku7KessanNashi += sourceRow.KashikataHasseiGaku7KessanNashi
        targetRow.KashikataHasseiGaku8KessanNashi += sourceRow.KashikataHasseiGaku8KessanNashi
        targetRow.KashikataHasseiGaku9KessanNashi += sourceRow.KashikataHasseiGaku9KessanNashi
        targetRow.KashikataHasseiGaku10KessanNashi += sourceRow.KashikataHasseiGaku10KessanNashi
        targetRow.KashikataHasseiGaku11KessanNashi += sourceRow.KashikataHasseiGaku11KessanNashi
        targetRow.KashikataHasseiGaku12KessanNashi += sourceRow.KashikataHasseiGaku12KessanNashi
        targetRow.KashikataHasseiGaku13KessanNashi += sourceRow.KashikataHasseiGaku13KessanNashi
        ' Net movement, balance and allocation columns are multiplied by seifuKbn before adding.
        ' Example: balances 500 and 200, the second with "M", sum to 300 in each month column of
        ' these groups.
        targetRow.HasseiGaku1KessanNashi += (sourceRow.HasseiGaku1KessanNashi * seifuKbn)
        targetRow.HasseiGaku2KessanNashi += (sourceRow.HasseiGaku2KessanNashi * seifuKbn)
        targetRow.HasseiGaku3KessanNashi += (sourceRow.HasseiGaku3KessanNashi * seifuKbn)
        targetRow.HasseiGaku4KessanNashi += (sourceRow.HasseiGaku4KessanNashi * seifuKbn)
        targetRow.HasseiGaku5KessanNashi += (sourceRow.HasseiGaku5KessanNashi * seifuKbn)
        targetRow.HasseiGaku6KessanNashi += (sourceRow.HasseiGaku6KessanNashi * seifuKbn)
        targetRow.HasseiGaku7KessanNashi += (sourceRow.HasseiGaku7KessanNashi * seifuKbn)
        targetRow.HasseiGaku8KessanNashi += (sourceRow.HasseiGaku8KessanNashi * seifuKbn)
        targetRow.HasseiGaku9KessanNashi += (sourceRow.HasseiGaku9KessanNashi * seifuKbn)
        targetRow.HasseiGaku10KessanNashi += (sourceRow.HasseiGaku10KessanNashi * seifuKbn)
        targetRow.HasseiGaku11KessanNashi += (sourceRow.HasseiGaku11KessanNashi * seifuKbn)
        targetRow.HasseiGaku12KessanNashi += (sourceRow.HasseiGaku12KessanNashi * seifuKbn)
        targetRow.HasseiGaku13KessanNashi += (sourceRow.HasseiGaku13KessanNashi * seifuKbn)
        targetRow.Zandaka1KessanNashi += (sourceRow.Zandaka1KessanNashi * seifuKbn)
        targetRow.Zandaka2KessanNashi += (sourceRow.Zandaka2KessanNashi * seifuKbn)
        targetRow.Zandaka3KessanNashi += (sourceRow.Zandaka3KessanNashi * seifuKbn)
        targetRow.Zandaka4KessanNashi += (sourceRow.Zandaka4KessanNashi * seifuKbn)
        targetRow.Zandaka5KessanNashi += (sourceRow.Zandaka5KessanNashi * seifuKbn)
        targetRow.Zandaka6KessanNashi += (sourceRow.Zandaka6KessanNashi * seifuKbn)
        targetRow.Zandaka7KessanNashi += (sourceRow.Zandaka7KessanNashi * seifuKbn)
        targetRow.Zandaka8KessanNashi += (sourceRow.Zandaka8KessanNashi * seifuKbn)
        targetRow.Zandaka9KessanNashi += (sourceRow.Zandaka9KessanNashi * seifuKbn)
        targetRow.Zandaka10KessanNashi += (sourceRow.Zandaka10KessanNashi * seifuKbn)
        targetRow.Zandaka11KessanNashi += (sourceRow.Zandaka11KessanNashi * seifuKbn)
        targetRow.Zandaka12KessanNashi += (sourceRow.Zandaka12KessanNashi * seifuKbn)
        targetRow.Zandaka13KessanNashi += (sourceRow.Zandaka13KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku1KessanNashi += (sourceRow.HaifuHasseiGaku1KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku2KessanNashi += (sourceRow.HaifuHasseiGaku2KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku3KessanNashi += (sourceRow.HaifuHasseiGaku3KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku4KessanNashi += (sourceRow.HaifuHasseiGaku4KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku5KessanNashi += (sourceRow.HaifuHasseiGaku5KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku6KessanNashi += (sourceRow.HaifuHasseiGaku6KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku7KessanNashi += (sourceRow.HaifuHasseiGaku7KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku8KessanNashi += (sourceRow.HaifuHasseiGaku8KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku9KessanNashi += (sourceRow.HaifuHasseiGaku9KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku10KessanNashi += (sourceRow.HaifuHasseiGaku10KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku11KessanNashi += (sourceRow.HaifuHasseiGaku11KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku12KessanNashi += (sourceRow.HaifuHasseiGaku12KessanNashi * seifuKbn)
        targetRow.HaifuHasseiGaku13KessanNashi += (sourceRow.HaifuHasseiGaku13KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku1KessanNashi += (sourceRow.HaifuRuikeiGaku1KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku2KessanNashi += (sourceRow.HaifuRuikeiGaku2KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku3KessanNashi += (sourceRow.HaifuRuikeiGaku3KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku4KessanNashi += (sourceRow.HaifuRuikeiGaku4KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku5KessanNashi += (sourceRow.HaifuRuikeiGaku5KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku6KessanNashi += (sourceRow.HaifuRuikeiGaku6KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku7KessanNashi += (sourceRow.HaifuRuikeiGaku7KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku8KessanNashi += (sourceRow.HaifuRuikeiGaku8KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku9KessanNashi += (sourceRow.HaifuRuikeiGaku9KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku10KessanNashi += (sourceRow.HaifuRuikeiGaku10KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku11KessanNashi += (sourceRow.HaifuRuikeiGaku11KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku12KessanNashi += (sourceRow.HaifuRuikeiGaku12KessanNashi * seifuKbn)
        targetRow.HaifuRuikeiGaku13KessanNashi += (sourceRow.HaifuRuikeiGaku13KessanNashi * seifuKbn)
        targetRow.KarikataHasseiGaku1 += sourceRow.KarikataHasseiGaku1
        targetRow.KarikataHasseiGaku2 += sourceRow.KarikataHasseiGaku2
        targetRow.KarikataHasseiGaku3 += sourceRow.KarikataHasseiGaku3
        targetRow.KarikataHasseiGaku4 += sourceRow.KarikataHasseiGaku4
        targetRow.KarikataHasseiGaku5 += sourceRow.KarikataHasseiGaku5
        targetRow.KarikataHasseiGaku6 += sourceRow.KarikataHasseiGaku6
        targetRow.KarikataHasseiGaku7 += sourceRow.KarikataHasseiGaku7
        targetRow.KarikataHasseiGaku8 += sourceRow.KarikataHasseiGaku8
        targetRow.KarikataHasseiGaku9 += sourceRow.KarikataHasseiGaku9
        targetRow.KarikataHasseiGaku10 += sourceRow.KarikataHasseiGaku10
        targetRow.KarikataHasseiGaku11 += sourceRow.KarikataHasseiGaku11
        targetRow.KarikataHasseiGaku12 += sourceRow.KarikataHasseiGaku12
        targetRow.KarikataHasseiGaku13 += sourceRow.KarikataHasseiGaku13
        targetRow.KashikataHasseiGaku1 += sourceRow.KashikataHasseiGaku1
        targetRow.KashikataHasseiGaku2 += sourceRow.KashikataHasseiGaku2
        targetRow.KashikataHasseiGaku3 += sourceRow.KashikataHasseiGaku3
        targetRow.KashikataHasseiGaku4 += sourceRow.KashikataHasseiGaku4
        targetRow.KashikataHasseiGaku5 += sourceRow.KashikataHasseiGaku5
        targetRow.KashikataHasseiGaku6 += sourceRow.KashikataHasseiGaku6
        targetRow.KashikataHasseiGaku7 += sourceRow.KashikataHasseiGaku7
        targetRow.KashikataHasseiGaku8 += sourceRow.KashikataHasseiGaku8
        targetRow.KashikataHasseiGaku9 += sourceRow.KashikataHasseiGaku9
        targetRow.KashikataHasseiGaku10 += sourceRow.KashikataHasseiGaku10
        targetRow.KashikataHasseiGaku11 += sourceRow.KashikataHasseiGaku11
        targetRow.KashikataHasseiGaku12 += sourceRow.KashikataHasseiGaku12
        targetRow.KashikataHasseiGaku13 += sourceRow.KashikataHasseiGaku13
        targetRow.HasseiGaku1 += (sourceRow.HasseiGaku1 * seifuKbn)
        targetRow.HasseiGaku2 += (sourceRow.HasseiGaku2 * seifuKbn)
        targetRow.HasseiGaku3 += (sourceRow.HasseiGaku3 * seifuKbn)
        targetRow.HasseiGaku4 += (sourceRow.HasseiGaku4 * seifuKbn)
        targetRow.HasseiGaku5 += (sourceRow.HasseiGaku5 * seifuKbn)
        targetRow.HasseiGaku6 += (sourceRow.HasseiGaku6 * seifuKbn)
        targetRow.HasseiGaku7 += (sourceRow.HasseiGaku7 * seifuKbn)
        targetRow.HasseiGaku8 += (sourceRow.HasseiGaku8 * seifuKbn)
        targetRow.HasseiGaku9 += (sourceRow.HasseiGaku9 * seifuKbn)
        targetRow.HasseiGaku10 += (sourceRow.HasseiGaku10 * seifuKbn)
        targetRow.HasseiGaku11 += (sourceRow.HasseiGaku11 * seifuKbn)
        targetRow.HasseiGaku12 += (sourceRow.HasseiGaku12 * seifuKbn)
        targetRow.HasseiGaku13 += (sourceRow.HasseiGaku13 * seifuKbn)
        targetRow.Zandaka1 += (sourceRow.Zandaka1 * seifuKbn)
        targetRow.Zandaka2 += (sourceRow.Zandaka2 * seifuKbn)
        targetRow.Zandaka3 += (sourceRow.Zandaka3 * seifuKbn)
        targetRow.Zandaka4 += (sourceRow.Zandaka4 * seifuKbn)
        targetRow.Zandaka5 += (sourceRow.Zandaka5 * seifuKbn)
        targetRow.Zandaka6 += (sourceRow.Zandaka6 * seifuKbn)
        targetRow.Zandaka7 += (sourceRow.Zandaka7 * seifuKbn)
        targetRow.Zandaka8 += (sourceRow.Zandaka8 * seifuKbn)
        targetRow.Zandaka9 += (sourceRow.Zandaka9 * seifuKbn)
        targetRow.Zandaka10 += (sourceRow.Zandaka10 * seifuKbn)
        targetRow.Zandaka11 += (sourceRow.Zandaka11 * seifuKbn)
        targetRow.Zandaka12 += (sourceRow.Zandaka12 * seifuKbn)
        targetRow.Zandaka13 += (sourceRow.Zandaka13 * seifuKbn)
        targetRow.HaifuHasseiGaku1 += (sourceRow.HaifuHasseiGaku1 * seifuKbn)
        targetRow.HaifuHasseiGaku2 += (sourceRow.HaifuHasseiGaku2 * seifuKbn)
        targetRow.HaifuHasseiGaku3 += (sourceRow.HaifuHasseiGaku3 * seifuKbn)
        targetRow.HaifuHasseiGaku4 += (sourceRow.HaifuHasseiGaku4 * seifuKbn)
        targetRow.HaifuHasseiGaku5 += (sourceRow.HaifuHasseiGaku5 * seifuKbn)
        targetRow.HaifuHasseiGaku6 += (sourceRow.HaifuHasseiGaku6 * seifuKbn)
        targetRow.HaifuHasseiGaku7 += (sourceRow.HaifuHasseiGaku7 * seifuKbn)
        targetRow.HaifuHasseiGaku8 += (sourceRow.HaifuHasseiGaku8 * seifuKbn)
        targetRow.HaifuHasseiGaku9 += (sourceRow.HaifuHasseiGaku9 * seifuKbn)
        targetRow.HaifuHasseiGaku10 += (sourceRow.HaifuHasseiGaku10 * seifuKbn)
        targetRow.HaifuHasseiGaku11 += (sourceRow.HaifuHasseiGaku11 * seifuKbn)
        targetRow.HaifuHasseiGaku12 += (sourceRow.HaifuHasseiGaku12 * seifuKbn)
        targetRow.HaifuHasseiGaku13 += (sourceRow.HaifuHasseiGaku13 * seifuKbn)
        targetRow.HaifuRuikeiGaku1 += (sourceRow.HaifuRuikeiGaku1 * seifuKbn)
        targetRow.HaifuRuikeiGaku2 += (sourceRow.HaifuRuikeiGaku2 * seifuKbn)
        targetRow.HaifuRuikeiGaku3 += (sourceRow.HaifuRuikeiGaku3 * seifuKbn)
        targetRow.HaifuRuikeiGaku4 += (sourceRow.HaifuRuikeiGaku4 * seifuKbn)
        targetRow.HaifuRuikeiGaku5 += (sourceRow.HaifuRuikeiGaku5 * seifuKbn)
        targetRow.HaifuRuikeiGaku6 += (sourceRow.HaifuRuikeiGaku6 * seifuKbn)
        targetRow.HaifuRuikeiGaku7 += (sourceRow.HaifuRuikeiGaku7 * seifuKbn)
        targetRow.HaifuRuikeiGaku8 += (sourceRow.HaifuRuikeiGaku8 * seifuKbn)
        targetRow.HaifuRuikeiGaku9 += (sourceRow.HaifuRuikeiGaku9 * seifuKbn)
        targetRow.HaifuRuikeiGaku10 += (sourceRow.HaifuRuikeiGaku10 * seifuKbn)
        targetRow.HaifuRuikeiGaku11 += (sourceRow.HaifuRuikeiGaku11 * seifuKbn)
        targetRow.HaifuRuikeiGaku12 += (sourceRow.HaifuRuikeiGaku12 * seifuKbn)
        targetRow.HaifuRuikeiGaku13 += (sourceRow.HaifuRuikeiGaku13 * seifuKbn)

        ' The target row is changed in place and returned, and MakeGokeiZandakaData keeps the
        ' returned reference as its accumulator for the next source row.
        Return targetRow
    End Function

    ''' <summary>
    ''' 月数に応じた金額取得
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="bumonGokeiZandakaDataRow">残高行データ</param>
    ''' <returns>金額</returns>
    ''' <remarks></remarks>
    Private Function GetKingaku(ByVal tsukisu As Integer, ByVal itemName As String, ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal

        Dim kingaku As Decimal
        ' The column name is built from itemName and the month, so "Zandaka" with 12 reads
        ' "Zandaka12" and "KarikataHasseiGaku" with 1 reads "KarikataHasseiGaku1"; the value
        ' passes through NullReplace.NDec before it is returned. A name with no such column makes
        ' the DataRow indexer throw ArgumentException.
        kingaku = NullReplace.NDec(bumonGokeiZandakaDataRow(itemName & tsukisu.ToString))

        Return kingaku
    End Function

    ''' <summary>
    ''' 元年表示加工
    ''' </summary>
    ''' <param name="val">元号年</param>
    ''' <returns>元年　xx年に変換して返す</returns>
    ''' <remarks></remarks>
    Private Function ChangeGannen(ByVal val As Integer) As String
        ' Era year 1 prints as "元", 0 as an empty string, and any other value right-aligned in two
        ' characters, so 5 gives " 5" and 12 gives "12"; the header format appends "年" after it.
        If val = 1 Then
            Return "元"
        ElseIf val = 0 Then
            Return String.Empty
        Else
            Return String.Format("{0,2}", val)
        End If
    End Function
End Class
