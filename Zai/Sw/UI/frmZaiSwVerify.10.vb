' Fills the read-only "previous voucher" area from the row at denpyoPos in rowShiwakeDenpyo,
' clears the previous and input voucher areas, locks and unlocks the input panel, and validates
' either area. SetMaeDenpyo always starts by calling ClearMaeDenpyo, which in turn calls
' ClearMaeDenpyoShohizei, so a refill never leaves stale values. ClearInputDenpyo is reached from
' both SetNyuryokuHuka and CancelNyuryokuHuka, and its tax-field enabling depends on the shared
' Mode flag at the time of the call. Both error checks run their validators in screen order and
' stop at the first failure, returning True after a message has been shown.
Option Explicit On

Imports System.Drawing
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwVerify
    Inherits frmZaiFwFormBase

#Region "前伝票情報設定 SetMaeDenpyo"
    ''' <summary>
    ''' 前伝票情報設定 SetMaeDenpyo
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetMaeDenpyo()
        ' 前伝票情報クリア
        ClearMaeDenpyo()
        ' With no row collection, only the clearing done just above takes effect and the
        ' previous-voucher area is left empty.
        If rowShiwakeDenpyo Is Nothing Then Exit Sub

        ' denpyoPos picks which row is shown; it must be a valid index into rowShiwakeDenpyo.
        Dim preRow As M_ZaiShiwakeDenpyoRow = rowShiwakeDenpyo(denpyoPos)
        ' 伝票日付
        Dim shiwakeDate As Date = If(Not preRow.IsDenpyoDateNull(), preRow.DenpyoDate, TsukiToDate())

        ' Whether tax fields are shown is decided by the voucher's own date, or by TsukiToDate()
        ' when that date is null; the same date drives UpdateSeikyuKbnData and SetInputAreaEnable
        ' below.
        Dim isSeikyuKbnUse As Boolean = IsUseShohizei(shiwakeDate)

        ' Called before any request-category lookup in this method (GetSeikyuCode and the Me(...)
        ' lookups), using the same date as the tax decision.
        UpdateSeikyuKbnData(shiwakeDate) '請求区分を取得する

        txtPreDenpyoNumber.Value = preRow.NDenpyoNumber

        ' When the month selected for verification equals KessanTsuki, the month box shows
        ' KessanTsuki rather than the calendar month of the voucher date; ClearMaeDenpyo keeps the
        ' month text in that same case.
        Dim workTUki As Integer = NullReplace.NInt(uclVerifyTsuki.Value)
        If workTUki = KessanTsuki Then
            txtPreDenpyoDateMonth.Value = KessanTsuki
        Else
            txtPreDenpyoDateMonth.Value = Month(preRow.DenpyoDate)
        End If

        txtPreDenpyoDateDay.Value = DateAndTime.Day(preRow.DenpyoDate)

        ' 借方科目
        uclPreKariKamokuCode.SetNaibuIDDBValue(preRow.KariKamokuNaibuID)
        ' The name is written only when one is found; otherwise the name box keeps the empty text
        ' set by ClearMaeDenpyo.
        Dim kamokuName As String = uclPreKariKamokuCode.GetKamokuname
        If kamokuName IsNot Nothing Then
            txtPreKariKamokuHyojiName.Text = kamokuName
        End If

        ' 部門／プロジェクト利用
        SetBumonDisplayMode(uclPreKariKamokuCode, uclPreKariBumonCode)

        '本伝票科目
        SetBumonDisplayMode(txtKariKamokuCode, txtKariBumonCode)

        ' 補助利用
        If uclPreKariKamokuCode.GetHojoUseKbn Then
            ' 補助コード
            uclPreKariHojoCode.KamokuNaibuID = preRow.KariKamokuNaibuID
            ' KamokuNaibuID is set before the sub-account ID, so the sub-account control already
            ' has its account when the value is assigned.
            uclPreKariHojoCode.SetNaibuIDDBValue(preRow.KariHojoNaibuID)
            ' 補助名称
            Dim hojoName As String = GetHojoName(preRow.KariKamokuNaibuID, preRow.KariHojoNaibuID)
            If hojoName IsNot Nothing Then
                txtPreKariHojoHyojiName.Text = hojoName
            End If
        Else
            ' -1 with DBNull marks "no sub-account"; IsAllPreErrorCheck treats GetHojoNaibuID = -1
            ' as an error only when the account uses sub-accounts, so this state passes for such
            ' accounts.
            uclPreKariHojoCode.KamokuNaibuID = -1
            uclPreKariHojoCode.DBValue = DBNull.Value
        End If

        ' 部門コード
        If Not basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso Not basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            ' With neither department nor project management switched on, the code is blanked; the
            ' error checks ask for a department/project code only when one of these flags is on.
            uclPreKariBumonCode.DBValue = DBNull.Value
        Else
            uclPreKariBumonCode.SetNaibuIDDBValue(preRow.KariBumonNaibuID)
        End If

        '消費税使用か？
        If isSeikyuKbnUse = False Then
            ' When consumption tax is not in use for the voucher date, the four debit-side tax
            ' fields are emptied rather than filled from the row.
            txtPreKariInputKbn.Clear()
            txtPreKariZeiritsuKbn.Clear()
            txtPreKariKazeiKbn.DBValue = DBNull.Value
            txtPreKariSeikyuKbn.Clear()
        Else
            ' 入力区分
            txtPreKariInputKbn.Text = preRow.KariInputKbn

            ' 課税区分
            txtPreKariZeiritsuKbn.Text = preRow.KariZeiritsuKbn

            ' The tax-category box takes the N-prefixed property of the row through Value, unlike
            ' the text fields around it.
            txtPreKariKazeiKbn.Value = preRow.NKariKazeiKbn

            ' 請求区分
            txtPreKariSeikyuKbn.Text = GetSeikyuCode(preRow.KariSeikyuKbn)
        End If

        ' 貸方科目
        uclPreKashiKamokuCode.SetNaibuIDDBValue(preRow.KashiKamokuNaibuID)
        ' Same handling as the debit side: the name is written only when a name is returned.
        Dim kashiKamokuName As String = uclPreKashiKamokuCode.GetKamokuname
        If kashiKamokuName IsNot Nothing Then
            txtPreKashiKamokuHyojiName.Text = kashiKamokuName
        End If

        ' 部門／プロジェクト利用
        SetBumonDisplayMode(uclPreKashiKamokuCode, uclPreKashiBumonCode)

        '本伝票科目
        SetBumonDisplayMode(txtKashiKamokuCode, txtKashiBumonCode)

        ' 補助利用
        If uclPreKashiKamokuCode.GetHojoUseKbn Then
            ' 補助コード
            uclPreKashiHojoCode.KamokuNaibuID = preRow.KashiKamokuNaibuID
            uclPreKashiHojoCode.SetNaibuIDDBValue(preRow.KashiHojoNaibuID)
            ' 補助名称
            Dim hojoName As String = GetHojoName(preRow.KashiKamokuNaibuID, preRow.KashiHojoNaibuID)
            If hojoName IsNot Nothing Then
                txtPreKashiHojoHyojiName.Text = hojoName
            End If
        Else
            ' Same "no sub-account" marking as on the debit side.
            uclPreKashiHojoCode.KamokuNaibuID = -1
            uclPreKashiHojoCode.DBValue = DBNull.Value
        End If

        ' 部門コード
        If Not basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso Not basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            uclPreKashiBumonCode.DBValue = DBNull.Value
        Else
            uclPreKashiBumonCode.SetNaibuIDDBValue(preRow.KashiBumonNaibuID)
        End If

        '消費税使用か？
        If isSeikyuKbnUse = False Then
            ' Credit-side tax fields are emptied on the same condition as the debit side.
            txtPreKashiInputKbn.Clear()
            txtPreKashiZeiritsuKbn.Clear()
            txtPreKashiKazeiKbn.DBValue = DBNull.Value
            txtPreKashiSeikyuKbn.Clear()
        Else
            ' 入力区分
            txtPreKashiInputKbn.Text = preRow.KashiInputKbn

            ' 課税区分
            txtPreKashiZeiritsuKbn.Text = preRow.KashiZeiritsuKbn

            ' Credit side mirrors the debit-side assignment.
            txtPreKashiKazeiKbn.Value = preRow.NKashiKazeiKbn

            ' 請求区分
            txtPreKashiSeikyuKbn.Text = GetSeikyuCode(preRow.KashiSeikyuKbn)
        End If

        ' 摘要
        txtPreTekiyo.Text = preRow.Tekiyo

        ' 拡張摘要
        txtPreKakuchoTekiyo.DBValue = preRow.NTokureiName

        '前伝票消費税単価情報をセットする
        If isSeikyuKbnUse Then
            '借方入力区分
            Dim isKariNyuuryoku As Boolean = (preRow.KariInputKbn = "2" OrElse preRow.KashiInputKbn = "2")
            '貸方入力区分
            Dim isKaskNyuuryoku As Boolean = (preRow.KariInputKbn = "1" OrElse preRow.KashiInputKbn = "1")
            ' 請求区分
            Dim preKariSeikyu As ZaiFwSeikyuKbnData = If(Me(preRow.KariSeikyuKbn), New ZaiFwSeikyuKbnData())
            ' The first flag is True when either side's input category is "2", the second when
            ' either is "1". A lookup that returns Nothing is replaced by an empty
            ' ZaiFwSeikyuKbnData, so the ControlKbn comparisons below never touch a null object.
            Dim preKashiSeikyu As ZaiFwSeikyuKbnData = If(Me(preRow.KashiSeikyuKbn), New ZaiFwSeikyuKbnData())

            '消費税単価マスタを参照するかどうかの判定
            If preKariSeikyu.ControlKbn = CStr(2) OrElse preKashiSeikyu.ControlKbn = CStr(2) Then
                ' When either side's ControlKbn is "2", the tax of that side is added or removed,
                ' with the debit side taking precedence. With input category "1", Kingaku 1000 and
                ' debit taxes 100 and 0, the amount shows 1100 and the net amount 1000.
                If isKaskNyuuryoku Then
                    If preKariSeikyu.ControlKbn = CStr(2) Then
                        txtPreKingaku.DBValue = (preRow.Kingaku + preRow.KariKariBaraiShohizei + preRow.KariKariUkeShohizei)
                    Else
                        txtPreKingaku.DBValue = (preRow.Kingaku + preRow.KashiKariBaraiShohizei + preRow.KashiKariUkeShohizei)
                    End If
                    txtPreZeinukiKingaku.DBValue = (preRow.Kingaku)
                Else
                    ' Otherwise Kingaku itself is the amount shown and the net is reduced by that
                    ' side's tax: 1000 - (100 + 0) = 900.
                    txtPreKingaku.DBValue = (preRow.Kingaku)
                    If preKariSeikyu.ControlKbn = CStr(2) Then
                        txtPreZeinukiKingaku.DBValue = (preRow.Kingaku - (preRow.KariKariBaraiShohizei + preRow.KariKariUkeShohizei))
                    Else
                        txtPreZeinukiKingaku.DBValue = (preRow.Kingaku - (preRow.KashiKariBaraiShohizei + preRow.KashiKariUkeShohizei))
                    End If
                End If
            Else
                '非課税でない場合は内税外税に関係なく金額を設定
                txtPreKingaku.DBValue = (preRow.Kingaku)
            End If

            '消費税区分設定処理
            If isKariNyuuryoku Then
                ' "2" is tested before "1", so a voucher with "2" on one side and "1" on the other
                ' shows "内"; with neither value the category is empty.
                txtPreShohizeiKbn.DBValue = "内"
            ElseIf isKaskNyuuryoku Then
                txtPreShohizeiKbn.DBValue = "外"
            Else
                txtPreShohizeiKbn.DBValue = String.Empty
            End If

            '消費税額使用処理
            If preKariSeikyu.ControlKbn = CStr(2) Then
                ' The tax amount comes from the side whose ControlKbn is "2", debit first. Failing
                ' that, it comes from the debit side when its input category is not "0", otherwise
                ' from the credit side.
                txtPreShohizeigaku.DBValue = (preRow.KariKariBaraiShohizei + preRow.KariKariUkeShohizei)
            ElseIf preKashiSeikyu.ControlKbn = CStr(2) Then
                txtPreShohizeigaku.DBValue = (preRow.KashiKariBaraiShohizei + preRow.KashiKariUkeShohizei)
            Else
                If preRow.KariInputKbn <> "0" Then
                    txtPreShohizeigaku.DBValue = (preRow.KariKariBaraiShohizei + preRow.KariKariUkeShohizei)
                Else
                    txtPreShohizeigaku.DBValue = (preRow.KashiKariBaraiShohizei + preRow.KashiKariUkeShohizei)
                End If
            End If
            '上書きフラグ設定
            txtPreShohizeigaku.IsOverWrite = preRow.IsZeigakuOverWrite
        Else
            ' With tax not in use, only the plain amount is shown. The tax fields are nulled and
            ' made read-only, and the net-amount box is hidden.
            txtPreKingaku.DBValue = (preRow.Kingaku)
            '消費税額項目クリア
            txtPreShohizeiKbn.DBValue = DBNull.Value '消費税区分
            txtPreShohizeigaku.DBValue = DBNull.Value '消費税額
            txtPreShohizeigaku.IsOverWrite = False
            txtPreShohizeigaku.ViewOnly = True
            txtPreShohizeigaku.TabStop = False
            txtPreZeinukiKingaku.Visible = False '前伝票税抜金額を非表示にする
            txtPreZeinukiKingaku.DBValue = DBNull.Value '前伝票税抜金額をクリア
            ' The alignment and the margins of 1 are restored only when the alignment differs from
            ' 2.
            If txtPreKingaku.TextVAlign <> 2 Then
                txtPreKingaku.TextVAlign = 2 '配置を元に戻す
                txtPreKingaku.TextMargins = New GrapeCity.Win.Input.Margins(1, 1, 1, 1) '配置を元に戻す
            End If
            ' In this path the extended description is emptied, overriding the NTokureiName value
            ' assigned earlier.
            txtPreKakuchoTekiyo.Text = ""
        End If

        ' In Mode False the input area takes over the overwrite flag of the previous voucher.
        ' isOvweWriteEventDisabled is raised around the assignment and lowered after it, the same
        ' pattern as ResetInputAreaShohizeigakuOverWrite.
        If Mode = False Then

            ' 上書きイベントの実行を無効にする
            isOvweWriteEventDisabled = True

            ' 上書き指定の画面間連携
            txtShohizeigaku.IsOverWrite = txtPreShohizeigaku.IsOverWrite

            ' 上書きイベントの実行を有効にする
            isOvweWriteEventDisabled = False

        End If

        ' SetInputAreaEnable runs between a KingakuAreaControl call with all True and one with all
        ' False, so it works while the amount area is in the first state.
        KingakuAreaControl(True, True, True)
        '入力項目の制御、消費税使用によっては項目をクリア
        SetInputAreaEnable(shiwakeDate)

        KingakuAreaControl(False, False, False)
    End Sub
#End Region

#Region "前伝票クリア ClearMaeDenpyo"
    ''' <summary>
    ''' 前伝票クリア ClearMaeDenpyo
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearMaeDenpyo()
        ' Clears every previous-voucher field and then the tax fields through
        ' ClearMaeDenpyoShohizei; SetMaeDenpyo relies on this to start from an empty area.
        txtPreDenpyoNumber.Text = String.Empty

        Dim workTUki As Integer = NullReplace.NInt(uclVerifyTsuki.Value)
        ' The month text is kept when the verification month equals KessanTsuki, matching
        ' SetMaeDenpyo, which writes KessanTsuki into this box in that case.
        If workTUki <> KessanTsuki Then
            txtPreDenpyoDateMonth.Text = String.Empty
        End If

        txtPreDenpyoDateDay.Text = String.Empty
        uclPreKariKamokuCode.Text = String.Empty ' 入力前制御の関係上Visibleプロパティは使用していないので、Textプロパティでクリアを行う。
        txtPreKariKamokuHyojiName.Text = String.Empty
        uclPreKariHojoCode.Text = String.Empty ' 入力前制御の関係上Visibleプロパティは使用していないので、Textプロパティでクリアを行う。
        txtPreKariHojoHyojiName.Text = String.Empty
        uclPreKariBumonCode.Text = String.Empty ' 初期表示時に正しくLockするためにTextプロパティでクリア。
        uclPreKashiKamokuCode.Text = String.Empty ' 入力前制御の関係上Visibleプロパティは使用していないので、Textプロパティでクリアを行う。
        txtPreKashiKamokuHyojiName.Text = String.Empty
        uclPreKashiHojoCode.Text = String.Empty ' 入力前制御の関係上Visibleプロパティは使用していないので、Textプロパティでクリアを行う。
        txtPreKashiHojoHyojiName.Text = String.Empty
        ' Unlike the other code controls here, the credit department code has no note on why its
        ' Text is cleared.
        uclPreKashiBumonCode.Text = String.Empty
        txtPreKingaku.Text = String.Empty
        txtPreTekiyo.Text = String.Empty
        ' 消費税関連
        ClearMaeDenpyoShohizei()
    End Sub
#End Region

#Region "前伝票消費税クリア ClearMaeDenpyoShohizei"
    ''' <summary>
    ''' 前伝票消費税クリア ClearMaeDenpyoShohizei
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearMaeDenpyoShohizei()
        txtPreKariInputKbn.Text = String.Empty
        txtPreKariZeiritsuKbn.Text = String.Empty
        txtPreKariKazeiKbn.DBValue = DBNull.Value
        txtPreKariSeikyuKbn.Text = String.Empty
        txtPreKashiInputKbn.Text = String.Empty
        txtPreKashiZeiritsuKbn.Text = String.Empty
        txtPreKashiKazeiKbn.DBValue = DBNull.Value
        txtPreKashiSeikyuKbn.Text = String.Empty
        txtPreZeinukiKingaku.Clear()
        txtPreShohizeiKbn.Clear()
        ' The overwrite flag is reset before Clear, and epdPreShohizeigaku is cleared after it so
        ' the overwrite button returns to its normal state.
        txtPreShohizeigaku.IsOverWrite = False
        txtPreShohizeigaku.Clear()
        epdPreShohizeigaku.Clear()      '上書きボタン戻し
        txtPreKakuchoTekiyo.DBValue = DBNull.Value
    End Sub
#End Region

#Region "入力前伝票クリア ClearInputDenpyo"
    ''' <summary>
    ''' 入力前伝票クリア ClearInputDenpyo
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearInputDenpyo()

        ' コントロールクリア
        txtDenpyoNumber.Text = String.Empty

        ' Same rule as ClearMaeDenpyo: the month entry survives when the verification month equals
        ' KessanTsuki.
        Dim workTUki As Integer = NullReplace.NInt(uclVerifyTsuki.Value)
        If workTUki <> KessanTsuki Then
            txtDenpyoDateMonth.Text = String.Empty
        End If
        txtDenpyoDateDay.Text = String.Empty

        txtKariKamokuCode.Text = String.Empty
        txtKariKamokuHyojiName.Text = String.Empty
        txtKariHojoCode.Text = String.Empty
        txtKariHojoHyojiName.Text = String.Empty
        txtKariBumonCode.Text = String.Empty
        txtKashiKamokuCode.Text = String.Empty
        txtKashiKamokuHyojiName.Text = String.Empty
        txtKashiHojoCode.Text = String.Empty
        txtKashiHojoHyojiName.Text = String.Empty
        txtKashiBumonCode.Text = String.Empty
        txtKingaku.Text = String.Empty
        txtTekiyo.Text = String.Empty

        ' 消費税関連
        ClearInputDenpyoShohizei()

        ' 当初は補助コード、部門コードはEnabled=False
        txtKariHojoCode.Enabled = False
        ' Sub-account and department fields start disabled on both sides and are enabled only
        ' through other code after an account is entered.
        txtKariBumonCode.Enabled = False
        txtKashiHojoCode.Enabled = False
        txtKashiBumonCode.Enabled = False

        'モードが転入(新規追加時も含む)の場合は免税事業者の処理をチェックする
        If Mode Then
            ' In Mode True, the tax settings for TsukiToDate() decide whether the eight tax entry
            ' fields are disabled for a tax-exempt business. When the business is not exempt, the
            ' fields keep whatever Enabled state they already had.
            Dim currentShohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo = shohizeiSetting.GetShohizeiSetting(TsukiToDate())
            '免税事業者であればコントロールを使用不可にする
            If currentShohizeiInfo.IsMenzei Then
                txtKariInputKbn.Enabled = False
                txtKariZeiritsuKbn.Enabled = False
                txtKariKazeiKbn.Enabled = False
                txtKariSeikyuKbn.Enabled = False
                txtKashiInputKbn.Enabled = False
                txtKashiZeiritsuKbn.Enabled = False
                txtKashiKazeiKbn.Enabled = False
                txtKashiSeikyuKbn.Enabled = False
            End If
        Else
            ' In Mode False all eight tax entry fields are enabled without consulting the tax
            ' settings.
            txtKariInputKbn.Enabled = True
            txtKariZeiritsuKbn.Enabled = True
            txtKariKazeiKbn.Enabled = True
            txtKariSeikyuKbn.Enabled = True
            txtKashiInputKbn.Enabled = True
            txtKashiZeiritsuKbn.Enabled = True
            txtKashiKazeiKbn.Enabled = True
            txtKashiSeikyuKbn.Enabled = True
        End If
        ' SetEnabledKomoku runs last, so its result applies after the enabling done above.
        SetEnabledKomoku(TsukiToDate())
    End Sub
#End Region

#Region "入力前伝票消費税クリア ClearInputDenpyoShohizei"
    ''' <summary>
    ''' 入力前伝票消費税クリア ClearInputDenpyoShohizei
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ClearInputDenpyoShohizei()
        ' 消費税関連
        txtKariInputKbn.Text = String.Empty
        txtKariZeiritsuKbn.Text = String.Empty
        ' Tax-category boxes here are reset through Value = Nothing, while the previous-voucher
        ' counterparts use DBNull through DBValue.
        txtKariKazeiKbn.Value = Nothing
        txtKariSeikyuKbn.Text = String.Empty
        txtKashiInputKbn.Text = String.Empty
        txtKashiZeiritsuKbn.Text = String.Empty
        txtKashiKazeiKbn.Value = Nothing
        txtKashiSeikyuKbn.Text = String.Empty
        txtZeinukiKingaku.Clear()
        txtShohizeiKbn.Clear()
        txtShohizeigaku.Clear()
        epdShohizeigaku.Clear()      '上書きボタン戻し
        txtKakuchoTekiyo.DBValue = DBNull.Value
    End Sub
#End Region

    ''' <summary>
    ''' 消費税額上書き状態をリセットし、すべてのイベントを無視した状態で入力を無効にする
    ''' </summary>
    Private Sub ResetInputAreaShohizeigakuOverWrite()

        ' 上書きイベントの実行を無効にする
        isOvweWriteEventDisabled = True

        ' Overwrite use and state are both switched off and the amount is made read-only while the
        ' suppression flag is raised, so the change does not count as a user overwrite.
        txtShohizeigaku.UseOverWrite = False
        txtShohizeigaku.IsOverWrite = False
        txtShohizeigaku.ViewOnly = True

        ' 上書きイベントの実行を有効にする
        isOvweWriteEventDisabled = False

    End Sub

#Region "入力不可処理"

    ''' <summary>
    ''' 入力不可処理
    ''' </summary>
    Private Sub SetNyuryokuHuka()
        ' ファンクション無効
        uclBaseFunction.F7Enabled = False
        ' The function keys F7, F8, F11 and SF6 and the affirmation button are switched off
        ' together; CancelNyuryokuHuka switches the same five back on.
        uclBaseFunction.F8Enabled = False
        uclBaseFunction.F11Enabled = False
        uclBaseFunction.SF6Enabled = False
        ' Mode is set to False before ClearInputDenpyo, so the clearing takes its Mode False
        ' branch and enables the tax fields before the panel is disabled.
        btnBaseAffirmation.Enabled = False

        ' モード区分
        Mode = False

        ' 伝票文字列クリア
        ClearInputDenpyo()

        ' 伝票日付の入力が無効化する前にDisabledBackColorを標準色にする
        txtDenpyoDateMonth.Text = String.Empty
        ' The month text is emptied even when ClearInputDenpyo kept it for KessanTsuki, and the
        ' disabled colour is set before the panel is disabled.
        txtDenpyoDateMonth.DisabledBackColor = SystemColors.Control

        pnlInputArea.Enabled = False

    End Sub

#End Region

#Region "入力不可解除処理"

    ''' <summary>
    ''' 入力不可解除処理
    ''' </summary>
    Private Sub CancelNyuryokuHuka()
        ' ファンクション有効
        uclBaseFunction.F7Enabled = True
        ' Mode is left untouched, so ClearInputDenpyo below applies whichever Mode is current.
        uclBaseFunction.F8Enabled = True
        uclBaseFunction.F11Enabled = True
        uclBaseFunction.SF6Enabled = True
        btnBaseAffirmation.Enabled = True

        ' 伝票文字列クリア
        ClearInputDenpyo()

        pnlInputArea.Enabled = True
    End Sub

#End Region

    ''' <summary>ガイド スクロール ID設定 (SF2、SF3)処理
    ''' </summary>
    ''' <param name="isEnabled">スクロールID設定フラグ</param>
    Private Sub SetGuideScrollFunction(ByVal isEnabled As Boolean)
        ' When disabled, SF2 and SF3 also lose their key text, so the keys show no label.
        uclBaseFunction.SF2KeyText = If(isEnabled = True, Me.SF2Text, String.Empty)
        uclBaseFunction.SF2Enabled = isEnabled
        uclBaseFunction.SF3KeyText = If(isEnabled = True, Me.SF3Text, String.Empty)
        uclBaseFunction.SF3Enabled = isEnabled
    End Sub

    ''' <summary>
    ''' すべての入力エリアに入力エラーがないかをチェックする
    ''' </summary>
    ''' <returns>True:エラー False:正常</returns>
    Private Function IsAllErrorCheck() As Boolean

        ' Checks follow the input order: date, debit side, credit side, amount, tax amount, tax
        ' logic, then IsShoguchiErrorCheck. The first failing check has already shown its message,
        ' and True is returned at once.
        If IsCheckDenpyoNumber(txtDenpyoNumber.CalculateValue) = True Then Return True
        If IsCheckMonth(txtDenpyoDateMonth.Value) = True Then Return True
        If IsCheckDay(txtDenpyoDateDay.Value) = True Then Return True
        ' The month and day are combined only after each has passed its own check; CInt converts
        ' the calculated values.
        If IsCheckMonthDay(CInt(txtDenpyoDateMonth.CalculateValue), CInt(txtDenpyoDateDay.CalculateValue)) = True Then Return True
        If IsCheckKariKamokuCode() = True Then Return True
        '補助科目
        If txtKariKamokuCode.GetHojoUseKbn Then
            ' -1 means no sub-account is selected, which is an error only when the debit account
            ' uses sub-accounts.
            If txtKariHojoCode.GetHojoNaibuID = -1 Then
                txtKariHojoCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_HojoCode")
                txtKariHojoCode.Focus()
                Return True
            End If
        End If
        '部門／プロジェクト
        If txtKariBumonCode.GetBumonNaibuID = -1 Then
            '使用しない場合は除く、科目マスタは連想でみる
            If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso txtKariKamokuCode.GetSelectRow().BumonShiyoKbn) OrElse
               (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso txtKariKamokuCode.GetSelectRow().ProjectShiyoKbn) Then
                ' A missing department/project code is an error only when the company flag and the
                ' account's own flag are both on, for departments or for projects.
                txtKariBumonCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_BumonProjectCode")
                txtKariBumonCode.Focus()
                Return True
            End If
        End If
        If IsCheckKariInputKbn(txtKariInputKbn.Text) = True Then Return True
        If IsCheckKariZeiritsuKbn(txtKariZeiritsuKbn.Text) = True Then Return True
        If IsCheckSeikyuKbn(txtKariSeikyuKbn.Text, True) = True Then Return True
        ' Credit-side checks repeat the debit sequence, with False passed to IsCheckSeikyuKbn in
        ' place of True.
        If IsCheckKashiKamokuCode() = True Then Return True

        '補助科目
        If txtKashiKamokuCode.GetHojoUseKbn Then
            If txtKashiHojoCode.GetHojoNaibuID = -1 Then
                txtKashiHojoCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_HojoCode")
                txtKashiHojoCode.Focus()
                Return True
            End If
        End If
        '部門／プロジェクト
        If txtKashiBumonCode.GetBumonNaibuID = -1 Then
            '使用しない場合は除く、科目マスタは連想でみる
            If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso txtKashiKamokuCode.GetSelectRow().BumonShiyoKbn) OrElse
               (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso txtKashiKamokuCode.GetSelectRow().ProjectShiyoKbn) Then
                txtKashiBumonCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_BumonProjectCode")
                txtKashiBumonCode.Focus()
                Return True
            End If
        End If
        If IsCheckKashiInputKbn(txtKashiInputKbn.Text) = True Then Return True
        If IsCheckKashiZeiritsuKbn(txtKashiZeiritsuKbn.Text) = True Then Return True
        If IsCheckSeikyuKbn(txtKashiSeikyuKbn.Text, False) = True Then Return True
        If IsCheckKingaku(txtKingaku.Value) = True Then Return True
        ' The tax amount is checked against the input amount, or against the previous voucher's
        ' amount when the input amount box is empty.
        If IsCheckShohizeigaku(txtShohizeigaku.Value, If(txtKingaku.Text.Equals(String.Empty), txtPreKingaku.Value, txtKingaku.Value)) = True Then Return True
        ' ================
        ' 消費税ロジックチェック
        ' ================ 
        If InputShohizeiKbnLogicCheck() Then Return True

        ' If this passes, the function ends without a Return and gives the Boolean default, False,
        ' meaning no error.
        If IsShoguchiErrorCheck() Then Return True

    End Function

    ''' <summary>
    ''' 前伝票のすべての入力エリアに入力エラーがないかをチェックする
    ''' </summary>
    ''' <returns>True:エラー False:正常</returns>
    Private Function IsAllPreErrorCheck() As Boolean

        ' Runs the same validators over the previous-voucher controls, in the same order as
        ' IsAllErrorCheck, but ends with MaeShohizeiKbnLogicCheck and has no IsShoguchiErrorCheck
        ' step.
        If IsCheckDenpyoNumber(txtPreDenpyoNumber.CalculateValue) = True Then Return True
        If IsCheckMonth(txtPreDenpyoDateMonth.Value) = True Then Return True
        If IsCheckDay(txtPreDenpyoDateDay.Value) = True Then Return True
        If IsCheckMonthDay(CInt(txtPreDenpyoDateMonth.CalculateValue), CInt(txtPreDenpyoDateDay.CalculateValue)) = True Then Return True
        If IsCheckPreKariKamokuCode() = True Then Return True
        '補助科目
        If uclPreKariKamokuCode.GetHojoUseKbn Then
            If uclPreKariHojoCode.GetHojoNaibuID = -1 Then
                txtKariHojoCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_HojoCode")
                txtKariHojoCode.Focus()
                Return True
            End If
        End If
        '部門／プロジェクト
        If uclPreKariBumonCode.GetBumonNaibuID = -1 Then
            '使用しない場合は除く、科目マスタは連想でみる
            If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso uclPreKariKamokuCode.GetSelectRow().BumonShiyoKbn) OrElse
               (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso uclPreKariKamokuCode.GetSelectRow().ProjectShiyoKbn) Then
                txtKariBumonCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_BumonProjectCode")
                txtKariBumonCode.Focus()
                Return True
            End If
        End If
        ' Previous-voucher tax codes go through the same validators as the input area, passed as
        ' their text.
        If IsCheckKariInputKbn(txtPreKariInputKbn.Text) = True Then Return True
        If IsCheckKariZeiritsuKbn(txtPreKariZeiritsuKbn.Text) = True Then Return True
        If IsCheckSeikyuKbn(txtPreKariSeikyuKbn.Text, True) = True Then Return True
        If IsCheckPreKashiKamokuCode() = True Then Return True
        '補助科目
        If uclPreKashiKamokuCode.GetHojoUseKbn Then
            If uclPreKashiHojoCode.GetHojoNaibuID = -1 Then
                txtKashiHojoCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_HojoCode")
                txtKashiHojoCode.Focus()
                Return True
            End If
        End If
        '部門／プロジェクト
        If uclPreKashiBumonCode.GetBumonNaibuID = -1 Then
            '使用しない場合は除く、科目マスタは連想でみる
            If (basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso uclPreKashiKamokuCode.GetSelectRow().BumonShiyoKbn) OrElse
               (basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso uclPreKashiKamokuCode.GetSelectRow().ProjectShiyoKbn) Then
                txtKashiBumonCode.SetError() ' エラーアイコン表示
                ShowMessage("Zai_Err_BumonProjectCode")
                txtKashiBumonCode.Focus()
                Return True
            End If
        End If
        If IsCheckKashiInputKbn(txtPreKashiInputKbn.Text) = True Then Return True
        If IsCheckKashiZeiritsuKbn(txtPreKashiZeiritsuKbn.Text) = True Then Return True
        If IsCheckSeikyuKbn(txtPreKashiSeikyuKbn.Text, False) = True Then Return True
        If IsCheckKingaku(txtPreKingaku.Value) = True Then Return True
        ' The previous tax amount is always checked against the previous amount, with no fallback.
        If IsCheckShohizeigaku(txtPreShohizeigaku.Value, txtPreKingaku.Value) = True Then Return True

        ' ================
        ' 消費税ロジックチェック
        ' ================ 
        If MaeShohizeiKbnLogicCheck() = True Then Return True

    End Function

    Private Function IsCheckDenpyoNumber(ByVal denpyoNumber As Decimal) As Boolean
        ' Only an exact zero is rejected; any other value, negatives included, passes this check.
        If denpyoNumber.Equals(Decimal.Zero) Then
            txtDenpyoNumber.SetError()
            ShowMessage("Zai_Err_DenpyoNumberZero")
            txtDenpyoNumber.Focus()
            Return True
        End If
        Return False
    End Function

End Class
