' Builds the data for a per-project management report that splits each month into an in-progress
' section and a completed section, with header rows, detail rows, department subtotals and grand
' totals. CreateReportData first loads the lookups the later steps read into one
' ZaiPjKanriCreatetData holder: basic settings, report wording, account rows, project and
' department info, balances, budgets and the fiscal-period months. It then expands the project
' rows into one status row per month and builds two header rows per month. Next it walks the
' sorted status rows to emit detail rows, adding each into running subtotal and total rows.
' Amounts are summed and rates computed in full yen, and any thousand-yen conversion happens only
' when a row is added to the table.
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' Keeps no state of its own between calls; all per-report data travels through a
''' ZaiPjKanriCreatetData instance passed into each private step.
''' </summary>
Public Class ZaiPjKanriOutputCreateLogic
	Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

	''' <summary>
	''' Holds everything read from the data layer for one report so the private builders can share
	''' it; each property is set once in CreateReportData before any builder runs.
	''' </summary>
	Private Class ZaiPjKanriCreatetData
		Friend Property BasicInfoDs As ZaiBasicInfoData
		Friend Property ChohyoNameDs As ZaiProjectChohyoNameData
           Friend Property PjInfoDs As CZaiProjectBumonInfoData
           Friend Property PjZandakaDs As CZaiProjectGokeiZandakaData
		Friend Property PjYosanData As CZaiProjectYosanTotalData
           Friend Property OutputJigyoNendo As Zai.Fw2.Data.ZaiFw2OutputJigyoNendoInfoData
           Friend Property UkeirekinKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
           Friend Property ShishutsukinKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
           Friend Property MishunyukinKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
           ''' <summary>
           ''' Stays Nothing when no row exists for the related receivable element;
           ''' GetKamokuZandakaNoRec then contributes zero instead of failing.
           ''' </summary>
           Friend Property KankeiMishunyukinKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
           Friend Property JunUriageKamoku As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
           Friend Property TokiSeizoGenkaKamoku As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
	End Class

	Public Sub New()
	End Sub

	Public Function CreateReportData(ByVal userContext As UserContextData, _
	  ByVal kanriInputData As ZaiPjCommonInputData) As ZaiPjKanriOutputResultData

		Dim kanriOutputData As New ZaiPjKanriOutputResultData
		Dim creatBaseData As New ZaiPjKanriCreatetData

           Dim outputCommonLogic As Zai.Fw2.BusinessLogic.ZaiFw2OutputCommonLogic

		' 基本情報
           Dim zaiBaseDac As New Zai.Fw.DataAccess.ZaiBasicInfoDac
		' Only row 0 of this data is read later, for BumonKanriShiyoKbn, so at least one row is
		' expected.
		creatBaseData.BasicInfoDs = zaiBaseDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		' プロジェクト工事名称設定マスター情報
           Dim chohyoNameDac As New Zai.Fw.DataAccess.ZaiProjectChohyoNameDac
		' CreateProjectHeader and CreateProjectHeaderRow read row 0 of this table for the report
		' wording, so it must hold at least one row.
		creatBaseData.ChohyoNameDs = chohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

           ' Each account lookup below takes row 0 of its result, so those elements are required
           ' to exist; only the related receivable is treated as optional.
           Dim kanjoKamokuLogic As New Zai.Fw.BusinessLogic.ZaiFwKanjoKamokuLogic

		' 未成工事受入金
           creatBaseData.UkeirekinKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "MiseiKojiUkeirekin").M_ZaiKanjoKamoku(0)
		' 未成工事支出金
           creatBaseData.ShishutsukinKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "MiseiKojiShisyutsukin").M_ZaiKanjoKamoku(0)
		' 完成工事未収入金
           creatBaseData.MishunyukinKamoku = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KanseiKojiMishunyukin").M_ZaiKanjoKamoku(0)
           ' 関係完成工事未収入金
           Dim relatedMishunyukinData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KankeiKanseiKojiMishunyukin")

           ' Checks both a missing dataset and an empty table so the optional account never
           ' reaches an index into no rows.
           If relatedMishunyukinData Is Nothing OrElse relatedMishunyukinData.M_ZaiKanjoKamoku.Count = 0 Then
               creatBaseData.KankeiMishunyukinKamoku = Nothing
           Else
               creatBaseData.KankeiMishunyukinKamoku = relatedMishunyukinData.M_ZaiKanjoKamoku(0)
           End If

           Dim gokeiKamokuLogic As New Zai.Fw.BusinessLogic.ZaiFwGokeiKamokuLogic

		' 純売上
           creatBaseData.JunUriageKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage").M_ZaiGokeiKamoku(0)
		' 当期製造原価
           creatBaseData.TokiSeizoGenkaKamoku = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka").M_ZaiGokeiKamoku(0)
           ' プロジェクト情報
           Dim pjInfoDac As New Zai.Pj.DataAccess.ZaiPjBasicInfoResultDac
           ' Project and department rows within the requested code ranges; every later step is
           ' driven by these rows, and detail rows look them up again by BumonNaibuID.
           creatBaseData.PjInfoDs = pjInfoDac.SelectProjectBumonInfo(userContext, "0", "0", kanriInputData.FromProjectCode, kanriInputData.ToProjectCode, kanriInputData.FromBumonCode, kanriInputData.ToBumonCode, False, Nothing, Nothing, 0)

           ' プロジェクト部門別残高情報
           Dim pjZandakaDac As New Zai.Pj.DataAccess.ZaiPjZandakaResultDac
           ' Balances per department and account, with an opening balance and one Zandaka column
           ' per month, read by GetKamokuZandaka.
           creatBaseData.PjZandakaDs = pjZandakaDac.SelectData(userContext, kanriInputData.KiKbn, True, kanriInputData.KessanShiwake, True, False, kanriInputData.FromProjectCode, kanriInputData.ToProjectCode, Nothing, Nothing, 0)

           ' Budget totals are loaded without a project filter; CreateProjectMeisaiRow finds each
           ' department's row by BumonNaibuID.
           Dim pjYosanDac As New Zai.Pj.DataAccess.ZaiPjYosanResultDac
		' プロジェクト部門別実行予算情報
           creatBaseData.PjYosanData = pjYosanDac.SelectInfoPjYosanTotal(userContext, Nothing, Nothing, 0)

           ' The fiscal-year dates and the per-month period rows fetched here feed the header
           ' dates and the remaining-days counts.
           outputCommonLogic = New Zai.Fw2.BusinessLogic.ZaiFw2OutputCommonLogic
		' 事業年度、月数データの取得
           creatBaseData.OutputJigyoNendo = outputCommonLogic.GetOutputJigyoNendo(userContext, NullReplace.NInt(kanriInputData.KiKbn))

           ' 帳票出力スタイル
           Dim OutputStyleDac As New Zai.Fw.DataAccess.ZaiOutputStyleDac
           kanriOutputData.OutputStyleDs = OutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

		' プロジェクトステータスの作成
           Dim pjStatus As CZaiProjectStatusData = CreateProjectStatus(kanriInputData, creatBaseData)
           ' Makes the Select filter and sort in CreateProjectMeisai compare the code strings
           ' case-sensitively.
           pjStatus.C_ZaiProjectStatus.CaseSensitive = True

           ' ヘッダーの作成
		kanriOutputData.KanriHeaderDs = CreateProjectHeader(kanriInputData, creatBaseData)

		' 明細データの作成（集計含む）
           kanriOutputData.KanriMeisaiDs = CreateProjectMeisai(kanriInputData, creatBaseData, pjStatus)

           ' OutputDataFlg is set only when at least one detail, subtotal or total row was
           ' produced; otherwise it is left unchanged.
           If kanriOutputData.KanriMeisaiDs.C_ZaiKanriMeisai.Rows.Count <> 0 Then
               kanriOutputData.OutputDataFlg = True
           End If

		Return kanriOutputData

	End Function

       ''' <summary>
       ''' Expands each project and department row into one status row per month from FromTsukisu to
       ''' ToTsukisu, so 3 departments over months 1 to 12 give 36 rows. The flags on each row
       ''' decide which section and which grouping it falls into in CreateProjectMeisai.
       ''' </summary>
       Private Function CreateProjectStatus(ByVal kanriInputData As ZaiPjCommonInputData, _
      ByVal creatBaseData As ZaiPjKanriCreatetData) As CZaiProjectStatusData

           Dim pjStatusDs As New CZaiProjectStatusData

           For Each bRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In creatBaseData.PjInfoDs.C_ZaiProjectBumonInfo.Rows
               For tsukisu As Integer = kanriInputData.FromTsukisu To kanriInputData.ToTsukisu
                   Dim pjStatusRow As CZaiProjectStatusData.C_ZaiProjectStatusRow = pjStatusDs.C_ZaiProjectStatus.NewC_ZaiProjectStatusRow
                   Dim kanseiTsukisu As Integer = bRow.KanseiTsukisu
                   pjStatusRow.Tsukisu = tsukisu

                   ' For the Toki period class the completion month is shifted down by 13 before
                   ' comparing; a KanseiTsukisu of 15 becomes 2, so the project counts as in
                   ' progress for month 1 and complete from month 2 on.
                   If kanriInputData.KiKbn = NullReplace.NStr(ZaiFwConst.KiKbn.Toki) Then
                       kanseiTsukisu -= 13
                   End If

                   ' KanseiKbn is True from the completion month onward, which covers every month
                   ' when the shifted value is below FromTsukisu.
                   If kanseiTsukisu > tsukisu Then

                       pjStatusRow.KanseiKbn = False
                   Else
                       pjStatusRow.KanseiKbn = True

                   End If

                   pjStatusRow.ParentBumonNaibuID = bRow.ParentBumonNaibuID
                   pjStatusRow.ParentBumonCode = bRow.ParentBumonCode
                   ' A parent ID of 0 marks a department with no parent; the descending sort on
                   ' this flag later puts such rows after those that have one.
                   If bRow.ParentBumonNaibuID = 0 Then
                       pjStatusRow.ParentBumonActiveKbn = False
                   Else
                       pjStatusRow.ParentBumonActiveKbn = True
                   End If
                   pjStatusRow.BumonNaibuID = bRow.BumonNaibuID
                   pjStatusRow.BumonCode = bRow.BumonCode
                   ' Set when the shifted completion month is below 1, so completion came before
                   ' the first month; KanseiTsukisu 10 under Toki becomes -3 and sets it. A raw
                   ' value of 99 never sets this flag.
                   If bRow.KanseiTsukisu <> 99 AndAlso kanseiTsukisu < 1 Then
                       pjStatusRow.ZenkiIzenKanseiKbn = True
                   Else
                       pjStatusRow.ZenkiIzenKanseiKbn = False
                   End If
                   ' True only in the exact completion month; the Shutsuryoku filters use it to
                   ' show projects completed in that month.
                   If kanseiTsukisu = tsukisu Then
                       pjStatusRow.TogetsuKanseiKbn = True
                   Else
                       pjStatusRow.TogetsuKanseiKbn = False
                   End If

                   pjStatusDs.C_ZaiProjectStatus.Rows.Add(pjStatusRow)
               Next tsukisu
           Next bRow
           Return pjStatusDs
       End Function

	''' <summary>
	''' Adds two header rows per month, first the in-progress section (KanseiKbn False), then the
	''' completed section (KanseiKbn True). Each starts from the shared fields filled by
	''' CreateProjectHeaderRow and then gets its own column captions.
	''' </summary>
	Private Function CreateProjectHeader(ByVal kanriInputData As ZaiPjCommonInputData, _
	  ByVal creatBaseData As ZaiPjKanriCreatetData) As CZaiKanriHeaderData

           Dim headerDs As New CZaiKanriHeaderData
		Dim chohyoNameRow As ZaiProjectChohyoNameData.M_ZaiProjectChohyoNameRow

		' Row 0 of the report-name master supplies the title and caption words for both sections.
		chohyoNameRow = creatBaseData.ChohyoNameDs.M_ZaiProjectChohyoName.Item(0)

		For tsukisu As Integer = kanriInputData.FromTsukisu To kanriInputData.ToTsukisu

               ''''上段（未成工事部分）''''
			Dim headerRow As CZaiKanriHeaderData.C_ZaiKanriHeaderRow = headerDs.C_ZaiKanriHeader.NewC_ZaiKanriHeaderRow

			headerRow = CreateProjectHeaderRow(headerRow, tsukisu, kanriInputData, creatBaseData)

			' 未成工事部分の行設定
			headerRow.KanseiKbn = False
			headerRow.ChohyoTitle = "未成" & Trim(chohyoNameRow.ChohyoNameKanseiKanri)
			headerRow.EndDate1 = chohyoNameRow.WordNameShuryo
			headerRow.EndDate2 = "予定年月日"
			headerRow.ZanKokiDays1 = "残工期"
			headerRow.UkeoiKingakuUriagedaka = "請負金額"
               ' In-progress captions use the display names of the received and expended accounts;
               ' the completed section below uses the receivable account and the master's sales
               ' and cost captions.
               headerRow.UkeireKinMishunyuKin = creatBaseData.UkeirekinKamoku.HyojiName
               headerRow.ShishutsuKinSeizoGenka = creatBaseData.ShishutsukinKamoku.HyojiName
               headerRow.JikkoYosanZanUriageSorieki = "実行予算残高"
               headerRow.ShokaRateRiekiRate = "予算消化率"
               headerRow.HiritsuBunbo = creatBaseData.ShishutsukinKamoku.HyojiName

			headerDs.C_ZaiKanriHeader.Rows.Add(headerRow)

               ''''下段（完成工事部分）''''
			headerRow = headerDs.C_ZaiKanriHeader.NewC_ZaiKanriHeaderRow

			headerRow = CreateProjectHeaderRow(headerRow, tsukisu, kanriInputData, creatBaseData)

			' 完成工事部分の行設定
			headerRow.KanseiKbn = True
			headerRow.ChohyoTitle = "完成" & Trim(chohyoNameRow.ChohyoNameKanseiKanri)
			headerRow.EndDate1 = "完成"
			headerRow.EndDate2 = "年月日"
			headerRow.ZanKokiDays1 = "工期"
			headerRow.UkeoiKingakuUriagedaka = chohyoNameRow.ColumnNameUriageDaka
               headerRow.UkeireKinMishunyuKin = creatBaseData.MishunyukinKamoku.HyojiName
			headerRow.ShishutsuKinSeizoGenka = chohyoNameRow.ColumnNameSeizoGenka
			headerRow.JikkoYosanZanUriageSorieki = chohyoNameRow.ColumnNameUriageSoRieki
               headerRow.ShokaRateRiekiRate = "総利益率"
               headerRow.HiritsuBunbo = chohyoNameRow.ColumnNameSeizoGenka

			headerDs.C_ZaiKanriHeader.Rows.Add(headerRow)
		Next tsukisu
		Return headerDs
	End Function

	''' <summary>
	''' Fills the fields both header sections share: the period dates, the submission era, year and
	''' month from the month's period row, the start caption, the amount unit and the month label.
	''' </summary>
	Private Function CreateProjectHeaderRow(ByVal hRow As CZaiKanriHeaderData.C_ZaiKanriHeaderRow, _
	  ByVal tsukisu As Integer, ByVal kanriInputData As ZaiPjCommonInputData, _
	  ByVal creatBaseData As ZaiPjKanriCreatetData) As CZaiKanriHeaderData.C_ZaiKanriHeaderRow

           Dim KikanRow As Zai.Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow
           Dim chohyoNameRow As ZaiProjectChohyoNameData.M_ZaiProjectChohyoNameRow

           ' FindByKiKbnTsukisu looks up the period row by its key; the fields read from KikanRow
           ' below need such a row for every month in the requested range.
           KikanRow = creatBaseData.OutputJigyoNendo.OutputTsukisuData.C_ZaiOutputTsukisu.FindByKiKbnTsukisu(NullReplace.NInt(kanriInputData.KiKbn), tsukisu)

		chohyoNameRow = creatBaseData.ChohyoNameDs.M_ZaiProjectChohyoName.Item(0)

		hRow.Tsukisu = tsukisu

           hRow.FromJigyoNendoEra = creatBaseData.OutputJigyoNendo.FromJigyoNendoEra
           hRow.FromJigyoNendoYear = creatBaseData.OutputJigyoNendo.FromJigyoNendoYear
           hRow.FromJigyoNendoMonth = creatBaseData.OutputJigyoNendo.FromJigyoNendoMonth
           hRow.FromJigyoNendoDay = creatBaseData.OutputJigyoNendo.FromJigyoNendoDay
           hRow.ToJigyoNendoEra = creatBaseData.OutputJigyoNendo.ToJigyoNendoEra
           hRow.ToJigyoNendoYear = creatBaseData.OutputJigyoNendo.ToJigyoNendoYear
           hRow.ToJigyoNendoMonth = creatBaseData.OutputJigyoNendo.ToJigyoNendoMonth
           hRow.ToJigyoNendoDay = creatBaseData.OutputJigyoNendo.ToJigyoNendoDay

           hRow.TeishutsuEra = KikanRow.KikanToEra
           hRow.TeishutsuYear = KikanRow.KikanToYear
           hRow.TeishutsuMonth = KikanRow.KikanToMonth

           hRow.StartDate1 = chohyoNameRow.WordNameKaishi
           hRow.StartDate2 = "年月日"
           hRow.ZanKokiDays2 = "日数"

           ' HiritsuBunshi is the received account name in both sections, while HiritsuBunbo is
           ' set per section by the caller.
           hRow.HiritsuBunshi = creatBaseData.UkeirekinKamoku.HyojiName

           ' KingakuTanni "0" labels amounts in yen and other values in thousand yen;
           ' KingakuTaniCalc divides the amounts by 1000 when the value is "1".
           If kanriInputData.KingakuTanni = "0" Then
               hRow.KingakuTani = "円"
           Else
               hRow.KingakuTani = "千円"
           End If
           ' Month 13 is labelled 決算; any other month shows as its number followed by ヶ, such as
           ' "6ヶ".
           If tsukisu = 13 Then
               hRow.OutputTsukisu = "決算"
           Else
               hRow.OutputTsukisu = tsukisu.ToString & "ヶ"
           End If

		Return hRow
	End Function

	''' <summary>
	''' Builds the detail rows in sorted status order, inserting a department subtotal when a
	''' parent-department group ends and a grand total when the month or section ends. Three rows
	''' are in play: mRow is the current detail, bRow accumulates the current parent-department
	''' group and tRow the current month and section; each is replaced by a fresh row after it is
	''' added.
	''' </summary>
	Private Function CreateProjectMeisai(ByVal kanriInputData As ZaiPjCommonInputData, _
	  ByVal creatBaseData As ZaiPjKanriCreatetData, ByVal pjStatus As CZaiProjectStatusData) As CZaiKanriMeisaiData

		Dim baseWhereJoken As String
           Dim kanseiJoken As String

		' Shutsuryoku "0" keeps in-progress rows only, and "1" keeps completed rows only, narrowed
		' to those completed in that very month when SakuhyotsukiKanPj is set.
		Select Case kanriInputData.Shutsuryoku
			Case "0"
				baseWhereJoken = "KanseiKbn = False"
			Case "1"
				If kanriInputData.SakuhyotsukiKanPj = False Then
					baseWhereJoken = "KanseiKbn = True"
				Else
					baseWhereJoken = "TogetsuKanseiKbn = True"
				End If
			' Any other value keeps every row, or with SakuhyotsukiKanPj only in-progress rows
			' plus those completed in that month; an empty filter string makes Select return all
			' rows.
			Case Else
				If kanriInputData.SakuhyotsukiKanPj = False Then
					baseWhereJoken = ""
				Else
					baseWhereJoken = "KanseiKbn = False OR TogetsuKanseiKbn = True"
				End If
		End Select

           ' The group breaks below depend on this order: by month, in-progress before completed,
           ' rows with a parent department before those without, then by parent and department
           ' code.
           kanseiJoken = "Tsukisu, KanseiKbn, ParentBumonActiveKbn DESC, ParentBumonCode, BumonCode"
           Dim pjStatusRows() As CZaiProjectStatusData.C_ZaiProjectStatusRow = pjStatus.C_ZaiProjectStatus.Select(baseWhereJoken, kanseiJoken)

           Dim meisaiDs As New CZaiKanriMeisaiData
           Dim bRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow = meisaiDs.C_ZaiKanriMeisai.NewC_ZaiKanriMeisaiRow
           Dim tRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow = meisaiDs.C_ZaiKanriMeisai.NewC_ZaiKanriMeisaiRow
           Dim mRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow = meisaiDs.C_ZaiKanriMeisai.NewC_ZaiKanriMeisaiRow

		For i As Integer = 0 To pjStatusRows.Length - 1

               ' pjInfoRow supplies dates, amounts and names; the subtotal and total builders
               ' reuse the one from the last row of their group.
               Dim pjInfoRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow = creatBaseData.PjInfoDs.C_ZaiProjectBumonInfo.FindByBumonNaibuID(pjStatusRows(i).BumonNaibuID)

               ' The month's period row supplies KikanTo, the end of that month's period, for the
               ' remaining-days count.
               Dim KikanRow As Zai.Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow = creatBaseData.OutputJigyoNendo.OutputTsukisuData.C_ZaiOutputTsukisu.FindByKiKbnTsukisu(NullReplace.NInt(kanriInputData.KiKbn), pjStatusRows(i).Tsukisu)

			mRow = CreateProjectMeisaiRow(mRow, pjStatusRows(i), pjInfoRow, creatBaseData)

               ' In-progress section: amounts are the contract value and balances up to that
               ' month, and the day count is what remains until the planned end.
               If pjStatusRows(i).KanseiKbn = False Then
                   mRow.ShuryoDate = FormatDate(pjInfoRow.NShuryoDate)

                   If KikanRow.IsKikanToNull OrElse pjInfoRow.IsShuryoDateNull Then
                       mRow.NKokiDays = System.DBNull.Value
                   Else
                       ' Days from period end to planned end date, so 10 when ShuryoDate is ten
                       ' days after KikanTo, and negative once the planned end has passed.
                       mRow.KokiDays = NullReplace.NInt(DateDiff(DateInterval.Day, KikanRow.KikanTo, pjInfoRow.ShuryoDate))
                   End If
                   mRow.UkeoiJissekiSai = ""
                   mRow.UkeoiKingakuUriagedaka = pjInfoRow.UkeoiGaku

                   ' Cost for this section is the current-period manufacturing cost plus the
                   ' expended balance, so 200 and 300 give 500.
                   mRow.UkeireKinMishunyuKin = mRow.UkeireKin
                   mRow.ShishutsuKinSeizoGenka = mRow.TokiSeizogenka + mRow.Shishutsukin

                   ' With no budget, the remaining budget shows as zero rather than a negative
                   ' cost; otherwise a budget of 1000 against a cost of 500 leaves 500.
                   If mRow.JikkoYosan = 0 Then
                       mRow.JikkoYosanZanUriageSorieki = System.Decimal.Zero
                   Else
                       mRow.JikkoYosanZanUriageSorieki = mRow.JikkoYosan - mRow.ShishutsuKinSeizoGenka
                   End If
               Else
                   Dim combineFlg As Boolean

                   ' combineFlg is False only when neither SakuhyotsukiKanPj nor ZenkiKanPjHiyo is
                   ' set and the project completed before the first month; such rows then show
                   ' only the movement since the opening balance.
                   If kanriInputData.SakuhyotsukiKanPj = False AndAlso kanriInputData.ZenkiKanPjHiyo = False AndAlso pjStatusRows(i).ZenkiIzenKanseiKbn = True Then
                       combineFlg = False
                   Else
                       combineFlg = True
                   End If

                   ' Completed section: the end date is the completion date and the day count is
                   ' the full term from start to completion.
                   mRow.ShuryoDate = FormatDate(pjInfoRow.NKanseiDate)
                   If pjInfoRow.IsKaishiDateNull OrElse pjInfoRow.IsKanseiDateNull Then
                       mRow.NKokiDays = System.DBNull.Value
                   Else
                       mRow.KokiDays = NullReplace.NInt(DateDiff(DateInterval.Day, pjInfoRow.KaishiDate, pjInfoRow.KanseiDate))
                   End If

                   ' Subtracting the opening balance (month 0) of net sales leaves the in-period
                   ' amount: 5000 to date with 3000 at the opening gives 2000.
                   If combineFlg = False Then
                       mRow.UkeoiKingakuUriagedaka = mRow.JunUriagedaka - GetKamokuZandaka(creatBaseData.PjZandakaDs, pjStatusRows(i).BumonNaibuID, creatBaseData.JunUriageKamoku.GokeiNaibuID, 0)
                   Else
                       mRow.UkeoiKingakuUriagedaka = mRow.JunUriagedaka
                   End If
                   ' The contract mismatch note compares against the full net sales figure, not
                   ' the adjusted one above.
                   If pjInfoRow.UkeoiGaku = mRow.JunUriagedaka Then
                       mRow.UkeoiJissekiSai = ""
                   Else
                       mRow.UkeoiJissekiSai = "請負と異なる"
                   End If

                   ' Receivables are the month's balance of the completed-work receivable plus the
                   ' related receivable, which adds zero when that account is absent.
                   mRow.UkeireKinMishunyuKin = GetKamokuZandaka(creatBaseData.PjZandakaDs, pjStatusRows(i).BumonNaibuID, creatBaseData.MishunyukinKamoku.KamokuNaibuID, pjStatusRows(i).Tsukisu) + GetKamokuZandakaNoRec(creatBaseData.PjZandakaDs, creatBaseData.KankeiMishunyukinKamoku, pjStatusRows(i).BumonNaibuID, pjStatusRows(i).Tsukisu)

                   ' The same opening-balance adjustment is applied to manufacturing cost, so
                   ' sales and cost cover the same span.
                   If combineFlg = False Then
                       mRow.ShishutsuKinSeizoGenka = mRow.TokiSeizogenka - GetKamokuZandaka(creatBaseData.PjZandakaDs, pjStatusRows(i).BumonNaibuID, creatBaseData.TokiSeizoGenkaKamoku.GokeiNaibuID, 0)
                   Else
                       mRow.ShishutsuKinSeizoGenka = mRow.TokiSeizogenka
                   End If

                   ' Gross profit for the completed section is the shown sales less the shown
                   ' cost.
                   mRow.JikkoYosanZanUriageSorieki = mRow.UkeoiKingakuUriagedaka - mRow.ShishutsuKinSeizoGenka

			End If

               ' Rates are computed before MeisaiAdd converts units, so they use full-yen amounts.
               mRow = MeisaiRateCalc(mRow)

               ' The detail is added into both running rows while still in yen; each subtotal or
               ' total is converted once when it is added, instead of summing already-truncated
               ' thousands.
               tRow = GokeiRowCalc(mRow, tRow)
               bRow = GokeiRowCalc(mRow, bRow)

			' MeisaiAdd converts units on this same row object and appends it, so mRow is replaced
			' with a fresh row next instead of being reused.
			meisaiDs = MeisaiAdd(meisaiDs, mRow, kanriInputData.KingakuTanni)

               mRow = meisaiDs.C_ZaiKanriMeisai.NewC_ZaiKanriMeisaiRow
               ' Department subtotals are produced only when the basic settings enable department
               ' management.
               If creatBaseData.BasicInfoDs.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = True Then
                   ' The subtotal is held back while the next row has the same month, section and
                   ' parent ID; Continue For also skips the total check, which could not fire then
                   ' because month and section match.
                   If i <> pjStatusRows.Length - 1 AndAlso pjStatusRows(i).Tsukisu = pjStatusRows(i + 1).Tsukisu Then
                       If pjStatusRows(i).KanseiKbn <> pjStatusRows(i + 1).KanseiKbn OrElse _
                         pjStatusRows(i).ParentBumonNaibuID <> pjStatusRows(i + 1).ParentBumonNaibuID Then
                       Else
                           Continue For
                       End If
                   End If

                   ' Emits the subtotal for the group just ended and starts a fresh accumulator.
                   meisaiDs = CreateBumonKei(meisaiDs, bRow, pjInfoRow, pjStatusRows(i), kanriInputData)
                   bRow = meisaiDs.C_ZaiKanriMeisai.NewC_ZaiKanriMeisaiRow

               End If
               ' The grand total closes on the last row or when the next row changes month or
               ' section, so each month gets at most one total for in-progress rows and one for
               ' completed rows.
               If i = pjStatusRows.Length - 1 OrElse _
                 pjStatusRows(i).Tsukisu <> pjStatusRows(i + 1).Tsukisu OrElse _
                 pjStatusRows(i).KanseiKbn <> pjStatusRows(i + 1).KanseiKbn Then
                   meisaiDs = CreateTotalKei(meisaiDs, tRow, pjInfoRow, pjStatusRows(i), kanriInputData)
                   tRow = meisaiDs.C_ZaiKanriMeisai.NewC_ZaiKanriMeisaiRow
               End If
           Next i

		Return meisaiDs
	End Function

	''' <summary>
	''' Fills the fields common to both sections of a detail row: keys, names, budget, start date,
	''' the four account balances for the row's month and the planned profit. CreateProjectMeisai
	''' then combines these balances according to the row's section.
	''' </summary>
	Private Function CreateProjectMeisaiRow(ByVal mRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow, _
	  ByVal psRow As CZaiProjectStatusData.C_ZaiProjectStatusRow, ByVal pjInfoRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow, _
         ByVal creatBaseData As ZaiPjKanriCreatetData) As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow

           mRow.Tsukisu = psRow.Tsukisu
           mRow.KanseiKbn = psRow.KanseiKbn
           ' MeisaiKind 1 marks a detail row; CreateBumonKei uses 2 and CreateTotalKei 3.
           mRow.MeisaiKind = 1

           mRow.ParentBumonNaibuID = psRow.ParentBumonNaibuID

           mRow.BumonCode = pjInfoRow.BumonCode
           mRow.BumonName = pjInfoRow.BumonName

           ' Expects a budget row for every department shown.
           mRow.JikkoYosan = creatBaseData.PjYosanData.C_ZaiProjectYosanTotal.FindByBumonNaibuID(psRow.BumonNaibuID).JikkoYosanGaku

           mRow.KaishiDate = FormatDate(pjInfoRow.NKaishiDate)

           mRow.UkeireKin = GetKamokuZandaka(creatBaseData.PjZandakaDs, psRow.BumonNaibuID, creatBaseData.UkeirekinKamoku.KamokuNaibuID, _
                          psRow.Tsukisu)

           mRow.Shishutsukin = GetKamokuZandaka(creatBaseData.PjZandakaDs, psRow.BumonNaibuID, creatBaseData.ShishutsukinKamoku.KamokuNaibuID, _
                          psRow.Tsukisu)

           mRow.JunUriagedaka = GetKamokuZandaka(creatBaseData.PjZandakaDs, psRow.BumonNaibuID, creatBaseData.JunUriageKamoku.GokeiNaibuID, _
                          psRow.Tsukisu)

           mRow.TokiSeizogenka = GetKamokuZandaka(creatBaseData.PjZandakaDs, psRow.BumonNaibuID, creatBaseData.TokiSeizoGenkaKamoku.GokeiNaibuID, _
                          psRow.Tsukisu)

           ' Planned profit is the contract amount less the budget, so 1200 - 1000 = 200, and zero
           ' when no budget is set.
           If mRow.JikkoYosan = System.Decimal.Zero Then
               mRow.KiboRiekiGaku = System.Decimal.Zero
           Else
               mRow.KiboRiekiGaku = pjInfoRow.UkeoiGaku - mRow.JikkoYosan
           End If

           Return mRow
       End Function
       ''' <summary>
       ''' Wraps GetKamokuZandaka for an account row that may be Nothing, returning Nothing, which
       ''' as a Decimal is zero.
       ''' </summary>
       Private Function GetKamokuZandakaNoRec(ByVal pjZandakaData As CZaiProjectGokeiZandakaData, ByVal KanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow, ByVal bumonNaibuID As Integer, ByVal tsukisu As Integer) As Decimal

           If KanjoKamokuRow Is Nothing Then
               Return Nothing
           End If
           Return GetKamokuZandaka(pjZandakaData, bumonNaibuID, KanjoKamokuRow.KamokuNaibuID, tsukisu)
       End Function

       ''' <summary>
       ''' Returns one account's balance for one department: the opening balance for month 0, or the
       ''' Zandaka column for months 1 upward, such as Zandaka13 for month 13. Returns zero (Nothing
       ''' as Decimal) when no row matches, and reads only the first match.
       ''' </summary>
       Private Function GetKamokuZandaka(ByVal pjZandakaData As CZaiProjectGokeiZandakaData, _
           ByVal bumonNaibuID As Integer, ByVal kamokuNaibuID As Integer, ByVal tsukisu As Integer) As Decimal

           ' Both account IDs and total-account IDs are matched against the GokeiNaibuID column;
           ' the IDs are integers, so they go into the filter without quoting.
           Dim whereJoken As String = "BumonNaibuID = " & bumonNaibuID & " And GokeiNaibuID = " & kamokuNaibuID
           Dim zandakaRows() As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow = pjZandakaData.C_ZaiProjectGokeiZandaka.Select(whereJoken)

           If zandakaRows.Length = 0 Then
               Return Nothing
           End If

           If tsukisu = 0 Then
               Return zandakaRows(0).KishuZandaka
           Else
               Return NullReplace.NDec(zandakaRows(0).Item("Zandaka" & tsukisu))
           End If

	End Function

	''' <summary>
	''' Formats a date as Japanese-era text: era symbol, then the year right-aligned to two
	''' characters or 元 for the first year, then month and day each right-aligned to two characters
	''' and separated by dots. Year 5, month 4, day 1 give the symbol followed by " 5. 4. 1"; DBNull
	''' gives an empty string.
	''' </summary>
	Private Function FormatDate(ByVal targetDate As Object) As String

           If targetDate Is System.DBNull.Value Then
               Return ""
           Else
               Dim dateUtil As New DateUtil
               Dim targetDateEra As JapaneseEra = dateUtil.ToJapaneseEra(CDate(targetDate))

               Return String.Format("{0}{1}.{2,2}.{3,2}", targetDateEra.Symbol, If(targetDateEra.Year = 1, "元", String.Format("{0,2}", targetDateEra.Year)), targetDateEra.Month, targetDateEra.Day)
           End If

	End Function

	''' <summary>
	''' Adds each amount of the detail row into the accumulator row and returns it; rates and text
	''' fields are left for the subtotal or total builder to set.
	''' </summary>
	Private Function GokeiRowCalc(ByVal mRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow, _
	  ByVal cRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow) As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow

		cRow.UkeoiKingakuUriagedaka = cRow.UkeoiKingakuUriagedaka + mRow.UkeoiKingakuUriagedaka
		cRow.UkeireKinMishunyuKin = cRow.UkeireKinMishunyuKin + mRow.UkeireKinMishunyuKin
		cRow.JikkoYosan = cRow.JikkoYosan + mRow.JikkoYosan
		cRow.ShishutsuKinSeizoGenka = cRow.ShishutsuKinSeizoGenka + mRow.ShishutsuKinSeizoGenka
		cRow.JikkoYosanZanUriageSorieki = cRow.JikkoYosanZanUriageSorieki + mRow.JikkoYosanZanUriageSorieki
		cRow.KiboRiekiGaku = cRow.KiboRiekiGaku + mRow.KiboRiekiGaku

           cRow.UkeireKin = cRow.UkeireKin + mRow.UkeireKin
           cRow.Shishutsukin = cRow.Shishutsukin + mRow.Shishutsukin
           cRow.JunUriagedaka = cRow.JunUriagedaka + mRow.JunUriagedaka
           cRow.TokiSeizogenka = cRow.TokiSeizogenka + mRow.TokiSeizogenka

		Return cRow
	End Function

	''' <summary>
	''' Finishes a department subtotal row from the accumulated amounts, labels it with the parent
	''' department of the group's last detail row, computes its rates and adds it with unit
	''' conversion.
	''' </summary>
	Private Function CreateBumonKei(ByVal meisaiDs As CZaiKanriMeisaiData, _
	  ByVal bRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow, ByVal pjInfoRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow, _
	  ByVal pjStatusRow As CZaiProjectStatusData.C_ZaiProjectStatusRow, ByVal kanriInputData As ZaiPjCommonInputData) As CZaiKanriMeisaiData

           ' Departments without a parent are grouped together under その他部門計.
           If pjStatusRow.ParentBumonNaibuID = 0 Then
               bRow.BumonName = "その他部門計"
           Else
               bRow.BumonName = pjInfoRow.ParentBumonName
           End If
           bRow.Tsukisu = pjStatusRow.Tsukisu
           bRow.KanseiKbn = pjStatusRow.KanseiKbn
           bRow.MeisaiKind = 2

           bRow.ParentBumonNaibuID = pjStatusRow.ParentBumonNaibuID
           ' The parent code is padded to three characters and set between asterisks, so "12"
           ' becomes "*12 *".
           bRow.BumonCode = "*" & pjInfoRow.ParentBumonCode.PadRight(3) & "*"

           bRow.KaishiDate = ""
           bRow.ShuryoDate = ""
           bRow.NKokiDays = System.DBNull.Value

           bRow = MeisaiRateCalc(bRow)

           meisaiDs = MeisaiAdd(meisaiDs, bRow, kanriInputData.KingakuTanni)

           Return meisaiDs
       End Function

	''' <summary>
	''' Finishes the grand total row for one month and section in the same way, with an empty code
	''' and an indented label.
	''' </summary>
	Private Function CreateTotalKei(ByVal meisaiDs As CZaiKanriMeisaiData, _
	  ByVal tRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow, ByVal pjInfoRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow, _
	  ByVal pjStatusRow As CZaiProjectStatusData.C_ZaiProjectStatusRow, ByVal kanriInputData As ZaiPjCommonInputData) As CZaiKanriMeisaiData

           tRow.Tsukisu = pjStatusRow.Tsukisu
           tRow.KanseiKbn = pjStatusRow.KanseiKbn
           tRow.MeisaiKind = 3

           tRow.ParentBumonNaibuID = pjStatusRow.ParentBumonNaibuID

           tRow.BumonCode = ""
           tRow.BumonName = Space(7) & "総合計"
           tRow.KaishiDate = ""
           tRow.ShuryoDate = ""
           tRow.NKokiDays = System.DBNull.Value

           tRow = MeisaiRateCalc(tRow)

           meisaiDs = MeisaiAdd(meisaiDs, tRow, kanriInputData.KingakuTanni)

           Return meisaiDs
	End Function

	''' <summary>
	''' Sets the three rates from the row's amounts, with different meanings per section; Division
	''' returns zero for a zero divisor, so an empty amount gives a zero rate instead of an error.
	''' </summary>
	Private Function MeisaiRateCalc(ByVal cRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow) As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow

           ' In-progress: the collection rate is received over contract amount, capped at 100; the
           ' consumption rate is cost over budget; Hiritsu is received over cost.
           If cRow.KanseiKbn = False Then

               cRow.KaishuRate = CalculatePercentage(cRow.UkeireKinMishunyuKin, cRow.UkeoiKingakuUriagedaka)

               If cRow.KaishuRate > 100 Then
                   cRow.KaishuRate = 100
               End If

               cRow.ShokaRateRiekiRate = CalculatePercentage(cRow.ShishutsuKinSeizoGenka, cRow.JikkoYosan)
               cRow.Hiritsu = CalculatePercentage(cRow.UkeireKinMishunyuKin, cRow.ShishutsuKinSeizoGenka)

           Else
               ' Completed: the collection rate is the share of sales no longer outstanding, so
               ' receivables of 300 on sales of 1000 give 70; it is zero when there are no sales.
               If cRow.JunUriagedaka = 0 Then
                   cRow.KaishuRate = System.Decimal.Zero
               Else
                   cRow.KaishuRate = RoundDown(100 - (Division(cRow.UkeireKinMishunyuKin, cRow.JunUriagedaka) * 100), 2)

                   ' A negative result, from receivables above sales, is replaced with Nothing,
                   ' the default for the field's type.
                   If cRow.KaishuRate < 0 Then
                       cRow.KaishuRate = Nothing
                   End If
               End If

               ' The profit rate is gross profit over the shown sales, and Hiritsu uses the
               ' received balance rather than receivables.
               cRow.ShokaRateRiekiRate = CalculatePercentage(cRow.JikkoYosanZanUriageSorieki, cRow.UkeoiKingakuUriagedaka)
               cRow.Hiritsu = CalculatePercentage(cRow.UkeireKin, cRow.ShishutsuKinSeizoGenka)

           End If
           Return cRow
       End Function

       ''' <summary>
       ''' Percentage of dividend over divisor: the quotient is scaled by 100 and passed to
       ''' RoundDown with 2 digits, giving zero when the divisor is zero.
       ''' </summary>
       Private Function CalculatePercentage(ByVal dividend As Decimal, _
           ByVal divisor As Decimal) As Decimal

           Dim rate As Decimal
           rate = RoundDown(Division(dividend, divisor) * 100, 2)

           Return rate
       End Function

       ''' <summary>
       ''' Decimal division that yields zero instead of raising an error for a zero divisor.
       ''' </summary>
       Private Function Division(ByVal dividend As Decimal, _
           ByVal divisor As Decimal) As Decimal
           Dim quotient As Decimal
           If divisor = 0 Then
               quotient = System.Decimal.Zero
           Else
               quotient = dividend / divisor
           End If
           Return quotient
       End Function

	''' <summary>
	''' Converts the row's amounts to the chosen unit and appends the row; the row is changed in
	''' place.
	''' </summary>
	Private Function MeisaiAdd(ByVal meisaiDs As CZaiKanriMeisaiData, _
	  ByVal addRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow, ByVal taniKbn As String) As CZaiKanriMeisaiData

		addRow = KingakuTaniCalc(addRow, taniKbn)

		meisaiDs.C_ZaiKanriMeisai.AddC_ZaiKanriMeisaiRow(addRow)

		Return meisaiDs
	End Function

	''' <summary>
	''' For unit "1", each of the ten amount fields is divided by 1000 and passed to RoundDown with
	''' 0 digits; rates and dates are not touched, so they stay based on yen.
	''' </summary>
	Private Function KingakuTaniCalc(ByVal cRow As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow, _
							  ByVal taniKbn As String) As CZaiKanriMeisaiData.C_ZaiKanriMeisaiRow

           If taniKbn = "1" Then

               cRow.UkeoiKingakuUriagedaka = RoundDown(cRow.UkeoiKingakuUriagedaka / 1000, 0)
               cRow.UkeireKinMishunyuKin = RoundDown(cRow.UkeireKinMishunyuKin / 1000, 0)
               cRow.JikkoYosan = RoundDown(cRow.JikkoYosan / 1000, 0)
               cRow.ShishutsuKinSeizoGenka = RoundDown(cRow.ShishutsuKinSeizoGenka / 1000, 0)
               cRow.JikkoYosanZanUriageSorieki = RoundDown(cRow.JikkoYosanZanUriageSorieki / 1000, 0)
               cRow.KiboRiekiGaku = RoundDown(cRow.KiboRiekiGaku / 1000, 0)

               cRow.UkeireKin = RoundDown(cRow.UkeireKin / 1000, 0)
               cRow.Shishutsukin = RoundDown(cRow.Shishutsukin / 1000, 0)
               cRow.JunUriagedaka = RoundDown(cRow.JunUriagedaka / 1000, 0)
               cRow.TokiSeizogenka = RoundDown(cRow.TokiSeizogenka / 1000, 0)

           End If
		Return cRow
	End Function
End Class
