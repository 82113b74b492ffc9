' Fills one detail row of a balance-sheet style listing from the current layout row
' chohyoOrderExRowC and balance data held in class members, then returns that same row.
' MakeMeisaiData copies the layout attributes, classifies the line against the line of
' fusaiKamokuNaibuID, and derives the opening balance, debit and credit movements, closing
' balance, ratio and display name. Ordinary lines (GyoKbn "0") take amounts through
' GetKingakuFromKamoku over kamokuZanDataRow, and total lines (GyoKbn "2") through
' GetKingakuFromGokei over gokeiKamokuZanDataRow. The caller must set shisanhyoInputData,
' chohyoOrderExRowC, chohyoOrderExData, outputStyleRow, fusaiKamokuNaibuID and both balance arrays
' for the current line before each call.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework2.Library.AttributeSql
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.DataAccess

Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region "メンバー変数"

#End Region

#Region "C_ZaiShisanhyoHakushiMeisaiRowデータを生成する"
    ''' <summary>
    ''' C_ZaiShisanhyoHakushiMeisaiRowデータを生成する
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="koseihiDenominatorS">構成比の分母</param>
    ''' <param name="koseihiDenominatorJ">構成比の分母</param>
    ''' <param name="shisanhyoHakushiMeisaiRow">貸借対照表科目明細行データ</param>
    ''' <returns>貸借対照表科目明細行データ</returns>
    ''' <remarks>改訂履歴：H26　RSV2対応</remarks>
    Private Function MakeMeisaiData(ByVal tsukisu As Integer,
                                    ByVal koseihiDenominatorS As Decimal,
                                    ByVal koseihiDenominatorJ As Decimal,
                                    ByVal shisanhyoHakushiMeisaiRow As Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow) As Zai.Fw2.Data.CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow
        '貸借対照表科目明細行データを生成する

        Dim kaishiTsukisu As Integer '開始月数
        ' kaishiTsukisu and shuryoTsukisu bound every month loop below. When OutputRuiseki is
        ' neither 0 nor 1, neither is assigned, so both keep the Integer default 0.
        Dim shuryoTsukisu As Integer '終了月数
        ' Assigned only by the NameKbn branches at the end of each row kind. For a NameKbn other
        ' than "0" or "1" it stays Nothing when the spaces are stripped.
        Dim kamokuHyojiName As String

        '開始月数、終了月数を設定する
        If shisanhyoInputData.OutputRuiseki = 0 Then '月次用の計数の場合
            ' Monthly figures use a window of the single month tsukisu, so each For loop below
            ' makes exactly one pass; for example, tsukisu 5 gives one pass with month 5.
            kaishiTsukisu = tsukisu
            shuryoTsukisu = tsukisu
        ElseIf shisanhyoInputData.OutputRuiseki = 1 Then '累計用の計数の場合
            ' Cumulative figures run from tsukisu up to TsukisuTo. For example, 4 to 6 gives three
            ' passes that call the getter with (4,4), (4,5) and (4,6). If TsukisuTo is below
            ' tsukisu, the loops make no pass and the summed movements stay 0.
            kaishiTsukisu = tsukisu
            shuryoTsukisu = shisanhyoInputData.TsukisuTo
        End If

        ' Only row kind "0", filled from per-account balances, and kind "2", filled from total
        ' balances, are handled. For any other GyoKbn the incoming row is returned untouched.
        If chohyoOrderExRowC.GyoKbn.Equals("0") Then   '改訂履歴：H26　RSV2対応　明細区分→行区分に修正

            shisanhyoHakushiMeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
            shisanhyoHakushiMeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
            shisanhyoHakushiMeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn
            ' Integer.Parse throws a FormatException when KasenKbn is empty or not numeric, so the
            ' layout row must carry a number here. AmikakeKbn on the next line copies the parsed
            ' value, so both columns always match.
            shisanhyoHakushiMeisaiRow.KasenKbn = Integer.Parse(chohyoOrderExRowC.KasenKbn)            '貸借対照表科目明細行データ.課全区分にコード区分より設定
            shisanhyoHakushiMeisaiRow.AmikakeKbn = shisanhyoHakushiMeisaiRow.KasenKbn
            shisanhyoHakushiMeisaiRow.UchiwakeNumber = chohyoOrderExRowC.UchiwakeNumber             '貸借対照表科目明細行データ.内訳番号にコード区分より設定
            shisanhyoHakushiMeisaiRow.UchiwakeHyodai = chohyoOrderExRowC.UchiwakeHyodai

            '0:出力する,1:出力しない,2:内訳科目の場合で、財産科目全額を出力する
            If chohyoOrderExRowC.OutputKbn.Equals("") Then
                shisanhyoHakushiMeisaiRow.OutputKbn = 0
            Else
                ' An empty OutputKbn is treated as 0. Any other text must parse as an integer, or
                ' Integer.Parse throws.
                shisanhyoHakushiMeisaiRow.OutputKbn = Integer.Parse(chohyoOrderExRowC.OutputKbn)
            End If

            '財産項目内訳の場合
            If chohyoOrderExRowC.HyoKbn = 2 Then

                Dim vZaiChohyoOrderExRows() As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                Dim fusaiKamokuGyo As Integer
                ' Finds the layout rows whose InyoKamokuNaibuID equals fusaiKamokuNaibuID through
                ' a DataTable filter expression built by string concatenation, so
                ' fusaiKamokuNaibuID must render as a valid literal in that expression.
                vZaiChohyoOrderExRows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & fusaiKamokuNaibuID), Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                ' Only the first match is used, and at least one match is required: an empty
                ' result makes index (0) throw IndexOutOfRangeException.
                fusaiKamokuGyo = vZaiChohyoOrderExRows(0).GyoRenban

                '行番号の値が赤字科目の番号より小さい時は（1:黒字、2:赤字、0:非対象）
                If chohyoOrderExRowC.GyoRenban <= fusaiKamokuGyo Then
                    shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 1       '貸借対照表科目明細行データ.赤字純資産区分に 1(黒字)
                Else
                    shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 2       '貸借対照表科目明細行データ.赤字純資産区分に 2(赤字)
                End If

            Else                                                                '以外の場合
                ' Every layout kind other than 2 is marked 0, so on this path only HyoKbn 2
                ' carries 1 or 2.
                shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 0       '貸借対照表科目明細行データ.赤字純資産区分に 0(なし)
            End If

            ' The InyoKamokuNaibuID and KamokuCode copied from the layout row can be replaced
            ' further down when the balance row's KamokuCode is -9999.
            shisanhyoHakushiMeisaiRow.InyoKamokuNaibuID = chohyoOrderExRowC.InyoKamokuNaibuID      '貸借対照表科目明細行データ.引用科目内部コードにコード区分より設定

            '資産_コード名称ファイル.名称括弧区分 = 0(括弧なし)の場合
            If chohyoOrderExRowC.NameKakkoKbn.Equals("0") Then
                ' Code "0" clears both brackets. A NameKakkoKbn outside "0" to "3" matches no
                ' branch here and leaves the bracket columns as the incoming row held them.
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = ""
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = ""
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("1") Then   '名称括弧区分 = 1(【】の場合)
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "【"
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "】"
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("2") Then   '名称括弧区分 = 2([]の場合)
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "〔"
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "〕"
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("3") Then   '名称括弧区分 = 3(（）の場合)
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "（"
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "）"
            End If

            shisanhyoHakushiMeisaiRow.InyoKamokuNaibuID = chohyoOrderExRowC.InyoKamokuNaibuID
            ' The row column is text, which lets the -9999 case below replace it with "****". The
            ' later sign checks compare against that string.
            shisanhyoHakushiMeisaiRow.KamokuCode = chohyoOrderExRowC.KamokuCode.ToString
            '科目コードは文字列

            '金額編集
            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = 0               '貸借対照表科目明細行データ.前月残高にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0            '貸借対照表科目明細行データ.借方発生額にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0           '貸借対照表科目明細行データ.貸方発生額にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.TogetsuZandaka = 0                '貸借対照表科目明細行データ.当月残高にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.Koseihi = 0                       '貸借対照表科目明細行データ.構成比にデフォルト値(0)設定

            ' Amounts are computed only when kamokuZanDataRow holds at least one element, and only
            ' its first element is read. Otherwise the zero defaults just above stay, which also
            ' makes a NameKbn "1" line pick the plus-side name.
            If Not kamokuZanDataRow Is Nothing Then

                If Not kamokuZanDataRow.Length = 0 Then

                    ' A balance row with KamokuCode -9999 clears InyoKamokuNaibuID and shows
                    ' "****" as the code. Such lines then skip the KamokuTotalSeifuKbn sign flip
                    ' below, though the SeifuKbn flip still applies.
                    If kamokuZanDataRow(0).KamokuCode = -9999 Then
                        shisanhyoHakushiMeisaiRow.SetInyoKamokuNaibuIDNull()
                        shisanhyoHakushiMeisaiRow.KamokuCode = "****"
                    End If

                    ' ChohyoKbn 0 fills the opening balance, both movements, the closing balance
                    ' and the ratio. ChohyoKbn 1 fills only ZengetsuZandaka and the ratio. Any
                    ' other value leaves all amounts at 0.
                    If shisanhyoInputData.ChohyoKbn = 0 Then
                        '前月残高の処理
                        '月次・累計用帳票の時 
                        If kaishiTsukisu = 1 Then
                            ' In the first month the opening balance is the start-of-period figure
                            ' KishuZandaka rather than a month amount.
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = kamokuZanDataRow(0).KishuZandaka   '期首残高をセット

                        Else
                            ' Otherwise only the previous single month is requested. For example,
                            ' kaishiTsukisu 5 asks GetKingakuFromKamoku for the Zandaka range (4,
                            ' 4).
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = GetKingakuFromKamoku(kaishiTsukisu - 1, kaishiTsukisu - 1, "Zandaka", kamokuZanDataRow(0))  '前月分の金額（個別科目）を設定

                        End If

                        '前月残高の編集処理
                        '科目計(N)→科目計(M)への変換の場合
                        If Not shisanhyoHakushiMeisaiRow.KamokuCode = "****" AndAlso chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                            'K->Mの際の符号切替処理
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = -1 * shisanhyoHakushiMeisaiRow.ZengetsuZandaka
                        End If

                        '内訳科目の負債の場合は
                        If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                            ' The two sign flips are independent, so a line with both
                            ' KamokuTotalSeifuKbn and SeifuKbn set to "M" flips twice and keeps
                            ' its sign, for example 1,000 to -1,000 and back to 1,000. The same
                            ' pairing is applied to TogetsuZandaka below.
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = -1 * shisanhyoHakushiMeisaiRow.ZengetsuZandaka  '符号を変えてセット
                        End If

                        '発生額の処理
                        '(1:増減 を表す,0:相殺してもしなくても同じ,3:相殺後減少,2:相殺前増加を表す)
                        If chohyoOrderExRowC.HasseiHyogenKbn.Equals("2") Then
                            ' Code "2" nets each month's movement. It puts credit minus debit into
                            ' the debit column and debit minus credit into the credit column, each
                            ' clamped at 0, so at most one column is non-zero. For example, debit
                            ' 500 and credit 200 give Karikata 0 and Kashikata 300.
                            Dim karikataHasseiGaku As Decimal
                            karikataHasseiGaku = 0

                            '大ループ START
                            For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                ' Each pass asks for the range (kaishiTsukisu, tsukisuLoop),
                                ' always starting at the window's first month and ending at the
                                ' loop month, and adds the difference of the two calls to the
                                ' running total.
                                karikataHasseiGaku = karikataHasseiGaku + (GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", kamokuZanDataRow(0)) - GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", kamokuZanDataRow(0)))  '発生額（貸方）－発生額（借方）
                            Next

                            '借方発生額がマイナスの場合0を出力
                            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = karikataHasseiGaku
                            ' The clamp is applied to the total for the whole window, not per
                            ' month, so a negative month can offset a positive one before
                            ' clamping.
                            If shisanhyoHakushiMeisaiRow.KarikataHasseiGaku < 0 Then
                                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                            End If

                            Dim kashikataHasseiGaku As Decimal
                            kashikataHasseiGaku = 0
                            '大ループ START
                            For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                ' This is the same walk with the operands reversed, so before
                                ' clamping the total is the exact negation of the debit-side
                                ' total.
                                kashikataHasseiGaku = kashikataHasseiGaku + (GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", kamokuZanDataRow(0)) - GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", kamokuZanDataRow(0)))  '発生額（借方）－発生額（貸方）
                            Next

                            '貸方発生額がマイナスの場合0を出力
                            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku
                            If shisanhyoHakushiMeisaiRow.KashikataHasseiGaku < 0 Then
                                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                            End If

                        Else
                            '(0:相殺してもしなくても同じ)かつ「資産_財産書システムパラメータマスター表.財産書相殺貸付区分」=1(する(一部中央用))の場合
                            '(1:増減 を表す)
                            If chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1") _
                                OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("1") Then
                                ' Code "1", or code "0" when
                                ' outputStyleRow.ShisanhyoSonekiKariKashiKbn is "1", shows gross
                                ' movements: each column is the plain, unclamped sum of its own
                                ' field. AndAlso binds tighter than OrElse, so the test reads
                                ' (code "0" AndAlso setting "1") OrElse code "1".
                                Dim karikataHasseiGaku As Decimal
                                karikataHasseiGaku = 0

                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu

                                    ' For example, with a window of 4 to 6 this adds the debit
                                    ' figures returned for (4,4), (4,5) and (4,6).
                                    karikataHasseiGaku = karikataHasseiGaku + GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", kamokuZanDataRow(0))

                                Next
                                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = karikataHasseiGaku  '月分の金額（個別科目）を設定

                                Dim kashikataHasseiGaku As Decimal
                                kashikataHasseiGaku = 0
                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                    kashikataHasseiGaku = kashikataHasseiGaku + GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", kamokuZanDataRow(0))
                                Next
                                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku  '月分の金額（個別科目）を設定

                                '(0:相殺してもしなくても同じ)かつ「資産_財産書システムパラメータマスター表.財産書相殺貸付区分」=0(しない(中央共通))の場合
                                '(3:相殺後減少 を表す)
                            ElseIf chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0") _
                                OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("3") Then
                                ' Code "3", or code "0" when the setting is "0", nets the other
                                ' way round from code "2": debit minus credit goes to the debit
                                ' column and credit minus debit to the credit column, each clamped
                                ' at 0. For example, debit 500 and credit 200 give Karikata 300
                                ' and Kashikata 0. Code "0" with any other setting, or an unlisted
                                ' code, leaves both at 0.
                                Dim karikataHasseiGaku As Decimal
                                karikataHasseiGaku = 0

                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                    karikataHasseiGaku = karikataHasseiGaku + (GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", kamokuZanDataRow(0)) - GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", kamokuZanDataRow(0)))  '発生額（借方）－発生額（貸方）
                                Next
                                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = karikataHasseiGaku  '月分の金額（個別科目）を設定

                                '借方発生額がマイナスの場合0を出力
                                If shisanhyoHakushiMeisaiRow.KarikataHasseiGaku < 0 Then
                                    shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                                End If

                                Dim kashikataHasseiGaku As Decimal
                                kashikataHasseiGaku = 0
                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                    ' The operands are reversed relative to the debit total, so
                                    ' before clamping this is its negation, and after clamping at
                                    ' most one of the two is non-zero.
                                    kashikataHasseiGaku = kashikataHasseiGaku + (GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", kamokuZanDataRow(0)) - GetKingakuFromKamoku(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", kamokuZanDataRow(0)))  '発生額（貸方）－発生額（借方）
                                Next
                                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku  '月分の金額（個別科目）を設定

                                '貸方発生額がマイナスの場合0を出力
                                If shisanhyoHakushiMeisaiRow.KashikataHasseiGaku < 0 Then
                                    shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                                End If
                            End If
                        End If

                        '当月残高
                        shisanhyoHakushiMeisaiRow.TogetsuZandaka = GetKingakuFromKamoku(kaishiTsukisu, shuryoTsukisu, "Zandaka", kamokuZanDataRow(0)) '月分の金額（個別科目）を設定

                        '符号の反転は、科目計(N)→科目計(M)に変換の場合のみ行う
                        'データの科目コードが****かどうかチェック
                        If Not shisanhyoHakushiMeisaiRow.KamokuCode = "****" AndAlso chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.TogetsuZandaka = shisanhyoHakushiMeisaiRow.TogetsuZandaka * -1
                        End If

                        '内訳科目の負債の場合は
                        If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.TogetsuZandaka = shisanhyoHakushiMeisaiRow.TogetsuZandaka * -1
                        End If

                        '構成比
                        '貸借対照表科目明細行データ.構成比に貸借対照表科目明細行データ.当月残高の構成比を算出しセットする。算出方法は当月残高÷構成比の分母

                        '帳票パターンマスター表.帳票区分=財産書(1)、附属財産書(2)の時
                        If chohyoOrderExRowC.HyoKbn = 1 _
                            OrElse chohyoOrderExRowC.HyoKbn = 2 Then
                            ' The ratio uses koseihiDenominatorS for layout kinds 1 and 2, and a
                            ' zero denominator gives 0 instead of dividing. The value passed to
                            ' Math.RoundDown is the sign-adjusted TogetsuZandaka as a percentage;
                            ' for example, 1,234 over 5,000 gives 24.68.
                            If koseihiDenominatorS <> 0 Then
                                '構成比の分母が0ではない場合
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.TogetsuZandaka / koseihiDenominatorS) * 100, 2)
                            Else
                                '構成比の分母が0の場合
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If

                            '帳票パターンマスター表.帳票区分=資産負債増減表(3)、補助資産負債増減表(4)の時
                        ElseIf chohyoOrderExRowC.HyoKbn = 3 _
                            OrElse chohyoOrderExRowC.HyoKbn = 4 Then
                            ' Ordinary lines stop at kinds 3 and 4 here, so kind 5 and any other
                            ' kind keep a ratio of 0. Total lines further down also send kind 5 to
                            ' koseihiDenominatorJ.
                            If koseihiDenominatorJ <> 0 Then
                                '構成比の分母が0ではない場合
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.TogetsuZandaka / koseihiDenominatorJ) * 100, 2)
                            Else
                                '構成比の分母が0の場合
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If
                        End If
                    ElseIf shisanhyoInputData.ChohyoKbn = 1 Then

                        ' ChohyoKbn 1 puts the balance for the whole window (kaishiTsukisu,
                        ' shuryoTsukisu) into ZengetsuZandaka rather than TogetsuZandaka, with the
                        ' same two sign flips as the ChohyoKbn 0 form.
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = GetKingakuFromKamoku(kaishiTsukisu, shuryoTsukisu, "Zandaka", kamokuZanDataRow(0))  '月分の金額（個別科目）を設定

                        If Not shisanhyoHakushiMeisaiRow.KamokuCode = "****" AndAlso chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                        End If
                        '内訳科目の負債の場合は
                        If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                        End If

                        ' Movements and closing balance are forced to 0 in this form. Since
                        ' TogetsuZandaka is then 0, a NameKbn "1" line always takes
                        ' ShiteiHyojiNameP.
                        shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                        shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                        shisanhyoHakushiMeisaiRow.TogetsuZandaka = 0

                        If chohyoOrderExRowC.HyoKbn = 1 _
                             OrElse chohyoOrderExRowC.HyoKbn = 2 Then
                            If koseihiDenominatorS <> 0 Then
                                ' The ratio here divides ZengetsuZandaka, the only amount this
                                ' form fills.
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.ZengetsuZandaka / koseihiDenominatorS) * 100, 2)
                            Else
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If


                        ElseIf chohyoOrderExRowC.HyoKbn = 3 _
                            OrElse chohyoOrderExRowC.HyoKbn = 4 Then
                            If koseihiDenominatorJ <> 0 Then
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.ZengetsuZandaka / koseihiDenominatorJ) * 100, 2)
                            Else
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If
                        End If

                    End If
                    '金額編集-END
                End If
            End If


            ' Name selection runs after the amounts because NameKbn "1" picks the plus or minus
            ' name from the final, sign-adjusted TogetsuZandaka. A balance of exactly 0 counts as
            ' plus.
            If chohyoOrderExRowC.NameKbn.Equals("0") Then                   '資産_帳票パターンマスター表.名称区分 = 0(元号なし)の場合
                kamokuHyojiName = chohyoOrderExRowC.KamokuHyojiName                 '資産_帳票パターンマスター表.科目表示名称を貸借対照表科目明細行データ.科目名称にセットする

            ElseIf chohyoOrderExRowC.NameKbn.Equals("1") Then               '資産_帳票パターンマスター表.名称区分 = 1(元号あり)の場合
                If (0 <= shisanhyoHakushiMeisaiRow.TogetsuZandaka) Then       '資産_貸借対照表科目明細行データ.当月残高 が0以上の場合
                    kamokuHyojiName = chohyoOrderExRowC.ShiteiHyojiNameP                '資産_帳票パターンマスター表.指定表示名称(＋)　を貸借対照表科目明細行データ.科目名称にセットする

                Else                                                        'その他の場合
                    kamokuHyojiName = chohyoOrderExRowC.ShiteiHyojiNameM                '資産_帳票パターンマスター表.指定表示名称(－)　を貸借対照表科目明細行データ.科目名称にセットする

                End If
            End If

            shisanhyoHakushiMeisaiRow.KamokuName = Replace(Replace(kamokuHyojiName, " ", ""), "　", "")

        ElseIf chohyoOrderExRowC.GyoKbn.Equals("2") Then  '改訂履歴：H26　RSV2対応　明細区分→行区分に修正

            '改訂履歴：H26　RSV2対応　明細区分→行区分、集計行→集計に修正

            shisanhyoHakushiMeisaiRow.HyoKbn = chohyoOrderExRowC.HyoKbn
            ' Total lines copy the same layout attributes as ordinary lines but never set
            ' KamokuCode or InyoKamokuNaibuID, so those columns keep whatever the incoming row
            ' held.
            shisanhyoHakushiMeisaiRow.GyoRenban = chohyoOrderExRowC.GyoRenban
            shisanhyoHakushiMeisaiRow.GyoKbn = chohyoOrderExRowC.GyoKbn
            shisanhyoHakushiMeisaiRow.KasenKbn = Integer.Parse(chohyoOrderExRowC.KasenKbn)   '貸借対照表科目明細行データ.課全区分にコード区分より設定
            shisanhyoHakushiMeisaiRow.AmikakeKbn = shisanhyoHakushiMeisaiRow.KasenKbn
            shisanhyoHakushiMeisaiRow.UchiwakeNumber = chohyoOrderExRowC.UchiwakeNumber    '貸借対照表科目明細行データ.内訳番号にコード区分より設定
            shisanhyoHakushiMeisaiRow.UchiwakeHyodai = chohyoOrderExRowC.UchiwakeHyodai

            '0:出力する,1:出力しない,2:内訳科目の場合で、財産科目全額を出力する
            If chohyoOrderExRowC.OutputKbn = "" Then
                shisanhyoHakushiMeisaiRow.OutputKbn = 0
            Else
                shisanhyoHakushiMeisaiRow.OutputKbn = Integer.Parse(chohyoOrderExRowC.OutputKbn)
            End If

            '財産項目内訳の場合
            If chohyoOrderExRowC.HyoKbn = 2 Then

                Dim vZaiChohyoOrderExRows() As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
                Dim fusaiKamokuGyo As Integer

                '帳票パターンマスター表から赤字科目の行番号を取得
                vZaiChohyoOrderExRows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & fusaiKamokuNaibuID), Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                ' This is the same reference-line lookup as for ordinary lines, and it again needs
                ' at least one layout row matching fusaiKamokuNaibuID.
                fusaiKamokuGyo = vZaiChohyoOrderExRows(0).GyoRenban

                '行番号の値が赤字科目の番号より小さい時は（1:黒字、2:赤字、0:非対象）
                If chohyoOrderExRowC.GyoRenban <= fusaiKamokuGyo Then
                    shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 1       '貸借対照表科目明細行データ.赤字純資産区分に 1(黒字)
                Else
                    shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 2       '貸借対照表科目明細行データ.赤字純資産区分に 2(赤字)
                End If

            Else                                                                '以外の場合
                shisanhyoHakushiMeisaiRow.FusaiJunshisanKbn = 0       '貸借対照表科目明細行データ.赤字純資産区分に 0(なし)

            End If

            '資産_コード名称ファイル.名称括弧区分 = 0(括弧なし)の場合
            If chohyoOrderExRowC.NameKakkoKbn.Equals("0") Then
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = ""
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = ""
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("1") Then   '名称括弧区分 = 1(【】の場合)
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "【"
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "】"
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("2") Then   '名称括弧区分 = 2([]の場合)
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "〔"
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "〕"
            ElseIf chohyoOrderExRowC.NameKakkoKbn.Equals("3") Then   '名称括弧区分 = 3(（）の場合)
                shisanhyoHakushiMeisaiRow.MeishoKakkoHidari = "（"
                shisanhyoHakushiMeisaiRow.MeishoKakkoMigi = "）"
            End If

            '金額編集
            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = 0               '貸借対照表科目明細行データ.前月残高にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0            '貸借対照表科目明細行データ.借方発生額にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0           '貸借対照表科目明細行データ.貸方発生額にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.TogetsuZandaka = 0                '貸借対照表科目明細行データ.当月残高にデフォルト値(0)設定
            shisanhyoHakushiMeisaiRow.Koseihi = 0                       '貸借対照表科目明細行データ.構成比にデフォルト値(0)設定

            ' Total lines read gokeiKamokuZanDataRow(0) through GetKingakuFromGokei. There is no
            ' -9999 or "****" handling here, so the KamokuTotalSeifuKbn flip below always applies
            ' when that code is "M".
            If Not gokeiKamokuZanDataRow Is Nothing Then
                If Not gokeiKamokuZanDataRow.Length = 0 Then

                    If shisanhyoInputData.ChohyoKbn = 0 Then
                        '前月残高の処理
                        '月次・累計用帳票の時 
                        If kaishiTsukisu = 1 Then
                            ' The first month again uses KishuZandaka, taken here from the total
                            ' balance row.
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = gokeiKamokuZanDataRow(0).KishuZandaka   '期首残高をセット

                        Else
                            ' For example, kaishiTsukisu 7 requests the Zandaka range (6, 6) from
                            ' GetKingakuFromGokei.
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(kaishiTsukisu - 1, kaishiTsukisu - 1, "Zandaka", gokeiKamokuZanDataRow(0))  '前月分の金額を設定

                        End If

                        '内訳科目の負債の場合は
                        If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = -1 * (shisanhyoHakushiMeisaiRow.ZengetsuZandaka)
                        End If

                        ' This is the second, independent flip; with both codes "M" the original
                        ' sign is restored.
                        If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = -1 * (shisanhyoHakushiMeisaiRow.ZengetsuZandaka)
                        End If

                        '発生額の処理
                        '(1:増減 を表す,0:相殺してもしなくても同じ,3:相殺後減少,2:相殺前増加を表す)

                        If chohyoOrderExRowC.HasseiHyogenKbn.Equals("2") Then
                            ' This is the same netting as code "2" on ordinary lines: credit minus
                            ' debit in the debit column and debit minus credit in the credit
                            ' column, each clamped at 0 after summing the whole window.
                            Dim karikataHasseiGaku As Decimal
                            karikataHasseiGaku = 0

                            '大ループ START
                            For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                karikataHasseiGaku = karikataHasseiGaku + (GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", gokeiKamokuZanDataRow(0)) - GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", gokeiKamokuZanDataRow(0)))  '発生額（貸方）－発生額（借方）
                            Next
                            '大ループ END

                            '借方発生額がマイナスの場合0を出力
                            shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = karikataHasseiGaku
                            ' The clamp follows the window total, so months can offset each other
                            ' before negative results are cut to 0.
                            If shisanhyoHakushiMeisaiRow.KarikataHasseiGaku < 0 Then
                                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                            End If

                            Dim kashikataHasseiGaku As Decimal
                            kashikataHasseiGaku = 0

                            '大ループ START
                            For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                kashikataHasseiGaku = kashikataHasseiGaku + (GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", gokeiKamokuZanDataRow(0)) - GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", gokeiKamokuZanDataRow(0)))  '発生額（借方）－発生額（貸方）
                            Next
                            '大ループ END

                            '貸方発生額がマイナスの場合0を出力
                            shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku
                            If shisanhyoHakushiMeisaiRow.KashikataHasseiGaku < 0 Then
                                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                            End If

                        Else
                            '(0:相殺してもしなくても同じ)かつ「資産_財産書システムパラメータマスター表.財産書相殺貸付区分」=1(する(一部中央用))の場合
                            '(1:増減 を表す)
                            If chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("1") _
                                OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("1") Then
                                ' Gross, unclamped sums are produced for code "1", or code "0"
                                ' with setting "1", grouped as (code "0" AndAlso setting "1")
                                ' OrElse code "1".
                                Dim karikataHasseiGaku As Decimal
                                karikataHasseiGaku = 0

                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                    karikataHasseiGaku = karikataHasseiGaku + GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", gokeiKamokuZanDataRow(0))
                                Next
                                '大ループ END

                                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = karikataHasseiGaku  '月分の金額を設定

                                Dim kashikataHasseiGaku As Decimal
                                kashikataHasseiGaku = 0
                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                    kashikataHasseiGaku = kashikataHasseiGaku + GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", gokeiKamokuZanDataRow(0))
                                Next
                                '大ループ END

                                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku  '月分の金額を設定

                                ' (0:相殺してもしなくても同じ)かつ「資産_財産書システムパラメータマスター表.財産書相殺貸付区分」=0(しない(中央共通))の場合
                                '(3:相殺後減少 を表す)
                            ElseIf chohyoOrderExRowC.HasseiHyogenKbn.Equals("0") AndAlso outputStyleRow.ShisanhyoSonekiKariKashiKbn.Equals("0") _
                                OrElse chohyoOrderExRowC.HasseiHyogenKbn.Equals("3") Then
                                ' Netting for code "3", or code "0" with setting "0". For example,
                                ' debit 800 and credit 1,000 over the window give Karikata 0 (from
                                ' -200) and Kashikata 200.
                                Dim karikataHasseiGaku As Decimal
                                karikataHasseiGaku = 0

                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                    karikataHasseiGaku = karikataHasseiGaku + (GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", gokeiKamokuZanDataRow(0)) - GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", gokeiKamokuZanDataRow(0)))  '発生額（借方）－発生額（貸方）
                                Next
                                '大ループ END

                                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = karikataHasseiGaku  '月分の金額を設定

                                '借方発生額がマイナスの場合0を出力
                                If shisanhyoHakushiMeisaiRow.KarikataHasseiGaku < 0 Then
                                    shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                                End If

                                Dim kashikataHasseiGaku As Decimal
                                kashikataHasseiGaku = 0

                                '大ループ START
                                For tsukisuLoop As Integer = kaishiTsukisu To shuryoTsukisu
                                    kashikataHasseiGaku = kashikataHasseiGaku + (GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KashikataHasseiGaku", gokeiKamokuZanDataRow(0)) - GetKingakuFromGokei(kaishiTsukisu, tsukisuLoop, "KarikataHasseiGaku", gokeiKamokuZanDataRow(0)))  '発生額（貸方）－発生額（借方）
                                Next
                                '大ループ END

                                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = kashikataHasseiGaku  '月分の金額を設定

                                '貸方発生額がマイナスの場合0を出力
                                If shisanhyoHakushiMeisaiRow.KashikataHasseiGaku < 0 Then
                                    shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                                End If

                            End If
                        End If

                        '当月残高

                        shisanhyoHakushiMeisaiRow.TogetsuZandaka = GetKingakuFromGokei(kaishiTsukisu, shuryoTsukisu, "Zandaka", gokeiKamokuZanDataRow(0))  '月分の金額を設定

                        '内訳科目の負債の場合は
                        If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.TogetsuZandaka = shisanhyoHakushiMeisaiRow.TogetsuZandaka * -1
                        End If

                        ' The closing balance takes both sign flips just like the opening balance,
                        ' and the ratio below divides the flipped result.
                        If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.TogetsuZandaka = shisanhyoHakushiMeisaiRow.TogetsuZandaka * -1
                        End If

                        '構成比
                        '帳票パターンマスター表.帳票区分=財産書(1)、附属財産書(2)、の時
                        '改訂履歴：H26　RSV2対応　帳票区分の区分を追加
                        If chohyoOrderExRowC.HyoKbn = 1 _
                            OrElse chohyoOrderExRowC.HyoKbn = 2 Then
                            ' Layout kinds 1 and 2 divide by koseihiDenominatorS, and a zero
                            ' denominator yields 0.
                            If koseihiDenominatorS <> 0 Then
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.TogetsuZandaka / koseihiDenominatorS) * 100, 2)
                            Else
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If

                            '帳票パターンマスター表.帳票区分=資産負債増減表(3)、補助資産負債増減表(4)、附属資産情報(5)の時
                            '改訂履歴：H26　RSV2対応　帳票区分の区分を追加
                        ElseIf chohyoOrderExRowC.HyoKbn = 3 _
                            OrElse chohyoOrderExRowC.HyoKbn = 4 _
                            OrElse chohyoOrderExRowC.HyoKbn = 5 Then

                            ' Total lines also route layout kind 5 to koseihiDenominatorJ. For
                            ' example, a closing balance of -300 over 1,200 gives -25 before
                            ' Math.RoundDown.
                            If koseihiDenominatorJ <> 0 Then
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.TogetsuZandaka / koseihiDenominatorJ) * 100, 2)
                            Else
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If

                        End If
                    ElseIf shisanhyoInputData.ChohyoKbn = 1 Then

                        ' The window balance goes into ZengetsuZandaka, as for ordinary lines in
                        ' this form.
                        shisanhyoHakushiMeisaiRow.ZengetsuZandaka = GetKingakuFromGokei(kaishiTsukisu, shuryoTsukisu, "Zandaka", gokeiKamokuZanDataRow(0))  '月分の金額を設定

                        '内訳科目の負債の場合は
                        If chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                        End If

                        If chohyoOrderExRowC.SeifuKbn.Equals("M") Then
                            '符号を反転してセット
                            shisanhyoHakushiMeisaiRow.ZengetsuZandaka = shisanhyoHakushiMeisaiRow.ZengetsuZandaka * -1
                        End If

                        ' Zeroing TogetsuZandaka makes the NameKbn "1" choice below always
                        ' ShiteiHyojiNameP.
                        shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = 0
                        shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = 0
                        shisanhyoHakushiMeisaiRow.TogetsuZandaka = 0

                        If chohyoOrderExRowC.HyoKbn = 1 _
                            OrElse chohyoOrderExRowC.HyoKbn = 2 Then
                            If koseihiDenominatorS <> 0 Then
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.ZengetsuZandaka / koseihiDenominatorS) * 100, 2)
                            Else
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If
                        ElseIf chohyoOrderExRowC.HyoKbn = 3 _
                         OrElse chohyoOrderExRowC.HyoKbn = 4 _
                         OrElse chohyoOrderExRowC.HyoKbn = 5 Then
                            If koseihiDenominatorJ <> 0 Then
                                shisanhyoHakushiMeisaiRow.Koseihi = Math.RoundDown((shisanhyoHakushiMeisaiRow.ZengetsuZandaka / koseihiDenominatorJ) * 100, 2)
                            Else
                                shisanhyoHakushiMeisaiRow.Koseihi = 0
                            End If
                        End If
                    End If
                End If
            End If

            '科目名編集
            If chohyoOrderExRowC.NameKbn.Equals("0") Then                   '資産_帳票パターンマスター表.名称区分 = 0(元号なし)の場合

                ' Total lines use GokeiHyojiName where ordinary lines use KamokuHyojiName; the
                ' plus and minus names are shared by both kinds.
                kamokuHyojiName = chohyoOrderExRowC.GokeiHyojiName                '資産_帳票パターンマスター表.合計表示名称 を貸借対照表科目明細行データ.科目名称 にセットする

            ElseIf chohyoOrderExRowC.NameKbn.Equals("1") Then               '資産_帳票パターンマスター表名称区分 = 1(元号あり)の場合

                ' Zero counts as plus, so zero-balance totals, totals without balance data and
                ' every ChohyoKbn 1 total show ShiteiHyojiNameP.
                If 0 <= shisanhyoHakushiMeisaiRow.TogetsuZandaka Then         '資産_貸借対照表科目明細行データ.当月残高 が0以上の場合
                    kamokuHyojiName = chohyoOrderExRowC.ShiteiHyojiNameP         '資産_帳票パターンマスター表.指定表示名称(＋)　を貸借対照表科目明細行データ.科目名称にセットする

                Else                                                        'その他の場合
                    kamokuHyojiName = chohyoOrderExRowC.ShiteiHyojiNameM         '資産_帳票パターンマスター表.指定表示名称(－)　を貸借対照表科目明細行データ.科目名称にセットする

                End If

            End If

            ' Spaces are stripped as for ordinary lines. For a NameKbn other than "0" or "1",
            ' kamokuHyojiName was never assigned and is Nothing here.
            shisanhyoHakushiMeisaiRow.KamokuName = Replace(Replace(kamokuHyojiName, " ", ""), "　", "")

        End If

        ' The row passed in is the one modified and returned, and no new row is created, so the
        ' caller's reference already reflects every change.
        Return shisanhyoHakushiMeisaiRow

    End Function
#End Region

End Class
