' Fills row 0 of a target table for two consumption-tax attachment forms (付表５－２ and 付表４), one
' tax-rate classification at a time. Each method first resets a fixed list of boolean "Kbn"
' columns to False through SetColumnValues. It then walks ZeiritsuKubunList and uses the same
' index into ColumnZeiritsuPostFixList to build column names such as Fhyo5_2Kingaku7A; 付表４ also
' indexes three Kokuzei rate arrays. A Kbn flag either marks that a stored figure differs from one
' the code recomputes, or records which calculation path was taken. Both methods assume the target
' table already has a row and that the parallel arrays are at least as long as ZeiritsuKubunList.
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "付表５－２の作成"
    ''' <summary>
    ''' Copies per-classification amounts from the result rows into suffixed 付表５－２ columns and sets
    ''' their check flags. It then handles the row with ZeiritsuKbn "0" separately: it derives
    ''' Fhyo5_2Keisanshiki30D from that row's codes and flags whether this number matches the method
    ''' whose computed amount is largest. Only row 0 of targetTable is written, and
    ''' shohizeiSanshutsuHohoKubun only affects the Kingaku1 flags.
    ''' </summary>
    Private Sub TransferCalcData2Fuhyo52(targetTable As DataTable,
                                         sourceDt As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoDataTable,
                                         shohizeiSanshutsuHohoKubun As String)

        ' Rows(0) throws if targetTable is empty, so callers must add the single output row before
        ' calling.
        Dim targetRow As DataRow = targetTable.Rows(0)
        Dim sourceRows As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow()

        '事業分類別計算結果情報から転記するカラムをまず特定する
        Dim toColumnSuffix As String
        Dim sourceRow As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow
        ' Despite its name, this holds a rate multiplier such as 0.03. It is not a count of
        ' digits.
        Dim fractionDigits As Decimal

        '課税仕入れ等の税額の明細:消費税額（消費税率7.8%適用分）（第７種事業）配分割合区分
        '課税仕入れ等の税額の明細:消費税額（消費税率6.3%適用分）（第８種事業）配分割合区分 
        '課税仕入れ等の税額の明細:消費税額（消費税率1.7%適用分）（第９種事業）配分割合区分
        '課税仕入れ等の税額の明細:消費税額（消費税額4%適用分）（第10種事業）配分割合区分
        '課税仕入れ等の税額の明細:消費税額（消費税額3%適用分）（第11種事業）配分割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第18種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第18種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第18種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上に係る消費税額）（第19種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上に係る消費税額）（第19種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上に係る消費税額）（第19種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上に係る消費税額）（第20種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上に係る消費税額）（第20種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上に係る消費税額）（第20種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（免税売上げに係る消費税額）（第21種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（免税売上げに係る消費税額）（第21種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（免税売上げに係る消費税額）（第21種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税資産の輸出等に係る消費税額）（第22種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税資産の輸出等に係る消費税額）（第22種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税資産の輸出等に係る消費税額）（第22種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第23種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第23種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第23種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第24種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第24種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第24種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第25種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第25種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第25種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第26種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第26種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第26種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第27種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第27種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第27種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第28種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第28種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（非課税売上げに係る消費税額）（第28種C事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第29種A事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第29種B事業）割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第29種C事業）割合区分
        '課税仕入れ等の税額の明細:（算出方式）（第30種A事業）算出方式
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第30種A事業）配分割合区分
        '課税仕入れ等の税額の明細:（算出方式）（第30種B事業）算出方式
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第30種B事業）配分割合区分
        '課税仕入れ等の税額の明細:（算出方式）（第30種C事業）算出方式
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第30種C事業）配分割合区分
        '課税仕入れ等の税額の明細:消費税額（課税売上げに係る消費税額）（第30種D事業）配分割合区分
        Dim targetColumnNames As String() = {"Fhyo5_2Kingaku7DWariaiKbn",
                                              "Fhyo5_2Kingaku8DWariaiKbn",
                                              "Fhyo5_2Kingaku9DWariaiKbn",
                                              "Fhyo5_2Kingaku10DWariaiKbn",
                                              "Fhyo5_2Kingaku11DWariaiKbn",
                                              "Fhyo5_2Kingaku18AKbn",
                                              "Fhyo5_2Kingaku18BKbn",
                                              "Fhyo5_2Kingaku18CKbn",
                                              "Fhyo5_2Kingaku19AKbn",
                                              "Fhyo5_2Kingaku19BKbn",
                                              "Fhyo5_2Kingaku19CKbn",
                                              "Fhyo5_2Kingaku20AKbn",
                                              "Fhyo5_2Kingaku20BKbn",
                                              "Fhyo5_2Kingaku20CKbn",
                                              "Fhyo5_2Kingaku21AKbn",
                                              "Fhyo5_2Kingaku21BKbn",
                                              "Fhyo5_2Kingaku21CKbn",
                                              "Fhyo5_2Kingaku22AKbn",
                                              "Fhyo5_2Kingaku22BKbn",
                                              "Fhyo5_2Kingaku22CKbn",
                                              "Fhyo5_2Kingaku23AKbn",
                                              "Fhyo5_2Kingaku23BKbn",
                                              "Fhyo5_2Kingaku23CKbn",
                                              "Fhyo5_2Kingaku24AKbn",
                                              "Fhyo5_2Kingaku24BKbn",
                                              "Fhyo5_2Kingaku24CKbn",
                                              "Fhyo5_2Kingaku25AKbn",
                                              "Fhyo5_2Kingaku25BKbn",
                                              "Fhyo5_2Kingaku25CKbn",
                                              "Fhyo5_2Kingaku26AKbn",
                                              "Fhyo5_2Kingaku26BKbn",
                                              "Fhyo5_2Kingaku26CKbn",
                                              "Fhyo5_2Kingaku27AKbn",
                                              "Fhyo5_2Kingaku27BKbn",
                                              "Fhyo5_2Kingaku27CKbn",
                                              "Fhyo5_2Kingaku28AKbn",
                                              "Fhyo5_2Kingaku28BKbn",
                                              "Fhyo5_2Kingaku28CKbn",
                                              "Fhyo5_2Kingaku29AKbn",
                                              "Fhyo5_2Kingaku29BKbn",
                                              "Fhyo5_2Kingaku29CKbn",
                                              "Fhyo5_2Keisanshiki30AKbn",
                                              "Fhyo5_2Kingaku30AKbn",
                                              "Fhyo5_2Keisanshiki30BKbn",
                                              "Fhyo5_2Kingaku30BKbn",
                                              "Fhyo5_2Keisanshiki30CKbn",
                                              "Fhyo5_2Kingaku30CKbn",
                                              "Fhyo5_2Kingaku30DKbn"
        }

        ' The 48 names and 48 False values are paired by position, so adding a column means adding
        ' a value too. Fhyo5_2Keisanshiki30D and Fhyo5_2Keisanshiki30DKbn are not in this list, so
        ' this reset leaves them unchanged.
        Call SetColumnValues(targetRow, targetColumnNames, {False, False, False, False, False, False, False, False, False, False, False, False,
             False, False, False, False, False, False, False, False, False, False, False, False,
             False, False, False, False, False, False, False, False, False, False, False, False,
             False, False, False, False, False, False, False, False, False, False, False, False})

        toColumnSuffix = String.Empty
        ' Index i links ZeiritsuKubunList(i), the filter value, to ColumnZeiritsuPostFixList(i),
        ' the column suffix. Reordering one list without the other would write amounts into the
        ' wrong suffix columns.
        For i As Integer = 0 To ZeiritsuKubunList.Length - 1
            sourceRows = sourceDt.Select(String.Format("ZeiritsuKbn = '{0}'", ZeiritsuKubunList(i)))
            ' A classification is copied only when exactly one result row matches. With no match
            ' or with duplicates, its suffix columns are skipped and keep earlier values, apart
            ' from the flags already reset to False.
            If sourceRows.Length = 1 Then
                sourceRow = sourceRows(0)
                toColumnSuffix = ColumnZeiritsuPostFixList(i)
                targetRow.Item(String.Format("Fhyo5_2Kingaku1{0}", toColumnSuffix)) = sourceRow.NKazeiHyojunShohizei          '課税売上に対応する課税標準額に対する消費税額
                targetRow.Item(String.Format("Fhyo5_2Kingaku2{0}", toColumnSuffix)) = sourceRow.NKasidaoreKaishuShohizei     '貸倒れに係る消費税額
                targetRow.Item(String.Format("Fhyo5_2Kingaku3{0}", toColumnSuffix)) = sourceRow.NUriageTaikaHenkan           '売上げの対価の返還等に係る消費税額

                '課税標準額に対する消費税額−控除対象仕入れ税額 の計算区分
                If IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun) Then
                    ' The Kingaku1 flag depends only on the calculation method, not on the
                    ' amounts. It is True when IsUriageShohizeiSanshutsuTsumiageKeisanHosiki
                    ' accepts the method code.
                    targetRow.Item(String.Format("Fhyo5_2Kingaku1{0}Kbn", toColumnSuffix)) = True
                Else
                    targetRow.Item(String.Format("Fhyo5_2Kingaku1{0}Kbn", toColumnSuffix)) = False
                End If

                targetRow.Item(String.Format("Fhyo5_2Kingaku6{0}", toColumnSuffix)) = sourceRow.NGokeiKazeiUriage                             '課税売上げ及び免税売上げの合計額
                ' The check compares the non-N fields, while the copied values come from the
                ' N-prefixed fields. For example, with parts 100, 200, 0, 0, 0 and a total of 300,
                ' the flag is False; a total of 310 makes it True.
                If (sourceRow.GokeiKazeiUriage = sourceRow.KazeiUriage1 + sourceRow.KazeiUriage2 + sourceRow.KazeiUriage3 + sourceRow.KazeiUriage4 + sourceRow.KazeiUriage5) Then
                    targetRow.Item(String.Format("Fhyo5_2Kingaku6{0}Kbn", toColumnSuffix)) = False
                Else
                    targetRow.Item(String.Format("Fhyo5_2Kingaku6{0}Kbn", toColumnSuffix)) = True
                End If
                targetRow.Item(String.Format("Fhyo5_2Kingaku7{0}", toColumnSuffix)) = sourceRow.NKazeiUriage1                              '課税売上額（税抜き）　7.8％分
                targetRow.Item(String.Format("Fhyo5_2Kingaku8{0}", toColumnSuffix)) = sourceRow.NKazeiUriage2                              '課税売上額（税抜き）　6.3％分
                targetRow.Item(String.Format("Fhyo5_2Kingaku9{0}", toColumnSuffix)) = sourceRow.NKazeiUriage3                              '課税売上額（税抜き）　1.7％分
                targetRow.Item(String.Format("Fhyo5_2Kingaku10{0}", toColumnSuffix)) = sourceRow.NKazeiUriage4                             '課税売上額（税抜き）　4％分
                targetRow.Item(String.Format("Fhyo5_2Kingaku11{0}", toColumnSuffix)) = sourceRow.NKazeiUriage5                             '課税売上額（税抜き）　3％分

                targetRow.Item(String.Format("Fhyo5_2Kingaku12{0}", toColumnSuffix)) = sourceRow.NGokeiShouhizei                            '課税売上に対応する消費税額の合計額
                targetRow.Item(String.Format("Fhyo5_2Kingaku13{0}", toColumnSuffix)) = sourceRow.NShohizei1                                '消費税額　7.8％分
                targetRow.Item(String.Format("Fhyo5_2Kingaku14{0}", toColumnSuffix)) = sourceRow.NShohizei2                                '消費税額　6.3％分
                targetRow.Item(String.Format("Fhyo5_2Kingaku15{0}", toColumnSuffix)) = sourceRow.NShohizei3                                '消費税額　1.7％分
                targetRow.Item(String.Format("Fhyo5_2Kingaku16{0}", toColumnSuffix)) = sourceRow.NShohizei4                                '消費税額　4%分
                targetRow.Item(String.Format("Fhyo5_2Kingaku17{0}", toColumnSuffix)) = sourceRow.NShohizei5                                '消費税額　3%分

                ' The multiplier is chosen by suffix alone: "A" gives 0.03, "B" gives 0.04, and
                ' any other suffix gives 0.063. Within one suffix, the same multiplier is applied
                ' to all five Kingaku7–11 columns below.
                If toColumnSuffix.Equals("A") Then
                    fractionDigits = 3D / 100
                ElseIf toColumnSuffix.Equals("B") Then
                    fractionDigits = 4D / 100
                Else
                    fractionDigits = 6.3D / 100
                End If

                'FhyoＸ_Ｙ_3Kingaku13Aセルの計算区分
                If Math.RoundDown((NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku7{0}", toColumnSuffix))) * fractionDigits), 0) = NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku13{0}", toColumnSuffix))) Then
                    targetRow.Item(String.Format("Fhyo5_2Kingaku13{0}Kbn", toColumnSuffix)) = False
                Else
                    targetRow.Item(String.Format("Fhyo5_2Kingaku13{0}Kbn", toColumnSuffix)) = True
                End If
                'FhyoＸ_Ｙ_3Kingaku14Aセルの計算区分
                If Math.RoundDown((NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku8{0}", toColumnSuffix))) * fractionDigits), 0) = NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku14{0}", toColumnSuffix))) Then
                    targetRow.Item(String.Format("Fhyo5_2Kingaku14{0}Kbn", toColumnSuffix)) = False
                Else
                    targetRow.Item(String.Format("Fhyo5_2Kingaku14{0}Kbn", toColumnSuffix)) = True
                End If
                'FhyoＸ_Ｙ_3Kingaku15Aセルの計算区分
                If Math.RoundDown((NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku9{0}", toColumnSuffix))) * fractionDigits), 0) = NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku15{0}", toColumnSuffix))) Then
                    targetRow.Item(String.Format("Fhyo5_2Kingaku15{0}Kbn", toColumnSuffix)) = False
                Else
                    targetRow.Item(String.Format("Fhyo5_2Kingaku15{0}Kbn", toColumnSuffix)) = True
                End If
                'FhyoＸ_Ｙ_3Kingaku16Aセルの計算区分
                If Math.RoundDown((NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku10{0}", toColumnSuffix))) * fractionDigits), 0) = NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku16{0}", toColumnSuffix))) Then
                    targetRow.Item(String.Format("Fhyo5_2Kingaku16{0}Kbn", toColumnSuffix)) = False
                Else
                    targetRow.Item(String.Format("Fhyo5_2Kingaku16{0}Kbn", toColumnSuffix)) = True
                End If
                'FhyoＸ_Ｙ_3Kingaku17Aセルの計算区分
                If Math.RoundDown((NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku11{0}", toColumnSuffix))) * fractionDigits), 0) = NullReplace.NDec(targetRow.Item(String.Format("Fhyo5_2Kingaku17{0}", toColumnSuffix))) Then
                    targetRow.Item(String.Format("Fhyo5_2Kingaku17{0}Kbn", toColumnSuffix)) = False
                Else
                    targetRow.Item(String.Format("Fhyo5_2Kingaku17{0}Kbn", toColumnSuffix)) = True
                End If
            End If
        Next

        '「その他事業Ｄのみを行う事業者」に該当するか。
        sourceRows = sourceDt.Select(String.Format("ZeiritsuKbn = '{0}'", "0"))
        ' This block runs only when exactly one result row has ZeiritsuKbn "0". Otherwise neither
        ' Keisanshiki30D nor its flag is written.
        If sourceRows.Length = 1 Then
            '課税仕入れ等の税額の明細:算出方式の特定 
            sourceRow = sourceRows(0)
            ' TekiyoKojoTaishoShiireZeigakuKbn "1" maps to 18 and "2" maps to 19. For "3" the
            ' number comes from the Jigyo1/Jigyo2 pair below. Any other code writes nothing.
            If "1".Equals(sourceRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
                targetRow.Item("Fhyo5_2Keisanshiki30D") = 18
            ElseIf "2".Equals(sourceRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
                targetRow.Item("Fhyo5_2Keisanshiki30D") = 19
            ElseIf "3".Equals(sourceRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
                ' The pair is unordered, so (1,2) and (2,1) both give 20. The mapping runs
                ' (1,2)→20, (1,3)→21, (1,4)→22, (1,5)→23, (2,3)→24, (2,4)→25, (2,5)→26, (3,4)→27,
                ' (3,5)→28, (4,5)→29. Equal codes or codes outside 1–5 match no branch, and
                ' Keisanshiki30D keeps the value it had before this call.
                If (("1".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2)) OrElse ("2".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 20
                ElseIf (("1".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2)) OrElse ("3".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 21
                ElseIf (("1".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2)) OrElse ("4".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 22
                ElseIf (("1".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2)) OrElse ("5".Equals(sourceRow.Jigyo1) AndAlso "1".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 23
                ElseIf (("2".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2)) OrElse ("3".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 24
                ElseIf (("2".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2)) OrElse ("4".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 25
                ElseIf (("2".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2)) OrElse ("5".Equals(sourceRow.Jigyo1) AndAlso "2".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 26
                ElseIf (("3".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2)) OrElse ("4".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 27
                ElseIf (("3".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2)) OrElse ("5".Equals(sourceRow.Jigyo1) AndAlso "3".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 28
                ElseIf (("4".Equals(sourceRow.Jigyo1) AndAlso "5".Equals(sourceRow.Jigyo2)) OrElse ("5".Equals(sourceRow.Jigyo1) AndAlso "4".Equals(sourceRow.Jigyo2))) Then
                    targetRow.Item("Fhyo5_2Keisanshiki30D") = 29
                End If
            End If

            '「その他事業Ｄのみを行う事業者」の場合、金額の特定   
            Dim keisanshikiNum As Integer = NullReplace.NInt(targetRow.Item("Fhyo5_2Keisanshiki30D"))
            ' tempColumnList and keisanshikiNumList are parallel. Entry k's amount column belongs
            ' to method number 18 + k; for example, Sanshutsu23 sits at index 5 next to 23.
            Dim tempColumnList As String() = {"GensokuKeisanZeigaku", "Sanshutsu19", "Sanshutsu20", "Sanshutsu21", "Sanshutsu22", "Sanshutsu23", "Sanshutsu24",
                                               "Sanshutsu25", "Sanshutsu26", "Sanshutsu27", "Sanshutsu28", "Sanshutsu29"}
            Dim keisanshikiNumList As Integer() = {18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29}
            Dim keisanshikiIndex As Integer = 0
            ' This is a linear scan for the largest amount, starting from GensokuKeisanZeigaku.
            ' Because the comparison is a strict "<", ties keep the earlier index. For example, if
            ' Sanshutsu20 and Sanshutsu25 both hold the top value 900, index 2 wins and the result
            ' is 20.
            Dim maxValue As Decimal = NullReplace.NDec(sourceRow(tempColumnList(keisanshikiIndex)))
            Dim testvalue As Decimal = 0
            For i As Integer = keisanshikiIndex + 1 To tempColumnList.Length - 1
                testvalue = NullReplace.NDec(sourceRow(tempColumnList(i)))
                If maxValue < testvalue Then
                    keisanshikiIndex = i
                    maxValue = testvalue
                End If
            Next
            ' The flag is False when the derived method number equals the method with the largest
            ' amount, and True otherwise. For example, a derived 21 with Sanshutsu21 largest gives
            ' False.
            If keisanshikiNum = keisanshikiNumList(keisanshikiIndex) Then
                targetRow.Item("Fhyo5_2Keisanshiki30DKbn") = False
            Else
                targetRow.Item("Fhyo5_2Keisanshiki30DKbn") = True
            End If
        End If
    End Sub
#End Region

#Region "付表４の作成"
    ''' <summary>
    ''' Computes 付表４ amounts for each rate classification from ledger totals returned by
    ''' TotalShohizeiDenpyoCalc. The sales-ratio figure (Kingaku1) and the payable/refund figure
    ''' (Kingaku2) depend on the calculation method. Kingaku6 is always computed, using
    ''' KashidaoreSonshitsuKazeiKbn in place of the kazeiUriage filter. Only row 0 is written.
    ''' </summary>
    Private Sub TransferCalcData2Fuhyo4(targetTable As DataTable,
                                         sourceDs As CZaiTotalShohizeiDenpyoKekkaInfoData,
                                         shohizeiSanshutsuHohoKubun As String,
                                         kazeiUriage As String)

        Dim targetRow As DataRow = targetTable.Rows(0)

        Dim toColumnSuffix As String
        Dim denominator As Decimal = 0
        Dim numerator As Decimal = 0
        Dim fractionNumerator As Decimal = 0
        Dim zeiritsuKubun As String

        Dim targetColumnNames(12) As String
        targetColumnNames(0) = "Fhyo4Kingaku1AKbn"
        targetColumnNames(1) = "Fhyo4Kingaku1BKbn"
        targetColumnNames(2) = "Fhyo4Kingaku1CKbn"
        targetColumnNames(3) = "Fhyo4Kingaku4AKbn"
        targetColumnNames(4) = "Fhyo4Kingaku4BKbn"
        targetColumnNames(5) = "Fhyo4Kingaku4CKbn"
        targetColumnNames(6) = "Fhyo4Kingaku5AKbn"
        targetColumnNames(7) = "Fhyo4Kingaku5BKbn"
        targetColumnNames(8) = "Fhyo4Kingaku5CKbn"
        targetColumnNames(9) = "Fhyo4Kingaku11BKbn"
        targetColumnNames(10) = "Fhyo4Kingaku11CKbn"
        targetColumnNames(11) = "Fhyo4Kingaku12BKbn"
        targetColumnNames(12) = "Fhyo4Kingaku12CKbn"

        ' The 13 names and 13 False values are paired by position. Kingaku2 flags are not in this
        ' list because the loop always sets them.
        Call SetColumnValues(targetRow, targetColumnNames, {False, False, False, False, False, False, False, False, False, False, False, False, False})
        ' Each pass writes the suffixed F, G and H columns for one classification. For H
        ' (Kingaku6), the A, B and C totals filtered by KashidaoreSonshitsuKazeiKbn are summed,
        ' multiplied by numerator, divided by denominator, and rounded down to a whole number.
        For i = 0 To ZeiritsuKubunList.Length - 1
            zeiritsuKubun = ZeiritsuKubunList(i)
            toColumnSuffix = ColumnZeiritsuPostFixList(i)
            ' denominator divides every amount in this pass, so a zero entry in
            ' ZeirigakuKeisanBunboKokuzei would make the Decimal division throw.
            denominator = ZeirigakuKeisanBunboKokuzei(i)
            numerator = ZeiritsuPercentKokuzei(i)
            fractionNumerator = ZeirigakuKeisanBunshiKokuzei(i)

            ' In this branch, F truncates A×100/denominator to a whole number, adds B, and rounds
            ' down to a multiple of 1,000. With an illustrative denominator of 110, A = 55,000 and
            ' B = 3,400, this gives 50,000 + 3,400 = 53,400, then 53,000. G rounds
            ' A×100/denominator down to thousands, multiplies by numerator/100, truncates, and
            ' adds C×fractionNumerator truncated. In the other branch, F rounds
            ' (A+B+C)×100/denominator down to thousands and G is left unwritten.
            If IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun) Then
                '課税売上割合に応じた消費税額
                'Ｆ欄:課税売上割合に応じた消費税額
                targetRow.Item(String.Format("Fhyo4Kingaku1{0}", toColumnSuffix)) =                                                                 '課税売上割合に応じた消費税額
                    Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), kazeiUriage, zeiritsuKubun) * 100 / denominator, 0) +
                    TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), kazeiUriage, zeiritsuKubun), -3)

                'Ｇ欄:納付税額又は還付税額
                targetRow.Item(String.Format("Fhyo4Kingaku2{0}", toColumnSuffix)) =                                                                 '納付税額又は還付税額
                    Math.RoundDown(Math.RoundDown(TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), kazeiUriage, zeiritsuKubun) * 100 / denominator, -3) * (numerator / 100), 0) +
                    Math.RoundDown(TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), kazeiUriage, zeiritsuKubun) * fractionNumerator, 0)  '＋控除対象仕入税額等(C)（※１）
                ' Records that G was computed by the method just applied. The other branch sets
                ' this flag to False and does not write G at all.
                targetRow.Item(String.Format("Fhyo4Kingaku2{0}Kbn", toColumnSuffix)) = True                                                         '納付税額又は還付税額（計算区分）

            Else
                '課税売上割合に応じた消費税額
                'Ｆ欄:課税売上割合に応じた消費税額
                targetRow.Item(String.Format("Fhyo4Kingaku1{0}", toColumnSuffix)) =                                                                 '課税売上割合に応じた消費税額
                    Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), kazeiUriage, zeiritsuKubun) +
                    TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), kazeiUriage, zeiritsuKubun) +
                    TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), kazeiUriage, zeiritsuKubun)) * 100 / denominator, -3)

                'Ｇ欄:納付税額又は還付税額
                targetRow.Item(String.Format("Fhyo4Kingaku2{0}Kbn", toColumnSuffix)) = False                                                        '納付税額又は還付税額（計算区分）
            End If
            'Ｈ欄:控除過大調整税額のうち課税仕入れ等にかかるもの（２３）
            targetRow.Item(String.Format("Fhyo4Kingaku6{0}", toColumnSuffix)) =                                                                     '控除過大調整税額のうち課税仕入れ等にかかるもの
                Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun) +
                    TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun) +
                    TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun)) * numerator / denominator, 0)

        Next
    End Sub
#End Region
End Class
