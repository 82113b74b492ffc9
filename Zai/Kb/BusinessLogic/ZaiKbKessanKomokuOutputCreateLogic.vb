' Builds the printable data for a business-diagnosis report on closing items: one header row, one
' detail row of amounts and headcount, and the output style data set. CreateReportData drives the
' work. GetData loads the headcount rows and the account and classification master rows for each
' report item into fields. SetHeaderData formats the client name, fiscal period, submission date
' and unit label. SetMeisaiData fetches balance data sets, sums each item through
' SumKamokuZandakaKin, scales every amount with SetKinTani and fills the detail row. The steps
' share state only through instance fields, so GetData must run before SetMeisaiData, and
' SetMeisaiData must run before outputFlag is read.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' Builds the header and one detail row for the business-diagnosis report. Figures are current and
''' prior-period balance-sheet and income-statement amounts plus headcount, scaled to the chosen
''' unit. The instance keeps all amounts in fields between steps, so CreateReportData runs the steps
''' in a fixed order.
''' </summary>
Public Class ZaiKbKessanKomokuOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' This is the prefix of the month balance column name. The month count is appended, and for
    ''' the non-closing variant ItemNameNashi as well.
    ''' </summary>
    Const ItemName As String = "Zandaka"
    ''' <summary>
    ''' This suffix selects the balance column used when kessanShiwakeKbn is 0.
    ''' </summary>
    Const ItemNameNashi As String = "KessanNashi"

    '帳票スタイル情報管理
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' Holds a single style row chosen by CreateReportData. SetHeaderData reads only its two
    ''' diagnosis category names from it.
    ''' </summary>
    Private outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    '保存情報管理
    Private zenshaNinzuData As ZaiZenshaNinzuData
    ''' <summary>
    ''' Filtered headcount rows set by GetData. SetMeisaiData reads them to add up Tsuki13 for the
    ''' Ninzu column, so this array must be assigned before the detail row is built.
    ''' </summary>
    Private zenshaNinzuDataRow() As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow

    '勘定科目残高情報管理
    Private kamokuZandakaDataRangeUketoritegata As ZaiKanjoKamokuData
    ''' <summary>
    ''' Each Range pair below holds a master lookup result and the row array taken from it. The
    ''' array is the list of accounts that make up one report item. SetMeisaiData passes the whole
    ''' array to GetKamokuZandakaKin, so the balances of every account in it are added together. The
    ''' array stays Nothing when the lookup returned Nothing.
    ''' </summary>
    Private kamokuZandakaDataRowRangeUketoritegata() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeUrikakekin As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeUrikakekin() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeTochi As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeTochi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeTankiKariirekinShasai As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeTankiKariirekinShasai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeChokiKariirekinShasai As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeChokiKariirekinShasai() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeUketoriRisoku As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeUketoriRisoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeShiharaiRisoku As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeShiharaiRisoku() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeGenkaShokyakuhi As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeGenkaShokyakuhi() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeWaribikiTegata As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeWaribikiTegata() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    Private kamokuZandakaDataRangeUragakiTegata As ZaiKanjoKamokuData
    Private kamokuZandakaDataRowRangeUragakiTegata() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
    '勘定科目（合計）残高情報管理
    Private kamokuZandakaDataRyudoShisan As ZaiGokeiKamokuData
    ''' <summary>
    ''' Each classification pair below is used only through element 0 of its row array. That row's
    ''' GokeiNaibuID selects the matching total rows in gokeiKamokuZandakaData1 for the current
    ''' period, and for three items in gokeiKamokuZandakaData2 for the prior period.
    ''' </summary>
    Private kamokuZandakaDataRowRyudoShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataGenkinYokin As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowGenkinYokin() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataTanaoroshiShisan As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowTanaoroshiShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataKoteiShisan As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowKoteiShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataYukeiKoteiShisan As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowYukeiKoteiShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataShisan As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataRyudoFusai As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowRyudoFusai() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataJunShisan As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowJunShisan() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataJunUriage As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowJunUriage() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataUriageSoSoneki As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowUriageSoSoneki() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataEigyoSonneki As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowEigyoSonneki() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
    Private kamokuZandakaDataKeijoSoneki As ZaiGokeiKamokuData
    Private kamokuZandakaDataRowKeijoSoneki() As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow

    'ZaiTsukisuに関する情報
    Private tsukisuData As CZaiTsukisuData
    ''' <summary>
    ''' Month-count rows filtered in SetHeaderData. Only the first matching row is read, and only
    ''' its KikanTo, which becomes the submission date in the header.
    ''' </summary>
    Private tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow

    '帳票出力用データを取得する際に使用するデータセット
    Private kamokuZandakaData As CZaiKamokuZandakaData
    ''' <summary>
    ''' Fetched with argument 1 and read only by GetGokeiKamokuZandakaKinTouki, so it supplies every
    ''' current-period classification total.
    ''' </summary>
    Private gokeiKamokuZandakaData1 As CZaiGokeiKamokuZandakaData
    ''' <summary>
    ''' Fetched with argument 2 and read only by GetGokeiKamokuZandakaKinZenki, so it supplies the
    ''' three prior-period totals: assets, net assets and net sales.
    ''' </summary>
    Private gokeiKamokuZandakaData2 As CZaiGokeiKamokuZandakaData

    '勘定科目（総計）（残高）その他金額を分類（範囲）ごとに格納する変数を用意
    Private kinRangeUketoritegata As Decimal = 0         '受取手形
    ''' <summary>
    ''' These amounts start at 0 and keep that value when their row array is Nothing. SetMeisaiData
    ''' first stores the summed amount in yen, and SetKinTani then overwrites each one with its
    ''' scaled value. From that point on they hold report units, not yen.
    ''' </summary>
    Private kinRangeUrikakekin As Decimal = 0            '売掛金
    Private kinRangeTochi As Decimal = 0                 '土地
    Private kinRangeTankiKariirekinShasai As Decimal = 0 '短期借入金及び社債
    Private kinRangeChokiKariirekinShasai As Decimal = 0 '長期借入金及び社債
    Private kinRangeUketoriRisoku As Decimal = 0         '受取利息
    Private kinRangeShiharaiRisoku As Decimal = 0        '支払利息
    Private kinRangeGenkaShokyakuhi As Decimal = 0       '減価償却費
    Private kinRangeWaribikiTegata As Decimal = 0        '割引手形
    Private kinRangeUragakiTegata As Decimal = 0         '裏書手形

    '勘定科目（総計）（残高）その他金額を分類ごとに格納する変数を用意
    '貸借対照表
    Private kinRyudoShisan As Decimal = 0               '流動資産
    ''' <summary>
    ''' Classification totals follow the same life cycle as the range amounts above. They are filled
    ''' in by GetGokeiKamokuZandakaKinTouki and then scaled in place by SetKinTani.
    ''' </summary>
    Private kinGenkinYokin As Decimal = 0               '現金預金
    Private kinTanaoroshiShisan As Decimal = 0          '棚卸資産
    Private kinKoteiShisan As Decimal = 0               '固定資産
    Private kinYukeiKoteiShisan As Decimal = 0          '有形固定資産
    Private kinShisan As Decimal = 0                    '資産計
    Private kinRyudoFusai As Decimal = 0                '流動負債
    Private kinJunShisan As Decimal = 0                 '純資産
    '損益計算書
    Private kinJunUriage As Decimal = 0                 '純売上高
    Private kinUriageSoSoneki As Decimal = 0            '売上総利益（損失）
    Private kinEigyoSonneki As Decimal = 0              '営業利益（損失）
    Private kinKeijoSoneki As Decimal = 0               '経常利益（損失）
    '貸借対照表（前期）
    Private kinShisanZenki As Decimal = 0               '資産（前期）
    ''' <summary>
    ''' Only assets, net assets and net sales have prior-period counterparts. They are read from the
    ''' second total data set with the same month column and sign rule as the current figures.
    ''' </summary>
    Private kinJunShisanZenki As Decimal = 0            '純資産（前期）
    '損益計算書（前期）
    Private kinJunUriageZenki As Decimal = 0            '純売上高（前期）

    '出力データ取得フラグ(印字する値が存在しない場合False)
    Private outputFlag As Boolean = True

    '***************************************************************************
    '*機能:帳票出力用データを作成する
    '*引数:userContext:ログインユーザー情報
    '*　　:tsukisu:月数
    '*　　:kessanShiwakeKbn:決算仕訳識別
    '*　　:kingakuTanni:金額単位
    '*戻値:帳票によって異なる(任意のクラスを格納する)
    '***************************************************************************
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, kingakuTanni As Integer) _
     As ZaiKbKessanKomokuOutputResultData
        ' One result object carries the header data set, the detail data set, the style data set
        ' and the output flag back to the caller.
        Dim resultData As New ZaiKbKessanKomokuOutputResultData

        'データ取得処理
        GetData(userContext)

        ' Style data is selected by the office ID and the client internal ID, the same key pair
        ' GetData uses for the headcount data.
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac

        '帳票スタイル情報の取得
        outputStyleData = DirectCast(zaiOutputStyleDac.SelectInfo(userContext.JimushoID, _
                                                                   userContext.Komonsaki.NaibuID, _
                                                                   Nothing, Nothing, 0), _
                                                                   ZaiOutputStyleData)
        ' The first style row supplies the diagnosis category names for the header. At least one
        ' style row must exist, and this must be loaded before SetHeaderData reads
        ' outputStyleDataRow.
        outputStyleDataRow = outputStyleData.M_ZaiOutputStyle(0)

        '設定されているデータを元に対応している情報を取得
        '=>帳票対象データに該当する値を設定
        resultData.ZaiKessanKomokuHeaderDs = SetHeaderData(userContext, tsukisu, kingakuTanni)
        ' SetHeaderData does not depend on any amounts, so its position relative to this call does
        ' not matter. This call, however, depends on the master row arrays loaded by GetData, and
        ' it must run before the flag test below.
        resultData.ZaiKessanKomokuMeisaiDs = SetMeisaiData(userContext, tsukisu, kessanShiwakeKbn, kingakuTanni)

        ' SetMeisaiData must run before this check, because that is where outputFlag can be
        ' cleared.
        If outputFlag = True Then
            ' OutputDataFlg just mirrors outputFlag. It is False only when every scaled amount
            ' tested in SetMeisaiData came out as 0.
            resultData.OutputDataFlg = True
        Else
            resultData.OutputDataFlg = False
        End If

        '帳票出力オプション設定
        resultData.OutputStyleDs = outputStyleData

        ' The whole style data set is returned, not just the first row, so the caller can read any
        ' style option it needs.
        Return resultData

    End Function

    '***************************************************************************
    '*機能:データ取得
    '*引数:ユーザコンテキスト情報
    '*戻値:なし
    '***************************************************************************
    Private Sub GetData(ByVal userContext As UserContextData)

        '選択されている総員数の年度の保存情報を取得(休職を除く)
        Dim zenshaNinzuDac As New Zai.Fw2.DataAccess.ZaiFw2ZenshaNinzuDac
        ' Headcount data is loaded from the second framework's data access class, keyed by office
        ' ID and client internal ID. It is narrowed right below.
        zenshaNinzuData = DirectCast(zenshaNinzuDac.SelectInfo(userContext.JimushoID, _
                                                             userContext.Komonsaki.NaibuID, _
                                                             Nothing, Nothing, 0), _
                                                             ZaiZenshaNinzuData)
        ' Only rows with Kikbn '1' are kept, and these are the only rows the headcount sums.
        zenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '1'"),  _
                                                                           ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        '必要と思われるマスタ類の取得(勘定科目)
        Dim kamokuLogic As New ZaiFwKanjoKamokuLogic

        '科目分類に使用するマスタから科目分類IDの取得
        '(6-1)貸借対照表(1)
        kamokuZandakaDataRangeUketoritegata = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUketoritegata")
        ' When the lookup returns Nothing, the row array stays Nothing. That is the signal
        ' SetMeisaiData uses to skip this amount and leave it at 0.
        If kamokuZandakaDataRangeUketoritegata IsNot Nothing Then
            ' DataTable.Select with no filter returns every row of the table, so every account
            ' that the lookup returned belongs to this report item.
            kamokuZandakaDataRowRangeUketoritegata = _
                        DirectCast(kamokuZandakaDataRangeUketoritegata.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        ' The blocks that follow repeat the same pattern. Each one passes its own element
        ' identifier to the lookup and fills the matching field pair.
        kamokuZandakaDataRangeUrikakekin = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUrikakekin")
        If kamokuZandakaDataRangeUrikakekin IsNot Nothing Then
            kamokuZandakaDataRowRangeUrikakekin = _
                        DirectCast(kamokuZandakaDataRangeUrikakekin.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        kamokuZandakaDataRangeTochi = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeTochi")
        If kamokuZandakaDataRangeTochi IsNot Nothing Then
            kamokuZandakaDataRowRangeTochi = _
                        DirectCast(kamokuZandakaDataRangeTochi.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        kamokuZandakaDataRangeTankiKariirekinShasai = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeTankiKariirekinShasai")
        If kamokuZandakaDataRangeTankiKariirekinShasai IsNot Nothing Then
            kamokuZandakaDataRowRangeTankiKariirekinShasai = _
                        DirectCast(kamokuZandakaDataRangeTankiKariirekinShasai.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        kamokuZandakaDataRangeChokiKariirekinShasai = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeChokiKariirekinShasai")
        If kamokuZandakaDataRangeChokiKariirekinShasai IsNot Nothing Then
            kamokuZandakaDataRowRangeChokiKariirekinShasai = _
                        DirectCast(kamokuZandakaDataRangeChokiKariirekinShasai.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '(2)損益計算書(2)
        kamokuZandakaDataRangeUketoriRisoku = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeKsInputUketoriRisoku")
        ' This lookup uses the identifier "RangeKsInputUketoriRisoku", while the other range items
        ' use "Range" plus their own name. Whatever it returns is still summed into
        ' kinRangeUketoriRisoku.
        If kamokuZandakaDataRangeUketoriRisoku IsNot Nothing Then
            kamokuZandakaDataRowRangeUketoriRisoku = _
                        DirectCast(kamokuZandakaDataRangeUketoriRisoku.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        kamokuZandakaDataRangeShiharaiRisoku = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeShiharaiRisoku")
        If kamokuZandakaDataRangeShiharaiRisoku IsNot Nothing Then
            kamokuZandakaDataRowRangeShiharaiRisoku = _
                        DirectCast(kamokuZandakaDataRangeShiharaiRisoku.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        kamokuZandakaDataRangeGenkaShokyakuhi = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeGenkaShokyakuhi")
        If kamokuZandakaDataRangeGenkaShokyakuhi IsNot Nothing Then
            kamokuZandakaDataRowRangeGenkaShokyakuhi = _
                        DirectCast(kamokuZandakaDataRangeGenkaShokyakuhi.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If
        '(7-6)(3)後半の割引手形、裏書手形保管手形の取得用記述
        kamokuZandakaDataRangeWaribikiTegata = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeWaribikiTegata")
        ' Discounted and endorsed notes get their own account lists, because SetMeisaiData both
        ' subtracts them from notes receivable and prints them separately.
        If kamokuZandakaDataRangeWaribikiTegata IsNot Nothing Then
            kamokuZandakaDataRowRangeWaribikiTegata = _
                        DirectCast(kamokuZandakaDataRangeWaribikiTegata.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        kamokuZandakaDataRangeUragakiTegata = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeUragakiTegata")
        If kamokuZandakaDataRangeUragakiTegata IsNot Nothing Then
            kamokuZandakaDataRowRangeUragakiTegata = _
                        DirectCast(kamokuZandakaDataRangeUragakiTegata.M_ZaiKanjoKamoku.Select, _
                                   ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())
        End If

        '必要と思われるマスタ類の取得(科目分類)
        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic

        '貸借対照表関連科目取得
        '流動資産
        kamokuZandakaDataRyudoShisan = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RyudoShisan")
        ' Classification totals come from a different logic class that returns ZaiGokeiKamokuData.
        ' The same rule applies: a Nothing result leaves the row array as Nothing, and the total
        ' stays at 0.
        If kamokuZandakaDataRyudoShisan IsNot Nothing Then
            kamokuZandakaDataRowRyudoShisan = _
                DirectCast(kamokuZandakaDataRyudoShisan.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '現金預金
        kamokuZandakaDataGenkinYokin = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "GenkinYokin")
        If kamokuZandakaDataGenkinYokin IsNot Nothing Then
            kamokuZandakaDataRowGenkinYokin = _
                DirectCast(kamokuZandakaDataGenkinYokin.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '棚卸資産
        kamokuZandakaDataTanaoroshiShisan = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TanaoroshiShisan")
        If kamokuZandakaDataTanaoroshiShisan IsNot Nothing Then
            kamokuZandakaDataRowTanaoroshiShisan = _
                DirectCast(kamokuZandakaDataTanaoroshiShisan.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '固定資産
        kamokuZandakaDataKoteiShisan = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KoteiShisan")
        If kamokuZandakaDataKoteiShisan IsNot Nothing Then
            kamokuZandakaDataRowKoteiShisan = _
                DirectCast(kamokuZandakaDataKoteiShisan.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())

        End If
        '有形固定資産
        kamokuZandakaDataYukeiKoteiShisan = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "YukeiKoteiShisan")
        If kamokuZandakaDataYukeiKoteiShisan IsNot Nothing Then
            kamokuZandakaDataRowYukeiKoteiShisan = _
                DirectCast(kamokuZandakaDataYukeiKoteiShisan.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '資産計
        kamokuZandakaDataShisan = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
        ' The asset total's row array feeds two values: the current kinShisan and the prior-period
        ' kinShisanZenki.
        If kamokuZandakaDataShisan IsNot Nothing Then
            kamokuZandakaDataRowShisan = _
                DirectCast(kamokuZandakaDataShisan.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '流動負債
        kamokuZandakaDataRyudoFusai = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RyudoFusai")
        If kamokuZandakaDataRyudoFusai IsNot Nothing Then
            kamokuZandakaDataRowRyudoFusai = _
                DirectCast(kamokuZandakaDataRyudoFusai.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '純資産
        kamokuZandakaDataJunShisan = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
        ' The net-asset row array likewise feeds both kinJunShisan and kinJunShisanZenki.
        If kamokuZandakaDataJunShisan IsNot Nothing Then
            kamokuZandakaDataRowJunShisan = _
                DirectCast(kamokuZandakaDataJunShisan.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '純売上高
        kamokuZandakaDataJunUriage = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        ' The net-sales row array feeds both kinJunUriage and kinJunUriageZenki.
        If kamokuZandakaDataJunUriage IsNot Nothing Then
            kamokuZandakaDataRowJunUriage = _
                DirectCast(kamokuZandakaDataJunUriage.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '売上総利益（損失）
        kamokuZandakaDataUriageSoSoneki = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageSoSoneki")
        If kamokuZandakaDataUriageSoSoneki IsNot Nothing Then
            kamokuZandakaDataRowUriageSoSoneki = _
                DirectCast(kamokuZandakaDataUriageSoSoneki.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '営業利益（損失）
        kamokuZandakaDataEigyoSonneki = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyoSonneki")
        If kamokuZandakaDataEigyoSonneki IsNot Nothing Then
            kamokuZandakaDataRowEigyoSonneki = _
                DirectCast(kamokuZandakaDataEigyoSonneki.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
        '経常利益（損失）
        kamokuZandakaDataKeijoSoneki = _
            gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KeijoSoneki")
        If kamokuZandakaDataKeijoSoneki IsNot Nothing Then
            kamokuZandakaDataRowKeijoSoneki = _
                DirectCast(kamokuZandakaDataKeijoSoneki.M_ZaiGokeiKamoku.Select, _
                           ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow())
        End If
    End Sub

    '***************************************************************************
    '*機能:ヘッダー部分に設定する値を取得
    '*引数:userContext:ログインユーザー情報
    '*　　:tsukisu:月数
    '*　　:kingakuTanni:金額単位
    '*戻値:ヘッダーに出力する情報が格納されたデータセット
    '***************************************************************************
    Private Function SetHeaderData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, kingakuTanni As Integer) As CZaiKessanKomokuHeaderData
        ' The header data set receives exactly one row, which is added at the end once every field
        ' has been set.
        Dim headerData As New CZaiKessanKomokuHeaderData
        Dim headerDataRow As CZaiKessanKomokuHeaderData.C_ZaiKessanKomokuHeaderRow = headerData.C_ZaiKessanKomokuHeader.NewC_ZaiKessanKomokuHeaderRow
        ' DateUtil turns each date into a JapaneseEra value, which supplies the era text and year
        ' used in the formatted dates.
        Dim dateUtil As New DateUtil

        '顧問先名の設定
        headerDataRow.KomonsakiName = userContext.Komonsaki.Name

        '大分類、小分類の設定
        headerDataRow.DaiBunrui = outputStyleDataRow.KeieiShindanDaiBunnruiName
        headerDataRow.ShoBunrui = outputStyleDataRow.KeieiShindanShoBunnruiName

        '事業年度の設定
        Dim fromGengou As JapaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        ' The month and day are right-aligned to width 2, so April 1 prints as " 4月 1日". The year
        ' comes from ChangeGannen, so era year 1 prints as "元".
        headerDataRow.FromJigyoNendo = String.Format("{0}{1}年{2,2}月{3,2}日", _
                                fromGengou.Era, _
                                ChangeGannen(fromGengou.Year), _
                                userContext.Komonsaki.FromJigyoNendo.Month, _
                                userContext.Komonsaki.FromJigyoNendo.Day)

        ' The end of the fiscal year uses the same format as the start, so both dates line up on
        ' the header.
        Dim toGengou As JapaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        headerDataRow.ToJigyoNendo = String.Format("{0}{1}年{2,2}月{3,2}日", _
                                toGengou.Era, _
                                ChangeGannen(toGengou.Year), _
                                userContext.Komonsaki.ToJigyoNendo.Month, _
                                userContext.Komonsaki.ToJigyoNendo.Day)

        'ZaiTsukisu情報の取得(月数)
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' The month-count table is requested with argument 1 and then narrowed below to the single
        ' month count the report is for.
        tsukisuData = tsukisuLogic.GetTsukiInfo(userContext, 1)
        ' The filter keeps only rows with KiKbn 1, the requested month count, and YukoKbn set.
        ' tsukisu is inserted as a number.
        tsukisuDataRow = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", tsukisu)), _
                                    CZaiTsukisuData.C_ZaiTsukisuRow())

        '提出日付の設定
        Dim teishutuHidukeGengou As JapaneseEra = dateUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
        ' The submission date is the period end of the first row that matches the requested month
        ' count. At least one row must match, because element 0 is read without checking. Month
        ' and day here come from the era value, not from the original date.
        headerDataRow.TeishutsuHiduke = String.Format("{0}{1}年{2,2}月{3,2}日", _
                                teishutuHidukeGengou.Era, _
                                ChangeGannen(teishutuHidukeGengou.Year), _
                                teishutuHidukeGengou.Month, _
                                teishutuHidukeGengou.Day)

        '金額単位の設定
        If kingakuTanni = 0 Then
            ' The labels follow kingakuTanni: 0 gives yen, 1 gives thousands of yen and 2 gives
            ' millions of yen. These match the factors 1, 1,000 and 1,000,000 that SetKinTani
            ' divides by.
            headerDataRow.Tanni = "円"
        ElseIf kingakuTanni = 1 Then
            headerDataRow.Tanni = "千円"
        ElseIf kingakuTanni = 2 Then
            headerDataRow.Tanni = "百万円"
        End If

        ' The row is added only after all of its fields have been assigned, and the data set is
        ' then returned to CreateReportData.
        headerData.C_ZaiKessanKomokuHeader.AddC_ZaiKessanKomokuHeaderRow(headerDataRow)

        Return headerData

    End Function

    '***************************************************************************
    '*機能:データセットに設定する値を取得
    '*引数:userContext:ログインユーザー情報
    '*　　:tsukisu:月数
    '*　　:kessanShiwakeKbn:決算仕訳識別
    '*　　:kingakuTanni:金額単位
    '*戻値:帳票対象データに出力する情報が格納されたデータセット
    '***************************************************************************
    Private Function SetMeisaiData(ByVal userContext As UserContextData, ByVal tsukisu As Integer, kessanShiwakeKbn As Integer, kingakuTanni As Integer) As CZaiKessanKomokuMeisaiData
        Dim meisaiData As New CZaiKessanKomokuMeisaiData
        ' The detail data set receives a single row that holds every figure, and it is added just
        ' before the method returns.
        Dim meisaiDataRow As CZaiKessanKomokuMeisaiData.C_ZaiKessanKomokuMeisaiRow = meisaiData.C_ZaiKessanKomokuMeisai.NewC_ZaiKessanKomokuMeisaiRow
        ' Headcount is a Decimal so that it can hold the sum of the Tsuki13 values. It is not
        ' scaled by SetKinTani.
        Dim ninzu As Decimal

        '勘定科目（基本）残高情報の取得(指定した月を期間to)
        Dim logic As New ZaiFw2ZandakaLogic
        ' Account-level balances are fetched once, and every GetKamokuZandakaKin call filters this
        ' same data set.
        kamokuZandakaData = logic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)

        '勘定科目（総計）残高情報の取得(指定した月を期間to)
        gokeiKamokuZandakaData1 = logic.GetGokeiKamokuZandakaInfo(userContext, 1)

        '勘定科目（総計）残高情報の取得(指定した月を期間to-1)
        gokeiKamokuZandakaData2 = logic.GetGokeiKamokuZandakaInfo(userContext, 2)

        '勘定科目別残高の取得
        '(6-1)貸借対照表(1)
        If kamokuZandakaDataRowRangeUketoritegata IsNot Nothing Then
            ' Each range amount is assigned only when GetData produced a row array for it.
            ' Otherwise it keeps the field's current value, which is 0 on a new instance.
            kinRangeUketoritegata = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeUketoritegata)
        End If

        If kamokuZandakaDataRowRangeUrikakekin IsNot Nothing Then
            kinRangeUrikakekin = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeUrikakekin)
        End If

        If kamokuZandakaDataRowRangeTochi IsNot Nothing Then
            kinRangeTochi = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeTochi)
        End If

        If kamokuZandakaDataRowRangeTankiKariirekinShasai IsNot Nothing Then
            kinRangeTankiKariirekinShasai = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeTankiKariirekinShasai)
        End If

        If kamokuZandakaDataRowRangeChokiKariirekinShasai IsNot Nothing Then
            kinRangeChokiKariirekinShasai = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeChokiKariirekinShasai)
        End If

        '(2)損益計算書(2)
        If kamokuZandakaDataRowRangeUketoriRisoku IsNot Nothing Then
            kinRangeUketoriRisoku = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeUketoriRisoku)
        End If

        If kamokuZandakaDataRowRangeShiharaiRisoku IsNot Nothing Then
            kinRangeShiharaiRisoku = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeShiharaiRisoku)
        End If

        If kamokuZandakaDataRowRangeGenkaShokyakuhi IsNot Nothing Then
            kinRangeGenkaShokyakuhi = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeGenkaShokyakuhi)
        End If

        '(7-6)(3)後半の割引手形、裏書手形保管手形の取得用記述
        If kamokuZandakaDataRowRangeWaribikiTegata IsNot Nothing Then
            kinRangeWaribikiTegata = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeWaribikiTegata)
        End If

        If kamokuZandakaDataRowRangeUragakiTegata IsNot Nothing Then
            kinRangeUragakiTegata = GetKamokuZandakaKin(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRangeUragakiTegata)
        End If

        '勘定科目（総計）残高情報を設定します。
        '貸借対照表
        '流動資産
        If kamokuZandakaDataRowRyudoShisan IsNot Nothing Then
            ' Only the first classification row is used for each total. If the lookup returns a
            ' non-Nothing but empty array, indexing (0) throws. At least one row is therefore
            ' required.
            kinRyudoShisan = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRyudoShisan(0))
        End If
        '現金預金
        If kamokuZandakaDataRowGenkinYokin IsNot Nothing Then
            ' Every classification total uses the current-period data set. The month column and
            ' the sign rule come from the same tsukisu and kessanShiwakeKbn that the range amounts
            ' use.
            kinGenkinYokin = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowGenkinYokin(0))
        End If
        '棚卸資産
        If kamokuZandakaDataRowTanaoroshiShisan IsNot Nothing Then
            kinTanaoroshiShisan = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowTanaoroshiShisan(0))
        End If
        '固定資産
        If kamokuZandakaDataRowKoteiShisan IsNot Nothing Then
            kinKoteiShisan = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowKoteiShisan(0))
        End If
        '有形固定資産
        If kamokuZandakaDataRowYukeiKoteiShisan IsNot Nothing Then
            kinYukeiKoteiShisan = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowYukeiKoteiShisan(0))
        End If
        '資産計
        If kamokuZandakaDataRowShisan IsNot Nothing Then
            kinShisan = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowShisan(0))
        End If
        '流動負債
        If kamokuZandakaDataRowRyudoFusai IsNot Nothing Then
            kinRyudoFusai = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowRyudoFusai(0))
        End If
        '純資産
        If kamokuZandakaDataRowJunShisan IsNot Nothing Then
            kinJunShisan = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowJunShisan(0))
        End If
        '純売上高
        If kamokuZandakaDataRowJunUriage IsNot Nothing Then
            kinJunUriage = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowJunUriage(0))
        End If
        '売上総利益（損失）
        If kamokuZandakaDataRowUriageSoSoneki IsNot Nothing Then
            kinUriageSoSoneki = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowUriageSoSoneki(0))
        End If
        '営業利益（損失）
        If kamokuZandakaDataRowEigyoSonneki IsNot Nothing Then
            kinEigyoSonneki = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowEigyoSonneki(0))
        End If
        '経常利益（損失）
        If kamokuZandakaDataRowKeijoSoneki IsNot Nothing Then
            kinKeijoSoneki = GetGokeiKamokuZandakaKinTouki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowKeijoSoneki(0))
        End If
        '資産（前期）
        If kamokuZandakaDataRowShisan IsNot Nothing Then
            ' Prior-period figures reuse the same classification rows as the current period. They
            ' read from gokeiKamokuZandakaData2 instead of gokeiKamokuZandakaData1, with the same
            ' month column.
            kinShisanZenki = GetGokeiKamokuZandakaKinZenki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowShisan(0))
        End If
        '純資産（前期）
        If kamokuZandakaDataRowJunShisan IsNot Nothing Then
            ' The prior-period net-asset figure reuses the current classification row but reads
            ' its balance from the second data set.
            kinJunShisanZenki = GetGokeiKamokuZandakaKinZenki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowJunShisan(0))
        End If
        '純売上高（前期）
        If kamokuZandakaDataRowJunUriage IsNot Nothing Then
            ' The prior-period net sales are derived the same way, from the current net-sales
            ' classification row.
            kinJunUriageZenki = GetGokeiKamokuZandakaKinZenki(tsukisu, kessanShiwakeKbn, kamokuZandakaDataRowJunUriage(0))
        End If

        '各値に対して金額単位の設定を行う
        SetKinTani(kingakuTanni)

        'データセットに値を設定
        meisaiDataRow.RyudoShisan = kinRyudoShisan
        ' Every amount assigned from this point on has already been scaled and truncated by
        ' SetKinTani, so the detail row holds report units.
        meisaiDataRow.GenkinYokin = kinGenkinYokin
        ' Notes receivable are shown net of discounted and endorsed notes, and those two are also
        ' printed separately below. The subtraction runs after SetKinTani, so each term is already
        ' truncated. In thousands, 1,500 - 700 - 0 yen becomes 1 - 0 - 0 = 1, not the 0 that 800
        ' yen would truncate to.
        meisaiDataRow.UketoriTegata = kinRangeUketoritegata - kinRangeWaribikiTegata - kinRangeUragakiTegata
        meisaiDataRow.Urikakekin = kinRangeUrikakekin
        ' The inventory asset total is written to the TanaoroshiShikin column as it stands.
        meisaiDataRow.TanaoroshiShikin = kinTanaoroshiShisan
        meisaiDataRow.KoteiShisan = kinKoteiShisan
        meisaiDataRow.YukeiKoteiShisan = kinYukeiKoteiShisan
        meisaiDataRow.Tochi = kinRangeTochi
        meisaiDataRow.Shisan = kinShisan
        ' Current liabilities go to the RyudiFusai column. Short-term and long-term borrowings
        ' come from the range amounts, not from classification totals.
        meisaiDataRow.RyudiFusai = kinRyudoFusai
        meisaiDataRow.TankiKariire = kinRangeTankiKariirekinShasai
        meisaiDataRow.ChokiKariire = kinRangeChokiKariirekinShasai
        meisaiDataRow.JunShisan = kinJunShisan
        ' Discounted and endorsed notes are printed as they are, in addition to being deducted
        ' from notes receivable above.
        meisaiDataRow.WaribikiTegata = kinRangeWaribikiTegata
        meisaiDataRow.UragakiTegata = kinRangeUragakiTegata
        '総員数(12か月※休職者を含まない)
        ninzu = 0
        ' Headcount is the sum of Tsuki13 over every row with Kikbn '1'. With no such rows it is
        ' 0.
        For i As Integer = 0 To zenshaNinzuDataRow.Length - 1
            ' Each Tsuki13 value is added as it is. Headcount is neither scaled nor included in
            ' the all-zero test below, so a report with staff but no amounts still clears the
            ' flag.
            ninzu += zenshaNinzuDataRow(i).Tsuki13
        Next
        ' The summed headcount goes to the detail row unchanged.
        meisaiDataRow.Ninzu = ninzu
        meisaiDataRow.Uriage = kinJunUriage
        meisaiDataRow.UriageSoSoneki = kinUriageSoSoneki
        meisaiDataRow.EigyoSoneki = kinEigyoSonneki
        ' Interest received, interest paid and depreciation come from the account-level range
        ' sums, not from classification totals.
        meisaiDataRow.UketoriRieki = kinRangeUketoriRisoku
        meisaiDataRow.ShiharaiRisoku = kinRangeShiharaiRisoku
        meisaiDataRow.KeijoSoneki = kinKeijoSoneki
        ' Depreciation is the last current-period value. The three prior-period columns follow it.
        meisaiDataRow.GenkaShokyaku = kinRangeGenkaShokyakuhi
        ' Prior-period values come from data set 2. They use the same scaling and the same
        ' classification rows as the current period.
        meisaiDataRow.ZenkiShisan = kinShisanZenki
        meisaiDataRow.ZenkiJunShisan = kinJunShisanZenki
        meisaiDataRow.ZenkiUriage = kinJunUriageZenki

        '全ての値が0だった場合印字しない
        If (kinRangeUketoritegata = 0 And kinRangeUrikakekin = 0 And kinRangeTochi = 0 And kinRangeTankiKariirekinShasai = 0 And _
            kinRangeChokiKariirekinShasai = 0 And kinRangeUketoriRisoku = 0 And kinRangeShiharaiRisoku = 0 And kinRangeGenkaShokyakuhi = 0 And _
            kinRangeWaribikiTegata = 0 And kinRangeUragakiTegata = 0 And kinRyudoShisan = 0 And kinGenkinYokin = 0 And kinTanaoroshiShisan = 0 And _
            kinKoteiShisan = 0 And kinYukeiKoteiShisan = 0 And kinShisan = 0 And kinRyudoFusai = 0 And kinJunShisan = 0 And kinJunUriage = 0 And _
            kinUriageSoSoneki = 0 And kinEigyoSonneki = 0 And kinKeijoSoneki = 0 And kinShisanZenki = 0 And kinJunShisanZenki = 0 And _
            kinJunUriageZenki = 0) Then
            ' This flag only ever goes from True to False. CreateReportData reads it after this
            ' method has run.
            outputFlag = False
        End If

        ' The completed row is added once, so the returned data set always holds one detail row,
        ' even when outputFlag has been cleared.
        meisaiData.C_ZaiKessanKomokuMeisai.AddC_ZaiKessanKomokuMeisaiRow(meisaiDataRow)

        Return meisaiData

    End Function

    '***************************************************************************
    '*機能:勘定科目の金額を集計する
    '*引数:KamokuNaibuID():科目内部ID一覧
    '*戻値:科目現在額
    '*備考:
    '***************************************************************************
    Private Function GetKamokuZandakaKin(ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, ByVal KamokuNaibuIDDataRow() As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow) As Decimal
        ' Nothing on a Decimal is 0, so an empty account list yields 0.
        Dim kin As Decimal = Nothing
        ' The IN list text is built only when at least one account row is given.
        Dim sqlWhe As String
        Dim zandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim totalKin As Decimal = 0

        ' With no account IDs the IN list would be "()", which the DataTable filter cannot parse.
        ' Instead, the function returns kin, which is 0.
        If KamokuNaibuIDDataRow.Length <> 0 Then
            sqlWhe = "("
            ' Account IDs are joined with ", ", so the rows for IDs 10 and 11 give "(10, 11)".
            For i As Integer = 0 To KamokuNaibuIDDataRow.Length - 1
                If i <> 0 Then
                    sqlWhe += ", "
                End If
                ' Every listed account's balance rows are gathered in one filter, for example
                ' "KamokuNaibuID IN (10, 11, 12)", and then summed together.
                sqlWhe += KamokuNaibuIDDataRow(i).KamokuNaibuID.ToString
            Next
            sqlWhe += ")"

            ' The filter runs against the account-level data set that SetMeisaiData loads, so this
            ' function must only be called after kamokuZandakaData has been assigned. A listed
            ' account that has no balance rows simply adds nothing to the sum.
            zandakaDataRow = _
                DirectCast(kamokuZandakaData.C_ZaiKamokuZandaka.Select( _
                    String.Format("KamokuNaibuID IN {0}", sqlWhe)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            ' seifuKbn 0 is passed here because these are account-level rows, which carry the sign
            ' in "TotalSeifuKbn".
            totalKin = SumKamokuZandakaKin(tsukisu, kessanShiwakeKbn, zandakaDataRow, 0)

            ' The result is in yen and is signed by each row's "TotalSeifuKbn". Scaling happens
            ' later, in SetKinTani.
            Return totalKin
        End If

        Return kin
    End Function

    '***************************************************************************
    '*機能:科目分類の当期末現在額を集計する
    '*引数:KamokuNaibuID():科目内部ID一覧
    '*戻値:科目分類現在額
    '*備考:
    '***************************************************************************
    Private Function GetGokeiKamokuZandakaKinTouki(ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, ByVal KamokuNaibuIDDataRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow) As Decimal
        Dim zandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim totalKin As Decimal = 0

        ' Every total row with the given GokeiNaibuID is selected and summed. If no row matches,
        ' the empty array sums to 0.
        zandakaDataRow = _
            DirectCast(gokeiKamokuZandakaData1.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", KamokuNaibuIDDataRow.GokeiNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        ' seifuKbn 1 is passed here because classification total rows carry the sign in
        ' "SeifuKbn".
        totalKin = SumKamokuZandakaKin(tsukisu, kessanShiwakeKbn, zandakaDataRow, 1)

        Return totalKin

    End Function

    '***************************************************************************
    '*機能:科目分類の前期末現在額を集計する
    '*引数:KamokuNaibuID():科目内部ID一覧
    '*戻値:科目分類現在額
    '*備考:
    '***************************************************************************
    Private Function GetGokeiKamokuZandakaKinZenki(ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, ByVal KamokuNaibuIDDataRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow) As Decimal
        Dim zandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim totalKin As Decimal = 0

        ' The filter is the same as in the current-period helper, but it reads the second total
        ' data set.
        zandakaDataRow = _
            DirectCast(gokeiKamokuZandakaData2.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", KamokuNaibuIDDataRow.GokeiNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        ' The only difference from the current-period helper is the source,
        ' gokeiKamokuZandakaData2. The month column and sign rule are the same.
        totalKin = SumKamokuZandakaKin(tsukisu, kessanShiwakeKbn, zandakaDataRow, 1)

        Return totalKin

    End Function

    '***************************************************************************
    '*機能:科目残高金額の集計
    '*引数:tsukisu 月数
    '*引数:kessanShiwakeKbn 決算仕訳識別
    '*引数"zandakaDataRow 勘定科目(合計)残高情報
    '*引数:seifuKbn 正負区分
    '*戻値:科目分類現在額
    '*備考:
    '***************************************************************************
    Private Function SumKamokuZandakaKin(ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, ByVal zandakaDataRow() As DataRow, ByVal seifuKbn As Integer) As Decimal
        ' The total starts at 0, so an empty row array, or a kessanShiwakeKbn other than 0 or 1,
        ' returns 0.
        Dim totalKin As Decimal = 0
        Dim kin As Decimal = 0
        Dim tmpStr As String = ""

        ' seifuKbn picks the sign column. 0 reads "TotalSeifuKbn" and is passed for account-level
        ' balance rows. 1 reads "SeifuKbn" and is passed for classification total rows. Callers
        ' pass only 0 or 1.
        If seifuKbn = 0 Then
            tmpStr = "TotalSeifuKbn"
        ElseIf seifuKbn = 1 Then
            tmpStr = "SeifuKbn"
        End If

        ' Only kessanShiwakeKbn 0 and 1 are handled. Any other value skips both loops and the
        ' total stays 0 for every row.
        If kessanShiwakeKbn = 1 Then
            ' With kessanShiwakeKbn = 1, each row contributes its plain month column.
            For i As Integer = 0 To zandakaDataRow.Length - 1
                ' The balance column is picked by name at run time: "Zandaka" plus the month
                ' count, so tsukisu = 12 reads column "Zandaka12". With kessanShiwakeKbn = 1 that
                ' column is used. With 0 the name gets "KessanNashi" appended, so the same case
                ' reads "Zandaka12KessanNashi".
                kin = NullReplace.NDec(zandakaDataRow(i)(ItemName + tsukisu.ToString))
                ' A row whose sign column holds "M" counts as negative. For example, rows of 800
                ' and 300, with the second flagged "M", total 800 - 300 = 500.
                If zandakaDataRow(i)(tmpStr).Equals("M") Then
                    ' Negating the value before adding it lets credit-side and debit-side rows net
                    ' against each other in one pass.
                    kin = kin * -1
                End If
                ' Rows are added one at a time in Decimal, so there is no rounding until
                ' SetKinTani truncates the total.
                totalKin += kin
            Next
        ElseIf kessanShiwakeKbn = 0 Then
            ' With kessanShiwakeKbn = 0, the loop is the same but reads the KessanNashi column.
            ' For tsukisu = 3 that column is "Zandaka3KessanNashi".
            For i As Integer = 0 To zandakaDataRow.Length - 1
                kin = NullReplace.NDec(zandakaDataRow(i)(ItemName + tsukisu.ToString + ItemNameNashi))
                ' The "M" sign test is the same one used in the branch above.
                If zandakaDataRow(i)(tmpStr).Equals("M") Then
                    kin = kin * -1
                End If
                totalKin += kin
            Next
        End If

        ' The signed sum is in yen. Callers store it in the amount fields before scaling.
        Return totalKin

    End Function

    '********************************************************************************
    '*機能:金額単位に応じて計算を行う
    '*引数:kingakuTanni 金額単位
    '*戻値:なし
    '****************************************************************************
    Private Sub SetKinTani(ByVal kingakuTanni As Integer)
        ' Integer is enough here, since the largest factor is 1,000,000.
        Dim factor As Integer

        ' Any unit other than 1 or 2 falls back to factor 1, meaning amounts stay in yen.
        If kingakuTanni = 1 Then
            ' Thousands of yen: 1,234,567 yen / 1,000 = 1,234.567, which RoundDown to 0 decimals
            ' turns into 1,234.
            factor = 1000
        ElseIf kingakuTanni = 2 Then
            ' Millions of yen: 1,234,567 yen / 1,000,000 = 1.234567, which becomes 1.
            factor = 1000000
        Else
            ' Factor 1 leaves the amounts in yen. RoundDown still drops any fraction.
            factor = 1
        End If

        '(6-1)貸借対照表(1)
        kinRangeUketoritegata = Framework.Library.Math.RoundDown(kinRangeUketoritegata / factor, 0)
        ' Each field is overwritten in place, so this method must run exactly once after the sums
        ' are stored. A second call would divide the already-scaled values again.
        kinRangeUrikakekin = Framework.Library.Math.RoundDown(kinRangeUrikakekin / factor, 0)
        kinRangeTochi = Framework.Library.Math.RoundDown(kinRangeTochi / factor, 0)
        kinRangeTankiKariirekinShasai = Framework.Library.Math.RoundDown(kinRangeTankiKariirekinShasai / factor, 0)
        kinRangeChokiKariirekinShasai = Framework.Library.Math.RoundDown(kinRangeChokiKariirekinShasai / factor, 0)
        '(2)損益計算書(2)
        kinRangeUketoriRisoku = Framework.Library.Math.RoundDown(kinRangeUketoriRisoku / factor, 0)
        kinRangeShiharaiRisoku = Framework.Library.Math.RoundDown(kinRangeShiharaiRisoku / factor, 0)
        kinRangeGenkaShokyakuhi = Framework.Library.Math.RoundDown(kinRangeGenkaShokyakuhi / factor, 0)
        '(7-6)(3)後半の割引手形、裏書手形保管手形の取得用記述
        kinRangeWaribikiTegata = Framework.Library.Math.RoundDown(kinRangeWaribikiTegata / factor, 0)
        kinRangeUragakiTegata = Framework.Library.Math.RoundDown(kinRangeUragakiTegata / factor, 0)

        '勘定科目（総計）（残高）その他金額を分類ごとに格納する変数を用意
        '貸借対照表
        kinRyudoShisan = Framework.Library.Math.RoundDown(kinRyudoShisan / factor, 0)                   '流動資産
        ' Classification totals are scaled the same way, so for example 999 yen of cash and
        ' deposits shows as 0 when the unit is thousands.
        kinGenkinYokin = Framework.Library.Math.RoundDown(kinGenkinYokin / factor, 0)                   '現金預金
        kinTanaoroshiShisan = Framework.Library.Math.RoundDown(kinTanaoroshiShisan / factor, 0)         '棚卸資産
        kinKoteiShisan = Framework.Library.Math.RoundDown(kinKoteiShisan / factor, 0)                   '固定資産
        kinYukeiKoteiShisan = Framework.Library.Math.RoundDown(kinYukeiKoteiShisan / factor, 0)         '有形固定資産
        kinShisan = Framework.Library.Math.RoundDown(kinShisan / factor, 0)                             '資産計
        kinRyudoFusai = Framework.Library.Math.RoundDown(kinRyudoFusai / factor, 0)                     '流動負債
        kinJunShisan = Framework.Library.Math.RoundDown(kinJunShisan / factor, 0)                       '純資産
        '損益計算書
        kinJunUriage = Framework.Library.Math.RoundDown(kinJunUriage / factor, 0)                       '純売上高
        ' Profit totals are scaled with the same factor and truncation as the balance-sheet
        ' totals.
        kinUriageSoSoneki = Framework.Library.Math.RoundDown(kinUriageSoSoneki / factor, 0)             '売上総利益（損失）
        kinEigyoSonneki = Framework.Library.Math.RoundDown(kinEigyoSonneki / factor, 0)                 '営業利益（損失）
        kinKeijoSoneki = Framework.Library.Math.RoundDown(kinKeijoSoneki / factor, 0)                   '経常利益（損失）
        '貸借対照表（前期）
        kinShisanZenki = Framework.Library.Math.RoundDown(kinShisanZenki / factor, 0)                   '資産（前期）
        ' Prior-period values are divided by the same factor as the current ones, so the current
        ' and prior columns stay comparable.
        kinJunShisanZenki = Framework.Library.Math.RoundDown(kinJunShisanZenki / factor, 0)             '純資産（前期）
        '損益計算書（前期）
        kinJunUriageZenki = Framework.Library.Math.RoundDown(kinJunUriageZenki / factor, 0)             '純売上高（前期）

    End Sub

    '********************************************************************************
    '*機能:元号年データの編集
    '*引数:元号年
    '*戻値:元号年(元)
    '*説明:元年は「元」にして返す
    '********************************************************************************
    Private Function ChangeGannen(ByVal val As Integer) As String
        ' Era year 1 is written as "元" rather than " 1". Year 0 prints nothing for the year.
        If val = 1 Then
            ' An era's first year is printed as "元", so the header reads as the era name followed
            ' by 元年.
            Return "元"
        ElseIf val = 0 Then
            ' A year of 0 returns an empty string, so the formatted date has no digits before "年".
            Return String.Empty
        Else
            ' The year is right-aligned to width 2, so 5 prints as " 5" and 12 as "12".
            Return String.Format("{0,2}", val)
        End If
    End Function

End Class
