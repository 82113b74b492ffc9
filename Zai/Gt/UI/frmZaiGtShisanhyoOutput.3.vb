' Drives a print-instruction screen for trial-balance (試算表) and settlement-sheet (精算表) reports,
' keyed on ChohyoType. SetShisanhyoOutputData fetches the output-style data and reads the paper
' kind code from its first row. From that code it shows or hides the option panels, picks the
' report group, loads the report list, and then SetChohyoName relabels entries by industry code
' and client kind. The output-kind option buttons keep the period kind (KiKbn) of both month
' editors in step through SetKikbnOutputMonthId. SF2 and SF3 are offered only while focus is in
' one of the month editors.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiGtShisanhyoOutput
    Inherits frmZaiFwPrintShijiBase

    '帳票選択の設定で使うグループ名

    '参照する帳票クラス名
    Private Const REPORTCLASSA4OUTPUT As String = "ZaiGtHokokushikiShisanhyoA4OutputEditControl"
    ''' <summary>
    ''' Report class names used as keys into ChangeReportName, so SetChohyoName can relabel the
    ''' matching entry of the list loaded by GetReportList.
    ''' </summary>
    Private Const REPORTCLASSKANJOSHIKISHISANHYO As String = "ZaiGtKanjoshikiShisanhyoFormOutputEditControl"
    Private Const REPORTCLASSHOKOKUSHISANHYO As String = "ZaiGtHokokuShisanhyoFormOutputEditControl"
    Private Const REPORTCLASSKOJINSHISANHYO As String = "ZaiGtKojinShisanhyoFormOutputEditControl"
    Private Const REPORTCLASSKANJOSHIKISHISANHYOHAKUSHI As String = "ZaiGtKanjoshikiShisanhyoOutputEditControl"
    Private Const REPORTCLASSHOKOKUSHIKISHISANHYOHAKUSHI As String = "ZaiGtHokokushikiShisanhyoOutputEditControl"



#Region "イベント"
    ''' <summary>
    ''' SF3 pages the month editor back only when it holds focus, and is otherwise a no-op; the
    ''' Enter/Leave handlers below keep the key enabled only during that time.
    ''' </summary>
    Private Sub frmZaiGtShisanhyoOutput_SF3KeyDown() Handles Me.SF3KeyDown

        Try
            'フォーカスが年月コントロールにある場合
            If TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' SF12 closes every form through the shared form controller, not just this one.
    ''' </summary>
    Private Sub frmZaiGtShisanhyoOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            'フォームコントローラの全閉処理を呼ぶ
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' 出力月(自)にフォーカスが移った時に実行されるイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonthID_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonthID.Enter

        Try
            ' Both month editors offer the same keys, so entering either one restores the SF2/SF3
            ' captions and enables them.
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 出力月(自)からフォーカスが外れる時に実行されるイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonthID_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromOutputMonthID.Leave

        Try
            'SF2なし
            Me.uclFunction.SF2KeyText = String.Empty
            ' Clearing and disabling on Leave pairs with the Enter handlers, so SF2/SF3 are never
            ' live while focus is outside a month editor.
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 出力月(至)にフォーカスが移った時に実行されるイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonthID_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonthID.Enter

        Try
            Me.uclFunction.SF2KeyText = SF2Text
            Me.uclFunction.SF2Enabled = True
            Me.uclFunction.SF3KeyText = SF3Text
            Me.uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' 出力月(至)からフォーカスが外れる時に実行されるイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonthID_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToOutputMonthID.Leave

        Try
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF2Enabled = False
            Me.uclFunction.SF3KeyText = String.Empty
            Me.uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' Enter押下時の処理を定義します。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonthID_KeyExit(ByVal sender As Object, ByVal e As KeyExitEventArgs) Handles uclToOutputMonthID.KeyExit

        ' Only Enter with an empty "to" month acts; for example, with from = a chosen month and to
        ' left empty, pressing Enter copies that month into "to", giving a single-month range. A
        ' value already entered in "to" is never overwritten.
        Try
            'キーコードがEnter、且つ、出力月(至)の値がNothingの場合は（Nothing:ガイドから選択した場合）
            If e.Key = ExitKeys.ReturnButton AndAlso uclToOutputMonthID.Value Is Nothing Then
                '出力月(自)に入力された値を出力月(至)にセットする
                uclToOutputMonthID.Value = uclFromOutputMonthID.Value
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("Enter押下時の処理でエラーが発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' ガイド内でデータが選択された時に実行されるイベントです。
    ''' </summary>
    ''' <param name="selectData">選択データ</param>
    ''' <remarks></remarks>
    Private Sub Guide_GuideSelected(ByVal selectData As System.Data.DataSet) Handles uclFromOutputMonthID.GuideSelected, uclToOutputMonthID.GuideSelected

        ' Moves forward through tab stops, including nested controls, and wraps past the last
        ' control to the first, so a guide pick behaves like confirming the field.
        Try
            'ガイド内でデータが選択された時に、次のコントロールへフォーカスを移す
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド内データ選択時に例外が発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' 出力月コントロールの出力区分変更時に呼ばれるイベントです。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged, optOutputKbn2.CheckedChanged, optOutputKbn3.CheckedChanged, optEigyoOutputKbn0.CheckedChanged, optEigyoOutputKbn1.CheckedChanged
        ' All six option buttons share this handler, so KiKbn is recomputed whichever button
        ' changes, including the one being unchecked.
        Try
            '各出力年月コントロールに対し、以下を設定する
            Call SetKikbnOutputMonthId()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分変更時の処理中に例外が発生しました。", ex)
        End Try


    End Sub
    ''' <summary>
    ''' Acts only while optExcel is shown, which SetVisible allows for paper code "1" alone. For a
    ''' settlement sheet, Excel output hides the "to" month and its labels, so only one month is
    ''' given. For a trial balance, it forces the second cumulative option and locks that panel.
    ''' </summary>
    Private Sub optExcel_CheckedChanged(sender As Object, e As EventArgs) Handles optExcel.CheckedChanged
        Try
            If optExcel.Visible Then
                If (ChohyoType = ShisanSeisanKubun.SeisanHyo) Then
                    If optExcel.Checked Then
                        lblFromTo.Visible = False
                        Me.uclToOutputMonthID.Visible = False
                        Me.lblToOutputMonth.Visible = False
                    Else
                        lblFromTo.Visible = True
                        Me.uclToOutputMonthID.Visible = True
                        Me.lblToOutputMonth.Visible = True
                    End If
                ElseIf ChohyoType = ShisanSeisanKubun.ShisanHyo Then
                    If optExcel.Checked Then
                        optRuisekiOutput1.Checked = True
                        pnlRuisekiOutput.Enabled = False
                    Else
                        pnlRuisekiOutput.Enabled = True
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("Excel区分変更時の処理中に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "独自メソッド"
    ''' <summary>
    ''' The regular output-kind panel is checked first, so if both panels were enabled it would win.
    ''' Options 1 and 2 both map to NendoKessan. If the matching panel has no checked option, or
    ''' neither panel is enabled, the editors keep their previous KiKbn.
    ''' </summary>
    Private Sub SetKikbnOutputMonthId()
        If Me.pnlOutputKbn.Enabled Then
            If Me.optOutputKbn0.Checked = True Then
                Me.uclToOutputMonthID.KiKbn = ZaiFwConst.KiKbn.TouyonenEigyonenKobetu
                Me.uclFromOutputMonthID.KiKbn = ZaiFwConst.KiKbn.TouyonenEigyonenKobetu
            ElseIf Me.optOutputKbn3.Checked = True Then
                Me.uclToOutputMonthID.KiKbn = ZaiFwConst.KiKbn.KessanKi
                Me.uclFromOutputMonthID.KiKbn = ZaiFwConst.KiKbn.KessanKi
            ElseIf Me.optOutputKbn1.Checked = True Then
                Me.uclToOutputMonthID.KiKbn = ZaiFwConst.KiKbn.NendoKessan
                Me.uclFromOutputMonthID.KiKbn = ZaiFwConst.KiKbn.NendoKessan
            ElseIf Me.optOutputKbn2.Checked = True Then
                Me.uclToOutputMonthID.KiKbn = ZaiFwConst.KiKbn.NendoKessan
                Me.uclFromOutputMonthID.KiKbn = ZaiFwConst.KiKbn.NendoKessan
            End If
        ElseIf Me.pnlEigyoOutputKbn.Enabled Then
            If Me.optEigyoOutputKbn0.Checked = True Then
                Me.uclToOutputMonthID.KiKbn = ZaiFwConst.KiKbn.TouyonenEigyonenKobetu
                Me.uclFromOutputMonthID.KiKbn = ZaiFwConst.KiKbn.TouyonenEigyonenKobetu
            ElseIf Me.optEigyoOutputKbn1.Checked = True Then
                Me.uclToOutputMonthID.KiKbn = ZaiFwConst.KiKbn.KessanKi
                Me.uclFromOutputMonthID.KiKbn = ZaiFwConst.KiKbn.KessanKi
            End If
        End If
    End Sub

    ''' <summary>
    ''' Call order matters here. The fetched data is stored in ResultData before being read back.
    ''' SetRuisekiVisible runs before SetVisible, and group(0) is set before GetReportList.
    ''' SetChohyoName runs last because it renames entries of the list just loaded.
    ''' </summary>
    Private Sub SetShisanhyoOutputData()

        Dim dataSet As ZaiGtShisanhyoOutputResultData

        '試算表印刷処理の呼び出し↓
        ''参照するサービスのインスタンスを生成します。
        Dim logicGw As New ZaiGtShisanhyoOutputBusinessLogicGW

        ''試算表印刷のデータを取得するサービスを呼び出し、データを取得します。
        dataSet = logicGw.GetData(Me.UserContext)
        Me.ResultData = dataSet
        '試算表印刷処理の呼び出し↑
        Dim paperKbnNumber As String
        ' Only the first output-style row is read, so the data must hold at least one row. The
        ' code is compared with literal-first Equals, so an unset code matches no branch and
        ' group(0) keeps its prior value.
        paperKbnNumber = ResultData.OutputStyle.M_ZaiOutputStyle(0).ShisanhyoPaperKbn

        ' Cumulative-output visibility depends only on the paper code and ChohyoType, not on the
        ' panels that SetVisible sets next.
        SetRuisekiVisible(paperKbnNumber)
        '報告式印刷の場合
        If "4".Equals(paperKbnNumber) Then
            ' Codes 4, 5 and 6 are form layouts. They show only the form panel and the regular
            ' output-kind panel, and differ just in the report group selected.
            SetVisible(False, False, True, False, False, True, False)
            group(0) = "GtHokokuShisanhyoForm"
        ElseIf "5".Equals(paperKbnNumber) Then
            SetVisible(False, False, True, False, False, True, False)
            group(0) = "GtKanjoshikiShisanhyoForm"
        ElseIf "6".Equals(paperKbnNumber) Then
            SetVisible(False, False, True, False, False, True, False)
            group(0) = "GtKojinShisanhyoForm"
        ElseIf "1".Equals(paperKbnNumber) Then
            ' Codes 1 and 2 are blank-paper layouts. Only code 1 also shows the Excel option,
            ' which is what enables the behaviour in optExcel_CheckedChanged.
            SetVisible(False, True, False, False, False, True, True)
            group(0) = "GtHokokushikiShisanhyo"
        ElseIf "2".Equals(paperKbnNumber) Then
            SetVisible(False, True, False, False, False, True, False)
            group(0) = "GtKanjoshikiShisanhyo"
        ElseIf "3".Equals(paperKbnNumber) Then
            SetVisible(True, False, False, False, False, True, False)
            group(0) = "GtHokokushikiShisanhyoA4"
        ElseIf "7".Equals(paperKbnNumber) Then
            ' Code 7 depends on report kind. A trial balance shows the Eigyo panels in place of
            ' the regular output-kind panel, so SetKikbnOutputMonthId reads the Eigyo options. A
            ' settlement sheet reuses the blank-paper report-form layout and hides the breakdown
            ' option.
            If ChohyoType = ShisanSeisanKubun.ShisanHyo Then
                SetVisible(False, False, False, True, True, False, False)
            ElseIf ChohyoType = ShisanSeisanKubun.SeisanHyo Then
                SetVisible(False, True, False, False, False, True, False)
                SetVisibleUchiwakeSho(False)
            End If
            If ChohyoType = ShisanSeisanKubun.ShisanHyo Then
                'フォームが白紙の場合はposのグループをセットする
                group(0) = "GtEigyoShushihyo"
            ElseIf ChohyoType = ShisanSeisanKubun.SeisanHyo Then
                group(0) = "GtHokokushikiShisanhyo"
            End If


        End If
        'グループを設定する
        Me.GetReportList(group)
        ' Renaming happens after the list is built. In the settlement branch, the Replace reads
        ' the current name back, so calling this again leaves an already converted name unchanged.
        SetChohyoName(paperKbnNumber)
    End Sub

    Private Sub SetChohyoName(paperKbnNumber As String)
        Dim logicGw As New ZaiFwBasicInfoLogicGW
        ' Only the first basic-info row is used. GyoshuKbn "1" and "2" select the medical and
        ' construction label sets, and Komonsaki.Kubun 0 or 1 chooses the corporate or personal
        ' label.
        Dim dataSet As ZaiBasicInfoData = logicGw.GetBasicInfoData(Me.UserContext)
        Dim record As ZaiBasicInfoData.M_ZaiBasicInfoRow = dataSet.M_ZaiBasicInfo(0)

        ' Trial-balance names are changed only for the medical and construction cases; every other
        ' combination keeps the default report name.
        If ChohyoType = ShisanSeisanKubun.ShisanHyo Then
            If record.GyoshuKbn.Equals("1") Then
                'アプリ情報は医療用
                If Me.UserContext.Komonsaki.Kubun = 0 Then
                    If "4".Equals(paperKbnNumber) Then
                        '法人
                        Me.ChangeReportName(REPORTCLASSHOKOKUSHISANHYO) = "医業用法人試算表(フォーム)"
                    End If
                ElseIf Me.UserContext.Komonsaki.Kubun = 1 Then
                    If "6".Equals(paperKbnNumber) Then
                        '個人
                        Me.ChangeReportName(REPORTCLASSKOJINSHISANHYO) = "医業用個人試算表(フォーム)"
                    End If
                End If
            ElseIf record.GyoshuKbn.Equals("2") Then
                'アプリ情報は建設用
                If "4".Equals(paperKbnNumber) Then
                    Me.ChangeReportName(REPORTCLASSHOKOKUSHISANHYO) = "建設業用試算表(フォーム)"
                End If
            End If
        ElseIf ChohyoType = ShisanSeisanKubun.SeisanHyo Then
            If "4".Equals(paperKbnNumber) Then
                '報告式
                Me.ChangeReportName(REPORTCLASSHOKOKUSHISANHYO) = ChangeReportName(REPORTCLASSHOKOKUSHISANHYO).Replace("試算表", "精算表")
            ElseIf "5".Equals(paperKbnNumber) Then
                '勘定式
                Me.ChangeReportName(REPORTCLASSKANJOSHIKISHISANHYO) = ChangeReportName(REPORTCLASSKANJOSHIKISHISANHYO).Replace("試算表", "精算表")
            ElseIf "6".Equals(paperKbnNumber) Then
                '個人
                Me.ChangeReportName(REPORTCLASSKOJINSHISANHYO) = ChangeReportName(REPORTCLASSKOJINSHISANHYO).Replace("試算表", "精算表")
            ElseIf "1".Equals(paperKbnNumber) Then
                '報告式（白紙）
                Me.ChangeReportName(REPORTCLASSHOKOKUSHIKISHISANHYOHAKUSHI) = ChangeReportName(REPORTCLASSHOKOKUSHIKISHISANHYOHAKUSHI).Replace("試算表", "精算表")
            ElseIf "2".Equals(paperKbnNumber) Then
                '勘定式（白紙）
                Me.ChangeReportName(REPORTCLASSKANJOSHIKISHISANHYOHAKUSHI) = ChangeReportName(REPORTCLASSKANJOSHIKISHISANHYOHAKUSHI).Replace("試算表", "精算表")
            ElseIf "3".Equals(paperKbnNumber) Then
                '報告式A4
                Me.ChangeReportName(REPORTCLASSA4OUTPUT) = ChangeReportName(REPORTCLASSA4OUTPUT).Replace("試算表", "精算表")
            ElseIf "7".Equals(paperKbnNumber) Then
                '報告式（白紙）
                Me.ChangeReportName(REPORTCLASSHOKOKUSHIKISHISANHYOHAKUSHI) = ChangeReportName(REPORTCLASSHOKOKUSHIKISHISANHYOHAKUSHI).Replace("試算表", "精算表")
            End If
            ' These overrides run after the generic 試算表→精算表 substitution above, so they replace
            ' it. For example, code "4" with GyoshuKbn "2" first becomes the substituted name and
            ' then ends as "建設業用精算表(フォーム)".
            If record.GyoshuKbn.Equals("0") Then
                ' Code 7 for a personal client in the general industry relabels the personal
                ' report class, although group(0) for code 7 was set to the blank-paper
                ' report-form group.
                If Me.UserContext.Komonsaki.Kubun = 1 AndAlso "7".Equals(paperKbnNumber) Then
                    '個人
                    Me.ChangeReportName(REPORTCLASSKOJINSHISANHYO) = "報告式精算表(白紙)"
                End If
            ElseIf record.GyoshuKbn.Equals("1") Then
                'アプリ情報は医療用
                If Me.UserContext.Komonsaki.Kubun = 0 Then
                    If "4".Equals(paperKbnNumber) Then
                        '法人
                        Me.ChangeReportName(REPORTCLASSHOKOKUSHISANHYO) = "医業用法人精算表(フォーム)"
                    End If
                ElseIf Me.UserContext.Komonsaki.Kubun = 1 Then
                    If "6".Equals(paperKbnNumber) Then
                        '個人
                        Me.ChangeReportName(REPORTCLASSKOJINSHISANHYO) = "医業用個人精算表(フォーム)"
                    ElseIf "7".Equals(paperKbnNumber) Then
                        '個人
                        Me.ChangeReportName(REPORTCLASSKOJINSHISANHYO) = "報告式精算表(白紙)"
                    End If
                End If
            ElseIf record.GyoshuKbn.Equals("2") Then
                'アプリ情報は建設用
                If "4".Equals(paperKbnNumber) Then
                    Me.ChangeReportName(REPORTCLASSHOKOKUSHISANHYO) = "建設業用精算表(フォーム)"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each panel's Visible and Enabled are set to the same flag, except that the regular
    ''' output-kind panel is enabled before it is made visible. Enabled matters because
    ''' SetKikbnOutputMonthId chooses its source panel by Enabled, not by Visible.
    ''' </summary>
    Private Sub SetVisible(ByVal isA4Visible As Boolean, _
                           ByVal isHakushiVisible As Boolean, _
                           ByVal isFormVisible As Boolean, _
                           ByVal isEigyoVisible As Boolean, _
                           ByVal isEigyoKikbnVisible As Boolean, _
                           ByVal isKikbnVisible As Boolean, _
                           ByVal isExcelVisible As Boolean)
        Me.pnlA4.Visible = isA4Visible
        Me.pnlA4.Enabled = isA4Visible
        Me.pnlHakushi.Visible = isHakushiVisible
        Me.pnlHakushi.Enabled = isHakushiVisible

        Me.pnlForm.Visible = isFormVisible
        Me.pnlForm.Enabled = isFormVisible

        Me.pnlEigyo.Visible = isEigyoVisible
        Me.pnlEigyo.Enabled = isEigyoVisible
        Me.pnlEigyoOutputKbn.Visible = isEigyoKikbnVisible
        Me.pnlEigyoOutputKbn.Enabled = isEigyoKikbnVisible

        Me.pnlOutputKbn.Enabled = isKikbnVisible
        Me.pnlOutputKbn.Visible = isKikbnVisible

        ' optExcel_CheckedChanged tests optExcel.Visible, so hiding it here also switches off that
        ' handler's layout changes.
        Me.optExcel.Visible = isExcelVisible
        Me.optExcel.Enabled = isExcelVisible
    End Sub

    ''' <summary>
    ''' Code 7 only hides the cumulative panel and leaves its checked option and enabled state as
    ''' they were.
    ''' </summary>
    Private Sub SetRuisekiVisible(paperKbn As String)
        If "7".Equals(paperKbn) Then
            Me.pnlRuisekiOutput.Visible = False
        Else
            ' A settlement sheet always uses the first cumulative option. The panel is hidden but
            ' left enabled, so the choice is fixed without being editable.
            If ChohyoType = ShisanSeisanKubun.SeisanHyo Then
                optRuisekiOutput0.Checked = True
                pnlRuisekiOutput.Visible = False
                pnlRuisekiOutput.Enabled = True
            ElseIf ChohyoType = ShisanSeisanKubun.ShisanHyo Then
                ' For a trial balance the panel is shown and re-enabled. While Excel is checked,
                ' optExcel_CheckedChanged can disable it again.
                pnlRuisekiOutput.Visible = True
                pnlRuisekiOutput.Enabled = True
            End If
        End If
    End Sub
#End Region

End Class
