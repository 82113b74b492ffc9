' The partial form class turns the search screen's control state into a saved search-pattern row,
' validates the month/day entry before a search, and copies a single-entry record into a
' journal-voucher row. SetPatternData reads each control in turn; a disabled control stores the
' matching "All" constant or a null instead of its visible value. PageCheck first runs local
' checks on the month/day pair, then runs a server-side date check through a gateway, using the
' form's FromTsuki, ToTsuki and KiKbn values. ConvertTannitsuToShiwake copies the entry field by
' field. It uses the form-level m_KariKashiKbn to decide which side, debit or credit, receives the
' amount.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Util
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwRenzokuSearchShiji
    Inherits frmZaiFw2HyojiShijiBase

#Region "内部変数"

#End Region

#Region "フォーム項目編集について"
    ''' <summary>
    ''' Fills the row passed in and returns that same instance, so the caller may use either
    ''' reference. The debit account and sub-account are always written. The credit pair is written
    ''' only while its control is enabled.
    ''' </summary>
    Private Function SetPatternData(ByVal rowNikkiChoRenzokuSearchPattern As ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow) _
                                                                        As ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow

        ' 借方科目を設定
        rowNikkiChoRenzokuSearchPattern.NKariKamokuNaibuIDFrom = uclKariKamokuHojoFrom.GetKamokuNaibuIDDBValue()
        ' 借方補助を設定
        rowNikkiChoRenzokuSearchPattern.NKariHojoNaibuIDFrom = uclKariKamokuHojoFrom.GetHojoNaibuIDDBValue()

        ' 貸方科目を設定
        If uclKashiKamokuHojoFrom.Enabled = True Then
            ' Only an enabled credit control supplies IDs, so a credit selection left in a
            ' disabled control never reaches the pattern.
            rowNikkiChoRenzokuSearchPattern.NKashiKamokuNaibuIDFrom = uclKashiKamokuHojoFrom.GetKamokuNaibuIDDBValue()
            ' 貸方補助を設定
            rowNikkiChoRenzokuSearchPattern.NKashiHojoNaibuIDFrom = uclKashiKamokuHojoFrom.GetHojoNaibuIDDBValue()
        Else
            ' Both credit columns are nulled together, so the pattern never holds a credit
            ' sub-account without a credit account.
            rowNikkiChoRenzokuSearchPattern.SetKashiKamokuNaibuIDFromNull()
            rowNikkiChoRenzokuSearchPattern.SetKashiHojoNaibuIDFromNull()
        End If

        ' 決算修正仕訳区分
        If optKessanShiwakeKbn0.Checked = True Then
            ' Stores "0" for the first option and "1" for the second. Every other state, including
            ' none checked, falls through to "2".
            rowNikkiChoRenzokuSearchPattern.KessanShiwakeKbn = "0"
        ElseIf optKessanShiwakeKbn1.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.KessanShiwakeKbn = "1"
        Else
            rowNikkiChoRenzokuSearchPattern.KessanShiwakeKbn = "2"
        End If

        '伝票番号From
        rowNikkiChoRenzokuSearchPattern.NDenpyoNumberFrom = txtDenpyoNumberFrom.DBValue

        ''金額From
        rowNikkiChoRenzokuSearchPattern.NKingakuFrom = txtKingakuFrom.DBValue


        '適用内容1
        rowNikkiChoRenzokuSearchPattern.NTekiyo1 = txtTekiyo1.DBValue
        '適用内容2
        rowNikkiChoRenzokuSearchPattern.NTekiyo2 = txtTekiyo2.DBValue
        '適用内容3
        rowNikkiChoRenzokuSearchPattern.NTekiyo3 = txtTekiyo3.DBValue

        '適用内容論理区分
        If optTekiyoRonriKbn0.Checked = True Then
            ' Stores "0" only when the first option is checked. Any other state, including none
            ' checked, stores "1".
            rowNikkiChoRenzokuSearchPattern.TekiyoRonriKbn = "0"
        Else
            rowNikkiChoRenzokuSearchPattern.TekiyoRonriKbn = "1"
        End If

        ''部門借方貸方区分
        If cboBumonKariKashiKbn.Enabled = False Then
            ' Each side/match combo below follows the same rule. When disabled, it stores its
            ' "All" constant; when enabled, it stores the value from ConvertComboValue. This keeps
            ' a stale selection in a disabled combo out of the pattern.
            rowNikkiChoRenzokuSearchPattern.BumonKariKashiKbn = ZaiNikkiChoRenzokuSearch.BumonKariKashiKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.BumonKariKashiKbn = ZaiFwUtilLogic.ConvertComboValue(cboBumonKariKashiKbn)
        End If

        '部門
        If uclBumonCodeFrom.Enabled = False Then
            ' A disabled department control leaves the column null rather than storing whatever ID
            ' the control still shows.
            rowNikkiChoRenzokuSearchPattern.SetBumonNaibuIDFromNull()
        Else
            rowNikkiChoRenzokuSearchPattern.BumonNaibuIDFrom = uclBumonCodeFrom.GetBumonNaibuID()
        End If

        ''入力借方貸方区分
        If cboInputKariKashiKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.InputKariKashiKbn = ZaiNikkiChoRenzokuSearch.InputKariKashiKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.InputKariKashiKbn = ZaiFwUtilLogic.ConvertComboValue(cboInputKariKashiKbn)
        End If

        ''入力マッチ区分
        If cboInputMatchKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.InputMatchKbn = ZaiNikkiChoRenzokuSearch.InputMatchKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.InputMatchKbn = ZaiFwUtilLogic.ConvertComboValue(cboInputMatchKbn)
        End If

        ' 入力区分
        If optInputKbn0.Checked = True Then
            ' The three options map to the ZaiIkkatsuShusei input constants in order. When none of
            ' the three is checked, the column is left null.
            rowNikkiChoRenzokuSearchPattern.InputKbn = ZaiIkkatsuShusei.InputKbnChuki1
        ElseIf optInputKbn1.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.InputKbn = ZaiIkkatsuShusei.InputKbnChuki2
        ElseIf optInputKbn2.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.InputKbn = ZaiIkkatsuShusei.InputKbnDenpyoRen
        Else
            rowNikkiChoRenzokuSearchPattern.SetInputKbnNull()
        End If

        ''税率借方貸方区分
        If cboZeiritsuKariKashiKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.ZeiritsuKariKashiKbn = ZaiNikkiChoRenzokuSearch.ZeiritsuKariKashiKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.ZeiritsuKariKashiKbn = ZaiFwUtilLogic.ConvertComboValue(cboZeiritsuKariKashiKbn)
        End If

        ''税率マッチ区分
        If cboZeiritsuMatchKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.ZeiritsuMatchKbn = ZaiNikkiChoRenzokuSearch.ZeiritsuMatchKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.ZeiritsuMatchKbn = ZaiFwUtilLogic.ConvertComboValue(cboZeiritsuMatchKbn)
        End If

        ''税率
        If uclZeiritsuKbn.SelectedIndex <= 0 Then
            ' SelectedIndex <= 0 covers both no selection (-1) and the first entry (0), so both
            ' store null. Only index 1 and above store a converted value.
            rowNikkiChoRenzokuSearchPattern.SetZeiritsuKbnNull()
        Else
            rowNikkiChoRenzokuSearchPattern.ZeiritsuKbn = ZaiFwUtilLogic.ConvertComboValue(uclZeiritsuKbn)
        End If

        ''課税区分借方貸方区分
        If cboKazeiKariKashiKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.KazeiKariKashiKbn = ZaiNikkiChoRenzokuSearch.KazeiKariKashiKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.KazeiKariKashiKbn = ZaiFwUtilLogic.ConvertComboValue(cboKazeiKariKashiKbn)
        End If

        ''課税区分マッチ区分
        If cboKazeiMatchKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.KazeiMatchKbn = ZaiNikkiChoRenzokuSearch.KazeiMatchKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.KazeiMatchKbn = ZaiFwUtilLogic.ConvertComboValue(cboKazeiMatchKbn)
        End If

        ''課税区分
        If uclKazeiKbnFrom.Value Is Nothing Then
            ' An empty value stores null. Any other value goes through CInt, which throws if the
            ' control holds something that cannot convert to an integer.
            rowNikkiChoRenzokuSearchPattern.SetKazeiKbnFromNull()
        Else
            rowNikkiChoRenzokuSearchPattern.KazeiKbnFrom = CInt(uclKazeiKbnFrom.Value)
        End If

        ''請求区分借方貸方区分
        If cboSeikyuKariKashiKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.SeikyuKariKashiKbn = ZaiNikkiChoRenzokuSearch.SeikyuKariKashiKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.SeikyuKariKashiKbn = ZaiFwUtilLogic.ConvertComboValue(cboSeikyuKariKashiKbn)
        End If

        ''請求区分マッチ区分
        If cboSeikyuMatchKbn.Enabled = False Then
            rowNikkiChoRenzokuSearchPattern.SeikyuMatchKbn = ZaiNikkiChoRenzokuSearch.SeikyuMatchKbnAll
        Else
            rowNikkiChoRenzokuSearchPattern.SeikyuMatchKbn = ZaiFwUtilLogic.ConvertComboValue(cboSeikyuMatchKbn)
        End If

        '請求区分
        rowNikkiChoRenzokuSearchPattern.SeikyuKbn = cmbSeikyuKbn.GetSeikyuKbn()

        '上限抽出(一ラジオボタン)
        If optSearchZeikomiKbn4.Checked = True Then
            ' The options run in reverse: option 4 stores the 1man threshold and option 1 the 5man
            ' threshold. When none of the four is checked, the "All" constant is stored.
            rowNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbn = ZaiNikkiChoRenzokuSearch.ZeikomiSanmanKbn1man_up
        ElseIf optSearchZeikomiKbn3.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbn = ZaiNikkiChoRenzokuSearch.ZeikomiSanmanKbn2man_up
        ElseIf optSearchZeikomiKbn2.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbn = ZaiNikkiChoRenzokuSearch.ZeikomiSanmanKbn3man_up
        ElseIf optSearchZeikomiKbn1.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbn = ZaiNikkiChoRenzokuSearch.ZeikomiSanmanKbn5man_up
        Else
            rowNikkiChoRenzokuSearchPattern.ZeikomiSanmanKbn = ZaiNikkiChoRenzokuSearch.ZeikomiSanmanKbnAll
        End If

        ' 確認マーク()
        If uclKakuninMark.DBValue Is DBNull.Value Then
            ' The test is against DBNull.Value specifically. Only a non-DBNull value causes
            ' GetKakuninMarkNaibuID to be read.
            rowNikkiChoRenzokuSearchPattern.SetKakuninMarkNaibuIDNull()
        Else
            rowNikkiChoRenzokuSearchPattern.KakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID
        End If
        '付箋
        If uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.ClipNoteColorDefault Then
            ' The default colour stores null. Any other colour stores the enum's numeric value as
            ' text; for example, an enum value of 3 becomes "3".
            rowNikkiChoRenzokuSearchPattern.SetFusenColorKbnNull()
        Else
            rowNikkiChoRenzokuSearchPattern.FusenColorKbn = CInt(uclNarrowFusen.ColorType).ToString
        End If
        ' The note text is written whatever the colour, including when the colour column was just
        ' nulled.
        rowNikkiChoRenzokuSearchPattern.FusenText = uclNarrowFusen.InputText

        ' 内部取引区分
        If optNaibuTorihikiKbn0.Checked = True Then
            ' When neither of the first two options is checked, the code falls back to storing
            ' "except internal".
            rowNikkiChoRenzokuSearchPattern.NaibuTorihikiKbn = ZaiFwConst.NaibuTorihikiKbnAll '「0：すべて」
        ElseIf optNaibuTorihikiKbn1.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.NaibuTorihikiKbn = ZaiFwConst.NaibuTorihikiKbnNaibu '「1：内部取引を含める」
        Else
            rowNikkiChoRenzokuSearchPattern.NaibuTorihikiKbn = ZaiFwConst.NaibuTorihikiKbnExceptNaibu '「2：内部取引を除く」
        End If

        '削除区分
        If optDeleteKbn0.Checked = True Then
            ' When neither of the first two options is checked, the code falls back to
            ' DeleteKbnNasi.
            rowNikkiChoRenzokuSearchPattern.DeleteKbn = ZaiFwConst.DeleteKbnAll '0:「全てを表示」
        ElseIf optDeleteKbn1.Checked = True Then
            rowNikkiChoRenzokuSearchPattern.DeleteKbn = ZaiFwConst.DeleteKbnKasen '1:「削除とするデータのみ表示」
        Else
            rowNikkiChoRenzokuSearchPattern.DeleteKbn = ZaiFwConst.DeleteKbnNasi  '2:「削除としないデータのみ表示」
        End If

        '取込仕訳（共通機能）
        rowNikkiChoRenzokuSearchPattern.ImportShiwake = CommonLogic.ConvertComboValue(DirectCast(cboImportShiwake, GrapeCity.Win.Input.Combo))

        '特例
        rowNikkiChoRenzokuSearchPattern.SearchKbn = ZaiNikkiChoRenzokuSearchShiji.SearchKbnNormal
        ' SearchKbn is always set to the normal value before the special-case name is worked out.
        Dim TokureiName As String() '"銀行-郵便:002:01" → "002" を取得するための配列
        If cmbTokurei.SelectedIndex = 0 Then '選択なしの場合
            ' Index 0 is the "no selection" entry, so the name is stored as null.
            rowNikkiChoRenzokuSearchPattern.SetTokureiNameNull()
        Else
            'コンボの内容から、処理コードを取得し、特例にセットする。
            TokureiName = cmbTokurei.SelectedItem.Content.ToString().Split(New Char() {CChar(":")}, 2) '"銀行-郵便:002:01"の場合
            ' The first segment is stored as is when it is a single space or "*"; otherwise
            ' the rest after the first colon is stored whole. For "3:name:x" the split gives {"3",
            ' "name:x"}, so "name:x" is stored. Item text that reaches the Case Else branch
            ' must contain at least one colon, or TokureiName(1) throws.
            Select Case TokureiName(0)
                Case Space(1), "*"
                    rowNikkiChoRenzokuSearchPattern.TokureiName = TokureiName(0) 'With演算子がなぜかできないため　"銀行-郵便:002:01" の　002　をDataType
                Case Else
                    rowNikkiChoRenzokuSearchPattern.TokureiName = TokureiName(1) 'With演算子がなぜかできないため　"銀行-郵便:002:01" の　002　をDataType
            End Select
        End If
        ' The same row that came in is returned, now filled from the current screen state.
        Return rowNikkiChoRenzokuSearchPattern

    End Function

    ''' <summary>
    ''' Returns False at the first failed check. Before returning, it marks the offending box, moves
    ''' focus to it and shows a message. It returns True when month and day are both empty, or when
    ''' the server check returns a count other than 1 or 2.
    ''' </summary>
    Private Function PageCheck() As Boolean

        '月・日
        txtFromDenpyoMonth.ClearError()
        ' Earlier error marks are cleared first, so a box corrected since the last run is not left
        ' flagged.
        txtFromDenpyoDay.ClearError()
        ' A day without a month is rejected, and the month box is flagged.
        If txtFromDenpyoMonth.Value Is Nothing AndAlso txtFromDenpyoDay.Value IsNot Nothing Then
            txtFromDenpyoMonth.SetError()
            txtFromDenpyoMonth.Focus()
            UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            Return False
        End If
        ' A month without a day is rejected, and the day box is flagged.
        If txtFromDenpyoMonth.Value IsNot Nothing AndAlso txtFromDenpyoDay.Value Is Nothing Then
            txtFromDenpyoDay.SetError()
            txtFromDenpyoDay.Focus()
            UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            Return False
        End If
        '日付チェック
        If txtFromDenpyoMonth.Value IsNot Nothing OrElse txtFromDenpyoDay.Value IsNot Nothing Then

            ' Both one-sided cases have already returned, so both values are non-null here and the
            ' CInt calls receive real numbers. The check is bounded by the form's FromTsuki,
            ' ToTsuki and KiKbn.
            Dim swHidukeCheck As New ZaiSwShiwakeDenpyoErrCheckLogicGW
            Dim cnt As Integer = swHidukeCheck.CheckHiduke(UserContext, _
                                                        FromTsuki, _
                                                        ToTsuki, _
                                                        CInt(KiKbn), _
                                                        CInt(txtFromDenpyoMonth.Value), _
                                                        CInt(txtFromDenpyoDay.Value))

            ' A result of 1 shows the processing-month range message and 2 shows the date message.
            ' In both cases the day box is flagged. Any other result passes.
            If cnt = 1 Then
                txtFromDenpyoDay.SetError()
                txtFromDenpyoDay.Focus()
                UIUtil.ShowMessage(UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                Return False
            ElseIf cnt = 2 Then
                txtFromDenpyoDay.SetError()
                txtFromDenpyoDay.Focus()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                Return False
            End If

        End If

        ' Reached when both fields are empty or the date check passed.
        Return True

    End Function

    ''' <summary>
    ''' Fills the voucher row passed in from the single-entry row and returns the same instance.
    ''' Fields not assigned here keep whatever the voucher row already held.
    ''' </summary>
    Private Function ConvertTannitsuToShiwake(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, _
                                              ByVal rowShiwakeDenpyoTemp As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        ' ※キー項目"決算仕訳区分"はこのエリアにて設定を行わない。

        ''更新判定用
        rowShiwakeDenpyoTemp.JimushoID = UserContext.JimushoID
        ' The office and client IDs come from the session's UserContext, not from the source
        ' entry.
        rowShiwakeDenpyoTemp.NaibuID = UserContext.Komonsaki.NaibuID


        'シリアル番号
        rowShiwakeDenpyoTemp.SerialNumber = rowTannitsu.SerialNumber

        '削除区分
        rowShiwakeDenpyoTemp.DeleteKbn = rowTannitsu.DeleteKbn

        '決算区分
        rowShiwakeDenpyoTemp.KessanKbn = rowTannitsu.KessanKbn

        ' 内部取引区分
        rowShiwakeDenpyoTemp.NaibuTorihikiKbn = rowTannitsu.NaibuTorihikiKbn

        ''入力順番号
        rowShiwakeDenpyoTemp.InputSortNumber = rowTannitsu.InputSortNumber

        ' 伝票番号
        rowShiwakeDenpyoTemp.DenpyoNumber = rowTannitsu.DenpyoNumber

        ' 伝票日付
        rowShiwakeDenpyoTemp.DenpyoDate = rowTannitsu.DenpyoDate

        ' 仕訳(借方)　科目
        rowShiwakeDenpyoTemp.KariKamokuNaibuID = rowTannitsu.KariKamokuNaibuID

        ' 仕訳(借方)　補助
        rowShiwakeDenpyoTemp.KariHojoNaibuID = rowTannitsu.KariHojoNaibuID

        ' 仕訳(借方)　部門
        rowShiwakeDenpyoTemp.KariBumonNaibuID = rowTannitsu.KariBumonNaibuID

        ' 仕訳(借方)　金額　※借方貸方を逆転させる可能性があるため
        If m_KariKashiKbn.Equals("0") AndAlso rowTannitsu.NKingaku IsNot Nothing Then
            ' The amount goes to the debit side only when m_KariKashiKbn is "0" and the source
            ' amount is not null. When m_KariKashiKbn is "1" it goes to credit instead. Any other
            ' value leaves both side amounts as they were in the voucher row. The plain Kingaku
            ' field is copied further down in every case.
            rowShiwakeDenpyoTemp.KariKingaku = rowTannitsu.Kingaku
        End If

        ' 仕訳(借方)　入力区分
        rowShiwakeDenpyoTemp.KariInputKbn = rowTannitsu.KariInputKbn

        ' 仕訳(借方)　税率区分
        rowShiwakeDenpyoTemp.KariZeiritsuKbn = rowTannitsu.KariZeiritsuKbn

        ' 仕訳(借方)　課税区分
        rowShiwakeDenpyoTemp.KariKazeiKbn = rowTannitsu.KariKazeiKbn

        ' 仕訳(借方)　請求区分
        rowShiwakeDenpyoTemp.KariSeikyuKbn = rowTannitsu.KariSeikyuKbn

        ' 仕訳(貸方)　科目
        rowShiwakeDenpyoTemp.KashiKamokuNaibuID = rowTannitsu.KashiKamokuNaibuID

        ' 仕訳(貸方)　補助
        rowShiwakeDenpyoTemp.KashiHojoNaibuID = rowTannitsu.KashiHojoNaibuID

        ' 仕訳(貸方)　部門
        rowShiwakeDenpyoTemp.KashiBumonNaibuID = rowTannitsu.KashiBumonNaibuID

        ' 仕訳(貸方)　金額　※借方貸方を逆転させる可能性があるため
        If m_KariKashiKbn.Equals("1") AndAlso rowTannitsu.NKingaku IsNot Nothing Then
            ' This mirrors the debit branch. With m_KariKashiKbn "1" and a non-null amount,
            ' KashiKingaku is set, and KariKingaku keeps its earlier value.
            rowShiwakeDenpyoTemp.KashiKingaku = rowTannitsu.Kingaku
        End If

        ' 仕訳(貸方)　入力区分
        rowShiwakeDenpyoTemp.KashiInputKbn = rowTannitsu.KashiInputKbn

        ' 仕訳(貸方)　税率区分
        rowShiwakeDenpyoTemp.KashiZeiritsuKbn = rowTannitsu.KashiZeiritsuKbn

        ' 仕訳(貸方)　課税区分
        rowShiwakeDenpyoTemp.KashiKazeiKbn = rowTannitsu.KashiKazeiKbn

        ' 仕訳(貸方)　請求区分
        rowShiwakeDenpyoTemp.KashiSeikyuKbn = rowTannitsu.KashiSeikyuKbn

        ' 金額
        rowShiwakeDenpyoTemp.Kingaku = rowTannitsu.Kingaku

        ' 適用
        rowShiwakeDenpyoTemp.Tekiyo = rowTannitsu.Tekiyo

        ' 確認マークコード()
        rowShiwakeDenpyoTemp.KakuninMarkNaibuID = rowTannitsu.KakuninMarkNaibuID

        ' 入力形式区分
        rowShiwakeDenpyoTemp.InputStyleKbn = rowTannitsu.InputStyleKbn

        ' モード区分
        rowShiwakeDenpyoTemp.ModeKbn = rowTannitsu.ModeKbn

        ''特例名
        rowShiwakeDenpyoTemp.NTokureiName = rowTannitsu.NTokureiName

        ' 消費税上書き区分()
        rowShiwakeDenpyoTemp.NIsZeigakuOverWrite = rowTannitsu.NIsZeigakuOverWrite
        ' 消費税伝票表示対象外フラグ()
        rowShiwakeDenpyoTemp.NIsZeigakuDenpyoOmit = rowTannitsu.NIsZeigakuDenpyoOmit

        ' The returned row is the instance that was passed in. The side amount that m_KariKashiKbn
        ' did not select still holds its previous value.
        Return rowShiwakeDenpyoTemp

    End Function

#End Region

End Class
