' Loads the verify item check settings into the one-column shtVerifySettei sheet, copies each
' sheet row into a Boolean field, and uses those fields to decide which input boxes join the tab
' order and where the cursor lands first and last in the input area. InitVerifySettei is the entry
' point: it fills the sheet from the first settings row, then calls SetEnabledVerifySettei and
' ShtVerifySetteiTabStop. The flags that ShtVerifySetteiTabStop writes are the shared state read
' by InputAreaFirstFocus and InputAreaLastFocus, so those focus methods give meaningful results
' only after it has run. SelectShiwake separately picks the journal voucher rows for the chosen
' period and settlement kind, and turns input on or off depending on whether any row matched.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwVerify
    Inherits Fw.UI.frmZaiFwFormBase
#Region "定数定義"
#End Region

#Region "変数定義"

#End Region

#Region "レイアウト定義"

#End Region

    ''' <summary>
    ''' ベリファイ項目チェック設定データを初期表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitVerifySettei()
        ' Any exception from filling the sheet, from enabling or from tab-stop setup is caught and
        ' shown as an error dialog, not rethrown, so the form stays open with whatever state was
        ' reached before the failure.
        Try

            '　ベリファイ項目チェック設定データが登録されていれば
            If Me.verifyItemData.M_ZaiVerifyItemCheckSettei.Count <> 0 Then
                Dim rowMSettei As ZaiVerifyItemCheckSetteiData.M_ZaiVerifyItemCheckSetteiRow
                rowMSettei = Me.verifyItemData.M_ZaiVerifyItemCheckSettei(0)

                '　登録あれば、登録内容をシート表示
                Me.shtVerifySettei(0, 0).Value = rowMSettei.DenpyoNumberCheckSettei
                Me.shtVerifySettei(1, 0).Value = rowMSettei.MonthCheckSettei
                Me.shtVerifySettei(2, 0).Value = rowMSettei.DayCheckSettei
                Me.shtVerifySettei(3, 0).Value = rowMSettei.KariKamokuCheckSettei
                Me.shtVerifySettei(4, 0).Value = rowMSettei.KariHojoCheckSettei
                Me.shtVerifySettei(5, 0).Value = rowMSettei.KariBumonCheckSettei
                Me.shtVerifySettei(6, 0).Value = rowMSettei.KariInputKbnCheckSettei
                Me.shtVerifySettei(7, 0).Value = rowMSettei.KariZeiritsuKbnCheckSettei
                Me.shtVerifySettei(8, 0).Value = rowMSettei.KariKazeiKbnCheckSettei
                Me.shtVerifySettei(9, 0).Value = rowMSettei.KariSeikyuKbnCheckSettei
                Me.shtVerifySettei(10, 0).Value = rowMSettei.KashiKamokuCheckSettei
                Me.shtVerifySettei(11, 0).Value = rowMSettei.KashiHojoCheckSettei
                Me.shtVerifySettei(12, 0).Value = rowMSettei.KashiBumonCheckSettei
                ' This row is addressed through KessanTsuki rather than a literal index.
                ' ShtVerifySetteiTabStop reads kashiInputKbn back through the same KessanTsuki
                ' index, so the write here and the read there stay on the same row.
                Me.shtVerifySettei(KessanTsuki, 0).Value = rowMSettei.KashiInputKbnCheckSettei
                Me.shtVerifySettei(14, 0).Value = rowMSettei.KashiZeiritsuKbnCheckSettei
                Me.shtVerifySettei(15, 0).Value = rowMSettei.KashiKazeiKbnCheckSettei
                Me.shtVerifySettei(16, 0).Value = rowMSettei.KashiSeikyuKbnCheckSettei
                Me.shtVerifySettei(17, 0).Value = rowMSettei.KingakuCheckSettei
                Me.shtVerifySettei(18, 0).Value = rowMSettei.ShohizeigakuCheckSettei
                Me.shtVerifySettei(19, 0).Value = rowMSettei.TekiyoCheckSettei
            End If

            '　項目の入力可不設定
            SetEnabledVerifySettei(Nothing)

            '　ベリファイ項目チェック設定シートのタブストップ設定 ㋏
            ShtVerifySetteiTabStop()

        Catch ex As Exception
            ' The final False is passed through to UIUtil.ShowErrorMessage together with the
            ' caught exception, and the dialog is shown with OK only and the Hand icon.
            UIUtil.ShowErrorMessage("仕訳伝票ベリファイ画面の画面初期設定で失敗しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ベリファイ項目チェック設定シートのタブストップ設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShtVerifySetteiTabStop()
        ' ベリファイ設定シートから、チェック行をローカル変数に設定 ㋈
        Me.denpyoNumber = CBool(shtVerifySettei(0, 0).Value)
        ' CBool turns an empty (Nothing) cell into False, so an unset row counts as unchecked. A
        ' cell holding text that is neither a Boolean nor a number makes CBool throw; when called
        ' from InitVerifySettei, that exception ends up in its error dialog.
        Me.denpyoDateMonth = CBool(shtVerifySettei(1, 0).Value)
        Me.denpyoDateDay = CBool(shtVerifySettei(2, 0).Value)
        Me.kariKamokuCode = CBool(shtVerifySettei(3, 0).Value)
        Me.kariHojoCode = CBool(shtVerifySettei(4, 0).Value)
        Me.kariBumonCode = CBool(shtVerifySettei(5, 0).Value)
        Me.kariInputKbn = CBool(shtVerifySettei(6, 0).Value)
        Me.kariZeiritsuKbn = CBool(shtVerifySettei(7, 0).Value)
        Me.kariKazeiKbn = CBool(shtVerifySettei(8, 0).Value)
        Me.kariSeikyuKbn = CBool(shtVerifySettei(9, 0).Value)
        Me.kashiKamokuCode = CBool(shtVerifySettei(10, 0).Value)
        Me.kashiHojoCode = CBool(shtVerifySettei(11, 0).Value)
        Me.kashiBumonCode = CBool(shtVerifySettei(12, 0).Value)
        ' Same KessanTsuki row index as the write in InitVerifySettei, so kashiInputKbn reads back
        ' the value stored there.
        Me.kashiInputKbn = CBool(shtVerifySettei(KessanTsuki, 0).Value)
        Me.kashiZeiritsuKbn = CBool(shtVerifySettei(14, 0).Value)
        Me.kashiKazeiKbn = CBool(shtVerifySettei(15, 0).Value)
        Me.kashiSeikyuKbn = CBool(shtVerifySettei(16, 0).Value)
        Me.kingaku = CBool(shtVerifySettei(17, 0).Value)
        Me.shohizeigaku = CBool(shtVerifySettei(18, 0).Value)
        ' These twenty fields are the state read by InputAreaFirstFocus and InputAreaLastFocus,
        ' and they are set here even when the all-unchecked check below stops the method early.
        Me.tekiyo = CBool(shtVerifySettei(19, 0).Value)

        '　すべてのチェック項目がFalseの場合、メッセージボックス表示
        If Me.denpyoNumber = False AndAlso
            Me.denpyoDateMonth = False AndAlso
            Me.denpyoDateDay = False AndAlso
            Me.kariKamokuCode = False AndAlso
            Me.kariHojoCode = False AndAlso
            Me.kariBumonCode = False AndAlso
            Me.kariInputKbn = False AndAlso
            Me.kariZeiritsuKbn = False AndAlso
            Me.kariKazeiKbn = False AndAlso
            Me.kariSeikyuKbn = False AndAlso
            Me.kashiKamokuCode = False AndAlso
            Me.kashiHojoCode = False AndAlso
            Me.kashiBumonCode = False AndAlso
            Me.kashiInputKbn = False AndAlso
            Me.kashiZeiritsuKbn = False AndAlso
            Me.kashiKazeiKbn = False AndAlso
            Me.kashiSeikyuKbn = False AndAlso
            Me.kingaku = False AndAlso
            Me.shohizeigaku = False AndAlso
            Me.tekiyo = False Then

            ' Leaving here skips every TabStop change and the KingakuAreaControl call, so the
            ' boxes keep their previous tab stops. All flags are False, so InputAreaFirstFocus
            ' would fall through to btnBaseAffirmation and InputAreaLastFocus would leave focus
            ' where it is.
            ShowMessage("Zai_Err_VerifyItem")
            Exit Sub
        End If

        ' それぞれの項目のタブストップ設定 ㋐
        If Me.denpyoNumber Then
            ' Clearing TabStop on unchecked boxes lets the SelectNextControl calls in the focus
            ' methods, which pass tabStopOnly True, skip them, so Tab moves only through the
            ' fields chosen for verification.
            Me.txtDenpyoNumber.TabStop = True
        Else
            Me.txtDenpyoNumber.TabStop = False
        End If
        If Me.denpyoDateMonth Then
            Me.txtDenpyoDateMonth.TabStop = True
        Else
            Me.txtDenpyoDateMonth.TabStop = False
        End If
        If Me.denpyoDateDay Then
            Me.txtDenpyoDateDay.TabStop = True
        Else
            Me.txtDenpyoDateDay.TabStop = False
        End If
        If Me.kariKamokuCode Then
            Me.txtKariKamokuCode.TabStop = True
        Else
            Me.txtKariKamokuCode.TabStop = False
        End If
        If Me.kariHojoCode Then
            Me.txtKariHojoCode.TabStop = True
        Else
            Me.txtKariHojoCode.TabStop = False
        End If
        If Me.kariBumonCode Then
            Me.txtKariBumonCode.TabStop = True
        Else
            Me.txtKariBumonCode.TabStop = False
        End If
        If Me.kariInputKbn Then
            Me.txtKariInputKbn.TabStop = True
        Else
            Me.txtKariInputKbn.TabStop = False
        End If
        If Me.kariZeiritsuKbn Then
            Me.txtKariZeiritsuKbn.TabStop = True
        Else
            Me.txtKariZeiritsuKbn.TabStop = False
        End If
        If Me.kariKazeiKbn Then
            Me.txtKariKazeiKbn.TabStop = True
        Else
            Me.txtKariKazeiKbn.TabStop = False
        End If
        If Me.kariSeikyuKbn Then
            Me.txtKariSeikyuKbn.TabStop = True
        Else
            Me.txtKariSeikyuKbn.TabStop = False
        End If

        ' Credit-side boxes follow the same rule as the debit side: TabStop mirrors the matching
        ' flag exactly, True when checked and False otherwise.
        If Me.kashiKamokuCode Then
            Me.txtKashiKamokuCode.TabStop = True
        Else
            Me.txtKashiKamokuCode.TabStop = False
        End If
        If Me.kashiHojoCode Then
            Me.txtKashiHojoCode.TabStop = True
        Else
            Me.txtKashiHojoCode.TabStop = False
        End If
        If Me.kashiBumonCode Then
            Me.txtKashiBumonCode.TabStop = True
        Else
            Me.txtKashiBumonCode.TabStop = False
        End If
        If Me.kashiInputKbn Then
            Me.txtKashiInputKbn.TabStop = True
        Else
            Me.txtKashiInputKbn.TabStop = False
        End If
        If Me.kashiZeiritsuKbn Then
            Me.txtKashiZeiritsuKbn.TabStop = True
        Else
            Me.txtKashiZeiritsuKbn.TabStop = False
        End If
        If Me.kashiKazeiKbn Then
            Me.txtKashiKazeiKbn.TabStop = True
        Else
            Me.txtKashiKazeiKbn.TabStop = False
        End If
        If Me.kashiSeikyuKbn Then
            Me.txtKashiSeikyuKbn.TabStop = True
        Else
            Me.txtKashiSeikyuKbn.TabStop = False
        End If

        ' The amount box follows the same rule; it is the last field whose TabStop is set directly
        ' from a flag before the description.
        If Me.kingaku Then
            Me.txtKingaku.TabStop = True
        Else
            Me.txtKingaku.TabStop = False
        End If

        ' The shohizeigaku flag drives no TabStop in this method; it is read only by
        ' InputAreaFirstFocus and InputAreaLastFocus, which also check txtShohizeigaku's ViewOnly
        ' and overwrite state before selecting it.
        If Me.tekiyo Then
            Me.txtTekiyo.TabStop = True
        Else
            Me.txtTekiyo.TabStop = False
        End If

        ' 金額の債権(仮払消費税)/債務(仮受消費税)の項目のTabStop設定
        Me.KingakuAreaControl(False, False, False)

    End Sub

    ''' <summary>
    ''' 項目エリアの初期カーソル位置の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InputAreaFirstFocus()

        '　伝票No
        If Me.denpyoNumber Then
            ' Flags are tested in screen order from voucher number to description, and the cursor
            ' goes to the first checked field. For example, with only kariKazeiKbn and kingaku
            ' checked, the eight earlier tests fail and txtKariKazeiKbn gets the cursor.
            Me.txtDenpyoNumber.Select()
            '　伝票日付月
        ElseIf Me.denpyoDateMonth Then
            Me.txtDenpyoDateMonth.Select()
            '　伝票日付日
        ElseIf Me.denpyoDateDay Then
            Me.txtDenpyoDateDay.Select()
            '　借方_科目コード
        ElseIf Me.kariKamokuCode Then
            Me.txtKariKamokuCode.Focus()
            Me.txtKariKamokuCode.Select()
            '　借方_補助コード
        ElseIf Me.kariHojoCode Then
            ' A disabled box cannot take focus, so SelectNextControl moves forward from it to the
            ' next control with TabStop set, looking into nested controls and wrapping at the end;
            ' because unchecked boxes had TabStop cleared, unchecked fields are passed over.
            If Me.txtKariHojoCode.Enabled Then
                Me.txtKariHojoCode.Focus()
                Me.txtKariHojoCode.Select()
            Else
                Me.SelectNextControl(Me.txtKariHojoCode, True, True, True, True)
            End If
            '　借方_部門コード
        ElseIf Me.kariBumonCode Then
            If Me.txtKariBumonCode.Enabled Then
                Me.txtKariBumonCode.Focus()
                Me.txtKariBumonCode.Select()
            Else
                Me.SelectNextControl(Me.txtKariBumonCode, True, True, True, True)
            End If
            '　借方_入力区分
        ElseIf Me.kariInputKbn Then
            Me.txtKariInputKbn.Select()
            '　借方_税率区分
        ElseIf Me.kariZeiritsuKbn Then
            Me.txtKariZeiritsuKbn.Select()
            '　借方_課税区分
        ElseIf Me.kariKazeiKbn Then
            Me.txtKariKazeiKbn.Focus()
            Me.txtKariKazeiKbn.Select()
            '　借方_請求書区分
        ElseIf Me.kariSeikyuKbn Then
            Me.txtKariSeikyuKbn.Select()
            '　貸方_科目コード
        ElseIf Me.kashiKamokuCode Then
            Me.txtKashiKamokuCode.Focus()
            Me.txtKashiKamokuCode.Select()
            '　貸方_補助コード
        ElseIf Me.kashiHojoCode Then
            ' Same disabled-box handling as on the debit side: step forward from the credit
            ' auxiliary code to the next tab-stop control.
            If Me.txtKashiHojoCode.Enabled Then
                Me.txtKashiHojoCode.Focus()
                Me.txtKashiHojoCode.Select()
            Else
                Me.SelectNextControl(Me.txtKashiHojoCode, True, True, True, True)
            End If
            '　貸方_部門コード
        ElseIf Me.kashiBumonCode Then
            If Me.txtKashiBumonCode.Enabled Then
                Me.txtKashiBumonCode.Focus()
                Me.txtKashiBumonCode.Select()
            Else
                Me.SelectNextControl(Me.txtKashiBumonCode, True, True, True, True)
            End If
            '　貸方_入力区分
        ElseIf Me.kashiInputKbn Then
            Me.txtKashiInputKbn.Select()
            '　貸方_税率区分
        ElseIf Me.kashiZeiritsuKbn Then
            Me.txtKashiZeiritsuKbn.Select()
            '　貸方_課税区分
        ElseIf Me.kashiKazeiKbn Then
            Me.txtKashiKazeiKbn.Focus()
            Me.txtKashiKazeiKbn.Select()
            '　貸方_請求書区分
        ElseIf Me.kashiSeikyuKbn Then
            Me.txtKashiSeikyuKbn.Select()
            '　金額
        ElseIf Me.kingaku Then
            Me.txtKingaku.Select()
            '　消費税額
        ElseIf Me.shohizeigaku Then
            ' The tax box is a target only when it is editable: not ViewOnly, and either overwrite
            ' is not in use or overwrite is switched on. Otherwise the cursor skips ahead to the
            ' description, or to btnBaseAffirmation when the description is not checked.
            If Me.txtShohizeigaku.ViewOnly = False Then
                If Me.txtShohizeigaku.UseOverWrite = False Or
                    (Me.txtShohizeigaku.UseOverWrite = True AndAlso
                    Me.txtShohizeigaku.IsOverWrite = True) Then
                    Me.txtShohizeigaku.Select()
                Else
                    ' Only tekiyo comes after shohizeigaku in the order, so it is the one field
                    ' fallback before the confirm button.
                    If Me.tekiyo Then
                        Me.txtTekiyo.Select()
                    Else
                        Me.btnBaseAffirmation.Select()
                    End If
                End If
            Else
                If Me.tekiyo Then
                    Me.txtTekiyo.Select()
                Else
                    Me.btnBaseAffirmation.Select()
                End If
            End If
            '　摘要
        ElseIf Me.tekiyo Then
            Me.txtTekiyo.Select()
        Else
            ' Reached only when every flag is False, so the confirm button receives the cursor
            ' instead of any input box.
            Me.btnBaseAffirmation.Select()
        End If
    End Sub

    ''' <summary>
    ''' 項目エリアの最終カーソル位置の設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InputAreaLastFocus()

        '　摘要
        If Me.tekiyo Then
            ' Mirrors InputAreaFirstFocus in reverse: flags are tested from description back to
            ' voucher number, so the cursor lands on the last checked field. Most branches call
            ' Focus rather than Select.
            Me.txtTekiyo.Focus()
            '　消費税額
        ElseIf Me.shohizeigaku Then
            If Me.txtShohizeigaku.ViewOnly = False Then
                ' Same editability test as in InputAreaFirstFocus, written with OrElse. When the
                ' tax box is not editable, the reverse chain from kingaku back to denpyoNumber
                ' decides the target.
                If Me.txtShohizeigaku.UseOverWrite = False OrElse
                    (Me.txtShohizeigaku.UseOverWrite = True AndAlso
                    Me.txtShohizeigaku.IsOverWrite = True) Then
                    Me.txtShohizeigaku.Select()
                Else
                    ' Unlike InputAreaFirstFocus there is no button fallback: when no field before
                    ' the tax box is checked, no branch matches and focus stays where it was.
                    If Me.kingaku Then
                        Me.txtKingaku.Focus()
                    ElseIf Me.kashiSeikyuKbn Then
                        Me.txtKashiSeikyuKbn.Focus()
                    ElseIf Me.kashiKazeiKbn Then
                        Me.txtKashiKazeiKbn.Focus()
                    ElseIf Me.kashiZeiritsuKbn Then
                        Me.txtKashiZeiritsuKbn.Focus()
                    ElseIf Me.kashiInputKbn Then
                        Me.txtKashiInputKbn.Focus()
                    ElseIf Me.kashiBumonCode Then
                        If Me.txtKashiBumonCode.Enabled Then
                            Me.txtKashiBumonCode.Focus()
                        Else
                            ' Passing False as the direction makes SelectNextControl step backward
                            ' from the disabled box to the previous control with TabStop set,
                            ' wrapping past the start if needed.
                            Me.SelectNextControl(Me.txtKashiBumonCode, False, True, True, True)
                        End If
                    ElseIf Me.kashiHojoCode Then
                        If Me.txtKashiHojoCode.Enabled Then
                            Me.txtKashiHojoCode.Focus()
                        Else
                            Me.SelectNextControl(Me.txtKashiHojoCode, False, True, True, True)
                        End If
                    ElseIf Me.kashiKamokuCode Then
                        Me.txtKashiKamokuCode.Focus()
                    ElseIf Me.kariSeikyuKbn Then
                        Me.txtKariSeikyuKbn.Focus()
                    ElseIf Me.kariKazeiKbn Then
                        Me.txtKariKazeiKbn.Focus()
                    ElseIf Me.kariZeiritsuKbn Then
                        Me.txtKariZeiritsuKbn.Focus()
                    ElseIf Me.kariInputKbn Then
                        Me.txtKariInputKbn.Focus()
                    ElseIf Me.kariBumonCode Then
                        If Me.txtKariBumonCode.Enabled Then
                            Me.txtKariBumonCode.Focus()
                        Else
                            Me.SelectNextControl(Me.txtKariBumonCode, False, True, True, True)
                        End If
                    ElseIf Me.kariHojoCode Then
                        If Me.txtKariHojoCode.Enabled Then
                            Me.txtKariHojoCode.Focus()
                        Else
                            Me.SelectNextControl(Me.txtKariHojoCode, False, True, True, True)
                        End If
                    ElseIf Me.kariKamokuCode Then
                        Me.txtKariKamokuCode.Focus()
                    ElseIf Me.denpyoDateDay Then
                        Me.txtDenpyoDateDay.Focus()
                    ElseIf Me.denpyoDateMonth Then
                        Me.txtDenpyoDateMonth.Focus()
                    ElseIf Me.denpyoNumber Then
                        Me.txtDenpyoNumber.Focus()
                    End If
                End If
            Else
                ' Same reverse chain as the branch above, taken when the tax box is ViewOnly
                ' rather than blocked by the overwrite setting.
                If Me.kingaku Then
                    Me.txtKingaku.Focus()
                ElseIf Me.kashiSeikyuKbn Then
                    Me.txtKashiSeikyuKbn.Focus()
                ElseIf Me.kashiKazeiKbn Then
                    Me.txtKashiKazeiKbn.Focus()
                ElseIf Me.kashiZeiritsuKbn Then
                    Me.txtKashiZeiritsuKbn.Focus()
                ElseIf Me.kashiInputKbn Then
                    Me.txtKashiInputKbn.Focus()
                ElseIf Me.kashiBumonCode Then
                    If Me.txtKashiBumonCode.Enabled Then
                        Me.txtKashiBumonCode.Focus()
                    Else
                        Me.SelectNextControl(Me.txtKashiBumonCode, False, True, True, True)
                    End If
                ElseIf Me.kashiHojoCode Then
                    If Me.txtKashiHojoCode.Enabled Then
                        Me.txtKashiHojoCode.Focus()
                    Else
                        Me.SelectNextControl(Me.txtKashiHojoCode, False, True, True, True)
                    End If
                ElseIf Me.kashiKamokuCode Then
                    Me.txtKashiKamokuCode.Focus()
                ElseIf Me.kariSeikyuKbn Then
                    Me.txtKariSeikyuKbn.Focus()
                ElseIf Me.kariKazeiKbn Then
                    Me.txtKariKazeiKbn.Focus()
                ElseIf Me.kariZeiritsuKbn Then
                    Me.txtKariZeiritsuKbn.Focus()
                ElseIf Me.kariInputKbn Then
                    Me.txtKariInputKbn.Focus()
                ElseIf Me.kariBumonCode Then
                    If Me.txtKariBumonCode.Enabled Then
                        Me.txtKariBumonCode.Focus()
                    Else
                        Me.SelectNextControl(Me.txtKariBumonCode, False, True, True, True)
                    End If
                ElseIf Me.kariHojoCode Then
                    If Me.txtKariHojoCode.Enabled Then
                        Me.txtKariHojoCode.Focus()
                    Else
                        Me.SelectNextControl(Me.txtKariHojoCode, False, True, True, True)
                    End If
                ElseIf Me.kariKamokuCode Then
                    Me.txtKariKamokuCode.Focus()
                ElseIf Me.denpyoDateDay Then
                    Me.txtDenpyoDateDay.Focus()
                ElseIf Me.denpyoDateMonth Then
                    Me.txtDenpyoDateMonth.Focus()
                ElseIf Me.denpyoNumber Then
                    Me.txtDenpyoNumber.Focus()
                End If
            End If
            '　金額
        ElseIf Me.kingaku Then
            ' Below this point the order is the plain reverse of InputAreaFirstFocus, used when
            ' neither description nor tax is checked.
            Me.txtKingaku.Focus()
            '　貸方_請求書区分
        ElseIf Me.kashiSeikyuKbn Then
            Me.txtKashiSeikyuKbn.Focus()
            '　貸方_課税区分
        ElseIf Me.kashiKazeiKbn Then
            Me.txtKashiKazeiKbn.Focus()
            '　貸方_税率区分
        ElseIf Me.kashiZeiritsuKbn Then
            Me.txtKashiZeiritsuKbn.Focus()
            '　貸方_入力区分
        ElseIf Me.kashiInputKbn Then
            Me.txtKashiInputKbn.Focus()
            '　貸方_部門コード
        ElseIf Me.kashiBumonCode Then
            ' A disabled credit department box hands off backward, so the cursor goes to the
            ' nearest earlier tab-stop control instead.
            If Me.txtKashiBumonCode.Enabled Then
                Me.txtKashiBumonCode.Focus()
            Else
                Me.SelectNextControl(Me.txtKashiBumonCode, False, True, True, True)
            End If
            '　貸方_補助コード
        ElseIf Me.kashiHojoCode Then
            If Me.txtKashiHojoCode.Enabled Then
                Me.txtKashiHojoCode.Focus()
            Else
                Me.SelectNextControl(Me.txtKashiHojoCode, False, True, True, True)
            End If
            '　貸方_科目コード
        ElseIf Me.kashiKamokuCode Then
            Me.txtKashiKamokuCode.Focus()
            '　借方_請求書区分
        ElseIf Me.kariSeikyuKbn Then
            Me.txtKariSeikyuKbn.Focus()
            '　借方_課税区分
        ElseIf Me.kariKazeiKbn Then
            Me.txtKariKazeiKbn.Focus()
            '　借方_税率区分
        ElseIf Me.kariZeiritsuKbn Then
            Me.txtKariZeiritsuKbn.Focus()
            '　借方_入力区分
        ElseIf Me.kariInputKbn Then
            Me.txtKariInputKbn.Focus()
            '　借方_部門コード
        ElseIf Me.kariBumonCode Then
            If Me.txtKariBumonCode.Enabled Then
                Me.txtKariBumonCode.Focus()
            Else
                Me.SelectNextControl(Me.txtKariBumonCode, False, True, True, True)
            End If
            '　借方_補助コード
        ElseIf Me.kariHojoCode Then
            If Me.txtKariHojoCode.Enabled Then
                Me.txtKariHojoCode.Focus()
            Else
                Me.SelectNextControl(Me.txtKariHojoCode, False, True, True, True)
            End If
            '　借方_科目コード
        ElseIf Me.kariKamokuCode Then
            Me.txtKariKamokuCode.Focus()
            '　伝票日付日
        ElseIf Me.denpyoDateDay Then
            Me.txtDenpyoDateDay.Focus()
            '　伝票日付月
        ElseIf Me.denpyoDateMonth Then
            Me.txtDenpyoDateMonth.Focus()
            '　伝票No
        ElseIf Me.denpyoNumber Then
            ' With every flag False no branch matches and focus does not move.
            Me.txtDenpyoNumber.Focus()
        End If

    End Sub

    ''' <summary>
    ''' 仕訳伝票行選択
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectShiwake()

        '　月次区分が決算月であれば、決算月区分に「2」を設定
        Dim selectTsuki As Integer
        ' The selected month is read as an integer. A match with KessanTsuki forces kessanKbn to
        ' "2", whichever option button is checked.
        selectTsuki = NullReplace.NInt(Me.uclVerifyTsuki.Value)
        If selectTsuki.Equals(KessanTsuki) = True Then
            ' kessanKbn is later concatenated into the row filter unquoted, so it must stay a
            ' numeric string.
            Me.kessanKbn = "2"
            '　月次区分選択された月区分が「0：月次」であれば、決算月区分に「0」を設定
        ElseIf Me.optTsukijiKbn0.Checked Then
            ' The option buttons decide only when the month is not KessanTsuki. If neither button
            ' is checked, kessanKbn keeps the value set by the previous call.
            Me.kessanKbn = "0"
            '　月次区分選択された月区分が「1:月中」であれば、決算月区分に「1」を設定
        ElseIf Me.optTsukijiKbn1.Checked Then
            Me.kessanKbn = "1"
        End If

        '　キーが一致する仕訳伝票を取得
        Me.rowShiwakeDenpyo = Me.shiwakeDenpyoData.M_ZaiShiwakeDenpyo.Select(
            $"'{Me.verifyFromDate.ToString("yyyy/MM/dd")}'" & " <= DenpyoDate AND DenpyoDate <= " & $"'{Me.verifyToDate.ToString("yyyy/MM/dd")}'" & " AND DeleteKbn = 0 AND kessanKbn =" & Me.kessanKbn, "InputSortNumber")

        '　仕訳伝票明細行が取得できない場合
        selectTsuki = Me.rowShiwakeDenpyo.Length
        ' The filter above keeps rows whose DenpyoDate lies between verifyFromDate and
        ' verifyToDate inclusive, given as quoted yyyy/MM/dd literals, with DeleteKbn 0 and the
        ' chosen kessanKbn, and sorts them by InputSortNumber. DataTable.Select returns an empty
        ' array when nothing matches, and selectTsuki is reused to hold that count. With zero rows
        ' input is made unavailable; otherwise it is restored.
        If selectTsuki.Equals(0) Then
            ' 項目の入力不可設定 ㋖
            Me.SetNyuryokuHuka()
        Else
            '　仕訳伝票明細行が取得できた場合、全ての項目が入力可 ㋙
            Me.CancelNyuryokuHuka()
        End If

    End Sub
End Class
