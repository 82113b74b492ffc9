' Turns the budget rows for one report line into at most one summary row, at both the account
' level and the total-account level. Each Make method first drops rows whose amount for the chosen
' month and whose cumulative amount are both zero. It then copies each kept row and passes the
' copy to the matching Join method, which adds the annual and twelve monthly amounts into one
' accumulator, negating them when an order row marks the source as "M" on row kind "0". As a side
' effect the Make methods write the class fields kamokuName and kamokuCode, and they clear
' kamokuFirstFlag. Callers therefore need kamokuFirstFlag set before each group for the code
' comparison to start fresh. A third reader does the same month lookup for department
' total-account rows.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "privateメソッド"

#Region "勘定科目別予算における予算額　摘要なし　（編　予算額.　勘定科目別　のデータを摘要なしに集約したもの）取得"
    ''' <summary>
    ''' Reads one amount from an account budget row, where tsukisu selects the month. Without
    ''' isRuikei it reads column itemName plus the month number, the bare itemName column when
    ''' tsukisu is 0, and 0 when tsukisu is 13. With isRuikei it returns NenYosanGaku for 13, and
    ''' otherwise sums months 1 through tsukisu. For example, tsukisu 3 gives YosanGaku1 +
    ''' YosanGaku2 + YosanGaku3.
    ''' </summary>
    Private Function GetKingakuFromKamokuYosan(ByVal tsukisu As Integer, ByVal itemName As String, ByVal kamokuYosanDataRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, Optional ByVal isRuikei As Boolean = False) As Decimal
        Dim ret As Decimal

        If Not isRuikei Then
            ' In this account-level reader, 13 has no single-month column, so the result is 0. The
            ' total-account readers instead read month 12 here.
            If tsukisu = 13 Then
                ret = 0
            ElseIf tsukisu = 0 Then
                ret = NDec(kamokuYosanDataRow.Item(itemName))
            Else
                ret = NDec(kamokuYosanDataRow.Item(itemName + tsukisu.ToString))
            End If
        Else
            ' 13 stands for the whole year, so the stored annual figure is used rather than a sum
            ' of the monthly columns.
            If tsukisu = 13 Then
                ret = kamokuYosanDataRow.NenYosanGaku
            Else
                ' When tsukisu is 0 this loop does not run and the result stays 0. Column names
                ' are built as itemName followed by the month number, so for example "YosanGaku"
                ' and 7 give "YosanGaku7".
                For j As Integer = 1 To tsukisu
                    ret += NDec(kamokuYosanDataRow.Item(String.Format("{0}{1}", itemName, j)))
                Next
            End If
        End If
        Return ret
    End Function

#End Region

    ''' <summary>
    ''' Merges the account budget rows of one report line into a result table that ends up with zero
    ''' or one row. With a single input row, that row is kept only if its amounts are not both zero.
    ''' With several rows, every nonzero row is added into one accumulator, and the header fields
    ''' come from the row that matches the order row with the lowest code. An empty input array
    ''' skips both branches and returns an empty array.
    ''' </summary>
    Private Function MakeKamokuYosanData(ByVal tsukisu As Integer, _
                                         ByVal chohyoOrderExRow() As VZaiChohyoOrderExData. _
                                         V_ZaiChohyoOrderExRow, _
                                         ByVal kamokuYosanDataRow() As CZaiKamokuYosanData. _
                                         C_ZaiKamokuYosanRow) As CZaiKamokuYosanData. _
                                         C_ZaiKamokuYosanRow()
        Dim resultCZaiKamokuYosanData As New CZaiKamokuYosanData
        Dim flg As Boolean = True
        Dim codeName As String = String.Empty
        Dim targetInyo As Integer = 0
        Dim tempCZaiKamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
        Dim CZaiKamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

        '1つのデータのみの場合
        If kamokuYosanDataRow.Length = 1 Then
            Dim wCZaiKamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
            ' The header fields are copied before the zero check. If the row is then dropped, this
            ' new row is simply never added to the table.
            wCZaiKamokuYosanRow = resultCZaiKamokuYosanData. _
                                      C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
            wCZaiKamokuYosanRow.NKamokuNaibuID = kamokuYosanDataRow(0).NKamokuNaibuID
            wCZaiKamokuYosanRow.NKamokuCode = kamokuYosanDataRow(0).NKamokuCode
            wCZaiKamokuYosanRow.NHyojiName = kamokuYosanDataRow(0).NHyojiName
            wCZaiKamokuYosanRow.NTotalHyoKbn = kamokuYosanDataRow(0).NTotalHyoKbn
            wCZaiKamokuYosanRow.NTotalLevelKbn = kamokuYosanDataRow(0).NTotalLevelKbn
            wCZaiKamokuYosanRow.NTotalSeifuKbn = kamokuYosanDataRow(0).NTotalSeifuKbn
            wCZaiKamokuYosanRow.NShukeisakiNaibuID = kamokuYosanDataRow(0).NShukeisakiNaibuID

            flg = True

            ' A row is dropped only when both the selected month's amount and the cumulative
            ' amount up to that month are zero. For tsukisu 13 the month amount is always 0, so
            ' the decision rests on NenYosanGaku alone.
            If GetKingakuFromKamokuYosan(tsukisu, "YosanGaku", kamokuYosanDataRow(0)) = 0 _
            AndAlso GetKingakuFromKamokuYosan(tsukisu, "YosanGaku", kamokuYosanDataRow(0), True) = 0 Then
                flg = False
            End If

            If flg = True Then
                tempCZaiKamokuYosanRow = resultCZaiKamokuYosanData.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                ' The amounts are copied into a fresh row of the result table, and Join reads from
                ' that copy.
                tempCZaiKamokuYosanRow = CreateKamokuYosanData(tempCZaiKamokuYosanRow, kamokuYosanDataRow(0))
                wCZaiKamokuYosanRow = JoinKamokuYosanData(wCZaiKamokuYosanRow, tempCZaiKamokuYosanRow, chohyoOrderExRow)
                resultCZaiKamokuYosanData.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(wCZaiKamokuYosanRow)
                ' In the single-row branch only kamokuName is set. kamokuCode and kamokuFirstFlag
                ' are left as they were.
                kamokuName = kamokuYosanDataRow(0).HyojiName
            End If
        ElseIf kamokuYosanDataRow.Length > 1 Then

            Dim tmp As Boolean = False

            ' This one accumulator receives the sum of all kept rows and is added to the table
            ' once, after the loop.
            CZaiKamokuYosanRow = resultCZaiKamokuYosanData.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow

            ' Finds the index of the order row with the smallest KamokuCodeChar by String.Compare.
            ' For example, codes "0300" and "0120" select the index of "0120". An empty code keeps
            ' codeName empty, so the next row replaces it. chohyoOrderExRow must hold at least one
            ' row, because targetInyo is then used as an index.
            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                If codeName.Equals(String.Empty) _
                OrElse String.Compare(chohyoOrderExRow(i).KamokuCodeChar, codeName) < 0 Then
                    codeName = chohyoOrderExRow(i).KamokuCodeChar
                    targetInyo = i
                End If
            Next

            For m As Integer = 0 To kamokuYosanDataRow.Length - 1
                ' The header fields come from the source row whose ID equals the chosen order
                ' row's InyoKamokuNaibuID, whatever its amounts are. If no source row matches, the
                ' header fields of the accumulator stay unset.
                If kamokuYosanDataRow(m).KamokuNaibuID = chohyoOrderExRow(targetInyo).InyoKamokuNaibuID Then
                    CZaiKamokuYosanRow.NKamokuNaibuID = kamokuYosanDataRow(m).NKamokuNaibuID
                    CZaiKamokuYosanRow.NKamokuCode = kamokuYosanDataRow(m).NKamokuCode
                    CZaiKamokuYosanRow.NHyojiName = kamokuYosanDataRow(m).NHyojiName
                    CZaiKamokuYosanRow.NTotalHyoKbn = kamokuYosanDataRow(m).NTotalHyoKbn
                    CZaiKamokuYosanRow.NTotalLevelKbn = kamokuYosanDataRow(m).NTotalLevelKbn
                    CZaiKamokuYosanRow.NTotalSeifuKbn = kamokuYosanDataRow(m).NTotalSeifuKbn
                    CZaiKamokuYosanRow.NShukeisakiNaibuID = kamokuYosanDataRow(m).NShukeisakiNaibuID
                End If

                flg = True

                ' The same zero filter as the single-row branch is applied to each source row on
                ' its own, so only nonzero rows reach the sum.
                If GetKingakuFromKamokuYosan(tsukisu, "YosanGaku", kamokuYosanDataRow(m)) = 0 _
                AndAlso GetKingakuFromKamokuYosan(tsukisu, "YosanGaku", kamokuYosanDataRow(m), True) = 0 Then
                    flg = False
                End If

                If flg = True Then
                    tempCZaiKamokuYosanRow = resultCZaiKamokuYosanData. _
                                            C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                    tempCZaiKamokuYosanRow = CreateKamokuYosanData(tempCZaiKamokuYosanRow, _
                                                                   kamokuYosanDataRow(m))
                    CZaiKamokuYosanRow = JoinKamokuYosanData(CZaiKamokuYosanRow, _
                                                             tempCZaiKamokuYosanRow, _
                                                             chohyoOrderExRow)

                    ' kamokuFirstFlag seeds kamokuCode and kamokuName from the first kept row. It
                    ' is only cleared within these methods, so a flag already False keeps the
                    ' previous group's code as the starting point.
                    If kamokuFirstFlag Then
                        kamokuCode = kamokuYosanDataRow(m).KamokuCodeChar
                        kamokuName = kamokuYosanDataRow(m).HyojiName
                        kamokuFirstFlag = False
                    End If

                    ' Keeps the name of the kept row with the smallest KamokuCodeChar. For
                    ' example, kept codes "0500" then "0210" leave kamokuCode at "0210".
                    If String.Compare(kamokuYosanDataRow(m).KamokuCodeChar, kamokuCode) < 0 Then
                        kamokuCode = kamokuYosanDataRow(m).KamokuCodeChar
                        kamokuName = kamokuYosanDataRow(m).HyojiName
                    End If

                    tmp = True
                End If
            Next

            ' Added only if tmp is set, so with every source row dropped the result is empty, as in
            ' the total-account version.
            If tmp Then
                resultCZaiKamokuYosanData.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(CZaiKamokuYosanRow)
            End If


        End If

        ' Select with no filter returns every row of the result table, which is none or the single
        ' accumulated row, cast to the typed row array.
        Return CType(resultCZaiKamokuYosanData.C_ZaiKamokuYosan.Select(), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())
    End Function

    ''' <summary>
    ''' Fills a new row with all column values of sourceRow by assigning ItemArray. The caller's
    ''' source row is left unchanged.
    ''' </summary>
    Private Function CreateKamokuYosanData(ByVal targetRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, ByVal sourceRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow) As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

        targetRow.ItemArray = sourceRow.ItemArray
        Return targetRow
    End Function
    ''' <summary>
    ''' Adds the annual amount and the twelve monthly amounts of sourceRow into targetRow, updating
    ''' targetRow in place and returning it. The sign is -1 when any order row refers to this source
    ''' by InyoKamokuNaibuID with GyoKbn "0" and KamokuTotalSeifuKbn "M", and +1 otherwise.
    ''' </summary>
    Private Function JoinKamokuYosanData(ByVal targetRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, _
                                         ByVal sourceRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, _
                                         ByVal chohyoOrderExRow() As VZaiChohyoOrderExData. _
                                         V_ZaiChohyoOrderExRow) As CZaiKamokuYosanData. _
                                         C_ZaiKamokuYosanRow

        Dim fugo As Decimal = 1

        ' The first matching order row decides the sign, and the search stops there. A source that
        ' no order row refers to is added with a positive sign.
        For cnt2 As Integer = 0 To chohyoOrderExRow.Length - 1

            If sourceRow.KamokuNaibuID = chohyoOrderExRow(cnt2).InyoKamokuNaibuID AndAlso _
                chohyoOrderExRow(cnt2).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(cnt2).KamokuTotalSeifuKbn.Equals("M") Then
                fugo = -1
                Exit For
            End If

        Next

        ' For example, a target month value of 500 and a source value of 200 become 300 when the
        ' sign is -1, and 700 when it is +1.
        targetRow.NenYosanGaku += (sourceRow.NenYosanGaku * fugo)
        targetRow.YosanGaku1 += (sourceRow.YosanGaku1 * fugo)
        targetRow.YosanGaku2 += (sourceRow.YosanGaku2 * fugo)
        targetRow.YosanGaku3 += (sourceRow.YosanGaku3 * fugo)
        targetRow.YosanGaku4 += (sourceRow.YosanGaku4 * fugo)
        targetRow.YosanGaku5 += (sourceRow.YosanGaku5 * fugo)
        targetRow.YosanGaku6 += (sourceRow.YosanGaku6 * fugo)
        targetRow.YosanGaku7 += (sourceRow.YosanGaku7 * fugo)
        targetRow.YosanGaku8 += (sourceRow.YosanGaku8 * fugo)
        targetRow.YosanGaku9 += (sourceRow.YosanGaku9 * fugo)
        targetRow.YosanGaku10 += (sourceRow.YosanGaku10 * fugo)
        targetRow.YosanGaku11 += (sourceRow.YosanGaku11 * fugo)
        targetRow.YosanGaku12 += (sourceRow.YosanGaku12 * fugo)

        Return targetRow
    End Function


#Region "合計科目別予算における予算額　摘要なし　取得"
    ''' <summary>
    ''' Works like GetKingakuFromKamokuYosan on total-account rows, except that a non-cumulative
    ''' tsukisu of 13 returns the month 12 column instead of 0.
    ''' </summary>
    Private Function GetKingakuFromGokeiKamokuYosan(ByVal tsukisu As Integer, ByVal itemName As String, ByVal gokeiKamokuYosanDataRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, Optional ByVal isRuikei As Boolean = False) As Decimal
        Dim ret As Decimal
        If Not isRuikei Then
            ' 13 reads month 12 here, so in the zero filter a year-end request looks at December's
            ' amount as well as the annual figure.
            If tsukisu = 13 Then
                ret = NDec(gokeiKamokuYosanDataRow.Item(itemName & 12))
            ElseIf tsukisu = 0 Then
                ret = NDec(gokeiKamokuYosanDataRow.Item(itemName))
            Else
                ret = NDec(gokeiKamokuYosanDataRow.Item(itemName + tsukisu.ToString))
            End If
        Else
            If tsukisu = 13 Then
                ret = gokeiKamokuYosanDataRow.NenYosanGaku
            Else
                For j As Integer = 1 To tsukisu
                    ret += NDec(gokeiKamokuYosanDataRow.Item(String.Format("{0}{1}", itemName, j)))
                Next
            End If
        End If
        Return ret
    End Function
    ''' <summary>
    ''' Same merge as MakeKamokuYosanData, applied to total-account rows. It matches on
    ''' GokeiNaibuID, copies the Hyo, Level and Seifu headers, and tracks GokeiCodeChar as
    ''' kamokuCode.
    ''' </summary>
    Private Function MakeGokeiKamokuYosanData(ByVal tsukisu As Integer, _
                                         ByVal chohyoOrderExRow() As VZaiChohyoOrderExData. _
                                         V_ZaiChohyoOrderExRow, _
                                         ByVal gokeiKamokuYosanDataRow() As CZaiGokeiKamokuYosanData. _
                                         C_ZaiGokeiKamokuYosanRow) As CZaiGokeiKamokuYosanData. _
                                         C_ZaiGokeiKamokuYosanRow()

        Dim resultCZaiGokeiKamokuYosanData As New CZaiGokeiKamokuYosanData
        Dim flg As Boolean = True
        Dim codeName As String = String.Empty
        Dim targetInyo As Integer = 0
        Dim tempCZaiGokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow

        '1つのデータのみの場合
        If gokeiKamokuYosanDataRow.Length = 1 Then
            Dim wCZaiGokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
            wCZaiGokeiKamokuYosanRow = resultCZaiGokeiKamokuYosanData. _
                                      C_ZaiGokeiKamokuYosan.NewC_ZaiGokeiKamokuYosanRow
            wCZaiGokeiKamokuYosanRow.NGokeiNaibuID = gokeiKamokuYosanDataRow(0).NGokeiNaibuID
            wCZaiGokeiKamokuYosanRow.NGokeiCode = gokeiKamokuYosanDataRow(0).NGokeiCode
            wCZaiGokeiKamokuYosanRow.NHyojiName = gokeiKamokuYosanDataRow(0).NHyojiName
            wCZaiGokeiKamokuYosanRow.NHyoKbn = gokeiKamokuYosanDataRow(0).NHyoKbn
            wCZaiGokeiKamokuYosanRow.NLevelKbn = gokeiKamokuYosanDataRow(0).NLevelKbn
            wCZaiGokeiKamokuYosanRow.NSeifuKbn = gokeiKamokuYosanDataRow(0).NSeifuKbn
            wCZaiGokeiKamokuYosanRow.NShukeisakiNaibuID = gokeiKamokuYosanDataRow(0).NShukeisakiNaibuID

            flg = True

            If GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", gokeiKamokuYosanDataRow(0)) = 0 _
            AndAlso GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", gokeiKamokuYosanDataRow(0), True) = 0 Then
                flg = False
            End If

            If flg = True Then
                tempCZaiGokeiKamokuYosanRow = resultCZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.NewC_ZaiGokeiKamokuYosanRow
                tempCZaiGokeiKamokuYosanRow = CreateGokeiKamokuYosanData(tempCZaiGokeiKamokuYosanRow, gokeiKamokuYosanDataRow(0))
                wCZaiGokeiKamokuYosanRow = JoinGokeiKamokuYosanData(wCZaiGokeiKamokuYosanRow, tempCZaiGokeiKamokuYosanRow, chohyoOrderExRow)
                resultCZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.AddC_ZaiGokeiKamokuYosanRow(wCZaiGokeiKamokuYosanRow)
                ' As in the account-level version, the single-row path sets only kamokuName.
                kamokuName = gokeiKamokuYosanDataRow(0).HyojiName
            End If
        ElseIf gokeiKamokuYosanDataRow.Length > 1 Then

            Dim tmp As Boolean = False

            Dim CZaiGokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
            CZaiGokeiKamokuYosanRow = resultCZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.NewC_ZaiGokeiKamokuYosanRow

            ' Picks the order row with the smallest KamokuCodeChar. That row's InyoKamokuNaibuID
            ' is then compared with GokeiNaibuID to choose which source row supplies the header.
            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                If codeName.Equals(String.Empty) _
                OrElse String.Compare(chohyoOrderExRow(i).KamokuCodeChar, codeName) < 0 Then
                    codeName = chohyoOrderExRow(i).KamokuCodeChar
                    targetInyo = i
                End If
            Next

            For m As Integer = 0 To gokeiKamokuYosanDataRow.Length - 1
                ' The header fields are taken from the matching row even if its amounts later fail
                ' the zero filter.
                If gokeiKamokuYosanDataRow(m).GokeiNaibuID = chohyoOrderExRow(targetInyo).InyoKamokuNaibuID Then
                    CZaiGokeiKamokuYosanRow.NGokeiNaibuID = gokeiKamokuYosanDataRow(m).NGokeiNaibuID
                    CZaiGokeiKamokuYosanRow.NGokeiCode = gokeiKamokuYosanDataRow(m).NGokeiCode
                    CZaiGokeiKamokuYosanRow.NHyojiName = gokeiKamokuYosanDataRow(m).NHyojiName
                    CZaiGokeiKamokuYosanRow.NHyoKbn = gokeiKamokuYosanDataRow(m).NHyoKbn
                    CZaiGokeiKamokuYosanRow.NLevelKbn = gokeiKamokuYosanDataRow(m).NLevelKbn
                    CZaiGokeiKamokuYosanRow.NSeifuKbn = gokeiKamokuYosanDataRow(m).NSeifuKbn
                    CZaiGokeiKamokuYosanRow.NShukeisakiNaibuID = gokeiKamokuYosanDataRow(m).NShukeisakiNaibuID
                End If

                flg = True

                If GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", gokeiKamokuYosanDataRow(m)) = 0 _
                AndAlso GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", gokeiKamokuYosanDataRow(m), True) = 0 Then
                    flg = False
                End If

                If flg = True Then
                    tempCZaiGokeiKamokuYosanRow = resultCZaiGokeiKamokuYosanData. _
                                            C_ZaiGokeiKamokuYosan.NewC_ZaiGokeiKamokuYosanRow
                    tempCZaiGokeiKamokuYosanRow = CreateGokeiKamokuYosanData(tempCZaiGokeiKamokuYosanRow, _
                                                                   gokeiKamokuYosanDataRow(m))
                    CZaiGokeiKamokuYosanRow = JoinGokeiKamokuYosanData(CZaiGokeiKamokuYosanRow, _
                                                             tempCZaiGokeiKamokuYosanRow, _
                                                             chohyoOrderExRow)

                    ' Shares the kamokuFirstFlag, kamokuCode and kamokuName fields with the
                    ' account-level merge. Here the smallest GokeiCodeChar among the kept rows
                    ' wins.
                    If kamokuFirstFlag Then
                        kamokuCode = gokeiKamokuYosanDataRow(m).GokeiCodeChar
                        kamokuName = gokeiKamokuYosanDataRow(m).HyojiName
                        kamokuFirstFlag = False
                    End If

                    If String.Compare(gokeiKamokuYosanDataRow(m).GokeiCodeChar, kamokuCode) < 0 Then
                        kamokuCode = gokeiKamokuYosanDataRow(m).GokeiCodeChar
                        kamokuName = gokeiKamokuYosanDataRow(m).HyojiName
                    End If
                    tmp = True
                End If
            Next

            If tmp Then
                resultCZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.AddC_ZaiGokeiKamokuYosanRow(CZaiGokeiKamokuYosanRow)
            End If
        End If

        ' Returns none or one accumulated row. It is empty when the input was empty or when every
        ' row was zero for the month and the cumulative check.
        Return CType(resultCZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.Select(), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

    End Function

    ''' <summary>
    ''' Copies every column value of sourceRow into the new target row by assigning ItemArray.
    ''' </summary>
    Private Function CreateGokeiKamokuYosanData(ByVal targetRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, ByVal sourceRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow) As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
        targetRow.ItemArray = sourceRow.ItemArray
        Return targetRow
    End Function
    ''' <summary>
    ''' Total-account version of the signed sum. Here the order row's InyoKamokuNaibuID is compared
    ''' with the source's GokeiNaibuID.
    ''' </summary>
    Private Function JoinGokeiKamokuYosanData(ByVal targetRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, _
                                         ByVal sourceRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, _
                                         ByVal chohyoOrderExRow() As VZaiChohyoOrderExData. _
                                         V_ZaiChohyoOrderExRow) As CZaiGokeiKamokuYosanData. _
                                         C_ZaiGokeiKamokuYosanRow

        Dim fugo As Decimal = 1

        For cnt2 As Integer = 0 To chohyoOrderExRow.Length - 1

            ' Only an order row of kind "0" with Seifu "M" flips the sign, and the first match
            ' ends the search.
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(cnt2).InyoKamokuNaibuID AndAlso _
                chohyoOrderExRow(cnt2).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(cnt2).KamokuTotalSeifuKbn.Equals("M") Then
                fugo = -1
                Exit For
            End If

        Next

        ' The annual amount and each of the twelve monthly amounts are added with the same sign,
        ' so a negated source lowers every month of the total.
        targetRow.NenYosanGaku += (sourceRow.NenYosanGaku * fugo)
        targetRow.YosanGaku1 += (sourceRow.YosanGaku1 * fugo)
        targetRow.YosanGaku2 += (sourceRow.YosanGaku2 * fugo)
        targetRow.YosanGaku3 += (sourceRow.YosanGaku3 * fugo)
        targetRow.YosanGaku4 += (sourceRow.YosanGaku4 * fugo)
        targetRow.YosanGaku5 += (sourceRow.YosanGaku5 * fugo)
        targetRow.YosanGaku6 += (sourceRow.YosanGaku6 * fugo)
        targetRow.YosanGaku7 += (sourceRow.YosanGaku7 * fugo)
        targetRow.YosanGaku8 += (sourceRow.YosanGaku8 * fugo)
        targetRow.YosanGaku9 += (sourceRow.YosanGaku9 * fugo)
        targetRow.YosanGaku10 += (sourceRow.YosanGaku10 * fugo)
        targetRow.YosanGaku11 += (sourceRow.YosanGaku11 * fugo)
        targetRow.YosanGaku12 += (sourceRow.YosanGaku12 * fugo)

        Return targetRow
    End Function
#End Region

#Region "部門別合計科目予算における予算額　摘要なし　取得"
    ''' <summary>
    ''' Reads one amount from a department total-account budget row by the same rules as the
    ''' total-account reader. Non-cumulative 13 reads the month 12 column, 0 reads the bare itemName
    ''' column, and cumulative 13 returns NenYosanGaku.
    ''' </summary>
    Private Function GetKingakuFromBumonGokeiKamokuYosan(ByVal tsukisu As Integer, _
                                                         ByVal itemName As String, _
                                                         ByVal bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData. _
                                                         C_ZaiBumonGokeiKamokuYosanRow, _
                                                         Optional ByVal isRuikei As Boolean = False) As Decimal

        Dim result As Decimal

        If Not isRuikei Then
            If tsukisu = 13 Then
                ' Month 12 stands in for 13 when a single-month value is asked for.
                result = NDec(bumonGokeiKamokuYosanRow.Item(itemName & 12))
            ElseIf tsukisu = 0 Then
                result = NDec(bumonGokeiKamokuYosanRow.Item(itemName))
            Else
                result = NDec(bumonGokeiKamokuYosanRow.Item(itemName + tsukisu.ToString))
            End If
        Else
            If tsukisu = 13 Then
                result = bumonGokeiKamokuYosanRow.NenYosanGaku
            Else
                ' Sums months 1 through tsukisu, so tsukisu 2 adds the two columns itemName1 and
                ' itemName2. For tsukisu 0 the loop does not run and the result is 0.
                For i As Integer = 1 To tsukisu
                    result = result + NDec(bumonGokeiKamokuYosanRow.Item(String.Format("{0}{1}", itemName, i)))
                Next
            End If
        End If

        Return result

    End Function
#End Region

#End Region

End Class
