' Builds the report data for the cash-and-other contents statement for the user's office and
' client. CreateReportData reads the period from the basic-info table and passes it to MakeHeader,
' which writes one header row with both dates split into era, year, month and day, plus the unit
' label. It then loads the statement definitions, adjustment-item amounts and balance data and
' hands them to MakeMeisai. MakeMeisai clears the ten class fields and sends each definition's
' amount to RowKingakuCalc, which adds it to or subtracts it from the opening or closing total of
' its book. The single resulting detail row may be scaled to thousands and is bundled with the
' header and print style.
Option Explicit On
Option Strict On


Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

''' <summary> 現金その他の内容書出力</summary>
<ClassVersionAttribute("1.2.0")> _
Public Class ZaiCfGenkinDotobutsuNaiyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary> 帳簿単位 </summary>
    Public Enum OutputNumber
        ''' <summary> 1:一般会計 </summary>
        NumberOne = 1
        ''' <summary> 2:特別会計 </summary>
        NumberTwo = 2
        ''' <summary> 3:貸付事業資金会計 </summary>
        NumberThree = 3
        ''' <summary> 4:土地開発公社先行取得土地会計 </summary>
        NumberFour = 4
        ''' <summary> 5:土地開発資金会計 </summary>
        NumberFive = 5
    End Enum

    ''' <summary>合計 初期表示</summary>
    Private kishuZandaka1 As Decimal = 0
    ''' <summary>
    ''' Suffixes 1 to 5 match OutputNumber. Kishu fields hold opening totals and kimatsu fields
    ''' hold closing totals. RowKingakuCalc adds to them, and MakeMeisai sets them back to zero
    ''' at the start of each run.
    ''' </summary>
    Private kishuZandaka2 As Decimal = 0
    ''' <summary>
    ''' Like the fields above, these are instance state, so the totals are right only when
    ''' MakeMeisai has cleared them before RowKingakuCalc runs.
    ''' </summary>
    Private kishuZandaka3 As Decimal = 0
    Private kishuZandaka4 As Decimal = 0
    Private kishuZandaka5 As Decimal = 0
    ''' <summary>
    ''' Closing totals are filled from definitions whose KishuKimatsuKbn is "2"; the kishu fields
    ''' take those with "1".
    ''' </summary>
    Private kimatsuZandaka1 As Decimal = 0
    Private kimatsuZandaka2 As Decimal = 0
    Private kimatsuZandaka3 As Decimal = 0
    Private kimatsuZandaka4 As Decimal = 0
    Private kimatsuZandaka5 As Decimal = 0

    ''' <summary>
    ''' 指定されたデータの帳票表示用データを作成する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tanni As Integer) As ZaiCfGenkinDotobutsuNaiyoOutputResultData

        '財調事業年度、使用者に設定されている管轄にて出力するため使用者情報から財務会計システム資産管理事業設定マスタを取得する
        Dim zaiBasicInfoDac As ZaiBasicInfoDac = New ZaiBasicInfoDac
        ' Only the first M_ZaiBasicInfo row is read. Its KeisanKikanFrom and KeisanKikanTo become
        ' the header period, so the query must return at least one row or the (0) index fails.
        Dim zaiBasicInfoData As ZaiBasicInfoData = DirectCast(zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        ' tanni is used here to choose the unit label and below to decide whether amounts are
        ' divided by 1000. 0 means yen and 1 means thousand yen; any other value gives no label
        ' and no scaling.
        Dim cZaiCfGenkinDotobutsuNaiyoOutputHeaderData As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData = MakeHeader(tanni, _
                                                                                                                 zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom, zaiBasicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo)

        ' 現金その他の内容書マスタから現金その他の出力内容定義
        Dim genkinDotobutsuDac As New ZaiCfCfGenkinDotobutsuDac
        ' Each row of this definition table becomes one term of a total. OutputNumber picks the
        ' book, KishuKimatsuKbn picks opening or closing, KagenKbn picks add or subtract, and
        ' ShikibetsuKamokuKbn says where the amount comes from.
        Dim cZaiCfGenkinDotobutsuData As CZaiCfGenkinDotobutsuData = DirectCast(genkinDotobutsuDac.SelectInfoCfGenkinDotobutsuDac(userContext.JimushoID, Nothing, Nothing, 0), CZaiCfGenkinDotobutsuData)


        ' 財務調整科目
        Dim zaiCfChoseiKamokuLogic As ZaiCfChoseiKamokuLogic = New ZaiCfChoseiKamokuLogic
        ' Supplies the amounts for definitions whose ShikibetsuKamokuKbn is "3". MakeMeisai
        ' matches them on ChoseiInputKbn and ChoseiKamokuNaibuID.
        Dim cZaiCfChoseiKamokuInfoData As CZaiCfChoseiKamokuInfoData = zaiCfChoseiKamokuLogic.ChoseiKamokuCalc(userContext)

        ' 地方債現在高データを取得する
        Dim cfZandakaDac As New ZaiCfCfZandakaDac
        ' Supplies the amounts for definitions whose ShikibetsuKamokuKbn is "4". MakeMeisai
        ' matches them on CFKamokuNaibuID.
        Dim cfZandakaData As ZaiCFZandakaData = DirectCast(DirectCast(cfZandakaDac, ZaiCFZandakaDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFZandakaData)

        ' 画面表示データを取得する
        Dim cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData = MakeMeisai(cZaiCfGenkinDotobutsuData, _
                                                                                                                               cZaiCfChoseiKamokuInfoData, _
                                                                                                                               cfZandakaData)
        ' 表示単位 千円 
        If tanni = 1 Then

            ' MakeMeisai returns exactly one row, so this loop runs once. Scaling happens after
            ' the totals are summed, so each total is cut down once rather than term by term.
            ' Example: 1,234,567 yen becomes 1234.567 and is cut to 1234 thousand yen.
            For i As Integer = 0 To cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.Rows.Count - 1

                ' 各項目千円未満切り捨て
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka1 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka1 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka2 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka2 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka3 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka3 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka4 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka4 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka5 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KishuZandaka5 / 1000, 0)

                ' Closing totals are scaled the same way as the opening totals above.
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka1 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka1 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka2 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka2 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka3 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka3 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka4 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka4 / 1000, 0)
                cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka5 = Math.RoundDownAfterPoint(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai(i).KimatsuZandaka5 / 1000, 0)
            Next
        End If

        '帳票記様データの作成
        Dim zaiCfGenkinDotobutsuNaiyoOutputResultData As New ZaiCfGenkinDotobutsuNaiyoOutputResultData
        'o印刷項目定義
        Dim dac As New ZaiOutputStyleDac
        ' Print-style settings are loaded for the same office and client and passed through
        ' unchanged.
        Dim outputStyleData As ZaiOutputStyleData = DirectCast(dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        ' o印刷項目定義

        zaiCfGenkinDotobutsuNaiyoOutputResultData.OutputStyleDs = outputStyleData


        ' Header and detail data are attached as built; the detail data has already been scaled at
        ' this point when tanni is 1.
        zaiCfGenkinDotobutsuNaiyoOutputResultData.GenkinDotobutsuOutputHeaderDs = cZaiCfGenkinDotobutsuNaiyoOutputHeaderData
        zaiCfGenkinDotobutsuNaiyoOutputResultData.GenkinDotobutsuOutputMeisaiDs = cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData



        ' The flag is set on every path that reaches here; no branch in this method leaves it
        ' False.
        zaiCfGenkinDotobutsuNaiyoOutputResultData.OutputDataFlg = True



        Return zaiCfGenkinDotobutsuNaiyoOutputResultData

    End Function


    ''' <summary>
    ''' ヘッダ情報を作成する
    ''' </summary>
    Private Function MakeHeader(ByVal tanni As Integer, ByVal kikanFrom As Date, ByVal kikanTo As Date) As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData
        Dim cZaiCfGenkinDotobutsuOutputHeaderData As New CZaiCfGenkinDotobutsuNaiyoOutputHeaderData
        Dim cZaiCfGenkinDotobutsuOutputHeaderRow As CZaiCfGenkinDotobutsuNaiyoOutputHeaderData.C_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow = cZaiCfGenkinDotobutsuOutputHeaderData.C_ZaiCfGenkinDotobutsuNaiyoOutputHeader.NewC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow

        ' Both period ends are converted to Japanese era dates so the header can hold era, year,
        ' month and day in separate fields.
        Dim dateUtil As New DateUtil
        Dim fromJigyoNendo As JapaneseEra = dateUtil.ToJapaneseEra(kikanFrom)
        Dim toJigyoNendo As JapaneseEra = dateUtil.ToJapaneseEra(kikanTo)
        cZaiCfGenkinDotobutsuOutputHeaderRow.FromJigyoNendoGGG = fromJigyoNendo.Era
        cZaiCfGenkinDotobutsuOutputHeaderRow.FromJigyoNendoYY = fromJigyoNendo.Year
        cZaiCfGenkinDotobutsuOutputHeaderRow.FromJigyoNendoMM = fromJigyoNendo.Month
        cZaiCfGenkinDotobutsuOutputHeaderRow.FromJigyoNendoDD = fromJigyoNendo.Day
        cZaiCfGenkinDotobutsuOutputHeaderRow.ToJigyoNendoGGG = toJigyoNendo.Era
        cZaiCfGenkinDotobutsuOutputHeaderRow.ToJigyoNendoYY = toJigyoNendo.Year
        cZaiCfGenkinDotobutsuOutputHeaderRow.ToJigyoNendoMM = toJigyoNendo.Month
        cZaiCfGenkinDotobutsuOutputHeaderRow.ToJigyoNendoDD = toJigyoNendo.Day

        ' 表示単位
        If tanni = 0 Then
            ' With tanni 0 the amounts stay in yen; with 1, CreateReportData divides them by 1000.
            ' The label here and that scaling must use the same codes.
            cZaiCfGenkinDotobutsuOutputHeaderRow.Tanni = "円"
        ElseIf tanni = 1 Then
            cZaiCfGenkinDotobutsuOutputHeaderRow.Tanni = "千円"
        End If

        ' The header table holds this single row.
        cZaiCfGenkinDotobutsuOutputHeaderData.C_ZaiCfGenkinDotobutsuNaiyoOutputHeader.AddC_ZaiCfGenkinDotobutsuNaiyoOutputHeaderRow(cZaiCfGenkinDotobutsuOutputHeaderRow)

        Return cZaiCfGenkinDotobutsuOutputHeaderData
    End Function

    ''' <summary>
    ''' 表示用データを作成する
    ''' </summary>
    ''' <param name="cfZandakaData">地方債現在高データ</param>
    Private Function MakeMeisai(ByVal cfGenkinDotobutsuData As CZaiCfGenkinDotobutsuData, _
                                ByVal choseiKamokuInfoData As CZaiCfChoseiKamokuInfoData, _
                                ByVal cfZandakaData As ZaiCFZandakaData) As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData

        ' Builds one detail row that carries every book's titles and both of its totals; it is not
        ' one row per definition.
        Dim cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData As New CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData
        ' If the definition table has no rows, this row is the one added, with all totals zero and
        ' all titles Nothing; otherwise each loop pass replaces it.
        Dim cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow As CZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow = cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.NewC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow

        ' 抽出取得額 初期表示
        Dim shutokuKingaku As Decimal = 0

        ' Clearing the totals here makes each call start from zero even when the same instance is
        ' reused, since RowKingakuCalc only adds and subtracts.
        kishuZandaka1 = 0
        kishuZandaka2 = 0
        kishuZandaka3 = 0
        kishuZandaka4 = 0
        kishuZandaka5 = 0
        kimatsuZandaka1 = 0
        kimatsuZandaka2 = 0
        kimatsuZandaka3 = 0
        kimatsuZandaka4 = 0
        kimatsuZandaka5 = 0

        ' Titles are taken only from opening definitions (KishuKimatsuKbn "1"). When several such
        ' rows share a book, the last one read wins, because each match overwrites the variable.
        Dim DataTitle1 As String = Nothing
        Dim DataTitle2 As String = Nothing
        Dim DataTitle3 As String = Nothing
        Dim DataTitle41 As String = Nothing
        Dim DataTitle42 As String = Nothing
        Dim DataTitle51 As String = Nothing
        Dim DataTitle52 As String = Nothing

        ' Row order matters only for the titles; the totals are sums, so they do not depend on
        ' order.
        For Each cZaiCfGenkinDotobutsuDataRow As CZaiCfGenkinDotobutsuData.CZaiCfGenkinDotobutsuDataRow In cfGenkinDotobutsuData.CZaiCfGenkinDotobutsuData

            ' Only the row created on the last pass is filled and added after the loop.
            cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow = cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.NewC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow

            ' Reset on each pass, so a definition whose source is neither "3" nor "4", or whose
            ' lookup finds nothing, adds 0 rather than the previous row's amount.
            shutokuKingaku = 0

            ' 科目タイトル取得
            If cZaiCfGenkinDotobutsuDataRow.OutputNumber = 1 AndAlso cZaiCfGenkinDotobutsuDataRow.KishuKimatsuKbn = "1" Then
                DataTitle1 = cZaiCfGenkinDotobutsuDataRow.ItemName1
            End If

            If cZaiCfGenkinDotobutsuDataRow.OutputNumber = 2 AndAlso cZaiCfGenkinDotobutsuDataRow.KishuKimatsuKbn = "1" Then
                DataTitle2 = cZaiCfGenkinDotobutsuDataRow.ItemName1
            End If

            If cZaiCfGenkinDotobutsuDataRow.OutputNumber = 3 AndAlso cZaiCfGenkinDotobutsuDataRow.KishuKimatsuKbn = "1" Then
                DataTitle3 = cZaiCfGenkinDotobutsuDataRow.ItemName1
            End If

            ' Books 4 and 5 carry a second title line from ItemName2; books 1 to 3 use ItemName1
            ' only.
            If cZaiCfGenkinDotobutsuDataRow.OutputNumber = 4 AndAlso cZaiCfGenkinDotobutsuDataRow.KishuKimatsuKbn = "1" Then
                DataTitle41 = cZaiCfGenkinDotobutsuDataRow.ItemName1
                DataTitle42 = cZaiCfGenkinDotobutsuDataRow.ItemName2
            End If

            If cZaiCfGenkinDotobutsuDataRow.OutputNumber = 5 AndAlso cZaiCfGenkinDotobutsuDataRow.KishuKimatsuKbn = "1" Then
                DataTitle51 = cZaiCfGenkinDotobutsuDataRow.ItemName1
                DataTitle52 = cZaiCfGenkinDotobutsuDataRow.ItemName2
            End If

            ' 財務調整科目
            If cZaiCfGenkinDotobutsuDataRow.ShikibetsuKamokuKbn = "3" Then
                ' Both the input kind and the item ID from the definition must match. Only the
                ' first matching row's Kingaku is used, and further matches are ignored.
                Dim choseiKamokuInfoRows() As CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow = _
                    DirectCast(choseiKamokuInfoData.C_ZaiCfChoseiKamokuInfo.Select("ChoseiInputKbn = " & cZaiCfGenkinDotobutsuDataRow.ChoseiInputKbn & " AND ChoseiKamokuNaibuID = " & cZaiCfGenkinDotobutsuDataRow.ShikibetsuKamokuNaibuID), CZaiCfChoseiKamokuInfoData.C_ZaiCfChoseiKamokuInfoRow())
                If choseiKamokuInfoRows.Length > 0 Then
                    ' 数値セット 
                    shutokuKingaku = choseiKamokuInfoRows(0).Kingaku
                End If

                ' 地方債コード管理
            ElseIf cZaiCfGenkinDotobutsuDataRow.ShikibetsuKamokuKbn = "4" Then
                ' 現在高データから取得する
                Dim cfZandakaRows() As ZaiCFZandakaData.M_ZaiCFZandakaRow = _
                    DirectCast(cfZandakaData.M_ZaiCFZandaka.Select("CFKamokuNaibuID = " & cZaiCfGenkinDotobutsuDataRow.ShikibetsuKamokuNaibuID), ZaiCFZandakaData.M_ZaiCFZandakaRow())
                ' As with adjustment items, only the first matching balance row counts, and no
                ' match leaves the amount at 0.
                If cfZandakaRows.Length > 0 Then
                    ' 数値セット 
                    shutokuKingaku = cfZandakaRows(0).Zandaka
                End If

            End If

            ' Called for every definition, even when the amount is 0, in which case no total
            ' changes.
            RowKingakuCalc(cZaiCfGenkinDotobutsuDataRow.KishuKimatsuKbn, cZaiCfGenkinDotobutsuDataRow.OutputNumber, cZaiCfGenkinDotobutsuDataRow.KagenKbn, shutokuKingaku)

        Next

        ' Titles and totals are written once, after all definitions have been processed.
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.DataTitle1 = DataTitle1
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.DataTitle2 = DataTitle2
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.DataTitle3 = DataTitle3
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.DataTitle41 = DataTitle41
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.DataTitle42 = DataTitle42
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.DataTitle51 = DataTitle51
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.DataTitle52 = DataTitle52


        ' DataSetに新しいRowを追加する
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KishuZandaka1 = kishuZandaka1
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KishuZandaka2 = kishuZandaka2
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KishuZandaka3 = kishuZandaka3
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KishuZandaka4 = kishuZandaka4
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KishuZandaka5 = kishuZandaka5

        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KimatsuZandaka1 = kimatsuZandaka1
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KimatsuZandaka2 = kimatsuZandaka2
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KimatsuZandaka3 = kimatsuZandaka3
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KimatsuZandaka4 = kimatsuZandaka4
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow.KimatsuZandaka5 = kimatsuZandaka5

        ' The detail table ends with exactly this one row, which the thousand-yen loop in
        ' CreateReportData then scales.
        cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData.C_ZaiCfGenkinDotobutsuNaiyoOutputMeisai.AddC_ZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow(cZaiCfGenkinDotobutsuNaiyoOutputMeisaiRow)

        Return cZaiCfGenkinDotobutsuNaiyoOutputMeisaiData

    End Function

    ''' <summary>
    ''' 各行合計金額を計算
    ''' </summary>
    Private Sub RowKingakuCalc(KishumatsuKbn As String, OutputNumber As Integer, KagenKbn As String, ShutokuKingaku As Decimal)

        ' A KishumatsuKbn other than "1" or "2" is ignored, as are OutputNumber values outside 1
        ' to 5 and KagenKbn values other than "0" (add) or "1" (subtract). Example: if book 1 has
        ' opening definitions of 500 with "0" and 120 with "1", then kishuZandaka1 = 0 + 500 − 120
        ' = 380.
        If KishumatsuKbn = "1" Then

            ' 期首左列 - 加算
            ' 期首右列 - 減算
            Select Case OutputNumber
                ' Each case updates only its own book's field; apart from that field, the five
                ' cases are the same.
                Case 1
                    If KagenKbn = "0" Then
                        kishuZandaka1 = kishuZandaka1 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kishuZandaka1 = kishuZandaka1 - ShutokuKingaku
                    End If
                Case 2
                    If KagenKbn = "0" Then
                        kishuZandaka2 = kishuZandaka2 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kishuZandaka2 = kishuZandaka2 - ShutokuKingaku
                    End If
                Case 3
                    If KagenKbn = "0" Then
                        kishuZandaka3 = kishuZandaka3 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kishuZandaka3 = kishuZandaka3 - ShutokuKingaku
                    End If
                Case 4
                    If KagenKbn = "0" Then
                        kishuZandaka4 = kishuZandaka4 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kishuZandaka4 = kishuZandaka4 - ShutokuKingaku
                    End If
                Case 5
                    If KagenKbn = "0" Then
                        kishuZandaka5 = kishuZandaka5 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kishuZandaka5 = kishuZandaka5 - ShutokuKingaku
                    End If
            End Select

        ElseIf KishumatsuKbn = "2" Then

            ' 期末左列 - 加算
            ' 期末右列 - 減算

            Select Case OutputNumber
                ' Closing totals follow the same add-or-subtract rule as the opening branch above.
                Case 1
                    If KagenKbn = "0" Then
                        kimatsuZandaka1 = kimatsuZandaka1 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kimatsuZandaka1 = kimatsuZandaka1 - ShutokuKingaku
                    End If
                Case 2
                    If KagenKbn = "0" Then
                        kimatsuZandaka2 = kimatsuZandaka2 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kimatsuZandaka2 = kimatsuZandaka2 - ShutokuKingaku
                    End If
                Case 3
                    If KagenKbn = "0" Then
                        kimatsuZandaka3 = kimatsuZandaka3 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kimatsuZandaka3 = kimatsuZandaka3 - ShutokuKingaku
                    End If
                Case 4
                    If KagenKbn = "0" Then
                        kimatsuZandaka4 = kimatsuZandaka4 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kimatsuZandaka4 = kimatsuZandaka4 - ShutokuKingaku
                    End If
                Case 5
                    If KagenKbn = "0" Then
                        kimatsuZandaka5 = kimatsuZandaka5 + ShutokuKingaku
                    ElseIf KagenKbn = "1" Then
                        kimatsuZandaka5 = kimatsuZandaka5 - ShutokuKingaku
                    End If
            End Select

        End If

    End Sub

End Class
