' Recalculates stored account balances and rebuilds the ShikinGuri actuals for the client in the
' user context. ZandakaReCalc and ZandakaRecalcOnly turn a calendar month into a Tsukisu and pass
' it to ZaiFw2ZandakaCalcLogicDac.ZandakaCalc. ZandakaReCalc also owns the connection and
' transaction and first updates journal tax amounts, while NenIkkatsuFurikaeCalc calls the same
' DAC method with its own arguments. YokukiKishuZanCalc works on in-memory datasets, setting each
' next-period KishuZandaka from this period's Zandaka13 plus a profit figure built from YosoKbn
' range totals. ShikinguriCalc reads journal rows, pairs voucher sides that pass through fixed
' accounts, attaches ShikinGuriCode values, sums them per month through SumKingaku and replaces
' the stored ShikinGuri rows, with the basicInfoData field carrying the basic-info dataset from
' its load to its final update.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' Each instance holds basicInfoData, so a ShikinguriCalc call on one instance reuses a basic-info
''' dataset left by an earlier call that exited before its final update.
''' </summary>
Public Class ZaiFw2ZandakaCalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Compared with KessanKbn on journal rows; such rows are moved to month 13 in ShikinguriCalc
    ''' and are the only rows SumKingaku counts in the month-13 slot.
    ''' </summary>
    Private Const KessanKbnHonKessan As String = "2"                '本決算区分
    ''' <summary>
    ''' Compared with Komonsaki.Kubun; in YokukiKishuZanCalc a Kubun equal to neither value leaves
    ''' the profit at 0, and the balance loops treat it like HojinKojinKbnKojin because they only
    ''' test for HojinKojinKbnHojin.
    ''' </summary>
    Private Const HojinKojinKbnHojin As Integer = 0
    Private Const HojinKojinKbnKojin As Integer = 1
    ''' <summary>
    ''' Matched against BSPLKbn; accounts with this value get a next-period opening balance of 0.
    ''' </summary>
    Private Const BSPLKbnP As String = "P"
    ''' <summary>
    ''' Passed as the second argument of every DAC ZandakaCalc call here, and used as the month
    ''' number of KessanKbn "2" rows and of the settlement slot in SumKingaku.
    ''' </summary>
    Private Const Kessantsuki As Integer = 13   '決算月の月数
    Private Const YokukiCalcStartTsukisu As Integer = 1     '翌期順次繰り越し計算対象開始
    Private Const YokukiCalcEndTsukisu As Integer = 3       '翌期順次繰り越し計算対象終了
    ''' <summary>
    ''' Passed by NenIkkatsuFurikaeCalc in the third, fourth and sixth DAC arguments, where
    ''' ZandakaReCalc and ZandakaRecalcOnly pass 1, 3 and 1.
    ''' </summary>
    Private Const YokukiNotCalc As Integer = -1     '翌期順次繰り越し計算対象外
    ''' <summary>
    ''' Passed by NenIkkatsuFurikaeCalc as the eighth DAC argument; the other two balance methods
    ''' pass 0 there.
    ''' </summary>
    Private Const CalcModeNenIkkatsu As Integer = 1 '年一括帳簿繰越計算モード

    ''' <summary>
    ''' Loaded by ShikinguriCalc only when Nothing, and disposed and reset to Nothing after its
    ''' final update, so a completed run makes the next call read fresh data.
    ''' </summary>
    Private basicInfoData As ZaiBasicInfoData       '財務基本情報データ

    ''' <summary>財務残高再計算</summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="calcStartMonth">再計算開始月（当初の月）</param>
    ''' <param name="actionKinoKbn">アクション機能区分</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    Public Sub ZandakaReCalc(ByVal userContext As UserContextData, _
                             ByVal calcStartMonth As Integer, _
                             ByVal actionKinoKbn As String, _
                             Optional ByVal con As SqlConnection = Nothing, _
                             Optional ByVal trans As SqlTransaction = Nothing, _
                             Optional ByVal dataVersion As Integer = 0)

        ' Runs UpdateShiwakeZeigaku and then the DAC balance calculation on one connection and
        ' transaction, so the calculation sees the updated tax amounts and both are undone
        ' together on failure. A connection is created on the name Pap05DB only when the caller
        ' passed none.
        Dim cn As SqlConnection = Nothing
        Dim tr As SqlTransaction
        ' The DAC works with Tsukisu rather than calendar months, so calcStartMonth is converted
        ' before anything runs; the same value goes to the DAC as both the first and fifth
        ' argument.
        Dim calcStartTsukisu As Integer = New ZaiFwTsukisuCalcLogic().ConvertTsukiToTsukisu(userContext, 1, calcStartMonth)
        Dim zandakaCalcLogic As New Fw2.DataAccess.ZaiFw2ZandakaCalcLogicDac

        Try
            'コネクションとトランザクションを作成
            If con Is Nothing Then
                cn = Connection.Create("Pap05DB")
                cn.Open()
                tr = cn.BeginTransaction()
            Else
                ' With a caller connection, trans is used as given, or one is begun on it
                ' when none is passed; the connection stays open afterwards.
                cn = con
                tr = If(trans, cn.BeginTransaction())
            End If

            Try
                '対象の科目の仕訳の税額を更新
                zandakaCalcLogic.UpdateShiwakeZeigaku(userContext, actionKinoKbn, cn, tr, dataVersion)
                '残高計算 SPZAN_CALC
                zandakaCalcLogic.ZandakaCalc(userContext, _
                                          calcStartTsukisu, Kessantsuki, 1, 3, calcStartTsukisu, 1, 0, _
                                          cn, tr, dataVersion)

                ' Only a transaction begun in this method is committed; a passed transaction is
                ' left for the caller to commit. A connection passed without a transaction gets
                ' one begun above, and that one is committed here as well.
                If trans Is Nothing Then
                    tr.Commit()
                End If

            Catch ex As Exception
                ' Rolls back whichever transaction is in use, including one the caller passed,
                ' then rethrows the original exception.
                tr.Rollback()
                Throw
            End Try

        Catch ex As Exception
            Throw

        Finally
            ' A caller's connection is left open; only one created above is closed and disposed,
            ' and this also runs when Open or BeginTransaction threw.
            If con Is Nothing Then
                If Not cn Is Nothing Then
                    cn.Close()
                    cn.Dispose()
                End If
            End If

            zandakaCalcLogic = Nothing
        End Try
    End Sub

    ''' <summary>財務残高計算</summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="calcStartMonth">再計算開始月（当初の月）</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never), _
    Obsolete("このメソッドは通信、顧問先データ取込時専用です。財務ソリューションでは引数に[ActionKinoKbn]があるメソッドを使用してください。")> _
    Public Sub ZandakaCalc(ByVal userContext As UserContextData, _
                           ByVal calcStartMonth As Integer, _
                           Optional ByVal con As SqlConnection = Nothing, _
                           Optional ByVal trans As SqlTransaction = Nothing, _
                           Optional ByVal dataVersion As Integer = 0)

        ' Forwards with the action kind "90", so connection, transaction and commit behave exactly
        ' as in ZandakaReCalc.
        ZandakaReCalc(userContext, calcStartMonth, "90", con, trans, dataVersion)
    End Sub

    ''' <summary>翌期繰越残高の計算</summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="yokukiKishuZanCalcInfo">翌期繰越残高計算情報</param>
    Public Function YokukiKishuZanCalc(ByVal userContext As UserContextData, _
                                       ByVal yokukiKishuZanCalcInfo As ZaiFw2YokukiKishuZanCalcInfoData) _
                                       As ZaiFw2YokukiKishuZanCalcInfoData

        ' Builds four YosoKbn prefix lists and two single prefixes from the M_ZaiYosoShikibetsu
        ' rows, derives the profit from month-13 totals, then writes KishuZandaka on each
        ' next-period account and sub-account row that has a matching current-period row.
        ' Next-period rows without a match keep their KishuZandaka, and current-period rows
        ' without a next-period row are skipped. The YosoShikibetsu lookup is the only database
        ' read.
        Dim fusaiJunshisanTotal As Decimal = 0      '負債・純資産の合計
        Dim jigyonushiKariTotal As Decimal = 0      '事業主借の合計
        Dim jigyonushiKashiTotal As Decimal = 0     '事業主貸の合計
        Dim kurikoshiRiekiJoyokin As String = Nothing
        Dim Motoirekin As String = Nothing
        Dim rangeShisanList As ArrayList
        Dim rangeFusaiJunshisanList As ArrayList
        Dim rangejigyonushiKashiList As ArrayList
        Dim rangejigyonushiKariList As ArrayList
        Dim kessanTotalRieki As Decimal = 0       '決算時純利益
        Dim shisanTotal As Decimal = 0            '資産の合計

        Dim tokiKanjoKamokuZandakaData As CZaiKamokuZandakaData
        Dim tokiHojoKamokuZandakaData As CZaiKamokuZandakaData
        Dim yokukiKanjoKamokuZandakaData As CZaiKamokuZandakaData
        Dim yokukiHojoKamokuZandakaData As CZaiKamokuZandakaData

        Dim resultInfo As New ZaiFw2YokukiKishuZanCalcInfoData

        tokiKanjoKamokuZandakaData = yokukiKishuZanCalcInfo.TokiKanjoKamokuZandakaDs
        tokiHojoKamokuZandakaData = yokukiKishuZanCalcInfo.TokiHojoKamokuZandakaDs
        yokukiKanjoKamokuZandakaData = yokukiKishuZanCalcInfo.YokukiKanjoKamokuZandakaDs
        yokukiHojoKamokuZandakaData = yokukiKishuZanCalcInfo.YokukiHojoKamokuZandakaDs

        Dim yosoData As ZaiYosoShikibetsuData
        Dim yosoBusiness As New ZaiYosoShikibetsuDac

        'データセットの取得
        yosoData = CType(yosoBusiness.SelectInfo(userContext.JimushoID, _
                                                 userContext.Komonsaki.NaibuID, _
                                                 Nothing, Nothing, 0), ZaiYosoShikibetsuData)
        yosoBusiness = Nothing

        Dim dr() As DataRow
        ' An ID may have several rows; every YosoKbn is kept as a prefix, matched later with Like
        ' 'x%' in GetSummaryZandaka13 and with StartsWith in IsKishuZandakaZero.
        dr = CType(yosoData.M_ZaiYosoShikibetsu, DataTable).Select("YosoShikibetsuID = 'RangeShisan'")
        rangeShisanList = New ArrayList
        If 0 < dr.Length Then
            For i As Integer = 0 To dr.Length - 1
                rangeShisanList.Add(NullReplace.NStr(dr(i)("YosoKbn")))
            Next
        End If
        dr = CType(yosoData.M_ZaiYosoShikibetsu, DataTable).Select("YosoShikibetsuID = 'RangeFusaiJunshisan'")
        rangeFusaiJunshisanList = New ArrayList
        If 0 < dr.Length Then
            For i As Integer = 0 To dr.Length - 1
                rangeFusaiJunshisanList.Add(NullReplace.NStr(dr(i)("YosoKbn")))
            Next
        End If

        dr = CType(yosoData.M_ZaiYosoShikibetsu, DataTable).Select("YosoShikibetsuID = 'RangeJigyonushiKashi'")
        rangejigyonushiKashiList = New ArrayList
        If 0 < dr.Length Then
            For i As Integer = 0 To dr.Length - 1
                rangejigyonushiKashiList.Add(NullReplace.NStr(dr(i)("YosoKbn")))
            Next
        End If

        dr = CType(yosoData.M_ZaiYosoShikibetsu, DataTable).Select("YosoShikibetsuID = 'RangeJigyonushiKari'")
        rangejigyonushiKariList = New ArrayList
        If 0 < dr.Length Then
            For i As Integer = 0 To dr.Length - 1
                rangejigyonushiKariList.Add(NullReplace.NStr(dr(i)("YosoKbn")))
            Next
        End If

        '繰越利益剰余金
        dr = CType(yosoData.M_ZaiYosoShikibetsu, DataTable).Select("YosoShikibetsuID = 'KurikoshiRiekiJoyokin'")

        ' Only the first row with this ID is used; any further rows are ignored.
        If 0 < dr.Length Then
            kurikoshiRiekiJoyokin = NullReplace.NStr(dr(0)("YosoKbn"))
        End If

        '元入金
        dr = CType(yosoData.M_ZaiYosoShikibetsu, DataTable).Select("YosoShikibetsuID = 'Motoirekin'")

        If 0 < dr.Length Then
            Motoirekin = NullReplace.NStr(dr(0)("YosoKbn"))
        End If

        ' The prefixes have already been copied into the lists and strings, so the dataset is not
        ' needed past this point.
        If Not yosoData Is Nothing Then
            yosoData.Dispose()
            yosoData = Nothing
        End If

        '決算時純利益の計算（個人の場合は事業主貸・事業主借を考慮）
        If userContext.Komonsaki.Kubun = HojinKojinKbnHojin Then
            ' For HojinKojinKbnHojin the profit is the RangeShisan total minus the
            ' RangeFusaiJunshisan total, both summed from Zandaka13 with the sign rules of
            ' GetSummaryZandaka13.
            shisanTotal = GetSummaryZandaka13(tokiKanjoKamokuZandakaData, rangeShisanList)
            fusaiJunshisanTotal = GetSummaryZandaka13(tokiKanjoKamokuZandakaData, rangeFusaiJunshisanList)
            kessanTotalRieki = shisanTotal - fusaiJunshisanTotal
        ElseIf userContext.Komonsaki.Kubun = HojinKojinKbnKojin Then
            ' For HojinKojinKbnKojin the RangeJigyonushiKashi total comes off the RangeShisan side
            ' and the RangeJigyonushiKari total off the RangeFusaiJunshisan side: 1000 and 100
            ' against 700 and 50 give 900 - 650 = 250.
            jigyonushiKashiTotal = GetSummaryZandaka13(tokiKanjoKamokuZandakaData, rangejigyonushiKashiList)
            shisanTotal = GetSummaryZandaka13(tokiKanjoKamokuZandakaData, rangeShisanList)
            jigyonushiKariTotal = GetSummaryZandaka13(tokiKanjoKamokuZandakaData, rangejigyonushiKariList)
            fusaiJunshisanTotal = GetSummaryZandaka13(tokiKanjoKamokuZandakaData, rangeFusaiJunshisanList)
            kessanTotalRieki = (shisanTotal - jigyonushiKashiTotal) - (fusaiJunshisanTotal - jigyonushiKariTotal)
        End If

        ' 勘定科目の翌期期首残高
        For i As Integer = 0 To tokiKanjoKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1

            Dim zandakaDataRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            ' Filters on the KamokuNaibuID of the current-period row; only the first next-period
            ' row found is updated.
            zandakaDataRows = CType(yokukiKanjoKamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", tokiKanjoKamokuZandakaData.C_ZaiKamokuZandaka(i).KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            If 0 < zandakaDataRows.Length Then

                If userContext.Komonsaki.Kubun = HojinKojinKbnHojin Then

                    ' The account whose YosoKbn starts with the KurikoshiRiekiJoyokin prefix
                    ' absorbs the profit: a Zandaka13 of 300 with a profit of 250 opens the next
                    ' period at 550.
                    If zandakaDataRows(0).YosoKbn.StartsWith(kurikoshiRiekiJoyokin) Then

                        zandakaDataRows(0).KishuZandaka = tokiKanjoKamokuZandakaData.C_ZaiKamokuZandaka(i).Zandaka13 + kessanTotalRieki

                    ElseIf zandakaDataRows(0).BSPLKbn.Equals(BSPLKbnP) Then
                        ' P rows open at 0, so only the remaining accounts carry their Zandaka13
                        ' forward.
                        zandakaDataRows(0).KishuZandaka = 0

                    Else
                        '上記以外の場合
                        '決算時残高（13ヶ月目）を設定
                        zandakaDataRows(0).KishuZandaka = tokiKanjoKamokuZandakaData.C_ZaiKamokuZandaka(i).Zandaka13

                    End If
                Else

                    ' For any Kubun other than HojinKojinKbnHojin the Motoirekin prefix account
                    ' takes the profit instead, using the profit computed with the JigyonushiKashi
                    ' and JigyonushiKari totals removed.
                    If zandakaDataRows(0).YosoKbn.StartsWith(Motoirekin) Then

                        zandakaDataRows(0).KishuZandaka = tokiKanjoKamokuZandakaData.C_ZaiKamokuZandaka(i).Zandaka13 + kessanTotalRieki

                    Else
                        ' P accounts and accounts under a JigyonushiKashi or JigyonushiKari prefix
                        ' open at 0; every other account carries its Zandaka13 unchanged.
                        If IsKishuZandakaZero(zandakaDataRows(0).BSPLKbn, zandakaDataRows(0).YosoKbn, rangejigyonushiKashiList, rangejigyonushiKariList) Then
                            zandakaDataRows(0).KishuZandaka = 0

                        Else
                            zandakaDataRows(0).KishuZandaka = tokiKanjoKamokuZandakaData.C_ZaiKamokuZandaka(i).Zandaka13
                        End If
                    End If
                End If
            End If

        Next

        ' 補助科目の翌期期首残高
        For i As Integer = 0 To tokiHojoKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1

            Dim kamokuNaibuID As Integer = tokiHojoKamokuZandakaData.C_ZaiKamokuZandaka(i).KamokuNaibuID
            Dim hojoNaibuID As Integer = tokiHojoKamokuZandakaData.C_ZaiKamokuZandaka(i).HojoNaibuID
            Dim zandakaDataRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            ' Sub-accounts are matched on both KamokuNaibuID and HojoNaibuID, and again only the
            ' first match is updated.
            zandakaDataRows = CType(yokukiHojoKamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID = {1}", tokiHojoKamokuZandakaData.C_ZaiKamokuZandaka(i).KamokuNaibuID, tokiHojoKamokuZandakaData.C_ZaiKamokuZandaka(i).HojoNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            If 0 < zandakaDataRows.Length Then

                ' Sub-account rows never receive the profit: for HojinKojinKbnHojin only the P
                ' test applies, and for other clients the same zero rule as for accounts.
                If userContext.Komonsaki.Kubun = HojinKojinKbnHojin Then
                    If zandakaDataRows(0).BSPLKbn.Equals(BSPLKbnP) Then
                        zandakaDataRows(0).KishuZandaka = 0

                    Else
                        '上記以外の場合
                        '決算時残高（13ヶ月目）を設定
                        zandakaDataRows(0).KishuZandaka = tokiHojoKamokuZandakaData.C_ZaiKamokuZandaka(i).Zandaka13

                    End If
                Else

                    If IsKishuZandakaZero(zandakaDataRows(0).BSPLKbn, zandakaDataRows(0).YosoKbn, rangejigyonushiKashiList, rangejigyonushiKariList) Then

                        zandakaDataRows(0).KishuZandaka = 0

                    Else
                        zandakaDataRows(0).KishuZandaka = tokiHojoKamokuZandakaData.C_ZaiKamokuZandaka(i).Zandaka13

                    End If
                End If
            End If
        Next

        rangeShisanList = Nothing
        rangeFusaiJunshisanList = Nothing
        rangejigyonushiKashiList = Nothing
        rangejigyonushiKariList = Nothing

        ' The result carries the datasets taken from the input, with the next-period KishuZandaka
        ' values set above.
        With resultInfo
            .TokiKanjoKamokuZandakaDs = tokiKanjoKamokuZandakaData
            .TokiHojoKamokuZandakaDs = tokiHojoKamokuZandakaData
            .YokukiKanjoKamokuZandakaDs = yokukiKanjoKamokuZandakaData
            .YokukiHojoKamokuZandakaDs = yokukiHojoKamokuZandakaData
        End With
        Return resultInfo
    End Function

    ''' <summary>年一括繰越帳簿の作成の翌期繰越金額の計算処理.</summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Sub NenIkkatsuFurikaeCalc(ByVal userContext As UserContextData)
        Dim zandakaCalcLogicDac As ZaiFw2ZandakaCalcLogicDac
        zandakaCalcLogicDac = New ZaiFw2ZandakaCalcLogicDac

        ' Puts Kessantsuki in the first, second and fifth arguments where the other callers pass
        ' the start Tsukisu, 13 and the start Tsukisu. With Nothing for connection and
        ' transaction, this method opens, commits or rolls back nothing itself.
        zandakaCalcLogicDac.ZandakaCalc(userContext, _
                                  Kessantsuki, Kessantsuki, YokukiNotCalc, YokukiNotCalc, Kessantsuki, YokukiNotCalc, CalcModeNenIkkatsu, _
                                  Nothing, Nothing, 0)

    End Sub

    ''' <summary>資金繰り計算</summary>
    ''' <param name="userContext">ユーザー情報</param>
    Public Sub ShikinguriCalc(ByVal userContext As UserContextData)

        ' Steps run in a fixed order: load basic info and the months to total, give each journal
        ' row a period and month, split vouchers that touch fixed accounts, attach ShikinGuriCode
        ' values, clear and refill the monthly actual columns, drop empty rows, then delete and
        ' insert the stored rows and clear ShikinGuriKeisanKbn. Exits without writing anything
        ' when no month can be found.
        Dim isDataAvalable As Boolean
        Dim Business2 As ZaiBasicInfoDac

        ' A basicInfoData already set on this instance is reused without rereading.
        If basicInfoData Is Nothing Then
            Dim Business As New ZaiBasicInfoDac
            basicInfoData = CType(Business.SelectInfo(userContext.JimushoID, _
                                                      userContext.Komonsaki.NaibuID, _
                                                      Nothing, Nothing, 0), ZaiBasicInfoData)
            Business = Nothing
        End If

        Dim groupRowCount As Integer
        Dim groupDenpyoNumber As Integer
        Dim groupKessanKbn As String = Nothing
        Dim beforeRow As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow
        Dim shikinGuriShukeiBefore As CZaiShikinGuriShukeiData
        Dim eof As Integer
        Dim groupTsukisu As Integer
        Dim tokiKikbn As Integer = 0
        Dim tokiTsuki As Integer = 0
        Dim koteiKamokuCount As Integer
        Dim beforeSkip As Boolean
        Dim zaiFwKanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        Dim gyoshuKbn As String = Nothing
        Dim kamokuCount As Integer
        Dim koteiKamokuNaibuID() As Integer
        Dim kanjoKamoku As ZaiKanjoKamokuData
        Dim motoShiwakeRows() As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow = Nothing
        Dim motoRowsToki() As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow = Nothing
        Dim koteiKamokuMaxIndex As Integer
        Dim shikinGuriShukeiDataToki() As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow
        Dim shikinGuriDataRow As ZaiShikinGuriData.M_ZaiShikinGuriRow
        Dim shukeiKaishiTsukiToki As Integer = 0
        Dim shukeiKaishiTsukiYokuki As Integer = 0

        If Not basicInfoData Is Nothing Then
            ' Without a basic-info row both months stay 0 and the method exits below, so later
            ' code can rely on row 0 for gyoshuKbn and for the final ShikinGuriKeisanKbn update.
            If 0 < basicInfoData.M_ZaiBasicInfo.Count Then
                gyoshuKbn = basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn
                shukeiKaishiTsukiToki = basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiToki
                shukeiKaishiTsukiYokuki = basicInfoData.M_ZaiBasicInfo(0).SaishuShoriTsukiYokuki
            End If
        End If

        ' A stored calendar month of 0 in both periods means nothing to total. This exit and the
        ' one after the month lookups leave basicInfoData loaded.
        If shukeiKaishiTsukiToki = 0 AndAlso shukeiKaishiTsukiYokuki = 0 Then
            Exit Sub
        End If

        Dim shikinForward As Integer = 0
        Dim shikinGuriShukeiRows() As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow
        Dim shikinGuriDac As ZaiFw2ShikinGuriDac
        Dim shikinGuriData As ZaiShikinGuriData
        Dim shikinGuriShukeiDataWithName As CZaiShikinGuriShukeiData
        Dim shiwakeDenpyoDac As ZaiFw2ShiwakeDenpyoDac
        Dim kanjoKamokuKohei As ZaiKanjoKamokuData
        Dim koteiKamokuCountKohei As Integer
        Dim workShikinGuriShukeiDataWithCode As CZaiShikinGuriShukeiData
        Dim kamokuRows As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow
        Dim motoTempZaiShikinGuriShukeiData As CZaiShikinGuriShukeiData
        Dim copyToki As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow
        Dim postTempZaiShikinGuriShukeiData As CZaiShikinGuriShukeiData
        Dim tempShikinGuriShukeiDataRow As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow
        Dim workShikinGuriShukeiData As CZaiShikinGuriShukeiData
        Dim workShikinGuriShukeiDataRow As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow

        Dim tokiTsukisuCount As Integer = 0
        Dim tokiShukeiStartDate As Date
        Dim tokiShukeiStartTsuki As Integer = 0
        Dim tokiShukeiEndDate As Date
        Dim tokiShukeiEndTsuki As Integer
        Dim tokiSortNumber As Integer
        Dim tokiTsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing

        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        Dim tsukisuData As CZaiTsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, 1)
        tsukisuCalcLogic = Nothing

        Dim shikinGuriShukeiData As CZaiShikinGuriShukeiData
        Dim yokukiTsukisuCount As Integer = 0
        Dim yokukiShukeiStartDate As Date
        Dim yokukiShukeiStartTsuki As Integer = 0
        Dim yokukiShukeiEndDate As Date
        Dim yokukiShukeiEndTsuki As Integer
        Dim yokukiSortNumber As Integer
        Dim yokukiTsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = Nothing
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        '当期の集計対象の月数を取得
        If Not shukeiKaishiTsukiToki = 0 Then
            ' Current-period months have Kikbn 1 and next-period months Kikbn 0, and only months
            ' with ShiwakeInputUmu 1 are used. This lookup finds the month matching the stored
            ' calendar month to get its SortNumber.
            tokiTsukisuRows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Kikbn = 1 And ShiwakeInputUmu = 1 AND Tsuki = " & shukeiKaishiTsukiToki, "SortNumber")), CZaiTsukisuData.C_ZaiTsukisuRow())

            If 0 < tokiTsukisuRows.Length Then
                tokiShukeiEndTsuki = tokiTsukisuRows(0).Tsukisu
                tokiShukeiEndDate = tokiTsukisuRows(0).KikanTo
                tokiSortNumber = tokiTsukisuRows(0).SortNumber
                ' shikinForward ends as 1 when only the current period has months, 2 when both do
                ' and 0 when only the next period does; the same value goes to the journal read,
                ' the ShikinGuri read and the delete.
                shikinForward = 1

                ' All input months up to that SortNumber form the current-period range: the first
                ' row gives the start Tsukisu and KikanFrom, and the row count is how many
                ' ShikinGuriJisseki columns are rebuilt.
                tokiTsukisuRows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Kikbn = 1 And ShiwakeInputUmu = 1 AND SortNumber <= " & tokiSortNumber, "SortNumber")), CZaiTsukisuData.C_ZaiTsukisuRow())
                tokiShukeiStartTsuki = tokiTsukisuRows(0).Tsukisu
                tokiShukeiStartDate = tokiTsukisuRows(0).KikanFrom
                tokiTsukisuCount = tokiTsukisuRows.Length
            End If
        End If

        '翌期の集計対象の月数を取得
        If Not shukeiKaishiTsukiYokuki = 0 Then
            yokukiTsukisuRows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Kikbn = 0 AND ShiwakeInputUmu = 1 AND Tsuki = " & shukeiKaishiTsukiYokuki, "SortNumber")), CZaiTsukisuData.C_ZaiTsukisuRow())

            If 0 < yokukiTsukisuRows.Length Then
                yokukiShukeiEndTsuki = yokukiTsukisuRows(0).Tsukisu
                yokukiShukeiEndDate = yokukiTsukisuRows(0).KikanTo
                yokukiSortNumber = yokukiTsukisuRows(0).SortNumber

                ' A next-period match turns an earlier 1 into 2, or sets 0 when the current period
                ' found nothing.
                If 0 < tokiTsukisuCount Then
                    shikinForward = 2
                Else
                    shikinForward = 0
                End If

                '集計開始の月で集計開始と集計終了を求める
                yokukiTsukisuRows = CType(tsukisuData.C_ZaiTsukisu.Select(String.Format("Kikbn = 0 And ShiwakeInputUmu = 1 AND SortNumber <= " & yokukiSortNumber, "SortNumber")), CZaiTsukisuData.C_ZaiTsukisuRow())
                yokukiShukeiStartTsuki = yokukiTsukisuRows(0).Tsukisu
                yokukiShukeiStartDate = yokukiTsukisuRows(0).KikanFrom
                yokukiTsukisuCount = yokukiTsukisuRows.Length
            End If
        End If

        If Not tsukisuData Is Nothing Then
            tsukisuData.Dispose()
            tsukisuData = Nothing
        End If

        ' Both lookups finding nothing means no month to rebuild, so nothing is read or written.
        If tokiTsukisuCount = 0 AndAlso yokukiTsukisuCount = 0 Then
            Exit Sub
        End If

        ' One call passes both periods' date ranges with shikinForward; a period that found no
        ' month passes its dates at Date's default value.
        shiwakeDenpyoDac = New ZaiFw2ShiwakeDenpyoDac

        '資金繰り集計の一括処理
        shikinGuriShukeiData = CType(shiwakeDenpyoDac.SelectInfoFw2VShiwakeDenpyoUmu( _
                                                      userContext.JimushoID, _
                                                      userContext.Komonsaki.NaibuID, _
                                                      shikinForward, tokiShukeiStartDate, tokiShukeiEndDate, _
                                                      yokukiShukeiStartDate, yokukiShukeiEndDate, _
                                                      Nothing, Nothing, 0), CZaiShikinGuriShukeiData)
        workShikinGuriShukeiData = New CZaiShikinGuriShukeiData
        ' Each row gets KiKbn and Tsukisu from its date: current-period months are checked first
        ' and a next-period match overrides, so a date inside both ranges counts in the next
        ' period.
        For Each shikinGuriShukeiRow As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow In shikinGuriShukeiData.C_ZaiShikinGuriShukei
            If 0 < tokiTsukisuCount Then
                For i = 0 To tokiTsukisuCount - 1
                    If tokiTsukisuRows(i).KikanFrom <= shikinGuriShukeiRow.DenpyoDate AndAlso _
                       shikinGuriShukeiRow.DenpyoDate <= tokiTsukisuRows(i).KikanTo Then
                        tokiTsuki = tokiTsukisuRows(i).Tsukisu
                        tokiKikbn = 1
                        Exit For
                    End If
                Next i
            End If

            If 0 < yokukiTsukisuCount Then
                For i = 0 To yokukiTsukisuCount - 1
                    If yokukiTsukisuRows(i).KikanFrom <= shikinGuriShukeiRow.DenpyoDate AndAlso _
                       shikinGuriShukeiRow.DenpyoDate <= yokukiTsukisuRows(i).KikanTo Then
                        tokiTsuki = yokukiTsukisuRows(i).Tsukisu
                        tokiKikbn = 0
                        Exit For
                    End If
                Next i
            End If

            '本決算は決算月数を13に変える。
            If shikinGuriShukeiRow.KessanKbn = KessanKbnHonKessan Then
                tokiTsuki = Kessantsuki
            End If

            workShikinGuriShukeiDataRow = workShikinGuriShukeiData.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
            ' ItemArray copies every column value, so the new row differs from the source only in
            ' KiKbn and Tsukisu.
            workShikinGuriShukeiDataRow.ItemArray = shikinGuriShukeiRow.ItemArray
            workShikinGuriShukeiDataRow.KiKbn = tokiKikbn
            workShikinGuriShukeiDataRow.Tsukisu = tokiTsuki

            workShikinGuriShukeiData.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(workShikinGuriShukeiDataRow)

        Next

        ' Current-period rows come first, then by month and input order; the grouping below relies
        ' on rows of one voucher lying next to each other in this order.
        shikinGuriShukeiDataToki = CType(workShikinGuriShukeiData.C_ZaiShikinGuriShukei.Select("", "Kikbn DESC, Tsukisu, InputSortNumber"), CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow())

        zaiFwKanjoKamokuLogic = New ZaiFwKanjoKamokuLogic

        '勘定科目データの取得
        kanjoKamoku = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "FukugoKanjo")
        ' The FukugoKanjo and ShokuchiKanjo accounts together form the fixed list; a lookup
        ' returning Nothing counts as no accounts.
        kanjoKamokuKohei = zaiFwKanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShokuchiKanjo")

        koteiKamokuCount = 0
        If Not kanjoKamoku Is Nothing Then
            koteiKamokuCount = kanjoKamoku.M_ZaiKanjoKamoku.Count
        End If
        koteiKamokuCountKohei = 0
        If Not kanjoKamokuKohei Is Nothing Then
            koteiKamokuCountKohei = kanjoKamokuKohei.M_ZaiKanjoKamoku.Count
        End If

        koteiKamokuMaxIndex = koteiKamokuCount + koteiKamokuCountKohei - 1
        ' Sized to both counts together; with none at all, ReDim to -1 gives an empty array and
        ' every IndexOf below returns -1.
        ReDim koteiKamokuNaibuID(koteiKamokuMaxIndex)
        kamokuCount = 0
        For i = 0 To koteiKamokuCount - 1
            koteiKamokuNaibuID(kamokuCount) = kanjoKamoku.M_ZaiKanjoKamoku(i).KamokuNaibuID
            kamokuCount = kamokuCount + 1
        Next
        For i = 0 To koteiKamokuCountKohei - 1
            koteiKamokuNaibuID(kamokuCount) = kanjoKamokuKohei.M_ZaiKanjoKamoku(i).KamokuNaibuID
            kamokuCount = kamokuCount + 1
        Next

        motoTempZaiShikinGuriShukeiData = New CZaiShikinGuriShukeiData
        postTempZaiShikinGuriShukeiData = New CZaiShikinGuriShukeiData
        beforeSkip = False
        For j = 0 To shikinGuriShukeiDataToki.Length - 1
            ' beforeSkip ends True when exactly one side of the row is a fixed account, since the
            ' second test flips the first. Those rows are grouped for splitting, while rows with
            ' neither side or both sides fixed go straight to postTemp.
            If Array.IndexOf(koteiKamokuNaibuID, shikinGuriShukeiDataToki(j).KariKamokuNaibuID) = -1 Then
                beforeSkip = False
            Else
                beforeSkip = True
            End If

            If Not Array.IndexOf(koteiKamokuNaibuID, shikinGuriShukeiDataToki(j).KashiKamokuNaibuID) = -1 Then
                If beforeSkip = True Then
                    beforeSkip = False
                Else
                    beforeSkip = True
                End If
            End If
            If beforeSkip = True Then
                copyToki = motoTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                copyToki.ItemArray = shikinGuriShukeiDataToki(j).ItemArray
                motoTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(copyToki)
            Else
                tempShikinGuriShukeiDataRow = postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                tempShikinGuriShukeiDataRow.ItemArray = shikinGuriShukeiDataToki(j).ItemArray
                postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(tempShikinGuriShukeiDataRow)
            End If
        Next
        groupTsukisu = 0
        groupDenpyoNumber = 0
        groupRowCount = 0
        eof = 0
        shikinGuriShukeiBefore = New CZaiShikinGuriShukeiData
        ' Groups consecutive rows by Tsukisu, DenpyoNumber and KessanKbn, with the first row
        ' setting the key so it lands in the Else branch. eof 1 means a finished group in
        ' motoShiwakeRows is to be split. eof 2 means the same, plus the current row, which opened
        ' a new group at the last position, is copied on its own.
        For Each motoTempZaiShikinGuriShukeiDataRow As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow In motoTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei
            groupRowCount = groupRowCount + 1
            If groupRowCount = 1 Then
                groupTsukisu = motoTempZaiShikinGuriShukeiDataRow.Tsukisu
                groupDenpyoNumber = motoTempZaiShikinGuriShukeiDataRow.DenpyoNumber
                groupKessanKbn = motoTempZaiShikinGuriShukeiDataRow.KessanKbn
            End If

            If groupTsukisu <> motoTempZaiShikinGuriShukeiDataRow.Tsukisu OrElse Not groupDenpyoNumber = motoTempZaiShikinGuriShukeiDataRow.DenpyoNumber OrElse groupKessanKbn.Equals(motoTempZaiShikinGuriShukeiDataRow.KessanKbn) = False Then
                eof = 1
                groupTsukisu = motoTempZaiShikinGuriShukeiDataRow.Tsukisu
                groupDenpyoNumber = motoTempZaiShikinGuriShukeiDataRow.DenpyoNumber
                groupKessanKbn = motoTempZaiShikinGuriShukeiDataRow.KessanKbn

                '貸借が反対の科目でソート
                motoShiwakeRows = CType(shikinGuriShukeiBefore.C_ZaiShikinGuriShukei.Select("", "KariKamokuCodeChar DESC, KashiKamokuCodeChar DESC, KessanKbn ASC"), CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow())
                ' motoRowsToki refers to the same array as motoShiwakeRows, so amounts drawn down
                ' in one loop are seen by the other; the rows are copies, so motoTemp keeps its
                ' amounts.
                motoRowsToki = motoShiwakeRows

                shikinGuriShukeiBefore = New CZaiShikinGuriShukeiData
                beforeRow = shikinGuriShukeiBefore.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                beforeRow.ItemArray = motoTempZaiShikinGuriShukeiDataRow.ItemArray
                shikinGuriShukeiBefore.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(beforeRow)

                If motoTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.Count = groupRowCount Then
                    eof = 2
                End If
            Else
                eof = 0

                '科目コードごとの資金繰集計作成
                beforeRow = shikinGuriShukeiBefore.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                beforeRow.ItemArray = motoTempZaiShikinGuriShukeiDataRow.ItemArray
                shikinGuriShukeiBefore.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(beforeRow)

                ' The last row closes its own group here, so the final group is split without
                ' waiting for a key change.
                If motoTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.Count = groupRowCount Then
                    eof = 1

                    '貸借が反対の科目でソート
                    motoShiwakeRows = CType(shikinGuriShukeiBefore.C_ZaiShikinGuriShukei.Select("", "KariKamokuCodeChar DESC, KashiKamokuCodeChar DESC, KessanKbn ASC"), CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow())
                    motoRowsToki = motoShiwakeRows

                End If
            End If

            '資金繰集計の金額分解
            If 0 < eof Then
                ' Each row with a non-fixed debit is matched against rows of the same group with a
                ' non-fixed credit, giving rows with the debit row's data, the credit account and
                ' the smaller amount, and both amounts are drawn down. Cash 100 against a fixed
                ' credit, plus a fixed debit of 60 against Sales, gives Cash/Sales 60 and then
                ' Cash with its fixed credit 40.
                For k = 0 To motoShiwakeRows.Length - 1
                    If Array.IndexOf(koteiKamokuNaibuID, motoShiwakeRows(k).KariKamokuNaibuID) = -1 AndAlso _
                       motoShiwakeRows(k).Kingaku <> 0 Then
                        For i = 0 To motoRowsToki.Length - 1
                            If Array.IndexOf(koteiKamokuNaibuID, motoRowsToki(i).KashiKamokuNaibuID) = -1 AndAlso _
                               motoRowsToki(i).Kingaku <> 0 Then
                                tempShikinGuriShukeiDataRow = postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                                tempShikinGuriShukeiDataRow.ItemArray = motoShiwakeRows(k).ItemArray

                                If motoShiwakeRows(k).Kingaku < motoRowsToki(i).Kingaku Then
                                    tempShikinGuriShukeiDataRow.Kingaku = motoShiwakeRows(k).Kingaku
                                    tempShikinGuriShukeiDataRow.KashiKamokuNaibuID = motoRowsToki(i).KashiKamokuNaibuID
                                    motoRowsToki(i).Kingaku = motoRowsToki(i).Kingaku - motoShiwakeRows(k).Kingaku
                                    motoShiwakeRows(k).Kingaku = 0

                                ElseIf motoRowsToki(i).Kingaku < motoShiwakeRows(k).Kingaku Then
                                    tempShikinGuriShukeiDataRow.Kingaku = motoRowsToki(i).Kingaku
                                    tempShikinGuriShukeiDataRow.KashiKamokuNaibuID = motoRowsToki(i).KashiKamokuNaibuID
                                    tempShikinGuriShukeiDataRow.InputSortNumber = motoRowsToki(i).InputSortNumber
                                    motoShiwakeRows(k).Kingaku = motoShiwakeRows(k).Kingaku - motoRowsToki(i).Kingaku
                                    motoRowsToki(i).Kingaku = 0
                                Else
                                    tempShikinGuriShukeiDataRow.Kingaku = motoShiwakeRows(k).Kingaku
                                    tempShikinGuriShukeiDataRow.KashiKamokuNaibuID = motoRowsToki(i).KashiKamokuNaibuID
                                    motoShiwakeRows(k).Kingaku = 0
                                    motoRowsToki(i).Kingaku = 0
                                End If
                                postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(tempShikinGuriShukeiDataRow)

                                If motoShiwakeRows(k).Kingaku = 0 Then
                                    Exit For
                                End If
                            End If
                        Next
                        ' A debit amount left after all credit rows is written with its original
                        ' fixed credit account.
                        If Not motoShiwakeRows(k).Kingaku = 0 Then
                            tempShikinGuriShukeiDataRow = postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                            tempShikinGuriShukeiDataRow.ItemArray = motoShiwakeRows(k).ItemArray
                            postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(tempShikinGuriShukeiDataRow)
                        End If
                    End If
                Next
                ' Credit-side amounts left unmatched are written with their original fixed debit
                ' account.
                For i = 0 To motoRowsToki.Length - 1
                    If Array.IndexOf(koteiKamokuNaibuID, motoRowsToki(i).KashiKamokuNaibuID) = -1 AndAlso _
                       Not motoRowsToki(i).Kingaku = 0 Then
                        tempShikinGuriShukeiDataRow = postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                        tempShikinGuriShukeiDataRow.ItemArray = motoRowsToki(i).ItemArray
                        postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(tempShikinGuriShukeiDataRow)
                    End If
                Next

                ' The single row that opened a new group at the last position is copied without
                ' splitting.
                If eof = 2 Then
                    tempShikinGuriShukeiDataRow = postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                    tempShikinGuriShukeiDataRow.ItemArray = motoTempZaiShikinGuriShukeiDataRow.ItemArray
                    postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(tempShikinGuriShukeiDataRow)
                End If
            End If
        Next

        shikinGuriDac = New ZaiFw2ShikinGuriDac
        '業種区分が2、3の場合は0として扱う
        If gyoshuKbn.Equals("2") OrElse gyoshuKbn.Equals("3") Then
            gyoshuKbn = "0"
        End If
        shikinGuriData = CType(shikinGuriDac.SelectInfoFw2ZaiShikinGuriData( _
                                                      userContext.JimushoID, _
                                                      userContext.Komonsaki.NaibuID, _
                                                      gyoshuKbn, _
                                                      shikinForward, _
                                                      Nothing, Nothing, 0), ZaiShikinGuriData)

        '集計対象月の実績をクリア
        For Each shikinGuriDataToki As ZaiShikinGuriData.M_ZaiShikinGuriRow In shikinGuriData.M_ZaiShikinGuri.Rows
            ' Only the columns of the months being rebuilt are zeroed, in both plain and
            ' KessanNashi forms: start Tsukisu 4 with 3 months clears ShikinGuriJisseki4 to
            ' ShikinGuriJisseki6 and their KessanNashi pairs. Other months keep their stored
            ' values.
            If 0 < tokiTsukisuCount Then
                If shikinGuriDataToki.KiKbn.Equals("1") Then
                    For i = 0 To tokiTsukisuCount - 1
                        shikinGuriDataToki(String.Format("ShikinGuriJisseki{0}KessanNashi", tokiShukeiStartTsuki + i)) = 0D
                        shikinGuriDataToki(String.Format("ShikinGuriJisseki{0}", tokiShukeiStartTsuki + i)) = 0D
                    Next
                    Continue For
                End If
            End If

            If 0 < yokukiTsukisuCount Then
                If shikinGuriDataToki.KiKbn.Equals("0") Then
                    For i = 0 To yokukiTsukisuCount - 1
                        shikinGuriDataToki(String.Format("ShikinGuriJisseki{0}KessanNashi", yokukiShukeiStartTsuki + i)) = 0D
                        shikinGuriDataToki(String.Format("ShikinGuriJisseki{0}", yokukiShukeiStartTsuki + i)) = 0D
                    Next
                End If
            End If
        Next

        '名称取得
        shikinGuriShukeiDataWithName = CType(shiwakeDenpyoDac.SelectFw2ShiwakeDenpyoJoinShikinGuriName( _
                                                               userContext.JimushoID, _
                                                               userContext.Komonsaki.NaibuID, _
                                                               gyoshuKbn, _
                                                               Nothing, Nothing, 0), CZaiShikinGuriShukeiData)

        workShikinGuriShukeiDataWithCode = New CZaiShikinGuriShukeiData

        ' Each split row is copied once per name row with the same debit and credit accounts,
        ' taking that row's ShikinGuriCode. A pair with no name row is dropped, and a pair with
        ' two name rows is counted under both codes.
        For Each postTempZaiShikinGuriShukeiDataRow As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow In postTempZaiShikinGuriShukeiData.C_ZaiShikinGuriShukei
            shikinGuriShukeiRows = CType(shikinGuriShukeiDataWithName.C_ZaiShikinGuriShukei.Select(String.Format("KariKamokuNaibuID = {0} And KashiKamokuNaibuID = {1}", _
                                                                     postTempZaiShikinGuriShukeiDataRow.KariKamokuNaibuID, _
                                                                     postTempZaiShikinGuriShukeiDataRow.KashiKamokuNaibuID)), CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow())

            For i = 0 To shikinGuriShukeiRows.Length - 1
                kamokuRows = workShikinGuriShukeiDataWithCode.C_ZaiShikinGuriShukei.NewC_ZaiShikinGuriShukeiRow
                kamokuRows.ItemArray = postTempZaiShikinGuriShukeiDataRow.ItemArray
                kamokuRows.ShikinGuriCode = shikinGuriShukeiRows(i).ShikinGuriCode
                workShikinGuriShukeiDataWithCode.C_ZaiShikinGuriShukei.AddC_ZaiShikinGuriShukeiRow(kamokuRows)
            Next
        Next

        ' Current-period ShikinGuri rows are filled from current-period months and next-period
        ' rows from next-period months, each from its own first Tsukisu.
        If 0 < tokiTsukisuCount Then
            For j = 0 To shikinGuriData.M_ZaiShikinGuri.Count - 1
                If shikinGuriData.M_ZaiShikinGuri(j).KiKbn.Equals("1") Then
                    Call SumKingaku(workShikinGuriShukeiDataWithCode, tokiTsukisuRows, shikinGuriData.M_ZaiShikinGuri(j), tokiShukeiStartTsuki, tokiTsukisuCount)
                End If
            Next
        End If

        If 0 < yokukiTsukisuCount Then
            For j = 0 To shikinGuriData.M_ZaiShikinGuri.Count - 1
                If shikinGuriData.M_ZaiShikinGuri(j).KiKbn.Equals("0") Then
                    Call SumKingaku(workShikinGuriShukeiDataWithCode, yokukiTsukisuRows, shikinGuriData.M_ZaiShikinGuri(j), yokukiShukeiStartTsuki, yokukiTsukisuCount)
                End If
            Next
        End If

        '破棄
        shiwakeDenpyoDac = Nothing

        If Not shikinGuriShukeiDataWithName Is Nothing Then
            shikinGuriShukeiDataWithName.Dispose()
            shikinGuriShukeiDataWithName = Nothing
        End If

        ' Runs backward so removing a row does not shift the rows still to be visited.
        For i = shikinGuriData.M_ZaiShikinGuri.Count - 1 To 0 Step -1

            isDataAvalable = False
            shikinGuriDataRow = shikinGuriData.M_ZaiShikinGuri(i)

            'データの中にデータがあるかどうか
            For Each dc As DataColumn In shikinGuriData.M_ZaiShikinGuri.Columns
                ' Key and audit columns are skipped; any other non-zero value marks the row as
                ' kept and is passed through CutDataEleven. A row whose values are all zero or
                ' null is removed.
                If Not (dc.ColumnName.Equals("JimushoID") OrElse _
                       dc.ColumnName.Equals("NaibuID") OrElse _
                       dc.ColumnName.Equals("KiKbn") OrElse _
                       dc.ColumnName.Equals("ShikinGuriCode") OrElse _
                       dc.ColumnName.Equals("RowVersion") OrElse _
                       dc.ColumnName.Equals("LastUpdateUserID") OrElse _
                       dc.ColumnName.Equals("LastUpdateTime")) AndAlso _
                       Not NullReplace.NDec(shikinGuriDataRow(dc.ColumnName)) = 0 Then
                    isDataAvalable = True
                    shikinGuriDataRow(dc.ColumnName) = CutDataEleven(shikinGuriDataRow(dc.ColumnName))
                End If
            Next

            If Not isDataAvalable Then
                shikinGuriData.M_ZaiShikinGuri.RemoveM_ZaiShikinGuriRow(shikinGuriDataRow)
            End If

        Next

        ' The delete uses the same shikinForward as the read, and then the kept rows are inserted;
        ' both calls pass Nothing for connection and transaction.
        shikinGuriDac.DeleteInfoFw2ShikinGuriCalc(userContext.JimushoID, userContext.Komonsaki.NaibuID, shikinForward, Nothing, Nothing, 0)
        shikinGuriDac.InsertInfo(shikinGuriData, Nothing, Nothing, userContext.SubSystemVersion, userContext.User.UserID)

        '破棄
        shikinGuriDac = Nothing
        If Not shikinGuriData Is Nothing Then
            shikinGuriData.Dispose()
            shikinGuriData = Nothing
        End If

        '資金繰り計算区分をクリア
        basicInfoData.M_ZaiBasicInfo(0).ShikinGuriKeisanKbn = False

        ' ShikinGuriKeisanKbn is cleared on the cached row and saved, then the field is disposed,
        ' so the next call reloads.
        Business2 = New ZaiBasicInfoDac

        Business2.UpdateInfo(basicInfoData, Nothing, Nothing, userContext.SubSystemVersion, userContext.User.UserID)
        Business2 = Nothing
        If Not basicInfoData Is Nothing Then
            basicInfoData.Dispose()
            basicInfoData = Nothing
        End If

    End Sub

    ''' <summary>
    ''' DBNull passes through unchanged; any other value is converted with CDec and handed to
    ''' DecimalUtil.CutDecimal with the bounds 99999999999 and -99999999999.
    ''' </summary>
    Private Function CutDataEleven(ByVal kingakuData As Object) As Object

        If IsDBNull(kingakuData) Then
            Return kingakuData
        End If

        Return DecimalUtil.CutDecimal(CDec(kingakuData), 99999999999D, -99999999999D)

    End Function

    Private Function GetSummaryZandaka13(ByVal kamokuZandaka As CZaiKamokuZandakaData, ByVal yosoList As ArrayList) As Decimal

        ' Builds one Like term per prefix joined by OR: prefixes "1" and "21" give YosoKbn Like
        ' '1%' OR YosoKbn Like '21%'.
        Dim strBuild As New System.Text.StringBuilder()
        Dim total As Decimal

        For i As Integer = 0 To yosoList.Count - 1
            If 0 < i Then
                strBuild.Append(" OR ")
            End If

            strBuild.Append("YosoKbn Like '")
            strBuild.Append(yosoList(i))
            strBuild.Append("%'")
        Next

        ' Rows with TotalSeifuKbn 'P' add and rows with 'M' subtract: sums of 500 and 120 give
        ' 380. The OR terms are bracketed so the sign condition holds for every range. Compute returns DBNull when no row matches, so each sum goes through
        ' NullReplace.NDec.
        total = NullReplace.NDec(kamokuZandaka.C_ZaiKamokuZandaka.Compute("Sum(Zandaka13)", "(" + strBuild.ToString() + ") And TotalSeifuKbn = 'P'")) - _
                NullReplace.NDec(kamokuZandaka.C_ZaiKamokuZandaka.Compute("Sum(Zandaka13)", "(" + strBuild.ToString() + ") And TotalSeifuKbn = 'M'"))

        strBuild = Nothing
        Return total

    End Function

    ''' <summary>
    ''' Returns True for BSPLKbn "P" or for a YosoKbn starting with any JigyonushiKashi or
    ''' JigyonushiKari prefix: with the prefix "15", YosoKbn "1502" is True and "1602" is False.
    ''' Empty lists leave only the P test.
    ''' </summary>
    Private Function IsKishuZandakaZero(ByVal bsPLKbn As String, _
                                        ByVal yosoKbn As String, _
                                        ByVal jigyonushiKashi As ArrayList, _
                                        ByVal jigyonushiKari As ArrayList) As Boolean

        If bsPLKbn.Equals("P") Then
            Return True
        End If

        For i As Integer = 0 To jigyonushiKashi.Count - 1
            If yosoKbn.StartsWith(jigyonushiKashi(i).ToString()) Then
                Return True
            End If
        Next

        For i As Integer = 0 To jigyonushiKari.Count - 1
            If yosoKbn.StartsWith(jigyonushiKari(i).ToString()) Then
                Return True
            End If
        Next

        Return False

    End Function

    '資金繰りの借貸合わせて合計を求める.
    Private Sub SumKingaku( _
        ByVal shukeiMotoData As CZaiShikinGuriShukeiData, _
        ByVal tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow, _
        ByVal shikinGuriDataRow As ZaiShikinGuriData.M_ZaiShikinGuriRow, _
        ByVal kaishiTsukisu As Integer, _
        ByVal calcCount As Integer _
        )

        ' Totals the rows carrying this row's ShikinGuriCode per month. tsukisuRows(i) must be the
        ' month numbered kaishiTsukisu + i, with at least calcCount rows, because index i picks
        ' both the date range and the column written. Before takes every counted amount, Post
        ' takes only KessanKbn "0" and month-13 KessanKbn "2" amounts, so the KessanNashi columns
        ' leave out KessanKbn "1".
        Dim zaiShikinGuriJissekikBefore(calcCount - 1) As Decimal
        Dim zaiShikinGuriJissekikPost(calcCount - 1) As Decimal
        Dim shukeiRows() As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow
        Dim i As Integer = 0

        shukeiRows = CType(shukeiMotoData.C_ZaiShikinGuriShukei.Select("ShikinGuriCode = '" + shikinGuriDataRow.ShikinGuriCode + "'"), CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow())
        For Each shukeiDataRow As CZaiShikinGuriShukeiData.C_ZaiShikinGuriShukeiRow In shukeiRows
            For i = 0 To calcCount - 1
                '決算月であれば本決算の金額を合算する
                If kaishiTsukisu + i = Kessantsuki Then
                    If shukeiDataRow.DenpyoDate >= tsukisuRows(i).KikanFrom And _
                       shukeiDataRow.DenpyoDate <= tsukisuRows(i).KikanTo And _
                       shukeiDataRow.KessanKbn.Equals(KessanKbnHonKessan) Then

                        zaiShikinGuriJissekikBefore(i) += shukeiDataRow.Kingaku
                        zaiShikinGuriJissekikPost(i) += shukeiDataRow.Kingaku
                        Exit For
                    End If
                ElseIf shukeiDataRow.DenpyoDate >= tsukisuRows(i).KikanFrom And _
                       shukeiDataRow.DenpyoDate <= tsukisuRows(i).KikanTo And _
                       (shukeiDataRow.KessanKbn.Equals("0") Or shukeiDataRow.KessanKbn.Equals("1")) Then
                    zaiShikinGuriJissekikBefore(i) += shukeiDataRow.Kingaku
                    If shukeiDataRow.KessanKbn.Equals("0") Then
                        zaiShikinGuriJissekikPost(i) += shukeiDataRow.Kingaku
                    End If
                    Exit For
                End If
            Next i

            ' The columns are rewritten after each row, so the values left are the totals over all
            ' rows. When no row has the code nothing is written, and the zeros set by
            ' ShikinguriCalc stay.
            For i = 0 To calcCount - 1
                If kaishiTsukisu + i = Kessantsuki Then
                    shikinGuriDataRow(String.Format("ShikinGuriJisseki{0}KessanNashi", kaishiTsukisu + i)) = zaiShikinGuriJissekikPost(i)
                    shikinGuriDataRow(String.Format("ShikinGuriJisseki{0}", kaishiTsukisu + i)) = zaiShikinGuriJissekikBefore(i)
                Else
                    shikinGuriDataRow(String.Format("ShikinGuriJisseki{0}KessanNashi", kaishiTsukisu + i)) = zaiShikinGuriJissekikPost(i)
                    shikinGuriDataRow(String.Format("ShikinGuriJisseki{0}", kaishiTsukisu + i)) = zaiShikinGuriJissekikBefore(i)
                End If
            Next i
        Next

    End Sub

    ''' <summary>
    ''' 残高再計算のみ
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <param name="calcStartMonth">再計算開始月（当初の月）</param>
    ''' <param name="shiwakeInputStartTsuki">仕訳入力開始月</param>
    ''' <param name="con">SQLコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    Public Sub ZandakaRecalcOnly(ByVal userContext As UserContextData, _
                                 ByVal calcStartMonth As Integer, _
                                 ByVal shiwakeInputStartTsuki As Integer, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal dataVersion As Integer = 0)

        ' Unlike ZandakaReCalc, this skips UpdateShiwakeZeigaku and converts the month with
        ' ConvertTsukiToTsukisuDBLess and the given shiwakeInputStartTsuki. It hands con and trans
        ' to the DAC unchanged and commits, rolls back or closes nothing itself, while passing the
        ' same other DAC arguments.
        Dim calcStartTsukisu As Integer
        calcStartTsukisu = New ZaiFwTsukisuCalcLogic().ConvertTsukiToTsukisuDBLess(userContext, 1, calcStartMonth, shiwakeInputStartTsuki)

        Dim zandakaCalcLogic As New Fw2.DataAccess.ZaiFw2ZandakaCalcLogicDac

        '残高再計算
        zandakaCalcLogic.ZandakaCalc(userContext, calcStartTsukisu, Kessantsuki, 1, 3, calcStartTsukisu, 1, 0, _
                                     con, trans, dataVersion)
    End Sub

End Class
