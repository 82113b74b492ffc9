' Builds figures for the management survey output from balance and cash-flow data that other parts
' of the class have already loaded into shared fields. One part looks up a cash-flow amount for
' each listed cash-flow code and processing month in the M_ZaiShikinGuri table, and stores each
' amount in a class field named after its code. Month 13 there means the month-12 column plus the
' settlement column. The other part appends thirteen balance sheet rows, numbered 1 to 13, to a
' detail table. Each row gets an amount in thousands, a percentage of the current-period
' tokiFusaijunsisan total, and a change from the prior period's month-13 balance. The toki/zenki
' summary datasets and the kessanAriNashi column suffix must be set before
' SetKeieiTaishakuTaishoMeisai runs, because it reads them directly.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region " [クラス名]  ZaiKbKeieiNaiyoShirabeOutputCreateLogic "

#Region " 経営指標のセット "

    ''' <summary>
    ''' Runs one lookup per listed code, in the order written, and assigns each result to the class
    ''' field carrying the same code number. Those fields therefore hold values for this month only
    ''' after this call, and every call overwrites them. Each lookup gets the same month and flag,
    ''' so all fields describe one month and one settlement choice.
    ''' </summary>
    Private Sub CalcShikinGuriCode(ByVal shikinGuri As ZaiShikinGuriData, ByVal shoritsuki As Integer, _
                              ByVal kbKeieiShirabeKessanShiwakeKbn As Boolean)

        ' 011:現金
        shikinguri011 = Me.SelectShikinGuriCode(shikinGuri, "011", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' -- 011:現金   
        shikinguri011 = Me.SelectShikinGuriCode(shikinGuri, "011", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 012:当座預金
        shikinguri012 = Me.SelectShikinGuriCode(shikinGuri, "012", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 021:受取手形      
        shikinguri021 = Me.SelectShikinGuriCode(shikinGuri, "021", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 022:売掛金
        shikinguri022 = Me.SelectShikinGuriCode(shikinGuri, "022", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 031:商品
        shikinguri031 = Me.SelectShikinGuriCode(shikinGuri, "031", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 032:商品引当金
        shikinguri032 = Me.SelectShikinGuriCode(shikinGuri, "032", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 041:短期貸付金
        shikinguri041 = Me.SelectShikinGuriCode(shikinGuri, "041", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 042:短期貸倒引当金
        shikinguri042 = Me.SelectShikinGuriCode(shikinGuri, "042", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' Code 051 is read like the others; as with every code here, its field becomes 0 when no
        ' KiKbn 1 row carries that code.
        shikinguri051 = Me.SelectShikinGuriCode(shikinGuri, "051", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 052:短期貸倒引当金
        shikinguri052 = Me.SelectShikinGuriCode(shikinGuri, "052", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 061:未収金
        shikinguri061 = Me.SelectShikinGuriCode(shikinGuri, "061", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 062:未収金引当金
        shikinguri062 = Me.SelectShikinGuriCode(shikinGuri, "062", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 071:仮払消費税等     
        shikinguri071 = Me.SelectShikinGuriCode(shikinGuri, "071", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 072:仮払消費税等引当金
        shikinguri072 = Me.SelectShikinGuriCode(shikinGuri, "072", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 081:前払金      
        shikinguri081 = Me.SelectShikinGuriCode(shikinGuri, "081", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 082:前払金引当金
        shikinguri082 = Me.SelectShikinGuriCode(shikinGuri, "082", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 091:立替金     
        shikinguri091 = Me.SelectShikinGuriCode(shikinGuri, "091", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 092:立替金引当金
        shikinguri092 = Me.SelectShikinGuriCode(shikinGuri, "092", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 101:前渡金      
        shikinguri101 = Me.SelectShikinGuriCode(shikinGuri, "101", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 102:前渡金引当金
        shikinguri102 = Me.SelectShikinGuriCode(shikinGuri, "102", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 111:有価証券   
        shikinguri111 = Me.SelectShikinGuriCode(shikinGuri, "111", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 112:有価証券引当金
        shikinguri112 = Me.SelectShikinGuriCode(shikinGuri, "112", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 121:保証金     
        shikinguri121 = Me.SelectShikinGuriCode(shikinGuri, "121", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 122:保証金引当金
        shikinguri122 = Me.SelectShikinGuriCode(shikinGuri, "122", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 131:建物
        shikinguri131 = Me.SelectShikinGuriCode(shikinGuri, "131", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 132:建物減価償却引当金
        shikinguri132 = Me.SelectShikinGuriCode(shikinGuri, "132", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 141:土地
        shikinguri141 = Me.SelectShikinGuriCode(shikinGuri, "141", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 142:土地
        shikinguri142 = Me.SelectShikinGuriCode(shikinGuri, "142", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 161:投資有価証券
        shikinguri161 = Me.SelectShikinGuriCode(shikinGuri, "161", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 162:投資有価証券引当金
        shikinguri162 = Me.SelectShikinGuriCode(shikinGuri, "162", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 171:長期未収金
        shikinguri171 = Me.SelectShikinGuriCode(shikinGuri, "171", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 172:長期未収金引当金
        shikinguri172 = Me.SelectShikinGuriCode(shikinGuri, "172", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 181:長期貸付金
        shikinguri181 = Me.SelectShikinGuriCode(shikinGuri, "181", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 182:長期貸付金引当金
        shikinguri182 = Me.SelectShikinGuriCode(shikinGuri, "182", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 191:土地貸付金
        shikinguri191 = Me.SelectShikinGuriCode(shikinGuri, "191", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 192:土地貸付金引当金
        shikinguri192 = Me.SelectShikinGuriCode(shikinGuri, "192", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 201:買掛金
        shikinguri201 = Me.SelectShikinGuriCode(shikinGuri, "201", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 202:買掛金
        shikinguri202 = Me.SelectShikinGuriCode(shikinGuri, "202", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 211:支払手形
        shikinguri211 = Me.SelectShikinGuriCode(shikinGuri, "211", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 212:支払手形
        shikinguri212 = Me.SelectShikinGuriCode(shikinGuri, "212", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 221:短期借入金
        shikinguri221 = Me.SelectShikinGuriCode(shikinGuri, "221", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 222:短期借入金
        shikinguri222 = Me.SelectShikinGuriCode(shikinGuri, "222", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 231:未払金
        shikinguri231 = Me.SelectShikinGuriCode(shikinGuri, "231", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 232:未払金
        shikinguri232 = Me.SelectShikinGuriCode(shikinGuri, "232", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 241:未払費用
        shikinguri241 = Me.SelectShikinGuriCode(shikinGuri, "241", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 242:未払費用
        shikinguri242 = Me.SelectShikinGuriCode(shikinGuri, "242", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 251:仮受金
        shikinguri251 = Me.SelectShikinGuriCode(shikinGuri, "251", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 252:仮受金
        shikinguri252 = Me.SelectShikinGuriCode(shikinGuri, "252", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 261:仮受消費税等
        shikinguri261 = Me.SelectShikinGuriCode(shikinGuri, "261", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 262:仮受消費税等
        shikinguri262 = Me.SelectShikinGuriCode(shikinGuri, "262", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 271:預り金
        shikinguri271 = Me.SelectShikinGuriCode(shikinGuri, "271", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 272:預り金
        shikinguri272 = Me.SelectShikinGuriCode(shikinGuri, "272", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 281:短期入居者預り金
        shikinguri281 = Me.SelectShikinGuriCode(shikinGuri, "281", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 291:前受金
        shikinguri291 = Me.SelectShikinGuriCode(shikinGuri, "291", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 302:長期預り敷金((入居者))
        shikinguri302 = Me.SelectShikinGuriCode(shikinGuri, "302", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 312:長期預り保証金
        shikinguri312 = Me.SelectShikinGuriCode(shikinGuri, "312", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 322:長期未払金
        shikinguri322 = Me.SelectShikinGuriCode(shikinGuri, "322", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 332:長期借入金
        shikinguri332 = Me.SelectShikinGuriCode(shikinGuri, "332", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 342:土地貸付未払金
        shikinguri342 = Me.SelectShikinGuriCode(shikinGuri, "342", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)
        ' 362:長期預り敷金((土地貸付))
        shikinguri362 = Me.SelectShikinGuriCode(shikinGuri, "362", shoritsuki, kbKeieiShirabeKessanShiwakeKbn)

    End Sub

    ''' --------------------------------------------------
    ''' <summary>
    ''' 資金繰りデータのコードより該当月の金額を取得
    ''' </summary>
    ''' <param name="shikinGuri">資金繰りデータ</param>
    ''' <param name="shikinGuriCode">資金繰りコード</param>
    ''' <param name="shoritsuki">処理月</param>
    ''' <param name="kbKeieiShirabeKessanShiwakeKbn">法人経営調査決算仕分け状況区分</param>
    ''' <returns>-</returns>
    ''' <remarks>
    ''' -
    ''' </remarks>
    ''' --------------------------------------------------
    Private Function SelectShikinGuriCode(ByVal shikinGuri As ZaiShikinGuriData, ByVal shikinGuriCode As String, ByVal shoritsuki As Integer, _
                                          ByVal kbKeieiShirabeKessanShiwakeKbn As Boolean) As Decimal

        ' 該当するデータ行を取得
        Dim rows() As ZaiShikinGuriData.M_ZaiShikinGuriRow
        ' The code string is appended to the DataTable.Select filter without quotes. Only rows
        ' with KiKbn 1 are considered, and when several rows match, only the first one, rows(0),
        ' is read below.
        rows = CType(shikinGuri.M_ZaiShikinGuri.Select("KiKbn = 1 AND ShikinGuriCode = " & shikinGuriCode), _
                     ZaiShikinGuriData.M_ZaiShikinGuriRow())

        ' 行が存在しない場合
        If rows.Length = 0 Then
            ' A missing code yields 0 rather than an error, so absent codes contribute nothing.
            ' Otherwise the column is chosen by month. For months other than 13 the name is
            ' "ShikinGuriJisseki" plus the month number, with "KessanNashi" appended when the flag
            ' is False; for example, month 4 with False reads ShikinGuriJisseki4KessanNashi. For
            ' month 13 the month-12 and month-13 columns of the chosen family are summed; for
            ' example, 100 in ShikinGuriJisseki12 plus 20 in ShikinGuriJisseki13 gives 120 when
            ' the flag is True.
            Return 0
        End If

        ' 決算月以外の場合
        If shoritsuki <> 13 Then

            ' 法人経営調査決算仕分け状況区分がFalseの場合
            If kbKeieiShirabeKessanShiwakeKbn = False Then

                ' 該当する月の金額を返す
                Return NDec(rows(0)("ShikinGuriJisseki" & shoritsuki.ToString & "KessanNashi"))

            Else

                ' 該当する月の金額を返す
                Return NDec(rows(0)("ShikinGuriJisseki" & shoritsuki.ToString))

            End If

        Else

            ' 法人経営調査決算仕分け状況区分がFalseの場合
            If kbKeieiShirabeKessanShiwakeKbn = False Then

                ' 12月 + 決算を返す
                Return rows(0).ShikinGuriJisseki12KessanNashi + rows(0).ShikinGuriJisseki13KessanNashi

            Else

                ' 12月 + 決算を返す
                Return rows(0).ShikinGuriJisseki12 + rows(0).ShikinGuriJisseki13

            End If

        End If

    End Function

#End Region

#Region " 経営指標　貸借対照表の作成 "

    ''' <summary>
    ''' Appends thirteen rows to the detail table without clearing it first. Each item's
    ''' current-period value is read from column "Zandaka" + shoriTsuki + kessanAriNashi, while the
    ''' prior-period value is always read from the month-13 column. The closing loop then scales
    ''' every row in the table, including any that were already in it.
    ''' </summary>
    Private Sub SetKeieiTaishakuTaishoMeisai(ByVal taishakuTaishoMeisai As CZaiKeieiTaishakuTaishoMeisaiData, _
                                ByVal shoriTsuki As Integer)

        ' Reused for every item: a new row is created, filled and added before the variable is
        ' assigned the next new row.
        Dim row As CZaiKeieiTaishakuTaishoMeisaiData.C_ZaiKeieiTaishakuTaishoMeisaiRow

        '-- 1.
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        ' Item 1 comes from a KamokuZandakaAndKoteihi table rather than a summary total row, so
        ' the helper that takes summary rows cannot be used. The same three formulas are therefore
        ' written out inline here.
        row.KomokuNumber = 1
        ' Dividing by 1000 stores the amount in thousands; a balance of 3,456,789 becomes 3456.789
        ' before the closing loop adjusts its decimals.
        row.Kingaku = NDec(tokiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / 1000
        ' The share is computed only when the current-period total table has a row and that row's
        ' value for this month is nonzero. Otherwise Koseihi is left unassigned, which avoids a
        ' division by zero.
        If tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If NDec(tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) <> _
                0 Then
                ' The ratio divides the unscaled balances, so the division by 1000 above does not
                ' affect it; for example, 3,000,000 over a total of 12,000,000, times 100, gives
                ' 25.
                row.Koseihi = NDec(tokiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / _
                                NDec(tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) * 100
            End If
        End If
        ' The change amount depends on the prior-period total table. If that table has no row,
        ' Zogen is never assigned for this item.
        If zenkiFusaijunsisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            ' The zero test is made on the prior-period total, not on item 1's own prior balance;
            ' a zero total forces Zogen to 0 even when item 1 itself changed.
            If NDec(zenkiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0).Item("Zandaka13" & kessanAriNashi)) = 0 Then
                row.Zogen = 0
            Else
                ' If no prior-period item-1 row exists, Zogen stays as created. Otherwise it is
                ' the current month minus the prior month 13, in thousands; for example, 3,000,000
                ' and 2,500,000 give 500.
                If zenkiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi.Count <> 0 Then
                    row.Zogen = (NDec(tokiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) - _
                                NDec(zenkiRangeTozashisan.C_ZaiKamokuZandakaAndKoteihi(0).Item("Zandaka13" & kessanAriNashi))) / 1000
                End If
            End If
        End If
        ' The row is added whichever values were set, so the item numbers stay in order from 1 to
        ' 13.
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 2.棚卸商品
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        ' From item 2 on, each item follows one pattern: check the current-period table, pass the
        ' prior row if there is one, then add the row.
        row.KomokuNumber = 2
        ' If the current-period inventory table is empty, no calculation runs and the row is added
        ' with only KomokuNumber set.
        If tokiTanaoroshiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiTanaoroshiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiTanaoroshiShisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiTanaoroshiShisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                ' Passing Nothing as the prior row lets the helper fill Kingaku and Koseihi while
                ' leaving the change amount unassigned.
                CalcKeieiTaishakuTaishoMeisai(row, tokiTanaoroshiShisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 3.流動資産
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 3
        ' Current assets use the same pattern; the prior-period row is optional, but the
        ' current-period row is required for any figure.
        If tokiRyudoShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiRyudoShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiRyudoShisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiRyudoShisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiRyudoShisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 4.固定資産
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 4
        ' Fixed assets are divided by the same current total as every other item, so the shares of
        ' items 1 to 5 are all measured against one base.
        If tokiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiKoteiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiKoteiShisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiKoteiShisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiKoteiShisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 5.繰延資産
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 5
        If tokiKurinobeShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiKurinobeShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiKurinobeShisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiKurinobeShisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiKurinobeShisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 6.資産　合計
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 6
        ' The asset total, item 6, is taken from its own summary table rather than added up from
        ' items 1 to 5 here.
        If tokiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiShisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiShisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiShisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 7.流動負債
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 7
        ' Liabilities begin here. Their shares also use the tokiFusaijunsisan total, so assets and
        ' liabilities are expressed as percentages of the same figure.
        If tokiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiRyudoFusai.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiRyudoFusai.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiRyudoFusai.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 8.固定負債
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 8
        If tokiKoteiFusai.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiKoteiFusai.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiKoteiFusai.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiKoteiFusai.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiKoteiFusai.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 9.負債合計
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 9
        ' The liabilities total, item 9, is read from its own table and is not summed from items 7
        ' and 8 in this method.
        If tokiFusai.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiFusai.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiFusai.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiFusai.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiFusai.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 10.資本金
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 10
        ' Capital, item 10, uses the tokishihonkin and zenkishihonkin tables; VB names are
        ' case-insensitive, so the lowercase spelling resolves to the class fields of that name.
        If tokishihonkin.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkishihonkin.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokishihonkin.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkishihonkin.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokishihonkin.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 11.その他純資産
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 11
        If tokiSonotaJunShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiSonotaJunShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiSonotaJunShisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiSonotaJunShisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiSonotaJunShisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 12.純資産　合計
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 12
        ' The net assets total, item 12, follows the same pattern as the other totals.
        If tokiJunShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If zenkiJunShisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiJunShisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiJunShisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiJunShisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '-- 13.負債・純資産
        row = taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.NewC_ZaiKeieiTaishakuTaishoMeisaiRow
        row.KomokuNumber = 13
        ' Item 13 is the same table every share divides by, so whenever its value is nonzero its
        ' own Koseihi works out to exactly 100.
        If tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            ' Kingaku is taken from the same column the helper reads, so the value the helper
            ' writes matches this one.
            row.Kingaku = NDec(tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / 1000
            If zenkiFusaijunsisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                CalcKeieiTaishakuTaishoMeisai(row, tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0), _
                                                zenkiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0), shoriTsuki)
            Else
                CalcKeieiTaishakuTaishoMeisai(row, tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0), Nothing, shoriTsuki)
            End If
        End If
        ' Adding the last row before the loop below ensures all thirteen rows are scaled in one
        ' pass.
        taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.AddC_ZaiKeieiTaishakuTaishoMeisaiRow(row)

        '単位合わせ
        For i As Integer = 0 To taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai.Count - 1
            ' 小数点の調整
            taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i).Kingaku = Math.RoundDown(taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i).Kingaku, 0)
            ' Koseihi is passed through Math.RoundDown with 2 digits, while Kingaku and Zogen use
            ' 0 digits, so shares keep two decimal places and amounts become whole thousands.
            taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i).Koseihi = Math.RoundDown(taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i).Koseihi, 2)
            ' Zogen, like Kingaku, is expressed in thousands, so both use the same 0-digit
            ' setting.
            taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i).Zogen = Math.RoundDown(taishakuTaishoMeisai.C_ZaiKeieiTaishakuTaishoMeisai(i).Zogen, 0)
        Next

    End Sub

    ''' <summary>
    ''' Shared calculation for items 2 to 13. It takes the output row, the current-period summary
    ''' row, an optional prior-period row and the month, and writes Kingaku, Koseihi and Zogen into
    ''' the output row. It also reads the class fields tokiFusaijunsisan, zenkiFusaijunsisan and
    ''' kessanAriNashi, and the current-period row must not be Nothing.
    ''' </summary>
    Private Sub CalcKeieiTaishakuTaishoMeisai(ByVal rowKeieiTaishakuTaishoMeisai As CZaiKeieiTaishakuTaishoMeisaiData.C_ZaiKeieiTaishakuTaishoMeisaiRow, _
                                            ByVal tokiGokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                            ByVal zenkiGokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                            ByVal shoriTsuki As Integer)

        ' The month's balance is divided by 1000 so it is stored in thousands, matching item 1.
        rowKeieiTaishakuTaishoMeisai.Kingaku = NDec(tokiGokeiKamokuZandakaRow.Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / 1000
        ' The share is skipped when the current total table is empty or its value for this month
        ' is zero, so Koseihi then stays unassigned.
        If tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If NDec(tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) <> _
               0 Then
                rowKeieiTaishakuTaishoMeisai.Koseihi = NDec(tokiGokeiKamokuZandakaRow.Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / _
                                NDec(tokiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0).Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) * 100
            End If
        End If
        ' Zogen is decided only when the prior-period total table has a row, and it becomes 0 when
        ' that total's month-13 value is zero.
        If zenkiFusaijunsisan.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If NDec(zenkiFusaijunsisan.C_ZaiGokeiKamokuZandaka(0).Item("Zandaka13" & kessanAriNashi)) = 0 Then
                rowKeieiTaishakuTaishoMeisai.Zogen = 0
            Else
                ' Without a prior row, Zogen is left unassigned. Otherwise it is the current month
                ' minus the prior month 13, divided by 1000; for example, 8,000,000 now against
                ' 7,250,000 then gives 750.
                If Not zenkiGokeiKamokuZandakaRow Is Nothing Then
                    rowKeieiTaishakuTaishoMeisai.Zogen = (NDec(tokiGokeiKamokuZandakaRow.Item("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) - _
                                                        NDec(zenkiGokeiKamokuZandakaRow.Item("Zandaka13" & kessanAriNashi))) / 1000
                End If
            End If
        End If
    End Sub

#End Region

#End Region

End Class
