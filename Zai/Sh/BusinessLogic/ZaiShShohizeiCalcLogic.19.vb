' Copies per-tax-rate consumption tax figures from business-classified calculation rows into the
' first row of an output DataTable. One method fills the Fhyo5_1 columns for the 0.0624 and 0.078
' rates, and the other fills the Fhyo5_2 columns for the 0.03, 0.04 and 0.063 rates. Each method
' first passes a fixed set of Kbn flag columns with False. It then finds the first source row for
' each rate category, writes that row's amounts, and sets a Kbn flag wherever a stored amount
' disagrees with a recomputation. Both methods read row 0 of the output table and row 0 of
' CZaiDivideVR051CalcData, so each must already hold a row.
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "定数"

#End Region

#Region "Private関数"

#Region "VR051専用"

    ''' <summary>
    '''4(1)の計算結果に計算データをセットする(10%)(VR051専用)
    ''' </summary>
    ''' <param name="targetTable">VR0513の出力用データテーブル</param>
    ''' <param name="sourceDt">事業分類され、計算されたデータテーブル</param>
    ''' <param name="zaiDivideVR051CalcData">VR0514.2.4の計算済みデータ</param>
    ''' <remarks></remarks>
    Private Sub TransferCalcDataTo10PerFuhyo5x1VR051Yoshiki(ByVal targetTable As DataTable, ByVal sourceDt As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable, ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData)

        ' Only row 0 is written, so targetTable must contain at least one row or Rows(0) throws.
        Dim PreDr As DataRow = targetTable.Rows(0) '可変行数でデータセットするのでヘッダー部

        ' This row supplies the Fhyo4_1Kingaku1 bases that the rate-1 flag below recomputes
        ' against.
        Dim fhyo4_1CalcRow As DataRow = zaiDivideVR051CalcData.C_ZaiDivideVR051Calc(0)

        ' Keys are column postfixes. Each postfix from ColumnZeiritsuPostFixList10Per must be a
        ' key here or the lookup throws KeyNotFoundException. A new key also adds its columns 20
        ' to 37 to the flags passed with False.
        Dim htZeiritsu As New Dictionary(Of String, Decimal) From {{"D", 0.0624D}, {"E", 0.078D}} '将来的に税率が変わったときは追加

        Dim BoolColumnNameListCapacity As Integer = 6 + 17 * htZeiritsu.Keys.Count
        Dim BoolColumnNameList As New List(Of String)(BoolColumnNameListCapacity)

        For i As Integer = 7 To 12

            BoolColumnNameList.Add(String.Format("Fhyo5_1Kingaku{0}FWariaiKbn", i))

        Next

        ' Each pair of column number 20 to 37 and rate postfix yields one flag name, e.g.
        ' Fhyo5_1Kingaku20DKbn and Fhyo5_1Kingaku20EKbn.
        For i As Integer = 20 To 37

            For Each zeiritsuKubun As String In htZeiritsu.Keys

                BoolColumnNameList.Add(String.Format("Fhyo5_1Kingaku{0}{1}Kbn", i, zeiritsuKubun))

            Next

        Next

        ' Every built flag name is passed with False, and none of these columns is written again
        ' later in this method.
        SetColumnBoolValuesAll(PreDr, BoolColumnNameList.ToArray, False)

        ' Categories are paired by index with ColumnZeiritsuPostFixList10Per, so entries 0 and 1
        ' of that list must be the postfixes for "4" and "5".
        Dim zeiritsuKubunList10Per() As String = {"4", "5"}

        For i As Integer = 0 To zeiritsuKubunList10Per.Length - 1

            Dim targetZeiritsuKubun As String = zeiritsuKubunList10Per(i)

            ' Only the first row of a category is used; if there is none, no column for that rate
            ' is written.
            Dim FiteredDr = (From c In sourceDt Where c.ZeiritsuKbn = targetZeiritsuKubun).FirstOrDefault

            If Not FiteredDr Is Nothing Then

                ''税率列
                Dim PreFix As String = ColumnZeiritsuPostFixList10Per(i)
                ' The Fhyo4_1Kingaku1 base times the rate, rounded down to 0 decimals, is compared
                ' with the value copied into Fhyo5_1Kingaku1, and the flag is True on a mismatch.
                ' For example, a base of 1,000,001 at E gives 78,000.078, which becomes 78,000, so
                ' a copied 78,000 leaves the flag False.
                Dim CmpZei As Decimal = htZeiritsu(PreFix)

                ''①
                PreDr.Item(String.Format("Fhyo5_1Kingaku1{0}", PreFix)) = FiteredDr.NKazeiHyojunShohizei
                '残額割合を掛ける前の値と比較
                PreDr.Item(String.Format("Fhyo5_1Kingaku1{0}Kbn", PreFix)) = Not (Math.RoundDown(NullReplace.NDec(fhyo4_1CalcRow.Item(String.Format("Fhyo4_1Kingaku1{0}", PreFix))) * CmpZei, 0) = NullReplace.NDec(PreDr.Item(String.Format("Fhyo5_1Kingaku1{0}", PreFix))))
                ''③
                PreDr.Item(String.Format("Fhyo5_1Kingaku2{0}", PreFix)) = FiteredDr.NKasidaoreKaishuShohizei
                ' Column 3 is copied without a check, and columns 4 and 5 are not written here.
                PreDr.Item(String.Format("Fhyo5_1Kingaku3{0}", PreFix)) = FiteredDr.NUriageTaikaHenkan

                ''⑥
                Dim goukei As Decimal
                ' The six sales amounts are summed so that column 6's flag catches a total that no
                ' longer equals its parts, e.g. 100+200+0+0+0+0 against a stored 310 sets it True.
                goukei = FiteredDr.KazeiUriage1 + FiteredDr.KazeiUriage2 + FiteredDr.KazeiUriage3 + FiteredDr.KazeiUriage4 + FiteredDr.KazeiUriage5 + FiteredDr.KazeiUriage6

                ' Written values come from the N-prefixed properties, while every check compares
                ' the unprefixed ones.
                PreDr.Item(String.Format("Fhyo5_1Kingaku6{0}", PreFix)) = FiteredDr.NGokeiKazeiUriage
                PreDr.Item(String.Format("Fhyo5_1Kingaku6{0}Kbn", PreFix)) = FiteredDr.GokeiKazeiUriage <> goukei
                ''⑦
                PreDr.Item(String.Format("Fhyo5_1Kingaku7{0}", PreFix)) = FiteredDr.NKazeiUriage1
                ''⑧
                PreDr.Item(String.Format("Fhyo5_1Kingaku8{0}", PreFix)) = FiteredDr.NKazeiUriage2
                ''⑨
                PreDr.Item(String.Format("Fhyo5_1Kingaku9{0}", PreFix)) = FiteredDr.NKazeiUriage3
                ''⑩
                PreDr.Item(String.Format("Fhyo5_1Kingaku10{0}", PreFix)) = FiteredDr.NKazeiUriage4
                ''⑪
                PreDr.Item(String.Format("Fhyo5_1Kingaku11{0}", PreFix)) = FiteredDr.NKazeiUriage5
                ''⑫
                PreDr.Item(String.Format("Fhyo5_1Kingaku12{0}", PreFix)) = FiteredDr.NKazeiUriage6
                ''⑬
                PreDr.Item(String.Format("Fhyo5_1Kingaku13{0}", PreFix)) = FiteredDr.NGokeiShouhizei

                ' Each of columns 14 to 19 is flagged when the matching KazeiUriage times the
                ' rate, rounded down, differs from its Shohizei, e.g. KazeiUriage1 of 10,000 at D
                ' must give 624.
                Dim CmpShohizei As Decimal = htZeiritsu(PreFix)

                ''⑭
                PreDr.Item(String.Format("Fhyo5_1Kingaku14{0}", PreFix)) = FiteredDr.NShohizei1
                PreDr.Item(String.Format("Fhyo5_1Kingaku14{0}Kbn", PreFix)) = Math.RoundDown(FiteredDr.KazeiUriage1 * CmpShohizei, 0) <> FiteredDr.Shohizei1
                ''⑮
                PreDr.Item(String.Format("Fhyo5_1Kingaku15{0}", PreFix)) = FiteredDr.NShohizei2
                PreDr.Item(String.Format("Fhyo5_1Kingaku15{0}Kbn", PreFix)) = Math.RoundDown(FiteredDr.KazeiUriage2 * CmpShohizei, 0) <> FiteredDr.Shohizei2
                ''⑯
                PreDr.Item(String.Format("Fhyo5_1Kingaku16{0}", PreFix)) = FiteredDr.NShohizei3
                PreDr.Item(String.Format("Fhyo5_1Kingaku16{0}Kbn", PreFix)) = Math.RoundDown(FiteredDr.KazeiUriage3 * CmpShohizei, 0) <> FiteredDr.Shohizei3
                ''⑰
                PreDr.Item(String.Format("Fhyo5_1Kingaku17{0}", PreFix)) = FiteredDr.NShohizei4
                PreDr.Item(String.Format("Fhyo5_1Kingaku17{0}Kbn", PreFix)) = Math.RoundDown(FiteredDr.KazeiUriage4 * CmpShohizei, 0) <> FiteredDr.Shohizei4
                ''⑱
                PreDr.Item(String.Format("Fhyo5_1Kingaku18{0}", PreFix)) = FiteredDr.NShohizei5
                PreDr.Item(String.Format("Fhyo5_1Kingaku18{0}Kbn", PreFix)) = Math.RoundDown(FiteredDr.KazeiUriage5 * CmpShohizei, 0) <> FiteredDr.Shohizei5
                ''⑲
                PreDr.Item(String.Format("Fhyo5_1Kingaku19{0}", PreFix)) = FiteredDr.NShohizei6
                PreDr.Item(String.Format("Fhyo5_1Kingaku19{0}Kbn", PreFix)) = Math.RoundDown(FiteredDr.KazeiUriage6 * CmpShohizei, 0) <> FiteredDr.Shohizei6

            End If

        Next

        ' A row is dropped only when all three hold: KazeiKubun is 公益, KazeiKubun2 is not 全額控除,
        ' and the category is 4 or 5. Rows of any other category stay in.
        Dim OnePerDr = sourceDt.Where(Function(c) Not (c.KazeiKubun = "公益" AndAlso c.KazeiKubun2 <> "全額控除" AndAlso (c.ZeiritsuKbn = "4" OrElse c.ZeiritsuKbn = "5"))).ToList

        Dim WkAdd As Decimal = 0

        ''控除対象仕入税額の当課税期間において課税仕入れに係る支払対価の額の内訳書 5
        WkAdd = OnePerDr.Sum(Function(p) p.ShiireShiharaiTaikei1)

        ' Each purchase total is summed over the kept rows and floored at zero, so a net of -500
        ' writes 0, and an empty list writes 0.
        PreDr.Item("Fhyo5_1Kingaku6F") = If(WkAdd < 0, 0, WkAdd)
        WkAdd = OnePerDr.Sum(Function(p) p.ShiireShiharaiTaikei2)
        PreDr.Item("Fhyo5_1Kingaku7F") = If(WkAdd < 0, 0, WkAdd)
        WkAdd = OnePerDr.Sum(Function(p) p.ShiireShiharaiTaikei3)
        PreDr.Item("Fhyo5_1Kingaku8F") = If(WkAdd < 0, 0, WkAdd)
        WkAdd = OnePerDr.Sum(Function(p) p.ShiireShiharaiTaikei4)
        PreDr.Item("Fhyo5_1Kingaku9F") = If(WkAdd < 0, 0, WkAdd)
        WkAdd = OnePerDr.Sum(Function(p) p.ShiireShiharaiTaikei5)
        PreDr.Item("Fhyo5_1Kingaku10F") = If(WkAdd < 0, 0, WkAdd)
        WkAdd = OnePerDr.Sum(Function(p) p.ShiireShiharaiTaikei6)
        PreDr.Item("Fhyo5_1Kingaku11F") = If(WkAdd < 0, 0, WkAdd)
        WkAdd = OnePerDr.Sum(Function(p) p.ShiireShiharaiTaikei7)
        PreDr.Item("Fhyo5_1Kingaku12F") = If(WkAdd < 0, 0, WkAdd)

        ' The number from the Tekiyo-based function is stored as text, and the flag is True when
        ' it differs from the number the Zeigaku-based function returns for the same rows.
        Dim Sentaku37K As Integer = GetSentakuKaKeisanshikiNoByTekiyoKojoTaishoShiireZeigakuKubun(sourceDt)
        PreDr.Item("Fhyo5_1Keisanshiki37F") = Sentaku37K.ToString()

        Dim Calc37K As Integer = GetSentakuKaKeisanshikiNoByZeigaku(sourceDt)

        PreDr.Item("Fhyo5_1Keisanshiki37FKbn") = (Sentaku37K <> Calc37K)

        htZeiritsu.Clear()
        htZeiritsu = Nothing

        ' AcceptChanges returns the row's RowState to Unchanged, so code looking for modified rows
        ' will not see these writes as pending changes.
        PreDr.AcceptChanges()
        PreDr = Nothing

    End Sub

    ''' <summary>
    '''4(2)の計算結果に計算データをセットする(10%以外)(VR051専用)
    ''' </summary>
    ''' <param name="targetTable">VR0513の出力用データテーブル</param>
    ''' <param name="sourceDt">事業分類され、計算されたデータテーブル</param>
    ''' <param name="zaiDivideVR051CalcData">VR0517.2.4の計算済みデータ</param>
    ''' <remarks></remarks>
    Private Sub TransferCalcDataTo10PerFuhyo5x2VR051Yoshiki(ByVal targetTable As DataTable, ByVal sourceDt As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable, ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData)

        ' Same rule as the 10% method: targetTable needs a row 0.
        Dim PreDr As DataRow = targetTable.Rows(0) '可変行数でデータセットするのでヘッダー部

        ' Supplies the Fhyo4_2Kingaku1 bases for the rate-1 check.
        Dim fhyo4_2CalcRow As DataRow = zaiDivideVR051CalcData.C_ZaiDivideVR051Calc(0)

        ' Postfixes from ColumnZeiritsuPostFixList must be A, B or C, or the lookup throws
        ' KeyNotFoundException.
        Dim htZeiritsu As New Dictionary(Of String, Decimal) From {{"A", 0.03D}, {"B", 0.04D}, {"C", 0.063D}} '将来的に税率が変わったときは追加

        ' 18 column numbers times three postfixes gives 54 names. Unlike the 10% method, there are
        ' no WariaiKbn flags here.
        Dim BoolColumnNameListCapacity As Integer = 18 * htZeiritsu.Keys.Count
        Dim BoolColumnNameList As New List(Of String)(BoolColumnNameListCapacity)

        For i As Integer = 20 To 37

            For Each zeiritsuKubun As String In htZeiritsu.Keys

                BoolColumnNameList.Add(String.Format("Fhyo5_2Kingaku{0}{1}Kbn", i, zeiritsuKubun))

            Next

        Next

        SetColumnBoolValuesAll(PreDr, BoolColumnNameList.ToArray, False)

        ' ZeiritsuKubunList and ColumnZeiritsuPostFixList are read at the same index, so the
        ' postfix list needs at least as many entries, in matching order.
        For i As Integer = 0 To ZeiritsuKubunList.Length - 1

            Dim targetZeiritsuKubun As String = ZeiritsuKubunList(i)

            Dim FiteredDr = (From c In sourceDt Where c.ZeiritsuKbn = targetZeiritsuKubun).FirstOrDefault

            If Not FiteredDr Is Nothing Then

                ''税率列
                Dim PreFix As String = ColumnZeiritsuPostFixList(i)
                ' The rate-1 check works as in the 10% method, e.g. a base of 100,000 at C must
                ' match a copied 6,300.
                Dim CmpZei As Decimal = htZeiritsu(PreFix)

                Dim hasDiff As Boolean = False

                ''①
                PreDr.Item(String.Format("Fhyo5_2Kingaku1{0}", PreFix)) = FiteredDr.NKazeiHyojunShohizei
                '残額割合を掛ける前の値と比較
                PreDr.Item(String.Format("Fhyo5_2Kingaku1{0}Kbn", PreFix)) = Not (Math.RoundDown(NullReplace.NDec(fhyo4_2CalcRow.Item(String.Format("Fhyo4_2Kingaku1{0}", PreFix))) * CmpZei, 0) = NullReplace.NDec(PreDr.Item(String.Format("Fhyo5_2Kingaku1{0}", PreFix))))
                ''③
                PreDr.Item(String.Format("Fhyo5_2Kingaku2{0}", PreFix)) = FiteredDr.NKasidaoreKaishuShohizei
                PreDr.Item(String.Format("Fhyo5_2Kingaku3{0}", PreFix)) = FiteredDr.NUriageTaikaHenkan

                ''⑥
                Dim goukei As Decimal
                ' The flag for column 6 compares the stored total with this six-way sum.
                goukei = FiteredDr.KazeiUriage1 + FiteredDr.KazeiUriage2 + FiteredDr.KazeiUriage3 + FiteredDr.KazeiUriage4 + FiteredDr.KazeiUriage5 + FiteredDr.KazeiUriage6

                PreDr.Item(String.Format("Fhyo5_2Kingaku6{0}", PreFix)) = FiteredDr.NGokeiKazeiUriage
                PreDr.Item(String.Format("Fhyo5_2Kingaku6{0}Kbn", PreFix)) = FiteredDr.GokeiKazeiUriage <> goukei
                ''⑦
                PreDr.Item(String.Format("Fhyo5_2Kingaku7{0}", PreFix)) = FiteredDr.NKazeiUriage1
                ''⑧
                PreDr.Item(String.Format("Fhyo5_2Kingaku8{0}", PreFix)) = FiteredDr.NKazeiUriage2
                ''⑨
                PreDr.Item(String.Format("Fhyo5_2Kingaku9{0}", PreFix)) = FiteredDr.NKazeiUriage3
                ''⑩
                PreDr.Item(String.Format("Fhyo5_2Kingaku10{0}", PreFix)) = FiteredDr.NKazeiUriage4
                ''⑪
                PreDr.Item(String.Format("Fhyo5_2Kingaku11{0}", PreFix)) = FiteredDr.NKazeiUriage5
                ''⑫
                PreDr.Item(String.Format("Fhyo5_2Kingaku12{0}", PreFix)) = FiteredDr.NKazeiUriage6
                ''⑬
                PreDr.Item(String.Format("Fhyo5_2Kingaku13{0}", PreFix)) = FiteredDr.NGokeiShouhizei

                Dim CmpShohizei As Decimal = htZeiritsu(PreFix)

                ''⑭
                PreDr.Item(String.Format("Fhyo5_2Kingaku14{0}", PreFix)) = FiteredDr.NShohizei1
                ' Not (a = b) gives the same result as the <> used in the 10% method.
                PreDr.Item(String.Format("Fhyo5_2Kingaku14{0}Kbn", PreFix)) = Not (Math.RoundDown(FiteredDr.KazeiUriage1 * CmpShohizei, 0) = FiteredDr.Shohizei1)
                ''⑮
                PreDr.Item(String.Format("Fhyo5_2Kingaku15{0}", PreFix)) = FiteredDr.NShohizei2
                PreDr.Item(String.Format("Fhyo5_2Kingaku15{0}Kbn", PreFix)) = Not (Math.RoundDown(FiteredDr.KazeiUriage2 * CmpShohizei, 0) = FiteredDr.Shohizei2)
                ''⑯
                PreDr.Item(String.Format("Fhyo5_2Kingaku16{0}", PreFix)) = FiteredDr.NShohizei3
                PreDr.Item(String.Format("Fhyo5_2Kingaku16{0}Kbn", PreFix)) = Not (Math.RoundDown(FiteredDr.KazeiUriage3 * CmpShohizei, 0) = FiteredDr.Shohizei3)
                ''⑰
                PreDr.Item(String.Format("Fhyo5_2Kingaku17{0}", PreFix)) = FiteredDr.NShohizei4
                PreDr.Item(String.Format("Fhyo5_2Kingaku17{0}Kbn", PreFix)) = Not (Math.RoundDown(FiteredDr.KazeiUriage4 * CmpShohizei, 0) = FiteredDr.Shohizei4)
                ''⑱
                PreDr.Item(String.Format("Fhyo5_2Kingaku18{0}", PreFix)) = FiteredDr.NShohizei5
                PreDr.Item(String.Format("Fhyo5_2Kingaku18{0}Kbn", PreFix)) = Not (Math.RoundDown(FiteredDr.KazeiUriage5 * CmpShohizei, 0) = FiteredDr.Shohizei5)
                ''⑲
                PreDr.Item(String.Format("Fhyo5_2Kingaku19{0}", PreFix)) = FiteredDr.NShohizei6
                PreDr.Item(String.Format("Fhyo5_2Kingaku19{0}Kbn", PreFix)) = Not (Math.RoundDown(FiteredDr.KazeiUriage6 * CmpShohizei, 0) = FiteredDr.Shohizei6)

            End If

        Next

        htZeiritsu.Clear()
        htZeiritsu = Nothing

        ' Committing the row here also leaves it Unchanged; this method writes no purchase
        ' breakdown and no formula number.
        PreDr.AcceptChanges()
        PreDr = Nothing

    End Sub

#End Region

#End Region

End Class
