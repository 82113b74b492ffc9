' Builds one totals row per period, for toki, zenki and zenzenki, in dataset fields held by the
' class, then refreshes matching row-array fields from those tables. CreateSoukojihiyoTable copies
' the first row of each period's input array. CreateJinkenRomuhiTable adds up the first rows of
' three input arrays for each period, column by column. Both methods give the new row GokeiNaibuID
' 0 and fill KishuZandaka plus four amount columns for each of the indexes 1 to 13. The dataset
' fields must be created before either method runs, or the first NewC_ZaiGokeiKamokuZandakaRow
' call fails with a null reference.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase


#Region "ëqå…ïî"

    ''' <summary>
    ''' ëqå…ïîÇÃçÏê¨
    ''' </summary>
    Private Sub CreateSoukojihiyoTable(ByVal tokiTokiSoSeizoHiyoDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal zenkiTokiSoSeizoHiyoDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal zenzenkiTokiSoSeizoHiyoDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())


        Dim tokiNewRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim zenkiNewRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim zenzenkiNewRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        ' Each new row comes from the table it will join, so it gets that table's columns and
        ' defaults, but it stays detached until AddC_ZaiGokeiKamokuZandakaRow is called further
        ' down.
        tokiNewRow = tokiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
        zenkiNewRow = zenkiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
        zenzenkiNewRow = zenzenkiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()

        Dim i As Integer

        ' GokeiNaibuID is fixed at 0 for every row built here, in each period and in both methods.
        tokiNewRow.GokeiNaibuID = 0
        ' Only element 0 of the input array is read, and any further rows are ignored; an empty
        ' array throws IndexOutOfRangeException here before anything is added.
        tokiNewRow.KishuZandaka = NullReplace.NDec(tokiTokiSoSeizoHiyoDataRow(0).KishuZandaka)
        ' The index is built into column names, so i = 3 fills HasseiGaku3KessanNashi,
        ' Zandaka3KessanNashi, HasseiGaku3 and Zandaka3. Both row types must have all 52 such
        ' columns, because the DataRow indexer throws for a name it does not know.
        For i = 1 To 13

            tokiNewRow("HasseiGaku" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(tokiTokiSoSeizoHiyoDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi"))
            tokiNewRow("Zandaka" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(tokiTokiSoSeizoHiyoDataRow(0)("Zandaka" & i.ToString() & "KessanNashi"))
            tokiNewRow("HasseiGaku" & i.ToString()) = _
                    NullReplace.NDec(tokiTokiSoSeizoHiyoDataRow(0)("HasseiGaku" & i.ToString()))
            tokiNewRow("Zandaka" & i.ToString()) = _
                    NullReplace.NDec(tokiTokiSoSeizoHiyoDataRow(0)("Zandaka" & i.ToString()))

        Next

        ' The row joins the table only now, after every column has been set.
        tokiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(tokiNewRow)

        ' Select() with no filter returns every row now in the table, so the field holds the new
        ' row together with any rows already in that table.
        tokiSoukojihiyoDataRow = tokiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.Select()

        ' The zenki block repeats the toki steps with its own input and table, so a change to the
        ' columns in one block needs the same change in the other two.
        zenkiNewRow.GokeiNaibuID = 0
        zenkiNewRow.KishuZandaka = NullReplace.NDec(zenkiTokiSoSeizoHiyoDataRow(0).KishuZandaka)
        For i = 1 To 13

            zenkiNewRow("HasseiGaku" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenkiTokiSoSeizoHiyoDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi"))
            zenkiNewRow("Zandaka" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenkiTokiSoSeizoHiyoDataRow(0)("Zandaka" & i.ToString() & "KessanNashi"))
            zenkiNewRow("HasseiGaku" & i.ToString()) = _
                    NullReplace.NDec(zenkiTokiSoSeizoHiyoDataRow(0)("HasseiGaku" & i.ToString()))
            zenkiNewRow("Zandaka" & i.ToString()) = _
                    NullReplace.NDec(zenkiTokiSoSeizoHiyoDataRow(0)("Zandaka" & i.ToString()))

        Next

        zenkiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenkiNewRow)

        zenkiSoukojihiyoDataRow = zenkiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.Select()


        ' The zenzenki block uses the same steps; an empty zenzenki input still throws here, after
        ' the toki and zenki rows have already been added.
        zenzenkiNewRow.GokeiNaibuID = 0
        zenzenkiNewRow.KishuZandaka = NullReplace.NDec(zenzenkiTokiSoSeizoHiyoDataRow(0).KishuZandaka)
        For i = 1 To 13

            zenzenkiNewRow("HasseiGaku" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenzenkiTokiSoSeizoHiyoDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi"))
            zenzenkiNewRow("Zandaka" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenzenkiTokiSoSeizoHiyoDataRow(0)("Zandaka" & i.ToString() & "KessanNashi"))
            zenzenkiNewRow("HasseiGaku" & i.ToString()) = _
                    NullReplace.NDec(zenzenkiTokiSoSeizoHiyoDataRow(0)("HasseiGaku" & i.ToString()))
            zenzenkiNewRow("Zandaka" & i.ToString()) = _
                    NullReplace.NDec(zenzenkiTokiSoSeizoHiyoDataRow(0)("Zandaka" & i.ToString()))

        Next

        zenzenkiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenzenkiNewRow)

        ' The zenzenki array field is replaced, like the other two, by all rows now in its table.
        zenzenkiSoukojihiyoDataRow = zenzenkiSoukojihiyoData.C_ZaiGokeiKamokuZandaka.Select()

    End Sub

    ''' <summary>
    ''' êlåôòvïîÇÃçÏê¨
    ''' </summary>
    Private Sub CreateJinkenRomuhiTable(ByVal tokiJinkenhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal tokiRomuhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal tokiRangeKenKeihiJinkenhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                          ByVal zenkiJinkenhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal zenkiRomuhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal zenkiRangeKenKeihiJinkenhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                          ByVal zenzenkiJinkenhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal zenzenkiRomuhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                          ByVal zenzenkiRangeKenKeihiJinkenhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())


        Dim tokiNewRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim zenkiNewRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim zenzenkiNewRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        ' The target tables are the JinkenRomuhi datasets, which are separate from the Soukojihiyo
        ' ones filled by the method above.
        tokiNewRow = tokiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
        zenkiNewRow = zenkiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
        zenzenkiNewRow = zenzenkiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()

        Dim i As Integer

        tokiNewRow.GokeiNaibuID = 0
        ' Each value is the sum of the same-named column in the three sources, each passed through
        ' NullReplace.NDec first. For example, KishuZandaka values of 100, 20 and 5 give 125.
        tokiNewRow.KishuZandaka = NullReplace.NDec(tokiJinkenhiDataRow(0).KishuZandaka) + _
                                  NullReplace.NDec(tokiRomuhiDataRow(0).KishuZandaka) + _
                                  NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0).KishuZandaka)
        ' The third source is a CZaiKamokuZandakaData row rather than a totals row, and it is read
        ' only by column name. Its table must therefore carry the same HasseiGaku and Zandaka
        ' names, with and without KessanNashi, for indexes 1 to 13.
        For i = 1 To 13

            ' The KessanNashi columns and the plain columns are summed separately, so each keeps
            ' its own total from the three sources.
            tokiNewRow("HasseiGaku" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(tokiJinkenhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(tokiRomuhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi"))
            tokiNewRow("Zandaka" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(tokiJinkenhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(tokiRomuhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi"))
            tokiNewRow("HasseiGaku" & i.ToString()) = _
                    NullReplace.NDec(tokiJinkenhiDataRow(0)("HasseiGaku" & i.ToString())) + _
                    NullReplace.NDec(tokiRomuhiDataRow(0)("HasseiGaku" & i.ToString())) + _
                    NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" & i.ToString()))
            tokiNewRow("Zandaka" & i.ToString()) = _
                    NullReplace.NDec(tokiJinkenhiDataRow(0)("Zandaka" & i.ToString())) + _
                    NullReplace.NDec(tokiRomuhiDataRow(0)("Zandaka" & i.ToString())) + _
                    NullReplace.NDec(tokiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" & i.ToString()))

        Next

        ' The summed row is attached only after all 53 amount columns have been filled.
        tokiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(tokiNewRow)

        ' The field is reloaded with every row in tokiJinkenRomuhiData's table, including any rows
        ' that were there before this call.
        tokiJinkenRomuhiDataRow = tokiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.Select()

        ' The zenki sums follow the same rule. Element 0 of each of the three zenki arrays must
        ' exist, or the call throws after the toki row has already been added.
        zenkiNewRow.GokeiNaibuID = 0
        zenkiNewRow.KishuZandaka = NullReplace.NDec(zenkiJinkenhiDataRow(0).KishuZandaka) + _
                                   NullReplace.NDec(zenkiRomuhiDataRow(0).KishuZandaka) + _
                                   NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0).KishuZandaka)
        For i = 1 To 13

            zenkiNewRow("HasseiGaku" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenkiJinkenhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenkiRomuhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi"))
            zenkiNewRow("Zandaka" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenkiJinkenhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenkiRomuhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi"))
            zenkiNewRow("HasseiGaku" & i.ToString()) = _
                    NullReplace.NDec(zenkiJinkenhiDataRow(0)("HasseiGaku" & i.ToString())) + _
                    NullReplace.NDec(zenkiRomuhiDataRow(0)("HasseiGaku" & i.ToString())) + _
                    NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" & i.ToString()))
            zenkiNewRow("Zandaka" & i.ToString()) = _
                    NullReplace.NDec(zenkiJinkenhiDataRow(0)("Zandaka" & i.ToString())) + _
                    NullReplace.NDec(zenkiRomuhiDataRow(0)("Zandaka" & i.ToString())) + _
                    NullReplace.NDec(zenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" & i.ToString()))

        Next

        zenkiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenkiNewRow)

        zenkiJinkenRomuhiDataRow = zenkiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.Select()


        ' The zenzenki sums use the same column set, so the three blocks must stay in step when
        ' columns change.
        zenzenkiNewRow.GokeiNaibuID = 0
        zenzenkiNewRow.KishuZandaka = NullReplace.NDec(zenzenkiJinkenhiDataRow(0).KishuZandaka) + _
                                      NullReplace.NDec(zenzenkiRomuhiDataRow(0).KishuZandaka) + _
                                      NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0).KishuZandaka)
        For i = 1 To 13

            zenzenkiNewRow("HasseiGaku" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenzenkiJinkenhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenzenkiRomuhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" & i.ToString() & "KessanNashi"))
            zenzenkiNewRow("Zandaka" & i.ToString() & "KessanNashi") = _
                    NullReplace.NDec(zenzenkiJinkenhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenzenkiRomuhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi")) + _
                    NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" & i.ToString() & "KessanNashi"))
            zenzenkiNewRow("HasseiGaku" & i.ToString()) = _
                    NullReplace.NDec(zenzenkiJinkenhiDataRow(0)("HasseiGaku" & i.ToString())) + _
                    NullReplace.NDec(zenzenkiRomuhiDataRow(0)("HasseiGaku" & i.ToString())) + _
                    NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("HasseiGaku" & i.ToString()))
            zenzenkiNewRow("Zandaka" & i.ToString()) = _
                    NullReplace.NDec(zenzenkiJinkenhiDataRow(0)("Zandaka" & i.ToString())) + _
                    NullReplace.NDec(zenzenkiRomuhiDataRow(0)("Zandaka" & i.ToString())) + _
                    NullReplace.NDec(zenzenkiRangeKenKeihiJinkenhiDataRow(0)("Zandaka" & i.ToString()))

        Next

        zenzenkiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenzenkiNewRow)

        ' As in the other blocks, the zenzenki array field is replaced by all rows now in its
        ' table.
        zenzenkiJinkenRomuhiDataRow = zenzenkiJinkenRomuhiData.C_ZaiGokeiKamokuZandaka.Select()

    End Sub

#End Region

End Class
