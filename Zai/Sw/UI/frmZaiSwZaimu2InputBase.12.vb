' Copies the journal-slip entry area into a slip row, checks the entered slip before it is
' accepted, and enables or disables the debit sub-account and department controls according to the
' selected account. GetInputAreaShiwakeDenpyo writes control values into the row passed in and
' returns that same row. IsValidInputDenpyo runs its checks in a fixed order and stops at the
' first failure. A failing check generally releases fixed items when FixKomokuKbn is set, marks
' the offending control, shows a message and focuses it. The methods share form state:
' CurrentShiwakeDenpyo, CurrentInputAreaMode, BasicInfoData row 0, FixKomokuKbn and the
' department/project usage flags.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiShiwakeDenpyoData
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwCommonData
Imports Jalnorex.Ixvorio.Framework.Service


Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase



#Region "仕訳伝票情報からの入力エリア編集"

    '''--------------------------------------------------------------------------
    ''' <summary>
    '''     仕訳伝票テーブル取得用ロジック
    ''' </summary>
    ''' <param name="rowShiwake">
    '''     <para>[IN] 入力済の仕訳行、排他情報、経理種別を格納</para>
    '''     <para>[OUT] Nothing</para>
    ''' </param>
    ''' <returns>
    '''     <para>仕訳伝票単位のデータ</para>
    ''' </returns>
    '''--------------------------------------------------------------------------
    Private Function GetInputAreaShiwakeDenpyo(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow) As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow

        ' This value is passed only to IsUseShohizei and is not read anywhere else in this method.
        Dim shiInsertTimestamp As DateTime? = Nothing

        '決算区分
        Select Case txtDenpyoDateMonth.CalculateValue
            ' The two cases cover every month value, so KessanKbn is always set. Month 13 gives
            ' "2". Any other month gives "1" when txtKessanKbn shows "決" and "0" otherwise; for
            ' example, month 12 with "決" gives "1".
            Case Is = 13
                rowShiwake.KessanKbn = "2"            '決算・棚卸
            Case Is <> 13
                If txtKessanKbn.Text = "決" Then
                    rowShiwake.KessanKbn = "1"            '決算
                Else
                    rowShiwake.KessanKbn = "0"            '通常
                End If
        End Select

        rowShiwake.NDenpyoNumber = Me.txtDenpyoNumber.DBValue

        ' DenpyoDate is written for Success and for the three rejectable results (out of range,
        ' confirmed month, month occupied by another user). For InValid or any other result, the
        ' row keeps the DenpyoDate it came in with.
        Select Case Me.CheckDenpyoDate()
            Case DenpyoDateErr.Success, DenpyoDateErr.IsKakuteiTsuki, DenpyoDateErr.UsedOtherUser, DenpyoDateErr.OutRange
                rowShiwake.DenpyoDate = Me.GetDenpyoDateNenGappi()
        End Select

        rowShiwake.NNaibuTorihikiKbn = Me.chkNaibuTorihikiKbn.Checked
        rowShiwake.NKariKamokuNaibuID = Me.uclKariKamokuCode.GetNaibuIDDBValue()
        rowShiwake.NKariHojoNaibuID = NullReplace.NInt(Me.uclKariHojoCode.GetNaibuIDDBValue())
        rowShiwake.NKashiKamokuNaibuID = Me.uclKashiKamokuCode.GetNaibuIDDBValue()
        rowShiwake.NKashiHojoNaibuID = NullReplace.NInt(Me.uclKashiHojoCode.GetNaibuIDDBValue())
        ' Department IDs are copied only when departments or projects are in use. Otherwise the
        ' row's incoming department values are left unchanged.
        If Me.IsUseBumon OrElse Me.IsUseProject Then
            rowShiwake.NKariBumonNaibuID = Me.uclKariBumonCode.GetNaibuIDDBValue()
            rowShiwake.NKashiBumonNaibuID = Me.uclKashiBumonCode.GetNaibuIDDBValue()
        End If
        ' The eight tax classification fields are copied only when consumption tax applies.
        ' Otherwise the row keeps its incoming values for them.
        If Me.IsUseShohizei(shiInsertTimestamp) Then
            rowShiwake.NKariInputKbn = Me.uclKariInputKbn.DBValue
            rowShiwake.NKariZeiritsuKbn = Me.uclKariZeiritsuKbn.DBValue
            rowShiwake.NKariKazeiKbn = Me.uclKariKazeiKbn.DBValue
            rowShiwake.NKariSeikyuKbn = Me.uclKariSeikyuKbn.DBValue
            rowShiwake.NKashiInputKbn = Me.uclKashiInputKbn.DBValue
            rowShiwake.NKashiZeiritsuKbn = Me.uclKashiZeiritsuKbn.DBValue
            rowShiwake.NKashiKazeiKbn = Me.uclKashiKazeiKbn.DBValue
            rowShiwake.NKashiSeikyuKbn = Me.uclKashiSeikyuKbn.DBValue
        End If
        rowShiwake.NKingaku = Me.txtKingaku.DBValue
        rowShiwake.NTekiyo = Me.uclTekiyo.DBValue
        rowShiwake.NTokureiName = Me.txtKakuchoTekiyo.DBValue
        ' -1 means no confirmation mark. It is stored as a null column rather than as -1.
        Dim nId As Integer = Me.uclKakuninMark.GetKakuninMarkNaibuID
        If nId.Equals(-1) Then
            rowShiwake.SetKakuninMarkNaibuIDNull()
        Else
            rowShiwake.NKakuninMarkNaibuID = nId
        End If

        '2011/10/27 Redmine.4231 対応 =============================== START ====
        '前残でない場合
        If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse Me.CurrentInputAreaMode = InputAreaMode.Insert OrElse Me.CurrentShiwakeDenpyo Is Nothing Then
            ' New rows (Add or Insert mode), or an area with no loaded slip, take the omit flag
            ' from the basic settings. An existing slip keeps its own nullable value, so editing
            ' it does not change the flag.
            rowShiwake.IsZeigakuDenpyoOmit = Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn
        Else
            rowShiwake.NIsZeigakuDenpyoOmit = Me.CurrentShiwakeDenpyo.NIsZeigakuDenpyoOmit
        End If
        ' True only when the tax-amount field supports overwrite, has been overwritten and is not
        ' read-only. For example, a read-only field holding an overwritten amount yields False.
        rowShiwake.IsZeigakuOverWrite = CType(If(Me.txtShohizeigaku.UseOverWrite AndAlso Me.txtShohizeigaku.IsOverWrite AndAlso Not Me.txtShohizeigaku.ReadOnly, 1, 0), Boolean)
        '2011/10/27 Redmine.4231 対応 =============================== END ====

        Return rowShiwake

    End Function

    '''--------------------------------------------------------------------------
    ''' <summary>
    '''     入力エリア入力済データチェックを行う
    ''' </summary>
    ''' <returns>
    '''     <para>正常 : True　異常 : False</para>
    ''' </returns>
    '''--------------------------------------------------------------------------
    Protected Function IsValidInputDenpyo() As Boolean

        ' This value is passed only to IsUseShohizei and is not read afterwards.
        Dim insTimestamp As DateTime?

        '入力エリアのエラーをクリアする
        Me.ClearErrorInputArea(False)

        '伝票削除の場合は入力チェックを実施しない
        If Not Me.CurrentShiwakeDenpyo Is Nothing AndAlso Me.CurrentShiwakeDenpyo.DeleteKbn Then
            ' Slips marked for deletion skip every check. Any earlier error marks have already
            ' been cleared by the call above.
            Return True
        End If

        '伝票番号
        If Me.txtDenpyoNumber.Value Is Nothing OrElse Me.txtDenpyoNumber.CalculateValue.Equals(New Decimal(0)) Then
            ' A blank number or zero is rejected. Like the checks after it, this one releases
            ' fixed items before showing the error, so the user can correct the field.
            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.txtDenpyoNumber.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
            Me.txtDenpyoNumber.Focus()
            Return False
        End If


        '伝票日付月
        If Me.txtDenpyoDateMonth.CalculateValue < 1 OrElse 13 < Me.txtDenpyoDateMonth.CalculateValue Then
            ' The valid range is 1 through 13, where 13 is the closing month (see the KessanKbn
            ' mapping above). For example, 0 or 14 fails here.
            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.txtDenpyoDateMonth.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            Me.txtDenpyoDateMonth.Focus()
            Return False
        End If

        '伝票日付日：正常性チェック（各テンキー側でチェックされるが、、、保険）
        If Me.txtDenpyoDateDay.DBValue Is DBNull.Value Then
            ' A day that yields DBNull is rejected even though the day field is normally checked
            ' on entry.
            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.txtDenpyoDateDay.SetError()
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
            Me.txtDenpyoDateDay.Focus()
            Return False
        End If

        '伝票日付妥当期間チェック
        Dim dateErr As DenpyoDateErr = Me.CheckDenpyoDate()
        ' The first Select only releases fixed items for any non-Success result. The second maps
        ' each result to its message, and every date error focuses the month field rather than the
        ' day field.
        Select Case dateErr
            Case DenpyoDateErr.Success
                '何もしない
            Case Else
                If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()
        End Select
        Select Case dateErr
            Case DenpyoDateErr.OutRange
                Me.txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyoriTsukiHanni", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False

            Case DenpyoDateErr.InValid
                Me.txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_Date", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False

            Case DenpyoDateErr.IsKakuteiTsuki
                Me.txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ShiwakeKakuteiTsuki", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False

            Case DenpyoDateErr.UsedOtherUser
                Me.txtDenpyoDateMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsukiEdit", "", "", "", "", "", "")
                Me.txtDenpyoDateMonth.Focus()
                Return False
        End Select

        '借方科目コードの存在チェック
        If Me.uclKariKamokuCode.GetKamokuNaibuID().Equals(-1) Then
            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.uclKariKamokuCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.uclKariKamokuCode.Focus()
            Return False
        End If

        '借方科目コードが「諸口」のチェック
        If Me.uclKariKamokuCode.GetKamokuNaibuID().Equals(Me.ShokutiKamokuNaibuID) Then
            ' The check fails only when both sides are the 諸口 account. A single 諸口 side is
            ' allowed, and the error is shown on the debit field.
            If Me.uclKashiKamokuCode.GetKamokuNaibuID().Equals(Me.ShokutiKamokuNaibuID) Then
                '借方・貸方両方の科目IDが「諸口」の場合はエラー
                If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

                Me.uclKariKamokuCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_KariKashiShokuchiKanjo", "", "", "", "", "", "")
                Me.uclKariKamokuCode.Focus()
                Return False
            End If
        End If
        ' The debit account error is cleared only after both the existence check and the 諸口 check
        ' have passed.
        Me.uclKariKamokuCode.ClearError()

        '借方科目コードの補助存在チェック
        '補助チェック用に、科目データを取得する
        Dim rowKari As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKariKamokuCode.GetSelectRow
        ' A sub-account is required only when the selected debit account has HojoShiyoKbn set; -1
        ' means none was resolved.
        If rowKari.HojoShiyoKbn Then
            If Me.uclKariHojoCode.GetHojoNaibuID().Equals(-1) Then
                If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

                Me.uclKariHojoCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                Me.uclKariHojoCode.Focus()
                Me.uclKariHojoCode.SelectAll()
                Return False
            End If
        End If
        Me.uclKariHojoCode.ClearError()

        '借方科目コードの部門存在チェック(管理区分が部門管理or部門プロジェクト管理ならば必須)
        If Me.uclKariBumonCode.GetBumonNaibuID() = -1 Then
            ' The empty If/ElseIf branches mean "required". A missing department is an error when
            ' departments are in use and the account uses them, or when projects are in use and
            ' the account uses them. Otherwise GoTo skips to clearing the error. For example,
            ' IsUseBumon True, BumonShiyoKbn False and IsUseProject False skips the error.
            If Me.IsUseBumon AndAlso rowKari.BumonShiyoKbn Then
            ElseIf Me.IsUseProject AndAlso rowKari.ProjectShiyoKbn Then
            Else
                GoTo GotoKariBumonExit
            End If

            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.uclKariBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
            Me.uclKariBumonCode.Focus()
            Me.uclKariBumonCode.SelectAll()
            Return False
        End If
GotoKariBumonExit:
        Me.uclKariBumonCode.ClearError()


        '貸方科目コードの存在チェック
        If Me.uclKashiKamokuCode.GetKamokuNaibuID().Equals(-1) Then
            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.uclKashiKamokuCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
            Me.uclKashiKamokuCode.Focus()
            Return False
        End If
        Me.uclKashiKamokuCode.ClearError()

        '貸方科目コードの補助存在チェック
        '補助チェック用に、科目データを取得する
        Dim rowKashi As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.uclKashiKamokuCode.GetSelectRow
        If rowKashi.HojoShiyoKbn Then
            If Me.uclKashiHojoCode.GetHojoNaibuID().Equals(-1) Then
                If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

                Me.uclKashiHojoCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                Me.uclKashiHojoCode.Focus()
                Me.uclKashiHojoCode.SelectAll()
                Return False
            End If
        End If
        Me.uclKashiHojoCode.ClearError()

        '貸方科目コードの部門存在チェック(管理区分が部門管理or部門プロジェクト管理ならば必須)
        If Me.uclKashiBumonCode.GetBumonNaibuID() = -1 Then
            ' Same rule as the debit department: the empty branches fall through to the error, and
            ' Else jumps past it.
            If Me.IsUseBumon AndAlso rowKashi.BumonShiyoKbn Then
            ElseIf Me.IsUseProject AndAlso rowKashi.ProjectShiyoKbn Then
            Else
                GoTo GotoKashiBumonExit
            End If

            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.uclKashiBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
            Me.uclKashiBumonCode.Focus()
            Me.uclKashiBumonCode.SelectAll()
            Return False
        End If
GotoKashiBumonExit:
        Me.uclKashiBumonCode.ClearError()


        ' Computed once and reused below, both for the invoice class lookups and for the amount
        ' limit check.
        Dim isUseShohizei As Boolean = Me.IsUseShohizei(insTimestamp)
        If isUseShohizei Then
            '消費税区分チェック
            Dim ret As Integer = Me.CallKazeiKbnErrCheckLogic(False)
            If 0 < ret AndAlso Me.FixKomokuKbn Then Me.ReleaseFixKomoku()
            Select Case ret
                Case 11
                    '借方課税区分
                    Me.uclKariKazeiKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
                    Me.uclKariKazeiKbn.Focus()
                    Me.uclKariKazeiKbn.SelectAll()
                    Return False

                Case 1, 12   '借方・貸方入力区分
                    Me.uclKariInputKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiInputKbn", "", "", "", "", "", "")
                    Me.uclKariInputKbn.Focus()
                    Return False

                Case 2, 13   '借方・貸方消費税率区分
                    Me.uclKariZeiritsuKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiZeirituKbn", "", "", "", "", "", "")
                    Me.uclKariZeiritsuKbn.Focus()
                    Return False

                Case 14      '請求書区分
                    Me.uclKariSeikyuKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiSeikyuKbn", "", "", "", "", "", "")
                    Me.uclKariSeikyuKbn.Focus()
                    Return False

                Case 21
                    '貸方課税区分
                    Me.uclKashiKazeiKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
                    Me.uclKashiKazeiKbn.Focus()
                    Me.uclKashiKazeiKbn.SelectAll()
                    Return False

                Case 22      '借方・貸方入力区分
                    Me.uclKashiInputKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiInputKbn", "", "", "", "", "", "")
                    Me.uclKashiInputKbn.Focus()
                    Return False

                Case 23      '借方・貸方消費税率区分
                    Me.uclKashiZeiritsuKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiZeirituKbn", "", "", "", "", "", "")
                    Me.uclKashiZeiritsuKbn.Focus()
                    Return False

                Case 24      '請求書区分
                    Me.uclKashiSeikyuKbn.SetError()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_SyohizeiSeikyuKbn", "", "", "", "", "", "")
                    Me.uclKashiSeikyuKbn.Focus()
                    Return False

                ' Code 0 falls through to clear all eight tax-field errors. Any unmatched code,
                ' including a negative one, jumps past the clearing and leaves those error marks
                ' as they are.
                Case 0
                Case Else
                    GoTo GotoShohizeiKbnExit
            End Select
            Me.uclKariKazeiKbn.ClearError()
            Me.uclKariInputKbn.ClearError()
            Me.uclKariZeiritsuKbn.ClearError()
            Me.uclKariSeikyuKbn.ClearError()
            Me.uclKashiKazeiKbn.ClearError()
            Me.uclKashiInputKbn.ClearError()
            Me.uclKashiZeiritsuKbn.ClearError()
            Me.uclKashiSeikyuKbn.ClearError()
        End If
GotoShohizeiKbnExit:

        'インボイス対応：仕入控除税額制限(借方貸方が仕入入力区分="1"になっているかチェック)
        Dim zKari As Zai.Fw.Data.ZaiFwSeikyuKbnData = Nothing
        Dim zKashi As Zai.Fw.Data.ZaiFwSeikyuKbnData = Nothing
        If isUseShohizei Then
            ' Each side's invoice class entry is looked up by the selected class value. The entry
            ' stays Nothing when tax is not used or nothing matches, and the over-limit checks
            ' below then skip that side.
            zKari = Me.SeikyuKbnData.FirstOrDefault(Function(n) n.SeikyuKbn = Me.uclKariSeikyuKbn.DBValue.ToString)
            zKashi = Me.SeikyuKbnData.FirstOrDefault(Function(n) n.SeikyuKbn = Me.uclKashiSeikyuKbn.DBValue.ToString)
        End If

        Dim errKingaku As String = String.Empty
        Dim errLabelName1 As String = String.Empty
        Dim errLabelName2 As String = String.Empty
        ' Only the first matching rule sets a message. Zero is refused unless zero input is
        ' allowed; when zero is allowed, a blank is refused instead. A negative amount is refused
        ' unless negatives are allowed. An amount over 100,000,000 is refused when either side's
        ' class has ControlKbn "2" or "3" and Remarks other than "80". For example, 150,000,000
        ' with a debit ControlKbn of "2" gives Zai_Err_InvoiceShiireKojoOver with label "Total".
        If Me.ShiwakeKingakuZeroInputKbn = False AndAlso Me.txtKingaku.CalculateValue.Equals(0D) Then
            errKingaku = "Zai_Err_DenpyoKingakuZero"
        ElseIf Me.ShiwakeKingakuZeroInputKbn AndAlso Me.txtKingaku.Value Is Nothing Then
            errKingaku = "Zai_Err_KingakuBlank"
        ElseIf Me.ShiwakeKingakuMinusInputKbn = False AndAlso Me.txtKingaku.CalculateValue < 0D Then
            errKingaku = Zai.Fw.UI.ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(UserContext)
        ElseIf isUseShohizei AndAlso Me.txtKingaku.CalculateValue > 100000000D AndAlso
                zKari IsNot Nothing AndAlso (zKari.ControlKbn = "2" OrElse zKari.ControlKbn = "3") AndAlso zKari.Remarks <> "80" Then
            '制御区分="2"or"3"かつ備考が"80"以外
            errKingaku = "Zai_Err_InvoiceShiireKojoOver"
            errLabelName1 = "Total"
            errLabelName2 = String.Empty
        ElseIf isUseShohizei AndAlso Me.txtKingaku.CalculateValue > 100000000D AndAlso
                zKashi IsNot Nothing AndAlso (zKashi.ControlKbn = "2" OrElse zKashi.ControlKbn = "3") AndAlso zKashi.Remarks <> "80" Then
            errKingaku = "Zai_Err_InvoiceShiireKojoOver"
            errLabelName1 = "Total"
            errLabelName2 = String.Empty
        End If
        ' An empty message ID means every amount rule passed.
        If Not errKingaku.Equals(String.Empty) Then
            If Me.FixKomokuKbn Then Me.ReleaseFixKomoku()

            Me.txtKingaku.SetError()
            UIUtil.ShowMessage(Me.UserContext, errKingaku, errLabelName1, errLabelName2, "", "", "", "")
            Me.txtKingaku.Focus()
            Return False
        End If
        Me.txtKingaku.ClearError()


        ' The tax amount must not have the opposite sign from the amount. A zero amount, where
        ' zero is allowed, must carry zero tax, and the absolute tax must not exceed the absolute
        ' amount. For example, amount 1000 with tax -80 is a sign mismatch, and amount 1000 with
        ' tax 1200 is over.
        Dim errShohizeigaku As String = String.Empty
        If Me.txtKingaku.CalculateValue > 0 AndAlso
                Me.txtShohizeigaku.CalculateValue < 0 Then
            errShohizeigaku = "Zai_Err_ShohizeigakuSignMismatch"
        ElseIf Me.txtKingaku.CalculateValue < 0 AndAlso
                Me.txtShohizeigaku.CalculateValue > 0 Then
            errShohizeigaku = "Zai_Err_ShohizeigakuSignMismatch"
        ElseIf Me.ShiwakeKingakuZeroInputKbn AndAlso
                Me.txtKingaku.CalculateValue = 0 AndAlso
                Me.txtShohizeigaku.CalculateValue <> 0 Then
            errShohizeigaku = "Zai_Err_ShohizeigakuOver"
        ElseIf System.Math.Abs(Me.txtKingaku.CalculateValue) < System.Math.Abs(Me.txtShohizeigaku.CalculateValue) Then
            errShohizeigaku = "Zai_Err_ShohizeigakuOver"
        End If
        If errShohizeigaku <> String.Empty Then
            Me.txtShohizeigaku.SetError()
            UIUtil.ShowMessage(Me.UserContext, errShohizeigaku, "", "", "", "", "", "")
            Me.txtShohizeigaku.Focus()
            Return False
        End If

        'インボイス対応：適格請求書名称（エラー:必須項目）
        Const NINUSAN_KINGAKU As Integer = 30000
        ' When invoice control applies to either side, a blank 特例 name needs confirmation. Any
        ' answer other than Yes returns False with focus on the summary.
        If Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.KariKasi) Then
            If Me.txtKakuchoTekiyo.Text = String.Empty Then
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_InvoiceTokureiNoSet", "", "", "", "", "", "") <> DialogResult.Yes Then
                    Me.uclTekiyo.Focus()
                    Return False
                End If
            Else
                ' The 特例 info row is found by the ID held in the extended-summary field. If no row
                ' matches, the 30,000 checks are skipped.
                Dim zTokurei As ZaiInvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfoRow = Me.InvoiceTokureiInfoData.M_ZaiInvoiceTokureiInfo.FirstOrDefault(Function(n) n.TokureiNaibuID = Me.txtKakuchoTekiyo.NInvoiceTokureiNaibuID)
                If zTokurei IsNot Nothing Then
                    Dim chkType As String = zTokurei.CheckType
                    Select Case chkType
                        Case Is = "1" '特例
                            Dim kariKasiFlg As Boolean =
                                uclKariInputKbn.DBValue.Equals("1") OrElse
                                uclKashiInputKbn.DBValue.Equals("1") '仕入入力あり
                            ' Only CheckType "1" is checked. The empty If branch means "warn":
                            ' both sides controlled or no purchase input, with amount >= 30,000.
                            ' Otherwise, the check is skipped when there is no purchase input or
                            ' amount plus tax is under 30,000. For example, with purchase input on
                            ' one controlled side, 28,000 + 2,800 = 30,800 warns, while 27,000 +
                            ' 2,700 = 29,700 skips.
                            If (Me.CheckSeikyuKbnControlKbn(SeikyuControlKbn.KariKasiBoth) OrElse kariKasiFlg = False) AndAlso
                                Me.txtKingaku.CalculateValue >= NINUSAN_KINGAKU Then
                            ElseIf kariKasiFlg = False OrElse
                                Me.txtKingaku.CalculateValue + Me.txtShohizeigaku.CalculateValue <
                                NINUSAN_KINGAKU Then
                                GoTo next_if
                            End If
                        Case Else
                            GoTo next_if
                    End Select
                    ' Only a No answer lets validation continue. Any other answer returns False
                    ' and focuses the amount.
                    If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_InvoiceTokurei3ManOver", "", "", "", "", "", "") <> DialogResult.No Then
                        Me.txtKingaku.Focus()
                        Return False
                    Else
                        'yesの場合は次へ
                    End If
                End If
            End If
        End If
next_if:

        'PhaseOne_EX11_Redmine#4122 =========================================================  START ====

        '工事仮払金を使用しているかチェック
        If IsProjectMiseiKojiShisyutsukinUseCheck AndAlso
            Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then

            '借方科目と貸方科目のどちらかに工事仮払金が登録されているか確認する
            Dim isUseKari As Boolean = Me.uclKariKamokuCode.GetKamokuNaibuID = MiseiKojiShisyutsukinNaibuID
            Dim isUseKashi As Boolean = Me.uclKashiKamokuCode.GetKamokuNaibuID = MiseiKojiShisyutsukinNaibuID

            ' This check runs only when the project check flag is on and project management is
            ' enabled in basic settings row 0. Either side using the MiseiKojiShisyutsukinNaibuID
            ' account triggers a Yes/No warning, and any answer but Yes fails validation.
            If isUseKari OrElse isUseKashi Then

                ' When both sides use the account, the debit account's display name is shown.
                Dim kamoku As String = If(isUseKari, Me.uclKariKamokuCode.GetSelectRow.HyojiName, Me.uclKashiKamokuCode.GetSelectRow.HyojiName)
                Dim messageResult As MessageDialogResult2 = UIUtil.ShowWarningMessage2(Me.UserContext, String.Format(My.Resources.frmZaiSwProjectMiseiKojiShisyutsukinUse, kamoku), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, False)
                '「はい」が選択されなかった場合
                If messageResult <> MessageDialogResult2.Yes Then

                    ' The error is placed on the debit side whenever the debit account matched,
                    ' even if the credit side matched too.
                    If isUseKari Then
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

        'PhaseOne_EX11_Redmine#4122 =========================================================  END ====

        Return True

    End Function

    ''' <summary>
    ''' Empty in this class; overrides supply any behavior, and the sender argument is not used
    ''' here.
    ''' </summary>
    Protected Overridable Sub SetFunctionSF5Key(sender As Object)

    End Sub

    ''' <summary>
    ''' Without an argument, this uses the currently selected debit account row. With FixKomokuKbn
    ''' set, controls are never switched to enabled, but they can still be disabled.
    ''' </summary>
    Private Sub SetEnabledKariHojoAndBumon(Optional rowKamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing)

        If rowKamoku Is Nothing Then
            rowKamoku = Me.uclKariKamokuCode.GetSelectRow
        End If

        '借方補助科目コードの設定
        If rowKamoku IsNot Nothing AndAlso rowKamoku.HojoShiyoKbn Then
            If Not Me.FixKomokuKbn Then Me.uclKariHojoCode.Enabled = True
            ' The change flag is taken before KamokuNaibuID is overwritten, so
            ' RefleshLinkByKariHojo runs only when the account really differs from the one the
            ' sub-account control held.
            Dim changeFlg As Boolean = Not Me.uclKariHojoCode.KamokuNaibuID = rowKamoku.KamokuNaibuID
            Me.uclKariHojoCode.KamokuNaibuID = NullReplace.NInt(Me.uclKariKamokuCode.GetNaibuIDDBValue())
            Me.uclKariHojoCode.KamokuName = rowKamoku.HyojiName
            If changeFlg Then
                Me.RefleshLinkByKariHojo(False, False)
            End If
        Else
            ' With no account row, or an account without sub-accounts, the sub-account control is
            ' fully reset: ID -1, empty name, DBNull value, disabled, and the display name
            ' cleared.
            Me.uclKariHojoCode.KamokuNaibuID = -1
            Me.uclKariHojoCode.KamokuName = String.Empty
            Me.uclKariHojoCode.DBValue = DBNull.Value
            Me.uclKariHojoCode.Enabled = False
            Me.txtKariHojoHyojiName.Clear()
        End If

        '借方部門コードの設定
        If rowKamoku IsNot Nothing Then
            ' This uses the same empty-branch pattern as validation: the department control is
            ' used only if departments are in use and the account uses them, or projects are in
            ' use and the account uses them. Exit Sub keeps the reset below from running.
            If Me.IsUseBumon AndAlso rowKamoku.BumonShiyoKbn Then
            ElseIf Me.IsUseProject AndAlso rowKamoku.ProjectShiyoKbn Then
            Else
                GoTo GotoKariBumonEnabledExit
            End If
            Me.SetBumonDisplayMode(Me.uclKariKamokuCode, Me.uclKariBumonCode)
            If Not Me.FixKomokuKbn Then Me.uclKariBumonCode.Enabled = True
            Exit Sub
        End If
GotoKariBumonEnabledExit:
        ' Reached with no account row or an account that does not use departments or projects. The
        ' value is cleared and the control disabled regardless of FixKomokuKbn.
        Me.uclKariBumonCode.DBValue = DBNull.Value
        Me.uclKariBumonCode.Enabled = False

    End Sub


#End Region

End Class
