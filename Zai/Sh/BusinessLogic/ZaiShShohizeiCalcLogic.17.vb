' Chooses a consumption-tax calculation-formula number and fills the output rows of the
' simplified-taxation and attachment forms from earlier calculation results. Two functions read
' the business-classification result table and return a formula number. One uses the applied
' deduction-method code and the pair of business categories, and can return 0 when nothing
' matches. The other picks the largest tax amount among the result columns and returns a value
' from 20 to 36. The transfer methods each write into the first row of a target DataTable, either
' by summing per-rate totals through TotalShohizeiDenpyoCalc or by copying columns through a
' destination-to-source name map with CopyRowData. Each transfer ends with AcceptChanges, so its
' writes are no longer reported as pending changes.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "定数定義"

#End Region

#Region "メンバー変数定義"

#End Region

#Region "2-5-4-1及び2-5-4-2 消費税及び地方消費税の額の計算"
    ''' <summary>
    ''' 2-5-4-1 消費税及び地方消費税の額の計算
    ''' 選択可計算式の番号を返します。
    ''' </summary>
    ''' <param name="sourceDt">[IN] 事業分類別の課税売上高等の計算結果Info2データ</param>
    ''' <returns>選択可計算式の番号</returns>
    Private Function GetSentakuKaKeisanshikiNoByTekiyoKojoTaishoShiireZeigakuKubun(ByVal sourceDt As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable) As Integer
        '----------------------------------------------
        '事業分類別の課税売上高等の計算結果Info2のレコードから、
        '「適用を受ける控除対象仕入税額計算方法区分」 を取得する。
        '----------------------------------------------
        Dim dataRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = (From row As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row In sourceDt _
                                                 Where (row.TekiyoKojoTaishoShiireZeigakuKbn <> String.Empty)).FirstOrDefault()
        '----------------------------------------------

        Dim kakeisanshikiNo As Integer = 0 '選択すべき計算式の番号

        ' Keys 22 to 36 cover every unordered pair of the six business categories "1" to "6"
        ' exactly once, so each pair of categories has one formula number.
        Dim dict As New Dictionary(Of Integer, String())
        dict.Add(22, New String() {"1", "2"})
        dict.Add(23, New String() {"1", "3"})
        dict.Add(24, New String() {"1", "4"})
        dict.Add(25, New String() {"1", "5"})
        dict.Add(26, New String() {"1", "6"})
        dict.Add(27, New String() {"2", "3"})
        dict.Add(28, New String() {"2", "4"})
        dict.Add(29, New String() {"2", "5"})
        dict.Add(30, New String() {"2", "6"})
        dict.Add(31, New String() {"3", "4"})
        dict.Add(32, New String() {"3", "5"})
        dict.Add(33, New String() {"3", "6"})
        dict.Add(34, New String() {"4", "5"})
        dict.Add(35, New String() {"4", "6"})
        dict.Add(36, New String() {"5", "6"})

        '「適用を受ける控除対象仕入税額計算方法区分」 = “1”の場合
        If "1".Equals(dataRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
            ' dataRow is read here without a Nothing check, so sourceDt must hold a row with a
            ' non-empty code. Code "1" gives 20 and code "2" gives 21; any other code, or code "3"
            ' whose pair is not found, leaves the result at 0.
            kakeisanshikiNo = 20
        ElseIf "2".Equals(dataRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
            '「適用を受ける控除対象仕入税額計算方法区分」 = “2”の場合
            kakeisanshikiNo = 21
        ElseIf "3".Equals(dataRow.TekiyoKojoTaishoShiireZeigakuKbn) Then
            '「適用を受ける控除対象仕入税額計算方法区分」 = “3”の場合

            Dim targetJigyo1 As String = dataRow.Jigyo1
            Dim targetJigyo2 As String = dataRow.Jigyo2
            Dim jigyoGroup As String()

            jigyoGroup = Nothing
            For Each key As Integer In dict.Keys
                jigyoGroup = dict(key)
                ' Testing Contains for both values makes the order of Jigyo1 and Jigyo2
                ' irrelevant: Jigyo1 "4" with Jigyo2 "2" falls in {"2","4"} and gives 28.
                If jigyoGroup.Contains(targetJigyo1) AndAlso jigyoGroup.Contains(targetJigyo2) Then
                    kakeisanshikiNo = key
                    Exit For
                End If
            Next
        End If
        dataRow = Nothing

        dict.Clear()
        dict = Nothing

        Return kakeisanshikiNo
    End Function

    ''' <summary>
    ''' 2-5-4-1 消費税及び地方消費税の額の計算
    ''' 原則計算による消費税額および各算出式による消費税額のうち、最も大きいものの計算式の番号を返します。
    ''' </summary>
    ''' <param name="sourceDt">[IN] 事業分類別の課税売上高等の計算結果Info2データ</param>
    ''' <returns>選択可計算式の番号</returns>
    Private Function GetSentakuKaKeisanshikiNoByZeigaku(ByVal sourceDt As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable) As Integer
        '----------------------------------------------
        '事業分類別の課税売上高等の計算結果Info2のレコードから、
        '「原則計算による消費税額」および「各算出式による消費税額」のデータを取得する。
        '----------------------------------------------
        Dim dataRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = (From row As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row In sourceDt _
                                                 Where (Not IsDBNull(row.NGensokuKeisanZeigaku))).FirstOrDefault()
        '----------------------------------------------

        Dim kakeisanshikiNo As Integer = 0  '選択すべき計算式の番号

        'Dictionary キー:カラム名、バリュー:計算式番号
        Dim dictKakeisanshiki As New Dictionary(Of String, Integer)
        ' Maps each column read from the result row to the formula number it represents:
        ' GensokuKeisanZeigaku to 20, Sanshutsu21 to 21, and Sanshutsu22 to Sanshutsu36 to the
        ' same numbers as their suffix.
        dictKakeisanshiki.Add("GensokuKeisanZeigaku", 20)
        dictKakeisanshiki.Add("Sanshutsu21", 21)
        For index As Integer = 22 To 36
            dictKakeisanshiki.Add(String.Format("Sanshutsu{0}", index), index)
        Next

        ' The result starts at 20 and the running maximum at 0, so when every amount is zero or
        ' negative the function returns 20.
        kakeisanshikiNo = dictKakeisanshiki("GensokuKeisanZeigaku")
        Dim FirstVal As Decimal = 0    'とりあえず用意。
        For Each key As String In dictKakeisanshiki.Keys

            ' The row is the first whose NGensokuKeisanZeigaku is not DBNull; each column is read
            ' by name and passed through NDec before comparing.
            Dim zei As Decimal = NDec(dataRow(key))

            ' The strict comparison means a later column with an equal amount never replaces the
            ' earlier one. Example: GensokuKeisanZeigaku 500, Sanshutsu25 800 and all others below
            ' 800 give 25.
            If FirstVal < zei Then
                FirstVal = zei
                kakeisanshikiNo = dictKakeisanshiki(key)
            End If

        Next

        dataRow = Nothing

        dictKakeisanshiki.Clear()
        dictKakeisanshiki = Nothing

        Return kakeisanshikiNo
    End Function


#End Region


#Region "2-5-10-1 課税標準額に対する消費税額の計算書（簡易課税制度用）の転記"
    ''' <summary>
    ''' 2-5-10-1 課税標準額に対する消費税額の計算書（簡易課税制度用）の転記
    ''' 簡易課税制度用の転記を行います。
    ''' </summary>
    ''' <param name="targetTable">簡易課税制度用転記先</param>
    ''' <param name="sourceDtTotalShohizei">[IN] 消費税集計処理後の課税取引金額集計表の計算結果Infoデータ</param>
    ''' <param name="sourceDtKazeikikankei">[IN] 事業分類別の課税売上高等の計算結果Info2データ</param>
    ''' <param name="sourceDtFuhyo4x2">[IN] 付表４－２データ</param>
    Private Sub TransferCalcDataTo10PerShinkokushoKanni( _
                    ByVal targetTable As DataTable _
                    , ByVal sourceDtTotalShohizei As CZaiTotalShohizeiDenpyoKekkaInfoData _
                    , ByVal sourceDtKazeikikankei As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable _
                    , ByVal sourceDtFuhyo4x2 As DataTable _
                    , ByVal shohizeiSanshutsuHohoKubun As String _
                    , ByVal isUseJigyobunrui As Boolean _
                    , ByVal shinkokushoKubun As Integer _
                    , ByVal zenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData)

        ' Only the first row of targetTable is written, so the table must already hold one.
        Dim row As DataRow = targetTable.Rows(0)
        ' This flag selects both the per-rate sales formula inside the loop and which of
        ' TokureiYuko or TokureiMuko is set afterwards.
        Dim uriagewariai As Boolean = IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun)

        'クリアする項目
        Dim targetColumns As New List(Of String)(18)
        For index As Integer = 1 To 6
            targetColumns.Add(String.Format("KaniKingaku{0}Kbn", index))
        Next
        targetColumns.Add("KaniKingaku26Kbn")
        For index As Integer = 1 To 6
            targetColumns.Add(String.Format("KazeiUriage{0}KingakuKbn", index))
            targetColumns.Add(String.Format("KazeiUriage{0}RateKbn", index))
        Next
        ' Resets the six KaniKingaku flags, KaniKingaku26Kbn and the twelve KazeiUriage amount and
        ' rate flags before KaniKingaku15Kbn alone is switched on.
        SetColumnBoolValuesAll(row, targetColumns.ToArray, False)

        row("KaniKingaku15Kbn") = True

        '申告書区分
        If shinkokushoKubun <> -1 Then
            ' A value of -1 leaves ShinkokushoKbn as it already is.
            row("ShinkokushoKbn") = shinkokushoKubun
        End If


        Dim zeigakukei As Decimal = 0       '中間納付税額の合計
        Dim shiharaiKinnk0D5P As Decimal = 0 '課税売上に係る金額から対価の返還等に係る金額を差し引いた額の合計
        Dim Uriage30 As Decimal = 0         '課税区分30の集計額
        Dim Uriage31 As Decimal = 0         '課税区分31の集計額
        Dim jotowarigakukei As Decimal = 0            '中間納付譲渡割額の合計

        ' ZeiritsuKubunList10Per and ZeirigakuKeisanBunboKokuzei10Per are read by the same index,
        ' so each rate code is paired with the divisor at that position.
        For ix As Integer = 0 To ZeiritsuKubunList10Per.Length - 1
            Dim value As String = ZeiritsuKubunList10Per(ix)

            Dim adjustZeigaku As Decimal = ZeirigakuKeisanBunboKokuzei10Per(ix)

            Dim kaniKazeiGaku As Decimal = 0    'あらかじめ初期化をかける。
            Dim taikaHenkanGaku As Decimal = 0   '対価の返還等に係る金額

            ' Interim-payment amounts come from column F and are summed over all rate codes
            ' without scaling.
            zeigakukei += _
                TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("F"), KazeiKubunChukanNofuZeigaku, value)

            ' With the flag set, only the column A total is scaled by 100, divided and rounded
            ' down, and the B total is added unscaled. Otherwise A, B and C are summed first and
            ' scaled together. Example with A 1,001, B 50, C 0 and a divisor of 8: 100,100 / 8 =
            ' 12,512.5 → 12,512 + 50 = 12,562, versus 105,100 / 8 = 13,137.5 → 13,137.
            If uriagewariai Then
                kaniKazeiGaku = RoundDown(TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, value) * 100 / adjustZeigaku, 0) + TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, value)
            Else
                '(A)、(B)、(C)の合計値を使用して計算する。
                kaniKazeiGaku = RoundDown(((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, value) + TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, value) + TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), KazeiUriageKazeiKbn6Shu, value)) * 100) / adjustZeigaku, 0)
            End If

            '対価の返還等は(A)、(B)、(C)の合計値を使用して計算する。
            taikaHenkanGaku = RoundDown(((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, value) _
                                            + TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, value) _
                                            + TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, value)) * 100) / adjustZeigaku, 0)

            ' Returns always use the A, B and C total whichever sales formula applied. They are
            ' subtracted per rate code before accumulating, so rounding happens once per rate, not
            ' on the grand total.
            shiharaiKinnk0D5P += (kaniKazeiGaku - taikaHenkanGaku)

            ' Uriage30 is later added to and Uriage31 subtracted from KaniKingaku15.
            Uriage30 += TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("F"), YushutsUri30KazeiKbn, value)
            Uriage31 += TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("F"), YushutsUri31KazeiKbn, value)


            jotowarigakukei += TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("F"), KazeiKubunChukanNofuJotowarigaku, value)
        Next

        row("KaniKingaku10") = zeigakukei
        ' Example: net sales over all rates of 12,000, Uriage30 500 and Uriage31 200 give 12,300.
        row("KaniKingaku15") = shiharaiKinnk0D5P + Uriage30 - Uriage31
        ' When the prior-period table is empty, KaniKingaku16 keeps its existing value. Otherwise
        ' it is the taxable plus export sales of that table's first row.
        If 0 < zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            row("KaniKingaku16") = zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka
        End If
        row("KaniKingaku21") = jotowarigakukei

        ' TokureiYuko and TokureiMuko are always written as opposites.
        If uriagewariai Then
            row("TokureiYuko") = True
            row("TokureiMuko") = False
        Else
            row("TokureiYuko") = False
            row("TokureiMuko") = True
        End If

        If isUseJigyobunrui = False Then
            Dim buff1 As String = String.Empty
            Dim buff2 As String = String.Empty
            ' First() throws InvalidOperationException when no row has the code set, so this
            ' branch needs such a row. Its six KazeiUriage amounts are copied into the
            ' KazeiUriage{n}Kingaku columns after ConvertUnit1000Yen.
            Dim jigyouRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row = (From recData As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row In sourceDtKazeikikankei Where recData.TekiyoKojoTaishoShiireZeigakuKbn <> "").First()   '適用を受ける控除対象仕入税額計算方法区分が設定されている行を取得する。
            Dim index As Integer

            For index = 1 To 6
                buff1 = String.Format("KazeiUriage{0}", index)
                buff2 = String.Format("KazeiUriage{0}Kingaku", index)

                row(buff2) = ConvertUnit1000Yen(NDec(jigyouRow(buff1)))
            Next

        End If

        '特例適用の有効判定
        Dim jigyo As Boolean = False       '計算方法区分が「２」または「３」の行があるかどうか

        ' Any row, not only the one used above, whose code is "2" or "3" sets the flag; the loop
        ' stops at the first match.
        For Each jigyoRow As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row In sourceDtKazeikikankei.Rows
            Select Case jigyoRow.TekiyoKojoTaishoShiireZeigakuKbn
                Case "2", "3"
                    jigyo = True
                    Exit For
            End Select
        Next

        ' Valid only when business classification is used and such a row exists; in every other
        ' case TokureitekiyoMuko is set instead.
        If isUseJigyobunrui AndAlso jigyo Then
            row("TokureitekiyoYuko") = True
            row("TokureitekiyoMuko") = False
        Else
            row("TokureitekiyoYuko") = False
            row("TokureitekiyoMuko") = True
        End If

        ' Commits the written values so the row reports Unchanged, and later change tracking such
        ' as GetChanges will not include these writes.
        row.AcceptChanges()
        row = Nothing

    End Sub
#End Region

#Region "2-8-2-1 申告書 第二表3x2（税務署提出用） 付表２-３ 転記"
    ''' <summary>
    ''' 2-8-2-1 申告書 第二表3x2（税務署提出用） 付表２-３ 転記
    ''' 付表２－１の値を付表２－３へ転記します。
    ''' </summary>
    ''' <param name="targetTable">付表２－３ 転記先</param>
    ''' <param name="sourceDt">[IN]付表２－１ 転記元</param>
    ''' <param name="userID">ユーザーID</param>
    Private Sub TransferCalcDataToVR030Fuhyo2x3(ByVal targetTable As DataTable, ByVal sourceDt As DataTable, ByVal userID As String)
        ' Both tables must hold at least one row; only row 0 of each is used.
        Dim row As DataRow = targetTable.Rows(0)    '１行目

        Dim sourceRow As DataRow = sourceDt.Rows(0)    '1行目

        ' Keys are destination columns and values are source columns. The D, E and F columns of
        ' 付表２－１ go to A, B and C of 付表２－３, and columns not listed are not copied.
        Dim dict As New Dictionary(Of String, String)
        ' Key:マッピング先, Value:マッピング元
        dict.Add("JimushoID", "JimushoID")
        dict.Add("NaibuID", "NaibuID")

        dict.Add("Fhyo2_3Kingaku1A", "Fhyo2_1Kingaku1D")
        dict.Add("Fhyo2_3Kingaku1AKbn", "Fhyo2_1Kingaku1DKbn")
        dict.Add("Fhyo2_3Kingaku1B", "Fhyo2_1Kingaku1E")
        dict.Add("Fhyo2_3Kingaku1BKbn", "Fhyo2_1Kingaku1EKbn")
        dict.Add("Fhyo2_3Kingaku2C", "Fhyo2_1Kingaku2F")
        dict.Add("Fhyo2_3Kingaku3C", "Fhyo2_1Kingaku3F")
        dict.Add("Fhyo2_3Kingaku6C", "Fhyo2_1Kingaku6F")
        dict.Add("KazeiUriageRateKbn", "KazeiUriageRateKbn")
        dict.Add("Fhyo2_3Kingaku9A", "Fhyo2_1Kingaku9D")
        dict.Add("Fhyo2_3Kingaku9AKbn", "Fhyo2_1Kingaku9DKbn")
        dict.Add("Fhyo2_3Kingaku9B", "Fhyo2_1Kingaku9E")
        dict.Add("Fhyo2_3Kingaku9BKbn", "Fhyo2_1Kingaku9EKbn")
        dict.Add("Fhyo2_3Kingaku10A", "Fhyo2_1Kingaku10D")
        dict.Add("Fhyo2_3Kingaku10AKbn", "Fhyo2_1Kingaku10DKbn")
        dict.Add("Fhyo2_3Kingaku10B", "Fhyo2_1Kingaku10E")
        dict.Add("Fhyo2_3Kingaku10BKbn", "Fhyo2_1Kingaku10EKbn")
        dict.Add("Fhyo2_3Kingaku11B", "Fhyo2_1Kingaku11E")
        dict.Add("Fhyo2_3Kingaku12B", "Fhyo2_1Kingaku12E")
        dict.Add("Fhyo2_3Kingaku12BKbn", "Fhyo2_1Kingaku12EKbn")
        dict.Add("Fhyo2_3Kingaku13A", "Fhyo2_1Kingaku13D")
        dict.Add("Fhyo2_3Kingaku13B", "Fhyo2_1Kingaku13E")
        dict.Add("Fhyo2_3Kingaku14A", "Fhyo2_1Kingaku14D")
        dict.Add("Fhyo2_3Kingaku14B", "Fhyo2_1Kingaku14E")
        dict.Add("Fhyo2_3Kingaku17A", "Fhyo2_1Kingaku17D")
        dict.Add("Fhyo2_3Kingaku17B", "Fhyo2_1Kingaku17E")
        dict.Add("Fhyo2_3Kingaku18A", "Fhyo2_1Kingaku18D")
        dict.Add("Fhyo2_3Kingaku18B", "Fhyo2_1Kingaku18E")
        dict.Add("Fhyo2_3Kingaku24AKbn", "Fhyo2_1Kingaku24DKbn")
        dict.Add("Fhyo2_3Kingaku24BKbn", "Fhyo2_1Kingaku24EKbn")
        dict.Add("Fhyo2_3Kingaku25AKbn", "Fhyo2_1Kingaku25DKbn")
        dict.Add("Fhyo2_3Kingaku25BKbn", "Fhyo2_1Kingaku25EKbn")
        dict.Add("Fhyo2_3Kingaku26A", "Fhyo2_1Kingaku26D")
        dict.Add("Fhyo2_3Kingaku26B", "Fhyo2_1Kingaku26E")

        ' The map and userID are handed to CopyRowData, which performs the column-by-column copy.
        CopyRowData(row, sourceRow, dict, userID)
        row.AcceptChanges()
        row = Nothing
    End Sub
#End Region

#Region "2-8-2-3 申告書 第一表1x2（税務署提出用） 付表２-３ 転記"
    ''' <summary>
    ''' 2-8-2-3 申告書 第一表1x2（税務署提出用） 付表１-３ 転記
    ''' 付表１－１の値を付表１－３へ転記します。
    ''' </summary>
    ''' <param name="targetTable">付表１－３ 転記先</param>
    ''' <param name="sourceDt">[IN]付表１－１ 転記元</param>
    ''' <param name="userID">ユーザーID</param>
    Private Sub TransferCalcDataToVR030Fuhyo1x3(ByVal targetTable As DataTable, ByVal sourceDt As DataTable, ByVal userID As String)
        Dim row As DataRow = targetTable.Rows(0)    '１行目

        Dim sourceRow As DataRow = sourceDt.Rows(0)    '1行目

        ' Same destination-to-source layout as the 付表２－３ transfer, mapping D and E columns of
        ' 付表１－１, including sub-lines such as 1_1 and 5_1, onto A and B of 付表１－３.
        Dim dict As New Dictionary(Of String, String)
        ' Key:マッピング先, Value:マッピング元
        dict.Add("JimushoID", "JimushoID")
        dict.Add("NaibuID", "NaibuID")

        dict.Add("Fhyo1_3Kingaku1A", "Fhyo1_1Kingaku1D")
        dict.Add("Fhyo1_3Kingaku1AKbn", "Fhyo1_1Kingaku1DKbn")
        dict.Add("Fhyo1_3Kingaku1B", "Fhyo1_1Kingaku1E")
        dict.Add("Fhyo1_3Kingaku1BKbn", "Fhyo1_1Kingaku1EKbn")
        dict.Add("Fhyo1_3Kingaku1_1A", "Fhyo1_1Kingaku1_1D")
        dict.Add("Fhyo1_3Kingaku1_1AKbn", "Fhyo1_1Kingaku1_1DKbn")
        dict.Add("Fhyo1_3Kingaku1_1B", "Fhyo1_1Kingaku1_1E")
        dict.Add("Fhyo1_3Kingaku1_1BKbn", "Fhyo1_1Kingaku1_1EKbn")
        dict.Add("Fhyo1_3Kingaku1_2B", "Fhyo1_1Kingaku1_2E")
        dict.Add("Fhyo1_3Kingaku1_2BKbn", "Fhyo1_1Kingaku1_2EKbn")
        dict.Add("Fhyo1_3Kingaku2A", "Fhyo1_1Kingaku2D")
        dict.Add("Fhyo1_3Kingaku2AKbn", "Fhyo1_1Kingaku2DKbn")
        dict.Add("Fhyo1_3Kingaku2B", "Fhyo1_1Kingaku2E")
        dict.Add("Fhyo1_3Kingaku2BKbn", "Fhyo1_1Kingaku2EKbn")
        dict.Add("Fhyo1_3Kingaku3AKbn", "Fhyo1_1Kingaku3DKbn")
        dict.Add("Fhyo1_3Kingaku3BKbn", "Fhyo1_1Kingaku3EKbn")
        dict.Add("Fhyo1_3Kingaku4AKbn", "Fhyo1_1Kingaku4DKbn")
        dict.Add("Fhyo1_3Kingaku4BKbn", "Fhyo1_1Kingaku4EKbn")
        dict.Add("Fhyo1_3Kingaku5AKbn", "Fhyo1_1Kingaku5DKbn")
        dict.Add("Fhyo1_3Kingaku5BKbn", "Fhyo1_1Kingaku5EKbn")
        dict.Add("Fhyo1_3Kingaku5_1A", "Fhyo1_1Kingaku5_1D")
        dict.Add("Fhyo1_3Kingaku5_1B", "Fhyo1_1Kingaku5_1E")
        dict.Add("Fhyo1_3Kingaku5_2B", "Fhyo1_1Kingaku5_2E")
        dict.Add("Fhyo1_3Kingaku6A", "Fhyo1_1Kingaku6D")
        dict.Add("Fhyo1_3Kingaku6B", "Fhyo1_1Kingaku6E")

        CopyRowData(row, sourceRow, dict, userID)

        ' These two C-column flags have no entry in the map and are forced to False after the
        ' copy, before the row is accepted.
        row("Fhyo1_3Kingaku10CKbn") = False
        row("Fhyo1_3Kingaku11CKbn") = False

        row.AcceptChanges()
        row = Nothing
    End Sub
#End Region

End Class
