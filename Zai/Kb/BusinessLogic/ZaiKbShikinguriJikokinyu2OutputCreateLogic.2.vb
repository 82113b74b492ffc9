' Builds the data for a month-by-month cash-flow report, giving one header, detail, fund-use and
' effective-interest dataset for each month in a requested range. CreateReportData first loads the
' output style, period data, account and total-account balances, cash-flow settings and account
' and total-account definitions into class-level fields. It stops early with OutputDataFlg False
' when period or balance data comes back empty. It then walks the months from tsukisuFrom to
' tsukisuTo, filling the header through MakeHeaderData and handing the loaded arrays to the other
' builders. All loading must finish before that loop, and ReleaseClassMemberVariables runs only
' after the result has taken the per-month arrays.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogic
    Inherits BusinessLogicBase

    '期基本情報データクラス

    '勘定科目残高データクラス

    '合計科目残高データクラス

    '資金繰りデータクラス

    '勘定科目クラス

    '合計科目クラス

    Public Function CreateReportData(userContext As UserContextData, tsukisuFrom As Integer, tsukisuTo As Integer) As ZaiShikinguriJikokinyu2OutputResultData

        ' Number of months to output, inclusive of both ends: tsukisuFrom 4 and tsukisuTo 6 give 6
        ' - 4 + 1 = 3.
        Dim tsukiCnt As Integer

        Dim resultData As New ZaiShikinguriJikokinyu2OutputResultData
        ' Only the first style row is used, so the query must return at least one row or indexing
        ' row 0 fails.
        resultData.OutputStyleDs = New ZaiOutputStyleDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Dim outputStyle As ZaiOutputStyleData.M_ZaiOutputStyleRow = resultData.OutputStyleDs.M_ZaiOutputStyle(0)

        ' お金の経緯表（簡易版）2 の作成区分をLogicフラグにセット
        If outputStyle.KbShikinguri2KessanShiwakeKbn = False Then
            ' kessanFlg is a class-level flag that simply mirrors the style's
            ' KbShikinguri2KessanShiwakeKbn setting, so the chosen creation mode outlives this
            ' block without keeping the style row around.
            kessanFlg = False
        Else
            kessanFlg = True
        End If

        '********************************************
        'データアクセスへの引き渡し用情報作成
        '********************************************
        Dim zaiTsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' Period data is fetched with arguments 1 and 2 into slots 0 and 1. An empty result for
        ' either returns at once with OutputDataFlg False and no datasets, and the Finally block
        ' still drops the logic object on that early Return.
        Try
            For count As Integer = 1 To 2 Step 1
                tsukisuData(count - 1) = zaiTsukisuLogic.GetTsukiInfo(userContext, count)
                If tsukisuData(count - 1).C_ZaiTsukisu.Count.Equals(0) Then
                    'データが存在しない場合、出力終了
                    resultData.OutputDataFlg = False
                    Return resultData
                End If
            Next
        Finally
            zaiTsukisuLogic = Nothing
        End Try

        '指定期間分ループ
        tsukiCnt = tsukisuTo - tsukisuFrom + 1

        '****************************
        '勘定科目残高を取得
        '****************************
        Dim zaiKanjoKamokuZandakaLogic As New ZaiFw2ZandakaLogic
        ' Account balances are fetched with arguments 0 to 2 into the matching slots 0 to 2, under
        ' the same stop-on-empty rule as the period data.
        Try
            For count As Integer = 0 To 2 Step 1
                kamokuZanData(count) = zaiKanjoKamokuZandakaLogic.GetKamokuZandakaInfo(userContext, count, Nothing, Nothing, 0)
                If kamokuZanData(count).C_ZaiKamokuZandaka.Count.Equals(0) Then
                    'データが存在しない場合、出力終了
                    resultData.OutputDataFlg = False
                    Return resultData
                End If
            Next
        Finally
            zaiKanjoKamokuZandakaLogic = Nothing
        End Try

        '****************************
        '合計科目残高を取得
        '****************************
        Dim zaiGokeiZandakaLogic As New ZaiFw2ZandakaLogic
        ' Total-account balances follow the same pattern, with arguments 0 to 2 in slots 0 to 2,
        ' and stop on the first empty table.
        Try
            For count As Integer = 0 To 2 Step 1
                gokeiZanData(count) = zaiGokeiZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, count)
                If gokeiZanData(count).C_ZaiGokeiKamokuZandaka.Count.Equals(0) Then
                    'データが存在しない場合、出力終了
                    resultData.OutputDataFlg = False
                    Return resultData
                End If
            Next
        Finally
            zaiGokeiZandakaLogic = Nothing
        End Try

        '****************************
        '資金繰りを取得
        '****************************
        m_shikinguriData = New ZaiShikinGuriDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '*******************************
        '勘定科目を取得
        '*******************************
        Dim kanjoLogic As New ZaiFwKanjoKamokuLogic
        ' Each call looks up account data by an element identifier string and stores it in a
        ' class-level field. Of these, only rangeSknGenkinAndRyudoseiYokin is passed explicitly
        ' further down in this method.
        rangeGenkin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeGenkin")
        rangeUketoritegata = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUketoritegata")
        rangeUrikakekin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUrikakekin")
        rangeMishukin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeMishukin")
        rangeGenkaShokyakuRuikei = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeGenkaShokyakuRuikei")
        rangeShiharaitegata = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShiharaitegata")
        rangeEigyogaiShiharaiTegata = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeEigyogaiShiharaiTegata")
        rangekaikakekin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "Rangekaikakekin")
        rangeTankiKariirekin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeTankiKariirekin")
        rangeMibaraikin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeMibaraikin")
        waribikiTegata = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "WaribikiTegata")
        rangeChokikariirekin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeChokikariirekin")
        rangeShihonkinMotoirekin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShihonkinMotoirekin")
        rangeShiharaiRisoku = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShiharaiRisoku")
        rangeUketoriRisoku = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUketoriRisoku")
        rangeKoteiShisanAsshuku = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKoteiShisanAsshuku")
        rangeGensonSonshitsuRuikei = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeGensonSonshitsuRuikei")
        rangeSknGenkinAndRyudoseiYokin = kanjoLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSknGenkinAndRyudoseiYokin")
        kanjoLogic = Nothing

        '*******************************
        '合計科目を取得
        '*******************************
        Dim goukeiLogic As New ZaiFwGokeiKamokuLogic
        ' Total-account definitions are looked up by element identifier in the same way and kept
        ' in class-level fields, and none of them is referenced again in this method.
        gokeiRyudoseiYokin = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RyudoseiYokin")
        gokeiKoteiseiYokin = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KoteiseiYokin")
        gokeiTanaoroshiShisan = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TanaoroshiShisan")
        gokeiKoteiShisan = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KoteiShisan")
        gokeiShisan = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        gokeiFusai = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusai")
        gokeiJunShisan = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        gokeiEigyoSaiken = goukeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyoSaiken")
        goukeiLogic = Nothing

        '******************************
        '帳票データの作成
        '******************************
        Dim shikinguriJikokinyu2HeaderData(tsukiCnt - 1) As CZaiShikinguriJikokinyu2HeaderData
        ' Each per-month array has tsukiCnt slots, with slot i holding month tsukisuFrom + i. A
        ' tsukiCnt of 0 yields empty arrays and the loop below never runs.
        Dim shikinguriJikokinyu2MeisaiData(tsukiCnt - 1) As CZaiShikinguriJikokinyu2MeisaiData
        Dim shikintsukaimichi2MeisaiData(tsukiCnt - 1) As CZaiJikokinyuShikintsukaimichi2MeisaiData
        Dim kinyukikanJisshitsukinri2MeisaiData(tsukiCnt - 1) As CZaiKinyukikanJisshitsukinri2MeisaiData

        For i As Integer = 0 To tsukiCnt - 1 Step 1

            shikinguriJikokinyu2HeaderData(i) = New CZaiShikinguriJikokinyu2HeaderData
            shikinguriJikokinyu2MeisaiData(i) = New CZaiShikinguriJikokinyu2MeisaiData
            shikintsukaimichi2MeisaiData(i) = New CZaiJikokinyuShikintsukaimichi2MeisaiData
            kinyukikanJisshitsukinri2MeisaiData(i) = New CZaiKinyukikanJisshitsukinri2MeisaiData
            ' tsukisu is a class-level field, not a local: with tsukisuFrom 4, pass i = 2 sets it
            ' to 6.
            tsukisu = tsukisuFrom + i

            '********************************************************************************************
            'お金の経緯表（簡易版）2ヘッダー部データの作成
            '********************************************************************************************
            Dim shikinguriJikokinyu2Header As CZaiShikinguriJikokinyu2HeaderData.C_ZaiShikinguriJikokinyu2HeaderRow = shikinguriJikokinyu2HeaderData(i).C_ZaiShikinguriJikokinyu2Header.NewC_ZaiShikinguriJikokinyu2HeaderRow
            ' The row comes from this month's own header table and is filled by MakeHeaderData,
            ' and it joins the table only at the Add call. The header always uses tsukisuData(0),
            ' the period data fetched with argument 1.
            shikinguriJikokinyu2Header = MakeHeaderData(userContext, tsukisu, tsukisuData(0), shikinguriJikokinyu2Header)
            shikinguriJikokinyu2HeaderData(i).C_ZaiShikinguriJikokinyu2Header.AddC_ZaiShikinguriJikokinyu2HeaderRow(shikinguriJikokinyu2Header)

            '********************************************************************************************
            'お金の経緯表（簡易版）2明細部データの作成
            '********************************************************************************************
            tsukisu = tsukisuFrom + i
            ' The detail builder gets the month, the whole period array, the
            ' cash-and-liquid-deposit account range and the account balances, and its return value
            ' replaces the freshly created dataset. The fund-use and interest builders that follow
            ' are given no month argument.
            shikinguriJikokinyu2MeisaiData(i) = MakeMeisaiData(userContext, tsukisu, tsukisuData, rangeSknGenkinAndRyudoseiYokin, kamokuZanData, shikinguriJikokinyu2MeisaiData(i))

            '********************************************************************************************
            '資金使途データの作成
            '********************************************************************************************
            shikintsukaimichi2MeisaiData(i) = MakeMeisaiTukaimichiData(userContext, tsukisuData, kamokuZanData, shikintsukaimichi2MeisaiData(i))

            '********************************************************************************************
            '実質金利データの作成
            '********************************************************************************************
            kinyukikanJisshitsukinri2MeisaiData(i) = MakeMeisaiKinriData(userContext, tsukisuData, kamokuZanData, kinyukikanJisshitsukinri2MeisaiData(i))
        Next
        ' The result flag is copied from the class-level isOutputDataFlg, which nothing in this
        ' method sets.
        resultData.OutputDataFlg = isOutputDataFlg
        resultData.ShikinguriJikokinyu2HeaderDs = shikinguriJikokinyu2HeaderData
        resultData.ShikinguriJikokinyu2MeisaiDs = shikinguriJikokinyu2MeisaiData
        resultData.JikokinyuShikintsukaimichi2MeisaiDs = shikintsukaimichi2MeisaiData
        resultData.KinyukikanJisshitsukinri2MeisaiDs = kinyukikanJisshitsukinri2MeisaiData

        '********************************************************************************************
        'クラス変数の開放
        '********************************************************************************************
        ReleaseClassMemberVariables()

        ' The result carries the same array objects built in the loop, with one dataset per month
        ' in each.
        Return resultData

    End Function

    ''' <summary>
    ''' お金の経緯表（簡易版）2ヘッダー情報作成処理
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="shikinguriJikokinyu2HeaderRow">お金の経緯表（簡易版）2ヘッダー情報</param>
    ''' <returns>お金の経緯表（簡易版）2ヘッダー情報</returns>
    Private Function MakeHeaderData(userContext As UserContextData, tsukisu As Integer, tsukisuData As CZaiTsukisuData, shikinguriJikokinyu2HeaderRow As CZaiShikinguriJikokinyu2HeaderData.C_ZaiShikinguriJikokinyu2HeaderRow) As CZaiShikinguriJikokinyu2HeaderData.C_ZaiShikinguriJikokinyu2HeaderRow

        ' The filter string is assembled piece by piece, e.g. month 6 gives "KiKbn = 1 AND YukoKbn
        ' = 1 AND Tsukisu = 6".
        Dim swWhere As New Text.StringBuilder
        Dim dateLogic As New DateUtil
        swWhere = New Text.StringBuilder
        Dim janWareki As JapaneseEra

        '*********************************************
        '期基本情報データクラスの取得
        '*********************************************
        swWhere.Append("KiKbn = 1")
        swWhere.Append(" AND YukoKbn = 1") '有効フラグ
        swWhere.Append(" AND Tsukisu = ")
        swWhere.Append(tsukisu)

        ' Matches go into the class-level tsukisuDataRow and only element 0 is read. A month with
        ' no matching valid row therefore makes the later KikanTo and Tsukisu reads fail.
        tsukisuDataRow = CType(tsukisuData.C_ZaiTsukisu.Select(swWhere.ToString), CZaiTsukisuData.C_ZaiTsukisuRow())

        ' The caller's row is filled in place, and the same object is returned.
        shikinguriJikokinyu2HeaderRow.NKomonsakiCode = userContext.Komonsaki.KomonsakiID
        shikinguriJikokinyu2HeaderRow.NKomonsakiName = userContext.Komonsaki.Name

        'お金の経緯表（簡易版）2ヘッダー部(From事業年度)
        janWareki = dateLogic.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        ' Era and year come from the Japanese-era conversion, while month and day are taken
        ' straight from the original fiscal-year start date.
        shikinguriJikokinyu2HeaderRow.FromJigyoNendoEra = janWareki.Era
        shikinguriJikokinyu2HeaderRow.NFromJigyoNendoYear = janWareki.Year
        shikinguriJikokinyu2HeaderRow.NFromJigyoNendoMonth = userContext.Komonsaki.FromJigyoNendo.Month
        shikinguriJikokinyu2HeaderRow.NFromJigyoNendoDay = userContext.Komonsaki.FromJigyoNendo.Day

        'お金の経緯表（簡易版）2ヘッダー部(To事業年度)
        janWareki = dateLogic.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        ' The fiscal-year end is split the same way, with era and year from the conversion and
        ' month and day from the date itself.
        shikinguriJikokinyu2HeaderRow.ToJigyoNendoEra = janWareki.Era
        shikinguriJikokinyu2HeaderRow.NToJigyoNendoYear = janWareki.Year
        shikinguriJikokinyu2HeaderRow.NToJigyoNendoMonth = userContext.Komonsaki.ToJigyoNendo.Month
        shikinguriJikokinyu2HeaderRow.NToJigyoNendoDay = userContext.Komonsaki.ToJigyoNendo.Day

        '期別
        janWareki = dateLogic.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
        ' The output period label is based on the end date (KikanTo) of the matched period row,
        ' and here the month also comes from the era result.
        shikinguriJikokinyu2HeaderRow.OutputEra = janWareki.Era
        shikinguriJikokinyu2HeaderRow.NOutputNen = janWareki.Year
        shikinguriJikokinyu2HeaderRow.NOutputTsuki = janWareki.Month

        '月数
        If tsukisu <> 13 Then
            ' Months other than 13 print the matched row's Tsukisu with "ヶ", e.g. 6 gives "6ヶ".
            ' The filter guarantees that value equals tsukisu, and month 13 is labelled 決算
            ' instead.
            shikinguriJikokinyu2HeaderRow.OutputTsukisu = CStr((tsukisuDataRow(0).Tsukisu)) & "ヶ"
        Else
            shikinguriJikokinyu2HeaderRow.OutputTsukisu = "決算"
        End If

        ' Returns the row passed in, now filled, so the caller can add it to its header table.
        Return shikinguriJikokinyu2HeaderRow

    End Function

End Class
