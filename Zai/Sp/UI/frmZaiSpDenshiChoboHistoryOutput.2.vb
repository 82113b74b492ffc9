' Drives a print-instruction form that turns on-screen selections into up to two PDF reports, a
' history report and a master report. Load fetches the basic-info and account data into fields
' that F9 and GetShiwakeInputKaishiTsuki read later, and FormClosed disposes them. The
' option-button handlers enable or disable input panels and push a KiKbn into both month controls.
' The key-exit handlers copy a From value into an empty To field. F9 validates the form, builds a
' ZaiSpDenshiChoboInputData from the controls, asks the service gateway for result data, and
' queues only the reports that were both requested and have data.
Imports System.Windows.Forms

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Partial Public Class frmZaiSpDenshiChoboHistoryOutput
    Inherits frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Gives the same KiKbn that optOutputKbn_CheckedChanged pushes into both month controls:
    ''' Yokuki when optOutputKbn1 is checked.
    ''' </summary>
    Private ReadOnly Property GetKiKbn As KiKbn
        Get
            ' Toki is returned whenever optOutputKbn1 is not checked, including when neither
            ' option is checked.
            If optOutputKbn1.Checked = False Then
                Return KiKbn.Toki
            Else
                Return KiKbn.Yokuki
            End If
        End Get
    End Property

    Private ReadOnly Property GetShiwakeInputKaishiTsuki As Integer
        Get
            ' Reads row 0 of the basic-info table, so it only works between Load, which fills
            ' basicInfoData, and FormClosed, which sets it to Nothing.
            Return basicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki
        End Get
    End Property

#Region "Load処理(frmZaiSpDenshiChoboHistoryOutput_Load)"
    ''' <summary>
    ''' 画面Load処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpDenshiChoboHistoryOutput_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Try
            'DBデータの取得
            basicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(Me.UserContext)
            kanjoKamokuData = New ZaiFwKanjoKamokuLogicGW().GetKanjoKamoku(Me.UserContext)

            '印刷指示ユーザーコントロール初期化
            ReportListSheet(1, ColumnShurui.Zasshi) = 0

            '補助科目を使用しない地方公共団体の場合は「無し」を選択
            If kanjoKamokuData.M_ZaiKanjoKamoku.Select("HojoShiyoKbn=1").Length = 0 Then
                optHojoKamoku0.Checked = True
            End If

            If basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn = False Then
                '部門を使用しない(マスタの使用区分による)
                optBumon0.Checked = True
            End If
            If basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn = False Then
                '予算科目を使用しない(マスタの使用区分による)
                optProject0.Checked = True
            End If

            '履歴 操作者コンボセット
            SetCombo_SerchUserID()

        Catch ex As Exception
            ' An exception here is reported, but the form still opens with whatever defaults were
            ' set before the failure.
            ShowErrorMessage("画面読込時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "Closed処理(frmZaiSpDenshiChoboHistoryOutput_FormClosed)"
    ''' <summary>
    ''' 画面Closed処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSpDenshiChoboHistoryOutput_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            'DBデータの解放
            If basicInfoData IsNot Nothing Then
                basicInfoData.Dispose()
            End If
            If kanjoKamokuData IsNot Nothing Then
                kanjoKamokuData.Dispose()
            End If

            ' The fields are cleared after disposal so that no later code can reach the disposed
            ' data sets through them.
            basicInfoData = Nothing
            kanjoKamokuData = Nothing

        Catch ex As Exception
            ShowErrorMessage("画面終了時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "F9:出力開始ボタン押下(frmZaiSpDenshiChoboHistoryOutput_F9KeyDown)"
    Private Sub frmZaiSpDenshiChoboHistoryOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            '全てのコントロールでエンターイベントを発生させる
            If Not Me.Validate Then
                Exit Sub
            End If
            ' Progress is shown before IsValidForm runs. The Finally block closes it on every
            ' later exit, including the early return on failed checks and any exception.
            ShowProgress()
            'チェック
            If Not IsValidForm() Then
                Exit Sub
            End If

            '出力内容の指定
            Dim shiwakeSyuturyokuIndex As Integer = ReportListSheet(0, ColumnShurui.Zasshi)
            ' A value of 0 in the Zasshi column means the report is not requested. Load writes 0
            ' into the master row, so master output stays off unless the user changes it.
            Dim masterSyuturyokuIndex As Integer = ReportListSheet(1, ColumnShurui.Zasshi)

            '入力データの構成
            Dim inputData As ZaiSpDenshiChoboInputData = New ZaiSpDenshiChoboInputData()
            With inputData
                ' The mapping is inverted against the button index: optOutputKbn0 gives "1" and
                ' optOutputKbn1 gives "0". The string is later turned back into an integer for the
                ' date conversion.
                .outputKbn = If(optOutputKbn0.Checked, "1", "0")                                      '操作区分

                '出力月、出力月(自)
                .outputMonthFrom = NullReplace.NInt(uclFromOutputMonth.Value)
                '出力月、出力月(至)
                .outputMonthTo = NullReplace.NInt(uclToOutputMonth.Value)              '出力月(至)

                ' optKessanShiwake0 maps to 1 and anything else maps to 0.
                .outKessanKbn = If(optKessanShiwake0.Checked, 1, 0)       '出力範囲

                If optRangeAll.Checked Then
                    '全て
                    .SerialNumberFrom = 0
                    ' From and To both set to 0 mean no serial-number range; the typed numbers are
                    ' ignored even if present.
                    .SerialNumberTo = 0
                Else
                    '一連番号、一連番号(自)
                    .SerialNumberFrom = NullReplace.NInt(txtFromSerialNumber.DBValue)
                    '一連番号、一連番号(至)
                    .SerialNumberTo = NullReplace.NInt(txtToSerialNumber.DBValue)
                End If

                .SortOrder = If(optSortOrder1.Checked, 1, 0)              '出力順

                If optDoNotSearchHistory.Checked Then
                    '検索しない
                    .opeDataFrom = DateTime.MinValue              '登録操作日(自)
                    ' DateTime.MinValue for both dates, together with an empty user ID, is the "no
                    ' history filter" value.
                    .opeDataTo = DateTime.MinValue                '登録操作日(至)
                    .opeUserID = String.Empty                            '登録操作者(値)
                Else
                    '登録操作日(自)
                    .opeDataFrom = txtFromSearchDate.Value
                    '登録操作日(至)
                    .opeDataTo = txtToSearchDate.Value
                    '登録操作者(値)
                    .opeUserID = If(cboSearchUserID.SelectedIndex <= 0, String.Empty, NullReplace.NStr(cboSearchUserID.SelectedItem.Content))
                End If
                ' The date and amount fields are read only in this branch, which matches
                ' pnlOtherSearch being enabled only while optOtherSearch1 is checked.
                If optOtherSearch1.Checked Then
                    '検索指定あり

                    If txtOtherSearchFromMonth.CalculateValue = 0 Then
                        .DenpyoDateFrom = DateTime.MinValue
                        .DenpyoDateFromKessanKbn = False
                        .DenpyoDateTo = DateTime.MinValue
                        .DenpyoDateToKessanKbn = False
                    Else
                        '伝票日付(自)(会計年度)
                        '伝票日付(自)(月)
                        '伝票日付(自)(日)
                        Dim denpyoDateFrom = TsukisuCalcLogicGW.ConvertGappiToNengetsuDBLess(Me.UserContext, CInt(.outputKbn), NullReplace.NInt(txtOtherSearchFromMonth.CalculateValue), NullReplace.NInt(txtOtherSearchFromDay.CalculateValue), GetShiwakeInputKaishiTsuki)
                        .DenpyoDateFrom = denpyoDateFrom
                        ' The flag is True only for a month value of 13, and is set independently
                        ' for each bound.
                        .DenpyoDateFromKessanKbn = txtOtherSearchFromMonth.CalculateValue = 13

                        '伝票日付(至)(会計年度)
                        '伝票日付(至)(月)
                        '伝票日付(至)(日)
                        Dim denpyoDateTo = TsukisuCalcLogicGW.ConvertGappiToNengetsuDBLess(Me.UserContext, CInt(.outputKbn), NullReplace.NInt(txtOtherSearchToMonth.CalculateValue), NullReplace.NInt(txtOtherSearchToDay.CalculateValue), GetShiwakeInputKaishiTsuki)
                        .DenpyoDateTo = denpyoDateTo
                        .DenpyoDateToKessanKbn = txtOtherSearchToMonth.CalculateValue = 13
                    End If

                    '金額(自)
                    .KingakuFrom = txtOtherSearchKingakuFrom.DBValue
                    '金額(至)
                    .KingakuTo = txtOtherSearchKingakuTo.DBValue
                Else
                    '検索指定なし

                    .DenpyoDateFrom = DateTime.MinValue       '伝票日付(自)
                    .DenpyoDateFromKessanKbn = False       '伝票日付(自)
                    .DenpyoDateTo = DateTime.MinValue       '伝票日付(至)
                    .DenpyoDateToKessanKbn = False       '伝票日付(至)
                    ' DBNull.Value, not 0, marks an absent amount bound, so a real bound of 0
                    ' remains possible.
                    .KingakuFrom = DBNull.Value   '金額(自)
                    .KingakuTo = DBNull.Value     '金額(至)
                End If

                ' A report is flagged for output when its Zasshi column value is non-zero. That
                ' same value is later passed to add as the report's index.
                .IsShiwakeOutput = (Not shiwakeSyuturyokuIndex = 0) '仕訳を出力する
                .IsMasterOutput = (Not masterSyuturyokuIndex = 0)     'マスタを出力する
                ' For each name field, the option ending in 1 means the name is included in the
                ' output.
                .IsKanjoKamokuOutput = optKanjoKamoku1.Checked            '勘定科目名を出力する
                .IsHojoKamokuOutput = optHojoKamoku1.Checked             '補助科目名を出力する

                .IsBumonOutput = optBumon1.Checked                   '部門名を出力する
                .IsProjectOutput = optProject1.Checked               '予算科目名を出力する

            End With

            'OutputDataの取得
            Dim outputData As ZaiSpDenshiChoboResultData = New ZaiSpDenshiChoboOutputCreateLogicGW().CreateReportData(Me.UserContext, inputData, basicInfoData.M_ZaiBasicInfo(0).HistoryNonOutputPeriodKbn)

            Dim list As OutputInfoCollection = New OutputInfoCollection()
            With list
                '明細情報
                If inputData.IsShiwakeOutput AndAlso outputData.canOutputDenpyoData Then
                    .add(Me.UserContext, "ZaiSpDenshiChoboHistoryOutputEdit", shiwakeSyuturyokuIndex, ReportSyurui.PDF, True, Nothing, outputData)
                End If
                '元帳
                If inputData.IsMasterOutput AndAlso outputData.canOutputMasterData Then
                    .add(Me.UserContext, "ZaiSpDenshiChoboHistoryMasterOutputEdit", masterSyuturyokuIndex, ReportSyurui.PDF, True, Nothing, outputData)
                End If
            End With
            CloseProgress()
            ' A Nothing OutputInfos is taken to mean that neither report was queued, so the
            ' no-data message replaces the report start.
            If list.OutputInfos Is Nothing Then
                ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                Exit Sub
            End If
            ReportStartCalling(list)

        Catch ex As Exception
            ShowErrorMessage("F9:出力開始時に例外が発生しました。", ex)
        Finally
            CloseProgress()
        End Try

    End Sub
#End Region

    Private Sub frmZaiSpDenshiChoboHistoryOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closing raises FormClosed, which disposes the loaded data sets.
            Me.Close()
        Catch ex As Exception
            ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

#Region "SF2キー押下時処理(frmZaiSpDenshiChoboHistoryOutput_SF2KeyDown)"
    Private Sub frmZaiSpDenshiChoboHistoryOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            'SF2の押下可能チェック
            If Not Me.uclFunction.SF2Enabled Then
                Exit Sub
            End If
            '案内前進
            PageScroll_OutputMonth(True)

        Catch ex As Exception
            ShowErrorMessage("SF2:案内前進実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "SF3キー押下時処理(frmZaiSpDenshiChoboHistoryOutput_SF3KeyDown)"
    Private Sub frmZaiSpDenshiChoboHistoryOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            'SF3の押下可能チェック
            If Not Me.uclFunction.SF3Enabled Then
                Exit Sub
            End If
            '案内後退
            PageScroll_OutputMonth(False)

        Catch ex As Exception
            ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "SF12処理(frmZaiSpDenshiChoboHistoryOutput_SF12KeyDown)"
    Private Sub frmZaiSpDenshiChoboHistoryOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Unlike F12, which closes only this form, this asks FormController to close all
            ' forms.
            FormController.Instance.AllClose()
        Catch ex As Exception
            ShowErrorMessage("SF12:全終了実行時にエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

    '-----[操作区分]-----
    ''' <summary>
    ''' 操作区分
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(sender As Object, e As System.EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' CheckedChanged fires both for the button losing its check and for the one gaining
            ' it. Leaving on the unchecked sender makes the body run once per switch.
            If Not CType(sender, JalnorexRadioButton).Checked Then
                Exit Sub
            End If

            'ユーザーコントロールに伝達
            Select Case True
                ' Select Case True takes the first case whose expression is True. optOutputKbn0
                ' gives Toki and optOutputKbn1 gives Yokuki on both month controls.
                Case optOutputKbn0.Checked
                    uclFromOutputMonth.KiKbn = KiKbn.Toki         '記号区分(年月)
                    uclToOutputMonth.KiKbn = KiKbn.Toki         '記号区分(年月)

                    uclFromOutputMonth.KiKbn = KiKbn.Toki         '記号区分(出力月(自))
                    uclToOutputMonth.KiKbn = KiKbn.Toki         '記号区分(出力月(至))

                Case optOutputKbn1.Checked
                    uclFromOutputMonth.KiKbn = KiKbn.Yokuki         '記号区分(月)
                    uclToOutputMonth.KiKbn = KiKbn.Yokuki         '記号区分(月)
                    uclFromOutputMonth.KiKbn = KiKbn.Yokuki         '記号区分(出力月(自))
                    uclToOutputMonth.KiKbn = KiKbn.Yokuki         '記号区分(出力月(至))
            End Select
        Catch ex As Exception
            ShowErrorMessage("操作区分のチェックを変更時に例外が発生しました。", ex)
        End Try
    End Sub


    '-----ユーザーコントロール 処理-----
    ''' <summary>
    ''' uclFromOutputMonth の UIに入れた時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclOutputMonth_Enter(sender As System.Object, e As System.EventArgs) Handles uclFromOutputMonth.Enter, uclToOutputMonth.Enter
        Try
            'F10押下可能チェック処理(MyBase)
            SetFunctionEnabled(True)

        Catch ex As Exception
            ShowErrorMessage("出力月にフォーカスを移動時にエラーが発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' uclFromOutputMonth の UIから抜ける時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclOutputMonth_Leave(sender As System.Object, e As System.EventArgs) Handles uclFromOutputMonth.Leave, uclToOutputMonth.Leave
        Try
            'F10押下可能チェック処理(MyBase)
            SetFunctionEnabled(False)

        Catch ex As Exception
            ShowErrorMessage("出力月からフォーカスを移動時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' uclFromOutputMonth のガイドで選択時処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            '次の入力へカーソル移動する
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            ShowErrorMessage("出力月(自)のガイドで月を選択時に例外が発生しました。", ex)
        End Try
    End Sub
    ''' <summary>
    ''' uclToOutputMonth のガイドで選択時処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            '次の入力へカーソル移動する
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            ShowErrorMessage("出力月(至)のガイドで月を選択時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclFromOutputMonth_Validated(sender As System.Object, e As System.EventArgs) Handles uclFromOutputMonth.Validated
        Try
            ' Runs after validation succeeds. It passes the selected month row, True for the From
            ' side, and the form field beforeFromTsuki to SetOtherSearchDate.
            SetOtherSearchDate(uclFromOutputMonth.GetSelectRow, True, beforeFromTsuki)
        Catch ex As Exception
            ShowErrorMessage("出力月(自)の検証時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_Validated(sender As System.Object, e As System.EventArgs) Handles uclToOutputMonth.Validated
        Try
            ' Same as the From side, with False and beforeToTsuki.
            SetOtherSearchDate(uclToOutputMonth.GetSelectRow, False, beforeToTsuki)
        Catch ex As Exception
            ShowErrorMessage("出力月(至)の検証時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToOutputMonth_KeyExit(sender As System.Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            ' Pressing Down on an empty To month copies the From month. SetOtherSearchDate is then
            ' called directly so the copied value gets the same follow-up as a validated entry.
            If e.Key = ExitKeys.Down AndAlso uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.Value = uclFromOutputMonth.Value
                SetOtherSearchDate(uclToOutputMonth.GetSelectRow, False, beforeToTsuki)
            End If
        Catch ex As Exception
            ShowErrorMessage("出力月(至)からキー入力によりフォーカスを移動時に例外が発生しました。", ex)
        End Try
    End Sub

    '-----[一連番号 選択範囲]-----
    ''' <summary>
    ''' 選択範囲
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optRange_CheckedChanged(sender As Object, e As System.EventArgs) Handles optRangeAll.CheckedChanged, optRangeSerialNumber.CheckedChanged
        Try
            ' Same guard as the operation-kind handler: only the newly checked button is
            ' processed.
            If Not CType(sender, JalnorexRadioButton).Checked Then
                Exit Sub
            End If

            'ユーザーコントロールに伝達
            Select Case True
                ' When "all" is selected the serial-number panel is disabled, which matches F9
                ' sending 0/0 in that case.
                Case optRangeAll.Checked
                    '	一連番号 選択範囲を使用不可

                    pnlSerialNumberRange.Enabled = False
                Case optRangeSerialNumber.Checked
                    '一連番号 選択範囲を使用可能

                    pnlSerialNumberRange.Enabled = True
                Case Else
                    pnlSerialNumberRange.Enabled = False
            End Select

        Catch ex As Exception
            ShowErrorMessage("一連番号 選択範囲のチェックを変更時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub txtFromSerialNumber_KeyExit(sender As System.Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromSerialNumber.KeyExit
        Try
            ' Pressing Down on an empty From serial clears the To serial. SelectNextControl starts
            ' from txtToSerialNumber, so focus skips past the To field to the control after it.
            If e.Key = ExitKeys.Down AndAlso txtFromSerialNumber.Value Is Nothing Then
                txtToSerialNumber.Value = Nothing
                Me.SelectNextControl(txtToSerialNumber, True, True, True, True)
            End If

        Catch ex As Exception
            ShowErrorMessage("一連番号(自)からキー入力によりフォーカスを移動時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub txtToSerialNumber_KeyExit(sender As System.Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToSerialNumber.KeyExit
        Try
            ' Pressing Down on an empty To serial copies the From serial, so From 120 becomes a
            ' single-number range of 120 to 120.
            If e.Key = ExitKeys.Down AndAlso txtToSerialNumber.Value Is Nothing Then
                txtToSerialNumber.Value = txtFromSerialNumber.Value
            End If

        Catch ex As Exception
            ShowErrorMessage("一連番号(至)からキー入力によりフォーカスを移動時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' その他 SearchPanel 制御処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOtherSearch_CheckedChanged(sender As Object, e As EventArgs) Handles optOtherSearch0.CheckedChanged, optOtherSearch1.CheckedChanged
        Try
            ' Same single-run guard as the other option handlers.
            If Not CType(sender, JalnorexRadioButton).Checked Then
                Exit Sub
            End If

            ' The panel state follows optOtherSearch1 alone, so optOtherSearch0 disables it.
            pnlOtherSearch.Enabled = (optOtherSearch1.Checked)
        Catch ex As Exception
            ShowErrorMessage("その他 検索指定のチェックを変更時に例外が発生しました。", ex)
        End Try
    End Sub

End Class
