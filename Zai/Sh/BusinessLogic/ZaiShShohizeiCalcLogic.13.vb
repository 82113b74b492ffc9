' Copies one business's consumption-tax calculation results into the first row of a supplied form
' table and derives flag columns from them. The single method picks the source row whose
' ZeiritsuKbn is "0", copies amounts, rates and candidate figures into Fhyo5 columns, then sets
' each Kbn column to False when the written value agrees with a recomputation and True when it
' does not. Last, it chooses a calculation-method code from 20 to 36 and writes the matching
' candidate amount into Fhyo5Sanshutsu37. The flag checks read back columns written earlier in the
' same method, so the copy steps must stay ahead of them.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 計算結果データをテーブルへ転記
    ''' </summary>
    ''' <param name="targetTable">転記先テーブル</param>
    ''' <param name="sourceData">転記元計算結果データ</param>
    Private Sub TransferCalcDataTo6ShuFuhyo5(ByVal targetTable As DataTable, ByVal sourceData As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable)
        ' Everything is written into this one row of targetTable, so the caller must supply a
        ' table with at least one row; other rows are never touched.
        Dim targetRow As DataRow

        '課税取引のレートが0%の場合のみ計算結果情報から取引種類取得
        Dim sourceRows() As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = CType(sourceData.Select(String.Format("ZeiritsuKbn = '{0}'", "0")), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row())
        ' 計算結果データが存在しない場合は処理終了
        If sourceRows.Length = 0 Then
            '0件の場合
            Exit Sub
        End If

        '1事業1レコードなのでsourceRows(0)でいい
        Dim sourceRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = sourceRows(0)

        '1レコードなのでそのまま計算している
        targetRow = targetTable.Rows(0)

        ' **********************************************
        ' 1面
        ' **********************************************
        '事業区分選択値
        Dim colNames() As String = { _
                                    "Fhyo5Kingaku1Kbn", _
                                    "Fhyo5UriageRate7Kbn", _
                                    "Fhyo5UriageRate8Kbn", _
                                    "Fhyo5UriageRate9Kbn", _
                                    "Fhyo5UriageRate10Kbn", _
                                    "Fhyo5UriageRate11Kbn", _
                                    "Fhyo5UriageRate12Kbn", _
                                    "Fhyo5Sanshutsu20Kbn", _
                                    "Fhyo5Sanshutsu21Kbn", _
                                    "Fhyo5Sanshutsu22Kbn", _
                                    "Fhyo5Sanshutsu23Kbn", _
                                    "Fhyo5Sanshutsu24Kbn", _
                                    "Fhyo5Sanshutsu25Kbn", _
                                    "Fhyo5Sanshutsu26Kbn", _
                                    "Fhyo5Sanshutsu27Kbn", _
                                    "Fhyo5Sanshutsu28Kbn", _
                                    "Fhyo5Sanshutsu29Kbn", _
                                    "Fhyo5Sanshutsu30Kbn", _
                                    "Fhyo5Sanshutsu31Kbn", _
                                    "Fhyo5Sanshutsu32Kbn", _
                                    "Fhyo5Sanshutsu33Kbn", _
                                    "Fhyo5Sanshutsu34Kbn", _
                                    "Fhyo5Sanshutsu35Kbn", _
                                    "Fhyo5Sanshutsu36Kbn", _
                                    "Fhyo5Sanshutsu37Kbn"}
        ' Paired by position with colNames, 25 entries each, so a column added to one array needs
        ' a value at the same index in the other; only Fhyo5Kingaku1Kbn starts as True.
        Dim boolValues() As Boolean = {True, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False}
        ' These preset Kbn values are set first; later steps overwrite only some of them, such as
        ' Fhyo5Sanshutsu37Kbn not at all, so the rest keep these defaults.
        SetColumnValues(targetRow, colNames, boolValues)
        targetRow("Fhyo5Kingaku1") = sourceRow.NKazeiHyojunShohizei
        targetRow("Fhyo5Kingaku2") = sourceRow.NKasidaoreKaishuShohizei
        targetRow("Fhyo5Kingaku3") = sourceRow.NUriageTaikaHenkan
        targetRow("Fhyo5KazeiUriage6") = sourceRow.NGokeiKazeiUriage

        ' Uses the plain properties rather than the N-prefixed ones copied above. For example,
        ' 100+200+0+0+0+0 against a total of 300 gives False, while a total of 310 gives True.
        If sourceRow.GokeiKazeiUriage = sourceRow.KazeiUriage1 + sourceRow.KazeiUriage2 + sourceRow.KazeiUriage3 + sourceRow.KazeiUriage4 + sourceRow.KazeiUriage5 + sourceRow.KazeiUriage6 Then
            ' 合計－課税売上げ合計
            targetRow("Fhyo5KazeiUriage6Kbn") = False
        Else
            targetRow("Fhyo5KazeiUriage6Kbn") = True
        End If

        ' Each of the six sales amounts is copied together with its rate, so slot 7 carries source
        ' item 1 and slot 12 carries item 6.
        targetRow("Fhyo5KazeiUriage7") = sourceRow.NKazeiUriage1
        targetRow("Fhyo5UriageRate7") = sourceRow.NUriageRate1
        targetRow("Fhyo5KazeiUriage8") = sourceRow.NKazeiUriage2
        targetRow("Fhyo5UriageRate8") = sourceRow.NUriageRate2
        targetRow("Fhyo5KazeiUriage9") = sourceRow.NKazeiUriage3
        targetRow("Fhyo5UriageRate9") = sourceRow.NUriageRate3
        targetRow("Fhyo5KazeiUriage10") = sourceRow.NKazeiUriage4
        targetRow("Fhyo5UriageRate10") = sourceRow.NUriageRate4
        targetRow("Fhyo5KazeiUriage11") = sourceRow.NKazeiUriage5
        targetRow("Fhyo5UriageRate11") = sourceRow.NUriageRate5
        targetRow("Fhyo5KazeiUriage12") = sourceRow.NKazeiUriage6
        targetRow("Fhyo5UriageRate12") = sourceRow.NUriageRate6

        ' Slot 13 receives the total tax, and slots 14 to 19 receive the tax for items 1 to 6, in
        ' the same order as the sales slots 7 to 12.
        targetRow("Fhyo5Shouhizei13") = sourceRow.NGokeiShouhizei
        targetRow("Fhyo5Shouhizei14") = sourceRow.NShohizei1
        targetRow("Fhyo5Shouhizei15") = sourceRow.NShohizei2
        targetRow("Fhyo5Shouhizei16") = sourceRow.NShohizei3
        targetRow("Fhyo5Shouhizei17") = sourceRow.NShohizei4
        targetRow("Fhyo5Shouhizei18") = sourceRow.NShohizei5
        targetRow("Fhyo5Shouhizei19") = sourceRow.NShohizei6

        ' Slot 20 holds GensokuKeisanZeigaku and slots 21 to 36 hold the Sanshutsu figures of the
        ' same number; these are the candidates compared further down.
        targetRow("Fhyo5Sanshutsu20") = sourceRow.NGensokuKeisanZeigaku
        targetRow("Fhyo5Sanshutsu21") = sourceRow.NSanshutsu21

        ' The Minashi Kbn column receives the NTekiyoMinashiShiireRate value directly, not a
        ' Boolean derived from it.
        targetRow("Fhyo5Sanshutsu21MinashiKbn") = sourceRow.NTekiyoMinashiShiireRate
        targetRow("Fhyo5Sanshutsu22") = sourceRow.NSanshutsu22
        targetRow("Fhyo5Sanshutsu23") = sourceRow.NSanshutsu23
        targetRow("Fhyo5Sanshutsu24") = sourceRow.NSanshutsu24
        targetRow("Fhyo5Sanshutsu25") = sourceRow.NSanshutsu25
        targetRow("Fhyo5Sanshutsu26") = sourceRow.NSanshutsu26
        targetRow("Fhyo5Sanshutsu27") = sourceRow.NSanshutsu27
        targetRow("Fhyo5Sanshutsu28") = sourceRow.NSanshutsu28
        targetRow("Fhyo5Sanshutsu29") = sourceRow.NSanshutsu29
        targetRow("Fhyo5Sanshutsu30") = sourceRow.NSanshutsu30
        targetRow("Fhyo5Sanshutsu31") = sourceRow.NSanshutsu31
        targetRow("Fhyo5Sanshutsu32") = sourceRow.NSanshutsu32
        targetRow("Fhyo5Sanshutsu33") = sourceRow.NSanshutsu33
        targetRow("Fhyo5Sanshutsu34") = sourceRow.NSanshutsu34
        targetRow("Fhyo5Sanshutsu35") = sourceRow.NSanshutsu35
        targetRow("Fhyo5Sanshutsu36") = sourceRow.NSanshutsu36

        '5)課税仕入れに係る消費税額(金額)区分選択値
        If RoundDown(NDec(targetRow("Fhyo5KazeiUriage7")) * 0.063D, 0) = NDec(targetRow("Fhyo5Shouhizei14")) Then
            ' The test above reads back values already written to targetRow, so it depends on the
            ' copy steps before it. For example, sales of 1000 times 0.063 gives 63.0, truncated
            ' to 63; a stored tax of 63 gives False here and 64 would give True.
            targetRow("Fhyo5Shouhizei14Kbn") = False
        Else
            targetRow("Fhyo5Shouhizei14Kbn") = True
        End If

        ' Same truncation check for sales slot 8 against tax slot 15.
        If RoundDown(NDec(targetRow("Fhyo5KazeiUriage8")) * 0.063D, 0) = NDec(targetRow("Fhyo5Shouhizei15")) Then
            targetRow("Fhyo5Shouhizei15Kbn") = False
        Else
            targetRow("Fhyo5Shouhizei15Kbn") = True
        End If

        ' Same check for sales slot 9 against tax slot 16.
        If RoundDown(NDec(targetRow("Fhyo5KazeiUriage9")) * 0.063D, 0) = NDec(targetRow("Fhyo5Shouhizei16")) Then
            targetRow("Fhyo5Shouhizei16Kbn") = False
        Else
            targetRow("Fhyo5Shouhizei16Kbn") = True
        End If

        ' Same check for sales slot 10 against tax slot 17.
        If RoundDown(NDec(targetRow("Fhyo5KazeiUriage10")) * 0.063D, 0) = NDec(targetRow("Fhyo5Shouhizei17")) Then
            targetRow("Fhyo5Shouhizei17Kbn") = False
        Else
            targetRow("Fhyo5Shouhizei17Kbn") = True
        End If

        ' Same check for sales slot 11 against tax slot 18.
        If RoundDown(NDec(targetRow("Fhyo5KazeiUriage11")) * 0.063D, 0) = NDec(targetRow("Fhyo5Shouhizei18")) Then
            targetRow("Fhyo5Shouhizei18Kbn") = False
        Else
            targetRow("Fhyo5Shouhizei18Kbn") = True
        End If

        ' Same check for sales slot 12 against tax slot 19.
        If RoundDown(NDec(targetRow("Fhyo5KazeiUriage12")) * 0.063D, 0) = NDec(targetRow("Fhyo5Shouhizei19")) Then
            targetRow("Fhyo5Shouhizei19Kbn") = False
        Else
            targetRow("Fhyo5Shouhizei19Kbn") = True
        End If

        ' 選択値の右計算の算出方法計算
        If "1".Equals(sourceRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
            ' Kbn "1" selects code 20, whose amount comes from GensokuKeisanZeigaku further down.
            targetRow("Fhyo5Sanshutsu37Select") = 20
        ElseIf "2".Equals(sourceRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
            ' Kbn "2" selects code 21, the Sanshutsu21 figure.
            targetRow("Fhyo5Sanshutsu37Select") = 21
        ElseIf "3".Equals(sourceRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
            ' With Kbn "3", the code depends on the unordered pair of Jigyo1 and Jigyo2 values
            ' from "1" to "6". AndAlso binds tighter than OrElse, so each test accepts either
            ' order. The 15 distinct pairs map to codes 22 to 36. Equal values, values outside "1"
            ' to "6", or any other Kbn leave Fhyo5Sanshutsu37Select as it was.
            If "1".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2) OrElse _
               "2".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 22
            ElseIf "1".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2) OrElse _
                    "3".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 23
            ElseIf "1".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2) OrElse _
                    "4".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 24
            ElseIf "1".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2) OrElse _
                    "5".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 25
            ElseIf "1".Equals(sourceRow.Jigyo1) AndAlso "6".Equals(sourceRow.Jigyo2) OrElse _
                    "6".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 26
            ElseIf "2".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2) OrElse _
                    "3".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 27
            ElseIf "2".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2) OrElse _
                    "4".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2) Then
                ' For example, Jigyo1 "4" and Jigyo2 "2" match the second half of this test and
                ' give code 28.
                targetRow("Fhyo5Sanshutsu37Select") = 28
            ElseIf "2".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2) OrElse _
                    "5".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 29
            ElseIf "2".Equals(sourceRow.Jigyo1) AndAlso "6".Equals(sourceRow.Jigyo2) OrElse _
                    "6".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 30
            ElseIf "3".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2) OrElse _
                    "4".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 31
            ElseIf "3".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2) OrElse _
                    "5".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 32
            ElseIf "3".Equals(sourceRow.Jigyo1) AndAlso "6".Equals(sourceRow.Jigyo2) OrElse _
                    "6".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 33
            ElseIf "4".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2) OrElse _
                    "5".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 34
            ElseIf "4".Equals(sourceRow.Jigyo1) AndAlso "6".Equals(sourceRow.Jigyo2) OrElse _
                    "6".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 35
            ElseIf "5".Equals(sourceRow.Jigyo1) AndAlso "6".Equals(sourceRow.Jigyo2) OrElse _
                    "6".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2) Then
                targetRow("Fhyo5Sanshutsu37Select") = 36
            End If
        End If

        '---------------------------------------------------
        Dim intSanshutsu37Select As Integer = NInt(targetRow("Fhyo5Sanshutsu37Select"))
        ' Holds the source column names for candidate codes 20 to 36.
        Dim conSanshutsu37Select() As String
        ' Holds the codes 20 to 36, matched by index with the names in conSanshutsu37Select.
        Dim sanshutsu37Select() As Integer
        ' Holds the largest candidate amount found so far during the scan below.
        Dim decTargetValue As Decimal
        Dim decCheckedValue As Decimal
        ' Despite its name, this holds the index of the largest candidate, not the smallest.
        Dim minindex As Integer

        ' 消費税額と等しいかの比較用定数配列
        conSanshutsu37Select = New String() { _
                                              "GensokuKeisanZeigaku", "Sanshutsu21", _
                                              "Sanshutsu22", _
                                              "Sanshutsu23", _
                                              "Sanshutsu24", _
                                              "Sanshutsu25", _
                                              "Sanshutsu26", _
                                              "Sanshutsu27", _
                                              "Sanshutsu28", _
                                              "Sanshutsu29", _
                                              "Sanshutsu30", _
                                              "Sanshutsu31", _
                                              "Sanshutsu32", _
                                              "Sanshutsu33", _
                                              "Sanshutsu34", _
                                              "Sanshutsu35", _
                                              "Sanshutsu36"}
        ' Both arrays have 17 entries, so index i in one corresponds to code sanshutsu37Select(i)
        ' in the other; adding a candidate requires extending both.
        sanshutsu37Select = New Integer() {20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36}

        ' 最大値を持つ項目のインデックスを取得する
        minindex = 0
        ' Values are read by column name straight from sourceRow and run through NDec, not through
        ' the N-prefixed properties. The scan starts from the first candidate as the current
        ' maximum.
        decTargetValue = NDec(sourceRow.Item(conSanshutsu37Select(minindex)))
        decCheckedValue = 0
        For index As Integer = minindex + 1 To conSanshutsu37Select.Length - 1
            decCheckedValue = NDec(sourceRow.Item(conSanshutsu37Select(index)))
            ' The strict comparison keeps the earliest index on ties. For example, amounts 100,
            ' 150, 150 for codes 20, 21, 22 leave index 1, which is code 21.
            If decTargetValue < decCheckedValue Then
                minindex = index
                decTargetValue = decCheckedValue
            End If
        Next

        ' 選択区分が算出方法の最大値ならばfalseを格納
        If intSanshutsu37Select = sanshutsu37Select(minindex) Then
            ' The flag is False when the chosen code is the one with the largest candidate amount;
            ' the tie rule above decides which code counts as largest.
            targetRow("Fhyo5Sanshutsu37SelectKbn") = False
        Else
            targetRow("Fhyo5Sanshutsu37SelectKbn") = True
        End If
        '---------------------------------------------------

        If intSanshutsu37Select = 20 Then
            ' Code 20 has no column named Sanshutsu20, so it is handled on its own using
            ' GensokuKeisanZeigaku.
            targetRow("Fhyo5Sanshutsu37") = sourceRow.NGensokuKeisanZeigaku
        ElseIf intSanshutsu37Select >= 21 AndAlso intSanshutsu37Select <= 36 Then
            ' For codes 21 to 36, the column name is built from the code itself, so code 28 reads
            ' Sanshutsu28. Any other code leaves Fhyo5Sanshutsu37 unchanged.
            targetRow("Fhyo5Sanshutsu37") = sourceRow.Item(String.Format("Sanshutsu{0}", intSanshutsu37Select))
        End If
    End Sub

End Class
