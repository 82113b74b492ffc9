' Fills one page of a monthly comparison report form from a result object carried in the output
' info: header text, up to twelve period labels, and detail rows taken from a header dataset and a
' detail dataset picked by the same index. OutputEdit opens the named form, sets layers, colors,
' ruled lines and positions, then writes each value through report.Text using control names built
' from a field name and a slot number. Once the form has been opened, a Finally block closes it.
' Detail rows are routed by their Edaban value into four families of controls, and the last family
' shows rating symbols from GetChar instead of formatted amounts. Period labels, department fields
' and detail rows are written only when the result object's OutputDataFlg is True.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Drawing.Color
Imports GrapeCity.ActiveReports.Document.Drawing
Imports System.Drawing


''' <summary>
''' Report editor for this form; it keeps no instance state, so each OutputEdit call works only from
''' its report and info arguments.
''' </summary>
Public Class ZaiBmRengetsuOutputFormEigyoEdit
    Inherits ZaiFwEditBase

#Region "定数定義"
    '--フォーム名
    Private Const Form As String = "ZaiBmRengetsuOutputFormEigyoEdit"
#End Region

#Region "Overridesメソッド"

    ''' <summary>
    '''  出力ソース編集
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="info">出力情報群</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The result object, the header dataset and the detail dataset are all resolved before the
        ' form is opened, so a failure while reading them leaves no form to close.
        Dim rengetsuOutputFormEigyoDs As CZaiBumonRengetsuOutputFormHeaderData
        Dim rengetsuOutputFormEigyoMeisaiDs As CZaiBumonRengetsuOutputFormMeisaiData
        Dim eigyoFormResultData As ZaiBmRengetsuOutputFormResultData
        Dim formStartFlg As Boolean

        ' info.Customize is assigned to a typed variable and must hold a
        ' ZaiBmRengetsuOutputFormResultData, whose header and detail collections are both indexed
        ' by the same HairetsuNumber, so one call prints one entry of each.
        eigyoFormResultData = info.Customize
        rengetsuOutputFormEigyoDs = eigyoFormResultData.RengetsuOutputFormHeaderDs(eigyoFormResultData.HairetsuNumber)
        rengetsuOutputFormEigyoMeisaiDs = eigyoFormResultData.RengetsuOutputFormMeisaiDs(eigyoFormResultData.HairetsuNumber)
        ' The form name comes from the class constant, and both layers A and B are switched on
        ' together by the LayerSet call below.
        Dim strForm As String = Form
        Dim strLayerName As String = "A,B"
        Dim outputStyleFlg As Boolean
        ' The first row of OutputStyleDs decides the style flag passed to every amount format
        ' call: ShosaiFugoKbn "0" gives False and any other value gives True. The row is read
        ' without a count check, so that table must hold at least one row.
        If eigyoFormResultData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            outputStyleFlg = False
        Else
            outputStyleFlg = True
        End If

        ' There is no Catch clause, so exceptions from any report call reach the caller; the
        ' Finally block only makes sure an opened form is closed.
        Try

            'レポートフォームＯＰＥＮ
            report.FormOpen(strForm, True)
            ' Set only after FormOpen returns, so if FormOpen itself throws, the Finally block
            ' does not call FormClose on a form that never opened.
            formStartFlg = True

            'レイヤーセット
            report.LayerSet(strLayerName)
            'カラーセット
            ColorSetting(report, info, ZaiFwConst.Category.A)

            '--罫線印字
            DrawInfo(report, info, info.ClassName, "", 0D, False)
            ' Drawing, color and positioning all run before any text is written, with
            ' info.ClassName passed to both DrawInfo and PositionSetting; DrawInfo also receives
            ' an empty string, zero and False as its remaining arguments.
            PositionSetting(report, info, info.ClassName)

            'テキストボックス
            SetBoldAll(report)

            ' Row number and branch number of the current detail row; they are declared here but
            ' assigned only inside the detail loop, once per row.
            Dim gyoRenban As Integer
            Dim edaban As Integer

            ' Header values are written only when the header dataset exists and its table has
            ' rows; in either empty case each header control keeps its form default. Only row 0 of
            ' the header table is ever read.
            If Not rengetsuOutputFormEigyoDs Is Nothing Then
                If rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader.Count <> 0 Then
                    ' Slot (1) of the Komonsaki controls takes the current user context's client,
                    ' while slot (2) below takes the department code and name from the header row.
                    report.Text("KomonsakiID(1)", UserContext.Komonsaki.KomonsakiID)
                    report.Text("KomonsakiName(1)", UserContext.Komonsaki.Name)
                    report.Text("YosanKbn", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).YosanKbn)
                    report.Text("FromJigyoNendoEra", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoEra)
                    ' The start, end and submission years pass through ReplaceGannen from the base
                    ' class, while era, month and day are written as they stand.
                    report.Text("FromJigyoNendoNen", ReplaceGannen(rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoNen))
                    report.Text("FromJigyoNendoTsuki", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoTsuki)
                    report.Text("FromJigyoNendoHi", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).FromJigyoNendoHi)
                    report.Text("ToJigyoNendoEra", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoEra)
                    report.Text("ToJigyoNendoNen", ReplaceGannen(rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoNen))
                    report.Text("ToJigyoNendoTsuki", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoTsuki)
                    report.Text("ToJigyoNendoHi", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).ToJigyoNendoHi)
                    report.Text("TeishutsuEra", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).TeishutsuEra)
                    report.Text("TeishutsuNen", ReplaceGannen(rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).TeishutsuNen))
                    report.Text("TeishutsuTsuki", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).TeishutsuTsuki)
                    ' Tsukisu values below 13 are printed as a month count with the counter
                    ' suffix, for example 6 becomes "6ヶ", while 13 or more prints the label 決算
                    ' instead of a number.
                    If rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu < 13 Then
                        report.Text("Tsukisu", CStr(rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).Tsukisu) & "ヶ")
                    Else
                        report.Text("Tsukisu", "決算")
                    End If

                    ' The period block and the department fields are filled only when
                    ' OutputDataFlg is True; otherwise those controls stay at their defaults while
                    ' the rest of the header is still written.
                    If eigyoFormResultData.OutputDataFlg = True Then
                        'タイトル行の決算月債の印字
                        report.Text("KomonsakiID(2)", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).BumonCode)
                        report.Text("KomonsakiName(2)", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).BumonName)
                        Dim nen As Integer
                        Dim tsuki As Integer
                        ' Columns Nen1 to Nen12, Tsuki1 to Tsuki12 and Era1 to Era12 are read by
                        ' name, so the header row needs all thirty-six columns; each index i fills
                        ' the controls with the same numeric suffix.
                        For i As Integer = 1 To 12 Step 1
                            ' NullReplace.NInt turns the column value into an Integer, and the
                            ' checks below treat a zero result as an empty period.
                            nen = NullReplace.NInt(rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0)("Nen" & i.ToString))
                            tsuki = NullReplace.NInt(rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0)("Tsuki" & i.ToString))
                            report.Text("Era" & i.ToString, NullReplace.NStr(rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0)("Era" & i.ToString)))
                            ' A zero year clears and hides that year box, for example Nen5 = 0
                            ' leaves Nen5 blank and invisible, while a nonzero year is converted
                            ' by ReplaceGannen and made visible; the era box above is written
                            ' whatever the year is.
                            If nen <> 0 Then
                                report.Text("Nen" & i.ToString, ReplaceGannen(nen))
                                report.Visible("Nen" & i.ToString, True)
                            Else
                                report.Text("Nen" & i.ToString, "")
                                report.Visible("Nen" & i.ToString, False)
                            End If
                            ' The month follows the same rule independently of the year, so a
                            ' period can show a month with a hidden year or the reverse.
                            If tsuki <> 0 Then
                                report.Text("Tsuki" & i.ToString, tsuki)
                                report.Visible("Tsuki" & i.ToString, True)
                            Else
                                report.Text("Tsuki" & i.ToString, "")
                                report.Visible("Tsuki" & i.ToString, False)
                            End If

                        Next
                        ' KessanKbn is written after the period loop, still inside the
                        ' OutputDataFlg block, from the same header row 0.
                        report.Text("KessanKbn", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).KessanKbn)
                    End If

                    ' The office name is written whenever the header table has a row, regardless
                    ' of OutputDataFlg.
                    report.Text("JimushoName", rengetsuOutputFormEigyoDs.C_ZaiBumonRengetsuOutputFormHeader(0).JimushoName)

                End If

            End If

            ' Detail output is gated by the same OutputDataFlg as the period block, so with the
            ' flag False the page carries only header values.
            If eigyoFormResultData.OutputDataFlg = True Then

                Dim rengetsuOutputFormMeisaiRows As CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow()
                If Not rengetsuOutputFormEigyoMeisaiDs Is Nothing Then
                    If rengetsuOutputFormEigyoMeisaiDs.C_ZaiBumonRengetsuOutputFormMeisai.Count <> 0 Then
                        ' DataTable.Select with the filter TitleKbn = 1 keeps only those detail
                        ' rows and returns an untyped row array, which is then cast to the typed
                        ' row array; rows with any other TitleKbn never reach the form.
                        rengetsuOutputFormMeisaiRows = CType(rengetsuOutputFormEigyoMeisaiDs.C_ZaiBumonRengetsuOutputFormMeisai.Select("TitleKbn = 1"), CZaiBumonRengetsuOutputFormMeisaiData.C_ZaiBumonRengetsuOutputFormMeisaiRow())
                        ' Select returns an empty array when nothing matches, so the Length check
                        ' is what skips the loop in that case.
                        If rengetsuOutputFormMeisaiRows IsNot Nothing AndAlso rengetsuOutputFormMeisaiRows.Length <> 0 Then

                            ' Rows are handled in the order Select returns them; a later row with
                            ' the same GyoRenban and Edaban overwrites the earlier row's text in
                            ' the same controls.
                            For i As Integer = 0 To rengetsuOutputFormMeisaiRows.Length - 1 Step 1
                                gyoRenban = rengetsuOutputFormMeisaiRows(i).GyoRenban
                                edaban = rengetsuOutputFormMeisaiRows(i).Edaban
                                ' Edaban picks the control family: 0 writes the plain controls at
                                ' slot GyoRenban, 1 the Kyotsu controls at slot GyoRenban, 2 the
                                ' Yosan controls and 3 the Hyoka controls, both fixed at slot 48.
                                ' A row with any other Edaban writes nothing.
                                If edaban = 0 Then
                                    ' Name and code go into controls whose index is the row's
                                    ' GyoRenban, so that value selects which printed line receives
                                    ' the row.
                                    report.Text("KamokuName(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).KamokuName)
                                    report.Text("KamokuCode(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).KamokuCode)
                                    ' The budget and the twelve monthly amounts use the mask
                                    ' "####,###,###", while the cumulative amount uses the longer
                                    ' "####,###,###,###"; every call passes width 16 and the style
                                    ' flag derived from ShosaiFugoKbn.
                                    report.Text("YosanKingaku(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).YosanKingaku, "####,###,###", 16, outputStyleFlg))
                                    report.Text("RuikeiKingaku(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).RuikeiKingaku, "####,###,###,###", 16, outputStyleFlg))
                                    ' Each Chk field is written raw beside its value: RuikeiChk
                                    ' with the cumulative amount, WariaiChk with the ratio, and
                                    ' ChkN with KingakuN.
                                    report.Text("RuikeiChk(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).RuikeiChk)
                                    ' A ratio of exactly zero gets the mask "######,##" and any
                                    ' other ratio gets "#####0.00"; the same two-way choice
                                    ' repeats in every branch below.
                                    If rengetsuOutputFormMeisaiRows(i).Wariai = 0 Then
                                        report.Text("Wariai(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "######,##", 16, outputStyleFlg))
                                    Else
                                        report.Text("Wariai(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "#####0.00", 16, outputStyleFlg))
                                    End If
                                    report.Text("WariaiChk(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).WariaiChk)

                                    ' Kingaku1 to Kingaku12 map one to one onto controls Kingaku1
                                    ' to Kingaku12 at slot GyoRenban, each followed by its
                                    ' matching Chk value.
                                    report.Text("Kingaku1(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku1, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk1(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk1)
                                    report.Text("Kingaku2(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku2, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk2(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk2)
                                    report.Text("Kingaku3(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku3, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk3(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk3)
                                    report.Text("Kingaku4(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku4, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk4(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk4)
                                    report.Text("Kingaku5(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku5, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk5(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk5)
                                    report.Text("Kingaku6(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku6, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk6(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk6)
                                    report.Text("Kingaku7(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku7, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk7(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk7)
                                    report.Text("Kingaku8(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku8, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk8(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk8)
                                    report.Text("Kingaku9(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku9, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk9(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk9)
                                    report.Text("Kingaku10(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku10, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk10(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk10)
                                    report.Text("Kingaku11(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku11, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk11(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk11)
                                    report.Text("Kingaku12(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku12, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk12(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk12)
                                ElseIf edaban = 1 Then
                                    report.Text("KamokuNameKyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).KamokuName)
                                    report.Text("YosanKingakuKyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).YosanKingaku, "####,###,###", 16, outputStyleFlg))
                                    report.Text("RuikeiKingakuKyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).RuikeiKingaku, "####,###,###,###", 16, outputStyleFlg))
                                    report.Text("RuikeiChkKyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).RuikeiChk)
                                    If rengetsuOutputFormMeisaiRows(i).Wariai = 0 Then
                                        report.Text("WariaiKyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "######,##", 16, outputStyleFlg))
                                    Else
                                        report.Text("WariaiKyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "#####0.00", 16, outputStyleFlg))
                                    End If
                                    report.Text("WariaiChkKyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).WariaiChk)

                                    report.Text("Kingaku1Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku1, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk1Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk1)
                                    report.Text("Kingaku2Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku2, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk2Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk2)
                                    report.Text("Kingaku3Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku3, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk3Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk3)
                                    report.Text("Kingaku4Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku4, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk4Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk4)
                                    report.Text("Kingaku5Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku5, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk5Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk5)
                                    report.Text("Kingaku6Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku6, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk6Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk6)
                                    report.Text("Kingaku7Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku7, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk7Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk7)
                                    report.Text("Kingaku8Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku8, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk8Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk8)
                                    report.Text("Kingaku9Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku9, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk9Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk9)
                                    report.Text("Kingaku10Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku10, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk10Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk10)
                                    report.Text("Kingaku11Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku11, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk11Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk11)
                                    report.Text("Kingaku12Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku12, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk12Kyotsu(" & gyoRenban & ")", rengetsuOutputFormMeisaiRows(i).Chk12)

                                ElseIf edaban = 2 Then
                                    ' Edaban 2 rows go to the Yosan controls at the fixed slot 48
                                    ' rather than at GyoRenban, so every such row lands in the
                                    ' same place. The cumulative mask here is "###,###,###,###",
                                    ' and no name, code or budget amount is written.
                                    report.Text("RuikeiKingakuYosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).RuikeiKingaku, "###,###,###,###", 16, outputStyleFlg))
                                    report.Text("RuikeiChkYosan(48)", rengetsuOutputFormMeisaiRows(i).RuikeiChk)
                                    If rengetsuOutputFormMeisaiRows(i).Wariai = 0 Then
                                        report.Text("WariaiYosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "######,##", 16, outputStyleFlg))
                                    Else
                                        report.Text("WariaiYosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "#####0.00", 16, outputStyleFlg))
                                    End If
                                    report.Text("WariaiChkYosan(48)", rengetsuOutputFormMeisaiRows(i).WariaiChk)

                                    report.Text("Kingaku1Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku1, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk1Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk1)
                                    report.Text("Kingaku2Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku2, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk2Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk2)
                                    report.Text("Kingaku3Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku3, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk3Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk3)
                                    report.Text("Kingaku4Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku4, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk4Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk4)
                                    report.Text("Kingaku5Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku5, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk5Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk5)
                                    report.Text("Kingaku6Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku6, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk6Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk6)
                                    report.Text("Kingaku7Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku7, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk7Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk7)
                                    report.Text("Kingaku8Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku8, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk8Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk8)
                                    report.Text("Kingaku9Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku9, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk9Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk9)
                                    report.Text("Kingaku10Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku10, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk10Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk10)
                                    report.Text("Kingaku11Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku11, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk11Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk11)
                                    report.Text("Kingaku12Yosan(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Kingaku12, "####,###,###", 16, outputStyleFlg))
                                    report.Text("Chk12Yosan(48)", rengetsuOutputFormMeisaiRows(i).Chk12)


                                ElseIf edaban = 3 Then


                                    ' Edaban 3 rows fill the Hyoka controls at slot 48 with rating
                                    ' symbols from GetChar instead of formatted amounts. The
                                    ' cumulative symbol is written only when NRuikeiKingaku is not
                                    ' DBNull; otherwise that control is left as it was.
                                    If rengetsuOutputFormMeisaiRows(i).NRuikeiKingaku IsNot DBNull.Value Then
                                        report.Text("RuikeiKingakuHyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).RuikeiKingaku))
                                    End If


                                    ' The check flags and the ratio are still written as in the
                                    ' other branches, with the same zero versus nonzero mask
                                    ' choice.
                                    report.Text("RuikeiChkHyoka(48)", rengetsuOutputFormMeisaiRows(i).RuikeiChk)
                                    If rengetsuOutputFormMeisaiRows(i).Wariai = 0 Then
                                        report.Text("WariaiHyoka(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "######,##", 16, outputStyleFlg))
                                    Else
                                        report.Text("WariaiHyoka(48)", Strings.RSetFormat(rengetsuOutputFormMeisaiRows(i).Wariai, "#####0.00", 16, outputStyleFlg))
                                    End If
                                    report.Text("WariaiChkHyoka(48)", rengetsuOutputFormMeisaiRows(i).WariaiChk)

                                    ' The monthly symbols pass the NKingaku values straight to
                                    ' GetChar, which returns an empty string for DBNull, so a
                                    ' missing month prints blank rather than a symbol.
                                    report.Text("Kingaku1Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku1))
                                    report.Text("Chk1Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk1)
                                    report.Text("Kingaku2Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku2))
                                    report.Text("Chk2Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk2)
                                    report.Text("Kingaku3Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku3))
                                    report.Text("Chk3Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk3)
                                    report.Text("Kingaku4Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku4))
                                    report.Text("Chk4Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk4)
                                    report.Text("Kingaku5Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku5))
                                    report.Text("Chk5Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk5)
                                    report.Text("Kingaku6Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku6))
                                    report.Text("Chk6Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk6)
                                    report.Text("Kingaku7Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku7))
                                    report.Text("Chk7Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk7)
                                    report.Text("Kingaku8Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku8))
                                    report.Text("Chk8Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk8)
                                    report.Text("Kingaku9Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku9))
                                    report.Text("Chk9Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk9)
                                    report.Text("Kingaku10Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku10))
                                    report.Text("Chk10Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk10)
                                    report.Text("Kingaku11Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku11))
                                    report.Text("Chk11Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk11)
                                    report.Text("Kingaku12Hyoka(48)", GetChar(rengetsuOutputFormMeisaiRows(i).NKingaku12))
                                    report.Text("Chk12Hyoka(48)", rengetsuOutputFormMeisaiRows(i).Chk12)
                                End If
                            Next i
                        End If
                    End If
                End If
            End If

        Finally

            ' FormClose runs only when FormOpen succeeded, whether the body finished normally or
            ' threw, and the flag is reset afterwards.
            If formStartFlg = True Then
                'フォームクローズ
                report.FormClose()
                formStartFlg = False
            End If
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Turns a numeric value into a rating symbol string. DBNull gives an empty string; any other
    ''' value is converted by NullReplace.NDec and placed into one of eight bands with limits at 80,
    ''' 90, 96, 100, 104, 110 and 120.
    ''' </summary>
    Private Function GetChar(ByVal kingaku As Object) As String

        If kingaku Is DBNull.Value Then
            Return ""
        End If
        Dim nkingaku As Decimal

        ' The converted Decimal is compared against the band limits below; each band includes its
        ' lower limit and excludes its upper one.
        nkingaku = NullReplace.NDec(kingaku)

        Dim str As String

        ' Below 100 the result is one to four full-width dashes, with more dashes as the value
        ' falls; from 100 up it is one to four full-width asterisks, with more as the value rises.
        ' For example, 85 gives three dashes, 100 gives one asterisk and 125 gives four asterisks.
        If nkingaku < 80 Then
            str = "－－－－"
        ElseIf 80 <= nkingaku AndAlso nkingaku < 90 Then
            str = "－－－"
        ElseIf 90 <= nkingaku AndAlso nkingaku < 96 Then
            str = "－－"
        ElseIf 96 <= nkingaku AndAlso nkingaku < 100 Then
            str = "－"
        ElseIf 100 <= nkingaku AndAlso nkingaku < 104 Then
            str = "＊"
        ElseIf 104 <= nkingaku AndAlso nkingaku < 110 Then
            str = "＊＊"
        ElseIf 110 <= nkingaku AndAlso nkingaku < 120 Then
            str = "＊＊＊"
        ElseIf 120 <= nkingaku Then
            str = "＊＊＊＊"
        End If

        ' The eight bands together cover every Decimal value, so str is assigned on every path
        ' before it is returned.
        Return str

    End Function

End Class
