' Builds report rows from account-balance data by combining several balance rows into one.
' MakeGokeiKamokuZandakaData takes the total-account balance rows for one month count and drops
' any row whose occurrence amount and balance for that month are both zero. It copies each
' remaining row through CreateGokeiKamokuZandakaData and folds the copies into a single output row
' with JoinGokeiKamokuZandakaData, so it returns either no row or one row. The class fields
' kessanFlg, kamokuName, kamokuCode and kamokuFirstFlag are shared state: the first chooses which
' column set is read, and the others carry the heading account name and code out of the method.
' JoinKamokuZandakaData adds one account-balance row into another, negating the source amounts
' when the report layout marks that account with the "M" sign code.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバー"

#End Region

#Region "処理"

    ''' <summary>科目残高ソースを科目残高ターゲットに合算する</summary>
    ''' <param name="targetRow"></param>
    ''' <param name="sourceRow"></param>
    ''' <returns></returns>
    ''' <remarks>合計科目が順計、逆計で異なる可能性があるため対応する 2018/01/24</remarks>
    Private Function JoinKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '逆計の場合
        '符号に-1を掛けて符号反転する
        Dim sign As Decimal = 1
        ' Scans the report layout rows for the first one that refers to the source account, with
        ' GyoKbn "0" and KamokuTotalSeifuKbn "M", and stops at that row. If no layout row matches,
        ' or the array is empty, sign stays 1 and the source amounts are added unchanged.
        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            If sourceRow.KamokuNaibuID = chohyoOrderExRow(i).InyoKamokuNaibuID AndAlso chohyoOrderExRow(i).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(i).KamokuTotalSeifuKbn.Equals("M") Then
                sign = -1
                Exit For
            End If
        Next

        ' Every amount column is accumulated as target + source × sign: the opening balance, then
        ' debit, credit, occurrence and balance for months 1 to 13 in the KessanNashi set, then
        ' the same 52 columns in the plain set, which is 105 columns in all. For example, with
        ' target Zandaka1 = 500, source Zandaka1 = 200 and sign = -1, the result is 500 + (200 ×
        ' -1) = 300.
        targetRow.KishuZandaka = targetRow.KishuZandaka + (sourceRow.KishuZandaka * sign)
        targetRow.KarikataHasseiGaku1KessanNashi = targetRow.KarikataHasseiGaku1KessanNashi + (sourceRow.KarikataHasseiGaku1KessanNashi * sign)
        targetRow.KashikataHasseiGaku1KessanNashi = targetRow.KashikataHasseiGaku1KessanNashi + (sourceRow.KashikataHasseiGaku1KessanNashi * sign)
        targetRow.HasseiGaku1KessanNashi = targetRow.HasseiGaku1KessanNashi + (sourceRow.HasseiGaku1KessanNashi * sign)
        targetRow.Zandaka1KessanNashi = targetRow.Zandaka1KessanNashi + (sourceRow.Zandaka1KessanNashi * sign)
        targetRow.KarikataHasseiGaku2KessanNashi = targetRow.KarikataHasseiGaku2KessanNashi + (sourceRow.KarikataHasseiGaku2KessanNashi * sign)
        targetRow.KashikataHasseiGaku2KessanNashi = targetRow.KashikataHasseiGaku2KessanNashi + (sourceRow.KashikataHasseiGaku2KessanNashi * sign)
        targetRow.HasseiGaku2KessanNashi = targetRow.HasseiGaku2KessanNashi + (sourceRow.HasseiGaku2KessanNashi * sign)
        targetRow.Zandaka2KessanNashi = targetRow.Zandaka2KessanNashi + (sourceRow.Zandaka2KessanNashi * sign)
        targetRow.KarikataHasseiGaku3KessanNashi = targetRow.KarikataHasseiGaku3KessanNashi + (sourceRow.KarikataHasseiGaku3KessanNashi * sign)
        targetRow.KashikataHasseiGaku3KessanNashi = targetRow.KashikataHasseiGaku3KessanNashi + (sourceRow.KashikataHasseiGaku3KessanNashi * sign)
        targetRow.HasseiGaku3KessanNashi = targetRow.HasseiGaku3KessanNashi + (sourceRow.HasseiGaku3KessanNashi * sign)
        targetRow.Zandaka3KessanNashi = targetRow.Zandaka3KessanNashi + (sourceRow.Zandaka3KessanNashi * sign)
        targetRow.KarikataHasseiGaku4KessanNashi = targetRow.KarikataHasseiGaku4KessanNashi + (sourceRow.KarikataHasseiGaku4KessanNashi * sign)
        targetRow.KashikataHasseiGaku4KessanNashi = targetRow.KashikataHasseiGaku4KessanNashi + (sourceRow.KashikataHasseiGaku4KessanNashi * sign)
        targetRow.HasseiGaku4KessanNashi = targetRow.HasseiGaku4KessanNashi + (sourceRow.HasseiGaku4KessanNashi * sign)
        targetRow.Zandaka4KessanNashi = targetRow.Zandaka4KessanNashi + (sourceRow.Zandaka4KessanNashi * sign)
        targetRow.KarikataHasseiGaku5KessanNashi = targetRow.KarikataHasseiGaku5KessanNashi + (sourceRow.KarikataHasseiGaku5KessanNashi * sign)
        targetRow.KashikataHasseiGaku5KessanNashi = targetRow.KashikataHasseiGaku5KessanNashi + (sourceRow.KashikataHasseiGaku5KessanNashi * sign)
        targetRow.HasseiGaku5KessanNashi = targetRow.HasseiGaku5KessanNashi + (sourceRow.HasseiGaku5KessanNashi * sign)
        targetRow.Zandaka5KessanNashi = targetRow.Zandaka5KessanNashi + (sourceRow.Zandaka5KessanNashi * sign)
        targetRow.KarikataHasseiGaku6KessanNashi = targetRow.KarikataHasseiGaku6KessanNashi + (sourceRow.KarikataHasseiGaku6KessanNashi * sign)
        targetRow.KashikataHasseiGaku6KessanNashi = targetRow.KashikataHasseiGaku6KessanNashi + (sourceRow.KashikataHasseiGaku6KessanNashi * sign)
        targetRow.HasseiGaku6KessanNashi = targetRow.HasseiGaku6KessanNashi + (sourceRow.HasseiGaku6KessanNashi * sign)
        targetRow.Zandaka6KessanNashi = targetRow.Zandaka6KessanNashi + (sourceRow.Zandaka6KessanNashi * sign)
        targetRow.KarikataHasseiGaku7KessanNashi = targetRow.KarikataHasseiGaku7KessanNashi + (sourceRow.KarikataHasseiGaku7KessanNashi * sign)
        targetRow.KashikataHasseiGaku7KessanNashi = targetRow.KashikataHasseiGaku7KessanNashi + (sourceRow.KashikataHasseiGaku7KessanNashi * sign)
        targetRow.HasseiGaku7KessanNashi = targetRow.HasseiGaku7KessanNashi + (sourceRow.HasseiGaku7KessanNashi * sign)
        targetRow.Zandaka7KessanNashi = targetRow.Zandaka7KessanNashi + (sourceRow.Zandaka7KessanNashi * sign)
        targetRow.KarikataHasseiGaku8KessanNashi = targetRow.KarikataHasseiGaku8KessanNashi + (sourceRow.KarikataHasseiGaku8KessanNashi * sign)
        targetRow.KashikataHasseiGaku8KessanNashi = targetRow.KashikataHasseiGaku8KessanNashi + (sourceRow.KashikataHasseiGaku8KessanNashi * sign)
        targetRow.HasseiGaku8KessanNashi = targetRow.HasseiGaku8KessanNashi + (sourceRow.HasseiGaku8KessanNashi * sign)
        targetRow.Zandaka8KessanNashi = targetRow.Zandaka8KessanNashi + (sourceRow.Zandaka8KessanNashi * sign)
        targetRow.KarikataHasseiGaku9KessanNashi = targetRow.KarikataHasseiGaku9KessanNashi + (sourceRow.KarikataHasseiGaku9KessanNashi * sign)
        targetRow.KashikataHasseiGaku9KessanNashi = targetRow.KashikataHasseiGaku9KessanNashi + (sourceRow.KashikataHasseiGaku9KessanNashi * sign)
        targetRow.HasseiGaku9KessanNashi = targetRow.HasseiGaku9KessanNashi + (sourceRow.HasseiGaku9KessanNashi * sign)
        targetRow.Zandaka9KessanNashi = targetRow.Zandaka9KessanNashi + (sourceRow.Zandaka9KessanNashi * sign)
        targetRow.KarikataHasseiGaku10KessanNashi = targetRow.KarikataHasseiGaku10KessanNashi + (sourceRow.KarikataHasseiGaku10KessanNashi * sign)
        targetRow.KashikataHasseiGaku10KessanNashi = targetRow.KashikataHasseiGaku10KessanNashi + (sourceRow.KashikataHasseiGaku10KessanNashi * sign)
        targetRow.HasseiGaku10KessanNashi = targetRow.HasseiGaku10KessanNashi + (sourceRow.HasseiGaku10KessanNashi * sign)
        targetRow.Zandaka10KessanNashi = targetRow.Zandaka10KessanNashi + (sourceRow.Zandaka10KessanNashi * sign)
        targetRow.KarikataHasseiGaku11KessanNashi = targetRow.KarikataHasseiGaku11KessanNashi + (sourceRow.KarikataHasseiGaku11KessanNashi * sign)
        targetRow.KashikataHasseiGaku11KessanNashi = targetRow.KashikataHasseiGaku11KessanNashi + (sourceRow.KashikataHasseiGaku11KessanNashi * sign)
        targetRow.HasseiGaku11KessanNashi = targetRow.HasseiGaku11KessanNashi + (sourceRow.HasseiGaku11KessanNashi * sign)
        targetRow.Zandaka11KessanNashi = targetRow.Zandaka11KessanNashi + (sourceRow.Zandaka11KessanNashi * sign)
        targetRow.KarikataHasseiGaku12KessanNashi = targetRow.KarikataHasseiGaku12KessanNashi + (sourceRow.KarikataHasseiGaku12KessanNashi * sign)
        targetRow.KashikataHasseiGaku12KessanNashi = targetRow.KashikataHasseiGaku12KessanNashi + (sourceRow.KashikataHasseiGaku12KessanNashi * sign)
        targetRow.HasseiGaku12KessanNashi = targetRow.HasseiGaku12KessanNashi + (sourceRow.HasseiGaku12KessanNashi * sign)
        targetRow.Zandaka12KessanNashi = targetRow.Zandaka12KessanNashi + (sourceRow.Zandaka12KessanNashi * sign)
        targetRow.KarikataHasseiGaku13KessanNashi = targetRow.KarikataHasseiGaku13KessanNashi + (sourceRow.KarikataHasseiGaku13KessanNashi * sign)
        targetRow.KashikataHasseiGaku13KessanNashi = targetRow.KashikataHasseiGaku13KessanNashi + (sourceRow.KashikataHasseiGaku13KessanNashi * sign)
        targetRow.HasseiGaku13KessanNashi = targetRow.HasseiGaku13KessanNashi + (sourceRow.HasseiGaku13KessanNashi * sign)
        targetRow.Zandaka13KessanNashi = targetRow.Zandaka13KessanNashi + (sourceRow.Zandaka13KessanNashi * sign)
        ' The second group repeats the same four columns for each of the 13 months, using the
        ' columns without the KessanNashi suffix. These are the columns that
        ' GetKingakuFromGokeiKamokuZandaka reads when kessanFlg is True.
        targetRow.KarikataHasseiGaku1 = targetRow.KarikataHasseiGaku1 + (sourceRow.KarikataHasseiGaku1 * sign)
        targetRow.KashikataHasseiGaku1 = targetRow.KashikataHasseiGaku1 + (sourceRow.KashikataHasseiGaku1 * sign)
        targetRow.HasseiGaku1 = targetRow.HasseiGaku1 + (sourceRow.HasseiGaku1 * sign)
        targetRow.Zandaka1 = targetRow.Zandaka1 + (sourceRow.Zandaka1 * sign)
        targetRow.KarikataHasseiGaku2 = targetRow.KarikataHasseiGaku2 + (sourceRow.KarikataHasseiGaku2 * sign)
        targetRow.KashikataHasseiGaku2 = targetRow.KashikataHasseiGaku2 + (sourceRow.KashikataHasseiGaku2 * sign)
        targetRow.HasseiGaku2 = targetRow.HasseiGaku2 + (sourceRow.HasseiGaku2 * sign)
        targetRow.Zandaka2 = targetRow.Zandaka2 + (sourceRow.Zandaka2 * sign)
        targetRow.KarikataHasseiGaku3 = targetRow.KarikataHasseiGaku3 + (sourceRow.KarikataHasseiGaku3 * sign)
        targetRow.KashikataHasseiGaku3 = targetRow.KashikataHasseiGaku3 + (sourceRow.KashikataHasseiGaku3 * sign)
        targetRow.HasseiGaku3 = targetRow.HasseiGaku3 + (sourceRow.HasseiGaku3 * sign)
        targetRow.Zandaka3 = targetRow.Zandaka3 + (sourceRow.Zandaka3 * sign)
        targetRow.KarikataHasseiGaku4 = targetRow.KarikataHasseiGaku4 + (sourceRow.KarikataHasseiGaku4 * sign)
        targetRow.KashikataHasseiGaku4 = targetRow.KashikataHasseiGaku4 + (sourceRow.KashikataHasseiGaku4 * sign)
        targetRow.HasseiGaku4 = targetRow.HasseiGaku4 + (sourceRow.HasseiGaku4 * sign)
        targetRow.Zandaka4 = targetRow.Zandaka4 + (sourceRow.Zandaka4 * sign)
        targetRow.KarikataHasseiGaku5 = targetRow.KarikataHasseiGaku5 + (sourceRow.KarikataHasseiGaku5 * sign)
        targetRow.KashikataHasseiGaku5 = targetRow.KashikataHasseiGaku5 + (sourceRow.KashikataHasseiGaku5 * sign)
        targetRow.HasseiGaku5 = targetRow.HasseiGaku5 + (sourceRow.HasseiGaku5 * sign)
        targetRow.Zandaka5 = targetRow.Zandaka5 + (sourceRow.Zandaka5 * sign)
        targetRow.KarikataHasseiGaku6 = targetRow.KarikataHasseiGaku6 + (sourceRow.KarikataHasseiGaku6 * sign)
        targetRow.KashikataHasseiGaku6 = targetRow.KashikataHasseiGaku6 + (sourceRow.KashikataHasseiGaku6 * sign)
        targetRow.HasseiGaku6 = targetRow.HasseiGaku6 + (sourceRow.HasseiGaku6 * sign)
        targetRow.Zandaka6 = targetRow.Zandaka6 + (sourceRow.Zandaka6 * sign)
        targetRow.KarikataHasseiGaku7 = targetRow.KarikataHasseiGaku7 + (sourceRow.KarikataHasseiGaku7 * sign)
        targetRow.KashikataHasseiGaku7 = targetRow.KashikataHasseiGaku7 + (sourceRow.KashikataHasseiGaku7 * sign)
        targetRow.HasseiGaku7 = targetRow.HasseiGaku7 + (sourceRow.HasseiGaku7 * sign)
        targetRow.Zandaka7 = targetRow.Zandaka7 + (sourceRow.Zandaka7 * sign)
        targetRow.KarikataHasseiGaku8 = targetRow.KarikataHasseiGaku8 + (sourceRow.KarikataHasseiGaku8 * sign)
        targetRow.KashikataHasseiGaku8 = targetRow.KashikataHasseiGaku8 + (sourceRow.KashikataHasseiGaku8 * sign)
        targetRow.HasseiGaku8 = targetRow.HasseiGaku8 + (sourceRow.HasseiGaku8 * sign)
        targetRow.Zandaka8 = targetRow.Zandaka8 + (sourceRow.Zandaka8 * sign)
        targetRow.KarikataHasseiGaku9 = targetRow.KarikataHasseiGaku9 + (sourceRow.KarikataHasseiGaku9 * sign)
        targetRow.KashikataHasseiGaku9 = targetRow.KashikataHasseiGaku9 + (sourceRow.KashikataHasseiGaku9 * sign)
        targetRow.HasseiGaku9 = targetRow.HasseiGaku9 + (sourceRow.HasseiGaku9 * sign)
        targetRow.Zandaka9 = targetRow.Zandaka9 + (sourceRow.Zandaka9 * sign)
        targetRow.KarikataHasseiGaku10 = targetRow.KarikataHasseiGaku10 + (sourceRow.KarikataHasseiGaku10 * sign)
        targetRow.KashikataHasseiGaku10 = targetRow.KashikataHasseiGaku10 + (sourceRow.KashikataHasseiGaku10 * sign)
        targetRow.HasseiGaku10 = targetRow.HasseiGaku10 + (sourceRow.HasseiGaku10 * sign)
        targetRow.Zandaka10 = targetRow.Zandaka10 + (sourceRow.Zandaka10 * sign)
        targetRow.KarikataHasseiGaku11 = targetRow.KarikataHasseiGaku11 + (sourceRow.KarikataHasseiGaku11 * sign)
        targetRow.KashikataHasseiGaku11 = targetRow.KashikataHasseiGaku11 + (sourceRow.KashikataHasseiGaku11 * sign)
        targetRow.HasseiGaku11 = targetRow.HasseiGaku11 + (sourceRow.HasseiGaku11 * sign)
        targetRow.Zandaka11 = targetRow.Zandaka11 + (sourceRow.Zandaka11 * sign)
        targetRow.KarikataHasseiGaku12 = targetRow.KarikataHasseiGaku12 + (sourceRow.KarikataHasseiGaku12 * sign)
        targetRow.KashikataHasseiGaku12 = targetRow.KashikataHasseiGaku12 + (sourceRow.KashikataHasseiGaku12 * sign)
        targetRow.HasseiGaku12 = targetRow.HasseiGaku12 + (sourceRow.HasseiGaku12 * sign)
        targetRow.Zandaka12 = targetRow.Zandaka12 + (sourceRow.Zandaka12 * sign)
        targetRow.KarikataHasseiGaku13 = targetRow.KarikataHasseiGaku13 + (sourceRow.KarikataHasseiGaku13 * sign)
        targetRow.KashikataHasseiGaku13 = targetRow.KashikataHasseiGaku13 + (sourceRow.KashikataHasseiGaku13 * sign)
        targetRow.HasseiGaku13 = targetRow.HasseiGaku13 + (sourceRow.HasseiGaku13 * sign)
        targetRow.Zandaka13 = targetRow.Zandaka13 + (sourceRow.Zandaka13 * sign)

        ' targetRow is changed in place, and the same instance is returned so that callers can
        ' chain or reassign it.
        Return targetRow

    End Function

    ''' <summary>行政区合計科目残高行から金額を取得</summary>
    ''' <param name="tsukisu"></param>
    ''' <param name="itemName"></param>
    ''' <param name="gokeiKamokuZandakaRow"></param>
    ''' <remarks>決算モードでない場合は KessanNashi の項目から取得する</remarks>
    Private Function GetKingakuFromGokeiKamokuZandaka(ByVal tsukisu As Integer, ByVal itemName As String, _
     ByVal gokeiKamokuZandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As Decimal

        ' kessanFlg is class state, so the column this method reads depends on the mode set
        ' elsewhere in the class before the call.
        Dim kessanBi As String
        If kessanFlg = True Then
            kessanBi = ""
        Else
            kessanBi = "KessanNashi"
        End If

        ' The column name is built as item name + month count + suffix. For example, tsukisu = 3
        ' and itemName "Zandaka" give "Zandaka3KessanNashi" when kessanFlg is False, and
        ' "Zandaka3" when it is True. The cell is passed through NullReplace.NDec to get a
        ' Decimal. A name that matches no column makes the row indexer throw, so tsukisu must fall
        ' in the 1 to 13 range that the row defines.
        Dim kingaku As Decimal = NullReplace.NDec(gokeiKamokuZandakaRow(itemName & tsukisu.ToString & kessanBi))

        Return kingaku

    End Function

    ''' <summary>帳票生成用の行政区合計科目残高データを生成</summary>
    ''' <returns>帳票生成用科目残高データ</returns>
    ''' <remarks></remarks>
    Private Function MakeGokeiKamokuZandakaData(ByVal tsukisu As Integer, ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                                ByVal gokeiKamokuZandakaRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
                                                ) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        ' Output rows are created from this new dataset's table, and they stay detached until
        ' AddC_ZaiGokeiKamokuZandakaRow is called. Only added rows appear in the array returned at
        ' the end.
        Dim gokeiKamokuZandakaData As New CZaiGokeiKamokuZandakaData()
        Dim outputFlag As Boolean       '出力フラグ True:残高がある
        Dim sGokeiCode As String        '科目
        Dim gokeiCodeFlag As Integer    '見出し項目の位置

        outputFlag = True
        sGokeiCode = String.Empty
        gokeiCodeFlag = 0

        ' If the input array is empty, neither branch runs and the method returns an empty array.
        If gokeiKamokuZandakaRow.Length = 1 Then
            '合計科目残高が1件の場合

            Dim outputData As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            outputData = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

            ' Only the N-prefixed identifying columns are copied here. The amount columns of
            ' outputData are filled later by JoinGokeiKamokuZandakaData.
            outputData.NGokeiNaibuID = gokeiKamokuZandakaRow(0).NGokeiNaibuID
            outputData.NGokeiCode = gokeiKamokuZandakaRow(0).NGokeiCode
            outputData.NGokeiHyojiName = gokeiKamokuZandakaRow(0).NGokeiHyojiName
            outputData.NHyoKbn = gokeiKamokuZandakaRow(0).NHyoKbn
            outputData.NLevelKbn = gokeiKamokuZandakaRow(0).NLevelKbn
            outputData.NSeifuKbn = gokeiKamokuZandakaRow(0).NSeifuKbn
            outputData.NShukeisakiNaibuID = gokeiKamokuZandakaRow(0).NShukeisakiNaibuID

            'ゼロデータ確認
            outputFlag = True
            ' A row is skipped only when both its occurrence amount and its balance for the month
            ' are zero. A row with a zero occurrence amount but a nonzero balance is still output.
            If GetKingakuFromGokeiKamokuZandaka(tsukisu, "HasseiGaku", gokeiKamokuZandakaRow(0)) = 0 AndAlso _
            GetKingakuFromGokeiKamokuZandaka(tsukisu, "Zandaka", gokeiKamokuZandakaRow(0)) = 0 Then
                '残高がない場合は出力しない
                outputFlag = False
            End If

            If outputFlag = True Then
                Dim gokeiKamokuZandaka As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                gokeiKamokuZandaka = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
                ' CreateGokeiKamokuZandakaData overwrites the fresh detached row with every column
                ' value from the input row. The copy is then merged into outputData along with the
                ' layout rows.
                gokeiKamokuZandaka = CreateGokeiKamokuZandakaData(gokeiKamokuZandaka, gokeiKamokuZandakaRow(0))
                outputData = JoinGokeiKamokuZandakaData(outputData, gokeiKamokuZandaka, chohyoOrderExRow)
                gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(outputData)
                ' In the one-row case only kamokuName is set. kamokuCode and kamokuFirstFlag keep
                ' whatever values they held before the call.
                kamokuName = gokeiKamokuZandakaRow(0).GokeiHyojiName
            End If

        ElseIf 1 < gokeiKamokuZandakaRow.Length Then
            '合計科目残高が複数件の場合

            Dim outputData As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
            ' estStyleFlg becomes True once at least one input row has passed the zero check. It
            ' decides whether the merged row is added to the output.
            Dim estStyleFlg As Boolean
            estStyleFlg = False

            'gokeiCodeFlag に科目を一番上の見出し項目に対応した科目ナンバーを格納
            outputData = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow

            ' Finds the index of the layout row with the lowest KamokuCodeChar under
            ' String.Compare. For example, codes "300", "120" and "250" leave sGokeiCode as "120"
            ' and gokeiCodeFlag as 1. If two codes are equal, the earlier index is kept because
            ' the comparison is strict. chohyoOrderExRow must not be empty here, because index
            ' gokeiCodeFlag (0 by default) is read below.
            For i As Integer = 0 To chohyoOrderExRow.Length - 1
                '上位の見出し項目に対応する合計科目コードを取得
                If sGokeiCode.Equals(String.Empty) OrElse String.Compare(chohyoOrderExRow(i).KamokuCodeChar, sGokeiCode) < 0 Then
                    '科目の順番
                    sGokeiCode = chohyoOrderExRow(i).KamokuCodeChar
                    gokeiCodeFlag = i
                End If
            Next

            'gokeiCodeFlag の見出し項目に対応する合計科目名を outputData に格納する
            For i As Integer = 0 To gokeiKamokuZandakaRow.Length - 1

                ' The identifying columns come from the input row whose GokeiNaibuID matches the
                ' account referenced by the lowest-coded layout row. This happens whether or not
                ' that row passes the zero check. If several rows match, the last one wins; if
                ' none match, these columns of outputData stay unset.
                If gokeiKamokuZandakaRow(i).GokeiNaibuID = chohyoOrderExRow(gokeiCodeFlag).InyoKamokuNaibuID Then
                    outputData.NGokeiNaibuID = gokeiKamokuZandakaRow(i).NGokeiNaibuID
                    outputData.NGokeiCode = gokeiKamokuZandakaRow(i).NGokeiCode
                    outputData.NGokeiHyojiName = gokeiKamokuZandakaRow(i).NGokeiHyojiName
                    outputData.NHyoKbn = gokeiKamokuZandakaRow(i).NHyoKbn
                    outputData.NLevelKbn = gokeiKamokuZandakaRow(i).NLevelKbn
                    outputData.NSeifuKbn = gokeiKamokuZandakaRow(i).NSeifuKbn
                    outputData.NShukeisakiNaibuID = gokeiKamokuZandakaRow(i).NShukeisakiNaibuID
                End If

                'ゼロデータ確認
                outputFlag = True
                ' Each input row is checked on its own, so rows whose month amounts are all zero
                ' add nothing to the merged total.
                If GetKingakuFromGokeiKamokuZandaka(tsukisu, "HasseiGaku", gokeiKamokuZandakaRow(i)) = 0 AndAlso _
                GetKingakuFromGokeiKamokuZandaka(tsukisu, "Zandaka", gokeiKamokuZandakaRow(i)) = 0 Then
                    '残高がない場合は出力しない
                    outputFlag = False
                End If

                If outputFlag = True Then
                    Dim gokeiKamokuZandaka As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                    gokeiKamokuZandaka = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
                    ' Every surviving row is copied into a new detached row and merged into the
                    ' same outputData. The result accumulates across the loop into one combined
                    ' row.
                    gokeiKamokuZandaka = CreateGokeiKamokuZandakaData(gokeiKamokuZandaka, gokeiKamokuZandakaRow(i))
                    outputData = JoinGokeiKamokuZandakaData(outputData, gokeiKamokuZandaka, chohyoOrderExRow)

                    ' kamokuFirstFlag is class state. The first surviving row seeds kamokuCode and
                    ' kamokuName and clears the flag, so later calls also skip this seeding until
                    ' the flag is set True again elsewhere.
                    If kamokuFirstFlag = True Then
                        '科目名,科目コードの初期設定
                        kamokuCode = gokeiKamokuZandakaRow(i).GokeiCodeChar
                        kamokuName = gokeiKamokuZandakaRow(i).GokeiHyojiName
                        kamokuFirstFlag = False
                    End If

                    ' After seeding, a row replaces the name and code only when its GokeiCodeChar
                    ' sorts lower. For example, stored "210" followed by rows "150" and "180" ends
                    ' with "150". The stored pair therefore holds the lowest code seen among
                    ' surviving rows.
                    If String.Compare(gokeiKamokuZandakaRow(i).GokeiCodeChar, kamokuCode) < 0 Then
                        '科目名,科目コードの更新
                        kamokuCode = gokeiKamokuZandakaRow(i).GokeiCodeChar
                        kamokuName = gokeiKamokuZandakaRow(i).GokeiHyojiName
                    End If
                    estStyleFlg = True
                End If
            Next

            ' The merged row is added at most once, and only if at least one input row had a
            ' nonzero amount for the month. Otherwise the method returns an empty array.
            If estStyleFlg = True Then
                gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.AddC_ZaiGokeiKamokuZandakaRow(outputData)
            End If
        End If

        ' Each branch adds at most one row to this new table, so the returned array has zero or
        ' one element.
        Return gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select()

    End Function

    ''' <summary>行政区合計科目残高行データの複写</summary>
    ''' <param name="targetRow"></param>
    ''' <param name="sourceRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateGokeiKamokuZandakaData(ByVal targetRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal sourceRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        ' Assigning ItemArray copies every column value from sourceRow into targetRow, key and
        ' identifying columns included. Both rows belong to the same typed table, so their column
        ' layouts match. The returned row is targetRow itself, not a new instance.
        targetRow.ItemArray = sourceRow.ItemArray
        Return targetRow

    End Function

#End Region

End Class
