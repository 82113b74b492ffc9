' Decides which balance and budget rows are worth printing, and builds the ordered layout rows for
' a per-department report. Each filter method walks a row array and keeps a row unless the amount
' chosen by the input data's ShutsuKingaku and KessanShiwake is zero. The amount is read by name
' through a matching Get...Kingaku helper, which joins an item prefix, the month number and an
' optional suffix into a column name. The ...Kingaku2 helpers add up months 1 through tsukiCount
' for the running-total budget checks. GetChohyoOrderExData loads the layout rows, regroups them
' by HyoKbn and keeps only the detail rows whose usage flags are on, using CopychohyoOrderExRow to
' move each row into a new table. GetKamokuRate gives a sign of 1 or -1 for a subject, and
' MakeErrorResultData marks a result as having nothing to output.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic

Partial Public Class ZaiBmSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

#Region " 科目残高・部門別科目残高抽出条件の評価"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 科目残高から、存在意義があるレコードをピックアップする
    ''' </summary>
    ''' <param name="kamokuZandakaRow">科目残高の一行</param>
    ''' <param name="bmSonnekiInputData">「部門別損益計算書入力画面」の入力データ</param>
    ''' <returns>存在意義があるレコードのARRAY</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function KamokuZandaka(ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
            ByVal tsukiCount As Integer) As ArrayList

        ' Rows keep their input order, and a row is dropped only when one of the checks below
        ' finds the selected amount zero. So a ShutsuKingaku other than 1, 2 or 3 keeps every row,
        ' and so does a KessanShiwake other than 0 or 1 in modes 1 and 2.
        Dim returnKamokuZandakaRow As New ArrayList()
        ' An empty array skips the loop and returns an empty list.
        For i As Integer = 0 To kamokuZandakaRow.Length - 1
            ' 存在意義があるかどうか
            Dim sonzaiFlg As Boolean = True

            ' 発生額の場合で、決算修正仕訳　含が0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
                bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                GetKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "", kamokuZandakaRow(i)) = 0 Then
                ' With tsukiCount 4 this check reads column HasseiGaku4; the empty suffix picks
                ' the plain column.
                sonzaiFlg = False
            End If

            ' 発生額の場合で、決算修正仕訳　含まないが0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
                bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                GetKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "KessanNashi", kamokuZandakaRow(i)) = 0 Then
                ' The KessanNashi suffix makes the column HasseiGaku4KessanNashi when tsukiCount
                ' is 4.
                sonzaiFlg = False
            End If

            ' 残高の場合で、決算修正仕訳　含が0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 2 AndAlso _
            bmSonnekiInputData.KessanShiwake = 1 AndAlso _
            GetKamokuZandakaKingaku(tsukiCount, "Zandaka", "", kamokuZandakaRow(i)) = 0 Then
                ' Mode 2 reads Zandaka plus the month, for example Zandaka4.
                sonzaiFlg = False
            End If

            ' 残高の場合で、決算修正仕訳　含まないが0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 2 AndAlso _
            bmSonnekiInputData.KessanShiwake = 0 AndAlso _
            GetKamokuZandakaKingaku(tsukiCount, "Zandaka", "KessanNashi", kamokuZandakaRow(i)) = 0 Then
                ' For tsukiCount 4 this reads Zandaka4KessanNashi.
                sonzaiFlg = False
            End If

            ' In mode 3 a row survives when either the HasseiGaku column or the Zandaka column for
            ' the month is nonzero. Any KessanShiwake other than 1 falls to the else branch and
            ' reads the KessanNashi columns.
            If bmSonnekiInputData.ShutsuKingaku = 3 Then
                ' 両方の場合、決算修正仕訳ありを見ているのか？ますしょぼい
                If bmSonnekiInputData.KessanShiwake = 1 Then
                    ' AndAlso skips the Zandaka read whenever HasseiGaku is already nonzero.
                    If GetKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "", kamokuZandakaRow(i)) = 0 AndAlso _
                    GetKamokuZandakaKingaku(tsukiCount, "Zandaka", "", kamokuZandakaRow(i)) = 0 Then
                        sonzaiFlg = False
                    End If
                Else    ' 両方の場合、決算修正仕訳なしを見ているか？ますますしょぼい
                    If GetKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "KessanNashi", kamokuZandakaRow(i)) = 0 AndAlso _
                    GetKamokuZandakaKingaku(tsukiCount, "Zandaka", "KessanNashi", kamokuZandakaRow(i)) = 0 Then
                        sonzaiFlg = False
                    End If
                End If
            End If

            ' 上記で存在しないフラグが立っていない場合に追加する
            If sonzaiFlg = True Then
                ' The row object itself is added, not a copy, so changes made through the returned
                ' list show on the caller's rows.
                returnKamokuZandakaRow.Add(kamokuZandakaRow(i))
            End If
        Next

        ' The list is an untyped ArrayList, so callers must cast each item back to
        ' C_ZaiKamokuZandakaRow.
        Return returnKamokuZandakaRow
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 部門別科目残高から、存在意義があるレコードをピックアップする
    ''' </summary>
    ''' <param name="bumonGokeiZandakaRow">部門別科目残高の一行</param>
    ''' <param name="bmSonnekiInputData">「部門別損益計算書入力画面」の入力データ</param>
    ''' <param name="gyoKbn">行区分</param>
    ''' <returns>存在意義があるレコードのARRAY</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function BumonGokeiZan(ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow(), _
            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
            ByVal tsukiCount As Integer, _
            ByVal gyoKbn As String) As ArrayList

        ' These are the same mode 1 and mode 2 checks as KamokuZandaka, plus one extra rule for
        ' total rows (gyoKbn "2"). A row that those checks drop is kept again when its allocation
        ' column for the month is nonzero.
        Dim returnBumonGokeiZandakaRow As New ArrayList()

        ' The allocation prefix follows ShutsuKingaku: HaifuRuikeiGaku only for mode 2, and
        ' HaifuHasseiGaku for every other value. It is read only after a mode 1 or mode 2 check
        ' has cleared the flag.
        Dim hasseiZandaka As String = "HaifuHasseiGaku"
        If bmSonnekiInputData.ShutsuKingaku = 2 Then
            hasseiZandaka = "HaifuRuikeiGaku"
        End If

        ' Only KessanShiwake 0 adds the KessanNashi suffix to the allocation column; any other
        ' value reads the plain column. Example: mode 2, KessanShiwake 0, tsukiCount 6 gives
        ' HaifuRuikeiGaku6KessanNashi.
        Dim kessanNashi As String = String.Empty
        If bmSonnekiInputData.KessanShiwake = 0 Then
            kessanNashi = "KessanNashi"
        End If

        For i As Integer = 0 To bumonGokeiZandakaRow.Length - 1
            ' 存在意義があるかどうか
            Dim sonzaiFlg As Boolean = True

            ' 発生額の場合で、決算修正仕訳　含が0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
                bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                GetBumonGokeiZanKingaku(tsukiCount, "HasseiGaku", "", bumonGokeiZandakaRow(i)) = 0 Then
                ' The mode 1 checks read HasseiGaku plus the month, the same as in KamokuZandaka
                ' but on the department row.
                sonzaiFlg = False
            End If

            ' 発生額の場合で、決算修正仕訳　含まないが0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
                bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                GetBumonGokeiZanKingaku(tsukiCount, "HasseiGaku", "KessanNashi", bumonGokeiZandakaRow(i)) = 0 Then
                sonzaiFlg = False
            End If

            ' 残高の場合で、決算修正仕訳　含が0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 2 AndAlso _
            bmSonnekiInputData.KessanShiwake = 1 AndAlso _
            GetBumonGokeiZanKingaku(tsukiCount, "Zandaka", "", bumonGokeiZandakaRow(i)) = 0 Then
                ' For mode 2 the Zandaka column decides before the allocation rescue below.
                sonzaiFlg = False
            End If

            ' 残高の場合で、決算修正仕訳　含まないが0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 2 AndAlso _
            bmSonnekiInputData.KessanShiwake = 0 AndAlso _
            GetBumonGokeiZanKingaku(tsukiCount, "Zandaka", "KessanNashi", bumonGokeiZandakaRow(i)) = 0 Then
                sonzaiFlg = False
            End If

            '発生額のみか残高のみかのチェックで金額が0だった項目の中で
            '更に配賦額が0でない場合は存在する扱いにする。
            '合計項目の時だけ
            If sonzaiFlg = False AndAlso gyoKbn.Equals("2") Then
                ' 配賦額の確認
                If GetBumonGokeiZanKingaku(tsukiCount, hasseiZandaka, kessanNashi, bumonGokeiZandakaRow(i)) <> 0 Then
                    ' Example: ShutsuKingaku 2, KessanShiwake 0, tsukiCount 6, gyoKbn "2".
                    ' Zandaka6KessanNashi is 0, so the row was dropped;
                    ' HaifuRuikeiGaku6KessanNashi is 500, so it is restored here. gyoKbn is read
                    ' only after a drop, because AndAlso stops early.
                    sonzaiFlg = True
                End If
            End If

            ' 発生額、残高の場合で、発生額が0でありかつ残高が0なら存在しない
            If bmSonnekiInputData.ShutsuKingaku = 3 Then
                ' 両方の場合、決算修正仕訳ありを見ているのか？ますしょぼい
                If bmSonnekiInputData.KessanShiwake = 1 Then
                    ' The mode 3 test runs after the rescue. Nothing above clears the flag in mode
                    ' 3, so an allocation amount never keeps a mode 3 row; only HasseiGaku and
                    ' Zandaka decide.
                    If GetBumonGokeiZanKingaku(tsukiCount, "HasseiGaku", "", bumonGokeiZandakaRow(i)) = 0 AndAlso _
                    GetBumonGokeiZanKingaku(tsukiCount, "Zandaka", "", bumonGokeiZandakaRow(i)) = 0 Then
                        sonzaiFlg = False
                    End If
                Else    ' 両方の場合、決算修正仕訳なしを見ているか？ますますしょぼい
                    ' Any KessanShiwake other than 1 reads both KessanNashi columns here.
                    If GetBumonGokeiZanKingaku(tsukiCount, "HasseiGaku", "KessanNashi", bumonGokeiZandakaRow(i)) = 0 AndAlso _
                    GetBumonGokeiZanKingaku(tsukiCount, "Zandaka", "KessanNashi", bumonGokeiZandakaRow(i)) = 0 Then
                        sonzaiFlg = False
                    End If
                End If
            End If

            ' 上記で存在しないフラグが立っていない場合に追加する
            If sonzaiFlg = True Then
                ' The row reference is stored as is, in input order.
                returnBumonGokeiZandakaRow.Add(bumonGokeiZandakaRow(i))
            End If
        Next

        ' Callers receive an ArrayList of C_ZaiBumonGokeiZandakaRow objects and must cast them
        ' back.
        Return returnBumonGokeiZandakaRow
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 科目予算から、存在意義があるレコードをピックアップする
    ''' </summary>
    ''' <param name="kamokuYosanRow">科目予算の一行</param>
    ''' <param name="bmSonnekiInputData">「部門別損益計算書入力画面」の入力データ</param>
    ''' <returns>存在意義があるレコードのARRAY</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function KamokuYosan(ByVal kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow(), _
            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
            ByVal tsukiCount As Integer) As ArrayList

        ' Budget rows use a different mode split: 1 reads the single month, and 2 reads the
        ' running total from month 1. Every other value, not only 3, drops a row only when both
        ' amounts are zero.
        Dim returnKamokuYosanRow As New ArrayList()
        For i As Integer = 0 To kamokuYosanRow.Length - 1
            ' 存在意義があるかどうか
            Dim sonzaiFlg As Boolean = True

            ' No KessanShiwake variant exists here; every budget lookup passes an empty suffix.
            If bmSonnekiInputData.ShutsuKingaku = 1 Then
                ' 当月の場合で、予算額が0ならば存在しない
                If GetKamokuYosanKingaku(tsukiCount, "YosanGaku", "", kamokuYosanRow(i)) = 0 Then
                    ' With tsukiCount 5 this reads column YosanGaku5 alone.
                    sonzaiFlg = False
                End If
            ElseIf bmSonnekiInputData.ShutsuKingaku = 2 Then
                ' 累計の場合で、予算額が0ならば存在しない
                If GetKamokuYosanKingaku2(tsukiCount, "YosanGaku", "", kamokuYosanRow(i)) = 0 Then
                    ' Example: tsukiCount 3 with YosanGaku1 100, YosanGaku2 -100 and YosanGaku3 0
                    ' sums to 0. The row is dropped in mode 2 even though single months are
                    ' nonzero.
                    sonzaiFlg = False
                End If
            Else
                ' 当月額、累計額の場合で、当月額が0かつ累計額が0ならば存在しない
                If GetKamokuYosanKingaku(tsukiCount, "YosanGaku", "", kamokuYosanRow(i)) = 0 AndAlso _
                    GetKamokuYosanKingaku2(tsukiCount, "YosanGaku", "", kamokuYosanRow(i)) = 0 Then
                    ' AndAlso means the running total is computed only when the single month is
                    ' zero.
                    sonzaiFlg = False
                End If
            End If

            ' 上記で存在しないフラグが立っていない場合に追加する
            If sonzaiFlg = True Then
                ' The kept row is the caller's own object.
                returnKamokuYosanRow.Add(kamokuYosanRow(i))
            End If
        Next

        ' The list is untyped and holds C_ZaiKamokuYosanRow items.
        Return returnKamokuYosanRow
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計項目予算から、存在意義があるレコードをピックアップする
    ''' </summary>
    ''' <param name="gokeiKamokuYosanRow">合計項目予算の一行</param>
    ''' <param name="bmSonnekiInputData">「部門別損益計算書入力画面」の入力データ</param>
    ''' <returns>存在意義があるレコードのARRAY</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GokeiKamokuYosan(ByVal gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow(), _
            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
            ByVal tsukiCount As Integer) As ArrayList

        ' This mirrors KamokuYosan for total-item budget rows: the same mode split, and the same
        ' fall-through of any ShutsuKingaku other than 1 or 2 to the both-zero test.
        Dim returnGokeiKamokuYosanRow As New ArrayList()
        For i As Integer = 0 To gokeiKamokuYosanRow.Length - 1
            ' 存在意義があるかどうか
            Dim sonzaiFlg As Boolean = True

            ' Mode 1 reads YosanGaku plus tsukiCount from the total-item row.
            If bmSonnekiInputData.ShutsuKingaku = 1 Then
                ' 当月の場合で、予算額が0ならば存在しない
                If GetGokeiKamokuYosanKingaku(tsukiCount, "YosanGaku", "", gokeiKamokuYosanRow(i)) = 0 Then
                    sonzaiFlg = False
                End If
            ElseIf bmSonnekiInputData.ShutsuKingaku = 2 Then
                ' 累計の場合で、予算額が0ならば存在しない
                If GetGokeiKamokuYosanKingaku2(tsukiCount, "YosanGaku", "", gokeiKamokuYosanRow(i)) = 0 Then
                    sonzaiFlg = False
                End If
            Else
                ' 当月額、累計額の場合で、当月額が0かつ累計額が0ならば存在しない
                If GetGokeiKamokuYosanKingaku(tsukiCount, "YosanGaku", "", gokeiKamokuYosanRow(i)) = 0 AndAlso _
                    GetGokeiKamokuYosanKingaku2(tsukiCount, "YosanGaku", "", gokeiKamokuYosanRow(i)) = 0 Then
                    ' The row is dropped only when the single month and the running total are both
                    ' zero.
                    sonzaiFlg = False
                End If
            End If

            ' 上記で存在しないフラグが立っていない場合に追加する
            If sonzaiFlg = True Then
                returnGokeiKamokuYosanRow.Add(gokeiKamokuYosanRow(i))
            End If
        Next

        ' The untyped list holds C_ZaiGokeiKamokuYosanRow items in input order.
        Return returnGokeiKamokuYosanRow
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計項目部門別予算から、存在意義があるレコードをピックアップする
    ''' </summary>
    ''' <param name="bumonGokeiKamokuYosanRow">合計項目部門別予算の一行</param>
    ''' <param name="bmSonnekiInputData">「部門別損益計算書入力画面」の入力データ</param>
    ''' <returns>存在意義があるレコードのARRAY</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function BumonGokeiKamokuYosan(ByVal bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow(), _
            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
            ByVal tsukiCount As Integer) As ArrayList

        ' This is the same rule set as KamokuYosan, applied to per-department total-item budget
        ' rows.
        Dim returnBumonGokeiKamokuYosanRow As New ArrayList()
        For i As Integer = 0 To bumonGokeiKamokuYosanRow.Length - 1
            ' 存在意義があるかどうか
            Dim sonzaiFlg As Boolean = True

            ' ShutsuKingaku 1 compares only the single month's YosanGaku column.
            If bmSonnekiInputData.ShutsuKingaku = 1 Then
                ' 当月の場合で、予算額が0ならば存在しない
                If GetBumonGokeiKamokuYosanKingaku(tsukiCount, "YosanGaku", "", bumonGokeiKamokuYosanRow(i)) = 0 Then
                    sonzaiFlg = False
                End If
            ElseIf bmSonnekiInputData.ShutsuKingaku = 2 Then
                ' 累計の場合で、予算額が0ならば存在しない
                If GetBumonGokeiKamokuYosanKingaku2(tsukiCount, "YosanGaku", "", bumonGokeiKamokuYosanRow(i)) = 0 Then
                    ' Mode 2 drops the row when the sum of months 1 to tsukiCount is zero, even if
                    ' single months cancel out.
                    sonzaiFlg = False
                End If
            Else
                ' 当月額、累計額の場合で、当月額が0かつ累計額が0ならば存在しない
                If GetBumonGokeiKamokuYosanKingaku(tsukiCount, "YosanGaku", "", bumonGokeiKamokuYosanRow(i)) = 0 AndAlso _
                    GetBumonGokeiKamokuYosanKingaku2(tsukiCount, "YosanGaku", "", bumonGokeiKamokuYosanRow(i)) = 0 Then
                    ' Every ShutsuKingaku other than 1 or 2 ends up here and needs both figures
                    ' zero to drop.
                    sonzaiFlg = False
                End If
            End If

            ' 上記で存在しないフラグが立っていない場合に追加する
            If sonzaiFlg = True Then
                returnBumonGokeiKamokuYosanRow.Add(bumonGokeiKamokuYosanRow(i))
            End If
        Next

        ' The untyped list holds C_ZaiBumonGokeiKamokuYosanRow items in input order.
        Return returnBumonGokeiKamokuYosanRow
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 科目残高より月別データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="kamokuZandakaRow">月別データを取得したいレコード</param>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetKamokuZandakaKingaku( _
        ByVal tsukiCount As Integer, _
        ByVal itemName As String, _
        ByVal itemName2 As String, _
        ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal

        ' The column name is built by plain concatenation. For example, itemName "Zandaka",
        ' tsukiCount 12 and itemName2 "KessanNashi" give Zandaka12KessanNashi. The value goes
        ' through NullReplace.NDec before being returned. A name with no matching column makes the
        ' DataRow indexer throw.
        Dim returnKingaku As Decimal = NullReplace.NDec(kamokuZandakaRow(itemName & tsukiCount.ToString() & itemName2))
        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計項目残高より月別データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="kamokuZandakaRow">月別データを取得したいレコード</param>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetGokeiKamokuZandakaKingaku( _
        ByVal tsukiCount As Integer, _
        ByVal itemName As String, _
        ByVal itemName2 As String, _
        ByVal kamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal

        ' This is the same name-building lookup, applied to a total-item balance row.
        Dim returnKingaku As Decimal = NullReplace.NDec(kamokuZandakaRow(itemName & tsukiCount.ToString() & itemName2))
        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 部門別科目残高より月別データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="bumonGokeiZandakaRow">月別データを取得したいレコード</param>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetBumonGokeiZanKingaku( _
        ByVal tsukiCount As Integer, _
        ByVal itemName As String, _
        ByVal itemName2 As String, _
        ByVal bumonGokeiZandakaRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Decimal

        ' BumonGokeiZan uses this both for the HasseiGaku and Zandaka columns and for the Haifu
        ' allocation prefixes.
        Dim returnKingaku As Decimal = NullReplace.NDec(bumonGokeiZandakaRow(itemName & tsukiCount.ToString() & itemName2))
        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 科目予算より月別データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="kamokuYosanRow">月別データを取得したいレコード</param>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetKamokuYosanKingaku( _
        ByVal tsukiCount As Integer, _
        ByVal itemName As String, _
        ByVal itemName2 As String, _
        ByVal kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow) As Decimal

        ' This returns only the month named by tsukiCount; GetKamokuYosanKingaku2 gives the
        ' running total.
        Dim returnKingaku As Decimal = NullReplace.NDec(kamokuYosanRow(itemName & tsukiCount.ToString() & itemName2))
        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 科目予算より月別データの累計データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="kamokuYosanRow">月別データを取得したいレコード</param>
    ''' <returns>累計金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetKamokuYosanKingaku2( _
        ByVal tsukiCount As Integer, _
        ByVal itemName As String, _
        ByVal itemName2 As String, _
        ByVal kamokuYosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow) As Decimal

        ' The total starts at 0, Decimal's default. With tsukiCount below 1 the loop never runs
        ' and 0 is returned, which the filters treat as no budget.
        Dim returnKingaku As Decimal
        For i As Integer = 1 To tsukiCount
            ' Example: tsukiCount 3 adds YosanGaku1, YosanGaku2 and YosanGaku3, each passed
            ' through NullReplace.NDec.
            returnKingaku += NullReplace.NDec(kamokuYosanRow(itemName & i.ToString() & itemName2))
        Next

        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計項目予算より月別データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="gokeiKamokuYosanRow">月別データを取得したいレコード</param>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetGokeiKamokuYosanKingaku( _
        ByVal tsukiCount As Integer, _
        ByVal itemName As String, _
        ByVal itemName2 As String, _
            ByVal gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow) As Decimal

        ' This reads the single month's value from a total-item budget row.
        Dim returnKingaku As Decimal = NullReplace.NDec(gokeiKamokuYosanRow(itemName & tsukiCount.ToString() & itemName2))
        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計項目予算より月別データの累計データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="gokeiKamokuYosanRow">月別データを取得したいレコード</param>
    ''' <returns>累計金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetGokeiKamokuYosanKingaku2( _
         ByVal tsukiCount As Integer, _
         ByVal itemName As String, _
         ByVal itemName2 As String, _
        ByVal gokeiKamokuYosanRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow) As Decimal

        ' The total starts at 0 and stays 0 when tsukiCount is below 1.
        Dim returnKingaku As Decimal
        For i As Integer = 1 To tsukiCount
            ' Each month column from 1 to tsukiCount is read by name and added to the total.
            returnKingaku += NullReplace.NDec(gokeiKamokuYosanRow(itemName & i.ToString() & itemName2))
        Next

        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計項目部門別予算より月別データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="bumonGokeiKamokuYosanRow">月別データを取得したいレコード</param>
    ''' <returns>金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetBumonGokeiKamokuYosanKingaku( _
        ByVal tsukiCount As Integer, _
        ByVal itemName As String, _
        ByVal itemName2 As String, _
        ByVal bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Decimal

        ' This reads the single month's value from a per-department total-item budget row.
        Dim returnKingaku As Decimal = NullReplace.NDec(bumonGokeiKamokuYosanRow(itemName & tsukiCount.ToString() & itemName2))
        Return returnKingaku
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 合計項目部門別予算より月別データの累計データを返す
    ''' </summary>
    ''' <param name="tsukiCount">月</param>
    ''' <param name="itemName">項目名</param>
    ''' <param name="itemName2">項目名2</param>
    ''' <param name="bumonGokeiKamokuYosanRow">月別データを取得したいレコード</param>
    ''' <returns>累計金額</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetBumonGokeiKamokuYosanKingaku2( _
         ByVal tsukiCount As Integer, _
         ByVal itemName As String, _
         ByVal itemName2 As String, _
        ByVal bumonGokeiKamokuYosanRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As Decimal

        ' The total starts at 0, so a tsukiCount below 1 returns 0.
        Dim returnKingaku As Decimal
        For i As Integer = 1 To tsukiCount
            ' Months 1 through tsukiCount are added, so tsukiCount 12 reads twelve columns.
            returnKingaku += NullReplace.NDec(bumonGokeiKamokuYosanRow(itemName & i.ToString() & itemName2))
        Next

        Return returnKingaku
    End Function

#End Region


#Region " エラーが発生した時の設定 "
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' エラーが発生した場合の設定を行う
    ''' </summary>
    ''' <param name="resultData">出力用のデータ</param>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function MakeErrorResultData(ByVal resultData As ZaiBmSonnekiOutputResultData) As ZaiBmSonnekiOutputResultData
        ' New T(0) {} makes a one-element array whose single entry is Nothing, so callers see a
        ' length of 1 rather than an empty array.
        Dim sonnekiOutputHeaderDs As CZaiBumonSonnekiOutputHeaderData() = New CZaiBumonSonnekiOutputHeaderData(0) {}
        Dim sonnekiOutputMeisaiDs As CZaiBumonSonnekiOutputMeisaiData() = New CZaiBumonSonnekiOutputMeisaiData(0) {}
        resultData.SonnekiOutputHeaderDs = sonnekiOutputHeaderDs
        resultData.SonnekiOutputMeisaiDs = sonnekiOutputMeisaiDs
        ' OutputDataFlg False marks that there is nothing to output. The object passed in is
        ' itself changed and then returned.
        resultData.OutputDataFlg = False

        Return resultData
    End Function
#End Region

#Region "帳票出力順序のデータ取得"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 帳票出力順序のデータ取得
    ''' </summary>
    ''' <remarks>
    ''' <para>
    ''' 1.帳票出力順序から自分と同じ自治体のデータを取得をする。
    ''' </para>
    ''' <para>
    ''' 2.ヘッダー項目はその順序のまま、明細項目は
    '''   入力している科目で、使用区分が「使用するもの」と部門区分が「使用するもの」のみにする。
    ''' </para>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function GetChohyoOrderExData(ByVal userContext As UserContextData) As VZaiChohyoOrderExData
        Dim vZaiChohyoOrderExData As VZaiChohyoOrderExData
        Dim vZaiChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' The layout rows are loaded by the user's JimushoID and Komonsaki.NaibuID; the remaining
        ' SelectInfo arguments are fixed values.
        Dim vZaiChohyoOrderExDac As New VZaiChohyoOrderExDac

        '帳票出力順序から自分と同じ自治体のデータを取得をする
        vZaiChohyoOrderExData = CType(vZaiChohyoOrderExDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        Dim meisaiChohyoOrderExData As VZaiChohyoOrderExData
        Dim meisaiChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim strOrderbyValue As String    'データ抽出時の並び順
        Dim addFlg As Boolean
        ' systemChohyoOrderExData collects the rows in HyoKbn order. Rows with a HyoKbn outside 1
        ' to 5 are never selected and so drop out of the result.
        Dim systemChohyoOrderExData As New VZaiChohyoOrderExData
        Dim systemChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim strWhereValue As String    'データ抽出時の条件
        Dim checkedHyoKbn As Integer    '抽出する表区分

        '表区分の順にデータを並べ直す
        For checkedHyoKbn = 1 To 5
            ' The passes run for HyoKbn 1, then 2, then 3 and 4 together, then 5. Raising
            ' checkedHyoKbn to 4 here lets Next move it to 5, so HyoKbn 4 is not read twice.
            If checkedHyoKbn = 3 Then
                '科目と合計項目はまとめて取り出す
                strWhereValue = "HyoKbn = 3 OR HyoKbn = 4"
                ' Subject and total rows share one pass, sorted by GyoRenban, then KamokuCodeChar,
                ' then GokeiCodeChar, so they interleave in one sequence.
                strOrderbyValue = "GyoRenban ASC,KamokuCodeChar ASC,GokeiCodeChar ASC"
                checkedHyoKbn += 1
            Else
                ' Every other pass filters a single HyoKbn and sorts by GyoRenban alone.
                strWhereValue = "HyoKbn = " & checkedHyoKbn
                strOrderbyValue = "GyoRenban ASC"
            End If

            ' DataTable.Select returns rows that still belong to the source table. A row cannot
            ' join a second table, so each one is copied into a fresh row below.
            vZaiChohyoOrderExRow = DirectCast(vZaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(strWhereValue, strOrderbyValue), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            '取り出した行をシステムでのデータにセットする
            For i As Integer = 0 To vZaiChohyoOrderExRow.Length - 1
                '必ずデータを入れる行を新しく追加し、その行を使って後にデータを追加する
                systemChohyoOrderExRow = systemChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                '上記で作った行に実際のデータを入れる
                systemChohyoOrderExRow = CopychohyoOrderExRow(systemChohyoOrderExRow, vZaiChohyoOrderExRow(i))
                '実際にデータを入れた行をシステムでのデータに追加する
                systemChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(systemChohyoOrderExRow)
            Next
        Next

        ' From here on, the rebuilt and reordered table replaces the loaded one.
        vZaiChohyoOrderExData = systemChohyoOrderExData
        ' Select() with no arguments takes every row of the rebuilt table for the usage filter.
        vZaiChohyoOrderExRow = DirectCast(vZaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        '明細項目は入力している科目で、使用区分が「使用するもの」と
        '部門区分が「使用するもの」のみにする。
        meisaiChohyoOrderExData = New VZaiChohyoOrderExData
        ' HyoKbn 1 and 2 rows are left out of the returned data. Subject rows (GyoKbn "0") need
        ' KamokuShiyoKbn "1" and KamokuBumonShiyoKbn set. Total rows (GyoKbn "2") need
        ' GokeiShiyoKbn "1" and GokeiBumonShiyoKbn set. Rows with any other GyoKbn pass unchecked.
        For j As Integer = 0 To vZaiChohyoOrderExRow.Length - 1
            ' Each row starts as kept, and any failed test clears the flag; no test sets it back.
            addFlg = True
            If vZaiChohyoOrderExRow(j).HyoKbn = 1 OrElse vZaiChohyoOrderExRow(j).HyoKbn = 2 Then
                addFlg = False
            ElseIf vZaiChohyoOrderExRow(j).GyoKbn.Equals("0") Then
                '科目データのとき
                If vZaiChohyoOrderExRow(j).KamokuShiyoKbn <> "1" Then
                    ' The subject's usage flag must equal "1" exactly; any other string drops the
                    ' row.
                    addFlg = False
                End If
                If Not vZaiChohyoOrderExRow(j).KamokuBumonShiyoKbn Then
                    addFlg = False
                End If
            ElseIf vZaiChohyoOrderExRow(j).GyoKbn.Equals("2") Then
                '合計項目のとき
                If Not vZaiChohyoOrderExRow(j).GokeiShiyoKbn.Equals("1") Then
                    ' Total rows follow the same "1" rule on GokeiShiyoKbn.
                    addFlg = False
                End If
                If Not vZaiChohyoOrderExRow(j).GokeiBumonShiyoKbn Then
                    addFlg = False
                End If
            End If

            ' The surviving rows are copied again into a third table, keeping the order built
            ' above.
            If addFlg Then
                meisaiChohyoOrderExRow = meisaiChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                meisaiChohyoOrderExRow = CopychohyoOrderExRow(meisaiChohyoOrderExRow, vZaiChohyoOrderExRow(j))
                meisaiChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(meisaiChohyoOrderExRow)
            End If
        Next

        ' The result is a new data set separate from the one SelectInfo returned.
        Return meisaiChohyoOrderExData
    End Function

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' レコードをコピーする関数
    ''' </summary>
    ''' <param name="copySakiRow">コピーしたいレコード</param>
    ''' <param name="copyMotoRow">コピーをしてくるレコード</param>
    ''' <returns>copySakiRowに対してcopyMotoRowをコピーした結果のレコード</returns>
    ''' <remarks>
    ''' <para>
    ''' </para>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Private Function CopychohyoOrderExRow(ByVal copySakiRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal copyMotoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        'レコードの値をコピーする
        copySakiRow.ItemArray = copyMotoRow.ItemArray()

        ' ItemArray assignment copies every column value by position. This works because both rows
        ' come from the V_ZaiChohyoOrderEx schema. The returned row is the same object passed as
        ' copySakiRow, and in this file it is still a new, detached row until the caller adds it.
        Return copySakiRow
    End Function

    ''' <summary>
    ''' 科目を渡すと稼働率を返す関数
    ''' </summary>
    ''' <param name="kamokuNaibuID"></param>
    ''' <param name="syoriChohyoOrderExRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKamokuRate(ByVal kamokuNaibuID As Integer, ByVal syoriChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()) As Integer
        ' The rate starts at 1, so an empty array or no row with a matching InyoKamokuNaibuID
        ' gives 1.
        Dim rate As Integer = 1

        'データの数だけくり返す
        For i As Integer = 0 To syoriChohyoOrderExRow.Length - 1
            '科目内部IDが一致したとき
            If syoriChohyoOrderExRow(i).InyoKamokuNaibuID = kamokuNaibuID Then
                '科目データのとき
                If syoriChohyoOrderExRow(i).GyoKbn.Equals("0") Then
                    ' Only a subject row marked "M" in KamokuTotalSeifuKbn yields -1. A matching
                    ' subject row without "M" does not stop the search.
                    If syoriChohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then   'フラグの符号がマイナスの時
                        rate = -1
                        Exit For
                    End If
                    '合計項目のとき
                ElseIf syoriChohyoOrderExRow(i).GyoKbn.Equals("2") AndAlso
                    syoriChohyoOrderExRow(i).GokeiSeifuKbn.Equals("M") Then
                    ' A matching total row with GokeiSeifuKbn "M" ends the search with 1. Example:
                    ' rows [GyoKbn "2" M, GyoKbn "0" M] for the same ID return 1; in the reverse
                    ' order they return -1.
                    rate = 1
                    Exit For
                End If
            End If
        Next

        ' The result is always either 1 or -1.
        Return rate
    End Function
#End Region

End Class
