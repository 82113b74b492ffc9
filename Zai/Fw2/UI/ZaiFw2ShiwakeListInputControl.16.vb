' Keeps each row of the journal grid dgdShiwakeDenpyo in line with its typed data row. SetStatus
' normalizes a row's slip date between Japanese-era and Western-year entry and checks it against
' the input period, the registered month data and closed months. It then picks the Status text and
' colour and, when a date change is being applied, re-derives the debit and credit SeikyuKbn
' values before calling KingakuAreaControl. GetDataRow maps a grid row to its data row through the
' UniqueKey, UniqueKeyNumber and UniqueKeySubNumber cells, and SetCellMaxLength reshapes the text
' editor of one cell.
Option Strict On
Option Explicit On

Imports System.Collections.ObjectModel

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Partial Public Class ZaiFw2ShiwakeListInputControl
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwUserControlBase

#Region "Gridセルの編集"

    ''' <summary>
    ''' Statusセルにステータスを設定
    ''' </summary>
    ''' <param name="mRowIndex"></param>
    ''' <param name="row"></param>
    ''' <param name="isDateUpdate"></param>
    ''' <remarks></remarks>
    Private Sub SetStatus(ByVal mRowIndex As Integer, ByVal row As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, Optional ByVal isDateUpdate As Boolean = False, Optional ByVal isStopSeikyuUpdate As Boolean = False, Optional ByVal kariSeikyuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSeikyuKbnData = Nothing, Optional ByVal kashiSeikyuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSeikyuKbnData = Nothing, Optional ByVal beforeKariSeikyuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSeikyuKbnData = Nothing, Optional ByVal beforeKashiSeikyuData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSeikyuKbnData = Nothing)
        ' Redraw is switched off, and later back on, only when it was on at entry, so a caller
        ' that already suspended drawing keeps it suspended; the Finally block restores it on
        ' every exit path, including Exit Sub and the jumps to EXIT_PROC.
        Dim suspendedFlag As Boolean = dgdShiwakeDenpyo.Redraw
        Try
            If suspendedFlag Then
                dgdShiwakeDenpyo.Redraw = False
            End If
            '取込不能の場合
            If row.Status = StatusUnableAnalyze Then
                ' An unanalysable row is painted red on white and its import check is cleared and
                ' disabled; unless StaticStatus is 1, 6 or 7, the date or undated handling below
                ' overwrites this Status text and colour.
                dgdShiwakeDenpyo.Item(mRowIndex, "Status").BackColor = Color.Red
                dgdShiwakeDenpyo.Item(mRowIndex, "Status").ForeColor = Color.White
                row.ImportFlg = False
                '取込不可とする
                row.ImportFlgDisableKbn = True
            End If

            '補助科目または摘要が設定されている場合は無効なセルをロック
            If (row.StaticStatus = 1 _
                OrElse row.StaticStatus = 6) Then

                ' StaticStatus 1 and 6 share the yellow marker and the column locking, while 7
                ' further down gets the same colour without any locking.
                dgdShiwakeDenpyo.Item(mRowIndex, "Status").BackColor = Color.Yellow
                dgdShiwakeDenpyo.Item(mRowIndex, "Status").ForeColor = Color.Black

                ' The Kingaku cell's Lock state serves as the marker of whether the row's
                ' disableColumns are already locked, so the lock loop runs only once per row and
                ' later calls skip it.
                If Not dgdShiwakeDenpyo.MRows(mRowIndex).Item("Kingaku").Lock Then
                    For Each col As String In disableColumns
                        dgdShiwakeDenpyo.Item(mRowIndex, col).Lock = True
                        dgdShiwakeDenpyo.Item(mRowIndex, col).CanActivate = False
                    Next
                End If

                ' A row with these StaticStatus values whose Status is already 取込済 can no longer
                ' be ticked for import.
                If (row.Status = "取込済") Then
                    row.ImportFlg = False
                    '取込不可とする
                    row.ImportFlgDisableKbn = True
                End If
            ElseIf (row.StaticStatus = 7) Then
                dgdShiwakeDenpyo.Item(mRowIndex, "Status").BackColor = Color.Yellow
                dgdShiwakeDenpyo.Item(mRowIndex, "Status").ForeColor = Color.Black
            ElseIf (dgdShiwakeDenpyo.MRows(mRowIndex).Item("Kingaku").Lock) Then
                ' Any other StaticStatus with a locked Kingaku cell is a row locked by an earlier
                ' call, so every column in disableColumns is unlocked and made activatable again.
                For Each col As String In disableColumns
                    dgdShiwakeDenpyo.Item(mRowIndex, col).Lock = False
                    dgdShiwakeDenpyo.Item(mRowIndex, col).CanActivate = True
                Next

            End If

            '補助科目設定済みの場合は処理を行わない
            If row.StaticStatus = 1 Then
                ' StaticStatus 1, 6 and 7 stop here: the date, period, duplicate and SeikyuKbn
                ' handling below is skipped, and the Status text keeps whatever it had.
                GoTo EXIT_PROC
            End If

            '摘要設定済みの場合は処理を行わない
            If (row.StaticStatus = 6) Then
                GoTo EXIT_PROC
            End If

            If row.StaticStatus = 7 Then
                GoTo EXIT_PROC
            End If

            ''和暦入力の場合
            If (Me.IsWarekiInput AndAlso row.DenpyoEra <> String.Empty AndAlso row.DenpyoYear <> 0) OrElse (Not Me.IsWarekiInput AndAlso row.DenpyoYearS <> 0) Then
                ' The date path runs only when the year part for the active entry mode is present
                ' (era and era year for Japanese-era input, DenpyoYearS otherwise) and month and
                ' day are non-zero; any other combination falls through to the undated handling
                ' after this block.
                If (row.DenpyoMonth <> 0 AndAlso row.DenpyoDay <> 0) Then

                    Dim isImportNG As Boolean = False
                    Dim importNGResultText As String = String.Empty
                    Dim importNGBackColor As Color = Color.Transparent
                    If (Me.IsWarekiInput) Then

                        ' The era code is held as a numeric string, so CInt converts it; the
                        ' entered parts become a DateTime and are then converted back to era form.
                        ' When that round trip yields a different era number than the one entered,
                        ' the row and the era cell take the recomputed era, with an empty string
                        ' when the era number is 0.
                        Dim dt As DateTime = Me.dateUtil.ToChristianEra2(Me.UserContext, CInt(row.DenpyoEra), row.DenpyoYear, row.DenpyoMonth, row.DenpyoDay)
                        Dim jpnEraData As JapaneseEra = dateUtil.ToJapaneseEra(dt)


                        If row.DenpyoEra <> jpnEraData.EraNumber.ToString() Then
                            row.DenpyoEra = If(jpnEraData.EraNumber = 0, String.Empty, jpnEraData.EraNumber.ToString())
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoEra").Text = If(jpnEraData.Symbol = Nothing, String.Empty, CStr(jpnEraData.Symbol))
                        End If

                        row.DenpyoDate = dt
                        ' The era year is capped at 99, while DenpyoYearS always takes the full
                        ' Western year of the converted date, so both entry modes describe the
                        ' same date.
                        row.DenpyoYear = If(jpnEraData.Year > 99, 99, jpnEraData.Year)
                        row.DenpyoMonth = jpnEraData.Month
                        row.DenpyoDay = jpnEraData.Day
                        row.DenpyoYearS = Year(dt)
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoYear").Text = row.DenpyoYear.ToString()
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoMonth").Text = row.DenpyoMonth.ToString()
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoDay").Text = row.DenpyoDay.ToString()

                        ' After the round trip, if any of the four era-mode parts is empty or
                        ' zero, SetValueColor is applied again to those cells to reset their
                        ' colour.
                        If (row.DenpyoEra = String.Empty) OrElse (row.DenpyoYear = 0) OrElse (row.DenpyoMonth = 0) OrElse _
                            (row.DenpyoDay = 0) Then
                            For Each ColName As String In New String() {"DenpyoEra", "DenpyoYear", "DenpyoMonth", "DenpyoDay"}
                                Me.SetValueColor(mRowIndex, ColName, row, False, Nothing, Nothing)
                            Next
                        End If
                    Else
                        ' Western-year input passes 0 as the era; the era fields are still derived
                        ' from the resulting date so they stay filled in as well.
                        Dim dt As DateTime = Me.dateUtil.ToChristianEra2(Me.UserContext, 0, row.DenpyoYearS, row.DenpyoMonth, row.DenpyoDay)
                        Dim jpnEraData As JapaneseEra = dateUtil.ToJapaneseEra(dt)

                        row.DenpyoDate = dt
                        row.DenpyoEra = If(jpnEraData.EraNumber = 0, String.Empty, jpnEraData.EraNumber.ToString())
                        row.DenpyoYear = If(jpnEraData.Year > 99, 99, jpnEraData.Year)
                        row.DenpyoMonth = dt.Month
                        row.DenpyoDay = dt.Day
                        row.DenpyoYearS = dt.Year

                        ' Here the Western-year cells are rewritten as text, while the era cell
                        ' receives the era symbol as its Value.
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoEra").Value = jpnEraData.Symbol
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoYearS").Text = row.DenpyoYearS.ToString()
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoMonthS").Text = row.DenpyoMonth.ToString()
                        Me.dgdShiwakeDenpyo.Item(mRowIndex, "DenpyoDayS").Text = row.DenpyoDay.ToString()

                        ''日付が未入力の場合、セルの色を元に戻す
                        If (row.DenpyoYearS = 0) OrElse (row.DenpyoMonth = 0) OrElse (row.DenpyoDay = 0) Then
                            For Each ColName As String In New String() {"DenpyoYearS", "DenpyoMonthS", "DenpyoDayS"}
                                Me.SetValueColor(mRowIndex, ColName, row, False, Nothing, Nothing)
                            Next
                        End If

                    End If

                    '月次翌期の場合、伝票日付が実行日以降ならインポート対象
                    Dim isInput = Me(row.DenpyoDate)
                    ' isInput comes from the control's default indexer applied to the slip date.
                    ' Comparing it with the current Enabled state of KariInputKbn_Input means
                    ' SetShohizeiInputColumnEnable runs only when that state has to change, and
                    ' isChangeInput records such a change for the KingakuAreaControl call further
                    ' down.
                    Dim isChangeInput As Boolean = False
                    If (Not isInput) Then
                        '月次絞込を消す
                        If dgdShiwakeDenpyo.Item(mRowIndex, "KariInputKbn_Input").Enabled Then
                            Me.SetShohizeiInputColumnEnable(mRowIndex, False, row)
                            isChangeInput = True
                        End If
                    Else
                        ' Re-enabling runs in this order: enable the columns, redraw the tax
                        ' category with RedrawShohizeiKbn, then reapply the empty-input colouring
                        ' with SetNoInputColor.
                        If Not dgdShiwakeDenpyo.Item(mRowIndex, "KariInputKbn_Input").Enabled Then
                            Me.SetShohizeiInputColumnEnable(mRowIndex, True, row)

                            '消費税区分色を再設定
                            Me.RedrawShohizeiKbn(mRowIndex, row, False)

                            Me.SetNoInputColor(mRowIndex, True, False, row, False, Nothing, Nothing)
                            isChangeInput = True
                        End If
                    End If

                    'ステータスを設定
                    '期間範囲外かどうかをチェック
                    If (Not isImportNG) Then
                        ' The checks run in order and the first failure wins, because each later
                        ' one is guarded by isImportNG: period range, then registered month data,
                        ' then closed month. For example, a slip date one day after yokkiToDate
                        ' fails the first check, and neither GetTsukisuData nor the closed-month
                        ' lookup is called.
                        If (Me.shiwakeInputStartDate > row.DenpyoDate OrElse row.DenpyoDate > Me.yokkiToDate) Then
                            isImportNG = True
                            importNGResultText = "期間範囲外"
                            importNGBackColor = Color.Yellow
                        End If
                    End If

                    '期中月次がある場合
                    If (Not isImportNG) Then
                        '登録月次データの取得。
                        Dim tsukisuData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow
                        tsukisuData = Me.GetTsukisuData(row.DenpyoDate)
                        ' A date with no month data, or whose month data does not allow journal
                        ' input, is reported with the same out-of-range text and colour as a date
                        ' outside the period.
                        If (tsukisuData Is Nothing OrElse Not tsukisuData.ShiwakeInputUmu) Then
                            isImportNG = True
                            importNGResultText = "期間範囲外"
                            importNGBackColor = Color.Yellow
                        ElseIf (Not isImportNG) Then
                            '月次データが確定月次の場合

                            If (New ZaiFwTsukisuCalcLogicGW().IsKakuteiTsukiDBLess(Me.UserContext, tsukisuData.KiKbn, row.DenpyoDate.Month, row.DenpyoDate.Day, Me.controlData.ShiwakeKakuteiTsukiData)) Then
                                isImportNG = True
                                importNGResultText = "確定月仕訳"
                                importNGBackColor = Color.Yellow
                            End If

                        End If
                    End If

                    ' The duplicate message is used only when no import error was found, and it
                    ' does not set isImportNG, so a duplicate row stays eligible for import.
                    ' Receipt import mode shows StatusDuplicateCheck in yellow, the three listed
                    ' modes show StatusOverWrite in dark orange, and all other modes prompt for
                    ' the F7 check.
                    If (Not isImportNG AndAlso row.IsNeedDuplicateCheck) Then
                        '重複時（レシートインポートモードの場合のみ）
                        If (Me.m_Mode = ModeType.ReceiptImportMode) Then
                            importNGResultText = StatusDuplicateCheck
                            importNGBackColor = Color.Yellow
                            '賃貸・AI土地評価・スマート督促以外の場合
                        ElseIf (Me.Mode = ModeType.SmartStorageMode _
                        OrElse Me.m_Mode = ModeType.BillOneMode _
                        OrElse Me.m_Mode = ModeType.SmartSeikyuKanriMode) Then
                            importNGResultText = StatusOverWrite
                            importNGBackColor = Color.DarkOrange
                        Else
                            importNGResultText = "要、重複確認(F7)"
                            importNGBackColor = Color.DarkOrange
                        End If

                    End If

                    ' Together with isChangeInput, these flags decide whether KingakuAreaControl
                    ' is called; isChangedSeikyuKbn gathers a SeikyuKbn or tax category change on
                    ' either side.
                    Dim isChangedSeikyuKbn As Boolean = False
                    Dim isChangedKariShohizeiKbn As Boolean = False
                    Dim isChangedKashiShohizeiKbn As Boolean = False

                    '請求区分の自動設定
                    If (isDateUpdate) AndAlso isInput Then

                        Dim isUpdateKariSeikyu As Boolean = False
                        Dim isUpdateKashiSeikyu As Boolean = False

                        ' UpdateSeikyuKbnData is skipped when the caller passes isStopSeikyuUpdate
                        ' as True; otherwise it runs once and the flag is set, and that True value
                        ' is handed on to KingakuAreaControl. A null or MinValue slip date falls
                        ' back to yokkiToDate as the reference date.
                        If Not isStopSeikyuUpdate Then
                            Me.UpdateSeikyuKbnData(If(Not row.IsDenpyoDateNull() AndAlso Not row.DenpyoDate.Equals(DateTime.MinValue), row.DenpyoDate, Me.yokkiToDate))
                            isStopSeikyuUpdate = True
                        End If

                        ' When the caller gives no debit SeikyuKbn data, the row's current code is
                        ' looked up in seikyuKbnList, and a newly created default instance is used
                        ' when the code is not there.
                        If kariSeikyuData Is Nothing Then
                            Dim tempSeikyu As ZaiFwSeikyuKbnData = Nothing

                            kariSeikyuData = If(seikyuKbnList.TryGetValue(row.KariSeikyuKbn, tempSeikyu), tempSeikyu, New ZaiFwSeikyuKbnData())
                        End If


                        '借方請求区分が設定された場合
                        If kariSeikyuData.SeikyuKbn <> String.Empty Then
                            ' A non-empty chosen code is written to the row when it differs from
                            ' the row's code or when its Ryakusho differs from the row's displayed
                            ' name; isDateUpdate is always True inside this block, so the name
                            ' comparison always applies.
                            If (kariSeikyuData.SeikyuKbn <> row.KariSeikyuKbn) OrElse (isDateUpdate AndAlso kariSeikyuData.Ryakusho <> row.KariSeikyuKbnName) Then
                                row.KariSeikyuKbn = kariSeikyuData.SeikyuKbn
                                isUpdateKariSeikyu = True
                            End If
                        Else
                            ' With no chosen code, the previous SeikyuKbn is restored when its
                            ' code still exists in seikyuKbnData. Otherwise the code is derived
                            ' from the slip date, compared against _invoiceKeikasochiFrom and
                            ' _invoiceKeikasochiTo, and from the previous ControlKbn.
                            If Not beforeKariSeikyuData Is Nothing Then
                                Dim tempSeikyu = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = beforeKariSeikyuData.SeikyuKbn)
                                If Not tempSeikyu Is Nothing Then
                                    kariSeikyuData = tempSeikyu
                                    row.KariSeikyuKbn = kariSeikyuData.SeikyuKbn
                                    isUpdateKariSeikyu = True
                                Else
                                    ' A slip date after _invoiceKeikasochiTo with a previous
                                    ' ControlKbn of "2" or "3" clears the debit input, rate and
                                    ' taxation categories, sets SeikyuKbn "2" and jumps to
                                    ' KashiSkip with isUpdateKariSeikyu still False. The debit
                                    ' redraw there is therefore skipped, and the change is handled
                                    ' by the tax category block through isChangedKariShohizeiKbn.
                                    If _invoiceKeikasochiTo < row.DenpyoDate AndAlso beforeKariSeikyuData IsNot Nothing Then
                                        if beforeKariSeikyuData.ControlKbn ="2" orelse beforeKariSeikyuData.ControlKbn ="3" then
                                            row.KariInputKbn = "0"
                                            row.KariZeiritsuKbn = "0"
                                            row.KariKazeiKbn = 0
                                            row.KariSeikyuKbn = "2"
                                            kariSeikyuData = Nothing
                                            isChangedKariShohizeiKbn = True

                                            GoTo KashiSkip
                                        end if


                                    End If

                                    '26.10.01(土) 発生日=インボイス経過措置日付(240930日)まで　"適格請求書発行事業者以外からの仕入れ（80％控除）"に変更
                                    If _invoiceKeikasochiFrom > row.DenpyoDate AndAlso beforeKariSeikyuData IsNot Nothing Then
                                        ' A slip date before _invoiceKeikasochiFrom gets SeikyuKbn
                                        ' "1"; kariSeikyuData becomes Nothing so the redraw block
                                        ' looks the new code up in seikyuKbnList.
                                        row.KariSeikyuKbn = "1"
                                        kariSeikyuData = Nothing
                                        isUpdateKariSeikyu = True
                                    Else
                                        '26.10.01(土) 発生日指定なしもしくは仕訳日付≧(20251001(水)
                                        Dim tempTaishoStartDate = seikyuKbnData.FirstOrDefault(Function(x) Date.Compare(_invoiceKeikasochiFrom, row.DenpyoDate) < 0 AndAlso Date.Compare(row.DenpyoDate, x.TaishoStartDate) >= 0)
                                        ' tempTaishoStartDate is the first seikyuKbnData entry
                                        ' whose TaishoStartDate is on or before the slip date, and
                                        ' only when the slip date is strictly after
                                        ' _invoiceKeikasochiFrom. It is used only when the
                                        ' previous ControlKbn was "2" or "3"; every other case
                                        ' ends with SeikyuKbn "1".
                                        If beforeKariSeikyuData IsNot Nothing Then
                                            If beforeKariSeikyuData.ControlKbn="2" OrElse beforeKariSeikyuData.ControlKbn="3" Then
                                                '確定時又は申告データ作成時に"適格請求書発行事業者からの仕入れ（請求書）or(簡易領収書)"に変更されている場合、
                                                '適格請求書発行事業者以外からの仕入れ(80%控除)へ変更
                                                If Not tempTaishoStartDate Is Nothing Then
                                                    kariSeikyuData = tempTaishoStartDate
                                                    row.KariSeikyuKbn = kariSeikyuData.SeikyuKbn
                                                    isUpdateKariSeikyu = True
                                                    GoTo KashiSkip
                                                End If
                                            End If
                                        End If

                                        row.KariSeikyuKbn = "1"
                                        kariSeikyuData = Nothing
                                        isUpdateKariSeikyu = True

                                    End If
                                End If
                            End If
                        End If
' KashiSkip is reached both after the normal debit handling and from the jumps above. The debit
' cell is redrawn only when isUpdateKariSeikyu is True, after the data object is looked up again
' in seikyuKbnList if it was cleared.
KashiSkip:
                        '請求区分更新時
                        If (isUpdateKariSeikyu) Then
                            '仕訳更新のフラグをtrueにする。
                            isChangedSeikyuKbn = True

                            '選択された仕入区分が無ければ空白のデータを設定
                            If kariSeikyuData Is Nothing Then
                                Dim tempSeikyu As ZaiFwSeikyuKbnData = Nothing

                                kariSeikyuData = If(seikyuKbnList.TryGetValue(row.KariSeikyuKbn, tempSeikyu), tempSeikyu, New ZaiFwSeikyuKbnData())
                            End If

                            '請求区分名を描画
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "KariSeikyuKbn_Input").Value = kariSeikyuData.HyojiName

                            '背景色設定
                            Me.SetSeikyuKbnBackColor(Me.dgdShiwakeDenpyo.Item(mRowIndex, "KariSeikyuKbn_Input"), kariSeikyuData.ControlKbn)
                        End If



                        'kashi

                        If kashiSeikyuData Is Nothing Then
                            ' The credit side repeats the debit logic with the Kashi fields and
                            ' beforeKashiSeikyuData; its jumps go to the KariSkip label, which
                            ' sits after the credit handling.
                            Dim tempSeikyu As ZaiFwSeikyuKbnData = Nothing

                            kashiSeikyuData = If(seikyuKbnList.TryGetValue(row.KashiSeikyuKbn, tempSeikyu), tempSeikyu, New ZaiFwSeikyuKbnData())
                        End If


                        '貸方請求区分が設定された場合
                        If kashiSeikyuData.SeikyuKbn <> String.Empty Then
                            If (kashiSeikyuData.SeikyuKbn <> row.KashiSeikyuKbn) OrElse (isDateUpdate AndAlso kashiSeikyuData.Ryakusho <> row.KashiSeikyuKbnName) Then
                                row.KashiSeikyuKbn = kashiSeikyuData.SeikyuKbn
                                isUpdateKashiSeikyu = True
                            End If
                        Else
                            If Not beforeKashiSeikyuData Is Nothing Then
                                Dim tempSeikyu = seikyuKbnData.FirstOrDefault(Function(x) x.SeikyuKbn = beforeKashiSeikyuData.SeikyuKbn)
                                If Not tempSeikyu Is Nothing Then
                                    kashiSeikyuData = tempSeikyu
                                    row.KashiSeikyuKbn = kashiSeikyuData.SeikyuKbn
                                    isUpdateKashiSeikyu = True
                                Else
                                    If _invoiceKeikasochiTo < row.DenpyoDate AndAlso beforeKashiSeikyuData IsNot Nothing Then
                                        if beforeKashiSeikyuData.ControlKbn="2" orelse beforeKashiSeikyuData.ControlKbn="3" then
                                            row.KashiInputKbn = "0"
                                            row.KashiZeiritsuKbn = "0"
                                            row.KashiKazeiKbn = 0
                                            row.KashiSeikyuKbn = "2"
                                            kashiSeikyuData = Nothing
                                            isChangedKashiShohizeiKbn = True

                                            GoTo KariSkip
                                        End If
                                    End If

                                    '26.10.01(土) 発生日=インボイス経過措置日付(240930日)まで　"適格請求書発行事業者以外からの仕入れ（80％控除）"に変更
                                    If _invoiceKeikasochiFrom > row.DenpyoDate AndAlso beforeKashiSeikyuData IsNot Nothing Then
                                        row.KashiSeikyuKbn = "1"
                                        kashiSeikyuData = Nothing
                                        isUpdateKashiSeikyu = True
                                    Else
                                        '26.10.01(土) 発生日指定なしもしくは仕訳日付≧(20251001(水)

                                        Dim tempTaishoStartDate = seikyuKbnData.FirstOrDefault(Function(x) Date.Compare(_invoiceKeikasochiFrom, row.DenpyoDate) < 0 AndAlso Date.Compare(row.DenpyoDate, x.TaishoStartDate) >= 0)
                                        If beforeKashiSeikyuData IsNot Nothing Then
                                            If beforeKashiSeikyuData.ControlKbn="2" OrElse beforeKashiSeikyuData.ControlKbn="3" then

                                                '確定時又は申告データ作成時に"適格請求書発行事業者からの仕入れ（請求書）or(簡易領収書)"に変更されている場合、
                                                '適格請求書発行事業者以外からの仕入れ(80%控除)へ変更
                                                If Not tempTaishoStartDate Is Nothing Then
                                                    kashiSeikyuData = tempTaishoStartDate
                                                    row.KashiSeikyuKbn = kashiSeikyuData.SeikyuKbn
                                                    isUpdateKashiSeikyu = True
                                                    GoTo KariSkip
                                                End If
                                            End If
                                        End If

                                        row.KashiSeikyuKbn = "1"
                                        kashiSeikyuData = Nothing
                                        isUpdateKashiSeikyu = True

                                    End If
                                End If
                            End If
                        End If
' Credit redraw: the cell shows HyojiName and takes its background from ControlKbn, resolved from
' seikyuKbnList when the data was cleared.
KariSkip:
                        '請求区分更新時
                        If (isUpdateKashiSeikyu) Then
                            '仕訳更新のフラグをtrueにする。
                            isChangedSeikyuKbn = True

                            '選択された仕入区分を設定
                            If kashiSeikyuData Is Nothing Then
                                Dim tempSeikyu As ZaiFwSeikyuKbnData = Nothing

                                kashiSeikyuData = If(seikyuKbnList.TryGetValue(row.KashiSeikyuKbn, tempSeikyu), tempSeikyu, New ZaiFwSeikyuKbnData())
                            End If

                            '請求区分名を描画
                            Me.dgdShiwakeDenpyo.Item(mRowIndex, "KashiSeikyuKbn_Input").Value = kashiSeikyuData.HyojiName

                            '背景色設定
                            Me.SetSeikyuKbnBackColor(Me.dgdShiwakeDenpyo.Item(mRowIndex, "KashiSeikyuKbn_Input"), kashiSeikyuData.ControlKbn)
                        End If

                    End If


                    '借方、貸方いずれかの消費税区分が変わっている場合
                    If (isChangedKariShohizeiKbn OrElse isChangedKashiShohizeiKbn) Then
                        '仕訳更新のフラグをtrueにする。
                        isChangedSeikyuKbn = True

                        '消費税区分を再描画する。
                        Me.RedrawShohizeiKbn(mRowIndex, row, True)

                        '取得する請求区分の一時オブジェクト
                        Dim tempSeikyuData As ZaiFwSeikyuKbnData = Nothing

                        '請求区分が変わっている場合
                        '背景色設定
                        If (isChangedKariShohizeiKbn) Then
                            ' The tax-category branches left the SeikyuKbn data as Nothing, so it
                            ' is resolved from the row's new code before the background is set;
                            ' the tax categories themselves were redrawn just before by
                            ' RedrawShohizeiKbn.
                            If kariSeikyuData Is Nothing Then
                                kariSeikyuData = If(seikyuKbnList.TryGetValue(row.KariSeikyuKbn, tempSeikyuData), tempSeikyuData, New ZaiFwSeikyuKbnData())
                            End If
                            Me.SetSeikyuKbnBackColor(dgdShiwakeDenpyo.Item(mRowIndex, "KariSeikyuKbn_Input"), kariSeikyuData.ControlKbn)
                        End If
                        '請求区分が変わっている場合
                        '背景色設定
                        If (isChangedKashiShohizeiKbn) Then
                            If kashiSeikyuData Is Nothing Then
                                kashiSeikyuData = If(seikyuKbnList.TryGetValue(row.KashiSeikyuKbn, tempSeikyuData), tempSeikyuData, New ZaiFwSeikyuKbnData())
                            End If
                            Me.SetSeikyuKbnBackColor(dgdShiwakeDenpyo.Item(mRowIndex, "KashiSeikyuKbn_Input"), kashiSeikyuData.ControlKbn)
                        End If

                    End If

                    '金額関連コントロールの制御
                    If (isChangedSeikyuKbn OrElse isChangeInput) Then
                        ' KingakuAreaControl receives the resolved SeikyuKbn data and the
                        ' isStopSeikyuUpdate flag, so the amount area follows any SeikyuKbn, tax
                        ' category or input-enable change made above.
                        Me.KingakuAreaControl(mRowIndex, row, True, isStopSeikyuUpdate, kariSeikyuData, kashiSeikyuData)
                    End If

                    ''インポートフラグの設定
                    If (isImportNG) Then
                        ' An import error forces the import check off and locks it; otherwise the
                        ' check is unlocked, but its current value is kept.
                        row.ImportFlg = False
                        row.ImportFlgDisableKbn = True
                    Else
                        row.ImportFlgDisableKbn = False
                    End If

                    '解析不能で無ければ空欄の場合
                    If isDateUpdate AndAlso row.Status <> String.Empty AndAlso (Not row.ImportFlg _
                                                                                AndAlso (isImportNG = False) AndAlso (row.ImportFlgDisableKbn = False)) Then
                        ' row.Status still holds the previous text here, because it is replaced
                        ' only afterwards. For example, a row that showed 日付未設定 had its check
                        ' cleared and locked by the undated path; once a full valid date is
                        ' entered with isDateUpdate True, the check is unlocked above and switched
                        ' back on here.
                        row.ImportFlg = True
                    End If

                    ' An empty result text with a transparent background means the row has no
                    ' issue to show.
                    row.Status = importNGResultText
                    Me.dgdShiwakeDenpyo.Item(mRowIndex, "Status").BackColor = importNGBackColor
                    Me.dgdShiwakeDenpyo.Item(mRowIndex, "Status").ForeColor = Color.Black
                    ' Exit Sub skips the undated handling below, and the Finally block still
                    ' restores Redraw.
                    Exit Sub
                End If
            End If

            'ここまでに日付判定（処理を中断）されていない場合ここに来る
            Dim blankResultText As String = String.Empty
            Dim blankBackColor As Color = Color.Transparent
            Dim blankForeText As Color = Color.Black

            ' A row without a usable date can never be imported: the check is cleared and locked
            ' before the status text is chosen.
            row.ImportFlg = False
            row.ImportFlgDisableKbn = True
            '要重複確認フラグがTrueの場合
            If row.IsNeedDuplicateCheck Then
                '重複時（レシートインポートモードの場合のみ）
                If (Me.m_Mode = ModeType.ReceiptImportMode) Then
                    blankResultText = StatusDuplicateCheck
                    blankBackColor = Color.Yellow
                    '賃貸・AI土地評価・スマート督促以外の場合
                ElseIf (Me.Mode = ModeType.SmartStorageMode _
                OrElse Me.m_Mode = ModeType.BillOneMode _
                OrElse Me.m_Mode = ModeType.SmartSeikyuKanriMode) Then
                    blankResultText = StatusOverWrite
                    blankBackColor = Color.DarkOrange
                Else
                    blankResultText = "要、重複確認(F7)"
                    blankBackColor = Color.DarkOrange
                End If
            End If

            ' Without a duplicate message, StaticStatus 2 is shown as unanalysable in red on
            ' white, and every other row as missing its date in yellow.
            If blankResultText = String.Empty Then
                If row.StaticStatus = 2 Then
                    blankResultText = StatusUnableAnalyze
                    blankBackColor = Color.Red
                    blankForeText = Color.White
                Else
                    blankResultText = "日付未設定"
                    blankBackColor = Color.Yellow
                End If
            End If

            row.Status = blankResultText
            Me.dgdShiwakeDenpyo.Item(mRowIndex, "Status").BackColor = blankBackColor
            Me.dgdShiwakeDenpyo.Item(mRowIndex, "Status").ForeColor = blankForeText

' Target of the early exits for StaticStatus 1, 6 and 7; nothing runs between here and the Finally
' block.
EXIT_PROC:

        Finally
            If suspendedFlag Then
                dgdShiwakeDenpyo.Redraw = True
            End If
        End Try
    End Sub


    ''' <summary>
    ''' セルの最大入力桁数を設定
    ''' </summary>
    ''' <param name="maxLength"></param>
    ''' <param name="isNumericOnly"></param>
    ''' <param name="pos"></param>
    ''' <param name="isAllSelect"></param>
    ''' <remarks></remarks>
    Private Sub SetCellMaxLength(ByVal maxLength As Integer, ByVal isNumericOnly As Boolean, Optional ByVal pos As GrapeCity.Win.ElTabelle.MPosition = Nothing, Optional ByVal isAllSelect As Boolean = True)
        ' A position left at its default selects the active cell; otherwise the cell at pos is
        ' changed, whether it is active or not.
        Dim targetCell As GrapeCity.Win.ElTabelle.MCell
        If (pos = Nothing) Then
            targetCell = Me.dgdShiwakeDenpyo.ActiveCell
        Else
            targetCell = Me.dgdShiwakeDenpyo(pos)
        End If

        ' CType requires the cell's editor to be a TextEditor and throws for any other editor
        ' type. All the work is skipped when the limit already equals maxLength, so repeated calls
        ' leave the caret and selection untouched.
        Dim edr As GrapeCity.Win.ElTabelle.Editors.TextEditor = CType(targetCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
        If edr.MaxLength <> maxLength Then
            ' The selection and caret are saved before the editor is changed so they can be put
            ' back when isAllSelect is False.
            Dim selectionStart As Integer = edr.SelectionStart
            Dim selectionLength As Integer = edr.SelectionLength
            Dim cursorPosition As Integer = edr.CursorPosition
            edr.MaxLength = maxLength
            ' Format "9" limits the editor to digits when isNumericOnly is set, and an empty
            ' format lifts that limit; the editor is then assigned back to the cell.
            edr.Format = If(isNumericOnly, "9", "")
            targetCell.Editor = edr
            ' The End key action is sent only when the changed cell is the active one, and the
            ' Redraw value read before it is written back afterwards.
            If (pos = Nothing) OrElse Me.dgdShiwakeDenpyo.ActivePosition.Equals(pos) Then
                Dim redraw As Boolean = Me.dgdShiwakeDenpyo.Redraw
                Me.dgdShiwakeDenpyo.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndKey)
                Me.dgdShiwakeDenpyo.Redraw = redraw
            End If
            ' With isAllSelect False, the saved selection and caret replace whatever position the
            ' End key action or the editor change left.
            If Not isAllSelect Then
                edr.SelectionStart = selectionStart
                edr.SelectionLength = selectionLength
                edr.CursorPosition = cursorPosition
            End If
        End If

    End Sub

#End Region

#Region "CZaiShiwakeListInputControlUseに対する操作"

    ''' <summary>
    ''' 現在行のデータを取得
    ''' </summary>
    ''' <returns>現在行のデータ</returns>
    ''' <remarks></remarks>
    Private Function GetDataRow(Optional ByVal mRowIndex As Integer = -1) As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow
        ' -1 stands for the active row. The data row is found from that grid row's UniqueKey,
        ' UniqueKeyNumber and UniqueKeySubNumber cells, and the typed table's FindBy method
        ' returns Nothing when no row has that key.
        If (mRowIndex = -1) Then
            mRowIndex = dgdShiwakeDenpyo.ActiveMRowIndex
        End If
        Return Me.ShiwakeData.C_ZaiShiwakeListInputControlUse.FindByUniqueKeyUniqueKeyNumberUniqueKeySubNumber(dgdShiwakeDenpyo.Item(mRowIndex, "UniqueKey").Value.ToString(), CInt(dgdShiwakeDenpyo.Item(mRowIndex, "UniqueKeyNumber").Value), CInt(dgdShiwakeDenpyo.Item(mRowIndex, "UniqueKeySubNumber").Value))
    End Function

#End Region

End Class
