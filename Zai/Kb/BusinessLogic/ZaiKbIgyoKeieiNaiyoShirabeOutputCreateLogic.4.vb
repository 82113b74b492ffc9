' Gathers account balances for the toki, zenki and zenzenki periods and reduces them to per-range
' summaries held in class fields. It fetches one balance table per period from ZaiFw2ZandakaLogic.
' Then, for each account range field, it passes one period table, the range, outputStyleData and a
' target dataset to GetSummaryKamokuZandaka. After each call the target's C_ZaiKamokuZandaka table
' is checked: if it has rows, they are copied into the matching DataRow field as a typed row
' array; if not, that field is replaced by what SetKamokuZandaka returns for its current value.
' Some ranges are summarised for one period, some for two and some for all three.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region " Private Method "

    ''' <summary>
    ''' The only input is the user context; the ranges, outputStyleData and every target Data and
    ''' DataRow member used here are class fields. Each target Data field is dereferenced through
    ''' C_ZaiKamokuZandaka.Count with no Nothing check, so every one must already hold a dataset
    ''' when this runs, or a NullReferenceException stops the method partway through.
    ''' </summary>
    Private Sub CallSummaryKamokuZandaka(userContext As UserContextData)
        ' 当期・前期・前々期の残高を取得する(科目単位)
        Dim zandakaLogic = New Fw2.BusinessLogic.ZaiFw2ZandakaLogic
        ' The three calls share one userContext, so kiKbn alone picks the period (1 current, 2 previous, 3 two years back). Each
        ' table is built once and reused by every summary call below. All three must exist before
        ' the first GetSummaryKamokuZandaka call.
        Dim tokiKamokuZandakaData = zandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 1)
        ' The zenki table is read by twelve ranges: the two Jiyushinryo ranges plus the ten ranges
        ' that also have a zenzenki target. The other ranges use only the toki table.
        Dim zenkiKamokuZandakaData = zandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 2)
        ' The zenzenki table is read by ten ranges: Yakuinhoshu, Iyakuhinhi, ShinryoZairyohi,
        ' KyushokuZairyohi, IryoKiguBihin, Itakuhi, SonotaShueki, Tozashisan,
        ' KimatsuZairyoTanaoroshi and SknGenkinAndRyudoseiYokin.
        Dim zenzenkiKamokuZandakaData = zandakaLogic.CreateKanjoAndHojoZandakaTable(userContext, 3)

        ' Every block repeats this pattern, and the period table passed as the first argument is
        ' what picks the period. The Count test right after reads the target dataset, so the block
        ' depends on GetSummaryKamokuZandaka leaving its result rows in target.C_ZaiKamokuZandaka.
        ' Nothing here clears that table first, so the Count reflects whatever it holds when the
        ' call returns.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoHokenshinryoNyuin, outputStyleData, tokiRangeIgyoHokenshinryoNyuinData)
        ' The branch turns on row count alone. For example, if the summary leaves 3 rows, the
        ' field becomes a 3-element array; with 0 rows, the else branch runs instead.
        If tokiRangeIgyoHokenshinryoNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            ' Select() with no filter returns every row of the table in a new array, in
            ' primary-key order when the table has a key. The CType gives the field the typed row
            ' type. The array is a snapshot: rows added to the table later do not appear in it,
            ' but the row objects are the same ones the table holds.
            tokiRangeIgyoHokenshinryoNyuinDataRow = CType(tokiRangeIgyoHokenshinryoNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            ' For an empty result, the field's previous value is handed to SetKamokuZandaka and
            ' the return value overwrites the field, so the field is reassigned on both branches.
            tokiRangeIgyoHokenshinryoNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoHokenshinryoNyuinDataRow)
        End If

        ' The two Hokenshinryo ranges, Nyuin above and Gairai here, are summarised only against
        ' the toki table; no zenki or zenzenki target is filled for either.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoHokenshinryoGairai, outputStyleData, tokiRangeIgyoHokenshinryoGairaiData)
        If tokiRangeIgyoHokenshinryoGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoHokenshinryoGairaiDataRow = CType(tokiRangeIgyoHokenshinryoGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoHokenshinryoGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoHokenshinryoGairaiDataRow)
        End If

        ' The Jiyushinryo ranges are the only ones here summarised for exactly two periods, toki
        ' and then zenki. Both blocks of a pair pass the same range field, so only the period
        ' table and the target differ.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoJiyushinryoNyuin, outputStyleData, tokiRangeIgyoJiyushinryoNyuinData)
        If tokiRangeIgyoJiyushinryoNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoJiyushinryoNyuinDataRow = CType(tokiRangeIgyoJiyushinryoNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoJiyushinryoNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoJiyushinryoNyuinDataRow)
        End If
        ' This is the zenki half of the Jiyushinryo Nyuin pair. It writes its own Data and DataRow
        ' fields, so the toki result from the block above is left as it was.
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoJiyushinryoNyuin, outputStyleData, zenkiRangeIgyoJiyushinryoNyuinData)
        If zenkiRangeIgyoJiyushinryoNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoJiyushinryoNyuinDataRow = CType(zenkiRangeIgyoJiyushinryoNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoJiyushinryoNyuinDataRow = SetKamokuZandaka(zenkiRangeIgyoJiyushinryoNyuinDataRow)
        End If

        ' This is the Gairai counterpart of the two-period Jiyushinryo pattern, again toki first
        ' and zenki in the next block.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoJiyushinryoGairai, outputStyleData, tokiRangeIgyoJiyushinryoGairaiData)
        If tokiRangeIgyoJiyushinryoGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoJiyushinryoGairaiDataRow = CType(tokiRangeIgyoJiyushinryoGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoJiyushinryoGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoJiyushinryoGairaiDataRow)
        End If
        ' The zenki Gairai block mirrors the one above and reuses the same zenki table that the
        ' Nyuin block just read.
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoJiyushinryoGairai, outputStyleData, zenkiRangeIgyoJiyushinryoGairaiData)
        If zenkiRangeIgyoJiyushinryoGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoJiyushinryoGairaiDataRow = CType(zenkiRangeIgyoJiyushinryoGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoJiyushinryoGairaiDataRow = SetKamokuZandaka(zenkiRangeIgyoJiyushinryoGairaiDataRow)
        End If

        ' From Yakuinhoshu through Itakuhi, each of the six ranges runs three times: against the
        ' toki, zenki and zenzenki tables, in that order. Each run writes a separate target and
        ' row field.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoYakuinhoshu, outputStyleData, tokiRangeIgyoYakuinhoshuData)
        If tokiRangeIgyoYakuinhoshuData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoYakuinhoshuDataRow = CType(tokiRangeIgyoYakuinhoshuData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoYakuinhoshuDataRow = SetKamokuZandaka(tokiRangeIgyoYakuinhoshuDataRow)
        End If
        ' The zenki Yakuinhoshu summary uses the same range as the toki block. If the range field
        ' changed between the two calls, the periods would no longer describe the same accounts.
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoYakuinhoshu, outputStyleData, zenkiRangeIgyoYakuinhoshuData)
        If zenkiRangeIgyoYakuinhoshuData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoYakuinhoshuDataRow = CType(zenkiRangeIgyoYakuinhoshuData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoYakuinhoshuDataRow = SetKamokuZandaka(zenkiRangeIgyoYakuinhoshuDataRow)
        End If
        ' This is the first read of zenzenkiKamokuZandakaData, though the table was built up front
        ' alongside the others.
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoYakuinhoshu, outputStyleData, zenzenkiRangeIgyoYakuinhoshuData)
        If zenzenkiRangeIgyoYakuinhoshuData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeIgyoYakuinhoshuDataRow = CType(zenzenkiRangeIgyoYakuinhoshuData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeIgyoYakuinhoshuDataRow = SetKamokuZandaka(zenzenkiRangeIgyoYakuinhoshuDataRow)
        End If

        ' Iyakuhinhi follows the same three-period sequence as Yakuinhoshu, with the toki block
        ' first.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoIyakuhinhi, outputStyleData, tokiRangeIgyoIyakuhinhiData)
        If tokiRangeIgyoIyakuhinhiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoIyakuhinhiDataRow = CType(tokiRangeIgyoIyakuhinhiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoIyakuhinhiDataRow = SetKamokuZandaka(tokiRangeIgyoIyakuhinhiDataRow)
        End If
        ' This is the zenki Iyakuhinhi block; it fills zenkiRangeIgyoIyakuhinhiData and its row
        ' field and nothing else in the shown lines.
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoIyakuhinhi, outputStyleData, zenkiRangeIgyoIyakuhinhiData)
        If zenkiRangeIgyoIyakuhinhiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoIyakuhinhiDataRow = CType(zenkiRangeIgyoIyakuhinhiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoIyakuhinhiDataRow = SetKamokuZandaka(zenkiRangeIgyoIyakuhinhiDataRow)
        End If
        ' This is the zenzenki Iyakuhinhi block, which completes that range's three period
        ' results.
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoIyakuhinhi, outputStyleData, zenzenkiRangeIgyoIyakuhinhiData)
        If zenzenkiRangeIgyoIyakuhinhiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeIgyoIyakuhinhiDataRow = CType(zenzenkiRangeIgyoIyakuhinhiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeIgyoIyakuhinhiDataRow = SetKamokuZandaka(zenzenkiRangeIgyoIyakuhinhiDataRow)
        End If

        ' ShinryoZairyohi is handled in the same three blocks as the ranges above, toki then zenki
        ' then zenzenki.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoShinryoZairyohi, outputStyleData, tokiRangeIgyoShinryoZairyohiData)
        If tokiRangeIgyoShinryoZairyohiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoShinryoZairyohiDataRow = CType(tokiRangeIgyoShinryoZairyohiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoShinryoZairyohiDataRow = SetKamokuZandaka(tokiRangeIgyoShinryoZairyohiDataRow)
        End If
        ' If the zenki table has no balances in this range and the summary returns no rows, the
        ' zenki field goes through SetKamokuZandaka even when the toki block above found rows.
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoShinryoZairyohi, outputStyleData, zenkiRangeIgyoShinryoZairyohiData)
        If zenkiRangeIgyoShinryoZairyohiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoShinryoZairyohiDataRow = CType(zenkiRangeIgyoShinryoZairyohiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoShinryoZairyohiDataRow = SetKamokuZandaka(zenkiRangeIgyoShinryoZairyohiDataRow)
        End If
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoShinryoZairyohi, outputStyleData, zenzenkiRangeIgyoShinryoZairyohiData)
        If zenzenkiRangeIgyoShinryoZairyohiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeIgyoShinryoZairyohiDataRow = CType(zenzenkiRangeIgyoShinryoZairyohiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeIgyoShinryoZairyohiDataRow = SetKamokuZandaka(zenzenkiRangeIgyoShinryoZairyohiDataRow)
        End If

        ' KyushokuZairyohi runs the three-period sequence, each period deciding its own branch
        ' independently.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoKyushokuZairyohi, outputStyleData, tokiRangeIgyoKyushokuZairyohiData)
        If tokiRangeIgyoKyushokuZairyohiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoKyushokuZairyohiDataRow = CType(tokiRangeIgyoKyushokuZairyohiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoKyushokuZairyohiDataRow = SetKamokuZandaka(tokiRangeIgyoKyushokuZairyohiDataRow)
        End If
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoKyushokuZairyohi, outputStyleData, zenkiRangeIgyoKyushokuZairyohiData)
        If zenkiRangeIgyoKyushokuZairyohiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoKyushokuZairyohiDataRow = CType(zenkiRangeIgyoKyushokuZairyohiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoKyushokuZairyohiDataRow = SetKamokuZandaka(zenkiRangeIgyoKyushokuZairyohiDataRow)
        End If
        ' This is the zenzenki KyushokuZairyohi block; it is independent of the two blocks before
        ' it, apart from sharing the range and outputStyleData.
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoKyushokuZairyohi, outputStyleData, zenzenkiRangeIgyoKyushokuZairyohiData)
        If zenzenkiRangeIgyoKyushokuZairyohiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeIgyoKyushokuZairyohiDataRow = CType(zenzenkiRangeIgyoKyushokuZairyohiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeIgyoKyushokuZairyohiDataRow = SetKamokuZandaka(zenzenkiRangeIgyoKyushokuZairyohiDataRow)
        End If

        ' IryoKiguBihin is summarised for all three periods in the same way.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoIryoKiguBihin, outputStyleData, tokiRangeIgyoIryoKiguBihinData)
        If tokiRangeIgyoIryoKiguBihinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoIryoKiguBihinDataRow = CType(tokiRangeIgyoIryoKiguBihinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoIryoKiguBihinDataRow = SetKamokuZandaka(tokiRangeIgyoIryoKiguBihinDataRow)
        End If
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoIryoKiguBihin, outputStyleData, zenkiRangeIgyoIryoKiguBihinData)
        If zenkiRangeIgyoIryoKiguBihinData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoIryoKiguBihinDataRow = CType(zenkiRangeIgyoIryoKiguBihinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoIryoKiguBihinDataRow = SetKamokuZandaka(zenkiRangeIgyoIryoKiguBihinDataRow)
        End If
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoIryoKiguBihin, outputStyleData, zenzenkiRangeIgyoIryoKiguBihinData)
        If zenzenkiRangeIgyoIryoKiguBihinData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeIgyoIryoKiguBihinDataRow = CType(zenzenkiRangeIgyoIryoKiguBihinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeIgyoIryoKiguBihinDataRow = SetKamokuZandaka(zenzenkiRangeIgyoIryoKiguBihinDataRow)
        End If

        ' Itakuhi is the last of the six consecutive three-period ranges.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoItakuhi, outputStyleData, tokiRangeIgyoItakuhiData)
        If tokiRangeIgyoItakuhiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoItakuhiDataRow = CType(tokiRangeIgyoItakuhiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoItakuhiDataRow = SetKamokuZandaka(tokiRangeIgyoItakuhiDataRow)
        End If
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoItakuhi, outputStyleData, zenkiRangeIgyoItakuhiData)
        If zenkiRangeIgyoItakuhiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoItakuhiDataRow = CType(zenkiRangeIgyoItakuhiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoItakuhiDataRow = SetKamokuZandaka(zenkiRangeIgyoItakuhiDataRow)
        End If
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoItakuhi, outputStyleData, zenzenkiRangeIgyoItakuhiData)
        If zenzenkiRangeIgyoItakuhiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeIgyoItakuhiDataRow = CType(zenzenkiRangeIgyoItakuhiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeIgyoItakuhiDataRow = SetKamokuZandaka(zenzenkiRangeIgyoItakuhiDataRow)
        End If

        ' From here through SonotaShunyu, each of the seventeen ranges is summarised against the
        ' toki table alone. These cover the Kokuho, Kenho, Seiho, Sonota, Jibai, Rosai and Ippan
        ' variants for Nyuin and Gairai, the overall Nyuin and Gairai ranges, and SonotaShunyu.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoKokuhoNyuin, outputStyleData, tokiRangeIgyoKokuhoNyuinData)
        If tokiRangeIgyoKokuhoNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoKokuhoNyuinDataRow = CType(tokiRangeIgyoKokuhoNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoKokuhoNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoKokuhoNyuinDataRow)
        End If

        ' The Kenho Nyuin target is filled from its own range, with no reference to the Kokuho
        ' result just computed.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoKenhoNyuin, outputStyleData, tokiRangeIgyoKenhoNyuinData)
        If tokiRangeIgyoKenhoNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoKenhoNyuinDataRow = CType(tokiRangeIgyoKenhoNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoKenhoNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoKenhoNyuinDataRow)
        End If

        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoSeihoNyuin, outputStyleData, tokiRangeIgyoSeihoNyuinData)
        If tokiRangeIgyoSeihoNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoSeihoNyuinDataRow = CType(tokiRangeIgyoSeihoNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoSeihoNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoSeihoNyuinDataRow)
        End If

        ' The overall Nyuin range has its own target and is computed straight from the toki table
        ' with its own range. Nothing here sums the per-insurer Nyuin results into it.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoNyuin, outputStyleData, tokiRangeIgyoNyuinData)
        If tokiRangeIgyoNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoNyuinDataRow = CType(tokiRangeIgyoNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoNyuinDataRow)
        End If

        ' Sonota Nyuin, like every per-insurer Nyuin block, sets only its own toki Data and
        ' DataRow fields.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoSonotaNyuin, outputStyleData, tokiRangeIgyoSonotaNyuinData)
        If tokiRangeIgyoSonotaNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoSonotaNyuinDataRow = CType(tokiRangeIgyoSonotaNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoSonotaNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoSonotaNyuinDataRow)
        End If

        ' The Gairai group follows the same toki-only pattern as the Nyuin group above.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoKokuhoGairai, outputStyleData, tokiRangeIgyoKokuhoGairaiData)
        If tokiRangeIgyoKokuhoGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoKokuhoGairaiDataRow = CType(tokiRangeIgyoKokuhoGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoKokuhoGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoKokuhoGairaiDataRow)
        End If

        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoKenhoGairai, outputStyleData, tokiRangeIgyoKenhoGairaiData)
        If tokiRangeIgyoKenhoGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoKenhoGairaiDataRow = CType(tokiRangeIgyoKenhoGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoKenhoGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoKenhoGairaiDataRow)
        End If

        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoSeihoGairai, outputStyleData, tokiRangeIgyoSeihoGairaiData)
        If tokiRangeIgyoSeihoGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoSeihoGairaiDataRow = CType(tokiRangeIgyoSeihoGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoSeihoGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoSeihoGairaiDataRow)
        End If

        ' The overall Gairai target, like the overall Nyuin one, comes directly from its range
        ' rather than from the Kokuho, Kenho and Seiho Gairai blocks around it.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoGairai, outputStyleData, tokiRangeIgyoGairaiData)
        If tokiRangeIgyoGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoGairaiDataRow = CType(tokiRangeIgyoGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoGairaiDataRow)
        End If

        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoSonotaGairai, outputStyleData, tokiRangeIgyoSonotaGairaiData)
        If tokiRangeIgyoSonotaGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoSonotaGairaiDataRow = CType(tokiRangeIgyoSonotaGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoSonotaGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoSonotaGairaiDataRow)
        End If

        ' The Jibai, Rosai and Ippan ranges are summarised for the toki period only, each into its
        ' own target pair.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoJibaiNyuin, outputStyleData, tokiRangeIgyoJibaiNyuinData)
        If tokiRangeIgyoJibaiNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoJibaiNyuinDataRow = CType(tokiRangeIgyoJibaiNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoJibaiNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoJibaiNyuinDataRow)
        End If

        ' The range argument here is kanjoKamokuDataRangeRangeIgyoRosaiNyuin, paired with the
        ' tokiRangeIgyoRosaiNyuin target. The range-to-target pairing exists only in these
        ' arguments, so an edit to either side must keep them matched.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeRangeIgyoRosaiNyuin, outputStyleData, tokiRangeIgyoRosaiNyuinData)
        If tokiRangeIgyoRosaiNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoRosaiNyuinDataRow = CType(tokiRangeIgyoRosaiNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoRosaiNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoRosaiNyuinDataRow)
        End If


        ' Ippan Nyuin is another toki-only block; an empty result routes its row field through
        ' SetKamokuZandaka as in every other block.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoIppanNyuin, outputStyleData, tokiRangeIgyoIppanNyuinData)
        If tokiRangeIgyoIppanNyuinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoIppanNyuinDataRow = CType(tokiRangeIgyoIppanNyuinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoIppanNyuinDataRow = SetKamokuZandaka(tokiRangeIgyoIppanNyuinDataRow)
        End If


        ' Jibai Gairai mirrors Jibai Nyuin, with the toki table and a single target.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoJibaiGairai, outputStyleData, tokiRangeIgyoJibaiGairaiData)
        If tokiRangeIgyoJibaiGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoJibaiGairaiDataRow = CType(tokiRangeIgyoJibaiGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoJibaiGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoJibaiGairaiDataRow)
        End If


        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoRosaiGairai, outputStyleData, tokiRangeIgyoRosaiGairaiData)
        If tokiRangeIgyoRosaiGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoRosaiGairaiDataRow = CType(tokiRangeIgyoRosaiGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoRosaiGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoRosaiGairaiDataRow)
        End If


        ' Ippan Gairai closes the per-insurer Gairai blocks and is still summarised for the toki
        ' period only.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoIppanGairai, outputStyleData, tokiRangeIgyoIppanGairaiData)
        If tokiRangeIgyoIppanGairaiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoIppanGairaiDataRow = CType(tokiRangeIgyoIppanGairaiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoIppanGairaiDataRow = SetKamokuZandaka(tokiRangeIgyoIppanGairaiDataRow)
        End If


        ' SonotaShunyu is summarised for toki alone, while SonotaShueki just below is summarised
        ' for all three periods.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoSonotaShunyu, outputStyleData, tokiRangeIgyoSonotaShunyuData)
        If tokiRangeIgyoSonotaShunyuData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoSonotaShunyuDataRow = CType(tokiRangeIgyoSonotaShunyuData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoSonotaShunyuDataRow = SetKamokuZandaka(tokiRangeIgyoSonotaShunyuDataRow)
        End If


        ' SonotaShueki returns to the three-period pattern, starting with the toki table.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeIgyoSonotaShueki, outputStyleData, tokiRangeIgyoSonotaShuekiData)
        If tokiRangeIgyoSonotaShuekiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeIgyoSonotaShuekiDataRow = CType(tokiRangeIgyoSonotaShuekiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeIgyoSonotaShuekiDataRow = SetKamokuZandaka(tokiRangeIgyoSonotaShuekiDataRow)
        End If

        ' This is the zenki SonotaShueki block; its target is separate from both the toki and
        ' zenzenki SonotaShueki targets.
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoSonotaShueki, outputStyleData, zenkiRangeIgyoSonotaShuekiData)
        If zenkiRangeIgyoSonotaShuekiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeIgyoSonotaShuekiDataRow = CType(zenkiRangeIgyoSonotaShuekiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeIgyoSonotaShuekiDataRow = SetKamokuZandaka(zenkiRangeIgyoSonotaShuekiDataRow)
        End If

        ' This is the zenzenki SonotaShueki block, reading the same zenzenki table used by the
        ' earlier expense ranges.
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeIgyoSonotaShueki, outputStyleData, zenzenkiRangeIgyoSonotaShuekiData)
        If zenzenkiRangeIgyoSonotaShuekiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeIgyoSonotaShuekiDataRow = CType(zenzenkiRangeIgyoSonotaShuekiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeIgyoSonotaShuekiDataRow = SetKamokuZandaka(zenzenkiRangeIgyoSonotaShuekiDataRow)
        End If


        ' Tozashisan is summarised for all three periods with one shared range field.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeTozashisan, outputStyleData, tokiRangeTozashisanData)
        If tokiRangeTozashisanData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeTozashisanDataRow = CType(tokiRangeTozashisanData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeTozashisanDataRow = SetKamokuZandaka(tokiRangeTozashisanDataRow)
        End If

        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeTozashisan, outputStyleData, zenkiRangeTozashisanData)
        If zenkiRangeTozashisanData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeTozashisanDataRow = CType(zenkiRangeTozashisanData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeTozashisanDataRow = SetKamokuZandaka(zenkiRangeTozashisanDataRow)
        End If

        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeTozashisan, outputStyleData, zenzenkiRangeTozashisanData)
        If zenzenkiRangeTozashisanData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeTozashisanDataRow = CType(zenzenkiRangeTozashisanData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeTozashisanDataRow = SetKamokuZandaka(zenzenkiRangeTozashisanDataRow)
        End If


        ' The range kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi and its targets have no "Range" in
        ' their names, but they go through the same summary call and the same Count branch as
        ' every other block.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi, outputStyleData, tokiIgyoKimatsuZairyoTanaoroshiData)
        If tokiIgyoKimatsuZairyoTanaoroshiData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiIgyoKimatsuZairyoTanaoroshiDataRow = CType(tokiIgyoKimatsuZairyoTanaoroshiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiIgyoKimatsuZairyoTanaoroshiDataRow = SetKamokuZandaka(tokiIgyoKimatsuZairyoTanaoroshiDataRow)
        End If

        ' This is the zenki KimatsuZairyoTanaoroshi block, with the same range and a different
        ' period table.
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi, outputStyleData, zenkiIgyoKimatsuZairyoTanaoroshiData)
        If zenkiIgyoKimatsuZairyoTanaoroshiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiIgyoKimatsuZairyoTanaoroshiDataRow = CType(zenkiIgyoKimatsuZairyoTanaoroshiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiIgyoKimatsuZairyoTanaoroshiDataRow = SetKamokuZandaka(zenkiIgyoKimatsuZairyoTanaoroshiDataRow)
        End If

        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataIgyoKimatsuZairyoTanaoroshi, outputStyleData, zenzenkiIgyoKimatsuZairyoTanaoroshiData)
        If zenzenkiIgyoKimatsuZairyoTanaoroshiData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiIgyoKimatsuZairyoTanaoroshiDataRow = CType(zenzenkiIgyoKimatsuZairyoTanaoroshiData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiIgyoKimatsuZairyoTanaoroshiDataRow = SetKamokuZandaka(zenzenkiIgyoKimatsuZairyoTanaoroshiDataRow)
        End If

        ' SknGenkinAndRyudoseiYokin is the last three-period group.
        GetSummaryKamokuZandaka(tokiKamokuZandakaData, kanjoKamokuDataRangeSknGenkinAndRyudoseiYokin, outputStyleData, tokiRangeSknGenkinAndRyudoseiYokinData)
        If tokiRangeSknGenkinAndRyudoseiYokinData.C_ZaiKamokuZandaka.Count <> 0 Then
            tokiRangeSknGenkinAndRyudoseiYokinDataRow = CType(tokiRangeSknGenkinAndRyudoseiYokinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            tokiRangeSknGenkinAndRyudoseiYokinDataRow = SetKamokuZandaka(tokiRangeSknGenkinAndRyudoseiYokinDataRow)
        End If
        GetSummaryKamokuZandaka(zenkiKamokuZandakaData, kanjoKamokuDataRangeSknGenkinAndRyudoseiYokin, outputStyleData, zenkiRangeSknGenkinAndRyudoseiYokinData)
        If zenkiRangeSknGenkinAndRyudoseiYokinData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenkiRangeSknGenkinAndRyudoseiYokinDataRow = CType(zenkiRangeSknGenkinAndRyudoseiYokinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenkiRangeSknGenkinAndRyudoseiYokinDataRow = SetKamokuZandaka(zenkiRangeSknGenkinAndRyudoseiYokinDataRow)
        End If
        ' This is the final block. By the time the method returns, each of the 53 DataRow fields
        ' named here has been reassigned exactly once during this call, by one branch or the
        ' other.
        GetSummaryKamokuZandaka(zenzenkiKamokuZandakaData, kanjoKamokuDataRangeSknGenkinAndRyudoseiYokin, outputStyleData, zenzenkiRangeSknGenkinAndRyudoseiYokinData)
        If zenzenkiRangeSknGenkinAndRyudoseiYokinData.C_ZaiKamokuZandaka.Count <> 0 Then
            zenzenkiRangeSknGenkinAndRyudoseiYokinDataRow = CType(zenzenkiRangeSknGenkinAndRyudoseiYokinData.C_ZaiKamokuZandaka.Select(), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        Else
            zenzenkiRangeSknGenkinAndRyudoseiYokinDataRow = SetKamokuZandaka(zenzenkiRangeSknGenkinAndRyudoseiYokinDataRow)
        End If

    End Sub

#End Region

End Class
