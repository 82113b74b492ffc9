' Drives an input screen with two balance sheets, shtBumonKamokuZandakaTsuki and
' shtBumonKamokuZandakaRengetsu, and shows only the visible one's data in most handlers. Load
' fetches ResultData and basic info, fills the combo and month range, then sets up and locks both
' sheets. Every handler shares the isExecuting flag, so events raised while another handler runs
' return early. Closing and F9 follow the same save path: send the visible sheet a key action,
' copy it into cKamokuZandakaData, set isModified if it differs, then call
' UpdateBumonKamokuZandaka. Function keys move focus, page guides or sheets, open the output form,
' or close forms.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.Input

Partial Public Class frmZaiBmZandakaInput
    Inherits Fw.UI.frmZaiFwFormBase

#Region "メンバ変数"

    ''' <summary>
    ''' Wraps m_ZaiBmZandakaInputResultData; Load sets it once from
    ''' ZaiBmZandakaInputBusinessLogicGW.GetData before anything else on the form is set up.
    ''' </summary>
    Friend Property ResultData() As ZaiBmZandakaInputResultData
        Get
            Return Me.m_ZaiBmZandakaInputResultData
        End Get
        Set(ByVal Value As ZaiBmZandakaInputResultData)
            Me.m_ZaiBmZandakaInputResultData = Value
        End Set
    End Property


#End Region


    ''' <summary>
    ''' Tracks the highlighted row of shtBumonKamokuZandakaTsuki, with -1 meaning no row. Assigning
    ''' the current value does nothing, so repeated assignment does not redraw. Otherwise the old
    ''' row is restored first, then the new row is highlighted.
    ''' </summary>
    Private Property BeforeTangetsuRowIndex() As Integer
        Get
            Return _beforeTangetsuRowIndex
        End Get
        Set(ByVal value As Integer)
            If Me._beforeTangetsuRowIndex <> value Then
                If Me._beforeTangetsuRowIndex <> -1 Then
                    ' The border range spans columns 0 to 4 of the old row, but only columns 0 and
                    ' 1 get readOnlyColor back.
                    Me.shtBumonKamokuZandakaTsuki.SetBorder(New Range(0, Me._beforeTangetsuRowIndex, 4, Me._beforeTangetsuRowIndex), New BorderLine(Color.SteelBlue, CType(7, BorderLineStyle)), CType(15, Borders))
                    Me.shtBumonKamokuZandakaTsuki(0, Me._beforeTangetsuRowIndex).BackColor = Me.readOnlyColor
                    Me.shtBumonKamokuZandakaTsuki(1, Me._beforeTangetsuRowIndex).BackColor = Me.readOnlyColor
                End If
                ' The field is updated between the two blocks, so the restore uses the old index
                ' and the highlight uses the new one.
                Me._beforeTangetsuRowIndex = value
                If Me._beforeTangetsuRowIndex <> -1 Then
                    ' The new row gets a DarkOrange border, and columns 0 and 1 get the sheet's
                    ' FocusBackColor.
                    Me.shtBumonKamokuZandakaTsuki.SetBorder(New Range(0, Me._beforeTangetsuRowIndex, 4, Me._beforeTangetsuRowIndex), New BorderLine(Color.DarkOrange, CType(12, BorderLineStyle)), CType(15, Borders))
                    Me.shtBumonKamokuZandakaTsuki(0, Me._beforeTangetsuRowIndex).BackColor = Me.shtBumonKamokuZandakaTsuki.FocusBackColor
                    Me.shtBumonKamokuZandakaTsuki(1, Me._beforeTangetsuRowIndex).BackColor = Me.shtBumonKamokuZandakaTsuki.FocusBackColor
                End If
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same highlight logic as BeforeTangetsuRowIndex, applied to shtBumonKamokuZandakaRengetsu.
    ''' Its border range is wider, columns 0 to 14, and the colour is still reset only in columns 0
    ''' and 1.
    ''' </summary>
    Private Property BeforeRengetsuRowIndex() As Integer
        Get
            Return _beforeRengetsuRowIndex
        End Get
        Set(ByVal value As Integer)
            If Me._beforeRengetsuRowIndex <> value Then
                If Me._beforeRengetsuRowIndex <> -1 Then
                    Me.shtBumonKamokuZandakaRengetsu.SetBorder(New Range(0, Me._beforeRengetsuRowIndex, 14, Me._beforeRengetsuRowIndex), New BorderLine(Color.SteelBlue, CType(7, BorderLineStyle)), CType(15, Borders))
                    Me.shtBumonKamokuZandakaRengetsu(0, Me._beforeRengetsuRowIndex).BackColor = Me.readOnlyColor
                    Me.shtBumonKamokuZandakaRengetsu(1, Me._beforeRengetsuRowIndex).BackColor = Me.readOnlyColor
                End If
                ' Assigned between restore and highlight, so each block works on the right row.
                Me._beforeRengetsuRowIndex = value
                If Me._beforeRengetsuRowIndex <> -1 Then
                    Me.shtBumonKamokuZandakaRengetsu.SetBorder(New Range(0, Me._beforeRengetsuRowIndex, 14, Me._beforeRengetsuRowIndex), New BorderLine(Color.DarkOrange, CType(12, BorderLineStyle)), CType(15, Borders))
                    Me.shtBumonKamokuZandakaRengetsu(0, Me._beforeRengetsuRowIndex).BackColor = Me.shtBumonKamokuZandakaRengetsu.FocusBackColor
                    Me.shtBumonKamokuZandakaRengetsu(1, Me._beforeRengetsuRowIndex).BackColor = Me.shtBumonKamokuZandakaRengetsu.FocusBackColor
                End If
            End If
        End Set
    End Property

    Private Sub frmZaiBmZandakaInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' isExecuting stays True for the whole load, so handlers fired by setting SelectedIndex or
        ' other control values exit at their guard.
        Try

            ' 実行中とする
            Me.isExecuting = True

            ' 初期化イベントデータの取得
            With New ZaiBmZandakaInputBusinessLogicGW
                ' Must run first; the combo fill and the rest of the set-up that follows come
                ' after this data is in place.
                Me.ResultData = .GetData(Me.UserContext)
            End With

            'コンボボックスの初期表示
            SetListComboBoxKikbn()

            '期区分初期値設定
            Me.cboKiKbn.SelectedIndex = 0

            '月度移動範囲の設定
            DrawTsuki()

            ' shiwakeInputKaishiTsuki holds the month read from basic info; tsukiIndex scans
            ' tsukisuData for the row with that month.
            Dim shiwakeInputKaishiTsuki As Integer
            Dim tsukiIndex As Integer
            Dim logicGW As New ZaiFwBasicInfoLogicGW()
            'データ全件取得
            Me.basicInfoData = logicGW.GetBasicInfoData(Me.UserContext)

            ' Only the first row of M_ZaiBasicInfo is read, so the table must have at least one
            ' row. If its ShiwakeInputKaishiTsuki is null, both the label and
            ' shiwakeInputKaishiTsukisu keep their earlier values.
            If Not basicInfoData.M_ZaiBasicInfo(0).IsShiwakeInputKaishiTsukiNull Then
                lblShiwakeInputKaishiTsuki.Text = basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki.ToString()
                ' The month goes through the label text and CInt, so the label always shows the
                ' value being searched for.
                shiwakeInputKaishiTsuki = CInt(lblShiwakeInputKaishiTsuki.Text)

                ' Checks indexes 0 to 12, so tsukisuData must already be loaded and hold 13 rows
                ' unless a match comes earlier. The first row whose Tsuki equals the month wins.
                ' For example, month 4 found at index 3 copies that row's Tsukisu and stops; with
                ' no match the field is left unchanged.
                For tsukiIndex = 0 To 12
                    If tsukisuData.C_ZaiTsukisu(tsukiIndex).Tsuki = shiwakeInputKaishiTsuki Then
                        shiwakeInputKaishiTsukisu = tsukisuData.C_ZaiTsukisu(tsukiIndex).Tsukisu
                        Exit For
                    End If
                Next
            End If

            ' Runs after basic info is loaded, using whatever uclBumonCode holds at this point.
            Me.SetEnabledForBumonCodeChanged(Me.uclBumonCode.Text)

            ' 経過月のガイド表示を無効にする
            Me.uclKeikaTsuki.IsDrawGuideFlg = False

            ' 部門科目残高表(月)

            ' 初期化
            Me.shtBumonKamokuZandakaTsuki.Controller.InitSheet()
            ' タブでのセルの移動を有効にする
            Me.shtBumonKamokuZandakaTsuki.Controller.IsCellMoveOnTab = True
            ' Enterキーでのフォーカスの移動をFalseにする
            Me.shtBumonKamokuZandakaTsuki.Controller.IsFocusMoveOnEnter = False
            ' 行の高さを固定する
            Me.shtBumonKamokuZandakaTsuki.Rows.SetAllRowsHeight(Me.shtBumonKamokuZandakaTsuki.Rows(0).Height)

            ' 部門科目残高表(連月)

            ' 初期化
            Me.shtBumonKamokuZandakaRengetsu.Controller.InitSheet()
            ' タブでのセルの移動を有効にする
            Me.shtBumonKamokuZandakaRengetsu.Controller.IsCellMoveOnTab = True
            ' Enterキーでのフォーカスの移動をFalseにする
            Me.shtBumonKamokuZandakaRengetsu.Controller.IsFocusMoveOnEnter = False
            ' 行の高さを固定する
            Me.shtBumonKamokuZandakaRengetsu.Rows.SetAllRowsHeight(Me.shtBumonKamokuZandakaRengetsu.Rows(0).Height)

            'シートのクリア
            ClearSheet()

            'SF2,3キーを有効化
            SetEnabledSF2AndSF3(True)

            ' When IsPastNoEdit is set, both sheets get the same EditType value before they are
            ' locked below.
            If MyBase.IsPastNoEdit Then
                shtBumonKamokuZandakaTsuki.EditType = CType(2, EditType)
                shtBumonKamokuZandakaRengetsu.EditType = CType(2, EditType)
            End If

            'シートのセルロックと保護を設定
            shtBumonKamokuZandakaTsuki.CellLock = True
            ' CellLock and Protect are set together on each sheet, after ClearSheet and the
            ' EditType change.
            shtBumonKamokuZandakaTsuki.Protect = True

            shtBumonKamokuZandakaRengetsu.CellLock = True
            shtBumonKamokuZandakaRengetsu.Protect = True

            ' 処理中フラグOFF※実行中フラグ
            Me.isExecuting = False

        Catch ex As Exception
            ' The flag is cleared so later handlers are not blocked, but any set-up steps that ran
            ' before the exception stay in effect.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' 処理中フラグOFF
            Me.isExecuting = False
        End Try

    End Sub
#Region "画面終了"

    Private Sub frmZaiBmZandakaInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            ' 部門コードまたは経過月にエラーがある場合は処理を中断
            If Me.uclBumonCode.IsError OrElse Me.uclKeikaTsuki.IsError Then
                ' Cancelling keeps the form open while uclBumonCode or uclKeikaTsuki reports an
                ' error, so invalid input is never saved on close.
                e.Cancel = True
                Return
            End If

            '入力中の内容を確定し再計算
            If Me.dgdBumonKamokuZandakaTsuki.Visible Then
                ' Sent before the isExecuting check, so it runs even when another handler is busy.
                ' The Tsuki sheet is checked first, so if both sheets were visible only it would
                ' get the key action.
                Me.shtBumonKamokuZandakaTsuki.KeyAction(CType(16, KeyAction))
            ElseIf Me.dgdBumonKamokuZandakaRengetsu.Visible Then
                Me.shtBumonKamokuZandakaRengetsu.KeyAction(CType(16, KeyAction))
            End If

            ' When busy, this returns without saving and without setting e.Cancel, so the form
            ' still closes.
            If Me.isExecuting Then
                Return
            End If

            ' 処理中フラグON
            Me.isExecuting = True

            ' Saving is tried only when the work data exists and has at least one
            ' C_ZaiBumonZandaka row.
            If Not Me.cKamokuZandakaData Is Nothing Then
                If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                    '表示中シートの値をワークテーブルに反映
                    If Me.dgdBumonKamokuZandakaTsuki.Visible Then
                        ' The sheet is copied into the work table before IsModifiedTsuki runs. If
                        ' isModified is already True, the comparison is skipped.
                        WriteTsukiToCZaiBumonZandaka()
                        '変更がある場合は変更済フラグをONにする
                        If Not Me.isModified AndAlso IsModifiedTsuki() Then
                            Me.isModified = True
                        End If
                    ElseIf Me.dgdBumonKamokuZandakaRengetsu.Visible Then
                        WriteRengetsuToCZaiBumonZandakaData()
                        '変更がある場合は変更済フラグをONにする
                        If Not Me.isModified AndAlso IsModifiedRengetsu() Then
                            Me.isModified = True
                        End If
                    End If
                    ' The flag is reset right after the bulk update, so a later close or F9 does
                    ' not update again unless new changes are detected.
                    If Me.isModified Then
                        'データ一括更新
                        UpdateBumonKamokuZandaka()
                        Me.isModified = False
                    End If
                End If
            End If

            ' 処理中フラグOFF
            Me.isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' On failure, the close is cancelled only if unsaved changes are flagged, so the user
            ' stays on the form with that data; otherwise the form closes.
            If Me.isModified Then
                e.Cancel = True
            End If
            ' 処理中フラグOFF
            Me.isExecuting = False
        End Try

    End Sub
#End Region
#Region "F9:出力指示"
    ''' <summary>
    ''' F9:出力指示キーが押下された時の処理(出力画面へ遷移)
    ''' </summary>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        Try
            ' If validation fails, nothing is committed, saved or opened.
            If Not Me.Validate Then Exit Sub

            '入力中の内容を確定し再計算
            If Me.dgdBumonKamokuZandakaTsuki.Visible Then
                Me.shtBumonKamokuZandakaTsuki.KeyAction(CType(16, KeyAction))
            ElseIf Me.dgdBumonKamokuZandakaRengetsu.Visible Then
                Me.shtBumonKamokuZandakaRengetsu.KeyAction(CType(16, KeyAction))
            End If

            ' Same busy check as in Closing: when set, the output form is not opened.
            If Me.isExecuting Then
                Return
            End If

            ' 実行中とする
            Me.isExecuting = True

            ' Same save path as Closing, so the output form reads saved data.
            If Not Me.cKamokuZandakaData Is Nothing Then
                If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                    '表示中シートの値をワークテーブルに反映
                    If Me.dgdBumonKamokuZandakaTsuki.Visible Then
                        WriteTsukiToCZaiBumonZandaka()
                        '変更がある場合は変更済フラグをONにする
                        If Not Me.isModified AndAlso IsModifiedTsuki() Then
                            Me.isModified = True
                        End If
                    ElseIf Me.dgdBumonKamokuZandakaRengetsu.Visible Then
                        WriteRengetsuToCZaiBumonZandakaData()
                        '変更がある場合は変更済フラグをONにする
                        If Not Me.isModified AndAlso IsModifiedRengetsu() Then
                            Me.isModified = True
                        End If
                    End If
                    If Me.isModified Then
                        'データ一括更新
                        UpdateBumonKamokuZandaka()
                        Me.isModified = False
                    End If
                End If
            End If

            ' The output form is shown modally through FormController; Using disposes it once the
            ' dialog returns.
            Using crtl As New frmZaiBmZandakaOutput
                'パラメータを入力して画面遷移

                '部門コードの設定
                crtl.BumonCode = Me.uclBumonCode.Text
                '期区分の設定
                crtl.OutputYearMonthKbn = CInt(cboKiKbn.SelectedItem.Value)
                ' With optInputStyle0 checked, OutputStyleKbn is 0 and a KeikaMonth is passed. A
                ' value of 0 from NullReplace.NInt is sent as -1, while 5 is sent as 5.
                If Me.optInputStyle0.Checked Then
                    crtl.OutputStyleKbn = 0
                    '経過月を渡す
                    If NullReplace.NInt(uclKeikaTsuki.DBValue) = 0 Then
                        crtl.KeikaMonth = -1
                    Else
                        crtl.KeikaMonth = NullReplace.NInt(uclKeikaTsuki.DBValue)
                    End If
                Else
                    ' With the other option, OutputStyleKbn is 1 and KeikaMonth is not set here.
                    crtl.OutputStyleKbn = 1
                End If

                FormController.Instance.ShowDialog(crtl, Me, Nothing)
            End Using

            ' 実行中フラグOFF
            Me.isExecuting = False

        Catch ex As Exception
            ' Any update done before the exception stays saved; only the flag is cleared.
            UIUtil.ShowErrorMessage("F9:出力指示実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' 実行中フラグOFF
            Me.isExecuting = False
        End Try

    End Sub
#End Region
#Region "F10:確認へ"
    ''' <summary>
    ''' F10:確認へキーが押下された時の処理
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            ' Moves focus only; the button's own handlers do the confirm step.
            Me.btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
#End Region
#Region "F11:頭出し科目へ"
    ''' <summary>
    ''' F11:頭出し科目へキーが押下された時の処理
    ''' </summary>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown

        Try
            ' Moves focus to the lookup field; SF2 and SF3 are turned on by its Enter handler.
            Me.uclAtamadashiKamokuCode.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11:科目コードへ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region
#Region "F12:終了"
    ''' <summary>
    ''' F12:終了キーが押下された時の処理
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            ' Exceptions from CloseMe, including those from the Closing path it may trigger, are
            ' shown here.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region
#Region "SF2:案内前進(PageUp)"
    ''' <summary>
    ''' SF2:案内前進キーが押下された時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try

            'Sf2キーの処理
            Me.uclBumonCode.PageScroll(True)

            ' Both guide controls are paged forward, not just the focused one.
            Me.uclAtamadashiKamokuCode.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2KeyDown時(案内前進)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
#Region "SF3:案内後退(PageDown)"
    ''' <summary>
    ''' SF3:案内後退キーが押下された時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try

            'Sf3キーの処理
            Me.uclBumonCode.PageScroll(False)

            ' Both guide controls are paged back, as with SF2.
            Me.uclAtamadashiKamokuCode.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3KeyDown時(案内後退)の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "SF6:前表示"
    ''' <summary>
    ''' SF6:前表示キーが押下された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try
            '月度部門科目残高表の場合
            If Me.dgdBumonKamokuZandakaTsuki.Visible Then
                ' Pages the Tsuki sheet when it is visible; in every other case the Rengetsu sheet
                ' is paged, even if it is not visible.
                Me.shtBumonKamokuZandakaTsuki.Controller.PageScroll(True)

            Else
                '連月部門科目残高表の場合
                Me.shtBumonKamokuZandakaRengetsu.Controller.PageScroll(True)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region
#Region "SF7:次表示"
    ''' <summary>
    ''' SF7:次表示キーが押下された時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            '月度部門科目残高表の場合
            If Me.dgdBumonKamokuZandakaTsuki.Visible Then
                ' Same choice as SF6, paging in the other direction.
                Me.shtBumonKamokuZandakaTsuki.Controller.PageScroll(False)

            Else
                '連月部門科目残高表の場合
                Me.shtBumonKamokuZandakaRengetsu.Controller.PageScroll(False)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7KeyDown時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region
#Region "SF12全終了"
    ''' <summary>
    ''' SF12全終了キーが押下された時の処理
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every form through FormController, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "オプションボックス選択変更処理"
    ''' <summary>
    ''' 入力形式変更処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optInputStyle0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optInputStyle0.CheckedChanged
        Try

            ' The shared guard also blocks changes made in code while another handler runs, such
            ' as during Load.
            If isExecuting Then Exit Sub
            'Formレベルの処理中フラグをON 
            isExecuting = True
            ' SetInputStyle gets the checked state; CursorIdoSettei runs after, so it sees the new
            ' style.
            If Me.optInputStyle0.Checked = True Then
                SetInputStyle(True)
            Else
                SetInputStyle(False)
            End If

            Me.CursorIdoSettei()

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("入力形式変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False

        End Try

    End Sub

    ''' <summary>
    ''' 発生・残高変更処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optInputTanni0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optInputTanni0.CheckedChanged
        Try
            ' Only optInputTanni0's CheckedChanged is handled here; SetInputTanni0 reads the
            ' option state itself.
            If isExecuting Then Exit Sub
            'Formレベルの処理中フラグをON 
            isExecuting = True

            'オプションボックスによって金額欄の設定をする
            SetInputTanni0()

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("発生・残高変更処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False

        End Try
    End Sub
#End Region

#Region "月度部門科目残高表ロジック"

#Region "期区分変更処理"
    ''' <summary>
    ''' 期区分にフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender">期区分コンボエディタ</param>
    Private Sub cboKiKbn_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKiKbn.Enter

        Try
            If isExecuting Then
                Exit Sub
            End If
            ' kiKbnSelectIndexTaihi is saved on Enter, before the user can change the selection.
            isExecuting = True
            '期区分の選択位置を退避
            kiKbnSelectIndexTaihi = Me.cboKiKbn.SelectedIndex
            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("期区分変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try

    End Sub

    ''' <summary>
    ''' 期区分からフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender">期区分コンボエディタ</param>
    Private Sub cboKiKbn_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKiKbn.Validated

        Try
            If isExecuting Then
                Exit Sub
            End If
            ' ChangeKikbn runs on Validated, once the user has left the combo.
            isExecuting = True

            '処理開始
            ChangeKikbn()

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("期区分変更実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try
    End Sub
#End Region
#Region "経過月の処理"
    ''' <summary>
    ''' 経過月にフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKeikaTsuki_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKeikaTsuki.Enter

        Try
            If isExecuting Then
                Exit Sub
            End If
            '経過月にフォーカスが移動した時
            '入力エラーの場合は処理しない
            If uclKeikaTsuki.IsError Then Exit Sub

            ' When uclKeikaTsuki reports an error, this returns before saving, so the saved values
            ' from an earlier entry are kept.
            isExecuting = True
            '期区分、経過月の退避
            keikaTsukiTaihi = uclKeikaTsuki.Value
            keikaTsukiKiKbnTaihi = uclKeikaTsuki.KiKbn
            ' A combo Value of 1 maps to Zenki, and any other value maps to Touki. DirectCast
            ' needs the Value to be a boxed Integer; otherwise the cast fails and the Catch below
            ' runs.
            If DirectCast(cboKiKbn.SelectedItem.Value, Integer).Equals(1) Then
                '前期の場合
                uclKeikaTsuki.KiKbn = ZaiFwConst.KiKbn.Zenki
            Else
                '当期の場合
                uclKeikaTsuki.KiKbn = ZaiFwConst.KiKbn.Touki
            End If

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月にフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try

    End Sub
    ''' <summary>
    ''' 経過月からフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKeikaTsuki_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclKeikaTsuki.Validated

        Try
            If isExecuting Then
                Exit Sub
            End If
            ' ChangeKeikaTsuki runs under the flag, so events it raises do not re-enter.
            isExecuting = True
            'フォーカスを離す時にシートとの整合性チェックを行う

            Me.ChangeKeikaTsuki()

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月からフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try

    End Sub
    ''' <summary>
    ''' 経過月でキー押下でフォーカスが離れる時の処理
    ''' </summary>
    Private Sub uclKeikaTsuki_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKeikaTsuki.KeyExit

        Try
            If isExecuting Then Exit Sub
            isExecuting = True
            ' Tab or Right goes to whichever of optInputTanni0 or optInputTanni1 is checked, when
            ' they are enabled. Otherwise it goes to uclAtamadashiKamokuCode with SF2 and SF3 on,
            ' or else to btnBaseAffirmation. Other keys are not handled.
            If e.Key.Equals(ExitKeys.Tab) OrElse _
                e.Key.Equals(ExitKeys.Right) Then
                If optInputTanni0.Enabled Then
                    If optInputTanni0.Checked Then
                        optInputTanni0.Focus()
                    Else
                        optInputTanni1.Focus()
                    End If
                ElseIf uclAtamadashiKamokuCode.Enabled Then
                    Me.uclAtamadashiKamokuCode.Focus()
                    SetEnabledSF2AndSF3(True)
                Else
                    Me.btnBaseAffirmation.Focus()
                End If
            End If

            isExecuting = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("経過月でキー押下でフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
            isExecuting = False
        End Try

    End Sub
#End Region
#Region "頭出し科目コード関連"
    ''' <summary>
    ''' 勘定科目ガイドが選択された場合
    ''' </summary>
    '''   <remarks>検索処理後、画面項目にデータを反映</remarks>
    Private Sub uclAtamaDashiKamokuCode_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclAtamadashiKamokuCode.GuideSelected
        Try

            If isExecuting Then
                Exit Sub
            End If
            isExecuting = True

            ' After the search, SF2 and SF3 stay as they are only while the lookup field still has
            ' focus; the empty Then branch leaves them unchanged.
            Call SearchAtamaDashiKamokuCode()
            If Me.ActiveControl Is uclAtamadashiKamokuCode AndAlso uclAtamadashiKamokuCode.Focused Then

            Else
                SetEnabledSF2AndSF3(False)
            End If

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目ガイドが選択された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False
        End Try
    End Sub


    ''' <summary>
    ''' 頭出し科目コードにフォーカスが移動した時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamokuCode_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclAtamadashiKamokuCode.Enter

        Try
            If isExecuting Then
                Exit Sub
            End If

            ' Turns SF2 and SF3 on each time focus enters, since the guide-selected handler may
            ' have turned them off.
            isExecuting = True

            'SF2,3キーを有効化
            SetEnabledSF2AndSF3(True)

            isExecuting = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("頭出し科目コードにフォーカスが移動した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            isExecuting = False

        End Try

    End Sub
#End Region

#End Region

End Class
