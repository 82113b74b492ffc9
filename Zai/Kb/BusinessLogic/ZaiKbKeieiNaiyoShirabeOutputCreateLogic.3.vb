' Builds summary rows for an output report by matching rows in detail datasets against the
' internal IDs listed in element datasets. One routine folds every matching account balance and
' fixed-cost row into a single new row, flipping the sign of rows marked "M" and filling one of
' two column families chosen by an output-style flag. The other routine copies each matching
' total-account balance row unchanged. Both write into a target dataset supplied by the caller and
' return nothing.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data

Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess.ZaiKbKeieiNaiyoShirabeDataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data.ZaiCommonDataSet

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メソッド"

#Region "サマリーテーブル項目（科目残高／固定費）"
    ''' <summary>
    ''' Folds all matched detail rows into one accumulator row. For example, KishuZandaka values of
    ''' 500 (flag not "M") and 200 (flag "M") contribute 500 - 200 = 300.
    ''' </summary>
    Private Sub SummaryKamokuZandakaAndKoteihi( _
      ByVal yosoKanjoKamoku As ZaiKanjoKamokuData, _
      ByVal kamokuZandakaAndKoteihi As CZaiKamokuZandakaAndKoteihiData, _
      ByVal addKamokuZandakaAndKoteihiData As CZaiKamokuZandakaAndKoteihiData, _
      ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow)

        ' With no element dataset, nothing is appended. An element dataset with zero rows still
        ' falls through and appends one row that holds only its initial column values.
        If yosoKanjoKamoku Is Nothing Then
            Exit Sub
        End If

        Dim addKamokuZandakaAndKoteihiRow As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim kamokuZandakaAndKoteihiRowList As CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow()
        Dim minusFlag As Decimal

        ' The accumulator row is created once, outside both loops, and stays detached from its
        ' table until the end, so every addition below lands on this same row.
        addKamokuZandakaAndKoteihiRow = addKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow

        For i As Integer = 0 To yosoKanjoKamoku.M_ZaiKanjoKamoku.Count - 1
            ' The filter is built by string concatenation of the numeric ID. An ID can match zero
            ' or many rows, and an ID listed twice in the element data has its rows added twice.
            kamokuZandakaAndKoteihiRowList = CType(kamokuZandakaAndKoteihi.C_ZaiKamokuZandakaAndKoteihi.Select("KamokuNaibuID = " & yosoKanjoKamoku.M_ZaiKanjoKamoku(i).KamokuNaibuID.ToString()), CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow())
            For j As Integer = 0 To kamokuZandakaAndKoteihiRowList.Length - 1
                ' Only the exact value "M" negates the row. Every other value, including an
                ' unexpected code, adds the row as positive.
                If kamokuZandakaAndKoteihiRowList(j).TotalSeifuKbn.Equals("M") Then
                    minusFlag = -1
                Else
                    minusFlag = 1
                End If

                ' This column is read through the typed property, whereas the period columns below
                ' pass both operands through NullReplace.NDec first.
                addKamokuZandakaAndKoteihiRow.KishuZandaka += kamokuZandakaAndKoteihiRowList(j).KishuZandaka * minusFlag

                ' A False flag fills only the "KessanNashi"-suffixed columns and a True flag fills
                ' only the plain columns. The family that is not chosen keeps the new row's
                ' initial values.
                If outputStyleRow.KbKeieiShirabeKessanShiwakeKbn = False Then
                    ' Thirteen periods times eight column families are reached through names built
                    ' at run time, such as "Zandaka7KessanNashi". Renaming a dataset column
                    ' therefore fails only when this code runs, not when it compiles.
                    For k As Integer = 1 To 13 Step 1
                        addKamokuZandakaAndKoteihiRow("KarikataHasseiGaku" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("KarikataHasseiGaku" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("KarikataHasseiGaku" & k.ToString() & "KessanNashi")) * minusFlag
                        addKamokuZandakaAndKoteihiRow("KashikataHasseiGaku" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("KashikataHasseiGaku" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("KashikataHasseiGaku" & k.ToString() & "KessanNashi")) * minusFlag
                        addKamokuZandakaAndKoteihiRow("HasseiGaku" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("HasseiGaku" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("HasseiGaku" & k.ToString() & "KessanNashi")) * minusFlag
                        addKamokuZandakaAndKoteihiRow("Zandaka" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("Zandaka" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("Zandaka" & k.ToString() & "KessanNashi")) * minusFlag
                        addKamokuZandakaAndKoteihiRow("Koteihi" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("Koteihi" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("Koteihi" & k.ToString() & "KessanNashi")) * minusFlag
                        addKamokuZandakaAndKoteihiRow("Hendohi" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("Hendohi" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("Hendohi" & k.ToString() & "KessanNashi")) * minusFlag
                        addKamokuZandakaAndKoteihiRow("KoteihiRuikei" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("KoteihiRuikei" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("KoteihiRuikei" & k.ToString() & "KessanNashi")) * minusFlag
                        addKamokuZandakaAndKoteihiRow("HendohiRuikei" & k.ToString() & "KessanNashi") = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("HendohiRuikei" & k.ToString() & "KessanNashi")) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("HendohiRuikei" & k.ToString() & "KessanNashi")) * minusFlag
                    Next k
                Else
                    ' This is the same accumulation over the unsuffixed names, for example
                    ' "Koteihi13", with the same sign factor applied.
                    For k As Integer = 1 To 13 Step 1
                        addKamokuZandakaAndKoteihiRow("KarikataHasseiGaku" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("KarikataHasseiGaku" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("KarikataHasseiGaku" & k.ToString())) * minusFlag
                        addKamokuZandakaAndKoteihiRow("KashikataHasseiGaku" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("KashikataHasseiGaku" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("KashikataHasseiGaku" & k.ToString())) * minusFlag
                        addKamokuZandakaAndKoteihiRow("HasseiGaku" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("HasseiGaku" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("HasseiGaku" & k.ToString())) * minusFlag
                        addKamokuZandakaAndKoteihiRow("Zandaka" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("Zandaka" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("Zandaka" & k.ToString())) * minusFlag
                        addKamokuZandakaAndKoteihiRow("Koteihi" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("Koteihi" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("Koteihi" & k.ToString())) * minusFlag
                        addKamokuZandakaAndKoteihiRow("Hendohi" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("Hendohi" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("Hendohi" & k.ToString())) * minusFlag
                        addKamokuZandakaAndKoteihiRow("KoteihiRuikei" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("KoteihiRuikei" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("KoteihiRuikei" & k.ToString())) * minusFlag
                        addKamokuZandakaAndKoteihiRow("HendohiRuikei" & k.ToString()) = NullReplace.NDec(addKamokuZandakaAndKoteihiRow("HendohiRuikei" & k.ToString())) + NullReplace.NDec(kamokuZandakaAndKoteihiRowList(j)("HendohiRuikei" & k.ToString())) * minusFlag
                    Next k
                End If

            Next j
        Next i

        ' The single summed row is appended exactly once, after every element ID has been
        ' processed.
        addKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.AddC_ZaiKamokuZandakaAndKoteihiRow(addKamokuZandakaAndKoteihiRow)

    End Sub

#End Region

#Region "ほか"

#Region "サマリーテーブル項目（合計科目）"
    ''' <summary>
    ''' Copies every total-account balance row whose GokeiNaibuID appears in the element list into
    ''' the target table, one copy per source row, with no summing or sign change.
    ''' </summary>
    Private Sub SelectGokeiKamoku( _
Byval yosoGokeiKamoku As ZaiGokeiKamokuData, _
Byval gokeiKamokuZandaka As CZaiGokeiKamokuZandakaData, _
ByVal addGokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData)

        If yosoGokeiKamoku Is Nothing Then
            Exit Sub
        End If

        Dim addGokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim gokeiKamokuZandakaRowList As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        For i As Integer = 0 To yosoGokeiKamoku.M_ZaiGokeiKamoku.Count - 1

            ' The match works like the account filter above, so an ID that appears twice in the
            ' element list yields duplicate copies in the target.
            gokeiKamokuZandakaRowList = CType(gokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & yosoGokeiKamoku.M_ZaiGokeiKamoku(i).GokeiNaibuID.ToString()), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

            For j As Integer = 0 To gokeiKamokuZandakaRowList.Length - 1
                ' A fresh row is created for each source row because a DataRow can belong to only
                ' one table. Copying the ItemArray transfers the values positionally, which works
                ' because source and target are the same typed dataset class and share the same
                ' column order.
                addGokeiKamokuZandakaRow = addGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
                addGokeiKamokuZandakaRow.ItemArray = gokeiKamokuZandakaRowList(j).ItemArray
                addGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(addGokeiKamokuZandakaRow)
            Next j

        Next i

    End Sub
#End Region

#End Region

#End Region

End Class
