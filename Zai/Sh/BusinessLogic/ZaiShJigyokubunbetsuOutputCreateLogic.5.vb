' Picks, among six business categories, the pair whose combined taxable sales reach at least 75%
' of total taxable sales and whose blended figure comes out highest. Category n is weighted (10 −
' n)/10, so category 1 gets 0.9 and category 6 gets 0.4. The first category of a pair is weighted
' at its own rate and all remaining tax at the second category's rate. KesanCalcA reads one
' DataSet plus per-column totals from the caller, scores pairs with KesanCalcB and returns an
' amount with a marker. KesanCalcC sums rows per tax-rate group, scores pairs with KesanCalcD and
' returns a truncated rate with the winning category numbers. Both map eight columns through
' headNum, columns 0–4 onto the first row and columns 5–7 onto the second.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>計算中小規模(Ａ)</summary>
    Private Function KesanCalcA(headNum() As Integer, ByVal targetZeiJigyoGokei1Data As DataSet, ByVal allKazeiUriageGokei() As Decimal, ByVal allShohizeiGokei() As Decimal, ByVal allGokei As Decimal) As Decimal()
        ' Works out the amount for the best qualifying pair. headNum(i) gives the category code of
        ' column i. allKazeiUriageGokei(i) and allShohizeiGokei(i) give that column's sales and
        ' tax. Pairs are ranked by KesanCalcB on the caller's tax totals scaled to allGokei
        ' (KuraA8). The value returned in slot 0 is the same pair's KesanCalcB result on the
        ' DataSet's tax figures scaled to its "Gokei" (KuraA). Slot 1 becomes 1 once any
        ' qualifying pair gives a nonzero KuraA8. Slot 2 is never set and stays 0. A result of all
        ' zeros means a guard failed or no pair qualified with a positive KuraA8.
        Dim retMaxCastRati(2) As Decimal 'リターン
        retMaxCastRati(0) = 0
        retMaxCastRati(1) = 0
        ' Highest KuraA8 seen so far. It starts at 0, so a pair whose KuraA8 is zero or negative
        ' is never picked.
        Dim maxCastRati As Decimal = 0
        ' KuraA holds the current pair's result on the DataSet figures. KuraAShohizei keeps the
        ' KuraA of the pair that currently holds maxCastRati.
        Dim KuraA As Decimal = 0 '計算途中の業種Aのキャスト率を保存
        Dim KuraAShohizei As Decimal = 0

        ' Field index within the row (ruikei) and row index (num2) for the current column,
        ' recomputed on every pass of the column loop.
        Dim ruikei As Integer = 0
        Dim num2 As Integer = 0

        ' Share of total taxable sales taken by the pair under test, compared against 0.75.
        Dim hutanBunJigyoUriage As Decimal = 0

        ' Flags 1 to 6 mark that some column carried code Ａ to Ｆ. A pair is only tested when both
        ' of its flags are set, so absent categories never pair up.
        Dim allKazeiGokei1flg As Boolean = False
        Dim allKazeiGokei2flg As Boolean = False
        Dim allKazeiGokei3flg As Boolean = False
        Dim allKazeiGokei4flg As Boolean = False
        Dim allKazeiGokei5flg As Boolean = False
        Dim allKazeiGokei6flg As Boolean = False

        ' Slot 1 of these three groups is the total column. Slots 2 to 7 are categories Ａ to Ｆ,
        ' one higher than the flag numbers. allKazeiShohizei* come from the DataSet, the other two
        ' groups from the caller's arrays.
        Dim allKazeiShohizei1 As Decimal = 0
        Dim allKazeiShohizei2 As Decimal = 0
        Dim allKazeiShohizei3 As Decimal = 0
        Dim allKazeiShohizei4 As Decimal = 0
        Dim allKazeiShohizei5 As Decimal = 0
        Dim allKazeiShohizei6 As Decimal = 0
        Dim allKazeiShohizei7 As Decimal = 0

        Dim allKazeiUriageDai1 As Decimal = 0
        Dim allKazeiUriageDai2 As Decimal = 0
        Dim allKazeiUriageDai3 As Decimal = 0
        Dim allKazeiUriageDai4 As Decimal = 0
        Dim allKazeiUriageDai5 As Decimal = 0
        Dim allKazeiUriageDai6 As Decimal = 0
        Dim allKazeiUriageDai7 As Decimal = 0

        Dim allShohizeiGokei1 As Decimal = 0
        Dim allShohizeiGokei2 As Decimal = 0
        Dim allShohizeiGokei3 As Decimal = 0
        Dim allShohizeiGokei4 As Decimal = 0
        Dim allShohizeiGokei5 As Decimal = 0
        Dim allShohizeiGokei6 As Decimal = 0
        Dim allShohizeiGokei7 As Decimal = 0

        ' Base amount that KuraA is scaled to. It is read from the first row only; when it is zero
        ' nothing can be computed and all-zero slots are returned.
        Dim KazeiuriageTotal As Decimal = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(0).Item("Gokei"))
        If KazeiuriageTotal = 0 Then
            Return retMaxCastRati
        End If

        ' Maps eight columns onto two rows of five fields. For example, i = 3 reads row 0 field
        ' Shohizei4, while i = 6 gives ruikei 1 and num2 1 and reads row 1 field Shohizei2. Any
        ' mapped column 5 to 7 therefore needs a second row in the table.
        For i = 0 To 7
            ruikei = 0
            num2 = 0
            ruikei = i
            If i > 4 Then
                ruikei = i - 5
                num2 = 1
            Else
                num2 = 0
            End If

            ' A column whose code matches no case is skipped. If two columns share a code, the
            ' later column overwrites the earlier one's values.
            Select Case headNum(i)
                Case JigyoTotal
                    allKazeiUriageDai1 = allKazeiUriageGokei(i)
                    ' The total's DataSet tax is always Shohizei1 of the first row, whatever
                    ' position the total column has.
                    allKazeiShohizei1 = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(0).Item("Shohizei1"))
                    allShohizeiGokei1 = allShohizeiGokei(i)
                Case 11
                    'Ａ
                    allKazeiUriageDai2 = allKazeiUriageGokei(i)
                    allKazeiShohizei2 = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(num2).Item("Shohizei" & (ruikei + 1).ToString))
                    allKazeiGokei1flg = True
                    allShohizeiGokei2 = allShohizeiGokei(i)
                Case 12
                    'Ｂ
                    allKazeiUriageDai3 = allKazeiUriageGokei(i)
                    allKazeiShohizei3 = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(num2).Item("Shohizei" & (ruikei + 1).ToString))
                    allKazeiGokei2flg = True
                    allShohizeiGokei3 = allShohizeiGokei(i)
                Case 13
                    'Ｃ
                    allKazeiUriageDai4 = allKazeiUriageGokei(i)
                    allKazeiShohizei4 = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(num2).Item("Shohizei" & (ruikei + 1).ToString))
                    allKazeiGokei3flg = True
                    allShohizeiGokei4 = allShohizeiGokei(i)
                Case JigyoDai4 'EDDY-1458
                    'Ｄ
                    allKazeiUriageDai5 = allKazeiUriageGokei(i)
                    allKazeiShohizei5 = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(num2).Item("Shohizei" & (ruikei + 1).ToString))
                    allKazeiGokei4flg = True
                    allShohizeiGokei5 = allShohizeiGokei(i)
                Case 15
                    'Ｅ
                    allKazeiUriageDai6 = allKazeiUriageGokei(i)
                    allKazeiShohizei6 = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(num2).Item("Shohizei" & (ruikei + 1).ToString))
                    allKazeiGokei5flg = True
                    allShohizeiGokei6 = allShohizeiGokei(i)
                Case KazeiKubunKazeiUriageMax
                    'Ｆ
                    allKazeiUriageDai7 = allKazeiUriageGokei(i)
                    ' String.Format gives the same "Shohizei" plus number name as the
                    ' concatenation used in the other cases.
                    allKazeiShohizei7 = NDec(targetZeiJigyoGokei1Data.Tables(0).Rows(num2).Item(String.Format("Shohizei{0}", ruikei + 1)))
                    allKazeiGokei6flg = True
                    allShohizeiGokei7 = allShohizeiGokei(i)
            End Select
        Next

        'Ｚｄｉｖ０避け
        If allKazeiUriageDai1 = 0 Then
            Return retMaxCastRati
        End If
        If allKazeiShohizei1 = 0 Then
            Return retMaxCastRati
        End If
        '登録データ不備対策　業種全体の消費税Ｚｄｉｖ０避け
        If allShohizeiGokei1 = 0 Then
            Return retMaxCastRati
        End If
        '登録データ不備対策　資産の譲渡の消費税Ｚｄｉｖ０避け
        If allGokei = 0 Then
            Return retMaxCastRati
        End If
        ' Pair Ａ＋Ｂ. Sales share = (Ａ + Ｂ) / total. For example, 600 + 200 over 1000 gives 0.8,
        ' which passes the 0.75 test; 700 over 1000 gives 0.7, which does not. The first member's
        ' figures go in with rate index 1 and the second member's rate index 2.
        If allKazeiGokei1flg Then
            If allKazeiGokei2flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai2 + allKazeiUriageDai3) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ａ＋Ｂを計算
                    KuraA = KesanCalcB(1, 2, allKazeiShohizei2, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(1, 2, allShohizeiGokei2, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    ' Strict comparison, so on a tie the pair tested earlier keeps its place. The
                    ' order is Ａ＋Ｂ through Ｅ＋Ｆ.
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Same test and update for Ａ＋Ｃ, with rate indices 1 and 3.
        If allKazeiGokei1flg Then
            If allKazeiGokei3flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai2 + allKazeiUriageDai4) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ａ＋Ｃを計算
                    KuraA = KesanCalcB(1, 3, allKazeiShohizei2, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(1, 3, allShohizeiGokei2, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ａ＋Ｄ: Ａ's tax at rate index 1, the rest at rate index 4.
        If allKazeiGokei1flg Then
            If allKazeiGokei4flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai2 + allKazeiUriageDai5) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ａ＋Ｄを計算
                    KuraA = KesanCalcB(1, 4, allKazeiShohizei2, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(1, 4, allShohizeiGokei2, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ａ＋Ｅ: Ａ's tax at rate index 1, the rest at rate index 5.
        If allKazeiGokei1flg Then
            If allKazeiGokei5flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai2 + allKazeiUriageDai6) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ａ＋Ｅを計算
                    KuraA = KesanCalcB(1, 5, allKazeiShohizei2, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(1, 5, allShohizeiGokei2, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ａ＋Ｆ: last pair led by Ａ, second member at rate index 6.
        If allKazeiGokei1flg Then
            If allKazeiGokei6flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai2 + allKazeiUriageDai7) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ａ＋Ｆを計算
                    KuraA = KesanCalcB(1, 6, allKazeiShohizei2, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(1, 6, allShohizeiGokei2, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' From here Ｂ leads, so allKazeiShohizei3 and allShohizeiGokei3 become the first-category
        ' tax at rate index 2.
        If allKazeiGokei2flg Then
            If allKazeiGokei3flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai3 + allKazeiUriageDai4) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｂ＋Ｃを計算
                    KuraA = KesanCalcB(2, 3, allKazeiShohizei3, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(2, 3, allShohizeiGokei3, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｂ＋Ｄ: Ｂ's tax at rate index 2, the rest at rate index 4.
        If allKazeiGokei2flg Then
            If allKazeiGokei4flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai3 + allKazeiUriageDai5) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｂ＋Ｄを計算
                    KuraA = KesanCalcB(2, 4, allKazeiShohizei3, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(2, 4, allShohizeiGokei3, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｂ＋Ｅ: Ｂ's tax at rate index 2, the rest at rate index 5.
        If allKazeiGokei2flg Then
            If allKazeiGokei5flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai3 + allKazeiUriageDai6) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｂ＋Ｅを計算
                    KuraA = KesanCalcB(2, 5, allKazeiShohizei3, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(2, 5, allShohizeiGokei3, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｂ＋Ｆ: Ｂ's tax at rate index 2, the rest at rate index 6.
        If allKazeiGokei2flg Then
            If allKazeiGokei6flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai3 + allKazeiUriageDai7) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｂ＋Ｆを計算
                    KuraA = KesanCalcB(2, 6, allKazeiShohizei3, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(2, 6, allShohizeiGokei3, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｃ leads the next three pairs: its slot-4 tax figures at rate index 3.
        If allKazeiGokei3flg Then
            If allKazeiGokei4flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai4 + allKazeiUriageDai5) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｃ＋Ｄを計算
                    KuraA = KesanCalcB(3, 4, allKazeiShohizei4, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(3, 4, allShohizeiGokei4, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｃ＋Ｅ: Ｃ's tax at rate index 3, the rest at rate index 5.
        If allKazeiGokei3flg Then
            If allKazeiGokei5flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai4 + allKazeiUriageDai6) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｃ＋Ｅを計算
                    KuraA = KesanCalcB(3, 5, allKazeiShohizei4, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(3, 5, allShohizeiGokei4, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｃ＋Ｆ: Ｃ's tax at rate index 3, the rest at rate index 6.
        If allKazeiGokei3flg Then
            If allKazeiGokei6flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai4 + allKazeiUriageDai7) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｃ＋Ｆを計算
                    KuraA = KesanCalcB(3, 6, allKazeiShohizei4, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(3, 6, allShohizeiGokei4, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｄ leads the next two pairs: its slot-5 tax figures at rate index 4.
        If allKazeiGokei4flg Then
            If allKazeiGokei5flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai5 + allKazeiUriageDai6) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｄ＋Ｅを計算
                    KuraA = KesanCalcB(4, 5, allKazeiShohizei5, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(4, 5, allShohizeiGokei5, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｄ＋Ｆ: Ｄ's tax at rate index 4, the rest at rate index 6.
        If allKazeiGokei4flg Then
            If allKazeiGokei6flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai5 + allKazeiUriageDai7) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｄ＋Ｆを計算
                    KuraA = KesanCalcB(4, 6, allKazeiShohizei5, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(4, 6, allShohizeiGokei5, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        ' Ｅ＋Ｆ is the only pair led by Ｅ: its slot-6 tax figures at rate index 5, the rest at rate
        ' index 6.
        If allKazeiGokei5flg Then
            If allKazeiGokei6flg Then
                hutanBunJigyoUriage = (allKazeiUriageDai6 + allKazeiUriageDai7) / allKazeiUriageDai1
                If hutanBunJigyoUriage >= 0.75D Then
                    'Ｅ＋Ｆを計算
                    KuraA = KesanCalcB(5, 6, allKazeiShohizei6, allKazeiShohizei1, KazeiuriageTotal)
                    Dim KuraA8 As Decimal = KesanCalcB(5, 6, allShohizeiGokei6, allShohizeiGokei1, allGokei)
                    '計算実施
                    '経過措置適用している印
                    If KuraA8 <> 0 Then
                        retMaxCastRati(1) = 1
                    End If
                    If maxCastRati < KuraA8 Then
                        maxCastRati = KuraA8
                        KuraAShohizei = KuraA
                    End If
                End If
            End If
        End If
        '計算したキャスト率を割り当てる
        KuraA = KuraAShohizei
        retMaxCastRati(0) = KuraA
        'キャスト率返す
        Return retMaxCastRati
    End Function

    ''' <summary>計算中小規模(Ｂ)</summary>
    Private Function KesanCalcB(ByVal jigyoFrom As Integer, ByVal jigyoTo As Integer, ByVal shohizeiFrom As Decimal, ByVal shohizeiTotal As Decimal, ByVal gokei As Decimal) As Decimal
        ' Scales the pair's blended tax to gokei and truncates the result to a whole number. Tax
        ' in category jigyoFrom is weighted (10 − jigyoFrom)/10. All other tax (shohizeiTotal −
        ' shohizeiFrom) is weighted (10 − jigyoTo)/10. Each weighted part is truncated to 0 digits
        ' before the two are added. Example: shohizeiFrom 1000, shohizeiTotal 2000, pair 1 and 2,
        ' gokei 500 gives 900 + 800 = 1700, then 500 × 1700 / 2000 = 425. The caller must make
        ' sure shohizeiTotal is nonzero.
        Dim kazeitsuiteiA As Decimal = 0
        ' 計算式 (C)＝(D)×{(A)＋(B)}／(B)
        kazeitsuiteiA = ((gokei) * (RoundDown((CType(shohizeiFrom * ((10 - jigyoFrom) / 10), Decimal)), 0) + RoundDown((CType((shohizeiTotal - shohizeiFrom) * ((10 - jigyoTo) / 10), Decimal)), 0))) / (shohizeiTotal)
        ' The division can leave a fraction, for example 500 × 1701 / 2000 = 425.25, which
        ' RoundDown then cuts to 425.
        kazeitsuiteiA = RoundDown(kazeitsuiteiA, 0)
        Return kazeitsuiteiA
    End Function

    ''' <summary>計算中小規模(Ｃ)</summary>
    Private Function KesanCalcC(headNum() As Integer, ByVal jigyoGokei1Data As DataSet, isFukusuZeiritsu As Boolean) As Decimal()
        ' Finds the best qualifying pair by rate. It returns the KesanCalcD rate in slot 0 and the
        ' pair's category numbers (1 to 6) in slots 1 and 2. Figures are summed over every
        ' tax-rate group in ZeiritsuKbn that has rows. A qualifying pair needs both categories
        ' present and their combined sales at least 75% of total sales. With all zeros returned,
        ' the category slots are 0 as well.
        Dim retMaxCastRati(2) As Decimal
        retMaxCastRati(0) = 0
        retMaxCastRati(1) = 0
        retMaxCastRati(2) = 0
        ' Best rate so far. Starting at 0 means a pair only wins with a positive rate.
        Dim maxCastRati As Decimal = 0
        Dim castRati As Decimal

        ' Here slots 1 to 6 are categories Ａ to Ｆ and slot 7 is the total. The numbering differs
        ' from KesanCalcA, where slot 1 is the total.
        Dim allKazeiUriage1 As Decimal = 0
        Dim allKazeiUriage2 As Decimal = 0
        Dim allKazeiUriage3 As Decimal = 0
        Dim allKazeiUriage4 As Decimal = 0
        Dim allKazeiUriage5 As Decimal = 0
        Dim allKazeiUriage6 As Decimal = 0
        Dim allKazeiUriage7 As Decimal = 0

        Dim allKazeiGokei1flg As Boolean = False
        Dim allKazeiGokei2flg As Boolean = False
        Dim allKazeiGokei3flg As Boolean = False
        Dim allKazeiGokei4flg As Boolean = False
        Dim allKazeiGokei5flg As Boolean = False
        Dim allKazeiGokei6flg As Boolean = False

        Dim allShohizei1 As Decimal = 0
        Dim allShohizei2 As Decimal = 0
        Dim allShohizei3 As Decimal = 0
        Dim allShohizei4 As Decimal = 0
        Dim allShohizei5 As Decimal = 0
        Dim allShohizei6 As Decimal = 0

        ' Divisor for every KesanCalcD call. It is built below as the sum of the six category
        ' taxes, not read from a total field.
        Dim shohizeiTotal As Decimal = 0

        Dim zeiritsuKbnNum As String = String.Empty
        Dim num1 As Integer = 0
        Dim num2 As Integer = 0
        ' One pass per tax-rate group. Rows are filtered on their ZeiritsuKbn value and sorted by
        ' RenBan, so index 0 and 1 pick the first and second row of each group in a fixed order.
        For Each zeiritsu In ZeiritsuKbn
            Dim zeiJigyoRows() As DataRow = jigyoGokei1Data.Tables(0).Select(String.Format("ZeiritsuKbn = '{0}'", zeiritsu), "RenBan")
            ' A rate group with no rows adds nothing and is skipped, so its columns are never
            ' read.
            If Not zeiJigyoRows.Length >= 1 Then
                Continue For
            End If
            ' Same column-to-field mapping as KesanCalcA. For example, column 7 reads field
            ' "KazeiUriage3"/"Shohizei3" from the group's second row.
            For i = 0 To 7
                num1 = 0
                num2 = 0
                num1 = i
                If i > 4 Then
                    num1 = i - 5
                    num2 = 1
                Else
                    num2 = 0
                End If
                zeiritsuKbnNum = (num1 + 1).ToString

                Select Case headNum(i)
                    Case JigyoTotal
                        ' The total takes only KazeiUriage1 of the group's first row, whatever
                        ' position the total column has. No total tax is collected here.
                        allKazeiUriage7 = allKazeiUriage7 + NDec(zeiJigyoRows(0).Item("KazeiUriage1"))
                    Case 11
                        'Ａ
                        allKazeiUriage1 = allKazeiUriage1 + NDec(zeiJigyoRows(num2).Item("KazeiUriage" & zeiritsuKbnNum))
                        allShohizei1 = allShohizei1 + NDec(zeiJigyoRows(num2).Item("Shohizei" & zeiritsuKbnNum))
                        allKazeiGokei1flg = True
                    Case 12
                        'Ｂ
                        allKazeiUriage2 = allKazeiUriage2 + NDec(zeiJigyoRows(num2).Item("KazeiUriage" & zeiritsuKbnNum))
                        allShohizei2 = allShohizei2 + NDec(zeiJigyoRows(num2).Item("Shohizei" & zeiritsuKbnNum))
                        allKazeiGokei2flg = True
                    Case 13
                        'Ｃ
                        allKazeiUriage3 = allKazeiUriage3 + NDec(zeiJigyoRows(num2).Item("KazeiUriage" & zeiritsuKbnNum))
                        allShohizei3 = allShohizei3 + NDec(zeiJigyoRows(num2).Item("Shohizei" & zeiritsuKbnNum))
                        allKazeiGokei3flg = True
                    Case JigyoDai4 'EDDY-1458
                        'Ｄ
                        allKazeiUriage4 = allKazeiUriage4 + NDec(zeiJigyoRows(num2).Item("KazeiUriage" & zeiritsuKbnNum))
                        allShohizei4 = allShohizei4 + NDec(zeiJigyoRows(num2).Item("Shohizei" & zeiritsuKbnNum))
                        allKazeiGokei4flg = True
                    Case 15
                        'Ｅ
                        allKazeiUriage5 = allKazeiUriage5 + NDec(zeiJigyoRows(num2).Item("KazeiUriage" & zeiritsuKbnNum))
                        allShohizei5 = allShohizei5 + NDec(zeiJigyoRows(num2).Item("Shohizei" & zeiritsuKbnNum))
                        allKazeiGokei5flg = True
                    Case KazeiKubunKazeiUriageMax
                        'Ｆ
                        allKazeiUriage6 = allKazeiUriage6 + NDec(zeiJigyoRows(num2).Item("KazeiUriage" & zeiritsuKbnNum))
                        allShohizei6 = allShohizei6 + NDec(zeiJigyoRows(num2).Item(String.Format("Shohizei{0}", zeiritsuKbnNum)))
                        allKazeiGokei6flg = True
                End Select
            Next
        Next

        'EDDY-1181
        If isFukusuZeiritsu = True Then
            If allKazeiUriage7 < 0 Then
                allKazeiUriage7 = 0
            End If
            If allKazeiUriage1 < 0 Then
                allKazeiUriage1 = 0
            End If
            If allKazeiUriage2 < 0 Then
                allKazeiUriage2 = 0
            End If
            If allKazeiUriage3 < 0 Then
                allKazeiUriage3 = 0
            End If
            If allKazeiUriage4 < 0 Then
                allKazeiUriage4 = 0
            End If
            If allKazeiUriage5 < 0 Then
                allKazeiUriage5 = 0
            End If
            If allKazeiUriage6 < 0 Then
                allKazeiUriage6 = 0
            End If
        End If
        '0以下のデータ補正群
        If allShohizei1 < 0 Then
            allShohizei1 = 0
        End If
        If allShohizei2 < 0 Then
            allShohizei2 = 0
        End If
        If allShohizei3 < 0 Then
            allShohizei3 = 0
        End If
        If allShohizei4 < 0 Then
            allShohizei4 = 0
        End If
        If allShohizei5 < 0 Then
            allShohizei5 = 0
        End If
        If allShohizei6 < 0 Then
            allShohizei6 = 0
        End If
        ' Categories whose code no column carried contribute 0, so the total covers only the
        ' categories present.
        shohizeiTotal = allShohizei1 + allShohizei2 + allShohizei3 + allShohizei4 + allShohizei5 + allShohizei6

        'Ｚｄｉｖ０避け
        If allKazeiUriage7 = 0 Then
            Return retMaxCastRati
        End If
        If shohizeiTotal = 0 Then
            Return retMaxCastRati
        End If
        ' Pair 1+2. The sales share check is joined with AndAlso, so the division runs only when
        ' both categories are present. For example, sales of 500 and 300 over a total of 1000 give
        ' 0.8 and qualify.
        If allKazeiGokei1flg Then
            If allKazeiGokei2flg AndAlso CDec(allKazeiUriage1 + allKazeiUriage2) / allKazeiUriage7 >= 0.75D Then
                '1+2
                castRati = KesanCalcD(1, 2, allShohizei1, shohizeiTotal)
                ' The category numbers are written only when a pair beats the best so far. Ties
                ' keep the earlier pair in the fixed order 1+2 through 5+6.
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 1
                    retMaxCastRati(2) = 2
                End If
            End If
        End If
        ' 1+3: category 1's tax at rate index 1, the rest at rate index 3.
        If allKazeiGokei1flg Then
            If allKazeiGokei3flg AndAlso CDec(allKazeiUriage1 + allKazeiUriage3) / allKazeiUriage7 >= 0.75D Then
                '1+3
                castRati = KesanCalcD(1, 3, allShohizei1, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 1
                    retMaxCastRati(2) = 3
                End If
            End If
        End If
        ' 1+4: category 1's tax at rate index 1, the rest at rate index 4.
        If allKazeiGokei1flg Then
            If allKazeiGokei4flg AndAlso (CDec(allKazeiUriage1 + allKazeiUriage4) / allKazeiUriage7) >= 0.75D Then
                '1+4
                castRati = KesanCalcD(1, 4, allShohizei1, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 1
                    retMaxCastRati(2) = 4
                End If
            End If
        End If
        ' Decimal.Divide computes the same quotient as the "/" form above.
        If allKazeiGokei1flg Then
            If allKazeiGokei5flg AndAlso Decimal.Divide(allKazeiUriage1 + allKazeiUriage5, allKazeiUriage7) >= 0.75D Then
                '1+5
                castRati = KesanCalcD(1, 5, allShohizei1, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 1
                    retMaxCastRati(2) = 5
                End If
            End If
        End If
        ' 1+6: category 1's tax at rate index 1, the rest at rate index 6.
        If allKazeiGokei1flg Then
            If allKazeiGokei6flg AndAlso Decimal.Divide(allKazeiUriage1 + allKazeiUriage6, allKazeiUriage7) >= 0.75D Then
                '1+6
                castRati = KesanCalcD(1, 6, allShohizei1, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 1
                    retMaxCastRati(2) = 6
                End If
            End If
        End If
        ' From here category 2 leads, so allShohizei2 becomes the first-category tax.
        If allKazeiGokei2flg Then
            If allKazeiGokei3flg AndAlso Decimal.Divide(allKazeiUriage2 + allKazeiUriage3, allKazeiUriage7) >= 0.75D Then
                '2+3
                castRati = KesanCalcD(2, 3, allShohizei2, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 2
                    retMaxCastRati(2) = 3
                End If
            End If
        End If
        ' 2+4: allShohizei2 at rate index 2, the rest at rate index 4.
        If allKazeiGokei2flg Then
            If allKazeiGokei4flg AndAlso Decimal.Divide(allKazeiUriage2 + allKazeiUriage4, allKazeiUriage7) >= 0.75D Then
                '2+4
                castRati = KesanCalcD(2, 4, allShohizei2, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 2
                    retMaxCastRati(2) = 4
                End If
            End If
        End If
        ' 2+5: allShohizei2 at rate index 2, the rest at rate index 5.
        If allKazeiGokei2flg Then
            If allKazeiGokei5flg AndAlso Decimal.Divide(allKazeiUriage2 + allKazeiUriage5, allKazeiUriage7) >= 0.75D Then
                '2+5
                castRati = KesanCalcD(2, 5, allShohizei2, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 2
                    retMaxCastRati(2) = 5
                End If
            End If
        End If
        ' 2+6: allShohizei2 at rate index 2, the rest at rate index 6.
        If allKazeiGokei2flg Then
            If allKazeiGokei6flg AndAlso Decimal.Divide(allKazeiUriage2 + allKazeiUriage6, allKazeiUriage7) >= 0.75D Then
                '2+6
                castRati = KesanCalcD(2, 6, allShohizei2, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 2
                    retMaxCastRati(2) = 6
                End If
            End If
        End If
        ' Category 3 leads the next three pairs, with allShohizei3 at rate index 3.
        If allKazeiGokei3flg Then
            If allKazeiGokei4flg AndAlso Decimal.Divide(allKazeiUriage3 + allKazeiUriage4, allKazeiUriage7) >= 0.75D Then
                '3+4
                castRati = KesanCalcD(3, 4, allShohizei3, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 3
                    retMaxCastRati(2) = 4
                End If
            End If
        End If
        ' 3+5: allShohizei3 at rate index 3, the rest at rate index 5.
        If allKazeiGokei3flg Then
            If allKazeiGokei5flg AndAlso Decimal.Divide(allKazeiUriage3 + allKazeiUriage5, allKazeiUriage7) >= 0.75D Then
                '3+5
                castRati = KesanCalcD(3, 5, allShohizei3, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 3
                    retMaxCastRati(2) = 5
                End If
            End If
        End If
        ' 3+6: allShohizei3 at rate index 3, the rest at rate index 6.
        If allKazeiGokei3flg Then
            If allKazeiGokei6flg AndAlso Decimal.Divide(allKazeiUriage3 + allKazeiUriage6, allKazeiUriage7) >= 0.75D Then
                '3+6
                castRati = KesanCalcD(3, 6, allShohizei3, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 3
                    retMaxCastRati(2) = 6
                End If
            End If
        End If
        ' Category 4 leads the next two pairs, with allShohizei4 at rate index 4.
        If allKazeiGokei4flg Then
            If allKazeiGokei5flg AndAlso Decimal.Divide(allKazeiUriage4 + allKazeiUriage5, allKazeiUriage7) >= 0.75D Then
                '4+5
                castRati = KesanCalcD(4, 5, allShohizei4, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 4
                    retMaxCastRati(2) = 5
                End If
            End If
        End If
        ' 4+6: allShohizei4 at rate index 4, the rest at rate index 6.
        If allKazeiGokei4flg Then
            If allKazeiGokei6flg AndAlso Decimal.Divide(allKazeiUriage4 + allKazeiUriage6, allKazeiUriage7) >= 0.75D Then
                '4+6
                castRati = KesanCalcD(4, 6, allShohizei4, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 4
                    retMaxCastRati(2) = 6
                End If
            End If
        End If
        ' 5+6 is the last pair, with allShohizei5 at rate index 5 and the rest at rate index 6.
        If allKazeiGokei5flg Then
            If allKazeiGokei6flg AndAlso Decimal.Divide(allKazeiUriage5 + allKazeiUriage6, allKazeiUriage7) >= 0.75D Then
                '5+6
                castRati = KesanCalcD(5, 6, allShohizei5, shohizeiTotal)
                If maxCastRati < castRati Then
                    maxCastRati = castRati
                    retMaxCastRati(1) = 5
                    retMaxCastRati(2) = 6
                End If
            End If
        End If

        '計算したキャスト率を割り当てる
        castRati = maxCastRati
        retMaxCastRati(0) = castRati

        'キャスト率返す
        Return retMaxCastRati
    End Function

    ''' <summary>計算中小規模(Ｄ)</summary>
    Private Function KesanCalcD(ByVal jigyoFrom As Integer, ByVal jigyoTo As Integer, ByVal shohizei As Decimal, ByVal shohizeiTotal As Decimal) As Decimal
        ' Blended rate of a pair, as a fraction of shohizeiTotal truncated to 4 decimals. The
        ' weighted parts are built and cut to whole numbers as in KesanCalcB, but there is no
        ' gokei scaling. Example: shohizei 1000, shohizeiTotal 2000, pair 1 and 2 gives (900 +
        ' 800) / 2000 = 0.85. With shohizei 333, shohizeiTotal 1000 and pair 3 and 5, 333 × 0.7 =
        ' 233.1 is cut to 233 and 667 × 0.5 = 333.5 is cut to 333. That gives 566 / 1000 = 0.566.
        Dim kazeitsuiteiA As Decimal = 0

        ' 計算式 (E)＝{(A)＋(B)}／(C)
        kazeitsuiteiA = RoundDown(((RoundDown((CType(shohizei * ((10 - jigyoFrom) / 10), Decimal)), 0) + RoundDown((CType((shohizeiTotal - shohizei) * ((10 - jigyoTo) / 10), Decimal)), 0))) / (shohizeiTotal), 4)
        Return kazeitsuiteiA
    End Function

End Class
