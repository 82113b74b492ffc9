' Loads a fixed set of ShikinGuri rows for the current office and client into class fields, resets
' the class's running totals, and derives monthly figures from those rows and from account balance
' rows. ShikinguriDataCreate fills each shikinguriDataRow field through ShikinguriInfoData, which
' looks a row up by JimushoID, NaibuID, period and code and falls back to a new zero-filled row,
' so the getters read numbers even for a code with no stored data. GetShunyuGokeiGenYokin,
' GetShunyuGokeiTegata and GetShishutsuGokeiGenYokin read those fields by month column, so
' ShikinguriDataCreate must have run for the wanted period before them. Month 13 is folded into
' month 12 throughout: the getters add the 12 and 13 columns, and GetZengetsuKurikoshi uses the
' same opening balance for both. Shukeiclear zeroes the genkingokei, tegatagokei and sankougokei
' totals.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Partial Public Class ZaiKbShikinguriJikokinyu1OutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Each call replaces all sixty shikinguriDataRow fields for the given period, so whatever the
    ''' Get* methods read afterwards belongs to the last shoriKiKbn passed here. Codes run 01 to 29
    ''' with a final digit of 1 or 2, plus 302 and 362. Adding a code needs both a field and a line
    ''' here, because the getters index the fields directly.
    ''' </summary>
    Private Sub ShikinguriDataCreate(ByVal userContext As UserContextData, _
                                     ByVal shoriKiKbn As Integer, _
                                     ByVal meisaiRow As ZaiShikinGuriData.M_ZaiShikinGuriRow)
        '科目0
        shikinguriDataRow011 = ShikinguriInfoData(userContext, shoriKiKbn, "011")
        shikinguriDataRow021 = ShikinguriInfoData(userContext, shoriKiKbn, "021")
        shikinguriDataRow031 = ShikinguriInfoData(userContext, shoriKiKbn, "031")
        shikinguriDataRow041 = ShikinguriInfoData(userContext, shoriKiKbn, "041")
        shikinguriDataRow051 = ShikinguriInfoData(userContext, shoriKiKbn, "051")
        shikinguriDataRow061 = ShikinguriInfoData(userContext, shoriKiKbn, "061")
        shikinguriDataRow071 = ShikinguriInfoData(userContext, shoriKiKbn, "071")
        shikinguriDataRow081 = ShikinguriInfoData(userContext, shoriKiKbn, "081")
        shikinguriDataRow091 = ShikinguriInfoData(userContext, shoriKiKbn, "091")
        shikinguriDataRow101 = ShikinguriInfoData(userContext, shoriKiKbn, "101")
        shikinguriDataRow111 = ShikinguriInfoData(userContext, shoriKiKbn, "111")
        shikinguriDataRow121 = ShikinguriInfoData(userContext, shoriKiKbn, "121")
        shikinguriDataRow131 = ShikinguriInfoData(userContext, shoriKiKbn, "131")
        shikinguriDataRow141 = ShikinguriInfoData(userContext, shoriKiKbn, "141")
        shikinguriDataRow151 = ShikinguriInfoData(userContext, shoriKiKbn, "151")
        shikinguriDataRow161 = ShikinguriInfoData(userContext, shoriKiKbn, "161")
        shikinguriDataRow171 = ShikinguriInfoData(userContext, shoriKiKbn, "171")
        shikinguriDataRow181 = ShikinguriInfoData(userContext, shoriKiKbn, "181")
        shikinguriDataRow191 = ShikinguriInfoData(userContext, shoriKiKbn, "191")
        shikinguriDataRow201 = ShikinguriInfoData(userContext, shoriKiKbn, "201")
        shikinguriDataRow211 = ShikinguriInfoData(userContext, shoriKiKbn, "211")
        shikinguriDataRow221 = ShikinguriInfoData(userContext, shoriKiKbn, "221")
        shikinguriDataRow231 = ShikinguriInfoData(userContext, shoriKiKbn, "231")
        shikinguriDataRow241 = ShikinguriInfoData(userContext, shoriKiKbn, "241")
        shikinguriDataRow251 = ShikinguriInfoData(userContext, shoriKiKbn, "251")
        shikinguriDataRow261 = ShikinguriInfoData(userContext, shoriKiKbn, "261")
        shikinguriDataRow271 = ShikinguriInfoData(userContext, shoriKiKbn, "271")
        shikinguriDataRow281 = ShikinguriInfoData(userContext, shoriKiKbn, "281")
        shikinguriDataRow291 = ShikinguriInfoData(userContext, shoriKiKbn, "291")
        '科目1
        shikinguriDataRow012 = ShikinguriInfoData(userContext, shoriKiKbn, "012")
        shikinguriDataRow022 = ShikinguriInfoData(userContext, shoriKiKbn, "022")
        shikinguriDataRow032 = ShikinguriInfoData(userContext, shoriKiKbn, "032")
        shikinguriDataRow042 = ShikinguriInfoData(userContext, shoriKiKbn, "042")
        shikinguriDataRow052 = ShikinguriInfoData(userContext, shoriKiKbn, "052")
        shikinguriDataRow062 = ShikinguriInfoData(userContext, shoriKiKbn, "062")
        shikinguriDataRow072 = ShikinguriInfoData(userContext, shoriKiKbn, "072")
        shikinguriDataRow082 = ShikinguriInfoData(userContext, shoriKiKbn, "082")
        shikinguriDataRow092 = ShikinguriInfoData(userContext, shoriKiKbn, "092")
        shikinguriDataRow102 = ShikinguriInfoData(userContext, shoriKiKbn, "102")
        shikinguriDataRow112 = ShikinguriInfoData(userContext, shoriKiKbn, "112")
        shikinguriDataRow122 = ShikinguriInfoData(userContext, shoriKiKbn, "122")
        shikinguriDataRow132 = ShikinguriInfoData(userContext, shoriKiKbn, "132")
        shikinguriDataRow142 = ShikinguriInfoData(userContext, shoriKiKbn, "142")
        shikinguriDataRow152 = ShikinguriInfoData(userContext, shoriKiKbn, "152")
        shikinguriDataRow162 = ShikinguriInfoData(userContext, shoriKiKbn, "162")
        shikinguriDataRow172 = ShikinguriInfoData(userContext, shoriKiKbn, "172")
        shikinguriDataRow182 = ShikinguriInfoData(userContext, shoriKiKbn, "182")
        shikinguriDataRow192 = ShikinguriInfoData(userContext, shoriKiKbn, "192")
        shikinguriDataRow202 = ShikinguriInfoData(userContext, shoriKiKbn, "202")
        shikinguriDataRow212 = ShikinguriInfoData(userContext, shoriKiKbn, "212")
        shikinguriDataRow222 = ShikinguriInfoData(userContext, shoriKiKbn, "222")
        shikinguriDataRow232 = ShikinguriInfoData(userContext, shoriKiKbn, "232")
        shikinguriDataRow242 = ShikinguriInfoData(userContext, shoriKiKbn, "242")
        shikinguriDataRow252 = ShikinguriInfoData(userContext, shoriKiKbn, "252")
        shikinguriDataRow262 = ShikinguriInfoData(userContext, shoriKiKbn, "262")
        shikinguriDataRow272 = ShikinguriInfoData(userContext, shoriKiKbn, "272")
        shikinguriDataRow282 = ShikinguriInfoData(userContext, shoriKiKbn, "282")
        shikinguriDataRow292 = ShikinguriInfoData(userContext, shoriKiKbn, "292")
        '科目3
        shikinguriDataRow302 = ShikinguriInfoData(userContext, shoriKiKbn, "302")
        shikinguriDataRow362 = ShikinguriInfoData(userContext, shoriKiKbn, "362")

    End Sub

    ''' <summary>
    ''' The key is the user's JimushoID, the client's NaibuID, the period as text and the code. The
    ''' typed FindBy method returns Nothing when no row matches, and that is what triggers the
    ''' fallback below.
    ''' </summary>
    Private Function ShikinguriInfoData(ByVal userContext As UserContextData, _
                                        ByVal shoriKiKbn As Integer, _
                                        ByVal shoriCode As String) As ZaiShikinGuriData.M_ZaiShikinGuriRow

        Dim KiKbn As String
        ' The period is matched as a string, so 3 becomes "3"; a stored KiKbn written differently,
        ' such as "03", would not match it.
        KiKbn = shoriKiKbn.ToString()

        Dim shikinguriDataRow As ZaiShikinGuriData.M_ZaiShikinGuriRow

        shikinguriDataRow = m_shikinguriData.M_ZaiShikinGuri.FindByJimushoIDNaibuIDKiKbnShikinGuriCode(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                                                  KiKbn, shoriCode)
        If (shikinguriDataRow Is Nothing) Then

            ' The fallback row comes from the table's row factory and no Add follows, so it is
            ' returned without being stored in M_ZaiShikinGuri. A later lookup for the same key
            ' therefore builds another fresh row.
            shikinguriDataRow = m_shikinguriData.M_ZaiShikinGuri.NewM_ZaiShikinGuriRow
            shikinguriDataRow.JimushoID = userContext.JimushoID
            shikinguriDataRow.NaibuID = userContext.Komonsaki.NaibuID
            shikinguriDataRow.KiKbn = KiKbn
            shikinguriDataRow.ShikinGuriCode = shoriCode
            ' Both the plain column and the KessanNashi column of months 1 to 13 start at 0D.
            ' Single-month reads and the month 12+13 sums in the getters then see zero for a code
            ' with no stored row.
            For j As Integer = 1 To 13
                shikinguriDataRow.Item(String.Format("ShikinGuriJisseki{0}", j)) = 0D
                shikinguriDataRow.Item(String.Format("ShikinGuriJisseki{0}KessanNashi", j)) = 0D
            Next
        End If
        Return shikinguriDataRow
    End Function


    ''' <summary>
    ''' Zeroes 66 genkingokei totals (indices 01 to 33, each with a 06 and a 12 variant), 50
    ''' tegatagokei totals (02 to 26; there is no 01) and 14 sankougokei totals (01 to 07). A new
    ''' total field must be added here as well, or it keeps whatever value it held before this call.
    ''' </summary>
    Private Sub Shukeiclear()
        '''エラーで次のデータに行った場合のため、集計はこのタイミングでクリアする
        genkingokei0106 = 0
        genkingokei0206 = 0
        genkingokei0306 = 0
        genkingokei0406 = 0
        genkingokei0506 = 0
        genkingokei0606 = 0
        genkingokei0706 = 0
        genkingokei0806 = 0
        genkingokei0906 = 0
        genkingokei1006 = 0
        genkingokei1106 = 0
        genkingokei1206 = 0
        genkingokei1306 = 0
        genkingokei1406 = 0
        genkingokei1506 = 0
        genkingokei1606 = 0
        genkingokei1706 = 0
        genkingokei1806 = 0
        genkingokei1906 = 0
        genkingokei2006 = 0
        genkingokei2106 = 0
        genkingokei2206 = 0
        genkingokei2306 = 0
        genkingokei2406 = 0
        genkingokei2506 = 0
        genkingokei2606 = 0
        genkingokei2706 = 0
        genkingokei2806 = 0
        genkingokei2906 = 0
        genkingokei3006 = 0
        genkingokei3106 = 0
        genkingokei3206 = 0
        genkingokei3306 = 0
        genkingokei0112 = 0
        genkingokei0212 = 0
        genkingokei0312 = 0
        genkingokei0412 = 0
        genkingokei0512 = 0
        genkingokei0612 = 0
        genkingokei0712 = 0
        genkingokei0812 = 0
        genkingokei0912 = 0
        genkingokei1012 = 0
        genkingokei1112 = 0
        genkingokei1212 = 0
        genkingokei1312 = 0
        genkingokei1412 = 0
        genkingokei1512 = 0
        genkingokei1612 = 0
        genkingokei1712 = 0
        genkingokei1812 = 0
        genkingokei1912 = 0
        genkingokei2012 = 0
        genkingokei2112 = 0
        genkingokei2212 = 0
        genkingokei2312 = 0
        genkingokei2412 = 0
        genkingokei2512 = 0
        genkingokei2612 = 0
        genkingokei2712 = 0
        genkingokei2812 = 0
        genkingokei2912 = 0
        genkingokei3012 = 0
        genkingokei3112 = 0
        genkingokei3212 = 0
        genkingokei3312 = 0

        tegatagokei0206 = 0
        tegatagokei0306 = 0
        tegatagokei0406 = 0
        tegatagokei0506 = 0
        tegatagokei0606 = 0
        tegatagokei0706 = 0
        tegatagokei0806 = 0
        tegatagokei0906 = 0
        tegatagokei1006 = 0
        tegatagokei1106 = 0
        tegatagokei1206 = 0
        tegatagokei1306 = 0
        tegatagokei1406 = 0
        tegatagokei1506 = 0
        tegatagokei1606 = 0
        tegatagokei1706 = 0
        tegatagokei1806 = 0
        tegatagokei1906 = 0
        tegatagokei2006 = 0
        tegatagokei2106 = 0
        tegatagokei2206 = 0
        tegatagokei2306 = 0
        tegatagokei2406 = 0
        tegatagokei2506 = 0
        tegatagokei2606 = 0
        tegatagokei0212 = 0
        tegatagokei0312 = 0
        tegatagokei0412 = 0
        tegatagokei0512 = 0
        tegatagokei0612 = 0
        tegatagokei0712 = 0
        tegatagokei0812 = 0
        tegatagokei0912 = 0
        tegatagokei1012 = 0
        tegatagokei1112 = 0
        tegatagokei1212 = 0
        tegatagokei1312 = 0
        tegatagokei1412 = 0
        tegatagokei1512 = 0
        tegatagokei1612 = 0
        tegatagokei1712 = 0
        tegatagokei1812 = 0
        tegatagokei1912 = 0
        tegatagokei2012 = 0
        tegatagokei2112 = 0
        tegatagokei2212 = 0
        tegatagokei2312 = 0
        tegatagokei2412 = 0
        tegatagokei2512 = 0
        tegatagokei2612 = 0

        sankougokei0106 = 0
        sankougokei0206 = 0
        sankougokei0306 = 0
        sankougokei0406 = 0
        sankougokei0506 = 0
        sankougokei0606 = 0
        sankougokei0706 = 0
        sankougokei0112 = 0
        sankougokei0212 = 0
        sankougokei0312 = 0
        sankougokei0412 = 0
        sankougokei0512 = 0
        sankougokei0612 = 0
        sankougokei0712 = 0

    End Sub

    ''' <summary>
    ''' Sums, over all given rows, the balance standing before the processed month. Rows whose
    ''' TotalSeifuKbn is "P" are added and every other row is subtracted, so an empty array returns
    ''' 0. shoriTsukisu(tsukiCount) picks the column: 1 reads KishuZandaka, 13 reads Zandaka11, and
    ''' any other month n reads Zandaka(n-1). The kessan suffix is appended only to the Zandaka
    ''' names, not to KishuZandaka.
    ''' </summary>
    Private Function GetZengetsuKurikoshi(ByVal tsukiCount As Integer,
                                          ByVal rangeGenAndRyudoKamokuZanRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow,
                                          ByVal kessan As String) As Decimal
        Dim suryo As Decimal
        suryo = 0

        For iRow As Integer = 0 To rangeGenAndRyudoKamokuZanRow.Length - 1
            ' Example at month 5: a "P" row with 500 and a non-P row with 120, both read from
            ' "Zandaka4" plus the kessan suffix, give 500 − 120 = 380.
            If rangeGenAndRyudoKamokuZanRow(iRow).TotalSeifuKbn = "P" Then
                If shoriTsukisu(tsukiCount) = 1 Then
                    suryo += NDec(rangeGenAndRyudoKamokuZanRow(iRow).KishuZandaka)
                ElseIf shoriTsukisu(tsukiCount) = 13 Then
                    suryo += NDec(rangeGenAndRyudoKamokuZanRow(iRow).Item("Zandaka11" & kessan))
                Else
                    suryo += NDec(rangeGenAndRyudoKamokuZanRow(iRow).Item("Zandaka" & (shoriTsukisu(tsukiCount) - 1) & kessan))
                End If
            Else
                ' The non-P branch mirrors the P branch with the sign flipped; keep the column
                ' choices of the two branches in step when changing either one.
                If shoriTsukisu(tsukiCount) = 1 Then
                    suryo += NDec(rangeGenAndRyudoKamokuZanRow(iRow).KishuZandaka) * -1
                ElseIf shoriTsukisu(tsukiCount) = 13 Then
                    suryo += NDec(rangeGenAndRyudoKamokuZanRow(iRow).Item("Zandaka11" & kessan)) * -1
                Else
                    suryo += NDec(rangeGenAndRyudoKamokuZanRow(iRow).Item("Zandaka" & (shoriTsukisu(tsukiCount) - 1) & kessan)) * -1
                End If
            End If
        Next

        Return suryo
    End Function

    ''' <summary>
    ''' Returns row 051 minus (251 − 252 + 261 + 271 + 281 + 291), using the month's
    ''' ShikinGuriJisseki column with the kessan suffix. Because 252 follows a minus inside the
    ''' bracket, it ends up added to the result. Example: 051=1000, 251=200, 252=50, 261=30, 291=20
    ''' gives 1000 − (200 − 50 + 30 + 20) = 800. The fields must have been set by
    ''' ShikinguriDataCreate, because indexing a field that is still Nothing throws
    ''' NullReferenceException.
    ''' </summary>
    Private Function GetShunyuGokeiGenYokin(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        ' Any month other than 13 reads only its own single column from each row.
        If shoriTsukisu(tsukiCount) <> 13 Then
            Return NDec(shikinguriDataRow051("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) - _
                   (NDec(shikinguriDataRow251("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) - _
                    NDec(shikinguriDataRow252("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow261("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow271("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow281("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow291("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)))
        Else
            ' Month 13 applies the same formula to the sum of each row's month 12 and month 13
            ' columns. For example, 051 holding 600 and 400 counts as 1000.
            Return NDec(shikinguriDataRow051("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow051("ShikinGuriJisseki13" & kessan)) - _
                   (NDec(shikinguriDataRow251("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow251("ShikinGuriJisseki13" & kessan)) - _
                    (NDec(shikinguriDataRow252("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow252("ShikinGuriJisseki13" & kessan))) + _
                    (NDec(shikinguriDataRow261("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow261("ShikinGuriJisseki13" & kessan))) + _
                    (NDec(shikinguriDataRow271("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow271("ShikinGuriJisseki13" & kessan))) + _
                    (NDec(shikinguriDataRow281("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow281("ShikinGuriJisseki13" & kessan))) + _
                    (NDec(shikinguriDataRow291("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow291("ShikinGuriJisseki13" & kessan))))
        End If
    End Function

    ''' <summary>
    ''' Returns row 052's column for the month. When the month is 13, it returns the month 12 and
    ''' month 13 columns added together, matching how the other getters merge those months.
    ''' </summary>
    Private Function GetShunyuGokeiTegata(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        If shoriTsukisu(tsukiCount) <> 13 Then
            Return NDec(shikinguriDataRow052("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan))
        Else
            Return NDec(shikinguriDataRow052("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow052("ShikinGuriJisseki13" & kessan))
        End If
    End Function

    ''' <summary>
    ''' Returns 191 + 252 − (201 + 211 + 221 + 231 + 241), using the month's column with the kessan
    ''' suffix. Row 252 raises this result just as it raises GetShunyuGokeiGenYokin. Example:
    ''' 191=500, 252=50, 201=100 and the rest 0 gives 450.
    ''' </summary>
    Private Function GetShishutsuGokeiGenYokin(ByVal tsukiCount As Integer, ByVal kessan As String) As Decimal
        If shoriTsukisu(tsukiCount) <> 13 Then
            Return NDec(shikinguriDataRow191("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                   NDec(shikinguriDataRow252("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) - _
                   (NDec(shikinguriDataRow201("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow211("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow221("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow231("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)) + _
                    NDec(shikinguriDataRow241("ShikinGuriJisseki" & shoriTsukisu(tsukiCount) & kessan)))
        Else
            ' Month 13 puts the sum of the month 12 and month 13 columns of each row into the same
            ' formula. For example, 191 holding 300 and 200 enters as 500.
            Return NDec(shikinguriDataRow191("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow191("ShikinGuriJisseki13" & kessan)) + _
                   (NDec(shikinguriDataRow252("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow252("ShikinGuriJisseki13" & kessan))) - _
                   (NDec(shikinguriDataRow201("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow201("ShikinGuriJisseki13" & kessan)) + _
                    (NDec(shikinguriDataRow211("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow211("ShikinGuriJisseki13" & kessan))) + _
                    (NDec(shikinguriDataRow221("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow221("ShikinGuriJisseki13" & kessan))) + _
                    (NDec(shikinguriDataRow231("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow231("ShikinGuriJisseki13" & kessan))) + _
                    (NDec(shikinguriDataRow241("ShikinGuriJisseki12" & kessan)) + NDec(shikinguriDataRow241("ShikinGuriJisseki13" & kessan))))
        End If
    End Function

End Class
