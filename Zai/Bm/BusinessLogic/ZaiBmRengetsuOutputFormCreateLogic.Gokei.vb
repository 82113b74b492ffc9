' Builds the total account rows for the consecutive-month department report, one function working
' on balance rows and one on budget rows. Each function keeps only rows with a nonzero amount in
' months 1 to tsukisu and copies every kept row into a new row of a fresh table. It hands the
' first copy to the "1" join helper and folds each later copy into the working row with the other
' join helper. The working row is added to the fresh table once, after the loop, and the table's
' rows are returned. Balances are filtered by CheckGokeiZandakaKingaku, and budgets by an inline
' month scan.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 部門別連月（帳票形式）の合計科目行の取得：残高行・予算行の出力判定と合算
''' （出力金額 1:発生額 2:残高、決算仕訳 1:含む 0:含まない）
''' </summary>
Partial Public Class ZaiBmRengetsuOutputFormCreateLogic

    ''' <summary>
    ''' Highest month a budget row holds. Month numbers above it are read as this month.
    ''' </summary>
    Private Const YosanMaxTsuki As Integer = 12

    ''' <summary>
    ''' 合計科目の残高行を取得します。1行ならその写し、複数行なら符号付きで合算した1行を返します。
    ''' 対象月までの金額がすべて0の行は除きます。
    ''' </summary>
    ''' <param name="tsukisu">対象月数</param>
    ''' <param name="kessanShiwake">決算仕訳</param>
    ''' <param name="shutsuKingaku">出力金額</param>
    ''' <param name="chohyoOrderExRow">帳票順拡張データ行</param>
    ''' <param name="bumonGokeiZandakaDataRow">部門合計残高行</param>
    Private Function GokeiZandakaData(ByVal tsukisu As Integer, _
                                      ByVal kessanShiwake As Integer, _
                                      ByVal shutsuKingaku As Integer, _
                                      ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                      ByVal bumonGokeiZandakaDataRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow _
                                      ) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        Dim bumonGokeiZandakaDataObj As New CZaiBumonGokeiZandakaData
        Dim workRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = Nothing

        For index As Integer = 0 To bumonGokeiZandakaDataRow.Length - 1
            ' Rows that fail the check are skipped and never reach the join helpers.
            If CheckGokeiZandakaKingaku(tsukisu, kessanShiwake, shutsuKingaku, bumonGokeiZandakaDataRow(index)) Then
                ' The copy belongs to the fresh table, so the join helpers work on it rather than
                ' on the caller's row.
                Dim copyRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = _
                    CreateBumonGokeiZandakaData(bumonGokeiZandakaDataObj.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow(), bumonGokeiZandakaDataRow(index))
                ' The first kept row seeds workRow. Its original row is passed as well as its
                ' copy.
                If workRow Is Nothing Then
                    workRow = JoinBumonGokeiZandakaData1(copyRow, bumonGokeiZandakaDataRow(index), chohyoOrderExRow)
                Else
                    ' Each later copy is combined into the current working row, and the helper's
                    ' result becomes the new working row.
                    workRow = JoinBumonGokeiZandakaData(workRow, copyRow, chohyoOrderExRow)
                End If
            End If
        Next
        ' When no row is kept, including on empty input, workRow stays Nothing and an empty array
        ' is returned.
        If workRow IsNot Nothing Then
            bumonGokeiZandakaDataObj.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(workRow)
        End If

        Return CType(bumonGokeiZandakaDataObj.C_ZaiBumonGokeiZandaka.Select(), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
    End Function

    ''' <summary>
    ''' 合計科目の予算行を取得します。1行ならその写し、複数行なら符号付きで合算した1行を返します。
    ''' 対象月までの予算額がすべて0の行は除きます。
    ''' </summary>
    ''' <param name="tsukisu">対象月数</param>
    ''' <param name="chohyoOrderExRow">帳票順拡張データ行</param>
    ''' <param name="bumonGokeiKamokuYosanDataRow">部門合計科目予算行</param>
    Private Function GokeiKamokuYosanData(ByVal tsukisu As Integer, _
                                          ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                          ByVal bumonGokeiKamokuYosanDataRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                                          ) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        Dim bumonGokeiKamokuYosanDataObj As New CZaiBumonGokeiKamokuYosanData
        Dim workRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = Nothing

        For index As Integer = 0 To bumonGokeiKamokuYosanDataRow.Length - 1
            Dim isOutput As Boolean = False
            ' A tsukisu below 1 skips this loop, so every budget row is dropped.
            For tsuki As Integer = 1 To tsukisu
                ' Example: tsukisu 13 reads months 1 to 12 and then month 12 again, so it adds no
                ' new check. The balance check passes its month to GetKingaku without this clamp.
                If GetYosanKingaku(Math.Min(tsuki, YosanMaxTsuki), "YosanGaku", "", bumonGokeiKamokuYosanDataRow(index)) <> 0 Then
                    isOutput = True
                    Exit For
                End If
            Next
            If isOutput Then
                Dim copyRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = _
                    CreateBumonGokeiKamokuYosanData(bumonGokeiKamokuYosanDataObj.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow(), bumonGokeiKamokuYosanDataRow(index))
                If workRow Is Nothing Then
                    workRow = JoinBumonGokeiKamokuYosanData1(copyRow, bumonGokeiKamokuYosanDataRow(index), chohyoOrderExRow)
                Else
                    workRow = JoinBumonGokeiKamokuYosanData(workRow, copyRow, chohyoOrderExRow)
                End If
            End If
        Next
        ' Same as for balances: no kept budget row gives an empty array.
        If workRow IsNot Nothing Then
            bumonGokeiKamokuYosanDataObj.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(workRow)
        End If

        Return CType(bumonGokeiKamokuYosanDataObj.C_ZaiBumonGokeiKamokuYosan.Select(), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())
    End Function

    ''' <summary>
    ''' 月数別集計対象かチェックします。1月から対象月数までに、出力金額（1:発生額 2:残高）と
    ''' 決算仕訳（1:含む 0:含まない）で選んだ金額が0でない月があれば対象です。
    ''' </summary>
    Private Function CheckGokeiZandakaKingaku(ByVal tsukisu As Integer, _
                                              ByVal kessanShiwake As Integer, _
                                              ByVal shutsuKingaku As Integer, _
                                              ByVal bumonGokeiZandakaDataRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As Boolean
        Dim itemName1 As String
        Dim itemName2 As String

        ' Any shutsuKingaku other than 1 or 2 rejects the row at once. Any kessanShiwake other
        ' than 1 or 0 does the same below.
        If shutsuKingaku = 1 Then
            itemName1 = "HasseiGaku"
        ElseIf shutsuKingaku = 2 Then
            itemName1 = "Zandaka"
        Else
            Return False
        End If
        ' kessanShiwake 1 passes no suffix to GetKingaku, and 0 passes "KessanNashi".
        If kessanShiwake = 1 Then
            itemName2 = ""
        ElseIf kessanShiwake = 0 Then
            itemName2 = "KessanNashi"
        Else
            Return False
        End If

        ' The first nonzero month returns True. For example, tsukisu 3 with amounts only in month
        ' 5 returns False, and tsukisu below 1 always returns False.
        For tsuki As Integer = 1 To tsukisu
            If GetKingaku(tsuki, itemName1, itemName2, bumonGokeiZandakaDataRow) <> 0 Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' 集計元の残高行の全項目を合計先の行へ写します。
    ''' </summary>
    Private Function CreateBumonGokeiZandakaData(ByVal sakiRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                                 ByVal motoRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow) As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' Assigning ItemArray replaces every column of sakiRow with motoRow's values. Both rows
        ' have the same table type, so the columns line up.
        sakiRow.ItemArray = motoRow.ItemArray
        Return sakiRow
    End Function

End Class
