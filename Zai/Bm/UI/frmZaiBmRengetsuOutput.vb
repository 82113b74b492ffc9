' Provides a print-instruction screen, built on a shared print base form, for a monthly department
' report: the user picks a month range, a department range and several output options, then
' presses F9 to print. Load reads the basic-info data into m_BasicInfoData, which F9 reads again
' for the project flag. The paper-kind radios choose which report list is loaded and which input
' class F9 fills. Entering or leaving the month and department editors turns the SF2/SF3 guide
' keys on or off, and those keys page-scroll whichever editor has focus. F9 runs in a fixed order:
' validate, optionally recalculate allocation amounts, build report data through a logic gateway,
' then hand it to the report starter.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports GrapeCity.Win.Input
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Public Class frmZaiBmRengetsuOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Has two roles. It is the BumonLevel given to both department editors in the first range
    ''' mode. It is also the value GetBumonNaibuID returns when a typed department code is not
    ''' found, which IsValidInputData treats as an error.
    ''' </summary>
    Private Const InvalidNaibuId As Integer = -1         '内部IDなし
    ''' <summary>
    ''' Used only by CallSetBumonHaifugaku, as the title of the progress window shown while
    ''' allocation amounts are recalculated.
    ''' </summary>
    Private Const HaifugakuTitle As String = "処理中....."          '配賦額更新中
    ''' <summary>
    ''' The body text of that same progress window; vbNewLine splits it into two lines.
    ''' </summary>
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbNewLine & "しばらくお待ちください。"    '配賦額更新中

    ''' <summary>基本情報データ</summary>
    Private m_BasicInfoData As ZaiBasicInfoData

    '---------------------------------------------------------------------------------
    '　Name        : コンストラクタ
    '　Description : 
    '--------------------------------------------------------------------------------
    Public Sub New()
        ' この呼び出しは、Windows Form デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化処理を追加します。

    End Sub
#Region "画面load"
    '---------------------------------------------------------------------------------
    '　Name        : Form_Loadイベント
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub MyLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while loading leaves the screen without its basic info. F9 later reads
        ' m_BasicInfoData, so the catch shows the error and closes the form rather than leaving it
        ' open half set up.
        Try
            '事業所データ取得
            m_BasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(UserContext)

            ' Only the first row of the basic-info table is used. An empty table makes this
            ' indexer throw, which sends control to the catch below and closes the form. The row
            ' is then tested against two trade types; for either one the paper-kind panel is
            ' disabled so the user cannot change it.
            Dim basicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow = m_BasicInfoData.M_ZaiBasicInfo(0)

            '出版の時用紙の種類を白紙出力にする
            If (ZaiFw2BasicInfoUtility.IsMatchGyoshu(basicInfo, ZaiFw2BasicInfoUtility.GyoshuType.Shuppan, ZaiFw2BasicInfoUtility.GyoshuType.ShahakuJuki)) Then
                '用紙の種類パネル
                Me.pnlPaperKbn.Enabled = False
            End If

        Catch ex As Exception
            ' The message text is shown to the user together with the exception details.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
            ' CloseMe is a member of the base form; it is called here so a failed load does not
            ' leave a usable screen behind.
            CloseMe()
        End Try
    End Sub
#End Region

#Region "出力月"
    '---------------------------------------------------------------------------------
    '　Name        : 出力月(自)_Enter
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromOutputMonth_Enter(sender As Object, e As EventArgs) Handles uclFromOutputMonth.Enter
        ' Any exception here is reported but does not block the focus change.
        Try
            ' The month editor supports guide paging, so SF2/SF3 are labelled and enabled while it
            ' has focus. The Leave handler turns them off again.
            Call EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try

    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : 出力月(自)_Leave
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromOutputMonth_Leave(sender As Object, e As EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Leave mirrors Enter. Without it, SF2/SF3 would stay enabled after focus moved to a
            ' control that cannot page-scroll.
            Call DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : 出力月(自)_GuideSelected
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        ' Picking an entry from the popup guide sets the value, so focus moves on to the next
        ' control as if the user had confirmed it.
        Try
            '次のコントロールにフォーカスを移行する
            SelectNextControl(uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました", ex)
        End Try

    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : 出力月(至)_Enter
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToOutputMonth_Enter(sender As Object, e As EventArgs) Handles uclToOutputMonth.Enter
        Try
            ' Same guide-key enabling as for the From month, so both month editors behave the same
            ' way.
            Call EnabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try

    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : 出力月(至)_Leave
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToOutputMonth_Leave(sender As Object, e As EventArgs) Handles uclToOutputMonth.Leave
        Try
            ' Turns the guide keys off again when focus leaves the To month.
            Call DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : 出力月(至)_KeyExit
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToOutputMonth_KeyExit(sender As Object, e As KeyExitEventArgs) Handles uclToOutputMonth.KeyExit

        ' Only the exit key is inspected; the value itself is checked later by IsValidInputData.
        Try
            Dim Keys As ExitKeys
            Keys = e.Key

            ' Only Enter triggers the default below; leaving by any other exit key keeps a blank
            ' To month, which validation then rejects.
            Select Case Keys
                Case ExitKeys.Enter
                    '未入力なら、出力月(自)の値を設定する
                    If (uclToOutputMonth.DBValue Is System.DBNull.Value) Then
                        ' Example: From is the 4th month and To is left blank; pressing Enter
                        ' copies the From value, so the range becomes that single month.
                        uclToOutputMonth.DBValue = uclFromOutputMonth.DBValue
                    End If

            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try

    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : 出力月(至)_GuideSelected
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        ' Same as for the From month: choosing from the guide confirms the value and advances
        ' focus.
        Try
            '次のコントロールにフォーカスを移行する
            SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました", ex)
        End Try

    End Sub


#End Region
#Region "用紙の種類"
    '---------------------------------------------------------------------------------
    '　Name        : optPaperKbn_CheckedChanged
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub optPaperKbn_CheckedChanged(sender As Object, e As EventArgs) Handles optPaperKbn0.CheckedChanged, optPaperKbn1.CheckedChanged
        ' Both radio buttons share this handler, and switching fires CheckedChanged on the one
        ' being cleared as well as on the one being set.
        Try
            Dim rb As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            ' The cleared button's event is ignored, so each switch is handled once, by the newly
            ' checked button.
            If rb.Checked = False Then
                Return
            End If
            ' The first paper kind shows the amount-unit panel and loads the "BmRengetsu" report
            ' list. F9 then fills ZaiBumonRengetsuInputData, the only input class here that
            ' carries Tanni.
            If rb.Name.Equals(optPaperKbn0.Name) Then
                '金額単位パネル
                pnlOutputTanni.Visible = True
                GetReportList(New String() {"BmRengetsu"})

            ElseIf rb.Name.Equals(optPaperKbn1.Name) Then
                ' The second paper kind hides the unit panel, because the form input built in F9's
                ' other branch has no unit setting.
                pnlOutputTanni.Visible = False
                ' Loads the report list for the form-paper report. F9 hands its data to the report
                ' starter under the matching edit-control name.
                GetReportList(New String() {"BmRengetsuOutputForm"})

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("用紙の種類が切り替わった時に例外が発生しました。", ex)
        End Try

    End Sub
#End Region
#Region "部門範囲設定"
    '---------------------------------------------------------------------------------
    '　Name        : optBumonHanniSelect_CheckedChanged
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub optBumonHanniSelect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    optBumonHanniSelect0.CheckedChanged, optBumonHanniSelect1.CheckedChanged
        ' As with the paper-kind radios, both buttons share this handler and only the checked one
        ' acts.
        Try
            Dim rb As Framework.UI.JalnorexRadioButton = DirectCast(sender, Framework.UI.JalnorexRadioButton)
            If rb.Checked = False Then
                Return
            End If
            '部門が、任意集計の部門範囲選択の設定内容に従って、コンポーネントのプロパティを設定する
            If rb.Name.Equals(optBumonHanniSelect0.Name) Then
                '発生部門を選択するように設定する
                uclFromBumonCode.IsHasseiBumon = True
                ' Both department editors get identical settings, so the From and To codes always
                ' come from the same kind of department.
                uclFromBumonCode.IsKyotsuhiBumon = False
                uclFromBumonCode.IsNinniShukeisaki = False
                ' In this mode the level restriction is set to the -1 constant.
                uclFromBumonCode.BumonLevel = InvalidNaibuId

                uclToBumonCode.IsHasseiBumon = True
                uclToBumonCode.IsKyotsuhiBumon = False
                uclToBumonCode.IsNinniShukeisaki = False
                uclToBumonCode.BumonLevel = InvalidNaibuId
            ElseIf rb.Name.Equals(optBumonHanniSelect1.Name) Then
                '任意集計先部門を選択するように設定する
                uclFromBumonCode.IsHasseiBumon = False
                uclFromBumonCode.IsKyotsuhiBumon = False
                uclFromBumonCode.IsNinniShukeisaki = True
                ' In this mode the editors look up aggregation-destination departments, limited to
                ' level 1.
                uclFromBumonCode.BumonLevel = 1

                uclToBumonCode.IsHasseiBumon = False
                uclToBumonCode.IsKyotsuhiBumon = False
                uclToBumonCode.IsNinniShukeisaki = True
                ' The To editor matches the From editor exactly, as in the first mode.
                uclToBumonCode.BumonLevel = 1
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門範囲選択が切り替わった時に例外が発生しました。", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclFromBumonCode_Enter
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Enter
        Try
            ' Department editors also support guide paging, so SF2/SF3 are enabled while one has
            ' focus.
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclFromBumonCode_Validated
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Validated
        Try
            ' Modified is true only after the code has changed, so tabbing through an unchanged
            ' code skips the name lookup.
            If Not uclFromBumonCode.Modified Then
                Return
            End If
            ' Looks up the department name for the current code and shows it beside the editor.
            txtFromBumonName.Text = CStr(uclFromBumonCode.GetBumonName())
            ' The flag is cleared so the next Validated does not repeat the lookup until the code
            ' changes again.
            uclFromBumonCode.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）が確定した後に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclFromBumonCode_KeyExit
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromBumonCode_KeyExit(ByVal sender As System.Object, ByVal e As KeyExitEventArgs) Handles uclFromBumonCode.KeyExit
        Try
            ' A blank From confirmed with Enter means "no department range". The To code and name
            ' are cleared to match, and focus jumps past the To editor. IsValidInputData accepts
            ' the case where both codes are empty.
            If (CType(e.Key, ExitKeys) = ExitKeys.Enter) AndAlso (uclFromBumonCode.Text.Equals(String.Empty)) Then
                uclToBumonCode.DBValue = DBNull.Value
                txtToBumonName.Text = String.Empty
                '部門コード（至）の次のコントロールにフォーカスを移行する
                SelectNextControl(uclToBumonCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclFromBumonCode_Leave
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromBumonCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclFromBumonCode.Leave
        Try
            ' Turns the guide keys off when focus leaves the From department.
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclFromBumonCode_GuideSelected
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected
        Try
            ' A guide selection bypasses the Modified/Validated path, so the name is filled here
            ' directly before focus moves on.
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
            '次のコントロールにフォーカスを移行する
            SelectNextControl(uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）でポップアップガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclToBumonCode_Enter
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToBumonCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Enter
        Try
            ' Same guide-key enabling as the From department editor.
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）にフォーカスする時に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclToBumonCode_Validated
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToBumonCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Validated
        Try
            ' Same Modified guard as the From side: the name is refreshed only when the code has
            ' changed.
            If Not uclToBumonCode.Modified Then
                Return
            End If
            txtToBumonName.Text = CStr(uclToBumonCode.GetBumonName())
            ' Clearing the flag stops repeated lookups until the next edit.
            uclToBumonCode.Modified = False
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）が確定した後に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclToBumonCode_KeyExit
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToBumonCode_KeyExit(ByVal sender As System.Object, ByVal e As KeyExitEventArgs) Handles uclToBumonCode.KeyExit
        Try
            ' Enter on a blank To copies both the code and its shown name from the From side.
            ' Example: From "A01" with To blank gives the single-department range A01–A01.
            If (CType(e.Key, ExitKeys) = ExitKeys.Enter) AndAlso (uclToBumonCode.Text.Equals(String.Empty)) Then
                uclToBumonCode.DBValue = uclFromBumonCode.DBValue
                txtToBumonName.Text = txtFromBumonName.Text
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclToBumonCode_Leave
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToBumonCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uclToBumonCode.Leave
        Try
            ' Turns the guide keys off when focus leaves the To department.
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からフォーカスが外れる時に例外が発生しました", ex)
        End Try
    End Sub
    '---------------------------------------------------------------------------------
    '　Name        : uclToBumonCode_GuideSelected
    '　Description : 
    '--------------------------------------------------------------------------------
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToBumonCode.GuideSelected
        Try
            ' Fills the name from the guide selection, then advances focus like the other guide
            ' handlers.
            txtToBumonName.Text = uclToBumonCode.GetBumonName()
            SelectNextControl(uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）でポップアップガイドを選択した時に例外が発生しました", ex)
        End Try
    End Sub
#End Region
#Region "Fｷｰ制御"
    '---------------------------------------------------------------------------------
    '　Name        : uclFunction_F9KeyDown
    '　Description : F9:出力開始キー押下
    '--------------------------------------------------------------------------------
    Private Sub uclFunction_F9KeyDown() Handles uclFunction.F9KeyDown
        ' Validate raises any pending Validated events, so department names are refreshed before
        ' the checks. If validation is cancelled, nothing is printed.
        Try
            If Me.Validate = False Then
                Return
            End If

            ' Stops on the first failed check; IsValidInputData has already shown the message and
            ' focused the bad control.
            If IsValidInputData() = False Then
                Return
            End If

            'プロジェクト管理対応
            If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                ' Runs only when the basic info has project management turned on. It passes the To
                ' month count and "1".
                IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), "1")
            End If

            ' Repaints the screen before the long steps that follow.
            Refresh()

            ' The two branches fill almost the same fields into different input classes and call
            ' different gateways. A field added to one branch usually needs adding to the other as
            ' well.
            If optPaperKbn0.Checked Then

                ' Only this input class gets the Tanni field, which matches the unit panel being
                ' visible only for this paper kind.
                Dim inputData As New ZaiBumonRengetsuInputData()

                ' GetTsukisu gives month counts; IsValidInputData has already ensured that To is
                ' not less than From.
                inputData.TsukisuFrom = uclFromOutputMonth.GetTsukisu
                inputData.TsukisuTo = uclToOutputMonth.GetTsukisu
                '決算仕訳
                If optKessanShiwake0.Checked Then
                    '含む
                    inputData.KessanShiwake = 1
                ElseIf optKessanShiwake1.Checked Then
                    '含まない
                    inputData.KessanShiwake = 0
                End If

                '出力金額
                If optOutputKingaku0.Checked Then
                    '発生
                    inputData.ShutsuKingaku = 1
                ElseIf optOutputKingaku1.Checked Then
                    '累計
                    inputData.ShutsuKingaku = 2
                End If

                '出力金額種類
                If optKingakuType0.Checked Then
                    '実績
                    inputData.HyojiKingaku = 1
                ElseIf optKingakuType1.Checked Then
                    '予算
                    inputData.HyojiKingaku = 2
                End If

                '出力単位　
                If optOutputTanni0.Checked Then
                    '円
                    inputData.Tanni = 0
                ElseIf optOutputTanni1.Checked Then
                    '千円
                    inputData.Tanni = 1
                End If

                '用紙区分　
                If optPaperKbn0.Checked Then
                    '白紙
                    inputData.YoushiShurui = 1
                ElseIf optPaperKbn1.Checked Then
                    '帳表
                    inputData.YoushiShurui = 2
                End If
                '損益計算書 
                If optSonekiKeisanshoOutputKbn0.Checked Then
                    ' The options are mapped to 1 for the first choice and 0 for the second. The
                    ' paper kind, amount and amount-type options instead use 1 and 2.
                    inputData.SonnekiKeisan = 1
                ElseIf optSonekiKeisanshoOutputKbn1.Checked Then
                    ' IsValidInputData rejects the case where both this and the manufacturing-cost
                    ' option are set to their second choice, so at least one report is always
                    ' requested.
                    inputData.SonnekiKeisan = 0
                End If
                '製造原価報告書 
                If optSeizogenkaOutputKbn0.Checked Then
                    inputData.SeizoGenka = 1
                ElseIf optSeizogenkaOutputKbn1.Checked Then
                    inputData.SeizoGenka = 0
                End If

                '配賦額設定 
                If optHaifugakuSettei0.Checked Then
                    ' Sent on to the server as a 1/0 flag; it is separate from the allocation
                    ' recalculation below, which depends only on the amount type.
                    inputData.HaifuGakuSettei = 1
                ElseIf optHaifugakuSettei1.Checked Then
                    inputData.HaifuGakuSettei = 0
                End If

                '部門範囲選択 
                If optBumonHanniSelect0.Checked Then
                    ' The range mode is sent as 1 or 2, matching the editor settings made in
                    ' optBumonHanniSelect_CheckedChanged.
                    inputData.BumonKbn = 1
                ElseIf optBumonHanniSelect1.Checked Then
                    inputData.BumonKbn = 2
                End If

                'From部門コード
                If Not uclFromBumonCode.Text.Trim().Equals(String.Empty) Then
                    ' Whitespace-only input becomes an empty string, but other codes are passed
                    ' exactly as typed, without trimming.
                    inputData.FromBumonCode = uclFromBumonCode.Text
                Else
                    inputData.FromBumonCode = String.Empty
                End If

                'To部門コード
                If Not uclToBumonCode.Text.Trim().Equals(String.Empty) Then
                    ' Same rule for the To code; both empty means no department range.
                    inputData.ToBumonCode = uclToBumonCode.Text
                Else
                    inputData.ToBumonCode = String.Empty
                End If

                '配賦額計算
                CallSetBumonHaifugaku(inputData.KessanShiwake.ToString)

                ' The progress window covers the report-data build; the Finally below closes it
                ' again if the gateway throws.
                Call ShowProgress()
                '帳票データ作成処理
                Dim resultData As ZaiBmRengetsuOutputResultData = New ZaiBmRengetsuOutputCreateLogicGW().CreateReportData(UserContext, inputData)
                ' Closed here so the no-data message below is not hidden behind the progress
                ' window.
                Call CloseProgress()
                'DBからデータを取得できなかった場合は、処理を中断する。
                If (resultData.OutputDataFlg = False) Then
                    ' Shows the no-data error message; nothing is sent to the report starter.
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
                    Return
                End If
                '****帳票サービスに渡すデータセット情報設定・レポート設定情報決定****
                Dim paramDataInfo As New PrintShijiDataInfo()
                ' The name passed here selects the edit control that receives resultData; the
                ' other argument is Nothing.
                paramDataInfo.Add("ZaiBmRengetsuOutputEditControl", Nothing, resultData)
                ' Starts the report with the base form's automatic report-start call.
                Call ReportStartCallingAuto(paramDataInfo)
            Else
                ' The form-paper input class has no Tanni field, so the unit setting is skipped in
                ' this branch.
                Dim inputData As New ZaiBumonRengetsuInputFormData()

                inputData.TsukisuFrom = uclFromOutputMonth.GetTsukisu
                inputData.TsukisuTo = uclToOutputMonth.GetTsukisu
                '決算仕訳
                If optKessanShiwake0.Checked Then
                    '含む
                    inputData.KessanShiwake = 1
                ElseIf optKessanShiwake1.Checked Then
                    '含まない
                    inputData.KessanShiwake = 0
                End If

                '出力金額
                If optOutputKingaku0.Checked Then
                    '発生
                    inputData.ShutsuKingaku = 1
                ElseIf optOutputKingaku1.Checked Then
                    '累計
                    inputData.ShutsuKingaku = 2
                End If

                '出力金額種類
                If optKingakuType0.Checked Then
                    '実績
                    inputData.HyojiKingaku = 1
                ElseIf optKingakuType1.Checked Then
                    '予算
                    inputData.HyojiKingaku = 2
                End If

                '用紙区分　
                If optPaperKbn0.Checked Then
                    '白紙
                    inputData.YoushiShurui = 1
                ElseIf optPaperKbn1.Checked Then
                    '帳表
                    inputData.YoushiShurui = 2
                End If
                '損益計算書 
                If optSonekiKeisanshoOutputKbn0.Checked Then
                    ' Same 1/0 mapping as in the blank-paper branch.
                    inputData.SonnekiKeisan = 1
                ElseIf optSonekiKeisanshoOutputKbn1.Checked Then
                    inputData.SonnekiKeisan = 0
                End If
                '製造原価報告書 
                If optSeizogenkaOutputKbn0.Checked Then
                    ' Same 1/0 mapping for the manufacturing-cost report.
                    inputData.SeizoGenka = 1
                ElseIf optSeizogenkaOutputKbn1.Checked Then
                    inputData.SeizoGenka = 0
                End If

                '配賦額設定 
                If optHaifugakuSettei0.Checked Then
                    ' Same 1/0 allocation flag as the blank-paper branch.
                    inputData.HaifuGakuSettei = 1
                ElseIf optHaifugakuSettei1.Checked Then
                    inputData.HaifuGakuSettei = 0
                End If

                '部門範囲選択 
                If optBumonHanniSelect0.Checked Then
                    ' Same 1/2 range-mode mapping as the blank-paper branch.
                    inputData.BumonKbn = 1
                ElseIf optBumonHanniSelect1.Checked Then
                    inputData.BumonKbn = 2
                End If

                'From部門コード
                If Not uclFromBumonCode.Text.Trim().Equals(String.Empty) Then
                    ' Codes are copied untrimmed, as in the other branch.
                    inputData.FromBumonCode = uclFromBumonCode.Text
                Else
                    inputData.FromBumonCode = String.Empty
                End If

                'To部門コード
                If Not uclToBumonCode.Text.Trim().Equals(String.Empty) Then
                    ' An empty To code is sent as String.Empty.
                    inputData.ToBumonCode = uclToBumonCode.Text
                Else
                    inputData.ToBumonCode = String.Empty
                End If

                '配賦額計算
                CallSetBumonHaifugaku(inputData.KessanShiwake.ToString)

                ' Uses the base form's default progress display, unlike the titled one used during
                ' allocation recalculation.
                Call ShowProgress()
                '帳票データ作成処理
                Dim resultData As ZaiBmRengetsuOutputFormResultData = New ZaiBmRengetsuOutputFormCreateLogicGW().CreateReportData(UserContext, inputData)
                ' Closed before the confirmation dialog so the user can answer it.
                Call CloseProgress()
                ' 出力データがない場合
                If resultData.OutputDataFlg = False Then
                    ' With no data the user is asked whether to continue, and printing goes on
                    ' only if Yes is chosen. A blank form may therefore still be printed.
                    Dim result As DialogResult = UIUtil.ShowMessage(UserContext, "Zai_Con_OutputNoData")
                    If result <> Windows.Forms.DialogResult.Yes Then
                        Return
                    End If
                End If
                '****帳票サービスに渡すデータセット情報設定・レポート設定情報決定****
                Dim paramDataInfo As New PrintShijiDataInfo()
                ' The edit-control name here is the form-paper counterpart of the one used in the
                ' first branch.
                paramDataInfo.Add("ZaiBmRengetsuOutputFormEditControl", Nothing, resultData)
                Call ReportStartCallingAuto(paramDataInfo)
                ' Drops this method's reference to the result once it has been handed to the
                ' report starter.
                resultData = Nothing

            End If

        Catch ex As Exception
            ' Any exception from validation, recalculation or report creation ends up here.
            UIUtil.ShowErrorMessage("F9:出力開始実行時に例外が発生しました。", ex)
        Finally
            ' Runs on every exit, including the early Returns, so the progress window never stays
            ' open. CloseProgress may therefore run twice on the normal path.
            CloseProgress()
        End Try

    End Sub


#End Region

    '---------------------------------------------------------------------------------
    '　Name        : uclFunction_F12KeyDown
    '　Description : F12:終了
    '--------------------------------------------------------------------------------
    Private Sub uclFunction_F12KeyDown() Handles uclFunction.F12KeyDown

        ' Closes this screen only; SF12 closes every screen.
        Try
            '****画面を閉じる****
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    '---------------------------------------------------------------------------------
    '　Name        : uclFunction_SF2KeyDown
    '　Description : SF2:案内前進キー押下
    '--------------------------------------------------------------------------------
    Private Sub uclFunction_SF2KeyDown() Handles uclFunction.SF2KeyDown

        ' SF2 is enabled only while a month or department editor has focus, so the guard ignores
        ' the key everywhere else.
        Try
            'SF2ボタンが使用可能か判定
            If uclFunction.SF2Enabled = False Then
                Return
            End If

            'コントロール判定
            Dim ctrl As ZaiFwBumonIDTextEditor = TryCast(ActiveControl, ZaiFwBumonIDTextEditor)
            ' The active control is tested as a department editor first, then as a month editor;
            ' any other control does nothing.
            If ctrl IsNot Nothing Then
                ' True pages the guide forward.
                ctrl.PageScroll(True)
            Else
                Dim ctrltsuki As ZaiFwTsukiAppointTextEditor = TryCast(ActiveControl, ZaiFwTsukiAppointTextEditor)

                If ctrltsuki IsNot Nothing Then
                    ' The month editor pages forward the same way.
                    ctrltsuki.PageScroll(True)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進実行時に例外が発生しました。", ex)
        End Try

    End Sub

    '---------------------------------------------------------------------------------
    '　Name        : uclBaseFunction_SF3KeyDown
    '　Description : SF3:案内後退キー押下
    '--------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclFunction.SF3KeyDown

        ' Mirrors SF2, but pages backward.
        Try
            'SF3ボタンが使用可能か判定
            If uclFunction.SF3Enabled = False Then
                Return
            End If

            'コントロール判定
            Dim ctrl As ZaiFwBumonIDTextEditor = TryCast(ActiveControl, ZaiFwBumonIDTextEditor)
            If ctrl IsNot Nothing Then
                ' False pages the guide backward.
                ctrl.PageScroll(False)
            Else
                Dim ctrltsuki As ZaiFwTsukiAppointTextEditor = TryCast(ActiveControl, ZaiFwTsukiAppointTextEditor)

                If ctrltsuki IsNot Nothing Then
                    ' The month editor pages backward the same way.
                    ctrltsuki.PageScroll(False)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退実行時に例外が発生しました。", ex)
        End Try

    End Sub

    '---------------------------------------------------------------------------------
    '　Name        : uclBaseFunction_SF12KeyDown
    '　Description : SF12:全終了
    '--------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclFunction.SF12KeyDown

        ' Honours the enabled state of SF12 before acting.
        Try
            'SF12ボタンが使用可能か判定
            If uclFunction.SF12Enabled = False Then
                Return
            End If
            ' Closes all screens through the shared FormController instance, not just this form.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
        End Try

    End Sub
    ''' <summary>
    ''' Called from every month and department Enter handler. The Nothing check keeps it from
    ''' throwing if a focus event arrives while the function-key bar is not set.
    ''' </summary>
    Private Sub EnabledFunction_Guide()
        If IsNothing(uclFunction) = False Then
            ' Labels and enables both guide keys together, so SF2 and SF3 are always on or off as
            ' a pair.
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = "案内後退"
            uclFunction.SF3Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The counterpart called from every Leave handler; blanking the labels hides the keys'
    ''' captions.
    ''' </summary>
    Private Sub DisabledFunction_Guide()
        If IsNothing(uclFunction) = False Then
            ' Turning the keys off here is what makes the SF2/SF3 handlers return early outside
            ' the editors.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        End If

    End Sub
    ''' <summary>入力チェック</summary>
    Private Function IsValidInputData() As Boolean

        '背景色を元に戻す
        uclFromOutputMonth.ClearError()             '出力月（自）

        ' Every error highlight is cleared first, so only the control that fails this run stays
        ' marked.
        uclToOutputMonth.ClearError()               '出力月（至）

        uclFromBumonCode.ClearError()            '部門（自）
        uclToBumonCode.ClearError()              '部門（至）


        ' The checks run in a fixed order and the first failure wins: each one marks its control,
        ' shows a message, moves focus there and returns False.
        If uclFromOutputMonth.Value Is Nothing Then
            '出力月（自）の値チェック
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclFromOutputMonth.Focus()
            Return False
        End If

        ' Both month ends are required; a To left blank by a non-Enter exit is caught here.
        If uclToOutputMonth.Value Is Nothing Then
            '出力月（至）の値チェック
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' Compares month counts. Example: From 6 and To 3 fails, and the To editor is marked.
        If (uclToOutputMonth.GetTsukisu() < uclFromOutputMonth.GetTsukisu()) Then
            '期間始<終了かのチェック
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
            uclToOutputMonth.Focus()
            Return False
        End If

        ' A To code without a From code is rejected. Both empty means no range and passes every
        ' department check below.
        If uclFromBumonCode.Text.Equals(String.Empty) AndAlso Not uclToBumonCode.Text.Equals(String.Empty) Then
            '部門（自）部門（至）の入力チェック
            uclFromBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode")
            uclFromBumonCode.Focus()
            Return False
        End If

        If Not uclFromBumonCode.Text.Equals(String.Empty) Then
            ' A From code that does not resolve to a department (internal ID -1) is rejected.
            If uclFromBumonCode.GetBumonNaibuID().Equals(InvalidNaibuId) Then
                '部門（自）部門（至）の入力チェック
                uclFromBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode")
                uclFromBumonCode.Focus()
                Return False
            End If
        End If

        ' A From code without a To code is rejected. The Enter shortcut on the To editor normally
        ' fills it in.
        If Not uclFromBumonCode.Text.Equals(String.Empty) AndAlso uclToBumonCode.Text.Equals(String.Empty) Then
            '部門（自）部門（至）の入力チェック
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode")
            uclToBumonCode.Focus()
            Return False
        End If

        If Not uclToBumonCode.Text.Equals(String.Empty) Then
            ' The same existence check for the To code.
            If uclToBumonCode.GetBumonNaibuID().Equals(InvalidNaibuId) Then
                '部門（自）部門（至）の入力チェック
                uclToBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode")
                uclToBumonCode.Focus()
                Return False
            End If
        End If

        ' Codes are compared as text with the default culture comparison, character by character,
        ' not as numbers. Example: From "20" and To "100" is rejected, because "100" sorts before
        ' "20".
        If String.Compare(uclToBumonCode.Text, uclFromBumonCode.Text) < 0 Then
            '入力部門範囲チェック
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
            uclToBumonCode.Focus()
            Return False
        End If

        '帳表選択のチェック
        If optSonekiKeisanshoOutputKbn1.Checked AndAlso optSeizogenkaOutputKbn1.Checked Then
            UIUtil.ShowMessage(UserContext, "Zai_Err_ChohyoSentakuNoList")       '帳表が選択されていません。
            Return False
        End If

        ' Reached only when every check passes, with all error highlights cleared.
        Return True
    End Function
    ''' <summary>
    ''' Called from F9 before the report data is built. Allocation is recalculated only when the
    ''' amount type is actual (実績); for budget it does nothing. Its own titled progress window is
    ''' shown and closed around the gateway call. It passes 1, the To month's Value converted with
    ''' CInt, and the year-end journal flag as the string "1" or "0".
    ''' </summary>
    Private Sub CallSetBumonHaifugaku(kessanUmuKbn As String)
        '金額種類が実績の時 
        If optKingakuType0.Checked Then
            ShowProgress(HaifugakuTitle, HaifugakuMessage)
            '配賦額計算
            Call New ZaiFw2SetBumonHaifugakuLogicGW().SetBumonHaifugaku(UserContext, 1, CInt(uclToOutputMonth.Value), kessanUmuKbn)
            CloseProgress()
        End If
    End Sub
End Class
