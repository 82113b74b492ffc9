' Copies consumption tax results from a typed result table into the single output row of table
' 5(2), and sets the Kbn flag columns that mark figures differing from a recomputed or expected
' value. A fixed list of flag columns is first passed to SetColumnValues with False. Then each
' tax-rate category found exactly once in the source is copied into the columns carrying that
' category's postfix, and its tax amounts are rechecked against sales times a per-postfix rate.
' Finally the row whose ZeiritsuKbn is "0" picks the Keisanshiki37D formula code from its
' deduction kind and business pair, and that code is compared with the code whose source amount is
' largest. All reads and writes use column names built at run time, so every name produced must
' exist in targetTable.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.BusinessLogic.ShohizeiCommon
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>５（２）表への転記</summary>
    ''' <param name="targetTable">転記先データテーブル</param>
    ''' <param name="sourceDt">転記元データ</param>
    Private Sub TransferCalcDataTo6ShuFuhyo52(targetTable As DataTable, sourceDt As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable,
                                              shohizeiSanshutsuHohoKubun As String)

        ' Only the first row of targetTable is written; an empty table makes Rows(0) throw before
        ' anything is changed.
        Dim yoshikiRow As DataRow = targetTable.Rows(0)

        ' Flag columns given a value before the transfer. This array and kingakuColumnBooleanArray
        ' are paired by index, so adding or removing a name here needs a matching entry in the
        ' other array.
        Dim kingakuColumnNameArray As String() = {"Fhyo5_2Kingaku7DWariaiKbn", "Fhyo5_2Kingaku8DWariaiKbn", "Fhyo5_2Kingaku9DWariaiKbn",
            "Fhyo5_2Kingaku10DWariaiKbn", "Fhyo5_2Kingaku11DWariaiKbn", "Fhyo5_2Kingaku12DWariaiKbn", "Fhyo5_2Kingaku18AKbn",
            "Fhyo5_2Kingaku18BKbn", "Fhyo5_2Kingaku18CKbn", "Fhyo5_2Kingaku19AKbn", "Fhyo5_2Kingaku19BKbn", "Fhyo5_2Kingaku19CKbn",
            "Fhyo5_2Kingaku20AKbn", "Fhyo5_2Kingaku20BKbn", "Fhyo5_2Kingaku20CKbn", "Fhyo5_2Kingaku21AKbn", "Fhyo5_2Kingaku21BKbn",
            "Fhyo5_2Kingaku21CKbn", "Fhyo5_2Kingaku22AKbn", "Fhyo5_2Kingaku22BKbn", "Fhyo5_2Kingaku22CKbn", "Fhyo5_2Kingaku23AKbn",
            "Fhyo5_2Kingaku23BKbn", "Fhyo5_2Kingaku23CKbn", "Fhyo5_2Kingaku24AKbn", "Fhyo5_2Kingaku24BKbn", "Fhyo5_2Kingaku24CKbn",
            "Fhyo5_2Kingaku25AKbn", "Fhyo5_2Kingaku25BKbn", "Fhyo5_2Kingaku25CKbn", "Fhyo5_2Kingaku26AKbn", "Fhyo5_2Kingaku26BKbn",
            "Fhyo5_2Kingaku26CKbn", "Fhyo5_2Kingaku27AKbn", "Fhyo5_2Kingaku27BKbn", "Fhyo5_2Kingaku27CKbn", "Fhyo5_2Kingaku28AKbn",
            "Fhyo5_2Kingaku28BKbn", "Fhyo5_2Kingaku28CKbn", "Fhyo5_2Kingaku29AKbn", "Fhyo5_2Kingaku29BKbn", "Fhyo5_2Kingaku29CKbn",
            "Fhyo5_2Kingaku30AKbn", "Fhyo5_2Kingaku30BKbn", "Fhyo5_2Kingaku30CKbn", "Fhyo5_2Kingaku31AKbn", "Fhyo5_2Kingaku31BKbn",
            "Fhyo5_2Kingaku31CKbn", "Fhyo5_2Kingaku32AKbn", "Fhyo5_2Kingaku32BKbn", "Fhyo5_2Kingaku32CKbn", "Fhyo5_2Kingaku33AKbn",
            "Fhyo5_2Kingaku33BKbn", "Fhyo5_2Kingaku33CKbn", "Fhyo5_2Kingaku34AKbn", "Fhyo5_2Kingaku34BKbn", "Fhyo5_2Kingaku34CKbn",
            "Fhyo5_2Kingaku35AKbn", "Fhyo5_2Kingaku35BKbn", "Fhyo5_2Kingaku35CKbn", "Fhyo5_2Kingaku36AKbn", "Fhyo5_2Kingaku36BKbn",
            "Fhyo5_2Kingaku36CKbn", "Fhyo5_2Keisanshiki37AKbn", "Fhyo5_2Kingaku37AKbn", "Fhyo5_2Keisanshiki37BKbn", "Fhyo5_2Kingaku37BKbn",
            "Fhyo5_2Keisanshiki37CKbn", "Fhyo5_2Kingaku37CKbn", "Fhyo5_2Kingaku37DKbn"}

        ' Every entry is False; entry i supplies the value for kingakuColumnNameArray(i).
        Dim kingakuColumnBooleanArray As Boolean() = {False, False, False, False, False, False, False, False, False, False, False, False,
                                                      False, False, False, False, False, False, False, False, False, False, False, False,
                                                      False, False, False, False, False, False, False, False, False, False, False, False,
                                                      False, False, False, False, False, False, False, False, False, False, False, False,
                                                      False, False, False, False, False, False, False, False, False, False, False, False,
                                                      False, False, False, False, False, False, False, False, False, False}

        ' Called before the loop, so any flag the loop writes afterwards, such as
        ' Fhyo5_2Kingaku18AKbn or 19AKbn, ends with the loop's value rather than this one.
        SetColumnValues(yoshikiRow, kingakuColumnNameArray, kingakuColumnBooleanArray)

        Dim columnPostFix As String = String.Empty
        ' ZeiritsuKubunList and ColumnZeiritsuPostFixList are read with the same index i: entry i
        ' of the first selects source rows and entry i of the second names the target columns, so
        ' the two lists must stay aligned.
        For i As Integer = 0 To ZeiritsuKubunList.Length - 1

            Dim foundRows As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row()
            ' DataTable.Select returns a plain DataRow array; the CType cast to the typed row
            ' array relies on sourceDt holding typed rows.
            foundRows = CType(sourceDt.Select(String.Format("ZeiritsuKbn = '{0}'", ZeiritsuKubunList(i))), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row())

            ' A category with no row, or with duplicate rows, is skipped entirely, so its postfix
            ' columns keep whatever the row held before.
            If foundRows.Length <> 1 Then
                Continue For
            End If

            Dim sourceRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = foundRows(0)
            ' columnPostFix is declared outside the loop but is reassigned here before every use,
            ' so no value carries over from a skipped category.
            columnPostFix = ColumnZeiritsuPostFixList(i)

            yoshikiRow(String.Format("Fhyo5_2Kingaku1{0}", columnPostFix)) = sourceRow.NKazeiHyojunShohizei
            yoshikiRow(String.Format("Fhyo5_2Kingaku2{0}", columnPostFix)) = sourceRow.NKasidaoreKaishuShohizei
            yoshikiRow(String.Format("Fhyo5_2Kingaku3{0}", columnPostFix)) = sourceRow.NUriageTaikaHenkan
            If IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun) = True Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku1{0}Kbn", columnPostFix)) = True
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku1{0}Kbn", columnPostFix)) = False
            End If
            yoshikiRow(String.Format("Fhyo5_2Kingaku6{0}", columnPostFix)) = sourceRow.NGokeiKazeiUriage
            ' The total check uses the properties without the N prefix, while the copied values
            ' come from the N-prefixed ones. The flag is True when the total differs from the sum
            ' of the six sales: sales of 100, 200 and four zeros sum to 300, so a total of 300
            ' gives False and 310 gives True.
            If sourceRow.GokeiKazeiUriage = sourceRow.KazeiUriage1 + sourceRow.KazeiUriage2 + sourceRow.KazeiUriage3 + sourceRow.KazeiUriage4 + sourceRow.KazeiUriage5 + sourceRow.KazeiUriage6 Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku6{0}Kbn", columnPostFix)) = False
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku6{0}Kbn", columnPostFix)) = True
            End If
            yoshikiRow(String.Format("Fhyo5_2Kingaku7{0}", columnPostFix)) = sourceRow.NKazeiUriage1
            yoshikiRow(String.Format("Fhyo5_2Kingaku8{0}", columnPostFix)) = sourceRow.NKazeiUriage2
            yoshikiRow(String.Format("Fhyo5_2Kingaku9{0}", columnPostFix)) = sourceRow.NKazeiUriage3
            yoshikiRow(String.Format("Fhyo5_2Kingaku10{0}", columnPostFix)) = sourceRow.NKazeiUriage4
            yoshikiRow(String.Format("Fhyo5_2Kingaku11{0}", columnPostFix)) = sourceRow.NKazeiUriage5
            yoshikiRow(String.Format("Fhyo5_2Kingaku12{0}", columnPostFix)) = sourceRow.NKazeiUriage6
            yoshikiRow(String.Format("Fhyo5_2Kingaku13{0}", columnPostFix)) = sourceRow.NGokeiShouhizei
            yoshikiRow(String.Format("Fhyo5_2Kingaku14{0}", columnPostFix)) = sourceRow.NShohizei1
            yoshikiRow(String.Format("Fhyo5_2Kingaku15{0}", columnPostFix)) = sourceRow.NShohizei2
            yoshikiRow(String.Format("Fhyo5_2Kingaku16{0}", columnPostFix)) = sourceRow.NShohizei3
            yoshikiRow(String.Format("Fhyo5_2Kingaku17{0}", columnPostFix)) = sourceRow.NShohizei4
            yoshikiRow(String.Format("Fhyo5_2Kingaku18{0}", columnPostFix)) = sourceRow.NShohizei5
            yoshikiRow(String.Format("Fhyo5_2Kingaku19{0}", columnPostFix)) = sourceRow.NShohizei6
            ' Postfix "A" uses 0.03, "B" uses 0.04, and any other postfix falls through to 0.063,
            ' so a new postfix added to ColumnZeiritsuPostFixList would be checked at 0.063 unless
            ' a branch is added here.
            Dim shohizeiShisanKabunRitsu As Decimal
            If columnPostFix.Equals("A") Then
                shohizeiShisanKabunRitsu = 0.03D
            ElseIf columnPostFix.Equals("B") Then
                shohizeiShisanKabunRitsu = 0.04D
            Else
                shohizeiShisanKabunRitsu = 0.063D
            End If
            '仮払消費税
            If Framework.Library.Math.RoundDown(NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku7{0}", columnPostFix))) * shohizeiShisanKabunRitsu, 0) = NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku14{0}", columnPostFix))) Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku14{0}Kbn", columnPostFix)) = False
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku14{0}Kbn", columnPostFix)) = True
            End If
            If Framework.Library.Math.RoundDown(NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku8{0}", columnPostFix))) * shohizeiShisanKabunRitsu, 0) = NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku15{0}", columnPostFix))) Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku15{0}Kbn", columnPostFix)) = False
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku15{0}Kbn", columnPostFix)) = True
            End If
            If Framework.Library.Math.RoundDown(NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku9{0}", columnPostFix))) * shohizeiShisanKabunRitsu, 0) = NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku16{0}", columnPostFix))) Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku16{0}Kbn", columnPostFix)) = False
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku16{0}Kbn", columnPostFix)) = True
            End If
            If Framework.Library.Math.RoundDown(NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku10{0}", columnPostFix))) * shohizeiShisanKabunRitsu, 0) = NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku17{0}", columnPostFix))) Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku17{0}Kbn", columnPostFix)) = False
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku17{0}Kbn", columnPostFix)) = True
            End If
            If Framework.Library.Math.RoundDown(NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku11{0}", columnPostFix))) * shohizeiShisanKabunRitsu, 0) = NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku18{0}", columnPostFix))) Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku18{0}Kbn", columnPostFix)) = False
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku18{0}Kbn", columnPostFix)) = True
            End If
            If Framework.Library.Math.RoundDown(NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku12{0}", columnPostFix))) * shohizeiShisanKabunRitsu, 0) = NullReplace.NDec(yoshikiRow(String.Format("Fhyo5_2Kingaku19{0}", columnPostFix))) Then
                yoshikiRow(String.Format("Fhyo5_2Kingaku19{0}Kbn", columnPostFix)) = False
            Else
                yoshikiRow(String.Format("Fhyo5_2Kingaku19{0}Kbn", columnPostFix)) = True
            End If

        Next

        '課税売上・非課税売上共通用
        Dim sourceRows As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row() =
            CType(sourceDt.Select(String.Format("ZeiritsuKbn = '{0}'", "0")), CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row())

        ' The common row is the one with ZeiritsuKbn "0". When it is missing or duplicated, this
        ' method writes neither Fhyo5_2Keisanshiki37D nor Fhyo5_2Keisanshiki37DKbn.
        If sourceRows.Length = 1 Then

            Dim r As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = sourceRows(0)

            ' TekiyoKojoTaishoShiireZeigakuKbn chooses the formula code: "1" gives 20, "2" gives
            ' 21, and "3" derives a code from the pair of business kinds. Any other value leaves
            ' Fhyo5_2Keisanshiki37D as it already was in the row.
            If "1".Equals(r.TekiyoKojoTaishoShiireZeigakuKbn) Then

                yoshikiRow("Fhyo5_2Keisanshiki37D") = 20 '①売上に係る対価の返還等の金額（税込み）（仮受消費税を計算の基礎とする）に係る消費税額

            ElseIf "2".Equals(r.TekiyoKojoTaishoShiireZeigakuKbn) Then

                yoshikiRow("Fhyo5_2Keisanshiki37D") = 21 '②売上に係る対価の返還等の金額（税込み）（売上対価の返還等の金額に係る税額）に係る消費税額

            ElseIf "3".Equals(r.TekiyoKojoTaishoShiireZeigakuKbn) Then

                ' AndAlso binds tighter than OrElse, so each condition means that Jigyo1 and
                ' Jigyo2 match the pair in either order. The fifteen unordered pairs of distinct
                ' kinds 1 to 6 map to 22 through 36 in the order (1,2), (1,3) … (1,6), (2,3) …
                ' (5,6); e.g. Jigyo1 "4" with Jigyo2 "2" matches (2,4) and gives 28.
                If "1".Equals(r.Jigyo1) AndAlso "2".Equals(r.Jigyo2) OrElse
                    "2".Equals(r.Jigyo1) AndAlso "1".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 22 '売上に係る対価の返還等の金額（税込み）（（１種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（２種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "1".Equals(r.Jigyo1) AndAlso "3".Equals(r.Jigyo2) OrElse
                    "3".Equals(r.Jigyo1) AndAlso "1".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 23 '売上に係る対価の返還等の金額（税込み）（（１種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（３種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "1".Equals(r.Jigyo1) AndAlso "4".Equals(r.Jigyo2) OrElse
                    "4".Equals(r.Jigyo1) AndAlso "1".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 24 '売上に係る対価の返還等の金額（税込み）（（１種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（４種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "1".Equals(r.Jigyo1) AndAlso "5".Equals(r.Jigyo2) OrElse
                    "5".Equals(r.Jigyo1) AndAlso "1".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 25 '売上に係る対価の返還等の金額（税込み）（（１種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（５種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "1".Equals(r.Jigyo1) AndAlso "6".Equals(r.Jigyo2) OrElse
                    "6".Equals(r.Jigyo1) AndAlso "1".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 26 '売上に係る対価の返還等の金額（税込み）（（１種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（６種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "2".Equals(r.Jigyo1) AndAlso "3".Equals(r.Jigyo2) OrElse
                        "3".Equals(r.Jigyo1) AndAlso "2".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 27 '売上に係る対価の返還等の金額（税込み）（（２種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（３種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "2".Equals(r.Jigyo1) AndAlso "4".Equals(r.Jigyo2) OrElse
                        "4".Equals(r.Jigyo1) AndAlso "2".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 28 '売上に係る対価の返還等の金額（税込み）（（２種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（４種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "2".Equals(r.Jigyo1) AndAlso "5".Equals(r.Jigyo2) OrElse
                        "5".Equals(r.Jigyo1) AndAlso "2".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 29 '売上に係る対価の返還等の金額（税込み）（（２種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（５種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "2".Equals(r.Jigyo1) AndAlso "6".Equals(r.Jigyo2) OrElse
                        "6".Equals(r.Jigyo1) AndAlso "2".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 30 '売上に係る対価の返還等の金額（税込み）（（２種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（６種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "3".Equals(r.Jigyo1) AndAlso "4".Equals(r.Jigyo2) OrElse
                        "4".Equals(r.Jigyo1) AndAlso "3".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 31 '売上に係る対価の返還等の金額（税込み）（（３種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（４種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "3".Equals(r.Jigyo1) AndAlso "5".Equals(r.Jigyo2) OrElse
                        "5".Equals(r.Jigyo1) AndAlso "3".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 32 '売上に係る対価の返還等の金額（税込み）（（３種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（５種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "3".Equals(r.Jigyo1) AndAlso "6".Equals(r.Jigyo2) OrElse
                        "6".Equals(r.Jigyo1) AndAlso "3".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 33 '売上に係る対価の返還等の金額（税込み）（（３種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（６種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "4".Equals(r.Jigyo1) AndAlso "5".Equals(r.Jigyo2) OrElse
                        "5".Equals(r.Jigyo1) AndAlso "4".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 34 '売上に係る対価の返還等の金額（税込み）（（４種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（５種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "4".Equals(r.Jigyo1) AndAlso "6".Equals(r.Jigyo2) OrElse
                        "6".Equals(r.Jigyo1) AndAlso "4".Equals(r.Jigyo2) Then

                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 35 '売上に係る対価の返還等の金額（税込み）（（４種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（６種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                ElseIf "5".Equals(r.Jigyo1) AndAlso "6".Equals(r.Jigyo2) OrElse
                        "6".Equals(r.Jigyo1) AndAlso "5".Equals(r.Jigyo2) Then

                    ' The pair (5,6) is the last branch. A pair with equal kinds, or with a kind
                    ' outside "1" to "6", matches nothing, so the code keeps its earlier value.
                    yoshikiRow("Fhyo5_2Keisanshiki37D") = 36 '売上に係る対価の返還等の金額（税込み）（（５種類の事業のみを営んでいる事業者の簡易課税制度の計算の基礎となる消費税額）＋（６種類の事業を営む事業者の計算の基礎となる消費税額に係る金額））にかかる消費税額

                End If

            End If

            ' The code is read back from the row, so it is either the value just set or the value
            ' the row already held, and it is compared below with jigyoArray entries.
            Dim jigyo As Integer = NullReplace.NInt(yoshikiRow("Fhyo5_2Keisanshiki37D"))

            ' instance is the same row as r. Fields are read through the row's string indexer, so
            ' each name in fieldArray must be a column of sourceDt.
            Dim instance As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = sourceRows(0)
            ' fieldArray and jigyoArray are parallel: entry i of fieldArray holds the amount for
            ' formula code jigyoArray(i), which is 20 + i. GensokuKeisanZeigaku pairs with 20,
            ' Sanshutsu21 with 21, and so on up to Sanshutsu36 with 36.
            Dim fieldArray As String() = New String() {"GensokuKeisanZeigaku", "Sanshutsu21", "Sanshutsu22", "Sanshutsu23",
            "Sanshutsu24", "Sanshutsu25", "Sanshutsu26", "Sanshutsu27", "Sanshutsu28",
            "Sanshutsu29", "Sanshutsu30", "Sanshutsu31", "Sanshutsu32", "Sanshutsu33",
            "Sanshutsu34", "Sanshutsu35", "Sanshutsu36"}
            Dim jigyoArray As Integer() = New Integer() {20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32, 33, 34, 35, 36}
            Dim kojoValue As Decimal
            Dim columnIndex As Integer = 0
            ' The first field seeds the running maximum, and the loop scans the remaining fields.
            kojoValue = NullReplace.NDec(instance(fieldArray(columnIndex)))

            Dim columnValue As Decimal = 0.0D
            For j As Integer = columnIndex + 1 To fieldArray.Length - 1

                columnValue = NullReplace.NDec(instance(fieldArray(j)))
                ' Strict less-than means a tie keeps the earlier field. For example,
                ' GensokuKeisanZeigaku 500, Sanshutsu22 800 and Sanshutsu27 800 leave columnIndex
                ' at 2 and kojoValue at 800, so the code with the largest amount is 22.
                If kojoValue < columnValue Then

                    columnIndex = j
                    kojoValue = columnValue

                End If

            Next

            ' The flag is False only when the selected formula code equals the code with the
            ' largest amount. In the example above, a code of 22 gives False and a code of 27
            ' gives True.
            If jigyo = jigyoArray(columnIndex) Then

                yoshikiRow("Fhyo5_2Keisanshiki37DKbn") = False

            Else

                yoshikiRow("Fhyo5_2Keisanshiki37DKbn") = True

            End If

        End If

    End Sub

End Class
