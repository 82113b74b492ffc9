' Builds the data for a report that shows balances by department, month by month, over one period:
' a one-row header plus a detail table of printed lines. CreateReportData drives the work. It
' reads the output style, the departments in the requested code range, the form's order rows and
' the balance rows, then calls BumonZandakaRengetsuMeisai once per department, and every call adds
' its lines to one shared detail dataset. For each printed line, GokeiZandakaData drops balance
' rows with no amounts and sums the rest through CreateBumonGokeiZandakaData and
' JoinBumonGokeiZandakaData. It also leaves two class fields behind, gosanCount and
' checkchohyoOrderExRow, and the detail step reads them right after the call to choose the printed
' code and name. Any empty fetch ends the run early with empty header and detail from
' MakeErrorResultData.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess


''' <summary>
''' ZaiBmZandakaRengetsuOutputCreateLogicの処理
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.3.1")>
Public Class ZaiBmZandakaRengetsuOutputCreateLogic
    Inherits BusinessLogicBase


    '帳票ID
    Private Const ChohyoNumber As Integer = 1

    '帳票指定順データのチェック用変数
    Dim checkchohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow


    '合算対象件数
    Dim gosanCount As Integer

#Region "帳票データを作成する"
    ''' <summary>
    '''  帳票データを作成する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="kiKbn">期</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns></returns>
    ''' <remarks></remarks>

    Public Function CreateReportData(ByVal userContext As UserContextData,
                                     ByVal kiKbn As Integer,
                                     ByVal kingakuTanni As Integer,
                                     ByVal fromBumonCode As String,
                                     ByVal toBumonCode As String) As ZaiBmZandakaRengetsuOutputResultData

        ' The steps run in a fixed order: output style, departments, order rows, balances, months,
        ' header, detail, then the KasenKbn pass. Any empty fetch returns through
        ' MakeErrorResultData, and on those returns ChohyoNumber is not set.
        Dim retData As New ZaiBmZandakaRengetsuOutputResultData

        ' bumonGokeiZanData holds the account rows and the total rows for every selected
        ' department together, fetched once for the whole run. Each detail call narrows it by
        ' BumonNaibuID, so nothing is read again per department.
        Dim bumonGokeiZanData As CZaiBumonGokeiZandakaData
        ' shoribumonCode holds the code of the department the KasenKbn pass is currently walking
        ' through. It is seeded only when at least one line was built.
        Dim shoribumonCode As String

        '帳票設定スタイルの取得
        Dim outputStyleDac As New ZaiOutputStyleDac
        ' The style is read for the current office and client, with Nothing, Nothing and 0 as the
        ' last arguments. It is stored on retData before any check, so every early return still
        ' carries it.
        retData.OutputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID,
                                                      userContext.Komonsaki.NaibuID,
                                                      Nothing,
                                                      Nothing,
                                                      0)
        Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
        ' Indexing row 0 needs the style table to hold at least one row. That single row is handed
        ' unchanged to every BumonZandakaRengetsuMeisai call in the loop below.
        outputStyleRow = retData.OutputStyleDs.M_ZaiOutputStyle(0)
        Dim FromkomonsakiBumonInfoDs As CmmZaiKomonsakiBumonInfoData
        '部門の取得
        FromkomonsakiBumonInfoDs = GetBumonData(userContext, fromBumonCode, toBumonCode)

        ' With no department in the code range, no order rows, balances or months are fetched at
        ' all, and the result holds only the style.
        If FromkomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            Return MakeErrorResultData(retData)
        End If

        ' Holds internal department IDs in BumonCode order. This order decides the order of
        ' departments in the detail, and the KasenKbn pass relies on it.
        Dim bumonZanRenMeisaiCodeList As Integer() = New Integer(FromkomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Count - 1) {}
        ' kenCount is used twice: first to fill the ID list from the sorted rows, then to walk
        ' that list in the detail loop.
        Dim kenCount As Integer
        Dim komonsakiBumonInfoDataRow() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim dr() As DataRow

        ' Select with an empty filter returns every row of the table, sorted ascending by
        ' BumonCode. The array therefore has exactly as many elements as the table, and
        ' dr(kenCount) stays in range for every pass of the loop below.
        dr = FromkomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select("", "BumonCode")
        For kenCount = 0 To FromkomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Count - 1
            ' Only the internal ID is kept here; code and name are looked up again by that ID
            ' inside the detail loop. Example: departments stored with codes "030", "010" and
            ' "020" give a list holding the IDs of "010", "020" and "030" in that order.
            bumonZanRenMeisaiCodeList(kenCount) = CType(dr(kenCount), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow).BumonNaibuID
        Next
        ' The sorted array is only a starting value. Each pass of the detail loop replaces it with
        ' the row or rows matching that department's ID before it is read.
        komonsakiBumonInfoDataRow = CType(dr, CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

        '帳票指定順データの取得
        Dim pChohyoOrderExDS As VZaiChohyoOrderExData
        ' The rows come back already regrouped and filtered, holding groups 3, 4 and 5 only.
        ' BumonZandakaRengetsuMeisai can therefore select them by HyoKbn without checking use
        ' flags again.
        pChohyoOrderExDS = GetChohyoOrderExData(userContext)

        ' Empty here means no order row survived the HyoKbn and use-flag filters.
        If pChohyoOrderExDS.V_ZaiChohyoOrderEx.Count = 0 Then
            ' Returning here drops the department list fetched above; only the output style stays
            ' in the result.
            Return MakeErrorResultData(retData)
        End If





        '部門一覧を作成
        '部門合計残高データの取得

        bumonGokeiZanData = GetBumonGokeiZandakaData(userContext,
                                                     kiKbn,
                                                     bumonZanRenMeisaiCodeList)

        ' An empty table means that neither account rows nor total rows exist for any selected
        ' department in period kiKbn, so no detail line could be built and the run stops.
        If bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Count = 0 Then
            Return MakeErrorResultData(retData)
        End If


        '月数情報の作成
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        Dim tsukisuData As CZaiTsukisuData
        ' The month table feeds only the header. The header step keeps only rows whose KiKbn
        ' equals kiKbn and reads each row's YukoKbn to decide which months print amounts.
        tsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)

        ' Only the row count is tested. Whether any row belongs to kiKbn or is marked valid is not
        ' checked here.
        If tsukisuData.C_ZaiTsukisu.Count = 0 Then
            Return MakeErrorResultData(retData)
        End If

        '部門別残高累計表ヘッダの作成
        retData.BumonZandakaRengetsuHeaderDs = BumonZandakaRengetsuHeader(userContext,
                                                                          kiKbn,
                                                                          kingakuTanni,
                                                                          tsukisuData)

        '部門別残高累計表明細データの作成
        Dim shoriBumonZanRenMeisaiData As New CZaiBumonZandakaRengetsuMeisaiData
        ' String comparisons in Select filters on this dataset become case sensitive.
        shoriBumonZanRenMeisaiData.CaseSensitive = True


        ' The same dataset is passed in and returned on every pass, so lines from all departments
        ' collect in one table.
        For kenCount = 0 To bumonZanRenMeisaiCodeList.Length - 1


            ' Each department's own info row. Element 0 supplies BumonCode and BumonName.
            komonsakiBumonInfoDataRow = CType(FromkomonsakiBumonInfoDs.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonNaibuID = {0}", bumonZanRenMeisaiCodeList(kenCount))), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
            '部門別残高累計表_明細データ
            shoriBumonZanRenMeisaiData = BumonZandakaRengetsuMeisai(kingakuTanni,
                                                                    bumonZanRenMeisaiCodeList(kenCount),
                                                                    pChohyoOrderExDS,
                                                                    bumonGokeiZanData,
                                                                    komonsakiBumonInfoDataRow,
                                                                    outputStyleRow,
                                                                    tsukisuData,
                                                                    shoriBumonZanRenMeisaiData,
                                                                    retData.BumonZandakaRengetsuHeaderDs)
        Next

        '集計部分の頭録り処理

        If shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai.Count <> 0 Then
            ' Seeds the department being compared with the first line's code. When there are no
            ' lines, the loop below has nothing to visit and the value is never read.
            shoribumonCode = shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(0).BumonCode
        End If

        ' KasenKbn holds the current line's value during the pass below, and RecCount is the index
        ' of the line being compared with the line after it.
        Dim KasenKbn As Integer
        Dim RecCount As Integer


        ' After all departments are added, a line whose next line in the same department has a
        ' larger KasenKbn takes that larger value. Each row is compared with the next row's value
        ' as it stands, so only the line just before a rise is raised. Example: KasenKbn 0, 0, 2
        ' in one department becomes 0, 2, 2. The loop stops at Count - 2 so that RecCount + 1
        ' stays in range; with zero or one line it does not run at all.
        For RecCount = 0 To shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai.Count - 2
            KasenKbn = shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(RecCount).KasenKbn
            shoribumonCode = shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(RecCount).BumonCode
            ' Equal or falling values leave both lines as they are; only a strict rise from one
            ' line to the next leads to a change.
            If KasenKbn < shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(RecCount + 1).KasenKbn Then
                ' A rise onto a line of another department is not copied back; instead
                ' shoribumonCode moves to that department. This depends on the lines being grouped
                ' by department, which holds because departments were processed in BumonCode
                ' order.
                If shoribumonCode = shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(RecCount + 1).BumonCode Then
                    shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(RecCount).KasenKbn = shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(RecCount + 1).KasenKbn
                Else
                    ' Example: department A's last line has KasenKbn 0 and department B's first
                    ' line has 2. A's line keeps 0, and shoribumonCode takes B's code.
                    shoribumonCode = shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai(RecCount + 1).BumonCode
                End If
            End If
        Next


        '帳票表示用データの作成
        retData.BumonZandakaRengetsuMeisaiDs = shoriBumonZanRenMeisaiData


        'データ作成が成功したら
        '印刷ダイヤログの表示
        If shoriBumonZanRenMeisaiData.C_ZaiBumonZandakaRengetsuMeisai.Count <> 0 Then
            ' This is the only place OutputDataFlg is set on the success path. With no lines, it
            ' stays as the result object holds it.
            retData.OutputDataFlg = True
        End If

        ' The same form number is the key used to read the order rows in GetChohyoOrderExData.
        retData.ChohyoNumber = ChohyoNumber
        ' On success the result holds the style, the header, the detail, the form number, and
        ' OutputDataFlg True only when at least one line was built.
        Return retData
    End Function

    ''' <summary>
    ''' Reads the departments from fromBumonCode to toBumonCode for the current office and client.
    ''' The fixed arguments are passed through unchanged.
    ''' </summary>
    Private Function GetBumonData(ByVal userContext As UserContextData,
                                  ByVal fromBumonCode As String,
                                  ByVal toBumonCode As String) As CmmZaiKomonsakiBumonInfoData

        Dim dac As New CmmFw2ZaiKomonsakiBumonInfoDac
        Dim KomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData

        ' Both ends of the department code range are passed exactly as CreateReportData received
        ' them, together with the office and client of the user context. CreateReportData treats
        ' an empty table as no departments and returns the error result.
        KomonsakiBumonInfoData = dac.SelectInfoFw2BumonForZandakaOutput(userContext.JimushoID,
                                                                        userContext.Komonsaki.NaibuID,
                                                                        "0",
                                                                        "2",
                                                                        fromBumonCode,
                                                                        toBumonCode,
                                                                        Nothing,
                                                                        Nothing,
                                                                        0)

        Return KomonsakiBumonInfoData

    End Function

    ''' <summary>
    ''' Keeps OutputStyleDs and replaces the header and detail with empty datasets, so callers
    ''' always find both.
    ''' </summary>
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmZandakaRengetsuOutputResultData) As ZaiBmZandakaRengetsuOutputResultData

        ' New empty datasets are put in place of header and detail, so code reading the result
        ' finds both tables present even on failure, just without rows.
        resultDS.BumonZandakaRengetsuHeaderDs = New CZaiBumonZandakaRengetsuHeaderData
        resultDS.BumonZandakaRengetsuMeisaiDs = New CZaiBumonZandakaRengetsuMeisaiData
        ' False tells the caller there is nothing to print. The success path in CreateReportData
        ' sets True only when the detail holds lines.
        resultDS.OutputDataFlg = False
        Return resultDS


    End Function
#End Region

#Region "帳票指定順データを取得する"
    ''' <summary>
    ''' 帳票指定順データを取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetChohyoOrderExData(ByVal userContext As UserContextData) As VZaiChohyoOrderExData

        ' Returns the order rows used for the detail, arranged in HyoKbn group order.
        Dim dac As New VZaiChohyoOrderExDac
        Dim tempds As VZaiChohyoOrderExData

        ' Every order row for this office, client and form number ChohyoNumber is read in one
        ' call. Both passes below then work on in-memory copies and do not touch the database
        ' again.
        tempds = dac.SelectInfo(userContext.JimushoID,
                                userContext.Komonsaki.NaibuID,
                                ChohyoNumber,
                                Nothing,
                                Nothing,
                                0)

        Dim resultObjectExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim resultOrderNamerow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        Dim resultDs As New VZaiChohyoOrderExData
        Dim pWhereStr As String
        ' HyoKbn names the group being gathered. It starts at 1, and the loop ends once it passes
        ' 5.
        Dim HyoKbn As Integer = 1

        ' The first pass rebuilds the rows as groups: HyoKbn 1, then 2, then 3 and 4 together,
        ' then 5. Each group is sorted by GyoRenban, KamokuCodeChar and GokeiCodeChar. Rows with
        ' any other HyoKbn are dropped here.
        Do Until HyoKbn > 5


            If HyoKbn = 3 Then
                ' Groups 3 and 4 share one Select, so their rows interleave by GyoRenban rather
                ' than all 3s coming first. Example: a group-3 row with GyoRenban 20 and a group-4
                ' row with GyoRenban 10 come out with the group-4 row first.
                pWhereStr = "(HyoKbn = 3 OR HyoKbn = 4)"
                ' The extra step makes the next pass start at 5, since 4 was already read together
                ' with 3.
                HyoKbn = HyoKbn + 1
            Else
                ' Groups 1, 2 and 5 each get a filter of their own. Group 5 therefore always
                ' follows the combined 3 and 4 group in the rebuilt table.
                pWhereStr = String.Format("HyoKbn = {0}", HyoKbn)
            End If


            ' Sorting by GyoRenban first puts rows that share a line number next to each other.
            ' BumonZandakaRengetsuMeisai relies on that when it groups siblings and skips past
            ' them.
            resultObjectExRow = CType(tempds.V_ZaiChohyoOrderEx.Select(pWhereStr, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())


            Dim i As Integer
            For i = 0 To resultObjectExRow.Length - 1
                ' The new row must be created from resultDs's own table, because a typed table
                ' accepts only rows it created. The row stays detached until it is added below.
                resultOrderNamerow = resultDs.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow

                '値のコピー
                resultOrderNamerow = CopychohyoOrderExRow(resultOrderNamerow,
                                                          resultObjectExRow(i))

                ' Rows are appended in the order they were selected, so the rebuilt table lists
                ' groups in order and keeps the sort inside each group.
                resultDs.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(resultOrderNamerow)
            Next
            ' After the combined 3 and 4 group, HyoKbn goes from 4 to 5 here. After group 5 it
            ' reaches 6 and the loop ends.
            HyoKbn = HyoKbn + 1
        Loop
        ' From here on only the regrouped rows are used; the table read from the database is not
        ' looked at again.
        tempds = resultDs


        ' Every regrouped row is visited once by the filter below, and the rows that pass are
        ' copied into a second fresh dataset.
        resultObjectExRow = CType(tempds.V_ZaiChohyoOrderEx.Select(), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())


        ' resultDS2 receives only the rows that pass the second filter, and it is what
        ' CreateReportData gets back.
        Dim resultDS2 As New VZaiChohyoOrderExData
        Dim i2 As Integer
        Dim IsKbn As Boolean

        ' The second pass drops groups 1 and 2, account rows (GyoKbn "0") whose use flag is not
        ' "1", and total rows (GyoKbn "2") whose use flag is not "1". Rows with any other GyoKbn
        ' are kept.
        For i2 = 0 To resultObjectExRow.Length - 1
            'trueをセットしておく
            IsKbn = True

            '表区分を判定（合計や項目以外は追加）
            If resultObjectExRow(i2).HyoKbn = 1 OrElse resultObjectExRow(i2).HyoKbn = 2 Then
                ' Groups 1 and 2 are dropped whatever their GyoKbn or use flags. The detail step
                ' reads groups 3, 4 and 5 only.
                IsKbn = False
                '行区分を判定
            ElseIf resultObjectExRow(i2).GyoKbn.Equals("0") Then '項目
                ' Only the exact string "1" keeps an account row. A blank flag or any other value
                ' drops it.
                If "1".Equals(resultObjectExRow(i2).KamokuShiyoKbn) = False Then   '使用区分 
                    IsKbn = False
                End If
            ElseIf resultObjectExRow(i2).GyoKbn.Equals("2") Then '合計
                ' Total rows follow the same rule with their own flag: only "1" keeps them.
                If "1".Equals(resultObjectExRow(i2).GokeiShiyoKbn) = False Then    '使用区分 
                    IsKbn = False
                End If
            End If

            '追加する行ならID順データセット作成
            If IsKbn Then
                ' The copy is created from resultDS2's own table for the same reason as in the
                ' first pass.
                resultOrderNamerow = resultDS2.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow

                '値のコピー
                resultOrderNamerow = CopychohyoOrderExRow(resultOrderNamerow, resultObjectExRow(i2))
                resultDS2.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(resultOrderNamerow)
            End If
        Next

        ' Example: rows with HyoKbn 1; 3 with GyoKbn "0" and flag "1"; 4 with GyoKbn "2" and flag
        ' "0"; and 5 with GyoKbn "1" leave only the group-3 row and the group-5 row.
        Return resultDS2
    End Function

    ''' <summary>
    ''' ItemArray copies values by position. Source and target are both V_ZaiChohyoOrderEx rows of
    ''' the same typed dataset, so the columns line up.
    ''' </summary>
    Private Function CopychohyoOrderExRow(ByVal copySakiRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow,
                                          ByVal copyMotoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        'コピー元からコピー先へあるデータをコピー

        copySakiRow.ItemArray = copyMotoRow.ItemArray

        ' The same row object that came in is returned, now holding the source's values. It is
        ' still detached, and the caller adds it to the table.
        Return copySakiRow
    End Function
#End Region

#Region "部門別合計残高データを取得する"

    ''' <summary>
    ''' Builds the balance table that the detail lookups filter. It holds account rows tagged
    ''' KamokuKbn "0", followed by total rows tagged "1", for the departments in bumonList.
    ''' </summary>
    Private Function GetBumonGokeiZandakaData(ByVal userContext As UserContextData,
                                              ByVal kiKbn As Integer,
                                              ByVal bumonList() As Integer) As CZaiBumonGokeiZandakaData


        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        Dim bumonGokeiZandakaDs As CZaiBumonGokeiZandakaData
        Dim sourceBumonGokeiZandakaDs As New CZaiBumonGokeiZandakaData
        Dim bumonGokeiZandakaRow As DataRow
        Dim gokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim tempSrcBumonGokeiZandakaDs As DataSet

        ' Account balance rows are requested for the listed departments in period kiKbn, with "1"
        ' and False passed as fixed options. The result is handled as a plain DataSet, and only
        ' its first table is changed and read.
        tempSrcBumonGokeiZandakaDs = zandakaLogic.GetBumonZandakaHaifuInfo(userContext,
                                                                          kiKbn,
                                                                          bumonList,
                                                                          "1",
                                                                          False)
        ' Reshapes the account table into the Gokei* layout of C_ZaiBumonGokeiZandaka so that the
        ' imported values land in GokeiNaibuID, GokeiCode, GokeiCodeChar and GokeiHyojiName.
        ' KamokuKbn is added here because the account table has no such column.
        tempSrcBumonGokeiZandakaDs.Tables(0).Columns.Remove("KariKashiKbn")
        ' Columns.Add with only a name creates a String column, which matches the "0" and "1" tags
        ' written below.
        tempSrcBumonGokeiZandakaDs.Tables(0).Columns.Add("KamokuKbn")
        tempSrcBumonGokeiZandakaDs.Tables(0).Columns("KamokuNaibuID").ColumnName = "GokeiNaibuID"
        tempSrcBumonGokeiZandakaDs.Tables(0).Columns("KamokuCode").ColumnName = "GokeiCode"
        tempSrcBumonGokeiZandakaDs.Tables(0).Columns("KamokuCodeChar").ColumnName = "GokeiCodeChar"
        tempSrcBumonGokeiZandakaDs.Tables(0).Columns("KamokuHyojiName").ColumnName = "GokeiHyojiName"


        ' Each row is tagged before it is imported, so the tag goes along with the copy.
        For Each bumonGokeiZandakaRow In tempSrcBumonGokeiZandakaDs.Tables(0).Rows
            ' "0" marks account rows; the total rows added below get "1".
            ' BumonZandakaRengetsuMeisai selects between the two with KamokuKbn 0 or 1.
            bumonGokeiZandakaRow("KamokuKbn") = "0"
            ' ImportRow copies the row into the typed table by matching column names. The renames
            ' above are what let the account values reach the Gokei* columns.
            sourceBumonGokeiZandakaDs.C_ZaiBumonGokeiZandaka.ImportRow(bumonGokeiZandakaRow)
        Next


        '合計科目の範囲データを追加(部門別)
        bumonGokeiZandakaDs = zandakaLogic.AddGokeiBumonZandakaInfo(userContext,
                                                                   bumonList,
                                                                   sourceBumonGokeiZandakaDs,
                                                                   True)
        zandakaLogic = Nothing

        ' Every row in the dataset returned by AddGokeiBumonZandakaInfo is tagged "1" in place,
        ' then imported after the account rows.
        For Each gokeiZandakaRow In bumonGokeiZandakaDs.C_ZaiBumonGokeiZandaka.Rows

            ' The tag is written on the returned rows themselves, so bumonGokeiZandakaDs is
            ' changed as well as the imported copies.
            gokeiZandakaRow.KamokuKbn = "1"
            sourceBumonGokeiZandakaDs.C_ZaiBumonGokeiZandaka.ImportRow(gokeiZandakaRow)
        Next
        ' Account rows come first and total rows after them. The detail step tells them apart only
        ' by KamokuKbn, never by their position in the table.
        Return sourceBumonGokeiZandakaDs
    End Function

#End Region

#Region "部門別残高累計表_ヘッダデータを作成する"
    ''' <summary>
    ''' 部門別残高累計表_ヘッダデータを作成する
    ''' </summary>
    ''' <return>部門別残高累計表_ヘッダデータ</return>
    Private Function BumonZandakaRengetsuHeader(ByVal userContext As UserContextData,
                                                ByVal kiKbn As Integer,
                                                ByVal kingakuTanni As Integer,
                                                ByVal tsukisuData As CZaiTsukisuData) As CZaiBumonZandakaRengetsuHeaderData


        ' Builds the one-row header: client code and name, month numbers for columns 1 to 13, the
        ' era and year of the period start, and the unit text.
        Dim RtnDs As New CZaiBumonZandakaRengetsuHeaderData


        Dim headerRow As CZaiBumonZandakaRengetsuHeaderData.C_ZaiBumonZandakaRengetsuHeaderRow
        ' The header row is created detached and added only after every field has been set.
        headerRow = RtnDs.C_ZaiBumonZandakaRengetsuHeader.NewC_ZaiBumonZandakaRengetsuHeaderRow

        ' The client's ID goes into the header's code field, next to the client name.
        headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        headerRow.KomonsakiName = userContext.Komonsaki.Name

        ' kikanFrom tracks the earliest start date among valid months of the period, and flg
        ' records whether such a month has been seen yet.
        Dim kikanFrom As DateTime
        Dim flg As Boolean
        flg = False
        Dim tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim i As Integer

        '期内で最も日付の古い月の開始年月日を見つける
        For i = 0 To tsukisuData.C_ZaiTsukisu.Count - 1
            tsukisuRow = tsukisuData.C_ZaiTsukisu(i)

            ' Only rows of the requested period count. Only valid months (YukoKbn) take part in
            ' the start date. If no month is valid, kikanFrom keeps DateTime's default value when
            ' passed to ToJapaneseEra.
            If tsukisuRow.KiKbn = kiKbn Then
                If tsukisuRow.YukoKbn Then

                    If flg = False Then
                        ' The first valid month seeds the minimum, so no starting sentinel date is
                        ' needed.
                        kikanFrom = tsukisuRow.KikanFrom
                        flg = True
                    Else
                        ' Only a strictly earlier start replaces the value held; a tie keeps the
                        ' date already there.
                        If tsukisuRow.KikanFrom < kikanFrom Then
                            kikanFrom = tsukisuRow.KikanFrom
                        End If
                    End If
                End If

                ' Columns are filled by Tsukisu 1 to 13. A month that is not valid gets 0, which
                ' makes the detail print 0 in that column.
                Select Case tsukisuRow.Tsukisu
                    ' Tsukisu picks the column to fill. A Tsukisu outside 1 to 13 matches no case
                    ' and is ignored, and a column with no row of the period keeps the value the
                    ' new row was created with.
                    Case 1
                        If tsukisuRow.YukoKbn Then
                            ' If two rows of the period share one Tsukisu, the later row in table
                            ' order decides the column, because each case simply overwrites it.
                            headerRow.Tsuki1 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki1 = 0
                        End If
                    Case 2
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki2 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki2 = 0
                        End If
                    Case 3
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki3 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki3 = 0
                        End If
                    Case 4
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki4 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki4 = 0
                        End If
                    Case 5
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki5 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki5 = 0
                        End If
                    Case 6
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki6 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki6 = 0
                        End If
                    Case 7
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki7 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki7 = 0
                        End If
                    Case 8
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki8 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki8 = 0
                        End If
                    Case 9
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki9 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki9 = 0
                        End If
                    Case 10
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki10 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki10 = 0
                        End If
                    Case 11
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki11 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki11 = 0
                        End If
                    Case 12
                        If tsukisuRow.YukoKbn Then
                            headerRow.Tsuki12 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki12 = 0
                        End If
                    Case 13
                        If tsukisuRow.YukoKbn Then
                            ' Column 13 decides the detail's KessanZandaka rather than a
                            ' thirteenth Zandaka column.
                            headerRow.Tsuki13 = tsukisuRow.Tsuki
                        Else
                            headerRow.Tsuki13 = 0
                        End If
                End Select
            End If
        Next

        '元号の設定
        Dim eraDateUtil As New Framework.Library.DateUtil
        Dim japaneseEraData As JapaneseEra
        ' The era and year printed in the header come from the start of the earliest valid month.
        ' DateUtil.ToJapaneseEra does the conversion.
        japaneseEraData = eraDateUtil.ToJapaneseEra(kikanFrom)

        '元号、年の設定
        headerRow.Gengo = japaneseEraData.Era
        headerRow.Nen = japaneseEraData.Year

        '単位の設定
        If kingakuTanni = 0 Then
            ' kingakuTanni 0 prints yen, and the detail leaves its amounts as they are.
            headerRow.Tanni = "円"
        ElseIf kingakuTanni = 1 Then
            ' kingakuTanni 1 prints thousands of yen, and the detail divides every amount by 1000
            ' to match. Any other value leaves Tanni unset, and the detail also leaves its amounts
            ' unscaled.
            headerRow.Tanni = "千円"
        End If
        'ヘッダデータのみのデータセットを作成
        RtnDs.C_ZaiBumonZandakaRengetsuHeader.AddC_ZaiBumonZandakaRengetsuHeaderRow(headerRow)


        ' The dataset always holds exactly one header row, which BumonZandakaRengetsuMeisai reads
        ' as row 0 for every month test.
        Return RtnDs

    End Function
#End Region

#Region "部門別残高累計表_明細データを作成する"
    ''' <summary>
    ''' 部門別残高累計表_明細データを作成する
    ''' </summary>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <param name="chohyoOrderExData">帳票指定順</param>
    ''' <param name="bumonGokeiZanData">部門別合計残高データセット</param>
    ''' <param name="komonsakiBumonInfoDataRow">項目先部門情報データロー</param>
    ''' <param name="outputStyleRow">帳票設定スタイルロー</param>
    ''' <param name="tsukisuData">月数データ</param>
    Private Function BumonZandakaRengetsuMeisai(ByVal kingakuTanni As Integer,
                                                ByVal bumonNaibuID As Integer,
                                                ByVal chohyoOrderExData As VZaiChohyoOrderExData,
                                                ByVal bumonGokeiZanData As CZaiBumonGokeiZandakaData,
                                                ByVal komonsakiBumonInfoDataRow() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow,
                                                ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow,
                                                ByVal tsukisuData As CZaiTsukisuData,
                                                ByVal shoriBumonZanRenMeisaiData As CZaiBumonZandakaRengetsuMeisaiData,
                                                ByVal bumonZanRenHeaderData As CZaiBumonZandakaRengetsuHeaderData) As CZaiBumonZandakaRengetsuMeisaiData

        '作成先データセット
        Dim meisaiRow As CZaiBumonZandakaRengetsuMeisaiData.C_ZaiBumonZandakaRengetsuMeisaiRow
        ' rtnDs is the caller's own dataset, not a copy. Lines added here accumulate with the
        ' lines of departments processed earlier.
        Dim rtnDs As CZaiBumonZandakaRengetsuMeisaiData = shoriBumonZanRenMeisaiData

        Dim pChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' FOR_RENBAN holds the KamokuKbn tag to look up for a single order row: 0 for account rows
        ' and 1 for total rows.
        Dim FOR_RENBAN As Integer


        Dim ShoriChk As Boolean
        ShoriChk = False

        '帳票指定順データの分だけ
        Dim pWhereStr As String
        Dim count As Integer
        ' The loop starts at 3 because groups 1 and 2 were already removed when the order rows
        ' were built.
        Dim HyoKbn As Integer = 3

        ' The detail is built in two passes. HyoKbn 3 is read together with 4 and the counter
        ' jumps to 4; the step at the end of the loop then reaches 5, the last pass. pWhereStr is
        ' set only for 3 and 5, the only values the loop sees at its top.
        Do Until HyoKbn > 5
            If HyoKbn = 3 Then
                pWhereStr = "(HyoKbn = 3 OR HyoKbn = 4)"
                HyoKbn = HyoKbn + 1
            ElseIf HyoKbn = 5 Then
                ' Group 5 gets its own pass, so within one department its lines always follow
                ' every line from groups 3 and 4.
                pWhereStr = "(HyoKbn = 5)"
            End If

            ' pChohyoOrderExRow holds every order row of the pass in line order. Rows that share a
            ' GyoRenban are handled together when the first of them is reached.
            pChohyoOrderExRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(pWhereStr, "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' count is changed inside the loop for sibling groups. VB's For reads the changed
            ' value, and Next then adds 1 to it.
            For count = 0 To pChohyoOrderExRow.Length - 1

                Dim ZaiChohyoOrderExRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                ' The group filter is repeated with the current GyoRenban added, so this returns
                ' the current row plus every other row of the same group that shares its line
                ' number.
                ZaiChohyoOrderExRows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("{0} AND GyoRenban = {1}", pWhereStr, pChohyoOrderExRow(count).GyoRenban), "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())


                ' Reset for every order row, so a match found for an earlier row never carries
                ' over.
                ShoriChk = False

                ' This first holds the balance rows matched for this line, and later the summed
                ' result from GokeiZandakaData.
                Dim bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

                '項目コード(1行に複数の内部IDが指定される場合)
                If ZaiChohyoOrderExRows.Length = 1 Then

                    ' A single order row looks up an account row (KamokuKbn 0) when GyoKbn is "0"
                    ' and a total row (KamokuKbn 1) when GyoKbn is "2". These are the tags written
                    ' in GetBumonGokeiZandakaData.
                    If ZaiChohyoOrderExRows(0).GyoKbn.Equals("0") Then
                        FOR_RENBAN = 0
                    ElseIf ZaiChohyoOrderExRows(0).GyoKbn.Equals("2") Then
                        ' For a GyoKbn other than "0" or "2", FOR_RENBAN keeps the value set for
                        ' an earlier order row, or 0 when none was set yet.
                        FOR_RENBAN = 1
                    End If

                    ' Both kinds of balance row carry their ID in GokeiNaibuID, because the
                    ' account rows were renamed into that column before import.
                    bumonGokeiZandakaDataRow = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(String.Format("GokeiNaibuID = {0} AND BumonNaibuID = {1} AND KamokuKbn = {2}", ZaiChohyoOrderExRows(0).InyoKamokuNaibuID, bumonNaibuID, FOR_RENBAN)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                    ' Several balance rows can match here as well. GokeiZandakaData then sums them
                    ' the same way as in the multi-row case.
                    If bumonGokeiZandakaDataRow.Length <> 0 Then
                        ShoriChk = True
                    End If

                ElseIf 1 < ZaiChohyoOrderExRows.Length Then

                    ' Several order rows with the same GyoRenban are combined into one line. The
                    ' filter ORs their InyoKamokuNaibuID values and always looks at account rows
                    ' (KamokuKbn 0), whatever each row's GyoKbn is. Example: IDs 11 and 12 for
                    ' department 5 give "(GokeiNaibuID = 11 OR GokeiNaibuID = 12)  AND
                    ' BumonNaibuID = 5 AND KamokuKbn = 0".
                    Dim whereBuilder As New StringBuilder
                    Dim n As Integer

                    ' The opening parenthesis keeps the OR list together, so the department and
                    ' KamokuKbn conditions apply to every ID in it.
                    whereBuilder.Append("(")
                    For n = 0 To ZaiChohyoOrderExRows.Length - 1
                        whereBuilder.AppendFormat("GokeiNaibuID = {0}", ZaiChohyoOrderExRows(n).InyoKamokuNaibuID)
                        ' The last ID closes the group; every earlier ID is followed by OR.
                        If n = ZaiChohyoOrderExRows.Length - 1 Then
                            whereBuilder.Append(") ")
                        Else
                            whereBuilder.Append(" OR ")
                        End If
                    Next
                    whereBuilder.AppendFormat(" AND BumonNaibuID = {0} AND KamokuKbn = 0", bumonNaibuID)

                    ' One filter can match balance rows for several IDs, and each matched row
                    ' becomes one input to the sum.
                    bumonGokeiZandakaDataRow = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(whereBuilder.ToString()), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                    If bumonGokeiZandakaDataRow.Length <> 0 Then
                        ShoriChk = True
                    End If

                    ' Order rows that share a GyoRenban form one printed line, so the index skips
                    ' the remaining siblings. They are adjacent because pChohyoOrderExRow is
                    ' sorted by GyoRenban first. Example: siblings at indexes 4, 5 and 6 give
                    ' count = 4 + 2 = 6, and Next then moves on to 7. The skip also happens when
                    ' no balance row matched.
                    count = count + (ZaiChohyoOrderExRows.Length - 1)

                Else
                    ' An empty sibling list leaves no balance rows to use, so no line is built for
                    ' this order row.
                    ShoriChk = False
                End If


                ' Only order rows with at least one balance row for this department go on. The
                ' others produce no line for this department.
                If ShoriChk = True Then


                    '合計データの場合は科目情報を取得
                    bumonGokeiZandakaDataRow = GokeiZandakaData(ZaiChohyoOrderExRows, bumonGokeiZandakaDataRow)

                    '補助科目データがある場合は計算実施
                    If bumonGokeiZandakaDataRow.Length <> 0 Then

                        Dim tempRecIndex As Integer
                        ' tempRecIndex starts at 0, so the first sibling supplies the formatting
                        ' unless the search below finds a match.
                        tempRecIndex = 0

                        ' The row is added only at the end, after the zero test. Until then it
                        ' only holds values.
                        meisaiRow = rtnDs.C_ZaiBumonZandakaRengetsuMeisai.NewC_ZaiBumonZandakaRengetsuMeisaiRow

                        Dim j As Integer

                        ' HyoKbn, GyoRenban, brackets, SeifuKbn and KasenKbn come from the order
                        ' row whose InyoKamokuNaibuID equals the summed row's GokeiNaibuID. When
                        ' no sibling matches, the first sibling (index 0) is used.
                        For j = 0 To ZaiChohyoOrderExRows.Length - 1
                            If bumonGokeiZandakaDataRow(0).GokeiNaibuID = ZaiChohyoOrderExRows(j).InyoKamokuNaibuID Then
                                tempRecIndex = j
                                Exit For
                            End If
                        Next

                        '帳票指定の行区分
                        meisaiRow.HyoKbn = ZaiChohyoOrderExRows(tempRecIndex).HyoKbn
                        '帳票指定順
                        meisaiRow.GyoRenban = ZaiChohyoOrderExRows(tempRecIndex).GyoRenban
                        ' RowKbn carries the order row's GyoKbn unchanged.
                        meisaiRow.RowKbn = ZaiChohyoOrderExRows(tempRecIndex).GyoKbn
                        '部門コード
                        meisaiRow.BumonCode = komonsakiBumonInfoDataRow(0).BumonCode
                        '部門名
                        meisaiRow.BumonName = komonsakiBumonInfoDataRow(0).BumonName

                        '名称_括弧区分
                        If ZaiChohyoOrderExRows(tempRecIndex).NameKakkoKbn.Equals("0") Then
                            ' NameKakkoKbn "0" prints the name without brackets. A value other
                            ' than "0" to "3" leaves both bracket fields unset.
                            meisaiRow.MeishoKakkoHidari = ""
                            meisaiRow.MeishoKakkoMigi = ""
                        ElseIf ZaiChohyoOrderExRows(tempRecIndex).NameKakkoKbn.Equals("1") Then
                            meisaiRow.MeishoKakkoHidari = "【"
                            meisaiRow.MeishoKakkoMigi = "】"
                        ElseIf ZaiChohyoOrderExRows(tempRecIndex).NameKakkoKbn.Equals("2") Then
                            meisaiRow.MeishoKakkoHidari = "〔"
                            meisaiRow.MeishoKakkoMigi = "〕"
                        ElseIf ZaiChohyoOrderExRows(tempRecIndex).NameKakkoKbn.Equals("3") Then
                            meisaiRow.MeishoKakkoHidari = "（"
                            meisaiRow.MeishoKakkoMigi = "）"
                        End If




                        '行区分（項目）
                        If ZaiChohyoOrderExRows(tempRecIndex).GyoKbn.Equals("0") Then   '項目
                            ' gosanCount is the number of source rows summed by the
                            ' GokeiZandakaData call above. It stays 0 on the single-row path, so a
                            ' line built from one row always prints its code.
                            If 1 < gosanCount AndAlso ZaiChohyoOrderExRows(tempRecIndex).CodeOutputKbn.Equals("0") Then
                                '部門間において同項目の使用科目の科目コードが異なる場合
                                meisaiRow.KamokuCode = "****"
                            Else
                                '科目コード
                                meisaiRow.KamokuCode = checkchohyoOrderExRow.KamokuCode.ToString
                            End If
                        Else                                              '合計
                            '科目コード(CHARの為、欄に何か入っていた場合影響があるためnullに)
                            meisaiRow.SetKamokuCodeNull()
                        End If

                        '残高　1月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki1 = 0 Then
                            ' The amounts come from the unprefixed Zandaka columns of the summed
                            ' row, the columns JoinBumonGokeiZandakaData adds into. A month whose
                            ' header number is 0 gets 0 whatever the sum holds.
                            meisaiRow.Zandaka1 = 0
                        Else
                            meisaiRow.Zandaka1 = bumonGokeiZandakaDataRow(0).Zandaka1
                        End If
                        '残高　2月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki2 = 0 Then
                            meisaiRow.Zandaka2 = 0
                        Else
                            meisaiRow.Zandaka2 = bumonGokeiZandakaDataRow(0).Zandaka2
                        End If
                        '残高　3月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki3 = 0 Then
                            meisaiRow.Zandaka3 = 0
                        Else
                            meisaiRow.Zandaka3 = bumonGokeiZandakaDataRow(0).Zandaka3
                        End If
                        '残高　4月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki4 = 0 Then
                            meisaiRow.Zandaka4 = 0
                        Else
                            meisaiRow.Zandaka4 = bumonGokeiZandakaDataRow(0).Zandaka4
                        End If
                        '残高　5月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki5 = 0 Then
                            meisaiRow.Zandaka5 = 0
                        Else
                            meisaiRow.Zandaka5 = bumonGokeiZandakaDataRow(0).Zandaka5
                        End If
                        '残高　6月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki6 = 0 Then
                            meisaiRow.Zandaka6 = 0
                        Else
                            meisaiRow.Zandaka6 = bumonGokeiZandakaDataRow(0).Zandaka6
                        End If
                        '残高　7月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki7 = 0 Then
                            meisaiRow.Zandaka7 = 0
                        Else
                            meisaiRow.Zandaka7 = bumonGokeiZandakaDataRow(0).Zandaka7
                        End If
                        '残高　8月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki8 = 0 Then
                            meisaiRow.Zandaka8 = 0
                        Else
                            meisaiRow.Zandaka8 = bumonGokeiZandakaDataRow(0).Zandaka8
                        End If
                        '残高　9月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki9 = 0 Then
                            meisaiRow.Zandaka9 = 0
                        Else
                            meisaiRow.Zandaka9 = bumonGokeiZandakaDataRow(0).Zandaka9
                        End If
                        '残高　10月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki10 = 0 Then
                            meisaiRow.Zandaka10 = 0
                        Else
                            meisaiRow.Zandaka10 = bumonGokeiZandakaDataRow(0).Zandaka10
                        End If
                        '残高　11月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki11 = 0 Then
                            meisaiRow.Zandaka11 = 0
                        Else
                            meisaiRow.Zandaka11 = bumonGokeiZandakaDataRow(0).Zandaka11
                        End If
                        '残高　12月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki12 = 0 Then
                            meisaiRow.Zandaka12 = 0
                        Else
                            meisaiRow.Zandaka12 = bumonGokeiZandakaDataRow(0).Zandaka12
                        End If
                        '決算残高　13月
                        If bumonZanRenHeaderData.C_ZaiBumonZandakaRengetsuHeader(0).Tsuki13 = 0 Then
                            meisaiRow.KessanZandaka = 0
                        Else
                            ' The closing-balance column takes Zandaka13, the thirteenth month of
                            ' the summed row.
                            meisaiRow.KessanZandaka = bumonGokeiZandakaDataRow(0).Zandaka13
                        End If

                        'マイナス時にマイナス印字表示の件
                        If ZaiChohyoOrderExRows(tempRecIndex).SeifuKbn.Equals("M") Then 'マイナスの場合
                            ' This flip uses the line's SeifuKbn and is separate from the
                            ' KamokuTotalSeifuKbn sign applied while summing. A forced 0 stays 0.
                            ' Example: Zandaka1 1200 with SeifuKbn "M" becomes -1200.
                            meisaiRow.Zandaka1 = meisaiRow.Zandaka1 * -1
                            meisaiRow.Zandaka2 = meisaiRow.Zandaka2 * -1
                            meisaiRow.Zandaka3 = meisaiRow.Zandaka3 * -1
                            meisaiRow.Zandaka4 = meisaiRow.Zandaka4 * -1
                            meisaiRow.Zandaka5 = meisaiRow.Zandaka5 * -1
                            meisaiRow.Zandaka6 = meisaiRow.Zandaka6 * -1
                            meisaiRow.Zandaka7 = meisaiRow.Zandaka7 * -1
                            meisaiRow.Zandaka8 = meisaiRow.Zandaka8 * -1
                            meisaiRow.Zandaka9 = meisaiRow.Zandaka9 * -1
                            meisaiRow.Zandaka10 = meisaiRow.Zandaka10 * -1
                            meisaiRow.Zandaka11 = meisaiRow.Zandaka11 * -1
                            meisaiRow.Zandaka12 = meisaiRow.Zandaka12 * -1
                            meisaiRow.KessanZandaka = meisaiRow.KessanZandaka * -1
                        End If

                        '加現区分
                        meisaiRow.KasenKbn = ZaiChohyoOrderExRows(tempRecIndex).KasenKbn
                        ' AmikakeKbn takes KasenKbn as it is read from the order row.
                        ' CreateReportData raises KasenKbn across neighbouring lines later, and
                        ' that step leaves AmikakeKbn at this original value.
                        meisaiRow.AmikakeKbn = meisaiRow.KasenKbn

                        '名称区分
                        If ZaiChohyoOrderExRows(tempRecIndex).NameKbn.Equals("0") Then
                            ' NameKbn "0" uses the registered display name: the account name for
                            ' account lines and the total name otherwise.
                            If ZaiChohyoOrderExRows(tempRecIndex).GyoKbn.Equals("0") Then
                                ' Names come from checkchohyoOrderExRow, chosen in
                                ' GokeiZandakaData, rather than from the row that supplies the
                                ' formatting. Both half-width and full-width spaces are removed. A
                                ' NameKbn other than "0" or "1" leaves KamokuName unset.
                                meisaiRow.KamokuName = Replace(Replace(checkchohyoOrderExRow.KamokuHyojiName, " ", ""), "　", "")
                            Else
                                ' Any GyoKbn other than "0" takes the total name, including rows
                                ' that are neither accounts nor totals.
                                meisaiRow.KamokuName = Replace(Replace(checkchohyoOrderExRow.GokeiHyojiName, " ", ""), "　", "")
                            End If
                        ElseIf ZaiChohyoOrderExRows(tempRecIndex).NameKbn.Equals("1") Then
                            ' NameKbn "1" uses the name set on the form order row, whatever the
                            ' GyoKbn.
                            meisaiRow.KamokuName = Replace(Replace(checkchohyoOrderExRow.ShiteiHyojiNameH, " ", ""), "　", "")
                        End If

                        '全ての残高が０出ない場合追加する
                        If meisaiRow.Zandaka1 = 0 AndAlso
                        meisaiRow.Zandaka2 = 0 AndAlso
                        meisaiRow.Zandaka3 = 0 AndAlso
                        meisaiRow.Zandaka4 = 0 AndAlso
                        meisaiRow.Zandaka5 = 0 AndAlso
                        meisaiRow.Zandaka6 = 0 AndAlso
                        meisaiRow.Zandaka7 = 0 AndAlso
                        meisaiRow.Zandaka8 = 0 AndAlso
                        meisaiRow.Zandaka9 = 0 AndAlso
                        meisaiRow.Zandaka10 = 0 AndAlso
                        meisaiRow.Zandaka11 = 0 AndAlso
                        meisaiRow.Zandaka12 = 0 AndAlso
                        meisaiRow.KessanZandaka = 0 Then

                            ' The new row was never added, so skipping leaves the dataset
                            ' unchanged. The loop moves on to the next order row, after any
                            ' sibling skip already applied to count.
                            Continue For

                        End If

                        '金額単位の設定 0：円 1：千円

                        If kingakuTanni = 1 Then
                            ' The all-zero test above ran on yen values, before this division, so
                            ' it does not look at the thousands that are printed.
                            meisaiRow.Zandaka1 = Math.RoundDown(meisaiRow.Zandaka1 / 1000, 0)
                            meisaiRow.Zandaka2 = Math.RoundDown(meisaiRow.Zandaka2 / 1000, 0)
                            meisaiRow.Zandaka3 = Math.RoundDown(meisaiRow.Zandaka3 / 1000, 0)
                            meisaiRow.Zandaka4 = Math.RoundDown(meisaiRow.Zandaka4 / 1000, 0)
                            meisaiRow.Zandaka5 = Math.RoundDown(meisaiRow.Zandaka5 / 1000, 0)
                            meisaiRow.Zandaka6 = Math.RoundDown(meisaiRow.Zandaka6 / 1000, 0)
                            meisaiRow.Zandaka7 = Math.RoundDown(meisaiRow.Zandaka7 / 1000, 0)
                            meisaiRow.Zandaka8 = Math.RoundDown(meisaiRow.Zandaka8 / 1000, 0)
                            meisaiRow.Zandaka9 = Math.RoundDown(meisaiRow.Zandaka9 / 1000, 0)
                            meisaiRow.Zandaka10 = Math.RoundDown(meisaiRow.Zandaka10 / 1000, 0)
                            meisaiRow.Zandaka11 = Math.RoundDown(meisaiRow.Zandaka11 / 1000, 0)
                            meisaiRow.Zandaka12 = Math.RoundDown(meisaiRow.Zandaka12 / 1000, 0)
                            meisaiRow.KessanZandaka = Math.RoundDown(meisaiRow.KessanZandaka / 1000, 0)
                        End If

                        ' Lines are appended in pass order and then in order-row order. Together
                        ' with the departments' BumonCode order, this keeps each department's
                        ' lines together in the shared table.
                        rtnDs.C_ZaiBumonZandakaRengetsuMeisai.AddC_ZaiBumonZandakaRengetsuMeisaiRow(meisaiRow)


                    End If

                End If


            Next

            ' After the 3 and 4 pass HyoKbn becomes 5; after the group-5 pass it becomes 6 and the
            ' loop ends.
            HyoKbn = HyoKbn + 1
        Loop

        Return rtnDs

    End Function
    ''' <summary>
    '''項目を合計にセットする。
    ''' </summary>
    ''' <param name="chohyoOrderExRow">帳票指定順に追加する運行とそこに入る内部Ｉ</param>
    ''' <param name="bumonGokeiZandakaDataRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GokeiZandakaData(ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow,
                                      ByVal bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()

        ' Sums the balance rows matched for one printed line into a fresh dataset and skips rows
        ' with no movement in any month. Returns an empty array when nothing is kept; otherwise it
        ' returns a one-element array, since at most one row is ever added to bumonGokeiZanDS.
        ' Resets gosanCount and may replace checkchohyoOrderExRow.
        Dim bumonGokeiZanDS As New CZaiBumonGokeiZandakaData   '補助項目を集計した部門別合計残高データ
        ' addFlg tells whether the row under test shows any amount, and addedFlg tells whether any
        ' row was summed at all.
        Dim addFlg As Boolean
        Dim addedFlg As Boolean
        Dim sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' kamokuCodeChar holds the smallest code seen so far; an empty string means none has been
        ' seen yet.
        Dim kamokuCodeChar As String = String.Empty

        addFlg = True
        addedFlg = False

        ' The count is reset on every call, so a value from an earlier line never carries over to
        ' this one.
        gosanCount = 0

        ' With exactly one input row there is nothing to pick between, so this branch uses order
        ' row 0 for the code and name.
        If bumonGokeiZandakaDataRow.Length = 1 Then
            ' The sum row is created up front but added only if the input row passes the zero
            ' test.
            Dim bumonGokeiZandakaSumRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = bumonGokeiZanDS.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow

            ' Starting at False means the row is dropped unless some month shows an amount.
            addFlg = False

            ' A month passes the zero test when its debit, credit and balance are all 0, and, for
            ' months 2 to 13, the previous month's balance is 0 as well. The row is kept as soon
            ' as one month fails the test. In effect, a row is dropped only when all 13 months
            ' have zero debit, credit and balance. Example: a row whose only non-zero value is
            ' Zandaka13 is kept.
            For i As Integer = 1 To 13
                '(当月増減額＝０かつ、当月残高＝０）の場合を除く。
                If i = 1 Then
                    ' Month 1 has no previous month, so only its own debit, credit and balance are
                    ' tested.
                    If GetKingaku(i, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                       GetKingaku(i, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                       GetKingaku(i, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 Then
                    Else
                        addFlg = True
                        Exit For
                    End If
                Else
                    ' Example: month 4 with previous balance 0 and debit, credit and balance all 0
                    ' passes the test. Month 3's balance being 50 keeps the row, as soon as it is
                    ' read.
                    If GetKingaku(i - 1, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                       GetKingaku(i, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                       GetKingaku(i, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(0)) = 0 AndAlso
                       GetKingaku(i, "Zandaka", bumonGokeiZandakaDataRow(0)) = 0 Then
                    Else
                        addFlg = True
                        Exit For
                    End If
                End If
            Next

            If addFlg Then
                '除外対象外であれば処理実行
                sakiRow = bumonGokeiZanDS.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                sakiRow = CreateBumonGokeiZandakaData(sakiRow, bumonGokeiZandakaDataRow(0))
                bumonGokeiZandakaSumRow = JoinBumonGokeiZandakaData(bumonGokeiZandakaSumRow, sakiRow, chohyoOrderExRow)

                ' The N-prefixed identity fields of the sum row are copied from the single input
                ' row, because JoinBumonGokeiZandakaData adds amounts only.
                bumonGokeiZandakaSumRow.NBumonNaibuID = bumonGokeiZandakaDataRow(0).NBumonNaibuID
                bumonGokeiZandakaSumRow.NBumonCode = bumonGokeiZandakaDataRow(0).NBumonCode
                bumonGokeiZandakaSumRow.NKamokuKbn = bumonGokeiZandakaDataRow(0).NKamokuKbn
                bumonGokeiZandakaSumRow.NGokeiNaibuID = bumonGokeiZandakaDataRow(0).NGokeiNaibuID
                bumonGokeiZandakaSumRow.NGokeiCode = bumonGokeiZandakaDataRow(0).NGokeiCode
                bumonGokeiZandakaSumRow.NGokeiHyojiName = bumonGokeiZandakaDataRow(0).NGokeiHyojiName
                bumonGokeiZandakaSumRow.NHyoKbn = bumonGokeiZandakaDataRow(0).NHyoKbn
                bumonGokeiZandakaSumRow.NLevelKbn = bumonGokeiZandakaDataRow(0).NLevelKbn
                bumonGokeiZandakaSumRow.NSeifuKbn = bumonGokeiZandakaDataRow(0).NSeifuKbn
                bumonGokeiZandakaSumRow.NShukeisakiNaibuID = bumonGokeiZandakaDataRow(0).NShukeisakiNaibuID

                ' At most one row is ever added to this fresh dataset.
                bumonGokeiZanDS.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(bumonGokeiZandakaSumRow)

                '名称の変更を考慮し、一度しかないので、一度だけ取得する。
                checkchohyoOrderExRow = chohyoOrderExRow(0)
                addedFlg = True
            End If

        ElseIf 1 < bumonGokeiZandakaDataRow.Length Then
            ' One sum row collects every input row that is kept.
            Dim sumBumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = bumonGokeiZanDS.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
            Dim i As Integer
            Dim j As Integer
            Dim k As Integer

            For i = 0 To bumonGokeiZandakaDataRow.Length - 1
                ' The flag is reset for each input row, so a dropped row adds nothing to the sum
                ' and does not count toward gosanCount.
                addFlg = False

                For j = 1 To 13

                    '(当月増減額＝０かつ、当月残高＝０）の場合を除く。
                    If j = 1 Then
                        If GetKingaku(j, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                           GetKingaku(j, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                           GetKingaku(j, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 Then
                        Else
                            addFlg = True
                            Exit For
                        End If
                    Else
                        If GetKingaku(j - 1, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                           GetKingaku(j, "KarikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                           GetKingaku(j, "KashikataHasseiGaku", bumonGokeiZandakaDataRow(i)) = 0 AndAlso
                           GetKingaku(j, "Zandaka", bumonGokeiZandakaDataRow(i)) = 0 Then
                        Else
                            addFlg = True
                            Exit For
                        End If
                    End If
                Next

                If addFlg Then
                    '除外対象外であれば処理実行
                    sakiRow = bumonGokeiZanDS.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                    sakiRow = CreateBumonGokeiZandakaData(sakiRow, bumonGokeiZandakaDataRow(i))
                    ' Example: kept rows with Zandaka1 100 and 250, neither marked "M", leave the
                    ' sum's Zandaka1 at 350.
                    sumBumonGokeiZandakaRow = JoinBumonGokeiZandakaData(sumBumonGokeiZandakaRow, sakiRow, chohyoOrderExRow)
                    addedFlg = True

                    '名称の変更を考慮し、名称はコードが一番小さい物を常に取得する。
                    For k = 0 To chohyoOrderExRow.Length - 1
                        ' Only order rows whose InyoKamokuNaibuID equals this balance row's
                        ' GokeiNaibuID can supply the printed code and name.
                        If chohyoOrderExRow(k).InyoKamokuNaibuID = bumonGokeiZandakaDataRow(i).GokeiNaibuID Then
                            ' The first candidate is always taken; after that only a strictly
                            ' smaller code string replaces it. Example: codes "120" and then "105"
                            ' leave "105".
                            If String.Empty.Equals(kamokuCodeChar) OrElse chohyoOrderExRow(k).KamokuCodeChar < kamokuCodeChar Then
                                kamokuCodeChar = chohyoOrderExRow(k).KamokuCodeChar
                                checkchohyoOrderExRow = chohyoOrderExRow(k)

                                ' The sum row's identity fields follow the same choice, so they
                                ' come from the balance row whose order row holds the smallest
                                ' code.
                                sumBumonGokeiZandakaRow.NBumonNaibuID = bumonGokeiZandakaDataRow(i).NBumonNaibuID
                                sumBumonGokeiZandakaRow.NBumonCode = bumonGokeiZandakaDataRow(i).NBumonCode
                                sumBumonGokeiZandakaRow.NKamokuKbn = bumonGokeiZandakaDataRow(i).NKamokuKbn
                                sumBumonGokeiZandakaRow.NGokeiNaibuID = bumonGokeiZandakaDataRow(i).NGokeiNaibuID
                                sumBumonGokeiZandakaRow.NGokeiCode = bumonGokeiZandakaDataRow(i).NGokeiCode
                                sumBumonGokeiZandakaRow.NGokeiHyojiName = bumonGokeiZandakaDataRow(i).NGokeiHyojiName
                                sumBumonGokeiZandakaRow.NHyoKbn = bumonGokeiZandakaDataRow(i).NHyoKbn
                                sumBumonGokeiZandakaRow.NLevelKbn = bumonGokeiZandakaDataRow(i).NLevelKbn
                                sumBumonGokeiZandakaRow.NSeifuKbn = bumonGokeiZandakaDataRow(i).NSeifuKbn
                                sumBumonGokeiZandakaRow.NShukeisakiNaibuID = bumonGokeiZandakaDataRow(i).NShukeisakiNaibuID
                            End If
                        End If
                    Next

                    ' Counts kept rows only. The caller masks the code when this count exceeds 1.
                    gosanCount = gosanCount + 1
                End If
            Next

            ' When every row was dropped, the summed row is never added and the method returns an
            ' empty array.
            If addedFlg Then
                bumonGokeiZanDS.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(sumBumonGokeiZandakaRow)
            End If
        End If

        '合計データを部門ごとにソートする
        Dim newRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' Select with no arguments returns the table's rows as an array, and the caller indexes it
        ' at 0 whenever it is not empty.
        newRow = CType(bumonGokeiZanDS.C_ZaiBumonGokeiZandaka.Select, CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

        Return newRow

    End Function
    ''' <summary>
    ''' 部門別合計残高データ作成
    ''' </summary>
    ''' <param name="sakiRow">作成先行</param>
    ''' <param name="motoRow">項目から内部IDや科目区分など引き継ぐ行</param>
    ''' <returns>属性などを引き継いだ行</returns>
    ''' <remarks></remarks>
    Private Function CreateBumonGokeiZandakaData(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow,
                                                 ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' Copies the N-prefixed fields only: the identity fields, then every amount series for
        ' months 1 to 13, both without closing entries and with them. The unprefixed amounts are
        ' the ones JoinBumonGokeiZandakaData adds.
        sakiRow.NBumonNaibuID = motoRow.NBumonNaibuID
        sakiRow.NBumonCode = motoRow.NBumonCode
        sakiRow.NKamokuKbn = motoRow.NKamokuKbn
        sakiRow.NGokeiNaibuID = motoRow.NGokeiNaibuID
        sakiRow.NGokeiCode = motoRow.NGokeiCode
        sakiRow.NGokeiHyojiName = motoRow.NGokeiHyojiName
        sakiRow.NHyoKbn = motoRow.NHyoKbn
        sakiRow.NLevelKbn = motoRow.NLevelKbn
        sakiRow.NSeifuKbn = motoRow.NSeifuKbn
        sakiRow.NShukeisakiNaibuID = motoRow.NShukeisakiNaibuID

        '決算含まない
        sakiRow.NKarikataHasseiGaku1KessanNashi = motoRow.NKarikataHasseiGaku1KessanNashi
        sakiRow.NKarikataHasseiGaku2KessanNashi = motoRow.NKarikataHasseiGaku2KessanNashi
        sakiRow.NKarikataHasseiGaku3KessanNashi = motoRow.NKarikataHasseiGaku3KessanNashi
        sakiRow.NKarikataHasseiGaku4KessanNashi = motoRow.NKarikataHasseiGaku4KessanNashi
        sakiRow.NKarikataHasseiGaku5KessanNashi = motoRow.NKarikataHasseiGaku5KessanNashi
        sakiRow.NKarikataHasseiGaku6KessanNashi = motoRow.NKarikataHasseiGaku6KessanNashi
        sakiRow.NKarikataHasseiGaku7KessanNashi = motoRow.NKarikataHasseiGaku7KessanNashi
        sakiRow.NKarikataHasseiGaku8KessanNashi = motoRow.NKarikataHasseiGaku8KessanNashi
        sakiRow.NKarikataHasseiGaku9KessanNashi = motoRow.NKarikataHasseiGaku9KessanNashi
        sakiRow.NKarikataHasseiGaku10KessanNashi = motoRow.NKarikataHasseiGaku10KessanNashi
        sakiRow.NKarikataHasseiGaku11KessanNashi = motoRow.NKarikataHasseiGaku11KessanNashi
        sakiRow.NKarikataHasseiGaku12KessanNashi = motoRow.NKarikataHasseiGaku12KessanNashi
        sakiRow.NKarikataHasseiGaku13KessanNashi = motoRow.NKarikataHasseiGaku13KessanNashi
        sakiRow.NKashikataHasseiGaku1KessanNashi = motoRow.NKashikataHasseiGaku1KessanNashi
        sakiRow.NKashikataHasseiGaku2KessanNashi = motoRow.NKashikataHasseiGaku2KessanNashi
        sakiRow.NKashikataHasseiGaku3KessanNashi = motoRow.NKashikataHasseiGaku3KessanNashi
        sakiRow.NKashikataHasseiGaku4KessanNashi = motoRow.NKashikataHasseiGaku4KessanNashi
        sakiRow.NKashikataHasseiGaku5KessanNashi = motoRow.NKashikataHasseiGaku5KessanNashi
        sakiRow.NKashikataHasseiGaku6KessanNashi = motoRow.NKashikataHasseiGaku6KessanNashi
        sakiRow.NKashikataHasseiGaku7KessanNashi = motoRow.NKashikataHasseiGaku7KessanNashi
        sakiRow.NKashikataHasseiGaku8KessanNashi = motoRow.NKashikataHasseiGaku8KessanNashi
        sakiRow.NKashikataHasseiGaku9KessanNashi = motoRow.NKashikataHasseiGaku9KessanNashi
        sakiRow.NKashikataHasseiGaku10KessanNashi = motoRow.NKashikataHasseiGaku10KessanNashi
        sakiRow.NKashikataHasseiGaku11KessanNashi = motoRow.NKashikataHasseiGaku11KessanNashi
        sakiRow.NKashikataHasseiGaku12KessanNashi = motoRow.NKashikataHasseiGaku12KessanNashi
        sakiRow.NKashikataHasseiGaku13KessanNashi = motoRow.NKashikataHasseiGaku13KessanNashi
        sakiRow.NHasseiGaku1KessanNashi = motoRow.NHasseiGaku1KessanNashi
        sakiRow.NHasseiGaku2KessanNashi = motoRow.NHasseiGaku2KessanNashi
        sakiRow.NHasseiGaku3KessanNashi = motoRow.NHasseiGaku3KessanNashi
        sakiRow.NHasseiGaku4KessanNashi = motoRow.NHasseiGaku4KessanNashi
        sakiRow.NHasseiGaku5KessanNashi = motoRow.NHasseiGaku5KessanNashi
        sakiRow.NHasseiGaku6KessanNashi = motoRow.NHasseiGaku6KessanNashi
        sakiRow.NHasseiGaku7KessanNashi = motoRow.NHasseiGaku7KessanNashi
        sakiRow.NHasseiGaku8KessanNashi = motoRow.NHasseiGaku8KessanNashi
        sakiRow.NHasseiGaku9KessanNashi = motoRow.NHasseiGaku9KessanNashi
        sakiRow.NHasseiGaku10KessanNashi = motoRow.NHasseiGaku10KessanNashi
        sakiRow.NHasseiGaku11KessanNashi = motoRow.NHasseiGaku11KessanNashi
        sakiRow.NHasseiGaku12KessanNashi = motoRow.NHasseiGaku12KessanNashi
        sakiRow.NHasseiGaku13KessanNashi = motoRow.NHasseiGaku13KessanNashi
        sakiRow.NZandaka1KessanNashi = motoRow.NZandaka1KessanNashi
        sakiRow.NZandaka2KessanNashi = motoRow.NZandaka2KessanNashi
        sakiRow.NZandaka3KessanNashi = motoRow.NZandaka3KessanNashi
        sakiRow.NZandaka4KessanNashi = motoRow.NZandaka4KessanNashi
        sakiRow.NZandaka5KessanNashi = motoRow.NZandaka5KessanNashi
        sakiRow.NZandaka6KessanNashi = motoRow.NZandaka6KessanNashi
        sakiRow.NZandaka7KessanNashi = motoRow.NZandaka7KessanNashi
        sakiRow.NZandaka8KessanNashi = motoRow.NZandaka8KessanNashi
        sakiRow.NZandaka9KessanNashi = motoRow.NZandaka9KessanNashi
        sakiRow.NZandaka10KessanNashi = motoRow.NZandaka10KessanNashi
        sakiRow.NZandaka11KessanNashi = motoRow.NZandaka11KessanNashi
        sakiRow.NZandaka12KessanNashi = motoRow.NZandaka12KessanNashi
        sakiRow.NZandaka13KessanNashi = motoRow.NZandaka13KessanNashi
        sakiRow.NHaifuHasseiGaku1KessanNashi = motoRow.NHaifuHasseiGaku1KessanNashi
        sakiRow.NHaifuHasseiGaku2KessanNashi = motoRow.NHaifuHasseiGaku2KessanNashi
        sakiRow.NHaifuHasseiGaku3KessanNashi = motoRow.NHaifuHasseiGaku3KessanNashi
        sakiRow.NHaifuHasseiGaku4KessanNashi = motoRow.NHaifuHasseiGaku4KessanNashi
        sakiRow.NHaifuHasseiGaku5KessanNashi = motoRow.NHaifuHasseiGaku5KessanNashi
        sakiRow.NHaifuHasseiGaku6KessanNashi = motoRow.NHaifuHasseiGaku6KessanNashi
        sakiRow.NHaifuHasseiGaku7KessanNashi = motoRow.NHaifuHasseiGaku7KessanNashi
        sakiRow.NHaifuHasseiGaku8KessanNashi = motoRow.NHaifuHasseiGaku8KessanNashi
        sakiRow.NHaifuHasseiGaku9KessanNashi = motoRow.NHaifuHasseiGaku9KessanNashi
        sakiRow.NHaifuHasseiGaku10KessanNashi = motoRow.NHaifuHasseiGaku10KessanNashi
        sakiRow.NHaifuHasseiGaku11KessanNashi = motoRow.NHaifuHasseiGaku11KessanNashi
        sakiRow.NHaifuHasseiGaku12KessanNashi = motoRow.NHaifuHasseiGaku12KessanNashi
        sakiRow.NHaifuHasseiGaku13KessanNashi = motoRow.NHaifuHasseiGaku13KessanNashi
        sakiRow.NHaifuRuikeiGaku1KessanNashi = motoRow.NHaifuRuikeiGaku1KessanNashi
        sakiRow.NHaifuRuikeiGaku2KessanNashi = motoRow.NHaifuRuikeiGaku2KessanNashi
        sakiRow.NHaifuRuikeiGaku3KessanNashi = motoRow.NHaifuRuikeiGaku3KessanNashi
        sakiRow.NHaifuRuikeiGaku4KessanNashi = motoRow.NHaifuRuikeiGaku4KessanNashi
        sakiRow.NHaifuRuikeiGaku5KessanNashi = motoRow.NHaifuRuikeiGaku5KessanNashi
        sakiRow.NHaifuRuikeiGaku6KessanNashi = motoRow.NHaifuRuikeiGaku6KessanNashi
        sakiRow.NHaifuRuikeiGaku7KessanNashi = motoRow.NHaifuRuikeiGaku7KessanNashi
        sakiRow.NHaifuRuikeiGaku8KessanNashi = motoRow.NHaifuRuikeiGaku8KessanNashi
        sakiRow.NHaifuRuikeiGaku9KessanNashi = motoRow.NHaifuRuikeiGaku9KessanNashi
        sakiRow.NHaifuRuikeiGaku10KessanNashi = motoRow.NHaifuRuikeiGaku10KessanNashi
        sakiRow.NHaifuRuikeiGaku11KessanNashi = motoRow.NHaifuRuikeiGaku11KessanNashi
        sakiRow.NHaifuRuikeiGaku12KessanNashi = motoRow.NHaifuRuikeiGaku12KessanNashi
        sakiRow.NHaifuRuikeiGaku13KessanNashi = motoRow.NHaifuRuikeiGaku13KessanNashi

        '決算含む
        sakiRow.NKarikataHasseiGaku1 = motoRow.NKarikataHasseiGaku1
        sakiRow.NKarikataHasseiGaku2 = motoRow.NKarikataHasseiGaku2
        sakiRow.NKarikataHasseiGaku3 = motoRow.NKarikataHasseiGaku3
        sakiRow.NKarikataHasseiGaku4 = motoRow.NKarikataHasseiGaku4
        sakiRow.NKarikataHasseiGaku5 = motoRow.NKarikataHasseiGaku5
        sakiRow.NKarikataHasseiGaku6 = motoRow.NKarikataHasseiGaku6
        sakiRow.NKarikataHasseiGaku7 = motoRow.NKarikataHasseiGaku7
        sakiRow.NKarikataHasseiGaku8 = motoRow.NKarikataHasseiGaku8
        sakiRow.NKarikataHasseiGaku9 = motoRow.NKarikataHasseiGaku9
        sakiRow.NKarikataHasseiGaku10 = motoRow.NKarikataHasseiGaku10
        sakiRow.NKarikataHasseiGaku11 = motoRow.NKarikataHasseiGaku11
        sakiRow.NKarikataHasseiGaku12 = motoRow.NKarikataHasseiGaku12
        sakiRow.NKarikataHasseiGaku13 = motoRow.NKarikataHasseiGaku13
        sakiRow.NKashikataHasseiGaku1 = motoRow.NKashikataHasseiGaku1
        sakiRow.NKashikataHasseiGaku2 = motoRow.NKashikataHasseiGaku2
        sakiRow.NKashikataHasseiGaku3 = motoRow.NKashikataHasseiGaku3
        sakiRow.NKashikataHasseiGaku4 = motoRow.NKashikataHasseiGaku4
        sakiRow.NKashikataHasseiGaku5 = motoRow.NKashikataHasseiGaku5
        sakiRow.NKashikataHasseiGaku6 = motoRow.NKashikataHasseiGaku6
        sakiRow.NKashikataHasseiGaku7 = motoRow.NKashikataHasseiGaku7
        sakiRow.NKashikataHasseiGaku8 = motoRow.NKashikataHasseiGaku8
        sakiRow.NKashikataHasseiGaku9 = motoRow.NKashikataHasseiGaku9
        sakiRow.NKashikataHasseiGaku10 = motoRow.NKashikataHasseiGaku10
        sakiRow.NKashikataHasseiGaku11 = motoRow.NKashikataHasseiGaku11
        sakiRow.NKashikataHasseiGaku12 = motoRow.NKashikataHasseiGaku12
        sakiRow.NKashikataHasseiGaku13 = motoRow.NKashikataHasseiGaku13
        sakiRow.NHasseiGaku1 = motoRow.NHasseiGaku1
        sakiRow.NHasseiGaku2 = motoRow.NHasseiGaku2
        sakiRow.NHasseiGaku3 = motoRow.NHasseiGaku3
        sakiRow.NHasseiGaku4 = motoRow.NHasseiGaku4
        sakiRow.NHasseiGaku5 = motoRow.NHasseiGaku5
        sakiRow.NHasseiGaku6 = motoRow.NHasseiGaku6
        sakiRow.NHasseiGaku7 = motoRow.NHasseiGaku7
        sakiRow.NHasseiGaku8 = motoRow.NHasseiGaku8
        sakiRow.NHasseiGaku9 = motoRow.NHasseiGaku9
        sakiRow.NHasseiGaku10 = motoRow.NHasseiGaku10
        sakiRow.NHasseiGaku11 = motoRow.NHasseiGaku11
        sakiRow.NHasseiGaku12 = motoRow.NHasseiGaku12
        sakiRow.NHasseiGaku13 = motoRow.NHasseiGaku13
        sakiRow.NZandaka1 = motoRow.NZandaka1
        sakiRow.NZandaka2 = motoRow.NZandaka2
        sakiRow.NZandaka3 = motoRow.NZandaka3
        sakiRow.NZandaka4 = motoRow.NZandaka4
        sakiRow.NZandaka5 = motoRow.NZandaka5
        sakiRow.NZandaka6 = motoRow.NZandaka6
        sakiRow.NZandaka7 = motoRow.NZandaka7
        sakiRow.NZandaka8 = motoRow.NZandaka8
        sakiRow.NZandaka9 = motoRow.NZandaka9
        sakiRow.NZandaka10 = motoRow.NZandaka10
        sakiRow.NZandaka11 = motoRow.NZandaka11
        sakiRow.NZandaka12 = motoRow.NZandaka12
        sakiRow.NZandaka13 = motoRow.NZandaka13
        sakiRow.NHaifuHasseiGaku1 = motoRow.NHaifuHasseiGaku1
        sakiRow.NHaifuHasseiGaku2 = motoRow.NHaifuHasseiGaku2
        sakiRow.NHaifuHasseiGaku3 = motoRow.NHaifuHasseiGaku3
        sakiRow.NHaifuHasseiGaku4 = motoRow.NHaifuHasseiGaku4
        sakiRow.NHaifuHasseiGaku5 = motoRow.NHaifuHasseiGaku5
        sakiRow.NHaifuHasseiGaku6 = motoRow.NHaifuHasseiGaku6
        sakiRow.NHaifuHasseiGaku7 = motoRow.NHaifuHasseiGaku7
        sakiRow.NHaifuHasseiGaku8 = motoRow.NHaifuHasseiGaku8
        sakiRow.NHaifuHasseiGaku9 = motoRow.NHaifuHasseiGaku9
        sakiRow.NHaifuHasseiGaku10 = motoRow.NHaifuHasseiGaku10
        sakiRow.NHaifuHasseiGaku11 = motoRow.NHaifuHasseiGaku11
        sakiRow.NHaifuHasseiGaku12 = motoRow.NHaifuHasseiGaku12
        sakiRow.NHaifuHasseiGaku13 = motoRow.NHaifuHasseiGaku13
        sakiRow.NHaifuRuikeiGaku1 = motoRow.NHaifuRuikeiGaku1
        sakiRow.NHaifuRuikeiGaku2 = motoRow.NHaifuRuikeiGaku2
        sakiRow.NHaifuRuikeiGaku3 = motoRow.NHaifuRuikeiGaku3
        sakiRow.NHaifuRuikeiGaku4 = motoRow.NHaifuRuikeiGaku4
        sakiRow.NHaifuRuikeiGaku5 = motoRow.NHaifuRuikeiGaku5
        sakiRow.NHaifuRuikeiGaku6 = motoRow.NHaifuRuikeiGaku6
        sakiRow.NHaifuRuikeiGaku7 = motoRow.NHaifuRuikeiGaku7
        sakiRow.NHaifuRuikeiGaku8 = motoRow.NHaifuRuikeiGaku8
        sakiRow.NHaifuRuikeiGaku9 = motoRow.NHaifuRuikeiGaku9
        sakiRow.NHaifuRuikeiGaku10 = motoRow.NHaifuRuikeiGaku10
        sakiRow.NHaifuRuikeiGaku11 = motoRow.NHaifuRuikeiGaku11
        sakiRow.NHaifuRuikeiGaku12 = motoRow.NHaifuRuikeiGaku12
        sakiRow.NHaifuRuikeiGaku13 = motoRow.NHaifuRuikeiGaku13

        ' The row passed in is returned with its N-prefixed fields set. It stays detached; only
        ' the caller's table methods add rows.
        Return sakiRow
    End Function
    ''' <summary>
    ''' 部門合計残高の補助科目データを合計する
    ''' </summary>
    ''' <param name="sakiRow">計算する行</param>
    ''' <param name="motoRow">追加する行</param>
    ''' <param name="chohyoOrderExRow">帳票指定行</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiZandakaData(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow,
                                               ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow,
                                               ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' Adds motoRow into sakiRow. Debit and credit totals are added as they are. HasseiGaku,
        ' Zandaka, HaifuHasseiGaku and HaifuRuikeiGaku are multiplied by kingakuFugo, which is -1
        ' when the order row for motoRow's GokeiNaibuID has KamokuTotalSeifuKbn "M". Example: a
        ' row with Zandaka1 500 plus a marked row with 200 gives 300.
        Dim kingakuFugo As Decimal = 1

        Dim i As Integer

        ' The first matching order row decides the sign; later rows with the same ID are not
        ' checked.
        For i = 0 To chohyoOrderExRow.Length - 1
            ' Each sibling order row is checked against motoRow's GokeiNaibuID. With no match, the
            ' sign stays +1 and the row is added as it is.
            If motoRow.GokeiNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID AndAlso
               chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then
                '+-符号を変更する
                kingakuFugo = -1
                Exit For
            End If
        Next

        With sakiRow
            '決算含まない
            .KarikataHasseiGaku1KessanNashi += motoRow.KarikataHasseiGaku1KessanNashi
            ' Debit totals ignore kingakuFugo. Example: a marked row with debit 80 still adds 80,
            ' not -80.
            .KarikataHasseiGaku2KessanNashi += motoRow.KarikataHasseiGaku2KessanNashi
            .KarikataHasseiGaku3KessanNashi += motoRow.KarikataHasseiGaku3KessanNashi
            .KarikataHasseiGaku4KessanNashi += motoRow.KarikataHasseiGaku4KessanNashi
            .KarikataHasseiGaku5KessanNashi += motoRow.KarikataHasseiGaku5KessanNashi
            .KarikataHasseiGaku6KessanNashi += motoRow.KarikataHasseiGaku6KessanNashi
            .KarikataHasseiGaku7KessanNashi += motoRow.KarikataHasseiGaku7KessanNashi
            .KarikataHasseiGaku8KessanNashi += motoRow.KarikataHasseiGaku8KessanNashi
            .KarikataHasseiGaku9KessanNashi += motoRow.KarikataHasseiGaku9KessanNashi
            .KarikataHasseiGaku10KessanNashi += motoRow.KarikataHasseiGaku10KessanNashi
            .KarikataHasseiGaku11KessanNashi += motoRow.KarikataHasseiGaku11KessanNashi
            .KarikataHasseiGaku12KessanNashi += motoRow.KarikataHasseiGaku12KessanNashi
            .KarikataHasseiGaku13KessanNashi += motoRow.KarikataHasseiGaku13KessanNashi
            ' Credit totals likewise ignore the sign and are always added.
            .KashikataHasseiGaku1KessanNashi += motoRow.KashikataHasseiGaku1KessanNashi
            .KashikataHasseiGaku2KessanNashi += motoRow.KashikataHasseiGaku2KessanNashi
            .KashikataHasseiGaku3KessanNashi += motoRow.KashikataHasseiGaku3KessanNashi
            .KashikataHasseiGaku4KessanNashi += motoRow.KashikataHasseiGaku4KessanNashi
            .KashikataHasseiGaku5KessanNashi += motoRow.KashikataHasseiGaku5KessanNashi
            .KashikataHasseiGaku6KessanNashi += motoRow.KashikataHasseiGaku6KessanNashi
            .KashikataHasseiGaku7KessanNashi += motoRow.KashikataHasseiGaku7KessanNashi
            .KashikataHasseiGaku8KessanNashi += motoRow.KashikataHasseiGaku8KessanNashi
            .KashikataHasseiGaku9KessanNashi += motoRow.KashikataHasseiGaku9KessanNashi
            .KashikataHasseiGaku10KessanNashi += motoRow.KashikataHasseiGaku10KessanNashi
            .KashikataHasseiGaku11KessanNashi += motoRow.KashikataHasseiGaku11KessanNashi
            .KashikataHasseiGaku12KessanNashi += motoRow.KashikataHasseiGaku12KessanNashi
            .KashikataHasseiGaku13KessanNashi += motoRow.KashikataHasseiGaku13KessanNashi
            ' Net amounts take the sign. Example: a marked row with HasseiGaku1KessanNashi 40
            ' subtracts 40 from the sum.
            .HasseiGaku1KessanNashi += (motoRow.HasseiGaku1KessanNashi * kingakuFugo)
            .HasseiGaku2KessanNashi += (motoRow.HasseiGaku2KessanNashi * kingakuFugo)
            .HasseiGaku3KessanNashi += (motoRow.HasseiGaku3KessanNashi * kingakuFugo)
            .HasseiGaku4KessanNashi += (motoRow.HasseiGaku4KessanNashi * kingakuFugo)
            .HasseiGaku5KessanNashi += (motoRow.HasseiGaku5KessanNashi * kingakuFugo)
            .HasseiGaku6KessanNashi += (motoRow.HasseiGaku6KessanNashi * kingakuFugo)
            .HasseiGaku7KessanNashi += (motoRow.HasseiGaku7KessanNashi * kingakuFugo)
            .HasseiGaku8KessanNashi += (motoRow.HasseiGaku8KessanNashi * kingakuFugo)
            .HasseiGaku9KessanNashi += (motoRow.HasseiGaku9KessanNashi * kingakuFugo)
            .HasseiGaku10KessanNashi += (motoRow.HasseiGaku10KessanNashi * kingakuFugo)
            .HasseiGaku11KessanNashi += (motoRow.HasseiGaku11KessanNashi * kingakuFugo)
            .HasseiGaku12KessanNashi += (motoRow.HasseiGaku12KessanNashi * kingakuFugo)
            .HasseiGaku13KessanNashi += (motoRow.HasseiGaku13KessanNashi * kingakuFugo)
            ' Balances without closing entries are signed the same way, so a marked row is
            ' subtracted month by month.
            .Zandaka1KessanNashi += (motoRow.Zandaka1KessanNashi * kingakuFugo)
            .Zandaka2KessanNashi += (motoRow.Zandaka2KessanNashi * kingakuFugo)
            .Zandaka3KessanNashi += (motoRow.Zandaka3KessanNashi * kingakuFugo)
            .Zandaka4KessanNashi += (motoRow.Zandaka4KessanNashi * kingakuFugo)
            .Zandaka5KessanNashi += (motoRow.Zandaka5KessanNashi * kingakuFugo)
            .Zandaka6KessanNashi += (motoRow.Zandaka6KessanNashi * kingakuFugo)
            .Zandaka7KessanNashi += (motoRow.Zandaka7KessanNashi * kingakuFugo)
            .Zandaka8KessanNashi += (motoRow.Zandaka8KessanNashi * kingakuFugo)
            .Zandaka9KessanNashi += (motoRow.Zandaka9KessanNashi * kingakuFugo)
            .Zandaka10KessanNashi += (motoRow.Zandaka10KessanNashi * kingakuFugo)
            .Zandaka11KessanNashi += (motoRow.Zandaka11KessanNashi * kingakuFugo)
            .Zandaka12KessanNashi += (motoRow.Zandaka12KessanNashi * kingakuFugo)
            .Zandaka13KessanNashi += (motoRow.Zandaka13KessanNashi * kingakuFugo)
            ' Allocation amounts also take the sign, for each of the 13 months.
            .HaifuHasseiGaku1KessanNashi += (motoRow.HaifuHasseiGaku1KessanNashi * kingakuFugo)
            .HaifuHasseiGaku2KessanNashi += (motoRow.HaifuHasseiGaku2KessanNashi * kingakuFugo)
            .HaifuHasseiGaku3KessanNashi += (motoRow.HaifuHasseiGaku3KessanNashi * kingakuFugo)
            .HaifuHasseiGaku4KessanNashi += (motoRow.HaifuHasseiGaku4KessanNashi * kingakuFugo)
            .HaifuHasseiGaku5KessanNashi += (motoRow.HaifuHasseiGaku5KessanNashi * kingakuFugo)
            .HaifuHasseiGaku6KessanNashi += (motoRow.HaifuHasseiGaku6KessanNashi * kingakuFugo)
            .HaifuHasseiGaku7KessanNashi += (motoRow.HaifuHasseiGaku7KessanNashi * kingakuFugo)
            .HaifuHasseiGaku8KessanNashi += (motoRow.HaifuHasseiGaku8KessanNashi * kingakuFugo)
            .HaifuHasseiGaku9KessanNashi += (motoRow.HaifuHasseiGaku9KessanNashi * kingakuFugo)
            .HaifuHasseiGaku10KessanNashi += (motoRow.HaifuHasseiGaku10KessanNashi * kingakuFugo)
            .HaifuHasseiGaku11KessanNashi += (motoRow.HaifuHasseiGaku11KessanNashi * kingakuFugo)
            .HaifuHasseiGaku12KessanNashi += (motoRow.HaifuHasseiGaku12KessanNashi * kingakuFugo)
            .HaifuHasseiGaku13KessanNashi += (motoRow.HaifuHasseiGaku13KessanNashi * kingakuFugo)
            ' Cumulative allocation amounts take the sign too, completing the series without
            ' closing entries.
            .HaifuRuikeiGaku1KessanNashi += (motoRow.HaifuRuikeiGaku1KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku2KessanNashi += (motoRow.HaifuRuikeiGaku2KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku3KessanNashi += (motoRow.HaifuRuikeiGaku3KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku4KessanNashi += (motoRow.HaifuRuikeiGaku4KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku5KessanNashi += (motoRow.HaifuRuikeiGaku5KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku6KessanNashi += (motoRow.HaifuRuikeiGaku6KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku7KessanNashi += (motoRow.HaifuRuikeiGaku7KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku8KessanNashi += (motoRow.HaifuRuikeiGaku8KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku9KessanNashi += (motoRow.HaifuRuikeiGaku9KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku10KessanNashi += (motoRow.HaifuRuikeiGaku10KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku11KessanNashi += (motoRow.HaifuRuikeiGaku11KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku12KessanNashi += (motoRow.HaifuRuikeiGaku12KessanNashi * kingakuFugo)
            .HaifuRuikeiGaku13KessanNashi += (motoRow.HaifuRuikeiGaku13KessanNashi * kingakuFugo)

            '決算含む
            .KarikataHasseiGaku1 += motoRow.KarikataHasseiGaku1
            ' The series that include closing entries follow the same rule: debit and credit
            ' unsigned, the other four series multiplied by kingakuFugo.
            .KarikataHasseiGaku2 += motoRow.KarikataHasseiGaku2
            .KarikataHasseiGaku3 += motoRow.KarikataHasseiGaku3
            .KarikataHasseiGaku4 += motoRow.KarikataHasseiGaku4
            .KarikataHasseiGaku5 += motoRow.KarikataHasseiGaku5
            .KarikataHasseiGaku6 += motoRow.KarikataHasseiGaku6
            .KarikataHasseiGaku7 += motoRow.KarikataHasseiGaku7
            .KarikataHasseiGaku8 += motoRow.KarikataHasseiGaku8
            .KarikataHasseiGaku9 += motoRow.KarikataHasseiGaku9
            .KarikataHasseiGaku10 += motoRow.KarikataHasseiGaku10
            .KarikataHasseiGaku11 += motoRow.KarikataHasseiGaku11
            .KarikataHasseiGaku12 += motoRow.KarikataHasseiGaku12
            .KarikataHasseiGaku13 += motoRow.KarikataHasseiGaku13
            .KashikataHasseiGaku1 += motoRow.KashikataHasseiGaku1
            .KashikataHasseiGaku2 += motoRow.KashikataHasseiGaku2
            .KashikataHasseiGaku3 += motoRow.KashikataHasseiGaku3
            .KashikataHasseiGaku4 += motoRow.KashikataHasseiGaku4
            .KashikataHasseiGaku5 += motoRow.KashikataHasseiGaku5
            .KashikataHasseiGaku6 += motoRow.KashikataHasseiGaku6
            .KashikataHasseiGaku7 += motoRow.KashikataHasseiGaku7
            .KashikataHasseiGaku8 += motoRow.KashikataHasseiGaku8
            .KashikataHasseiGaku9 += motoRow.KashikataHasseiGaku9
            .KashikataHasseiGaku10 += motoRow.KashikataHasseiGaku10
            .KashikataHasseiGaku11 += motoRow.KashikataHasseiGaku11
            .KashikataHasseiGaku12 += motoRow.KashikataHasseiGaku12
            .KashikataHasseiGaku13 += motoRow.KashikataHasseiGaku13
            .HasseiGaku1 += (motoRow.HasseiGaku1 * kingakuFugo)
            .HasseiGaku2 += (motoRow.HasseiGaku2 * kingakuFugo)
            .HasseiGaku3 += (motoRow.HasseiGaku3 * kingakuFugo)
            .HasseiGaku4 += (motoRow.HasseiGaku4 * kingakuFugo)
            .HasseiGaku5 += (motoRow.HasseiGaku5 * kingakuFugo)
            .HasseiGaku6 += (motoRow.HasseiGaku6 * kingakuFugo)
            .HasseiGaku7 += (motoRow.HasseiGaku7 * kingakuFugo)
            .HasseiGaku8 += (motoRow.HasseiGaku8 * kingakuFugo)
            .HasseiGaku9 += (motoRow.HasseiGaku9 * kingakuFugo)
            .HasseiGaku10 += (motoRow.HasseiGaku10 * kingakuFugo)
            .HasseiGaku11 += (motoRow.HasseiGaku11 * kingakuFugo)
            .HasseiGaku12 += (motoRow.HasseiGaku12 * kingakuFugo)
            .HasseiGaku13 += (motoRow.HasseiGaku13 * kingakuFugo)
            ' These Zandaka sums are the values BumonZandakaRengetsuMeisai prints, after its
            ' header month test and its own SeifuKbn flip.
            .Zandaka1 += (motoRow.Zandaka1 * kingakuFugo)
            .Zandaka2 += (motoRow.Zandaka2 * kingakuFugo)
            .Zandaka3 += (motoRow.Zandaka3 * kingakuFugo)
            .Zandaka4 += (motoRow.Zandaka4 * kingakuFugo)
            .Zandaka5 += (motoRow.Zandaka5 * kingakuFugo)
            .Zandaka6 += (motoRow.Zandaka6 * kingakuFugo)
            .Zandaka7 += (motoRow.Zandaka7 * kingakuFugo)
            .Zandaka8 += (motoRow.Zandaka8 * kingakuFugo)
            .Zandaka9 += (motoRow.Zandaka9 * kingakuFugo)
            .Zandaka10 += (motoRow.Zandaka10 * kingakuFugo)
            .Zandaka11 += (motoRow.Zandaka11 * kingakuFugo)
            .Zandaka12 += (motoRow.Zandaka12 * kingakuFugo)
            ' Zandaka13 becomes the detail line's KessanZandaka.
            .Zandaka13 += (motoRow.Zandaka13 * kingakuFugo)
            .HaifuHasseiGaku1 += (motoRow.HaifuHasseiGaku1 * kingakuFugo)
            .HaifuHasseiGaku2 += (motoRow.HaifuHasseiGaku2 * kingakuFugo)
            .HaifuHasseiGaku3 += (motoRow.HaifuHasseiGaku3 * kingakuFugo)
            .HaifuHasseiGaku4 += (motoRow.HaifuHasseiGaku4 * kingakuFugo)
            .HaifuHasseiGaku5 += (motoRow.HaifuHasseiGaku5 * kingakuFugo)
            .HaifuHasseiGaku6 += (motoRow.HaifuHasseiGaku6 * kingakuFugo)
            .HaifuHasseiGaku7 += (motoRow.HaifuHasseiGaku7 * kingakuFugo)
            .HaifuHasseiGaku8 += (motoRow.HaifuHasseiGaku8 * kingakuFugo)
            .HaifuHasseiGaku9 += (motoRow.HaifuHasseiGaku9 * kingakuFugo)
            .HaifuHasseiGaku10 += (motoRow.HaifuHasseiGaku10 * kingakuFugo)
            .HaifuHasseiGaku11 += (motoRow.HaifuHasseiGaku11 * kingakuFugo)
            .HaifuHasseiGaku12 += (motoRow.HaifuHasseiGaku12 * kingakuFugo)
            .HaifuHasseiGaku13 += (motoRow.HaifuHasseiGaku13 * kingakuFugo)
            .HaifuRuikeiGaku1 += (motoRow.HaifuRuikeiGaku1 * kingakuFugo)
            .HaifuRuikeiGaku2 += (motoRow.HaifuRuikeiGaku2 * kingakuFugo)
            .HaifuRuikeiGaku3 += (motoRow.HaifuRuikeiGaku3 * kingakuFugo)
            .HaifuRuikeiGaku4 += (motoRow.HaifuRuikeiGaku4 * kingakuFugo)
            .HaifuRuikeiGaku5 += (motoRow.HaifuRuikeiGaku5 * kingakuFugo)
            .HaifuRuikeiGaku6 += (motoRow.HaifuRuikeiGaku6 * kingakuFugo)
            .HaifuRuikeiGaku7 += (motoRow.HaifuRuikeiGaku7 * kingakuFugo)
            .HaifuRuikeiGaku8 += (motoRow.HaifuRuikeiGaku8 * kingakuFugo)
            .HaifuRuikeiGaku9 += (motoRow.HaifuRuikeiGaku9 * kingakuFugo)
            .HaifuRuikeiGaku10 += (motoRow.HaifuRuikeiGaku10 * kingakuFugo)
            .HaifuRuikeiGaku11 += (motoRow.HaifuRuikeiGaku11 * kingakuFugo)
            .HaifuRuikeiGaku12 += (motoRow.HaifuRuikeiGaku12 * kingakuFugo)
            .HaifuRuikeiGaku13 += (motoRow.HaifuRuikeiGaku13 * kingakuFugo)
        End With

        ' The sum row is returned so that the multi-row branch of GokeiZandakaData can pass it
        ' back in with the next input row.
        Return sakiRow
    End Function

    ''' <summary>
    ''' Reads the column named by itemName followed by the month number. Example: "Zandaka" and 3
    ''' read Zandaka3. Callers pass months 1 to 13. DataRow.Item throws ArgumentException for a
    ''' column name the table does not have.
    ''' </summary>
    Private Function GetKingaku(tsukiCount As Integer, itemName As String, bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal
        ' The raw column value goes through NullReplace.NDec to become a Decimal before the zero
        ' tests in GokeiZandakaData compare it with 0.
        Dim Kingaku As Decimal = NullReplace.NDec(bumonGokeiZandakaDataRow.Item(itemName & tsukiCount.ToString))

        Return Kingaku
    End Function
#End Region
End Class
