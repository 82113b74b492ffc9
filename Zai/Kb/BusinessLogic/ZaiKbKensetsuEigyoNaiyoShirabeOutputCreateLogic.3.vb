' Builds the printable header and detail datasets for one report run of a construction business,
' one pair per month index from tsukisuFrom to tsukisuTo. It returns them together with the output
' style, the office name and the industry code. CreateReportData first loads settings and resolves
' nineteen account definitions and nineteen total-account definitions by string ID. It then
' fetches balance datasets for periods 1, 2 and 3 and reduces each definition against each period
' into row arrays held in variables declared outside the method. Those rows are handed once to six
' table-building calls; after that, the month loop calls SetHeaderData and SetMeisaiData, and a
' final scan sets OutputDataFlg.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports System.Data.SqlClient

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "建設事業の場合の 帳票生成"


    ''' <summary>
    ''' Returns one header dataset and one detail dataset per month index, where month index runs
    ''' from tsukisuFrom to tsukisuTo inclusive, for the office and client in userContext. All
    ''' balance work is done once up front and is shared by every month; only SetHeaderData and
    ''' SetMeisaiData receive the month index. For a non-empty report, tsukisuTo must not be below
    ''' tsukisuFrom. For example, tsukisuFrom = 4 and tsukisuTo = 6 yield three dataset pairs, for
    ''' month indexes 4, 5 and 6.
    ''' </summary>
    Public Function CreateReportData(
        userContext As UserContextData,
        tsukisuFrom As Integer,
        tsukisuTo As Integer
    ) As ZaiKbEigyoNaiyoShirabeOutputResultData

        ''戻り値生成
        Dim result As New ZaiKbEigyoNaiyoShirabeOutputResultData
        ' VB array bounds are upper bounds, so this array holds tsukisuTo - tsukisuFrom + 1 slots.
        ' With tsukisuFrom = 1 and tsukisuTo = 12, the upper bound is 11 and there are twelve
        ' slots, numbered 0 to 11. When tsukisuTo equals tsukisuFrom - 1, the array is empty and
        ' no month is built.
        Dim OutputDs(tsukisuTo - tsukisuFrom) As CZaiEigyoNaiyoShirabeHeaderData '帳票１(印刷)用データセット
        ' Sized exactly like OutputDs, so slot i in both arrays describes the same month index
        ' tsukisuFrom + i. The final nonzero-amount scan walks this array.
        Dim OutputDs2(tsukisuTo - tsukisuFrom) As CZaiEigyoNaiyoShirabeMeisaiData  '帳票２（印刷用） データセット
        ' Reused across loop iterations; each iteration points it at a freshly created row before
        ' filling it, so no row is shared between months.
        Dim OutputHeadDr As CZaiEigyoNaiyoShirabeHeaderData.C_ZaiEigyoNaiyoShirabeHeaderRow
        Dim dac As New ZaiOutputStyleDac
        ' The output style layout is keyed by office ID and client internal ID. It must be loaded
        ' before the summary calls below, because every GetSummaryKamokuZandaka call and every
        ' SetMeisaiData call receives it. It is also returned unchanged as OutputStyleDs.
        Dim OutputStyleData As ZaiOutputStyleData

        '出力設定行データレイアウト取得
        OutputStyleData = CType(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiOutputStyleData)

        '自事務所情報取得
        Dim jimushoDac As New CmmJimushoInfoDac
        ' Office information is loaded with the same two keys as the output style. Only its first
        ' row is read, to supply the office name placed in the result.
        Dim jimushoData As CmmJimushoInfoData
        jimushoData = CType(jimushoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), CmmJimushoInfoData)
        ' Runs on the loaded office data before the first row is taken. The JimushoName copied
        ' into the result at the end is therefore read after this call has had its effect.
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoData)
        Dim jimushoDr As CmmJimushoInfoData.M_CmmJimushoInfoRow
        ' Rows(0) requires at least one office row. An empty table makes this line throw
        ' IndexOutOfRangeException before any balance work starts.
        jimushoDr = CType(jimushoData.M_CmmJimushoInfo.Rows(0), CmmJimushoInfoData.M_CmmJimushoInfoRow)


        Dim basicDac As New ZaiBasicInfoDac
        ' Basic information for the same office and client. Only the GyoshuKbn of its first row is
        ' used, and it is copied into the result at the very end.
        Dim basicData As ZaiBasicInfoData
        basicData = CType(basicDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)

        ' Each account definition below is resolved by a string ID and used only as the second
        ' argument of GetSummaryKamokuZandaka. Adding an account to the report means adding a
        ' lookup here, a three-period summary block below, and a parameter on the table-building
        ' call that consumes it.
        Dim zaiFwKanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
        ' The first ten lookups, down to the SettaiKosaihi definition, are summarized and passed
        ' to CreateSonotaGokeiTable. There they follow the Hankanhi total in each period's group
        ' of eleven rows.
        Dim rangeKyuryochinginKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKyuryochingin")                             '【範囲】給料賃金
        Dim rangeHanFukuriKoseihiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHanFukuriKoseihi")                         '【範囲】販売費及び一般管理費　福利厚生費
        Dim rangeHanShomohinhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHanShomohinhi")                             '【範囲】販売費及び一般管理費　消耗品費
        Dim rangeHanChidaiYachinKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHanChidaiYachin")                         '【範囲】販売費及び一般管理費　地代家賃
        Dim rangeEigyoHanGenkAshokyakuhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeEigyoHanGenkaShokyakuhi")     '【範囲】売上原価・販管費等　減価償却費
        ' Unlike its neighbours, this definition is requested with the ID HanRyohiKotsuhi rather
        ' than a Range ID. The result is still handled through the same summary path as the range
        ' accounts.
        Dim HanRyohiKotsuhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "HanRyohiKotsuhi")     '販売費及び一般管理費　旅費交通費
        Dim rangeHanTsushinhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHanTsushinhi")     '【範囲】販売費及び一般管理費　通信費
        Dim rangeHanSharyohiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHanSharyohi")     '【範囲】販売費及び一般管理費　車両費
        Dim rangeEigyoHanKokokuSendenhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeEigyoHanKokokuSendenhi") '【範囲】 売上原価・販売管理費　広告宣伝費
        Dim rangeEigyoHanSettaiKosaihiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeEigyoHanSettaiKosaihi") '【範囲】売上原価・販売管理費　接待交際費

        ' The nine lookups from here to the Hoshohi definition are summarized and passed to
        ' CreateSonotaKeihiGokeiTable. There they follow the Keihi total in each period's group of
        ' ten rows.
        Dim rangeKenKAsetsuKeihiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenKasetsuKeihi") '【範囲】【建設】 仮設経費
        Dim rangeKenDoryokuyoKonetsuhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenDoryokuyoKonetsuhi") '【範囲】【建設】 動力用水光熱費
        Dim rangeKenUnpanhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenUnpanhi") '【範囲】【建設】 運搬費
        Dim rangeKenKikaitoKeihiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenKikaitoKeihi") '【範囲】【建設】 機械等経費
        Dim rangeKenSekkeihiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenSekkeihi") '【範囲】【建設】 設計費
        Dim rangeKenRomuKanrihiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenRomuKanrihi") '【範囲】【建設】 労務管理費
        ' This definition is consumed twice: its three period rows go both to
        ' CreateJinkenRomuhiTable and to CreateSonotaKeihiGokeiTable.
        Dim rangeKenKeihiJinkenhiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenKeihiJinkenhi") '【範囲】【建設】 経費（人件費）
        ' The rows summarized from this RangeKenJimuTsushin definition are stored in the
        ' tokiRangeSeiShomohinhi, zenkiRangeSeiShomohinhi and zenzenkiRangeSeiShomohinhi
        ' variables. Those variables are the ninth item of each period's group passed to
        ' CreateSonotaKeihiGokeiTable.
        Dim rangeKenJimuTsushinKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenJimuTsushin")
        Dim rangeKenHoshohiKamoku As ZaiKanjoKamokuData = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKenHoshohi") '【建設】保証料
        ' The account lookup helper is released here, so any further account lookup has to be
        ' placed above this line.
        zaiFwKanjoKamokuLogic = Nothing
        Dim zaiFwGokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        ' Total-account definitions are resolved the same way, by string ID, but through the
        ' total-account helper. They are later matched against the total balance datasets by
        ' GetGokeiKamokuZandaka rather than by GetSummaryKamokuZandaka.
        Dim rangeKenKanseiUriagedakaKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKenKanseiUriagedaka")          '【範囲】【建設】 完成工事高
        Dim rangeKenKengyoUriagedakaKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKenKengyoUriagedaka")         '【範囲】【建設】 兼業事業売上高
        Dim rangeSeizogenkaKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeSeizogenka")          '【範囲】製造原価
        Dim rangeKenKengyoUriageGenkaKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKenKengyoUriageGenka")        '【範囲】【建設】 兼業事業売上原価
        Dim UriageSoSonekiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageSoSoneki")
        Dim HankanhiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Hankanhi")
        Dim EigyoSonnekiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyoSonneki")
        Dim EigyogaiShuekiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiShueki")
        Dim EigyogaiHiyoKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiHiyo")
        Dim KeijoSonekiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KeijoSoneki")
        Dim TokubetsuRiekiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuRieki")
        Dim TokubetsuSonshitsuKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuSonshitsu")
        Dim ZeibikimaeTokiRiekiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ZeibikimaeTokiRieki")
        Dim JinkenhiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Jinkenhi")
        Dim ZairyohiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Zairyohi")
        Dim RomuhiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Romuhi")
        Dim GaichuhiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Gaichuhi")
        Dim KeihiKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Keihi")
        Dim TokiSoSeizoHiyoKamoku As ZaiGokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSoSeizoHiyo")
        ' The total-account lookup helper is released after the last of the nineteen total
        ' lookups.
        zaiFwGokeiKamokuLogic = Nothing

        ' One balance helper serves both the account balance fetches and the total balance fetches
        ' further down. It is released only after the third total dataset has been fetched.
        Dim zaiFw2ZandakaLogic As New ZaiFw2ZandakaLogic
        ' Holds the period-1 account balances. Every toki account summary below is computed from
        ' this dataset.
        Dim KanjoKamokuZandakaDs As CZaiKamokuZandakaData
        ' Holds the period-1 total balances. It is assigned only after every account summary has
        ' finished, right before the total summaries use it.
        Dim GokeiKamokuZandakaDs As CZaiGokeiKamokuZandakaData

        ' The second argument selects the period: 1 feeds the toki variables, 2 the zenki
        ' variables and 3 the zenzenki variables. The same mapping is used for the total datasets.
        ' Passing the wrong dataset to a block would silently mix periods in the printed
        ' comparison.
        KanjoKamokuZandakaDs = zaiFw2ZandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 1)
        ' Period-2 account balances. Every zenki account summary below reads this dataset.
        Dim KanjoKamokuZandakaDsZenki As CZaiKamokuZandakaData = zaiFw2ZandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 2)
        ' Period-3 account balances. Every zenzenki account summary below reads this dataset.
        Dim KanjoKamokuZandakaDsZenzenki As CZaiKamokuZandakaData = zaiFw2ZandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 3)

        ''勘定科目残高
        GetSummaryKamokuZandaka(  '【範囲】給料賃金
                KanjoKamokuZandakaDs,
                rangeKyuryochinginKamoku,
                OutputStyleData,
                tokiRangeKyuryochingin
            )
        ' Each account follows the same three-step pattern. First, summarize the definition
        ' against a period dataset into a variable declared outside this method. Next, test that
        ' variable. Finally, keep either all of its rows or a replacement built by
        ' SetKamokuZandaka. The resulting row array is what the table-building calls receive for
        ' that account and period.
        If tokiRangeKyuryochingin IsNot Nothing Then
            ' Select() without a filter returns every row of the summary table, in table order.
            ' Casting the result to the typed row array lets the table-building calls read typed
            ' columns.
            tokiRangeKyuryochinginDataRow = CType(tokiRangeKyuryochingin.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            ' Taken when no summary dataset is present. SetKamokuZandaka receives the row
            ' variable's current value and its return replaces it. Because the variable is
            ' declared outside this method, that current value may be left over from an earlier
            ' run of CreateReportData rather than Nothing.
            tokiRangeKyuryochinginDataRow = SetKamokuZandaka(tokiRangeKyuryochinginDataRow)
        End If
        ' The same Kyuryochingin definition is summarized against the period-2 dataset, giving the
        ' second item of the zenki group in CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】給料賃金
               KanjoKamokuZandakaDsZenki,
               rangeKyuryochinginKamoku,
               OutputStyleData,
               zenkiRangeKyuryochingin
           )
        If zenkiRangeKyuryochingin IsNot Nothing Then
            zenkiRangeKyuryochinginDataRow = CType(zenkiRangeKyuryochingin.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKyuryochinginDataRow = SetKamokuZandaka(zenkiRangeKyuryochinginDataRow)
        End If
        ' Period-3 pass for Kyuryochingin, giving the second item of the zenzenki group in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】給料賃金
              KanjoKamokuZandakaDsZenzenki,
              rangeKyuryochinginKamoku,
              OutputStyleData,
              zenzenkiRangeKyuryochingin
          )
        If zenzenkiRangeKyuryochingin IsNot Nothing Then
            zenzenkiRangeKyuryochinginDataRow = CType(zenzenkiRangeKyuryochingin.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKyuryochinginDataRow = SetKamokuZandaka(zenzenkiRangeKyuryochinginDataRow)
        End If

        ' The FukuriKoseihi rows become the third item of each period's group of eleven in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　福利厚生費
              KanjoKamokuZandakaDs,
              rangeHanFukuriKoseihiKamoku,
              OutputStyleData,
              tokiRangeHanFukuriKoseihi
          )

        If tokiRangeHanFukuriKoseihi IsNot Nothing Then
            tokiRangeHanFukuriKoseihiDataRow = CType(tokiRangeHanFukuriKoseihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            ' With no summary dataset, the period-1 FukuriKoseihi rows come from SetKamokuZandaka
            ' instead, so CreateSonotaGokeiTable still receives a value in this position.
            tokiRangeHanFukuriKoseihiDataRow = SetKamokuZandaka(tokiRangeHanFukuriKoseihiDataRow)

        End If
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　福利厚生費
              KanjoKamokuZandakaDsZenki,
              rangeHanFukuriKoseihiKamoku,
              OutputStyleData,
              zenkiRangeHanFukuriKoseihi
          )

        If zenkiRangeHanFukuriKoseihi IsNot Nothing Then
            zenkiRangeHanFukuriKoseihiDataRow = CType(zenkiRangeHanFukuriKoseihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeHanFukuriKoseihiDataRow = SetKamokuZandaka(zenkiRangeHanFukuriKoseihiDataRow)

        End If
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　福利厚生費
              KanjoKamokuZandakaDsZenzenki,
              rangeHanFukuriKoseihiKamoku,
              OutputStyleData,
              zenzenkiRangeHanFukuriKoseihi
          )

        If zenzenkiRangeHanFukuriKoseihi IsNot Nothing Then
            zenzenkiRangeHanFukuriKoseihiDataRow = CType(zenzenkiRangeHanFukuriKoseihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeHanFukuriKoseihiDataRow = SetKamokuZandaka(zenzenkiRangeHanFukuriKoseihiDataRow)

        End If

        ' The Shomohinhi rows become the fourth item of each period's group in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　消耗品費
              KanjoKamokuZandakaDs,
              rangeHanShomohinhiKamoku,
              OutputStyleData,
              tokiRangeHanShomohinhi
          )

        If tokiRangeHanShomohinhi IsNot Nothing Then
            tokiRangeHanShomohinhiDataRow = CType(tokiRangeHanShomohinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeHanShomohinhiDataRow = SetKamokuZandaka(tokiRangeHanShomohinhiDataRow)

        End If
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　消耗品費
              KanjoKamokuZandakaDsZenki,
              rangeHanShomohinhiKamoku,
              OutputStyleData,
              zenkiRangeHanShomohinhi
          )

        If zenkiRangeHanShomohinhi IsNot Nothing Then
            zenkiRangeHanShomohinhiDataRow = CType(zenkiRangeHanShomohinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeHanShomohinhiDataRow = SetKamokuZandaka(zenkiRangeHanShomohinhiDataRow)

        End If
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　消耗品費
              KanjoKamokuZandakaDsZenzenki,
              rangeHanShomohinhiKamoku,
              OutputStyleData,
              zenzenkiRangeHanShomohinhi
          )

        If zenzenkiRangeHanShomohinhi IsNot Nothing Then
            zenzenkiRangeHanShomohinhiDataRow = CType(zenzenkiRangeHanShomohinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeHanShomohinhiDataRow = SetKamokuZandaka(zenzenkiRangeHanShomohinhiDataRow)

        End If

        ' The ChidaiYachin rows become the fifth item of each period's group in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　地代家賃
             KanjoKamokuZandakaDs,
             rangeHanChidaiYachinKamoku,
             OutputStyleData,
             tokiRangeHanChidaiYachin
         )

        If tokiRangeHanChidaiYachin IsNot Nothing Then
            tokiRangeHanChidaiYachinDataRow = CType(tokiRangeHanChidaiYachin.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeHanChidaiYachinDataRow = SetKamokuZandaka(tokiRangeHanChidaiYachinDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　地代家賃
              KanjoKamokuZandakaDsZenki,
              rangeHanChidaiYachinKamoku,
              OutputStyleData,
              zenkiRangeHanChidaiYachin
          )

        If zenkiRangeHanChidaiYachin IsNot Nothing Then
            zenkiRangeHanChidaiYachinDataRow = CType(zenkiRangeHanChidaiYachin.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeHanChidaiYachinDataRow = SetKamokuZandaka(zenkiRangeHanChidaiYachinDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】販売費及び一般管理費　地代家賃
             KanjoKamokuZandakaDsZenzenki,
             rangeHanChidaiYachinKamoku,
             OutputStyleData,
             zenzenkiRangeHanChidaiYachin
         )

        If zenzenkiRangeHanChidaiYachin IsNot Nothing Then
            zenzenkiRangeHanChidaiYachinDataRow = CType(zenzenkiRangeHanChidaiYachin.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeHanChidaiYachinDataRow = SetKamokuZandaka(zenzenkiRangeHanChidaiYachinDataRow)
        End If

        ' The summary variables here are spelled GenkaShokyakuhi, while the row variables they
        ' fill are spelled GenkAshokyakuhiDataRow. CreateSonotaGokeiTable reads the row variables,
        ' as the sixth item of each period's group, so any edit must keep each pair matched.
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 減価償却費
              KanjoKamokuZandakaDs,
              rangeEigyoHanGenkAshokyakuhiKamoku,
              OutputStyleData,
              tokiRangeEigyoHanGenkaShokyakuhi
            )
        If tokiRangeEigyoHanGenkaShokyakuhi IsNot Nothing Then
            tokiRangeEigyoHanGenkAshokyakuhiDataRow = CType(tokiRangeEigyoHanGenkaShokyakuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeEigyoHanGenkAshokyakuhiDataRow = SetKamokuZandaka(tokiRangeEigyoHanGenkAshokyakuhiDataRow)

        End If
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 減価償却費
            KanjoKamokuZandakaDsZenki,
            rangeEigyoHanGenkAshokyakuhiKamoku,
            OutputStyleData,
            zenkiRangeEigyoHanGenkaShokyakuhi
          )
        If zenkiRangeEigyoHanGenkaShokyakuhi IsNot Nothing Then
            zenkiRangeEigyoHanGenkAshokyakuhiDataRow = CType(zenkiRangeEigyoHanGenkaShokyakuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeEigyoHanGenkAshokyakuhiDataRow = SetKamokuZandaka(zenkiRangeEigyoHanGenkAshokyakuhiDataRow)

        End If
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 減価償却費
           KanjoKamokuZandakaDsZenzenki,
           rangeEigyoHanGenkAshokyakuhiKamoku,
           OutputStyleData,
           zenzenkiRangeEigyoHanGenkaShokyakuhi
         )
        If zenzenkiRangeEigyoHanGenkaShokyakuhi IsNot Nothing Then
            zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow = CType(zenzenkiRangeEigyoHanGenkaShokyakuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow = SetKamokuZandaka(zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow)

        End If

        ' The HanRyohiKotsuhi rows become the seventh item of each period's group in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　旅費交通費
            KanjoKamokuZandakaDs,
            HanRyohiKotsuhiKamoku,
            OutputStyleData,
            tokiHanRyohiKotsuhi
        )
        If tokiHanRyohiKotsuhi IsNot Nothing Then
            tokiHanRyohiKotsuhiDataRow = CType(tokiHanRyohiKotsuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiHanRyohiKotsuhiDataRow = SetKamokuZandaka(tokiHanRyohiKotsuhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　旅費交通費
           KanjoKamokuZandakaDsZenki,
           HanRyohiKotsuhiKamoku,
           OutputStyleData,
           zenkiHanRyohiKotsuhi
       )
        If zenkiHanRyohiKotsuhi IsNot Nothing Then
            zenkiHanRyohiKotsuhiDataRow = CType(zenkiHanRyohiKotsuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiHanRyohiKotsuhiDataRow = SetKamokuZandaka(zenkiHanRyohiKotsuhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　旅費交通費
          KanjoKamokuZandakaDsZenzenki,
          HanRyohiKotsuhiKamoku,
          OutputStyleData,
          zenzenkiHanRyohiKotsuhi
      )
        If zenzenkiHanRyohiKotsuhi IsNot Nothing Then
            zenzenkiHanRyohiKotsuhiDataRow = CType(zenzenkiHanRyohiKotsuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiHanRyohiKotsuhiDataRow = SetKamokuZandaka(zenzenkiHanRyohiKotsuhiDataRow)
        End If

        ' The Tsushinhi rows become the eighth item of each period's group in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　通信費
            KanjoKamokuZandakaDs,
            rangeHanTsushinhiKamoku,
            OutputStyleData,
            tokiRangeHanTsushinhi
        )
        If tokiRangeHanTsushinhi IsNot Nothing Then
            tokiRangeHanTsushinhiDataRow = CType(tokiRangeHanTsushinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeHanTsushinhiDataRow = SetKamokuZandaka(tokiRangeHanTsushinhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　通信費
           KanjoKamokuZandakaDsZenki,
           rangeHanTsushinhiKamoku,
           OutputStyleData,
           zenkiRangeHanTsushinhi
       )
        If zenkiRangeHanTsushinhi IsNot Nothing Then
            zenkiRangeHanTsushinhiDataRow = CType(zenkiRangeHanTsushinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeHanTsushinhiDataRow = SetKamokuZandaka(zenkiRangeHanTsushinhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　通信費
          KanjoKamokuZandakaDsZenzenki,
          rangeHanTsushinhiKamoku,
          OutputStyleData,
          zenzenkiRangeHanTsushinhi
      )
        If zenzenkiRangeHanTsushinhi IsNot Nothing Then
            zenzenkiRangeHanTsushinhiDataRow = CType(zenzenkiRangeHanTsushinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeHanTsushinhiDataRow = SetKamokuZandaka(zenzenkiRangeHanTsushinhiDataRow)
        End If

        ' The Sharyohi rows become the ninth item of each period's group in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　車両費
            KanjoKamokuZandakaDs,
            rangeHanSharyohiKamoku,
            OutputStyleData,
            tokiRangeHanSharyohi
        )
        If tokiRangeHanSharyohi IsNot Nothing Then
            tokiRangeHanSharyohiDataRow = CType(tokiRangeHanSharyohi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeHanSharyohiDataRow = SetKamokuZandaka(tokiRangeHanSharyohiDataRow)
        End If
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　車両費
           KanjoKamokuZandakaDsZenki,
           rangeHanSharyohiKamoku,
           OutputStyleData,
           zenkiRangeHanSharyohi
       )
        If zenkiRangeHanSharyohi IsNot Nothing Then
            zenkiRangeHanSharyohiDataRow = CType(zenkiRangeHanSharyohi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeHanSharyohiDataRow = SetKamokuZandaka(zenkiRangeHanSharyohiDataRow)
        End If
        GetSummaryKamokuZandaka(  '販売費及び一般管理費　車両費
          KanjoKamokuZandakaDsZenzenki,
          rangeHanSharyohiKamoku,
          OutputStyleData,
          zenzenkiRangeHanSharyohi
      )
        If zenzenkiRangeHanSharyohi IsNot Nothing Then
            zenzenkiRangeHanSharyohiDataRow = CType(zenzenkiRangeHanSharyohi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeHanSharyohiDataRow = SetKamokuZandaka(zenzenkiRangeHanSharyohiDataRow)
        End If

        ' The KokokuSendenhi rows become the tenth item of each period's group in
        ' CreateSonotaGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 広告宣伝費
            KanjoKamokuZandakaDs,
            rangeEigyoHanKokokuSendenhiKamoku,
            OutputStyleData,
            tokiRangeEigyoHanKokokuSendenhi
        )
        If tokiRangeEigyoHanKokokuSendenhi IsNot Nothing Then
            tokiRangeEigyoHanKokokuSendenhiDataRow = CType(tokiRangeEigyoHanKokokuSendenhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeEigyoHanKokokuSendenhiDataRow = SetKamokuZandaka(tokiRangeEigyoHanKokokuSendenhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 広告宣伝費
           KanjoKamokuZandakaDsZenki,
           rangeEigyoHanKokokuSendenhiKamoku,
           OutputStyleData,
           zenkiRangeEigyoHanKokokuSendenhi
       )
        If zenkiRangeEigyoHanKokokuSendenhi IsNot Nothing Then
            zenkiRangeEigyoHanKokokuSendenhiDataRow = CType(zenkiRangeEigyoHanKokokuSendenhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeEigyoHanKokokuSendenhiDataRow = SetKamokuZandaka(zenkiRangeEigyoHanKokokuSendenhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 広告宣伝費
          KanjoKamokuZandakaDsZenzenki,
          rangeEigyoHanKokokuSendenhiKamoku,
          OutputStyleData,
          zenzenkiRangeEigyoHanKokokuSendenhi
      )
        If zenzenkiRangeEigyoHanKokokuSendenhi IsNot Nothing Then
            zenzenkiRangeEigyoHanKokokuSendenhiDataRow = CType(zenzenkiRangeEigyoHanKokokuSendenhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeEigyoHanKokokuSendenhiDataRow = SetKamokuZandaka(zenzenkiRangeEigyoHanKokokuSendenhiDataRow)
        End If

        ' The SettaiKosaihi rows are the last of the eleven items per period in
        ' CreateSonotaGokeiTable. This is the final account that feeds that call.
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 接待交際費
            KanjoKamokuZandakaDs,
            rangeEigyoHanSettaiKosaihiKamoku,
            OutputStyleData,
            tokiRangeEigyoHanSettaiKosaihi
        )
        If tokiRangeEigyoHanSettaiKosaihi IsNot Nothing Then
            tokiRangeEigyoHanSettaiKosaihiDataRow = CType(tokiRangeEigyoHanSettaiKosaihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeEigyoHanSettaiKosaihiDataRow = SetKamokuZandaka(tokiRangeEigyoHanSettaiKosaihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 接待交際費
           KanjoKamokuZandakaDsZenki,
           rangeEigyoHanSettaiKosaihiKamoku,
           OutputStyleData,
           zenkiRangeEigyoHanSettaiKosaihi
       )
        If zenkiRangeEigyoHanSettaiKosaihi IsNot Nothing Then
            zenkiRangeEigyoHanSettaiKosaihiDataRow = CType(zenkiRangeEigyoHanSettaiKosaihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeEigyoHanSettaiKosaihiDataRow = SetKamokuZandaka(zenkiRangeEigyoHanSettaiKosaihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】売上原価・販管費等 接待交際費
           KanjoKamokuZandakaDsZenzenki,
           rangeEigyoHanSettaiKosaihiKamoku,
           OutputStyleData,
           zenzenkiRangeEigyoHanSettaiKosaihi
       )
        If zenzenkiRangeEigyoHanSettaiKosaihi IsNot Nothing Then
            zenzenkiRangeEigyoHanSettaiKosaihiDataRow = CType(zenzenkiRangeEigyoHanSettaiKosaihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeEigyoHanSettaiKosaihiDataRow = SetKamokuZandaka(zenzenkiRangeEigyoHanSettaiKosaihiDataRow)
        End If

        ' The summary variables are spelled KenKasetsuKeihi, while the row variables are spelled
        ' KenKAsetsuKeihiDataRow. The row variables are the second item of each period's group of
        ' ten in CreateSonotaKeihiGokeiTable.
        GetSummaryKamokuZandaka(  ''【範囲】【建設】 仮設経費
            KanjoKamokuZandakaDs,
            rangeKenKAsetsuKeihiKamoku,
            OutputStyleData,
            tokiRangeKenKasetsuKeihi
        )
        If tokiRangeKenKasetsuKeihi IsNot Nothing Then
            ' Only the row variable with the capital A spelling is read later, so this is where
            ' the period-1 KasetsuKeihi result must be stored.
            tokiRangeKenKAsetsuKeihiDataRow = CType(tokiRangeKenKasetsuKeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenKAsetsuKeihiDataRow = SetKamokuZandaka(tokiRangeKenKAsetsuKeihiDataRow)
        End If
        GetSummaryKamokuZandaka(  ''【範囲】【建設】 仮設経費
           KanjoKamokuZandakaDsZenki,
           rangeKenKAsetsuKeihiKamoku,
           OutputStyleData,
           zenkiRangeKenKasetsuKeihi
       )
        If zenkiRangeKenKasetsuKeihi IsNot Nothing Then
            zenkiRangeKenKAsetsuKeihiDataRow = CType(zenkiRangeKenKasetsuKeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenKAsetsuKeihiDataRow = SetKamokuZandaka(zenkiRangeKenKAsetsuKeihiDataRow)
        End If
        GetSummaryKamokuZandaka(  ''【範囲】【建設】 仮設経費
           KanjoKamokuZandakaDsZenzenki,
           rangeKenKAsetsuKeihiKamoku,
           OutputStyleData,
           zenzenkiRangeKenKasetsuKeihi
       )
        If zenzenkiRangeKenKasetsuKeihi IsNot Nothing Then
            zenzenkiRangeKenKAsetsuKeihiDataRow = CType(zenzenkiRangeKenKasetsuKeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenKAsetsuKeihiDataRow = SetKamokuZandaka(zenzenkiRangeKenKAsetsuKeihiDataRow)
        End If

        ' The Doryokuyo rows become the third item of each period's group in
        ' CreateSonotaKeihiGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】【建設】 動力用水光熱費
            KanjoKamokuZandakaDs,
            rangeKenDoryokuyoKonetsuhiKamoku,
            OutputStyleData,
            tokiRangeKenDoryokuyoKonetsuhi
        )
        If tokiRangeKenDoryokuyoKonetsuhi IsNot Nothing Then
            tokiRangeKenDoryokuyoKonetsuhiDataRow = CType(tokiRangeKenDoryokuyoKonetsuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenDoryokuyoKonetsuhiDataRow = SetKamokuZandaka(tokiRangeKenDoryokuyoKonetsuhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 動力用水光熱費
           KanjoKamokuZandakaDsZenki,
           rangeKenDoryokuyoKonetsuhiKamoku,
           OutputStyleData,
           zenkiRangeKenDoryokuyoKonetsuhi
       )
        If zenkiRangeKenDoryokuyoKonetsuhi IsNot Nothing Then
            zenkiRangeKenDoryokuyoKonetsuhiDataRow = CType(zenkiRangeKenDoryokuyoKonetsuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenDoryokuyoKonetsuhiDataRow = SetKamokuZandaka(zenkiRangeKenDoryokuyoKonetsuhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 動力用水光熱費
          KanjoKamokuZandakaDsZenzenki,
          rangeKenDoryokuyoKonetsuhiKamoku,
          OutputStyleData,
          zenzenkiRangeKenDoryokuyoKonetsuhi
      )
        If zenzenkiRangeKenDoryokuyoKonetsuhi IsNot Nothing Then
            zenzenkiRangeKenDoryokuyoKonetsuhiDataRow = CType(zenzenkiRangeKenDoryokuyoKonetsuhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenDoryokuyoKonetsuhiDataRow = SetKamokuZandaka(zenzenkiRangeKenDoryokuyoKonetsuhiDataRow)
        End If

        ' The Unpanhi rows become the fourth item of each period's group in
        ' CreateSonotaKeihiGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】【建設】 運搬費
            KanjoKamokuZandakaDs,
            rangeKenUnpanhiKamoku,
            OutputStyleData,
            tokiRangeKenUnpanhi
        )
        If tokiRangeKenUnpanhi IsNot Nothing Then
            tokiRangeKenUnpanhiDataRow = CType(tokiRangeKenUnpanhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenUnpanhiDataRow = SetKamokuZandaka(tokiRangeKenUnpanhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 運搬費
           KanjoKamokuZandakaDsZenki,
           rangeKenUnpanhiKamoku,
           OutputStyleData,
           zenkiRangeKenUnpanhi
       )
        If zenkiRangeKenUnpanhi IsNot Nothing Then
            zenkiRangeKenUnpanhiDataRow = CType(zenkiRangeKenUnpanhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenUnpanhiDataRow = SetKamokuZandaka(zenkiRangeKenUnpanhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 運搬費
          KanjoKamokuZandakaDsZenzenki,
          rangeKenUnpanhiKamoku,
          OutputStyleData,
          zenzenkiRangeKenUnpanhi
      )
        If zenzenkiRangeKenUnpanhi IsNot Nothing Then
            zenzenkiRangeKenUnpanhiDataRow = CType(zenzenkiRangeKenUnpanhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenUnpanhiDataRow = SetKamokuZandaka(zenzenkiRangeKenUnpanhiDataRow)
        End If

        ' The Kikaito rows become the fifth item of each period's group in
        ' CreateSonotaKeihiGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】【建設】 機械等経費
            KanjoKamokuZandakaDs,
            rangeKenKikaitoKeihiKamoku,
            OutputStyleData,
            tokiRangeKenKikaitoKeihi
        )
        If tokiRangeKenKikaitoKeihi IsNot Nothing Then
            tokiRangeKenKikaitoKeihiDataRow = CType(tokiRangeKenKikaitoKeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenKikaitoKeihiDataRow = SetKamokuZandaka(tokiRangeKenKikaitoKeihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 機械等経費
           KanjoKamokuZandakaDsZenki,
           rangeKenKikaitoKeihiKamoku,
           OutputStyleData,
           zenkiRangeKenKikaitoKeihi
       )
        If zenkiRangeKenKikaitoKeihi IsNot Nothing Then
            zenkiRangeKenKikaitoKeihiDataRow = CType(zenkiRangeKenKikaitoKeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenKikaitoKeihiDataRow = SetKamokuZandaka(zenkiRangeKenKikaitoKeihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 機械等経費
          KanjoKamokuZandakaDsZenzenki,
          rangeKenKikaitoKeihiKamoku,
          OutputStyleData,
          zenzenkiRangeKenKikaitoKeihi
      )
        If zenzenkiRangeKenKikaitoKeihi IsNot Nothing Then
            zenzenkiRangeKenKikaitoKeihiDataRow = CType(zenzenkiRangeKenKikaitoKeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenKikaitoKeihiDataRow = SetKamokuZandaka(zenzenkiRangeKenKikaitoKeihiDataRow)
        End If

        ' The Sekkeihi rows become the sixth item of each period's group in
        ' CreateSonotaKeihiGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】【建設】 設計費
            KanjoKamokuZandakaDs,
            rangeKenSekkeihiKamoku,
            OutputStyleData,
            tokiRangeKenSekkeihi
        )
        If tokiRangeKenSekkeihi IsNot Nothing Then
            tokiRangeKenSekkeihiDataRow = CType(tokiRangeKenSekkeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenSekkeihiDataRow = SetKamokuZandaka(tokiRangeKenSekkeihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 設計費
           KanjoKamokuZandakaDsZenki,
           rangeKenSekkeihiKamoku,
           OutputStyleData,
           zenkiRangeKenSekkeihi
       )
        If zenkiRangeKenSekkeihi IsNot Nothing Then
            zenkiRangeKenSekkeihiDataRow = CType(zenkiRangeKenSekkeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenSekkeihiDataRow = SetKamokuZandaka(zenkiRangeKenSekkeihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 設計費
          KanjoKamokuZandakaDsZenzenki,
          rangeKenSekkeihiKamoku,
          OutputStyleData,
          zenzenkiRangeKenSekkeihi
      )
        If zenzenkiRangeKenSekkeihi IsNot Nothing Then
            zenzenkiRangeKenSekkeihiDataRow = CType(zenzenkiRangeKenSekkeihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenSekkeihiDataRow = SetKamokuZandaka(zenzenkiRangeKenSekkeihiDataRow)
        End If

        ' The RomuKanrihi rows become the seventh item of each period's group in
        ' CreateSonotaKeihiGokeiTable.
        GetSummaryKamokuZandaka(  '【範囲】【建設】 労務管理費
            KanjoKamokuZandakaDs,
            rangeKenRomuKanrihiKamoku,
            OutputStyleData,
            tokiRangeKenRomuKanrihi
        )
        If tokiRangeKenRomuKanrihi IsNot Nothing Then
            tokiRangeKenRomuKanrihiDataRow = CType(tokiRangeKenRomuKanrihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenRomuKanrihiDataRow = SetKamokuZandaka(tokiRangeKenRomuKanrihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 労務管理費
           KanjoKamokuZandakaDsZenki,
           rangeKenRomuKanrihiKamoku,
           OutputStyleData,
           zenkiRangeKenRomuKanrihi
       )
        If zenkiRangeKenRomuKanrihi IsNot Nothing Then
            zenkiRangeKenRomuKanrihiDataRow = CType(zenkiRangeKenRomuKanrihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenRomuKanrihiDataRow = SetKamokuZandaka(zenkiRangeKenRomuKanrihiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 労務管理費
          KanjoKamokuZandakaDsZenzenki,
          rangeKenRomuKanrihiKamoku,
          OutputStyleData,
          zenzenkiRangeKenRomuKanrihi
      )
        If zenzenkiRangeKenRomuKanrihi IsNot Nothing Then
            zenzenkiRangeKenRomuKanrihiDataRow = CType(zenzenkiRangeKenRomuKanrihi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenRomuKanrihiDataRow = SetKamokuZandaka(zenzenkiRangeKenRomuKanrihiDataRow)
        End If


        ' The KeihiJinkenhi rows are the eighth item of each period's group in
        ' CreateSonotaKeihiGokeiTable and also the third item in CreateJinkenRomuhiTable. One
        ' summary per period therefore serves both tables.
        GetSummaryKamokuZandaka(  '【範囲】【建設】 経費（人件費）
            KanjoKamokuZandakaDs,
            rangeKenKeihiJinkenhiKamoku,
            OutputStyleData,
            tokiRangeKenKeihiJinkenhi
        )
        If tokiRangeKenKeihiJinkenhi IsNot Nothing Then
            tokiRangeKenKeihiJinkenhiDataRow = CType(tokiRangeKenKeihiJinkenhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenKeihiJinkenhiDataRow = SetKamokuZandaka(tokiRangeKenKeihiJinkenhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 経費（人件費）
           KanjoKamokuZandakaDsZenki,
           rangeKenKeihiJinkenhiKamoku,
           OutputStyleData,
           zenkiRangeKenKeihiJinkenhi
       )
        If zenkiRangeKenKeihiJinkenhi IsNot Nothing Then
            zenkiRangeKenKeihiJinkenhiDataRow = CType(zenkiRangeKenKeihiJinkenhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenKeihiJinkenhiDataRow = SetKamokuZandaka(zenkiRangeKenKeihiJinkenhiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 経費（人件費）
          KanjoKamokuZandakaDsZenzenki,
          rangeKenKeihiJinkenhiKamoku,
          OutputStyleData,
          zenzenkiRangeKenKeihiJinkenhi
      )
        If zenzenkiRangeKenKeihiJinkenhi IsNot Nothing Then
            zenzenkiRangeKenKeihiJinkenhiDataRow = CType(zenzenkiRangeKenKeihiJinkenhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenKeihiJinkenhiDataRow = SetKamokuZandaka(zenzenkiRangeKenKeihiJinkenhiDataRow)
        End If


        ' This block summarizes the RangeKenJimuTsushin definition but writes into the
        ' SeiShomohinhi variables. Renaming either side without the other would disconnect this
        ' account from the ninth item of CreateSonotaKeihiGokeiTable.
        GetSummaryKamokuZandaka(
           KanjoKamokuZandakaDs,
           rangeKenJimuTsushinKamoku,
           OutputStyleData,
           tokiRangeSeiShomohinhi
       )
        If tokiRangeSeiShomohinhi IsNot Nothing Then
            tokiRangeSeiShomohinhiDataRow = CType(tokiRangeSeiShomohinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeSeiShomohinhiDataRow = SetKamokuZandaka(tokiRangeSeiShomohinhiDataRow)
        End If
        GetSummaryKamokuZandaka(
           KanjoKamokuZandakaDsZenki,
           rangeKenJimuTsushinKamoku,
           OutputStyleData,
           zenkiRangeSeiShomohinhi
       )
        If zenkiRangeSeiShomohinhi IsNot Nothing Then
            zenkiRangeSeiShomohinhiDataRow = CType(zenkiRangeSeiShomohinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeSeiShomohinhiDataRow = SetKamokuZandaka(zenkiRangeSeiShomohinhiDataRow)
        End If
        GetSummaryKamokuZandaka(
          KanjoKamokuZandakaDsZenzenki,
          rangeKenJimuTsushinKamoku,
          OutputStyleData,
          zenzenkiRangeSeiShomohinhi
      )
        If zenzenkiRangeSeiShomohinhi IsNot Nothing Then
            zenzenkiRangeSeiShomohinhiDataRow = CType(zenzenkiRangeSeiShomohinhi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeSeiShomohinhiDataRow = SetKamokuZandaka(zenzenkiRangeSeiShomohinhiDataRow)
        End If


        ' The Hoshohi rows are the tenth and last item of each period's group in
        ' CreateSonotaKeihiGokeiTable. This is the final account summary before the total balances
        ' are fetched.
        GetSummaryKamokuZandaka(  '【範囲】【建設】 保証料
          KanjoKamokuZandakaDs,
          rangeKenHoshohiKamoku,
          OutputStyleData,
          tokiRangeKenHoshohi
      )
        If tokiRangeKenHoshohi IsNot Nothing Then
            tokiRangeKenHoshohiDataRow = CType(tokiRangeKenHoshohi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeKenHoshohiDataRow = SetKamokuZandaka(tokiRangeKenHoshohiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 保証料
         KanjoKamokuZandakaDsZenki,
         rangeKenHoshohiKamoku,
         OutputStyleData,
         zenkiRangeKenHoshohi
     )
        If zenkiRangeKenHoshohi IsNot Nothing Then
            zenkiRangeKenHoshohiDataRow = CType(zenkiRangeKenHoshohi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeKenHoshohiDataRow = SetKamokuZandaka(zenkiRangeKenHoshohiDataRow)
        End If
        GetSummaryKamokuZandaka(  '【範囲】【建設】 保証料
        KanjoKamokuZandakaDsZenzenki,
        rangeKenHoshohiKamoku,
        OutputStyleData,
        zenzenkiRangeKenHoshohi
    )
        If zenzenkiRangeKenHoshohi IsNot Nothing Then
            zenzenkiRangeKenHoshohiDataRow = CType(zenzenkiRangeKenHoshohi.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeKenHoshohiDataRow = SetKamokuZandaka(zenzenkiRangeKenHoshohiDataRow)
        End If

        ' Total balances are fetched only after all account summaries have finished, using the
        ' same period numbering: 1 for toki, 2 for zenki and 3 for zenzenki.
        GokeiKamokuZandakaDs = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)

        ' Period-2 total balances. Every zenki total summary below reads this dataset.
        Dim GokeiKamokuZandakaDsZenki As CZaiGokeiKamokuZandakaData =
            zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)

        ' Period-3 total balances. Every zenzenki total summary below reads this dataset.
        Dim GokeiKamokuZandakaDsZenzenki As CZaiGokeiKamokuZandakaData =
            zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)

        ' The balance helper is released here, so every balance fetch, for accounts or totals, has
        ' to stay above this line.
        zaiFw2ZandakaLogic = Nothing
        ' Totals follow the same three-step pattern as accounts, but GetGokeiKamokuZandaka takes
        ' no output style and the fallback comes from SetGokeiKamokuZandaka. The KanseiUriagedaka
        ' rows become the first item of each period's pair in CreateUriagedakaTable.
        GetGokeiKamokuZandaka(  '【範囲】【建設】 完成工事高
                GokeiKamokuZandakaDs,
                rangeKenKanseiUriagedakaKamoku,
                tokiRangeKenKanseiUriagedaka
            )
        If tokiRangeKenKanseiUriagedaka IsNot Nothing Then
            tokiRangeKenKanseiUriagedakaDataRow = CType(tokiRangeKenKanseiUriagedaka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            ' Like the account fallback, SetGokeiKamokuZandaka is given the row variable's current
            ' value, which can persist from an earlier run because the variable is declared
            ' outside this method.
            tokiRangeKenKanseiUriagedakaDataRow = SetGokeiKamokuZandaka(tokiRangeKenKanseiUriagedakaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】【建設】 完成工事高
             GokeiKamokuZandakaDsZenki,
             rangeKenKanseiUriagedakaKamoku,
             zenkiRangeKenKanseiUriagedaka
         )
        If zenkiRangeKenKanseiUriagedaka IsNot Nothing Then
            zenkiRangeKenKanseiUriagedakaDataRow = CType(zenkiRangeKenKanseiUriagedaka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiRangeKenKanseiUriagedakaDataRow = SetGokeiKamokuZandaka(zenkiRangeKenKanseiUriagedakaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】【建設】 完成工事高
             GokeiKamokuZandakaDsZenzenki,
             rangeKenKanseiUriagedakaKamoku,
             zenzenkiRangeKenKanseiUriagedaka
         )
        If zenzenkiRangeKenKanseiUriagedaka IsNot Nothing Then
            zenzenkiRangeKenKanseiUriagedakaDataRow = CType(zenzenkiRangeKenKanseiUriagedaka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiRangeKenKanseiUriagedakaDataRow = SetGokeiKamokuZandaka(zenzenkiRangeKenKanseiUriagedakaDataRow)
        End If


        ' The KengyoUriagedaka rows become the second item of each period's pair in
        ' CreateUriagedakaTable.
        GetGokeiKamokuZandaka(  '【範囲】【建設】 兼業事業売上高
                GokeiKamokuZandakaDs,
                rangeKenKengyoUriagedakaKamoku,
                tokiRangeKenKengyoUriagedaka
            )
        If tokiRangeKenKengyoUriagedaka IsNot Nothing Then
            tokiRangeKenKengyoUriagedakaDataRow = CType(tokiRangeKenKengyoUriagedaka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiRangeKenKengyoUriagedakaDataRow = SetGokeiKamokuZandaka(tokiRangeKenKengyoUriagedakaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】【建設】 兼業事業売上高
             GokeiKamokuZandakaDsZenki,
             rangeKenKengyoUriagedakaKamoku,
             zenkiRangeKenKengyoUriagedaka
         )
        If zenkiRangeKenKengyoUriagedaka IsNot Nothing Then
            zenkiRangeKenKengyoUriagedakaDataRow = CType(zenkiRangeKenKengyoUriagedaka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiRangeKenKengyoUriagedakaDataRow = SetGokeiKamokuZandaka(zenkiRangeKenKengyoUriagedakaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】【建設】 兼業事業売上高
             GokeiKamokuZandakaDsZenzenki,
             rangeKenKengyoUriagedakaKamoku,
             zenzenkiRangeKenKengyoUriagedaka
         )
        If zenzenkiRangeKenKengyoUriagedaka IsNot Nothing Then
            zenzenkiRangeKenKengyoUriagedakaDataRow = CType(zenzenkiRangeKenKengyoUriagedaka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiRangeKenKengyoUriagedakaDataRow = SetGokeiKamokuZandaka(zenzenkiRangeKenKengyoUriagedakaDataRow)
        End If


        ' The Seizogenka rows become the first item of each period's pair in
        ' CreateUriageGenkaTable.
        GetGokeiKamokuZandaka(  '【範囲】製造原価
                GokeiKamokuZandakaDs,
                rangeSeizogenkaKamoku,
                tokiRangeSeizogenka
            )
        If tokiRangeSeizogenka IsNot Nothing Then
            tokiRangeSeizogenkaDataRow = CType(tokiRangeSeizogenka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiRangeSeizogenkaDataRow = SetGokeiKamokuZandaka(tokiRangeSeizogenkaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】製造原価
             GokeiKamokuZandakaDsZenki,
             rangeSeizogenkaKamoku,
             zenkiRangeSeizogenka
         )
        If zenkiRangeSeizogenka IsNot Nothing Then
            zenkiRangeSeizogenkaDataRow = CType(zenkiRangeSeizogenka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiRangeSeizogenkaDataRow = SetGokeiKamokuZandaka(zenkiRangeSeizogenkaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】製造原価
             GokeiKamokuZandakaDsZenzenki,
             rangeSeizogenkaKamoku,
             zenzenkiRangeSeizogenka
         )
        If zenzenkiRangeSeizogenka IsNot Nothing Then
            zenzenkiRangeSeizogenkaDataRow = CType(zenzenkiRangeSeizogenka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiRangeSeizogenkaDataRow = SetGokeiKamokuZandaka(zenzenkiRangeSeizogenkaDataRow)
        End If


        ' The KengyoUriageGenka rows become the second item of each period's pair in
        ' CreateUriageGenkaTable.
        GetGokeiKamokuZandaka(  '【範囲】【建設】 兼業事業売上原価
                GokeiKamokuZandakaDs,
                rangeKenKengyoUriageGenkaKamoku,
                tokiRangeKenKengyoUriageGenka
            )
        If tokiRangeKenKengyoUriageGenka IsNot Nothing Then
            tokiRangeKenKengyoUriageGenkaDataRow = CType(tokiRangeKenKengyoUriageGenka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiRangeKenKengyoUriageGenkaDataRow = SetGokeiKamokuZandaka(tokiRangeKenKengyoUriageGenkaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】【建設】 兼業事業売上原価
             GokeiKamokuZandakaDsZenki,
             rangeKenKengyoUriageGenkaKamoku,
             zenkiRangeKenKengyoUriageGenka
         )
        If zenkiRangeKenKengyoUriageGenka IsNot Nothing Then
            zenkiRangeKenKengyoUriageGenkaDataRow = CType(zenkiRangeKenKengyoUriageGenka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiRangeKenKengyoUriageGenkaDataRow = SetGokeiKamokuZandaka(zenkiRangeKenKengyoUriageGenkaDataRow)
        End If
        GetGokeiKamokuZandaka(  '【範囲】【建設】 兼業事業売上原価
             GokeiKamokuZandakaDsZenzenki,
             rangeKenKengyoUriageGenkaKamoku,
             zenzenkiRangeKenKengyoUriageGenka
         )
        If zenzenkiRangeKenKengyoUriageGenka IsNot Nothing Then
            zenzenkiRangeKenKengyoUriageGenkaDataRow = CType(zenzenkiRangeKenKengyoUriageGenka.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiRangeKenKengyoUriageGenkaDataRow = SetGokeiKamokuZandaka(zenzenkiRangeKenKengyoUriageGenkaDataRow)
        End If
        ' The UriageSoSoneki total is summarized for all three periods in the same way as the
        ' other totals.
        GetGokeiKamokuZandaka(  '上期売上総損益金額
            GokeiKamokuZandakaDs,
            UriageSoSonekiKamoku,
            tokiUriageSoSoneki
        )
        If tokiUriageSoSoneki IsNot Nothing Then
            tokiUriageSoSonekiDataRow = CType(tokiUriageSoSoneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiUriageSoSonekiDataRow = SetGokeiKamokuZandaka(tokiUriageSoSonekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '上期売上総損益金額
             GokeiKamokuZandakaDsZenki,
             UriageSoSonekiKamoku,
             zenkiUriageSoSoneki
         )
        If zenkiUriageSoSoneki IsNot Nothing Then
            zenkiUriageSoSonekiDataRow = CType(zenkiUriageSoSoneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiUriageSoSonekiDataRow = SetGokeiKamokuZandaka(zenkiUriageSoSonekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '上期売上総損益金額
             GokeiKamokuZandakaDsZenzenki,
             UriageSoSonekiKamoku,
             zenzenkiUriageSoSoneki
         )
        If zenzenkiUriageSoSoneki IsNot Nothing Then
            zenzenkiUriageSoSonekiDataRow = CType(zenzenkiUriageSoSoneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiUriageSoSonekiDataRow = SetGokeiKamokuZandaka(zenzenkiUriageSoSonekiDataRow)
        End If

        ' The Hankanhi rows lead each period's group of eleven in CreateSonotaGokeiTable, ahead of
        ' the ten range accounts summarized earlier.
        GetGokeiKamokuZandaka(  '販売費及び一般管理費
            GokeiKamokuZandakaDs,
            HankanhiKamoku,
            tokiHankanhi
        )
        If tokiHankanhi IsNot Nothing Then
            tokiHankanhiDataRow = CType(tokiHankanhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiHankanhiDataRow = SetGokeiKamokuZandaka(tokiHankanhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '販売費及び一般管理費
            GokeiKamokuZandakaDsZenki,
            HankanhiKamoku,
            zenkiHankanhi
        )
        If zenkiHankanhi IsNot Nothing Then
            zenkiHankanhiDataRow = CType(zenkiHankanhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiHankanhiDataRow = SetGokeiKamokuZandaka(zenkiHankanhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '販売費及び一般管理費
           GokeiKamokuZandakaDsZenzenki,
           HankanhiKamoku,
           zenzenkiHankanhi
       )
        If zenzenkiHankanhi IsNot Nothing Then
            zenzenkiHankanhiDataRow = CType(zenzenkiHankanhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiHankanhiDataRow = SetGokeiKamokuZandaka(zenzenkiHankanhiDataRow)
        End If


        ' The EigyoSonneki total is summarized against the period-1 total dataset. Its zenki and
        ' zenzenki passes follow below.
        GetGokeiKamokuZandaka(
            GokeiKamokuZandakaDs,
            EigyoSonnekiKamoku,
            tokiEigyoSonneki
        )
        If tokiEigyoSonneki IsNot Nothing Then
            tokiEigyoSonnekiDataRow = CType(tokiEigyoSonneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiEigyoSonnekiDataRow = SetGokeiKamokuZandaka(tokiEigyoSonnekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '営業損益金額
            GokeiKamokuZandakaDsZenki,
            EigyoSonnekiKamoku,
            zenkiEigyoSonneki
        )
        If zenkiEigyoSonneki IsNot Nothing Then
            zenkiEigyoSonnekiDataRow = CType(zenkiEigyoSonneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiEigyoSonnekiDataRow = SetGokeiKamokuZandaka(zenkiEigyoSonnekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '営業損益金額
           GokeiKamokuZandakaDsZenzenki,
           EigyoSonnekiKamoku,
           zenzenkiEigyoSonneki
       )
        If zenzenkiEigyoSonneki IsNot Nothing Then
            zenzenkiEigyoSonnekiDataRow = CType(zenzenkiEigyoSonneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiEigyoSonnekiDataRow = SetGokeiKamokuZandaka(zenzenkiEigyoSonnekiDataRow)
        End If

        ' The EigyogaiShueki total follows the same per-period pattern, using datasets 1, 2 and 3.
        GetGokeiKamokuZandaka(  '営業外収益計
            GokeiKamokuZandakaDs,
            EigyogaiShuekiKamoku,
            tokiEigyogaiShueki
        )
        If tokiEigyogaiShueki IsNot Nothing Then
            tokiEigyogaiShuekiDataRow = CType(tokiEigyogaiShueki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiEigyogaiShuekiDataRow = SetGokeiKamokuZandaka(tokiEigyogaiShuekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '営業外収益計
             GokeiKamokuZandakaDsZenki,
             EigyogaiShuekiKamoku,
             zenkiEigyogaiShueki
         )
        If zenkiEigyogaiShueki IsNot Nothing Then
            zenkiEigyogaiShuekiDataRow = CType(zenkiEigyogaiShueki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiEigyogaiShuekiDataRow = SetGokeiKamokuZandaka(zenkiEigyogaiShuekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '営業外収益計
             GokeiKamokuZandakaDsZenzenki,
             EigyogaiShuekiKamoku,
             zenzenkiEigyogaiShueki
         )
        If zenzenkiEigyogaiShueki IsNot Nothing Then
            zenzenkiEigyogaiShuekiDataRow = CType(zenzenkiEigyogaiShueki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiEigyogaiShuekiDataRow = SetGokeiKamokuZandaka(zenzenkiEigyogaiShuekiDataRow)
        End If

        ' The EigyogaiHiyo total follows the same per-period pattern, using datasets 1, 2 and 3.
        GetGokeiKamokuZandaka(  '営業外費用計
            GokeiKamokuZandakaDs,
            EigyogaiHiyoKamoku,
            tokiEigyogaiHiyo
        )
        If tokiEigyogaiHiyo IsNot Nothing Then
            tokiEigyogaiHiyoDataRow = CType(tokiEigyogaiHiyo.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiEigyogaiHiyoDataRow = SetGokeiKamokuZandaka(tokiEigyogaiHiyoDataRow)
        End If
        GetGokeiKamokuZandaka(  '営業外費用計
            GokeiKamokuZandakaDsZenki,
            EigyogaiHiyoKamoku,
            zenkiEigyogaiHiyo
        )
        If zenkiEigyogaiHiyo IsNot Nothing Then
            zenkiEigyogaiHiyoDataRow = CType(zenkiEigyogaiHiyo.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiEigyogaiHiyoDataRow = SetGokeiKamokuZandaka(zenkiEigyogaiHiyoDataRow)
        End If
        GetGokeiKamokuZandaka(  '営業外費用計
             GokeiKamokuZandakaDsZenzenki,
             EigyogaiHiyoKamoku,
             zenzenkiEigyogaiHiyo
         )
        If zenzenkiEigyogaiHiyo IsNot Nothing Then
            zenzenkiEigyogaiHiyoDataRow = CType(zenzenkiEigyogaiHiyo.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiEigyogaiHiyoDataRow = SetGokeiKamokuZandaka(zenzenkiEigyogaiHiyoDataRow)
        End If


        ' The KeijoSoneki total follows the same per-period pattern, using datasets 1, 2 and 3.
        GetGokeiKamokuZandaka(  '経常損益金額
            GokeiKamokuZandakaDs,
            KeijoSonekiKamoku,
            tokiKeijoSoneki
        )
        If tokiKeijoSoneki IsNot Nothing Then
            tokiKeijoSonekiDataRow = CType(tokiKeijoSoneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiKeijoSonekiDataRow = SetGokeiKamokuZandaka(tokiKeijoSonekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '経常損益金額
           GokeiKamokuZandakaDsZenki,
           KeijoSonekiKamoku,
           zenkiKeijoSoneki
       )
        If zenkiKeijoSoneki IsNot Nothing Then
            zenkiKeijoSonekiDataRow = CType(zenkiKeijoSoneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiKeijoSonekiDataRow = SetGokeiKamokuZandaka(zenkiKeijoSonekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '経常損益金額
           GokeiKamokuZandakaDsZenzenki,
           KeijoSonekiKamoku,
           zenzenkiKeijoSoneki
       )
        If zenzenkiKeijoSoneki IsNot Nothing Then
            zenzenkiKeijoSonekiDataRow = CType(zenzenkiKeijoSoneki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiKeijoSonekiDataRow = SetGokeiKamokuZandaka(zenzenkiKeijoSonekiDataRow)
        End If

        ' The TokubetsuRieki total follows the same per-period pattern, using datasets 1, 2 and 3.
        GetGokeiKamokuZandaka(  '特別利益
            GokeiKamokuZandakaDs,
            TokubetsuRiekiKamoku,
            tokiTokubetsuRieki
        )
        If tokiTokubetsuRieki IsNot Nothing Then
            tokiTokubetsuRiekiDataRow = CType(tokiTokubetsuRieki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiTokubetsuRiekiDataRow = SetGokeiKamokuZandaka(tokiTokubetsuRiekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '特別利益
            GokeiKamokuZandakaDsZenki,
            TokubetsuRiekiKamoku,
            zenkiTokubetsuRieki
        )
        If zenkiTokubetsuRieki IsNot Nothing Then
            zenkiTokubetsuRiekiDataRow = CType(zenkiTokubetsuRieki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiTokubetsuRiekiDataRow = SetGokeiKamokuZandaka(zenkiTokubetsuRiekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '特別利益
           GokeiKamokuZandakaDsZenzenki,
           TokubetsuRiekiKamoku,
           zenzenkiTokubetsuRieki
       )
        If zenzenkiTokubetsuRieki IsNot Nothing Then
            zenzenkiTokubetsuRiekiDataRow = CType(zenzenkiTokubetsuRieki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiTokubetsuRiekiDataRow = SetGokeiKamokuZandaka(zenzenkiTokubetsuRiekiDataRow)
        End If

        ' The TokubetsuSonshitsu total follows the same per-period pattern, using datasets 1, 2
        ' and 3.
        GetGokeiKamokuZandaka(  '特別損失
            GokeiKamokuZandakaDs,
            TokubetsuSonshitsuKamoku,
            tokiTokubetsuSonshitsu
        )
        If tokiTokubetsuSonshitsu IsNot Nothing Then
            tokiTokubetsuSonshitsuDataRow = CType(tokiTokubetsuSonshitsu.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiTokubetsuSonshitsuDataRow = SetGokeiKamokuZandaka(tokiTokubetsuSonshitsuDataRow)
        End If
        GetGokeiKamokuZandaka(  '特別損失
            GokeiKamokuZandakaDsZenki,
            TokubetsuSonshitsuKamoku,
            zenkiTokubetsuSonshitsu
        )
        If zenkiTokubetsuSonshitsu IsNot Nothing Then
            zenkiTokubetsuSonshitsuDataRow = CType(zenkiTokubetsuSonshitsu.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiTokubetsuSonshitsuDataRow = SetGokeiKamokuZandaka(zenkiTokubetsuSonshitsuDataRow)
        End If
        GetGokeiKamokuZandaka(  '特別損失
           GokeiKamokuZandakaDsZenzenki,
           TokubetsuSonshitsuKamoku,
           zenzenkiTokubetsuSonshitsu
       )
        If zenzenkiTokubetsuSonshitsu IsNot Nothing Then
            zenzenkiTokubetsuSonshitsuDataRow = CType(zenzenkiTokubetsuSonshitsu.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiTokubetsuSonshitsuDataRow = SetGokeiKamokuZandaka(zenzenkiTokubetsuSonshitsuDataRow)
        End If

        ' The ZeibikimaeTokiRieki total follows the same per-period pattern, using datasets 1, 2
        ' and 3.
        GetGokeiKamokuZandaka(  '税引前当期損益金額
            GokeiKamokuZandakaDs,
            ZeibikimaeTokiRiekiKamoku,
            tokiZeibikimaeTokiRieki
        )
        If tokiZeibikimaeTokiRieki IsNot Nothing Then
            tokiZeibikimaeTokiRiekiDataRow = CType(tokiZeibikimaeTokiRieki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiZeibikimaeTokiRiekiDataRow = SetGokeiKamokuZandaka(tokiZeibikimaeTokiRiekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '税引前当期損益金額
            GokeiKamokuZandakaDsZenki,
            ZeibikimaeTokiRiekiKamoku,
            zenkiZeibikimaeTokiRieki
        )
        If zenkiZeibikimaeTokiRieki IsNot Nothing Then
            zenkiZeibikimaeTokiRiekiDataRow = CType(zenkiZeibikimaeTokiRieki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiZeibikimaeTokiRiekiDataRow = SetGokeiKamokuZandaka(zenkiZeibikimaeTokiRiekiDataRow)
        End If
        GetGokeiKamokuZandaka(  '税引前当期損益金額
           GokeiKamokuZandakaDsZenzenki,
           ZeibikimaeTokiRiekiKamoku,
           zenzenkiZeibikimaeTokiRieki
       )
        If zenzenkiZeibikimaeTokiRieki IsNot Nothing Then
            zenzenkiZeibikimaeTokiRiekiDataRow = CType(zenzenkiZeibikimaeTokiRieki.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiZeibikimaeTokiRiekiDataRow = SetGokeiKamokuZandaka(zenzenkiZeibikimaeTokiRiekiDataRow)
        End If

        ' The Jinkenhi rows become the first item of each period's group of three in
        ' CreateJinkenRomuhiTable.
        GetGokeiKamokuZandaka(  '人件費
            GokeiKamokuZandakaDs,
            JinkenhiKamoku,
            tokiJinkenhi
        )
        If tokiJinkenhi IsNot Nothing Then
            tokiJinkenhiDataRow = CType(tokiJinkenhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiJinkenhiDataRow = SetGokeiKamokuZandaka(tokiJinkenhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '人件費
            GokeiKamokuZandakaDsZenki,
            JinkenhiKamoku,
            zenkiJinkenhi
        )
        If zenkiJinkenhi IsNot Nothing Then
            zenkiJinkenhiDataRow = CType(zenkiJinkenhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiJinkenhiDataRow = SetGokeiKamokuZandaka(zenkiJinkenhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '人件費
            GokeiKamokuZandakaDsZenzenki,
            JinkenhiKamoku,
            zenzenkiJinkenhi
        )
        If zenzenkiJinkenhi IsNot Nothing Then
            zenzenkiJinkenhiDataRow = CType(zenzenkiJinkenhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiJinkenhiDataRow = SetGokeiKamokuZandaka(zenzenkiJinkenhiDataRow)
        End If


        ' The Zairyohi total follows the same per-period pattern, using datasets 1, 2 and 3.
        GetGokeiKamokuZandaka(  '材料費
            GokeiKamokuZandakaDs,
            ZairyohiKamoku,
            tokiZairyohi
        )
        If tokiZairyohi IsNot Nothing Then
            tokiZairyohiDataRow = CType(tokiZairyohi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiZairyohiDataRow = SetGokeiKamokuZandaka(tokiZairyohiDataRow)
        End If
        GetGokeiKamokuZandaka(  '材料費
            GokeiKamokuZandakaDsZenki,
            ZairyohiKamoku,
            zenkiZairyohi
        )
        If zenkiZairyohi IsNot Nothing Then
            zenkiZairyohiDataRow = CType(zenkiZairyohi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiZairyohiDataRow = SetGokeiKamokuZandaka(zenkiZairyohiDataRow)
        End If
        GetGokeiKamokuZandaka(  '材料費
            GokeiKamokuZandakaDsZenzenki,
            ZairyohiKamoku,
            zenzenkiZairyohi
        )
        If zenzenkiZairyohi IsNot Nothing Then
            zenzenkiZairyohiDataRow = CType(zenzenkiZairyohi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiZairyohiDataRow = SetGokeiKamokuZandaka(zenzenkiZairyohiDataRow)
        End If
        ' The Romuhi rows become the second item of each period's group of three in
        ' CreateJinkenRomuhiTable.
        GetGokeiKamokuZandaka(  '労務費
            GokeiKamokuZandakaDs,
            RomuhiKamoku,
            tokiRomuhi
        )
        If tokiRomuhi IsNot Nothing Then
            tokiRomuhiDataRow = CType(tokiRomuhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiRomuhiDataRow = SetGokeiKamokuZandaka(tokiRomuhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '労務費
            GokeiKamokuZandakaDsZenki,
            RomuhiKamoku,
            zenkiRomuhi
        )
        If zenkiRomuhi IsNot Nothing Then
            zenkiRomuhiDataRow = CType(zenkiRomuhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiRomuhiDataRow = SetGokeiKamokuZandaka(zenkiRomuhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '労務費
            GokeiKamokuZandakaDsZenzenki,
            RomuhiKamoku,
            zenzenkiRomuhi
        )
        If zenzenkiRomuhi IsNot Nothing Then
            zenzenkiRomuhiDataRow = CType(zenzenkiRomuhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiRomuhiDataRow = SetGokeiKamokuZandaka(zenzenkiRomuhiDataRow)
        End If

        ' The Gaichuhi total follows the same per-period pattern, using datasets 1, 2 and 3.
        GetGokeiKamokuZandaka(  '外注費
            GokeiKamokuZandakaDs,
            GaichuhiKamoku,
            tokiGaichuhi
        )
        If tokiGaichuhi IsNot Nothing Then
            tokiGaichuhiDataRow = CType(tokiGaichuhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiGaichuhiDataRow = SetGokeiKamokuZandaka(tokiGaichuhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '外注費
            GokeiKamokuZandakaDsZenki,
            GaichuhiKamoku,
            zenkiGaichuhi
        )
        If zenkiGaichuhi IsNot Nothing Then
            zenkiGaichuhiDataRow = CType(zenkiGaichuhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiGaichuhiDataRow = SetGokeiKamokuZandaka(zenkiGaichuhiDataRow)
        End If
        GetGokeiKamokuZandaka(  '外注費
            GokeiKamokuZandakaDsZenzenki,
            GaichuhiKamoku,
            zenzenkiGaichuhi
        )
        If zenzenkiGaichuhi IsNot Nothing Then
            zenzenkiGaichuhiDataRow = CType(zenzenkiGaichuhi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiGaichuhiDataRow = SetGokeiKamokuZandaka(zenzenkiGaichuhiDataRow)
        End If

        ' The Keihi rows lead each period's group of ten in CreateSonotaKeihiGokeiTable, ahead of
        ' the nine construction expense accounts.
        GetGokeiKamokuZandaka(  '経費
            GokeiKamokuZandakaDs,
            KeihiKamoku,
            tokiKeihi
        )
        If tokiKeihi IsNot Nothing Then
            tokiKeihiDataRow = CType(tokiKeihi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiKeihiDataRow = SetGokeiKamokuZandaka(tokiKeihiDataRow)
        End If
        GetGokeiKamokuZandaka(  '経費
            GokeiKamokuZandakaDsZenki,
            KeihiKamoku,
            zenkiKeihi
        )
        If zenkiKeihi IsNot Nothing Then
            zenkiKeihiDataRow = CType(zenkiKeihi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiKeihiDataRow = SetGokeiKamokuZandaka(zenkiKeihiDataRow)
        End If
        GetGokeiKamokuZandaka(  '経費
             GokeiKamokuZandakaDsZenzenki,
             KeihiKamoku,
             zenzenkiKeihi
         )
        If zenzenkiKeihi IsNot Nothing Then
            zenzenkiKeihiDataRow = CType(zenzenkiKeihi.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiKeihiDataRow = SetGokeiKamokuZandaka(zenzenkiKeihiDataRow)
        End If
        ' The TokiSoSeizoHiyo rows are the single item per period passed to
        ' CreateSoukojihiyoTable. This is the last total summarized.
        GetGokeiKamokuZandaka(  '当期総製造費用
            GokeiKamokuZandakaDs,
            TokiSoSeizoHiyoKamoku,
            tokiTokiSoSeizoHiyo
        )
        If tokiTokiSoSeizoHiyo IsNot Nothing Then
            tokiTokiSoSeizoHiyoDataRow = CType(tokiTokiSoSeizoHiyo.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            tokiTokiSoSeizoHiyoDataRow = SetGokeiKamokuZandaka(tokiTokiSoSeizoHiyoDataRow)
        End If
        GetGokeiKamokuZandaka(  '当期総製造費用
            GokeiKamokuZandakaDsZenki,
            TokiSoSeizoHiyoKamoku,
            zenkiTokiSoSeizoHiyo
        )
        If zenkiTokiSoSeizoHiyo IsNot Nothing Then
            zenkiTokiSoSeizoHiyoDataRow = CType(zenkiTokiSoSeizoHiyo.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenkiTokiSoSeizoHiyoDataRow = SetGokeiKamokuZandaka(zenkiTokiSoSeizoHiyoDataRow)
        End If
        GetGokeiKamokuZandaka(  '当期総製造費用
           GokeiKamokuZandakaDsZenzenki,
           TokiSoSeizoHiyoKamoku,
           zenzenkiTokiSoSeizoHiyo
       )
        If zenzenkiTokiSoSeizoHiyo IsNot Nothing Then
            ' After this block, every row variable needed by the six table-building calls has a
            ' value. Those calls then run once, with the same rows for every month built
            ' afterwards.
            zenzenkiTokiSoSeizoHiyoDataRow = CType(zenzenkiTokiSoSeizoHiyo.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
        Else
            zenzenkiTokiSoSeizoHiyoDataRow = SetGokeiKamokuZandaka(zenzenkiTokiSoSeizoHiyoDataRow)
        End If

        ''上期～前々期データを作成
        ''上期～前々期売上高データ
        CreateUriagedakaTable(
            tokiRangeKenKanseiUriagedakaDataRow,
            tokiRangeKenKengyoUriagedakaDataRow,
            zenkiRangeKenKanseiUriagedakaDataRow,
            zenkiRangeKenKengyoUriagedakaDataRow,
            zenzenkiRangeKenKanseiUriagedakaDataRow,
            zenzenkiRangeKenKengyoUriagedakaDataRow
        )

        '上期～前々期売上原価
        CreateUriageGenkaTable(
            tokiRangeSeizogenkaDataRow,
            tokiRangeKenKengyoUriageGenkaDataRow,
            zenkiRangeSeizogenkaDataRow,
            zenkiRangeKenKengyoUriageGenkaDataRow,
            zenzenkiRangeSeizogenkaDataRow,
            zenzenkiRangeKenKengyoUriageGenkaDataRow
        )

        ''上期～前々期販売費及び一般管理費
        CreateSonotaGokeiTable(
            tokiHankanhiDataRow,
            tokiRangeKyuryochinginDataRow,
            tokiRangeHanFukuriKoseihiDataRow,
            tokiRangeHanShomohinhiDataRow,
            tokiRangeHanChidaiYachinDataRow,
            tokiRangeEigyoHanGenkAshokyakuhiDataRow,
            tokiHanRyohiKotsuhiDataRow,
            tokiRangeHanTsushinhiDataRow,
            tokiRangeHanSharyohiDataRow,
            tokiRangeEigyoHanKokokuSendenhiDataRow,
            tokiRangeEigyoHanSettaiKosaihiDataRow,
            zenkiHankanhiDataRow,
            zenkiRangeKyuryochinginDataRow,
            zenkiRangeHanFukuriKoseihiDataRow,
            zenkiRangeHanShomohinhiDataRow,
            zenkiRangeHanChidaiYachinDataRow,
            zenkiRangeEigyoHanGenkAshokyakuhiDataRow,
            zenkiHanRyohiKotsuhiDataRow,
            zenkiRangeHanTsushinhiDataRow,
            zenkiRangeHanSharyohiDataRow,
            zenkiRangeEigyoHanKokokuSendenhiDataRow,
            zenkiRangeEigyoHanSettaiKosaihiDataRow,
            zenzenkiHankanhiDataRow,
            zenzenkiRangeKyuryochinginDataRow,
            zenzenkiRangeHanFukuriKoseihiDataRow,
            zenzenkiRangeHanShomohinhiDataRow,
            zenzenkiRangeHanChidaiYachinDataRow,
            zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow,
            zenzenkiHanRyohiKotsuhiDataRow,
            zenzenkiRangeHanTsushinhiDataRow,
            zenzenkiRangeHanSharyohiDataRow,
            zenzenkiRangeEigyoHanKokokuSendenhiDataRow,
            zenzenkiRangeEigyoHanSettaiKosaihiDataRow
        )

        ''上期～前々期総製造費用
        CreateSoukojihiyoTable(
            tokiTokiSoSeizoHiyoDataRow,
            zenkiTokiSoSeizoHiyoDataRow,
            zenzenkiTokiSoSeizoHiyoDataRow
        )

        '上期～前々期人件費、労務費
        CreateJinkenRomuhiTable(
            tokiJinkenhiDataRow,
            tokiRomuhiDataRow,
            tokiRangeKenKeihiJinkenhiDataRow,
            zenkiJinkenhiDataRow,
            zenkiRomuhiDataRow,
            zenkiRangeKenKeihiJinkenhiDataRow,
            zenzenkiJinkenhiDataRow,
            zenzenkiRomuhiDataRow,
            zenzenkiRangeKenKeihiJinkenhiDataRow
        )

        '上期～前々期その他経費の計
        CreateSonotaKeihiGokeiTable(
            tokiKeihiDataRow,
            tokiRangeKenKAsetsuKeihiDataRow,
            tokiRangeKenDoryokuyoKonetsuhiDataRow,
            tokiRangeKenUnpanhiDataRow,
            tokiRangeKenKikaitoKeihiDataRow,
            tokiRangeKenSekkeihiDataRow,
            tokiRangeKenRomuKanrihiDataRow,
            tokiRangeKenKeihiJinkenhiDataRow,
            tokiRangeSeiShomohinhiDataRow,
            tokiRangeKenHoshohiDataRow,
            zenkiKeihiDataRow,
            zenkiRangeKenKAsetsuKeihiDataRow,
            zenkiRangeKenDoryokuyoKonetsuhiDataRow,
            zenkiRangeKenUnpanhiDataRow,
            zenkiRangeKenKikaitoKeihiDataRow,
            zenkiRangeKenSekkeihiDataRow,
            zenkiRangeKenRomuKanrihiDataRow,
            zenkiRangeKenKeihiJinkenhiDataRow,
            zenkiRangeSeiShomohinhiDataRow,
            zenkiRangeKenHoshohiDataRow,
            zenzenkiKeihiDataRow,
            zenzenkiRangeKenKAsetsuKeihiDataRow,
            zenzenkiRangeKenDoryokuyoKonetsuhiDataRow,
            zenzenkiRangeKenUnpanhiDataRow,
            zenzenkiRangeKenKikaitoKeihiDataRow,
            zenzenkiRangeKenSekkeihiDataRow,
            zenzenkiRangeKenRomuKanrihiDataRow,
            zenzenkiRangeKenKeihiJinkenhiDataRow,
            zenzenkiRangeSeiShomohinhiDataRow,
            zenzenkiRangeKenHoshohiDataRow
        )

        ' ''出力データレイアウトパラメータより、出力月数を取得・帳票データセット併せてループ処理
        Dim outputTsukisu As Integer = tsukisuTo - tsukisuFrom + 1
        ' outputTsukisu equals the array length, so i covers every slot exactly once. With
        ' tsukisuFrom = 4 and tsukisuTo = 6, outputTsukisu is 3 and i runs 0, 1 and 2.
        For i As Integer = 0 To outputTsukisu - 1
            ' A new header dataset is created per month, so each month's header row lives in its
            ' own table.
            OutputDs(i) = New CZaiEigyoNaiyoShirabeHeaderData
            ' The new detail dataset created here is handed to SetMeisaiData below, and the return
            ' value of that call replaces it in the slot.
            OutputDs2(i) = New CZaiEigyoNaiyoShirabeMeisaiData '帳票２（印刷用） データセット
            ' Converts the zero-based slot back to the caller's month index. In the example above,
            ' slots 0, 1 and 2 map to month indexes 4, 5 and 6.
            Dim index As Integer = tsukisuFrom + i
            ' NewC_ZaiEigyoNaiyoShirabeHeaderRow gives a row with the table's schema that is not
            ' yet part of the table. It has to be added explicitly, after it has been filled.
            OutputHeadDr = OutputDs(i).C_ZaiEigyoNaiyoShirabeHeader.NewC_ZaiEigyoNaiyoShirabeHeaderRow
            ' The row returned by SetHeaderData is the one that is added to the table, so the
            ' returned row, not the original new row, ends up in the dataset.
            OutputHeadDr = SetHeaderData(userContext, index, OutputHeadDr)
            ' Each header table ends up with exactly the one row added here per month.
            OutputDs(i).C_ZaiEigyoNaiyoShirabeHeader.AddC_ZaiEigyoNaiyoShirabeHeaderRow(OutputHeadDr)
            ' SetMeisaiData receives the month index and the output style loaded at the start.
            ' Whatever it returns is what is stored for that month and later scanned for nonzero
            ' amounts.
            OutputDs2(i) = SetMeisaiData(userContext, index, OutputStyleData, OutputDs2(i))
        Next

        ''戻り値セット
        result.EigyoNaiyoShirabeHeaderDs = OutputDs
        ' Arrays are reference types in VB, so the result holds the same arrays that were filled
        ' above, not copies of them.
        result.EigyoNaiyoShirabeMeisaiDs = OutputDs2

        ' Starts as False; only the scan below can turn it on. A report whose detail rows all have
        ' a zero Kingaku, or which has no detail rows at all, keeps it False.
        result.OutputDataFlg = False

        ' Stops at the first nonzero amount found. For example, if month slot 1 has Kingaku 0, 0
        ' and 500, the flag becomes True at the third row, and months after slot 1 are not
        ' examined.
        For i As Integer = 0 To OutputDs2.Length - 1
            For j As Integer = 0 To OutputDs2(i).C_ZaiEigyoNaiyoShirabeMeisai.Count - 1
                ' The test is <> 0, so a negative amount also marks the report as having output
                ' data.
                If OutputDs2(i).C_ZaiEigyoNaiyoShirabeMeisai.Item(j).Kingaku <> 0 Then
                    result.OutputDataFlg = True
                    ' This Exit For leaves only the inner row loop. The check that follows is what
                    ' stops the outer month loop.
                    Exit For
                End If
            Next
            ' Once the flag is set, there is no need to scan the remaining months.
            If result.OutputDataFlg Then
                Exit For
            End If

        Next

        ''戻り値セット(出力設定行データレイアウト)
        result.OutputStyleDs = OutputStyleData
        ' Taken from the office row that was read after ClearJimushoName ran at the start.
        result.JimushoName = jimushoDr.JimushoName
        ' Reads the first basic-information row. An empty M_ZaiBasicInfo table makes this line
        ' throw, after all report data has already been built.
        result.GyoshuKbn = basicData.M_ZaiBasicInfo(0).GyoshuKbn


        ' The result carries the header and detail arrays, the output data flag, the output style,
        ' the office name and GyoshuKbn.
        Return result
    End Function

#End Region


End Class
