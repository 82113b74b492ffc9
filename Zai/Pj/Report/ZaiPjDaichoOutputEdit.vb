' Prints a ledger report page by page from the data set passed in info.Customize, with up to 16
' detail rows per page. Rows are grouped by department internal ID and month count, and each group
' ends with a footer of budgets, budget-to-actual differences and rates. OutputEdit hands over to
' PrintReport. PrintReport loops through the NEXTPAGE label, opening and closing the form once per
' page. It carries meisaiNo, Page and the previous row's key and date from one page to the next.
Option Explicit On


'******************************************************************************
'＜クラス説明＞
'　帳票出力データセットクラス
'
'******************************************************************************
Public Class ZaiPjDaichoOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

    ''' <summary>
    ''' Form ID passed to FormOpen on every page pass.
    ''' </summary>
    Private Const FORM As String = "ZaiPjDaichoOutputEdit" '帳票ID

#Region "出力項目の編集"


    ''' <summary>
    ''' 出力項目の編集
    ''' </summary>
    ''' <param name="Report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As Framework.Report.Engine.EngineBase _
                                  , ByVal info As Framework.Report.Engine.OutputInfoItem)

        '帳票出力
        If Not info.Customize Is Nothing Then
            ' Output is skipped when Customize is Nothing; otherwise PrintReport casts it with
            ' DirectCast, so it must be a ZaiPjDaichoOutputResultData.
            Me.PrintReport(Report, info)
        End If

    End Sub

#End Region

#Region "帳票出力"


    ''' <summary>
    ''' 帳票出力
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="info"></param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As Framework.Report.Engine.EngineBase _
                        , ByVal info As Framework.Report.Engine.OutputInfoItem)
        '帳票データ取得
        Dim rptData As Zai.Pj.Data.ZaiPjDaichoOutputResultData = DirectCast(info.Customize, Zai.Pj.Data.ZaiPjDaichoOutputResultData)

        '決議日で出力するかどうかフラグ
        Dim denshiChoboShiyoKbn As Boolean = rptData.DenshiChoboShiyoKbn

        '帳票項目制御テーブル:伝票番号申請区分の設定
        Dim DenpyobangoOutputKbn As String
        ' Only the first output-style row is read; the flag chooses layer set "A,B,D" when True
        ' and "A,C,D" when False, applied by LayerSet on every page.
        If rptData.OutputStyleDs.M_ZaiOutputStyle(0).DaichoKamokuCodeOutputKbn Then
            DenpyobangoOutputKbn = "A,B,D"
        Else
            DenpyobangoOutputKbn = "A,C,D"
        End If

        ' Together with BumonNaibuID, this holds the group key of the most recently printed entry,
        ' which is compared with the next entry to detect a group break.
        Dim Tsukisu As Integer   '対象月数
        Dim BumonNaibuID As Integer '対象部門内部ID
        ' One-based row slot on the current page, embedded in field names such as "DenpyoDate(3)";
        ' slot 1 also triggers the header.
        Dim Preview_Kei As Integer '明細行
        ' Set when the next entry has a different department ID or month count, which makes the
        ' current row the last of its group and forces the footer.
        Dim KeiHyojiKbn As Boolean '計の表示フラグ
        Dim ShosaiFugoKbn As Boolean

        ' Page number printed in the header; it is reset to 1 after each group footer, so
        ' numbering restarts for every group.
        Dim Page As Integer '帳票ページ

        ' Label printed in place of a month count when Tsukisu is 13.
        Const KIJITSU As String = "決算"


        Dim footerRow As Jalnorex.Ixvorio.Zai.Pj.Data.CZaiDaichoFooterData.C_ZaiDaichoFooterRow
        ' Date of the previous printed row, used for the ditto mark; it keeps its value across
        ' page passes.
        Dim DenpyoDate As String

        Dim loopFlag As Boolean = False
        ' Set right after FormOpen so the Finally block closes a form that was opened; it is not
        ' cleared between pages.
        Dim IsReportLayer As Boolean = False '"ReportLayer()"のペア※Finally用
        ' Index of the next entry to print; because it survives the GoTo, each page pass resumes
        ' where the last one stopped.
        Dim meisaiNo As Integer '明細番号

        Page = 1
        ShosaiFugoKbn = False
        KeiHyojiKbn = False

        ' Only "0" disables the sign flag; any other value enables it, and the flag is passed to
        ' every amount formatted with RSetFormat.
        If rptData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn = "0" Then    '詳細符号出力しない
            ShosaiFugoKbn = False
        Else
            ShosaiFugoKbn = True
        End If

NEXTPAGE:
        ' Try/Finally per page, so each opened form is closed even if filling the page throws.
        Try
            'レポートオープン
            report.FormOpen(FORM, True)
            IsReportLayer = True

            'レイヤの設定
            report.LayerSet(DenpyobangoOutputKbn)

            '枠色・背景色の設定
            ColorSetting(report, info, Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst.Category.Detail)

            '帳票ID等のタイトル情報の印刷
            DrawInfo(report, info, info.ClassName, "", 0D, False)

            '項目位置情報の取得
            PositionSetting(report, info, info.ClassName)

            SetBoldAll(report)

            ' Resetting the slot to 1 makes the first row of every page reprint the full header.
            Preview_Kei = 1

            KeiHyojiKbn = False


            ' The loop starts at meisaiNo rather than 0 and normally leaves through one of the
            ' Exit For statements below, one page per pass.
            For j = meisaiNo To rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai.Count - 1
                '基準値の取得
                If meisaiNo = 0 Then

                    ' Runs only for the very first entry of the whole report; both values are
                    ' reassigned after every row before they are compared.
                    BumonNaibuID = rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(j).BumonNaibuID
                    Tsukisu = rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(j).Tsukisu

                End If

                '行数によってタイトル印刷
                If Preview_Kei = 1 Then
                    'タイトルの印刷
                    report.Text("Title_c1", Trim(rptData.ProjectChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameDaicho))
                    report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)        '顧問先ID
                    report.Text("KomonsakiName", UserContext.Komonsaki.Name)          '顧問先名

                    Dim HdRow As Jalnorex.Ixvorio.Zai.Pj.Data.CZaiDaichoHeaderData.C_ZaiDaichoHeaderRow
                    ' The header row is looked up by the current entry's department internal ID,
                    ' so a page shows the header of the department of its first row.
                    HdRow = rptData.DaichoHeaderDs.C_ZaiDaichoHeader.FindByBumonNaibuID(rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(j).BumonNaibuID)

                    report.Text("BumonID", HdRow.ParentBumonCode)       ' 工事ID
                    report.Text("BumonName", HdRow.ParentBumonName)              ' 工事名称

                    'パラメータ表枠
                    report.Text("FromJigyoNendoEra", rptData.OutputJigyoNendoData.FromJigyoNendoEra)    '自事業年度(開始)_元号
                    report.Text("FromJigyoNendoNen", ReplaceGannen(rptData.OutputJigyoNendoData.FromJigyoNendoYear))     '自事業年度(開始)_年
                    report.Text("FromJigyoNendoTsuki", rptData.OutputJigyoNendoData.FromJigyoNendoMonth)   '自事業年度(開始)_月
                    report.Text("FromJigyoNendoHi", rptData.OutputJigyoNendoData.FromJigyoNendoDay)     '自事業年度(開始)_日
                    report.Text("ToJigyoNendoEra", rptData.OutputJigyoNendoData.ToJigyoNendoEra)      '自事業年度(終了)_元号
                    report.Text("ToJigyoNendoNen", ReplaceGannen(rptData.OutputJigyoNendoData.ToJigyoNendoYear))       '自事業年度(終了)_年
                    report.Text("ToJigyoNendoTsuki", rptData.OutputJigyoNendoData.ToJigyoNendoMonth)     '自事業年度(終了)_月
                    report.Text("ToJigyoNendoHi", rptData.OutputJigyoNendoData.ToJigyoNendoDay)       '自事業年度(終了)_日

                    Dim OutputTsukisuRow As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow()
                    ' Filters the month-count table with an expression such as "Tsukisu=3" and
                    ' prints the period end of the first matching row.
                    OutputTsukisuRow = DirectCast(rptData.OutputJigyoNendoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select(String.Format("Tsukisu={0}", rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(j).Tsukisu)), Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())
                    report.Text("TeishutsuEra", OutputTsukisuRow(0).KikanToEra)    '提出期間_元号
                    report.Text("TeishutsuNen", ReplaceGannen(OutputTsukisuRow(0).KikanToYear))     '提出期間_年
                    report.Text("TeishutsuTsuki", OutputTsukisuRow(0).KikanToMonth)   '提出期間_月

                    'ヘッダー表枠
                    Dim Tsukisu_Moji As String
                    ' For example, 13 prints the KIJITSU label, while 3 prints "3ヶ".
                    If rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(j).Tsukisu = 13 Then
                        Tsukisu_Moji = KIJITSU
                    Else
                        Tsukisu_Moji = Framework.Library.NullReplace.NStr(rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(j).Tsukisu) & "ヶ"
                    End If
                    report.Text("Tsukisu", Tsukisu_Moji)       '月数
                    ' Written only with the header, so the number appears once per page.
                    report.Text("Page", Page)   '頁
                    report.Text("PjCode", HdRow.BumonCode)                          '工事コード
                    report.Text("PjName", HdRow.BumonName)                          '工事名称
                    report.Text("Basho", HdRow.ProjectAddress)                   '場所
                    report.Text("HacchushaName", HdRow.Hacchusha)                   '発注者
                    report.Text("UkeoiKingaku", Framework.Library.Strings.RSetFormat(HdRow.UkeoiGaku, "#,###", 19, ShosaiFugoKbn))                  '請負金額
                    report.Text("JikkoYosan", Framework.Library.Strings.RSetFormat(HdRow.JikkoYosan, "#,###", 19, ShosaiFugoKbn))                   '実行予算
                    report.Text("KaishiNenTitle_c1", rptData.ProjectChohyoNameDs.M_ZaiProjectChohyoName(0).WordNameKaishi)
                    report.Text("KaishiGengo", HdRow.KaishiDateEra) '工期（自）元号
                    report.Text("KaishiNen", ReplaceGannen(HdRow.KaishiDateYear))  '工期（自）年
                    report.Text("KaishiTsuki", HdRow.NKaishiDateMonth) '工期（自）月
                    report.Text("KaishiHi", HdRow.NKaishiDateDay) '工期（自）日
                    report.Text("ShuryoNenTitle_c1", rptData.ProjectChohyoNameDs.M_ZaiProjectChohyoName(0).WordNameShuryo)
                    report.Text("ShuryoGengo", HdRow.ShuryoDateEra) '工期（至）元号
                    report.Text("ShuryoNen", ReplaceGannen(HdRow.ShuryoDateYear))  '工期（至）年
                    report.Text("ShuryoTsuki", HdRow.NShuryoDateMonth) '工期（至）月
                    report.Text("ShuryoHi", HdRow.NShuryoDateDay) '工期（至）日
                    report.Text("KazeiKbnHosoku", rptData.OutputKazeiKbnInfo) '課税区分情報

                    '事業所名出力
                    If rptData.OutputStyleDs.M_ZaiOutputStyle(0).DaichoJimushoNameOutputKbn Then
                        ' The office name is printed only when the style flag allows it; otherwise
                        ' the field is left untouched.
                        report.Text("JimushoName", rptData.JimushoName)
                    End If

                    '伝票番号または連番出力
                    report.Visible("lblDenNumber1_c3", Not denshiChoboShiyoKbn)
                    report.Visible("lblDenNumber2_c3", denshiChoboShiyoKbn)
                    report.Visible("lblSerialNumber_c3", denshiChoboShiyoKbn)

                End If

                With rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(j)
                    '年月日表枠
                    If Preview_Kei <> 1 AndAlso (.MeisaiKind > 9 And .MeisaiKind < 20) _
                    AndAlso .OutputDenpyoDate = DenpyoDate Then
                        ' A ditto mark replaces the date only when this is not the page's first
                        ' row, MeisaiKind is between 10 and 19, and the date equals the previous
                        ' row's date.
                        report.Text("DenpyoDate(" & Preview_Kei & ")", "〃")
                    Else
                        ' A date beginning with " 1." has its first three characters replaced, so
                        ' " 1.04.01" prints as "元.04.01"; other dates print as they are.
                        report.Text("DenpyoDate(" & Preview_Kei & ")", If(.OutputDenpyoDate.StartsWith(" 1."), "元." + .OutputDenpyoDate.Substring(3), .OutputDenpyoDate))    '伝票日付
                    End If

                    '伝票番号または連番表枠
                    If rptData.OutputStyleDs.M_ZaiOutputStyle(0).DaichoDenpyoNumberOutputKbn Then
                        ' The same flag that toggled the labels decides whether the number goes to
                        ' DenpyoNumber or to DenpyoNumber2 together with the serial number.
                        If denshiChoboShiyoKbn = False Then
                            report.Text("DenpyoNumber(" & Preview_Kei & ")", .NDenpyoNumber)            '伝票番号
                        Else
                            report.Text("DenpyoNumber2(" & Preview_Kei & ")", .NDenpyoNumber)           '伝票番号2
                            ' The serial number is right-aligned in a width of 6 using the mask
                            ' "######".
                            report.Text("SerialNumber(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.SerialNumber, "######", 6))          '資金元帳連番
                        End If
                    End If

                    report.Text("KanjoKamokuCode(" & Preview_Kei & ")", .JiKamokuCodeChar)     '勘定科目コード

                    ' Removes both half-width and full-width spaces from the display name.
                    Dim KanKamokuName As String = Replace(Replace(.KamokuHyojiName, " ", ""), "　", "")
                    report.Text("KanjoKamokuName(" & Preview_Kei & ")", KanKamokuName)        '勘定科目名
                    ' The same name is written to both fields.
                    report.Text("KanjoKamokuName2(" & Preview_Kei & ")", KanKamokuName)        '勘定科目名

                    report.Text("Tekiyo(" & Preview_Kei & ")", .Tekiyo)                       '摘要

                    If rptData.OutputStyleDs.M_ZaiOutputStyle(0).DaichoShohizeiInfoOutputKbn Then
                        ' The tax class and tax rate fields are filled only when the style flag is
                        ' set.
                        report.Text("KazeiKbn(" & Preview_Kei & ")", .ShohizeiInfoJodan)             '課税区分
                        report.Text("ZeiritsuKbn(" & Preview_Kei & ")", .ShohizeiInfoGedan)          '税区分
                    End If

                    ' For each cost column, a null value is formatted with a mask ending in "#",
                    ' while a non-null value uses a mask ending in "0" and also prints
                    ' JiInvoceAddName beside it.
                    If .IsZairyohiNull() Then
                        report.Text("Zairyohi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Zairyohi, "#,###,###,###,###", 15, ShosaiFugoKbn))
                    Else
                        report.Text("Zairyohi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Zairyohi, "#,###,###,###,##0", 15, ShosaiFugoKbn))      '材料費
                        report.Text("TokureiNameZairyohi(" & Preview_Kei & ")", .JiInvoceAddName)      '材料費
                    End If

                    If .IsRomuhiNull() Then
                        report.Text("Romuhi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Romuhi, "#,###,###,###,###", 15, ShosaiFugoKbn))
                    Else
                        report.Text("Romuhi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Romuhi, "#,###,###,###,##0", 15, ShosaiFugoKbn))          '労務費
                        report.Text("TokureiNameRomuhi(" & Preview_Kei & ")", .JiInvoceAddName)          '労務費
                    End If

                    If .IsGaichuhiNull() Then
                        report.Text("Gaichuhi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Gaichuhi, "#,###,###,###,###", 15, ShosaiFugoKbn))
                    Else
                        report.Text("Gaichuhi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Gaichuhi, "#,###,###,###,##0", 15, ShosaiFugoKbn))        '外注費
                        report.Text("TokureiNameGaichuhi(" & Preview_Kei & ")", .JiInvoceAddName)        '外注費
                    End If

                    If .IsKeihiNull() Then
                        report.Text("Keihi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Keihi, "#,###,###,###,###", 15, ShosaiFugoKbn))
                    Else
                        report.Text("Keihi(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Keihi, "#,###,###,###,##0", 15, ShosaiFugoKbn))               '経費
                        report.Text("TokureiNameKeihi(" & Preview_Kei & ")", .JiInvoceAddName)               '経費
                    End If

                    If .IsTotalNull() Then
                        ' The total column uses a width of 17, compared with 15 for the four cost
                        ' columns.
                        report.Text("GokeiKingaku(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Total, "#,###,###,###,###", 17, ShosaiFugoKbn))
                    Else
                        report.Text("GokeiKingaku(" & Preview_Kei & ")", Framework.Library.Strings.RSetFormat(.Total, "#,###,###,###,##0", 17, ShosaiFugoKbn))       '合計金額
                    End If

                    ' Records this row's group key and date for the group-break check and the next
                    ' row's ditto test.
                    BumonNaibuID = .BumonNaibuID
                    Tsukisu = .Tsukisu
                    DenpyoDate = .OutputDenpyoDate

                End With

                ' Both counters advance before the look-ahead, so meisaiNo now points at the entry
                ' after the one just printed.
                Preview_Kei = Preview_Kei + 1
                meisaiNo = meisaiNo + 1

                ' Looks ahead one entry; a change in either department ID or month count ends the
                ' group.
                If meisaiNo < rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai.Count Then
                    If rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(meisaiNo).BumonNaibuID <> BumonNaibuID Then
                        KeiHyojiKbn = True
                    End If
                    If rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai(meisaiNo).Tsukisu <> Tsukisu Then
                        KeiHyojiKbn = True
                    End If
                Else
                    ' No entries remain, so this row also closes its group and ends the report.
                    loopFlag = True
                End If

                'フッター計出力
                If KeiHyojiKbn OrElse loopFlag Then
                    'フッター表示
                    footerRow = rptData.DaichoFooterDs.C_ZaiDaichoFooter.FindByBumonNaibuIDTsukisu( _
                        BumonNaibuID, Tsukisu)

                    ' The footer is looked up by the key of the row just printed, so it totals the
                    ' group that is ending, not the one that follows.
                    report.Text("ZairyohiYosan", Framework.Library.Strings.RSetFormat(footerRow.ZairyohiYosan, "#,###", 15, ShosaiFugoKbn))
                    report.Text("RomuhiYosan", Framework.Library.Strings.RSetFormat(footerRow.RomuhiYosan, "#,###", 15, ShosaiFugoKbn))
                    report.Text("GaichuhiYosan", Framework.Library.Strings.RSetFormat(footerRow.GaichuhiYosan, "#,###", 15, ShosaiFugoKbn))
                    report.Text("KeihiYosan", Framework.Library.Strings.RSetFormat(footerRow.KeihiYosan, "#,###", 15, ShosaiFugoKbn))
                    report.Text("GokeiKingakuYosan", Framework.Library.Strings.RSetFormat(footerRow.TotalYosan, "#,###", 17, ShosaiFugoKbn))

                    report.Text("ZairyohiYosanSagaku", Framework.Library.Strings.RSetFormat(footerRow.ZairyohiYosanJissekiSagaku, "#,###", 15, ShosaiFugoKbn))
                    report.Text("RomuhiYosanSagaku", Framework.Library.Strings.RSetFormat(footerRow.RomuhiYosanJissekiSagaku, "#,###", 15, ShosaiFugoKbn))
                    report.Text("GaichuhiYosanSagaku", Framework.Library.Strings.RSetFormat(footerRow.GaichuhiYosanJissekiSagaku, "#,###", 15, ShosaiFugoKbn))
                    report.Text("KeihiYosanSagaku", Framework.Library.Strings.RSetFormat(footerRow.KeihiYosanJissekiSagaku, "#,###", 15, ShosaiFugoKbn))
                    report.Text("GokeiKingakuYosanSagaku", Framework.Library.Strings.RSetFormat(footerRow.TotalYosanJissekiSagaku, "#,###", 17, ShosaiFugoKbn))

                    ' Each rate is printed only when its budget is nonzero; a zero budget leaves
                    ' that rate field blank.
                    If footerRow.ZairyohiYosan <> 0 Then
                        report.Text("ZairyohiRate", Framework.Library.Strings.RSetFormat(footerRow.ZairyohiYosanShokaRate, "####0.00", 10, ShosaiFugoKbn) & "%")
                    End If
                    If footerRow.RomuhiYosan <> 0 Then
                        report.Text("RomuhiRate", Framework.Library.Strings.RSetFormat(footerRow.RomuhiYosanShokaRate, "####0.00", 10, ShosaiFugoKbn) & "%")
                    End If
                    If footerRow.GaichuhiYosan <> 0 Then
                        report.Text("GaichuhiRate", Framework.Library.Strings.RSetFormat(footerRow.GaichuhiYosanShokaRate, "####0.00", 10, ShosaiFugoKbn) & "%")
                    End If
                    If footerRow.KeihiYosan <> 0 Then
                        report.Text("KeihiRate", Framework.Library.Strings.RSetFormat(footerRow.KeihiYosanShokaRate, "####0.00", 10, ShosaiFugoKbn) & "%")
                    End If
                    If footerRow.TotalYosan <> 0 Then
                        report.Text("GokeiKingakuRate", Framework.Library.Strings.RSetFormat(footerRow.TotalYosanShokaRate, "####0.00", 10, ShosaiFugoKbn) & "%")
                    End If
                    ' A group footer always ends the page, and the next group starts on a new page
                    ' numbered 1.
                    Page = 1
                    Exit For
                ElseIf Preview_Kei > 16 Then
                    ' After the 16th row Preview_Kei becomes 17, so the page is full; this branch
                    ' is checked after the footer test, so a group ending on row 16 gets its
                    ' footer and a page reset instead.
                    Page = Page + 1
                    Exit For
                End If
            Next


        Finally
            ' Pairs each FormOpen with FormClose, including when an exception leaves the page
            ' early.
            If IsReportLayer = True Then
                '折込内訳印刷の終了
                report.FormClose()
            End If
        End Try
        ' Each pass through NEXTPAGE prints one page. meisaiNo carries over between passes, so
        ' the next page resumes at the first entry not yet printed. loopFlag is set only after
        ' the last entry, so the loop ends there, or when there are no entries at all.
        If Not loopFlag AndAlso meisaiNo < rptData.DaichoMeisaiDs.C_ZaiDaichoMeisai.Count Then GoTo NEXTPAGE
    End Sub

#End Region

End Class
