' Builds the data for the extended sub-account list exported to Excel. The public entry hands the
' input to a private builder, which picks the account settings for one report and filters accounts
' by code range and use flag. It makes one output row for each account that has no sub-accounts,
' or one per sub-account for accounts that have them, filling extension fields from the matching
' extension records. Rows are sorted by account and sub-account code before returning, and the
' output style is fetched only when at least one row exists.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

''' <summary>
''' 拡張補助科目表(Excel)の処理
''' </summary>
''' <remarks>拡張補助科目表(Excel)の処理</remarks>
Public Class ZaiMsKakuchoHojoXlsOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 拡張科目一覧表の帳票データの作成処理を行う
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="kakuchoHojoInputData">入力データ(自～至)</param>
    ''' <returns>拡張科目一覧表処理結果データ</returns>
    ''' <remarks>拡張科目一覧表の帳票データの作成処理を行う</remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData _
                                  , ByVal kakuchoHojoInputData As ZaiMsKakuchoHojoXlsInputData) _
                                  As ZaiMsKakuchoHojoXlsOutputResultData

        Dim resultData As New ZaiMsKakuchoHojoXlsOutputResultData
        ' This object is used only to read the output style, and only when rows were produced.
        Dim zaiFwEditBaseLogic As New ZaiFwEditBaseLogic


        '拡張科目項目データ作成
        resultData.ZaiKakuchoOutputDs = CreateKakuchoHojoKamokuOutputData(userContext, kakuchoHojoInputData)

        ' With no rows, OutputStyleDs is not assigned here, so callers should check OutputDataFlg
        ' before using it.
        If resultData.ZaiKakuchoOutputDs.C_ZaiKakuchoHojoKamokuOutput.Count = 0 Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
            '出力スタイル情報取得
            resultData.OutputStyleDs = zaiFwEditBaseLogic.GetOutputStyle(userContext)

        End If

        Return resultData
    End Function

    ''' <summary>
    ''' 拡張科目データの作成(帳票出力用)
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="inputData">入力データ(自～至)</param>
    ''' <returns>出力用データセット</returns>
    ''' <remarks>拡張科目データの作成(帳票出力用)</remarks>
    Private Function CreateKakuchoHojoKamokuOutputData(ByVal userContext As UserContextData _
                                                , ByVal inputData As ZaiMsKakuchoHojoXlsInputData) _
                                                As CZaiKakuchoHojoKamokuOutputData

        ' outputDs collects rows in the order they are built, and returnDs receives them sorted at
        ' the end.
        Dim returnDs As New CZaiKakuchoHojoKamokuOutputData
        Dim outputDs As New CZaiKakuchoHojoKamokuOutputData
        Dim outputRow As CZaiKakuchoHojoKamokuOutputData.C_ZaiKakuchoHojoKamokuOutputRow
        Dim kbnNameDs As ZaiKbnNameInfoData
        ' This is the name list for securities category codes. It turns each extension record's
        ' YukashokenKbn code into the display name written to the report.
        kbnNameDs = CType( _
                    New ZaiKbnNameInfoDac().SelectInfoFwKbnNameID( _
                        userContext.JimushoID, _
                        ZaiFwConst.KbnNameID.YukashokenKbn, _
                        Nothing, Nothing, 0) _
                    , ZaiKbnNameInfoData)

        ' ChohyoKbn is quoted as text and ChohyoID is not. For example, ChohyoKbn "1" and ChohyoID
        ' 3 give ChohyoKbn = '1' AND ChohyoID = 3, so only settings rows for this one report are
        ' processed.
        Dim filter As String = String.Format("ChohyoKbn = '{0}' AND ChohyoID = {1}" _
                                             , inputData.ChohyoKbn, inputData.ChohyoID)
        Dim foundKamokuSetteiRows() As ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow _
                             = CType(inputData.ZaiFukaInfoKamokuSetteiDs.M_ZaiFukaInfoKamokuSettei.Select(filter) _
                             , ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow())

        Dim fukaKamokuSetteiRow As ZaiFukaInfoKamokuSetteiData.M_ZaiFukaInfoKamokuSetteiRow

        ' Each settings row names one account through KamokuNaibuID. Apart from the category name
        ' list read above, every lookup in this loop uses datasets already held in inputData.
        For Each fukaKamokuSetteiRow In foundKamokuSetteiRows
            Dim hojoKamokuMsData As ZaiHojoKamokuData.M_ZaiHojoKamokuRow()
            Dim kanjoKamokuMsData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            Dim kamokuFilter As String
            Dim hojoKamokuFilter As String
            Dim kakuchoHojoKus As ZaiKakuchoHojoKusData.M_ZaiKakuchoHojoKusRow
            Dim kakuchoKanjoKus As ZaiKakuchoKanjoKusData.M_ZaiKakuchoKanjoKusRow

            '科目マスタ取得(勘定科目名称を見出し集計名称として設定する為)
            kanjoKamokuMsData = inputData.ZaiKanjoKamokuDs.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, fukaKamokuSetteiRow.KamokuNaibuID)
            ' The account master row is found by office, client and account internal ID. When both
            ' bounds are empty every account passes. Otherwise codes are compared as strings, so
            ' with From "100" and To "199", code "150" is kept, "200" is skipped, and "1000" is
            ' kept because it sorts between the two.
            If inputData.FromKamokuCodeChar.Equals(String.Empty) AndAlso inputData.ToKamokuCodeChar.Equals(String.Empty) Then
                'Do Not Anything 
            Else
                If inputData.FromKamokuCodeChar > kanjoKamokuMsData.KamokuCodeChar OrElse kanjoKamokuMsData.KamokuCodeChar > inputData.ToKamokuCodeChar Then
                    Continue For
                End If
            End If
            '使用区分が使用するそのものでない場合は処理を行わない
            If kanjoKamokuMsData.ShiyoKbn.Equals("1") = False Then
                Continue For
            End If

            ' Accounts without sub-accounts give one account-level row. HojoNaibuID and
            ' HojoCode are null, and HojoName carries the account name. The row is added with or
            ' without an extension record, and only the deposit fields come from it.
            If kanjoKamokuMsData.HojoShiyoKbn = False Then
                outputRow = outputDs.C_ZaiKakuchoHojoKamokuOutput.NewC_ZaiKakuchoHojoKamokuOutputRow
                outputRow.ChohyoKbn = inputData.ChohyoKbn
                outputRow.ChohyoID = inputData.ChohyoID
                outputRow.KamokuNaibuID = kanjoKamokuMsData.KamokuNaibuID
                outputRow.SetHojoNaibuIDNull()
                ' The 【 prefix is put on every row's KamokuCode in both branches, so it does not
                ' change the ordering by KamokuCode applied at the end.
                outputRow.KamokuCode = "【" & kanjoKamokuMsData.KamokuCodeChar
                outputRow.KamokuName = kanjoKamokuMsData.HyojiName
                outputRow.SetHojoCodeNull()
                outputRow.HojoName = kanjoKamokuMsData.KamokuName

                '補助科目を使用しない勘定科目は入力がないので補助項目は全てnullとみなし
                '拡張項目の中で0件の拡張項目が発生した場合の考慮のため
                kakuchoKanjoKus = inputData.ZaiKakuchoKanjoKusDs.M_ZaiKakuchoKanjoKus.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID _
                                                                                                         , userContext.Komonsaki.NaibuID _
                                                                                                         , fukaKamokuSetteiRow.KamokuNaibuID)
                ' Without an extension record, the deposit fields keep the new row's defaults
                ' instead of being set null one by one as in the sub-account branch.
                If CObj(kakuchoKanjoKus) Is Nothing = False Then
                    outputRow.NYochokinKinyuKikanName = kakuchoKanjoKus.NYochokinKinyuKikanName
                    outputRow.NYochokinShitenName = kakuchoKanjoKus.NYochokinShitenName
                    outputRow.NYochokinKind = kakuchoKanjoKus.NYochokinKind
                    outputRow.NYochokinKozaCode = kakuchoKanjoKus.NYochokinKozaCode
                    outputRow.NYochokinTekiyo = kakuchoKanjoKus.NYochokinTekiyo
                End If
                outputDs.C_ZaiKakuchoHojoKamokuOutput.AddC_ZaiKakuchoHojoKamokuOutputRow(outputRow)

            Else
                'フィルタ文字列作成
                kamokuFilter = "KamokuNaibuID = " & fukaKamokuSetteiRow.KamokuNaibuID

                '拡張補助項目情報取得①
                hojoKamokuFilter = kamokuFilter & " AND HojoNaibuID <> 0"
                ' Rows with HojoNaibuID 0 are excluded by the filter. Each remaining sub-account
                ' of this account gives exactly one output row, and the final sort decides their
                ' order.
                hojoKamokuMsData = CType(inputData.ZaiHojoKamokuDs.M_ZaiHojoKamoku.Select(hojoKamokuFilter), ZaiHojoKamokuData.M_ZaiHojoKamokuRow())

                For Each hojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow In hojoKamokuMsData
                    outputRow = outputDs.C_ZaiKakuchoHojoKamokuOutput.NewC_ZaiKakuchoHojoKamokuOutputRow
                    outputRow.ChohyoKbn = inputData.ChohyoKbn
                    outputRow.ChohyoID = inputData.ChohyoID
                    outputRow.KamokuNaibuID = kanjoKamokuMsData.KamokuNaibuID
                    outputRow.HojoNaibuID = hojoKamokuRow.HojoNaibuID
                    outputRow.KamokuCode = "【" & kanjoKamokuMsData.KamokuCodeChar
                    outputRow.KamokuName = kanjoKamokuMsData.HyojiName
                    outputRow.HojoCode = hojoKamokuRow.HojoCode
                    outputRow.HojoName = hojoKamokuRow.HojoName

                    '拡張項目の中で0件の拡張項目の値が発生した場合の考慮のため
                    '1行に全部設定して0件の行を作らないように
                    kakuchoHojoKus = inputData.ZaiKakuchoHojoKusDs.M_ZaiKakuchoHojoKus.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(userContext.JimushoID _
                                                                                                                                 , userContext.Komonsaki.NaibuID _
                                                                                                                                 , hojoKamokuRow.KamokuNaibuID _
                                                                                                                                 , hojoKamokuRow.HojoNaibuID)

                    ' With no extension record for this sub-account, every extension column is set
                    ' null explicitly, so the sub-account still appears in the report with empty
                    ' extension fields.
                    If CObj(kakuchoHojoKus) Is Nothing Then
                        outputRow.SetYochokinKinyuKikanNameNull()
                        outputRow.SetYochokinShitenNameNull()
                        outputRow.SetYochokinKindNull()
                        outputRow.SetYochokinKozaCodeNull()
                        outputRow.SetYochokinTekiyoNull()
                        outputRow.SetUketoriTegataBankNameNull()
                        outputRow.SetUketoriTegataShitenNameNull()
                        outputRow.SetUrikakekinAitesakiAddressNull()
                        outputRow.SetUrikakekinTekiyoNull()
                        outputRow.SetKaribaraikinAitesakiAddressNull()
                        outputRow.SetKaribaraikinKankeiNull()
                        outputRow.SetKashitsukekinKankeiNull()
                        outputRow.SetKashitsukekinAddressNull()
                        outputRow.SetTanaoroshiTekiyoNull()
                        outputRow.SetYukashokenKbnNull()
                        outputRow.SetYukashokenTekiyoNull()
                        outputRow.SetShiharaiTegataBankNameNull()
                        outputRow.SetShiharaiTegataShitenNameNull()
                        outputRow.SetKaikakekinAitesakiAddressNull()
                        outputRow.SetKaikakekinTekiyoNull()
                        outputRow.SetKariukekinAitesakiAddressNull()
                        outputRow.SetKariukekinKankeiNull()
                        outputRow.SetKariirekinKankeiNull()
                        outputRow.SetKariirekinAddressNull()
                        outputRow.SetChidaiYachinBukkenAddressNull()
                        outputRow.SetChidaiYachinKashinushiNameNull()
                        outputRow.SetChidaiYachinKashinushiAddressNull()
                        outputRow.SetChidaiYachinFromTaishoKikanNull()
                        outputRow.SetChidaiYachinToTaishoKikanNull()
                        outputRow.SetChidaiYachinTekiyoNull()
                    Else
                        ' Every extension field is copied through its N-prefixed property except
                        ' the securities category, which is turned into a name below.
                        outputRow.NYochokinKinyuKikanName = kakuchoHojoKus.NYochokinKinyuKikanName
                        outputRow.NYochokinShitenName = kakuchoHojoKus.NYochokinShitenName
                        outputRow.NYochokinKind = kakuchoHojoKus.NYochokinKind
                        outputRow.NYochokinKozaCode = kakuchoHojoKus.NYochokinKozaCode
                        outputRow.NYochokinTekiyo = kakuchoHojoKus.NYochokinTekiyo
                        outputRow.NUketoriTegataBankName = kakuchoHojoKus.NUketoriTegataBankName
                        outputRow.NUketoriTegataShitenName = kakuchoHojoKus.NUketoriTegataShitenName
                        outputRow.NUrikakekinAitesakiAddress = kakuchoHojoKus.NUrikakekinAitesakiAddress
                        outputRow.NUrikakekinTekiyo = kakuchoHojoKus.NUrikakekinTekiyo
                        outputRow.NKaribaraikinAitesakiAddress = kakuchoHojoKus.NKaribaraikinAitesakiAddress
                        outputRow.NKaribaraikinKankei = kakuchoHojoKus.NKaribaraikinKankei
                        outputRow.NKashitsukekinKankei = kakuchoHojoKus.NKashitsukekinKankei
                        outputRow.NKashitsukekinAddress = kakuchoHojoKus.NKashitsukekinAddress
                        outputRow.NTanaoroshiTekiyo = kakuchoHojoKus.NTanaoroshiTekiyo
                        Dim yukashokenKbnRow As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow
                        ' The stored code is looked up by office, category name ID and code. If no
                        ' name row matches, NYukashokenKbn is not assigned and keeps the new row's
                        ' default.
                        yukashokenKbnRow = kbnNameDs.M_ZaiKbnNameInfo.FindByJimushoIDKbnNameIDKbnNameItemID(userContext.JimushoID, ZaiFwConst.KbnNameID.YukashokenKbn, kakuchoHojoKus.YukashokenKbn)
                        If CObj(yukashokenKbnRow) Is Nothing = False Then
                            outputRow.NYukashokenKbn = yukashokenKbnRow.NKbnNameItemName1
                        End If
                        outputRow.NYukashokenTekiyo = kakuchoHojoKus.NYukashokenTekiyo
                        outputRow.NShiharaiTegataBankName = kakuchoHojoKus.NShiharaiTegataBankName
                        outputRow.NShiharaiTegataShitenName = kakuchoHojoKus.NShiharaiTegataShitenName
                        outputRow.NKaikakekinAitesakiAddress = kakuchoHojoKus.NKaikakekinAitesakiAddress
                        outputRow.NKaikakekinTekiyo = kakuchoHojoKus.NKaikakekinTekiyo
                        outputRow.NKariukekinAitesakiAddress = kakuchoHojoKus.NKariukekinAitesakiAddress
                        outputRow.NKariukekinKankei = kakuchoHojoKus.NKariukekinKankei
                        outputRow.NKariirekinKankei = kakuchoHojoKus.NKariirekinKankei
                        outputRow.NKariirekinAddress = kakuchoHojoKus.NKariirekinAddress
                        outputRow.NChidaiYachinBukkenAddress = kakuchoHojoKus.NChidaiYachinBukkenAddress
                        outputRow.NChidaiYachinKashinushiName = kakuchoHojoKus.NChidaiYachinKashinushiName
                        outputRow.NChidaiYachinKashinushiAddress = kakuchoHojoKus.NChidaiYachinKashinushiAddress
                        outputRow.NChidaiYachinFromTaishoKikan = kakuchoHojoKus.NChidaiYachinFromTaishoKikan
                        outputRow.NChidaiYachinToTaishoKikan = kakuchoHojoKus.NChidaiYachinToTaishoKikan
                        outputRow.NChidaiYachinTekiyo = kakuchoHojoKus.NChidaiYachinTekiyo
                    End If


                    ' Each sub-account row is added whether or not it had an extension record.
                    outputDs.C_ZaiKakuchoHojoKamokuOutput.AddC_ZaiKakuchoHojoKamokuOutputRow(outputRow)
                Next

            End If

        Next
        ' Select with an empty filter returns every row sorted by KamokuCode and then HojoCode.
        ' Merge copies them into a fresh dataset, so the returned table holds rows in that order
        ' rather than in build order.
        returnDs.Merge(outputDs.C_ZaiKakuchoHojoKamokuOutput.Select(String.Empty, "KamokuCode,HojoCode"))
        Return returnDs

    End Function

End Class
