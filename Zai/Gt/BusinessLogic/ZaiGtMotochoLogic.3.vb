' Walks an already ordered set of ledger rows once and builds a new result table for printing.
' Each kept row gets a running sort key (juni), a page number, a running balance and a ditto mark
' for repeated dates. Extra rows are inserted through MeisaiDataOutput for group and month totals
' (Syubetsu 60 or 71) and for carry-forward rows at a page break (81 on the old page, 99 on the
' new one). SyoriKbn sets the group key: JiKamokuCode for 1, plus JiHojoCode for 2, plus
' JiBumonCode for 3, and all three for 4. Looking one row ahead, each pass decides whether the
' next row starts a new group, a new month or a new page, and that decision drives the inserted
' rows, the line and page counters and the reload of the group key. For SyoriKbn 1 and 2 a state
' variable limits output to the requested code and page range, while rows outside it are still
' counted, so page numbers match those of a full print.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Partial Public Class ZaiGtMotochoLogic
    Inherits BusinessLogicBase

#Region "Const"
#End Region


    '*******************************************************************************
    ' 処 理 名 : PageControl
    ' 機能概要 : データをページ分け処理
    ' 引    数 : userContext      : ユーザーコンテキスト
    '          : ZaiGtMotochoData     : 条件
    '          : ZaiGtMotochoLogicData: BL作業用条件
    '          : pageGyosuu           : ページ行数
    '          : outputKbn            : 出力区分
    '          : CZaiMotochoResultData : データ
    ' 戻 り 値 : CZaiMotochoResultData
    ' 備    考 :
    '*******************************************************************************
    Friend Function PageControl(ByVal userContext As Framework.Data.UserContextData, _
                                    ByVal zaiGtMotocho As ZaiGtMotochoData, _
                                    ByVal zaiGtMotochoLogic As ZaiGtMotochoLogicData, _
                                    ByVal pageGyosuu As Integer, _
                                    ByVal outputKbn As Integer, _
                                    ByVal cZaiMotochoResult As CZaiMotochoResultData) As CZaiMotochoResultData


        ' Row handled in the current pass, despite the name, taken from the input table. Its
        ' MotochoSortKey, Page, Zandaka and MotoMMDD are written in place before it is copied to
        ' the output.
        Dim preMotocho As CZaiMotochoResultData.C_ZaiMotochoResultRow = Nothing
        ' Row handled in the previous pass, Nothing on the first pass; its DenpyoDate and Syubetsu
        ' decide the ditto mark.
        Dim preMotocho2 As CZaiMotochoResultData.C_ZaiMotochoResultRow
        ' Row after the current one, used for the look-ahead break checks. It is Nothing for the
        ' last row, which is why those checks run only when the current row is not the last.
        Dim nextMotocho As CZaiMotochoResultData.C_ZaiMotochoResultRow
        ' One buffer reused for every inserted total or carry-forward row. Every field is assigned
        ' again before each MeisaiDataOutput call, so no value carries over from the previous
        ' insert.
        Dim motochoTable As New ZaiGtMotochoLogicOutData              ' 追加レコードの設定用
        Dim motochoResult As New CZaiMotochoResultData                 ' 出力データ
        ' Read once; rows inserted into motochoResult go to a separate table and do not change
        ' this count.
        Dim motochoCount As Integer = cZaiMotochoResult.C_ZaiMotochoResult.Rows.Count    ' 総行数
        Dim pageKeikaGyo As Integer = 1             ' 経過行
        ' Current page number, despite the name; it is stamped on every source row and every
        ' inserted row.
        Dim jiPageTo As Integer = 1                 ' ページ
        ' Sort key handed out in strictly increasing order to source rows and inserted rows. It
        ' also advances for rows that are not written, so the output keys can have gaps.
        Dim juni As Integer = 1                     ' 順位
        ' Sums of MotoKariKingaku and MotoKashiKingaku for amount rows since the last total row.
        ' They are cleared only at a group or month total, not at a page-full break, so a
        ' carry-forward row holds the sum since that total.
        Dim totalMotoKariKingaku As Decimal = 0     ' ページ計作業用
        Dim totalMotoKashiKingaku As Decimal = 0    ' ページ計作業用
        ' Break code decided for the previous row. Only the value 3 is read, to keep the date on
        ' the first row of a new page.
        Dim changeCompareCol1 As Integer = 0        ' 前データの改ページ区分
        ' Lets the first Syubetsu 1 row of a group through when MotoRuikeiKbn is off; later
        ' Syubetsu 1 rows are hidden.
        Dim firstSyubetsuData As Boolean = True     ' 最初の月計データのフラグ
        Dim i As Integer = 0
        Dim motoTsukisuu As Integer                      ' 月数
        ' Output range state: 0 before the requested start, 1 while rows are written, 2 past the
        ' requested end. State 2 is final, because the start test runs only from 0. SyoriKbn 2 can
        ' fall back to 0 past JiPageTo and open again later. Only state 1 writes rows.
        Dim jiPageFrom As Integer                   ' 出力範囲区分
        ' Copy of jiPageFrom used to decide whether the 99 row of the page about to start is
        ' written, without changing jiPageFrom itself.
        Dim tmpPageFrom As Integer
        ' Set for a Syubetsu 1 row that must be hidden. Such a row skips the break checks, takes
        ' no page line and is not copied. The flag is cleared after that one row.
        Dim dateChangeFlg As Boolean                ' 処理を飛ばすデータのフラグ

        ' 次データ改ページチェック用
        Dim changeCompareCol2 As Integer
        ' Break code for the current row: 0 none, 1 group key changes, 2 month changes, 3 page
        ' full. It is reset to 0 at the end of every pass.
        Dim changeCompareCol3 As Integer = Nothing
        ' Running balance of the current group. Each Syubetsu 1 row seeds it and each amount row
        ' adjusts it; the sign follows kamokuTaishakuKbn.
        Dim zandaka As Decimal = Nothing

        ' Group key of the rows being processed. It is first taken from row 0 and reloaded from
        ' the next row after break 1 or 2. Fields that are not part of the key for the current
        ' SyoriKbn stay "" or 0.
        Dim preShowKamokuCode As Integer = Nothing
        Dim preShowHojoCode As String = Nothing
        Dim preShowBumonCode As String = Nothing
        Dim preShowKamokuNaibuID As Integer = Nothing
        Dim preShowHojoNaibuID As Integer = Nothing
        Dim preShowBumonNaibuID As Integer = Nothing
        ' Result of GetKamokuSpecificInfo for the current key's JiKamokuNaibuID. With "0",
        ' balances are MotoKariKingaku minus MotoKashiKingaku; any other value gives the reverse.
        Dim kamokuTaishakuKbn As String

        ' Row 0 is read before the loop, so the input must hold at least one row. A SyoriKbn
        ' outside 1 to 4 leaves every key field at its default.
        Select Case zaiGtMotochoLogic.SyoriKbn
            Case 1
                preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                preShowHojoCode = ""
                preShowHojoNaibuID = 0
                preShowBumonCode = ""
                preShowBumonNaibuID = 0
            Case 2
                preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                preShowHojoCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoCode
                preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                preShowHojoNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoNaibuID
                preShowBumonCode = ""
                preShowBumonNaibuID = 0
            Case 3
                preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                preShowBumonCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonCode
                preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                preShowBumonNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonNaibuID
                preShowHojoCode = ""
                preShowHojoNaibuID = 0
            Case 4
                preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                preShowHojoCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoCode
                preShowBumonCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonCode
                preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                preShowHojoNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoNaibuID
                preShowBumonNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonNaibuID
        End Select
        ' Fetched here for the first group and again after each group or month break, so the
        ' balance sign follows the current key.
        kamokuTaishakuKbn = Me.GetKamokuSpecificInfo(userContext, zaiGtMotochoLogic, preShowKamokuNaibuID, 0, "", Zai.Fw.Data.ZaiKanjoKamokuData.KariKashiKbnType)
        dateChangeFlg = False
        ' Month of the current run of rows; a different Tsukisuu on the next row is what raises
        ' break code 2.
        motoTsukisuu = cZaiMotochoResult.C_ZaiMotochoResult(i).Tsukisuu

        ' The range starts closed (0) only when a start page is given and SyoriKbn is below 3.
        ' Otherwise output begins at once, and SyoriKbn 3 and 4 never enter the range tests.
        If zaiGtMotocho.JiPageFrom <> 0 AndAlso zaiGtMotochoLogic.SyoriKbn < 3 Then
            jiPageFrom = 0
        Else
            jiPageFrom = 1
        End If

        ' 総行数
        Do While i <= motochoCount - 1

            ' 本帳データの取得とPre,nextデータの取得
            preMotocho2 = preMotocho
            ' At the bottom of the loop, both branches advance i by exactly one, so each input row
            ' is visited once.
            preMotocho = cZaiMotochoResult.C_ZaiMotochoResult(i)
            If i < motochoCount - 1 Then
                nextMotocho = cZaiMotochoResult.C_ZaiMotochoResult(i + 1)
            Else
                nextMotocho = Nothing
            End If

            'ページの出力範囲判断
            If zaiGtMotochoLogic.SyoriKbn < 3 Then '残高ページを計算する処理区分のみページ制御
                ' The start test runs only while still before the range, and it is repeated on
                ' every row. Output therefore opens at the first row whose code or page number
                ' meets the requested start.
                If jiPageFrom.Equals(0) Then        '取得開始がまだの場合

                    'ページ開始の判断
                    If zaiGtMotocho.JiKamokuCodeFrom.ToString.PadRight(4) < preShowKamokuCode.ToString.PadRight(4) Then
                        ' 前の画面の科目IDが開始より多かったらデータを取得
                        jiPageFrom = 1
                    ElseIf zaiGtMotochoLogic.SyoriKbn = 1 Then
                        '科目の場合
                        If preShowKamokuCode = zaiGtMotocho.JiKamokuCodeFrom Then
                            ' 前の画面が始まる科目の場合
                            If zaiGtMotocho.JiPageFrom <= jiPageTo Then
                                ' データを取得
                                jiPageFrom = 1
                            End If
                        End If
                    ElseIf zaiGtMotochoLogic.SyoriKbn = 2 Then
                        '補助科目の場合
                        If zaiGtMotocho.JiPageFrom <= jiPageTo AndAlso jiPageTo <= zaiGtMotocho.JiPageTo Then
                            ' データを取得
                            jiPageFrom = 1
                        End If
                    End If
                End If

                'ページ終了の判断
                If jiPageFrom = 1 AndAlso zaiGtMotocho.JiPageTo <> 0 Then
                    ' Codes are compared as text padded to four characters, not as numbers.
                    ' Example: JiKamokuCodeTo 52 against current 110 compares "52  " with "110 ";
                    ' "1" sorts before "5", so 110 does not end the range.
                    If zaiGtMotocho.JiKamokuCodeTo.ToString.PadRight(4) < preShowKamokuCode.ToString.PadRight(4) Then
                        ' 前の画面の科目IDが終了より多かったら終了
                        jiPageFrom = 2
                    ElseIf zaiGtMotochoLogic.SyoriKbn = 1 Then
                        '科目の場合
                        If preShowKamokuCode = zaiGtMotocho.JiKamokuCodeTo Then
                            ' 前の画面が終わる科目の場合
                            If zaiGtMotocho.JiPageTo < jiPageTo Then
                                ' データを取得しない
                                jiPageFrom = 2
                            End If
                        End If
                    ElseIf zaiGtMotochoLogic.SyoriKbn = 2 Then
                        '補助科目の場合
                        If zaiGtMotocho.JiPageTo < jiPageTo Then
                            ' データを取得しない
                            jiPageFrom = 0
                        End If
                    End If
                End If
            End If

            ' Key and page are written on the input row before any hide decision, so rows that are
            ' not copied still carry both.
            preMotocho.MotochoSortKey = juni

            preMotocho.Page = jiPageTo

            ' The balance is reseeded from a Syubetsu 1 row even when that row is hidden below, so
            ' the following amount rows continue from its amounts.
            If preMotocho.Syubetsu = 1 Then ' 残高レコード
                If kamokuTaishakuKbn.Equals("0") Then
                    zandaka = preMotocho.MotoKariKingaku - preMotocho.MotoKashiKingaku
                Else
                    zandaka = preMotocho.MotoKashiKingaku - preMotocho.MotoKariKingaku
                End If

                ' With MotoRuikeiKbn off, only the first Syubetsu 1 row after a group change is
                ' shown. A month change leaves firstSyubetsuData False, so the next month's
                ' Syubetsu 1 row is hidden.
                If Not zaiGtMotochoLogic.MotoRuikeiKbn Then
                    '累計表示でない場合
                    If firstSyubetsuData Then
                        firstSyubetsuData = False
                    Else
                        dateChangeFlg = True
                    End If
                End If
            End If

            ' AndAlso binds tighter than OrElse, so amount rows are Syubetsu 10 to 19 plus 21, 22
            ' and 27. Example with kamokuTaishakuKbn "0": a balance of 1000 and a row with 300 and
            ' 0 give 1300, and the page sums grow by 300 and 0.
            If preMotocho.Syubetsu > 9 AndAlso preMotocho.Syubetsu < 20 OrElse preMotocho.Syubetsu = 21 OrElse preMotocho.Syubetsu = 22 OrElse preMotocho.Syubetsu = 27 Then
                totalMotoKariKingaku += preMotocho.MotoKariKingaku
                totalMotoKashiKingaku += preMotocho.MotoKashiKingaku

                If kamokuTaishakuKbn.Equals("0") Then
                    zandaka = zandaka + (preMotocho.MotoKariKingaku - preMotocho.MotoKashiKingaku)
                Else
                    zandaka = zandaka + (preMotocho.MotoKashiKingaku - preMotocho.MotoKariKingaku)
                End If
            End If

            ' 現レコードが最後でない場合
            If i <> (motochoCount - 1) AndAlso Not dateChangeFlg Then

                Select Case zaiGtMotochoLogic.SyoriKbn
                    Case 1
                        ' The previous group key is compared, not the current row's fields,
                        ' because the key is reloaded only after a break.
                        If nextMotocho.JiKamokuCode <> preShowKamokuCode Then
                            changeCompareCol3 = 1
                        ElseIf nextMotocho.Tsukisuu <> motoTsukisuu Then
                            ' Moving from posting rows to summary rows above 20 (other than 27) is
                            ' not a month break, even when Tsukisuu differs; motoTsukisuu moves on to
                            ' the next row's month.
                            If preMotocho.Syubetsu < 20 OrElse preMotocho.Syubetsu = 27 Then
                                If 20 < nextMotocho.Syubetsu AndAlso Not nextMotocho.Syubetsu = 27 Then
                                    changeCompareCol3 = 0
                                    motoTsukisuu = nextMotocho.Tsukisuu
                                Else
                                    changeCompareCol3 = 2
                                End If
                            Else
                                changeCompareCol3 = 2
                            End If
                        Else
                            changeCompareCol3 = 0
                        End If

                    Case 2
                        If nextMotocho.JiKamokuCode <> preShowKamokuCode OrElse nextMotocho.JiHojoCode <> preShowHojoCode Then
                            changeCompareCol3 = 1
                        ElseIf nextMotocho.Tsukisuu <> motoTsukisuu Then
                            ' Unlike SyoriKbn 1, there is no case for Syubetsu 27 here or in
                            ' SyoriKbn 3 and 4. A Tsukisuu change after a 27 row is always break
                            ' 2, while a change from a row below 20 into a 27 row is no break.
                            If preMotocho.Syubetsu < 20 AndAlso 20 < nextMotocho.Syubetsu Then
                                changeCompareCol3 = 0
                                motoTsukisuu = nextMotocho.Tsukisuu
                            Else
                                changeCompareCol3 = 2
                            End If
                        Else
                            changeCompareCol3 = 0
                        End If


                    Case 3
                        If nextMotocho.JiBumonCode <> preShowBumonCode OrElse nextMotocho.JiKamokuCode <> preShowKamokuCode Then
                            changeCompareCol3 = 1
                        ElseIf nextMotocho.Tsukisuu <> motoTsukisuu Then
                            If preMotocho.Syubetsu < 20 AndAlso 20 < nextMotocho.Syubetsu Then
                                changeCompareCol3 = 0
                                motoTsukisuu = nextMotocho.Tsukisuu
                            Else
                                changeCompareCol3 = 2
                            End If
                        Else
                            changeCompareCol3 = 0
                        End If

                    Case 4
                        If nextMotocho.JiBumonCode <> preShowBumonCode OrElse nextMotocho.JiKamokuCode <> preShowKamokuCode OrElse nextMotocho.JiHojoCode <> preShowHojoCode Then
                            changeCompareCol3 = 1
                        ElseIf nextMotocho.Tsukisuu <> motoTsukisuu Then
                            If preMotocho.Syubetsu < 20 AndAlso 20 < nextMotocho.Syubetsu Then
                                changeCompareCol3 = 0
                                motoTsukisuu = nextMotocho.Tsukisuu
                            Else
                                changeCompareCol3 = 2
                            End If
                        Else
                            changeCompareCol3 = 0
                        End If
                End Select


                ' ページ行数を考慮
                If changeCompareCol3 = 0 AndAlso (outputKbn = 2 OrElse outputKbn = 3) Then
                    Select Case zaiGtMotochoLogic.SyoriKbn
                        Case 1
                            If pageKeikaGyo = pageGyosuu - 1 Then
                                If Not (preMotocho.Syubetsu >= 20 AndAlso preMotocho.Syubetsu <> 27) Or (preMotocho.Syubetsu = 28) Then
                                    If nextMotocho.Syubetsu <> 29 Then
                                        changeCompareCol3 = 3
                                    End If
                                End If
                            End If

                            ' In the KessanTsuki month the break comes one line earlier, at
                            ' pageGyosuu - 2, when the next row is Syubetsu 21 to 26 or above 29.
                            ' The three tests are checked in turn, and each can only set 3.
                            If motoTsukisuu = KessanTsuki AndAlso pageKeikaGyo = pageGyosuu - 2 Then
                                If preMotocho.Syubetsu < 20 OrElse preMotocho.Syubetsu = 27 OrElse (preMotocho.Syubetsu = 28) Then
                                    If nextMotocho.Syubetsu > 20 Then
                                        If nextMotocho.Syubetsu < 27 OrElse nextMotocho.Syubetsu > 29 Then
                                            changeCompareCol3 = 3
                                        End If
                                    End If
                                End If
                            End If

                            If motoTsukisuu = KessanTsuki AndAlso pageKeikaGyo = pageGyosuu - 1 Then
                                If preMotocho.Syubetsu = 20 Then
                                    If nextMotocho.Syubetsu <> 30 Then
                                        changeCompareCol3 = 3
                                    End If
                                End If
                            End If

                        ' SyoriKbn 2 looks only at the current row. SyoriKbn 3 and 4 also need the
                        ' next row below 20, so for them a page never breaks before a row of 20 or
                        ' above.
                        Case 2
                            If pageKeikaGyo = pageGyosuu - 1 Then
                                If preMotocho.Syubetsu < 20 Then
                                    changeCompareCol3 = 3
                                End If
                            End If

                        Case 3
                            If pageKeikaGyo = pageGyosuu - 1 Then
                                If preMotocho.Syubetsu < 20 AndAlso nextMotocho.Syubetsu < 20 Then
                                    changeCompareCol3 = 3
                                End If
                            End If
                        Case 4
                            If pageKeikaGyo = pageGyosuu - 1 Then
                                If preMotocho.Syubetsu < 20 AndAlso nextMotocho.Syubetsu < 20 Then
                                    changeCompareCol3 = 3
                                End If
                            End If
                    End Select

                End If


                ' A row gets no balance when the next row has the same DenpyoDate, stays in the
                ' same group and month, and is an amount row below 20 or 27. Only the last row of
                ' each date then shows a balance; for example, three rows on one date show it only
                ' on the third.
                If preMotocho.DenpyoDate = nextMotocho.DenpyoDate AndAlso (changeCompareCol3 = 0 OrElse changeCompareCol3 = 3) AndAlso _
                   (preMotocho.Syubetsu > 9 AndAlso preMotocho.Syubetsu < 20 AndAlso Not preMotocho.Syubetsu = KessanTsuki OrElse preMotocho.Syubetsu = 27) AndAlso _
                   (nextMotocho.Syubetsu < 20 OrElse nextMotocho.Syubetsu = 27) Then
                    preMotocho.SetZandakaNull()
                ElseIf preMotocho.Syubetsu < 20 AndAlso Not preMotocho.Syubetsu = KessanTsuki AndAlso Not preMotocho.Syubetsu = 14 OrElse preMotocho.Syubetsu = 21 OrElse preMotocho.Syubetsu = 22 Then
                    ' Otherwise the running balance is written for Syubetsu below 20, except 14
                    ' and the KessanTsuki value, and for 21 and 22. Other rows keep the Zandaka
                    ' they arrived with.
                    preMotocho.Zandaka = zandaka
                End If

                '2回目以降の「 〃 」にする処理
                If pageKeikaGyo > 1 AndAlso i > 0 AndAlso preMotocho.Syubetsu < 29 AndAlso preMotocho.MotoMMDD <> "" AndAlso preMotocho.DenpyoDate = preMotocho2.DenpyoDate Then
                    If (preMotocho2.Syubetsu > 1 AndAlso preMotocho2.Syubetsu < 20) OrElse (preMotocho2.Syubetsu > 20 AndAlso preMotocho2.Syubetsu < 29) Then
                        If Not changeCompareCol1 = 3 Then
                            preMotocho.MotoMMDD = "〃"
                        End If
                    End If
                End If

                If changeCompareCol3 = 1 OrElse changeCompareCol3 = 2 Then
                    ' 60 keeps the total row on the current page. 71 is used when the page must
                    ' end after it, which resets the line count and moves the page number below.
                    changeCompareCol2 = 60
                    If changeCompareCol3 = 1 Then
                        '科目・補助・部門が一致しない場合
                        changeCompareCol2 = 71
                    ElseIf changeCompareCol3 = 2 Then
                        '月が変わる場合
                        Select Case zaiGtMotochoLogic.SyoriKbn
                            Case 1, 2
                                If nextMotocho.Syubetsu < 10 Then
                                    If Not pageKeikaGyo < pageGyosuu - 4 Then
                                        changeCompareCol2 = 71
                                    ElseIf zaiGtMotochoLogic.MotoChangePageMonthlyKbn Then
                                        '月計変わり
                                        changeCompareCol2 = 71
                                    End If
                                ElseIf pageKeikaGyo >= pageGyosuu - 3 OrElse zaiGtMotochoLogic.MotoChangePageMonthlyKbn Then
                                    changeCompareCol2 = 71
                                End If
                            Case 3, 4
                                If nextMotocho.Syubetsu < 1 Then
                                    If pageKeikaGyo >= pageGyosuu - 3 OrElse zaiGtMotochoLogic.MotoChangePageMonthlyKbn Then
                                        changeCompareCol2 = 71
                                    End If
                                Else
                                    If pageKeikaGyo >= pageGyosuu - 2 OrElse zaiGtMotochoLogic.MotoChangePageMonthlyKbn Then
                                        changeCompareCol2 = 71
                                    End If
                                End If

                            Case Else

                        End Select

                    End If

                    '月計印字レコード作成
                    juni += 1

                    ' Total rows are written only inside the output range and never after a
                    ' Syubetsu 80 row. Their amounts and balance are left as DBNull.
                    If 80 <> preMotocho.Syubetsu AndAlso jiPageFrom = 1 Then
                        motochoTable.Syubetsu = changeCompareCol2
                        motochoTable.DenpyoDate = preMotocho.DenpyoDate
                        motochoTable.Tsukisuu = motoTsukisuu
                        motochoTable.JiKamokuNaibuID = preShowKamokuNaibuID
                        motochoTable.JiHojoNaibuID = preShowHojoNaibuID
                        motochoTable.JiBumonNaibuID = preShowBumonNaibuID
                        motochoTable.AiteKamokuNaibuID = 0
                        motochoTable.AiteHojoNaibuID = 0
                        motochoTable.AiteBumonNaibuID = 0
                        motochoTable.KariKingaku = System.DBNull.Value
                        motochoTable.KashiKingaku = System.DBNull.Value
                        motochoTable.Zandaka = System.DBNull.Value
                        motochoTable.Tekiyo = ""
                        motochoTable.MotochoSortKey = juni
                        motochoTable.DateChangeFlg = 0
                        motochoTable.AnMatchKbn = ""
                        motochoTable.Page = jiPageTo
                        motochoTable.TekiyoMotochoNo = 0

                        ' The returned table replaces motochoResult, so later inserts and
                        ' ImportRow calls go to whatever table MeisaiDataOutput hands back.
                        motochoResult = MeisaiDataOutput(userContext, zaiGtMotochoLogic, motochoTable, motochoResult)
                    End If

                    'ページ計作業用の初期化
                    totalMotoKariKingaku = 0
                    ' The page sums restart after every group or month total, whether or not that
                    ' total row was written.
                    totalMotoKashiKingaku = 0

                    If changeCompareCol2 = 60 Then
                        '現行数（行数）
                        pageKeikaGyo += 1
                    ElseIf changeCompareCol2 = 71 Then
                        'ページ行数のリセット
                        pageKeikaGyo = 0
                    End If

                    ' New page number after a page-ending total: a group change restarts at 1. A
                    ' month change with MotoChangePageMonthlyKbn follows MotoPageRenbanKbn, and
                    ' any value other than "1" or "0" leaves the number unchanged. Without that
                    ' flag, the number goes up by one.
                    If changeCompareCol2 = 71 Then
                        If changeCompareCol3 = 1 Then
                            '科目・補助・部門が一致しない場合
                            jiPageTo = 1
                        ElseIf changeCompareCol3 = 2 Then
                            '月が変わる場合
                            If zaiGtMotochoLogic.MotoChangePageMonthlyKbn Then
                                If zaiGtMotochoLogic.MotoPageRenbanKbn.Equals("1") Then
                                    ' 1:月次切替時にページをリセットする
                                    jiPageTo = 1
                                ElseIf zaiGtMotochoLogic.MotoPageRenbanKbn.Equals("0") Then
                                    ' 0:月次切替時にページを継続する
                                    jiPageTo += 1
                                End If
                            Else
                                ' Always true here, since this is the Else of the same flag, so a
                                ' month change that ends the page only by line count adds one
                                ' page.
                                If Not zaiGtMotochoLogic.MotoChangePageMonthlyKbn Then '月計時ページ変わりにチェックがついていない場合
                                    jiPageTo += 1
                                End If
                            End If

                        End If
                    End If
                End If

                ' Carry-forward break: juni is used once for the 81 row on the old page and once
                ' more for the 99 row on the new page, whether or not they are written; then
                ' jiPageTo moves on.
                If changeCompareCol3.Equals(3) Then
                    juni += 1
                    If jiPageFrom.Equals(1) Then
                        ' 次頁繰り越しレコードの作成

                        motochoTable.Syubetsu = 81
                        motochoTable.DenpyoDate = preMotocho.DenpyoDate
                        motochoTable.Tsukisuu = motoTsukisuu
                        motochoTable.JiKamokuNaibuID = preShowKamokuNaibuID
                        motochoTable.JiHojoNaibuID = preShowHojoNaibuID
                        motochoTable.JiBumonNaibuID = preShowBumonNaibuID
                        motochoTable.AiteKamokuNaibuID = 0
                        motochoTable.AiteHojoNaibuID = 0
                        motochoTable.AiteBumonNaibuID = 0
                        ' Zero sums become DBNull. Nonzero sums cover the rows since the last
                        ' total row, not since the start of the page.
                        If totalMotoKariKingaku <> 0 Then
                            motochoTable.KariKingaku = totalMotoKariKingaku
                        Else
                            motochoTable.KariKingaku = System.DBNull.Value
                        End If
                        If totalMotoKashiKingaku <> 0 Then
                            motochoTable.KashiKingaku = totalMotoKashiKingaku
                        Else
                            motochoTable.KashiKingaku = System.DBNull.Value
                        End If
                        motochoTable.Zandaka = System.DBNull.Value
                        motochoTable.Tekiyo = TekiyoJipageKurikoshi
                        motochoTable.MotochoSortKey = juni
                        motochoTable.DateChangeFlg = 0
                        motochoTable.AnMatchKbn = ""
                        ' The 81 row gets the old page number, because jiPageTo is advanced only
                        ' after it.
                        motochoTable.Page = jiPageTo
                        motochoTable.TekiyoMotochoNo = 0

                        motochoResult = MeisaiDataOutput(userContext, zaiGtMotochoLogic, motochoTable, motochoResult)
                    End If
                    juni += 1
                    ' The range test below repeats the one at the top of the loop, now for the new
                    ' page, so the 99 row follows the range of the page it opens.
                    jiPageTo += 1

                    'ページの出力範囲判断
                    tmpPageFrom = jiPageFrom

                    'ページ開始の判断
                    If zaiGtMotochoLogic.SyoriKbn < 3 AndAlso tmpPageFrom = 0 Then
                        ' Same text-based code comparison as above, on the current group key,
                        ' since the key is reloaded only after break 1 or 2.
                        If zaiGtMotocho.JiKamokuCodeFrom.ToString.PadRight(4) < preShowKamokuCode.ToString.PadRight(4) Then
                            ' 前の画面の科目IDが開始より多かったらデータを取得
                            tmpPageFrom = 1
                        ElseIf zaiGtMotochoLogic.SyoriKbn = 1 Then
                            '科目の場合
                            If preShowKamokuCode = zaiGtMotocho.JiKamokuCodeFrom Then
                                ' 前の画面が始まる科目の場合
                                If zaiGtMotocho.JiPageFrom <= jiPageTo Then
                                    ' データを取得
                                    tmpPageFrom = 1
                                End If
                            End If
                        ElseIf zaiGtMotochoLogic.SyoriKbn = 2 Then
                            '補助科目の場合
                            If zaiGtMotocho.JiPageFrom <= jiPageTo AndAlso jiPageTo <= zaiGtMotocho.JiPageTo Then
                                ' データを取得
                                tmpPageFrom = 1
                            End If
                        End If
                    End If

                    'ページ終了の判断
                    If zaiGtMotochoLogic.SyoriKbn < 3 AndAlso tmpPageFrom = 1 AndAlso 0 <> zaiGtMotocho.JiPageTo Then
                        If zaiGtMotocho.JiKamokuCodeTo.ToString.PadRight(4) < preShowKamokuCode.ToString.PadRight(4) Then
                            ' 前の画面の科目IDが終了より多かったら終了
                            tmpPageFrom = 2
                        ElseIf zaiGtMotochoLogic.SyoriKbn = 1 Then
                            '科目の場合
                            If preShowKamokuCode = zaiGtMotocho.JiKamokuCodeTo Then
                                ' 前の画面が終わる科目の場合
                                If zaiGtMotocho.JiPageTo < jiPageTo Then
                                    ' データを取得しない
                                    tmpPageFrom = 2
                                End If
                            End If
                        ElseIf zaiGtMotochoLogic.SyoriKbn = 2 Then
                            '補助科目の場合
                            If zaiGtMotocho.JiPageTo < jiPageTo Then

                                ' データを取得しない
                                tmpPageFrom = 0
                            End If
                        End If
                    End If


                    ' The 99 row carries the same sums as the 81 row and is stamped with the new
                    ' page number.
                    If tmpPageFrom.Equals(1) Then
                        ' 前頁繰り越しレコードの作成

                        motochoTable.Syubetsu = 99
                        motochoTable.DenpyoDate = preMotocho.DenpyoDate
                        motochoTable.Tsukisuu = motoTsukisuu
                        motochoTable.JiKamokuNaibuID = preShowKamokuNaibuID
                        motochoTable.JiHojoNaibuID = preShowHojoNaibuID
                        motochoTable.JiBumonNaibuID = preShowBumonNaibuID
                        motochoTable.AiteKamokuNaibuID = 0
                        motochoTable.AiteHojoNaibuID = 0
                        motochoTable.AiteBumonNaibuID = 0
                        If totalMotoKariKingaku <> 0 Then
                            motochoTable.KariKingaku = totalMotoKariKingaku
                        Else
                            motochoTable.KariKingaku = System.DBNull.Value
                        End If
                        If totalMotoKashiKingaku <> 0 Then
                            motochoTable.KashiKingaku = totalMotoKashiKingaku
                        Else
                            motochoTable.KashiKingaku = System.DBNull.Value
                        End If
                        motochoTable.Zandaka = System.DBNull.Value
                        motochoTable.Tekiyo = TekiyoZenpageKurikoshi
                        motochoTable.MotochoSortKey = juni
                        motochoTable.DateChangeFlg = 0
                        motochoTable.AnMatchKbn = ""
                        motochoTable.Page = jiPageTo
                        motochoTable.TekiyoMotochoNo = 0

                        motochoResult = MeisaiDataOutput(userContext, zaiGtMotochoLogic, motochoTable, motochoResult)

                    End If
                    pageKeikaGyo = 1
                End If
            End If

            ' A hidden row takes no page line.
            If Not dateChangeFlg Then
                pageKeikaGyo += 1
            End If

            ' Every input row uses up a sort key, whether hidden or not.
            juni += 1

            If jiPageFrom.Equals(1) AndAlso Not dateChangeFlg Then
                ' ImportRow copies the stamped row into the output table. Rows outside the range
                ' and hidden rows are dropped.
                motochoResult.C_ZaiMotochoResult.ImportRow(preMotocho)
                i += 1
            Else
                i += 1
                ' The hide flag covers only one row.
                dateChangeFlg = False
            End If

            ' 科目・補助・部門または月が変わった場合、次データの値を取得
            If changeCompareCol3 = 1 OrElse changeCompareCol3 = 2 Then
                ' i already points at the next row here. Break 1 or 2 is set only when the current
                ' row was not the last, so the index is in range.
                Select Case zaiGtMotochoLogic.SyoriKbn
                    Case 1
                        preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                        preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                        ' Tsukisuu is reloaded too, so the month compared next is the new row's.
                        motoTsukisuu = cZaiMotochoResult.C_ZaiMotochoResult(i).Tsukisuu
                    Case 2
                        preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                        preShowHojoCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoCode
                        preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                        preShowHojoNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoNaibuID
                        motoTsukisuu = cZaiMotochoResult.C_ZaiMotochoResult(i).Tsukisuu
                    Case 3
                        preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                        preShowBumonCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonCode
                        preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                        preShowBumonNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonNaibuID
                        motoTsukisuu = cZaiMotochoResult.C_ZaiMotochoResult(i).Tsukisuu
                    Case 4
                        preShowKamokuCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuCode
                        preShowHojoCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoCode
                        preShowBumonCode = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonCode
                        preShowKamokuNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiKamokuNaibuID
                        preShowHojoNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiHojoNaibuID
                        preShowBumonNaibuID = cZaiMotochoResult.C_ZaiMotochoResult(i).JiBumonNaibuID
                        motoTsukisuu = cZaiMotochoResult.C_ZaiMotochoResult(i).Tsukisuu
                End Select
                ' Fetched again even on a month break, where the key itself is unchanged.
                kamokuTaishakuKbn = Me.GetKamokuSpecificInfo(userContext, zaiGtMotochoLogic, preShowKamokuNaibuID, 0, "", Zai.Fw.Data.ZaiKanjoKamokuData.KariKashiKbnType)
                ' A group change clears the balance and lets the group's first Syubetsu 1 row
                ' show. With MotoRuikeiKbn off, a month change hides the next month's Syubetsu 1
                ' row.
                If changeCompareCol3 = 1 Then
                    zandaka = 0
                    firstSyubetsuData = True
                ElseIf changeCompareCol3 = 2 Then
                    firstSyubetsuData = False
                End If
            End If

            ' Kept so that the next row's ditto test can tell it starts a page after a
            ' carry-forward break.
            changeCompareCol1 = changeCompareCol3
            changeCompareCol3 = 0
        Loop

        motochoTable = Nothing

        ' Holds only the copied and inserted rows. The input table keeps every row, each with its
        ' stamped key and page.
        Return motochoResult
    End Function

End Class
