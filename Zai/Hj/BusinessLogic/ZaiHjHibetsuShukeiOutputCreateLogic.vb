' Builds the data for a daily account summary report. For one chosen month, or the closing period,
' it lays out one column per account or sub-account, each with a carry-over row, one row per day
' and a total row. It fills the daily rows from journal vouchers and returns these rows together
' with a header row and a table of date labels. CreateReportData drives the work and must call the
' private steps in a fixed order, because they share state through the member fields: the selected
' month index, the filtered balance table and the daily balance table that each later step reads
' and extends. Column numbers (RetsuNumber) tie the rows of one column together. They are lowered
' when an unused sub-account column is dropped, and for output types 0, 1 and 2 they are padded
' with blank columns so the grand-total column lands on a multiple of the page width (12, 6 or 4).
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Hj.Data
Imports Jalnorex.Ixvorio.Zai.Hj.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports System.Text

Public Class ZaiHjHibetsuShukeiOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' These values serve two roles. They are the GyoKbn codes for rows built in HibetsuNewRow,
    ''' EmptyLineMake and MakeTotalRow: 0 is the carry-over row, 1 a daily row and 2 the total row,
    ''' matching the 繰越 and 合計 labels in NaibuTableHiduke. They are also compared with
    ''' OutputKamokuKbn, where 0 means accounts and 1 means sub-accounts.
    ''' </summary>
    Const ShiteihouhouSubete As Integer = 0
    Const ShiteihouhouHani As Integer = 1
    Const ShiteihouhouKamoku As Integer = 2

    ' 入力データ保存用
    Private m_HibetsuShukeiInputData As ZaiHjHibetsuShukeiInputData

    ' 月数データ
    Private m_TsukisuData As CZaiTsukisuData
    ''' <summary>
    ''' Index into m_TsukisuData.C_ZaiTsukisu of the selected month. The search loop in
    ''' CreateReportData leaves it set, and NaibuTableHiduke, HibetsuZandaka, EmptyLine and
    ''' MakeTotal read that row's KikanFrom and KikanTo, so none of them may run before the search.
    ''' </summary>
    Private m_TukisuCount As Integer = 0

    ' 科目残高データ
    Private m_ZandakaData As CZaiKamokuZandakaData

    ' 仕訳伝票データ
    Private m_ShiwakeDenpyouDs As DataSet
    ' 課税区分名称及び課税区分内部ID
    Private m_KazeiKbnData As ZaiKazeiKbnData

    '顧問先情報データ
    Private m_KomonsakiData As CmmKomonsakiInfoData
    ' 基本情報データ
    Private m_BasicInfoData As ZaiBasicInfoData
    ' 税率データ
    Private m_ZeiritsuData As ZaiZeiritsuData

    ' 日別残高データ
    Private m_HibetsuZandakaData As New CZaiHibetsuZandakaData
    ' 日付データ
    Private m_HidukeData As New CZaiHidukeData
    ' 日別集計固定データ
    Private m_HibetsuKoteiData As New CZaiHibetsuShukeiKoteiData

    ''' <summary>
    ''' 日別勘定集計表反映処理
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="hibetsuShukeiInputData">日別集計表設定値格納データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal hibetsuShukeiInputData As ZaiHjHibetsuShukeiInputData) As ZaiHjHibetsuShukeiOutputResultData

        ' 主キーの設定
        Dim key(6) As DataColumn
        ' The key makes each combination of date, account, sub-account, column and row kind
        ' unique, so adding a duplicate row throws. Because Nen, Tsuki and Hi lead the key, Select
        ' on this table returns matching rows in date order, and the running balance in
        ' setHasseiAndZandaka depends on that order.
        key(0) = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Columns.Item("Nen")
        key(1) = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Columns.Item("Tsuki")
        key(2) = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Columns.Item("Hi")
        key(3) = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Columns.Item("KamokuNaibuID")
        key(4) = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Columns.Item("HojoNaibuID")
        key(5) = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Columns.Item("RetsuNumber")
        key(6) = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Columns.Item("GyoKbn")
        m_HibetsuZandakaData.C_ZaiHibetsuZandaka.PrimaryKey = key

        ' Every private step reads its settings from this field, so it has to be stored before any
        ' of them runs.
        m_HibetsuShukeiInputData = hibetsuShukeiInputData

        ' 検索条件文の作成に必要な項目についての情報の取得
        '帳票スタイル情報の取得
        Dim outputStyleData As New ZaiOutputStyleData
        Dim OutputStyleDac As New ZaiOutputStyleDac
        ' The style row plays no part in any calculation here; it is handed back in
        ' returnData.OutputStyleDs.
        outputStyleData = CType(OutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)

        Dim KazeiKbnDac As New ZaiKazeiKbnDac
        m_KazeiKbnData = CType(KazeiKbnDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKazeiKbnData)

        Dim KomonsakiInfoDac As New CmmKomonsakiInfoDac
        m_KomonsakiData = CType(KomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiInfoData)

        Dim BasicInfoDac As New ZaiBasicInfoDac
        m_BasicInfoData = CType(BasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Dim ZeiritsuDac As New ZaiZeiritsuDac
        m_ZeiritsuData = CType(ZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiZeiritsuData)

        Dim ZandakaLogic As New ZaiFw2ZandakaLogic
        Dim shiwakeHyoDataProvider As ZaiHjHibetsuShukeiOutputDac

        Dim shukeikbn As Integer = 0
        Dim tsukikbn As Integer = 0

        Dim TsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' GetTsukiInfo returns the month rows of the fiscal period chosen by KiKbn; each row
        ' carries a month number, the YukoKbn flag and the date range KikanFrom to KikanTo.
        m_TsukisuData = TsukisuLogic.GetTsukiInfo(userContext, hibetsuShukeiInputData.KiKbn)

        Dim kankifound As Boolean = False
        ' The loop variable is the m_TukisuCount field itself, so Exit For leaves it on the first
        ' row whose month number and KiKbn match the input and whose YukoKbn is true. If no row
        ' matches, the exception below stops the report before any table is built.
        For m_TukisuCount = 0 To m_TsukisuData.C_ZaiTsukisu.Count - 1
            If m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).Tsukisu = hibetsuShukeiInputData.Tsukisu _
            And m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KiKbn = hibetsuShukeiInputData.KiKbn _
            And m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).YukoKbn Then
                kankifound = True
                Exit For
            End If
        Next
        If kankifound = False Then
            Throw New Jalnorex.Ixvorio.Framework.Library.Pap05ArgumentException("出力月に該当するデータを抽出する部分にエラーデータがあります。")
        End If

        ' 取得開始日時
        Dim kikanFrom As Date
        ' 取得終了日時
        Dim kikanTo As Date

        '検索条件文の作成
        Dim sqlWhere As String = String.Empty
        ' Both bounds come from the selected month row and are inclusive, as the >= and <= in the
        ' query show.
        kikanFrom = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom
        kikanTo = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanTo
        ' The query carries only parameter names for the office, client and date range, whose
        ' values go to shiwakeDenpyoCreate separately. The KessanKbn condition appended below is
        ' fixed text chosen from the input.
        sqlWhere = "SELECT * FROM V_ZaiShiwakeDenpyoOutput" & _
         " WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND DeleteKbn = 0 AND" & _
         " DenpyoDate >= @kikanFrom AND DenpyoDate <= @kikanTo "

        ' 決算仕訳含むか (0:両方含む  1:決算を含まない 2:決算のみ)
        If m_HibetsuShukeiInputData.Tsukisu = 13 Then
            ' Month number 13 reads only vouchers with KessanKbn = 2, whatever KessanShiwakeKbn
            ' holds.
            sqlWhere += "AND KessanKbn = 2"
        Else
            ' For other months, KessanShiwakeKbn 0 reads KessanKbn 0 and 1 and 1 reads only 0. Any
            ' other value appends nothing, so no KessanKbn condition limits the query.
            If m_HibetsuShukeiInputData.KessanShiwakeKbn = 0 Then
                sqlWhere += "AND (KessanKbn = 0 OR KessanKbn = 1)"
            ElseIf m_HibetsuShukeiInputData.KessanShiwakeKbn = 1 Then
                sqlWhere += "AND KessanKbn = 0 "
            End If
        End If

        'データプロバイダのインスタンスを生成する
        shiwakeHyoDataProvider = New ZaiHjHibetsuShukeiOutputDac

        'データセットを取得する
        m_ShiwakeDenpyouDs = shiwakeHyoDataProvider.shiwakeDenpyoCreate(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlWhere, kikanFrom, kikanTo)

        Dim shitei As String = ""
        ' Account mode: the balance table holds account rows, and the exclusion, range and
        ' single-code filters compare against KamokuCodeChar.
        If m_HibetsuShukeiInputData.OutputKamokuKbn = 0 Then
            shitei = "KamokuCodeChar"

            ' データの取得
            m_ZandakaData = ZandakaLogic.GetKamokuZandakaInfo(userContext, m_HibetsuShukeiInputData.KiKbn, Nothing, Nothing, 0)

            ' 指定により処理を分ける
            Select Case m_HibetsuShukeiInputData.OutputKamokuHani
                Case 0
                    ' 全て
                    ' 指定のコードを消去する
                    ChusyutuSubete(shitei)
                ' Range mode first deletes accounts outside KamokuCodeFrom to KamokuCodeTo.
                ' ChusyutuSubete then also deletes any listed codes that fall inside the range.
                Case 1
                    '範囲指定
                    ' 指定の範囲外を消去した後指定のコードを消去する
                    ChusyutuHani(shitei)
                    ChusyutuSubete(shitei)
                ' Single mode keeps only the codes listed in ShiteiKamokuCodeDs and deletes every
                ' other balance row.
                Case 2
                    '単一科目
                    ' 科目コード以外を取り除く
                    ChusyutuKamoku(shitei)
            End Select

        ElseIf m_HibetsuShukeiInputData.OutputKamokuKbn = 1 Then
            ' Sub-account mode: ChusyutuHojo first cuts the balance table down to the account in
            ' KanjoKamokuCode, and the later filters compare against HojoCode.
            shitei = "HojoCode"

            ' データの取得
            m_ZandakaData = ZandakaLogic.GetHojoZandakaInfo(userContext, m_HibetsuShukeiInputData.KiKbn, Nothing, Nothing, 0)

            ' 補助科目の抽出
            ChusyutuHojo(m_HibetsuShukeiInputData.KanjoKamokuCode.ToString)

            ' If ChusyutuHojo left no rows, the range and code filters are skipped, and this count
            ' check keeps the index-0 read below from failing.
            If m_ZandakaData.C_ZaiKamokuZandaka.Rows.Count > 0 Then
                ' Only row 0 is compared. ChusyutuHojo has already removed the rows whose
                ' KamokuCode differs from the requested code, so this row stands for the rest.
                If m_ZandakaData.C_ZaiKamokuZandaka(0).KamokuCode = m_HibetsuShukeiInputData.KanjoKamokuCode Then
                    ' 指定により処理を分ける
                    Select Case m_HibetsuShukeiInputData.OutputKamokuHani
                        Case 0
                            ' 全て
                            ' 指定のコードを消去する
                            ChusyutuSubete(shitei)
                        Case 1
                            '範囲指定
                            ' 指定の範囲外を消去した後指定のコードを消去する
                            ChusyutuHani(shitei)
                            ChusyutuSubete(shitei)
                        Case 2
                            '単一科目
                            ' 科目コード以外を取り除く
                            ChusyutuKamoku(shitei)
                    End Select
                End If
            End If
        End If

        ' From here on the steps must keep their order. The header and date tables only read
        ' state. HibetsuZandaka then creates a column per remaining balance row, and
        ' ZeigakuShiwake adds voucher amounts into its daily rows. setHasseiAndZandaka turns those
        ' amounts into net amounts and running balances and may drop a column. EmptyLine pads from
        ' the last column number left, and MakeTotal appends the grand-total column over all of
        ' them.
        Dim ds As ZaiFw6JigyoNendoData() = TsukisuLogic.GetJigyoNendo(userContext)

        Dim jigyoNendoCount = 0
        ' There is no early exit, so when several fiscal years share the requested KiKbn the last
        ' one wins; when none does, index 0 is used.
        For i As Integer = 0 To ds.Length - 1
            If ds(i).KiKbn = hibetsuShukeiInputData.KiKbn Then
                jigyoNendoCount = i
            End If
        Next
        '内部テーブル　日別固定データ出力
        NaibuTableHibetuKotei(userContext, jigyoNendoCount, ds)

        '内部テーブル　日付データ出力
        NaibuTableHiduke()

        '内部テーブル　日別残高データ出力
        HibetsuZandaka()

        '税額仕訳データ作成
        ZeigakuShiwake(userContext)

        '発生データがあるなら残高を計算する
        setHasseiAndZandaka()
        '空行データの作成
        EmptyLine()
        '合計計算
        MakeTotal()

        '金額単位が千円なら、金額を千で割る
        If m_HibetsuShukeiInputData.KingakuTanni = 1 Then
            ' Each amount of every row, total rows included, is divided by 1000 and passed to
            ' RoundDownAfterPoint with 0 places. This happens after all totals exist, so a total
            ' row is scaled on its own and need not equal the sum of its scaled daily rows.
            For i As Integer = 0 To m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Count - 1
                m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).KarikataHasseiGaku = _
                    RoundDownAfterPoint(m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).KarikataHasseiGaku / 1000, 0)
                m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).KashikataHasseiGaku = _
                    RoundDownAfterPoint(m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).KashikataHasseiGaku / 1000, 0)
                m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).HasseiGaku = _
                    RoundDownAfterPoint(m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).HasseiGaku / 1000, 0)
                m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).Zandaka = _
                RoundDownAfterPoint(m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).Zandaka / 1000, 0)
            Next
        End If

        ' For output type 0, the carry-over and total rows show their balance in the HasseiGaku
        ' column; daily rows keep their net amount.
        If m_HibetsuShukeiInputData.OutputType = 0 Then
            For i As Integer = 0 To m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Count - 1
                Select Case m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).GyoKbn
                    Case 0, 2
                        m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).HasseiGaku = _
                            m_HibetsuZandakaData.C_ZaiHibetsuZandaka(i).Zandaka
                End Select
            Next
        End If

        '====== データセット へのデータ詰め込み　START ========
        Dim returnData As New ZaiHjHibetsuShukeiOutputResultData
        returnData.HidukeDs = m_HidukeData
        returnData.HibetsuShukeiKoteiDs = m_HibetsuKoteiData
        returnData.HibetsuZandakaDs = m_HibetsuZandakaData

        '帳票スタイル情報出力
        returnData.OutputStyleDs = outputStyleData

        ' 出力区分
        returnData.OutputType = m_HibetsuShukeiInputData.OutputType

        ' 科目名称を表示するか
        returnData.OutputKamokuKbn = m_HibetsuShukeiInputData.OutputKamokuKbn
        '==== データセット へのデータ詰め込み ===== END ======

        'データの有無
        If returnData.HibetsuZandakaDs.C_ZaiHibetsuZandaka.Count = 0 Then
            ' The flag is false only when no column is left, either because no balance row
            ' survived the filters or because setHasseiAndZandaka removed the only one. With an
            ' empty table, EmptyLine starts from -1, reaches a multiple in one step and leaves j
            ' at 1, so it adds no column, and MakeTotal adds nothing.
            returnData.OutputDataFlg = False
        Else
            returnData.OutputDataFlg = True
        End If

        Return returnData
    End Function

    ''' <summary>
    ''' 固定表
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="jigyoNendoRow">事業年度Row数</param>
    ''' <param name="jigyoNendoData">事業年度情報</param>
    ''' <remarks></remarks>
    Private Sub NaibuTableHibetuKotei(ByVal userContext As UserContextData, ByVal jigyoNendoRow As Integer, ByVal jigyoNendoData() As ZaiFw6JigyoNendoData)

        Dim dateConverter As DateUtil
        Dim filter As String

        Dim hibetsuKoteiRow As CZaiHibetsuShukeiKoteiData.C_ZaiHibetsuShukeiKoteiRow
        ' A single header row is built. Each fiscal-year date is converted by DateUtil into era,
        ' year, month and day fields.
        hibetsuKoteiRow = m_HibetsuKoteiData.C_ZaiHibetsuShukeiKotei.NewC_ZaiHibetsuShukeiKoteiRow()
        ' 顧問先
        hibetsuKoteiRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        hibetsuKoteiRow.KomonsakiName = userContext.Komonsaki.Name

        ' タイトル
        If m_HibetsuShukeiInputData.OutputKamokuKbn = ShiteihouhouSubete Then
            ' The title depends on OutputKamokuKbn, compared here with the 0 and 1 constants; any
            ' other value leaves Title unset.
            hibetsuKoteiRow.Title = "日別勘定科目集計表"
        ElseIf m_HibetsuShukeiInputData.OutputKamokuKbn = ShiteihouhouHani Then
            hibetsuKoteiRow.Title = "日別補助科目集計表"
        End If

        '対象事業年度
        dateConverter = New DateUtil
        Dim japaneseEraFw6 As JapaneseEra
        '対象事業年度(To)
        japaneseEraFw6 = dateConverter.ToJapaneseEra(jigyoNendoData(jigyoNendoRow).ToJigyoNendo)
        ' jigyoNendoRow is the index chosen in CreateReportData, so the period shown is the last
        ' fiscal year whose KiKbn matched, or the first one if none did.
        hibetsuKoteiRow.ToJigyoNendoGengo = japaneseEraFw6.Era
        hibetsuKoteiRow.ToJigyoNendoYear = japaneseEraFw6.Year
        hibetsuKoteiRow.ToJigyoNendoMonth = japaneseEraFw6.Month
        hibetsuKoteiRow.ToJigyoNendoDay = japaneseEraFw6.Day

        '対象事業年度(From)
        japaneseEraFw6 = dateConverter.ToJapaneseEra(jigyoNendoData(jigyoNendoRow).FromJigyoNendo)
        hibetsuKoteiRow.FromJigyoNendoGengo = japaneseEraFw6.Era
        hibetsuKoteiRow.FromJigyoNendoYear = japaneseEraFw6.Year
        hibetsuKoteiRow.FromJigyoNendoMonth = japaneseEraFw6.Month
        hibetsuKoteiRow.FromJigyoNendoDay = japaneseEraFw6.Day

        ' 出力年月
        filter = "Tsukisu = " & m_HibetsuShukeiInputData.Tsukisu.ToString
        ' This Select does not test YukoKbn, so it can return more rows than the search in
        ' CreateReportData did; the last row returned is used. At least one row comes back,
        ' because that search already found a row with the same month number and KiKbn.
        filter = filter & " AND KiKbn = " & m_HibetsuShukeiInputData.KiKbn
        Dim rows() As CZaiTsukisuData.C_ZaiTsukisuRow = _
        CType(m_TsukisuData.C_ZaiTsukisu.Select(filter), CZaiTsukisuData.C_ZaiTsukisuRow())
        Dim CountRow As Integer = rows.Length - 1
        japaneseEraFw6 = dateConverter.ToJapaneseEra(rows(CountRow).KikanTo)
        hibetsuKoteiRow.OutputGengo = japaneseEraFw6.Era
        hibetsuKoteiRow.OutputNen = japaneseEraFw6.Year
        hibetsuKoteiRow.OutputTsuki = japaneseEraFw6.Month

        Dim kessanTsukisu As Integer = 13

        ' Month 13 leaves the output month number null instead of printing 13. The month-number
        ' text below follows the same rule, using the selected row.
        If m_HibetsuShukeiInputData.Tsukisu <> kessanTsukisu Then
            '月出力
            hibetsuKoteiRow.OutputTsukisu = rows(CountRow).Tsukisu
        Else
            hibetsuKoteiRow.NOutputTsukisu = System.DBNull.Value
        End If

        ' ●月数
        '月数　NULLを許容 | 決算の時は対象月数を表示しない
        If rows(CountRow).Tsukisu <> kessanTsukisu Then
            hibetsuKoteiRow.Tsukisu = rows(CountRow).Tsukisu.ToString() '月数
        Else
            hibetsuKoteiRow.NTsukisu = System.DBNull.Value '月数を表示しない
        End If

        ' KingakuTanni 0 labels amounts in yen and 1 in thousands of yen, matching the division in
        ' CreateReportData; any other value leaves Tanni unset.
        If m_HibetsuShukeiInputData.KingakuTanni = 0 Then
            '金額単位を文字列で取得
            hibetsuKoteiRow.Tanni = "円"
        ElseIf m_HibetsuShukeiInputData.KingakuTanni = 1 Then
            '金額単位を文字列で取得
            hibetsuKoteiRow.Tanni = "千円"
        End If

        m_HibetsuKoteiData.C_ZaiHibetsuShukeiKotei.AddC_ZaiHibetsuShukeiKoteiRow(hibetsuKoteiRow)

    End Sub

    ''' <summary>
    ''' Builds the row labels: one carry-over row, one row per day of the selected period and one
    ''' total row, numbered by Renban from 1. For a period from the 1st to the 30th, Days is 29, so
    ''' i is 0 for the carry-over row, 1 to 30 for the days (offsets 0 to 29) and 31 for the total,
    ''' giving Renban 1 to 32.
    ''' </summary>
    Private Sub NaibuTableHiduke()
        ' 取得開始日時
        Dim kikanFrom As Date
        ' 取得終了日時
        Dim kikanTo As Date
        kikanFrom = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom
        kikanTo = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanTo

        Dim i As Integer = 0
        Dim CountFromTo As TimeSpan = kikanTo.Subtract(kikanFrom)
        ' The upper bound Days + 2 leaves room for the carry-over row before the days and the
        ' total row after them.
        For i = 0 To CountFromTo.Days + 2
            'FromからToの日数ー＞カウント
            Dim hidukeRow As CZaiHidukeData.C_ZaiHidukeRow
            hidukeRow = m_HidukeData.C_ZaiHiduke.NewC_ZaiHidukeRow()

            'カウントに１を加える ＝ 連番
            hidukeRow.Renban = i + 1

            CountFromTo = kikanTo.Subtract(kikanFrom)
            ' The total row is added and the loop left here, so the shared Add call at the bottom
            ' of the loop never adds it a second time.
            If i = CountFromTo.Days + 2 Then
                '連番の数＝FromからToの日数＋２なら合計
                hidukeRow.GyoName = "合　計"
                hidukeRow.GyoKbn = 2
                m_HidukeData.C_ZaiHiduke.AddC_ZaiHidukeRow(hidukeRow)
                Exit For '合計は１つしかないからExit
            ElseIf hidukeRow.Renban > 1 Then
                '連番が１より大きければ開始日+Renban日し、開始日＋Renban日の曜日を取得
                hidukeRow.Hi = kikanFrom.AddDays(i - 1).Day '開始日からRenban日した時の日付
                '開始日+Renban日の曜日を取得
                hidukeRow.Yobi = WeekdayName(Weekday(kikanFrom.AddDays(i - 1), FirstDayOfWeek.Sunday), False, FirstDayOfWeek.System).Substring(0, 1)
                ' Daily rows use GyoKbn 1. Renban i + 1 maps to KikanFrom plus i - 1 days, and
                ' Yobi keeps only the first character of the weekday name.
                hidukeRow.GyoKbn = 1
            Else
                '連番が１ならば繰越
                hidukeRow.GyoName = "繰　越"
                hidukeRow.GyoKbn = 0
            End If
            m_HidukeData.C_ZaiHiduke.AddC_ZaiHidukeRow(hidukeRow)
        Next
    End Sub

    ''' <summary>
    ''' Creates one column per remaining balance row, in code order. Each column has a carry-over
    ''' row holding the month's opening balance, one daily row per date of the period and a total
    ''' row, all sharing the column number. The daily debit and credit amounts are filled later by
    ''' ZeigakuShiwake, and the net amounts and balances by setHasseiAndZandaka.
    ''' </summary>
    Private Sub HibetsuZandaka()

        '連番は０からカウント
        Dim retsuban As Integer = 0

        ' 主テーブルの勘定科目又は補助科目コード順に並び替え
        ' 並び替え用一時変数
        Dim dv As DataView

        ' Sorting the default view only orders the loop below, so column numbers follow code
        ' order.
        dv = m_ZandakaData.C_ZaiKamokuZandaka.DefaultView

        '勘定科目又は補助科目コード順に並び替え
        dv.Sort = "KamokuCodeChar"

        ' In sub-account mode, rows are ordered by account code and then by sub-account code.
        If m_HibetsuShukeiInputData.OutputKamokuKbn = ShiteihouhouHani Then
            dv.Sort = dv.Sort & ", HojoCode"
        End If

        ' retsuban is 1 for the first balance row and rises by one per row, so column numbers are
        ' contiguous until setHasseiAndZandaka lowers them.
        For i As Integer = 0 To dv.Count - 1
            '表示データがある場合　連番のカウントアップ
            retsuban = retsuban + 1
            ' 主テーブル
            Dim rowData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            rowData = CType(dv(i).Row, CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)

            '主テーブルのデータを副テーブルに移行
            Dim hibetsuZandakaRow As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow
            hibetsuZandakaRow = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.NewC_ZaiHibetsuZandakaRow
            hibetsuZandakaRow.RetsuNumber = retsuban
            hibetsuZandakaRow.Nen = 0
            hibetsuZandakaRow.Tsuki = 0
            hibetsuZandakaRow.Hi = 0
            ' 科目
            hibetsuZandakaRow = HibetsuNewRow(ShiteihouhouSubete, rowData, hibetsuZandakaRow)
            ' Zandaka is set after the row has been added; the assignment acts on the same row
            ' object, so the table sees the carry-over balance from GetZandaka.
            m_HibetsuZandakaData.C_ZaiHibetsuZandaka.AddC_ZaiHibetsuZandakaRow(hibetsuZandakaRow)

            ' 繰越分の金額を取得
            Dim kurikoshiGaku As Decimal = GetZandaka(rowData)

            ' 繰越残高算出
            hibetsuZandakaRow.Zandaka = kurikoshiGaku

            ' TimeSpan.Days is the whole-day difference, so ax from 0 to Days covers both ends: a
            ' month from the 1st to the 30th gives Days 29 and 30 daily rows.
            Dim CountDays As TimeSpan = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanTo.Subtract(m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom)


            For ax As Integer = 0 To 0 + CountDays.Days '開始日から終了日を一日ずつ

                hibetsuZandakaRow = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.NewC_ZaiHibetsuZandakaRow
                hibetsuZandakaRow.RetsuNumber = retsuban
                Dim timeday As Date = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom.AddDays(ax)
                ' Daily rows carry the real date, which ZeigakuShiwake and MakeTotal use to find
                ' them. Carry-over and total rows keep year, month and day at 0, so they never
                ' match a voucher date.
                hibetsuZandakaRow.Nen = timeday.Year
                hibetsuZandakaRow.Tsuki = timeday.Month
                hibetsuZandakaRow.Hi = timeday.Day

                hibetsuZandakaRow = HibetsuNewRow(ShiteihouhouHani, rowData, hibetsuZandakaRow)
                m_HibetsuZandakaData.C_ZaiHibetsuZandaka.AddC_ZaiHibetsuZandakaRow(hibetsuZandakaRow)
            Next ax

            '合計データ追加
            hibetsuZandakaRow = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.NewC_ZaiHibetsuZandakaRow
            ' The total row is numbered with the same column, and its amounts are written later by
            ' setHasseiAndZandaka.
            hibetsuZandakaRow.RetsuNumber = retsuban
            hibetsuZandakaRow.Nen = 0
            hibetsuZandakaRow.Tsuki = 0
            hibetsuZandakaRow.Hi = 0
            ' 科目
            hibetsuZandakaRow = HibetsuNewRow(ShiteihouhouKamoku, rowData, hibetsuZandakaRow)
            m_HibetsuZandakaData.C_ZaiHibetsuZandaka.AddC_ZaiHibetsuZandakaRow(hibetsuZandakaRow)
        Next i
    End Sub

    ''' <summary>
    ''' Adds each voucher's amounts into the daily row of its debit account and of its credit
    ''' account on the voucher date. For taxable vouchers, when DirectDebitKbn is "1", it also adds
    ''' the tax amounts into the daily rows of the two consumption tax accounts. A voucher whose
    ''' account was removed by the filters finds no row and adds nothing. This step runs before
    ''' EmptyLine, so the blank rows with KamokuNaibuID 0 do not exist yet and cannot match a filter
    ''' built from an ID of 0.
    ''' </summary>
    Private Sub ZeigakuShiwake(ByVal userContext As UserContextData)
        ''============= 消費税仕訳データ作成　START =============

        Dim filter As String
        Dim tempFilter As String

        Dim fw6KanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        ' 借方仮払消費税
        Dim karikataKazeiKbn As ZaiKanjoKamokuData

        ' 「仮払消費税」用勘定科目内部ID
        Dim karibaraiShohizeiInnerId As Integer = 0
        ' 貸方仮受消費税
        Dim kashikataKazeiKbn As ZaiKanjoKamokuData
        ' 「仮受消費税」用勘定科目内部ID
        Dim kariukeShohizeiInnerId As Integer = 0

        ' 「仮受消費税」科目内部IDを取得
        kashikataKazeiKbn = fw6KanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID( _
            userContext, "KariukeShohizei")
        ' The account internal ID is looked up by its element identifier; when none is found, the
        ' ID stays 0.
        If kashikataKazeiKbn.M_ZaiKanjoKamoku.Count > 0 Then
            kariukeShohizeiInnerId = kashikataKazeiKbn.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If

        ' 「仮払消費税」科目内部IDを取得
        karikataKazeiKbn = fw6KanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID( _
            userContext, "KaribaraiShohizei")
        If karikataKazeiKbn.M_ZaiKanjoKamoku.Count > 0 Then
            karibaraiShohizeiInnerId = karikataKazeiKbn.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If

        fw6KanjoKamokuLogic = Nothing

        ' The DataSet from the query is cast to the typed voucher dataset; the cast fails unless
        ' shiwakeDenpyoCreate returned that type.
        Dim ds As Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeDenpyoData = CType(m_ShiwakeDenpyouDs, Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeDenpyoData)

        Dim directDebitFlag As Boolean      '直払区分フラグ
        directDebitFlag = False

        ' Only row 0 of M_ZaiBasicInfo is read, and the tax postings are made only when its
        ' DirectDebitKbn is the string "1".
        If m_BasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "1" Then
            directDebitFlag = True
        End If

        ' A voucher row can add to up to four daily rows: the debit account, the credit account
        ' and, when the tax conditions hold, both tax accounts.
        For Each denpyoDate As Jalnorex.Ixvorio.Zai.Fw.Data.VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow In ds.V_ZaiShiwakeDenpyo.Rows

            tempFilter = String.Format("Nen = {0} AND Tsuki = {1} AND Hi = {2}", _
                                       denpyoDate.DenpyoDate.Year, denpyoDate.DenpyoDate.Month, denpyoDate.DenpyoDate.Day)

            '借方分
            filter = tempFilter + String.Format("AND KamokuNaibuID = {0}", _
                                                denpyoDate.KariKamokuNaibuID)

            ' In sub-account mode the sub-account ID is part of the match, so the amount lands in
            ' that sub-account's column; in account mode the account ID and date are enough.
            If m_HibetsuShukeiInputData.OutputKamokuKbn = ShiteihouhouHani Then
                '補助科目を指定している場合
                ' filterに補助内部IDの条件を追加
                filter = filter + String.Format("AND HojoNaibuID = {0}", _
                                                    denpyoDate.KariHojoNaibuID)
            End If

            Dim rowsHibetsuzandaka As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow()

            rowsHibetsuzandaka = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select(filter), _
                                       CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())

            ' Only the first selected row is increased.
            If rowsHibetsuzandaka.Length > 0 Then

                ' データが有った場合借方に金額を計上
                rowsHibetsuzandaka(0).KarikataHasseiGaku = rowsHibetsuzandaka(0).KarikataHasseiGaku + denpyoDate.OutputKariKingaku

            End If

            ' if (免税取引 <> True)
            If Not denpyoDate.IsMenzei Then

                ' if (基本情報.直払区分 = "1"(はい))
                If directDebitFlag Then

                    ' 仮受消費税
                    filter = tempFilter + String.Format("AND KamokuNaibuID = {0}", _
                                                        kariukeShohizeiInnerId)

                    ' 補助内部IDの条件を追加
                    If m_HibetsuShukeiInputData.OutputKamokuKbn = ShiteihouhouHani Then
                        ' In sub-account mode, tax amounts go to sub-account ID 0 of the tax
                        ' account.
                        filter = filter + String.Format("AND HojoNaibuID = {0}", _
                                                            0)
                    End If

                    rowsHibetsuzandaka = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select(filter), _
                                               CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())

                    If rowsHibetsuzandaka.Length > 0 Then

                        ' データが有った場合貸方・借方に金額を計上
                        rowsHibetsuzandaka(0).KarikataHasseiGaku = rowsHibetsuzandaka(0).KarikataHasseiGaku + denpyoDate.KariKariUkeShohizei
                        ' Both tax fields of the voucher go to this one row: KariKariUkeShohizei
                        ' is added to the debit amount and KashiKariUkeShohizei to the credit
                        ' amount. The KaribaraiShohizei block below does the same for its own
                        ' account.
                        rowsHibetsuzandaka(0).KashikataHasseiGaku = rowsHibetsuzandaka(0).KashikataHasseiGaku + denpyoDate.KashiKariUkeShohizei
                    End If

                    ' 仮払消費税
                    filter = tempFilter + String.Format("AND KamokuNaibuID = {0}", _
                                                        karibaraiShohizeiInnerId)

                    ' 補助内部IDの条件を追加
                    If m_HibetsuShukeiInputData.OutputKamokuKbn = ShiteihouhouHani Then
                        filter = filter + String.Format("AND HojoNaibuID = {0}", _
                                                            0)
                    End If

                    rowsHibetsuzandaka = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select(filter), _
                                               CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())

                    If rowsHibetsuzandaka.Length > 0 Then

                        ' データが有った場合貸方・借方に金額を計上
                        rowsHibetsuzandaka(0).KarikataHasseiGaku = rowsHibetsuzandaka(0).KarikataHasseiGaku + denpyoDate.KariKariBaraiShohizei
                        rowsHibetsuzandaka(0).KashikataHasseiGaku = rowsHibetsuzandaka(0).KashikataHasseiGaku + denpyoDate.KashiKariBaraiShohizei
                    End If

                End If  ' if (基本情報.直払区分 = "1"(はい))

            End If  ' if (免税取引 <> True)

            ' 貸方
            filter = tempFilter + String.Format("AND KamokuNaibuID = {0}", _
                                                denpyoDate.KashiKamokuNaibuID)

            If m_HibetsuShukeiInputData.OutputKamokuKbn = ShiteihouhouHani Then
                '補助科目を指定している場合
                ' filterに補助内部IDの条件を追加
                filter = filter + String.Format("AND HojoNaibuID = {0}", _
                                                    denpyoDate.KashiHojoNaibuID)
            End If

            ' The credit side mirrors the debit side, using the credit account and sub-account IDs
            ' and OutputKashiKingaku.
            rowsHibetsuzandaka = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select(filter), _
                                       CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())

            If rowsHibetsuzandaka.Length > 0 Then

                ' データが有った場合貸方に金額を計上
                rowsHibetsuzandaka(0).KashikataHasseiGaku = rowsHibetsuzandaka(0).KashikataHasseiGaku + denpyoDate.OutputKashiKingaku

            End If

        Next

        ''============= 消費税仕訳データ作成　END =================
    End Sub

    ''' <summary>
    ''' 空行の作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EmptyLine()
        ' Pads the report with blank columns so that the grand-total column added by MakeTotal
        ' lands on a multiple of the page width: 12 for output type 0, 6 for type 1 and 4 for type
        ' 2. j ends as one more than the number of blank columns to add, counted from the last
        ' column number in the table; other output types leave j at 0 and add none.
        Dim j As Integer = 0
        Dim RetsuBanNext As Integer
        ' -1 marks an empty table. For width 12, -1 Mod 12 is -1, one step reaches 0, which is a
        ' multiple, so j ends at 1 and no blank column is added.
        If m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Count = 0 Then
            RetsuBanNext = -1
        Else
            '最後の連番
            RetsuBanNext = m_HibetsuZandakaData.C_ZaiHibetsuZandaka(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Count - 1).RetsuNumber
        End If
        Select Case m_HibetsuShukeiInputData.OutputType
            Case 0
                Dim i As Integer = 0
                Do
                    ' Example for width 12: a last column of 5 steps up through 6 to 12, leaving j
                    ' at 7, so blank columns 6 to 11 are added and the total becomes column 12. If
                    ' the last column is already a multiple, such as 12, j is set to 12, blank
                    ' columns 13 to 23 follow, and the total becomes column 24.
                    If RetsuBanNext Mod 12 = 0 Then
                        RetsuBanNext = +RetsuBanNext - 1
                        If i = 0 Then
                            j = 12
                        End If
                        Exit Do
                    End If
                    RetsuBanNext = +RetsuBanNext + 1
                    j = j + 1
                    i = i + 1
                Loop While i <= 12
            Case 1
                Dim i As Integer = 0
                Do
                    If RetsuBanNext Mod 6 = 0 Then
                        RetsuBanNext = +RetsuBanNext - 1
                        If i = 0 Then
                            j = 6
                        End If
                        Exit Do
                    End If
                    RetsuBanNext = +RetsuBanNext + 1
                    j = j + 1
                    i = i + 1
                Loop While i <= 6
            Case 2
                Dim i As Integer = 0
                Do
                    If RetsuBanNext Mod 4 = 0 Then
                        RetsuBanNext = +RetsuBanNext - 1
                        If i = 0 Then
                            j = 4
                        End If
                        Exit Do
                    End If
                    RetsuBanNext = +RetsuBanNext + 1
                    j = j + 1
                    i = i + 1
                Loop While i <= 4
        End Select

        Dim z As Integer = 0
        Dim hibetsuZandakaRow As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow
        ' Each pass adds one blank column with carry-over, daily and total rows. Its number is one
        ' past the last row's number, so blank columns continue the sequence after the real ones.
        While z <= j - 2
            hibetsuZandakaRow = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.NewC_ZaiHibetsuZandakaRow
            RetsuBanNext = m_HibetsuZandakaData.C_ZaiHibetsuZandaka(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Count - 1).RetsuNumber + 1
            hibetsuZandakaRow.RetsuNumber = RetsuBanNext
            EmptyLineMake(ShiteihouhouSubete, hibetsuZandakaRow)

            '開始日から終了日まで
            '期間日数分処理
            Dim CountDays As TimeSpan = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanTo.Subtract(m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom)
            ' Blank daily rows get the real dates of the period, so MakeTotal's per-date selection
            ' includes them and adds their zeros.
            For ax As Integer = 0 To CountDays.Days
                '空行次レコード生成
                hibetsuZandakaRow = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.NewC_ZaiHibetsuZandakaRow
                hibetsuZandakaRow.RetsuNumber = RetsuBanNext
                Dim timeday As Date = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom.AddDays(ax)
                hibetsuZandakaRow.Nen = timeday.Year
                hibetsuZandakaRow.Tsuki = timeday.Month
                hibetsuZandakaRow.Hi = timeday.Day
                EmptyLineMake(ShiteihouhouHani, hibetsuZandakaRow)
            Next
            '空行　合計行生成
            hibetsuZandakaRow = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.NewC_ZaiHibetsuZandakaRow
            hibetsuZandakaRow.RetsuNumber = RetsuBanNext
            EmptyLineMake(ShiteihouhouKamoku, hibetsuZandakaRow)
            z = z + 1
        End While

    End Sub

    ''' <summary>
    ''' 合計行の作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MakeTotal()

        ' Builds the grand-total column, one past the last column including padding. Its
        ' carry-over row sums every GyoKbn 0 row, each of its daily rows sums every GyoKbn 1 row
        ' of that date, and its total row sums every GyoKbn 2 row. Nothing is added when the table
        ' is empty.
        Dim countIs0 As Integer = 0

        Dim karikataGokei As Decimal = 0
        Dim kashikataGokei As Decimal = 0
        Dim hasseigakuGokei As Decimal = 0
        Dim zandakaGokei As Decimal = 0

        Dim shoukeiKarikata As Decimal = 0
        Dim shoukeiKashikata As Decimal = 0
        Dim shoukeiHasseigaku As Decimal = 0
        Dim shoukeiZandaka As Decimal = 0

        Dim gokeiKarikata As Decimal = 0
        Dim gokeiKashikata As Decimal = 0
        Dim gokeiHasseigaku As Decimal = 0
        Dim gokeiZandaka As Decimal = 0

        Dim todayNen As Integer = 0
        Dim todayTsuki As Integer = 0
        Dim todayHi As Integer = 0

        If m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Count > 0 Then
            m_HibetsuZandakaData.C_ZaiHibetsuZandaka.DefaultView.Sort = "RetsuNumber, GyoKbn, Nen, Tsuki, Hi"
            Dim RetsuBanNext As Integer
            ' The column number is read from the last row added, which is the last blank column
            ' when EmptyLine added any.
            RetsuBanNext = m_HibetsuZandakaData.C_ZaiHibetsuZandaka(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Count - 1).RetsuNumber + 1

            Dim zeroLine As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow() = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select("GyoKbn = 0"), CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())
            For ax As Integer = 0 To zeroLine.Length - 1
                '繰越データの抽出
                karikataGokei = karikataGokei + zeroLine(ax).KarikataHasseiGaku
                kashikataGokei = kashikataGokei + zeroLine(ax).KashikataHasseiGaku
                hasseigakuGokei = hasseigakuGokei + zeroLine(ax).HasseiGaku
                zandakaGokei = zandakaGokei + zeroLine(ax).Zandaka

            Next

            MakeTotalRow(ShiteihouhouSubete, karikataGokei, kashikataGokei, hasseigakuGokei, zandakaGokei, 0, 0, 0, RetsuBanNext)

            '開始日から終了日まで
            '期間日数分処理
            Dim CountDays As TimeSpan = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanTo.Subtract(m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom)

            For ax As Integer = 0 To CountDays.Days

                '前のラインの合計値初期化
                shoukeiKarikata = 0
                shoukeiKashikata = 0
                shoukeiHasseigaku = 0
                shoukeiZandaka = 0

                Dim todayDate As Date = m_TsukisuData.C_ZaiTsukisu(m_TukisuCount).KikanFrom.AddDays(ax)

                ' A daily row of the total column holds the sum of every column's balance on that
                ' date, so its Zandaka is the combined balance of all shown columns for the day.
                ' Each day's total row is added only after this Select, so it is not counted in
                ' its own sum.
                Dim JigyouLine As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow() = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select("GyoKbn = 1 AND Nen = '" & todayDate.Year & "' AND Tsuki = '" & todayDate.Month & "' AND Hi = '" & todayDate.Day & "'"), CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())
                todayNen = todayDate.Year
                todayTsuki = todayDate.Month
                todayHi = todayDate.Day

                For tm As Integer = 0 To JigyouLine.Length - 1
                    '日別の合計を取得
                    shoukeiKarikata = shoukeiKarikata + JigyouLine(tm).KarikataHasseiGaku
                    shoukeiKashikata = shoukeiKashikata + JigyouLine(tm).KashikataHasseiGaku
                    shoukeiHasseigaku = shoukeiHasseigaku + JigyouLine(tm).HasseiGaku
                    shoukeiZandaka = shoukeiZandaka + JigyouLine(tm).Zandaka
                Next
                MakeTotalRow(ShiteihouhouHani, shoukeiKarikata, shoukeiKashikata, shoukeiHasseigaku, shoukeiZandaka, todayNen, todayTsuki, todayHi, RetsuBanNext)
            Next
            ' This selection runs before the total column's own total row exists, and the total
            ' column's earlier rows are GyoKbn 0 and 1, so no total is counted twice.
            Dim gokeiLine As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow() = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select("GyoKbn = 2"), CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())
            For ax As Integer = 0 To gokeiLine.Length - 1
                '合計データの抽出
                gokeiKarikata = gokeiKarikata + gokeiLine(ax).KarikataHasseiGaku
                gokeiKashikata = gokeiKashikata + gokeiLine(ax).KashikataHasseiGaku
                gokeiHasseigaku = gokeiHasseigaku + gokeiLine(ax).HasseiGaku
                gokeiZandaka = gokeiZandaka + gokeiLine(ax).Zandaka
            Next

            '合計データ追加
            MakeTotalRow(ShiteihouhouKamoku, gokeiKarikata, gokeiKashikata, gokeiHasseigaku, gokeiZandaka, 0, 0, 0, RetsuBanNext)

        End If
    End Sub

#Region "説明"
    ' 機能：主テーブルの科目を動かす
    '引数：CodeName：検索をかける科目コード
    '戻値：なし
    ' 機能説明
    '   指定された科目コードを選定し取り除く
#End Region
    ''' <summary>
    ''' Deletes the balance rows whose CodeName column equals one of the codes in
    ''' ShiteiKamokuCodeDs, applying one RowFilter per code. Deleted rows stay in the table until
    ''' the AcceptChanges below, after which the view is sorted by CodeName.
    ''' </summary>
    Private Sub ChusyutuSubete(ByVal CodeName As String)
        Dim filter As String

        ' 指定科目コード分繰り返し
        For Each shiteiKamokuCode As CZaiShiteiKamokuCodeData.C_ZaiShiteiKamokuCodeRow In _
            m_HibetsuShukeiInputData.ShiteiKamokuCodeDs.C_ZaiShiteiKamokuCode
            ' The code is wrapped in single quotes, so for code 100 the filter reads
            ' KamokuCodeChar = '100'.
            filter = CodeName & " = "
            'コードをアポストロフィーで括る
            filter = filter & "'"
            filter = filter & shiteiKamokuCode.KamokuCode.ToString
            filter = filter & "'"
            m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = filter

            ' 該当行を削除

            For axd As Integer = 0 To m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Count - 1
                m_ZandakaData.C_ZaiKamokuZandaka.DefaultView(axd).Delete()
            Next
        Next shiteiKamokuCode

        ' HibetsuZandaka walks this default view, so a leftover RowFilter would hide balance rows
        ' from it; clearing it here and then calling AcceptChanges removes the deleted rows from
        ' the table.
        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = ""

        ' 変更を承諾する
        m_ZandakaData.C_ZaiKamokuZandaka.AcceptChanges()

        ' ソート
        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Sort = CodeName
    End Sub

#Region "説明"
    ' 機能：主テーブルの科目を動かす
    '引数：CodeName：検索をかける科目コード
    '戻値：なし
    ' 機能説明
    '   指定した範囲外の科目コードを選定し取り除く
#End Region
    ''' <summary>
    ''' Deletes the rows whose CodeName lies outside KamokuCodeFrom to KamokuCodeTo, with both
    ''' bounds kept. For example, 100 to 199 gives CodeName &lt; '100' OR CodeName &gt; '199'.
    ''' </summary>
    Private Sub ChusyutuHani(ByVal CodeName As String)
        Dim filterBuilder As StringBuilder
        filterBuilder = New StringBuilder(CodeName & " < ")

        ' 指定科目コードでの検索（From）
        filterBuilder.Append("'")
        filterBuilder.Append(m_HibetsuShukeiInputData.KamokuCodeFrom)
        filterBuilder.Append("'")

        ' 指定科目コードでの検索（To）
        filterBuilder.Append(" OR " & CodeName & " > ")
        filterBuilder.Append("'")
        filterBuilder.Append(m_HibetsuShukeiInputData.KamokuCodeTo)
        filterBuilder.Append("'")

        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = filterBuilder.ToString()

        ' Deleted rows drop out of the filtered view, so the count is read again after each delete
        ' from the end, and the loop stops once no row outside the range is left.
        Dim tempCount As Integer = m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Count

        ' 該当する行が存在しなくなるまで削除
        While tempCount > 0
            ' 該当行を削除
            m_ZandakaData.C_ZaiKamokuZandaka.DefaultView(tempCount - 1).Delete()

            tempCount = m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Count
        End While

        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = ""

        ' 変更を承諾する
        m_ZandakaData.C_ZaiKamokuZandaka.AcceptChanges()

        ' ソート
        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Sort = CodeName

    End Sub

#Region "説明"
    ' 機能：主テーブルの科目を動かす
    '引数：CodeName：検索をかける科目コード
    '戻値：なし
    ' 機能説明
    '   指定されている科目コード以外を選定して取り除く
#End Region
    ''' <summary>
    ''' Keeps only the rows whose CodeName equals a listed code. Codes 111 and 222 give CodeName
    ''' &lt;&gt; '111' AND CodeName &lt;&gt; '222', and every row that passes this filter is
    ''' deleted.
    ''' </summary>
    Private Sub ChusyutuKamoku(ByVal CodeName As String)
        Dim filterBuilder As New StringBuilder

        Dim filter As String
        Dim tempCount As Integer

        ' 指定科目コード分繰り返し
        For Each shiteiKamokuCode As CZaiShiteiKamokuCodeData.C_ZaiShiteiKamokuCodeRow In _
        m_HibetsuShukeiInputData.ShiteiKamokuCodeDs.C_ZaiShiteiKamokuCode
            ' 検索条件文の生成
            filterBuilder.Append(CodeName)
            filterBuilder.Append(" <> ")
            filterBuilder.Append("'")
            filterBuilder.Append(shiteiKamokuCode.KamokuCode.ToString)
            filterBuilder.Append("'")
            filterBuilder.Append(" AND ")

        Next
        ' The list must hold at least one code, because the trailing " AND " (five characters) is
        ' cut off without a check.
        filter = filterBuilder.ToString

        'ANDを取り除く
        filter = filter.Substring(0, filter.Length - 5)

        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = filter

        tempCount = m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Count

        ' 該当する行が存在しなくなるまで
        While 0 < tempCount
            ' 該当行を削除
            m_ZandakaData.C_ZaiKamokuZandaka.DefaultView(tempCount - 1).Delete()

            tempCount = m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Count
        End While

        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = ""

        ' 変更を承諾する
        m_ZandakaData.C_ZaiKamokuZandaka.AcceptChanges()

        ' ソート
        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Sort = CodeName

    End Sub

    ''' <summary>
    ''' Fills the row kind and the account and sub-account fields of a daily balance row from its
    ''' balance row and returns the same row. Amounts are left to later steps, and names are stored
    ''' with spaces removed by DeleteSpace.
    ''' </summary>
    Private Function HibetsuNewRow(ByVal gyoKbn As Integer, _
                                   ByVal kamoku As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                   ByVal hibetsuZandakaRow As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow) _
                                   As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow

        hibetsuZandakaRow.GyoKbn = gyoKbn

        '科目内部IDコード等を埋める
        hibetsuZandakaRow.KamokuNaibuID = kamoku.KamokuNaibuID
        hibetsuZandakaRow.KamokuCode = kamoku.KamokuCode

        hibetsuZandakaRow.KamokuHyojiName = DeleteSpace(kamoku.KamokuHyojiName)

        ' In account mode the sub-account fields are cleared: the ID is 0 and the code and name
        ' are null.
        If m_HibetsuShukeiInputData.OutputKamokuKbn = 0 Then
            hibetsuZandakaRow.HojoNaibuID = 0
            hibetsuZandakaRow.NHojoCode = System.DBNull.Value
            hibetsuZandakaRow.NHojoHyojiName = System.DBNull.Value

        Else
            ' KariKashiKbn and TotalSeifuKbn, copied after this branch, are what
            ' setHasseiAndZandaka uses to give each daily net amount its sign.
            hibetsuZandakaRow.HojoNaibuID = kamoku.HojoNaibuID
            hibetsuZandakaRow.NHojoCode = kamoku.HojoCode
            hibetsuZandakaRow.NHojoHyojiName = DeleteSpace(kamoku.HojoHyojiName)
        End If

        '勘定科目情報	借貸区分
        hibetsuZandakaRow.KariKashiKbn = kamoku.KariKashiKbn
        '勘定科目情報	合計請負区分
        hibetsuZandakaRow.TotalSeifuKbn = kamoku.TotalSeifuKbn


        Return hibetsuZandakaRow
    End Function

#Region "説明"
    ' 機能：指定した月の残高を取得する関数
    '引数：zandakaRow：取得したい科目コードが含まれる列
    ' 機能説明
    '   指定した月の残高取得する関数
#End Region
    ''' <summary>
    ''' Returns the carry-over balance for the selected month. Month 1 takes KishuZandaka, and month
    ''' n from 2 to 13 takes Zandaka(n-1), the balance stored for the month before. Month 4, for
    ''' example, reads Zandaka3, and month 13 reads Zandaka12.
    ''' </summary>
    Private Function GetZandaka(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        Dim ZandakaGaku As Decimal = 0

        Select Case m_HibetsuShukeiInputData.Tsukisu - 1
            Case 0
                ZandakaGaku = zandakaRow.KishuZandaka
            Case 1
                ZandakaGaku = zandakaRow.Zandaka1
            Case 2
                ZandakaGaku = zandakaRow.Zandaka2
            Case 3
                ZandakaGaku = zandakaRow.Zandaka3
            Case 4
                ZandakaGaku = zandakaRow.Zandaka4
            Case 5
                ZandakaGaku = zandakaRow.Zandaka5
            Case 6
                ZandakaGaku = zandakaRow.Zandaka6
            Case 7
                ZandakaGaku = zandakaRow.Zandaka7
            Case 8
                ZandakaGaku = zandakaRow.Zandaka8
            Case 9
                ZandakaGaku = zandakaRow.Zandaka9
            Case 10
                ZandakaGaku = zandakaRow.Zandaka10
            Case 11
                ZandakaGaku = zandakaRow.Zandaka11
            Case 12
                ZandakaGaku = zandakaRow.Zandaka12
            ' Any other month number returns 0 at once, so the sign flip below is not applied.
            Case Else
                ' 上記以外の場合は0を返します
                Return 0
        End Select

        '勘定科目情報.合計請負区分が"M"(合計請負時減算) の時、残高に-1を乗じる
        If zandakaRow.TotalSeifuKbn.Equals("M") Then
            ' For TotalSeifuKbn "M" the sign is flipped, so a stored 5000 becomes -5000.
            ' setHasseiAndZandaka applies the same rule to daily amounts.
            ZandakaGaku = ZandakaGaku * -1
        End If

        Return ZandakaGaku
    End Function

    ''' <summary>
    ''' 空行追加
    ''' </summary>
    ''' <param name="gyoKbn"></param>
    ''' <param name="hibetsuZandakaRow"></param>
    ''' <remarks></remarks>
    Private Sub EmptyLineMake(ByVal gyoKbn As Integer, ByVal hibetsuZandakaRow As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow)

        '行区分
        hibetsuZandakaRow.GyoKbn = gyoKbn
        ' Daily rows keep the date set by the caller; only carry-over and total rows are reset to
        ' year, month and day 0.
        Select Case gyoKbn
            Case 0, 2
                '繰越行・合計行は日付なし
                hibetsuZandakaRow.Nen = 0
                hibetsuZandakaRow.Tsuki = 0
                hibetsuZandakaRow.Hi = 0
        End Select
        ' All IDs and amounts are 0, so a blank column adds nothing to MakeTotal's sums, and its
        ' own column number keeps these rows from clashing in the primary key.
        hibetsuZandakaRow.HojoNaibuID = 0

        hibetsuZandakaRow.KamokuNaibuID = 0

        hibetsuZandakaRow.NHojoCode = System.DBNull.Value

        hibetsuZandakaRow.NHojoHyojiName = System.DBNull.Value

        '貸方発生額
        hibetsuZandakaRow.KashikataHasseiGaku = 0
        '借方発生額
        hibetsuZandakaRow.KarikataHasseiGaku = 0
        '発生額
        hibetsuZandakaRow.HasseiGaku = 0

        '残高
        hibetsuZandakaRow.Zandaka = 0

        ' Every blank row is added here, so callers only set the column number and, for daily
        ' rows, the date.
        m_HibetsuZandakaData.C_ZaiHibetsuZandaka.AddC_ZaiHibetsuZandakaRow(hibetsuZandakaRow)

    End Sub
    ''' <summary>
    ''' 合計行追加
    ''' </summary>
    ''' <param name="gyoKbn"></param>
    ''' <param name="karikata"></param>
    ''' <param name="kashikata"></param>
    ''' <param name="hasseigaku"></param>
    ''' <param name="zandaka"></param>
    ''' <remarks></remarks>
    Private Sub MakeTotalRow(ByVal gyoKbn As Integer, ByVal karikata As Decimal, _
                                 ByVal kashikata As Decimal, ByVal hasseigaku As Decimal, _
                                  ByVal zandaka As Decimal, ByVal nen As Integer, _
                                   ByVal tsuki As Integer, ByVal hi As Integer, _
                                    ByVal maxRetsuban As Integer)

        ' Only the daily row kind (1) keeps the date passed in; carry-over and total rows are
        ' stored with year, month and day 0, like those of the other columns.
        Dim hibetsuZandakaRow As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow
        hibetsuZandakaRow = m_HibetsuZandakaData.C_ZaiHibetsuZandaka.NewC_ZaiHibetsuZandakaRow
        Select Case gyoKbn
            Case 1
                hibetsuZandakaRow.RetsuNumber = maxRetsuban
                '行区分
                hibetsuZandakaRow.GyoKbn = gyoKbn
                hibetsuZandakaRow.Nen = nen
                hibetsuZandakaRow.Tsuki = tsuki
                hibetsuZandakaRow.Hi = hi
            Case Else
                hibetsuZandakaRow.RetsuNumber = maxRetsuban
                '行区分
                hibetsuZandakaRow.GyoKbn = gyoKbn
                hibetsuZandakaRow.Nen = 0
                hibetsuZandakaRow.Tsuki = 0
                hibetsuZandakaRow.Hi = 0
        End Select

        hibetsuZandakaRow.KamokuNaibuID = 0
        hibetsuZandakaRow.HojoNaibuID = 0

        ' The total column has no debit or credit kind, so KariKashiKbn is null and its amounts
        ' are stored as already summed.
        hibetsuZandakaRow.NKariKashiKbn = System.DBNull.Value
        '借方発生額
        hibetsuZandakaRow.KarikataHasseiGaku = karikata
        '貸方発生額
        hibetsuZandakaRow.KashikataHasseiGaku = kashikata
        '発生額
        hibetsuZandakaRow.HasseiGaku = hasseigaku

        '残高
        hibetsuZandakaRow.Zandaka = zandaka


        ' The label goes into the account name in account mode and into the sub-account name in
        ' sub-account mode.
        If m_HibetsuShukeiInputData.OutputKamokuKbn = 0 Then
            hibetsuZandakaRow.KamokuHyojiName = "　合計　"
        ElseIf m_HibetsuShukeiInputData.OutputKamokuKbn = 1 Then
            ' 補助科目
            hibetsuZandakaRow.HojoHyojiName = "　合計　"
        End If

        m_HibetsuZandakaData.C_ZaiHibetsuZandaka.AddC_ZaiHibetsuZandakaRow(hibetsuZandakaRow)

    End Sub

    ''' <summary>
    ''' For each column, found through its carry-over row, turns the debit and credit amounts of
    ''' each daily row into a net amount and a running balance, then writes the column totals into
    ''' its total row. In sub-account mode it also drops a column with sub-account ID 0 that has
    ''' nothing to print, unless the account's SpaceHojoShiyoKbn is set.
    ''' </summary>
    Private Sub setHasseiAndZandaka()
        Dim zeroLine As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow() = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select("GyoKbn = 0"), CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())
        'カウントアップする
        For i As Integer = 0 To zeroLine.Length - 1
            Dim filterText As New StringBuilder
            filterText.Append("KamokuNaibuID = ")
            filterText.Append(zeroLine(i).KamokuNaibuID)
            ' 補助科目を表示する場合
            If m_HibetsuShukeiInputData.OutputKamokuKbn = 1 Then
                ' 条件に補助内部IDを加える
                filterText.Append(" And HojoNaibuID = ")
                filterText.Append(zeroLine(i).HojoNaibuID)
            End If
            ' The rows come back in date order because the primary key starts with Nen, Tsuki and
            ' Hi, and the running balance needs that order. In account mode the filter holds only
            ' the account ID.
            Dim JigyouLine As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow() = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select(filterText.ToString & " And GyoKbn = 1"), CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())

            Dim shoukeiKarikata As Decimal = 0
            Dim shoukeiKashikata As Decimal = 0
            Dim shoukeiHasseigaku As Decimal = 0
            For j As Integer = 0 To JigyouLine.Length - 1
                Dim hasseigaku As Decimal = 0
                ' KariKashiKbn "0" nets debit minus credit, "1" nets credit minus debit, and any
                ' other value gives 0. With "0", debit 300 and credit 100 give 200.
                If JigyouLine(j).KariKashiKbn.Equals("0") Then
                    hasseigaku = JigyouLine(j).KarikataHasseiGaku - JigyouLine(j).KashikataHasseiGaku
                ElseIf JigyouLine(j).KariKashiKbn.Equals("1") Then
                    hasseigaku = JigyouLine(j).KashikataHasseiGaku - JigyouLine(j).KarikataHasseiGaku
                End If

                '合計請負区分がマイナスの場合
                If JigyouLine(j).TotalSeifuKbn.Equals("M") Then
                    hasseigaku = hasseigaku * -1
                End If

                JigyouLine(j).HasseiGaku = hasseigaku

                '発生額の小計を計算
                shoukeiKarikata += JigyouLine(j).KarikataHasseiGaku
                shoukeiKashikata += JigyouLine(j).KashikataHasseiGaku
                shoukeiHasseigaku += hasseigaku

                Dim zandaka As Decimal = 0
                '先頭ならば、開始残高を含めて残高計算
                If j = 0 Then
                    ' Example: a carry-over of 1000 and daily amounts of 200 then -50 give
                    ' balances of 1200 and 1150, each day building on the previous day's stored
                    ' balance.
                    zandaka = zeroLine(i).Zandaka + JigyouLine(j).HasseiGaku
                Else
                    'そうでなければ前行の残高に足しこんでいく。
                    zandaka = JigyouLine(j - 1).Zandaka + JigyouLine(j).HasseiGaku
                End If

                JigyouLine(j).Zandaka = zandaka
            Next
            Dim gokeiLine As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow() = CType(m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select(filterText.ToString & " And GyoKbn = 2"), CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())

            If gokeiLine.Length = 1 Then
                gokeiLine(0).KarikataHasseiGaku = shoukeiKarikata
                gokeiLine(0).KashikataHasseiGaku = shoukeiKashikata
                gokeiLine(0).HasseiGaku = shoukeiHasseigaku
                ' The total row gets the summed amounts and the last day's balance, which is the
                ' period's closing balance. Nothing is written when the column has no total row or
                ' more than one.
                gokeiLine(0).Zandaka = JigyouLine(JigyouLine.Length - 1).Zandaka

                Dim flagOK As Boolean = True
                Dim FlagNo As Boolean = False
                ' SpaceHojoShiyoKbn is read from the first balance row of the same account; when
                ' there is no such row, the flag stays False.
                Dim test As DataRow() = m_ZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", gokeiLine(0).KamokuNaibuID))
                If test.Length <> 0 Then
                    FlagNo = CType(test(0), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow).SpaceHojoShiyoKbn
                End If
                ' A column with sub-account ID 0 is removed when the account's SpaceHojoShiyoKbn
                ' is false and the column is empty by the output type's measure. Type 0 needs a
                ' zero net amount; type 1 needs a zero net amount and a zero closing balance; type
                ' 2 needs zero debit, zero credit and a zero closing balance. Other output types
                ' remove it without further checks.
                If m_HibetsuShukeiInputData.OutputKamokuKbn = 1 AndAlso gokeiLine(0).HojoNaibuID = 0 AndAlso Not FlagNo Then
                    Select Case m_HibetsuShukeiInputData.OutputType
                        Case 0
                            If shoukeiHasseigaku <> 0 Then
                                flagOK = False
                            End If
                        Case 1
                            If shoukeiHasseigaku <> 0 OrElse gokeiLine(0).Zandaka <> 0 Then
                                flagOK = False
                            End If
                        Case 2
                            If shoukeiKarikata = 0 Then
                                If shoukeiKashikata <> 0 OrElse gokeiLine(0).Zandaka <> 0 Then
                                    flagOK = False
                                End If
                            Else
                                flagOK = False
                            End If
                    End Select
                    If flagOK Then
                        '補助科目コード0の補助科目を取り除く
                        Dim hojo0 As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow() = CType( _
                            m_HibetsuZandakaData.C_ZaiHibetsuZandaka.Select( _
                            String.Format("KamokuNaibuID = {0} AND HojoNaibuID = 0 ", gokeiLine(0).KamokuNaibuID)), _
                                CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow())

                        ' Every row of that account with sub-account ID 0 is removed from the
                        ' table outright rather than marked deleted.
                        For tm As Integer = 0 To hojo0.Length - 1
                            m_HibetsuZandakaData.C_ZaiHibetsuZandaka.RemoveC_ZaiHibetsuZandakaRow(hojo0(tm))
                        Next

                        m_HibetsuZandakaData.C_ZaiHibetsuZandaka.AcceptChanges()
                        ' Afterwards, every remaining row in the table has its column number
                        ' lowered by one. EmptyLine and MakeTotal, which run next, read the last
                        ' row's number and so see the renumbered columns.
                        For Each zandaka As CZaiHibetsuZandakaData.C_ZaiHibetsuZandakaRow In m_HibetsuZandakaData.C_ZaiHibetsuZandaka
                            zandaka.RetsuNumber = zandaka.RetsuNumber - 1
                        Next
                        m_HibetsuZandakaData.C_ZaiHibetsuZandaka.AcceptChanges()
                    End If
                End If

            End If

        Next

    End Sub

    ''' <summary>
    ''' Deletes every balance row whose KamokuCode differs from the given code, which is placed in
    ''' the filter without quotes, until the filtered view is empty.
    ''' </summary>
    Private Sub ChusyutuHojo(ByVal kamokuCode As String)

        ' 指定科目コード以外を取り除く

        Dim filter As String = "KamokuCode <> " & kamokuCode


        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = filter.ToString()

        Dim tempCount As Integer = m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Count

        ' 該当する行が存在しなくなるまで
        While tempCount > 0
            ' 該当行を削除
            m_ZandakaData.C_ZaiKamokuZandaka.DefaultView(tempCount - 1).Delete()

            tempCount = m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.Count
        End While

        m_ZandakaData.C_ZaiKamokuZandaka.DefaultView.RowFilter = ""

        ' 変更を承諾する
        m_ZandakaData.C_ZaiKamokuZandaka.AcceptChanges()

    End Sub

    ''' <summary>
    ''' Removes half-width and full-width spaces anywhere in the name, not only at the ends.
    ''' </summary>
    Private Function DeleteSpace(ByVal target As String) As String

        Dim returnName As String = target

        returnName = returnName.Replace(" ", "")
        returnName = returnName.Replace("　", "")

        Return returnName
    End Function

End Class
