' Builds the header data for the departmental budget management form (部門別予算管理表) and provides the
' lookups that feed it. MakeErrorResultData fills a result with one header data set and one empty
' detail data set per month, or per month and department, and marks the result as having no
' output. MakeBumonYosanKanriFormOutputHeader builds one department header for one month, and it
' sums the Eigyo headcount differently from the loop version. Both read the submission period from
' month rows, label the month against ChohyoNumber, and take the office name from the first office
' info row. The other functions each create a data access or logic object and return its query
' result unchanged.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits BusinessLogicBase

    '著票情報用Data取得
    '帳票番号(予算管理表＝１３）

    ''' <summary>
    ''' エラー終了時のDataSet生成処理
    ''' </summary>
    ''' <param name="resultDS">出力データセット</param>
    ''' <param name="jigyoDataEraFrom">事業年度(自)和暦</param>
    ''' <param name="jigyoDataEraTo">事業年度(至)和暦</param>
    ''' <param name="bumonNaibuID">部門(内部ID)</param>
    ''' <param name="komonsakiBumonInfoData">交付先部門情報</param>
    ''' <param name="tsukisuOutputData">対象会計期間月数情報(終了)</param>
    ''' <param name="bumonNinzuMensekiData">部門職員数・面積情報</param>
    ''' <param name="shijiData">部門別予算管理表作成条件指示データ</param>
    ''' <param name="jimushoInfoData">事務所情報</param>
    ''' <returns>終了時のDataSet</returns>
    ''' <remarks>エラー終了時のDataSetを設定し、返却する</remarks>
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmYosanKanriFormOutputResultData _
                                            , ByVal jigyoDataEraFrom As JapaneseEra _
                                            , ByVal jigyoDataEraTo As JapaneseEra _
                                            , Optional ByVal bumonNaibuID() As Integer = Nothing _
                                            , Optional ByVal komonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData = Nothing _
                                            , Optional ByVal tsukisuOutputData As CZaiTsukisuData = Nothing _
                                            , Optional ByVal bumonNinzuMensekiData As ZaiBumonNinzuMensekiData = Nothing _
                                            , Optional ByVal shijiData As ZaiBmYosanKanriShijiData = Nothing _
                                            , Optional ByVal jimushoInfoData As CmmJimushoInfoData = Nothing) As ZaiBmYosanKanriFormOutputResultData

        'エラーフラグON
        resultDS.OutputDataFlg = False

        ' headerIndex is the next free slot in both arrays; it starts at 0 by default and advances
        ' once per header built, which keeps the header and detail arrays index-aligned.
        Dim headerIndex As Integer
        ' i first holds the upper bound for ReDim and is later reused as the month counter in the
        ' cumulative headcount loops, which leaves the arrays alone because they are already sized
        ' by then.
        Dim i As Integer

        'ヘッダループ数計算
        If komonsakiBumonInfoData Is Nothing OrElse
            komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            'ヘッダー分ループ
            i = shijiData.TsukisuTo - shijiData.TsukisuFrom

        Else
            'ヘッダー分ループ
            i = (bumonNaibuID.Length * (shijiData.TsukisuTo - shijiData.TsukisuFrom + 1)) - 1
        End If

        ' Rows of bumonNinzuMensekiData for the current department: Row1 holds the SetteiKbn 1 row
        ' (Eigyo figures) and Row2 the SetteiKbn 2 row (Seizo figures); only the first row of each
        ' is read.
        Dim bumonNinzuMensekiRow1() As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow
        Dim bumonNinzuMensekiRow2() As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow


        ' Running totals of Tsuki1 through the current month, used for the averages; they are
        ' shared by all iterations and reset before each department's sums.
        Dim tojitsuEigyoNinzu As Decimal
        Dim tojitsuSeizoNinzu As Decimal
        'Header部Data
        Dim bmYosanKanriOutputHeaderData As CZaiBumonYosanKanriFormOutputHeaderData
        ' One header data set per slot, each holding exactly one header row.
        Dim headerbmYosanKanriOutputHeaderData As CZaiBumonYosanKanriFormOutputHeaderData()
        Dim bmYosanKanriOutputHeaderRow As CZaiBumonYosanKanriFormOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeaderRow

        '明細Data
        Dim headerbmYosanKanriOutputMeisaiData As CZaiBumonYosanKanriFormOutputMeisaiData()
        ' ReDim takes an upper bound, so there are i + 1 slots: with TsukisuFrom 4 and TsukisuTo 6
        ' and no departments, i = 2 gives three slots; with two departments, i = 2 * 3 - 1 = 5
        ' gives six, one per month and department pair. shijiData is read without a check, so it
        ' must be supplied despite being Optional.
        ReDim headerbmYosanKanriOutputHeaderData(i)
        ' The detail array is sized the same so every header slot has an empty detail data set at
        ' the same index.
        ReDim headerbmYosanKanriOutputMeisaiData(i)


        ' Japanese-era form of the submission period end date; it is reused across iterations and
        ' only meaningful right after being set from a month row.
        Dim teishutsuWareki As JapaneseEra

        'DateUtil生成
        Dim dateUtility As New DateUtil

        ' Months form the outer loop and departments the inner, so slot = (tsukisu - TsukisuFrom)
        ' * department count + bumonIndex; with TsukisuFrom 4 and two departments, month 5
        ' department index 1 lands in slot 3.
        For tsukisu As Integer = shijiData.TsukisuFrom To shijiData.TsukisuTo

            ' This test matches the one used for sizing, so the number of headers built equals the
            ' number of slots reserved.
            If komonsakiBumonInfoData Is Nothing OrElse
                komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then

                'ヘッダー部生成
                bmYosanKanriOutputHeaderData = New CZaiBumonYosanKanriFormOutputHeaderData
                ' Without department info, one header per month is built with no department code,
                ' name or headcount columns set.
                bmYosanKanriOutputHeaderRow = bmYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeader.NewC_ZaiBumonYosanKanriFormOutputHeaderRow

                bmYosanKanriOutputHeaderRow.Tsukisu = tsukisu
                ' -1 marks a header that belongs to no department.
                bmYosanKanriOutputHeaderRow.BumonNaibuID = -1

                ' The fiscal year start and end are copied field by field from the JapaneseEra
                ' values into era, year, month and day columns, the same for every header.
                bmYosanKanriOutputHeaderRow.FromJigyoNendoEra = jigyoDataEraFrom.Era
                bmYosanKanriOutputHeaderRow.FromJigyoNendoYY = jigyoDataEraFrom.Year
                bmYosanKanriOutputHeaderRow.FromJigyoNendoMM = jigyoDataEraFrom.Month
                bmYosanKanriOutputHeaderRow.FromJigyoNendoDD = jigyoDataEraFrom.Day

                bmYosanKanriOutputHeaderRow.ToJigyoNendoEra = jigyoDataEraTo.Era
                bmYosanKanriOutputHeaderRow.ToJigyoNendoYY = jigyoDataEraTo.Year
                bmYosanKanriOutputHeaderRow.ToJigyoNendoMM = jigyoDataEraTo.Month
                bmYosanKanriOutputHeaderRow.ToJigyoNendoDD = jigyoDataEraTo.Day


                '提出対象年月(至)
                Dim tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow

                '検索実行
                tsukisuDataRow = CType(tsukisuOutputData.C_ZaiTsukisu.Select( _
                                                              String.Format("Tsukisu = {0} AND YukoKbn = 1", tsukisu)), _
                                                              CZaiTsukisuData.C_ZaiTsukisuRow())
                ' The filter keeps this month's rows with YukoKbn = 1; when none match, the
                ' Teishutsu columns stay unset and tsukisuOutputData must still be supplied for
                ' the Select to run.
                If tsukisuDataRow.Length <> 0 Then
                    '和暦を設定する
                    teishutsuWareki = dateUtility.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
                    ' Only the first matching row's KikanTo is used, converted by DateUtil to era,
                    ' year and month.
                    bmYosanKanriOutputHeaderRow.TeishutsuEra = teishutsuWareki.Era
                    bmYosanKanriOutputHeaderRow.TeishutsuYear = teishutsuWareki.Year
                    bmYosanKanriOutputHeaderRow.TeishutsuMonth = teishutsuWareki.Month
                    ' Months below ChohyoNumber get a count label padded to width two, so 3
                    ' becomes " 3ヶ" and 12 becomes "12ヶ"; a month at or above it is labelled 決算.
                    If tsukisu < ChohyoNumber Then
                        bmYosanKanriOutputHeaderRow.TeishutsuTsukiSu = String.Format("{0,2}ヶ", tsukisu)
                    Else
                        bmYosanKanriOutputHeaderRow.TeishutsuTsukiSu = "決算"
                    End If

                End If
                ' jimushoInfoData must hold at least one row; the first row's JimushoName is put
                ' on every header.
                bmYosanKanriOutputHeaderRow.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

                'ヘッダー名設定
                bmYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeader.AddC_ZaiBumonYosanKanriFormOutputHeaderRow(bmYosanKanriOutputHeaderRow)

                ' The header data set and a fresh empty detail data set are stored at the same
                ' index before the index advances.
                headerbmYosanKanriOutputHeaderData(headerIndex) = bmYosanKanriOutputHeaderData
                headerbmYosanKanriOutputMeisaiData(headerIndex) = New CZaiBumonYosanKanriFormOutputMeisaiData
                headerIndex = headerIndex + 1

            Else
                ' bumonNaibuID and the M_CmmZaiKomonsakiBumonInfo rows share bumonIndex, so they
                ' must be in the same order and the row table needs at least as many rows as the
                ' ID array.
                For bumonIndex As Integer = 0 To bumonNaibuID.Length - 1

                    'ヘッダー部生成
                    bmYosanKanriOutputHeaderData = New CZaiBumonYosanKanriFormOutputHeaderData
                    bmYosanKanriOutputHeaderRow = bmYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeader.NewC_ZaiBumonYosanKanriFormOutputHeaderRow

                    bmYosanKanriOutputHeaderRow.Tsukisu = tsukisu
                    ' The internal ID comes from the array while code and name come from the info
                    ' row at the same position.
                    bmYosanKanriOutputHeaderRow.BumonNaibuID = bumonNaibuID(bumonIndex)
                    bmYosanKanriOutputHeaderRow.BumonCode = komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonIndex).BumonCode
                    bmYosanKanriOutputHeaderRow.BumonName = komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonIndex).BumonName

                    bmYosanKanriOutputHeaderRow.FromJigyoNendoEra = jigyoDataEraFrom.Era
                    bmYosanKanriOutputHeaderRow.FromJigyoNendoYY = jigyoDataEraFrom.Year
                    bmYosanKanriOutputHeaderRow.FromJigyoNendoMM = jigyoDataEraFrom.Month
                    bmYosanKanriOutputHeaderRow.FromJigyoNendoDD = jigyoDataEraFrom.Day

                    bmYosanKanriOutputHeaderRow.ToJigyoNendoEra = jigyoDataEraTo.Era
                    bmYosanKanriOutputHeaderRow.ToJigyoNendoYY = jigyoDataEraTo.Year
                    bmYosanKanriOutputHeaderRow.ToJigyoNendoMM = jigyoDataEraTo.Month
                    bmYosanKanriOutputHeaderRow.ToJigyoNendoDD = jigyoDataEraTo.Day

                    '提出対象年月(至)
                    Dim tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow

                    '検索実行
                    tsukisuDataRow = CType(tsukisuOutputData.C_ZaiTsukisu.Select( _
                                                                  String.Format("Tsukisu = {0} AND YukoKbn = 1", tsukisu)), _
                                                                  CZaiTsukisuData.C_ZaiTsukisuRow())

                    ' Same period lookup as the no-department branch, repeated for each department
                    ' although its result depends only on the month.
                    If tsukisuDataRow.Length <> 0 Then
                        '和暦を設定する
                        teishutsuWareki = dateUtility.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
                        bmYosanKanriOutputHeaderRow.TeishutsuEra = teishutsuWareki.Era
                        bmYosanKanriOutputHeaderRow.TeishutsuYear = teishutsuWareki.Year
                        bmYosanKanriOutputHeaderRow.TeishutsuMonth = teishutsuWareki.Month
                        If tsukisu < ChohyoNumber Then
                            bmYosanKanriOutputHeaderRow.TeishutsuTsukiSu = String.Format("{0,2}ヶ", tsukisu)
                        Else
                            bmYosanKanriOutputHeaderRow.TeishutsuTsukiSu = "決算"
                        End If

                    End If


                    ' Headcount columns are set only when headcount data exists and has rows;
                    ' otherwise they are left unset rather than 0.
                    If Not (bumonNinzuMensekiData Is Nothing) AndAlso
                        bumonNinzuMensekiData.M_ZaiBumonNinzuMenseki.Count <> 0 Then

                        '今月迄
                        tojitsuEigyoNinzu = 0
                        ' Both totals must be reset here because the variables live outside the
                        ' loops; without it, sums from earlier departments or months would carry
                        ' into this average.
                        tojitsuSeizoNinzu = 0

                        ' Select filters on this department's internal ID and SetteiKbn 1; the ID
                        ' is an Integer, so the filter string needs no quoting.
                        bumonNinzuMensekiRow1 = DirectCast(bumonNinzuMensekiData.M_ZaiBumonNinzuMenseki.Select( _
                                                       String.Format("BumonNaibuID = {0} AND SetteiKbn = 1", bumonNaibuID(bumonIndex))), _
                                               ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow())

                        ' Same lookup for SetteiKbn 2, which feeds the Seizo columns.
                        bumonNinzuMensekiRow2 = DirectCast(bumonNinzuMensekiData.M_ZaiBumonNinzuMenseki.Select( _
                                                        String.Format("BumonNaibuID = {0} AND SetteiKbn = 2", bumonNaibuID(bumonIndex))), _
                                                ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow())

                        ' Zero defaults keep the Eigyo columns filled when this department has no
                        ' SetteiKbn 1 row.
                        bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = 0
                        bmYosanKanriOutputHeaderRow.HeikinEigyoNinzu = 0

                        ' With KiKbn 1 the month value is read from the column named after the
                        ' current month (Tsuki5 for month 5); any other KiKbn uses Tsuki13 for
                        ' both the month and the average columns.
                        If bumonNinzuMensekiRow1.Length <> 0 Then
                            If shijiData.KiKbn = 1 Then
                                '数値変換
                                bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = NullReplace.NDec(bumonNinzuMensekiRow1(0)(String.Format("Tsuki{0}", tsukisu)))

                                ' Sums Tsuki1 up to the current month: Tsuki1 = 3, Tsuki2 = 4,
                                ' Tsuki3 = 4 at month 3 gives 11, and 11 / 3 = 3.666… goes to
                                ' Math.RoundDown with 2 digits for the average.
                                For i = 1 To tsukisu

                                    tojitsuEigyoNinzu += NullReplace.NDec(bumonNinzuMensekiRow1(0)(String.Format("Tsuki{0}", i)))
                                Next

                                '当月の平均
                                bmYosanKanriOutputHeaderRow.HeikinEigyoNinzu = Math.RoundDown(tojitsuEigyoNinzu / tsukisu, 2)
                            Else
                                '年度なら13月丸々でる
                                bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = bumonNinzuMensekiRow1(0).Tsuki13
                                bmYosanKanriOutputHeaderRow.HeikinEigyoNinzu = bumonNinzuMensekiRow1(0).Tsuki13
                            End If

                        End If

                        ' Seizo columns follow the same rules as the Eigyo ones, using the
                        ' SetteiKbn 2 row and their own running total.
                        bmYosanKanriOutputHeaderRow.TogetsuSeizoNinzu = 0
                        bmYosanKanriOutputHeaderRow.HeikinSeizoNinzu = 0

                        If bumonNinzuMensekiRow2.Length <> 0 Then
                            If shijiData.KiKbn = 1 Then
                                bmYosanKanriOutputHeaderRow.TogetsuSeizoNinzu = NullReplace.NDec(bumonNinzuMensekiRow2(0)(String.Format("Tsuki{0}", tsukisu)))

                                ' Like the Eigyo loop, this reuses i after the arrays are sized.
                                For i = 1 To tsukisu
                                    tojitsuSeizoNinzu += NullReplace.NDec(bumonNinzuMensekiRow2(0)(String.Format("Tsuki{0}", i)))
                                Next

                                '当月の平均
                                bmYosanKanriOutputHeaderRow.HeikinSeizoNinzu = Math.RoundDown(tojitsuSeizoNinzu / tsukisu, 2)
                            Else
                                '年度なら13月丸々でる
                                bmYosanKanriOutputHeaderRow.TogetsuSeizoNinzu = bumonNinzuMensekiRow2(0).Tsuki13
                                bmYosanKanriOutputHeaderRow.HeikinSeizoNinzu = bumonNinzuMensekiRow2(0).Tsuki13
                            End If

                        End If

                    End If

                    ' As in the no-department branch, the first office row names every header.
                    bmYosanKanriOutputHeaderRow.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

                    'ヘッダー名設定
                    bmYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeader.AddC_ZaiBumonYosanKanriFormOutputHeaderRow(bmYosanKanriOutputHeaderRow)

                    ' Storing before advancing keeps header and detail at the same index;
                    ' advancing first would leave slot 0 empty and run past the last slot.
                    headerbmYosanKanriOutputHeaderData(headerIndex) = bmYosanKanriOutputHeaderData
                    headerbmYosanKanriOutputMeisaiData(headerIndex) = New CZaiBumonYosanKanriFormOutputMeisaiData
                    headerIndex = headerIndex + 1 'ここはループの一番下で行う
                Next
            End If
        Next


        'DSデータ更新
        resultDS.YosanKanriHeaderDs = headerbmYosanKanriOutputHeaderData
        ' The resultDS passed in is filled and returned as the same instance, with OutputDataFlg
        ' already set to False at the top.
        resultDS.YosanKanriMeisaiDs = headerbmYosanKanriOutputMeisaiData

        Return resultDS

    End Function
    ''' <summary>
    ''' 交付先部門情報取得Sel処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shijiData">部門別予算管理表作成条件指示データ</param>
    ''' <returns>交付先部門情報取得結果</returns>
    ''' <remarks>交付先部門情報を取得する</remarks>
    Private Function GetBumonData(ByVal userContext As UserContextData _
                                  , ByVal shijiData As ZaiBmYosanKanriShijiData) As CmmZaiKomonsakiBumonInfoData

        ' Department info is read through this data access class for the office ID and
        ' userContext.Komonsaki.NaibuID, narrowed by BumonHanniKbn and the code range in
        ' shijiData; the fixed arguments "1", "2", Nothing, Nothing and 0 are passed as they
        ' stand.
        Dim cmmZaiKomonsaki As New CmmFw2ZaiKomonsakiBumonInfoDac

        Dim bumonData As CmmZaiKomonsakiBumonInfoData

        '交付先部門情報取得
        bumonData = CType(cmmZaiKomonsaki.SelectInfoFw2YosanKanriFormOutput( _
                    userContext.JimushoID, userContext.Komonsaki.NaibuID, shijiData.BumonHanniKbn, "1", "2", _
                                                            shijiData.BumonCodeFrom, shijiData.BumonCodeTo, Nothing, Nothing, 0), CmmZaiKomonsakiBumonInfoData)
        ' The header builders index these rows by bumonIndex, so their order is what those
        ' builders rely on.
        Return bumonData

    End Function

    ''' <summary>
    ''' 帳票著票情報取得Sel処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="shijiData">部門別予算管理表作成条件指示データ</param>
    ''' <returns>帳票著票情報取得結果</returns>
    ''' <remarks>帳票著票情報を取得する</remarks>
    Private Function GetChohyoOrderExData(ByVal userContext As UserContextData _
                                       , ByVal shijiData As ZaiBmYosanKanriShijiData) As VZaiChohyoOrderExData

        ' Looks up the form output order for ChohyoNumber, narrowed by SonnekiOutputKbn and
        ' SeizoOutputKbn from shijiData, and casts the result to VZaiChohyoOrderExData.
        Dim vZaiChohyoOrderExDac As New ZaiFw2VChohyoOrderExDac

        Dim vZaiChohyoOrderEx As VZaiChohyoOrderExData

        '帳票優先出力取得
        vZaiChohyoOrderEx = CType(vZaiChohyoOrderExDac.SelectInfoFw2VChohyoOrderExYosanKanriForm( _
                                                                userContext.JimushoID, _
                                                                userContext.Komonsaki.NaibuID, _
                                                                ChohyoNumber, _
                                                                shijiData.SonnekiOutputKbn, _
                                                                shijiData.SeizoOutputKbn, _
                                                                Nothing, _
                                                                Nothing, _
                                                                0), VZaiChohyoOrderExData)

        Return vZaiChohyoOrderEx

    End Function


    ''' <summary>
    ''' 勘定科目情報取得Sel処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="yosoID">要素ID</param>
    ''' <returns>勘定科目情報取得結果</returns>
    ''' <remarks>勘定科目情報を取得する</remarks>
    Private Function GetKamokuDataByYosoShikibetsuID( _
                                            ByVal userContext As UserContextData, _
                                            ByVal yosoID As String) _
            As ZaiKanjoKamokuData

        ' A new ZaiFwKanjoKamokuLogic per call does the whole lookup; this function only delegates
        ' and returns its result.
        Dim zaiFwKamokuLogic As New ZaiFwKanjoKamokuLogic

        '勘定科目情報を取得する
        Dim kamokuData As ZaiKanjoKamokuData = _
        zaiFwKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, yosoID)

        Return kamokuData

    End Function

    ''' <summary>
    ''' 合計科目情報取得Sel処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="yosoID">要素ID</param>
    ''' <returns>合計科目情報取得結果</returns>
    ''' <remarks>合計科目情報を取得する</remarks>
    Private Function GetGokeiKamokuDataByYosoShikibetsuID( _
                                            ByVal userContext As UserContextData, _
                                            ByVal yosoID As String) _
            As ZaiGokeiKamokuData

        ' Same delegation for total accounts through ZaiFwGokeiKamokuLogic; the local name matches
        ' the account version but its type differs.
        Dim zaiFwKamokuLogic As New ZaiFwGokeiKamokuLogic

        '合計科目情報を取得する
        Dim gokeiKamokuData As ZaiGokeiKamokuData = _
        zaiFwKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, yosoID)

        Return gokeiKamokuData

    End Function


    ''' <summary>
    ''' 部門ヘッダー情報生成処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="bumonNaibuID">内部ID</param>
    ''' <param name="bumonIndex">ループ回数</param>
    ''' <param name="komonsakiBumonInfoData">交付先部門情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="jigyoDataEraFrom">事業年度(自)和暦</param>
    ''' <param name="jigyoDataEraTo">事業年度(至)和暦</param>
    ''' <param name="tsukisuDataRow">月数データ行</param>
    ''' <param name="bumonNinzuMensekiData">部門職員数・面積情報</param>
    ''' <param name="shijiData">部門別予算管理表作成条件指示データ</param>
    ''' <param name="jimushoInfoData">事務所情報</param>
    ''' <returns>生成結果</returns>
    ''' <remarks>部門ヘッダー情報を生成する</remarks>
    Private Function MakeBumonYosanKanriFormOutputHeader( _
                                                         ByVal userContext As UserContextData, _
                                                         ByVal bumonNaibuID() As Integer, _
                                                         ByVal bumonIndex As Integer, _
                                                         ByVal komonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData, _
                                                         ByVal tsukisu As Integer, _
                                                         ByVal jigyoDataEraFrom As JapaneseEra, _
                                                         ByVal jigyoDataEraTo As JapaneseEra, _
                                                         ByVal tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow, _
                                                         ByVal bumonNinzuMensekiData As ZaiBumonNinzuMensekiData, _
                                                         ByVal shijiData As ZaiBmYosanKanriShijiData, _
                                                         ByVal jimushoInfoData As CmmJimushoInfoData) As CZaiBumonYosanKanriFormOutputHeaderData


        ' Unlike MakeErrorResultData, bumonNinzuMensekiData is used here without a Nothing or
        ' empty test, so a table must be passed; an empty one simply yields no matching rows.
        Dim bumonNinzuMensekiRow1() As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow
        Dim bumonNinzuMensekiRow2() As ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow

        ' SetteiKbn 1 rows feed the Eigyo columns; SetteiKbn 2 rows feed the Seizo columns and, in
        ' this function, are also added into the Eigyo columns.
        bumonNinzuMensekiRow1 = CType(bumonNinzuMensekiData.M_ZaiBumonNinzuMenseki.Select( _
                                   String.Format("BumonNaibuID = {0} AND SetteiKbn = 1", bumonNaibuID(bumonIndex))), _
                          ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow())

        bumonNinzuMensekiRow2 = CType(bumonNinzuMensekiData.M_ZaiBumonNinzuMenseki.Select( _
                                String.Format("BumonNaibuID = {0} AND SetteiKbn = 2", bumonNaibuID(bumonIndex))), _
                       ZaiBumonNinzuMensekiData.M_ZaiBumonNinzuMensekiRow())

        ' These locals start at 0 on every call, so no reset is needed as in the loop version.
        Dim tojitsuEigyoNinzu As Decimal
        Dim tojitsuSeizoNinzu As Decimal

        ' Each call returns a new data set with a single header row; the caller decides where to
        ' store it.
        Dim bmYosanKanriOutputHeaderData As New CZaiBumonYosanKanriFormOutputHeaderData
        Dim bmYosanKanriOutputHeaderRow As CZaiBumonYosanKanriFormOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeaderRow

        bmYosanKanriOutputHeaderRow = bmYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeader.NewC_ZaiBumonYosanKanriFormOutputHeaderRow

        bmYosanKanriOutputHeaderRow.Tsukisu = tsukisu
        ' bumonIndex must be valid for both bumonNaibuID and the department info rows, which are
        ' read at the same position.
        bmYosanKanriOutputHeaderRow.BumonNaibuID = bumonNaibuID(bumonIndex)
        bmYosanKanriOutputHeaderRow.BumonCode = komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonIndex).BumonCode
        bmYosanKanriOutputHeaderRow.BumonName = komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo(bumonIndex).BumonName

        ' Fiscal year columns are copied from the era values the same way as in
        ' MakeErrorResultData.
        bmYosanKanriOutputHeaderRow.FromJigyoNendoEra = jigyoDataEraFrom.Era
        bmYosanKanriOutputHeaderRow.FromJigyoNendoYY = jigyoDataEraFrom.Year
        bmYosanKanriOutputHeaderRow.FromJigyoNendoMM = jigyoDataEraFrom.Month
        bmYosanKanriOutputHeaderRow.FromJigyoNendoDD = jigyoDataEraFrom.Day

        bmYosanKanriOutputHeaderRow.ToJigyoNendoEra = jigyoDataEraTo.Era
        bmYosanKanriOutputHeaderRow.ToJigyoNendoYY = jigyoDataEraTo.Year
        bmYosanKanriOutputHeaderRow.ToJigyoNendoMM = jigyoDataEraTo.Month
        bmYosanKanriOutputHeaderRow.ToJigyoNendoDD = jigyoDataEraTo.Day


        ' The caller passes month rows already filtered; the array must not be Nothing, and an
        ' empty one leaves the Teishutsu columns unset.
        If tsukisuDataRow.Length <> 0 Then
            '和暦を設定する
            Dim teishutsuWareki As JapaneseEra
            Dim dateUtility As New DateUtil
            ' A DateUtil is created only when a month row exists, and the first row's KikanTo
            ' supplies era, year and month.
            teishutsuWareki = dateUtility.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
            bmYosanKanriOutputHeaderRow.TeishutsuEra = teishutsuWareki.Era
            bmYosanKanriOutputHeaderRow.TeishutsuYear = teishutsuWareki.Year
            bmYosanKanriOutputHeaderRow.TeishutsuMonth = teishutsuWareki.Month
            ' Same label rule: below ChohyoNumber a width-two count such as " 3ヶ", otherwise 決算.
            If tsukisu < ChohyoNumber Then
                bmYosanKanriOutputHeaderRow.TeishutsuTsukiSu = String.Format("{0,2}ヶ", tsukisu)
            Else
                bmYosanKanriOutputHeaderRow.TeishutsuTsukiSu = "決算"
            End If
        End If

        ' Zero defaults keep the columns filled; Eigyo values are computed only when a SetteiKbn 1
        ' row exists, even if a SetteiKbn 2 row does.
        bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = 0
        bmYosanKanriOutputHeaderRow.HeikinEigyoNinzu = 0

        If bumonNinzuMensekiRow1.Length <> 0 Then
            If shijiData.KiKbn = 1 Then
                ' When a SetteiKbn 2 row exists its month value is added to the SetteiKbn 1 value:
                ' Tsuki2 of 5 and 3 at month 2 gives TogetsuEigyoNinzu 8.
                If bumonNinzuMensekiRow2.Length > 0 Then
                    '今月迄は計算値の加算
                    bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = NullReplace.NDec(bumonNinzuMensekiRow1(0)(String.Format("Tsuki{0}", tsukisu))) + _
                                                                     NullReplace.NDec(bumonNinzuMensekiRow2(0)(String.Format("Tsuki{0}", tsukisu)))
                Else
                    '今月迄は計算値の加算
                    bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = NullReplace.NDec(bumonNinzuMensekiRow1(0)(String.Format("Tsuki{0}", tsukisu)))
                End If

                ' The running total adds both rows month by month when the second exists: values 5
                ' and 3 in both Tsuki1 and Tsuki2 at month 2 total 16, and 16 / 2 = 8 is the
                ' average.
                For i As Integer = 1 To tsukisu
                    If bumonNinzuMensekiRow2.Length > 0 Then
                        '今月迄は計算値の加算
                        tojitsuEigyoNinzu += NullReplace.NDec(bumonNinzuMensekiRow1(0)(String.Format("Tsuki{0}", i))) + _
                                             NullReplace.NDec(bumonNinzuMensekiRow2(0)(String.Format("Tsuki{0}", i)))
                    Else
                        '今月迄は計算値の加算
                        tojitsuEigyoNinzu += NullReplace.NDec(bumonNinzuMensekiRow1(0)(String.Format("Tsuki{0}", i)))
                    End If
                Next
                '当月の平均
                bmYosanKanriOutputHeaderRow.HeikinEigyoNinzu = Math.RoundDown(tojitsuEigyoNinzu / tsukisu, 2)
            Else
                ' For any KiKbn other than 1, Tsuki13 fills both Eigyo columns, again adding the
                ' SetteiKbn 2 row when present, with no division.
                If bumonNinzuMensekiRow2.Length > 0 Then
                    '今月迄は計算値の加算
                    bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = bumonNinzuMensekiRow1(0).Tsuki13 + _
                                                                    bumonNinzuMensekiRow2(0).Tsuki13
                Else
                    '今月迄は計算値の加算
                    bmYosanKanriOutputHeaderRow.TogetsuEigyoNinzu = bumonNinzuMensekiRow1(0).Tsuki13
                End If

                If bumonNinzuMensekiRow2.Length > 0 Then
                    '今月迄は計算値の加算
                    bmYosanKanriOutputHeaderRow.HeikinEigyoNinzu = bumonNinzuMensekiRow1(0).Tsuki13 + _
                                                                   bumonNinzuMensekiRow2(0).Tsuki13
                Else
                    '今月迄は計算値の加算
                    bmYosanKanriOutputHeaderRow.HeikinEigyoNinzu = bumonNinzuMensekiRow1(0).Tsuki13
                End If
            End If
        End If

        ' The Seizo columns use the SetteiKbn 2 row alone and do not depend on whether a SetteiKbn
        ' 1 row exists.
        bmYosanKanriOutputHeaderRow.TogetsuSeizoNinzu = 0
        bmYosanKanriOutputHeaderRow.HeikinSeizoNinzu = 0

        If bumonNinzuMensekiRow2.Length <> 0 Then
            If shijiData.KiKbn = 1 Then

                bmYosanKanriOutputHeaderRow.TogetsuSeizoNinzu = NullReplace.NDec(bumonNinzuMensekiRow2(0)(String.Format("Tsuki{0}", tsukisu)))
                ' Average example: Tsuki1 = 2, Tsuki2 = 3 at month 2 sums to 5, and 5 / 2 = 2.5
                ' already fits two decimal places.
                For i As Integer = 1 To tsukisu
                    tojitsuSeizoNinzu += NullReplace.NDec(bumonNinzuMensekiRow2(0)(String.Format("Tsuki{0}", i)))
                Next
                '当月の平均
                bmYosanKanriOutputHeaderRow.HeikinSeizoNinzu = Math.RoundDown(tojitsuSeizoNinzu / tsukisu, 2)

            Else
                ' Tsuki13 fills both Seizo columns when KiKbn is not 1.
                bmYosanKanriOutputHeaderRow.TogetsuSeizoNinzu = bumonNinzuMensekiRow2(0).Tsuki13
                bmYosanKanriOutputHeaderRow.HeikinSeizoNinzu = bumonNinzuMensekiRow2(0).Tsuki13
            End If
        End If

        ' The office table must hold at least one row; only the first row's name is used.
        bmYosanKanriOutputHeaderRow.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

        ' The row is added to its own data set's table before that data set is returned.
        bmYosanKanriOutputHeaderData.C_ZaiBumonYosanKanriFormOutputHeader.AddC_ZaiBumonYosanKanriFormOutputHeaderRow(bmYosanKanriOutputHeaderRow)

        '生成した部門ヘッダー情報を返す
        Return bmYosanKanriOutputHeaderData

    End Function


End Class
