' Derives an "other material cost" row for each of three periods (toki, zenki, zenzenki) by taking
' the period's Zairyohi row and subtracting the sum of its RangeIgyoShinryoZairyohi,
' RangeIgyoKyushokuZairyohi and RangeIgyoIryoKiguBihin rows, column by column. Every operand goes
' through NullReplace.NDec before the arithmetic. Each new row gets GokeiNaibuID 0 and is appended
' to that period's SonotaZairyohi dataset. The class-level row array field is then replaced with
' Select() over the dataset's table. Only element (0) of each source array is read, so all twelve
' source arrays must already hold at least one row when CreateSonotaZairyohiTable runs.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region " CreateSonotaZairyohiTable "

    ''' <summary>
    ''' 経営内容調べ その他材料費テーブルを作成する
    ''' </summary>
    Private Sub CreateSonotaZairyohiTable()

        'その他材料費DataRow作成
        '-------------------------
        '累計
        Dim tokiSonotaZairyohiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
            tokiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
        '前期累計
        Dim zenkiSonotaZairyohiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
            zenkiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()
        '前前期累計
        Dim zenzenkiSonotaZairyohiDataRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = _
            zenzenkiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow()

        'その他材料費のみ、集計先データ内部ID０とする
        '-------------------------------------
        tokiSonotaZairyohiDataRow.GokeiNaibuID = 0
        'その他材料費 = 材料費 ー 医科診療材料費 ー 医科給食材料費 ー 医科その他材料費

        tokiSonotaZairyohiDataRow.KishuZandaka = NullReplace.NDec(tokiZairyohiDataRow(0).KishuZandaka) - _
                                               (NullReplace.NDec(tokiRangeIgyoShinryoZairyohiDataRow(0).KishuZandaka) + _
                                                NullReplace.NDec(tokiRangeIgyoKyushokuZairyohiDataRow(0).KishuZandaka) + _
                                                NullReplace.NDec(tokiRangeIgyoIryoKiguBihinDataRow(0).KishuZandaka))
        ' The row fields are addressed by concatenated names, so each i from 1 to 13 writes four
        ' columns and reads the same four columns from the four source rows. For i = 7 those are
        ' HasseiGaku7KessanNashi, Zandaka7KessanNashi, HasseiGaku7 and Zandaka7. With KishuZandaka
        ' that makes 53 derived values per period. No minimum is applied, so the result can be
        ' negative. For example, Zandaka7 of 1000 minus (600 + 300 + 200) stores -100. Renaming a
        ' column in the typed dataset breaks this loop only at run time, since the compiler cannot
        ' see these names.
        For i As Integer = 1 To 13
            'データセットを設定する
            '----------------------
            '発生額（決算無し）
            tokiSonotaZairyohiDataRow("HasseiGaku" & i.ToString & "KessanNashi") = _
                            NullReplace.NDec(tokiZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) - _
                            (NullReplace.NDec(tokiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(tokiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(tokiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")))
            '残高（決算無し）
            tokiSonotaZairyohiDataRow("Zandaka" & i.ToString & "KessanNashi") = _
                            NullReplace.NDec(tokiZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) - _
                            (NullReplace.NDec(tokiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(tokiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(tokiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka" & i.ToString & "KessanNashi")))

            '発生額（決算あり）
            tokiSonotaZairyohiDataRow("HasseiGaku" & i.ToString) = _
                            NullReplace.NDec(tokiZairyohiDataRow(0)("HasseiGaku" & i.ToString)) - _
                            (NullReplace.NDec(tokiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & i.ToString)) + _
                             NullReplace.NDec(tokiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & i.ToString)) + _
                             NullReplace.NDec(tokiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & i.ToString)))
            '残高（決算あり）
            tokiSonotaZairyohiDataRow("Zandaka" & i.ToString) = _
                            NullReplace.NDec(tokiZairyohiDataRow(0)("Zandaka" & i.ToString)) - _
                            (NullReplace.NDec(tokiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka" & i.ToString)) + _
                             NullReplace.NDec(tokiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka" & i.ToString)) + _
                             NullReplace.NDec(tokiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka" & i.ToString)))
        Next

        'その他材料費データセットにデータを設定する
        tokiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(tokiSonotaZairyohiDataRow)
        'その他材料費のDataRowを取得
        Me.tokiSonotaZairyohiDataRow = tokiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.Select()

        'その他材料費のみ、集計先データ内部ID０とする
        '-------------------------------------
        zenkiSonotaZairyohiDataRow.GokeiNaibuID = 0
        '前期累計
        '前期その他材料費 = 材料費 ー 医科診療材料費 ー 医科給食材料費 ー 医科その他材料費
        zenkiSonotaZairyohiDataRow.KishuZandaka = NullReplace.NDec(zenkiZairyohiDataRow(0).KishuZandaka) - _
                                                (NullReplace.NDec(zenkiRangeIgyoShinryoZairyohiDataRow(0).KishuZandaka) + _
                                                 NullReplace.NDec(zenkiRangeIgyoKyushokuZairyohiDataRow(0).KishuZandaka) + _
                                                 NullReplace.NDec(zenkiRangeIgyoIryoKiguBihinDataRow(0).KishuZandaka))
        ' Same 13-index, four-column subtraction as for the current period, but every operand
        ' comes from the zenki arrays. A worked case for one column: HasseiGaku3 of 1000 in
        ' zenkiZairyohiDataRow(0), less 400 + 250 + 100 from the three zenkiRange rows, stores 250
        ' in zenkiSonotaZairyohiDataRow. Before the Next below, the local row is only built, not
        ' added, so its values can still change freely. After AddC_ZaiGokeiKamokuZandakaRow,
        ' Me.zenkiSonotaZairyohiDataRow holds every row of the table, and only the Me qualifier
        ' separates that field from the local of the same name.
        For i As Integer = 1 To 13
            'データセットを設定する
            '----------------------
            '発生額（決算無し）
            zenkiSonotaZairyohiDataRow("HasseiGaku" & i.ToString & "KessanNashi") = _
                            NullReplace.NDec(zenkiZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) - _
                            (NullReplace.NDec(zenkiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenkiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenkiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")))
            '残高（決算無し）
            zenkiSonotaZairyohiDataRow("Zandaka" & i.ToString & "KessanNashi") = _
                            NullReplace.NDec(zenkiZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) - _
                            (NullReplace.NDec(zenkiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenkiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenkiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka" & i.ToString & "KessanNashi")))
            '発生額（決算あり）
            zenkiSonotaZairyohiDataRow("HasseiGaku" & i.ToString) = _
                            NullReplace.NDec(zenkiZairyohiDataRow(0)("HasseiGaku" & i.ToString)) - _
                            (NullReplace.NDec(zenkiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & i.ToString)) + _
                             NullReplace.NDec(zenkiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & i.ToString)) + _
                             NullReplace.NDec(zenkiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & i.ToString)))
            '残高（決算あり）
            zenkiSonotaZairyohiDataRow("Zandaka" & i.ToString) = _
                            NullReplace.NDec(zenkiZairyohiDataRow(0)("Zandaka" & i.ToString)) - _
                            (NullReplace.NDec(zenkiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka" & i.ToString)) + _
                             NullReplace.NDec(zenkiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka" & i.ToString)) + _
                             NullReplace.NDec(zenkiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka" & i.ToString)))
        Next
        'その他材料費データセットにデータを設定する
        zenkiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenkiSonotaZairyohiDataRow)
        'その他材料費のDataRowを取得
        Me.zenkiSonotaZairyohiDataRow = zenkiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.Select()

        'その他材料費のみ、集計先データ内部ID０とする
        '-------------------------------------
        zenzenkiSonotaZairyohiDataRow.GokeiNaibuID = 0
        '前前期累計
        '前前期その他材料費 = 材料費 ー 医科診療材料費 ー 医科給食材料費 ー 医科その他材料費
        zenzenkiSonotaZairyohiDataRow.KishuZandaka = NullReplace.NDec(zenzenkiZairyohiDataRow(0).KishuZandaka) - _
                                                (NullReplace.NDec(zenzenkiRangeIgyoShinryoZairyohiDataRow(0).KishuZandaka) + _
                                                 NullReplace.NDec(zenzenkiRangeIgyoKyushokuZairyohiDataRow(0).KishuZandaka) + _
                                                 NullReplace.NDec(zenzenkiRangeIgyoIryoKiguBihinDataRow(0).KishuZandaka))
        ' Third and last pass, reading only the zenzenki source arrays and filling
        ' zenzenkiSonotaZairyohiDataRow. The three period blocks share no variables and could run
        ' in any order, but each must add its row before calling Select(). Otherwise the field
        ' would not contain the new row. Select() returns all rows of the table, so if the
        ' zenzenki dataset already held rows before this method, the field's element (0) would be
        ' the older row rather than this one. The file is compiled with Option Strict Off.
        For i As Integer = 1 To 13
            'データセットを設定する
            '----------------------
            '発生額（決算無し）
            zenzenkiSonotaZairyohiDataRow("HasseiGaku" & i.ToString & "KessanNashi") = _
                            NullReplace.NDec(zenzenkiZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) - _
                            (NullReplace.NDec(zenzenkiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenzenkiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenzenkiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & i.ToString & "KessanNashi")))
            '残高（決算無し）
            zenzenkiSonotaZairyohiDataRow("Zandaka" & i.ToString & "KessanNashi") = _
                            NullReplace.NDec(zenzenkiZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) - _
                            (NullReplace.NDec(zenzenkiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenzenkiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka" & i.ToString & "KessanNashi")) + _
                             NullReplace.NDec(zenzenkiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka" & i.ToString & "KessanNashi")))
            '発生額（決算あり）
            zenzenkiSonotaZairyohiDataRow("HasseiGaku" & i.ToString) = _
                            NullReplace.NDec(zenzenkiZairyohiDataRow(0)("HasseiGaku" & i.ToString)) - _
                            (NullReplace.NDec(zenzenkiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & i.ToString)) + _
                             NullReplace.NDec(zenzenkiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & i.ToString)) + _
                             NullReplace.NDec(zenzenkiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & i.ToString)))
            '残高（決算あり）
            zenzenkiSonotaZairyohiDataRow("Zandaka" & i.ToString) = _
                            NullReplace.NDec(zenzenkiZairyohiDataRow(0)("Zandaka" & i.ToString)) - _
                            (NullReplace.NDec(zenzenkiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka" & i.ToString)) + _
                             NullReplace.NDec(zenzenkiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka" & i.ToString)) + _
                             NullReplace.NDec(zenzenkiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka" & i.ToString)))
        Next
        'その他材料費データセットにデータを設定する
        zenzenkiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(zenzenkiSonotaZairyohiDataRow)
        'その他材料費のDataRowを取得
        Me.zenzenkiSonotaZairyohiDataRow = zenzenkiSonotaZairyohiData.C_ZaiGokeiKamokuZandaka.Select()

    End Sub

#End Region


End Class
