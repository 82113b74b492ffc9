' Builds journal-book report data from exactly one source of journal rows. It loads client
' settings, the output style and the valid months of the period, then runs or copies the journal
' search. Per-month totals for up to five cash accounts come from the voucher search logic. One
' pass over the journal rows starts a group whenever the department key or month number changes.
' Each group gets a detail dataset, a header built from its first row and a four-row footer,
' stored as parallel arrays.
Imports System.Linq
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data

#Region "仕訳日記帳出力ロジッククラス"
''' <summary>
''' 仕訳日記帳出力ロジッククラス
''' </summary>
Public Class ZaiGtShiwakeNikkichoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' kiKbn selects the period whose months are read. bumonBetsuOutputKbn 0 groups the header and
    ''' footer by department and 1 does not. isCSVOut forces account and sub-account codes into the
    ''' details whatever the style says.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, _
                                     ByVal kiKbn As Integer, _
                                     ByVal bumonBetsuOutputKbn As Integer, _
                                     Optional ByVal searchJyoken As Fw2.Data.ZaiFw2SearchJyokenData = Nothing, _
                                     Optional ByVal shiwakeSearchKekkaInfo As Fw2.Data.CZaiShiwakeSearchKekkaInfoData = Nothing, _
                                     Optional ByVal outputStyleData As Fw.Data.ZaiOutputStyleData = Nothing, _
                                     Optional ByVal isCSVOut As Boolean = False) As ZaiGtShiwakeNikkichoOutputResultData

        ' Exactly one row source is allowed: either search conditions to run a search with, or an
        ' existing search result to copy.
        If searchJyoken Is Nothing AndAlso shiwakeSearchKekkaInfo Is Nothing Then
            Throw New ArgumentException("パラメータ searchJyoken および shiwakeSearchKekkaInfo の両方に Nothing を指定することはできません。")
        End If

        ' Passing both is rejected rather than silently preferring one, so the caller must choose
        ' the source.
        If searchJyoken IsNot Nothing AndAlso shiwakeSearchKekkaInfo IsNot Nothing Then
            Throw New ArgumentException("パラメータ searchJyoken および shiwakeSearchKekkaInfo の両方を指定することはできません。")
        End If

        Dim _shiwakeSearchKekkaInfo As Fw2.Data.CZaiShiwakeSearchKekkaInfoData

        ' The early returns below hand this object back with OutputDataFlg False. They leave the
        ' dataset arrays and DenshiChoboShiyoKbn unset.
        Dim ReportData As New ZaiGtShiwakeNikkichoOutputResultData

        Try
            '事務所情報の取得
            '   集計
            Dim komonsakiInfo As Fw.Data.CmmKomonsakiInfoData = CType(New Fw.DataAccess.CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Fw.Data.CmmKomonsakiInfoData)
            ' These settings rows are fetched once, up front, because they are only passed through
            ' to ShiwakeTsukibetsuTotal. The basic-info row is also read at the end for
            ' DenshiChoboShiyoKbn.
            Dim earlyShohizeiInfo As Fw.Data.CmmKomonsakiEarlyShohizeiInfoData = CType(New Fw.DataAccess.CmmKomonsakiEarlyShohizeiInfoDac().SelectInfo(userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Fw.Data.CmmKomonsakiEarlyShohizeiInfoData)
            '専用・共用の表記を取得するための処理
            Dim zaiInfo As Fw.Data.ZaiBasicInfoData = CType(New Fw.DataAccess.ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Fw.Data.ZaiBasicInfoData)

            Dim meisaiDr As Fw2.Data.CZaiShiwakeNikkichoMeisaiData
            Dim gokeiDr As Fw2.Data.CZaiShiwakeNikkichoGokeiData
            Dim headerDr As Fw2.Data.CZaiShiwakeNikkichoHeaderData
            Dim pageNumber As Integer
            Dim shiwakeKetsugo() As Integer
            Dim shiwakeMeisaiList As ArrayList
            Dim shiwakeHeaderList As ArrayList
            Dim shiwakeGokeiList As ArrayList
            Dim searchKekkaInfo As Fw2.Data.CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow
            Dim befbumonKey As String
            Dim befTukisu As Integer
            Dim sortFilter As String
            Dim wkBumonNaibuID As Integer
            Dim bumonShukeiKbn As Integer
            Dim tsukibetsukamLaw As Fw2.Data.CZaiTsukibetsuKamokuBetsuShukeiData
            Dim tsukibetsukamLawList As Fw2.Data.CZaiTsukibetsuKamokuBetsuShukeiData.C_ZaiTsukibetsuKamokuBetsuShukeiRow()
            Dim gokeiHojyoKazu As String
            '2011-12-08 帳表の月を取得するために使用
            Dim convertFormatL As Framework.Library.DateUtil
            Dim _tsukisuLogic As Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
            Dim _tsukisuData As Zai.Fw.Data.CZaiTsukisuData
            Dim _convertedTsukisuData As Zai.Fw.Data.CZaiTsukisuData
            Dim _sortedTsukisuDr() As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow
            Dim _tsukiDatas() As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow

            ' With no style supplied, the stored style for this office and client is loaded.
            ' Otherwise a DataSet copy is stored so the caller's dataset is not shared with the
            ' result.
            If outputStyleData Is Nothing Then
                Dim _outputStyleDac As New Fw.DataAccess.ZaiOutputStyleDac()
                ReportData.OutputStyleDs = CType(_outputStyleDac.SelectInfo(userContext.JimushoID, _
                                                       userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), Fw.Data.ZaiOutputStyleData)
            Else
                ReportData.OutputStyleDs = CType(outputStyleData.Copy, Fw.Data.ZaiOutputStyleData)
            End If
            ' The first style row drives every print choice below (code columns, monthly page
            ' break), so the style data must hold at least one row.
            Dim _outputStyleDr = ReportData.OutputStyleDs.M_ZaiOutputStyle(0)


            _tsukisuLogic = New Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic()
            _tsukisuData = _tsukisuLogic.GetTsukiInfo(userContext, kiKbn)
            ' With no month information for the period there is nothing to date or total, so the
            ' method stops before any search runs.
            If _tsukisuData.C_ZaiTsukisu.Count = 0 Then
                ReportData.OutputDataFlg = False
                Return ReportData
            End If

            Dim _denpyoSearchLogic As New Fw2.BusinessLogic.ZaiFw2DenpyoSearchLogic
            ' Only values 0 and 1 of bumonBetsuOutputKbn choose a search. Value 1 uses
            ' ShiwakeSearch with True and value 0 uses ShiwakeNikkiChoBumonUse. A supplied result
            ' is copied instead, so later steps never change the caller's data.
            If shiwakeSearchKekkaInfo Is Nothing Then
                If 1 = bumonBetsuOutputKbn Then
                    '部門別出力（”する”が選択されている）
                    _shiwakeSearchKekkaInfo = _denpyoSearchLogic.ShiwakeSearch(userContext, searchJyoken, True)
                ElseIf 0 = bumonBetsuOutputKbn Then
                    '部門別出力（”しない”が選択されている）
                    _shiwakeSearchKekkaInfo = _denpyoSearchLogic.ShiwakeNikkiChoBumonUse(userContext, searchJyoken)
                End If
            Else
                _shiwakeSearchKekkaInfo = CType(shiwakeSearchKekkaInfo.Copy, Fw2.Data.CZaiShiwakeSearchKekkaInfoData)
            End If

            '2011-10-19 印字対象の伝票がない場合に不要なページを印字しないように修正
            If (_shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Count = 0) Then
                ' An empty search result ends the method here with OutputDataFlg False, so no
                ' empty pages are built.
                ReportData.OutputDataFlg = False
                Return ReportData
            End If

            '月数の最大数ごとに処理を行う
            _tsukiDatas = CType(_tsukisuData.C_ZaiTsukisu.Select( _
                                String.Format("KiKbn = {0} AND YukoKbn = 1", kiKbn), "SortNumber ASC"), _
                                Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())

            ' Only valid months of the requested period (YukoKbn = 1), in SortNumber order, are
            ' copied into a fresh table. Later lookups by Tsukisu therefore cannot hit another
            ' period or an invalid month.
            _convertedTsukisuData = New Zai.Fw.Data.CZaiTsukisuData()
            _sortedTsukisuDr = New Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow((_tsukiDatas.Length - 1)) {}

            ' Each source row's fields are copied into a new row of the fresh table. Rows from the
            ' source table cannot be added directly to another table.
            For tisukiIdx As Integer = 0 To _tsukiDatas.Length - 1
                '一度TsukiInfoDataTableを作成する
                _sortedTsukisuDr(tisukiIdx) = _convertedTsukisuData.C_ZaiTsukisu.NewC_ZaiTsukisuRow()
                _sortedTsukisuDr(tisukiIdx).KiKbn = _tsukiDatas(tisukiIdx).KiKbn
                _sortedTsukisuDr(tisukiIdx).Tsukisu = _tsukiDatas(tisukiIdx).Tsukisu
                _sortedTsukisuDr(tisukiIdx).Tsuki = _tsukiDatas(tisukiIdx).Tsuki
                _sortedTsukisuDr(tisukiIdx).KikanFrom = _tsukiDatas(tisukiIdx).KikanFrom
                _sortedTsukisuDr(tisukiIdx).KikanTo = _tsukiDatas(tisukiIdx).KikanTo
                _sortedTsukisuDr(tisukiIdx).SortNumber = _tsukiDatas(tisukiIdx).SortNumber
                _sortedTsukisuDr(tisukiIdx).YukoKbn = _tsukiDatas(tisukiIdx).YukoKbn
                _sortedTsukisuDr(tisukiIdx).ShiwakeInputUmu = _tsukiDatas(tisukiIdx).ShiwakeInputUmu
                _convertedTsukisuData.C_ZaiTsukisu.Rows.Add(_sortedTsukisuDr(tisukiIdx))
            Next

            Dim _kanjoKamokuLogic As New Fw.BusinessLogic.ZaiFwKanjoKamokuLogic
            Dim _genkinKamoku As Fw.Data.ZaiKanjoKamokuData
            Dim _genkinKamokuDr() As Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

            ' The accounts tagged RangeGenkin are the cash accounts whose debit and credit totals
            ' later feed the deposit and withdrawal footer lines.
            _genkinKamoku = _kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "RangeGenkin")
            _genkinKamokuDr = CType(_genkinKamoku.M_ZaiKanjoKamoku.Select(), Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

            ' This translates the print option into the department-totalling flag passed to
            ' ShiwakeTsukibetsuTotal: option 0 sends 1 and option 1 sends 0. Any other value
            ' leaves the flag at its default 0.
            If bumonBetsuOutputKbn = 0 Then
                '部門別印刷区分にて「する」を選択したとき
                bumonShukeiKbn = 1
            ElseIf bumonBetsuOutputKbn = 1 Then
                '部門別印刷区分にて「しない」を選択したとき
                bumonShukeiKbn = 0
            End If

            '科目内部ID取得
            ReDim shiwakeKetsugo(4)
            ' Five slots are filled from at most the first five cash accounts; unused slots stay
            ' 0. For example, with two cash accounts with IDs 11 and 12 the array is {11, 12, 0,
            ' 0, 0}.
            For i1 As Integer = 0 To 4
                ' The length check keeps fewer than five accounts from indexing past the end of
                ' the row array.
                If Not _genkinKamokuDr Is Nothing AndAlso i1 < _genkinKamokuDr.Length Then
                    shiwakeKetsugo(i1) = _genkinKamokuDr(i1).KamokuNaibuID
                End If
            Next

            ' The totals come back per month and, when the flag is 1, per department, for the five
            ' account slots. The footer lines below read them through a filter on Tsukisu and
            ' BumonNaibuID.
            Dim zaiShiwakeNikkichoData As Fw2.Data.ZaiFw2KamokuShukeiInfoData = _denpyoSearchLogic.ShiwakeTsukibetsuTotal(userContext, _
                                                                       bumonShukeiKbn, _
                                                                       shiwakeKetsugo(0), _
                                                                       shiwakeKetsugo(1), _
                                                                       shiwakeKetsugo(2), _
                                                                       shiwakeKetsugo(3), _
                                                                       shiwakeKetsugo(4), _
                                                                       0, _
                                                                       0, _
                                                                       _shiwakeSearchKekkaInfo, _
                                                                       komonsakiInfo, _
                                                                       zaiInfo, _
                                                                       earlyShohizeiInfo)

            tsukibetsukamLaw = zaiShiwakeNikkichoData.TsukibetsuKamokuBetsuShukeiDs
            '関数を流用し、続いて行っている計算処理を取得する
            convertFormatL = New Framework.Library.DateUtil

            '----仕訳日記帳データの作成-----
            shiwakeMeisaiList = New ArrayList
            shiwakeHeaderList = New ArrayList
            shiwakeGokeiList = New ArrayList

            ' These three datasets are the group being filled. They are pushed onto the lists and
            ' replaced only when a key changes or after the last row.
            meisaiDr = New Fw2.Data.CZaiShiwakeNikkichoMeisaiData
            headerDr = New Fw2.Data.CZaiShiwakeNikkichoHeaderData
            gokeiDr = New Fw2.Data.CZaiShiwakeNikkichoGokeiData

            ' Rows are taken in the order the search result holds them. A department key or month
            ' that comes back after a different one starts a new group rather than rejoining the
            ' earlier one.
            For i As Integer = 0 To _shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Rows.Count - 1
                searchKekkaInfo = _shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo(i)

                ' The i <> 0 guard skips the comparison on the first row, where the previous keys
                ' are still unset. For keys (A,1),(A,1),(B,1) the third row closes the first group
                ' of two rows.
                If i <> 0 AndAlso (befbumonKey <> searchKekkaInfo.BumonKey Or befTukisu <> searchKekkaInfo.Tsukisu) Then
                    shiwakeMeisaiList.Add(meisaiDr)
                    meisaiDr = New Fw2.Data.CZaiShiwakeNikkichoMeisaiData
                    shiwakeHeaderList.Add(headerDr)
                    headerDr = New Fw2.Data.CZaiShiwakeNikkichoHeaderData
                    shiwakeGokeiList.Add(gokeiDr)
                    gokeiDr = New Fw2.Data.CZaiShiwakeNikkichoGokeiData
                    pageNumber = pageNumber + 1
                End If
                ' The keys are saved after the comparison so the next row is compared with this
                ' one.
                befbumonKey = searchKekkaInfo.BumonKey
                befTukisu = searchKekkaInfo.Tsukisu

                '明細行の追加
                Dim cTsukiMeisaiDr As Fw2.Data.CZaiShiwakeNikkichoMeisaiData.C_ZaiShiwakeNikkichoMeisaiRow
                cTsukiMeisaiDr = meisaiDr.C_ZaiShiwakeNikkichoMeisai.NewC_ZaiShiwakeNikkichoMeisaiRow
                cTsukiMeisaiDr.SerialNumber = searchKekkaInfo.SerialNumber
                cTsukiMeisaiDr.DenpyoNumber = searchKekkaInfo.DenpyoNumber
                ' Month and day are each right-aligned to width 2. March 5 becomes " 3. 5".
                cTsukiMeisaiDr.Tsukihi = String.Format("{0,2}.{1,2}", searchKekkaInfo.DenpyoDate.Month, searchKekkaInfo.DenpyoDate.Day)

                '20110413 科目コード印字設定がアクティブな場合に科目コードを印字する
                If _outputStyleDr.NikkiKamokuCodeKbn = True OrElse isCSVOut Then
                    ' Codes are copied only when the style asks for them or for CSV output.
                    ' Otherwise the columns are set to null rather than left empty.
                    cTsukiMeisaiDr.KariKamokuCode = searchKekkaInfo.KariKamokuCode
                    cTsukiMeisaiDr.KashiKamokuCode = searchKekkaInfo.KashiKamokuCode
                Else
                    cTsukiMeisaiDr.SetKariKamokuCodeNull()
                    cTsukiMeisaiDr.SetKashiKamokuCodeNull()
                End If

                ' Only half-width spaces are removed from display names; other whitespace, such as
                ' full-width spaces, is kept.
                cTsukiMeisaiDr.KariHyojiName = Replace(searchKekkaInfo.KariHyojiName, " ", "")
                cTsukiMeisaiDr.KashiHyojiName = Replace(searchKekkaInfo.KashiHyojiName, " ", "")

                '2013-06-04 伝票・仕訳日記帳 排他制御の追加
                cTsukiMeisaiDr.KariHojoShiyoKbn = searchKekkaInfo.KariHojoShiyoKbn
                cTsukiMeisaiDr.KashiHojoShiyoKbn = searchKekkaInfo.KashiHojoShiyoKbn

                ' 補助コード印字設定がアクティブな場合に補助コードを印字する
                If _outputStyleDr.NikkiHojoCodeKbn = True OrElse isCSVOut Then
                    ' Sub-account codes follow the same rule as account codes, using their own
                    ' style flag NikkiHojoCodeKbn.
                    cTsukiMeisaiDr.KariHojoCode = searchKekkaInfo.KariHojoCode
                    cTsukiMeisaiDr.KashiHojoCode = searchKekkaInfo.KashiHojoCode
                Else
                    cTsukiMeisaiDr.SetKariHojoCodeNull()
                    cTsukiMeisaiDr.SetKashiHojoCodeNull()
                End If

                cTsukiMeisaiDr.KariHojoHyojiName = Replace(searchKekkaInfo.KariHojoHyojiName, " ", "")
                cTsukiMeisaiDr.KashiHojoHyojiName = Replace(searchKekkaInfo.KashiHojoHyojiName, " ", "")

                cTsukiMeisaiDr.KariBumonCode = searchKekkaInfo.KariBumonCode
                cTsukiMeisaiDr.KashiBumonCode = searchKekkaInfo.KashiBumonCode

                cTsukiMeisaiDr.KariJodanInputKazeiKbnName = searchKekkaInfo.KariJodanInputKazeiKbnName
                cTsukiMeisaiDr.KariGedanZeiritsuKbnName = searchKekkaInfo.KariGedanZeiritsuKbnName
                cTsukiMeisaiDr.KashiJodanInputKazeiKbnName = searchKekkaInfo.KashiJodanInputKazeiKbnName
                cTsukiMeisaiDr.KashiGedanZeiritsuKbnName = searchKekkaInfo.KashiGedanZeiritsuKbnName

                cTsukiMeisaiDr.Kingaku = searchKekkaInfo.Kingaku
                cTsukiMeisaiDr.Tekiyo = searchKekkaInfo.Tekiyo

                '20110921 和暦変換
                Dim dateInfo As Framework.Library.JapaneseEra = convertFormatL.ToJapaneseEra(searchKekkaInfo.DenpyoDate)
                ' The date is printed in the Japanese era with year, month and day padded to width
                ' 2. Year 1 prints as 元 through ChangeGannen. May 1 of an era's first year gives
                ' Era + "元年 5月 1日".
                cTsukiMeisaiDr.NenGappi = String.Format("{0}{1}年{2,2}月{3,2}日", dateInfo.Era, ChangeGannen(dateInfo.Year), dateInfo.Month, dateInfo.Day)
                cTsukiMeisaiDr.DenpyoDate = searchKekkaInfo.DenpyoDate
                ' Only "1" and "2" are mapped to a label; any other settlement code leaves
                ' KessanKbn unset on the row.
                Select Case searchKekkaInfo.KessanKbn
                    Case "1"
                        cTsukiMeisaiDr.KessanKbn = "月次決算"
                    Case "2"
                        cTsukiMeisaiDr.KessanKbn = "本決算"
                End Select

                cTsukiMeisaiDr.KariBumonName = searchKekkaInfo.KariBumonName
                cTsukiMeisaiDr.KariInputKbn = searchKekkaInfo.KariInputKbn
                ' The input-category and taxation names come from the search result's numbered
                ' variants (InputKbnName3, KazeiKbnName1), not from same-named columns.
                cTsukiMeisaiDr.KariInputKbnName = searchKekkaInfo.KariInputKbnName3
                cTsukiMeisaiDr.KariZeiritsuKbn = searchKekkaInfo.KariZeiritsuKbn
                cTsukiMeisaiDr.KariZeiritsu = searchKekkaInfo.KariZeiritsu
                cTsukiMeisaiDr.KariZeiritsuName = searchKekkaInfo.KariZeiritsuName
                cTsukiMeisaiDr.KariKazeiKbn = searchKekkaInfo.KariKazeiKbn
                cTsukiMeisaiDr.KariKazeiKbnName = searchKekkaInfo.KariKazeiKbnName1
                cTsukiMeisaiDr.KariSeikyuKbn = searchKekkaInfo.KariSeikyuKbn
                cTsukiMeisaiDr.KariSeikyuKbnCode = searchKekkaInfo.KariSeikyuKbnCode
                cTsukiMeisaiDr.KariSeikyuKbnName = searchKekkaInfo.KariSeikyuKbnName
                cTsukiMeisaiDr.KashiBumonName = searchKekkaInfo.KashiBumonName
                cTsukiMeisaiDr.KashiInputKbn = searchKekkaInfo.KashiInputKbn
                cTsukiMeisaiDr.KashiInputKbnName = searchKekkaInfo.KashiInputKbnName3
                cTsukiMeisaiDr.KashiZeiritsuKbn = searchKekkaInfo.KashiZeiritsuKbn
                cTsukiMeisaiDr.KashiZeiritsu = searchKekkaInfo.KashiZeiritsu
                cTsukiMeisaiDr.KashiZeiritsuName = searchKekkaInfo.KashiZeiritsuName
                cTsukiMeisaiDr.KashiKazeiKbn = searchKekkaInfo.KashiKazeiKbn
                cTsukiMeisaiDr.KashiKazeiKbnName = searchKekkaInfo.KashiKazeiKbnName1
                cTsukiMeisaiDr.KashiSeikyuKbn = searchKekkaInfo.KashiSeikyuKbn
                cTsukiMeisaiDr.KashiSeikyuKbnCode = searchKekkaInfo.KashiSeikyuKbnCode
                cTsukiMeisaiDr.KashiSeikyuKbnName = searchKekkaInfo.KashiSeikyuKbnName
                cTsukiMeisaiDr.ShohizeiTorihikiKbn = searchKekkaInfo.ShohizeiTorihikiKbn
                cTsukiMeisaiDr.ShohizeiKingaku = searchKekkaInfo.ShohizeiKingaku

                cTsukiMeisaiDr.TokureiName = searchKekkaInfo.TokureiName

                '免税事業者である事をラベル出力する為、項目を追加
                cTsukiMeisaiDr.IsMenzei = searchKekkaInfo.IsMenzei
                cTsukiMeisaiDr.NInvoceAddName = searchKekkaInfo.NInvoceAddName

                ' The detail row is added only after all its columns are filled, before the header
                ' and footer checks for the same row.
                meisaiDr.C_ZaiShiwakeNikkichoMeisai.AddC_ZaiShiwakeNikkichoMeisaiRow(cTsukiMeisaiDr)

                'ヘッダーが作成されていないとき、ヘッダー行を追加
                If headerDr.C_ZaiGtShiwakeNikkichoHeader.Rows.Count = 0 Then
                    ' A group's header is built once, from its first row, because the Rows.Count
                    ' check fails for every later row of the group.
                    Dim cTsukiHeadDr As Fw2.Data.CZaiShiwakeNikkichoHeaderData.C_ZaiGtShiwakeNikkichoHeaderRow
                    cTsukiHeadDr = headerDr.C_ZaiGtShiwakeNikkichoHeader.NewC_ZaiGtShiwakeNikkichoHeaderRow
                    ' With department grouping, the client goes in slot 1 and the department in
                    ' slot 2. The department code is prefixed with two spaces. Without grouping,
                    ' the client goes in slot 2 and slot 1 stays empty.
                    If bumonBetsuOutputKbn = 0 Then
                        '部門別出力する
                        cTsukiHeadDr.KomonsakiCode1 = userContext.Komonsaki.KomonsakiID
                        cTsukiHeadDr.KomonsakiName1 = userContext.Komonsaki.Name
                        cTsukiHeadDr.KomonsakiCode2 = Space(2) & searchKekkaInfo.BumonKey
                        ' The department name is taken from the side whose code equals BumonKey.
                        ' When the credit code does not match, the debit-side name is used.
                        If searchKekkaInfo.BumonKey = searchKekkaInfo.KashiBumonCode Then
                            cTsukiHeadDr.KomonsakiName2 = searchKekkaInfo.KashiBumonName
                        Else
                            cTsukiHeadDr.KomonsakiName2 = searchKekkaInfo.KariBumonName
                        End If
                    Else
                        '部門別出力しない
                        cTsukiHeadDr.KomonsakiCode2 = userContext.Komonsaki.KomonsakiID
                        cTsukiHeadDr.KomonsakiName2 = userContext.Komonsaki.Name
                    End If

                    ' Only with page breaks by month does the header carry the era year, month and
                    ' month-count label. Otherwise the month goes into the footer title instead.
                    If _outputStyleDr.NikkiChangePageMonthlyKbn = True Then
                        _sortedTsukisuDr = CType(_convertedTsukisuData.C_ZaiTsukisu.Select( _
                                            String.Format("Tsukisu = {0}", searchKekkaInfo.Tsukisu)), _
                                            Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())


                        ' The month is looked up by Tsukisu in the valid-month table. With no
                        ' match the date fields stay unset, and the era month comes from the
                        ' month's KikanTo end date.
                        If _sortedTsukisuDr.Length <> 0 Then
                            '20110921 年号変換
                            Dim tsukiDateInfo As Framework.Library.JapaneseEra
                            tsukiDateInfo = convertFormatL.ToJapaneseEra(_sortedTsukisuDr(0).KikanTo)
                            cTsukiHeadDr.Nen = String.Format("{0}{1}年", tsukiDateInfo.Era, ChangeGannen(tsukiDateInfo.Year))

                            cTsukiHeadDr.Tsuki = tsukiDateInfo.Month
                            ' Month count 13 is printed as the settlement month; other counts
                            ' print as "（ n ヶ月目）" with n padded to width 2, e.g. "（ 3ヶ月目）".
                            If (_sortedTsukisuDr(0).Tsukisu = 13) Then
                                cTsukiHeadDr.Tsukisu = "（ 決算月 ）"
                            Else
                                cTsukiHeadDr.Tsukisu = String.Format("（{0,2}ヶ月目）", _sortedTsukisuDr(0).Tsukisu)
                            End If
                        End If

                    End If

                    headerDr.C_ZaiGtShiwakeNikkichoHeader.AddC_ZaiGtShiwakeNikkichoHeaderRow(cTsukiHeadDr)
                End If

                'フッターが作成されていない場合に追加
                If gokeiDr.C_ZaiGtShiwakeNikkichoGokei.Rows.Count = 0 Then

                    'フッター情報の取得
                    '2012-02-02
                    '2012-01-16 テーブル定義に合わせてコードを修正
                    '2012-02-02 追加ここから  借方総補助数、貸方総補助数も取得するよう修正
                    'フィルタリングオブジェクトの生成
                    If searchKekkaInfo.BumonKey = searchKekkaInfo.KariBumonCode Then
                        ' The department's internal ID is taken from whichever side's code equals
                        ' BumonKey, debit first. It is used only in the department filter below.
                        wkBumonNaibuID = searchKekkaInfo.KariBumonNaibuID
                    ElseIf searchKekkaInfo.BumonKey = searchKekkaInfo.KashiBumonCode Then
                        wkBumonNaibuID = searchKekkaInfo.KashiBumonNaibuID
                    End If
                    ' The totals filter always restricts to the group's month. With department
                    ' grouping it also restricts to the department, e.g. "Tsukisu = 4 AND
                    ' BumonNaibuID = '25'".
                    sortFilter = String.Format("Tsukisu = {0}", searchKekkaInfo.Tsukisu)
                    Select Case bumonBetsuOutputKbn
                        Case = 0
                            sortFilter = sortFilter & String.Format(" AND BumonNaibuID = '{0}'", wkBumonNaibuID)
                    End Select

                    '月次別科目別集計データの取得 - レポートデータセットの取得
                    tsukibetsukamLawList = CType(tsukibetsukamLaw.C_ZaiTsukibetsuKamokuBetsuShukei.Select(sortFilter), Fw2.Data.CZaiTsukibetsuKamokuBetsuShukeiData.C_ZaiTsukibetsuKamokuBetsuShukeiRow())

                    '1行目の追加
                    Dim cTsukiGokeiDr As Fw2.Data.CZaiShiwakeNikkichoGokeiData.C_ZaiGtShiwakeNikkichoGokeiRow
                    ' The footer always gets four rows numbered 1 to 4 by Renban: voucher count,
                    ' deposits, withdrawals and grand total. Only the first matching totals row
                    ' supplies their values.
                    cTsukiGokeiDr = gokeiDr.C_ZaiGtShiwakeNikkichoGokei.NewC_ZaiGtShiwakeNikkichoGokeiRow

                    cTsukiGokeiDr.Renban = 1

                    ' With monthly page breaks the header already shows the month, so the footer
                    ' title is a fixed label. Otherwise the title carries the era year and month,
                    ' e.g. Era + " 3年 4月合計".
                    If _outputStyleDr.NikkiChangePageMonthlyKbn = True Then
                        cTsukiGokeiDr.Title = "  ＊＊合計＊＊  "
                    Else
                        _sortedTsukisuDr = CType(_convertedTsukisuData.C_ZaiTsukisu.Select( _
                                            String.Format("Tsukisu = {0}", searchKekkaInfo.Tsukisu)), _
                                            Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow())
                        If _sortedTsukisuDr.Length <> 0 Then
                            '20110921 年号変換
                            Dim tsukiDateInfo As Framework.Library.JapaneseEra
                            tsukiDateInfo = convertFormatL.ToJapaneseEra(_sortedTsukisuDr(0).KikanTo)
                            cTsukiGokeiDr.Title = String.Format("{0}{1}年{2,2}月合計", tsukiDateInfo.Era, ChangeGannen(tsukiDateInfo.Year), tsukiDateInfo.Month)
                        End If
                    End If

                    cTsukiGokeiDr.GokeiName = "        伝票枚数"
                    ' With no matching totals row, the Gokei and HojyoMaisu values of the footer
                    ' rows stay unset while the rows themselves are still added.
                    If Not (tsukibetsukamLawList Is Nothing) And 0 < tsukibetsukamLawList.Length Then
                        cTsukiGokeiDr.Gokei = tsukibetsukamLawList(0).DenpyoCount
                    End If
                    ' The first row's HojyoMaisu holds the column captions that the second row's
                    ' counts line up under.
                    cTsukiGokeiDr.HojyoMaisu = "(借方補助数　貸方補助数　  補助計  )"

                    gokeiDr.C_ZaiGtShiwakeNikkichoGokei.AddC_ZaiGtShiwakeNikkichoGokeiRow(cTsukiGokeiDr)

                    '2行目の追加
                    '2011-12-06 補助数を計算する行は作成しないため削除
                    '2011-12-07 一から作成し直し
                    cTsukiGokeiDr = CType(gokeiDr.C_ZaiGtShiwakeNikkichoGokei.NewRow(), Fw2.Data.CZaiShiwakeNikkichoGokeiData.C_ZaiGtShiwakeNikkichoGokeiRow)
                    cTsukiGokeiDr.Renban = 2
                    cTsukiGokeiDr.GokeiName = "        入金合計"
                    If Not (tsukibetsukamLawList Is Nothing) And 0 < tsukibetsukamLawList.Length Then
                        ' Deposits are the sum of the debit amounts of the five cash-account
                        ' slots. Slots filled with 0 contribute whatever the totals hold for them.
                        cTsukiGokeiDr.Gokei = CType( _
                                                    tsukibetsukamLawList(0).Kamoku1KariHassei + _
                                                    tsukibetsukamLawList(0).Kamoku2KariHassei + _
                                                    tsukibetsukamLawList(0).Kamoku3KariHassei + _
                                                    tsukibetsukamLawList(0).Kamoku4KariHassei + _
                                                    tsukibetsukamLawList(0).Kamoku5KariHassei, _
                                                Decimal)

                        ' Each count is formatted with thousands separators and right-aligned to
                        ' width 10, with a third column for their sum. Debit 1234 and credit 56
                        ' give "(     1,234          56       1,290)".
                        gokeiHojyoKazu = String.Format("({0,10}  {1,10}  {2,10})", _
                                                                                   tsukibetsukamLawList(0).KariHojoCount.ToString("##,###,##0"), _
                                                                                   tsukibetsukamLawList(0).KashiHojoCount.ToString("##,###,##0"), _
                                                                                   (tsukibetsukamLawList(0).KariHojoCount + tsukibetsukamLawList(0).KashiHojoCount).ToString("##,###,##0"))
                        cTsukiGokeiDr.HojyoMaisu = gokeiHojyoKazu
                    End If

                    gokeiDr.C_ZaiGtShiwakeNikkichoGokei.AddC_ZaiGtShiwakeNikkichoGokeiRow(cTsukiGokeiDr)

                    '3行目の追加
                    cTsukiGokeiDr = CType(gokeiDr.C_ZaiGtShiwakeNikkichoGokei.NewRow(), Fw2.Data.CZaiShiwakeNikkichoGokeiData.C_ZaiGtShiwakeNikkichoGokeiRow)
                    cTsukiGokeiDr.Renban = 3
                    cTsukiGokeiDr.GokeiName = "        出金合計"

                    If Not (tsukibetsukamLawList Is Nothing) And 0 < tsukibetsukamLawList.Length Then
                        ' Withdrawals are the sum of the credit amounts of the same five
                        ' cash-account slots.
                        cTsukiGokeiDr.Gokei = CType( _
                                                    tsukibetsukamLawList(0).Kamoku1KashiHassei + _
                                                  tsukibetsukamLawList(0).Kamoku2KashiHassei + _
                                                  tsukibetsukamLawList(0).Kamoku3KashiHassei + _
                                                  tsukibetsukamLawList(0).Kamoku4KashiHassei + _
                                                  tsukibetsukamLawList(0).Kamoku5KashiHassei, _
                                              Decimal)
                    End If

                    gokeiDr.C_ZaiGtShiwakeNikkichoGokei.AddC_ZaiGtShiwakeNikkichoGokeiRow(cTsukiGokeiDr)

                    '4行目の追加
                    '2011-12-06 補助数を計算する行は作成しないため削除
                    '2011-12-07 一から作成し直し
                    cTsukiGokeiDr = CType(gokeiDr.C_ZaiGtShiwakeNikkichoGokei.NewRow(), Fw2.Data.CZaiShiwakeNikkichoGokeiData.C_ZaiGtShiwakeNikkichoGokeiRow)
                    cTsukiGokeiDr.Renban = 4
                    cTsukiGokeiDr.GokeiName = "        総 合 計"
                    If Not (tsukibetsukamLawList Is Nothing) And 0 < tsukibetsukamLawList.Length Then
                        ' The grand total is taken as is from the totals row, not computed from
                        ' the lines above.
                        cTsukiGokeiDr.Gokei = tsukibetsukamLawList(0).SoGokei
                    End If

                    gokeiDr.C_ZaiGtShiwakeNikkichoGokei.AddC_ZaiGtShiwakeNikkichoGokeiRow(cTsukiGokeiDr)

                End If

                ' The last row closes the final group, which no key change will flush. N groups
                ' therefore give N entries in each list, at the same indexes.
                If i = _shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Rows.Count - 1 Then
                    shiwakeMeisaiList.Add(meisaiDr)
                    shiwakeHeaderList.Add(headerDr)
                    shiwakeGokeiList.Add(gokeiDr)
                End If
            Next

            ' The search result is not empty at this point because of the earlier return, so this
            ' always sets OutputDataFlg True.
            If _shiwakeSearchKekkaInfo.C_ZaiShiwakeSearchKekkaInfo.Count = 0 Then '仕訳伝票データがない場合
                ReportData.OutputDataFlg = False
            Else
                '仕訳伝票データがある場合

                'レポート用アプリケーションリソースに作成したデータセットを格納
                ReportData.OutputDataFlg = True
                ' The ArrayLists are copied into typed arrays of equal length. Index k of the
                ' detail, header and footer arrays belongs to the same group.
                Dim shiwakeMeisaiDs(shiwakeMeisaiList.Count - 1) As Fw2.Data.CZaiShiwakeNikkichoMeisaiData
                For i As Integer = 0 To shiwakeMeisaiList.Count - 1
                    shiwakeMeisaiDs(i) = CType(shiwakeMeisaiList(i), Fw2.Data.CZaiShiwakeNikkichoMeisaiData)
                Next
                Dim shiwakeHeaderDs(shiwakeHeaderList.Count - 1) As Fw2.Data.CZaiShiwakeNikkichoHeaderData
                For i As Integer = 0 To shiwakeHeaderList.Count - 1
                    shiwakeHeaderDs(i) = CType(shiwakeHeaderList(i), Fw2.Data.CZaiShiwakeNikkichoHeaderData)
                Next
                Dim shiwakeGokeiDs(shiwakeGokeiList.Count - 1) As Fw2.Data.CZaiShiwakeNikkichoGokeiData
                For i As Integer = 0 To shiwakeGokeiList.Count - 1
                    shiwakeGokeiDs(i) = CType(shiwakeGokeiList(i), Fw2.Data.CZaiShiwakeNikkichoGokeiData)
                Next

                ReportData.ShiwakeNikkichoMeisaiDs = shiwakeMeisaiDs
                ReportData.ShiwakeNikkichoHeaderDs = shiwakeHeaderDs
                ReportData.ShiwakeNikkichoGokeiDs = shiwakeGokeiDs
            End If

            ' The basic-info row fetched at the start must have at least one row for this flag to
            ' be read.
            ReportData.DenshiChoboShiyoKbn = zaiInfo.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn
        Finally
            ' The local search result is released on every exit path, including both early
            ' returns.
            _shiwakeSearchKekkaInfo = Nothing
        End Try

        Return ReportData
    End Function

    ''' <summary>
    ''' Formats an era year for printing: 1 becomes 元, 0 becomes empty and other values are
    ''' right-aligned to width 2, so 5 gives " 5" and 12 gives "12".
    ''' </summary>
    Private Function ChangeGannen(ByVal val As Integer) As String
        If val = 1 Then
            Return "元"
        End If

        If val = 0 Then
            Return String.Empty
        End If

        Return String.Format("{0,2}", val)
    End Function
End Class
#End Region
