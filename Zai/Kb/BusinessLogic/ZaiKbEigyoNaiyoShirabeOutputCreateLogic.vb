' Builds the data for a monthly report of account-balance figures. For each month in a requested
' range it produces one header dataset and one detail dataset; each detail row holds an amount and
' three ratios for the current period and for a year earlier. CreateReportData first stores the
' user context in a field. GetSummaryKamokuZandaka then sums the fetched balances of three fiscal
' periods into one three-row DataTable per item, SortUseTable puts those tables in UseTableIndex
' order, and CreateHeaderData and CreateMeisaiData run once per month over that one shared
' dataset. The outputCount field is shared across the per-month calls and decides whether any
' non-zero data was produced.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
'''     【資材管理】営業内容調帳出力ロジック
''' </summary>
<ClassVersionAttribute("1.0.3")> _
Public Class ZaiKbEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数定義"

    ''' <summary>
    ''' These five names must equal the UseTableIndex member names ShiireGenka, SeizoGenka,
    ''' JinkenhiRomuhi, OtherTotal and OtherKeihiTotal. SortUseTable places a table only by matching
    ''' its TableName against those member names, and a table whose name matches none is left out of
    ''' the sorted dataset.
    ''' </summary>
    Private Const ShiireGenkaTableName As String = "ShiireGenka"
    Private Const SeizoGenkaTableName As String = "SeizoGenka"
    Private Const JinkenhiRomuhiTableName As String = "JinkenhiRomuhi"
    Private Const OtherTotalTableName As String = "OtherTotal"
    Private Const OtherKeihiTotalTableName As String = "OtherKeihiTotal"

#End Region

#Region "列挙"

    ''' <summary>
    ''' Period codes. The integers 1 to 3 are also used directly as the kikbn loop values and in the
    ''' KiKbn filters, so each item table's rows come in this order: Toki first, then Zenki, then
    ''' Zenzenki.
    ''' </summary>
    Private Enum UseKikbn
        Toki = 1    '当期
        Zenki       '前期
        Zenzenki    '前々期
    End Enum

    ''' <summary>
    ''' Detail row kinds. CreateMeisaiData loops gyoCount from 1 to 4 and compares it against these
    ''' values, then stores the number in each detail row's GyoKbn, so every item yields four rows
    ''' in this order.
    ''' </summary>
    Private Enum GyoKbn
        TouGetsu = 1    '当月
        Ruikei          '累計
        ZenDouGetsu     '前年同月
        ZenRuikei       '前年累計
    End Enum

    '使用ﾃｰﾌﾞﾙのｲﾝﾃﾞｯｸｽ
    Private Enum UseTableIndex
        ''' <summary>
        ''' A member's position is both the index of its table after SortUseTable and, plus one, the
        ''' KomokuNumber written to the detail rows; CreateMeisaiData also compares the table
        ''' position against these members to choose the profit-ratio base. Each of the 41 members
        ''' names a table that GetSummaryKamokuZandaka produces, so reordering or renaming a member
        ''' changes report item numbers and table lookups together.
        ''' </summary>
        JunUriage
        UriageGenka
        ShiireGenka
        SeizoGenka
        UriageSoSoneki
        Hankanhi
        EigyoSonneki
        EigyogaiShueki
        EigyogaiHiyo
        KeijoSoneki
        TokubetsuRieki
        TokubetsuSonshitsu
        ZeibikimaeTokiRieki
        JinkenhiRomuhi
        RangeKyuryochingin
        RangeHanFukuriKoseihi
        RangeHanShomohinhi
        RangeHanChidaiYachin
        RangeEigyoHanGenkaShokyakuhi
        RangeEigyoHanRyohiTsushin
        RangeHanSuidoKonetsuhi
        RangeHanSharyohi
        RangeHanNidukuriHosohi
        HanUnchin
        RangeEigyoHanKokokuSendenhi
        RangeEigyoHanSettaiKosaihi
        RangeEigyoHanSozeiKoka
        OtherTotal
        Zairyohi
        RangeEigyoSeiRomuhi
        RangeSeiFukuriKoseihi
        RangeSeiShomohinhi
        RangeSeiChidaiYachin
        RangeEigyoSeiGenkashokyakuhi
        SeiRyohiKotsuhi
        SeiDenryokuhi
        RangeSeiSuidoKonetsuhi
        RangeSeiShuzenhi
        OtherKeihiTotal
        Gaichuhi
        RangeShiharaiRisoku
    End Enum

#End Region

#Region "メンバー変数定義"

    ''' <summary>
    ''' Set by CreateReportData before any private method runs. GetSummaryKamokuZandaka and
    ''' CreateHeaderData read it for every data fetch, so calling them before it is set would pass
    ''' Nothing to those fetches.
    ''' </summary>
    Private myUserContext As UserContextData
    ''' <summary>
    ''' Number of detail rows with at least one non-zero value, added to by CreateMeisaiData for
    ''' every month; CreateReportData turns it into OutputDataFlg. Only the constructor sets it to
    ''' zero, so a second CreateReportData call on the same instance starts from the earlier count.
    ''' </summary>
    Private outputCount As Integer

#End Region

#Region "Public Function "

    Public Sub New()
        outputCount = 0
    End Sub

    ''' <summary>
    ''' 帳票用データを作成する
    ''' </summary>
    ''' <returns>帳票用データ</returns>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                        ByVal tsukisuFrom As Integer, _
                                        ByVal tsukisuTo As Integer) As ZaiKbEigyoNaiyoShirabeOutputResultData

        Dim result As New ZaiKbEigyoNaiyoShirabeOutputResultData
        Dim eigyoNaiyoShirabeHeaderDs() As CZaiEigyoNaiyoShirabeHeaderData
        Dim eigyoNaiyoShirabeMeisaiDs() As CZaiEigyoNaiyoShirabeMeisaiData
        ' Number of months from tsukisuFrom to tsukisuTo inclusive, e.g. 4 to 6 gives 3. Months
        ' index the thirteen HasseiGakuN and ZandakaN columns, so a month above 13 names a column
        ' that does not exist and the row lookup fails.
        Dim arrayCount As Integer
        ' Each of these helpers is called once with the user context, and only the first row of
        ' the returned table is used, so each call must return at least one row.
        Dim editBaseLogic As New ZaiFwEditBaseLogic()
        Dim jimushoInfoLogic As New ZaiFwJimushoInfoLogic()
        Dim basicInfoLogic As New ZaiFwBasicInfoLogic()
        Dim summaryKamokuZandakaDs As New DataSet
        Dim kessankbn As Boolean

        'データサイズの算出
        arrayCount = tsukisuTo - tsukisuFrom + 1

        ' ユーザーコンテクスト設定
        myUserContext = userContext

        '出力形式情報取得
        result.OutputStyleDs = editBaseLogic.GetOutputStyle(myUserContext)

        '事務所情報取得
        result.JimushoName = jimushoInfoLogic.GetJimushoInfoData(myUserContext).M_CmmJimushoInfo(0).JimushoName

        ' Read from the first output-style row. True makes GetSummaryKamokuZandaka sum the plain
        ' HasseiGakuN and ZandakaN source columns; False makes it sum the same columns with the
        ' KessanNashi suffix.
        kessankbn = result.OutputStyleDs.M_ZaiOutputStyle(0).KbEigyoShirabeKessanShiwakeKbn

        '帳票用勘定科目総括累計表残高情報データを取得する
        summaryKamokuZandakaDs = GetSummaryKamokuZandaka(kessankbn)

        '営業内容調帳用に整形した後の験算表データを作成する
        summaryKamokuZandakaDs = SortUseTable(summaryKamokuZandakaDs)

        '帳票用ヘッダーデータの取得
        ReDim eigyoNaiyoShirabeHeaderDs(arrayCount - 1)
        ' Both arrays get one slot per month, and index i holds month tsukisuFrom + i. When
        ' tsukisuTo equals tsukisuFrom - 1 the upper bound is -1, the arrays are empty and the
        ' loop below does not run.
        ReDim eigyoNaiyoShirabeMeisaiDs(arrayCount - 1)

        ' The sorted dataset is built once and shared by every month; only the month number
        ' changes which columns each detail dataset reads. Example: 4 to 6 fills indexes 0, 1 and
        ' 2 with months 4, 5 and 6.
        For rowCount As Integer = 0 To arrayCount - 1
            eigyoNaiyoShirabeHeaderDs(rowCount) = CreateHeaderData(tsukisuFrom + rowCount)
            eigyoNaiyoShirabeMeisaiDs(rowCount) = CreateMeisaiData(tsukisuFrom + rowCount, summaryKamokuZandakaDs)
        Next

        ' OutputDataFlg is False only when no detail row of any month had a non-zero amount or
        ' ratio. The line continuations make this single-line If one statement.
        If Me.outputCount = 0 Then _
            result.OutputDataFlg = False _
        Else _
            result.OutputDataFlg = True

        result.EigyoNaiyoShirabeHeaderDs = eigyoNaiyoShirabeHeaderDs
        result.EigyoNaiyoShirabeMeisaiDs = eigyoNaiyoShirabeMeisaiDs

        '業種区分
        result.GyoshuKbn = basicInfoLogic.GetBasicInfoData(myUserContext).M_ZaiBasicInfo(0).GyoshuKbn

        Return result

    End Function

#End Region

#Region "Private Function "

    '帳票用造語の一覧を取得する
    Private Function GetYosoShikibetsuIDList(ByVal kamokuKbn As Boolean) As String()

        '科目区分 TRUE = 勘定科目
        If kamokuKbn = True Then

            ' Twenty-four account-range keys, each becoming a table name in
            ' GetSummaryKamokuZandaka. RangeSeihinTanaoroshi has no UseTableIndex member, so its
            ' table only feeds the ShiireGenka and SeizoGenka sums and is then left out by
            ' SortUseTable.
            Dim rangeKamokuName() As String = _
                                    {"RangeSeihinTanaoroshi", _
                                     "RangeKyuryochingin", _
                                     "RangeHanFukuriKoseihi", _
                                     "RangeHanShomohinhi", _
                                     "RangeHanChidaiYachin", _
                                     "RangeEigyoHanGenkaShokyakuhi", _
                                     "RangeEigyoHanRyohiTsushin", _
                                     "RangeHanSuidoKonetsuhi", _
                                     "RangeHanSharyohi", _
                                     "RangeHanNidukuriHosohi", _
                                     "HanUnchin", _
                                     "RangeEigyoHanKokokuSendenhi", _
                                     "RangeEigyoHanSettaiKosaihi", _
                                     "RangeEigyoHanSozeiKoka", _
                                     "RangeEigyoSeiRomuhi", _
                                     "RangeSeiFukuriKoseihi", _
                                     "RangeSeiShomohinhi", _
                                     "RangeSeiChidaiYachin", _
                                     "RangeEigyoSeiGenkashokyakuhi", _
                                     "SeiRyohiKotsuhi", _
                                     "SeiDenryokuhi", _
                                     "RangeSeiSuidoKonetsuhi", _
                                     "RangeSeiShuzenhi", _
                                     "RangeShiharaiRisoku"}
            Return rangeKamokuName
        Else
            ' Seventeen total-account keys. TokiSeizoGenka, Jinkenhi, Romuhi and Keihi have no
            ' UseTableIndex member; they are only summed into the SeizoGenka, ShiireGenka,
            ' JinkenhiRomuhi and OtherKeihiTotal tables and are then left out by SortUseTable.
            Dim gokeiKamokuName() As String = _
                                    {"JunUriage", _
                                     "UriageGenka", _
                                     "TokiSeizoGenka", _
                                     "UriageSoSoneki", _
                                     "Hankanhi", _
                                     "EigyoSonneki", _
                                     "EigyogaiShueki", _
                                     "EigyogaiHiyo", _
                                     "KeijoSoneki", _
                                     "TokubetsuRieki", _
                                     "TokubetsuSonshitsu", _
                                     "ZeibikimaeTokiRieki", _
                                     "Jinkenhi", _
                                     "Romuhi", _
                                     "Zairyohi", _
                                     "Keihi", _
                                     "Gaichuhi"}
            Return gokeiKamokuName
        End If

    End Function

    '使用ﾃｰﾌﾞﾙの作成
    Private Function CreateUseTable(ByVal tableName As String) As DataTable
        ' Every item table, from either key list or from the summed tables, gets this same layout.
        ' KiKbn holds the period, TotalSeifuKbn holds a plus or minus sign used when tables are
        ' combined, and KishuZandaka is followed by thirteen HasseiGakuN and ZandakaN pairs.
        Dim useTable As New DataTable(tableName)

        useTable.Columns.Add("KiKbn", GetType(Integer))
        ' Stays empty while rows are filled from the fetched data. It is set to 'P' or 'M' only on
        ' rows that are about to be imported into the five summed tables.
        useTable.Columns.Add("TotalSeifuKbn", GetType(String))
        useTable.Columns.Add("KishuZandaka", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku1", GetType(Decimal))
        useTable.Columns.Add("Zandaka1", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku2", GetType(Decimal))
        useTable.Columns.Add("Zandaka2", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku3", GetType(Decimal))
        useTable.Columns.Add("Zandaka3", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku4", GetType(Decimal))
        useTable.Columns.Add("Zandaka4", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku5", GetType(Decimal))
        useTable.Columns.Add("Zandaka5", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku6", GetType(Decimal))
        useTable.Columns.Add("Zandaka6", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku7", GetType(Decimal))
        useTable.Columns.Add("Zandaka7", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku8", GetType(Decimal))
        useTable.Columns.Add("Zandaka8", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku9", GetType(Decimal))
        useTable.Columns.Add("Zandaka9", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku10", GetType(Decimal))
        useTable.Columns.Add("Zandaka10", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku11", GetType(Decimal))
        useTable.Columns.Add("Zandaka11", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku12", GetType(Decimal))
        useTable.Columns.Add("Zandaka12", GetType(Decimal))
        useTable.Columns.Add("HasseiGaku13", GetType(Decimal))
        ' CreateHeaderData labels month 13 as the closing period. CreateMeisaiData builds column
        ' names from the month number, so the month must stay between 1 and 13.
        useTable.Columns.Add("Zandaka13", GetType(Decimal))

        Return useTable
    End Function

    ''' <summary>
    ''' 各項目の表示順にデータセットをソートする
    ''' </summary>
    ''' <param name="useTadaleDs"></param>
    ''' <returns></returns>
    Private Function SortUseTable(ByVal useTadaleDs As DataSet) As DataSet

        'テーブルを順番に入れ直した後のデータセット
        Dim result As New DataSet

        'テーブル配列
        Dim useTables() As DataTable = New DataTable(40) {}

        ' 貼付先判定用データテーブル
        Dim useTable As DataTable

        'データセットからデータテーブルを取り出し、
        'テーブルオブジェクトを元に、テーブル配列に格納する
        For Each useTable In useTadaleDs.Tables

            ' Each case compares the table name with the member name returned by Enum.GetName and
            ' stores the table at that member's index, so the order of the source dataset does not
            ' matter. Names without a member (RangeSeihinTanaoroshi, TokiSeizoGenka, Jinkenhi,
            ' Romuhi, Keihi) match no case and are dropped.
            Select Case useTable.TableName

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.JunUriage)
                    ' A copy is stored because a DataTable can belong to only one DataSet; adding
                    ' the source table itself to result would throw while it is still in
                    ' useTadaleDs.
                    useTables(CInt(UseTableIndex.JunUriage)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.UriageGenka)
                    useTables(CInt(UseTableIndex.UriageGenka)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.ShiireGenka)
                    useTables(CInt(UseTableIndex.ShiireGenka)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.SeizoGenka)
                    useTables(CInt(UseTableIndex.SeizoGenka)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.UriageSoSoneki)
                    useTables(CInt(UseTableIndex.UriageSoSoneki)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.Hankanhi)
                    useTables(CInt(UseTableIndex.Hankanhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.EigyoSonneki)
                    useTables(CInt(UseTableIndex.EigyoSonneki)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.EigyogaiShueki)
                    useTables(CInt(UseTableIndex.EigyogaiShueki)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.EigyogaiHiyo)
                    useTables(CInt(UseTableIndex.EigyogaiHiyo)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.KeijoSoneki)
                    useTables(CInt(UseTableIndex.KeijoSoneki)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.TokubetsuRieki)
                    useTables(CInt(UseTableIndex.TokubetsuRieki)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.TokubetsuSonshitsu)
                    useTables(CInt(UseTableIndex.TokubetsuSonshitsu)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.ZeibikimaeTokiRieki)
                    useTables(CInt(UseTableIndex.ZeibikimaeTokiRieki)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.JinkenhiRomuhi)
                    useTables(CInt(UseTableIndex.JinkenhiRomuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeKyuryochingin)
                    useTables(CInt(UseTableIndex.RangeKyuryochingin)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeHanFukuriKoseihi)
                    useTables(CInt(UseTableIndex.RangeHanFukuriKoseihi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeHanShomohinhi)
                    useTables(CInt(UseTableIndex.RangeHanShomohinhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeHanChidaiYachin)
                    useTables(CInt(UseTableIndex.RangeHanChidaiYachin)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeEigyoHanGenkaShokyakuhi)
                    useTables(CInt(UseTableIndex.RangeEigyoHanGenkaShokyakuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeEigyoHanRyohiTsushin)
                    useTables(CInt(UseTableIndex.RangeEigyoHanRyohiTsushin)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeHanSuidoKonetsuhi)
                    useTables(CInt(UseTableIndex.RangeHanSuidoKonetsuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeHanSharyohi)
                    useTables(CInt(UseTableIndex.RangeHanSharyohi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeHanNidukuriHosohi)
                    useTables(CInt(UseTableIndex.RangeHanNidukuriHosohi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.HanUnchin)
                    useTables(CInt(UseTableIndex.HanUnchin)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeEigyoHanKokokuSendenhi)
                    useTables(CInt(UseTableIndex.RangeEigyoHanKokokuSendenhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeEigyoHanSettaiKosaihi)
                    useTables(CInt(UseTableIndex.RangeEigyoHanSettaiKosaihi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeEigyoHanSozeiKoka)
                    useTables(CInt(UseTableIndex.RangeEigyoHanSozeiKoka)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.OtherTotal)
                    useTables(CInt(UseTableIndex.OtherTotal)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.Zairyohi)
                    useTables(CInt(UseTableIndex.Zairyohi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeEigyoSeiRomuhi)
                    useTables(CInt(UseTableIndex.RangeEigyoSeiRomuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeSeiFukuriKoseihi)
                    useTables(CInt(UseTableIndex.RangeSeiFukuriKoseihi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeSeiShomohinhi)
                    useTables(CInt(UseTableIndex.RangeSeiShomohinhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeSeiChidaiYachin)
                    useTables(CInt(UseTableIndex.RangeSeiChidaiYachin)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeEigyoSeiGenkashokyakuhi)
                    useTables(CInt(UseTableIndex.RangeEigyoSeiGenkashokyakuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.SeiRyohiKotsuhi)
                    useTables(CInt(UseTableIndex.SeiRyohiKotsuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.SeiDenryokuhi)
                    useTables(CInt(UseTableIndex.SeiDenryokuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeSeiSuidoKonetsuhi)
                    useTables(CInt(UseTableIndex.RangeSeiSuidoKonetsuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeSeiShuzenhi)
                    useTables(CInt(UseTableIndex.RangeSeiShuzenhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.OtherKeihiTotal)
                    useTables(CInt(UseTableIndex.OtherKeihiTotal)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.Gaichuhi)
                    useTables(CInt(UseTableIndex.Gaichuhi)) = useTable.Copy

                Case System.Enum.GetName(GetType(UseTableIndex), UseTableIndex.RangeShiharaiRisoku)
                    useTables(CInt(UseTableIndex.RangeShiharaiRisoku)) = useTable.Copy

            End Select

        Next

        ' データがセットされたテーブルを整列してデータセットに格納
        result.Tables.AddRange(useTables)

        ' AddRange adds the tables in slot order, so result.Tables(i) is the table for
        ' UseTableIndex value i. Every slot is filled because GetSummaryKamokuZandaka builds a
        ' table for each of the 41 member names, and CreateMeisaiData relies on this when it
        ' indexes tables by enum value.
        Return result

    End Function

    '帳票用勘定科目総括累計表残高情報データを取得する
    Private Function GetSummaryKamokuZandaka(ByVal kessanKbn As Boolean) As DataSet
        ' For one range key, accumulates an expression of the form (KamokuNaibuID = a OR
        ' KamokuNaibuID = b) AND. The sign condition is appended at each Compute call.
        Dim kamokuPrimaryKeyString As String '検索用キー
        Dim gokeiPrimaryKeyString As String '検索用キー
        Dim useTable As DataTable
        ' Per-period filter used only on the five summed tables, e.g. KiKbn = 2 AND followed by
        ' the sign condition.
        Dim kiFilterStr As String
        ' Suffix appended to every HasseiGakuN and ZandakaN column name read from the fetched
        ' balance data. KishuZandaka never gets it, and the item tables being filled always use
        ' the unsuffixed names.
        Dim zandakaKbnKbn As String  '科目、合計科目残高データ区分
        Dim kanjoKamokuDs As ZaiKanjoKamokuData '勘定科目データ
        Dim gokeiKamokuDs As ZaiGokeiKamokuData '合計科目データ
        Dim kamokuZandakaDs As CZaiKamokuZandakaData '科目残高データ
        Dim gokeiKamokuZandakaDs As CZaiGokeiKamokuZandakaData '合計科目残高データ
        Dim toukiKamokuSummaryZandakaDs As CZaiKamokuZandakaData
        Dim zenkiKamokuSummaryZandakaDs As CZaiKamokuZandakaData
        Dim zenzenkiKamokuSummaryZandakaDs As CZaiKamokuZandakaData
        Dim toukiGokeiKamokuSummaryZandakaDs As CZaiGokeiKamokuZandakaData
        Dim zenkiGokeiKamokuSummaryZandakaDs As CZaiGokeiKamokuZandakaData
        Dim zenzenkiGokeiKamokuSummaryZandakaDs As CZaiGokeiKamokuZandakaData

        Dim kamokuLogic As New ZaiFwKanjoKamokuLogic
        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        Dim result As DataSet
        Dim zandakaLogic As New ZaiFw2ZandakaLogic

        '帳票用勘定科目総括累計表残高情報データの初期化
        gokeiKamokuZandakaDs = New CZaiGokeiKamokuZandakaData
        toukiGokeiKamokuSummaryZandakaDs = New CZaiGokeiKamokuZandakaData
        zenkiGokeiKamokuSummaryZandakaDs = New CZaiGokeiKamokuZandakaData
        zenzenkiGokeiKamokuSummaryZandakaDs = New CZaiGokeiKamokuZandakaData

        ' Starts with the opening parenthesis, so the ID loop only appends the ID terms and the
        ' closing parenthesis.
        kamokuPrimaryKeyString = "("
        result = New DataSet

        ' Example: with kessanKbn False, month 5 reads HasseiGaku5KessanNashi and
        ' Zandaka5KessanNashi; with True it reads HasseiGaku5 and Zandaka5.
        If kessanKbn = True Then
            zandakaKbnKbn = String.Empty
        Else
            zandakaKbnKbn = "KessanNashi"
        End If

        ' 勘定科目番号(帳票用造語で指定)の取得
        Dim kamokuIDList() As String = GetYosoShikibetsuIDList(True)

        ' The balances of all accounts are fetched once for each of the three periods and then
        ' filtered per range key in memory, rather than fetched once per key.
        toukiKamokuSummaryZandakaDs = zandakaLogic.GetKamokuZandakaInfo(myUserContext, UseKikbn.Toki, Nothing, Nothing, 0)
        zenkiKamokuSummaryZandakaDs = zandakaLogic.GetKamokuZandakaInfo(myUserContext, UseKikbn.Zenki, Nothing, Nothing, 0)
        zenzenkiKamokuSummaryZandakaDs = zandakaLogic.GetKamokuZandakaInfo(myUserContext, UseKikbn.Zenzenki, Nothing, Nothing, 0)

        ' Each range key becomes one table with three period rows. Each row sums the accounts that
        ' GetKamokuDataByYosoShikibetsuID returns for that key.
        For kamokuRowCount As Integer = 0 To kamokuIDList.Length - 1

            '勘定科目データ取得処理
            kanjoKamokuDs = kamokuLogic.GetKamokuDataByYosoShikibetsuID(myUserContext, kamokuIDList(kamokuRowCount))

            ' 使用ﾃｰﾌﾞﾙの作成
            useTable = CreateUseTable(kamokuIDList(kamokuRowCount))

            '検索キー(勘定科目内部ID)
            If Not kanjoKamokuDs Is Nothing Then
                ' Example: accounts with KamokuNaibuID 101 and 102 give (KamokuNaibuID = 101 OR
                ' KamokuNaibuID = 102) AND. The last ID closes the parenthesis and appends AND, so
                ' the filter is complete only after the sign term is added.
                For kamokuNaibuIDRowCount As Integer = 0 To kanjoKamokuDs.M_ZaiKanjoKamoku.Count - 1
                    If kamokuNaibuIDRowCount < kanjoKamokuDs.M_ZaiKanjoKamoku.Count - 1 Then
                        kamokuPrimaryKeyString &= String.Format("KamokuNaibuID = {0} OR ", kanjoKamokuDs.M_ZaiKanjoKamoku(kamokuNaibuIDRowCount).KamokuNaibuID)
                    Else
                        kamokuPrimaryKeyString &= String.Format("KamokuNaibuID = {0}) AND ", kanjoKamokuDs.M_ZaiKanjoKamoku(kamokuNaibuIDRowCount).KamokuNaibuID)
                    End If
                Next
            Else
                ' With no account data the filter becomes (KamokuNaibuID = -1) AND, so the key
                ' still gets its table and three rows.
                kamokuPrimaryKeyString &= String.Format("KamokuNaibuID = {0}) AND ", -1)
            End If

            '期区分のループ
            For kikbn As Integer = 1 To 3

                '使用行の作成
                Dim useRow As DataRow = useTable.NewRow
                ' Rows are added in kikbn order, so row 0 is the current period, row 1 the
                ' previous one and row 2 the one before that; CreateMeisaiData reads rows by these
                ' positions. The name kiKbn finds the KiKbn column because DataRow column lookup
                ' falls back to a case-insensitive match.
                useRow("kiKbn") = kikbn

                '行の設定用の科目残高情報データを取得する
                Select Case kikbn
                    Case 1
                        ' kikbn values 1, 2 and 3 select the Toki, Zenki and Zenzenki balances
                        ' fetched above, matching the UseKikbn values.
                        kamokuZandakaDs = CType(toukiKamokuSummaryZandakaDs.Copy, CZaiKamokuZandakaData)
                    Case 2
                        kamokuZandakaDs = CType(zenkiKamokuSummaryZandakaDs.Copy, CZaiKamokuZandakaData)
                    Case 3
                        kamokuZandakaDs = CType(zenzenkiKamokuSummaryZandakaDs.Copy, CZaiKamokuZandakaData)
                End Select

                ' Every value is the sum over rows signed 'P' minus the sum over rows signed 'M'
                ' within the account filter. Example for month 3: P rows totalling 800 and M rows
                ' totalling 120 give HasseiGaku3 = 680.
                With kamokuZandakaDs.C_ZaiKamokuZandaka

                    '各項目の設定
                    useRow("KishuZandaka") = NullReplace.NDec(.Compute("Sum(KishuZandaka)", kamokuPrimaryKeyString & "TotalSeifuKbn = 'P'")) - _
                                             NullReplace.NDec(.Compute("Sum(KishuZandaka)", kamokuPrimaryKeyString & "TotalSeifuKbn = 'M'"))

                    ' N runs from 1 to 13. Each pass reads source column HasseiGakuN or ZandakaN
                    ' plus the suffix and writes the unsuffixed column of the item table.
                    For ctr As Integer = 1 To 13
                        useRow("HasseiGaku" & ctr) = _
                                            NullReplace.NDec(.Compute("Sum(HasseiGaku" & ctr & zandakaKbnKbn & ")", kamokuPrimaryKeyString & "TotalSeifuKbn = 'P'")) - _
                                            NullReplace.NDec(.Compute("Sum(HasseiGaku" & ctr & zandakaKbnKbn & ")", kamokuPrimaryKeyString & "TotalSeifuKbn = 'M'"))
                        useRow("Zandaka" & ctr) = _
                                            NullReplace.NDec(.Compute("Sum(Zandaka" & ctr & zandakaKbnKbn & ")", kamokuPrimaryKeyString & "TotalSeifuKbn = 'P'")) - _
                                            NullReplace.NDec(.Compute("Sum(Zandaka" & ctr & zandakaKbnKbn & ")", kamokuPrimaryKeyString & "TotalSeifuKbn = 'M'"))

                    Next

                End With

                useTable.Rows.Add(useRow)

            Next

            ' データセットに格納
            result.Tables.Add(useTable)

            ' The reset is required because the filter is built with &=. Without it, the next
            ' key's filter would still contain this key's IDs and closing parenthesis.
            kamokuPrimaryKeyString = "("
        Next

        ' 合計科目の勘定科目番号(帳票用造語で指定)の取得
        Dim gokeiKamokuIDList() As String = GetYosoShikibetsuIDList(False)

        ' Total-account balances are also fetched once per period and filtered per key in memory.
        toukiGokeiKamokuSummaryZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, UseKikbn.Toki)
        zenkiGokeiKamokuSummaryZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, UseKikbn.Zenki)
        zenzenkiGokeiKamokuSummaryZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, UseKikbn.Zenzenki)

        ' Seventeen keys, each giving one table with three period rows in the same order as the
        ' account tables.
        For gokeiKamokuRowCount As Integer = 0 To gokeiKamokuIDList.Length - 1

            '合計科目データの取得 （表示順を合計科目の番号から取得するため)
            gokeiKamokuDs = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(myUserContext, gokeiKamokuIDList(gokeiKamokuRowCount))

            ' 使用ﾃｰﾌﾞﾙの作成
            useTable = CreateUseTable(gokeiKamokuIDList(gokeiKamokuRowCount))

            '検索キー(合計科目内部ID)
            If Not gokeiKamokuDs Is Nothing Then
                ' Only the first returned row's GokeiNaibuID is used. When nothing is returned,
                ' the filter falls back to GokeiNaibuID = -1.
                gokeiPrimaryKeyString = String.Format("GokeiNaibuID = {0}", gokeiKamokuDs.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                gokeiPrimaryKeyString = String.Format("GokeiNaibuID = {0}", -1)
            End If

            '期のループ
            For kikbn As Integer = 1 To 3

                'データ行の作成
                Dim useRow As DataRow = useTable.NewRow
                ' Same row order as the account tables: the row index equals kikbn - 1.
                useRow("kiKbn") = kikbn

                '行の設定用の合計科目残高情報データを取得する
                Select Case kikbn
                    Case 1
                        gokeiKamokuZandakaDs = CType(toukiGokeiKamokuSummaryZandakaDs.Copy, CZaiGokeiKamokuZandakaData)
                    Case 2
                        gokeiKamokuZandakaDs = CType(zenkiGokeiKamokuSummaryZandakaDs.Copy, CZaiGokeiKamokuZandakaData)
                    Case 3
                        gokeiKamokuZandakaDs = CType(zenzenkiGokeiKamokuSummaryZandakaDs.Copy, CZaiGokeiKamokuZandakaData)
                End Select

                ' Unlike the account tables, each value is a plain sum over the matching
                ' total-account rows, with no plus-minus split.
                With gokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka

                    '各項目の設定
                    useRow("KishuZandaka") = NullReplace.NDec(.Compute("Sum(KishuZandaka)", gokeiPrimaryKeyString))

                    For ctr As Integer = 1 To 13
                        useRow("HasseiGaku" & ctr) = _
                                            NullReplace.NDec(.Compute("Sum(HasseiGaku" & ctr & zandakaKbnKbn & ")", gokeiPrimaryKeyString))
                        useRow("Zandaka" & ctr) = _
                                            NullReplace.NDec(.Compute("Sum(Zandaka" & ctr & zandakaKbnKbn & ")", gokeiPrimaryKeyString))
                    Next

                End With

                useTable.Rows.Add(useRow)

            Next

            ' データセットに格納
            result.Tables.Add(useTable)

        Next

        ' These five tables, named by the constants, receive copies of rows from the key tables
        ' together with a sign. Each is then collapsed into one three-row table.
        Dim shiireGenkaMeisaiTable As DataTable
        Dim seizoGenkaMeisaiTable As DataTable
        Dim jinkehiRomuhiTotalTable As DataTable
        Dim otherTotalTable As DataTable
        Dim otherKeihiTotalTable As DataTable

        shiireGenkaMeisaiTable = CreateUseTable(ShiireGenkaTableName)
        seizoGenkaMeisaiTable = CreateUseTable(SeizoGenkaTableName)
        jinkehiRomuhiTotalTable = CreateUseTable(JinkenhiRomuhiTableName)
        otherTotalTable = CreateUseTable(OtherTotalTableName)
        otherKeihiTotalTable = CreateUseTable(OtherKeihiTotalTableName)

        ' データを貼り付け
        For tableCount As Integer = 0 To result.Tables.Count - 1

            Dim tableName As String = result.Tables(tableCount).TableName

            Select Case tableName

                ' ShiireGenka starts from UriageGenka with a plus sign.
                Case "UriageGenka" '科目残高集計項目=売上原価
                    For Each uriGenkaRow As DataRow In result.Tables(tableCount).Rows
                        ' The sign is written on the source row itself because ImportRow copies
                        ' the row's current values, including TotalSeifuKbn, into the target
                        ' table.
                        uriGenkaRow("TotalSeifuKbn") = "P"
                        shiireGenkaMeisaiTable.ImportRow(uriGenkaRow)
                    Next

                ' Each row is imported twice: with a plus sign into SeizoGenka, then, after its
                ' sign is switched, with a minus sign into ShiireGenka. This order matters because
                ' ImportRow copies the values as they are at that moment. Example for one month:
                ' UriageGenka 500, RangeSeihinTanaoroshi 50 and TokiSeizoGenka 200 give SeizoGenka
                ' 250 and ShiireGenka 500 - 250 = 250.
                Case "RangeSeihinTanaoroshi", "TokiSeizoGenka" '科目残高集計項目=製造原価
                    For Each seizoGenkaRow As DataRow In result.Tables(tableCount).Rows
                        seizoGenkaRow("TotalSeifuKbn") = "P"
                        seizoGenkaMeisaiTable.ImportRow(seizoGenkaRow)
                        seizoGenkaRow("TotalSeifuKbn") = "M"
                        shiireGenkaMeisaiTable.ImportRow(seizoGenkaRow)
                    Next

                ' JinkenhiRomuhi becomes Jinkenhi plus Romuhi.
                Case "Jinkenhi", "Romuhi" '科目残高集計項目=人件費+労務費
                    For Each jinkehiRomuhiRow As DataRow In result.Tables(tableCount).Rows
                        jinkehiRomuhiRow("TotalSeifuKbn") = "P"
                        jinkehiRomuhiTotalTable.ImportRow(jinkehiRomuhiRow)
                    Next

                ' OtherTotal becomes Hankanhi minus the thirteen selling-cost ranges listed here.
                Case "Hankanhi", "RangeKyuryochingin", "RangeHanFukuriKoseihi", "RangeHanShomohinhi", _
                     "RangeHanChidaiYachin", "RangeEigyoHanGenkaShokyakuhi", "RangeEigyoHanRyohiTsushin", _
                     "RangeHanSuidoKonetsuhi", "RangeHanSharyohi", "RangeHanNidukuriHosohi", _
                     "HanUnchin", "RangeEigyoHanKokokuSendenhi", "RangeEigyoHanSettaiKosaihi", _
                     "RangeEigyoHanSozeiKoka" '科目残高集計項目=販売管理費－この範囲内に存在する科目
                    For Each useOtherTotalRow As DataRow In result.Tables(tableCount).Rows
                        ' Only the table named Hankanhi adds; every other table in this case
                        ' subtracts.
                        If result.Tables(tableCount).TableName.Equals("Hankanhi") Then _
                            useOtherTotalRow("TotalSeifuKbn") = "P" _
                        Else _
                            useOtherTotalRow("TotalSeifuKbn") = "M"
                        otherTotalTable.ImportRow(useOtherTotalRow)
                    Next

                ' OtherKeihiTotal becomes Keihi minus the seven manufacturing ranges listed here;
                ' only the Keihi table adds.
                Case "Keihi", "RangeSeiShomohinhi", "RangeSeiChidaiYachin", "RangeEigyoSeiGenkashokyakuhi", _
                      "SeiRyohiKotsuhi", "SeiDenryokuhi", "RangeSeiSuidoKonetsuhi", _
                     "RangeSeiShuzenhi" '科目残高集計項目=経費－この範囲内に存在する科目
                    For Each useOtherKeihiTotalRow As DataRow In result.Tables(tableCount).Rows
                        If result.Tables(tableCount).TableName.Equals("Keihi") Then _
                            useOtherKeihiTotalRow("TotalSeifuKbn") = "P" _
                        Else _
                            useOtherKeihiTotalRow("TotalSeifuKbn") = "M"
                        otherKeihiTotalTable.ImportRow(useOtherKeihiTotalRow)
                    Next

            End Select

        Next

        ' 合計行用テーブルの追加

        Dim batchTable As DataTable

        'データセットにデータを格納
        For tableCount As Integer = 1 To 5

            ' Each summed table is collapsed into a fresh table with the same name, so result
            ' gains the five names that SortUseTable expects.
            Select Case tableCount
                Case 1
                    batchTable = shiireGenkaMeisaiTable
                Case 2
                    batchTable = seizoGenkaMeisaiTable
                Case 3
                    batchTable = jinkehiRomuhiTotalTable
                Case 4
                    batchTable = otherTotalTable
                Case 5
                    batchTable = otherKeihiTotalTable
            End Select

            ' 使用ﾃｰﾌﾞﾙの作成
            useTable = CreateUseTable(batchTable.TableName)

            'データ行の作成
            For kiKbn As Integer = 1 To 3

                'データ行の作成
                Dim useRow As DataRow = useTable.NewRow
                ' The three rows again follow period order, so the summed tables have the same row
                ' layout that CreateMeisaiData reads from the key tables.
                useRow("kiKbn") = kiKbn
                ' A summed table holds several imported rows per period, and the KiKbn filter
                ' keeps the periods apart. For example, KiKbn = 1 AND TotalSeifuKbn = 'P' sums
                ' only the current-period plus rows.
                kiFilterStr = String.Format("KiKbn = {0} AND ", kiKbn)

                '各項目の設定
                useRow("KishuZandaka") = NullReplace.NDec(batchTable.Compute("Sum(KishuZandaka)", kiFilterStr & "TotalSeifuKbn = 'P'")) - _
                                         NullReplace.NDec(batchTable.Compute("Sum(KishuZandaka)", kiFilterStr & "TotalSeifuKbn = 'M'"))

                For ctr As Integer = 1 To 13
                    useRow("HasseiGaku" & ctr) = _
                        NullReplace.NDec(batchTable.Compute("Sum(HasseiGaku" & ctr & ")", kiFilterStr & "TotalSeifuKbn = 'P'")) - _
                        NullReplace.NDec(batchTable.Compute("Sum(HasseiGaku" & ctr & ")", kiFilterStr & "TotalSeifuKbn = 'M'"))
                    useRow("Zandaka" & ctr) = _
                        NullReplace.NDec(batchTable.Compute("Sum(Zandaka" & ctr & ")", kiFilterStr & "TotalSeifuKbn = 'P'")) - _
                        NullReplace.NDec(batchTable.Compute("Sum(Zandaka" & ctr & ")", kiFilterStr & "TotalSeifuKbn = 'M'"))
                Next

                useTable.Rows.Add(useRow)

            Next

            ' データセットに格納
            result.Tables.Add(useTable)

        Next

        ' The dataset holds 46 tables: 24 range keys, 17 total keys and 5 summed tables.
        ' SortUseTable keeps the 41 whose names are UseTableIndex members.
        Return result

    End Function

    '帳票用ヘッダー情報作成
    Private Function CreateHeaderData(ByVal tsukisu As Integer) As CZaiEigyoNaiyoShirabeHeaderData

        Dim result As New CZaiEigyoNaiyoShirabeHeaderData
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        Dim teishutsuKikan As JapaneseEra = Nothing
        Dim headerRow As CZaiEigyoNaiyoShirabeHeaderData.C_ZaiEigyoNaiyoShirabeHeaderRow
        Dim tsukiSelect() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim dateUtil As New DateUtil()
        Dim primaryKeyString As String

        ' 月数情報より表示されている範囲の最終月の期間を取得する
        primaryKeyString = String.Format("KiKbn = {0} AND Tsukisu = {1} AND YukoKbn = {2}", CInt(UseKikbn.Toki), tsukisu, True)
        ' Only current-period month rows are searched, and the first match's KikanTo date gives
        ' the era, year and month printed in the header. At least one row must match, otherwise
        ' tsukiSelect(0) fails.
        tsukiSelect = CType(tsukisuLogic.GetTsukiInfo(myUserContext, UseKikbn.Toki).C_ZaiTsukisu.Select(primaryKeyString), CZaiTsukisuData.C_ZaiTsukisuRow())
        teishutsuKikan = dateUtil.ToJapaneseEra(tsukiSelect(0).KikanTo)

        headerRow = result.C_ZaiEigyoNaiyoShirabeHeader.NewC_ZaiEigyoNaiyoShirabeHeaderRow

        '固定値
        headerRow.KomonsakiID = myUserContext.Komonsaki.KomonsakiID
        headerRow.KomonsakiName = myUserContext.Komonsaki.Name
        headerRow.TeishutsuGengo = teishutsuKikan.Era
        headerRow.TeishutsuNen = teishutsuKikan.Year
        headerRow.TeishutsuTsuki = teishutsuKikan.Month
        ' Month 13 is printed with the closing label 決算; any other month is printed as its count
        ' followed by ヶ, e.g. 5 gives 5ヶ.
        If tsukisu = 13 Then
            headerRow.TeishutsuTsukisu = "決算"
        Else
            headerRow.TeishutsuTsukisu = String.Format("{0}ヶ", tsukisu)
        End If

        ' Each header dataset holds exactly this one row, and CreateReportData calls this method
        ' once per month.
        result.C_ZaiEigyoNaiyoShirabeHeader.AddC_ZaiEigyoNaiyoShirabeHeaderRow(headerRow)

        Return result

    End Function

    '帳票用明細情報作成
    Private Function CreateMeisaiData(ByVal tsukisu As Integer, _
                                      ByVal useTableDs As DataSet) As CZaiEigyoNaiyoShirabeMeisaiData

        ' Produces four detail rows per table of useTableDs, so 164 rows for the 41 sorted tables,
        ' ordered by table and then by GyoKbn.
        Dim result As New CZaiEigyoNaiyoShirabeMeisaiData
        Dim meisaiRow As CZaiEigyoNaiyoShirabeMeisaiData.C_ZaiEigyoNaiyoShirabeMeisaiRow
        Dim zandakaKbn As String  '科目、合計科目残高データ区分
        Dim kingaku As Decimal '金額
        ' Comparison base: the same column one row further down the same table, which is one
        ' period earlier.
        Dim taihi As Decimal  '対比の基準額(前年)
        ' Base for the sales ratio: the same column and row of the JunUriage table.
        Dim uriWariai As Decimal '売上対比の基準額(純売上)
        ' Base for the profit ratio, chosen by table: zero for the first four tables,
        ' UriageSoSoneki for the profit and selling-cost items, SeizoGenka for the manufacturing
        ' items. A zero base makes the ratio 0.
        Dim riekiWariai As Decimal  '利益率の基準額

        ' 使用テーブル
        For tableCount As Integer = 0 To useTableDs.Tables.Count - 1

            ' 行数
            For gyoCount As Integer = 1 To 4

                'データ行の作成
                meisaiRow = result.C_ZaiEigyoNaiyoShirabeMeisai.NewC_ZaiEigyoNaiyoShirabeMeisaiRow
                ' The position tableCount is compared with UseTableIndex values below, so this
                ' relies on SortUseTable having put each table at its enum index.
                With useTableDs.Tables(tableCount)
                    ' 行ごとの金額、対比を設定する
                    Select Case gyoCount
                        ' Current month: the amount comes from row 0 and the comparison base from
                        ' row 1 of the same HasseiGakuN column.
                        Case GyoKbn.TouGetsu '1:当月

                            '発生額、対比、売上対比、利益率
                            zandakaKbn = String.Format("HasseiGaku{0}", tsukisu)
                            ' Example: tsukisu 7 reads HasseiGaku7 from the current-period row and
                            ' from the previous-period row.
                            kingaku = NullReplace.NDec(.Rows(0)(zandakaKbn))
                            taihi = NullReplace.NDec(.Rows(1)(zandakaKbn))
                            uriWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.JunUriage).Rows(0)(zandakaKbn))

                            ' The three cases cover all 41 indexes. A new UseTableIndex member
                            ' needs a case in each of the four blocks; otherwise riekiWariai keeps
                            ' the value left by the previous table, because it is declared outside
                            ' the loops.
                            Select Case tableCount
                                Case UseTableIndex.JunUriage, _
                                     UseTableIndex.UriageGenka, _
                                     UseTableIndex.ShiireGenka, _
                                     UseTableIndex.SeizoGenka
                                    ' Sales and cost items get no profit ratio.
                                    riekiWariai = 0
                                Case UseTableIndex.UriageSoSoneki, _
                                     UseTableIndex.Hankanhi, _
                                     UseTableIndex.EigyoSonneki, _
                                     UseTableIndex.EigyogaiShueki, _
                                     UseTableIndex.EigyogaiHiyo, _
                                     UseTableIndex.KeijoSoneki, _
                                     UseTableIndex.TokubetsuRieki, _
                                     UseTableIndex.TokubetsuSonshitsu, _
                                     UseTableIndex.ZeibikimaeTokiRieki, _
                                     UseTableIndex.JinkenhiRomuhi, _
                                     UseTableIndex.RangeKyuryochingin, _
                                     UseTableIndex.RangeHanFukuriKoseihi, _
                                     UseTableIndex.RangeHanShomohinhi, _
                                     UseTableIndex.RangeHanChidaiYachin, _
                                     UseTableIndex.RangeEigyoHanGenkaShokyakuhi, _
                                     UseTableIndex.RangeEigyoHanRyohiTsushin, _
                                     UseTableIndex.RangeHanSuidoKonetsuhi, _
                                     UseTableIndex.RangeHanSharyohi, _
                                     UseTableIndex.RangeHanNidukuriHosohi, _
                                     UseTableIndex.HanUnchin, _
                                     UseTableIndex.RangeEigyoHanKokokuSendenhi, _
                                     UseTableIndex.RangeEigyoHanSettaiKosaihi, _
                                     UseTableIndex.RangeEigyoHanSozeiKoka, _
                                     UseTableIndex.OtherTotal, _
                                     UseTableIndex.RangeShiharaiRisoku
                                    ' Profit and selling-cost items use UriageSoSoneki from the
                                    ' same row and column as the base.
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.UriageSoSoneki).Rows(0)(zandakaKbn))
                                Case UseTableIndex.Zairyohi, _
                                     UseTableIndex.RangeEigyoSeiRomuhi, _
                                     UseTableIndex.RangeSeiFukuriKoseihi, _
                                     UseTableIndex.RangeSeiShomohinhi, _
                                     UseTableIndex.RangeSeiChidaiYachin, _
                                     UseTableIndex.RangeEigyoSeiGenkashokyakuhi, _
                                     UseTableIndex.SeiRyohiKotsuhi, _
                                     UseTableIndex.SeiDenryokuhi, _
                                     UseTableIndex.RangeSeiSuidoKonetsuhi, _
                                     UseTableIndex.RangeSeiShuzenhi, _
                                     UseTableIndex.OtherKeihiTotal, _
                                     UseTableIndex.Gaichuhi
                                    ' Manufacturing items use SeizoGenka from the same row and
                                    ' column as the base.
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.SeizoGenka).Rows(0)(zandakaKbn))
                            End Select

                        ' Cumulative: the same rows as the current month, read from the ZandakaN
                        ' column instead.
                        Case GyoKbn.Ruikei '2:累計
                            '残高、対比、売上対比、利益率
                            zandakaKbn = String.Format("Zandaka{0}", tsukisu)
                            kingaku = NullReplace.NDec(.Rows(0)(zandakaKbn))
                            taihi = NullReplace.NDec(.Rows(1)(zandakaKbn))
                            uriWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.JunUriage).Rows(0)(zandakaKbn))

                            Select Case tableCount
                                Case UseTableIndex.JunUriage, _
                                     UseTableIndex.UriageGenka, _
                                     UseTableIndex.ShiireGenka, _
                                     UseTableIndex.SeizoGenka
                                    riekiWariai = 0
                                Case UseTableIndex.UriageSoSoneki, _
                                     UseTableIndex.Hankanhi, _
                                     UseTableIndex.EigyoSonneki, _
                                     UseTableIndex.EigyogaiShueki, _
                                     UseTableIndex.EigyogaiHiyo, _
                                     UseTableIndex.KeijoSoneki, _
                                     UseTableIndex.TokubetsuRieki, _
                                     UseTableIndex.TokubetsuSonshitsu, _
                                     UseTableIndex.ZeibikimaeTokiRieki, _
                                     UseTableIndex.JinkenhiRomuhi, _
                                     UseTableIndex.RangeKyuryochingin, _
                                     UseTableIndex.RangeHanFukuriKoseihi, _
                                     UseTableIndex.RangeHanShomohinhi, _
                                     UseTableIndex.RangeHanChidaiYachin, _
                                     UseTableIndex.RangeEigyoHanGenkaShokyakuhi, _
                                     UseTableIndex.RangeEigyoHanRyohiTsushin, _
                                     UseTableIndex.RangeHanSuidoKonetsuhi, _
                                     UseTableIndex.RangeHanSharyohi, _
                                     UseTableIndex.RangeHanNidukuriHosohi, _
                                     UseTableIndex.HanUnchin, _
                                     UseTableIndex.RangeEigyoHanKokokuSendenhi, _
                                     UseTableIndex.RangeEigyoHanSettaiKosaihi, _
                                     UseTableIndex.RangeEigyoHanSozeiKoka, _
                                     UseTableIndex.OtherTotal, _
                                     UseTableIndex.RangeShiharaiRisoku
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.UriageSoSoneki).Rows(0)(zandakaKbn))
                                Case UseTableIndex.Zairyohi, _
                                     UseTableIndex.RangeEigyoSeiRomuhi, _
                                     UseTableIndex.RangeSeiFukuriKoseihi, _
                                     UseTableIndex.RangeSeiShomohinhi, _
                                     UseTableIndex.RangeSeiChidaiYachin, _
                                     UseTableIndex.RangeEigyoSeiGenkashokyakuhi, _
                                     UseTableIndex.SeiRyohiKotsuhi, _
                                     UseTableIndex.SeiDenryokuhi, _
                                     UseTableIndex.RangeSeiSuidoKonetsuhi, _
                                     UseTableIndex.RangeSeiShuzenhi, _
                                     UseTableIndex.OtherKeihiTotal, _
                                     UseTableIndex.Gaichuhi
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.SeizoGenka).Rows(0)(zandakaKbn))
                            End Select

                        ' Prior-year month: every read moves one row down, so the amount comes
                        ' from row 1, the comparison from row 2 and both ratio bases from row 1 of
                        ' their tables.
                        Case GyoKbn.ZenDouGetsu '3:前年同月

                            '発生額、対比、売上対比、利益率
                            zandakaKbn = String.Format("HasseiGaku{0}", tsukisu)
                            ' Example: tsukisu 7 gives the previous period's HasseiGaku7 as the
                            ' amount and the period before that as the comparison base.
                            kingaku = NullReplace.NDec(.Rows(1)(zandakaKbn))
                            taihi = NullReplace.NDec(.Rows(2)(zandakaKbn))
                            uriWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.JunUriage).Rows(1)(zandakaKbn))

                            Select Case tableCount
                                Case UseTableIndex.JunUriage, _
                                     UseTableIndex.UriageGenka, _
                                     UseTableIndex.ShiireGenka, _
                                     UseTableIndex.SeizoGenka
                                    riekiWariai = 0
                                Case UseTableIndex.UriageSoSoneki, _
                                     UseTableIndex.Hankanhi, _
                                     UseTableIndex.EigyoSonneki, _
                                     UseTableIndex.EigyogaiShueki, _
                                     UseTableIndex.EigyogaiHiyo, _
                                     UseTableIndex.KeijoSoneki, _
                                     UseTableIndex.TokubetsuRieki, _
                                     UseTableIndex.TokubetsuSonshitsu, _
                                     UseTableIndex.ZeibikimaeTokiRieki, _
                                     UseTableIndex.JinkenhiRomuhi, _
                                     UseTableIndex.RangeKyuryochingin, _
                                     UseTableIndex.RangeHanFukuriKoseihi, _
                                     UseTableIndex.RangeHanShomohinhi, _
                                     UseTableIndex.RangeHanChidaiYachin, _
                                     UseTableIndex.RangeEigyoHanGenkaShokyakuhi, _
                                     UseTableIndex.RangeEigyoHanRyohiTsushin, _
                                     UseTableIndex.RangeHanSuidoKonetsuhi, _
                                     UseTableIndex.RangeHanSharyohi, _
                                     UseTableIndex.RangeHanNidukuriHosohi, _
                                     UseTableIndex.HanUnchin, _
                                     UseTableIndex.RangeEigyoHanKokokuSendenhi, _
                                     UseTableIndex.RangeEigyoHanSettaiKosaihi, _
                                     UseTableIndex.RangeEigyoHanSozeiKoka, _
                                     UseTableIndex.OtherTotal, _
                                     UseTableIndex.RangeShiharaiRisoku
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.UriageSoSoneki).Rows(1)(zandakaKbn))
                                Case UseTableIndex.Zairyohi, _
                                     UseTableIndex.RangeEigyoSeiRomuhi, _
                                     UseTableIndex.RangeSeiFukuriKoseihi, _
                                     UseTableIndex.RangeSeiShomohinhi, _
                                     UseTableIndex.RangeSeiChidaiYachin, _
                                     UseTableIndex.RangeEigyoSeiGenkashokyakuhi, _
                                     UseTableIndex.SeiRyohiKotsuhi, _
                                     UseTableIndex.SeiDenryokuhi, _
                                     UseTableIndex.RangeSeiSuidoKonetsuhi, _
                                     UseTableIndex.RangeSeiShuzenhi, _
                                     UseTableIndex.OtherKeihiTotal, _
                                     UseTableIndex.Gaichuhi
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.SeizoGenka).Rows(1)(zandakaKbn))
                            End Select

                        ' Prior-year cumulative: the same row shift as GyoKbn 3, read from the
                        ' ZandakaN column.
                        Case GyoKbn.ZenRuikei '4:前年累計

                            '残高、対比、売上対比、利益率
                            zandakaKbn = String.Format("Zandaka{0}", tsukisu)
                            kingaku = NullReplace.NDec(.Rows(1)(zandakaKbn))
                            taihi = NullReplace.NDec(.Rows(2)(zandakaKbn))
                            uriWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.JunUriage).Rows(1)(zandakaKbn))

                            Select Case tableCount
                                Case UseTableIndex.JunUriage, _
                                     UseTableIndex.UriageGenka, _
                                     UseTableIndex.ShiireGenka, _
                                     UseTableIndex.SeizoGenka
                                    riekiWariai = 0
                                Case UseTableIndex.UriageSoSoneki, _
                                     UseTableIndex.Hankanhi, _
                                     UseTableIndex.EigyoSonneki, _
                                     UseTableIndex.EigyogaiShueki, _
                                     UseTableIndex.EigyogaiHiyo, _
                                     UseTableIndex.KeijoSoneki, _
                                     UseTableIndex.TokubetsuRieki, _
                                     UseTableIndex.TokubetsuSonshitsu, _
                                     UseTableIndex.ZeibikimaeTokiRieki, _
                                     UseTableIndex.JinkenhiRomuhi, _
                                     UseTableIndex.RangeKyuryochingin, _
                                     UseTableIndex.RangeHanFukuriKoseihi, _
                                     UseTableIndex.RangeHanShomohinhi, _
                                     UseTableIndex.RangeHanChidaiYachin, _
                                     UseTableIndex.RangeEigyoHanGenkaShokyakuhi, _
                                     UseTableIndex.RangeEigyoHanRyohiTsushin, _
                                     UseTableIndex.RangeHanSuidoKonetsuhi, _
                                     UseTableIndex.RangeHanSharyohi, _
                                     UseTableIndex.RangeHanNidukuriHosohi, _
                                     UseTableIndex.HanUnchin, _
                                     UseTableIndex.RangeEigyoHanKokokuSendenhi, _
                                     UseTableIndex.RangeEigyoHanSettaiKosaihi, _
                                     UseTableIndex.RangeEigyoHanSozeiKoka, _
                                     UseTableIndex.OtherTotal, _
                                     UseTableIndex.RangeShiharaiRisoku
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.UriageSoSoneki).Rows(1)(zandakaKbn))
                                Case UseTableIndex.Zairyohi, _
                                     UseTableIndex.RangeEigyoSeiRomuhi, _
                                     UseTableIndex.RangeSeiFukuriKoseihi, _
                                     UseTableIndex.RangeSeiShomohinhi, _
                                     UseTableIndex.RangeSeiChidaiYachin, _
                                     UseTableIndex.RangeEigyoSeiGenkashokyakuhi, _
                                     UseTableIndex.SeiRyohiKotsuhi, _
                                     UseTableIndex.SeiDenryokuhi, _
                                     UseTableIndex.RangeSeiSuidoKonetsuhi, _
                                     UseTableIndex.RangeSeiShuzenhi, _
                                     UseTableIndex.OtherKeihiTotal, _
                                     UseTableIndex.Gaichuhi
                                    riekiWariai = NullReplace.NDec(useTableDs.Tables(UseTableIndex.SeizoGenka).Rows(1)(zandakaKbn))
                            End Select

                    End Select

                End With

                ' 金額は千円単位で表示
                meisaiRow.KomokuNumber = tableCount + 1                     '項目No
                ' KomokuNumber runs from 1 to 41 from the table position, and GyoKbn from 1 to 4
                ' from the loop.
                meisaiRow.GyoKbn = gyoCount                                 '行区分
                ' The amount is divided by 1000 to give thousands and passed to Math.RoundDown
                ' with zero digits. The ratios below use the undivided kingaku, so the amount and
                ' its base are in the same unit.
                meisaiRow.Kingaku = Math.RoundDown(kingaku / 1000, 0)       '金額
                ' A zero base gives a ratio of 0 instead of a Decimal division by zero, which
                ' would throw.
                If taihi = 0 Then
                    meisaiRow.Taihi = 0
                Else
                    ' Percentage with two decimals: for example, kingaku 1,500,000 against taihi
                    ' 1,200,000 gives 125.
                    meisaiRow.Taihi = Math.RoundDown(kingaku / taihi * 100, 2)     '対比
                    ' Only the upper end is clamped: 10000 or more becomes 9999.99, while negative
                    ' values are kept as computed.
                    If meisaiRow.Taihi >= 10000 Then meisaiRow.Taihi = 9999.99D
                End If
                If uriWariai = 0 Then
                    meisaiRow.UriWariai = 0
                Else
                    ' Example: kingaku 300,000 against net sales of 2,000,000 gives 15.
                    meisaiRow.UriWariai = Math.RoundDown(kingaku / uriWariai * 100, 2)    '売上対比
                    If meisaiRow.UriWariai >= 10000 Then meisaiRow.UriWariai = 9999.99D
                End If
                If riekiWariai = 0 Then
                    meisaiRow.RiekiWariai = 0
                Else
                    ' Example: kingaku 450,000 against a base of 1,800,000 gives 25.
                    meisaiRow.RiekiWariai = Math.RoundDown(kingaku / riekiWariai * 100, 2) '利益率
                    If meisaiRow.RiekiWariai >= 10000 Then meisaiRow.RiekiWariai = 9999.99D
                End If

                ' The row is added even when all its values are zero; the check below only feeds
                ' the flag.
                result.C_ZaiEigyoNaiyoShirabeMeisai.AddC_ZaiEigyoNaiyoShirabeMeisaiRow(meisaiRow)

                ' outputCount grows by at most one per row, when any stored value among Kingaku,
                ' Taihi, UriWariai and RiekiWariai is non-zero. Because the stored values are
                ' checked, a row whose stored Kingaku is 0 counts only if one of its ratios is
                ' non-zero.
                If meisaiRow.Kingaku = 0 Then
                    If Not meisaiRow.Taihi = 0 Then
                        outputCount += 1
                    ElseIf Not meisaiRow.UriWariai = 0 Then
                        outputCount += 1
                    ElseIf Not meisaiRow.RiekiWariai = 0 Then
                        outputCount += 1
                    End If
                Else
                    outputCount += 1
                End If

            Next

        Next

        Return result

    End Function

#End Region

End Class
