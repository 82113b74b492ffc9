' Fills trial-balance detail rows and a balance-check row for one month or a cumulative range of
' months. Amounts come from account, sub-account and total balance rows, and display settings come
' from the report-order view. All results depend on class-level state set elsewhere in the partial
' class: shisanhyoInputData chooses single-month or cumulative output and current or comparison
' layout, and chohyoOrderExRowC holds the order row being processed. The row builders turn those
' settings into a start and end month, sum the per-month movements over that range, and apply two
' independent sign flips. The account-adding routine points chohyoOrderExRowC at each matched
' account before building its row, then puts the saved row back.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports System.IO.MemoryStream
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.OleDb

Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region " 変数 "

#End Region

#Region " 内部関数 "

    ''' <summary>
    ''' 補助科目明細データ作成処理(貸借対照表)
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kamokuZandakaDataRowH">勘定科目残高と勘定科目名のデータ行</param>
    ''' <param name="shisanhyoHakushiMeisaiRowH">資産表(白紙形式)明細データ行(追加)</param>
    ''' <param name="shisanhyoHakushiMeisaiRow">資産表(白紙形式)明細データ行(作成元)</param>
    Private Function MakeMeisaiHojoData( _
        ByVal tsukisu As Integer, _
        ByVal kamokuZandakaDataRowH As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
        ByVal shisanhyoHakushiMeisaiRowH As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow, _
        ByVal shisanhyoHakushiMeisaiRow As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow _
    ) As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow

        ' Builds a sub-account line (GyoKbn "1") with a ratio of 0. Layout fields are copied from
        ' the source detail row, name and code come from the sub-account balance row, and
        ' statement fields come from chohyoOrderExRowC. This array is filled only when that order
        ' row has HyoKbn 2, to locate where liabilities end.
        Dim chohyoOrderExRowHsentakuResult() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        Dim fusaiJunshisanFusaiBangou As Integer

        ' keisanGetsu is the first month and toGetsu the last month summed for the movement
        ' columns. If OutputRuiseki is neither 0 nor 1, both keep their default of zero.
        Dim keisanGetsu As Integer
        Dim toGetsu As Integer

        '305434 2012/02/07 ADD START
        If shisanhyoInputData.OutputRuiseki = 0 Then
            ' Single-month output gives a one-month range, so each movement loop below runs
            ' exactly once.
            keisanGetsu = tsukisu
            toGetsu = tsukisu
        ElseIf shisanhyoInputData.OutputRuiseki = 1 Then
            ' Cumulative output runs from tsukisu to TsukisuTo. For example, tsukisu 4 and
            ' TsukisuTo 6 sum months 4, 5 and 6.
            keisanGetsu = tsukisu
            toGetsu = shisanhyoInputData.TsukisuTo
        End If
        '305434 2012/02/07 ADD END

        '帳票区分
        shisanhyoHakushiMeisaiRowH.HyoKbn = shisanhyoHakushiMeisaiRow.HyoKbn
        '行連番
        shisanhyoHakushiMeisaiRowH.GyoRenban = shisanhyoHakushiMeisaiRow.GyoRenban
        '行区分
        shisanhyoHakushiMeisaiRowH.GyoKbn = "1"
        '名称囲い罫(左)
        shisanhyoHakushiMeisaiRowH.MeishoKakkoHidari = shisanhyoHakushiMeisaiRow.MeishoKakkoHidari
        '科目名
        shisanhyoHakushiMeisaiRowH.HojoName = kamokuZandakaDataRowH.HojoHyojiName
        '名称囲い罫(右)
        shisanhyoHakushiMeisaiRowH.MeishoKakkoMigi = shisanhyoHakushiMeisaiRow.MeishoKakkoMigi
        '科目コード
        shisanhyoHakushiMeisaiRowH.KamokuCode = kamokuZandakaDataRowH.HojoCode
        '構成比
        shisanhyoHakushiMeisaiRowH.Koseihi = 0
        '仮含区分
        shisanhyoHakushiMeisaiRowH.KasenKbn = shisanhyoHakushiMeisaiRow.KasenKbn
        '編集仮含区分
        shisanhyoHakushiMeisaiRowH.AmikakeKbn = shisanhyoHakushiMeisaiRow.AmikakeKbn
        '内訳書番号
        shisanhyoHakushiMeisaiRowH.UchiwakeNumber = chohyoOrderExRowC.UchiwakeNumber
        '内訳書表題
        shisanhyoHakushiMeisaiRowH.UchiwakeHyodai = chohyoOrderExRowC.UchiwakeHyodai
        '出力区分(中項目ナンバ)
        If chohyoOrderExRowC.OutputKbn = "" Then
            shisanhyoHakushiMeisaiRowH.OutputKbn = 0
        Else
            ' The order row stores this code as text. An empty string maps to 0; any other text
            ' goes through Integer.Parse, which throws FormatException if it is not a whole
            ' number.
            shisanhyoHakushiMeisaiRowH.OutputKbn = Integer.Parse(chohyoOrderExRowC.OutputKbn)
        End If

        'フル囲いの純資産の場合
        If chohyoOrderExRowC.HyoKbn = 2 Then
            ' Finds the order row that references the liability total fusaiKamokuNaibuID, and only
            ' the first match is used. The order data must contain such a row, because indexing
            ' (0) on an empty result throws IndexOutOfRangeException.
            chohyoOrderExRowHsentakuResult = _
            CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select( _
            "InyoKamokuNaibuID = " & fusaiKamokuNaibuID), _
            VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            fusaiJunshisanFusaiBangou = chohyoOrderExRowHsentakuResult(0).GyoRenban

            ' Rows at or before the liability boundary are flagged 1, and later rows 2. For
            ' example, with a boundary GyoRenban of 40, row 35 gets 1 and row 41 gets 2.
            If chohyoOrderExRowC.GyoRenban <= fusaiJunshisanFusaiBangou Then
                '負債項目（含ず）
                shisanhyoHakushiMeisaiRowH.FusaiJunshisanKbn = 1
            Else
                '純資産項目項目（含ず）
                shisanhyoHakushiMeisaiRowH.FusaiJunshisanKbn = 2
            End If
        Else
            ' Any HyoKbn other than 2 has no liability/net-assets split, so the flag is 0.
            shisanhyoHakushiMeisaiRowH.FusaiJunshisanKbn = 0
        End If

        ' ChohyoKbn 0 fills all four amount columns. Any other value builds a comparison line,
        ' where only the previous-balance column carries an amount.
        If shisanhyoInputData.ChohyoKbn = 0 Then
            ' The first month of the range has no earlier month, so the opening balance
            ' KishuZandaka is used. Otherwise the previous month's Zandaka is fetched, passing
            ' that month as both start and end.
            If keisanGetsu = 1 Then '期首の場合
                '前月残高 科目期首残高
                shisanhyoHakushiMeisaiRowH.ZengetsuZandaka = kamokuZandakaDataRowH.KishuZandaka
            Else
                '前月残高
                '305434 2012/02/07 MOD START
                shisanhyoHakushiMeisaiRowH.ZengetsuZandaka = GetKingakuFromKamoku(keisanGetsu - 1, keisanGetsu - 1, "Zandaka", kamokuZandakaDataRowH)
                '305434 2012/02/07 MOD END
            End If
            '符号反対の場合
            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                ' The two "M" checks are independent. When both KamokuTotalSeifuKbn and SeifuKbn
                ' are "M", the value is negated twice and keeps its sign: 500 becomes -500, then
                ' 500 again.
                shisanhyoHakushiMeisaiRowH.ZengetsuZandaka = shisanhyoHakushiMeisaiRowH.ZengetsuZandaka * -1
            End If
            '正負符号区分=負符号
            If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                shisanhyoHakushiMeisaiRowH.ZengetsuZandaka = shisanhyoHakushiMeisaiRowH.ZengetsuZandaka * -1
            End If

            ' One accumulator serves both the debit and the credit sum. It is reset to 0 before
            ' each loop so that the credit total does not carry over the debit total.
            Dim kashikataHasseiGaku As Decimal

            '借方発生額
            kashikataHasseiGaku = 0
            '305434 2012/02/07 MOD START
            For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                ' Each pass gives keisanGetsu as the start and the loop counter as the month, and
                ' adds the result. If toGetsu is below keisanGetsu, the loop never runs and the
                ' column stays 0. Sub-account lines show gross debits and credits with no netting.
                kashikataHasseiGaku = kashikataHasseiGaku + GetKingakuFromKamoku(keisanGetsu, keisanGetsuCtr, "KarikataHasseiGaku", kamokuZandakaDataRowH)
            Next
            '305434 2012/02/07 MOD END
            shisanhyoHakushiMeisaiRowH.KarikataHasseiGaku = kashikataHasseiGaku

            '貸方発生額	金額
            kashikataHasseiGaku = 0
            '305434 2012/02/07 MOD START
            For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                ' Same range summation as the debit column, using the "KashikataHasseiGaku"
                ' amount.
                kashikataHasseiGaku = kashikataHasseiGaku + GetKingakuFromKamoku(keisanGetsu, keisanGetsuCtr, "KashikataHasseiGaku", kamokuZandakaDataRowH)
            Next
            '305434 2012/02/07 MOD END
            shisanhyoHakushiMeisaiRowH.KashikataHasseiGaku = kashikataHasseiGaku

            '当月残高
            shisanhyoHakushiMeisaiRowH.TogetsuZandaka = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowH)
            '符号反対の場合
            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                ' The current balance just fetched always uses shisanhyoInputData.TsukisuTo as its
                ' end month, whatever OutputRuiseki is. It then gets the same pair of sign flips
                ' as the previous balance.
                shisanhyoHakushiMeisaiRowH.TogetsuZandaka = shisanhyoHakushiMeisaiRowH.TogetsuZandaka * -1
            End If
            '正負符号区分=負符号
            If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                shisanhyoHakushiMeisaiRowH.TogetsuZandaka = shisanhyoHakushiMeisaiRowH.TogetsuZandaka * -1
            End If
        Else
            ' 前月残高  --変更
            shisanhyoHakushiMeisaiRowH.ZengetsuZandaka = GetKingakuFromKamoku(tsukisu, shisanhyoInputData.TsukisuTo, "Zandaka", kamokuZandakaDataRowH)
            '符号反対の場合
            If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                ' In comparison mode, the balance for tsukisu to TsukisuTo goes into the
                ' previous-balance column with the same two flips. Movements and current balance
                ' are set to zero below.
                shisanhyoHakushiMeisaiRowH.ZengetsuZandaka = shisanhyoHakushiMeisaiRowH.ZengetsuZandaka * -1
            End If
            '正負符号区分=負符号
            If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                shisanhyoHakushiMeisaiRowH.ZengetsuZandaka = shisanhyoHakushiMeisaiRowH.ZengetsuZandaka * -1
            End If
            ' 借方発生額 
            shisanhyoHakushiMeisaiRowH.KarikataHasseiGaku = 0
            ' 貸方発生額 
            shisanhyoHakushiMeisaiRowH.KashikataHasseiGaku = 0

            ' 当月残高　
            shisanhyoHakushiMeisaiRowH.TogetsuZandaka = 0
        End If

        ' The row passed in is filled in place and returned. Adding it to a table is left to the
        ' caller.
        Return shisanhyoHakushiMeisaiRowH
    End Function

    ''' <summary>
    ''' 貸借チェックレコード作成
    ''' </summary>
    ''' <param name="balanceCheckRow">貸借チェック行</param>
    ''' <param name="shoriTuki">処理月</param>
    ''' <returns>貸借チェック行</returns>
    Private Function MakebalanceCheck( _
        ByVal balanceCheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow, _
        ByVal shoriTuki As Integer _
    ) As CZaiBalanceCheckData.C_ZaiBalanceCheckRow

        '期首残高を取得する

        '合計科目残高があれば
        If gokeiKamokuZanDataRowS IsNot Nothing AndAlso gokeiKamokuZanDataRowS.Length <> 0 Then

            '期首の場合
            '305434 2012/02/07 MOD START
            If (shisanhyoInputData.OutputRuiseki = 0 AndAlso shoriTuki = 1) OrElse _
                (shisanhyoInputData.OutputRuiseki = 1 AndAlso shisanhyoInputData.TsukisuFrom = 1) Then
                ' The opening balance is used when the period starts at month 1. In single-month
                ' mode that means shoriTuki is 1; in cumulative mode it means TsukisuFrom is 1.
                ' Both sides of the check use this same rule, so they compare the same point in
                ' time.
                balanceCheckRow.Shisannobu1 = gokeiKamokuZanDataRowS(0).KishuZandaka
            Else
                ' Otherwise the balance of the month before is fetched. For example, shoriTuki 5
                ' with TsukisuFrom 3 passes 4 and 2.
                balanceCheckRow.Shisannobu1 = GetKingakuFromGokei(shoriTuki - 1, shisanhyoInputData.TsukisuFrom - 1, "Zandaka", gokeiKamokuZanDataRowS(0))
            End If

            ' The second pair of figures is the closing balance for shoriTuki through TsukisuTo.
            balanceCheckRow.Shisannobu2 = GetKingakuFromGokei(shoriTuki, shisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZanDataRowS(0))
            '305434 2012/02/07 MOD END
        End If

        '純資産科目があれば
        If gokeiKamokuZandakaDataFusaiJunshisanRow IsNot Nothing AndAlso gokeiKamokuZandakaDataFusaiJunshisanRow.Length <> 0 Then

            '期首の場合
            '305434 2012/02/07 MOD START
            If (shisanhyoInputData.OutputRuiseki = 0 AndAlso shoriTuki = 1) OrElse _
                (shisanhyoInputData.OutputRuiseki = 1 AndAlso shisanhyoInputData.TsukisuFrom = 1) Then
                ' The liability/net-assets total uses the same opening-balance rule as the asset
                ' total above, so the pair stays comparable.
                balanceCheckRow.FusaiJunshisannobu1 = gokeiKamokuZandakaDataFusaiJunshisanRow(0).KishuZandaka
            Else
                balanceCheckRow.FusaiJunshisannobu1 = GetKingakuFromGokei(shoriTuki - 1, shisanhyoInputData.TsukisuFrom - 1, "Zandaka", gokeiKamokuZandakaDataFusaiJunshisanRow(0))
            End If

            ' Closing side of the liability/net-assets total, for the same months as the asset
            ' closing figure.
            balanceCheckRow.FusaiJunshisannobu2 = GetKingakuFromGokei(shoriTuki, shisanhyoInputData.TsukisuTo, "Zandaka", gokeiKamokuZandakaDataFusaiJunshisanRow(0))
            '305434 2012/02/07 MOD END
        End If

        '合計科目残高があれば	
        If gokeiKamokuZanDataRowS IsNot Nothing AndAlso gokeiKamokuZanDataRowS.Length <> 0 Then
            ' GetSeifuKingaku adjusts each raw amount using that total's GokeiNaibuID, and only
            ' after both raw amounts have been read. If a total array is Nothing or empty, its
            ' fields keep whatever the incoming row already held.
            balanceCheckRow.Shisannobu1 = GetSeifuKingaku(Me.chohyoOrderExData, gokeiKamokuZanDataRowS(0).GokeiNaibuID, balanceCheckRow.Shisannobu1)
            balanceCheckRow.Shisannobu2 = GetSeifuKingaku(Me.chohyoOrderExData, gokeiKamokuZanDataRowS(0).GokeiNaibuID, balanceCheckRow.Shisannobu2)
        End If
        '純資産科目があれば	
        If gokeiKamokuZandakaDataFusaiJunshisanRow IsNot Nothing AndAlso gokeiKamokuZandakaDataFusaiJunshisanRow.Length <> 0 Then
            balanceCheckRow.FusaiJunshisannobu1 = GetSeifuKingaku(Me.chohyoOrderExData, gokeiKamokuZandakaDataFusaiJunshisanRow(0).GokeiNaibuID, balanceCheckRow.FusaiJunshisannobu1)
            balanceCheckRow.FusaiJunshisannobu2 = GetSeifuKingaku(Me.chohyoOrderExData, gokeiKamokuZandakaDataFusaiJunshisanRow(0).GokeiNaibuID, balanceCheckRow.FusaiJunshisannobu2)
        End If

        '前月前年差額
        balanceCheckRow.Sagaku1 = balanceCheckRow.Shisannobu1 - balanceCheckRow.FusaiJunshisannobu1
        ' Each difference is asset total minus liability/net-assets total. For example, 10,000 and
        ' 9,800 give 200.
        balanceCheckRow.Sagaku2 = balanceCheckRow.Shisannobu2 - balanceCheckRow.FusaiJunshisannobu2

        ' A nonzero difference at either the opening or the closing point flags the row as
        ' unbalanced. Both differences must be exactly zero for the flag to be 0.
        If balanceCheckRow.Sagaku1 <> 0 OrElse balanceCheckRow.Sagaku2 <> 0 Then
            balanceCheckRow.BalanceErrorKbn = 1 '有り
        Else
            balanceCheckRow.BalanceErrorKbn = 0 '無し
        End If

        '月
        balanceCheckRow.Tsuki = tsukiSuDataRow(0).Tsuki

        ' The month was read from the first tsukiSuDataRow element, so that array must hold at
        ' least one row. The same row object passed in is returned.
        Return balanceCheckRow
    End Function

    ''' <summary>
    ''' 資産表（白紙形式）明細データを作成する関数(合計科目)
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="koseihiDenominatorS">構成分母値(S科目)</param>
    ''' <param name="koseihiDenominatorJ">構成分母値(J科目)</param>
    ''' <param name="shisanhyoHakushiMeisaiRow">資産表(白紙形式)明細データ行</param>
    ''' <returns>shisanhyoHakushiMeisaiRow</returns>
    Private Function MakeMeisaiDataGokei( _
        ByVal tsukisu As Integer, _
        ByVal koseihiDenominatorS As Decimal, _
        ByVal koseihiDenominatorJ As Decimal, _
        ByVal shisanhyoHakushiMeisaiRow As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow, _
        ByVal chohyoOrderExRowS As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
        ByVal gokeiKamokuZanData2Row() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
    ) As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
        ' Builds a total line only when GyoKbn is "2". Heading rows ("0") and any other GyoKbn
        ' return the row untouched. The month range is derived exactly as for sub-account lines.
        Dim keisanGetsu As Integer
        Dim toGetsu As Integer
        Dim kamokuName As String

        '305434 2012/02/07 ADD START
        If shisanhyoInputData.OutputRuiseki = 0 Then
            ' Single month: each movement loop runs once.
            keisanGetsu = tsukisu
            toGetsu = tsukisu
        ElseIf shisanhyoInputData.OutputRuiseki = 1 Then
            ' Cumulative: the range runs from tsukisu to TsukisuTo.
            keisanGetsu = tsukisu
            toGetsu = shisanhyoInputData.TsukisuTo
        End If
        '305434 2012/02/07 ADD END

        If chohyoOrderExRowS.GyoKbn.Equals("0") Then '行区分が見出しの場合
            '行の出力なし

        ElseIf chohyoOrderExRowS.GyoKbn.Equals("2") Then    '行区分が合計の場合

            '帳票区分
            shisanhyoHakushiMeisaiRow.HyoKbn = chohyoOrderExRowS.HyoKbn
            '行連番
            shisanhyoHakushiMeisaiRow.GyoRenban = chohyoOrderExRowS.GyoRenban
            '行区分
            shisanhyoHakushiMeisaiRow.GyoKbn = chohyoOrderExRowS.GyoKbn
            '仮含区分
            shisanhyoHakushiMeisaiRow.KasenKbn = Integer.Parse(chohyoOrderExRowS.KasenKbn)
            '編集仮含区分
            shisanhyoHakushiMeisaiRow.AmikakeKbn = shisanhyoHakushiMeisaiRow.KasenKbn
            '内訳書番号
            shisanhyoHakushiMeisaiRow.UchiwakeNumber = chohyoOrderExRowS.UchiwakeNumber
            '内訳書表題
            shisanhyoHakushiMeisaiRow.UchiwakeHyodai = chohyoOrderExRowS.UchiwakeHyodai
            '出力区分(中項目ナンバ)
            If chohyoOrderExRowS.OutputKbn = "" Then
                ' Like KasenKbn above, these codes are stored as text. An empty OutputKbn becomes
                ' 0, while non-numeric text makes Integer.Parse throw FormatException.
                shisanhyoHakushiMeisaiRow.OutputKbn = 0
            Else
                shisanhyoHakushiMeisaiRow.OutputKbn = Integer.Parse(chohyoOrderExRowS.OutputKbn)
            End If

            ' Total lines use the same liability/net-assets split as sub-account lines, comparing
            ' GyoRenban with the liability total's row.
            Dim chohyoOrderExRowHsentakuResult() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
            Dim fusaiJunshisanFusaiBangou As Integer

            'フル囲いの純資産の場合
            If chohyoOrderExRowS.HyoKbn = 2 Then
                ' Needs at least one order row referencing fusaiKamokuNaibuID; with none, the (0)
                ' index throws IndexOutOfRangeException.
                chohyoOrderExRowHsentakuResult = _
                CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select( _
                "InyoKamokuNaibuID = " & fusaiKamokuNaibuID), _
                VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                fusaiJunshisanFusaiBangou = chohyoOrderExRowHsentakuResult(0).GyoRenban

                ' For example, with a boundary of 40, a total at row 38 is flagged 1 and one at
                ' row 55 is flagged 2.
                If chohyoOrderExRowS.GyoRenban <= fusaiJunshisanFusaiBangou Then
                    '負債項目（含ず）
                    shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 1
                Else
                    '純資産項目項目（含ず）
                    shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 2
                End If
            Else
                ' Any HyoKbn other than 2 is flagged 0.
                shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 0
            End If

            '名称囲い罫(左)
            '名称囲い罫区分
            '0：みだし無し
            '1：角カッコ(初期値)
            '2：亀型括弧
            '3：丸カッコ
            If chohyoOrderExRowS.NameKakkoKbn.Equals("0") Then
                '0：みだし無し
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = ""
                '名称囲い罫(右)
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = ""
            ElseIf chohyoOrderExRowS.NameKakkoKbn.Equals("1") Then
                '1：角カッコ(初期値)
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "【"
                '名称囲い罫(右)
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "】"
            ElseIf chohyoOrderExRowS.NameKakkoKbn.Equals("2") Then
                '2：亀型括弧
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "〔"
                '名称囲い罫(右)
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "〕"

            ElseIf chohyoOrderExRowS.NameKakkoKbn.Equals("3") Then
                '3：丸カッコ
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "（"
                '名称囲い罫(右)
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "）"
            End If

            '前月残高
            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = 0
            '借方発生額	
            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
            '貸方発生額	
            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
            '当月残高	
            shisanhyoHakushiMeisaiRow.TogetsuZandaka = 0

            '構成比	
            shisanhyoHakushiMeisaiRow.Koseihi = 0
            ' All amounts and the ratio were just reset to 0, so a line with no total balance row
            ' (Nothing or empty) prints zeros. A NameKakkoKbn outside "0" to "3" leaves the
            ' bracket fields as they were.
            If Not gokeiKamokuZanData2Row Is Nothing AndAlso gokeiKamokuZanData2Row.Length <> 0 Then

                ' ChohyoKbn 0 is the normal layout and 1 the comparison layout. Any other value
                ' keeps the zeros.
                If shisanhyoInputData.ChohyoKbn = 0 Then
                    ' The first month of the range uses the total's opening balance KishuZandaka;
                    ' later months use the previous month's Zandaka.
                    If keisanGetsu = 1 Then '期首の場合
                        '前月残高 科目期首残高
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = gokeiKamokuZanData2Row(0).KishuZandaka
                    Else
                        '前月残高
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(keisanGetsu - 1, keisanGetsu - 1, "Zandaka", gokeiKamokuZanData2Row(0))
                    End If
                    '符号反対の場合
                    If chohyoOrderExRowS.KamokuTotalSeifuKbn.Equals("M") Then
                        ' The flips are applied one after the other, so two "M" flags cancel out.
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                    End If
                    '正負符号区分=負符号
                    If chohyoOrderExRowS.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                    End If

                    ' Shared accumulator, reset to 0 before every summing loop.
                    Dim kashikataHasseiGaku As Decimal

                    ' HasseiHyogenKbn "2" nets the movements. The debit column gets credits minus
                    ' debits and the credit column gets debits minus credits, each clamped at 0.
                    ' For example, credits 300 and debits 100 give a debit column of 200 and a
                    ' credit column of -200 clamped to 0.
                    If chohyoOrderExRowS.HasseiHyogenKbn.Equals("2") Then

                        '借方発生額
                        kashikataHasseiGaku = 0
                        For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                            ' Sums the net figure month by month over keisanGetsu to toGetsu.
                            kashikataHasseiGaku = kashikataHasseiGaku + _
                                                  GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KashikataHasseiGaku", gokeiKamokuZanData2Row(0)) - _
                                                  GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KarikataHasseiGaku", gokeiKamokuZanData2Row(0))
                        Next
                        shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = kashikataHasseiGaku
                        ' The two sums are negatives of each other, so after clamping at most one
                        ' column is positive, and both are 0 when the net is zero.
                        If shisanhyoHakushiMeisaiRow.KarikataHasseiGaku < 0 Then
                            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                        End If

                        '貸方発生額	金額
                        kashikataHasseiGaku = 0
                        For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                            kashikataHasseiGaku = kashikataHasseiGaku + _
                                                  GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KarikataHasseiGaku", gokeiKamokuZanData2Row(0)) - _
                                                  GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KashikataHasseiGaku", gokeiKamokuZanData2Row(0))
                        Next
                        shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku
                        If shisanhyoHakushiMeisaiRow.KashikataHasseiGaku < 0 Then
                            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                        End If

                    Else
                        ' Gross display applies for HasseiHyogenKbn "1", or for "0" when
                        ' outputStyleRow.ShisanhyoSonekiKariKashiKbn is "1". Raw debits and raw
                        ' credits are summed separately.
                        If (chohyoOrderExRowS.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1")) OrElse _
                           chohyoOrderExRowS.HasseiHyogenKbn.Equals("1") Then

                            '借方発生額	金額
                            kashikataHasseiGaku = 0
                            For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                                kashikataHasseiGaku = kashikataHasseiGaku + _
                                                      GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KarikataHasseiGaku", gokeiKamokuZanData2Row(0))
                            Next
                            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = kashikataHasseiGaku

                            '貸方発生額	金額
                            kashikataHasseiGaku = 0
                            For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                                kashikataHasseiGaku = kashikataHasseiGaku + _
                                                      GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KashikataHasseiGaku", gokeiKamokuZanData2Row(0))
                            Next
                            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku
                        ElseIf (chohyoOrderExRowS.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0")) OrElse _
                               chohyoOrderExRowS.HasseiHyogenKbn.Equals("3") Then

                            '借方発生額	金額
                            kashikataHasseiGaku = 0
                            ' Net display applies for "3", or for "0" with
                            ' ShisanhyoSonekiKariKashiKbn "0". Here the debit column gets debits
                            ' minus credits, the reverse of the "2" branch. For example, debits
                            ' 300 and credits 100 give 200 and 0. Any other combination leaves
                            ' both columns at 0.
                            For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                                kashikataHasseiGaku = kashikataHasseiGaku + _
                                                      GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KarikataHasseiGaku", gokeiKamokuZanData2Row(0)) - _
                                                      GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KashikataHasseiGaku", gokeiKamokuZanData2Row(0))
                            Next
                            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = kashikataHasseiGaku
                            If shisanhyoHakushiMeisaiRow.KarikataHasseiGaku < 0 Then
                                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                            End If

                            '貸方発生額	金額
                            kashikataHasseiGaku = 0
                            For keisanGetsuCtr As Integer = keisanGetsu To toGetsu
                                kashikataHasseiGaku = kashikataHasseiGaku + _
                                                      GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KashikataHasseiGaku", gokeiKamokuZanData2Row(0)) - _
                                                      GetKingakuFromGokei(keisanGetsu, keisanGetsuCtr, "KarikataHasseiGaku", gokeiKamokuZanData2Row(0))
                            Next
                            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku
                            If shisanhyoHakushiMeisaiRow.KashikataHasseiGaku < 0 Then
                                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                            End If
                        End If
                    End If

                    '当月残高
                    shisanhyoHakushiMeisaiRow.TogetsuZandaka = GetKingakuFromGokei(keisanGetsu, toGetsu, "Zandaka", gokeiKamokuZanData2Row(0))
                    '符号反対の場合
                    If chohyoOrderExRowS.KamokuTotalSeifuKbn.Equals("M") Then
                        ' The current balance just fetched covers keisanGetsu through toGetsu and
                        ' is flipped once for each "M" flag.
                        shisanhyoHakushiMeisaiRow.TogetsuZandaka = shisanhyoHakushiMeisaiRow.TogetsuZandaka * -1
                    End If
                    '正負符号区分=負符号
                    If chohyoOrderExRowS.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiMeisaiRow.TogetsuZandaka = shisanhyoHakushiMeisaiRow.TogetsuZandaka * -1
                    End If

                    '表区分		資産の部の場合
                    If chohyoOrderExRowS.HyoKbn = 1 OrElse _
                       chohyoOrderExRowS.HyoKbn = 2 Then  '2012/12/04
                        ' HyoKbn 1 and 2 use the S denominator, HyoKbn 3 to 5 use the J
                        ' denominator, and other HyoKbn keep 0. For example, a balance of 1,234
                        ' over 5,000 gives 24.68, which is then passed to RoundDown with 2 digits.
                        ' A zero denominator yields 0 instead of a Decimal DivideByZeroException.
                        If koseihiDenominatorS <> 0 Then
                            shisanhyoHakushiMeisaiRow.Koseihi = RoundDown((shisanhyoHakushiMeisaiRow.TogetsuZandaka / koseihiDenominatorS) * 100, 2)
                        Else
                            shisanhyoHakushiMeisaiRow.Koseihi = 0
                        End If
                    ElseIf chohyoOrderExRowS.HyoKbn = 3 OrElse _
                           chohyoOrderExRowS.HyoKbn = 4 OrElse _
                           chohyoOrderExRowS.HyoKbn = 5 Then '2012/12/14
                        ' Same percentage for the J-side tables, guarded the same way against a
                        ' zero denominator.
                        If koseihiDenominatorJ <> 0 Then
                            shisanhyoHakushiMeisaiRow.Koseihi = RoundDown((shisanhyoHakushiMeisaiRow.TogetsuZandaka / koseihiDenominatorJ) * 100, 2)
                        Else
                            shisanhyoHakushiMeisaiRow.Koseihi = 0
                        End If
                    End If
                ElseIf shisanhyoInputData.ChohyoKbn = 1 Then ' 前年度比較
                    '前月残高  --変更
                    shisanhyoHakushiMeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(keisanGetsu, toGetsu, "Zandaka", gokeiKamokuZanData2Row(0))
                    '符号反対の場合
                    If chohyoOrderExRowS.KamokuTotalSeifuKbn.Equals("M") Then
                        ' In comparison mode, the range balance goes into the previous-balance
                        ' column. The current column is 0, so the ratio below is based on
                        ' ZengetsuZandaka.
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                    End If
                    '正負符号区分=負符号
                    If chohyoOrderExRowS.SeifuKbn.Equals("M") Then
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                    End If
                    ' 借方発生額 
                    shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                    ' 貸方発生額 
                    shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0

                    ' 当月残高　
                    shisanhyoHakushiMeisaiRow.TogetsuZandaka = 0

                    '表区分		資産の部の場合
                    If chohyoOrderExRowS.HyoKbn = 1 OrElse _
                       chohyoOrderExRowS.HyoKbn = 2 Then
                        If koseihiDenominatorS <> 0 Then
                            ' Same denominator choice as the normal layout, applied to the
                            ' comparison balance.
                            shisanhyoHakushiMeisaiRow.Koseihi = RoundDown((shisanhyoHakushiMeisaiRow.ZengetsuZandaka / koseihiDenominatorS) * 100, 2)
                        Else
                            shisanhyoHakushiMeisaiRow.Koseihi = 0
                        End If
                    ElseIf chohyoOrderExRowS.HyoKbn = 3 OrElse _
                           chohyoOrderExRowS.HyoKbn = 4 OrElse _
                           chohyoOrderExRowS.HyoKbn = 5 Then '2012/12/14
                        If koseihiDenominatorJ <> 0 Then
                            shisanhyoHakushiMeisaiRow.Koseihi = RoundDown((shisanhyoHakushiMeisaiRow.ZengetsuZandaka / koseihiDenominatorJ) * 100, 2)
                        Else
                            shisanhyoHakushiMeisaiRow.Koseihi = 0
                        End If
                    End If
                End If
            End If

            '出力する科目の名称区分
            If chohyoOrderExRowS.NameKbn.Equals("0") Then
                '0：合計表示名称
                kamokuName = chohyoOrderExRowS.GokeiHyojiName
            ElseIf chohyoOrderExRowS.NameKbn.Equals("1") Then
                '1：指定項目表示名称

                '残高が正数の場合
                If 0 <= shisanhyoHakushiMeisaiRow.TogetsuZandaka Then
                    '正数書き名称
                    kamokuName = chohyoOrderExRowS.ShiteiHyojiNameP
                    '残高が負数の場合
                Else
                    '負数書き名称
                    kamokuName = chohyoOrderExRowS.ShiteiHyojiNameM
                End If
            End If

            '科目名
            shisanhyoHakushiMeisaiRow.KamokuName = _
                Replace(Replace(kamokuName, " ", ""), "　", "")
        End If

        ' Before returning, the name was chosen by NameKbn. With "1", the sign of TogetsuZandaka
        ' picks the positive or negative wording, and zero counts as positive, so comparison lines
        ' always get ShiteiHyojiNameP. Half-width and full-width spaces are then removed from the
        ' name.
        Return shisanhyoHakushiMeisaiRow
    End Function

    ''' <summary>
    ''' 科目明細データ追加処理（余剰識別ID指定）
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="yosoID">余剰識別ID</param>
    ''' <param name="meisaiData">資産表（白紙形式）明細データ</param>
    Private Sub AddKamokuMeisaiByYosoShikibetsuID( _
        ByVal userContext As UserContextData, _
        ByVal yosoID As String, _
        ByVal meisaiData As CZaiShisanhyoHakushiMeisaiData, _
        ByVal tsukisu As Integer, _
        ByVal koseihiS As Decimal, _
        ByVal koseihiJ As Decimal _
    )

        ' ①科目名称データ取得
        Dim kamokuData As ZaiKanjoKamokuData

        ' Looks up every account tied to yosoID. A result of Nothing means there is nothing to
        ' add, so the method returns early.
        Dim kanjoKamokuLogic As New Fw.BusinessLogic.ZaiFwKanjoKamokuLogic
        kamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, yosoID)
        kanjoKamokuLogic = Nothing

        If kamokuData Is Nothing Then
            Exit Sub
        End If

        ' 科目明細データ行
        Dim meisaiRow As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
        '退避した帳票表示順序Exデータ行
        Dim yosoChohyoOrderEx As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        '余剰識別IDに紐づく科目名称データ
        Dim kanjoKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' ②出力用帳票表示順序Exデータ
        Dim vchohyoOrderEx() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' chohyoOrderExRowC is shared state, and the loop points it at each matched account. It is
        ' saved here and put back after the loop.
        yosoChohyoOrderEx = chohyoOrderExRowC

        '余剰識別IDに紐づく科目名称データをループ
        For Each kanjoKamoku In kamokuData.M_ZaiKanjoKamoku.Rows
            ' Matches the account to the order row whose InyoKamokuNaibuID equals its
            ' KamokuNaibuID. Only the first match is used, and accounts with no order row are
            ' skipped.
            vchohyoOrderEx = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select( _
                String.Format("InyoKamokuNaibuID = {0}", kanjoKamoku.KamokuNaibuID)), _
                VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            If 0 < vchohyoOrderEx.Length Then
                chohyoOrderExRowC = vchohyoOrderEx(0)

                ' Selects the account-level balance into the shared kamokuZanDataRow field; the
                ' HojoNaibuID IS NULL condition excludes sub-account rows.
                kamokuZanDataRow = CType(kamokuZanData.C_ZaiKamokuZandaka.Select( _
                    String.Format("KamokuNaibuID = {0} AND HojoNaibuID IS NULL", kanjoKamoku.KamokuNaibuID)), _
                    CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                If 0 < kamokuZanDataRow.Length Then
                    ' The new row comes from the table's factory, so it has the table's schema.
                    ' MakeMeisaiData is called only after both shared fields are set for this
                    ' account, and an account with no balance row produces no line.
                    meisaiRow = meisaiData.C_ZaiShisanhyoHakushiMeisai.NewC_ZaiShisanhyoHakushiMeisaiRow()
                    meisaiRow = MakeMeisaiData(tsukisu, koseihiS, koseihiJ, meisaiRow)
                    meisaiData.C_ZaiShisanhyoHakushiMeisai.AddC_ZaiShisanhyoHakushiMeisaiRow(meisaiRow)
                End If
            End If
        Next

        ' Putting back the saved order row means code that reads chohyoOrderExRowC after this call
        ' sees the row it set before.
        chohyoOrderExRowC = yosoChohyoOrderEx

    End Sub
#End Region

End Class
