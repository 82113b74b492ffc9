' Loads a saved search pattern into the filter controls, resets those controls to their defaults,
' and checks the from/to ranges before the pattern is used. SetData looks up one pattern row using
' the office ID, the client internal ID and the serial number held by the selected pattern-name
' item, then copies each field into its control. The department and consumption-tax sections are
' filled only when flags in the basic-info and client-info rows allow it. ClearSearchFilter puts
' the controls back to blank or first options and re-enables the "to" controls that SetData may
' have disabled. IsValidInputData clears old error marks, then runs the pair checks in a fixed
' order and stops at the first failure, returning True when an error was shown and False when
' every check passed.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway


Partial Public Class frmZaiKcShiwakeErrorSearchPatternSettei
    Inherits frmZaiFwFormBase

#Region "データの設定"

    ''' <summary>
    ''' Fills every filter control from the pattern row chosen in cboSearchPatternName; controls
    ''' whose row value matches none of the listed codes keep whatever they showed before, so a
    ''' previously loaded pattern can leave its selection in place.
    ''' </summary>
    Private Sub SetData()
        ' Keeps the pattern dataset from the result data in a form field, so the key lookup below
        ' works against the same table the result data carries.
        Me.NikkiChoRenzokuSearchPatternData = Me.ShiwakeErrorSearchPatternSetteiResultData.ZaiNikkiChoRenzokuSearchPattern
        ' The lookup uses a three-part key: office ID, client internal ID, and the selected item's
        ' value converted to Integer as the serial number.
        Dim data As ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow = Me.NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.FindByJimushoIDNaibuIDSerialNumber(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, CType(Me.cboSearchPatternName.SelectedItem.Value, Integer))

        ' When no row matches the key, no control is touched and the screen keeps its current
        ' values.
        If data Is Nothing Then Return

        '勘定科目補助内容のセット
        Me.uclFromKariKamokuHojo.SetKamokuNaibuIDDBValue(data.KariKamokuNaibuIDFrom)
        ' The From pair is filled first because the enable test below reads the account and
        ' sub-account IDs back from this control rather than from the row.
        Me.uclFromKariKamokuHojo.SetHojoNaibuIDDBValue(data.NKariHojoNaibuIDFrom)
        '科目が指定されていない場合には科目(借方)をコンボへ指定できなくする
        If Me.uclFromKariKamokuHojo.GetKamokuNaibuID <> -1 AndAlso Me.uclFromKariKamokuHojo.GetHojoNaibuID = 0 Then
            ' The To control is disabled and blanked to -1 only when a From account is set (ID not
            ' -1) and its sub-account ID is 0; for example, From account set with sub ID 0
            ' disables To, while a From account of -1 leaves To enabled.
            Me.uclToKariKamokuHojo.Enabled = False
            Me.uclToKariKamokuHojo.SetKamokuNaibuIDDBValue(-1)
            Me.uclToKariKamokuHojo.SetHojoNaibuIDDBValue(-1)
        Else
            ' To is explicitly re-enabled here because loading an earlier pattern may have
            ' disabled it; its values then come straight from the row's To columns.
            Me.uclToKariKamokuHojo.Enabled = True
            Me.uclToKariKamokuHojo.SetKamokuNaibuIDDBValue(data.KariKamokuNaibuIDTo)
            Me.uclToKariKamokuHojo.SetHojoNaibuIDDBValue(data.KariHojoNaibuIDTo)
        End If
        ' Debit logic code: only "0" and "1" select an option; any other value leaves the radio
        ' buttons as they were.
        If data.KariRonriKbn.Equals("0") Then
            Me.optKariRonriKbn0.Checked = True
        ElseIf data.KariRonriKbn.Equals("1") Then
            Me.optKariRonriKbn1.Checked = True
        End If
        ' The credit side repeats the debit rule: From is loaded first and read back to decide
        ' whether To is enabled.
        Me.uclFromKashiKamokuHojo.SetKamokuNaibuIDDBValue(data.KashiKamokuNaibuIDFrom)
        Me.uclFromKashiKamokuHojo.SetHojoNaibuIDDBValue(data.NKashiHojoNaibuIDFrom)
        '科目が指定されていない場合には科目(貸方)をコンボへ指定できなくする
        If Me.uclFromKashiKamokuHojo.GetKamokuNaibuID <> -1 AndAlso Me.uclFromKashiKamokuHojo.GetHojoNaibuID = 0 Then
            Me.uclToKashiKamokuHojo.Enabled = False
            Me.uclToKashiKamokuHojo.SetKamokuNaibuIDDBValue(-1)
            Me.uclToKashiKamokuHojo.SetHojoNaibuIDDBValue(-1)
        Else
            Me.uclToKashiKamokuHojo.Enabled = True
            Me.uclToKashiKamokuHojo.SetKamokuNaibuIDDBValue(data.KashiKamokuNaibuIDTo)
            Me.uclToKashiKamokuHojo.SetHojoNaibuIDDBValue(data.KashiHojoNaibuIDTo)
        End If
        '決算書
        If data.KessanShiwakeKbn.Equals("0") Then
            ' Closing-entry code maps "0", "1" and "2" to its three options; other values change
            ' nothing.
            Me.optKessanShiwakeKbn0.Checked = True
        ElseIf data.KessanShiwakeKbn.Equals("1") Then
            Me.optKessanShiwakeKbn1.Checked = True
        ElseIf data.KessanShiwakeKbn.Equals("2") Then
            Me.optKessanShiwakeKbn2.Checked = True
        End If

        '仕訳伝票番号(自)
        Me.txtFromDenpyoNumber.DBValue = data.NDenpyoNumberFrom
        '仕訳伝票番号(至)
        Me.txtToDenpyoNumber.DBValue = data.NDenpyoNumberTo

        '出金額・入金額(自)
        Me.txtFromKingaku.DBValue = data.NKingakuFrom
        '出金額・入金額(至)
        Me.txtToKingaku.DBValue = data.NKingakuTo

        '摘要１～３
        Me.txtTekiyo1.Text = data.Tekiyo1
        ' Description texts are assigned directly; the logic option below decides how the three
        ' texts are combined in the search.
        Me.txtTekiyo2.Text = data.Tekiyo2
        Me.txtTekiyo3.Text = data.Tekiyo3
        '摘要論理
        If data.TekiyoRonriKbn.Equals("0") Then
            Me.optTekiyoRonriKbn0.Checked = True
        ElseIf data.TekiyoRonriKbn.Equals("1") Then
            Me.optTekiyoRonriKbn1.Checked = True
        End If
        '部門設定
        If Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            '部門(借貸)
            Me.cboBumonKariKashiKbn.SelectedIndex = Me.cboBumonKariKashiKbn.FindObject(data.BumonKariKashiKbn, -1, CType(2, TargetMember))
            '部門コード・プロジェクトコード(自)
            Me.uclFromBumonCode.SetNaibuIDDBValue(data.NBumonNaibuIDFrom)
            '部門が指定されていない場合にはプロジェクトをコンボへ指定できなくする
            If Me.uclFromBumonCode.GetBumonNaibuID = 0 Then
                ' Unlike the account pairs, this test looks only at the From department internal
                ' ID: 0 disables To and sets it to -1. The whole department block runs only when
                ' department or project management is on, so otherwise these controls are not
                ' loaded.
                Me.uclToBumonCode.Enabled = False
                Me.uclToBumonCode.SetNaibuIDDBValue(-1)
            Else
                Me.uclToBumonCode.Enabled = True
                ' To is re-enabled before its value is set, which undoes a disable left by a
                ' previous pattern.
                Me.uclToBumonCode.SetNaibuIDDBValue(data.BumonNaibuIDTo)
            End If
        End If
        '消費税関連
        If Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") = False OrElse Me.BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            '入力借貸
            Me.cboInputKariKashiKbn.SelectedIndex = Me.cboInputKariKashiKbn.FindObject(data.InputKariKashiKbn, -1, CType(2, TargetMember))
            '税率借貸
            Me.cboZeiritsuKariKashiKbn.SelectedIndex = Me.cboZeiritsuKariKashiKbn.FindObject(data.ZeiritsuKariKashiKbn, -1, CType(2, TargetMember))
            '課税借貸
            Me.cboKazeiKariKashiKbn.SelectedIndex = Me.cboKazeiKariKashiKbn.FindObject(data.KazeiKariKashiKbn, -1, CType(2, TargetMember))
            '請求借貸
            Me.cboSeikyuKariKashiKbn.SelectedIndex = Me.cboSeikyuKariKashiKbn.FindObject(data.SeikyuKariKashiKbn, -1, CType(2, TargetMember))
            '入力照合
            Me.cboInputMatchKbn.SelectedIndex = Me.cboInputMatchKbn.FindObject(data.InputMatchKbn, -1, CType(2, TargetMember))
            '入力区分
            If data.IsInputKbnNull = True Then
                ' This block runs only when the client's KazeiKbn is not "0" or the basic info's
                ' MenzeiShohizeiCalcKbn flag is set; otherwise no tax control is loaded. The null
                ' test comes first, so InputKbn is read only when it holds a value. "0", "1" and
                ' "2" map to the three other options.
                Me.optInputKbnNull.Checked = True
            ElseIf data.InputKbn.Equals("0") Then
                Me.optInputKbn0.Checked = True
            ElseIf data.InputKbn.Equals("1") Then
                Me.optInputKbn1.Checked = True
            ElseIf data.InputKbn.Equals("2") Then
                Me.optInputKbn2.Checked = True
            End If
            '税率照合
            Me.cboZeiritsuMatchKbn.SelectedIndex = Me.cboZeiritsuMatchKbn.FindObject(data.NZeiritsuMatchKbn, -1, CType(2, TargetMember))
            '税率区分
            If data.IsZeiritsuKbnNull Then
                ' A null tax-rate code clears the control to DBNull; otherwise FindObject starts
                ' from index 0 here, whereas the other combos in this method start from -1.
                Me.uclZeiritsuKbn.DBValue = System.DBNull.Value
            Else
                Me.uclZeiritsuKbn.SelectedIndex = Me.uclZeiritsuKbn.FindObject(data.ZeiritsuKbn, 0, CType(2, TargetMember))
            End If
            '課税照合
            Me.cboKazeiMatchKbn.SelectedIndex = Me.cboKazeiMatchKbn.FindObject(data.NKazeiMatchKbn, -1, CType(2, TargetMember))
            '課税区分(自)・課税区分(至)
            Me.uclFromKazeiKbn.DBValue = data.NKazeiKbnFrom
            ' Tax-category From and To are assigned as stored, with no enable/disable pairing like
            ' the account and department ranges.
            Me.uclToKazeiKbn.DBValue = data.NKazeiKbnTo
            '請求照合
            Me.cboSeikyuMatchKbn.SelectedIndex = Me.cboSeikyuMatchKbn.FindObject(data.NSeikyuMatchKbn, -1, CType(2, TargetMember))
            '請求区分
            Me.cmbSeikyuKbn.TargetDate = ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, ZaiFwConst.KiKbn.KOREIJI)
            ' TargetDate is assigned from the date returned for KiKbn.KOREIJI before the stored
            ' SeikyuKbn is looked up in the same combo; keep that order when editing.
            Me.cmbSeikyuKbn.SelectedIndex = Me.cmbSeikyuKbn.FindObject(data.SeikyuKbn, -1, CType(2, TargetMember))
            '検索税込区分
            Select Case data.ZeikomiSanmanKbn
                ' The stored code runs opposite to the option numbering: 1 selects option 4, 2
                ' selects 3, 3 selects 2, and 4 selects 1. Any other value, such as 0 or 5,
                ' selects option 0.
                Case 1
                    Me.optSearchZeikomiKbn4.Checked = True
                Case 2
                    Me.optSearchZeikomiKbn3.Checked = True
                Case 3
                    Me.optSearchZeikomiKbn2.Checked = True
                Case 4
                    Me.optSearchZeikomiKbn1.Checked = True
                Case Else
                    Me.optSearchZeikomiKbn0.Checked = True
            End Select
            If data.TokureiName = String.Empty OrElse Me.gpbTokurei.Enabled = False Then
                ' An empty special-case name, or a disabled special-case group, always falls back
                ' to the first item.
                Me.cmbTokurei.SelectedIndex = 0
            Else
                Select Case data.TokureiName
                    Case Space(1), "*"
                        ' A single space or "*" is matched through FindString rather than by the
                        ' substring scan below.
                        Me.cmbTokurei.SelectedIndex = Me.cmbTokurei.FindString(data.TokureiName, -1, CType(0, TargetMember))
                    Case Else
                        ' Index 0 is set first as the fallback. The loop then picks the first item
                        ' whose text contains TokureiName anywhere (LastIndexOf returns -1 only
                        ' when it is absent). For example, with items "x", "Ab" and "AbC" and a
                        ' name of "Ab", index 1 is selected.
                        Me.cmbTokurei.SelectedIndex = 0
                        For i As Integer = 0 To cmbTokurei.Items.Count - 1
                            If cmbTokurei.Items.Item(i).ToString.LastIndexOf(data.TokureiName) <> -1 Then
                                Me.cmbTokurei.SelectedIndex = i
                                Exit For
                            End If
                        Next i
                End Select
            End If

        End If
        '確認マーク
        If data.IsKakuninMarkNaibuIDNull Then
            ' A null confirmation-mark ID clears the control to DBNull; otherwise the control is
            ' set through its own internal-ID setter.
            Me.uclKakuninMark.DBValue = System.DBNull.Value
        Else
            Me.uclKakuninMark.SetKakuninMarkNaibuID(data.KakuninMarkNaibuID)
        End If

        '付箋行き先区分
        If data.IsFusenColorKbnNull Then
            ' A null colour code maps to NO_SELECT; otherwise the stored number is cast straight
            ' to the ClipNoteColorType enum.
            Me.uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.NO_SELECT
        Else
            Me.uclNarrowFusen.ColorType = CType(data.FusenColorKbn, ZaiFwConst.ClipNoteColorType)
        End If
        ' The note text is assigned whatever the colour branch chose, including when the colour is
        ' NO_SELECT.
        Me.uclNarrowFusen.InputText = data.FusenText
        '域内取引区分
        If data.NaibuTorihikiKbn.Equals("0") Then
            ' Internal-transaction code maps "0", "1" and "2" to its options; other values change
            ' nothing.
            Me.optNaibuTorihikiKbn0.Checked = True
        ElseIf data.NaibuTorihikiKbn.Equals("1") Then
            Me.optNaibuTorihikiKbn1.Checked = True
        ElseIf data.NaibuTorihikiKbn.Equals("2") Then
            Me.optNaibuTorihikiKbn2.Checked = True
        End If
        '削除表示区分
        If Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = True Then
            ' The deleted-slip option is loaded only when DelDenpyoDispKbn is on in the basic
            ' info; otherwise it keeps its current state.
            If data.DeleteKbn.Equals("0") Then
                Me.optDeleteKbn0.Checked = True
            ElseIf data.DeleteKbn.Equals("1") Then
                Me.optDeleteKbn1.Checked = True
            ElseIf data.DeleteKbn.Equals("2") Then
                Me.optDeleteKbn2.Checked = True
            End If
        End If

        '伝票番号採番区分
        If data.SortNumberKbn.Equals("0") Then
            ' Number-ordering code: only "0" and "1" select an option.
            Me.optSortNumberKbn0.Checked = True
        ElseIf data.SortNumberKbn.Equals("1") Then
            Me.optSortNumberKbn1.Checked = True
        End If

    End Sub

#End Region


#Region "クリア"

    ''' <summary>
    ''' 抽出条件のクリア
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearSearchFilter()

        '勘定科目補助
        Me.uclFromKariKamokuHojo.SetKamokuNaibuIDDBValue(-1)
        ' Both debit controls are set to -1, and To is re-enabled so a disable left by SetData
        ' does not carry over into a blank filter.
        Me.uclFromKariKamokuHojo.SetHojoNaibuIDDBValue(-1)
        Me.uclToKariKamokuHojo.Enabled = True
        Me.uclToKariKamokuHojo.SetKamokuNaibuIDDBValue(-1)
        Me.uclToKariKamokuHojo.SetHojoNaibuIDDBValue(-1)
        '論理(借方)
        Me.optKariRonriKbn0.Checked = True

        '勘定科目補助
        Me.uclFromKashiKamokuHojo.SetKamokuNaibuIDDBValue(-1)
        ' The credit pair is reset the same way as the debit pair, including re-enabling To.
        Me.uclFromKashiKamokuHojo.SetHojoNaibuIDDBValue(-1)
        Me.uclToKashiKamokuHojo.Enabled = True
        Me.uclToKashiKamokuHojo.SetKamokuNaibuIDDBValue(-1)
        Me.uclToKashiKamokuHojo.SetHojoNaibuIDDBValue(-1)

        '決算書
        Me.optKessanShiwakeKbn0.Checked = True

        '仕訳伝票番号(自)
        Me.txtFromDenpyoNumber.Clear()
        '仕訳伝票番号(至)
        Me.txtToDenpyoNumber.Clear()

        '出金額・入金額(自)
        Me.txtFromKingaku.Clear()
        '出金額・入金額(至)
        Me.txtToKingaku.Clear()

        '摘要１～３
        Me.txtTekiyo1.Clear()
        ' Clear empties each description box; the logic option is then set back to option 0.
        Me.txtTekiyo2.Clear()
        Me.txtTekiyo3.Clear()
        '摘要論理
        Me.optTekiyoRonriKbn0.Checked = True

        '部門設定
        '部門(借貸)
        Me.cboBumonKariKashiKbn.SelectedIndex = 0
        '部門コード・プロジェクトコード(自)
        Me.uclFromBumonCode.DBValue = System.DBNull.Value
        ' The department controls are cleared to DBNull, not -1 as in SetData, and To is
        ' re-enabled. This reset and the tax resets below run without the basic-info flags that
        ' SetData checks.
        Me.uclToBumonCode.Enabled = True
        Me.uclToBumonCode.DBValue = System.DBNull.Value

        '消費税関連
        '入力借貸
        Me.cboInputKariKashiKbn.SelectedIndex = 0
        '入力照合
        Me.cboInputMatchKbn.SelectedIndex = 0
        '入力区分
        Me.optInputKbnNull.Checked = True
        '税率借貸
        Me.cboZeiritsuKariKashiKbn.SelectedIndex = 0
        '税率照合
        Me.cboZeiritsuMatchKbn.SelectedIndex = 0
        '税率区分
        Me.uclZeiritsuKbn.DBValue = System.DBNull.Value
        '課税借貸
        Me.cboKazeiKariKashiKbn.SelectedIndex = 0
        '課税照合
        Me.cboKazeiMatchKbn.SelectedIndex = 0
        '課税区分(自)・課税区分(至)
        Me.uclFromKazeiKbn.DBValue = System.DBNull.Value
        ' Both tax-category bounds are cleared to DBNull.
        Me.uclToKazeiKbn.DBValue = System.DBNull.Value
        '請求借貸
        Me.cboSeikyuKariKashiKbn.SelectedIndex = 0
        '請求照合
        Me.cboSeikyuMatchKbn.SelectedIndex = 0
        '請求区分
        Me.cmbSeikyuKbn.SelectedIndex = 0
        '検索税込区分
        Me.optSearchZeikomiKbn0.Checked = True
        '確認マーク
        Me.uclKakuninMark.DBValue = System.DBNull.Value
        '付箋行き先区分
        Me.uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.NO_SELECT
        ' The note text is emptied together with the colour reset, so no text remains once
        ' NO_SELECT is set.
        Me.uclNarrowFusen.InputText = String.Empty
        '域内取引区分
        Me.optNaibuTorihikiKbn0.Checked = True
        '削除表示区分
        Me.optDeleteKbn0.Checked = True
        '特例
        Me.cmbTokurei.SelectedIndex = 0

        '伝票番号採番区分
        Me.optSortNumberKbn0.Checked = True

    End Sub

#End Region

#Region "入力チェック"

    ''' <summary>
    ''' 項目のチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean

        'エラークリア
        Me.txtSearchPatternName.ClearError()                    '検索パターン名称
        ' Error marks from an earlier run are cleared first, so after this call only the controls
        ' of the failing check are marked.
        Me.uclFromKariKamokuHojo.ClearError()                   '借方 科目補助
        Me.uclToKariKamokuHojo.ClearError()
        Me.uclFromKashiKamokuHojo.ClearError()                  '貸方 科目補助
        Me.uclToKashiKamokuHojo.ClearError()
        Me.txtFromDenpyoNumber.ClearError()                     '仕訳伝票番号
        Me.txtToDenpyoNumber.ClearError()
        Me.txtFromKingaku.ClearError()                          '出金額・入金額
        Me.txtToKingaku.ClearError()
        Me.uclFromBumonCode.ClearError()                        '部門コード・プロジェクトコード
        Me.uclToBumonCode.ClearError()
        Me.uclFromKazeiKbn.ClearError()                         '課税区分
        Me.uclToKazeiKbn.ClearError()

        '------------------------------------------------------------
        '    「借方 自 科目コード入力 ＞ 借方 至 科目コード入力」
        '　　「借方 自 科目コード入力 ＞ 借方 至 科目補助コード入力」
        If CheckFromKariKamokuHojoEmpty() = True Then
            ' Each range is checked in the same order: From empty, then To empty, then From
            ' greater than To. The first failure returns at once, so one call shows at most one
            ' message.
            Return True
        End If

        '------------------------------------------------------------
        '   「借方 科目コード・補助科目コード(自)入力 ＞ 借方 科目コード・補助科目コード(至)未入力」
        If CheckToKariKamokuHojoEmpty() = True OrElse CheckKariKamokuHojoOver() = True Then
            ' OrElse skips the order check when the To-empty check has already failed, so the two
            ' messages never appear together.
            Return True
        End If

        '------------------------------------------------------------
        '   「貸方 科目コード・補助科目コード(自)未入力 ＞ 貸方 科目コード・補助科目コード(至)入力」
        If CheckFromKashiKamokuHojoEmpty() = True Then
            ' The credit checks repeat the debit sequence on the credit controls.
            Return True
        End If

        '------------------------------------------------------------
        '   「貸方 科目コード・補助科目コード(自)入力 ＞ 貸方 科目コード・補助科目コード(至)未入力」
        If CheckToKashiKamokuHojoEmpty() = True OrElse Me.CheckKashiKamokuHojoOver() = True Then
            Return True
        End If

        '------------------------------------------------------------
        '   「仕訳伝票番号(自) 数値入力 ＞ 仕訳伝票番号(至) 数値入力」
        If Me.CheckFromDenpyoNumberEmpty() = True Then
            ' Slip-number checks compare the controls' Text, so a value counts as entered as soon
            ' as any text is present.
            Return True
        End If

        '------------------------------------------------------------
        '   「仕訳伝票番号(自) 空 ＞ 仕訳伝票番号(至) 数値入力」
        If Me.CheckToDenpyoNumberEmpty() = True OrElse Me.CheckDenpyoNumberOver() = True Then
            Return True
        End If

        '------------------------------------------------------------
        '   「出金額・入金額(自) 空 ＞ 出金額・入金額(至) 値入力」
        If Me.CheckFromKingakuEmpty() = True Then
            ' Amount checks follow the same From-empty, To-empty, then order sequence.
            Return True
        End If

        '------------------------------------------------------------
        '   「出金額・入金額(自) 値入力 ＞ 出金額・入金額(至) 空」
        If Me.CheckToKingakuEmpty() = True OrElse Me.CheckKingakuOver() = True Then
            Return True
        End If

        '------------------------------------------------------------
        '   ＜前提＞(フォーカス移動順で並び順が変わってしまっているので注意)
        '   「部門コード・プロジェクトコード(自)空 ＞ 部門コード・プロジェクトコード(至) 入力」
        If Me.CheckFromBumonCodeEmpty() = True Then
            ' Department checks run after the amount checks whatever the visual layout; moving
            ' them changes which error the user sees first.
            Return True
        End If

        '------------------------------------------------------------
        '    「部門コード・プロジェクトコード(自) 入力 ＞ 部門コード・プロジェクトコード(至) 空」
        '　　「部門コード・プロジェクトコード(自)入力 ＞ 部門コード・プロジェクトコード(至) 入力」
        If Me.CheckToBumonCodeEmpty() = True OrElse Me.CheckBumonCodeOver() = True Then
            Return True
        End If

        '------------------------------------------------------------
        '   ＜前提＞(フォーカス移動順で並び順が変わってしまっているので注意)
        '   「課税区分(自) 空 ＞ 課税区分(至) 入力」
        If Me.CheckFromKazeiKbnEmpty() = True Then
            ' Tax-category checks come last, so they run only when every earlier range has passed.
            Return True
        End If

        '------------------------------------------------------------
        '    「課税区分(自) 入力 ＞ 課税区分(至) 空」
        '　　「課税区分(自) 入力 ＞ 課税区分(至) 入力」
        If Me.CheckToKazeiKbnEmpty() = True OrElse Me.CheckKazeiKbnOver() = True Then
            Return True
        End If

        ' False means every check passed and no control is marked.
        Return False

    End Function

    ''' <summary>
    ''' 借方科目コード(自)0入力 ＞ 借方科目コード(至)科目コード入力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckFromKariKamokuHojoEmpty() As Boolean
        ' KamokuCode -1 means no code is entered. The From control is flagged only when To has a
        ' code and is enabled; a To disabled by SetData is never checked.
        If Me.uclFromKariKamokuHojo.KamokuCode = -1 _
        AndAlso Me.uclToKariKamokuHojo.KamokuCode <> -1 _
        AndAlso Me.uclToKariKamokuHojo.Enabled Then
            UIUtil.ShowMessage(Me.UserContext, ErrKamokuCode, "", "", "", "", "", "")
            Me.uclFromKariKamokuHojo.SetError()
            Me.uclFromKariKamokuHojo.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 借方科目コード(自)科目コード入力 ＞ 借方科目コード(至)0入力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckToKariKamokuHojoEmpty() As Boolean
        ' This is the reverse case: a From code with no To code puts the error and focus on To.
        If Me.uclFromKariKamokuHojo.KamokuCode <> -1 _
        AndAlso Me.uclToKariKamokuHojo.KamokuCode = -1 _
        AndAlso Me.uclToKariKamokuHojo.Enabled Then
            UIUtil.ShowMessage(Me.UserContext, ErrKamokuCode, "", "", "", "", "", "")
            Me.uclToKariKamokuHojo.SetError()
            Me.uclToKariKamokuHojo.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 借方科目コード(自)科目コード入力 ＞ 借方科目コード(至)科目コード入力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckKariKamokuHojoOver() As Boolean
        ' A disabled To has been set to -1, so comparing it would be meaningless, and the check
        ' passes.
        If Me.uclToKariKamokuHojo.Enabled = False Then
            Return False
        End If
        Dim fromKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim toKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim tmpKmkCodeFrom As String = ""
        Dim tmpKmkCodeTo As String = ""

        ' A missing row on either side leaves its code as "", which takes part in the comparison
        ' below.
        fromKamokuRow = DirectCast(Me.uclFromKariKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        toKamokuRow = DirectCast(Me.uclToKariKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

        '自
        If fromKamokuRow IsNot Nothing Then
            tmpKmkCodeFrom = fromKamokuRow.KamokuCodeChar
        End If

        '至
        If toKamokuRow IsNot Nothing Then
            tmpKmkCodeTo = toKamokuRow.KamokuCodeChar
        End If

        ' The character codes are compared with String.Compare, so the order is textual, not
        ' numeric. For example, From "410" and To "120" gives a negative result and an error. A To
        ' of "" against a non-empty From also fails, while two empty codes compare equal and pass.
        If String.Compare(tmpKmkCodeTo, tmpKmkCodeFrom) < 0 Then
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            Me.uclFromKariKamokuHojo.SetError()
            Me.uclToKariKamokuHojo.SetError()
            Me.uclFromKariKamokuHojo.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 貸方科目コード(自)0入力 ＞ 貸方科目コード(至)科目コード入力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckFromKashiKamokuHojoEmpty() As Boolean
        ' This mirrors the debit check for the credit controls, with the same guard on To being
        ' enabled.
        If Me.uclFromKashiKamokuHojo.KamokuCode = -1 _
        AndAlso Me.uclToKashiKamokuHojo.KamokuCode <> -1 _
        AndAlso Me.uclToKashiKamokuHojo.Enabled Then
            UIUtil.ShowMessage(Me.UserContext, ErrKamokuCode, "", "", "", "", "", "")
            Me.uclFromKashiKamokuHojo.SetError()
            Me.uclFromKashiKamokuHojo.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 貸方科目コード(自)科目コード入力 ＞ 貸方科目コード(至)0入力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckToKashiKamokuHojoEmpty() As Boolean
        ' A credit From code with no enabled To code marks To and moves focus to it.
        If Me.uclFromKashiKamokuHojo.KamokuCode <> -1 _
        AndAlso Me.uclToKashiKamokuHojo.KamokuCode = -1 _
        AndAlso Me.uclToKashiKamokuHojo.Enabled Then
            UIUtil.ShowMessage(Me.UserContext, ErrKamokuCode, "", "", "", "", "", "")
            Me.uclToKashiKamokuHojo.SetError()
            Me.uclToKashiKamokuHojo.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 貸方科目コード(自)科目コード入力 ＞ 貸方科目コード(至)科目コード入力
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckKashiKamokuHojoOver() As Boolean
        ' A disabled credit To skips the order test, as on the debit side.
        If Me.uclToKashiKamokuHojo.Enabled = False Then
            Return False
        End If
        Dim fromKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim toKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        Dim tmpKmkCodeFrom As String = ""
        Dim tmpKmkCodeTo As String = ""


        fromKamokuRow = DirectCast(Me.uclFromKashiKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        toKamokuRow = DirectCast(Me.uclToKashiKamokuHojo.GetSelectKamokuRow, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)

        '自
        If fromKamokuRow IsNot Nothing Then
            tmpKmkCodeFrom = fromKamokuRow.KamokuCodeChar
        End If

        '至
        If toKamokuRow IsNot Nothing Then
            tmpKmkCodeTo = toKamokuRow.KamokuCodeChar
        End If

        ' The textual comparison is the same as the debit side: To sorting before From marks both
        ' controls and focuses From.
        If String.Compare(tmpKmkCodeTo, tmpKmkCodeFrom) < 0 Then
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            Me.uclFromKashiKamokuHojo.SetError()
            Me.uclToKashiKamokuHojo.SetError()
            Me.uclFromKashiKamokuHojo.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 仕訳伝票番号(自) 数値入力 ＞ 仕訳伝票番号(至) 数値入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckFromDenpyoNumberEmpty() As Boolean
        ' The test is on Text: an empty From with any To text is an error placed on From.
        If Me.txtFromDenpyoNumber.Text.Equals(String.Empty) _
        AndAlso Not Me.txtToDenpyoNumber.Text.Equals(String.Empty) Then
            UIUtil.ShowMessage(Me.UserContext, ErrDenpyoNumberZero, "", "", "", "", "", "")
            Me.txtFromDenpyoNumber.SetError()
            Me.txtFromDenpyoNumber.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 仕訳伝票番号(自) 数値入力 ＞ 仕訳伝票番号(至) 数値入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckToDenpyoNumberEmpty() As Boolean
        ' A From number with an empty To puts the error on To.
        If Not Me.txtFromDenpyoNumber.Text.Equals(String.Empty) _
        AndAlso Me.txtToDenpyoNumber.Text.Equals(String.Empty) Then
            UIUtil.ShowMessage(Me.UserContext, ErrDenpyoNumberZero, "", "", "", "", "", "")
            Me.txtToDenpyoNumber.SetError()
            Me.txtToDenpyoNumber.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 仕訳伝票番号(自) 数値入力 ＞ 仕訳伝票番号(至) 数値入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckDenpyoNumberOver() As Boolean
        ' Both values go through NullReplace.NInt before comparing. Equal numbers pass; for
        ' example, From 100 and To 50 fails, and focus goes to From.
        If NullReplace.NInt(Me.txtToDenpyoNumber.Value) < NullReplace.NInt(Me.txtFromDenpyoNumber.Value) Then
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            Me.txtFromDenpyoNumber.SetError()
            Me.txtToDenpyoNumber.SetError()
            Me.txtFromDenpyoNumber.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 出金額・入金額(自) 数値入力 ＞ 出金額・入金額(至) 値入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckFromKingakuEmpty() As Boolean
        ' The amount From-empty test reads Text, like the slip-number checks.
        If Me.txtFromKingaku.Text.Equals(String.Empty) _
        AndAlso Not Me.txtToKingaku.Text.Equals(String.Empty) Then
            UIUtil.ShowMessage(Me.UserContext, ErrDenpyoKingaku, "", "", "", "", "", "")
            Me.txtFromKingaku.SetError()
            Me.txtFromKingaku.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 出金額・入金額(自) 数値入力 ＞ 出金額・入金額(至) 値入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckToKingakuEmpty() As Boolean
        ' This check reads DisplayText instead of Text, so it goes by what each amount control
        ' currently displays.
        If Not Me.txtFromKingaku.DisplayText.Equals(String.Empty) _
        AndAlso Me.txtToKingaku.DisplayText.Equals(String.Empty) Then
            UIUtil.ShowMessage(Me.UserContext, ErrDenpyoKingaku, "", "", "", "", "", "")
            Me.txtToKingaku.SetError()
            Me.txtToKingaku.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 出金額・入金額(自) 数値入力 ＞ 出金額・入金額(至) 値入力
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckKingakuOver() As Boolean
        ' Amounts are compared as Decimal after NullReplace.NDec; a To below From marks both
        ' controls, and equal amounts pass.
        If NullReplace.NDec(Me.txtToKingaku.Value) < NullReplace.NDec(Me.txtFromKingaku.Value) Then
            UIUtil.ShowMessage(Me.UserContext, ErrJiOver, "", "", "", "", "", "")
            Me.txtFromKingaku.SetError()
            Me.txtToKingaku.SetError()
            Me.txtFromKingaku.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 部門コード・プロジェクトコード(自)0 ＞ 部門コード・プロジェクトコード(至) 0
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckFromBumonCodeEmpty() As Boolean
        ' An empty From department with To text is an error only while To is enabled, so a To
        ' disabled by SetData is skipped.
        If Me.uclFromBumonCode.Text.Equals(String.Empty) _
        AndAlso Not Me.uclToBumonCode.Text.Equals(String.Empty) _
        AndAlso Me.uclToBumonCode.Enabled Then
            UIUtil.ShowMessage(Me.UserContext, ErrBumonCode, "", "", "", "", "", "")
            Me.uclFromBumonCode.SetError()
            Me.uclFromBumonCode.Focus()
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' 部門コード・プロジェクトコード(自)値入力 ＞ 部門コード・プロジェクトコード(至) 0
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckToBumonCodeEmpty() As Boolean
        ' A From department with an empty, enabled To puts the error and focus on To.
        If Not Me.uclFromBumonCode.Text.Equals(String.Empty) _
        AndAlso Me.uclToBumonCode.Text.Equals(String.Empty) _
        AndAlso Me.uclToBumonCode.Enabled Then
            UIUtil.ShowMessage(Me.UserContext, ErrBumonCode, "", "", "", "", "", "")
            Me.uclToBumonCode.SetError()
            Me.uclToBumonCode.Focus()
            Return True
        End If

        Return False
    End Function

#End Region

End Class
