' Stand-in written for this project: the consumption-tax filing program's form calculation (消費税申告, ShzCalcLogic in
' Shz.DataAccess{version}.dll), which no part holds. 028 hands it the sheets it has filled from the vouchers (the figures
' of each rate's column) and reads back the sheets with the form's own figures: the totals column, the lines the form
' works out from the others, and the return (申告書) lines taken from the schedules, with the national tax's rounding
' and the local tax (22/78 of it).
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>消費税申告プログラムの申告書計算の代役</summary>
Public Class ShzCalcLogic

    ''' <summary>一般用（本則課税）の申告書計算：付表2-2→2-1→1-2→1-1→申告書</summary>
    Public Function IppanAll(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim f22 As DataRow = FirstRow(ds, "T_ShzVR051Fhyo2_2Ippan")
        Dim f21 As DataRow = FirstRow(ds, "T_ShzVR051Fhyo2_1Ippan")
        Dim f12 As DataRow = FirstRow(ds, "T_Shz10PerFhyo1_2Ippan")
        Dim f11 As DataRow = FirstRow(ds, "T_Shz10PerFhyo1_1Ippan")
        Dim shinkokusho As DataRow = FirstRow(ds, "T_ShzVR051ShinkokushoIppan")
        Dim koujo As String = Convert.ToString(shinkokusho("KoujoZeigakuCalc"))

        ' 付表2-1：課税資産の譲渡等の対価の額（4 = 1+2+3、5 = 4）、資産の譲渡等の対価の額（7 = 5+6）、課税売上割合（4/7、小数2位未満切捨て）
        SumColumns(f22, "Fhyo2_2Kingaku", {"A", "B", "C"}, "D", Nothing)
        SumColumns(f21, "Fhyo2_1Kingaku", {"D", "E"}, "F", f22)
        f21("Fhyo2_1Kingaku4F") = Dec(f21("Fhyo2_1Kingaku1F")) + Dec(f21("Fhyo2_1Kingaku2F")) + Dec(f21("Fhyo2_1Kingaku3F"))
        f21("Fhyo2_1Kingaku5F") = f21("Fhyo2_1Kingaku4F")
        f21("Fhyo2_1Kingaku7F") = Dec(f21("Fhyo2_1Kingaku5F")) + Dec(f21("Fhyo2_1Kingaku6F"))
        f21("KazeiUriageRate") = Rate(Dec(f21("Fhyo2_1Kingaku4F")), Dec(f21("Fhyo2_1Kingaku7F")))
        ' 付表2-2（旧税率 A～C、計 D）・2-1（6.24% D、7.8% E、計 F）の税率ごと：控除対象仕入税額（26）・控除過大調整税額（27）
        Dim bunshi As Decimal = Dec(f21("Fhyo2_1Kingaku4F")), bunbo As Decimal = Dec(f21("Fhyo2_1Kingaku7F"))
        For Each col As String In {"A", "B", "C"}
            KojoTaishoShiire(f22, "Fhyo2_2Kingaku", col, koujo, bunshi, bunbo)
        Next
        SumColumns(f22, "Fhyo2_2Kingaku", {"A", "B", "C"}, "D", Nothing)
        For Each col As String In {"D", "E"}
            KojoTaishoShiire(f21, "Fhyo2_1Kingaku", col, koujo, bunshi, bunbo)
        Next
        SumColumns(f21, "Fhyo2_1Kingaku", {"D", "E"}, "F", f22)

        ' 付表1-2・1-1：控除対象仕入税額（4）は付表2-x の 26、控除過大調整税額（3）は 27＋28（貸倒回収）
        For Each col As String In {"A", "B", "C"}
            Sashihiki(f12, "Fhyo1_2Kingaku", col, f22, "Fhyo2_2Kingaku")
        Next
        SumColumns(f12, "Fhyo1_2Kingaku", {"A", "B", "C"}, "D", Nothing)
        For Each col As String In {"D", "E"}
            Sashihiki(f11, "Fhyo1_1Kingaku", col, f21, "Fhyo2_1Kingaku")
        Next
        SumColumns(f11, "Fhyo1_1Kingaku", {"D", "E"}, "F", f12)
        Chiho(f11, "Fhyo1_1Kingaku", f12, "Fhyo1_2Kingaku")

        ' 申告書：付表1-1 の計（F）から
        SetShinkokusho(shinkokusho, "IppanKingaku", f11, "Fhyo1_1Kingaku", {1, 2, 3, 4, 5, 6})
        shinkokusho("IppanKingaku15") = f21("Fhyo2_1Kingaku4F")
        shinkokusho("IppanKingaku16") = f21("Fhyo2_1Kingaku7F")
        Return ds
    End Function

    ''' <summary>簡易課税用の申告書計算：付表4-2→4-1、付表5-2→5-1（みなし仕入率）→4-x→申告書</summary>
    Public Function KaniAll(ByVal userContext As UserContextData, ByVal ds As DataSet) As DataSet
        Dim f42 As DataRow = FirstRow(ds, "T_Shz10PerFhyo4_2Kani")
        Dim f41 As DataRow = FirstRow(ds, "T_Shz10PerFhyo4_1Kani")
        Dim f52 As DataRow = FirstRow(ds, "T_Shz10PerFhyo5_2Kani")
        Dim f51 As DataRow = FirstRow(ds, "T_Shz10PerFhyo5_1Kani")
        Dim shinkokusho As DataRow = FirstRow(ds, "T_ShzVR051ShinkokushoKani")

        ' 消費税額（2 = 課税標準額 1 × 国税の税率、円未満切捨て）
        For Each pair As KeyValuePair(Of String, Decimal) In New Dictionary(Of String, Decimal) From {{"A", 0.03D}, {"B", 0.04D}, {"C", 0.063D}}
            f42("Fhyo4_2Kingaku2" & pair.Key) = Math.Floor(Dec(f42("Fhyo4_2Kingaku1" & pair.Key)) * pair.Value)
        Next
        For Each pair As KeyValuePair(Of String, Decimal) In New Dictionary(Of String, Decimal) From {{"D", 0.0624D}, {"E", 0.078D}}
            f41("Fhyo4_1Kingaku2" & pair.Key) = Math.Floor(Dec(f41("Fhyo4_1Kingaku1" & pair.Key)) * pair.Value)
        Next
        ' 付表5-x：控除対象仕入税額の計算の基礎となる消費税額（4 = 1+2-3）× みなし仕入率
        For Each col As String In {"A", "B", "C"}
            Minashi(f52, "Fhyo5_2Kingaku", col, f42, "Fhyo4_2Kingaku")
        Next
        For Each col As String In {"D", "E"}
            Minashi(f51, "Fhyo5_1Kingaku", col, f41, "Fhyo4_1Kingaku")
        Next
        ' 付表4-x：控除税額小計以下
        For Each col As String In {"A", "B", "C"}
            Sashihiki(f42, "Fhyo4_2Kingaku", col, Nothing, Nothing)
        Next
        SumColumns(f42, "Fhyo4_2Kingaku", {"A", "B", "C"}, "D", Nothing)
        For Each col As String In {"D", "E"}
            Sashihiki(f41, "Fhyo4_1Kingaku", col, Nothing, Nothing)
        Next
        SumColumns(f41, "Fhyo4_1Kingaku", {"D", "E"}, "F", f42)
        Chiho(f41, "Fhyo4_1Kingaku", f42, "Fhyo4_2Kingaku")

        ' 申告書：付表4-1 の計（F）から
        SetShinkokusho(shinkokusho, "KaniKingaku", f41, "Fhyo4_1Kingaku", {1, 2, 3, 4, 5, 6})
        shinkokusho("KaniKingaku15") = f41("Fhyo4_1Kingaku1_1F")
        Return ds
    End Function

    ''' <summary>
    ''' 付表2-x の一列：課税仕入れ等の税額の合計額（17 = 10+12+14+15+16）から、全額控除（KoujoZeigakuCalc 3）は 18 = 17、
    ''' 個別対応方式（1）は 21 = 19 + 20 × 課税売上割合、一括比例配分方式（2）は 22 = 17 × 課税売上割合（円未満切捨て）。
    ''' それに調整額（23～25）を加え、正なら控除対象仕入税額（26）、負なら控除過大調整税額（27）
    ''' </summary>
    Private Shared Sub KojoTaishoShiire(ByVal row As DataRow, ByVal prefix As String, ByVal col As String, ByVal koujo As String, ByVal bunshi As Decimal, ByVal bunbo As Decimal)
        Dim wariai As Decimal = If(bunshi <= 0D, 0D, If(bunbo <= 0D, 1D, Math.Min(bunshi / bunbo, 1D)))
        Dim gokei As Decimal = Dec(row(prefix & "10" & col)) + Dec(row(prefix & "12" & col)) + Dec(row(prefix & "14" & col)) + Dec(row(prefix & "15" & col)) + Dec(row(prefix & "16" & col))
        row(prefix & "17" & col) = gokei
        Dim kojo As Decimal
        If koujo = "1" Then
            kojo = Dec(row(prefix & "19" & col)) + Math.Floor(Dec(row(prefix & "20" & col)) * wariai)
            row(prefix & "21" & col) = kojo
        ElseIf koujo = "2" Then
            kojo = Math.Floor(gokei * wariai)
            row(prefix & "22" & col) = kojo
        Else
            kojo = gokei
            row(prefix & "18" & col) = kojo
        End If
        kojo += Dec(row(prefix & "23" & col)) + Dec(row(prefix & "24" & col)) + Dec(row(prefix & "25" & col))
        row(prefix & "26" & col) = Math.Max(kojo, 0D)
        row(prefix & "27" & col) = Math.Max(-kojo, 0D)
    End Sub

    ''' <summary>付表1-x / 4-x の一列：控除税額小計（7 = 4+5+6）、控除不足還付税額（8）、差引税額（9）。source があれば 3・4 はその付表2-x から</summary>
    Private Shared Sub Sashihiki(ByVal row As DataRow, ByVal prefix As String, ByVal col As String, ByVal source As DataRow, ByVal sourcePrefix As String)
        If source IsNot Nothing Then
            row(prefix & "3" & col) = Dec(source(sourcePrefix & "27" & col)) + Dec(source(sourcePrefix & "28" & col))
            row(prefix & "4" & col) = source(sourcePrefix & "26" & col)
            row(prefix & "5" & col) = Dec(row(prefix & "5_1" & col)) + Dec(row(prefix & "5_2" & col))
        End If
        Dim kojo As Decimal = Dec(row(prefix & "4" & col)) + Dec(row(prefix & "5" & col)) + Dec(row(prefix & "6" & col))
        row(prefix & "7" & col) = kojo
        Dim sagaku As Decimal = Dec(row(prefix & "2" & col)) + Dec(row(prefix & "3" & col)) - kojo
        row(prefix & "8" & col) = Math.Max(-sagaku, 0D)
        row(prefix & "9" & col) = Math.Max(sagaku, 0D)
    End Sub

    ''' <summary>付表5-x の一列：4 = 1+2-3、単一事業（5）はその事業のみなし仕入率、複数事業は原則計算（20 = 4 × 各事業の消費税額×率の和 ÷ 13）。結果を付表4-x の 4 へ</summary>
    Private Shared Sub Minashi(ByVal row As DataRow, ByVal prefix As String, ByVal col As String, ByVal fhyo4 As DataRow, ByVal fhyo4Prefix As String)
        Dim rates As Decimal() = {0.9D, 0.8D, 0.7D, 0.6D, 0.5D, 0.4D}
        row(prefix & "1" & col) = fhyo4(fhyo4Prefix & "2" & col)
        Dim kiso As Decimal = Dec(row(prefix & "1" & col)) + Dec(row(prefix & "2" & col)) - Dec(row(prefix & "3" & col))
        row(prefix & "4" & col) = kiso
        Dim jigyo As Integer = 0, kazu As Integer = 0
        Dim zeigaku As Decimal = 0D, minashi As Decimal = 0D
        For i As Integer = 0 To 5
            If Dec(row(prefix & (7 + i) & col)) <> 0D Then jigyo = i : kazu += 1
            zeigaku += Dec(row(prefix & (14 + i) & col))
            minashi += Dec(row(prefix & (14 + i) & col)) * rates(i)
        Next
        Dim kojo As Decimal = 0D
        If kazu = 1 Then
            kojo = Math.Floor(kiso * rates(jigyo))
            row(prefix & "5" & col) = kojo
        ElseIf zeigaku <> 0D Then
            kojo = Math.Floor(kiso * minashi / zeigaku)
            row(prefix & "20" & col) = kojo
        End If
        fhyo4(fhyo4Prefix & "4" & col) = kojo
    End Sub

    ''' <summary>計の列：各行の税率別の列と旧税率分小計（X、旧税率の付表の計）の和</summary>
    Private Shared Sub SumColumns(ByVal row As DataRow, ByVal prefix As String, ByVal cols As String(), ByVal total As String, ByVal oldRates As DataRow)
        Dim oldPrefix As String = If(oldRates Is Nothing, Nothing, prefix.Replace("_1Kingaku", "_2Kingaku"))
        For Each column As DataColumn In row.Table.Columns
            Dim name As String = column.ColumnName
            If Not name.StartsWith(prefix) OrElse Not name.EndsWith(total) Then Continue For
            Dim line As String = name.Substring(prefix.Length, name.Length - prefix.Length - total.Length)
            If line = "" OrElse Not Char.IsDigit(line(0)) OrElse Not Char.IsDigit(line(line.Length - 1)) Then Continue For
            Dim sum As Decimal = 0D, hasValue As Boolean = False
            For Each col As String In cols
                If row.Table.Columns.Contains(prefix & line & col) AndAlso Not IsDBNull(row(prefix & line & col)) Then sum += Dec(row(prefix & line & col)) : hasValue = True
            Next
            ' 旧税率分小計（X）は旧税率の付表の計（D）
            If oldRates IsNot Nothing AndAlso oldRates.Table.Columns.Contains(oldPrefix & line & "D") AndAlso Not IsDBNull(oldRates(oldPrefix & line & "D")) Then
                row(prefix & line & "X") = oldRates(oldPrefix & line & "D")
                sum += Dec(oldRates(oldPrefix & line & "D")) : hasValue = True
            End If
            If hasValue Then row(name) = sum
        Next
    End Sub

    ''' <summary>付表1-1 / 4-1 の計の列：合計差引税額（10 = 9-8）、地方消費税の課税標準となる消費税額（11・12・13）、譲渡割額（14・15・16、22/78）</summary>
    Private Shared Sub Chiho(ByVal row As DataRow, ByVal prefix As String, ByVal oldRates As DataRow, ByVal oldPrefix As String)
        For Each col As String In {"D", "E"}
            row(prefix & "11" & col) = row(prefix & "8" & col)
            row(prefix & "12" & col) = row(prefix & "9" & col)
        Next
        SumColumns(row, prefix, {"D", "E"}, "F", oldRates)
        row(prefix & "10F") = Dec(row(prefix & "9F")) - Dec(row(prefix & "8F"))
        row(prefix & "13F") = Dec(row(prefix & "12F")) - Dec(row(prefix & "11F"))
        row(prefix & "14F") = Math.Floor(Math.Max(-Dec(row(prefix & "13F")), 0D) * 22D / 78D)
        row(prefix & "15F") = Math.Floor(Math.Max(Dec(row(prefix & "13F")), 0D) * 22D / 78D)
        row(prefix & "16F") = Dec(row(prefix & "15F")) - Dec(row(prefix & "14F"))
    End Sub

    ''' <summary>申告書：1～6 は付表の計（F）、控除税額小計（7）、控除不足還付税額（8）・差引税額（9、百円未満切捨て）、納付・中間納付還付（11・12）、譲渡割額（17～23）、合計税額（26）</summary>
    Private Shared Sub SetShinkokusho(ByVal row As DataRow, ByVal prefix As String, ByVal fhyo As DataRow, ByVal fhyoPrefix As String, ByVal lines As Integer())
        For Each line As Integer In lines
            row(prefix & line) = Dec(fhyo(fhyoPrefix & line & "F"))
        Next
        row(prefix & "1") = Math.Floor(Dec(row(prefix & "1")) / 1000D) * 1000D
        row(prefix & "7") = Dec(row(prefix & "4")) + Dec(row(prefix & "5")) + Dec(row(prefix & "6"))
        Dim sagaku As Decimal = Dec(row(prefix & "2")) + Dec(row(prefix & "3")) - Dec(row(prefix & "7"))
        row(prefix & "8") = Math.Max(-sagaku, 0D)
        row(prefix & "9") = Math.Floor(Math.Max(sagaku, 0D) / 100D) * 100D
        row(prefix & "11") = Math.Max(Dec(row(prefix & "9")) - Dec(row(prefix & "10")), 0D)
        row(prefix & "12") = Math.Max(Dec(row(prefix & "10")) - Dec(row(prefix & "9")), 0D)
        row(prefix & "17") = row(prefix & "8")
        row(prefix & "18") = row(prefix & "9")
        row(prefix & "19") = Math.Floor(Dec(row(prefix & "17")) * 22D / 78D)
        row(prefix & "20") = Math.Floor(Dec(row(prefix & "18")) * 22D / 78D / 100D) * 100D
        row(prefix & "22") = Math.Max(Dec(row(prefix & "20")) - Dec(row(prefix & "21")), 0D)
        row(prefix & "23") = Math.Max(Dec(row(prefix & "21")) - Dec(row(prefix & "20")), 0D)
        row(prefix & "26") = Dec(row(prefix & "11")) + Dec(row(prefix & "22")) - Dec(row(prefix & "8")) - Dec(row(prefix & "12")) - Dec(row(prefix & "19")) - Dec(row(prefix & "23"))
    End Sub

    Private Shared Function Rate(ByVal bunshi As Decimal, ByVal bunbo As Decimal) As Decimal
        If bunshi <= 0D Then Return 0D
        If bunbo <= 0D Then Return 100D
        Return Math.Min(Math.Floor(bunshi / bunbo * 10000D) / 100D, 100D)
    End Function

    Private Shared Function FirstRow(ByVal ds As DataSet, ByVal tableName As String) As DataRow
        Return ds.Tables(tableName).Rows(0)
    End Function

    Private Shared Function Dec(ByVal value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Return Convert.ToDecimal(value)
    End Function

End Class
