' Fills one ExcelCreator sheet with a table of equity amounts, reaching the sheet through the
' XlsCreator held by an EngineExcel report. The single method first writes the header cells, taken
' from the first M_ZaiKessansho row and from the period and unit values on customInfo. It then
' copies eight data rows of the ZaiKessanshoKabuYokoHyou table into columns E to L, one column per
' data row and one sheet row per item. Only after every amount is placed does it read a flag from
' the first M_ZaiBasicInfo row. That flag decides whether headings are relabelled, whether two
' rows are deleted, and which sheet name is set. The method keeps no fields of its own: every
' value comes from its two parameters or from names it does not declare, such as KoteiFormat and
' ChangeGannen.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data

Imports ExcelCreator


Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits ZaiFwEditBase

#Region "Privateメソッド"

    ''' <summary>
    '''  株主資本等変動計算書を作成する
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="customInfo">決算書出力用データ</param>
    ''' <remarks></remarks>
    Private Sub SetKabuTateHyoKeiShiki(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' This method writes into the sheet by fixed cell addresses. The template must have
        ' the equity items in rows 7 to 22 and the movement columns in E to L. If a row or
        ' column moves in the template, every address below has to change with it.
        Dim xls As XlsCreator = Nothing
        ' Declared as the generated DataTable type, so indexing it yields typed rows that carry an
        ' Is...Null method and a typed property for every item; the Nothing initial value is
        ' replaced below, before the table is first indexed.
        Dim kabuYokoHyou As CZaiKessanshoKabuYokoHyouData.C_ZaiKessanshoKabuYokoHyouDataTable = Nothing

        ' The report must be an EngineExcel. CType raises an InvalidCastException for any
        ' other engine type, and there is no other path through the method.
        Dim ifEXL As EngineExcel = CType(report, EngineExcel)
        ' Every later write, both RowDelete calls and the SheetName assignment go through this one
        ' creator reference, and nothing in the method switches to another sheet, so all of them
        ' act on the same sheet in the order they appear.
        xls = ifEXL.xlsCreator
        ' kabuYokoHyou needs at least eight rows, because row n fills column E plus n (row 0
        ' is column E, row 7 is column L). With fewer rows, the indexer throws part-way
        ' through, after the earlier columns have already been written.
        kabuYokoHyou = customInfo.ZaiKessanshoKabuYokoHyouDs.C_ZaiKessanshoKabuYokoHyou

        ' M_ZaiKessansho(0) assumes the header table has a row. An empty table throws here,
        ' before any cell is written.
        xls.Cell("F1").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihontoHendoKeisanshoTitle

        ' The method merges no cells, so F1 alone carries the title text and its centring; header
        ' cells get only an alignment, never the Format or Fit settings that the amount cells
        ' receive.
        xls.Cell("F1").Attr.PosHorz = XlPosHorz.ppCenter

        ' The organisation name is left-aligned in A4. The period goes on the right in L3 and
        ' L4, and the unit text goes between them in I4.
        xls.Cell("A4").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName


        ' Left alignment keeps the name starting at the left edge of column A however long it is,
        ' the opposite of the period text in L3 and L4, which is anchored to the right.
        xls.Cell("A4").Attr.PosHorz = XlPosHorz.ppLeft

        ' Each period cell joins its prefix constant with the ChangeGannen text: L3 uses
        ' FromNendo and L4 uses ToNendo. The two cells are written independently, so nothing
        ' here checks that the start comes before the end.
        xls.Cell("L3").Str = Ji + ChangeGannen(customInfo.FromNendo)

        ' Right alignment anchors the end of the period text to the right side of column L, the
        ' same side that the amounts below it in L7 to L22 are aligned to.
        xls.Cell("L3").Attr.PosHorz = XlPosHorz.ppRight

        ' The end period is built like L3 but from ToNendo with Itaru in front; both values pass
        ' through ChangeGannen, so any change to how a year is rendered shows up on both lines at
        ' once.
        xls.Cell("L4").Str = Itaru + ChangeGannen(customInfo.ToNendo)

        ' L4 repeats the right alignment of L3 so that the two period lines end at the same edge;
        ' changing only one of them would leave the lines out of line with each other.
        xls.Cell("L4").Attr.PosHorz = XlPosHorz.ppRight


        ' Unlike the other header cells, this one is written through Value, with the
        ' TaniFormat pattern applied to Tanni.
        xls.Cell("I4").Value = String.Format(TaniFormat, customInfo.Tanni)

        ' String.Format puts Tanni into the {0} slot of TaniFormat, and a Tanni of Nothing is
        ' formatted as an empty string; because only one argument is passed, any placeholder
        ' numbered above 0 in TaniFormat would raise a FormatException here.
        xls.Cell("I4").Attr.PosHorz = XlPosHorz.ppLeft

        ' D12 and D13 take their labels from the header row. They line up with Tsumitatekin1
        ' and Tsumitatekin2, which fill rows 12 and 13 in every column.
        xls.Cell("D12").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName1

        ' Apart from D12 and D13, and A7 and B17 in the flag branch further down, no row label is
        ' written by this method, so every other row label stays as the template has it.
        xls.Cell("D12").Attr.PosHorz = XlPosHorz.ppLeft

        ' RowName2 belongs beside row 13 just as RowName1 belongs beside row 12; swapping these
        ' two writes would label each amount row with the other's name while the figures stayed
        ' where they are.
        xls.Cell("D13").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).KabunushiShihonRowName2

        ' Both D labels are left-aligned explicitly, matching A4, so their alignment does not
        ' depend on how the template cell was formatted.
        xls.Cell("D13").Attr.PosHorz = XlPosHorz.ppLeft

        ' Only the column H heading is written from data here. It uses kabuYokoHyou(3), the
        ' same row whose amounts fill H7 to H22, so the heading and its figures must come from
        ' the same index.
        xls.Cell("H6").Str = kabuYokoHyou(3).LineItemName

        ' Centring H6 matches the F1 title. The other seven column headings in row 6 are not
        ' written here, and only J6 is replaced later, in the flag branch alone.
        xls.Cell("H6").Attr.PosHorz = XlPosHorz.ppCenter


        ' Each block below copies one nullable item. A null value leaves the template cell
        ' untouched, including its alignment and format, because the four format lines run
        ' only when a value exists. A zero is written and formatted like any other amount.
        ' Within every column the row order is fixed: 7 Shihonkin, 8 ShihonJunbikin, 9
        ' SonotaShihonjoyokin, 10 ShihonjoyokinGokei, 11 RiekiJunbikin, 12 Tsumitatekin1, 13
        ' Tsumitatekin2, 14 KurinobeRiekiJoyokin, 15 RiekiJoyokinGokei, 16 JikoKabusiki, 17
        ' KabunushiShihonGokei, 18 SonotaYukashokenHyokasagakukin, 19 KurinobeHedgeSonneki, 20
        ' HyokaKansanSagakutoGokei, 21 ShinkabuYoyakuken, 22 JunShisanGokei.
        If kabuYokoHyou(0).IsShihonkinNull = False Then

            ' Amounts go in through Value as the typed column value, whereas the header texts go
            ' in through Str; because the Is...Null test above runs first, a field holding DBNull
            ' is never read through its typed property.
            xls.Cell("E7").Value = kabuYokoHyou(0).Shihonkin
            ' Alignment is set cell by cell, so a template cell that was centred or left-aligned
            ' becomes right-aligned only once it receives an amount.
            xls.Cell("E7").Attr.PosHorz = XlPosHorz.ppRight
            ' KoteiFormat is the single display format for every amount cell in the grid, 8
            ' columns by 16 rows, 128 cells in all; no total row gets a format of its own, so
            ' changing KoteiFormat changes every figure on the sheet.
            xls.Cell("E7").Attr.Format = KoteiFormat
            ' Fit is the last of four settings that repeat in this same order for each of the 128
            ' amount cells. There is no shared helper, so a change to how one amount cell is
            ' written has to be copied into every block, or the columns will differ.
            xls.Cell("E7").Attr.Fit = True
        End If

        ' Each item block stands alone. With ShihonJunbikin null and SonotaShihonjoyokin 500 in
        ' kabuYokoHyou(0), E8 is skipped while E7 and E9 are still written, and E9 shows 500.
        If kabuYokoHyou(0).IsShihonJunbikinNull = False Then

            xls.Cell("E8").Value = kabuYokoHyou(0).ShihonJunbikin
            xls.Cell("E8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E8").Attr.Format = KoteiFormat
            xls.Cell("E8").Attr.Fit = True
        End If

        ' SonotaShihonjoyokin sits one row below ShihonJunbikin here and in every other column, so
        ' an item's sheet row is the same from E to L, and only the column letter follows the data
        ' row index.
        If kabuYokoHyou(0).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("E9").Value = kabuYokoHyou(0).SonotaShihonjoyokin
            xls.Cell("E9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E9").Attr.Format = KoteiFormat
            xls.Cell("E9").Attr.Fit = True
        End If

        ' The subtotal is written as delivered. Rows 8 and 9 are not added up here, so a total
        ' that differs from its parts is printed as it is.
        If kabuYokoHyou(0).IsShihonjoyokinGokeiNull = False Then

            ' Example: with 300 in E8 and 200 in E9 but ShihonjoyokinGokei 450 in kabuYokoHyou(0),
            ' E10 shows 450, and nothing compares it with 300 plus 200.
            xls.Cell("E10").Value = kabuYokoHyou(0).ShihonjoyokinGokei
            xls.Cell("E10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E10").Attr.Format = KoteiFormat
            xls.Cell("E10").Attr.Fit = True
        End If

        ' RiekiJunbikin opens the block of rows 11 to 15, which closes with its own total in row
        ' 15, just as rows 8 and 9 close with the total in row 10.
        If kabuYokoHyou(0).IsRiekiJunbikinNull = False Then

            xls.Cell("E11").Value = kabuYokoHyou(0).RiekiJunbikin
            xls.Cell("E11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E11").Attr.Format = KoteiFormat
            xls.Cell("E11").Attr.Fit = True
        End If

        If kabuYokoHyou(0).IsTsumitatekin1Null = False Then

            xls.Cell("E12").Value = kabuYokoHyou(0).Tsumitatekin1
            xls.Cell("E12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E12").Attr.Format = KoteiFormat
            xls.Cell("E12").Attr.Fit = True
        End If

        ' Tsumitatekin2 is the seventh item in the fixed order, so it goes to row 7 plus 6, which
        ' is E13, directly below Tsumitatekin1 in E12.
        If kabuYokoHyou(0).IsTsumitatekin2Null = False Then

            xls.Cell("E13").Value = kabuYokoHyou(0).Tsumitatekin2
            xls.Cell("E13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E13").Attr.Format = KoteiFormat
            xls.Cell("E13").Attr.Fit = True
        End If

        ' KurinobeRiekiJoyokin in row 14 is the last item before the row 15 total; adding an item
        ' to this block would take a template row and a new address in all eight columns.
        If kabuYokoHyou(0).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("E14").Value = kabuYokoHyou(0).KurinobeRiekiJoyokin
            xls.Cell("E14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E14").Attr.Format = KoteiFormat
            xls.Cell("E14").Attr.Fit = True
        End If

        ' Like the other totals, RiekiJoyokinGokei is taken from the data row rather than
        ' summed from rows 11 to 14.
        If kabuYokoHyou(0).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("E15").Value = kabuYokoHyou(0).RiekiJoyokinGokei
            xls.Cell("E15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E15").Attr.Format = KoteiFormat
            xls.Cell("E15").Attr.Fit = True
        End If

        ' JikoKabusiki is written with whatever sign the data row carries, and no sign is changed
        ' here, so the sign shown in E16 is exactly the sign in the data.
        If kabuYokoHyou(0).IsJikoKabusikiNull = False Then

            xls.Cell("E16").Value = kabuYokoHyou(0).JikoKabusiki
            xls.Cell("E16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E16").Attr.Format = KoteiFormat
            xls.Cell("E16").Attr.Fit = True
        End If

        ' KabunushiShihonGokei in row 17 is copied, not computed. In the "2" branch further
        ' down, its label cell B17 is renamed before any rows are removed.
        If kabuYokoHyou(0).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("E17").Value = kabuYokoHyou(0).KabunushiShihonGokei
            xls.Cell("E17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E17").Attr.Format = KoteiFormat
            xls.Cell("E17").Attr.Fit = True
        End If

        ' Rows 18 to 20 form a separate block below the row 17 total:
        ' SonotaYukashokenHyokasagakukin and KurinobeHedgeSonneki, followed by their own total
        ' HyokaKansanSagakutoGokei in row 20.
        If kabuYokoHyou(0).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("E18").Value = kabuYokoHyou(0).SonotaYukashokenHyokasagakukin
            xls.Cell("E18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E18").Attr.Format = KoteiFormat
            xls.Cell("E18").Attr.Fit = True
        End If

        If kabuYokoHyou(0).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("E19").Value = kabuYokoHyou(0).KurinobeHedgeSonneki
            xls.Cell("E19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E19").Attr.Format = KoteiFormat
            xls.Cell("E19").Attr.Fit = True
        End If

        If kabuYokoHyou(0).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("E20").Value = kabuYokoHyou(0).HyokaKansanSagakutoGokei
            xls.Cell("E20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E20").Attr.Format = KoteiFormat
            xls.Cell("E20").Attr.Fit = True
        End If

        ' ShinkabuYoyakuken in row 21 stands alone between the row 20 total and the final
        ' JunShisanGokei row; like every other amount cell, it is left as the template had it when
        ' its field is null.
        If kabuYokoHyou(0).IsShinkabuYoyakukenNull = False Then

            xls.Cell("E21").Value = kabuYokoHyou(0).ShinkabuYoyakuken
            xls.Cell("E21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E21").Attr.Format = KoteiFormat
            xls.Cell("E21").Attr.Fit = True
        End If

        ' JunShisanGokei in row 22 closes each column and is also copied as delivered.
        If kabuYokoHyou(0).IsJunShisanGokeiNull = False Then

            ' With all sixteen items of kabuYokoHyou(0) null, the whole of E7 to E22 keeps the
            ' template content and no exception is raised; a missing data row stops the method,
            ' but a null field does not.
            xls.Cell("E22").Value = kabuYokoHyou(0).JunShisanGokei
            xls.Cell("E22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("E22").Attr.Format = KoteiFormat
            xls.Cell("E22").Attr.Fit = True
        End If

        ' kabuYokoHyou(1) fills column F with the same row layout as column E. A data row
        ' index and its column letter must be changed together, or amounts land under the
        ' wrong heading.
        If kabuYokoHyou(1).IsShihonkinNull = False Then

            ' Address example: kabuYokoHyou(1) is one letter past E, so its Shihonkin lands in F7;
            ' the same item from kabuYokoHyou(6) lands in K7, six letters past E.
            xls.Cell("F7").Value = kabuYokoHyou(1).Shihonkin
            xls.Cell("F7").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F7").Attr.Format = KoteiFormat
            xls.Cell("F7").Attr.Fit = True
        End If

        ' The F blocks repeat the E blocks with only the data row index and the column letter
        ' changed; the item read and the sheet row stay paired exactly as in column E.
        If kabuYokoHyou(1).IsShihonJunbikinNull = False Then

            xls.Cell("F8").Value = kabuYokoHyou(1).ShihonJunbikin
            xls.Cell("F8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F8").Attr.Format = KoteiFormat
            xls.Cell("F8").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("F9").Value = kabuYokoHyou(1).SonotaShihonjoyokin
            xls.Cell("F9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F9").Attr.Format = KoteiFormat
            xls.Cell("F9").Attr.Fit = True
        End If

        ' Example: ShihonjoyokinGokei is the fourth of the sixteen items, so for kabuYokoHyou(1)
        ' it goes to row 7 plus 3, which is F10.
        If kabuYokoHyou(1).IsShihonjoyokinGokeiNull = False Then

            xls.Cell("F10").Value = kabuYokoHyou(1).ShihonjoyokinGokei
            xls.Cell("F10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F10").Attr.Format = KoteiFormat
            xls.Cell("F10").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsRiekiJunbikinNull = False Then

            xls.Cell("F11").Value = kabuYokoHyou(1).RiekiJunbikin
            xls.Cell("F11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F11").Attr.Format = KoteiFormat
            xls.Cell("F11").Attr.Fit = True
        End If

        ' Tsumitatekin1 in F12 sits beside the D12 label taken from the header row; that label is
        ' written once, not per column, so all eight amounts in row 12 share it.
        If kabuYokoHyou(1).IsTsumitatekin1Null = False Then

            xls.Cell("F12").Value = kabuYokoHyou(1).Tsumitatekin1
            xls.Cell("F12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F12").Attr.Format = KoteiFormat
            xls.Cell("F12").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsTsumitatekin2Null = False Then

            xls.Cell("F13").Value = kabuYokoHyou(1).Tsumitatekin2
            xls.Cell("F13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F13").Attr.Format = KoteiFormat
            xls.Cell("F13").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("F14").Value = kabuYokoHyou(1).KurinobeRiekiJoyokin
            xls.Cell("F14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F14").Attr.Format = KoteiFormat
            xls.Cell("F14").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("F15").Value = kabuYokoHyou(1).RiekiJoyokinGokei
            xls.Cell("F15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F15").Attr.Format = KoteiFormat
            xls.Cell("F15").Attr.Fit = True
        End If

        ' JikoKabusiki is the tenth item, so it goes to row 7 plus 9, which is F16, the same row
        ' it used in column E.
        If kabuYokoHyou(1).IsJikoKabusikiNull = False Then

            xls.Cell("F16").Value = kabuYokoHyou(1).JikoKabusiki
            xls.Cell("F16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F16").Attr.Format = KoteiFormat
            xls.Cell("F16").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("F17").Value = kabuYokoHyou(1).KabunushiShihonGokei
            xls.Cell("F17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F17").Attr.Format = KoteiFormat
            xls.Cell("F17").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("F18").Value = kabuYokoHyou(1).SonotaYukashokenHyokasagakukin
            xls.Cell("F18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F18").Attr.Format = KoteiFormat
            xls.Cell("F18").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("F19").Value = kabuYokoHyou(1).KurinobeHedgeSonneki
            xls.Cell("F19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F19").Attr.Format = KoteiFormat
            xls.Cell("F19").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("F20").Value = kabuYokoHyou(1).HyokaKansanSagakutoGokei
            xls.Cell("F20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F20").Attr.Format = KoteiFormat
            xls.Cell("F20").Attr.Fit = True
        End If

        If kabuYokoHyou(1).IsShinkabuYoyakukenNull = False Then

            xls.Cell("F21").Value = kabuYokoHyou(1).ShinkabuYoyakuken
            xls.Cell("F21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F21").Attr.Format = KoteiFormat
            xls.Cell("F21").Attr.Fit = True
        End If

        ' F22 closes column F. If kabuYokoHyou held only two rows, the method would stop at the
        ' next block, leaving E and F filled and G to L as in the template.
        If kabuYokoHyou(1).IsJunShisanGokeiNull = False Then

            xls.Cell("F22").Value = kabuYokoHyou(1).JunShisanGokei
            xls.Cell("F22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("F22").Attr.Format = KoteiFormat
            xls.Cell("F22").Attr.Fit = True
        End If

        ' kabuYokoHyou(2) fills column G with the same sixteen rows.
        If kabuYokoHyou(2).IsShihonkinNull = False Then

            ' No heading is written for column G, not even in the flag branch, so G6 shows the
            ' template text whatever kabuYokoHyou(2) contains.
            xls.Cell("G7").Value = kabuYokoHyou(2).Shihonkin
            xls.Cell("G7").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G7").Attr.Format = KoteiFormat
            xls.Cell("G7").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsShihonJunbikinNull = False Then

            xls.Cell("G8").Value = kabuYokoHyou(2).ShihonJunbikin
            xls.Cell("G8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G8").Attr.Format = KoteiFormat
            xls.Cell("G8").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("G9").Value = kabuYokoHyou(2).SonotaShihonjoyokin
            xls.Cell("G9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G9").Attr.Format = KoteiFormat
            xls.Cell("G9").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsShihonjoyokinGokeiNull = False Then

            xls.Cell("G10").Value = kabuYokoHyou(2).ShihonjoyokinGokei
            xls.Cell("G10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G10").Attr.Format = KoteiFormat
            xls.Cell("G10").Attr.Fit = True
        End If

        ' Example: kabuYokoHyou(2) is two letters past E and RiekiJunbikin is the fifth item, row
        ' 7 plus 4, so the value lands in G11.
        If kabuYokoHyou(2).IsRiekiJunbikinNull = False Then

            xls.Cell("G11").Value = kabuYokoHyou(2).RiekiJunbikin
            xls.Cell("G11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G11").Attr.Format = KoteiFormat
            xls.Cell("G11").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsTsumitatekin1Null = False Then

            xls.Cell("G12").Value = kabuYokoHyou(2).Tsumitatekin1
            xls.Cell("G12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G12").Attr.Format = KoteiFormat
            xls.Cell("G12").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsTsumitatekin2Null = False Then

            xls.Cell("G13").Value = kabuYokoHyou(2).Tsumitatekin2
            xls.Cell("G13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G13").Attr.Format = KoteiFormat
            xls.Cell("G13").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("G14").Value = kabuYokoHyou(2).KurinobeRiekiJoyokin
            xls.Cell("G14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G14").Attr.Format = KoteiFormat
            xls.Cell("G14").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("G15").Value = kabuYokoHyou(2).RiekiJoyokinGokei
            xls.Cell("G15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G15").Attr.Format = KoteiFormat
            xls.Cell("G15").Attr.Fit = True
        End If

        ' Every column repeats all sixteen items in the same order, so the null test runs sixteen
        ' times per data row, 128 times in all, and each test decides only its own cell.
        If kabuYokoHyou(2).IsJikoKabusikiNull = False Then

            xls.Cell("G16").Value = kabuYokoHyou(2).JikoKabusiki
            xls.Cell("G16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G16").Attr.Format = KoteiFormat
            xls.Cell("G16").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("G17").Value = kabuYokoHyou(2).KabunushiShihonGokei
            xls.Cell("G17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G17").Attr.Format = KoteiFormat
            xls.Cell("G17").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("G18").Value = kabuYokoHyou(2).SonotaYukashokenHyokasagakukin
            xls.Cell("G18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G18").Attr.Format = KoteiFormat
            xls.Cell("G18").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("G19").Value = kabuYokoHyou(2).KurinobeHedgeSonneki
            xls.Cell("G19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G19").Attr.Format = KoteiFormat
            xls.Cell("G19").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("G20").Value = kabuYokoHyou(2).HyokaKansanSagakutoGokei
            xls.Cell("G20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G20").Attr.Format = KoteiFormat
            xls.Cell("G20").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsShinkabuYoyakukenNull = False Then

            xls.Cell("G21").Value = kabuYokoHyou(2).ShinkabuYoyakuken
            xls.Cell("G21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G21").Attr.Format = KoteiFormat
            xls.Cell("G21").Attr.Fit = True
        End If

        If kabuYokoHyou(2).IsJunShisanGokeiNull = False Then

            xls.Cell("G22").Value = kabuYokoHyou(2).JunShisanGokei
            xls.Cell("G22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("G22").Attr.Format = KoteiFormat
            xls.Cell("G22").Attr.Fit = True
        End If

        ' kabuYokoHyou(3) fills column H, the column whose heading in H6 comes from this same
        ' data row.
        If kabuYokoHyou(3).IsShihonkinNull = False Then

            ' This is the one column whose heading and figures both come from the same data row;
            ' if the data rows arrived in a different order, H6 and H7 to H22 would move together,
            ' while the template headings of the other columns stayed where they are.
            xls.Cell("H7").Value = kabuYokoHyou(3).Shihonkin
            xls.Cell("H7").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H7").Attr.Format = KoteiFormat
            xls.Cell("H7").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsShihonJunbikinNull = False Then

            xls.Cell("H8").Value = kabuYokoHyou(3).ShihonJunbikin
            xls.Cell("H8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H8").Attr.Format = KoteiFormat
            xls.Cell("H8").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("H9").Value = kabuYokoHyou(3).SonotaShihonjoyokin
            xls.Cell("H9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H9").Attr.Format = KoteiFormat
            xls.Cell("H9").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsShihonjoyokinGokeiNull = False Then

            xls.Cell("H10").Value = kabuYokoHyou(3).ShihonjoyokinGokei
            xls.Cell("H10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H10").Attr.Format = KoteiFormat
            xls.Cell("H10").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsRiekiJunbikinNull = False Then

            xls.Cell("H11").Value = kabuYokoHyou(3).RiekiJunbikin
            xls.Cell("H11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H11").Attr.Format = KoteiFormat
            xls.Cell("H11").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsTsumitatekin1Null = False Then

            xls.Cell("H12").Value = kabuYokoHyou(3).Tsumitatekin1
            xls.Cell("H12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H12").Attr.Format = KoteiFormat
            xls.Cell("H12").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsTsumitatekin2Null = False Then

            xls.Cell("H13").Value = kabuYokoHyou(3).Tsumitatekin2
            xls.Cell("H13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H13").Attr.Format = KoteiFormat
            xls.Cell("H13").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("H14").Value = kabuYokoHyou(3).KurinobeRiekiJoyokin
            xls.Cell("H14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H14").Attr.Format = KoteiFormat
            xls.Cell("H14").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("H15").Value = kabuYokoHyou(3).RiekiJoyokinGokei
            xls.Cell("H15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H15").Attr.Format = KoteiFormat
            xls.Cell("H15").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsJikoKabusikiNull = False Then

            xls.Cell("H16").Value = kabuYokoHyou(3).JikoKabusiki
            xls.Cell("H16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H16").Attr.Format = KoteiFormat
            xls.Cell("H16").Attr.Fit = True
        End If

        ' H17 holds the KabunushiShihonGokei of kabuYokoHyou(3); in the flag branch its label cell
        ' B17 is renamed, but the amount written here is not touched by that relabel.
        If kabuYokoHyou(3).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("H17").Value = kabuYokoHyou(3).KabunushiShihonGokei
            xls.Cell("H17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H17").Attr.Format = KoteiFormat
            xls.Cell("H17").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("H18").Value = kabuYokoHyou(3).SonotaYukashokenHyokasagakukin
            xls.Cell("H18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H18").Attr.Format = KoteiFormat
            xls.Cell("H18").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("H19").Value = kabuYokoHyou(3).KurinobeHedgeSonneki
            xls.Cell("H19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H19").Attr.Format = KoteiFormat
            xls.Cell("H19").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("H20").Value = kabuYokoHyou(3).HyokaKansanSagakutoGokei
            xls.Cell("H20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H20").Attr.Format = KoteiFormat
            xls.Cell("H20").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsShinkabuYoyakukenNull = False Then

            xls.Cell("H21").Value = kabuYokoHyou(3).ShinkabuYoyakuken
            xls.Cell("H21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H21").Attr.Format = KoteiFormat
            xls.Cell("H21").Attr.Fit = True
        End If

        If kabuYokoHyou(3).IsJunShisanGokeiNull = False Then

            xls.Cell("H22").Value = kabuYokoHyou(3).JunShisanGokei
            xls.Cell("H22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("H22").Attr.Format = KoteiFormat
            xls.Cell("H22").Attr.Fit = True
        End If


        ' kabuYokoHyou(4) fills column I. The unit text in I4 sits in the same column but
        ' above the table, so the two never overlap.
        If kabuYokoHyou(4).IsShihonkinNull = False Then

            ' Example: with Shihonkin 0 in kabuYokoHyou(4), I7 receives 0 with KoteiFormat and
            ' right alignment; only a null Shihonkin would leave I7 as the template had it.
            xls.Cell("I7").Value = kabuYokoHyou(4).Shihonkin
            xls.Cell("I7").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I7").Attr.Format = KoteiFormat
            xls.Cell("I7").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsShihonJunbikinNull = False Then

            xls.Cell("I8").Value = kabuYokoHyou(4).ShihonJunbikin
            xls.Cell("I8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I8").Attr.Format = KoteiFormat
            xls.Cell("I8").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("I9").Value = kabuYokoHyou(4).SonotaShihonjoyokin
            xls.Cell("I9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I9").Attr.Format = KoteiFormat
            xls.Cell("I9").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsShihonjoyokinGokeiNull = False Then

            xls.Cell("I10").Value = kabuYokoHyou(4).ShihonjoyokinGokei
            xls.Cell("I10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I10").Attr.Format = KoteiFormat
            xls.Cell("I10").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsRiekiJunbikinNull = False Then

            xls.Cell("I11").Value = kabuYokoHyou(4).RiekiJunbikin
            xls.Cell("I11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I11").Attr.Format = KoteiFormat
            xls.Cell("I11").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsTsumitatekin1Null = False Then

            xls.Cell("I12").Value = kabuYokoHyou(4).Tsumitatekin1
            xls.Cell("I12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I12").Attr.Format = KoteiFormat
            xls.Cell("I12").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsTsumitatekin2Null = False Then

            xls.Cell("I13").Value = kabuYokoHyou(4).Tsumitatekin2
            xls.Cell("I13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I13").Attr.Format = KoteiFormat
            xls.Cell("I13").Attr.Fit = True
        End If

        ' kabuYokoHyou(4) is four letters past E and KurinobeRiekiJoyokin is the eighth item, row
        ' 7 plus 7, so the value lands in I14.
        If kabuYokoHyou(4).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("I14").Value = kabuYokoHyou(4).KurinobeRiekiJoyokin
            xls.Cell("I14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I14").Attr.Format = KoteiFormat
            xls.Cell("I14").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("I15").Value = kabuYokoHyou(4).RiekiJoyokinGokei
            xls.Cell("I15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I15").Attr.Format = KoteiFormat
            xls.Cell("I15").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsJikoKabusikiNull = False Then

            xls.Cell("I16").Value = kabuYokoHyou(4).JikoKabusiki
            xls.Cell("I16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I16").Attr.Format = KoteiFormat
            xls.Cell("I16").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("I17").Value = kabuYokoHyou(4).KabunushiShihonGokei
            xls.Cell("I17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I17").Attr.Format = KoteiFormat
            xls.Cell("I17").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("I18").Value = kabuYokoHyou(4).SonotaYukashokenHyokasagakukin
            xls.Cell("I18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I18").Attr.Format = KoteiFormat
            xls.Cell("I18").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("I19").Value = kabuYokoHyou(4).KurinobeHedgeSonneki
            xls.Cell("I19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I19").Attr.Format = KoteiFormat
            xls.Cell("I19").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("I20").Value = kabuYokoHyou(4).HyokaKansanSagakutoGokei
            xls.Cell("I20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I20").Attr.Format = KoteiFormat
            xls.Cell("I20").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsShinkabuYoyakukenNull = False Then

            xls.Cell("I21").Value = kabuYokoHyou(4).ShinkabuYoyakuken
            xls.Cell("I21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I21").Attr.Format = KoteiFormat
            xls.Cell("I21").Attr.Fit = True
        End If

        If kabuYokoHyou(4).IsJunShisanGokeiNull = False Then

            xls.Cell("I22").Value = kabuYokoHyou(4).JunShisanGokei
            xls.Cell("I22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("I22").Attr.Format = KoteiFormat
            xls.Cell("I22").Attr.Fit = True
        End If

        ' kabuYokoHyou(5) fills column J. In the "2" branch, J6 above this column gets a
        ' replacement heading.
        If kabuYokoHyou(5).IsShihonkinNull = False Then

            ' J7 to J22 are written the same way in both branches; the flag only decides whether
            ' the J6 heading above them is replaced afterwards, so the amounts never depend on the
            ' flag.
            xls.Cell("J7").Value = kabuYokoHyou(5).Shihonkin
            xls.Cell("J7").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J7").Attr.Format = KoteiFormat
            xls.Cell("J7").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsShihonJunbikinNull = False Then

            xls.Cell("J8").Value = kabuYokoHyou(5).ShihonJunbikin
            xls.Cell("J8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J8").Attr.Format = KoteiFormat
            xls.Cell("J8").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("J9").Value = kabuYokoHyou(5).SonotaShihonjoyokin
            xls.Cell("J9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J9").Attr.Format = KoteiFormat
            xls.Cell("J9").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsShihonjoyokinGokeiNull = False Then

            xls.Cell("J10").Value = kabuYokoHyou(5).ShihonjoyokinGokei
            xls.Cell("J10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J10").Attr.Format = KoteiFormat
            xls.Cell("J10").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsRiekiJunbikinNull = False Then

            xls.Cell("J11").Value = kabuYokoHyou(5).RiekiJunbikin
            xls.Cell("J11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J11").Attr.Format = KoteiFormat
            xls.Cell("J11").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsTsumitatekin1Null = False Then

            xls.Cell("J12").Value = kabuYokoHyou(5).Tsumitatekin1
            xls.Cell("J12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J12").Attr.Format = KoteiFormat
            xls.Cell("J12").Attr.Fit = True
        End If

        ' J13 takes Tsumitatekin2 from kabuYokoHyou(5) and sits in the row labelled by D13, which
        ' came from RowName2 of the header row.
        If kabuYokoHyou(5).IsTsumitatekin2Null = False Then

            xls.Cell("J13").Value = kabuYokoHyou(5).Tsumitatekin2
            xls.Cell("J13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J13").Attr.Format = KoteiFormat
            xls.Cell("J13").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("J14").Value = kabuYokoHyou(5).KurinobeRiekiJoyokin
            xls.Cell("J14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J14").Attr.Format = KoteiFormat
            xls.Cell("J14").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("J15").Value = kabuYokoHyou(5).RiekiJoyokinGokei
            xls.Cell("J15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J15").Attr.Format = KoteiFormat
            xls.Cell("J15").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsJikoKabusikiNull = False Then

            xls.Cell("J16").Value = kabuYokoHyou(5).JikoKabusiki
            xls.Cell("J16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J16").Attr.Format = KoteiFormat
            xls.Cell("J16").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("J17").Value = kabuYokoHyou(5).KabunushiShihonGokei
            xls.Cell("J17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J17").Attr.Format = KoteiFormat
            xls.Cell("J17").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("J18").Value = kabuYokoHyou(5).SonotaYukashokenHyokasagakukin
            xls.Cell("J18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J18").Attr.Format = KoteiFormat
            xls.Cell("J18").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("J19").Value = kabuYokoHyou(5).KurinobeHedgeSonneki
            xls.Cell("J19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J19").Attr.Format = KoteiFormat
            xls.Cell("J19").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("J20").Value = kabuYokoHyou(5).HyokaKansanSagakutoGokei
            xls.Cell("J20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J20").Attr.Format = KoteiFormat
            xls.Cell("J20").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsShinkabuYoyakukenNull = False Then

            xls.Cell("J21").Value = kabuYokoHyou(5).ShinkabuYoyakuken
            xls.Cell("J21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J21").Attr.Format = KoteiFormat
            xls.Cell("J21").Attr.Fit = True
        End If

        If kabuYokoHyou(5).IsJunShisanGokeiNull = False Then

            xls.Cell("J22").Value = kabuYokoHyou(5).JunShisanGokei
            xls.Cell("J22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("J22").Attr.Format = KoteiFormat
            xls.Cell("J22").Attr.Fit = True
        End If

        ' kabuYokoHyou(6) fills column K with the same row layout.
        If kabuYokoHyou(6).IsShihonkinNull = False Then

            ' Column K gets only amounts: no heading in row 6 and no header cell above it is
            ' written, so its heading is the template's in both branches.
            xls.Cell("K7").Value = kabuYokoHyou(6).Shihonkin
            xls.Cell("K7").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K7").Attr.Format = KoteiFormat
            xls.Cell("K7").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsShihonJunbikinNull = False Then

            xls.Cell("K8").Value = kabuYokoHyou(6).ShihonJunbikin
            xls.Cell("K8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K8").Attr.Format = KoteiFormat
            xls.Cell("K8").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("K9").Value = kabuYokoHyou(6).SonotaShihonjoyokin
            xls.Cell("K9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K9").Attr.Format = KoteiFormat
            xls.Cell("K9").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsShihonjoyokinGokeiNull = False Then

            xls.Cell("K10").Value = kabuYokoHyou(6).ShihonjoyokinGokei
            xls.Cell("K10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K10").Attr.Format = KoteiFormat
            xls.Cell("K10").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsRiekiJunbikinNull = False Then

            xls.Cell("K11").Value = kabuYokoHyou(6).RiekiJunbikin
            xls.Cell("K11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K11").Attr.Format = KoteiFormat
            xls.Cell("K11").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsTsumitatekin1Null = False Then

            xls.Cell("K12").Value = kabuYokoHyou(6).Tsumitatekin1
            xls.Cell("K12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K12").Attr.Format = KoteiFormat
            xls.Cell("K12").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsTsumitatekin2Null = False Then

            xls.Cell("K13").Value = kabuYokoHyou(6).Tsumitatekin2
            xls.Cell("K13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K13").Attr.Format = KoteiFormat
            xls.Cell("K13").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("K14").Value = kabuYokoHyou(6).KurinobeRiekiJoyokin
            xls.Cell("K14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K14").Attr.Format = KoteiFormat
            xls.Cell("K14").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("K15").Value = kabuYokoHyou(6).RiekiJoyokinGokei
            xls.Cell("K15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K15").Attr.Format = KoteiFormat
            xls.Cell("K15").Attr.Fit = True
        End If

        ' When the flag is "2", two rows are deleted after this point, so cells written now, such
        ' as K16, may end up one or two rows higher or be removed; every write address here refers
        ' to the layout before those deletions.
        If kabuYokoHyou(6).IsJikoKabusikiNull = False Then

            xls.Cell("K16").Value = kabuYokoHyou(6).JikoKabusiki
            xls.Cell("K16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K16").Attr.Format = KoteiFormat
            xls.Cell("K16").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("K17").Value = kabuYokoHyou(6).KabunushiShihonGokei
            xls.Cell("K17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K17").Attr.Format = KoteiFormat
            xls.Cell("K17").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("K18").Value = kabuYokoHyou(6).SonotaYukashokenHyokasagakukin
            xls.Cell("K18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K18").Attr.Format = KoteiFormat
            xls.Cell("K18").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("K19").Value = kabuYokoHyou(6).KurinobeHedgeSonneki
            xls.Cell("K19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K19").Attr.Format = KoteiFormat
            xls.Cell("K19").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("K20").Value = kabuYokoHyou(6).HyokaKansanSagakutoGokei
            xls.Cell("K20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K20").Attr.Format = KoteiFormat
            xls.Cell("K20").Attr.Fit = True
        End If

        If kabuYokoHyou(6).IsShinkabuYoyakukenNull = False Then

            xls.Cell("K21").Value = kabuYokoHyou(6).ShinkabuYoyakuken
            xls.Cell("K21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K21").Attr.Format = KoteiFormat
            xls.Cell("K21").Attr.Fit = True
        End If

        ' K22 ends column K; the next block moves on to kabuYokoHyou(7), the eighth and last data
        ' row the method reads.
        If kabuYokoHyou(6).IsJunShisanGokeiNull = False Then

            xls.Cell("K22").Value = kabuYokoHyou(6).JunShisanGokei
            xls.Cell("K22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("K22").Attr.Format = KoteiFormat
            xls.Cell("K22").Attr.Fit = True
        End If

        ' kabuYokoHyou(7) fills column L, the last movement column. It is also the column
        ' under the period cells L3 and L4.
        If kabuYokoHyou(7).IsShihonkinNull = False Then

            ' Column L reads kabuYokoHyou(7), the highest index used; rows of the table past index
            ' 7 are never read, so extra data rows produce no extra columns.
            xls.Cell("L7").Value = kabuYokoHyou(7).Shihonkin
            xls.Cell("L7").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L7").Attr.Format = KoteiFormat
            xls.Cell("L7").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsShihonJunbikinNull = False Then

            xls.Cell("L8").Value = kabuYokoHyou(7).ShihonJunbikin
            xls.Cell("L8").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L8").Attr.Format = KoteiFormat
            xls.Cell("L8").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsSonotaShihonjoyokinNull = False Then

            xls.Cell("L9").Value = kabuYokoHyou(7).SonotaShihonjoyokin
            xls.Cell("L9").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L9").Attr.Format = KoteiFormat
            xls.Cell("L9").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsShihonjoyokinGokeiNull = False Then

            xls.Cell("L10").Value = kabuYokoHyou(7).ShihonjoyokinGokei
            xls.Cell("L10").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L10").Attr.Format = KoteiFormat
            xls.Cell("L10").Attr.Fit = True
        End If


        ' Example: RiekiJunbikin is the fifth item and kabuYokoHyou(7) is seven letters past E, so
        ' the value lands in L11.
        If kabuYokoHyou(7).IsRiekiJunbikinNull = False Then

            xls.Cell("L11").Value = kabuYokoHyou(7).RiekiJunbikin
            xls.Cell("L11").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L11").Attr.Format = KoteiFormat
            xls.Cell("L11").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsTsumitatekin1Null = False Then

            xls.Cell("L12").Value = kabuYokoHyou(7).Tsumitatekin1
            xls.Cell("L12").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L12").Attr.Format = KoteiFormat
            xls.Cell("L12").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsTsumitatekin2Null = False Then

            xls.Cell("L13").Value = kabuYokoHyou(7).Tsumitatekin2
            xls.Cell("L13").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L13").Attr.Format = KoteiFormat
            xls.Cell("L13").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsKurinobeRiekiJoyokinNull = False Then

            xls.Cell("L14").Value = kabuYokoHyou(7).KurinobeRiekiJoyokin
            xls.Cell("L14").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L14").Attr.Format = KoteiFormat
            xls.Cell("L14").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsRiekiJoyokinGokeiNull = False Then

            xls.Cell("L15").Value = kabuYokoHyou(7).RiekiJoyokinGokei
            xls.Cell("L15").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L15").Attr.Format = KoteiFormat
            xls.Cell("L15").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsJikoKabusikiNull = False Then

            xls.Cell("L16").Value = kabuYokoHyou(7).JikoKabusiki
            xls.Cell("L16").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L16").Attr.Format = KoteiFormat
            xls.Cell("L16").Attr.Fit = True
        End If

        ' L17 is the last cell of the row whose label B17 is replaced in the flag branch; all
        ' eight amounts in row 17, E17 to L17, are in place before that relabel runs.
        If kabuYokoHyou(7).IsKabunushiShihonGokeiNull = False Then

            xls.Cell("L17").Value = kabuYokoHyou(7).KabunushiShihonGokei
            xls.Cell("L17").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L17").Attr.Format = KoteiFormat
            xls.Cell("L17").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsSonotaYukashokenHyokasagakukinNull = False Then

            xls.Cell("L18").Value = kabuYokoHyou(7).SonotaYukashokenHyokasagakukin
            xls.Cell("L18").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L18").Attr.Format = KoteiFormat
            xls.Cell("L18").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsKurinobeHedgeSonnekiNull = False Then

            xls.Cell("L19").Value = kabuYokoHyou(7).KurinobeHedgeSonneki
            xls.Cell("L19").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L19").Attr.Format = KoteiFormat
            xls.Cell("L19").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsHyokaKansanSagakutoGokeiNull = False Then

            xls.Cell("L20").Value = kabuYokoHyou(7).HyokaKansanSagakutoGokei
            xls.Cell("L20").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L20").Attr.Format = KoteiFormat
            xls.Cell("L20").Attr.Fit = True
        End If

        If kabuYokoHyou(7).IsShinkabuYoyakukenNull = False Then

            xls.Cell("L21").Value = kabuYokoHyou(7).ShinkabuYoyakuken
            xls.Cell("L21").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L21").Attr.Format = KoteiFormat
            xls.Cell("L21").Attr.Fit = True
        End If

        ' L22 is the last amount written. From here on the method only reads the flag and changes
        ' labels, rows and the sheet name, so the whole grid is filled before any of that.
        If kabuYokoHyou(7).IsJunShisanGokeiNull = False Then

            xls.Cell("L22").Value = kabuYokoHyou(7).JunShisanGokei
            xls.Cell("L22").Attr.PosHorz = XlPosHorz.ppRight
            xls.Cell("L22").Attr.Format = KoteiFormat
            xls.Cell("L22").Attr.Fit = True
        End If

        ' The flag is compared as a string, so any value other than "2", including an empty
        ' one, takes the Else branch. M_ZaiBasicInfo(0) needs a row, or this line throws after
        ' every amount has already been written.
        If customInfo.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "2" Then

            ' The same vbLf argument fills both {0} slots, so the heading text in J6 carries
            ' two line feeds.
            xls.Cell("J6").Value = String.Format("社員資本以外{0}の項目の当期{0}変動額(純額)", vbLf)
            ' A7 and B17 are addressed in the layout as it was before any row is deleted.
            ' These relabels must stay ahead of the RowDelete calls, because deleting row 15
            ' shifts every row below it up by one and B17 would then name a different row.
            xls.Cell("A7").Value = "社員資本"

            ' Like J6 and A7, B17 is written through Value with a fixed string rather than from
            ' data, so the wording of these labels can change only here in the code.
            xls.Cell("B17").Value = "社員資本合計"
            ' The higher row is deleted first so that index 15 still points at the same row as
            ' before. Deleting 15 first would move the row then at index 20 up one place, and
            ' the second call would remove its neighbour instead. Both deletions run after all
            ' amounts are written, so the figures in those rows are dropped along with them.
            xls.RowDelete(20, 1)
            ' The RowDelete(20, 1) above removed one row, and only the rows below it moved up, so
            ' index 15 still names its original row. After this second call the sheet has two rows
            ' fewer, and the grid row written as row 22 now sits two rows higher, as row 20.
            xls.RowDelete(15, 1)

            ' The sheet name is set in both branches, so the tab never keeps the name it had
            ' in the template.
            xls.SheetName = "社員資本等変動計算書"

        Else

            ' Any flag value other than "2" gets this name, with all sixteen item rows and the
            ' template's own labels kept.
            xls.SheetName = "株主資本等変動計算書"

        End If
    End Sub
#End Region

End Class
