' Builds the detail rows of the cash-flow sheet for up to twelve month slots. For each valid slot,
' ShikinguriDataCreate first fills the class-level code rows for that slot's period.
' GetMeisaiKingaku then reads those rows and the carried-balance rows to work out 33 cash and bill
' amounts. The first six slots are written out as month columns, and every valid slot also adds
' into half-year and full-year arrays that become columns 7 and 8. The slot arrays shoriYukoKbn,
' shoriKiKbn, shoriKikanTo and shoriTsukisu, together with kessanFlg and isOutputDataFlg, are
' state shared with the rest of the class.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

' The detail rows of the cash-flow sheet (MakeMeisaiData, called from CreateReportData); no file of
' the project held it. The 33 rows are those of ZaiKbShikinguriJikokinyu2OutputCreateLogic and the
' report (075 ZaiKbShikinguriJikokinyu1OutputEdit): rows 8 and 19 are percentages, the others amounts
' in thousands of yen. Columns as in MakeMeisaiSankouData: the printed month and the five before it
' in columns 6 to 1, the half-year total in column 7 and the full-year total in column 8.
Partial Public Class ZaiKbShikinguriJikokinyu1OutputCreateLogic
    Inherits BusinessLogicBase

#Region " 明細データ作成 "

    ''' <summary>明細の行数</summary>
    Private Const MeisaiKomokuCount As Integer = 33

    ''' <summary>
    ''' 明細データ作成
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="KamokuZanData">科目残額データ（当期、前期）</param>
    ''' <param name="shikinguriJikokinyu1MeisaiDs">出力用帳票DSオブジェクト</param>
    ''' <returns>出力用帳票DSオブジェクト</returns>
    Private Function MakeMeisaiData(ByVal userContext As UserContextData, ByVal KamokuZanData As CZaiKamokuZandakaData(), _
                                    ByVal shikinguriJikokinyu1MeisaiDs As CZaiShikinguriJikokinyu1MeisaiData) As CZaiShikinguriJikokinyu1MeisaiData

        '集計はこのタイミングでクリアする
        Shukeiclear()

        '現金・流動性預金の科目
        Dim genkinKamokuData As ZaiKanjoKamokuData = New ZaiFwKanjoKamokuLogic().GetKamokuDataByYosoShikibetsuID(userContext, "RangeSknGenkinAndRyudoseiYokin")

        ' The suffix is appended to every ShikinGuriJisseki and Zandaka column name read further
        ' down. When kessanFlg is not set, "KessanNashi" is appended, so the KessanNashi variants
        ' of the columns are read.
        Dim kessankuburi As String
        If kessanFlg Then
            kessankuburi = ""
        Else
            kessankuburi = "KessanNashi"
        End If

        ' 半期計(0:列7)と年計(1:列8)
        Dim genGokei(1, MeisaiKomokuCount) As Decimal
        ' The first index selects the total (0 for half-year, 1 for full-year). Row numbers 1 to
        ' 33 are used directly as the second index, so index 0 is left unused.
        Dim tegataGokei(1, MeisaiKomokuCount) As Decimal
        Dim dtUtil As New DateUtil

        ' i is the slot index into the shori arrays. Slots 0 to 5 are printed and go into the
        ' half-year total, and all valid slots from 0 to 11 go into the full-year total.
        For i As Integer = 0 To 11

            If shoriYukoKbn(i) Then
                ' This must run before GetMeisaiKingaku, because the totalling methods read the
                ' shikinguriDataRow fields it assigns for this slot's period.
                ShikinguriDataCreate(userContext, shoriKiKbn(i), Nothing)
                Dim genkinZanRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
                ' Period 1 takes its balance rows from KamokuZanData(0), and any other period
                ' takes them from KamokuZanData(1).
                If shoriKiKbn(i) = 1 Then
                    genkinZanRows = GetKamokuZanDataRow(genkinKamokuData, KamokuZanData(0))
                Else
                    genkinZanRows = GetKamokuZanDataRow(genkinKamokuData, KamokuZanData(1))
                End If
                ' An empty array makes GetZengetsuKurikoshi loop zero times, so row 1 comes out as
                ' 0 instead of failing on Nothing.
                If genkinZanRows Is Nothing Then
                    genkinZanRows = New CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() {}
                End If
                ' The printed era, year and month come from the end date of the slot.
                Dim wareki As JapaneseEra = dtUtil.ToJapaneseEra(shoriKikanTo(i))

                ' New arrays are created for each slot, so no amount carries from one month into
                ' the next. Rows that GetMeisaiKingaku does not set, such as bill rows 26 to 33,
                ' stay 0.
                Dim gen(MeisaiKomokuCount) As Decimal
                Dim tegata(MeisaiKomokuCount) As Decimal
                GetMeisaiKingaku(i, genkinZanRows, kessankuburi, gen, tegata)

                For komokuNumber As Integer = 1 To MeisaiKomokuCount
                    ' 半期計は当月から5ヶ月前まで、年計は11ヶ月前まで
                    If i < 6 Then
                        genGokei(0, komokuNumber) += gen(komokuNumber)
                        tegataGokei(0, komokuNumber) += tegata(komokuNumber)
                    End If
                    genGokei(1, komokuNumber) += gen(komokuNumber)
                    tegataGokei(1, komokuNumber) += tegata(komokuNumber)

                    If i < 6 Then
                        Dim meisaiRow As CZaiShikinguriJikokinyu1MeisaiData.C_ZaiShikinguriJikokinyu1MeisaiRow = shikinguriJikokinyu1MeisaiDs.C_ZaiShikinguriJikokinyu1Meisai.NewC_ZaiShikinguriJikokinyu1MeisaiRow
                        meisaiRow.KomokuNumber = komokuNumber
                        ' Slot 0 goes to column 6 and slot 5 to column 1, so the newest month is
                        ' rightmost.
                        meisaiRow.RetsuKbn = 6 - i
                        meisaiRow.Era = wareki.Era
                        meisaiRow.Nen = wareki.Year
                        meisaiRow.Tsuki = wareki.Month
                        SetMeisaiKingaku(meisaiRow, gen(komokuNumber), tegata(komokuNumber))
                        shikinguriJikokinyu1MeisaiDs.C_ZaiShikinguriJikokinyu1Meisai.AddC_ZaiShikinguriJikokinyu1MeisaiRow(meisaiRow)
                    End If
                Next

                ' 繰越額に金額があれば出力対象
                If gen(26) <> 0 OrElse tegata(26) <> 0 OrElse gen(33) <> 0 OrElse tegata(33) <> 0 Then
                    ' The flag is only ever set to True here. A month with nothing carried does
                    ' not clear a flag that an earlier month set.
                    isOutputDataFlg = True
                End If

            ElseIf i < 6 Then
                ' 無効な月も全行を出す（年月・金額なし）
                For komokuNumber As Integer = 1 To MeisaiKomokuCount
                    ' Invalid slots 0 to 5 still get all 33 rows, so the six month columns are
                    ' always complete. Invalid slots 6 to 11 write nothing and add nothing to the
                    ' totals.
                    Dim meisaiRow As CZaiShikinguriJikokinyu1MeisaiData.C_ZaiShikinguriJikokinyu1MeisaiRow = shikinguriJikokinyu1MeisaiDs.C_ZaiShikinguriJikokinyu1Meisai.NewC_ZaiShikinguriJikokinyu1MeisaiRow
                    meisaiRow.KomokuNumber = komokuNumber
                    meisaiRow.RetsuKbn = 6 - i
                    meisaiRow.Era = String.Empty
                    meisaiRow.SetNenNull()
                    meisaiRow.SetTsukiNull()
                    meisaiRow.SetGenYokinNull()
                    meisaiRow.SetTegataNull()
                    shikinguriJikokinyu1MeisaiDs.C_ZaiShikinguriJikokinyu1Meisai.AddC_ZaiShikinguriJikokinyu1MeisaiRow(meisaiRow)
                Next
            End If
        Next

        '合計行（列7:半期計、列8:年計）
        For g As Integer = 0 To 1
            ' Only valid slots are counted. With g = 0 the range is slots 0 to 5, and with g = 1
            ' it is slots 0 to 11, matching the ranges summed above.
            Dim monthCount As Integer = 0
            For i As Integer = 0 To If(g = 0, 5, 11)
                If shoriYukoKbn(i) Then monthCount += 1
            Next

            Dim gen(MeisaiKomokuCount) As Decimal
            Dim tegata(MeisaiKomokuCount) As Decimal
            For komokuNumber As Integer = 1 To MeisaiKomokuCount
                gen(komokuNumber) = genGokei(g, komokuNumber)
                tegata(komokuNumber) = tegataGokei(g, komokuNumber)
            Next
            ' 残高の行（前月末残高、収支差額、繰越額）は月平均
            If monthCount <> 0 Then
                ' Rows 1, 20, 26 and 33 are balances, so summing them over months would overstate
                ' them. They are divided by the number of valid months instead. For example, a sum
                ' of 900 over 3 valid months gives 300. When monthCount is 0, no slot added
                ' anything and the sums are all 0.
                For Each komokuNumber As Integer In New Integer() {1, 20, 26, 33}
                    gen(komokuNumber) = Math.RoundDown(gen(komokuNumber) / monthCount, 0)
                    tegata(komokuNumber) = Math.RoundDown(tegata(komokuNumber) / monthCount, 0)
                Next
            End If
            ' 割合の行は合計額から求める
            SetWariai(gen, tegata, 8, gen(7), tegata(7))
            ' The ratios are recomputed from the summed rows 7 and 18, because adding six monthly
            ' percentages together would give values near 600.
            SetWariai(gen, tegata, 19, gen(18), tegata(18))

            For komokuNumber As Integer = 1 To MeisaiKomokuCount
                Dim meisaiRow As CZaiShikinguriJikokinyu1MeisaiData.C_ZaiShikinguriJikokinyu1MeisaiRow = shikinguriJikokinyu1MeisaiDs.C_ZaiShikinguriJikokinyu1Meisai.NewC_ZaiShikinguriJikokinyu1MeisaiRow
                meisaiRow.KomokuNumber = komokuNumber
                ' g = 0 writes column 7 (half-year) and g = 1 writes column 8 (full-year).
                meisaiRow.RetsuKbn = 7 + g
                meisaiRow.Era = String.Empty
                meisaiRow.SetNenNull()
                meisaiRow.SetTsukiNull()
                SetMeisaiKingaku(meisaiRow, gen(komokuNumber), tegata(komokuNumber))
                shikinguriJikokinyu1MeisaiDs.C_ZaiShikinguriJikokinyu1Meisai.AddC_ZaiShikinguriJikokinyu1MeisaiRow(meisaiRow)
            Next
        Next

        Return shikinguriJikokinyu1MeisaiDs
    End Function

    ''' <summary>
    ''' 金額をセットする（割合の行8、19はそのまま、その他は千円単位切捨て）
    ''' </summary>
    Private Sub SetMeisaiKingaku(ByVal meisaiRow As CZaiShikinguriJikokinyu1MeisaiData.C_ZaiShikinguriJikokinyu1MeisaiRow, ByVal gen As Decimal, ByVal tegata As Decimal)
        ' Rows 8 and 19 already hold percentages from SetWariai and are stored unchanged.
        If meisaiRow.KomokuNumber = 8 OrElse meisaiRow.KomokuNumber = 19 Then
            meisaiRow.GenYokin = gen
            meisaiRow.Tegata = tegata
        Else
            ' Every other row is in yen and is divided by 1000 for the thousands-of-yen sheet. For
            ' example, 1,234,567 becomes 1,234.567 before RoundDown to 0 digits.
            meisaiRow.GenYokin = Math.RoundDown(gen / 1000, 0)
            meisaiRow.Tegata = Math.RoundDown(tegata / 1000, 0)
        End If
    End Sub

    ''' <summary>
    ''' 現預金と手形の割合（小数2桁切捨て、合計0の時は0）
    ''' </summary>
    Private Sub SetWariai(ByVal gen() As Decimal, ByVal tegata() As Decimal, ByVal komokuNumber As Integer, ByVal genKingaku As Decimal, ByVal tegataKingaku As Decimal)
        Dim wariaiKei As Decimal = genKingaku + tegataKingaku
        ' A zero combined total would make the division fail, so both shares are set to 0 instead.
        If wariaiKei = 0 Then
            gen(komokuNumber) = 0
            tegata(komokuNumber) = 0
        Else
            ' Each share is taken of the combined total. With cash 750 and bills 250, the results
            ' are 75 and 25.
            gen(komokuNumber) = Math.RoundDown(genKingaku / wariaiKei * 100, 2)
            tegata(komokuNumber) = Math.RoundDown(tegataKingaku / wariaiKei * 100, 2)
        End If
    End Sub

    ''' <summary>
    ''' 資金繰りマスタの実績（決算月13は12月と13月の合計）
    ''' </summary>
    Private Function Jisseki(ByVal row As ZaiShikinGuriData.M_ZaiShikinGuriRow, ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        ' The same month rule as the Get*Gokei totals applies here. Month 13 stands for the
        ' combined period and reads months 12 and 13 together.
        If shoriTsukisu(tsukiCount) <> 13 Then
            Return NullReplace.NDec(row("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan))
        Else
            Return NullReplace.NDec(row("ShikinGuriJisseki12" & kessan)) + NullReplace.NDec(row("ShikinGuriJisseki13" & kessan))
        End If
    End Function

    ''' <summary>
    ''' 1ヶ月分の明細金額（円、割合は％）を行番号1〜33に求める
    ''' </summary>
    Private Sub GetMeisaiKingaku(ByVal tsukiCount As Integer, ByVal genkinZanRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), ByVal kessan As String, _
                                 ByVal gen() As Decimal, ByVal tegata() As Decimal)
        Dim i As Integer = tsukiCount
        Dim k As String = kessan

        '前月末残高
        gen(1) = GetZengetsuKurikoshi(i, genkinZanRows, k)
        ' Rows 2 to 33 follow the sheet's row numbers, and for most rows the cash value comes from
        ' the code ending in 1 and the bill value from the code ending in 2. Bill row 1 is never
        ' set and stays 0.
        gen(2) = Jisseki(shikinguriDataRow011, i, k)
        tegata(2) = Jisseki(shikinguriDataRow012, i, k)
        ' Code 252 is added into cash row 3 here and into cash row 11 further down.
        gen(3) = Jisseki(shikinguriDataRow021, i, k) + Jisseki(shikinguriDataRow252, i, k)
        tegata(3) = Jisseki(shikinguriDataRow022, i, k)
        gen(4) = Jisseki(shikinguriDataRow031, i, k)
        tegata(4) = Jisseki(shikinguriDataRow032, i, k)
        gen(5) = Jisseki(shikinguriDataRow041, i, k)
        tegata(5) = Jisseki(shikinguriDataRow042, i, k)
        ' Row 6 is what remains of code 051 after the codes shown in rows 2 to 5 and codes 251 to
        ' 291. With 051 = 1000, 011 = 200, 021 = 100 and the rest 0, the result is 700.
        gen(6) = Jisseki(shikinguriDataRow051, i, k) _
                 - (Jisseki(shikinguriDataRow011, i, k) + Jisseki(shikinguriDataRow021, i, k) + Jisseki(shikinguriDataRow031, i, k) + Jisseki(shikinguriDataRow041, i, k) _
                    + Jisseki(shikinguriDataRow251, i, k) + Jisseki(shikinguriDataRow261, i, k) + Jisseki(shikinguriDataRow271, i, k) + Jisseki(shikinguriDataRow281, i, k) + Jisseki(shikinguriDataRow291, i, k))
        ' The bill residual takes away only the four bill codes shown in rows 2 to 5.
        tegata(6) = Jisseki(shikinguriDataRow052, i, k) _
                 - (Jisseki(shikinguriDataRow012, i, k) + Jisseki(shikinguriDataRow022, i, k) + Jisseki(shikinguriDataRow032, i, k) + Jisseki(shikinguriDataRow042, i, k))
        '資金の流入額
        gen(7) = GetShunyuGokeiGenYokin(i, k)
        tegata(7) = GetShunyuGokeiTegata(i, k)
        ' The ratio row can only be set after rows 7 have been filled for both cash and bills.
        SetWariai(gen, tegata, 8, gen(7), tegata(7))
        gen(9) = Jisseki(shikinguriDataRow061, i, k)
        tegata(9) = Jisseki(shikinguriDataRow062, i, k)
        gen(10) = Jisseki(shikinguriDataRow071, i, k)
        tegata(10) = Jisseki(shikinguriDataRow072, i, k)
        gen(11) = Jisseki(shikinguriDataRow081, i, k) + Jisseki(shikinguriDataRow252, i, k)
        tegata(11) = Jisseki(shikinguriDataRow082, i, k)
        gen(12) = Jisseki(shikinguriDataRow091, i, k)
        tegata(12) = Jisseki(shikinguriDataRow092, i, k)
        gen(13) = Jisseki(shikinguriDataRow101, i, k) + Jisseki(shikinguriDataRow111, i, k) + Jisseki(shikinguriDataRow121, i, k)
        tegata(13) = Jisseki(shikinguriDataRow102, i, k) + Jisseki(shikinguriDataRow112, i, k) + Jisseki(shikinguriDataRow122, i, k)
        gen(14) = Jisseki(shikinguriDataRow131, i, k) - Jisseki(shikinguriDataRow161, i, k)
        tegata(14) = Jisseki(shikinguriDataRow132, i, k) - Jisseki(shikinguriDataRow162, i, k)
        gen(15) = Jisseki(shikinguriDataRow141, i, k) - Jisseki(shikinguriDataRow171, i, k)
        tegata(15) = Jisseki(shikinguriDataRow142, i, k) - Jisseki(shikinguriDataRow172, i, k)
        gen(16) = Jisseki(shikinguriDataRow161, i, k) + Jisseki(shikinguriDataRow171, i, k) + Jisseki(shikinguriDataRow181, i, k)
        tegata(16) = Jisseki(shikinguriDataRow162, i, k) + Jisseki(shikinguriDataRow172, i, k) + Jisseki(shikinguriDataRow182, i, k)
        ' Row 17 is the residual of code 191 after every cash payment code listed in rows 9 to 16
        ' and 21 to 24.
        gen(17) = Jisseki(shikinguriDataRow191, i, k) _
                  - (Jisseki(shikinguriDataRow061, i, k) + Jisseki(shikinguriDataRow071, i, k) + Jisseki(shikinguriDataRow081, i, k) + Jisseki(shikinguriDataRow091, i, k) _
                     + Jisseki(shikinguriDataRow101, i, k) + Jisseki(shikinguriDataRow111, i, k) + Jisseki(shikinguriDataRow121, i, k) + Jisseki(shikinguriDataRow131, i, k) _
                     + Jisseki(shikinguriDataRow141, i, k) + Jisseki(shikinguriDataRow181, i, k) + Jisseki(shikinguriDataRow201, i, k) + Jisseki(shikinguriDataRow211, i, k) _
                     + Jisseki(shikinguriDataRow221, i, k) + Jisseki(shikinguriDataRow231, i, k) + Jisseki(shikinguriDataRow241, i, k))
        ' The bill residual subtracts 031 and 362 in addition to the bill payment codes.
        tegata(17) = Jisseki(shikinguriDataRow192, i, k) _
                  - (Jisseki(shikinguriDataRow031, i, k) + Jisseki(shikinguriDataRow062, i, k) + Jisseki(shikinguriDataRow072, i, k) + Jisseki(shikinguriDataRow082, i, k) _
                     + Jisseki(shikinguriDataRow092, i, k) + Jisseki(shikinguriDataRow102, i, k) + Jisseki(shikinguriDataRow112, i, k) + Jisseki(shikinguriDataRow122, i, k) _
                     + Jisseki(shikinguriDataRow132, i, k) + Jisseki(shikinguriDataRow142, i, k) + Jisseki(shikinguriDataRow182, i, k) + Jisseki(shikinguriDataRow202, i, k) _
                     + Jisseki(shikinguriDataRow212, i, k) + Jisseki(shikinguriDataRow222, i, k) + Jisseki(shikinguriDataRow232, i, k) + Jisseki(shikinguriDataRow242, i, k) _
                     + Jisseki(shikinguriDataRow362, i, k))
        '資金の流出額
        gen(18) = GetShishutsuGokeiGenYokin(i, k)
        tegata(18) = GetShishutsuGokeiTegata(i, k)
        ' As with row 8, this follows rows 18 so the ratio reads the totals just computed.
        SetWariai(gen, tegata, 19, gen(18), tegata(18))
        '資金の流入額と流出額の差額
        gen(20) = GetShunyuShishutsuKeisanGenYokin(i, genkinZanRows, k)
        tegata(20) = GetShunyuShishutsuKeisanTegata()
        gen(21) = Jisseki(shikinguriDataRow201, i, k)
        tegata(21) = Jisseki(shikinguriDataRow202, i, k) + Jisseki(shikinguriDataRow272, i, k)
        gen(22) = Jisseki(shikinguriDataRow211, i, k)
        tegata(22) = Jisseki(shikinguriDataRow212, i, k)
        gen(23) = Jisseki(shikinguriDataRow221, i, k) + Jisseki(shikinguriDataRow231, i, k)
        tegata(23) = Jisseki(shikinguriDataRow222, i, k) + Jisseki(shikinguriDataRow232, i, k)
        gen(24) = Jisseki(shikinguriDataRow241, i, k)
        tegata(24) = Jisseki(shikinguriDataRow242, i, k) + Jisseki(shikinguriDataRow302, i, k)
        gen(25) = GetKakuchoShishutsuGokeiGenYokin(i, k)
        tegata(25) = GetKakuchoShishutsuGokeiTegata(i, k)
        '繰り越し額
        gen(26) = gen(20) - gen(25)
        gen(27) = Jisseki(shikinguriDataRow251, i, k)
        gen(28) = Jisseki(shikinguriDataRow261, i, k)
        gen(29) = Jisseki(shikinguriDataRow271, i, k)
        ' Row 30 takes code 291 and row 31 takes code 281, so their order differs from the code
        ' order.
        gen(30) = Jisseki(shikinguriDataRow291, i, k)
        gen(31) = Jisseki(shikinguriDataRow281, i, k)
        gen(32) = gen(27) + gen(28) + gen(29) + gen(30) + gen(31)
        '次期への繰り越し額
        gen(33) = gen(26) + gen(32)
    End Sub

#End Region

End Class
