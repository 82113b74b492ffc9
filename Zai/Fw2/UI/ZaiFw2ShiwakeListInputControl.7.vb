' Validates and stores the value of a journal-slip grid cell when editing of that cell ends, then
' refreshes whatever depends on it. The handler reads the active cell by its key and normalizes
' the entry, such as a code, a display name, a number or a date part. It writes the result into
' the bound row returned by GetDataRow(-1), and some cases write a canonical display value back
' into the cell. Follow-up work is handed to the control's other methods (SetStatus, SetKamoku,
' SetHojo, SetBumon, SetMRowValue, KingakuAreaControl, CalcShohizeigaku), and DuplicateCheckEvent
' is raised when a date part or the amount changes. Redrawing is suspended for the whole handler
' and restored in Finally, and some cases set e.Cancel and move ActiveCellKey to keep the user on
' a cell.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Library.StatusUtil
Imports Jalnorex.Ixvorio.Framework.Library.ValidateUtil

Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits ZaiFwUserControlBase

    ''' <summary>
    ''' セルの編集完了時の処理(基本セル用)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub dgdShiwakeDenpyo_LeaveEdit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdShiwakeDenpyo.LeaveEdit
        ' Any exception is reported to the user instead of propagating, and the Finally block
        ' turns redrawing back on even when a case leaves early through Exit Sub.
        Try

            ' The bound data row for the edited line; most cases below write their validated value
            ' into this row rather than trusting the grid cell.
            Dim dgdDataSource As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
            '再描画停止
            dgdShiwakeDenpyo.Redraw = False

            'データソースを取得
            dgdDataSource = GetDataRow(-1)

            ' Index of the active multi-row; -1 means no row is active.
            Dim r As Integer = dgdShiwakeDenpyo.ActiveMRowIndex

            ' Without an active row or a bound data row there is nothing to update, so the handler
            ' leaves; Finally still restores Redraw.
            If r = -1 OrElse dgdDataSource Is Nothing Then
                Exit Sub
            End If
            '値チェックと再表示を行う
            Select Case dgdShiwakeDenpyo.ActiveCellKey

                ' The import check box value is copied straight into the row as a Boolean.
                Case "ImportFlg" '取込

                    dgdDataSource.ImportFlg = CBool(dgdShiwakeDenpyo.ActiveCell.Value)

                ' The era can be typed either as a number or as its symbol; both are resolved to
                ' an era entry before anything is stored.
                Case "DenpyoEra" '伝票日付-和暦

                    Dim eraInfo As DateUtil.JapaneseEraInfo
                    ' A numeric entry is looked up by era number, and any other text is
                    ' upper-cased and looked up by symbol, so lower-case symbols are accepted too.
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Value) Then
                        eraInfo = GetEraInfoNumber(dgdShiwakeDenpyo.ActiveCell.Text)
                    Else
                        eraInfo = GetEraInfo(dgdShiwakeDenpyo.ActiveCell.Text.ToUpper)
                    End If

                    Dim denpyoEra As String = String.Empty      '伝票日付-和暦
                    Dim isClear As Boolean = False

                    ' An unrecognized era clears both the cell and the stored era.
                    If eraInfo Is Nothing Then
                        denpyoEra = String.Empty
                        dgdShiwakeDenpyo.ActiveCell.Value = String.Empty
                    Else
                        ' An era number of 0 is stored as an empty string, and the cell is
                        ' rewritten to show the era symbol whatever form was typed.
                        denpyoEra = If(eraInfo.EraNumber = 0, String.Empty, eraInfo.EraNumber.ToString)
                        dgdShiwakeDenpyo.ActiveCell.Value = eraInfo.Symbol
                    End If

                    '変更前と比較で伝票日付修正区分の変換を判断する
                    isClear = Not dgdDataSource.DenpyoEra = denpyoEra

                    '伝票日付-和暦
                    dgdDataSource.DenpyoEra = denpyoEra

                    ' 背景色 + アイコン の設定
                    Dim ds As ZaiFwSeikyuKbnData = Nothing

                    ' SetStatus receives whether the era actually changed, plus the seikyu data
                    ' for the debit and credit sides; a side whose SeikyuKbn is not in
                    ' seikyuKbnList gets a new empty ZaiFwSeikyuKbnData. Each If evaluates its own
                    ' TryGetValue before ds is reused, so the two arguments can differ.
                    SetStatus(r, dgdDataSource, isClear, False, Nothing, Nothing,
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KariSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()),
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KashiSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()))

                    ' The duplicate check under the "DenpyoDate" key is raised only when the
                    ' stored era differs from its previous value.
                    If isClear Then
                        RaiseEvent DuplicateCheckEvent("DenpyoDate", dgdDataSource)
                    End If


                ' Year part of the slip date; the same pattern is used for month and day.
                Case "DenpyoYear" '伝票日付-年

                    '伝票日付-年
                    Dim denpyoYear As Integer
                    ' Empty or non-numeric text is stored as 0.
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) Then
                        denpyoYear = CInt(dgdShiwakeDenpyo.ActiveCell.Text)
                    Else
                        denpyoYear = 0
                    End If

                    '変更前と比較で伝票日付修正区分の変換を判断する
                    Dim isClear As Boolean = Not dgdDataSource.DenpyoYear.Equals(denpyoYear)

                    '伝票日付-年
                    dgdDataSource.DenpyoYear = denpyoYear

                    ' 背景色 + アイコン の設定

                    Dim ds As ZaiFwSeikyuKbnData = Nothing
                    ' Status and icons are refreshed on every year edit; isClear tells SetStatus
                    ' whether the value changed.
                    SetStatus(r, dgdDataSource, isClear, False, Nothing, Nothing,
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KariSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()),
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KashiSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()))

                    ' The duplicate check fires only when the stored year changed.
                    If isClear Then
                        RaiseEvent DuplicateCheckEvent("DenpyoDate", dgdDataSource)
                    End If


                ' Second year column, kept in DenpyoYearS, validated as a four-digit year.
                Case "DenpyoYearS" '伝票日付-年

                    '伝票日付-年
                    Dim denpyoYearS As Integer
                    ' Empty or non-numeric text becomes 0, which means no year.
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) Then
                        denpyoYearS = CInt(dgdShiwakeDenpyo.ActiveCell.Text)
                    Else
                        denpyoYearS = 0
                    End If

                    '変更前と比較で伝票日付修正区分の変換を判断する
                    Dim isClear As Boolean = Not dgdDataSource.DenpyoYearS.Equals(denpyoYearS)

                    ' A non-zero year below 1900 is rejected. For example, typing 95 cancels
                    ' leaving the cell, blanks its text, keeps focus on DenpyoYearS and leaves the
                    ' stored year unchanged. Typing 0 or a blank is accepted.
                    If denpyoYearS <> 0 AndAlso denpyoYearS < 1900 Then

                        e.Cancel = True
                        dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        dgdShiwakeDenpyo.ActiveCellKey = "DenpyoYearS"
                    Else
                        '伝票日付-年
                        dgdDataSource.DenpyoYearS = denpyoYearS
                    End If


                    ' 背景色 + アイコン の設定
                    Dim ds As ZaiFwSeikyuKbnData = Nothing
                    ' SetStatus and the duplicate check below run in both branches, using isClear
                    ' as computed before the range check.
                    SetStatus(r, dgdDataSource, isClear, False, Nothing, Nothing,
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KariSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()),
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KashiSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()))

                    ' Raised when the entered year differed from the stored one.
                    If isClear Then
                        RaiseEvent DuplicateCheckEvent("DenpyoDate", dgdDataSource)
                    End If


                ' Both month column keys write the same DenpyoMonth field.
                Case "DenpyoMonth", "DenpyoMonthS" '伝票日付-月

                    '伝票日付-月
                    Dim denpyoMonth As Integer
                    ' Empty or non-numeric text is stored as 0.
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) Then
                        denpyoMonth = CInt(dgdShiwakeDenpyo.ActiveCell.Text)
                    Else
                        denpyoMonth = 0
                    End If

                    '変更前と比較で伝票日付修正区分の変換を判断する
                    Dim isClear As Boolean = Not dgdDataSource.DenpyoMonth.Equals(denpyoMonth)

                    '伝票日付-月
                    dgdDataSource.DenpyoMonth = denpyoMonth

                    ' 背景色 + アイコン の設定
                    Dim ds As ZaiFwSeikyuKbnData = Nothing
                    ' Refreshes status with the month-change flag and each side's seikyu data,
                    ' falling back to empty data when a code is not listed.
                    SetStatus(r, dgdDataSource, isClear, False, Nothing, Nothing,
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KariSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()),
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KashiSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()))

                    ' A changed month triggers the slip-date duplicate check.
                    If isClear Then
                        RaiseEvent DuplicateCheckEvent("DenpyoDate", dgdDataSource)
                    End If

                ' Both day column keys write the same DenpyoDay field.
                Case "DenpyoDay", "DenpyoDayS" '伝票日付-日

                    '伝票日付-日
                    Dim denpyoDay As Integer
                    ' Empty or non-numeric text is stored as 0.
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) Then
                        denpyoDay = CInt(dgdShiwakeDenpyo.ActiveCell.Text)
                    Else
                        denpyoDay = 0
                    End If

                    '変更前と比較で伝票日付修正区分の変換を判断する
                    Dim isClear As Boolean = Not dgdDataSource.DenpyoDay.Equals(denpyoDay)

                    '伝票日付-日
                    dgdDataSource.DenpyoDay = denpyoDay

                    ' 背景色 + アイコン の設定
                    Dim ds As ZaiFwSeikyuKbnData = Nothing
                    ' Refreshes status with the day-change flag and each side's seikyu data.
                    SetStatus(r, dgdDataSource, isClear, False, Nothing, Nothing,
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KariSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()),
                              If(Me.seikyuKbnList.TryGetValue(dgdDataSource.KashiSeikyuKbn, ds), ds, New ZaiFwSeikyuKbnData()))

                    ' A changed day triggers the slip-date duplicate check.
                    If isClear Then
                        RaiseEvent DuplicateCheckEvent("DenpyoDate", dgdDataSource)
                    End If

                ' Both slip-number keys store the cell value converted with CInt.
                Case "DenpyoNumber", "DenpyoNumberS" '伝票No

                    dgdDataSource.DenpyoNumber = CInt(dgdShiwakeDenpyo.ActiveCell.Value)

                ' Both internal-transaction keys store the cell value as a Boolean.
                Case "NaibuTorihikiKbn", "NaibuTorihikiKbnS" '内部取引

                    dgdDataSource.NaibuTorihikiKbn = CBool(dgdShiwakeDenpyo.ActiveCell.Value)

                ' Account code for the debit or credit side; which side is decided by whether the
                ' cell key starts with "Kari".
                Case "KariKamokuCode", "KashiKamokuCode" '借方/貸方科目コード

                    AllGuideClode()

                    ' A non-empty code is resolved to an account row, while an empty code clears
                    ' that side's account and everything under it.
                    If Not (dgdShiwakeDenpyo.ActiveCell.Text = "") Then

                        '科目情報取得(科目コード)
                        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = GetKamouRow(dgdShiwakeDenpyo.ActiveCell.Text)

                        ' An unknown code blanks the cell, and SetKamoku is still called with
                        ' Nothing so it can clear the side.
                        If kamokuRow Is Nothing Then
                            dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        End If

                        '科目をセット
                        Dim nextFocus As String = SetKamoku(If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"),
                                KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, kamokuRow)

                        ' SetKamoku returns the key of a cell that must be filled next. A
                        ' non-empty key cancels the leave, moves focus there and ends the handler.
                        If nextFocus <> String.Empty Then
                            e.Cancel = True
                            dgdShiwakeDenpyo.ActiveCellKey = nextFocus
                            Exit Sub
                        End If
                    Else
                        ' Clearing the account also clears the sub-account and department for that
                        ' side, because both depend on the account. Their cells are disabled until
                        ' an account is entered again.
                        If dgdShiwakeDenpyo.ActiveCellKey = "KariKamokuCode" Then
                            dgdDataSource.KariKamokuNaibuID = 0
                            dgdDataSource.KariKamokuCode = String.Empty
                            dgdDataSource.KariKamokuName = String.Empty
                            dgdDataSource.KariHojoNaibuID = 0
                            dgdDataSource.KariHojoCode = String.Empty
                            dgdDataSource.KariHojoName = String.Empty
                            dgdDataSource.SetKariBumonNaibuIDNull()
                            dgdDataSource.KariBumonCode = String.Empty
                            dgdShiwakeDenpyo.MRows(dgdShiwakeDenpyo.ActiveMRowIndex)("KariHojoCode").Enabled = False

                            dgdShiwakeDenpyo.MRows(dgdShiwakeDenpyo.ActiveMRowIndex)("KariBumonCode").Enabled = False

                        Else
                            dgdDataSource.KashiKamokuNaibuID = 0
                            dgdDataSource.KashiKamokuCode = String.Empty
                            dgdDataSource.KashiKamokuName = String.Empty
                            dgdDataSource.KashiHojoNaibuID = 0
                            dgdDataSource.KashiHojoCode = String.Empty
                            dgdDataSource.KashiHojoName = String.Empty
                            dgdDataSource.SetKashiBumonNaibuIDNull()
                            dgdDataSource.KashiBumonCode = String.Empty

                            dgdShiwakeDenpyo.MRows(dgdShiwakeDenpyo.ActiveMRowIndex)("KashiHojoCode").Enabled = False

                            dgdShiwakeDenpyo.MRows(dgdShiwakeDenpyo.ActiveMRowIndex)("KashiBumonCode").Enabled = False

                        End If

                        ' When isForward is set, the grid is sent MKeyAction.RightMargin after the
                        ' account has been cleared.
                        If True = isForward Then
                            dgdShiwakeDenpyo.KeyAction(MKeyAction.RightMargin)
                        End If

                    End If

                ' Sub-account code; it is looked up within the same side's KamokuNaibuID, so one
                ' code can resolve differently under different accounts.
                Case "KariHojoCode", "KashiHojoCode" '借方/貸方補助科目コード

                    AllGuideClode()

                    If Not (dgdShiwakeDenpyo.ActiveCell.Text = "") Then

                        '補助科目情報取得(科目コード)
                        Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = GetHojoRow(If(dgdShiwakeDenpyo.ActiveCellKey = "KariHojoCode", dgdDataSource.KariKamokuNaibuID, dgdDataSource.KashiKamokuNaibuID), dgdShiwakeDenpyo.ActiveCell.Text)

                        ' An unknown sub-account blanks the cell, and SetHojo is called with
                        ' Nothing.
                        If hojoRow Is Nothing Then
                            dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        End If

                        '補助科目をセット
                        SetHojo(If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"),
                                KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, hojoRow)

                    Else
                        ' An empty sub-account clears only that side's sub-account fields; the
                        ' account and department are kept.
                        If dgdShiwakeDenpyo.ActiveCellKey = "KariHojoCode" Then
                            dgdDataSource.KariHojoNaibuID = 0
                            dgdDataSource.KariHojoName = ""
                            dgdDataSource.KariHojoCode = ""
                        Else
                            dgdDataSource.KashiHojoNaibuID = 0
                            dgdDataSource.KashiHojoName = ""
                            dgdDataSource.KashiHojoCode = ""
                        End If

                    End If

                ' Department code for the debit or credit side.
                Case "KariBumonCode", "KashiBumonCode" '借方/貸方部門コード

                    AllGuideClode()

                    If Not (dgdShiwakeDenpyo.ActiveCell.Text = "") Then

                        ' The lookup also uses the account code text currently shown in the same
                        ' row's account cell for that side.
                        Dim targetKbn As KariKashiKbn = If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"),
                                KariKashiKbn.Kari, KariKashiKbn.Kashi)

                        '部門情報取得
                        Dim bumonRow As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = GetBumonRow(dgdShiwakeDenpyo.ActiveCell.Text,
                                        dgdShiwakeDenpyo.Item(dgdShiwakeDenpyo.ActiveMRowIndex, If(targetKbn = KariKashiKbn.Kari,
                                        "KariKamokuCode", "KashiKamokuCode")).Text)

                        ' An unknown department blanks the cell, and SetBumon is called with
                        ' Nothing.
                        If bumonRow Is Nothing Then
                            dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        End If

                        '部門をセット
                        SetBumon(If(dgdShiwakeDenpyo.ActiveCellKey.StartsWith("Kari"),
                                KariKashiKbn.Kari, KariKashiKbn.Kashi), dgdShiwakeDenpyo.ActiveMRowIndex, bumonRow)

                    Else
                        ' An empty department nulls the department ID and blanks its code for that
                        ' side.
                        If dgdShiwakeDenpyo.ActiveCellKey = "KariBumonCode" Then
                            dgdDataSource.SetKariBumonNaibuIDNull()
                            dgdDataSource.KariBumonCode = ""
                        Else
                            dgdDataSource.SetKashiBumonNaibuIDNull()
                            dgdDataSource.KashiBumonCode = ""
                        End If
                    End If

                ' Debit input kbn. When the cell still holds one of the display names in
                ' inputKbnList, it is treated as unchanged and nothing is done; otherwise the text
                ' is taken as a code.
                Case "KariInputKbn_Input" '借方入力区分

                    '定義外の値が指定された場合
                    If Not inputKbnList.Values.Contains(dgdShiwakeDenpyo.ActiveCell.Text) Then

                        ' The change test compares the stored code with the raw text before the
                        ' text is stored or rewritten.
                        Dim isInputKbnChanged As Boolean = Not dgdDataSource.KariInputKbn = dgdShiwakeDenpyo.ActiveCell.Text
                        Call SetCellMaxLength(4, False, Nothing, True)

                        '入力区分が0以外から0に変更された場合
                        If dgdDataSource.KariInputKbn <> "0" AndAlso
                            dgdShiwakeDenpyo.ActiveCell.Text = "0" Then
                            ' Switching from a non-"0" code to "0" also resets this side's
                            ' zeiritsu kbn to "0", kazei kbn to 0 and seikyu kbn to "2".
                            dgdDataSource.KariInputKbn = "0"
                            dgdDataSource.KariZeiritsuKbn = "0"
                            dgdDataSource.KariKazeiKbn = 0
                            dgdDataSource.KariSeikyuKbn = "2"
                        Else
                            dgdDataSource.KariInputKbn = dgdShiwakeDenpyo.ActiveCell.Text
                        End If

                        ' A changed, non-empty code recomputes the row through SetMRowValue.
                        ' Otherwise the cell is reset to the display name of the stored code, or
                        ' blanked if that code has no entry; for example, retyping the same code
                        ' just restores its name.
                        If isInputKbnChanged AndAlso Not dgdShiwakeDenpyo.ActiveCell.Text.Equals(String.Empty) Then

                            '人件費
                            SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)

                        Else
                            dgdShiwakeDenpyo.ActiveCell.Value = If(inputKbnList.ContainsKey(dgdDataSource.KariInputKbn), inputKbnList.Item(dgdDataSource.KariInputKbn), "")
                        End If

                        ' Ends the handler so the common steps after the Select are skipped;
                        ' Finally still restores redrawing.
                        Exit Sub
                    End If

                ' Text ending in "%" is treated as an already displayed rate name and left alone.
                Case "KariZeiritsuKbn_Input" '借方税率区分

                    If Not dgdShiwakeDenpyo.ActiveCell.Text.EndsWith("%") Then

                        ' The typed text is converted to a zeiritsu kbn code, and the cell is then
                        ' rewritten with that code's display name.
                        Dim zeiritsuKbn As String = GetZeiritsuKbn(dgdShiwakeDenpyo.ActiveCell.Text)
                        Dim isZeiritsuKbnChanged As Boolean = Not dgdDataSource.KariZeiritsuKbn = zeiritsuKbn
                        dgdDataSource.KariZeiritsuKbn = zeiritsuKbn
                        Call SetCellMaxLength(6, False, Nothing, True)

                        dgdShiwakeDenpyo.ActiveCell.Value = GetZeiritsuName(dgdDataSource.KariZeiritsuKbn)

                        ' This reads the cell after the name was written back, so an empty name
                        ' suppresses the row recompute even when the code changed.
                        If isZeiritsuKbnChanged AndAlso Not dgdShiwakeDenpyo.ActiveCell.Text.Equals(String.Empty) Then

                            '人件費
                            SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)

                        End If

                        Exit Sub
                    End If

                ' The change flag compares the stored kazei kbn, as text, with the raw cell text
                ' before it is validated.
                Case "KariKazeiKbn_Input" '借方課税区分

                    Dim isKazeiKbnChanged As Boolean = Not dgdDataSource.KariKazeiKbn.ToString = dgdShiwakeDenpyo.ActiveCell.Text

                    '数値の場合
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Value) Then
                        'テーブルに存在しない課税区分が指定された場合
                        If GetKazeiRow(CInt(dgdShiwakeDenpyo.ActiveCell.Text)) Is Nothing Then
                            ' A numeric code not found by GetKazeiRow blanks the cell and nulls
                            ' the stored kazei kbn.
                            dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                            dgdDataSource.SetKariKazeiKbnNull()
                        Else
                            ' A known code is stored through NKariKazeiKbn from the cell value.
                            dgdDataSource.NKariKazeiKbn = dgdShiwakeDenpyo.ActiveCell.Value
                        End If

                    Else
                        ' Non-numeric text is treated as no kazei kbn.
                        dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        dgdDataSource.SetKariKazeiKbnNull()
                    End If

                    ' After a valid change, the default consumption-tax settings are requested for
                    ' this slip date, account and the side's current kbn values.
                    If isKazeiKbnChanged AndAlso Not dgdShiwakeDenpyo.ActiveCell.Text.Equals(String.Empty) Then

                        '消費税設定
                        Dim shohizeiData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData =
                                CallKazeiKbnBetsuShohizeiKbnDefault(dgdDataSource.DenpyoDate, dgdDataSource.KariKamokuNaibuID, dgdDataSource.KariInputKbn,
                                                          dgdDataSource.KariZeiritsuKbn, dgdDataSource.KariKazeiKbn, dgdDataSource.KariSeikyuKbn)

                        ' Only when the result Code is 0 are the returned input, zeiritsu and
                        ' seikyu kbn copied in and the row recomputed; any other code leaves them
                        ' as they were.
                        If shohizeiData.Code.Equals(0) Then

                            dgdDataSource.KariInputKbn = shohizeiData.InputKbn
                            dgdDataSource.KariZeiritsuKbn = shohizeiData.ZeiritsuKbn
                            dgdDataSource.KariSeikyuKbn = shohizeiData.SeikyuKbn

                            '人件費
                            SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)

                        End If

                        ' Leaves early only after a change; an unchanged entry just falls out of
                        ' the Select.
                        Exit Sub
                    End If

                ' When e.MoveStatus converts to -1 while the grid itself is the active control,
                ' the cell text is not rewritten and SetCellMaxLength is not called.
                Case "KariSeikyuKbn_Input" '借方請求区分

                    Dim isLastCell As Boolean = ((CInt(e.MoveStatus) = -1) _
                                                AndAlso (Me.ActiveControl Is dgdShiwakeDenpyo))

                    ' A numeric entry is looked up as a seikyu code. Other text matches the first
                    ' seikyuKbnList entry whose HyojiName starts with it, in the order the
                    ' dictionary yields entries; empty text matches nothing.
                    Dim seikyuData As ZaiFwSeikyuKbnData

                    '数値の場合
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) Then

                        '請求区分コードから取得
                        seikyuData = GetSeikyuCodeData(NullReplace.NInt(dgdShiwakeDenpyo.ActiveCell.Text))

                    Else
                        '請求区分表示によるキーワード検索
                        seikyuData = If(String.IsNullOrEmpty(dgdShiwakeDenpyo.ActiveCell.Text), Nothing,
                                        seikyuKbnList.Values.FirstOrDefault(Function(rw) rw.HyojiName.StartsWith(dgdShiwakeDenpyo.ActiveCell.Text)))

                    End If

                    ' A match stores its code, shows its display name unless this is the last
                    ' cell, and refreshes the amount area through KingakuAreaControl.
                    If seikyuData IsNot Nothing Then

                        dgdDataSource.KariSeikyuKbn = seikyuData.SeikyuKbn

                        If Not isLastCell Then
                            Call SetCellMaxLength(4, False, Nothing, True)
                            dgdShiwakeDenpyo.ActiveCell.Value = seikyuData.HyojiName
                        End If

                        '金額系表示
                        Call KingakuAreaControl(dgdShiwakeDenpyo.ActiveMRowIndex, dgdDataSource, True, False, Nothing, Nothing)

                    Else
                        ' No match clears the cell and nulls the stored seikyu kbn, and the amount
                        ' area is not refreshed.
                        dgdShiwakeDenpyo.ActiveCell.Value = String.Empty
                        dgdDataSource.SetKariSeikyuKbnNull()

                        If Not isLastCell Then
                            Call SetCellMaxLength(4, False, Nothing, True)
                        End If
                    End If

                ' Credit-side counterpart of the debit input kbn case; display names in
                ' inputKbnList are left untouched.
                Case "KashiInputKbn_Input" '入力区分

                    '定義外の値が指定された場合
                    If Not inputKbnList.Values.Contains(dgdShiwakeDenpyo.ActiveCell.Text) Then

                        ' The change is measured against the stored credit code before the cell
                        ' text is applied.
                        Dim isInputKbnChanged As Boolean = Not dgdDataSource.KashiInputKbn = dgdShiwakeDenpyo.ActiveCell.Text
                        Call SetCellMaxLength(4, False, Nothing, True)

                        '入力区分が0以外から0に変更された場合
                        If dgdDataSource.KashiInputKbn <> "0" AndAlso
                            dgdShiwakeDenpyo.ActiveCell.Text = "0" Then
                            ' Moving from a non-"0" code to "0" also resets the credit zeiritsu
                            ' kbn to "0", the kazei kbn to 0 and the seikyu kbn to "2".
                            dgdDataSource.KashiInputKbn = "0"
                            dgdDataSource.KashiZeiritsuKbn = "0"
                            dgdDataSource.KashiKazeiKbn = 0
                            dgdDataSource.KashiSeikyuKbn = "2"
                        Else
                            dgdDataSource.KashiInputKbn = dgdShiwakeDenpyo.ActiveCell.Text
                        End If

                        ' A changed, non-empty code recomputes the row; otherwise the cell shows
                        ' the stored code's name, or nothing if the code has no entry.
                        If isInputKbnChanged AndAlso Not dgdShiwakeDenpyo.ActiveCell.Text.Equals(String.Empty) Then

                            '人件費
                            SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)

                        Else
                            dgdShiwakeDenpyo.ActiveCell.Value = If(inputKbnList.ContainsKey(dgdDataSource.KashiInputKbn), inputKbnList.Item(dgdDataSource.KashiInputKbn), "")
                        End If

                        ' Ends the handler once the credit input kbn is handled.
                        Exit Sub
                    End If

                ' Credit-side zeiritsu kbn; text ending in "%" is an already displayed name and is
                ' skipped.
                Case "KashiZeiritsuKbn_Input" '貸方税率区分

                    If Not dgdShiwakeDenpyo.ActiveCell.Text.EndsWith("%") Then

                        ' The typed text is converted to a code, stored, and replaced in the cell
                        ' by its display name.
                        Dim zeiritsuKbn As String = GetZeiritsuKbn(dgdShiwakeDenpyo.ActiveCell.Text)
                        Dim isKariZeiritsuKbnChanged As Boolean = Not dgdDataSource.KashiZeiritsuKbn = zeiritsuKbn
                        dgdDataSource.KashiZeiritsuKbn = zeiritsuKbn
                        Call SetCellMaxLength(6, False, Nothing, True)

                        dgdShiwakeDenpyo.ActiveCell.Value = GetZeiritsuName(dgdDataSource.KashiZeiritsuKbn)

                        ' The recompute runs only if the code changed and the displayed name is
                        ' non-empty.
                        If isKariZeiritsuKbnChanged AndAlso Not dgdShiwakeDenpyo.ActiveCell.Text.Equals(String.Empty) Then
                            '人件費
                            SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)

                        End If

                        ' Ends the handler once the credit zeiritsu kbn is handled.
                        Exit Sub
                    End If

                ' Credit-side kazei kbn; the change flag is taken from the raw text before
                ' validation.
                Case "KashiKazeiKbn_Input" '貸方課税区分

                    ' The stored credit value is compared as text with the cell text.
                    Dim isKariKazeiKbnChanged As Boolean = Not dgdDataSource.KashiKazeiKbn.ToString = dgdShiwakeDenpyo.ActiveCell.Text

                    '数値の場合
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Value) Then

                        '該当できない課税区分が指定された場合
                        If GetKazeiRow(CInt(dgdShiwakeDenpyo.ActiveCell.Value)) Is Nothing Then

                            ' An unknown numeric kazei kbn is blanked and nulled.
                            dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                            dgdDataSource.SetKashiKazeiKbnNull()
                        Else
                            ' A known code is stored through NKashiKazeiKbn.
                            dgdDataSource.NKashiKazeiKbn = dgdShiwakeDenpyo.ActiveCell.Value
                        End If

                    Else
                        ' Non-numeric input means no kazei kbn for the credit side.
                        dgdShiwakeDenpyo.ActiveCell.Text = String.Empty
                        dgdDataSource.SetKashiKazeiKbnNull()

                    End If

                    ' A valid change requests default tax settings for the credit account and its
                    ' current kbn values.
                    If isKariKazeiKbnChanged AndAlso Not dgdShiwakeDenpyo.ActiveCell.Text.Equals(String.Empty) Then

                        '消費税設定
                        Dim shohizeiData As ZaiFw2KazeiKbnbetsuShohizeiKbnDefaultSetteiOutputData =
                                CallKazeiKbnBetsuShohizeiKbnDefault(dgdDataSource.DenpyoDate, dgdDataSource.KashiKamokuNaibuID, dgdDataSource.KashiInputKbn,
                                                          dgdDataSource.KashiZeiritsuKbn, dgdDataSource.KashiKazeiKbn, dgdDataSource.KashiSeikyuKbn)

                        ' The defaults are applied and the row recomputed only when Code equals 0.
                        If shohizeiData.Code.Equals(0) Then

                            dgdDataSource.KashiInputKbn = shohizeiData.InputKbn
                            dgdDataSource.KashiZeiritsuKbn = shohizeiData.ZeiritsuKbn
                            dgdDataSource.KashiSeikyuKbn = shohizeiData.SeikyuKbn

                            '人件費
                            SetMRowValue(dgdShiwakeDenpyo.ActiveMRowIndex, False, True)

                        End If

                        ' Ends the handler after a changed credit kazei kbn.
                        Exit Sub
                    End If

                ' Credit seikyu kbn, resolved the same way as the debit side, by numeric code or
                ' by display-name prefix.
                Case "KashiSeikyuKbn_Input" '貸方請求区分

                    ' Same last-cell test as on the debit side: MoveStatus of -1 while the grid is
                    ' active skips rewriting the cell.
                    Dim isLastCell As Boolean = ((CInt(e.MoveStatus) = -1) _
                                                 AndAlso (Me.ActiveControl Is dgdShiwakeDenpyo))

                    ' Filled from a numeric code lookup or from the first HyojiName that starts
                    ' with the typed text.
                    Dim seikyuData As ZaiFwSeikyuKbnData

                    '数値の場合
                    If IsNumeric(dgdShiwakeDenpyo.ActiveCell.Text) Then

                        '請求区分コードから取得
                        seikyuData = GetSeikyuCodeData(NullReplace.NInt(dgdShiwakeDenpyo.ActiveCell.Text))
                    Else
                        '請求区分表示によるキーワード検索
                        seikyuData = If(String.IsNullOrEmpty(dgdShiwakeDenpyo.ActiveCell.Text), Nothing,
                                        seikyuKbnList.Values.FirstOrDefault(Function(rw) rw.HyojiName.StartsWith(dgdShiwakeDenpyo.ActiveCell.Text)))

                    End If

                    ' A match stores the credit seikyu code and refreshes the amount area.
                    If seikyuData IsNot Nothing Then

                        dgdDataSource.KashiSeikyuKbn = seikyuData.SeikyuKbn

                        If Not isLastCell Then
                            Call SetCellMaxLength(4, False, Nothing, True)
                            dgdShiwakeDenpyo.ActiveCell.Value = seikyuData.HyojiName
                        End If

                        '金額系表示
                        Call KingakuAreaControl(dgdShiwakeDenpyo.ActiveMRowIndex, dgdDataSource, True, False, Nothing, Nothing)

                    Else
                        ' No match blanks the cell and nulls the stored credit seikyu kbn.
                        dgdShiwakeDenpyo.ActiveCell.Value = String.Empty
                        dgdDataSource.SetKashiSeikyuKbnNull()

                        If Not isLastCell Then
                            Call SetCellMaxLength(4, False, Nothing, True)
                        End If

                    End If

                ' Amount. Tax is recalculated when the amount changed or the stored tax is 0.
                Case "Kingaku" '金額

                    ' The change flag compares the stored amount with the cell text converted by
                    ' NullReplace.NDec.
                    Dim isKingakuChanged As Boolean = Not dgdDataSource.Kingaku = NullReplace.NDec(dgdShiwakeDenpyo.ActiveCell.Text)

                    ' An empty cell stores a null amount instead of 0.
                    If dgdShiwakeDenpyo.ActiveCell.Value Is Nothing Then
                        dgdDataSource.SetKingakuNull()
                    Else
                        dgdDataSource.NKingaku = dgdShiwakeDenpyo.ActiveCell.Value
                    End If

                    ' For example, a stored tax of 0 forces a recalculation even when the amount
                    ' was retyped unchanged.
                    If isKingakuChanged OrElse dgdDataSource.Shohizeigaku = 0 Then

                        'セルの編集が可能かチェック
                        If Not dgdDataSource.Shohizeigaku = 0 Then

                            ' A non-zero tax is kept instead of recalculated when the tax cell can
                            ' be activated, is not a non-result cell with a null tax, and is
                            ' either a non-result cell or write-only. In that case only the
                            ' duplicate check runs.
                            If dgdShiwakeDenpyo(r, "Shohizeigaku").CanActivate AndAlso
                               Not (Not dgdShiwakeDenpyo.Controller.IsResultCell(r, "Shohizeigaku") AndAlso
                                dgdDataSource.IsShohizeigakuNull) AndAlso
                               (Not dgdShiwakeDenpyo.Controller.IsResultCell(r, "Shohizeigaku") OrElse
                                dgdShiwakeDenpyo.Controller.IsCellWriteOnly(r, "Shohizeigaku")) Then

                                RaiseEvent DuplicateCheckEvent("Kingaku", dgdDataSource)
                                Exit Sub
                            End If
                        End If

                        ' The tax before recalculation is kept to see whether CalcShohizeigaku
                        ' changed it.
                        Dim oldShohizeigaku As Decimal = dgdDataSource.Shohizeigaku
                        CalcShohizeigaku(r, dgdDataSource, False, False, Nothing, Nothing)

                        ' The amount duplicate check is raised here only when the recalculated tax
                        ' equals the previous tax, for example 100 before and after.
                        If dgdDataSource.Shohizeigaku = oldShohizeigaku Then

                            RaiseEvent DuplicateCheckEvent("Kingaku", dgdDataSource)

                        End If

                    End If

                ' Tax amount typed directly into the row.
                Case "Shohizeigaku" '消費税額

                    '消費税額
                    Dim isShohizeigakuChanged As Boolean = Not dgdDataSource.Shohizeigaku = NullReplace.NDec(dgdShiwakeDenpyo.ActiveCell.Text)
                    ' An empty cell stores DBNull, while any other value is passed through
                    ' NShohizeigaku as an object.
                    dgdDataSource.NShohizeigaku = If(dgdShiwakeDenpyo.ActiveCell.Value Is Nothing, System.DBNull.Value,
                                                 CType(dgdShiwakeDenpyo.ActiveCell.Value, Object))

                    ' CalcShohizeigaku runs only when the typed tax differs from the stored one.
                    If isShohizeigakuChanged Then
                        CalcShohizeigaku(r, dgdDataSource, False, False, Nothing, Nothing)
                    End If

                ' The memo text is copied into the row as typed.
                Case "Tekiyo" '摘要
                    dgdDataSource.Tekiyo = CStr(dgdShiwakeDenpyo.ActiveCell.Text)
            End Select

        Catch ex As Exception
            ' The error is shown in a message box, and the Finally block below still re-enables
            ' redrawing.
            UIUtil.ShowErrorMessage("セルの編集完了時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '再描画再開
            dgdShiwakeDenpyo.Redraw = True
        End Try

    End Sub


End Class
