' Works out new voucher numbers and input-order numbers for journal vouchers held in in-memory
' DataSets, and also checks a consumption-tax threshold and updates a check flag.
' GetDenpyoNumbering gets the period or month date range from ZaiFwTsukisuCalcLogic, asks
' GetMaxDenpyoNumber for the highest voucher number in that range, and returns the next one.
' GetInputOrderNumbering loads the fiscal-year ranges and hands off to
' GetInputOrderNumberingDBLess. For a new entry, that method gives the last row one more than the
' year's largest input order. Otherwise it calls InputOrderReNumbering to shift existing numbers
' up and puts the unnumbered row into the freed slot. Hyojikeishiki 0 or 1 decides whether
' TannitsuInfoDs or ChoboInfoDs is used.
Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Sh.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data

<ClassVersion("1.8.1")> Public Class ZaiSwShiwakeInputLogic
    Inherits BusinessLogicBase
#Region "定数定義"
    ''' <summary>
    ''' Hyojikeishiki values that pick the DataSet the input-order methods work on: 0 selects
    ''' TannitsuInfoDs and 1 selects ChoboInfoDs. Any other value matches no Case, so no DataSet is
    ''' chosen.
    ''' </summary>
    Private Const HyojikeishikiTannitsuInfo As Integer = 0
    Private Const HyojikeishikiChoboInfo As Integer = 1

    ''' <summary>
    ''' saibanKbn values. "1" numbers vouchers per month, using the date range of one month row. "2"
    ''' numbers them per period, using the span of every month open for journal input in that
    ''' period.
    ''' </summary>
    Private Const SaibanKbnTsukibetsu As String = "1"
    Private Const SaibanKbnKi As String = "2"
#End Region

#Region "振替採番処理"

    ''' <summary>
    ''' 新しい採番番号を返す
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <param name="kiKbn">計上期区分：申請単位</param>
    ''' <param name="tsuki">表示期月(採番区分が「月別」の時のみ必須)：申請単位</param>
    ''' <param name="shiwakeDenpyoInfo">表示中の仕訳伝票情報</param>
    ''' <param name="saibanKbn">採番区分：申請単位</param>
    ''' <returns>新しく採番する伝票番号</returns>
    ''' <remarks></remarks>
    Public Function GetDenpyoNumbering(ByVal userContext As UserContextData, _
                                       ByVal kiKbn As Integer, _
                                       ByVal tsuki As Integer, _
                                       ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData, _
                                       ByVal saibanKbn As String) As Integer

        'kikanFrom 計上期間開始
        Dim kikanFrom As DateTime
        'kikanTo   計上期間終了
        Dim kikanTo As DateTime
        'tsukiInfoDs 期別月数情報
        Dim tsukiInfoDs As CZaiTsukisuData
        'shiwakeDenpyoInfoDs 表示対象期の仕訳情報
        Dim shiwakeDenpyoInfoDs As DataSet
        Dim maxDenpyoNumber As Integer
        Dim getDenpyoNumber As Integer = 1


        ' kiKbn must be 0 or 1. The month is checked only in monthly mode, where 1 to 13 are
        ' allowed and 13 is the settlement month that GetMaxDenpyoNumber filters separately.
        If (kiKbn < 0 OrElse 1 < kiKbn) Then
            Throw New ArgumentException()

        ElseIf saibanKbn.Equals(SaibanKbnTsukibetsu) _
                    AndAlso (tsuki < 1 OrElse 13 < tsuki) Then

            Throw New ArgumentException()

        End If

        ' 期区分に該当する月数情報を月数計算ロジックから取得
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        ' The rows returned here supply KiKbn, Tsuki, KikanFrom, KikanTo and ShiwakeInputUmu,
        ' which both branches below read.
        tsukiInfoDs = tsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)

        ' In monthly mode the first row matching both the period and the month sets the range. If
        ' no row matches, or saibanKbn is neither "1" nor "2", kikanFrom and kikanTo keep
        ' DateTime's default value.
        If saibanKbn.Equals(SaibanKbnTsukibetsu) Then

            '期区分と月のに該当する月数情報を設定する
            For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In tsukiInfoDs.C_ZaiTsukisu.Rows
                If row.KiKbn.Equals(kiKbn) Then
                    If row.Tsuki.Equals(tsuki) Then
                        kikanFrom = row.KikanFrom
                        kikanTo = row.KikanTo
                        Exit For
                    End If
                End If
            Next

        ElseIf saibanKbn.Equals(SaibanKbnKi) Then

            ' 期区分に該当する月数情報の手動入力月数区分を取得し、その月数区分から
            ' 存在する月の最少年月と最大年月を設定する

            Dim composeFilter As String = String.Format("KiKbn = {0} AND ShiwakeInputUmu = True", kiKbn)

            ' MIN and MAX run only over that period's rows with ShiwakeInputUmu True, so twelve
            ' open months give the earliest start and the latest end. At least one row must match,
            ' because a DBNull result cannot be converted to DateTime.
            kikanFrom = CType(tsukiInfoDs.C_ZaiTsukisu.Compute("MIN(KikanFrom)", composeFilter), DateTime)
            kikanTo = CType(tsukiInfoDs.C_ZaiTsukisu.Compute("MAX(KikanTo)", composeFilter), DateTime)
        End If

        ' The maximum is always searched in TannitsuInfoDs, whatever the current display format
        ' is.
        shiwakeDenpyoInfoDs = shiwakeDenpyoInfo.TannitsuInfoDs

        maxDenpyoNumber = GetMaxDenpyoNumber(userContext, kikanFrom, kikanTo, tsuki, shiwakeDenpyoInfoDs, saibanKbn)

        ' For example, a maximum of 41 gives 42 and a maximum of 0 gives 1. A maximum of 999999 or
        ' more wraps back to 1, and a negative maximum leaves the initial 1.
        If 999999 <= maxDenpyoNumber Then
            getDenpyoNumber = 1

        ElseIf 0 <= maxDenpyoNumber AndAlso maxDenpyoNumber < 999999 Then
            getDenpyoNumber = maxDenpyoNumber + 1

        End If

        Return getDenpyoNumber
    End Function
#End Region

#Region "入力順序番号の再採番処理"

    ''' <summary>
    ''' 入力順序を再採番する
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <param name="jigyoNendoFrom">開始事業年度：申請単位</param>
    ''' <param name="jigyoNendoTo">終了事業年度：申請単位</param>
    ''' <param name="inputSortNumber">入力対象番号：申請単位</param>
    ''' <param name="shiwakeDenpyoInfo">表示中の仕訳伝票情報</param>
    ''' <returns>再採番を行った後の仕訳伝票情報</returns>
    ''' <remarks></remarks>
    Public Function InputOrderReNumbering(ByVal userContext As UserContextData, _
                                        ByVal jigyoNendoFrom As Date, _
                                        ByVal jigyoNendoTo As Date, _
                                        ByVal inputSortNumber As Integer, _
                                        ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData) As ZaiSwShiwakeInterfaceData

        Dim shiwakeDenpyoInfoDs As DataSet   'shiwakeDenpyoInfoDs 表示中の仕訳情報
        Dim dataRows() As DataRow            'dataRows 行情報
        Dim hyojikeishiki As Integer         '表示形式

        ' Both DataSets are expected to hold DenpyoDate and InputSortNumber columns in Tables(0).
        ' The DataSet chosen here is the one whose rows are changed.
        hyojikeishiki = shiwakeDenpyoInfo.Hyojikeishiki


        ' 表示形式に応じてデータを設定する。
        Select Case hyojikeishiki
            Case (HyojikeishikiTannitsuInfo)
                shiwakeDenpyoInfoDs = shiwakeDenpyoInfo.TannitsuInfoDs

            Case (HyojikeishikiChoboInfo)
                shiwakeDenpyoInfoDs = shiwakeDenpyoInfo.ChoboInfoDs

        End Select

        'strFilter WHERE 文字列格納用
        '-- 年月日範囲検索の設定
        Dim strFilter As New StringBuilder()
        ' The dates are written as yyyy/MM/dd literals so the DataTable expression can compare
        ' them with DenpyoDate. Rows whose InputSortNumber is null fail the comparison below and
        ' are never shifted, which keeps the newly inserted row out of this renumbering.
        strFilter.Append("'").Append(jigyoNendoFrom.ToString("yyyy/MM/dd")).Append("' <= DenpyoDate AND DenpyoDate <= '").Append(jigyoNendoTo.ToString("yyyy/MM/dd")).Append("'")

        '-- 入力対象番号範囲検索の設定 
        ' ※ 新しい入力順序を付与する伝票が新しい順序に追加される為、入力対象番号以上の
        ' 　 採番が必要となる。
        strFilter.Append(" AND InputSortNumber >= " + inputSortNumber.ToString())

        '伝票の検索実行
        dataRows = shiwakeDenpyoInfoDs.Tables(0).Select(strFilter.ToString())


        ' 該当する伝票の入力順序を振りなおす。
        For Each row As DataRow In dataRows
            ' 入力順序を設定する。　対象範囲内の任意の伝票行の入力順序番号に1を加える
            row("InputSortNumber") = NullReplace.NInt(row("InputSortNumber")) + 1
        Next

        ' Rows are edited in place, so the object returned is the same instance that was passed
        ' in. For inputSortNumber 5, rows numbered 5, 6 and 7 become 6, 7 and 8, leaving 5 free.
        Return shiwakeDenpyoInfo
    End Function

#End Region

#Region "入力順序番号の取得処理"

    ''' <summary>
    ''' 入力順序の採番を行う
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <param name="jigyoNendoFrom">開始事業年度：申請単位</param>
    ''' <param name="jigyoNendoTo">終了事業年度：申請単位</param>
    ''' <param name="denpyoInfoData">事業年度内仕訳DataSet</param>
    ''' <param name="maxInputSortNumber">仕訳の表示に関わらない最大入力順序番号</param>
    ''' <returns>採番を行った後の入力順序番号</returns>
    ''' <remarks></remarks>
    Private Function GetInputOrderNumber(ByVal userContext As UserContextData, _
                                        ByVal jigyoNendoFrom As Date, _
                                        ByVal jigyoNendoTo As Date, _
                                        ByVal denpyoInfoData As DataSet, _
                                        ByVal maxInputSortNumber As Integer) As Integer

        Dim filter As String
        ' DenpyoDate is compared against both fiscal-year bounds inclusively, using the same
        ' yyyy/MM/dd literal format as InputOrderReNumbering.
        Dim masterString As String = "'{0}' <= DenpyoDate AND DenpyoDate <= '{1}'"
        Dim maxsort As Integer = 0

        'ｸｴﾘ条件とする （年月）
        filter = String.Format(masterString, jigyoNendoFrom.ToString("yyyy/MM/dd"), jigyoNendoTo.ToString("yyyy/MM/dd"))

        '事業年度の範囲内の、入力順序の最大値を、仕訳伝票データセットから検索する
        maxsort = NullReplace.NInt(denpyoInfoData.Tables(0).Compute("MAX(InputSortNumber)", filter))

        ' maxInputSortNumber acts as a floor for numbers held outside the displayed rows. For
        ' example, a DataSet maximum of 12 with a floor of 20 gives 21, while 25 with a floor of
        ' 20 gives 26.
        If maxsort < maxInputSortNumber Then
            maxsort = maxInputSortNumber
        End If

        '上記の検索結果の最大値に１を加算した数値になる
        maxsort = maxsort + 1

        Return maxsort
    End Function

#End Region

#Region "未使用伝票番号数の取得処理"
    ''' <summary>
    ''' 未使用伝票番号数を取得する
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <param name="kikanFrom">開始事業年度：申請単位</param>
    ''' <param name="kikanTo">終了年月：申請単位</param>
    ''' <param name="tsuki">月(採番区分が「月別」の時のみ必須)：申請単位</param>
    ''' <param name="denpyoInfoData">採番範囲内仕訳DataSet</param>
    ''' <param name="saibanKbn">採番区分</param>
    ''' <returns>未使用伝票番号数を取得する際に最大となる伝票番号</returns>
    ''' <remarks></remarks>
    Private Function GetMaxDenpyoNumber(ByVal userContext As UserContextData, _
                                        ByVal kikanFrom As Date, _
                                        ByVal kikanTo As Date, _
                                        ByVal tsuki As Integer, _
                                        ByVal denpyoInfoData As DataSet, _
                                        ByVal saibanKbn As String) As Integer

        ' Deleted vouchers (DeleteKbn True) are always excluded, so their numbers do not raise the
        ' maximum.
        Dim filter As New StringBuilder()
        Dim maxNumber As Integer = 0

        'ｸｴﾘ条件とする （期間、月）
        filter.Append("DeleteKbn <> True ")

        '年度最終月の場合、決算処理対象伝票のみを対象とする
        If saibanKbn.Equals("1") Then
            ' Only in monthly mode, month 13 looks only at settlement vouchers (KessanKbn '2') and
            ' months 1 to 12 exclude them, so settlement vouchers keep their own sequence.
            ' Per-period mode ignores KessanKbn.
            If tsuki.Equals(13) Then
                filter.Append("AND KessanKbn = '2' ")
            Else
                filter.Append("AND KessanKbn <> '2' ")
            End If
        End If

        filter.Append("AND '").Append(kikanFrom.ToString("yyyy/MM/dd")).Append("' <= DenpyoDate AND DenpyoDate <= '").Append(kikanTo.ToString("yyyy/MM/dd")).Append("'")

        ' If no row matches, the result is run through NullReplace.NInt before GetDenpyoNumbering
        ' adds one.
        maxNumber = NullReplace.NInt(denpyoInfoData.Tables(0).Compute("MAX(DenpyoNumber)", filter.ToString()))

        Return maxNumber
    End Function
#End Region


    ''' <summary>
    ''' Loads the fiscal-year list and then delegates. Callers that already hold the list can call
    ''' GetInputOrderNumberingDBLess directly and skip this lookup.
    ''' </summary>
    Public Function GetInputOrderNumbering(ByVal userContext As UserContextData, _
                                           ByVal kiKbn As Integer, _
                                           ByVal inputSortNumber As Integer, _
                                           ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData, _
                                           ByVal maxInputSortNumber As Integer) As ZaiSwShiwakeInterfaceData

        'jigyoNendoData 事業年度情報
        Dim jigyoNendoData As ZaiFw6JigyoNendoData()


        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        jigyoNendoData = tsukisuCalcLogic.GetJigyoNendo(userContext)


        Return GetInputOrderNumberingDBLess(userContext, kiKbn, inputSortNumber, shiwakeDenpyoInfo, jigyoNendoData, maxInputSortNumber)
    End Function

    ''' <summary>
    ''' Works only on the data passed in. inputSortNumber 0 means a new row was appended, and any
    ''' other value is the position where the row should be inserted.
    ''' </summary>
    Public Function GetInputOrderNumberingDBLess(ByVal userContext As UserContextData, _
                                       ByVal kiKbn As Integer, _
                                       ByVal inputSortNumber As Integer, _
                                       ByVal shiwakeDenpyoInfo As ZaiSwShiwakeInterfaceData, _
                                       ByVal jigyoNendoData As ZaiFw6JigyoNendoData(), _
                                       ByVal maxInputSortNumber As Integer) As ZaiSwShiwakeInterfaceData

        Dim shiwakeDenpyoInfoDs As DataSet 'shiwakeDenpyoInfoDs 表示中の仕訳情報
        Dim tannitsuInfo As ZaiSwShiwakeInterfaceData 'ZaiSwShiwakeInterfaceData
        Dim jigyoNendoFrom As DateTime '事業年度開始年月日
        Dim jigyoNendoTo As DateTime   '事業年度終了年月日

        '２）期区分
        If kiKbn < 0 OrElse 1 < kiKbn Then
            Throw New ArgumentException("期区分にエラーデータがあります。")
        End If

        '期区分に該当する事業年度情報をキャッシュデータから取得

        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic

        '期区分に該当する月数情報を設定する
        For Each dataRow As ZaiFw6JigyoNendoData In jigyoNendoData
            ' The first fiscal year whose KiKbn matches supplies the date range. If none matches,
            ' both dates keep DateTime's default value.
            If dataRow.KiKbn = kiKbn Then

                jigyoNendoFrom = dataRow.FromJigyoNendo
                jigyoNendoTo = dataRow.ToJigyoNendo

                'データが変わる時点で break すること
                Exit For
            End If
        Next

        Select Case inputSortNumber

            '新規データ登録時
            Case 0

                '新規レコードが追加され、IDが序列順にならない為、新規にレコードを採番しなおす。
                tannitsuInfo = shiwakeDenpyoInfo

                '表示形式に応じてデータを設定する。
                Select Case shiwakeDenpyoInfo.Hyojikeishiki
                    Case (HyojikeishikiTannitsuInfo)
                        shiwakeDenpyoInfoDs = tannitsuInfo.TannitsuInfoDs

                    Case (HyojikeishikiChoboInfo)

                        shiwakeDenpyoInfoDs = tannitsuInfo.ChoboInfoDs

                End Select

                Dim newinputsortnumber As Integer
                Dim rowCount As Integer

                ' The number is one more than the largest input order inside the fiscal year, or
                ' more than maxInputSortNumber if that is larger.
                newinputsortnumber = GetInputOrderNumber(userContext, jigyoNendoFrom, jigyoNendoTo, shiwakeDenpyoInfoDs, maxInputSortNumber)

                ' The new record is assumed to be the last row of Tables(0), and it is written
                ' through the typed table for the current display format.
                rowCount = shiwakeDenpyoInfoDs.Tables(0).Rows.Count - 1

                '表示形式に応じてデータを設定する。
                Select Case shiwakeDenpyoInfo.Hyojikeishiki
                    Case (HyojikeishikiTannitsuInfo)
                        tannitsuInfo.TannitsuInfoDs.C_ZaiTannitsuInfo.Rows(rowCount)("InputSortNumber") = newinputsortnumber

                    Case (HyojikeishikiChoboInfo)
                        tannitsuInfo.ChoboInfoDs.C_ZaiChoboInfo.Rows(rowCount)("InputSortNumber") = newinputsortnumber

                End Select


            '自己登録時
            Case Else

                ' Every dated row in the fiscal year numbered inputSortNumber or higher moves up
                ' by one, which frees that number for the row being inserted.
                tannitsuInfo = InputOrderReNumbering(userContext, jigyoNendoFrom, jigyoNendoTo, inputSortNumber, shiwakeDenpyoInfo)

                Dim dataRows() As DataRow  'dataRows 行情報

                '表示形式に応じてデータを設定する。
                Select Case shiwakeDenpyoInfo.Hyojikeishiki
                    Case (HyojikeishikiTannitsuInfo)
                        shiwakeDenpyoInfoDs = tannitsuInfo.TannitsuInfoDs

                    Case (HyojikeishikiChoboInfo)

                        shiwakeDenpyoInfoDs = tannitsuInfo.ChoboInfoDs

                End Select

                ' The inserted row is the one still lacking an InputSortNumber, because the null
                ' comparison kept it from being shifted. At least one such row must exist, and
                ' only the first is given the freed number.
                dataRows = shiwakeDenpyoInfoDs.Tables(0).Select("InputSortNumber Is NULL")

                dataRows(0)("InputSortNumber") = inputSortNumber
        End Select

        ' In both branches this is the caller's own ZaiSwShiwakeInterfaceData instance, now
        ' carrying the updated rows.
        Return tannitsuInfo

    End Function


#Region "消費税大規模事業者チェック処理"
    ''' <summary>
    ''' 各期の消費税計算区分に関わらず1年間の消費税対象取引(課税売上、給与支払額)の値
    ''' により、1千万を超える場合にワーニングメッセージを表示する。
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <returns>True:ワーニング表示を行う,False:表示しない</returns>
    ''' <remarks>
    ''' ①判定期間の課税売上が1千万超
    ''' ②判定期間の給与支払額が1千万超
    ''' </remarks>
    Public Function CheckShohizeiKentoTokuteiKazeiKikan(ByVal userContext As UserContextData) As Boolean

        Dim data As CZaiShohizeiKentoTokuteiKikanData

        Dim shohizeiCalcLogic As New ZaiShShohizeiCalcLogic

        '各期における、消費税計算区分を区別しない消費税対象取引を取得
        data = shohizeiCalcLogic.KamikiKazeiUriageKyuyoShiharaiShukei(userContext, True)
        ' Only the first row is checked, and each amount must be strictly greater than 10,000,000.
        ' So 10,000,000 exactly gives False and 10,000,001 gives True. An empty table also gives
        ' False.
        With data.C_ZaiShohizeiKentoTokuteiKikan
            '各社で唯一のデータなので0件目のみを対象とする
            If .Count > 0 Then
                If .Item(0).KamikiKazeiUriage > 10000000 _
                   OrElse .Item(0).KamikiKyuyoShiharaiGaku > 10000000 Then
                    Return True
                Else
                    Return False
                End If
            End If
        End With

        Return False
    End Function
#End Region

#Region "消費税課税事業者チェックの自動チェック実行フラグ更新"
    ''' <summary>
    ''' 消費税課税事業者チェックの自動チェック実行フラグを更新する
    ''' </summary>
    ''' <param name="userContext">現在のユーザーコンテキスト</param>
    ''' <param name="kazeiGyoshaCheckExecKbn">消費税課税事業者チェックの自動チェック実行フラグ</param>
    ''' <remarks></remarks>
    Public Sub UpdateKazeiGyoshaCheckExecKbn(ByVal userContext As UserContextData, _
                                             ByVal kazeiGyoshaCheckExecKbn As Boolean)
        Dim zaiBasicInfoDac As New ZaiBasicInfoDac
        Dim sqlCn As SqlConnection = Nothing
        Dim sqlTrans As SqlTransaction = Nothing

        ' No connection or transaction is opened here. Both are passed as Nothing along with the
        ' office ID, the client's internal ID and the user ID.
        zaiBasicInfoDac.UpdateKazeiGyoshaCheckExecKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                       kazeiGyoshaCheckExecKbn, _
                                                       sqlCn, sqlTrans, 0, userContext.User.UserID)

    End Sub
#End Region


End Class
