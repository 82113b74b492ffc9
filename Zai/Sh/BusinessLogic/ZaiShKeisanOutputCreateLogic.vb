' Builds the printable data for the consumption-tax calculation detail report (計算個別表) from
' aggregated rows keyed by account, summary ID, tax rate and period. The two public entry points
' run ZaiShShohizeiCalcLogic to get the aggregation, the period split and the taxable sales ratio,
' then pass them to CreateReportData. CreateReportData calls private builders that each return 16
' lists of per-period datasets for detail rows, total rows and headers, plus one separate
' purchases, imported goods and inventory sheet. Those builders share instance state:
' tblDuplication, filled by GetKamoku, and the national and local tax running totals, filled by
' the totals builder, so the order of the builder calls matters. ShohizeiCalc and HyoujiMeiCalc
' turn DirectDebitKbn, the period's ShohizeiShoriHoho and its dates into formula text and column
' labels, and SetOutputDataFlg finally records which sheets have detail rows.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' 計算個別表
''' </summary>
''' <remarks></remarks>
Public Class ZaiShKeisanOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数"

    ''' <summary>
    ''' 科目区分　科目
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KamokuKbnKamoku As String = "0"

    ''' <summary>
    ''' 科目区分　補助科目
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KamokuKbnHojo As String = "1"

    ''' <summary>
    ''' BSPL区分　BS
    ''' </summary>
    ''' <remarks></remarks>
    Private Const BSPLKbnBS As String = "B"

    ''' <summary>
    ''' BSPL区分　PL
    ''' </summary>
    ''' <remarks></remarks>
    Private Const BSPLKbnPL As String = "P"

#End Region

    ''' <summary>
    ''' Filled by GetKamoku and read by SetMeisaiDataSetArray when setting TotalKingakuKbn, so
    ''' GetKamoku has to run first. Its primary key is (KamokuNaibuID, KamokuKbn, HojoNaibuID).
    ''' </summary>
    Private tblDuplication As DataTable
    ''' <summary>
    ''' Added to per rate only in SetGokeiDataSetArray for summary ID 3, and read only by
    ''' SetHeaderDataSetArray for the ID 3 header. The two builders must keep that call order in
    ''' CreateReportData.
    ''' </summary>
    Private totalKokuzei As Decimal = 0
    ''' <summary>
    ''' Local consumption tax counterpart of totalKokuzei. It is summed only in SetGokeiDataSetArray
    ''' from the ID 83 to 85 total rows that sit beside each ID 3 total line, and it is printed only
    ''' as ChihoShohizeiGokei on the ID 3 headers built by SetHeaderDataSetArray.
    ''' </summary>
    Private totalChihoShohizei As Decimal = 0

#Region "帳票出力データ生成処理 CreateReportData"
    ''' <summary>
    ''' 帳票出力データ生成
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税別(科目・フィルタ)集計データセット</param>
    ''' <param name="zaiDivideJudgementDs">期間区分判定データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData _
                                   , ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData _
                                   , ByVal zaiDivideJudgementDs As CZaiDivideJudgementData) As ZaiShKeisanOutputResultData
        ' Builds every printable part for one client and period range. The three 16-element
        ' arrays of detail, totals and headers are indexed first by summary ID 0 to 15 and
        ' then by period dataset.
        Dim resultData As New ZaiShKeisanOutputResultData

        ' 税制オプション・機能設定情報を取得する。
        Dim dac As New ZaiOutputStyleDac
        ' The output style settings are fetched for the office and client and returned with
        ' the result.
        resultData.OutputStyleDs = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' Only the first style row is taken, by index and without a count check, so SelectInfo
        ' must return at least one row for this office and client, or this line throws before any
        ' report data is built.
        Dim outputStyleDr As ZaiOutputStyleData.M_ZaiOutputStyleRow = resultData.OutputStyleDs.M_ZaiOutputStyle(0)

        ' 税金顧問先情報を取得する
        Dim cmmKomonsakiInfoData As CmmKomonsakiInfoData = GetCmmKomonsakiInfoData(userContext)

        '#2156 税金共通 基本情報取得処理追加　2014年10月 Start -----------------------------------------------------
        '税金共通 基本情報取得
        Dim zaiBasicInfoData As ZaiBasicInfoData = GetZaiBasicInfoData(userContext)
        '#2156 税金共通 基本情報取得処理追加　2014年10月 End   -----------------------------------------------------

        ' 期間情報を取得する
        Dim dateFrom As DateTime = DirectCast(zaiDivideJudgementDs.C_ZaiDivideJudgement(0), CZaiDivideJudgementData.C_ZaiDivideJudgementRow).DateFrom
        ' The report spans from the first period's start to the last period's end. Index 0 and
        ' Count - 1 are read without a check, so an empty period table throws here.
        Dim dateTo As DateTime = DirectCast(zaiDivideJudgementDs.C_ZaiDivideJudgement(zaiDivideJudgementDs.C_ZaiDivideJudgement.Count - 1), CZaiDivideJudgementData.C_ZaiDivideJudgementRow).DateTo

        ' Fills tblDuplication, which the detail builder on the line below reads for every
        ' row. This call must stay ahead of it.
        GetKamoku(shohizeiUchiwakeShukeiDs)

        ' The detail builder reads only the aggregation dataset and tblDuplication. Unlike the
        ' totals and header builders, it does not pair each period dataset with a period row, so
        ' it needs neither zaiBasicInfoData nor the period table.
        resultData.KeisanOutputMeisaiDs = SetMeisaiDataSetArray(shohizeiUchiwakeShukeiDs)
        ' The totals builder fills totalKokuzei and totalChihoShohizei, and the header builder
        ' on the next line prints them for ID 3. Swapping these two calls would print the ID 3
        ' header before those totals are summed.
        resultData.KeisanOutputGokeiDs = SetGokeiDataSetArray(shohizeiUchiwakeShukeiDs, zaiBasicInfoData, zaiDivideJudgementDs)
        ' userContext supplies the client code and name printed on every header, and the period
        ' table supplies each header's dates. Each header dataset at list position j uses the
        ' period row at position j.
        resultData.KeisanOutputHeaderDs = SetHeaderDataSetArray(shohizeiUchiwakeShukeiDs, zaiBasicInfoData, userContext, zaiDivideJudgementDs)

        ' The purchases, imported goods and inventory sheet is one dataset built from the
        ' first period dataset and the single purchases info table. It is not a 16-element
        ' array like the parts above.
        resultData.KeisanShiireKamotsuOutputMeisaiDs = SetKeisanShiireMeisaiData(shohizeiUchiwakeShukeiDs)
        ' The totals of this sheet produce one line per tax-rate kind found in the first period
        ' dataset. They merge the total rows of IDs 50 to 109 with the rows of the purchases info
        ' table.
        resultData.KeisanShiireKamotsuOutputGokeiDs = SetKeisanShiireGokeiData(shohizeiUchiwakeShukeiDs)
        ' This header shows the whole span from dateFrom to dateTo, not a single period.
        resultData.KeisanShiireKamotsuOutputHeaderDs = SetKeisanShiireHeaderData(shohizeiUchiwakeShukeiDs, zaiBasicInfoData, cmmKomonsakiInfoData, userContext, dateFrom, dateTo)

        ' 帳票出力データ有無判定
        resultData.OutputDataFlg = SetOutputDataFlg(resultData)

        ' OutputDataFlg is derived from the detail datasets that were just built, so it has to be
        ' computed after every builder has run, as it is here, and before the result leaves this
        ' method.
        Return resultData

    End Function
#End Region

#Region "計算個別表（消費税計算集計結果）の帳票出力データ作成処理（入力チェックエラー有り）"

    ''' <summary>
    ''' 計算個別表（消費税計算集計結果）の帳票出力データ作成処理（入力チェックエラー有り）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKubun">決算期区分</param>
    ''' <param name="checkFromMonth">集計期間開始月</param>
    ''' <param name="checkToMonth">集計期間終了月</param>
    ''' <param name="errorSerialNumberList">集計対象外入力データシリアル番号リスト</param>
    ''' <param name="hojoMeisaiKbn">補助科目明細化区分</param>
    ''' <param name="zeigaiPLKamokuOutputKbn">税込方式の場合の税抜経理の課税取引と非課税取引を個別に出力する区分 ※「消費税別計算個別表等の項目追加_20161124.xlsx」№７</param>
    ''' <returns>帳票出力データ</returns>
    ''' <remarks></remarks>
    Public Function GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber(ByVal userContext As UserContextData _
                                   , ByVal kiKubun As Integer _
                                   , ByVal checkFromMonth As Integer _
                                   , ByVal checkToMonth As Integer _
                                   , ByVal errorSerialNumberList() As Integer _
                                   , ByVal hojoMeisaiKbn As String, ByVal zeigaiPLKamokuOutputKbn As Boolean) As ZaiShKeisanOutputResultData
        ' Assigned only inside the Try. If any calculation step throws, the exception leaves the
        ' method before the Return, so a caller never receives a partly built result.
        Dim resultData As ZaiShKeisanOutputResultData
        ' Declared before the Try so that the Finally block can reach it. The Nothing start value
        ' keeps the Finally valid even when construction itself fails.
        Dim logic As ZaiShShohizeiCalcLogic = Nothing
        Dim tsukisuLogic As ZaiFwTsukisuCalcLogic = Nothing

        ' The Finally only drops references. Any exception from the calculation logic still
        ' propagates to the caller.
        Try

            ' The aggregation, the period split and the per-account dataset all take the same
            ' year, month range and exclusion list, so the period rows and the per-period
            ' datasets describe the same span. The builders index one by the position of the
            ' other.
            logic = New ZaiShShohizeiCalcLogic
            tsukisuLogic = New ZaiFwTsukisuCalcLogic

            ' These locals receive the outputs of the calculation calls below, in the order they
            ' are made. Each later call depends only on the parameters, except
            ' KazeiUriageWariaiCalc, which takes the first aggregation.
            Dim shohizeiUchiwakeShukeiInfoData As CZaiShohizeiUchiwakeShukeiInfoData
            Dim zaiDivideJudgementDs As CZaiDivideJudgementData
            Dim shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData
            Dim kazeiUriageWariai As Decimal
            Dim checkFromTD, checkToTD As Integer

            '消費税別科目・フィルタ別集計処理
            shohizeiUchiwakeShukeiInfoData = logic.ShohizeiDenpyoUchiwakeShukei(userContext, kiKubun, checkFromMonth, checkToMonth, True, errorSerialNumberList, True, hojoMeisaiKbn)

            ' 期間区分判定処理
            zaiDivideJudgementDs = logic.DivideJudgement(userContext, kiKubun, checkFromMonth, checkToMonth)

            ' 消費税別科目集計データセット生成処理
            shohizeiUchiwakeShukeiDs = logic.CreateShohizeiUchiwake(userContext, zaiDivideJudgementDs, kiKubun, checkFromMonth, checkToMonth, zeigaiPLKamokuOutputKbn, hojoMeisaiKbn, errorSerialNumberList)

            ' The taxable sales ratio comes from the first aggregation and is set on the
            ' result after CreateReportData, which does not compute it.
            kazeiUriageWariai = logic.KazeiUriageWariaiCalc(userContext, shohizeiUchiwakeShukeiInfoData)

            ' Both conversions pass the same kiKubun, so the two values refer to the same fiscal
            ' term as checkFromMonth and checkToMonth.
            checkFromTD = tsukisuLogic.ConvertTsukiToTsukisu(userContext, kiKubun, checkFromMonth)
            checkToTD = tsukisuLogic.ConvertTsukiToTsukisu(userContext, kiKubun, checkToMonth)

            ' 帳票データ生成
            resultData = CreateReportData(userContext, shohizeiUchiwakeShukeiDs, zaiDivideJudgementDs)
            ' The ratio set here is computed by KazeiUriageWariaiCalc. The percentage text on the
            ' sales header inside CreateReportData is formatted separately from the purchases info
            ' row, so the two are obtained independently.
            resultData.KazeiUriageWariai = kazeiUriageWariai

        Finally
            ' Setting the locals to Nothing only drops the references. Neither calculation object
            ' is disposed or otherwise closed here.
            logic = Nothing
            tsukisuLogic = Nothing
        End Try

        Return resultData
    End Function
#End Region

#Region "計算個別表（消費税計算集計結果）の帳票出力データ作成処理（入力チェックエラー無し）"

    ''' <summary>
    ''' 計算個別表（消費税計算集計結果）の帳票出力データ作成処理（入力チェックエラー無し）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKubun">決算期区分</param>
    ''' <param name="checkFromMonth">集計期間開始月</param>
    ''' <param name="checkToMonth">集計期間終了月</param>
    ''' <param name="hojoMeisaiKbn">補助科目明細化区分</param>
    ''' <param name="zeigaiPLKamokuOutputKbn">税込方式の場合の税抜経理の課税取引と非課税取引を個別に出力する区分 ※「消費税別計算個別表等の項目追加_20161124.xlsx」№７</param>
    ''' <returns>帳票出力データ</returns>
    ''' <remarks></remarks>
    Public Function GetKeisanUchiwakeHyoReportData(ByVal userContext As UserContextData _
                                   , ByVal kiKubun As Integer _
                                   , ByVal checkFromMonth As Integer _
                                   , ByVal checkToMonth As Integer _
                                   , ByVal hojoMeisaiKbn As String _
                                   , ByVal zeigaiPLKamokuOutputKbn As Boolean) As ZaiShKeisanOutputResultData
        Dim resultData As ZaiShKeisanOutputResultData
        ' Only one calculation object is needed here. The report build itself creates its own
        ' objects inside GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber.
        Dim logic As ZaiShShohizeiCalcLogic = Nothing

        ' There is no Catch. A failure in the error check or in the report build propagates to the
        ' caller, and the Finally only clears the local reference.
        Try

            ' The error check runs first, so the serial numbers it reports can be passed on as
            ' the list of input rows left out of the aggregation.
            logic = New ZaiShShohizeiCalcLogic

            '消費税集計エラー一覧取得処理
            Dim shohizeiErrorListDs As CZaiShohizeiErrorListOutputMeisaiData = logic.CheckShohizeiError(userContext, kiKubun, checkFromMonth, checkToMonth, False)
            ' Only rows with GyoKbn = 1 are taken, and their ShiwakeSerialNumber values make
            ' up the exclusion list.
            Dim errorDrList() As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow = _
                DirectCast(shohizeiErrorListDs.C_ZaiShohizeiErrorListOutputMeisai.Select("GyoKbn = 1"), CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())

            ' The list stores the serial numbers as boxed values. ToArray(GetType(Integer)) turns
            ' them back into a typed array, which the CType then casts to Integer() for both the
            ' duplicate test and the final call.
            Dim errorSerialNumberList As New ArrayList
            For Each errorRow As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow In errorDrList
                ' Each serial number is added once, in first-seen order. With no error rows,
                ' an empty Integer array is passed on.
                If Array.IndexOf(CType(errorSerialNumberList.ToArray(GetType(Integer)), Integer()), errorRow.ShiwakeSerialNumber) = -1 Then
                    ' Example: error rows with serial numbers 12, 12 and 7, in that order, give
                    ' the list 12, 7, because the second 12 is already present when it is tested.
                    errorSerialNumberList.Add(errorRow.ShiwakeSerialNumber)
                End If
            Next

            ' 計算個別表帳票出力データ生成処理
            resultData = GetKeisanUchiwakeHyoReportDataWithShohizeiErrorSerialNumber(userContext, kiKubun, checkFromMonth, checkToMonth, CType(errorSerialNumberList.ToArray(GetType(Integer)), Integer()), hojoMeisaiKbn, zeigaiPLKamokuOutputKbn)

        Finally
            logic = Nothing
        End Try

        Return resultData
    End Function

#End Region

#Region "エラーのため帳票出力不可とする帳票出力データ作成処置 MakeErrorResultData"
    ''' <summary>
    ''' エラーのため帳票出力不可とする帳票出力データ作成処置
    ''' </summary>
    ''' <param name="resultData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(ByVal resultData As ZaiShKeisanOutputResultData) As ZaiShKeisanOutputResultData
        Dim outputDataFlg(16) As Boolean
        resultData.OutputDataFlg = outputDataFlg
        Return resultData
    End Function
#End Region

#Region "税金顧問先情報取得処理 GetCmmKomonsakiInfoData"
    ''' <summary>
    ''' 税金顧問先情報取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>税金顧問先情報</returns>
    ''' <remarks></remarks>
    Private Function GetCmmKomonsakiInfoData(ByVal userContext As UserContextData) As CmmKomonsakiInfoData
        ' The lookup is keyed by office and client from the user context, the same pair that is
        ' used for the output style and for the basic info.
        Dim dac As New CmmKomonsakiInfoDac

        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
    End Function
#End Region

#Region "税金共通 基本情報取得処理　追加　2014年10月"
    ''' <summary>
    ''' 税金共通 基本情報取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>税金共通 基本情報</returns>
    ''' <remarks></remarks>
    Private Function GetZaiBasicInfoData(ByVal userContext As UserContextData) As ZaiBasicInfoData
        ' Row 0 of this data supplies DirectDebitKbn. ShohizeiCalc and HyoujiMeiCalc read that
        ' row without a check to choose the formula and label sets.
        Dim dac As New ZaiBasicInfoDac()

        Dim cbInfoData As ZaiBasicInfoData = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Return cbInfoData

    End Function
    '#2156 税金共通 基本情報取得処理追加　2014年10月 End   -----------------------------------------------------

#End Region

#Region "データセット印字項目生成処理 SetDataSetArray"
#Region "印字項目生成処理　勘定科目"
    ''' <summary>
    ''' 印字項目生成処理
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税別(科目・フィルタ)集計データセット</param>
    ''' <remarks></remarks>
    Private Sub GetKamoku(ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData)
        ' Builds tblDuplication. It holds every (KamokuNaibuID, KamokuKbn, HojoNaibuID) key
        ' that occurs under one summary ID and also under some other ID from 0 to 7 in the
        ' same period dataset. All 16 IDs are scanned, but the other occurrence is only
        ' searched for among IDs 0 to 7. An account that is shared only by IDs above 7 is
        ' therefore not recorded.
        Dim preRow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
        Dim key() As Object
        Dim preKamokuNaibuID As Integer
        Dim preKamokuKbn As String
        Dim preHojoNaibuID As Integer
        Dim drarray() As DataRow
        Dim preDrarray() As DataRow
        Dim i As Integer

        ' A new table is created on every call, so keys recorded for an earlier report run on the
        ' same object do not carry into this one.
        tblDuplication = New DataTable

        ' The column types match the typed row properties that make up each key, so Rows.Find
        ' compares Integer with Integer and String with String.
        tblDuplication.Columns.Add(New DataColumn("KamokuNaibuID", GetType(Integer)))
        tblDuplication.Columns.Add(New DataColumn("KamokuKbn", GetType(String)))
        tblDuplication.Columns.Add(New DataColumn("HojoNaibuID", GetType(Integer)))


        With tblDuplication
            ' The three-column primary key lets Rows.Find look up a key directly.
            .PrimaryKey = New DataColumn() {.Columns("KamokuNaibuID"), .Columns("KamokuKbn"), .Columns("HojoNaibuID")}
        End With


        ' IDs 0 to 15 match the 16 per-ID arrays built by the other builders.
        For i = 0 To 15

            ' The previous-key state is reset per summary ID but not per period dataset. A key
            ' that ends one period's rows and starts the next period's rows is therefore
            ' treated as a repeat and skipped.
            preKamokuNaibuID = -1
            ' -1 and an empty string act as the marker for no previous row, so that the first row
            ' selected for each ID is always checked.
            preKamokuKbn = String.Empty
            preHojoNaibuID = -1
            ' tblDuplication is shared across all periods. A key found under two IDs in any one
            ' period is therefore marked for every period, and the detail builder looks keys up
            ' without regard to the period.
            For Each DsShohizeiUchiwakeInfoData As CZaiShohizeiUchiwakeInfoData In shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData
                ' Sorting by the three key columns puts equal keys next to each other. That
                ' adjacency lets the comparison below skip repeats by looking only at the
                ' previous row.
                drarray = DsShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0}", i), "KamokuNaibuID, KamokuKbn, HojoNaibuID")
                ' drarray is declared as DataRow(), but For Each converts each element to the
                ' typed row class. Select on the typed table returns rows of that class, so the
                ' conversion succeeds.
                For Each preRow In drarray
                    'カレントデータと、前レコードを比較し、切れれば印字行
                    If (preRow.KamokuNaibuID = preKamokuNaibuID) Then
                        '3項目を比較
                        If preRow.KamokuKbn.Equals(preKamokuKbn) Then
                            If (preRow.HojoNaibuID = preHojoNaibuID) Then
                                ' Example: sorted rows (15,'0',0), (15,'0',0), (15,'1',3). The
                                ' second row is skipped as a repeat, and the third differs in
                                ' kind, so it is checked.
                                Continue For
                            End If
                        End If
                    End If
                    '前レコードに現在の科目等をセットする
                    preKamokuNaibuID = preRow.KamokuNaibuID
                    preKamokuKbn = preRow.KamokuKbn
                    preHojoNaibuID = preRow.HojoNaibuID

                    '他の集計IDにも同じ科目がある場合は登録する
                    key = New Object(2) {preKamokuNaibuID, preKamokuKbn, preHojoNaibuID}

                    ' A key that is already recorded from an earlier ID or period is not
                    ' queried again, and the primary key keeps each key in the table only
                    ' once.
                    If tblDuplication.Rows.Find(key) Is Nothing Then

                        ' The search covers only this period dataset, excludes the current ID
                        ' and limits the other ID to 0 to 7. KamokuKbn is a string column, so
                        ' it is quoted in the filter. Example: i = 2, account 15, kind 1,
                        ' sub-account 3 gives ShohizeiUchiwakeID <> 2 AND KamokuNaibuID = 15
                        ' AND KamokuKbn = '1' AND HojoNaibuID = 3 AND 0 <= ShohizeiUchiwakeID
                        ' AND ShohizeiUchiwakeID <= 7.
                        preDrarray = DsShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID <> {0} AND KamokuNaibuID = {1} AND KamokuKbn = '{2}' AND HojoNaibuID = {3} AND {4} <= ShohizeiUchiwakeID AND ShohizeiUchiwakeID <= {5}", i, preKamokuNaibuID, preKamokuKbn, preHojoNaibuID, 0, 7))
                        If (0 < preDrarray.Length) Then
                            ' Rows.Add with an Object() fills the three columns in order. A
                            ' duplicate cannot be added because Find returned Nothing for the same
                            ' key just before.
                            tblDuplication.Rows.Add(key)
                        End If

                    End If

                Next preRow
            Next
        Next
    End Sub
#End Region


#Region "印字項目生成処理　明細部"
    ''' <summary>
    ''' 印字項目生成処理　明細部
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税別(科目・フィルタ)集計データセット</param>
    ''' <returns>帳票用データセット</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiDataSetArray(ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData) As List(Of CZaiKeisanOutputMeisaiData)()

        ' The result holds one list per summary ID 0 to 15. Each list holds one
        ' CZaiKeisanOutputMeisaiData per period dataset, in the order of
        ' shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData, so list position equals
        ' period position.
        Dim DsKeisanOutputMeisaiArray(15) As List(Of CZaiKeisanOutputMeisaiData)
        Dim DsKeisanOutputMeisai As CZaiKeisanOutputMeisaiData
        Dim ListDsKeisanOutputMeisai As List(Of CZaiKeisanOutputMeisaiData)
        Dim drKeisanOutputMeisai As CZaiKeisanOutputMeisaiData.C_ZaiKeisanOutputMeisaiRow
        Dim drShohizeiUchiwake() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
        Dim shoriDr As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
        Dim shoriDrPrec As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
        Dim shoriDr10Overflow As CZaiKeisanOutputMeisaiData.C_ZaiKeisanOutputMeisaiRow
        ' Set only when a sales row needs a second line. It is cleared right after that line has
        ' been added, so it does not carry over to the next source row.
        Dim kansenhyojikbnOverflow As Boolean = False
        ' These three hold the key of the last source row processed in the current period. They
        ' are used only to blank a repeated code and name.
        Dim jyuniIndexZeroNaibuID As Integer
        Dim jyuniIndexZeroKamokuKbn As String
        Dim jyuniIndexZeroHojoNaibuID As Integer

        ' Rows for each pass are selected with ShohizeiUchiwakeID = i, so inside this loop
        ' shoriDr.ShohizeiUchiwakeID always equals i. The tests on the ID below and the tests on i
        ' = 0 pick out the same rows.
        For i As Integer = 0 To 15

            ListDsKeisanOutputMeisai = New List(Of CZaiKeisanOutputMeisaiData)

            For Each shohizeiUchiwakeData As CZaiShohizeiUchiwakeInfoData In shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData
                ' It starts as an empty array, so a period dataset with an empty table still
                ' yields an empty CZaiKeisanOutputMeisaiData rather than skipping the period.
                drShohizeiUchiwake = New CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() {}
                If 0 < shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Count Then
                    ' Only detail rows (GyoKbn = 0) are printed here. BSPLKbn DESC puts P rows
                    ' before B rows. The remaining sort keys keep an account's rows for
                    ' different rates together, highest rate first, and the blanking of
                    ' repeated codes below depends on that adjacency.
                    drShohizeiUchiwake = DirectCast(shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND GyoKbn = 0", i), "BSPLKbn DESC , KamokuCodeChar ASC , KamokuKbn ASC , HojoCode ASC , Zeiritsu DESC, ZeiritsuKbn DESC"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                End If

                ' One output dataset is created per period. Its table receives rows in the order
                ' they are added below, a main row followed by its optional second line.
                DsKeisanOutputMeisai = New CZaiKeisanOutputMeisaiData()

                ' Reset for each period dataset, so the first row of every period shows its
                ' code and name.
                jyuniIndexZeroNaibuID = -1
                jyuniIndexZeroKamokuKbn = String.Empty
                jyuniIndexZeroHojoNaibuID = -1


                For j As Integer = 0 To (drShohizeiUchiwake.Length - 1)
                    shoriDr = drShohizeiUchiwake(j)

                    ' The new row belongs to this dataset's table but is detached until
                    ' AddC_ZaiKeisanOutputMeisaiRow runs, after every field has been set.
                    drKeisanOutputMeisai = DsKeisanOutputMeisai.C_ZaiKeisanOutputMeisai.NewC_ZaiKeisanOutputMeisaiRow()

                    ' Renban is 1-based and counts source rows. The inserted second line for
                    ' sales gets no number.
                    drKeisanOutputMeisai.Renban = j + 1

                    drKeisanOutputMeisai.KamokuNaibuID = shoriDr.KamokuNaibuID
                    drKeisanOutputMeisai.HojoNaibuID = shoriDr.HojoNaibuID
                    '消費税
                    drKeisanOutputMeisai.Zeiritsu = shoriDr.Zeiritsu
                    drKeisanOutputMeisai.ZeiritsuKbn = shoriDr.ZeiritsuKbn
                    ' 国税税率の追加
                    drKeisanOutputMeisai.NationalTexRate = shoriDr.NationalTexRate
                    ' 軽減税率対象フラグの追加
                    drKeisanOutputMeisai.IsReducedTax = shoriDr.IsReducedTax

                    ' KanjoKamokuCode always carries the account code, even on lines where the
                    ' printed KamokuCode is blanked or replaced by the sub-account code.
                    drKeisanOutputMeisai.KanjoKamokuCode = shoriDr.KamokuCode

                    '科目区分が科目の場合
                    If shoriDr.KamokuKbn.Equals("0") Then
                        ' An account-level row has no sub-account, so the sub-account code column
                        ' is blank.
                        drKeisanOutputMeisai.HojoKamokuCode = String.Empty
                        '同レコードの科目NaibuIDと前レコードの科目NaibuID
                        If (jyuniIndexZeroNaibuID = shoriDr.KamokuNaibuID) Then
                            ' Example: account 15 with rows at rates 10 and 8 gives two adjacent
                            ' rows. The first prints the code and name, and the second prints
                            ' blanks because the previous account ID matches.
                            drKeisanOutputMeisai.KamokuCode = String.Empty
                            drKeisanOutputMeisai.HyojiName = String.Empty

                        Else
                            drKeisanOutputMeisai.KamokuCode = shoriDr.KamokuCode.ToString()
                            drKeisanOutputMeisai.HyojiName = shoriDr.HyojiName
                            ' RowHeaderHyoJiKbn marks an account that also has sub-account
                            ' rows with the same KamokuCode in this ID. KamokuCode goes into
                            ' the filter unquoted, while KamokuKbn is quoted.
                            If 0 < shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND GyoKbn = 0 AND KamokuCode = {1} AND KamokuKbn ='1'", i, shoriDr.KamokuCode)).Length Then
                                ' This flag is set only on the line that prints the account's code
                                ' and name. Blanked repeat lines leave it at the column default.
                                drKeisanOutputMeisai.RowHeaderHyoJiKbn = True
                            End If

                        End If

                        '科目区分が補助科目の場合
                    ElseIf shoriDr.KamokuKbn.Equals("1") Then
                        ' Sub-account rows always show the sub-account code in HojoKamokuCode.
                        ' KamokuCode and the name also show the sub-account, unless the line is
                        ' blanked as an exact repeat.
                        drKeisanOutputMeisai.HojoKamokuCode = shoriDr.HojoCode

                        '同レコードの科目NaibuIDと前レコードの科目NaibuID
                        If (jyuniIndexZeroNaibuID = shoriDr.KamokuNaibuID) Then
                            ' All three parts of the key must match the previous row before
                            ' blanking. A different sub-account of the same account prints its own
                            ' code and name.
                            If jyuniIndexZeroKamokuKbn.Equals(shoriDr.KamokuKbn) Then
                                If (jyuniIndexZeroHojoNaibuID = shoriDr.HojoNaibuID) Then
                                    drKeisanOutputMeisai.KamokuCode = String.Empty
                                    drKeisanOutputMeisai.HyojiName = String.Empty


                                Else
                                    drKeisanOutputMeisai.KamokuCode = shoriDr.HojoCode
                                    drKeisanOutputMeisai.HyojiName = shoriDr.HojoHyojiName


                                End If
                            Else
                                ' The three non-blank branches all print the sub-account code and
                                ' the sub-account name. Only an exact repeat of account, kind and
                                ' sub-account blanks them.
                                drKeisanOutputMeisai.KamokuCode = shoriDr.HojoCode
                                drKeisanOutputMeisai.HyojiName = shoriDr.HojoHyojiName


                            End If
                        Else
                            drKeisanOutputMeisai.KamokuCode = shoriDr.HojoCode
                            drKeisanOutputMeisai.HyojiName = shoriDr.HojoHyojiName


                        End If

                    End If

                    ' Recorded after both branches, so the next row compares against this one
                    ' whatever its kind.
                    jyuniIndexZeroNaibuID = shoriDr.KamokuNaibuID
                    jyuniIndexZeroKamokuKbn = shoriDr.KamokuKbn
                    jyuniIndexZeroHojoNaibuID = shoriDr.HojoNaibuID


                    ' KakkoHyojiKbn starts False on every row and becomes True only on sales rows
                    ' that carry a non-zero securities transfer amount.
                    drKeisanOutputMeisai.KakkoHyojiKbn = False

                    ' A rule goes under the last row and under any row whose successor has a
                    ' different BSPLKbn, which closes each BSPL block.
                    If j = drShohizeiUchiwake.Length - 1 Then
                        drKeisanOutputMeisai.KasenHyojiKbn = True

                    ElseIf shoriDr.BSPLKbn.Equals(drShohizeiUchiwake(j + 1).BSPLKbn) Then    'BSが変わる

                        ' Reading j + 1 stays within the array here because the case j = Length -
                        ' 1 took the first branch.
                        drKeisanOutputMeisai.KasenHyojiKbn = False
                    Else
                        drKeisanOutputMeisai.KasenHyojiKbn = True

                    End If

                    drKeisanOutputMeisai.KariKashiKbn = shoriDr.KariKashiKbn
                    drKeisanOutputMeisai.BSPLKbn = shoriDr.BSPLKbn
                    drKeisanOutputMeisai.KamokuKbn = shoriDr.KamokuKbn

                    ' Null amounts print as 0 rather than blank, and the same pattern repeats
                    ' for each amount column below.
                    If shoriDr.IsZeinukiTorihikiKingakuNull() = True Then
                        drKeisanOutputMeisai.ZeinukiTorihikiKingaku = 0
                    Else
                        drKeisanOutputMeisai.ZeinukiTorihikiKingaku = shoriDr.ZeinukiTorihikiKingaku
                    End If

                    If shoriDr.IsZeinukiTorihikiShohizeiNull() = True Then
                        drKeisanOutputMeisai.ZeinukiTorihikiShohizei = 0
                    Else
                        drKeisanOutputMeisai.ZeinukiTorihikiShohizei = shoriDr.ZeinukiTorihikiShohizei
                    End If

                    If shoriDr.IsZeikomiTorihikiKingakuNull() = True Then
                        drKeisanOutputMeisai.ZeikomiTorihikiKingaku = 0
                    Else
                        drKeisanOutputMeisai.ZeikomiTorihikiKingaku = shoriDr.ZeikomiTorihikiKingaku
                    End If

                    If shoriDr.IsZeikomiTorihikiFurikaeShohizeiNull() = True Then
                        drKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizei = 0
                    Else
                        drKeisanOutputMeisai.ZeikomiTorihikiFurikaeShohizei = shoriDr.ZeikomiTorihikiFurikaeShohizei
                    End If

                    If shoriDr.IsKazeiUriagedakaNull() = True Then
                        drKeisanOutputMeisai.KazeiUriagedaka = 0
                    Else
                        drKeisanOutputMeisai.KazeiUriagedaka = shoriDr.KazeiUriagedaka
                    End If

                    If shoriDr.IsYushutsuNull() Then
                        drKeisanOutputMeisai.Yushutsu = 0
                    Else
                        drKeisanOutputMeisai.Yushutsu = shoriDr.Yushutsu
                    End If

                    ' These flags default to 0 and are set to 1 only in the final branch
                    ' below, for IDs other than 0 and 2. ZeigaiTorihikiKbn and TotalKingakuKbn
                    ' are set again further down.
                    drKeisanOutputMeisai.YushutsuKbn = 0

                    drKeisanOutputMeisai.HiKazeiYushutsuKbn = 0

                    drKeisanOutputMeisai.Hikazei = 0
                    drKeisanOutputMeisai.HikazeiKbn = 0
                    drKeisanOutputMeisai.ZeigaiTorihikiKbn = 0
                    drKeisanOutputMeisai.TotalKingaku = 0
                    drKeisanOutputMeisai.TotalKingakuKbn = 0

                    If shoriDr.IsHiKazeiYushutsuNull() = True Then
                        drKeisanOutputMeisai.HiKazeiYushutsu = 0
                    Else
                        drKeisanOutputMeisai.HiKazeiYushutsu = shoriDr.HiKazeiYushutsu
                    End If

                    If shoriDr.IsZeigaiTorihikiNull() = True Then
                        drKeisanOutputMeisai.ZeigaiTorihiki = 0
                    Else
                        drKeisanOutputMeisai.ZeigaiTorihiki = shoriDr.ZeigaiTorihiki
                    End If

                    drKeisanOutputMeisai.ZeigaiTorihikiKbn = 0
                    drKeisanOutputMeisai.TotalKingakuKbn = 0

                    ' TotalKingakuKbn is set as follows. It is 1 when this row repeats the
                    ' account code, kind and sub-account code of the row above, i.e. a second
                    ' line of the same account. Otherwise it is 2 when the row is a
                    ' balance-sheet row or its key is in tblDuplication, and otherwise it
                    ' stays 0. A repeat line never gets 2, even for a balance-sheet account,
                    ' and only repeat lines get ZeigaiTorihikiKbn 1.
                    If (j > 0) Then
                        ' The comparison uses the source row above, not the last added output row,
                        ' so an inserted second line for sales does not count as the predecessor.
                        shoriDrPrec = drShohizeiUchiwake(j - 1)
                        If shoriDr.KamokuCode = shoriDrPrec.KamokuCode _
                            AndAlso shoriDr.KamokuKbn.Equals(shoriDrPrec.KamokuKbn) AndAlso shoriDr.HojoCode.Equals(shoriDrPrec.HojoCode) Then
                            '科目、科目区分、補助科目が前レコードまで同じ場合（貸借が異なる場合)
                            drKeisanOutputMeisai.ZeigaiTorihikiKbn = 1
                            drKeisanOutputMeisai.TotalKingakuKbn = 1


                        ElseIf shoriDr.BSPLKbn.Equals(BSPLKbnBS) OrElse tblDuplication.Rows.Find(New Object() {shoriDr.KamokuNaibuID, shoriDr.KamokuKbn, shoriDr.HojoNaibuID}) IsNot Nothing Then

                            ' Example: a PL account whose key appears under ID 0 and ID 2 in some
                            ' period is in tblDuplication, so its first line here gets 2. A PL
                            ' account that appears only under ID 0 stays at 0.
                            drKeisanOutputMeisai.TotalKingakuKbn = 2

                        End If

                    Else

                        ' The first row of a period has no predecessor, so it can only get 2 or 0,
                        ' never the repeat value 1.
                        If shoriDr.BSPLKbn.Equals(BSPLKbnBS) OrElse tblDuplication.Rows.Find(New Object() {shoriDr.KamokuNaibuID, shoriDr.KamokuKbn, shoriDr.HojoNaibuID}) IsNot Nothing Then

                            drKeisanOutputMeisai.TotalKingakuKbn = 2

                        End If
                    End If


                    If IsDBNull(shoriDr.TotalKingaku) Then
                        drKeisanOutputMeisai.TotalKingaku = 0

                    Else
                        drKeisanOutputMeisai.TotalKingaku = shoriDr.TotalKingaku

                    End If

                    drKeisanOutputMeisai.TokuteiKazeiShiire = shoriDr.TokuteiKazeiShiire


                    '売上の場合
                    If shoriDr.ShohizeiUchiwakeID = 0 Then
                        '有価証券譲渡がある場合
                        If Not shoriDr.IsYukashokenJyotoNull AndAlso shoriDr.YukashokenJyoto <> 0 Then
                            ' The securities transfer amount takes the non-taxable column, and
                            ' KakkoHyojiKbn is set on this line. Any non-taxable sales then go to
                            ' the second line built below.
                            drKeisanOutputMeisai.Hikazei = shoriDr.YukashokenJyoto
                            drKeisanOutputMeisai.KakkoHyojiKbn = True

                            '非課税売上　∧　有価証券含む売上 
                            If Not shoriDr.IsHiKazeiUriageNull AndAlso shoriDr.HiKazeiUriage <> 0 Then
                                ' The second line carries the non-taxable sales when a
                                ' securities transfer already fills the non-taxable column. It
                                ' copies the identifying and rate fields of this row but
                                ' leaves code, name and Renban unset. It is marked as a
                                ' continuation with ZeigaiTorihikiKbn 1 and TotalKingakuKbn 1,
                                ' and is added directly after this row further down, where the
                                ' flag is cleared. At most one extra line follows any row.
                                shoriDr10Overflow = DsKeisanOutputMeisai.C_ZaiKeisanOutputMeisai.NewC_ZaiKeisanOutputMeisaiRow()
                                kansenhyojikbnOverflow = True
                                shoriDr10Overflow.KamokuNaibuID = drKeisanOutputMeisai.KamokuNaibuID
                                shoriDr10Overflow.HojoNaibuID = drKeisanOutputMeisai.HojoNaibuID


                                ' Only identifying, code, kind and rate fields are copied to the
                                ' second line. The only amount assigned on it is Hikazei, from
                                ' HiKazeiUriage.
                                shoriDr10Overflow.KanjoKamokuCode = drKeisanOutputMeisai.KanjoKamokuCode
                                shoriDr10Overflow.HojoKamokuCode = drKeisanOutputMeisai.HojoKamokuCode
                                shoriDr10Overflow.KamokuKbn = drKeisanOutputMeisai.KamokuKbn

                                '消費税
                                shoriDr10Overflow.Zeiritsu = drKeisanOutputMeisai.Zeiritsu
                                shoriDr10Overflow.ZeiritsuKbn = drKeisanOutputMeisai.ZeiritsuKbn
                                ' 国税税率の追加
                                shoriDr10Overflow.NationalTexRate = drKeisanOutputMeisai.NationalTexRate
                                ' 軽減税率対象フラグの追加
                                shoriDr10Overflow.IsReducedTax = drKeisanOutputMeisai.IsReducedTax
                                '非課税売上
                                shoriDr10Overflow.Hikazei = shoriDr.HiKazeiUriage
                                '税抜経理の課税取引・非課税取引2欄目
                                shoriDr10Overflow.ZeigaiTorihikiKbn = 1

                                shoriDr10Overflow.TotalKingakuKbn = 1
                                shoriDr10Overflow.RowHeaderHyoJiKbn = False

                            End If '非課税売上　∧　有価証券含む

                        Else
                            '売上、PL,非課税売上のとき

                            drKeisanOutputMeisai.Hikazei = shoriDr.HiKazeiUriage
                        End If


                        ' Sales and every ID in the last branch except 6 set
                        ' TokuteiKazeiShiireKbn to 1. Purchases (ID 2) and ID 6 set it to 0.
                        drKeisanOutputMeisai.TokuteiKazeiShiireKbn = 1


                    ElseIf shoriDr.ShohizeiUchiwakeID = 2 Then

                        '仕入の場合
                        drKeisanOutputMeisai.Hikazei = shoriDr.HiKazeiShiire
                        ' Purchase rows show HiKazeiShiire in the non-taxable column and keep
                        ' YushutsuKbn, HiKazeiYushutsuKbn and HikazeiKbn at their 0 default.
                        drKeisanOutputMeisai.TokuteiKazeiShiireKbn = 0

                    Else
                        '消費税別科目フィルタ集計ID1,3～15の場合の処理
                        '返還等対価は固定値がはいる
                        drKeisanOutputMeisai.YushutsuKbn = 1
                        ' For these IDs the three Kbn flags are 1 and Hikazei is forced to 0, so
                        ' no non-taxable amount from the source row appears on the detail line.
                        drKeisanOutputMeisai.HiKazeiYushutsuKbn = 1
                        drKeisanOutputMeisai.HikazeiKbn = 1
                        drKeisanOutputMeisai.Hikazei = 0

                        ' ID 6 is the only ID in this branch with TokuteiKazeiShiireKbn at 0.
                        If shoriDr.ShohizeiUchiwakeID = 6 Then
                            drKeisanOutputMeisai.TokuteiKazeiShiireKbn = 0
                        Else
                            drKeisanOutputMeisai.TokuteiKazeiShiireKbn = 1
                        End If

                    End If
                    '#1564 2014年2月
                    '消費税計算個別表（売上）有価証券売上額控除の仕訳があった場合で非課税売上がある場合の表示不具合(¥0が表示されない)
                    If i = 0 Then
                        ' When a second line follows, the rule moves from this row to the
                        ' second line. The rule then sits under the pair instead of between
                        ' them.
                        If kansenhyojikbnOverflow AndAlso drKeisanOutputMeisai.KasenHyojiKbn Then
                            drKeisanOutputMeisai.KasenHyojiKbn = False
                            shoriDr10Overflow.KasenHyojiKbn = True
                        End If
                    End If

                    ' The main row is always added before its second line, so the pair stays
                    ' adjacent in the table and in Renban order.
                    DsKeisanOutputMeisai.C_ZaiKeisanOutputMeisai.AddC_ZaiKeisanOutputMeisaiRow(drKeisanOutputMeisai)

                    '2列目がある場合は直後に追加
                    If i = 0 Then
                        If kansenhyojikbnOverflow Then
                            DsKeisanOutputMeisai.C_ZaiKeisanOutputMeisai.AddC_ZaiKeisanOutputMeisaiRow(shoriDr10Overflow)
                            ' Clearing the flag here keeps the next source row from adding the
                            ' same second-line object again.
                            kansenhyojikbnOverflow = False
                        End If
                    End If


                Next j

                ' Added once per period dataset even when it has no rows, so positions stay
                ' aligned with the periods.
                ListDsKeisanOutputMeisai.Add(DsKeisanOutputMeisai)

            Next

            ' SetValue stores the finished list at index i. This has the same effect as assigning
            ' the array element directly.
            DsKeisanOutputMeisaiArray.SetValue(ListDsKeisanOutputMeisai, i)

        Next i


        ' Every slot from 0 to 15 is filled by the loop, so callers such as SetOutputDataFlg can
        ' index any ID without a Nothing check.
        Return DsKeisanOutputMeisaiArray

    End Function
#End Region

#Region "印字項目生成処理　集計行"
    ''' <summary>
    ''' 印字項目生成処理　集計行
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税別(科目・フィルタ)集計データセット</param>
    ''' <param name="ZaiBasicInfoData">#2156 税金共通 基本情報取得処理追加　2014年10月</param>
    ''' <param name="zaiDivideJudgementDs">期間区分判定データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetGokeiDataSetArray(ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData, ByVal ZaiBasicInfoData As ZaiBasicInfoData, ByVal zaiDivideJudgementDs As CZaiDivideJudgementData) As List(Of CZaiKeisanOutputGokeiData)()

        ' This has the same shape as the detail array. For each summary ID there is one
        ' CZaiKeisanOutputGokeiData per period dataset, holding that period's total rows
        ' (GyoKbn = 1), one per tax rate, highest rate first.
        Dim DsKeisanOutputGokiArray(15) As List(Of CZaiKeisanOutputGokeiData)
        Dim DsKeisanOutputGoki As CZaiKeisanOutputGokeiData
        Dim ListDsKeisanOutputGoki As List(Of CZaiKeisanOutputGokeiData)
        Dim drKeisanOutputGoki As CZaiKeisanOutputGokeiData.C_ZaiKeisanOutputGokeiRow
        Dim drShori() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow

        ' Receives the two formula strings for each total row from ShohizeiCalc. It is reassigned
        ' on every row.
        Dim ShohizeiArrayList As ArrayList

        Dim i As Integer = 0

        Dim j As Integer
        Dim kikanIndex As Integer

        For i = 0 To 15


            ListDsKeisanOutputGoki = New List(Of CZaiKeisanOutputGokeiData)
            ' kikanIndex counts period datasets within one summary ID and indexes
            ' zaiDivideJudgementDs by the same position. There must be at least as many period
            ' rows as period datasets.
            kikanIndex = 0


            For Each shohizeiUchiwakeData As CZaiShohizeiUchiwakeInfoData In shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData

                ' It stays an empty array when the period's table has no rows, so that period
                ' still gets an empty totals dataset at its list position.
                drShori = New CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() {}
                If 0 < shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Count Then
                    '“ShohizeiUchiwakeID = i AND GyoKbn = 1 ”
                    drShori = DirectCast(shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND GyoKbn = 1", i), "Zeiritsu DESC, ZeiritsuKbn DESC"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())

                End If

                DsKeisanOutputGoki = New CZaiKeisanOutputGokeiData()

                For j = 0 To drShori.Length - 1
                    drKeisanOutputGoki = DsKeisanOutputGoki.C_ZaiKeisanOutputGokei.NewC_ZaiKeisanOutputGokeiRow()

                    drKeisanOutputGoki.Zeiritsu = drShori(j).Zeiritsu
                    ' The label built below joins 軽 for reduced-rate rows with the rate
                    ' formatted as #.##. For example, reduced 8 gives 軽8, standard 10 gives 10
                    ' and 6.24 gives 6.24.
                    drKeisanOutputGoki.ZeiritsuKbn = drShori(j).ZeiritsuKbn

                    ' 国税税率の追加
                    drKeisanOutputGoki.NationalTexRate = drShori(j).NationalTexRate
                    ' 軽減税率対象フラグの追加
                    drKeisanOutputGoki.IsReducedTax = drShori(j).IsReducedTax
                    '新、旧ラベルの設定
                    drKeisanOutputGoki.ShinKyuLabel = String.Format("{0}{1:#.##}", If(drShori(j).IsReducedTax, "軽", ""), drShori(j).Zeiritsu)

                    If drShori(j).IsZeinukiTorihikiKingakuNull = True Then
                        drKeisanOutputGoki.ZeinukiTorihikiKingaku = 0
                    Else
                        drKeisanOutputGoki.ZeinukiTorihikiKingaku = drShori(j).ZeinukiTorihikiKingaku
                    End If

                    If drShori(j).IsZeinukiTorihikiShohizeiNull = True Then
                        drKeisanOutputGoki.ZeinukiTorihikiShohizei = 0
                    Else
                        drKeisanOutputGoki.ZeinukiTorihikiShohizei = drShori(j).ZeinukiTorihikiShohizei
                    End If

                    If drShori(j).IsZeikomiTorihikiKingakuNull = True Then
                        drKeisanOutputGoki.ZeikomiTorihikiKingaku = 0
                    Else
                        drKeisanOutputGoki.ZeikomiTorihikiKingaku = drShori(j).ZeikomiTorihikiKingaku
                    End If

                    If drShori(j).IsZeikomiTorihikiFurikaeShohizeiNull = True Then
                        drKeisanOutputGoki.ZeikomiTorihikiFurikaeShohizei = 0
                    Else
                        drKeisanOutputGoki.ZeikomiTorihikiFurikaeShohizei = drShori(j).ZeikomiTorihikiFurikaeShohizei
                    End If

                    If drShori(j).IsKazeiUriagedakaNull = True Then
                        drKeisanOutputGoki.KazeiUriagedaka = 0
                    Else
                        drKeisanOutputGoki.KazeiUriagedaka = drShori(j).KazeiUriagedaka
                    End If

                    If drShori(j).IsYushutsuNull() Then
                        drKeisanOutputGoki.Yushutsu = 0
                    Else
                        drKeisanOutputGoki.Yushutsu = drShori(j).Yushutsu
                    End If

                    If drShori(j).IsHiKazeiYushutsuNull = True Then
                        drKeisanOutputGoki.HiKazeiYushutsu = 0
                    Else
                        drKeisanOutputGoki.HiKazeiYushutsu = drShori(j).HiKazeiYushutsu
                    End If

                    ' Sales (0), imported goods (3) and returns (4) get the tax-exclusive
                    ' heading, and the other listed IDs get the tax-inclusive one. Only sales
                    ' and purchases carry a non-taxable amount, and Case Else leaves the
                    ' heading unset.
                    Select Case drShori(j).ShohizeiUchiwakeID
                        ' Case 0 is reached only while i = 0, because rows were selected with
                        ' ShohizeiUchiwakeID = i. The same holds for each Case below.
                        Case 0  '売上
                            drKeisanOutputGoki.Hikazei = drShori(j).HiKazeiUriage
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税抜金額"

                        Case 1  '貸倒回収
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 2  '課税仕入
                            drKeisanOutputGoki.Hikazei = drShori(j).HiKazeiShiire
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 3  '課税貨物
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税抜金額"

                        Case 4  '返還
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税抜金額"

                        Case 5  '貸倒
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 6  '課税仕入の返還
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 7  '棚卸
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 8  '経過措置80%控除(旧：「経過措置250%控除」　2012年4月)
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 9  '経過措置返還等80%控除(旧：「経過措置返還等250%控除」　2012年4月)
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 12  '経過措置70%控除
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 13  '経過措置返還等70%控除
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 10  '経過措置50%控除(旧：「経過措置100%控除」　2012年4月)
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 11  '経過措置返還等50%控除(旧：「経過措置返還等100%控除」　2012年4月)
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 14 ' 経過措置30%控除をサポート(2013/3/30) 
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case 15 ' 経過措置返還等30%控除をサポート(2013/3/30)  
                            drKeisanOutputGoki.Hikazei = 0
                            drKeisanOutputGoki.ZeinukiZeikomiKingakuName = "税込金額"

                        Case Else
                            drKeisanOutputGoki.Hikazei = 0
                    End Select

                    ' ZeinukiKingaku fills the combined amount column whose heading was chosen by
                    ' the Select Case just above.
                    If drShori(j).IsZeinukiKingakuNull = True Then
                        drKeisanOutputGoki.ZeinukiZeikomiKingaku = 0
                    Else
                        drKeisanOutputGoki.ZeinukiZeikomiKingaku = drShori(j).ZeinukiKingaku

                    End If

                    If drShori(j).IsKazeiHyojungakuNull = True Then
                        drKeisanOutputGoki.KazeiHyojungakuGokei = 0
                    Else
                        drKeisanOutputGoki.KazeiHyojungakuGokei = drShori(j).KazeiHyojungaku
                    End If

                    If drShori(j).IsShohizeigakuNull = True Then
                        drKeisanOutputGoki.Shohizeigaku = 0
                    Else
                        drKeisanOutputGoki.Shohizeigaku = drShori(j).Shohizeigaku
                    End If

                    ' kikanIndex picks the period row that matches this period dataset. That
                    ' row's ShohizeiShoriHoho selects the formula family, and its DateFrom
                    ' decides which side of the cutoff the formula falls on.
                    ShohizeiArrayList = ShohizeiCalc(drShori(j), ZaiBasicInfoData, zaiDivideJudgementDs.C_ZaiDivideJudgement(kikanIndex))

                    ' Items 0 and 1 are read without a check. ShohizeiCalc must therefore add
                    ' both items for every combination of ID, DirectDebitKbn and
                    ' ShohizeiShoriHoho that reaches it, or this line throws.
                    drKeisanOutputGoki.ZeinukiZeikomiKingakuKeisan = ShohizeiArrayList(0).ToString()
                    drKeisanOutputGoki.ShohizeigakuKeisan = ShohizeiArrayList(1).ToString()

                    ' Both are zero for every ID except 3, and the block below overwrites them for
                    ' ID 3.
                    drKeisanOutputGoki.Kokuzei = 0
                    drKeisanOutputGoki.ChihoShohizei = 0

                    ' Only the imported goods ID (3) gets national and local tax amounts here.
                    ' Both are summed from this period's total rows (GyoKbn = 1) that share
                    ' the current row's ZeiritsuKbn: IDs 80 to 82 for national tax and IDs 83
                    ' to 85 for local consumption tax. Example: national tax rows of 7,800
                    ' under ID 80 and 1,560 under ID 82 for the same rate give Kokuzei 9,360
                    ' on this line. Compute yields DBNull when no row matches, and the result
                    ' is passed through NullReplace.NDec before use.
                    If i = 3 Then
                        ' 国税の金額
                        Dim kokuzei As Decimal = NullReplace.NDec(shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Compute("sum(ZeinukiTorihikiShohizei)", String.Format("ShohizeiUchiwakeID in({0},{1},{2}) AND GyoKbn = 1 AND ZeiritsuKbn='{3}'", CStr(80), CStr(81), CStr(82), drShori(j).ZeiritsuKbn)))
                        drKeisanOutputGoki.Kokuzei = kokuzei
                        ' The running totals collect every period and every rate of ID 3. The
                        ' ID 3 header printed by SetHeaderDataSetArray reads them, so this
                        ' builder must run before that one.
                        totalKokuzei = totalKokuzei + kokuzei

                        ' 地方消費税の金額
                        Dim chihoShohizei As Decimal = NullReplace.NDec(shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Compute("sum(ZeinukiTorihikiShohizei)", String.Format("ShohizeiUchiwakeID in({0},{1},{2}) AND GyoKbn = 1 AND ZeiritsuKbn='{3}'", CStr(83), CStr(84), CStr(85), drShori(j).ZeiritsuKbn)))
                        drKeisanOutputGoki.ChihoShohizei = chihoShohizei
                        totalChihoShohizei = totalChihoShohizei + chihoShohizei
                    End If

                    drKeisanOutputGoki.TokuteiKazeiShiire = drShori(j).TokuteiKazeiShiire

                    ' Tables(0) is the totals table that the row was created from.
                    DsKeisanOutputGoki.Tables(0).Rows.Add(drKeisanOutputGoki)


                Next

                ' Added even when the period had no total rows, so list position keeps matching
                ' period position and the period row used for ShohizeiCalc.
                ListDsKeisanOutputGoki.Add(DsKeisanOutputGoki)
                ' kikanIndex advances after each period dataset, so the next period's ShohizeiCalc
                ' calls read the next period row.
                kikanIndex = kikanIndex + 1

            Next

            DsKeisanOutputGokiArray.SetValue(ListDsKeisanOutputGoki, i)

        Next

        Return DsKeisanOutputGokiArray

    End Function
#End Region

#Region "印字項目生成処理　ヘッダ項目"
    ''' <summary>
    ''' 印字項目生成処理　ヘッダ項目
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiDs"></param>
    ''' <param name="ZaiBasicInfoData">#2156 税金共通 基本情報取得処理追加　2014年10月</param>
    ''' <param name="userContext"></param>
    ''' <param name="zaiDivideJudgementData">期間区分判定</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetHeaderDataSetArray(ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData, ByVal ZaiBasicInfoData As ZaiBasicInfoData, ByVal userContext As UserContextData, ByVal zaiDivideJudgementData As CZaiDivideJudgementData) As List(Of CZaiKeisanOutputHeaderData)()

        ' For each summary ID, this builds one header dataset per period dataset. j plays the
        ' same role as kikanIndex in the totals builder.
        Dim DsKeisanOutputHeaderArray(15) As List(Of CZaiKeisanOutputHeaderData)
        Dim keisanOutputHeaderData As CZaiKeisanOutputHeaderData
        Dim listKeisanOutputHeaderData As List(Of CZaiKeisanOutputHeaderData)
        Dim drKeisanOutputHeader As CZaiKeisanOutputHeaderData.C_ZaiKeisanOutputHeaderRow
        Dim drShori() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
        ' One DateUtil instance serves all date conversions in this method.
        Dim dateUtility As New DateUtil
        Dim fromJE As JapaneseEra
        Dim toJE As JapaneseEra
        Dim HyoujiMeiArryLIst As ArrayList

        Dim i As Integer = 0

        Dim j As Integer
        Dim k As Integer

        For i = 0 To 15
            listKeisanOutputHeaderData = New List(Of CZaiKeisanOutputHeaderData)
            ' j restarts at 0 for each ID, because each ID walks the period datasets again from
            ' the first.
            j = 0

            For Each shohizeiUchiwakeData As CZaiShohizeiUchiwakeInfoData In shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData

                ' Header rows are selected with no sort, so several header rows for one ID and
                ' period are taken in the order Select returns them.
                drShori = New CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() {}
                If 0 < shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Count Then
                    '“ShohizeiUchiwakeID = i AND GyoKbn = 2 ”

                    drShori = DirectCast(shohizeiUchiwakeData.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND GyoKbn = 2", i), ""), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                End If

                keisanOutputHeaderData = New CZaiKeisanOutputHeaderData()

                ' With no header row (GyoKbn = 2) for this ID and period, a placeholder is
                ' still added. It holds the client, period j's dates and zero totals, but no
                ' ChohyoName or column labels, so every period dataset has exactly one header
                ' dataset.
                If drShori.Length = 0 Then
                    drKeisanOutputHeader = keisanOutputHeaderData.C_ZaiKeisanOutputHeader.NewC_ZaiKeisanOutputHeaderRow()

                    ' KomonsakiCode takes KomonsakiID from the client in the user context, the
                    ' same source used on real header rows below.
                    drKeisanOutputHeader.KomonsakiCode = userContext.Komonsaki.KomonsakiID
                    drKeisanOutputHeader.KomonsakiName = userContext.Komonsaki.Name


                    ' Placeholder headers always use period j's own dates, even for IDs 1, 3, 4
                    ' and 5, which show the whole span when a real header row exists.
                    fromJE = dateUtility.ToJapaneseEra(zaiDivideJudgementData.C_ZaiDivideJudgement(j).DateFrom)
                    toJE = dateUtility.ToJapaneseEra(zaiDivideJudgementData.C_ZaiDivideJudgement(j).DateTo)

                    drKeisanOutputHeader.FromGengo = fromJE.Era
                    drKeisanOutputHeader.FromYear = fromJE.Year
                    drKeisanOutputHeader.FromMonth = fromJE.Month
                    drKeisanOutputHeader.FromDay = fromJE.Day
                    drKeisanOutputHeader.ToGengo = toJE.Era
                    drKeisanOutputHeader.ToYear = toJE.Year
                    drKeisanOutputHeader.ToMonth = toJE.Month
                    drKeisanOutputHeader.ToDay = toJE.Day

                    ' Every total on a placeholder is zero, including KokuzeiGokei for ID 3, so
                    ' the running totals summed by the totals builder do not appear on it.
                    drKeisanOutputHeader.ZeinukiTorihikiKingakuGokei = 0
                    drKeisanOutputHeader.ZeinukiTorihikiShohizeiGokei = 0
                    drKeisanOutputHeader.ZeikomiTorihikiKingakuGokei = 0
                    drKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokei = 0

                    drKeisanOutputHeader.KazeiUriagedakaGokei = 0
                    drKeisanOutputHeader.YushutsuGokei = 0
                    drKeisanOutputHeader.HiKazeiYushutsuGokei = 0
                    drKeisanOutputHeader.HiKazeiGokei = 0
                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokei = 0
                    drKeisanOutputHeader.KazeiHyojungakuGokei = 0
                    drKeisanOutputHeader.ShohizeigakuGokei = 0
                    drKeisanOutputHeader.KokuzeiGokei = 0
                    drKeisanOutputHeader.ChihoShohizeiGokei = 0
                    ' Zeroed here, whereas on a real header it is copied from the source row's
                    ' TokuteiKazeiShiire.
                    drKeisanOutputHeader.TokuteiKazeiShiireGokei = 0


                    keisanOutputHeaderData.Tables(0).Rows.Add(drKeisanOutputHeader)
                Else
                    If 0 < drShori.Length Then
                        ' A period may hold more than one header row for the ID. Each becomes its
                        ' own row in the same header dataset.
                        For k = 0 To drShori.Length - 1
                            drKeisanOutputHeader = keisanOutputHeaderData.C_ZaiKeisanOutputHeader.NewC_ZaiKeisanOutputHeaderRow()

                            drKeisanOutputHeader.KomonsakiCode = userContext.Komonsaki.KomonsakiID
                            drKeisanOutputHeader.KomonsakiName = userContext.Komonsaki.Name

                            Select Case drShori(k).ShohizeiUchiwakeID '消費税集計ID
                                ' Bad-debt recovery (1), imported goods (3), returns (4) and
                                ' bad debts (5) show the whole span, from the first period's
                                ' start to the last period's end. All other IDs show period j
                                ' only.
                                Case 1, 3, 4, 5   '1,3,4,5の場合 初日から最終日
                                    ' Index 0 and Count - 1 are read without a check, so the
                                    ' period table must hold at least one row.
                                    fromJE = dateUtility.ToJapaneseEra(zaiDivideJudgementData.C_ZaiDivideJudgement(0).DateFrom)
                                    toJE = dateUtility.ToJapaneseEra(zaiDivideJudgementData.C_ZaiDivideJudgement(zaiDivideJudgementData.C_ZaiDivideJudgement.Count - 1).DateTo)

                                Case Else
                                    fromJE = dateUtility.ToJapaneseEra(zaiDivideJudgementData.C_ZaiDivideJudgement(j).DateFrom)
                                    toJE = dateUtility.ToJapaneseEra(zaiDivideJudgementData.C_ZaiDivideJudgement(j).DateTo)

                            End Select

                            drKeisanOutputHeader.FromGengo = fromJE.Era
                            drKeisanOutputHeader.FromYear = fromJE.Year
                            drKeisanOutputHeader.FromMonth = fromJE.Month
                            drKeisanOutputHeader.FromDay = fromJE.Day
                            drKeisanOutputHeader.ToGengo = toJE.Era
                            drKeisanOutputHeader.ToYear = toJE.Year
                            drKeisanOutputHeader.ToMonth = toJE.Month
                            drKeisanOutputHeader.ToDay = toJE.Day

                            ' These zeros are overwritten below for every column except
                            ' HiKazeiGokei, KokuzeiGokei and ChihoShohizeiGokei. Those keep
                            ' whatever the next Select Case gives them, or stay 0.
                            drKeisanOutputHeader.ZeinukiTorihikiKingakuGokei = 0
                            drKeisanOutputHeader.ZeinukiTorihikiShohizeiGokei = 0
                            drKeisanOutputHeader.ZeikomiTorihikiKingakuGokei = 0
                            drKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokei = 0

                            drKeisanOutputHeader.KazeiUriagedakaGokei = 0
                            drKeisanOutputHeader.YushutsuGokei = 0
                            drKeisanOutputHeader.HiKazeiYushutsuGokei = 0
                            drKeisanOutputHeader.HiKazeiGokei = 0
                            drKeisanOutputHeader.ZeinukiZeikomiKingakuGokei = 0
                            drKeisanOutputHeader.KazeiHyojungakuGokei = 0
                            drKeisanOutputHeader.ShohizeigakuGokei = 0
                            drKeisanOutputHeader.KokuzeiGokei = 0
                            drKeisanOutputHeader.ChihoShohizeiGokei = 0

                            ' ChohyoName numbering follows the printed order of the sheets,
                            ' not the ID. For example, ID 6 is sheet ４, ID 3 is sheet １３ and
                            ' ID 7 is sheet １４.
                            Select Case drShori(k).ShohizeiUchiwakeID
                                Case 0  '売上
                                    drKeisanOutputHeader.ChohyoName = "１．課税標準額"
                                    ' Only sales and purchases take HiKazeiGokei from the source
                                    ' row. Every other ID prints 0 for it.
                                    drKeisanOutputHeader.HiKazeiGokei = drShori(k).HiKazeiUriage
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税抜金額"

                                Case 1  '貸倒回収
                                    drKeisanOutputHeader.ChohyoName = "２．貸倒回収に係る税額"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 2  '課税仕入
                                    drKeisanOutputHeader.ChohyoName = "３．課税仕入に係る税額"
                                    drKeisanOutputHeader.HiKazeiGokei = drShori(k).HiKazeiShiire
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 6  '課税仕入の返還等対価に係る税額
                                    drKeisanOutputHeader.ChohyoName = "４．課税仕入の返還等対価に係る税額"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 8  '課税仕入に係る税額（経過措置80%控除）
                                    drKeisanOutputHeader.ChohyoName = "５．課税仕入に係る税額（経過措置80%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 9  '課税仕入の返還等対価に係る税額（経過措置80%控除）
                                    drKeisanOutputHeader.ChohyoName = "６．課税仕入の返還等対価に係る税額（経過措置80%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 12  '課税仕入に係る税額（経過措置70%控除）
                                    drKeisanOutputHeader.ChohyoName = "７．課税仕入に係る税額（経過措置70%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 13  '課税仕入の返還等対価に係る税額（経過措置70%控除）
                                    drKeisanOutputHeader.ChohyoName = "８．課税仕入の返還等対価に係る税額（経過措置70%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 10  '課税仕入に係る税額（経過措置50%控除）
                                    drKeisanOutputHeader.ChohyoName = "９．課税仕入に係る税額（経過措置50%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 11  '課税仕入の返還等対価に係る税額（経過措置50%控除）
                                    drKeisanOutputHeader.ChohyoName = "１０．課税仕入の返還等対価に係る税額（経過措置50%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 14  '課税仕入に係る税額（経過措置30%控除）
                                    drKeisanOutputHeader.ChohyoName = "１１．課税仕入に係る税額（経過措置30%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 15  '課税仕入の返還等対価に係る税額（経過措置30%控除）
                                    drKeisanOutputHeader.ChohyoName = "１２．課税仕入の返還等対価に係る税額（経過措置30%控除）"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 3  '課税貨物に係る消費税額
                                    drKeisanOutputHeader.ChohyoName = "１３．課税貨物に係る税額"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税抜金額"

                                    '国税・地方消費税の集計
                                    drKeisanOutputHeader.KokuzeiGokei = totalKokuzei
                                    ' The running totals span all periods and rates, so every ID 3
                                    ' header in the list prints the same national and local tax
                                    ' sums, whatever its period.
                                    drKeisanOutputHeader.ChihoShohizeiGokei = totalChihoShohizei

                                Case 7  '棚卸資産の調整
                                    drKeisanOutputHeader.ChohyoName = "１４．棚卸資産の調整"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                                Case 4  '返還等対価に係る税額
                                    drKeisanOutputHeader.ChohyoName = "１５．返還等対価に係る税額"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税抜金額"

                                Case 5  '貸倒れに係る税額
                                    drKeisanOutputHeader.ChohyoName = "１６．貸倒れに係る税額"
                                    drKeisanOutputHeader.HiKazeiGokei = 0
                                    drKeisanOutputHeader.ZeinukiZeikomiKingakuGokeiName = "税込金額"

                            End Select

                            ' The labels use period j, even for the IDs whose dates were taken
                            ' from the whole span above. HyoujiMeiCalc must return four items
                            ' or the reads below throw.
                            HyoujiMeiArryLIst = HyoujiMeiCalc(drShori(k), ZaiBasicInfoData, zaiDivideJudgementData.C_ZaiDivideJudgement(j))

                            drKeisanOutputHeader.ZeinukiTorihikiName = HyoujiMeiArryLIst(0).ToString()
                            drKeisanOutputHeader.ZeikomiTorihikiName = HyoujiMeiArryLIst(1).ToString()
                            drKeisanOutputHeader.ZeikomiTorihikiKingakuName = HyoujiMeiArryLIst(2).ToString()
                            drKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiName = HyoujiMeiArryLIst(3).ToString()

                            ' Unlike the total rows, these values are copied without null
                            ' checks. A DBNull in one of them throws from the typed getter.
                            drKeisanOutputHeader.ZeinukiTorihikiKingakuGokei = drShori(k).ZeinukiTorihikiKingaku
                            drKeisanOutputHeader.ZeinukiTorihikiShohizeiGokei = drShori(k).ZeinukiTorihikiShohizei
                            drKeisanOutputHeader.ZeikomiTorihikiKingakuGokei = drShori(k).ZeikomiTorihikiKingaku
                            drKeisanOutputHeader.ZeikomiTorihikiFurikaeShohizeiGokei = drShori(k).ZeikomiTorihikiFurikaeShohizei

                            drKeisanOutputHeader.KazeiUriagedakaGokei = drShori(k).KazeiUriagedaka
                            drKeisanOutputHeader.YushutsuGokei = drShori(k).Yushutsu
                            drKeisanOutputHeader.HiKazeiYushutsuGokei = drShori(k).HiKazeiYushutsu

                            ' ZeinukiZeikomiKingaku is read here, while the totals builder reads
                            ' ZeinukiKingaku for its ZeinukiZeikomiKingaku column. The two source
                            ' columns differ.
                            drKeisanOutputHeader.ZeinukiZeikomiKingakuGokei = drShori(k).ZeinukiZeikomiKingaku
                            drKeisanOutputHeader.KazeiHyojungakuGokei = drShori(k).KazeiHyojungaku
                            drKeisanOutputHeader.ShohizeigakuGokei = drShori(k).Shohizeigaku

                            ' Only the sales header (ID 0) shows the taxable sales ratio. It
                            ' comes from the first GyoKbn = 1 row of the purchases and
                            ' imported goods info and is formatted ##0.00, so 95.5 gives
                            ' 95.50％ and 0.5 gives 0.50％. Without such a row it stays unset.
                            If drShori(k).ShohizeiUchiwakeID = 0 Then
                                Dim drKazeiShiireKamotsu() As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = DirectCast(shohizeiUchiwakeShukeiDs.CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfo.Select("GyoKbn = 1"), CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow())

                                If 0 < drKazeiShiireKamotsu.Length Then
                                    drKeisanOutputHeader.KazeiUriageWariai = drKazeiShiireKamotsu(0).KazeiUriageRitsu.ToString("##0.00") & "％"
                                End If
                            End If

                            drKeisanOutputHeader.TokuteiKazeiShiireGokei = drShori(k).TokuteiKazeiShiire

                            keisanOutputHeaderData.Tables(0).Rows.Add(drKeisanOutputHeader)

                        Next k

                    End If
                End If

                ' j moves on once per period dataset, whether or not that period had header
                ' rows, so it stays aligned with the period rows.
                j = j + 1
                listKeisanOutputHeaderData.Add(keisanOutputHeaderData)

            Next

            DsKeisanOutputHeaderArray.SetValue(listKeisanOutputHeaderData, i)

        Next

        Return DsKeisanOutputHeaderArray

    End Function


#End Region

#End Region

#Region "消費税諸々計算 ShohizeiCalc"

    ''' <summary>
    ''' 消費税計算式選択処理
    ''' </summary>
    ''' <param name="shoriData">処理データCZaiShohizeiUchiwakeInfoData</param>
    ''' <param name="zaiBasicInfoData">#2156 税金共通 基本情報取得処理追加　2014年10月　消費税処理方法選択対応</param>
    ''' <param name="zaiDivideJudgementRow">消費税処理方法を取得するため(2014.02 #1979)</param>
    ''' <returns>計算結果の値(0:税抜本体金額　1:消費税額）</returns>
    ''' <remarks></remarks>
    Private Function ShohizeiCalc(ByVal shoriData As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow, _
                                  ByVal zaiBasicInfoData As ZaiBasicInfoData, _
                                  ByVal zaiDivideJudgementRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow) As ArrayList
        ' Returns two strings for the totals line: item 0 is the formula for the amount column
        ' and item 1 is the formula for the tax column. A to E are the report's column
        ' letters, and D only enters when DirectDebitKbn is 1 or 2 or when the post-cutoff
        ' forms are used. If DirectDebitKbn or ShohizeiShoriHoho holds a value that no branch
        ' handles, the list comes back empty.
        Dim al As New ArrayList

        ' Holds the full-width multiplier text. It is assigned and used only for IDs 8 to 15.
        Dim hyojimeiZeiritsu As String

        '消費税集計IDにより式の選択を行う
        Select Case shoriData.ShohizeiUchiwakeID
            Case 0  '課税売上を計算
                ' For sales, ShohizeiShoriHoho is grouped as 2 and 3 against 0 and 1. The
                ' purchase-side IDs further down group it as 1 and 2 against 0 and 3, so a
                ' branch cannot be copied between the two unchanged.
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        ' Example with Zeiritsu 10 and NationalTexRate 7.8: item 0 reads
                        ' （Ａ＋Ｂ＋Ｃ）×１００÷１１０ and item 1 reads （Ａ＋Ｂ＋Ｃ）×１００÷１１０↓×７.８％.
                        al.Add("（Ａ＋Ｂ＋Ｃ）×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                        al.Add(String.Format("（Ａ＋Ｂ＋Ｃ）×１００÷{0}↓×{1}％", GetWideValue(shoriData.Zeiritsu + 100), GetWideValue(shoriData.NationalTexRate)))

                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") Then
                        ' The cutoff test is on the period start. Periods starting on or
                        ' before the cutoff keep the form with B converted to its national
                        ' part and C grossed up. Later periods show A＋C and B＋D directly. The
                        ' labels in HyoujiMeiCalc test the period end instead, against the day
                        ' after the cutoff.
                        If zaiDivideJudgementRow.DateFrom <= #9/30/2023# Then
                            ' Example with rate 10: Ａ＋Ｃ×１００÷１１０. Only C is divided, and A is added
                            ' unchanged.
                            al.Add("Ａ＋Ｃ×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                            ' Example with Zeiritsu 10 and NationalTexRate 7.8:
                            ' Ｂ×（７.８÷１０）＋Ｃ×１００÷１１０↓×７.８％. With equal rates the bracketed
                            ' factor drops out and the text starts with Ｂ＋Ｃ.
                            al.Add(String.Format("Ｂ{0}＋Ｃ×１００÷{1}↓×{2}％", GetReatOfNationalTaxFormula(shoriData, True), GetWideValue(shoriData.Zeiritsu + 100), GetWideValue(shoriData.NationalTexRate)))
                        Else
                            ' After the cutoff the amount formula is just A＋C, with no division by
                            ' the rate.
                            al.Add("Ａ＋Ｃ")
                            ' When the whole rate is national tax, no conversion factor is
                            ' needed and B＋D is shown bare.
                            If shoriData.Zeiritsu = shoriData.NationalTexRate Then
                                al.Add("Ｂ＋Ｄ")
                            Else
                                ' Example: Zeiritsu 10 and NationalTexRate 7.8 give
                                ' （Ｂ＋Ｄ）×７.８÷１０, without inner parentheses because
                                ' parenthesesKbn is False.
                                al.Add(String.Format("（Ｂ＋Ｄ）{0}", GetReatOfNationalTaxFormula(shoriData, False)))
                            End If
                        End If
                    End If

                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        ' Example with rate 8 and national rate 6.24: （Ａ＋Ｂ＋Ｃ＋Ｄ）×１００÷１０８ and
                        ' （Ａ＋Ｂ＋Ｃ＋Ｄ）×１００÷１０８↓×６.２４％.
                        al.Add("（Ａ＋Ｂ＋Ｃ＋Ｄ）×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                        al.Add(String.Format("（Ａ＋Ｂ＋Ｃ＋Ｄ）×１００÷{0}↓×{1}％", GetWideValue(shoriData.Zeiritsu + 100), GetWideValue(shoriData.NationalTexRate)))

                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") Then
                        If zaiDivideJudgementRow.DateFrom <= #9/30/2023# Then
                            ' With DirectDebitKbn 1 or 2, C and D are grossed up together.
                            ' Example with rate 10: Ａ＋（Ｃ＋Ｄ）×１００÷１１０.
                            al.Add("Ａ＋（Ｃ＋Ｄ）×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                            ' Example with rates 10 and 7.8: Ｂ×（７.８÷１０）＋（Ｃ＋Ｄ）×１００÷１１０↓×７.８％.
                            al.Add(String.Format("Ｂ{0}＋（Ｃ＋Ｄ）×１００÷{1}↓×{2}％", GetReatOfNationalTaxFormula(shoriData, True), GetWideValue(shoriData.Zeiritsu + 100), GetWideValue(shoriData.NationalTexRate)))
                        Else
                            ' The post-cutoff text is the same as for DirectDebitKbn 0, and D
                            ' appears in it in both cases.
                            al.Add("Ａ＋Ｃ")
                            If shoriData.Zeiritsu = shoriData.NationalTexRate Then
                                al.Add("Ｂ＋Ｄ")
                            Else
                                al.Add(String.Format("（Ｂ＋Ｄ）{0}", GetReatOfNationalTaxFormula(shoriData, False)))
                            End If
                        End If
                    End If

                End If

            ' Bad-debt recovery does not depend on ShohizeiShoriHoho or on the cutoff. Example
            ' with rates 10 and 7.8: Ａ＋Ｂ＋Ｃ and （Ａ＋Ｂ＋Ｃ）×７.８÷１１０.
            Case 1
                '貸倒回収に係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    al.Add("Ａ＋Ｂ＋Ｃ")
                    al.Add(String.Format("（Ａ＋Ｂ＋Ｃ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    ' With DirectDebitKbn 1 or 2, D joins the sum in both the amount formula and
                    ' the tax formula.
                    al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                    al.Add(String.Format("（Ａ＋Ｂ＋Ｃ＋Ｄ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                End If

            ' Purchases (2), purchase returns (6) and inventory adjustment (7) share one
            ' formula set, and the label set in HyoujiMeiCalc groups them the same way.
            Case 2, 6, 7
                '課税仕入、課税仕入の返還等、棚卸資産の調整に係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") Then
                        ' Example with rate 8 and national rate 6.24: Ａ＋Ｂ＋Ｃ and （Ａ＋Ｂ＋Ｃ）×６.２４÷１０８.
                        al.Add("Ａ＋Ｂ＋Ｃ")
                        al.Add(String.Format("（Ａ＋Ｂ＋Ｃ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        If zaiDivideJudgementRow.DateFrom <= #9/30/2023# Then
                            al.Add("Ａ＋Ｂ＋Ｃ")
                            ' Example with rates 10 and 7.8: Ｂ×（７.８÷１０）＋Ｃ×７.８÷１１０. The amount
                            ' formula stays Ａ＋Ｂ＋Ｃ here, whereas sales divides C in its amount
                            ' formula.
                            al.Add(String.Format("Ｂ{0}＋Ｃ×{1}÷{2}", GetReatOfNationalTaxFormula(shoriData, True), GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                        Else
                            ' After the cutoff, the amount formula includes D even when
                            ' DirectDebitKbn is 0.
                            al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                            If shoriData.Zeiritsu = shoriData.NationalTexRate Then
                                al.Add("Ｂ＋Ｄ")
                            Else
                                al.Add(String.Format("（Ｂ＋Ｄ）{0}", GetReatOfNationalTaxFormula(shoriData, False)))
                            End If

                        End If
                    End If
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    '振替増減による課税仕入に係る消費税額
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") Then
                        al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                        al.Add(String.Format("（Ａ＋Ｂ＋Ｃ＋Ｄ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        If zaiDivideJudgementRow.DateFrom <= #9/30/2023# Then
                            al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                            ' Example with rates 10 and 7.8: Ｂ×（７.８÷１０）＋（Ｃ＋Ｄ）×７.８÷１１０.
                            al.Add(String.Format("Ｂ{0}＋（Ｃ＋Ｄ）×{1}÷{2}", GetReatOfNationalTaxFormula(shoriData, True), GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                        Else
                            ' The post-cutoff text is the same for each DirectDebitKbn value
                            ' handled in this Case.
                            al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                            If shoriData.Zeiritsu = shoriData.NationalTexRate Then
                                al.Add("Ｂ＋Ｄ")
                            Else
                                al.Add(String.Format("（Ｂ＋Ｄ）{0}", GetReatOfNationalTaxFormula(shoriData, False)))
                            End If

                        End If
                    End If

                End If

            ' The transitional-measure IDs differ only in the multiplier after the rounding
            ' arrow: 0.8 for IDs 8 and 9, 0.7 for 12 and 13, 0.5 for 10 and 11, and 0.3 for 14
            ' and 15. Example: ID 8 with rates 10 and 7.8 and method 1 gives
            ' （Ａ＋Ｂ＋Ｃ）×７.８÷１１０↓×０．８. The multiplier is written with a full-width point, unlike
            ' the GetWideValue output.
            Case 8, 9, 10, 11, 12, 13, 14, 15
                '経過措置（80%、70%、50%、30%控除）に係る消費税額
                If shoriData.ShohizeiUchiwakeID = 8 OrElse shoriData.ShohizeiUchiwakeID = 9 Then
                    hyojimeiZeiritsu = "０．８"
                ElseIf shoriData.ShohizeiUchiwakeID = 12 OrElse shoriData.ShohizeiUchiwakeID = 13 Then
                    hyojimeiZeiritsu = "０．７"
                ElseIf shoriData.ShohizeiUchiwakeID = 10 OrElse shoriData.ShohizeiUchiwakeID = 11 Then
                    hyojimeiZeiritsu = "０．５"
                ElseIf shoriData.ShohizeiUchiwakeID = 14 OrElse shoriData.ShohizeiUchiwakeID = 15 Then
                    hyojimeiZeiritsu = "０．３"
                End If

                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") Then
                        al.Add("Ａ＋Ｂ＋Ｃ")
                        al.Add(String.Format("（Ａ＋Ｂ＋Ｃ）×{0}÷{1}↓×{2}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100), hyojimeiZeiritsu))
                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        ' Methods 0 and 3 do not test the cutoff here and do not show the
                        ' transitional multiplier at all.
                        al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                        If shoriData.Zeiritsu = shoriData.NationalTexRate Then
                            al.Add("Ｂ＋Ｄ")
                        Else
                            al.Add(String.Format("（Ｂ＋Ｄ）{0}", GetReatOfNationalTaxFormula(shoriData, False)))
                        End If
                    End If
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    '振替増減による課税仕入に係る消費税額
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") Then
                        al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                        ' Example: ID 14 with rates 10 and 7.8 and DirectDebitKbn 1 gives
                        ' （Ａ＋Ｂ＋Ｃ＋Ｄ）×７.８÷１１０↓×０．３.
                        al.Add(String.Format("（Ａ＋Ｂ＋Ｃ＋Ｄ）×{0}÷{1}↓×{2}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100), hyojimeiZeiritsu))
                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        ' As with DirectDebitKbn 0, these methods show no transitional multiplier
                        ' and do not test the cutoff.
                        al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                        If shoriData.Zeiritsu = shoriData.NationalTexRate Then
                            al.Add("Ｂ＋Ｄ")
                        Else
                            al.Add(String.Format("（Ｂ＋Ｄ）{0}", GetReatOfNationalTaxFormula(shoriData, False)))
                        End If
                    End If

                End If

            ' Imported goods depend only on DirectDebitKbn and add E to the tax formula.
            ' Example with rates 10 and 7.8: Ｂ×（７.８÷１０）＋Ｃ×７.８÷１１０＋Ｅ.
            Case 3
                '課税貨物に係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    ' Example with rate 10: Ａ＋Ｃ×１００÷１１０.
                    al.Add("Ａ＋Ｃ×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                    al.Add(String.Format("Ｂ{0}＋Ｃ×{1}÷{2}＋Ｅ", GetReatOfNationalTaxFormula(shoriData, True), GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    ' Example with rates 10 and 7.8: Ａ＋（Ｃ＋Ｄ）×１００÷１１０ and
                    ' Ｂ×（７.８÷１０）＋（Ｃ＋Ｄ）×７.８÷１１０＋Ｅ.
                    al.Add("Ａ＋（Ｃ＋Ｄ）×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                    al.Add(String.Format("Ｂ{0}＋（Ｃ＋Ｄ）×{1}÷{2}＋Ｅ", GetReatOfNationalTaxFormula(shoriData, True), GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                End If

            ' Sales returns depend only on DirectDebitKbn. Example with rates 10 and 7.8:
            ' （Ａ＋Ｂ＋Ｃ）×１００÷１１０ and （Ａ＋Ｂ＋Ｃ）×７.８÷１１０.
            Case 4
                '返還等対価に係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    al.Add("（Ａ＋Ｂ＋Ｃ）×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                    al.Add(String.Format("（Ａ＋Ｂ＋Ｃ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    ' Example with rate 8 and national rate 6.24: （Ａ＋Ｂ＋Ｃ＋Ｄ）×１００÷１０８ and
                    ' （Ａ＋Ｂ＋Ｃ＋Ｄ）×６.２４÷１０８.
                    al.Add("（Ａ＋Ｂ＋Ｃ＋Ｄ）×１００÷" & GetWideValue(shoriData.Zeiritsu + 100))
                    al.Add(String.Format("（Ａ＋Ｂ＋Ｃ＋Ｄ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                End If

            ' Bad debts produce the same texts as bad-debt recovery (ID 1) for each DirectDebitKbn
            ' value.
            Case 5
                '貸倒れに係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    al.Add("Ａ＋Ｂ＋Ｃ")
                    al.Add(String.Format("（Ａ＋Ｂ＋Ｃ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    al.Add("Ａ＋Ｂ＋Ｃ＋Ｄ")
                    al.Add(String.Format("（Ａ＋Ｂ＋Ｃ＋Ｄ）×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu + 100)))
                End If

        End Select

        Return al

    End Function
#End Region

#Region "全角処理 GetWideValue"
    ''' <summary>
    ''' 全角処理
    ''' </summary>
    ''' <param name="val">金額</param>
    ''' <returns>処理後金額</returns>
    ''' <remarks></remarks>
    Private Function GetWideValue(ByVal val As Decimal) As String
        ' Formats with #.##, which gives at most two decimals and no trailing zeros, then
        ' converts to full-width and puts back a half-width decimal point. Examples: 110 gives
        ' １１０, 7.8 gives ７.８ and 106.24 gives １０６.２４. A value of 0 formats as an empty string,
        ' because # prints no digit for zero.
        Return StrConv(String.Format("{0:#.##}", val), VbStrConv.Wide).Replace("．", ".")
    End Function

#End Region

#Region "計算式 GetReatOfNationalTaxFormula"
    ''' <summary>
    ''' 計算式
    ''' </summary>
    ''' <param name="shoriData">計算式</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetReatOfNationalTaxFormula(ByVal shoriData As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow, Optional ByVal parenthesesKbn As Boolean = True) As String

        ' Equal rates mean the whole tax is national tax, so no factor is shown. Otherwise the
        ' factor converts the full rate to its national part. Rates 10 and 7.8 give ×（７.８÷１０）
        ' with parentheses or ×７.８÷１０ without.
        If shoriData.Zeiritsu = shoriData.NationalTexRate Then
            Return String.Empty
        End If

        If parenthesesKbn = True Then
            Return String.Format("×（{0}÷{1}）", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu))
        End If

        ' Example with rate 8 and national rate 6.24: ×６.２４÷８.
        Return String.Format("×{0}÷{1}", GetWideValue(shoriData.NationalTexRate), GetWideValue(shoriData.Zeiritsu))
    End Function
#End Region

#Region "表示名による処理分け処理 HyoujiMeiCalc"
    ''' <summary>
    ''' 表示名による処理分け処理
    ''' </summary>
    ''' <param name="syoriData">処理名</param>
    ''' <param name="zaiBasicInfoData">#2156 税金共通 基本情報取得処理追加　2014年10月</param>
    ''' <returns>表示名</returns>
    ''' <remarks></remarks>
    Private Function HyoujiMeiCalc(ByVal syoriData As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow, _
                                   ByVal zaiBasicInfoData As ZaiBasicInfoData, _
                                   ByVal zaiDivideJudgementRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow) As ArrayList
        ' Returns the four column labels that SetHeaderDataSetArray reads by position:
        ' tax-exclusive transactions, tax-inclusive transactions, column C and column D.
        ' Column D is shown as dashes when it is not used. Values of DirectDebitKbn or
        ' ShohizeiShoriHoho that no branch handles give an empty list, and the reads in the
        ' caller then throw.
        Dim al As New ArrayList

        '消費税集計IDにより表示名の選択を行う
        Select Case syoriData.ShohizeiUchiwakeID
            Case 0  '課税売上
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        ' Methods 2 and 3 label column C as a tax-inclusive amount and show D as
                        ' dashes.
                        al.Add("税抜取引")
                        al.Add("税込取引")
                        al.Add("税込金額　Ｃ")
                        al.Add("---------")

                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") Then
                        al.Add("税抜取引(積上計算方式)")
                        ' The tax-inclusive label gets (積上計算方式) only when the period does not
                        ' end before the day after the cutoff. The tax-exclusive label always
                        ' carries it in this branch.
                        al.Add("税込取引" & If(zaiDivideJudgementRow.DateTo < #10/1/2023#, "", "(積上計算方式)"))
                        ' Methods 0 and 1 label C as the body amount and D as the tax amount.
                        al.Add("税抜本体金額Ｃ")
                        al.Add("消費税等Ｄ")
                    End If
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse _
                        zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        ' With DirectDebitKbn 1 or 2, D is always labelled as transferred tax, for
                        ' either method group.
                        al.Add("税抜取引")
                        al.Add("税込取引")
                        al.Add("税抜本体金額Ｃ")
                        al.Add("振替消費税等Ｄ")
                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") Then
                        al.Add("税抜取引(積上計算方式)")
                        ' The suffix uses the same period-end test as the DirectDebitKbn 0 branch.
                        al.Add("税込取引" & If(zaiDivideJudgementRow.DateTo < #10/1/2023#, "", "(積上計算方式)"))
                        al.Add("税抜本体金額Ｃ")
                        al.Add("振替消費税等Ｄ")
                    End If
                End If

            Case 1
                '貸倒回収に係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    ' Bad-debt recovery labels depend only on DirectDebitKbn. They are the same
                    ' four labels used for IDs 3, 4 and 5.
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税込金額　Ｃ")
                    al.Add("---------")
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税抜本体金額Ｃ")
                    al.Add("振替消費税等Ｄ")
                End If

            Case 2, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15
                '課税仕入に係る消費税額、返還等に係る消費税額

                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    ' For the purchase-side IDs, methods 1 and 2 pair against 0 and 3,
                    ' matching the grouping used by ShohizeiCalc for the same IDs.
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") Then
                        al.Add("税抜取引")
                        al.Add("税込取引")
                        al.Add("税込金額　Ｃ")
                        al.Add("---------")
                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        al.Add("税抜取引(積上計算方式)")
                        ' Example: a period ending before the day-after-cutoff literal gets the
                        ' plain 税込取引. A period ending on or after that day gets 税込取引(積上計算方式).
                        al.Add("税込取引" & If(zaiDivideJudgementRow.DateTo < #10/1/2023#, "", "(積上計算方式)"))
                        al.Add("税抜本体金額Ｃ")
                        al.Add("消費税等Ｄ")
                    End If

                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    ' 振替増減による課税仕入に係る消費税額
                    If zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("2") Then

                        ' With DirectDebitKbn 1 or 2, methods 1 and 2 show no (積上計算方式) suffix on
                        ' either transaction label.
                        al.Add("税抜取引")
                        al.Add("税込取引")
                        al.Add("税抜本体金額Ｃ")
                        al.Add("振替消費税等Ｄ")

                    ElseIf zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementRow.ShohizeiShoriHoho.Equals("3") Then
                        al.Add("税抜取引(積上計算方式)")
                        al.Add("税込取引" & If(zaiDivideJudgementRow.DateTo < #10/1/2023#, "", "(積上計算方式)"))
                        al.Add("税抜本体金額Ｃ")
                        al.Add("振替消費税等Ｄ")
                    End If

                End If

            ' Imported goods, returns and bad debts take their labels from DirectDebitKbn
            ' alone.
            Case 3
                '課税貨物に係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税込金額　Ｃ")
                    al.Add("---------")
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税抜本体金額Ｃ")
                    al.Add("振替消費税等Ｄ")
                End If

            Case 4
                '返還等対価に係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税込金額　Ｃ")
                    al.Add("---------")
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税抜本体金額Ｃ")
                    al.Add("振替消費税等Ｄ")
                End If

            Case 5
                '貸倒れに係る消費税額
                If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                    ' These are the same four labels as for IDs 1, 3 and 4 under each
                    ' DirectDebitKbn value.
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税込金額　Ｃ")
                    al.Add("---------")
                ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                    al.Add("税抜取引")
                    al.Add("税込取引")
                    al.Add("税抜本体金額Ｃ")
                    al.Add("振替消費税等Ｄ")
                End If

        End Select

        Return al
    End Function
#End Region
#Region "印字項目生成処理 SetKeisanShiireMeisaiData（計算個別表（消費税・仕入・棚卸）明細行）"
    ''' <summary>
    ''' 印字項目生成処理 SetKeisanShiireMeisaiData（計算個別表（消費税・仕入・棚卸）明細行）
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税別(科目・フィルタ)集計データセット</param>
    ''' <returns>計算個別表（消費税・仕入・棚卸）データセット</returns>
    ''' <remarks></remarks>
    Private Function SetKeisanShiireMeisaiData(ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData) As CZaiShKeisanShiireKamotsuOutputMeisaiData

        Dim drShohizeiUchiwakeAry As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow()
        Dim dtKeisanOutputMeisai As New CZaiShKeisanShiireKamotsuOutputMeisaiData
        Dim drKeisanOutputMeisai As CZaiShKeisanShiireKamotsuOutputMeisaiData.C_ZaiShKeisanShiireKamotsuOutputMeisaiRow
        ' Holds the distinct key strings built below. Contains compares strings by value, so equal
        ' keys from different rows are recognised.
        Dim jyuniArrayList As ArrayList
        Dim shoriData As String
        ' Renban counts printed lines across both BSPL passes and all groups, starting at 1.
        Dim jyuniRenban As Integer = 1
        Dim preNaibuID As Integer
        Dim preKamokuKbn As String
        Dim preHojoNaibuID As Integer
        Dim i As Integer
        Dim j As Integer
        Dim strArray() As String
        Dim zeirituArray As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow()
        ' The lowest and highest ID of the current three-ID group. Both bounds are inclusive in
        ' the filter below.
        Dim end_keisan_jyuni As Integer
        Dim start_keisan_jyuni As Integer
        ' The BSPL kind printed in the current pass. It is also used in the heading-flag query.
        Dim bsplKbnFrom As String

        ' Only the first period dataset is read for this sheet. It takes detail rows (GyoKbn =
        ' 0) from IDs 50 to 67 and 86 to 109, sorted like the main detail report, with
        ' ShohizeiUchiwakeID last so that the IDs of a group arrive in order.
        If 0 < shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData(0).Tables.Count Then
            drShohizeiUchiwakeAry = DirectCast(shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData(0).Tables(0).Select(String.Format("(({0} <= ShohizeiUchiwakeID AND ShohizeiUchiwakeID <= {1}) OR ({2} <= ShohizeiUchiwakeID AND ShohizeiUchiwakeID <= {3})) AND GyoKbn = 0", 50, 67, 86, 109), "BSPLKbn DESC , KamokuCodeChar ASC , KamokuKbn ASC , HojoCode ASC , Zeiritsu DESC, ZeiritsuKbn DESC , ShohizeiUchiwakeID"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
        End If
        jyuniArrayList = New ArrayList()

        '科目・補助科目・税率区分の組み合わせを重複なく一覧化
        For i = 0 To (drShohizeiUchiwakeAry.Length - 1)
            ' The key joins account, kind, sub-account and tax-rate kind, e.g. 15,1,3,2. The
            ' list keeps first-seen order, so keys follow the sort above, and each key gives
            ' at most one printed line per ID group.
            shoriData = String.Format("{0},{1},{2},{3}", drShohizeiUchiwakeAry(i).KamokuNaibuID, drShohizeiUchiwakeAry(i).KamokuKbn, drShohizeiUchiwakeAry(i).HojoNaibuID, drShohizeiUchiwakeAry(i).ZeiritsuKbn)
            If Not (jyuniArrayList.Contains(shoriData)) Then
                jyuniArrayList.Add(shoriData)
            End If

        Next i


        bsplKbnFrom = String.Empty


        jyuniRenban = 1

        ' bsplKbnFrom starts as the BSPL kind of the first sorted row, which is P whenever any
        ' P row exists because of the DESC sort. With no rows it stays empty and neither pass
        ' prints anything.
        If drShohizeiUchiwakeAry.Length > 0 Then
            bsplKbnFrom = drShohizeiUchiwakeAry(0).BSPLKbn

        End If

        ' Runs two passes over all keys. The first prints rows of the BSPL kind of the first
        ' sorted row, and the second flips to the other kind. At the start of the second pass,
        ' a rule is set under the last row printed so far, so the two blocks are ruled apart.
        For k As Integer = 0 To 1
            If k = 1 Then
                If 0 < dtKeisanOutputMeisai.C_ZaiShKeisanShiireKamotsuOutputMeisai.Rows.Count Then
                    dtKeisanOutputMeisai.C_ZaiShKeisanShiireKamotsuOutputMeisai(dtKeisanOutputMeisai.C_ZaiShKeisanShiireKamotsuOutputMeisai.Rows.Count - 1).KasenHyojiKbn = True
                End If
                ' Example: if the first sorted row is P, pass 0 prints the P lines and pass 1
                ' prints the B lines.
                If bsplKbnFrom.Equals(BSPLKbnPL) Then
                    bsplKbnFrom = BSPLKbnBS
                ElseIf bsplKbnFrom.Equals(BSPLKbnBS) Then
                    bsplKbnFrom = BSPLKbnPL
                End If
            End If

            '行毎の添え字の初期化
            preNaibuID = -1
            ' Reset per pass, not per key, so consecutive keys of the same account, e.g. two
            ' tax rates, print the account name only once.
            preKamokuKbn = String.Empty
            preHojoNaibuID = -1

            ' Each key is tried against all fourteen groups, so one key can yield up to fourteen
            ' lines in a pass.
            For p As Integer = 0 To (jyuniArrayList.Count - 1)

                ' Split returns four parts in the order the key was built: account ID, kind,
                ' sub-account ID and tax-rate kind.
                strArray = jyuniArrayList(p).ToString.Split(","c)

                ' j is not the print order of the IDs. Each j picks a group of three
                ' consecutive IDs and a ShiireKamotsuKbn, and for each key the groups print in
                ' j order: 50-52 (0), 56-58 (2), 86-88 (11), 89-91 (12), 98-100 (15), 101-103
                ' (16), 92-94 (13), 95-97 (14), 104-106 (17), 107-109 (18), 62-64 (4), 65-67
                ' (5), 53-55 (1), 59-61 (3). These ShiireKamotsuKbn values are the same ones
                ' that SetKeisanShiireGokeiData switches on.
                For j = 0 To 13
                    If j = 0 Then
                        start_keisan_jyuni = 50
                        end_keisan_jyuni = 52
                    ElseIf j = 12 Then
                        start_keisan_jyuni = 53
                        end_keisan_jyuni = 55

                    ElseIf j = 1 Then

                        start_keisan_jyuni = 56
                        end_keisan_jyuni = 58
                    ElseIf j = 13 Then

                        start_keisan_jyuni = 59
                        end_keisan_jyuni = 61
                    ElseIf j = 10 Then

                        start_keisan_jyuni = 62
                        end_keisan_jyuni = 64
                    ElseIf j = 11 Then

                        start_keisan_jyuni = 65
                        end_keisan_jyuni = 67
                    ElseIf j = 2 Then

                        start_keisan_jyuni = 86
                        end_keisan_jyuni = 88
                    ElseIf j = 3 Then
                        start_keisan_jyuni = 89
                        end_keisan_jyuni = 91


                    ElseIf j = 4 Then
                        start_keisan_jyuni = 98
                        end_keisan_jyuni = 100
                    ElseIf j = 5 Then
                        start_keisan_jyuni = 101
                        end_keisan_jyuni = 103
                    ElseIf j = 6 Then
                        start_keisan_jyuni = 92
                        end_keisan_jyuni = 94
                    ElseIf j = 7 Then
                        start_keisan_jyuni = 95
                        end_keisan_jyuni = 97
                    ElseIf j = 8 Then
                        start_keisan_jyuni = 104
                        end_keisan_jyuni = 106
                    ElseIf j = 9 Then
                        start_keisan_jyuni = 107
                        end_keisan_jyuni = 109
                    End If

                    ' The filter limits the rows to one ID group, one key and the current BSPL
                    ' pass. Sorting by ID puts the group's lowest present ID first, and that
                    ' row supplies the identifying fields.
                    zeirituArray = DirectCast(shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData(0).Tables(0).Select(String.Format("{0} <= ShohizeiUchiwakeID AND ShohizeiUchiwakeID <= {1} AND GyoKbn = 0 AND KamokuNaibuID = {2} AND KamokuKbn = '{3}' AND HojoNaibuID = {4} AND ZeiritsuKbn = '{5}' AND BSPLKbn = '{6}'", start_keisan_jyuni, end_keisan_jyuni, CInt(strArray(0)), strArray(1), CInt(strArray(2)), strArray(3), bsplKbnFrom), "ShohizeiUchiwakeID"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())

                    ' A key with no rows in this group adds no line, and Renban counts only
                    ' lines actually added.
                    If 0 < zeirituArray.Length Then
                        drKeisanOutputMeisai = dtKeisanOutputMeisai.C_ZaiShKeisanShiireKamotsuOutputMeisai.NewC_ZaiShKeisanShiireKamotsuOutputMeisaiRow()

                        ' Renban is taken from the counter before Rows.Add, and the counter is
                        ' incremented only after the row has been added.
                        drKeisanOutputMeisai.Renban = jyuniRenban
                        '仕入棚卸区分
                        If j = 0 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 0
                        ElseIf j = 12 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 1
                        ElseIf j = 1 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 2
                        ElseIf j = 13 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 3
                        ElseIf j = 10 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 4
                        ElseIf j = 11 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 5
                        ElseIf j = 2 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 11
                        ElseIf j = 3 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 12
                        ElseIf j = 4 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 15
                        ElseIf j = 5 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 16
                        ElseIf j = 6 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 13
                        ElseIf j = 7 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 14
                        ElseIf j = 8 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 17
                        ElseIf j = 9 Then
                            drKeisanOutputMeisai.ShiireKamotsuKbn = 18
                        End If

                        drKeisanOutputMeisai.KamokuNaibuID = zeirituArray(0).KamokuNaibuID
                        drKeisanOutputMeisai.HojoNaibuID = zeirituArray(0).HojoNaibuID
                        drKeisanOutputMeisai.Zeiritsu = zeirituArray(0).Zeiritsu
                        drKeisanOutputMeisai.ZeiritsuKbn = zeirituArray(0).ZeiritsuKbn
                        ' 国税税率の追加
                        drKeisanOutputMeisai.NationalTexRate = zeirituArray(0).NationalTexRate
                        ' 軽減税率対象フラグの追加
                        drKeisanOutputMeisai.IsReducedTax = zeirituArray(0).IsReducedTax
                        ' 科目コード
                        drKeisanOutputMeisai.KanjoKamokuCode = zeirituArray(0).KamokuCode
                        If zeirituArray(0).KamokuKbn.Equals("0") Then
                            drKeisanOutputMeisai.HojoKamokuCode = String.Empty
                            ' Within one key, every group after the first that has rows prints a
                            ' blank code and name, because the previous line is the same account.
                            If preNaibuID = zeirituArray(0).KamokuNaibuID Then
                                drKeisanOutputMeisai.KamokuCode = String.Empty
                                drKeisanOutputMeisai.HyojiName = String.Empty

                            Else
                                drKeisanOutputMeisai.KamokuCode = zeirituArray(0).KamokuCode.ToString()
                                drKeisanOutputMeisai.HyojiName = zeirituArray(0).HyojiName

                                '同科目の補助科目がある場合は見出し行を表示
                                If 0 < shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.Select(String.Format("(({0} <= ShohizeiUchiwakeID AND ShohizeiUchiwakeID <= {1}) OR ({2} <= ShohizeiUchiwakeID AND ShohizeiUchiwakeID <= {3})) AND GyoKbn = 0 AND KamokuCode = {4} AND KamokuKbn = '{5}' AND BSPLKbn = '{6}'", 50, 67, 86, 109, zeirituArray(0).KamokuCode, "1", bsplKbnFrom)).Length Then
                                    ' The heading flag is set when the account also has
                                    ' sub-account rows with the same KamokuCode in either ID
                                    ' range and in the same BSPL pass.
                                    drKeisanOutputMeisai.RowHeaderHyoJiKbn = True

                                End If
                            End If

                        ElseIf zeirituArray(0).KamokuKbn.Equals("1") Then
                            drKeisanOutputMeisai.HojoKamokuCode = zeirituArray(0).HojoCode
                            '同レコードの科目NaibuIDと前レコードの科目NaibuID
                            If preNaibuID = zeirituArray(0).KamokuNaibuID AndAlso preKamokuKbn.Equals(zeirituArray(0).KamokuKbn) AndAlso preHojoNaibuID = zeirituArray(0).HojoNaibuID Then
                                ' A sub-account line is blanked only when account, kind and
                                ' sub-account all match the line above.
                                drKeisanOutputMeisai.KamokuCode = String.Empty
                                drKeisanOutputMeisai.HyojiName = String.Empty

                            Else
                                drKeisanOutputMeisai.KamokuCode = zeirituArray(0).HojoCode
                                drKeisanOutputMeisai.HyojiName = zeirituArray(0).HojoHyojiName

                            End If
                        End If

                        ' Updated only when a line is added, so keys or groups without rows do not
                        ' affect the blanking of later lines.
                        preNaibuID = zeirituArray(0).KamokuNaibuID
                        preKamokuKbn = zeirituArray(0).KamokuKbn
                        preHojoNaibuID = zeirituArray(0).HojoNaibuID

                        ' Rules on this sheet are set only where a BSPL block ends and after
                        ' the very last line, by the code around the pass loop.
                        drKeisanOutputMeisai.KasenHyojiKbn = False

                        drKeisanOutputMeisai.KariKashiKbn = zeirituArray(0).KariKashiKbn
                        drKeisanOutputMeisai.BSPLKbn = zeirituArray(0).BSPLKbn
                        drKeisanOutputMeisai.KamokuKbn = zeirituArray(0).KamokuKbn

                        ' All nine amount columns start at 0, so group members that are
                        ' missing print as zero.
                        drKeisanOutputMeisai.ZeinukiTorihikiKazei = 0
                        drKeisanOutputMeisai.ZeikomiTorihikiKazei = 0
                        drKeisanOutputMeisai.ShohizeiKazei = 0

                        drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = 0
                        drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = 0
                        drKeisanOutputMeisai.ShohizeiHiKazei = 0

                        drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = 0
                        drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = 0
                        drKeisanOutputMeisai.ShohizeiKazeiHiKazei = 0

                        ' Within a group, the first ID fills the taxable columns, the second
                        ' the non-taxable columns and the third the common columns. Example:
                        ' for group 56-58, ID 57 fills the three HiKazei columns. The special
                        ' purchase groups 62-64 and 65-67 fill only the tax-exclusive column,
                        ' from TokuteiKazeiShiire, and leave the other two at 0.
                        For l As Integer = 0 To zeirituArray.Length - 1
                            Select Case zeirituArray(l).ShohizeiUchiwakeID
                                ' Each Case writes only its own set of three columns, so the
                                ' members of a group never overwrite one another.
                                Case 50
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 51
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 52
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 53
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 54
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 55
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 56
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 57
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 58
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 59
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 60
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 61
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 62                                              '#2156 集計項目追加　2014年10月
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).TokuteiKazeiShiire
                                Case 63                                              '#2156 集計項目追加　2014年10月
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).TokuteiKazeiShiire
                                Case 64                                              '#2156 集計項目追加　2014年10月
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).TokuteiKazeiShiire
                                Case 65
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).TokuteiKazeiShiire
                                Case 66
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).TokuteiKazeiShiire
                                Case 67
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).TokuteiKazeiShiire
                                ' IDs 86 to 109 follow the same taxable, non-taxable and common
                                ' cycle as IDs 50 to 61.
                                Case 86
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 87
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 88
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 89
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 90
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 91
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 92
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 93
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 94
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 95
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 96
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 97
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 98
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 99
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 100
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 101
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 102
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 103
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 104
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 105
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 106
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 107
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 108
                                    drKeisanOutputMeisai.ZeinukiTorihikiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                                Case 109
                                    drKeisanOutputMeisai.ZeinukiTorihikiKazeiHiKaazei = zeirituArray(l).ZeinukiTorihikiKingaku
                                    drKeisanOutputMeisai.ZeikomiTorihikiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiKingaku
                                    drKeisanOutputMeisai.ShohizeiKazeiHiKazei = zeirituArray(l).ZeikomiTorihikiFurikaeShohizei
                            End Select
                        Next l

                        dtKeisanOutputMeisai.Tables(0).Rows.Add(drKeisanOutputMeisai)
                        jyuniRenban += 1

                    End If
                Next j
            Next p

            'BSPL区分を切り替えて再処理
        Next k
        ' The last line always gets a rule, closing the second BSPL block or the only one.
        If 0 < dtKeisanOutputMeisai.Tables(0).Rows.Count Then
            dtKeisanOutputMeisai.C_ZaiShKeisanShiireKamotsuOutputMeisai(dtKeisanOutputMeisai.C_ZaiShKeisanShiireKamotsuOutputMeisai.Rows.Count - 1).KasenHyojiKbn = True
        End If

        Return dtKeisanOutputMeisai

    End Function
#End Region

#Region "印字項目生成処理 SetKeisanShiireGokeiData（計算個別表（消費税・仕入・棚卸）集計行）"
    ''' <summary>
    ''' 印字項目生成処理 SetKeisanShiireGokeiData（計算個別表（消費税・仕入・棚卸）集計行）
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税別(科目・フィルタ)集計データセット</param>
    ''' <returns>計算個別表（消費税・仕入・棚卸）データセット</returns>
    ''' <remarks></remarks>
    Private Function SetKeisanShiireGokeiData(ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData) As CZaiShKeisanShiireKamotsuOutputGokeiData
        Dim dvKazeiShiireKamotsu As DataView
        Dim dtKeisanOutputGokei As New CZaiShKeisanShiireKamotsuOutputGokeiData
        Dim drKeisanOutputGokei As CZaiShKeisanShiireKamotsuOutputGokeiData.C_ZaiShKeisanShiireKamotsuOutputGokeiRow

        ' RowFilter and Sort are set on the first period table's DefaultView, which belongs to
        ' that table. They therefore stay on that view after this method returns.
        dvKazeiShiireKamotsu = shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData(0).C_ZaiShohizeiUchiwakeInfo.DefaultView
        ' Rows with ZeiritsuKbn '0' therefore never produce a total line on this sheet.
        dvKazeiShiireKamotsu.RowFilter = "ZeiritsuKbn<>'0'"
        dvKazeiShiireKamotsu.Sort = "Zeiritsu DESC, ZeiritsuKbn DESC"
        ' ToTable with distinct set to True keeps one row per ZeiritsuKbn in view order, so
        ' the total lines come out highest rate first. ZeiritsuKbn '0' is left out by the
        ' filter above.
        For Each row As DataRow In dvKazeiShiireKamotsu.ToTable(True, {"ZeiritsuKbn"}).Rows
            ' Declared inside the loop and reassigned for each tax-rate kind.
            Dim drShohizeiUchiwakeInfoDrArray() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow
            Dim drKazeiShiireKamotsuInfoDrArray() As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow

            If 0 < shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData(0).Tables.Count Then
                ' Total rows (GyoKbn = 1) for IDs 50 to 109 at this rate, in ascending ID
                ' order.
                drShohizeiUchiwakeInfoDrArray = DirectCast(shohizeiUchiwakeShukeiDs.CZaiShohizeiUchiwakeInfoData(0).Tables(0).Select(String.Format("{0} <= ShohizeiUchiwakeID AND ShohizeiUchiwakeID <= {1} AND GyoKbn = 1 AND ZeiritsuKbn = '{2}'", 50, 109, row("ZeiritsuKbn").ToString()), "ShohizeiUchiwakeID ASC"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
            End If

            If 0 < shohizeiUchiwakeShukeiDs.CZaiKazeiShiireKamotsuInfoData.Tables.Count Then
                ' Aggregated rows (GyoKbn = 0) for this rate, ordered by ShiireKamotsuKbn. If
                ' two rows share a kind, the later one overwrites the earlier.
                drKazeiShiireKamotsuInfoDrArray = DirectCast(shohizeiUchiwakeShukeiDs.CZaiKazeiShiireKamotsuInfoData.Tables(0).Select(String.Format("GyoKbn = 0 AND ZeiritsuKbn = '{0}'", row("ZeiritsuKbn").ToString()), "ShiireKamotsuKbn ASC"), CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow())
            End If

            ' A rate with no total rows in IDs 50 to 109 gets no line, even if the purchases
            ' and imported goods table has rows for it.
            If 0 < drShohizeiUchiwakeInfoDrArray.Length Then
                drKeisanOutputGokei = dtKeisanOutputGokei.C_ZaiShKeisanShiireKamotsuOutputGokei.NewC_ZaiShKeisanShiireKamotsuOutputGokeiRow()

                ' 消費税率
                drKeisanOutputGokei.Zeiritsu = drShohizeiUchiwakeInfoDrArray(0).Zeiritsu
                ' 税率区分
                drKeisanOutputGokei.ZeiritsuKbn = drShohizeiUchiwakeInfoDrArray(0).ZeiritsuKbn
                ' 国税税率の追加
                drKeisanOutputGokei.NationalTexRate = drShohizeiUchiwakeInfoDrArray(0).NationalTexRate
                ' 軽減税率対象フラグの追加
                drKeisanOutputGokei.IsReducedTax = drShohizeiUchiwakeInfoDrArray(0).IsReducedTax
                ' 新、旧ラベル
                drKeisanOutputGokei.ShinkyuLabel = String.Format("{0}{1:#.##}", If(drShohizeiUchiwakeInfoDrArray(0).IsReducedTax, "軽", ""), drShohizeiUchiwakeInfoDrArray(0).Zeiritsu)

                ' Every column starts at 0, so kinds and groups without data print as zero
                ' rather than blank.
                drKeisanOutputGokei.ZeinukiTorihikiKazeiShiire = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiShiire = 0
                drKeisanOutputGokei.ShohizeiKazeiShiire = 0
                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiShiire = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiShiire = 0
                drKeisanOutputGokei.ShohizeiHiKazeiShiire = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiShiire = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiShiire = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiShiire = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiKamotsu = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiKamotsu = 0
                drKeisanOutputGokei.ShohizeiKazeiKamotsu = 0
                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKamotsu = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKamotsu = 0
                drKeisanOutputGokei.ShohizeiHiKazeiKamotsu = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKamotsu = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKamotsu = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiKamotsu = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiShiire = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiShiire = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiShiire = 0
                drKeisanOutputGokei.ShohizeigakuKazeiShiire = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiShiire = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKaShiire = 0
                drKeisanOutputGokei.ZeinukiKingakuKazeiKamotsu = 0
                drKeisanOutputGokei.ZeinukiKingakuHiKazeiKamotsu = 0
                drKeisanOutputGokei.ZeinukiKingakuKazeiHiKazeiKamotsu = 0
                drKeisanOutputGokei.ShohizeigakuKazeiKamotsu = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiKamotsu = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiKamotsu = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan = 0
                drKeisanOutputGokei.ShohizeiKazeiHenkan = 0
                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan = 0
                drKeisanOutputGokei.ShohizeiHiKazeiHenkan = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHenkan = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ShohizeiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ShohizeiHiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ShohizeigakuKazeiTanaoroshi = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiTanaoroshi = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiTanaoroshi = 0
                ' Filled only by purchases kind 9 below.
                drKeisanOutputGokei.KojoShohizeigaku = 0
                ' The three national tax columns for imported goods are filled only by total rows
                ' of IDs 80 to 82.
                drKeisanOutputGokei.KokuzeiKazeiKamotsu = 0
                drKeisanOutputGokei.KokuzeiHiKazeiKamotsu = 0
                drKeisanOutputGokei.KokuzeiKazeiHiKazeiKamotsu = 0
                ' 特定課税仕入に係る
                drKeisanOutputGokei.ShiharaiTaikagakuKazeiTokushi = 0
                ' The Tokushi and Tokuhen columns are filled only from purchases kinds 4 and 5.
                drKeisanOutputGokei.ShohizeigakuKazeiTokushi = 0
                drKeisanOutputGokei.ShiharaiTaikagakuHiKazeiTokushi = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiTokushi = 0
                drKeisanOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokushi = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiTokushi = 0
                ' 特定課税仕入の返還等に係る
                drKeisanOutputGokei.ShiharaiTaikagakuKazeiTokuhen = 0
                drKeisanOutputGokei.ShohizeigakuKazeiTokuhen = 0
                drKeisanOutputGokei.ShiharaiTaikagakuHiKazeiTokuhen = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiTokuhen = 0
                drKeisanOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokuhen = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiTokuhen = 0

                ' The Kojo80 and Henkan80 columns come from IDs 86 to 91 and from purchases kinds
                ' 11 and 12.
                drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo80 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo80 = 0
                drKeisanOutputGokei.ShohizeiKazeiKojo80 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo80 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo80 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiKojo80 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo80 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo80 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo80 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiKojo80 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo80 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo80 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiKojo80 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiKojo80 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo80 = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan80 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan80 = 0
                drKeisanOutputGokei.ShohizeiKazeiHenkan80 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan80 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan80 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiHenkan80 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan80 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan80 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan80 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan80 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan80 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan80 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHenkan80 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan80 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan80 = 0

                ' The Kojo70 and Henkan70 columns come from IDs 98 to 103 and from purchases kinds
                ' 15 and 16.
                drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo70 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo70 = 0
                drKeisanOutputGokei.ShohizeiKazeiKojo70 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo70 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo70 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiKojo70 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo70 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo70 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo70 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiKojo70 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo70 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo70 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiKojo70 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiKojo70 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo70 = 0
                drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan70 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan70 = 0
                drKeisanOutputGokei.ShohizeiKazeiHenkan70 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan70 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan70 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiHenkan70 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan70 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan70 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan70 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan70 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan70 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan70 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHenkan70 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan70 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan70 = 0

                ' The Kojo50 and Henkan50 columns come from IDs 92 to 97 and from purchases kinds
                ' 13 and 14.
                drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo50 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo50 = 0
                drKeisanOutputGokei.ShohizeiKazeiKojo50 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo50 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo50 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiKojo50 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo50 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo50 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo50 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiKojo50 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo50 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo50 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiKojo50 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiKojo50 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo50 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan50 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan50 = 0
                drKeisanOutputGokei.ShohizeiKazeiHenkan50 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan50 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan50 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiHenkan50 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan50 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan50 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan50 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan50 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan50 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan50 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHenkan50 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan50 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan50 = 0

                ' The Kojo30 and Henkan30 columns come from IDs 104 to 109 and from purchases
                ' kinds 17 and 18.
                drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo30 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo30 = 0
                drKeisanOutputGokei.ShohizeiKazeiKojo30 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo30 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo30 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiKojo30 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo30 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo30 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo30 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiKojo30 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo30 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo30 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiKojo30 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiKojo30 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo30 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan30 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan30 = 0
                drKeisanOutputGokei.ShohizeiKazeiHenkan30 = 0

                drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan30 = 0
                drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan30 = 0
                drKeisanOutputGokei.ShohizeiHiKazeiHenkan30 = 0

                drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan30 = 0
                drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan30 = 0
                drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan30 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan30 = 0
                drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan30 = 0
                drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan30 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHenkan30 = 0
                drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan30 = 0
                drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan30 = 0

                For i As Integer = 0 To drShohizeiUchiwakeInfoDrArray.Length - 1
                    ' This uses the same triplet layout as the detail sheet: taxable,
                    ' non-taxable, then common. IDs 80 to 82 fill the national tax on imported
                    ' goods from ZeinukiTorihikiShohizei. IDs 62 to 79 other than 80 to 82,
                    ' and IDs 83 to 85, fall to Case Else and are left out.
                    Select Case drShohizeiUchiwakeInfoDrArray(i).ShohizeiUchiwakeID
                        ' The purchase columns come from IDs 50 to 52. If a rate has no row for
                        ' one of these IDs, its columns keep the 0 set above.
                        Case 50  '課税仕入
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 51
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 52
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiShiire = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei


                        Case 53  '課税貨物
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei
                        Case 54
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei


                        Case 55
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 56  '返還
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 57
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 58
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 59  '棚卸
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 60
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 61
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiTanaoroshi = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei
                        Case 80  '課税貨物の国税
                            drKeisanOutputGokei.KokuzeiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiShohizei
                        Case 81
                            drKeisanOutputGokei.KokuzeiHiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiShohizei

                        Case 82
                            drKeisanOutputGokei.KokuzeiKazeiHiKazeiKamotsu = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiShohizei

                        Case 86  '経過措置80%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 87
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 88
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei


                        Case 89  '経過措置返還等80%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 90
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 91
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan80 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei


                        Case 92  '経過措置50%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 93
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 94
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 95  '経過措置返還等50%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 96
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 97
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan50 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei
                        Case 98  '経過措置70%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 99
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 100
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 101  '経過措置返還等70%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 102
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 103
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan70 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei
                        Case 104  '経過措置30%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 105
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 106
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiKojo30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 107  '経過措置返還等30%控除
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 108
                            drKeisanOutputGokei.ZeinukiTorihikiHiKaazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiHiKazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiHiKazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case 109
                            drKeisanOutputGokei.ZeinukiTorihikiKazeiHiKaazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ZeikomiTorihikiKazeiHiKazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeiKazeiHiKazeiHenkan30 = drShohizeiUchiwakeInfoDrArray(i).ZeikomiTorihikiFurikaeShohizei

                        Case Else
                    End Select
                Next i

                '課税仕入棚卸貨物区分により選択
                For i As Integer = 0 To drKazeiShiireKamotsuInfoDrArray.Length - 1
                    ' The ShiireKamotsuKbn values match those assigned on the detail sheet.
                    ' Kind 1 (imported goods) fills tax-exclusive columns and the other kinds
                    ' fill tax-inclusive ones. Kinds 4 and 5 use payment amounts, and kind 9
                    ' supplies only the deductible tax amount.
                    Select Case drKazeiShiireKamotsuInfoDrArray(i).ShiireKamotsuKbn
                        ' Kind 0 fills the tax-inclusive amounts, split into taxable, non-taxable
                        ' and whole, together with the matching tax amounts.
                        Case 0
                            drKeisanOutputGokei.ZeikomiKingakuKazeiShiire = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiShiire = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiShiire = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiShiire = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiShiire = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKaShiire = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        ' Kind 1 reads the tax-exclusive amount columns instead, which matches the
                        ' tax-exclusive heading used for imported goods elsewhere.
                        Case 1
                            drKeisanOutputGokei.ZeinukiKingakuKazeiKamotsu = drKazeiShiireKamotsuInfoDrArray(i).ZeinukiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeinukiKingakuHiKazeiKamotsu = drKazeiShiireKamotsuInfoDrArray(i).ZeinukiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeinukiKingakuKazeiHiKazeiKamotsu = drKazeiShiireKamotsuInfoDrArray(i).ZeinukiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiKamotsu = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiKamotsu = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiKamotsu = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 2
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiHenkan = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 3
                            drKeisanOutputGokei.ZeikomiKingakuKazeiTanaoroshi = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiTanaoroshi = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiTanaoroshi = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiTanaoroshi = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiTanaoroshi = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiTanaoroshi = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 4
                            drKeisanOutputGokei.ShiharaiTaikagakuKazeiTokushi = drKazeiShiireKamotsuInfoDrArray(i).ShiharaiTaikagakuKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiTokushi = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShiharaiTaikagakuHiKazeiTokushi = drKazeiShiireKamotsuInfoDrArray(i).ShiharaiTaikagakuHiKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiTokushi = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokushi = drKazeiShiireKamotsuInfoDrArray(i).ShiharaiTaikagaku
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiTokushi = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 5
                            drKeisanOutputGokei.ShiharaiTaikagakuKazeiTokuhen = drKazeiShiireKamotsuInfoDrArray(i).ShiharaiTaikagakuKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiTokuhen = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShiharaiTaikagakuHiKazeiTokuhen = drKazeiShiireKamotsuInfoDrArray(i).ShiharaiTaikagakuHiKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiTokuhen = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShiharaiTaikagakuKazeiHiKazeiTokuhen = drKazeiShiireKamotsuInfoDrArray(i).ShiharaiTaikagaku
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiTokuhen = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 9
                            drKeisanOutputGokei.KojoShohizeigaku = drKazeiShiireKamotsuInfoDrArray(i).KojoShohizeigakuKazei
                        Case 11
                            drKeisanOutputGokei.ZeikomiKingakuKazeiKojo80 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo80 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo80 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiKojo80 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiKojo80 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo80 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 12
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan80 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan80 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan80 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiHenkan80 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan80 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan80 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 13
                            drKeisanOutputGokei.ZeikomiKingakuKazeiKojo50 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo50 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo50 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiKojo50 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiKojo50 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo50 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 14
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan50 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan50 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan50 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiHenkan50 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan50 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan50 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto


                        Case 15
                            drKeisanOutputGokei.ZeikomiKingakuKazeiKojo70 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo70 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo70 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiKojo70 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiKojo70 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo70 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                        Case 16
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan70 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan70 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan70 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiHenkan70 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan70 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan70 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto

                            '2013/3/30 追加
                        Case 17
                            drKeisanOutputGokei.ZeikomiKingakuKazeiKojo30 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiKojo30 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiKojo30 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiKojo30 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiKojo30 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKaKojo30 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto
                            '2013/3/30 追加
                        Case 18
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHenkan30 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuKazei
                            drKeisanOutputGokei.ZeikomiKingakuHiKazeiHenkan30 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingakuHiKazei
                            drKeisanOutputGokei.ZeikomiKingakuKazeiHiKazeiHenkan30 = drKazeiShiireKamotsuInfoDrArray(i).ZeikomiTorihikiKingaku
                            drKeisanOutputGokei.ShohizeigakuKazeiHenkan30 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoKazei
                            drKeisanOutputGokei.ShohizeigakuHiKazeiHenkan30 = drKazeiShiireKamotsuInfoDrArray(i).ShohizeigakutoHiKazei
                            drKeisanOutputGokei.ShohizeigakuKazeiHiKazeiHenkan30 = drKazeiShiireKamotsuInfoDrArray(i).Shohizeigakuto

                        Case Else
                    End Select
                Next i

                dtKeisanOutputGokei.Tables(0).Rows.Add(drKeisanOutputGokei)
            End If

        Next row

        Return dtKeisanOutputGokei
    End Function
#End Region

#Region "印字項目生成処理 SetKeisanShiireHeaderData（計算個別表（消費税・仕入・棚卸）ヘッダ行）"
    ''' <summary>
    ''' 印字項目生成処理 SetKeisanShiireHeaderData（計算個別表（消費税・仕入・棚卸）ヘッダ行）
    ''' </summary>
    ''' <param name="shohizeiUchiwakeShukeiDs">消費税別(科目・フィルタ)集計データセット</param>
    ''' <param name="zaiBasicInfoData">#2156税金共通 基本情報取得処理 追加　2014年10月</param>
    ''' <param name="cmmKomonsakiInfoData">税金顧問先情報クラス</param>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="dateKikanFrom">開始期間</param>
    ''' <param name="dateKikanTo">終了期間</param>
    ''' <returns>計算個別表（消費税・仕入・棚卸）データセット</returns>
    ''' <remarks></remarks>
    Private Function SetKeisanShiireHeaderData(ByVal shohizeiUchiwakeShukeiDs As ZaiShShohizeiUchiwakeShukeiData, _
                                               ByVal zaiBasicInfoData As ZaiBasicInfoData, _
                                               ByVal cmmKomonsakiInfoData As CmmKomonsakiInfoData, _
                                               ByVal userContext As UserContextData, _
                                               ByVal dateKikanFrom As DateTime, _
                                               ByVal dateKikanTo As DateTime) As CZaiShKeisanShiireKamotsuOutputHeaderData

        Dim drKazeiShiireKamotsuInfoDrArray() As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow
        Dim dtKeisanOutputHeader As New CZaiShKeisanShiireKamotsuOutputHeaderData
        Dim drKeisanOutputHeader As CZaiShKeisanShiireKamotsuOutputHeaderData.C_ZaiShKeisanShiireKamotsuOutputHeaderRow
        Dim dateUtility As DateUtil
        Dim kikanFromJE, kikanToJE As JapaneseEra

        ' 課税仕入棚卸情報を取得
        If 0 < shohizeiUchiwakeShukeiDs.CZaiKazeiShiireKamotsuInfoData.Tables.Count Then
            ' Only the first GyoKbn = 1 row is used, and it carries the whole-sheet totals.
            drKazeiShiireKamotsuInfoDrArray = DirectCast(shohizeiUchiwakeShukeiDs.CZaiKazeiShiireKamotsuInfoData.Tables(0).Select(String.Format("GyoKbn = 1"), ""), CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow())
        End If

        ' The row is created first but only added when a GyoKbn = 1 row exists. Otherwise the
        ' header table is returned with no rows.
        drKeisanOutputHeader = dtKeisanOutputHeader.C_ZaiShKeisanShiireKamotsuOutputHeader.NewC_ZaiShKeisanShiireKamotsuOutputHeaderRow()

        ' The client code and name come from the user context, the same values printed on the main
        ' headers.
        drKeisanOutputHeader.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        drKeisanOutputHeader.KomonsakiName = userContext.Komonsaki.Name

        dateUtility = New DateUtil()
        kikanFromJE = dateUtility.ToJapaneseEra(dateKikanFrom)
        kikanToJE = dateUtility.ToJapaneseEra(dateKikanTo)

        drKeisanOutputHeader.FromGengo = kikanFromJE.Era
        drKeisanOutputHeader.FromYear = kikanFromJE.Year
        drKeisanOutputHeader.FromMonth = kikanFromJE.Month
        drKeisanOutputHeader.FromDay = kikanFromJE.Day
        drKeisanOutputHeader.ToGengo = kikanToJE.Era
        drKeisanOutputHeader.ToYear = kikanToJE.Year
        drKeisanOutputHeader.ToMonth = kikanToJE.Month
        drKeisanOutputHeader.ToDay = kikanToJE.Day

        ' Every total is zeroed before the optional fill from the total row below.
        drKeisanOutputHeader.ZeinukiTorihikiKazeiGokei = 0
        drKeisanOutputHeader.ZeikomiTorihikiKazeiGokei = 0
        drKeisanOutputHeader.ShohizeiKazeiGokei = 0

        drKeisanOutputHeader.ZeinukiTorihikiHiKaazeiGokei = 0
        drKeisanOutputHeader.ZeikomiTorihikiHiKazeiGokei = 0
        drKeisanOutputHeader.ShohizeiHiKazeiGokei = 0

        drKeisanOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokei = 0
        drKeisanOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokei = 0
        drKeisanOutputHeader.ShohizeiKazeiHiKazeiGokei = 0

        drKeisanOutputHeader.ShiharaiTaikagakuKazeiGokei = 0
        drKeisanOutputHeader.ShohizeigakuKazeiGokei = 0

        drKeisanOutputHeader.ShiharaiTaikagakuHiKazeiGokei = 0
        drKeisanOutputHeader.ShohizeigakuHiKazeiGokei = 0

        drKeisanOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokei = 0
        drKeisanOutputHeader.ShohizeigakuKazeiHiKazeiGokei = 0
        drKeisanOutputHeader.KojoShohizeigakuGokei = 0


        If 0 < drKazeiShiireKamotsuInfoDrArray.Length Then

            ' The taxable triplet reads the Kazei columns, the non-taxable triplet the HiKazei
            ' columns, and the common triplet the unsuffixed columns of the same row.
            drKeisanOutputHeader.ZeinukiTorihikiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ZeinukiTorihikiKingakuKazei
            drKeisanOutputHeader.ZeikomiTorihikiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ZeikomiTorihikiKingakuKazei
            drKeisanOutputHeader.ShohizeiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ShohizeigakutoKazei

            drKeisanOutputHeader.ZeinukiTorihikiHiKaazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ZeinukiTorihikiKingakuHiKazei
            drKeisanOutputHeader.ZeikomiTorihikiHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ZeikomiTorihikiKingakuHiKazei
            drKeisanOutputHeader.ShohizeiHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ShohizeigakutoHiKazei

            drKeisanOutputHeader.ZeinukiTorihikiKazeiHiKaazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ZeinukiTorihikiKingaku
            drKeisanOutputHeader.ZeikomiTorihikiKazeiHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ZeikomiTorihikiKingaku
            drKeisanOutputHeader.ShohizeiKazeiHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).Shohizeigakuto

            ' Payment amounts and their tax come from the Shiharai and Shohizeigaku columns, which
            ' are different columns from the Shohizeigakuto ones used above.
            drKeisanOutputHeader.ShiharaiTaikagakuKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ShiharaiTaikagakuKazei
            drKeisanOutputHeader.ShohizeigakuKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ShohizeigakuKazei

            drKeisanOutputHeader.ShiharaiTaikagakuHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ShiharaiTaikagakuHiKazei
            drKeisanOutputHeader.ShohizeigakuHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ShohizeigakuHiKazei

            drKeisanOutputHeader.ShiharaiTaikagakuKazeiHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).ShiharaiTaikagaku
            drKeisanOutputHeader.ShohizeigakuKazeiHiKazeiGokei = drKazeiShiireKamotsuInfoDrArray(0).Shohizeigaku
            drKeisanOutputHeader.KojoShohizeigakuGokei = drKazeiShiireKamotsuInfoDrArray(0).KojoShohizeigakuKazei

            '仕入控除の按分方式に対応した表示
            If shohizeiUchiwakeShukeiDs.ZengakuKojoKbn = True Then
                ' Full deduction takes precedence. Only otherwise does the first client row's
                ' ShirekojoAnbunKbn choose the label: False gives 一括比例配分方式 and True gives 個別対応方式.
                drKeisanOutputHeader.ShirekojoAnbun = "全  額  控  除"

            ElseIf Not cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn Then
                drKeisanOutputHeader.ShirekojoAnbun = "一括比例配分方式"

            Else
                drKeisanOutputHeader.ShirekojoAnbun = "個別対応方式"

            End If

            ' Formatted as ##0.00, so 80 gives 80.00％ and 0.5 gives 0.50％.
            drKeisanOutputHeader.KazeiUriageWariai = Format(drKazeiShiireKamotsuInfoDrArray(0).KazeiUriageRitsu, "##0.00") & "％"

            ' 課税売上割合に準ずる割合
            If cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = True AndAlso cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).JunzuruWariai <> Convert.ToDecimal(0) Then
                drKeisanOutputHeader.KazeiUriageRitsu = "（課税売上割合に準ずる割合　　" & Format(cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).JunzuruWariai, "##0.00") & "％）"
            Else
                drKeisanOutputHeader.KazeiUriageRitsu = String.Empty
            End If

            ' This is the only place the header row is added, so it exists only when a GyoKbn = 1
            ' purchases row was found.
            dtKeisanOutputHeader.Tables(0).Rows.Add(drKeisanOutputHeader)

        End If


        Return dtKeisanOutputHeader
    End Function
#End Region

#Region "印字項目生成処理 SetOutputDataFlg（）"
    ''' <summary>
    ''' 印字項目生成処理 SetOutputDataFlg（）
    ''' </summary>
    ''' <param name="resultData">計算個別表データセット</param>
    ''' <returns>帳票出力データ有無情報リスト</returns>
    ''' <remarks></remarks>
    Private Function SetOutputDataFlg(ByVal resultData As ZaiShKeisanOutputResultData) As Boolean()
        ' Flags 0 to 15 belong to summary IDs 0 to 15, and flag 16 belongs to the purchases,
        ' imported goods and inventory sheet. The array has 17 elements, indices 0 to 16.
        Dim outputDataFlg(16) As Boolean

        ' A flag is True when any period dataset in that ID's list has a detail row. Exit For
        ' keeps an earlier True, so the Else only writes False while no row has been found
        ' yet.
        For i As Integer = 0 To 15
            ' KeisanOutputMeisaiDs(i) must be set for every i from 0 to 15, and
            ' SetMeisaiDataSetArray fills all 16 slots.
            For Each listItem As CZaiKeisanOutputMeisaiData In resultData.KeisanOutputMeisaiDs(i)
                If 0 < listItem.C_ZaiKeisanOutputMeisai.Rows.Count Then
                    outputDataFlg(i) = True
                    Exit For
                Else
                    outputDataFlg(i) = False
                End If
            Next
        Next

        ' Flag 16 follows only the detail rows of the purchases sheet. Its header and total
        ' datasets are not consulted.
        If 0 < resultData.KeisanShiireKamotsuOutputMeisaiDs.Tables(0).Rows.Count Then
            outputDataFlg(16) = True
        Else
            outputDataFlg(16) = False
        End If

        Return outputDataFlg
    End Function
#End Region


End Class
