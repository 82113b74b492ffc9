' Collects the settings for a printed report and keeps the dependent inputs consistent while the
' user edits them. On load it fetches basic information once and closes the form if that fails.
' Radio-button handlers enable or disable the panels that belong to the chosen option. Each range
' input calls EnabledFunction when it gains focus and DisabledFunction when it loses it. Code
' fields fill their name boxes on Validated only while Modified is set, and the popup guide path
' fills the name and moves focus on. F2 on an empty From field clears the matching To pair, while
' F2 on an empty To field copies the From value into it.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Partial Public Class frmZaiBmSonnekiOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 画面読込時の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub frmZaiBmSonnekiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' m_BasicInfoData is filled here once, before the user can act, using the form's
        ' UserContext.
        Try
            '基本情報の取得
            m_BasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(Me.UserContext)
        Catch ex As Exception
            ' The gateway call is the only step in this block, so reaching the catch means
            ' m_BasicInfoData was not filled.
            UIUtil.ShowErrorMessage("画面読込時の処理でエラーが発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' Closing the form here stops the user from entering print settings without the basic
            ' information.
            Me.Close()
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力区分ラジオボタンの変更時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' Both output-type buttons are wired to this handler, so sender is the button whose
            ' Checked value just changed.
            Dim rdobtn As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' When the selection moves from one button to the other, both buttons raise
            ' CheckedChanged. Returning on the unchecked one means only the newly checked button
            ' sets KiKbn, so each switch assigns it once.
            If Not rdobtn.Checked Then Exit Sub

            ' Buttons are told apart by Name. A sender matching neither name leaves both month
            ' controls unchanged.
            If rdobtn.Name.Equals(optOutputKbn0.Name) Then
                '月次の場合、出力月KiKbnを「月次=1」に設定します
                uclFromOutputMonth.KiKbn = KiKbn.Gessji
                ' The From and To month controls always receive the same KiKbn, so both ends of
                ' the range use the same kind of period.
                uclToOutputMonth.KiKbn = KiKbn.Gessji
            ElseIf rdobtn.Name.Equals(optOutputKbn1.Name) Then
                '決算の場合、出力月KiKbnを「決算=0」に設定します
                uclFromOutputMonth.KiKbn = KiKbn.Kessan
                uclToOutputMonth.KiKbn = KiKbn.Kessan
            End If
        Catch ex As Exception
            ' Any failure while setting KiKbn is reported here. The radio button keeps its new
            ' state even if the month controls were not updated.
            UIUtil.ShowErrorMessage("出力区分が切り替わった時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力月(自)フォーカス入時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromOutputMonth.Enter
        ' Entering the From month calls EnabledFunction, and the matching Leave handler calls
        ' DisabledFunction, so each focus visit is paired.
        Try
            'メニューを切り替える処理
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力月(自)フォーカス外時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromOutputMonth.Leave
        ' Runs on every exit from the From month, including exits caused by SelectNextControl in
        ' the guide handler.
        Try
            'メニューを切り替える処理
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力月(自)ポップアップガイド選択後処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As DataSet) _
            Handles uclFromOutputMonth.GuideSelected
        ' After a guide pick, focus moves forward by tab order, including nested controls, and
        ' wraps to the first control after the last. Leaving the control this way raises Leave and
        ' so calls DisabledFunction.
        Try
            '次のコントロールへフォーカスを移す
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力月(至)フォーカス入時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToOutputMonth.Enter
        ' Same pairing as the From month: EnabledFunction here, DisabledFunction in the Leave
        ' handler.
        Try
            'メニューを切り替える処理
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力月(至)フォーカス外時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToOutputMonth.Leave
        ' Balances the EnabledFunction call made when the To month gained focus.
        Try
            'メニューを切り替える処理
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力月（至）ポップアップガイド選択後処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As DataSet) _
            Handles uclToOutputMonth.GuideSelected
        ' Moves past the To month after a guide pick, in the same way as the From month handler.
        Try
            '次のコントロールへフォーカスを移す
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    ' 処理概要　　：出力月(至)からキー押下でフォーカスが外れる時に発生するイベント
    '               キーがF2、かつDBValueがDBNullに設定されている場合、出力月(至)の値を
    '               出力月(自)の値で置き換える
    ' 備考　　　　：
    '----------------------------------------------------------------------------------
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
          Handles uclToOutputMonth.KeyExit
        ' Only F2 with an empty To month triggers the copy; any other exit key, or a To month that
        ' already has a value, leaves it alone.
        Try
            ' This check tests DBValue against DBNull, unlike the department code handlers, which
            ' test whether Text is empty.
            If e.Key = GrapeCity.Win.Input.ExitKeys.F2 AndAlso _
               Me.uclToOutputMonth.DBValue Is DBNull.Value Then

                ' For example, if From holds a month and To is empty, F2 gives a one-month range.
                ' If From is also DBNull, To stays DBNull. Focus is not moved here.
                Me.uclToOutputMonth.DBValue = Me.uclFromOutputMonth.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力金額種類ラジオボタン変更時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub optKingakuType_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles optKingakuType0.CheckedChanged, optKingakuType1.CheckedChanged
        ' Handles both amount-type buttons; the guard below keeps only the newly checked one
        ' acting.
        Try
            ' DirectCast means this handler may only be wired to JalnorexRadioButton controls. Any
            ' other sender type throws and lands in the catch below.
            Dim rdobtn As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' Skips the button that has just become unchecked, so the group box's Enabled state is
            ' set once per switch.
            If Not rdobtn.Checked Then Exit Sub

            ' Disabling a WinForms GroupBox also disables every control inside it, so the
            ' allocation settings cannot be edited while internal transactions are chosen.
            If rdobtn.Name.Equals(optKingakuType0.Name) Then
                '残高の場合、配賦額設定GBを有効にします
                gpbHaifugakuSettei.Enabled = True
            ElseIf rdobtn.Name.Equals(optKingakuType1.Name) Then
                '内部取引の場合、配賦額設定GBを無効にします
                gpbHaifugakuSettei.Enabled = False
            End If
        Catch ex As Exception
            ' Reports the failure; the group box keeps whatever Enabled state it had when the
            ' exception was thrown.
            UIUtil.ShowErrorMessage("出力金額種類選択が切り替わった時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 出力金額選択ラジオボタン変更時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub optOutputKingaku_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles optOutputKingaku0.CheckedChanged, optOutputKingaku1.CheckedChanged, optOutputKingaku2.CheckedChanged
        Try
            ' All three output-amount buttons share this handler, so sender tells which one
            ' changed.
            Dim rdobtn As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' Returning on the deselected button prevents the panel from being set twice when the
            ' choice moves.
            If Not rdobtn.Checked Then Exit Sub

            ' Of the three choices, only the third enables the ratio panel. The first two both
            ' disable it, so switching between them leaves the panel disabled.
            If rdobtn.Name.Equals(optOutputKingaku0.Name) Then
                'なしの場合、比率算出GBを無効にします
                pnlOutputHiritsuSanshutsu.Enabled = False

            ElseIf rdobtn.Name.Equals(optOutputKingaku1.Name) Then
                '按分額の場合、比率算出GBを無効にします
                pnlOutputHiritsuSanshutsu.Enabled = False

            ElseIf rdobtn.Name.Equals(optOutputKingaku2.Name) Then
                '比率算出額の場合、比率算出GBを有効にします
                pnlOutputHiritsuSanshutsu.Enabled = True
            End If
        Catch ex As Exception
            ' Reports the failure; the panel's Enabled state may not match the checked button
            ' after this.
            UIUtil.ShowErrorMessage("出力金額選択が切り替わった時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 部門範囲選択ラジオボタン変更時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub optBumonHanniSelect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles optBumonHanniSelect0.CheckedChanged, optBumonHanniSelect1.CheckedChanged
        Try
            ' Both department-range buttons are wired here; the cast assumes they are
            ' JalnorexRadioButton instances.
            Dim rdobtn As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)

            ' Only the button that became checked decides which group box is active.
            If Not rdobtn.Checked Then Exit Sub

            ' The two group boxes are kept mutually exclusive: after either branch, exactly one of
            ' them is enabled.
            If rdobtn.Name.Equals(optBumonHanniSelect0.Name) Then
                '任意集計の場合、任意集計部門範囲を有効にし、親部門範囲を無効にします
                gpbNinniShukeiHanni.Enabled = True
                ' Disabling the parent-department group also disables the level box and the parent
                ' code range inside it.
                gpbOyaBumon.Enabled = False

            ElseIf rdobtn.Name.Equals(optBumonHanniSelect1.Name) Then
                '親部門の場合、任意集計部門範囲を無効にし、親部門範囲を有効にします
                gpbNinniShukeiHanni.Enabled = False
                ' Turning the parent group back on does not re-enable pnlOyaBumonHanni; that
                ' panel's state is still decided by the last validated level.
                gpbOyaBumon.Enabled = True
            End If
        Catch ex As Exception
            ' Reports the failure; the two group boxes may both be enabled or both disabled if
            ' only one assignment ran.
            UIUtil.ShowErrorMessage("部門範囲選択が切り替わった時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（自）フォーカス入時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromNinniShukeiCode.Enter
        ' Opens the EnabledFunction / DisabledFunction pair for the From free-aggregation code.
        Try
            'メニューを切り替える処理
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）にフォーカスする時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（自）確定（Leaveの前に実行されるため名称一旦設定）時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromNinniShukeiCode.Validated
        ' Validated runs before Leave, so the name box already shows the lookup result when
        ' DisabledFunction is called.
        Try
            ' An unchanged code skips the lookup, which avoids querying again each time focus
            ' passes through the field.
            If uclFromNinniShukeiCode.Modified = False Then
                Exit Sub
            End If
            ' If GetBumonName throws, the next line is skipped and Modified stays True, so the
            ' lookup is tried again on the next validation.
            Me.txtFromNinniShukeiName.Text = uclFromNinniShukeiCode.GetBumonName()
            ' Clearing Modified only after the name has been set means that only a successful
            ' lookup marks the field as done.
            Me.uclFromNinniShukeiCode.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）が確定した後に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    ' 処理概要　　：任意集計部門コード（自）からキー押下でフォーカスが外れる時に発生するイベント
    '               キーがF2かつTextが空の場合、任意集計部門コード（至）と名称（至）をクリアし、
    '               次のコントロールへフォーカスを移す
    ' 備考　　　　：
    '----------------------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
          Handles uclFromNinniShukeiCode.KeyExit
        ' F2 on an empty From code is treated as choosing no range start.
        Try
            '何も入力されていない状態でF2キーを押されたら、フォーカスを外す
            If e.Key = GrapeCity.Win.Input.ExitKeys.F2 AndAlso _
               Me.uclFromNinniShukeiCode.Text.Equals(String.Empty) Then

                ' Clears the To code and its name so that an empty From is not paired with an old
                ' To value.
                Me.uclToNinniShukeiCode.DBValue = DBNull.Value
                Me.txtToNinniShukeiName.Text = String.Empty

                ' Focus is moved forward here so the user leaves the empty From field. Leave then
                ' runs and calls DisabledFunction.
                Me.SelectNextControl(Me.uclFromNinniShukeiCode, True, True, True, True)
            End If
        Catch ex As Exception
            ' Reports the failure; the To code may already be cleared even though its name is not.
            UIUtil.ShowErrorMessage("任意集計部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（自）フォーカス外時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromNinniShukeiCode.Leave
        ' Closes the EnabledFunction / DisabledFunction pair opened when the From free-aggregation
        ' code gained focus.
        Try
            'メニューを切り替える処理
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）からフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（自）ポップアップガイド選択後処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromNinniShukeiCode_GuideSelected(ByVal SelectData As DataSet) _
            Handles uclFromNinniShukeiCode.GuideSelected
        ' A guide pick sets the name without checking Modified, so the name box follows the chosen
        ' code even when Validated would skip the lookup.
        Try
            '部門名称設定処理
            Me.txtFromNinniShukeiName.Text = uclFromNinniShukeiCode.GetBumonName()
            ' Focus moves on only after the name is set. If the lookup throws, focus stays on the
            ' code field.
            Me.SelectNextControl(Me.uclFromNinniShukeiCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（自）でポップアップガイドを選択した時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（至）フォーカス入時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToNinniShukeiCode.Enter
        ' Opens the EnabledFunction / DisabledFunction pair for the To free-aggregation code.
        Try
            'メニューを切り替える処理
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）にフォーカスする時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（至）確定（Leaveの前に実行されるため名称一旦設定）時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToNinniShukeiCode.Validated
        ' Mirrors the From code handler: the name is looked up only while the code is marked as
        ' modified.
        Try
            ' Returning early here keeps a name set by the guide or the F2 copy from being
            ' overwritten.
            If uclToNinniShukeiCode.Modified = False Then
                Exit Sub
            End If
            ' A failed lookup leaves Modified True, so the next validation tries the lookup again.
            Me.txtToNinniShukeiName.Text = uclToNinniShukeiCode.GetBumonName()
            ' Clearing Modified means later validations skip the lookup until the user edits the
            ' code again.
            Me.uclToNinniShukeiCode.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）が確定した後に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '----------------------------------------------------------------------------------
    ' 処理概要　　：任意集計部門コード（至）からキー押下でフォーカスが外れる時に発生するイベント
    '               キーがF2、かつ、Valueに値がセットされていない場合
    '               任意集計部門コード（自）と任意集計部門名称（自）をそれぞれ
    '               任意集計部門コード（至）と任意集計部門名称（至）に設定
    ' 備考　　　　：
    '----------------------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
          Handles uclToNinniShukeiCode.KeyExit
        ' F2 on an empty To code copies the range start into it, giving a single-department range.
        Try
            '何も入力されていない状態でF2キーを押されたら、値をコピーする
            If e.Key = GrapeCity.Win.Input.ExitKeys.F2 AndAlso _
               Me.uclToNinniShukeiCode.Text.Equals(String.Empty) Then

                ' For example, if From holds a code and its name is shown, To gets the same code
                ' and txtToNinniShukeiName gets the same name. If From is empty, To receives
                ' From's DBValue and an empty name.
                Me.uclToNinniShukeiCode.DBValue = Me.uclFromNinniShukeiCode.DBValue
                ' The name is copied from the From name box rather than looked up, so no
                ' GetBumonName call is made on this path. Focus is not moved here.
                Me.txtToNinniShukeiName.Text = Me.txtFromNinniShukeiName.Text
            End If
        Catch ex As Exception
            ' Reports the failure; the To code may have been copied while its name was not.
            UIUtil.ShowErrorMessage("任意集計部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（至）フォーカス外時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToNinniShukeiCode.Leave
        ' Closes the EnabledFunction / DisabledFunction pair opened when the To free-aggregation
        ' code gained focus.
        Try
            'メニューを切り替える処理
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）からフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 任意集計部門コード（至）ポップアップガイド選択後処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToNinniShukeiCode_GuideSelected(ByVal SelectData As DataSet) _
            Handles uclToNinniShukeiCode.GuideSelected
        ' Sets the To name from the guide choice regardless of Modified, then moves focus past the
        ' To code.
        Try
            '部門名称設定処理
            Me.txtToNinniShukeiName.Text = uclToNinniShukeiCode.GetBumonName()
            ' Moving focus raises Leave, which calls DisabledFunction for this field.
            Me.SelectNextControl(Me.uclToNinniShukeiCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("任意集計部門コード（至）でポップアップガイドを選択した時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門レベル確定（LostFocusのイベントの前に起こるイベント）時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub txtOyaBumonLevel_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles txtOyaBumonLevel.Validated
        ' The level decides whether the parent code range can be entered and which level the two
        ' code controls search.
        Try
            ' An unchanged level keeps the current panel state and BumonLevel values.
            If txtOyaBumonLevel.Modified = False Then
                Exit Sub
            End If

            ' Only levels 1 through 8 inclusive are accepted. For example, 3 enables the panel and
            ' sets BumonLevel to 3 on both code controls. A value of 0 or 9 disables the panel and
            ' leaves the old BumonLevel in place.
            If 1 <= CInt(txtOyaBumonLevel.Value) AndAlso CInt(txtOyaBumonLevel.Value) <= 8 Then
                ' Enabling pnlOyaBumonHanni reopens the From and To parent code inputs.
                Me.pnlOyaBumonHanni.Enabled = True
                '部門レベル設定処理
                Me.uclFromOyaBumonCode.BumonLevel = CInt(txtOyaBumonLevel.Value)
                ' Both ends of the range always get the same level, so From and To look up codes
                ' at one level.
                Me.uclToOyaBumonCode.BumonLevel = CInt(txtOyaBumonLevel.Value)
            Else
                ' An out-of-range level only disables the panel. Any codes and names already
                ' entered stay as they were.
                Me.pnlOyaBumonHanni.Enabled = False
            End If

            ' Modified is cleared in both branches. If CInt throws, this line is skipped and the
            ' level is checked again on the next validation.
            Me.txtOyaBumonLevel.Modified = False
        Catch ex As Exception
            ' Reports the failure; Modified stays set, so the level is validated again on the next
            ' exit.
            UIUtil.ShowErrorMessage("親部門レベルが確定した後に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門レベル_キー押下での終了処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub txtOyaBumonLevel_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
          Handles txtOyaBumonLevel.KeyExit
        Try
            ' Every exit key moves focus forward from the level box, with no check for F2 or for
            ' an empty value.
            Me.SelectNextControl(Me.txtOyaBumonLevel, True, True, True, True)
        Catch ex As Exception
            ' Reports the failure; focus stays in the level box.
            UIUtil.ShowErrorMessage("親部門レベルからキー押下でフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（自）フォーカス入時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromOyaBumonCode.Enter
        ' Opens the EnabledFunction / DisabledFunction pair for the From parent code.
        Try
            'メニューを切り替える処理
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）にフォーカスする時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（自）確定（Leaveの前に実行されるため名称一旦設定）時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromOyaBumonCode.Validated
        ' Runs before Leave, so the name is set before DisabledFunction is called.
        Try
            ' Skips the lookup for an unchanged code, and keeps a name set by the guide or by F2.
            If uclFromOyaBumonCode.Modified = False Then
                Exit Sub
            End If
            ' If the lookup throws, Modified stays True and the lookup is tried again on the next
            ' validation.
            Me.txtFromOyaBumonName.Text = uclFromOyaBumonCode.GetBumonName()
            ' Cleared only after a successful lookup, so later passes through the field do not
            ' query again.
            Me.uclFromOyaBumonCode.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）が確定した後に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '----------------------------------------------------------------------------------
    ' 処理概要　　：親部門コード（自）からキー押下でフォーカスが外れる時に発生するイベント
    '               キーがF2かつTextが空の場合、親部門コード（至）と親部門名称（至）をクリアし、
    '               次のコントロールへフォーカスを移す
    ' 備考　　　　：
    '----------------------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
          Handles uclFromOyaBumonCode.KeyExit
        ' Same rule as the free-aggregation From code: F2 on an empty field means no start code.
        Try
            '何も入力されていない状態でF2キーを押されたら、フォーカスを外す
            If e.Key = GrapeCity.Win.Input.ExitKeys.F2 AndAlso _
               Me.uclFromOyaBumonCode.Text.Equals(String.Empty) Then

                ' Clears the To parent code and its name so that an empty From is not paired with
                ' an old To value.
                Me.uclToOyaBumonCode.DBValue = DBNull.Value
                Me.txtToOyaBumonName.Text = String.Empty

                ' Focus is advanced explicitly. The resulting Leave calls DisabledFunction.
                Me.SelectNextControl(Me.uclFromOyaBumonCode, True, True, True, True)
            End If
        Catch ex As Exception
            ' Reports the failure; the To code may be cleared while its name is not.
            UIUtil.ShowErrorMessage("親部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（自）フォーカス外時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclFromOyaBumonCode.Leave
        ' Closes the EnabledFunction / DisabledFunction pair opened when the From parent code
        ' gained focus.
        Try
            'メニューを切り替える処理
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）からフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（自）ポップアップガイド選択後処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclFromOyaBumonCode_GuideSelected(ByVal SelectData As DataSet) _
            Handles uclFromOyaBumonCode.GuideSelected
        ' Sets the name from the guide choice without checking Modified, then moves focus on.
        Try
            '部門名称設定処理
            Me.txtFromOyaBumonName.Text = uclFromOyaBumonCode.GetBumonName()
            ' If the name lookup throws, this line is skipped and focus stays on the From parent
            ' code.
            Me.SelectNextControl(Me.uclFromOyaBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（自）でポップアップガイドを選択した時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（至）フォーカス入時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToOyaBumonCode.Enter
        ' Opens the EnabledFunction / DisabledFunction pair for the To parent code.
        Try
            'メニューを切り替える処理
            EnabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）にフォーカスする時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（至）確定（Leaveの前に実行されるため名称一旦設定）時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToOyaBumonCode.Validated
        ' Same lookup rule as the other code fields: the name is refreshed only after an edit.
        Try
            ' Returning early keeps a name copied by F2 or chosen in the guide.
            If uclToOyaBumonCode.Modified = False Then
                Exit Sub
            End If
            ' If the lookup throws, Modified stays True and the lookup is tried again on the next
            ' validation.
            Me.txtToOyaBumonName.Text = uclToOyaBumonCode.GetBumonName()
            ' Clearing Modified stops later validations from looking up the name again until the
            ' code is edited.
            Me.uclToOyaBumonCode.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）が確定した後に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '----------------------------------------------------------------------------------
    ' 処理概要　　：親部門コード（至）からキー押下でフォーカスが外れる時に発生するイベント
    '               キーがF2、かつ、Valueに値がセットされていない場合,
    '               親部門コード（自）と親部門名称（自）をそれぞれ
    '               親部門コード（至）と親部門名称（至）に設定
    ' 備考　　　　：
    '----------------------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
          Handles uclToOyaBumonCode.KeyExit
        ' F2 on an empty To parent code copies the From value, giving a single-department range.
        Try
            '何も入力されていない状態でF2キーを押されたら、値をコピーする
            If e.Key = GrapeCity.Win.Input.ExitKeys.F2 AndAlso _
               Me.uclToOyaBumonCode.Text.Equals(String.Empty) Then

                ' For example, if From holds a code, To gets the same code and its name is copied
                ' from the From name box. If From is empty, To receives From's DBValue and an
                ' empty name.
                Me.uclToOyaBumonCode.DBValue = Me.uclFromOyaBumonCode.DBValue
                ' Copying the name avoids a GetBumonName call on this path. Focus is not moved
                ' here.
                Me.txtToOyaBumonName.Text = Me.txtFromOyaBumonName.Text
            End If
        Catch ex As Exception
            ' Reports the failure; the code may have been copied while the name was not.
            UIUtil.ShowErrorMessage("親部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（至）フォーカス外時処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles uclToOyaBumonCode.Leave
        ' Closes the EnabledFunction / DisabledFunction pair opened when the To parent code gained
        ' focus.
        Try
            'メニューを切り替える処理
            DisabledFunction()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("親部門コード（至）からフォーカスが外れる時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    '''--------------------------------------------------------------------
    ''' <summary>
    ''' 親部門コード（至）ポップアップガイド選択後処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------
    Private Sub uclToOyaBumonCode_GuideSelected(ByVal SelectData As DataSet) _
            Handles uclToOyaBumonCode.GuideSelected
        ' Sets the To parent name from the guide choice, then moves focus on, as in the From
        ' handler.
        Try
            '部門名称設定処理
            Me.txtToOyaBumonName.Text = uclToOyaBumonCode.GetBumonName()
            ' Moving focus raises Leave, which calls DisabledFunction; wrapping allows focus to
            ' return to the first control.
            Me.SelectNextControl(Me.uclToOyaBumonCode, True, True, True, True)

        Catch ex As Exception
            ' Reports the failure; if it came from the name lookup, focus stays on the To parent
            ' code.
            UIUtil.ShowErrorMessage("親部門コード（至）でポップアップガイドを選択した時に例外が発生しました。",
                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
End Class
