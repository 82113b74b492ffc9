' Drives the consumption-tax settings page by enabling or greying out its option groups, copying
' the selections into the data rows, and validating them. KomokuControl picks one of seven fixed
' enable patterns from the checked tax-type, calculation and deduction options and hands it to
' SetGrayOut. When Owner.isBeginInvoice and isEarlySetting both hold, it then locks more groups by
' comparing the chosen tax type with KomonsakiRow.KazeiKbn. GetData, called from PageSave, writes
' every control's state into the Row_ properties and BasicInfoRow. The check functions return True
' after showing a message, and the change handlers reuse them as the user edits, using the
' isExecuting and isSetting flags.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Infragistics.Win.UltraWinEditors

Partial Public Class frmZaiMsBasicShohizeiSettei : Inherits TreePageBase2

#Region "Private Method"
    ''' <summary>
    ''' Layout of the shared tab page is suspended so the many Enabled changes are laid out once,
    ''' and the Finally resumes it even if a lookup below throws.
    ''' </summary>
    Private Sub KomokuControl()
        Me.tabInvoceSettingTabSharedPage.SuspendLayout()
        Try
            ' True only when direct-debit option 2 is chosen; it is passed as the
            ' nenIkkatsuKeisanHoho argument, so the annual lump-sum group is enabled only with
            ' that option.
            Dim jigyosyaInputKbn As Boolean = False
            If optDirectDebitKbn2.Checked = True Then
                jigyosyaInputKbn = True
            Else
                jigyosyaInputKbn = False
            End If
            ' Branches are tested in order and only the first match applies. If no combination
            ' matches, for example when no tax-type option is checked, SetGrayOut is not called
            ' and every group keeps its previous Enabled state.
            If optKazeiKbn0.Checked AndAlso optMenzeiShohizeiCalcKbn0.Checked Then
                '免税があたっている
                SetGrayOut(True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False)
            ElseIf optKazeiKbn0.Checked AndAlso optMenzeiShohizeiCalcKbn1.Checked AndAlso optShirekojoAnbunKbn0.Checked Then
                ' The exempt-with-calculation cases differ only in the 13th argument, so deduction
                ' option 1 also enables the taxable sales ratio group.
                SetGrayOut(True, True, False, False, False, True, True, jigyosyaInputKbn, True, True, True, True, False, True, True, True)
            ElseIf optKazeiKbn0.Checked AndAlso optMenzeiShohizeiCalcKbn1.Checked AndAlso optShirekojoAnbunKbn1.Checked Then
                SetGrayOut(True, True, False, False, False, True, True, jigyosyaInputKbn, True, True, True, True, True, True, True, True)
            ElseIf optKazeiKbn1.Checked AndAlso optJigyobunruiKbn0.Checked Then
                ' Tax type 1 enables the business-category groups and disables the deduction
                ' group; with category option 1 the next branch also enables the category method
                ' group (4th argument).
                SetGrayOut(True, False, True, False, True, True, True, jigyosyaInputKbn, True, True, False, True, False, True, True, True)
            ElseIf optKazeiKbn1.Checked AndAlso optJigyobunruiKbn1.Checked Then
                SetGrayOut(True, False, True, True, True, True, True, jigyosyaInputKbn, True, True, False, True, False, True, True, True)
            ElseIf optKazeiKbn2.Checked AndAlso optShirekojoAnbunKbn0.Checked Then
                SetGrayOut(True, False, False, False, False, True, True, jigyosyaInputKbn, True, True, True, True, False, True, True, True)
            ElseIf optKazeiKbn2.Checked AndAlso optShirekojoAnbunKbn1.Checked Then
                SetGrayOut(True, False, False, False, False, True, True, jigyosyaInputKbn, True, True, True, True, True, True, True, True)
            End If

            ' This runs after the pattern, so it can only disable further groups. The exempt case
            ' with no tax calculation is left exactly as SetGrayOut set it.
            If Me.Owner.isBeginInvoice Then
                If isEarlySetting Then
                    If optKazeiKbn0.Checked AndAlso optMenzeiShohizeiCalcKbn0.Checked Then
                        'Nothing To Do
                    Else
                        gpbShiwakeKazeiCheck.Enabled = False
                        gpbZeinukiOmitZeiShiwakeKbn.Enabled = False
                        gpbDirectDebitKbn.Enabled = False
                        gpbNenIkkatsuKeisanHoho.Enabled = False
                        gpbShohizeiShoriHoho.Enabled = False
                        gpbShohizeigakuHasuShori.Enabled = False
                        grpUseBeforeTermNewTax.Enabled = False
                        gpbInvoiceKeikasochi.Enabled = False
                        ' Maps the checked option to the code "0", "1" or "2" so it can be
                        ' compared with KomonsakiRow.KazeiKbn; it stays "0" when neither option 1
                        ' nor option 2 is checked.
                        Dim strKazeiKbn As String = "0"
                        If optKazeiKbn2.Checked Then
                            strKazeiKbn = "2"
                        ElseIf optKazeiKbn1.Checked Then
                            strKazeiKbn = "1"
                        End If
                        ' When the chosen type equals the stored one, the groups that depend on
                        ' the tax type are locked as well.
                        If strKazeiKbn = KomonsakiRow.KazeiKbn Then
                            '課税区分が一致している場合
                            gpbMenzeiShohizeiCalcKbn.Enabled = False
                            gpbJigyobunruiKbn.Enabled = False
                            gpbJigyobunruiHohoKbn.Enabled = False
                            gpbJigyoName.Enabled = False
                            gpbShirekojoAnbunKbn.Enabled = False
                            gpbKazeiUriageRitsu.Enabled = False
                        End If
                        ' The deduction group is disabled unless one side is type "1". For
                        ' example, chosen "2" with stored "0" disables it, and chosen "1" leaves
                        ' it to the line above.
                        If strKazeiKbn <> "1" AndAlso KomonsakiRow.KazeiKbn <> "1" Then
                            gpbShirekojoAnbunKbn.Enabled = False
                        End If
                    End If
                End If
            End If
            ' This runs last, whatever branch was taken, so it overrides the invoiceInfo argument
            ' whenever the valid date for the invoice period is before the fixed cutoff in the
            ' code.
            If ZaiFwUIUtil.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.Invoice) < #10/1/2023# Then
                '旧税率の場合は、「経過措置超える取引」項目をグレーアウト
                gpbInvoiceKeikasochi.Enabled = False
            End If
        Finally
            Me.tabInvoceSettingTabSharedPage.ResumeLayout()
        End Try
    End Sub

    ''' <summary>
    ''' Arguments are positional in signature order, which differs from the order of assignment. For
    ''' example, zeinukiOmitZeiShiwakeKbn is the 15th argument but is assigned 7th, so callers must
    ''' count against the signature.
    ''' </summary>
    Private Sub SetGrayOut(kazeiKbn As Boolean, shohizeiCalcKbn As Boolean, jigyobunruiKbn As Boolean, jigyobunruiHohoKbn As Boolean, jigyoName As Boolean, shiwakeKazeiCheckKbn As Boolean, directDebitKbn As Boolean, nenIkkatsuKeisanHoho As Boolean,
                           shoriHoho As Boolean, shohizeiCalcMethodKbn As Boolean, shirekojoAnbunKbn As Boolean, shohizeigakuHasuShori As Boolean, kazeiUriageRitsu As Boolean, useBeforeTermNewTax As Boolean, zeinukiOmitZeiShiwakeKbn As Boolean, invoiceInfo As Boolean)
        gpbKazeiKbn.Enabled = kazeiKbn
        gpbMenzeiShohizeiCalcKbn.Enabled = shohizeiCalcKbn
        gpbJigyobunruiKbn.Enabled = jigyobunruiKbn
        gpbJigyobunruiHohoKbn.Enabled = jigyobunruiHohoKbn
        gpbJigyoName.Enabled = jigyoName
        gpbShiwakeKazeiCheck.Enabled = shiwakeKazeiCheckKbn
        gpbZeinukiOmitZeiShiwakeKbn.Enabled = zeinukiOmitZeiShiwakeKbn
        gpbDirectDebitKbn.Enabled = directDebitKbn
        gpbNenIkkatsuKeisanHoho.Enabled = nenIkkatsuKeisanHoho
        gpbShohizeiShoriHoho.Enabled = shoriHoho
        gpbShohizeiCalcMethodKbn.Enabled = shohizeiCalcMethodKbn
        gpbShirekojoAnbunKbn.Enabled = shirekojoAnbunKbn
        gpbShohizeigakuHasuShori.Enabled = shohizeigakuHasuShori
        gpbKazeiUriageRitsu.Enabled = kazeiUriageRitsu
        ' Both tests read the parent form through CType, which throws if ParentForm is another
        ' form type. useBeforeTermNewTax is honoured only when the parent has a nonzero month and
        ' the license flag.
        If CType(Me.ParentForm, frmZaiMsBasicInfoInput).useBeforeTermNewTaxMonth = 0 OrElse
                Not CType(Me.ParentForm, frmZaiMsBasicInfoInput).haveVer31License Then
            grpUseBeforeTermNewTax.Enabled = False
        Else
            grpUseBeforeTermNewTax.Enabled = useBeforeTermNewTax
        End If
        gpbInvoiceKeikasochi.Enabled = invoiceInfo
    End Sub
#End Region

#Region "Public Method"
    ''' <summary>
    ''' Saving this page consists of copying the controls into the rows through GetData.
    ''' </summary>
    Protected Overrides Function PageSave() As Boolean
        GetData()
    End Function

    ''' <summary>
    ''' Each option group is read through an If/ElseIf chain, so when no option of a group is
    ''' checked the matching Row_ property keeps its earlier value instead of being reset.
    ''' </summary>
    Friend Sub GetData()
        '課税区分
        If optKazeiKbn0.Checked Then
            Row_KazeiKbn = "0"
        ElseIf optKazeiKbn1.Checked Then
            Row_KazeiKbn = "1"
        ElseIf optKazeiKbn2.Checked Then
            Row_KazeiKbn = "2"
        End If
        '免税消費税課税区分
        If optMenzeiShohizeiCalcKbn0.Checked Then
            Row_MenzeiShohizeiCalcKbn = False
        ElseIf optMenzeiShohizeiCalcKbn1.Checked Then
            Row_MenzeiShohizeiCalcKbn = True
        End If
        '事業分類区分
        If optJigyobunruiKbn0.Checked Then
            Row_JigyobunruiKbn = False
        ElseIf optJigyobunruiKbn1.Checked Then
            Row_JigyobunruiKbn = True
        End If
        '事業分類方法区分
        If optJigyobunruiHohoKbn0.Checked Then
            Row_JigyobunruiHohoKbn = "0"
        ElseIf optJigyobunruiHohoKbn1.Checked Then
            Row_JigyobunruiHohoKbn = "1"
        End If
        '事業区分１
        If chkJigyoKbn1.Checked = False Then
            Row_JigyoKbn1 = False
        Else
            Row_JigyoKbn1 = True
        End If
        Row_NJigyoName1 = txtJigyoName1.DBValue
        '事業区分２
        If chkJigyoKbn2.Checked = False Then
            Row_JigyoKbn2 = False
        Else
            Row_JigyoKbn2 = True
        End If
        Row_NJigyoName2 = txtJigyoName2.DBValue
        '事業区分３
        If chkJigyoKbn3.Checked = False Then
            Row_JigyoKbn3 = False
        Else
            Row_JigyoKbn3 = True
        End If
        Row_NJigyoName3 = txtJigyoName3.DBValue
        '事業区分４
        If chkJigyoKbn4.Checked = False Then
            Row_JigyoKbn4 = False
        Else
            Row_JigyoKbn4 = True
        End If
        Row_NJigyoName4 = txtJigyoName4.DBValue
        '事業区分５
        If chkJigyoKbn5.Checked = False Then
            Row_JigyoKbn5 = False
        Else
            Row_JigyoKbn5 = True
        End If
        Row_NJigyoName5 = txtJigyoName5.DBValue
        ' The sixth business category is written only when m_isNeedDai6Shu is set. Otherwise
        ' Row_JigyoKbn6 and Row_NJigyoName6 keep whatever they held.
        If m_isNeedDai6Shu Then
            '事業区分６
            Row_JigyoKbn6 = chkJigyoKbn6.Checked
            Row_NJigyoName6 = txtJigyoName6.DBValue
        End If

        '仕訳課税チェックﾚﾍﾞﾙ区分
        If optShiwakeKazeiCheckLevelKbn0.Checked Then
            Row_ShiwakeKazeiCheckLevelKbn = "0"
        ElseIf optShiwakeKazeiCheckLevelKbn1.Checked Then
            Row_ShiwakeKazeiCheckLevelKbn = "1"
        ElseIf optShiwakeKazeiCheckLevelKbn2.Checked Then
            Row_ShiwakeKazeiCheckLevelKbn = "2"
        End If
        '税抜時に免税を仕訳入力時に表示
        BasicInfoRow.ZeinukiOmitZeiShiwakeKbn = optZeinukiOmitZeiShiwakeKbn1.Checked
        '自動振替区分
        If optDirectDebitKbn0.Checked Then
            Row_DirectDebitKbn = "0"
        ElseIf optDirectDebitKbn1.Checked Then
            Row_DirectDebitKbn = "1"
        ElseIf optDirectDebitKbn2.Checked Then
            Row_DirectDebitKbn = "2"
        End If
        '年一括計算方法
        If optNenIkkatsuKeisanHoho0.Checked Then
            Row_NenIkkatsuKeisanHoho = False
        ElseIf optNenIkkatsuKeisanHoho1.Checked Then
            Row_NenIkkatsuKeisanHoho = True
        End If
        '年一括計算方式（必要時、課税売上割合ごとに消費税額計算）
        BasicInfoRow.NenIkkatsuKeisanType = optNenIkkatsuKeisanType1.Checked
        '消費税処理方法
        If optShohizeiShoriHoho0.Checked Then
            Row_ShohizeiShoriHoho = "0"
        ElseIf optShohizeiShoriHoho1.Checked Then
            Row_ShohizeiShoriHoho = "1"
        ElseIf optShohizeiShoriHoho2.Checked Then
            Row_ShohizeiShoriHoho = "2"
        End If
        '消費税計算区分
        If optShohizeiCalcMethodKbn0.Checked Then
            Row_ShohizeiCalcMethodKbn = "0"
        ElseIf optShohizeiCalcMethodKbn1.Checked Then
            Row_ShohizeiCalcMethodKbn = "1"
        ElseIf optShohizeiCalcMethodKbn2.Checked Then
            Row_ShohizeiCalcMethodKbn = "2"
        ElseIf optShohizeiCalcMethodKbn3.Checked Then
            Row_ShohizeiCalcMethodKbn = "3"
        End If
        '消費税額自動計算方法（仕訳第1入力）
        BasicInfoRow.ShiwakeFirstInputKbn = chkShohizeigakuOutput.Checked
        '課税仕入控除方法区分
        If optShirekojoAnbunKbn0.Checked Then
            Row_ShirekojoAnbunKbn = False
        ElseIf optShirekojoAnbunKbn1.Checked Then
            Row_ShirekojoAnbunKbn = True
        End If
        '消費税額端数処理
        If optShohizeigakuHasuShori0.Checked Then
            ' Rounding codes do not follow the option order: option 0 stores "1", option 1 stores
            ' "2" and option 2 stores "0".
            Row_ShohizeigakuHasuShori = "1"
        ElseIf optShohizeigakuHasuShori1.Checked Then
            Row_ShohizeigakuHasuShori = "2"
        ElseIf optShohizeigakuHasuShori2.Checked Then
            Row_ShohizeigakuHasuShori = "0"
        End If
        Row_NJunzuruWariai = txtKazeiUriageRitsu.DBValue
        '前期に課税売上高が5億円超で適用期間が開始日から始まる場合のみ編集可
        If optUseBeforeTermNewTax0.Checked Then
            ' The stored value is either 0 or the parent form's useBeforeTermNewTaxMonth, and that
            ' month may itself be 0.
            Row_NUseBeforeTermNewTax = 0
        Else
            Row_NUseBeforeTermNewTax = CType(Me.ParentForm, frmZaiMsBasicInfoInput).useBeforeTermNewTaxMonth
        End If
        '経過措置超える取引が5億を超過する法人
        Row_UseKeikasochiOutSide = chkUseKeikasochiOutSide.Checked
        Row_UseKeikasochiKimatsu = chkUseKeikasochiKimatsu.Checked

    End Sub

    ''' <summary>
    ''' Returns True after showing the message when type 1 with business-category option 0 has
    ''' more than one box checked. The count covers every JalnorexCheckEditor placed directly in
    ''' gpbJigyoName. For example, checking a second box gives a count of 2, which is an error,
    ''' while 0 or 1 passes.
    ''' </summary>
    Friend Function GpbJigyoNameInputCheck() As Boolean
        Dim returnValue As Boolean = False
        If optKazeiKbn1.Checked AndAlso optJigyobunruiKbn0.Checked Then
            Dim checkItems As IEnumerable(Of JalnorexCheckEditor) = gpbJigyoName.Controls.OfType(Of JalnorexCheckEditor)().Where(
                                    Function(ar) ar.Checked)

            Dim checkCount As Integer = checkItems.Count
            If 1 < checkCount Then
                UIUtil.ShowMessage(userContext, "ERROR_SHOHIZEI1")
                returnValue = True
            End If
        End If
        Return returnValue
    End Function

    ''' <summary>
    ''' Direct-debit option 2 is rejected when BasicInfoRow.ProjectKanriShiyoKbn is set. Focus then
    ''' goes to furikaeCheckKbn, the radio button last recorded by the direct-debit change handler;
    ''' if none has been recorded, focus does not move.
    ''' </summary>
    Friend Function ProjectKanriShiyoCheck() As Boolean
        If optDirectDebitKbn2.Checked AndAlso BasicInfoRow.ProjectKanriShiyoKbn Then
            '自動振替設定にプロジェクト管理使用事業者のつき
            UIUtil.ShowMessage(userContext, "Zai_Err_UsedProject")
            If furikaeCheckKbn IsNot Nothing Then
                furikaeCheckKbn.Focus()
            End If
            Return True
        End If
        Return False
    End Function

#End Region

    Private Sub chkJigyoKubunCheckedChanged(sender As Object, e As EventArgs) Handles chkJigyoKbn1.CheckedChanged, chkJigyoKbn2.CheckedChanged, chkJigyoKbn3.CheckedChanged, chkJigyoKbn4.CheckedChanged, chkJigyoKbn5.CheckedChanged, chkJigyoKbn6.CheckedChanged
        Try
            ' Unchecking chkJigyoKbn below raises CheckedChanged again, and this flag stops that
            ' nested call from running the check a second time.
            If isExecuting Then
                Return
            End If
            isExecuting = True
            Dim chkJigyoKbn As JalnorexCheckEditor = CType(sender, JalnorexCheckEditor)
            ' Only a box that has just become checked is validated, so unchecking never shows the
            ' message. When the count exceeds one, the box just checked is cleared and the earlier
            ' ones stay checked.
            If chkJigyoKbn.Checked AndAlso GpbJigyoNameInputCheck() Then
                chkJigyoKbn.Checked = False
            End If
            ' Returning inside Try still runs the Finally, so isExecuting is always reset,
            ' including after an exception has been reported.
            Return
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("事業変更時に例外が発生しました。", ex)
        Finally
            isExecuting = False
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all three buttons, and CheckedChanged fires for the button being
    ''' unchecked as well as the one being checked. Nothing happens while isSetting is True.
    ''' </summary>
    Private Sub optDirectDebitKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optDirectDebitKbn0.CheckedChanged, optDirectDebitKbn1.CheckedChanged, optDirectDebitKbn2.CheckedChanged
        Try
            If isSetting Then
                Return
            End If
            If optDirectDebitKbn2.Checked Then
                ' The sender test makes the project check run once, for the option 2 event itself.
                ' If the check reports an error, the lump-sum group keeps its current state.
                If sender Is optDirectDebitKbn2 AndAlso Not ProjectKanriShiyoCheck() Then
                    gpbNenIkkatsuKeisanHoho.Enabled = True
                End If
            Else
                ' Any other option disables the lump-sum group, and the sender is kept in
                ' furikaeCheckKbn for ProjectKanriShiyoCheck to focus later.
                gpbNenIkkatsuKeisanHoho.Enabled = False
                '変更された自動振替ｾｯﾄ
                furikaeCheckKbn = CType(sender, JalnorexRadioButton)
            End If
        Catch ex As System.Exception
            UIUtil.ShowErrorMessage("自動振替が変更された場合の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Delegates to the parent form's check with the state of option 1. The message, the re-check
    ''' of option 1 and the True result happen only with haveVer31License; without it the result is
    ''' False even when the parent check fails.
    ''' </summary>
    Friend Function UseBeforeTermNewTaxCheck() As Boolean
        If CType(Me.ParentForm, frmZaiMsBasicInfoInput).UseBeforeTermNewTaxCheck(optUseBeforeTermNewTax1.Checked) Then
            If CType(Me.ParentForm, frmZaiMsBasicInfoInput).haveVer31License Then
                UIUtil.ShowMessage(userContext, "Zai_Err_UnUsedBeforeTermNewTax")
                optUseBeforeTermNewTax1.Checked = True
                optUseBeforeTermNewTax1.Focus()
                Return True
            End If
            Return False
        End If
        Return False
    End Function

    ''' <summary>
    ''' Runs three checks in order, and the first one that fails returns True after its message and
    ''' focus change. Passing all three returns False.
    ''' </summary>
    Friend Function ShohizeiCalcMethodKbnCheck() As Boolean
        ' When invoice registration falls on or before the end of the fiscal year, exempt status
        ' is refused. In early setting the stored customer type is tested; otherwise the on-screen
        ' option 0 is tested.
        If Me.InvoiceRegistrationDate <= userContext.Komonsaki.ToJigyoNendo Then
            If (isEarlySetting AndAlso
                    komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn = "0") OrElse
                    (Not isEarlySetting AndAlso optKazeiKbn0.Checked) Then
                UIUtil.ShowErrorMessage(My.Resources.frmZaiMsBasicInfoInput_InvoiceMenzeiSelect)
                tabInvoceSetting.SelectedTab = tabInvoceSetting.Tabs("After")
                optKazeiKbn0.Focus()
                Return True
            End If
        End If
        If Me.Owner.isBeginInvoice Then
            ' Code of the on-screen tax type, defaulting to "0" when neither option 1 nor option 2
            ' is checked.
            Dim strKazeiKbn As String = "0"
            If optKazeiKbn1.Checked Then
                strKazeiKbn = "1"
            ElseIf optKazeiKbn2.Checked Then
                strKazeiKbn = "2"
            End If
            Dim strKeihiKazeiKbn As String

            If isEarlySetting Then
                ' The on-screen type is compared with the other period's saved type: in early
                ' setting that is komonsakiInfoData, otherwise the early consumption-tax info.
                strKeihiKazeiKbn = komonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            Else
                strKeihiKazeiKbn = komonsakiEarlyShohizeiInfoData.M_CmmKomonsakiEarlyShohizeiInfo(0).KazeiKbn
            End If
            ' A mismatch counts only when both types are non-exempt. For example, "1" against "2"
            ' is an error, while "0" against "2" passes.
            If strKazeiKbn <> "0" AndAlso strKeihiKazeiKbn <> "0" AndAlso strKazeiKbn <> strKeihiKazeiKbn Then
                UIUtil.ShowErrorMessage(My.Resources.frmZaiMsBasicInfoInput_KazeiKbnUnMatch)
                ' Focus moves forward from the tax-type group to the next selectable control.
                Me.SelectNextControl(gpbKazeiKbn, True, True, True, True)
                Return True
            End If
        End If

        ' The invoice-tab prompt applies only when the fiscal year ends on or after the fixed
        ' cutoff date in the code.
        If userContext.Komonsaki.ToJigyoNendo >= #10/01/2023# Then
            ' Holds the key of the tab to show, "Before" or "After"; an empty value means no
            ' prompt is shown.
            Dim GPBInvoiceTab As String = String.Empty
            If Me.Owner.isBeginInvoice AndAlso Me.InvoiceRegistrationDate > #10/1/2023# Then
                If isEarlySetting Then
                    If Not (optKazeiKbn0.Checked AndAlso optMenzeiShohizeiCalcKbn0.Checked) Then
                        '原則・個別
                        If (optShohizeiCalcMethodKbn0.Checked OrElse optShohizeiCalcMethodKbn1.Checked) Then
                            'インボイス登録後に経過措置の指定が入っているか且つ課税区分が原則でかつ免税でない
                            '前期の設定を行うタブを表示
                            GPBInvoiceTab = "Before"
                        End If
                    End If
                End If
                ' This test can also set "Before" from the saved early-period row: it applies when
                ' that row is not exempt or calculates tax, and its calculation method is "0" or
                ' "1".
                If Not isEarlySetting AndAlso ((Not KomonsakiEarlyShohizeiRow.KazeiKbn.Equals("0")) OrElse KomonsakiEarlyShohizeiRow.MenzeiShohizeiCalcKbn) AndAlso
                           (KomonsakiEarlyShohizeiRow.ShohizeiCalcMethodKbn.Equals("0") OrElse KomonsakiEarlyShohizeiRow.ShohizeiCalcMethodKbn.Equals("1")) Then
                    'インボイス登録後に経過措置の指定が入っているか且つ課税区分が原則でないまたは免税
                    GPBInvoiceTab = "Before"
                End If
            ElseIf Me.InvoiceRegistrationDate > userContext.Komonsaki.ToJigyoNendo Then
                If Not (optKazeiKbn0.Checked AndAlso optMenzeiShohizeiCalcKbn0.Checked) Then
                    '原則・個別
                    If (optShohizeiCalcMethodKbn0.Checked OrElse optShohizeiCalcMethodKbn1.Checked) Then
                        'インボイス登録後に経過措置の指定が入っているか且つ課税区分が原則でかつ免税でない
                        '当期の設定を行うタブを表示
                        GPBInvoiceTab = "After"
                    End If
                End If
            End If

            ' Only a Yes answer switches the tab and returns True. No, which is the default focus,
            ' falls through to return False.
            If GPBInvoiceTab <> String.Empty AndAlso
                UIUtil.ShowConfirmMessage2(userContext, My.Resources.frmZaiMsBasicShohizeiSettei_NotInvoiceNoSelect, MessageBoxButtons.YesNo, MessageBoxIcon.Question, False, OutputSize.Normal, MessageButtonInitFocus.No, False) = MessageDialogResult2.Yes Then
                tabInvoceSetting.SelectedTab = tabInvoceSetting.Tabs(GPBInvoiceTab)
                ' Focus goes to whichever of calculation methods 0 and 1 is checked, since one of
                ' them must be checked to reach this point.
                If optShohizeiCalcMethodKbn1.Checked Then
                    optShohizeiCalcMethodKbn1.Focus()
                Else
                    optShohizeiCalcMethodKbn0.Focus()
                End If
                Return True
            End If
        End If
        Return False
    End Function

End Class
