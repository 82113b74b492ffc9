' Adds one combined total row to each of up to three period datasets (toki, zenki, zenzenki). Each
' total sums every row of a first source dataset as is, plus every row of a second source dataset
' multiplied by the signed factor seifu. For each period the steps are the same: a detached row is
' created on the target table, and the opening balance and 104 slot amounts (eight column families
' times slots 1 to 13) are accumulated into it. Its GokeiNaibuID is then set to 0, and only after
' that is it attached. The three period blocks share only the reused row variable, so each one
' runs or is skipped on its own, depending on whether its target dataset is Nothing.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace

Imports Zai = Jalnorex.Ixvorio.Zai

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Callers choose which period totals to produce by passing Nothing or a target dataset in the
    ''' add parameters. For any period whose target is given, both matching source datasets must be
    ''' non-null, because their Count is read without a check. The seifu factor applies only to the
    ''' second source set: seifu = -1 gives set 1 minus set 2, seifu = 1 gives their sum, and seifu
    ''' = 0 makes set 2 contribute nothing. Source datasets are only read; the only change is the
    ''' row appended to each given target.
    ''' </summary>
    Private Sub CreateCalcTable(ByVal tokiGokeiKamokuZandaka1 As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal zenkiGokeiKamokuZandaka1 As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal zenzenkiGokeiKamokuZandaka1 As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData _
                                , ByVal tokiGokeiKamokuZandaka2 As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal zenkiGokeiKamokuZandaka2 As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal zenzenkiGokeiKamokuZandaka2 As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal addTokiGokeiKamokuZandaka As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal addZenkiGokeiKamokuZandaka As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData, ByVal addZenZenkiGokeiKamokuZandaka As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData _
                                , ByVal seifu As Decimal)
        ' Holds the row being accumulated. It is reassigned to a fresh row at the start of each
        ' period block, so no totals carry over from one period to the next.
        Dim parentRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        ' i walks the source rows and j walks the 13 numbered slots that are used to build the
        ' column names.
        Dim i, j As Integer
        ' Current-period (toki) total; the whole block is skipped when no target dataset is
        ' passed.
        If addTokiGokeiKamokuZandaka IsNot Nothing Then
            ' The new row follows the target table's schema but is not yet in its Rows collection,
            ' so the partial sums never appear in the table while they are being built.
            parentRow = addTokiGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
            ' An empty first source set adds nothing here: Count - 1 is then -1, so the loop body
            ' never runs.
            For i = 0 To tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka.Count - 1
                ' KishuZandaka is added through the typed property without NDec, unlike the slot
                ' columns. It therefore depends on the typed accessor returning a value for both
                ' the fresh row and each source row.
                parentRow.KishuZandaka = parentRow.KishuZandaka + tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).KishuZandaka
                ' Slots 1 through 13 are visited for every source row. Every slot column named
                ' below must exist on both the target and the source table, or DataRow.Item throws
                ' ArgumentException.
                For j = 1 To 13
                    ' Column names are built by concatenation, so j = 3 gives
                    ' KarikataHasseiGaku3KessanNashi. The running total and the source value both
                    ' go through NDec, their sum is written back, and after the loops each cell
                    ' holds the total over all source rows.
                    parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("Zandaka" & j.ToString & "KessanNashi") = NDec(parentRow.Item("Zandaka" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString & "KessanNashi"))
                    ' The same four families repeat without the KessanNashi suffix (for example
                    ' Zandaka3), so each slot yields eight accumulated columns: four suffixed and
                    ' four plain.
                    parentRow.Item("KarikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString)) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString))
                    parentRow.Item("KashikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString)) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString))
                    parentRow.Item("HasseiGaku" & j.ToString) = NDec(parentRow.Item("HasseiGaku" & j.ToString)) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString))
                    parentRow.Item("Zandaka" & j.ToString) = NDec(parentRow.Item("Zandaka" & j.ToString)) + NDec(tokiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString))
                Next
            Next
            ' Second source set for the current period: same columns, but each source value is
            ' multiplied by seifu before adding. Example for Zandaka3 with set 1 rows holding 100
            ' and 50, one set 2 row holding 30, and seifu = -1: 0 + 100 + 50 + (30 × -1) = 120.
            For i = 0 To tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka.Count - 1
                ' The opening balance is scaled by the same factor as the slot columns, so
                ' KishuZandaka and the slot amounts of the combined row are combined the same way.
                parentRow.KishuZandaka = parentRow.KishuZandaka + tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).KishuZandaka * seifu
                For j = 1 To 13
                    ' Only the source term is scaled; the running total read back from parentRow
                    ' is added unscaled, so each source value is multiplied exactly once.
                    parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("Zandaka" & j.ToString & "KessanNashi") = NDec(parentRow.Item("Zandaka" & j.ToString & "KessanNashi")) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("KarikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString)) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("KashikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString)) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("HasseiGaku" & j.ToString) = NDec(parentRow.Item("HasseiGaku" & j.ToString)) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("Zandaka" & j.ToString) = NDec(parentRow.Item("Zandaka" & j.ToString)) + NDec(tokiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString)) * seifu
                Next
            Next
            ' The combined row gets GokeiNaibuID 0 rather than an ID copied from any source row,
            ' and the ID is set only after all sums are in.
            parentRow.GokeiNaibuID = 0
            ' Attaching last means the target table receives exactly one new row for this period,
            ' holding the complete totals; rows already in the target are not modified.
            addTokiGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(parentRow)
        End If
        ' Previous-period (zenki) total: same steps as the block above, but reading the zenki
        ' source datasets and writing to the zenki target.
        If addZenkiGokeiKamokuZandaka IsNot Nothing Then
            ' Taking a new row from the zenki target drops the reference to the row already
            ' attached to the toki target without changing that row.
            parentRow = addZenkiGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
            ' zenkiGokeiKamokuZandaka1 must be non-null whenever the zenki target is given, since
            ' its Count is read directly.
            For i = 0 To zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka.Count - 1
                parentRow.KishuZandaka = parentRow.KishuZandaka + zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).KishuZandaka
                For j = 1 To 13
                    parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("Zandaka" & j.ToString & "KessanNashi") = NDec(parentRow.Item("Zandaka" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString & "KessanNashi"))
                    parentRow.Item("KarikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString))
                    parentRow.Item("KashikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString))
                    parentRow.Item("HasseiGaku" & j.ToString) = NDec(parentRow.Item("HasseiGaku" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString))
                    parentRow.Item("Zandaka" & j.ToString) = NDec(parentRow.Item("Zandaka" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString))
                Next
            Next
            ' Scaled second set for the previous period, applied exactly as in the current-period
            ' case. With seifu = 1 and one row per set holding HasseiGaku5 = 40 and 10, the total
            ' is 50.
            For i = 0 To zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka.Count - 1
                parentRow.KishuZandaka = parentRow.KishuZandaka + zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).KishuZandaka * seifu
                For j = 1 To 13
                    parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("Zandaka" & j.ToString & "KessanNashi") = NDec(parentRow.Item("Zandaka" & j.ToString & "KessanNashi")) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("KarikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("KashikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("HasseiGaku" & j.ToString) = NDec(parentRow.Item("HasseiGaku" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("Zandaka" & j.ToString) = NDec(parentRow.Item("Zandaka" & j.ToString)) + NDec(zenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString)) * seifu
                Next
            Next
            ' Same zero ID and attach-after-summing order as the current-period block.
            parentRow.GokeiNaibuID = 0
            addZenkiGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(parentRow)
        End If
        ' Period before the previous one (zenzenki): repeats the two-set accumulation against its
        ' own sources and target.
        If addZenZenkiGokeiKamokuZandaka IsNot Nothing Then
            parentRow = addZenZenkiGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
            ' zenzenkiGokeiKamokuZandaka1 must be non-null whenever the zenzenki target is given,
            ' since its Count is read directly.
            For i = 0 To zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka.Count - 1
                parentRow.KishuZandaka = parentRow.KishuZandaka + zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).KishuZandaka
                For j = 1 To 13
                    parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString & "KessanNashi"))
                    parentRow.Item("Zandaka" & j.ToString & "KessanNashi") = NDec(parentRow.Item("Zandaka" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString & "KessanNashi"))
                    parentRow.Item("KarikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString))
                    parentRow.Item("KashikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString))
                    parentRow.Item("HasseiGaku" & j.ToString) = NDec(parentRow.Item("HasseiGaku" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString))
                    parentRow.Item("Zandaka" & j.ToString) = NDec(parentRow.Item("Zandaka" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka1.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString))
                Next
            Next
            ' The second set is scaled by the same seifu as in the other two periods, so all three
            ' totals combine their two sources by one rule.
            For i = 0 To zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka.Count - 1
                parentRow.KishuZandaka = parentRow.KishuZandaka + zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).KishuZandaka * seifu
                For j = 1 To 13
                    parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi") = NDec(parentRow.Item("HasseiGaku" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("Zandaka" & j.ToString & "KessanNashi") = NDec(parentRow.Item("Zandaka" & j.ToString & "KessanNashi")) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString & "KessanNashi")) * seifu
                    parentRow.Item("KarikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KarikataHasseiGaku" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KarikataHasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("KashikataHasseiGaku" & j.ToString) = NDec(parentRow.Item("KashikataHasseiGaku" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("KashikataHasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("HasseiGaku" & j.ToString) = NDec(parentRow.Item("HasseiGaku" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("HasseiGaku" & j.ToString)) * seifu
                    parentRow.Item("Zandaka" & j.ToString) = NDec(parentRow.Item("Zandaka" & j.ToString)) + NDec(zenzenkiGokeiKamokuZandaka2.C_ZaiGokeiKamokuZandaka(i).Item("Zandaka" & j.ToString)) * seifu
                Next
            Next
            ' Every combined row this method adds, one per supplied target, carries GokeiNaibuID
            ' 0.
            parentRow.GokeiNaibuID = 0
            ' The row is attached only after both source sets have been summed into it, so the
            ' zenzenki target also gains a single finished total row.
            addZenZenkiGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(parentRow)
        End If
    End Sub
End Class
