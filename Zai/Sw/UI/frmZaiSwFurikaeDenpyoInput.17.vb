' Part of a transfer-voucher entry form: it copies the input area's controls into a journal row,
' validates that input before it is accepted, and sets which voucher buttons are enabled.
' GetInputAreaShiwakeDenpyo and IsValidInputDenpyo both rely on the date check CheckDenpyoDate and
' the consumption-tax flag IsUseShohizei, and both read form state such as CurrentShiwakeRow,
' CurrentFurikaeDenpyo and InputType. The validator stops at the first failing field. It marks
' that field, shows a message and moves focus there, so the order of its checks decides which
' error the user sees. In compound entries (FukugoKari/FukugoKashi) only one side is entered, and
' the other side is filled when the row is built. InitButtonArea sets button availability from the
' month selection, the confirmed-month status and the current voucher.
Imports System.Linq
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BaseDataSet
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " データコントロール設定/取得 "
    ''' <summary>
    ''' 入力エリアの入力内容を取得する
    ''' </summary>
    ''' <param name="rowShiwake">仕訳伝票行</param>
    ''' <returns>仕訳伝票行</returns>
    Private Function GetInputAreaShiwakeDenpyo(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        ' Passed to each IsUseShohizei call below; the method does not otherwise read this value.
        Dim shohizeiAnbunRitsu As New Nullable(Of Date)

        '' 決算調整 , 月次決算 , 変更時の決算区分 = "1" , 振替伝票 = "1"
        If Me.txtDenpyoDateMonth.CalculateValue = 13 Then
            rowShiwake.KessanKbn = "2"
        Else

            '月次決算の時、または変更時の決算区分が 振替伝票 = "1" の場合には、月次決算から入力されたとみなす
            If Me.GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) OrElse (Not (Me.CurrentFurikaeDenpyo Is Nothing) AndAlso Me.CurrentFurikaeDenpyo.KessanKbn.Equals("1")) Then
                '仕訳洗い替え時に決算区分が消える問題への対応
                rowShiwake.KessanKbn = "1"
            Else

                '決算に関わる伝票の場合、それまでの決算区分の値に応じて決算区分を設定する   
                '過去の一般決算0,一般決算初期1    
                If Not rowShiwake.KessanKbn.Equals("1") Then
                    ' Any existing value other than "1", including a "2" left from an earlier
                    ' month-13 entry, is reset to "0". A "1" already on the row is kept, so
                    ' editing such a row does not drop its monthly-settlement flag.
                    rowShiwake.KessanKbn = "0"
                End If

            End If

        End If

        rowShiwake.NDenpyoNumber = Me.txtDenpyoNumber.DBValue

        ' DenpyoDate is written only for results that still allow processing. On InValid or any
        ' other result the row keeps the date it already had, and IsValidInputDenpyo reports the
        ' problem to the user.
        Select Case CheckDenpyoDate()
            Case DenpyoDateErr.Success, DenpyoDateErr.IsKakuteiTsuki, DenpyoDateErr.UsedOtherUser, DenpyoDateErr.OutRange
                '成功、対象月確定済、他ユーザー使用中、会計年度外は処理継続可能（日付は設定する）
                rowShiwake.DenpyoDate = GetDenpyoDateNenGappi(txtDenpyoDateMonth.CalculateValue, txtDenpyoDateDay.CalculateValue)
            Case Else
                '上記以外は処理を行わない
        End Select

        rowShiwake.NNaibuTorihikiKbn = chkNaibuTorihikiKbn.Checked
        rowShiwake.NKariKamokuNaibuID = uclKariKamokuCode.GetNaibuIDDBValue
        rowShiwake.NKariHojoNaibuID = NullReplace.NInt(uclKariHojoCode.GetNaibuIDDBValue)
        rowShiwake.NKashiKamokuNaibuID = uclKashiKamokuCode.GetNaibuIDDBValue
        rowShiwake.NKashiHojoNaibuID = NullReplace.NInt(uclKashiHojoCode.GetNaibuIDDBValue)

        ' Both the department and the project cases store their value through the department
        ' controls. When neither is in use, the row keeps its previous department values.
        If IsUseBumon() OrElse IsUseProject() Then
            rowShiwake.NKariBumonNaibuID = uclKariBumonCode.GetNaibuIDDBValue
            rowShiwake.NKashiBumonNaibuID = uclKashiBumonCode.GetNaibuIDDBValue
        End If

        ' Tax fields for both sides are copied only when consumption tax applies. Otherwise the
        ' row's existing tax values are left untouched.
        If IsUseShohizei(shohizeiAnbunRitsu) Then
            rowShiwake.NKariInputKbn = uclKariInputKbn.DBValue
            rowShiwake.NKariZeiritsuKbn = uclKariZeiritsuKbn.DBValue
            rowShiwake.NKariKazeiKbn = uclKariKazeiKbn.DBValue
            rowShiwake.NKariSeikyuKbn = uclKariSeikyuKbn.DBValue
            rowShiwake.NKashiInputKbn = uclKashiInputKbn.DBValue
            rowShiwake.NKashiZeiritsuKbn = uclKashiZeiritsuKbn.DBValue
            rowShiwake.NKashiKazeiKbn = uclKashiKazeiKbn.DBValue
            rowShiwake.NKashiSeikyuKbn = uclKashiSeikyuKbn.DBValue
        End If

        rowShiwake.NKingaku = Me.txtKingaku.DBValue

        rowShiwake.NTekiyo = Me.uclTekiyo.DBValue

        rowShiwake.NTokureiName = Me.txtKakuchoTekiyo.DBValue

        ' A value of -1 from the confirmation-mark control means nothing is selected, so the
        ' column is set to DB null rather than storing -1.
        If Me.uclKakuninMark.GetKakuninMarkNaibuID = -1 Then
            rowShiwake.SetKakuninMarkNaibuIDNull()
        Else
            rowShiwake.NKakuninMarkNaibuID = Me.uclKakuninMark.GetKakuninMarkNaibuID
        End If

        ' New rows (Add or Insert mode, or no row being edited) take the default from the first
        ' basic-info row. Edited rows keep the flag of the row being edited, so re-entering a row
        ' does not reset it.
        If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse _
                Me.CurrentInputAreaMode = InputAreaMode.Insert OrElse _
                 Me.CurrentShiwakeRow Is Nothing Then
            '仕訳新規入力・仕訳挿入入力の場合、初期値を設定する
            rowShiwake.IsZeigakuDenpyoOmit = Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn
        Else
            rowShiwake.NIsZeigakuDenpyoOmit = Me.CurrentShiwakeRow.NIsZeigakuDenpyoOmit
        End If

        ' True only when the tax-amount box supports overwriting, has actually been overwritten,
        ' and is editable. A read-only box never records an override.
        rowShiwake.IsZeigakuOverWrite = (txtShohizeigaku.UseOverWrite AndAlso txtShohizeigaku.IsOverWrite AndAlso txtShohizeigaku.ReadOnly = False)

        ' The row currently being edited, or Nothing for a new entry; in compound entries it
        ' supplies the counterpart side's tax fields.
        Dim rowCompare As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Me.CurrentShiwakeRow
        '複合仕訳の場合は、借方か貸方の片方の仕訳を更新すれば仕訳総数が
        'ひとつの場合と同じデータで更新可能
        '（相手の科目なしで更新する）
        If InputType = TorihikiType.FukugoKari Then
            ' For a compound debit entry, the credit side is replaced with ShokutiKamokuNaibuID,
            ' so the row is saved with a single real side.
            rowShiwake.NKashiKamokuNaibuID = ShokutiKamokuNaibuID
            If IsUseShohizei(shohizeiAnbunRitsu) Then
                ' New compound rows get the fixed defaults "0", "0", 0, "2" for the counterpart
                ' tax fields. Edited rows copy the stored values back: for example, a credit
                ' InputKbn stored as "1" stays "1", whatever the credit control currently shows.
                If rowCompare Is Nothing Then
                    rowShiwake.NKashiInputKbn = "0"
                    rowShiwake.NKashiZeiritsuKbn = "0"
                    rowShiwake.NKashiKazeiKbn = 0
                    rowShiwake.NKashiSeikyuKbn = "2"
                Else
                    rowShiwake.NKashiInputKbn = rowCompare.NKashiInputKbn
                    rowShiwake.NKashiZeiritsuKbn = rowCompare.NKashiZeiritsuKbn
                    rowShiwake.NKashiKazeiKbn = rowCompare.NKashiKazeiKbn
                    rowShiwake.NKashiSeikyuKbn = rowCompare.NKashiSeikyuKbn
                End If
            End If
        ElseIf InputType = TorihikiType.FukugoKashi Then
            ' This mirrors the compound-debit case: for FukugoKashi, the debit side gets
            ' ShokutiKamokuNaibuID and its tax fields are defaulted or copied from the edited row.
            rowShiwake.NKariKamokuNaibuID = ShokutiKamokuNaibuID
            If IsUseShohizei(shohizeiAnbunRitsu) Then
                If rowCompare Is Nothing Then
                    rowShiwake.NKariInputKbn = "0"
                    rowShiwake.NKariZeiritsuKbn = "0"
                    rowShiwake.NKariKazeiKbn = 0
                    rowShiwake.NKariSeikyuKbn = "2"
                Else
                    rowShiwake.NKariInputKbn = rowCompare.NKariInputKbn
                    rowShiwake.NKariZeiritsuKbn = rowCompare.NKariZeiritsuKbn
                    rowShiwake.NKariKazeiKbn = rowCompare.NKariKazeiKbn
                    rowShiwake.NKariSeikyuKbn = rowCompare.NKariSeikyuKbn
                End If
            End If
        End If
        ' The row passed in is modified in place and returned, so callers may use either
        ' reference.
        Return rowShiwake
    End Function

    ''' <summary>
    ''' 入力した伝票の入力チェック
    ''' </summary>
    ''' <returns>True:OK / False:エラー</returns>
    ''' <remarks>対象行が削除の場合、誤った入力値がないか(Trueが返送される)</remarks>
    Private Function IsValidInputDenpyo() As Boolean
        ' Passed only to IsUseShohizei below; it is not read elsewhere in this method.
        Dim shohizeiAnbunRitsu As New Nullable(Of Date)

        ' Error marks are cleared first, so after a failed check only the field of the current
        ' failure is highlighted.
        Call ClearErrorInputArea(False)

        '仕訳伝票が「削除」状態のときは、誤った入力値がないか確認を行う必要がない
        If Not Me.CurrentShiwakeRow Is Nothing AndAlso Me.CurrentShiwakeRow.DeleteKbn = True Then
            ' A row flagged as deleted skips every check below and is reported as valid.
            Return True
        End If

        '伝票番号[伝票]
        If Me.txtDenpyoNumber.Value Is Nothing OrElse Me.txtDenpyoNumber.CalculateValue = 0 Then
            ' An empty voucher number and a number of 0 are rejected with the same message.
            Me.txtDenpyoNumber.SetError()
            '「伝票番号0は選択できません。」の警告メッセージを表示する。
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
            Me.txtDenpyoNumber.Focus()
            Return False
        End If

        '月[伝票]
        If Me.txtDenpyoDateMonth.CalculateValue < 1 OrElse _
                13 < Me.txtDenpyoDateMonth.CalculateValue Then
            ' Only months 1 to 13 pass; 13 is the settlement-adjustment month that
            ' GetInputAreaShiwakeDenpyo maps to KessanKbn "2". For example, 0 or 14 is rejected
            ' here.
            Me.txtDenpyoDateMonth.SetError()
            '「0月、または13月以上は選択できません。」の警告メッセージを表示する。
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Me.txtDenpyoDateMonth.Focus()
            Return False
        End If

        '日連番号が設定されていなければエラーとする
        If Me.txtDenpyoDateDay.DBValue Is DBNull.Value Then
            ' A blank day is rejected before CheckDenpyoDate runs, so the date check below always
            ' sees a day value.
            Me.txtDenpyoDateDay.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            Me.txtDenpyoDateDay.Focus()
            Return False
        End If

        ' GetInputAreaShiwakeDenpyo still writes the date for OutRange, IsKakuteiTsuki and
        ' UsedOtherUser, but here each of those results blocks acceptance. Every date error puts
        ' focus on the month box, even when the day is at fault; Success and any unlisted result
        ' continue.
        Select Case CheckDenpyoDate()
            Case DenpyoDateErr.OutRange
                Me.txtDenpyoDateMonth.SetError()
                '処理月が会計年度外の場合はエラー()
                UIUtil.ShowMessage(UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False
            Case DenpyoDateErr.InValid
                Me.txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False
            Case DenpyoDateErr.IsKakuteiTsuki
                Me.txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_ShiwakeKakuteiTsuki", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False
            Case DenpyoDateErr.UsedOtherUser
                Me.txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OccupyShiwakeTsukiEdit", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False
        End Select

        ' Debit checks are skipped only for FukugoKashi, whose debit side is filled automatically
        ' when the row is built. The credit block below is skipped for FukugoKari in the same way.
        If Me.InputType <> TorihikiType.FukugoKashi Then
            '借方科目入力チェック
            If Me.uclKariKamokuCode.GetKamokuNaibuID = -1 Then
                Me.uclKariKamokuCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "") '「マスタに存在しない科目です。」の警告メッセージを表示する。
                Me.uclKariKamokuCode.Focus()
                Return False
            Else
                ' Reached only when an account ID was found; the selected account row provides the
                ' sub-account, department and project usage flags used below.
                Dim kamokuInfoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow
                ' A sub-account is required only when the account's HojoShiyoKbn is set.
                If kamokuInfoRow.HojoShiyoKbn = True AndAlso uclKariHojoCode.GetHojoNaibuID = -1 Then
                    uclKariHojoCode.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")  '「マスタに存在しない科目です。」の警告メッセージを表示する。
                    uclKariHojoCode.Focus()
                    uclKariHojoCode.SelectAll()
                    Return False
                End If

                ' AndAlso binds tighter than OrElse, so the test is: no department chosen and
                ' (departments in use and the account needs one, or projects in use and the
                ' account needs one). Example: departments off, projects on, ProjectShiyoKbn True,
                ' nothing chosen gives an error.
                If uclKariBumonCode.GetBumonNaibuID = -1 AndAlso _
                    (IsUseBumon() AndAlso kamokuInfoRow.BumonShiyoKbn OrElse _
                     IsUseProject() AndAlso kamokuInfoRow.ProjectShiyoKbn) Then
                    uclKariBumonCode.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")  '「マスタに存在しない部門です。」の警告メッセージを表示する。
                    uclKariBumonCode.Focus()
                    uclKariBumonCode.SelectAll()
                    Return False
                End If

            End If

        End If

        ' Credit-side counterpart of the debit checks, with the same sub-account and
        ' department/project rules.
        If Me.InputType <> TorihikiType.FukugoKari Then

            '貸方科目入力チェック
            If Me.uclKashiKamokuCode.GetKamokuNaibuID = -1 Then
                Me.uclKashiKamokuCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "") '「マスタに存在しない科目です。」の警告メッセージを表示する。
                Me.uclKashiKamokuCode.Focus()
                Return False
            Else

                Dim kamokuInfoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow

                If kamokuInfoRow.HojoShiyoKbn = True AndAlso Me.uclKashiHojoCode.GetHojoNaibuID = -1 Then
                    Me.uclKashiHojoCode.SetError()
                    '「マスタに存在しない科目です。」の警告メッセージを表示する。
                    UIUtil.ShowMessage(UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                    Me.uclKashiHojoCode.Focus()
                    Me.uclKashiHojoCode.SelectAll()
                    Return False
                End If


                If uclKashiBumonCode.GetBumonNaibuID = -1 AndAlso _
                        (IsUseBumon() AndAlso kamokuInfoRow.BumonShiyoKbn OrElse _
                            IsUseProject() AndAlso kamokuInfoRow.ProjectShiyoKbn) Then
                    Me.uclKashiBumonCode.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "") '「マスタに存在しない部門です。」の警告メッセージを表示する。
                    Me.uclKashiBumonCode.Focus()
                    Me.uclKashiBumonCode.SelectAll()
                    Return False
                End If

            End If

        End If

        ' Evaluated once and reused for the tax-class check, the billing-class lookup and the
        ' amount limit.
        Dim isShohizei As Boolean = IsUseShohizei(shohizeiAnbunRitsu)

        If isShohizei Then
            ' The code's tens digit selects the side (10 debit, 20 credit) and its units digit the
            ' field (1 taxation, 2 input, 3 rate, 4 billing). Codes 1 and 2 are also routed to the
            ' debit input and rate fields, and any unmatched code falls through to the remaining
            ' checks.
            Select Case CallKazeiKbnErrCheckLogic(False)
                Case 10 + 1
                    '借方課税区分未入力エラー
                    Me.uclKariKazeiKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")    '「消費税課税区分が未入力の仕訳があります。」というメッセージを表示し、該当仕訳へ移動する
                    Me.uclKariKazeiKbn.Focus()
                    Me.uclKariKazeiKbn.SelectAll()
                    Return False
                Case 1, 10 + 2
                    '借方入力区分未入力
                    Me.uclKariInputKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiInputKbn", "", "", "", "", "", "")
                    Me.uclKariInputKbn.Focus()
                    Return False
                Case 2, 10 + 3
                    '借方税率区分未入力
                    Me.uclKariZeiritsuKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiZeirituKbn", "", "", "", "", "", "")
                    Me.uclKariZeiritsuKbn.Focus()
                    Return False
                Case 10 + 4
                    '借方請求区分未入力
                    Me.uclKariSeikyuKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiSeikyuKbn", "", "", "", "", "", "")
                    Me.uclKariSeikyuKbn.Focus()
                    Return False
                Case 20 + 1
                    '貸方課税区分未入力エラー
                    Me.uclKashiKazeiKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")    '「消費税課税区分が未入力の仕訳があります。」というメッセージを表示し、該当仕訳へ移動する
                    Me.uclKashiKazeiKbn.Focus()
                    Me.uclKashiKazeiKbn.SelectAll()
                    Return False
                Case 20 + 2
                    '貸方入力区分未入力
                    Me.uclKashiInputKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiInputKbn", "", "", "", "", "", "")
                    Me.uclKashiInputKbn.Focus()
                    Return False
                Case 20 + 3
                    '貸方税率区分未入力
                    Me.uclKashiZeiritsuKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiZeirituKbn", "", "", "", "", "", "")
                    Me.uclKashiZeiritsuKbn.Focus()
                    Return False
                Case 20 + 4
                    '貸方請求区分未入力
                    Me.uclKashiSeikyuKbn.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiSeikyuKbn", "", "", "", "", "", "")
                    Me.uclKashiSeikyuKbn.Focus()
                    Return False
                Case Else
                    Exit Select
            End Select

        End If

        Dim kariSeikyuKbnRow As ZaiFwSeikyuKbnData = Nothing
        Dim kashiSeikyuKbnRow As ZaiFwSeikyuKbnData = Nothing
        If isShohizei Then
            ' Finds, for each side, the billing-class entry with ControlKbn "3" whose four control
            ' values match that side's input, taxation, rate and billing controls; the taxation
            ' value is compared after CInt. Both stay Nothing when tax is not in use or no entry
            ' matches.
            kariSeikyuKbnRow = SeikyuKbnData.FirstOrDefault(Function(dc) dc.ControlKbn.Equals("3") AndAlso dc.ControlValue1.Equals(uclKariInputKbn.DBValue) AndAlso dc.ControlValue2.Equals(CInt(uclKariKazeiKbn.DBValue)) AndAlso dc.ControlValue3.Equals(uclKariZeiritsuKbn.DBValue) AndAlso dc.ControlValue4.Equals(uclKariSeikyuKbn.DBValue))
            kashiSeikyuKbnRow = SeikyuKbnData.FirstOrDefault(Function(dc) dc.ControlKbn.Equals("3") AndAlso dc.ControlValue1.Equals(uclKashiInputKbn.DBValue) AndAlso dc.ControlValue2.Equals(CInt(uclKashiKazeiKbn.DBValue)) AndAlso dc.ControlValue3.Equals(uclKashiZeiritsuKbn.DBValue) AndAlso dc.ControlValue4.Equals(uclKashiSeikyuKbn.DBValue))
        End If

        ' The amount rules form one chain, so only the first matching rule sets an error. A zero
        ' amount is an error unless zero input is allowed, in which case only a blank amount is;
        ' negative amounts need the minus-input option.
        Dim kingakuErrorID As String = String.Empty
        Dim errorArg1 As String = String.Empty
        Dim errorArg2 As String = String.Empty

        '仕訳金額
        If Not ShiwakeKingakuZeroInputKbn AndAlso Me.txtKingaku.CalculateValue = 0 Then
            kingakuErrorID = "Zai_Err_DenpyoKingakuZero"  'E01-0302
        ElseIf ShiwakeKingakuZeroInputKbn AndAlso Me.txtKingaku.Value Is Nothing Then
            kingakuErrorID = "Zai_Err_KingakuBlank"  ' E01-1151
        ElseIf Not Me.ShiwakeKingakuMinusInputKbn AndAlso txtKingaku.CalculateValue < 0 Then
            kingakuErrorID = ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(Me.UserContext)
        ElseIf isShohizei AndAlso Me.txtKingaku.CalculateValue > 100000000 Then
            If (Not kariSeikyuKbnRow Is Nothing AndAlso (kariSeikyuKbnRow.ControlKbn = "2" OrElse kariSeikyuKbnRow.ControlKbn = "3") AndAlso kariSeikyuKbnRow.Remarks <> "80") OrElse (Not kashiSeikyuKbnRow Is Nothing AndAlso (kashiSeikyuKbnRow.ControlKbn = "2" OrElse kashiSeikyuKbnRow.ControlKbn = "3") AndAlso kashiSeikyuKbnRow.Remarks <> "80") Then
                '1億円を超える仕訳金額は、消費税の集計区分がインボイス登録事業者仕入の場合に入力を許可するようにした
                kingakuErrorID = "Zai_Err_InvoiceShiireKojoOver"
                errorArg1 = "Total"
                errorArg2 = String.Empty
            End If
        End If
        ' One error exit serves whichever amount rule matched, passing the arguments collected
        ' above.
        If Not kingakuErrorID.Equals(String.Empty) Then
            Me.txtKingaku.SetError()
            UIUtil.ShowMessage(UserContext, kingakuErrorID, errorArg1, errorArg2, "", "", "", "")
            Me.txtKingaku.Focus()
            Return False
        End If

        '消費税額チェック
        Dim shohizeigakuErrorID As String = String.Empty

        ' Only opposite signs fail here; a zero on either side never triggers the mismatch.
        ' Example: amount 1000 with tax -80 is a mismatch, while amount -500 with tax -600 passes
        ' the sign test but fails the size test below.
        If (Me.txtKingaku.CalculateValue > 0 AndAlso Me.txtShohizeigaku.CalculateValue < 0) OrElse (Me.txtKingaku.CalculateValue < 0 AndAlso Me.txtShohizeigaku.CalculateValue > 0) Then
            '仕訳金額と消費税額の符号チェック
            shohizeigakuErrorID = "Zai_Err_ShohizeigakuSignMismatch"
        Else
            ' With zero input allowed, a zero amount must also carry zero tax; otherwise the tax's
            ' absolute value may not exceed the amount's.
            If ShiwakeKingakuZeroInputKbn AndAlso Me.txtKingaku.CalculateValue = 0 AndAlso Me.txtShohizeigaku.CalculateValue <> 0 Then
                shohizeigakuErrorID = "Zai_Err_ShohizeigakuOver"  'E01-0303
            ElseIf Math.Abs(Me.txtKingaku.CalculateValue) < Math.Abs(Me.txtShohizeigaku.CalculateValue) Then
                shohizeigakuErrorID = "Zai_Err_ShohizeigakuOver"  'E01-0303
            End If
        End If

        If shohizeigakuErrorID <> String.Empty Then
            Me.txtShohizeigaku.SetError()
            UIUtil.ShowMessage(UserContext, shohizeigakuErrorID, "", "", "", "", "", "")
            Me.txtShohizeigaku.Focus()
            Return False
        End If

        '適用[仕訳]
        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.InvoiceTokurei) Then
            If txtKakuchoTekiyo.Text = String.Empty Then
                If UIUtil.ShowMessage(UserContext, "Zai_Con_InvoiceTokureiNoSet", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                    '警告メッセージに対して「いいえ」を選択した場合、入力フォーカスは「適用」項目へ戻る
                    Me.uclTekiyo.Focus()
                    Return False
                End If
            Else
                ' The extended description must equal a TokureiName exactly. No match means no
                ' further special-case check.
                Dim invoiceTokureiInfoRow As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(dc) dc.TokureiName = txtKakuchoTekiyo.Text)
                If Not invoiceTokureiInfoRow Is Nothing Then
                    Select Case invoiceTokureiInfoRow.CheckType
                        Case "1"
                            '支払先の適用から売上と紐づいた特例を設定し、かつ借方もしくは貸方に課税仕入が存在している場合
                            Dim isKazeiShiire As Boolean = (uclKariInputKbn.DBValue.Equals("1") OrElse uclKashiInputKbn.DBValue.Equals("1"))
                            ' The threshold is 30,000. With the purchase class set or no input
                            ' class "1", the amount alone is compared; with input class "1",
                            ' amount plus tax also counts. Example: amount 28,000, tax 2,800,
                            ' input class "1", purchase class not set gives 30,800 and triggers
                            ' the prompt.
                            If ((CheckSeikyuKbnControlKbn(SeikyuControlKbn.Shiire) OrElse Not isKazeiShiire) AndAlso txtKingaku.CalculateValue >= 30000) OrElse _
                                (isKazeiShiire AndAlso txtKingaku.CalculateValue + txtShohizeigaku.CalculateValue >= 30000) Then
                                ' Unlike the prompt above, only "No" lets the entry continue here;
                                ' any other answer returns focus to the amount.
                                If UIUtil.ShowMessage(UserContext, "Zai_Con_InvoiceTokurei3ManOver", "", "", "", "", "", "") <> Windows.Forms.DialogResult.No Then
                                    '警告メッセージに対して「いいえ」以外を選択した場合、入力フォーカスは「仕訳金額」項目へ戻る
                                    Me.txtKingaku.Focus()
                                    Return False
                                End If
                            End If
                        Case Else
                            Exit Select
                    End Select
                End If
            End If
        End If

        '案件集計区分(科目・補助科目)
        If IsProjectMiseiKojiShisyutsukinUseCheck AndAlso BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            Dim kariChk As Boolean = (uclKariKamokuCode.GetKamokuNaibuID() = MiseiKojiShisyutsukinNaibuID)
            Dim kashiChk As Boolean = (uclKashiKamokuCode.GetKamokuNaibuID() = MiseiKojiShisyutsukinNaibuID)
            If kariChk OrElse kashiChk Then
                If UIUtil.ShowWarningMessage2(Me.UserContext, String.Format(My.Resources.frmZaiSwProjectMiseiKojiShisyutsukinUse, If(kariChk, uclKariKamokuCode.GetSelectRow().HyojiName, uclKashiKamokuCode.GetSelectRow().HyojiName)), MessageBoxButtons.YesNo, MessageBoxIcon.Warning, False, 0, MessageButtonInitFocus.No, False) <> MessageDialogResult2.Yes Then
                    ' Any answer but Yes marks and selects the matching account box (debit first)
                    ' and rejects the input.
                    If kariChk Then
                        Me.uclKariKamokuCode.SetError()
                        Me.uclKariKamokuCode.SelectAll()
                        Me.uclKariKamokuCode.Focus()
                    Else
                        Me.uclKashiKamokuCode.SetError()
                        Me.uclKashiKamokuCode.SelectAll()
                        Me.uclKashiKamokuCode.Focus()
                    End If
                    Return False
                End If
            End If
        End If

        ' Reached only after every check passed or every confirmation was accepted.
        Return True

    End Function
#End Region

#Region " ボタンエリア初期化 "
    ''' <summary>
    ''' All four buttons are enabled first, and each later rule only disables some, so the rules do
    ''' not need to be applied in any particular order.
    ''' </summary>
    Private Sub InitButtonArea()

        ''初期化時（全ボタン使用可能）
        Me.btnPrevDenpyo.Enabled = True
        Me.btnNextDenpyo.Enabled = True
        Me.btnDenpyoAdd.Enabled = True
        Me.btnDenpyoDelete.Enabled = True

        ' With no month selected, navigation, add and delete are all disabled.
        If GetsujiSelector1.GetSelectedCount = 0 Then
            '月が一件も選択されていない場合、前後移動／追加／削除は
            '使用不可とする
            Me.btnPrevDenpyo.Enabled = False
            Me.btnNextDenpyo.Enabled = False
            Me.btnDenpyoAdd.Enabled = False
            Me.btnDenpyoDelete.Enabled = False
        Else

            ' When every selected month is confirmed, add and delete are disabled, but
            ' previous/next navigation stays available.
            If IsSelectedNoKakuteiTsuki() = False Then
                '全てが確定月の場合、追加／削除を不可とする
                Me.btnDenpyoAdd.Enabled = False
                Me.btnDenpyoDelete.Enabled = False
            End If

            ' Delete is also disabled when there is no current voucher or the voucher is already
            ' flagged as deleted.
            If CurrentFurikaeDenpyo Is Nothing OrElse Me.IsDeleteFurikaeDenpyo() Then
                '仕訳行が一行もない場合は削除ボタンを使用不可とする
                '削除フラグが立っている場合も削除ボタンは無効とする
                Me.btnDenpyoDelete.Enabled = False
            End If

        End If

    End Sub

#End Region

End Class
