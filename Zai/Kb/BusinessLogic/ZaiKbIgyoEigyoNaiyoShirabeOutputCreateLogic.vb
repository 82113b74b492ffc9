' Builds the data for a monthly report of medical income and expense items: for each month in a
' requested range it produces one header block and one detail block of 42 items, each in four row
' kinds. CreateReportData stores the user context in a field that every other method reads, so it
' must be set first. GetSummaryKamokuZandaka then turns account and total-item balances for the
' current and two prior periods into one three-row table per item, adding four derived "other"
' tables, each computed as a total minus its listed items. SortUseTable reorders those tables so
' each sits at the position of its UseTableIndex member, and CreateMeisaiData depends on that
' position both for its item number and for choosing the ratio bases. CreateMeisaiData also raises
' the outputCount field whenever a row shows a nonzero figure, and CreateReportData turns that
' count into the has-data flag.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Math = Jalnorex.Ixvorio.Framework.Library.Math

''' <summary>
''' 医業収入内訳書作成ロジッククラスです
''' </summary>
<ClassVersion("1.8.0")> _
Public Class ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic

    Inherits BusinessLogicBase


    ''' <summary>
    ''' その他の収入のテーブル名定数
    ''' </summary>
    ''' <remarks></remarks>
    Const OtherShunyuTableName As String = "OtherShunyu"


    ''' <summary>
    ''' その他の給与費のテーブル名定数
    ''' </summary>
    ''' <remarks></remarks>
    Const OtherKyuyoHiTotalTableName As String = "OtherKyuyoHiTotal"

    ''' <summary>
    ''' その他の材料費のテーブル名定数
    ''' </summary>
    ''' <remarks></remarks>
    Const OtherZairyohiTableName As String = "OtherZairyohi"

    ''' <summary>
    ''' その他の経費のテーブル名定数
    ''' </summary>
    ''' <remarks></remarks>
    Const OtherKeihiTotalTableName As String = "OtherKeihiTotal"


    ''' <summary>
    ''' 区分毎に定数化
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum GyoKbn

        ''' <summary>当月</summary>
        TouGetsu = 1
        ''' <summary>累計</summary>
        Ruikei
        ''' <summary>前年同月</summary>
        ZenDouGetsu
        ''' <summary>前年累計</summary>
        ZenRuikei
    End Enum

    ''' <summary>
    ''' 期区分に対応する定数
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum UseKikbn
        ' 1:当期
        Toki = 1
        ' 2:前期
        Zenki
        ' 3:前前期
        Zenzenki
    End Enum

    ''' <summary>
    ''' 使用テーブルのインデックス
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum UseTableIndex

        '-----------------------------------------
        ' 医業収入
        '-----------------------------------------
        ' [0]:純売上
        JunUriage

        ' [1]:保険診療収入(入院)
        RangeIgyoHokenshinryoNyuin
        ' [2]:保険診療収入(外来)
        RangeIgyoHokenshinryoGairai
        ' [3]:自由診療収入(入院)
        RangeIgyoJiyushinryoNyuin
        ' [4]:自由診療収入(外来)
        RangeIgyoJiyushinryoGairai
        ' [5]:その他収入の合計
        OtherShunyu
        ' [6]:売上原価
        UriageGenka
        ' [7]:営業損益(利益)
        EigyoSonneki
        '-----------------------------------------
        ' 営業外
        '-----------------------------------------
        ' [8]:営業外収入の合計
        EigyogaiShueki
        ' [9]:営業外費用の合計
        EigyogaiHiyo

        ' [10]:経常損益(利益)
        KeijoSoneki
        '-----------------------------------------
        ' 特別損益
        '-----------------------------------------
        ' [11]:特別利益
        TokubetsuRieki
        ' [12]:特別損失
        TokubetsuSonshitsu

        ' [13]:税引前当期利益
        ZeibikimaeTokiRieki

        '-----------------------------------------
        ' 以下は　販売費及び一般管理費の流れ
        '-----------------------------------------
        '給与費合計
        ' [14]:医師給
        RangeIgyoIshikyu

        ' [15]:看護師給料
        RangeIgyoKangoshikyu
        ' [16]:医療技術員及び技能員給料
        RangeIgyoIryoGijutsuinkyu
        ' [17]:事務員給料
        RangeIgyoJimuinkyu
        ' [18]:技能労務員給料
        RangeIgyoGinoRomuinkyu
        ' [19]:役員報酬
        RangeIgyoYakuinhoshu
        ' [20]:その他の給与
        OtherKyuyoHiTotal
        '----------------------------
        '材料費合計
        ' [21]:医薬品費
        RangeIgyoIyakuhinhi
        ' [22]:診療材料費
        RangeIgyoShinryoZairyohi
        ' [23]:給食材料費
        RangeIgyoKyushokuZairyohi
        ' [24]:医療器具備品費
        RangeIgyoIryoKiguBihin
        ' [25]:その他の材料費
        OtherZairyohi
        '-----------------------------------------
        '経費合計
        ' [26]:福利厚生費
        RangeIgyoFukuriKoseihi
        ' [27]:消耗品費
        RangeSeiShomohinhi
        ' [28]:地代家賃
        RangeSeiChidaiYachin
        ' [29]:賃借料
        RangeIgyoChinshakuryo
        ' [30]:保険料
        RangeIgyoHokenryo
        ' [31]:修繕費
        RangeSeiShuzenhi

        ' [32]:旅費交通費
        RangeIgyoRyohiKotsuhi
        ' [33]:通信費
        RangeIgyoTsushinhi
        ' [34]:水道光熱費
        RangeIgyoSuidoKonetsuhi
        ' [35]:被服費
        RangeIgyoHifukuhi
        ' [36]:委託費
        RangeIgyoItakuhi
        ' [37]:交際費
        RangeIgyoKosaihi

        ' [38]:その他の経費の合計
        OtherKeihiTotal

        ' [39]:減価償却費
        SeiGenkaShokyakuhi
        ' [40]:資産減耗損
        RangeIgyoShisanGenmoSon
        ' [41]:試験研究費
        RangeIgyoShikenKenkyuhi

    End Enum

    ''' <summary>
    ''' 出力件数のカウンタ変数です。
    ''' </summary>
    ''' <remarks></remarks>
    Dim outputCount As Integer = 0

    ''' <summary>
    ''' ユーザーコンテキスト退避
    ''' </summary>
    ''' <remarks></remarks>
    Private myUserContext As UserContextData

    ''' <summary>
    ''' レポート出力用データを作成します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisuFrom">月数</param>
    ''' <param name="tsukisuTo">月数</param>
    ''' <returns>医業内訳書表　帳票出力データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer) As ZaiKbEigyoNaiyoShirabeOutputResultData

        Dim resultData As New ZaiKbEigyoNaiyoShirabeOutputResultData
        Dim cZaiEditBaseLogic As New ZaiFwEditBaseLogic
        Dim cZaiFwJimushoInfoLogic As New ZaiFwJimushoInfoLogic
        ' The office name, output style and industry lookups each read only the first row of the
        ' data these helpers return.
        Dim cZaiFwBasicInfoDataLogic As New ZaiFwBasicInfoLogic

        Dim summaryDs As New DataSet
        ' There is one header entry and one detail entry per month number from tsukisuFrom to
        ' tsukisuTo inclusive; for example 4 to 6 gives 3 entries holding months 4, 5 and 6, and
        ' equal bounds give a single entry.
        Dim loopLimit As Integer = tsukisuTo - tsukisuFrom + 1
        Dim index As Integer
        Dim eigyoNaiyoShirabeHeaderData() As CZaiEigyoNaiyoShirabeHeaderData
        Dim eigyoNaiyoShirabeMeisaiData() As CZaiEigyoNaiyoShirabeMeisaiData

        Dim kessanKbn As Boolean

        ' This must be stored before any helper runs, because GetSummaryKamokuZandaka,
        ' CreateHeaderData and CreateMeisaiData read myUserContext instead of taking the context
        ' as a parameter.
        myUserContext = userContext

        ' 名称等制御データの取得
        resultData.OutputStyleDs = cZaiEditBaseLogic.GetOutputStyle(myUserContext)
        ' 事務所名
        resultData.JimushoName = cZaiFwJimushoInfoLogic.GetJimushoInfoData(myUserContext).M_CmmJimushoInfo(0).JimushoName

        ' The first output-style row decides whether closing entries are included in the sums;
        ' kessanStr in GetSummaryKamokuZandaka shows how this flag picks the source balance
        ' columns.
        kessanKbn = resultData.OutputStyleDs.M_ZaiOutputStyle(0).KbEigyoShirabeKessanShiwakeKbn
        summaryDs = GetSummaryKamokuZandaka(kessanKbn)
        ' Sorting must come before CreateMeisaiData, which addresses tables by position rather
        ' than by name, for example taking JunUriage as Tables(0).
        summaryDs = SortUseTable(summaryDs)


        ' ヘッダー情報
        ReDim eigyoNaiyoShirabeHeaderData(loopLimit - 1)
        ReDim eigyoNaiyoShirabeMeisaiData(loopLimit - 1)

        ' 月毎の情報の作成
        For index = 0 To loopLimit - 1
            'ヘッダー情報
            eigyoNaiyoShirabeHeaderData(index) = CreateHeaderData(tsukisuFrom + index)
            ' tsukisuFrom + index is the month number, 1 to 12 or 13 for the closing month; the
            ' same sorted summaryDs serves every month, and only the column that is read changes.
            eigyoNaiyoShirabeMeisaiData(index) = CreateMeisaiData(tsukisuFrom + index, summaryDs)

        Next

        ' outputCount is a class field that CreateMeisaiData raises for each detail row with any
        ' nonzero amount or ratio; it is read only after every month has been built, so the flag
        ' is True when any month has at least one such row.
        If outputCount = 0 Then
            '出力件数が0件だった場合、出力データ無しとする。
            resultData.OutputDataFlg = False
        Else
            'データあり
            resultData.OutputDataFlg = True
        End If

        ' ヘッダー情報
        resultData.EigyoNaiyoShirabeHeaderDs = eigyoNaiyoShirabeHeaderData
        ' 明細情報
        resultData.EigyoNaiyoShirabeMeisaiDs = eigyoNaiyoShirabeMeisaiData

        ' 業種
        resultData.GyoshuKbn = cZaiFwBasicInfoDataLogic.GetBasicInfoData(myUserContext).M_ZaiBasicInfo(0).GyoshuKbn

        Return resultData
    End Function

    ''' <summary>
    ''' 条件区分に合わせた、予装識別IDのリストを返します。
    ''' </summary>
    ''' <param name="kamokuKbn">True:勘定科目単位の場合</param>
    ''' <returns>予装識別ID文字列配列</returns>
    ''' <remarks></remarks>
    Private Function GetYosoShikibetsuIDList(ByVal kamokuKbn As Boolean) As String()

        ' Each returned string becomes a table name in GetSummaryKamokuZandaka. Strings meant for
        ' the report must equal a UseTableIndex member name exactly, because SortUseTable places
        ' tables by name; Kyuyohi, Zairyohi and Keihi serve only as group totals for the "other"
        ' tables and are dropped when sorting.
        Dim idArray() As String

        ' True gives 26 account-level IDs (indexes 0 to 25), whose balances are summed over all
        ' accounts mapped to each ID; False gives 15 total-item IDs (indexes 0 to 14), each read
        ' from the first total item found for it.
        If kamokuKbn Then
            ' 勘定科目単位のリストを返します。
            ReDim idArray(25)

            'RangeIgyoHokenshinryoNyuin	保険診療収入-入院
            idArray(0) = "RangeIgyoHokenshinryoNyuin"
            'RangeIgyoHokenshinryoGairai	保険診療収入-外来
            idArray(1) = "RangeIgyoHokenshinryoGairai"
            'RangeIgyoJiyushinryoNyuin	自由診療収入-入院
            idArray(2) = "RangeIgyoJiyushinryoNyuin"
            'RangeIgyoJiyushinryoGairai	自由診療収入-外来
            idArray(3) = "RangeIgyoJiyushinryoGairai"

            'RangeIgyoIshikyu	給与費-医師給
            idArray(4) = "RangeIgyoIshikyu"
            'RangeIgyoKangoshikyu	看護師給
            idArray(5) = "RangeIgyoKangoshikyu"
            'RangeIgyoIryoGijutsuinkyu	医療技術員及び技能員給
            idArray(6) = "RangeIgyoIryoGijutsuinkyu"
            'RangeIgyoJimuinkyu	事務員給
            idArray(7) = "RangeIgyoJimuinkyu"
            'RangeIgyoGinoRomuinkyu	技能労務員給
            idArray(8) = "RangeIgyoGinoRomuinkyu"

            'RangeIgyoYakuinhoshu	役員報酬
            idArray(9) = "RangeIgyoYakuinhoshu"

            'RangeIgyoIyakuhinhi	医薬品費
            idArray(10) = "RangeIgyoIyakuhinhi"

            'RangeIgyoShinryoZairyohi	診療材料費
            idArray(11) = "RangeIgyoShinryoZairyohi"

            'RangeIgyoKyushokuZairyohi	給食材料費
            idArray(12) = "RangeIgyoKyushokuZairyohi"

            'RangeIgyoIryoKiguBihin	医療器具備品費
            idArray(13) = "RangeIgyoIryoKiguBihin"

            'RangeIgyoFukuriKoseihi	福利厚生費
            idArray(14) = "RangeIgyoFukuriKoseihi"

            'RangeSeiShomohinhi	消耗品費
            idArray(15) = "RangeSeiShomohinhi"

            'RangeSeiChidaiYachin	地代家賃
            idArray(16) = "RangeSeiChidaiYachin"

            'RangeIgyoChinshakuryo	賃借料
            idArray(17) = "RangeIgyoChinshakuryo"

            'RangeIgyoHokenryo	保険料
            idArray(18) = "RangeIgyoHokenryo"

            'RangeSeiShuzenhi	修繕費
            idArray(19) = "RangeSeiShuzenhi"

            'RangeIgyoRyohiKotsuhi	旅費交通費
            idArray(20) = "RangeIgyoRyohiKotsuhi"

            'RangeIgyoTsushinhi	通信費
            idArray(21) = "RangeIgyoTsushinhi"

            'RangeIgyoSuidoKonetsuhi	水道光熱費
            idArray(22) = "RangeIgyoSuidoKonetsuhi"

            'RangeIgyoHifukuhi	被服費
            idArray(23) = "RangeIgyoHifukuhi"

            'RangeIgyoItakuhi	委託費
            idArray(24) = "RangeIgyoItakuhi"

            'RangeIgyoKosaihi	交際費
            idArray(25) = "RangeIgyoKosaihi"

        Else
            ' 損益単位のリストを返します。
            ReDim idArray(14)

            ' [0]:純売上
            idArray(0) = "JunUriage"
            ' [1]:売上原価
            idArray(1) = "UriageGenka"
            ' [2]:営業損益(利益)
            idArray(2) = "EigyoSonneki"
            ' [3]:営業外収入の合計
            idArray(3) = "EigyogaiShueki"
            ' [4]:営業外費用の合計
            idArray(4) = "EigyogaiHiyo"
            ' [5]:経常損益(利益)
            idArray(5) = "KeijoSoneki"
            ' [6]:特別利益
            idArray(6) = "TokubetsuRieki"
            ' [7]:特別損失
            idArray(7) = "TokubetsuSonshitsu"
            ' [8]:税引前当期利益
            idArray(8) = "ZeibikimaeTokiRieki"
            ' [9]:給与費
            idArray(9) = "Kyuyohi"
            ' [10]:材料費
            idArray(10) = "Zairyohi"
            ' [11]:経費
            idArray(11) = "Keihi"
            ' [12]:減価償却費
            idArray(12) = "SeiGenkaShokyakuhi"
            ' [13]:資産減耗損
            idArray(13) = "RangeIgyoShisanGenmoSon"
            ' [14]:試験研究費
            idArray(14) = "RangeIgyoShikenKenkyuhi"

        End If

        Return idArray

    End Function

    ''' <summary>
    ''' 内部処理用のテーブルを作成します。
    ''' </summary>
    ''' <param name="tableName">テーブル名文字列</param>
    ''' <returns>データテーブル</returns>
    ''' <remarks></remarks>
    Private Function CreateUseTable(ByVal tableName As String) As DataTable
        ' Every intermediate table shares this schema: a period number, a P/M sign flag, the
        ' opening balance, and 13 pairs of monthly amount and balance. GetSummaryKamokuZandaka
        ' relies on these identical column names when it copies rows between tables with
        ' ImportRow.
        Dim useTable As New DataTable(tableName)

        ' Holds 1, 2 or 3 for the current, previous and second-previous period; rows are always
        ' added in that order, so the row index equals the period number minus one.
        useTable.Columns.Add("KiKbn", GetType(Integer))
        ' This stays empty in the per-item tables until the "other" distribution sets it to P for
        ' a group total or M for an itemized entry.
        useTable.Columns.Add("TotalSeifuKbn", GetType(String))
        useTable.Columns.Add("KishuZandaka", GetType(Decimal))
        ' HasseiGaku{n} holds the amount arising in month n and Zandaka{n} the balance for month
        ' n; CreateMeisaiData reads the first for its monthly rows and the second for its
        ' cumulative rows.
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
        ' Index 13 is the closing month, matching tsukisu = 13 in CreateHeaderData and
        ' CreateMeisaiData.
        useTable.Columns.Add("HasseiGaku13", GetType(Decimal))
        useTable.Columns.Add("Zandaka13", GetType(Decimal))

        Return useTable

    End Function

    ''' <summary>
    ''' 科目単位の残高データを集計します。
    ''' </summary>
    ''' <param name="kessanKbn">決算仕訳区分(True:決算仕訳を含む False:決算仕訳を含まない)</param>
    ''' <returns>集計結果のデータセット。各テーブルの行 0:当期  1:前期  2:前々期</returns>
    ''' <remarks></remarks>
    Private Function GetSummaryKamokuZandaka(ByVal kessanKbn As Boolean) As DataSet

        ' These period numbers are passed to the balance services; they match the UseKikbn values
        ' and the KiKbn column written into each row.
        Const touki As Integer = 1
        Const zenki As Integer = 2
        Const zenzenki As Integer = 3

        Dim kanjoKamokuLogic As New ZaiFwKanjoKamokuLogic
        Dim gokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        Dim gokeiZandakaDs As New CZaiGokeiKamokuZandakaData
        Dim tokiGokeiZandakaDs As New CZaiGokeiKamokuZandakaData
        Dim zenkiGokeiZandakaDs As New CZaiGokeiKamokuZandakaData
        Dim zenzenkiGokeiZandakaDs As New CZaiGokeiKamokuZandakaData
        ' This is the account filter prefix. It gains one OR term per mapped account and is reset
        ' to "(" after each identifier, because &= would otherwise carry earlier accounts into the
        ' next table.
        Dim FilterStr As String = "("
        Dim summaryKamokuDs As New DataSet
        Dim kamokuZandakaDs As CZaiKamokuZandakaData = Nothing
        Dim tokiKamokuZandakaDs As CZaiKamokuZandakaData
        Dim zenkiKamokuZandakaDs As CZaiKamokuZandakaData
        Dim zenzenkiKamokuZandakaDs As CZaiKamokuZandakaData
        Dim kessanStr As String
        Dim gokeiFilterStr As String
        Dim kiFilterStr As String
        Dim kamokuArray() As String
        Dim gokeiKamokuArray() As String
        Dim kanjoKamokuData As ZaiKanjoKamokuData
        Dim gokeiKamokuData As ZaiGokeiKamokuData

        Dim useTable As DataTable
        Dim sumTable As DataTable = Nothing
        Dim newRow As DataRow
        Dim row As DataRow
        Dim yosoIndex As Integer
        Dim kamokuIndex As Integer
        Dim kiIndex As Integer
        Dim tukisuZandakaIndex As Integer
        Dim gokeiIndex As Integer
        Dim tableIndex As Integer
        Dim sumIndex As Integer

        ' 決算仕訳を含まない場合は、決算なしの列を集計します
        If kessanKbn Then
            ' An empty suffix reads the plain HasseiGaku{n} and Zandaka{n} columns, which is the
            ' case that includes closing entries.
            kessanStr = String.Empty
        Else
            ' The suffix is appended to the source column name, so for month 3 the sums become
            ' Sum(HasseiGaku3KessanNashi) and Sum(Zandaka3KessanNashi).
            kessanStr = "KessanNashi"
        End If

        '---------------------------------------------------------------------------------------------------
        ' 勘定科目単位の集計
        '---------------------------------------------------------------------------------------------------
        kamokuArray = GetYosoShikibetsuIDList(True)
        ' Balances for each of the three periods are fetched once, before the loop, and reused for
        ' all 26 identifiers.
        tokiKamokuZandakaDs = zandakaLogic.GetKamokuZandakaInfo(myUserContext, touki, Nothing, Nothing, 0)
        zenkiKamokuZandakaDs = zandakaLogic.GetKamokuZandakaInfo(myUserContext, zenki, Nothing, Nothing, 0)
        zenzenkiKamokuZandakaDs = zandakaLogic.GetKamokuZandakaInfo(myUserContext, zenzenki, Nothing, Nothing, 0)

        ' データセットへの代入
        For yosoIndex = 0 To kamokuArray.Length - 1

            ' Looks up the accounts mapped to this identifier; the table is named after the
            ' identifier so that SortUseTable can find it later.
            kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(myUserContext, kamokuArray(yosoIndex))
            ' 予装識別IDをテーブル名とする
            useTable = CreateUseTable(kamokuArray(yosoIndex))

            ' 対象科目の抽出条件を作成します
            If Not kanjoKamokuData Is Nothing Then
                ' Builds a parenthesized OR list ending in AND. For example, accounts 101 and 102
                ' give "(KamokuNaibuID = 101 OR KamokuNaibuID = 102) AND ", and the sign condition
                ' is appended to that below.
                For kamokuIndex = 0 To kanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
                    If kamokuIndex < kanjoKamokuData.M_ZaiKanjoKamoku.Count - 1 Then
                        FilterStr &= String.Format("KamokuNaibuID = {0} OR ", kanjoKamokuData.M_ZaiKanjoKamoku(kamokuIndex).KamokuNaibuID)
                    Else
                        FilterStr &= String.Format("KamokuNaibuID = {0}) AND ", kanjoKamokuData.M_ZaiKanjoKamoku(kamokuIndex).KamokuNaibuID)
                    End If
                Next
            Else
                ' When no accounts are mapped, the filter asks for ID -1, so the sums below see no
                ' matching rows.
                FilterStr &= String.Format("KamokuNaibuID = {0}) AND ", -1)
            End If

            ' 期区分単位にループ
            For kiIndex = 1 To 3
                ' One row is added per period, in the order current, previous, second-previous;
                ' CreateMeisaiData reads rows 0, 1 and 2 by that position.
                newRow = useTable.NewRow
                ' DataRow column lookup falls back to a case-insensitive match, so "kiKbn" writes
                ' the KiKbn column.
                newRow.Item("kiKbn") = kiIndex
                Select Case kiIndex
                    Case UseKikbn.Toki
                        ' A copy of the fetched set is summed each time, so the three fetched sets
                        ' are left unchanged for the following identifiers.
                        kamokuZandakaDs = CType(tokiKamokuZandakaDs.Copy(), CZaiKamokuZandakaData)
                    Case UseKikbn.Zenki
                        kamokuZandakaDs = CType(zenkiKamokuZandakaDs.Copy(), CZaiKamokuZandakaData)
                    Case UseKikbn.Zenzenki
                        kamokuZandakaDs = CType(zenzenkiKamokuZandakaDs.Copy(), CZaiKamokuZandakaData)
                End Select

                With kamokuZandakaDs.C_ZaiKamokuZandaka
                    ' Each figure is the sum over rows flagged P minus the sum over rows flagged
                    ' M; for example, P rows totalling 500 and M rows totalling 120 store 380.
                    ' Compute returns DBNull when no row matches, and each sum passes through NDec
                    ' before the subtraction.
                    newRow.Item("KishuZandaka") = NDec(.Compute("Sum(KishuZandaka)", FilterStr & "TotalSeifuKbn = 'P'")) - NDec(.Compute("Sum(KishuZandaka)", FilterStr & "TotalSeifuKbn = 'M'"))
                    ' Covers months 1 to 12 plus 13 for the closing month, each with its amount
                    ' and balance, and the source column is chosen through kessanStr.
                    For tukisuZandakaIndex = 1 To 13
                        newRow.Item(String.Format("HasseiGaku{0}", tukisuZandakaIndex)) = NDec(.Compute(String.Format("Sum(HasseiGaku{0}{1})", tukisuZandakaIndex, kessanStr), FilterStr & "TotalSeifuKbn = 'P'")) - NDec(.Compute(String.Format("Sum(HasseiGaku{0}{1})", tukisuZandakaIndex, kessanStr), FilterStr & "TotalSeifuKbn = 'M'"))
                        newRow.Item(String.Format("Zandaka{0}", tukisuZandakaIndex)) = NDec(.Compute(String.Format("Sum(Zandaka{0}{1})", tukisuZandakaIndex, kessanStr), FilterStr & "TotalSeifuKbn = 'P'")) - NDec(.Compute(String.Format("Sum(Zandaka{0}{1})", tukisuZandakaIndex, kessanStr), FilterStr & "TotalSeifuKbn = 'M'"))
                    Next
                End With
                useTable.Rows.Add(newRow)
            Next
            ' The dataset gains one table per account-level identifier, 26 in all from this loop.
            summaryKamokuDs.Tables.Add(useTable)
            FilterStr = "("
        Next

        '---------------------------------------------------------------------------------------------------
        ' 合計科目単位の集計
        '---------------------------------------------------------------------------------------------------
        gokeiKamokuArray = GetYosoShikibetsuIDList(False)
        ' Total-item balances are likewise fetched once per period, before the loop.
        tokiGokeiZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, touki)
        zenkiGokeiZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, zenki)
        zenzenkiGokeiZandakaDs = zandakaLogic.GetGokeiKamokuZandakaInfo(myUserContext, zenzenki)

        ' データセットへの代入
        For gokeiIndex = 0 To gokeiKamokuArray.Length - 1

            ' The table is again named after the identifier; Kyuyohi, Zairyohi and Keihi are built
            ' here too, but they serve only as group totals for the "other" tables.
            gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(myUserContext, gokeiKamokuArray(gokeiIndex))
            ' 予装識別IDをテーブル名とする
            useTable = CreateUseTable(gokeiKamokuArray(gokeiIndex))

            If Not gokeiKamokuData Is Nothing Then
                ' Only the first total item returned is used, and its rows are summed without any
                ' P/M split, unlike in the account-level tables.
                gokeiFilterStr = String.Format("GokeiNaibuID = {0}", gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                ' A missing total item filters on -1, so its sums see no rows.
                gokeiFilterStr = String.Format("GokeiNaibuID = {0}", -1)
            End If
            ' 期区分単位にループ
            For kiIndex = 1 To 3
                ' Rows again go in period order 1, 2, 3, with the same row-position meaning as in
                ' the account-level tables.
                newRow = useTable.NewRow
                newRow.Item("kiKbn") = kiIndex
                Select Case kiIndex
                    Case UseKikbn.Toki
                        gokeiZandakaDs = CType(tokiGokeiZandakaDs.Copy(), CZaiGokeiKamokuZandakaData)
                    Case UseKikbn.Zenki
                        gokeiZandakaDs = CType(zenkiGokeiZandakaDs.Copy(), CZaiGokeiKamokuZandakaData)
                    Case UseKikbn.Zenzenki
                        gokeiZandakaDs = CType(zenzenkiGokeiZandakaDs.Copy(), CZaiGokeiKamokuZandakaData)
                End Select

                With gokeiZandakaDs.C_ZaiGokeiKamokuZandaka
                    ' This uses the same column layout and the same kessanStr choice as the
                    ' account-level loop.
                    newRow.Item("KishuZandaka") = NDec(.Compute("Sum(KishuZandaka)", gokeiFilterStr))
                    For tukisuZandakaIndex = 1 To 13
                        newRow.Item(String.Format("HasseiGaku{0}", tukisuZandakaIndex)) = NDec(.Compute(String.Format("Sum(HasseiGaku{0}{1})", tukisuZandakaIndex, kessanStr), gokeiFilterStr))
                        newRow.Item(String.Format("Zandaka{0}", tukisuZandakaIndex)) = NDec(.Compute(String.Format("Sum(Zandaka{0}{1})", tukisuZandakaIndex, kessanStr), gokeiFilterStr))
                    Next
                End With
                useTable.Rows.Add(newRow)
            Next
            ' After this loop the dataset holds 26 account tables and 15 total-item tables.
            summaryKamokuDs.Tables.Add(useTable)

        Next

        Dim otherShunyuTable As DataTable
        Dim otherKyuyohiTable As DataTable
        Dim otherZairyohiTable As DataTable
        Dim otherKeihiTable As DataTable

        ' These four names equal the UseTableIndex members OtherShunyu, OtherKyuyoHiTotal,
        ' OtherZairyohi and OtherKeihiTotal, which SortUseTable needs in order to place the
        ' finished tables.
        otherShunyuTable = CreateUseTable(OtherShunyuTableName)
        otherKyuyohiTable = CreateUseTable(OtherKyuyoHiTotalTableName)
        otherZairyohiTable = CreateUseTable(OtherZairyohiTableName)
        otherKeihiTable = CreateUseTable(OtherKeihiTotalTableName)

        '-------------------------------------------------------------------
        ' 「その他」集計用テーブルへの振り分け
        '-------------------------------------------------------------------
        For tableIndex = 0 To summaryKamokuDs.Tables.Count - 1

            ' 集計テーブル名による処理の分岐
            Select Case summaryKamokuDs.Tables(tableIndex).TableName

                ' A group total is imported as P and each listed item as M, so the later P minus M
                ' sum leaves the part of the total not covered by the listed items. For example,
                ' JunUriage 1000 with the four listed revenue items 300, 200, 100 and 50 leaves
                ' 350 for OtherShunyu. Tables matching no case, such as UriageGenka, feed no
                ' "other" table.
                Case "JunUriage" _
                     , "RangeIgyoHokenshinryoNyuin" _
                     , "RangeIgyoHokenshinryoGairai" _
                     , "RangeIgyoJiyushinryoNyuin" _
                     , "RangeIgyoJiyushinryoGairai"
                    ' 合計はプラス、内訳はマイナスとしてその他の収入の集計用テーブルに取り込む
                    For Each row In summaryKamokuDs.Tables(tableIndex).Rows
                        If summaryKamokuDs.Tables(tableIndex).TableName.Equals("JunUriage") Then
                            ' The flag is written into the summary table's own row before the
                            ' import, so those rows keep P or M afterwards as well.
                            row.Item("TotalSeifuKbn") = "P"
                        Else
                            row.Item("TotalSeifuKbn") = "M"
                        End If

                        ' ImportRow copies the row together with its KiKbn value, so the later
                        ' per-period filter still separates the three periods.
                        otherShunyuTable.ImportRow(row)

                    Next
                ' Salary total minus five listed salary items; RangeIgyoYakuinhoshu is not part of
                ' this group.
                Case "Kyuyohi" _
                     , "RangeIgyoIshikyu" _
                     , "RangeIgyoKangoshikyu" _
                     , "RangeIgyoIryoGijutsuinkyu" _
                     , "RangeIgyoJimuinkyu" _
                     , "RangeIgyoGinoRomuinkyu"

                    For Each row In summaryKamokuDs.Tables(tableIndex).Rows
                        If summaryKamokuDs.Tables(tableIndex).TableName.Equals("Kyuyohi") Then
                            row.Item("TotalSeifuKbn") = "P"
                        Else
                            row.Item("TotalSeifuKbn") = "M"
                        End If

                        otherKyuyohiTable.ImportRow(row)
                    Next
                ' Material total minus its four listed material items.
                Case "Zairyohi" _
                     , "RangeIgyoIyakuhinhi" _
                     , "RangeIgyoShinryoZairyohi" _
                     , "RangeIgyoKyushokuZairyohi" _
                     , "RangeIgyoIryoKiguBihin"

                    For Each row In summaryKamokuDs.Tables(tableIndex).Rows
                        If summaryKamokuDs.Tables(tableIndex).TableName.Equals("Zairyohi") Then
                            row.Item("TotalSeifuKbn") = "P"
                        Else
                            row.Item("TotalSeifuKbn") = "M"
                        End If

                        otherZairyohiTable.ImportRow(row)
                    Next
                ' Expense total minus the twelve listed expense items, and also minus
                ' SeiGenkaShokyakuhi, RangeIgyoShikenKenkyuhi and RangeIgyoYakuinhoshu.
                ' RangeIgyoShisanGenmoSon is in no group, so it is not subtracted anywhere.
                Case "Keihi" _
                     , "RangeIgyoFukuriKoseihi" _
                     , "RangeSeiShomohinhi" _
                     , "RangeSeiChidaiYachin" _
                     , "RangeIgyoChinshakuryo" _
                     , "RangeIgyoHokenryo" _
                     , "RangeSeiShuzenhi" _
                     , "RangeIgyoRyohiKotsuhi" _
                     , "RangeIgyoTsushinhi" _
                     , "RangeIgyoSuidoKonetsuhi" _
                     , "RangeIgyoHifukuhi" _
                     , "RangeIgyoItakuhi" _
                     , "RangeIgyoKosaihi" _
                     , "SeiGenkaShokyakuhi" _
                     , "RangeIgyoShikenKenkyuhi" _
                     , "RangeIgyoYakuinhoshu"

                    For Each row In summaryKamokuDs.Tables(tableIndex).Rows
                        If summaryKamokuDs.Tables(tableIndex).TableName.Equals("Keihi") Then
                            row.Item("TotalSeifuKbn") = "P"
                        Else
                            row.Item("TotalSeifuKbn") = "M"
                        End If

                        otherKeihiTable.ImportRow(row)
                    Next
            End Select

        Next

        ' 「その他」の科目の集計を行います
        For sumIndex = 1 To 4
            ' Each of the four collection tables is folded into one final table, which is added to
            ' the dataset under the same name, giving 45 tables in all.
            Select Case sumIndex
                Case 1
                    ' その他の収入
                    sumTable = otherShunyuTable
                Case 2
                    ' その他の給与費
                    sumTable = otherKyuyohiTable
                Case 3
                    ' その他の材料費
                    sumTable = otherZairyohiTable
                Case 4
                    ' その他の経費
                    sumTable = otherKeihiTable
            End Select

            ' A fresh table with the standard schema is built instead of reusing sumTable, which
            ' holds many P and M rows per period.
            useTable = CreateUseTable(sumTable.TableName)

            ' There are three result rows, one per period, in the same order as the per-item
            ' tables.
            For kiIndex = 1 To 3
                newRow = useTable.NewRow

                newRow.Item("kiKbn") = kiIndex
                ' Restricts each sum to one period; for example, the previous period gives "KiKbn
                ' = 2 AND TotalSeifuKbn = 'P'".
                kiFilterStr = String.Format("KiKbn = {0} AND ", kiIndex)

                ' No kessanStr suffix is used here, because the imported rows already hold the
                ' column variant chosen earlier.
                newRow.Item("KishuZandaka") = NDec(sumTable.Compute("Sum(KishuZandaka)", kiFilterStr & "TotalSeifuKbn = 'P'")) - NDec(sumTable.Compute("Sum(KishuZandaka)", kiFilterStr & "TotalSeifuKbn = 'M'"))

                For tukisuZandakaIndex = 1 To 13
                    newRow.Item(String.Format("HasseiGaku{0}", tukisuZandakaIndex)) = NDec(sumTable.Compute(String.Format("Sum(HasseiGaku{0})", tukisuZandakaIndex), kiFilterStr & "TotalSeifuKbn = 'P'")) - NDec(sumTable.Compute(String.Format("Sum(HasseiGaku{0})", tukisuZandakaIndex), kiFilterStr & "TotalSeifuKbn = 'M'"))
                    newRow.Item(String.Format("Zandaka{0}", tukisuZandakaIndex)) = NDec(sumTable.Compute(String.Format("Sum(Zandaka{0})", tukisuZandakaIndex), kiFilterStr & "TotalSeifuKbn = 'P'")) - NDec(sumTable.Compute(String.Format("Sum(Zandaka{0})", tukisuZandakaIndex), kiFilterStr & "TotalSeifuKbn = 'M'"))
                Next

                useTable.Rows.Add(newRow)

            Next
            ' TableName comes from the collection table, so the result keeps the name that the
            ' sort step matches on.
            summaryKamokuDs.Tables.Add(useTable)

        Next

        ' Every table has row 0 for the current period, row 1 for the previous period and row 2
        ' for the second-previous period; the table order is not yet the report order.
        Return summaryKamokuDs

    End Function

    ''' <summary>
    ''' 内部処理テーブルデータセットを、決められた順序に並び替えます。
    ''' </summary>
    ''' <param name="useTadaleDs">ソート前のデータセット</param>
    ''' <returns>ソート後のデータセット</returns>
    ''' <remarks></remarks>
    Private Function SortUseTable(ByVal useTadaleDs As DataSet) As DataSet

        ' The 42 slots match UseTableIndex values 0 to 41, so after AddRange each table's position
        ' equals its enum value.
        Dim returnDs As New DataSet
        Dim tmpArray(41) As DataTable

        Dim useTable As DataTable

        ' Each table is placed by finding the enum member whose name equals the table name. The
        ' group totals Kyuyohi, Zairyohi and Keihi match no case and are dropped, which leaves
        ' exactly the 42 report tables and fills every slot.
        For Each useTable In useTadaleDs.Tables

            Select Case useTable.TableName
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.JunUriage)
                    ' Copy is needed because a DataTable can belong to only one DataSet, and the
                    ' input tables still belong to useTadaleDs.
                    tmpArray(UseTableIndex.JunUriage) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoHokenshinryoNyuin)
                    tmpArray(UseTableIndex.RangeIgyoHokenshinryoNyuin) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoHokenshinryoGairai)
                    tmpArray(UseTableIndex.RangeIgyoHokenshinryoGairai) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoJiyushinryoNyuin)
                    tmpArray(UseTableIndex.RangeIgyoJiyushinryoNyuin) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoJiyushinryoGairai)
                    tmpArray(UseTableIndex.RangeIgyoJiyushinryoGairai) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.OtherShunyu)
                    tmpArray(UseTableIndex.OtherShunyu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.UriageGenka)
                    tmpArray(UseTableIndex.UriageGenka) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.EigyoSonneki)
                    tmpArray(UseTableIndex.EigyoSonneki) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.EigyogaiShueki)
                    tmpArray(UseTableIndex.EigyogaiShueki) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.EigyogaiHiyo)
                    tmpArray(UseTableIndex.EigyogaiHiyo) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.KeijoSoneki)
                    tmpArray(UseTableIndex.KeijoSoneki) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.TokubetsuRieki)
                    tmpArray(UseTableIndex.TokubetsuRieki) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.TokubetsuSonshitsu)
                    tmpArray(UseTableIndex.TokubetsuSonshitsu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.ZeibikimaeTokiRieki)
                    tmpArray(UseTableIndex.ZeibikimaeTokiRieki) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoIshikyu)
                    tmpArray(UseTableIndex.RangeIgyoIshikyu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoKangoshikyu)
                    tmpArray(UseTableIndex.RangeIgyoKangoshikyu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoIryoGijutsuinkyu)
                    tmpArray(UseTableIndex.RangeIgyoIryoGijutsuinkyu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoJimuinkyu)
                    tmpArray(UseTableIndex.RangeIgyoJimuinkyu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoGinoRomuinkyu)
                    tmpArray(UseTableIndex.RangeIgyoGinoRomuinkyu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoYakuinhoshu)
                    tmpArray(UseTableIndex.RangeIgyoYakuinhoshu) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.OtherKyuyoHiTotal)
                    tmpArray(UseTableIndex.OtherKyuyoHiTotal) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoIyakuhinhi)
                    tmpArray(UseTableIndex.RangeIgyoIyakuhinhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoShinryoZairyohi)
                    tmpArray(UseTableIndex.RangeIgyoShinryoZairyohi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoKyushokuZairyohi)
                    tmpArray(UseTableIndex.RangeIgyoKyushokuZairyohi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoIryoKiguBihin)
                    tmpArray(UseTableIndex.RangeIgyoIryoKiguBihin) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.OtherZairyohi)
                    tmpArray(UseTableIndex.OtherZairyohi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoFukuriKoseihi)
                    tmpArray(UseTableIndex.RangeIgyoFukuriKoseihi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeSeiShomohinhi)
                    tmpArray(UseTableIndex.RangeSeiShomohinhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeSeiChidaiYachin)
                    tmpArray(UseTableIndex.RangeSeiChidaiYachin) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoChinshakuryo)
                    tmpArray(UseTableIndex.RangeIgyoChinshakuryo) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoHokenryo)
                    tmpArray(UseTableIndex.RangeIgyoHokenryo) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeSeiShuzenhi)
                    tmpArray(UseTableIndex.RangeSeiShuzenhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoRyohiKotsuhi)
                    tmpArray(UseTableIndex.RangeIgyoRyohiKotsuhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoTsushinhi)
                    tmpArray(UseTableIndex.RangeIgyoTsushinhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoSuidoKonetsuhi)
                    tmpArray(UseTableIndex.RangeIgyoSuidoKonetsuhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoHifukuhi)
                    tmpArray(UseTableIndex.RangeIgyoHifukuhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoItakuhi)
                    tmpArray(UseTableIndex.RangeIgyoItakuhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoKosaihi)
                    tmpArray(UseTableIndex.RangeIgyoKosaihi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.OtherKeihiTotal)
                    tmpArray(UseTableIndex.OtherKeihiTotal) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.SeiGenkaShokyakuhi)
                    tmpArray(UseTableIndex.SeiGenkaShokyakuhi) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoShisanGenmoSon)
                    tmpArray(UseTableIndex.RangeIgyoShisanGenmoSon) = useTable.Copy
                Case System.Enum.GetName(GetType(ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex), ZaiKbIgyoEigyoNaiyoShirabeOutputCreateLogic.UseTableIndex.RangeIgyoShikenKenkyuhi)
                    tmpArray(UseTableIndex.RangeIgyoShikenKenkyuhi) = useTable.Copy
            End Select

        Next

        ' AddRange keeps array order, and CreateMeisaiData relies on it: Tables(0) is JunUriage,
        ' and the UseTableIndex ranges select the ratio bases.
        returnDs.Tables.AddRange(tmpArray)


        Return returnDs

    End Function

    ''' <summary>
    ''' ヘッダー出力情報を作成します。
    ''' </summary>
    ''' <param name="tsukisu">取得する月数(1 - 12 もしくは 13:決算）</param>
    ''' <returns>データ構造体</returns>
    ''' <remarks></remarks>
    Private Function CreateHeaderData(ByVal tsukisu As Integer) As CZaiEigyoNaiyoShirabeHeaderData

        '医業収入内訳書情報
        Dim reportData As New CZaiEigyoNaiyoShirabeHeaderData
        ' 使用ロジック
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        Dim tukiInfoRow() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim filter As String
        Dim dateUtil As New DateUtil
        Dim ToEra As New JapaneseEra
        Dim reportRow As CZaiEigyoNaiyoShirabeHeaderData.C_ZaiEigyoNaiyoShirabeHeaderRow

        ' 対象の月に対する月数別情報を取得します
        filter = String.Format("KiKbn = {0} AND Tsukisu = {1} AND YukoKbn = {2}", 1, tsukisu, True)
        ' Month data for the current period (KiKbn 1) is filtered to the requested month number
        ' and to rows flagged valid; at least one row must match, because only the first one is
        ' read next.
        tukiInfoRow = CType(tsukisuLogic.GetTsukiInfo(myUserContext, 1).C_ZaiTsukisu.Select(filter), CZaiTsukisuData.C_ZaiTsukisuRow())

        'ヘッダー情報の取得  
        ToEra = dateUtil.ToJapaneseEra(tukiInfoRow(0).KikanTo)

        ' Header fields come from the client on the user context and from the Japanese-era form of
        ' the month's period end date (KikanTo), so the report date shown is that end date.
        reportRow = reportData.C_ZaiEigyoNaiyoShirabeHeader.NewC_ZaiEigyoNaiyoShirabeHeaderRow
        reportRow.KomonsakiID = myUserContext.Komonsaki.KomonsakiID
        reportRow.KomonsakiName = myUserContext.Komonsaki.Name


        '当月元号  1:明治 2:大正 3:昭和 4:平成 5:令和　などを格納します
        reportRow.TeishutsuGengo = ToEra.Era
        '当月年  例：平成15年の場合、15を代入
        reportRow.TeishutsuNen = ToEra.Year
        ' 当月  1～12
        reportRow.TeishutsuTsuki = ToEra.Month

        ' Month 13 is labelled as the closing month; any other number n is shown as n followed by
        ' the month-count suffix, so 4 gives "4ヶ".
        If tsukisu = 13 Then
            ' 月数　1～12, 「決算」
            reportRow.TeishutsuTsukisu = "決算"
        Else
            ' 月数　1～12, 「決算」
            reportRow.TeishutsuTsukisu = String.Format("{0}ヶ", tsukisu)
        End If


        ' One header row is produced per month, and CreateReportData stores one such dataset per
        ' month in its array.
        reportData.C_ZaiEigyoNaiyoShirabeHeader.AddC_ZaiEigyoNaiyoShirabeHeaderRow(reportRow)


        Return reportData

    End Function

    ''' <summary>
    ''' 明細情報を作成します。
    ''' </summary>
    ''' <param name="tsukisu">取得する月数(1 - 12 もしくは 13:決算）</param>
    ''' <param name="useTableDs">作成済み内部処理用のデータセット</param>
    ''' <returns>データ構造体</returns>
    ''' <remarks></remarks>
    Private Function CreateMeisaiData(ByVal tsukisu As Integer, ByVal useTableDs As DataSet) As CZaiEigyoNaiyoShirabeMeisaiData

        ' These are the prefixes for the monthly-amount and balance columns; the month number is
        ' appended, so tsukisu 5 reads HasseiGaku5 or Zandaka5.
        Const HasseiGakuColumnName As String = "HasseiGaku"
        Const ZandakaColumnName As String = "Zandaka"

        ' kishuZandaka holds the row's own amount and restGaku the same figure one period earlier.
        ' uriageZandaka is JunUriage for the same period and column, and riekiZandaka is the base
        ' of the profit ratio.
        Dim kishuZandaka As Decimal
        Dim restGaku As Decimal
        Dim uriageZandaka As Decimal
        Dim riekiZandaka As Decimal
        Dim meisaiData As New CZaiEigyoNaiyoShirabeMeisaiData
        Dim useColumnPrefix As String
        Dim tableCount As Integer
        Dim kbCount As Integer
        Dim meisaiRow As CZaiEigyoNaiyoShirabeMeisaiData.C_ZaiEigyoNaiyoShirabeMeisaiRow
        Dim useTable As DataTable

        ' 情報種別毎にループ
        For tableCount = 0 To useTableDs.Tables.Count - 1
            ' 行区分毎にループ
            For kbCount = GyoKbn.TouGetsu To GyoKbn.ZenRuikei

                ' 使用テーブルに追加する行情報を新規作成します。
                meisaiRow = meisaiData.C_ZaiEigyoNaiyoShirabeMeisai.NewC_ZaiEigyoNaiyoShirabeMeisaiRow

                ' Tables are taken by position, which is why SortUseTable must run first; each of
                ' the 42 tables yields four rows, one per GyoKbn value 1 to 4, so each month has
                ' 168 rows.
                useTable = useTableDs.Tables(tableCount)

                Select Case kbCount
                    ' Current-period monthly row: the amount comes from row 0 (current period) of
                    ' HasseiGaku{tsukisu} and is compared against row 1 (previous period) of the
                    ' same table.
                    Case GyoKbn.TouGetsu
                        useColumnPrefix = String.Format(HasseiGakuColumnName & "{0}", tsukisu)

                        kishuZandaka = NDec(useTable.Rows(0).Item(useColumnPrefix))
                        restGaku = NDec(useTable.Rows(1).Item(useColumnPrefix))
                        ' The sales base is table 0, JunUriage, taken from the same period row and
                        ' column.
                        uriageZandaka = NDec(useTableDs.Tables(0).Rows(0).Item(useColumnPrefix))

                        Select Case tableCount

                            ' Tables 0 to 6 (JunUriage through UriageGenka) get no profit base, so
                            ' their RiekiWariai is always 0.
                            Case UseTableIndex.JunUriage To UseTableIndex.UriageGenka
                                riekiZandaka = 0

                            Case UseTableIndex.EigyoSonneki To UseTableIndex.ZeibikimaeTokiRieki
                                ' Tables 7 to 13 (EigyoSonneki through ZeibikimaeTokiRieki) are
                                ' measured against EigyoSonneki for the same period and column, so
                                ' EigyoSonneki's own row gives 100 when it is nonzero.
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.EigyoSonneki).Rows(0).Item(useColumnPrefix))

                            Case UseTableIndex.RangeIgyoIshikyu To UseTableIndex.RangeIgyoShikenKenkyuhi
                                ' Tables 14 to 41, the salary, material and expense items, are
                                ' measured against UriageGenka for the same period and column.
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.UriageGenka).Rows(0).Item(useColumnPrefix))

                        End Select


                    ' Cumulative row: this reads the same rows as the monthly row, but from
                    ' Zandaka{tsukisu} instead of the monthly amount.
                    Case GyoKbn.Ruikei

                        useColumnPrefix = String.Format(ZandakaColumnName & "{0}", tsukisu)

                        kishuZandaka = NDec(useTable.Rows(0).Item(useColumnPrefix))
                        restGaku = NDec(useTable.Rows(1).Item(useColumnPrefix))
                        uriageZandaka = NDec(useTableDs.Tables(0).Rows(0).Item(useColumnPrefix))

                        Select Case tableCount

                            Case UseTableIndex.JunUriage To UseTableIndex.UriageGenka
                                riekiZandaka = 0

                            Case UseTableIndex.EigyoSonneki To UseTableIndex.ZeibikimaeTokiRieki
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.EigyoSonneki).Rows(0).Item(useColumnPrefix))

                            Case UseTableIndex.RangeIgyoIshikyu To UseTableIndex.RangeIgyoShikenKenkyuhi
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.UriageGenka).Rows(0).Item(useColumnPrefix))

                        End Select

                    ' Prior-year monthly row: everything shifts one period back, taking the amount
                    ' from row 1, comparing it with row 2, and using row 1 of JunUriage and of the
                    ' profit base.
                    Case GyoKbn.ZenDouGetsu

                        useColumnPrefix = String.Format(HasseiGakuColumnName & "{0}", tsukisu)
                        kishuZandaka = NDec(useTable.Rows(1).Item(useColumnPrefix))
                        restGaku = NDec(useTable.Rows(2).Item(useColumnPrefix))
                        uriageZandaka = NDec(useTableDs.Tables(0).Rows(1).Item(useColumnPrefix))

                        Select Case tableCount

                            Case UseTableIndex.JunUriage To UseTableIndex.UriageGenka
                                riekiZandaka = 0

                            Case UseTableIndex.EigyoSonneki To UseTableIndex.ZeibikimaeTokiRieki
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.EigyoSonneki).Rows(1).Item(useColumnPrefix))

                            Case UseTableIndex.RangeIgyoIshikyu To UseTableIndex.RangeIgyoShikenKenkyuhi
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.UriageGenka).Rows(1).Item(useColumnPrefix))

                        End Select


                    ' Prior-year cumulative row: the Zandaka column with the same one-period shift
                    ' as the prior-year monthly row.
                    Case GyoKbn.ZenRuikei

                        useColumnPrefix = String.Format(ZandakaColumnName & "{0}", tsukisu)
                        kishuZandaka = NDec(useTable.Rows(1).Item(useColumnPrefix))
                        restGaku = NDec(useTable.Rows(2).Item(useColumnPrefix))
                        uriageZandaka = NDec(useTableDs.Tables(0).Rows(1).Item(useColumnPrefix))

                        Select Case tableCount

                            Case UseTableIndex.JunUriage To UseTableIndex.UriageGenka
                                riekiZandaka = 0

                            Case UseTableIndex.EigyoSonneki To UseTableIndex.ZeibikimaeTokiRieki
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.EigyoSonneki).Rows(1).Item(useColumnPrefix))

                            Case UseTableIndex.RangeIgyoIshikyu To UseTableIndex.RangeIgyoShikenKenkyuhi
                                riekiZandaka = NDec(useTableDs.Tables(UseTableIndex.UriageGenka).Rows(1).Item(useColumnPrefix))

                        End Select

                End Select

                ' 科目区分
                meisaiRow.KomokuNumber = tableCount + 1
                ' 行区分
                meisaiRow.GyoKbn = kbCount
                ' 金額は千円単位(切り捨て)
                meisaiRow.Kingaku = Math.RoundDown(kishuZandaka / 1000, 0)
                ' 対比の計算
                If restGaku = 0 Then
                    ' Kingaku above is truncated to thousands, so 1,234,567 gives 1234. A zero
                    ' comparison amount gives a ratio of 0 instead of dividing, because Decimal
                    ' division by zero throws.
                    meisaiRow.Taihi = 0
                Else
                    ' The percentage is truncated to two decimals; for example, 1,500,000 against
                    ' 1,200,000 gives 125.00. Results of 10000 or more are capped at 9999.99,
                    ' while negative results are kept as they are.
                    meisaiRow.Taihi = Math.RoundDown(kishuZandaka / restGaku * 100, 2)

                    '上限値チェック
                    If meisaiRow.Taihi >= 10000 Then
                        meisaiRow.Taihi = 9999.99D
                    End If

                End If
                ' 売上割合の計算
                If uriageZandaka = 0 Then
                    ' Zero sales for the period gives 0 instead of dividing.
                    meisaiRow.UriWariai = 0
                Else
                    ' Share of JunUriage for the same period: 300,000 of 1,000,000 gives 30.00,
                    ' JunUriage's own row gives 100 when nonzero, and the same 9999.99 cap
                    ' applies.
                    meisaiRow.UriWariai = Math.RoundDown(kishuZandaka / uriageZandaka * 100, 2)

                    '上限値チェック
                    If meisaiRow.UriWariai >= 10000 Then
                        meisaiRow.UriWariai = 9999.99D
                    End If

                End If
                ' 利益割合の計算
                If riekiZandaka = 0 Then
                    ' A zero profit base, which includes every row of tables 0 to 6, gives 0.
                    meisaiRow.RiekiWariai = 0
                Else
                    ' Share of the profit base chosen per table range above, truncated to two
                    ' decimals and capped at 9999.99 in the same way.
                    meisaiRow.RiekiWariai = Math.RoundDown(kishuZandaka / riekiZandaka * 100, 2)

                    '上限値チェック
                    If meisaiRow.RiekiWariai >= 10000 Then
                        meisaiRow.RiekiWariai = 9999.99D
                    End If
                End If

                ' 出力対象の行の情報を出力用データに加えます。
                meisaiData.C_ZaiEigyoNaiyoShirabeMeisai.AddC_ZaiEigyoNaiyoShirabeMeisaiRow(meisaiRow)

                ' 行の一部もしくは全てに金額が表示される場合、出力対象とする
                If meisaiRow.Kingaku <> 0 _
                    OrElse meisaiRow.Taihi <> 0 _
                    OrElse meisaiRow.UriWariai <> 0 _
                    OrElse meisaiRow.RiekiWariai <> 0 Then
                    ' Every row has already been added whatever its values; only the count depends
                    ' on them, so a row whose shown amount and three ratios are all zero is still
                    ' output but adds nothing to outputCount.
                    outputCount = outputCount + 1
                End If

            Next
        Next

        ' Rows are ordered by item and then by row kind, with KomokuNumber 1 to 42 following
        ' UseTableIndex plus one and GyoKbn 1 to 4.
        Return meisaiData

    End Function

End Class
