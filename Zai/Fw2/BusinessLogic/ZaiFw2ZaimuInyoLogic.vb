' Builds the datasets that the financial-reference screens read from the accounting data, and
' imports journal vouchers entered there. The read methods load master and balance data through
' other logic and DAC classes, match each account against a reference map or an input list of
' account codes, set signs from TotalSeifuKbn or from the debit or credit side, and copy the rows
' sorted by account code into a fresh typed dataset that is merged into the returned DataSet.
' Vouchers, sub-accounts and some balance tables are cached in instance fields, while the
' extension tables live for one extension call only. ImportShiwakeDenpyo checks every input row
' against the period's months before it builds voucher and history rows, then writes them and
' recalculates balances in one transaction.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' 財務引用ロジッククラス
''' </summary>
Public Class ZaiFw2ZaimuInyoLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Journal voucher view for the current office and client. GetShiwakeDataJgs, GetShiwakeDataKus
    ''' or GetShiwakeDataKusKakucho loads it on first use and all three share it afterwards. Nothing
    ''' reloads it, so later calls on the same instance read the vouchers as they were at the first
    ''' load, even when they pass a different userContext.
    ''' </summary>
    Private shiwakeDenpyoDs As VZaiShiwakeDenpyoData
    ''' <summary>
    ''' Sub-account master that GetHojoKamokuDataByNaibuID loads on its first call and then reuses
    ''' for every key lookup on this instance.
    ''' </summary>
    Private hojoKamokuDs As ZaiHojoKamokuData

    ''' <summary>
    ''' Account balances cached by GetKamokuZandakaKus. GetKamokuZandakaInfo fills it only while the
    ''' field is Nothing; no other method reads it.
    ''' </summary>
    Private kamokuZandakaKus_kamokuZandakaDs As CZaiKamokuZandakaData
    ''' <summary>
    ''' Account and sub-account balance table from CreateKanjoAndHojoZandakaTable. GetKamokuListKus
    ''' and GetKamokuListKusKakucho share it: whichever of them runs first loads it, and the other
    ''' reuses it unchanged.
    ''' </summary>
    Private kamokuListKus_kamokuZandakaDs As CZaiKamokuZandakaData
    ''' <summary>
    ''' Reference map for the account system, cached by GetKamokuZandakaKus only. GetKamokuInfo and
    ''' GetKamokuListJgs read their own copy of the map on every call.
    ''' </summary>
    Private zaimuInyoMapListDs As ZaiZaimuInyoMapListData

    ''' <summary>
    ''' Report IDs of usage rows with ChohyoKbn '1' and MakeKbn 1. Every call of
    ''' GetKakuchoDataFromDataBase rebuilds it, and SetKakuchoData walks it in this order, so the
    ''' order decides which report's fields it handles first.
    ''' </summary>
    Private chohyoID As Integer()

    'CREATE PRIVATE Value
    Private fukaKamokuSettei As ZaiFukaInfoKamokuSetteiData
    ''' <summary>
    ''' These extension tables and fukaKamokuSettei above are filled together by
    ''' GetKakuchoDataFromDataBase, and only when the statement-usage flag is on. SetKakuchoData
    ''' reads them. Both extension methods dispose them and set them to Nothing before returning, so
    ''' they hold data for a single call.
    ''' </summary>
    Private kakuchoKanjo As ZaiKakuchoKanjoKusData
    Private kakuchoHojo As ZaiKakuchoHojoKusData

    ''' <summary>内訳書帳票ID列挙型</summary>
    Private Enum KusChohyoID
        ''' <summary>預貯金</summary>
        Yochokin = 1
        ''' <summary>受取手形</summary>
        UketoriTegata = 2
        ''' <summary>売掛金</summary>
        Urikakekin = 3
        ''' <summary>仮払金</summary>
        Karibaraikin = 4
        ''' <summary>貸付金</summary>
        Kashitsukekin = 5
        ''' <summary>棚卸資産</summary>
        Tanaoroshi = 6
        ''' <summary>有価証券</summary>
        Yukashoken = 7
        ''' <summary>支払手形</summary>
        ShiharaiTegata = 9
        ''' <summary>買掛金</summary>
        Kaikakekin = 10
        ''' <summary>仮受金</summary>
        Kariukekin = 11
        ''' <summary>借入金</summary>
        Kariirekin = 13
        ''' <summary>地代家賃</summary>
        ChidaiYachin = 18
    End Enum


#Region "財務引用ロジッククラス"

    ''' <summary>
    ''' 科目情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="shutsuryokuKbn">出力区分</param>
    ''' <param name="shinkokuKbn">申告区分</param>
    ''' <returns>データセット</returns>
    Public Function GetKamokuInfo(ByVal userContext As UserContextData, _
                                  ByVal shutsuryokuKbn As Integer, _
                                  ByVal shinkokuKbn As Integer) As System.Data.DataSet

        Dim ds As New DataSet

        Dim jimushoID As String = userContext.JimushoID
        Dim naibuID As Integer = userContext.Komonsaki.NaibuID

        '管理項目区分(ZaiBasicInfo)の取得
        Dim basicInfoDac As New ZaiBasicInfoDac()
        ' Only the first ZaiBasicInfo row is read. Its KamokuTaikeiID selects the reference map
        ' below, so the method cannot continue past index 0 when no basic-info row exists for the
        ' client.
        Dim basicInfoData As ZaiBasicInfoData = DirectCast(basicInfoDac.SelectInfo(jimushoID, naibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Dim zaimumapdac As New ZaiFw2ZaimuInyoMapListDac()
        ' The map is searched by YosoKbn for each balance row below. Only the first matching map
        ' row supplies the standard code and the internal code written to the output.
        Dim mapListDs As ZaiZaimuInyoMapListData = DirectCast(zaimumapdac.SelectInfoFw2kamokuTaikeiID(jimushoID, basicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID, Nothing, Nothing, 0), ZaiZaimuInyoMapListData)

        Dim zandakaLogic As New ZaiFw2ZandakaLogic()
        ' Balance rows requested with argument 1. Each row carries KishuZandaka and Zandaka1 to
        ' Zandaka13 together with the sign, side and BS/PL flags that are turned into display text
        ' below.
        Dim kamokuZandakaData As CZaiKamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)

        Dim kamokuInfoData As New CZaiInyoKamokuInfoData()
        Dim errData As New CZaiInyoErrData()
        Dim zandaka As Decimal = 0
        Dim kamokuInfoDataNew As New CZaiInyoKamokuInfoData()

        Dim mapListRows As ZaiZaimuInyoMapListData.M_ZaiZaimuInyoMapListRow()
        Dim kamokuInfoRow As CZaiInyoKamokuInfoData.C_ZaiInyoKamokuInfoRow

        ' One output row is made for each balance row whose YosoKbn appears in the map. An
        ' unmapped row adds one True row to errData instead, so the error table's row count equals
        ' the number of accounts left out of the list.
        For Each zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaData.C_ZaiKamokuZandaka

            '財務引用MAPのデータを検索する
            mapListRows = DirectCast(mapListDs.M_ZaiZaimuInyoMapList.Select("YosoKbn = " & zandakaRow.YosoKbn), _
                                     ZaiZaimuInyoMapListData.M_ZaiZaimuInyoMapListRow())

            If mapListRows.Length > 0 Then

                kamokuInfoRow = kamokuInfoData.C_ZaiInyoKamokuInfo.NewC_ZaiInyoKamokuInfoRow()

                '科目基準コード
                kamokuInfoRow.KijunCode = mapListRows(0).KamokuKijunCode
                '科目内部コード
                kamokuInfoRow.NaibuCode = mapListRows(0).KamokuNaibuCode

                '残高
                If shutsuryokuKbn = 1 AndAlso shinkokuKbn = 2 Then
                    ' Zandaka6 is used only when shutsuryokuKbn is 1 and shinkokuKbn is 2
                    ' together. Any other pair, for example 1 with 1 or 2 with 2, takes the
                    ' Zandaka13 column instead.
                    kamokuInfoRow.Zandaka = zandakaRow.Zandaka6
                Else
                    kamokuInfoRow.Zandaka = zandakaRow.Zandaka13
                End If

                '正負区分
                If zandakaRow.TotalSeifuKbn = "P" Then
                    ' The flags become display text. TotalSeifuKbn 'P' gives 正 and any other value
                    ' gives 負. Below, KariKashiKbn '0' gives 借 and any other value 貸, and BSPLKbn
                    ' 'B' gives BS and any other value PL.
                    kamokuInfoRow.SeifuKbn = "正"
                Else
                    kamokuInfoRow.SeifuKbn = "負"
                End If

                '貸借区分
                If zandakaRow.KariKashiKbn = "0" Then
                    kamokuInfoRow.KariKashiKbn = "借"
                Else
                    kamokuInfoRow.KariKashiKbn = "貸"
                End If

                'BSPL区分
                If zandakaRow.BSPLKbn = "B" Then
                    kamokuInfoRow.BSPLKbn = "BS"
                Else
                    kamokuInfoRow.BSPLKbn = "PL"
                End If

                ' Every row written here gets ShiyoKbn '1'. ShukeiCode takes the balance row's
                ' ShukeisakiNaibuID, not one of its code columns.
                kamokuInfoRow.ShiyoKbn = "1"
                kamokuInfoRow.KamokuCode = zandakaRow.KamokuCode
                kamokuInfoRow.KamokuCodeChar = zandakaRow.KamokuCodeChar
                kamokuInfoRow.KamokuHyojiName = zandakaRow.KamokuHyojiName
                kamokuInfoRow.ShukeiCode = zandakaRow.ShukeisakiNaibuID

                kamokuInfoData.C_ZaiInyoKamokuInfo.AddC_ZaiInyoKamokuInfoRow(kamokuInfoRow)

            Else

                errData.C_ZaiInyoErr.AddC_ZaiInyoErrRow(True)

            End If

        Next

        ' Rows were added in balance order. Select with an empty filter and the sort
        ' KamokuCodeChar returns them ordered by the character code, and importing them one by one
        ' into the fresh kamokuInfoDataNew stores that order, because a DataTable keeps rows in
        ' the order they were added.
        Dim SortdCpsData() As CZaiInyoKamokuInfoData.C_ZaiInyoKamokuInfoRow
        SortdCpsData = DirectCast(kamokuInfoData.C_ZaiInyoKamokuInfo.Select("", "KamokuCodeChar"), CZaiInyoKamokuInfoData.C_ZaiInyoKamokuInfoRow())
        For Each CpsRow As CZaiInyoKamokuInfoData.C_ZaiInyoKamokuInfoRow In SortdCpsData
            kamokuInfoDataNew.C_ZaiInyoKamokuInfo.ImportRow(CpsRow)
        Next

        '当期損益を算出する
        If shutsuryokuKbn = 1 Then

            ' Profit for the period is computed only for shutsuryokuKbn 1. It uses three account
            ' groups returned for the range IDs RangeShueki, RangeHiyo and RangeHojinzeito, and a
            ' group that comes back Nothing adds 0 to its total.
            Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic()
            Dim shuekiGokei As Decimal = 0
            Dim hiyoGokei As Decimal = 0
            Dim hojinzeitoGokei As Decimal = 0

            Dim shuekiKamoku As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShueki")
            Dim hiyoKamoku As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHiyo")
            Dim hojinzeitoKamoku As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeHojinzeito")

            Dim shuekiRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
            Dim hiyoRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
            Dim hojinzeitoRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
            Dim isShueki As Boolean

            ' Each balance row goes into at most one total. Revenue is checked first, and a
            ' revenue match sets isShueki so the expense and tax checks are skipped. An account
            ' found in both the expense and the tax group is added only to the tax total, because
            ' the expense branch adds a row only when no tax row matches it.
            For Each zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaData.C_ZaiKamokuZandaka

                isShueki = False

                '収益
                If shuekiKamoku IsNot Nothing Then
                    shuekiRows = DirectCast(shuekiKamoku.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & zandakaRow.KamokuNaibuID), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                    If shuekiRows.Length > 0 Then
                        ' Here the column depends on shinkokuKbn alone, since this block runs only
                        ' with shutsuryokuKbn 1: shinkokuKbn 2 takes Zandaka6 and any other value
                        ' takes Zandaka13.
                        If shinkokuKbn = 2 Then
                            zandaka = zandakaRow.Zandaka6
                        Else
                            zandaka = zandakaRow.Zandaka13
                        End If
                        ' An account whose TotalSeifuKbn is not 'P' is subtracted instead of
                        ' added. For example, revenue rows of 800 with 'P' and 50 with another
                        ' flag give shuekiGokei 800 - 50 = 750. The expense and tax totals below
                        ' follow the same rule.
                        If "P".Equals(zandakaRow.TotalSeifuKbn) Then
                            shuekiGokei = shuekiGokei + zandaka
                        Else
                            shuekiGokei = shuekiGokei + zandaka * (-1)
                        End If
                        isShueki = True
                    End If
                End If

                If Not isShueki Then

                    '費用（法人税等を除く）
                    If hiyoKamoku IsNot Nothing Then
                        hiyoRows = DirectCast(hiyoKamoku.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & zandakaRow.KamokuNaibuID), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                        If hiyoRows.Length > 0 Then
                            ' The array starts empty so that, with no tax group loaded, its Length
                            ' is 0 and the row still counts as an ordinary expense.
                            hojinzeitoRows = New ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() {}
                            If hojinzeitoKamoku IsNot Nothing Then
                                hojinzeitoRows = DirectCast(hojinzeitoKamoku.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & zandakaRow.KamokuNaibuID), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                            End If
                            If hojinzeitoRows.Length <= 0 Then
                                If shinkokuKbn = 2 Then
                                    zandaka = zandakaRow.Zandaka6
                                Else
                                    zandaka = zandakaRow.Zandaka13
                                End If
                                If "P".Equals(zandakaRow.TotalSeifuKbn) Then
                                    hiyoGokei = hiyoGokei + zandaka
                                Else
                                    hiyoGokei = hiyoGokei + zandaka * (-1)
                                End If
                            End If
                        End If
                    End If

                    '法人税等
                    If hojinzeitoKamoku IsNot Nothing Then
                        ' This tax check runs for every non-revenue row, whether or not the
                        ' expense branch matched it, so a row in both groups reaches
                        ' hojinzeitoGokei.
                        hojinzeitoRows = DirectCast(hojinzeitoKamoku.M_ZaiKanjoKamoku.Select("KamokuNaibuID = " & zandakaRow.KamokuNaibuID), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                        If hojinzeitoRows.Length > 0 Then
                            If shinkokuKbn = 2 Then
                                zandaka = zandakaRow.Zandaka6
                            Else
                                zandaka = zandakaRow.Zandaka13
                            End If
                            If "P".Equals(zandakaRow.TotalSeifuKbn) Then
                                hojinzeitoGokei = hojinzeitoGokei + zandaka
                            Else
                                hojinzeitoGokei = hojinzeitoGokei + zandaka * (-1)
                            End If
                        End If
                    End If

                End If

            Next

            ' The profit row is created in kamokuInfoDataNew after the sorted copy, so it follows
            ' every account row. Only Zandaka and KamokuHyojiName are set on it; its other columns
            ' keep their defaults.
            kamokuInfoRow = kamokuInfoDataNew.C_ZaiInyoKamokuInfo.NewC_ZaiInyoKamokuInfoRow()
            ' Revenue is added, and expenses and taxes are subtracted. For example, shuekiGokei
            ' 1000, hojinzeitoGokei 100 and hiyoGokei 600 give 1000 - 100 - 600 = 300.
            kamokuInfoRow.Zandaka = shuekiGokei - hojinzeitoGokei - hiyoGokei
            kamokuInfoRow.KamokuHyojiName = "当期損益"
            kamokuInfoDataNew.C_ZaiInyoKamokuInfo.AddC_ZaiInyoKamokuInfoRow(kamokuInfoRow)

        End If

        ' Merging copies both typed tables into the plain DataSet returned to the caller. The
        ' error table is present even when it holds no rows because every balance row was mapped.
        ds.Merge(kamokuInfoDataNew)
        ds.Merge(errData)

        Return ds

    End Function

    ''' <summary>
    ''' データセット作成と財務会計科目リストテーブルを生成してデータを追加する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <returns>データセット</returns>
    Public Function GetKamokuListJgs(ByVal userContext As UserContextData) As System.Data.DataSet

        ' データセットの生成
        Dim ds As New DataSet

        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic()
        ' The account master and the sub-account master are both loaded whole. Sub-accounts are
        ' picked for each account by KamokuNaibuID inside the loop.
        Dim kanjoKamokuData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKanjoKamoku(userContext)

        Dim hojoKamokuLogic As New ZaiFwHojoKamokuLogic()
        Dim hojoKamokuData As ZaiHojoKamokuData = hojoKamokuLogic.GetHojoKamoku(userContext)

        '管理項目区分(ZaiBasicInfo)の取得
        Dim basicInfoData As ZaiBasicInfoData

        Dim basicInfoDac As ZaiBasicInfoDac
        basicInfoDac = New ZaiBasicInfoDac()
        basicInfoData = DirectCast(basicInfoDac.SelectInfo(userContext.JimushoID, _
                                                           userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Dim zaimumapdac As New ZaiFw2ZaimuInyoMapListDac()
        ' Map rows are matched by the account's YosoKbn. An account with no map row adds one error
        ' row, and none of its sub-accounts are listed.
        Dim mapListDs As ZaiZaimuInyoMapListData = DirectCast(zaimumapdac.SelectInfoFw2kamokuTaikeiID(userContext.JimushoID, basicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID, Nothing, Nothing, 0), ZaiZaimuInyoMapListData)

        Dim kamokuListJgsData As CZaiInyoKamokuListJgsData
        Dim errData As CZaiInyoErrData

        kamokuListJgsData = New CZaiInyoKamokuListJgsData
        errData = New CZaiInyoErrData

        Dim kamokuListJgsDataNew As CZaiInyoKamokuListJgsData
        kamokuListJgsDataNew = New CZaiInyoKamokuListJgsData

        ' Accounts with ShiyoKbn '0' are skipped before the map lookup, so they produce neither a
        ' list row nor an error row.
        For Each kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjoKamokuData.M_ZaiKanjoKamoku

            '使用しない科目は、スキップする
            If "0".Equals(kanjoKamokuRow.ShiyoKbn) Then
                Continue For
            End If

            Dim zaimuInyoMapListRows As ZaiZaimuInyoMapListData.M_ZaiZaimuInyoMapListRow()

            '財務引用MAPのデータを検索する
            zaimuInyoMapListRows = _
                DirectCast(mapListDs.M_ZaiZaimuInyoMapList.Select("YosoKbn = " & kanjoKamokuRow.YosoKbn), _
                           ZaiZaimuInyoMapListData.M_ZaiZaimuInyoMapListRow())

            If zaimuInyoMapListRows.Length > 0 Then

                'CREATE 科目データ
                Dim cZaiInyoKamokuListJgsRow As CZaiInyoKamokuListJgsData.C_ZaiInyoKamokuListJgsRow

                ' The account-level row gets KamokuCodeKbn '0' and a HojoCode made from the
                ' account code padded on the left with zeros to four characters, so KamokuCode 12
                ' gives '0012'. Its HojoHyojiName repeats the account's HyojiName. The sub-account
                ' rows below use KamokuCodeKbn '1' and their own HojoCode and name.
                cZaiInyoKamokuListJgsRow = kamokuListJgsData.C_ZaiInyoKamokuListJgs.NewC_ZaiInyoKamokuListJgsRow()

                '科目内部ID
                cZaiInyoKamokuListJgsRow.NaibuCode = zaimuInyoMapListRows(0).KamokuNaibuCode
                '科目基準コード
                cZaiInyoKamokuListJgsRow.KijunCode = zaimuInyoMapListRows(0).KamokuKijunCode

                '科目内部ID
                Dim naibuID As Integer
                '科目基準ID
                Dim kijunKamoku As Integer

                ' The map codes are kept in locals so that every sub-account row of this account
                ' carries the same internal and standard codes as the account row.
                naibuID = zaimuInyoMapListRows(0).KamokuNaibuCode
                kijunKamoku = zaimuInyoMapListRows(0).KamokuKijunCode

                '貸借区分
                If "0".Equals(kanjoKamokuRow.KariKashiKbn) Then
                    ' TaishakuKbn is numeric text in this list: KariKashiKbn '0' becomes '1', and
                    ' any other value becomes '2'.
                    cZaiInyoKamokuListJgsRow.TaishakuKbn = "1"
                Else
                    cZaiInyoKamokuListJgsRow.TaishakuKbn = "2"
                End If

                '正負区分
                If "P".Equals(kanjoKamokuRow.TotalSeifuKbn) Then
                    cZaiInyoKamokuListJgsRow.SeifuKbn = "正"
                Else
                    cZaiInyoKamokuListJgsRow.SeifuKbn = "負"
                End If

                '科目コード
                cZaiInyoKamokuListJgsRow.KamokuCode = kanjoKamokuRow.KamokuCode
                '科目コード文字
                cZaiInyoKamokuListJgsRow.KamokuCodeChar = kanjoKamokuRow.KamokuCodeChar
                ' 科目区分
                cZaiInyoKamokuListJgsRow.KamokuCodeKbn = "0"
                '補助コード
                cZaiInyoKamokuListJgsRow.HojoCode = kanjoKamokuRow.KamokuCode.ToString.PadLeft(4, "0"c)
                '科目表示名
                cZaiInyoKamokuListJgsRow.KamokuHyojiName = kanjoKamokuRow.HyojiName
                '補助表示名
                cZaiInyoKamokuListJgsRow.HojoHyojiName = kanjoKamokuRow.HyojiName

                'BSPL区分
                cZaiInyoKamokuListJgsRow.BSPLKbn = kanjoKamokuRow.BSPLKbn

                '　科目設定にレコードを追加
                kamokuListJgsData.C_ZaiInyoKamokuListJgs.AddC_ZaiInyoKamokuListJgsRow(cZaiInyoKamokuListJgsRow)

                '補助科目を使用する場合
                If kanjoKamokuRow.HojoShiyoKbn Then

                    ' 補助科目を検索する
                    Dim hojoKamokuRows() As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = _
                        DirectCast(hojoKamokuData.M_ZaiHojoKamoku.Select("KamokuNaibuID = " & _
                                                          kanjoKamokuRow.KamokuNaibuID.ToString()), _
                                   ZaiHojoKamokuData.M_ZaiHojoKamokuRow())
                    ' Reached only when the account uses sub-accounts. The rows come from the
                    ' whole sub-account master filtered by this account's KamokuNaibuID.
                    Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

                    ' A sub-account with HojoNaibuID 0 is listed only when the account's
                    ' SpaceHojoShiyoKbn is set, and every other sub-account is listed. For
                    ' example, sub-accounts with IDs 0, 3 and 5 give three rows when the flag is
                    ' set and two when it is not.
                    For Each hojoKamokuRow In hojoKamokuRows

                        If kanjoKamokuRow.SpaceHojoShiyoKbn OrElse _
                           hojoKamokuRow.HojoNaibuID <> 0 Then

                            'CREATE 科目データ
                            cZaiInyoKamokuListJgsRow = kamokuListJgsData.C_ZaiInyoKamokuListJgs.NewC_ZaiInyoKamokuListJgsRow()

                            '貸借区分
                            If "0".Equals(kanjoKamokuRow.KariKashiKbn) Then
                                cZaiInyoKamokuListJgsRow.TaishakuKbn = "1"
                            Else
                                cZaiInyoKamokuListJgsRow.TaishakuKbn = "2"
                            End If

                            '正負区分
                            If "P".Equals(kanjoKamokuRow.TotalSeifuKbn) Then
                                cZaiInyoKamokuListJgsRow.SeifuKbn = "正"
                            Else
                                cZaiInyoKamokuListJgsRow.SeifuKbn = "負"
                            End If

                            '科目コード
                            cZaiInyoKamokuListJgsRow.KamokuCode = kanjoKamokuRow.KamokuCode
                            '科目コード文字
                            cZaiInyoKamokuListJgsRow.KamokuCodeChar = kanjoKamokuRow.KamokuCodeChar
                            ' 科目区分
                            cZaiInyoKamokuListJgsRow.KamokuCodeKbn = "1"
                            '補助コード
                            cZaiInyoKamokuListJgsRow.HojoCode = hojoKamokuRow.HojoCode

                            ' 科目表示名
                            cZaiInyoKamokuListJgsRow.KamokuHyojiName = kanjoKamokuRow.HyojiName
                            '補助表示名
                            cZaiInyoKamokuListJgsRow.HojoHyojiName = hojoKamokuRow.HyojiName

                            '科目内部ID
                            cZaiInyoKamokuListJgsRow.NaibuCode = naibuID
                            '科目基準コード
                            cZaiInyoKamokuListJgsRow.KijunCode = kijunKamoku

                            'BSPL区分
                            cZaiInyoKamokuListJgsRow.BSPLKbn = kanjoKamokuRow.BSPLKbn

                            '　科目設定にレコードを追加
                            kamokuListJgsData.C_ZaiInyoKamokuListJgs.AddC_ZaiInyoKamokuListJgsRow(cZaiInyoKamokuListJgsRow)

                        End If

                    Next

                End If

            Else
                ' Error row for an account in use whose YosoKbn has no map row.
                errData.C_ZaiInyoErr.AddC_ZaiInyoErrRow(True)

            End If

        Next

        ' Sorted copy by KamokuCodeChar, as in GetKamokuInfo. The account row and all of its
        ' sub-account rows share the same KamokuCodeChar, so they sit together under that key.
        Dim SortdCpsData() As CZaiInyoKamokuListJgsData.C_ZaiInyoKamokuListJgsRow
        SortdCpsData = DirectCast(kamokuListJgsData.C_ZaiInyoKamokuListJgs.Select("", "KamokuCodeChar"), CZaiInyoKamokuListJgsData.C_ZaiInyoKamokuListJgsRow())
        Dim CpsRow As CZaiInyoKamokuListJgsData.C_ZaiInyoKamokuListJgsRow
        For Each CpsRow In SortdCpsData
            kamokuListJgsDataNew.C_ZaiInyoKamokuListJgs.ImportRow(CpsRow)
        Next
        ds.Merge(kamokuListJgsDataNew)

        ds.Merge(errData)
        Return ds

    End Function

    ''' <summary>
    ''' データセットを作成し、財務会計科目残高テーブルを生成してデータを追加する(区分補助用)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="kamokuCode">対象の科目コード</param>
    ''' <returns>データセット</returns>
    Public Function GetKamokuListKus(ByVal userContext As UserContextData, ByVal kamokuCode() As Integer) As System.Data.DataSet

        Dim ds As New DataSet

        ' Set for each balance row when its KamokuCode equals any entry of kamokuCode. An empty
        ' array selects nothing, and the method returns an empty table.
        Dim kamokuCodeExistsFlag As Boolean '科目検索フラグ

        ' The shared balance table is loaded only by the first call of this method or of
        ' GetKamokuListKusKakucho. Later calls reuse it as loaded, even with a different
        ' userContext.
        If kamokuListKus_kamokuZandakaDs Is Nothing Then
            Dim zandakaLogic As ZaiFw2ZandakaLogic
            zandakaLogic = New ZaiFw2ZandakaLogic()
            kamokuListKus_kamokuZandakaDs = zandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 1)
        End If

        'CREATE Dataset
        Dim kamokuListKusData As CZaiInyoKamokuListKusData
        kamokuListKusData = New CZaiInyoKamokuListKusData()
        Dim kamokuListKusOutputRow As CZaiInyoKamokuListKusData.C_ZaiInyoKamokuListKusRow

        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic()
        Dim kanjoKamokuData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKanjoKamoku(userContext)

        Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' kamokuCode is searched linearly for each balance row. A code listed twice still selects
        ' each balance row only once, because the inner loop stops at the first match.
        For Each r As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuListKus_kamokuZandakaDs.C_ZaiKamokuZandaka

            kamokuCodeExistsFlag = False

            '科目コード検索
            For i As Integer = 0 To kamokuCode.Length - 1

                If r.KamokuCode = kamokuCode(i) Then
                    kamokuCodeExistsFlag = True
                    Exit For
                End If

            Next

            '科目コードが存在したときデータ行作成
            If kamokuCodeExistsFlag Then

                ' The account master row decides which balance rows qualify. An account without
                ' sub-accounts keeps only its account-level row, where HojoNaibuID is null. An
                ' account with sub-accounts keeps only its sub-account rows.
                kanjoKamokuRow = kanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, _
                                                                                                    userContext.Komonsaki.NaibuID, _
                                                                                                    r.KamokuNaibuID)

                If Not kanjoKamokuRow.HojoShiyoKbn Then

                    'HojoNaibuIDがNullのときのみ追加する
                    If r.IsHojoNaibuIDNull Then

                        kamokuListKusOutputRow = kamokuListKusData.C_ZaiInyoKamokuListKus.NewC_ZaiInyoKamokuListKusRow

                        ' KamokuListKusSet fills the closing balance and the period change, signed
                        ' by the account master's TotalSeifuKbn, plus the codes and names.
                        Me.KamokuListKusSet(r, kamokuListKusOutputRow, kanjoKamokuRow)

                        kamokuListKusData _
                                 .C_ZaiInyoKamokuListKus _
                                 .AddC_ZaiInyoKamokuListKusRow(kamokuListKusOutputRow)

                    End If

                Else

                    'HojoNaibuIDがNullでないとき、追加する
                    If Not r.IsHojoNaibuIDNull Then

                        'スペース補助を使用すればすべてのスペース補助科目が、補助を使用するなら、すべての科目が対象となる
                        If r.SpaceHojoShiyoKbn OrElse _
                           r.HojoNaibuID <> 0 Then

                            ' A sub-account with HojoNaibuID 0 passes only when SpaceHojoShiyoKbn
                            ' is set on the balance row itself. GetKamokuListJgs reads the same
                            ' flag from the account master instead.
                            kamokuListKusOutputRow = kamokuListKusData.C_ZaiInyoKamokuListKus.NewC_ZaiInyoKamokuListKusRow

                            Me.KamokuListKusSet(r, kamokuListKusOutputRow, kanjoKamokuRow)

                            kamokuListKusData _
                                .C_ZaiInyoKamokuListKus _
                                .AddC_ZaiInyoKamokuListKusRow(kamokuListKusOutputRow)

                        End If

                    End If

                End If

            End If

        Next

        ' Rows keep the balance table's order. Unlike the other list methods, this one does no
        ' sort and returns no error table.
        ds.Merge(kamokuListKusData)

        Return ds

    End Function


    ''' <summary>
    ''' データセットを作成し、財務会計科目残高テーブルを生成してデータを追加する(区分補助＋拡張用)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="kamokuCode">対象の科目コード</param>
    ''' <returns>データセット</returns>
    Public Function GetKamokuListKusKakucho(ByVal userContext As UserContextData, ByVal kamokuCode() As Integer) As System.Data.DataSet

        ' Uses the same cached balance table as GetKamokuListKus and loads it only while it is
        ' Nothing.
        If kamokuListKus_kamokuZandakaDs Is Nothing Then
            kamokuListKus_kamokuZandakaDs = New ZaiFw2ZandakaLogic().CreateKanjoAndHojoZandakaTable(userContext, 1)
        End If

        Dim kamokuZandakaData As New CZaiKamokuZandakaData

        '対象の科目コードの残高を抽出する
        Dim rows As DataRow()
        ' Balance rows are copied into a local table in the order of kamokuCode. For example,
        ' codes {300, 100} put every row of account 300 before those of 100, and that order
        ' carries into the output.
        For Each code As Integer In kamokuCode
            rows = kamokuListKus_kamokuZandakaDs.C_ZaiKamokuZandaka.Select(String.Format("KamokuCode = {0}", code))
            For Each zandakaRow As DataRow In rows
                kamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(zandakaRow)
            Next
        Next
        rows = Nothing

        Dim kanjoKamokuData As ZaiKanjoKamokuData = New ZaiFwKanjoKamokuLogic().GetKanjoKamoku(userContext)

        Dim uchiwakeshoShiyoKbn As Boolean
        ' The statement-usage flag from the first ZaiBasicInfo row controls both whether the
        ' extension tables are loaded and whether extension columns are filled below.
        uchiwakeshoShiyoKbn = DirectCast(New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData).M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn

        ' Must run before the loop. It sets chohyoID and, with the flag on, loads the three
        ' extension tables that SetKakuchoData reads.
        Call GetKakuchoDataFromDataBase(userContext, uchiwakeshoShiyoKbn)

        Dim kamokuListKusData As New CZaiInyoKamokuListKusData
        Dim kamokuListKusKakuchoData As New CZaiInyoKamokuListKusKakuchoData

        ' The same rule as GetKamokuListKus decides which rows qualify; here isTarget carries the
        ' result.
        For Each kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaData.C_ZaiKamokuZandaka.Rows

            Dim isTarget As Boolean = False

            Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            kanjoKamokuRow = kanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, kamokuZandakaRow.KamokuNaibuID)

            '補助使用区分を調べる
            If Not kanjoKamokuRow.HojoShiyoKbn Then

                '補助使用区分：不使用
                '補助内部IDがnullであればデータを作成する
                If kamokuZandakaRow.IsHojoNaibuIDNull Then
                    isTarget = True
                End If

            Else

                '補助使用区分：使用
                '補助内部IDがnullでなければデータを作成する
                If Not kamokuZandakaRow.IsHojoNaibuIDNull Then

                    'スペース補助を使用していればすべてのスペース補助科目が、補助を使用するならすべての科目が対象となる。
                    If kamokuZandakaRow.SpaceHojoShiyoKbn OrElse kamokuZandakaRow.HojoNaibuID <> 0 Then
                        isTarget = True
                    End If

                End If

            End If

            If isTarget Then

                ' The row is added to kamokuListKusData and then copied into the extension table
                ' with ImportRow. Only that copy is returned, because kamokuListKusData is
                ' disposed below.
                Dim kamokuListKusOutputRow As CZaiInyoKamokuListKusData.C_ZaiInyoKamokuListKusRow = kamokuListKusData.C_ZaiInyoKamokuListKus.NewC_ZaiInyoKamokuListKusRow()
                Me.KamokuListKusSet(kamokuZandakaRow, kamokuListKusOutputRow, kanjoKamokuRow)

                kamokuListKusData.C_ZaiInyoKamokuListKus.AddC_ZaiInyoKamokuListKusRow(kamokuListKusOutputRow)
                kamokuListKusKakuchoData.C_ZaiInyoKamokuListKusKakucho.ImportRow(kamokuListKusOutputRow)

                '拡張データを設定する
                If uchiwakeshoShiyoKbn Then
                    ' The copy just imported is the last row of the extension table, at index
                    ' Count - 1, so the extension columns are written on that copy.
                    Dim kakuchoRow As CZaiInyoKamokuListKusKakuchoData.C_ZaiInyoKamokuListKusKakuchoRow = kamokuListKusKakuchoData.C_ZaiInyoKamokuListKusKakucho(kamokuListKusKakuchoData.C_ZaiInyoKamokuListKusKakucho.Count - 1)
                    SetKakuchoData(userContext, kakuchoRow, kanjoKamokuRow, kamokuZandakaRow.KamokuNaibuID, kamokuZandakaRow.HojoNaibuID)
                End If

            End If

        Next

        ' The local datasets and the three extension fields are disposed and cleared here, so the
        ' next extension call loads the extension tables from the database again.
        If Not kamokuZandakaData Is Nothing Then
            kamokuZandakaData.Dispose()
            kamokuZandakaData = Nothing
        End If

        If Not kanjoKamokuData Is Nothing Then
            kanjoKamokuData.Dispose()
            kanjoKamokuData = Nothing
        End If

        If Not Me.fukaKamokuSettei Is Nothing Then
            Me.fukaKamokuSettei.Dispose()
            Me.fukaKamokuSettei = Nothing
        End If

        If Not Me.kakuchoKanjo Is Nothing Then
            Me.kakuchoKanjo.Dispose()
            Me.kakuchoKanjo = Nothing
        End If

        If Not Me.kakuchoHojo Is Nothing Then
            Me.kakuchoHojo.Dispose()
            Me.kakuchoHojo = Nothing
        End If

        If Not kamokuListKusData Is Nothing Then
            kamokuListKusData.Dispose()
            kamokuListKusData = Nothing
        End If

        ' Returns the typed extension dataset itself rather than merging it into a new DataSet as
        ' the other list methods do.
        Return kamokuListKusKakuchoData

    End Function


    ''' <summary>
    ''' 仕訳データセットを作成し、財務会計仕訳データテーブルを生成してデータを追加する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="inputDs">画面からの入力データセット</param>
    ''' <returns>データセット</returns>
    Public Function GetShiwakeDataJgs(ByVal userContext As UserContextData, _
                                     ByVal inputDs As System.Data.DataSet) As System.Data.DataSet

        Dim ds As New DataSet

        ' 仕訳伝票テーブルを生成
        If Me.shiwakeDenpyoDs Is Nothing Then

            Dim zaiShiwakeDenpyoOutputDac As VZaiShiwakeDenpyoOutputDac
            zaiShiwakeDenpyoOutputDac = New VZaiShiwakeDenpyoOutputDac()
            ' Loaded only while the cached field is Nothing, so GetShiwakeDataKus and
            ' GetShiwakeDataKusKakucho reuse what this call reads.
            shiwakeDenpyoDs _
                = DirectCast(zaiShiwakeDenpyoOutputDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), VZaiShiwakeDenpyoData)

        End If

        ' Rows are collected unsorted in shiwakeDataJgsDs and copied, sorted by KensakuKamokuCode,
        ' into shiwakeDataJgsDsNew at the end.
        Dim shiwakeDataJgsDs As CZaiInyoShiwakeDataJgsData
        shiwakeDataJgsDs = New CZaiInyoShiwakeDataJgsData

        Dim shiwakeDataJgsDsNew As CZaiInyoShiwakeDataJgsData
        shiwakeDataJgsDsNew = New CZaiInyoShiwakeDataJgsData

        ' 仕訳伝票テーブルをループして、財務会計仕訳データテーブルを生成する
        ' CREATE Logic object "kanjoKamokuLogic"
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic()

        ' CREATE DATASET
        Dim inputData As CZaiInyoInputData
        ' Only the first table of inputDs is merged. Its KamokuCode values decide which accounts'
        ' vouchers are listed.
        inputData = New CZaiInyoInputData

        ' INPUT CopyTo DATASET
        inputData.Merge(inputDs.Tables(0))

        Dim cZaiInyoInputDataTable As CZaiInyoInputData.C_ZaiInyoInputDataTable

        ' TABLE Copy
        cZaiInyoInputDataTable = inputData.C_ZaiInyoInput

        'CREATE Datasets
        Dim kanjoKamoku As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKanjoKamoku(userContext)

        ' Each voucher that is not deleted is examined twice, once for its debit account and once
        ' for its credit account. A voucher whose two accounts are both in the input therefore
        ' yields two rows.
        For Each denpyo As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow In shiwakeDenpyoDs.V_ZaiShiwakeDenpyo

            Dim cZaiInyoInputRows As CZaiInyoInputData.C_ZaiInyoInputRow()

            Dim cZaiInyoShiwakeDataJgsRow As CZaiInyoShiwakeDataJgsData.C_ZaiInyoShiwakeDataJgsRow

            '削除区分がtrueの時スキップ
            If denpyo.DeleteKbn = True Then
                Continue For
            End If

            ' 検索するkanjoKamokuRow
            Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

            ' 借方検索
            ' 財務勘定科目を検索する
            kanjoKamokuRow _
                = kanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, _
                                                       userContext.Komonsaki.NaibuID, _
                                                       denpyo.KariKamokuNaibuID)
            ' 存在する場合
            If Not kanjoKamokuRow Is Nothing Then
                ' The input is searched by the account's KamokuCode, not by its internal ID. A
                ' voucher whose debit account is not found in the master produces no debit row.
                cZaiInyoInputRows = DirectCast(cZaiInyoInputDataTable.Select("KamokuCode = " & _
                                                                    kanjoKamokuRow.KamokuCode.ToString()), _
                                               CZaiInyoInputData.C_ZaiInyoInputRow())

                ' 入力データ.科目コードに一致するコード取得出来た場合
                If cZaiInyoInputRows.Length > 0 Then

                    ' ROW CREATE
                    cZaiInyoShiwakeDataJgsRow = shiwakeDataJgsDs.C_ZaiInyoShiwakeDataJgs.NewC_ZaiInyoShiwakeDataJgsRow

                    ' DATA SET
                    Dim kingaku As Decimal = denpyo.OutputKariKingaku
                    ' The debit amount is negated when the debit account's KariKashiKbn is '1'.
                    ' For example, OutputKariKingaku 1,000 on such an account gives Kingaku
                    ' -1,000, and 1,000 on any other account.
                    If "1".Equals(kanjoKamokuRow.KariKashiKbn) Then
                        kingaku = kingaku * (-1)
                    End If
                    cZaiInyoShiwakeDataJgsRow.Kingaku = kingaku

                    '仕訳データ[JounaiCodeまたはNaibuCode]="科目コード"
                    cZaiInyoShiwakeDataJgsRow.KensakuKamokuCode = kanjoKamokuRow.KamokuCode

                    ' 相手先科目コード
                    kanjoKamokuRow _
                        = kanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, _
                                                               userContext.Komonsaki.NaibuID, _
                                                               denpyo.KashiKamokuNaibuID)
                    ' The counterparty is the credit account. When it is not found, the
                    ' counterparty code and name stay unset.
                    If Not kanjoKamokuRow Is Nothing Then
                        cZaiInyoShiwakeDataJgsRow.AitesakiKamokuCode = kanjoKamokuRow.KamokuCode
                        cZaiInyoShiwakeDataJgsRow.AitesakiKamokuName = kanjoKamokuRow.HyojiName
                    End If

                    ' 検索補助コード (拾)
                    ' 摘要補助名 (拾)
                    Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
                    ' The sub-account is looked up with the debit account's and the debit
                    ' sub-account's internal IDs. When no row matches, both the code and the name
                    ' are set to null explicitly.
                    hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, denpyo.KariKamokuNaibuID, denpyo.KariHojoNaibuID)
                    If hojoKamokuRow Is Nothing Then
                        cZaiInyoShiwakeDataJgsRow.SetKensakuHojoCodeNull()
                        cZaiInyoShiwakeDataJgsRow.SetTekiyoHojoNameNull()
                    Else
                        cZaiInyoShiwakeDataJgsRow.KensakuHojoCode = hojoKamokuRow.HojoCode
                        cZaiInyoShiwakeDataJgsRow.TekiyoHojoName = hojoKamokuRow.HyojiName
                    End If

                    ' 相手先補助コード (拾)
                    ' 相手先補助名 (拾)
                    hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, denpyo.KashiKamokuNaibuID, denpyo.KashiHojoNaibuID)
                    If hojoKamokuRow Is Nothing Then
                        cZaiInyoShiwakeDataJgsRow.SetAitesakiHojoCodeNull()
                        cZaiInyoShiwakeDataJgsRow.SetAitesakiHojoNameNull()
                    Else
                        cZaiInyoShiwakeDataJgsRow.AitesakiHojoCode = hojoKamokuRow.HojoCode
                        cZaiInyoShiwakeDataJgsRow.AitesakiHojoName = hojoKamokuRow.HyojiName
                    End If
                    ' 伝票番号 (拾)
                    cZaiInyoShiwakeDataJgsRow.DenpyoNumber = denpyo.DenpyoNumber
                    ' 伝票日付 (拾)
                    cZaiInyoShiwakeDataJgsRow.DenpyoDate = denpyo.DenpyoDate
                    ' 20バイト出力
                    cZaiInyoShiwakeDataJgsRow.Tekiyo1 = get20Byte(denpyo.Tekiyo)

                    ' 摘要1, 摘要2を合わせると全角18文字。20バイトで出力するため、ここでは摘要2をnullとする
                    cZaiInyoShiwakeDataJgsRow.SetTekiyo2Null()

                    ' ADD
                    shiwakeDataJgsDs.C_ZaiInyoShiwakeDataJgs.AddC_ZaiInyoShiwakeDataJgsRow(cZaiInyoShiwakeDataJgsRow)

                End If

            End If

            '貸方検索
            '科目が存在する場合
            kanjoKamokuRow _
                = kanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, _
                                                    userContext.Komonsaki.NaibuID, _
                                                    denpyo.KashiKamokuNaibuID)
            ' The credit side repeats the debit steps with the roles swapped: the credit account
            ' is searched in the input, and the debit account becomes the counterparty.
            If Not kanjoKamokuRow Is Nothing Then
                cZaiInyoInputRows = DirectCast(cZaiInyoInputDataTable.Select("KamokuCode = " & _
                                                                    kanjoKamokuRow.KamokuCode.ToString()), _
                                               CZaiInyoInputData.C_ZaiInyoInputRow())

                ' 入力データ.科目コードに一致するコード存在チェック
                If cZaiInyoInputRows.Length > 0 Then

                    ' ROW CREATE
                    cZaiInyoShiwakeDataJgsRow = shiwakeDataJgsDs.C_ZaiInyoShiwakeDataJgs.NewC_ZaiInyoShiwakeDataJgsRow

                    ' DATA SET
                    Dim kingaku As Decimal = denpyo.OutputKashiKingaku
                    ' The credit amount is negated in the opposite case, when the credit account's
                    ' KariKashiKbn is '0'. For example, OutputKashiKingaku 500 on such an account
                    ' gives -500.
                    If "0".Equals(kanjoKamokuRow.KariKashiKbn) Then
                        kingaku = kingaku * (-1)
                    End If

                    cZaiInyoShiwakeDataJgsRow.Kingaku = kingaku

                    '仕訳データ[JounaiCodeまたはNaibuCode]="科目コード"
                    cZaiInyoShiwakeDataJgsRow.KensakuKamokuCode = kanjoKamokuRow.KamokuCode

                    ' 相手先科目コード
                    kanjoKamokuRow _
                        = kanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, _
                                                               userContext.Komonsaki.NaibuID, _
                                                               denpyo.KariKamokuNaibuID)
                    If Not kanjoKamokuRow Is Nothing Then
                        cZaiInyoShiwakeDataJgsRow.AitesakiKamokuCode = kanjoKamokuRow.KamokuCode
                        cZaiInyoShiwakeDataJgsRow.AitesakiKamokuName = kanjoKamokuRow.HyojiName
                    End If

                    ' 検索補助コード (拾)
                    ' 摘要補助名 (拾)
                    Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
                    hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, denpyo.KashiKamokuNaibuID, denpyo.KashiHojoNaibuID)
                    If hojoKamokuRow Is Nothing Then
                        cZaiInyoShiwakeDataJgsRow.SetKensakuHojoCodeNull()
                        cZaiInyoShiwakeDataJgsRow.SetTekiyoHojoNameNull()
                    Else
                        cZaiInyoShiwakeDataJgsRow.KensakuHojoCode = hojoKamokuRow.HojoCode
                        cZaiInyoShiwakeDataJgsRow.TekiyoHojoName = hojoKamokuRow.HyojiName
                    End If

                    ' 相手先補助コード (拾)
                    ' 相手先補助名 (拾)
                    hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, denpyo.KariKamokuNaibuID, denpyo.KariHojoNaibuID)
                    If hojoKamokuRow Is Nothing Then
                        cZaiInyoShiwakeDataJgsRow.SetAitesakiHojoCodeNull()
                        cZaiInyoShiwakeDataJgsRow.SetAitesakiHojoNameNull()
                    Else
                        cZaiInyoShiwakeDataJgsRow.AitesakiHojoCode = hojoKamokuRow.HojoCode
                        cZaiInyoShiwakeDataJgsRow.AitesakiHojoName = hojoKamokuRow.HyojiName
                    End If
                    ' 伝票番号 (拾)
                    cZaiInyoShiwakeDataJgsRow.DenpyoNumber = denpyo.DenpyoNumber
                    ' 伝票日付 (拾)
                    cZaiInyoShiwakeDataJgsRow.DenpyoDate = denpyo.DenpyoDate
                    ' 20バイト出力
                    cZaiInyoShiwakeDataJgsRow.Tekiyo1 = get20Byte(denpyo.Tekiyo)

                    ' 摘要1, 摘要2を合わせると全角18文字。20バイトで出力するため、ここでは摘要2をnullとする
                    cZaiInyoShiwakeDataJgsRow.SetTekiyo2Null()

                    ' ADD
                    shiwakeDataJgsDs.C_ZaiInyoShiwakeDataJgs.AddC_ZaiInyoShiwakeDataJgsRow(cZaiInyoShiwakeDataJgsRow)

                End If

            End If

        Next

        Dim SortdCpsData() As CZaiInyoShiwakeDataJgsData.C_ZaiInyoShiwakeDataJgsRow
        ' Sorting by KensakuKamokuCode groups the rows by account, so the debit row and the credit
        ' row of one voucher can end up in different groups.
        SortdCpsData = DirectCast(shiwakeDataJgsDs.C_ZaiInyoShiwakeDataJgs.Select("", "KensakuKamokuCode"), CZaiInyoShiwakeDataJgsData.C_ZaiInyoShiwakeDataJgsRow())
        Dim CpsRow As CZaiInyoShiwakeDataJgsData.C_ZaiInyoShiwakeDataJgsRow
        For Each CpsRow In SortdCpsData
            shiwakeDataJgsDsNew.C_ZaiInyoShiwakeDataJgs.ImportRow(CpsRow)
        Next

        ds.Merge(shiwakeDataJgsDsNew)

        Return ds

    End Function

    ''' <summary>
    ''' 仕訳データセットを作成し、財務会計仕訳データテーブルを生成してデータを追加する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="inputDs">画面からの入力データセット</param>
    ''' <returns>データセット</returns>
    Public Function GetShiwakeDataKus(ByVal userContext As UserContextData, _
                                      ByVal fromMonth As Integer, _
                                      ByVal toMonth As Integer, _
                                      ByVal inputDs As System.Data.DataSet) As System.Data.DataSet

        ' A bound whose month is not found in tsukiData keeps the default Date value, midnight on
        ' 0001-01-01. If toMonth is not found, no voucher passes the range check; if fromMonth is
        ' not found, the range has no lower limit.
        Dim date_from As DateTime
        Dim date_to As DateTime

        Dim ds As New DataSet
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic()

        '仕訳伝票テーブルの生成
        If Me.shiwakeDenpyoDs Is Nothing Then
            Dim zaiShiwakeDenpyoOutputDac As VZaiShiwakeDenpyoOutputDac
            zaiShiwakeDenpyoOutputDac = New VZaiShiwakeDenpyoOutputDac()
            shiwakeDenpyoDs _
                = DirectCast(zaiShiwakeDenpyoOutputDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), VZaiShiwakeDenpyoData)
        End If

        '入力データ作成
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic()
        Dim inputData As New CZaiInyoInputData
        inputData.Merge(inputDs.Tables(0))
        Dim cZaiInyoInputDataTable As CZaiInyoInputData.C_ZaiInyoInputDataTable
        cZaiInyoInputDataTable = inputData.C_ZaiInyoInput

        '出力データセット作成
        Dim shiwakeDataKusDs As New CZaiInyoShiwakeDataKusData
        Dim shiwakeDataKusDsNew As CZaiInyoShiwakeDataKusData
        shiwakeDataKusDsNew = New CZaiInyoShiwakeDataKusData

        '決算月を元に、対象期間の設定
        Dim tsukiData As CZaiTsukisuData

        ' Month table for the period. Both loops below read indexes 0 to 12, so the table is
        ' expected to hold at least 13 rows.
        tsukiData = tsukisuLogic.GetTsukiInfo(userContext, 1)

        Dim n As Integer
        ' The first row whose Tsuki equals fromMonth supplies KikanFrom. Its time is set to
        ' 00:00:00 so that vouchers on the first day pass the inclusive comparison.
        For n = 0 To 12
            If tsukiData.C_ZaiTsukisu(n).Tsuki = fromMonth Then
                date_from = tsukiData.C_ZaiTsukisu(n).KikanFrom
                date_from = New Date(date_from.Year, date_from.Month, date_from.Day, 0, 0, 0)
                Exit For
            End If
        Next

        ' The row for toMonth supplies KikanTo, set to 23:59:59 so that any time on the last day
        ' still passes. For example, fromMonth 4 and toMonth 6 cover the start of the month-4 row
        ' through the end of the month-6 row.
        For n = 0 To 12
            If tsukiData.C_ZaiTsukisu(n).Tsuki = toMonth Then
                date_to = tsukiData.C_ZaiTsukisu(n).KikanTo
                date_to = New Date(date_to.Year, date_to.Month, date_to.Day, 23, 59, 59)
                Exit For
            End If
        Next

        '勘定科目の取得
        Dim kanjoKamoku As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKanjoKamoku(userContext)

        Dim cZaiInyoInputRow As CZaiInyoInputData.C_ZaiInyoInputRow
        ' Vouchers are read in date, number, serial and IsZeinukiSeparation order. Deleted
        ' vouchers and those outside date_from to date_to are skipped.
        Dim cZaiInyoShiwakeDataKusRow As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow

        '貸借抽出
        For Each denpyo As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow In Me.shiwakeDenpyoDs.V_ZaiShiwakeDenpyo.Select("", "DenpyoDate ASC,DenpyoNumber ASC,SerialNumber ASC,IsZeinukiSeparation ASC")

            '削除区分がtrueの時スキップ
            If denpyo.DeleteKbn = True Then
                Continue For
            End If

            '会計期間内データか？
            If date_from <= denpyo.DenpyoDate AndAlso denpyo.DenpyoDate <= date_to Then
                ' Each side ends with its matched KamokuCode or 0, and with the keyword that
                ' matched or Nothing. A code of 0 means that side matched no input row.
                Dim kariKamokuCode As Integer = 0
                Dim kariTekiyo As String = Nothing
                Dim kashiKamokuCode As Integer = 0
                Dim kashiTekiyo As String = Nothing
                Dim kariKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                Dim kashiKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

                '借方取得
                kariKanjoKamokuRow = kanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, denpyo.KariKamokuNaibuID)
                If Not kariKanjoKamokuRow Is Nothing Then
                    ' Input rows are tried in table order and the first match wins. A row without
                    ' Tekiyo matches on KamokuCode alone. A row with Tekiyo matches only when the
                    ' codes agree and the voucher's Tekiyo contains that text, e.g. keyword 家賃 in
                    ' 4月分家賃. A code-only match leaves kariTekiyo as Nothing.
                    For Each cZaiInyoInputRow In cZaiInyoInputDataTable
                        If cZaiInyoInputRow.IsTekiyoNull Then
                            If kariKanjoKamokuRow.KamokuCode <> cZaiInyoInputRow.KamokuCode Then
                                Continue For
                            Else
                                kariKamokuCode = kariKanjoKamokuRow.KamokuCode
                                Exit For
                            End If
                        Else
                            If kariKanjoKamokuRow.KamokuCode = cZaiInyoInputRow.KamokuCode AndAlso _
                                denpyo.Tekiyo.IndexOf(cZaiInyoInputRow.Tekiyo) <> -1 Then

                                kariKamokuCode = kariKanjoKamokuRow.KamokuCode
                                kariTekiyo = cZaiInyoInputRow.Tekiyo
                                Exit For
                            End If
                        End If
                    Next
                End If

                '貸方取得
                kashiKanjoKamokuRow = kanjoKamoku.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, denpyo.KashiKamokuNaibuID)
                If Not kashiKanjoKamokuRow Is Nothing Then
                    ' The credit account is matched against the input with the same rules, filling
                    ' kashiKamokuCode and kashiTekiyo.
                    For Each cZaiInyoInputRow In cZaiInyoInputDataTable
                        If cZaiInyoInputRow.IsTekiyoNull Then
                            If kashiKanjoKamokuRow.KamokuCode <> cZaiInyoInputRow.KamokuCode Then
                                Continue For
                            Else
                                kashiKamokuCode = kashiKanjoKamokuRow.KamokuCode
                                Exit For
                            End If
                        Else
                            If kashiKanjoKamokuRow.KamokuCode = cZaiInyoInputRow.KamokuCode AndAlso _
                                denpyo.Tekiyo.IndexOf(cZaiInyoInputRow.Tekiyo) <> -1 Then

                                kashiKamokuCode = kashiKanjoKamokuRow.KamokuCode
                                kashiTekiyo = cZaiInyoInputRow.Tekiyo
                                Exit For
                            End If
                        End If
                    Next
                End If

                '借・貸検索後の考え得る全ケース
                If kariKamokuCode <> 0 OrElse kashiKamokuCode <> 0 Then

                    ' Only one side matched: that side's row is added. Both sides matched the same
                    ' code: one debit row and one credit row are added. The codes differ: one row
                    ' is added for the side with the smaller code, so debit 111 with credit 512
                    ' gives only a debit row keyed 111.
                    cZaiInyoShiwakeDataKusRow = shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.NewC_ZaiInyoShiwakeDataKusRow()

                    If kariKamokuCode > 0 AndAlso kashiKamokuCode = 0 Then
                        '借方のみ->借方データのみ作成
                        shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow _
                            (Me.kariDataSettei(userContext, kariKanjoKamokuRow, kashiKanjoKamokuRow, denpyo, kariTekiyo, cZaiInyoShiwakeDataKusRow))

                    ElseIf kariKamokuCode = 0 AndAlso kashiKamokuCode > 0 Then
                        '貸方のみ->貸方データのみ作成
                        shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow _
                            (Me.kashiDataSettei(userContext, kariKanjoKamokuRow, kashiKanjoKamokuRow, denpyo, kashiTekiyo, cZaiInyoShiwakeDataKusRow))

                    ElseIf kariKamokuCode = kashiKamokuCode Then
                        '借方と貸方が同じ科目->借方データと貸方データを作成
                        shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow _
                            (Me.kariDataSettei(userContext, kariKanjoKamokuRow, kashiKanjoKamokuRow, denpyo, kariTekiyo, cZaiInyoShiwakeDataKusRow))

                        ' A second new row is needed here because a DataRow already added to a
                        ' table cannot be added again.
                        cZaiInyoShiwakeDataKusRow = shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.NewC_ZaiInyoShiwakeDataKusRow()
                        shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow _
                            (Me.kashiDataSettei(userContext, kariKanjoKamokuRow, kashiKanjoKamokuRow, denpyo, kashiTekiyo, cZaiInyoShiwakeDataKusRow))

                    ElseIf kariKamokuCode < kashiKamokuCode Then
                        '借方科目コードが小さい場合->借方データを作成
                        shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow _
                            (Me.kariDataSettei(userContext, kariKanjoKamokuRow, kashiKanjoKamokuRow, denpyo, kariTekiyo, cZaiInyoShiwakeDataKusRow))

                    Else
                        '貸方科目コードが小さい場合->貸方データを作成
                        shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow _
                            (Me.kashiDataSettei(userContext, kariKanjoKamokuRow, kashiKanjoKamokuRow, denpyo, kashiTekiyo, cZaiInyoShiwakeDataKusRow))

                    End If

                End If

            End If

        Next

        Dim SortdCpsData() As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow
        ' Final sort by KensakuKamokuCode into a fresh dataset, as in GetShiwakeDataJgs.
        SortdCpsData = DirectCast(shiwakeDataKusDs.C_ZaiInyoShiwakeDataKus.Select("", "KensakuKamokuCode"), CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow())
        Dim CpsRow As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow
        For Each CpsRow In SortdCpsData
            shiwakeDataKusDsNew.C_ZaiInyoShiwakeDataKus.ImportRow(CpsRow)
        Next
        ds.Merge(shiwakeDataKusDsNew)
        Return ds

    End Function

    ''' <summary>
    ''' 仕訳データセットを作成し、財務会計仕訳データテーブルを生成してデータを追加する(区分補助＋拡張用)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="inputDs">画面からの入力データセット</param>
    ''' <returns>データセット</returns>
    Public Function GetShiwakeDataKusKakucho(ByVal userContext As UserContextData, _
                                              ByVal fromMonth As Integer, _
                                              ByVal toMonth As Integer, _
                                              ByVal inputDs As System.Data.DataSet) As System.Data.DataSet

        Dim date_from As DateTime
        Dim date_to As DateTime

        '入力データ作成
        Dim inputData As New CZaiInyoInputData
        ' Only the first table of inputDs is used, and its rows are matched in their table order.
        inputData.Merge(inputDs.Tables(0))

        '決算月を元に、対象期間の設定
        Dim tsukiData As CZaiTsukisuData = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, 1)

        Dim n As Integer
        For n = 0 To 12
            If tsukiData.C_ZaiTsukisu(n).Tsuki = fromMonth Then
                Dim temp As DateTime = tsukiData.C_ZaiTsukisu(n).KikanFrom
                ' KikanFrom is formatted as its date with the time 00:00:00 and parsed back, so
                ' only the date part remains. If fromMonth is not found, date_from keeps the
                ' default Date value.
                date_from = Date.Parse(temp.ToString("yyyy/MM/dd 00:00:00"))
                Exit For
            End If
        Next

        For n = 0 To 12
            If tsukiData.C_ZaiTsukisu(n).Tsuki = toMonth Then
                Dim temp As DateTime = tsukiData.C_ZaiTsukisu(n).KikanTo
                ' KikanTo gets the time 23:59:59 in the same way, so the whole last day counts. If
                ' toMonth is not found, date_to keeps the default Date value.
                date_to = Date.Parse(temp.ToString("yyyy/MM/dd 23:59:59"))
                Exit For
            End If
        Next

        Dim kanjoKamokuViewForDispDs As ZaiKanjoKamokuData
        kanjoKamokuViewForDispDs = New ZaiFwKanjoKamokuLogic().GetKanjoKamoku(userContext)

        If Me.shiwakeDenpyoDs Is Nothing Then
            shiwakeDenpyoDs _
                = DirectCast(New VZaiShiwakeDenpyoOutputDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), VZaiShiwakeDenpyoData)
        End If

        Dim shiwakeDenpyoDao As New VZaiShiwakeDenpyoData
        ' The DataTable expression keeps vouchers that are not deleted and whose DenpyoDate lies
        ' between the two bounds inclusive, with the bounds inserted as quoted date text. The sort
        ' order is the one used by GetShiwakeDataKus.
        Dim rows As DataRow() = Me.shiwakeDenpyoDs.V_ZaiShiwakeDenpyo.Select(String.Format("DeleteKbn = 0 AND '{0}' <= DenpyoDate AND DenpyoDate <= '{1}'", date_from, date_to), "DenpyoDate ASC,DenpyoNumber ASC,SerialNumber ASC,IsZeinukiSeparation ASC")

        For Each row As DataRow In rows
            ' Matching rows are copied into shiwakeDenpyoDao, a local table disposed at the end,
            ' so the cached voucher view itself is not changed.
            shiwakeDenpyoDao.V_ZaiShiwakeDenpyo.ImportRow(row)
        Next
        rows = Nothing

        Dim uchiwakeshoShiyoKbn As Boolean
        uchiwakeshoShiyoKbn = DirectCast(New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, _
                                                                          userContext.Komonsaki.NaibuID, _
                                                                          Nothing, Nothing, 0), _
                                         ZaiBasicInfoData).M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn

        ' Loads chohyoID and, with the flag on, the extension tables before the helpers below call
        ' SetKakuchoData.
        Call GetKakuchoDataFromDataBase(userContext, uchiwakeshoShiyoKbn)

        Dim shiwakeDataKusDs As New CZaiInyoShiwakeDataKusData
        Dim shiwakeDataKusKakuchoDs As New CZaiInyoShiwakeDataKusKakuchoData

        ' Each voucher goes through the same input matching as in GetShiwakeDataKus. The matched
        ' KamokuCode is stored in kariKamokuNaibuID and kashiKamokuNaibuID, and isKari stays True
        ' until one of the cases below has handled the voucher.
        For Each row As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow In shiwakeDenpyoDao.V_ZaiShiwakeDenpyo.Rows

            ' 未処理か判定するローカル変数
            Dim isKari As Boolean = True

            ' 借方科目コード
            Dim kariKamokuNaibuID As Integer = 0
            ' 借方摘要キーワード
            Dim kariTekiyoKeyword As String = String.Empty

            ' 貸方科目コード
            Dim kashiKamokuNaibuID As Integer = 0
            ' 貸方摘要キーワード
            Dim kashiTekiyoKeyword As String = String.Empty

            Dim kariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            Dim kashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

            ' 借方の摘要キーワード検索
            kariKamokuRow = kanjoKamokuViewForDispDs.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.KariKamokuNaibuID)

            ' Match rules as in GetShiwakeDataKus: the first input row that fits wins, a row
            ' without Tekiyo needs only the code, and a row with Tekiyo also needs its text inside
            ' the voucher's Tekiyo.
            If Not kariKamokuRow Is Nothing Then

                For Each cZaiInyoInputRow As CZaiInyoInputData.C_ZaiInyoInputRow In inputData.C_ZaiInyoInput.Rows
                    ' 条件に摘要が存在しないもの
                    If cZaiInyoInputRow.IsTekiyoNull Then
                        ' 科目コードが異なる場合は戻る
                        If kariKamokuRow.KamokuCode <> cZaiInyoInputRow.KamokuCode Then
                            Continue For
                        Else
                            kariKamokuNaibuID = kariKamokuRow.KamokuCode
                            Exit For
                        End If
                        ' 科目コードが一致し摘要キーワードが含まれる場合
                    ElseIf kariKamokuRow.KamokuCode = cZaiInyoInputRow.KamokuCode AndAlso row.Tekiyo.IndexOf(cZaiInyoInputRow.Tekiyo) <> -1 Then

                        kariKamokuNaibuID = kariKamokuRow.KamokuCode
                        kariTekiyoKeyword = cZaiInyoInputRow.Tekiyo
                        Exit For
                    End If
                Next

            End If

            ' 貸方の摘要キーワード検索
            kashiKamokuRow = kanjoKamokuViewForDispDs.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.KashiKamokuNaibuID)

            If Not kashiKamokuRow Is Nothing Then

                For Each cZaiInyoInputRow As CZaiInyoInputData.C_ZaiInyoInputRow In inputData.C_ZaiInyoInput.Rows
                    ' 条件に摘要が存在しないもの
                    If cZaiInyoInputRow.IsTekiyoNull Then
                        ' 科目コードが異なる場合は戻る
                        If kashiKamokuRow.KamokuCode <> cZaiInyoInputRow.KamokuCode Then
                            Continue For
                        Else
                            kashiKamokuNaibuID = kashiKamokuRow.KamokuCode
                            Exit For
                        End If
                        ' 科目コードが一致し摘要キーワードが含まれる場合
                    ElseIf kashiKamokuRow.KamokuCode = cZaiInyoInputRow.KamokuCode AndAlso row.Tekiyo.IndexOf(cZaiInyoInputRow.Tekiyo) <> -1 Then

                        kashiKamokuNaibuID = kashiKamokuRow.KamokuCode
                        kashiTekiyoKeyword = cZaiInyoInputRow.Tekiyo
                        Exit For
                    End If
                Next

            End If

            '科目コードが存在しない場合
            If kariKamokuNaibuID = 0 AndAlso kashiKamokuNaibuID = 0 Then
                ' Neither side matched, so isKari is cleared and every case below is skipped for
                ' this voucher.
                isKari = False
            End If

            ''    借方データセットのみ作成
            If isKari AndAlso 0 < kariKamokuNaibuID AndAlso kashiKamokuNaibuID = 0 Then

                ' 借方Source列生成
                SetKariShiwakeKusKakucho(userContext, shiwakeDataKusDs, shiwakeDataKusKakuchoDs, _
                         kariKamokuRow, kashiKamokuRow, row, kariTekiyoKeyword, uchiwakeshoShiyoKbn)

                ' Clearing isKari after each case keeps the later checks from adding rows again
                ' for the same voucher. For example, a debit match of 111 with no credit match
                ' ends here with one debit row.
                isKari = False

            End If

            ''    貸方データセットのみ作成
            If isKari AndAlso kariKamokuNaibuID = 0 AndAlso 0 < kashiKamokuNaibuID Then

                ' 貸方Source列生成
                SetKashiShiwakeKusKakucho(userContext, shiwakeDataKusDs, shiwakeDataKusKakuchoDs, kariKamokuRow, kashiKamokuRow, row, kashiTekiyoKeyword, uchiwakeshoShiyoKbn)

                isKari = False

            End If

            ''    借方データセットと貸方データセットを作成する
            If isKari AndAlso kariKamokuNaibuID = kashiKamokuNaibuID Then

                ' 借方Source列生成
                SetKariShiwakeKusKakucho(userContext, shiwakeDataKusDs, shiwakeDataKusKakuchoDs, _
                         kariKamokuRow, kashiKamokuRow, row, kariTekiyoKeyword, uchiwakeshoShiyoKbn)

                ' 貸方Source列生成
                SetKashiShiwakeKusKakucho(userContext, shiwakeDataKusDs, shiwakeDataKusKakuchoDs, kariKamokuRow, kashiKamokuRow, row, kashiTekiyoKeyword, uchiwakeshoShiyoKbn)

                ' Both sides matched the same code, so one debit row and one credit row were added
                ' and the remaining check is skipped.
                isKari = False

            End If

            ' 借方・貸方の科目コードが異なる場合
            If isKari Then

                ' Both sides matched but with different codes, so only the side with the smaller
                ' code is written. For example, debit 512 with credit 111 gives a single credit
                ' row for 111.
                If kariKamokuNaibuID < kashiKamokuNaibuID Then
                    ' 借方科目コードより貸方科目コードが大きい場合
                    ' Source列生成(借方)
                    SetKariShiwakeKusKakucho(userContext, shiwakeDataKusDs, shiwakeDataKusKakuchoDs, _
                             kariKamokuRow, kashiKamokuRow, row, kariTekiyoKeyword, uchiwakeshoShiyoKbn)
                Else
                    ' 借方科目コードより貸方科目コードが小さい場合
                    ' Source列生成(貸方)
                    SetKashiShiwakeKusKakucho(userContext, shiwakeDataKusDs, shiwakeDataKusKakuchoDs, kariKamokuRow, kashiKamokuRow, row, kashiTekiyoKeyword, uchiwakeshoShiyoKbn)
                End If

            End If

        Next


        Dim shiwakeDataKusHojo As New CZaiInyoShiwakeDataKusKakuchoData()
        ' Only the extension rows are returned, sorted by KensakuKamokuCode. The plain rows built
        ' alongside them in shiwakeDataKusDs are disposed below.
        rows = shiwakeDataKusKakuchoDs.C_ZaiInyoShiwakeDataKusKakucho.Select(String.Empty, "KensakuKamokuCode")
        For Each CpsRow As DataRow In rows
            shiwakeDataKusHojo.C_ZaiInyoShiwakeDataKusKakucho.ImportRow(CpsRow)
        Next
        rows = Nothing

        ' Every intermediate dataset and the three extension fields are released here. The cached
        ' shiwakeDenpyoDs is kept for later calls.
        If Not tsukiData Is Nothing Then
            tsukiData.Dispose()
            tsukiData = Nothing
        End If

        If Not kanjoKamokuViewForDispDs Is Nothing Then
            kanjoKamokuViewForDispDs.Dispose()
            kanjoKamokuViewForDispDs = Nothing
        End If

        If Not shiwakeDenpyoDao Is Nothing Then
            shiwakeDenpyoDao.Dispose()
            shiwakeDenpyoDao = Nothing
        End If

        If Not Me.fukaKamokuSettei Is Nothing Then
            Me.fukaKamokuSettei.Dispose()
            Me.fukaKamokuSettei = Nothing
        End If

        If Not Me.kakuchoKanjo Is Nothing Then
            Me.kakuchoKanjo.Dispose()
            Me.kakuchoKanjo = Nothing
        End If

        If Not Me.kakuchoHojo Is Nothing Then
            Me.kakuchoHojo.Dispose()
            Me.kakuchoHojo = Nothing
        End If

        If Not shiwakeDataKusDs Is Nothing Then
            shiwakeDataKusDs.Dispose()
            shiwakeDataKusDs = Nothing
        End If

        If Not shiwakeDataKusKakuchoDs Is Nothing Then
            shiwakeDataKusKakuchoDs.Dispose()
            shiwakeDataKusKakuchoDs = Nothing
        End If

        Return shiwakeDataKusHojo

    End Function


#Region "個別のロジッククラス処理"

    ''' <summary>
    ''' 期間を返す
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="fromTsuki">開始月</param>
    ''' <param name="toTsuki">終了月</param>
    ''' <returns>データセット</returns>
    Public Function GetHyojiKikan(ByVal userContext As UserContextData, ByVal fromTsuki As Integer, ByVal toTsuki As Integer) As System.Data.DataSet

        Dim ds As New DataSet

        Dim kikanData As CZaiKikanData
        kikanData = New CZaiKikanData

        Dim fromDate As DateTime
        Dim toDate As DateTime

        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' Start date of fromTsuki and end date of toTsuki, both requested with argument 1. Only
        ' their month and day are stored, so the year is not returned.
        fromDate = tsukisuLogic.GetTsukiFromDate(userContext, 1, fromTsuki)
        toDate = tsukisuLogic.GetTsukiToDate(userContext, 1, toTsuki)
        ' A single row of start month, start day, end month and end day. For example, a start of
        ' April 1 and an end of June 30 give 4, 1, 6, 30.
        kikanData.C_ZaiKikan.AddC_ZaiKikanRow(fromDate.Month, fromDate.Day, toDate.Month, toDate.Day)

        ds.Merge(kikanData)

        Return ds

    End Function


    ''' <summary>
    ''' 摘要リスト取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <returns>データセット</returns>
    Public Function GetTekiyoList(ByVal userContext As UserContextData) As System.Data.DataSet

        Dim ds As New DataSet

        Dim tekiyoListData As New CZaiTekiyoListData

        Dim zaiTekiyoRensoLogic As New ZaiFwTekiyoRensoLogic()

        Dim kanjoKamokuData As ZaiKanjoKamokuData = New ZaiFwKanjoKamokuLogic().GetKanjoKamoku(userContext)
        Dim rensoTekiyoData As ZaiTekiyoRensoData = zaiTekiyoRensoLogic.GetRensoTekiyoData(userContext)
        Dim row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' One output row is made for each associative summary entry whose KamokuNaibuID is found
        ' in the account master. Entries of accounts not found are dropped without an error row.
        For Each tekiyoRow As ZaiTekiyoRensoData.M_ZaiTekiyoRensoRow In rensoTekiyoData.M_ZaiTekiyoRenso

            row = kanjoKamokuData.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, tekiyoRow.KamokuNaibuID)

            If Not row Is Nothing Then

                Dim cZaiTekiyoListRow As CZaiTekiyoListData.C_ZaiTekiyoListRow
                cZaiTekiyoListRow = tekiyoListData.C_ZaiTekiyoList.NewC_ZaiTekiyoListRow

                cZaiTekiyoListRow.KamokuCode = row.KamokuCode
                cZaiTekiyoListRow.HyojiName = row.HyojiName
                cZaiTekiyoListRow.RensoTekiyoNumber = tekiyoRow.RensoTekiyoNumber
                ' The summary text is cut to 20 Shift_JIS bytes by get20Byte.
                cZaiTekiyoListRow.Tekiyo = get20Byte(tekiyoRow.Tekiyo)

                tekiyoListData.C_ZaiTekiyoList.AddC_ZaiTekiyoListRow(cZaiTekiyoListRow)

            End If

        Next

        ' The account master is disposed once the loop is done. The associative summary data is
        ' left as it is.
        kanjoKamokuData.Dispose()
        kanjoKamokuData = Nothing

        ds.Merge(tekiyoListData)

        Return ds
    End Function


#End Region

#End Region

#Region "伝票の財務引用"

    ''' <summary>
    ''' 科目残高情報を取得します。（区分用）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetKamokuZandakaKus(ByVal userContext As UserContextData) As System.Data.DataSet

        'CREATE Dataset
        Dim ds As New DataSet

        '科目残高情報のデータセットを取得する
        Dim kamokuZandakaKusData As CZaiInyoKamokuZandakaKusData
        kamokuZandakaKusData = New CZaiInyoKamokuZandakaKusData

        Dim cZaiInyoKamokuZandakaKusRow As CZaiInyoKamokuZandakaKusData.C_ZaiInyoKamokuZandakaKusRow

        Dim zaimuInyoMapListRows As ZaiZaimuInyoMapListData.M_ZaiZaimuInyoMapListRow()

        '科目残高を取得する
        If kamokuZandakaKus_kamokuZandakaDs Is Nothing Then
            Dim zandakaLogic As New ZaiFw2ZandakaLogic()
            ' The cached balances are loaded only by the first call on this instance.
            kamokuZandakaKus_kamokuZandakaDs = zandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
        End If

        '会計期間の月情報を取得する
        Dim tsukisuLogic As ZaiFwTsukisuCalcLogic
        tsukisuLogic = New ZaiFwTsukisuCalcLogic()
        Dim tsukiData As CZaiTsukisuData
        ' Row 0 of tsukiData is the month that receives the opening balance, and rows 1 to 11 are
        ' the months that follow it.
        tsukiData = tsukisuLogic.GetTsukiInfo(userContext, 1)

        ' 管理項目区分(ZaiBasicInfo)の取得
        Dim basicInfoData As ZaiBasicInfoData
        Dim basicInfoDac As ZaiBasicInfoDac
        basicInfoDac = New ZaiBasicInfoDac()
        basicInfoData = DirectCast(basicInfoDac.SelectInfo(userContext.JimushoID, _
                                                           userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        '財務会計向け項目数が102に変わったことによる改修
        Dim zaimumapdac As ZaiFw2ZaimuInyoMapListDac
        ' The map is stored in the field, so later calls reuse it without another query.
        If zaimuInyoMapListDs Is Nothing Then
            zaimumapdac = New ZaiFw2ZaimuInyoMapListDac
            zaimuInyoMapListDs = DirectCast(zaimumapdac.SelectInfoFw2kamokuTaikeiID(userContext.JimushoID, basicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID, Nothing, Nothing, 0), ZaiZaimuInyoMapListData)
        End If

        Dim errData As CZaiInyoErrData
        errData = New CZaiInyoErrData

        Dim kamokuZandakaKusDataNew As CZaiInyoKamokuZandakaKusData
        kamokuZandakaKusDataNew = New CZaiInyoKamokuZandakaKusData

        For Each kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaKus_kamokuZandakaDs.C_ZaiKamokuZandaka

            '財務引用MAPのデータを検索する
            zaimuInyoMapListRows = _
                DirectCast(zaimuInyoMapListDs.M_ZaiZaimuInyoMapList.Select("YosoKbn =" & kamokuZandakaRow.YosoKbn), _
                           ZaiZaimuInyoMapListData.M_ZaiZaimuInyoMapListRow())

            ' データが存在する場合
            If zaimuInyoMapListRows.Length > 0 Then

                cZaiInyoKamokuZandakaKusRow = kamokuZandakaKusData.C_ZaiInyoKamokuZandakaKus.NewC_ZaiInyoKamokuZandakaKusRow()

                'CREATE 科目データ
                '内部コード
                cZaiInyoKamokuZandakaKusRow.NaibuCode = zaimuInyoMapListRows(0).KamokuNaibuCode
                ' 科目コード
                cZaiInyoKamokuZandakaKusRow.KamokuCode = kamokuZandakaRow.KamokuCode
                ' 科目コード文字
                cZaiInyoKamokuZandakaKusRow.KamokuCodeChar = kamokuZandakaRow.KamokuCodeChar
                '  科目表示名
                cZaiInyoKamokuZandakaKusRow.KamokuHyojiName = kamokuZandakaRow.KamokuHyojiName

                ' Twelve slots indexed by calendar month. A slot for a month that no tsukiData row
                ' names stays 0.
                Dim zandaka1Gatsu As Decimal
                Dim zandaka2Gatsu As Decimal
                Dim zandaka3Gatsu As Decimal
                Dim zandaka4Gatsu As Decimal
                Dim zandaka5Gatsu As Decimal
                Dim zandaka6Gatsu As Decimal
                Dim zandaka7Gatsu As Decimal
                Dim zandaka8Gatsu As Decimal
                Dim zandaka9Gatsu As Decimal
                Dim zandaka10Gatsu As Decimal
                Dim zandaka11Gatsu As Decimal
                Dim zandaka12Gatsu As Decimal

                ' 期首月には期首残高を設定する
                Select Case tsukiData.C_ZaiTsukisu(0).Tsuki
                    ' For example, a period that starts in April has tsukiData(0).Tsuki 4, so
                    ' zandaka4Gatsu receives KishuZandaka.
                    Case 1
                        zandaka1Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 2
                        zandaka2Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 3
                        zandaka3Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 4
                        zandaka4Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 5
                        zandaka5Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 6
                        zandaka6Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 7
                        zandaka7Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 8
                        zandaka8Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 9
                        zandaka9Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 10
                        zandaka10Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 11
                        zandaka11Gatsu = kamokuZandakaRow.KishuZandaka
                    Case 12
                        zandaka12Gatsu = kamokuZandakaRow.KishuZandaka
                End Select

                ' 以降の月には前月末の残高を設定する
                For i As Integer = 1 To 11

                    ' Period month i, for i from 1 to 11, receives column "Zandaka" & i. With an
                    ' April start, Tsuki 5 gets Zandaka1, Tsuki 6 gets Zandaka2, and Tsuki 3 gets
                    ' Zandaka11. The column name is built as text, so i must name an existing
                    ' column.
                    Select Case tsukiData.C_ZaiTsukisu(i).Tsuki
                        Case 1
                            zandaka1Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 2
                            zandaka2Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 3
                            zandaka3Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 4
                            zandaka4Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 5
                            zandaka5Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 6
                            zandaka6Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 7
                            zandaka7Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 8
                            zandaka8Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 9
                            zandaka9Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 10
                            zandaka10Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 11
                            zandaka11Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                        Case 12
                            zandaka12Gatsu = NullReplace.NDec(kamokuZandakaRow("Zandaka" & i))
                    End Select

                Next

                Dim ZandakaKessan As Decimal
                ' The thirteenth slot takes Zandaka12 rather than Zandaka13.
                ZandakaKessan = kamokuZandakaRow.Zandaka12

                'TotalSeifuKbn = P なら「正」、それ以外は「負」
                If "P".Equals(kamokuZandakaRow.TotalSeifuKbn) Then
                    ' 正の場合

                    cZaiInyoKamokuZandakaKusRow.Zandaka1Gatsu = zandaka1Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka2Gatsu = zandaka2Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka3Gatsu = zandaka3Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka4Gatsu = zandaka4Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka5Gatsu = zandaka5Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka6Gatsu = zandaka6Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka7Gatsu = zandaka7Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka8Gatsu = zandaka8Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka9Gatsu = zandaka9Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka10Gatsu = zandaka10Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka11Gatsu = zandaka11Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka12Gatsu = zandaka12Gatsu
                    cZaiInyoKamokuZandakaKusRow.Zandaka13Gatsu = ZandakaKessan

                Else
                    ' 負の場合
                    cZaiInyoKamokuZandakaKusRow.Zandaka1Gatsu = zandaka1Gatsu * (-1)
                    ' For an account whose flag is not 'P', all thirteen values are negated. For
                    ' example, a KishuZandaka of 900 in the first month becomes -900.
                    cZaiInyoKamokuZandakaKusRow.Zandaka2Gatsu = zandaka2Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka3Gatsu = zandaka3Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka4Gatsu = zandaka4Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka5Gatsu = zandaka5Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka6Gatsu = zandaka6Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka7Gatsu = zandaka7Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka8Gatsu = zandaka8Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka9Gatsu = zandaka9Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka10Gatsu = zandaka10Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka11Gatsu = zandaka11Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka12Gatsu = zandaka12Gatsu * (-1)
                    cZaiInyoKamokuZandakaKusRow.Zandaka13Gatsu = ZandakaKessan * (-1)

                End If

                kamokuZandakaKusData.C_ZaiInyoKamokuZandakaKus.AddC_ZaiInyoKamokuZandakaKusRow(cZaiInyoKamokuZandakaKusRow)

            Else

                ' Error row for a balance row whose YosoKbn has no map row.
                errData.C_ZaiInyoErr.AddC_ZaiInyoErrRow(True)

            End If

        Next

        Dim SortdCpsData() As CZaiInyoKamokuZandakaKusData.C_ZaiInyoKamokuZandakaKusRow
        ' Sorted copy by KamokuCodeChar into a fresh dataset, as in the other balance methods.
        SortdCpsData = DirectCast(kamokuZandakaKusData.C_ZaiInyoKamokuZandakaKus.Select("", "KamokuCodeChar"), CZaiInyoKamokuZandakaKusData.C_ZaiInyoKamokuZandakaKusRow())
        Dim row As CZaiInyoKamokuZandakaKusData.C_ZaiInyoKamokuZandakaKusRow
        For Each row In SortdCpsData
            kamokuZandakaKusDataNew.C_ZaiInyoKamokuZandakaKus.ImportRow(row)
        Next

        ds.Merge(kamokuZandakaKusDataNew)
        ds.Merge(errData)

        Return ds

    End Function

    ''' <summary>
    ''' 科目残高情報を取得します。（項目別エクセル様式用）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetKamokuZandakaKoj(ByVal userContext As UserContextData) As System.Data.DataSet

        'CREATE Dataset
        Dim ds As New DataSet

        Dim kamokuZandakaKojData As CZaiInyoKamokuZandakaKojData
        kamokuZandakaKojData = New CZaiInyoKamokuZandakaKojData

        Dim ZandakaKaishi As Decimal
        Dim cZaiInyoKamokuZandakaKojRow As CZaiInyoKamokuZandakaKojData.C_ZaiInyoKamokuZandakaKojRow

        Dim kojMapListRows As ZaiKojMapListData.M_ZaiKojMapListRow()

        '管理項目区分(ZaiBasicInfo)の取得
        Dim basicInfoData As ZaiBasicInfoData
        Dim basicInfoDac As ZaiBasicInfoDac
        basicInfoDac = New ZaiBasicInfoDac()
        basicInfoData = DirectCast(basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        '財務会計向け項目数が102に変わったことによる改修
        Dim zaimumapdac As ZaiFw2KojMapListDac
        zaimumapdac = New ZaiFw2KojMapListDac
        Dim kojMapListDs As ZaiKojMapListData
        ' The item map is selected by GyoshuKbn from the first ZaiBasicInfo row and matched on
        ' YosoKbn. The IchiCode of the first matching map row is stored on the output row and
        ' drives the sign rule below.
        kojMapListDs = DirectCast(zaimumapdac.SelectInfoFw2gyoshuKbn(userContext.JimushoID, basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn, Nothing, Nothing, 0), ZaiKojMapListData)

        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        Dim kamokuZandakaData As CZaiKamokuZandakaData
        ' Balances are loaded on every call. This method does not use the cached balance fields.
        kamokuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, _
                                                              1, _
                                                              Nothing, _
                                                              Nothing, _
                                                              0)

        'エラーデータ
        Dim errData As CZaiInyoErrData
        errData = New CZaiInyoErrData

        Dim kamokuZandakaKojDataNew As CZaiInyoKamokuZandakaKojData
        kamokuZandakaKojDataNew = New CZaiInyoKamokuZandakaKojData

        For Each r As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaData.C_ZaiKamokuZandaka

            ' 項目別MAPのデータを検索する
            kojMapListRows = _
                DirectCast(kojMapListDs.M_ZaiKojMapList.Select("YosoKbn = " & r.YosoKbn), _
                           ZaiKojMapListData.M_ZaiKojMapListRow())

            'データが存在する場合
            If kojMapListRows.Length > 0 Then

                cZaiInyoKamokuZandakaKojRow = kamokuZandakaKojData.C_ZaiInyoKamokuZandakaKoj.NewC_ZaiInyoKamokuZandakaKojRow()
                'CREATE 科目データ
                cZaiInyoKamokuZandakaKojRow.KamokuCode = r.KamokuCode
                cZaiInyoKamokuZandakaKojRow.KamokuCodeChar = r.KamokuCodeChar
                cZaiInyoKamokuZandakaKojRow.KamokuHyojiName = r.KamokuHyojiName
                cZaiInyoKamokuZandakaKojRow.IchiCode = kojMapListRows(0).IchiCode

                ' 期首残高取得
                ZandakaKaishi = r.KishuZandaka

                ' The opening balance and the thirteen monthly balances are copied into locals, so
                ' the two sign rules below can change them before they are written.
                Dim kingaku1 As Decimal = r.Zandaka1
                Dim kingaku2 As Decimal = r.Zandaka2
                Dim kingaku3 As Decimal = r.Zandaka3
                Dim kingaku4 As Decimal = r.Zandaka4
                Dim kingaku5 As Decimal = r.Zandaka5
                Dim kingaku6 As Decimal = r.Zandaka6
                Dim kingaku7 As Decimal = r.Zandaka7
                Dim kingaku8 As Decimal = r.Zandaka8
                Dim kingaku9 As Decimal = r.Zandaka9
                Dim kingaku10 As Decimal = r.Zandaka10
                Dim kingaku11 As Decimal = r.Zandaka11
                Dim kingaku12 As Decimal = r.Zandaka12
                Dim kingaku13 As Decimal = r.Zandaka13

                ' 対象の位置コードの場合は符号（+, -)反転
                If cZaiInyoKamokuZandakaKojRow.IchiCode = 1051 _
                    OrElse cZaiInyoKamokuZandakaKojRow.IchiCode = 2043 _
                     OrElse cZaiInyoKamokuZandakaKojRow.IchiCode = 2273 Then
                    ' Rows with IchiCode 1051, 2043 or 2273, and rows with 2162 whose YosoKbn
                    ' starts with '1', are negated here. The TotalSeifuKbn rule below then negates
                    ' non-'P' accounts once more, so both rules together leave the values
                    ' unchanged. For example, Zandaka1 300 at IchiCode 2043 with a non-'P' flag
                    ' gives -300 and then 300.
                    ZandakaKaishi = ZandakaKaishi * (-1)
                    kingaku1 = kingaku1 * (-1)
                    kingaku2 = kingaku2 * (-1)
                    kingaku3 = kingaku3 * (-1)
                    kingaku4 = kingaku4 * (-1)
                    kingaku5 = kingaku5 * (-1)
                    kingaku6 = kingaku6 * (-1)
                    kingaku7 = kingaku7 * (-1)
                    kingaku8 = kingaku8 * (-1)
                    kingaku9 = kingaku9 * (-1)
                    kingaku10 = kingaku10 * (-1)
                    kingaku11 = kingaku11 * (-1)
                    kingaku12 = kingaku12 * (-1)
                    kingaku13 = kingaku13 * (-1)
                ElseIf cZaiInyoKamokuZandakaKojRow.IchiCode = 2162 AndAlso r.YosoKbn.StartsWith("1") Then
                    ' Rows with IchiCode 2162 whose YosoKbn starts with any other character keep
                    ' their sign at this step.
                    ZandakaKaishi = ZandakaKaishi * (-1)
                    kingaku1 = kingaku1 * (-1)
                    kingaku2 = kingaku2 * (-1)
                    kingaku3 = kingaku3 * (-1)
                    kingaku4 = kingaku4 * (-1)
                    kingaku5 = kingaku5 * (-1)
                    kingaku6 = kingaku6 * (-1)
                    kingaku7 = kingaku7 * (-1)
                    kingaku8 = kingaku8 * (-1)
                    kingaku9 = kingaku9 * (-1)
                    kingaku10 = kingaku10 * (-1)
                    kingaku11 = kingaku11 * (-1)
                    kingaku12 = kingaku12 * (-1)
                    kingaku13 = kingaku13 * (-1)
                End If

                ' 正の場合はそのまま、負の場合は(-1)を掛けて算出する
                If "P".Equals(r.TotalSeifuKbn) Then
                    ' An account with flag 'P' keeps the values as adjusted above.
                    cZaiInyoKamokuZandakaKojRow.KaishiZandaka = ZandakaKaishi
                    cZaiInyoKamokuZandakaKojRow.Kingaku1 = kingaku1
                    cZaiInyoKamokuZandakaKojRow.Kingaku2 = kingaku2
                    cZaiInyoKamokuZandakaKojRow.Kingaku3 = kingaku3
                    cZaiInyoKamokuZandakaKojRow.Kingaku4 = kingaku4
                    cZaiInyoKamokuZandakaKojRow.Kingaku5 = kingaku5
                    cZaiInyoKamokuZandakaKojRow.Kingaku6 = kingaku6
                    cZaiInyoKamokuZandakaKojRow.Kingaku7 = kingaku7
                    cZaiInyoKamokuZandakaKojRow.Kingaku8 = kingaku8
                    cZaiInyoKamokuZandakaKojRow.Kingaku9 = kingaku9
                    cZaiInyoKamokuZandakaKojRow.Kingaku10 = kingaku10
                    cZaiInyoKamokuZandakaKojRow.Kingaku11 = kingaku11
                    cZaiInyoKamokuZandakaKojRow.Kingaku12 = kingaku12
                    cZaiInyoKamokuZandakaKojRow.Kingaku13 = kingaku13

                Else
                    cZaiInyoKamokuZandakaKojRow.KaishiZandaka = ZandakaKaishi * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku1 = kingaku1 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku2 = kingaku2 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku3 = kingaku3 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku4 = kingaku4 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku5 = kingaku5 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku6 = kingaku6 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku7 = kingaku7 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku8 = kingaku8 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku9 = kingaku9 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku10 = kingaku10 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku11 = kingaku11 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku12 = kingaku12 * (-1)
                    cZaiInyoKamokuZandakaKojRow.Kingaku13 = kingaku13 * (-1)

                End If

                kamokuZandakaKojData.C_ZaiInyoKamokuZandakaKoj.AddC_ZaiInyoKamokuZandakaKojRow(cZaiInyoKamokuZandakaKojRow)

            Else

                ' Error row for a balance row whose YosoKbn has no item-map row.
                errData.C_ZaiInyoErr.AddC_ZaiInyoErrRow(True)

            End If


        Next

        Dim SortdCpsData() As CZaiInyoKamokuZandakaKojData.C_ZaiInyoKamokuZandakaKojRow
        SortdCpsData = DirectCast(kamokuZandakaKojData.C_ZaiInyoKamokuZandakaKoj.Select("", "KamokuCodeChar"), CZaiInyoKamokuZandakaKojData.C_ZaiInyoKamokuZandakaKojRow())

        Dim CpsRow As CZaiInyoKamokuZandakaKojData.C_ZaiInyoKamokuZandakaKojRow
        For Each CpsRow In SortdCpsData
            kamokuZandakaKojDataNew.C_ZaiInyoKamokuZandakaKoj.ImportRow(CpsRow)
        Next

        ' The sorted account rows and the error table are merged first. The reduced-tax-rate
        ' balance tables from GetKeigenZeiritsuKamokuZandakaKoj are then merged into the same
        ' DataSet.
        ds.Merge(kamokuZandakaKojDataNew)
        ds.Merge(errData)

        ' 軽減税率の科目残高を追加する
        ds.Merge(GetKeigenZeiritsuKamokuZandakaKoj(userContext))

        Return ds

    End Function

    ''' <summary>
    ''' 仕訳伝票を取り込みます。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="inputDs">画面からの入力データセット</param>
    ''' <returns>0:正常終了、1:取込対象期間外、2:取込不可（確定済み等）</returns>
    ''' <remarks></remarks>
    Public Function ImportShiwakeDenpyo(ByVal userContext As UserContextData, _
                                        ByVal inputDs As System.Data.DataSet) As Integer

        ' conn and tran are declared outside the inner Try so that its Finally can close and
        ' dispose whichever of them were created.
        Dim conn As SqlConnection = Nothing
        Dim denpyoNumber As Integer
        Dim tran As SqlTransaction = Nothing
        Dim message As String = Nothing
        Dim result As Integer

        Try
            ' Stays 0 unless a check below returns 1 or 2 early. An early return writes nothing to
            ' the database.
            result = 0

            Dim basicInfoData As ZaiBasicInfoData = New ZaiFwBasicInfoLogic().GetBasicInfoData(userContext)

            ' 電子帳簿を使用している場合は、最新の顧問先データか確認する
            If basicInfoData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn Then
                ' With electronic books on, the latest NaibuID for this client under "Zai" is
                ' looked up on a copy of the user context. If sub-system data is found for it and
                ' its NaibuID differs from the current one, the import returns 2.
                Dim komonsakiUtilLogic As New FwkKomonsakiUtilLogic()
                Dim newUserContext As UserContextData = komonsakiUtilLogic.Copy2NewUserContext(userContext)
                newUserContext.Komonsaki.NaibuID = komonsakiUtilLogic.GetLastNaibuID(userContext, userContext.Komonsaki.KomonsakiID, "Zai", Nothing, Nothing)
                Dim subSystemKomonData As SubSystemKomonSearchData = komonsakiUtilLogic.GetSubSystemKomonDataInfo(newUserContext)
                If subSystemKomonData IsNot Nothing AndAlso subSystemKomonData.NaibuID <> userContext.Komonsaki.NaibuID Then
                    result = 2
                    Return result
                End If
            End If

            Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic()
            Dim shohizeiKbnLogic As New ZaiFw2ShohizeiKbnLogic()
            Dim bumonLogic As New ZaiFwBumonLogic()
            ' All master data is loaded once before the loops. tsukisuExpansionData later gives
            ' both the start-month row and each month's confirmed flag.
            Dim tsukisuExpansionData As ZaiFwTsukisuExpansionData = New ZaiFwTsukisuCalcLogic().GetTsukiInfoEx(userContext, 1)
            Dim historyData As New ZaiHistoryData()
            Dim komonsakiInfoData As CmmKomonsakiInfoData = New ZaiFwKomonsakiInfoLogic().GetKomonsakiInfoData(userContext)
            Dim earlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData = New ZaiFwKomonsakiEarlyShohizeiInfoLogic().GetKomonsakiEarlyShohizeiInfoData(userContext)
            Dim kazeiKbnData As ZaiKazeiKbnData = New ZaiFwKazeiKbnLogic().GetKazeiKbn(userContext)
            Dim zeiritsuData As ZaiZeiritsuData = New ZaiFwZeiritsuLogic().GetZeiritsuData(userContext)
            Dim kanjoKamokuData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKanjoKamoku(userContext)
            Dim yosoShikibetsuData As ZaiYosoShikibetsuData = New ZaiFwYosoShikibetsuLogic().SelectInfoYosoShikibetsuData(userContext)

            ' Internal IDs of the provisional consumption tax accounts, found through
            ' YosoShikibetsuID KariukeShohizei and KaribaraiShohizei with KamokuKbn '0'. Each
            ' stays 0 when no element or account matches, and both are passed to the tax
            ' separation.
            Dim kariukeShohizeiNaibuID As Integer = 0
            Dim karibaraiShohizeiNaibuID As Integer = 0
            Dim yosoShikibetsuRows As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow()
            Dim kamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()

            ' 仮受消費税の科目を取得する
            yosoShikibetsuRows = DirectCast(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select("KamokuKbn = '0' AND YosoShikibetsuID = 'KariukeShohizei'"), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
            If yosoShikibetsuRows.Length <> 0 Then
                kamokuRows = DirectCast(kanjoKamokuData.M_ZaiKanjoKamoku.Select("YosoKbn='" & yosoShikibetsuRows(0).YosoKbn & "'"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                If kamokuRows.Length <> 0 Then
                    kariukeShohizeiNaibuID = kamokuRows(0).KamokuNaibuID
                End If
            End If

            ' 仮払消費税の科目を取得する
            yosoShikibetsuRows = DirectCast(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select("KamokuKbn = '0' AND YosoShikibetsuID = 'KaribaraiShohizei'"), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
            If yosoShikibetsuRows.Length <> 0 Then
                kamokuRows = DirectCast(kanjoKamokuData.M_ZaiKanjoKamoku.Select("YosoKbn='" & yosoShikibetsuRows(0).YosoKbn & "'"), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
                If kamokuRows.Length <> 0 Then
                    karibaraiShohizeiNaibuID = kamokuRows(0).KamokuNaibuID
                End If
            End If

            ' 消費税区分の初期値設定用の入力データ
            Dim defaultSetteiInput As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData()
            ' defaultSetteiInput is reused for every imported row. Its CShiwakeDs holds one row
            ' during each GetShiwakeShohizeiKbnDefault call and is cleared afterwards.
            defaultSetteiInput.KomonsakiInfoDs = komonsakiInfoData
            defaultSetteiInput.KazeiKbnDs = kazeiKbnData
            defaultSetteiInput.KazeiKbnSetteiDs = DirectCast(New ZaiKazeiKbnSetteiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKazeiKbnSetteiData)
            defaultSetteiInput.BasicInfoDs = basicInfoData
            defaultSetteiInput.CShiwakeDs = New ZaiShiwakeDenpyoData()

            ' 税額分離用の入力データ
            Dim bunriInput As New ZaiFw2ZeigakuShiwakeBunriInputData()
            ' bunriInput carries a single voucher row. For each imported row it is overwritten
            ' through ItemArray before ZeigakuShiwakeBunriDBLess runs.
            Dim bunriShiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = bunriInput.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            bunriShiwakeRow.JimushoID = userContext.JimushoID
            bunriShiwakeRow.NaibuID = userContext.Komonsaki.NaibuID
            bunriShiwakeRow.SerialNumber = 0
            bunriInput.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(bunriShiwakeRow)
            bunriInput.KazeiKbnDs = kazeiKbnData
            bunriInput.CmmKomonsakiDs = komonsakiInfoData
            bunriInput.ZaiBasicInfoDs = basicInfoData
            bunriInput.ZaiZeiritsuDs = zeiritsuData
            bunriInput.ShoriKbn = 0

            Dim bunriLogic As New ZaiFw2ZeigakuShiwakeBunriLogic()
            Dim shiwakeDenpyoDac As New ZaiFw2ShiwakeDenpyoDac()
            Dim shiwakeDenpyoData As New ZaiShiwakeDenpyoData()

            Dim inyoShiwakeDenpyoData As New CZaiInyoShiwakeDenpyoData()
            ' The first input table is merged into the typed input, and both the check loop and
            ' the build loop read it.
            inyoShiwakeDenpyoData.Merge(inputDs.Tables(0))

            Dim isDenpyoNumberSet As Boolean = False
            ' Serial numbers continue from the client's current maximum, so a maximum of 120
            ' starts the import at 121. inputSortNumber continues from the maximum within the
            ' FromJigyoNendo to ToJigyoNendo range.
            Dim serialNumber As Integer = 1 + shiwakeDenpyoDac.SelectInfoFw2MaxSerialNumber(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            Dim inputSortNumber As Integer = 1 + shiwakeDenpyoDac.SelectInfoFw2MaxInputSortNumber(userContext.JimushoID, userContext.Komonsaki.NaibuID, userContext.Komonsaki.FromJigyoNendo, userContext.Komonsaki.ToJigyoNendo, Nothing, Nothing, 0)

            ' 仕訳入力開始月の期間を取得する
            Dim kaishiTsukiRows As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow()
            ' The row for the input start month with KiKbn 1 gives the earliest allowed date. If
            ' ShiwakeInputKaishiTsuki has no such row, the import returns 1.
            kaishiTsukiRows = DirectCast(tsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select("KiKbn = 1 and Tsuki = " & basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki), CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())
            If kaishiTsukiRows.Length <= 0 Then
                result = 1
                Return result
            End If

            ' 取込対象の伝票をチェックする
            Dim tsukiRows As CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow()
            ' Every input row is checked before any row is built, so one failing row stops the
            ' whole import with nothing written.
            For Each checkRow As CZaiInyoShiwakeDenpyoData.C_ZaiInyoShiwakeDenpyoRow In inyoShiwakeDenpyoData.C_ZaiInyoShiwakeDenpyo

                ' 入力開始月が決算月の場合は決算仕訳のみ取り込める
                If basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki = 13 AndAlso Not "2".Equals(checkRow.KessanKbn) Then
                    ' With start month 13, only rows with KessanKbn '2' are accepted; any other
                    ' row returns 1.
                    result = 1
                    Return result
                End If

                ' A row dated before the start month's KikanFrom returns 1 in the Else branch.
                If checkRow.DenpyoDate >= kaishiTsukiRows(0).KikanFrom Then

                    ' KessanKbn '2' rows skip the month lookup. They pass while expansion row 12
                    ' is not confirmed and return 2 once it is.
                    If "2".Equals(checkRow.KessanKbn) Then
                        ' 決算月が確定していなければ取り込める
                        If Not tsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion(12).KakuteiTsukiStatus Then
                            Continue For
                        End If
                        result = 2
                        Return result
                    End If

                    ' 伝票日付の月が確定している場合は取り込めない
                    tsukiRows = DirectCast(tsukisuExpansionData.TsukisuExpansionDs.C_ZaiTsukisuExpansion.Select("'" & checkRow.DenpyoDate & "' >= KikanFrom and KikanTo >= '" & checkRow.DenpyoDate & "'", "Tsuki"), CZaiTsukisuExpansionData.C_ZaiTsukisuExpansionRow())
                    ' Other rows need a month row whose KikanFrom to KikanTo range contains
                    ' DenpyoDate, taking the lowest Tsuki when several match. No match returns 1,
                    ' and a confirmed month returns 2.
                    If tsukiRows.Length <= 0 Then
                        result = 1
                        Return result
                    End If
                    If tsukiRows(0).KakuteiTsukiStatus Then
                        result = 2
                        Return result
                    End If

                Else
                    result = 1
                    Return result
                End If

            Next

            ' 仕訳伝票と履歴を作成する
            For Each inyoRow As CZaiInyoShiwakeDenpyoData.C_ZaiInyoShiwakeDenpyoRow In inyoShiwakeDenpyoData.C_ZaiInyoShiwakeDenpyo

                ' Build phase. An input row is skipped, without using up a serial or voucher
                ' number, when its debit or its credit code is not found by
                ' GetKamokuDataByKamokuCodeDBLess.
                Dim defaultShiwakeRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = defaultSetteiInput.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
                defaultShiwakeRow.JimushoID = userContext.JimushoID
                defaultShiwakeRow.NaibuID = userContext.Komonsaki.NaibuID
                defaultShiwakeRow.SerialNumber = serialNumber
                defaultShiwakeRow.DenpyoDate = inyoRow.DenpyoDate

                Dim kariKamokuData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByKamokuCodeDBLess(userContext, inyoRow.KariKamokuCode)
                If kariKamokuData IsNot Nothing Then

                    ' The default-setting row takes each side's input, tax-rate, taxation and
                    ' claim flags from the account master. GetShiwakeShohizeiKbnDefault then
                    ' returns the flags that are actually stored.
                    defaultShiwakeRow.KariKamokuNaibuID = kariKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
                    defaultShiwakeRow.KariInputKbn = kariKamokuData.M_ZaiKanjoKamoku(0).InputKbn
                    defaultShiwakeRow.KariZeiritsuKbn = kariKamokuData.M_ZaiKanjoKamoku(0).ZeirituKbn
                    defaultShiwakeRow.KariKazeiKbn = kariKamokuData.M_ZaiKanjoKamoku(0).KazeiKbn
                    defaultShiwakeRow.KariSeikyuKbn = kariKamokuData.M_ZaiKanjoKamoku(0).SeikyuKbn

                    Dim kashiKamokuData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByKamokuCodeDBLess(userContext, inyoRow.KashiKamokuCode)
                    If kashiKamokuData IsNot Nothing Then

                        defaultShiwakeRow.KashiKamokuNaibuID = kashiKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
                        defaultShiwakeRow.KashiInputKbn = kashiKamokuData.M_ZaiKanjoKamoku(0).InputKbn
                        defaultShiwakeRow.KashiZeiritsuKbn = kashiKamokuData.M_ZaiKanjoKamoku(0).ZeirituKbn
                        defaultShiwakeRow.KashiKazeiKbn = kashiKamokuData.M_ZaiKanjoKamoku(0).KazeiKbn
                        defaultShiwakeRow.KashiSeikyuKbn = kashiKamokuData.M_ZaiKanjoKamoku(0).SeikyuKbn
                        defaultSetteiInput.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(defaultShiwakeRow)

                        ' 消費税区分の初期値を取得する
                        Dim defaultSetteiOutput As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = shohizeiKbnLogic.GetShiwakeShohizeiKbnDefault(userContext, defaultSetteiInput)
                        ' Cleared so that the next row's default call sees only its own voucher.
                        defaultSetteiInput.CShiwakeDs.M_ZaiShiwakeDenpyo.Clear()

                        Dim newRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = shiwakeDenpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()

                        If kariKamokuData IsNot Nothing Then
                            newRow.KariKamokuNaibuID = kariKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
                        End If
                        If kashiKamokuData IsNot Nothing Then
                            newRow.KashiKamokuNaibuID = kashiKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
                        End If

                        ' 部門
                        If Not basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn Then
                            ' The debit department is set only when department management is on
                            ' and KariBumonCode resolves to a department. The credit department is
                            ' always null.
                            newRow.SetKariBumonNaibuIDNull()
                        Else
                            Dim bumonData As CmmZaiKomonsakiBumonInfoData = bumonLogic.GetBumonDataByBumonCodeDBLess(userContext, NullReplace.NStr(inyoRow.KariBumonCode))
                            If bumonData Is Nothing Then
                                newRow.SetKariBumonNaibuIDNull()
                            Else
                                newRow.KariBumonNaibuID = bumonData.M_CmmZaiKomonsakiBumonInfo(0).BumonNaibuID
                            End If
                        End If

                        ' 伝票番号は最初の伝票で採番する
                        If Not isDenpyoNumberSet Then
                            ' The voucher-number base is read once, from the first built row's
                            ' month and KessanKbn, and then rises by one per row, so each imported
                            ' row gets its own consecutive number. For example, a maximum of 41
                            ' gives 42, 43 and 44 for three rows, even if their months differ.
                            denpyoNumber = 1 + shiwakeDenpyoDac.SelectInfoFw2MaxDenpyoNumber(userContext.JimushoID, userContext.Komonsaki.NaibuID, inyoRow.DenpyoDate.Month, inyoRow.KessanKbn, Nothing, Nothing, 0)
                            isDenpyoNumberSet = True
                        End If

                        newRow.SerialNumber = serialNumber
                        newRow.InputSortNumber = inputSortNumber
                        newRow.DenpyoNumber = denpyoNumber
                        newRow.JimushoID = userContext.JimushoID
                        newRow.NaibuID = userContext.Komonsaki.NaibuID
                        newRow.KariInputKbn = defaultSetteiOutput.KariInputKbn
                        newRow.KariZeiritsuKbn = defaultSetteiOutput.KariZeiritsuKbn
                        newRow.KariKazeiKbn = defaultSetteiOutput.KariKazeiKbn
                        newRow.KariSeikyuKbn = defaultSetteiOutput.KariSeikyuKbn
                        newRow.KashiInputKbn = defaultSetteiOutput.KashiInputKbn
                        newRow.KashiZeiritsuKbn = defaultSetteiOutput.KashiZeiritsuKbn
                        newRow.KashiKazeiKbn = defaultSetteiOutput.KashiKazeiKbn
                        newRow.KashiSeikyuKbn = defaultSetteiOutput.KashiSeikyuKbn
                        newRow.DeleteKbn = False
                        newRow.KessanKbn = inyoRow.KessanKbn
                        newRow.NaibuTorihikiKbn = False
                        ' Sub-accounts are 0 and both side amounts are 0 at this point. After tax
                        ' separation the side amounts are set to null, while Kingaku holds the
                        ' input amount.
                        newRow.KariHojoNaibuID = 0
                        newRow.KariKingaku = 0
                        newRow.KashiHojoNaibuID = 0
                        newRow.SetKashiBumonNaibuIDNull()
                        newRow.KashiKingaku = 0
                        newRow.DenpyoDate = inyoRow.DenpyoDate
                        newRow.Kingaku = inyoRow.Kingaku
                        newRow.Tekiyo = inyoRow.Tekiyo1
                        newRow.KakuninMarkNaibuID = 0
                        newRow.InputStyleKbn = "0"
                        newRow.ModeKbn = "0"
                        newRow.LastUpdateUserID = userContext.User.UserID
                        newRow.LastUpdateTime = DateTime.Now
                        newRow.NTokureiName = String.Empty
                        newRow.NIsZeigakuOverWrite = False
                        newRow.NIsZeigakuDenpyoOmit = basicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

                        ' 税額を分離する
                        bunriShiwakeRow.ItemArray = newRow.ItemArray
                        ' The new row's values are copied into the separation row, which has the
                        ' same table type. The first output row then supplies each side's
                        ' occurrence amount and provisional tax amounts.
                        Dim bunriOutput As ZaiFw2ZeigakuShiwakeBunriOutputData = bunriLogic.ZeigakuShiwakeBunriDBLess(userContext, bunriInput, kanjoKamokuData, earlyShohizeiInfoData, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)
                        Dim bunriRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = bunriOutput.CShiwakeDs.M_ZaiShiwakeDenpyo(0)

                        newRow.SetKariKingakuNull()
                        newRow.KariHasseigaku = bunriRow.KariHasseigaku
                        newRow.KariKariUkeShohizei = bunriRow.KariKariUkeShohizei
                        newRow.KariKariBaraiShohizei = bunriRow.KariKariBaraiShohizei
                        newRow.SetKashiKingakuNull()
                        newRow.KashiHasseigaku = bunriRow.KashiHasseigaku
                        newRow.KashiKariUkeShohizei = bunriRow.KashiKariUkeShohizei
                        newRow.KashiKariBaraiShohizei = bunriRow.KashiKariBaraiShohizei

                        ' 履歴を作成する
                        Dim historyRow As ZaiHistoryData.M_ZaiHistoryRow = historyData.M_ZaiHistory.NewM_ZaiHistoryRow()
                        ' One history row per voucher, with Renban 1 and the voucher's serial
                        ' number. Its N columns copy the new row's N values after tax separation,
                        ' so the history matches the voucher.
                        historyRow.JimushoID = userContext.JimushoID
                        historyRow.NaibuID = userContext.Komonsaki.NaibuID
                        historyRow.SerialNumber = serialNumber
                        historyRow.Renban = 1
                        historyRow.ActionKbn = "0"
                        historyRow.UserID = userContext.User.UserID
                        historyRow.TimeStampDate = DateTime.Now
                        historyRow.ActionKinoKbn = "04"
                        historyRow.NDeleteKbn = newRow.NDeleteKbn
                        historyRow.NKessanKbn = newRow.NKessanKbn
                        historyRow.NDenpyoNumber = newRow.NDenpyoNumber
                        historyRow.NDenpyoDate = newRow.NDenpyoDate
                        historyRow.NKariKamokuNaibuID = newRow.NKariKamokuNaibuID
                        historyRow.NKariHojoNaibuID = newRow.NKariHojoNaibuID
                        historyRow.NKariBumonNaibuID = newRow.NKariBumonNaibuID
                        historyRow.NKariKingaku = newRow.NKariKingaku
                        historyRow.NKariHasseigaku = newRow.NKariHasseigaku
                        historyRow.NKariKariUkeShohizei = newRow.NKariKariUkeShohizei
                        historyRow.NKariKariBaraiShohizei = newRow.NKariKariBaraiShohizei
                        historyRow.NKariInputKbn = newRow.NKariInputKbn
                        historyRow.NKariZeiritsuKbn = newRow.NKariZeiritsuKbn
                        historyRow.NKariKazeiKbn = newRow.NKariKazeiKbn
                        historyRow.NKariSeikyuKbn = newRow.NKariSeikyuKbn
                        historyRow.NKashiKamokuNaibuID = newRow.NKashiKamokuNaibuID
                        historyRow.NKashiHojoNaibuID = newRow.NKashiHojoNaibuID
                        historyRow.NKashiBumonNaibuID = newRow.NKashiBumonNaibuID
                        historyRow.NKashiKingaku = newRow.NKashiKingaku
                        historyRow.NKashiHasseigaku = newRow.NKashiHasseigaku
                        historyRow.NKashiKariUkeShohizei = newRow.NKashiKariUkeShohizei
                        historyRow.NKashiKariBaraiShohizei = newRow.NKashiKariBaraiShohizei
                        historyRow.NKashiInputKbn = newRow.NKashiInputKbn
                        historyRow.NKashiZeiritsuKbn = newRow.NKashiZeiritsuKbn
                        historyRow.NKashiKazeiKbn = newRow.NKashiKazeiKbn
                        historyRow.NKashiSeikyuKbn = newRow.NKashiSeikyuKbn
                        historyRow.NKingaku = newRow.NKingaku
                        historyRow.NTekiyo = newRow.NTekiyo
                        historyRow.LastUpdateUserID = userContext.User.UserID
                        historyRow.LastUpdateTime = DateTime.Now
                        historyRow.NTokureiName = newRow.NTokureiName
                        historyRow.NIsZeigakuOverWrite = newRow.NIsZeigakuOverWrite
                        historyRow.NIsZeigakuDenpyoOmit = newRow.NIsZeigakuDenpyoOmit

                        shiwakeDenpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(newRow)
                        historyData.M_ZaiHistory.AddM_ZaiHistoryRow(historyRow)

                        ' The counters advance only for rows that were actually built.
                        serialNumber += 1
                        inputSortNumber += 1
                        denpyoNumber += 1

                    End If

                End If

            Next

            ' データベースに登録する
            Try
                ' Database work starts only after every row has been built in memory.
                conn = Connection.Create("Pap05DB")
                conn.Open()
                tran = conn.BeginTransaction()

                ' 仕訳伝票の登録
                shiwakeDenpyoDac.InsertInfo(shiwakeDenpyoData, conn, tran, userContext.SubSystemVersion, userContext.User.UserID)

                ' 履歴の登録
                Dim historyDac As New ZaiHistoryDac()
                ' TimeStampDate is removed from the history table before its insert, so the DAC
                ' receives the rows without that column.
                historyData.M_ZaiHistory.Columns.Remove("TimeStampDate")
                historyDac.InsertInfo(historyData, conn, tran, userContext.SubSystemVersion, userContext.User.UserID)

                ' 残高の再計算
                Dim zandakaCalcLogic As New ZaiFw2ZandakaCalcLogic()
                ' Balances are recalculated from ShiwakeInputKaishiTsuki to the same month inside
                ' the same transaction, so a failure here also rolls back the inserted vouchers
                ' and history.
                zandakaCalcLogic.ZandakaRecalcOnly(userContext, basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, conn, tran, userContext.SubSystemVersion)

                ' Reached only after both inserts and the recalculation succeed.
                tran.Commit()

            Catch ex As Exception
                ' Any failure in an insert or in the recalculation rolls the transaction back and
                ' is rethrown to the outer handler.
                If tran IsNot Nothing Then
                    tran.Rollback()
                End If
                Throw
            Finally
                ' The connection is closed before the transaction and the connection are disposed,
                ' and both references are cleared afterwards.
                If conn IsNot Nothing Then
                    conn.Close()
                End If
                If tran IsNot Nothing Then
                    tran.Dispose()
                End If
                If conn IsNot Nothing Then
                    conn.Dispose()
                End If
                tran = Nothing
                conn = Nothing
            End Try

            Return result

        Catch ex As Exception
            Try
                ' Names the type of the method that threw. The inner Try ignores a failure here,
                ' for example when TargetSite is Nothing, so logging still happens.
                message = ex.TargetSite.ReflectedType.AssemblyQualifiedName & vbCrLf
            Catch ex2 As Exception
            End Try
            message = message & "財務引用 仕訳伝票取込処理で例外が発生しました。" & vbCrLf & ex.ToString()
            ' Logged at Error level with the full exception text and then rethrown unchanged to
            ' the caller.
            Logger.Instance.WriteTrace(LogLevel.[Error], message, New Object() {})
            Throw
        End Try

    End Function

    ''' <summary>
    ''' 月別発生額情報を取得します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetTsukibetsuInfoJgs(ByVal userContext As UserContextData) As System.Data.DataSet

        Dim ds As New DataSet
        Dim tsukibetsuKingakuData As New CZaiInyoTsukibetsuKingakuJgsData()
        Dim tsukibetsuKingakuRow As CZaiInyoTsukibetsuKingakuJgsData.C_ZaiInyoTsukibetsuKingakuJgsRow
        Dim zandakaLogic As New ZaiFw2ZandakaLogic()

        Dim kamokuZandakaData As CZaiKamokuZandakaData
        ' Account and sub-account rows. A row with HojoNaibuID null is an account total; the
        ' others belong to sub-accounts.
        kamokuZandakaData = zandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 1)

        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic()
        Dim kanjoKamokuData As ZaiKanjoKamokuData

        For Each kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuZandakaData.C_ZaiKamokuZandaka

            ' Cleared only for a sub-account with HojoNaibuID 0 whose account does not use space
            ' sub-accounts. Such a row is filled anyway but never added.
            Dim isAdd As Boolean = True

            tsukibetsuKingakuRow = tsukibetsuKingakuData.C_ZaiInyoTsukibetsuKingakuJgs.NewC_ZaiInyoTsukibetsuKingakuJgsRow()

            ' Twelve output months are written. Months 1 to 11 are used as read, and month 12 also
            ' holds HasseiGaku13, so 100 and 20 give 120.
            Dim hasseiGaku1 As Decimal = kamokuZandakaRow.HasseiGaku1
            Dim hasseiGaku2 As Decimal = kamokuZandakaRow.HasseiGaku2
            Dim hasseiGaku3 As Decimal = kamokuZandakaRow.HasseiGaku3
            Dim hasseiGaku4 As Decimal = kamokuZandakaRow.HasseiGaku4
            Dim hasseiGaku5 As Decimal = kamokuZandakaRow.HasseiGaku5
            Dim hasseiGaku6 As Decimal = kamokuZandakaRow.HasseiGaku6
            Dim hasseiGaku7 As Decimal = kamokuZandakaRow.HasseiGaku7
            Dim hasseiGaku8 As Decimal = kamokuZandakaRow.HasseiGaku8
            Dim hasseiGaku9 As Decimal = kamokuZandakaRow.HasseiGaku9
            Dim hasseiGaku10 As Decimal = kamokuZandakaRow.HasseiGaku10
            Dim hasseiGaku11 As Decimal = kamokuZandakaRow.HasseiGaku11
            ' 最終月は決算月の発生額を合算する
            Dim hasseiGaku12 As Decimal = kamokuZandakaRow.HasseiGaku12 + kamokuZandakaRow.HasseiGaku13

            tsukibetsuKingakuRow.KamokuCode = kamokuZandakaRow.KamokuCode

            If kamokuZandakaRow.IsHojoNaibuIDNull Then

                ' 勘定科目
                tsukibetsuKingakuRow.KamokuKbn = "1"
                ' Account rows get KamokuKbn '1' and a HojoCode of three spaces, and their sign
                ' comes from the balance row's TotalSeifuKbn.
                tsukibetsuKingakuRow.HojoCode = "   "
                tsukibetsuKingakuRow.HyojiName = kamokuZandakaRow.KamokuHyojiName

                If "P".Equals(kamokuZandakaRow.TotalSeifuKbn) Then
                    tsukibetsuKingakuRow.HasseiGaku1 = hasseiGaku1
                    tsukibetsuKingakuRow.HasseiGaku2 = hasseiGaku2
                    tsukibetsuKingakuRow.HasseiGaku3 = hasseiGaku3
                    tsukibetsuKingakuRow.HasseiGaku4 = hasseiGaku4
                    tsukibetsuKingakuRow.HasseiGaku5 = hasseiGaku5
                    tsukibetsuKingakuRow.HasseiGaku6 = hasseiGaku6
                    tsukibetsuKingakuRow.HasseiGaku7 = hasseiGaku7
                    tsukibetsuKingakuRow.HasseiGaku8 = hasseiGaku8
                    tsukibetsuKingakuRow.HasseiGaku9 = hasseiGaku9
                    tsukibetsuKingakuRow.HasseiGaku10 = hasseiGaku10
                    tsukibetsuKingakuRow.HasseiGaku11 = hasseiGaku11
                    tsukibetsuKingakuRow.HasseiGaku12 = hasseiGaku12
                Else
                    ' Amounts of a non-'P' account are negated, so 300 becomes -300.
                    tsukibetsuKingakuRow.HasseiGaku1 = hasseiGaku1 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku2 = hasseiGaku2 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku3 = hasseiGaku3 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku4 = hasseiGaku4 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku5 = hasseiGaku5 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku6 = hasseiGaku6 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku7 = hasseiGaku7 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku8 = hasseiGaku8 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku9 = hasseiGaku9 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku10 = hasseiGaku10 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku11 = hasseiGaku11 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku12 = hasseiGaku12 * (-1)
                End If

            Else

                ' 補助科目
                tsukibetsuKingakuRow.KamokuKbn = "2"
                ' Sub-account rows read the parent account by internal ID, both for the
                ' space-sub-account flag and for the sign. Their HojoCode is three spaces for ID 0
                ' and the sub-account's own code otherwise.
                kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByNaibuID(userContext, kamokuZandakaRow.KamokuNaibuID)

                If kamokuZandakaRow.HojoNaibuID = 0 Then
                    ' スペース補助はスペース補助を使用する場合のみ対象とする
                    If kanjoKamokuData.M_ZaiKanjoKamoku(0).SpaceHojoShiyoKbn Then
                        tsukibetsuKingakuRow.HojoCode = "   "
                    Else
                        isAdd = False
                    End If
                Else
                    tsukibetsuKingakuRow.HojoCode = kamokuZandakaRow.HojoCode
                End If

                tsukibetsuKingakuRow.HyojiName = kamokuZandakaRow.HojoHyojiName

                If "P".Equals(kanjoKamokuData.M_ZaiKanjoKamoku(0).TotalSeifuKbn) Then
                    tsukibetsuKingakuRow.HasseiGaku1 = hasseiGaku1
                    tsukibetsuKingakuRow.HasseiGaku2 = hasseiGaku2
                    tsukibetsuKingakuRow.HasseiGaku3 = hasseiGaku3
                    tsukibetsuKingakuRow.HasseiGaku4 = hasseiGaku4
                    tsukibetsuKingakuRow.HasseiGaku5 = hasseiGaku5
                    tsukibetsuKingakuRow.HasseiGaku6 = hasseiGaku6
                    tsukibetsuKingakuRow.HasseiGaku7 = hasseiGaku7
                    tsukibetsuKingakuRow.HasseiGaku8 = hasseiGaku8
                    tsukibetsuKingakuRow.HasseiGaku9 = hasseiGaku9
                    tsukibetsuKingakuRow.HasseiGaku10 = hasseiGaku10
                    tsukibetsuKingakuRow.HasseiGaku11 = hasseiGaku11
                    tsukibetsuKingakuRow.HasseiGaku12 = hasseiGaku12
                Else
                    tsukibetsuKingakuRow.HasseiGaku1 = hasseiGaku1 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku2 = hasseiGaku2 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku3 = hasseiGaku3 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku4 = hasseiGaku4 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku5 = hasseiGaku5 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku6 = hasseiGaku6 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku7 = hasseiGaku7 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku8 = hasseiGaku8 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku9 = hasseiGaku9 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku10 = hasseiGaku10 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku11 = hasseiGaku11 * (-1)
                    tsukibetsuKingakuRow.HasseiGaku12 = hasseiGaku12 * (-1)
                End If

            End If

            If isAdd Then
                tsukibetsuKingakuData.C_ZaiInyoTsukibetsuKingakuJgs.AddC_ZaiInyoTsukibetsuKingakuJgsRow(tsukibetsuKingakuRow)
            End If

        Next

        ds.Merge(tsukibetsuKingakuData)

        Return ds

    End Function

#End Region

    ''' <summary>
    ''' 摘要データに20バイトの制限を設ける。
    ''' </summary>
    ''' <param name="tekiyo">摘要データ</param>
    ''' <returns>摘要(20バイト文章)</returns>
    ''' <remarks></remarks>
    Private Function get20Byte(ByVal tekiyo As String) As String

        Dim byteData() As Byte
        ' Shift_JIS uses one byte for a half-width character and two for a full-width one, so the
        ' limit is 20 half-width or 10 full-width characters. For example, 12 full-width
        ' characters encode to 24 bytes and come back as the first 10.
        Dim enc As Encoding = Encoding.GetEncoding("Shift_JIS")
        byteData = enc.GetBytes(tekiyo)

        ' データが20バイトを超えている場合
        If byteData.Length > 20 Then
            Return enc.GetString(byteData, 0, 20)
        Else
            ' A text of 20 bytes or fewer is decoded back whole.
            Return enc.GetString(byteData, 0, byteData.Length)
        End If

    End Function

    ''' <summary>
    ''' 借方用科目抽出処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="kariKanjoKamokuRow">借方科目行</param>
    ''' <param name="kashiKanjoKamokuRow">貸方科目行</param>
    ''' <param name="shiwakeDenpyoRow">仕訳伝票ビュー行</param>
    ''' <param name="tekiyo">検索摘要</param>
    ''' <param name="shiwakeDataKusRow">出力行</param>
    ''' <returns>出力行</returns>
    ''' <remarks></remarks>
    Private Function kariDataSettei( _
     ByVal userContext As UserContextData, _
     ByVal kariKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
     ByVal kashiKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
     ByVal shiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
     ByVal tekiyo As String, _
     ByVal shiwakeDataKusRow As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow) _
     As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow

        'CREATE TEMPORARY DATA
        Dim work() As String = New String(1) {}

        ' 科目データ.検索kingaku=計算式金額　(拾)(借方)
        Dim kingaku As Decimal = shiwakeDenpyoRow.OutputKariKingaku
        ' Same sign rule as in GetShiwakeDataJgs: the amount is negated when the debit account's
        ' KariKashiKbn is '1'. kariKanjoKamokuRow must not be Nothing, while kashiKanjoKamokuRow
        ' may be.
        If "1".Equals(kariKanjoKamokuRow.KariKashiKbn) Then
            kingaku = kingaku * (-1)
        End If
        shiwakeDataKusRow.Kingaku = kingaku
        '(拾)[JounaiCodeまたはNaibuCode]=科目コード
        shiwakeDataKusRow.KensakuKamokuCode = kariKanjoKamokuRow.KamokuCode
        '相手先科目コード
        If Not kashiKanjoKamokuRow Is Nothing Then
            ' The counterparty code and name are set only when the credit account was found.
            shiwakeDataKusRow.AitesakiKamokuCode = kashiKanjoKamokuRow.KamokuCode
            shiwakeDataKusRow.AitesakiKamokuName = kashiKanjoKamokuRow.HyojiName
        End If
        '摘要補助名(拾)
        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, shiwakeDenpyoRow.KariKamokuNaibuID, shiwakeDenpyoRow.KariHojoNaibuID)
        ' The summary sub-account name comes from the debit sub-account. This output uses
        ' HojoName, whereas GetShiwakeDataJgs uses HyojiName.
        If hojoKamokuRow Is Nothing Then
            shiwakeDataKusRow.SetTekiyoHojoNameNull()
        Else
            shiwakeDataKusRow.TekiyoHojoName = hojoKamokuRow.HojoName
        End If

        '相手先補助コード(拾)
        '相手先補助名(拾)
        hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, shiwakeDenpyoRow.KashiKamokuNaibuID, shiwakeDenpyoRow.KashiHojoNaibuID)
        If hojoKamokuRow Is Nothing Then
            shiwakeDataKusRow.SetAitesakiHojoCodeNull()
            shiwakeDataKusRow.SetAitesakiHojoNameNull()
        Else
            shiwakeDataKusRow.AitesakiHojoCode = hojoKamokuRow.HojoCode
            shiwakeDataKusRow.AitesakiHojoName = hojoKamokuRow.HojoName
        End If

        '摘要１、摘要２の文字数を考慮する
        work = Framework.Library.Strings.StringDivide(shiwakeDenpyoRow.Tekiyo, 2, 36)

        ' 摘要1
        shiwakeDataKusRow.Tekiyo1 = Trim$(work(0))

        ' 摘要2
        shiwakeDataKusRow.Tekiyo2 = Trim$(work(1))

        ' 検索摘要(拾)
        shiwakeDataKusRow.KensakuTekiyo = tekiyo
        ' 伝票番号(拾)
        shiwakeDataKusRow.DenpyoNumber = shiwakeDenpyoRow.DenpyoNumber
        ' 伝票日付(拾)
        shiwakeDataKusRow.DenpyoDate = shiwakeDenpyoRow.DenpyoDate

        ' Returns the same row that was passed in. Tekiyo1 and Tekiyo2 come from StringDivide with
        ' 2 and 36, each trimmed, and KensakuTekiyo is the matched keyword or Nothing.
        Return shiwakeDataKusRow
    End Function

    ''' <summary>
    ''' 貸方用科目抽出処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="kariKanjoKamokuRow">借方科目行</param>
    ''' <param name="kashiKanjoKamokuRow">貸方科目行</param>
    ''' <param name="shiwakeDenpyoRow">仕訳伝票ビュー行</param>
    ''' <param name="tekiyo">検索摘要</param>
    ''' <param name="shiwakeDataKusRow">出力行</param>
    ''' <returns>出力行</returns>
    ''' <remarks></remarks>
    Private Function kashiDataSettei( _
     ByVal userContext As UserContextData, _
     ByVal kariKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
     ByVal kashiKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
     ByVal shiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
     ByVal tekiyo As String, _
     ByVal shiwakeDataKusRow As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow) _
     As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow

        'CREATE TEMPORARY DATA
        Dim work() As String = New String(1) {}

        ' 科目データ.検索kingaku=計算式金額　(拾)
        Dim kingaku As Decimal = shiwakeDenpyoRow.OutputKashiKingaku
        ' Mirror of kariDataSettei. The credit amount is negated when the credit account's
        ' KariKashiKbn is '0', the counterparty is the debit side, and kashiKanjoKamokuRow must
        ' not be Nothing.
        If "0".Equals(kashiKanjoKamokuRow.KariKashiKbn) Then
            kingaku = kingaku * (-1)
        End If
        shiwakeDataKusRow.Kingaku = kingaku
        '(拾)[JounaiCodeまたはNaibuCode]=科目コード
        shiwakeDataKusRow.KensakuKamokuCode = kashiKanjoKamokuRow.KamokuCode
        '相手先科目コード
        If Not kariKanjoKamokuRow Is Nothing Then
            shiwakeDataKusRow.AitesakiKamokuCode = kariKanjoKamokuRow.KamokuCode
            shiwakeDataKusRow.AitesakiKamokuName = kariKanjoKamokuRow.HyojiName
        End If

        '摘要補助名(拾)
        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, shiwakeDenpyoRow.KashiKamokuNaibuID, shiwakeDenpyoRow.KashiHojoNaibuID)
        If hojoKamokuRow Is Nothing Then
            shiwakeDataKusRow.SetTekiyoHojoNameNull()
        Else
            shiwakeDataKusRow.TekiyoHojoName = hojoKamokuRow.HojoName
        End If
        '相手先補助コード(拾)
        '相手先補助名(拾)
        hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, shiwakeDenpyoRow.KariKamokuNaibuID, shiwakeDenpyoRow.KariHojoNaibuID)
        If hojoKamokuRow Is Nothing Then
            shiwakeDataKusRow.SetAitesakiHojoCodeNull()
            shiwakeDataKusRow.SetAitesakiHojoNameNull()
        Else
            shiwakeDataKusRow.AitesakiHojoCode = hojoKamokuRow.HojoCode
            shiwakeDataKusRow.AitesakiHojoName = hojoKamokuRow.HojoName
        End If

        '摘要１、摘要２の文字数を考慮する
        work = Framework.Library.Strings.StringDivide(shiwakeDenpyoRow.Tekiyo, 2, 36)

        ' 摘要1
        shiwakeDataKusRow.Tekiyo1 = Trim$(work(0))

        ' 摘要2
        shiwakeDataKusRow.Tekiyo2 = Trim$(work(1))

        ' 検索摘要(拾)
        shiwakeDataKusRow.KensakuTekiyo = tekiyo
        ' 伝票番号(拾)
        shiwakeDataKusRow.DenpyoNumber = shiwakeDenpyoRow.DenpyoNumber
        ' 伝票日付(拾)
        shiwakeDataKusRow.DenpyoDate = shiwakeDenpyoRow.DenpyoDate


        ' Returns the same row that was passed in, filled for the credit side.
        Return shiwakeDataKusRow
    End Function

    ''' <summary>
    ''' 	科目ListKusDataSet生成処理
    ''' </summary>
    ''' <param name="kamokuZandakaRow">科目残高行</param>
    ''' <param name="kamokuListKusOutputRow">出力行</param>
    ''' <param name="kanjoKamokuRow">勘定科目行</param>
    ''' <returns>出力行</returns>
    ''' <remarks></remarks>
    Private Function KamokuListKusSet( _
     ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
     ByVal kamokuListKusOutputRow As CZaiInyoKamokuListKusData.C_ZaiInyoKamokuListKusRow, _
     ByVal kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) _
     As CZaiInyoKamokuListKusData.C_ZaiInyoKamokuListKusRow

        Dim Kimatsu As Decimal
        Dim Shiwakegokei As Decimal

        'Row.1 決算関連情報取得
        Kimatsu = kamokuZandakaRow.Zandaka13
        ' ShiwakeGokei is the change over the period, Zandaka13 minus KishuZandaka, so 750 - 200 =
        ' 550.
        Shiwakegokei = kamokuZandakaRow.Zandaka13
        Shiwakegokei = Shiwakegokei - kamokuZandakaRow.KishuZandaka

        ' Row.2 データセット
        If "P".Equals(kanjoKamokuRow.TotalSeifuKbn) Then

            ' 勘定科目の正負区分が正（PLUS）の場合
            kamokuListKusOutputRow.KimatsuZandaka = Kimatsu
            kamokuListKusOutputRow.ShiwakeGokei = Shiwakegokei

        Else
            ' 勘定科目の正負区分が負（MINUS）の場合
            ' 符号（+, -)反転
            kamokuListKusOutputRow.KimatsuZandaka = Kimatsu * (-1)
            ' The sign comes from the account master row, not from the balance row. A non-'P'
            ' account turns 750 and 550 into -750 and -550.
            kamokuListKusOutputRow.ShiwakeGokei = Shiwakegokei * (-1)

        End If

        ' 科目コード
        kamokuListKusOutputRow.KamokuCode = kamokuZandakaRow.KamokuCode
        ' 科目表示名(拾)
        kamokuListKusOutputRow.KamokuHyojiName = kamokuZandakaRow.KamokuHyojiName

        ' 補助コード
        kamokuListKusOutputRow.HojoCode = kamokuZandakaRow.HojoCode
        ' 補助表示名(拾)
        kamokuListKusOutputRow.HojoHyojiName = kamokuZandakaRow.HojoName
        ' HojoCode and HojoName are copied straight from the balance row, so an account-level row
        ' carries whatever those columns hold there.
        Return kamokuListKusOutputRow

    End Function

    ''' <summary>
    ''' 補助科目処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテクスト</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoNaibuID">補助内部ID</param>
    ''' <returns>補助科目行</returns>
    ''' <remarks></remarks>
    Private Function GetHojoKamokuDataByNaibuID(ByVal userContext As UserContextData, ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Integer) As ZaiHojoKamokuData.M_ZaiHojoKamokuRow

        ' The whole sub-account master is loaded on the first call and kept in hojoKamokuDs. Later
        ' calls search that copy, even when they pass another userContext.
        If IsNothing(hojoKamokuDs) Then
            Dim hojoKamokuLogic As New ZaiFwHojoKamokuLogic()
            hojoKamokuDs = hojoKamokuLogic.GetHojoKamoku(userContext)
        End If

        ' Looks up the row by office, client, account and sub-account IDs. It returns Nothing when
        ' no row has that key, and the callers then set the matching fields to null.
        GetHojoKamokuDataByNaibuID = hojoKamokuDs.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, kamokuNaibuID, hojoNaibuID)

    End Function


    ''' <summary>
    ''' 各拡張テーブルデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="uchiwakeshoShiyoKbn">内訳書使用区分</param>
    ''' <remarks></remarks>
    Private Sub GetKakuchoDataFromDataBase(ByVal userContext As UserContextData, _
                                           ByVal uchiwakeshoShiyoKbn As Boolean)

        Dim chohyoIdList As New ArrayList
        Dim fukaInfoShiyoDs As ZaiFukaInfoShiyoData = DirectCast(New ZaiFukaInfoShiyoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiFukaInfoShiyoData)

        ' Report IDs come from usage rows with ChohyoKbn '1' and MakeKbn 1, in the order Select
        ' returns them.
        Dim fukaInfoShiyoRows As ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow() = DirectCast(fukaInfoShiyoDs.M_ZaiFukaInfoShiyo.Select("ChohyoKbn = '1' AND MakeKbn = 1"), ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow())
        For Each r As ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow In fukaInfoShiyoRows
            chohyoIdList.Add(r.ChohyoID)
        Next
        ' chohyoID is replaced on every call, also when the flag is off.
        Me.chohyoID = DirectCast(chohyoIdList.ToArray(GetType(System.Int32)), Integer())

        If uchiwakeshoShiyoKbn Then
            ' The three extension tables are read only with the flag on. With it off they keep
            ' their earlier value, which is Nothing after either extension method finishes.
            Me.fukaKamokuSettei = DirectCast(New ZaiFukaInfoKamokuSetteiDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiFukaInfoKamokuSetteiData)

            Me.kakuchoKanjo = DirectCast(New ZaiKakuchoKanjoKusDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKakuchoKanjoKusData)

            Me.kakuchoHojo = DirectCast(New ZaiKakuchoHojoKusDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiKakuchoHojoKusData)
        End If

        fukaInfoShiyoRows = Nothing
        ' The usage table is needed only to build chohyoID, so it is disposed here.
        fukaInfoShiyoDs.Dispose()
        fukaInfoShiyoDs = Nothing

    End Sub

    ''' <summary>
    ''' 各拡張テーブルをDataRowに設定します
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <param name="kakuchoRow">拡張テーブルDataRow</param>
    ''' <param name="kanjoKamokuRow">科目データ</param>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="hojoNaibuID">補助内部ID</param>
    ''' <remarks></remarks>
    Private Sub SetKakuchoData(ByVal userContext As UserContextData, _
                               ByVal kakuchoRow As DataRow, _
                               ByVal kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
                               ByVal kamokuNaibuID As Integer, ByVal hojoNaibuID As Integer)

        ' Requires that GetKakuchoDataFromDataBase has already run with the flag on, so
        ' kakuchoHojo, kakuchoKanjo and fukaKamokuSettei are loaded. The sub-account extension row
        ' found here may be Nothing.
        Dim kakuchoHojoKusRow As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow = kakuchoHojo.M_ZaiKakuchoHojoKus.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(userContext.JimushoID, _
                                               userContext.Komonsaki.NaibuID, _
                                               kamokuNaibuID, hojoNaibuID)

        'データをコピーする
        Dim dateUtilObj As New DateUtil
        Dim jpEraObj As JapaneseEra

        ' Report IDs are handled in chohyoID order. Columns for a report are written only when the
        ' account has a setting row for that report.
        For Each code As Integer In Me.chohyoID

            Dim fukaInfoKamokuSetteiRow As ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow _
                = fukaKamokuSettei.M_ZaiFukaInfoKamokuSettei.FindByJimushoIDNaibuIDChohyoKbnChohyoIDKamokuNaibuID( _
                    userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                    "1", code, kamokuNaibuID)

            '補助科目を使用しない預貯金は勘定科目の拡張データを設定する
            If Not fukaInfoKamokuSetteiRow Is Nothing AndAlso code = KusChohyoID.Yochokin AndAlso Not kanjoKamokuRow.HojoShiyoKbn Then
                ' For the deposit report on an account without sub-accounts, the deposit fields
                ' come from the account extension table instead of the sub-account one.
                Dim kakuchoKanjoKusRow As ZaiKakuchoKanjoKusData.M_ZaiKakuchoKanjoKusRow _
                      = kakuchoKanjo.M_ZaiKakuchoKanjoKus.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, _
                                                                                               userContext.Komonsaki.NaibuID, kamokuNaibuID)

                If Not kakuchoKanjoKusRow Is Nothing Then

                    kakuchoRow.Item("YochokinKinyuKikanName") = kakuchoKanjoKusRow.NYochokinKinyuKikanName
                    kakuchoRow.Item("YochokinShitenName") = kakuchoKanjoKusRow.NYochokinShitenName
                    kakuchoRow.Item("YochokinKind") = kakuchoKanjoKusRow.NYochokinKind
                    kakuchoRow.Item("YochokinKozaCode") = kakuchoKanjoKusRow.NYochokinKozaCode
                    kakuchoRow.Item("YochokinTekiyo") = kakuchoKanjoKusRow.NYochokinTekiyo

                End If
            End If

            ' Exit For ends the whole loop. For an account without sub-accounts, or one without a
            ' sub-account extension row, only the first report ID in chohyoID is examined.
            If kanjoKamokuRow.HojoShiyoKbn = False OrElse kakuchoHojoKusRow Is Nothing Then
                '補助科目を使用していない、もしくは拡張テーブルデータが存在しない
                Exit For
            End If

            If Not fukaInfoKamokuSetteiRow Is Nothing Then

                ' Each report ID copies its own group of N-prefixed fields into same-named columns
                ' of kakuchoRow. A report ID not listed in KusChohyoID changes nothing.
                Select Case code
                    Case KusChohyoID.Yochokin
                        kakuchoRow.Item("YochokinKinyuKikanName") = kakuchoHojoKusRow.NYochokinKinyuKikanName
                        kakuchoRow.Item("YochokinShitenName") = kakuchoHojoKusRow.NYochokinShitenName
                        kakuchoRow.Item("YochokinKind") = kakuchoHojoKusRow.NYochokinKind
                        kakuchoRow.Item("YochokinKozaCode") = kakuchoHojoKusRow.NYochokinKozaCode
                        kakuchoRow.Item("YochokinTekiyo") = kakuchoHojoKusRow.NYochokinTekiyo
                    Case KusChohyoID.UketoriTegata
                        kakuchoRow.Item("UketoriTegataBankName") = kakuchoHojoKusRow.NUketoriTegataBankName
                        kakuchoRow.Item("UketoriTegataShitenName") = kakuchoHojoKusRow.NUketoriTegataShitenName
                    Case KusChohyoID.Urikakekin
                        kakuchoRow.Item("UrikakekinAitesakiAddress") = kakuchoHojoKusRow.NUrikakekinAitesakiAddress
                        kakuchoRow.Item("UrikakekinTekiyo") = kakuchoHojoKusRow.NUrikakekinTekiyo
                    Case KusChohyoID.Karibaraikin
                        kakuchoRow.Item("KaribaraikinAitesakiAddress") = kakuchoHojoKusRow.NKaribaraikinAitesakiAddress
                        kakuchoRow.Item("KaribaraikinKankei") = kakuchoHojoKusRow.NKaribaraikinKankei
                    Case KusChohyoID.Kashitsukekin
                        kakuchoRow.Item("KashitsukekinKankei") = kakuchoHojoKusRow.NKashitsukekinKankei
                        kakuchoRow.Item("KashitsukekinAddress") = kakuchoHojoKusRow.NKashitsukekinAddress
                    Case KusChohyoID.Tanaoroshi
                        kakuchoRow.Item("TanaoroshiTekiyo") = kakuchoHojoKusRow.NTanaoroshiTekiyo
                    Case KusChohyoID.Yukashoken
                        kakuchoRow.Item("YukashokenKbn") = kakuchoHojoKusRow.NYukashokenKbn
                        kakuchoRow.Item("YukashokenTekiyo") = kakuchoHojoKusRow.NYukashokenTekiyo
                    Case KusChohyoID.ShiharaiTegata
                        kakuchoRow.Item("ShiharaiTegataBankName") = kakuchoHojoKusRow.NShiharaiTegataBankName
                        kakuchoRow.Item("ShiharaiTegataShitenName") = kakuchoHojoKusRow.NShiharaiTegataShitenName
                    Case KusChohyoID.Kaikakekin
                        kakuchoRow.Item("KaikakekinAitesakiAddress") = kakuchoHojoKusRow.NKaikakekinAitesakiAddress
                        kakuchoRow.Item("KaikakekinTekiyo") = kakuchoHojoKusRow.NKaikakekinTekiyo
                    Case KusChohyoID.Kariukekin
                        kakuchoRow.Item("KariukekinAitesakiAddress") = kakuchoHojoKusRow.NKariukekinAitesakiAddress
                        kakuchoRow.Item("KariukekinKankei") = kakuchoHojoKusRow.NKariukekinKankei
                    Case KusChohyoID.Kariirekin
                        kakuchoRow.Item("KariirekinKankei") = kakuchoHojoKusRow.NKariirekinKankei
                        kakuchoRow.Item("KariirekinAddress") = kakuchoHojoKusRow.NKariirekinAddress
                    Case KusChohyoID.ChidaiYachin
                        kakuchoRow.Item("ChidaiYachinBukkenAddress") = kakuchoHojoKusRow.NChidaiYachinBukkenAddress
                        kakuchoRow.Item("ChidaiYachinKashinushiName") = kakuchoHojoKusRow.NChidaiYachinKashinushiName
                        kakuchoRow.Item("ChidaiYachinKashinushiAddress") = kakuchoHojoKusRow.NChidaiYachinKashinushiAddress

                        ' Rent period dates are written as era, year and month from
                        ' DateUtil.ToJapaneseEra, and only when the date is not null.
                        If Not kakuchoHojoKusRow.IsChidaiYachinFromTaishoKikanNull Then
                            jpEraObj = dateUtilObj.ToJapaneseEra(kakuchoHojoKusRow.ChidaiYachinFromTaishoKikan)
                            kakuchoRow.Item("ChidaiYachinFromTaishoKikanEra") = jpEraObj.Era
                            kakuchoRow.Item("ChidaiYachinFromTaishoKikanY") = jpEraObj.Year
                            kakuchoRow.Item("ChidaiYachinFromTaishoKikanM") = jpEraObj.Month
                        End If

                        If Not kakuchoHojoKusRow.IsChidaiYachinToTaishoKikanNull Then
                            jpEraObj = dateUtilObj.ToJapaneseEra(kakuchoHojoKusRow.ChidaiYachinToTaishoKikan)
                            kakuchoRow.Item("ChidaiYachinToTaishoKikanEra") = jpEraObj.Era
                            kakuchoRow.Item("ChidaiYachinToTaishoKikanY") = jpEraObj.Year
                            kakuchoRow.Item("ChidaiYachinToTaishoKikanM") = jpEraObj.Month
                        End If
                        kakuchoRow.Item("ChidaiYachinTekiyo") = kakuchoHojoKusRow.NChidaiYachinTekiyo
                End Select
            End If

        Next

    End Sub

    ''' <summary>
    ''' 各拡張用列を生成するための関数。（借方）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shiwakeKus">仕訳区分補助出力データセット</param>
    ''' <param name="shiwakeKusKakucho">仕訳区分補助＋拡張出力データセット</param>
    ''' <param name="kariKamokuRow">借方科目行</param>
    ''' <param name="kashiKamokuRow">貸方科目行</param>
    ''' <param name="denpyoRow">仕訳伝票ビュー行</param>
    ''' <param name="tekiyo">摘要コード</param>
    ''' <param name="uchiwakeshoShiyoKbn">内訳書使用区分</param>
    ''' <remarks></remarks>
    Private Sub SetKariShiwakeKusKakucho(ByVal userContext As UserContextData, _
                                         ByVal shiwakeKus As CZaiInyoShiwakeDataKusData, _
                                         ByVal shiwakeKusKakucho As CZaiInyoShiwakeDataKusKakuchoData, _
                                         ByVal kariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
                                         ByVal kashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
                                         ByVal denpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                                         ByVal tekiyo As String, _
                                         ByVal uchiwakeshoShiyoKbn As Boolean)

        ' The row is built in shiwakeKus through kariDataSettei and added there, then copied into
        ' the extension table. All further columns are set on that copy.
        Dim row As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow = shiwakeKus.C_ZaiInyoShiwakeDataKus.NewC_ZaiInyoShiwakeDataKusRow

        row = kariDataSettei(userContext, kariKamokuRow, kashiKamokuRow, denpyoRow, tekiyo, row)
        shiwakeKus.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow(row)
        'CopyTo DatasetOutput
        shiwakeKusKakucho.C_ZaiInyoShiwakeDataKusKakucho.ImportRow(row)

        ' 補助コード
        Dim sourceRow As CZaiInyoShiwakeDataKusKakuchoData.C_ZaiInyoShiwakeDataKusKakuchoRow = shiwakeKusKakucho.C_ZaiInyoShiwakeDataKusKakucho(shiwakeKusKakucho.C_ZaiInyoShiwakeDataKusKakucho.Count - 1)

        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        ' HojoCode is taken from the debit sub-account, or set to null when none matches.
        hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, denpyoRow.KariKamokuNaibuID, denpyoRow.KariHojoNaibuID)
        If hojoKamokuRow Is Nothing Then
            sourceRow.SetHojoCodeNull()
        Else
            sourceRow.NHojoCode = hojoKamokuRow.NHojoCode
        End If

        If uchiwakeshoShiyoKbn Then
            ' The extension columns use the debit account and its internal IDs.
            SetKakuchoData(userContext, sourceRow, kariKamokuRow, denpyoRow.KariKamokuNaibuID, denpyoRow.KariHojoNaibuID)
        End If

    End Sub

    ''' <summary>
    ''' 各拡張用列を生成するための関数。（貸方）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shiwakeKus">仕訳区分補助出力データセット</param>
    ''' <param name="shiwakeKusKakucho">仕訳区分補助＋拡張出力データセット</param>
    ''' <param name="kariKamokuRow">借方科目行</param>
    ''' <param name="kashiKamokuRow">貸方科目行</param>
    ''' <param name="denpyoRow">仕訳伝票ビュー行</param>
    ''' <param name="tekiyo">摘要コード</param>
    ''' <param name="uchiwakeshoShiyoKbn">内訳書使用区分</param>
    ''' <remarks></remarks>
    Private Sub SetKashiShiwakeKusKakucho(ByVal userContext As UserContextData, _
                                          ByVal shiwakeKus As CZaiInyoShiwakeDataKusData, _
                                          ByVal shiwakeKusKakucho As CZaiInyoShiwakeDataKusKakuchoData, _
                                          ByVal kariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
                                          ByVal kashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, _
                                          ByVal denpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow, _
                                          ByVal tekiyo As String, _
                                          ByVal uchiwakeshoShiyoKbn As Boolean)

        Dim row As CZaiInyoShiwakeDataKusData.C_ZaiInyoShiwakeDataKusRow = shiwakeKus.C_ZaiInyoShiwakeDataKus.NewC_ZaiInyoShiwakeDataKusRow
        ' Same steps as the debit version, using the credit account, the credit sub-account and
        ' kashiDataSettei.
        row = kashiDataSettei(userContext, kariKamokuRow, kashiKamokuRow, denpyoRow, tekiyo, row)
        shiwakeKus.C_ZaiInyoShiwakeDataKus.AddC_ZaiInyoShiwakeDataKusRow(row)
        'CopyTo DatasetOutput
        shiwakeKusKakucho.C_ZaiInyoShiwakeDataKusKakucho.ImportRow(row)

        ' 補助コード
        Dim sourceRow As CZaiInyoShiwakeDataKusKakuchoData.C_ZaiInyoShiwakeDataKusKakuchoRow = shiwakeKusKakucho.C_ZaiInyoShiwakeDataKusKakucho(shiwakeKusKakucho.C_ZaiInyoShiwakeDataKusKakucho.Count - 1)
        Dim hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
        hojoKamokuRow = GetHojoKamokuDataByNaibuID(userContext, denpyoRow.KashiKamokuNaibuID, denpyoRow.KashiHojoNaibuID)
        If hojoKamokuRow Is Nothing Then
            sourceRow.SetHojoCodeNull()
        Else
            sourceRow.NHojoCode = hojoKamokuRow.NHojoCode
        End If


        If uchiwakeshoShiyoKbn Then
            ' The extension columns use the credit account and its internal IDs.
            SetKakuchoData(userContext, sourceRow, kashiKamokuRow, denpyoRow.KashiKamokuNaibuID, denpyoRow.KashiHojoNaibuID)
        End If


    End Sub

    ''' <summary>
    ''' 軽減税率の科目残高を取得する（項目別エクセル様式用）
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテクスト</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Private Function GetKeigenZeiritsuKamokuZandakaKoj(ByVal usercontext As UserContextData) As DataSet

        Dim zaiZaimuInyoDac As New ZaiFw2ZaimuInyoDac
        ' Passes the current office and client IDs to the DAC, and GetKamokuZandakaKoj merges the
        ' DataSet it returns.
        Return zaiZaimuInyoDac.GetKeigenZeiritsuKamokuZandakaKoj(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function

End Class
