' Builds the rows of a business balance report from an ordered list of layout rows. It also
' provides helpers for annualized per-head amounts, year-over-year ratios, headcount averages, and
' a list of amount columns used to check unassigned accounts. CreateEigyoShushiZandaka loads
' detail-account and total-account balance data for the period chosen by nenKbn and kiKbn through
' ZaiFw2ZandakaLogic. It then walks the layout rows in order and sums each run of adjacent rows
' sharing HyoKbn, GyoKbn and GyoRenban into one output row. Run totals live in four 13-slot
' accumulators plus KurikoshiZandakaRow, which are cleared after each emitted row, so rows of one
' run must arrive next to each other. MishiteiKamokuCheck is called from it only when nenKbn is 0.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Imports System.Data.SqlClient

Partial Public Class ZaiGtEigyoShushihyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region "営業収支表データ作成"
    ''' <summary>
    ''' 営業収支表データ作成
    ''' </summary>
    Private Function CreateEigyoShushiZandaka(ByVal usercontext As UserContextData, _
                                              ByVal kiKbn As Integer, _
                                              ByVal kessanShiwakeKbn As Integer, _
                                              ByVal nenKbn As Integer, _
                                              ByVal tsukiSuFrom As Integer, _
                                              ByVal tsukiSuTo As Integer, _
                                              ByVal vZaiChohyoOrderExRow() As DataRow, _
                                              ByVal vChohyoOrderEx As VZaiChohyoOrderExData, _
                                              ByVal resultData As ZaiGtEigyoShushihyoOutputResultData) As CZaiEigyoShushihyoZandakaData

        ' カーソルデータ
        Dim cvChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow       ' カーソル
        ' Lookahead row, Nothing on the last iteration, which forces the current run to be
        ' emitted.
        Dim cvChohyoOrderExNextRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim drow() As DataRow
        Dim kamokuZanData As CZaiKamokuZandakaData = Nothing
        Dim gokeiKamokuZanData As CZaiGokeiKamokuZandakaData
        Dim shushihyoZandaka As CZaiEigyoShushihyoZandakaData

        Dim HyoKbn As Integer
        Dim kamokuName As String
        Dim gyokbn As String
        Dim seifuKbn As String
        ' -1 marks that no run is open; it is reset after each emitted row so the next row reads
        ' its header fields afresh.
        Dim GyoRenban As Integer = -1
        Dim HasseiGakuSetteiArr As Array

        ' 繰越金
        Dim KarikataHasseiGakuSetteiArr As Array = Array.CreateInstance(GetType(Decimal), 13)
        ' Run accumulators indexed 0 to 12 for months 1 to 13; every layout row of the run that
        ' finds balance data adds its values here.
        Dim KashikataHasseiGakuSetteiArr As Array = Array.CreateInstance(GetType(Decimal), 13)
        HasseiGakuSetteiArr = Array.CreateInstance(GetType(Decimal), 13)
        Dim ZandakaGakuSetteiArr As Array = Array.CreateInstance(GetType(Decimal), 13)

        ' カーソルデータ制御
        Dim sakujoFal As Boolean = False
        ' sakujoCnt counts rows in the current run with any nonzero amount; sakujoFal records that
        ' the header was already taken from such a row.
        Dim sakujoCnt As Integer = 0
        Dim kamokuGyoCnt As Integer
        ' Per-layout-row month values, re-allocated with ReDim to 13 zeroed slots for each row
        ' that finds balance data.
        Dim HasseiGaku() As Decimal
        Dim ZandakaGaku() As Decimal
        Dim KashikataHasseiGaku() As Decimal
        Dim KarikataHasseiGaku() As Decimal
        Dim HasseiFal As Boolean
        Dim ZandakaFal As Boolean
        ' meisaiSakujo counts rows in the run with amounts in the requested months or a nonzero
        ' opening balance; it drives GassanKbn.
        Dim meisaiSakujo As Integer
        ' Sum of KishuZandaka over the run, taken without the KamokuTotalSeifuKbn sign flip.
        Dim KurikoshiZandakaRow As Decimal

        Dim cnt As Integer
        Dim gyoCnt As Integer
        Dim KamokuZandakaRow As CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow

        ' データテーブル雛形
        shushihyoZandaka = New CZaiEigyoShushihyoZandakaData

        ' データ作成処理

        meisaiSakujo = 0
        Dim zanData As New ZaiFw2ZandakaLogic

        ' カーソルの内容をバッファする
        cnt = vZaiChohyoOrderExRow.Length
        gyoCnt = 0
        Dim sumFugo As Integer
        ' The period argument comes from nenKbn and kiKbn: nenKbn 0 passes kiKbn as is, nenKbn 1
        ' with kiKbn 0 gives 1, nenKbn 1 with kiKbn 1 or nenKbn 2 with kiKbn 0 gives 2, and nenKbn
        ' 2 with kiKbn 1 gives 3. Any other pair leaves kamokuZanData Nothing, so detail rows find
        ' no data.
        If nenKbn = 0 Then
            ' 期首金額
            kamokuZanData = zanData.GetKamokuZandakaInfo(usercontext, kiKbn, Nothing, Nothing, 0)
            ' The unassigned-account list is stored only for nenKbn 0 with non-empty data;
            ' isKessan is true only when kessanShiwakeKbn is 1, matching the column choice in the
            ' loop below.
            If kamokuZanData IsNot Nothing AndAlso kamokuZanData.C_ZaiKamokuZandaka.Count <> 0 Then
                '未指定項目リストデータ取得
                resultData.MishiteiKamokuListDs = MishiteiKamokuCheck(usercontext, tsukiSuTo, (kessanShiwakeKbn = 1), kamokuZanData, vChohyoOrderEx)
            End If
        ElseIf nenKbn = 1 AndAlso kiKbn = 0 Then
            '期首金額
            kamokuZanData = zanData.GetKamokuZandakaInfo(usercontext, 1, Nothing, Nothing, 0)
        ElseIf (nenKbn = 1 AndAlso kiKbn = 1) OrElse (nenKbn = 2 AndAlso kiKbn = 0) Then
            '期首金額
            kamokuZanData = zanData.GetKamokuZandakaInfo(usercontext, 2, Nothing, Nothing, 0)
        ElseIf nenKbn = 2 AndAlso kiKbn = 1 Then
            '期首金額
            kamokuZanData = zanData.GetKamokuZandakaInfo(usercontext, 3, Nothing, Nothing, 0)
        End If
        ' Same period mapping as above for total-account data; with an unmatched pair the freshly
        ' created dataset is kept.
        gokeiKamokuZanData = New CZaiGokeiKamokuZandakaData
        If nenKbn = 0 Then
            gokeiKamokuZanData = zanData.GetGokeiKamokuZandakaInfo(usercontext, kiKbn)
        ElseIf nenKbn = 1 AndAlso kiKbn = 0 Then
            gokeiKamokuZanData = zanData.GetGokeiKamokuZandakaInfo(usercontext, 1)
        ElseIf (nenKbn = 1 AndAlso kiKbn = 1) OrElse (nenKbn = 2 AndAlso kiKbn = 0) Then
            gokeiKamokuZanData = zanData.GetGokeiKamokuZandakaInfo(usercontext, 2)
        ElseIf nenKbn = 2 AndAlso kiKbn = 1 Then
            gokeiKamokuZanData = zanData.GetGokeiKamokuZandakaInfo(usercontext, 3)
        End If

        For rowi As Integer = 0 To vZaiChohyoOrderExRow.Length - 1

            cvChohyoOrderExRow = CType(vZaiChohyoOrderExRow(rowi), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow)
            ' Looking one row ahead lets the loop tell whether the current row closes its run.
            If rowi < vZaiChohyoOrderExRow.Length - 1 Then
                cvChohyoOrderExNextRow = CType(vZaiChohyoOrderExRow(rowi + 1), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow)
            Else
                cvChohyoOrderExNextRow = Nothing
            End If

            'データが無い場合（スタート位置）
            If GyoRenban = -1 Then
                ' Header fields come from the first row of the run and may be replaced below by
                ' the first row in the run that has any amount.
                HyoKbn = cvChohyoOrderExRow.HyoKbn
                GyoRenban = CType(cvChohyoOrderExRow.GyoRenban, Integer)
                gyokbn = CType(cvChohyoOrderExRow.GyoKbn, String)
                seifuKbn = CType(cvChohyoOrderExRow.SeifuKbn, String)
                If cvChohyoOrderExRow.GyoKbn.Equals("0") Then
                    kamokuName = cvChohyoOrderExRow.KamokuHyojiName
                Else
                    kamokuName = cvChohyoOrderExRow.GokeiHyojiName
                End If
            End If

            ' データ取得
            If cvChohyoOrderExRow.GyoKbn.Equals("0") Then
                ' Detail rows, GyoKbn "0", look up account balances by InyoKamokuNaibuID; only the
                ' first matching row is used.
                If kamokuZanData IsNot Nothing AndAlso kamokuZanData.C_ZaiKamokuZandaka.Count <> 0 Then
                    drow = kamokuZanData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", cvChohyoOrderExRow.InyoKamokuNaibuID))
                Else
                    drow = Nothing
                End If
                ' KamokuTotalSeifuKbn "M" flips the sign of HasseiGaku and Zandaka for this row;
                ' debit, credit and opening balance keep their sign.
                If (cvChohyoOrderExRow.KamokuTotalSeifuKbn.Equals("M")) Then
                    sumFugo = -1
                Else
                    sumFugo = 1
                End If
                kamokuGyoCnt = 0
            Else
                ' Other row kinds read total-account balances by GokeiNaibuID, always with sign
                ' +1.
                If gokeiKamokuZanData IsNot Nothing AndAlso gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                    drow = gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", cvChohyoOrderExRow.InyoKamokuNaibuID))
                Else
                    drow = Nothing
                End If
                sumFugo = 1
            End If
            ' A layout row with no matching balance adds nothing but still belongs to the run, so
            ' a run with no data at all yields a row of zeros.
            If drow IsNot Nothing AndAlso drow.Length <> 0 Then
                Dim ZenshaNinzuSum As Decimal = 0
                ReDim KarikataHasseiGaku(12)
                ReDim KashikataHasseiGaku(12)
                ReDim HasseiGaku(12)
                ReDim ZandakaGaku(12)
                ' Holds this row's KishuZandaka; it is added to the run total and also counts as
                ' an amount for both flags below.
                ZenshaNinzuSum = NullReplace.NDec(drow(0)("KishuZandaka"))

                'ページ内の期音子行は同じ内容行数の合計を求める

                '繰越金
                KurikoshiZandakaRow = KurikoshiZandakaRow + ZenshaNinzuSum
                ' kessanShiwakeKbn 1 reads the plain month columns; any other value reads the
                ' KessanNashi variants. Example of a two-row run: opening 100 and 20, HasseiGaku1
                ' 50 with sign M and 30 without, gives KishuZandaka 120 and HasseiGaku1 -50 + 30 =
                ' -20.
                If kessanShiwakeKbn = 1 Then

                    For i4 As Integer = 1 To 13
                        ' KarikataHasseiGaku was just ReDim'd to zeros, so this sum equals a plain
                        ' assignment of the column value.
                        KarikataHasseiGaku(i4 - 1) = KarikataHasseiGaku(i4 - 1) + NullReplace.NDec(drow(0)("KarikataHasseiGaku" + i4.ToString))
                        KarikataHasseiGakuSetteiArr.SetValue(NullReplace.NDec(KarikataHasseiGakuSetteiArr.GetValue(i4 - 1)) + KarikataHasseiGaku(i4 - 1), i4 - 1)
                        KashikataHasseiGaku(i4 - 1) = NullReplace.NDec(drow(0)("KashikataHasseiGaku" + i4.ToString))
                        KashikataHasseiGakuSetteiArr.SetValue(NullReplace.NDec(KashikataHasseiGakuSetteiArr.GetValue(i4 - 1)) + KashikataHasseiGaku(i4 - 1), i4 - 1)
                        HasseiGaku(i4 - 1) = NullReplace.NDec(drow(0)("HasseiGaku" + i4.ToString)) * sumFugo
                        HasseiGakuSetteiArr.SetValue(NullReplace.NDec(HasseiGakuSetteiArr.GetValue(i4 - 1)) + HasseiGaku(i4 - 1), i4 - 1)
                        ZandakaGaku(i4 - 1) = NullReplace.NDec(drow(0)("Zandaka" + i4.ToString)) * sumFugo
                        ZandakaGakuSetteiArr.SetValue(NullReplace.NDec(ZandakaGakuSetteiArr.GetValue(i4 - 1)) + ZandakaGaku(i4 - 1), i4 - 1)
                    Next

                Else

                    '事業収支表は決算の場合、決算なしの金額を使用する。
                    For i4 As Integer = 1 To 13
                        KarikataHasseiGaku(i4 - 1) = NullReplace.NDec(drow(0)("KarikataHasseiGaku" + i4.ToString + "KessanNashi"))
                        KarikataHasseiGakuSetteiArr.SetValue(NullReplace.NDec(KarikataHasseiGakuSetteiArr.GetValue(i4 - 1)) + KarikataHasseiGaku(i4 - 1), i4 - 1)
                        KashikataHasseiGaku(i4 - 1) = NullReplace.NDec(drow(0)("KashikataHasseiGaku" + i4.ToString + "KessanNashi"))
                        KashikataHasseiGakuSetteiArr.SetValue(NullReplace.NDec(KashikataHasseiGakuSetteiArr.GetValue(i4 - 1)) + KashikataHasseiGaku(i4 - 1), i4 - 1)
                        HasseiGaku(i4 - 1) = NullReplace.NDec(drow(0)("HasseiGaku" + i4.ToString + "KessanNashi")) * sumFugo
                        HasseiGakuSetteiArr.SetValue(NullReplace.NDec(HasseiGakuSetteiArr.GetValue(i4 - 1)) + HasseiGaku(i4 - 1), i4 - 1)
                        ZandakaGaku(i4 - 1) = NullReplace.NDec(drow(0)("Zandaka" + i4.ToString + "KessanNashi")) * sumFugo
                        ZandakaGakuSetteiArr.SetValue(NullReplace.NDec(ZandakaGakuSetteiArr.GetValue(i4 - 1)) + ZandakaGaku(i4 - 1), i4 - 1)
                    Next

                End If

                ' 各売上行の金額がすべて０であるか？
                HasseiFal = False
                ' HasseiFal is set if any of the four amounts is nonzero in any of the 13 months.
                ZandakaFal = False
                For index As Integer = 0 To 12
                    If Decimal.Compare(0D, KarikataHasseiGaku(index)) = 0 AndAlso _
                       Decimal.Compare(0D, KashikataHasseiGaku(index)) = 0 AndAlso _
                       Decimal.Compare(0D, HasseiGaku(index)) = 0 AndAlso _
                       Decimal.Compare(0D, ZandakaGaku(index)) = 0 Then
                        ' 金額行のすべての月の発生額が０の場合、出力対象外
                    Else
                        ' １件でも発生額がある場合、検索を終了する
                        HasseiFal = True
                        Exit For
                    End If
                Next index
                ' ZandakaFal looks only at months tsukiSuFrom to tsukiSuTo, so both must lie
                ' within 1 to 13 or the index goes out of range.
                For index As Integer = tsukiSuFrom - 1 To tsukiSuTo - 1
                    If Decimal.Compare(0D, KarikataHasseiGaku(index)) = 0 AndAlso _
                       Decimal.Compare(0D, KashikataHasseiGaku(index)) = 0 AndAlso _
                       Decimal.Compare(0D, HasseiGaku(index)) = 0 AndAlso _
                       Decimal.Compare(0D, ZandakaGaku(index)) = 0 Then
                        ' 金額行の指定月の発生額が０の場合、出力対象外
                    Else
                        ' １件でも発生額がある場合、検索を終了する
                        ZandakaFal = True
                        Exit For
                    End If
                Next index

                ' 繰越金額が存在する場合
                If Not ZandakaFal AndAlso Decimal.Compare(0D, ZenshaNinzuSum) <> 0 Then
                    ZandakaFal = True
                End If
                If Not HasseiFal AndAlso Decimal.Compare(0D, ZenshaNinzuSum) <> 0 Then
                    HasseiFal = True
                End If

                ' 削除行の設定処理
                If sakujoCnt = 0 AndAlso HasseiFal Then

                    ' 削除行の設定
                    If Not sakujoFal Then
                        ' 帳票分類の設定
                        HyoKbn = cvChohyoOrderExRow.HyoKbn
                        ' The first row of the run with any amount replaces the header taken at
                        ' run start; since the run shares HyoKbn, GyoKbn and GyoRenban, only
                        ' SeifuKbn and the display name can differ. If no row has amounts the
                        ' first row's header stays.
                        GyoRenban = CType(cvChohyoOrderExRow.GyoRenban, Integer)
                        gyokbn = CType(cvChohyoOrderExRow.GyoKbn, String)
                        seifuKbn = CType(cvChohyoOrderExRow.SeifuKbn, String)
                        ' 項目名の設定
                        If cvChohyoOrderExRow.GyoKbn.Equals("0") Then
                            kamokuName = cvChohyoOrderExRow.KamokuHyojiName
                        Else
                            kamokuName = cvChohyoOrderExRow.GokeiHyojiName
                        End If
                        sakujoFal = True
                    End If

                    ' Later rows with amounts only raise the count; the header is not replaced
                    ' again in this run.
                    sakujoCnt = sakujoCnt + 1

                ElseIf HasseiFal Then
                    ' 発生額がある場合カウントアップ
                    sakujoCnt = sakujoCnt + 1
                End If

                ' More than one such row in the run sets GassanKbn on the output row.
                If ZandakaFal Then
                    ' 表示対象月に金額がある行数
                    meisaiSakujo = meisaiSakujo + 1
                End If
            End If

            ' 次行との比較
            If cvChohyoOrderExNextRow IsNot Nothing Then
                ' 同じ帳票で同じ行区分の場合、次行へ
                If cvChohyoOrderExRow.HyoKbn = cvChohyoOrderExNextRow.HyoKbn AndAlso _
                   cvChohyoOrderExRow.GyoKbn = cvChohyoOrderExNextRow.GyoKbn AndAlso _
                   cvChohyoOrderExRow.GyoRenban = cvChohyoOrderExNextRow.GyoRenban Then
                    ' Rows equal on HyoKbn, GyoKbn and GyoRenban stay in one run; the output row
                    ' is built only on the run's last row, when the next row differs or there is
                    ' none.
                    Continue For
                End If
            End If

            'データを設定する
            KamokuZandakaRow = shushihyoZandaka.C_ZaiEigyoShushihyoZandaka.NewC_ZaiEigyoShushihyoZandakaRow
            KamokuZandakaRow.HyoKbn = HyoKbn
            KamokuZandakaRow.GyoRenban = CType(GyoRenban, Integer)
            KamokuZandakaRow.RowKbn = gyokbn
            KamokuZandakaRow.SeifuKbn = seifuKbn
            ' Half-width and full-width spaces are stripped from the display name.
            KamokuZandakaRow.KamokuName = Replace(Replace(kamokuName, " ", ""), "　", "")
            '改行機能ON・科目グループの行数が２行からは隔行印字
            If 1 < meisaiSakujo Then
                KamokuZandakaRow.GassanKbn = True
            Else
                KamokuZandakaRow.GassanKbn = False
            End If
            KamokuZandakaRow.KishuZandaka = KurikoshiZandakaRow
            ' Writes the accumulated slots 0 to 12 into the columns numbered 1 to 13.
            For index As Integer = 1 To 13
                KamokuZandakaRow.Item(CType("KarikataHasseiGaku" + index.ToString, String)) = NullReplace.NDec(KarikataHasseiGakuSetteiArr.GetValue(index - 1))
                KamokuZandakaRow.Item(CType("KashikataHasseiGaku" + index.ToString, String)) = NullReplace.NDec(KashikataHasseiGakuSetteiArr.GetValue(index - 1))
                KamokuZandakaRow.Item(CType("HasseiGaku" + index.ToString, String)) = NullReplace.NDec(HasseiGakuSetteiArr.GetValue(index - 1))
                KamokuZandakaRow.Item(CType("Zandaka" + index.ToString, String)) = NullReplace.NDec(ZandakaGakuSetteiArr.GetValue(index - 1))
            Next

            'インサートする
            shushihyoZandaka.C_ZaiEigyoShushihyoZandaka.AddC_ZaiEigyoShushihyoZandakaRow(KamokuZandakaRow)

            '変数クリア
            Array.Clear(KarikataHasseiGakuSetteiArr, 0, KarikataHasseiGakuSetteiArr.Length)
            Array.Clear(KashikataHasseiGakuSetteiArr, 0, KashikataHasseiGakuSetteiArr.Length)
            Array.Clear(HasseiGakuSetteiArr, 0, HasseiGakuSetteiArr.Length)
            Array.Clear(ZandakaGakuSetteiArr, 0, ZandakaGakuSetteiArr.Length)
            ' Together with the array clears above, this resets all run state; GyoRenban -1 makes
            ' the next row reload the header.
            KurikoshiZandakaRow = 0
            sakujoFal = False
            sakujoCnt = 0
            meisaiSakujo = 0
            GyoRenban = -1

        Next rowi

        '戻り値を作成する
        Return shushihyoZandaka

    End Function

#End Region

#Region "対事業費当額計算(内部関数）"

    ''' <summary>
    ''' 対事業費当額計算
    ''' </summary>
    ''' <param name="zandaka">残高</param>
    ''' <param name="toTsukisu"> 該当月数 </param>
    ''' <param name="ninzu">人数</param>
    Private Function SeisanseiTonenGakuCalc(ByVal zandaka As Decimal, ByVal toTsukisu As Integer, ByVal ninzu As Decimal) As Decimal

        '12月未満の場合の計算例)  zandaka * 12 / toTsukisu / ninzu
        If Decimal.Compare(ninzu, 0) = 0 Then
            ' A zero headcount returns 0 instead of dividing.
            Return 0
        End If
        '12月未満の場合 
        If toTsukisu < 12 Then
            ' Below 12 months the balance is scaled to a year before dividing by headcount, so
            ' toTsukisu must be positive: zandaka 600, 6 months and ninzu 4 give 600 × 12 / 6 / 4
            ' = 300. The quotient goes through Math.RoundDown with 0 digits.
            Return Math.RoundDown(Decimal.Divide((Decimal.Divide(Decimal.Multiply(zandaka, 12D), CType(toTsukisu, Decimal))), ninzu), 0)
        Else
            ' At 12 months or more the balance is divided by headcount without scaling.
            Return Math.RoundDown(Decimal.Divide(zandaka, ninzu), 0)
        End If
    End Function

    ''' <summary>
    ''' TonenKingaku / Zennen * 100
    ''' </summary>
    ''' <param name="tonenKingaku"></param>
    ''' <param name="zennenKingaku"></param>
    Private Function ZennenTaihiCalc(ByVal tonenKingaku As Decimal, ByVal zennenKingaku As Decimal) As Decimal
        ' A zero prior-year amount returns 0 instead of dividing.
        If Decimal.Compare(zennenKingaku, 0) = 0 Then
            Return 0
        End If
        ' Example: 150 against 120 gives 150 × 100 / 120 = 125, passed through Math.RoundDown with
        ' 2 digits.
        Return Math.RoundDown(Decimal.Divide(Decimal.Multiply(tonenKingaku, 100D), zennenKingaku), 2)

    End Function

    ''' <summary>
    ''' 人数平均を取得する
    ''' </summary>
    ''' <param name="outputKiKbn"></param>
    ''' <param name="zenshaNinzuDs"></param>
    ''' <param name="kiKbn"></param>
    ''' <param name="kaishiTsukisu"></param>
    ''' <param name="toTsukisu"></param>
    ''' <param name="isZenshaAverage">全社・会連の場合True</param>
    Private Function GetNinzutAverage(ByVal outputKiKbn As Integer, ByVal zenshaNinzuDs As ZaiZenshaNinzuData, ByVal kiKbn As Integer, _
                                  ByVal kaishiTsukisu As Integer, ByVal toTsukisu As Integer, ByVal isZenshaAverage As Boolean) As Decimal
        Dim targetKiKbn As Integer
        ' 当期・前期の場合
        If outputKiKbn = 0 AndAlso kiKbn > 1 Then
            targetKiKbn = kiKbn - 1
        Else
            targetKiKbn = kiKbn
        End If
        ' Filter string for DataTable.Select and Compute; averages that are not company-wide
        ' exclude rows whose SetteiKbn is '0'.
        Dim kString As String = "Kikbn = " & targetKiKbn
        If isZenshaAverage = False Then
            '全社ではない場合は不要なデータをはじく
            kString = kString & " And SetteiKbn <> '0'"
        End If

        '12月末の場合は期末月別人数の12月の値を参照します
        '(但し当期１月はこの限りではない)
        If outputKiKbn = 0 AndAlso kiKbn = 1 Then
            ' outputKiKbn 0 with kiKbn 1 returns the Tsuki13 total over matching rows, with no
            ' averaging.
            Return NullReplace.NDec(zenshaNinzuDs.M_ZaiZenshaNinzu.Compute("Sum(Tsuki13)", kString))
        Else
            Dim retNinzu As Decimal = 0
            Dim row As DataRow
            For Each row In zenshaNinzuDs.M_ZaiZenshaNinzu.Select(kString)
                ' Sums the Tsuki columns kaishiTsukisu to toTsukisu over every matching row.
                For i As Integer = kaishiTsukisu To toTsukisu
                    retNinzu = retNinzu + NullReplace.NDec(row("Tsuki" & i))
                Next
            Next
            ' Divides by the month count only, not by the row count: kaishiTsukisu 4, toTsukisu 6
            ' and two rows of 10, 11, 12 give 66 / 3 = 22. kaishiTsukisu must not exceed
            ' toTsukisu, or the divisor is zero or negative.
            Return Math.RoundDown(Decimal.Divide(retNinzu, (toTsukisu - kaishiTsukisu + 1)), 2)
        End If
    End Function


#End Region

#Region "未指定科目の０円チェック"

    ''' <summary>
    ''' 未指定科目のない金額項目か調べる
    ''' </summary>
    Private Function MishiteiKamokuCheck(ByVal usercontext As UserContextData,
                                              ByVal tsukisuTo As Integer,
                                              ByVal isKessan As Boolean,
                                              ByVal kamokuZanData As CZaiKamokuZandakaData,
                                              ByVal chohyoOrderExData As VZaiChohyoOrderExData) As CZaiChohyoMishiteiKamokuListData

        ' Collects the amount column names to check: KishuZandaka, then the debit, credit and
        ' balance columns for each month from 1 to tsukisuTo; HasseiGaku columns are not included.
        Dim KamokuKomokuName As ArrayList = New ArrayList
        Dim kessan As String = String.Empty

        ' 抽出する金額項目の設定
        If Not isKessan Then kessan = "KessanNashi"

        ' Without closing entries each month name gets the KessanNashi suffix, so tsukisuTo 2
        ' yields seven names: KishuZandaka, KarikataHasseiGaku1KessanNashi,
        ' KashikataHasseiGaku1KessanNashi, Zandaka1KessanNashi and the same three for month 2.
        KamokuKomokuName.Add("KishuZandaka")
        For index As Integer = 1 To tsukisuTo

            KamokuKomokuName.Add(String.Format("KarikataHasseiGaku{0}{1}", _
                                               index, kessan))
            KamokuKomokuName.Add(String.Format("KashikataHasseiGaku{0}{1}", _
                                               index, kessan))
            KamokuKomokuName.Add(String.Format("Zandaka{0}{1}", _
                                               index, kessan))

        Next index

        ' The names, balance data and layout rows go to ZaiFw2OutputCommonLogic.GetMishiteiKamoku,
        ' whose result is returned unchanged.
        Return New ZaiFw2OutputCommonLogic().GetMishiteiKamoku(usercontext, 10, KamokuKomokuName, kamokuZanData, chohyoOrderExData)

    End Function

#End Region

End Class
