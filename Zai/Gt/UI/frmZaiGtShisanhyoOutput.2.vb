' Runs an output screen for two report kinds, ShisanHyo and SeisanHyo, and turns function keys
' into actions on it. On load it reads the basic-info data into m_BasicInfoData. It picks
' ChohyoType from the parent form and the data holder, sets the window title, and loads output
' data and month IDs. F6 opens the style-registration dialog, reloads that data in the same order,
' and adjusts the period controls. F9 validates, confirms an unknown tax rate, then picks a
' report-building gateway by group(0). It walks the result through the same chain of confirmations
' and passes it to ReportStartCallingAuto. F12 closes the form and SF2 scrolls the focused month
' editor.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ka.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway
Imports GrapeCity.Win.WorkBook
Imports Jalnorex.Ixvorio.Framework.UI.Controls
Imports Jalnorex.Ixvorio.Framework.Library.CSV

Partial Public Class frmZaiGtShisanhyoOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase
    Friend Property ResultData() As Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtShisanhyoOutputResultData
        Get
            ' F6 and F9 both read OutputStyle.M_ZaiOutputStyle(0) through this property, so
            ' shisanhyoResultData must hold a result with at least one style row before either key
            ' is used, or the indexing throws and the handler's Catch shows its error message.
            Return (shisanhyoResultData)
        End Get
        Set(ByVal Value As ZaiGtShisanhyoOutputResultData)
            shisanhyoResultData = Value
        End Set
    End Property

    '試算表と精算表の区分プロパティ
    Private Property ChohyoType() As ShisanSeisanKubun
        Get
            ' Assigned only in the Load handler and read again only by F6, where it decides which
            ' period controls are shown or locked. F9 does not consult it and relies on group(0)
            ' and kiKbn instead.
            Return (m_chyohyoType)
        End Get
        Set(ByVal Value As ShisanSeisanKubun)
            m_chyohyoType = Value
        End Set
    End Property

    ''' <summary>
    ''' Load order matters: the basic info is fetched first because F9 later reads
    ''' ShiwakeInputKaishiTsuki and ProjectKanriShiyoKbn from it. The report kind is decided before
    ''' the title and data loads, and the two data loads run in the same order F6 repeats after its
    ''' dialog.
    ''' </summary>
    Private Sub frmZaiGtShisanhyoOutput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try

            '基本情報読込（プロパティにセット）
            m_BasicInfoData = (New ZaiFwBasicInfoLogicGW).GetBasicInfoData(Me.UserContext)


            ' The parent form decides where the report kind comes from. Only an opening from the
            ' menu form passes a kind through the data holder; any other parent, or none at all,
            ' falls back to ShisanHyo.
            Dim pnt As FormBase = FormController.Instance.FindParentForm(Me)

            ' The menu test compares the menu type's Name with the parent's FormID. GeneralData(0)
            ' converted to 0 selects ShisanHyo and any other number selects SeisanHyo, so a value
            ' of "1" gives the title 精算表出力. A value Convert.ToInt32 cannot parse throws, and the
            ' Catch below then skips the title and both data loads.
            If Not pnt Is Nothing AndAlso GetType(Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwMenu).Name.Equals(pnt.FormID) Then
                '画面遷移で来た場合（前の画面がメニュー）
                If Convert.ToInt32(DirectCast(Me.DataHolder, GeneralDataHolder).GeneralData(0)) = 0 Then
                    ChohyoType = ShisanSeisanKubun.ShisanHyo
                Else
                    ChohyoType = ShisanSeisanKubun.SeisanHyo
                End If
            Else
                ChohyoType = ShisanSeisanKubun.ShisanHyo
            End If

            '試算表と精算表の切り替え
            '画面タイトル改訂
            If ChohyoType = ShisanSeisanKubun.ShisanHyo Then
                ' Only the two known kinds change the title. Because ChohyoType is always assigned
                ' one of them above, one of these two branches always runs.
                Text = "試算表出力"
            ElseIf ChohyoType = ShisanSeisanKubun.SeisanHyo Then
                Text = "精算表出力"
            End If

            '試算表帳票出力データ取得
            SetShisanhyoOutputData()

            'OutputMonthIDセット
            SetKikbnOutputMonthId()

        Catch ex As Exception
            ' The exception is reported and swallowed, so the form stays open even if basic info,
            ' output data or month IDs were never loaded.
            UIUtil.ShowErrorMessage("試算表出力画面を読込む時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "F6:帳票/様式登録処理"
    ''' <summary>
    ''' After any style change, the style data is reloaded and the period controls are realigned
    ''' with the paper setting now stored in the first style row.
    ''' </summary>
    Private Sub frmZaiGtShisanhyoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' Validate runs first so a pending edit in the focused control is committed or
            ' rejected before the dialog opens. A failed validation ends the key press without
            ' opening anything.
            If Not Me.Validate() Then Return

            ' Captured before the dialog and the reload, so the branch below acts on the output
            ' target the user had chosen when pressing F6, whatever the reload does to the
            ' controls.
            Dim isExcel As Boolean = optExcel.Checked '退避しておく
            Dim paperKbn As String

            ' The dialog's result is not inspected. Using disposes the dialog, and the reload
            ' below runs whether the user saved a style or cancelled.
            Using stylefrm As New frmZaiFw2PrintStyleInput

                '帳票様式登録・訂正画面表示
                FormController.Instance.ShowDialog(stylefrm, Me, Nothing)

            End Using

            ' Same two calls, in the same order, as in Load, so the screen is rebuilt exactly as
            ' on first display but with the current style rows.
            SetShisanhyoOutputData()

            SetKikbnOutputMonthId()

            ' Read from the first style row only; an empty style table makes this indexing throw
            ' into the Catch below. The value is compared as the string "1" in both branches that
            ' follow.
            paperKbn = Me.ResultData.OutputStyle.M_ZaiOutputStyle(0).Item("ShisanhyoPaperKbn")

            ' Three outcomes. Excel with paper kind other than "1" resets the period radio buttons
            ' and, for SeisanHyo, shows the from–to range controls. Excel with paper kind "1" for
            ' ShisanHyo forces optRuisekiOutput1 and locks its panel. Non-Excel output, or Excel
            ' with "1" for SeisanHyo, leaves the controls untouched.
            If isExcel AndAlso Not paperKbn.Equals("1") Then
                '対象期間ラジオボタンの選択解除
                SetOutputType()

                If ChohyoType = ShisanSeisanKubun.SeisanHyo Then
                    lblFromTo.Visible = True
                    uclToOutputMonthID.Visible = True
                    lblToOutputMonth.Visible = True
                End If

            ElseIf isExcel AndAlso paperKbn.Equals("1") AndAlso ChohyoType = ShisanSeisanKubun.ShisanHyo Then
                ' Checking the option before disabling the panel keeps the forced choice visible
                ' while the user can no longer change it.
                optRuisekiOutput1.Checked = True
                pnlRuisekiOutput.Enabled = False
            End If

        Catch ex As Exception
            ' Any failure in the dialog, the reload or the paper lookup lands here and ends the
            ' key press with the screen in whatever state the failing step left it.
            UIUtil.ShowErrorMessage("仕訳日記帳様式登録・訂正画面呼び出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F9:印刷処理"
    ''' <summary>
    ''' Printing goes in stages: input check, tax-rate warning, project data build, then one report
    ''' branch chosen by group(0). Each branch builds data through a gateway and runs confirmation
    ''' checks, any of which can end printing, before it queues the report.
    ''' </summary>
    Private Sub frmZaiGtShisanhyoOutput_F9KeyDown() Handles Me.F9KeyDown

        Try
            ' Printing continues only when IsInvalidInputData returns True; a False result ends
            ' the key press before any progress display or data fetch.
            If Not IsInvalidInputData() Then Return

            Dim isUnknownZeiritsu As Boolean = False
            Dim outputMonthId As Integer
            Dim zaiTsukisu As CZaiTsukisuData
            Dim seisanShisanTsuki As CZaiTsukisuData.C_ZaiTsukisuRow()

            '指定された画面の期に消費税率が未定の場合の警告を表示
            '自動計算を行っている場合のみ行う
            If kiKbn = 1 OrElse kiKbn = 0 Then
                ' The unknown-tax-rate check runs only for kiKbn 1 or 0. For kiKbn 1 it spans from
                ' ShiwakeInputKaishiTsuki to the month in uclToOutputMonthID, with 1 as the second
                ' argument. For kiKbn 0 the end month is replaced by 13 whatever the editor holds.
                outputMonthId = NullReplace.NInt(uclToOutputMonthID.Value)
                If kiKbn = 0 Then outputMonthId = 13

                '自動計算を行っている場合のみ行う
                If New ZaiShShohizeiCalcLogicGW().IsUnknownZeiritsu(Me.UserContext, 1, _
                                                                    m_BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki, _
                                                                    outputMonthId) Then

                    isUnknownZeiritsu = True

                End If
            End If

            ' For kiKbn 0 a second range is checked, but only when the first found nothing. It
            ' takes the start month from the first C_ZaiTsukisu row with Kikbn=0 and tsukisu=1,
            ' passes 0 as the second argument and uses the editor's month as the end. When no such
            ' row exists, this check is skipped and the flag stays False.
            If Not isUnknownZeiritsu AndAlso kiKbn = 0 Then

                zaiTsukisu = (New ZaiFwTsukisuCalcLogicGW).GetTsukiInfo(Me.UserContext, 1)
                seisanShisanTsuki = DirectCast(zaiTsukisu.C_ZaiTsukisu.Select("Kikbn=0 and tsukisu=1"), CZaiTsukisuData.C_ZaiTsukisuRow())

                If seisanShisanTsuki.Length > 0 Then
                    If New ZaiShShohizeiCalcLogicGW().IsUnknownZeiritsu(Me.UserContext, 0, _
                                                                        seisanShisanTsuki(0).Tsuki, _
                                                                        NullReplace.NInt(uclToOutputMonthID.Value)) Then

                        isUnknownZeiritsu = True

                    End If
                End If
            End If

            ' One confirmation covers both checks; any answer other than Yes ends printing before
            ' the progress display is shown.
            If isUnknownZeiritsu Then
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ZeiritsuUnknown", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                    Return
                End If
            End If

            ' With project accounting on, project data is built only for output kinds 0 and 3.
            ' optOutputKbn3 passes "0" and optOutputKbn0 passes "1", together with the month count
            ' from uclToOutputMonthID.
            If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then '案件会計使用＝1

                If optOutputKbn0.Checked OrElse optOutputKbn3.Checked Then

                    '案件別データ作成処理

                    IsProjectCalcErr(Me.uclToOutputMonthID.GetTsukisu(), IIf(optOutputKbn3.Checked, "0", "1"), False) 'Falseだとエラー時にはエラーとして扱う
                End If
            End If

            ' From here on, every branch calls CloseProgress right after its gateway call. The
            ' Finally block calls it again, so an early Return, an exception, or a group(0) that
            ' matches no branch still closes the progress display.
            ShowProgress()

            ' Read once from the first style row. The sticky-note prompt in each branch appears
            ' only when both this flag is set and the built result has FusenshiKbn = 1.
            Dim fusenCheckKbn As Boolean = ResultData.OutputStyle.M_ZaiOutputStyle(0).FusenCheckKbn

            Dim outputDataFlg As Boolean = True
            ' The message for an empty result defaults to Msg_Con_NoData and becomes
            ' Msg_Err_NoData when the selected report's row marks IsActiveReports. Some branches
            ' show it as a notice and stop, while others ask Yes/No and may print anyway.
            Dim msgCode As String = Msg_Con_NoData
            Dim resultRows As DataRow()

            ' The filter quotes group(0) directly into the expression, and resultRows(0) assumes
            ' at least one match; no match throws into the Catch with the progress display closed
            ' by Finally.
            resultRows = m_ReportList.Tables(0).Select(String.Format("GroupCode = '{0}'", group(0)))
            '選択された帳票の印刷可否フラグを取得
            If Convert.ToBoolean(resultRows(0).Item("IsActiveReports")) Then
                msgCode = Msg_Err_NoData
            End If

            ' Only the exact group codes below produce output. An unmatched code falls through
            ' every ElseIf, prints nothing and shows no message.
            If "GtHokokushikiShisanhyoA4".Equals(group(0)) Then
                'Ａ４縦報告式試算表
                Dim inputData As ZaiGtShisanhyoInputData = SetZaiGtShisanhyouInputData()
                Dim outputResult As ZaiGtHokokushikiShisanhyoA4OutputResultData = (New ZaiGtHokokushikiShisanhyoA4OutputCreateLogicGW).CreateReportData(Me.UserContext, inputData)

                'キャンセルされた場合、印刷処理を終了
                CloseProgress()

                ' In this branch, an empty result is reported and printing ends; there is no
                ' option to print an empty report.
                If Not outputResult.OutputDataFlg Then
                    UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "")
                    Return
                End If

                '付箋紙チェック
                If fusenCheckKbn Then
                    ' Answering anything but Yes discards the result and ends printing before the
                    ' balance check is reached.
                    If outputResult.FusenshiKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            outputResult = Nothing
                            Return
                        End If
                    End If
                End If

                'バランスエラーチェック
                If outputResult.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                    ' The balance dialog receives the whole check data set and must close with OK
                    ' for printing to continue; any other result ends printing, and Using disposes
                    ' the dialog in both cases.
                    Using balanceErrorfrm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                        balanceErrorfrm.BalanceCheck = outputResult.BalanceCheckDs
                        If FormController.Instance.ShowDialog(balanceErrorfrm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                            Return
                        End If
                    End Using
                End If

                '複合仕訳エラーチェック
                If outputResult.FukugoErrorKbn = 1 Then
                    ' Same Yes-to-continue rule as the sticky-note prompt, applied when the result
                    ' flags a compound-entry error.
                    If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If

                ' The check comes last and returns True to stop printing, after every other
                ' confirmation has already passed.
                If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                    Return
                End If

                Dim reportDataInfo As New PrintShijiDataInfo

                ' The result is passed as the report's data with a Nothing second argument, and
                ' ReportStartCallingAuto then starts output for everything added to
                ' reportDataInfo.
                reportDataInfo.Add(REPORTCLASSA4OUTPUT, Nothing, outputResult)
                Me.ReportStartCallingAuto(reportDataInfo)

                outputResult = Nothing

            ElseIf "GtEigyoShushihyo".Equals(group(0)) Then
                '事業収支報告書

                Dim kessanShiwake As Integer = 0
                Dim kingakuTanni As Integer = 0                'チェックボックスの初期値は千円単位=0 
                Dim shushihyoOutputKbn As Integer              '事業収支報告書出力区分;0 -出力する　1 -出力しない
                Dim shisanFusaichoOutputKbn As Integer         '資産負債長報告書出力区分;0 - 出力する　1-出力しない

                'ラジオボタン〔決算仕訳出力区分〕
                If optKessanShiwake0.Checked Then
                    ' The mapping is inverted relative to the option names: optKessanShiwake0
                    ' sends 1 and optKessanShiwake1 sends 0. If neither is checked, the initial 0
                    ' is kept.
                    kessanShiwake = 1
                ElseIf optKessanShiwake1.Checked Then
                    kessanShiwake = 0
                End If

                'ラジオボタン〔金額表示単位区分〕
                If optKingakuTanni0.Checked Then
                    ' Unlike the option above, this one maps directly, so optKingakuTanni1 sends
                    ' 1. With neither option checked, the initial 0 is kept.
                    kingakuTanni = 0
                ElseIf optKingakuTanni1.Checked Then
                    kingakuTanni = 1
                End If

                '事業収支報告書 ＮＵＬＬ-事業収支報告書は末端科目まで表示 ,0-事業収支報告書は大科目まで表示;
                If optEigyoShushihyo0.Checked Then
                    ' Only optEigyoShushihyo0 yields 0; any other state, including none checked,
                    ' yields 1. The same rule applies to the option below.
                    shushihyoOutputKbn = 0
                Else
                    shushihyoOutputKbn = 1
                End If

                '	資産負債長報告 ＮＵＬＬ - 資産負債簿は末端科目まで表示 , 0 - 事業収支報告書は大科目まで表示;
                If optShisanFusaicho0.Checked Then
                    shisanFusaichoOutputKbn = 0
                Else
                    shisanFusaichoOutputKbn = 1
                End If

                ' This branch builds from the individual screen values rather than a shared input
                ' object. It passes kiKbn and both month editors converted with CInt, plus the
                ' four values just derived.
                Dim outputResult As ZaiGtEigyoShushihyoOutputResultData = (New ZaiGtEigyoShushihyoOutputCreateLogicGW).CreateReportData(Me.UserContext, kiKbn, _
                                                                                                                        CInt(uclFromOutputMonthID.Value), _
                                                                                                                        CInt(uclToOutputMonthID.Value), _
                                                                                                                        kessanShiwake, _
                                                                                                                        kingakuTanni, _
                                                                                                                        shushihyoOutputKbn, _
                                                                                                                        shisanFusaichoOutputKbn)
                'キャンセルされた場合、印刷処理を終了
                CloseProgress()

                ' Unlike most branches, an empty result here is a question. Yes forces both output
                ' kinds to 0 and continues through the remaining checks, while any other answer
                ' ends printing.
                If Not outputResult.OutputDataFlg Then
                    If UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                        Return
                    Else
                        outputResult.EigyoShushihyoOutputKbn = 0  '事業収支報告書の出力
                        outputResult.EigyoShushihyo2OutputKbn = 0 '事業収支計算書の出力
                    End If
                End If

                '付箋紙チェック
                If fusenCheckKbn Then
                    ' The remaining steps match the A4 branch except that this report has no
                    ' balance or compound-entry check; only the sticky-note and
                    ' unspecified-account checks can still stop printing.
                    If outputResult.FusenshiKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            outputResult = Nothing
                            Return
                        End If
                    End If
                End If

                If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                    Return
                End If

                Dim reportDataInfo As New PrintShijiDataInfo

                ' REPORTCLASSEIGYOSHUSHIHYO is the only report class fed from this gateway's
                ' result type.
                reportDataInfo.Add(REPORTCLASSEIGYOSHUSHIHYO, Nothing, outputResult)
                Me.ReportStartCallingAuto(reportDataInfo)

                outputResult = Nothing

            ElseIf "GtHokokuShisanhyoForm".Equals(group(0)) Then
                '報告式試算表(様式)

                Dim inputData As ZaiGtShisanhyoInputData = SetZaiGtShisanhyouInputData()
                Dim outputResult As ZaiGtShisanhyoFormOutputResultData = (New ZaiGtShisanhyoFormOutputCreateLogicGW).CreateReportData(Me.UserContext, inputData)

                'キャンセルされた場合、印刷処理を終了
                CloseProgress()

                ' In the three form-style branches, the checks run only when data exists. When the
                ' result is empty and the user answers Yes, printing jumps straight to queueing
                ' the empty result with no checks at all.
                If outputResult.OutputDataFlg Then

                    '付箋紙チェック
                    If fusenCheckKbn Then
                        If outputResult.FusenshiKbn = 1 Then
                            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                                outputResult = Nothing
                                Return
                            End If
                        End If
                    End If

                    'バランスエラーチェック
                    If outputResult.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                        Using balanceErrorfrm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                            balanceErrorfrm.BalanceCheck = outputResult.BalanceCheckDs
                            If FormController.Instance.ShowDialog(balanceErrorfrm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                                Return
                            End If
                        End Using
                    End If

                    '複合仕訳エラーチェック
                    If outputResult.FukugoErrorKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            Return
                        End If
                    End If

                    If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                        Return
                    End If
                Else
                    ' Any answer other than Yes ends printing; Yes falls through to the same
                    ' report queueing as the data-present path.
                    If UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If

                Dim reportDataInfo As New PrintShijiDataInfo

                ' The three form-style branches share the gateway, the input data and the checks;
                ' they differ only in the report class constant passed here.
                reportDataInfo.Add(REPORTCLASSHOKOKUSHISANHYO, Nothing, outputResult)
                Me.ReportStartCallingAuto(reportDataInfo)

                outputResult = Nothing

            ElseIf "GtKanjoshikiShisanhyoForm".Equals(group(0)) Then
                '勘定科目別試算表(様式)

                Dim inputData As ZaiGtShisanhyoInputData = SetZaiGtShisanhyouInputData()
                Dim outputResult As ZaiGtShisanhyoFormOutputResultData = (New ZaiGtShisanhyoFormOutputCreateLogicGW).CreateReportData(Me.UserContext, inputData)

                'キャンセルされた場合、印刷処理を終了
                CloseProgress()

                If outputResult.OutputDataFlg Then

                    '付箋紙チェック
                    If fusenCheckKbn Then
                        If outputResult.FusenshiKbn = 1 Then
                            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                                outputResult = Nothing
                                Return
                            End If
                        End If
                    End If

                    'バランスエラーチェック
                    If outputResult.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                        Using balanceErrorfrm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                            balanceErrorfrm.BalanceCheck = outputResult.BalanceCheckDs
                            If FormController.Instance.ShowDialog(balanceErrorfrm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                                Return
                            End If
                        End Using
                    End If

                    '複合仕訳エラーチェック
                    If outputResult.FukugoErrorKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            Return
                        End If
                    End If

                    If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                        Return
                    End If
                Else
                    If UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If

                Dim reportDataInfo As New PrintShijiDataInfo

                ' Same flow as the previous branch; only REPORTCLASSKANJOSHIKISHISANHYO differs.
                reportDataInfo.Add(REPORTCLASSKANJOSHIKISHISANHYO, Nothing, outputResult)
                Me.ReportStartCallingAuto(reportDataInfo)

                outputResult = Nothing

            ElseIf "GtKojinShisanhyoForm".Equals(group(0)) Then
                '一部個人管理科目別試算表(様式)

                Dim inputData As ZaiGtShisanhyoInputData = SetZaiGtShisanhyouInputData()
                Dim outputResult As ZaiGtShisanhyoFormOutputResultData = (New ZaiGtShisanhyoFormOutputCreateLogicGW).CreateReportData(Me.UserContext, inputData)

                'キャンセルされた場合、印刷処理を終了
                CloseProgress()

                If outputResult.OutputDataFlg Then

                    '付箋紙チェック
                    If fusenCheckKbn Then
                        If outputResult.FusenshiKbn = 1 Then
                            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                                outputResult = Nothing
                                Return
                            End If
                        End If
                    End If

                    'バランスエラーチェック
                    If outputResult.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                        Using balanceErrorfrm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                            balanceErrorfrm.BalanceCheck = outputResult.BalanceCheckDs
                            If FormController.Instance.ShowDialog(balanceErrorfrm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                                Return
                            End If
                        End Using
                    End If

                    '複合仕訳エラーチェック
                    If outputResult.FukugoErrorKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            Return
                        End If
                    End If

                    If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                        Return
                    End If
                Else
                    If UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If

                Dim reportDataInfo As New PrintShijiDataInfo

                ' Same flow again, with REPORTCLASSKOJINSHISANHYO as the report class.
                reportDataInfo.Add(REPORTCLASSKOJINSHISANHYO, Nothing, outputResult)
                Me.ReportStartCallingAuto(reportDataInfo)

                outputResult = Nothing

            ElseIf "GtKanjoshikiShisanhyo".Equals(group(0)) Then
                '科目試算表（科目毎一覧）

                Dim inputData As ZaiGtShisanhyoInputData = SetZaiGtShisanhyouInputData()
                ' This branch uses the Hakushi gateway, and an empty result is only reported,
                ' never printed.
                Dim outputResult As ZaiGtShisanhyoHakushiOutputResultData = (New ZaiGtHakushiShisanhyoOutputCreateLogicGW).CreateReportData(Me.UserContext, inputData)

                'キャンセルされた場合、印刷処理を終了
                CloseProgress()
                If Not outputResult.OutputDataFlg Then
                    UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "")
                    Return
                End If

                '付箋紙チェック
                If fusenCheckKbn Then
                    If outputResult.FusenshiKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            outputResult = Nothing
                            Return
                        End If
                    End If
                End If

                'バランスエラーチェック
                If outputResult.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                    Using balanceErrorfrm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                        balanceErrorfrm.BalanceCheck = outputResult.BalanceCheckDs
                        If FormController.Instance.ShowDialog(balanceErrorfrm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                            Return
                        End If
                    End Using
                End If

                '複合仕訳エラーチェック
                If outputResult.FukugoErrorKbn = 1 Then
                    If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If

                If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                    Return
                End If

                Dim reportDataInfo As New PrintShijiDataInfo

                ' The report class here differs from the one used for the same Hakushi result type
                ' in the non-Excel path of the next branch.
                reportDataInfo.Add(REPORTCLASSKANJOSHIKISHISANHYOHAKUSHI, Nothing, outputResult)
                Me.ReportStartCallingAuto(reportDataInfo)
                If Not outputResult.OutputDataFlg Then
                    UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "")
                End If
                outputResult = Nothing


            ElseIf "GtHokokushikiShisanhyo".Equals(group(0)) Then
                '報告式試算表
                If optExcel.Checked Then

                    'Excel出力の場合は、ＳＰＲ出力を行う

                    Dim inputData As ZaiGtShisanhyoInputData = SetZaiGtShisanhyouInputData()
                    ' Only the Excel path sets ExcelOutputKbn to 1, and it switches to the A4
                    ' gateway. The non-Excel path below uses the Hakushi gateway, yet both queue
                    ' the same report class.
                    inputData.ExcelOutputKbn = 1  'ExcelOutputKbnを１：帳票とする
                    Dim outputResult As ZaiGtHokokushikiShisanhyoA4OutputResultData = (New ZaiGtHokokushikiShisanhyoA4OutputCreateLogicGW).CreateReportData(Me.UserContext, inputData)

                    'キャンセルされた場合、印刷処理を終了
                    CloseProgress()

                    ' Both paths of this branch report an empty result and stop, and both then run
                    ' the full chain of sticky-note, balance, compound-entry and
                    ' unspecified-account checks.
                    If Not outputResult.OutputDataFlg Then
                        UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "")
                        Return
                    End If

                    '付箋紙チェック
                    If fusenCheckKbn Then
                        If outputResult.FusenshiKbn = 1 Then
                            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                                outputResult = Nothing
                                Return
                            End If
                        End If
                    End If

                    'バランスエラーチェック
                    If outputResult.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                        Using balanceErrorfrm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                            balanceErrorfrm.BalanceCheck = outputResult.BalanceCheckDs
                            If FormController.Instance.ShowDialog(balanceErrorfrm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                                Return
                            End If
                        End Using
                    End If

                    '複合仕訳エラーチェック
                    If outputResult.FukugoErrorKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            Return
                        End If
                    End If

                    If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                        Return
                    End If

                    Dim reportDataInfo As New PrintShijiDataInfo

                    reportDataInfo.Add(REPORTCLASSHOKOKUSHIKISHISANHYOHAKUSHI, Nothing, outputResult)
                    Me.ReportStartCallingAuto(reportDataInfo)

                    outputResult = Nothing

                Else


                    ' The input object is built again here rather than shared with the Excel path,
                    ' so only the Excel path carries ExcelOutputKbn = 1.
                    Dim inputData As ZaiGtShisanhyoInputData = SetZaiGtShisanhyouInputData()
                    Dim outputResult As ZaiGtShisanhyoHakushiOutputResultData = (New ZaiGtHakushiShisanhyoOutputCreateLogicGW).CreateReportData(Me.UserContext, inputData)

                    'キャンセルされた場合、印刷処理を終了
                    CloseProgress()

                    If Not outputResult.OutputDataFlg Then
                        UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "")
                        Return
                    End If

                    '付箋紙チェック
                    If fusenCheckKbn Then
                        If outputResult.FusenshiKbn = 1 Then
                            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeFusenCheck", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                                outputResult = Nothing
                                Return
                            End If
                        End If
                    End If

                    'バランスエラーチェック
                    If outputResult.BalanceCheckDs.C_ZaiBalanceCheck(0).BalanceErrorKbn = 1 Then
                        Using balanceErrorfrm As New Zai.Fw2.UI.frmZaiFw2BalanceError
                            balanceErrorfrm.BalanceCheck = outputResult.BalanceCheckDs
                            If FormController.Instance.ShowDialog(balanceErrorfrm, Me, Nothing) <> Windows.Forms.DialogResult.OK Then
                                Return
                            End If
                        End Using
                    End If

                    '複合仕訳エラーチェック
                    If outputResult.FukugoErrorKbn = 1 Then
                        If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_FukugoZandaka", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                            Return
                        End If
                    End If

                    If MishiteiKamokuCheck(outputResult.MishiteiKamokuListDs) Then
                        Return
                    End If

                    Dim reportDataInfo As New PrintShijiDataInfo

                    reportDataInfo.Add(REPORTCLASSHOKOKUSHIKISHISANHYOHAKUSHI, Nothing, outputResult)
                    Me.ReportStartCallingAuto(reportDataInfo)

                    If Not outputResult.OutputDataFlg Then
                        UIUtil.ShowMessage(Me.UserContext, msgCode, "", "", "", "", "", "")
                    End If

                    outputResult = Nothing
                End If

            End If

        Catch ex As Exception
            ' An exception in any stage, including the gateway calls or the style and report-list
            ' lookups, is reported here; the Finally below still closes the progress display.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' This second close covers every path out of the Try, including those that returned
            ' before any branch's own CloseProgress ran.
            CloseProgress()
        End Try
    End Sub
#End Region

#Region "F12:終了処理"
    ''' <summary>
    ''' Close goes through the form's normal closing sequence, and any exception raised there is
    ''' reported without leaving the handler.
    ''' </summary>
    Private Sub frmZaiGtShisanhyoOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            '画面を閉じる
            Me.Close()
        Catch ex As Exception
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("画面終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF2:案内前進"
    Private Sub frmZaiGtShisanhyoOutput_SF2KeyDown() Handles Me.SF2KeyDown

        Try
            ' Only a focused month-appoint editor reacts to the key; with any other control
            ' focused, the key press does nothing. PageScroll receives True for this forward key.
            If TypeOf (ActiveControl) Is ZaiFwTsukiAppointTextEditor Then
                'ContainerControlの対象範囲を月指定テキストボックスのみに制限
                DirectCast(ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)

            End If
        Catch ex As Exception
            ' Errors from the scroll are shown and the handler returns without changing focus or
            ' other state.
            Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Return
        End Try
    End Sub

#End Region

End Class
