' Fills two pre-laid-out worksheet templates for the statement of changes in equity from one
' ZaiKsKessanshoResultData: SetKabuYoko lays the components across columns C to R, and
' SetKabuTateHokoku lays captions down the sheet at indent levels with amounts in K, M and O. Both
' methods first write the header cells (title, company, from and to period, unit). Each then walks
' its typed data table, moving a row counter down from a fixed start row, writing captions and
' amounts and then drawing borders chosen by per-row kind codes. After the loop, each picks the
' sheet name from the make-kind flag of the basic info record. When that flag is "2", the
' horizontal method also removes two columns and spreads their width over the rest. Both read
' element 0 of the master tables, so those tables must hold at least one row.
Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits ZaiFwEditBase

    '行高さ(44pixel)

    '金額フォーマット

    '自 追加 2013/01/08 Siyou

    '至 追加 2013/01/08 Siyou

    '単位フォーマット 追加 2013/01/11 Siyou

#Region "株主資本合計"
    ''' <summary>
    ''' 株主資本合計エクセル出力
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="customInfo"></param>
    ''' <remarks></remarks>
    Private Sub SetKabuYoko(ByVal report As EngineBase,
                            ByVal customInfo As ZaiKsKessanshoResultData)

        ' The cast throws InvalidCastException if report is not an EngineExcel. xls is used for
        ' all cell writes, and engine only for LineSetting border calls on the same workbook.
        Dim xls As XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim engine As EngineExcel = CType(report, EngineExcel)

        '表題
        'プロパティ「表題」より取得
        xls.Cell("G1").Str = " " & customInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle & " "
        ' The title is padded with one space on each side before centring. The vertical layout
        ' writes its title without this padding.
        xls.Cell("G1").Attr.PosHorz = xlPosHorz.xlHorzCenter

        '表示企業
        xls.Cell("A3").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
        ' The company name goes to A3 as a string, so Excel does not convert text that looks
        ' numeric into a number.
        xls.Cell("A3").Attr.PosHorz = xlPosHorz.xlHorzJustify

        '自YYYY/MM/DD 変更 2013/01/08 Siyou
        xls.Cell("R2").Str = Ji & ChangeGannen(customInfo.FromNendo)
        ' The period start is the Ji prefix followed by FromNendo passed through ChangeGannen.
        ' Right alignment keeps it against the end of the header area, above the last amount
        ' column R.
        xls.Cell("R2").Attr.PosHorz = xlPosHorz.xlHorzRight

        '至YYYY/MM/DD 変更 2013/01/08 Siyou
        xls.Cell("R3").Str = Itaru & ChangeGannen(customInfo.ToNendo)
        ' The period end follows the same pattern as R2, using the Itaru prefix and ToNendo, so
        ' the two dates sit on consecutive rows in column R.
        xls.Cell("R3").Attr.PosHorz = xlPosHorz.xlHorzRight

        '単位 追加 2013/01/11 Siyou
        xls.Cell("O3").Value = String.Format(TaniFormat, customInfo.Tanni)
        ' TaniFormat is a composite format string whose {0} is filled with Tanni. Value is used
        ' rather than Str, unlike the other header cells.
        xls.Cell("O3").Attr.PosHorz = xlPosHorz.xlHorzRight

        '縦軸項目
        xls.Cell("H7").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName1
        xls.Cell("H7").Attr.PosHorz = xlPosHorz.xlHorzCenter
        xls.Cell("I7").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName2
        xls.Cell("I7").Attr.PosHorz = xlPosHorz.xlHorzCenter

        '開始行
        Dim row As Integer = 7

        '項目
        Dim tb As CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouDataTable = customInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou

        ' Each table row fills exactly one sheet row. For example, three table rows fill sheet
        ' rows 8, 9 and 10. An empty table writes no body rows and goes straight to the sheet-name
        ' step.
        For datacount As Integer = 0 To tb.Count - 1

            '行＋１
            row += 1

            'レベル毎の行表示
            If tb(datacount).Level = 0 Then
                ' A Level 0 caption starts in A and is merged across A:B with wrapping, so it can
                ' use both columns. A Level 1 caption goes into B only, which makes it look
                ' indented. Rows with any other Level get no caption, but their amounts and
                ' borders are still written.
                xls.Cell("A" & row.ToString).Str = tb(datacount).LineItemName
                xls.Cell("A" & row.ToString & ":B" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzJustify
                xls.Cell("A" & row.ToString & ":B" & row.ToString).Attr.Joint = True
                xls.Cell("A" & row.ToString & ":B" & row.ToString).Attr.OverReturn = True
            ElseIf tb(datacount).Level = 1 Then
                ' Level 1 captions are not merged, so a long name wraps inside column B.
                xls.Cell("B" & row.ToString).Str = tb(datacount).LineItemName
                xls.Cell("B" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzJustify
                xls.Cell("B" & row.ToString).Attr.OverReturn = True
            End If

            '株主資本　資本金
            If Not tb(datacount).IsShihonkinNull Then
                ' Columns C to R all follow the same pattern. A value is written only when the
                ' field is not DBNull, so a null leaves the template cell unchanged. The value is
                ' then right-aligned, formatted with KoteiFormat and shrunk to fit, so large
                ' amounts are not shown as hash marks in the narrow columns.
                xls.Cell("C" & row.ToString).Value = tb(datacount).Shihonkin
                xls.Cell("C" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("C" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("C" & row.ToString).Attr.Fit = True

            End If
            '株主資本　資本準備金
            If Not tb(datacount).IsShihonJunbikinNull Then
                ' Column D holds ShihonJunbikin. The null check skips the write and also all
                ' formatting, so a null cell keeps the template's own formatting.
                xls.Cell("D" & row.ToString).Value = tb(datacount).ShihonJunbikin
                xls.Cell("D" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("D" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("D" & row.ToString).Attr.Fit = True

            End If
            '株主資本　その他資本剰余金
            If Not tb(datacount).IsSonotaShihonjoyokinNull Then
                xls.Cell("E" & row.ToString).Value = tb(datacount).SonotaShihonjoyokin
                xls.Cell("E" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("E" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("E" & row.ToString).Attr.Fit = True

            End If
            '株主資本　資本剰余金合計
            If Not tb(datacount).IsShihonjoyokinGokeiNull Then
                ' F holds the capital-surplus total, which sits next to its components in C to E.
                ' The code writes the value as supplied and does not sum C to E itself.
                xls.Cell("F" & row.ToString).Value = tb(datacount).ShihonjoyokinGokei
                xls.Cell("F" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("F" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("F" & row.ToString).Attr.Fit = True

            End If
            '株主資本　利益準備金
            If Not tb(datacount).IsRiekiJunbikinNull Then
                xls.Cell("G" & row.ToString).Value = tb(datacount).RiekiJunbikin
                xls.Cell("G" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("G" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("G" & row.ToString).Attr.Fit = True

            End If
            '株主資本　積立金1
            If Not tb(datacount).IsTsumitatekin1Null Then
                xls.Cell("H" & row.ToString).Value = tb(datacount).Tsumitatekin1
                xls.Cell("H" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("H" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("H" & row.ToString).Attr.Fit = True

            End If
            '株主資本　積立金
            If Not tb(datacount).IsTsumitatekin2Null Then
                xls.Cell("I" & row.ToString).Value = tb(datacount).Tsumitatekin2
                xls.Cell("I" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("I" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("I" & row.ToString).Attr.Fit = True

            End If
            '株主資本　繰越利益剰余金
            If Not tb(datacount).IsKurinobeRiekiJoyokinNull Then
                xls.Cell("J" & row.ToString).Value = tb(datacount).KurinobeRiekiJoyokin
                xls.Cell("J" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("J" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("J" & row.ToString).Attr.Fit = True

            End If
            '株主資本　利益剰余金合計
            If Not tb(datacount).IsRiekiJoyokinGokeiNull Then
                ' K holds the retained-earnings total, placed after its components G to J. Like
                ' every other total column, the value comes straight from the data row.
                xls.Cell("K" & row.ToString).Value = tb(datacount).RiekiJoyokinGokei
                xls.Cell("K" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("K" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("K" & row.ToString).Attr.Fit = True

            End If
            '株主資本　自己株式
            If Not tb(datacount).IsJikoKabusikiNull Then
                ' Column L holds JikoKabusiki. When the make-kind flag is "2", this whole column
                ' is deleted after the loop, together with its values.
                xls.Cell("L" & row.ToString).Value = tb(datacount).JikoKabusiki
                xls.Cell("L" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("L" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("L" & row.ToString).Attr.Fit = True

            End If
            '株主資本　株主資本合計
            If Not tb(datacount).IsKabunushiShihonGokeiNull Then
                ' Column M holds the shareholders'-equity total. Its bottom border is drawn dotted
                ' further down, unlike the solid component columns around it.
                xls.Cell("M" & row.ToString).Value = tb(datacount).KabunushiShihonGokei
                xls.Cell("M" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("M" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("M" & row.ToString).Attr.Fit = True

            End If
            '評価・換算差額等　その他有価証券評価差額金
            If Not tb(datacount).IsSonotaYukashokenHyokasagakukinNull Then
                ' Columns N to P hold the valuation and translation figures, with P as their
                ' total.
                xls.Cell("N" & row.ToString).Value = tb(datacount).SonotaYukashokenHyokasagakukin
                xls.Cell("N" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("N" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("N" & row.ToString).Attr.Fit = True

            End If
            '評価・換算差額金等　繰延ヘッジ損益
            If Not tb(datacount).IsKurinobeHedgeSonnekiNull Then
                xls.Cell("O" & row.ToString).Value = tb(datacount).KurinobeHedgeSonneki
                xls.Cell("O" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("O" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("O" & row.ToString).Attr.Fit = True

            End If
            '評価・換算差額金等　評価・換算差額金等合計
            If Not tb(datacount).IsHyokaKansanSagakutoGokeiNull Then
                xls.Cell("P" & row.ToString).Value = tb(datacount).HyokaKansanSagakutoGokei
                xls.Cell("P" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("P" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("P" & row.ToString).Attr.Fit = True

            End If
            '新株予約権
            If Not tb(datacount).IsShinkabuYoyakukenNull Then
                ' Column Q holds ShinkabuYoyakuken. Like L, it is removed after the loop when the
                ' make-kind flag is "2".
                xls.Cell("Q" & row.ToString).Value = tb(datacount).ShinkabuYoyakuken
                xls.Cell("Q" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("Q" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("Q" & row.ToString).Attr.Fit = True

            End If
            '純資産合計
            If Not tb(datacount).IsJunShisanGokeiNull Then
                ' Column R is the last column and holds the net-assets total. It is also the right
                ' edge of the A:R row outline drawn next.
                xls.Cell("R" & row.ToString).Value = tb(datacount).JunShisanGokei
                xls.Cell("R" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                xls.Cell("R" & row.ToString).Attr.Format = KoteiFormat

                '文字縮小あり
                xls.Cell("R" & row.ToString).Attr.Fit = True

            End If

            '科目区分で罫線を囲う
            Select Case tb(datacount).KasenKbn
                ' KasenKbn controls the outline of the whole A:R row: "0" gives no line, "1" a
                ' solid line and "2" a dotted line. Any other value leaves the row's outline as
                ' the template has it.
                Case "0"
                    engine.LineSetting("A" & row.ToString & ":R" & row.ToString, _
                                        FwkConst.LinePosition.Outlines, _
                                        FwkConst.xlLineStyle.xlLineStyleNone, _
                                        FwkConst.xlPenWidth.xlPenWidth050)
                Case "1"
                    engine.LineSetting("A" & row.ToString & ":R" & row.ToString, _
                                        FwkConst.LinePosition.Outlines, _
                                        FwkConst.xlLineStyle.xlLineStyleSolid, _
                                        FwkConst.xlPenWidth.xlPenWidth050)
                Case "2"
                    engine.LineSetting("A" & row.ToString & ":R" & row.ToString, _
                                        FwkConst.LinePosition.Outlines, _
                                        FwkConst.xlLineStyle.xlLineStyleDot, _
                                        FwkConst.xlPenWidth.xlPenWidth050)
            End Select
            ' These per-cell lines are always drawn, whatever the KasenKbn, and they come after
            ' the row outline. Where both touch the same edge, these calls run last. A gets a
            ' dotted top line. Columns C to L, N and O get a solid bottom line, and B, M, P, Q and
            ' R get a dotted one.
            engine.LineSetting("A" & row.ToString, FwkConst.LinePosition.Top, _
                                                   FwkConst.xlLineStyle.xlLineStyleDot, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("B" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleDot, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("C" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("D" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("E" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("F" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("G" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("H" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("I" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("J" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("K" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("L" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            ' M is the first dotted column after the solid C to L run, which separates the equity
            ' total from its components.
            engine.LineSetting("M" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleDot, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("N" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("O" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleSolid, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            ' P, Q and R all get dotted bottom lines, the same style as M, the other total column.
            engine.LineSetting("P" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleDot, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("Q" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleDot, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
            engine.LineSetting("R" & row.ToString, FwkConst.LinePosition.Bottom, _
                                                   FwkConst.xlLineStyle.xlLineStyleDot, _
                                                   FwkConst.xlPenWidth.xlPenWidth050)
        Next

        '株主資本等変動計算書作成区分が「社員資本等変動計算書」の場合、
        '項目と列の幅を調整
        If customInfo.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2" Then

            ' When the make-kind flag is "2", the group and total captions in the header rows are
            ' replaced. The M5 caption is split over three lines with vbLf.
            xls.Cell("C4").Value = "社　員　資　本"
            xls.Cell("M5").Value = String.Format("社　員{0}資　本{0}合　計", vbLf)

            'L列とQ列削除前の幅
            Dim width As Integer = xls.Cell("L").ColWidth2 + xls.Cell("Q").ColWidth2

            'L,Q列を削除
            xls.ColumnDelete(16, 1)
            ' With A counted as 0, index 16 is Q and index 11 is L. Q is deleted first so that
            ' removing L does not shift Q's index. Reversing the two calls would delete the column
            ' that used to be R instead.
            xls.ColumnDelete(11, 1)

            '削除した幅をC～P列に振り分ける
            Dim cell As ExcelCreator.XlsCell = xls.Cell("C:P")
            ' The combined width of L and Q, measured before the deletion, is divided by 15, and
            ' that amount is added to every column in C:P. For example, widths of 20 and 25 give
            ' 45, and 45/15 = 3 is added to each column. CInt rounds to the nearest integer with
            ' ties to even, so 37 gives 37/15 = 2.47, which becomes 2.
            cell.ColWidth2 = cell.ColWidth2 + CInt(width / 15)

            ' The sheet name follows the same flag that decided the caption change and the column
            ' deletion, so the tab label matches the captions above.
            xls.SheetName = "社員資本等変動計算書"
        Else
            xls.SheetName = "株主資本等変動計算書"
        End If

    End Sub
#End Region

#Region "株主資本縦方向"
    ''' <summary>
    ''' 株主資本縦方向エクセル出力
    ''' </summary>
    ''' <param name="report"></param>
    ''' <param name="customInfo"></param>
    ''' <remarks></remarks>
    Private Sub SetKabuTateHokoku(ByVal report As EngineBase,
                                  ByVal customInfo As ZaiKsKessanshoResultData)

        ' The same casts as in SetKabuYoko. A report that is not an EngineExcel throws before any
        ' cell is written.
        Dim xls As XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim engine As EngineExcel = CType(report, EngineExcel)

        '表題
        'プロパティ「表題」より取得
        xls.Cell("F1").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle
        ' The title goes to F1 without the space padding used in the horizontal layout.
        xls.Cell("F1").Attr.PosHorz = xlPosHorz.xlHorzCenter

        '表示企業
        xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
        xls.Cell("A3").Attr.PosHorz = xlPosHorz.xlHorzJustify

        '自YYYY/MM/DD 変更 2013/01/08 Siyou
        xls.Cell("H3").Str = Ji & ChangeGannen(customInfo.FromNendo)
        ' In this layout the period lines go in H3 and H4 instead of column R, while the unit
        ' stays in column O.
        xls.Cell("H3").Attr.PosHorz = xlPosHorz.xlHorzJustify

        '至YYYY/MM/DD 変更 2013/01/08 Siyou
        xls.Cell("H4").Str = Itaru & ChangeGannen(customInfo.ToNendo)
        xls.Cell("H4").Attr.PosHorz = xlPosHorz.xlHorzJustify

        '単位 追加 2013/01/11 Siyou
        xls.Cell("O4").Value = String.Format(TaniFormat, customInfo.Tanni)
        ' The unit is written to O4, the same row as the period end. The data start row below is
        ' 4, so the first table row lands on row 5.
        xls.Cell("O4").Attr.PosHorz = xlPosHorz.xlHorzRight

        '開始行
        Dim row As Integer = 4

        '項目
        Dim tb As CZaiKessanshoKabuTateHokokuData.C_ZaiKessanshoKabuTateHokokuDataTable = customInfo.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku

        ' Each table row again fills one sheet row, starting at row 5. TabLevel decides where the
        ' caption starts, and Level decides which amount column is used.
        For datacount As Integer = 0 To tb.Count - 1

            '行＋１
            row += 1

            'タブレベル毎の行表示
            Select Case tb(datacount).TabLevel
                ' At TabLevel 1, the caption sits in H, merged across H:L, aligned top-left, and
                ' the row height is set to RowHeight44. The outline around H:L is skipped when the
                ' next row's Renban is 92. Reading datacount + 1 means this branch expects another
                ' row after it.
                Case 1
                    xls.Cell("H" & row.ToString).Str = tb(datacount).LineItemName
                    xls.Cell("H" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                    xls.Cell("H" & row.ToString).Attr.PosVert = xlPosVert.xlVertTop
                    xls.Cell("H" & row.ToString & ":L" & row.ToString).Attr.Joint = True
                    If tb(datacount + 1).Renban <> 92 Then
                        engine.LineSetting("H" & row.ToString & ":L" & row.ToString, _
                                            FwkConst.LinePosition.Outlines, _
                                            FwkConst.xlLineStyle.xlLineStyleSolid, _
                                            FwkConst.xlPenWidth.xlPenWidth050)
                    End If
                    '改行対応
                    xls.Cell("A" & row.ToString).RowHeight2 = RowHeight44

                ' At TabLevel 2, the caption in B (merged to F) is flanked by two text fields:
                ' FieldName2MaeKakko is right-aligned in A and FieldName2UshiroKakko is placed in
                ' G. The row gets a fixed height of 36.
                Case 2
                    xls.Cell("A" & row.ToString).Str = tb(datacount).FieldName2MaeKakko
                    xls.Cell("A" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                    xls.Cell("B" & row.ToString).Str = tb(datacount).LineItemName
                    xls.Cell("B" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                    xls.Cell("B" & row.ToString & ":F" & row.ToString).Attr.Joint = True
                    xls.Cell("G" & row.ToString).Str = tb(datacount).FieldName2UshiroKakko
                    xls.Cell("G" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzJustify
                    '改行対応
                    xls.Cell("A" & row.ToString).RowHeight2 = 36

                ' At TabLevel 3, when SonotaRiekiJouyoFlg is set, full-width parentheses go into B
                ' and H around the caption merged over C:G.
                Case 3
                    If tb(datacount).SonotaRiekiJouyoFlg = True Then
                        xls.Cell("B" & row.ToString).Str = "（"
                        xls.Cell("H" & row.ToString).Str = "）"
                    End If
                    xls.Cell("C" & row.ToString).Str = tb(datacount).LineItemName
                    xls.Cell("C" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                    xls.Cell("C" & row.ToString & ":G" & row.ToString).Attr.Joint = True

                ' Each deeper TabLevel starts the caption one column further right: level 4 starts
                ' in D, level 5 in E and level 6 in F. Each merges five columns.
                Case 4
                    xls.Cell("D" & row.ToString).Str = tb(datacount).LineItemName
                    xls.Cell("D" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                    xls.Cell("D" & row.ToString & ":H" & row.ToString).Attr.Joint = True

                ' At TabLevel 5 and Level 0, the caption is merged over E:I. At Level 1, the merge
                ' is one column shorter (E:H), and the name may be split over two lines.
                Case 5
                    If tb(datacount).Level = 0 Then '最上段の場合
                        xls.Cell("E" & row.ToString).Str = tb(datacount).LineItemName
                        xls.Cell("E" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                        xls.Cell("E" & row.ToString & ":I" & row.ToString).Attr.Joint = True
                    ElseIf tb(datacount).Level = 1 Then
                        Dim strLineItemName As String = tb(datacount).LineItemName
                        ' StringDivide is called with 2 and 18. If its second element is not
                        ' empty, the two parts are joined with a line feed and the row height is
                        ' doubled so that both lines show. Otherwise the name is written
                        ' unchanged.
                        Dim stArys() As String = Jalnorex.Ixvorio.Framework.Library.Strings.StringDivide(strLineItemName, 2, 18)
                        If Not String.Empty.Equals(stArys(1)) Then
                            strLineItemName = stArys(0) & vbLf & stArys(1)
                            Dim cell As ExcelCreator.XlsCell = xls.Cell("A" & row.ToString)
                            cell.RowHeight2 = cell.RowHeight2 * 2
                        End If
                        ' K, M and O are aligned to the top so that an amount lines up with the
                        ' first line of a two-line caption instead of floating in the middle of
                        ' the taller row.
                        xls.Cell("E" & row.ToString).Value = strLineItemName
                        xls.Cell("E" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                        xls.Cell("E" & row.ToString & ":H" & row.ToString).Attr.Joint = True
                        'K列を上詰め
                        xls.Cell("K" & row.ToString).Attr.PosVert = xlPosVert.xlVertTop
                        'M列を上詰め
                        xls.Cell("M" & row.ToString).Attr.PosVert = xlPosVert.xlVertTop
                        'O列を上詰め
                        xls.Cell("O" & row.ToString).Attr.PosVert = xlPosVert.xlVertTop

                    End If
                Case 6
                    If tb(datacount).Level = 0 Then '最上段の場合
                        xls.Cell("F" & row.ToString).Str = tb(datacount).LineItemName
                        xls.Cell("F" & row.ToString & ":J" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                        xls.Cell("F" & row.ToString & ":J" & row.ToString).Attr.Joint = True
                    ElseIf tb(datacount).Level = 1 Then
                        Dim strLineItemName As String = tb(datacount).LineItemName
                        Dim stArys() As String = Jalnorex.Ixvorio.Framework.Library.Strings.StringDivide(strLineItemName, 2, 18)
                        If Not String.Empty.Equals(stArys(1)) Then
                            strLineItemName = stArys(0) & vbLf & stArys(1)
                            ' The row height is read from and doubled on the E cell of the row
                            ' here, while the TabLevel 5 branch uses the A cell.
                            Dim cell As ExcelCreator.XlsCell = xls.Cell("E" & row.ToString)
                            cell.RowHeight2 = cell.RowHeight2 * 2
                        End If
                        xls.Cell("F" & row.ToString).Value = strLineItemName
                        xls.Cell("F" & row.ToString & ":G" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzLeft
                        xls.Cell("F" & row.ToString & ":I" & row.ToString).Attr.Joint = True
                        'K列を上詰め
                        xls.Cell("K" & row.ToString).Attr.PosVert = xlPosVert.xlVertTop
                        'M列を上詰め
                        xls.Cell("M" & row.ToString).Attr.PosVert = xlPosVert.xlVertTop
                        'O列を上詰め
                        xls.Cell("O" & row.ToString).Attr.PosVert = xlPosVert.xlVertTop

                    End If
            End Select

            '金額セット
            If tb(datacount).Level = 1 Then
                ' A Level 1 amount always goes to K. A Level 0 amount goes to M or O, chosen by
                ' SonotaRiekiJouyoFlg and Renban. For example, with the flag set, Renban 85 goes
                ' to M and Renban 92 goes to O. Without the flag, Renban 22 goes to M and Renban
                ' 23 goes to O. Rows with any other Level get no amount.
                If Not tb(datacount).IsKingakuNull Then
                    xls.Cell("K" & row.ToString).Value = tb(datacount).Kingaku
                    xls.Cell("K" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                    xls.Cell("K" & row.ToString).Attr.Format = KoteiFormat
                End If

            ElseIf tb(datacount).Level = 0 Then
                '項目名強調表示フラグを見てその他収益または費用セット
                If tb(datacount).SonotaRiekiJouyoFlg = True Then
                    '行連番 < 90 の場合 ⇒費用の部
                    If tb(datacount).Renban < 90 Then
                        ' In every branch, a null Kingaku skips both the value and its formatting,
                        ' so the template cell stays untouched.
                        If Not tb(datacount).IsKingakuNull Then
                            xls.Cell("M" & row.ToString).Value = tb(datacount).Kingaku
                            xls.Cell("M" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                            xls.Cell("M" & row.ToString).Attr.Format = KoteiFormat
                        End If

                    Else '行連番 >= 90 の場合　⇒収益の部
                        If Not tb(datacount).IsKingakuNull Then
                            xls.Cell("O" & row.ToString).Value = tb(datacount).Kingaku
                            xls.Cell("O" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                            xls.Cell("O" & row.ToString).Attr.Format = KoteiFormat
                        End If
                    End If
                Else
                    '行連番 < 23 の場合  ⇒販管費の部
                    If tb(datacount).Renban < 23 Then
                        If Not tb(datacount).IsKingakuNull Then
                            xls.Cell("M" & row.ToString).Value = tb(datacount).Kingaku
                            xls.Cell("M" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                            xls.Cell("M" & row.ToString).Attr.Format = KoteiFormat
                        End If

                    Else '行連番 >= 23 の場合　⇒売上総利益の部
                        If Not tb(datacount).IsKingakuNull Then
                            xls.Cell("O" & row.ToString).Value = tb(datacount).Kingaku
                            xls.Cell("O" & row.ToString).Attr.PosHorz = xlPosHorz.xlHorzRight
                            xls.Cell("O" & row.ToString).Attr.Format = KoteiFormat
                        End If
                    End If
                End If
            End If

            '科目区分で罫線を囲う
            If tb(datacount).TabLevel <> 1 Then
                ' TabLevel 1 rows get no K or M border from the kind codes, but the O border below
                ' is applied for every row. Here "2" gives a double line, where the horizontal
                ' layout uses dotted.
                Select Case tb(datacount).KasenKbnL
                    Case "0"
                        engine.LineSetting("K" & row.ToString, _
                                            FwkConst.LinePosition.Outlines, _
                                            FwkConst.xlLineStyle.xlLineStyleNone, _
                                            FwkConst.xlPenWidth.xlPenWidth050)
                    Case "1"
                        engine.LineSetting("K" & row.ToString, _
                                            FwkConst.LinePosition.Outlines, _
                                            FwkConst.xlLineStyle.xlLineStyleSolid, _
                                            FwkConst.xlPenWidth.xlPenWidth050)
                    Case "2"
                        engine.LineSetting("K" & row.ToString, _
                                            FwkConst.LinePosition.Outlines, _
                                            FwkConst.xlLineStyle.xlLineStyleDouble, _
                                            FwkConst.xlPenWidth.xlPenWidth050)
                End Select
                ' KasenKbnC sets the M cell outline with the same code meanings as KasenKbnL uses
                ' for K. Values other than "0", "1" and "2" leave the cell as the template has it.
                Select Case tb(datacount).KasenKbnC
                    Case "0"
                        engine.LineSetting("M" & row.ToString, _
                                            FwkConst.LinePosition.Outlines, _
                                            FwkConst.xlLineStyle.xlLineStyleNone, _
                                            FwkConst.xlPenWidth.xlPenWidth050)
                    Case "1"
                        engine.LineSetting("M" & row.ToString, _
                                            FwkConst.LinePosition.Outlines, _
                                            FwkConst.xlLineStyle.xlLineStyleSolid, _
                                            FwkConst.xlPenWidth.xlPenWidth050)
                    Case "2"
                        engine.LineSetting("M" & row.ToString, _
                                            FwkConst.LinePosition.Outlines, _
                                            FwkConst.xlLineStyle.xlLineStyleDouble, _
                                            FwkConst.xlPenWidth.xlPenWidth050)
                End Select
            End If
            ' KasenKbnR is applied outside the TabLevel check, so even TabLevel 1 rows can get an
            ' outline on O.
            Select Case tb(datacount).KasenKbnR
                Case "0"
                    engine.LineSetting("O" & row.ToString, _
                                        FwkConst.LinePosition.Outlines, _
                                        FwkConst.xlLineStyle.xlLineStyleNone, _
                                        FwkConst.xlPenWidth.xlPenWidth050)
                Case "1"
                    engine.LineSetting("O" & row.ToString, _
                                        FwkConst.LinePosition.Outlines, _
                                        FwkConst.xlLineStyle.xlLineStyleSolid, _
                                        FwkConst.xlPenWidth.xlPenWidth050)
                Case "2"
                    engine.LineSetting("O" & row.ToString, _
                                        FwkConst.LinePosition.Outlines, _
                                        FwkConst.xlLineStyle.xlLineStyleDouble, _
                                        FwkConst.xlPenWidth.xlPenWidth050)
            End Select

            '行連番92の時は下線
            If tb(datacount).Renban = 92 Then
                ' The extra solid underline on O for Renban 92 is drawn after the KasenKbnR
                ' outline, so it is added to that outline. Combined with the TabLevel 1 check on
                ' the next row's Renban, this controls how that row is closed off.
                engine.LineSetting("O" & row.ToString, _
                                    FwkConst.LinePosition.UnderLine, _
                                    FwkConst.xlLineStyle.xlLineStyleSolid, _
                                    FwkConst.xlPenWidth.xlPenWidth050)
            End If

        Next

        '株主資本等変動計算書作成区分が「社員資本等変動計算書」の場合、
        If customInfo.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2" Then

            ' Only the sheet name depends on the make-kind flag in this layout. No captions or
            ' columns change, unlike the horizontal method.
            xls.SheetName = "社員資本等変動計算書"
        Else
            xls.SheetName = "株主資本等変動計算書"
        End If
    End Sub
#End Region

End Class
