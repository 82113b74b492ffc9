' Fills a report form with header values and, when OutputDataFlg is set, detail rows. The layers,
' colours, fixed items, positions and bold text are set up through base-class helpers before any
' data is written. Header and detail data come from parallel dataset arrays on the result object,
' and both are picked by the same HairetsuNumber index. Detail rows with TitleKbn 2 are routed by
' Edaban into four field families, and the last family turns amounts into symbol strings through
' GetChar. The form is closed in a Finally block only when opening succeeded.
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Framework.Library.Strings
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' Report editor that overrides OutputEdit from ZaiFwEditBase and keeps no state between calls
''' apart from the form-name constant.
''' </summary>
Public Class ZaiBmRengetsuOutputFormSeizoEdit
    Inherits ZaiFwEditBase

    'フォーム名
#Region "フォーム名定数"

    '========================================
    '   フォーム名
    '========================================
    '   (1)  製造用 　O：ZaiBmRengetsuOutputFormSeizoEdit A,B
#End Region

    ''' <summary>
    ''' Serves as the form name passed to FormOpen, so it must match the form definition the report
    ''' engine loads.
    ''' </summary>
    Private Const Form As String = "ZaiBmRengetsuOutputFormSeizoEdit"

    ''' <summary>
    ''' 帳票出力処理
    ''' </summary>
    ''' <param name="report">レポートクラス</param>
    ''' <param name="info">出力情報クラス</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        Dim resultData As ZaiBmRengetsuOutputFormResultData
        Dim headerDs As CZaiBumonRengetsuOutputFormHeaderData
        Dim meisaiDs As CZaiBumonRengetsuOutputFormMeisaiData
        Dim layer As String
        Dim detailslayer As String
        Dim meisaiRow() As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow
        Dim startFlg As Boolean
        Dim shosaiFugoKbn As Boolean

        ' Customize is assigned to the concrete result type without an explicit cast, so it must
        ' actually hold a ZaiBmRengetsuOutputFormResultData or this line throws before the form is
        ' opened.
        resultData = info.Customize
        'データ群を取得
        headerDs = resultData.RengetsuOutputFormHeaderDs(resultData.HairetsuNumber)
        ' Header and detail datasets are taken from the same HairetsuNumber slot, so the two
        ' arrays must be indexed in step; a slot beyond either array's length throws here, still
        ' outside the Try.
        meisaiDs = resultData.RengetsuOutputFormMeisaiDs(resultData.HairetsuNumber)

        ' The form name is reused as the layer argument to FormOpen.
        layer = Form
        ' Both layers A and B are selected together as one comma-separated string before any field
        ' is written.
        detailslayer = "A,B"

        ' Only the exact string "0" in the first output-style row gives False; any other value
        ' gives True. The flag is passed unchanged as the last argument of every RSetFormat call
        ' below. Row 0 must exist, or this throws before the form opens.
        If resultData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") = True Then
            shosaiFugoKbn = False
        Else
            shosaiFugoKbn = True
        End If

        ' Everything from FormOpen on sits in this Try so that the Finally can close an opened
        ' form even when a later step throws.
        Try

            ' startFlg is set only after FormOpen returns, so if FormOpen itself throws, the
            ' Finally does not call FormClose on a form that never opened.
            report.FormOpen(layer, True)
            startFlg = True

            ' The layers are set before the colour, layout and text calls, so those calls work on
            ' layers A and B.
            report.LayerSet(detailslayer)

            '   項目色設定
            ColorSetting(report, info, CType(2, ZaiFwConst.Category))

            ' レイアウトフォームに固定項目を配置する
            DrawInfo(report, info, info.ClassName, String.Empty, 0D, False)
            ' Fixed items are drawn first and then positioned, and only after that does SetBoldAll
            ' run, so the items placed by these two calls are already on the form when the bold
            ' attribute is applied.
            MyBase.PositionSetting(report, info, info.ClassName)

            ' 全項目太字属性ON
            SetBoldAll(report)

            ' nen and tsuki are reused on every pass of the twelve-month heading loop.
            Dim nen As Integer
            Dim tsuki As Integer

            '   ヘッダー印字
            If Not IsNothing(headerDs) = True _
                AndAlso headerDs.C_ZaiBumonRengetsuOutputFormHeader.Count <> 0 Then
                '	KomonsakiID 1つ目
                report.Text("KomonsakiID(1)", UserContext.Komonsaki.KomonsakiID)
                '   KomonsakiName
                report.Text("KomonsakiName(1)", UserContext.Komonsaki.Name)
                '   予算区分
                report.Text("YosanKbn", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).YosanKbn)
                '   事業年度 - 開始年度
                report.Text("FromJigyoNendoEra", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoEra)
                ' Year values pass through ReplaceGannen before printing, whereas month and day
                ' values are printed as stored.
                report.Text("FromJigyoNendoNen", ReplaceGannen(headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoNen))
                report.Text("FromJigyoNendoTsuki", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoTsuki)
                report.Text("FromJigyoNendoHi", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoHi)
                '	事業年度 - 終了年度
                report.Text("ToJigyoNendoEra", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoEra)
                report.Text("ToJigyoNendoNen", ReplaceGannen(headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoNen))
                report.Text("ToJigyoNendoTsuki", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoTsuki)
                report.Text("ToJigyoNendoHi", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoHi)
                ' - 提出予定日
                report.Text("TeishutsuEra", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).TeishutsuEra)
                report.Text("TeishutsuNen", ReplaceGannen(headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).TeishutsuNen))
                report.Text("TeishutsuTsuki", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).TeishutsuTsuki)
                ' - 月累数
                If headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu < 13 Then
                    report.Text("Tsukisu", CStr(headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu) & "ヶ")
                Else
                    report.Text("Tsukisu", "決算")
                End If
                ' Without OutputDataFlg, the header keeps only the common fields. The second
                ' KomonsakiID and name, the twelve month headings and KessanKbn stay unwritten,
                ' and the detail block below is skipped too.
                If resultData.OutputDataFlg = True Then
                    ' Komonsakiの2つめ
                    report.Text("KomonsakiID(2)", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).BumonCode)
                    report.Text("KomonsakiName(2)", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).BumonName)
                    'ヘッダー（月度）
                    For headeritem As Integer = 1 To 12
                        nen = NullReplace.NInt(headerDs.C_ZaiBumonRengetsuOutputFormHeader(0)("Nen" + headeritem.ToString()))
                        tsuki = NullReplace.NInt(headerDs.C_ZaiBumonRengetsuOutputFormHeader(0)("Tsuki" + headeritem.ToString()))
                        report.Text("Era" + headeritem.ToString(), NullReplace.NStr(headerDs.C_ZaiBumonRengetsuOutputFormHeader(0)("Era" + headeritem.ToString())))
                        ' A year read as zero blanks the field and also hides it, so an unused
                        ' month slot leaves no visible value. A month of zero is handled the same
                        ' way just below.
                        If nen <> 0 Then
                            report.Text("Nen" + headeritem.ToString(), ReplaceGannen(nen))
                            report.Visible("Nen" + headeritem.ToString(), True)
                        Else
                            report.Text("Nen" + headeritem.ToString(), String.Empty)
                            report.Visible("Nen" + headeritem.ToString(), False)
                        End If
                        ' The month is written as the integer itself, with no formatting.
                        If tsuki <> 0 Then
                            report.Text("Tsuki" + headeritem.ToString(), tsuki)
                            report.Visible("Tsuki" + headeritem.ToString(), True)
                        Else
                            report.Text("Tsuki" + headeritem.ToString(), String.Empty)
                            report.Visible("Tsuki" + headeritem.ToString(), False)
                        End If

                    Next
                    ' - 決算期区分
                    report.Text("KessanKbn", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).KessanKbn)
                End If
                ' - 事務所名
                report.Text("JimushoName", headerDs.C_ZaiBumonRengetsuOutputFormHeader(0).JimushoName)
            End If

            '   明細データ印字
            If resultData.OutputDataFlg = True AndAlso Not IsNothing(meisaiDs) = True _
                    AndAlso meisaiDs.C_ZaiBumonRengetsuOutputFormMeisai.Count <> 0 Then
                ' DataTable.Select with this filter returns only the rows whose TitleKbn equals 2,
                ' in the table's default order; every other detail row is ignored by this form.
                meisaiRow = meisaiDs.C_ZaiBumonRengetsuOutputFormMeisai.Select("TitleKbn = 2")

                ' Select returns an empty array rather than Nothing when no row matches, and the
                ' Length test then skips the loop.
                If Not IsNothing(meisaiRow) = True AndAlso meisaiRow.Length <> 0 Then
                    Dim i As Integer
                    Dim syokei As Integer

                    For i = 0 To (meisaiRow.Length - 1)
                        ' GyoRenban becomes the index inside the field names for families 0 and 1,
                        ' so a row with GyoRenban 7 fills KamokuName(7), Kingaku1(7) and so on.
                        ' The form must have fields for every index that appears.
                        syokei = meisaiRow(i).GyoRenban
                        ' Edaban chooses the field family. 0 gives the plain indexed fields, 1
                        ' gives the Kyotsu fields, and 2 and 3 give the fixed-index Yosan and
                        ' Hyoka fields. A row with any other Edaban writes nothing.
                        Select Case meisaiRow(i).Edaban
                            Case 0
                                report.Text("KamokuName(" & syokei & ")", meisaiRow(i).KamokuName)
                                report.Text("KamokuCode(" & syokei & ")", meisaiRow(i).KamokuCode)
                                ' The yearly and monthly amounts share one mask and the same width
                                ' argument 16. The cumulative amount on the next line uses a mask
                                ' with one more digit group.
                                report.Text("YosanKingaku(" & syokei & ")", RSetFormat(meisaiRow(i).YosanKingaku, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("RuikeiKingaku(" & syokei & ")", RSetFormat(meisaiRow(i).RuikeiKingaku, "####,###,###,###", 16, shosaiFugoKbn))
                                report.Text("RuikeiChk(" & syokei & ")", meisaiRow(i).RuikeiChk)
                                ' A Wariai of exactly zero is formatted with the "######,##" mask.
                                ' Any other value, negative included, uses "#####0.00", so 12.345
                                ' is formatted to two decimals.
                                If meisaiRow(i).Wariai = 0 Then
                                    report.Text("Wariai(" & syokei & ")", RSetFormat(meisaiRow(i).Wariai, "######,##", 16, shosaiFugoKbn))
                                Else
                                    report.Text("Wariai(" & syokei & ")", RSetFormat(meisaiRow(i).Wariai, "#####0.00", 16, shosaiFugoKbn))
                                End If
                                report.Text("WariaiChk(" & syokei & ")", meisaiRow(i).WariaiChk)
                                report.Text("Kingaku1(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku1, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk1(" & syokei & ")", meisaiRow(i).Chk1)
                                report.Text("Kingaku2(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku2, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk2(" & syokei & ")", meisaiRow(i).Chk2)
                                report.Text("Kingaku3(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku3, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk3(" & syokei & ")", meisaiRow(i).Chk3)
                                report.Text("Kingaku4(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku4, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk4(" & syokei & ")", meisaiRow(i).Chk4)
                                report.Text("Kingaku5(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku5, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk5(" & syokei & ")", meisaiRow(i).Chk5)
                                report.Text("Kingaku6(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku6, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk6(" & syokei & ")", meisaiRow(i).Chk6)
                                report.Text("Kingaku7(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku7, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk7(" & syokei & ")", meisaiRow(i).Chk7)
                                report.Text("Kingaku8(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku8, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk8(" & syokei & ")", meisaiRow(i).Chk8)
                                report.Text("Kingaku9(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku9, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk9(" & syokei & ")", meisaiRow(i).Chk9)
                                report.Text("Kingaku10(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku10, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk10(" & syokei & ")", meisaiRow(i).Chk10)
                                report.Text("Kingaku11(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku11, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk11(" & syokei & ")", meisaiRow(i).Chk11)
                                report.Text("Kingaku12(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku12, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk12(" & syokei & ")", meisaiRow(i).Chk12)
                            ' This branch uses the same per-index layout as Edaban 0 but writes to
                            ' the Kyotsu fields, and it prints no KamokuCode.
                            Case 1
                                report.Text("KamokuNameKyotsu(" & syokei & ")", meisaiRow(i).KamokuName)
                                report.Text("YosanKingakuKyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).YosanKingaku, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("RuikeiKingakuKyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).RuikeiKingaku, "####,###,###,###", 16, shosaiFugoKbn))
                                report.Text("RuikeiChkKyotsu(" & syokei & ")", meisaiRow(i).RuikeiChk)
                                If meisaiRow(i).Wariai = 0 Then
                                    report.Text("WariaiKyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Wariai, "######,##", 16, shosaiFugoKbn))
                                Else
                                    report.Text("WariaiKyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Wariai, "#####0.00", 16, shosaiFugoKbn))
                                End If
                                report.Text("WariaiChkKyotsu(" & syokei & ")", meisaiRow(i).WariaiChk)
                                report.Text("Kingaku1Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku1, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk1Kyotsu(" & syokei & ")", meisaiRow(i).Chk1)
                                report.Text("Kingaku2Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku2, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk2Kyotsu(" & syokei & ")", meisaiRow(i).Chk2)
                                report.Text("Kingaku3Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku3, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk3Kyotsu(" & syokei & ")", meisaiRow(i).Chk3)
                                report.Text("Kingaku4Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku4, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk4Kyotsu(" & syokei & ")", meisaiRow(i).Chk4)
                                report.Text("Kingaku5Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku5, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk5Kyotsu(" & syokei & ")", meisaiRow(i).Chk5)
                                report.Text("Kingaku6Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku6, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk6Kyotsu(" & syokei & ")", meisaiRow(i).Chk6)
                                report.Text("Kingaku7Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku7, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk7Kyotsu(" & syokei & ")", meisaiRow(i).Chk7)
                                report.Text("Kingaku8Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku8, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk8Kyotsu(" & syokei & ")", meisaiRow(i).Chk8)
                                report.Text("Kingaku9Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku9, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk9Kyotsu(" & syokei & ")", meisaiRow(i).Chk9)
                                report.Text("Kingaku10Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku10, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk10Kyotsu(" & syokei & ")", meisaiRow(i).Chk10)
                                report.Text("Kingaku11Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku11, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk11Kyotsu(" & syokei & ")", meisaiRow(i).Chk11)
                                report.Text("Kingaku12Kyotsu(" & syokei & ")", RSetFormat(meisaiRow(i).Kingaku12, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk12Kyotsu(" & syokei & ")", meisaiRow(i).Chk12)
                            ' Every Edaban 2 row writes to the same index-53 fields regardless of
                            ' GyoRenban, so if several such rows match, the last one in Select
                            ' order decides the printed values.
                            Case 2
                                ' Unlike the other families, this cumulative amount uses the
                                ' "###,###,###,###" mask.
                                report.Text("RuikeiKingakuYosan(53)", RSetFormat(meisaiRow(i).RuikeiKingaku, "###,###,###,###", 16, shosaiFugoKbn))
                                report.Text("RuikeiChkYosan(53)", meisaiRow(i).RuikeiChk)
                                If meisaiRow(i).Wariai = 0 Then
                                    report.Text("WariaiYosan(53)", RSetFormat(meisaiRow(i).Wariai, "######,##", 16, shosaiFugoKbn))
                                Else
                                    report.Text("WariaiYosan(53)", RSetFormat(meisaiRow(i).Wariai, "#####0.00", 16, shosaiFugoKbn))
                                End If
                                report.Text("WariaiChkYosan(53)", meisaiRow(i).WariaiChk)
                                report.Text("Kingaku1Yosan(53)", RSetFormat(meisaiRow(i).Kingaku1, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk1Yosan(53)", meisaiRow(i).Chk1)
                                report.Text("Kingaku2Yosan(53)", RSetFormat(meisaiRow(i).Kingaku2, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk2Yosan(53)", meisaiRow(i).Chk2)
                                report.Text("Kingaku3Yosan(53)", RSetFormat(meisaiRow(i).Kingaku3, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk3Yosan(53)", meisaiRow(i).Chk3)
                                report.Text("Kingaku4Yosan(53)", RSetFormat(meisaiRow(i).Kingaku4, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk4Yosan(53)", meisaiRow(i).Chk4)
                                report.Text("Kingaku5Yosan(53)", RSetFormat(meisaiRow(i).Kingaku5, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk5Yosan(53)", meisaiRow(i).Chk5)
                                report.Text("Kingaku6Yosan(53)", RSetFormat(meisaiRow(i).Kingaku6, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk6Yosan(53)", meisaiRow(i).Chk6)
                                report.Text("Kingaku7Yosan(53)", RSetFormat(meisaiRow(i).Kingaku7, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk7Yosan(53)", meisaiRow(i).Chk7)
                                report.Text("Kingaku8Yosan(53)", RSetFormat(meisaiRow(i).Kingaku8, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk8Yosan(53)", meisaiRow(i).Chk8)
                                report.Text("Kingaku9Yosan(53)", RSetFormat(meisaiRow(i).Kingaku9, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk9Yosan(53)", meisaiRow(i).Chk9)
                                report.Text("Kingaku10Yosan(53)", RSetFormat(meisaiRow(i).Kingaku10, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk10Yosan(53)", meisaiRow(i).Chk10)
                                report.Text("Kingaku11Yosan(53)", RSetFormat(meisaiRow(i).Kingaku11, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk11Yosan(53)", meisaiRow(i).Chk11)
                                report.Text("Kingaku12Yosan(53)", RSetFormat(meisaiRow(i).Kingaku12, "####,###,###", 16, shosaiFugoKbn))
                                report.Text("Chk12Yosan(53)", meisaiRow(i).Chk12)
                            ' The Hyoka family prints symbols from GetChar instead of formatted
                            ' amounts. It also writes to fixed index 53, so the last matching row
                            ' wins, as with Edaban 2.
                            Case 3
                                ' The cumulative field is written only when the N-prefixed column
                                ' is not DBNull; otherwise it is left untouched. The typed
                                ' RuikeiKingaku value is then passed to GetChar.
                                If Not meisaiRow(i).NRuikeiKingaku Is DBNull.Value Then
                                    report.Text("RuikeiKingakuHyoka(53)", GetChar(meisaiRow(i).RuikeiKingaku))
                                End If
                                report.Text("RuikeiChkHyoka(53)", meisaiRow(i).RuikeiChk)
                                If meisaiRow(i).Wariai = 0 Then
                                    report.Text("WariaiHyoka(53)", RSetFormat(meisaiRow(i).Wariai, "######,##", 16, shosaiFugoKbn))
                                Else
                                    report.Text("WariaiHyoka(53)", RSetFormat(meisaiRow(i).Wariai, "#####0.00", 16, shosaiFugoKbn))
                                End If
                                report.Text("WariaiChkHyoka(53)", meisaiRow(i).WariaiChk)
                                ' The monthly amounts are passed through their N-prefixed
                                ' properties, so DBNull reaches GetChar and prints as an empty
                                ' string instead of a symbol.
                                report.Text("Kingaku1Hyoka(53)", GetChar(meisaiRow(i).NKingaku1))
                                report.Text("Chk1Hyoka(53)", meisaiRow(i).Chk1)
                                report.Text("Kingaku2Hyoka(53)", GetChar(meisaiRow(i).NKingaku2))
                                report.Text("Chk2Hyoka(53)", meisaiRow(i).Chk2)
                                report.Text("Kingaku3Hyoka(53)", GetChar(meisaiRow(i).NKingaku3))
                                report.Text("Chk3Hyoka(53)", meisaiRow(i).Chk3)
                                report.Text("Kingaku4Hyoka(53)", GetChar(meisaiRow(i).NKingaku4))
                                report.Text("Chk4Hyoka(53)", meisaiRow(i).Chk4)
                                report.Text("Kingaku5Hyoka(53)", GetChar(meisaiRow(i).NKingaku5))
                                report.Text("Chk5Hyoka(53)", meisaiRow(i).Chk5)
                                report.Text("Kingaku6Hyoka(53)", GetChar(meisaiRow(i).NKingaku6))
                                report.Text("Chk6Hyoka(53)", meisaiRow(i).Chk6)
                                report.Text("Kingaku7Hyoka(53)", GetChar(meisaiRow(i).NKingaku7))
                                report.Text("Chk7Hyoka(53)", meisaiRow(i).Chk7)
                                report.Text("Kingaku8Hyoka(53)", GetChar(meisaiRow(i).NKingaku8))
                                report.Text("Chk8Hyoka(53)", meisaiRow(i).Chk8)
                                report.Text("Kingaku9Hyoka(53)", GetChar(meisaiRow(i).NKingaku9))
                                report.Text("Chk9Hyoka(53)", meisaiRow(i).Chk9)
                                report.Text("Kingaku10Hyoka(53)", GetChar(meisaiRow(i).NKingaku10))
                                report.Text("Chk10Hyoka(53)", meisaiRow(i).Chk10)
                                report.Text("Kingaku11Hyoka(53)", GetChar(meisaiRow(i).NKingaku11))
                                report.Text("Chk11Hyoka(53)", meisaiRow(i).Chk11)
                                report.Text("Kingaku12Hyoka(53)", GetChar(meisaiRow(i).NKingaku12))
                                report.Text("Chk12Hyoka(53)", meisaiRow(i).Chk12)
                        End Select
                    Next
                End If
            End If

        Finally
            ' Only a form that this call opened is closed, whether the body finished normally or
            ' threw; resetting the flag then makes the close happen once.
            If startFlg Then
                report.FormClose()
                startFlg = False
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 値を記号に変換します
    ''' </summary>
    ''' <param name="kingaku">金額</param>
    ''' <returns>変換した文字</returns>
    Private Function GetChar(ByVal kingaku As Object) As String
        ' DBNull maps to an empty string before any conversion, so a missing amount prints blank
        ' rather than falling into a band.
        If kingaku Is DBNull.Value Then
            Return ""
        End If
        ' The value is converted to Decimal, and the bands below compare that number against fixed
        ' thresholds.
        Dim maeKingaku As Decimal = NullReplace.NDec(kingaku)
        Dim result As String = Nothing
        ' The bands are half-open and contiguous: below 83, then 83 to under 91, 91 to under 96,
        ' 96 to under 101, 101 to under 107, 107 to under 115, and 115 or more. Negative values
        ' also land in this first band.
        If maeKingaku < 83 Then
            result = "＠＠＠＠"
        ElseIf 83 <= maeKingaku AndAlso maeKingaku < 91 Then
            result = "＊＊＊"
        ElseIf 91 <= maeKingaku AndAlso maeKingaku < 96 Then
            result = "＊＊"
        ElseIf 96 <= maeKingaku AndAlso maeKingaku < 101 Then
            ' The value 100.5 falls into this band and gives one "＊", while exactly 101 moves to
            ' the next band and gives "－".
            result = "＊"
        ElseIf 101 <= maeKingaku AndAlso maeKingaku < 107 Then
            result = "－"
        ElseIf 107 <= maeKingaku AndAlso maeKingaku < 115 Then
            result = "－－"
        ElseIf 115 <= maeKingaku Then
            result = "－－－"
        End If
        Return result
    End Function

End Class
