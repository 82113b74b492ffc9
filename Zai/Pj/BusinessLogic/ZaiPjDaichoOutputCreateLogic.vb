' Builds the data set for the construction ledger report from a range of project codes. It loads
' the basic settings, report names, output style, department info, budget totals, projected
' balances and ledger detail rows. It then turns the department rows into header rows with
' Japanese-era dates and budget amounts, and the projected-balance rows into footer rows with
' per-category differences and consumption rates. Finally it sets the consumption-tax display
' info, the office name and a flag for whether any detail rows exist.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
''' <summary>
''' Stateless business logic: every value is fetched and assembled inside the single method, so
''' calls do not depend on each other.
''' </summary>
Public Class ZaiPjDaichoOutputCreateLogic
    Inherits BusinessLogicBase

#Region "工事台帳帳票出力作成処理"
    ''' <summary>
    ''' 工事台帳帳票出力作成処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="daichoInputData">工事台帳一覧表データ</param>
    ''' <returns>工事台帳一覧表データ</returns>
    ''' <remarks>
    ''' </remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal daichoInputData As ZaiPjDaichoInputData) As ZaiPjDaichoOutputResultData

        Dim dataDac As ZaiBasicInfoDac

        ' Read once and used twice: for the electronic ledger setting and, near the end, for the
        ' tax-exempt consumption tax calculation setting.
        Dim dataInfo As ZaiBasicInfoData

        Dim bumoninfoData As CZaiProjectBumonInfoData            ' 共通データ（部門）
        Dim resultyosanData As CZaiProjectYosanTotalData         ' 共通データ（実行予算）
        Dim resultyosoData As CZaiProjectYosoZandakaData         ' 共通データ（予想残高）
        Dim yosanrow() As CZaiProjectYosanTotalData.C_ZaiProjectYosanTotalRow
        Dim outputData As ZaiPjDaichoOutputResultData            ' 出力データ
        Dim headerData As CZaiDaichoHeaderData                   ' ヘッダデータセット
        Dim footerData As CZaiDaichoFooterData                   ' フッダーデータセット
        Dim headerRow As CZaiDaichoHeaderData.C_ZaiDaichoHeaderRow   ' ヘッダデータロウ
        Dim footerRow As CZaiDaichoFooterData.C_ZaiDaichoFooterRow   ' フッダーデータロウ
        Dim outputJigyoNendo As ZaiFw2OutputCommonLogic          '//2018/04/19 v2.4.2　和暦表示対応
        Dim dateUtil As DateUtil                                 ' 日付関連処理
        Dim eraDate As JapaneseEra                               ' 元号日付構造体
        Dim loopcnt As Integer                                   ' ループカウンタ
        Dim isGetShohizeiInfoJodan As Boolean

        'データアクセスクラス
        Dim outputStyleDac As ZaiOutputStyleDac                  ' 帳票出力スタイル 
        Dim projectBasicInfoDac As ZaiPjBasicInfoResultDac       ' 建築案件一覧データアクセスクラス
        Dim projectChohyoNameDac As ZaiProjectChohyoNameDac      ' 帳票名称データロジッククラス
        Dim yosanDac As ZaiPjYosanResultDac                      ' 実行予算データアクセスクラス
        Dim zandakaDac As ZaiPjZandakaResultDac                  ' 実行残高データアクセスクラス
        Dim daichoDac As ZaiPjDaichoDac                          ' 工事台帳一覧表データアクセスクラス

        '事務所情報取得
        Dim jimushoInfoData As CmmJimushoInfoData = (New ZaiFwJimushoInfoLogic).GetJimushoInfoData(userContext)
        '顧問先情報取得
        Dim komonsakiInfoData As CmmKomonsakiInfoData = (New ZaiFwKomonsakiInfoLogic).GetKomonsakiInfoData(userContext)

        'データアクセスクラスの生成
        outputStyleDac = New ZaiOutputStyleDac

        projectBasicInfoDac = New ZaiPjBasicInfoResultDac

        projectChohyoNameDac = New ZaiProjectChohyoNameDac

        yosanDac = New ZaiPjYosanResultDac

        zandakaDac = New ZaiPjZandakaResultDac

        daichoDac = New ZaiPjDaichoDac

        '帳票データ生成
        outputData = New ZaiPjDaichoOutputResultData

        '基本情報取得
        dataDac = New ZaiBasicInfoDac

        ' Row 0 is read without a count check, so the basic info query must return at least one
        ' row for the office and client.
        dataInfo = DirectCast(dataDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)
        outputData.DenshiChoboShiyoKbn = dataInfo.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn

        ' 帳票名称取得
        outputData.ProjectChohyoNameDs =
        DirectCast(projectChohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID),
                   ZaiProjectChohyoNameData)

        '出力スタイル取得
        outputData.OutputStyleDs =
        DirectCast(outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID),
                   ZaiOutputStyleData)

        '部門情報取得
        bumoninfoData = projectBasicInfoDac.SelectProjectBumonInfo(userContext, "0", "0", daichoInputData.FromProjectCode, daichoInputData.ToProjectCode, "", "", False)

        '実行予算情報合計   
        resultyosanData = yosanDac.SelectInfoPjYosanTotal(userContext)

        '実行残高情報取得
        resultyosoData = zandakaDac.SelectYosoZandakaData(userContext, daichoInputData.KiKbn, CBool(IIf(daichoInputData.KessanShiwake = "1", True, False)), True, False, True, "0", daichoInputData.FromProjectCode, daichoInputData.ToProjectCode, "", "")

        '工事台帳データ取得
        outputData.DaichoMeisaiDs = daichoDac.GetDaichoMeisaiData(userContext, daichoInputData)

        'デフォルトの事業年度情報を取得
        outputJigyoNendo = New ZaiFw2OutputCommonLogic()
        ' KiKbn goes through NullReplace.NInt before the lookup. The same logic instance is kept
        ' so it can build the consumption-tax display info after the footer loop.
        outputData.OutputJigyoNendoData = outputJigyoNendo.GetOutputJigyoNendo(userContext, NullReplace.NInt(daichoInputData.KiKbn))

        '工事台帳ヘッダーデータ
        headerData = New CZaiDaichoHeaderData

        '日付変換用
        dateUtil = New DateUtil

        '消費税欄項目情報に+マークがついているかのチェック
        isGetShohizeiInfoJodan = False
        ' The filter looks for detail rows whose ShohizeiInfoJodan ends in one of three marker
        ' characters. One match is enough to set the flag, which is later passed to
        ' GetOutputKazeiKbnInfo.
        If outputData.DaichoMeisaiDs.C_ZaiDaichoMeisai.Select("ShohizeiInfoJodan like '*＆' or ShohizeiInfoJodan like '*∬' or ShohizeiInfoJodan like '*§'").Length <> 0 Then
            '+マークがついている場合
            isGetShohizeiInfoJodan = True
        End If

        '部門情報ループ
        For loopcnt = 0 To bumoninfoData.C_ZaiProjectBumonInfo.Count - 1

            'ヘッダーデータロウ作成
            headerRow = headerData.C_ZaiDaichoHeader.NewC_ZaiDaichoHeaderRow

            ' Each department row returned for the From/To project code range becomes exactly one
            ' header row, in the same order.
            With bumoninfoData.C_ZaiProjectBumonInfo.Item(loopcnt)

                headerRow.BumonNaibuID = .BumonNaibuID
                headerRow.BumonCode = .BumonCode
                headerRow.BumonName = .BumonName
                headerRow.ProjectAddress = .ProjectAddress
                headerRow.Hacchusha = .Hacchusha
                headerRow.UkeoiGaku = .UkeoiGaku

                ' A missing start date leaves the era empty and the year, month and day as DBNull,
                ' so the report shows blanks instead of a converted date.
                If .IsKaishiDateNull = True Then
                    headerRow.NKaishiDateEra = ""
                    headerRow.NKaishiDateYear = DBNull.Value
                    headerRow.NKaishiDateMonth = DBNull.Value
                    headerRow.NKaishiDateDay = DBNull.Value

                Else
                    ' A present start date is split into era, year, month and day by
                    ' DateUtil.ToJapaneseEra.
                    eraDate = dateUtil.ToJapaneseEra(.KaishiDate)
                    headerRow.KaishiDateEra = eraDate.Era
                    headerRow.KaishiDateYear = eraDate.Year
                    headerRow.KaishiDateMonth = eraDate.Month
                    headerRow.KaishiDateDay = eraDate.Day
                End If

                ' The end date follows the same null-or-convert rule as the start date.
                If .IsShuryoDateNull = True Then
                    headerRow.NShuryoDateEra = ""
                    headerRow.NShuryoDateYear = DBNull.Value
                    headerRow.NShuryoDateMonth = DBNull.Value
                    headerRow.NShuryoDateDay = DBNull.Value

                Else

                    eraDate = dateUtil.ToJapaneseEra(.ShuryoDate)
                    headerRow.ShuryoDateEra = eraDate.Era
                    headerRow.ShuryoDateYear = eraDate.Year
                    headerRow.ShuryoDateMonth = eraDate.Month
                    headerRow.ShuryoDateDay = eraDate.Day
                End If
                '当期実行予算
                yosanrow = DirectCast(resultyosanData.C_ZaiProjectYosanTotal.Select(String.Format("BumonNaibuID={0}", .BumonNaibuID)), CZaiProjectYosanTotalData.C_ZaiProjectYosanTotalRow())
                ' Only the first budget total row matching BumonNaibuID is used. If there is none,
                ' JikkoYosan is left unset.
                If yosanrow.Length > 0 Then headerRow.JikkoYosan = yosanrow(0).JikkoYosanGaku

                headerRow.ParentBumonCode = .ParentBumonCode
                headerRow.ParentBumonName = .ParentBumonName
            End With

            'ヘッダーデータロウ設定
            headerData.C_ZaiDaichoHeader.AddC_ZaiDaichoHeaderRow(headerRow)
        Next

        '工事台帳フッダーデータ(予想分)
        footerData = New CZaiDaichoFooterData

        '部門情報ループ
        For loopcnt = 0 To resultyosoData.C_ZaiProjectYosoZandaka.Count - 1

            'フッダーデータロウ作成
            footerRow = footerData.C_ZaiDaichoFooter.NewC_ZaiDaichoFooterRow

            ' Footer rows come from the projected-balance rows, not the header loop, so their
            ' count and order can differ from the headers. BumonNaibuID is the shared key.
            With resultyosoData.C_ZaiProjectYosoZandaka.Item(loopcnt)

                '財務部門内部ID
                footerRow.BumonNaibuID = .BumonNaibuID
                '月数
                footerRow.Tsukisu = .Tsukisu

                '実行予算　材料費
                footerRow.ZairyohiYosan = .ZairyohiJikkoYosangaku

                ' A zero budget sets the difference and rate to 0, which also avoids dividing by
                ' zero.
                If footerRow.ZairyohiYosan = 0 Then
                    footerRow.ZairyohiYosanJissekiSagaku = 0
                    footerRow.ZairyohiYosanShokaRate = 0
                Else
                    ' Difference is budget minus balance. The rate is balance over budget times
                    ' 100, rounded down to two places. Example: budget 30,000 and balance 10,000
                    ' give a difference of 20,000 and a rate of 33.33.
                    footerRow.ZairyohiYosanJissekiSagaku = .ZairyohiJikkoYosangaku - .ZairyohiZandaka
                    footerRow.ZairyohiYosanShokaRate = Math.RoundDown(CDec(.ZairyohiZandaka / .ZairyohiJikkoYosangaku * 100), 2)
                End If

                '実行予算　労務費
                footerRow.RomuhiYosan = .RomuhiJikkoYosangaku

                ' Labour cost uses the same zero guard, difference and rate rule as material cost.
                If footerRow.RomuhiYosan = 0 Then
                    footerRow.RomuhiYosanJissekiSagaku = 0
                    footerRow.RomuhiYosanShokaRate = 0
                Else
                    footerRow.RomuhiYosanJissekiSagaku = .RomuhiJikkoYosangaku - .RomuhiZandaka
                    footerRow.RomuhiYosanShokaRate = Math.RoundDown(CDec(.RomuhiZandaka / .RomuhiJikkoYosangaku * 100), 2)
                End If

                '実行予算　傭車費
                footerRow.GaichuhiYosan = .GaichuhiJikkoYosangaku

                ' The outsourced vehicle cost category follows the same zero guard, difference and
                ' rate rule.
                If footerRow.GaichuhiYosan = 0 Then
                    footerRow.GaichuhiYosanJissekiSagaku = 0
                    footerRow.GaichuhiYosanShokaRate = 0
                Else
                    footerRow.GaichuhiYosanJissekiSagaku = .GaichuhiJikkoYosangaku - .GaichuhiZandaka
                    footerRow.GaichuhiYosanShokaRate = Math.RoundDown(CDec(.GaichuhiZandaka / .GaichuhiJikkoYosangaku * 100), 2)
                End If

                '実行予算　経費
                footerRow.KeihiYosan = .KeihiJikkoYosangaku

                ' Expenses follow the same zero guard, difference and rate rule.
                If footerRow.KeihiYosan = 0 Then
                    footerRow.KeihiYosanJissekiSagaku = 0
                    footerRow.KeihiYosanShokaRate = 0
                Else
                    footerRow.KeihiYosanJissekiSagaku = .KeihiJikkoYosangaku - .KeihiZandaka
                    footerRow.KeihiYosanShokaRate = Math.RoundDown(CDec(.KeihiZandaka / .KeihiJikkoYosangaku * 100), 2)
                End If

                '実行予算　合計
                footerRow.TotalYosan = footerRow.ZairyohiYosan + footerRow.RomuhiYosan + footerRow.GaichuhiYosan + footerRow.KeihiYosan

                ' The total budget is the sum of the four category budgets already stored on the
                ' row. Only a zero sum takes the zero branch.
                If footerRow.TotalYosan = 0 Then
                    footerRow.TotalYosanJissekiSagaku = 0
                    footerRow.TotalYosanShokaRate = 0
                Else
                    ' The total difference adds the four category differences. A category whose
                    ' budget is zero contributes 0 here even if it has a balance.
                    footerRow.TotalYosanJissekiSagaku = footerRow.ZairyohiYosanJissekiSagaku + footerRow.RomuhiYosanJissekiSagaku + footerRow.GaichuhiYosanJissekiSagaku + footerRow.KeihiYosanJissekiSagaku
                    ' The total rate is total balance over total budget, not an average of the
                    ' four rates. Example: budgets 100,000 and 50,000 with balances 50,000 and 0
                    ' give (50,000 / 150,000 × 100) = 33.33, not 25.
                    footerRow.TotalYosanShokaRate = Math.RoundDown(CDec((.ZairyohiZandaka + .RomuhiZandaka + .GaichuhiZandaka + .KeihiZandaka) / footerRow.TotalYosan * 100), 2)
                End If
            End With

            'フッダーデータロウ設定
            footerData.C_ZaiDaichoFooter.AddC_ZaiDaichoFooterRow(footerRow)

        Next
        ' 情報を取得できた場合
        If outputData.DaichoMeisaiDs.C_ZaiDaichoMeisai.Count > 0 Then

            ' The flag depends only on ledger detail rows. Headers and footers are still attached
            ' when there are none.
            outputData.OutputDataFlg = True

        Else
            outputData.OutputDataFlg = False

        End If

        'ヘッダーデータセット設定
        outputData.DaichoHeaderDs = headerData

        'フッダーデータセット設定
        outputData.DaichoFooterDs = footerData

        '消費税表示情報を設定
        outputData.OutputKazeiKbnInfo = outputJigyoNendo.GetOutputKazeiKbnInfo(outputData.OutputStyleDs.M_ZaiOutputStyle(0).DaichoShohizeiInfoOutputKbn, outputData.OutputStyleDs.M_ZaiOutputStyle(0).DaichoKazeiKbnOutputKbn, True, komonsakiInfoData.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn, komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn, dataInfo.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn, 40, isGetShohizeiInfoJodan, True)


        ' 事務所名称をデータセットへセット

        outputData.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

        'リソースの開放
        jimushoInfoData.Dispose()
        ' The locally fetched data sets are released once their values have been copied into
        ' outputData or used above.
        komonsakiInfoData.Dispose()
        dataInfo.Dispose()
        bumoninfoData.Dispose()
        resultyosanData.Dispose()
        resultyosoData.Dispose()
        headerData.Dispose()
        footerData.Dispose()

        'リターンコードの設定
        Return outputData

    End Function
#End Region

End Class
