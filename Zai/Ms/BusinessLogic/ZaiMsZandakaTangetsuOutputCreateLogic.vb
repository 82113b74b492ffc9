' Reads the client's output style, the display-order view, the period table and the account and
' total balance tables, and turns them into one header row and an ordered list of detail rows for
' one month or for the opening position. Special total lines are located first by
' YosoShikibetsuID, and the total assets and net sales balances are read once as percentage
' denominators. Tables 1 to 5 are then walked line by line. Each line is built from a single order
' row or from several merged accounts, passed through an all-zero test and followed by its
' sub-account rows. A last pass adjusts underline kinds between neighbouring rows before the
' datasets are returned with an output flag.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.DateUtil
Imports Jalnorex.Ixvorio.Framework.Library.Math

''' <summary>
''' Builds the header and detail datasets for the single-month account balance report. Each
''' report line comes from the display-order master. Its amounts are summed from account-level
''' rows or read from a total row, then signed, netted and corrected for profit lines. They are
''' optionally divided into thousand yen, and the line is followed by its sub-account rows.
''' </summary>
Public Class ZaiMsZandakaTangetsuOutputCreateLogic
    Inherits BusinessLogicBase

    Private Const HojinKojinKbnHojin As Integer = 0
    ''' <summary>
    ''' Compared with userContext.Komonsaki.Kubun to decide whether the PL income line is looked up.
    ''' It is also passed as the third argument when the display-order view is read.
    ''' </summary>
    Private Const HojinKojinKbnKojin As Integer = 1

    ''' <summary>帳票データ取得処理(月別)</summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kingakuTanni">金額単位</param>
    ''' <returns>取得データ</returns>
    Public Function CreatereportData(ByVal userContext As UserContextData, _
                                     ByVal kiKbn As Integer, _
                                     ByVal tsukisu As Integer, _
                                     ByVal kingakuTanni As Integer) As ZaiMsZandakaTangetsuOutputResultData

        ' 帳票用ワーク
        Dim resultData As New ZaiMsKanjoKamokuOutputResultData
        ' i and j are shared counters reused by several loops inside the line loop. Where loops
        ' nest, the outer loop and the inner loop use different counters, such as i with j, ii
        ' with i, or ii with jj, so an inner loop never resets the outer index.
        Dim i As Integer
        Dim j As Integer
        ' The integer -Renban variables hold GokeiNaibuID values of special total lines found by
        ' YosoShikibetsuID below. Seven of them are compared with each line's InyoKamokuNaibuID to
        ' pick the lines that get the profit correction. The others feed the percentage
        ' denominators or the correction amounts.
        Dim kariTokiKurikoshiRiekiRenban As Integer       ' 貸借対照表連番：前期繰越利益剰余金又は当期未処分利益又は当期未処理損失
        Dim uchiTokiJunSonekiRenban As Integer                 ' うち当期純利益(内書き)
        Dim junUriageRenban As Integer                         ' 純売上金額
        Dim etcRiekiJoyokinRenban As Integer       ' その他利益剰余金
        Dim riekiJoyokinRenban As Integer                      ' 利益剰余金
        Dim junShisanRenban As Integer                    '純資産計
        ' kingakuF and kingakuE are the month's debit and credit movements of the net profit total
        ' line, plus those of the PL income line for individual clients. They are read again for
        ' every report line and only change the amounts of lines in the correction list.
        Dim kingakuF As Decimal
        Dim kingakuE As Decimal
        Dim fusaiJunShisanRenban As Integer
        Dim tokiJunsonekiRenban As Integer                   ' 当期純損益
        Dim shotokuKingakuRenban As Integer
        Dim shotokuKingakuRenban1 As Integer
        ' chk decides whether the current report line reaches the output step. It is reset to
        ' False for each line and set True by either of the two building branches.
        Dim chk As Boolean

        ' GokeiNaibuID of the total assets line. It is used only to read the Koseihi denominator
        ' for the balance sheet tables.
        Dim shisanRenban As Integer
        Dim OutputStyleDs As ZaiOutputStyleData
        Dim OutputStyleDac As New ZaiOutputStyleDac
        ' Reset to 0 for each report line. In the merged-account branch it ends as the number of
        ' accounts that qualified. A value above 1 makes the line's InyoKamokuNaibuID null and
        ' takes its code from hojoKamokuCodeKBN.
        Dim hojoKamokuCode As Integer
        ' Code text for a merged line. It is assigned only in the merged-account branch and read
        ' only when more than one account qualified.
        Dim hojoKamokuCodeKBN As String
        ' Holds the SeifuKbn of the order row that points to a denominator total. It is read only
        ' while the two denominators are prepared.
        Dim seifuKbn As String
        ' Reused for two purposes: first to find the order row of each denominator total, then as
        ' the sorted list of order rows for the table being processed.
        Dim ZaiVChohyoOrderExWk() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' 帳票出力スタイルマスタ情報取得
        OutputStyleDs = DirectCast(OutputStyleDac.SelectInfo(userContext.JimushoID, _
                                                  userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        ' The style row is read once and shared by every line. Only its
        ' ShisanhyoSonekiKariKashiKbn is used in this method; the whole style dataset is also
        ' handed back in the result.
        Dim outputStlWk As ZaiOutputStyleData.M_ZaiOutputStyleRow
        ' Row 0 of the output style master must exist. Its ShisanhyoSonekiKariKashiKbn decides
        ' below whether debit-minus-credit lines show net or gross movements.
        outputStlWk = OutputStyleDs.M_ZaiOutputStyle(0)

        ' 帳票表示順マスタ情報取得
        Dim ZaiVChohyoOrderExDs As VZaiChohyoOrderExData
        Dim ZaiFw2VChohyoOrderExDac As New ZaiFw2VChohyoOrderExDac
        ' Each view row carries a line's layout and rules. These are its HyoKbn table, GyoRenban
        ' position, GyoKbn (0 for an account, 2 for a total) and an InyoKamokuNaibuID pointing
        ' into the balance tables. It also holds the sign kinds, HasseiHyogenKbn, and the name,
        ' bracket, code and underline settings.
        ZaiVChohyoOrderExDs = DirectCast(DirectCast(ZaiFw2VChohyoOrderExDac, VZaiChohyoOrderExDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, HojinKojinKbnKojin, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        ' 帳票用情報
        Dim zandakaTangetsuHeaderDs As New CZaiZandakaTangetsuHeaderData
        Dim zandakaTangetsuHeaderDr As CZaiZandakaTangetsuHeaderData.C_ZaiZandakaTangetsuHeaderRow

        ' A single header row is created, and the header dataset never holds more than this one
        ' row.
        zandakaTangetsuHeaderDr = zandakaTangetsuHeaderDs.C_ZaiZandakaTangetsuHeader.NewC_ZaiZandakaTangetsuHeaderRow

        ' 項目名等出力処理
        ' 顧問先コード
        zandakaTangetsuHeaderDr.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        ' 顧問先名
        zandakaTangetsuHeaderDr.KomonsakiName = userContext.Komonsaki.Name
        ' 単位名
        If kingakuTanni = 0 Then
            zandakaTangetsuHeaderDr.Tanni = "円"
        Else
            zandakaTangetsuHeaderDr.Tanni = "千円"
        End If

        ' Tsukisu is copied as passed. In the header data too, 0 marks opening output and 13 marks
        ' the closing month.
        zandakaTangetsuHeaderDr.Tsukisu = tsukisu

        ' The row is added before the period text is set, because the code below reaches it
        ' through C_ZaiZandakaTangetsuHeader(0). If it were added later, that index would fail on
        ' an empty table.
        zandakaTangetsuHeaderDs.C_ZaiZandakaTangetsuHeader.AddC_ZaiZandakaTangetsuHeaderRow(zandakaTangetsuHeaderDr)

        ' 月数算出処理
        Dim ZaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        Dim DateUtil As New DateUtil
        Dim CtsukisuDs As CZaiTsukisuData
        ' ym is replaced by the converted period end whenever a matching period is found.
        ' Otherwise it keeps its initial value and is not read.
        Dim ym As New JapaneseEra

        ' The period table is filtered below by Kikbn, Tsukisu and YukoKbn = 1. Only valid periods
        ' of the requested term are used for the header text.
        CtsukisuDs = ZaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)
        ' tsukisu 0 asks for the opening position. The header uses the era year of the first
        ' valid period in Tsukisu order. If no valid period is found, KishuKessanHyoji is not
        ' assigned.
        If tsukisu = 0 Then
            ' 期首出力の場合
            Dim kishutsukihyo() As DataRow = _
                CtsukisuDs.C_ZaiTsukisu.Select(String.Format("Kikbn = {0} AND YukoKbn = 1", kiKbn), _
                                               "Tsukisu")

            ' 表示対象情報が取得された場合、期間の和暦を取得
            If (kishutsukihyo.Length <> 0) Then
                ' The era year comes from KikanTo, the end date of that first period. ChangeGannen
                ' then turns year 1 into 元.
                ym = DateUtil.ToJapaneseEra(CType(kishutsukihyo(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanTo)
                zandakaTangetsuHeaderDs.C_ZaiZandakaTangetsuHeader(0).KishuKessanHyoji = _
                    String.Format("{0} {1}年 期首分", ym.Era, _
                                                                      ChangeGannen(ym.Year))
            End If
        Else
            ' For a month the period's Tsukisu must equal tsukisu exactly. When no valid row
            ' matches, KishuKessanHyoji is left unassigned, as in the opening case.
            Dim kishutsukihyo() As DataRow = _
                CtsukisuDs.C_ZaiTsukisu.Select(String.Format("Kikbn = {0} AND Tsukisu = {1} AND YukoKbn = 1", kiKbn, tsukisu))

            ' 表示対象情報が取得された場合、期間の和暦を取得
            If (kishutsukihyo.Length <> 0) Then
                ' Both the era year and the month shown come from KikanTo of the matched period,
                ' not from tsukisu. For tsukisu 13 no month number is shown, only 決算月.
                ym = DateUtil.ToJapaneseEra(CType(kishutsukihyo(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanTo)
                '出力月が１３月の場合、"決算月"と出力する
                If (tsukisu = 13) Then
                    zandakaTangetsuHeaderDs.C_ZaiZandakaTangetsuHeader(0).KishuKessanHyoji = _
                    String.Format("{0} {1}年 決算月", ym.Era, _
                                                                      ChangeGannen(ym.Year))
                    '出力月が１３月以外の場合、"○月分"と出力する
                Else
                    ' {2,2} right-aligns the month in two characters, so April shows as " 4月分"
                    ' in the header.
                    zandakaTangetsuHeaderDs.C_ZaiZandakaTangetsuHeader(0).KishuKessanHyoji = _
                    String.Format("{0} {1}年{2,2}月分", ym.Era, _
                                                                      ChangeGannen(ym.Year), ym.Month)
                End If
            End If
        End If

        ' 勘定科目、補助科目、合計科目の残高データを取得
        Dim ZaiFw2ZandakaLogic As New ZaiFw2ZandakaLogic
        Dim kanjoAndHojoZandakaDs As CZaiKamokuZandakaData
        Dim gokeiKamokuZandakaDs As CZaiGokeiKamokuZandakaData
        ' Account-level rows have a null HojoNaibuID and sub-account rows a non-null one. Both
        ' kinds carry KishuZandaka and month columns named Zandaka, KarikataHasseiGaku and
        ' KashikataHasseiGaku followed by the month number. The code reads these columns by
        ' building their names.
        kanjoAndHojoZandakaDs = ZaiFw2ZandakaLogic.CreateKanjoAndHojoZandakaTableEx(userContext, kiKbn)
        ' Total lines are keyed by GokeiNaibuID. They carry the same opening and month columns as
        ' the account table, so the same column-name building works for both.
        gokeiKamokuZandakaDs = ZaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, kiKbn)

        ' 帳票出力のデータを取得
        Dim ZaiFwKanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
        ' Each lookup below asks for one YosoShikibetsuID and keeps only the GokeiNaibuID of row
        ' 0. A Nothing result or an empty table leaves the -1 that is set first.
        Dim ZaiFwGokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        ' -1 marks a line that was not found. Selects on GokeiNaibuID = -1 return no rows, so
        ' amounts built from such a line stay 0.
        Dim KojinRiekiJoyokinRenban As Integer = -1
        kariTokiKurikoshiRiekiRenban = -1
        uchiTokiJunSonekiRenban = -1
        shisanRenban = -1
        junUriageRenban = -1
        etcRiekiJoyokinRenban = -1
        riekiJoyokinRenban = -1
        fusaiJunShisanRenban = -1
        junShisanRenban = -1
        tokiJunsonekiRenban = -1
        shotokuKingakuRenban = -1
        shotokuKingakuRenban1 = -1
        Dim ZaiFwKanjoKamoku As ZaiKanjoKamokuData
        ZaiFwKanjoKamoku = ZaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
        If (ZaiFwKanjoKamoku IsNot Nothing AndAlso ZaiFwKanjoKamoku.M_ZaiKanjoKamoku.Count <> 0) Then
            KojinRiekiJoyokinRenban = ZaiFwKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If

        ' 科目IDの取得
        Dim ZaiFwGokeiKamokuData As ZaiGokeiKamokuData
        ' 前期繰越利益剰余金又は当期未処分利益又は当期未処理損失
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            ' This is the first of the IDs checked for the profit correction. The equity and
            ' income IDs found below, except total assets, net sales and net profit, join the same
            ' list.
            kariTokiKurikoshiRiekiRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' うち当期純利益の場合
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UchiTokiJunSoneki")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            uchiTokiJunSonekiRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If
        ' 資産の場合
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            ' Besides its role as a line, total assets is the percentage denominator for the
            ' balance sheet tables (HyoKbn 1 and 2).
            shisanRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If
        ' 純売上金額の場合
        Dim ZaiFwBasicInfoLogic As New ZaiFwBasicInfoLogic
        Dim BasicInfoData As ZaiBasicInfoData = ZaiFwBasicInfoLogic.GetBasicInfoData(userContext)
        ' Row 0 of the basic info must exist. GyoshuKbn "2" takes the JunUriageKei line as net
        ' sales; any other value takes the JunUriage line.
        If BasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
            ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else
            ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            ' Net sales is the percentage denominator for every table other than HyoKbn 1 and 2.
            junUriageRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If
        ' その他利益剰余金の場合
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EtcRiekiJoyokin")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            etcRiekiJoyokinRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If
        ' 利益剰余金の場合
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RiekiJoyokin")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            riekiJoyokinRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If
        ' 純資産の場合
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            junShisanRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' 負債及び純資産の要素識別ID
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            fusaiJunShisanRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' 当期純損益の場合
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiJunsoneki")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            ' The net profit line is not itself in the correction list. Its monthly debit and
            ' credit supply kingakuF and kingakuE for the lines that are.
            tokiJunsonekiRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If


        ' 所得金額情報取得
        ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuBS")
        If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
            ' The BS income line is in the correction list. The PL income line looked up next is
            ' only a source of amounts, and only for individual clients.
            shotokuKingakuRenban = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
        End If

        ' 個人の場合
        If userContext.Komonsaki.Kubun = HojinKojinKbnKojin Then
            ZaiFwGokeiKamokuData = ZaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuPL")
            If (ZaiFwGokeiKamokuData IsNot Nothing AndAlso ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku.Count <> 0) Then
                shotokuKingakuRenban1 = ZaiFwGokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
            End If
        End If

        ' Both denominators start at 0. They stay 0 if the total balance dataset is Nothing or
        ' empty, which makes every Koseihi 0.
        Dim shisanZandakaTotal As Decimal = 0
        Dim junUriageZandakaTotal As Decimal = 0
        ' Detail rows are appended in output order: each line first, then its sub-account rows.
        ' The underline pass at the end compares neighbours and depends on this order.
        Dim zandakaTangetsuMeisaiDs As New CZaiZandakaTangetsuMeisaiData
        Dim gokeiKamokuZandakaRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim kanjoKamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim ZaiVChohyoOrderExWk2() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' The order row that supplies the current line's layout. It gives the name, brackets,
        ' code, underline and SeifuKbn, and its InyoKamokuNaibuID drives the correction test.
        Dim zandakaTangetsuMeisaiDr As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' Reused for the line row and then for each of its sub-account rows. Each use starts from
        ' a new row object taken from the detail table.
        Dim tmpZandakaTangetsuMeisaiDr As CZaiZandakaTangetsuMeisaiData.C_ZaiZandakaTangetsuMeisaiRow
        Dim seifuKbnGokei As Integer
        ' Per-line accumulators, reset at the top of each line. After the line is written they are
        ' reused as plain values for each sub-account row.
        Dim hasseiTogetsuKarikataGakuTotal As Decimal
        Dim hasseiTogetsuKashikataGakuTotal As Decimal
        Dim hasseiZengetsuZandakaTotal As Decimal
        Dim hasseiTogetsuZandakaTotal As Decimal
        ' Table number 1 to 5, matched against HyoKbn. It is also changed inside the loop when
        ' table 3 finishes.
        Dim renban As Integer
        ' Changed inside its own loop when a merged group is consumed. Visual Basic allows this,
        ' and it moves the next iteration past the rest of the group.
        Dim rowIndex As Integer
        Dim chkFlg As Boolean
        Dim hojoChk As Boolean
        ' Previous-month column suffix; for tsukisu 5 this is "4". It is read only when
        ' tsukisu is 2 or more, since month 1 uses KishuZandaka.
        Dim tsukisuTemp As String = (tsukisu - 1).ToString

        ' 構成比算出用の資産合計、純売上金額を取得
        If gokeiKamokuZandakaDs IsNot Nothing AndAlso gokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            ' Denominators for Koseihi, taken once for the whole report. Total assets is used
            ' for the balance sheet tables and net sales for the rest. When a line ID was not
            ' found it is -1, no row matches, and the total stays 0.
            gokeiKamokuZandakaRow = DirectCast(gokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", shisanRenban)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
            ' If the total has no balance row, the denominator stays 0.
            If gokeiKamokuZandakaRow.Length <> 0 Then
                If tsukisu = 0 Then
                    ' Opening output divides by the total's opening balance. Month output divides
                    ' by its balance column for that month.
                    shisanZandakaTotal = gokeiKamokuZandakaRow(0).KishuZandaka
                Else
                    ' Month columns are looked up by name, for example Zandaka13 for tsukisu
                    ' 13. The balance tables must have a column for every tsukisu passed in.
                    shisanZandakaTotal = NullReplace.NDec(gokeiKamokuZandakaRow(0).Item("Zandaka" & tsukisu.ToString))
                End If
                ZaiVChohyoOrderExWk = DirectCast(ZaiVChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", shisanRenban)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                If ZaiVChohyoOrderExWk.Length <> 0 Then
                    ' The sign is taken from the first order row that points to this total. With
                    ' no such row, the raw balance is used.
                    seifuKbn = ZaiVChohyoOrderExWk(0).SeifuKbn
                    ' The total's own SeifuKbn is applied so its sign matches the report lines
                    ' it divides.
                    If seifuKbn.Equals("M") Then
                        ' Example: a total assets balance of -98765 with SeifuKbn M becomes 98765,
                        ' so lines flipped the same way give positive percentages.
                        shisanZandakaTotal = shisanZandakaTotal * decimal.MinusOne
                    End If
                End If
            End If
            gokeiKamokuZandakaRow = DirectCast(gokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", junUriageRenban)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
            If gokeiKamokuZandakaRow.Length <> 0 Then
                If tsukisu = 0 Then
                    junUriageZandakaTotal = gokeiKamokuZandakaRow(0).KishuZandaka
                Else
                    ' Net sales is read from the same month column as the lines, for example
                    ' Zandaka13 for tsukisu 13.
                    junUriageZandakaTotal = NullReplace.NDec(gokeiKamokuZandakaRow(0).Item("Zandaka" & tsukisu.ToString))
                End If
                ZaiVChohyoOrderExWk = DirectCast(ZaiVChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", junUriageRenban)), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                If ZaiVChohyoOrderExWk.Length <> 0 Then
                    seifuKbn = ZaiVChohyoOrderExWk(0).SeifuKbn
                    If seifuKbn.Equals("M") Then
                        junUriageZandakaTotal = junUriageZandakaTotal * decimal.MinusOne
                    End If
                End If
            End If
        End If

        ' 表区分ごとにループ処理
        For renban = 1 To 5
            ' Tables 3 and 4 are read as one list ordered by GyoRenban, so their lines are
            ' interleaved by row number rather than output table by table.
            If renban = 3 Then
                ZaiVChohyoOrderExWk = DirectCast(ZaiVChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("(HyoKbn = {0} OR HyoKbn = {1}) AND ((GyoKbn = '0' AND KamokuShiyoKbn = '1') OR (GyoKbn = '2' AND GokeiShiyoKbn = '1'))", renban, renban + 1), "GyoRenban"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            Else
                ' Other tables take only rows of their own HyoKbn. Both filters keep account rows
                ' (GyoKbn 0) with KamokuShiyoKbn 1 and total rows (GyoKbn 2) with GokeiShiyoKbn 1,
                ' and no other order row becomes a line.
                ZaiVChohyoOrderExWk = DirectCast(ZaiVChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND ((GyoKbn = '0' AND KamokuShiyoKbn = 1) OR (GyoKbn = '2' AND GokeiShiyoKbn=1))", renban), "HyoKbn,GyoRenban"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            End If

            ' The list holds one entry per order row. A GyoRenban shared by several rows therefore
            ' appears once per row, and the skip at the end of the merged branch steps over the
            ' extra entries.
            For rowIndex = 0 To ZaiVChohyoOrderExWk.Length - 1
                ' Everything built for a line is reset here so nothing carries over from the
                ' previous line. This includes the merged-account counter that controls the code
                ' and ID output.
                zandakaTangetsuMeisaiDr = Nothing
                kanjoKamokuZandakaRow = Nothing
                gokeiKamokuZandakaRow = Nothing
                hasseiTogetsuKarikataGakuTotal = 0
                hasseiZengetsuZandakaTotal = 0
                hasseiTogetsuZandakaTotal = 0
                hasseiTogetsuKashikataGakuTotal = 0
                chkFlg = False
                hojoKamokuCode = 0

                If renban = 3 Then
                    ' All order rows sharing this GyoRenban are fetched together. A single row
                    ' is one line; several rows are accounts merged into one report line.
                    ZaiVChohyoOrderExWk2 = DirectCast(ZaiVChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("(HyoKbn = {0} OR HyoKbn = {1}) AND GyoRenban = {2} AND ((GyoKbn = '0' AND KamokuShiyoKbn = '1') OR (GyoKbn = '2' AND GokeiShiyoKbn = '1'))", renban, renban + 1, ZaiVChohyoOrderExWk(rowIndex).GyoRenban), "GyoRenban,KamokuCodeChar,GokeiCodeChar"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                Else
                    ' Sorting by KamokuCodeChar and GokeiCodeChar makes row 0 the group's
                    ' lowest-coded row. Row 0 supplies HasseiHyogenKbn, the fallback layout, and
                    ' the brackets and SeifuKbn of sub-account rows.
                    ZaiVChohyoOrderExWk2 = DirectCast(ZaiVChohyoOrderExDs.V_ZaiChohyoOrderEx.Select(String.Format("HyoKbn = {0} AND GyoRenban = {1} AND ((GyoKbn = '0' AND KamokuShiyoKbn = '1') OR (GyoKbn = '2' AND GokeiShiyoKbn = '1'))", renban, ZaiVChohyoOrderExWk(rowIndex).GyoRenban), "HyoKbn,GyoRenban,kamokuCodeChar,GokeiCodeChar"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                End If

                ' chk is set True without condition in the single-row branch. In the merged branch
                ' it is set only when at least one account qualifies.
                chk = False

                ' A group of one order row is either an account line (GyoKbn 0) or a total line
                ' (GyoKbn 2). It reaches the output step whatever its amounts, and only the
                ' all-zero test below can drop it.
                If ZaiVChohyoOrderExWk2.Length = 1 Then

                    If ZaiVChohyoOrderExWk2(0).GyoKbn.Equals("0") Then

                        ' Only the account-level row (no HojoNaibuID) is summed. Sub-account
                        ' rows are emitted separately after the line.
                        kanjoKamokuZandakaRow = DirectCast(kanjoAndHojoZandakaDs.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND (HojoNaibuID IS NULL)", ZaiVChohyoOrderExWk2(0).InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                        ' 科目、補助科目の場合
                        seifuKbnGokei = 1
                        ' 勘定科目、補助科目行ループ処理
                        For i = 0 To kanjoKamokuZandakaRow.Length - 1
                            ' 勘定科目の符号区分の判定処理
                            For j = 0 To ZaiVChohyoOrderExWk2.Length - 1
                                ' Only order rows that name this account can set the sign. In a
                                ' group of one, that is row 0 itself.
                                If ZaiVChohyoOrderExWk2(j).InyoKamokuNaibuID = kanjoKamokuZandakaRow(i).KamokuNaibuID Then
                                    ' seifuKbnGokei starts at 1. Once a "M" order row sets it
                                    ' to -1, it stays -1 for the rest of this line.
                                    If ZaiVChohyoOrderExWk2(j).KamokuTotalSeifuKbn.Equals("M") Then
                                        seifuKbnGokei = -1
                                    End If
                                    ' 帳票表示順マスタの行連番の指定
                                    zandakaTangetsuMeisaiDr = ZaiVChohyoOrderExWk2(j)

                                End If
                            Next
                            ' 前月末残高（前月の残高）
                            If tsukisu = 0 Then
                                ' tsukisu 0 is the opening output. The prior balance and both
                                ' movement columns are 0, and the current balance is the
                                ' opening balance.
                                hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal + 0
                            ElseIf tsukisu = 1 Then
                                ' For the first month the prior balance is the opening
                                ' balance. Later months read column Zandaka(tsukisu-1), for
                                ' example Zandaka4 for tsukisu 5.
                                hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal + (kanjoKamokuZandakaRow(i).KishuZandaka * seifuKbnGokei)
                            Else
                                hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("Zandaka" & tsukisuTemp.ToString)) * seifuKbnGokei)
                            End If
                            ' 当月借方発生額
                            If tsukisu = 0 Then
                                hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + 0
                            Else
                                ' 表示設定が「0：借−貸」の場合、マイナス表示の対応
                                If ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("0") Then
                                    ' decimal.Compare(0, x) < 0 means x is positive. With
                                    ' display kind 0 and style 0, only a net debit reaches the
                                    ' debit column: debit 300 and credit 100 add 200 here and
                                    ' nothing to the credit column. Style 1 adds the gross
                                    ' debit instead.
                                    If outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("0") Then
                                        If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                            hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)))
                                        End If
                                    ElseIf outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("1") Then
                                        ' Style 1 keeps gross movements. Debit 300 and credit 100
                                        ' add 300 here and 100 to the credit column.
                                        hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                    End If
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("1") Then
                                    ' Kind 1 always adds the gross debit, whatever the output
                                    ' style. Debit 300 and credit 100 add 300.
                                    hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("2") Then
                                    ' Display kind 2 puts a net credit into the debit column:
                                    ' debit 100 and credit 300 add 200 here. The mirror test
                                    ' in the credit block adds a net debit there instead.
                                    If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                        hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)))
                                    End If
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("3") Then
                                    ' Display kind 3 nets the same way as kind 0 with style 0,
                                    ' whatever the output style is.
                                    If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                        ' Debit 300 and credit 100 add 200 here. Debit 100 and
                                        ' credit 300 add nothing here, and the credit block adds
                                        ' the 200.
                                        hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)))
                                    End If
                                End If
                            End If


                            ' 当月貸方発生額
                            If tsukisu = 0 Then
                                ' Opening output has no movements, so the credit total is held at
                                ' 0.
                                hasseiTogetsuKashikataGakuTotal = 0
                            Else
                                ' 表示設定が「0：借−貸」の場合、マイナス表示の対応
                                If ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("0") Then
                                    ' The credit column mirrors the debit block. Only a
                                    ' positive credit minus debit is added, or the gross
                                    ' credit for style 1.
                                    If outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("0") Then
                                        If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                            hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)))
                                        End If
                                    ElseIf outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("1") Then
                                        hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                    End If
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("1") Then
                                    ' Kind 1 adds the gross credit. Debit 300 and credit 100 add
                                    ' 100 here.
                                    hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("2") Then
                                    ' Kind 2 puts a net debit into the credit column, mirroring
                                    ' the debit block. Debit 300 and credit 100 add 200 here.
                                    If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                        hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)))
                                    End If
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("3") Then
                                    ' Kind 3 puts a net credit into the credit column, the same
                                    ' rule as kind 0 with style 0. Debit 100 and credit 300 add
                                    ' 200 here.
                                    If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                        hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString)))
                                    End If
                                End If
                            End If
                            ' 当月末残高（今月の残高）
                            If tsukisu = 0 Then
                                ' For opening output the current balance is the signed opening
                                ' balance, and the prior balance stays 0.
                                hasseiTogetsuZandakaTotal = hasseiTogetsuZandakaTotal + (kanjoKamokuZandakaRow(i).KishuZandaka * seifuKbnGokei)
                            Else
                                ' Each matched account adds its balance for the requested month,
                                ' times the line's sign.
                                hasseiTogetsuZandakaTotal = hasseiTogetsuZandakaTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(i).Item("Zandaka" & tsukisu.ToString())) * seifuKbnGokei)

                            End If

                        Next
                    ElseIf ZaiVChohyoOrderExWk2(0).GyoKbn.Equals("2") Then

                        seifuKbnGokei = 1
                        ' 合計科目の場合
                        gokeiKamokuZandakaRow = DirectCast(gokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", ZaiVChohyoOrderExWk2(0).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                        ' 合計科目行ループ処理
                        For ii = 0 To gokeiKamokuZandakaRow.Length - 1

                            For jj = 0 To ZaiVChohyoOrderExWk2.Length - 1
                                ' The sign is set from the group's order rows before any amount is
                                ' read, so it applies to both balances of the total.
                                If ZaiVChohyoOrderExWk2(jj).KamokuTotalSeifuKbn.Equals("M") Then
                                    seifuKbnGokei = -1
                                End If
                                ' 帳票表示順マスタの行連番の指定
                                zandakaTangetsuMeisaiDr = ZaiVChohyoOrderExWk2(jj)

                            Next


                            ' 前月末残高（前月の残高）
                            If tsukisu = 0 Then
                                hasseiZengetsuZandakaTotal = 0
                            ElseIf tsukisu = 1 Then
                                ' Month 1 takes the total's opening balance as the prior balance.
                                ' Later months read the previous month's column, for example
                                ' Zandaka4 for tsukisu 5.
                                hasseiZengetsuZandakaTotal = gokeiKamokuZandakaRow(ii).KishuZandaka * seifuKbnGokei
                            Else
                                hasseiZengetsuZandakaTotal = (NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("Zandaka" & tsukisuTemp.ToString)) * seifuKbnGokei)
                            End If

                            ' 当月借方発生額
                            If tsukisu = 0 Then
                                hasseiTogetsuKarikataGakuTotal = 0
                            Else

                                ' 項目の発生額表示区分が「0:借−貸」の場合
                                If ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("0") Then

                                    ' Total lines apply the same netting as account lines,
                                    ' written as subtract and then clamp to 0. They assign the
                                    ' value instead of adding to it.
                                    If outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("0") Then
                                        hasseiTogetsuKarikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                        If decimal.Compare(hasseiTogetsuKarikataGakuTotal, 0) < 0 Then
                                            hasseiTogetsuKarikataGakuTotal = 0
                                        End If
                                    ElseIf outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("1") Then
                                        hasseiTogetsuKarikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                    End If

                                    '「1:借」の場合
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("1") Then

                                    ' Kind 1 shows the gross debit of the total. Debit 300 and
                                    ' credit 100 give 300.
                                    hasseiTogetsuKarikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                    '「2:貸−借」の場合
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("2") Then

                                    ' Debit 100 and credit 300 give 200. Debit 300 and credit 100
                                    ' give -200, which is clamped to 0.
                                    hasseiTogetsuKarikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                    If decimal.Compare(hasseiTogetsuKarikataGakuTotal, 0) < 0 Then
                                        hasseiTogetsuKarikataGakuTotal = 0
                                    End If
                                    '「3:貸」の場合
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("3") Then
                                    ' Kind 3 keeps only a net debit. Debit 300 and credit 100 give
                                    ' 200, and the reverse gives 0.
                                    hasseiTogetsuKarikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                    If decimal.Compare(hasseiTogetsuKarikataGakuTotal, 0) < 0 Then
                                        hasseiTogetsuKarikataGakuTotal = 0
                                    End If
                                End If
                            End If
                            ' 当月貸方発生額
                            If tsukisu = 0 Then
                                hasseiTogetsuKashikataGakuTotal = 0
                            Else
                                If ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("0") Then
                                    If outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("0") Then
                                        ' Mirrors the debit column. Credit 300 and debit 100 give
                                        ' 200, and the reverse is clamped to 0.
                                        hasseiTogetsuKashikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                        If decimal.Compare(hasseiTogetsuKashikataGakuTotal, 0) < 0 Then
                                            hasseiTogetsuKashikataGakuTotal = 0
                                        End If
                                    ElseIf outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("1") Then
                                        hasseiTogetsuKashikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                    End If
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("1") Then
                                    hasseiTogetsuKashikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("2") Then
                                    ' Kind 2 shows a net debit in the credit column. Debit 300 and
                                    ' credit 100 give 200.
                                    hasseiTogetsuKashikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                    If decimal.Compare(hasseiTogetsuKashikataGakuTotal, 0) < 0 Then
                                        hasseiTogetsuKashikataGakuTotal = 0
                                    End If
                                ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("3") Then
                                    hasseiTogetsuKashikataGakuTotal = NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                    If decimal.Compare(hasseiTogetsuKashikataGakuTotal, 0) < 0 Then
                                        hasseiTogetsuKashikataGakuTotal = 0
                                    End If
                                End If

                            End If
                            ' 当月末残高（今月の残高）
                            If tsukisu = 0 Then
                                ' Opening output assigns the signed opening balance and leaves the
                                ' prior balance at 0.
                                hasseiTogetsuZandakaTotal = gokeiKamokuZandakaRow(ii).KishuZandaka * seifuKbnGokei
                            Else
                                hasseiTogetsuZandakaTotal = (NullReplace.NDec(gokeiKamokuZandakaRow(ii).Item("Zandaka" & tsukisu.ToString())) * seifuKbnGokei)
                            End If
                        Next
                    End If

                    ' The line's layout always comes from the first order row of the group,
                    ' whatever row the sign loop looked at last.
                    zandakaTangetsuMeisaiDr = ZaiVChohyoOrderExWk2(0)
                    ' Single-row lines always reach the output step. Only the all-zero test can
                    ' still drop them.
                    chk = True
                ElseIf ZaiVChohyoOrderExWk2.Length > 1 Then
                    ' 帳票表示順マスタに複数件登録されているの場合
                    ' 帳票表示順マスタの行連番の指定
                    zandakaTangetsuMeisaiDr = ZaiVChohyoOrderExWk2(0)

                    ' 勘定科目の場合
                    If ZaiVChohyoOrderExWk2(0).GyoKbn.Equals("0") Then

                        Dim sb As New System.Text.StringBuilder
                        sb.Append("(")
                        For i = 0 To ZaiVChohyoOrderExWk2.Length - 1
                            sb.Append("KamokuNaibuID = ")
                            sb.Append(ZaiVChohyoOrderExWk2(i).InyoKamokuNaibuID.ToString)
                            If i = ZaiVChohyoOrderExWk2.Length - 1 Then
                                sb.Append(") ")
                            Else
                                sb.Append(" OR ")
                            End If
                        Next
                        sb.Append("AND (HojoNaibuID IS NULL)")
                        ' Builds one filter for all merged accounts, for example
                        ' "(KamokuNaibuID = 10 OR KamokuNaibuID = 20) AND (HojoNaibuID IS
                        ' NULL)". Only account-level rows are summed, and sub-account rows are
                        ' left for the detail pass after the line.
                        kanjoKamokuZandakaRow = DirectCast(kanjoAndHojoZandakaDs.C_ZaiKamokuZandaka.Select(sb.ToString, "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                        chkFlg = False
                        hojoKamokuCode = 0
                        ' seifu is the per-account sign. It starts at 1 and is set again for each
                        ' account that has a matching order row.
                        Dim seifu As Integer = 1

                        For ii = 0 To kanjoKamokuZandakaRow.Length - 1

                            ' Reset for each account, so one account's activity cannot make the
                            ' next account qualify.
                            chkFlg = False
                            ' An account is merged in only if it had a balance at the start of
                            ' the month, or if the month has any debit, credit or closing
                            ' balance. For opening output only a nonzero opening balance
                            ' counts. If no account qualifies, chk stays False and the line is
                            ' not output.
                            If tsukisu = 0 Then
                                ' For opening output an account counts only when its opening
                                ' balance is nonzero. Movements and month columns are not looked
                                ' at.
                                If kanjoKamokuZandakaRow(ii).KishuZandaka <> decimal.Zero Then
                                    chkFlg = True
                                End If
                            ElseIf tsukisu = 1 Then
                                ' Example for month 1: opening 0, debit 0, credit 0 and closing 0
                                ' leaves the account out. An opening balance of 500 on its own is
                                ' enough to include it.
                                If kanjoKamokuZandakaRow(ii).KishuZandaka = decimal.Zero Then
                                    If Not kanjoKamokuZandakaRow(ii).KarikataHasseiGaku1 = decimal.Zero _
                                     OrElse Not kanjoKamokuZandakaRow(ii).KashikataHasseiGaku1 = decimal.Zero _
                                     OrElse Not kanjoKamokuZandakaRow(ii).Zandaka1 = decimal.Zero Then
                                        chkFlg = True
                                    End If
                                Else
                                    chkFlg = True
                                End If
                            Else

                                ' Gives the same text as the value set before the loop, for
                                ' example "4" for tsukisu 5.
                                tsukisuTemp = (tsukisu - 1).ToString
                                ' Example for tsukisu 5: Zandaka4 of 0, with debit, credit and
                                ' Zandaka5 all 0, leaves the account out. A nonzero Zandaka4
                                ' includes it at once.
                                If NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("Zandaka" & tsukisuTemp)) = decimal.Zero Then
                                    If Not NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) = decimal.Zero _
                                     OrElse Not NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) = decimal.Zero _
                                     OrElse Not NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("Zandaka" & tsukisu.ToString)) = decimal.Zero Then
                                        chkFlg = True
                                    End If
                                Else
                                    chkFlg = True
                                End If
                            End If

                            If chkFlg = True Then
                                ' hojoKamokuCode counts qualifying accounts. While it is 0,
                                ' this is the first qualifying account in KamokuCodeChar
                                ' order, and its order row supplies the line's name, brackets,
                                ' code and flags.
                                If hojoKamokuCode = 0 Then
                                    ' If several order rows name the same account, the last one in
                                    ' the group wins.
                                    For i = 0 To ZaiVChohyoOrderExWk2.Length - 1
                                        If ZaiVChohyoOrderExWk2(i).InyoKamokuNaibuID = kanjoKamokuZandakaRow(ii).KamokuNaibuID Then
                                            zandakaTangetsuMeisaiDr = ZaiVChohyoOrderExWk2(i)
                                        End If
                                    Next
                                End If
                                ' Each account's own KamokuTotalSeifuKbn sets its sign. seifu
                                ' is set again whenever the account has a matching order row.
                                For i = 0 To ZaiVChohyoOrderExWk2.Length - 1
                                    ' Example: an account whose order row has KamokuTotalSeifuKbn
                                    ' M adds its balances times -1. An account with any other
                                    ' value adds them times 1.
                                    If ZaiVChohyoOrderExWk2(i).InyoKamokuNaibuID = kanjoKamokuZandakaRow(ii).KamokuNaibuID Then
                                        If ZaiVChohyoOrderExWk2(i).KamokuTotalSeifuKbn.Equals("M") Then
                                            seifu = -1
                                        Else
                                            seifu = 1
                                        End If
                                    End If
                                Next
                                ' 前月末残高（前月の残高）
                                If tsukisu = 0 Then
                                ElseIf tsukisu = 1 Then
                                    hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal + (kanjoKamokuZandakaRow(ii).KishuZandaka * seifu)
                                Else
                                    hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("Zandaka" & tsukisuTemp.ToString())) * seifu)

                                End If

                                ' 当月借方発生額
                                If tsukisu = 0 Then
                                Else
                                    ' 項目の発生額表示区分が「0:借−貸」の場合
                                    If ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("0") Then

                                        If outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("0") Then

                                            If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                                hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)))
                                            End If
                                        ElseIf outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("1") Then
                                            hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                        End If

                                        '「1:借」の場合
                                    ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("1") Then
                                        hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString))

                                        '「2:貸−借」の場合
                                    ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("2") Then

                                        If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                            hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)))
                                        End If


                                        '「3:貸」の場合 
                                    ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("3") Then
                                        If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                            hasseiTogetsuKarikataGakuTotal = hasseiTogetsuKarikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)))
                                        End If
                                    End If
                                End If


                                ' 当月貸方発生額
                                If tsukisu = 0 Then
                                    ' Opening output keeps the credit total at 0.
                                    hasseiTogetsuKashikataGakuTotal = 0
                                Else


                                    If ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("0") Then
                                        If outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("0") Then
                                            If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                                hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)))
                                            End If
                                        ElseIf outputStlWk.ShisanhyoSonekiKariKashiKbn.Equals("1") Then
                                            hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                        End If
                                    ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("1") Then
                                        hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                    ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("2") Then
                                        If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                            hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)))
                                        End If
                                    ElseIf ZaiVChohyoOrderExWk2(0).HasseiHyogenKbn.Equals("3") Then
                                        If decimal.Compare(0, (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)))) < 0 Then
                                            hasseiTogetsuKashikataGakuTotal = hasseiTogetsuKashikataGakuTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KashikataHasseiGaku" & tsukisu.ToString)) - NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("KarikataHasseiGaku" & tsukisu.ToString)))
                                        End If
                                    End If
                                End If

                                ' 当月末残高（今月の残高）
                                If tsukisu = 0 Then
                                    ' Opening output sums the signed opening balances of the
                                    ' qualifying accounts.
                                    hasseiTogetsuZandakaTotal = hasseiTogetsuZandakaTotal + (kanjoKamokuZandakaRow(ii).KishuZandaka * seifu)
                                Else
                                    hasseiTogetsuZandakaTotal = hasseiTogetsuZandakaTotal + (NullReplace.NDec(kanjoKamokuZandakaRow(ii).Item("Zandaka" & tsukisu.ToString())) * seifu)

                                End If

                                ' Any one qualifying account makes the merged line eligible for
                                ' output.
                                chk = True
                                hojoKamokuCode = hojoKamokuCode + 1
                            End If
                        Next

                        If ZaiVChohyoOrderExWk2(0).GyoKbn.Equals("0") Then
                            ' With more than one qualifying account, the code column shows
                            ' **** for CodeOutputKbn 0, or the first qualifying account's code
                            ' for 1. With a single account, the line's own code is used below.
                            If hojoKamokuCode > 1 AndAlso ZaiVChohyoOrderExWk2(0).CodeOutputKbn.Equals("0") Then
                                hojoKamokuCodeKBN = "****"
                            ElseIf ZaiVChohyoOrderExWk2(0).CodeOutputKbn.Equals("1") Then
                                ' By now zandakaTangetsuMeisaiDr is the order row of the first
                                ' qualifying account, so its code is the lowest qualifying code.
                                hojoKamokuCodeKBN = zandakaTangetsuMeisaiDr.KamokuCode.ToString()
                            End If
                        End If
                        ' Skips the remaining order rows of the same GyoRenban, which sit next
                        ' to each other because the outer list is sorted by GyoRenban. Without
                        ' this step the merged line would be emitted once per account, since
                        ' each later row selects the same group again.
                        rowIndex = rowIndex + ZaiVChohyoOrderExWk2.Length - 1
                    End If
                End If

                If chk = True Then
                    ' 帳票出力用のデータを追加する ----------------------------------------------------
                    tmpZandakaTangetsuMeisaiDr = zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.NewC_ZaiZandakaTangetsuMeisaiRow
                    tmpZandakaTangetsuMeisaiDr.HyoKbn = zandakaTangetsuMeisaiDr.HyoKbn
                    tmpZandakaTangetsuMeisaiDr.GyoRenban = zandakaTangetsuMeisaiDr.GyoRenban
                    tmpZandakaTangetsuMeisaiDr.GyoKbn = zandakaTangetsuMeisaiDr.GyoKbn
                    If zandakaTangetsuMeisaiDr.GyoKbn.Equals("0") Then
                        ' 行区分が０(勘定)の場合
                        If hojoKamokuCode > 1 Then
                            ' 対象科目が２件以上の場合、「予算科目識別ID」はNULLを設定する
                            tmpZandakaTangetsuMeisaiDr.SetInyoKamokuNaibuIDNull()
                        Else
                            ' 予算科目識別ID
                            tmpZandakaTangetsuMeisaiDr.InyoKamokuNaibuID = zandakaTangetsuMeisaiDr.InyoKamokuNaibuID
                        End If

                    Else
                        ' 行区分が２(合計)の場合、「予算科目識別ID」はNULLを設定する
                        tmpZandakaTangetsuMeisaiDr.SetInyoKamokuNaibuIDNull()
                    End If
                    ' 名称括弧(左)
                    If zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("0") Then
                        ' Both sides use the same NameKakkoKbn, so 1 gives 【 and 】, 2 gives 〔 and
                        ' 〕, 3 gives full-width parentheses and 0 gives none.
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = ""
                    ElseIf zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("1") Then
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = "【"
                    ElseIf zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("2") Then
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = "〔"
                    ElseIf zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("3") Then
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = "（"
                    End If
                    ' 科目名
                    If zandakaTangetsuMeisaiDr.GyoKbn.Equals("0") Then
                        ' 科目名
                        If zandakaTangetsuMeisaiDr.NameKbn.Equals("0") Then
                            ' Both half-width and full-width spaces are removed from every name
                            ' written to the report.
                            tmpZandakaTangetsuMeisaiDr.KamokuName = Replace(Replace(zandakaTangetsuMeisaiDr.KamokuHyojiName, " ", ""), "　", "")
                        ElseIf zandakaTangetsuMeisaiDr.NameKbn.Equals("1") Then
                            ' The display name is chosen from the balance before the SeifuKbn
                            ' flip further down. A zero or positive raw balance takes
                            ' ShiteiHyojiNameP and a negative one takes ShiteiHyojiNameM.
                            If decimal.Compare(0, hasseiTogetsuZandakaTotal) <= 0 Then
                                tmpZandakaTangetsuMeisaiDr.KamokuName = Replace(Replace(zandakaTangetsuMeisaiDr.ShiteiHyojiNameP, " ", ""), "　", "")
                            Else
                                tmpZandakaTangetsuMeisaiDr.KamokuName = Replace(Replace(zandakaTangetsuMeisaiDr.ShiteiHyojiNameM, " ", ""), "　", "")
                            End If
                        End If
                    ElseIf zandakaTangetsuMeisaiDr.GyoKbn.Equals("2") Then
                        ' 合計科目名
                        If zandakaTangetsuMeisaiDr.NameKbn.Equals("0") Then
                            ' 科目名
                            tmpZandakaTangetsuMeisaiDr.KamokuName = Replace(Replace(zandakaTangetsuMeisaiDr.GokeiHyojiName, " ", ""), "　", "")
                        ElseIf zandakaTangetsuMeisaiDr.NameKbn.Equals("1") Then
                            ' 科目名
                            If decimal.Compare(0, hasseiTogetsuZandakaTotal) <= 0 Then
                                tmpZandakaTangetsuMeisaiDr.KamokuName = Replace(Replace(zandakaTangetsuMeisaiDr.ShiteiHyojiNameP, " ", ""), "　", "")
                            Else
                                tmpZandakaTangetsuMeisaiDr.KamokuName = Replace(Replace(zandakaTangetsuMeisaiDr.ShiteiHyojiNameM, " ", ""), "　", "")
                            End If
                        End If
                    End If
                    ' 補助名
                    tmpZandakaTangetsuMeisaiDr.SetHojoNameNull()

                    ' 名称括弧(右)
                    If zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("0") Then
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = ""
                    ElseIf zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("1") Then
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = "】"
                    ElseIf zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("2") Then
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = "〕"
                    ElseIf zandakaTangetsuMeisaiDr.NameKakkoKbn.Equals("3") Then
                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = "）"
                    End If
                    ' 科目コード
                    If zandakaTangetsuMeisaiDr.GyoKbn.Equals("0") Then
                        ' 科目の場合
                        If 1 < hojoKamokuCode Then
                            ' 対象科目が２件以上の場合、「科目コード」はコード出力区分に応じた値を設定する
                            tmpZandakaTangetsuMeisaiDr.KamokuCode = hojoKamokuCodeKBN
                        Else
                            ' With zero or one qualifying account, and for every single-row
                            ' account line, the line shows its own KamokuCode.
                            tmpZandakaTangetsuMeisaiDr.KamokuCode = zandakaTangetsuMeisaiDr.KamokuCode.ToString()
                        End If
                    Else
                        ' 行区分が２(合計)の場合、「科目コード」はNULLを設定する
                        tmpZandakaTangetsuMeisaiDr.SetKamokuCodeNull()
                    End If

                    ' SeifuKbn "M" flips only the two balances of the report line, on top of
                    ' any per-account KamokuTotalSeifuKbn sign already applied in the sums.
                    ' Debit and credit amounts keep their sign. This step must stay after the
                    ' name choice and before Koseihi, which uses the flipped current balance.
                    If zandakaTangetsuMeisaiDr.SeifuKbn.ToString.Equals("M") Then
                        ' Example: an account line whose order row has both KamokuTotalSeifuKbn
                        ' and SeifuKbn M shows a raw balance of 500 as 500. It is negated once in
                        ' the sum and once here.
                        hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal * decimal.MinusOne
                        hasseiTogetsuZandakaTotal = hasseiTogetsuZandakaTotal * decimal.MinusOne
                    End If

                    ' 前月末残高（前月の残高）
                    tmpZandakaTangetsuMeisaiDr.ZengetsuZandaka = hasseiZengetsuZandakaTotal
                    ' 当月借方発生額
                    tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku = hasseiTogetsuKarikataGakuTotal

                    ' 当月貸方発生額
                    tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku = hasseiTogetsuKashikataGakuTotal
                    ' 当月末残高（今月の残高）

                    tmpZandakaTangetsuMeisaiDr.TogetsuZandaka = hasseiTogetsuZandakaTotal

                    ' 構成比の算出（小数点第３位以下切り捨て）
                    If zandakaTangetsuMeisaiDr.HyoKbn = 1 OrElse zandakaTangetsuMeisaiDr.HyoKbn = 2 Then
                        ' Balance sheet tables (HyoKbn 1 and 2) are divided by the total
                        ' assets balance, and all others by net sales. Both totals are taken
                        ' once before the loop for the same month. The result is truncated to
                        ' two decimals: 12345 against 98765 gives 12.4993..., stored as 12.49.
                        ' A zero denominator, including a total whose line was not found,
                        ' gives 0.
                        If decimal.Compare(shisanZandakaTotal, decimal.Zero) <> 0 Then
                            tmpZandakaTangetsuMeisaiDr.Koseihi = RoundDown(hasseiTogetsuZandakaTotal / shisanZandakaTotal * 100, 2)

                        Else
                            tmpZandakaTangetsuMeisaiDr.Koseihi = 0
                        End If
                    Else
                        If decimal.Compare(junUriageZandakaTotal, decimal.Zero) <> 0 Then
                            tmpZandakaTangetsuMeisaiDr.Koseihi = RoundDown(hasseiTogetsuZandakaTotal / junUriageZandakaTotal * 100, 2)
                        Else
                            tmpZandakaTangetsuMeisaiDr.Koseihi = 0
                        End If
                    End If

                    ' KasenKbn is converted to Integer here. The underline pass at the end
                    ' compares these integers between neighbouring rows.
                    tmpZandakaTangetsuMeisaiDr.KasenKbn = CInt(zandakaTangetsuMeisaiDr.KasenKbn)
                    tmpZandakaTangetsuMeisaiDr.AmikakeKbn = CInt(zandakaTangetsuMeisaiDr.KasenKbn)
                    ' Reset for every line before the correction amounts are read again.
                    kingakuF = 0
                    kingakuE = 0
                    ' 当期純損益、所得金額の発生額を取得
                    If NullReplace.NInt(tokiJunsonekiRenban) <> -1 Then
                        ' kingakuF and kingakuE stay 0 for opening output (tsukisu 0), or when
                        ' the net profit line has no ID or no balance row. In those cases the
                        ' correction below has nothing to move.
                        Dim riekiJoyokbinKamokuRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                        riekiJoyokbinKamokuRow = DirectCast(gokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", tokiJunsonekiRenban)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                        If riekiJoyokbinKamokuRow.Length > 0 AndAlso tsukisu > 0 Then
                            ' The columns read are those of the requested month, for example
                            ' KarikataHasseiGaku3 and KashikataHasseiGaku3 for tsukisu 3.
                            kingakuF = NullReplace.NDec(riekiJoyokbinKamokuRow(0).Item("KarikataHasseiGaku" & tsukisu.ToString))
                            kingakuE = NullReplace.NDec(riekiJoyokbinKamokuRow(0).Item("KashikataHasseiGaku" & tsukisu.ToString))
                        End If
                    End If
                    ' shotokuKingakuRenban1 is looked up only for individual clients. For
                    ' corporations it stays -1 and nothing is added here.
                    If NullReplace.NInt(shotokuKingakuRenban1) <> -1 Then
                        Dim riekiJoyokbinKamokuRow1() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                        riekiJoyokbinKamokuRow1 = DirectCast(gokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", shotokuKingakuRenban1)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                        If riekiJoyokbinKamokuRow1.Length > 0 AndAlso tsukisu > 0 Then
                            ' For individual clients, the PL income line's movements are added on
                            ' top of the net profit line's.
                            kingakuF = kingakuF + NullReplace.NDec(riekiJoyokbinKamokuRow1(0).Item("KarikataHasseiGaku" & tsukisu.ToString))
                            kingakuE = kingakuE + NullReplace.NDec(riekiJoyokbinKamokuRow1(0).Item("KashikataHasseiGaku" & tsukisu.ToString))
                        End If
                    End If

                    ' 前期繰越利益剰余金又は当期未処分利益又は当期未処理損失
                    ' うち当期純利益
                    ' その他利益剰余金、利益剰余金
                    ' 純資産、負債及び純資産
                    ' 所得金額 補正
                    If zandakaTangetsuMeisaiDr.InyoKamokuNaibuID = kariTokiKurikoshiRiekiRenban _
                        OrElse zandakaTangetsuMeisaiDr.InyoKamokuNaibuID = uchiTokiJunSonekiRenban _
                        OrElse zandakaTangetsuMeisaiDr.InyoKamokuNaibuID = etcRiekiJoyokinRenban _
                        OrElse zandakaTangetsuMeisaiDr.InyoKamokuNaibuID = riekiJoyokinRenban _
                        OrElse zandakaTangetsuMeisaiDr.InyoKamokuNaibuID = junShisanRenban _
                        OrElse zandakaTangetsuMeisaiDr.InyoKamokuNaibuID = fusaiJunShisanRenban _
                        OrElse zandakaTangetsuMeisaiDr.InyoKamokuNaibuID = shotokuKingakuRenban Then

                        ' For the equity and income lines listed above, the month's debit and
                        ' credit of the net profit line (plus the PL income line for
                        ' individual clients) are first taken out of both columns, and only
                        ' their net is put back on one side. Example: debit 1000, credit 800,
                        ' kingakuF 300 and kingakuE 100 give 700 and 700; the net 200 is then
                        ' added to debit, so the line shows debit 900 and credit 700.
                        tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku = tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku - kingakuF
                        tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku = tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku - kingakuE

                        ' When kingakuF equals kingakuE the Else branch adds zero, so neither
                        ' column gains anything.
                        If decimal.Compare((kingakuF - kingakuE), decimal.Zero) > 0 Then
                            ' Second example: kingakuF 100 and kingakuE 300 are taken out of their
                            ' columns, and then their net of 200 is added to the credit column
                            ' only.
                            tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku = tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku + (kingakuF - kingakuE)
                        Else
                            tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku = tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku + (kingakuE - kingakuF)
                        End If

                    End If

                    ' Lines whose four amounts are all zero in yen are dropped, and Continue
                    ' For also skips their sub-account rows. The test runs before the
                    ' thousand-yen division, so a line with a balance of 400 yen is still
                    ' output and shows 0 in thousand-yen mode.
                    If decimal.Compare(tmpZandakaTangetsuMeisaiDr.ZengetsuZandaka, decimal.Zero) = 0 AndAlso _
                        decimal.Compare(tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku, decimal.Zero) = 0 AndAlso _
                        decimal.Compare(tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku, decimal.Zero) = 0 AndAlso _
                        decimal.Compare(tmpZandakaTangetsuMeisaiDr.TogetsuZandaka, decimal.Zero) = 0 Then
                        Continue For
                    Else
                        ' Amounts are divided only when kingakuTanni is exactly 1, while the
                        ' header shows 千円 for any nonzero value. Example: 1,234,567 yen
                        ' becomes 1234. Koseihi has already been computed from yen amounts and
                        ' does not change here.
                        If kingakuTanni = 1 Then
                            tmpZandakaTangetsuMeisaiDr.ZengetsuZandaka = RoundDown(tmpZandakaTangetsuMeisaiDr.ZengetsuZandaka / 1000, 0)
                            tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku = RoundDown(tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku / 1000, 0)
                            tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku = RoundDown(tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku / 1000, 0)
                            tmpZandakaTangetsuMeisaiDr.TogetsuZandaka = RoundDown(tmpZandakaTangetsuMeisaiDr.TogetsuZandaka / 1000, 0)
                        End If
                        ' The line is added before its sub-account rows are read, so its details
                        ' follow it directly in the table.
                        zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.AddC_ZaiZandakaTangetsuMeisaiRow(tmpZandakaTangetsuMeisaiDr)
                        ' 補助科目に下位階層が存在する場合、明細データを追加する ------------------------
                        Dim hojoKamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

                        ' Sub-account rows of the line's account, sorted by HojoCode, are
                        ' appended directly after the line. Each line is followed by its own
                        ' details in the output table.
                        hojoKamokuZandakaRow = DirectCast(kanjoAndHojoZandakaDs.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND (HojoNaibuID IS NOT NULL)", tmpZandakaTangetsuMeisaiDr.InyoKamokuNaibuID), "HojoCode ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                        ' A line with no sub-account rows is output on its own.
                        If Not hojoKamokuZandakaRow Is Nothing AndAlso 0 < hojoKamokuZandakaRow.Length Then
                            For i = 0 To hojoKamokuZandakaRow.Length - 1
                                ' Each sub-account row is output unless one of the two hiding
                                ' tests below turns this flag off.
                                hojoChk = True
                                ' 前月末残高（前月の残高）
                                If tsukisu = 0 Then
                                    hasseiZengetsuZandakaTotal = 0
                                ElseIf tsukisu = 1 Then
                                    ' Month 1 takes the opening balance as the prior balance.
                                    ' Later months read the previous month's column.
                                    hasseiZengetsuZandakaTotal = hojoKamokuZandakaRow(i).KishuZandaka
                                Else
                                    hasseiZengetsuZandakaTotal = NullReplace.NDec(hojoKamokuZandakaRow(i).Item("Zandaka" & tsukisuTemp.ToString))
                                End If

                                ' 当月借方発生額
                                If tsukisu = 0 Then
                                    hasseiTogetsuKarikataGakuTotal = 0
                                Else
                                    ' Sub-account rows show the gross monthly debit and
                                    ' credit, without the netting rules used for the line
                                    ' itself, and their Koseihi is always 0.
                                    hasseiTogetsuKarikataGakuTotal = NullReplace.NDec(hojoKamokuZandakaRow(i).Item("KarikataHasseiGaku" & tsukisu.ToString))
                                End If

                                ' 当月貸方発生額
                                If tsukisu = 0 Then
                                    hasseiTogetsuKashikataGakuTotal = 0
                                Else
                                    hasseiTogetsuKashikataGakuTotal = NullReplace.NDec(hojoKamokuZandakaRow(i).Item("KashikataHasseiGaku" & tsukisu.ToString))
                                End If
                                ' 当月末残高（今月の残高）
                                If tsukisu = 0 Then
                                    ' Opening output shows the opening balance as the current
                                    ' balance, with the prior balance and both movements at 0.
                                    hasseiTogetsuZandakaTotal = hojoKamokuZandakaRow(i).KishuZandaka
                                Else
                                    hasseiTogetsuZandakaTotal = NullReplace.NDec(hojoKamokuZandakaRow(i).Item("Zandaka" & tsukisu.ToString))
                                End If

                                ' Sub-account balances take the account's KamokuTotalSeifuKbn
                                ' and then the first order row's SeifuKbn. When both are "M",
                                ' the two flips cancel out.
                                If zandakaTangetsuMeisaiDr.KamokuTotalSeifuKbn.ToString.Equals("M") Then
                                    ' For sub-accounts the first sign comes from the layout row's
                                    ' KamokuTotalSeifuKbn. It is not looked up per account as in
                                    ' merged lines.
                                    hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal * decimal.MinusOne
                                    hasseiTogetsuZandakaTotal = hasseiTogetsuZandakaTotal * decimal.MinusOne

                                End If
                                ' 帳票出力用の補助科目データを追加する-------------------------------------
                                chk = True
                                ' The ZZZZZ sub-account, and sub-account 0 when
                                ' KamokuSpaceHojoShiyoKbn is False, are hidden only when all
                                ' four amounts are zero. Every other sub-account row is output
                                ' even when it is empty.
                                If hojoKamokuZandakaRow(i).HojoCode.Equals("ZZZZZ") AndAlso decimal.Compare(hasseiZengetsuZandakaTotal, decimal.Zero) = 0 AndAlso _
                                 decimal.Compare(hasseiTogetsuKarikataGakuTotal, decimal.Zero) = 0 AndAlso _
                                 decimal.Compare(hasseiTogetsuKashikataGakuTotal, decimal.Zero) = 0 AndAlso _
                                 decimal.Compare(hasseiTogetsuZandakaTotal, decimal.Zero) = 0 Then
                                    ' Example: a ZZZZZ row with prior 0, debit 0, credit 0 and
                                    ' current 0 is hidden. A ZZZZZ row with a debit of 1 is
                                    ' output.
                                    hojoChk = False
                                End If

                                ' HojoNaibuID 0 is hidden only when the line's
                                ' KamokuSpaceHojoShiyoKbn is False and all four amounts are zero.
                                If hojoKamokuZandakaRow(i).HojoNaibuID = 0 AndAlso zandakaTangetsuMeisaiDr.KamokuSpaceHojoShiyoKbn = False AndAlso _
                                 decimal.Compare(hasseiZengetsuZandakaTotal, decimal.Zero) = 0 AndAlso _
                                 decimal.Compare(hasseiTogetsuKarikataGakuTotal, decimal.Zero) = 0 AndAlso _
                                 decimal.Compare(hasseiTogetsuKashikataGakuTotal, decimal.Zero) = 0 AndAlso _
                                 decimal.Compare(hasseiTogetsuZandakaTotal, decimal.Zero) = 0 Then
                                    hojoChk = False
                                End If
                                If hojoChk = True Then

                                    tmpZandakaTangetsuMeisaiDr = zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.NewC_ZaiZandakaTangetsuMeisaiRow
                                    ' Sub-account rows take HyoKbn and GyoRenban from row 0 of the
                                    ' group, so they stay with their parent line.
                                    tmpZandakaTangetsuMeisaiDr.HyoKbn = ZaiVChohyoOrderExWk2(0).HyoKbn
                                    tmpZandakaTangetsuMeisaiDr.GyoRenban = ZaiVChohyoOrderExWk2(0).GyoRenban
                                    ' 行区分に「1：補助」を設定する
                                    tmpZandakaTangetsuMeisaiDr.GyoKbn = "1"

                                    ' 帳票出力の科目補助のデータを追加する ---------------------------------------
                                    ' 予算科目IDは無し
                                    tmpZandakaTangetsuMeisaiDr.SetInyoKamokuNaibuIDNull()
                                    ' 名称括弧(左)
                                    If ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("0") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = ""
                                    ElseIf ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("1") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = "【"
                                    ElseIf ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("2") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = "〔"
                                    ElseIf ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("3") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoHidari = "（"
                                    End If
                                    ' 科目名は設定しない
                                    tmpZandakaTangetsuMeisaiDr.SetKamokuNameNull()
                                    ' 補助名
                                    tmpZandakaTangetsuMeisaiDr.HojoName = Replace(Replace(hojoKamokuZandakaRow(i).HojoHyojiName, " ", ""), "　", "")
                                    ' 名称括弧(右)
                                    If ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("0") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = ""
                                    ElseIf ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("1") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = "】"
                                    ElseIf ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("2") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = "〕"
                                    ElseIf ZaiVChohyoOrderExWk2(0).NameKakkoKbn.Equals("3") Then
                                        tmpZandakaTangetsuMeisaiDr.MeishoKakkoMigi = "）"

                                    End If
                                    ' マイナス区分 = "M" の場合、残高の符号を反転する
                                    If ZaiVChohyoOrderExWk2(0).SeifuKbn.ToString.Equals("M") Then
                                        hasseiZengetsuZandakaTotal = hasseiZengetsuZandakaTotal * decimal.MinusOne
                                        hasseiTogetsuZandakaTotal = hasseiTogetsuZandakaTotal * decimal.MinusOne
                                    End If
                                    ' 科目コードは補助コード
                                    tmpZandakaTangetsuMeisaiDr.KamokuCode = hojoKamokuZandakaRow(i).HojoCode
                                    ' 前月末残高（前月の残高）
                                    tmpZandakaTangetsuMeisaiDr.ZengetsuZandaka = hasseiZengetsuZandakaTotal
                                    ' 当月借方発生額
                                    tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku = hasseiTogetsuKarikataGakuTotal

                                    ' 当月貸方発生額
                                    tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku = hasseiTogetsuKashikataGakuTotal
                                    ' 当月末残高（今月の残高）
                                    tmpZandakaTangetsuMeisaiDr.TogetsuZandaka = hasseiTogetsuZandakaTotal


                                    ' 構成比の算出
                                    tmpZandakaTangetsuMeisaiDr.Koseihi = 0

                                    ' 下線区分、網掛区分
                                    tmpZandakaTangetsuMeisaiDr.KasenKbn = CInt(ZaiVChohyoOrderExWk2(0).KasenKbn)
                                    tmpZandakaTangetsuMeisaiDr.AmikakeKbn = CInt(ZaiVChohyoOrderExWk2(0).KasenKbn)


                                    ' Sub-account amounts are divided the same way as the line's,
                                    ' after the hiding tests. A 400 yen sub-account is therefore
                                    ' shown as 0 in thousand-yen mode.
                                    If kingakuTanni = 1 Then
                                        tmpZandakaTangetsuMeisaiDr.ZengetsuZandaka = RoundDown(tmpZandakaTangetsuMeisaiDr.ZengetsuZandaka / 1000, 0)
                                        tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku = RoundDown(tmpZandakaTangetsuMeisaiDr.KarikataHasseiGaku / 1000, 0)
                                        tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku = RoundDown(tmpZandakaTangetsuMeisaiDr.KashikataHasseiGaku / 1000, 0)
                                        tmpZandakaTangetsuMeisaiDr.TogetsuZandaka = RoundDown(tmpZandakaTangetsuMeisaiDr.TogetsuZandaka / 1000, 0)
                                    End If

                                    ' Each kept sub-account row is appended right after the
                                    ' previous one, in HojoCode order.
                                    zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.AddC_ZaiZandakaTangetsuMeisaiRow(tmpZandakaTangetsuMeisaiDr)
                                End If
                            Next
                        End If

                    End If
                End If
            Next

            ' Raising renban to 4 here lets Next advance it to 5, so table 4, already handled
            ' together with table 3, is not processed a second time. Any change to the loop
            ' bounds must keep this pairing.
            If renban = 3 Then
                renban = renban + 1
            End If
        Next
        ' 次行の下線区分が大きい場合、次行の値を設定する
        Dim j1 As Integer
        ' A line takes the underline kind of the next line when that one is larger. Only rows
        ' 0 to Count-2 are compared with their successors, so with five rows only rows 0, 1,
        ' 2 and 3 can change. A value moves back one row only, because each row is compared
        ' before its successor is raised.
        For j1 = 0 To zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.Count - 1
            ' The last row has no successor and is never changed.
            If j1 >= zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.Count - 1 Then
                Exit For
            ElseIf zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.Item(j1).KasenKbn < zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.Item(j1 + 1).KasenKbn Then
                ' Example: underline kinds 0, 0 and 2 become 0, 2 and 2. Row 0 is compared before
                ' row 1 is raised, so it stays 0.
                zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.Item(j1).KasenKbn = zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.Item(j1 + 1).KasenKbn
            End If
        Next j1

        ' 明細データが存在する場合
        Dim ZaiMsZandakaTangetsuOutputResultData As New ZaiMsZandakaTangetsuOutputResultData
        ' With no detail rows, only OutputDataFlg is set to False; the header and style data
        ' are not returned.
        If zandakaTangetsuMeisaiDs.C_ZaiZandakaTangetsuMeisai.Count <> 0 Then
            ' OutputDataFlg tells the caller whether there is anything to print.
            ZaiMsZandakaTangetsuOutputResultData.OutputDataFlg = True
            ZaiMsZandakaTangetsuOutputResultData.ZandakaTangetsuHeaderDs = zandakaTangetsuHeaderDs
            ZaiMsZandakaTangetsuOutputResultData.ZandakaTangetsuMeisaiDs = zandakaTangetsuMeisaiDs
            ZaiMsZandakaTangetsuOutputResultData.OutputStyleDs = OutputStyleDs
            ' ChohyoNumber is set to 1 whenever there is data.
            ZaiMsZandakaTangetsuOutputResultData.ChohyoNumber = 1
        Else
            ZaiMsZandakaTangetsuOutputResultData.OutputDataFlg = False
        End If

        ' A new result object is returned on every call.
        Return ZaiMsZandakaTangetsuOutputResultData

    End Function

    ''' <summary>
    ''' Year text for the header. 1 becomes 元, 0 becomes empty, and any other value is
    ''' right-aligned in two characters: 5 gives " 5" and 12 gives "12".
    ''' </summary>
    Private Function ChangeGannen(ByVal val As Integer) As String
        If (val = 1) Then
            Return "元"
        ElseIf (val = 0) Then
            ' With 0 the header shows the era followed by 年, with nothing between them.
            Return String.Empty
        Else
            ' {0,2} only pads with a leading space. Years of three or more digits are shown in
            ' full.
            Return String.Format("{0,2}", val)
        End If
    End Function

End Class
