' Builds, recalculates and saves the two automatic merchandise-inventory entries of one period
' month. The opening entry debits an inventory account and credits merchandise; the closing entry
' debits merchandise and credits the closing-inventory account. GetTableData must run first: it
' reads every master, balance and journal table once into a ZaiSwJidoTanaoroshiKeisanLogicData
' bundle. GetDispData and GetDispShohinList then cut that bundle down to one position of the
' period and either evaluate the stored entries or generate missing ones in memory. They pass each
' entry's before and after rows through UpdateZandakaPopup, and CalcZaimuZandaka derives the
' profit figures from the balances plus the popup amounts. SaveShiwakeDenpyo writes one entry and
' its history record in its own transaction, and SaveData stores settings and can trigger a
' balance recalculation.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 自動棚卸計算クラス
''' </summary>
Public Class ZaiSwJidoTanaoroshiKeisanLogic
    Inherits BusinessLogicBase

#Region "定数定義"
    ''' <summary>
    ''' The only KiKbn value this class uses. It filters every month-table lookup and is passed as
    ''' the period argument to the balance and tax-split calls, so all figures come from the same
    ''' set of rows.
    ''' </summary>
    Private Const KikbnToki As Integer = 1
    ''' <summary>
    ''' Display state of an entry that exists only in memory, as built by
    ''' SetShohinTanaoroshiDataToCountZero. It is also the placeholder SerialNumber of such rows.
    ''' SaveShiwakeDenpyo inserts for this state, and ConvertTannitsuDataRow takes identity and
    ''' defaults from the user context instead of the row.
    ''' </summary>
    Private Const NewCreate As Integer = 0
    Private Const ShiwakeCount1 As Integer = 1
    Private Const ShiwakeCount2 As Integer = 2
    ''' <summary>
    ''' Suffixes of the description on generated entries. Both start with 月・, which
    ''' SetShohinTanaoroshiData looks for right after the two-character month to tell generated
    ''' entries from entries keyed in by hand.
    ''' </summary>
    Private Const GesshoTekiyo As String = "月・戻し"
    Private Const GetsumatsuTekiyo As String = "月・自動計算"
    ''' <summary>
    ''' Origin labels shown for an entry: 自動 for a generated entry with an acceptable amount, 発生 for
    ''' a single entry keyed in by hand, XX when CheckTanaoroshiKingakuInput rejects the amount, and
    ''' 不可 when a month holds several entries that are only summed.
    ''' </summary>
    Private Const HasseiKbnJido As String = "自動"
    Private Const HasseiKbnHassei As String = "発生"
    Private Const HasseiKbnXX As String = "XX"
    Private Const HasseiKbnFuka As String = "不可"
#End Region

#Region "取得処理"
    ''' <summary>
    ''' 基本情報の取得を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetBasicInfo(ByVal userContext As UserContextData) As ZaiBasicInfoData

        Dim result As ZaiBasicInfoData = Nothing
        Dim dac As New ZaiBasicInfoDac
        ' Selects by the office ID and the client's internal ID. Code further on reads row 0 of
        ' M_ZaiBasicInfo (GenkaHiritsu, NZeinukiOmitZeiShiwakeKbn) from whatever basic info
        ' GetTableData is given, so that table must hold a row.
        result = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result

    End Function

    ''' <summary>
    ''' 商品売上科目の取得を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function GetShohinUriageKamoku(ByVal userContext As UserContextData) As CZaiShohinUriageKamokuData

        Dim result As CZaiShohinUriageKamokuData = Nothing
        '商品売上科目取得
        Dim dac As New ZaiSwShohinUriageKamokuDac
        ' A stored selection with at least one row is returned as it is. Only a Nothing or empty
        ' result falls through to the default list built below.
        result = dac.SelectInfoToShohinUriageKamoku(userContext)

        ' Default list: every account bound to the RangeUriage element whose ShiyoKbn is '1'
        ' becomes one sales-account row, carrying its internal ID, code and display name. Accounts
        ' with any other ShiyoKbn are left out.
        If result Is Nothing OrElse result.C_ZaiShohinUriageKamoku.Count = 0 Then
            'デフォルト値の設定
            Dim kamokuBiz As New ZaiFwKanjoKamokuLogic
            Dim kanjoKamokuDs As ZaiKanjoKamokuData = kamokuBiz.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUriage")
            '勘定科目（売上）
            result = New CZaiShohinUriageKamokuData
            Dim shiyoKamokuList As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
            ' Select with an empty filter returns every row of the account table, in table order.
            shiyoKamokuList = DirectCast(kanjoKamokuDs.M_ZaiKanjoKamoku.Select(""), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())


            Dim shiyoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow,
                 shohinUriageKamokuRow As CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow


            For Each shiyoKamokuRow In shiyoKamokuList

                '使用区分
                If "1".Equals(shiyoKamokuRow.ShiyoKbn) Then

                    shohinUriageKamokuRow = result.C_ZaiShohinUriageKamoku.NewC_ZaiShohinUriageKamokuRow

                    shohinUriageKamokuRow.ShohinUriageKamokuNaibuID = shiyoKamokuRow.KamokuNaibuID
                    shohinUriageKamokuRow.ShohinUriageKamokuCode = shiyoKamokuRow.KamokuCode
                    shohinUriageKamokuRow.ShohinUriageHyojiName = shiyoKamokuRow.HyojiName

                    result.C_ZaiShohinUriageKamoku.AddC_ZaiShohinUriageKamokuRow(shohinUriageKamokuRow)
                End If
            Next

        End If

        Return result

    End Function

    ''' <summary>
    ''' 月次情報を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="zaiBasicInfo"></param>
    ''' <param name="fromShoriTsuki"></param>
    ''' <param name="toShoriTsuki"></param>
    ''' <returns></returns>
    Public Function GetTableData(userContext As UserContextData,
                                 zaiBasicInfo As ZaiBasicInfoData,
                                 fromShoriTsuki As Integer,
                                 toShoriTsuki As Integer,
                                 shiwakeInputKaishiTsuki As Integer) As ZaiSwJidoTanaoroshiKeisanLogicData

        ' Collects everything the month-by-month methods need, so they can run from memory
        ' afterwards. fromShoriTsuki and toShoriTsuki are month values from the Tsuki column and
        ' bound the journal search. shiwakeInputKaishiTsuki is passed only to the month-table
        ' lookup.
        Dim result As New ZaiSwJidoTanaoroshiKeisanLogicData, kanjoKamokuData As ZaiKanjoKamokuData
        result.ZaiBasicInfo = zaiBasicInfo
        ' The full account table, the element-identifier data and the sales-account selection
        ' (stored or default) are kept for the tax-split and popup calls.
        result.KanjoKamokuData = (New ZaiFwKanjoKamokuLogic).GetKanjoKamoku(userContext)
        result.YosoShikibetsuData = (New ZaiFwYosoShikibetsuLogic).SelectInfoYosoShikibetsuData(userContext)
        result.ShohinUriageKamoku = GetShohinUriageKamoku(userContext)

        '月数
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' Month table: each Tsukisu (position 1 to 13 within the period) has a row with its Tsuki
        ' and its KikanFrom/KikanTo dates. GetTsuki, GetFromDate and GetToDate all filter it by
        ' KiKbn = KikbnToki.
        result.TsukisuTable = tsukisuLogic.GetTsukiInfoDBLess(userContext, KikbnToki, shiwakeInputKaishiTsuki)

        ' The account and total-account balance tables hold one column per position (Zandaka1 to
        ' Zandaka13) plus KishuZandaka. GetZandaka and GetGokeiZandaka pick one month column out
        ' of these rows.
        Dim zandakaLogic As New ZaiFw2ZandakaLogic

        '勘定科目残高
        result.KamokuZandaka = zandakaLogic.GetKamokuZandakaInfo(userContext, KikbnToki, Nothing, Nothing, 0)

        '合計科目残高
        result.GokeiKamokuZandaka = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, KikbnToki)


        ' Each element-identifier lookup returns the accounts bound to that element, or Nothing.
        ' The readers check for Nothing, and then either use row 0 (filters, generated entries) or
        ' all rows (balance sums).
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic()

        'デフォルト値の設定 
        '連結仕入高
        result.RangeShiiredakaKanjoKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShiiredaka")

        '商品
        result.ShohinKanjoKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "Shohin")
        '商品（棚卸期首高）
        result.ShohinKishuTanaoroshidakaKanjoKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShohinKishuTanaoroshidaka")
        '商品（棚卸期末高）
        result.ShohinKimatsuTanaoroshidakaKanjoKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShohinKimatsuTanaoroshidaka")

        '内部利益
        '仕入値引振替高
        result.TakanjoFurikaedakaKanjoKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShiireTakanjoFurikaedaka")
        '棚卸資産原材料損
        result.TanaoroshiShisanGenmosonKanjoKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "TanaoroshiShisanGenmoson")
        '棚卸資産評価損
        result.TanaoroshiShisanHyokasonKanjoKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "TanaoroshiShisanHyokason")


        '仮受消費税
        kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KariukeShohizei")
        ' Only the first account's internal ID is kept for each consumption-tax element. The
        ' lookup dataset is disposed at once because nothing else reads it. When the lookup
        ' returns Nothing, the property is left unset.
        If Not (kanjoKamokuData Is Nothing) Then
            result.KariukeShohizeiNaibuID = kanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
            kanjoKamokuData.Dispose()
            kanjoKamokuData = Nothing
        End If

        '仮払消費税
        kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KaribaraiShohizei")
        If Not (kanjoKamokuData Is Nothing) Then
            result.KaribaraiShohizeiNaibuID = kanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
            kanjoKamokuData.Dispose()
            kanjoKamokuData = Nothing
        End If

        ' Total accounts are read only by CalcZaimuZandaka through GetGokeiZandaka, which filters
        ' on the first total account of each set.
        Dim gokeiLogic As New ZaiFwGokeiKamokuLogic()

        '純売上
        result.JunUriageGokeiKamoku = gokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")

        '当期製造原価
        result.TokiSeizoGenkaGokeiKamoku = gokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")

        '販売管理費
        result.HankanhiGokeiKamoku = gokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Hankanhi")

        '営業外損益
        result.EigyogaiSonnekiGokeiKamoku = gokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiSonneki")

        '特別損益
        result.TokubetsuSonnekiGokeiKamoku = gokeiLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuSonneki")


        ' Client, early consumption-tax, tax-division, tax-division-setting and tax-rate data are
        ' carried in the bundle. The tax-default and tax-split calls made while building or
        ' recalculating entries then need no further reads.
        result.KomonsakiInfo = GetKomonsakiInfo(userContext)
        result.KomonsakiEarlyShohizeiInfo = New CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(
            userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        result.KazeiKbn = GetKazeiKbn(userContext)
        result.KazeiKbnSettei = GetKazeiKbnSettei(userContext)
        result.Zeiritsu = GetZeiritsu(userContext)

        '前処理月のfromDate・処理月のToDateを計算
        Dim fromDate As Date = GetFromDate(fromShoriTsuki, result.TsukisuTable)
        ' The search range runs from the first day of fromShoriTsuki to the last day of
        ' toShoriTsuki. A month with no unique row yields Date's default value for that bound. Two
        ' journal sets follow from this range. Opening entries have a debit of the opening- or
        ' closing-inventory accounts and a credit of merchandise. Closing entries have a debit of
        ' merchandise and a credit of the closing-inventory accounts.
        Dim toDate As Date = GetToDate(toShoriTsuki, result.TsukisuTable)

        '戻し仕訳取得
        result.GesshoShiwakeDenpyoZenTsuki = GetGesshoShiwake(userContext,
                                                              fromDate, toDate,
                                                              {result.ShohinKishuTanaoroshidakaKanjoKamoku,
                                                              result.ShohinKimatsuTanaoroshidakaKanjoKamoku},
                                                              result.ShohinKanjoKamoku)

        '計上仕訳取得
        result.GetsumatsuShiwakeDenpyoZenTsuki = GetGesshoShiwake(userContext, fromDate, toDate,
                                                                  {result.ShohinKanjoKamoku},
                                                                  result.ShohinKimatsuTanaoroshidakaKanjoKamoku)

        '残高ポップアップテーブルのセット
        result.ZandakaPopup = New CZaiZandakaPopupData
        ' The popup starts with one row per opening-inventory account and one per
        ' closing-inventory account, each with DispZandaka 0. UpdateZandakaPopup replaces this
        ' table later. GetSagakuZandaka and GetShiteiKamokuGenzaiZandaka add its DispZandaka on
        ' top of the stored balances.
        Dim zandakaPopupRow As CZaiZandakaPopupData.C_ZaiZandakaPopupRow

        If Not result.ShohinKishuTanaoroshidakaKanjoKamoku Is Nothing Then
            For Each kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In result.ShohinKishuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku
                zandakaPopupRow = result.ZandakaPopup.C_ZaiZandakaPopup.NewC_ZaiZandakaPopupRow
                zandakaPopupRow.KamokuNaibuID = kamokuRow.KamokuNaibuID
                zandakaPopupRow.KamokuCode = kamokuRow.KamokuCode
                zandakaPopupRow.KamokuName = kamokuRow.KamokuName
                zandakaPopupRow.KariKashiKbn = kamokuRow.KariKashiKbn
                zandakaPopupRow.DispZandaka = 0
                result.ZandakaPopup.C_ZaiZandakaPopup.AddC_ZaiZandakaPopupRow(zandakaPopupRow)
            Next
        End If
        If Not result.ShohinKimatsuTanaoroshidakaKanjoKamoku Is Nothing Then
            For Each kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In result.ShohinKimatsuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku
                zandakaPopupRow = result.ZandakaPopup.C_ZaiZandakaPopup.NewC_ZaiZandakaPopupRow
                zandakaPopupRow.KamokuNaibuID = kamokuRow.KamokuNaibuID
                zandakaPopupRow.KamokuCode = kamokuRow.KamokuCode
                zandakaPopupRow.KamokuName = kamokuRow.KamokuName
                zandakaPopupRow.KariKashiKbn = kamokuRow.KariKashiKbn
                zandakaPopupRow.DispZandaka = 0
                result.ZandakaPopup.C_ZaiZandakaPopup.AddC_ZaiZandakaPopupRow(zandakaPopupRow)
            Next
        End If
        ' Marks the seeded rows as Unchanged, so the popup leaves here with no pending row
        ' changes.
        result.ZandakaPopup.AcceptChanges()

        '仕分での金額入力制御データ取得

        result.ShiwakeKingakuInput = (New ZaiFwSystemInfoLogic()).GetShiwakeKingakuInputControlData(userContext)

        ' The returned bundle is the logicData argument of every later method. They read its
        ' tables and kamoku sets directly and never reload them.
        Return result

    End Function


#End Region

#Region "設定処理"

    ''' <summary>
    ''' 初期情報を設定する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="logicData"></param>
    ''' <param name="shoriTsukisu"></param>
    ''' <returns></returns>
    Public Function GetDispData(userContext As UserContextData,
                                logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                shoriTsukisu As Integer) As ZaiSwJidoTanaoroshiKeisanData

        ' Builds the screen data for one position of the period from the bundle. shoriTsukisu is
        ' the position (1 to 13), and it is converted to the month value before any date lookup.
        Dim result As New ZaiSwJidoTanaoroshiKeisanData

        ' The screen data starts with the very same popup object as the bundle. A popup update
        ' that changes rows in place is therefore visible through both.
        result.ZandakaPopup = logicData.ZandakaPopup
        ' GetTsuki returns 0 when the position has no unique row. Both date lookups then find
        ' nothing, and the dates stay at Date's default value.
        Dim shoriTsuki As Integer = GetTsuki(shoriTsukisu, logicData.TsukisuTable)

        '処理月のfromDate・ToDateを計算
        Dim fromDate As Date = GetFromDate(shoriTsuki, logicData.TsukisuTable)
        Dim toDate As Date = GetToDate(shoriTsuki, logicData.TsukisuTable)

        '月初・月末仕訳データのセット
        If (shoriTsukisu = 1) Then
            ' At position 1 the opening entry's debit account is the opening-inventory account; at
            ' every later position it is the closing-inventory account.
            ' SetShohinTanaoroshiDataToCountZero uses the same debit accounts when it has to
            ' generate the entry.
            result.GesshoShiwakeDenpyo = GetShiwakeDenpyo(logicData.GesshoShiwakeDenpyoZenTsuki, shoriTsukisu,
                                                          fromDate, toDate, True,
                                                          logicData.ShohinKishuTanaoroshidakaKanjoKamoku)
        Else
            result.GesshoShiwakeDenpyo = GetShiwakeDenpyo(logicData.GesshoShiwakeDenpyoZenTsuki, shoriTsukisu,
                                                          fromDate, toDate, True,
                                                          logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku)
        End If
        ' Closing entries are picked by date and settlement division only, with no account filter
        ' on top of the one used when they were fetched.
        result.GetsumatsuShiwakeDenpyo = GetShiwakeDenpyo(logicData.GetsumatsuShiwakeDenpyoZenTsuki, shoriTsukisu,
                                                           fromDate, toDate, False)


        ' gesshoSD and getsumatsuSD hold a detached copy of a single stored entry, taken before
        ' SetShohinTanaoroshiData may overwrite its amount. The copy is the before row and the
        ' live row is the after row for the popup. Both stay Nothing when there were zero entries
        ' or several.
        Dim gesshoSD As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = Nothing,
        getsumatsuSD As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = Nothing

        '伝票番号をUIのデータの最大値をセット
        result.MaxDenpyoNumber = GetMaxDenpyoNumber(userContext, fromDate, toDate, shoriTsukisu)

        '月初商品棚卸金額の算出
        Dim gesshoDenpyoCount As Integer = 0

        ' The table can only be Nothing when the bundle's opening-entry table was Nothing, since
        ' GetShiwakeDenpyo returns an empty dataset for a month without matches.
        If Not result.GesshoShiwakeDenpyo Is Nothing Then
            gesshoDenpyoCount = result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count
        End If

        ' With no stored opening entry, a new one is generated with a calculated amount
        ' (kingakuCalcFlg True). With one or more, the stored entries are evaluated, and a single
        ' generated one has its amount recalculated.
        If gesshoDenpyoCount = 0 Then
            result = SetShohinTanaoroshiDataToCountZero(userContext, logicData, result, 0, shoriTsuki, shoriTsukisu,
                                                        fromDate, toDate, True)
        Else
            If gesshoDenpyoCount = 1 Then
                ' Copying the whole dataset detaches the captured row, so it keeps the stored
                ' amount after the live row's amount is rewritten.
                gesshoSD = DirectCast(result.GesshoShiwakeDenpyo.Copy, VZaiShiwakeDenpyoData).V_ZaiShiwakeDenpyo(0)
            End If

            ' The opening amount settled by this branch is stored next as
            ' DefaultGesshoTanaoroshiKingaku. GetDispShohinList reuses that value instead of
            ' recalculating the opening entry.
            result = SetShohinTanaoroshiData(logicData, result, 0, shoriTsuki, shoriTsukisu,
                                             result.GesshoShiwakeDenpyo, True)

        End If

        '月初棚卸デフォルト金額
        result.DefaultGesshoTanaoroshiKingaku = result.GesshoTanaoroshiKingaku

        '月末商品棚卸金額の算出

        Dim getsumatsuDenpyoCount As Integer = 0

        If Not result.GetsumatsuShiwakeDenpyo Is Nothing Then
            getsumatsuDenpyoCount = result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count
        End If

        ' The closing side runs after the opening side. At position 1,
        ' GetGetsumatsuTanaoroshiKingaku starts from the GesshoTanaoroshiKingaku just set. A
        ' generated closing entry also takes the document number after any number the opening
        ' entry took.
        If getsumatsuDenpyoCount = 0 Then
            result = SetShohinTanaoroshiDataToCountZero(userContext, logicData, result, 1, shoriTsuki, shoriTsukisu,
                                                        fromDate, toDate, True)
        Else
            If getsumatsuDenpyoCount = 1 Then
                getsumatsuSD = DirectCast(result.GetsumatsuShiwakeDenpyo.Copy, VZaiShiwakeDenpyoData).V_ZaiShiwakeDenpyo(0)
            End If

            result = SetShohinTanaoroshiData(logicData, result, 1, shoriTsuki, shoriTsukisu,
                                             result.GetsumatsuShiwakeDenpyo, True)

        End If

        ' The popup is updated only when the month holds at most one opening entry, and that entry
        ' either existed already or has an amount CheckTanaoroshiKingakuInput accepts. For a
        ' generated entry gesshoSD is Nothing, so the calculation sees a pure addition. For a
        ' stored entry it compares old and new rows: a stored 100000 recalculated to 120000 is
        ' passed as 100000 before and 120000 after.
        If (gesshoDenpyoCount < 2) Then
            '前処理月　金額入力されている場合
            If gesshoDenpyoCount <> 0 OrElse
                CheckTanaoroshiKingakuInput(result.GesshoTanaoroshiKingaku, logicData.ShiwakeKingakuInput) Then

                If (Not result.GesshoShiwakeDenpyo Is Nothing) AndAlso
                    result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count = 1 Then

                    '残高ポップアップデータの更新
                    result = UpdateZandakaPopup(userContext, logicData,
                                                result, gesshoSD,
                                                result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0),
                                                result.GesshoDispState, shoriTsukisu)
                End If
            End If
        End If

        ' Same rule for the closing entry. A generated closing entry whose amount is rejected
        ' leaves the popup untouched, and several closing entries skip the update entirely.
        If (getsumatsuDenpyoCount < 2) Then
            '戻し仕訳がmax2
            '処理月　金額入力されている場合
            If getsumatsuDenpyoCount <> 0 OrElse
                CheckTanaoroshiKingakuInput(result.GetsumatsuTanaoroshiKingaku, logicData.ShiwakeKingakuInput) Then

                If (Not result.GetsumatsuShiwakeDenpyo Is Nothing) AndAlso
                    result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count = 1 Then

                    '残高ポップアップデータの更新
                    result = UpdateZandakaPopup(userContext, logicData,
                                                    result, getsumatsuSD,
                                                    result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0),
                                                    result.GetsumatsuDispState, shoriTsukisu)
                End If
            End If
        End If

        'ザイムマネージャー残高の計算処理
        result = CalcZaimuZandaka(userContext, logicData, result, shoriTsukisu)
        Return result

    End Function

    ''' <summary>
    ''' 表示処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="logicData"></param>
    ''' <param name="dispData"></param>
    ''' <param name="shoriTsukisu"></param>
    ''' <returns></returns>
    Public Function GetDispShohinList(userContext As UserContextData,
                                  logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                  dispData As ZaiSwJidoTanaoroshiKeisanData,
                                  shoriTsukisu As Integer) As ZaiSwJidoTanaoroshiKeisanData


        ' Recalculates a month already on screen. It updates dispData in place and also returns
        ' it. The opening entry keeps DefaultGesshoTanaoroshiKingaku (kingakuCalcFlg False), while
        ' the closing entry is recalculated from current balances and popup amounts. The popup
        ' update here runs whenever exactly one entry remains, without the amount check
        ' GetDispData applies.
        Dim result As ZaiSwJidoTanaoroshiKeisanData = dispData
        ' The popup is reset to the bundle's table before the entries are rebuilt, so the
        ' following calculations start from the bundle's popup state.
        result.ZandakaPopup = logicData.ZandakaPopup
        Dim shoriTsuki As Integer = GetTsuki(shoriTsukisu, logicData.TsukisuTable)

        '処理月のfromDate・ToDateを計算
        Dim fromDate As Date = GetFromDate(shoriTsuki, logicData.TsukisuTable)
        Dim toDate As Date = GetToDate(shoriTsuki, logicData.TsukisuTable)


        ' Copies of the entries currently on screen are made before they are replaced from the
        ' bundle. Their first rows are the before rows handed to UpdateZandakaPopup below.
        Dim dispDGesshoShiwakeDenpyo As VZaiShiwakeDenpyoData = Nothing,
       dispDGetsumatsuShiwakeDenpyo As VZaiShiwakeDenpyoData = Nothing

        If Not result.GesshoShiwakeDenpyo Is Nothing Then
            dispDGesshoShiwakeDenpyo = DirectCast(result.GesshoShiwakeDenpyo.Copy, VZaiShiwakeDenpyoData)
        End If
        If Not result.GetsumatsuShiwakeDenpyo Is Nothing Then
            dispDGetsumatsuShiwakeDenpyo = DirectCast(result.GetsumatsuShiwakeDenpyo.Copy, VZaiShiwakeDenpyoData)
        End If

        '月初・月末仕訳データのセット
        If (shoriTsukisu = 1) Then
            result.GesshoShiwakeDenpyo = GetShiwakeDenpyo(logicData.GesshoShiwakeDenpyoZenTsuki, shoriTsukisu,
                                                          fromDate, toDate, True,
                                                          logicData.ShohinKishuTanaoroshidakaKanjoKamoku)
        Else
            result.GesshoShiwakeDenpyo = GetShiwakeDenpyo(logicData.GesshoShiwakeDenpyoZenTsuki, shoriTsukisu,
                                                          fromDate, toDate, True,
                                                          logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku)

        End If

        result.GetsumatsuShiwakeDenpyo = GetShiwakeDenpyo(logicData.GetsumatsuShiwakeDenpyoZenTsuki, shoriTsukisu,
                                                           fromDate, toDate, False)

        '伝票番号をUIのデータの最大値をセット
        result.MaxDenpyoNumber = GetMaxDenpyoNumber(userContext, fromDate, toDate, shoriTsukisu)

        '月初商品棚卸金額の算出
        Dim gesshoDenpyoCount As Integer = 0

        If Not result.GesshoShiwakeDenpyo Is Nothing Then
            gesshoDenpyoCount = result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count
        End If

        ' kingakuCalcFlg is False on the opening side. A generated opening entry takes
        ' DefaultGesshoTanaoroshiKingaku, and a single stored one has its amount set to that
        ' default whatever its origin.
        If gesshoDenpyoCount = 0 Then
            result = SetShohinTanaoroshiDataToCountZero(userContext, logicData, result, 0, shoriTsuki, shoriTsukisu,
                                                        fromDate, toDate, False)
        Else
            result = SetShohinTanaoroshiData(logicData, result, 0, shoriTsuki, shoriTsukisu,
                                              result.GesshoShiwakeDenpyo, False)
        End If


        '月末商品棚卸金額の算出
        Dim getsumatsuDenpyoCount As Integer = 0

        If Not result.GetsumatsuShiwakeDenpyo Is Nothing Then
            getsumatsuDenpyoCount = result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count
        End If
        ' The closing side passes True in both branches, so its amount is calculated again each
        ' time this method runs.
        If getsumatsuDenpyoCount = 0 Then
            result = SetShohinTanaoroshiDataToCountZero(userContext, logicData, result, 1, shoriTsuki, shoriTsukisu,
                                                        fromDate, toDate, True)
        Else
            result = SetShohinTanaoroshiData(logicData, result, 1, shoriTsuki, shoriTsukisu,
                                              result.GetsumatsuShiwakeDenpyo, True)
        End If

        '前処理月　金額入力されている場合
        If gesshoDenpyoCount < 2 Then
            ' The before row comes from the copy of what the screen held on entry, and the after
            ' row from the rebuilt table.
            If (Not result.GesshoShiwakeDenpyo Is Nothing) AndAlso
                result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count = 1 Then

                '残高ポップアップデータの更新
                result = UpdateZandakaPopup(userContext, logicData,
                                            result, dispDGesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0),
                                            result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0),
                                            result.GesshoDispState, shoriTsukisu)
            End If
        End If
        If getsumatsuDenpyoCount < 2 Then

            '処理月　金額入力されている場合
            If (Not result.GetsumatsuShiwakeDenpyo Is Nothing) AndAlso
                result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo.Count = 1 Then

                '残高ポップアップデータの更新
                result = UpdateZandakaPopup(userContext, logicData,
                                            result, dispDGetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0),
                                            result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0),
                                            result.GetsumatsuDispState, shoriTsukisu)
            End If
        End If
        'ザイムマネージャー残高の計算処理
        result = CalcZaimuZandaka(userContext, logicData, result, shoriTsukisu)
        Return result

    End Function

    ''' <summary>
    ''' ザイムマネジャー残高の計算処理をする
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="logicData"></param>
    ''' <param name="dispData"></param>
    ''' <param name="shoriTsukisu"></param>
    ''' <returns></returns>
    Public Function CalcZaimuZandaka(userContext As UserContextData,
                                    logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                    dispData As ZaiSwJidoTanaoroshiKeisanData,
                                    shoriTsukisu As Integer) As ZaiSwJidoTanaoroshiKeisanData

        ' Derives the profit summary for one position. Each figure is that position's balance
        ' column. The inventory figures also add the popup's DispZandaka, so changes not yet in
        ' the stored balances count.
        Dim result As ZaiSwJidoTanaoroshiKeisanData = dispData

        result.TaishoUriage = GetTaishoUriage(logicData, logicData.ShohinUriageKamoku, shoriTsukisu)
        ' The cost ratio is read from row 0 of the basic info and is shown as stored; only
        ' GetGetsumatsuTanaoroshiKingaku divides it by 100.
        result.GenkaHiritsu = logicData.ZaiBasicInfo.M_ZaiBasicInfo(0).GenkaHiritsu
        result.Uriage = GetGokeiZandaka(logicData, logicData.JunUriageGokeiKamoku, shoriTsukisu)
        ' Inventory and loss accounts are read with tanitsuKamokuFlg True, so rows marked 'M' are
        ' not negated. Purchases below use False, so purchase rows marked 'M' subtract.
        result.KishuShohinTanaoroshi = GetZandaka(logicData, logicData.ShohinKishuTanaoroshidakaKanjoKamoku, shoriTsukisu, True) +
            GetSagakuZandaka(dispData, logicData.ShohinKishuTanaoroshidakaKanjoKamoku, shoriTsukisu)

        ' Purchases carry no popup amount: only the two inventory figures get GetSagakuZandaka
        ' added.
        result.Shiiredaka = GetZandaka(logicData, logicData.RangeShiiredakaKanjoKamoku, shoriTsukisu, False)
        result.KimatsuShohinTanaoroshi = GetZandaka(logicData, logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku, shoriTsukisu, True) +
            GetSagakuZandaka(dispData, logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku, shoriTsukisu)

        result.SeizoGenka = GetGokeiZandaka(logicData, logicData.TokiSeizoGenkaGokeiKamoku, shoriTsukisu)
        result.TanaoroshiGenmoson = GetZandaka(logicData, logicData.TanaoroshiShisanGenmosonKanjoKamoku, shoriTsukisu, True) +
            GetZandaka(logicData, logicData.TanaoroshiShisanHyokasonKanjoKamoku, shoriTsukisu, True)

        ' Gross profit is sales minus opening stock minus purchases plus closing stock minus
        ' manufacturing cost minus inventory losses. Example: 1000000 - 200000 - 600000 + 250000 -
        ' 0 - 10000 = 440000.
        result.UriageSorieki = result.Uriage - result.KishuShohinTanaoroshi - result.Shiiredaka + result.KimatsuShohinTanaoroshi -
            result.SeizoGenka - result.TanaoroshiGenmoson
        result.HanbaiKanrikei = GetGokeiZandaka(logicData, logicData.HankanhiGokeiKamoku, shoriTsukisu)
        result.EigyogaiSonneki = GetGokeiZandaka(logicData, logicData.EigyogaiSonnekiGokeiKamoku, shoriTsukisu) +
            GetGokeiZandaka(logicData, logicData.TokubetsuSonnekiGokeiKamoku, shoriTsukisu)
        ' Pre-tax profit is gross profit minus selling and administrative costs plus the sum of
        ' non-operating and extraordinary items. Example: 440000 - 300000 + 20000 = 160000.
        result.ZeiritsumaeSoneki = result.UriageSorieki - result.HanbaiKanrikei + result.EigyogaiSonneki

        Return result

    End Function

    ''' <summary>
    ''' 残高ポップアップデータの更新処理
    ''' </summary>
    Public Function UpdateZandakaPopup(userContext As UserContextData,
                                       logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                       dispData As ZaiSwJidoTanaoroshiKeisanData,
                                       tannitsuBeforeDataRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow,
                                       tannitsuAfterDataRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow,
                                       dispState As Integer,
                                       tsukisu As Integer) As ZaiSwJidoTanaoroshiKeisanData

        ' Feeds the before and after versions of one entry to the popup balance calculation and
        ' stores the popup it returns in dispData. Either row may be Nothing;
        ' ConvertTannitsuDataRow passes Nothing through, and a generated entry has no before row.
        Dim result As ZaiSwJidoTanaoroshiKeisanData = dispData

        '残高計算
        Dim calcDs As New ZaiSwZandakaCalcData
        Dim zandakaPopupBiz As New ZaiSwZandakaPopupLogic

        '税額分離入力
        calcDs.ZeigakuShiwakeBunriData = New ZaiFw2ZeigakuShiwakeBunriInputData
        ' No journal dataset goes into the tax-split input. Only the bundle's tax masters are
        ' passed, together with the consumption-tax account IDs given to ZandakaCalc.
        calcDs.ZeigakuShiwakeBunriData.CShiwakeDs = Nothing
        calcDs.ZeigakuShiwakeBunriData.KazeiKbnDs = logicData.KazeiKbn
        calcDs.ZeigakuShiwakeBunriData.CmmKomonsakiDs = logicData.KomonsakiInfo
        calcDs.ZeigakuShiwakeBunriData.ZaiBasicInfoDs = logicData.ZaiBasicInfo
        calcDs.ZeigakuShiwakeBunriData.ZaiZeiritsuDs = logicData.Zeiritsu

        ' The processing division is the same KikbnToki value used for every balance lookup in
        ' this class.
        calcDs.ZeigakuShiwakeBunriData.ShoriKbn = KikbnToki

        ' Both rows are converted with the same dispState. For a generated entry (NewCreate),
        ' identity, settlement-division and sub-account fields therefore come from the user
        ' context for both rows alike.
        calcDs.TannitsuBeforeDataRow = ConvertTannitsuDataRow(userContext, tannitsuBeforeDataRow, logicData, dispState, tsukisu)
        calcDs.TannitsuAfterDataRow = ConvertTannitsuDataRow(userContext, tannitsuAfterDataRow, logicData, dispState, tsukisu)

        '残高計算
        result.ZandakaPopup = zandakaPopupBiz.ZandakaCalc(userContext,
                                                          result.ZandakaPopup,
                                                          calcDs,
                                                          logicData.KanjoKamokuData,
                                                          logicData.KomonsakiEarlyShohizeiInfo,
                                                          logicData.KariukeShohizeiNaibuID,
                                                          logicData.KaribaraiShohizeiNaibuID)

        Return result

    End Function

    ''' <summary>
    ''' 消費税区分のデフォルトデータを取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="logicData"></param>
    ''' <param name="dispData"></param>
    ''' <param name="targetDate"></param>
    ''' <param name="yosoKbn"></param>
    ''' <param name="kazeiKbn"></param>
    ''' <param name="inputKbn"></param>
    ''' <returns></returns>
    Public Function GetKazeiKbnbetsuShohizeiKbnDefault(userContext As UserContextData,
                                                       logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                                       dispData As ZaiSwJidoTanaoroshiKeisanData,
                                                       targetDate As Date,
                                                       yosoKbn As String,
                                                       kazeiKbn As Integer,
                                                       inputKbn As String,
                                                       zeiritsuKbn As String) As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData

        ' Asks the tax-division logic for default tax settings for the given date, element, tax
        ' division, input division and rate division. ShoriKbn '0' and SeikyuKbn '2' are fixed,
        ' and ZeiritsuHenkoKbn is left Nothing.
        Dim logic As New ZaiFw2ShohizeiKbnLogic
        Dim inputData As New ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiInputData

        inputData.KazeiKbnDs = logicData.KazeiKbn
        ' The office and client tax settings come from the bundle: tax division, client info,
        ' early consumption-tax info and basic info.
        inputData.ShoriKbn = "0"
        inputData.KazeiKbn = kazeiKbn
        inputData.InputKbn = inputKbn
        inputData.ZeiritsuKbn = zeiritsuKbn
        inputData.ZeiritsuHenkoKbn = Nothing
        inputData.SeikyuKbn = "2"

        Dim result As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData = logic.GetKazeiKbnbetsuShohizeiKbnDefault(userContext, inputData, targetDate, logicData.KomonsakiInfo, logicData.KomonsakiEarlyShohizeiInfo, logicData.ZaiBasicInfo, yosoKbn)


        Return result

    End Function

#End Region

#Region "保存処理"
    ''' <summary>
    ''' 基本情報と商品売上科目を保存する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="basicInfo"></param>
    ''' <param name="shohinUriageKamoku"></param>
    ''' <param name="tsuki"></param>
    ''' <param name="zandakaCalcFlg"></param>
    ''' <returns></returns>
    Public Function SaveData(userContext As UserContextData,
                             basicInfo As ZaiBasicInfoData,
                             shohinUriageKamoku As ZaiShohinUriageKamokuData,
                             tsuki As Integer,
                             zandakaCalcFlg As Boolean,
                             shiwakeInputKaishiTsuki As Integer) As Boolean

        ' Stores settings in up to three separate steps. Basic info is updated when it is given.
        ' The sales-account list is replaced when it is given. Balances are recalculated from
        ' month tsuki when zandakaCalcFlg is set. The result is True whenever no exception
        ' escapes.
        Dim result As Boolean = False

        Dim basicInfoDac As New ZaiBasicInfoDac
        If Not basicInfo Is Nothing Then
            basicInfoDac.UpdateInfo(basicInfo, Nothing, Nothing, 0, userContext.User.UserID)
        End If
        If Not shohinUriageKamoku Is Nothing Then
            Dim zaiShohinUriageKamokuDac As New ZaiShohinUriageKamokuDac
            ' The delete comes before the insert, so the stored list ends up exactly the given
            ' rows. Giving an empty dataset leaves no stored rows, and GetShohinUriageKamoku then
            ' falls back to the RangeUriage defaults.
            zaiShohinUriageKamokuDac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            zaiShohinUriageKamokuDac.InsertInfo(shohinUriageKamoku, Nothing, Nothing, 0, userContext.User.UserID)
        End If

        If zandakaCalcFlg Then
            Dim zandakaLogic As New ZaiFw2ZandakaCalcLogic
            ' The recalculation receives both the starting month and shiwakeInputKaishiTsuki, the
            ' same value GetTableData passes to the month-table lookup.
            zandakaLogic.ZandakaRecalcOnly(userContext, tsuki, shiwakeInputKaishiTsuki, Nothing, Nothing, 0)
            zandakaLogic = Nothing
        End If

        result = True

        Return result

    End Function

    ''' <summary>
    ''' 棚卸した仕訳の登録処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="value"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="dispState"></param>
    ''' <param name="isTanaoroshiKingakuInput"></param>
    Public Function SaveShiwakeDenpyo(userContext As UserContextData,
                                      value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow,
                                     tsukisu As Integer,
                                     dispState As Integer,
                                     isTanaoroshiKingakuInput As Boolean) As Boolean

        ' Writes one inventory entry in a single transaction, chosen by dispState and whether its
        ' amount is acceptable. New (0) with an acceptable amount inserts. Stored (1) with an
        ' acceptable amount updates. Stored (1) with a rejected amount deletes. Any other
        ' combination commits nothing and returns False, including a new entry with a rejected
        ' amount and state 2 for several entries.
        Dim result As Boolean = False

        Dim shiwakeDac As New ZaiSwShiwakeDenpyoDac
        Dim historyDac As New ZaiSwHistoryDac
        Dim conn As SqlConnection = Nothing
        Dim trans As SqlTransaction = Nothing
        ' The entry is converted before the connection opens, so a failure here leaves no
        ' connection or transaction to clean up.
        Dim saveData As ZaiShiwakeDenpyoData = ConvertSaveDataRow(userContext, value)

        Try
            ' The insert, update or delete and its history record share this one connection and
            ' transaction, so they are committed together.
            conn = Connection.Create("Pap05DB")
            conn.Open()
            trans = conn.BeginTransaction()

            If dispState = NewCreate Then

                ' The serial number is the highest existing one plus one, read on the same
                ' connection and transaction as the insert; a highest serial of 841 gives 842. The
                ' input sort number is likewise the highest plus one. History kind '0' records the
                ' new entry.
                If isTanaoroshiKingakuInput Then
                    '金額が入力されている場合のみ

                    With saveData.M_ZaiShiwakeDenpyo(0)
                        '伝票連番
                        .SerialNumber = shiwakeDac.GetMaxSerialNumber(userContext, conn, trans) + 1
                        '登録順連番
                        .InputSortNumber = shiwakeDac.GetMaxInputSortNumber(userContext) + 1
                    End With

                    '仕訳データの新規登録
                    shiwakeDac.InsertInfo(saveData, conn, trans, 0, userContext.User.UserID)
                    '変更履歴テーブルに追加
                    historyDac.InsertInfoToNewHistry(userContext, saveData.M_ZaiShiwakeDenpyo(0), "0", "01", conn, trans)

                    ' The commit comes only after both writes succeed. A failure in either one
                    ' reaches the catch block with nothing committed.
                    trans.Commit()
                    result = True
                End If
            End If

            ' History kind '1' records an update of a stored entry, which keeps its existing
            ' serial number.
            If dispState = 1 AndAlso isTanaoroshiKingakuInput Then

                '金額が入力されている場合

                '仕訳データの更新
                shiwakeDac.UpdateInfoToTanaoroshi(userContext, saveData.M_ZaiShiwakeDenpyo(0), conn, trans)
                '変更履歴テーブルに追加
                historyDac.InsertInfoToNewHistry(userContext, saveData.M_ZaiShiwakeDenpyo(0), "1", "01", conn, trans)

                trans.Commit()
                result = True
            ElseIf dispState = 1 AndAlso Not isTanaoroshiKingakuInput Then

                '仕訳データの削除
                saveData.M_ZaiShiwakeDenpyo(0).DeleteKbn = True
                ' A stored entry whose amount is now rejected is removed by the serial number of
                ' the incoming row. History kind '2' is written with that serial in a one-item
                ' list. Setting DeleteKbn changes only the converted in-memory copy.
                shiwakeDac.DeleteInfoToTanaoroshi(userContext, value.SerialNumber, conn, trans)
                '変更履歴テーブルに追加
                historyDac.InsertInfoToNewHistry(userContext, New List(Of Integer) From {saveData.M_ZaiShiwakeDenpyo(0).SerialNumber}, "2", "01", conn, trans)

                trans.Commit()
                result = True
            End If


        Catch ex As Exception
            ' Rollback is attempted only when the transaction was started, and the original
            ' exception is rethrown unchanged to the caller.
            If Not trans Is Nothing Then
                trans.Rollback()
            End If
            Throw
        Finally
            ' Runs on every path. Disposing an uncommitted SqlTransaction rolls it back, which
            ' covers the cases that reach here without a commit.
            If Not trans Is Nothing Then
                trans.Dispose()
            End If
            trans = Nothing
            If Not conn Is Nothing Then
                conn.Close()
                conn.Dispose()
            End If
            conn = Nothing
        End Try

        Return result

    End Function
    ''' <summary>
    ''' 使用できるか判断
    ''' </summary>
    ''' <param name="userContext"></param>
    Public Function UseCheck(ByVal userContext As UserContextData) As Boolean

        ' Usable only when all three element lookups (Shohin, ShohinKishuTanaoroshidaka,
        ' ShohinKimatsuTanaoroshidaka) return data with at least one row whose ShiyoKbn is '1'.
        Dim result As Boolean = False
        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic

        Dim shohin As ZaiKanjoKamokuData =
                kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "Shohin")
        Dim shohinKishu As ZaiKanjoKamokuData =
                kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShohinKishuTanaoroshidaka")
        Dim shohinKimatsu As ZaiKanjoKamokuData =
                kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShohinKimatsuTanaoroshidaka")

        Dim shohinCheck As Integer
        If shohin Is Nothing OrElse CheckShiyoKbn(shohin) = False Then
            shohinCheck = 0
        Else
            shohinCheck = 1
        End If
        Dim shohinKishuCheck As Integer
        If shohinKishu Is Nothing OrElse CheckShiyoKbn(shohinKishu) = False Then
            shohinKishuCheck = 0
        Else
            shohinKishuCheck = 1
        End If

        Dim check1 As Integer
        ' Each check is 0 or 1, and they are combined with bitwise And. One missing or unused
        ' account makes the combined value 0, and the result False.
        check1 = shohinCheck And shohinKishuCheck
        Dim shohinKimatsuCheck As Integer
        If shohinKimatsu Is Nothing OrElse CheckShiyoKbn(shohinKimatsu) = False Then
            shohinKimatsuCheck = 0
        Else
            shohinKimatsuCheck = 1
        End If

        '使用区分が１であれば使用可能
        If (check1 And shohinKimatsuCheck) <> 0 Then
            result = True
        End If

        Return result
    End Function

    ''' <summary>
    ''' True when any account row in the set has ShiyoKbn '1'; an empty account table gives False.
    ''' </summary>
    Private Function CheckShiyoKbn(value As ZaiKanjoKamokuData) As Boolean
        Dim result As Boolean = False

        Dim row = value.M_ZaiKanjoKamoku.Select("ShiyoKbn = '1'")

        If row.Length > 0 Then
            result = True
        End If

        Return result

    End Function

#Region "Privateメソッド"

    ''' <summary>
    ''' 該当管掌の情報を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Private Function GetKomonsakiInfo(ByVal userContext As UserContextData) As CmmKomonsakiInfoData

        ' Like the tax-division, tax-division-setting and tax-rate readers below, this selects by
        ' the office ID and the client's internal ID from the user context.
        Dim result As CmmKomonsakiInfoData = Nothing
        Dim dac As New CmmKomonsakiInfoDac
        result = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result

    End Function

    ''' <summary>
    ''' 課税区分の取得を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Private Function GetKazeiKbn(ByVal userContext As UserContextData) As ZaiKazeiKbnData

        Dim result As ZaiKazeiKbnData = Nothing
        Dim dac As New ZaiKazeiKbnDac
        result = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result

    End Function

    ''' <summary>
    ''' 課税区分設定の取得を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Private Function GetKazeiKbnSettei(ByVal userContext As UserContextData) As ZaiKazeiKbnSetteiData

        Dim result As ZaiKazeiKbnSetteiData = Nothing
        Dim dac As New ZaiKazeiKbnSetteiDac
        result = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result

    End Function

    ''' <summary>
    ''' 税率の取得を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Private Function GetZeiritsu(ByVal userContext As UserContextData) As ZaiZeiritsuData

        Dim result As ZaiZeiritsuData = Nothing

        Dim zaiZeiritsuDac As New ZaiZeiritsuDac
        result = zaiZeiritsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result

    End Function

    ''' <summary>
    ''' 戻し仕訳の取得を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="fromDate"></param>
    ''' <param name="toDate"></param>
    ''' <param name="kariZaiKanjoKamokuData"></param>
    ''' <param name="kashiZaiKanjoKamokuData"></param>
    ''' <returns></returns>
    Private Function GetGesshoShiwake(userContext As UserContextData,
                                      fromDate As Date,
                                      toDate As Date,
                                      kariZaiKanjoKamokuData As ZaiKanjoKamokuData(),
                                      kashiZaiKanjoKamokuData As ZaiKanjoKamokuData
                                      ) As VZaiShiwakeDenpyoData
        ' Passes the debit-side account sets and the credit-side account set to the view query for
        ' the date range. GetTableData calls it twice with opposite pairs to fetch opening and
        ' closing entries.
        Dim result As VZaiShiwakeDenpyoData = Nothing

        Dim dac As New ZaiSwShiwakeDenpyoViewDac
        result = dac.SelectInfoToGesshoShiwake(userContext, fromDate, toDate,
                kariZaiKanjoKamokuData, kashiZaiKanjoKamokuData)

        Return result

    End Function

    ''' <summary>
    ''' 伝票番号の最大値を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="fromDate"></param>
    ''' <param name="toDate"></param>
    ''' <returns></returns>
    Private Function GetMaxDenpyoNumber(userContext As UserContextData,
                                        fromDate As Date,
                                        toDate As Date,
                                        tsukisu As Integer) As Integer
        ' Integer Nothing is 0. The value returned is the number
        ' SetShohinTanaoroshiDataToCountZero increments for each generated entry it numbers.
        Dim result As Integer = Nothing

        Dim dac As New ZaiSwShiwakeDenpyoDac
        result = dac.GetMaxDenpyoNumber(userContext, fromDate, toDate, tsukisu)

        Return result

    End Function

    ''' <summary>
    ''' 連番から期間内月数を取得する
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <param name="tsukisuTable"></param>
    ''' <returns></returns>
    Private Function GetTsuki(ByVal tsukisu As Integer, ByVal tsukisuTable As CZaiTsukisuData) As Integer
        ' Maps a position in the period to its month value using KikbnToki rows. Zero or several
        ' matching rows give 0. Example: the row with Tsukisu 1 and Tsuki 4 makes position 1
        ' return 4.
        Dim result As Integer = 0

        ' Resulting filter for position 3: KiKbn = 1 AND Tsukisu = 3.
        Dim filterStr As String = "KiKbn = " & KikbnToki.ToString &
            " AND Tsukisu = " & tsukisu.ToString

        Dim rows() As CZaiTsukisuData.C_ZaiTsukisuRow = tsukisuTable.C_ZaiTsukisu.Select(filterStr)

        If rows.Length = 1 Then
            result = rows(0).Tsuki
        End If

        Return result

    End Function

    ''' <summary>
    ''' 月から期間開始日を取得する
    ''' </summary>
    ''' <param name="tsuki"></param>
    ''' <param name="tsukisuTable"></param>
    ''' <returns></returns>
    Private Function GetFromDate(ByVal tsuki As Integer, ByVal tsukisuTable As CZaiTsukisuData) As Date
        ' Returns KikanFrom of the single row for the month. No unique match leaves Date's default
        ' value, which then bounds the journal filters built from it.
        Dim result As Date = Nothing

        Dim filterStr As String = "KiKbn = " & KikbnToki.ToString &
            " AND Tsuki = " & tsuki.ToString

        Dim rows() As CZaiTsukisuData.C_ZaiTsukisuRow = tsukisuTable.C_ZaiTsukisu.Select(filterStr)

        If rows.Length = 1 Then
            result = rows(0).KikanFrom
        End If

        Return result

    End Function

    ''' <summary>
    ''' 月から期間終了日を取得する
    ''' </summary>
    ''' <param name="tsuki"></param>
    ''' <param name="tsukisuTable"></param>
    ''' <returns></returns>
    Private Function GetToDate(ByVal tsuki As Integer, ByVal tsukisuTable As CZaiTsukisuData) As Date
        ' Returns KikanTo of the single row for the month, with the same default when the month
        ' has no unique row.
        Dim result As Date = Nothing

        Dim filterStr As String = "KiKbn = " & KikbnToki.ToString &
            " AND Tsuki = " & tsuki.ToString

        Dim rows() As CZaiTsukisuData.C_ZaiTsukisuRow = tsukisuTable.C_ZaiTsukisu.Select(filterStr)

        If rows.Length = 1 Then
            result = rows(0).KikanTo
        End If

        Return result

    End Function


    ''' <summary>
    ''' 単一データの変換コード
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="value"></param>
    ''' <param name="logicData"></param>
    ''' <param name="dispState"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function ConvertTannitsuDataRow(userContext As UserContextData,
                                            value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow,
                                            logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                            dispState As Integer,
                                            tsukisu As Integer) _
                              As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        ' Turns an inventory entry into the single-entry row the popup balance calculation takes,
        ' filling identity, settlement division, accounts, tax divisions, amounts and text.
        Dim result As CZaiTannitsuInfoData = Nothing


        Dim tanitsuJimushoID As String = ""
        Dim tanitsuNaibuID As Integer = 0
        Dim kessanKbn As String = ""
        Dim naibuTorihikiKbn As Boolean = False
        Dim kariHojoID As Integer = 0
        Dim kariBumonID As Object = Nothing
        Dim kashiHojoID As Integer = 0
        Dim kashiBumonID As Object = Nothing
        Dim kakuninMarkNaibuID As Object = Nothing

        Dim inputStyleKbn As Object = Nothing
        Dim modeKbn As Object = Nothing
        ' A missing row gives Nothing. UpdateZandakaPopup relies on this for an entry that has no
        ' before version.
        If value Is Nothing Then Return Nothing
        result = New CZaiTannitsuInfoData

        '新規（０）の場合、新規データのための値を設定します
        If (dispState = NewCreate) Then
            ' For a generated entry, identity comes from the user context. The sub-accounts are 0,
            ' and department, confirmation mark, input style and mode are DBNull. KessanKbn is '2'
            ' at position 13 and '0' otherwise. Stored entries keep all of these from the row.
            tanitsuJimushoID = userContext.JimushoID   '事務所ID
            tanitsuNaibuID = userContext.Komonsaki.NaibuID 'ログインしているユーザの委嘱先内部ID
            If (tsukisu = 13) Then
                kessanKbn = "2"
            Else
                kessanKbn = "0"
            End If
            naibuTorihikiKbn = False '内部取引区分(False)
            kariHojoID = 0   '補助ID（借方）
            kariBumonID = DBNull.Value '部門ID（借方）
            kashiHojoID = 0  '補助ID（貸方）
            kashiBumonID = DBNull.Value  '部門ID（貸方）
            kakuninMarkNaibuID = DBNull.Value '確認マーク
            inputStyleKbn = DBNull.Value
            modeKbn = DBNull.Value
        Else
            tanitsuJimushoID = value.JimushoID
            tanitsuNaibuID = value.NaibuID
            kessanKbn = value.KessanKbn
            naibuTorihikiKbn = value.NaibuTorihikiKbn
            kariHojoID = value.KariHojoNaibuID
            kariBumonID = value.NKariBumonNaibuID
            kashiHojoID = value.KashiHojoNaibuID
            kashiBumonID = value.NKashiBumonNaibuID
            kakuninMarkNaibuID = value.NKakuninMarkNaibuID
            inputStyleKbn = value.NInputStyleKbn
            modeKbn = value.NModeKbn
        End If

        Dim resultRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow =
        result.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow

        ' The serial number is copied from the row, so a generated entry carries its NewCreate
        ' placeholder of 0.
        resultRow.TanitsuUIKanriID = 1
        resultRow.JimushoID = tanitsuJimushoID
        resultRow.NaibuID = tanitsuNaibuID
        resultRow.SerialNumber = value.SerialNumber
        ' An amount that CheckTanaoroshiKingakuInput rejects is marked deleted, matching how
        ' SaveShiwakeDenpyo removes such an entry. Example: amount 0 with zero input disallowed
        ' gives DeleteKbn True.
        If Not CheckTanaoroshiKingakuInput(value.Kingaku, logicData.ShiwakeKingakuInput) Then
            resultRow.DeleteKbn = True
        Else
            resultRow.DeleteKbn = False
        End If

        resultRow.KessanKbn = kessanKbn
        resultRow.NaibuTorihikiKbn = naibuTorihikiKbn
        resultRow.NInputSortNumber = value.NInputSortNumber
        resultRow.NDenpyoNumber = value.NDenpyoNumber
        resultRow.NDenpyoDate = value.NDenpyoDate
        ' Year, month and day parts are filled only when a date is present; otherwise they keep
        ' the new row's defaults.
        If Not value.NDenpyoDate Is DBNull.Value Then
            resultRow.DenpyoYear = value.DenpyoDate.Year
            resultRow.DenpyoMonth = value.DenpyoDate.Month
            resultRow.DenpyoDay = value.DenpyoDate.Day
        End If
        resultRow.NKariKamokuNaibuID = value.NKariKamokuNaibuID
        resultRow.NKariHojoNaibuID = kariHojoID
        resultRow.NKariBumonNaibuID = kariBumonID
        resultRow.NKashiKamokuNaibuID = value.NKashiKamokuNaibuID
        resultRow.NKashiHojoNaibuID = kashiHojoID
        resultRow.NKashiBumonNaibuID = kashiBumonID

        ' The tax setting is resolved for the entry's date. When IsMenzei is set, both sides get
        ' fixed divisions (input '0', rate '0', tax division 0, billing '2') instead of the
        ' entry's own.
        Dim shohizeiSetting As ZaiShohizeiSetting.ShohizeiInfo = New ZaiShohizeiSetting(logicData.KomonsakiInfo, logicData.ZaiBasicInfo, logicData.KomonsakiEarlyShohizeiInfo) _
                            .GetShohizeiSetting(value.DenpyoDate)
        If shohizeiSetting.IsMenzei Then
            resultRow.KariInputKbn = "0"
            resultRow.KariZeiritsuKbn = "0"
            resultRow.KariKazeiKbn = 0
            resultRow.KariSeikyuKbn = "2"
            resultRow.KashiInputKbn = "0"
            resultRow.KashiZeiritsuKbn = "0"
            resultRow.KashiKazeiKbn = 0
            resultRow.KashiSeikyuKbn = "2"
        Else
            resultRow.NKariInputKbn = value.NKariInputKbn
            resultRow.NKariZeiritsuKbn = value.NKariZeiritsuKbn
            resultRow.NKariKazeiKbn = value.NKariKazeiKbn
            resultRow.NKariSeikyuKbn = value.NKariSeikyuKbn
            resultRow.NKashiInputKbn = value.NKashiInputKbn
            resultRow.NKashiZeiritsuKbn = value.NKashiZeiritsuKbn
            resultRow.NKashiKazeiKbn = value.NKashiKazeiKbn
            resultRow.NKashiSeikyuKbn = value.NKashiSeikyuKbn
        End If
        ' The occurrence amounts and tax amounts of both sides are copied as stored on the row,
        ' whatever branch the tax divisions took.
        resultRow.NKariHasseigaku = value.NKariHasseigaku
        resultRow.NKariKariUkeShohizei = value.NKariKariUkeShohizei
        resultRow.NKariKariBaraiShohizei = value.NKariKariBaraiShohizei
        resultRow.NKashiHasseigaku = value.NKashiHasseigaku
        resultRow.NKashiKariUkeShohizei = value.NKashiKariUkeShohizei
        resultRow.NKashiKariBaraiShohizei = value.NKashiKariBaraiShohizei
        resultRow.NKingaku = value.NKingaku
        resultRow.NTekiyo = value.NTekiyo
        resultRow.NKakuninMarkNaibuID = kakuninMarkNaibuID
        resultRow.NInputStyleKbn = inputStyleKbn
        resultRow.NModeKbn = modeKbn
        resultRow.NTokureiName = value.NTokureiName

        resultRow.NIsZeigakuOverWrite = value.NIsZeigakuOverWrite
        resultRow.NIsZeigakuDenpyoOmit = value.NIsZeigakuDenpyoOmit

        Return resultRow
    End Function

    ''' <summary>
    ''' 仕訳データを取得する
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="fromDate"></param>
    ''' <param name="toDate"></param>
    ''' <param name="gesshoFlg"></param>
    ''' <returns></returns>
    Private Function GetShiwakeDenpyo(value As VZaiShiwakeDenpyoData,
                                     tsukisu As Integer,
                                     fromDate As Date,
                                     toDate As Date,
                                     gesshoFlg As Boolean,
                                     Optional kariKanjoKamoku As ZaiKanjoKamokuData = Nothing) As VZaiShiwakeDenpyoData
        ' Copies the entries of one position out of a bundle table into a fresh dataset, highest
        ' document number first. Nothing in gives Nothing out, and no matching rows give an empty
        ' dataset.
        Dim result As VZaiShiwakeDenpyoData = Nothing

        If Not value Is Nothing Then
            result = New VZaiShiwakeDenpyoData

            Dim resultSDRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = Nothing
            Dim filterStr As New Text.StringBuilder

            ' For opening entries the filter also requires the debit account to be the first
            ' account of kariKanjoKamoku; only that row's ID is used. Example with ID 501 at a
            ' normal position: (KariKamokuNaibuID = 501) AND DenpyoDate >= 'from' AND DenpyoDate
            ' <= 'to' AND (KessanKbn = '0' OR KessanKbn = '1').
            If gesshoFlg Then
                Dim loopFirstFlg As Boolean = False
                filterStr.Append("(")
                filterStr.Append("KariKamokuNaibuID = ")
                filterStr.Append(kariKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID)
                loopFirstFlg = True
                filterStr.Append(")")
            End If
            If filterStr.Length > 0 Then
                filterStr.Append(" AND ")
            End If

            filterStr.Append("DenpyoDate >= '")
            filterStr.Append(fromDate)
            filterStr.Append("' AND DenpyoDate <= '")
            filterStr.Append(toDate)
            filterStr.Append("' AND ")
            ' Position 13 keeps only settlement-division '2' entries. Positions 1 to 12 keep '0'
            ' or '1' entries within the dates.
            If tsukisu = 13 Then
                filterStr.Append(" KessanKbn = '2' ")
            Else
                filterStr.Append(" (KessanKbn = '0' OR KessanKbn = '1') ")
            End If

            ' Sorting by DenpyoNumber descending makes row 0 the highest-numbered entry, the one
            ' used as the single editable entry when only one remains.
            Dim rows() As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow = value.V_ZaiShiwakeDenpyo.Select(filterStr.ToString, "DenpyoNumber DESC")
            resultSDRow = Nothing
            For Each sourceRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow In rows
                resultSDRow = result.V_ZaiShiwakeDenpyo.NewV_ZaiShiwakeDenpyoRow
                ' The ItemArray copy makes each row independent of the bundle table. Amount
                ' overwrites by SetShohinTanaoroshiData then leave the bundle as it was fetched,
                ' and AcceptChanges marks the copies Unchanged.
                resultSDRow.ItemArray = sourceRow.ItemArray
                result.V_ZaiShiwakeDenpyo.AddV_ZaiShiwakeDenpyoRow(resultSDRow)
            Next
            result.AcceptChanges()

        End If

        Return result

    End Function

    ''' <summary>
    ''' 商品棚卸データ情報セットする関数
    ''' </summary>
    ''' <param name="logicData"></param>
    ''' <param name="dispData"></param>
    ''' <param name="gesshoGetsumatsuKbn"></param>
    ''' <param name="tsuki"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="shiwakeData"></param>
    ''' <param name="kingakuCalcFlg"></param>
    ''' <returns></returns>
    Private Function SetShohinTanaoroshiData(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                             dispData As ZaiSwJidoTanaoroshiKeisanData,
                                             gesshoGetsumatsuKbn As Integer,
                                             tsuki As Integer,
                                             tsukisu As Integer,
                                             shiwakeData As VZaiShiwakeDenpyoData,
                                             kingakuCalcFlg As Boolean
                                            ) As ZaiSwJidoTanaoroshiKeisanData

        ' Fills the opening (gesshoGetsumatsuKbn 0) or closing (1) part of dispData from the
        ' stored entries of the month and returns the same object. One entry is shown editable
        ' with state 1; several are summed and shown with state 2. Callers pass the dataset held
        ' in dispData itself, so amounts written below change what they display.
        Dim result As ZaiSwJidoTanaoroshiKeisanData = dispData

        '処理月
        result.ShoriTsuki = tsuki
        '月初・月末文字列
        If gesshoGetsumatsuKbn = 0 Then
            ' Only the label of the side being processed is set; the other side's label is left as
            ' it is.
            result.Gessho = GetGesshoGestumatsu(gesshoGetsumatsuKbn, tsukisu)
        Else
            result.Gestumatsu = GetGesshoGestumatsu(gesshoGetsumatsuKbn, tsukisu)
        End If
        '月次データ設定

        If Not shiwakeData Is Nothing Then

            ' An empty dataset changes nothing beyond the month and label. Callers send empty
            ' months to SetShohinTanaoroshiDataToCountZero instead.
            If shiwakeData.V_ZaiShiwakeDenpyo.Count > 0 Then

                If shiwakeData.V_ZaiShiwakeDenpyo.Count = 1 Then

                    '戻し仕訳の有無
                    Dim modoshiFlg As Boolean = False
                    'テキストを取得　前方のスペースを削除　先頭３桁
                    Dim bytes As Byte() = Text.Encoding.GetEncoding("Shift_JIS").GetBytes(shiwakeData.V_ZaiShiwakeDenpyo(0).Tekiyo)

                    Dim hasTekiyo As Boolean = False
                    ' Test for a generated entry. The description must be at least 6 bytes in
                    ' Shift_JIS and fail the HasCheckFullFront check on its first 3 bytes. The 4
                    ' bytes that MidB reads from byte position 3 must then equal 月・, two
                    ' double-byte characters. Generated descriptions look like ' 4月・戻し' or
                    ' '12月・自動計算', with the month right-aligned in two single-byte characters.
                    If (bytes.Length >= 6) AndAlso
                        ((Framework.Library.Strings.HasCheckFullFront(bytes, 3) = False)) Then

                        hasTekiyo = True

                        Dim substring As String = String.Empty
                        substring = Framework.Library.Strings.MidB(shiwakeData.V_ZaiShiwakeDenpyo(0).Tekiyo, 3, 4)
                        If substring.Equals("月・") Then
                            modoshiFlg = True
                        End If
                    End If

                    ' Opening side. With kingakuCalcFlg set, a generated entry gets a freshly
                    ' calculated amount and an entry keyed in by hand keeps its stored amount.
                    ' Without it, the entry takes DefaultGesshoTanaoroshiKingaku whatever its
                    ' origin.
                    If gesshoGetsumatsuKbn = 0 Then
                        result.GesshoDispState = 1
                        If kingakuCalcFlg Then
                            If modoshiFlg Then
                                result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).Kingaku =
                                GetTanaoroshiKingaku(logicData, dispData, gesshoGetsumatsuKbn, tsukisu)
                            End If
                        Else
                            result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).Kingaku = result.DefaultGesshoTanaoroshiKingaku
                        End If
                        result.GesshoTanaoroshiKingaku = result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).Kingaku

                        ' Origin label: XX when the amount is rejected, otherwise 自動 for a
                        ' generated entry and 発生 for an entry keyed in by hand.
                        If Not CheckTanaoroshiKingakuInput(result.GesshoShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).Kingaku, logicData.ShiwakeKingakuInput) Then
                            result.GesshoHasseiKbn = HasseiKbnXX
                        Else
                            If modoshiFlg Then
                                result.GesshoHasseiKbn = HasseiKbnJido
                            Else
                                result.GesshoHasseiKbn = HasseiKbnHassei
                            End If
                        End If
                    Else
                        result.GetsumatsuDispState = 1
                        ' The closing side recalculates a generated entry regardless of
                        ' kingakuCalcFlg, while an entry keyed in by hand keeps its stored amount.
                        If modoshiFlg Then
                            result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).Kingaku =
                            GetTanaoroshiKingaku(logicData, dispData, gesshoGetsumatsuKbn, tsukisu)
                        End If
                        result.GetsumatsuTanaoroshiKingaku = result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).Kingaku

                        If Not CheckTanaoroshiKingakuInput(result.GetsumatsuShiwakeDenpyo.V_ZaiShiwakeDenpyo(0).Kingaku, logicData.ShiwakeKingakuInput) Then
                            result.GetsumatsuHasseiKbn = HasseiKbnXX
                        Else
                            If modoshiFlg Then
                                result.GetsumatsuHasseiKbn = HasseiKbnJido
                            Else
                                result.GetsumatsuHasseiKbn = HasseiKbnHassei
                            End If
                        End If
                    End If
                Else
                    '値が複数存在
                    Dim totalKingaku As Decimal = 0
                    Dim hasseiKbn As String = ""

                    ' With several entries the amounts are summed, for example 100000 + 30000 +
                    ' (-5000) = 125000. They are labelled 不可 and get state 2, which
                    ' SaveShiwakeDenpyo does not write.
                    For Each shiwakeRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow In shiwakeData.V_ZaiShiwakeDenpyo
                        totalKingaku += shiwakeRow.Kingaku
                    Next

                    hasseiKbn = HasseiKbnFuka

                    If gesshoGetsumatsuKbn = 0 Then
                        result.GesshoTanaoroshiKingaku = totalKingaku
                        result.GesshoHasseiKbn = hasseiKbn
                        result.GesshoDispState = 2
                    Else
                        result.GetsumatsuTanaoroshiKingaku = totalKingaku
                        result.GetsumatsuHasseiKbn = hasseiKbn
                        result.GetsumatsuDispState = 2
                    End If

                End If

            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 商品データを月次データ件数ゼロの場合の処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="dispData"></param>
    ''' <param name="gesshoGetsumatsuKbn"></param>
    ''' <param name="tsuki"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="fromDate"></param>
    ''' <param name="toDate"></param>
    ''' <returns></returns>
    Private Function SetShohinTanaoroshiDataToCountZero(userContext As UserContextData,
                                                        logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                                        dispData As ZaiSwJidoTanaoroshiKeisanData,
                                                        gesshoGetsumatsuKbn As Integer,
                                                        tsuki As Integer,
                                                        tsukisu As Integer,
                                                        fromDate As Date,
                                                        toDate As Date,
                                                        kingakuCalcFlg As Boolean) _
                                        As ZaiSwJidoTanaoroshiKeisanData

        ' Creates in memory the entry for a month that has none. It fills identity, defaults,
        ' amount, document number, date, description, accounts and the tax split, then stores the
        ' entry as the only row of a new dataset with state NewCreate, which SaveShiwakeDenpyo
        ' inserts.
        Dim result As ZaiSwJidoTanaoroshiKeisanData = dispData

        '処理月
        result.ShoriTsuki = tsuki
        '月初・月末文字列
        If gesshoGetsumatsuKbn = 0 Then
            result.Gessho = GetGesshoGestumatsu(gesshoGetsumatsuKbn, tsukisu)
        Else
            result.Gestumatsu = GetGesshoGestumatsu(gesshoGetsumatsuKbn, tsukisu)
        End If

        '仕訳テーブル作成
        Dim shiwakeDs As New VZaiShiwakeDenpyoData

        Dim newRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow :
        newRow = shiwakeDs.V_ZaiShiwakeDenpyo.NewV_ZaiShiwakeDenpyoRow

        newRow.JimushoID = userContext.JimushoID
        newRow.NaibuID = userContext.Komonsaki.NaibuID
        ' A serial number of 0 marks the row as not yet stored; SaveShiwakeDenpyo assigns the real
        ' serial when it inserts.
        newRow.SerialNumber = NewCreate
        newRow.DeleteKbn = False


        Dim strKessanKbn As String
        ' Here the settlement division is keyed on tsuki, the month value: 13 gives '2', anything
        ' else '0'.
        If tsuki = 13 Then
            strKessanKbn = "2"
        Else
            strKessanKbn = "0"
        End If
        newRow.KessanKbn = strKessanKbn
        newRow.NaibuTorihikiKbn = False

        newRow.KariHojoNaibuID = 0
        newRow.SetKariBumonNaibuIDNull()

        newRow.KashiHojoNaibuID = 0
        newRow.SetKashiBumonNaibuIDNull()
        newRow.InputStyleKbn = "0"
        newRow.ModeKbn = "0"
        newRow.NTokureiName = String.Empty
        newRow.NIsZeigakuOverWrite = False
        ' The omit flag for tax entries is copied from row 0 of the basic info. The sub-accounts
        ' are 0 and the departments null, like the defaults in ConvertTannitsuDataRow.
        newRow.NIsZeigakuDenpyoOmit = logicData.ZaiBasicInfo.M_ZaiBasicInfo(0).NZeinukiOmitZeiShiwakeKbn

        ' Closing entries are always calculated. Opening entries are calculated only when
        ' kingakuCalcFlg is set; otherwise they take DefaultGesshoTanaoroshiKingaku.
        If kingakuCalcFlg Or gesshoGetsumatsuKbn = 1 Then
            newRow.Kingaku = GetTanaoroshiKingaku(logicData, dispData, gesshoGetsumatsuKbn, tsukisu)
        Else
            newRow.Kingaku = result.DefaultGesshoTanaoroshiKingaku
        End If

        '月初商品棚卸高

        If gesshoGetsumatsuKbn = 0 Then
            result.GesshoTanaoroshiKingaku = newRow.Kingaku
        Else
            result.GetsumatsuTanaoroshiKingaku = newRow.Kingaku
        End If

        ' Only an acceptable amount uses up a document number. Example: with MaxDenpyoNumber 57
        ' and both entries acceptable, the opening entry gets 58 and the closing entry 59, since
        ' the opening side is built first. An entry with a rejected amount gets no number.
        If CheckTanaoroshiKingakuInput(newRow.Kingaku, logicData.ShiwakeKingakuInput) Then
            result.MaxDenpyoNumber += 1
            newRow.DenpyoNumber = result.MaxDenpyoNumber
        End If

        '入力日付
        If gesshoGetsumatsuKbn = 0 Then
            ' The opening entry is dated on the month's first day and the closing entry on its
            ' last day. Format {0,2:##} pads the month string to two characters ('4' becomes '
            ' 4'), which keeps 月・ at the byte position SetShohinTanaoroshiData checks.
            newRow.DenpyoDate = fromDate
            '摘要
            newRow.Tekiyo = String.Format("{0,2:##}", tsuki.ToString) & GesshoTekiyo
        Else
            newRow.DenpyoDate = toDate
            '摘要
            newRow.Tekiyo = String.Format("{0,2:##}", tsuki.ToString) & GetsumatsuTekiyo
        End If

        Dim zaiShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        Dim shohizeiDBL As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        Dim ShohinKishuKamokuCode As Integer = 0
        Dim ShohinKishuKamokuName As String = ""
        Dim ShohinKishuHyojiName As String = ""
        Dim ShohinKishuKamokuNaibuID As Integer = 0
        ' Code, names and internal ID of each account come from row 0 of its lookup. An absent
        ' lookup leaves 0 and empty strings in the entry.
        If Not logicData.ShohinKishuTanaoroshidakaKanjoKamoku Is Nothing Then

            ShohinKishuKamokuCode = logicData.ShohinKishuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuCode
            ShohinKishuKamokuName = logicData.ShohinKishuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuName
            ShohinKishuHyojiName = logicData.ShohinKishuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).HyojiName
            ShohinKishuKamokuNaibuID = logicData.ShohinKishuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        Dim ShohinKimatsuKamokuCode As Integer = 0
        Dim ShohinKimatsuKamokuName As String = ""
        Dim ShohinKimatsuHyojiName As String = ""
        Dim ShohinKimatsuKamokuNaibuID As Integer = 0
        If Not logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku Is Nothing Then

            ShohinKimatsuKamokuCode = logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuCode
            ShohinKimatsuKamokuName = logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuName
            ShohinKimatsuHyojiName = logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).HyojiName
            ShohinKimatsuKamokuNaibuID = logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If
        Dim ShohinKamokuCodeB As Integer = 0
        Dim ShohinKamokuNameB As String = ""
        Dim ShohinHyojiNameB As String = ""
        Dim ShohinKamokuNaibuIDB As Integer = 0
        If Not logicData.ShohinKanjoKamoku Is Nothing Then

            ShohinKamokuCodeB = logicData.ShohinKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuCode
            ShohinKamokuNameB = logicData.ShohinKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuName
            ShohinHyojiNameB = logicData.ShohinKanjoKamoku.M_ZaiKanjoKamoku(0).HyojiName
            ShohinKamokuNaibuIDB = logicData.ShohinKanjoKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
        End If

        ' Opening entry: the debit is the opening-inventory account at position 1 and the
        ' closing-inventory account after that; the credit is merchandise. Closing entry: the
        ' debit is merchandise and the credit the closing-inventory account. These are the same
        ' pairs GetTableData searches by.
        If gesshoGetsumatsuKbn = 0 Then
            If tsukisu = 1 Then
                '借方科目コード
                newRow.KariKamokuCode = ShohinKishuKamokuCode
                '借方科目名
                newRow.KariKamokuName = ShohinKishuKamokuName
                '借方表示科目名
                newRow.KariHyojiName = ShohinKishuHyojiName
                '科目ID（借方）
                newRow.KariKamokuNaibuID = ShohinKishuKamokuNaibuID
            Else
                '借方科目コード
                newRow.KariKamokuCode = ShohinKimatsuKamokuCode
                '借方科目名
                newRow.KariKamokuName = ShohinKimatsuKamokuName
                '借方表示科目名
                newRow.KariHyojiName = ShohinKimatsuHyojiName
                '科目ID（借方）
                newRow.KariKamokuNaibuID = ShohinKimatsuKamokuNaibuID
            End If
            '貸方科目コード
            newRow.KashiKamokuCode = ShohinKamokuCodeB
            '貸方科目名
            newRow.KashiKamokuName = ShohinKamokuNameB
            '貸方表示科目名
            newRow.KashiHyojiName = ShohinHyojiNameB
            '科目ID（貸方）
            newRow.KashiKamokuNaibuID = ShohinKamokuNaibuIDB
        Else
            '借方科目コード
            newRow.KariKamokuCode = ShohinKamokuCodeB
            '借方科目名
            newRow.KariKamokuName = ShohinKamokuNameB
            '借方表示科目名
            newRow.KariHyojiName = ShohinHyojiNameB
            '科目ID（借方）
            newRow.KariKamokuNaibuID = ShohinKamokuNaibuIDB
            '貸方科目コード
            newRow.KashiKamokuCode = ShohinKimatsuKamokuCode
            '貸方科目名
            newRow.KashiKamokuName = ShohinKimatsuKamokuName
            '貸方表示科目名
            newRow.KashiHyojiName = ShohinKimatsuHyojiName
            '科目ID（貸方）
            newRow.KashiKamokuNaibuID = ShohinKimatsuKamokuNaibuID
        End If

        ' Tax divisions for both sides are resolved from the two account IDs, the date and the
        ' document number. They must be set on the row before the tax split runs, because the
        ' split reads them from the row.
        shohizeiDBL = GetShohizeiDataDefault(userContext, logicData, tsukisu,
                            newRow.DenpyoNumber, newRow.DenpyoDate,
                            newRow.KariKamokuNaibuID, newRow.KashiKamokuNaibuID)

        newRow.KariInputKbn = shohizeiDBL.KariInputKbn
        newRow.KariZeiritsuKbn = shohizeiDBL.KariZeiritsuKbn
        newRow.KariKazeiKbn = shohizeiDBL.KariKazeiKbn
        newRow.KashiInputKbn = shohizeiDBL.KashiInputKbn
        newRow.KashiZeiritsuKbn = shohizeiDBL.KashiZeiritsuKbn
        newRow.KashiKazeiKbn = shohizeiDBL.KashiKazeiKbn
        newRow.KariSeikyuKbn = shohizeiDBL.KariSeikyuKbn
        newRow.KashiSeikyuKbn = shohizeiDBL.KashiSeikyuKbn
        zaiShiwake = ZeigakuBunriToCountZero(userContext, newRow, logicData).CShiwakeDs.M_ZaiShiwakeDenpyo(0)

        ' Occurrence amounts and tax amounts of both sides come from row 0 of the split result;
        ' KariKingaku and KashiKingaku are set to null.
        newRow.SetKariKingakuNull()
        newRow.KariHasseigaku = zaiShiwake.KariHasseigaku
        newRow.KariKariUkeShohizei = zaiShiwake.KariKariUkeShohizei
        newRow.KariKariBaraiShohizei = zaiShiwake.KariKariBaraiShohizei
        newRow.SetKashiKingakuNull()
        newRow.KashiHasseigaku = zaiShiwake.KashiHasseigaku
        newRow.KashiKariUkeShohizei = zaiShiwake.KashiKariUkeShohizei
        newRow.KashiKariBaraiShohizei = zaiShiwake.KashiKariBaraiShohizei
        Dim hasseiKbn As String = ""
        ' A generated entry is labelled 自動 unless its amount is rejected, in which case it is
        ' labelled XX.
        If Not CheckTanaoroshiKingakuInput(newRow.Kingaku, logicData.ShiwakeKingakuInput) Then
            hasseiKbn = HasseiKbnXX
        Else
            hasseiKbn = HasseiKbnJido
        End If

        If gesshoGetsumatsuKbn = 0 Then
            result.GesshoHasseiKbn = hasseiKbn
        Else
            result.GetsumatsuHasseiKbn = hasseiKbn
        End If

        shiwakeDs.V_ZaiShiwakeDenpyo.AddV_ZaiShiwakeDenpyoRow(newRow)

        ' AcceptChanges leaves the new row Unchanged, so its state is carried only by the
        ' DispState values set below.
        shiwakeDs.AcceptChanges()

        If gesshoGetsumatsuKbn = 0 Then
            '月初商品棚卸高
            result.GesshoShiwakeDenpyo = shiwakeDs
            result.GesshoDispState = 0
        Else
            '月末商品棚卸高
            result.GetsumatsuShiwakeDenpyo = shiwakeDs
            result.GetsumatsuDispState = 0
        End If

        Return result

    End Function

    ''' <summary>
    ''' 月初・月末取得
    ''' </summary>
    ''' <param name="gesshoGetsumatsuKbn"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetGesshoGestumatsu(gesshoGetsumatsuKbn As Integer,
                                         tsukisu As Integer) As String

        ' Labels: the opening side is 期首 at position 1 and 月初 otherwise; the closing side is 期末 at
        ' position 13 and 月末 otherwise.
        Dim result As String = ""

        If gesshoGetsumatsuKbn = 0 Then

            If tsukisu = 1 Then
                result = "期首"
            Else
                result = "月初"
            End If
        Else
            If tsukisu = 13 Then
                result = "期末"
            Else
                result = "月末"
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 棚卸高を取得する
    ''' </summary>
    ''' <param name="logicData"></param>
    ''' <param name="dispData"></param>
    ''' <param name="gesshoGetsumatsuKbn"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetTanaoroshiKingaku(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                          dispData As ZaiSwJidoTanaoroshiKeisanData,
                                          gesshoGetsumatsuKbn As Integer,
                                          tsukisu As Integer) As Decimal
        ' The default opening amount at position 1 is the period-start balance of the merchandise
        ' accounts. Later it is the closing-inventory accounts' balance at the previous position
        ' plus their popup amount. The closing amount comes from GetGetsumatsuTanaoroshiKingaku.
        Dim result As Decimal = Nothing

        If gesshoGetsumatsuKbn = 0 Then
            If tsukisu = 1 Then
                result = GetGesshoTanaoroshiKingaku(logicData,
                                                    logicData.ShohinKanjoKamoku, tsukisu)
            Else
                result = GetGesshoTanaoroshiKingaku(logicData,
                                                    logicData.ShohinKimatsuTanaoroshidakaKanjoKamoku, tsukisu)
            End If
        Else
            result = GetGetsumatsuTanaoroshiKingaku(logicData, dispData, tsukisu)
        End If

        Return result

    End Function

    ''' <summary>
    ''' 月次データなしのパターンの消費税設定を取得する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="logicData"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="denpyoNumber"></param>
    ''' <param name="denpyoDate"></param>
    ''' <param name="kariKamokuNaibuID"></param>
    ''' <param name="kashiKamokuNaibuID"></param>
    ''' <returns></returns>
    Private Function GetShohizeiDataDefault(userContext As UserContextData,
                                            logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                            tsukisu As Integer,
                                            denpyoNumber As Integer,
                                            denpyoDate As Date,
                                            kariKamokuNaibuID As Integer,
                                            kashiKamokuNaibuID As Integer
                                            ) As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData

        ' Wraps a minimal entry in a dataset and asks the tax-division logic for the default
        ' divisions of both sides. The entry holds identity, a settlement division keyed on
        ' position 13, the document number, the date, both account IDs and sub-accounts of 0.
        Dim result As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = Nothing
        Dim ShohizeiBiz As New ZaiFw2ShohizeiKbnLogic

        Dim inputData As New ZaiFw2ShiwakeShohizeiKbnDefaultSetteiInputData

        '仕訳データ
        Dim zaiShiwakeDenpyo As New ZaiShiwakeDenpyoData
        Dim newRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow :
        newRow = zaiShiwakeDenpyo.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        newRow.JimushoID = userContext.JimushoID
        newRow.NaibuID = userContext.Komonsaki.NaibuID
        newRow.SerialNumber = NewCreate
        newRow.DeleteKbn = False

        If tsukisu = 13 Then
            newRow.KessanKbn = "2"
        Else
            newRow.KessanKbn = "0"
        End If

        newRow.NaibuTorihikiKbn = False
        newRow.DenpyoNumber = denpyoNumber
        newRow.DenpyoDate = denpyoDate
        newRow.KariKamokuNaibuID = kariKamokuNaibuID
        newRow.KariHojoNaibuID = 0
        newRow.KashiKamokuNaibuID = kashiKamokuNaibuID
        newRow.KashiHojoNaibuID = 0

        zaiShiwakeDenpyo.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(newRow)
        zaiShiwakeDenpyo.AcceptChanges()

        inputData.CShiwakeDs = zaiShiwakeDenpyo
        inputData.KazeiKbnDs = logicData.KazeiKbn
        inputData.KazeiKbnSetteiDs = logicData.KazeiKbnSettei
        inputData.KomonsakiInfoDs = logicData.KomonsakiInfo
        inputData.BasicInfoDs = logicData.ZaiBasicInfo
        result = ShohizeiBiz.GetShiwakeShohizeiKbnDefault(userContext, inputData)

        Return result

    End Function

    ''' <summary>
    ''' 前月度商品棚卸デフォルト高取得
    ''' </summary>
    ''' <param name="logicData"></param>
    ''' <param name="value"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetGesshoTanaoroshiKingaku(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                                value As ZaiKanjoKamokuData,
                                                tsukisu As Integer) As Decimal
        ' Sums over the balance rows of the given accounts. At position 1 it takes the
        ' period-start balance; otherwise the previous position's balance plus the bundle popup's
        ' DispZandaka for that account. Example at position 4: Zandaka3 120000 and a popup amount
        ' of 5000 give 125000. Nothing gives 0.
        Dim result As Decimal = Nothing

        If Not value Is Nothing Then
            Dim filterStr As String = GetKanjoKamokuSelectFilter(value)
            If filterStr.Length > 0 Then
                Dim rows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow :
                rows = logicData.KamokuZandaka.C_ZaiKamokuZandaka.Select(filterStr)

                For Each KamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In rows

                    Dim kishuZandaka As Decimal = 0
                    Dim gesshoDispZandaka As Decimal = 0

                    If tsukisu = 1 Then
                        kishuZandaka = KamokuRow.KishuZandaka
                    Else
                        kishuZandaka = GetZandaka(KamokuRow, tsukisu - 1)
                        gesshoDispZandaka = GetShiteiKamokuGenzaiZandaka(logicData, KamokuRow.KamokuNaibuID)
                    End If

                    result += kishuZandaka + gesshoDispZandaka
                Next
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 月末度商品棚卸デフォルト高取得
    ''' </summary>
    ''' <param name="logicData"></param>
    ''' <param name="dispData"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetGetsumatsuTanaoroshiKingaku(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                                    dispData As ZaiSwJidoTanaoroshiKeisanData,
                                                    tsukisu As Integer) As Decimal
        ' Closing-stock estimate: opening stock plus purchases, minus target sales times the cost
        ' ratio over 100, plus transfers and both inventory-loss figures, rounded down to whole
        ' units.
        Dim result As Decimal = 0
        Dim targetGesshoTanaoroshiKingaku As Decimal
        ' At position 1 the opening figure is the one already stored in dispData. Later positions
        ' use the opening-inventory accounts' month balance plus their popup amount from dispData.
        If tsukisu = 1 Then
            targetGesshoTanaoroshiKingaku = dispData.GesshoTanaoroshiKingaku
        Else
            targetGesshoTanaoroshiKingaku = GetZandaka(logicData,
                                                              logicData.ShohinKishuTanaoroshidakaKanjoKamoku,
                                                              tsukisu, True) +
                      GetSagakuZandaka(dispData, logicData.ShohinKishuTanaoroshidakaKanjoKamoku, tsukisu)
        End If


        Dim targetShiiredata As Decimal =
                GetZandaka(logicData, logicData.RangeShiiredakaKanjoKamoku, tsukisu, False)
        Dim genkaHiritsu As Decimal
        Dim targetTaishoUriage As Decimal =
                GetTaishoUriage(logicData, logicData.ShohinUriageKamoku, tsukisu)
        genkaHiritsu = logicData.ZaiBasicInfo.M_ZaiBasicInfo(0).GenkaHiritsu
        Dim targetTakanjoFurikaedaka As Decimal =
                GetZandaka(logicData, logicData.TakanjoFurikaedakaKanjoKamoku, tsukisu, False)
        Dim targetTanaoroshiGenmosonkin As Decimal =
                GetZandaka(logicData, logicData.TanaoroshiShisanGenmosonKanjoKamoku, tsukisu, False)
        Dim targetTanaoroshiHyokason As Decimal =
                GetZandaka(logicData, logicData.TanaoroshiShisanHyokasonKanjoKamoku, tsukisu, False)

        ' Example: opening 500000, purchases 300000, sales 333333 at ratio 65 (216666.45) and the
        ' other terms 0 give 583333.55, rounded down to 583333.
        result =
        Framework.Library.Math.RoundDown(
            targetGesshoTanaoroshiKingaku + targetShiiredata -
            (targetTaishoUriage * (genkaHiritsu / 100)) + targetTakanjoFurikaedaka + targetTanaoroshiGenmosonkin +
            targetTanaoroshiHyokason, 0)

        Return result

    End Function

    Private Function GetTaishoUriage(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                     value As CZaiShohinUriageKamokuData,
                                     tsukisu As Integer) As Decimal

        ' Sums the month balances of the selected sales accounts. No selected accounts give 0,
        ' because the empty filter skips the query.
        Dim result As Decimal = Nothing

        If Not value Is Nothing Then
            Dim filterStr As String = GetShohinUriageKamokuSelectFilter(value)
            If filterStr.Length > 0 Then

                Dim rows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow :
                rows = logicData.KamokuZandaka.C_ZaiKamokuZandaka.Select(filterStr)
                Dim Zandaka As Decimal
                For Each KamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In rows
                    Zandaka = GetZandaka(KamokuRow, tsukisu)
                    ' Rows marked 'M' are negated. Example: 400000 on a normal row and 20000 on an
                    ' 'M' row give 380000.
                    If "M".Equals(KamokuRow.TotalSeifuKbn) Then
                        Zandaka *= -1
                    End If
                    result += Zandaka


                Next
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 商品売上科目テーブルフィルター作成
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    Private Function GetShohinUriageKamokuSelectFilter(value As CZaiShohinUriageKamokuData) As String

        Dim filterStr As New Text.StringBuilder
        Dim loopFirstFlg As Boolean = False

        ' Builds an OR filter on KamokuNaibuID, for example (KamokuNaibuID = 10 OR KamokuNaibuID =
        ' 11). It returns an empty string for Nothing or no rows, which callers treat as no
        ' accounts.
        If value Is Nothing OrElse value.C_ZaiShohinUriageKamoku.Count = 0 Then Return filterStr.ToString

        filterStr.Append("(")
        Dim koumokuRow As CZaiShohinUriageKamokuData.C_ZaiShohinUriageKamokuRow

        For Each koumokuRow In value.C_ZaiShohinUriageKamoku
            If loopFirstFlg Then
                filterStr.Append(" OR ")
            End If
            filterStr.Append("KamokuNaibuID = ")
            filterStr.Append(koumokuRow.ShohinUriageKamokuNaibuID)
            loopFirstFlg = True
        Next

        filterStr.Append(")")

        Return filterStr.ToString

    End Function

    ''' <summary>
    ''' 指定科目現在残高取得
    ''' </summary>
    ''' <param name="logicData"></param>
    ''' <param name="kamokuNaibuID"></param>
    ''' <returns></returns>
    Private Function GetShiteiKamokuGenzaiZandaka(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                                  kamokuNaibuID As Integer) As Decimal
        ' Reads the bundle's popup (logicData.ZandakaPopup), not the one in dispData. The result
        ' is 0 unless exactly one popup row has this account.
        Dim result As Decimal = Nothing
        Dim filterStr As String = "KamokuNaibuID = " & kamokuNaibuID.ToString

        Dim rows() As CZaiZandakaPopupData.C_ZaiZandakaPopupRow :
        rows = logicData.ZandakaPopup.C_ZaiZandakaPopup.Select(filterStr)

        If rows.Length = 1 Then
            result = rows(0).DispZandaka
        End If

        Return result

    End Function

    ''' <summary>
    ''' 残高取得
    ''' </summary>
    ''' <param name="logicData"></param>
    ''' <param name="value"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetZandaka(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                value As ZaiKanjoKamokuData,
                                tsukisu As Integer,
                                tanitsuKamokuFlg As Boolean) As Decimal

        ' Sums the month column of every balance row whose account is in value. Rows marked 'M'
        ' are negated only when tanitsuKamokuFlg is False. Example with rows of 300000 and an 'M'
        ' 10000: False gives 290000 and True gives 310000.
        Dim result As Decimal = Nothing

        If Not value Is Nothing Then
            Dim filterStr As String = GetKanjoKamokuSelectFilter(value)
            If filterStr.Length > 0 Then
                Dim rows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow :
                rows = logicData.KamokuZandaka.C_ZaiKamokuZandaka.Select(filterStr)
                Dim Zandaka As Decimal
                For Each KamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In rows
                    Zandaka = GetZandaka(KamokuRow, tsukisu)
                    ' With no matching balance rows, or when value is Nothing, the result stays at
                    ' Decimal's default of 0.
                    If tanitsuKamokuFlg = False AndAlso
                        "M".Equals(KamokuRow.TotalSeifuKbn) Then
                        Zandaka *= -1
                    End If
                    result += Zandaka
                Next
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 勘定科目テーブルフィルター
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    Private Function GetKanjoKamokuSelectFilter(value As ZaiKanjoKamokuData) As String

        ' Same OR filter form as the sales version, but the parentheses are always added, so the
        ' result is never empty.
        Dim filterStr As New Text.StringBuilder
        Dim loopFirstFlg As Boolean = False

        filterStr.Append("(")
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        For Each kamokuRow In value.M_ZaiKanjoKamoku
            If loopFirstFlg Then
                filterStr.Append(" OR ")
            End If
            filterStr.Append("KamokuNaibuID = ")
            filterStr.Append(kamokuRow.KamokuNaibuID)
            loopFirstFlg = True
        Next

        filterStr.Append(")")

        Return filterStr.ToString

    End Function


    ''' <summary>
    ''' Dbテーブルの内容をもとに金額のTOTALを行う
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    Private Function GetSagakuZandaka(dispData As ZaiSwJidoTanaoroshiKeisanData,
                                     value As ZaiKanjoKamokuData,
                                     tsukisu As Integer) As Decimal

        ' Adds up DispZandaka of the popup rows in dispData for the given accounts.
        ' CalcZaimuZandaka and the closing estimate add this amount on top of the stored balances.
        Dim result As Decimal = Nothing

        If Not value Is Nothing Then
            Dim filterStr As String = GetKanjoKamokuSelectFilter(value)

            If filterStr.Length > 0 Then

                Dim rows() As CZaiZandakaPopupData.C_ZaiZandakaPopupRow :
                rows = dispData.ZandakaPopup.C_ZaiZandakaPopup.Select(filterStr)
                Dim dispZandaka As Decimal
                For Each loRow As CZaiZandakaPopupData.C_ZaiZandakaPopupRow In rows
                    dispZandaka = loRow.DispZandaka
                    result += dispZandaka

                Next
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' 単一合計残高取得
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetZandaka(value As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow,
                                tsukisu As Integer) As Decimal

        ' Picks Zandaka1 to Zandaka13 by position; any other position returns 0.
        Dim result As Decimal = 0

        Select Case tsukisu
            Case 1
                result = value.Zandaka1
            Case 2
                result = value.Zandaka2
            Case 3
                result = value.Zandaka3
            Case 4
                result = value.Zandaka4
            Case 5
                result = value.Zandaka5
            Case 6
                result = value.Zandaka6
            Case 7
                result = value.Zandaka7
            Case 8
                result = value.Zandaka8
            Case 9
                result = value.Zandaka9
            Case 10
                result = value.Zandaka10
            Case 11
                result = value.Zandaka11
            Case 12
                result = value.Zandaka12
            Case 13
                result = value.Zandaka13
        End Select

        Return result

    End Function

    ''' <summary>
    ''' 合計残高取得
    ''' </summary>
    ''' <param name="logicData"></param>
    ''' <param name="value"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetGokeiZandaka(logicData As ZaiSwJidoTanaoroshiKeisanLogicData,
                                     value As ZaiGokeiKamokuData,
                                     tsukisu As Integer) As Decimal

        ' Sums the month columns of the total-account balance rows that match the first total
        ' account of value, with no sign handling. Nothing gives 0.
        Dim result As Decimal = Nothing

        If Not value Is Nothing Then
            Dim filterStr As String = GetGokeiKamokuSelectFilter(value)
            If filterStr.Length > 0 Then
                Dim rows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow :
                rows = logicData.GokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.Select(filterStr)
                Dim Zandaka As Decimal
                For Each KamokuRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow In rows
                    Zandaka = GetGokeiZandaka(KamokuRow, tsukisu)
                    result += Zandaka
                Next
            End If
        End If

        Return result

    End Function

    ''' <summary>
    ''' 合計科目残高テーブルフィルター作成
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    Private Function GetGokeiKamokuSelectFilter(value As ZaiGokeiKamokuData) As String

        ' Uses only row 0's GokeiNaibuID, for example (GokeiNaibuID = 7); any further rows of
        ' value are not part of the filter.
        Dim filterStr As New Text.StringBuilder
        Dim loopFirstFlg As Boolean = False

        filterStr.Append("(")
        filterStr.Append("GokeiNaibuID = ")
        filterStr.Append(value.M_ZaiGokeiKamoku(0).GokeiNaibuID)
        loopFirstFlg = True

        filterStr.Append(")")

        Return filterStr.ToString

    End Function

    ''' <summary>
    ''' 単一合計残高取得
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    Private Function GetGokeiZandaka(value As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow,
                                tsukisu As Integer) As Decimal

        ' The same position-to-column mapping for total accounts; a position outside 1 to 13 gives
        ' 0.
        Dim result As Decimal = Nothing

        Select Case tsukisu
            Case 1
                result = value.Zandaka1
            Case 2
                result = value.Zandaka2
            Case 3
                result = value.Zandaka3
            Case 4
                result = value.Zandaka4
            Case 5
                result = value.Zandaka5
            Case 6
                result = value.Zandaka6
            Case 7
                result = value.Zandaka7
            Case 8
                result = value.Zandaka8
            Case 9
                result = value.Zandaka9
            Case 10
                result = value.Zandaka10
            Case 11
                result = value.Zandaka11
            Case 12
                result = value.Zandaka12
            Case 13
                result = value.Zandaka13
        End Select

        Return result

    End Function

    ''' <summary>
    ''' 保存用データへデータロウを設定をするコード
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="value"></param>
    ''' <returns></returns>
    Private Function ConvertSaveDataRow(userContext As UserContextData,
                                       value As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow _
                                       ) _
                           As ZaiShiwakeDenpyoData

        ' Copies every N-prefixed field of the display row into a new stored-entry row. Office and
        ' client IDs always come from the user context rather than the row. The row is the only
        ' one in the returned dataset, and AcceptChanges marks it Unchanged.
        Dim result As ZaiShiwakeDenpyoData = New ZaiShiwakeDenpyoData
        Dim shiwakeDac As New ZaiSwShiwakeDenpyoDac

        Dim zaiShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow :
            zaiShiwake = result.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow
        zaiShiwake.JimushoID = userContext.JimushoID
        zaiShiwake.NaibuID = userContext.Komonsaki.NaibuID
        zaiShiwake.NSerialNumber = value.NSerialNumber
        zaiShiwake.NDeleteKbn = value.NDeleteKbn
        zaiShiwake.NKessanKbn = value.NKessanKbn
        zaiShiwake.NNaibuTorihikiKbn = value.NNaibuTorihikiKbn
        zaiShiwake.NInputSortNumber = value.NInputSortNumber
        zaiShiwake.NDenpyoNumber = value.NDenpyoNumber
        zaiShiwake.NDenpyoDate = value.NDenpyoDate

        zaiShiwake.NKariKamokuNaibuID = value.NKariKamokuNaibuID
        zaiShiwake.NKariHojoNaibuID = value.NKariHojoNaibuID
        zaiShiwake.NKariBumonNaibuID = value.NKariBumonNaibuID
        zaiShiwake.NKariKingaku = value.NKariKingaku
        zaiShiwake.NKariHasseigaku = value.NKariHasseigaku
        zaiShiwake.NKariKariUkeShohizei = value.NKariKariUkeShohizei
        zaiShiwake.NKariKariBaraiShohizei = value.NKariKariBaraiShohizei
        zaiShiwake.NKariInputKbn = value.NKariInputKbn
        zaiShiwake.NKariZeiritsuKbn = value.NKariZeiritsuKbn
        zaiShiwake.NKariKazeiKbn = value.NKariKazeiKbn
        zaiShiwake.NKariSeikyuKbn = value.NKariSeikyuKbn
        zaiShiwake.NKashiKamokuNaibuID = value.NKashiKamokuNaibuID
        zaiShiwake.NKashiHojoNaibuID = value.NKashiHojoNaibuID
        zaiShiwake.NKashiBumonNaibuID = value.NKashiBumonNaibuID
        zaiShiwake.NKashiKingaku = value.NKashiKingaku
        zaiShiwake.NKashiHasseigaku = value.NKashiHasseigaku
        zaiShiwake.NKashiKariUkeShohizei = value.NKashiKariUkeShohizei
        zaiShiwake.NKashiKariBaraiShohizei = value.NKashiKariBaraiShohizei
        zaiShiwake.NKashiInputKbn = value.NKashiInputKbn
        zaiShiwake.NKashiZeiritsuKbn = value.NKashiZeiritsuKbn
        zaiShiwake.NKashiKazeiKbn = value.NKashiKazeiKbn
        zaiShiwake.NKashiSeikyuKbn = value.NKashiSeikyuKbn
        zaiShiwake.NKingaku = value.NKingaku
        zaiShiwake.NTekiyo = value.NTekiyo
        zaiShiwake.NKakuninMarkNaibuID = value.NKakuninMarkNaibuID
        zaiShiwake.NInputStyleKbn = value.NInputStyleKbn
        zaiShiwake.NModeKbn = value.NModeKbn
        zaiShiwake.NTokureiName = value.NTokureiName
        zaiShiwake.NIsZeigakuOverWrite = value.NIsZeigakuOverWrite
        zaiShiwake.NIsZeigakuDenpyoOmit = value.NIsZeigakuDenpyoOmit

        result.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(zaiShiwake)
        result.AcceptChanges()

        Return result

    End Function

    ''' <summary>
    ''' 棚卸作業の金額入力をチェックする
    ''' </summary>
    ''' <param name="shiwakeKingakuInputData"></param>
    ''' <returns></returns>
    Private Function CheckTanaoroshiKingakuInput(targetKingaku As Decimal,
                                                 shiwakeKingakuInputData As ZaiFwShiwakeKingakuInputControlData) As Boolean


        ' Positive amounts are always acceptable. Zero is acceptable only when zero input is
        ' allowed, and negatives only when minus input is allowed. Example: -100 with minus input
        ' disallowed gives False.
        If targetKingaku = 0 AndAlso shiwakeKingakuInputData.ShiwakeKingakuZeroInputKbn = False Then
            Return False
        End If

        If targetKingaku < 0 AndAlso shiwakeKingakuInputData.ShiwakeKingakuMinusInputKbn = False Then
            Return False
        End If

        Return True

    End Function

    Private Function ZeigakuBunriToCountZero(userContext As UserContextData,
                                              pramRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow,
                                             logicData As ZaiSwJidoTanaoroshiKeisanLogicData) As ZaiFw2ZeigakuShiwakeBunriOutputData

        ' Copies the generated entry's identity, division, account, tax-division, amount and text
        ' fields into the journal dataset of the tax-split input. It leaves out the occurrence
        ' amounts and tax amounts, which the split itself produces.
        Dim inputData As New ZaiFw2ZeigakuShiwakeBunriInputData
        Dim zaiShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

        zaiShiwake.NJimushoID = pramRow.NJimushoID
        zaiShiwake.NNaibuID = pramRow.NNaibuID
        zaiShiwake.NSerialNumber = pramRow.NSerialNumber
        zaiShiwake.NDeleteKbn = pramRow.NDeleteKbn
        zaiShiwake.NKessanKbn = pramRow.NKessanKbn
        zaiShiwake.NNaibuTorihikiKbn = pramRow.NNaibuTorihikiKbn
        zaiShiwake.NInputSortNumber = pramRow.NInputSortNumber
        zaiShiwake.NDenpyoNumber = pramRow.NDenpyoNumber
        zaiShiwake.NDenpyoDate = pramRow.NDenpyoDate
        zaiShiwake.NKariKamokuNaibuID = pramRow.NKariKamokuNaibuID
        zaiShiwake.NKariHojoNaibuID = pramRow.NKariHojoNaibuID
        zaiShiwake.NKariBumonNaibuID = pramRow.NKariBumonNaibuID
        zaiShiwake.NKariInputKbn = pramRow.NKariInputKbn
        zaiShiwake.NKariZeiritsuKbn = pramRow.NKariZeiritsuKbn
        zaiShiwake.NKariKazeiKbn = pramRow.NKariKazeiKbn
        zaiShiwake.NKariSeikyuKbn = pramRow.NKariSeikyuKbn
        zaiShiwake.NKashiKamokuNaibuID = pramRow.NKashiKamokuNaibuID
        zaiShiwake.NKashiHojoNaibuID = pramRow.NKashiHojoNaibuID
        zaiShiwake.NKashiBumonNaibuID = pramRow.NKashiBumonNaibuID
        zaiShiwake.NKashiInputKbn = pramRow.NKashiInputKbn
        zaiShiwake.NKashiZeiritsuKbn = pramRow.NKashiZeiritsuKbn
        zaiShiwake.NKashiKazeiKbn = pramRow.NKashiKazeiKbn
        zaiShiwake.NKashiSeikyuKbn = pramRow.NKashiSeikyuKbn
        zaiShiwake.NKingaku = pramRow.NKingaku
        zaiShiwake.NTekiyo = pramRow.NTekiyo
        zaiShiwake.NKakuninMarkNaibuID = pramRow.NKakuninMarkNaibuID

        zaiShiwake.NInputStyleKbn = pramRow.NInputStyleKbn
        zaiShiwake.NModeKbn = pramRow.NModeKbn
        zaiShiwake.NTokureiName = pramRow.NTokureiName
        zaiShiwake.NIsZeigakuOverWrite = pramRow.NIsZeigakuOverWrite
        zaiShiwake.NIsZeigakuDenpyoOmit = pramRow.NIsZeigakuDenpyoOmit

        inputData.CShiwakeDs.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(zaiShiwake)
        inputData.KazeiKbnDs = logicData.KazeiKbn
        inputData.CmmKomonsakiDs = logicData.KomonsakiInfo
        inputData.ZaiBasicInfoDs = logicData.ZaiBasicInfo
        inputData.ZaiZeiritsuDs = logicData.Zeiritsu
        inputData.ShoriKbn = 0
        Dim bizLogic As New ZaiFw2ZeigakuShiwakeBunriLogic

        ' The split runs with ShoriKbn 0, using the bundle's account table, early consumption-tax
        ' info and consumption-tax account IDs. SetShohinTanaoroshiDataToCountZero reads row 0 of
        ' the returned CShiwakeDs.
        Dim result As ZaiFw2ZeigakuShiwakeBunriOutputData = bizLogic.ZeigakuShiwakeBunriDBLess(
                    userContext, inputData, logicData.KanjoKamokuData, logicData.KomonsakiEarlyShohizeiInfo,
                    logicData.KariukeShohizeiNaibuID, logicData.KaribaraiShohizeiNaibuID)

        Return result

    End Function

#End Region

#End Region

End Class
