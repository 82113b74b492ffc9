Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Math

Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region " 集計処理 "

    ''' <summary>
    ''' 集計処理
    ''' </summary>
    ''' <param name="headNum">種別番号</param>
    ''' <param name="jigyoGokei1Data">所得計算表事業別表(①単一税率用)</param>
    ''' <param name="jigyoGokei2Data">所得計算表事業別表_集計復元(②)</param>
    ''' <param name="isFukusuZeiritsu">複数税率計算時、True:複数税率計算用のカラムに値を設定する。</param>
    ''' <param name="totalShohizeiJigyoList">事業区分毎の帳簿消費税額情報配列(事業区分計計のみ)</param>
    Private Sub CalculateGokei(ByVal headNum As Integer(), _
                               ByVal jigyoGokei1Data As DataSet, _
                               ByVal jigyoGokei2Data As DataSet, _
                               ByVal isFukusuZeiritsu As Boolean, _
                               ByVal totalShohizeiJigyoList As Decimal())
        '課税売上高（①集計単位：0～4、②集計単位：5～7）
        Dim iUriage(7) As Decimal
        '課税売上高に値が設定されているかを維持するフラグ
        Dim redFlag(7) As Boolean

        For i As Integer = 0 To 6
            iUriage(i) = 0
            redFlag(i) = False
        Next

        Dim dHenkanTaikaGoukei As Decimal = 0
        Dim dKashidaoreGoukei As Decimal = 0
        Dim dKazeiHyojunGoukei As Decimal = 0

        '赤伝フラグを保持（複数帳票に渡す必要があるため）
        Dim isDRetsuHantei As Boolean = False

        '区分計計の消費税額
        Dim totalShohizeiJigyo As Decimal() = totalShohizeiJigyoList

        '事業消費税の集計
        Dim jigyoShohizeiGoukei As Decimal() = m_JigyoShohizeiShokei
        ' Sums the eight columns over all rate categories. The RenBan 1 row feeds iUriage 0 to 4
        ' and the three net-amount totals, and the RenBan 2 row feeds iUriage 5 to 7. Only the
        ' first row matching each category and RenBan is read. redFlag records any non-zero
        ' contribution, negative ones included.
        For Each zeiKbn As String In ZeiritsuKbn
            '他の帳票と共通で使用する変数
            For shukeiTani As Integer = 1 To 2
                Dim dr As DataRow() = jigyoGokei1Data.Tables(0).Select(String.Format("ZeiritsuKbn = '{0}' AND RenBan = {1}", zeiKbn, shukeiTani))
                ' A category or RenBan with no row leaves every sum untouched.
                If 0 < dr.Length Then
                    If shukeiTani = 1 Then '①集計単位
                        '5つの課税売上高列に値を設定する
                        iUriage(0) += NDec(dr(0)("KazeiUriage1"))
                        If NDec(dr(0)("KazeiUriage1")) <> 0 Then
                            redFlag(0) = True
                        End If
                        iUriage(1) += NDec(dr(0)("KazeiUriage2"))
                        If NDec(dr(0)("KazeiUriage2")) <> 0 Then
                            redFlag(1) = True
                        End If
                        iUriage(2) += NDec(dr(0)("KazeiUriage3"))
                        If NDec(dr(0)("KazeiUriage3")) <> 0 Then
                            redFlag(2) = True
                        End If
                        iUriage(3) += NDec(dr(0)("KazeiUriage4"))
                        If NDec(dr(0)("KazeiUriage4")) <> 0 Then
                            redFlag(3) = True
                        End If
                        iUriage(4) += NDec(dr(0)("KazeiUriage5"))
                        If NDec(dr(0)("KazeiUriage5")) <> 0 Then
                            redFlag(4) = True
                        End If
                        ' These three amounts come from RenBan 1 rows only and feed
                        ' kojoFusokuzeigakuGoukei below.
                        dKazeiHyojunGoukei += NDec(dr(0)("KazeiHyojun"))
                        dKashidaoreGoukei += NDec(dr(0)("Kashidaore"))
                        dHenkanTaikaGoukei += NDec(dr(0)("HenkanTaika"))
                    Else
                        iUriage(5) += NDec(dr(0)("KazeiUriage1"))
                        If NDec(dr(0)("KazeiUriage1")) <> 0 Then
                            redFlag(5) = True
                        End If
                        iUriage(6) += NDec(dr(0)("KazeiUriage2"))
                        If NDec(dr(0)("KazeiUriage2")) <> 0 Then
                            redFlag(6) = True
                        End If
                        iUriage(7) += NDec(dr(0)("KazeiUriage3"))
                        If NDec(dr(0)("KazeiUriage3")) <> 0 Then
                            redFlag(7) = True
                        End If
                    End If
                    '赤伝フラグ設定
                    If Not isDRetsuHantei AndAlso NBool(dr(0)("DRetsuHantei")) Then
                        ' Once any row of any category has DRetsuHantei set, the flag stays True.
                        ' Together with isFukusuZeiritsu it selects the formulas for the GyoBan 1
                        ' to 3 rows, and it is copied to each new total row.
                        isDRetsuHantei = True
                    End If
                End If
            Next
        Next

        '控除不足税額の総額
        Dim kojoFusokuzeigakuGoukei As Decimal = dKazeiHyojunGoukei + dKashidaoreGoukei - dHenkanTaikaGoukei
        ' The net amount is floored at 0 before it goes to KesanCalcA. For example 500,000 +
        ' 20,000 − 30,000 gives 490,000, while a HenkanTaika of 600,000 would give −80,000 and so
        ' 0.
        If kojoFusokuzeigakuGoukei < 0 Then kojoFusokuzeigakuGoukei = 0

        '事業区分計の位置を取得し、マイナス値を0にする。あわせて課税売上のある事業数を数える。
        Dim itemIndex As Integer = 0
        ' itemIndex ends as the position of the last column whose head is JigyoTotal, and stays 0
        ' when there is none. Its sales are the denominator of the 75% test below.
        Dim jigyoCount As Integer = 0
        ' totalShohizeiJigyo is the caller's array and jigyoShohizeiGoukei is the field's array
        ' itself, so clamping here changes them for every later reader. Sales are clamped only for
        ' multiple rates. An ordinary head beyond position 7 would be out of range for iUriage.
        For idx As Integer = 0 To headNum.Length - 1
            If headNum(idx) = JigyoTotal Then
                itemIndex = idx
                If isFukusuZeiritsu AndAlso iUriage(itemIndex) < 0 Then
                    iUriage(itemIndex) = 0
                End If
                If totalShohizeiJigyo(itemIndex) < 0 Then
                    totalShohizeiJigyo(itemIndex) = 0
                End If
                If jigyoShohizeiGoukei(itemIndex) < 0 Then
                    jigyoShohizeiGoukei(itemIndex) = 0
                End If
            End If
            ' Columns headed JigyoTotal, 10 or 0 are left out of the count. Every other column
            ' with a redFlag counts as one business, and jigyoCount later decides which methods
            ' compete and which GyoBan rows are kept.
            If headNum(idx) <> JigyoTotal AndAlso headNum(idx) <> 10 AndAlso headNum(idx) <> 0 Then
                If isFukusuZeiritsu AndAlso iUriage(idx) < 0 Then
                    iUriage(idx) = 0
                End If
                If totalShohizeiJigyo(idx) < 0 Then
                    totalShohizeiJigyo(idx) = 0
                End If
                If jigyoShohizeiGoukei(idx) < 0 Then
                    jigyoShohizeiGoukei(idx) = 0
                End If
                If redFlag(idx) Then
                    jigyoCount += 1
                End If
            End If
        Next

        'jigyoGokei1Dataから税率区分毎のデータを取得し、税率区分毎のDatasetに格納する
        Dim joJigyoGokei1Data(ZeiritsuKbn.Length - 1) As DataSet
        ' Rows are split into one DataSet per rate category, in ZeiritsuKbn order and sorted by
        ' RenBan. In each copy Rows(0) is then the RenBan 1 row and Rows(1) the RenBan 2 row, and
        ' the loop below relies on those positions.
        Dim joData As Integer = 0
        For Each zeiKbn As String In ZeiritsuKbn
            joJigyoGokei1Data(joData) = CreateJigyoGokei1DataSet()
            Dim rows As DataRow() = jigyoGokei1Data.Tables(0).Select(String.Format("ZeiritsuKbn = '{0}'", zeiKbn), "RenBan")
            If 1 <= rows.Length Then
                For Each dr As DataRow In rows
                    joJigyoGokei1Data(joData).Tables(0).ImportRow(dr)
                Next
            End If
            joData += 1
        Next

        'jigyoGokei1Dataから全てデータを削除する
        jigyoGokei1Data.Tables(0).Clear()
        ' The source table is emptied so the rows can be re-added one category at a time after the
        ' calculation. Its final order follows ZeiritsuKbn, not the input order.
        jigyoGokei1Data.Tables(0).AcceptChanges()

        ' These work variables are reset per category where needed. jigyoKubun keeps the value
        ' from the last category processed and is read again for the GyoBan 2 row.
        Dim joIndex As Integer = 0
        Dim oyaUriageZeinuki As Decimal = 0
        Dim kazeiWariai As Decimal = 0
        Dim shohizei As Decimal = 0
        Dim joKbn As Integer = 0
        Dim hantei As Integer = 0
        Dim taika As Double = 0
        Dim dOyauriageforKazeiWari As Decimal = 0
        Dim jigyoKubun As Integer = 0
        Dim joKbn2 As Integer = 0
        Dim hantei2 As Integer = 0
        Dim dOyaUriageKeisan As Decimal = 0
        Dim kesanSort As Decimal() = Nothing
        Dim tekiyoGokei As String = String.Empty
        Dim tempUriage As Decimal = 0
        Dim jigyoZeirituKbnInfo As DataRow = Nothing
        Dim kojoShiireGaku1 As Decimal = 0

        For Each zeiKbn As String In ZeiritsuKbn
            Dim joRecord As DataSet = joJigyoGokei1Data(joIndex)
            joIndex = joIndex + 1
            ' Categories with no rows are skipped and add nothing back to jigyoGokei1Data.
            If 0 < joRecord.Tables(0).Rows.Count Then
                oyaUriageZeinuki = 0
                kazeiWariai = 0
                shohizei = 0
                joKbn = 0
                hantei = 0
                taika = 0
                ' Columns 0 to 4 map to Shohizei1 to Shohizei5 of row 0, and columns 5 to 7 map to
                ' Shohizei1 to Shohizei3 of row 1. For example column 6 gives joKbn 1 and hantei
                ' 1, which is Shohizei2 of the RenBan 2 row. headNum needs at least eight entries
                ' here, and an ordinary column from 5 to 7 needs the RenBan 2 row.
                For jigyoKbn As Integer = 0 To 7
                    If 4 < jigyoKbn Then
                        joKbn = jigyoKbn - 5
                        hantei = 1
                    Else
                        joKbn = jigyoKbn
                        hantei = 0
                    End If

                    ' The total column supplies the denominator from Shohizei1 of row 0, whatever
                    ' its own position, floored at 0.
                    If headNum(jigyoKbn) = JigyoTotal Then   '事業区分計の預り消費税額値
                        shohizei = NDec(joRecord.Tables(0).Rows(0)("Shohizei1"))
                        If shohizei < 0 Then
                            shohizei = 0
                        End If
                    Else
                        If headNum(jigyoKbn) = 10 Or headNum(jigyoKbn) = 0 Then
                            Continue For
                        End If

                        '返還対価の額
                        taika = (KazeiKubunHenkanNoTaikaMin - headNum(jigyoKbn)) / 10
                        '控除対象仕入額
                        kojoShiireGaku1 = NDec(joRecord.Tables(0).Rows(hantei)(String.Format("Shohizei{0}", joKbn + 1)))
                        ' Each ordinary column adds its non-negative Shohizei amount times taika,
                        ' which is (KazeiKubunHenkanNoTaikaMin − head number) / 10. KirisuteYen is
                        ' applied per column before summing.
                        If kojoShiireGaku1 < 0 Then
                            kojoShiireGaku1 = 0
                        End If
                        '加重割合
                        kazeiWariai += KirisuteYen(kojoShiireGaku1 * taika)
                    End If
                Next
                '親売上を割合計算する(②)
                dOyauriageforKazeiWari = 0
                ' A zero denominator skips the division and leaves the weighted amount at 0.
                ' Otherwise Gokei is scaled by weighted sum over denominator: Gokei 1,000,000 with
                ' 80,000 over 100,000 gives 800,000, and kazeiWariai becomes 0.8 after RoundDown
                ' to four places.
                If shohizei = 0 Then
                    kazeiWariai = 0
                    dOyauriageforKazeiWari = 0
                Else
                    dOyauriageforKazeiWari = KirisuteYen((NDec(joRecord.Tables(0).Rows(0)("Gokei")) * kazeiWariai) / shohizei)
                    '加重割合（③）
                    kazeiWariai = RoundDown(kazeiWariai / shohizei, 4)
                End If
                '控税（16）①
                jigyoKubun = 0
                joKbn2 = 0
                hantei2 = 0
                ' Finds the first ordinary column whose share of the total column's sales reaches
                ' 75 percent after RoundDown to two places. 750,000 of 1,000,000 gives 75.00 and
                ' qualifies; 749,999 gives 74.99 and does not. A total of 0 or less leaves
                ' jigyoKubun 0. The shares come from iUriage summed over all categories, so every
                ' category gets the same result.
                For jigyoKbn As Integer = 0 To 7
                    If headNum(jigyoKbn) <> JigyoTotal AndAlso headNum(jigyoKbn) <> 10 AndAlso headNum(jigyoKbn) <> 0 Then
                        If 4 < jigyoKbn Then
                            joKbn2 = jigyoKbn - 5
                            hantei2 = 1
                        Else
                            joKbn2 = jigyoKbn
                            hantei2 = 0
                        End If
                        If iUriage(itemIndex) <= 0 Then
                            Continue For
                        End If
                        tempUriage = RoundDown(NDec(iUriage(jigyoKbn)) / iUriage(itemIndex) * 100, 2)
                        If 75 <= tempUriage Then
                            ' head − 10 is the category number that the (10 − n) / 10 factors
                            ' below use.
                            jigyoKubun = headNum(jigyoKbn) - 10
                            Exit For
                        End If
                    End If
                Next
                '控税（16）②
                dOyaUriageKeisan = 0
                ' With a qualifying category, Gokei is scaled by (10 − jigyoKubun) / 10, so
                ' category 2 and a Gokei of 1,000,000 give 800,000. Without one the 75% amount
                ' stays 0.
                If jigyoKubun <> 0 Then
                    dOyaUriageKeisan = KirisuteYen(NDec(joRecord.Tables(0).Rows(0)("Gokei")) * (CDec(10 - jigyoKubun) / 10))
                End If

                '控出１(対象期間売上課税譲渡用)
                kesanSort = KesanCalcA(headNum, joRecord, iUriage, totalShohizeiJigyo, kojoFusokuzeigakuGoukei)

                '事業数に応じて②～④の計算結果から控除対象仕入額を決定する
                If jigyoCount <= 1 Then
                    ' With one business or none, only the weighted amount counts. With two, the
                    ' larger of the weighted and 75% amounts wins. With three or more, element 0
                    ' of KesanCalcA's result also competes.
                    oyaUriageZeinuki = dOyauriageforKazeiWari
                ElseIf jigyoCount <= 2 Then
                    If dOyauriageforKazeiWari < dOyaUriageKeisan Then
                        oyaUriageZeinuki = dOyaUriageKeisan
                    Else
                        oyaUriageZeinuki = dOyauriageforKazeiWari
                    End If
                Else
                    ' For example, a weighted amount of 600,000, a 75% amount of 800,000 and a
                    ' KesanCalcA amount of 700,000 leave 800,000.
                    oyaUriageZeinuki = dOyauriageforKazeiWari
                    If oyaUriageZeinuki < dOyaUriageKeisan Then
                        oyaUriageZeinuki = dOyaUriageKeisan
                    End If
                    If oyaUriageZeinuki < kesanSort(0) Then
                        oyaUriageZeinuki = kesanSort(0)
                    End If
                End If

                '控出し　④
                joRecord.Tables(0).Rows(0)("KojoShiire1") = oyaUriageZeinuki

                ' The chosen amount is now on the RenBan 1 row's KojoShiire1. This category's
                ' amounts are next written to jigyoGokei2Data.
                jigyoZeirituKbnInfo = Nothing
                '今回の税区分の列名
                tekiyoGokei = GetGokei2ColumnDiff(zeiKbn)

                '②、③行へ設定する。
                For renban As Integer = 2 To 3

                    ' The 75% amount goes to the GyoBan 2 row and the KesanCalcA amount to the
                    ' GyoBan 3 row, in the column GetGokei2ColumnDiff names for this category.
                    ' Select(...)(0) throws if either row is missing. Both rows must therefore
                    ' exist before the call, because rows are trimmed only later.
                    jigyoZeirituKbnInfo = jigyoGokei2Data.Tables(0).Select(String.Format("GyoBan = {0}", renban))(0)
                    Select Case renban
                        Case 2
                            jigyoZeirituKbnInfo(String.Format("KojoShiireGaku{0}Per", tekiyoGokei)) = dOyaUriageKeisan
                        Case 3
                            jigyoZeirituKbnInfo(String.Format("KojoShiireGaku{0}Per", tekiyoGokei)) = kesanSort(0)
                    End Select
                Next

                'joRecordをjigyoGokei1Dataに格納する
                For Each jigyoInfo As DataRow In joRecord.Tables(0).Rows
                    ' The category's rows, with KojoShiire1 now set, go back into the emptied
                    ' table.
                    jigyoGokei1Data.Tables(0).ImportRow(jigyoInfo)
                Next
                jigyoGokei1Data.Tables(0).AcceptChanges()
            End If
        Next

        ' Both dictionaries are filled only on the multi-rate path. They are keyed JigyoTotal for
        ' the total column and head − 10 for every other non-zero head, so head 10 lands under key
        ' 0, and a repeated head makes Add throw. dKazeiUriageGokei holds totalShohizeiJigyo
        ' values and dShohizeiGoukei holds jigyoShohizeiGoukei values.
        Dim dKazeiUriageGokei As New Dictionary(Of Integer, Decimal)(7)
        Dim dShohizeiGoukei As New Dictionary(Of Integer, Decimal)(7)

        ' dUriageGokei and dHenkanGokei keep the net amounts from the last RenBan pass that had
        ' rows. dUriageToukei and dHenkanToukei hold the summed column amounts set after both
        ' passes. All four feed the multi-rate formulas.
        Dim dUriageGokei As Decimal = 0
        Dim dUriageToukei As Decimal = 0
        Dim dHenkanGokei As Decimal = 0
        Dim dHenkanToukei As Decimal = 0

        If isFukusuZeiritsu Then ' 複数税率の計算
            Dim dKazeiUriageZeinukiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dKazeiUriageKomiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dHenkanTaikaNukiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dHenkanTaikaKomiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dKazeiUriageNukiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dUriageZeigakuNukiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dUriageZeigakuKomiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dHenkanTaikaZeinukiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dHenkanZeigakuNukiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dHenkanZeigakuKomiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dKazeiUriageSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dShohizeiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}
            Dim dJigyoShohizeiSecond() As Decimal = New Decimal() {0, 0, 0, 0, 0}

            Dim wkKazeiHyoujunGoukei As Decimal = 0
            Dim wkHenkanTaikaGoukei As Decimal = 0
            Dim dHenkanTaikaZeinukiSecondOne As Decimal = 0
            Dim dUriageZeiagkuOne As Decimal = 0
            ' dShohizeiGoukeiSecond, iShohizei1 and iShohizei2 are not reset between the two
            ' passes. In the second pass the share denominator therefore also includes the first
            ' pass's total-column sales.
            Dim dShohizeiGoukeiSecond As Decimal = 0
            Dim dKazeiHyoujunGoukei As Decimal = 0
            Dim dKashidaoreGoukeiSecond As Decimal = 0
            Dim dWkHenkanTaikaGoukei As Decimal = 0
            Dim iShohizei1 As Decimal = 0
            Dim iShohizei2 As Decimal = 0
            Dim ident As Integer = 0
            Dim supIdx As Integer = 0
            Dim iGokei As Decimal = 0
            Dim iKazeiUriageGokei As Decimal = 0
            For shukeiTani As Integer = 1 To 2
                If shukeiTani = 2 Then
                    ident = 5
                Else
                    ident = 0
                End If
                ' Rows come in descending ZeiritsuKbn order; only sums are taken from them, so the
                ' order does not change the amounts.
                Dim drSecond() As DataRow = jigyoGokei1Data.Tables(0).Select(String.Format("RenBan = {0}", shukeiTani), "ZeiritsuKbn DESC")
                If 0 < drSecond.Length Then
                    Dim drNewSecond As DataRow = jigyoGokei1Data.Tables(0).NewRow()
                    ' The accumulators are reallocated for each pass so that the RenBan 2 sums
                    ' start from zero.
                    dKazeiUriageZeinukiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dKazeiUriageKomiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dHenkanTaikaNukiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dHenkanTaikaKomiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dKazeiUriageNukiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dUriageZeigakuNukiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dUriageZeigakuKomiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dHenkanTaikaZeinukiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dHenkanZeigakuNukiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dHenkanZeigakuKomiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dKazeiUriageSecond = New Decimal() {0, 0, 0, 0, 0}
                    dShohizeiSecond = New Decimal() {0, 0, 0, 0, 0}
                    dJigyoShohizeiSecond = New Decimal() {0, 0, 0, 0, 0}
                    wkKazeiHyoujunGoukei = 0
                    wkHenkanTaikaGoukei = 0
                    dHenkanTaikaZeinukiSecondOne = 0
                    dKazeiHyoujunGoukei = 0
                    dKashidaoreGoukeiSecond = 0
                    dWkHenkanTaikaGoukei = 0
                    dUriageZeiagkuOne = 0
                    drNewSecond("RenBan") = shukeiTani
                    drNewSecond("ZeiritsuKbn") = "0"
                    drNewSecond("UchiwakeTitle") = "合　計"
                    drNewSecond("Zeiritsu1") = DBNull.Value
                    drNewSecond("Zeiritsu2") = DBNull.Value
                    drNewSecond("Zeiritsu3") = DBNull.Value
                    drNewSecond("Zeiritsu4") = DBNull.Value
                    drNewSecond("Zeiritsu5") = DBNull.Value
                    drNewSecond("Zeiritsu6") = DBNull.Value
                    drNewSecond("Zeiritsu7") = DBNull.Value
                    drNewSecond("SummaryTitle") = " 合　　計 "

                    For Each drSecondGoukei As DataRow In drSecond
                        For shotouIdx As Integer = 1 To 5
                            ' supIdx is this column's headNum position. A position past the end
                            ' stops the pass, so with eight heads RenBan 2 covers three columns.
                            supIdx = ident + shotouIdx - 1
                            If supIdx > headNum.Length - 1 Then
                                Exit For
                            End If
                            dKazeiUriageZeinukiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("KazeiUriageNuki{0}", shotouIdx)))
                            dKazeiUriageKomiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("KazeiUriageKomi{0}", shotouIdx)))
                            dHenkanTaikaNukiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("HenkanTaikaNuki{0}", shotouIdx)))
                            dHenkanTaikaKomiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("HenkanTaikaKomi{0}", shotouIdx)))
                            dKazeiUriageNukiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("KazeiUriageZeinuki{0}", shotouIdx)))
                            dUriageZeigakuNukiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("UriageZeigakuNuki{0}", shotouIdx)))
                            dUriageZeigakuKomiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("UriageZeigakuKomi{0}", shotouIdx)))
                            dHenkanTaikaZeinukiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("HenkanTaikaZeinuki{0}", shotouIdx)))
                            dHenkanZeigakuNukiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("HenkanZeigakuNuki{0}", shotouIdx)))
                            dHenkanZeigakuKomiSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("HenkanZeigakuKomi{0}", shotouIdx)))
                            dKazeiUriageSecond(shotouIdx - 1) += NDec(drSecondGoukei(String.Format("KazeiUriage{0}", shotouIdx)))
                            ' 事業区分計計の消費税額を用意
                            dShohizeiSecond(shotouIdx - 1) = totalShohizeiJigyo(ident + shotouIdx - 1)
                            ' 事業区分計の消費税額を用意
                            dJigyoShohizeiSecond(shotouIdx - 1) = jigyoShohizeiGoukei(ident + shotouIdx - 1)
                            ' For the total column, KojoShiire1 is summed only when that column is
                            ' the pass's first. Its sales build the denominator for the shares.
                            If headNum(supIdx) = JigyoTotal Then
                                ' 控除対象仕入額
                                If shotouIdx = 1 Then
                                    dUriageZeiagkuOne += NDec(drSecondGoukei("KojoShiire1"))
                                End If
                                ' 課税売上高
                                dShohizeiGoukeiSecond += NDec(drSecondGoukei(String.Format("KazeiUriage{0}", shotouIdx)))
                            End If
                        Next shotouIdx
                        ' The three net amounts are summed over all rows. They are also summed
                        ' separately over rows whose ZeiritsuKbn is '1', '2' or '3', giving the
                        ' two net totals stored below.
                        wkKazeiHyoujunGoukei += NDec(drSecondGoukei("KazeiHyojun"))
                        wkHenkanTaikaGoukei += NDec(drSecondGoukei("Kashidaore"))
                        dHenkanTaikaZeinukiSecondOne += NDec(drSecondGoukei("HenkanTaika"))
                        Dim arrDR As String() = {"1", "2", "3"}
                        If arrDR.Contains(NStr(drSecondGoukei("ZeiritsuKbn"))) Then
                            dKazeiHyoujunGoukei += NDec(drSecondGoukei("KazeiHyojun"))
                            dKashidaoreGoukeiSecond += NDec(drSecondGoukei("Kashidaore"))
                            dWkHenkanTaikaGoukei += NDec(drSecondGoukei("HenkanTaika"))
                        End If
                    Next drSecondGoukei
                    ' A negative total-sales sum becomes 0, which also makes every share below 0.
                    If dShohizeiGoukeiSecond < 0 Then
                        dShohizeiGoukeiSecond = 0
                    End If
                    For iIdx As Integer = 1 To 5
                        supIdx = ident + iIdx - 1
                        If supIdx > headNum.Length - 1 Then
                            Exit For
                        End If
                        drNewSecond(String.Format("KazeiUriageNuki{0}", iIdx)) = dKazeiUriageZeinukiSecond(iIdx - 1)
                        drNewSecond(String.Format("KazeiUriageKomi{0}", iIdx)) = dKazeiUriageKomiSecond(iIdx - 1)
                        drNewSecond(String.Format("HenkanTaikaNuki{0}", iIdx)) = dHenkanTaikaNukiSecond(iIdx - 1)
                        drNewSecond(String.Format("HenkanTaikaKomi{0}", iIdx)) = dHenkanTaikaKomiSecond(iIdx - 1)
                        drNewSecond(String.Format("KazeiUriageZeinuki{0}", iIdx)) = dKazeiUriageNukiSecond(iIdx - 1)
                        drNewSecond(String.Format("UriageZeigakuNuki{0}", iIdx)) = dUriageZeigakuNukiSecond(iIdx - 1)
                        drNewSecond(String.Format("UriageZeigakuKomi{0}", iIdx)) = dUriageZeigakuKomiSecond(iIdx - 1)
                        drNewSecond(String.Format("HenkanTaikaZeinuki{0}", iIdx)) = dHenkanTaikaZeinukiSecond(iIdx - 1)
                        drNewSecond(String.Format("HenkanZeigakuNuki{0}", iIdx)) = dHenkanZeigakuNukiSecond(iIdx - 1)
                        drNewSecond(String.Format("HenkanZeigakuKomi{0}", iIdx)) = dHenkanZeigakuKomiSecond(iIdx - 1)
                        ' The first column of RenBan 1 gets its own value but stays out of
                        ' iShohizei1 and iShohizei2; every other column's value is added to both.
                        ' The RenBan 1 total row's Shohizei1 is later overwritten with that sum.
                        If shukeiTani = 1 AndAlso iIdx = 1 Then
                            drNewSecond("Shohizei1") = dShohizeiSecond(0)
                        Else
                            drNewSecond(String.Format("Shohizei{0}", iIdx)) = dShohizeiSecond(iIdx - 1)
                            iShohizei1 += dShohizeiSecond(iIdx - 1)
                            iShohizei2 += dJigyoShohizeiSecond(iIdx - 1)
                        End If
                        ' Columns headed 10 show text in place of an amount. Other columns get
                        ' their summed sales, with a negative sum written as 0, except the total
                        ' column, where nothing is assigned.
                        If headNum(supIdx) = 10 Then
                            drNewSecond(String.Format("KazeiUriage{0}", iIdx)) = DBNull.Value
                            drNewSecond(String.Format("KazeiUriageText{0}", iIdx)) = KazeiUriagedakaMemoLeftAdded
                            drNewSecond(String.Format("ShohizeiText{0}", iIdx)) = "〃"
                            drNewSecond(String.Format("UriageWariaiText{0}", iIdx)) = "〃"
                        Else
                            If headNum(supIdx) = JigyoTotal AndAlso dKazeiUriageSecond(iIdx - 1) < 0 Then
                                'いれなし
                            ElseIf dKazeiUriageSecond(iIdx - 1) < 0 Then
                                drNewSecond(String.Format("KazeiUriage{0}", iIdx)) = 0D
                            Else
                                drNewSecond(String.Format("KazeiUriage{0}", iIdx)) = dKazeiUriageSecond(iIdx - 1)
                            End If
                            drNewSecond(String.Format("KazeiUriageText{0}", iIdx)) = DBNull.Value
                            drNewSecond(String.Format("ShohizeiText{0}", iIdx)) = DBNull.Value
                            drNewSecond(String.Format("UriageWariaiText{0}", iIdx)) = DBNull.Value
                        End If
                        If headNum(supIdx) = JigyoTotal Then
                            dKazeiUriageGokei.Add(JigyoTotal, dShohizeiSecond(0))
                            dShohizeiGoukei.Add(JigyoTotal, dJigyoShohizeiSecond(0))
                        ElseIf headNum(supIdx) <> 0 Then
                            dKazeiUriageGokei.Add(headNum(supIdx) - 10, dShohizeiSecond(iIdx - 1))
                            dShohizeiGoukei.Add(headNum(supIdx) - 10, dJigyoShohizeiSecond(iIdx - 1))
                        End If
                        Dim dKazeiUriageWork As Decimal = 0
                        Dim dUriageWarai As Decimal = 0
                        ' UriageWariai is the column's sales as a percentage of
                        ' dShohizeiGoukeiSecond, passed through KirisuteUriageWariai and capped at
                        ' 100; for example 300,000 of 1,200,000 gives 25. It reads the value just
                        ' written to the row. In the first column the total gets exactly 100,
                        ' while in later columns the total column goes through the same formula.
                        If iIdx = 1 Then ' 1だけ区分計の値が入る為の処理
                            If headNum(supIdx) = JigyoTotal Then
                                drNewSecond("UriageWariai1") = 100D
                            ElseIf headNum(supIdx) = 10 Then
                                drNewSecond("UriageWariai1") = DBNull.Value
                            Else
                                dKazeiUriageWork = NDec(drNewSecond("KazeiUriage1"))
                                If dShohizeiGoukeiSecond = 0 OrElse dKazeiUriageWork = 0 Then
                                    dUriageWarai = 0
                                Else
                                    dUriageWarai = KirisuteUriageWariai(dKazeiUriageWork / dShohizeiGoukeiSecond * 100)
                                    If 100 < dUriageWarai Then
                                        dUriageWarai = 100
                                    End If
                                End If
                                drNewSecond("UriageWariai1") = dUriageWarai
                            End If
                        ElseIf headNum(supIdx) = 10 Then
                            drNewSecond(String.Format("UriageWariai{0}", iIdx)) = DBNull.Value
                        Else
                            dKazeiUriageWork = NDec(drNewSecond(String.Format("KazeiUriage{0}", iIdx)))
                            If dShohizeiGoukeiSecond = 0 OrElse dKazeiUriageWork = 0 Then
                                dUriageWarai = 0
                            Else
                                dUriageWarai = KirisuteUriageWariai(dKazeiUriageWork / dShohizeiGoukeiSecond * 100)
                                If 100 < dUriageWarai Then
                                    dUriageWarai = 100
                                End If
                            End If
                            drNewSecond(String.Format("UriageWariai{0}", iIdx)) = dUriageWarai
                        End If
                        ' 集計行の「④控除対象仕入額」に合計行の「④控除対象仕入額」を設定する
                        If iIdx = 1 Then
                            ' Only the first column carries the summed KojoShiire1, and only when
                            ' it is the total column. In other columns, non-zero heads get 0 and
                            ' head 0 gets no value.
                            If headNum(supIdx) = JigyoTotal Then
                                drNewSecond("KojoShiire1") = dUriageZeiagkuOne
                            Else
                                drNewSecond("KojoShiire1") = DBNull.Value
                            End If
                        ElseIf headNum(supIdx) <> 0 Then
                            drNewSecond(String.Format("KojoShiire{0}", iIdx)) = 0D
                        Else
                            drNewSecond(String.Format("KojoShiire{0}", iIdx)) = DBNull.Value
                        End If
                    Next
                    drNewSecond("KazeiHyojun") = wkKazeiHyoujunGoukei
                    drNewSecond("Kashidaore") = wkHenkanTaikaGoukei
                    drNewSecond("HenkanTaika") = dHenkanTaikaZeinukiSecondOne
                    ' The net amount is KazeiHyojun + Kashidaore − HenkanTaika, floored at 0:
                    ' 900,000 + 10,000 − 50,000 gives 860,000. iGokei uses every row and
                    ' iKazeiUriageGokei only categories '1' to '3'. Each pass overwrites
                    ' dUriageGokei and dHenkanGokei.
                    iGokei = wkKazeiHyoujunGoukei + wkHenkanTaikaGoukei - dHenkanTaikaZeinukiSecondOne
                    If iGokei < 0 Then iGokei = 0
                    iKazeiUriageGokei = dKazeiHyoujunGoukei + dKashidaoreGoukeiSecond - dWkHenkanTaikaGoukei
                    If iKazeiUriageGokei < 0 Then iKazeiUriageGokei = 0
                    drNewSecond("Gokei") = iGokei
                    dUriageGokei = iGokei
                    dHenkanGokei = iKazeiUriageGokei
                    drNewSecond("DRetsuHantei") = isDRetsuHantei
                    jigyoGokei1Data.Tables(0).Rows.Add(drNewSecond)
                    jigyoGokei1Data.Tables(0).AcceptChanges()
                End If
            Next
            ' The RenBan 1 total row's Shohizei1 is replaced by the sum of every other column.
            ' Select(...)(0) throws when no RenBan 1 rows existed to build that row.
            jigyoGokei1Data.Tables(0).Select("RenBan = 1 AND ZeiritsuKbn = '0'")(0)("Shohizei1") = iShohizei1
            dUriageToukei = iShohizei1
            dHenkanToukei = iShohizei2

        Else
            '値がマイナスなら0にする処理。
            Dim ident As Integer = 0
            ' For a single rate no total row is built. Negative Shohizei values become 0 on every
            ' row of the table in both passes; the pass only changes how many of Shohizei1 to
            ' Shohizei5 are in range.
            Dim reCalcNo As Integer = 0
            For shukeiTani As Integer = 1 To 2 ' 売上集計、返還集計のループ
                If shukeiTani = 2 Then ' 売上と返還で列の位置が変わるため
                    ident = 5
                Else
                    ident = 0
                End If
                Dim drName As DataRow() = jigyoGokei1Data.Tables(0).Select(String.Format("RenBan = {0}", shukeiTani))
                For Each drSecond As DataRow In jigyoGokei1Data.Tables(0).Rows
                    For siteiIdx As Integer = 1 To 5
                        ' 売上集計の時は0~4、返還集計の時はident(5)を足して配列にアクセスする
                        reCalcNo = ident + siteiIdx - 1
                        If reCalcNo > headNum.Length - 1 Then
                            Exit For
                        End If
                        If NDec(drSecond(String.Format("Shohizei{0}", siteiIdx))) < 0 Then
                            drSecond(String.Format("Shohizei{0}", siteiIdx)) = 0D
                        End If
                    Next siteiIdx
                Next
            Next shukeiTani
        End If

        '④～⑦行の集計
        Dim vKinkaGk As Decimal = 0
        Dim kesanB As Decimal = 0
        Dim kesanC As Decimal = 0
        Dim jigyoFrom As Integer = 0
        Dim jigyoTo As Integer = 0
        ' KesanCalcC runs on the rebuilt table, after the total rows and clamping above.
        Dim dKesanCaliculate As Decimal() = KesanCalcC(headNum, jigyoGokei1Data, isFukusuZeiritsu)
        Dim kesanGok As Decimal = 0
        Dim kesanFus As Decimal = 0
        Dim drGokei2 As DataRow() = Nothing
        Dim drGyo As DataRow

        ' Rows GyoBan 1 to 3 each get kesanGok in KojoShiireGakuOldPer and kesanFus in
        ' KojoShiireGakuGokei, and a missing row is skipped. Unless both the multi-rate flag and
        ' DRetsuHantei are set, a row sums its own per-rate columns: five for kesanFus and three
        ' for kesanGok.
        For iLoop As Integer = 1 To 3
            drGokei2 = jigyoGokei2Data.Tables(0).Select(String.Format("GyoBan = {0}", iLoop))
            'データがない時
            If drGokei2.Length = 0 Then
                Continue For
            End If
            drGyo = drGokei2(0)
            kesanGok = 0
            kesanFus = 0
            If iLoop = 1 Then
                If isFukusuZeiritsu AndAlso isDRetsuHantei = True Then ' 複数税率の処理
                    ' Each non-total category's amount is scaled by (10 − k) / 10 and summed, then
                    ' scaled by dUriageGokei / dUriageToukei. Category 1 at 600,000 and category 2
                    ' at 400,000 give 540,000 + 320,000 = 860,000, and 500,000 over 1,000,000
                    ' turns that into 430,000. A denominator of 0 or less gives 0.
                    For Each k As Integer In dKazeiUriageGokei.Keys
                        If k <> JigyoTotal Then
                            vKinkaGk = dKazeiUriageGokei(k)
                            If vKinkaGk < 0 Then vKinkaGk = 0
                            kesanC += KirisuteYen(vKinkaGk * (CDec(10 - k) / 10))
                        End If
                    Next
                    If dUriageToukei <= 0 Then
                        kesanFus = 0
                    Else
                        kesanFus = KirisuteYen(dUriageGokei * kesanC / dUriageToukei)
                    End If
                    ' kesanGok repeats these steps with the dShohizeiGoukei values, dHenkanGokei
                    ' and dHenkanToukei.
                    For Each k As Integer In dShohizeiGoukei.Keys
                        If k <> JigyoTotal Then
                            vKinkaGk = dShohizeiGoukei(k)
                            If vKinkaGk < 0 Then vKinkaGk = 0
                            kesanB += KirisuteYen(vKinkaGk * (CDec(10 - k) / 10))
                        End If
                    Next
                    If dHenkanToukei <= 0 Then
                        kesanGok = 0
                    Else
                        kesanGok = KirisuteYen(dHenkanGokei * kesanB / dHenkanToukei)
                    End If

                Else
                    kesanFus = NDec(drGyo("KojoShiireGaku3Per")) + NDec(drGyo("KojoShiireGaku4Per")) +
                               NDec(drGyo("KojoShiireGaku63Per")) + NDec(drGyo("KojoShiireGaku624Per")) +
                               NDec(drGyo("KojoShiireGaku78Per"))
                    kesanGok = NDec(drGyo("KojoShiireGaku3Per")) + NDec(drGyo("KojoShiireGaku4Per")) +
                               NDec(drGyo("KojoShiireGaku63Per"))
                End If

            ElseIf iLoop = 2 Then ' 以下、⑥、⑦の処理
                ' Without a category from the 75% test, both amounts stay 0. On the multi-rate
                ' path the net totals are scaled directly, so with category 2 a net total of
                ' 860,000 becomes 688,000.
                If jigyoKubun <> 0 Then
                    If isFukusuZeiritsu AndAlso isDRetsuHantei = True Then
                        kesanFus = KirisuteYen(dUriageGokei * (CDec(10 - jigyoKubun) / 10))
                        kesanGok = KirisuteYen(dHenkanGokei * (CDec(10 - jigyoKubun) / 10))
                    Else
                        kesanFus = NDec(drGyo("KojoShiireGaku3Per")) + NDec(drGyo("KojoShiireGaku4Per")) +
                                   NDec(drGyo("KojoShiireGaku63Per")) + NDec(drGyo("KojoShiireGaku624Per")) +
                                   NDec(drGyo("KojoShiireGaku78Per"))
                        kesanGok = NDec(drGyo("KojoShiireGaku3Per")) + NDec(drGyo("KojoShiireGaku4Per")) +
                                   NDec(drGyo("KojoShiireGaku63Per"))
                    End If
                End If
                ' The label names the category only for values 1 to 6; 0 and any other value leave
                ' it empty.
                Select Case jigyoKubun
                    Case 1, 2, 3, 4, 5, 6
                        drGyo("TekiyoGokei") = String.Format("第{0}種事業が75%以上", jigyoKubun)
                    Case Else
                        drGyo("TekiyoGokei") = String.Empty
                End Select
            ElseIf iLoop = 3 Then
                ' Index 1 and index 2 of KesanCalcC's result are used as category numbers. A
                ' jigyoFrom of 0 means no pair applies, which leaves both amounts at 0 and the
                ' label empty.
                jigyoFrom = CInt(dKesanCaliculate(1))
                jigyoTo = CInt(dKesanCaliculate(2))
                If jigyoFrom <> 0 Then
                    If isFukusuZeiritsu AndAlso isDRetsuHantei = True Then
                        If dUriageToukei <= 0 Then
                            kesanFus = 0
                        Else
                            ' This is the two-category amount. Category jigyoFrom is valued at
                            ' its own rate and the rest of the total at jigyoTo's rate, then the
                            ' sum is scaled by dUriageGokei / dUriageToukei. For example, a
                            ' total of 1,000,000 with category 1 at 600,000 and jigyoTo 2 gives
                            ' 600,000 × 9/10 + 400,000 × 8/10 = 860,000, scaled by 1 when both
                            ' totals are equal. jigyoFrom must be a key added to the
                            ' dictionaries above, or the lookup throws.
                            kesanFus = KirisuteYen(dUriageGokei * (KirisuteYen(dKazeiUriageGokei(jigyoFrom) * (CDec(10 - jigyoFrom) / 10)) + KirisuteYen((dUriageToukei - dKazeiUriageGokei(jigyoFrom)) * (CDec(10 - jigyoTo) / 10))) / dUriageToukei)
                        End If
                        ' kesanGok uses the same two-category split with the dShohizeiGoukei
                        ' values and dHenkanGokei / dHenkanToukei.
                        If dHenkanToukei <= 0 Then
                            kesanGok = 0
                        Else
                            kesanGok = KirisuteYen(dHenkanGokei * (KirisuteYen(dShohizeiGoukei(jigyoFrom) * (CDec(10 - jigyoFrom) / 10)) + KirisuteYen((dHenkanToukei - dShohizeiGoukei(jigyoFrom)) * (CDec(10 - jigyoTo) / 10))) / dHenkanToukei)
                        End If
                    Else
                        kesanFus = NDec(drGyo("KojoShiireGaku3Per")) + NDec(drGyo("KojoShiireGaku4Per")) +
                                   NDec(drGyo("KojoShiireGaku63Per")) + NDec(drGyo("KojoShiireGaku624Per")) +
                                   NDec(drGyo("KojoShiireGaku78Per"))
                        kesanGok = NDec(drGyo("KojoShiireGaku3Per")) + NDec(drGyo("KojoShiireGaku4Per")) +
                                   NDec(drGyo("KojoShiireGaku63Per"))
                    End If
                    drGyo("TekiyoGokei") = String.Format("第{0}種,第{1}種事業が75%以上", jigyoFrom, jigyoTo)
                Else
                    drGyo("TekiyoGokei") = String.Empty
                End If
            End If
            ' Rows skipped by Continue For keep whatever these two columns already held.
            drGyo("KojoShiireGakuOldPer") = kesanGok
            drGyo("KojoShiireGakuGokei") = kesanFus
        Next
        Dim rowsForRemove As DataRow() = Nothing
        ' Rows are trimmed only after all three are filled. One business or none keeps GyoBan 1
        ' alone, two drop GyoBan 3, and three or more keep all rows.
        If jigyoCount <= 1 Then
            ' 事業が1つ以下の場合、②～③行目を削除
            rowsForRemove = jigyoGokei2Data.Tables(0).Select("GyoBan <> 1")
        ElseIf jigyoCount <= 2 Then
            ' 事業が2つの場合、③行目を削除
            rowsForRemove = jigyoGokei2Data.Tables(0).Select("GyoBan = 3")
        End If
        If rowsForRemove IsNot Nothing AndAlso 0 < rowsForRemove.Length Then
            For Each s As DataRow In rowsForRemove
                jigyoGokei2Data.Tables(0).Rows.Remove(s)
            Next
            jigyoGokei2Data.Tables(0).AcceptChanges()
        End If

        Dim kazeiUriageHantan As Decimal = 0
        Dim kazeiHeikin As Decimal = 0
        Dim kesanSaikoMai As Decimal = 0
        Dim hantanKazeiUriageGoukei As Decimal = 0
        Dim kojoShiireGakuGoukei As Decimal = 0
        Dim kojoShiireGokei As Decimal = 0
        Dim kazeiUriageHantanShohizeigaku As Decimal = 0
        Dim kazeiHeikinShohizeigaku As Decimal = 0
        Dim kesan1Shohizeigaku As Decimal = 0
        Dim kesanSaikoMaiShohizeigaku As Decimal = 0
        Dim hantanKazeiUriageGoukeiShohizeigaku As Decimal = 0
        Dim kojoShiireGakuGoukeiShohizeigaku As Decimal = 0
        Dim maxKojoShiireGokei As Decimal = 0

        Dim max As Integer = jigyoGokei2Data.Tables(0).Rows.Count - 1
        Dim drJigyoGokei2 As DataRow = Nothing
        Dim kariCol As Integer = max
        Dim tekiyo As Boolean = False

        ' The walk runs from the last row to the first, so a removal never shifts a row still to
        ' be visited. Rows after the first whose five per-rate amounts are all 0 are removed. Of
        ' the kept rows, the largest KojoShiireGakuGokei wins; with <= a tie goes to the lower
        ' index. A negative total is never chosen.
        For index As Integer = max To 0 Step -1
            drJigyoGokei2 = jigyoGokei2Data.Tables(0).Rows(index)
            kazeiUriageHantan = NDec(drJigyoGokei2("KojoShiireGaku78Per"))
            kazeiHeikin = NDec(drJigyoGokei2("KojoShiireGaku624Per"))
            kesanSaikoMai = NDec(drJigyoGokei2("KojoShiireGaku63Per"))
            hantanKazeiUriageGoukei = NDec(drJigyoGokei2("KojoShiireGaku4Per"))
            kojoShiireGakuGoukei = NDec(drJigyoGokei2("KojoShiireGaku3Per"))
            kojoShiireGokei = NDec(drJigyoGokei2("KojoShiireGakuGokei"))

            tekiyo = False
            If index > 0 Then
                If kazeiUriageHantan = 0 AndAlso kazeiHeikin = 0 AndAlso kesanSaikoMai = 0 AndAlso hantanKazeiUriageGoukei = 0 AndAlso kojoShiireGakuGoukei = 0 Then
                    jigyoGokei2Data.Tables(0).Rows.Remove(drJigyoGokei2)
                    tekiyo = True
                End If
            End If
            ' kariCol is the index the row had before any lower row was removed; the renumbering
            ' below corrects it.
            If Not tekiyo AndAlso maxKojoShiireGokei <= kojoShiireGokei Then
                maxKojoShiireGokei = kojoShiireGokei
                kariCol = index
                kazeiUriageHantanShohizeigaku = NDec(drJigyoGokei2("KojoShiireGaku78Per"))
                kazeiHeikinShohizeigaku = NDec(drJigyoGokei2("KojoShiireGaku624Per"))
                kesan1Shohizeigaku = NDec(drJigyoGokei2("KojoShiireGakuOldPer"))
                kesanSaikoMaiShohizeigaku = NDec(drJigyoGokei2("KojoShiireGaku63Per"))
                hantanKazeiUriageGoukeiShohizeigaku = NDec(drJigyoGokei2("KojoShiireGaku4Per"))
                kojoShiireGakuGoukeiShohizeigaku = NDec(drJigyoGokei2("KojoShiireGaku3Per"))
            End If
        Next

        ' Two rows remaining with the second still numbered ③ means GyoBan 2 was removed. That row
        ' is renumbered with GetGokei2NoString(2), and a kariCol of 2, which pointed at it before
        ' the removal, becomes 1.
        If jigyoGokei2Data.Tables(0).Rows.Count = 2 Then
            Dim drJigyoGokei2N As DataRow = jigyoGokei2Data.Tables(0).Rows(jigyoGokei2Data.Tables(0).Rows.Count - 1)
            If "③".Equals(NStr(drJigyoGokei2N("No"))) Then
                drJigyoGokei2N("No") = GetGokei2NoString(2)
                '行削除を行った場合、「③」の行を「②」の行として扱う
                If kariCol = 2 Then
                    kariCol = 1
                End If
            End If
        End If

        ' The GyoBan 4 row copies the chosen row's amounts. Only when the largest total is
        ' non-zero is it labelled with GetGokei2NoString(kariCol + 1).
        Dim NewDataRow As DataRow = jigyoGokei2Data.Tables(0).NewRow
        NewDataRow("GyoBan") = 4
        NewDataRow("No") = DBNull.Value
        If maxKojoShiireGokei <> 0 Then
            NewDataRow("TekiyoGokei") = GetGokei2NoString(kariCol + 1)
        End If
        NewDataRow("KojoShiireGaku78Per") = kazeiUriageHantanShohizeigaku
        NewDataRow("KojoShiireGaku624Per") = kazeiHeikinShohizeigaku
        NewDataRow("KojoShiireGakuOldPer") = kesan1Shohizeigaku
        NewDataRow("KojoShiireGaku63Per") = kesanSaikoMaiShohizeigaku
        NewDataRow("KojoShiireGaku4Per") = hantanKazeiUriageGoukeiShohizeigaku
        NewDataRow("KojoShiireGaku3Per") = kojoShiireGakuGoukeiShohizeigaku
        NewDataRow("KojoShiireGakuGokei") = maxKojoShiireGokei
        jigyoGokei2Data.Tables(0).Rows.Add(NewDataRow)
        jigyoGokei2Data.AcceptChanges()

        '複数税率の場合、課税売上のある①集計単位の行に税率区分毎の控除対象仕入額を設定する
        If isFukusuZeiritsu Then
            ' Keys '5' down to '1' map to the chosen 78Per, 624Per, 63Per, 4Per and 3Per amounts.
            ' '0', the total row's ZeiritsuKbn, maps to the largest total.
            Dim zeiritsuSum As New Dictionary(Of String, Decimal)(6)
            zeiritsuSum.Add("5", kazeiUriageHantanShohizeigaku)
            zeiritsuSum.Add("4", kazeiHeikinShohizeigaku)
            zeiritsuSum.Add("3", kesanSaikoMaiShohizeigaku)
            zeiritsuSum.Add("2", hantanKazeiUriageGoukeiShohizeigaku)
            zeiritsuSum.Add("1", kojoShiireGakuGoukeiShohizeigaku)
            zeiritsuSum.Add("0", maxKojoShiireGokei)

            ' Only RenBan 1 rows with a mapped ZeiritsuKbn and any non-zero KazeiUriage1 to
            ' KazeiUriage5 get their KojoShiire1 replaced. Other rows keep the value set earlier.
            Dim rows() As DataRow = _
                (From rowData In jigyoGokei1Data.Tables(0).AsEnumerable() _
                 Where NDec(rowData("RenBan")) = 1 AndAlso _
                       zeiritsuSum.ContainsKey(NStr(rowData("ZeiritsuKbn"))) AndAlso _
                       (NDec(rowData("KazeiUriage1")) <> 0 OrElse _
                        NDec(rowData("KazeiUriage2")) <> 0 OrElse _
                        NDec(rowData("KazeiUriage3")) <> 0 OrElse _
                        NDec(rowData("KazeiUriage4")) <> 0 OrElse _
                        NDec(rowData("KazeiUriage5")) <> 0) _
                 Select rowData).ToArray
            For Each dr As DataRow In rows
                dr("KojoShiire1") = zeiritsuSum(NStr(dr("ZeiritsuKbn")))
            Next
        End If

    End Sub

#End Region

End Class
