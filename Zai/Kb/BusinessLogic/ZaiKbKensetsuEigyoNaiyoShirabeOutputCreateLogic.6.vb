' Computes, for each of three data sets (toki, zenki, zenzenki), a remainder row in which every
' amount is one total row's value minus the sum of ten other rows' values for the same column.
' CreateSonotaGokeiTable takes thirty-three row arrays, eleven per period, and reads only element
' (0) of each. For each period it creates a detached row from the class-level tokiSonotaGokeiData,
' zenkiSonotaGokeiData or zenzenkiSonotaGokeiData table. It fills KishuZandaka and the
' thirteen-slot HasseiGaku and Zandaka column families, with and without the KessanNashi suffix,
' adds the row to its table and then refills the matching class-level row-array field from that
' table. The three periods share no intermediate values, but within a period the Add must come
' before the Select so the field sees the new row.
#Region " 名前空間 "


Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library


#End Region

Partial Public Class ZaiKbKensetsuEigyoNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase


    'その他合計()
    Private Sub CreateSonotaGokeiTable(ByVal tokiHankanhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                           ByVal tokiRangeKyuryochinginDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeHanFukuriKoseihiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeHanShomohinhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeHanChidaiYachinDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeEigyoHanGenkAshokyakuhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiHanRyohiKotsuhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeHanTsushinhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeHanSharyohiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeEigyoHanKokokuSendenhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal tokiRangeEigyoHanSettaiKosaihiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiHankanhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                           ByVal zenkiRangeKyuryochinginDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeHanFukuriKoseihiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeHanShomohinhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeHanChidaiYachinDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeEigyoHanGenkAshokyakuhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiHanRyohiKotsuhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeHanTsushinhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeHanSharyohiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeEigyoHanKokokuSendenhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenkiRangeEigyoHanSettaiKosaihiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiHankanhiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeKyuryochinginDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeHanFukuriKoseihiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeHanShomohinhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeHanChidaiYachinDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiHanRyohiKotsuhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeHanTsushinhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeHanSharyohiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeEigyoHanKokokuSendenhiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                           ByVal zenzenkiRangeEigyoHanSettaiKosaihiDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())


        '// 3/18 その他合計
        Dim tokiSonotaGokeiZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        '// 3/18 その他合計
        Dim zenkiSonotaGokeiZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        '// 3/18 その他合計
        Dim zenzenkiSonotaGokeiZandakaDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        '// 3/18 その他合計
        tokiSonotaGokeiZandakaDataRow = tokiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        '// 3/18 その他合計
        zenkiSonotaGokeiZandakaDataRow = zenkiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        '// 3/18 その他合計
        zenzenkiSonotaGokeiZandakaDataRow = zenzenkiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

        '当期
        '// 3/18 その他合計
        tokiSonotaGokeiZandakaDataRow.GokeiNaibuID = 0
        ' Every computed column follows this shape: the Hankanhi total row's value minus the sum
        ' of the ten other rows' values, each value first passed through NullReplace.NDec. For
        ' example, with KishuZandaka 1,000 on the total and 100, 50, 20, 30, 40, 60, 10, 70, 15
        ' and 25 on the ten others, the sum is 420 and the stored value is 580. Nothing clamps the
        ' result, so when the ten exceed the total the stored value is negative. Each array must
        ' hold at least one row, because index (0) on an empty array throws
        ' IndexOutOfRangeException, and any rows after the first are ignored.
        tokiSonotaGokeiZandakaDataRow.KishuZandaka = NullReplace.NDec(tokiHankanhiDataRow(0).KishuZandaka) - ( _
                                                    NullReplace.NDec(tokiRangeKyuryochinginDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeHanFukuriKoseihiDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeHanShomohinhiDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeHanChidaiYachinDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeEigyoHanGenkAshokyakuhiDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiHanRyohiKotsuhiDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeHanTsushinhiDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeHanSharyohiDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeEigyoHanKokokuSendenhiDataRow(0).KishuZandaka) + _
                                                    NullReplace.NDec(tokiRangeEigyoHanSettaiKosaihiDataRow(0).KishuZandaka))

        '// 3/18 その他合計
        For i As Integer = 1 To 13
            ' The column name is built from the loop counter with no padding, so i = 3 gives
            ' "HasseiGaku3KessanNashi" and i = 13 gives "HasseiGaku13KessanNashi". The same string
            ' is used to read each of the eleven source rows and to write the target row, so every
            ' one of those tables must define all thirteen names. A DataRow indexer given an
            ' unknown column name throws ArgumentException, and the method then stops before the
            ' toki row is added to its table. The indexer reads and writes Object values, so the
            ' difference is stored back without a typed property.
            tokiSonotaGokeiZandakaDataRow("HasseiGaku" + i.ToString() + "KessanNashi") = NullReplace.NDec(tokiHankanhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) - ( _
                                                                                  NullReplace.NDec(tokiRangeKyuryochinginDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeHanFukuriKoseihiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeHanShomohinhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeHanChidaiYachinDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeEigyoHanGenkAshokyakuhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiHanRyohiKotsuhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeHanTsushinhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeHanSharyohiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeEigyoHanKokokuSendenhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                  NullReplace.NDec(tokiRangeEigyoHanSettaiKosaihiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")))


            ' This is the Zandaka…KessanNashi family, written in the same pass, so for i = 5 the
            ' pass writes HasseiGaku5KessanNashi and then Zandaka5KessanNashi. Both assignments
            ' read only the source rows and never the target row, so swapping them or moving one
            ' into its own loop would not change any stored value. Across the thirteen passes this
            ' loop fills twenty-six columns of the new row.
            tokiSonotaGokeiZandakaDataRow("Zandaka" + i.ToString() + "KessanNashi") = NullReplace.NDec(tokiHankanhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) - ( _
                                                                                       NullReplace.NDec(tokiRangeKyuryochinginDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeHanFukuriKoseihiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeHanShomohinhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeHanChidaiYachinDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeEigyoHanGenkAshokyakuhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiHanRyohiKotsuhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeHanTsushinhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeHanSharyohiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeEigyoHanKokokuSendenhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                       NullReplace.NDec(tokiRangeEigyoHanSettaiKosaihiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")))

        Next

        ' A second 1-to-13 loop covers the column families without the KessanNashi suffix, such as
        ' "HasseiGaku7" and "Zandaka7". The two loops write disjoint columns and neither reads
        ' what the other wrote, so their order does not matter. After both loops the row carries
        ' KishuZandaka plus fifty-two indexed values, fifty-three computed amounts in all, and
        ' GokeiNaibuID set to 0.
        For i As Integer = 1 To 13
            ' For i = 1, with a total HasseiGaku1 of 500 and the ten others summing to 320, the
            ' stored HasseiGaku1 is 180. If NullReplace.NDec yields 0 for the total and all ten
            ' cells, the stored value is 0. The method only reads the source rows, and none of
            ' their cells are written here or anywhere else in this method.
            tokiSonotaGokeiZandakaDataRow("HasseiGaku" + i.ToString()) = NullReplace.NDec(tokiHankanhiDataRow(0)("HasseiGaku" + i.ToString())) - ( _
                                                                     NullReplace.NDec(tokiRangeKyuryochinginDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeHanFukuriKoseihiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeHanShomohinhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeHanChidaiYachinDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeEigyoHanGenkAshokyakuhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiHanRyohiKotsuhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeHanTsushinhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeHanSharyohiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeEigyoHanKokokuSendenhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(tokiRangeEigyoHanSettaiKosaihiDataRow(0)("HasseiGaku" + i.ToString())))

            ' This is the last write before the row is passed to AddC_ZaiGokeiKamokuZandakaRow, so
            ' every column the output needs must be set by this point. Columns not assigned in
            ' this method keep whatever the table gives a new row. After the Add,
            ' tokiSonotaGokeiDataRow is replaced by the result of Select() with no filter, which
            ' returns every row currently in the table, not only this one. If the table already
            ' held rows, the array contains them as well, so element (0) is not necessarily the
            ' row built here.
            tokiSonotaGokeiZandakaDataRow("Zandaka" + i.ToString()) = NullReplace.NDec(tokiHankanhiDataRow(0)("Zandaka" + i.ToString())) - ( _
                                                                        NullReplace.NDec(tokiRangeKyuryochinginDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeHanFukuriKoseihiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeHanShomohinhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeHanChidaiYachinDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeEigyoHanGenkAshokyakuhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiHanRyohiKotsuhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeHanTsushinhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeHanSharyohiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeEigyoHanKokokuSendenhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(tokiRangeEigyoHanSettaiKosaihiDataRow(0)("Zandaka" + i.ToString())))

        Next

        '// 3/18 その他合計
        tokiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(tokiSonotaGokeiZandakaDataRow)

        '// 3/18 その他合計
        tokiSonotaGokeiDataRow = CType(tokiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        '前期
        '// 3/18 その他合計
        zenkiSonotaGokeiZandakaDataRow.GokeiNaibuID = 0
        ' The zenki block repeats the toki computation against the zenki parameters and writes
        ' into a row created from zenkiSonotaGokeiData, so periods never mix:
        ' zenkiRangeHanTsushinhiDataRow, for example, feeds only this row. GokeiNaibuID is set to
        ' 0 just above, the same value the toki and zenzenki rows get, so that column does not
        ' tell the three rows apart; they are kept apart only because they live in three separate
        ' tables. By this point the toki row is already in its table, so an exception from here on
        ' leaves toki built and zenki and zenzenki unbuilt.
        zenkiSonotaGokeiZandakaDataRow.KishuZandaka = NullReplace.NDec(zenkiHankanhiDataRow(0).KishuZandaka) - ( _
                                                      NullReplace.NDec(zenkiRangeKyuryochinginDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeHanFukuriKoseihiDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeHanShomohinhiDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeHanChidaiYachinDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeEigyoHanGenkAshokyakuhiDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiHanRyohiKotsuhiDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeHanTsushinhiDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeHanSharyohiDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeEigyoHanKokokuSendenhiDataRow(0).KishuZandaka) + _
                                                      NullReplace.NDec(zenkiRangeEigyoHanSettaiKosaihiDataRow(0).KishuZandaka))

        '// 3/18 その他合計
        For i As Integer = 1 To 13
            ' This subtracts the first rows of the ten zenki arrays from zenkiHankanhiDataRow(0).
            ' For i = 12, a total HasseiGaku12KessanNashi of 2,400 with the ten others summing to
            ' 2,650 stores -250, because there is no floor at zero. The same eleven arrays were
            ' already indexed for KishuZandaka, so an empty one would have failed before this
            ' loop; the remaining failure point here is a column name missing from one of the
            ' tables.
            zenkiSonotaGokeiZandakaDataRow("HasseiGaku" + i.ToString() + "KessanNashi") = NullReplace.NDec(zenkiHankanhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) - ( _
                                                                                          NullReplace.NDec(zenkiRangeKyuryochinginDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeHanFukuriKoseihiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeHanShomohinhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeHanChidaiYachinDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiHanRyohiKotsuhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeHanTsushinhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeHanSharyohiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeEigyoHanKokokuSendenhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenkiRangeEigyoHanSettaiKosaihiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")))

            ' This computes Zandaka…KessanNashi for the zenki row in the same pass as the
            ' HasseiGaku value above it. Each of the four families is taken straight from the
            ' matching source column rather than derived from another family. Because the same
            ' linear subtraction is applied to every column, any additive relation across columns
            ' that holds in all eleven source rows also holds in the output. For example, if one
            ' column equals another plus a third in every source, the same is true in the result.
            zenkiSonotaGokeiZandakaDataRow("Zandaka" + i.ToString() + "KessanNashi") = NullReplace.NDec(zenkiHankanhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) - ( _
                                                                                         NullReplace.NDec(zenkiRangeKyuryochinginDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeHanFukuriKoseihiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeHanShomohinhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeHanChidaiYachinDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiHanRyohiKotsuhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeHanTsushinhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeHanSharyohiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeEigyoHanKokokuSendenhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                         NullReplace.NDec(zenkiRangeEigyoHanSettaiKosaihiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")))

        Next


        ' This second zenki loop fills the unsuffixed HasseiGaku and Zandaka columns. As with
        ' toki, it does not depend on the suffixed loop above and could run first without changing
        ' any result. Each pass rebuilds the column-name string for every read and does eleven
        ' indexer reads per column and two columns per pass, which is 286 reads per loop.
        For i As Integer = 1 To 13
            ' For i = 2, with zenki HasseiGaku2 of 800 on the total and 80 on each of the ten
            ' others, the sum in parentheses is 800 and the stored HasseiGaku2 is 0. The
            ' parentheses matter. Without them the expression would subtract only the first of the
            ' ten and then add the other nine, giving 800 - 80 + 720 = 1,440.
            zenkiSonotaGokeiZandakaDataRow("HasseiGaku" + i.ToString()) = NullReplace.NDec(zenkiHankanhiDataRow(0)("HasseiGaku" + i.ToString())) - ( _
                                                                     NullReplace.NDec(zenkiRangeKyuryochinginDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeHanFukuriKoseihiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeHanShomohinhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeHanChidaiYachinDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiHanRyohiKotsuhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeHanTsushinhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeHanSharyohiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeEigyoHanKokokuSendenhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenkiRangeEigyoHanSettaiKosaihiDataRow(0)("HasseiGaku" + i.ToString())))

            ' This is the last assignment for the zenki row. After this loop the row is added to
            ' zenkiSonotaGokeiData's table, and zenkiSonotaGokeiDataRow is then refilled from
            ' Select(), in that order. Running the Select first would leave the field without the
            ' new row, because a row made by NewC_ZaiGokeiKamokuZandakaRow is detached and is not
            ' returned by Select until it has been added.
            zenkiSonotaGokeiZandakaDataRow("Zandaka" + i.ToString()) = NullReplace.NDec(zenkiHankanhiDataRow(0)("Zandaka" + i.ToString())) - ( _
                                                                        NullReplace.NDec(zenkiRangeKyuryochinginDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeHanFukuriKoseihiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeHanShomohinhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeHanChidaiYachinDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiHanRyohiKotsuhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeHanTsushinhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeHanSharyohiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeEigyoHanKokokuSendenhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                        NullReplace.NDec(zenkiRangeEigyoHanSettaiKosaihiDataRow(0)("Zandaka" + i.ToString())))

        Next

        '// 3/18 その他合計
        zenkiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenkiSonotaGokeiZandakaDataRow)

        '// 3/18 その他合計
        zenkiSonotaGokeiDataRow = CType(zenkiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

        '前々期
        '// 3/18 その他合計
        zenzenkiSonotaGokeiZandakaDataRow.GokeiNaibuID = 0
        ' The zenzenki block mirrors toki and zenki for the third set of eleven arrays and writes
        ' to a row from zenzenkiSonotaGokeiData. The ten subtracted parameters share one type, so
        ' swapping two of them at the call site still compiles and still yields the same sum,
        ' since only their total is used. Passing a parameter from the wrong period compiles just
        ' as well and would mix periods in this row. The total parameter has a different row type
        ' from the ten, so it cannot take one of their places.
        zenzenkiSonotaGokeiZandakaDataRow.KishuZandaka = NullReplace.NDec(zenzenkiHankanhiDataRow(0).KishuZandaka) - ( _
                                       NullReplace.NDec(zenzenkiRangeKyuryochinginDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeHanFukuriKoseihiDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeHanShomohinhiDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeHanChidaiYachinDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiHanRyohiKotsuhiDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeHanTsushinhiDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeHanSharyohiDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeEigyoHanKokokuSendenhiDataRow(0).KishuZandaka) + _
                                       NullReplace.NDec(zenzenkiRangeEigyoHanSettaiKosaihiDataRow(0).KishuZandaka))

        '// 3/18 その他合計
        For i As Integer = 1 To 13
            ' These are the suffixed HasseiGaku columns for zenzenki. For i = 9 this reads
            ' HasseiGaku9KessanNashi from eleven zenzenki rows and writes the same name on the new
            ' row. The loop bounds are literal, so a fourteenth column in these tables would be
            ' ignored unless all six loops in this method were changed to reach it.
            zenzenkiSonotaGokeiZandakaDataRow("HasseiGaku" + i.ToString() + "KessanNashi") = NullReplace.NDec(zenzenkiHankanhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) - ( _
                                                                                             NullReplace.NDec(zenzenkiRangeKyuryochinginDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeHanFukuriKoseihiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeHanShomohinhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeHanChidaiYachinDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiHanRyohiKotsuhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeHanTsushinhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeHanSharyohiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeEigyoHanKokokuSendenhiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")) + _
                                                                                             NullReplace.NDec(zenzenkiRangeEigyoHanSettaiKosaihiDataRow(0)("HasseiGaku" + i.ToString() + "KessanNashi")))

            ' This fills Zandaka…KessanNashi for zenzenki in the same pass. Each of the three
            ' periods repeats these four column families over the same thirteen indexes. A change
            ' to the formula, or to the set of ten subtracted rows, therefore has to be made in
            ' all twelve loop assignments and the three KishuZandaka lines to keep the periods
            ' consistent with one another.
            zenzenkiSonotaGokeiZandakaDataRow("Zandaka" + i.ToString() + "KessanNashi") = NullReplace.NDec(zenzenkiHankanhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) - ( _
                                                                                          NullReplace.NDec(zenzenkiRangeKyuryochinginDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeHanFukuriKoseihiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeHanShomohinhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeHanChidaiYachinDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiHanRyohiKotsuhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeHanTsushinhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeHanSharyohiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeEigyoHanKokokuSendenhiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")) + _
                                                                                          NullReplace.NDec(zenzenkiRangeEigyoHanSettaiKosaihiDataRow(0)("Zandaka" + i.ToString() + "KessanNashi")))

        Next


        ' This unsuffixed loop for zenzenki is independent of the suffixed loop above. All three
        ' periods run the same 1-to-13 range, so each of the three output rows ends with the same
        ' fifty-three computed columns.
        For i As Integer = 1 To 13
            ' For i = 13, a total HasseiGaku13 of 0 with the ten others summing to 0 stores 0, and
            ' with the others summing to 35 it stores -35. The value goes under the name
            ' "HasseiGaku13", which is distinct from "HasseiGaku13KessanNashi" set in the previous
            ' loop, so neither loop overwrites the other.
            zenzenkiSonotaGokeiZandakaDataRow("HasseiGaku" + i.ToString()) = NullReplace.NDec(zenzenkiHankanhiDataRow(0)("HasseiGaku" + i.ToString())) - ( _
                                                                     NullReplace.NDec(zenzenkiRangeKyuryochinginDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeHanFukuriKoseihiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeHanShomohinhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeHanChidaiYachinDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiHanRyohiKotsuhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeHanTsushinhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeHanSharyohiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeEigyoHanKokokuSendenhiDataRow(0)("HasseiGaku" + i.ToString())) + _
                                                                     NullReplace.NDec(zenzenkiRangeEigyoHanSettaiKosaihiDataRow(0)("HasseiGaku" + i.ToString())))

            ' This is the method's final write. After this loop the zenzenki row is added, and
            ' zenzenkiSonotaGokeiDataRow is refilled from Select(), leaving all three class-level
            ' row-array fields holding their tables' current rows. The method returns nothing, so
            ' callers see its results only through those three fields and the three data sets.
            ' Calling it twice without clearing the tables adds a second row to each table, and
            ' each field then holds two rows.
            zenzenkiSonotaGokeiZandakaDataRow("Zandaka" + i.ToString()) = NullReplace.NDec(zenzenkiHankanhiDataRow(0)("Zandaka" + i.ToString())) - ( _
                                                                       NullReplace.NDec(zenzenkiRangeKyuryochinginDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeHanFukuriKoseihiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeHanShomohinhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeHanChidaiYachinDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeEigyoHanGenkAshokyakuhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiHanRyohiKotsuhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeHanTsushinhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeHanSharyohiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeEigyoHanKokokuSendenhiDataRow(0)("Zandaka" + i.ToString())) + _
                                                                       NullReplace.NDec(zenzenkiRangeEigyoHanSettaiKosaihiDataRow(0)("Zandaka" + i.ToString())))

        Next

        '// 3/18 その他合計
        zenzenkiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenzenkiSonotaGokeiZandakaDataRow)

        '// 3/18 その他合計
        zenzenkiSonotaGokeiDataRow = CType(zenzenkiSonotaGokeiData.C_ZaiGokeiKamokuZandaka.Select(), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())


    End Sub


End Class
