' Loads per-account balance data and draws it into two ElTabelle sheets on this form: a
' single-period sheet (shtKamokuZandakaTsuki) and a twelve-month sheet (shtKamokuZandakaRengetsu).
' Both draw methods read the form field cKamokuZandakaData, so CreateCZaiKamokuZandakaData must
' run before either of them. DrawTsuki sets the month headers and enables or disables month
' columns of the monthly sheet. DrawKamokuZandakaRengetsu writes only into columns that are still
' enabled, so headers for the current period must be drawn first. The form field sheetDataPattern
' decides whether occurrence amounts or balances are shown and for which month.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class frmZaiMsZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "メンバー"
#End Region

#Region "データ描画"
    ''' <summary>
    ''' 指定された期間区分に紐付く月数マスター（C_ZaiTsukisu）テーブルに存在する行数分、
    ''' 月数名を表示する列のヘッダー部に描画する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawTsuki()
        'リクエストパラメータ取得
        Dim kiKbn As Integer = DirectCast(cboKiKbn.SelectedItem.Value, Integer)
        ' The month-count rows are kept in the form field tsukisuData, so other code on the form
        ' sees the data for the period last drawn.
        Dim gw As New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        '期間マスターを取得
        tsukisuData = gw.GetTsukiInfo(Me.UserContext, kiKbn)
        ' Each row maps its Tsukisu to sheet column Tsukisu - 1 + 3, so month 1 lands in column 3
        ' and month 12 in column 14, after the code, name and opening-balance columns.
        For i As Integer = 0 To tsukisuData.C_ZaiTsukisu.Count - 1
            With tsukisuData.C_ZaiTsukisu(i)
                ' Rows of another period category, or with Tsukisu not below KessanTsuki, are
                ' skipped, and those columns keep whatever header and state they already had.
                If (.KiKbn.Equals(kiKbn) AndAlso .Tsukisu < KessanTsuki) Then
                    If (Not .YukoKbn) Then
                        '無効な月の場合、ヘッダーを空にして列を使用不可にする。
                        shtKamokuZandakaRengetsu.ColumnHeaders(((.Tsukisu - 1) + 3), 0).Caption = String.Empty
                        ' Disabled columns are skipped later when the monthly sheet is filled, so
                        ' they stay blank.
                        shtKamokuZandakaRengetsu.Columns(.Tsukisu - 1 + 3).Enabled = False
                        shtKamokuZandakaRengetsu.Columns(.Tsukisu - 1 + 3).Lock = True
                    Else
                        ' The caption is the row's Tsuki value followed by 月, so Tsuki 4 gives
                        ' "4月".
                        shtKamokuZandakaRengetsu.ColumnHeaders(.Tsukisu - 1 + 3, 0).Caption = .Tsuki.ToString & "月"
                        ' Re-enabling is needed because an earlier call for another period may
                        ' have disabled this column.
                        shtKamokuZandakaRengetsu.Columns(.Tsukisu - 1 + 3).Enabled = True
                        shtKamokuZandakaRengetsu.Columns(.Tsukisu - 1 + 3).Lock = False
                    End If
                End If
            End With
        Next

    End Sub

    ''' <summary>
    ''' 科目残高情報を作成します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CreateCZaiKamokuZandakaData()

        'リクエストパラメータ取得
        Dim kiKbn As Integer = DirectCast(cboKiKbn.SelectedItem.Value, Integer)

        '科目残高情報を作成します。
        Dim gw As New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaLogicGW
        ' The returned table replaces cKamokuZandakaData, which sets the row count and values of
        ' both sheets.
        cKamokuZandakaData = gw.CreateKanjoAndHojoZandakaTable(Me.UserContext, kiKbn)
    End Sub

    ''' <summary>
    ''' 科目別（月別推移）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawKamokuZandakaTsuki()

        '経過月が指定されていない場合は描画しない
        If optInputMethod1.Checked AndAlso _
            IsNothing(NullReplace.NStr(uclKeikaTsuki.Value)) = True Then
            ' When input method 1 is selected and the elapsed-month value comes back as Nothing
            ' from NullReplace.NStr, the sheet is left as it was.
            Exit Sub
        End If

        With shtKamokuZandakaTsuki
            ' Repainting is suspended during the bulk writes and turned back on at the end of the
            ' method.
            .Redraw = False

            '読み取り専用モード
            .ViewMode = GrapeCity.Win.ElTabelle.ViewMode.ReadOnly

            '編集可能にする。
            '(Tabキー処理の抑止フラグON)
            dgdKamokuZandakaTsuki.ProcessTabKey = True
            dgdKamokuZandakaTsuki.Enabled = True

            '隠していた行を表示する。
            .Rows(0).Hidden = False

            'シートの行数を設定
            .MaxRows = cKamokuZandakaData.C_ZaiKamokuZandaka.Count

            '明細行設定
            shtKamokuZandakaTsuki.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, shtKamokuZandakaTsuki.MaxColumns - 1, shtKamokuZandakaTsuki.MaxRows - 1, GrapeCity.Win.ElTabelle.RangeStyle.Individual), GrapeCity.Win.ElTabelle.DataTransferMode.DataOnly)

            'セル初期化
            shtKamokuZandakaTsuki.Controller.InitCell()

            '期首残高を入力できない行（空欄）の件数
            Dim MeisaiCnt As Integer = 0
            '明細行数分処理を行う
            For i As Integer = 0 To cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1
                ' Data row i is always written to sheet row i, so hidden rows still take up their
                ' index and SetColor(i) matches the right record.
                With cKamokuZandakaData.C_ZaiKamokuZandaka.Item(i)

                    '科目代表行の場合、科目コード、科目名を描画する
                    If (.IsHojoCodeNull) Then

                        ' An account-level row has no HojoCode and shows the account code alone; a
                        ' sub-account row shows "KamokuCode-HojoCode".
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i), .KamokuCode, False, False, "オーバーフローが発生しました。")
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(1, i), .KamokuHyojiName, False, False, "オーバーフローが発生しました。")

                    Else

                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i), .KamokuCode & "-" & .HojoCode, False, False, "オーバーフローが発生しました。")
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(1, i), .HojoHyojiName, False, False, "オーバーフローが発生しました。")

                        '補助年度内一致が0かつ補助使用区分がTrue  スペース補助使用区分がTrueの場合はそのまま表示する
                        If .HojoNaibuID = 0 AndAlso _
                            .HojoShiyoKbn AndAlso _
                            Not .SpaceHojoShiyoKbn Then
                            ' The row is only hidden, not removed, so its data still goes into the
                            ' totals computed below.
                            shtKamokuZandakaTsuki.Rows(i).Hidden = True
                        End If
                    End If

                    ' Pattern 1 fills only the opening balance (column 4) and the final balance
                    ' (column 7), both with KishuZandaka; columns 2, 3, 5 and 6 stay cleared.
                    If sheetDataPattern = 1 Then '月数の場合

                        '「期首残高」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, i), .KishuZandaka, False, False, "オーバーフローが発生しました。")

                        'どの処理モードでもシートには描画する為「最終残高」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, i), .KishuZandaka, False, False, "オーバーフローが発生しました。")

                        ' For a P-class row the opening-balance cell is greyed and locked, and
                        ' MeisaiCnt counts these rows for the Enter-key rule below.
                        If .BSPLKbn.Equals("P") Then
                            'BSPL区分がPの新規行の場合
                            shtKamokuZandakaTsuki.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(4, i), SystemColors.Control)
                            shtKamokuZandakaTsuki.Item(4, i).Lock = True
                            '空欄数をカウントする。
                            MeisaiCnt = MeisaiCnt + 1
                        End If

                    ElseIf sheetDataPattern = 2 Then  '年月指定の場合

                        'スプレッドに新データを設定する。
                        '    発生額（借方）
                        '   ①入力開始月数－1　の発生額（借方）
                        '    発生額（貸方）
                        '   ①入力開始月数－1　の発生額（貸方）
                        '    残高
                        '   ①入力開始月数－1の残高
                        '    最終残高
                        '   ①入力開始月数－1の残高

                        '「借方発生額」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, i), .Item("KarikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                        ' Subtraction binds tighter than &, so with shiwakeInputKaishiTsukisu = 4
                        ' the field read is KarikataHasseiGaku3. Columns 2 and 5 get the same
                        ' debit value, 3 and 6 the same credit value, and 4 and 7 the same
                        ' balance.
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(5, i), .Item("KarikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                        '「貸方発生額」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3, i), .Item("KashikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(6, i), .Item("KashikataHasseiGaku" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")

                        '「前期残高」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, i), .Item("Zandaka" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                        ' 「決算最終残高」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, i), .Item("Zandaka" & shiwakeInputKaishiTsukisu - 1), False, False, "オーバーフローが発生しました。")
                    ElseIf sheetDataPattern = 3 Then
                        '「借方発生額」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, i), .Item("KarikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                        ' Pattern 3 uses the same column layout as pattern 2, but reads the month
                        ' that GetTsukisu returns for the elapsed-month input.
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(5, i), .Item("KarikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                        '「貸方発生額」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3, i), .Item("KashikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(6, i), .Item("KashikataHasseiGaku" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                        '「前期残高」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(4, i), .Item("Zandaka" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                        ' 「決算最終残高」列セル書き込み
                        shtKamokuZandakaTsuki.SetDBValue(New GrapeCity.Win.ElTabelle.Position(7, i), .Item("Zandaka" & GetTsukisu(uclKeikaTsuki.Value)), False, False, "オーバーフローが発生しました。")
                    End If

                    '補助科目行の場合、背景色設定処理を呼ぶ
                    If Not .IsHojoCodeNull Then
                        ' Only sub-account rows are coloured, after all their values are written.
                        SetColor(i)
                    End If

                End With
            Next

            '集計月数の取得
            '年度開始時かつ期首残高を計上する月を指定する入力方法の場合、0
            'それ以外の場合入力開始月数
            Dim gokeiTuki(0) As Integer
            ' The month passed to the totals calculation matches the month shown in the columns.
            ' Pattern 1 uses 0, pattern 2 the start month minus 1, and pattern 3 the elapsed
            ' month. Any other pattern leaves the array's default 0.
            If sheetDataPattern = 1 Then
                gokeiTuki(0) = 0
            ElseIf sheetDataPattern = 2 Then
                gokeiTuki(0) = shiwakeInputKaishiTsukisu - 1
            ElseIf sheetDataPattern = 3 Then
                gokeiTuki(0) = GetTsukisu(uclKeikaTsuki.Value)
            End If

            '会計期間内残高合計を算出する
            Dim gw As New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsZandakaKeiLogicGW
            'パラメータ設定
            Dim Zandaka As Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsZandakaKariKashiSumData() 'テーブル残高集約データ（ZaiMsZandakaKariKashiSumQuery）用クラス
            '残高合計の算出
            'パラメータ設定
            Zandaka = gw.KariKashiGokeiCalc(Me.UserContext, cKamokuZandakaData, gokeiTuki)
            '借方貸方合計
            txtKarikataTotalGaku.Value = DecimalUtil.CutDecimal(Zandaka(0).KarikataZandakaGakuSum, 9999999999999D, -9999999999999D)
            ' Only the first element of the result is used. Each total is passed through
            ' DecimalUtil.CutDecimal with bounds of plus and minus 9999999999999.
            txtKashikataTotalGaku.Value = DecimalUtil.CutDecimal(Zandaka(0).KashikataZandakaGakuSum, 9999999999999D, -9999999999999D)
            ' The difference is taken from the unclipped sums and is only then clipped to the same
            ' bounds.
            txtSagaku.Value = DecimalUtil.CutDecimal(Zandaka(0).KarikataZandakaGakuSum - Zandaka(0).KashikataZandakaGakuSum, 9999999999999D, -9999999999999D)

            'Enterで補助科目を超えて移動できるようにセットする
            Dim EnterImejdFlg As Boolean = False
            ' Enter moves focus past sub-accounts in two cases. For pattern 1 it does so only when
            ' every row is a locked P row, for example 5 rows with MeisaiCnt 5. For pattern 3 it
            ' always does. Pattern 2 and any other pattern leave it False.
            If sheetDataPattern = 1 Then
                '年度開始時かつ期首残高を計上する月を指定
                '空欄数と残高情報数が一致したらEnter移動するように設定
                If MeisaiCnt = cKamokuZandakaData.C_ZaiKamokuZandaka.Count Then
                    EnterImejdFlg = True
                End If
            ElseIf sheetDataPattern = 3 Then
                '年月指定の場合
                EnterImejdFlg = True
            End If

            'Enterで補助科目を超えて移動できるようにセットする
            shtKamokuZandakaTsuki.Controller.IsFocusMoveOnEnter = EnterImejdFlg

            .Redraw = True
            ' The account-code heading control is enabled only once the sheet is filled.
            uclAtamadashiKamokuCode.Enabled = True

        End With
    End Sub

    ''' <summary>
    ''' 月別
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DrawKamokuZandakaRengetsu()
        With shtKamokuZandakaRengetsu
            ' As with the single-period sheet, repainting is suspended until all rows are written.
            .Redraw = False

            '読み取り専用モード
            .ViewMode = GrapeCity.Win.ElTabelle.ViewMode.ReadOnly

            '隠していた行を表示する。
            .Rows(0).Hidden = False

            'シートの行数を設定
            .MaxRows = cKamokuZandakaData.C_ZaiKamokuZandaka.Count

            '明細行設定
            shtKamokuZandakaRengetsu.Clear(New GrapeCity.Win.ElTabelle.Range(0, 0, shtKamokuZandakaRengetsu.MaxColumns - 1, shtKamokuZandakaRengetsu.MaxRows - 1, GrapeCity.Win.ElTabelle.RangeStyle.Individual), GrapeCity.Win.ElTabelle.DataTransferMode.DataOnly)

            'シートに設定されている各月の金額、決算期の金額を退避
            ReDim rengetsuKishuZandakaTaihi(cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1)
            ' ReDim without Preserve discards values saved by an earlier draw. rengetsuDataTaihi
            ' holds 12 months by row count, and a row count of 0 gives empty arrays.
            ReDim rengetsuDataTaihi(11, cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1)
            ReDim rengetsuKessanTsukiTaihi(cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1)

            'セル初期化
            shtKamokuZandakaRengetsu.Controller.InitCell()

            '行数分処理を行う
            For i As Integer = 0 To cKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1
                ' Row i of the data is written to sheet row i and to index i of each saved-value
                ' array.
                With cKamokuZandakaData.C_ZaiKamokuZandaka.Item(i)
                    '科目代表行の場合、科目コード、科目名を描画する
                    If (.IsHojoCodeNull) Then
                        ' The code and name columns follow the same account and sub-account rule
                        ' as the single-period sheet.
                        shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i), .KamokuCode, False, False, "オーバーフローが発生しました。")
                        shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(1, i), .KamokuHyojiName, False, False, "オーバーフローが発生しました。")
                    Else
                        shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(0, i), .KamokuCode & "-" & .HojoCode, False, False, "オーバーフローが発生しました。")
                        shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(1, i), .HojoHyojiName, False, False, "オーバーフローが発生しました。")

                        '補助年度内一致が0かつ補助使用区分がTrue  スペース補助使用区分がTrueの場合はそのまま表示する
                        If .HojoNaibuID = 0 AndAlso .HojoShiyoKbn AndAlso Not .SpaceHojoShiyoKbn Then
                            ' A hidden row still has its values written and saved below.
                            shtKamokuZandakaRengetsu.Rows(i).Hidden = True
                        End If
                    End If

                    '期首残高
                    shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(2, i), .KishuZandaka, False, False, "オーバーフローが発生しました。")
                    ' The cell shows KishuZandaka, but the saved copy is taken from NKishuZandaka.
                    rengetsuKishuZandakaTaihi(i) = .NKishuZandaka

                    ' P-class rows get a greyed, locked opening-balance cell in column 2.
                    If .BSPLKbn.Equals("P") Then
                        'BSPL区分がPの新規行の場合
                        shtKamokuZandakaRengetsu.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(2, i), SystemColors.Control)
                        shtKamokuZandakaRengetsu.Item(2, i).Lock = True
                    End If

                    ' Patterns 1 and 3 show occurrence amounts, while patterns 2 and 4 show
                    ' balances. Any other pattern leaves columns 3 to 15 cleared.
                    If sheetDataPattern = 1 OrElse sheetDataPattern = 3 Then '月数の場合

                        '期中
                        For j As Integer = 0 To 11
                            '列が使用可能かを判定する
                            If shtKamokuZandakaRengetsu.Columns(3 + j).Enabled Then
                                ' Column 3 + j reads field number j + 1, so j = 0 fills column 3
                                ' from HasseiGaku1. Columns disabled by DrawTsuki are skipped, and
                                ' their saved slots keep the array default.
                                shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + j, i), .Item("HasseiGaku" & (j + 1)), False, False, "オーバーフローが発生しました。")
                                rengetsuDataTaihi(j, i) = .Item("HasseiGaku" & (j + 1))
                            End If
                        Next
                        'どの処理モードでもシートには描画する為、決算の発生額を描画
                        shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, i), .NHasseiGaku13, False, False, "オーバーフローが発生しました。")
                        ' Column 15 holds the settlement amount and is written whether or not it
                        ' is enabled.
                        rengetsuKessanTsukiTaihi(i) = .NHasseiGaku13
                    ElseIf sheetDataPattern = 2 OrElse sheetDataPattern = 4 Then  '年月指定の場合
                        For j As Integer = 0 To 11
                            '列が使用可能かを判定する
                            If shtKamokuZandakaRengetsu.Columns(3 + j).Enabled Then
                                ' The same column-to-field mapping is used, with Zandaka1 to
                                ' Zandaka12 in place of occurrence amounts.
                                shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(3 + j, i), .Item("Zandaka" & (j + 1)), False, False, "オーバーフローが発生しました。")
                                rengetsuDataTaihi(j, i) = .Item("Zandaka" & (j + 1))
                            End If
                        Next
                        ' The settlement column here shows NZandaka13, and that value is also kept
                        ' in rengetsuKessanTsukiTaihi.
                        shtKamokuZandakaRengetsu.SetDBValue(New GrapeCity.Win.ElTabelle.Position(15, i), .NZandaka13, False, False, "オーバーフローが発生しました。")
                        rengetsuKessanTsukiTaihi(i) = .NZandaka13
                    End If

                    '補助科目行の場合、背景色設定処理を呼ぶ
                    If Not .IsHojoCodeNull Then
                        ' Sub-account rows are coloured last, as on the single-period sheet.
                        SetColor(i)
                    End If
                End With
            Next

            '左上の表示位置を期首残高列に設定する
            shtKamokuZandakaRengetsu.TopLeft = New GrapeCity.Win.ElTabelle.Position(2, 0)

            .Redraw = True
            ' The heading control is re-enabled once the monthly sheet has been redrawn.
            uclAtamadashiKamokuCode.Enabled = True

        End With
    End Sub
#End Region

End Class
