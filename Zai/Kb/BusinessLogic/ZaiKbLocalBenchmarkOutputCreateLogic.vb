' Builds a local-benchmark report for the current client. It reads client and basic info, element
' identification rows, account and total-account balances for several periods, and month-count
' rows, then fills a result header and three financial-analysis blocks. CreateReportData must run
' first, because it sets the private fields the helpers read: the balance column names and the
' month divisor used for annualizing. Each amount is a sum over balance rows whose YosoKbn starts
' with a YosoKbn looked up by an element ID. Current-period flow amounts are optionally
' annualized, and every amount is finally cut to thousands.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Public Class ZaiKbLocalBenchmarkOutputCreateLogic
    Inherits BusinessLogicBase

#Region " プライベート変数 "
    ''' <summary>
    ''' These balance column names are rebuilt on each CreateReportData call, e.g. "Zandaka6" or
    ''' "Zandaka6KessanNashi". The Zenki name always uses column 13, and the analysis helper reads
    ''' it directly for prior-period sales.
    ''' </summary>
    Private ZandakaTargetFieldToki As String
    Private ZandakaTargetFieldZenki As String
    ''' <summary>
    ''' This is the divisor for GetNenKanzanKingaku. It equals outputTsukisu, except that 13 maps to
    ''' 12, and it must be nonzero before any annualizing call.
    ''' </summary>
    Private outputTsukisuKikan As Integer
#End Region

#Region " Public Methods "
    ''' <summary>
    ''' Returns a new result with header fields and BunsekiInfo(0..2) for the current, previous and
    ''' pre-previous periods. A kessanKbn of "0" selects the plain balance columns, and any other
    ''' value selects the KessanNashi columns. The instance fields are overwritten on each call, so
    ''' one instance should not serve overlapping calls.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData,
                                     ByVal outputTsukisu As Integer,
                                     ByVal kessanKbn As String) As ZaiKbLocalBenchmarkResultData

        Dim result As New ZaiKbLocalBenchmarkResultData
        Dim basicInfoDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Dim tsukisuDataRows() As CZaiTsukisuData.C_ZaiTsukisuRow

        ' 基本情報の取得
        Dim dacKomonsaki As New CmmKomonsakiInfoDac
        Dim data As CmmKomonsakiInfoData = CType(dacKomonsaki.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiInfoData)
        ' Only the first client-info row is used; an empty table would make this index throw.
        Dim dataRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = data.M_CmmKomonsakiInfo(0)

        Dim dacBasicInfo As New ZaiBasicInfoDac
        Dim dataBasicInfo As ZaiBasicInfoData = _
            CType(dacBasicInfo.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)
        ' Only the first basic-info row is read as well. Its KamokuTaikeiID later selects both the
        ' sales element and the industry.
        basicInfoDataRow = CType(dataBasicInfo.M_ZaiBasicInfo.Rows(0), ZaiBasicInfoData.M_ZaiBasicInfoRow)

        ' 財務分析データの取得-------------------------------------------------------------------------

        ' 要素識別情報
        Dim dacYoso As New ZaiYosoShikibetsuDac
        Dim yosoData As ZaiYosoShikibetsuData = _
            CType(dacYoso.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiYosoShikibetsuData)

        ' 科目残高情報
        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        ' Period arguments 1, 2 and 3 fetch the current, previous and pre-previous balances. Each
        ' analysis block pairs its own period's data with the next older period's totals.
        Dim zandakaDataToki As CZaiKamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
        Dim zandakaDataZenki As CZaiKamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 2, Nothing, Nothing, 0)
        Dim zandakaDataZenZenki As CZaiKamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 3, Nothing, Nothing, 0)

        ' 合計科目残高情報
        Dim gokeiZandakaDataToki As CZaiGokeiKamokuZandakaData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
        Dim gokeiZandakaDataZenki As CZaiGokeiKamokuZandakaData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        Dim gokeiZandakaDataZenZenki As CZaiGokeiKamokuZandakaData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        ' Period argument 4 is fetched only to serve as the comparison totals for the pre-previous
        ' block.
        Dim gokeiZandakaDataChoki As CZaiGokeiKamokuZandakaData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 4)

        ' 当期
        ' 月数情報
        Dim BusinessLogic1 As New ZaiFwTsukisuCalcLogic
        ' These are the month-count rows for periods 1 to 3. Only each period's end date (KikanTo)
        ' is taken from them, as text for KessanNengetu.
        Dim TsukiInfoData As CZaiTsukisuData = BusinessLogic1.GetTsukiInfo(userContext, 1)

        ' 前期
        ' 月数情報
        Dim TsukiInfoZenkiData As CZaiTsukisuData = BusinessLogic1.GetTsukiInfo(userContext, 2)
        ' 前前期
        ' 月数情報
        Dim TsukiInfoZenZenkiData As CZaiTsukisuData = BusinessLogic1.GetTsukiInfo(userContext, 3)

        Dim TsukiInfoZenkiStr As String
        Dim TsukiInfoZenZenkiStr As String
        Dim TsukiInfoTokiStr As String
        Dim KessanKBNStr As String

        '決算区分が決算なしの場合項目が異なるため、分岐を追加
        KessanKBNStr = ""
        ' Any value other than "0", including Nothing, picks the KessanNashi suffix.
        If kessanKbn = "0" Then
            KessanKBNStr = ""
        Else
            KessanKBNStr = "KessanNashi"
        End If
        ' Example: outputTsukisu 6 with kessanKbn "1" gives "Zandaka6KessanNashi" for the current
        ' period and "Zandaka13KessanNashi" for the older periods.
        ZandakaTargetFieldToki = "Zandaka" & outputTsukisu & KessanKBNStr
        ZandakaTargetFieldZenki = "Zandaka" & 13 & KessanKBNStr

        ' 出力月数区分を月数に変換
        If outputTsukisu = 13 Then
            ' With this mapping, outputTsukisu 13 annualizes with the factor 12/12, while 6 gives
            ' 12/6 and so doubles the amounts.
            outputTsukisuKikan = 12 '月数を月数期間に変換
        Else
            outputTsukisuKikan = outputTsukisu
        End If
        ' 当期
        tsukisuDataRows = CType(TsukiInfoData.C_ZaiTsukisu.Select( _
            String.Format("KiKbn = 1 AND YukoKbn = True"), "Tsukisu DESC"),  _
            CZaiTsukisuData.C_ZaiTsukisuRow())
        ' Rows are sorted by Tsukisu descending, so row 0 is the valid current-period row with the
        ' highest month count. If no row is valid, the Tsukisu = 1 row is used instead. Both
        ' branches take KikanTo from row 0, so at least one of these rows must exist.
        If tsukisuDataRows.Length < 1 Then
            tsukisuDataRows = CType(TsukiInfoData.C_ZaiTsukisu.Select( _
            String.Format("KiKbn = 1 AND Tsukisu = 1")),  _
        CZaiTsukisuData.C_ZaiTsukisuRow())
            TsukiInfoTokiStr = tsukisuDataRows(0).KikanTo.ToString
        Else
            TsukiInfoTokiStr = tsukisuDataRows(0).KikanTo.ToString
        End If


        ' 前期
        tsukisuDataRows = CType(TsukiInfoZenkiData.C_ZaiTsukisu.Select( _
            String.Format("KiKbn = 2 AND Tsukisu = 13")),  _
        CZaiTsukisuData.C_ZaiTsukisuRow())
        ' The previous periods always use their Tsukisu = 13 row; a missing row would make this
        ' index throw.
        TsukiInfoZenkiStr = tsukisuDataRows(0).KikanTo.ToString

        ' 前前期
        tsukisuDataRows = CType(TsukiInfoZenZenkiData.C_ZaiTsukisu.Select( _
            String.Format("KiKbn = 3 AND Tsukisu = 13")),  _
        CZaiTsukisuData.C_ZaiTsukisuRow())
        TsukiInfoZenZenkiStr = tsukisuDataRows(0).KikanTo.ToString

        ' データ設定
        result.OutputDataFlg = True
        ' OutputTsukisu and KessanKbn echo the inputs unchanged into the result.
        result.OutputTsukisu = outputTsukisu
        result.KessanKbn = kessanKbn

        ' When HojinKojinKbn is true, Yago becomes Shogo; otherwise KomonsakiName does.
        If dataRow.HojinKojinKbn Then
            result.Shogo = dataRow.Yago
        Else
            result.Shogo = dataRow.KomonsakiName
        End If
        ' The two address parts are joined with no separator.
        result.Shozaichi = dataRow.Address1 & dataRow.Address2

        result.DaihyoshaName = dataRow.DaihyoshaName

        ' 業種の設定（医療業、建設業、不動産業、農業、その他業種）
        If dataRow.HojinKojinKbn Then
            ' 法人の場合
            If dataRow.ShinkokushoShuruiKbn = "1" OrElse dataRow.ShinkokushoShuruiKbn = "5" Then
                ' When HojinKojinKbn is true, ShinkokushoShuruiKbn codes in pairs ("1"/"5",
                ' "2"/"6", "3"/"7") map to one industry each. Only when none of them matches does
                ' a KamokuTaikeiID of 3 decide, and otherwise the industry is left empty.
                result.DaiGyoshu = "07_不動産業"
            ElseIf dataRow.ShinkokushoShuruiKbn = "2" OrElse dataRow.ShinkokushoShuruiKbn = "6" Then
                result.DaiGyoshu = "11_医療業"
            ElseIf dataRow.ShinkokushoShuruiKbn = "3" OrElse dataRow.ShinkokushoShuruiKbn = "7" Then
                result.DaiGyoshu = "01_農業"
            ElseIf basicInfoDataRow.KamokuTaikeiID = 3 Then
                result.DaiGyoshu = "11_医療業"
            Else
                result.DaiGyoshu = ""
            End If
        Else
            ' 個人の場合
            If basicInfoDataRow.KamokuTaikeiID = 2 Then
                ' When HojinKojinKbn is false, only KamokuTaikeiID decides: 2 and 4 map to an
                ' industry, and any other value leaves it empty.
                result.DaiGyoshu = "11_医療業"
            ElseIf basicInfoDataRow.KamokuTaikeiID = 4 Then
                result.DaiGyoshu = "02_建設業"
            Else
                result.DaiGyoshu = ""
            End If
        End If
        result.ShoGyoshu = "" ' 不明なので空白でよい



        ' 財務分析（当期）
        result.BunsekiInfo(0) = _
            SetZaiKbLocalBenchmarkZaimuBunsekiInfo(basicInfoDataRow, dataRow.HojinKojinKbn, userContext, yosoData, gokeiZandakaDataToki, gokeiZandakaDataZenki, zandakaDataToki, TsukiInfoTokiStr, ZandakaTargetFieldToki, True)

        ' 財務分析（前期）
        result.BunsekiInfo(1) = _
            SetZaiKbLocalBenchmarkZaimuBunsekiInfo(basicInfoDataRow, dataRow.HojinKojinKbn, userContext, yosoData, gokeiZandakaDataZenki, gokeiZandakaDataZenZenki, zandakaDataZenki, TsukiInfoZenkiStr, ZandakaTargetFieldZenki, False)

        ' 財務分析（前前期）
        result.BunsekiInfo(2) = _
            SetZaiKbLocalBenchmarkZaimuBunsekiInfo(basicInfoDataRow, dataRow.HojinKojinKbn, userContext, yosoData, gokeiZandakaDataZenZenki, gokeiZandakaDataChoki, zandakaDataZenZenki, TsukiInfoZenZenkiStr, ZandakaTargetFieldZenki, False)

        ' Only BunsekiInfo(0) passes True and is annualized. Both older blocks read the column
        ' named by ZandakaTargetFieldZenki.
        Return result
    End Function
#End Region


#Region " Private Methods "
    ''' <summary>
    ''' 金額の取得（合計科目残高）
    ''' </summary>
    Private Function GetGokeiKamokuZandakaKingaku(ByVal userContext As UserContextData,
                                                  ByVal yosoData As ZaiYosoShikibetsuData,
                                                  ByVal targetZandakaData As CZaiGokeiKamokuZandakaData,
                                                  ByVal yosoShikibetsuID As String,
                                                  ByVal target As String) As Decimal
        ' Sums one column across total-balance rows. Every element row with the given
        ' YosoShikibetsuID supplies a YosoKbn used as a LIKE prefix, so "AB" matches "AB", "AB1",
        ' "ABX" and so on. A row matched by several prefixes is added once per match. With no
        ' matches the result is 0, and target must name an existing column of the table.
        Dim retVal As Decimal = 0

        ' 要素識別共通ヘッダの取得
        Dim yosoDataRows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = _
        CType(yosoData.M_ZaiYosoShikibetsu.Select( _
        String.Format("YosoShikibetsuID='{0}'", yosoShikibetsuID),  _
        ""), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())

        Dim yosoDataRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim targetZandakaDataRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim targetZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        For Each yosoDataRow In yosoDataRows

            targetZandakaDataRows = CType(targetZandakaData.C_ZaiGokeiKamokuZandaka.Select( _
                String.Format("YosoKbn like '{0}%'", yosoDataRow.YosoKbn)),  _
            CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

            For Each targetZandakaDataRow In targetZandakaDataRows
                ' Each cell passes through NDec before it is added to the running total.
                retVal += NDec(targetZandakaDataRow.Item(target))
            Next

        Next

        Return retVal
    End Function

    ''' <summary>
    ''' 金額の取得（科目残高）
    ''' </summary>
    Private Function GetKamokuZandakaKingaku(ByVal userContext As UserContextData,
                                             ByVal yosoData As ZaiYosoShikibetsuData,
                                             ByVal targetZandakaData As CZaiKamokuZandakaData,
                                             ByVal yosoShikibetsuID As String,
                                             ByVal target As String) As Decimal
        ' This uses the same prefix summation as GetGokeiKamokuZandakaKingaku, but over the
        ' per-account balance table, which is where the Range element IDs from the analysis helper
        ' are summed.
        Dim retVal As Decimal = 0

        ' 要素識別共通ヘッダの取得
        Dim yosoDataRows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = _
        CType(yosoData.M_ZaiYosoShikibetsu.Select( _
        String.Format("YosoShikibetsuID='{0}'", yosoShikibetsuID),  _
        ""), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())

        Dim yosoDataRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow
        Dim targetZandakaDataRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim targetZandakaDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        For Each yosoDataRow In yosoDataRows

            targetZandakaDataRows = CType(targetZandakaData.C_ZaiKamokuZandaka.Select( _
                String.Format("YosoKbn like '{0}%'", yosoDataRow.YosoKbn)),  _
            CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            For Each targetZandakaDataRow In targetZandakaDataRows
                retVal += NDec(targetZandakaDataRow.Item(target))
            Next

        Next

        Return retVal
    End Function

    ''' <summary>
    ''' 金額を年換算する。
    ''' </summary>
    Private Function GetNenKanzanKingaku(ByVal tagetKingaku As Decimal) As Decimal

        ' Scales a partial-period amount to twelve months and truncates it. For example, 1,234,567
        ' with outputTsukisuKikan 5 gives 14,814,804 / 5 = 2,962,960.8, which is returned as
        ' 2,962,960. This relies on CreateReportData having set the divisor.
        Return Math.RoundDown((tagetKingaku * 12) / outputTsukisuKikan, 0)

    End Function

    ''' <summary>
    ''' 財務分析情報を設定します。
    ''' </summary>
    Private Function SetZaiKbLocalBenchmarkZaimuBunsekiInfo(ByVal basicInfoDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow,
                                                        ByVal hojinKojinKbn As Boolean,
                                                        ByVal userContext As UserContextData,
                                                        ByVal yosoData As ZaiYosoShikibetsuData,
                                                        ByVal gokeiZandakaDataToki As CZaiGokeiKamokuZandakaData,
                                                        ByVal gokeiZandakaDataZenki As CZaiGokeiKamokuZandakaData,
                                                        ByVal zandakaDataToki As CZaiKamokuZandakaData,
                                                        ByVal kessanNengetu As String,
                                                        ByVal targetField As String,
                                                        ByVal nenKanzanFlag As Boolean) As ZaiKbLocalBenchmarkZaimuBunsekiInfoData

        ' Fills one analysis block with amounts from either the totals or the per-account
        ' balances, by element ID. Every amount reads targetField except prior-period sales, which
        ' reads ZandakaTargetFieldZenki from the comparison totals. A KamokuTaikeiID of 4 switches
        ' the sales element from JunUriage to JunUriageKei. Shihonkin is filled only when
        ' hojinKojinKbn is false, and is 0 otherwise.
        Dim bunsekiInfo As New ZaiKbLocalBenchmarkZaimuBunsekiInfoData
        bunsekiInfo.KessanNengetu = kessanNengetu
        ' When nenKanzanFlag is true, current sales, operating profit, borrowings and depreciation
        ' are annualized. Cash, capital, net assets, liabilities, receivables, notes, inventory
        ' and payables are kept as read, and prior-period sales are not annualized.
        If nenKanzanFlag.Equals(True) Then
            ' 当期の決算月数で前期の金額を換算して算出する
            If basicInfoDataRow.KamokuTaikeiID = 4 Then
                Dim base As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunUriageKei", targetField)
                bunsekiInfo.ToukiUriagedaka = GetNenKanzanKingaku(base)
            Else
                Dim base As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunUriage", targetField)
                bunsekiInfo.ToukiUriagedaka = GetNenKanzanKingaku(base)
            End If

            If basicInfoDataRow.KamokuTaikeiID = 4 Then
                ' Previous-period sales come from the comparison totals at the fixed Zenki column,
                ' not from targetField.
                bunsekiInfo.ZenkiUriagedaka = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, "JunUriageKei", ZandakaTargetFieldZenki)
            Else
                bunsekiInfo.ZenkiUriagedaka = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, "JunUriage", ZandakaTargetFieldZenki)
            End If

            If Not hojinKojinKbn Then
                Dim base As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "Shihonkin", targetField)
                bunsekiInfo.Shihonkin = base
            Else
                bunsekiInfo.Shihonkin = 0
            End If

            Dim base2 As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "EigyoSonneki", targetField)
            bunsekiInfo.EigyoRieki = GetNenKanzanKingaku(base2)


            Dim base31 As Decimal = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeTankiKariirekinShasai", targetField)
            Dim base32 As Decimal = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeChokiKariirekinShasai", targetField)
            ' The two borrowing ranges are added first and then annualized once, so truncation
            ' applies to the sum rather than to each part.
            bunsekiInfo.Kariirekin = GetNenKanzanKingaku(base31 + base32)

            Dim base41 As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "GenkinYokin", targetField)
            bunsekiInfo.GenkinYokin = base41

            Dim base42 As Decimal = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeCFGenkaShokyakuhi", targetField)
            bunsekiInfo.GenkaShokyakuhi = GetNenKanzanKingaku(base42)

            Dim base51 As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunShisan", targetField)
            bunsekiInfo.JunShisan = base51

            Dim base52 As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "Fusai", targetField)
            bunsekiInfo.Fusai = base52

            Dim base61 As Decimal = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeUrikakekin", targetField)
            bunsekiInfo.Urikakekin = base61

            Dim base62 As Decimal = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeUketoritegata", targetField)
            bunsekiInfo.Uketoritegata = base62

            Dim base71 As Decimal = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "TanaoroshiShisan", targetField)
            bunsekiInfo.TanaoroshiShisan = base71

            Dim base72 As Decimal = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "Rangekaikakekin", targetField)
            bunsekiInfo.Kaikakekin = base72

            Dim base73 As Decimal = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeShiharaitegata", targetField)
            bunsekiInfo.Shiharaitegata = base73
        Else


            ' 売上高

            If basicInfoDataRow.KamokuTaikeiID = 4 Then
                ' Without annualizing, the same elements are read straight from targetField. Only
                ' the data passed in differs between the previous and pre-previous blocks.
                bunsekiInfo.ToukiUriagedaka = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunUriageKei", targetField)
            Else
                bunsekiInfo.ToukiUriagedaka = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunUriage", targetField)
            End If
            If basicInfoDataRow.KamokuTaikeiID = 4 Then
                bunsekiInfo.ZenkiUriagedaka = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, "JunUriageKei", ZandakaTargetFieldZenki)
            Else
                bunsekiInfo.ZenkiUriagedaka = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataZenki, "JunUriage", ZandakaTargetFieldZenki)
            End If

            If Not hojinKojinKbn Then
                bunsekiInfo.Shihonkin = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "Shihonkin", targetField)
            Else
                bunsekiInfo.Shihonkin = 0
            End If
            bunsekiInfo.EigyoRieki = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "EigyoSonneki", targetField)

            '借入金=当期中の増加額の１年相当額= 短期借入金・社債及び長期借入金・社債＋シンジケートローン（含関連会社）
            bunsekiInfo.Kariirekin = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeTankiKariirekinShasai", targetField) + GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeChokiKariirekinShasai", targetField)
            bunsekiInfo.GenkinYokin = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "GenkinYokin", targetField)
            bunsekiInfo.GenkaShokyakuhi = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeCFGenkaShokyakuhi", targetField)
            bunsekiInfo.JunShisan = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "JunShisan", targetField)
            bunsekiInfo.Fusai = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "Fusai", targetField)
            bunsekiInfo.Urikakekin = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeUrikakekin", targetField)
            bunsekiInfo.Uketoritegata = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeUketoritegata", targetField)
            bunsekiInfo.TanaoroshiShisan = GetGokeiKamokuZandakaKingaku(userContext, yosoData, gokeiZandakaDataToki, "TanaoroshiShisan", targetField)
            bunsekiInfo.Kaikakekin = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "Rangekaikakekin", targetField)
            bunsekiInfo.Shiharaitegata = GetKamokuZandakaKingaku(userContext, yosoData, zandakaDataToki, "RangeShiharaitegata", targetField)

        End If

        '1000円単位で金額を設定する
        bunsekiInfo.ToukiUriagedaka = Math.RoundDown(bunsekiInfo.ToukiUriagedaka / 1000, 0)
        ' Every amount is cut to thousands after any annualizing, so annualized values are
        ' truncated twice; for example, 6,001,999 becomes 6,001 here.
        bunsekiInfo.ZenkiUriagedaka = Math.RoundDown(bunsekiInfo.ZenkiUriagedaka / 1000, 0)
        bunsekiInfo.Shihonkin = Math.RoundDown(bunsekiInfo.Shihonkin / 1000, 0)
        bunsekiInfo.EigyoRieki = Math.RoundDown(bunsekiInfo.EigyoRieki / 1000, 0)
        bunsekiInfo.Kariirekin = Math.RoundDown(bunsekiInfo.Kariirekin / 1000, 0)
        bunsekiInfo.GenkinYokin = Math.RoundDown(bunsekiInfo.GenkinYokin / 1000, 0)
        bunsekiInfo.GenkaShokyakuhi = Math.RoundDown(bunsekiInfo.GenkaShokyakuhi / 1000, 0)
        bunsekiInfo.JunShisan = Math.RoundDown(bunsekiInfo.JunShisan / 1000, 0)
        bunsekiInfo.Fusai = Math.RoundDown(bunsekiInfo.Fusai / 1000, 0)
        bunsekiInfo.Urikakekin = Math.RoundDown(bunsekiInfo.Urikakekin / 1000, 0)
        bunsekiInfo.Uketoritegata = Math.RoundDown(bunsekiInfo.Uketoritegata / 1000, 0)
        bunsekiInfo.TanaoroshiShisan = Math.RoundDown(bunsekiInfo.TanaoroshiShisan / 1000, 0)
        bunsekiInfo.Kaikakekin = Math.RoundDown(bunsekiInfo.Kaikakekin / 1000, 0)
        bunsekiInfo.Shiharaitegata = Math.RoundDown(bunsekiInfo.Shiharaitegata / 1000, 0)

        Return bunsekiInfo
    End Function
#End Region

End Class
