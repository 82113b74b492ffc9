' Builds the report datasets for a breakdown of consumption tax by business category, returned in
' one result object. CreateReportData loads client, month, basic, style and master data and stops
' with an error result if month or basic data is missing. It then loops over the five tax-rate
' codes, filtering input rows by tax category, building per-rate detail and summary datasets, and
' accumulating purchase-deduction figures into a shared table. Afterwards it drops two
' provisional-tax accounts from the details, sorts them, sets line markers and calls
' CalculateGokei. The Create…DataSet functions define the column layouts that the unshown builder
' methods fill.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess


''' <summary>
''' ZaiShJigyokubunbetsuOutputCreateLogic のビジネスロジック
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 事業区分コード：合計
    ''' </summary>
    Private Const JigyoTotal As Integer = 100

    ''' <summary>
    ''' 事業区分コード：第４種
    ''' </summary>
    Private Const JigyoDai4 As Integer = 14

    ''' <summary>
    ''' 事業区分コード：その他
    ''' </summary>
    Private Const JigyoEtc As Integer = 10

    ''' <summary>
    ''' 集計グループの最大長さ
    ''' </summary>
    Private Const MaxShukeiGroupLength As Integer = 8

    ''' <summary>
    ''' 課税区分：課税売上額
    ''' </summary>
    Private Const KazeiKubunKazeiUriageMin As Integer = 10
    ''' <summary>
    ''' Inclusive upper bound; rows with KazeiKbn from 10 through 16 form the sales group for each
    ''' rate.
    ''' </summary>
    Private Const KazeiKubunKazeiUriageMax As Integer = 16

    ''' <summary>
    ''' 課税区分:返還等対価額
    ''' </summary>
    Private Const KazeiKubunHenkanNoTaikaMin As Integer = 20
    ''' <summary>
    ''' Inclusive bound of the 20–26 group. The minimum, 20, is also the base for the per-column
    ''' factor (20 - code) / 10 in CreateReportData.
    ''' </summary>
    Private Const KazeiKubunHenkanNoTaikaMax As Integer = 26


    ''' <summary>
    ''' 課税区分:貸倒れ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KazeiKubunKashidaore As Integer = 37

    ''' <summary>
    ''' 調査票ページ事業毎列数
    ''' </summary>
    Private Const ChoHyoPageColumnCount As Integer = 5

    ''' <summary>
    ''' ヘッダー連番１最終位置
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HeaderIndexRenban1Last As Integer = 4

    ''' <summary>
    ''' ヘッダー連番２開始位置
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HeaderIndexRenban2Start As Integer = 5

    ''' <summary>
    ''' Set to True by CreateReportData when the header holds only the total (100) and other (10)
    ''' codes and is rearranged.
    ''' </summary>
    Private jigyoTotalEtcOnlyFlg As Boolean = False

    ''' <summary>
    ''' 事業毎消費税額合計を保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private m_JigyoShohizeiGokei() As Decimal = Nothing

    ''' <summary>
    ''' 事業毎消費税額小計を保持する
    ''' </summary>
    ''' <remarks></remarks>
    Private m_JigyoShohizeiShokei() As Decimal = Nothing

    ''' <summary>
    ''' 課税売上高-左の業種に合算している
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KazeiUriagedakaMemoLeftAdded As String = "左の業種に合算しています"

    ''' <summary>
    ''' 消費税額-左の業種に合算している
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ShohizeiMemoLeftAdded As String = "〃"

    ''' <summary>
    ''' 売上割合-左の業種に合算している
    ''' </summary>
    ''' <remarks></remarks>
    Private Const UriageWariaiMemoLeftAdded As String = "〃"

    ''' <summary>
    ''' Tax-rate codes in loop order. Each pass appends one detail count to shukeiGroupList, so that
    ''' list always ends with five entries in this order.
    ''' </summary>
    Private Shared ZeiritsuKbn As String() = {"5", "4", "3", "2", "1"}

    ''' <summary>
    ''' 事業の種類別明細書(多業種用)帳票データを作成する
    ''' </summary>
    ''' <param name="userContext">利用者情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="tsukisuFrom">年月自</param>
    ''' <param name="tsukisuTo">年月至</param>
    ''' <param name="shohizeiUchiwakeShukeiInfoDs">消費税額内訳合計情報データセット</param>
    ''' <returns>事業の種類別明細書(多業種用)帳票データ</returns>
    Public Function CreateReportData( _
                ByVal userContext As UserContextData, _
                ByVal kiKbn As Integer, _
                ByVal tsukisuFrom As Integer, _
                ByVal tsukisuTo As Integer, _
                ByVal shohizeiUchiwakeShukeiInfoDs As CZaiShohizeiUchiwakeShukeiInfoData, _
                ByVal divideJudgementRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow, _
                ByVal divideReportDataList As List(Of ZaiShJigyokubunbetsuOutputResultData) _
                ) As ZaiShJigyokubunbetsuOutputResultData

        ' Stays False on both early error returns and whenever no detail rows remain at the end.
        Dim resultData As New ZaiShJigyokubunbetsuOutputResultData
        resultData.OutputDataFlg = False

        ' 項目作成
        ' 顧問先情報取得
        Dim komonsakiData As CmmKomonsakiInfoData = GetKomonsakiInfoData(userContext)

        '月数データ取得
        Dim tsukisuData As CZaiTsukisuData = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, kiKbn)

        ' パラメータチェック
        If tsukisuData.C_ZaiTsukisu.Count = 0 Then
            ' Returns without loading anything else when no month rows exist for kiKbn.
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '金額データ取得
        Dim zaiBasicData As ZaiBasicInfoData = GetZaiData(userContext)

        ' パラメータチェック
        If zaiBasicData Is Nothing OrElse zaiBasicData.M_ZaiBasicInfo.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '帳票スタイルの取得
        Dim zaiOutputStyleDs As ZaiOutputStyleData
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac
        ' The two empty arguments skip optional parameters of SelectInfo. The same call pattern is
        ' used for the client and basic data.
        zaiOutputStyleDs = zaiOutputStyleDac.SelectInfo(userContext.JimushoID, _
                                                        userContext.Komonsaki.NaibuID, , , 0)

        '財務会計統合用マスタデータを取得
        Dim zaiKbnNameInfoData As ZaiKbnNameInfoData
        Dim zaiKbnNameInfoDac As New ZaiKbnNameInfoDac
        zaiKbnNameInfoData = zaiKbnNameInfoDac.SelectInfo(userContext.JimushoID, _
                                                          userContext.Komonsaki.NaibuID, , , 0)

        'ヘッダー部の事業種類を取得
        Dim headNum() As Integer = GetHeadNum(shohizeiUchiwakeShukeiInfoDs)

        '事業区分100(合計)と10(その他)のみの場合は事業区分の並びを入れ替える
        If headNum(0) = JigyoTotal AndAlso headNum(1) = JigyoEtc Then
            ' Moves code 10 from slot 1 to slot 2 and puts 14 in slot 1. Example: {100, 10, 0, …}
            ' becomes {100, 14, 10, …}. Whatever slot 2 held before is overwritten.
            headNum(2) = headNum(1)
            headNum(1) = JigyoDai4
            jigyoTotalEtcOnlyFlg = True
        End If

        'ヘッダー帳票データ作成
        Dim jigyoHeaderDs As DataSet = JigyoHeadDataCreate(headNum, CreateJigyoHeaderDataSet, zaiKbnNameInfoData, tsukisuData, kiKbn, tsukisuFrom, tsukisuTo, komonsakiData)

        '明細帳票データ作成
        Dim jigyoMeisaiDs As DataSet = CreateJigyoMeisaiDataSet()
        '内部作業用
        Dim outputMeisaiDs As DataSet = CreateJigyoMeisaiDataSet()

        '事業毎帳票データ作成（一覧表用）
        Dim gokei1Ds As DataSet = CreateJigyoGokei1DataSet()

        ' 調査票用データセット
        Dim gokei2Ds As DataSet = CreateJigyoGokei2DataSet()

        Dim dsJigyoGokei As DataSet = Nothing      ' 課税売上額(課税区分10〜16)の集計
        Dim dsJigyoGokei11 As DataSet = Nothing    ' 返還等対価額(課税区分20〜26)の集計
        Dim dsJigyoGokei37 As DataSet = Nothing    ' 課税区分37の集計
        Dim dsJigyoMeisai As DataSet = Nothing     ' 税率毎の明細データ
        Dim dsJigyoGokei1 As DataSet = Nothing     ' 税率毎の事業区分毎帳票データ
        Dim dsJigyoShokei As DataSet = Nothing     ' 税率毎の全課税区分の集計
        ' Sums the weighted, clamped tax of each category column for the current rate. After the
        ' column loop it is replaced by a ratio rounded down to four places.
        Dim ShokeiYen As Decimal = 0              ' 小計額
        Dim ShiresakiShohizei As Decimal = 0      ' 合計の消費税額
        Dim tempHeaderIndex As Integer = 0
        Dim tempHeaderNum As Integer = 0
        ' Factor from (20 - category code) / 10. VB's / operator divides as Double, so code 13
        ' gives 0.7, not 0.
        Dim prorate As Double = 0.0                               ' 控除対象仕入税額計算用換算係数
        ' Result for the current rate that is written to GyoBan 1 of gokei2Ds and added to its
        ' totals.
        Dim ShiresakiRitsu As Decimal = 0         ' 控除対象仕入税額

        Dim jigyoGokeiRow() As DataRow = Nothing
        Dim tekiyoBetsuShiireAdded As Boolean = False
        Dim addedRows As DataRow = Nothing

        ' 入力する列オフセット
        Dim column As String = String.Empty

        ' One row count per tax rate, zero included. It is used later to decide whether more than
        ' one rate produced detail rows.
        Dim shukeiGroupList As New ArrayList
        Dim tempShiresaki As Decimal = 0

        ' Every helper dataset is recreated inside this loop, so no per-rate figures leak from one
        ' rate into the next.
        For Each zeiritsu As String In ZeiritsuKbn

            '事業毎帳票データ作成（一覧表用）
            '事業毎帳票データ（一覧表用）は、事業区分毎に金額値が異なるため、事業区分単位で作成
            '事業毎の消費税額(一覧表用)
            Dim shohizeiUchiwakeShukeiInfoByJigyoDs As New CZaiShohizeiUchiwakeShukeiInfoData
            ' Collects the rows of all three category groups for this rate. It feeds
            ' dsJigyoShokei, while each group also gets its own dataset.
            Dim shohizeiUchiwakeShukeiInfoByZeiritsu As New CZaiShohizeiUchiwakeShukeiInfoData
            ' Both bounds are inclusive. ZeiritsuKbn is quoted because it is a string column, and
            ' rows are ordered by KamokuCodeChar before import.
            Dim shohizeiUchiwakeShukeiInfoGokeiRows() As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow = _
                shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Select(String.Format _
                    ("{1} <= KazeiKbn AND KazeiKbn <= {2} AND ZeiritsuKbn = '{0}'", zeiritsu, KazeiKubunKazeiUriageMin, KazeiKubunKazeiUriageMax), _
                     "KamokuCodeChar ASC")
            For rowIndex As Integer = 0 To shohizeiUchiwakeShukeiInfoGokeiRows.Length - 1
                shohizeiUchiwakeShukeiInfoByJigyoDs.C_ZaiShohizeiUchiwakeShukeiInfo.ImportRow(shohizeiUchiwakeShukeiInfoGokeiRows(rowIndex))
                shohizeiUchiwakeShukeiInfoByZeiritsu.C_ZaiShohizeiUchiwakeShukeiInfo.ImportRow(shohizeiUchiwakeShukeiInfoGokeiRows(rowIndex))
            Next

            ' 課税売上額(課税区分10〜16)
            '   A.事業毎帳票データ(一覧表)
            dsJigyoGokei = JigyoGokeiDataCreate(shohizeiUchiwakeShukeiInfoByJigyoDs, CreateShZeiJigyoGokeiDataSet)

            '事業毎の消費税額(一覧表用)
            Dim shohizeiUchiwakeShukeiInfoByJigyoDs12 As New CZaiShohizeiUchiwakeShukeiInfoData
            Dim shohizeiUchiwakeShukeiInfoGokeiRows12() As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow = _
                shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Select(String.Format _
                    ("{1} <= KazeiKbn AND KazeiKbn <= {2} AND ZeiritsuKbn = '{0}'", zeiritsu, KazeiKubunHenkanNoTaikaMin, KazeiKubunHenkanNoTaikaMax), _
                     "KamokuCodeChar ASC")
            For rowIndex As Integer = 0 To shohizeiUchiwakeShukeiInfoGokeiRows12.Length - 1
                shohizeiUchiwakeShukeiInfoByJigyoDs12.C_ZaiShohizeiUchiwakeShukeiInfo.ImportRow(shohizeiUchiwakeShukeiInfoGokeiRows12(rowIndex))
                shohizeiUchiwakeShukeiInfoByZeiritsu.C_ZaiShohizeiUchiwakeShukeiInfo.ImportRow(shohizeiUchiwakeShukeiInfoGokeiRows12(rowIndex))
            Next

            ' 返還等対価額(課税区分20〜26)
            '   A.事業毎帳票データ(一覧表)
            dsJigyoGokei11 = JigyoGokeiDataCreate(shohizeiUchiwakeShukeiInfoByJigyoDs12, CreateShZeiJigyoGokeiDataSet)

            '事業毎の消費税額(一覧表用)
            Dim shohizeiUchiwakeShukeiInfoByJigyoDs37 As New CZaiShohizeiUchiwakeShukeiInfoData
            Dim shohizeiUchiwakeShukeiInfoGokeiRows37() As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow = _
                shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Select(String.Format _
                    ("KazeiKbn = {1} AND ZeiritsuKbn = '{0}'", zeiritsu, KazeiKubunKashidaore), _
                     "KamokuCodeChar ASC")
            For rowIndex As Integer = 0 To shohizeiUchiwakeShukeiInfoGokeiRows37.Length - 1
                shohizeiUchiwakeShukeiInfoByJigyoDs37.C_ZaiShohizeiUchiwakeShukeiInfo.ImportRow(shohizeiUchiwakeShukeiInfoGokeiRows37(rowIndex))
                shohizeiUchiwakeShukeiInfoByZeiritsu.C_ZaiShohizeiUchiwakeShukeiInfo.ImportRow(shohizeiUchiwakeShukeiInfoGokeiRows37(rowIndex))
            Next

            ' 貸倒れ(課税区分37)
            '   A.事業毎帳票データ(一覧表)
            dsJigyoGokei37 = JigyoGokeiDataCreate(shohizeiUchiwakeShukeiInfoByJigyoDs37, CreateShZeiJigyoGokeiDataSet)

            ' Summary over the 10–16, 20–26 and 37 rows of this rate together. It is the only
            ' source of the detail rows.
            dsJigyoShokei = JigyoGokeiDataCreate(shohizeiUchiwakeShukeiInfoByZeiritsu, CreateShZeiJigyoGokeiDataSet)

            ' Detail rows for this rate, built against the header numbers and header dataset
            ' prepared above.
            dsJigyoMeisai = JigyoMeisaiDataCreate(headNum, jigyoHeaderDs, dsJigyoShokei, CreateJigyoMeisaiDataSet)

            ' Recorded before the emptiness check so every rate adds exactly one entry.
            shukeiGroupList.Add(dsJigyoMeisai.Tables(0).Rows.Count)

            ' Merge appends into the matching table because every detail dataset uses the fixed
            ' table name set in CreateJigyoMeisaiDataSet.
            If 0 < dsJigyoMeisai.Tables(0).Rows.Count Then
                ' 内部作業用データセットにマージ
                outputMeisaiDs.Merge(dsJigyoMeisai)
            End If

            If 0 < dsJigyoMeisai.Tables(0).Rows.Count Then
                ' 事業区分毎帳票データ作成
                If divideJudgementRow IsNot Nothing Then
                    ' When a divide-judgement row is given, its processing method and DateTo are
                    ' used and no divided report list is passed.
                    dsJigyoGokei1 = JigyoGokei1DataCreate(headNum, jigyoHeaderDs, CreateJigyoGokei1DataSet, dsJigyoGokei, dsJigyoGokei11, dsJigyoGokei37, divideJudgementRow.ShohizeiShoriHoho, zeiritsu, divideJudgementRow.DateTo, Nothing)
                Else
                    ' Without a divide-judgement row, the calculation method comes from the first
                    ' basic-info row and the divided report list is passed instead.
                    dsJigyoGokei1 = JigyoGokei1DataCreate(headNum, jigyoHeaderDs, CreateJigyoGokei1DataSet, dsJigyoGokei, dsJigyoGokei11, dsJigyoGokei37, zaiBasicData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn, zeiritsu, Nothing, divideReportDataList)
                End If
                ' Accumulators are reset per rate, so each rate's deduction is computed only from
                ' its own columns.
                ShokeiYen = 0
                ShiresakiShohizei = 0
                tempHeaderIndex = 0
                tempHeaderNum = 0
                prorate = 0.0

                ' Eight header slots are read, so GetHeadNum must return at least eight entries or
                ' headNum(columnIndex) throws.
                For columnIndex As Integer = 0 To 7

                    ' Slots 0–4 map to row 0 and slots 5–7 to row 1 of dsJigyoGokei1. Example:
                    ' columnIndex 6 gives row 1 and column Shohizei2.
                    If HeaderIndexRenban2Start - 1 < columnIndex Then
                        tempHeaderIndex = columnIndex - HeaderIndexRenban2Start
                        tempHeaderNum = 1
                    Else
                        tempHeaderIndex = columnIndex
                        tempHeaderNum = 0
                    End If

                    If headNum(columnIndex) = JigyoTotal Then
                        ' The total's tax is always read from row 0, Shohizei1, wherever code 100
                        ' sits. Negative values count as zero.
                        ShiresakiShohizei = NullReplace.NDec(dsJigyoGokei1.Tables(0).Rows(0).Item("Shohizei1"))
                        If ShiresakiShohizei < 0 Then
                            ShiresakiShohizei = 0
                        End If
                        Continue For
                    End If

                    ' Category 10 and empty slots (0) add nothing to the weighted sum.
                    If headNum(columnIndex) = JigyoEtc Or headNum(columnIndex) = 0 Then Continue For

                    ' Example: code 11 gives (20 - 11) / 10 = 0.9, code 12 gives 0.8, and code 16
                    ' gives 0.4.
                    prorate = (KazeiKubunHenkanNoTaikaMin - headNum(columnIndex)) / 10

                    ' Reads that category's tax from the row and column chosen above. Negative
                    ' values are treated as zero before weighting.
                    tempShiresaki = NullReplace.NDec(dsJigyoGokei1.Tables(0).Rows(tempHeaderNum).Item(String.Format("Shohizei{0}", tempHeaderIndex + 1)))
                    If tempShiresaki < 0 Then
                        tempShiresaki = 0
                    End If
                    ' Example: tax 600 in a code 11 column and 400 in a code 12 column add
                    ' KirisuteYen(540) and KirisuteYen(320) to the sum.
                    ShokeiYen += KirisuteYen(tempShiresaki * prorate)

                Next

                ShiresakiRitsu = 0
                ' With no total tax, both results are zero, which also avoids dividing by zero
                ' below.
                If ShiresakiShohizei = 0 Then
                    ShokeiYen = 0
                    ShiresakiRitsu = 0
                Else
                    ' Gokei times the weighted sum over the total tax. Example: Gokei 800, sum 860
                    ' and total tax 1000 give KirisuteYen(688).
                    ShiresakiRitsu = KirisuteYen(NullReplace.NDec(dsJigyoGokei1.Tables(0).Rows(0).Item("Gokei")) * ShokeiYen / ShiresakiShohizei)
                    ShokeiYen = Framework.Library.Math.RoundDown(ShokeiYen / ShiresakiShohizei, 4)
                End If

                ' The per-rate summary rows build up in gokei1Ds, which later goes to
                ' CalculateGokei and the result.
                gokei1Ds.Merge(dsJigyoGokei1)

                ' 項目作成
                ' 調査票用データセットの内容を作成
                addedRows = Nothing
                ' Picks the column infix for this rate, so each rate writes its own
                ' KojoShiireGaku…Per column on the shared row.
                column = GetGokei2ColumnDiff(zeiritsu)

                ' Three fixed rows, GyoBan 1 to 3. They are created on the first rate that has
                ' details and reused by later rates.
                For shikiBetsuGyoBanIndex As Integer = 0 To 2
                    jigyoGokeiRow = gokei2Ds.Tables(0).Select(String.Format("GyoBan = {0}", shikiBetsuGyoBanIndex + 1))
                    If jigyoGokeiRow.Length = 0 Then
                        ' A new row is filled first and only added at the end of the pass. Select
                        ' cannot find it until then.
                        addedRows = gokei2Ds.Tables(0).NewRow
                        addedRows.Item("GyoBan") = shikiBetsuGyoBanIndex + 1
                        addedRows.Item("No") = GetGokei2NoString(shikiBetsuGyoBanIndex + 1)
                        tekiyoBetsuShiireAdded = True
                    Else
                        addedRows = jigyoGokeiRow(0)
                        tekiyoBetsuShiireAdded = False
                    End If

                    Select Case shikiBetsuGyoBanIndex
                        Case 0
                            If tekiyoBetsuShiireAdded Then
                                addedRows.Item("KomokuTitle") = "原則通りに計算した場合"
                            End If
                            ' Only GyoBan 1 receives amounts here. GyoBan 2 and 3 only get their
                            ' titles.
                            addedRows.Item(String.Format("KojoShiireGaku{0}Per", column)) = ShiresakiRitsu
                            ' Accumulates across rates. NDec is applied first because a new row's
                            ' total is still DBNull.
                            addedRows.Item("KojoShiireGakuGokei") = NullReplace.NDec(addedRows.Item("KojoShiireGakuGokei")) + ShiresakiRitsu
                            ' Rate codes 1, 2 and 3 are also summed into the Old column. Codes 4
                            ' and 5 only reach the per-rate and overall totals.
                            If (New String() {"1", "2", "3"}).Contains(zeiritsu) Then
                                addedRows.Item("KojoShiireGakuOldPer") = NullReplace.NDec(addedRows.Item("KojoShiireGakuOldPer")) + ShiresakiRitsu
                            End If
                        Case 1
                            If tekiyoBetsuShiireAdded Then
                                addedRows.Item("KomokuTitle") = "みなし仕入率の特例１を使用した場合"
                            End If
                        Case 2
                            If tekiyoBetsuShiireAdded Then
                                addedRows.Item("KomokuTitle") = "みなし仕入率の特例２を使用した場合"
                            End If
                    End Select

                    ' Only new rows are added. Reused rows were changed in place.
                    If tekiyoBetsuShiireAdded Then
                        gokei2Ds.Tables(0).Rows.Add(addedRows)
                    End If

                Next
            End If

        Next  ' ZeiritsuKbn 5,4,3,2,1 計算用ループ

        ' 明細件数チェック(事業区分売上ゼロの場合)
        '   明細データが存在しない場合は明細データの編集を行わない。
        If 0 < outputMeisaiDs.Tables(0).Rows.Count Then

            ' 同一事業が複数存在するか否か
            Dim isFukusuZeiritsu As Boolean = False

            ' 多事業ありカウント
            Dim shubetsuCount As Integer = 0
            ' 多事業あり判定
            For Each countBetsu As Integer In shukeiGroupList.ToArray(GetType(Integer))
                ' Rates with no detail rows are not counted.
                If Not 0 < countBetsu Then
                    Continue For
                End If
                shubetsuCount = shubetsuCount + 1
            Next

            ' True only when at least two rates produced detail rows.
            If 1 < shubetsuCount Then
                isFukusuZeiritsu = True
            End If

            Dim removeIndex As Integer

            ' 消去対象行の科目内部ID値を持つ配列
            Dim kamokuNaibuIDRemove As Integer() = { _
                GetSakujoID(userContext, "KariukeShohizei"), _
                GetSakujoID(userContext, "KaribaraiShohizei") _
            }

            ' Iterates backwards so RemoveAt does not shift rows that are still to be checked.
            For removeIndex = outputMeisaiDs.Tables(0).Rows.Count - 1 To 0 Step -1

                For Each KarihaKamokuNaibuId As Integer In kamokuNaibuIDRemove

                    ' IDs of 0 or less never match, so no row is removed for an account whose ID
                    ' GetSakujoID does not give as positive.
                    If (0 < KarihaKamokuNaibuId AndAlso CInt(outputMeisaiDs.Tables(0).Rows(removeIndex).Item("KamokuNaibuID")) = KarihaKamokuNaibuId) Then
                        outputMeisaiDs.Tables(0).Rows.RemoveAt(removeIndex)
                        outputMeisaiDs.Tables(0).AcceptChanges()
                        ' Stops after a removal, because the index now points at a different row
                        ' or past the end.
                        Exit For
                    End If

                Next KarihaKamokuNaibuId
            Next

            ' 明細データを並べ替えて出力用データセットに取り込む
            Dim changeKasenS() As DataRow = outputMeisaiDs.Tables(0).Select("", "RenBan ASC, KazeiKbn ASC, KamokuCode ASC, ZeiritsuKbn DESC")

            ' Rows arrive ordered by RenBan, KazeiKbn and KamokuCode, with higher rate codes first
            ' within each account.
            For Each chgKasen As DataRow In changeKasenS
                jigyoMeisaiDs.Tables(0).ImportRow(chgKasen)
            Next chgKasen

            Dim lastKasen As Integer = 0
            Dim nowKasen As Integer = 0

            ' KasenKbn is set to 0 on the last row of each KazeiKbn run and to 2 on the final row.
            ' Other rows keep their value. Example: KazeiKbn 11, 11, 12 sets row 1 to 0 and row 2
            ' to 2.
            For rowIndex As Integer = 0 To jigyoMeisaiDs.Tables(0).Rows.Count - 1

                If rowIndex = jigyoMeisaiDs.Tables(0).Rows.Count - 1 Then
                    jigyoMeisaiDs.Tables(0).Rows(rowIndex).Item("KasenKbn") = 2
                Else

                    lastKasen = CInt(jigyoMeisaiDs.Tables(0).Rows(rowIndex).Item("KazeiKbn"))
                    nowKasen = CInt(jigyoMeisaiDs.Tables(0).Rows(rowIndex + 1).Item("KazeiKbn"))

                    If lastKasen <> nowKasen Then
                        jigyoMeisaiDs.Tables(0).Rows(rowIndex).Item("KasenKbn") = 0
                    End If

                End If

            Next
            ' Commits the KasenKbn edits so the rows leave this method unmodified in state.
            jigyoMeisaiDs.Tables(0).AcceptChanges()

            ' 合計計算
            CalculateGokei(headNum, gokei1Ds, gokei2Ds, isFukusuZeiritsu, m_JigyoShohizeiGokei)

        End If

        ' All datasets are returned even when empty. Callers should check OutputDataFlg rather
        ' than look for Nothing.
        resultData.OutputStyleDs = zaiOutputStyleDs
        resultData.JigyokubunbetsuOutputHeaderDs = jigyoHeaderDs
        resultData.JigyokubunbetsuOutputMeisaiDs = jigyoMeisaiDs
        resultData.JigyokubunbetsuOutputGokei1Ds = gokei1Ds
        resultData.JigyokubunbetsuOutputGokei2Ds = gokei2Ds

        ' 明細件数チェック
        If 1 <= jigyoMeisaiDs.Tables(0).Rows.Count Then
            ' Depends on the rows left after the provisional-tax removal, not on the count before
            ' it.
            resultData.OutputDataFlg = True
        End If

        ' Error results are returned only from the two earlier checks.
        Return resultData

    End Function

    ''' <summary>
    ''' 顧問先情報テーブルから顧問先情報を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKomonsakiInfoData(ByVal userContext As UserContextData) As CmmKomonsakiInfoData
        Dim dac As New CmmKomonsakiInfoDac
        Dim komonsakiInfoDs As CmmKomonsakiInfoData

        ' The two empty arguments skip optional parameters. The final argument is 0.
        komonsakiInfoDs = dac.SelectInfo( _
                userContext.JimushoID, _
                userContext.Komonsaki.NaibuID, _
                , , 0)

        Return komonsakiInfoDs
    End Function

    ''' <summary>
    ''' 税情報テーブルから金額を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiData(ByVal userContext As UserContextData) As ZaiBasicInfoData
        Dim dac As New ZaiBasicInfoDac
        Dim zaiBasicInfoDs As ZaiBasicInfoData

        ' Same query shape as the client lookup. CreateReportData treats Nothing or zero rows as
        ' an error.
        zaiBasicInfoDs = dac.SelectInfo( _
                userContext.JimushoID, _
                userContext.Komonsaki.NaibuID, _
                , , 0)

        Return zaiBasicInfoDs
    End Function

    ''' <summary>
    ''' 消費税額集計データセット作成関数(事業別)
    ''' </summary>
    ''' <returns>消費税額集計データセット</returns>
    ''' <remarks>
    ''' 新規追加：2019/11/06
    ''' </remarks>
    Private Function CreateShZeiJigyoGokeiDataSet() As DataSet
        ' A new instance is built on every call, so each JigyoGokeiDataCreate receives its own
        ' empty table.
        Dim ds As New DataSet
        Dim dt As New DataTable()
        dt.Columns.Add("KamokuCode", GetType(String))
        dt.Columns.Add("KamokuNaibuID", GetType(Integer))
        dt.Columns.Add("HyojiName", GetType(String))
        dt.Columns.Add("KazeiKbn", GetType(Integer))
        dt.Columns.Add("Zeiritsu", GetType(String))
        dt.Columns.Add("ZeiritsuKbn", GetType(String))
        dt.Columns.Add("KingakuA", GetType(Decimal))
        dt.Columns.Add("KingakuB", GetType(Decimal))
        dt.Columns.Add("KingakuC", GetType(Decimal))
        dt.Columns.Add("KingakuD", GetType(Decimal))
        ' For each suffix A–D there are columns for categories 11–16, then 10, then 37. The 20–26
        ' codes have no columns of their own.
        dt.Columns.Add("KazeiKbn11A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn12A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn13A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn14A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn15A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn16A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn10A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn37A", GetType(Decimal))
        dt.Columns.Add("KazeiKbn11B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn12B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn13B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn14B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn15B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn16B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn10B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn37B", GetType(Decimal))
        dt.Columns.Add("KazeiKbn11C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn12C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn13C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn14C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn15C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn16C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn10C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn37C", GetType(Decimal))
        dt.Columns.Add("KazeiKbn11D", GetType(Decimal))
        dt.Columns.Add("KazeiKbn12D", GetType(Decimal))
        dt.Columns.Add("KazeiKbn13D", GetType(Decimal))
        dt.Columns.Add("KazeiKbn14D", GetType(Decimal))
        dt.Columns.Add("KazeiKbn15D", GetType(Decimal))
        dt.Columns.Add("KazeiKbn16D", GetType(Decimal))
        dt.Columns.Add("KazeiKbn10D", GetType(Decimal))
        dt.Columns.Add("KazeiKbn37D", GetType(Decimal))
        ' The table has no name, so its name is the DataTable default.
        dt.Columns.Add("Kbn", GetType(Integer))
        ds.Tables.Add(dt)

        Return ds
    End Function

    ''' <summary>
    ''' 事業の種類別明細書(多業種用)（一覧表用）ヘッダデータセット作成関数
    ''' </summary>
    ''' <returns>事業の種類別明細書(多業種用)（一覧表用）ヘッダデータセット</returns>
    Private Function CreateJigyoHeaderDataSet() As DataSet
        ' One header row holds up to five category slots. This matches the five-column grouping
        ' used for the header numbers.
        Dim ds As New DataSet
        Dim dt As New DataTable()
        dt.Columns.Add("RenBan", GetType(Integer))
        dt.Columns.Add("FromShutsuryokuGGG", GetType(String))
        dt.Columns.Add("FromShutsuryokuYY", GetType(Integer))
        dt.Columns.Add("FromShutsuryokuMM", GetType(Integer))
        dt.Columns.Add("FromShutsuryokuDD", GetType(Integer))
        dt.Columns.Add("ToShutsuryokuGGG", GetType(String))
        dt.Columns.Add("ToShutsuryokuYY", GetType(Integer))
        dt.Columns.Add("ToShutsuryokuMM", GetType(Integer))
        dt.Columns.Add("ToShutsuryokuDD", GetType(Integer))
        ' Category codes are stored as strings here, while headNum holds them as integers.
        dt.Columns.Add("JigyoKubun1", GetType(String))
        dt.Columns.Add("JigyoMeisho1", GetType(String))
        dt.Columns.Add("JigyoKubun2", GetType(String))
        dt.Columns.Add("JigyoMeisho2", GetType(String))
        dt.Columns.Add("JigyoKubun3", GetType(String))
        dt.Columns.Add("JigyoMeisho3", GetType(String))
        dt.Columns.Add("JigyoKubun4", GetType(String))
        dt.Columns.Add("JigyoMeisho4", GetType(String))
        dt.Columns.Add("JigyoKubun5", GetType(String))
        dt.Columns.Add("JigyoMeisho5", GetType(String))
        ds.Tables.Add(dt)
        Return ds
    End Function

    ''' <summary>
    ''' 事業の種類別明細書(多業種用)　帳票データセット作成関数
    ''' </summary>
    ''' <returns>事業の種類別明細書(多業種用)　帳票データセット</returns>
    Private Function CreateJigyoMeisaiDataSet() As DataSet
        Dim ds As New DataSet
        ' The fixed name is what lets Merge place the per-rate details into the same table of
        ' outputMeisaiDs.
        Dim dt As New DataTable("C_ZaiShJigyokubunbetsuOutputMeisaiData")
        dt.Columns.Add("RenBan", GetType(Integer))
        dt.Columns.Add("KazeiKbn", GetType(Integer))
        dt.Columns.Add("KamokuCode", GetType(String))
        dt.Columns.Add("KamokuNaibuID", GetType(Integer))
        dt.Columns.Add("KamokuName", GetType(String))
        dt.Columns.Add("Zeiritsu", GetType(String))
        dt.Columns.Add("ZeiritsuKbn", GetType(String))
        dt.Columns.Add("ZeinukiKingaku1", GetType(Decimal))
        dt.Columns.Add("ZeikomiKingaku1", GetType(Decimal))
        dt.Columns.Add("ZeinukiKingaku2", GetType(Decimal))
        dt.Columns.Add("ZeikomiKingaku2", GetType(Decimal))
        dt.Columns.Add("ZeinukiKingaku3", GetType(Decimal))
        dt.Columns.Add("ZeikomiKingaku3", GetType(Decimal))
        dt.Columns.Add("ZeinukiKingaku4", GetType(Decimal))
        dt.Columns.Add("ZeikomiKingaku4", GetType(Decimal))
        dt.Columns.Add("ZeinukiKingaku5", GetType(Decimal))
        dt.Columns.Add("ZeikomiKingaku5", GetType(Decimal))
        ' Line marker set in CreateReportData: 0 ends a KazeiKbn run and 2 marks the last row.
        dt.Columns.Add("KasenKbn", GetType(Integer))
        ds.Tables.Add(dt)
        Return ds
    End Function


End Class
