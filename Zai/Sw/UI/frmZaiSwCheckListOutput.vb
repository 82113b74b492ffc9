' Collects the settings for a journal check list report and, on F9, validates them and builds the
' input for report creation. The settings are the period kind, an output month range, the check
' list kind, the output style and order, a closing-entry filter and up to five total account IDs.
' The kikbn field is shared state: the period radio buttons set it and push it to both month
' editors and the slip search control. The F9 handler then uses it for the range checks and for
' building the search condition. Load must fill the input-person combo before InitCheckListInput,
' which selects the current user in it. Enter/Leave handlers turn the SF2/SF3 guide keys on and
' off, and the SF2/SF3 handlers check that state before paging the focused control.
Option Explicit On
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' Relies on members of frmZaiFwPrintShijiBase that are not declared here, such as GetReportList,
''' ShowProgress, CloseProgress, ReportStartCallingAuto, UserContext, uclFunction and the
''' function-key events it handles through MyBase.
''' </summary>
Public Class frmZaiSwCheckListOutput
    Inherits Zai.Fw.Report.frmZaiFwPrintShijiBase

    ''' <summary>
    ''' Period kind read by the month range checks, the slip search control and the report input.
    ''' Only optOutputKbn0_CheckedChanged assigns it, so until one of those radio buttons raises
    ''' CheckedChanged it holds the enum's default value.
    ''' </summary>
    Private kikbn As Zai.Fw.Data.ZaiFwConst.KiKbn
    ''' <summary>
    ''' Internal account ID written into the first total account editor at Load; this untyped
    ''' constant is inferred as Integer.
    ''' </summary>
    Const Genkin = 1004

    '科目内部ID
    Private ReadOnly Property UclKamokuCode(ByVal i As Integer) As ZaiFwKamokuIDTextEditor
        Get
            ' Maps indexes 0 to 4 onto the five total account editors so callers can loop over
            ' them. Any other index returns Nothing, and a member call on that result would throw,
            ' so the loops in the F9 handler and IsValidDuplicateKamoku stay within 0 To 4.
            Select Case i
                Case 0
                    Return uclTotalOutputKamokuCode0

                Case 1
                    Return uclTotalOutputKamokuCode1

                Case 2
                    Return uclTotalOutputKamokuCode2

                Case 3
                    Return uclTotalOutputKamokuCode3

                Case 4
                    Return uclTotalOutputKamokuCode4

                Case Else
                    Return Nothing
            End Select
        End Get
    End Property

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ。
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化処理を追加してください。
    End Sub
#End Region

#Region "チェック内容ラジオボタン変更時イベント"
    ''' <summary>
    ''' Shared by the three check list kind buttons. CheckedChanged fires both for the button being
    ''' unchecked and for the one being checked, so a single switch runs this twice. It reads the
    ''' Checked states instead of sender, so both runs end in the same control state.
    ''' </summary>
    Private Sub optCheckListContent_CheckedChanged(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles optCheckListContent0.CheckedChanged, _
        optCheckListContent1.CheckedChanged, optCheckListContent2.CheckedChanged

        Try
            ' The first two kinds leave the input date and person disabled and reset them to today
            ' and the current user. Only the third kind enables those fields, and it keeps
            ' whatever values they already hold.
            If optCheckListContent0.Checked Then
                '1:仕訳チェックリストの場合
                uclDenpyoSreach.Enabled = True
                txtCheckListInputDate.Enabled = False
                cboCheckListInputTanto.Enabled = False
                uclCheckListInputDate.Enabled = False
                uclCheckListInputTanto.Enabled = False
                '仕訳入力日と仕訳入力者を初期化
                InitCheckListInput()

            ElseIf optCheckListContent1.Checked Then
                '2:仕訳チェックリスト（付箋内容）の場合
                uclDenpyoSreach.Enabled = True
                txtCheckListInputDate.Enabled = False
                cboCheckListInputTanto.Enabled = False
                uclCheckListInputDate.Enabled = False
                uclCheckListInputTanto.Enabled = False
                '仕訳入力日と仕訳入力者を初期化
                InitCheckListInput()

            Else
                '3:入力チェックリストの場合
                uclDenpyoSreach.Enabled = False
                txtCheckListInputDate.Enabled = True
                cboCheckListInputTanto.Enabled = True
                uclCheckListInputDate.Enabled = True
                uclCheckListInputTanto.Enabled = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "チェック内容ラジオボタン変更処理で障害が発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "出力様式ラジオボタン変更時イベント"
    ''' <summary>
    ''' Also wired to optOutputJunjo1, but every call decides by optOutputStyle0.Checked alone. When
    ''' it runs from that button it reloads the report list for the current style.
    ''' </summary>
    Private Sub optOutputStyle_CheckedChanged(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles optOutputStyle0.CheckedChanged, _
        optOutputJunjo1.CheckedChanged

        Try
            '出力様式を取得
            If optOutputStyle0.Checked Then
                '標準様式の場合
                '仕訳チェックリスト
                Me.GetReportList(New String() {"SwCheckListStandard"})
                optCheckListContent1.Enabled = True

            Else
                '圧縮様式の場合
                '帳票一覧データの取得
                Me.GetReportList(New String() {"SwCheckListAsshuku"})
                ' The compressed layout does not offer the second check list kind. If that kind is
                ' selected, the first kind is checked before the button is disabled, so no
                ' disabled button is left selected. Checking it raises
                ' optCheckListContent_CheckedChanged, which resets the input date and person.
                If optCheckListContent1.Checked = True Then
                    optCheckListContent0.Checked = True
                End If
                optCheckListContent1.Enabled = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "出力様式ラジオボタン変更処理で障害が発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' フォームLoad時のイベント。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwCheckListOutput_Load(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters here: the combo is filled first so InitCheckListInput can find the current
        ' user in it, and the account name is read only after its ID has been set.
        Try

            '仕訳入力者コンボの選択候補を設定
            Call Me.SetCboCheckListInputTantoItems()

            '初期表示する勘定科目をセット(1)
            uclTotalOutputKamokuCode0.SetNaibuIDDBValue(Genkin)

            '初期表示する勘定科目の勘定科目名称をセット(1)
            txtTotalOutputKamokuName0.Text = uclTotalOutputKamokuCode0.GetKamokuname()

            ' 仕訳入力日と仕訳入力者を初期化
            Call Me.InitCheckListInput()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "仕訳チェックリスト出力画面のLOADに失敗しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6:出力様式実行時処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwCheckListOutput_F6KeyDown() Handles MyBase.F6KeyDown
        Try
            ' Using disposes the print style dialog once the modal ShowDialog call returns.
            Using frmPrintStyleInput As New Zai.Fw2.UI.frmZaiFw2PrintStyleInput

                FormController.Instance.ShowDialog(frmPrintStyleInput, _
                                                   Me, Nothing)

            End Using

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
            "F6:出力様式を押下した時に例外が発生しまし。", _
            ex, MessageBoxButtons.OK, _
            MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9:指示書作成実行時処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwCheckListOutput_F9KeyDown() Handles MyBase.F9KeyDown
        ' Runs the full output sequence: clear error marks, validate, check the month range, the
        ' input date, duplicate accounts and the slip search range, then build the search and
        ' input data, create the report data and start printing. Every early exit after
        ' ShowProgress calls CloseProgress first, and Finally calls it again.
        Dim reportLogic As Zai.Sw.UI.ServiceGateway.ZaiSwCheckListOutputCreateLogicGW
        Dim inputData As ZaiSwCheckListInputData
        Dim resultData As ZaiSwCheckListOutputResultData
        Dim SearchJoken As Zai.Fw2.Data.ZaiFw2SearchJyokenData
        Dim ZaiFwTsukisuCalcLogicGW As Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Try

            '入力チェック前にエラー状態をクリア
            uclOutputFromMonth.ClearError()
            uclOutputToMonth.ClearError()
            txtCheckListInputDate.ClearError()

            For i As Integer = 0 To 4
                UclKamokuCode(i).ClearError()
            Next

            '入力チェックを行う
            If Not Me.Validate() Then Exit Sub

            '入力チェック2
            ShowProgress()

            ZaiFwTsukisuCalcLogicGW = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW

            '入力チェック2
            If uclOutputFromMonth.Value Is Nothing Then
                CloseProgress()
                uclOutputFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclOutputFromMonth.Focus()
                Exit Sub
            End If

            '出力月（自）が事業年度の範囲内かチェック
            If ZaiFwTsukisuCalcLogicGW.HasTsukiInputCheck(UserContext, CInt(kikbn), CInt(uclOutputFromMonth.Value)) = False Then
                CloseProgress()
                uclOutputFromMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni")
                uclOutputFromMonth.Focus()
                Exit Sub
            End If

            '入力チェック2
            If uclOutputToMonth.Value Is Nothing Then
                CloseProgress()
                uclOutputToMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclOutputToMonth.Focus()
                Exit Sub
            End If

            '出力月（至）が事業年度の範囲内かチェック
            If ZaiFwTsukisuCalcLogicGW.HasTsukiInputCheck(UserContext, CInt(kikbn), CInt(uclOutputToMonth.Value)) = False Then
                CloseProgress()
                uclOutputToMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JigyonendoHanni")
                uclOutputToMonth.Focus()
                Exit Sub
            End If

            '開始月、終了月の月数を比較してチェック
            If uclOutputToMonth.GetTsukisu < uclOutputFromMonth.GetTsukisu Then
                CloseProgress()
                uclOutputToMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
                uclOutputToMonth.Focus()
                Exit Sub
            End If

            '入力チェック3
            If optCheckListContent2.Checked = True Then
                If txtCheckListInputDate.DBValue Is System.DBNull.Value Then
                    CloseProgress()
                    txtCheckListInputDate.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_Date")
                    txtCheckListInputDate.Focus()
                    Return
                End If
            End If

            '入力チェック4
            If Not IsValidDuplicateKamoku() Then
                Return
            End If

            ' Progress is closed before the slip search range check and reopened after it passes;
            ' no message is shown here when HasErrorData returns True.
            CloseProgress()

            '入力チェック5 伝票検索範囲のチェック
            If uclDenpyoSreach.HasErrorData(kikbn, _
                CInt(uclOutputFromMonth.Value), CInt(uclOutputToMonth.Value)) Then
                Exit Sub
            End If


            'Gatewayで帳票作成、比較表をコール
            ShowProgress()

            ' The search condition comes from the slip search control for the same kikbn and
            ' months that were checked above. The closing-entry and sort settings are then added
            ' as string codes.
            SearchJoken = New ZaiFw2SearchJyokenData

            '検索条件クラス作成
            SearchJoken.ConvertSlipSearchData( _
                                             uclDenpyoSreach.GetSearchData( _
                                             kikbn, _
                                             CInt(uclOutputFromMonth.Value), _
                                             CInt(uclOutputToMonth.Value)))

            '決算仕訳区分
            If optKessanShiwake0.Checked Then
                'すべて
                SearchJoken.KessanShiwakeKbn = "0"

            ElseIf optKessanShiwake1.Checked Then
                '決算仕訳を含まない
                SearchJoken.KessanShiwakeKbn = "1"

            Else
                '決算仕訳のみ
                SearchJoken.KessanShiwakeKbn = "2"
            End If

            '出力順序区分を取得
            If optOutputJunjo0.Checked Then
                '日付順
                SearchJoken.SortNumberKbn = "0"

            Else
                '入力順
                SearchJoken.SortNumberKbn = "1"
            End If

            inputData = New ZaiSwCheckListInputData
            inputData.SearchJyoken = SearchJoken
            '出力区分
            inputData.OutputKbn = CStr(kikbn)
            '出力月（自）
            inputData.OutputMonthFrom = Framework.Library.NullReplace.NInt(uclOutputFromMonth.Value)
            '出力月（至）
            inputData.OutputMonthTo = Framework.Library.NullReplace.NInt(uclOutputToMonth.Value)
            '出力様式区分
            If optOutputStyle0.Checked Then
                '標準
                inputData.OutputYoshikiKbn = "0"
            Else
                '圧縮
                inputData.OutputYoshikiKbn = "1"
            End If

            '月別改ページ
            If optMonthChangePage0.Checked Then
                ' This mapping runs the other way from the other flags: the first page-break
                ' button sends "1" and the second sends "0".
                inputData.MonthKaiPage = "1"
            Else
                inputData.MonthKaiPage = "0"
            End If

            'チェックリスト区分
            If optCheckListContent0.Checked Then
                'チェックリスト区分(仕訳チェックリスト)
                inputData.CheckListKbn = "0"
            ElseIf optCheckListContent1.Checked Then
                'チェックリスト区分(仕訳チェックリスト（付箋内容）)
                inputData.CheckListKbn = "1"
            Else
                'チェックリスト区分(入力チェックリスト)
                inputData.CheckListKbn = "2"
                '仕訳入力日
                inputData.ShiwakeInputDate = txtCheckListInputDate.Value
                '仕訳入力者ID
                '仕訳入力者名称
                If Not cboCheckListInputTanto.SelectedIndex = -1 Then
                    inputData.ShiwakeInputPersonID = NullReplace.NStr(cboCheckListInputTanto.SelectedItem.Value)
                    inputData.ShiwakeInputPersonName = NullReplace.NStr(cboCheckListInputTanto.SelectedItem.Content)
                End If
            End If

            '合計科目１
            If uclTotalOutputKamokuCode0.GetKamokuNaibuID() = -1 Then
                inputData.ShiteiKamoku1 = 0
            Else
                inputData.ShiteiKamoku1 = uclTotalOutputKamokuCode0.GetKamokuNaibuID()
            End If

            ' 合計科目２
            If uclTotalOutputKamokuCode1.GetKamokuNaibuID() = -1 Then
                inputData.ShiteiKamoku2 = 0
            Else
                inputData.ShiteiKamoku2 = uclTotalOutputKamokuCode1.GetKamokuNaibuID()
            End If

            '合計科目３
            If uclTotalOutputKamokuCode2.GetKamokuNaibuID() = -1 Then
                inputData.ShiteiKamoku3 = 0
            Else
                inputData.ShiteiKamoku3 = uclTotalOutputKamokuCode2.GetKamokuNaibuID()
            End If

            '合計科目４
            If uclTotalOutputKamokuCode3.GetKamokuNaibuID() = -1 Then
                inputData.ShiteiKamoku4 = 0
            Else
                inputData.ShiteiKamoku4 = uclTotalOutputKamokuCode3.GetKamokuNaibuID()
            End If

            '合計科目５
            If uclTotalOutputKamokuCode4.GetKamokuNaibuID() = -1 Then
                inputData.ShiteiKamoku5 = 0
            Else
                inputData.ShiteiKamoku5 = uclTotalOutputKamokuCode4.GetKamokuNaibuID
            End If

            'データ作成
            reportLogic = _
                New Zai.Sw.UI.ServiceGateway.ZaiSwCheckListOutputCreateLogicGW
            ' Report creation receives the user context and the complete input. Its OutputDataFlag
            ' tells whether anything was found to print.
            resultData = _
                reportLogic.CreateReportData(UserContext, inputData)

            CloseProgress()

            '帳票出力処理
            If resultData.OutputDataFlag = False Then
                '印刷データが一件もない場合は処理を終了
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
                Exit Sub

            Else
                'データセット→（出力対象切り分け）印刷パラメータに設定。
                Dim data As PrintShijiDataInfo = New PrintShijiDataInfo
                ' The edit name is chosen by the same style button that chose the report list in
                ' optOutputStyle_CheckedChanged.
                If optOutputStyle0.Checked Then
                    data.Add("ZaiSwCheckListStandardOutputEdit", Nothing, resultData)
                Else
                    data.Add("ZaiSwCheckListAsshukuOutputEdit", Nothing, resultData)
                End If

                ReportStartCallingAuto(data)

            End If

            resultData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "伝票検索指示データクラスの取得時に例外が発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        Finally
            ' Runs on every path, including early Exit Sub, Return and exceptions, so the progress
            ' display never stays open.
            CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' F12KeyDown処理。
    ''' </summary>
    ''' <remarks>フォームを閉じる</remarks>
    Private Sub frmZaiSwCheckListOutput_F12KeyDown() _
        Handles MyBase.F12KeyDown
        Try
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "F12KeyDown処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進実行時処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF2KeyDown() Handles MyBase.SF2KeyDown

        Try
            ' SF2 does nothing unless SetEnabledGuideFunction has enabled it, which happens when a
            ' month editor, an account editor or the slip search control gains focus.
            If Not MyBase.uclFunction.SF2Enabled Then Exit Sub

            ' Uses an exact type comparison, so the branch matches only a control whose runtime
            ' type is exactly the month editor, not a subclass.
            If Me.ActiveControl.GetType Is GetType(ZaiFwTsukiAppointTextEditor) Then

                Dim tukiText As ZaiFwTsukiAppointTextEditor = _
                    CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                tukiText.PageScroll(True)

            ElseIf Me.ActiveControl Is uclDenpyoSreach Then
                uclDenpyoSreach.PageScroll(True)

            ElseIf Me.ActiveControl.GetType Is GetType(ZaiFwKamokuIDTextEditor) Then
                Dim zaiFwKamokuIdText As ZaiFwKamokuIDTextEditor = _
                                    CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor)
                zaiFwKamokuIdText.PageScroll(True)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "SF2:終了実行時に例外が発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3:案内後退実行時処理。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MySF3KeyDown() Handles MyBase.SF3KeyDown

        Try
            If Not MyBase.uclFunction.SF3Enabled Then Exit Sub

            ' Same dispatch as SF2, but it passes False to PageScroll to page backward.
            If Me.ActiveControl.GetType Is GetType(ZaiFwTsukiAppointTextEditor) Then

                Dim tukiText As ZaiFwTsukiAppointTextEditor = _
                    CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor)
                tukiText.PageScroll(False)

            ElseIf Me.ActiveControl Is uclDenpyoSreach Then
                uclDenpyoSreach.PageScroll(False)

            ElseIf Me.ActiveControl.GetType Is GetType(ZaiFwKamokuIDTextEditor) Then
                Dim zaiFwKamokuIdText As ZaiFwKamokuIDTextEditor = _
                                    CType(Me.ActiveControl, ZaiFwKamokuIDTextEditor)
                zaiFwKamokuIdText.PageScroll(False)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "SF3:終了実行時に例外が発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12KeyDown処理
    ''' </summary>
    ''' <remarks>全ての画面を閉じる</remarks>
    Private Sub frmZaiSwCheckListOutput_SF12KeyDown() _
        Handles MyBase.SF12KeyDown
        Try
            ' Closes every screen managed by FormController, not just this form.
            Framework.UI.FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "SF12KeyDown処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "出力月（自）"
    ''' <summary>
    ''' Handles Validating for both month editors. Whichever one is the sender, it pushes both
    ''' current months into the slip search defaults. An empty editor becomes 0 through
    ''' CInt(Nothing).
    ''' </summary>
    Private Sub uclOutputFromMonth_Validate(ByVal sender As Object, _
       ByVal e As System.ComponentModel.CancelEventArgs) _
       Handles uclOutputFromMonth.Validating, uclOutputToMonth.Validating
        Try
            Dim tsuki As ZaiFwTsukiAppointTextEditor = _
                                CType(sender, ZaiFwTsukiAppointTextEditor)

            'FromMonth...伝票検索範囲FromMonthにセット
            uclDenpyoSreach.SetDefaultFromMonth(kikbn, CInt(uclOutputFromMonth.Value))

            'ToMonth...伝票検索範囲ToMonthにセット
            uclDenpyoSreach.SetDefaultToMonth(kikbn, CInt(uclOutputToMonth.Value))

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "検証時の処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub

#End Region

#Region "出力月（至）"
    Private Sub uclOutputToMonth_KeyExit(ByVal sender As Object, _
                                    ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
                                    Handles uclOutputToMonth.KeyExit
        Try
            ' Leaving an empty To month with Tab copies the From month into it, which makes a
            ' one-month range. The range is then pushed to the slip search control on every key
            ' exit.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso _
               uclOutputToMonth.Value Is Nothing Then
                uclOutputToMonth.Value = uclOutputFromMonth.Value
            End If

            'FromMonth...伝票検索範囲FromMonthにセット
            uclDenpyoSreach.SetDefaultFromMonth(kikbn, CInt(uclOutputFromMonth.Value))

            'ToMonth...伝票検索範囲ToMonthにセット
            uclDenpyoSreach.SetDefaultToMonth(kikbn, CInt(uclOutputToMonth.Value))

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "Enter押下時の処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Shared by both period buttons. It sets kikbn and pushes the same value to both month editors
    ''' and the slip search control, so their checks and searches all use one period kind.
    ''' </summary>
    Private Sub optOutputKbn0_CheckedChanged(ByVal sender As Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles optOutputKbn0.CheckedChanged, _
        optOutputKbn1.CheckedChanged
        Try
            If optOutputKbn0.Checked Then
                kikbn = ZaiFwConst.KiKbn.Toki

                'COMBOにkikbnを設定
                uclOutputFromMonth.KiKbn = kikbn
                uclOutputToMonth.KiKbn = kikbn
                uclDenpyoSreach.KiKbn = kikbn
            Else
                kikbn = ZaiFwConst.KiKbn.Yoki

                'COMBOにkikbnを設定
                uclOutputFromMonth.KiKbn = kikbn
                uclOutputToMonth.KiKbn = kikbn
                uclDenpyoSreach.KiKbn = kikbn

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "期区分変更時処理(当期)でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' After a guide pick, focus moves forward from this editor: tab-stop controls only, including
    ''' nested controls and wrapping at the end.
    ''' </summary>
    Private Sub uclOutputFromMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
                    Handles uclOutputFromMonth.GuideSelected
        Try
            'フォーカスを次へ
            MyBase.SelectNextControl(uclOutputFromMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "勘定科目ガイドの選択処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub

    Private Sub uclOutputToMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
                    Handles uclOutputToMonth.GuideSelected
        Try
            'フォーカスを次へ
            MyBase.SelectNextControl(uclOutputToMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "勘定科目ガイドの選択処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 仕訳入力日検証時の処理。
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtCheckListInputDate_Validating(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles txtCheckListInputDate.Validating
        ' Keeps focus in the date field while it is empty and the input check list is selected.
        ' Through Me.Validate this also stops the F9 handler.
        Try
            If optCheckListContent2.Checked = True Then
                If txtCheckListInputDate.DBValue Is System.DBNull.Value Then
                    txtCheckListInputDate.SetError()
                    UIUtil.ShowMessage(UserContext, "Zai_Err_Date")
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "仕訳入力日の検証時にエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub


#Region "合計科目１指定"
    ''' <summary>
    ''' Guide selection on each total account editor moves focus to the next tab-stop control after
    ''' it.
    ''' </summary>
    Private Sub uclZandakaKamokuNaibuID0_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclTotalOutputKamokuCode0.GuideSelected
        Try
            'フォーカスを次へ
            MyBase.SelectNextControl(uclTotalOutputKamokuCode0, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "勘定科目ガイドの選択処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目２指定"
    Private Sub uclZandakaKamokuNaibuID1_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclTotalOutputKamokuCode1.GuideSelected
        Try
            'フォーカスを次へ
            MyBase.SelectNextControl(uclTotalOutputKamokuCode1, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "勘定科目ガイドの選択処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目３指定"
    Private Sub uclZandakaKamokuNaibuID2_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclTotalOutputKamokuCode2.GuideSelected
        Try
            'フォーカスを次へ
            MyBase.SelectNextControl(uclTotalOutputKamokuCode2, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "勘定科目ガイドの選択処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目４指定"
    Private Sub uclZandakaKamokuNaibuID3_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclTotalOutputKamokuCode3.GuideSelected
        Try
            'フォーカスを次へ
            MyBase.SelectNextControl(uclTotalOutputKamokuCode3, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "勘定科目ガイドの選択処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目５指定"
    Private Sub uclZandakaKamokuNaibuID4_GuideSelected(ByVal SelectData As System.Data.DataSet) _
            Handles uclTotalOutputKamokuCode4.GuideSelected
        Try
            'フォーカスを次へ
            MyBase.SelectNextControl(txtTotalOutputKamokuName4, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "勘定科目ガイドの選択処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目１確定時処理"
    ''' <summary>
    ''' After each total account editor validates, the name box next to it is refreshed with the
    ''' account name that matches the entered ID.
    ''' </summary>
    Private Sub uclZandakaKamokuNaibuID0_Validated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles uclTotalOutputKamokuCode0.Validated
        Try
            '勘定科目名をセット
            txtTotalOutputKamokuName0.Text = uclTotalOutputKamokuCode0.GetKamokuname

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "科目コード1が確定した場合に行う処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目２確定時処理"
    Private Sub uclZandakaKamokuNaibuID1_Validated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles uclTotalOutputKamokuCode1.Validated
        Try
            '勘定科目名をセット
            txtTotalOutputKamokuName1.Text = uclTotalOutputKamokuCode1.GetKamokuname

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "科目コード2が確定した場合に行う処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目３確定時処理"
    Private Sub uclZandakaKamokuNaibuID2_Validated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles uclTotalOutputKamokuCode2.Validated
        Try
            '勘定科目名をセット
            txtTotalOutputKamokuName2.Text = uclTotalOutputKamokuCode2.GetKamokuname

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "科目コード3が確定した場合に行う処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目４確定時処理"
    Private Sub uclZandakaKamokuNaibuID3_Validated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles uclTotalOutputKamokuCode3.Validated
        Try
            '勘定科目名をセット
            txtTotalOutputKamokuName3.Text = uclTotalOutputKamokuCode3.GetKamokuname

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "科目コード4が確定した場合に行う処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region

#Region "合計科目５確定時処理"
    Private Sub uclZandakaKamokuNaibuID4_Validated(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles uclTotalOutputKamokuCode4.Validated
        Try
            '勘定科目名をセット
            txtTotalOutputKamokuName4.Text = uclTotalOutputKamokuCode4.GetKamokuname

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                    "科目コード5が確定した場合に行う処理でエラーが発生しました。", _
                    ex, MessageBoxButtons.OK, _
                    MessageBoxIcon.Error, False)

        End Try
    End Sub
#End Region


#Region "コントロール別SF2,SF3,SF4のActive・Inactive設定"

#Region "伝票検索範囲エリア用イベント"
    ''' <summary>
    ''' Entering any child of the slip search control turns on the guide keys, and leaving it turns
    ''' them off.
    ''' </summary>
    Private Sub ZaiFwSlipSearchEnter(ByVal sender As Object, ByVal e As System.EventArgs, ByVal hasGuide As Boolean) Handles uclDenpyoSreach.ChildEnter
        'SF2,SF3のKeyTextだけ入れておく
        Call Me.SetEnabledGuideFunction(True)
    End Sub
    Private Sub ZaiFwSlipSearchLeave(ByVal sender As Object, ByVal e As System.EventArgs, ByVal hasGuide As Boolean) Handles uclDenpyoSreach.ChildLeave
        'SF2,SF3のKeyTextだけ入れておく
        Call Me.SetEnabledGuideFunction(False)
    End Sub

#End Region


#Region "出力月用イベント"
    ''' <summary>
    ''' Both month editors enable the guide keys on Enter and disable them on Leave, which gives
    ''' SF2/SF3 a target to page.
    ''' </summary>
    Private Sub ZaiFwTsukiAppointTextEditorEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclOutputFromMonth.Enter, uclOutputToMonth.Enter
        'SF2,SF3のKeyTextだけ入れておく
        Call Me.SetEnabledGuideFunction(True)
    End Sub
    Private Sub ZaiFwTsukiAppointTextEditorLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclOutputFromMonth.Leave, uclOutputToMonth.Leave
        'SF2,SF3のKeyTextだけ入れておく
        Call Me.SetEnabledGuideFunction(False)
    End Sub
#End Region

#Region "勘定科目ID用イベント"
    ''' <summary>
    ''' All five total account editors share the same Enter and Leave guide-key toggling.
    ''' </summary>
    Private Sub ZaiFwKamokuIDTextEditorEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclTotalOutputKamokuCode4.Enter, uclTotalOutputKamokuCode0.Enter, uclTotalOutputKamokuCode1.Enter, uclTotalOutputKamokuCode2.Enter, uclTotalOutputKamokuCode3.Enter
        'SF2,SF3のKeyTextだけ入れておく
        Call Me.SetEnabledGuideFunction(True)
    End Sub
    Private Sub ZaiFwKamokuIDTextEditorLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclTotalOutputKamokuCode4.Leave, uclTotalOutputKamokuCode0.Leave, uclTotalOutputKamokuCode1.Leave, uclTotalOutputKamokuCode2.Leave, uclTotalOutputKamokuCode3.Leave
        'SF2,SF3のKeyTextだけ入れておく
        Call Me.SetEnabledGuideFunction(False)
    End Sub
#End Region

    ''' <summary>
    ''' 各コントロールに制御がある場合の処理
    ''' </summary>
    ''' <param name="isEnabled">Enabledする場合はTrue</param>
    ''' <remarks>SF2,SF3のKeyTextだけ入れておく</remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        'SF2,SF3のKeyTextだけ入れておく
        If isEnabled Then
            Me.uclFunction.SF2KeyText = "案内前進"
            Me.uclFunction.SF3KeyText = "案内後退"
        Else
            Me.uclFunction.SF2KeyText = ""
            Me.uclFunction.SF3KeyText = ""
        End If

        Me.uclFunction.SF2Enabled = isEnabled
        Me.uclFunction.SF3Enabled = isEnabled

    End Sub

#End Region

#Region "会計責任者全員のリストをセット"
    ''' <summary>
    ''' 仕訳入力者コンボの選択候補を設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetCboCheckListInputTantoItems()
        ' Fills the input-person combo with users permitted for the client's ID. For a client that
        ' is not a parent, the parent's ID is used instead.
        Dim gitem As GrapeCity.Win.Input.ComboItem
        Dim komonsakiID As String

        Dim zaiFwFwkUserInfoLogicGW As _
            New Framework.UI.ServiceGateway.FwkUserInfoLogicGW

        '会計責任者取得用の顧問先IDを取得する
        komonsakiID = UserContext.Komonsaki.KomonsakiID

        Dim DataList As Framework.Data.UserInfoResultData()

        ' Using disposes the client info data once the parent check is done. Only its first row is
        ' read.
        Using komonsakiInfoData As Fw.Data.CmmKomonsakiInfoData = _
            New Fw.UI.ServiceGateway.ZaiFwKomonsakiInfoLogicGW().GetKomonsakiInfoData(Me.UserContext)

            '親顧問先ではない場合は親顧問先のIDを取得する
            If komonsakiInfoData.M_CmmKomonsakiInfo(0).ParentKbn = False Then
                Dim svcHoujin As New Framework.UI.ServiceGateway.FwkKomonsakiUtilLogicGW

                komonsakiID = svcHoujin.GetKomonsakiID(UserContext, _
                                                       komonsakiInfoData.M_CmmKomonsakiInfo(0).ParentNaibuID)
            End If
        End Using

        'DataListを取得
        DataList = zaiFwFwkUserInfoLogicGW _
         .GetUserInfoListByKomonsakiPermission(UserContext, komonsakiID, _
                                               UserContext.SubSystemID, _
                                               UserContext.User.IsKomonsakiUser)

        'コンボのクリア
        Me.cboCheckListInputTanto.Items.Clear()

        ' Each item stores the user ID as Value and the abbreviated name as Content.
        ' InitCheckListInput searches Value, and the F9 handler reads both back.
        For i As Integer = 0 To DataList.Length - 1
            gitem = New GrapeCity.Win.Input.ComboItem
            gitem.Value = DataList(i).UserID
            gitem.Content = DataList(i).UserNameRyakusyo
            cboCheckListInputTanto.Items.Add(gitem)
        Next
    End Sub
#End Region

#Region "仕訳入力日と仕訳入力者の初期表示処理"
    ''' <summary>
    ''' 仕訳入力日と仕訳入力者の初期表示処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitCheckListInput()
        '仕訳入力日
        txtCheckListInputDate.Value = Date.Today

        '仕訳入力者
        cboCheckListInputTanto.SelectedIndex = _
            cboCheckListInputTanto.FindObject( _
            UserContext.User.UserID, -1, GrapeCity.Win.Input.TargetMember.Value)
    End Sub
#End Region

#Region "勘定科目の重複入力チェック"
    ''' <summary>
    ''' 勘定科目の重複入力チェック
    ''' </summary>
    ''' <returns>重複しなければTrue</returns>
    ''' <remarks></remarks>
    Private Function IsValidDuplicateKamoku() As Boolean

        ' ArrayList.Contains compares by Equals, so values are compared, not references. Empty
        ' editors are skipped. On the first repeat, the later editor is flagged: with editors 0
        ' and 3 both holding 1004, editor 3 is marked and gets focus.
        Dim aItems As New ArrayList
        Dim js As Integer

        For js = 0 To 4
            If Not Me.UclKamokuCode(js).DBValue Is DBNull.Value Then
                If Not aItems.Contains(Me.UclKamokuCode(js).DBValue) Then
                    aItems.Add(Me.UclKamokuCode(js).DBValue)
                Else
                    Me.UclKamokuCode(js).SetError()
                    ' Closes the progress display because this runs while the F9 handler is still
                    ' showing progress.
                    CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationKanjoCode")
                    Me.UclKamokuCode(js).Focus()
                    Return False
                End If
            End If
        Next

        Return True
    End Function
#End Region

End Class
