' Builds and adjusts statement row sets held in the typed C_ZaiKessanshoZandaka table, plus one
' netting pass over account balances in CZaiKamokuZandakaData. Most methods build a
' DataTable.Select filter with a StringBuilder, usually keyed on HyoKbn. The copy helpers copy the
' matching rows by ItemArray into a fresh dataset, leaving the source untouched. The create
' methods for each HyoKbn only choose the filter and hand it to those helpers. Renumbering, the
' name-copy routines and SetYosobetsuKingakuOutputKbn change rows in place, and
' ExecuteTanaoroshiUchiwakeKa both returns a copy and deletes rows from its input.
' ProcKamokuZanSosai reads and writes each balance through helper getters and setters for one
' month column.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiKsCreateChukanKessanBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 貸借対照表データ(残高)に行番号を付ける
    '
    ' 引数: zandaka ：貸借対照表データ(残高)
    '       hyoKbn ：表区分
    ' -----------------------------------------------------------------------------------------------------------
    Private Sub Renumbering(ByVal zandaka As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, ByVal hyoKbn As Integer)
        ' The filter keeps only rows of the given HyoKbn that take a title number, and the rows
        ' are walked in Renban order. The counters below therefore depend on Renban giving the
        ' printed order.
        Dim filterSb As New StringBuilder("HyoKbn = ")
        filterSb.Append(hyoKbn)
        filterSb.Append(" AND " & "TitleNumberingKbn <> ")
        filterSb.Append(0) ' 付ける

        ' Holds the next heading numeral, from 1 to 10. It is used as a key into numArr, so it
        ' must stay within the table's keys.
        Dim ⅠⅡNum As Integer = 1
        Dim numNum As Integer = 1
        ' Maps heading counts 1 to 10 to the full-width Roman numerals; there is no key beyond 10.
        Dim numArr As Hashtable = New Hashtable
        numArr.Add(1, "Ⅰ")
        numArr.Add(2, "Ⅱ")
        numArr.Add(3, "Ⅲ")
        numArr.Add(4, "Ⅳ")
        numArr.Add(5, "Ⅴ")
        numArr.Add(6, "Ⅵ")
        numArr.Add(7, "Ⅶ")
        numArr.Add(8, "Ⅷ")
        numArr.Add(9, "Ⅸ")
        numArr.Add(10, "Ⅹ")

        ' Select without a row-state argument returns only current rows, so rows deleted earlier
        ' are not numbered.
        For Each row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zandaka.Select(filterSb.ToString, "Renban ")

            Select Case row.TitleNumberingKbn
                Case 1
                    ' Each heading restarts its item count, so items are numbered per section.
                    ' Items seen before any heading are numbered from 1 as well.
                    numNum = 1
                    ' 通し番号
                    row.Numbering = DirectCast(numArr(ⅠⅡNum), String)
                    ⅠⅡNum = ⅠⅡNum + 1
                    ' Caps the counter so the lookup never misses. The eleventh and later headings
                    ' all repeat the tenth numeral rather than getting Nothing.
                    If ⅠⅡNum > 10 Then
                        ' とこまで超えbreak
                        ⅠⅡNum = 10
                    End If
                ' Item rows get a number right-padded to two characters with spaces, so 3 becomes
                ' " 3" and 12 stays "12". Numbers of three digits or more are not padded or cut.
                Case 2
                    ' 通し番号（項）
                    row.Numbering = numNum.ToString.PadLeft(2, " "c)
                    numNum = numNum + 1
                ' Any other TitleNumberingKbn value leaves Numbering as it is and does not touch
                ' either counter.
                Case Else
            End Select
        Next
    End Sub


    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 貸借対照表データ(残高)のフィルタ文字列から貸借対照表データを生成する
    '
    ' 引数: sourceZandaka ：貸借対照表データ(残高)
    '       filterStrig ：フィルタ文字列
    ' -----------------------------------------------------------------------------------------------------------
    Private Function CreateDataSetFromZandaka(ByVal sourceZandaka As CZaiKessanshoZandakaData, ByVal filterStrig As StringBuilder) As CZaiKessanshoZandakaData
        ' Returns a new, separate dataset. Rows are appended in the order Select yields them, so
        ' the result is sorted by HyoKbn, then Renban, whatever the source order was. An empty
        ' match gives an empty table.
        Dim returnDs As New CZaiKessanshoZandakaData

        For Each sourceRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In sourceZandaka.C_ZaiKessanshoZandaka.Select(filterStrig.ToString, "HyoKbn, Renban")

            Dim returnRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = returnDs.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow()
            ' ItemArray copies the column values into a new row that belongs to the returned
            ' table. Edits to the copy do not reach the source row.
            returnRow.ItemArray = sourceRow.ItemArray
            returnDs.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(returnRow)

        Next
        Return returnDs
    End Function


    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 貸借対照表データ(残高)のフィルタ文字列とソート文字列から貸借対照表データを生成する
    '
    ' 引数: sourceZandaka ：貸借対照表データ(残高)
    '       filterStrig ：フィルタ文字列
    '       sortStrig ：ソート文字列
    ' -----------------------------------------------------------------------------------------------------------
    Private Function CreateDataSetFromZandaka(ByVal sourceZandaka As CZaiKessanshoZandakaData, ByVal filterStrig As StringBuilder, ByVal sortStrig As String) As CZaiKessanshoZandakaData
        Dim returnDs As New CZaiKessanshoZandakaData

        ' Same copy as the overload above, except that the caller's sort string fixes the row
        ' order of the result.
        For Each sourceRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In sourceZandaka.C_ZaiKessanshoZandaka.Select(filterStrig.ToString, sortStrig)

            Dim returnRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = returnDs.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow
            returnRow.ItemArray = sourceRow.ItemArray
            returnDs.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(returnRow)

        Next
        Return returnDs
    End Function

    ''' <summary>
    ''' Inserts insertCount copies of a template row into the table. The template is the row with
    ''' TokushuLineKbn 3 that has the highest HyoKbn and, within that, the highest Renban. At least
    ''' one such row must exist, or rows(0) is out of range. insertIndex is one-based.
    ''' </summary>
    Private Sub InsertRowToZandakaData(ByVal zandaka As CZaiKessanshoZandakaData, ByVal insertCount As Integer, ByVal insertIndex As Integer)

        Dim filterSb As New StringBuilder("TokushuLineKbn = ")
        filterSb.Append(3)
        Dim rows As DataRow() = zandaka.C_ZaiKessanshoZandaka.Select(filterSb.ToString, "HyoKbn DESC, Renban DESC")
        For index As Integer = 0 To insertCount - 1
            Dim insertRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow = zandaka.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow()
            ' Each clone takes every column value of the template, including Renban and
            ' TokushuLineKbn, and then has its three KasenKbn flags set to "0".
            insertRow.ItemArray = rows(0).ItemArray
            insertRow.KasenKbnL = "0"
            insertRow.KasenKbnC = "0"
            insertRow.KasenKbnR = "0"
            ' Every clone goes to the same position, so each new one pushes the previous ones
            ' down. The clones are identical, so their final order does not matter. The row was
            ' created by C_ZaiKessanshoZandaka, so Tables(0) has to be that table for InsertAt to
            ' accept it.
            zandaka.Tables(0).Rows.InsertAt(insertRow, insertIndex - 1)
        Next

    End Sub
    ''' <summary>
    ''' Handles the block with HyoKbn 1 and UchiwakeNumber 1, whose GyoKbn "0" rows are the subject
    ''' rows. With exactly one subject row, it changes the input in place and returns an empty
    ''' dataset. With more than one, it returns a sorted copy of the whole block and removes the
    ''' subject and TokushuLineKbn 3 rows from the input. With none, nothing changes and the result
    ''' is empty.
    ''' </summary>
    Protected Function ExecuteTanaoroshiUchiwakeKa(ByVal zandakaDs As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData

        Dim newDs As New CZaiKessanshoZandakaData
        Dim filterKa As New StringBuilder("HyoKbn = ")
        filterKa.Append(CInt(1))
        filterKa.Append(" AND UchiwakeNumber = ")
        filterKa.Append(1)
        filterKa.Append(" AND GyoKbn = '")
        filterKa.Append("0")
        filterKa.Append("'")

        ' CType on the Select result works because a typed table's Select returns an array of its
        ' typed row class.
        Dim useRows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = CType(zandakaDs.C_ZaiKessanshoZandaka.Select(filterKa.ToString()), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        ' Single subject row: the block's GyoKbn "2" rows are deleted from the input, and the
        ' subject row's rule flags are cleared. newDs is never filled in this branch.
        If (useRows.Length = 1) Then
            ' 一行のみの場合は、枠を出力しない。
            Dim filterKamoku As New StringBuilder("HyoKbn = ")
            filterKamoku.Append(CInt(1))
            filterKamoku.Append(" AND UchiwakeNumber = ")
            filterKamoku.Append(1)
            filterKamoku.Append(" AND GyoKbn = '")
            filterKamoku.Append("2")
            filterKamoku.Append("'")
            For Each row As DataRow In zandakaDs.C_ZaiKessanshoZandaka.Select(filterKamoku.ToString())
                row.Delete()
            Next
            useRows(0).KasenKbnL = "0"
            useRows(0).KasenKbnC = "0"
            useRows(0).KasenKbnR = "0"

        ElseIf (useRows.Length > 1) Then

            ' 二行以上の場合、
            ' 科目行以外削除・米未満行(合計行)とその他の列の編集
            Dim filterKei As New StringBuilder("HyoKbn = ")
            filterKei.Append(CInt(1))
            filterKei.Append(" AND UchiwakeNumber = ")
            filterKei.Append(1)
            ' The copy is taken before any deletion or flag change below, so newDs keeps the
            ' block's original rows and KasenKbn values.
            For Each keiRow As DataRow In zandakaDs.C_ZaiKessanshoZandaka.Select(filterKei.ToString(), "HyoKbn, Renban")
                Dim newRow As DataRow = newDs.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow()
                newRow.ItemArray = keiRow.ItemArray
                newDs.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(CType(newRow, CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow))
            Next
            ' This filter has no HyoKbn or UchiwakeNumber term because it runs on newDs, which
            ' holds only the copied block. In the copy, the plain GyoKbn "2" rows get the total
            ' label in NameL.
            Dim filterGokei As New StringBuilder("GyoKbn = '")
            filterGokei.Append("2")
            filterGokei.Append("' AND TokushuLineKbn = ")
            filterGokei.Append(0)
            For Each row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In newDs.C_ZaiKessanshoZandaka.Select(filterGokei.ToString())
                row.NameL = "合計"
            Next
            ' 科目行と合計行以外の削除
            Dim filterKamokuKei As New StringBuilder("HyoKbn = ")
            ' Deletes from the input the subject rows and the TokushuLineKbn 3 rows of the block.
            ' Rows deleted here drop out of later Select calls, which return only current rows.
            filterKamokuKei.Append(CInt(1))
            filterKamokuKei.Append(" AND UchiwakeNumber = ")
            filterKamokuKei.Append(1)
            filterKamokuKei.Append(" AND ( GyoKbn = '")
            filterKamokuKei.Append("0")
            filterKamokuKei.Append("' OR TokushuLineKbn = ")
            filterKamokuKei.Append(3)
            filterKamokuKei.Append(")")
            For Each deleteRow As DataRow In zandakaDs.C_ZaiKessanshoZandaka.Select(filterKamokuKei.ToString())
                deleteRow.Delete()
            Next
            ' 合計行の灰区分、下二線により消区分が"1"の場合、"0"の既存行として取り込まれる為、ここで"0"に書き換える。
            Dim filterKei2 As New StringBuilder("HyoKbn = ")
            ' Runs on the input, not on newDs. The block's remaining plain total rows have all
            ' three rule flags cleared, and the returned copy keeps its original flags.
            filterKei2.Append(CInt(1))
            filterKei2.Append(" AND UchiwakeNumber = ")
            filterKei2.Append(1)
            filterKei2.Append(" AND GyoKbn = '")
            filterKei2.Append("2")
            filterKei2.Append("' AND TokushuLineKbn = ")
            filterKei2.Append(0)
            For Each useRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In CType(zandakaDs.C_ZaiKessanshoZandaka.Select(filterKei2.ToString()), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
                useRow.KasenKbnL = "0"
                useRow.KasenKbnC = "0"
                useRow.KasenKbnR = "0"
            Next

        End If

        ' The caller gets newDs, which holds rows only in the multi-row case. Changes to zandakaDs
        ' are visible to the caller through the same object.
        Return newDs
    End Function

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 資産の貸借対照表データを生成する
    '
    ' 引数: ds ：貸借対照表データ
    ' -----------------------------------------------------------------------------------------------------------
    Protected Function CreateShisanDs(ByVal ds As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData
        ' Copies the HyoKbn 1 rows into a new dataset, sorted by HyoKbn and then Renban.
        Dim shisanFilterSb As New StringBuilder("HyoKbn = ")

        shisanFilterSb.Append(1)
        Dim shisanDs As CZaiKessanshoZandakaData = CreateDataSetFromZandaka(ds, shisanFilterSb)

        Return shisanDs
    End Function

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 負債準資産の貸借対照表データを生成する
    '
    ' 引数: ds ：貸借対照表データ
    '       sortStrig ：ソート文字列
    ' -----------------------------------------------------------------------------------------------------------
    Protected Function CreateFusaiJunshisanDs(ByVal ds As CZaiKessanshoZandakaData, ByVal sortStrig As String) As CZaiKessanshoZandakaData

        ' Takes HyoKbn 2 and 3 together, so one result holds both groups. Their order comes from
        ' the caller's sortStrig instead of the fixed sort.
        Dim fusaiJunshisanFilterSb As New StringBuilder("HyoKbn = ")

        fusaiJunshisanFilterSb.Append(2)
        fusaiJunshisanFilterSb.Append(" OR HyoKbn = ")
        fusaiJunshisanFilterSb.Append(3)
        Dim fusaiJunshisanDs As CZaiKessanshoZandakaData = CreateDataSetFromZandaka(ds, fusaiJunshisanFilterSb, sortStrig)

        Return fusaiJunshisanDs
    End Function

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 剰余金の貸借対照表データを生成する
    '
    ' 引数: ds ：貸借対照表データ
    ' -----------------------------------------------------------------------------------------------------------
    Protected Function CreateSonekiDs(ByVal ds As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData
        ' Copies the HyoKbn 4 rows, sorted by HyoKbn and then Renban.
        Dim sonekiFilterSb As New StringBuilder("HyoKbn = ")

        sonekiFilterSb.Append(4)
        Dim sonekiDs As CZaiKessanshoZandakaData = CreateDataSetFromZandaka(ds, sonekiFilterSb)

        Return sonekiDs
    End Function

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 反感益の貸借対照表データを生成する
    '
    ' 引数: ds ：貸借対照表データ
    ' -----------------------------------------------------------------------------------------------------------
    Protected Function CreateHankanhiDs(ByVal ds As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData
        ' Copies the HyoKbn 5 rows, sorted by HyoKbn and then Renban.
        Dim hankanhiFilterSb As New StringBuilder("HyoKbn = ")

        hankanhiFilterSb.Append(5)
        Dim hankanhiDs As CZaiKessanshoZandakaData = CreateDataSetFromZandaka(ds, hankanhiFilterSb)

        Return hankanhiDs
    End Function

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 製造原価の貸借対照表データを生成する
    '
    ' 引数: ds ：貸借対照表データ
    ' -----------------------------------------------------------------------------------------------------------
    Protected Function CreateSeizogenkaDs(ByVal ds As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData
        ' Copies the HyoKbn 6 rows, sorted by HyoKbn and then Renban.
        Dim seizogenkaFilterSb As New StringBuilder("HyoKbn = ")

        seizogenkaFilterSb.Append(6)
        Dim seizogenkaDs As CZaiKessanshoZandakaData = CreateDataSetFromZandaka(ds, seizogenkaFilterSb)

        Return seizogenkaDs
    End Function

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 貸借対照表行の等式記載名称をL列以降へコピーする
    '
    ' 引数: row : 貸借対照表行データ
    ' -----------------------------------------------------------------------------------------------------------
    Private Sub CopyNameToNameLR(ByVal row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
        ' HaichiKbn is matched against the enum member names as strings. L and All both fill
        ' NameL, and R fills NameR. Any other value copies nothing, and the other name column is
        ' never cleared.
        Select Case row.HaichiKbn
            Case ZaiKsConst.HaichiKbn.L.ToString, ZaiKsConst.HaichiKbn.All.ToString

                row.NameL = row.Name
            Case ZaiKsConst.HaichiKbn.R.ToString

                row.NameR = row.Name
        End Select
    End Sub
    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 貸借対照表行の等式記載名称をL列以降へコピーする
    '
    ' 引数: row : 貸借対照表行データ
    ' -----------------------------------------------------------------------------------------------------------
    Private Sub CopyShiteiNameToNameLR(ByVal row As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow)
        'プラスの場合、指定科目名称をコピー
        'マイナスの場合、`と貸借対照表科目名称をコピー
        If row.Zandaka >= 0 Then
            ' A zero balance takes this branch, so it gets the plus-side name.
            Select Case row.HaichiKbn
                Case ZaiKsConst.HaichiKbn.L.ToString, ZaiKsConst.HaichiKbn.All.ToString

                    row.NameL = row.ShiteiNameP
                Case ZaiKsConst.HaichiKbn.R.ToString

                    row.NameR = row.ShiteiNameP
            End Select
        Else
            ' A negative Zandaka always gets the minus-side name in the column chosen by
            ' HaichiKbn.
            Select Case row.HaichiKbn
                Case ZaiKsConst.HaichiKbn.L.ToString, ZaiKsConst.HaichiKbn.All.ToString

                    row.NameL = row.ShiteiNameM
                Case ZaiKsConst.HaichiKbn.R.ToString

                    row.NameR = row.ShiteiNameM

            End Select

            ' The sign is flipped only when the trimmed plus and minus names differ. With distinct
            ' names the label carries the direction and the amount is shown positive, so a
            ' ZandakaR of -500 becomes 500. With equal names the amount stays negative.
            If Not (row.ShiteiNameP.Trim().Equals(row.ShiteiNameM.Trim())) Then
                Select Case row.HaichiKbn
                    Case ZaiKsConst.HaichiKbn.All.ToString

                        ' The flipped column is not the same as the name column. All flips
                        ' ZandakaL, L flips ZandakaC and R flips ZandakaR.
                        row.ZandakaL = row.ZandakaL * -1
                    Case ZaiKsConst.HaichiKbn.L.ToString

                        row.ZandakaC = row.ZandakaC * -1
                    Case ZaiKsConst.HaichiKbn.R.ToString

                        row.ZandakaR = row.ZandakaR * -1
                End Select

            End If
        End If
    End Sub


    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 貸借対照表データのフィルタ文字列とソート文字列から金額出力区分をセットする
    '
    ' 引数: zandakaTable ：Table
    ' 引数: gensankbn ：減算区分
    ' -----------------------------------------------------------------------------------------------------------
    Private Sub SetYosobetsuKingakuOutputKbn(ByVal zandakaTable As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, _
                                             ByVal taishoGyo As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow, ByVal gensankbn As Boolean, ByVal shimoRokketaUseKbn As Boolean)

        Dim selectSb As StringBuilder
        ' count stays -1 when the six-digit lookup is skipped. That both lets the block below run
        ' and keeps the subtraction loop empty.
        Dim count As Integer = -1
        Dim rows As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = Nothing
        ' 要素符号出力区分を上6桁一致の一番上の行の金額出力区分にセットする

        ' 下6ケタを考慮する場合
        If shimoRokketaUseKbn Then

            ' 比較する要素符号の下6ケタを取得する
            Dim yosoKbn As String = taishoGyo.YosoKbn
            ' Replaces the last six characters with zeros, so "1234567891" becomes "1234000000".
            ' YosoKbn needs at least six characters or Substring throws.
            yosoKbn = yosoKbn.Substring(0, yosoKbn.Length - 6) & "000000"
            selectSb = New StringBuilder
            selectSb.Append("YosoKbn = '")
            selectSb.Append(yosoKbn)
            selectSb.Append("'")
            ' 普通行８可変行の場合は数が１の筈。合計行なら１より大きい。
            selectSb.Append(" AND TokushuLineKbn = 1")
            ' Only TokushuLineKbn 1 rows carrying that zeroed code are collected as targets for
            ' the subtraction.
            rows = CType(zandakaTable.Select(selectSb.ToString()), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
            count = rows.Length
        End If


        ' Runs when the six-digit lookup found rows, or when it was not requested. If it was
        ' requested and found nothing, neither the subtraction nor the flag clearing happens.
        If count > 0 Or shimoRokketaUseKbn = False Then

            ' 減算する場合
            If gensankbn Then
                ' With count at -1 this loop runs zero times, so rows, still Nothing, is never
                ' read. Each target loses the row's Zandaka, so a target at 1000 minus 300 becomes
                ' 700.
                For i As Integer = 0 To count - 1
                    ' 対照となる要素符号の金額からこの行を差し引く
                    rows(i).Zandaka = rows(i).Zandaka - taishoGyo.Zandaka
                Next
            End If

            ' 要素符号出力区分を既存行にセットする
            ' 表名称を比較する要素符号の下1ケタを"0"にする
            Dim yosoKbn2 As String = taishoGyo.YosoKbn
            ' Only the last character becomes "0", so "1234567895" gives "1234567890". A target
            ' row whose code already ends in 0 with TokushuLineKbn 0 would match itself here.
            yosoKbn2 = yosoKbn2.Substring(0, yosoKbn2.Length - 1) & "0"

            ' 比較する要素符号の下1ケタを"0"にして取得する
            Dim selectSb2 As StringBuilder
            selectSb2 = New StringBuilder
            selectSb2.Append("YosoKbn = '")
            selectSb2.Append(yosoKbn2)
            selectSb2.Append("'")
            selectSb2.Append(" AND TokushuLineKbn = 0")
            Dim rows2 As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow() = CType(zandakaTable.Select(selectSb2.ToString()), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
            ' Every plain row with that code has KingakuOutputKbn turned off, whether or not any
            ' subtraction took place.
            For i As Integer = 0 To rows2.Length - 1
                ' 要素符号出力区分をクリアする
                rows2(i).KingakuOutputKbn = False
            Next
        End If
    End Sub

    ' -----------------------------------------------------------------------------------------------------------
    ' 機能: 科目残高を相殺する
    '
    ' 引数: outputTsukisu ：出力月数
    '       kamokuZandakaDs ：科目残高データ
    ' -----------------------------------------------------------------------------------------------------------
    Protected Function ProcKamokuZanSosai(ByVal outputTsukisu As Integer, ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As CZaiKamokuZandakaData
        ' Each netting below uses only the first row returned by its getter, and balances are read
        ' and written for the outputTsukisu column. The same dataset object is returned at the
        ' end.
        Dim chokiFusaiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim chokiShisanRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim kaishaUketoriRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim kurinobeFusaiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim kurinobeShisanRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' 受取手形から割引手形・裏書手形を差し引く
        Dim uketoriRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = GetUketoriTegataRow(kamokuZandakaDs)
        ' Netting against notes runs only when a receivable row exists. Discount and endorsement
        ' rows are left untouched when no receivable row is found.
        If uketoriRows.Length >= 1 Then
            Dim uragakiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
            Dim waribikiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = GetWaribikiTegataRow(kamokuZandakaDs)
            If waribikiRows.Length >= 1 Then
                ' The receivable's balance is reduced by the discounted amount, and the discounted
                ' row is set to 0. The result is not clamped and can go negative.
                Dim uketoriZandaka As Decimal = GetKamokuKessanAriZandaka(uketoriRows(0), outputTsukisu)
                Dim waribikiZandaka As Decimal = GetKamokuKessanAriZandaka(waribikiRows(0), outputTsukisu)
                uketoriRows(0) = SetKamokuKessanAriZandaka(uketoriRows(0), outputTsukisu, uketoriZandaka - waribikiZandaka)
                waribikiRows(0) = SetKamokuKessanAriZandaka(waribikiRows(0), outputTsukisu, 0D)
            End If
            ' The endorsement step re-reads the receivable after the discount step, so both
            ' amounts are subtracted. For 1000, 200 and 300, the receivable ends at 500 and the
            ' other two at 0.
            uragakiRows = GetUragakiTegataRow(kamokuZandakaDs)
            If uragakiRows.Length >= 1 Then
                Dim uketoriZandaka As Decimal = GetKamokuKessanAriZandaka(uketoriRows(0), outputTsukisu)
                Dim uragakiZandaka As Decimal = GetKamokuKessanAriZandaka(uragakiRows(0), outputTsukisu)
                uketoriRows(0) = SetKamokuKessanAriZandaka(uketoriRows(0), outputTsukisu, uketoriZandaka - uragakiZandaka)
                uragakiRows(0) = SetKamokuKessanAriZandaka(uragakiRows(0), outputTsukisu, 0D)
            End If
        End If

        ' 関係会社受取手形から割引手形・裏書手形を差し引く
        kaishaUketoriRows = GetKaishaUketoriTegataRow(kamokuZandakaDs)
        ' Same two-step subtraction as above, applied to the affiliated-company receivable and its
        ' own discount and endorsement rows.
        If kaishaUketoriRows.Length >= 1 Then
            Dim kaishaUragakiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
            Dim kaishaWaribikiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = GetKaishaWaribikiTegataRow(kamokuZandakaDs)
            If kaishaWaribikiRows.Length >= 1 Then
                Dim uketoriZandaka As Decimal = GetKamokuKessanAriZandaka(kaishaUketoriRows(0), outputTsukisu)
                Dim waribikiZandaka As Decimal = GetKamokuKessanAriZandaka(kaishaWaribikiRows(0), outputTsukisu)
                kaishaUketoriRows(0) = SetKamokuKessanAriZandaka(kaishaUketoriRows(0), outputTsukisu, uketoriZandaka - waribikiZandaka)
                kaishaWaribikiRows(0) = SetKamokuKessanAriZandaka(kaishaWaribikiRows(0), outputTsukisu, 0D)
            End If
            kaishaUragakiRows = GetKaishaUragakiTegataRow(kamokuZandakaDs)
            If kaishaUragakiRows.Length >= 1 Then
                Dim uketoriZandaka As Decimal = GetKamokuKessanAriZandaka(kaishaUketoriRows(0), outputTsukisu)
                Dim uragakiZandaka As Decimal = GetKamokuKessanAriZandaka(kaishaUragakiRows(0), outputTsukisu)
                kaishaUketoriRows(0) = SetKamokuKessanAriZandaka(kaishaUketoriRows(0), outputTsukisu, uketoriZandaka - uragakiZandaka)
                kaishaUragakiRows(0) = SetKamokuKessanAriZandaka(kaishaUragakiRows(0), outputTsukisu, 0D)
            End If
        End If

        ' 繰延税金資産と繰延税金負債を相殺する
        kurinobeShisanRows = GetKurinobeZeikinShisanRow(kamokuZandakaDs)
        kurinobeFusaiRows = GetKurinobeZeikinFusaiRow(kamokuZandakaDs)
        ' Offsetting happens only when both rows exist. One side alone keeps its balance.
        If kurinobeShisanRows.Length >= 1 AndAlso kurinobeFusaiRows.Length >= 1 Then
            Dim fusaiZandaka As Decimal
            Dim shisanZandaka As Decimal = GetKamokuKessanAriZandaka(kurinobeShisanRows(0), outputTsukisu)
            fusaiZandaka = GetKamokuKessanAriZandaka(kurinobeFusaiRows(0), outputTsukisu)
            ' The larger side keeps the difference and the other becomes 0. With equal balances
            ' this branch sets both to 0.
            If shisanZandaka >= fusaiZandaka Then
                kurinobeShisanRows(0) = SetKamokuKessanAriZandaka(kurinobeShisanRows(0), outputTsukisu, shisanZandaka - fusaiZandaka)
                kurinobeFusaiRows(0) = SetKamokuKessanAriZandaka(kurinobeFusaiRows(0), outputTsukisu, 0D)
            Else
                ' For an asset of 500 and a liability of 800, the liability becomes 300 and the
                ' asset 0.
                kurinobeFusaiRows(0) = SetKamokuKessanAriZandaka(kurinobeFusaiRows(0), outputTsukisu, fusaiZandaka - shisanZandaka)
                kurinobeShisanRows(0) = SetKamokuKessanAriZandaka(kurinobeShisanRows(0), outputTsukisu, 0D)
            End If
        End If

        ' 長期繰延税金資産と長期繰延税金負債を相殺する
        chokiShisanRows = GetChokiKurinobeZeikinShisanRow(kamokuZandakaDs)
        chokiFusaiRows = GetChokiKurinobeZeikinFusaiRow(kamokuZandakaDs)
        ' Applies the same larger-side-keeps-the-difference rule to the long-term pair.
        If chokiShisanRows.Length >= 1 AndAlso chokiFusaiRows.Length >= 1 Then
            Dim fusaiZandaka As Decimal
            Dim shisanZandaka As Decimal = GetKamokuKessanAriZandaka(chokiShisanRows(0), outputTsukisu)
            fusaiZandaka = GetKamokuKessanAriZandaka(chokiFusaiRows(0), outputTsukisu)
            If shisanZandaka >= fusaiZandaka Then
                chokiShisanRows(0) = SetKamokuKessanAriZandaka(chokiShisanRows(0), outputTsukisu, shisanZandaka - fusaiZandaka)
                chokiFusaiRows(0) = SetKamokuKessanAriZandaka(chokiFusaiRows(0), outputTsukisu, 0D)
            Else
                chokiFusaiRows(0) = SetKamokuKessanAriZandaka(chokiFusaiRows(0), outputTsukisu, fusaiZandaka - shisanZandaka)
                chokiShisanRows(0) = SetKamokuKessanAriZandaka(chokiShisanRows(0), outputTsukisu, 0D)
            End If
        End If

        Return kamokuZandakaDs
    End Function
End Class
