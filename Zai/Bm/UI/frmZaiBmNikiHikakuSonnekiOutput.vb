' Collects an output-month range, a department-code range and several option buttons, checks them,
' runs a department allocation calculation, and then has a gateway build the two-period comparison
' profit-and-loss report data, which it passes to the report engine. Load fetches the
' basic-information master into m_BasicInfoData, and the F9 handler reads it later to decide
' whether a project check runs before printing. The Enter and Leave handlers of every input field
' switch the SF2/SF3 guide keys on and off, so those keys only page a guide while such a field has
' focus. F9 runs its steps in a fixed order: Validate, IsValidInputData, the optional project
' check, GetInsatsuShijiData, CallSetBumonHaifugaku, CreateReportData and ReportStartCallingAuto.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別二期比較損益計算書
''' </summary>
''' <remarks></remarks>
Public Class frmZaiBmNikiHikakuSonnekiOutput

#Region "メンバー変数"
    ''' <summary>
    ''' 部門別二期比較損益計算書
    ''' </summary>
    ''' <remarks></remarks>
    Private Const BmNikiHikakuSonneki As String = "BmNikiHikakuSonneki"

    ''' <summary>
    ''' Marks a missing internal ID: IsValidInputData compares GetBumonNaibuID against it to detect
    ''' a code with no master record, and the department mode of the range radio buttons also
    ''' assigns it as BumonLevel.
    ''' </summary>
    Private Const InvalidNaibuId As Integer = -1
    ''' <summary>
    ''' 表示項目区分　共通費含む
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Fukumu As Integer = 1
    ''' <summary>
    ''' 表示項目区分　共通費含まない
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Fukumanai As Integer = 0


    '金額単位区分外項目
    ''' <summary>
    ''' 金額単位区分外項目　円
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Yen As Integer = 0
    ''' <summary>
    ''' 金額単位区分外項目　千円
    ''' </summary>
    ''' <remarks></remarks>
    Private Const SenYen As Integer = 1

    ''' <summary>
    ''' 配賦額設定　共通費含む
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HaifugakuFukumu As Integer = 1
    ''' <summary>
    ''' 配賦額設定　共通費含まない
    ''' </summary>
    ''' <remarks></remarks>
    Private Const HaifugakuFukumanai As Integer = 0

    ''' <summary>
    ''' 部門範囲区分　部門
    ''' </summary>
    ''' <remarks></remarks>
    Private Const BumonHanniBumon As Integer = 1
    ''' <summary>
    ''' 部門範囲区分　任意集計
    ''' </summary>
    ''' <remarks></remarks>
    Private Const BumonHanniNinniShukei As Integer = 2

    ''' <summary>エラーメッセージID　出力対象データが無い場合</summary>
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"

    ''' <summary>エラーメッセージID　出力月範囲の入力がない場合</summary>
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"

    ''' <summary>エラーメッセージID　出力月（至）が出力月（自）以前の場合</summary>
    Private Const ErrJiOver As String = "Zai_Err_JiOver"

    ''' <summary>エラーメッセージID　部門コードの入力がない場合</summary>
    Private Const ErrBumonCode As String = "Zai_Err_BumonCode"

    ''' <summary>配賦計算処理中のタイトルメッセージ</summary>
    Private Const HaifugakuTitle As String = "処理中....."

    ''' <summary>配賦計算処理中のメッセージ</summary>
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbCrLf & _
                                                "しばらくお待ちください。"

    ''' <summary>基本情報マスタデータ</summary>
    Private m_BasicInfoData As ZaiBasicInfoData

#End Region
#Region "画面ロード"
    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNikiHikakuSonnekiOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Holds the report key names handed to GetReportList; here it has exactly one element.
        Dim strArray() As String
        Try

            ''★↓2010/03/18仕掛融合対応
            '' 基本情報データ取得
            m_BasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(UserContext)
            ''★↑2010/03/18仕掛融合対応

            ReDim strArray(0)
            ' The single entry is the report key constant, so the list request covers only this
            ' report.
            strArray(0) = BmNikiHikakuSonneki
            GetReportList(strArray)

        Catch ex As Exception
            ' If loading fails here, m_BasicInfoData can stay Nothing, and the F9 handler's read
            ' of it then throws inside that handler's own Try and is reported there.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
#Region "ガイド制御"
#Region "出力月（自）のイベント"
    ''' <summary>
    ''' 出力月（自）にフォーカスが移った時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' Paired with DisabledFunction_Guide in the Leave handler, so the SF2/SF3 guide keys
            ' are active only while this month field holds focus.
            Call EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（自）からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Turns the guide keys off again so that SF2/SF3 pressed on a non-guide control do
            ' nothing; their handlers check the Enabled flag set here.
            Call DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（自）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' With forward, tab-stop-only, nested and wrap all True, focus moves to the next tab
            ' stop after the month field and wraps to the first control if this was the last.
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region
#Region "出力月（至）のイベント"
    ''' <summary>
    ''' 出力月（至）にフォーカスが移った時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Enter
        Try
            ' Same enabling as the from-month field, so moving directly between the two month
            ' fields leaves the guide keys on.
            Call EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToOutputMonth.Leave
        Try
            ' Disables the guide keys; if focus moves to another guide-capable field, that field's
            ' Enter turns them back on.
            Call DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Acts only for the exit key whose code is 3; every other exit key leaves the to-month
            ' value untouched.
            If (e.Key = CType(3, GrapeCity.Win.Input.ExitKeys)) Then
                '下矢印キーの場合データがなければ自よりコピー
                If uclToOutputMonth.DBValue Is DBNull.Value Then
                    ' Copies the from-month into an empty to-month so a single-month range needs
                    ' one entry; if from-month is also empty, the to-month simply gets that empty
                    ' value.
                    uclToOutputMonth.DBValue = uclFromOutputMonth.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月（至）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Advances focus past the to-month field once a guide row is picked, so the user does
            ' not have to press a key to leave it.
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
#Region "部門範囲選択のイベント"
    ''' <summary>
    ''' 部門範囲選択が切り替わった時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub optBumonHanniSelect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optBumonHanniSelect0.CheckedChanged, optBumonHanniSelect1.CheckedChanged
        ' Shared by both range radio buttons; sender identifies which one changed.
        Dim optBumonHanniSelect As JalnorexRadioButton
        Try
            ' The cast throws if sender is not this radio type, and the Catch below reports it.
            optBumonHanniSelect = CType(sender, JalnorexRadioButton)
            'チェックが外れた場合は直ぐにReturn
            If optBumonHanniSelect.Checked = False Then
                ' CheckedChanged fires on both the button losing its check and the one gaining it;
                ' ignoring the unchecked one applies the settings once, from the newly chosen
                ' mode.
                Return
            End If
            ' Buttons are identified by Name, so renaming a button in the designer would make
            ' neither branch match.
            If optBumonHanniSelect.Name.Equals(optBumonHanniSelect0.Name) Then
                '部門の場合
                uclFromBumonCode.IsHasseiBumon = True
                uclFromBumonCode.IsKyotsuhiBumon = False
                uclFromBumonCode.IsNinniShukeisaki = False
                ' Department mode uses the -1 value as the level; codes already entered stay in
                ' place and are not cleared when the mode switches.
                uclFromBumonCode.BumonLevel = InvalidNaibuId

                ' The to-code editor gets exactly the same filter as the from-code editor so both
                ' ends of the range draw from one set of departments.
                uclToBumonCode.IsHasseiBumon = True
                uclToBumonCode.IsKyotsuhiBumon = False
                uclToBumonCode.IsNinniShukeisaki = False
                uclToBumonCode.BumonLevel = InvalidNaibuId

            ElseIf optBumonHanniSelect.Name.Equals(optBumonHanniSelect1.Name) Then
                '任意集計の場合
                uclFromBumonCode.IsHasseiBumon = False
                ' In the aggregation mode only NinniShukeisaki entries are accepted, at level 1,
                ' on both editors.
                uclFromBumonCode.IsKyotsuhiBumon = False
                uclFromBumonCode.IsNinniShukeisaki = True
                uclFromBumonCode.BumonLevel = 1

                ' The to-code editor mirrors the from-code settings here as well.
                uclToBumonCode.IsHasseiBumon = False
                uclToBumonCode.IsKyotsuhiBumon = False
                uclToBumonCode.IsNinniShukeisaki = True
                uclToBumonCode.BumonLevel = 1

            End If

        Catch ex As Exception
            ' Any exception in the switch is only reported; the editors keep whatever flags were
            ' set before it.
            UIUtil.ShowErrorMessage("部門範囲選択が切り替わった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "部門コード（自）のイベント"
    ''' <summary>
    ''' 部門コード（自）にフォーカスする時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Enter
        Try
            ' Enables SF2/SF3 so the department guide can be paged while this field has focus.
            Call EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）が確定した後
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Validated
        Try
            ' The Modified gate limits the name lookup to actual edits; resetting it to False
            ' means a later Validated with no change skips the lookup.
            If uclFromBumonCode.Modified Then
                txtFromBumonName.Text = uclFromBumonCode.GetBumonName
                uclFromBumonCode.Modified = False
            End If

        Catch ex As Exception
            ' On failure the name box may still show the previous department's name.
            UIUtil.ShowErrorMessage("部門コード（自）が確定した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        Try
            ' Only the exit key with code 3 triggers the clearing below.
            If (e.Key = CType(3, GrapeCity.Win.Input.ExitKeys)) Then
                '下矢印キーの場合、自が未入力なら至をクリアする
                If uclFromBumonCode.Text.Equals(String.Empty) Then

                    ' With no from-code there is no range to keep, so the to-code and its
                    ' displayed name are blanked together to stay consistent.
                    uclToBumonCode.DBValue = DBNull.Value
                    txtToBumonName.Text = String.Empty
                    ' Focus is advanced manually after clearing so it leaves the from-code field
                    ' as the key press intended.
                    Me.SelectNextControl(Me.uclFromBumonCode, True, True, True, True)
                End If
            End If

        Catch ex As Exception
            ' If clearing fails part-way, the to-code and its name can disagree until they are
            ' edited again.
            UIUtil.ShowErrorMessage("部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Leave
        Try
            ' Turns the guide keys off when leaving the from-code field.
            Call DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（自）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected
        Try
            ' The name is filled directly because a guide pick may not pass through the Modified
            ' check in the Validated handler.
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName
            Me.SelectNextControl(uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "部門コード（至）のイベント"
    ''' <summary>
    ''' 部門コード（至）にフォーカスする時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Enter
        Try
            ' Enables the guide keys for the to-code field.
            Call EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）が確定した後
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Validated
        Try
            ' Same Modified gate as the from-code field: look up the name only after an edit, then
            ' reset the flag.
            If uclToBumonCode.Modified Then
                txtToBumonName.Text = uclToBumonCode.GetBumonName
                uclToBumonCode.Modified = False
            End If
        Catch ex As Exception
            ' Reports the failure; the displayed to-name may then be stale.
            UIUtil.ShowErrorMessage("部門コード（至）が確定した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）からキー押下でフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToBumonCode.KeyExit
        Try
            ' Only the exit key with code 3 copies the from values.
            If (e.Key = CType(3, GrapeCity.Win.Input.ExitKeys)) Then
                '下矢印キーの場合データがなければ自よりコピー
                If uclToBumonCode.Text.Equals(String.Empty) Then

                    ' The code and its name are copied as a pair, so the displayed name matches
                    ' the copied code without another lookup.
                    uclToBumonCode.DBValue = uclFromBumonCode.DBValue
                    txtToBumonName.Text = txtFromBumonName.Text
                End If
            End If

        Catch ex As Exception
            ' Reports failures in the copy step.
            UIUtil.ShowErrorMessage("部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）からフォーカスが外れる時
    ''' </summary>
    ''' <param name="sender"></param><param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Leave
        Try
            ' Turns the guide keys off when leaving the to-code field.
            Call DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コード（至）でポップアップガイドを選択した時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToBumonCode.GuideSelected
        Try
            ' Refreshes the to-name from the picked code before focus moves on.
            txtToBumonName.Text = uclToBumonCode.GetBumonName
            Me.SelectNextControl(uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            ' Reports failures from the guide selection.
            UIUtil.ShowErrorMessage("部門コード（至）でポップアップガイドを選択した時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#End Region

#Region "剰余項目ファンクションキーイベント（F6:出力様式)"
    ''' <summary>
    ''' 剰余項目ファンクションキーイベント（F6:出力様式)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNikiHikakuSonnekiOutput_F6KeyDown() Handles Me.F6KeyDown
        ' Opens the print-style registration screen modally; this form waits until it closes.
        Try
            '出力様式登録・訂正画面を表示する

            Using form As frmZaiFw2PrintStyleInput = New frmZaiFw2PrintStyleInput

                ' The Using block disposes the dialog as soon as ShowDialog returns.
                FormController.Instance.ShowDialog(form, Me, Nothing)

            End Using
        Catch ex As Exception
            ' Errors while opening or running the style dialog are reported here and do not close
            ' this form.
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
#Region "剰余項目ファンクションキーイベント（F9:印刷)"
    ''' <summary>
    ''' 剰余項目ファンクションキーイベント（F9:印刷)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNikiHikakuSonnekiOutput_F9KeyDown() Handles Me.F9KeyDown

        ' Printing runs only when the framework validation succeeds and IsValidInputData returns
        ' False, meaning it found no error; AndAlso skips the custom checks if Validate fails.
        Try
            '入力データがある場合、印刷指示を行う
            If Me.Validate = True AndAlso Me.IsValidInputData() = False Then

                ''★↓2010/03/18仕掛融合対応
                If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                    ' Runs only when the first basic-info row enables project management, so that
                    ' row must exist; the call's result is not used, and printing continues either
                    ' way.
                    Call Me.IsProjectCalcErr(Me.uclToOutputMonth.GetTsukisu(), _
                                             "1", _
                                             False)
                End If
                ''★↑2010/03/18仕掛融合対応

                Me.Refresh()

                '印刷指示データ取得
                Dim insatsuShijiData As ZaiBmNikiHikakuSonnekiInputData = Me.GetInsatsuShijiData

                '配賦計算処理呼び出し
                Me.CallSetBumonHaifugaku(insatsuShijiData.KessanShiwake.ToString)

                ' The allocation step has already closed its own progress display, so a fresh one
                ' is shown for report-data creation.
                ShowProgress()

                Dim resultData As New ZaiBmNikiHikakuSonnekiOutputResultData
                Dim ZaiBmNikiHikakuSonnekiOutputCreateLogicGW As New ZaiBmNikiHikakuSonnekiOutputCreateLogicGW

                '帳票の印刷データ作成
                resultData = ZaiBmNikiHikakuSonnekiOutputCreateLogicGW.CreateReportData(UserContext, insatsuShijiData)

                ' Closed here on the normal path and again in Finally, so CloseProgress runs twice
                ' on every successful print.
                CloseProgress()

                ' When the gateway reports no output rows, a message is shown and the method
                ' returns; Finally still closes the progress display.
                If resultData.OutputDataFlg = False Then
                    UIUtil.ShowMessage(UserContext, ErrOutputNoData, "", "", "", "", "", "")
                    Return
                End If
                ' Wraps the result for the report engine under the edit-control name, with Nothing
                ' as the second argument.
                Dim PrintInfo As New PrintShijiDataInfo
                PrintInfo.Add("ZaiBmNikiHikakuSonnekiOutputEditControl", Nothing, resultData)

                ' Starts the report from the wrapped data; nothing in this form runs after it.
                Me.ReportStartCallingAuto(PrintInfo)

            End If
        Catch ex As Exception
            ' Any failure from validation through report start lands here, including a Nothing
            ' m_BasicInfoData left by a failed Load.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Guarantees the progress display is closed after an exception or the early no-data
            ' return.
            CloseProgress()
        End Try
    End Sub
#End Region

#Region "剰余項目ファンクションキーイベント（F12:終了)"
    ''' <summary>
    ''' 剰余項目ファンクションキーイベント（F12:終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNikiHikakuSonnekiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form, unlike SF12.
            Me.CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "終了要求キーイベント"
#Region "終了要求キーイベント（SF2:案内前進)"
    ''' <summary>
    ''' 終了要求キーイベント（SF2:案内前進)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNikiHikakuSonnekiOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' The flag is set only by EnabledFunction_Guide, so the key does nothing unless a
            ' guide-capable field currently has focus.
            If uclFunction.SF2Enabled = False Then
                Exit Sub
            End If
            ' Both editor types accept PageScroll; True pages forward, and any other active
            ' control is ignored.
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(True)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                ' The month editor pages forward the same way as the department editor.
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "終了要求キーイベント（SF3:案内後退)"
    ''' <summary>
    ''' 終了要求キーイベント（SF3:案内後退)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNikiHikakuSonnekiOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            ' Same guard as SF2, driven by the same Enter/Leave toggling.
            If uclFunction.SF3Enabled = False Then
                Exit Sub
            End If
            If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
                ' False pages the guide backward, the mirror of the SF2 handler.
                CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(False)
            ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region "終了要求キーイベント（SF12:全終了)"
    ''' <summary>
    ''' 終了要求キーイベント（SF12:全終了)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmNikiHikakuSonnekiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Asks the form controller to close every open form, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
#End Region
#Region "内部処理"
#Region "文字の入力モード（ガイド前進後退キー表示・使用可否）"
    ''' <summary>
    ''' 終了要求キーを有効化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EnabledFunction_Guide()
        '終了要求キーのSF2・SF3キーの文言とEnabledを設定
        If IsNothing(uclFunction) = False Then
            ' Label and Enabled are set together so the shown key text always matches whether the
            ' key responds.
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF2Enabled = True

            uclFunction.SF3KeyText = "案内後退"
            uclFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 終了要求キーを無効化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisabledFunction_Guide()
        '終了要求キーのSF2・SF3キーの文言とEnabledを設定
        If IsNothing(uclFunction) = False Then
            ' Blanking the text hides the key labels while the SF2/SF3 handlers ignore the keys.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False

            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        End If
    End Sub

#End Region

    ''' <summary>
    ''' 入力済みの入力データの相関チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidInputData() As Boolean
        '入力エラー制御
        uclFromOutputMonth.ClearError()
        ' Error marks from a previous attempt are cleared first so only the field failing this run
        ' is highlighted.
        uclToOutputMonth.ClearError()
        uclFromBumonCode.ClearError()
        uclToBumonCode.ClearError()
        '出力月　
        If uclFromOutputMonth.Value Is Nothing Then
            '自の入力がない場合
            uclFromOutputMonth.SetError()
            ' Returning True signals an error: callers read True as failed, and the first failing
            ' check wins, moving focus to its field.
            UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return True
        Else
            If uclToOutputMonth.Value Is Nothing Then
                '至の入力がない場合
                uclToOutputMonth.SetError()
                UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
                ' Focus goes to the to-month so the user can fill it in straight away.
                uclToOutputMonth.Focus()
                Return True
            Else
                '月が逆転している場合
                If uclToOutputMonth.GetTsukisu < uclFromOutputMonth.GetTsukisu Then
                    ' Compares month counts: a from-month of 5 and a to-month of 3 give 3 < 5, so
                    ' the reversed range is rejected; equal counts pass.
                    uclToOutputMonth.SetError()
                    UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
                    uclToOutputMonth.Focus()
                    Return True
                End If
            End If
        End If

        '部門コード（自）の入力がなし、部門コード（至）の入力あり
        If uclFromBumonCode.Text.Equals(String.Empty) AndAlso (Not uclToBumonCode.Text.Equals(String.Empty)) Then
            '自がnullの場合「部門コードの入力エラー」に設定
            uclFromBumonCode.SetError()
            ' A to-code without a from-code is rejected because the range has no starting point.
            UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
            uclFromBumonCode.Focus()
            Return True
        End If

        '入力ありの場合内部IDを取得
        If (Not uclFromBumonCode.Text.Equals(String.Empty)) Then
            '内部IDを取得
            If uclFromBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                '自の内部IDが取得できない場合「部門マスタデータなしエラー」に設定
                uclFromBumonCode.SetError()
                '内部IDがない場合部門コードマスタが存在しない為エラーメッセージ  
                UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
                ' A from-code whose lookup returns the -1 marker has no master record, and the
                ' same department-code message is used.
                uclFromBumonCode.Focus()
                Return True
            End If
        End If

        '自の入力はあるが至が未入力の場合
        If (Not uclFromBumonCode.Text.Equals(String.Empty)) AndAlso uclToBumonCode.Text.Equals(String.Empty) Then
            '至がnullの場合「部門コードの入力エラー」に設定
            uclToBumonCode.SetError()
            ' After the from-code is known to exist, an empty to-code is rejected; both blank is
            ' allowed and means no department range.
            UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
            uclToBumonCode.Focus()
            Return True
        End If

        '至の入力ありの場合内部IDを取得
        If (Not uclToBumonCode.Text.Equals(String.Empty)) Then
            If uclToBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                '至の内部IDが取得できない場合「部門マスタデータなしエラー」に設定
                uclToBumonCode.SetError()
                ''内部IDがない場合部門コードマスタが存在しない為エラーメッセージ  
                UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
                ' The to-code is checked against the master only after the presence checks above
                ' have passed.
                uclToBumonCode.Focus()
                Return True
            End If
        End If
        '至が自以上
        '部門コード（至）＞＝部門コード（自）
        If String.Compare(uclToBumonCode.Text, uclFromBumonCode.Text) < 0 Then
            ' The codes are compared as text, not numbers: a to-code of 100 and a from-code of 20
            ' give a negative result and are rejected, while two empty codes compare equal and
            ' pass.
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
            uclToBumonCode.Focus()
            Return True
        End If

        ' Reaching this line means every check passed, which F9 reads as valid input.
        Return False
    End Function

    ''' <summary>
    ''' 印刷指示データ取得
    ''' </summary>
    ''' <returns>印刷指示データ</returns>
    ''' <remarks></remarks>
    Private Function GetInsatsuShijiData() As ZaiBmNikiHikakuSonnekiInputData
        ' Built fresh on each F9 press, so nothing from an earlier print run carries over.
        Dim insatsuShijiData As New ZaiBmNikiHikakuSonnekiInputData

        '出力月(自)
        insatsuShijiData.TsukisuFrom = uclFromOutputMonth.GetTsukisu
        '出力月(至)
        insatsuShijiData.TsukisuTo = uclToOutputMonth.GetTsukisu

        '決算仕訳
        If (optKessanShiwake0.Checked = True) Then
            '含む
            insatsuShijiData.KessanShiwake = Fukumu
        Else
            '含まない
            insatsuShijiData.KessanShiwake = Fukumanai
        End If

        '金額単位区分
        If (optKingakuTanni0.Checked = True) Then
            ' The first unit button selects yen; any other state selects thousands of yen.
            insatsuShijiData.Tanni = Yen
        Else
            ' Thousand-yen is the fallback whenever the first unit button is not checked.
            insatsuShijiData.Tanni = SenYen
        End If

        '配賦額設定
        If (optHaifugakuSettei0.Checked = True) Then
            '含む
            insatsuShijiData.HaifuGakuSettei = HaifugakuFukumu
        Else
            '含まない
            insatsuShijiData.HaifuGakuSettei = HaifugakuFukumanai
        End If

        '部門範囲区分
        If (optBumonHanniSelect0.Checked = True) Then
            ' If neither range button is checked, BumonKbn is left as the new object set it.
            insatsuShijiData.BumonKbn = BumonHanniBumon
        ElseIf (optBumonHanniSelect1.Checked = True) Then
            ' The aggregation range maps to 2, department to 1.
            insatsuShijiData.BumonKbn = BumonHanniNinniShukei
        End If

        '自部門コード
        If uclFromBumonCode.Text.Trim.Equals(String.Empty) Then
            ' Whitespace-only text is stored as String.Empty here, although the validation above
            ' compared the untrimmed text.
            insatsuShijiData.FromBumonCode = String.Empty
        Else
            ' Untrimmed text is stored when something other than spaces is present.
            insatsuShijiData.FromBumonCode = uclFromBumonCode.Text
        End If

        '至部門コード
        If uclToBumonCode.Text.Trim.Equals(String.Empty) Then
            ' The to-code follows the same trimming rule as the from-code.
            insatsuShijiData.ToBumonCode = String.Empty
        Else
            insatsuShijiData.ToBumonCode = uclToBumonCode.Text
        End If

        ' The caller turns KessanShiwake from this object into the string for the allocation call:
        ' 1 becomes "1" and 0 becomes "0".
        Return insatsuShijiData
    End Function

    ''' <summary>
    ''' 配賦計算処理呼び出し
    ''' </summary>
    ''' <param name="kessanUmuKbn">決算仕訳(1:含む, 0:含まない)</param>
    ''' <remarks></remarks>
    Private Sub CallSetBumonHaifugaku(ByVal kessanUmuKbn As String)

        ' Shows the allocation-specific title and message while the gateway call blocks.
        ShowProgress(HaifugakuTitle, HaifugakuMessage)
        ' A new gateway instance is created for each call.
        Dim gw As New ZaiFw2SetBumonHaifugakuLogicGW
        '配賦計算処理を呼び出す
        gw.SetBumonHaifugaku(UserContext, 1, CInt(uclToOutputMonth.Value), kessanUmuKbn)
        ' Not inside a Finally, so if the gateway throws this line is skipped, and the progress
        ' display stays open until the F9 handler's Finally closes it.
        CloseProgress()
    End Sub
#End Region
End Class
