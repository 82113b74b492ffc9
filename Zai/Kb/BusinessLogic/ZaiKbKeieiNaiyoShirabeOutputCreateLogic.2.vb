' Builds the data for a management-content report covering the months tsukisuFrom through
' tsukisuTo for the user's office and client. CreateReportData first loads the report style row,
' headcounts, cash-flow data, basic info, and account and total-account definitions. It also loads
' balances for the current, prior and second-prior periods (codes 1, 2 and 3) and reduces them
' into per-period tables through SummaryKamokuZandakaAndKoteihi, SelectGokeiKamoku and
' CreateCalcTable. All of these tables must be filled before the monthly loop starts. The loop
' then sums cumulative fixed and variable costs and headcounts for each month and fills one slot
' in each of nine per-month arrays (a header and eight details) through the Set methods. The style
' row's closing-entry flag decides throughout whether columns with the KessanNashi suffix are
' read, and the arrays, a data-present flag, the office name and the industry code are returned
' together.
#Region " Imports "

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

#End Region

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region " Public メソッド "

    ''' <summary>
    ''' 帳票出力データ作成
    ''' </summary>
    ''' <param name="userContext">ログインユーザコンテキスト</param>
    ''' <param name="tsukisuFrom">対象月数From</param>
    ''' <param name="tsukisuTo">対象月数To</param>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As ZaiKbKeieiNaiyoShirabeOutputResultData

        ' 帳票設定情報テーブルよりデータを取得する
        Dim retDs As New ZaiKbKeieiNaiyoShirabeOutputResultData
        Dim outputStyleDac As ZaiOutputStyleDac = New ZaiOutputStyleDac
        ' The style row is read from index 0 right after this, so at least one style row must
        ' exist for the office and client. The same dataset is also handed back to the caller
        ' inside the result.
        retDs.OutputStyleDs = CType(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        ' 帳票設定を取得
        Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = retDs.OutputStyleDs.M_ZaiOutputStyle(0)
        ' When closing entries are included (flag True), no suffix is added; otherwise
        ' "KessanNashi" is appended to balance column names later, e.g. month 3 reads
        ' "Zandaka3KessanNashi" instead of "Zandaka3". The monthly cost sums test the same flag
        ' directly, so both must stay in step.
        kessanAriNashi = IIf(outputStyleRow.KbKeieiShirabeKessanShiwakeKbn, "", "KessanNashi")
        outputStyleDac = Nothing

        ' 表示データ取得
        ' 【全社人数】
        Dim zenshaNinzuDac As ZaiFw2ZenshaNinzuDac = New ZaiFw2ZenshaNinzuDac
        Dim zenshaNinzuAllDs As ZaiZenshaNinzuData
        ' The third argument selects the period: 1 current, 2 prior, 3 second-prior, matching the
        ' period codes passed for balances further down. All three headcount sets are summed per
        ' month inside the loop.
        zenshaNinzuAllDs = CType(zenshaNinzuDac.SelectInfoFw2kikbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, Nothing, Nothing, 0), ZaiZenshaNinzuData)
        Dim zenshaNinzuZenkiDs As ZaiZenshaNinzuData
        zenshaNinzuZenkiDs = CType(zenshaNinzuDac.SelectInfoFw2kikbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, 2, Nothing, Nothing, 0), ZaiZenshaNinzuData)
        Dim zenshaNinzuZenzenkiDs As ZaiZenshaNinzuData
        zenshaNinzuZenzenkiDs = CType(zenshaNinzuDac.SelectInfoFw2kikbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, 3, Nothing, Nothing, 0), ZaiZenshaNinzuData)
        zenshaNinzuDac = Nothing

        '入出金部分
        ' 借入金合計、返済合計
        Dim shikinGuriDs As ZaiShikinGuriData
        Dim shikinGuriDac As ZaiShikinGuriDac = New ZaiShikinGuriDac
        ' This cash-flow dataset is not reduced here; it is passed whole to the cash-flow detail
        ' for each month.
        shikinGuriDs = CType(shikinGuriDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiShikinGuriData)
        shikinGuriDac = Nothing


        ' 基本情報
        Dim basicInfoDs As ZaiBasicInfoData
        Dim basicInfoDac As ZaiBasicInfoDac = New ZaiBasicInfoDac
        ' Row 0 of the basic info is read several times below (industry code, the required-sales
        ' and sales-plan details, the result's GyoshuKbn), so the query must return at least one
        ' row.
        basicInfoDs = CType(basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
        basicInfoDac = Nothing

        '勘定科目取得
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        ' 期首残高−同上月数（当期）
        Dim tokiRangeTozashisanKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeTozashisan")
        ' 期中残高−平均給与
        Dim tokiRangeHeikinKyuyoKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHeikinKyuyo")
        ' 期中残高−営業外支払手形
        Dim tokiRangeEigyogaiShiharaiTegataKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeEigyogaiShiharaiTegata")
        ' 期中残高−長期借入金
        Dim tokiRangeChokikariirekinKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeChokikariirekin")
        ' 期中残高−受取手形
        Dim tokiRangeUketoritegataKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUketoritegata")
        ' 期中残高−売掛金
        Dim tokiRangeUrikakekinKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUrikakekin")
        ' 期中残高−支払手形
        Dim tokiRangeShiharaitegataKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShiharaitegata")
        ' 期中残高−買掛金
        Dim tokiRangeKaikakekinKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "Rangekaikakekin")
        ' 期中残高−経営内容仕入高
        Dim tokiRangeKeieiNaiyoShiiredakaKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKeieiNaiyoShiiredaka")
        ' 期中残高−期末製品商品
        Dim tokiRangeKimatsuSeihinShohinKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKimatsuSeihinShohin")
        '割引手形
        Dim tokiRangeWaribikiTegataKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeWaribikiTegata")
        '現金及び預金
        Dim tokiRangeSknGenkinAndRyudoseiYokinKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSknGenkinAndRyudoseiYokin")
        ' 期中残高−その他総費用
        Dim tokiRangeSonotaSoHiyoKamokuZandakaDs As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeSonnekiChosei")
        ' The last set fetched above ("RangeSonnekiChosei") is not summarized like the other
        ' account sets. The monthly loop uses it only as a membership list that reverses the sign
        ' rule for matching balance rows.
        kanjoKamokuLogic = Nothing


        ' Total-account definitions are looked up by element identifier. Each definition is later
        ' paired with one period's total balances in SelectGokeiKamoku.
        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic

        '売上高（当期）
        Dim tokiJunUriageKei As ZaiGokeiKamokuData
        Dim kanseiUriageKamoku As ZaiGokeiKamokuData = Nothing
        Dim kanseiUriageGenkaKamoku As ZaiGokeiKamokuData = Nothing
        ' For industry code "2", the sales line uses "JunUriageKei", and two extra definitions for
        ' completed-work sales and cost are fetched. For any other code, "JunUriage" is the sales
        ' line and the two extras stay Nothing. They are only used under the same condition
        ' further down, so nothing reads them as Nothing.
        If basicInfoDs.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            tokiJunUriageKei = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
            kanseiUriageKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
            kanseiUriageGenkaKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenka")
        Else
            tokiJunUriageKei = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If
        ' 上場総益（当期）
        Dim uriageSoSonekiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageSoSoneki")
        ' 販管費（当期）
        Dim hankanhiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Hankanhi")
        ' 経常益（当期）
        Dim keijoSonekiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KeijoSoneki")
        ' 人件費（当期）
        Dim jinkenhiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Jinkenhi")
        ' 労務費(当期)
        Dim romuhiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Romuhi")
        '当期製造原価
        Dim tokiSeizoGenkaKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")
        '当期棚卸し資産
        Dim tanaoroshiShisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TanaoroshiShisan")
        ' （流動資産（当期））
        Dim ryudoShisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RyudoShisan")
        ' （固定資産（当期）)
        Dim koteiShisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KoteiShisan")
        ' （繰延資産（当期）)
        Dim kurinobeShisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KurinobeShisan")
        ' 資産合計（当期）
        Dim shisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        ' （流動負債（当期））
        Dim ryudoFusaiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RyudoFusai")
        ' （固定負債（当期））
        Dim koteiFusaiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KoteiFusai")
        ' 負債合計（当期）
        Dim fusaiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusai")
        ' 資本金（当期）
        Dim shihonkinKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shihonkin")
        ' 純資産合計(当期)
        Dim junShisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        ' 負債及び純資産合計（当期）
        Dim fusaijunsisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
        ' 特別償却準備金（当期）
        Dim yukeiKoteiShisanKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "YukeiKoteiShisan")
        ' 営業外収益（当期）
        Dim eigyogaiShuekiKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiShueki")
        ' 営業外費用（当期）
        Dim eigyogaiHiyoKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiHiyo")

        ' 製造原価
        Dim seizoGenkaKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeSeizogenka")
        ' 売上原価
        Dim uriageGenkaKamoku As ZaiGokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RangeKenKengyoUriageGenka")
        gokeiKamokuLogic = Nothing

        '残高データ取得
        Dim zandakaLogic As ZaiFw2ZandakaLogic
        zandakaLogic = New ZaiFw2ZandakaLogic
        '当期
        Dim tokiZandakaDs As CZaiKamokuZandakaAndKoteihiData
        ' Account balances with fixed/variable cost columns for the current period. This set is
        ' summarized below and is also scanned row by row in the monthly loop to build the fixed
        ' and variable cost sums.
        tokiZandakaDs = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, 1)
        '前期
        Dim zenkiZandakaDs As CZaiKamokuZandakaAndKoteihiData
        zenkiZandakaDs = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, 2)
        '前前期
        Dim zenzenkiZandakaDs As CZaiKamokuZandakaAndKoteihiData
        zenzenkiZandakaDs = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, 3)
        ' Each summary call below pairs an account set with one period's balances and writes into
        ' a report member. Every call passes the current-period account set, even for prior
        ' periods, so the same account membership applies across periods. Only the salary average
        ' is summarized for all three periods.
        zandakaLogic = Nothing

        '勘定科目
        '期首残高在庫報告書−同上月数（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeTozashisanKamokuZandakaDs, tokiZandakaDs, tokiRangeTozashisan, outputStyleRow)
        '期首残高在庫報告書−同上月数（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeTozashisanKamokuZandakaDs, zenkiZandakaDs, zenkiRangeTozashisan, outputStyleRow)
        ' 期中残高−平均給与（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeHeikinKyuyoKamokuZandakaDs, tokiZandakaDs, tokiRangeHeikinKyuyo, outputStyleRow)
        ' 期中残高−平均給与（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeHeikinKyuyoKamokuZandakaDs, zenkiZandakaDs, zenkiRangeHeikinKyuyo, outputStyleRow)
        ' 期中残高−平均給与（前前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeHeikinKyuyoKamokuZandakaDs, zenzenkiZandakaDs, zenzenkiRangeHeikinKyuyo, outputStyleRow)
        ' 期中残高−営業外支払手形（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeEigyogaiShiharaiTegataKamokuZandakaDs, tokiZandakaDs, tokiRangeEigyogaiShiharaiTegata, outputStyleRow)
        ' 期中残高−長期借入金（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeChokikariirekinKamokuZandakaDs, tokiZandakaDs, tokiRangeChokikariirekin, outputStyleRow)
        ' 期中残高−受取手形（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeUketoritegataKamokuZandakaDs, tokiZandakaDs, tokiRangeUketoritegata, outputStyleRow)
        ' 期中残高−受取手形（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeUketoritegataKamokuZandakaDs, zenkiZandakaDs, zenkiRangeUketoritegata, outputStyleRow)
        ' 期中残高−売掛金（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeUrikakekinKamokuZandakaDs, tokiZandakaDs, tokiRangeUrikakekin, outputStyleRow)
        ' 期中残高−売掛金（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeUrikakekinKamokuZandakaDs, zenkiZandakaDs, zenkiRangeUrikakekin, outputStyleRow)
        ' 期中残高−支払手形（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeShiharaitegataKamokuZandakaDs, tokiZandakaDs, tokiRangeShiharaitegata, outputStyleRow)
        ' 期中残高−支払手形（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeShiharaitegataKamokuZandakaDs, zenkiZandakaDs, zenkiRangeShiharaitegata, outputStyleRow)
        ' 期中残高−買掛金（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeKaikakekinKamokuZandakaDs, tokiZandakaDs, tokiRangeKaikakekin, outputStyleRow)
        ' 期中残高−買掛金（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeKaikakekinKamokuZandakaDs, zenkiZandakaDs, zenkiRangeKaikakekin, outputStyleRow)
        ' 期中残高−経営内容仕入高（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeKeieiNaiyoShiiredakaKamokuZandakaDs, tokiZandakaDs, tokiRangeKeieiNaiyoShiiredaka, outputStyleRow)
        ' 期中残高−経営内容仕入高（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeKeieiNaiyoShiiredakaKamokuZandakaDs, zenkiZandakaDs, zenkiRangeKeieiNaiyoShiiredaka, outputStyleRow)
        ' 期中残高−期末製品商品（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeKimatsuSeihinShohinKamokuZandakaDs, tokiZandakaDs, tokiRangeKimatsuSeihinShohin, outputStyleRow)
        ' 期中残高−期末製品商品（前期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeKimatsuSeihinShohinKamokuZandakaDs, zenkiZandakaDs, zenkiRangeKimatsuSeihinShohin, outputStyleRow)
        '割引手形（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeWaribikiTegataKamokuZandakaDs, tokiZandakaDs, tokiRangeWaribikiTegata, outputStyleRow)
        '現金及び預金（当期）
        SummaryKamokuZandakaAndKoteihi(tokiRangeSknGenkinAndRyudoseiYokinKamokuZandakaDs, tokiZandakaDs, tokiRangeSknGenkinAndRyudoseiYokin, outputStyleRow)


        '合計科目
        '残高データ取得
        zandakaLogic = New ZaiFw2ZandakaLogic
        '当期
        Dim tokiGokeiZandakaDs As CZaiGokeiKamokuZandakaData
        ' Total-account balances per period, using the same 1/2/3 period codes as the account
        ' balances above.
        tokiGokeiZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)

        '前期
        Dim zenkiGokeiZandakaDs As CZaiGokeiKamokuZandakaData
        zenkiGokeiZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)

        '前前期
        Dim zenzenkiGokeiZandakaDs As CZaiGokeiKamokuZandakaData
        zenzenkiGokeiZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        ' Each SelectGokeiKamoku call below takes one total-account definition, one period's total
        ' balances and a destination table. The same definition serves every period, and prior or
        ' second-prior periods are only filled where the report uses them (for example,
        ' non-operating income and expenses are current-period only).
        zandakaLogic = Nothing

        ' 売上高（当期）
        SelectGokeiKamoku(tokiJunUriageKei, tokiGokeiZandakaDs, tokiJunUriage)
        ' 売上高（前期）
        SelectGokeiKamoku(tokiJunUriageKei, zenkiGokeiZandakaDs, zenkiJunUriage)
        ' 売上高（前前期）
        SelectGokeiKamoku(tokiJunUriageKei, zenzenkiGokeiZandakaDs, zenzenkiJunUriage)
        ' 上場総益（当期）
        SelectGokeiKamoku(uriageSoSonekiKamoku, tokiGokeiZandakaDs, tokiUriageSoSoneki)
        ' 上場総益（前期）
        SelectGokeiKamoku(uriageSoSonekiKamoku, zenkiGokeiZandakaDs, zenkiUriageSoSoneki)
        ' 上場総益（前前期）
        SelectGokeiKamoku(uriageSoSonekiKamoku, zenzenkiGokeiZandakaDs, zenzenkiUriageSoSoneki)
        ' 販管費（当期）
        SelectGokeiKamoku(hankanhiKamoku, tokiGokeiZandakaDs, tokiHankanhi)
        ' 販管費（前期）
        SelectGokeiKamoku(hankanhiKamoku, zenkiGokeiZandakaDs, zenkiHankanhi)
        ' 販管費（前前期）
        SelectGokeiKamoku(hankanhiKamoku, zenzenkiGokeiZandakaDs, zenzenkiHankanhi)
        ' 経常益（当期）
        SelectGokeiKamoku(keijoSonekiKamoku, tokiGokeiZandakaDs, tokiKeijoSoneki)
        ' 経常益（前期）
        SelectGokeiKamoku(keijoSonekiKamoku, zenkiGokeiZandakaDs, zenkiKeijoSoneki)
        ' 経常益（前前期）
        SelectGokeiKamoku(keijoSonekiKamoku, zenzenkiGokeiZandakaDs, zenzenkiKeijoSoneki)
        ' 人件費（当期）
        ' 人件費（前期）
        ' 人件費（前前期）
        Dim tokiJinkenhiKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        ' Personnel cost goes into local tables rather than members because only the combined
        ' personnel-plus-labour figure is needed. CreateCalcTable merges these with the
        ' labour-cost tables after the loading is done.
        SelectGokeiKamoku(jinkenhiKamoku, tokiGokeiZandakaDs, tokiJinkenhiKamokuZandakaDs)
        Dim zenkiJinkenhiKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        SelectGokeiKamoku(jinkenhiKamoku, zenkiGokeiZandakaDs, zenkiJinkenhiKamokuZandakaDs)
        Dim zenzenkiJinkenhiKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        SelectGokeiKamoku(jinkenhiKamoku, zenzenkiGokeiZandakaDs, zenzenkiJinkenhiKamokuZandakaDs)
        ' 労務費(当期)
        ' 労務費(前期)
        ' 労務費(前前期)
        Dim tokiRomuhiKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        ' Labour cost for all three periods, kept local so it can be combined with personnel cost
        ' per period.
        SelectGokeiKamoku(romuhiKamoku, tokiGokeiZandakaDs, tokiRomuhiKamokuZandakaDs)
        Dim zenkiRomuhiKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        SelectGokeiKamoku(romuhiKamoku, zenkiGokeiZandakaDs, zenkiRomuhiKamokuZandakaDs)
        Dim zenzenkiRomuhiKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        SelectGokeiKamoku(romuhiKamoku, zenzenkiGokeiZandakaDs, zenzenkiRomuhiKamokuZandakaDs)

        '当期製造原価
        SelectGokeiKamoku(tokiSeizoGenkaKamoku, tokiGokeiZandakaDs, tokiTokiSeizoGenka)
        '当期製造原価
        SelectGokeiKamoku(tokiSeizoGenkaKamoku, zenkiGokeiZandakaDs, zenkiTokiSeizoGenka)
        '当期製造原価
        SelectGokeiKamoku(tokiSeizoGenkaKamoku, zenzenkiGokeiZandakaDs, zenzenkiTokiSeizoGenka)
        '当期棚卸し資産
        SelectGokeiKamoku(tanaoroshiShisanKamoku, tokiGokeiZandakaDs, tokiTanaoroshiShisan)
        '当期棚卸し資産
        SelectGokeiKamoku(tanaoroshiShisanKamoku, zenkiGokeiZandakaDs, zenkiTanaoroshiShisan)
        ' （流動資産（当期））
        SelectGokeiKamoku(ryudoShisanKamoku, tokiGokeiZandakaDs, tokiRyudoShisan)
        ' （流動資産（前期））
        SelectGokeiKamoku(ryudoShisanKamoku, zenkiGokeiZandakaDs, zenkiRyudoShisan)
        ' （固定資産（当期））
        SelectGokeiKamoku(koteiShisanKamoku, tokiGokeiZandakaDs, tokiKoteiShisan)
        ' （固定資産（前期））
        SelectGokeiKamoku(koteiShisanKamoku, zenkiGokeiZandakaDs, zenkiKoteiShisan)
        ' （繰延資産（当期））
        SelectGokeiKamoku(kurinobeShisanKamoku, tokiGokeiZandakaDs, tokiKurinobeShisan)
        ' （繰延資産（前期））
        SelectGokeiKamoku(kurinobeShisanKamoku, zenkiGokeiZandakaDs, zenkiKurinobeShisan)
        ' 資産合計（当期）
        SelectGokeiKamoku(shisanKamoku, tokiGokeiZandakaDs, tokiShisan)
        ' 資産合計（前期）
        SelectGokeiKamoku(shisanKamoku, zenkiGokeiZandakaDs, zenkiShisan)
        ' （流動負債（当期））
        SelectGokeiKamoku(ryudoFusaiKamoku, tokiGokeiZandakaDs, tokiRyudoFusai)
        ' （流動負債（前期））
        SelectGokeiKamoku(ryudoFusaiKamoku, zenkiGokeiZandakaDs, zenkiRyudoFusai)
        ' （固定負債（当期））
        SelectGokeiKamoku(koteiFusaiKamoku, tokiGokeiZandakaDs, tokiKoteiFusai)
        ' （固定負債（前期））
        SelectGokeiKamoku(koteiFusaiKamoku, zenkiGokeiZandakaDs, zenkiKoteiFusai)
        ' 負債合計（当期）
        SelectGokeiKamoku(fusaiKamoku, tokiGokeiZandakaDs, tokiFusai)
        ' 負債合計（前期）
        SelectGokeiKamoku(fusaiKamoku, zenkiGokeiZandakaDs, zenkiFusai)
        ' 資本金（当期）
        SelectGokeiKamoku(shihonkinKamoku, tokiGokeiZandakaDs, tokishihonkin)
        ' 資本金（前期）
        SelectGokeiKamoku(shihonkinKamoku, zenkiGokeiZandakaDs, zenkishihonkin)
        ' 純資産合計(当期)
        SelectGokeiKamoku(junShisanKamoku, tokiGokeiZandakaDs, tokiJunShisan)
        ' 純資産合計(前期)
        SelectGokeiKamoku(junShisanKamoku, zenkiGokeiZandakaDs, zenkiJunShisan)
        ' 負債及び純資産合計（当期）
        SelectGokeiKamoku(fusaijunsisanKamoku, tokiGokeiZandakaDs, tokiFusaijunsisan)
        ' 負債及び純資産合計（前期）
        SelectGokeiKamoku(fusaijunsisanKamoku, zenkiGokeiZandakaDs, zenkiFusaijunsisan)
        ' 特別償却準備金（当期）
        SelectGokeiKamoku(yukeiKoteiShisanKamoku, tokiGokeiZandakaDs, tokiYukeiKoteiShisan)
        ' 特別償却準備金（前期）
        SelectGokeiKamoku(yukeiKoteiShisanKamoku, zenkiGokeiZandakaDs, zenkiYukeiKoteiShisan)
        ' 営業外収益（当期）
        SelectGokeiKamoku(eigyogaiShuekiKamoku, tokiGokeiZandakaDs, tokiEigyogaiShueki)


        ' 営業外費用（当期）
        SelectGokeiKamoku(eigyogaiHiyoKamoku, tokiGokeiZandakaDs, tokiEigyogaiHiyo)

        '配賦科目

        ' 製造原価（当期）
        Dim tokiSeizoGenkaKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        ' Manufacturing cost and cost of sales are kept in local tables for current and prior
        ' periods only; they feed the third CreateCalcTable call that produces the cost-of-sales
        ' members.
        SelectGokeiKamoku(seizoGenkaKamoku, tokiGokeiZandakaDs, tokiSeizoGenkaKamokuZandakaDs)
        ' 製造原価（前期）
        Dim zenkiSeizoGenkaKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        SelectGokeiKamoku(seizoGenkaKamoku, zenkiGokeiZandakaDs, zenkiSeizoGenkaKamokuZandakaDs)
        ' 売上原価（当期）
        Dim tokiUriageGenkaKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        SelectGokeiKamoku(uriageGenkaKamoku, tokiGokeiZandakaDs, tokiUriageGenkaKamokuZandakaDs)
        ' 売上原価（前期）
        Dim zenkiUriageGenkaKamokuZandakaDs As CZaiGokeiKamokuZandakaData = New CZaiGokeiKamokuZandakaData
        SelectGokeiKamoku(uriageGenkaKamoku, zenkiGokeiZandakaDs, zenkiUriageGenkaKamokuZandakaDs)

        '経営分析用科目
        '売上
        If basicInfoDs.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            ' 完成工事高（当期）
            SelectGokeiKamoku(kanseiUriageKamoku, tokiGokeiZandakaDs, tokiKanseiUriage)
            ' 完成工事高（前期）
            SelectGokeiKamoku(kanseiUriageKamoku, zenkiGokeiZandakaDs, zenkiKanseiUriage)
            ' 完成工事の原価（当期）
            SelectGokeiKamoku(kanseiUriageGenkaKamoku, tokiGokeiZandakaDs, tokiKanseiUriageGenka)
            ' 完成工事の原価（前期）
            SelectGokeiKamoku(kanseiUriageGenkaKamoku, zenkiGokeiZandakaDs, zenkiKanseiUriageGenka)
        End If

        '当期
        Dim tokiTsukiDs As CZaiTsukisuData
        Dim tsukiCalcLogic As New ZaiFwTsukisuCalcLogic
        ' Month information for the current period only; the header, break-even, required-sales
        ' and sales-plan details all take this same set.
        tokiTsukiDs = tsukiCalcLogic.GetTsukiInfo(userContext, 1)
        tsukiCalcLogic = Nothing

        ' Each CreateCalcTable call combines a first group of per-period tables with a second
        ' group into one result table per period. Nothing stands in for periods that are not
        ' needed, which is the second-prior period in the last two calls. The final argument is 1
        ' here and in the third call but -1 in the second (net assets with capital), so changing
        ' it changes how the two groups are combined.
        CreateCalcTable(tokiJinkenhiKamokuZandakaDs, zenkiJinkenhiKamokuZandakaDs, zenzenkiJinkenhiKamokuZandakaDs, tokiRomuhiKamokuZandakaDs, zenkiRomuhiKamokuZandakaDs, zenzenkiRomuhiKamokuZandakaDs, tokiJinkenhiRomuhi, zenkiJinkenhiRomuhi, zenzenkiJinkenhiRomuhi, 1)
        CreateCalcTable(tokiJunShisan, zenkiJunShisan, Nothing, tokishihonkin, zenkishihonkin, Nothing, tokiSonotaJunShisan, zenkiSonotaJunShisan, Nothing, -1)
        CreateCalcTable(tokiSeizoGenkaKamokuZandakaDs, zenkiSeizoGenkaKamokuZandakaDs, Nothing, tokiUriageGenkaKamokuZandakaDs, zenkiUriageGenkaKamokuZandakaDs, Nothing, tokiUriageGenka, zenkiUriageGenka, Nothing, 1)
        ' The arrays are declared with upper bound To − From, giving one slot per month. For
        ' example, From = 4 and To = 9 gives bound 5, six slots, and months 4..9 map to indexes
        ' 0..5. tsukisuTo is expected to be at least tsukisuFrom; equal values give a single slot.
        Dim nTaishoKikan As Integer = tsukisuTo - tsukisuFrom
        Dim ZaiKeieiNaiyoShirabeHeaderArr(nTaishoKikan) As CZaiKeieiNaiyoShirabeHeaderData
        ' Each slot gets its own new dataset so the Set methods can add rows to it. A slot left as
        ' Nothing would fail when a Set method or the output flag check touches it.
        For i As Integer = 0 To ZaiKeieiNaiyoShirabeHeaderArr.Length - 1
            ZaiKeieiNaiyoShirabeHeaderArr(i) = New CZaiKeieiNaiyoShirabeHeaderData
        Next
        Dim ZaiKeieiSeisanseiMeisaiArr(nTaishoKikan) As CZaiKeieiSeisanseiMeisaiData
        For i As Integer = 0 To ZaiKeieiSeisanseiMeisaiArr.Length - 1
            ZaiKeieiSeisanseiMeisaiArr(i) = New CZaiKeieiSeisanseiMeisaiData
        Next
        Dim ZaiKeieiZaimuNaiyoMeisaiArr(nTaishoKikan) As CZaiKeieiZaimuNaiyoMeisaiData
        For i As Integer = 0 To ZaiKeieiZaimuNaiyoMeisaiArr.Length - 1
            ZaiKeieiZaimuNaiyoMeisaiArr(i) = New CZaiKeieiZaimuNaiyoMeisaiData
        Next
        Dim ZaiKeieiKatsudoShuekiMeisaiArr(nTaishoKikan) As CZaiKeieiKatsudoShuekiMeisaiData
        For i As Integer = 0 To ZaiKeieiKatsudoShuekiMeisaiArr.Length - 1
            ZaiKeieiKatsudoShuekiMeisaiArr(i) = New CZaiKeieiKatsudoShuekiMeisaiData
        Next
        Dim ZaiKeieiShikinguriMeisaiArr(nTaishoKikan) As CZaiKeieiShikinguriMeisaiData
        For i As Integer = 0 To ZaiKeieiShikinguriMeisaiArr.Length - 1
            ZaiKeieiShikinguriMeisaiArr(i) = New CZaiKeieiShikinguriMeisaiData
        Next
        Dim ZaiKeieiTaishakuTaishoMeisaiArr(nTaishoKikan) As CZaiKeieiTaishakuTaishoMeisaiData
        For i As Integer = 0 To ZaiKeieiTaishakuTaishoMeisaiArr.Length - 1
            ZaiKeieiTaishakuTaishoMeisaiArr(i) = New CZaiKeieiTaishakuTaishoMeisaiData
        Next
        Dim ZaiKeieiSonnekiBunkitenMeisaiArr(nTaishoKikan) As CZaiKeieiSonnekiBunkitenMeisaiData
        For i As Integer = 0 To ZaiKeieiSonnekiBunkitenMeisaiArr.Length - 1
            ZaiKeieiSonnekiBunkitenMeisaiArr(i) = New CZaiKeieiSonnekiBunkitenMeisaiData
        Next
        Dim ZaiKeieiHitsuyoUriageMeisaiArr(nTaishoKikan) As CZaiKeieiHitsuyoUriageMeisaiData
        For i As Integer = 0 To ZaiKeieiHitsuyoUriageMeisaiArr.Length - 1
            ZaiKeieiHitsuyoUriageMeisaiArr(i) = New CZaiKeieiHitsuyoUriageMeisaiData
        Next
        Dim ZaiKeieiUriageKeikakuMeisaiArr(nTaishoKikan) As CZaiKeieiUriageKeikakuMeisaiData
        For i As Integer = 0 To ZaiKeieiUriageKeikakuMeisaiArr.Length - 1
            ZaiKeieiUriageKeikakuMeisaiArr(i) = New CZaiKeieiUriageKeikakuMeisaiData
        Next

        ' nIndex is the array slot, while nTsuki is the month number used to build column names
        ' such as "Tsuki5" or "KoteihiRuikei5". The two advance together, so nIndex = nTsuki −
        ' tsukisuFrom.
        Dim nIndex As Integer = 0
        For nTsuki As Integer = tsukisuFrom To tsukisuTo

            ' Cumulative fixed and variable costs are restarted for each month because they are
            ' read from that month's own cumulative columns, not carried from the previous month.
            Dim decKoteihiRuikeiPlus As Decimal = 0
            Dim decHendohiRuikeiPlus As Decimal = 0

            '残高データを足す
            For j As Integer = 0 To tokiZandakaDs.C_ZaiKamokuZandakaAndKoteihi.Count - 1
                ' Every current-period balance row contributes to the month's fixed and variable
                ' sums, with a sign chosen per row below.
                Dim tokiZandakaRow As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow = tokiZandakaDs.C_ZaiKamokuZandakaAndKoteihi(j)
                Dim boolIsTokiRangeSonotaSoHiyo As Boolean = False
                ' The row is flagged when its KamokuNaibuID appears in the "RangeSonnekiChosei"
                ' account list. The list is scanned linearly and left on the first match, and a
                ' missing list means no row is flagged.
                If Not tokiRangeSonotaSoHiyoKamokuZandakaDs Is Nothing Then
                    For i As Integer = 0 To tokiRangeSonotaSoHiyoKamokuZandakaDs.M_ZaiKanjoKamoku.Count - 1
                        Dim l_ZaiKanjoKamokuRow As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = tokiRangeSonotaSoHiyoKamokuZandakaDs.M_ZaiKanjoKamoku(i)
                        If tokiZandakaRow.KamokuNaibuID = l_ZaiKanjoKamokuRow.KamokuNaibuID Then
                            boolIsTokiRangeSonotaSoHiyo = True
                            Exit For
                        End If
                    Next
                End If
                Dim tmpPlusMinus As Decimal
                ' Flagged rows are negated when TotalSeifuKbn is "P"; all other rows are negated
                ' when it is "M"; any other value counts as +1. For example, a row with "M" and
                ' KoteihiRuikei5 = 100 subtracts 100 from the fixed sum, but the same row adds 100
                ' if it is in the list.
                If boolIsTokiRangeSonotaSoHiyo Then
                    If tokiZandakaRow.TotalSeifuKbn.Equals("P") Then
                        tmpPlusMinus = -1
                    Else
                        tmpPlusMinus = 1
                    End If
                Else
                    If tokiZandakaRow.TotalSeifuKbn.Equals("M") Then
                        tmpPlusMinus = -1
                    Else
                        tmpPlusMinus = 1
                    End If
                End If
                '決算仕訳を行わない
                If outputStyleRow.KbKeieiShirabeKessanShiwakeKbn = False Then
                    ' Without closing entries, the month's columns with the KessanNashi suffix are
                    ' read, e.g. "KoteihiRuikei5KessanNashi" and "HendohiRuikei5KessanNashi".
                    decKoteihiRuikeiPlus = decKoteihiRuikeiPlus + (NDec((tokiZandakaRow("KoteihiRuikei" & nTsuki.ToString & "KessanNashi"))) * tmpPlusMinus)
                    decHendohiRuikeiPlus = decHendohiRuikeiPlus + (NDec(tokiZandakaRow("HendohiRuikei" & nTsuki.ToString & "KessanNashi")) * tmpPlusMinus)

                Else
                    ' With closing entries, the plain month columns are read, e.g.
                    ' "KoteihiRuikei5".
                    decKoteihiRuikeiPlus = decKoteihiRuikeiPlus + (NDec(tokiZandakaRow("KoteihiRuikei" & nTsuki.ToString)) * tmpPlusMinus)
                    decHendohiRuikeiPlus = decHendohiRuikeiPlus + (NDec(tokiZandakaRow("HendohiRuikei" & nTsuki.ToString)) * tmpPlusMinus)
                End If
            Next

            'キーのセット
            SetKeieiNaiyoShirabeHeader(userContext, ZaiKeieiNaiyoShirabeHeaderArr(nIndex), zenshaNinzuAllDs, nTsuki, tokiTsukiDs)

            '各人数を求める
            Dim decTokiJinsu As Decimal = 0
            ' Headcounts for the prior and second-prior periods are summed here as well, but only
            ' the current and prior values are passed on to the financial detail.
            Dim decZenkiJinsu As Decimal = 0
            Dim decZenzenkiJinsu As Decimal = 0

            ' Each headcount is the sum of the month's "Tsuki" column over all rows of that
            ' period's dataset. For example, month 3 with rows holding 10 and 5 in "Tsuki3" gives
            ' 15, and an empty dataset gives 0.
            For i As Integer = 0 To zenshaNinzuAllDs.M_ZaiZenshaNinzu.Count - 1
                decTokiJinsu = decTokiJinsu + NDec(zenshaNinzuAllDs.M_ZaiZenshaNinzu(i)("Tsuki" & nTsuki.ToString))
            Next

            For i As Integer = 0 To zenshaNinzuZenkiDs.M_ZaiZenshaNinzu.Count - 1
                decZenkiJinsu = decZenkiJinsu + NDec(zenshaNinzuZenkiDs.M_ZaiZenshaNinzu(i)("Tsuki" & nTsuki.ToString))
            Next

            For i As Integer = 0 To zenshaNinzuZenzenkiDs.M_ZaiZenshaNinzu.Count - 1
                decZenzenkiJinsu = decZenzenkiJinsu + NDec(zenshaNinzuZenzenkiDs.M_ZaiZenshaNinzu(i)("Tsuki" & nTsuki.ToString))
            Next


            '経営内容_生産性明細出力
            SetKeieiSeisanseiMeisai(ZaiKeieiSeisanseiMeisaiArr(nIndex), zenshaNinzuAllDs, zenshaNinzuZenkiDs, zenshaNinzuZenzenkiDs, nTsuki)


            '経営内容_財務内容明細
            SetKeieiZaimuNaiyoMeisai(ZaiKeieiZaimuNaiyoMeisaiArr(nIndex), decTokiJinsu, decZenkiJinsu, nTsuki)

            '経営内容_活動収益明細
            SetKeieiKatsudoShuekiMeisai(ZaiKeieiKatsudoShuekiMeisaiArr(nIndex), nTsuki)

            '経営内容_資金繰り明細
            SetKeieiShikinguriMeisai(ZaiKeieiShikinguriMeisaiArr(nIndex), shikinGuriDs, nTsuki, outputStyleRow)

            '経営内容_貸借対照明細
            SetKeieiTaishakuTaishoMeisai(ZaiKeieiTaishakuTaishoMeisaiArr(nIndex), nTsuki)

            '営業外費用を当期残高から取得
            Dim decTokiEigyogaiHiyoKei As Decimal = 0
            ' Net non-operating cost for the month is non-operating expenses minus non-operating
            ' income, both taken from row 0 for the month's balance column with the closing
            ' suffix. For example, 300 − 120 = 180. It stays 0 when the expenses table has no
            ' rows.
            If tokiEigyogaiHiyo.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                decTokiEigyogaiHiyoKei = NDec(tokiEigyogaiHiyo.C_ZaiGokeiKamokuZandaka.Rows(0)("Zandaka" & nTsuki.ToString & kessanAriNashi)) - NDec(tokiEigyogaiShueki.C_ZaiGokeiKamokuZandaka.Rows(0)("Zandaka" & nTsuki.ToString & kessanAriNashi))
            End If

            ' When target-profit output is switched off or the month's fixed-cost sum is exactly
            ' 0, the break-even and required-sales details get a single new empty row instead of
            ' calculated values. The sales-plan detail below still receives the required-sales
            ' dataset either way.
            If outputStyleRow.KbKeieiShirabeRiekiMokuhyoOutput = False OrElse decKoteihiRuikeiPlus = 0 Then
                '経営内容_損益分岐点明細
                ZaiKeieiSonnekiBunkitenMeisaiArr(nIndex).C_ZaiKeieiSonnekiBunkitenMeisai.AddC_ZaiKeieiSonnekiBunkitenMeisaiRow(ZaiKeieiSonnekiBunkitenMeisaiArr(nIndex).C_ZaiKeieiSonnekiBunkitenMeisai.NewC_ZaiKeieiSonnekiBunkitenMeisaiRow())
                '経営内容_損益分岐点必要売上計算明細出力(添付)
                ZaiKeieiHitsuyoUriageMeisaiArr(nIndex).C_ZaiKeieiHitsuyoUriageMeisai.AddC_ZaiKeieiHitsuyoUriageMeisaiRow(ZaiKeieiHitsuyoUriageMeisaiArr(nIndex).C_ZaiKeieiHitsuyoUriageMeisai.NewC_ZaiKeieiHitsuyoUriageMeisaiRow())
            Else
                '経営内容_損益分岐点明細
                SetKeieiSonekiBunkitenMeisai(userContext, tokiTsukiDs, ZaiKeieiSonnekiBunkitenMeisaiArr(nIndex), decKoteihiRuikeiPlus, decHendohiRuikeiPlus, decTokiEigyogaiHiyoKei, nTsuki)
                '経営内容_損益分岐点必要売上計算明細出力(添付)
                SetKeieiHitsuyoUriageMeisai(ZaiKeieiHitsuyoUriageMeisaiArr(nIndex), basicInfoDs.M_ZaiBasicInfo(0), decKoteihiRuikeiPlus, decTokiEigyogaiHiyoKei, tokiTsukiDs, nTsuki)
            End If

            '[添付]経営戦略マップ出力(旧:経営内容評価シート4/4)
            SetKeieiUriageKeikakuMeisai(ZaiKeieiUriageKeikakuMeisaiArr(nIndex), basicInfoDs.M_ZaiBasicInfo(0), ZaiKeieiHitsuyoUriageMeisaiArr(nIndex), tokiTsukiDs, nTsuki)

            ' Advances the slot only after all details for this month are filled, keeping slot and
            ' month aligned.
            nIndex = nIndex + 1
        Next

        ' The output flag is derived from seven of the arrays; the header and sales-plan arrays
        ' are not passed in, so they do not affect it.
        retDs.OutputDataFlg = Me.GetOutputDataFlg(ZaiKeieiSeisanseiMeisaiArr, ZaiKeieiZaimuNaiyoMeisaiArr, ZaiKeieiKatsudoShuekiMeisaiArr, ZaiKeieiShikinguriMeisaiArr, ZaiKeieiTaishakuTaishoMeisaiArr, ZaiKeieiSonnekiBunkitenMeisaiArr, ZaiKeieiHitsuyoUriageMeisaiArr)

        Dim cmmJimushoInfoDs As CmmJimushoInfoData
        Dim cmmJimushoInfoDac As CmmJimushoInfoDac = New CmmJimushoInfoDac
        ' Office information is queried with the same office and client keys as the other lookups,
        ' and ZaiFwCommonLogic.ClearJimushoName is applied to it before its name is read.
        cmmJimushoInfoDs = CType(cmmJimushoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmJimushoInfoData)
        ZaiFwCommonLogic.ClearJimushoName(userContext, cmmJimushoInfoDs)
        ' The office name is copied only when a row exists; otherwise JimushoName keeps whatever
        ' value the new result object started with.
        If cmmJimushoInfoDs.M_CmmJimushoInfo.Count <> 0 Then
            retDs.JimushoName = cmmJimushoInfoDs.M_CmmJimushoInfo(0).JimushoName
        End If
        retDs.GyoshuKbn = basicInfoDs.M_ZaiBasicInfo(0).GyoshuKbn

        ' In each array, index i holds the data for month tsukisuFrom + i.
        retDs.KeieiNaiyoShirabeHeaderDs = ZaiKeieiNaiyoShirabeHeaderArr
        retDs.KeieiSeisanseiMeisai = ZaiKeieiSeisanseiMeisaiArr
        retDs.KeieiZaimuNaiyoMeisai = ZaiKeieiZaimuNaiyoMeisaiArr
        retDs.KeieiKatsudoShuekiMeisai = ZaiKeieiKatsudoShuekiMeisaiArr
        retDs.KeieiShikinguriMeisai = ZaiKeieiShikinguriMeisaiArr
        retDs.KeieiTaishakuTaishoMeisai = ZaiKeieiTaishakuTaishoMeisaiArr
        retDs.KeieiSonnekiBunkitenMeisai = ZaiKeieiSonnekiBunkitenMeisaiArr
        retDs.KeieiHitsuyoUriageMeisai = ZaiKeieiHitsuyoUriageMeisaiArr
        retDs.KeieiUriageKeikakuMeisaiDs = ZaiKeieiUriageKeikakuMeisaiArr

        Return retDs

    End Function

#End Region

End Class
