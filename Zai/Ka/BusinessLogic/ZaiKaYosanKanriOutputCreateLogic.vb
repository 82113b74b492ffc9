' Builds the data for the budget management report from a caller's period class and range of month
' numbers. CreateReportData stores the input and calls GetData, which loads the output style,
' company headcounts, month info, report order view, and account balance and budget tables. It
' then calls MakeHeaderData and MakeMeisaiData, which fill the result object with two parallel
' lists holding one dataset per month. MakeMeisaiData reads the header list by index, so the
' header step must run first and both steps must count months the same way. Most tables are held
' in fields and read through properties that throw Pap05Exception while they are still unloaded.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

#Region " メンバ変数"

    'ロジック共通項目
    Protected m_UserContext As UserContextData
    ''' <summary>
    ''' Period class from the input. With 1, headcounts read the per-month TsukiN columns and the
    ''' cumulative figures are averages. With 0, every headcount reads the Tsuki13 column. Any other
    ''' value leaves those header fields unset.
    ''' </summary>
    Protected m_KiKbn As Integer
    ''' <summary>
    ''' Inclusive range of month numbers to output. For example, 4 to 6 gives three header datasets
    ''' and three detail datasets, for months 4, 5 and 6.
    ''' </summary>
    Protected m_TsukiSuFrom As Integer
    Protected m_TsukiSuTo As Integer

    Private m_OutputFlg As Boolean '出力データの存在フラグ
#End Region

#Region " 各データセット"

    Private m_OutputStyleData As ZaiOutputStyleData '出力様式データ
    Private m_ZenshaNinzuData As ZaiZenshaNinzuData '全社人数データ
    Private m_ChohyoOrderExData As VZaiChohyoOrderExData '帳表出力位置拡張ビュー
    Private m_GokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData '合計科目残高データ
    Private m_GokeiKamokuYosanData As CZaiGokeiKamokuYosanData
    Private m_KanjoKamokuZandakaData As CZaiKamokuZandakaData
    Private m_KanjoKamokuYosanData As CZaiKamokuYosanData
    ''' <summary>
    ''' Month info loaded for m_KiKbn. MakeHeaderData filters its DefaultView by Tsukisu to find
    ''' each month's KikanTo.
    ''' </summary>
    Protected m_TsukisuData As CZaiTsukisuData '月数情報

    'fw6 用
    Protected m_FromJigyoNendo As Date '開始事業年度
    ''' <summary>
    ''' Set by MakeHeaderData from the fiscal-year entry whose KiKbn equals m_KiKbn, and printed as
    ''' era dates in every header row.
    ''' </summary>
    Protected m_ToJigyoNendo As Date '終了事業年度

#End Region

#Region " 定数"

    ''' <summary>
    ''' Item keys passed to GetBunboKingaku. GetJunUriageDaka picks one of the two net sales keys
    ''' from the industry class.
    ''' </summary>
    Private Const IDJunUriage As String = "JunUriage"
    Private Const IDJunUriageKei As String = "JunUriageKei"
    Protected Const IDSeizoGenka As String = "TokiSeizoGenka"

#End Region

#Region "Property"

    Protected ReadOnly Property UserContext As UserContextData
        Get
            Return m_UserContext
        End Get
    End Property

    ''' <summary>出力様式 管理 Rowを返します </summary>
    Protected ReadOnly Property OutPutStyleRow() As ZaiOutputStyleData.M_ZaiOutputStyleRow
        Get
            ' Only the first row of the output style table is used. The property throws if GetData
            ' has not loaded the table or if the table has no rows.
            If m_OutputStyleData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.出力様式テーブルの取得エラー")
            End If

            If 0 < m_OutputStyleData.M_ZaiOutputStyle.Rows.Count Then
                Return m_OutputStyleData.M_ZaiOutputStyle.Item(0)
            Else
                Throw New Pap05Exception("予算管理表生成ロジック.出力様式テーブルの行が無いエラー")
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the whole style dataset, which CreateReportData hands unchanged to the result.
    ''' </summary>
    Protected ReadOnly Property OutPutStyleDs() As ZaiOutputStyleData
        Get
            If m_OutputStyleData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.出力様式テーブルの取得エラー")
            End If
            Return m_OutputStyleData
        End Get
    End Property

    ''' <summary>
    ''' Each table property in this region throws Pap05Exception when the dataset it checks is still
    ''' Nothing, as it is before GetData runs.
    ''' </summary>
    Private ReadOnly Property GokeiKamokuZandaka() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaDataTable
        Get
            If m_GokeiKamokuZandakaData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.合計科目残高テーブルの取得エラー")
            End If
            Return m_GokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka
        End Get
    End Property

    Protected ReadOnly Property GokeiKamokuYosan() As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanDataTable
        Get
            If m_GokeiKamokuZandakaData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.合計科目予算テーブルの取得エラー")
            End If
            Return m_GokeiKamokuYosanData.C_ZaiGokeiKamokuYosan
        End Get
    End Property

    Private ReadOnly Property KanjoKamokuZandaka() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaDataTable
        Get
            If m_GokeiKamokuZandakaData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.勘定科目残高テーブルの取得エラー")
            End If
            Return m_KanjoKamokuZandakaData.C_ZaiKamokuZandaka
        End Get
    End Property

    Private ReadOnly Property KanjoKamokuYosan() As CZaiKamokuYosanData.C_ZaiKamokuYosanDataTable
        Get
            If m_GokeiKamokuZandakaData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.勘定科目予算テーブルの取得エラー")
            End If
            Return m_KanjoKamokuYosanData.C_ZaiKamokuYosan
        End Get
    End Property

    Protected ReadOnly Property VZaiChohyoOrderEx() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExDataTable
        Get
            If m_ChohyoOrderExData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.帳表出力位置拡張ビューの取得エラー")
            End If
            Return m_ChohyoOrderExData.V_ZaiChohyoOrderEx
        End Get
    End Property

    Protected ReadOnly Property ZenshaNinzu() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuDataTable
        Get
            If m_ZenshaNinzuData Is Nothing Then
                Throw New Pap05Exception("予算管理表生成ロジック.全社人数テーブルの取得エラー")
            End If
            Return m_ZenshaNinzuData.M_ZaiZenshaNinzu
        End Get
    End Property

#End Region

#Region " メイン処理"

    ''' <summary>予算管理表の帳表生成処理</summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="inputData">入力データ</param>
    ''' <returns>帳票出力データセット</returns>
    Public Overridable Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiKaYosanKanriInputData) As ResultData


        '入力データの格納
        m_UserContext = userContext
        ' These fields must be set before GetData, because the month info, balance and budget
        ' lookups and both build steps read m_KiKbn and the month range.
        m_KiKbn = inputData.KiKbn
        m_TsukiSuFrom = inputData.TsukiSuFrom
        m_TsukiSuTo = inputData.TsukiSuTo

        'データソース取得
        GetData(userContext)

        '出力結果データ作成
        Dim resultData As New ZaiKaYosanKanriOutputResultData
        '出力データフラグのリセット
        resultData.OutputDataFlg = False

        '出力様式   (Fw)
        resultData.OutputStyleDs = OutPutStyleDs
        '頁番号
        resultData.ChohyoNumber = 1

        'ヘッダデータの作成
        MakeHeaderData(resultData)

        '明細データの作成
        MakeMeisaiData(resultData)

        ' OutputDataFlg stays False unless at least one month produced detail rows in
        ' MakeMeisaiData.
        Return resultData

    End Function

    ''' <summary>
    ''' The style data is loaded first because OutPutStyleRow reads it further down. If the style
    ''' table is empty, that property throws and the remaining tables are never loaded.
    ''' </summary>
    Protected Sub GetData(ByVal userContext As UserContextData)

        '出力様式    (Fw)
        Dim outputStyleDac As New ZaiOutputStyleDac()
        m_OutputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim yosanMeisaiOutput As Boolean
        Dim zandakaMeisaiOutput As Boolean

        '全社人数   (Fw)
        Dim zenshaNinzuDac As New ZaiZenshaNinzuDac()
        m_ZenshaNinzuData = zenshaNinzuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim view As New DataView
        view = m_ZenshaNinzuData.M_ZaiZenshaNinzu.DefaultView
        ' The filter stays on the table's shared DefaultView, so later readers of
        ' M_ZaiZenshaNinzu.DefaultView see only Kikbn 1 rows with SetteiKbn 1 or 2.
        view.RowFilter = "Kikbn = 1 And SetteiKbn In (1,2)"

        ''全体営業人数
        '取得する人数は、全体の営業人数 = 「設定区分」が１（営業人数）＋２（実際出力している（医療））

        '月数情報の取得
        Dim tsukisuCalc As New ZaiFwTsukisuCalcLogic
        ' The month info for the chosen period class is later read row by row, once per month
        ' number, to find each month's period end.
        m_TsukisuData = tsukisuCalc.GetTsukiInfo(userContext, m_KiKbn)

        '予算明細出力あり (Fw)
        yosanMeisaiOutput = OutPutStyleRow.YosanKanriHyoSonnekiOutput
        '総額計算出力あり (Fw)
        zandakaMeisaiOutput = OutPutStyleRow.YosanKanriHyoSeizoOutput

        'データアクセス
        m_ChohyoOrderExData = GetChohyoOrderExData(yosanMeisaiOutput, zandakaMeisaiOutput)

        '予算科目内訳で書き足し 残高は各科目、合計科目となってる

        Dim zandakaLogicFw2 As New ZaiFw2ZandakaLogic

        '科目残高(当月ではなく対象月数でだし直し)
        'Fw2
        '勘定科目残高(自計でだす)

        m_KanjoKamokuZandakaData = zandakaLogicFw2.GetKamokuZandakaInfo(userContext, m_KiKbn, Nothing, Nothing, 0)


        ' The account balances, total-account balances and both budget tables are all fetched for
        ' the same m_KiKbn.
        m_GokeiKamokuZandakaData = zandakaLogicFw2.GetGokeiKamokuZandakaInfo(userContext, m_KiKbn)


        Dim yosanLogic As New ZaiMsYosanLogic
        'FW2
        '勘定科目予算   合計科目予算
        m_KanjoKamokuYosanData = yosanLogic.GetKamokuYosanInfo(userContext, m_KiKbn)


        m_GokeiKamokuYosanData = yosanLogic.GetGokeiKamokuYosanInfo(userContext, m_KiKbn)

    End Sub

#Region " ヘッダデータの作成 "
    ''' <summary>
    ''' ヘッダーデータの作成
    ''' </summary>
    ''' <param name="resultData">出力結果データ</param>
    Protected Sub MakeHeaderData(ByVal resultData As ZaiKaYosanKanriOutputResultData)

        ' GetJigyoNendo replaces the declared array. The loop reads indexes 0 to 5, so the
        ' returned array needs at least six entries.
        Dim logic As New ZaiFwTsukisuCalcLogic
        '事業年度開始年月日、事業年度終了年月日の取得
        'fw6
        Dim jigyoNendos(5) As ZaiFw6JigyoNendoData
        jigyoNendos = logic.GetJigyoNendo(UserContext)
        For i As Integer = 0 To 5
            ' There is no Exit For, so the last matching entry wins. If nothing matches, both
            ' dates keep their earlier values, which on a first call are the Date default.
            If jigyoNendos(i).KiKbn = m_KiKbn Then
                m_FromJigyoNendo = jigyoNendos(i).FromJigyoNendo
                m_ToJigyoNendo = jigyoNendos(i).ToJigyoNendo
            End If
        Next


        '対象月数をループしてヘッダデータを作る
        Dim tsukisuView As New DataView
        tsukisuView = m_TsukisuData.C_ZaiTsukisu.DefaultView

        Dim utility As New DateUtil

        '日付分割
        Dim wareki As New JapaneseEra


        Dim sum As New Math

        ' Inclusive count, computed the same way in MakeMeisaiData so both lists line up. For
        ' example, From 4 and To 6 gives 6 - 4 + 1 = 3.
        Dim tsukiSu As Integer = m_TsukiSuTo - m_TsukiSuFrom + 1

        Dim rows As CZaiYosanKanriOutputHeaderData.C_ZaiYosanKanriOutputHeaderRow

        Dim dataSet As New CZaiYosanKanriOutputHeaderData
        Dim listDataSet As New List(Of CZaiYosanKanriOutputHeaderData)

        For i As Integer = 0 To tsukiSu - 1
            ' Each month gets its own dataset holding exactly one header row. MakeMeisaiData reads
            ' row 0 of dataset i.
            Dim yosanKanriOutputHeadeDataSet As New CZaiYosanKanriOutputHeaderData

            rows = yosanKanriOutputHeadeDataSet.C_ZaiYosanKanriOutputHeader.NewC_ZaiYosanKanriOutputHeaderRow


            With rows
                .Tsukisu = m_TsukiSuFrom + i

                ' The title comes from the first style row with spaces removed, and is the same
                ' for every month.
                .ShoTitle = m_OutputStyleData.M_ZaiOutputStyle(0).ShosaiSeizogenkaHyodai.RemoveSpace

                '事業年度開始：年月日印字処理
                wareki = utility.ToJapaneseEra(m_FromJigyoNendo)
                .FromJigyoNendoGGG = wareki.Era
                .FromJigyoNendoYY = wareki.Year
                .FromJigyoNendoMM = wareki.Month
                .FromJigyoNendoDD = wareki.Day

                '事業年度終了：年月日印字処理
                wareki = utility.ToJapaneseEra(m_ToJigyoNendo)
                .ToJigyoNendoGGG = wareki.Era
                .ToJigyoNendoYY = wareki.Year
                .ToJigyoNendoMM = wareki.Month
                .ToJigyoNendoDD = wareki.Day


                ' DataTable.DefaultView returns the same DataView instance each time. This filter
                ' therefore also applies to the DefaultView(0) read below, which becomes the
                ' month's own row, and its KikanTo gives the settlement date.
                tsukisuView.RowFilter = "Tsukisu = " & .Tsukisu.ToString

                '決算年月日

                wareki = utility.ToJapaneseEra(CDate(m_TsukisuData.C_ZaiTsukisu.DefaultView(0).Item("KikanTo")))


                ' Only the era, year and month of the settlement date are stored. No day field is
                ' set.
                .KessanDateGGG = wareki.Era
                .KessanDateYY = wareki.Year
                .KessanDateMM = wareki.Month


                '単位
                If OutPutStyleRow.YosanKanriHyoTanniKbn.Equals("0") Then
                    ' Unit class "0" prints yen. Any other value prints thousand yen.
                    .Tanni = "円"
                Else
                    .Tanni = "千円"
                End If


                Dim zenshaNinzuView As New DataView

                zenshaNinzuView = m_ZenshaNinzuData.M_ZaiZenshaNinzu.DefaultView

                ' ruikei is declared inside the loop without an initializer, so VB keeps its value
                ' from the previous month. The explicit reset to 0 below is what starts each
                ' month's sum afresh.
                Dim ruikei As Decimal
                '累計有効人数

                ruikei = 0
                Dim eigyoRows() As DataRow
                Dim shinryoRows() As DataRow
                ' Select reads the whole table regardless of the DefaultView filter. Only the
                ' first row of each setting class is used: class 1 for sales staff and class 2 for
                ' medical staff.
                eigyoRows = ZenshaNinzu.Select("SetteiKbn = 1")
                shinryoRows = ZenshaNinzu.Select("SetteiKbn = 2")

                If 0 < eigyoRows.Length Then
                    If m_KiKbn = 1 Then

                        If 0 < shinryoRows.Length Then

                            ' For period class 1, the current month's count is the sales value
                            ' plus the medical value from column Tsuki{month}. For example, 8 + 2
                            ' in Tsuki5 gives 10. Null cells count as zero through NDec.
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoRows(0).Item("Tsuki" & .Tsukisu.ToString)) + _
                                                 NullReplace.NDec(shinryoRows(0).Item("Tsuki" & .Tsukisu.ToString))
                        Else
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoRows(0).Item("Tsuki" & .Tsukisu.ToString))
                        End If

                    ElseIf m_KiKbn = 0 Then

                        If 0 < shinryoRows.Length Then
                            ' For period class 0, the current and cumulative figures both read
                            ' column Tsuki13 instead of a monthly column.
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoRows(0).Item("Tsuki13")) + _
                                                NullReplace.NDec(shinryoRows(0).Item("Tsuki13"))
                        Else
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoRows(0).Item("Tsuki13"))
                        End If

                    End If

                    If m_KiKbn = 1 Then
                        ' The loop sums columns Tsuki1 up to the current month number, not from
                        ' m_TsukiSuFrom, so the average always starts from month 1.
                        For j As Integer = 1 To .Tsukisu

                            If 0 < shinryoRows.Length Then
                                ruikei += NullReplace.NDec(eigyoRows(0).Item("Tsuki" & j.ToString)) + NullReplace.NDec(shinryoRows(0).Item("Tsuki" & j.ToString))
                            Else
                                ruikei += NullReplace.NDec(eigyoRows(0).Item("Tsuki" & j.ToString))
                            End If

                        Next
                        ' The sum is averaged over the month number and rounded down to two
                        ' decimal places by RoundDownAfterPoint. For example, 10 + 10 + 11 over
                        ' month 3 gives 10.333…, stored as 10.33.
                        ruikei = Math.RoundDownAfterPoint(ruikei / .Tsukisu, 2)

                        .RuikeiEigyoNinzu = ruikei

                    ElseIf m_KiKbn = 0 Then
                        If 0 < shinryoRows.Length Then
                            .RuikeiEigyoNinzu = NullReplace.NDec(eigyoRows(0).Item("Tsuki13")) + NullReplace.NDec(shinryoRows(0).Item("Tsuki13"))
                        Else
                            .RuikeiEigyoNinzu = NullReplace.NDec(eigyoRows(0).Item("Tsuki13"))
                        End If

                    End If
                End If
                '生産人数

                '分母


                If 0 < shinryoRows.Length Then
                    ' Production staff figures use only the medical (class 2) row, and are set
                    ' only when such a row exists.
                    If m_KiKbn = 1 Then
                        .TogetsuSeizoNinzu = NullReplace.NDec(shinryoRows(0).Item("Tsuki" & .Tsukisu.ToString))
                    ElseIf m_KiKbn = 0 Then
                        .TogetsuSeizoNinzu = NullReplace.NDec(shinryoRows(0).Item("Tsuki13"))
                    End If
                    ' The reset is needed because ruikei still holds the sales average at this
                    ' point.
                    ruikei = 0
                    If m_KiKbn = 1 Then
                        For k As Integer = 1 To .Tsukisu
                            ruikei += NullReplace.NDec(shinryoRows(0).Item("Tsuki" & k.ToString))

                        Next
                        ruikei = Math.RoundDownAfterPoint(ruikei / .Tsukisu, 2)

                        .RuikeiSeizoNinzu = ruikei
                    ElseIf m_KiKbn = 0 Then
                        .RuikeiSeizoNinzu = NullReplace.NDec(shinryoRows(0).Item("Tsuki13"))

                    End If
                End If
            End With

            yosanKanriOutputHeadeDataSet.C_ZaiYosanKanriOutputHeader.AddC_ZaiYosanKanriOutputHeaderRow(rows)

            listDataSet.Add(yosanKanriOutputHeadeDataSet)

        Next

        ' Replaces the header list on the result. Its order follows the month numbers from
        ' m_TsukiSuFrom upward.
        resultData.YosanKanriOutputHeaderDs = listDataSet

    End Sub
#End Region

#Region " 明細データの作成 "
    ''' <summary>
    ''' 明細データの作成
    ''' </summary>
    ''' <param name="resultData">出力結果データ</param>
    Protected Sub MakeMeisaiData(ByVal resultData As ZaiKaYosanKanriOutputResultData)

        'ヘッダデータの件数分ループ(月数分ループ)し,各月数ごとにデータを作る


        '明細の作り
        'データセットは全件

        Dim i As Integer

        Dim palam As Integer

        Dim myDataSet As New CZaiYosanKanriOutputMeisaiData
        ' Same count as in MakeHeaderData, so index i here matches header dataset i.
        Dim tsukiSu As Integer = m_TsukiSuTo - m_TsukiSuFrom + 1

        Dim listDataSet As New List(Of CZaiYosanKanriOutputMeisaiData)
        For i = 0 To tsukiSu - 1

            '対象月数
            palam = m_TsukiSuFrom + i


            Dim myDataSet2 As CZaiYosanKanriOutputMeisaiData

            Dim YosanKanriOutputHeaderDataRow As CZaiYosanKanriOutputHeaderData.C_ZaiYosanKanriOutputHeaderRow
            ' Depends on MakeHeaderData having already filled YosanKanriOutputHeaderDs. A shorter
            ' list would fail on this index.
            YosanKanriOutputHeaderDataRow = resultData.YosanKanriOutputHeaderDs(i).C_ZaiYosanKanriOutputHeader(0)

            '対象月数分のヘッダー行ごとに明細データを作成する

            'データ作成処理(1行分) 1月分
            myDataSet2 = CreateYosanKanriMeisaiData(palam, YosanKanriOutputHeaderDataRow)

            '１つでもデータがあればレコードを作る
            If myDataSet2.C_ZaiYosanKanriOutputMeisai.Count <> 0 Then
                '出力データフラグを有効に
                resultData.OutputDataFlg = True
                'myDataSet2（１ヶ月分）を見に行き、科目内訳行の合計科目行と一致する科目が無ければ、
                'その合計科目行の科目区分と同じものを科目内訳行にセットしておく
                KasenKbnSettei(myDataSet2)
            End If

            ' Months with no detail rows are still added, which keeps positions in this list
            ' aligned with the header list.
            listDataSet.Add(myDataSet2)

        Next

        resultData.YosanKanriOutputMeisaiData = listDataSet

    End Sub

    ''' <summary>添字行に出力可能な値があるかの判断処理</summary>
    ''' <param name="meisaiDataRow">明細部データ行</param>
    ''' <returns>True：出力可能値有り False：値無し</returns>
    Private Function MeisaiRowOutputHandan( _
                    ByVal meisaiDataRow As CZaiYosanKanriOutputMeisaiData.C_ZaiYosanKanriOutputMeisaiRow) As Boolean

        Dim meisaiRow As CZaiYosanKanriOutputMeisaiData.C_ZaiYosanKanriOutputMeisaiRow _
            = meisaiDataRow

        ' Returns True as soon as any one of the nine amount fields is non-zero. A row is False
        ' only when all nine are zero.
        With meisaiDataRow
            '前月累計
            If Not .ZengetsuRuikei = 0 Then Return True
            '当月発生
            If Not meisaiRow.TogetsuHassei = 0 Then Return True
            '当月累計
            If Not .TogetsuRuikei = 0 Then Return True
            '日工数平均・発生額
            If Not .HeikinHasseiGaku = 0 Then Return True
            '日工数平均・当月
            If Not .HitoriHeikinTogetsu = 0 Then Return True
            '日工数平均・累計
            If Not .HitoriHeikinRuikei = 0 Then Return True
            '予算・当月予算
            If Not meisaiRow.TogetsuYosan = 0 Then Return True
            '予算・累計予算
            If Not .RuikeiYosan = 0 Then Return True
            '予算・当月年間予算
            If Not .NenkanYosan = 0 Then Return True

            Return False

        End With

    End Function

    ''' <summary>
    ''' Makes one forward pass in which each row, except the last, takes the next row's KasenKbn
    ''' when that value is larger. Row i+1 is still unchanged when compared, so row i ends up with
    ''' the larger of its own value and the next row's value. For example, 0, 1, 2 becomes 1, 2, 2,
    ''' and 2, 0, 1 becomes 2, 1, 1.
    ''' </summary>
    Private Sub KasenKbnSettei(ByVal meisaiDataSet As CZaiYosanKanriOutputMeisaiData)

        '科目内訳区分に合計科目区分 で合計科目内訳科目は上書きというロジック

        Dim count As Integer
        ' For a single row, count is -1, so the loop does not run and the row is left as is. The
        ' upper bound stops at the second-to-last row, so the loop never reads past the end.
        count = meisaiDataSet.C_ZaiYosanKanriOutputMeisai.Count - 2

        'ここはループを最後から１個前まで取る
        '　ループで最後の行で次の行がない事になり、IndexOutOfなるため

        Dim i As Integer
        For i = 0 To count

            If meisaiDataSet.C_ZaiYosanKanriOutputMeisai.Item(i).KasenKbn < meisaiDataSet.C_ZaiYosanKanriOutputMeisai.Item(i + 1).KasenKbn Then

                '合計科目 含めて全部上書き　次の行の科目区分をこの行に
                meisaiDataSet.C_ZaiYosanKanriOutputMeisai.Item(i).KasenKbn = meisaiDataSet.C_ZaiYosanKanriOutputMeisai.Item(i + 1).KasenKbn

            End If

        Next

    End Sub

#End Region

    ''' <summary>
    ''' Reads the first basic info row. Industry class "2" selects the net sales total key, and any
    ''' other class selects the plain net sales key. Both amounts come from GetBunboKingaku for the
    ''' given month number.
    ''' </summary>
    Protected Function GetJunUriageDaka(ByVal tsukisu As Integer) As Decimal

        '純売上高 or 純売上計取得
        Dim selectDac As New ZaiFwBasicInfoLogic
        Dim ret As ZaiBasicInfoData = selectDac.GetBasicInfoData(UserContext)

        '医療業か
        If ret.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            'Fw
            Return GetBunboKingaku(IDJunUriageKei, tsukisu)
        Else
            'Fw
            Return GetBunboKingaku(IDJunUriage, tsukisu)
        End If
    End Function

    ''' <summary>製造原価を取得する。</summary>
    Protected Function GetSeizoGenka(ByVal tsukisu As Integer) As Decimal

        '製造原価
        Dim kigyoGenka As Decimal = GetBunboKingaku(IDSeizoGenka, tsukisu)

        Return kigyoGenka

    End Function

#End Region

End Class
