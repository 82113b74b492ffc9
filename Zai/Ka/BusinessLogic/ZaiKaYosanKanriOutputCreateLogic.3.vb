' Reads one period's amount out of monthly balance, occurrence and budget rows, and builds the
' combined report rows for tables 3, 4 and 5. The balance and occurrence readers map a period
' number from 1 to 13 onto a column and use OutPutStyleRow's closing-entry flag to choose between
' the regular columns and the KessanNashi columns. The budget readers have no such switch. The
' denominator routine adds up signed total-account balances for one period. The combining step
' walks the report order rows in GyoRenban order and hands each row to executeGassan. The previous
' table, line and referenced-account values pass between calls through a returned Hashtable, so
' each row's outcome decides whether the next row opens a new line or is merged into the current
' one.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

#Region "残高取得"
    ''' <summary>
    ''' 勘定科目残高取得
    ''' </summary>
    ''' <param name="row">勘定科目残高予算Row</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overloads Function GetZandakaFromKamokuZandaka(ByVal row As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal

        ' With the closing-entry flag on, the columns that include closing entries are read. With
        ' it off, the matching KessanNashi columns are read. For example, tsukisu 13 with the flag
        ' off returns Zandaka13KessanNashi. The same flag test and the same 1-to-13 mapping are
        ' repeated in both GetHasseiFromKamokuZandaka overloads, so any change to the rule must be
        ' made in all three methods.
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn = True Then
            '決算仕訳込み残高の場合
            Select Case tsukisu
                ' Period numbers map one-to-one onto the numbered columns, and 13 is accepted as a
                ' real thirteenth column rather than treated as an error.
                Case 1
                    Return row.Zandaka1
                Case 2
                    Return row.Zandaka2
                Case 3
                    Return row.Zandaka3
                Case 4
                    Return row.Zandaka4
                Case 5
                    Return row.Zandaka5
                Case 6
                    Return row.Zandaka6
                Case 7
                    Return row.Zandaka7
                Case 8
                    Return row.Zandaka8
                Case 9
                    Return row.Zandaka9
                Case 10
                    Return row.Zandaka10
                Case 11
                    Return row.Zandaka11
                Case 12
                    Return row.Zandaka12
                Case 13
                    Return row.Zandaka13
                ' Any tsukisu outside 1 to 13, including 0 or a negative value, throws
                ' Pap05Exception instead of returning zero, so callers must keep the period in
                ' range.
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            '決算仕訳なし残高の場合
            Select Case tsukisu
                Case 1
                    Return row.Zandaka1KessanNashi
                Case 2
                    Return row.Zandaka2KessanNashi
                Case 3
                    Return row.Zandaka3KessanNashi
                Case 4
                    Return row.Zandaka4KessanNashi
                Case 5
                    Return row.Zandaka5KessanNashi
                Case 6
                    Return row.Zandaka6KessanNashi
                Case 7
                    Return row.Zandaka7KessanNashi
                Case 8
                    Return row.Zandaka8KessanNashi
                Case 9
                    Return row.Zandaka9KessanNashi
                Case 10
                    Return row.Zandaka10KessanNashi
                Case 11
                    Return row.Zandaka11KessanNashi
                Case 12
                    Return row.Zandaka12KessanNashi
                Case 13
                    Return row.Zandaka13KessanNashi
                ' This branch applies the same range rule as the closing-entry branch, so the flag
                ' never changes which period numbers are accepted.
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If

    End Function
    ''' <summary>
    ''' 勘定科目起案金額取得
    ''' </summary>
    ''' <param name="row">勘定科目残高Row</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal

        ' This overload takes a plain account balance row, while the next one takes a
        ' balance-budget row. Overload resolution on the row type picks between them, and both
        ' read the HasseiGaku columns under the same flag rule.
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn = True Then
            '決算仕訳込み残高の場合
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1
                Case 2
                    Return row.HasseiGaku2
                Case 3
                    Return row.HasseiGaku3
                Case 4
                    Return row.HasseiGaku4
                Case 5
                    Return row.HasseiGaku5
                Case 6
                    Return row.HasseiGaku6
                Case 7
                    Return row.HasseiGaku7
                Case 8
                    Return row.HasseiGaku8
                Case 9
                    Return row.HasseiGaku9
                Case 10
                    Return row.HasseiGaku10
                Case 11
                    Return row.HasseiGaku11
                Case 12
                    Return row.HasseiGaku12
                Case 13
                    Return row.HasseiGaku13
                ' An out-of-range period throws here with the same message that the balance reader
                ' uses.
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select

        Else
            '決算仕訳なし残高の場合
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1KessanNashi
                Case 2
                    Return row.HasseiGaku2KessanNashi
                Case 3
                    Return row.HasseiGaku3KessanNashi
                Case 4
                    Return row.HasseiGaku4KessanNashi
                Case 5
                    Return row.HasseiGaku5KessanNashi
                Case 6
                    Return row.HasseiGaku6KessanNashi
                Case 7
                    Return row.HasseiGaku7KessanNashi
                Case 8
                    Return row.HasseiGaku8KessanNashi
                Case 9
                    Return row.HasseiGaku9KessanNashi
                Case 10
                    Return row.HasseiGaku10KessanNashi
                Case 11
                    Return row.HasseiGaku11KessanNashi
                Case 12
                    Return row.HasseiGaku12KessanNashi
                Case 13
                    Return row.HasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If

    End Function

    ''' <summary>
    ''' 勘定科目起案金額取得
    ''' </summary>
    ''' <param name="row">勘定科目残高予算Row</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal

        ' This overload has the same body as the one above but works on the budget-variant row
        ' type, so both row types give the same period-to-column mapping.
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn = True Then
            '決算仕訳込み残高の場合
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1
                Case 2
                    Return row.HasseiGaku2
                Case 3
                    Return row.HasseiGaku3
                Case 4
                    Return row.HasseiGaku4
                Case 5
                    Return row.HasseiGaku5
                Case 6
                    Return row.HasseiGaku6
                Case 7
                    Return row.HasseiGaku7
                Case 8
                    Return row.HasseiGaku8
                Case 9
                    Return row.HasseiGaku9
                Case 10
                    Return row.HasseiGaku10
                Case 11
                    Return row.HasseiGaku11
                Case 12
                    Return row.HasseiGaku12
                Case 13
                    Return row.HasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            '決算仕訳なし残高の場合
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1KessanNashi
                Case 2
                    Return row.HasseiGaku2KessanNashi
                Case 3
                    Return row.HasseiGaku3KessanNashi
                Case 4
                    Return row.HasseiGaku4KessanNashi
                Case 5
                    Return row.HasseiGaku5KessanNashi
                Case 6
                    Return row.HasseiGaku6KessanNashi
                Case 7
                    Return row.HasseiGaku7KessanNashi
                Case 8
                    Return row.HasseiGaku8KessanNashi
                Case 9
                    Return row.HasseiGaku9KessanNashi
                Case 10
                    Return row.HasseiGaku10KessanNashi
                Case 11
                    Return row.HasseiGaku11KessanNashi
                Case 12
                    Return row.HasseiGaku12KessanNashi
                Case 13
                    Return row.HasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If

    End Function
#End Region

#Region "予算取得"

    ''' <summary>
    ''' 勘定科目予算取得
    ''' </summary>
    ''' <param name="row">勘定科目予算Row</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetYosanFromKamokuYosan(ByVal row As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, ByVal tsukisu As Integer) As Decimal

        ' Budget rows are read without looking at the closing-entry flag, because only one set of
        ' YosanGaku columns is used.
        Select Case tsukisu
            Case 1
                Return row.YosanGaku1
            Case 2
                Return row.YosanGaku2
            Case 3
                Return row.YosanGaku3
            Case 4
                Return row.YosanGaku4
            Case 5
                Return row.YosanGaku5
            Case 6
                Return row.YosanGaku6
            Case 7
                Return row.YosanGaku7
            Case 8
                Return row.YosanGaku8
            Case 9
                Return row.YosanGaku9
            Case 10
                Return row.YosanGaku10
            Case 11
                Return row.YosanGaku11
            Case 12
                Return row.YosanGaku12
            Case 13
                ' Only twelve budget columns are read, so period 13 always gives a zero budget
                ' while balances still return their thirteenth column. Comparing period 13
                ' therefore puts a balance against a zero budget.
                Return Decimal.Zero
            ' Values below 1 or above 13 throw, so 13 is the only period that quietly gives zero.
            Case Else
                Throw New Pap05Exception("勘定科目予算取得処理でエラーが発生しました")
        End Select

    End Function

    ''' <summary>
    ''' 勘定科目予算取得
    ''' </summary>
    ''' <param name="row">拡張勘定科目予算Row</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetYosanFromKamokuYosan(ByVal row As CZaiKamokuYosanKakuchoData.C_ZaiKamokuYosanKakuchoRow, ByVal tsukisu As Integer) As Decimal

        ' This is the extended-budget overload. It follows the same rule: columns 1 to 12 are
        ' read, 13 gives zero, and anything else throws.
        Select Case tsukisu
            Case 1
                Return row.YosanGaku1
            Case 2
                Return row.YosanGaku2
            Case 3
                Return row.YosanGaku3
            Case 4
                Return row.YosanGaku4
            Case 5
                Return row.YosanGaku5
            Case 6
                Return row.YosanGaku6
            Case 7
                Return row.YosanGaku7
            Case 8
                Return row.YosanGaku8
            Case 9
                Return row.YosanGaku9
            Case 10
                Return row.YosanGaku10
            Case 11
                Return row.YosanGaku11
            Case 12
                Return row.YosanGaku12
            Case 13
                Return Decimal.Zero
            Case Else
                Throw New Pap05Exception("勘定科目予算取得処理でエラーが発生しました")
        End Select

    End Function

    ''' <summary>
    ''' 合計予算取得
    ''' </summary>
    ''' <param name="row">合計科目予算Row</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetYosanFromGokeiYosan(ByVal row As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, ByVal tsukisu As Integer) As Decimal

        ' This total-account budget reader uses the account budget rule. Period 13 gives
        ' Decimal.Zero and anything out of range throws.
        Select Case tsukisu
            Case 1
                Return row.YosanGaku1
            Case 2
                Return row.YosanGaku2
            Case 3
                Return row.YosanGaku3
            Case 4
                Return row.YosanGaku4
            Case 5
                Return row.YosanGaku5
            Case 6
                Return row.YosanGaku6
            Case 7
                Return row.YosanGaku7
            Case 8
                Return row.YosanGaku8
            Case 9
                Return row.YosanGaku9
            Case 10
                Return row.YosanGaku10
            Case 11
                Return row.YosanGaku11
            Case 12
                Return row.YosanGaku12
            Case 13
                Return Decimal.Zero
            Case Else
                Throw New Pap05Exception("勘定科目予算取得処理でエラーが発生しました")
        End Select

    End Function

    ''' <summary>
    ''' 合計予算取得
    ''' </summary>
    ''' <param name="row">拡張合計科目予算Row</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Function GetYosanFromGokeiYosan(ByVal row As CZaiGokeiKamokuYosanKakuchoData.C_ZaiGokeiKamokuYosanKakuchoRow, ByVal tsukisu As Integer) As Decimal

        ' This extended total-account budget overload works the same way, with zero for 13 and an
        ' exception outside 1 to 13.
        Select Case tsukisu
            Case 1
                Return row.YosanGaku1
            Case 2
                Return row.YosanGaku2
            Case 3
                Return row.YosanGaku3
            Case 4
                Return row.YosanGaku4
            Case 5
                Return row.YosanGaku5
            Case 6
                Return row.YosanGaku6
            Case 7
                Return row.YosanGaku7
            Case 8
                Return row.YosanGaku8
            Case 9
                Return row.YosanGaku9
            Case 10
                Return row.YosanGaku10
            Case 11
                Return row.YosanGaku11
            Case 12
                Return row.YosanGaku12
            Case 13
                Return Decimal.Zero
            Case Else
                Throw New Pap05Exception("勘定科目予算取得処理でエラーが発生しました")
        End Select

    End Function
#End Region

#Region "分母金額算出"
    ''' <summary>
    ''' 分子IDから符号を取得し分母金額を算出（3月・12月　用）
    ''' </summary>
    ''' <param name="shikibetsuId">合計コードID</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>分母金額</returns>
    ''' <remarks></remarks>
    Private Function GetBunboKingaku(ByVal shikibetsuId As String, ByVal tsukisu As Integer) As Decimal

        ' A new logic instance is built on each call. It is used only to look up the total-account
        ' definitions for the given identification ID.
        Dim fwLogic As New ZaiFwGokeiKamokuLogic

        ' The returned rows list the total accounts whose balances are summed into the
        ' denominator. If the lookup gives Nothing, the loop is skipped and zero is returned.
        Dim gokeiData As ZaiGokeiKamokuData = fwLogic.GetGokeiKamokuDataByYosoShikibetsuID(Me.UserContext, shikibetsuId)


        ' This is reset to "P" for each total account row, so a row with no matching order
        ' line counts as plus.
        Dim seifuKbn As String = "P"
        ' The sum starts at zero, so a definition set with no rows also gives zero.
        Dim returnBunboKingaku As Decimal = 0

        If gokeiData IsNot Nothing Then
            For Each gokei As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow In gokeiData.M_ZaiGokeiKamoku
                seifuKbn = "P"
                Dim zandaka As Decimal = 0
                '合計科目残高から檀科目金額を取得
                Dim gokeiZanRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = DirectCast(Me.GokeiKamokuZandaka.[Select]("GokeiNaibuID = " + gokei.GokeiNaibuID.ToString()), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                If gokeiZanRows.Length > 0 Then
                    ' The period number is handed through unchanged, so its range rule is decided
                    ' by GetZandakaFromGokeiZandaka.
                    zandaka = GetZandakaFromGokeiZandaka(gokeiZanRows(0), tsukisu)
                End If
                '符号を取得
                Dim chohyoRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = DirectCast(VZaiChohyoOrderEx.[Select]("GyoKbn = '2' AND InyoKamokuNaibuID = " + gokei.GokeiNaibuID.ToString()), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                If chohyoRows.Length > 0 Then
                    ' The stored SeifuKbn is used as-is. Only the exact value "M" negates the
                    ' amount, and every other value, including "P", leaves it positive.
                    seifuKbn = chohyoRows(0).SeifuKbn

                End If

                'マイナスの場合マイナスにする
                If seifuKbn = "M" Then
                    ' The sign flip applies only to this row's amount. With amounts 100
                    ' then 30 and the second row marked "M", the result is 100 - 30 = 70.
                    zandaka = zandaka * -1
                End If
                ' Each account's signed balance is added in the order of the definition rows.
                ' Balances 500 and 200, with the second marked "M", give 300.
                returnBunboKingaku += zandaka
            Next

        End If

        ' The result is the plain signed sum, with no rounding or limit applied.
        Return returnBunboKingaku


    End Function

#End Region

#Region "合算データ作成処理"

    ''' <summary>
    ''' 合算データ作成処理
    ''' </summary>
    ''' <param name="destChohyoDs">帳票データセット</param>
    ''' <param name="destGokeiZandakaDs">前処理合計科目残高予算データセット</param>
    ''' <param name="destGokeiYosanDs">前処理合計科目予算拡張データセット</param>
    ''' <param name="destKamokuZandakaDs">前処理勘定科目残高予算データセット</param>
    ''' <param name="destKamokuYosanDs">前処理勘定科目予算拡張データセット</param>
    ''' <param name="tsukisu">月数</param>
    ''' <remarks></remarks>
    Private Sub CreateGassanData(ByVal destChohyoDs As VZaiChohyoOrderExData _
                                 , ByVal destGokeiZandakaDs As CZaiGokeiKamokuZandakaYosanData _
                                 , ByVal destGokeiYosanDs As CZaiGokeiKamokuYosanKakuchoData _
                                 , ByVal destKamokuZandakaDs As CZaiKamokuZandakaYosanData _
                                 , ByVal destKamokuYosanDs As CZaiKamokuYosanKakuchoData _
                                 , ByVal tsukisu As Integer)

        ' A dataset argument that is Nothing is replaced by a new empty dataset before it is
        ' passed on, so executeGassan always gets a table to add rows to. destGokeiYosanDs is
        ' passed on without this check.
        If destChohyoDs Is Nothing Then
            destChohyoDs = New VZaiChohyoOrderExData
        End If

        If destGokeiZandakaDs Is Nothing Then
            destGokeiZandakaDs = New CZaiGokeiKamokuZandakaYosanData
        End If

        If destKamokuZandakaDs Is Nothing Then
            destKamokuZandakaDs = New CZaiKamokuZandakaYosanData
        End If

        If destKamokuYosanDs Is Nothing Then
            destKamokuYosanDs = New CZaiKamokuYosanKakuchoData
        End If


        ' The value -1 means that no line has been added yet. Only rows with HyoKbn 3, 4 or 5 are
        ' processed, so no row can equal -1, and the first row is always handled as a new line.
        Dim prevHyoKbn As Integer = -1
        Dim prevGyoRenban As Integer = -1
        Dim prevInyoKamoku As Integer = -1

        '表区分別の合算処理　表区分3・4の処理
        For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In VZaiChohyoOrderEx.Select("HyoKbn = 3 or HyoKbn = 4", "GyoRenban")
            Dim gassanReturn As Hashtable = executeGassan(destChohyoDs, chohyoRow, destKamokuZandakaDs, destKamokuYosanDs, destGokeiZandakaDs, destGokeiYosanDs, tsukisu, prevHyoKbn, prevGyoRenban, prevInyoKamoku)
            ' The three values are read back from the Hashtable because executeGassan receives
            ' them ByVal. The keys must match the ones it adds.
            prevHyoKbn = NInt(gassanReturn("prevHyoKbn"))
            prevGyoRenban = NInt(gassanReturn("prevGyoRenban"))
            prevInyoKamoku = NInt(gassanReturn("prevInyoKamoku"))
        Next

        '表区分別の合算処理　表区分5の処理
        For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In VZaiChohyoOrderEx.Select("HyoKbn = 5", "GyoRenban")
            ' This call has the same shape as the first loop, so executeGassan decides alone
            ' whether each table 5 row opens a line or joins one.
            Dim gassanReturn As Hashtable = executeGassan(destChohyoDs, chohyoRow, destKamokuZandakaDs, destKamokuYosanDs, destGokeiZandakaDs, destGokeiYosanDs, tsukisu, prevHyoKbn, prevGyoRenban, prevInyoKamoku)
            prevHyoKbn = NInt(gassanReturn("prevHyoKbn"))
            prevGyoRenban = NInt(gassanReturn("prevGyoRenban"))
            prevInyoKamoku = NInt(gassanReturn("prevInyoKamoku"))
        Next

    End Sub


    Protected Function executeGassan(ByVal destChohyoDs As VZaiChohyoOrderExData _
                                  , ByVal chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow _
                                  , ByVal destKamokuZandakaDs As CZaiKamokuZandakaYosanData _
                                  , ByVal destKamokuYosanDs As CZaiKamokuYosanKakuchoData _
                                  , ByVal destGokeiZandakaDs As CZaiGokeiKamokuZandakaYosanData _
                                  , ByVal destGokeiYosanDs As CZaiGokeiKamokuYosanKakuchoData _
                                  , ByVal tsukisu As Integer _
                                  , ByVal prevHyoKbn As Integer _
                                  , ByVal prevGyoRenban As Integer _
                                  , ByVal prevInyoKamoku As Integer _
                                  ) As Hashtable

        ' The destination row is created before the branch, but it is added only on the new-line
        ' path. On the merge path or a failed add it is dropped.
        Dim destChohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = destChohyoDs.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow

        'すでに行が追加されている場合（ひとつの印字行に複数の印字行がある場合の、2行目以降）
        If chohyoRow.HyoKbn = prevHyoKbn AndAlso _
            chohyoRow.GyoRenban = prevGyoRenban Then

            ' Only account rows (GyoKbn "0") can be merged. They are added to the line opened by
            ' prevInyoKamoku, which is the referenced account of the first row in the group.
            If chohyoRow.GyoKbn.Equals("0") Then

                '勘定科目残高及び科目予算が行に加算されていない場合は
                UpdateKamokuZandakaAndYosanRow(chohyoRow, destKamokuZandakaDs, destKamokuYosanDs, prevInyoKamoku, tsukisu)
            Else
                '下の行に集計行が来ることはないのでエラー
                Throw New Pap05Exception("合算処理でエラーが発生しました")
            End If

        Else

            ' The flag stays False unless the add call reports success, and that result decides
            ' whether the line is recorded.
            Dim rowAddFlag As Boolean = False
            ' Account rows go to the account balance and budget datasets, and every other GyoKbn
            ' goes to the total-account datasets.
            If chohyoRow.GyoKbn.Equals("0") Then

                '勘定科目残高及び科目予算に行が追加できた場合
                rowAddFlag = AddKamokuZandakaAndYosanRow(chohyoRow, destKamokuZandakaDs, destKamokuYosanDs, tsukisu)
            Else
                '合計科目残高及び科目予算に行が追加できた場合
                rowAddFlag = AddGokeiZandakaAndYosanRow(chohyoRow, destGokeiZandakaDs, destGokeiYosanDs, tsukisu)
            End If

            ' For example, rows (HyoKbn 3, GyoRenban 10, GyoKbn "0", InyoKamokuNaibuID 7) and then
            ' (3, 10, "0", 9): the first is added and sets the state to (3, 10, 7), and the second
            ' is merged into the line for account 7.
            If rowAddFlag Then
                '新しい行が追加された場合

                '行データをコピーし、データセットに追加する
                destChohyoRow.ItemArray = chohyoRow.ItemArray
                destChohyoDs.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(destChohyoRow)


                ' The state is updated only after a successful add, so later rows can merge only
                ' into a line that really exists.
                prevHyoKbn = chohyoRow.HyoKbn
                prevGyoRenban = chohyoRow.GyoRenban
                prevInyoKamoku = chohyoRow.InyoKamokuNaibuID
            Else
                ' When the add fails, the state is reset to -1. A following row with the same line
                ' number then goes down the new-line path instead of merging into a line that was
                ' never added.
                prevHyoKbn = -1
                prevGyoRenban = -1
                prevInyoKamoku = -1
            End If

        End If

        ' A new Hashtable is returned on every call, holding either the unchanged inputs, the new
        ' line's values or the -1 reset.
        Dim returnHashtable As New Hashtable
        returnHashtable.Add("prevHyoKbn", prevHyoKbn)
        returnHashtable.Add("prevGyoRenban", prevGyoRenban)
        returnHashtable.Add("prevInyoKamoku", prevInyoKamoku)

        Return returnHashtable

    End Function
#End Region

End Class
