' Two private members of the partial consumption-tax calculation class. GetShohizeiSubSystemData
' loads a class from a versioned assembly and calls a method on it by name, always passing a
' converted user context first, and returns the result as a DataSet. TransferCalcData2Fuhyo5
' copies the one calculation-result row with ZeiritsuKbn "0" into the first row of a target table.
' Beside many copied amounts it sets "Kbn" flag columns: a flag is False when the stored value
' matches a value recomputed from the row, and True when the two differ.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data.CZaiJigyoBunruiCalcKekkaInfoData

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Calls a method by name with reflection-style helpers. The assembly file name is the given
    ''' name plus the converted context's SubSystemVersion plus ".dll", so "Abc" with version "2"
    ''' loads "Abc2.dll".
    ''' </summary>
    Private Function GetShohizeiSubSystemData(ByVal zaimuUserContext As UserContextData, ByVal targetAssemblyName As String, ByVal targetClassName As String, targetMethodName As String, ParamArray methodParams() As Object) As DataSet
        Dim subSystemData As DataSet = Nothing

        ' The converted context is used twice: to pick the assembly version, and as the first
        ' argument of the invoked method.
        Dim shohizeiUserContext As UserContextData = ConvertZamu2ShohizeiUserContext(zaimuUserContext)
        Dim instance As Object = InstanceUtil.CreateInstance(String.Format("{0}{1}.dll", targetAssemblyName, shohizeiUserContext.SubSystemVersion), targetClassName)
        ' When methodParams is Nothing or empty, the invoked method gets the context as its only
        ' argument.
        If Not (methodParams Is Nothing) AndAlso 1 <= methodParams.Length Then
            Dim shzMethodParameter As System.Collections.ArrayList = New System.Collections.ArrayList
            shzMethodParameter.Add(shohizeiUserContext)
            ' The caller's arguments follow the context in their original order, so the target
            ' method's signature must start with a UserContextData.
            shzMethodParameter.AddRange(methodParams)
            ' DirectCast raises InvalidCastException if the invoked method returns a non-DataSet
            ' object. A Nothing result passes through as Nothing.
            subSystemData = DirectCast(InstanceUtil.ExcuteInstanceMethod(instance, targetMethodName, DirectCast(shzMethodParameter.ToArray(GetType(Object)), Object())), DataSet)
        Else
            subSystemData = DirectCast(InstanceUtil.ExcuteInstanceMethod(instance, targetMethodName, shohizeiUserContext), DataSet)
        End If
        Return subSystemData
    End Function

    ''' <summary>
    ''' 計算結果（事業区分別課税売上高計算）を、消費税計算入力の税率毎の集計別(例：標準税率)消費税額一覧(通常課税売上用のテーブル)のレコード(１つ)に転送します。
    ''' </summary>
    ''' <param name="targetTable">消費税計算入力の税率毎の集計別(例：標準税率)消費税額一覧(通常課税売上用のテーブル)</param>
    ''' <param name="sourceData">計算結果（事業区分別課税売上高計算）</param>
    Private Sub TransferCalcData2Fuhyo5(ByVal targetTable As DataTable, ByVal sourceData As C_ZaiJigyoBunruiCalcKekkaInfoDataTable)
        ' Only rows whose ZeiritsuKbn is "0" are taken from sourceData.
        Dim currenntZeiritsuKeisanKekka As C_ZaiJigyoBunruiCalcKekkaInfoRow() = _
            DirectCast(sourceData.Select(String.Format("ZeiritsuKbn = '{0}'", "0")), C_ZaiJigyoBunruiCalcKekkaInfoRow())
        ' With no matching row the target table is left exactly as it was.
        If currenntZeiritsuKeisanKekka.Length = 0 Then Exit Sub

        ' Only the first matching row is used; any further matches are ignored.
        Dim drKekka As C_ZaiJigyoBunruiCalcKekkaInfoRow = currenntZeiritsuKeisanKekka(0)
        ' targetTable must already hold at least one row, or Rows(0) throws. The call below then
        ' pairs each flag column name with the Boolean at the same position, so only
        ' Fhyo5Kingaku1Kbn is set True and the other eighteen are set False.
        Dim fromTable As DataRow = targetTable.Rows(0)

        ' 計算結果を消費税計算入力にセット
        SetColumnValues(fromTable, _
                        New String() {"Fhyo5Kingaku1Kbn", _
                                          "Fhyo5UriageRate7Kbn", _
                                          "Fhyo5UriageRate8Kbn", _
                                          "Fhyo5UriageRate9Kbn", _
                                          "Fhyo5UriageRate10Kbn", _
                                          "Fhyo5UriageRate11Kbn", _
                                          "Fhyo5Sanshutsu18Kbn", _
                                          "Fhyo5Sanshutsu19Kbn", _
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
                                          "Fhyo5Sanshutsu30Kbn"}, _
                        New Boolean() {True, False, False, False, False, False, False, False, False, False, _
                                       False, False, False, False, False, False, False, False, False})

        ' Values from here down to Fhyo5Sanshutsu29 are copied one-to-one from the result row's
        ' N-prefixed properties, with no arithmetic.
        fromTable("Fhyo5Kingaku1") = drKekka.NKazeiHyojunShohizei ' 標準税率分の消費税額
        fromTable("Fhyo5Kingaku2") = drKekka.NKasidaoreKaishuShohizei ' 回収した消費税
        fromTable("Fhyo5Kingaku3") = drKekka.NUriageTaikaHenkan ' 売上の対価の返還等

        fromTable("Fhyo5KazeiUriage6") = drKekka.NGokeiKazeiUriage ' 課税売上額(税込み)
        ' Compares the non-N properties: totals 100 + 200 + 0 + 0 + 0 = 300 against a
        ' GokeiKazeiUriage of 300 give False. A total of 310 gives True.
        If drKekka.GokeiKazeiUriage = (drKekka.KazeiUriage1 + drKekka.KazeiUriage2 + drKekka.KazeiUriage3 + drKekka.KazeiUriage4 + drKekka.KazeiUriage5) Then
            fromTable("Fhyo5KazeiUriage6Kbn") = False
        Else
            fromTable("Fhyo5KazeiUriage6Kbn") = True
        End If
        ' Business categories 1 to 5 map to target positions 7 to 11 for sales and sales ratios.
        fromTable("Fhyo5KazeiUriage7") = drKekka.NKazeiUriage1 ' 課税売上額(税込み)
        fromTable("Fhyo5UriageRate7") = drKekka.NUriageRate1   ' 売上割合
        fromTable("Fhyo5KazeiUriage8") = drKekka.NKazeiUriage2 ' 課税売上額(税込み)
        fromTable("Fhyo5UriageRate8") = drKekka.NUriageRate2   ' 売上割合
        fromTable("Fhyo5KazeiUriage9") = drKekka.NKazeiUriage3 ' 課税売上額(税込み)
        fromTable("Fhyo5UriageRate9") = drKekka.NUriageRate3   ' 売上割合
        fromTable("Fhyo5KazeiUriage10") = drKekka.NKazeiUriage4 ' 課税売上額(税込み)
        fromTable("Fhyo5UriageRate10") = drKekka.NUriageRate4   ' 売上割合
        fromTable("Fhyo5KazeiUriage11") = drKekka.NKazeiUriage5 ' 課税売上額(税込み)
        fromTable("Fhyo5UriageRate11") = drKekka.NUriageRate5   ' 売上割合

        ' The tax total goes to position 12, and categories 1 to 5 go to positions 13 to 17.
        fromTable("Fhyo5Shouhizei12") = drKekka.NGokeiShouhizei ' 合計
        fromTable("Fhyo5Shouhizei13") = drKekka.NShohizei1     ' 消費税額
        fromTable("Fhyo5Shouhizei14") = drKekka.NShohizei2     ' 消費税額
        fromTable("Fhyo5Shouhizei15") = drKekka.NShohizei3     ' 消費税額
        fromTable("Fhyo5Shouhizei16") = drKekka.NShohizei4     ' 消費税額
        fromTable("Fhyo5Shouhizei17") = drKekka.NShohizei5     ' 消費税額

        ' Positions 18 to 29 are the candidate deduction amounts that the selection logic below
        ' chooses among.
        fromTable("Fhyo5Sanshutsu18") = drKekka.NGensokuKeisanZeigaku ' 売上に係る対価の返還等の金額に係る消費税額の合計額
        fromTable("Fhyo5Sanshutsu19") = drKekka.NSanshutsu19   ' 課税仕入れに係る消費税額
        fromTable("Fhyo5Sanshutsu19MinashiKbn") = drKekka.NTekiyoMinashiShiireRate   ' 適用見なし仕入率
        fromTable("Fhyo5Sanshutsu20") = drKekka.NSanshutsu20   ' 特定課税仕入れに係る消費税額
        fromTable("Fhyo5Sanshutsu21") = drKekka.NSanshutsu21   ' 貸倒回収に係る消費税額
        fromTable("Fhyo5Sanshutsu22") = drKekka.NSanshutsu22   ' 売上返還等対価に係る控除税額
        fromTable("Fhyo5Sanshutsu23") = drKekka.NSanshutsu23   ' 特定課税仕入返還等対価に係る控除税額
        fromTable("Fhyo5Sanshutsu24") = drKekka.NSanshutsu24   ' 返還等対価に係る税額
        fromTable("Fhyo5Sanshutsu25") = drKekka.NSanshutsu25   ' 納税額
        fromTable("Fhyo5Sanshutsu26") = drKekka.NSanshutsu26   ' 中間納付額
        fromTable("Fhyo5Sanshutsu27") = drKekka.NSanshutsu27   ' 確定 控除不足還付税額
        fromTable("Fhyo5Sanshutsu28") = drKekka.NSanshutsu28   ' 中間納付控除不足還付税額
        fromTable("Fhyo5Sanshutsu29") = drKekka.NSanshutsu29   ' 仮払消費税額等
        ' Reads back the values just written and recomputes the category tax as sales × 0.063
        ' passed through Math.RoundDown with 0 digits. For sales of 1,000,000 the result is
        ' 63,000, so a stored 63,000 gives False and 63,001 gives True.
        If Math.RoundDown(NDec(fromTable("Fhyo5KazeiUriage7")) * 0.063D, 0) = NDec(fromTable("Fhyo5Shouhizei13")) Then
            fromTable("Fhyo5Shouhizei13Kbn") = False
        Else
            fromTable("Fhyo5Shouhizei13Kbn") = True
        End If
        ' The same check with the same 0.063 factor for category 2. The three blocks below repeat
        ' it for categories 3, 4 and 5.
        If Math.RoundDown(NDec(fromTable("Fhyo5KazeiUriage8")) * 0.063D, 0) = NDec(fromTable("Fhyo5Shouhizei14")) Then
            fromTable("Fhyo5Shouhizei14Kbn") = False
        Else
            fromTable("Fhyo5Shouhizei14Kbn") = True
        End If
        If Math.RoundDown(NDec(fromTable("Fhyo5KazeiUriage9")) * 0.063D, 0) = NDec(fromTable("Fhyo5Shouhizei15")) Then
            fromTable("Fhyo5Shouhizei15Kbn") = False
        Else
            fromTable("Fhyo5Shouhizei15Kbn") = True
        End If
        If Math.RoundDown(NDec(fromTable("Fhyo5KazeiUriage10")) * 0.063D, 0) = NDec(fromTable("Fhyo5Shouhizei16")) Then
            fromTable("Fhyo5Shouhizei16Kbn") = False
        Else
            fromTable("Fhyo5Shouhizei16Kbn") = True
        End If
        If Math.RoundDown(NDec(fromTable("Fhyo5KazeiUriage11")) * 0.063D, 0) = NDec(fromTable("Fhyo5Shouhizei17")) Then
            fromTable("Fhyo5Shouhizei17Kbn") = False
        Else
            fromTable("Fhyo5Shouhizei17Kbn") = True
        End If
        ' "1" selects 18 and "2" selects 19. "3" selects 20 to 29 from the pair Jigyo1/Jigyo2. Any
        ' other value leaves Fhyo5Sanshutsu30Select holding whatever it held before.
        If "1".Equals(drKekka.TekiyoKojoTaishoShiireZeigakuKbn) Then
            fromTable("Fhyo5Sanshutsu30Select") = 18
        ElseIf "2".Equals(drKekka.TekiyoKojoTaishoShiireZeigakuKbn) Then
            fromTable("Fhyo5Sanshutsu30Select") = 19
        ElseIf "3".Equals(drKekka.TekiyoKojoTaishoShiireZeigakuKbn) Then
            ' AndAlso binds tighter than OrElse, so each test reads (a And b) Or (b And a) and
            ' matches the pair in either order.
            If "1".Equals(drKekka.Jigyo1) AndAlso "2".Equals(drKekka.Jigyo2) OrElse _
               "2".Equals(drKekka.Jigyo1) AndAlso "1".Equals(drKekka.Jigyo2) Then '１種、２種 
                fromTable("Fhyo5Sanshutsu30Select") = 20
            ElseIf "1".Equals(drKekka.Jigyo1) AndAlso "3".Equals(drKekka.Jigyo2) OrElse _
                "3".Equals(drKekka.Jigyo1) AndAlso "1".Equals(drKekka.Jigyo2) Then  '１種、３種 
                fromTable("Fhyo5Sanshutsu30Select") = 21
            ElseIf "1".Equals(drKekka.Jigyo1) AndAlso "4".Equals(drKekka.Jigyo2) OrElse _
                "4".Equals(drKekka.Jigyo1) AndAlso "1".Equals(drKekka.Jigyo2) Then  '１種、４種 
                fromTable("Fhyo5Sanshutsu30Select") = 22
            ElseIf "1".Equals(drKekka.Jigyo1) AndAlso "5".Equals(drKekka.Jigyo2) OrElse _
                "5".Equals(drKekka.Jigyo1) AndAlso "1".Equals(drKekka.Jigyo2) Then  '１種、５種 
                fromTable("Fhyo5Sanshutsu30Select") = 23
            ElseIf "2".Equals(drKekka.Jigyo1) AndAlso "3".Equals(drKekka.Jigyo2) OrElse _
                "3".Equals(drKekka.Jigyo1) AndAlso "2".Equals(drKekka.Jigyo2) Then  '２種、３種 
                fromTable("Fhyo5Sanshutsu30Select") = 24
            ElseIf "2".Equals(drKekka.Jigyo1) AndAlso "4".Equals(drKekka.Jigyo2) OrElse _
                "4".Equals(drKekka.Jigyo1) AndAlso "2".Equals(drKekka.Jigyo2) Then  '２種、４種 
                fromTable("Fhyo5Sanshutsu30Select") = 25
            ElseIf "2".Equals(drKekka.Jigyo1) AndAlso "5".Equals(drKekka.Jigyo2) OrElse _
                "5".Equals(drKekka.Jigyo1) AndAlso "2".Equals(drKekka.Jigyo2) Then  '２種、５種 
                fromTable("Fhyo5Sanshutsu30Select") = 26
            ElseIf "3".Equals(drKekka.Jigyo1) AndAlso "4".Equals(drKekka.Jigyo2) OrElse _
                "4".Equals(drKekka.Jigyo1) AndAlso "3".Equals(drKekka.Jigyo2) Then  '３種、４種 
                fromTable("Fhyo5Sanshutsu30Select") = 27
            ElseIf "3".Equals(drKekka.Jigyo1) AndAlso "5".Equals(drKekka.Jigyo2) OrElse _
                "5".Equals(drKekka.Jigyo1) AndAlso "3".Equals(drKekka.Jigyo2) Then  '３種、５種 
                fromTable("Fhyo5Sanshutsu30Select") = 28
            ElseIf "4".Equals(drKekka.Jigyo1) AndAlso "5".Equals(drKekka.Jigyo2) OrElse _
                "5".Equals(drKekka.Jigyo1) AndAlso "4".Equals(drKekka.Jigyo2) Then  '４種、５種 
                ' If Jigyo1 and Jigyo2 are equal or fall outside "1" to "5", no branch matches and
                ' the column keeps its earlier value.
                fromTable("Fhyo5Sanshutsu30Select") = 29
            End If
        End If

        ' This is the selection as it now stands, which may be a value set before this method ran.
        Dim beforeSanshutsu30Select As Integer = NInt(fromTable.Item("Fhyo5Sanshutsu30Select"))
        ' The two arrays are parallel: index i names the drKekka column whose selection code is
        ' selectValues(i). For example, index 2 gives Sanshutsu20 and code 20.
        Dim targetKeyNames As String() = New String() {"GensokuKeisanZeigaku", "Sanshutsu19", "Sanshutsu20", "Sanshutsu21", "Sanshutsu22", "Sanshutsu23", "Sanshutsu24", "Sanshutsu25", "Sanshutsu26", "Sanshutsu27", "Sanshutsu28", "Sanshutsu29"}
        Dim selectValues As Integer() = New Integer() {18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29}

        ' Finds the column with the largest amount. The strict < keeps the earliest index on ties,
        ' so Sanshutsu19 = 500 and Sanshutsu22 = 500 yield index 1, code 19.
        Dim maxIndex As Integer = 0
        Dim maxValue As Decimal = NDec(drKekka(targetKeyNames(maxIndex)))
        Dim testvalue As Decimal = 0D
        For hIndex As Integer = maxIndex + 1 To targetKeyNames.Length - 1
            testvalue = NDec(drKekka(targetKeyNames(hIndex)))
            If maxValue < testvalue Then
                maxIndex = hIndex
                maxValue = testvalue
            End If
        Next

        ' The flag is False only when the current selection equals the code of the largest amount.
        If beforeSanshutsu30Select = selectValues(maxIndex) Then
            fromTable("Fhyo5Sanshutsu30SelectKbn") = False
        Else
            fromTable("Fhyo5Sanshutsu30SelectKbn") = True
        End If
        ' Code 18 maps to GensokuKeisanZeigaku rather than to a Sanshutsu18 column. Codes 19 to 29
        ' are looked up by name. Any other code, such as 0, leaves Fhyo5Sanshutsu30 untouched.
        If beforeSanshutsu30Select = 18 Then
            fromTable("Fhyo5Sanshutsu30") = drKekka.NGensokuKeisanZeigaku
        ElseIf 19 <= beforeSanshutsu30Select AndAlso beforeSanshutsu30Select <= 29 Then
            ' Code 24, for example, reads drKekka("Sanshutsu24"). The raw item is copied without
            ' the N-prefixed conversion used elsewhere.
            fromTable("Fhyo5Sanshutsu30") = drKekka(String.Format("Sanshutsu{0}", beforeSanshutsu30Select))
        End If

    End Sub
End Class
