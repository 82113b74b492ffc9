' Builds the data sets behind a project cost report. Project balance rows are fetched, narrowed by
' month range and completion class, then laid out ten columns to a sheet, one project row per
' column. CreateReportData drives the run, GetzandakaData filters and orders the rows, and
' SetIchiranMeisaiData walks them, adding department subtotal, month-completed and grand-total
' columns at each group break. Running totals sit in three field families (bKei, kanGen, gokei)
' that SetBumonKei, SetTogetsuKansei and SetTokiKansei write out, roll up and clear. The cnt,
' retsuCnt, pageCnt and rowcnt fields carry the sheet and column position between these methods.
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess


''' <summary>
''' None of the counters, totals or output tables below is reset at the start of CreateReportData,
''' so their declared start values are the ones the first sheet of a run is built from.
''' </summary>
Public Class ZaiPjGenkaOutputCreateLogic
    Inherits BusinessLogicBase


#Region "フィールド"


    Const haifuOFF As Boolean = False
    Const keihiMeisaiON As Boolean = True

    Const sortKbn As String = "1"

    ''' <summary>
    ''' Labels written into the ProjectCode and ProjectName columns of total rows. SetBumonKei wraps
    ''' a department code as pjBkCodeStr + code + pjBkCodeEnd, so code A01 gives "*** A01 ***", or
    ''' uses pjBkCode with pjBkName when the code is empty. SetTogetsuKansei and SetTokiKansei use
    ''' pjSkCode with the month or period name.
    ''' </summary>
    Const pjBkCode As String = "***     ***"
    Const pjBkCodeStr As String = "*** "
    Const pjBkCodeEnd As String = " ***"
    Const pjBkName As String = "その他部門計"
    Const pjSkCode As String = "総 合 計"
    Const pjSkTName As String = "当月完成原価"
    Const pjSkKName As String = "当期完成原価"

    ''' <summary>
    ''' Sheet serial number. Every header row and every meisai row built while a sheet is open takes
    ''' this value as Renban, which is what ties the columns to their header. Only SetPage
    ''' increments it.
    ''' </summary>
    Private cnt As Integer = 1
    ''' <summary>
    ''' Column position on the current sheet, 1 to 10. It is 0 right after a page turn, so the next
    ''' increment lands on column 1. The layout logic also sets it directly to 8, 9 or 10 to pin
    ''' total columns to the right edge.
    ''' </summary>
    Private retsuCnt As Integer = 0
    ''' <summary>
    ''' Page number written to each header. It is set to 0 when a month/completion block ends, so
    ''' the SetPage(False) that follows starts the next block at page 1.
    ''' </summary>
    Private pageCnt As Integer = 1
    ''' <summary>
    ''' Index of the balance row being laid out. SetIchiranMeisaiData uses this field as its For
    ''' counter, and SetPage reads it to choose which row the header of a new sheet describes.
    ''' </summary>
    Private rowcnt As Integer = 0
    ''' <summary>
    ''' Output tables that are only ever appended to: meisai rows through AddRowAndConvertTanni and
    ''' header rows through SetHeaderData. CreateReportData hands both to the result.
    ''' </summary>
    Private meisaiData As New CZaiProjectGenkaMeisaiData
    Private headerData As New CZaiProjectGenkaHeaderData

    ''' <summary>
    ''' Loaded at the start of CreateReportData. BumonKanriShiyoKubun reads its first row, so it
    ''' must be loaded before the layout loop runs.
    ''' </summary>
    Private m_KomonsakiZaimuBasicInfo As ZaiBasicInfoData

    ''' <summary>
    ''' Amount unit flag copied from the input. The value "1" makes AddRowAndConvertTanni divide
    ''' every amount column by 1000.
    ''' </summary>
    Private tanni As String = String.Empty
    ''' <summary>
    ''' Department subtotal accumulators. For each cost type they hold the yen sums, since the last
    ''' subtotal, of month amount (Togetsu), cumulative (Ruikei), budget (Yosan) and budget
    ''' remainder (YosanZan). SetBumonKei writes them out, adds them into the gokei family and
    ''' zeroes them.
    ''' </summary>
    Private bKeiZaiTogetsu As Decimal = 0
    Private bKeiZaiRuikei As Decimal = 0
    Private bKeiZaiYosan As Decimal = 0
    Private bKeiZaiYosanZan As Decimal = 0
    Private bKeiRouTogetsu As Decimal = 0
    Private bKeiRouRuikei As Decimal = 0
    Private bKeiRouYosan As Decimal = 0
    Private bKeiRouYosanZan As Decimal = 0
    Private bKeiGaiTogetsu As Decimal = 0
    Private bKeiGaiRuikei As Decimal = 0
    Private bKeiGaiYosan As Decimal = 0
    Private bKeiGaiYosanZan As Decimal = 0
    Private bKeiKei1Togetsu As Decimal = 0
    Private bKeiKei1Ruikei As Decimal = 0
    Private bKeiKei1Yosan As Decimal = 0
    Private bKeiKei1YosanZan As Decimal = 0
    Private bKeiKei2Togetsu As Decimal = 0
    Private bKeiKei2Ruikei As Decimal = 0
    Private bKeiKei2Yosan As Decimal = 0
    Private bKeiKei2YosanZan As Decimal = 0
    Private bKeiKei3Togetsu As Decimal = 0
    Private bKeiKei3Ruikei As Decimal = 0
    Private bKeiKei3Yosan As Decimal = 0
    Private bKeiKei3YosanZan As Decimal = 0
    Private bKeiKei4Togetsu As Decimal = 0
    Private bKeiKei4Ruikei As Decimal = 0
    Private bKeiKei4Yosan As Decimal = 0
    Private bKeiKei4YosanZan As Decimal = 0
    Private bKeiKei5Togetsu As Decimal = 0
    Private bKeiKei5Ruikei As Decimal = 0
    Private bKeiKei5Yosan As Decimal = 0
    Private bKeiKei5YosanZan As Decimal = 0
    Private bKeiKei6Togetsu As Decimal = 0
    Private bKeiKei6Ruikei As Decimal = 0
    Private bKeiKei6Yosan As Decimal = 0
    Private bKeiKei6YosanZan As Decimal = 0
    Private bKeiKei7Togetsu As Decimal = 0
    Private bKeiKei7Ruikei As Decimal = 0
    Private bKeiKei7Yosan As Decimal = 0
    Private bKeiKei7YosanZan As Decimal = 0
    Private bKeiKei8Togetsu As Decimal = 0
    Private bKeiKei8Ruikei As Decimal = 0
    Private bKeiKei8Yosan As Decimal = 0
    Private bKeiKei8YosanZan As Decimal = 0
    Private bKeiKanTogetsu As Decimal = 0
    Private bKeiKanRuikei As Decimal = 0
    Private bKeiGenTogetsu As Decimal = 0
    Private bKeiGenRuikei As Decimal = 0
    Private bKeiGenYosan As Decimal = 0
    Private bKeiGenYosanZan As Decimal = 0
    Private bKeiGenRate As Decimal = 0

    ''' <summary>
    ''' Totals of projects whose completion month equals the row's month (Tsukisu = KanseiTsukisu).
    ''' They keep adding across department subtotals and are cleared only when SetTogetsuKansei
    ''' writes them out.
    ''' </summary>
    Private kanGenZaiTogetsu As Decimal = 0
    Private kanGenZaiRuikei As Decimal = 0
    Private kanGenZaiYosan As Decimal = 0
    Private kanGenZaiYosanZan As Decimal = 0
    Private kanGenRouTogetsu As Decimal = 0
    Private kanGenRouRuikei As Decimal = 0
    Private kanGenRouYosan As Decimal = 0
    Private kanGenRouYosanZan As Decimal = 0
    Private kanGenGaiTogetsu As Decimal = 0
    Private kanGenGaiRuikei As Decimal = 0
    Private kanGenGaiYosan As Decimal = 0
    Private kanGenGaiYosanZan As Decimal = 0
    Private kanGenKei1Togetsu As Decimal = 0
    Private kanGenKei1Ruikei As Decimal = 0
    Private kanGenKei1Yosan As Decimal = 0
    Private kanGenKei1YosanZan As Decimal = 0
    Private kanGenKei2Togetsu As Decimal = 0
    Private kanGenKei2Ruikei As Decimal = 0
    Private kanGenKei2Yosan As Decimal = 0
    Private kanGenKei2YosanZan As Decimal = 0
    Private kanGenKei3Togetsu As Decimal = 0
    Private kanGenKei3Ruikei As Decimal = 0
    Private kanGenKei3Yosan As Decimal = 0
    Private kanGenKei3YosanZan As Decimal = 0
    Private kanGenKei4Togetsu As Decimal = 0
    Private kanGenKei4Ruikei As Decimal = 0
    Private kanGenKei4Yosan As Decimal = 0
    Private kanGenKei4YosanZan As Decimal = 0
    Private kanGenKei5Togetsu As Decimal = 0
    Private kanGenKei5Ruikei As Decimal = 0
    Private kanGenKei5Yosan As Decimal = 0
    Private kanGenKei5YosanZan As Decimal = 0
    Private kanGenKei6Togetsu As Decimal = 0
    Private kanGenKei6Ruikei As Decimal = 0
    Private kanGenKei6Yosan As Decimal = 0
    Private kanGenKei6YosanZan As Decimal = 0
    Private kanGenKei7Togetsu As Decimal = 0
    Private kanGenKei7Ruikei As Decimal = 0
    Private kanGenKei7Yosan As Decimal = 0
    Private kanGenKei7YosanZan As Decimal = 0
    Private kanGenKei8Togetsu As Decimal = 0
    Private kanGenKei8Ruikei As Decimal = 0
    Private kanGenKei8Yosan As Decimal = 0
    Private kanGenKei8YosanZan As Decimal = 0
    Private kanGenKanTogetsu As Decimal = 0
    Private kanGenKanRuikei As Decimal = 0
    Private kanGenGenTogetsu As Decimal = 0
    Private kanGenGenRuikei As Decimal = 0
    Private kanGenGenYosan As Decimal = 0
    Private kanGenGenYosanZan As Decimal = 0
    Private kanGenGenRate As Decimal = 0

    ''' <summary>
    ''' Grand-total accumulators fed by SetBumonKei. SetTokiKansei writes them out and clears them.
    ''' For completed blocks with SakuhyotsukiKanPj set, it first discards them and rebuilds them
    ''' from the unfiltered balance data.
    ''' </summary>
    Private gokeiZaiTogetsu As Decimal = 0
    Private gokeiZaiRuikei As Decimal = 0
    Private gokeiZaiYosan As Decimal = 0
    Private gokeiZaiYosanZan As Decimal = 0
    Private gokeiRouTogetsu As Decimal = 0
    Private gokeiRouRuikei As Decimal = 0
    Private gokeiRouYosan As Decimal = 0
    Private gokeiRouYosanZan As Decimal = 0
    Private gokeiGaiTogetsu As Decimal = 0
    Private gokeiGaiRuikei As Decimal = 0
    Private gokeiGaiYosan As Decimal = 0
    Private gokeiGaiYosanZan As Decimal = 0
    Private gokeiKei1Togetsu As Decimal = 0
    Private gokeiKei1Ruikei As Decimal = 0
    Private gokeiKei1Yosan As Decimal = 0
    Private gokeiKei1YosanZan As Decimal = 0
    Private gokeiKei2Togetsu As Decimal = 0
    Private gokeiKei2Ruikei As Decimal = 0
    Private gokeiKei2Yosan As Decimal = 0
    Private gokeiKei2YosanZan As Decimal = 0
    Private gokeiKei3Togetsu As Decimal = 0
    Private gokeiKei3Ruikei As Decimal = 0
    Private gokeiKei3Yosan As Decimal = 0
    Private gokeiKei3YosanZan As Decimal = 0
    Private gokeiKei4Togetsu As Decimal = 0
    Private gokeiKei4Ruikei As Decimal = 0
    Private gokeiKei4Yosan As Decimal = 0
    Private gokeiKei4YosanZan As Decimal = 0
    Private gokeiKei5Togetsu As Decimal = 0
    Private gokeiKei5Ruikei As Decimal = 0
    Private gokeiKei5Yosan As Decimal = 0
    Private gokeiKei5YosanZan As Decimal = 0
    Private gokeiKei6Togetsu As Decimal = 0
    Private gokeiKei6Ruikei As Decimal = 0
    Private gokeiKei6Yosan As Decimal = 0
    Private gokeiKei6YosanZan As Decimal = 0
    Private gokeiKei7Togetsu As Decimal = 0
    Private gokeiKei7Ruikei As Decimal = 0
    Private gokeiKei7Yosan As Decimal = 0
    Private gokeiKei7YosanZan As Decimal = 0
    Private gokeiKei8Togetsu As Decimal = 0
    Private gokeiKei8Ruikei As Decimal = 0
    Private gokeiKei8Yosan As Decimal = 0
    Private gokeiKei8YosanZan As Decimal = 0
    Private gokeiKanTogetsu As Decimal = 0
    Private gokeiKanRuikei As Decimal = 0
    Private gokeiGenTogetsu As Decimal = 0
    Private gokeiGenRuikei As Decimal = 0
    Private gokeiGenYosan As Decimal = 0
    Private gokeiGenYosanZan As Decimal = 0
    Private gokeiGenRate As Decimal = 0

#End Region

#Region "プロパティ"

    Private Property KomonsakiBasicInfo() As ZaiBasicInfoData
        Get
            Return m_KomonsakiZaimuBasicInfo
        End Get
        Set(ByVal value As ZaiBasicInfoData)
            m_KomonsakiZaimuBasicInfo = value
        End Set
    End Property

    '部門管理使用区分
    Private ReadOnly Property BumonKanriShiyoKubun() As Boolean
        Get
            ' Reads only the first row of the loaded basic info, so that table needs at least one
            ' row. The (0) index throws on an empty table, and the call fails if the data was
            ' never loaded.
            Return KomonsakiBasicInfo.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        End Get
    End Property

#End Region

#Region "メソッド"

    '===============================================================================
    '機能：原価報告書データ作成
    '備考：
    '  [引数] userContext        : ユーザコンテキストデータ
    '         ProjectCommonInputData : 共通入力データ
    '  [戻値] ZaiPjGenkaOutputResultData
    '         ：出力結果データ
    '===============================================================================
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal ProjectCommonInputData As ZaiPjCommonInputData) As ZaiPjGenkaOutputResultData

        ' The result is returned in every case. OutputDataFlg False is the only signal that there
        ' is nothing to print: either the query found no rows, or none survived the month and
        ' completion filters.
        Dim result As New ZaiPjGenkaOutputResultData

        '基本情報取得
        m_KomonsakiZaimuBasicInfo = (New ZaiFwBasicInfoLogic).GetBasicInfoData(userContext)

        '種類別作成
        Dim ResultAccess As New ZaiPjZandakaResultDac
        ' Fetches the balance rows for the chosen period and for the project and department code
        ' ranges. The unfiltered result is kept and later passed down to SetTokiKansei, which
        ' selects rows from it by month and completion month rather than from the filtered copy.
        Dim zandakaData As CZaiProjectYosoZandakaData = ResultAccess.SelectYosoZandakaData(userContext, _
                                                                                           ProjectCommonInputData.KiKbn, _
                                                                                           ProjectCommonInputData.KessanShiwake, _
                                                                                           False, _
                                                                                           True, _
                                                                                           ProjectCommonInputData.ZenkiKanPjHiyo, _
                                                                                           "1", _
                                                                                           ProjectCommonInputData.FromProjectCode, _
                                                                                           ProjectCommonInputData.ToProjectCode, _
                                                                                           ProjectCommonInputData.FromBumonCode, _
                                                                                           ProjectCommonInputData.ToBumonCode, _
                                                                                           Nothing, _
                                                                                           Nothing, _
                                                                                           0)
        ' Nothing and an empty table are handled alike. OrElse stops Rows from being read when the
        ' fetch returned Nothing.
        If zandakaData Is Nothing OrElse zandakaData.C_ZaiProjectYosoZandaka.Rows.Count = 0 Then
            result.OutputDataFlg = False
            Return result
        End If

        '事業年度情報の取得
        Dim ZaiFw2OutputCommonLogic As New ZaiFw2OutputCommonLogic
        ' KiKbn goes through NullReplace.NInt before the lookup. The fiscal year info also carries
        ' the per-month table that SetHeaderData searches for each sheet's submission date.
        Dim jigyoNendoInfoData As ZaiFw2OutputJigyoNendoInfoData = ZaiFw2OutputCommonLogic.GetOutputJigyoNendo(userContext, NullReplace.NInt(ProjectCommonInputData.KiKbn))

        '出力期間設定
        result.ProjectGenkaFromJigyoNendoEra = jigyoNendoInfoData.FromJigyoNendoEra
        result.ProjectGenkaFromJigyoNendoYear = jigyoNendoInfoData.FromJigyoNendoYear
        result.ProjectGenkaFromJigyoNendoMonth = jigyoNendoInfoData.FromJigyoNendoMonth
        result.ProjectGenkaFromJigyoNendoDay = jigyoNendoInfoData.FromJigyoNendoDay
        result.ProjectGenkaToJigyoNendoEra = jigyoNendoInfoData.ToJigyoNendoEra
        result.ProjectGenkaToJigyoNendoYear = jigyoNendoInfoData.ToJigyoNendoYear
        result.ProjectGenkaToJigyoNendoMonth = jigyoNendoInfoData.ToJigyoNendoMonth
        result.ProjectGenkaToJigyoNendoDay = jigyoNendoInfoData.ToJigyoNendoDay

        Dim ZaiProjectChohyoNameDac = New ZaiProjectChohyoNameDac
        ' Here and below only the first row of the report name settings is read, so at least one
        ' row must exist for the office and client. An empty table throws on the (0) index.
        Dim ZaiProjectChohyoNameData = DirectCast(ZaiProjectChohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiProjectChohyoNameData)
        result.ProjectGenkaTitle = Trim(ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).ChohyoNameGenka)

        '経費項目
        result.ProjectGenkaKeihiKamoku1 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName1
        ' Eight expense captions. The meisai column sets 4 to 11 (Togetsu4..Togetsu11 and their
        ' Ruikei, Yosan and Yosanzan partners) carry Keihi1..Keihi8 in the same order, so these
        ' captions label them.
        result.ProjectGenkaKeihiKamoku2 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName2
        result.ProjectGenkaKeihiKamoku3 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName3
        result.ProjectGenkaKeihiKamoku4 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName4
        result.ProjectGenkaKeihiKamoku5 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName5
        result.ProjectGenkaKeihiKamoku6 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName6
        result.ProjectGenkaKeihiKamoku7 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName7
        result.ProjectGenkaKeihiKamoku8 = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).KeihiName8
        result.ProjectGenkaName = ZaiProjectChohyoNameData.M_ZaiProjectChohyoName(0).GenkaName

        '単位
        tanni = ProjectCommonInputData.KingakuTanni
        ' The unit label shows yen for "0" and thousand yen for any other value, while
        ' AddRowAndConvertTanni divides only for "1". Both checks read tanni, so a new unit value
        ' has to be handled in both places.
        If tanni = "0" Then
            result.ProjectGenkaTanni = "円"
        Else
            result.ProjectGenkaTanni = "千円"
        End If

        'スタイルシート情報取得
        Dim ZaiOutputStyleDac = New ZaiOutputStyleDac
        ' The style data is passed through to the result untouched.
        Dim ZaiOutputStyleData = DirectCast(ZaiOutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        result.OutputStyleDs = ZaiOutputStyleData

        '抽出条件適用後の残高データの取得
        Dim getZandaka As CZaiProjectYosoZandakaData = Me.GetzandakaData(zandakaData, ProjectCommonInputData)
        ' A second empty check is needed because the query can return rows that all fall outside
        ' the month range or completion filter. SetIchiranMeisaiData reads row 0 for the first
        ' header, so it must only be reached with at least one row.
        If getZandaka.C_ZaiProjectYosoZandaka.Rows.Count = 0 Then
            result.OutputDataFlg = False
            Return result
        End If
        ' Fills headerData and meisaiData through the fields. The original zandakaData goes along
        ' for the grand-total rebuild in SetTokiKansei.
        SetIchiranMeisaiData(getZandaka, jigyoNendoInfoData, ProjectCommonInputData, zandakaData)

        result.OutputDataFlg = True
        result.ProjectGenkaHeaderDs = headerData
        result.ProjectGenkaMeisaiDs = meisaiData

        zandakaData.Dispose()
        ZaiProjectChohyoNameData.Dispose()
        getZandaka.Dispose()
        jigyoNendoInfoData = Nothing
        meisaiData.Dispose()
        headerData.Dispose()

        Return result

    End Function

    '===============================================================================
    '機能：残高データ取得
    '備考：
    '  [引数]   zandakaData      : 抽出前の残高データ
    '           ProjectCommonInputData      : 共通入力データ
    '           
    '  [戻値] CZaiProjectYosoZandakaData : 残高データ
    '===============================================================================
    Private Function GetzandakaData(ByVal zandakaData As CZaiProjectYosoZandakaData, ByVal ProjectCommonInputData As ZaiPjCommonInputData) As CZaiProjectYosoZandakaData

        ' Month range filter for DataTable.Select. FromTsukisu and ToTsukisu are inserted as
        ' numbers, so 4 and 6 give "Tsukisu >= 4 and Tsukisu <= 6".
        Dim secondFilterStr As String = String.Format("Tsukisu >= {0} and Tsukisu <= {1}", ProjectCommonInputData.FromTsukisu, ProjectCommonInputData.ToTsukisu)
        ' The layout loop depends on this order. Rows for one month come together, uncompleted
        ' (KanseiKbn 0) before completed, and inside those they are grouped by parent department.
        ' That lets SetIchiranMeisaiData find group breaks by comparing each row with the next.
        Dim sortStr As String = String.Format("Tsukisu asc, KanseiKbn asc, parentbumonsortkbn asc, parentbumoncode asc, bumoncode asc")
        ' Shutsuryoku "2" keeps both completion classes. Any other value is used as the KanseiKbn
        ' to keep, so "0" keeps only uncompleted rows and "1" only completed ones.
        If ProjectCommonInputData.Shutsuryoku <> "2" Then
            secondFilterStr += String.Format(" And kanseikbn = {0}", ProjectCommonInputData.Shutsuryoku)
        End If

        '作表月完成プロジェクトのみ出力がTrueの場合は以下の出力条件を追加
        If ProjectCommonInputData.Shutsuryoku <> "0" AndAlso ProjectCommonInputData.SakuhyotsukiKanPj = True Then
            secondFilterStr += String.Format(" And (kanseikbn = 0 or (KanseiKbn = 1 AND Tsukisu = KanseiTsukisu))")
        End If

        Dim getZandaka As New CZaiProjectYosoZandakaData
        '再抽出
        Dim reRows() As System.Data.DataRow = zandakaData.C_ZaiProjectYosoZandaka.Select(secondFilterStr, sortStr)

        'データの取得
        Dim row As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow

        ' ImportRow copies each selected row into the new table in the sorted order, so indexes in
        ' the returned set follow the layout order rather than the original one.
        For Each row In reRows
            getZandaka.C_ZaiProjectYosoZandaka.ImportRow(row)
        Next

        Return getZandaka
    End Function

    '===============================================================================
    '機能：一覧明細データ作成
    '備考：
    ' 　[引数] getZandaka：抽出残高データ
    '  [戻値]
    '===============================================================================
    Private Sub SetIchiranMeisaiData(ByVal getZandaka As CZaiProjectYosoZandakaData, _
                                    ByVal jigyoNendoInfoData As ZaiFw2OutputJigyoNendoInfoData, _
                                    ByVal ProjectCommonInputData As ZaiPjCommonInputData, _
                                    ByVal zandakaData As CZaiProjectYosoZandakaData)

        Dim row As CZaiProjectGenkaMeisaiData.C_ZaiProjectGenkaMeisaiRow
        Dim BumonRow As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow

        '材料費予算残高
        Dim dZairyohiYosanZan As Decimal = 0
        '労務費予算残高
        Dim dRomuhiYosanZan As Decimal = 0
        '外注費予算残高
        Dim dGaichuhiYosanZan As Decimal = 0
        '計一予算残高
        Dim dKeihi1YosanZan As Decimal = 0
        '計二予算残高
        Dim dKeihi2YosanZan As Decimal = 0
        '計三予算残高
        Dim dKeihi3YosanZan As Decimal = 0
        '計四予算残高
        Dim dKeihi4YosanZan As Decimal = 0
        '計五予算残高
        Dim dKeihi5YosanZan As Decimal = 0
        '計六予算残高
        Dim dKeihi6YosanZan As Decimal = 0
        '計七予算残高
        Dim dKeihi7YosanZan As Decimal = 0
        '計八予算残高
        Dim dKeihi8YosanZan As Decimal = 0

        '間接費計当月
        Dim dKansetsuTogetsu As Decimal = 0
        '間接費計累計
        Dim dKansetsuRuikei As Decimal = 0
        '原価計当月
        Dim dGenkaTogetsu As Decimal = 0
        '原価計累計
        Dim dGenkaRuikei As Decimal = 0
        ' 原価計予算
        Dim dGenkaYosan As Decimal = 0
        '原価予算残高
        Dim dGenkaYosanZan As Decimal = 0

        ' 原価予算執行率
        Dim dGenkaRate As Decimal = 0

        ' Index of the last row. SetPage receives it as maxRowCnt to tell whether a next row
        ' exists. The first sheet's header is built from row 0 before the loop, with cnt 1 and
        ' pageCnt 1.
        Dim count = getZandaka.C_ZaiProjectYosoZandaka.Rows.Count - 1

        '単票情報格納
        SetHeaderData(getZandaka.C_ZaiProjectYosoZandaka(0), jigyoNendoInfoData)

        ' The counter is the rowcnt field, not a local, because SetPage reads it while the loop
        ' runs to pick the row for a new sheet's header.
        For rowcnt = 0 To count
            '明細情報格納
            row = meisaiData.C_ZaiProjectGenkaMeisai.NewC_ZaiProjectGenkaMeisaiRow()
            ' Each balance row becomes one column on the sheet. Its ParentBumonCode, BumonCode and
            ' BumonName fill the department, project code and project name cells.
            BumonRow = getZandaka.C_ZaiProjectYosoZandaka(rowcnt)

            '出力列数判定（列数が10を超えたら、ページ移動）
            retsuCnt = retsuCnt + 1
            ' An eleventh column would overflow the sheet. SetPage(True) opens a new sheet whose
            ' header describes this same row and resets retsuCnt to 0, and the row then goes into
            ' column 1. So the eleventh project of a run lands in column 1 of sheet cnt + 1.
            If retsuCnt > 10 Then
                'ページめくり処理
                SetPage(getZandaka, jigyoNendoInfoData, count, True)
                retsuCnt = 1
            End If
            '行通番を１列目に表示
            row.Renban = cnt

            '列通番を設定（１～１０）
            row.RetsuRenban = retsuCnt

            '部門コード
            row.BumonCode = BumonRow.ParentBumonCode
            '月数
            row.Tsukisu = BumonRow.Tsukisu
            'プロジェクトコード
            row.ProjectCode = BumonRow.BumonCode
            '事業計画プロジェクト記号・名
            row.ProjectName = BumonRow.BumonName

            ' 材料費当月
            row.Togetsu1 = BumonRow.ZairyohiHasseiGaku
            ' 材料費累計
            row.Ruikei1 = BumonRow.ZairyohiZandaka
            '材料費予算
            row.Yosan1 = BumonRow.ZairyohiJikkoYosangaku
            '材料予算残高
            dZairyohiYosanZan = BumonRow.ZairyohiJikkoYosangaku - BumonRow.ZairyohiZandaka
            ' The remainder is budget minus cumulative, so 500,000 − 320,000 gives 180,000. With
            ' no budget the column shows 0, but the raw difference (0 − 50,000 = −50,000) still
            ' flows into the subtotal and completed-month sums below. Those apply their own
            ' zero-budget rule to the summed budget.
            If BumonRow.ZairyohiJikkoYosangaku = 0 Then
                row.Yosanzan1 = 0
            Else
                row.Yosanzan1 = dZairyohiYosanZan
            End If

            ' 労務費当月
            row.Togetsu2 = BumonRow.RomuhiHasseiGaku
            ' 労務費累計
            row.Ruikei2 = BumonRow.RomuhiZandaka
            '労務費予算
            row.Yosan2 = BumonRow.RomuhiJikkoYosangaku
            '労務費予算残高
            dRomuhiYosanZan = BumonRow.RomuhiJikkoYosangaku - BumonRow.RomuhiZandaka
            ' Labour cost fills the second column set with the same zero-budget rule.
            If BumonRow.RomuhiJikkoYosangaku = 0 Then
                row.Yosanzan2 = 0
            Else
                row.Yosanzan2 = dRomuhiYosanZan
            End If

            ' 外注費当月
            row.Togetsu3 = BumonRow.GaichuhiHasseiGaku
            ' 外注費累計
            row.Ruikei3 = BumonRow.GaichuhiZandaka
            ' 外注費予算
            row.Yosan3 = BumonRow.GaichuhiJikkoYosangaku
            ' 外注費予算残高
            dGaichuhiYosanZan = BumonRow.GaichuhiJikkoYosangaku - BumonRow.GaichuhiZandaka
            ' Outsourcing cost fills the third column set with the same rule.
            If BumonRow.GaichuhiJikkoYosangaku = 0 Then
                row.Yosanzan3 = 0
            Else
                row.Yosanzan3 = dGaichuhiYosanZan
            End If

            ' 計一当月
            row.Togetsu4 = BumonRow.Keihi1HasseiGaku
            ' 計一累計
            row.Ruikei4 = BumonRow.Keihi1Zandaka
            ' 計一予算
            row.Yosan4 = BumonRow.Keihi1JikkoYosangaku
            ' 計一予算残高
            dKeihi1YosanZan = BumonRow.Keihi1JikkoYosangaku - BumonRow.Keihi1Zandaka
            ' Expense items 1 to 8 fill column sets 4 to 11 with the same rule. Each remainder
            ' local is kept for the totals below.
            If BumonRow.Keihi1JikkoYosangaku = 0 Then
                row.Yosanzan4 = 0
            Else
                row.Yosanzan4 = dKeihi1YosanZan
            End If

            ' 計二当月
            row.Togetsu5 = BumonRow.Keihi2HasseiGaku
            ' 計二累計
            row.Ruikei5 = BumonRow.Keihi2Zandaka
            ' 計二予算
            row.Yosan5 = BumonRow.Keihi2JikkoYosangaku
            ' 計二予算残高
            dKeihi2YosanZan = BumonRow.Keihi2JikkoYosangaku - BumonRow.Keihi2Zandaka
            If BumonRow.Keihi2JikkoYosangaku = 0 Then
                row.Yosanzan5 = 0
            Else
                row.Yosanzan5 = dKeihi2YosanZan
            End If

            ' 計三当月
            row.Togetsu6 = BumonRow.Keihi3HasseiGaku
            ' 計三累計
            row.Ruikei6 = BumonRow.Keihi3Zandaka
            ' 計三予算
            row.Yosan6 = BumonRow.Keihi3JikkoYosangaku
            ' 計三予算残高
            dKeihi3YosanZan = BumonRow.Keihi3JikkoYosangaku - BumonRow.Keihi3Zandaka
            If BumonRow.Keihi3JikkoYosangaku = 0 Then
                row.Yosanzan6 = 0
            Else
                row.Yosanzan6 = dKeihi3YosanZan
            End If

            ' 計四当月
            row.Togetsu7 = BumonRow.Keihi4HasseiGaku
            ' 計四累計
            row.Ruikei7 = BumonRow.Keihi4Zandaka
            ' 計四予算
            row.Yosan7 = BumonRow.Keihi4JikkoYosangaku
            ' 計四予算残高
            dKeihi4YosanZan = BumonRow.Keihi4JikkoYosangaku - BumonRow.Keihi4Zandaka
            If BumonRow.Keihi4JikkoYosangaku = 0 Then
                row.Yosanzan7 = 0
            Else
                row.Yosanzan7 = dKeihi4YosanZan
            End If

            ' 計五当月
            row.Togetsu8 = BumonRow.Keihi5HasseiGaku
            ' 計五累計
            row.Ruikei8 = BumonRow.Keihi5Zandaka
            ' 計五予算
            row.Yosan8 = BumonRow.Keihi5JikkoYosangaku
            '計五予算残高
            dKeihi5YosanZan = BumonRow.Keihi5JikkoYosangaku - BumonRow.Keihi5Zandaka
            If BumonRow.Keihi5JikkoYosangaku = 0 Then
                row.Yosanzan8 = 0
            Else
                row.Yosanzan8 = dKeihi5YosanZan
            End If

            ' 計六当月
            row.Togetsu9 = BumonRow.Keihi6HasseiGaku
            ' 計六累計
            row.Ruikei9 = BumonRow.Keihi6Zandaka
            ' 計六予算
            row.Yosan9 = BumonRow.Keihi6JikkoYosangaku
            ' 計六予算残高
            dKeihi6YosanZan = BumonRow.Keihi6JikkoYosangaku - BumonRow.Keihi6Zandaka
            If BumonRow.Keihi6JikkoYosangaku = 0 Then
                row.Yosanzan9 = 0
            Else
                row.Yosanzan9 = dKeihi6YosanZan
            End If

            ' 計七当月
            row.Togetsu10 = BumonRow.Keihi7HasseiGaku
            ' 計七累計
            row.Ruikei10 = BumonRow.Keihi7Zandaka
            ' 計七予算
            row.Yosan10 = BumonRow.Keihi7JikkoYosangaku
            ' 計七予算残高
            dKeihi7YosanZan = BumonRow.Keihi7JikkoYosangaku - BumonRow.Keihi7Zandaka
            If BumonRow.Keihi7JikkoYosangaku = 0 Then
                row.Yosanzan10 = 0
            Else
                row.Yosanzan10 = dKeihi7YosanZan
            End If

            ' 計八当月
            row.Togetsu11 = BumonRow.Keihi8HasseiGaku
            ' 計八累計
            row.Ruikei11 = BumonRow.Keihi8Zandaka
            ' 計八予算
            row.Yosan11 = BumonRow.Keihi8JikkoYosangaku
            '計八予算残高
            dKeihi8YosanZan = BumonRow.Keihi8JikkoYosangaku - BumonRow.Keihi8Zandaka
            If BumonRow.Keihi8JikkoYosangaku = 0 Then
                row.Yosanzan11 = 0
            Else
                row.Yosanzan11 = dKeihi8YosanZan
            End If

            ' 間接費計当月
            dKansetsuTogetsu = BumonRow.ZairyohiHaifuHasseiGaku + BumonRow.RomuhiHaifuHasseiGaku + BumonRow.GaichuhiHaifuHasseiGaku + BumonRow.KeihiHaifuHasseiGaku
            ' Indirect cost is the sum of the four allocated (Haifu) amounts for the month. It is
            ' shown on its own and is also included in the cost total below.
            row.KansetsuTogetsu = dKansetsuTogetsu

            ' 間接費計累計
            dKansetsuRuikei = BumonRow.ZairyohiHaifuZandaka + BumonRow.RomuhiHaifuZandaka + BumonRow.GaichuhiHaifuZandaka + BumonRow.KeihiHaifuZandaka
            ' Cumulative indirect cost is built the same way from the four allocated balances.
            row.KansetsuRuikei = dKansetsuRuikei

            ' 原価当月計
            dGenkaTogetsu = BumonRow.ZairyohiHasseiGaku + BumonRow.RomuhiHasseiGaku + _
                            BumonRow.GaichuhiHasseiGaku + BumonRow.KeihiHasseiGaku + _
                            dKansetsuTogetsu
            ' The month cost total adds the direct amounts plus indirect cost, using the row's
            ' overall KeihiHasseiGaku rather than the eight expense items. For example, 100 + 200
            ' + 50 + 30 + indirect 20 gives 400.
            row.GenkaTogetsu = dGenkaTogetsu


            ' 原価累計計
            dGenkaRuikei = BumonRow.ZairyohiZandaka + BumonRow.RomuhiZandaka + _
                            BumonRow.GaichuhiZandaka + BumonRow.KeihiZandaka + _
                            dKansetsuRuikei
            ' The cumulative cost total follows the same pattern with balances, including
            ' cumulative indirect cost.
            row.GenkaRuikei = dGenkaRuikei

            ' 原価予算計
            dGenkaYosan = BumonRow.ZairyohiJikkoYosangaku + BumonRow.RomuhiJikkoYosangaku + _
                            BumonRow.GaichuhiJikkoYosangaku + BumonRow.KeihiJikkoYosangaku
            ' The budget total has no allocated part. The cost remainder below therefore compares
            ' a budget without allocations against a cumulative cost that includes them.
            row.GenkaYosan = dGenkaYosan
            ' 原価予算残高
            dGenkaYosanZan = dGenkaYosan - dGenkaRuikei
            ' A zero budget gives remainder 0 and rate 0, which also avoids dividing by zero.
            ' Otherwise the rate is (budget − remainder) / budget × 100, which equals cumulative
            ' over budget: budget 2,000,000 and cumulative 1,500,000 give remainder 500,000 and
            ' 75, passed to RoundDownAfterPoint with 2 places.
            If dGenkaYosan = 0 Then
                row.GenkaYosanzan = 0
                dGenkaRate = 0
            Else
                row.GenkaYosanzan = dGenkaYosanZan
                ' 原価予算執行率
                dGenkaRate = Math.RoundDownAfterPoint(((dGenkaYosan - dGenkaYosanZan) / dGenkaYosan * 100), 2)
            End If
            ' The rate is set before AddRowAndConvertTanni, which does not touch GenkaRate, so it
            ' stays a percentage when amounts are shown in thousands.
            row.GenkaRate = dGenkaRate

            ' From here the yen amounts go into the department subtotal before this row is
            ' converted. Totals are therefore taken over full yen values: 1,500 and 1,600 yen give
            ' a subtotal of 3,100 that is divided once, not the sum of two separately divided
            ' values.
            bKeiZaiTogetsu += BumonRow.ZairyohiHasseiGaku
            ' 材料費累計
            bKeiZaiRuikei += BumonRow.ZairyohiZandaka
            '材料費予算
            bKeiZaiYosan += BumonRow.ZairyohiJikkoYosangaku
            '材料費予算残高
            bKeiZaiYosanZan += dZairyohiYosanZan

            ' 労務費当月
            bKeiRouTogetsu += BumonRow.RomuhiHasseiGaku
            ' 労務費累計
            bKeiRouRuikei += BumonRow.RomuhiZandaka
            '労務費予算
            bKeiRouYosan += BumonRow.RomuhiJikkoYosangaku
            '労務費予算残高
            bKeiRouYosanZan += dRomuhiYosanZan

            ' 外注費当月
            bKeiGaiTogetsu += BumonRow.GaichuhiHasseiGaku
            ' 外注費累計
            bKeiGaiRuikei += BumonRow.GaichuhiZandaka
            ' 外注費予算
            bKeiGaiYosan += BumonRow.GaichuhiJikkoYosangaku
            ' 外注費予算残高
            bKeiGaiYosanZan += dGaichuhiYosanZan
            ' 計一当月
            bKeiKei1Togetsu += BumonRow.Keihi1HasseiGaku
            ' 計一累計
            bKeiKei1Ruikei += BumonRow.Keihi1Zandaka
            ' 計一予算
            bKeiKei1Yosan += BumonRow.Keihi1JikkoYosangaku
            ' 計一予算残高
            bKeiKei1YosanZan += dKeihi1YosanZan
            ' 計二当月
            bKeiKei2Togetsu += BumonRow.Keihi2HasseiGaku
            ' 計二累計
            bKeiKei2Ruikei += BumonRow.Keihi2Zandaka
            ' 計二予算
            bKeiKei2Yosan += BumonRow.Keihi2JikkoYosangaku
            ' 計二予算残高
            bKeiKei2YosanZan += dKeihi2YosanZan
            ' 計三当月
            bKeiKei3Togetsu += BumonRow.Keihi3HasseiGaku
            ' 計三累計
            bKeiKei3Ruikei += BumonRow.Keihi3Zandaka
            ' 計三予算
            bKeiKei3Yosan += BumonRow.Keihi3JikkoYosangaku
            ' 計三予算残高
            bKeiKei3YosanZan += dKeihi3YosanZan
            ' 計四当月
            bKeiKei4Togetsu += BumonRow.Keihi4HasseiGaku
            ' 計四累計
            bKeiKei4Ruikei += BumonRow.Keihi4Zandaka
            ' 計四予算
            bKeiKei4Yosan += BumonRow.Keihi4JikkoYosangaku
            ' 計四予算残高
            bKeiKei4YosanZan += dKeihi4YosanZan
            ' 計五当月
            bKeiKei5Togetsu += BumonRow.Keihi5HasseiGaku
            ' 計五累計
            bKeiKei5Ruikei += BumonRow.Keihi5Zandaka
            ' 計五予算
            bKeiKei5Yosan += BumonRow.Keihi5JikkoYosangaku
            ' 計五予算残高
            bKeiKei5YosanZan += dKeihi5YosanZan
            ' 計六当月
            bKeiKei6Togetsu += BumonRow.Keihi6HasseiGaku
            ' 計六累計
            bKeiKei6Ruikei += BumonRow.Keihi6Zandaka
            ' 計六予算
            bKeiKei6Yosan += BumonRow.Keihi6JikkoYosangaku
            ' 計六予算残高
            bKeiKei6YosanZan += dKeihi6YosanZan
            ' 計七当月
            bKeiKei7Togetsu += BumonRow.Keihi7HasseiGaku
            ' 計七累計
            bKeiKei7Ruikei += BumonRow.Keihi7Zandaka
            ' 計七予算
            bKeiKei7Yosan += BumonRow.Keihi7JikkoYosangaku
            ' 計七予算残高
            bKeiKei7YosanZan += dKeihi7YosanZan
            ' 計八当月
            bKeiKei8Togetsu += BumonRow.Keihi8HasseiGaku
            ' 計八累計
            bKeiKei8Ruikei += BumonRow.Keihi8Zandaka
            ' 計八予算
            bKeiKei8Yosan += BumonRow.Keihi8JikkoYosangaku
            ' 計八予算残高
            bKeiKei8YosanZan += dKeihi8YosanZan

            ' Indirect and cost subtotals take the derived locals above. The remainder is added
            ' even where the project's own budget is 0 and its column shows 0.
            bKeiKanTogetsu += dKansetsuTogetsu

            bKeiKanRuikei += dKansetsuRuikei

            bKeiGenTogetsu += dGenkaTogetsu
            bKeiGenRuikei += dGenkaRuikei
            bKeiGenYosan += dGenkaYosan
            bKeiGenYosanZan += dGenkaYosanZan

            '完成月が当月のを足し込み
            If BumonRow.Tsukisu = BumonRow.KanseiTsukisu Then
                ' Only projects completed in this row's month feed the completed-month totals.
                ' They keep accumulating across departments until SetTogetsuKansei writes them out
                ' at the end of the block.
                kanGenZaiTogetsu += BumonRow.ZairyohiHasseiGaku
                kanGenZaiRuikei += BumonRow.ZairyohiZandaka
                kanGenZaiYosan += BumonRow.ZairyohiJikkoYosangaku
                kanGenZaiYosanZan += dZairyohiYosanZan

                kanGenRouTogetsu += BumonRow.RomuhiHasseiGaku
                kanGenRouRuikei += BumonRow.RomuhiZandaka
                kanGenRouYosan += BumonRow.RomuhiJikkoYosangaku
                kanGenRouYosanZan += dRomuhiYosanZan

                kanGenGaiTogetsu += BumonRow.GaichuhiHasseiGaku
                kanGenGaiRuikei += BumonRow.GaichuhiZandaka
                kanGenGaiYosan += BumonRow.GaichuhiJikkoYosangaku
                kanGenGaiYosanZan += dGaichuhiYosanZan

                kanGenKei1Togetsu += BumonRow.Keihi1HasseiGaku
                kanGenKei1Ruikei += BumonRow.Keihi1Zandaka
                kanGenKei1Yosan += BumonRow.Keihi1JikkoYosangaku
                kanGenKei1YosanZan += dKeihi1YosanZan

                kanGenKei2Togetsu += BumonRow.Keihi2HasseiGaku
                kanGenKei2Ruikei += BumonRow.Keihi2Zandaka
                kanGenKei2Yosan += BumonRow.Keihi2JikkoYosangaku
                kanGenKei2YosanZan += dKeihi2YosanZan

                kanGenKei3Togetsu += BumonRow.Keihi3HasseiGaku
                kanGenKei3Ruikei += BumonRow.Keihi3Zandaka
                kanGenKei3Yosan += BumonRow.Keihi3JikkoYosangaku
                kanGenKei3YosanZan += dKeihi3YosanZan

                kanGenKei4Togetsu += BumonRow.Keihi4HasseiGaku
                kanGenKei4Ruikei += BumonRow.Keihi4Zandaka
                kanGenKei4Yosan += BumonRow.Keihi4JikkoYosangaku
                kanGenKei4YosanZan += dKeihi4YosanZan

                kanGenKei5Togetsu += BumonRow.Keihi5HasseiGaku
                kanGenKei5Ruikei += BumonRow.Keihi5Zandaka
                kanGenKei5Yosan += BumonRow.Keihi5JikkoYosangaku
                kanGenKei5YosanZan += dKeihi5YosanZan

                kanGenKei6Togetsu += BumonRow.Keihi6HasseiGaku
                kanGenKei6Ruikei += BumonRow.Keihi6Zandaka
                kanGenKei6Yosan += BumonRow.Keihi6JikkoYosangaku
                kanGenKei6YosanZan += dKeihi6YosanZan

                kanGenKei7Togetsu += BumonRow.Keihi7HasseiGaku
                kanGenKei7Ruikei += BumonRow.Keihi7Zandaka
                kanGenKei7Yosan += BumonRow.Keihi7JikkoYosangaku
                kanGenKei7YosanZan += dKeihi7YosanZan

                kanGenKei8Togetsu += BumonRow.Keihi8HasseiGaku
                kanGenKei8Ruikei += BumonRow.Keihi8Zandaka
                kanGenKei8Yosan += BumonRow.Keihi8JikkoYosangaku
                kanGenKei8YosanZan += dKeihi8YosanZan

                kanGenKanTogetsu += dKansetsuTogetsu

                kanGenKanRuikei += dKansetsuRuikei

                kanGenGenTogetsu += dGenkaTogetsu
                kanGenGenRuikei += dGenkaRuikei
                kanGenGenYosan += dGenkaYosan
                kanGenGenYosanZan += dGenkaYosanZan

            End If

            ' Converts and appends the project column. The totals above came from BumonRow and the
            ' locals, so this division does not reach them. A group ends at the last row, or when
            ' the next row has another parent department, completion class or month. OrElse stops
            ' before the rowcnt + 1 index is read on the last row.
            AddRowAndConvertTanni(row)

            '事業部コード，完成区分，作表月，が変わる末ページで部門計
            If rowcnt = getZandaka.C_ZaiProjectYosoZandaka.Rows.Count - 1 OrElse _
                BumonRow.ParentBumonNaibuID <> getZandaka.C_ZaiProjectYosoZandaka(rowcnt + 1).ParentBumonNaibuID OrElse _
                BumonRow.KanseiKbn <> getZandaka.C_ZaiProjectYosoZandaka(rowcnt + 1).KanseiKbn OrElse _
                BumonRow.Tsukisu <> getZandaka.C_ZaiProjectYosoZandaka(rowcnt + 1).Tsukisu Then

                '管理部門でなければ部門計ヘッダは表示しない
                If BumonKanriShiyoKubun = True Then

                    ' This branch is department mode where only the department changes: the
                    ' subtotal takes column 10 and the next department starts on a fresh sheet.
                    ' Otherwise (last row, or a change of completion class or month) the block
                    ' ends, and subtotal, completed-month and grand-total columns are placed
                    ' against the right edge.
                    If rowcnt <> getZandaka.C_ZaiProjectYosoZandaka.Rows.Count - 1 AndAlso _
                    BumonRow.KanseiKbn = getZandaka.C_ZaiProjectYosoZandaka(rowcnt + 1).KanseiKbn AndAlso _
                    BumonRow.Tsukisu = getZandaka.C_ZaiProjectYosoZandaka(rowcnt + 1).Tsukisu Then

                        '*[部門計]
                        '改ページが必要なら改ページする
                        If retsuCnt = 10 Then
                            ' A full sheet is turned first, so the subtotal sits alone in column
                            ' 10 of a new sheet whose header describes this row.
                            SetPage(getZandaka, jigyoNendoInfoData, count, True)
                        End If
                        ' Forcing column 10 pins the subtotal to the right edge whatever the
                        ' count. After three projects, the subtotal shows in column 10 and no rows
                        ' are made for columns 4 to 9.
                        retsuCnt = 10
                        row = SetBumonKei(BumonRow)
                        AddRowAndConvertTanni(row)
                        ' The next row exists here, so SetPage(False) always opens a sheet for it.
                        ' pageCnt is not reset, so departments within one block keep counting
                        ' pages.
                        SetPage(getZandaka, jigyoNendoInfoData, count, False)
                        Continue For
                    Else

                        ' Uncompleted block: the subtotal takes column 9 and the grand total
                        ' column 10 when both fit. At column 9 only the subtotal fits, so it takes
                        ' column 10 and the grand total goes to column 10 of a new sheet. From a
                        ' full sheet, both move to columns 9 and 10 of a new sheet.
                        If BumonRow.KanseiKbn = 0 Then
                            '*[部門計][累計]
                            If retsuCnt < 9 Then
                                '改ページが必要ない場合部門計作成
                                retsuCnt = 9
                                row = SetBumonKei(BumonRow)
                                AddRowAndConvertTanni(row)
                            ElseIf retsuCnt = 9 Then
                                '改ページせず部門計作成
                                retsuCnt = 10
                                row = SetBumonKei(BumonRow)
                                AddRowAndConvertTanni(row)

                                ' The new sheet's header is built from the current row, so the
                                ' grand-total sheet carries this block's month and completion
                                ' class.
                                SetPage(getZandaka, jigyoNendoInfoData, count, True)
                            Else
                                SetPage(getZandaka, jigyoNendoInfoData, count, True)
                                'ページめくり処理
                                retsuCnt = 9                                    '改ページが必要ない場合部門計作成
                                row = SetBumonKei(BumonRow)
                                AddRowAndConvertTanni(row)

                            End If
                            ' In every path above the grand total ends in column 10 of the sheet
                            ' that is open at this point.
                            retsuCnt = 10
                            '作表月完了
                            row = SetTokiKansei(BumonRow, ProjectCommonInputData, zandakaData)
                            AddRowAndConvertTanni(row)

                            ' Setting pageCnt to 0 before SetPage(False) starts the next block, if
                            ' any, at page 1 on a new sheet. After the last row SetPage does
                            ' nothing.
                            pageCnt = 0
                            SetPage(getZandaka, jigyoNendoInfoData, count, False)

                        Else
                            '*[部門計]　[当月]
                            If retsuCnt < 8 Then
                                '改ページが必要ない場合部門計作成
                                retsuCnt = 8
                                ' A completed block needs three columns: subtotal in 8,
                                ' month-completed total in 9, grand total in 10. From column 8 or
                                ' 9 the subtotal takes column 10 and the other two go to columns 9
                                ' and 10 of a new sheet. From a full sheet, all three move to 8, 9
                                ' and 10 of a new sheet.
                                row = SetBumonKei(BumonRow)
                                AddRowAndConvertTanni(row)

                            ElseIf retsuCnt <= 9 Then
                                '改ページせず部門計作成
                                retsuCnt = 10
                                row = SetBumonKei(BumonRow)
                                AddRowAndConvertTanni(row)

                                SetPage(getZandaka, jigyoNendoInfoData, count, True)
                            ElseIf retsuCnt = 10 Then
                                SetPage(getZandaka, jigyoNendoInfoData, count, True)
                                '改ページもさらに必要な場合ページめくり後部門計作成
                                retsuCnt = 8
                                row = SetBumonKei(BumonRow)
                                AddRowAndConvertTanni(row)

                            End If
                            ' Whatever branch ran, the month-completed total takes column 9 and
                            ' the grand total column 10 of the sheet open at this point.
                            retsuCnt = 9
                            '[当月][完成]
                            row = SetTogetsuKansei(BumonRow)
                            AddRowAndConvertTanni(row)

                            retsuCnt = 10
                            '作表月完了
                            row = SetTokiKansei(BumonRow, ProjectCommonInputData, zandakaData)
                            AddRowAndConvertTanni(row)

                            pageCnt = 0
                            SetPage(getZandaka, jigyoNendoInfoData, count, False)
                        End If

                    End If

                Else
                    ' Without department management no subtotal column is printed. SetBumonKei is
                    ' still called so the bKei sums move into the gokei totals and are cleared,
                    ' and its returned row is not added.
                    If BumonRow.KanseiKbn = 0 Then
                        '*[部門計]　[累計]
                        If retsuCnt = 10 Then
                            ' Only the grand total needs room, in column 10, so a new sheet is
                            ' opened only when the current one is full.
                            SetPage(getZandaka, jigyoNendoInfoData, count, True)
                        End If

                        '改ページが不要の場合、部門計は作成する
                        SetBumonKei(BumonRow)
                        retsuCnt = 10
                        '作表月完了
                        row = SetTokiKansei(BumonRow, ProjectCommonInputData, zandakaData)
                        AddRowAndConvertTanni(row)

                        pageCnt = 0
                        SetPage(getZandaka, jigyoNendoInfoData, count, False)

                    Else
                        '*[部門計]　[当月]
                        If retsuCnt >= 9 Then
                            ' A completed block without departments needs columns 9 and 10, so a
                            ' sheet already at column 9 or 10 is turned first.
                            SetPage(getZandaka, jigyoNendoInfoData, count, True)
                        End If
                        '改ページが必要ない場合部門計作成
                        SetBumonKei(BumonRow)
                        retsuCnt = 9
                        '[当月][完成]
                        row = SetTogetsuKansei(BumonRow)
                        AddRowAndConvertTanni(row)

                        retsuCnt = 10
                        '作表月完了
                        row = SetTokiKansei(BumonRow, ProjectCommonInputData, zandakaData)
                        AddRowAndConvertTanni(row)

                        pageCnt = 0
                        SetPage(getZandaka, jigyoNendoInfoData, count, False)

                    End If
                End If

            End If
        Next

    End Sub

    '===============================================================================
    '機能：部門計データ作成
    '備考：
    '　[引数]　row : データのロジック出力不要列残高データ
    '  [戻値]
    '===============================================================================
    Private Function SetBumonKei(ByVal row As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow) As CZaiProjectGenkaMeisaiData.C_ZaiProjectGenkaMeisaiRow
        ' Builds the subtotal column from the bKei sums at the current cnt and retsuCnt, then
        ' rolls those sums into the gokei totals and zeroes them. The row comes back unconverted
        ' and unadded, so the caller decides whether to pass it to AddRowAndConvertTanni.
        Dim addRow = meisaiData.C_ZaiProjectGenkaMeisai.NewC_ZaiProjectGenkaMeisaiRow
        addrow.Renban = cnt
        addRow.RetsuRenban = retsuCnt
        '部門コード
        addrow.BumonCode = row.ParentBumonCode
        '月数
        addrow.Tsukisu = row.Tsukisu
        'プロジェクトコード
        If row.ParentBumonCode = String.Empty Then
            ' An empty parent department code marks projects with no department; they get the
            ' fixed pjBkCode and pjBkName labels.
            addrow.ProjectCode = pjBkCode
            'その他部門の場合
            addrow.ProjectName = pjBkName
        Else
            ' Otherwise the parent code is wrapped in the asterisk markers, and the parent
            ' department name is shown.
            addrow.ProjectCode = pjBkCodeStr + row.ParentBumonCode + pjBkCodeEnd
            '部門名
            addrow.ProjectName = row.ParentBumonName
        End If

        ' 材料費当月
        addrow.Togetsu1 = bKeiZaiTogetsu

        ' 材料費累計
        addrow.Ruikei1 = bKeiZaiRuikei
        '材料費予算
        addrow.Yosan1 = bKeiZaiYosan
        '材料費予算残高
        addrow.Yosanzan1 = IIf(bKeiZaiYosan = 0, 0, bKeiZaiYosanZan)

        ' 労務費当月
        addrow.Togetsu2 = bKeiRouTogetsu
        ' 労務費累計
        addrow.Ruikei2 = bKeiRouRuikei
        '労務費予算
        addrow.Yosan2 = bKeiRouYosan
        '労務費費予算残高
        addrow.Yosanzan2 = IIf(bKeiRouYosan = 0, 0, bKeiRouYosanZan)


        ' 外注費当月
        addrow.Togetsu3 = bKeiGaiTogetsu
        ' 外注費累計
        addrow.Ruikei3 = bKeiGaiRuikei
        '外注費予算
        addrow.Yosan3 = bKeiGaiYosan
        '外注費予算残高
        addrow.Yosanzan3 = IIf(bKeiGaiYosan = 0, 0, bKeiGaiYosanZan)

        ' 計一当月
        addrow.Togetsu4 = bKeiKei1Togetsu
        ' 計一累計
        addrow.Ruikei4 = bKeiKei1Ruikei
        ' 計一予算
        addrow.Yosan4 = bKeiKei1Yosan
        ' 計一予算残高
        addrow.Yosanzan4 = IIf(bKeiKei1Yosan = 0, 0, bKeiKei1YosanZan)

        ' 計二当月
        addrow.Togetsu5 = bKeiKei2Togetsu
        ' 計二累計
        addrow.Ruikei5 = bKeiKei2Ruikei
        ' 計二予算
        addrow.Yosan5 = bKeiKei2Yosan
        ' 計二予算残高
        addrow.Yosanzan5 = IIf(bKeiKei2Yosan = 0, 0, bKeiKei2YosanZan)

        ' 計三当月
        addrow.Togetsu6 = bKeiKei3Togetsu
        ' 計三累計
        addrow.Ruikei6 = bKeiKei3Ruikei
        ' 計三予算
        addrow.Yosan6 = bKeiKei3Yosan
        ' 計三予算残高
        addrow.Yosanzan6 = IIf(bKeiKei3Yosan = 0, 0, bKeiKei3YosanZan)

        ' 計四当月
        addrow.Togetsu7 = bKeiKei4Togetsu
        ' 計四累計
        addrow.Ruikei7 = bKeiKei4Ruikei
        ' 計四予算
        addrow.Yosan7 = bKeiKei4Yosan
        ' 計四予算残高
        addrow.Yosanzan7 = IIf(bKeiKei4Yosan = 0, 0, bKeiKei4YosanZan)

        ' 計五当月
        addrow.Togetsu8 = bKeiKei5Togetsu
        ' 計五累計
        addrow.Ruikei8 = bKeiKei5Ruikei
        ' 計五予算
        addrow.Yosan8 = bKeiKei5Yosan
        ' 計五予算残高
        addrow.Yosanzan8 = IIf(bKeiKei5Yosan = 0, 0, bKeiKei5YosanZan)

        ' 計六当月
        addrow.Togetsu9 = bKeiKei6Togetsu
        ' 計六累計
        addrow.Ruikei9 = bKeiKei6Ruikei
        ' 計六予算
        addrow.Yosan9 = bKeiKei6Yosan
        ' 計六予算残高
        addrow.Yosanzan9 = IIf(bKeiKei6Yosan = 0, 0, bKeiKei6YosanZan)

        ' 計七当月
        addrow.Togetsu10 = bKeiKei7Togetsu
        ' 計七累計
        addrow.Ruikei10 = bKeiKei7Ruikei
        ' 計七予算
        addrow.Yosan10 = bKeiKei7Yosan
        ' 計七予算残高
        addrow.Yosanzan10 = IIf(bKeiKei7Yosan = 0, 0, bKeiKei7YosanZan)

        ' 計八当月
        addrow.Togetsu11 = bKeiKei8Togetsu
        ' 計八累計
        addrow.Ruikei11 = bKeiKei8Ruikei
        ' 計八予算
        addrow.Yosan11 = bKeiKei8Yosan
        ' 計八予算残高
        addrow.Yosanzan11 = IIf(bKeiKei8Yosan = 0, 0, bKeiKei8YosanZan)

        ' 間接費計当月
        addrow.KansetsuTogetsu = bKeiKanTogetsu

        ' 間接費計累計
        addrow.KansetsuRuikei = bKeiKanRuikei

        ' 原価計当月
        addrow.GenkaTogetsu = bKeiGenTogetsu
        ' 原価計累計
        addrow.GenkaRuikei = bKeiGenRuikei
        ' 原価計予算
        addrow.GenkaYosan = bKeiGenYosan
        '原価予算残高
        addrow.GenkaYosanzan = IIf(bKeiGenYosan = 0, 0, bKeiGenYosanZan)

        ' 原価予算執行率
        If bKeiGenYosan = 0 Then
            ' The rate uses the summed budget and summed remainder, so rows whose own remainder
            ' showed as 0 still count. Budgets 1,000 and 0 with remainders 400 and −100 give
            ' (1,000 − 300) / 1,000 × 100 = 70, passed to RoundDownAfterPoint with 2 places.
            bKeiGenRate = 0
        Else
            bKeiGenRate = Math.RoundDownAfterPoint((bKeiGenYosan - bKeiGenYosanZan) / bKeiGenYosan * 100, 2)
        End If
        addrow.GenkaRate = bKeiGenRate

        ' Rolls this department into the grand totals before clearing. Besides the rebuild in
        ' SetTokiKansei, this is the only place that feeds the gokei fields, so a group must pass
        ' through SetBumonKei to appear in the grand total.
        gokeiZaiTogetsu += bKeiZaiTogetsu
        gokeiZaiRuikei += bKeiZaiRuikei
        gokeiZaiYosan += bKeiZaiYosan
        gokeiZaiYosanZan += bKeiZaiYosanZan

        gokeiRouTogetsu += bKeiRouTogetsu
        gokeiRouRuikei += bKeiRouRuikei
        gokeiRouYosan += bKeiRouYosan
        gokeiRouYosanZan += bKeiRouYosanZan

        gokeiGaiTogetsu += bKeiGaiTogetsu
        gokeiGaiRuikei += bKeiGaiRuikei
        gokeiGaiYosan += bKeiGaiYosan
        gokeiGaiYosanZan += bKeiGaiYosanZan

        gokeiKei1Togetsu += bKeiKei1Togetsu
        gokeiKei1Ruikei += bKeiKei1Ruikei
        gokeiKei1Yosan += bKeiKei1Yosan
        gokeiKei1YosanZan += bKeiKei1YosanZan

        gokeiKei2Togetsu += bKeiKei2Togetsu
        gokeiKei2Ruikei += bKeiKei2Ruikei
        gokeiKei2Yosan += bKeiKei2Yosan
        gokeiKei2YosanZan += bKeiKei2YosanZan

        gokeiKei3Togetsu += bKeiKei3Togetsu
        gokeiKei3Ruikei += bKeiKei3Ruikei
        gokeiKei3Yosan += bKeiKei3Yosan
        gokeiKei3YosanZan += bKeiKei3YosanZan

        gokeiKei4Togetsu += bKeiKei4Togetsu
        gokeiKei4Ruikei += bKeiKei4Ruikei
        gokeiKei4Yosan += bKeiKei4Yosan
        gokeiKei4YosanZan += bKeiKei4YosanZan

        gokeiKei5Togetsu += bKeiKei5Togetsu
        gokeiKei5Ruikei += bKeiKei5Ruikei
        gokeiKei5Yosan += bKeiKei5Yosan
        gokeiKei5YosanZan += bKeiKei5YosanZan

        gokeiKei6Togetsu += bKeiKei6Togetsu
        gokeiKei6Ruikei += bKeiKei6Ruikei
        gokeiKei6Yosan += bKeiKei6Yosan
        gokeiKei6YosanZan += bKeiKei6YosanZan

        gokeiKei7Togetsu += bKeiKei7Togetsu
        gokeiKei7Ruikei += bKeiKei7Ruikei
        gokeiKei7Yosan += bKeiKei7Yosan
        gokeiKei7YosanZan += bKeiKei7YosanZan

        gokeiKei8Togetsu += bKeiKei8Togetsu
        gokeiKei8Ruikei += bKeiKei8Ruikei
        gokeiKei8Yosan += bKeiKei8Yosan
        gokeiKei8YosanZan += bKeiKei8YosanZan

        gokeiKanTogetsu += bKeiKanTogetsu

        gokeiKanRuikei += bKeiKanRuikei

        gokeiGenTogetsu += bKeiGenTogetsu
        gokeiGenRuikei += bKeiGenRuikei
        gokeiGenYosan += bKeiGenYosan
        gokeiGenYosanZan += bKeiGenYosanZan

        ' Zeroed, rate included, so the next department's subtotal starts empty.
        bKeiZaiTogetsu = 0
        bKeiZaiRuikei = 0
        bKeiZaiYosan = 0
        bKeiZaiYosanZan = 0

        bKeiRouTogetsu = 0
        bKeiRouRuikei = 0
        bKeiRouYosan = 0
        bKeiRouYosanZan = 0

        bKeiGaiTogetsu = 0
        bKeiGaiRuikei = 0
        bKeiGaiYosan = 0
        bKeiGaiYosanZan = 0

        bKeiKei1Togetsu = 0
        bKeiKei1Ruikei = 0
        bKeiKei1Yosan = 0
        bKeiKei1YosanZan = 0

        bKeiKei2Togetsu = 0
        bKeiKei2Ruikei = 0
        bKeiKei2Yosan = 0
        bKeiKei2YosanZan = 0

        bKeiKei3Togetsu = 0
        bKeiKei3Ruikei = 0
        bKeiKei3Yosan = 0
        bKeiKei3YosanZan = 0

        bKeiKei4Togetsu = 0
        bKeiKei4Ruikei = 0
        bKeiKei4Yosan = 0
        bKeiKei4YosanZan = 0

        bKeiKei5Togetsu = 0
        bKeiKei5Ruikei = 0
        bKeiKei5Yosan = 0
        bKeiKei5YosanZan = 0

        bKeiKei6Togetsu = 0
        bKeiKei6Ruikei = 0
        bKeiKei6Yosan = 0
        bKeiKei6YosanZan = 0

        bKeiKei7Togetsu = 0
        bKeiKei7Ruikei = 0
        bKeiKei7Yosan = 0
        bKeiKei7YosanZan = 0

        bKeiKei8Togetsu = 0
        bKeiKei8Ruikei = 0
        bKeiKei8Yosan = 0
        bKeiKei8YosanZan = 0

        bKeiKanTogetsu = 0
        bKeiKanRuikei = 0

        bKeiGenTogetsu = 0
        bKeiGenRuikei = 0
        bKeiGenYosan = 0
        bKeiGenYosanZan = 0
        bKeiGenRate = 0

        Return addRow
    End Function


    '===============================================================================
    '機能：当月完成計データ作成
    '備考：
    '　[引数]　row : データのロジック出力不要列残高データ
    '  [戻値]
    '===============================================================================
    Private Function SetTogetsuKansei(ByVal row As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow) As CZaiProjectGenkaMeisaiData.C_ZaiProjectGenkaMeisaiRow
        ' Builds the month-completed total column from the kanGen sums, labelled with pjSkCode and
        ' pjSkTName, at the current cnt and retsuCnt. Like SetBumonKei, it returns the row for the
        ' caller to convert and add.
        Dim addRow = meisaiData.C_ZaiProjectGenkaMeisai.NewC_ZaiProjectGenkaMeisaiRow
        addrow.Renban = cnt
        addRow.RetsuRenban = retsuCnt
        '部門コード
        addrow.BumonCode = row.ParentBumonCode
        '月数
        addrow.Tsukisu = row.Tsukisu
        'プロジェクトコード
        addrow.ProjectCode = pjSkCode
        addrow.ProjectName = pjSkTName

        ' 材料費当月
        addrow.Togetsu1 = kanGenZaiTogetsu
        ' 材料費累計
        addrow.Ruikei1 = kanGenZaiRuikei
        ' 材料費予算
        addrow.Yosan1 = kanGenZaiYosan
        ' 材料費予算残高
        addrow.Yosanzan1 = IIf(kanGenZaiYosan = 0, 0, kanGenZaiYosanZan)

        ' 労務費当月
        addrow.Togetsu2 = kanGenRouTogetsu
        ' 労務費累計
        addrow.Ruikei2 = kanGenRouRuikei
        ' 労務費予算
        addrow.Yosan2 = kanGenRouYosan
        ' 労務費予算残高
        addrow.Yosanzan2 = IIf(kanGenRouYosan = 0, 0, kanGenRouYosanZan)

        ' 外注費当月
        addrow.Togetsu3 = kanGenGaiTogetsu
        ' 外注費累計
        addrow.Ruikei3 = kanGenGaiRuikei
        ' 外注費予算
        addrow.Yosan3 = kanGenGaiYosan
        ' 外注費予算残高
        addrow.Yosanzan3 = IIf(kanGenGaiYosan = 0, 0, kanGenGaiYosanZan)

        ' 計一当月
        addrow.Togetsu4 = kanGenKei1Togetsu
        ' 計一累計
        addrow.Ruikei4 = kanGenKei1Ruikei
        ' 計一予算
        addrow.Yosan4 = kanGenKei1Yosan
        ' 計一予算残高
        addrow.Yosanzan4 = IIf(kanGenKei1Yosan = 0, 0, kanGenKei1YosanZan)

        ' 計二当月
        addrow.Togetsu5 = kanGenKei2Togetsu
        ' 計二累計
        addrow.Ruikei5 = kanGenKei2Ruikei
        ' 計二予算
        addrow.Yosan5 = kanGenKei2Yosan
        ' 計二予算残高
        addrow.Yosanzan5 = IIf(kanGenKei2Yosan = 0, 0, kanGenKei2YosanZan)

        ' 計三当月
        addrow.Togetsu6 = kanGenKei3Togetsu
        ' 計三累計
        addrow.Ruikei6 = kanGenKei3Ruikei
        ' 計三予算
        addrow.Yosan6 = kanGenKei3Yosan
        ' 計三予算残高
        addrow.Yosanzan6 = IIf(kanGenKei3Yosan = 0, 0, kanGenKei3YosanZan)

        ' 計四当月
        addrow.Togetsu7 = kanGenKei4Togetsu
        ' 計四累計
        addrow.Ruikei7 = kanGenKei4Ruikei
        ' 計四予算
        addrow.Yosan7 = kanGenKei4Yosan
        ' 計四予算残高
        addrow.Yosanzan7 = IIf(kanGenKei4Yosan = 0, 0, kanGenKei4YosanZan)

        ' 計五当月
        addrow.Togetsu8 = kanGenKei5Togetsu
        ' 計五累計
        addrow.Ruikei8 = kanGenKei5Ruikei
        ' 計五予算
        addrow.Yosan8 = kanGenKei5Yosan
        ' 計五予算残高
        addrow.Yosanzan8 = IIf(kanGenKei5Yosan = 0, 0, kanGenKei5YosanZan)

        ' 計六当月
        addrow.Togetsu9 = kanGenKei6Togetsu
        ' 計六累計
        addrow.Ruikei9 = kanGenKei6Ruikei
        ' 計六予算
        addrow.Yosan9 = kanGenKei6Yosan
        ' 計六予算残高
        addrow.Yosanzan9 = IIf(kanGenKei6Yosan = 0, 0, kanGenKei6YosanZan)

        ' 計七当月
        addrow.Togetsu10 = kanGenKei7Togetsu
        ' 計七累計
        addrow.Ruikei10 = kanGenKei7Ruikei
        ' 計七予算
        addrow.Yosan10 = kanGenKei7Yosan
        ' 計七予算残高
        addrow.Yosanzan10 = IIf(kanGenKei7Yosan = 0, 0, kanGenKei7YosanZan)

        ' 計八当月
        addrow.Togetsu11 = kanGenKei8Togetsu
        ' 計八累計
        addrow.Ruikei11 = kanGenKei8Ruikei
        ' 計八予算
        addrow.Yosan11 = kanGenKei8Yosan
        ' 計八予算残高
        addrow.Yosanzan11 = IIf(kanGenKei8Yosan = 0, 0, kanGenKei8YosanZan)

        ' 間接費計当月
        addrow.KansetsuTogetsu = kanGenKanTogetsu

        ' 間接費計累計
        addrow.KansetsuRuikei = kanGenKanRuikei

        ' 原価計当月
        addrow.GenkaTogetsu = kanGenGenTogetsu
        ' 原価計累計
        addrow.GenkaRuikei = kanGenGenRuikei
        ' 原価計予算
        addrow.GenkaYosan = kanGenGenYosan
        ' 原価予算残高
        addrow.GenkaYosanzan = IIf(kanGenGenYosan = 0, 0, kanGenGenYosanZan)

        ' 原価予算執行率

        If kanGenGenYosan = 0 Then
            ' Same rate rule as the other totals, on summed budget and remainder. A zero budget
            ' gives 0.
            kanGenGenRate = 0
        Else
            kanGenGenRate = Math.RoundDownAfterPoint((kanGenGenYosan - kanGenGenYosanZan) / kanGenGenYosan * 100, 2)
        End If
        addrow.GenkaRate = kanGenGenRate
        '-----------------------------------------------------------
        '作表月完成プロジェクト当月累計以外は初期化
        '-----------------------------------------------------------
        kanGenZaiTogetsu = 0
        ' Clearing here keeps the kanGen sums to one block, since project rows keep adding to them
        ' across department subtotals.
        kanGenZaiRuikei = 0
        kanGenZaiYosan = 0
        kanGenZaiYosanZan = 0

        kanGenRouTogetsu = 0
        kanGenRouRuikei = 0
        kanGenRouYosan = 0
        kanGenRouYosanZan = 0

        kanGenGaiTogetsu = 0
        kanGenGaiRuikei = 0
        kanGenGaiYosan = 0
        kanGenGaiYosanZan = 0

        kanGenKei1Togetsu = 0
        kanGenKei1Ruikei = 0
        kanGenKei1Yosan = 0
        kanGenKei1YosanZan = 0

        kanGenKei2Togetsu = 0
        kanGenKei2Ruikei = 0
        kanGenKei2Yosan = 0
        kanGenKei2YosanZan = 0

        kanGenKei3Togetsu = 0
        kanGenKei3Ruikei = 0
        kanGenKei3Yosan = 0
        kanGenKei3YosanZan = 0

        kanGenKei4Togetsu = 0
        kanGenKei4Ruikei = 0
        kanGenKei4Yosan = 0
        kanGenKei4YosanZan = 0

        kanGenKei5Togetsu = 0
        kanGenKei5Ruikei = 0
        kanGenKei5Yosan = 0
        kanGenKei5YosanZan = 0

        kanGenKei6Togetsu = 0
        kanGenKei6Ruikei = 0
        kanGenKei6Yosan = 0
        kanGenKei6YosanZan = 0

        kanGenKei7Togetsu = 0
        kanGenKei7Ruikei = 0
        kanGenKei7Yosan = 0
        kanGenKei7YosanZan = 0

        kanGenKei8Togetsu = 0
        kanGenKei8Ruikei = 0
        kanGenKei8Yosan = 0
        kanGenKei8YosanZan = 0

        kanGenKanTogetsu = 0
        kanGenKanRuikei = 0

        kanGenGenTogetsu = 0
        kanGenGenRuikei = 0
        kanGenGenYosan = 0
        kanGenGenYosanZan = 0
        kanGenGenRate = 0

        Return addRow
    End Function

    '===============================================================================
    '機能：作表月累計計算
    '備考：
    '　[引数]　row : データのロジック出力不要列残高データ
    '  [戻値]　
    '===============================================================================
    Private Function SetTokiKansei(ByVal row As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow, _
                                   ByVal ProjectCommonInputData As ZaiPjCommonInputData, _
                                   ByVal zandakaData As CZaiProjectYosoZandakaData) As CZaiProjectGenkaMeisaiData.C_ZaiProjectGenkaMeisaiRow

        '作表月完成プロジェクト当月累計時の再計算
        If ProjectCommonInputData.SakuhyotsukiKanPj = True AndAlso row.KanseiKbn = 1 Then
            ' With the completed-month option on a completed block, the department-fed totals are
            ' discarded and rebuilt from the unfiltered zandakaData. The rebuild takes every row
            ' of this month whose KanseiTsukisu is at most the month, KanseiTsukisu 0 included,
            ' not just the printed columns.
            Call GokeiClear()

            '合計計用変数用意
            Dim dGokeiRuikeiHaifu As Decimal = 0
            ' Per-row values, overwritten on every pass and then added into the gokei fields.
            Dim dGokeiZenTogetsu As Decimal = 0
            Dim dGokeiTogetsuGenka As Decimal = 0
            Dim dGokeiRuikeiGenka As Decimal = 0
            Dim dGokeiYosan As Decimal = 0
            Dim dGokeiYosanZan As Decimal = 0

            '作表月までに完成したレコードを合計金額として取得する。
            For Each kanseiRow As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow In zandakaData.C_ZaiProjectYosoZandaka.Select(String.Format("Tsukisu = {0} and KanseiTsukisu <= {0}", row.Tsukisu))
                '同一部門の１ヶ月目のデータを取得
                Dim shuseiZenRow = DirectCast(zandakaData.C_ZaiProjectYosoZandaka.Select(String.Format("BumonNaibuID = {0} and Tsukisu = 1", kanseiRow.BumonNaibuID))(0),  _
                    CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow)
                ' zengetsuKakeru is 1 only for rows with KanseiTsukisu 0, else 0. Multiplying by
                ' it subtracts the first month's prior balances, taken from the same
                ' BumonNaibuID's Tsukisu 1 row, only for those rows. That Tsukisu 1 row must
                ' exist, because the (0) index throws on an empty Select result.
                Dim zengetsuKakeru As Decimal = 0
                If kanseiRow.KanseiTsukisu = 0 Then
                    zengetsuKakeru = 1
                End If
                ' Month indirect cost, summed from the four allocated amounts as in the project
                ' columns.
                dGokeiRuikeiHaifu = kanseiRow.ZairyohiHaifuHasseiGaku + kanseiRow.RomuhiHaifuHasseiGaku + _
                                    kanseiRow.GaichuhiHaifuHasseiGaku + kanseiRow.KeihiHaifuHasseiGaku
                ' Cumulative indirect cost, less the first month's allocated prior balances when
                ' the multiplier is 1.
                dGokeiZenTogetsu = kanseiRow.ZairyohiHaifuZandaka + kanseiRow.RomuhiHaifuZandaka + _
                    kanseiRow.GaichuhiHaifuZandaka + kanseiRow.KeihiHaifuZandaka - _
                    (shuseiZenRow.ZairyohiHaifuZengetsuZandaka + shuseiZenRow.RomuhiHaifuZengetsuZandaka + _
                    shuseiZenRow.GaichuhiHaifuZengetsuZandaka + shuseiZenRow.KeihiHaifuZengetsuZandaka) * zengetsuKakeru
                ' Month cost is the direct month amounts plus the month indirect cost.
                dGokeiTogetsuGenka = kanseiRow.ZairyohiHasseiGaku + kanseiRow.RomuhiHasseiGaku + _
                    kanseiRow.GaichuhiHasseiGaku + kanseiRow.KeihiHasseiGaku + _
                    dGokeiRuikeiHaifu
                ' Cumulative cost is direct cumulative plus adjusted indirect, less the first
                ' month's direct prior balances under the same multiplier. Direct 1,000, indirect
                ' 200, prior indirect 50 and prior direct 300 with multiplier 1 give 1,000 + (200
                ' − 50) − 300 = 850.
                dGokeiRuikeiGenka = kanseiRow.ZairyohiZandaka + kanseiRow.RomuhiZandaka + _
                    kanseiRow.GaichuhiZandaka + kanseiRow.KeihiZandaka + _
                    dGokeiZenTogetsu - _
                    (shuseiZenRow.ZairyohiZengetsuZandaka + shuseiZenRow.RomuhiZengetsuZandaka + _
                    shuseiZenRow.GaichuhiZengetsuZandaka + shuseiZenRow.KeihiZengetsuZandaka) * zengetsuKakeru
                dGokeiYosan = kanseiRow.ZairyohiJikkoYosangaku + kanseiRow.RomuhiJikkoYosangaku + _
                    kanseiRow.GaichuhiJikkoYosangaku + kanseiRow.KeihiJikkoYosangaku

                ' The remainder is measured against that adjusted cost. It is not zeroed for a
                ' zero budget here, only when written out below.
                dGokeiYosanZan = dGokeiYosan - dGokeiRuikeiGenka
                '合計用変数に足しこむ
                Me.gokeiZaiTogetsu += kanseiRow.ZairyohiHasseiGaku
                ' Each cost type's cumulative is reduced the same way. ZairyohiZandaka 800 with
                ' first-month prior balance 300 adds 500 at multiplier 1 and 800 at multiplier 0,
                ' and the remainder uses the same reduced figure.
                Me.gokeiZaiRuikei += kanseiRow.ZairyohiZandaka - shuseiZenRow.ZairyohiZengetsuZandaka * zengetsuKakeru
                Me.gokeiZaiYosan += kanseiRow.ZairyohiJikkoYosangaku
                Me.gokeiZaiYosanZan += kanseiRow.ZairyohiJikkoYosangaku - (kanseiRow.ZairyohiZandaka - shuseiZenRow.ZairyohiZengetsuZandaka * zengetsuKakeru)

                Me.gokeiRouTogetsu += kanseiRow.RomuhiHasseiGaku
                Me.gokeiRouRuikei += kanseiRow.RomuhiZandaka - shuseiZenRow.RomuhiZengetsuZandaka * zengetsuKakeru
                Me.gokeiRouYosan += kanseiRow.RomuhiJikkoYosangaku
                Me.gokeiRouYosanZan += kanseiRow.RomuhiJikkoYosangaku - (kanseiRow.RomuhiZandaka - shuseiZenRow.RomuhiZengetsuZandaka * zengetsuKakeru)

                Me.gokeiGaiTogetsu += kanseiRow.GaichuhiHasseiGaku
                Me.gokeiGaiRuikei += kanseiRow.GaichuhiZandaka - shuseiZenRow.GaichuhiZengetsuZandaka * zengetsuKakeru
                Me.gokeiGaiYosan += kanseiRow.GaichuhiJikkoYosangaku
                Me.gokeiGaiYosanZan += kanseiRow.GaichuhiJikkoYosangaku - (kanseiRow.GaichuhiZandaka - shuseiZenRow.GaichuhiZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei1Togetsu += kanseiRow.Keihi1HasseiGaku
                Me.gokeiKei1Ruikei += kanseiRow.Keihi1Zandaka - shuseiZenRow.Keihi1ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei1Yosan += kanseiRow.Keihi1JikkoYosangaku
                Me.gokeiKei1YosanZan += kanseiRow.Keihi1JikkoYosangaku - (kanseiRow.Keihi1Zandaka - shuseiZenRow.Keihi1ZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei2Togetsu += kanseiRow.Keihi2HasseiGaku
                Me.gokeiKei2Ruikei += kanseiRow.Keihi2Zandaka - shuseiZenRow.Keihi2ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei2Yosan += kanseiRow.Keihi2JikkoYosangaku
                Me.gokeiKei2YosanZan += kanseiRow.Keihi2JikkoYosangaku - (kanseiRow.Keihi2Zandaka - shuseiZenRow.Keihi2ZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei3Togetsu += kanseiRow.Keihi3HasseiGaku
                Me.gokeiKei3Ruikei += kanseiRow.Keihi3Zandaka - shuseiZenRow.Keihi3ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei3Yosan += kanseiRow.Keihi3JikkoYosangaku
                Me.gokeiKei3YosanZan += kanseiRow.Keihi3JikkoYosangaku - (kanseiRow.Keihi3Zandaka - shuseiZenRow.Keihi3ZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei4Togetsu += kanseiRow.Keihi4HasseiGaku
                Me.gokeiKei4Ruikei += kanseiRow.Keihi4Zandaka - shuseiZenRow.Keihi4ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei4Yosan += kanseiRow.Keihi4JikkoYosangaku
                Me.gokeiKei4YosanZan += kanseiRow.Keihi4JikkoYosangaku - (kanseiRow.Keihi4Zandaka - shuseiZenRow.Keihi4ZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei5Togetsu += kanseiRow.Keihi5HasseiGaku
                Me.gokeiKei5Ruikei += kanseiRow.Keihi5Zandaka - shuseiZenRow.Keihi5ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei5Yosan += kanseiRow.Keihi5JikkoYosangaku
                Me.gokeiKei5YosanZan += kanseiRow.Keihi5JikkoYosangaku - (kanseiRow.Keihi5Zandaka - shuseiZenRow.Keihi5ZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei6Togetsu += kanseiRow.Keihi6HasseiGaku
                Me.gokeiKei6Ruikei += kanseiRow.Keihi6Zandaka - shuseiZenRow.Keihi6ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei6Yosan += kanseiRow.Keihi6JikkoYosangaku
                Me.gokeiKei6YosanZan += kanseiRow.Keihi6JikkoYosangaku - (kanseiRow.Keihi6Zandaka - shuseiZenRow.Keihi6ZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei7Togetsu += kanseiRow.Keihi7HasseiGaku
                Me.gokeiKei7Ruikei += kanseiRow.Keihi7Zandaka - shuseiZenRow.Keihi7ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei7Yosan += kanseiRow.Keihi7JikkoYosangaku
                Me.gokeiKei7YosanZan += kanseiRow.Keihi7JikkoYosangaku - (kanseiRow.Keihi7Zandaka - shuseiZenRow.Keihi7ZengetsuZandaka * zengetsuKakeru)

                Me.gokeiKei8Togetsu += kanseiRow.Keihi8HasseiGaku
                Me.gokeiKei8Ruikei += kanseiRow.Keihi8Zandaka - shuseiZenRow.Keihi8ZengetsuZandaka * zengetsuKakeru
                Me.gokeiKei8Yosan += kanseiRow.Keihi8JikkoYosangaku
                Me.gokeiKei8YosanZan += kanseiRow.Keihi8JikkoYosangaku - (kanseiRow.Keihi8Zandaka - shuseiZenRow.Keihi8ZengetsuZandaka * zengetsuKakeru)

                ' Indirect and cost totals take the per-row derived values computed above.
                Me.gokeiKanTogetsu += dGokeiRuikeiHaifu
                Me.gokeiKanRuikei += dGokeiZenTogetsu

                Me.gokeiGenTogetsu += dGokeiTogetsuGenka
                Me.gokeiGenRuikei += dGokeiRuikeiGenka
                Me.gokeiGenYosan += dGokeiYosan
                Me.gokeiGenYosanZan += dGokeiYosanZan
            Next

        End If
        ' Output row at the current cnt and retsuCnt. Every caller sets retsuCnt to 10 first, so
        ' the grand total is always the last column.
        Dim addrow As CZaiProjectGenkaMeisaiData.C_ZaiProjectGenkaMeisaiRow
        addRow = meisaiData.C_ZaiProjectGenkaMeisai.NewC_ZaiProjectGenkaMeisaiRow
        addRow.Renban = cnt
        addrow.RetsuRenban = retsuCnt
        '部門コード
        addrow.BumonCode = row.ParentBumonCode
        '月数
        addrow.Tsukisu = row.Tsukisu
        'プロジェクトコード
        addrow.ProjectCode = pjSkCode
        ' Uncompleted blocks show only pjSkCode with a blank name. Completed blocks add pjSkKName.
        If row.KanseiKbn = 0 Then
            addrow.ProjectName = String.Empty
        Else
            addrow.ProjectName = pjSkKName
        End If

        ' 材料費当月
        addrow.Togetsu1 = gokeiZaiTogetsu
        ' 材料費累計
        addrow.Ruikei1 = gokeiZaiRuikei
        ' 材料費予算
        addrow.Yosan1 = gokeiZaiYosan
        ' 材料費予算残高
        addrow.Yosanzan1 = IIf(gokeiZaiYosan = 0, 0, gokeiZaiYosanZan)


        ' 労務費当月
        addrow.Togetsu2 = gokeiRouTogetsu
        ' 労務費累計
        addrow.Ruikei2 = gokeiRouRuikei
        ' 労務費予算
        addrow.Yosan2 = gokeiRouYosan
        ' 労務費予算残高
        addrow.Yosanzan2 = IIf(gokeiRouYosan = 0, 0, gokeiRouYosanZan)

        ' 外注費当月
        addrow.Togetsu3 = gokeiGaiTogetsu
        ' 外注費累計
        addrow.Ruikei3 = gokeiGaiRuikei
        ' 外注費予算
        addrow.Yosan3 = gokeiGaiYosan
        ' 外注費予算残高
        addrow.Yosanzan3 = IIf(gokeiGaiYosan = 0, 0, gokeiGaiYosanZan)

        ' 計一当月
        addrow.Togetsu4 = gokeiKei1Togetsu
        ' 計一累計
        addrow.Ruikei4 = gokeiKei1Ruikei
        ' 計一予算
        addrow.Yosan4 = gokeiKei1Yosan
        ' 計一予算残高
        addrow.Yosanzan4 = IIf(gokeiKei1Yosan = 0, 0, gokeiKei1YosanZan)

        ' 計二当月
        addrow.Togetsu5 = gokeiKei2Togetsu
        ' 計二累計
        addrow.Ruikei5 = gokeiKei2Ruikei
        ' 計二予算
        addrow.Yosan5 = gokeiKei2Yosan
        ' 計二予算残高
        addrow.Yosanzan5 = IIf(gokeiKei2Yosan = 0, 0, gokeiKei2YosanZan)

        ' 計三当月
        addrow.Togetsu6 = gokeiKei3Togetsu
        ' 計三累計
        addrow.Ruikei6 = gokeiKei3Ruikei
        ' 計三予算
        addrow.Yosan6 = gokeiKei3Yosan
        ' 計三予算残高
        addrow.Yosanzan6 = IIf(gokeiKei3Yosan = 0, 0, gokeiKei3YosanZan)

        ' 計四当月
        addrow.Togetsu7 = gokeiKei4Togetsu
        ' 計四累計
        addrow.Ruikei7 = gokeiKei4Ruikei
        ' 計四予算
        addrow.Yosan7 = gokeiKei4Yosan
        ' 計四予算残高
        addrow.Yosanzan7 = IIf(gokeiKei4Yosan = 0, 0, gokeiKei4YosanZan)

        ' 計五当月
        addrow.Togetsu8 = gokeiKei5Togetsu
        ' 計五累計
        addrow.Ruikei8 = gokeiKei5Ruikei
        ' 計五予算
        addrow.Yosan8 = gokeiKei5Yosan
        ' 計五予算残高
        addrow.Yosanzan8 = IIf(gokeiKei5Yosan = 0, 0, gokeiKei5YosanZan)

        ' 計六当月
        addrow.Togetsu9 = gokeiKei6Togetsu
        ' 計六累計
        addrow.Ruikei9 = gokeiKei6Ruikei
        ' 計六予算
        addrow.Yosan9 = gokeiKei6Yosan
        ' 計六予算残高
        addrow.Yosanzan9 = IIf(gokeiKei6Yosan = 0, 0, gokeiKei6YosanZan)

        ' 計七当月
        addrow.Togetsu10 = gokeiKei7Togetsu
        ' 計七累計
        addrow.Ruikei10 = gokeiKei7Ruikei
        ' 計七予算
        addrow.Yosan10 = gokeiKei7Yosan
        ' 計七予算残高
        addrow.Yosanzan10 = IIf(gokeiKei7Yosan = 0, 0, gokeiKei7YosanZan)

        ' 計八当月
        addrow.Togetsu11 = gokeiKei8Togetsu
        ' 計八累計
        addrow.Ruikei11 = gokeiKei8Ruikei
        ' 計八予算
        addrow.Yosan11 = gokeiKei8Yosan
        ' 計八予算残高
        addrow.Yosanzan11 = IIf(gokeiKei8Yosan = 0, 0, gokeiKei8YosanZan)

        ' 間接費計当月
        addrow.KansetsuTogetsu = gokeiKanTogetsu

        ' 間接費計累計
        addrow.KansetsuRuikei = gokeiKanRuikei

        ' 原価計当月
        addrow.GenkaTogetsu = gokeiGenTogetsu
        ' 原価計累計
        addrow.GenkaRuikei = gokeiGenRuikei
        ' 原価計予算
        addrow.GenkaYosan = gokeiGenYosan
        ' 原価予算残高
        addrow.GenkaYosanzan = IIf(gokeiGenYosan = 0, 0, gokeiGenYosanZan)

        '原価予算執行率
        If gokeiGenYosan = 0 Then
            ' Rate from the summed budget and remainder, 0 for a zero budget.
            gokeiGenRate = 0
        Else
            gokeiGenRate = Math.RoundDownAfterPoint((gokeiGenYosan - gokeiGenYosanZan) / gokeiGenYosan * 100, 2)
        End If
        addrow.GenkaRate = gokeiGenRate

        ' Cleared after writing so the next block's grand total starts from zero. SetBumonKei then
        ' builds it up again from that block's subtotals.
        Call GokeiClear()

        Return addRow
    End Function

    '===============================================================================
    '機能：合計変数クリア
    '備考：
    '　[引数]　なし
    '===============================================================================
    Private Sub GokeiClear()
        ' Zeroes every gokei field, rate included. It is called before the rebuild in
        ' SetTokiKansei and after each grand-total row.
        Me.gokeiZaiTogetsu = 0
        Me.gokeiZaiRuikei = 0
        Me.gokeiZaiYosan = 0
        Me.gokeiZaiYosanZan = 0
        Me.gokeiRouTogetsu = 0
        Me.gokeiRouRuikei = 0
        Me.gokeiRouYosan = 0
        Me.gokeiRouYosanZan = 0
        Me.gokeiGaiTogetsu = 0
        Me.gokeiGaiRuikei = 0
        Me.gokeiGaiYosan = 0
        Me.gokeiGaiYosanZan = 0
        Me.gokeiKei1Togetsu = 0
        Me.gokeiKei1Ruikei = 0
        Me.gokeiKei1Yosan = 0
        Me.gokeiKei1YosanZan = 0
        Me.gokeiKei2Togetsu = 0
        Me.gokeiKei2Ruikei = 0
        Me.gokeiKei2Yosan = 0
        Me.gokeiKei2YosanZan = 0
        Me.gokeiKei3Togetsu = 0
        Me.gokeiKei3Ruikei = 0
        Me.gokeiKei3Yosan = 0
        Me.gokeiKei3YosanZan = 0
        Me.gokeiKei4Togetsu = 0
        Me.gokeiKei4Ruikei = 0
        Me.gokeiKei4Yosan = 0
        Me.gokeiKei4YosanZan = 0
        Me.gokeiKei5Togetsu = 0
        Me.gokeiKei5Ruikei = 0
        Me.gokeiKei5Yosan = 0
        Me.gokeiKei5YosanZan = 0
        Me.gokeiKei6Togetsu = 0
        Me.gokeiKei6Ruikei = 0
        Me.gokeiKei6Yosan = 0
        Me.gokeiKei6YosanZan = 0
        Me.gokeiKei7Togetsu = 0
        Me.gokeiKei7Ruikei = 0
        Me.gokeiKei7Yosan = 0
        Me.gokeiKei7YosanZan = 0
        Me.gokeiKei8Togetsu = 0
        Me.gokeiKei8Ruikei = 0
        Me.gokeiKei8Yosan = 0
        Me.gokeiKei8YosanZan = 0
        Me.gokeiKanTogetsu = 0
        Me.gokeiKanRuikei = 0
        Me.gokeiGenTogetsu = 0
        Me.gokeiGenRuikei = 0
        Me.gokeiGenYosan = 0
        Me.gokeiGenYosanZan = 0
        Me.gokeiGenRate = 0
    End Sub

    '===============================================================================
    '機能：単票データ作成
    '備考：
    '　[引数]  row:残高データオーダー行
    '  [戻値] 
    '===============================================================================
    Private Sub SetHeaderData(ByVal row As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow, ByVal jigyoNendoInfoData As ZaiFw2OutputJigyoNendoInfoData)
        ' One header row per sheet. Renban = cnt links it to the meisai columns built until the
        ' next SetPage, and Tsukisu and KanseiKbn come from the row the sheet starts with.
        Dim addRow = headerData.C_ZaiProjectGenkaHeader.NewC_ZaiProjectGenkaHeaderRow

        addRow.Renban = cnt
        addRow.Tsukisu = row.Tsukisu
        addRow.KanseiKbn = row.KanseiKbn
        ' pageCnt counts sheets within a month/completion block and is reset between blocks.
        addRow.Page = pageCnt

        ' Looks up the fiscal month entry for this Tsukisu. Tsukisu(0) below throws if the month
        ' is missing from the output month table.
        Dim Tsukisu() As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow _
            = DirectCast(jigyoNendoInfoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select("Tsukisu = " & row.Tsukisu), _
                         CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())

        '提出年月
        addRow.TeishutsuEra = Tsukisu(0).KikanToEra
        ' The submission date on the header is the end (KikanTo) era, year and month of that
        ' fiscal month.
        addRow.TeishutsuYear = Tsukisu(0).KikanToYear
        addRow.TeishutsuMonth = Tsukisu(0).KikanToMonth
        ' Months below 13 print as the count followed by "ヶ", so 6 gives "6ヶ". Month 13 and above
        ' print "決算" (settlement).
        If Tsukisu(0).Tsukisu < 13 Then
            addRow.TeishutsuTsukiSu = row.Tsukisu & "ヶ"
        Else
            addRow.TeishutsuTsukiSu = "決算"
        End If

        ' The header is added at once, before any column of its sheet, so header rows stay in
        ' sheet order.
        headerData.C_ZaiProjectGenkaHeader.AddC_ZaiProjectGenkaHeaderRow(addRow)
    End Sub

    '===============================================================================
    '機能：ページめくり処理
    '備考：
    '　[引数]   getZandaka : 抽出残高データ
    '           jigyoNendoInfoData : 事業年度情報
    '           maxRowCnt : 最終行番号
    '           shoriKbn : True＝改ページ処理、False＝次行からの改ページ処理
    '===============================================================================
    Private Sub SetPage(ByVal getZandaka As CZaiProjectYosoZandakaData, ByVal jigyoNendoInfoData As ZaiFw2OutputJigyoNendoInfoData, ByVal maxRowCnt As Integer, ByVal shoriKbn As Boolean)

        ' 処理区分True（改ページ処理）
        If shoriKbn = True Then

            ' Turns the page now. The new sheet's header describes the current row, for when the
            ' current row or one of its totals still has to go on it. retsuCnt 0 lets the caller's
            ' next increment or assignment choose the column.
            pageCnt += 1
            retsuCnt = 0
            cnt = cnt + 1
            Call SetHeaderData(getZandaka.C_ZaiProjectYosoZandaka(rowcnt), jigyoNendoInfoData)

        Else
            '処理区分False（次行からの改ページ処理）
            If rowcnt <> maxRowCnt Then
                '最終行でなければ次行の単票を作成
                pageCnt += 1
                ' In this branch the page turns after the current row. A header is built for row
                ' rowcnt + 1 only when that row exists, so no sheet is opened after the last row.
                retsuCnt = 0
                cnt = cnt + 1
                Call SetHeaderData(getZandaka.C_ZaiProjectYosoZandaka(rowcnt + 1), jigyoNendoInfoData)
            End If

        End If

    End Sub

    '===============================================================================
    '機能：単位変換
    '備考：
    '　[引数]   addrow :単位変換行
    '===============================================================================
    Private Sub AddRowAndConvertTanni(ByVal addrow As CZaiProjectGenkaMeisaiData.C_ZaiProjectGenkaMeisaiRow)

        ' Unit "1" divides every amount column by 1000 and passes it to RoundDownAfterPoint with 0
        ' places, so 1,234,567 becomes 1,234.567 before that call. GenkaRate is a percentage and
        ' is left unchanged. Each row is converted once, just before it is added, so totals built
        ' from yen are never divided twice.
        If tanni = "1" Then
            ' 材料費当月
            addrow.Togetsu1 = Math.RoundDownAfterPoint(addrow.Togetsu1 / 1000, 0)
            ' 材料費累計
            addrow.Ruikei1 = Math.RoundDownAfterPoint(addrow.Ruikei1 / 1000, 0)
            ' 材料費予算
            addrow.Yosan1 = Math.RoundDownAfterPoint(addrow.Yosan1 / 1000, 0)
            ' 材料費予算残高
            addrow.Yosanzan1 = Math.RoundDownAfterPoint(addrow.Yosanzan1 / 1000, 0)


            ' 労務費当月
            addrow.Togetsu2 = Math.RoundDownAfterPoint(addrow.Togetsu2 / 1000, 0)
            ' 労務費累計
            addrow.Ruikei2 = Math.RoundDownAfterPoint(addrow.Ruikei2 / 1000, 0)
            ' 労務費予算
            addrow.Yosan2 = Math.RoundDownAfterPoint(addrow.Yosan2 / 1000, 0)
            ' 労務費予算残高
            addrow.Yosanzan2 = Math.RoundDownAfterPoint(addrow.Yosanzan2 / 1000, 0)

            ' 外注費当月
            addrow.Togetsu3 = Math.RoundDownAfterPoint(addrow.Togetsu3 / 1000, 0)
            ' 外注費累計
            addrow.Ruikei3 = Math.RoundDownAfterPoint(addrow.Ruikei3 / 1000, 0)
            ' 外注費予算
            addrow.Yosan3 = Math.RoundDownAfterPoint(addrow.Yosan3 / 1000, 0)
            ' 外注費予算残高
            addrow.Yosanzan3 = Math.RoundDownAfterPoint(addrow.Yosanzan3 / 1000, 0)

            ' 計一当月
            addrow.Togetsu4 = Math.RoundDownAfterPoint(addrow.Togetsu4 / 1000, 0)
            ' 計一累計
            addrow.Ruikei4 = Math.RoundDownAfterPoint(addrow.Ruikei4 / 1000, 0)
            ' 計一予算
            addrow.Yosan4 = Math.RoundDownAfterPoint(addrow.Yosan4 / 1000, 0)
            ' 計一予算残高
            addrow.Yosanzan4 = Math.RoundDownAfterPoint(addrow.Yosanzan4 / 1000, 0)

            ' 計二当月
            addrow.Togetsu5 = Math.RoundDownAfterPoint(addrow.Togetsu5 / 1000, 0)
            ' 計二累計
            addrow.Ruikei5 = Math.RoundDownAfterPoint(addrow.Ruikei5 / 1000, 0)
            ' 計二予算
            addrow.Yosan5 = Math.RoundDownAfterPoint(addrow.Yosan5 / 1000, 0)
            ' 計二予算残高
            addrow.Yosanzan5 = Math.RoundDownAfterPoint(addrow.Yosanzan5 / 1000, 0)

            ' 計三当月
            addrow.Togetsu6 = Math.RoundDownAfterPoint(addrow.Togetsu6 / 1000, 0)
            ' 計三累計
            addrow.Ruikei6 = Math.RoundDownAfterPoint(addrow.Ruikei6 / 1000, 0)
            ' 計三予算
            addrow.Yosan6 = Math.RoundDownAfterPoint(addrow.Yosan6 / 1000, 0)
            ' 計三予算残高
            addrow.Yosanzan6 = Math.RoundDownAfterPoint(addrow.Yosanzan6 / 1000, 0)

            ' 計四当月
            addrow.Togetsu7 = Math.RoundDownAfterPoint(addrow.Togetsu7 / 1000, 0)
            ' 計四累計
            addrow.Ruikei7 = Math.RoundDownAfterPoint(addrow.Ruikei7 / 1000, 0)
            ' 計四予算
            addrow.Yosan7 = Math.RoundDownAfterPoint(addrow.Yosan7 / 1000, 0)
            ' 計四予算残高
            addrow.Yosanzan7 = Math.RoundDownAfterPoint(addrow.Yosanzan7 / 1000, 0)

            ' 計五当月
            addrow.Togetsu8 = Math.RoundDownAfterPoint(addrow.Togetsu8 / 1000, 0)
            ' 計五累計
            addrow.Ruikei8 = Math.RoundDownAfterPoint(addrow.Ruikei8 / 1000, 0)
            ' 計五予算
            addrow.Yosan8 = Math.RoundDownAfterPoint(addrow.Yosan8 / 1000, 0)
            ' 計五予算残高
            addrow.Yosanzan8 = Math.RoundDownAfterPoint(addrow.Yosanzan8 / 1000, 0)


            ' 計六当月
            addrow.Togetsu9 = Math.RoundDownAfterPoint(addrow.Togetsu9 / 1000, 0)
            ' 計六累計
            addrow.Ruikei9 = Math.RoundDownAfterPoint(addrow.Ruikei9 / 1000, 0)
            ' 計六予算
            addrow.Yosan9 = Math.RoundDownAfterPoint(addrow.Yosan9 / 1000, 0)
            ' 計六予算残高
            addrow.Yosanzan9 = Math.RoundDownAfterPoint(addrow.Yosanzan9 / 1000, 0)

            ' 計七当月
            addrow.Togetsu10 = Math.RoundDownAfterPoint(addrow.Togetsu10 / 1000, 0)
            ' 計七累計
            addrow.Ruikei10 = Math.RoundDownAfterPoint(addrow.Ruikei10 / 1000, 0)
            ' 計七予算
            addrow.Yosan10 = Math.RoundDownAfterPoint(addrow.Yosan10 / 1000, 0)
            ' 計七予算残高
            addrow.Yosanzan10 = Math.RoundDownAfterPoint(addrow.Yosanzan10 / 1000, 0)

            ' 計八当月
            addrow.Togetsu11 = Math.RoundDownAfterPoint(addrow.Togetsu11 / 1000, 0)
            ' 計八累計
            addrow.Ruikei11 = Math.RoundDownAfterPoint(addrow.Ruikei11 / 1000, 0)
            ' 計八予算
            addrow.Yosan11 = Math.RoundDownAfterPoint(addrow.Yosan11 / 1000, 0)
            ' 計八予算残高
            addrow.Yosanzan11 = Math.RoundDownAfterPoint(addrow.Yosanzan11 / 1000, 0)

            ' 間接費計当月
            addrow.KansetsuTogetsu = Math.RoundDownAfterPoint(addrow.KansetsuTogetsu / 1000, 0)

            ' 間接費計累計
            addrow.KansetsuRuikei = Math.RoundDownAfterPoint(addrow.KansetsuRuikei / 1000, 0)

            ' 原価計当月
            addrow.GenkaTogetsu = Math.RoundDownAfterPoint(addrow.GenkaTogetsu / 1000, 0)
            ' 原価計累計
            addrow.GenkaRuikei = Math.RoundDownAfterPoint(addrow.GenkaRuikei / 1000, 0)
            ' 原価計予算
            addrow.GenkaYosan = Math.RoundDownAfterPoint(addrow.GenkaYosan / 1000, 0)
            ' 原価予算残高
            addrow.GenkaYosanzan = Math.RoundDownAfterPoint(addrow.GenkaYosanzan / 1000, 0)
        End If

        ' Every meisai row reaches the output table through this call. A row that is built but not
        ' passed here never appears, as with the SetBumonKei result in the branches without
        ' department management.
        meisaiData.C_ZaiProjectGenkaMeisai.AddC_ZaiProjectGenkaMeisaiRow(addrow)

    End Sub


#End Region

End Class
