' Gathers one client's consumption tax figures and turns them into three print datasets: the main
' return row, the business-category schedule and the local-tax detail. CreateReportData loads
' period, notification, client, basic, invoice, early-info and rate data, each through a
' data-access call keyed on the office ID and the client's internal ID. It then chooses the period
' dates and applicable rate rows either from the month rows (split forms) or from the stored
' general return (other forms). It passes them to MekeShohizeigaku1, 2 and 3 in that order, and
' those three share no state beyond their arguments and the two-tenths flag. The private helpers
' sum amounts from the totals table by rate class and tax category, or test and adjust single
' values. Missing inputs found before the builders run are reported by clearing OutputDataFlg on
' the result.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 消費税額計算
''' </summary>
''' <remarks></remarks>
Public Class ZaiShZeigakuAfter201910OutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' These are the KiKbn values that pick rows from the period tables. ToukiKiKbn also
    ''' filters the month rows used for split forms.
    ''' </summary>
    Private Const ToukiKiKbn As Integer = 1
    ''' <summary>
    ''' ZenkiKiKbn selects the prior period's row and ZenzenkiKiKbn the row of the period before
    ''' that. In MekeShohizeigaku1 those rows feed only the ZenJisseki and ZenZenJisseki columns,
    ''' while the ToukiKiKbn row feeds the Yosoku columns and the schedule 4 size test.
    ''' </summary>
    Private Const ZenkiKiKbn As Integer = 2
    Private Const ZenzenkiKiKbn As Integer = 3

    ' 地方消費税額算出印字用
    Private chihoShohizeiReCalc1() As Decimal = {0, 0, 1, 17, 22}
    ' 地方消費税額算出印字用
    Private chihoShohizeiReCalc2() As Decimal = {0, 0, 4, 63, 78}

    'サブシステム20191001修正
    Const GokeiP As String = "F"
    ''' <summary>
    ''' These are the table keys for the ZeiritsuKbn 0 and 9 result rows. GokeiP supplies the
    ''' column F figures and SyokeiP3 the tax total of column X.
    ''' </summary>
    Const SyokeiP3 As String = "X"


    ''' <summary>
    ''' Builds all printable data for the return. OutputDataFlg is False, through
    ''' MakeErrorResultData, when no month rows exist, the client row is missing or has a blank
    ''' KazeiKbn, the split-form months cannot be found, or a non-split form has no
    ''' general-return row. OutputStyleDs is filled before any of these checks, so even a False
    ''' result carries it.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
            ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, _
            ByVal shShohizeiCalcInfoDs As ZaiShShohizeiCalcInfoData, _
            ByVal jigyoBunruiCalcKekkaInfo2Ds As CZaiJigyoBunruiCalcKekkaInfo2Data, _
            ByVal tsukisuFrom As Integer, _
            ByVal tsukisuTo As Integer, _
            ByVal shohizeiShinkokushoYosikiKbn As Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.ShinkokushoYoshikiKbn) As ZaiShZeigakuOutputData

        '『消費税の課税・非課税、免税取引一覧、明細』作成
        Dim shohizeigakuOutputDs As New ZaiShZeigakuOutputData

        '■消費税申告書様式annual 20190305 add start

        '出力スタイル区分
        '消費税額計算画面の「実績区分」コンボボックスは「最上段選択がされていて、かつ明細の中で１つでも実績を更新するデータがあれば、「すべて」出力します。
        'でなければ、選択したデータのみを出力する」仕様です。

        'データアクセス
        Dim daoOutputStyle As New ZaiOutputStyleDac
        ' The output style is loaded before the early returns so it is present on every
        ' result.
        shohizeigakuOutputDs.OutputStyleDs = daoOutputStyle.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' Reading index 0 assumes the output style table holds at least one row for this office
        ' and client. The row is taken here, before any of the checks that can produce the error
        ' result.
        Dim kekkaOutputStyleInfoRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = shohizeigakuOutputDs.OutputStyleDs.M_ZaiOutputStyle(0)

        '前期・前前期消費税額等の取得
        Dim daoZenzenkiShohizeigaku As New ZaiZenkiZenzenkiShohizeigakuDac
        ' One dataset holds the prior-year and forecast rows for all three periods. It is loaded
        ' once here, and the three Select calls below split it by KiKbn.
        Dim ZaiZenkiZenzenkiShohizeigaku As ZaiZenkiZenzenkiShohizeigakuData = daoZenzenkiShohizeigaku.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' Each of these is an empty array when no row has that KiKbn. The forecast and prior
        ' sections check Length before reading index 0.
        Dim toukiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = CType(ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", ToukiKiKbn)), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow())
        Dim zenkiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = CType(ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", ZenkiKiKbn)), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow())
        Dim zenzenkiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = CType(ZaiZenkiZenzenkiShohizeigaku.M_ZaiZenkiZenzenkiShohizeigaku.Select(String.Format("KiKbn = {0}", ZenzenkiKiKbn)), ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow())

        ' 指定した月数の会計期間を取得
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic()
        ' The month rows come back for the client. The split-form branch below later looks up
        ' tsukisuFrom and tsukisuTo in them by Tsukisu, KiKbn and YukoKbn, and the empty test next
        ' uses only their count.
        Dim records As CZaiTsukisuData = tsukisuLogic.GetTsukiInfo(userContext, 1)

        ' No month rows for the client ends with the error result before any other data is
        ' read.
        If records.C_ZaiTsukisu.Count = 0 Then
            shohizeigakuOutputDs = MakeErrorResultData(shohizeigakuOutputDs)
            Return shohizeigakuOutputDs
        End If

        ' 消費税保存情報の取得
        Dim shohizeiTodokesyoDao As New CmmKomonsakiShohizeiTodokeInfoDac
        ' The notification table is loaded in full here. Rows without a name or a submission date
        ' stay in the dataset but are dropped by the filtered Select on the next statement.
        Dim shohizeiTodokesyoDs As CmmKomonsakiShohizeiTodokeInfoData = shohizeiTodokesyoDao.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' Only notifications with a name and a submission date are kept, newest submission
        ' first with Renban breaking ties. MekeShohizeigaku1 prints the first five in this
        ' order.
        Dim shohizeiTodokesyoRows() As CmmKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow = shohizeiTodokesyoDs.M_CmmKomonsakiShohizeiTodokeInfo.Select("TodokedeName <> '' And TeishutsuDate IS NOT NULL", "TeishutsuDate DESC, Renban ASC")

        ' 顧問先情報
        Dim shohizeiTodokesyoDao_Komon As New CmmKomonsakiInfoDac
        ' The client master is kept in two forms. The whole dataset goes to MekeShohizeigaku2 and
        ' 3, and the row array taken next is what every later step reads. Only element 0 of that
        ' array is ever used, so a second client row would be ignored.
        Dim shohizeiTodokesyoDs_Komon As CmmKomonsakiInfoData = shohizeiTodokesyoDao_Komon.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' Select with no filter returns every row in table order. The Length test on the next
        ' statement is the only guard before index 0 is read throughout the rest of the class.
        Dim komonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = shohizeiTodokesyoDs_Komon.M_CmmKomonsakiInfo.Select()
        ' Later steps parse and copy KazeiKbn from this row, so a missing row or a blank
        ' KazeiKbn ends with the error result.
        If komonsakiInfoRow.Length = 0 OrElse komonsakiInfoRow(0).KazeiKbn.Equals("") Then
            shohizeigakuOutputDs = MakeErrorResultData(shohizeigakuOutputDs)
            Return shohizeigakuOutputDs
        End If

        '基本
        Dim zaiBasicInfoDao As New ZaiBasicInfoDac
        ' The basic-info array may be empty. MekeShohizeigaku1 checks its Length before it reads
        ' the calculation method or uses it as a condition for the deemed-ratio text, so an empty
        ' array only blanks those labels.
        Dim zaiBasicDs As ZaiBasicInfoData = zaiBasicInfoDao.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        Dim zaiBasicInfoRow = zaiBasicDs.M_ZaiBasicInfo.Select

        ' 適格請求書発行事業者情報
        Dim shzInvoiceInfoDao As New CmmKomonsakiInvoiceInfoDac
        ' Invoice rows are used only in MekeShohizeigaku1's registration-date test. That test
        ' decides whether the early-info labels replace the client-master labels for processing
        ' method, calculation method, tax system and allocation method.
        Dim shzInvoiceInfoDs As CmmKomonsakiInvoiceInfoData = shzInvoiceInfoDao.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , userContext.SubSystemVersion)
        Dim shzInvoiceInfoRows() As CmmKomonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfoRow = shzInvoiceInfoDs.M_CmmKomonsakiInvoiceInfo.Select()
        ' 早期対応判定
        Dim shzEarlyDao As New CmmKomonsakiEarlyShohizeiInfoDac
        ' This array may be empty. MekeShohizeigaku1 sets fukugouOutputKbn only when it holds a
        ' row, and reads index 0 only on that flag's path.
        Dim shzEarlyDs As CmmKomonsakiEarlyShohizeiInfoData = shzEarlyDao.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , userContext.SubSystemVersion)
        Dim shzEarlyInfoRow() As CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow = shzEarlyDs.M_CmmKomonsakiEarlyShohizeiInfo.Select

        ' A single converter instance turns the period bounds into era, year, month and day parts.
        ' All three builders print these parts unchanged.
        Dim jpnDateUtil As New DateUtil

        ' 税率情報の取得
        Dim daoZeiritsu As New ZaiZeiritsuDac
        ' The rate table is loaded once. Each branch below then filters it to the rows whose
        ' applicable window contains the period end.
        Dim ShohizeiTekiyoKikanKazeiZeiritsuData As ZaiZeiritsuData = daoZeiritsu.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        ' Each branch of the form check below assigns all three of these variables. The builder
        ' calls after the check therefore always see values that come from one consistent source.
        Dim resultFromDateJpn As JapaneseEra
        Dim resultToDateJpn As JapaneseEra
        Dim zeiritsuKbnRows() As ZaiZeiritsuData.M_ZaiZeiritsuRow

        '申告書様式
        If shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Kojin OrElse _
           shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Hojin Then
            '帳票出力期間で抽出されたデータの期間を取得する
            Dim fromTsukisuData() As CZaiTsukisuData.C_ZaiTsukisuRow = CType(records.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = {1} AND YukoKbn = True", tsukisuFrom, ToukiKiKbn)), CZaiTsukisuData.C_ZaiTsukisuRow())
            Dim toTsukisuData() As CZaiTsukisuData.C_ZaiTsukisuRow = CType(records.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = {1} AND YukoKbn = True", tsukisuTo, ToukiKiKbn)), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' A month that is missing from the current period or not marked YukoKbn ends with
            ' the error result.
            If fromTsukisuData.Length = 0 OrElse toTsukisuData.Length = 0 Then
                shohizeigakuOutputDs = MakeErrorResultData(shohizeigakuOutputDs)
                Return shohizeigakuOutputDs
            End If

            ' These are the rate rows whose applicable window contains the period end,
            ' compared as yyyy/MM/dd text, with ZeiritsuKbn '0' excluded. They drive every
            ' per-rate loop in MekeShohizeigaku1.
            zeiritsuKbnRows = CType(ShohizeiTekiyoKikanKazeiZeiritsuData.M_ZaiZeiritsu.Select(String.Format("ZeiritsuKbn<>'0' AND ZeiritsuTekiyoKikanFrom <= '{0}' AND '{0}' <= ZeiritsuTekiyoKikanTo ", toTsukisuData(0).KikanTo.ToString("yyyy/MM/dd"))), ZaiZeiritsuData.M_ZaiZeiritsuRow())
            ' The printed period runs from the first day of the tsukisuFrom row to the last day of
            ' the tsukisuTo row. The same end date also chose the rate rows above.
            resultFromDateJpn = jpnDateUtil.ToJapaneseEra(fromTsukisuData(0).KikanFrom)
            resultToDateJpn = jpnDateUtil.ToJapaneseEra(toTsukisuData(0).KikanTo)
        Else
            ' Non-split forms take the period from the first row of the stored general return. The
            ' month arguments play no part in the dates or in the rate selection on this branch.
            Dim baseInfoRow As DataRow = Nothing
            If HasRecordCheck(shShohizeiCalcInfoDs.ShzVR051ShinkokushoIppanDs) Then
                baseInfoRow = shShohizeiCalcInfoDs.ShzVR051ShinkokushoIppanDs.Tables(0).Rows(0)
            Else
                ' Without a general-return row there are no period bounds for a non-split form, so
                ' the method ends with the error result here.
                shohizeigakuOutputDs = MakeErrorResultData(shohizeigakuOutputDs)
                Return shohizeigakuOutputDs
            End If
            ' This is the same window filter as the split path, keyed on ToKazeiKikan of the
            ' general-return row.
            zeiritsuKbnRows = CType(ShohizeiTekiyoKikanKazeiZeiritsuData.M_ZaiZeiritsu.Select(String.Format("ZeiritsuKbn<>'0' AND ZeiritsuTekiyoKikanFrom <= '{0}' AND '{0}' <= ZeiritsuTekiyoKikanTo ", baseInfoRow.Item("ToKazeiKikan"))), ZaiZeiritsuData.M_ZaiZeiritsuRow())
            ' CDate converts the stored period bounds to dates before they are split into era
            ' parts. The stored end date was already used as text in the rate filter above.
            resultFromDateJpn = jpnDateUtil.ToJapaneseEra(CDate(baseInfoRow.Item("FromKazeiKikan")))
            resultToDateJpn = jpnDateUtil.ToJapaneseEra(CDate(baseInfoRow.Item("ToKazeiKikan")))
        End If

        ' Both form codes are fixed at "3" on every path that reaches this point. YoshiKbn is also
        ' passed on to MekeShohizeigaku1.
        shohizeigakuOutputDs.YoshiKbn = "3"
        shohizeigakuOutputDs.YoshiKbn2 = "3"
        ' KazeiKbn is copied as the client master's text. MekeShohizeigaku1, 2 and 3 each convert
        ' it with NInt for their own row.
        shohizeigakuOutputDs.KazeiKbn = komonsakiInfoRow(0).KazeiKbn
        ' A fresh dataset receives the filtered copies, so MekeShohizeigaku1 can set a RowFilter
        ' on its view without touching the caller's table.
        Dim outputTotalShohizeiDenpyoKekkaInfoDs As New CZaiTotalShohizeiDenpyoKekkaInfoData
        ' Only rows with a ZeiritsuKbn other than "0" are copied, so MekeShohizeigaku1 never
        ' sees class "0" totals. The caller's dataset is left as it was.
        For outputDsCount = 0 To totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Count - 1
            If totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo(outputDsCount).ZeiritsuKbn.Equals("0") = False Then
                Dim newRowTmp As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
                newRowTmp = outputTotalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.NewC_ZaiTotalShohizeiDenpyoKekkaInfoRow
                ' ItemArray copies the values position by position into the new row. Both datasets
                ' are the same typed class, so the columns line up one for one.
                newRowTmp.ItemArray = totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo(outputDsCount).ItemArray
                outputTotalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.AddC_ZaiTotalShohizeiDenpyoKekkaInfoRow(newRowTmp)
            End If
        Next
        Dim niwaritokureiOutputKbn As Boolean = False
        ' AndAlso keeps split forms from reading ShzBaseDs, so the two-tenths flag can only be
        ' set for non-split forms. When set, it suppresses both business-category schedules
        ' and relabels the main return.
        If shohizeiShinkokushoYosikiKbn <> ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Kojin AndAlso _
           shohizeiShinkokushoYosikiKbn <> ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Hojin AndAlso _
           HasRecordCheck(shShohizeiCalcInfoDs.ShzBaseDs) AndAlso _
            NullReplace.NBool(shShohizeiCalcInfoDs.ShzBaseDs.Tables(0).Rows(0).Item("NiwaritokureiKbn")) Then
            niwaritokureiOutputKbn = True
        End If

        ' 99.消費税及び地方消費税の確定申告書一般用・2割特例
        shohizeigakuOutputDs.ShZeigakuOutput1After201910Ds = MekeShohizeigaku1(resultFromDateJpn, resultToDateJpn, _
                                                                               outputTotalShohizeiDenpyoKekkaInfoDs, _
                                                                               shShohizeiCalcInfoDs, _
                                                                               toukiShohizeigakuRow, zenkiShohizeigakuRow, _
                                                                               zenzenkiShohizeigakuRow, zaiBasicInfoRow, _
                                                                               komonsakiInfoRow, tsukisuFrom, _
                                                                               tsukisuTo, _
                                                                               shohizeiTodokesyoRows, _
                                                                               zeiritsuKbnRows, _
                                                                               shohizeigakuOutputDs.YoshiKbn, shohizeiShinkokushoYosikiKbn, _
                                                                               shohizeigakuOutputDs.isReiwa2NenNewTaxOnly, shzInvoiceInfoRows, shzEarlyInfoRow, niwaritokureiOutputKbn)

        ' 64.消費税及び地方消費税の確定申告書（次葉）（1\Zaituekikanten26-1\資料\対応関連資料\17消費税\jitsurei2.pdf）
        shohizeigakuOutputDs.ShZeigakuOutput2After201910Ds = MekeShohizeigaku2(resultFromDateJpn, resultToDateJpn, komonsakiInfoRow,
                                                                         jigyoBunruiCalcKekkaInfo2Ds, shohizeiTodokesyoDs_Komon, niwaritokureiOutputKbn)

        ' 74.地方消費税の明細
        shohizeigakuOutputDs.ShZeigakuOutput3After201910Ds = MekeShohizeigaku3(resultFromDateJpn, resultToDateJpn, komonsakiInfoRow, jigyoBunruiCalcKekkaInfo2Ds, shohizeiTodokesyoDs_Komon, niwaritokureiOutputKbn)

        ' MekeShohizeigaku1 always adds exactly one row, so on this path the flag ends up
        ' True.
        If shohizeigakuOutputDs.ShZeigakuOutput1After201910Ds.Tables(0).Rows.Count > 0 Then
            shohizeigakuOutputDs.OutputDataFlg = True
        Else
            shohizeigakuOutputDs.OutputDataFlg = False
        End If

        Return shohizeigakuOutputDs
    End Function

    ''' <summary>
    ''' Builds the one row of the main return. It takes actual figures from the stored return
    ''' and schedules and from the tax totals, forecast and prior figures from the period rows,
    ''' and labels from client, early-info and basic settings. It always adds exactly one row.
    ''' </summary>
    Private Function MekeShohizeigaku1(ByVal fromTsukisuJpnEraFr As JapaneseEra, ByVal toTsukisuJpnEraFr As JapaneseEra, _
                                       ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                       ByVal shShohizeiCalcInfoDs As ZaiShShohizeiCalcInfoData, _
                                       ByVal tokiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow, _
                                       ByVal zenkiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow, _
                                       ByVal zenzenkiShohizeigakuRow() As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow, _
                                       ByVal basicInfoRow() As ZaiBasicInfoData.M_ZaiBasicInfoRow, _
                                       ByVal komonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                       ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, _
                                       ByVal komonsakiShohizeiTodokeInfoRow() As CmmKomonsakiShohizeiTodokeInfoData.M_CmmKomonsakiShohizeiTodokeInfoRow, _
                                       ByVal ZeiritsuKbnData() As ZaiZeiritsuData.M_ZaiZeiritsuRow, _
                                       ByVal yoshiKbn As String, _
                                       ByVal shohizeiShinkokushoYosikiKbn As Jalnorex.Ixvorio.Zai.Sh.Data.ZaiShConst.ShinkokushoYoshikiKbn, _
                                       ByRef isReiwa2NenNewTaxOnly As Boolean, _
                                       ByVal komonsakiInvoiceInfoRow() As CmmKomonsakiInvoiceInfoData.M_CmmKomonsakiInvoiceInfoRow, _
                                       ByVal komonsakiEarlyShohizeiInfoRow() As CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow, _
                                       ByVal niwaritokureiOutputKbn As Boolean) _
                                       As CZaiShZeigakuOutput1After201910Data
        ' 印字行のDSを生成
        Dim shohizeigakuOutput As New CZaiShZeigakuOutput1After201910Data
        ' The row is created detached from its table and is added only at the very end. Every
        ' value write and Set…Null call below therefore works on a row that is not yet in the
        ' table.
        Dim row As CZaiShZeigakuOutput1After201910Data.C_ZaiShZeigakuOutput1After201910Row = shohizeigakuOutput.C_ZaiShZeigakuOutput1After201910.NewC_ZaiShZeigakuOutput1After201910Row

        '0件・０％対応
        If tsukisuFrom = 13 Then
            ' Month 13 is folded into month 12 for both bounds. Example: tsukisuFrom 13 and
            ' tsukisuTo 13 both become 12, and any other value passes through unchanged.
            tsukisuFrom = 12
        End If
        If tsukisuTo = 13 Then
            tsukisuTo = 12
        End If

        ' This list receives each distinct ZeiritsuKbn that has at least one row passing the first
        ' view filter below.
        Dim zeiritsuKbnList As New List(Of String)

        'サブシステム20191001修正
        With totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.DefaultView
            ' The filter drops the listed KazeiKbn codes and any row whose six amounts are all
            ' zero. Setting RowFilter changes what the table's DefaultView shows until the filter
            ' is replaced.
            .RowFilter = "KazeiKbn not in (0,30,31,32,33,34,35,36,72,80,81,82) and not (ZeikomiKingaku=0 and ZeinukiKingaku=0 and ZeigakuKingaku=0 and FurikaegozeinukiKingaku=0 and FurikaeshohizeiKingaku=0 and SonotaKingakku=0)"
            'zeiritsuKbnList
            For Each rowtemp As DataRow In .ToTable("ZeiritsuKbn", True, "ZeiritsuKbn").Rows
                ' ToTable with distinct True over the single ZeiritsuKbn column yields one row per
                ' value. Example: three matching rows with class '3' add '3' to the list only
                ' once.
                zeiritsuKbnList.Add(NullReplace.NStr(rowtemp.Item("ZeiritsuKbn")))
            Next
            'zeiritsuB
            Dim zeiritsuB As New List(Of String)
            ' The second filter keeps only the listed KazeiKbn codes and uses the same all-zero
            ' exclusion. It is the same code list that the new-tax-only test further down applies
            ' to simplified clients.
            .RowFilter = "KazeiKbn in(10,11,12,13,14,15,16,20,21,22,23,24,25,26,37,70) and not (ZeikomiKingaku=0 and ZeinukiKingaku=0 and ZeigakuKingaku=0 and FurikaegozeinukiKingaku=0 and FurikaeshohizeiKingaku=0 and SonotaKingakku=0)"
            For Each rowtemp As DataRow In .ToTable("ZeiritsuKbn", True, "ZeiritsuKbn").Rows
                zeiritsuB.Add(NullReplace.NStr(rowtemp.Item("ZeiritsuKbn")))
            Next
            .Dispose()
        End With

        ' 明細テーブル印字開始準備
        Dim Shohizei10perFuhyo21Row As DataSet = Nothing          '附表2-1
        Dim Shohizei10perFuhyo22Ds As DataSet = Nothing           '附表2-2
        Dim Shohizei10perFuhyo11Row As DataTable = Nothing        '附表1-1
        Dim Shohizei10perFuhyo41Row As DataTable = Nothing        '附表4-1
        Dim ShohizeiShinkokushoIppanTable As DataTable = Nothing  '申告書（一般用）
        Dim ShohizeiShinkokushoKaniTable As DataTable = Nothing      '申告書（簡易課税用）
        Dim shzBaseRow As DataTable = Nothing

        ' Each flag records whether its source has a first row. Every Rows(0) read below is
        ' guarded by its flag.
        Dim isShzIppanRowExists As Boolean = False
        Dim isShz10perFuhyo11 As Boolean = False
        Dim isShz10perFuhyo21 As Boolean = False
        Dim isShz10perFuhyo22 As Boolean = False
        Dim isShz10perFuhyo41 As Boolean = False
        Dim isShzKaniRowExists As Boolean = False
        Dim isShzBaseRowExists As Boolean = False

        ' Split forms read the Shz10Per sets, others the ShzVR051 sets. Schedules 1-1 and 4-1
        ' come from Shz10Per on both paths. Schedule 2-2 and ShzBase are loaded only on the
        ' non-split path, so isShz10perFuhyo22 stays False on split forms.
        If shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Kojin OrElse _
            shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Hojin Then

            ' HasRecordCheck examines only table 0. A dataset whose rows sit in a later table
            ' therefore counts as empty, and its flag stays False.
            isShzIppanRowExists = HasRecordCheck(shShohizeiCalcInfoDs.Shz10PerShinkokushoIppanDs)
            If isShzIppanRowExists = True Then
                ShohizeiShinkokushoIppanTable = shShohizeiCalcInfoDs.Shz10PerShinkokushoIppanDs.Tables(0)
            End If
            isShzKaniRowExists = HasRecordCheck(shShohizeiCalcInfoDs.Shz10PerShinkokushoKaniDs)
            If isShzKaniRowExists = True Then
                ShohizeiShinkokushoKaniTable = shShohizeiCalcInfoDs.Shz10PerShinkokushoKaniDs.Tables(0)
            End If
            isShz10perFuhyo11 = HasRecordCheck(shShohizeiCalcInfoDs.Shz10PerFuhyo11Ds)
            If isShz10perFuhyo11 = True Then
                Shohizei10perFuhyo11Row = shShohizeiCalcInfoDs.Shz10PerFuhyo11Ds.Tables(0)
            End If
            isShz10perFuhyo21 = HasRecordCheck(shShohizeiCalcInfoDs.Shz10PerFuhyo21Ds)
            If isShz10perFuhyo21 = True Then
                Shohizei10perFuhyo21Row = shShohizeiCalcInfoDs.Shz10PerFuhyo21Ds
            End If
            isShz10perFuhyo41 = HasRecordCheck(shShohizeiCalcInfoDs.Shz10PerFuhyo41Ds)
            If isShz10perFuhyo41 = True Then
                Shohizei10perFuhyo41Row = shShohizeiCalcInfoDs.Shz10PerFuhyo41Ds.Tables(0)
            End If

        Else

            ' On the non-split path the general return, the simplified return and schedule 2-1
            ' come from the ShzVR051 sets, while schedules 1-1 and 4-1 still come from Shz10Per.
            isShzIppanRowExists = HasRecordCheck(shShohizeiCalcInfoDs.ShzVR051ShinkokushoIppanDs)
            If isShzIppanRowExists = True Then
                ShohizeiShinkokushoIppanTable = shShohizeiCalcInfoDs.ShzVR051ShinkokushoIppanDs.Tables(0)
            End If

            isShzKaniRowExists = HasRecordCheck(shShohizeiCalcInfoDs.ShzVR051ShinkokushoKaniDs)
            If isShzKaniRowExists = True Then
                ShohizeiShinkokushoKaniTable = shShohizeiCalcInfoDs.ShzVR051ShinkokushoKaniDs.Tables(0)
            End If

            isShz10perFuhyo11 = HasRecordCheck(shShohizeiCalcInfoDs.Shz10PerFuhyo11Ds)
            If isShz10perFuhyo11 = True Then
                Shohizei10perFuhyo11Row = shShohizeiCalcInfoDs.Shz10PerFuhyo11Ds.Tables(0)
            End If

            isShz10perFuhyo21 = HasRecordCheck(shShohizeiCalcInfoDs.ShzVR051Fuhyo21Ds)
            If isShz10perFuhyo21 = True Then
                Shohizei10perFuhyo21Row = shShohizeiCalcInfoDs.ShzVR051Fuhyo21Ds
            End If

            ' This is the only place schedule 2-2 is loaded. That matches CreateReportData, which
            ' sets the two-tenths flag only for non-split forms, so the two-tenths sum for line ⑱
            ' has its source only where it can apply.
            isShz10perFuhyo22 = HasRecordCheck(shShohizeiCalcInfoDs.ShzVR051Fuhyo22Ds)
            If isShz10perFuhyo22 = True Then
                Shohizei10perFuhyo22Ds = shShohizeiCalcInfoDs.ShzVR051Fuhyo22Ds
            End If

            isShz10perFuhyo41 = HasRecordCheck(shShohizeiCalcInfoDs.Shz10PerFuhyo41Ds)
            If isShz10perFuhyo41 = True Then
                Shohizei10perFuhyo41Row = shShohizeiCalcInfoDs.Shz10PerFuhyo41Ds.Tables(0)
            End If

            isShzBaseRowExists = HasRecordCheck(shShohizeiCalcInfoDs.ShzBaseDs)
            If isShzBaseRowExists = True Then
                shzBaseRow = shShohizeiCalcInfoDs.ShzBaseDs.Tables(0)
            End If

        End If

        ' 課税区分
        row.KazeiKbn = NullReplace.NInt(komonsakiInfoRow(0).KazeiKbn)

        '課税区分名１
        If niwaritokureiOutputKbn Then
            ' The two-tenths label takes priority over the simplified label. Line ⑱ and the
            ' taxable-sales ratio below test this label text rather than the flag, so changing the
            ' text here would change which rule those lines follow.
            row.KazeiKbnName = "【2 割 特 例】"
        ElseIf row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            row.KazeiKbnName = "【簡易課税用】"
        Else
            row.KazeiKbnName = "【一　般　用】"
        End If

        '課税期間　使用する課税期間の初日
        row.FromKazeiKikanEra = fromTsukisuJpnEraFr.Era
        ' The period parts are copied as the converter returned them. The same eight assignments
        ' appear in MekeShohizeigaku2 and 3, so all three forms print the same period.
        row.FromKazeiKikanYY = fromTsukisuJpnEraFr.Year
        row.FromKazeiKikanMM = fromTsukisuJpnEraFr.Month
        row.FromKazeiKikanDD = fromTsukisuJpnEraFr.Day
        '課税期間　使用する課税期間の末日
        row.ToKazeiKikanEra = toTsukisuJpnEraFr.Era
        row.ToKazeiKikanYY = toTsukisuJpnEraFr.Year
        row.ToKazeiKikanMM = toTsukisuJpnEraFr.Month
        row.ToKazeiKikanDD = toTsukisuJpnEraFr.Day

        ' 実績
        ' 課税標準額　①
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then '簡易課税用
            ' A simplified client with no simplified-return row gets a blank line, even when a
            ' general-return row exists.
            If isShzKaniRowExists = True Then
                row.Jisseki1 = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku1"))
            Else
                row.SetJisseki1Null()
            End If
        ElseIf isShzIppanRowExists = True Then
            ' Every KazeiKbn other than the simplified code, including 0 and 2, reads column 1 of
            ' the general-return table.
            row.Jisseki1 = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku1"))
        Else
            row.SetJisseki1Null()
        End If

        ' 消費税額　②
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then '簡易課税用
            If isShzKaniRowExists = True Then
                row.Jisseki2 = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku2"))
            Else
                row.SetJisseki2Null()
            End If
        ElseIf isShzIppanRowExists = True Then
            row.Jisseki2 = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku2"))
        Else
            row.SetJisseki2Null()
        End If

        ' 課税売上額　⑱
        If row.KazeiKbnName = "【2 割 特 例】" Then
            If isShz10perFuhyo21 AndAlso isShz10perFuhyo22 Then
                ' Under the two-tenths rule, line ⑱ adds schedule 2-2 columns 1A, 1B and 1C to
                ' schedule 2-1 columns 1D and 1E. Both schedules must exist, or the line is blank.
                ' Example: 100, 200, 0, 300 and 400 give 1,000.
                row.Jisseki18 = NullReplace.NDec(Shohizei10perFuhyo22Ds.Tables(0).Rows(0)("Fhyo2_2Kingaku1A")) + _
                                NullReplace.NDec(Shohizei10perFuhyo22Ds.Tables(0).Rows(0)("Fhyo2_2Kingaku1B")) + _
                                NullReplace.NDec(Shohizei10perFuhyo22Ds.Tables(0).Rows(0)("Fhyo2_2Kingaku1C")) + _
                                NullReplace.NDec(Shohizei10perFuhyo21Row.Tables(0).Rows(0)("Fhyo2_1Kingaku1D")) + _
                                NullReplace.NDec(Shohizei10perFuhyo21Row.Tables(0).Rows(0)("Fhyo2_1Kingaku1E"))
            Else
                row.SetJisseki18Null()
            End If
        ElseIf isShz10perFuhyo21 = True Then
            ' Outside the two-tenths rule, line ⑱ is the single total column 1F of schedule 2-1.
            row.Jisseki18 = NullReplace.NDec(Shohizei10perFuhyo21Row.Tables(0).Rows(0)("Fhyo2_1Kingaku1F"))
        Else
            row.SetJisseki18Null()
        End If

        ' 免税売上額等　⑲
        If isShz10perFuhyo21 = True Then
            ' Line ⑲ adds columns 2F and 3F of schedule 2-1, whatever the form. Example: 2F = 300
            ' and 3F = 50 give 350.
            row.Jisseki19 = NullReplace.NDec(Shohizei10perFuhyo21Row.Tables(0).Rows(0)("Fhyo2_1Kingaku2F")) + NullReplace.NDec(Shohizei10perFuhyo21Row.Tables(0).Rows(0)("Fhyo2_1Kingaku3F"))
        Else
            row.SetJisseki19Null()
        End If

        ' 非課税売上額　⑳
        If isShz10perFuhyo21 = True Then
            row.Jisseki20 = NullReplace.NDec(Shohizei10perFuhyo21Row.Tables(0).Rows(0)("Fhyo2_1Kingaku6F"))
        Else
            row.SetJisseki20Null()
        End If

        ' 課税売上割合
        If row.KazeiKbnName = "【2 割 特 例】" Then
            If row.Jisseki18 + row.Jisseki19 <= 0 Then
                ' The zero case is tested first. A period with no taxable or export sales
                ' therefore shows 0 even when it has non-taxable sales.
                row.Jisseki21 = 0
            ElseIf row.Jisseki18 + row.Jisseki19 + row.Jisseki20 <= 0 Then
                ' This branch is reached only when ⑱ plus ⑲ is positive but adding ⑳ brings the
                ' total to zero or below, which requires a negative ⑳.
                row.Jisseki21 = 100
            Else
                ' The ratio is kept to two places after rounding down. Example: ⑱ 900, ⑲ 50 and ⑳
                ' 50 give 950 / 1,000 × 100 = 95.00, and 2 / 3 × 100 gives 66.66.
                row.Jisseki21 = Math.RoundDown((row.Jisseki18 + row.Jisseki19) / (row.Jisseki18 + row.Jisseki19 + row.Jisseki20) * 100, 2)
                If 100 < row.Jisseki21 Then
                    ' The cap matters when a negative ⑳ makes the ratio exceed 100. Example: ⑱
                    ' plus ⑲ = 100 with ⑳ = -10 gives 111.11, which is capped at 100.
                    row.Jisseki21 = 100
                End If
            End If
        ElseIf isShz10perFuhyo21 = True Then
            ' Outside the two-tenths rule, the ratio is the value stored on schedule 2-1, not one
            ' recomputed from ⑱ to ⑳.
            row.Jisseki21 = NullReplace.NDec(Shohizei10perFuhyo21Row.Tables(0).Rows(0)("KazeiUriageRate"))
        Else
            row.SetJisseki21Null()
        End If

        '課税標準額に対する消費税額
        row.Jisseki3 = 0
        '控除税額小計 (③+④)
        row.Jisseki4 = 0
        '売上対価の返還等による消費税額の控除額
        row.Jisseki5 = 0
        '差引税額 (②－⑤)
        row.Jisseki7 = 0
        '中間納付還付等税額
        row.Jisseki8 = Decimal.Zero
        '中間納付譲渡割額
        row.Jisseki10 = Decimal.Zero
        '修正申告原付譲渡割額
        row.Jisseki11 = Decimal.Zero

        ' The loop visits only the rate rows that CreateReportData chose for the period end, so
        ' rate class '0' never appears. Jisseki3, 4 and 5 each add up their per-class results, and
        ' classes other than 1 to 5 add nothing to them.
        For Each dr As ZaiZeiritsuData.M_ZaiZeiritsuRow In ZeiritsuKbnData
            '課税標準額に対する消費税額(3)
            If "1".Equals(dr.ZeiritsuKbn) OrElse "2".Equals(dr.ZeiritsuKbn) Then
                ' For classes 1 and 2, the amount is category 40 minus 41 plus 74, where each term
                ' is the sum of inclusive, exclusive and tax amounts. Example: 40 = 1,000, 41 =
                ' 100 and 74 = 50 add 950.
                row.Jisseki3 = row.Jisseki3 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 40, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 41, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 74, totalShohizeiDenpyoKekkaInfoDs)
            ElseIf "4".Equals(dr.ZeiritsuKbn) Then
                ' Class 4 also adds category 45. That term comes from GetShohizeiByKazeiKbn as an
                ' ex-tax base at this row's Zeiritsu, not as a raw total.
                row.Jisseki3 = row.Jisseki3 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 40, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 41, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetShohizeiByKazeiKbn(dr.ZeiritsuKbn, dr.Zeiritsu, 45, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 74, totalShohizeiDenpyoKekkaInfoDs)
            ElseIf "3".Equals(dr.ZeiritsuKbn) OrElse "5".Equals(dr.ZeiritsuKbn) Then
                ' Classes 3 and 5 add category 44 as a raw total and category 45 as an ex-tax
                ' base, on top of the 40, 41 and 74 terms shared with the other classes.
                row.Jisseki3 = row.Jisseki3 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 40, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 41, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 44, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetShohizeiByKazeiKbn(dr.ZeiritsuKbn, dr.Zeiritsu, 45, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 74, totalShohizeiDenpyoKekkaInfoDs)
            End If

            '控除税額小計(4)
            If "1".Equals(dr.ZeiritsuKbn) OrElse "2".Equals(dr.ZeiritsuKbn) Then
                ' Jisseki4 repeats the same pattern with categories 50, 51 and 75, and with 54 and
                ' 55 in the roles that 44 and 45 play for Jisseki3.
                row.Jisseki4 = row.Jisseki4 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 50, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 51, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 75, totalShohizeiDenpyoKekkaInfoDs)
            ElseIf "4".Equals(dr.ZeiritsuKbn) Then
                row.Jisseki4 = row.Jisseki4 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 50, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 51, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetShohizeiByKazeiKbn(dr.ZeiritsuKbn, dr.Zeiritsu, 55, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 75, totalShohizeiDenpyoKekkaInfoDs)
            ElseIf "3".Equals(dr.ZeiritsuKbn) OrElse "5".Equals(dr.ZeiritsuKbn) Then
                row.Jisseki4 = row.Jisseki4 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 50, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 51, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 54, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetShohizeiByKazeiKbn(dr.ZeiritsuKbn, dr.Zeiritsu, 55, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 75, totalShohizeiDenpyoKekkaInfoDs)
            End If

            '売上対価の返還等による消費税額の控除額(5)
            If "1".Equals(dr.ZeiritsuKbn) OrElse "2".Equals(dr.ZeiritsuKbn) Then
                ' Jisseki5 repeats it again with categories 60, 61 and 76, and with 64 and 65 as
                ' the extra terms for classes 3, 4 and 5.
                row.Jisseki5 = row.Jisseki5 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 60, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 61, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 76, totalShohizeiDenpyoKekkaInfoDs)

            ElseIf "4".Equals(dr.ZeiritsuKbn) Then
                row.Jisseki5 = row.Jisseki5 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 60, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 61, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetShohizeiByKazeiKbn(dr.ZeiritsuKbn, dr.Zeiritsu, 65, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 76, totalShohizeiDenpyoKekkaInfoDs)
            ElseIf "3".Equals(dr.ZeiritsuKbn) OrElse "5".Equals(dr.ZeiritsuKbn) Then
                row.Jisseki5 = row.Jisseki5 + GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 60, totalShohizeiDenpyoKekkaInfoDs) - _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 61, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 64, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetShohizeiByKazeiKbn(dr.ZeiritsuKbn, dr.Zeiritsu, 65, totalShohizeiDenpyoKekkaInfoDs) + _
                                    GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 76, totalShohizeiDenpyoKekkaInfoDs)
            End If

            Dim tmpKekkaTotal1 As Decimal
            ' Categories 20 to 26 are summed into Jisseki7 for every rate row, whatever its class.
            ' This differs from Jisseki3 to 5, which skip classes outside 1 to 5.
            tmpKekkaTotal1 = GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 20, totalShohizeiDenpyoKekkaInfoDs) + _
                                GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 21, totalShohizeiDenpyoKekkaInfoDs) + _
                                GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 22, totalShohizeiDenpyoKekkaInfoDs) + _
                                GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 23, totalShohizeiDenpyoKekkaInfoDs) + _
                                GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 24, totalShohizeiDenpyoKekkaInfoDs) + _
                                GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 25, totalShohizeiDenpyoKekkaInfoDs) + _
                                GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 26, totalShohizeiDenpyoKekkaInfoDs)
            row.Jisseki7 += tmpKekkaTotal1

            Dim tmpKekkaTotal5 As Decimal
            ' Category 70 accumulates into Jisseki8 for every rate row in the same way.
            tmpKekkaTotal5 = GetTotalShohizeiByKazeiKbn(dr.ZeiritsuKbn, 70, totalShohizeiDenpyoKekkaInfoDs)
            row.Jisseki8 += tmpKekkaTotal5

            ' 課税売上割合が95%未満の場合
            If row.Jisseki21 < 95 Then
                If "3".Equals(dr.ZeiritsuKbn) OrElse "5".Equals(dr.ZeiritsuKbn) Then
                    ' Only classes 3 and 5 take these adjustments: 42 minus 43 into Jisseki3, 52
                    ' minus 53 into Jisseki4, and 62 minus 63 into Jisseki5. Each term reads
                    ' SonotaKingakku, not the three amount columns.
                    row.Jisseki3 = row.Jisseki3 + GetSonotaKingakkuByKazeiKbn(42, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn) - GetSonotaKingakkuByKazeiKbn(43, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn)
                    row.Jisseki4 = row.Jisseki4 + GetSonotaKingakkuByKazeiKbn(52, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn) - GetSonotaKingakkuByKazeiKbn(53, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn)
                    row.Jisseki5 = row.Jisseki5 + GetSonotaKingakkuByKazeiKbn(62, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn) - GetSonotaKingakkuByKazeiKbn(63, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn)

                    ' For non-simplified clients, the subtracted categories 43, 53 and 63 are also
                    ' added to Jisseki7. Example: 43 = 10, 53 = 20 and 63 = 30 add 60 there, while
                    ' Jisseki3 to 5 each lose their share.
                    If row.KazeiKbn <> ZaiShConst.KazeiKbnKaniKazei Then
                        '売上に係わるもの
                        Dim tmpUriage As Decimal = GetSonotaKingakkuByKazeiKbn(43, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn) + _
                                                    GetSonotaKingakkuByKazeiKbn(53, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn) + _
                                                    GetSonotaKingakkuByKazeiKbn(63, totalShohizeiDenpyoKekkaInfoDs, dr.ZeiritsuKbn)
                        row.Jisseki7 += tmpUriage
                    End If
                End If
            End If

        Next

        ' 控除税額小計(6)
        row.Jisseki6 = row.Jisseki3 + row.Jisseki4 + row.Jisseki5

        ' Jisseki9 is column 4 of the return that matches the client's KazeiKbn. A missing table
        ' for that return leaves it blank.
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            If isShzKaniRowExists = True Then
                row.Jisseki9 = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku4"))
            Else
                row.SetJisseki9Null()
            End If
        ElseIf isShzIppanRowExists = True Then
            row.Jisseki9 = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku4"))
        Else
            row.SetJisseki9Null()
        End If

        ' （５）
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            If isShzKaniRowExists = True Then
                row.Jisseki10 = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku5"))
            Else
                row.SetJisseki10Null()
            End If
        ElseIf isShzIppanRowExists = True Then
            row.Jisseki10 = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku5"))
        Else
            row.SetJisseki10Null()
        End If
        ' （６）
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            If isShzKaniRowExists = True Then
                row.Jisseki11 = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku6"))
            Else
                row.SetJisseki11Null()
            End If
        ElseIf isShzIppanRowExists = True Then
            row.Jisseki11 = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku6"))
        Else
            row.SetJisseki11Null()
        End If

        ' （９～１６）
        If isShzIppanRowExists = True Then
            ' Jisseki12 is general-return column 9 minus column 8. Example: 9 = 500 and 8 = 0 give
            ' 500, while 9 = 0 and 8 = 300 give -300.
            row.Jisseki12 = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku9")) - _
                            NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku8"))
        Else
            row.SetJisseki12Null()
        End If
        ' Unlike the lines above, Jisseki13 and 15 follow the simplified table whatever KazeiKbn
        ' is, and Jisseki12 and 14 follow the general table. A client with both tables therefore
        ' fills all four.
        If isShzKaniRowExists = True Then
            row.Jisseki13 = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku9")) - _
                            NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku8"))
        Else
            row.SetJisseki13Null()
        End If
        If isShzIppanRowExists = True Then
            row.Jisseki14 = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku20")) - _
                            NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku19"))
        Else
            row.SetJisseki14Null()
        End If
        If isShzKaniRowExists = True Then
            row.Jisseki15 = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku20")) - _
                            NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku19"))
        Else
            row.SetJisseki15Null()
        End If
        ' Jisseki16 pairs the two general-table lines and Jisseki17 the two simplified-table
        ' lines.
        row.Jisseki16 = row.Jisseki12 + row.Jisseki14
        row.Jisseki17 = row.Jisseki13 + row.Jisseki15

        ' 予測
        If tokiShohizeigakuRow.Length > 0 Then
            ' Forecast columns copy the current-period row, and only columns 6, 16, 17, 19 and 21
            ' are derived. Without a current-period row, every Yosoku column stays unset.
            row.Yosoku1 = tokiShohizeigakuRow(0).KazeiHyojungaku
            row.Yosoku2 = tokiShohizeigakuRow(0).KazeiHyojungakuShohizei
            row.Yosoku3 = tokiShohizeigakuRow(0).KazeiUriageKazeiShiire
            row.Yosoku4 = tokiShohizeigakuRow(0).HikazeiUriageKazeiShiire
            row.Yosoku5 = tokiShohizeigakuRow(0).KazeiHikazeiUriageKazeiShiire
            row.Yosoku6 = row.Yosoku3 + row.Yosoku4 + row.Yosoku5
            row.Yosoku7 = tokiShohizeigakuRow(0).HenkantoTaika
            row.Yosoku8 = tokiShohizeigakuRow(0).KashidaoreSonshitsu
            row.Yosoku9 = tokiShohizeigakuRow(0).KojoTaishoShiireZeigaku
            row.Yosoku10 = tokiShohizeigakuRow(0).HenkantoTaikaZeigaku
            row.Yosoku11 = tokiShohizeigakuRow(0).KashidaoreZeigaku
            row.Yosoku12 = tokiShohizeigakuRow(0).ShohizeiHonsoku
            row.Yosoku13 = tokiShohizeigakuRow(0).ShohizeiKanni
            row.Yosoku14 = tokiShohizeigakuRow(0).ChihoShohizeiHonsoku
            row.Yosoku15 = tokiShohizeigakuRow(0).ChihoShohizeiKanni
            row.Yosoku16 = row.Yosoku12 + row.Yosoku14
            row.Yosoku17 = row.Yosoku13 + row.Yosoku15
            row.Yosoku18 = tokiShohizeigakuRow(0).KazeiUriagedaka
            row.Yosoku19 = tokiShohizeigakuRow(0).YushutuUriagedaka + tokiShohizeigakuRow(0).HiKazeiYushutuUriagedaka
            row.Yosoku20 = tokiShohizeigakuRow(0).HiKazeiUriagedaka

            Dim TmpYosoku20 As Decimal = row.Yosoku18 + row.Yosoku19 + row.Yosoku20

            ' The forecast ratio follows the actual-ratio rules. Example: 18 = 800, 19 = 0 and 20
            ' = 200 give 80.00.
            If row.Yosoku18 + row.Yosoku19 <= 0 Then
                row.Yosoku21 = 0
            ElseIf TmpYosoku20 <= 0 Then
                row.Yosoku21 = 100
            Else
                row.Yosoku21 = Math.RoundDown((row.Yosoku18 + row.Yosoku19) / TmpYosoku20 * 100, 2)
                If 100 < row.Yosoku21 Then
                    row.Yosoku21 = 100
                End If
            End If
        End If

        ' Prior-period columns repeat the forecast derivation on the previous period's row.
        If zenkiShohizeigakuRow.Length <> 0 Then
            row.ZenJisseki1 = zenkiShohizeigakuRow(0).KazeiHyojungaku
            row.ZenJisseki2 = zenkiShohizeigakuRow(0).KazeiHyojungakuShohizei
            row.ZenJisseki3 = zenkiShohizeigakuRow(0).KazeiUriageKazeiShiire
            row.ZenJisseki4 = zenkiShohizeigakuRow(0).HikazeiUriageKazeiShiire
            row.ZenJisseki5 = zenkiShohizeigakuRow(0).KazeiHikazeiUriageKazeiShiire
            row.ZenJisseki6 = row.ZenJisseki3 + row.ZenJisseki4 + row.ZenJisseki5
            row.ZenJisseki7 = zenkiShohizeigakuRow(0).HenkantoTaika
            row.ZenJisseki8 = zenkiShohizeigakuRow(0).KashidaoreSonshitsu
            row.ZenJisseki9 = zenkiShohizeigakuRow(0).KojoTaishoShiireZeigaku
            row.ZenJisseki10 = zenkiShohizeigakuRow(0).HenkantoTaikaZeigaku
            row.ZenJisseki11 = zenkiShohizeigakuRow(0).KashidaoreZeigaku
            row.ZenJisseki12 = zenkiShohizeigakuRow(0).ShohizeiHonsoku
            row.ZenJisseki13 = zenkiShohizeigakuRow(0).ShohizeiKanni
            row.ZenJisseki14 = zenkiShohizeigakuRow(0).ChihoShohizeiHonsoku
            row.ZenJisseki15 = zenkiShohizeigakuRow(0).ChihoShohizeiKanni
            row.ZenJisseki16 = row.ZenJisseki12 + row.ZenJisseki14
            row.ZenJisseki17 = row.ZenJisseki13 + row.ZenJisseki15
            row.ZenJisseki18 = zenkiShohizeigakuRow(0).KazeiUriagedaka
            row.ZenJisseki19 = zenkiShohizeigakuRow(0).YushutuUriagedaka + zenkiShohizeigakuRow(0).HiKazeiYushutuUriagedaka
            row.ZenJisseki20 = zenkiShohizeigakuRow(0).HiKazeiUriagedaka

            Dim TmpZenJisseki20 As Decimal = row.ZenJisseki18 + row.ZenJisseki19 + row.ZenJisseki20
            If row.ZenJisseki18 + row.ZenJisseki19 <= 0 Then
                row.ZenJisseki21 = 0
            ElseIf TmpZenJisseki20 <= 0 Then
                row.ZenJisseki21 = 100
            Else
                row.ZenJisseki21 = Math.RoundDown((row.ZenJisseki18 + row.ZenJisseki19) / TmpZenJisseki20 * 100, 2)
                If 100 < row.ZenJisseki21 Then
                    row.ZenJisseki21 = 100
                End If
            End If
        End If

        ' The period before that uses the same derivation again.
        If zenzenkiShohizeigakuRow.Length <> 0 Then
            row.ZenZenJisseki1 = zenzenkiShohizeigakuRow(0).KazeiHyojungaku
            row.ZenZenJisseki2 = zenzenkiShohizeigakuRow(0).KazeiHyojungakuShohizei
            row.ZenZenJisseki3 = zenzenkiShohizeigakuRow(0).KazeiUriageKazeiShiire
            row.ZenZenJisseki4 = zenzenkiShohizeigakuRow(0).HikazeiUriageKazeiShiire
            row.ZenZenJisseki5 = zenzenkiShohizeigakuRow(0).KazeiHikazeiUriageKazeiShiire
            row.ZenZenJisseki6 = row.ZenZenJisseki3 + row.ZenZenJisseki4 + row.ZenZenJisseki5
            row.ZenZenJisseki7 = zenzenkiShohizeigakuRow(0).HenkantoTaika
            row.ZenZenJisseki8 = zenzenkiShohizeigakuRow(0).KashidaoreSonshitsu
            row.ZenZenJisseki9 = zenzenkiShohizeigakuRow(0).KojoTaishoShiireZeigaku
            row.ZenZenJisseki10 = zenzenkiShohizeigakuRow(0).HenkantoTaikaZeigaku
            row.ZenZenJisseki11 = zenzenkiShohizeigakuRow(0).KashidaoreZeigaku
            row.ZenZenJisseki12 = zenzenkiShohizeigakuRow(0).ShohizeiHonsoku
            row.ZenZenJisseki13 = zenzenkiShohizeigakuRow(0).ShohizeiKanni
            row.ZenZenJisseki14 = zenzenkiShohizeigakuRow(0).ChihoShohizeiHonsoku
            row.ZenZenJisseki15 = zenzenkiShohizeigakuRow(0).ChihoShohizeiKanni
            row.ZenZenJisseki16 = row.ZenZenJisseki12 + row.ZenZenJisseki14
            row.ZenZenJisseki17 = row.ZenZenJisseki13 + row.ZenZenJisseki15
            row.ZenZenJisseki18 = zenzenkiShohizeigakuRow(0).KazeiUriagedaka
            row.ZenZenJisseki19 = zenzenkiShohizeigakuRow(0).YushutuUriagedaka + zenzenkiShohizeigakuRow(0).HiKazeiYushutuUriagedaka
            row.ZenZenJisseki20 = zenzenkiShohizeigakuRow(0).HiKazeiUriagedaka

            Dim TmpZenZenJisseki20 As Decimal = row.ZenZenJisseki18 + row.ZenZenJisseki19 + row.ZenZenJisseki20
            If row.ZenZenJisseki18 + row.ZenZenJisseki19 <= 0 Then
                row.ZenZenJisseki21 = 0
            ElseIf TmpZenZenJisseki20 <= 0 Then
                row.ZenZenJisseki21 = 100
            Else
                row.ZenZenJisseki21 = Math.RoundDown((row.ZenZenJisseki18 + row.ZenZenJisseki19) / TmpZenZenJisseki20 * 100, 2)
                If 100 < row.ZenZenJisseki21 Then
                    row.ZenZenJisseki21 = 100
                End If
            End If
        End If

        '一般・簡易区分
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            ' Simplified clients fill label parts 1 and 3 and clear part 2, while other clients
            ' fill only part 2.
            row.KbnName13 = "貸倒回収に係る"
            row.SetKbnName23Null()
            row.KbnName33 = "消　費　税　額"

        Else
            row.SetKbnName13Null()
            row.KbnName23 = "控除過大調整税額"
            row.SetKbnName33Null()
        End If

        '(1)〜(10)までの主行 サブシステム20191001修正
        For Each jigyoBunruiPostfix As String In {"X", "D", "E", "F"}
            For jigyoKaishuNo As Integer = 1 To 9
                If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
                    If isShz10perFuhyo41 = True Then
                        ' The source column puts the line number before the postfix, while the
                        ' target puts it after. KingakuD3 is read from Fhyo4_1Kingaku3D or
                        ' Fhyo1_1Kingaku3D. A missing source schedule prints the line blank,
                        ' not as zero.
                        row.Item(String.Format("Kingaku{0}{1}", jigyoBunruiPostfix, jigyoKaishuNo)) = NullReplace.NDec(Shohizei10perFuhyo41Row.Rows(0).Item(String.Format("Fhyo4_1Kingaku{1}{0}", jigyoBunruiPostfix, jigyoKaishuNo)))
                    Else
                        row.Item(String.Format("Kingaku{0}{1}", jigyoBunruiPostfix, jigyoKaishuNo)) = DBNull.Value
                    End If
                ElseIf isShz10perFuhyo11 = True Then
                    ' Non-simplified clients read schedule 1-1 with the same reversed naming.
                    ' Example: KingakuE4 comes from Fhyo1_1Kingaku4E.
                    row.Item(String.Format("Kingaku{0}{1}", jigyoBunruiPostfix, jigyoKaishuNo)) = NullReplace.NDec(Shohizei10perFuhyo11Row.Rows(0).Item(String.Format("Fhyo1_1Kingaku{1}{0}", jigyoBunruiPostfix, jigyoKaishuNo)))
                Else
                    row.Item(String.Format("Kingaku{0}{1}", jigyoBunruiPostfix, jigyoKaishuNo)) = DBNull.Value
                End If
                '準主行
                If jigyoKaishuNo = 1 Then
                    Dim kingaku1Value As Object = DBNull.Value
                    Dim kingaku2Value As Object = DBNull.Value
                    If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
                        If isShz10perFuhyo41 = True Then
                            kingaku1Value = NullReplace.NDec(Shohizei10perFuhyo41Row.Rows(0).Item(String.Format("Fhyo4_1Kingaku{1}_1{0}", jigyoBunruiPostfix, jigyoKaishuNo)))
                            row.Item(String.Format("Kingaku{0}{1}_1", jigyoBunruiPostfix, jigyoKaishuNo)) = kingaku1Value
                        End If
                    Else
                        If isShz10perFuhyo11 = True Then
                            kingaku1Value = NullReplace.NDec(Shohizei10perFuhyo11Row.Rows(0).Item(String.Format("Fhyo1_1Kingaku{1}_1{0}", jigyoBunruiPostfix, jigyoKaishuNo)))
                            row.Item(String.Format("Kingaku{0}{1}_1", jigyoBunruiPostfix, jigyoKaishuNo)) = kingaku1Value
                        End If

                        ' 売上用金額を新規作成
                        If jigyoBunruiPostfix <> "D" Then
                            If isShz10perFuhyo11 = True Then
                                kingaku2Value = NullReplace.NDec(Shohizei10perFuhyo11Row.Rows(0).Item(String.Format("Fhyo1_1Kingaku{1}_2{0}", jigyoBunruiPostfix, jigyoKaishuNo)))
                                row.Item(String.Format("Kingaku{0}{1}_2", jigyoBunruiPostfix, jigyoKaishuNo)) = kingaku2Value
                            End If
                        End If

                    End If
                End If
                '準主行
                If jigyoKaishuNo = 5 AndAlso row.KazeiKbn <> ZaiShConst.KazeiKbnKaniKazei Then
                    Dim kingaku1Value As Object = DBNull.Value
                    Dim kingaku2Value As Object = DBNull.Value
                    If isShz10perFuhyo11 = True Then
                        kingaku1Value = NullReplace.NDec(Shohizei10perFuhyo11Row.Rows(0).Item(String.Format("Fhyo1_1Kingaku{1}_1{0}", jigyoBunruiPostfix, jigyoKaishuNo)))
                        row.Item(String.Format("Kingaku{0}{1}_1", jigyoBunruiPostfix, jigyoKaishuNo)) = kingaku1Value
                    End If
                    ' 売上用金額を新規作成
                    If jigyoBunruiPostfix <> "D" Then
                        If isShz10perFuhyo11 = True Then
                            kingaku2Value = NullReplace.NDec(Shohizei10perFuhyo11Row.Rows(0).Item(String.Format("Fhyo1_1Kingaku{1}_2{0}", jigyoBunruiPostfix, jigyoKaishuNo)))
                            row.Item(String.Format("Kingaku{0}{1}_2", jigyoBunruiPostfix, jigyoKaishuNo)) = kingaku2Value
                        End If
                    End If
                End If
            Next jigyoKaishuNo
        Next jigyoBunruiPostfix


        ' The caller passes a property ByRef, and VB copies the final value back after the
        ' call. The flag is therefore reset here on every call before it is recomputed.
        isReiwa2NenNewTaxOnly = False
        If ZaiShConst.ShinkokushoYoshikiKbn.Reiwa2Nen_New_AfterPlan <= shohizeiShinkokushoYosikiKbn Then
            ' The KazeiKbn set depends on the client. Simplified clients use the same "in"
            ' list as the sales filter, and general clients use the "not in" list. Any row in
            ' rate classes 1, 2 or 3 with a nonzero amount keeps the flag False. The <= test
            ' relies on the enum order of ShinkokushoYoshikiKbn.
            If totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn {0} and ZeiritsuKbn in ('1','2','3') and (ZeikomiKingaku<>0 or ZeinukiKingaku<>0 or ZeigakuKingaku<>0)", If(row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei, "in(10,11,12,13,14,15,16,20,21,22,23,24,25,26,37,70)", "not in(0,30,31,32,33,34,35,36,72,80,81,82)"))).Count = 0 Then
                isReiwa2NenNewTaxOnly = True
            End If
        End If
        If isReiwa2NenNewTaxOnly Then
            For kingakuNo As Integer = 8 To 9
                For Each jigyoBunruiPostfix As String In {"X", "D", "E"}
                    row.Item(String.Format("Kingaku{0}{1}", jigyoBunruiPostfix, kingakuNo)) = DBNull.Value
                Next
            Next
            ' Equal values take this branch, so F9 and F10 become 0 and F8 is blanked. Example: F8
            ' = 5,000 and F9 = 1,000 take the other branch, giving F8 = 4,000, F10 = 4,000 and F9
            ' blank, with no rounding.
            If row.KingakuF9 >= row.KingakuF8 Then
                row.KingakuF9 = Math.RoundDown(row.KingakuF9 - row.KingakuF8, -2)
                row.KingakuF10 = row.KingakuF9
                row.SetKingakuF8Null()
            Else
                row.KingakuF8 = row.KingakuF8 - row.KingakuF9
                row.KingakuF10 = row.KingakuF8
                row.SetKingakuF9Null()
            End If
        ElseIf row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            If isShz10perFuhyo41 = True Then
                ' Without the new-tax-only case, F10 is read directly from column 10F: schedule
                ' 4-1 for simplified clients and schedule 1-1 otherwise.
                row.KingakuF10 = NullReplace.NDec(Shohizei10perFuhyo41Row.Rows(0).Item("Fhyo4_1Kingaku10F"))
            Else
                row.SetKingakuF10Null()
            End If
        ElseIf isShz10perFuhyo11 = True Then
            row.KingakuF10 = NullReplace.NDec(Shohizei10perFuhyo11Row.Rows(0).Item("Fhyo1_1Kingaku10F"))
        Else
            row.SetKingakuF10Null()
        End If

        ' fukugouOutputKbn decides which source fills the condition labels below: the early-info
        ' row when True, and the client master and basic info when False.
        Dim fukugouOutputKbn As Boolean = False
        Dim nyuryokuDate As New DateUtil
        'サブシステム20191001修正
        Dim ZaiKikanDt As Date = nyuryokuDate.ToChristianEra(toTsukisuJpnEraFr.EraNumber, toTsukisuJpnEraFr.Year, toTsukisuJpnEraFr.Month, toTsukisuJpnEraFr.Day)
        If komonsakiInvoiceInfoRow.Length <> 0 Then
            If komonsakiInvoiceInfoRow(0).NRegistrationDate IsNot DBNull.Value AndAlso _
               komonsakiInfoRow(0).FromJigyoNendo <= komonsakiInvoiceInfoRow(0).RegistrationDate AndAlso _
                   komonsakiInvoiceInfoRow(0).RegistrationDate <= komonsakiInfoRow(0).ToJigyoNendo Then
                ' The early-info labels are used only when the registration date falls inside
                ' the client's fiscal year, both ends included, and the period ends before
                ' that date. NRegistrationDate is the null check; RegistrationDate supplies
                ' the value compared.
                If ZaiKikanDt < komonsakiInvoiceInfoRow(0).RegistrationDate AndAlso komonsakiEarlyShohizeiInfoRow.Length <> 0 Then
                    fukugouOutputKbn = True
                End If
            End If
        End If
        '附表4　特定収入がある課税事業者
        Dim isBepyou4 As Boolean = False
        '附表4チェック
        If tokiShohizeigakuRow.Length > 0 AndAlso _
           tokiShohizeigakuRow(0).KazeiUriagedaka + tokiShohizeigakuRow(0).YushutuUriagedaka <= 500000000 Then
            If isShz10perFuhyo21 = True Then
                'サブシステム20191001修正
                With Shohizei10perFuhyo21Row.Tables(0).Rows(0)
                    If NullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) <> 0 Then
                        ' This is true at 0.95 inclusive: 4F = 950 and 7F = 1,000 qualify, and
                        ' so do 960 and 1,000. It is reached only when the current period's
                        ' taxable plus export sales are at most 500,000,000 and schedule 2-1
                        ' exists. A zero 7F leaves isBepyou4 False.
                        If Decimal.Divide(NullReplace.NDec(.Item("Fhyo2_1Kingaku4F")), NullReplace.NDec(.Item("Fhyo2_1Kingaku7F"))) >= 0.95 Then
                            isBepyou4 = True
                        End If
                    End If
                End With
            End If
        End If
        '計算区分
        If fukugouOutputKbn = True Then
            ' With fukugouOutputKbn True, the early-info array is read at index 0, so it must
            ' hold a row on this path. Codes other than 0, 1 or 2 leave JokenShori unset.
            If komonsakiEarlyShohizeiInfoRow(0).ShohizeiShoriHoho.Equals("0") Then
                ' The three processing codes map to fixed labels in the same way as in the
                ' client-master branch further down.
                row.JokenShori = "税抜き処理"
            ElseIf komonsakiEarlyShohizeiInfoRow(0).ShohizeiShoriHoho.Equals("1") Then
                row.JokenShori = "税込み処理"
            ElseIf komonsakiEarlyShohizeiInfoRow(0).ShohizeiShoriHoho.Equals("2") Then
                row.JokenShori = "併用処理"
            End If

            ' The calculation-method label follows the early-info code. Codes outside 0 to 3 leave
            ' JokenSanshutsu unset.
            If komonsakiEarlyShohizeiInfoRow(0).ShohizeiCalcMethodKbn.Equals("0") Then
                row.JokenSanshutsu = "（積上計算方式）"
            ElseIf komonsakiEarlyShohizeiInfoRow(0).ShohizeiCalcMethodKbn.Equals("1") Then
                row.JokenSanshutsu = "（売上は積上計算方式、仕入は割戻計算方式）"
            ElseIf komonsakiEarlyShohizeiInfoRow(0).ShohizeiCalcMethodKbn.Equals("2") Then
                row.JokenSanshutsu = "（割戻計算方式）"
            ElseIf komonsakiEarlyShohizeiInfoRow(0).ShohizeiCalcMethodKbn.Equals("3") Then
                row.JokenSanshutsu = "（売上は割戻計算方式、仕入は積上計算方式）"
            End If

            ' 課税制度
            If komonsakiEarlyShohizeiInfoRow(0).KazeiKbn = "1" Then
                row.JokenKazeiKbn = "簡易課税制度選択"
            ElseIf komonsakiEarlyShohizeiInfoRow(0).KazeiKbn = "0" OrElse komonsakiEarlyShohizeiInfoRow(0).KazeiKbn = "2" Then
                row.JokenKazeiKbn = "本則課税制度選択"
            Else
                row.SetJokenKazeiKbnNull()
            End If

            ' Simplified clients show the business name. Clients qualifying for schedule 4
            ' show nothing. Others show the allocation method chosen by ShirekojoAnbunKbn.
            If komonsakiEarlyShohizeiInfoRow(0).KazeiKbn = "1" Then
                row.JokenAnbunKbn1 = GetKomonsakiEarlyShohizeiInfoJigyoName(komonsakiEarlyShohizeiInfoRow(0))
            ElseIf isBepyou4 = True Then
                row.SetJokenAnbunKbn1Null()

            Else
                If komonsakiEarlyShohizeiInfoRow(0).ShirekojoAnbunKbn = False Then
                    row.JokenAnbunKbn1 = "一括比例配分方式を採用"
                Else
                    row.JokenAnbunKbn1 = "個別対応方式を採用"
                End If
            End If
            ' 課税売上割合に準ずる割合の適用の有無
            If NullReplace.NInt(komonsakiEarlyShohizeiInfoRow(0).KazeiKbn) <> 1 AndAlso _
               isBepyou4 = False AndAlso _
               komonsakiEarlyShohizeiInfoRow(0).ShirekojoAnbunKbn = True Then
                ' 割合が入力されている
                If komonsakiEarlyShohizeiInfoRow.Length <> 0 AndAlso komonsakiEarlyShohizeiInfoRow(0).JunzuruWariai <> 0 Then
                    row.JoKenWariai1 = "（課税売上割合に準ずる割合：" & Strings.RSetFormat(komonsakiEarlyShohizeiInfoRow(0).JunzuruWariai, "##0.00", 6) & "％）"
                Else
                    row.SetJoKenWariai1Null()
                End If
                row.ShutsuKbnC = 1
            Else
                row.SetJoKenWariai1Null()
                row.SetShutsuKbnCNull()
            End If

        Else

            '計算区分
            If komonsakiInfoRow(0).ShohizeiShoriHoho.Equals("0") Then
                ' Without early-info labels, the processing label comes from the client master
                ' with the same codes 0, 1 and 2. Other codes leave JokenShori unset.
                row.JokenShori = "税抜き処理"
            ElseIf komonsakiInfoRow(0).ShohizeiShoriHoho.Equals("1") Then
                row.JokenShori = "税込み処理"
            ElseIf komonsakiInfoRow(0).ShohizeiShoriHoho.Equals("2") Then
                row.JokenShori = "併用処理"
            End If
            ' Without a basic-info row, the calculation-method label is blank.
            If basicInfoRow.Length <> 0 Then
                If basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("0") Then
                    row.JokenSanshutsu = "（積上計算方式）"
                ElseIf basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("1") Then
                    row.JokenSanshutsu = "（売上は積上計算方式、仕入は割戻計算方式）"
                ElseIf basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("2") Then
                    row.JokenSanshutsu = "（割戻計算方式）"
                ElseIf basicInfoRow(0).ShohizeiCalcMethodKbn.Equals("3") Then
                    row.JokenSanshutsu = "（売上は割戻計算方式、仕入は積上計算方式）"
                End If
            Else
                row.SetJokenSanshutsuNull()
            End If
            ' 課税制度
            If row.KazeiKbn = 1 Then
                ' This branch tests the row's numeric KazeiKbn, where the early-info branch
                ' compared text codes.
                row.JokenKazeiKbn = "簡易課税制度選択"
            ElseIf row.KazeiKbn = 0 OrElse row.KazeiKbn = 2 Then
                row.JokenKazeiKbn = "本則課税制度選択"
            Else
                row.SetJokenKazeiKbnNull()
            End If

            If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
                ' Simplified clients show the business name from the client master, chosen by
                ' GetKomonsakiInfoJigyoName.
                row.JokenAnbunKbn1 = GetKomonsakiInfoJigyoName(komonsakiInfoRow(0))
            ElseIf isBepyou4 = True Then
                row.SetJokenAnbunKbn1Null()
            ElseIf komonsakiInfoRow(0).ShirekojoAnbunKbn = False Then
                row.JokenAnbunKbn1 = "一括比例配分方式を採用"
            Else
                row.JokenAnbunKbn1 = "個別対応方式を採用"
            End If
            ' 課税売上割合に準ずる割合の適用の有無
            If row.KazeiKbn <> ZaiShConst.KazeiKbnKaniKazei AndAlso _
               isBepyou4 = False AndAlso _
               komonsakiInfoRow(0).ShirekojoAnbunKbn = True Then

                ' 基本にデータがある
                If basicInfoRow.Length <> 0 AndAlso komonsakiInfoRow(0).JunzuruWariai <> 0 Then
                    row.JoKenWariai1 = "（課税売上割合に準ずる割合：" & Strings.RSetFormat(komonsakiInfoRow(0).JunzuruWariai, "##0.00", 6) & "％）"
                Else
                    row.SetJoKenWariai1Null()
                End If
                row.ShutsuKbnC = 1
            Else
                row.SetJoKenWariai1Null()
                row.SetShutsuKbnCNull()
            End If
        End If
        'サブシステム20191001修正
        ' 課税仕入れに係る消費税額
        If row.ShutsuKbnC = 1 Then
            ' Fhyo41Uriage scales a schedule 2-1 amount by 4F over 7F and rounds it down to whole
            ' units, using column 15F on split forms and 17F otherwise. Example: 17F = 10,000, 4F
            ' = 950 and 7F = 1,000 give 9,500. A zero 7F leaves it at 0.
            Dim Fhyo41Uriage As Decimal = 0
            If isShz10perFuhyo21 Then
                With Shohizei10perFuhyo21Row.Tables(0).Rows(0)
                    If shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Kojin OrElse _
                       shohizeiShinkokushoYosikiKbn = ZaiShConst.ShinkokushoYoshikiKbn.Bunkatsu_Hojin Then
                        If NullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) <> 0 Then
                            Fhyo41Uriage = Math.RoundDown(NullReplace.NDec(.Item("Fhyo2_1Kingaku15F")) * NullReplace.NDec(.Item("Fhyo2_1Kingaku4F")) / NullReplace.NDec(.Item("Fhyo2_1Kingaku7F")), 0)
                        End If
                    ElseIf NullReplace.NDec(.Item("Fhyo2_1Kingaku7F")) <> 0 Then
                        'サブシステム20191001修正
                        Fhyo41Uriage = Math.RoundDown(NullReplace.NDec(.Item("Fhyo2_1Kingaku17F")) * NullReplace.NDec(.Item("Fhyo2_1Kingaku4F")) / NullReplace.NDec(.Item("Fhyo2_1Kingaku7F")), 0)
                    End If
                End With
            End If

            ' JokenShohizei is general-return column 2 plus 3 minus 7, less the gap between
            ' Fhyo41Uriage and Jisseki9, and a positive result is rounded down to hundreds.
            ' Example: 50,000, 0, 1,000, 9,500 and 9,000 give 48,500. A negative result is kept as
            ' it is.
            If isShzIppanRowExists = True Then
                'サブシステム20191001修正
                row.JokenShohizei = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku2")) + _
                                    NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku3")) - _
                                    NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku7")) - _
                                    (Fhyo41Uriage - row.Jisseki9)
                If 0 < row.JokenShohizei Then
                    row.JokenShohizei = Math.RoundDown(row.JokenShohizei, -2)
                End If
            Else
                row.SetJokenShohizeiNull()
            End If
        ElseIf (fukugouOutputKbn = True AndAlso komonsakiEarlyShohizeiInfoRow(0).KazeiKbn = "1") _
            OrElse (fukugouOutputKbn = False AndAlso row.KazeiKbn = 1) Then

            ' This branch applies to simplified clients. With early labels it is chosen by
            ' early-info KazeiKbn "1", and otherwise by the row's KazeiKbn 1. It builds the amount
            ' from category 37 per rate row.
            Dim TmpJokenShohizei As Decimal = Decimal.Zero

            For Each ZeiritsuKbnDataRow As ZaiZeiritsuData.M_ZaiZeiritsuRow In ZeiritsuKbnData
                ' Each applicable rate row is rounded down separately before summing, so the
                ' total can differ from rounding the grand sum. Example: a KazeiKbn 37 total
                ' of 110,000 at Zeiritsu 10 with NationalTexRate 7.8 gives 110,000 × 7.8 / 110
                ' = 7,800.
                TmpJokenShohizei += Math.RoundDown(GetTotalShohizeiByKazeiKbn(ZeiritsuKbnDataRow.ZeiritsuKbn, 37, totalShohizeiDenpyoKekkaInfoDs) * ZeiritsuKbnDataRow.NationalTexRate / (100 + ZeiritsuKbnDataRow.Zeiritsu), 0)
            Next
            row.JokenShohizei = TmpJokenShohizei
        Else
            row.SetJokenShohizeiNull()
        End If

        ' 第一種～第六種事業のうち該当する種類の名称
        ' 個別対応方式を採用する場合には印字をしない
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            ' Simplified clients get no business name here, but the allocation method is printed a
            ' second time in JokenAnbunKbn2, blank under schedule 4. The method is read from the
            ' client master even when the early-info labels were used above.
            row.SetJokenGyoshuNull()
            If isBepyou4 = True Then
                row.SetJokenAnbunKbn2Null()

            Else
                If komonsakiInfoRow(0).ShirekojoAnbunKbn = False Then
                    row.JokenAnbunKbn2 = "一括比例配分方式を採用"
                Else
                    row.JokenAnbunKbn2 = "個別対応方式を採用"
                End If
            End If
        Else
            ' Non-simplified clients print the client master's business name here, even when the
            ' early-info labels were used above.
            row.JokenGyoshu = GetKomonsakiInfoJigyoName(komonsakiInfoRow(0))
            row.SetJokenAnbunKbn2Null()
        End If

        'サブシステム20191001修正
        ' 課税売上割合に準ずる割合
        If basicInfoRow.Length <> 0 AndAlso _
           row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei AndAlso _
           isBepyou4 = False AndAlso _
           komonsakiInfoRow(0).ShirekojoAnbunKbn = True AndAlso _
           komonsakiInfoRow(0).JunzuruWariai <> 0 Then
            ' JoKenWariai2 is the simplified-client counterpart of JoKenWariai1. It is always
            ' built from the client master, whatever fukugouOutputKbn is.
            row.JoKenWariai2 = "（課税売上割合に準ずる割合：" & Strings.RSetFormat(komonsakiInfoRow(0).JunzuruWariai, "##0.00", 6) & "％）"
        Else
            row.SetJoKenWariai2Null()
        End If

        '11 (定額控除)本則による課税仕入れ等の税額
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then    '１（簡易課税）
            If isShzIppanRowExists = True Then
                ' Simplified clients still take this amount from the general-return table. A
                ' missing general-return row prints it blank.
                row.JokenHonsokuShiireZeigaku = NullReplace.NDec(ShohizeiShinkokushoIppanTable.Rows(0)("IppanKingaku4"))
            Else
                row.SetJokenHonsokuShiireZeigakuNull()
            End If

            row.SetJokenKanniShohizeiNull()
            row.SetJokenKanniShiireZeigakuNull()
        Else
            ' General clients leave the standard-rule amount blank and get both simplified figures
            ' instead: the category 37 estimate and column 4 of the simplified return.
            row.SetJokenHonsokuShiireZeigakuNull()

            'サブシステム20191001
            Dim kanniTmpJokenShohizei As Decimal = Decimal.Zero
            For Each ZeiritsuKbnData_Work As ZaiZeiritsuData.M_ZaiZeiritsuRow In ZeiritsuKbnData
                ' This is the same per-rate-row sum as the simplified branch above, each term
                ' rounded down on its own. Here it fills JokenKanniShohizei for general
                ' clients instead of JokenShohizei.
                kanniTmpJokenShohizei += Math.RoundDown(GetTotalShohizeiByKazeiKbn(ZeiritsuKbnData_Work.ZeiritsuKbn, 37, totalShohizeiDenpyoKekkaInfoDs) * ZeiritsuKbnData_Work.NationalTexRate / (100 + ZeiritsuKbnData_Work.Zeiritsu), 0)
            Next
            row.JokenKanniShohizei = kanniTmpJokenShohizei

            If isShzKaniRowExists = True Then
                row.JokenKanniShiireZeigaku = NullReplace.NDec(ShohizeiShinkokushoKaniTable.Rows(0)("KaniKingaku4"))
            Else
                row.SetJokenKanniShiireZeigakuNull()
            End If
        End If

        ' The count is taken after CreateReportData's filter, so only notifications with a name
        ' and a submission date can reach the slots.
        Dim outputKbnNo As Integer = komonsakiShohizeiTodokeInfoRow.Length

        ' At most five notifications are printed, in the order sorted by CreateReportData.
        ' With seven rows only SankoNo1 to SankoNo5 are filled. ShutsuKbnG is 1 when any is
        ' printed and blank otherwise.
        If outputKbnNo <> 0 Then
            If 5 < outputKbnNo Then
                outputKbnNo = 5
            End If

            For todokedeNo As Integer = 0 To outputKbnNo - 1
                ' The number is converted to full-width, so 1 prints as "１." in full-width
                ' form.
                row.Item(String.Format("SankoNo{0}", todokedeNo + 1)) = StrConv(CStr(todokedeNo + 1), VbStrConv.Wide) & "."
                ' Slots are numbered from 1, so array index 0 fills SankoNo1, SankoShurui1,
                ' SankoTeishutsubi1 and SankoKaishibi1.
                row.Item(String.Format("SankoShurui{0}", todokedeNo + 1)) = komonsakiShohizeiTodokeInfoRow(todokedeNo).TodokedeName

                '提出日：元年　6月　3日
                If komonsakiShohizeiTodokeInfoRow(todokedeNo).IsTeishutsuDateNull = False Then
                    ' Rows passed in by CreateReportData all have TeishutsuDate set because of its
                    ' filter, so on that path this test takes the first branch.
                    Dim todokesakiJpnEra As JapaneseEra = nyuryokuDate.ToJapaneseEra(komonsakiShohizeiTodokeInfoRow(todokedeNo).TeishutsuDate)
                    ' Era year 1 prints as 元, and other years, months and days are
                    ' right-aligned in two characters.
                    row.Item(String.Format("SankoTeishutsubi{0}", todokedeNo + 1)) = String.Format("税務署提出日：{0}{1}年{2,2}月{3,2}日", _
                                                                                                todokesakiJpnEra.Era, _
                                                                                                If(todokesakiJpnEra.Year = 1, "元", String.Format("{0,2}", todokesakiJpnEra.Year)), _
                                                                                                todokesakiJpnEra.Month, _
                                                                                                todokesakiJpnEra.Day)
                Else
                    row.Item(String.Format("SankoTeishutsubi{0}", todokedeNo + 1)) = "税務署提出日："
                End If

                ' ここに元号、年月日表示して
                If komonsakiShohizeiTodokeInfoRow(todokedeNo).IsTekiyoDateNull = False Then
                    ' The applicable start date is optional, and without it only the caption
                    ' prints. Example: a date in era year 1, month 5, day 1 prints the year as 元
                    ' and the month and day as " 5" and " 1".
                    Dim tekiyouKaishibiJpnEra As JapaneseEra = nyuryokuDate.ToJapaneseEra(komonsakiShohizeiTodokeInfoRow(todokedeNo).TekiyoDate)
                    row.Item(String.Format("SankoKaishibi{0}", todokedeNo + 1)) = String.Format("適用開始日：{0}{1}年{2,2}月{3,2}日", _
                                                                                                tekiyouKaishibiJpnEra.Era, _
                                                                                                If(tekiyouKaishibiJpnEra.Year = 1, "元", String.Format("{0,2}", tekiyouKaishibiJpnEra.Year)), _
                                                                                                tekiyouKaishibiJpnEra.Month, _
                                                                                                tekiyouKaishibiJpnEra.Day)
                Else
                    row.Item(String.Format("SankoKaishibi{0}", todokedeNo + 1)) = "適用開始日："
                End If
            Next
            ' ShutsuKbnG marks that at least one notification slot was filled.
            row.ShutsuKbnG = 1
        Else
            row.SetShutsuKbnGNull()
        End If

        ' Exactly one row is added per call.
        shohizeigakuOutput.C_ZaiShZeigakuOutput1After201910.Rows.Add(row)

        Return shohizeigakuOutput
    End Function

    ''' <summary>
    ''' Builds the single row of the business-category schedule from the per-rate-class
    ''' calculation results. It returns an empty dataset for the two-tenths case, and one
    ''' header-only row when no class has exactly one result row.
    ''' </summary>
    Private Function MekeShohizeigaku2(ByVal fromTsukisuJpnEraFr As JapaneseEra, ByVal toTsukisuJpnEraFr As JapaneseEra, _
                                       ByVal komonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                       ByVal jigyoBunruiCalcKekkaInfo2Ds As CZaiJigyoBunruiCalcKekkaInfo2Data, _
                                       ByVal komonsakiInfo As CmmKomonsakiInfoData, _
                                       ByVal niwaritokureiOutputKbn As Boolean) _
                                       As CZaiShZeigakuOutput2After201910Data
        ' 印字行のDSを生成
        Dim shohizeigakuOutputDs2 As New CZaiShZeigakuOutput2After201910Data
        ' The row is created before the two-tenths check. Every other path adds exactly one row:
        ' either the header-only row or the full row at the end.
        Dim row As CZaiShZeigakuOutput2After201910Data.C_ZaiShZeigakuOutput2After201910Row = shohizeigakuOutputDs2.C_ZaiShZeigakuOutput2After201910.NewC_ZaiShZeigakuOutput2After201910Row

        ' The new row is discarded here, so the dataset returned for the two-tenths case has
        ' no rows.
        If niwaritokureiOutputKbn Then
            '2 割 特 例 の場合 出力なし
            Return shohizeigakuOutputDs2
        End If

        'サブシステム20191001修正
        ' 課税区分
        row.KazeiKbn = NullReplace.NInt(komonsakiInfoRow(0).KazeiKbn)
        ' KazeiKbn values other than the simplified code and 2 leave KazeiKbnName unset.
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            row.KazeiKbnName = "【簡易課税用】"
        ElseIf row.KazeiKbn = 2 Then
            row.KazeiKbnName = "【一　般　用】"
        End If

        '課税期間　使用する課税期間の初日
        row.FromKazeiKikanEra = fromTsukisuJpnEraFr.Era
        row.FromKazeiKikanYY = fromTsukisuJpnEraFr.Year
        row.FromKazeiKikanMM = fromTsukisuJpnEraFr.Month
        row.FromKazeiKikanDD = fromTsukisuJpnEraFr.Day
        '課税期間　使用する課税期間の末日
        row.ToKazeiKikanEra = toTsukisuJpnEraFr.Era
        row.ToKazeiKikanYY = toTsukisuJpnEraFr.Year
        row.ToKazeiKikanMM = toTsukisuJpnEraFr.Month
        row.ToKazeiKikanDD = toTsukisuJpnEraFr.Day

        ' The business names are copied before the rate-class lookup, so they appear on the
        ' header-only row as well.
        row.JigyoName1 = komonsakiInfoRow(0).JigyoName1
        row.JigyoName2 = komonsakiInfoRow(0).JigyoName2
        row.JigyoName3 = komonsakiInfoRow(0).JigyoName3
        row.JigyoName4 = komonsakiInfoRow(0).JigyoName4
        row.JigyoName5 = komonsakiInfoRow(0).JigyoName5
        row.JigyoName6 = komonsakiInfoRow(0).JigyoName6

        ' 税率区分ごとの計算結果を取り出す
        Dim jigyoBunruiHashtable As New Hashtable
        ' A missing or empty result dataset skips the lookup, and the method goes straight to the
        ' header-only row.
        If jigyoBunruiCalcKekkaInfo2Ds IsNot Nothing AndAlso _
           jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.Count <> 0 Then
            ' Each rate class maps to its own key, so Hashtable.Add never meets a duplicate key
            ' here and the visiting order does not matter.
            For Each zeiritsuKbn As Integer In {1, 2, 3, 4, 5, 0, 9}

                Dim jigyoBunruiInfoRow() As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = _
                                                CType(jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.Select(String.Format("ZeiritsuKbn = '{0}'", zeiritsuKbn)), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row())
                ' A rate class is kept only when it has exactly one result row. Zero rows, or
                ' several, leave its key out. Keys: 1 to 5 map to A to E, 0 to GokeiP and 9 to
                ' SyokeiP3.
                If jigyoBunruiInfoRow.Length = 1 Then
                    Dim jigyoBunrui As String = String.Empty
                    'サブシステム20191001修正
                    Select Case zeiritsuKbn
                        Case 0
                            jigyoBunrui = GokeiP
                        Case 1
                            jigyoBunrui = "A"
                        Case 2
                            jigyoBunrui = "B"
                        Case 3
                            jigyoBunrui = "C"
                        Case 4
                            jigyoBunrui = "D"
                        Case 5
                            jigyoBunrui = "E"
                        Case 9
                            jigyoBunrui = SyokeiP3
                    End Select

                    ' All seven visited classes map to a letter, so this test never skips a key
                    ' under the current mapping.
                    If Not jigyoBunrui.Equals(String.Empty) Then
                        jigyoBunruiHashtable.Add(jigyoBunrui, jigyoBunruiInfoRow(0))
                    End If

                End If
            Next
        End If

        ' ７％,6.3％,3％,1.7％,2.2％,5％,無.0%,不課税等を持っていない場合は空白行を返す
        If jigyoBunruiHashtable.Count = 0 Then
            ' The header-only row still carries KazeiKbn, its label, the period and the business
            ' names, but no amounts.
            shohizeigakuOutputDs2.C_ZaiShZeigakuOutput2After201910.Rows.Add(row)
            Return shohizeigakuOutputDs2
        End If

        ' Without a ZeiritsuKbn 0 row, a new detached row of the same table stands in. It is
        ' never added to the table, so reads below see that table's column defaults.
        Dim jigyoBunruiXInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = CType(jigyoBunruiHashtable(GokeiP), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        If jigyoBunruiXInfoRow Is Nothing Then
            jigyoBunruiXInfoRow = jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
        End If

        ' 事業の種類毎にループを行う
        Dim tmpJigyoBunruiInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = Nothing
        ' tmpKubunHashtable holds A, B and C amounts by target column name, such as Uriage3B, for
        ' the column F tests and line counts. A class without a result row leaves its keys absent,
        ' and those lookups return Nothing.
        Dim tmpKubunHashtable As New Hashtable
        'サブシステム20191001修正
        For Each jigyoBunrui As String In {"A", _
                                           "B", _
                                           "C", _
                                           "D", _
                                           "E"}
            ' 事業の種類の情報が取り出せないときは次へ
            If jigyoBunruiHashtable.ContainsKey(jigyoBunrui) Then
                tmpJigyoBunruiInfoRow = CType(jigyoBunruiHashtable(jigyoBunrui), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Else
                Continue For
            End If
            'サブシステム20191001修正

            If New String() {"D", _
                             "E"}.Contains(jigyoBunrui) Then
                ' Classes D and E print in their own columns, with zero amounts blanked. Classes
                ' A, B and C are folded into column X instead and kept in tmpKubunHashtable.
                If tmpJigyoBunruiInfoRow.GokeiKazeiUriage = Decimal.Zero Then
                    row.Item(String.Format("UriageGokei{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("UriageGokei{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GokeiKazeiUriage
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage1 = Decimal.Zero Then
                    row.Item(String.Format("Uriage1{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage1
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage2 = Decimal.Zero Then
                    row.Item(String.Format("Uriage2{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage2{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage2
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage3 = Decimal.Zero Then
                    row.Item(String.Format("Uriage3{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage3{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage3
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage4 = Decimal.Zero Then
                    row.Item(String.Format("Uriage4{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage4{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage4
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage5 = Decimal.Zero Then
                    row.Item(String.Format("Uriage5{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage5{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage5
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage6 = Decimal.Zero Then
                    row.Item(String.Format("Uriage6{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage6{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage6
                End If
                If tmpJigyoBunruiInfoRow.GokeiShouhizei = Decimal.Zero Then
                    row.Item(String.Format("ShohizeiGokei{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("ShohizeiGokei{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GokeiShouhizei
                End If
                If tmpJigyoBunruiInfoRow.Shohizei1 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei1{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei1
                End If
                If tmpJigyoBunruiInfoRow.Shohizei2 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei2{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei2{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei2
                End If
                If tmpJigyoBunruiInfoRow.Shohizei3 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei3{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei3{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei3
                End If
                If tmpJigyoBunruiInfoRow.Shohizei4 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei4{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei4{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei4
                End If
                If tmpJigyoBunruiInfoRow.Shohizei5 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei5{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei5{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei5
                End If
                If tmpJigyoBunruiInfoRow.Shohizei6 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei6{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei6{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei6
                End If
            Else

                ' Column X accumulates A, B and C, with each pass adding the class amount to what
                ' X already holds. Example: A = 1,000 and B = 2,000 leave UriageGokeiX at 3,000.
                tmpKubunHashtable(String.Format("UriageGokei{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GokeiKazeiUriage
                '売上計、課税標準額に対する消費税額：合計
                'サブシステム20191001修正　Totalの中身がX(縦計X)であるためjigyoBunrui -> X
                row("UriageGokeiX") = NullReplace.NDec(row("UriageGokeiX")) + tmpJigyoBunruiInfoRow.GokeiKazeiUriage

                tmpKubunHashtable(String.Format("Uriage1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage1
                row("Uriage1X") = NullReplace.NDec(row("Uriage1X")) + tmpJigyoBunruiInfoRow.KazeiUriage1

                tmpKubunHashtable(String.Format("Uriage2{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage2
                row("Uriage2X") = NullReplace.NDec(row("Uriage2X")) + tmpJigyoBunruiInfoRow.KazeiUriage2

                tmpKubunHashtable(String.Format("Uriage3{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage3
                row("Uriage3X") = NullReplace.NDec(row("Uriage3X")) + tmpJigyoBunruiInfoRow.KazeiUriage3

                tmpKubunHashtable(String.Format("Uriage4{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage4
                row("Uriage4X") = NullReplace.NDec(row("Uriage4X")) + tmpJigyoBunruiInfoRow.KazeiUriage4

                tmpKubunHashtable(String.Format("Uriage5{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage5
                row("Uriage5X") = NullReplace.NDec(row("Uriage5X")) + tmpJigyoBunruiInfoRow.KazeiUriage5

                tmpKubunHashtable(String.Format("Uriage6{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage6
                row("Uriage6X") = NullReplace.NDec(row("Uriage6X")) + tmpJigyoBunruiInfoRow.KazeiUriage6

                ' The class tax total goes only into the hashtable. Column X's tax total is taken
                ' afterward from the ZeiritsuKbn 9 row, not summed here.
                tmpKubunHashtable(String.Format("ShohizeiGokei{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GokeiShouhizei
                tmpKubunHashtable(String.Format("Shohizei1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei1
                row("Shohizei1X") = NullReplace.NDec(row("Shohizei1X")) + tmpJigyoBunruiInfoRow.Shohizei1

                tmpKubunHashtable(String.Format("Shohizei2{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei2
                row("Shohizei2X") = NullReplace.NDec(row("Shohizei2X")) + tmpJigyoBunruiInfoRow.Shohizei2

                tmpKubunHashtable(String.Format("Shohizei3{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei3
                row("Shohizei3X") = NullReplace.NDec(row("Shohizei3X")) + tmpJigyoBunruiInfoRow.Shohizei3

                tmpKubunHashtable(String.Format("Shohizei4{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei4
                row("Shohizei4X") = NullReplace.NDec(row("Shohizei4X")) + tmpJigyoBunruiInfoRow.Shohizei4

                tmpKubunHashtable(String.Format("Shohizei5{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei5
                row("Shohizei5X") = NullReplace.NDec(row("Shohizei5X")) + tmpJigyoBunruiInfoRow.Shohizei5

                tmpKubunHashtable(String.Format("Shohizei6{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei6
                row("Shohizei6X") = NullReplace.NDec(row("Shohizei6X")) + tmpJigyoBunruiInfoRow.Shohizei6
            End If
        Next jigyoBunrui

        ' 縦計
        'サブシステム20191001修正　課税売上げ縦計
        tmpJigyoBunruiInfoRow = CType(jigyoBunruiHashtable(SyokeiP3), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        ' Without a ZeiritsuKbn 9 row, the X tax total is set to zero and then blanked by the zero
        ' test below.
        row.ShohizeiGokeiX = If(tmpJigyoBunruiInfoRow Is Nothing, Decimal.Zero, tmpJigyoBunruiInfoRow.GokeiShouhizei)
        tmpJigyoBunruiInfoRow = Nothing

        ' Zero totals in column X are blanked. An X that nets to zero, such as A = 500 and B =
        ' -500, therefore prints empty.
        If row.UriageGokeiX = Decimal.Zero Then
            row.SetUriageGokeiXNull()
        End If
        If row.Uriage1X = Decimal.Zero Then
            row.SetUriage1XNull()
        End If
        If row.Uriage2X = Decimal.Zero Then
            row.SetUriage2XNull()
        End If
        If row.Uriage3X = Decimal.Zero Then
            row.SetUriage3XNull()
        End If
        If row.Uriage4X = Decimal.Zero Then
            row.SetUriage4XNull()
        End If
        If row.Uriage5X = Decimal.Zero Then
            row.SetUriage5XNull()
        End If
        If row.Uriage6X = Decimal.Zero Then
            row.SetUriage6XNull()
        End If
        If row.ShohizeiGokeiX = Decimal.Zero Then
            row.SetShohizeiGokeiXNull()
        End If
        If row.Shohizei1X = Decimal.Zero Then
            row.SetShohizei1XNull()
        End If
        If row.Shohizei2X = Decimal.Zero Then
            row.SetShohizei2XNull()
        End If
        If row.Shohizei3X = Decimal.Zero Then
            row.SetShohizei3XNull()
        End If
        If row.Shohizei4X = Decimal.Zero Then
            row.SetShohizei4XNull()
        End If
        If row.Shohizei5X = Decimal.Zero Then
            row.SetShohizei5XNull()
        End If
        If row.Shohizei6X = Decimal.Zero Then
            row.SetShohizei6XNull()
        End If

        If NullReplace.NDec(tmpKubunHashtable("UriageGokeiA")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("UriageGokeiB")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("UriageGokeiC")) = Decimal.Zero AndAlso _
            row.UriageGokeiD = Decimal.Zero AndAlso row.UriageGokeiE = Decimal.Zero Then
            row.SetUriageGokeiFNull()
        Else
            row.UriageGokeiF = jigyoBunruiXInfoRow.GokeiKazeiUriage
        End If

        If NullReplace.NDec(tmpKubunHashtable("Uriage1A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage1B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage1C")) = Decimal.Zero AndAlso _
            row.Uriage1D = Decimal.Zero AndAlso row.Uriage1E = Decimal.Zero Then
            row.SetUriage1FNull()
            row.SetUriWariai1Null()
        Else
            row.Uriage1F = jigyoBunruiXInfoRow.KazeiUriage1
            row.UriWariai1 = jigyoBunruiXInfoRow.UriageRate1
        End If

        If NullReplace.NDec(tmpKubunHashtable("Uriage2A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage2B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage2C")) = Decimal.Zero AndAlso _
            row.Uriage2D = Decimal.Zero AndAlso row.Uriage2E = Decimal.Zero Then
            row.SetUriage2FNull()
            row.SetUriWariai2Null()
        Else
            row.Uriage2F = jigyoBunruiXInfoRow.KazeiUriage2
            row.UriWariai2 = jigyoBunruiXInfoRow.UriageRate2
        End If

        If NullReplace.NDec(tmpKubunHashtable("Uriage3A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage3B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage3C")) = Decimal.Zero AndAlso _
            row.Uriage3D = Decimal.Zero AndAlso row.Uriage3E = Decimal.Zero Then
            row.SetUriage3FNull()
            row.SetUriWariai3Null()
        Else
            row.Uriage3F = jigyoBunruiXInfoRow.KazeiUriage3
            row.UriWariai3 = jigyoBunruiXInfoRow.UriageRate3
        End If

        If NullReplace.NDec(tmpKubunHashtable("Uriage4A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage4B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage4C")) = Decimal.Zero AndAlso _
            row.Uriage4D = Decimal.Zero AndAlso row.Uriage4E = Decimal.Zero Then
            row.SetUriage4FNull()
            row.SetUriWariai4Null()
        Else
            row.Uriage4F = jigyoBunruiXInfoRow.KazeiUriage4
            row.UriWariai4 = jigyoBunruiXInfoRow.UriageRate4
        End If

        If NullReplace.NDec(tmpKubunHashtable("Uriage5A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage5B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage5C")) = Decimal.Zero AndAlso _
            row.Uriage5D = Decimal.Zero AndAlso row.Uriage5E = Decimal.Zero Then
            row.SetUriage5FNull()
            row.SetUriWariai5Null()
        Else
            row.Uriage5F = jigyoBunruiXInfoRow.KazeiUriage5
            row.UriWariai5 = jigyoBunruiXInfoRow.UriageRate5
        End If

        If NullReplace.NDec(tmpKubunHashtable("Uriage6A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage6B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage6C")) = Decimal.Zero AndAlso _
            row.Uriage6D = Decimal.Zero AndAlso row.Uriage6E = Decimal.Zero Then
            row.SetUriage6FNull()
            row.SetUriWariai6Null()
        Else
            row.Uriage6F = jigyoBunruiXInfoRow.KazeiUriage6
            row.UriWariai6 = jigyoBunruiXInfoRow.UriageRate6
        End If


        ' Negative tax amounts are lifted to zero before the test. A class with only negative
        ' tax therefore does not count as present: A = -500 with the rest zero blanks column
        ' F.
        If CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("ShohizeiGokeiA"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("ShohizeiGokeiB"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("ShohizeiGokeiC"))) = Decimal.Zero AndAlso _
            CheckUnderZero(row.ShohizeiGokeiD) = Decimal.Zero AndAlso CheckUnderZero(row.ShohizeiGokeiE) = Decimal.Zero Then
            row.SetShohizeiGokeiFNull()
        Else
            row.ShohizeiGokeiF = jigyoBunruiXInfoRow.GokeiShouhizei
        End If

        If CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei1A"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei1B"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei1C"))) = Decimal.Zero AndAlso _
            CheckUnderZero(row.Shohizei1D) = Decimal.Zero AndAlso CheckUnderZero(row.Shohizei1E) = Decimal.Zero Then
            row.SetShohizei1FNull()
        Else
            row.Shohizei1F = jigyoBunruiXInfoRow.Shohizei1
        End If

        If CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei2A"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei2B"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei2C"))) = Decimal.Zero AndAlso _
            CheckUnderZero(row.Shohizei2D) = Decimal.Zero AndAlso CheckUnderZero(row.Shohizei2E) = Decimal.Zero Then
            row.SetShohizei2FNull()
        Else
            row.Shohizei2F = jigyoBunruiXInfoRow.Shohizei2
        End If

        If CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei3A"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei3B"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei3C"))) = Decimal.Zero AndAlso _
            CheckUnderZero(row.Shohizei3D) = Decimal.Zero AndAlso CheckUnderZero(row.Shohizei3E) = Decimal.Zero Then
            row.SetShohizei3FNull()
        Else
            row.Shohizei3F = jigyoBunruiXInfoRow.Shohizei3
        End If

        If CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei4A"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei4B"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei4C"))) = Decimal.Zero AndAlso _
            CheckUnderZero(row.Shohizei4D) = Decimal.Zero AndAlso CheckUnderZero(row.Shohizei4E) = Decimal.Zero Then
            row.SetShohizei4FNull()
        Else
            row.Shohizei4F = jigyoBunruiXInfoRow.Shohizei4
        End If

        If CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei5A"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei5B"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei5C"))) = Decimal.Zero AndAlso _
            CheckUnderZero(row.Shohizei5D) = Decimal.Zero AndAlso CheckUnderZero(row.Shohizei5E) = Decimal.Zero Then
            row.SetShohizei5FNull()
        Else
            row.Shohizei5F = jigyoBunruiXInfoRow.Shohizei5
        End If

        If CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei6A"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei6B"))) = Decimal.Zero AndAlso _
            CheckUnderZero(NullReplace.NDec(tmpKubunHashtable("Shohizei6C"))) = Decimal.Zero AndAlso _
            CheckUnderZero(row.Shohizei6D) = Decimal.Zero AndAlso CheckUnderZero(row.Shohizei6E) = Decimal.Zero Then
            row.SetShohizei6FNull()
        Else
            row.Shohizei6F = jigyoBunruiXInfoRow.Shohizei6
        End If

        ' 方式区分
        Dim jigyo1countF As Integer = 0
        ' A sales line from 1 to 6 counts as active when any class has a nonzero amount on it. The
        ' six counts are added together for the layout choice below.
        If NullReplace.NDec(tmpKubunHashtable("Uriage1A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage1B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage1C")) = Decimal.Zero AndAlso _
            row.Uriage1D = Decimal.Zero AndAlso row.Uriage1E = Decimal.Zero Then

        Else
            jigyo1countF += 1
        End If
        Dim jigyo2countF As Integer = 0
        If NullReplace.NDec(tmpKubunHashtable("Uriage2A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage2B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage2C")) = Decimal.Zero AndAlso _
            row.Uriage2D = Decimal.Zero AndAlso row.Uriage2E = Decimal.Zero Then

        Else
            jigyo2countF += 1
        End If
        Dim jigyo3countF As Integer = 0
        If NullReplace.NDec(tmpKubunHashtable("Uriage3A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage3B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage3C")) = Decimal.Zero AndAlso _
            row.Uriage3D = Decimal.Zero AndAlso row.Uriage3E = Decimal.Zero Then

        Else
            jigyo3countF += 1
        End If
        Dim jigyo4countF As Integer = 0
        If NullReplace.NDec(tmpKubunHashtable("Uriage4A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage4B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage4C")) = Decimal.Zero AndAlso _
            row.Uriage4D = Decimal.Zero AndAlso row.Uriage4E = Decimal.Zero Then

        Else
            jigyo4countF += 1
        End If
        Dim jigyo5countF As Integer = 0
        If NullReplace.NDec(tmpKubunHashtable("Uriage5A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage5B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage5C")) = Decimal.Zero AndAlso _
            row.Uriage5D = Decimal.Zero AndAlso row.Uriage5E = Decimal.Zero Then

        Else
            jigyo5countF += 1
        End If
        Dim jigyo6countF As Integer = 0
        If NullReplace.NDec(tmpKubunHashtable("Uriage6A")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage6B")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage6C")) = Decimal.Zero AndAlso _
            row.Uriage6D = Decimal.Zero AndAlso row.Uriage6E = Decimal.Zero Then

        Else
            jigyo6countF += 1
        End If

        Dim hyoujiKbnF As Integer = 1
        ' The layout code is chosen as follows. It is 4 when Sanshutsu21 and KojoShohizei are
        ' both nonzero and at least three sales lines are active. It is 3 when only
        ' KojoShohizei is nonzero with at least three lines. It is 2 when Sanshutsu21 is
        ' nonzero with at least two lines, and 1 otherwise. Example: two active lines with
        ' both amounts nonzero give 2, because 3 and 4 need three lines.
        If jigyoBunruiXInfoRow.Sanshutsu21 <> Decimal.Zero AndAlso jigyoBunruiXInfoRow.KojoShohizei <> Decimal.Zero AndAlso 3 <= jigyo1countF + jigyo2countF + jigyo3countF + jigyo4countF + jigyo5countF + jigyo6countF Then
            hyoujiKbnF = 4
        ElseIf jigyoBunruiXInfoRow.Sanshutsu21 = Decimal.Zero AndAlso jigyoBunruiXInfoRow.KojoShohizei <> Decimal.Zero AndAlso 3 <= jigyo1countF + jigyo2countF + jigyo3countF + jigyo4countF + jigyo5countF + jigyo6countF Then
            hyoujiKbnF = 3
        ElseIf jigyoBunruiXInfoRow.Sanshutsu21 <> Decimal.Zero AndAlso 2 <= jigyo1countF + jigyo2countF + jigyo3countF + jigyo4countF + jigyo5countF + jigyo6countF Then
            hyoujiKbnF = 2
        End If
        row.HyojiKbn = hyoujiKbnF

        ' HyojiKbn 1 gives one line, 2 or 3 give two lines, and 4 gives three. LineCount 3
        ' therefore occurs only with HyojiKbn 4.
        If hyoujiKbnF = 1 Then
            row.LineCount = 1
        ElseIf hyoujiKbnF = 2 OrElse _
                hyoujiKbnF = 3 Then
            row.LineCount = 2
        Else
            row.LineCount = 3
        End If

        '特例行であるかどうか
        If row.LineCount = 2 Then
            If hyoujiKbnF = 2 Then
                ' Tokurei is full-width １ for HyojiKbn 2 and 4 and full-width ２ for HyojiKbn 3.
                ' The comparisons further down use the same full-width characters.
                row.Tokurei = "１"
            Else
                row.Tokurei = "２"
            End If
        ElseIf row.LineCount = 3 Then
            row.Tokurei = "１"
        Else
            row.Tokurei = String.Empty
        End If
        Dim kingakuValueTmp As Decimal = Decimal.Zero
        'みなし仕入率の金額等
        'サブシステム20191001修正
        For Each jigyoBunrui As String In {"X", _
                                            "D", _
                                            "E", _
                                            "F"}
            ' GokeiP is "F" and SyokeiP3 is "X". In this loop X is therefore the ZeiritsuKbn 9 row
            ' and F the class 0 row, and D and E are their own classes.
            If jigyoBunruiHashtable.ContainsKey(jigyoBunrui) Then
                tmpJigyoBunruiInfoRow = CType(jigyoBunruiHashtable(jigyoBunrui), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Else
                Continue For
            End If

            ' A zero GensokuKeisanZeigaku prints blank, while MinashiKingaku2 and 3 are
            ' written as 0.
            If tmpJigyoBunruiInfoRow.GensokuKeisanZeigaku = Decimal.Zero Then
                row.Item(String.Format("MinashiKingaku1{0}", jigyoBunrui)) = DBNull.Value
            Else
                row.Item(String.Format("MinashiKingaku1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GensokuKeisanZeigaku
            End If
            '選択金額
            kingakuValueTmp = Decimal.Zero
            ' MinashiKingaku2 holds Sanshutsu21 on a two-line layout with HyojiKbn 2 or on
            ' three lines, and KojoShohizei on a two-line layout with HyojiKbn 3. Otherwise it
            ' is written as 0, not blank.
            If row.LineCount = 2 Then
                If row.Tokurei = "１" AndAlso hyoujiKbnF = 2 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.Sanshutsu21
                ElseIf row.Tokurei = "２" AndAlso hyoujiKbnF = 3 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.KojoShohizei
                End If
            ElseIf row.LineCount = 3 Then
                If hyoujiKbnF = 2 OrElse _
                    hyoujiKbnF = 4 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.Sanshutsu21
                End If
            End If
            row.Item(String.Format("MinashiKingaku2{0}", jigyoBunrui)) = kingakuValueTmp

            kingakuValueTmp = Decimal.Zero
            ' MinashiKingaku3 is filled only on three lines, which means HyojiKbn 4. Otherwise
            ' it is 0.
            If row.LineCount = 3 Then
                If hyoujiKbnF = 3 OrElse _
                    hyoujiKbnF = 4 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.KojoShohizei
                End If
            End If
            row.Item(String.Format("MinashiKingaku3{0}", jigyoBunrui)) = kingakuValueTmp

            ' SelectZeigaku copies the applied deductible amount as it is, without blanking a
            ' zero.
            row.Item(String.Format("SelectZeigaku{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.TekiyoKojoTaishoShiireZeigaku
        Next jigyoBunrui

        '主行
        Dim jigyoKbn2F As String = String.Empty
        If row.LineCount = 2 Then
            If row.Tokurei = "１" AndAlso hyoujiKbnF = 2 Then
                ' TekiyoMinashiShiireRate is inserted as it stands. Example: a value of 2 prints
                ' 第2種事業が75%以上.
                jigyoKbn2F = String.Format("第{0}種事業が75%以上", jigyoBunruiXInfoRow.TekiyoMinashiShiireRate)
            ElseIf row.Tokurei = "２" AndAlso hyoujiKbnF = 3 Then
                ' Example: Jigyo1 = 1 and Jigyo2 = 3 print "第1種,第3種事業が75%以上".
                jigyoKbn2F = String.Format("第{0}種,第{1}種事業が75%以上", jigyoBunruiXInfoRow.Jigyo1, jigyoBunruiXInfoRow.Jigyo2)
            End If
        ElseIf row.LineCount = 3 Then
            If hyoujiKbnF = 2 OrElse _
                hyoujiKbnF = 4 Then
                jigyoKbn2F = String.Format("第{0}種事業が75%以上", jigyoBunruiXInfoRow.TekiyoMinashiShiireRate)
            End If
        End If
        row.JigyoKbn2F = jigyoKbn2F

        Dim jigyoKbn3F As String = String.Empty
        If row.LineCount = 3 Then
            If hyoujiKbnF = 3 OrElse _
                hyoujiKbnF = 4 Then
                ' The second label on three lines repeats the two-business text used by the
                ' HyojiKbn 3 two-line layout.
                jigyoKbn3F = String.Format("第{0}種,第{1}種事業が75%以上", jigyoBunruiXInfoRow.Jigyo1, jigyoBunruiXInfoRow.Jigyo2)
            End If
        End If
        row.JigyoKbn3F = jigyoKbn3F

        '適用区分
        Dim selectCalcKbnF As String = "①"
        ' The default is ①. Code "2" gives ②. Code "3" gives ② on a two-line layout and ③
        ' otherwise. Any other code keeps ①.
        If jigyoBunruiXInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = "2" Then
            selectCalcKbnF = "②"
        ElseIf jigyoBunruiXInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = "3" Then
            If row.LineCount = 2 Then
                selectCalcKbnF = "②"
            Else
                selectCalcKbnF = "③"
            End If
        End If
        ' The applied code is the only column that depends on both
        ' TekiyoKojoTaishoShiireZeigakuKbn and LineCount.
        row.SelectCalcKbnF = selectCalcKbnF
        shohizeigakuOutputDs2.C_ZaiShZeigakuOutput2After201910.Rows.Add(row)
        Return shohizeigakuOutputDs2
    End Function

    '2019消費税学習会
    Private Function MekeShohizeigaku3(ByVal fromTsukisuJpnEraFr As JapaneseEra, ByVal toTsukisuJpnEraFr As JapaneseEra, _
                                       ByVal komonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                                       ByVal jigyoBunruiCalcKekkaInfo2Ds As CZaiJigyoBunruiCalcKekkaInfo2Data, _
                                       ByVal komonsakiInfo As CmmKomonsakiInfoData, _
                                       ByVal niwaritokureiOutputKbn As Boolean) _
                                       As CZaiShZeigakuOutput3After201910Data
        ' 印字行のDSを生成
        Dim shohizeigakuOutputDs3 As New CZaiShZeigakuOutput3After201910Data
        ' This builds the local-tax detail row in the same way as MekeShohizeigaku2, with the same
        ' empty two-tenths result and header-only row. The difference is that it prints classes A,
        ' B and C and computes their column X totals itself.
        Dim row As CZaiShZeigakuOutput3After201910Data.C_ZaiShZeigakuOutput3After201910Row = shohizeigakuOutputDs3.C_ZaiShZeigakuOutput3After201910.NewC_ZaiShZeigakuOutput3After201910Row

        If niwaritokureiOutputKbn Then
            '2 割 特 例 の場合 出力なし
            Return shohizeigakuOutputDs3
        End If

        ' 課税区分
        row.KazeiKbn = NullReplace.NInt(komonsakiInfoRow(0).KazeiKbn)
        If row.KazeiKbn = ZaiShConst.KazeiKbnKaniKazei Then
            row.KazeiKbnName = "【簡易課税用】"
        ElseIf row.KazeiKbn = 2 Then
            row.KazeiKbnName = "【一　般　用】"
        End If

        '課税期間　使用する課税期間の初日
        row.FromKazeiKikanEra = fromTsukisuJpnEraFr.Era
        row.FromKazeiKikanYY = fromTsukisuJpnEraFr.Year
        row.FromKazeiKikanMM = fromTsukisuJpnEraFr.Month
        row.FromKazeiKikanDD = fromTsukisuJpnEraFr.Day
        '課税期間　使用する課税期間の末日
        row.ToKazeiKikanEra = toTsukisuJpnEraFr.Era
        row.ToKazeiKikanYY = toTsukisuJpnEraFr.Year
        row.ToKazeiKikanMM = toTsukisuJpnEraFr.Month
        row.ToKazeiKikanDD = toTsukisuJpnEraFr.Day

        row.JigyoName1 = komonsakiInfoRow(0).JigyoName1
        row.JigyoName2 = komonsakiInfoRow(0).JigyoName2
        row.JigyoName3 = komonsakiInfoRow(0).JigyoName3
        row.JigyoName4 = komonsakiInfoRow(0).JigyoName4
        row.JigyoName5 = komonsakiInfoRow(0).JigyoName5
        row.JigyoName6 = komonsakiInfoRow(0).JigyoName6

        ' 税率区分ごとの計算結果を取り出す
        Dim jigyoBunruiHashtable As New Hashtable
        If jigyoBunruiCalcKekkaInfo2Ds IsNot Nothing AndAlso _
           jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.Count <> 0 Then
            ' As in MekeShohizeigaku2, each class maps to its own key, so this different visiting
            ' order gives the same hashtable.
            For Each zeiritsuKbn As Integer In {1, 2, 3, 4, 5, 9, 0}

                Dim jigyoBunruiInfoRow() As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = _
                                                CType(jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.Select(String.Format("ZeiritsuKbn = '{0}'", zeiritsuKbn)), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row())
                If jigyoBunruiInfoRow.Length = 1 Then
                    Dim jigyoBunrui As String = String.Empty
                    Select Case zeiritsuKbn
                        Case 0
                            jigyoBunrui = GokeiP
                        Case 9
                            jigyoBunrui = SyokeiP3
                        Case 1
                            jigyoBunrui = "A"
                        Case 2
                            jigyoBunrui = "B"
                        Case 3
                            jigyoBunrui = "C"
                        Case 4
                            jigyoBunrui = "D"
                        Case 5
                            jigyoBunrui = "E"
                    End Select

                    If Not jigyoBunrui.Equals(String.Empty) Then
                        jigyoBunruiHashtable.Add(jigyoBunrui, jigyoBunruiInfoRow(0))
                    End If

                End If
            Next
        End If

        ' ７％,6.3％,3％,1.7％,2.2％,5％,無.0%,不課税等を持っていない場合は空白行を返す
        If jigyoBunruiHashtable.Count = 0 Then
            shohizeigakuOutputDs3.C_ZaiShZeigakuOutput3After201910.Rows.Add(row)
            Return shohizeigakuOutputDs3
        End If

        ' The class 0 row, or a detached row when it is missing, supplies only Sanshutsu21,
        ' KojoShohizei, the business numbers and the applied code here. No F columns are written
        ' by this method.
        Dim jigyoBunruiXInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = CType(jigyoBunruiHashtable(GokeiP), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
        If jigyoBunruiXInfoRow Is Nothing Then
            jigyoBunruiXInfoRow = jigyoBunruiCalcKekkaInfo2Ds.C_ZaiJigyoBunruiCalcKekkaInfo2.NewC_ZaiJigyoBunruiCalcKekkaInfo2Row
        End If

        ' 事業の種類毎にループを行う
        Dim tmpJigyoBunruiInfoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = Nothing
        ' Here the hashtable receives only the D and E sales lines, which are used for the line
        ' counts.
        Dim tmpKubunHashtable As New Hashtable
        For Each jigyoBunrui As String In {"A", _
                                           "B", _
                                           "C", _
                                           "D", _
                                           "E"}
            ' 事業の種類の情報が取り出せないときは次へ
            If jigyoBunruiHashtable.ContainsKey(jigyoBunrui) Then
                tmpJigyoBunruiInfoRow = CType(jigyoBunruiHashtable(jigyoBunrui), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Else
                Continue For
            End If

            ' This schedule prints A, B and C in their own columns. D and E go only to
            ' tmpKubunHashtable, which is the reverse of MekeShohizeigaku2.
            If New String() {"A", _
                             "B", _
                             "C"}.Contains(jigyoBunrui) Then
                If tmpJigyoBunruiInfoRow.GokeiKazeiUriage = Decimal.Zero Then
                    row.Item(String.Format("UriageGokei{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("UriageGokei{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GokeiKazeiUriage
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage1 = Decimal.Zero Then
                    row.Item(String.Format("Uriage1{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage1
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage2 = Decimal.Zero Then
                    row.Item(String.Format("Uriage2{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage2{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage2
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage3 = Decimal.Zero Then
                    row.Item(String.Format("Uriage3{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage3{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage3
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage4 = Decimal.Zero Then
                    row.Item(String.Format("Uriage4{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage4{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage4
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage5 = Decimal.Zero Then
                    row.Item(String.Format("Uriage5{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage5{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage5
                End If
                If tmpJigyoBunruiInfoRow.KazeiUriage6 = Decimal.Zero Then
                    row.Item(String.Format("Uriage6{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Uriage6{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage6
                End If
                If tmpJigyoBunruiInfoRow.GokeiShouhizei = Decimal.Zero Then
                    row.Item(String.Format("ShohizeiGokei{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("ShohizeiGokei{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GokeiShouhizei
                End If
                If tmpJigyoBunruiInfoRow.Shohizei1 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei1{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei1
                End If
                If tmpJigyoBunruiInfoRow.Shohizei2 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei2{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei2{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei2
                End If
                If tmpJigyoBunruiInfoRow.Shohizei3 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei3{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei3{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei3
                End If
                If tmpJigyoBunruiInfoRow.Shohizei4 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei4{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei4{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei4
                End If
                If tmpJigyoBunruiInfoRow.Shohizei5 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei5{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei5{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei5
                End If
                If tmpJigyoBunruiInfoRow.Shohizei6 = Decimal.Zero Then
                    row.Item(String.Format("Shohizei6{0}", jigyoBunrui)) = DBNull.Value
                Else
                    row.Item(String.Format("Shohizei6{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.Shohizei6
                End If
            Else
                ' D and E keep only their sales amounts, and their tax amounts are not stored
                ' here.
                tmpKubunHashtable(String.Format("UriageGokei{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GokeiKazeiUriage
                tmpKubunHashtable(String.Format("Uriage1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage1
                tmpKubunHashtable(String.Format("Uriage2{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage2
                tmpKubunHashtable(String.Format("Uriage3{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage3
                tmpKubunHashtable(String.Format("Uriage4{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage4
                tmpKubunHashtable(String.Format("Uriage5{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage5
                tmpKubunHashtable(String.Format("Uriage6{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.KazeiUriage6

            End If
        Next jigyoBunrui

        ' 縦計があれば、計算する

        If row.IsUriageGokeiANull AndAlso _
            row.IsUriageGokeiBNull AndAlso _
            row.IsUriageGokeiCNull Then

            row.SetUriageGokeiXNull()
        Else
            ' X is written only when at least one of A, B and C is set. When all three are blank
            ' it stays blank.
            row.Item("UriageGokeiX") = row.UriageGokeiA + row.UriageGokeiB + row.UriageGokeiC
        End If

        If row.IsUriage1ANull AndAlso _
            row.IsUriage1BNull AndAlso _
            row.IsUriage1CNull Then

            row.SetUriage1XNull()
        Else
            row.Item("Uriage1X") = row.Uriage1A + row.Uriage1B + row.Uriage1C
        End If

        If row.IsUriage2ANull AndAlso _
            row.IsUriage2BNull AndAlso _
            row.IsUriage2CNull Then

            row.SetUriage2XNull()
        Else
            row.Item("Uriage2X") = row.Uriage2A + row.Uriage2B + row.Uriage2C
        End If

        If row.IsUriage3ANull AndAlso _
            row.IsUriage3BNull AndAlso _
            row.IsUriage3CNull Then

            row.SetUriage3XNull()
        Else
            row.Item("Uriage3X") = row.Uriage3A + row.Uriage3B + row.Uriage3C
        End If

        If row.IsUriage4ANull AndAlso _
            row.IsUriage4BNull AndAlso _
            row.IsUriage4CNull Then

            row.SetUriage4XNull()

        Else
            row.Item("Uriage4X") = row.Uriage4A + row.Uriage4B + row.Uriage4C

        End If

        If row.IsUriage5ANull AndAlso _
            row.IsUriage5BNull AndAlso _
            row.IsUriage5CNull Then

            row.SetUriage5XNull()
        Else
            row.Item("Uriage5X") = row.Uriage5A + row.Uriage5B + row.Uriage5C
        End If

        If row.IsUriage6ANull AndAlso _
            row.IsUriage6BNull AndAlso _
            row.IsUriage6CNull Then

            row.SetUriage6XNull()
        Else
            row.Item("Uriage6X") = row.Uriage6A + row.Uriage6B + row.Uriage6C
        End If

        ' 縦計があれば、計算する
        If row.IsShohizeiGokeiANull AndAlso _
            row.IsShohizeiGokeiBNull AndAlso _
            row.IsShohizeiGokeiCNull Then

            ' As in MekeShohizeigaku2, the tax total comes from the ZeiritsuKbn 9 row. Here it
            ' is read only when some A to C tax total is set.
            row.SetShohizeiGokeiXNull()
        Else
            Dim tmpJigyoBunruiXInfoRow2 As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row
            tmpJigyoBunruiXInfoRow2 = CType(jigyoBunruiHashtable(SyokeiP3), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            If tmpJigyoBunruiXInfoRow2 Is Nothing Then
                row.SetShohizeiGokeiXNull()
            Else
                row.ShohizeiGokeiX = tmpJigyoBunruiXInfoRow2.GokeiShouhizei
            End If
            tmpJigyoBunruiXInfoRow2 = Nothing
        End If

        ' IsAllNullJigyoShohizei applies to the tax lines the same all-blank test that is written
        ' out for the sales lines above.
        If IsAllNullJigyoShohizei(row, 1) Then
            row.SetShohizei1XNull()
        Else
            row.Item("Shohizei1X") = row.Shohizei1A + row.Shohizei1B + row.Shohizei1C
        End If

        If IsAllNullJigyoShohizei(row, 2) Then
            row.SetShohizei2XNull()
        Else
            row.Item("Shohizei2X") = row.Shohizei2A + row.Shohizei2B + row.Shohizei2C
        End If

        If IsAllNullJigyoShohizei(row, 3) Then
            row.SetShohizei3XNull()
        Else
            row.Item("Shohizei3X") = row.Shohizei3A + row.Shohizei3B + row.Shohizei3C
        End If

        If IsAllNullJigyoShohizei(row, 4) Then
            row.SetShohizei4XNull()
        Else
            row.Item("Shohizei4X") = row.Shohizei4A + row.Shohizei4B + row.Shohizei4C
        End If

        If IsAllNullJigyoShohizei(row, 5) Then
            row.SetShohizei5XNull()
        Else
            row.Item("Shohizei5X") = row.Shohizei5A + row.Shohizei5B + row.Shohizei5C
        End If

        If IsAllNullJigyoShohizei(row, 6) Then
            row.SetShohizei6XNull()
        Else
            row.Item("Shohizei6X") = row.Shohizei6A + row.Shohizei6B + row.Shohizei6C
        End If

        ' 方式区分
        Dim jigyo1countF As Integer = 0
        ' Active lines are counted from A to C on the row and from D and E in the hashtable,
        ' the mirror of MekeShohizeigaku2.
        If row.Uriage1A = Decimal.Zero AndAlso _
            row.Uriage1B = Decimal.Zero AndAlso _
            row.Uriage1C = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage1D")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage1E")) = Decimal.Zero Then

        Else
            jigyo1countF += 1
        End If
        Dim jigyo2countF As Integer = 0
        If row.Uriage2A = Decimal.Zero AndAlso _
            row.Uriage2B = Decimal.Zero AndAlso _
            row.Uriage2C = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage2D")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage2E")) = Decimal.Zero Then

        Else
            jigyo2countF += 1
        End If
        Dim jigyo3countF As Integer = 0
        If row.Uriage3A = Decimal.Zero AndAlso _
            row.Uriage3B = Decimal.Zero AndAlso _
            row.Uriage3C = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage3D")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage3E")) = Decimal.Zero Then

        Else
            jigyo3countF += 1
        End If
        Dim jigyo4countF As Integer = 0
        If row.Uriage4A = Decimal.Zero AndAlso _
            row.Uriage4B = Decimal.Zero AndAlso _
            row.Uriage4C = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage4D")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage4E")) = Decimal.Zero Then

        Else
            jigyo4countF += 1
        End If
        Dim jigyo5countF As Integer = 0
        If row.Uriage5A = Decimal.Zero AndAlso _
            row.Uriage5B = Decimal.Zero AndAlso _
            row.Uriage5C = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage5D")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage5E")) = Decimal.Zero Then

        Else
            jigyo5countF += 1
        End If
        Dim jigyo6countF As Integer = 0
        If row.Uriage6A = Decimal.Zero AndAlso _
            row.Uriage6B = Decimal.Zero AndAlso _
            row.Uriage6C = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage6D")) = Decimal.Zero AndAlso _
            NullReplace.NDec(tmpKubunHashtable("Uriage6E")) = Decimal.Zero Then

        Else
            jigyo6countF += 1
        End If

        Dim hyoujiKbnF As Integer = 1
        ' The layout choice uses MekeShohizeigaku2's rule on these counts, so both schedules pick
        ' the same HyojiKbn for the same data.
        If jigyoBunruiXInfoRow.Sanshutsu21 <> Decimal.Zero AndAlso _
            jigyoBunruiXInfoRow.KojoShohizei <> Decimal.Zero AndAlso _
            3 <= jigyo1countF + jigyo2countF + jigyo3countF + jigyo4countF + jigyo5countF + jigyo6countF Then
            hyoujiKbnF = 4
        ElseIf jigyoBunruiXInfoRow.Sanshutsu21 = Decimal.Zero AndAlso _
            jigyoBunruiXInfoRow.KojoShohizei <> Decimal.Zero AndAlso _
            3 <= jigyo1countF + jigyo2countF + jigyo3countF + jigyo4countF + jigyo5countF + jigyo6countF Then
            hyoujiKbnF = 3
        ElseIf jigyoBunruiXInfoRow.Sanshutsu21 <> Decimal.Zero AndAlso _
            2 <= jigyo1countF + jigyo2countF + jigyo3countF + jigyo4countF + jigyo5countF + jigyo6countF Then
            hyoujiKbnF = 2
        End If
        row.HyojiKbn = hyoujiKbnF

        If hyoujiKbnF = 1 Then
            row.LineCount = 1
        ElseIf hyoujiKbnF = 2 OrElse _
                hyoujiKbnF = 3 Then
            row.LineCount = 2
        Else
            row.LineCount = 3
        End If

        '特例行であるかどうか
        If row.LineCount = 2 Then
            If hyoujiKbnF = 2 Then
                row.Tokurei = "１"
            Else
                row.Tokurei = "２"
            End If
        ElseIf row.LineCount = 3 Then
            row.Tokurei = "１"
        Else
            row.Tokurei = String.Empty
        End If
        Dim kingakuValueTmp As Decimal = Decimal.Zero
        'みなし仕入率の金額等
        For Each jigyoBunrui As String In {"A", _
                                            "B", _
                                            "C", _
                                            "X"}
            ' Unlike MekeShohizeigaku2, this loop covers A, B, C and X, where X is the ZeiritsuKbn
            ' 9 row.
            If jigyoBunruiHashtable.ContainsKey(jigyoBunrui) Then
                tmpJigyoBunruiInfoRow = CType(jigyoBunruiHashtable(jigyoBunrui), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row)
            Else
                Continue For
            End If

            If tmpJigyoBunruiInfoRow.GensokuKeisanZeigaku = Decimal.Zero Then
                row.Item(String.Format("MinashiKingaku1{0}", jigyoBunrui)) = DBNull.Value
            Else
                row.Item(String.Format("MinashiKingaku1{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.GensokuKeisanZeigaku
            End If
            '選択金額
            kingakuValueTmp = Decimal.Zero
            If row.LineCount = 2 Then
                If row.Tokurei = "１" AndAlso hyoujiKbnF = 2 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.Sanshutsu21
                ElseIf row.Tokurei = "２" AndAlso hyoujiKbnF = 3 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.KojoShohizei
                End If
            ElseIf row.LineCount = 3 Then
                If hyoujiKbnF = 2 OrElse _
                    hyoujiKbnF = 4 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.Sanshutsu21
                End If
            End If
            row.Item(String.Format("MinashiKingaku2{0}", jigyoBunrui)) = kingakuValueTmp

            kingakuValueTmp = Decimal.Zero
            If row.LineCount = 3 Then
                If hyoujiKbnF = 3 OrElse _
                    hyoujiKbnF = 4 Then
                    kingakuValueTmp = tmpJigyoBunruiInfoRow.KojoShohizei
                End If
            End If
            row.Item(String.Format("MinashiKingaku3{0}", jigyoBunrui)) = kingakuValueTmp

            row.Item(String.Format("SelectZeigaku{0}", jigyoBunrui)) = tmpJigyoBunruiInfoRow.TekiyoKojoTaishoShiireZeigaku
        Next jigyoBunrui
        '主行
        Dim jigyoKbn2F As String = String.Empty
        If row.LineCount = 2 Then
            If row.Tokurei = "１" AndAlso hyoujiKbnF = 2 Then
                jigyoKbn2F = String.Format("第{0}種事業が75%以上", jigyoBunruiXInfoRow.TekiyoMinashiShiireRate)
            ElseIf row.Tokurei = "２" AndAlso hyoujiKbnF = 3 Then
                jigyoKbn2F = String.Format("第{0}種,第{1}種事業が75%以上", jigyoBunruiXInfoRow.Jigyo1, jigyoBunruiXInfoRow.Jigyo2)
            End If
        ElseIf row.LineCount = 3 Then
            If hyoujiKbnF = 2 OrElse _
                hyoujiKbnF = 4 Then
                jigyoKbn2F = String.Format("第{0}種事業が75%以上", jigyoBunruiXInfoRow.TekiyoMinashiShiireRate)
            End If
        End If
        ' The labels go to the X columns here, where MekeShohizeigaku2 writes the F columns.
        row.JigyoKbn2X = jigyoKbn2F

        Dim jigyoKbn3F As String = String.Empty
        If row.LineCount = 3 Then
            If hyoujiKbnF = 3 OrElse _
                hyoujiKbnF = 4 Then
                jigyoKbn3F = String.Format("第{0}種,第{1}種事業が75%以上", jigyoBunruiXInfoRow.Jigyo1, jigyoBunruiXInfoRow.Jigyo2)
            End If
        End If
        row.JigyoKbn3X = jigyoKbn3F

        '適用区分
        Dim selectCalcKbnF As String = "①"
        If jigyoBunruiXInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = "2" Then
            selectCalcKbnF = "②"
        ElseIf jigyoBunruiXInfoRow.TekiyoKojoTaishoShiireZeigakuKbn = "3" Then
            If row.LineCount = 2 Then
                selectCalcKbnF = "②"
            Else
                selectCalcKbnF = "③"
            End If
        End If
        row.SelectCalcKbnX = selectCalcKbnF
        shohizeigakuOutputDs3.C_ZaiShZeigakuOutput3After201910.Rows.Add(row)
        Return shohizeigakuOutputDs3
    End Function

    '指定の税率区分でフィルタし、同じ課税区分の積み上げ消費税を返す
    Private Function GetTotalShohizeiByKazeiKbn(ByVal zeiritsuKbn As String, _
                                                ByVal kazeiKbn As Integer, _
                                                ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData) As Decimal
        ' The result is zero when no row matches. Otherwise it is the sum of inclusive, exclusive
        ' and tax amounts over every row with this rate class and category. Example: rows
        ' 1,100/0/0 and 0/500/50 give 1,650.
        GetTotalShohizeiByKazeiKbn = Decimal.Zero

        ' 課税区分の集計行を取得
        Dim kazeiKbnKeikaRow() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        ' The rate class is quoted as text in the filter, while the category is compared as a
        ' number.
        kazeiKbnKeikaRow = CType(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("ZeiritsuKbn = '{0}' and KazeiKbn = {1}", zeiritsuKbn, kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
        If kazeiKbnKeikaRow.Length <> 0 Then
            Dim uchizei As Decimal = Decimal.Zero
            Dim sotozei As Decimal = Decimal.Zero
            Dim hikazei As Decimal = Decimal.Zero
            '課税区分別に合計を計算
            For kazeiKbnKeikaNo = 0 To kazeiKbnKeikaRow.Length - 1
                uchizei += kazeiKbnKeikaRow(kazeiKbnKeikaNo).ZeikomiKingaku
                sotozei += kazeiKbnKeikaRow(kazeiKbnKeikaNo).ZeinukiKingaku
                hikazei += kazeiKbnKeikaRow(kazeiKbnKeikaNo).ZeigakuKingaku

            Next kazeiKbnKeikaNo
            Return uchizei + sotozei + hikazei
        End If
    End Function

    '指定の課税区分でフィルタし、その他金額押し込み行の金額を返す
    Private Function GetSonotaKingakkuByKazeiKbn(ByVal kazeiKbn As Integer,
                                                ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, Optional ByVal zeiritsuKbn As String = "") As Decimal
        ' This sums SonotaKingakku over the matching rows, and an empty rate class includes every
        ' class. Every caller in this class passes a rate class.
        GetSonotaKingakkuByKazeiKbn = Decimal.Zero

        ' 課税区分の集計行を取得
        Dim kazeiKbnKeikaRows() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        If zeiritsuKbn = "" Then
            kazeiKbnKeikaRows = CType(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("KazeiKbn = {0}", kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
        Else
            kazeiKbnKeikaRows = CType(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("ZeiritsuKbn = '{0}' and KazeiKbn = {1}", zeiritsuKbn, kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())
        End If
        If kazeiKbnKeikaRows.Length <> 0 Then
            '課税区分別に合計を計算
            For rowCount = 0 To kazeiKbnKeikaRows.Length - 1
                GetSonotaKingakkuByKazeiKbn += kazeiKbnKeikaRows(rowCount).SonotaKingakku
            Next
        End If
    End Function

    ''' <summary>
    ''' Returns the name of the first JigyoKbn1 to 6 flagged True, or an empty string when none
    ''' is flagged. Example: JigyoKbn3 and JigyoKbn5 both True give JigyoName3. JigyobunruiKbn
    ''' True gives the fixed multiple-business text instead.
    ''' </summary>
    Private Function GetKomonsakiInfoJigyoName(ByVal komonsakiInfoRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow) As String
        GetKomonsakiInfoJigyoName = ""
        If komonsakiInfoRow.JigyobunruiKbn = False Then
            For jigyoNo As Integer = 1 To 6
                If NullReplace.NBool(komonsakiInfoRow.Item(String.Format("JigyoKbn{0}", jigyoNo))) = True Then
                    GetKomonsakiInfoJigyoName = NullReplace.NStr(komonsakiInfoRow.Item(String.Format("JigyoName{0}", jigyoNo)))
                    Exit For
                End If
            Next
        Else
            GetKomonsakiInfoJigyoName = "複数事業を選択"
        End If
    End Function

    ''' <summary>
    ''' This is the same rule as GetKomonsakiInfoJigyoName, read from the early-info row.
    ''' </summary>
    Private Function GetKomonsakiEarlyShohizeiInfoJigyoName(ByVal komonsakiEarlyShohizeiInfoRow As CmmKomonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfoRow) As String
        GetKomonsakiEarlyShohizeiInfoJigyoName = ""
        If komonsakiEarlyShohizeiInfoRow.JigyobunruiKbn = False Then
            For jigyoNo As Integer = 1 To 6
                If NullReplace.NBool(komonsakiEarlyShohizeiInfoRow.Item(String.Format("JigyoKbn{0}", jigyoNo))) = True Then
                    GetKomonsakiEarlyShohizeiInfoJigyoName = NullReplace.NStr(komonsakiEarlyShohizeiInfoRow.Item(String.Format("JigyoName{0}", jigyoNo)))
                    Exit For
                End If
            Next
        Else
            GetKomonsakiEarlyShohizeiInfoJigyoName = "複数事業を選択"
        End If
    End Function

    ''' <summary>
    ''' Returns True only when the first table has at least one row. Other tables are not
    ''' examined.
    ''' </summary>
    Private Function HasRecordCheck(ByVal ds As DataSet) As Boolean
        HasRecordCheck = False
        ds = ds
        ' AndAlso stops at the first failing test, so Tables(0) is read only after the table count
        ' is known to be nonzero.
        If ds IsNot Nothing AndAlso _
            ds.Tables IsNot Nothing AndAlso _
            ds.Tables.Count <> 0 AndAlso _
            ds.Tables(0).Rows IsNot Nothing AndAlso _
            ds.Tables(0).Rows.Count <> 0 Then
            HasRecordCheck = True
        End If
    End Function

    ''' <summary>
    ''' Only the flag changes. Anything already set on the result, such as OutputStyleDs, is
    ''' returned with it.
    ''' </summary>
    Private Function MakeErrorResultData(ByVal resultData As ZaiShZeigakuOutputData) As ZaiShZeigakuOutputData
        resultData.OutputDataFlg = False
        Return resultData
    End Function

    ''' <summary>
    ''' This returns the ex-tax base of one category in one rate class. Inclusive amounts are
    ''' converted at zeiritsu and exclusive amounts are added unchanged. No matching rows give zero.
    ''' </summary>
    Private Function GetShohizeiByKazeiKbn(ByVal zeiritsuKbn As String, _
                                           ByVal zeiritsu As Decimal, _
                                           ByVal kazeiKbn As Integer, _
                                           ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData) As Decimal
        GetShohizeiByKazeiKbn = Decimal.Zero

        ' 課税区分の集計行を取得
        Dim kazeiKbnKeikaRow() As CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow
        kazeiKbnKeikaRow = CType(totalShohizeiDenpyoKekkaInfoDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.Select(String.Format("ZeiritsuKbn = '{0}' and KazeiKbn = {1}", zeiritsuKbn, kazeiKbn)), CZaiTotalShohizeiDenpyoKekkaInfoData.C_ZaiTotalShohizeiDenpyoKekkaInfoRow())

        If kazeiKbnKeikaRow.Length <> 0 Then
            Dim uchizei As Decimal = Decimal.Zero
            Dim sotozei As Decimal = Decimal.Zero
            '課税区分別に合計を計算
            For rowCount = 0 To kazeiKbnKeikaRow.Length - 1
                sotozei += kazeiKbnKeikaRow(rowCount).ZeinukiKingaku
                uchizei += kazeiKbnKeikaRow(rowCount).ZeikomiKingaku
            Next
            ' Tax-inclusive amounts are summed first and converted to an ex-tax base once,
            ' rounded down to whole units, and ex-tax amounts are then added unchanged.
            ' ZeigakuKingaku is ignored here. At rate 8, inclusive 10,801 gives 1,080,100 /
            ' 108 = 10,000.9, which becomes 10,000. With ex-tax 2,000 the result is 12,000.
            Return Math.RoundDown(uchizei * 100 / (100 + zeiritsu), 0) + sotozei
        End If
    End Function

    ''' <summary>
    ''' Negative amounts become zero, so a class with only negative tax counts as absent in the
    ''' column F tests.
    ''' </summary>
    Private Function CheckUnderZero(ByVal value As Decimal) As Decimal
        If value < Decimal.Zero Then
            Return Decimal.Zero
        End If
        Return value
    End Function

    ''' <summary>
    ''' Returns True when Shohizei{n}A, B and C are all DBNull, for example Shohizei3A to
    ''' Shohizei3C. A stored zero counts as present.
    ''' </summary>
    Private Function IsAllNullJigyoShohizei(ByVal targetRow As DataRow, _
                                            ByVal jigyoNo As Integer) As Boolean
        Dim result As Boolean = True

        For Each jigyoBunrui As String In {"A", _
                                           "B", _
                                           "C"}
            If Not targetRow.IsNull(String.Format("Shohizei{0}{1}", jigyoNo, jigyoBunrui)) Then
                result = False
                Exit For
            End If
        Next

        Return result
    End Function

End Class
