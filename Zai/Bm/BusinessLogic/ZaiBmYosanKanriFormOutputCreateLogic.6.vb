' Builds the summary rows for a departmental budget report: one departmental account-budget row
' and one account/sub-account balance row. Each Make method folds its input rows into a single
' header row and returns it in a sorted typed array. The header takes its identity fields from the
' input row that matches the root order row, which is the one with the smallest KamokuCodeChar.
' Copy helpers clone each input row into a scratch row, and Join helpers add that scratch row's
' amounts into the header. The budget variant also drops rows whose amounts are all zero and
' appends each kept row's order entry to the shared chohyoOrderExDataY table.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 資金予算管理書帳票出力作成処理。
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数定義"

#End Region

#Region "メンバ定数"

#End Region

#Region "帳票出力データ作成処理関数"

    ''' <summary>
    ''' 部門合計予算科目データ作成処理。
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="chohyoOrderExRow">科目並び順データ</param>
    ''' <param name="bumonGokeiKamokuYosanRow">部門合計科目予算データ行配列</param>
    ''' <returns>部門合計科目予算データ行配列</returns>
    Private Function MakeBumonGokeiKamokuYosanData( _
            ByVal tsukisu As Integer, _
            ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
            ByVal bumonGokeiKamokuYosanRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) _
            As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        ' Starts True and is cleared only by the zero-amount check, so a row is output unless
        ' every amount checked is zero.
        Dim chohyoFlg As Boolean = True    ' 帳票出力フラグ
        Dim outputRowFlg As Boolean = False    ' データ出力行フラグ
        ' Despite the name, this becomes True as soon as one checked month returns a nonzero
        ' amount.
        Dim isKingakuZero As Boolean = False
        Dim cBumonGokeiKamokuYosanData As New CZaiBumonGokeiKamokuYosanData
        Dim index As Integer
        Dim newRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim newOrderRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim tsukiIndex As Integer    '月INDEX数値
        Dim gokeiCode As String = Nothing    ' 合計コード
        Dim chohyoOrderExIndex As Integer    '並び順INDEX数値

        '行比較用
        Dim addRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim i As Integer    '月INDEX数値

        ' Branches on row count; with an empty input array neither branch runs and an empty array
        ' is returned.
        If bumonGokeiKamokuYosanRow.Length = 1 Then

            '月数が13の場合
            If tsukisu = ZaiBmYosanKanriFormOutputCreateLogic.ChohyoNumber Then
                'データが0でないかどうかチェック
                isKingakuZero = False
                ' When tsukisu equals ChohyoNumber, only months 1 to 12 are checked; the loop
                ' stops at the first nonzero value GetKingakuY returns for "YosanGaku".
                For i = 1 To 12
                    If Not Me.GetKingakuY(i, "YosanGaku", bumonGokeiKamokuYosanRow(0)) = 0 Then
                        isKingakuZero = True
                        Exit For
                    End If
                Next

                '全て0円の場合のみ出力を見送る
                If (bumonGokeiKamokuYosanRow(0).NenYosanGaku) = 0 AndAlso Not isKingakuZero Then
                    chohyoFlg = False
                End If

            Else

                'データが0でないかどうかチェック
                isKingakuZero = False
                ' Only the first tsukisu months are checked; if tsukisu is below 1 no month is
                ' read and NenYosanGaku alone decides. Example: tsukisu 3, months 1–3 zero, month
                ' 5 = 100, NenYosanGaku 0: chohyoFlg becomes False and the row is dropped even
                ' though month 5 is nonzero.
                For i = 1 To tsukisu
                    If Not Me.GetKingakuY(i, "YosanGaku", bumonGokeiKamokuYosanRow(0)) = 0 Then
                        isKingakuZero = True
                        Exit For
                    End If
                Next

                '全て0円の場合のみ出力を見送る
                If (bumonGokeiKamokuYosanRow(0).NenYosanGaku) = 0 AndAlso Not isKingakuZero Then
                    chohyoFlg = False
                End If

            End If

            ' The header copies only the identity fields of the single row; its amounts are filled
            ' in afterwards by JoinBumonGokeiKamokuYosanData.
            newRow = cBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
            newRow.NBumonNaibuID = bumonGokeiKamokuYosanRow(0).NBumonNaibuID
            newRow.NBumonCode = bumonGokeiKamokuYosanRow(0).NBumonCode
            newRow.NKamokuKbn = bumonGokeiKamokuYosanRow(0).NKamokuKbn
            newRow.NGokeiNaibuID = bumonGokeiKamokuYosanRow(0).NGokeiNaibuID
            newRow.NGokeiCode = bumonGokeiKamokuYosanRow(0).NGokeiCode
            newRow.NGokeiCodeChar = bumonGokeiKamokuYosanRow(0).NGokeiCodeChar
            newRow.NHyojiName = bumonGokeiKamokuYosanRow(0).NHyojiName
            newRow.NHyoKbn = bumonGokeiKamokuYosanRow(0).NHyoKbn
            newRow.NLevelKbn = bumonGokeiKamokuYosanRow(0).NLevelKbn
            newRow.NSeifuKbn = bumonGokeiKamokuYosanRow(0).NSeifuKbn
            newRow.NShukeisakiNaibuID = bumonGokeiKamokuYosanRow(0).NShukeisakiNaibuID

            ''' <step id="23" name="合計値算出処理">
            If chohyoFlg = True Then
                '部門合計科目予算データ内容をコピー
                addRow = cBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
                ' addRow is created from the table but never added to it, so it serves only as a
                ' detached copy whose amounts feed the join.
                addRow = CreateBumonGokeiKamokuYosanData(addRow, bumonGokeiKamokuYosanRow(0))
                ' Adds the copied annual and monthly amounts into the header, negated when the
                ' order data marks the total as "M".
                newRow = JoinBumonGokeiKamokuYosanData(newRow, addRow, chohyoOrderExRow)

                ' This is the only point where the single-row case puts a row into the table, so a
                ' skipped all-zero row yields an empty result.
                cBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(newRow)
                outputRowFlg = True
            End If
            ''' </step>

        ElseIf 1 < bumonGokeiKamokuYosanRow.Length Then
            'ヘッダ行作成
            newRow = cBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow

            ''' <step id="20" name="内部ID取得処理">
            '処理ループ＆大元になる計上科目の並び順取得
            gokeiCode = String.Empty
            ' Picks the root order row with the smallest KamokuCodeChar under VB's < comparison.
            ' The empty starting value makes the first row always taken, and ties keep the
            ' earliest index. At least one order row is needed, because index 0 is read afterwards
            ' even when the loop never runs.
            For index = 0 To chohyoOrderExRow.Length - 1
                If String.Empty.Equals(gokeiCode) OrElse chohyoOrderExRow(index).KamokuCodeChar < gokeiCode Then
                    gokeiCode = chohyoOrderExRow(index).KamokuCodeChar
                    chohyoOrderExIndex = index
                End If
            Next
            ''' </step>

            ''' <step id="21" name="データ出力対象の判定処理">
            For index = 0 To bumonGokeiKamokuYosanRow.Length - 1
                '合計の予算額と部門合計科目予算の一致するデータを取得
                If bumonGokeiKamokuYosanRow(index).GokeiNaibuID = chohyoOrderExRow(chohyoOrderExIndex).InyoKamokuNaibuID Then
                    ' The header takes its identity from the row whose GokeiNaibuID matches the
                    ' root order row. If several rows match, the last one wins; if none match, the
                    ' header keeps only the summed amounts.
                    newRow.NBumonNaibuID = bumonGokeiKamokuYosanRow(index).NBumonNaibuID
                    newRow.NBumonCode = bumonGokeiKamokuYosanRow(index).NBumonCode
                    newRow.NKamokuKbn = bumonGokeiKamokuYosanRow(index).NKamokuKbn
                    newRow.NGokeiNaibuID = bumonGokeiKamokuYosanRow(index).NGokeiNaibuID
                    newRow.NGokeiCode = bumonGokeiKamokuYosanRow(index).NGokeiCode
                    newRow.NGokeiCodeChar = bumonGokeiKamokuYosanRow(index).NGokeiCodeChar
                    newRow.NHyojiName = bumonGokeiKamokuYosanRow(index).NHyojiName
                    newRow.NHyoKbn = bumonGokeiKamokuYosanRow(index).NHyoKbn
                    newRow.NLevelKbn = bumonGokeiKamokuYosanRow(index).NLevelKbn
                    newRow.NSeifuKbn = bumonGokeiKamokuYosanRow(index).NSeifuKbn
                    newRow.NShukeisakiNaibuID = bumonGokeiKamokuYosanRow(index).NShukeisakiNaibuID
                End If

                ''' <step id="22" name="科目出力フラグ判定処理">
                'フラグリセット
                chohyoFlg = True

                'データが0でないかどうかチェック
                If tsukisu = ZaiBmYosanKanriFormOutputCreateLogic.ChohyoNumber Then
                    '月数が13の場合
                    isKingakuZero = False
                    ' This is the same per-row zero test as the single-row case, and the flag was
                    ' reset above so that a previous row's result does not carry over.
                    For tsukiIndex = 1 To 12
                        If Not Me.GetKingakuY(tsukiIndex, "YosanGaku", bumonGokeiKamokuYosanRow(index)) = 0 Then
                            isKingakuZero = True
                            Exit For
                        End If
                    Next

                    '全て0円の場合のみ出力を見送る
                    If (bumonGokeiKamokuYosanRow(index).NenYosanGaku) = 0 AndAlso Not isKingakuZero Then
                        chohyoFlg = False
                    End If

                Else
                    'データが0でないかどうかチェック
                    isKingakuZero = False
                    ' The same limit on tsukisu months applies here as in the single-row branch.
                    For tsukiIndex = 1 To tsukisu
                        If Not Me.GetKingakuY(tsukiIndex, "YosanGaku", bumonGokeiKamokuYosanRow(index)) = 0 Then
                            isKingakuZero = True
                            Exit For
                        End If
                    Next

                    '全て0円の場合のみ出力を見送る
                    If (bumonGokeiKamokuYosanRow(index).NenYosanGaku) = 0 AndAlso Not isKingakuZero Then
                        chohyoFlg = False
                    End If
                End If
                ''' </step>

                ''' <step id="23" name="合計値算出処理">
                If chohyoFlg = True Then
                    '部門合計科目予算データ内容をコピー
                    addRow = cBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
                    ' Every kept row, whether it matches the root or not, has its amounts summed
                    ' into the one header row.
                    addRow = CreateBumonGokeiKamokuYosanData(addRow, bumonGokeiKamokuYosanRow(index))
                    newRow = JoinBumonGokeiKamokuYosanData(newRow, addRow, chohyoOrderExRow)

                    '画面＆帳票表示フラグによる表示の有無チェックで表示対象の場合は科目並び順データに追加
                    newOrderRow = chohyoOrderExDataY.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                    ' The order row is taken at the same position as the budget row, so both
                    ' arrays must be aligned one to one and chohyoOrderExRow must be at least as
                    ' long. Its values are copied positionally into the shared chohyoOrderExDataY
                    ' table.
                    CType(newOrderRow, DataRow).ItemArray = CType(chohyoOrderExRow(index), DataRow).ItemArray
                    chohyoOrderExDataY.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(newOrderRow)

                    outputRowFlg = True
                End If
                ''' </step>
            Next

            ' The header is added once, and only if at least one row survived the zero check. The
            ' table therefore never holds more than one row.
            If outputRowFlg = True Then
                cBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(newRow)
            End If
            ''' </step>
        End If

        Dim selectedRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        ' Select with an empty filter returns every row sorted by GokeiCodeChar. With at most one
        ' row present, the result has zero or one element.
        selectedRow = CType(CType(cBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan, DataTable).Select("", "GokeiCodeChar ASC"), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

        Return selectedRow

    End Function

    ''' <summary>
    ''' データを作成する
    ''' </summary>
    ''' <param name="targetRow">返却値</param>
    ''' <param name="sourceRow">元データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateBumonGokeiKamokuYosanData(ByVal targetRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                                                     ByVal sourceRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) _
                                                    As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' ItemArray copies values by column position; both rows come from the
        ' C_ZaiBumonGokeiKamokuYosan table type, so their layouts match.
        CType(targetRow, DataRow).ItemArray = CType(sourceRow, DataRow).ItemArray
        Return targetRow

    End Function

    ''' <summary>
    ''' データを結合する
    ''' </summary>
    ''' <param name="targetRow">返却値</param>
    ''' <param name="sourceRow">元データ</param>
    ''' <param name="chohyoOrderExRow">科目並び順データ</param>
    ''' <returns>結合データ</returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiKamokuYosanData(ByVal targetRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                                                  , ByVal sourceRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow _
                                                  , ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow _
                                                  ) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' Sign factor: 1 adds the source amounts, and -1 subtracts them.
        Dim minusFrag As Decimal = 1
        For index As Integer = 0 To chohyoOrderExRow.Length - 1
            ' The first order row with the same InyoKamokuNaibuID, GyoKbn "0" and
            ' KamokuTotalSeifuKbn "M" switches the sign; any later rows are not examined.
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(index).InyoKamokuNaibuID _
                                           AndAlso chohyoOrderExRow(index).GyoKbn.Equals("0") _
                                           AndAlso chohyoOrderExRow(index).KamokuTotalSeifuKbn.Equals("M") Then

                minusFrag = -1
                Exit For
            End If

        Next

        ' Example: target NenYosanGaku 1000, source 300. With no "M" match the result is 1300;
        ' with a match it is 700. YosanGaku1 to YosanGaku12 are accumulated the same way.
        targetRow.NenYosanGaku += sourceRow.NenYosanGaku * minusFrag
        targetRow.YosanGaku1 += sourceRow.YosanGaku1 * minusFrag
        targetRow.YosanGaku2 += sourceRow.YosanGaku2 * minusFrag
        targetRow.YosanGaku3 += sourceRow.YosanGaku3 * minusFrag
        targetRow.YosanGaku4 += sourceRow.YosanGaku4 * minusFrag
        targetRow.YosanGaku5 += sourceRow.YosanGaku5 * minusFrag
        targetRow.YosanGaku6 += sourceRow.YosanGaku6 * minusFrag
        targetRow.YosanGaku7 += sourceRow.YosanGaku7 * minusFrag
        targetRow.YosanGaku8 += sourceRow.YosanGaku8 * minusFrag
        targetRow.YosanGaku9 += sourceRow.YosanGaku9 * minusFrag
        targetRow.YosanGaku10 += sourceRow.YosanGaku10 * minusFrag
        targetRow.YosanGaku11 += sourceRow.YosanGaku11 * minusFrag
        targetRow.YosanGaku12 += sourceRow.YosanGaku12 * minusFrag

        ' The target row passed in is modified in place and returned, so callers can keep folding
        ' further rows into it.
        Return targetRow

    End Function

    ''' <summary>
    ''' 科目・補助科目残高データ作成処理。
    ''' </summary>
    ''' <param name="chohyoOrderExRow">科目並び順データ</param>
    ''' <param name="kamokuZandakaRow">科目・補助科目残高データ行配列</param>
    ''' <returns>科目・補助科目残高データ行配列</returns>
    Private Function MakeKamokuZandakaData( _
            ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
            ByVal kamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim zandakaCData As New CZaiKamokuZandakaData
        Dim index As Integer
        Dim newCRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim gokeiCode As String = Nothing    ' 合計コード
        Dim chohyoOrderExIndex As Integer    '並び順INDEX数値

        '行比較用
        Dim addRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ''' <step id="7" name="科目・補助科目残高データ作成処理処理">
        If kamokuZandakaRow.Length = 1 Then
            '科目内部ID取得
            newCRow = zandakaCData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
            ' The single-row case copies identity fields straight from that row; no zero-amount
            ' filtering happens in this method.
            newCRow.NKamokuNaibuID = kamokuZandakaRow(0).NKamokuNaibuID
            newCRow.NHojoNaibuID = kamokuZandakaRow(0).NHojoNaibuID
            newCRow.NKamokuCode = kamokuZandakaRow(0).NKamokuCode
            newCRow.NKamokuCodeChar = kamokuZandakaRow(0).NKamokuCodeChar
            newCRow.NHojoCode = kamokuZandakaRow(0).NHojoCode
            newCRow.NKamokuHyojiName = kamokuZandakaRow(0).NKamokuHyojiName
            newCRow.NHojoHyojiName = kamokuZandakaRow(0).NHojoHyojiName
            newCRow.NYosoKbn = kamokuZandakaRow(0).NYosoKbn
            newCRow.NKariKashiKbn = kamokuZandakaRow(0).NKariKashiKbn
            newCRow.NBSPLKbn = kamokuZandakaRow(0).NBSPLKbn
            newCRow.NTotalHyoKbn = kamokuZandakaRow(0).NTotalHyoKbn
            newCRow.NTotalLevelKbn = kamokuZandakaRow(0).NTotalLevelKbn
            newCRow.NTotalSeifuKbn = kamokuZandakaRow(0).NTotalSeifuKbn
            newCRow.NShukeisakiNaibuID = kamokuZandakaRow(0).NShukeisakiNaibuID

            ''' <step id="30" name="合計値算出処理">
            '科目・補助科目残高データ内容をコピー
            addRow = zandakaCData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
            ' This is the same detached scratch-copy pattern as in the budget method; addRow
            ' itself is never added to the table.
            addRow = CreateKamokuZandakaData(addRow, kamokuZandakaRow(0))
            ' JoinKamokuZandakaData merges the copied row into newCRow, with the order rows passed
            ' along for it.
            newCRow = JoinKamokuZandakaData(newCRow, addRow, chohyoOrderExRow)

            ' Unlike the budget variant, the single row is always added.
            zandakaCData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(newCRow)
            ''' </step>

        ElseIf 1 < kamokuZandakaRow.Length Then
            'ヘッダ行作成
            newCRow = zandakaCData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

            gokeiCode = String.Empty
            ' Selects the root order row by the smallest KamokuCodeChar, with the same empty-start
            ' and tie rules. It likewise needs at least one order row before index 0 is read.
            For index = 0 To chohyoOrderExRow.Length - 1
                If String.Empty.Equals(gokeiCode) OrElse chohyoOrderExRow(index).KamokuCodeChar < gokeiCode Then
                    gokeiCode = chohyoOrderExRow(index).KamokuCodeChar
                    chohyoOrderExIndex = index
                End If
            Next
            ''' </step>

            ''' <step id="29" name="データ出力対象の判定処理">
            For index = 0 To kamokuZandakaRow.Length - 1
                ' Rows are matched on KamokuNaibuID, not a total ID. The last matching row
                ' supplies the header's identity fields.
                If kamokuZandakaRow(index).KamokuNaibuID = chohyoOrderExRow(chohyoOrderExIndex).InyoKamokuNaibuID Then
                    newCRow.NKamokuNaibuID = kamokuZandakaRow(index).NKamokuNaibuID
                    newCRow.NHojoNaibuID = kamokuZandakaRow(index).NHojoNaibuID
                    newCRow.NKamokuCode = kamokuZandakaRow(index).NKamokuCode
                    newCRow.NKamokuCodeChar = kamokuZandakaRow(index).NKamokuCodeChar
                    newCRow.NHojoCode = kamokuZandakaRow(index).NHojoCode
                    newCRow.NKamokuHyojiName = kamokuZandakaRow(index).NKamokuHyojiName
                    newCRow.NHojoHyojiName = kamokuZandakaRow(index).NHojoHyojiName
                    newCRow.NYosoKbn = kamokuZandakaRow(index).NYosoKbn
                    newCRow.NKariKashiKbn = kamokuZandakaRow(index).NKariKashiKbn
                    newCRow.NBSPLKbn = kamokuZandakaRow(index).NBSPLKbn
                    newCRow.NTotalHyoKbn = kamokuZandakaRow(index).NTotalHyoKbn
                    newCRow.NTotalLevelKbn = kamokuZandakaRow(index).NTotalLevelKbn
                    newCRow.NTotalSeifuKbn = kamokuZandakaRow(index).NTotalSeifuKbn
                    newCRow.NShukeisakiNaibuID = kamokuZandakaRow(index).NShukeisakiNaibuID
                End If

                ''' <step id="30" name="合計値算出処理">
                '科目・補助科目残高データ内容をコピー
                addRow = zandakaCData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                ' Every input row is merged into the header with no zero-amount check and without
                ' touching chohyoOrderExDataY.
                addRow = CreateKamokuZandakaData(addRow, kamokuZandakaRow(index))
                newCRow = JoinKamokuZandakaData(newCRow, addRow, chohyoOrderExRow)
                ''' </step>
            Next

            ' The header is always added after the loop, even when no row matched the root order
            ' row and its identity fields stay unset.
            zandakaCData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(newCRow)
            ''' </step>
        End If

        Dim selectedRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' Returns the zero or one row held in the table, sorted by KamokuCodeChar.
        selectedRow = CType(CType(zandakaCData.C_ZaiKamokuZandaka, DataTable).Select("", "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        Return selectedRow

    End Function

    ''' <summary>
    ''' データを作成する
    ''' </summary>
    ''' <param name="targetRow">返却値</param>
    ''' <param name="sourceRow">元データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                                     ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) _
                                                    As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' This is the same positional ItemArray copy; both rows share the C_ZaiKamokuZandaka table
        ' layout.
        CType(targetRow, DataRow).ItemArray = CType(sourceRow, DataRow).ItemArray
        Return targetRow

    End Function

#End Region

End Class
