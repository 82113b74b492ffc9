' Builds the report data for a month range, with one header table and one detail table for each
' month, comparing current balances with the previous term. CreateReportData loads shared state
' into instance fields: the output style, the filtered and sorted report-order rows, the internal
' ID of the asset total, and the current and previous term balance sets for accounts and total
' accounts. It then calls CreateHeaderData and CreateMeisaiData once per month. CreateMeisaiData
' merges consecutive order rows into output lines and derives sums, differences and ratios against
' the asset total. Both private builders read fields that exist only while CreateReportData runs,
' because its Finally block disposes and clears them.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' Zai.Gt.BusinessLogic.ZaiGtNikiHikakuTaishakuOutputCreateLogic
''' 財務諸表作成 日計表 年度対比による残高増減内容一覧表 ビジネスロジッククラス
''' </summary>
''' <remarks>
''' </remarks>
<ClassVersionAttribute("1.5.0")> _
Public Class ZaiGtNikiHikakuTaishakuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数"
    ''' <summary>
    ''' 前期区分(決済不用のみで作成)
    ''' </summary>
    Private Const ZenkiOutputKimatsuZandaka As String = "0"
    ''' <summary>
    ''' 前期区分(決済不用と同じ月の月次のみで作成)
    ''' </summary>
    Private Const ZenkiOutputDoGetsuZandaka As String = "1"

    ''' <summary>
    ''' 金額単位(0：円)
    ''' </summary>
    Private Const KingakuTanniYen As Integer = 0
    ''' <summary>
    ''' 金額単位(1　：　千円)
    ''' </summary>
    Private Const KingakuTanni1000Yen As Integer = 1
#End Region


#Region "メンバ変数"
    ''' <summary>
    ''' ユーザコンテキスト
    ''' </summary>
    Private myUserContext As UserContextData

    ' <summary>
    ' 帳票の出力順序関連SQLVIEWデータセット。
    ' </summary>
    Private selectVChohyoOrderEx As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

    ''' <summary>
    ''' 資産合計内部ID
    ''' </summary>
    Private shisanGokeiNaibuID As Integer

    ''' <summary>
    ''' [TokiKamokuZandaka]当期の科目別残高データセットを定義する変数
    ''' </summary>
    Private tokiKamokuZandaka As CZaiKamokuZandakaData

    ''' <summary>
    ''' [ZenkiKamokuZandaka]前期の科目別残高データセットを定義する変数
    ''' </summary>
    Private zenkiKamokuZandaka As CZaiKamokuZandakaData

    ''' <summary>
    ''' [TokiGokeiZandaka]当期の合計科目別残高データセットを定義する変数
    ''' </summary>
    Private tokiGokeiZandaka As CZaiGokeiKamokuZandakaData

    ''' <summary>
    ''' [ZenkiGokeiZandaka]前期の合計科目別残高データセットを定義する変数
    ''' </summary>
    Private zenkiGokeiZandaka As CZaiGokeiKamokuZandakaData

#End Region


    ''' <summary>
    ''' 日計表レポートの作成を行うメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="outputTsukisuFrom">出力する月次自</param>
    ''' <param name="outputTsukisuTo">出力する月次至</param>
    ''' <param name="kessanShiwake">決算修正仕訳</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns>レポート出力用データセット</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
    ByVal outputTsukisuFrom As Integer, _
    ByVal outputTsukisuTo As Integer, _
    ByVal kessanShiwake As Integer, _
    ByVal kingakuTanni As Integer) As ZaiGtNikiHikakuTaishakuOutputResultData


        ' Each array element holds the data for one month. Index 0 is outputTsukisuFrom, and each
        ' later index is one month further on.
        Dim headerDs() As CZaiNikiHikakuTaishakuOutputHeaderData '日計表レポート出力用ヘッダーテーブル
        Dim meisaiDs() As CZaiNikiHikakuTaishakuOutputMeisaiData '日計表レポート出力用明細テーブル
        Dim result As New ZaiGtNikiHikakuTaishakuOutputResultData '日計表のレポート作成に必要なDataSetをまとめたデータセット
        Dim outputLoopCount As Integer '出力月数
        ' Each call creates its own helper logic objects. Nothing from them is kept in fields
        ' between calls.
        Dim fwEditLogic As New ZaiFwEditBaseLogic
        Dim zandakaLogic As New ZaiFw2ZandakaLogic

        ' Every field filled inside this Try is released in the Finally block. This happens
        ' whether the report succeeds or throws, so the instance keeps no data between calls.
        Try

            '出力条件の設定
            Me.myUserContext = userContext

            '明細の変換情報を取得
            result.OutputStyleDs = fwEditLogic.GetOutputStyle(Me.myUserContext)

            '帳票の出力順序テーブルの取得
            Dim vChohyoOrderEx As VZaiChohyoOrderExData
            ' Reads the report order rows for the user's office and client. The filter and sort
            ' below decide which rows become report lines.
            vChohyoOrderEx = New VZaiChohyoOrderExDac().SelectInfo(Me.myUserContext.JimushoID, Me.myUserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            ' Keeps only report 1 with HyoKbn 1 or 2. Account rows (GyoKbn 0) need KamokuShiyoKbn
            ' '1' and total rows (GyoKbn 2) need GokeiShiyoKbn '1'. Sorting by HyoKbn and
            ' GyoRenban first keeps all rows of one report line next to each other.
            ' CreateMeisaiData depends on that, because it detects a new line only when these keys
            ' change between neighbouring rows.
            Me.selectVChohyoOrderEx = vChohyoOrderEx.V_ZaiChohyoOrderEx.Select( _
             "ChohyoNumber = 1 AND (1 <= HyoKbn AND HyoKbn <= 2) AND ((GyoKbn = 0 AND KamokuShiyoKbn = '1') OR (GyoKbn = 2 AND GokeiShiyoKbn = '1'))" _
             , "HyoKbn,GyoRenban,KamokuCodeChar,GokeiCodeChar")

            '資産合計の取得
            shisanGokeiNaibuID = (New ZaiFwGokeiKamokuLogic()).GetGokeiKamokuDataByYosoShikibetsuID( _
                myUserContext, "Shisan").M_ZaiGokeiKamoku(0).GokeiNaibuID

            '残高データの取得
            Me.tokiKamokuZandaka = zandakaLogic.GetKamokuZandakaInfo(myUserContext, 1, Nothing, Nothing, 0)
            ' Argument 1 loads the current-term set and argument 2 the previous-term set, as the
            ' field names state. CreateMeisaiData copies both sets for every month instead of
            ' changing them directly.
            Me.zenkiKamokuZandaka = zandakaLogic.GetKamokuZandakaInfo(myUserContext, 2, Nothing, Nothing, 0)

            '合計科目別残高データの取（GokeiNaibuIDで抽出）
            Me.tokiGokeiZandaka = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, 1)
            ' The total-account balances are loaded the same way. CreateMeisaiData looks up the
            ' asset total row in them by shisanGokeiNaibuID, which was fetched just above as the
            ' first row returned for "Shisan".
            Me.zenkiGokeiZandaka = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, 2)

            '出力月数
            outputLoopCount = outputTsukisuTo - outputTsukisuFrom + 1

            '明細テーブルループ:出力月数分ループ
            ReDim headerDs(outputLoopCount - 1)
            ' Example: From 4 To 6 gives outputLoopCount 3, so both arrays get indexes 0 to 2, for
            ' months 4, 5 and 6.
            ReDim meisaiDs(outputLoopCount - 1)

            '出力区分
            Dim zenkiOutput As String
            ' Only the first output style row is read. Its value selects how every month's
            ' previous-term amount is taken: "0" uses the term-end column and "1" uses the same
            ' month of the previous term.
            zenkiOutput = result.OutputStyleDs.M_ZaiOutputStyle(0).NikiHikakuTaishakuZenkiOutput

            ' Months are built one at a time. Each iteration passes outputTsukisuFrom + i so that
            ' the header and the detail for the same index describe the same month.
            For i As Integer = 0 To outputLoopCount - 1

                ' The header is built independently of the detail rows. A month with no detail
                ' lines still gets a header.
                headerDs(i) = CreateHeaderData(outputTsukisuFrom + i, kingakuTanni, zenkiOutput)
                ' The detail for each month is computed from fresh copies of the balance fields,
                ' so the order in which months are built does not change their results.
                meisaiDs(i) = CreateMeisaiData(outputTsukisuFrom + i, kessanShiwake, zenkiOutput, kingakuTanni)


                '出力対象のデータがセットされているかチェック
                If Not result.OutputDataFlg Then
                    ' OutputDataFlg turns true as soon as any month has at least one detail row.
                    ' Once it is set, the check is skipped for the remaining months.
                    If 0 < meisaiDs(i).C_ZaiNikiHikakuTaishakuOutputMeisai.Count Then
                        result.OutputDataFlg = True
                    End If
                End If
            Next

            '帳票出力テーブルから帳票番号を取得
            If 0 < Me.selectVChohyoOrderEx.Length Then
                ' The report number is taken from the first filtered order row. If the filter
                ' matched no rows, ChohyoNumber is left as it was.
                result.ChohyoNumber = Me.selectVChohyoOrderEx(0).ChohyoNumber
            End If

            'ヘッダーDSの設定
            result.TaishakuOutputHeaderDs = headerDs
            '明細DSの設定
            result.TaishakuOutputMeisaiDs = meisaiDs

            ' The Finally block runs after this Return, but it only touches the fields. The header
            ' and detail tables placed in result are not disposed.
            Return result
        Finally
            '後処理
            If Me.myUserContext IsNot Nothing Then
                ' The user context is only cleared here, not disposed, because it belongs to the
                ' caller.
                Me.myUserContext = Nothing
            End If
            If Me.selectVChohyoOrderEx IsNot Nothing Then
                Me.selectVChohyoOrderEx = Nothing
            End If
            If Me.tokiKamokuZandaka IsNot Nothing Then
                ' The four balance sets were created by this call, so they are disposed here.
                ' Setting them to Nothing then makes a later call to the builders fail instead of
                ' reusing stale data.
                Me.tokiKamokuZandaka.Dispose()
                Me.tokiKamokuZandaka = Nothing
            End If
            If Me.zenkiKamokuZandaka IsNot Nothing Then
                Me.zenkiKamokuZandaka.Dispose()
                Me.zenkiKamokuZandaka = Nothing
            End If
            If Me.tokiGokeiZandaka IsNot Nothing Then
                Me.tokiGokeiZandaka.Dispose()
                Me.tokiGokeiZandaka = Nothing
            End If
            If Me.zenkiGokeiZandaka IsNot Nothing Then
                Me.zenkiGokeiZandaka.Dispose()
                Me.zenkiGokeiZandaka = Nothing
            End If
        End Try

    End Function

    ''' <summary>
    ''' 日計表のレポート作成に必要なヘッダー情報をセットする
    ''' </summary>
    ''' <param name="tsukisu">ヘッダーテーブル生成月</param>
    ''' <param name="tanni">金額表記単位(1:千円  0:円)</param>
    ''' <param name="zenkiOutput">前期区分</param>
    ''' <returns>レポート出力用ヘッダーデータ</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function CreateHeaderData( _
        ByVal tsukisu As Integer, _
        ByVal tanni As Integer, _
        ByVal zenkiOutput As String) As CZaiNikiHikakuTaishakuOutputHeaderData

        ' Holds a single header row for the month passed in.
        Dim headerDs As New CZaiNikiHikakuTaishakuOutputHeaderData

        '年月取得
        Dim tsukiLogic As New ZaiFwTsukisuCalcLogic
        Dim dateUtil As New DateUtil
        Dim tsukiRow As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim selectCommand As String
        Dim era As JapaneseEra = New JapaneseEra

        ' KiKbn 1 limits the lookup to the current term, and Tsukisu selects the month within it.
        selectCommand = String.Format("KiKbn = 1 AND Tsukisu = {0}", tsukisu)

        ' Takes the first matching month row. If the month is missing from the term data, indexing
        ' (0) of the empty result fails.
        tsukiRow = CType(tsukiLogic.GetTsukiInfo(myUserContext, 1).C_ZaiTsukisu.Select(selectCommand), CZaiTsukisuData.C_ZaiTsukisuRow())(0)

        '差出日の設定には対象月の最終日の日付を設定する必要あり
        era = dateUtil.ToJapaneseEra(tsukiRow.KikanTo)

        'ヘッダーデータの新規作成
        Dim headerRow As CZaiNikiHikakuTaishakuOutputHeaderData.C_ZaiNikiHikakuTaishakuOutputHeaderRow
        ' The submission date fields are filled from the month's KikanTo converted to the Japanese
        ' era, so each month's header shows that month's end date.
        headerRow = headerDs.C_ZaiNikiHikakuTaishakuOutputHeader.NewC_ZaiNikiHikakuTaishakuOutputHeaderRow

        '小問先情報：ログイン小問情報より取得）
        headerRow.KomonsakiID = Me.myUserContext.Komonsaki.KomonsakiID
        headerRow.KomonsakiName = Me.myUserContext.Komonsaki.Name

        ' The era, year, month and day come straight from the era conversion of KikanTo. They are
        ' stored separately so that the report can lay them out in separate places.
        headerRow.TeishutsuGengo = era.Era      '提出元号
        headerRow.TeishutsuNen = era.Year       '提出年
        headerRow.TeishutsuTsuki = era.Month    '提出月
        headerRow.TeishutsuHi = era.Day         '提出日
        headerRow.Tsukisu = tsukisu             '月数

        ' Only 0 and 1 are recognised. Any other unit value leaves Tanni unset. The padded "  円"
        ' gives it the same two-character width as "千円".
        If tanni = KingakuTanniYen Then
            headerRow.Tanni = "  円"  '単位(円）
        ElseIf tanni = KingakuTanni1000Yen Then
            headerRow.Tanni = "千円"   '単位　(千円)
        End If

        '前期区分
        If zenkiOutput.Equals(ZenkiOutputKimatsuZandaka) Then
            ' The caption matches the previous-term mode used for the amounts in CreateMeisaiData.
            ' Any value other than "0" or "1" leaves ZenZan unset.
            headerRow.ZenZan = "前  期  期  末"
        ElseIf zenkiOutput.Equals(ZenkiOutputDoGetsuZandaka) Then
            headerRow.ZenZan = "前  期  同  月"
        End If

        ' The finished row is added to the header table before it is returned.
        headerDs.C_ZaiNikiHikakuTaishakuOutputHeader.AddC_ZaiNikiHikakuTaishakuOutputHeaderRow(headerRow)

        Return headerDs
    End Function

    ''' <summary>
    ''' 日計表のレポート作成に必要な明細情報をセットする
    ''' </summary>
    ''' <param name="tsukisu">ヘッダーテーブル生成月</param>
    ''' <param name="kessanShiwake">決算修正仕訳(1:含む / 0:含まない)</param>
    ''' <param name="zenkiOutput">前期区分(0:決算不要のみで作成 / 1:決算不要と同じ月の月次のみで作成)</param>
    ''' <param name="tanni">金額表記単位(0：円   1：千円)</param>
    ''' <returns>レポート出力用明細データ</returns>
    ''' <remarks>財政計算を行う前に作成する年月範囲外の月次数を指定
    ''' </remarks>
    Private Function CreateMeisaiData(ByVal tsukisu As Integer, _
                                      ByVal kessanShiwake As Integer, _
                                      ByVal zenkiOutput As String, _
                                      ByVal tanni As Integer) _
                                      As CZaiNikiHikakuTaishakuOutputMeisaiData

        ' Each call builds the detail lines for one month, using the fields loaded by
        ' CreateReportData.
        Dim meisaiDs As New CZaiNikiHikakuTaishakuOutputMeisaiData
        Dim selectTsukisu As String '月次データを選択するためのフィルタ文
        Dim zenZanKingaku As Decimal '前期残額(資産合計)
        Dim tokiKingaku As Decimal '当月残額(資産合計)
        Dim kessanShiwakeKbn As String '決算修正仕訳区分

        ' Despite the comments, tsukiZandakaCommand and selectTsukisu hold column names, not
        ' filters. They are used to read a row's Item and inside SUM expressions.
        Dim tsukiZandakaCommand As String

        Dim tokiKamokuZandakaClone As CZaiKamokuZandakaData '科目別残高コピー当期
        Dim tokiGokeiZandakaClone As CZaiGokeiKamokuZandakaData '合計科目別残高コピー当期
        Dim zenkiKamokuZandakaClone As CZaiKamokuZandakaData '科目別残高コピー前期
        Dim zenkiGokeiZandakaClone As CZaiGokeiKamokuZandakaData '合計科目別残高コピー前期

        ' These work tables collect the account and total rows of the report line currently being
        ' built. They are cleared after each line is written.
        Dim tokiKamokuZandakaWork As New CZaiKamokuZandakaData '行毎の科目別残高当期
        Dim zenkiKamokuZandakaWork As New CZaiKamokuZandakaData '行毎の科目別残高前期
        Dim tokiGokeiZandakaWork As CZaiGokeiKamokuZandakaData '行毎の合計科目別残高当期
        Dim zenkiGokeiZandakaWork As CZaiGokeiKamokuZandakaData '行毎の合計科目別残高前期

        tokiGokeiZandakaWork = New CZaiGokeiKamokuZandakaData
        zenkiGokeiZandakaWork = New CZaiGokeiKamokuZandakaData

        '決算修正仕訳条件を取得
        If kessanShiwake = 1 Then
            ' kessanShiwake 1 adds no suffix to the column name. kessanShiwake 0 appends
            ' "KessanNashi" and so reads the balance columns without closing adjustments.
            kessanShiwakeKbn = String.Empty '決算修正仕訳区分(1:含む)
        ElseIf kessanShiwake = 0 Then
            ' Example: month 5 with kessanShiwake 0 gives tsukiZandakaCommand
            ' "Zandaka5KessanNashi" and selectTsukisu "Zandaka13KessanNashi". Month 13 is the
            ' column used for the previous term-end amount.
            kessanShiwakeKbn = "KessanNashi" '決算修正仕訳区分(0:含まない)
        End If

        '月次残高のフィルタ文を設定
        tsukiZandakaCommand = String.Format("Zandaka{0}{1}", tsukisu, kessanShiwakeKbn)

        '前年月次残高のフィルタ文を設定
        selectTsukisu = String.Format("Zandaka{0}{1}", 13, kessanShiwakeKbn)

        '科目別数値データ
        tokiKamokuZandakaClone = CType(Me.tokiKamokuZandaka.Copy, CZaiKamokuZandakaData)
        ' Later steps negate values on rows taken from these copies. Working on copies keeps the
        ' shared fields unchanged for the next month's call.
        zenkiKamokuZandakaClone = CType(Me.zenkiKamokuZandaka.Copy, CZaiKamokuZandakaData)

        '合計科目別数値データ
        tokiGokeiZandakaClone = CType(Me.tokiGokeiZandaka.Copy, CZaiGokeiKamokuZandakaData)
        ' The total-account copies serve two purposes: looking up the asset total row and
        ' importing total lines into the work tables.
        zenkiGokeiZandakaClone = CType(Me.zenkiGokeiZandaka.Copy, CZaiGokeiKamokuZandakaData)

        '資産合計のフィルタ文
        Dim selectGokei As String = String.Format("GokeiNaibuID = {0}", Me.shisanGokeiNaibuID)


        '当期資産合計行を取得
        Dim tokiShisanGokeiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        ' Assumes the asset total exists in both current and previous total sets. If it is
        ' missing, indexing (0) of the empty result fails.
        tokiShisanGokeiRow = CType( _
            tokiGokeiZandakaClone.C_ZaiGokeiKamokuZandaka.Select(selectGokei)(0), _
                    CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow)

        '前期資産合計行を取得
        Dim zenkiShisanGokeiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        zenkiShisanGokeiRow = CType( _
            zenkiGokeiZandakaClone.C_ZaiGokeiKamokuZandaka.Select(selectGokei)(0), _
                        CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow)

        ' The opening balance of the asset total is the denominator for every line's
        ' opening-balance ratio.
        Dim kishuZanKingakuShisanGokei As Decimal = tokiShisanGokeiRow.KishuZandaka

        '前期末残額
        If zenkiOutput.Equals(ZenkiOutputKimatsuZandaka) Then
            ' In term-end mode the previous amount for the asset total comes from the month-13
            ' column of the previous term.
            zenZanKingaku = _
                NDec(zenkiShisanGokeiRow.Item(selectTsukisu))
            '前期同月残額
        ElseIf zenkiOutput.Equals(ZenkiOutputDoGetsuZandaka) Then
            ' In same-month mode it comes from the previous term's column for this month. The
            ' previous-term amount of every line is taken the same way further down.
            zenZanKingaku = _
                NDec(zenkiShisanGokeiRow.Item(tsukiZandakaCommand))
        End If

        '当月残額
        tokiKingaku = NDec(tokiShisanGokeiRow.Item(tsukiZandakaCommand))

        selectGokei = String.Empty
        tokiShisanGokeiRow = Nothing
        zenkiShisanGokeiRow = Nothing

        ' settingDataRow is the first order row of the line being collected, and its display
        ' settings are used for the output row. nextSettingDataRow is the order row read on the
        ' current pass.
        Dim kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow '科目別残高行
        Dim nextSettingDataRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow 'Du用行データ
        Dim settingDataRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = Nothing '集計中の行データ

        ' The loop runs one step past the last order row so that the group still being
        ' collected is written out on the final pass, when nextSettingDataRow is Nothing.
        For i As Integer = 0 To Me.selectVChohyoOrderEx.Length

            '次の行をセットしておく為のシフト
            If i <= Me.selectVChohyoOrderEx.Length - 1 Then
                ' Each pass reads one order row ahead, so a change of HyoKbn or GyoRenban can be
                ' detected before that row is added to the work tables.
                nextSettingDataRow = Me.selectVChohyoOrderEx(i)
            Else
                nextSettingDataRow = Nothing
            End If

            ' A line is written only when the next row starts a new HyoKbn and GyoRenban pair, or
            ' when there are no rows left. Until then, rows of the same line are just collected.
            If settingDataRow Is Nothing Then
                settingDataRow = nextSettingDataRow
            ElseIf nextSettingDataRow Is Nothing OrElse _
                    settingDataRow.HyoKbn <> nextSettingDataRow.HyoKbn OrElse _
                    settingDataRow.GyoRenban <> nextSettingDataRow.GyoRenban Then


                ' These are the asset-total denominators for this line's three ratios.
                Dim kishuZanKingakuMinus As Decimal
                Dim tokiKingakuMinus As Decimal
                Dim zenZanKingakuMinus As Decimal
                '符号がマイナスの場合符号を反対に
                If settingDataRow.SeifuKbn.Equals("M") Then
                    ' For "M" lines both the line amounts and these denominators are negated. The
                    ' ratio therefore equals that of the unnegated values. Example: -300 over an
                    ' asset total of 1000 becomes 300 over -1000, which still gives -30.
                    kishuZanKingakuMinus = -kishuZanKingakuShisanGokei
                    tokiKingakuMinus = -tokiKingaku
                    zenZanKingakuMinus = -zenZanKingaku
                Else
                    kishuZanKingakuMinus = kishuZanKingakuShisanGokei
                    tokiKingakuMinus = tokiKingaku
                    zenZanKingakuMinus = zenZanKingaku
                End If

                '明細データの新規作成
                Dim meisaiRow As CZaiNikiHikakuTaishakuOutputMeisaiData.C_ZaiNikiHikakuTaishakuOutputMeisaiRow
                ' Every field of the output row comes from settingDataRow, the first order row of
                ' the line, together with the sums in the work tables.
                meisaiRow = meisaiDs.C_ZaiNikiHikakuTaishakuOutputMeisai.NewC_ZaiNikiHikakuTaishakuOutputMeisaiRow

                meisaiRow.Tsukisu = tsukisu
                meisaiRow.HyoKbn = settingDataRow.HyoKbn '表区分
                meisaiRow.GyoRenban = settingDataRow.GyoRenban
                meisaiRow.GyoKbn = settingDataRow.GyoKbn '行区分

                '科目名称(左)括弧 , 科目名称(右)括弧をセットする
                Select Case settingDataRow.NameKakkoKbn
                    ' NameKakkoKbn picks the bracket pair around the name. Any value other than
                    ' "0" to "3" leaves both bracket fields unset.
                    Case "0"
                        meisaiRow.KamokuNameLeftKakko = String.Empty
                        meisaiRow.KamokuNameRightKakko = String.Empty
                    Case "1"
                        meisaiRow.KamokuNameLeftKakko = "【"
                        meisaiRow.KamokuNameRightKakko = "】"
                    Case "2"
                        meisaiRow.KamokuNameLeftKakko = "〔"
                        meisaiRow.KamokuNameRightKakko = "〕"
                    Case "3"
                        meisaiRow.KamokuNameLeftKakko = "（"
                        meisaiRow.KamokuNameRightKakko = "）"
                End Select

                '科目名(項目編集項目の名称区分により設定する科目名が異なる)Du用設定に合わせて変更
                If settingDataRow.NameKbn.Equals("0") Then

                    If settingDataRow.GyoKbn.Equals("0") Then '科目行の場合
                        ' With NameKbn "0" the name follows the row type: account display name for
                        ' GyoKbn 0 and total display name for GyoKbn 2. With NameKbn "1" the
                        ' specified name is used. In each case RemoveSpace is applied.
                        meisaiRow.KamokuName = Strings.RemoveSpace(settingDataRow.KamokuHyojiName)
                    ElseIf settingDataRow.GyoKbn.Equals("2") Then '合計行の場合
                        meisaiRow.KamokuName = Strings.RemoveSpace(settingDataRow.GokeiHyojiName)
                    End If

                ElseIf settingDataRow.NameKbn.Equals("1") Then

                    '指定名称(ひらがな・漢字)をセットする
                    meisaiRow.KamokuName = Strings.RemoveSpace(settingDataRow.ShiteiHyojiNameH)
                End If

                '科目コードをセットする 
                If settingDataRow.GyoKbn.Equals("0") Then  '科目行の場合のみセットする

                    ' The CodeOutputKbn setting only applies when more than one account row was
                    ' collected for this line. With zero or one account, the order row's
                    ' KamokuCodeChar is always shown.
                    If 1 < tokiKamokuZandakaWork.C_ZaiKamokuZandaka.Count Then

                        If settingDataRow.CodeOutputKbn.Equals("0") Then '科目出力区分：出力
                            '出力する
                            meisaiRow.KamokuCode = "****"
                        Else
                            '出力しない
                            meisaiRow.KamokuCode = settingDataRow.KamokuCodeChar   '科目コード  
                        End If
                    Else

                        '無条件で出力(ABC計算、期中計算の出力で科目が一つの場合は科目コードを表示する)
                        meisaiRow.KamokuCode = settingDataRow.KamokuCodeChar   '科目コード  
                    End If

                ElseIf settingDataRow.GyoKbn.Equals("2") Then '合計行の場合
                    ' Total lines carry no account code, so the field is set to null.
                    meisaiRow.SetKamokuCodeNull()
                End If

                '期首残額
                If settingDataRow.GyoKbn.Equals("0") Then '科目行の場合

                    ' Sums KishuZandaka over every account row collected for the line. Those rows
                    ' may already have been negated one by one through KamokuTotalSeifuKbn during
                    ' collection.
                    meisaiRow.KishuZanKingaku = _
                        NDec(tokiKamokuZandakaWork.C_ZaiKamokuZandaka.Compute( _
                                                    String.Format("SUM({0})", "KishuZandaka"), Nothing))

                ElseIf settingDataRow.GyoKbn.Equals("2") Then '合計行の場合

                    meisaiRow.KishuZanKingaku = _
                        NDec(tokiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.Compute( _
                                                    String.Format("SUM({0})", "KishuZandaka"), Nothing))
                End If
                '科目が負債の場合金額を反転させる
                If settingDataRow.SeifuKbn.Equals("M") Then
                    ' This line-level sign flip uses SeifuKbn and is applied to the sum. It is
                    ' separate from the per-account KamokuTotalSeifuKbn flip done during
                    ' collection.
                    meisaiRow.KishuZanKingaku = -meisaiRow.KishuZanKingaku
                End If

                '期首構成比
                If kishuZanKingakuMinus <> 0 Then
                    ' The ratio is the line amount as a percentage of the asset total, put through
                    ' Math.RoundDown to 2 places. Example: 1,234,567 against 5,000,000 gives
                    ' 24.69134 before rounding. When the denominator is 0 the ratio is not set.
                    meisaiRow.KishuZanKoseihi = Math.RoundDown(meisaiRow.KishuZanKingaku / kishuZanKingakuMinus * 100, 2)
                    '計算上の桁溢れのチェック
                    If 10000 <= meisaiRow.KishuZanKoseihi Then
                        ' The cap holds any ratio of 10000 or more at 9999.99. Negative ratios are
                        ' not limited.
                        meisaiRow.KishuZanKoseihi = 9999.99D
                    End If
                End If


                '前期末残額
                If zenkiOutput.Equals(ZenkiOutputKimatsuZandaka) Then

                    If settingDataRow.GyoKbn.Equals("0") Then '科目行の場合

                        ' Term-end mode sums the previous term's month-13 column over the
                        ' collected rows. Same-month mode, below, sums the previous term's column
                        ' for the current month.
                        meisaiRow.ZenZanKingaku = _
                            NDec(zenkiKamokuZandakaWork.C_ZaiKamokuZandaka.Compute( _
                                                    String.Format("SUM({0})", selectTsukisu), Nothing))
                    ElseIf settingDataRow.GyoKbn.Equals("2") Then '合計行の場合

                        meisaiRow.ZenZanKingaku = _
                            NDec(zenkiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.Compute( _
                                                    String.Format("SUM({0})", selectTsukisu), Nothing))
                    End If
                    '前期同月残額
                ElseIf zenkiOutput.Equals(ZenkiOutputDoGetsuZandaka) Then

                    If settingDataRow.GyoKbn.Equals("0") Then '科目行の場合

                        meisaiRow.ZenZanKingaku = _
                            NDec(zenkiKamokuZandakaWork.C_ZaiKamokuZandaka.Compute( _
                                                    String.Format("SUM({0})", tsukiZandakaCommand), Nothing))
                    ElseIf settingDataRow.GyoKbn.Equals("2") Then '合計行の場合

                        meisaiRow.ZenZanKingaku = _
                            NDec(zenkiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.Compute( _
                                                    String.Format("SUM({0})", tsukiZandakaCommand), Nothing))
                    End If
                End If
                '科目が負債の場合金額を反転させる
                If settingDataRow.SeifuKbn.Equals("M") Then
                    meisaiRow.ZenZanKingaku = -meisaiRow.ZenZanKingaku
                End If

                '前期構成比
                If zenZanKingakuMinus <> 0 Then
                    ' Same rule as the opening ratio, with the previous-term asset amount as the
                    ' denominator.
                    meisaiRow.ZenZanKoseihi = Math.RoundDown(meisaiRow.ZenZanKingaku / zenZanKingakuMinus * 100, 2)
                    '計算上の桁溢れのチェック
                    If 10000 <= meisaiRow.ZenZanKoseihi Then
                        meisaiRow.ZenZanKoseihi = 9999.99D
                    End If
                End If

                '当月残額
                If settingDataRow.GyoKbn.Equals("0") Then '科目行の場合

                    ' The current amount is the sum of this month's column over the collected
                    ' current-term rows.
                    meisaiRow.TokiKingaku = _
                        NDec(tokiKamokuZandakaWork.C_ZaiKamokuZandaka.Compute( _
                                                String.Format("SUM({0})", tsukiZandakaCommand), Nothing))

                ElseIf settingDataRow.GyoKbn.Equals("2") Then '合計行の場合

                    meisaiRow.TokiKingaku = _
                        NDec(tokiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.Compute( _
                                                String.Format("SUM({0})", tsukiZandakaCommand), Nothing))
                End If
                '科目が負債なら反転させる
                If settingDataRow.SeifuKbn.Equals("M") Then
                    meisaiRow.TokiKingaku = -meisaiRow.TokiKingaku
                End If

                '当月構成比
                If tokiKingakuMinus <> 0 Then
                    meisaiRow.TokiKoseihi = Math.RoundDown(meisaiRow.TokiKingaku / tokiKingakuMinus * 100, 2)
                    '計算上の桁溢れのチェック
                    If 10000 <= meisaiRow.TokiKoseihi Then
                        meisaiRow.TokiKoseihi = 9999.99D
                    End If
                End If

                '前年月次比較増減
                meisaiRow.ZenkihiZogen = meisaiRow.TokiKingaku - meisaiRow.ZenZanKingaku

                '計算上の桁溢れのチェック
                If meisaiRow.ZenZanKingaku <> 0 Then
                    ' Hiritsu compares the current amount with the previous amount as a percentage
                    ' and is left unset when the previous amount is 0. For "M" lines both values
                    ' are already negated, so the ratio is unaffected.
                    meisaiRow.Hiritsu = Math.RoundDown(meisaiRow.TokiKingaku / meisaiRow.ZenZanKingaku * 100, 2)
                    If 10000 <= meisaiRow.Hiritsu Then
                        meisaiRow.Hiritsu = 9999.99D
                    End If
                End If

                '当年度対比増減
                meisaiRow.TokiZogen = meisaiRow.TokiKingaku - meisaiRow.KishuZanKingaku

                ' KasenKbn is copied here and may be raised later by the pass after the loop.
                meisaiRow.KasenKbn = settingDataRow.KasenKbn '加千区分

                ' AmikakeKbn takes settingDataRow.KasenKbn at this point, so the later KasenKbn
                ' pass does not change it.
                meisaiRow.AmikakeKbn = settingDataRow.KasenKbn '網掛区分

                '期首残額、前期残額、当月残額、対前年度増減、当年度対比増減がすべて0円の時は行を出力対象から外す
                If meisaiRow.KishuZanKingaku <> 0 OrElse _
                    meisaiRow.ZenZanKingaku <> 0 OrElse _
                    meisaiRow.TokiKingaku <> 0 OrElse _
                    meisaiRow.ZenkihiZogen <> 0 OrElse _
                    meisaiRow.TokiZogen <> 0 Then

                    '単位：千円の場合
                    If tanni = KingakuTanni1000Yen Then
                        '期首残額
                        meisaiRow.KishuZanKingaku = Math.RoundDown(meisaiRow.KishuZanKingaku / 1000, 0)
                        '前期残額
                        meisaiRow.ZenZanKingaku = Math.RoundDown(meisaiRow.ZenZanKingaku / 1000, 0)
                        '当月残額
                        meisaiRow.TokiKingaku = Math.RoundDown(meisaiRow.TokiKingaku / 1000, 0)
                        '対前年度増減
                        meisaiRow.ZenkihiZogen = Math.RoundDown(meisaiRow.ZenkihiZogen / 1000, 0)
                        '当年度対比増減
                        meisaiRow.TokiZogen = Math.RoundDown(meisaiRow.TokiZogen / 1000, 0)
                    End If

                    ' The zero check above uses yen amounts. A line of 400 yen is therefore kept
                    ' but shows 0 in thousand-yen mode. Each field is divided by 1000 on its own,
                    ' so the shown difference need not equal the difference of the shown amounts.
                    ' The ratios were computed earlier on the yen values.
                    meisaiDs.C_ZaiNikiHikakuTaishakuOutputMeisai.AddC_ZaiNikiHikakuTaishakuOutputMeisaiRow(meisaiRow)

                End If

                '帳票出力(Du)テーブルの科目がnullでなくても科目の行が変わった場合に科目を初期化する必要がある。
                '上記の処理を行うことで行毎に科目を初期化しているため、帳票出力(Du)テーブルがnullでない場合の
                '科目行と合計行の科目をまとめるために一行の終わりでクリアしておく
                tokiKamokuZandakaWork.C_ZaiKamokuZandaka.Clear()
                ' Clearing the work tables here, before the next row is imported below, makes the
                ' next line start from an empty set of collected rows.
                zenkiKamokuZandakaWork.C_ZaiKamokuZandaka.Clear()
                tokiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.Clear()
                zenkiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.Clear()

                ' The row that ended this line becomes the head of the next line. Further down in
                ' the same pass it is also imported into the work tables just cleared.
                settingDataRow = nextSettingDataRow
            End If

            '帳票出力(Du)テーブルの科目がnullでなければそのデータの科目行、計算行かを確認し内部で使用するテーブルにデータを入れる
            If i <= Me.selectVChohyoOrderEx.Length - 1 Then

                ' Each order row is looked up by its InyoKamokuNaibuID in the per-call copies. Its
                ' current and previous rows are then added to the work tables for the line being
                ' collected.
                If nextSettingDataRow.GyoKbn.Equals("0") Then '科目行の場合

                    '科目残高テーブル検索用文字列の取得
                    Dim kamokuZandakaFilter As String = String.Format("KamokuNaibuID = {0}", nextSettingDataRow.InyoKamokuNaibuID)

                    '該当レコードを検索
                    kamokuZandakaRow = CType( _
                            tokiKamokuZandakaClone.C_ZaiKamokuZandaka.Select(kamokuZandakaFilter)(0), _
                                        CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)

                    Dim ZenNendoKingaku As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                    ZenNendoKingaku = CType( _
                            zenkiKamokuZandakaClone.C_ZaiKamokuZandaka.Select(kamokuZandakaFilter)(0), _
                                CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)

                    '残高がすべて0円の科目は出力対象外
                    If kamokuZandakaRow.KishuZandaka = 0 Then

                        ' An account is skipped only when its opening balance, its current month
                        ' and the previous term's same month are all 0. The previous term-end
                        ' column is not checked.
                        If NDec(kamokuZandakaRow.Item(tsukiZandakaCommand)) = 0 AndAlso _
                           NDec(ZenNendoKingaku.Item(tsukiZandakaCommand)) = 0 Then
                            '行の先頭の科目であれば行データをクリアする
                            If settingDataRow Is nextSettingDataRow Then
                                ' If the skipped account was chosen as the head of a new line, the
                                ' head is cleared. The next row then becomes the head, or ends the
                                ' line if its keys differ.
                                settingDataRow = Nothing
                            End If
                            ' Continue For skips the import, so the account adds nothing to the
                            ' line's sums.
                            Continue For
                        End If
                    End If

                    ' KamokuTotalSeifuKbn "M" negates this account before it is summed. The change
                    ' lands on the per-call copy rows, so the fields stay unchanged.
                    If nextSettingDataRow.KamokuTotalSeifuKbn.Equals("M") Then
                        kamokuZandakaRow.KishuZandaka = -kamokuZandakaRow.KishuZandaka
                        ZenNendoKingaku.KishuZandaka = -ZenNendoKingaku.KishuZandaka
                        kamokuZandakaRow(tsukiZandakaCommand) = -NDec(kamokuZandakaRow.Item(tsukiZandakaCommand))
                        ZenNendoKingaku(tsukiZandakaCommand) = -NDec(ZenNendoKingaku.Item(tsukiZandakaCommand))

                        ' For month 13, tsukiZandakaCommand and selectTsukisu name the same
                        ' column, which was already negated just above. A second negation would
                        ' restore the original sign.
                        If tsukisu <> 13 Then
                            ZenNendoKingaku.Item(selectTsukisu) = -NDec(ZenNendoKingaku.Item(selectTsukisu))
                        End If
                    End If

                    ' ImportRow copies the possibly negated rows into the work tables. The SUM
                    ' computations read from those tables when the line is written.
                    tokiKamokuZandakaWork.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow)
                    zenkiKamokuZandakaWork.C_ZaiKamokuZandaka.ImportRow(ZenNendoKingaku)

                ElseIf nextSettingDataRow.GyoKbn.Equals("2") Then '合計行の場合

                    ' Total rows are imported without the zero check or the sign flip used for
                    ' account rows.
                    Dim selectGokeiKamoku As String = String.Format("GokeiNaibuID = {0}", nextSettingDataRow.InyoKamokuNaibuID)

                    '合計科目別行データの追加
                    Dim gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                    gokeiKamokuZandakaRow = CType( _
                        tokiGokeiZandakaClone.C_ZaiGokeiKamokuZandaka.Select(selectGokeiKamoku)(0), _
                                CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow)
                    Dim ZenNendoGokeiKingaku As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                    ZenNendoGokeiKingaku = CType( _
                        zenkiGokeiZandakaClone.C_ZaiGokeiKamokuZandaka.Select(selectGokeiKamoku)(0), _
                                    CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow)

                    ' Current and previous total rows are imported together, so both work tables
                    ' hold matching rows for the line.
                    tokiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.ImportRow(gokeiKamokuZandakaRow)
                    zenkiGokeiZandakaWork.C_ZaiGokeiKamokuZandaka.ImportRow(ZenNendoGokeiKingaku)
                End If
            End If

        Next

        '各行の加千区分を作成(次の行の加千区分の方が大きい値なら加千区分を合わせる)
        Dim numberOfRow As Integer = meisaiDs.C_ZaiNikiHikakuTaishakuOutputMeisai.Count - 2
        ' Each row takes the next row's KasenKbn when that value is larger. Row i is checked
        ' before row i+1 changes, so it compares against the next row's own value. With fewer than
        ' two rows the loop does not run.
        For i As Integer = 0 To numberOfRow
            If meisaiDs.C_ZaiNikiHikakuTaishakuOutputMeisai(i).KasenKbn < meisaiDs.C_ZaiNikiHikakuTaishakuOutputMeisai(i + 1).KasenKbn Then
                meisaiDs.C_ZaiNikiHikakuTaishakuOutputMeisai(i).KasenKbn = meisaiDs.C_ZaiNikiHikakuTaishakuOutputMeisai(i + 1).KasenKbn
            End If
        Next

        ' The returned table holds only lines that passed the nonzero check, in the sorted order
        ' of the report rows.
        Return meisaiDs
    End Function

End Class
