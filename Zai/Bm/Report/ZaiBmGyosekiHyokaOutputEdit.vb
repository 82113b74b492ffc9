' Fills report forms for one index of the header and detail arrays carried in the output info's
' customization object. OutputEdit takes that object and the first output style row, then hands
' off to PrintReport. PrintReport reads HairetsuNumber to choose what to print: -1 gives one form
' with only layout and styling. Any other value walks that index's header rows, opens a new form
' whenever RenBan changes, and writes the header fields plus the matching detail rows. Amounts go
' through RSetFormat with a warning flag taken from the style's ShosaiFugoKbn, and evaluation rows
' go through HyokaMark. The caller must set HairetsuNumber before each OutputEdit call.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ZaiBmGyosekiHyokaOutputEdit
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase

    ''' <summary>
    ''' Layout name passed to every FormOpen call in PrintReport, so the blank-form path and each
    ''' RenBan group open the same form.
    ''' </summary>
    Private Const ChohyoName As String = "ZaiBmGyosekiHyokaOutputEdit"

    ''' <summary>ユーザー設定内容</summary>
    Private reportData As New ZaiBmGyosekiHyokaOutputResultData()
    ''' <summary>
    ''' First row of the output style table, taken in OutputEdit; PrintReport reads that same row
    ''' again directly from reportData rather than through this field.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    Private pageNum As Integer = 1

    ''' <summary>
    ''' Called by the report engine with the output info; the cast keeps a reference to the caller's
    ''' own result object, so HairetsuNumber and both arrays are read exactly as the calling control
    ''' left them.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        Try

            ' DirectCast accepts only this result type or a type derived from it; any other
            ' Customize value throws InvalidCastException before any form is opened.
            reportData = DirectCast(info.Customize, ZaiBmGyosekiHyokaOutputResultData)
            outputStyleRow = reportData.OutputStyleDs.M_ZaiOutputStyle(0)

            PrintReport(report, info)

        Finally
            ' Clearing the reference in Finally means this instance holds no data between calls,
            ' even when PrintReport throws, so each call must supply info again.
            reportData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Writes the forms for the array index in reportData.HairetsuNumber; reportData must already
    ''' have been set by OutputEdit.
    ''' </summary>
    Public Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Layer list handed to LayerSet for every form opened below, both in the blank case and in
        ' each RenBan group.
        Dim targetLayer As String = "A,B"

        Dim headerArray As Fw2.Data.CZaiBumonGyosekiHyokaOutputHeaderData() = reportData.GyosekiHyokaOutputHeaderDs
        Dim meisaiArray As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData() = reportData.GyosekiHyokaOutputMeisaiDs
        Dim formOpenFlg As Boolean
        Dim rowNumber As Integer
        ' Holds the RenBan of the group whose form is currently open; because it starts at 0, the
        ' first header row with a nonzero RenBan opens the first form.
        Dim renban_temp As Integer = 0
        Dim warning As Boolean

        ' The flag passed to every RSetFormat call is False only when ShosaiFugoKbn is exactly the
        ' string "0"; any other code makes it True.
        If reportData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            warning = False
        Else
            warning = True
        End If

        ' HairetsuNumber -1 asks for a blank form; otherwise it indexes both headerArray and
        ' meisaiArray, so meisaiArray needs an element at every index whose header array has rows.
        rowNumber = reportData.HairetsuNumber
        Try

            Select Case rowNumber
                ' Blank case: one form gets layers, colour, drawing, positions and bold but no
                ' data. Exit Sub still runs Finally, which closes the form because formOpenFlg is
                ' True.
                Case -1

                    report.FormOpen(ChohyoName, True)
                    ' formOpenFlg is True while a FormOpen has no matching FormClose, so the group
                    ' change, the last-row check and Finally each close a form at most once.
                    formOpenFlg = True
                    'レイヤーの設定
                    report.LayerSet(targetLayer)
                    '罫線色
                    Me.ColorSetting(report, info, ZaiFwConst.Category.Zei)
                    ' The setup order here is layers, line colour, drawing, positions, then bold;
                    ' the per-group path below repeats the same sequence for each new form.
                    DrawInfo(report, info, info.ClassName)
                    Me.PositionSetting(report, info, info.ClassName)
                    SetBoldAll(report)
                    Exit Sub

                Case Else
                    Dim counter2 As Integer

                    ' Each header row of this index is handled once; a row whose RenBan equals the
                    ' previous row's stays on the form that is already open.
                    For counter2 = 0 To headerArray(rowNumber).C_ZaiBumonGyosekiHyokaOutputHeader.Count - 1

                        ' A new RenBan starts a new group. The previous group's form is closed
                        ' first; this is skipped while renban_temp is still 0, because nothing has
                        ' been opened yet. Then a fresh form is opened and set up like the blank
                        ' case.
                        If Not (renban_temp = headerArray(rowNumber).C_ZaiBumonGyosekiHyokaOutputHeader(counter2).RenBan) Then
                            If Not renban_temp = 0 Then
                                If formOpenFlg = True Then
                                    report.FormClose()
                                    formOpenFlg = False
                                End If
                            End If

                            renban_temp = headerArray(rowNumber).C_ZaiBumonGyosekiHyokaOutputHeader(counter2).RenBan

                            report.FormOpen(ChohyoName, True)
                            formOpenFlg = True
                            'レイヤーの設定
                            report.LayerSet(targetLayer)
                            '罫線色
                            Me.ColorSetting(report, info, ZaiFwConst.Category.Zei)
                            DrawInfo(report, info, info.ClassName)
                            Me.PositionSetting(report, info, info.ClassName)
                            SetBoldAll(report)

                        End If

                        Dim headerRow As Fw2.Data.CZaiBumonGyosekiHyokaOutputHeaderData.C_ZaiBumonGyosekiHyokaOutputHeaderRow = headerArray(rowNumber).C_ZaiBumonGyosekiHyokaOutputHeader(counter2)


                        ' Client ID and name come from UserContext, which the calling control
                        ' copies onto this instance before calling OutputEdit.
                        report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
                        report.Text("KomonsakiName", UserContext.Komonsaki.Name)
                        report.Text("YosanKbn", headerRow.YosanKbn)

                        report.Text("FromJigyoNendoEra", headerRow.FromJigyoNendoEra)
                        ' Year values pass through ReplaceGannen before printing, while month and
                        ' day values are printed as stored.
                        report.Text("FromJigyoNendoNen", ReplaceGannen(headerRow.FromJigyoNendoYY))
                        report.Text("FromJigyoNendoTsuki", headerRow.FromJigyoNendoMM)
                        report.Text("FromJigyoNendoHi", headerRow.FromJigyoNendoDD)
                        report.Text("TeishutsuEra", headerRow.TeishutsuEra)
                        report.Text("TeishutsuNen", ReplaceGannen(headerRow.TeishutsuNen))
                        report.Text("TeishutsuTsuki", headerRow.TeishutsuTsuki)
                        report.Text("ToJigyoNendoEra", headerRow.ToJigyoNendoEra)
                        report.Text("ToJigyoNendoNen", ReplaceGannen(headerRow.ToJigyoNendoYY))
                        report.Text("ToJigyoNendoTsuki", headerRow.ToJigyoNendoMM)
                        report.Text("ToJigyoNendoHi", headerRow.ToJigyoNendoDD)

                        ' A month count below 13 prints as a number with the counter suffix, e.g.
                        ' 6 gives "6ヶ"; 13 or more prints "決算" instead of a number.
                        If headerRow.Tsukisu < 13 Then
                            report.Text("Tsukisu", headerRow.Tsukisu & "ヶ")
                        Else
                            report.Text("Tsukisu", "決算")
                        End If

                        ' The page number is computed as if every index had this index's header
                        ' count: rowNumber 1 with three header rows and counter2 0 gives 1*3+0+1 =
                        ' 4.
                        report.Text("Page", rowNumber * headerArray(rowNumber).C_ZaiBumonGyosekiHyokaOutputHeader.Count + counter2 + 1)

                        report.Text("BumonCode(1)", headerRow.BumonCode1)
                        report.Text("BumonName(1)", headerRow.BumonName1)
                        report.Text("BumonCode(2)", headerRow.BumonCode2)
                        report.Text("BumonName(2)", headerRow.BumonName2)
                        report.Text("BumonCode(3)", headerRow.BumonCode3)
                        report.Text("BumonName(3)", headerRow.BumonName3)
                        report.Text("BumonCode(4)", headerRow.BumonCode4)
                        report.Text("BumonName(4)", headerRow.BumonName4)
                        report.Text("BumonCode(5)", headerRow.BumonCode5)
                        report.Text("BumonName(5)", headerRow.BumonName5)
                        report.Text("BumonCode(6)", headerRow.BumonCode6)
                        report.Text("BumonName(6)", headerRow.BumonName6)
                        report.Text("JimushoName", headerRow.JimushoName)

                        Dim meisaiRow As Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow()
                        ' DataTable.Select with the filter "Renban = n" picks the detail rows of
                        ' the current group, and the cast yields the typed rows so typed columns
                        ' can be read. When nothing matches, only header fields are written for
                        ' this row.
                        meisaiRow = CType(meisaiArray(rowNumber).C_ZaiBumonGyosekiHyokaOutputMeisai.Select("Renban = " & renban_temp), Fw2.Data.CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow())
                        If meisaiRow.Length > 0 Then
                            Dim counter As Integer
                            Dim gyoRenban As Integer

                            For counter = 0 To meisaiRow.Length - 1

                                ' GyoRenban selects the numbered field slot for Edaban 0 and 1
                                ' rows; the Edaban 2 to 4 branches write to the fixed slot 51 and
                                ' ignore it.
                                gyoRenban = meisaiRow(counter).GyoRenban

                                ' Edaban chooses the field family. 0 writes the plain line fields
                                ' at slot gyoRenban, and 1 writes the Kyotsu line fields at that
                                ' slot. 2, 3 and 4 write the Yosan, Hyoka1 and Hyoka2 fields at
                                ' slot 51. Any other Edaban writes nothing.
                                If meisaiRow(counter).Edaban.Equals(0) Then
                                    report.Text("KamokuName(" & gyoRenban & ")", meisaiRow(counter).KamokuName)
                                    ' Current-month amounts use the 12-character mask
                                    ' "####,###,###" (4+1+3+1+3) with width 12. Cumulative amounts
                                    ' use the 15-character mask "###,###,###,###" (3+1+3+1+3+1+3)
                                    ' with width 15. In every call the width equals the mask
                                    ' length.
                                    report.Text("TogetsuKingaku1(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku1, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku1(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku1, "###,###,###,###", 15, warning))
                                    report.Text("Kigo1(" & gyoRenban & ")", meisaiRow(counter).Kigo1)
                                    report.Text("TogetsuKingaku2(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku2, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku2(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku2, "###,###,###,###", 15, warning))
                                    report.Text("Kigo2(" & gyoRenban & ")", meisaiRow(counter).Kigo2)
                                    report.Text("TogetsuKingaku3(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku3, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku3(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku3, "###,###,###,###", 15, warning))
                                    report.Text("Kigo3(" & gyoRenban & ")", meisaiRow(counter).Kigo3)
                                    report.Text("TogetsuKingaku4(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku4, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku4(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku4, "###,###,###,###", 15, warning))
                                    report.Text("Kigo4(" & gyoRenban & ")", meisaiRow(counter).Kigo4)
                                    report.Text("TogetsuKingaku5(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku5, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku5(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku5, "###,###,###,###", 15, warning))
                                    report.Text("Kigo5(" & gyoRenban & ")", meisaiRow(counter).Kigo5)
                                    report.Text("TogetsuKingaku6(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku6, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku6(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku6, "###,###,###,###", 15, warning))
                                    report.Text("Kigo6(" & gyoRenban & ")", meisaiRow(counter).Kigo6)

                                ElseIf meisaiRow(counter).Edaban.Equals(1) Then
                                    ' Kyotsu fields read the same source columns as the Edaban 0
                                    ' branch; only the target field names differ.
                                    report.Text("KamokuNameKyotsu(" & gyoRenban & ")", meisaiRow(counter).KamokuName)
                                    report.Text("TogetsuKingaku1Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku1, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku1Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku1, "###,###,###,###", 15, warning))
                                    report.Text("Kigo1Kyotsu(" & gyoRenban & ")", meisaiRow(counter).Kigo1)
                                    report.Text("TogetsuKingaku2Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku2, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku2Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku2, "###,###,###,###", 15, warning))
                                    report.Text("Kigo2Kyotsu(" & gyoRenban & ")", meisaiRow(counter).Kigo2)
                                    report.Text("TogetsuKingaku3Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku3, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku3Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku3, "###,###,###,###", 15, warning))
                                    report.Text("Kigo3Kyotsu(" & gyoRenban & ")", meisaiRow(counter).Kigo3)
                                    report.Text("TogetsuKingaku4Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku4, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku4Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku4, "###,###,###,###", 15, warning))
                                    report.Text("Kigo4Kyotsu(" & gyoRenban & ")", meisaiRow(counter).Kigo4)
                                    report.Text("TogetsuKingaku5Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku5, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku5Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku5, "###,###,###,###", 15, warning))
                                    report.Text("Kigo5Kyotsu(" & gyoRenban & ")", meisaiRow(counter).Kigo5)
                                    report.Text("TogetsuKingaku6Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku6, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku6Kyotsu(" & gyoRenban & ")", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku6, "###,###,###,###", 15, warning))
                                    report.Text("Kigo6Kyotsu(" & gyoRenban & ")", meisaiRow(counter).Kigo6)
                                ElseIf meisaiRow(counter).Edaban.Equals(2) Then
                                    ' Yosan fields have no per-line slot, so every Edaban 2 row in
                                    ' a group writes to the same fields at slot 51, in the order
                                    ' Select returned the rows.
                                    report.Text("TogetsuKingaku1Yosan(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku1, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku1Yosan(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku1, "###,###,###,###", 15, warning))
                                    report.Text("Kigo1Yosan(51)", meisaiRow(counter).Kigo1)
                                    report.Text("TogetsuKingaku2Yosan(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku2, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku2Yosan(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku2, "###,###,###,###", 15, warning))
                                    report.Text("Kigo2Yosan(51)", meisaiRow(counter).Kigo2)
                                    report.Text("TogetsuKingaku3Yosan(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku3, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku3Yosan(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku3, "###,###,###,###", 15, warning))
                                    report.Text("Kigo3Yosan(51)", meisaiRow(counter).Kigo3)
                                    report.Text("TogetsuKingaku4Yosan(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku4, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku4Yosan(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku4, "###,###,###,###", 15, warning))
                                    report.Text("Kigo4Yosan(51)", meisaiRow(counter).Kigo4)
                                    report.Text("TogetsuKingaku5Yosan(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku5, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku5Yosan(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku5, "###,###,###,###", 15, warning))
                                    report.Text("Kigo5Yosan(51)", meisaiRow(counter).Kigo5)
                                    report.Text("TogetsuKingaku6Yosan(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku6, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku6Yosan(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku6, "###,###,###,###", 15, warning))
                                    report.Text("Kigo6Yosan(51)", meisaiRow(counter).Kigo6)
                                ElseIf meisaiRow(counter).Edaban.Equals(3) Then
                                    ' Hyoka1 values get the same RSetFormat treatment as amounts,
                                    ' unlike the Edaban 4 row, whose values are turned into marks.
                                    report.Text("TogetsuKingaku1Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku1, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku1Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku1, "###,###,###,###", 15, warning))
                                    report.Text("Kigo1Hyoka1(51)", meisaiRow(counter).Kigo1)
                                    report.Text("TogetsuKingaku2Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku2, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku2Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku2, "###,###,###,###", 15, warning))
                                    report.Text("Kigo2Hyoka1(51)", meisaiRow(counter).Kigo2)
                                    report.Text("TogetsuKingaku3Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku3, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku3Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku3, "###,###,###,###", 15, warning))
                                    report.Text("Kigo3Hyoka1(51)", meisaiRow(counter).Kigo3)
                                    report.Text("TogetsuKingaku4Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku4, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku4Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku4, "###,###,###,###", 15, warning))
                                    report.Text("Kigo1Hyoka4(51)", meisaiRow(counter).Kigo4)
                                    report.Text("TogetsuKingaku5Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku5, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku5Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku5, "###,###,###,###", 15, warning))
                                    report.Text("Kigo1Hyoka5(51)", meisaiRow(counter).Kigo5)
                                    report.Text("TogetsuKingaku6Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).TogetsuKingaku6, "####,###,###", 12, warning))
                                    report.Text("RuikeiKingaku6Hyoka1(51)", Strings.RSetFormat(meisaiRow(counter).RuikeiKingaku6, "###,###,###,###", 15, warning))
                                    report.Text("Kigo1Hyoka6(51)", meisaiRow(counter).Kigo6)
                                ElseIf meisaiRow(counter).Edaban.Equals(4) Then
                                    ' Edaban 4 values are not formatted as numbers; HyokaMark
                                    ' converts each one to a band mark, e.g. 105 becomes "**".
                                    report.Text("TogetsuKingaku1Hyoka2(51)", HyokaMark(meisaiRow(counter).TogetsuKingaku1))
                                    report.Text("RuikeiKingaku1Hyoka2(51)", HyokaMark(meisaiRow(counter).RuikeiKingaku1))
                                    report.Text("Kigo1Hyoka2(51)", meisaiRow(counter).Kigo1)
                                    report.Text("TogetsuKingaku2Hyoka2(51)", HyokaMark(meisaiRow(counter).TogetsuKingaku2))
                                    report.Text("RuikeiKingaku2Hyoka2(51)", HyokaMark(meisaiRow(counter).RuikeiKingaku2))
                                    report.Text("Kigo2Hyoka2(51)", meisaiRow(counter).Kigo2)
                                    report.Text("TogetsuKingaku3Hyoka2(51)", HyokaMark(meisaiRow(counter).TogetsuKingaku3))
                                    report.Text("RuikeiKingaku3Hyoka2(51)", HyokaMark(meisaiRow(counter).RuikeiKingaku3))
                                    report.Text("Kigo3Hyoka2(51)", meisaiRow(counter).Kigo3)
                                    report.Text("TogetsuKingaku4Hyoka2(51)", HyokaMark(meisaiRow(counter).TogetsuKingaku4))
                                    report.Text("RuikeiKingaku4Hyoka2(51)", HyokaMark(meisaiRow(counter).RuikeiKingaku4))
                                    report.Text("Kigo4Hyoka2(51)", meisaiRow(counter).Kigo4)
                                    report.Text("TogetsuKingaku5Hyoka2(51)", HyokaMark(meisaiRow(counter).TogetsuKingaku5))
                                    report.Text("RuikeiKingaku5Hyoka2(51)", HyokaMark(meisaiRow(counter).RuikeiKingaku5))
                                    report.Text("Kigo5Hyoka2(51)", meisaiRow(counter).Kigo5)
                                    report.Text("TogetsuKingaku6Hyoka2(51)", HyokaMark(meisaiRow(counter).TogetsuKingaku6))
                                    report.Text("RuikeiKingaku6Hyoka2(51)", HyokaMark(meisaiRow(counter).RuikeiKingaku6))
                                    report.Text("Kigo6Hyoka2(51)", meisaiRow(counter).Kigo6)

                                End If
                            Next counter

                        End If

                        ' After the last header row the form is closed here, which clears
                        ' formOpenFlg so the Finally block does not close it a second time.
                        If counter2 = headerArray(rowNumber).C_ZaiBumonGyosekiHyokaOutputHeader.Count - 1 Then
                            If formOpenFlg = True Then
                                report.FormClose()
                                formOpenFlg = False
                            End If
                        End If
                    Next
            End Select

        Finally
            ' On an exception, or on the blank-case Exit Sub, this closes the form that is still
            ' open, so the last FormOpen is paired with a FormClose.
            If formOpenFlg = True Then
                report.FormClose()
                formOpenFlg = False
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Bands are tested from the top down, so each lower bound alone decides the result. Exactly
    ''' 104 gives "**", 103.9 gives "*", 80 gives "---" and 79 gives "----". Zero or any negative
    ''' value gives an empty string, which leaves the field blank.
    ''' </summary>
    Public Function HyokaMark(ByVal kingaku As Decimal) As String
        If kingaku >= 120 Then
            HyokaMark = "****"
        ElseIf kingaku >= 110 AndAlso kingaku < 120 Then
            HyokaMark = "***"
        ElseIf kingaku >= 104 AndAlso kingaku < 110 Then
            HyokaMark = "**"
        ElseIf kingaku >= 100 AndAlso kingaku < 104 Then
            HyokaMark = "*"
        ElseIf kingaku >= 96 AndAlso kingaku < 100 Then
            HyokaMark = "-"
        ElseIf kingaku >= 90 AndAlso kingaku < 96 Then
            HyokaMark = "--"
        ElseIf kingaku >= 80 AndAlso kingaku < 90 Then
            HyokaMark = "---"
        ElseIf kingaku > 0 AndAlso kingaku < 80 Then
            HyokaMark = "----"
        Else
            HyokaMark = ""
        End If

    End Function

End Class
