' Builds the rows of a per-business-category breakdown schedule for one tax-rate category. For
' each header row, it fills in the rate labels and walks eight column slots driven by `headNum`.
' Along the way it copies sales, returns and bad-debt totals from three summary DataSets and
' derives the tax-exclusive amounts, tax amounts and net figures using rate-dependent divisors.
' The row with RenBan 1 receives slots 0–4 in columns 1–5, and the row with RenBan 2 receives
' slots 5–7 in columns 1–3. Once all rows are added, two passes over the slots fold every column
' whose slot is marked 10 into the column before it and compute each column's share of the total
' column's net sales. The same passes add each slot's tax into the class-level arrays
' `m_JigyoShohizeiGokei` and `m_JigyoShohizeiShokei`, which keep their contents from one call to
' the next. When a list of apportioned results is passed in, many figures are taken from
' `getDivideReportData` instead of being computed.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShJigyokubunbetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "事業区分別付表出力・事業合計１データを作成する"
    ''' <summary>
    ''' 事業区分別付表出力・事業合計１データを作成する
    ''' </summary>
    ''' <param name="headNum">ヘッダ用区分番号の配列</param>
    ''' <param name="jigyoHeaderData">事業区分１～５・事業計１ヘッダデータ（列名制御用）</param>
    ''' <param name="jigyoGokei1Data">事業区分１～５・事業計１データ</param>
    ''' <param name="jigyoGokeiData1">事業ごとの課税売上の合計データ</param>
    ''' <param name="jigyoGokeiData2">事業ごとの売上対価の返還等の合計データ</param>
    ''' <param name="jigyoGokeiData3">事業ごとの貸倒れの合計データ</param>
    ''' <param name="shohizeiCalcMethodKubun">消費税計算方式区分</param>
    ''' <param name="targetZeiritsuKbn">計算対象となる税率区分</param>
    ''' <param name="keisanKikanItaru">保存計算期間至</param>
    ''' <param name="divideReportDataList">按分計算結果用データクラスリスト</param>
    ''' <returns>事業区分別付表出力・事業合計１データ</returns>
    Private Function JigyoGokei1DataCreate(headNum As Integer(), jigyoHeaderData As DataSet, jigyoGokei1Data As DataSet _
                                         , jigyoGokeiData1 As DataSet, jigyoGokeiData2 As DataSet, jigyoGokeiData3 As DataSet _
                                         , shohizeiCalcMethodKubun As String _
                                         , targetZeiritsuKbn As String _
                                         , Optional keisanKikanItaru As DateTime = Nothing _
                                         , Optional divideReportDataList As List(Of ZaiShJigyokubunbetsuOutputResultData) = Nothing) As DataSet

        '税込金額を税抜金額に換算する基準値（100＋税率）
        Dim Hyojunwariai As Decimal = Decimal.Zero
        '消費税率
        Dim Shohizeigaku As Decimal = Decimal.Zero
        '売上割戻し計算に用いる割合
        Dim UriageWariaiTotal As Decimal = Decimal.Zero

        '課税取引に係る消費税額の内訳タイトル
        Dim UchiwakeTitle As String = String.Empty
        '集計行のタイトル（税率文字列）
        Dim KeigenShohizeigakuShokei As String = String.Empty
        '対価の返還等の金額に係る税率文字列
        Dim UriageshichimodoshiML As String = String.Empty
        '税率の代表文字列（小計用）
        Dim ZeiritsuMLShokei As String = String.Empty

        '出力列名の番号
        Dim KazeiKbn As String = String.Empty
        '課税取引金額計算書の列名（税区分）
        Dim KazeiKbnRetsumei As String = String.Empty
        ' Zero-based column position within the current row. It equals slot `j` for `j` 0–4 and
        ' `j` − 5 for `j` 5–7. The two passes after the row loop reuse this variable with the same
        ' mapping.
        Dim KazeiKbnIndex As Integer = 0

        '課税標準額に対する消費税額
        Dim ShohizeiGaichiGokei As Decimal = Decimal.Zero
        '合計欄の課税売上額（売上割合の分母）
        Dim KazeiUriageKomiShokeiGokei As Decimal = Decimal.Zero
        '売上対価の返還等に係る消費税額
        Dim TaishoShohizeigakuGokei As Decimal = Decimal.Zero
        ' Tax on bad debts for the current row. It is computed once per row from the last row of
        ' `jigyoGokeiData3` and also decides the D-column flag.
        Dim Kasidaore As Decimal = Decimal.Zero '貸倒れに係る消費税額
        ' Row total. It is held at zero or above before it is stored in the `Gokei` column.
        Dim GokeiGaku As Decimal = Decimal.Zero '合計額

        '消費税計算方式区分による計算方法の判定
        Dim UriageWarimodoshiHantei As Boolean = False
        '課税売上額がマイナスとなる事業区分があるかを判定するための変数
        Dim KazeiUriageHantei As Boolean = False
        '列位置をカウントする変数
        Dim RetsuCount As Integer = 0
        Dim JigyoRetsuCount As Integer = 0
        ' Used only for the last slot (`j` = 7). It locates the column that follows slot 7's
        ' column in the same row, whose tax is added into slot 7's tax.
        Dim SaishuRetsuCount As Integer = 0
        'D列発生判定
        Dim DRetsuHantei As Boolean = False

        '対象となる税率区分の判定配列
        Dim TargetZeiritsuKbnArray() As String = {"1", "2", "3"}

        '対象となる税率区分配列に存在するか調査
        Dim ExistZeiritsuKbn As Boolean = TargetZeiritsuKbnArray.Contains(targetZeiritsuKbn)

        '事業の項数分（ヘッダ用区分番号配列分）の[事業ごとの課税売上に係る消費税額]配列を必要に応じて初期化する
        If m_JigyoShohizeiGokei Is Nothing Then
            ' The array is created only while it is still Nothing, sized to the length of
            ' `headNum`. After that it keeps its contents between calls, so the += steps in the
            ' second pass accumulate figures from every call until other code clears it.
            ReDim m_JigyoShohizeiGokei(headNum.Length - 1)
        End If

        '事業の項数分（ヘッダ用区分番号配列分）の[事業ごとの課税売上に係る消費税額（小計）]配列を必要に応じて初期化する
        If m_JigyoShohizeiShokei Is Nothing Then
            ' Same lifetime as `m_JigyoShohizeiGokei`, but this array only receives tax for rate
            ' categories "1" to "3" (see `ExistZeiritsuKbn`).
            ReDim m_JigyoShohizeiShokei(headNum.Length - 1)
        End If


        ' `Hyojunwariai` is the divisor that converts tax-inclusive amounts, `Shohizeigaku` is the
        ' numerator for their tax part, and `UriageWariaiTotal` multiplies the B amounts. Callers
        ' must pass "1" to "5". With any other value all three stay zero, and the first division
        ' by `Hyojunwariai` raises `DivideByZeroException`.
        Select Case targetZeiritsuKbn
            Case "1"      '税率３％
                ' Example for 3%: 10,300 tax-inclusive gives 10,300 × 100 / 103 = 10,000
                ' tax-exclusive and 10,300 × 3 / 103 = 300 tax.
                Hyojunwariai = 103
                Shohizeigaku = 3
                UriageWariaiTotal = 1
                UchiwakeTitle = "３％分"                  '課税取引に係る消費税額の内訳タイトル
                ' The title keeps its leading and trailing spaces and is written to `SummaryTitle`
                ' for every row.
                KeigenShohizeigakuShokei = " 　３％分 "    '集計行のタイトル
                UriageshichimodoshiML = "3.0%"            '対価の返還等の金額に係る税率文字列
                ZeiritsuMLShokei = "3.0%"                 '税率の代表文字列（小計用）
            Case "2"      '税率５％
                Hyojunwariai = 105
                ' For 5%, the tax numerator is 4, not 5: 10,500 × 4 / 105 = 400. The subtotal
                ' label follows it as "4.0%", while the return labels keep "5.0%".
                Shohizeigaku = 4
                UriageWariaiTotal = 0.8D
                UchiwakeTitle = "５％分"                  '課税取引に係る消費税額の内訳タイトル
                KeigenShohizeigakuShokei = " 　５％分 "    '集計行のタイトル
                UriageshichimodoshiML = "5.0%"            '対価の返還等の金額に係る税率文字列
                ZeiritsuMLShokei = "4.0%"                 '税率の代表文字列（小計用）
            Case "3"      '税率８％
                Hyojunwariai = 108
                ' For 8%: 10,800 × 6.3 / 108 = 630, and B amounts are multiplied by 0.7875.
                Shohizeigaku = 6.3D
                UriageWariaiTotal = 0.7875D
                UchiwakeTitle = "８％分"                  '課税取引に係る消費税額の内訳タイトル
                KeigenShohizeigakuShokei = " 　８％分 "    '集計行のタイトル
                UriageshichimodoshiML = "8.0%"            '対価の返還等の金額に係る税率文字列
                ZeiritsuMLShokei = "6.3%"                 '税率の代表文字列（小計用）
            Case "4"      '軽減税率８％
                Hyojunwariai = 108
                ' For the reduced 8% rate: 10,800 × 6.24 / 108 = 624, and B amounts are multiplied
                ' by 0.78.
                Shohizeigaku = 6.24D
                UriageWariaiTotal = 0.78D
                UchiwakeTitle = "軽８％分"                '課税取引に係る消費税額の内訳タイトル
                KeigenShohizeigakuShokei = " 軽８％分 "   '集計行のタイトル
                UriageshichimodoshiML = "軽8.0%"          '対価の返還等の金額に係る税率文字列
                ZeiritsuMLShokei = "6.24%"                '税率の代表文字列（小計用）
            Case "5"      '税率１０％
                Hyojunwariai = 110
                ' For 10%: 11,000 × 7.8 / 110 = 780 tax, and 11,000 × 100 / 110 = 10,000
                ' tax-exclusive.
                Shohizeigaku = 7.8D
                UriageWariaiTotal = 0.78D
                UchiwakeTitle = "１０％分"                '課税取引に係る消費税額の内訳タイトル
                KeigenShohizeigakuShokei = " １０％分 "   '集計行のタイトル
                UriageshichimodoshiML = "10.0%"           '対価の返還等の金額に係る税率文字列
                ZeiritsuMLShokei = "7.8%"                 '税率の代表文字列（小計用）
        End Select

        '事業合計１チェックリストのヘッダ行数分繰り返し
        For i As Integer = 0 To jigyoHeaderData.Tables(0).Rows.Count - 1
            ' 事業区分１～５・事業計１データの行新規作成
            Dim jigyoGokei1DataRow As DataRow = jigyoGokei1Data.Tables(0).NewRow

            ' RenBan decides which slots this row receives, and it is the key passed to
            ' `getDivideReportData`.
            jigyoGokei1DataRow.Item("RenBan") = jigyoHeaderData.Tables(0).Rows(i).Item("RenBan")
            jigyoGokei1DataRow.Item("ZeiritsuKbn") = targetZeiritsuKbn
            '課税取引に係る消費税額の内訳タイトル
            jigyoGokei1DataRow.Item("uchiwakeTitle") = UchiwakeTitle
            '対価の返還等の金額に係る消費税額
            jigyoGokei1DataRow.Item("Zeiritsu1") = UriageshichimodoshiML
            ' Columns 1, 2, 4 and 6 show the nominal rate string. Columns 3, 5 and 7 show the
            ' subtotal string, which differs for categories "2" to "5" (for example "10.0%"
            ' against "7.8%").
            jigyoGokei1DataRow.Item("Zeiritsu2") = UriageshichimodoshiML
            jigyoGokei1DataRow.Item("Zeiritsu3") = ZeiritsuMLShokei
            jigyoGokei1DataRow.Item("Zeiritsu4") = UriageshichimodoshiML
            jigyoGokei1DataRow.Item("Zeiritsu5") = ZeiritsuMLShokei
            '貸倒れに係る消費税額
            jigyoGokei1DataRow.Item("Zeiritsu6") = UriageshichimodoshiML
            jigyoGokei1DataRow.Item("Zeiritsu7") = ZeiritsuMLShokei

            '消費税計算方式区分により計算方法を切り替える
            If shohizeiCalcMethodKubun = "0" OrElse shohizeiCalcMethodKubun = "1" Then
                ' Method category "0" or "1" selects the formulas that keep amounts A and B apart
                ' and multiply B by `UriageWariaiTotal`. Any other value converts the whole A–D
                ' sum with `Hyojunwariai`. The flag comes out the same for every row.
                UriageWarimodoshiHantei = True
            Else
                UriageWarimodoshiHantei = False
            End If

            ' `headNum` must hold at least eight entries. The total slot and slots 0–6 also read
            ' the entry after their own.
            For j As Integer = 0 To 7
                If 4 < j Then
                    ' Example: `j` = 6 gives index 1, so the row with RenBan 2 receives this slot
                    ' in the columns with suffix "2".
                    KazeiKbnIndex = j - 5
                Else
                    KazeiKbnIndex = j
                End If

                '出力列名の番号[index+1]
                Dim KazeiUriageIndex As Integer = KazeiKbnIndex + 1
                ' `KazeiKbn` and `KazeiUriageIndex` denote the same column suffix, one as a string
                ' and one as an integer.
                KazeiKbn = KazeiUriageIndex.ToString

                ' RenBan must be numeric for `CInt`. A row with any RenBan other than 1 or 2
                ' receives no slot data, only the labels and the row totals below.
                If (CInt(jigyoHeaderData.Tables(0).Rows(i).Item("RenBan")) = 1 AndAlso j < 5) OrElse _
                    (CInt(jigyoHeaderData.Tables(0).Rows(i).Item("RenBan")) = 2 AndAlso 4 < j) Then
                    Select Case headNum(j)
                        ' The total slot reads the grand totals from the last row of each summary
                        ' DataSet (`KingakuA`–`KingakuD`), treating that last row as the total
                        ' row.
                        Case JigyoTotal '合計
                            '項目ヘッダの設定
                            jigyoGokei1DataRow.Item("HeadNum" & KazeiKbn) = headNum(j)
                            '課税取引金額計算書の金額の転記
                            jigyoGokei1DataRow.Item("KazeiUriageNuki" & KazeiKbn) = jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuA")
                            ' The tax-inclusive figure shown is C + D; amount A is already
                            ' tax-exclusive.
                            jigyoGokei1DataRow.Item("KazeiUriageKomi" & KazeiKbn) = NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))
                            '売上対価の返還等の金額の転記
                            jigyoGokei1DataRow.Item("HenkanTaikaNuki" & KazeiKbn) = jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuA")
                            jigyoGokei1DataRow.Item("HenkanTaikaKomi" & KazeiKbn) = NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuD"))

                            '消費税計算方式区分により課税売上（税抜）と売上（税込）の算出方式が変わる
                            If UriageWarimodoshiHantei = True Then
                                '帳票鑑（グループ会社毎集計帳票）において、事業区分別機能画面が受け取った按分されたデータ（課税売上額（税抜))が存在する場合
                                If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                    '分割されたデータをセットする
                                    jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiKbn) = getDivideReportData(divideReportDataList, "KazeiUriageZeinuki", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                Else
                                    '課税売上額（税抜）
                                    If keisanKikanItaru >= CDate("2023/10/01") Then
                                        ' From the cutoff date on, C is added to A unconverted and
                                        ' D is left out. An omitted `keisanKikanItaru` is
                                        ' `DateTime`'s default, which is earlier than the cutoff,
                                        ' so the older formula applies.
                                        jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiKbn) = NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuA")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuC"))
                                    Else
                                        ' Before the cutoff, C + D is converted to tax-exclusive.
                                        ' Example at 10%: A 1,000,000 and C + D 550,000 give
                                        ' 1,000,000 plus `KirisuteYen` of 500,000.
                                        jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiKbn) = NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuA")) + KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))) * 100 / Hyojunwariai)
                                    End If
                                End If

                                '帳票鑑（グループ会社毎集計帳票）において、事業区分別機能画面が受け取った按分されたデータ（売上（税込）（売上割戻し計算適用）)が存在する場合
                                If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                    '分割されたデータをセットする
                                    jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiKbn) = getDivideReportData(divideReportDataList, "UriageZeigakuNuki", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                Else
                                    '売上に係る消費税額
                                    If keisanKikanItaru >= CDate("2023/10/01") Then
                                        ' From the cutoff date on, the tax is `KirisuteYen((B + D)
                                        ' × UriageWariaiTotal)`. For example, at 10% a B + D of
                                        ' 1,000,000 gives `KirisuteYen` of 780,000.
                                        jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiKbn) = KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuB")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))) * UriageWariaiTotal)
                                    Else
                                        ' Before the cutoff, the B part and the converted C + D
                                        ' part each pass through `KirisuteYen` separately before
                                        ' they are added.
                                        jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiKbn) = KirisuteYen(NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuB")) * UriageWariaiTotal) + KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))) * Shohizeigaku / Hyojunwariai)
                                    End If
                                End If

                                '課税標準額に対する消費税額
                                If keisanKikanItaru >= CDate("2023/10/01") Then
                                    ' This becomes the row's `KazeiHyojun`. It is never taken from
                                    ' apportioned data here; that override happens once per row
                                    ' after the slot loop.
                                    ShohizeiGaichiGokei = KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuB")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))) * UriageWariaiTotal)
                                Else
                                    ' Before the cutoff, C + D is converted to tax-exclusive,
                                    ' passed through `KirisuteSenYen`, then multiplied by
                                    ' `Shohizeigaku` / 100 and passed through `KirisuteYen`, and
                                    ' the B part is added.
                                    ShohizeiGaichiGokei = KirisuteYen(NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuB")) * UriageWariaiTotal) + KirisuteYen(KirisuteSenYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))) * 100 / Hyojunwariai) * Shohizeigaku / 100)
                                End If

                            Else
                                ' All four amounts A–D are treated as tax-inclusive and converted
                                ' together. This branch ignores `keisanKikanItaru` and the
                                ' apportioned list.
                                jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiKbn) = KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuA")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuB")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))) * 100 / Hyojunwariai)
                                ' Example at 10%: an A–D sum of 1,100,000 gives 1,100,000 × 7.8 /
                                ' 110 = 78,000 before `KirisuteYen`.
                                jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiKbn) = KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuA")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuB")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuD"))) * Shohizeigaku / Hyojunwariai)

                                '課税標準額に対する消費税額
                                ShohizeiGaichiGokei = KirisuteYen(KirisuteSenYen(NDec(jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiKbn))) * Shohizeigaku / 100)
                            End If

                            '売上対価の返還等の金額（税抜）
                            jigyoGokei1DataRow.Item("HenkanTaikaZeinuki" & KazeiKbn) = KirisuteYen((NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuA")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuB")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuD"))) * 100 / Hyojunwariai)

                            '売上（税込）（売上割戻し計算適用）
                            jigyoGokei1DataRow.Item("UriageZeigakuKomi" & KazeiKbn) = KirisuteYen(NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item("KingakuB")) * UriageWariaiTotal)

                            '返還額に係る消費税額
                            jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & KazeiKbn) = KirisuteYen((NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuA")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuB")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuD"))) * Shohizeigaku / Hyojunwariai)

                            '返還額（税込）（売上割戻し計算適用）
                            jigyoGokei1DataRow.Item("HenkanZeigakuKomi" & KazeiKbn) = KirisuteYen(NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item("KingakuB")) * UriageWariaiTotal)

                            ' Feeds the row's `HenkanTaika`. The variable is declared outside the
                            ' row loop, so a row without a total slot reuses the value set by an
                            ' earlier row.
                            TaishoShohizeigakuGokei = NDec(jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & KazeiKbn))
                            RetsuCount = j + 1
                            If 4 < RetsuCount + 1 Then
                                RetsuCount = RetsuCount - 5
                            End If

                            '次の項目が１０の場合は、後続において計算されるため、ここでは行わない
                            If headNum(j + 1) <> 10 Then
                                '帳票鑑（グループ会社毎集計帳票）において、事業区分別機能画面が受け取った按分されたデータ（課税売上額（税抜))が存在する場合
                                If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                    '分割されたデータをセットする
                                    jigyoGokei1DataRow.Item("KazeiUriage" & KazeiKbn) = getDivideReportData(divideReportDataList, "KazeiUriage", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                    ' With apportioned data, both net sales and tax for the total
                                    ' column come from the list rather than from the differences
                                    ' below.
                                    jigyoGokei1DataRow.Item("Shohizei" & KazeiKbn) = getDivideReportData(divideReportDataList, "Shohizei", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                Else
                                    ' Net sales = tax-exclusive sales − tax-exclusive returns; for
                                    ' example, 1,500,000 − 100,000 = 1,400,000.
                                    jigyoGokei1DataRow.Item("KazeiUriage" & KazeiKbn) = NDec(jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiKbn)) - NDec(jigyoGokei1DataRow.Item("HenkanTaikaZeinuki" & KazeiKbn))
                                    jigyoGokei1DataRow.Item("Shohizei" & KazeiKbn) = NDec(jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiKbn)) - NDec(jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & KazeiKbn))
                                End If
                            End If

                            ' The denominator of every share computed later is the total column's
                            ' net sales. It is set only while the total slot is processed, and it
                            ' is kept across rows; if no slot is the total, it stays 0 and every
                            ' share becomes 0. When the next slot is 10, this reads the column
                            ' before the step above has filled it.
                            KazeiUriageKomiShokeiGokei = NDec(jigyoGokei1DataRow.Item("KazeiUriage" & KazeiKbn))
                            ' The total column's share field receives the `JigyoTotal` value
                            ' itself, not a computed ratio.
                            jigyoGokei1DataRow.Item("UriageWariai" & KazeiKbn) = JigyoTotal

                        ' For business slots and slots marked 10, amounts come from the summary
                        ' columns named "KazeiKbn" + head number + letter; for example, head
                        ' number 12 reads `KazeiKbn12A` to `KazeiKbn12D`.
                        Case 11, 12, 13, JigyoDai4, 15, KazeiKubunKazeiUriageMax, 10
                            '項目ヘッダの設定
                            jigyoGokei1DataRow.Item("HeadNum" & KazeiKbn) = headNum(j)
                            ' When the class flag `jigyoTotalEtcOnlyFlg` is True, the `JigyoDai4`
                            ' slot gets zero for every amount. Its net sales and tax further down
                            ' are then derived from these zeros unless apportioned data replaces
                            ' them.
                            If headNum(j) = JigyoDai4 AndAlso jigyoTotalEtcOnlyFlg = True Then
                                '課税売上額（税抜き）
                                jigyoGokei1DataRow.Item(String.Format("KazeiUriageNuki{0}", KazeiKbn)) = Decimal.Zero
                                '課税売上額（税込み）
                                jigyoGokei1DataRow.Item(String.Format("KazeiUriageKomi{0}", KazeiKbn)) = Decimal.Zero
                                '返還対価（税抜き）
                                jigyoGokei1DataRow.Item(String.Format("HenkanTaikaNuki{0}", KazeiKbn)) = Decimal.Zero
                                '返還対価（税込み）
                                jigyoGokei1DataRow.Item(String.Format("HenkanTaikaKomi{0}", KazeiKbn)) = Decimal.Zero
                                '課税売上額（税抜き）（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item(String.Format("KazeiUriageZeinuki{0}", KazeiKbn)) = Decimal.Zero
                                '返還対価･課税売上額（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item(String.Format("HenkanTaikaZeinuki{0}", KazeiKbn)) = Decimal.Zero
                                '売上に係る消費税額（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item(String.Format("UriageZeigakuNuki{0}", KazeiKbn)) = Decimal.Zero
                                '売上（税込）（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item(String.Format("UriageZeigakuKomi{0}", KazeiKbn)) = Decimal.Zero
                                '返還額に係る消費税額（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item(String.Format("HenkanZeigakuNuki{0}", KazeiKbn)) = Decimal.Zero
                                '返還額（税込）（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item(String.Format("HenkanZeigakuKomi{0}", KazeiKbn)) = Decimal.Zero
                            Else
                                '課税取引金額計算書の金額の転記
                                KazeiKbnRetsumei = "KazeiKbn" & headNum(j).ToString

                                ' The same last-row transfer as for the total slot, but with the
                                ' slot's own column names.
                                jigyoGokei1DataRow.Item("KazeiUriageNuki" & KazeiUriageIndex) = jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")
                                jigyoGokei1DataRow.Item("KazeiUriageKomi" & KazeiUriageIndex) = NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))
                                '売上対価の返還等の金額の転記
                                jigyoGokei1DataRow.Item("HenkanTaikaNuki" & KazeiUriageIndex) = jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")
                                jigyoGokei1DataRow.Item("HenkanTaikaKomi" & KazeiUriageIndex) = NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))

                                '消費税計算方式区分により課税売上（税抜）と売上（税込）の算出方式が変わる
                                If UriageWarimodoshiHantei = True Then
                                    '帳票鑑（グループ会社毎集計帳票）において、事業区分別機能画面が受け取った按分されたデータ（課税売上額（税抜))が存在する場合
                                    If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                        '分割されたデータをセットする
                                        jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiUriageIndex) = getDivideReportData(divideReportDataList, "KazeiUriageZeinuki", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                    Else
                                        '課税売上額（税抜）
                                        If keisanKikanItaru >= CDate("2023/10/01") Then
                                            ' From the cutoff date on, this mirrors the total
                                            ' slot: A + C without conversion.
                                            jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiUriageIndex) = NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C"))
                                        Else
                                            jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiUriageIndex) = NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")) + KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))) * 100 / Hyojunwariai)
                                        End If
                                    End If

                                    '帳票鑑（グループ会社毎集計帳票）において、事業区分別機能画面が受け取った按分されたデータ（売上（税込）（売上割戻し計算適用)が存在する場合
                                    If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                        '分割されたデータをセットする
                                        jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiUriageIndex) = getDivideReportData(divideReportDataList, "UriageZeigakuNuki", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                    Else
                                        '売上に係る消費税額
                                        If keisanKikanItaru >= CDate("2023/10/01") Then
                                            jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiUriageIndex) = KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))) * UriageWariaiTotal)
                                        Else
                                            ' Here the converted C + D tax part goes through the
                                            ' framework's `Math.RoundDown` with 0 digits rather
                                            ' than `KirisuteYen`.
                                            jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiUriageIndex) = KirisuteYen(NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) * UriageWariaiTotal) + Global.Jalnorex.Ixvorio.Framework.Library.Math.RoundDown((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))) * Shohizeigaku / Hyojunwariai, 0)
                                        End If
                                    End If
                                Else
                                    ' With the other calculation method, the whole A–D sum is
                                    ' converted, exactly as for the total slot.
                                    jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiUriageIndex) = KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))) * 100 / Hyojunwariai)
                                    jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiUriageIndex) = KirisuteYen((NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))) * Shohizeigaku / Hyojunwariai)
                                End If

                                '売上対価の返還等の金額（税抜）
                                If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                    '分割されたデータをセットする
                                    jigyoGokei1DataRow.Item("HenkanTaikaZeinuki" & KazeiUriageIndex) = getDivideReportData(divideReportDataList, "HenkanTaikaZeinuki", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                Else
                                    ' Unlike the total slot, returns for a business slot take
                                    ' apportioned data when the list is supplied.
                                    jigyoGokei1DataRow.Item("HenkanTaikaZeinuki" & KazeiUriageIndex) = KirisuteYen((NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))) * 100 / Hyojunwariai)
                                End If

                                '売上（税込）（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item("UriageZeigakuKomi" & KazeiUriageIndex) = KirisuteYen(NDec(jigyoGokeiData1.Tables(0).Rows(jigyoGokeiData1.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) * UriageWariaiTotal)

                                '返還額に係る消費税額
                                If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                    '分割されたデータをセットする
                                    jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & KazeiUriageIndex) = getDivideReportData(divideReportDataList, "HenkanZeigakuNuki", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                Else
                                    ' Return tax = `KirisuteYen(A–D sum of returns × Shohizeigaku
                                    ' / Hyojunwariai)`, unless apportioned data supplies it.
                                    jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & KazeiUriageIndex) = KirisuteYen((NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "A")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "C")) + NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "D"))) * Shohizeigaku / Hyojunwariai)
                                End If

                                '返還額（税込）（売上割戻し計算適用）
                                jigyoGokei1DataRow.Item("HenkanZeigakuKomi" & KazeiUriageIndex) = KirisuteYen(NDec(jigyoGokeiData2.Tables(0).Rows(jigyoGokeiData2.Tables(0).Rows.Count - 1).Item(KazeiKbnRetsumei & "B")) * UriageWariaiTotal)
                            End If

                            ' Slots 0–6 take this branch; slot 7 is the last column and takes the
                            ' `Else`.
                            If j < 7 Then
                                JigyoRetsuCount = j + 1
                                If 4 < JigyoRetsuCount + 1 Then
                                    JigyoRetsuCount = JigyoRetsuCount - 5
                                End If

                                ' A slot marked 10 gets the memo text and ditto marks instead of
                                ' amounts. Its amounts are merged into the previous column by the
                                ' first pass after all rows exist.
                                If headNum(j) = 10 Then
                                    jigyoGokei1DataRow.Item("KazeiUriageText" & KazeiKbn) = KazeiUriagedakaMemoLeftAdded
                                    jigyoGokei1DataRow.Item("ShohizeiText" & KazeiKbn) = "〃"
                                ElseIf headNum(j + 1) <> 10 Then
                                    '帳票鑑（グループ会社毎集計帳票）において、事業区分別機能画面が受け取った按分されたデータ（課税売上額（税抜))が存在する場合
                                    If (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                        '分割されたデータをセットする
                                        jigyoGokei1DataRow.Item("KazeiUriage" & KazeiKbn) = getDivideReportData(divideReportDataList, "KazeiUriage", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                        jigyoGokei1DataRow.Item("Shohizei" & KazeiKbn) = getDivideReportData(divideReportDataList, "Shohizei", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                    Else
                                        ' This is reached only when the next slot is not 10.
                                        ' Otherwise, net sales and tax for this column stay unset
                                        ' until the first pass below writes this column plus the
                                        ' next one.
                                        jigyoGokei1DataRow.Item("KazeiUriage" & KazeiUriageIndex) = NDec(jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiUriageIndex)) - NDec(jigyoGokei1DataRow.Item("HenkanTaikaZeinuki" & KazeiUriageIndex))
                                        jigyoGokei1DataRow.Item("Shohizei" & KazeiUriageIndex) = NDec(jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiUriageIndex)) - NDec(jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & KazeiUriageIndex))
                                    End If
                                End If
                            Else
                                ' For `j` = 7: 7 + 1 = 8, and since 4 < 9 it becomes 3. So
                                ' `SaishuRetsuCount` + 1 = 4 names the column after slot 7's
                                ' column 3.
                                SaishuRetsuCount = j + 1
                                If 4 < SaishuRetsuCount + 1 Then
                                    SaishuRetsuCount = SaishuRetsuCount - 5
                                End If

                                If headNum(j) = 10 Then
                                    jigyoGokei1DataRow.Item("KazeiUriageText" & KazeiKbn) = KazeiUriagedakaMemoLeftAdded
                                    jigyoGokei1DataRow.Item("ShohizeiText" & KazeiKbn) = "〃"
                                ElseIf (divideReportDataList IsNot Nothing) AndAlso (divideReportDataList.Count > 0) Then
                                    '分割されたデータをセットする
                                    jigyoGokei1DataRow.Item("KazeiUriage" & KazeiKbn) = getDivideReportData(divideReportDataList, "KazeiUriage", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                    ' With apportioned data, the last column takes the values from
                                    ' the list, without adding the next column.
                                    jigyoGokei1DataRow.Item("Shohizei" & KazeiKbn) = getDivideReportData(divideReportDataList, "Shohizei", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, headNum(j))
                                Else
                                    ' The tax assigned next also adds column 4's tax minus its
                                    ' return tax from the same row. Example: 500 − 100 for column
                                    ' 3 and 300 − 0 for column 4 give 700.
                                    jigyoGokei1DataRow.Item("KazeiUriage" & KazeiKbn) = NDec(jigyoGokei1DataRow.Item("KazeiUriageZeinuki" & KazeiKbn)) - NDec(jigyoGokei1DataRow.Item("HenkanTaikaZeinuki" & KazeiKbn))
                                    '次の列の消費税額を合算する
                                    jigyoGokei1DataRow.Item("Shohizei" & KazeiKbn) = NDec(jigyoGokei1DataRow.Item("UriageZeigakuNuki" & KazeiKbn)) - NDec(jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & KazeiKbn)) + (NDec(jigyoGokei1DataRow.Item("UriageZeigakuNuki" & (SaishuRetsuCount + 1).ToString)) - NDec(jigyoGokei1DataRow.Item("HenkanZeigakuNuki" & (SaishuRetsuCount + 1).ToString)))
                                End If
                            End If

                            ' Slots marked 10 show a ditto mark for the share as well.
                            If headNum(j) = 10 Then
                                jigyoGokei1DataRow.Item("UriageWariaiText" & KazeiKbn) = "〃"
                            End If
                            ' `KojoShiire` is set to zero for every column except column 1 of each
                            ' row (slots 0 and 5).
                            If KazeiKbnIndex <> 0 Then
                                jigyoGokei1DataRow.Item("KojoShiire" & KazeiKbn) = Decimal.Zero
                            End If
                    End Select

                    ' One negative net-sales column is enough to flag the row. The flag is cleared
                    ' after the row's D-column decision.
                    If Not KazeiUriageHantei AndAlso NDec(jigyoGokei1DataRow.Item("KazeiUriage" & KazeiKbn)) < 0 Then
                        KazeiUriageHantei = True
                    End If
                End If
            Next

            ' Every row carries the rate title, with its padding spaces.
            jigyoGokei1DataRow.Item("SummaryTitle") = KeigenShohizeigakuShokei
            '課税標準額に対する消費税額
            '按分されたデータが存在する場合は、按分後の金額を集計する
            If divideReportDataList IsNot Nothing AndAlso divideReportDataList.Count > 0 Then
                ' With apportioned data, the tax on the tax base is read with head number 0,
                ' replacing the value computed in the total slot.
                ShohizeiGaichiGokei = getDivideReportData(divideReportDataList, "KazeiHyojun", NInt(jigyoGokei1DataRow.Item("RenBan")), targetZeiritsuKbn, 0)
            End If
            ' `ShohizeiGaichiGokei` is not reset per row, so a row without a total slot repeats
            ' the previous row's value.
            jigyoGokei1DataRow.Item("KazeiHyojun") = ShohizeiGaichiGokei

            '貸倒れに係る消費税額
            Kasidaore = KirisuteYen((NDec(jigyoGokeiData3.Tables(0).Rows(jigyoGokeiData3.Tables(0).Rows.Count - 1).Item("KingakuA")) + NDec(jigyoGokeiData3.Tables(0).Rows(jigyoGokeiData3.Tables(0).Rows.Count - 1).Item("KingakuB")) + NDec(jigyoGokeiData3.Tables(0).Rows(jigyoGokeiData3.Tables(0).Rows.Count - 1).Item("KingakuC")) + NDec(jigyoGokeiData3.Tables(0).Rows(jigyoGokeiData3.Tables(0).Rows.Count - 1).Item("KingakuD"))) * Shohizeigaku / Hyojunwariai)
            ' Example at 10%: a bad-debt A–D sum of 110,000 gives `KirisuteYen` of 7,800.
            jigyoGokei1DataRow.Item("Kashidaore") = Kasidaore

            ' The tax on returns comes only from the total slot (see `TaishoShohizeigakuGokei`).
            jigyoGokei1DataRow.Item("HenkanTaika") = TaishoShohizeigakuGokei

            '合計額（課税標準額に対する消費税額＋貸倒れに係る消費税額－返還等対価に係る消費税額）
            GokeiGaku = CDec(jigyoGokei1DataRow.Item("KazeiHyojun")) + CDec(jigyoGokei1DataRow.Item("Kashidaore")) - CDec(jigyoGokei1DataRow.Item("HenkanTaika"))
            ' Example: `KazeiHyojun` 1,000 + `Kashidaore` 0 − `HenkanTaika` 1,500 = −500, which is
            ' stored as 0.
            If GokeiGaku < 0 Then GokeiGaku = 0
            jigyoGokei1DataRow.Item("Gokei") = GokeiGaku

            'D列の発生判定
            If Kasidaore <> 0 Then
                ' Any non-zero bad-debt tax turns the D column on.
                DRetsuHantei = True
            ElseIf ShohizeiGaichiGokei + Kasidaore - TaishoShohizeigakuGokei < 0 Then
                ' This tests the unclamped total, so the −500 case above sets the flag even though
                ' `Gokei` shows 0.
                DRetsuHantei = True
            ElseIf KazeiUriageHantei Then
                ' A negative net-sales column in this row also turns the D column on.
                DRetsuHantei = True
            Else
                DRetsuHantei = False
            End If
            jigyoGokei1DataRow.Item("DRetsuHantei") = DRetsuHantei
            ' Cleared so the next row's negative-sales check starts fresh.
            KazeiUriageHantei = False

            ' Rows are appended in header order. The passes below address `Rows(0)` and `Rows(1)`
            ' directly, so they assume the table was empty before the call and the header row with
            ' RenBan 1 came before the one with RenBan 2.
            jigyoGokei1Data.Tables(0).Rows.Add(jigyoGokei1DataRow)
        Next

        '項目が１０の列は、前の列の金額と合算して課税売上額・消費税額・売上割合を求める
        Dim kashiUriageKashikabu As Decimal = Decimal.Zero
        ' Reused for every column's share in both passes.
        Dim uriageWariai As Decimal = Decimal.Zero
        For j As Integer = 0 To 7
            If 4 < j Then
                KazeiKbnIndex = j - 5
            Else
                KazeiKbnIndex = j
            End If

            ' A slot marked 10 is merged into the column before it, and the result is stored in
            ' that earlier column.
            If headNum(j) = 10 Then
                ' Slot 5 is column 1 of the second row, so the preceding column is column 5 of the
                ' first row, and the merge crosses rows.
                If j = 5 Then
                    ' Net sales of row 0 column 5 = its own sales − returns + (row 1 column 1
                    ' sales − returns).
                    jigyoGokei1Data.Tables(0).Rows(0).Item("KazeiUriage5") = CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("KazeiUriageZeinuki5")) - CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("HenkanTaikaZeinuki5")) + (CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriageZeinuki1")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanTaikaZeinuki1")))
                    jigyoGokei1Data.Tables(0).Rows(0).Item("Shohizei5") = CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("UriageZeigakuNuki5")) - CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("HenkanZeigakuNuki5")) + (CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("UriageZeigakuNuki1")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanZeigakuNuki1")))
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(0).Item("KazeiUriage5"))
                    ' Share = `KirisuteUriageWariai(net × 100 / total net)`, capped at 100.
                    ' Example: 2,500,000 × 100 / 10,000,000 = 25. A non-positive numerator or
                    ' denominator gives 0.
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(0).Item("UriageWariai5") = uriageWariai
                ElseIf j = 6 Then
                    ' Slot 6 is column 2 of the second row, so columns 1 and 2 of that row are
                    ' combined into column 1.
                    jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriage1") = CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriageZeinuki1")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanTaikaZeinuki1")) + (CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriageZeinuki2")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanTaikaZeinuki2")))
                    jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei1") = CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("UriageZeigakuNuki1")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanZeigakuNuki1")) + (CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("UriageZeigakuNuki2")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanZeigakuNuki2")))
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriage1"))
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(1).Item("UriageWariai1") = uriageWariai
                ElseIf j = 7 Then
                    ' Slot 7 is column 3 of the second row, so columns 2 and 3 of that row are
                    ' combined into column 2.
                    jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriage2") = CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriageZeinuki2")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanTaikaZeinuki2")) + (CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriageZeinuki3")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanTaikaZeinuki3")))
                    jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei2") = CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("UriageZeigakuNuki2")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanZeigakuNuki2")) + (CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("UriageZeigakuNuki3")) - CDec(jigyoGokei1Data.Tables(0).Rows(1).Item("HenkanZeigakuNuki3")))
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriage2"))
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(1).Item("UriageWariai2") = uriageWariai
                Else
                    '課税売上額・消費税額の計算（前の列 ＋ 当該列）
                    jigyoGokei1Data.Tables(0).Rows(0).Item("KazeiUriage" & (KazeiKbnIndex).ToString) = CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("KazeiUriageZeinuki" & (KazeiKbnIndex).ToString)) - CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("HenkanTaikaZeinuki" & (KazeiKbnIndex).ToString)) + (CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("KazeiUriageZeinuki" & (KazeiKbnIndex + 1).ToString)) - CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("HenkanTaikaZeinuki" & (KazeiKbnIndex + 1).ToString)))
                    ' For slots 1–4 in the first row, column `j` (the previous slot) and column
                    ' `j` + 1 (the slot marked 10) are combined into column `j`. For example, `j`
                    ' = 3 stores `KazeiUriage3` and `Shohizei3` as the sums of columns 3 and 4.
                    jigyoGokei1Data.Tables(0).Rows(0).Item("Shohizei" & (KazeiKbnIndex).ToString) = CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("UriageZeigakuNuki" & (KazeiKbnIndex).ToString)) - CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("HenkanZeigakuNuki" & (KazeiKbnIndex).ToString)) + (CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("UriageZeigakuNuki" & (KazeiKbnIndex + 1).ToString)) - CDec(jigyoGokei1Data.Tables(0).Rows(0).Item("HenkanZeigakuNuki" & (KazeiKbnIndex + 1).ToString)))
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(0).Item(String.Format("KazeiUriage{0}", KazeiKbnIndex)))
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(0).Item(String.Format("UriageWariai{0}", KazeiKbnIndex)) = uriageWariai
                End If
            End If

        Next

        ' The second pass accumulates tax per slot and recomputes shares for columns that are
        ' neither the total, 0 nor 10.
        Dim ShohizeiColumnIndex As String = String.Empty
        Dim ShohizeiKin As Decimal = Decimal.Zero
        For j As Integer = 0 To 7
            If 4 < j Then
                KazeiKbnIndex = j - 5
            Else
                KazeiKbnIndex = j
            End If

            ' Slots holding the total, 0 or 10 are skipped, so their array entries are not changed
            ' here.
            If headNum(j) <> JigyoTotal AndAlso headNum(j) <> 0 AndAlso headNum(j) <> 10 Then
                If j = 5 Then
                    ' The slot-indexed member arrays are added to, not assigned, so totals from
                    ' earlier calls remain. Slot 5 reads column 1 of the second row.
                    m_JigyoShohizeiGokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei1"))    '事業ごとの課税売上に係る消費税額
                    '対象となる税率区分の場合
                    If ExistZeiritsuKbn Then
                        m_JigyoShohizeiShokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei1"))
                    End If
                    ' Only positive tax counts toward this call's sales-tax total; negative
                    ' columns are left out.
                    If 0 < NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei1")) Then
                        ShohizeiKin += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei1"))  '売上税額合計
                    End If
                    ' Recomputed with the same rule as in the first pass; for columns the first
                    ' pass already set, the value is the same.
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriage1"))
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(1).Item("UriageWariai1") = uriageWariai
                ElseIf j = 6 Then
                    m_JigyoShohizeiGokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei2"))    '事業ごとの課税売上に係る消費税額
                    '対象となる税率区分の場合
                    If ExistZeiritsuKbn Then
                        m_JigyoShohizeiShokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei2"))
                    End If
                    If 0 < NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei2")) Then
                        ShohizeiKin += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei2"))  '売上税額合計
                    End If
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriage2"))
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(1).Item("UriageWariai2") = uriageWariai
                ElseIf j = 7 Then
                    ' Slot 7's tax already includes column 4's amount added earlier in the slot
                    ' loop.
                    m_JigyoShohizeiGokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei3"))    '事業ごとの課税売上に係る消費税額
                    '対象となる税率区分の場合
                    If ExistZeiritsuKbn Then
                        m_JigyoShohizeiShokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei3"))
                    End If
                    If 0 < NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei3")) Then
                        ShohizeiKin += NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("Shohizei3"))  '売上税額合計
                    End If
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(1).Item("KazeiUriage3"))
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(1).Item("UriageWariai3") = uriageWariai
                Else
                    ' Slots 0–4 read column `j` + 1 of the first row.
                    ShohizeiColumnIndex = String.Format("Shohizei{0}", KazeiKbnIndex + 1)
                    m_JigyoShohizeiGokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(0).Item(ShohizeiColumnIndex))    '事業ごとの課税売上に係る消費税額
                    '対象となる税率区分の場合
                    If ExistZeiritsuKbn Then
                        m_JigyoShohizeiShokei(j) += NDec(jigyoGokei1Data.Tables(0).Rows(0).Item(ShohizeiColumnIndex))
                    End If
                    If 0 < NDec(jigyoGokei1Data.Tables(0).Rows(0).Item(ShohizeiColumnIndex)) Then
                        ShohizeiKin += NDec(jigyoGokei1Data.Tables(0).Rows(0).Item(ShohizeiColumnIndex))  '売上税額合計
                    End If
                    kashiUriageKashikabu = NDec(jigyoGokei1Data.Tables(0).Rows(0).Item(String.Format("KazeiUriage{0}", KazeiKbnIndex + 1)))
                    If 0 < KazeiUriageKomiShokeiGokei AndAlso 0 < kashiUriageKashikabu Then
                        uriageWariai = KirisuteUriageWariai(kashiUriageKashikabu * 100 / KazeiUriageKomiShokeiGokei)
                        If 100 < uriageWariai Then
                            uriageWariai = 100
                        End If
                    Else
                        uriageWariai = 0
                    End If

                    jigyoGokei1Data.Tables(0).Rows(0).Item(String.Format("UriageWariai{0}", KazeiKbnIndex + 1)) = uriageWariai
                End If
            End If
        Next

        '売上税額合計の設定
        If headNum(1) <> 10 Then
            ' The first row's column-1 tax is replaced by this call's sum of positive slot taxes.
            ' Example: slot taxes 500, −200 and 300 give 800. This is skipped when `headNum(1)` is
            ' 10.
            jigyoGokei1Data.Tables(0).Rows(0).Item("Shohizei1") = ShohizeiKin

            Dim uriageshichimodoshiKingaku As Decimal = Decimal.Zero
            Dim shokeiShohizeiKingaku As Decimal = Decimal.Zero
            ' Index 0 is left out of the sum, and the entries include what earlier calls
            ' accumulated.
            For index As Integer = 1 To m_JigyoShohizeiGokei.Length - 1
                If 0 < m_JigyoShohizeiGokei(index) Then
                    uriageshichimodoshiKingaku += m_JigyoShohizeiGokei(index)
                End If
                ' A subtotal entry counts only where the matching total entry is positive.
                ' Example: totals [_, 500, −200, 300] and subtotals [_, 100, 50, 0] give 800 and
                ' 100.
                If 0 < m_JigyoShohizeiGokei(index) Then
                    shokeiShohizeiKingaku += m_JigyoShohizeiShokei(index)
                End If
            Next
            ' Index 0 is overwritten, not accumulated, so after each call it reflects the other
            ' entries as they stand.
            m_JigyoShohizeiGokei(0) = uriageshichimodoshiKingaku
            m_JigyoShohizeiShokei(0) = shokeiShohizeiKingaku
        End If

        ' Returns the DataSet that was passed in, now with the new rows appended.
        Return jigyoGokei1Data
    End Function
#End Region

End Class
