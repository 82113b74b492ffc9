' Collects print requests for one of three listings, chosen by ChohyoNameKbn before the form is
' shown. Load reads that value once: it picks the report key handed to GetReportList, shows the
' account range group only for code 0, and hides the all-close key unless IsEnabledAllClose is
' set. F9 branches on the same value. For code 0 it first checks the from/to account codes with
' IsValidForm and sends them to its gateway; the other two gateways take only the user context.
' Each branch then prints the result through ReportStartCallingAuto unless OutputDataFlg reports
' no data. The two account code editors switch the SF2/SF3 scroll keys on while focused, refresh
' their name fields, and fill in a blank partner code on a particular exit key; every event
' handler catches its own exceptions and shows them as an error message.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("1.0.1")> _
Public Class frmZaiMsTekiyoOutput

#Region "定数宣言"
    ''' <summary>
    ''' Labels given to SF2 and SF3 while either account code editor has focus; the Leave handlers
    ''' blank them again.
    ''' </summary>
    Private Const SF2Text As String = "案内前進"
    Private Const SF3Text As String = "案内後退"
    ''' <summary>
    ''' Values ChohyoNameKbn is compared against in Load and F9; any other value matches no branch,
    ''' so Load leaves the report slot as Nothing and F9 does nothing.
    ''' </summary>
    Private Const MsRensoTekiyoCode As Integer = 0
    Private Const MsKeyTekiyoCode As Integer = 1
    Private Const MsCodeTekiyoCode As Integer = 2
    ''' <summary>
    ''' Report keys passed to GetReportList at load; F9 registers print data under separate names
    ''' ending in "Edit".
    ''' </summary>
    Private Const MsRensoTekiyo As String = "MsRensoTekiyo"
    Private Const MsKeyTekiyo As String = "MsKeyTekiyo"
    Private Const MsCodeTekiyo As String = "MsCodeTekiyo"

#End Region

#Region "変数宣言"
    '帳票名区分
    Private m_ChohyoNameKbn As Integer
    '全終了ボタン押下可否フラグ
    Private isEnbAllClose As Boolean = False
#End Region

#Region "コンストラクタ"
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' Must be assigned before the form loads, because Load reads it once to choose the report and
    ''' the range group's visibility, while F9 reads it again on every press.
    ''' </summary>
    Public Property ChohyoNameKbn() As Integer
        Get
            Return m_ChohyoNameKbn
        End Get
        Set(ByVal Value As Integer)
            m_ChohyoNameKbn = Value
        End Set
    End Property

    ''' <summary>
    ''' Only consulted in Load, so it has to be set before the form is shown; when False the SF12
    ''' key is blanked and disabled, and setting it True later does not restore it.
    ''' </summary>
    Public Property IsEnabledAllClose() As Boolean
        Get
            Return isEnbAllClose
        End Get
        Set(ByVal value As Boolean)
            isEnbAllClose = value
        End Set
    End Property

#End Region
#Region "イベント定義"
    ''' <summary>
    ''' FORM_LOAD処理
    ''' </summary>
    ''' <param name="sender">この画面のフォーム</param>
    ''' <param name="e">EventArgs</param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            '全終了ボタンを押下できるか否か
            If IsEnabledAllClose = False Then
                ' Clearing the text as well as disabling the key keeps SF12 from being shown, so
                ' FormController.AllClose cannot be reached from this screen.
                uclFunction.SF12KeyText = String.Empty
                uclFunction.SF12Enabled = False
            End If
            '対象帳票情報データセットの取得
            Dim oReport(0) As String

            ' Equals compares the Integer values, so this matches the same cases as the "=" tests
            ' in F9.
            If ChohyoNameKbn.Equals(MsRensoTekiyoCode) Then
                oReport(0) = MsRensoTekiyo
                ' The from/to account range is only read by the code 0 branch of F9, so the group
                ' is shown only for that listing.
                gpbKamokuHanni.Visible = True
            ElseIf ChohyoNameKbn.Equals(MsKeyTekiyoCode) Then
                oReport(0) = MsKeyTekiyo
                gpbKamokuHanni.Visible = False
            ElseIf ChohyoNameKbn.Equals(MsCodeTekiyoCode) Then
                oReport(0) = MsCodeTekiyo
                gpbKamokuHanni.Visible = False
            End If
            ' A one-element array holding the selected report key is passed to GetReportList.
            GetReportList(oReport)

        Catch ex As Exception
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("摘要一覧表出力画面の表示に失敗しました。", _
                           ex, _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error, _
                           False)

        End Try
    End Sub

    ''' <summary>
    ''' F9KeyDownボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoOutput_F9KeyDown() Handles MyBase.F9KeyDown

        Try
            '連想摘要一覧表の場合
            If ChohyoNameKbn = MsRensoTekiyoCode Then
                '確定処理
                If IsValidForm() = False Then Exit Sub

                ' Trimmed text is passed as-is; when both editors are blank IsValidForm succeeds
                ' and two empty strings reach CreateReportData.
                Dim strFromCode As String = Me.uclFromKamokuCode.Text.Trim
                Dim strToCode As String = Me.uclToKamokuCode.Text.Trim
                Dim objCreate As ServiceGateway.ZaiMsRensoTekiyoOutputCreateLogicGW = New ServiceGateway.ZaiMsRensoTekiyoOutputCreateLogicGW
                Dim PrintData As New PrintShijiDataInfo()
                Dim dataset As Data.ZaiMsRensoTekiyoOutputResultData

                ' Builds the code 0 listing for the range, e.g. from "100" to "300", after
                ' IsValidForm has rejected a half-filled or reversed range.
                dataset = objCreate.CreateReportData(UserContext, _
                                                    strFromCode, _
                                                    strToCode)

                ' When the gateway finds nothing to print, the no-data message is shown and the
                ' method returns without building or starting a print job.
                If dataset.OutputDataFlg = False Then
                    '対象データ無し Check No.927
                    UIUtil.ShowMessage(UserContext, _
                                       "Zai_Err_OutputNoData", _
                                       "", "", "", "", "", "")
                    Return
                End If

                ' The result set is registered under its edit name with Nothing as the second
                ' argument; ReportStartCallingAuto then prints from this collection.
                PrintData.Add("ZaiMsRensoTekiyoOutputEdit", Nothing, dataset)

                '連想摘要一覧表印刷実行
                ReportStartCallingAuto(PrintData)

                ' Drops the local reference once printing has been started.
                dataset = Nothing

                '摘要キー一覧表の場合
            ElseIf ChohyoNameKbn = MsKeyTekiyoCode Then
                ' This listing takes no account range, so there is no form check and only the user
                ' context goes to the gateway.
                Dim objCreate As ServiceGateway.ZaiMsKeyTekiyoOutputCreateLogicGW = New ServiceGateway.ZaiMsKeyTekiyoOutputCreateLogicGW
                Dim PrintData As New PrintShijiDataInfo()
                Dim dataset As Data.ZaiMsKeyTekiyoOutputResultData

                ' Same flow as the code 0 branch: fetch, stop on OutputDataFlg = False, otherwise
                ' print.
                dataset = objCreate.CreateReportData(UserContext)

                If dataset.OutputDataFlg = False Then
                    '対象データ無し Check No.927
                    UIUtil.ShowMessage(UserContext, _
                                        "Zai_Err_OutputNoData", _
                                        "", "", "", "", "", "")
                    Return
                End If

                PrintData.Add("ZaiMsKeyTekiyoOutputEdit", Nothing, dataset)

                '摘要キー一覧表印刷実行
                ReportStartCallingAuto(PrintData)

                dataset = Nothing
                '摘要コード一覧表の場合
            ElseIf ChohyoNameKbn = MsCodeTekiyoCode Then
                ' Like the key listing, the code listing is built from the user context alone.
                Dim objCreate As ServiceGateway.ZaiMsCodeTekiyoOutputCreateLogicGW = New ServiceGateway.ZaiMsCodeTekiyoOutputCreateLogicGW
                Dim PrintData As New PrintShijiDataInfo()
                Dim dataset As Data.ZaiMsCodeTekiyoOutputResultData

                ' Same fetch, no-data check and print sequence as the other two branches,
                ' registered under its own edit name.
                dataset = objCreate.CreateReportData(UserContext)

                If dataset.OutputDataFlg = False Then
                    '対象データ無し Check No.927
                    UIUtil.ShowMessage(UserContext, _
                                       "Zai_Err_OutputNoData", _
                                       "", "", "", "", "", "")
                    Return
                End If

                PrintData.Add("ZaiMsCodeTekiyoOutputEdit", Nothing, dataset)

                '摘要コード一覧表印刷実行
                ReportStartCallingAuto(PrintData)

                dataset = Nothing

            End If

        Catch ex As Exception
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("摘要一覧表出力画面：F9KeyDown処理でエラーが発生しました。", _
                           ex, _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error, _
                           False)

        End Try

    End Sub

    ''' <summary>
    ''' F12KeyDownボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            ' Closes only this screen, whereas SF12 asks FormController to close all screens.
            Me.CloseMe()

        Catch ex As Exception
            'エラーメッセージを表示する
            UIUtil.ShowErrorMessage("摘要一覧表出力画面：F12KeyDown処理でエラーが発生しました。", _
                           ex, _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error, _
                           False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShKamokuOutput_SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            ' SF2 only scrolls when an account code editor has focus; PageScroll(True) pages
            ' forward through its guide and SF3 passes False to page back.
            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiShKamokuOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            ' The type check keeps SF3 from acting when some other control has focus, even though
            ' the Enter/Leave handlers already enable the key only for the two editors.
            If TypeOf Me.ActiveControl Is ZaiFwKamokuIDTextEditor Then
                DirectCast(Me.ActiveControl, ZaiFwKamokuIDTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiMsTekiyoOutput_SF12KeyDown() Handles MyBase.SF12KeyDown
        ' Reachable only when IsEnabledAllClose was True at load, because otherwise Load disables
        ' SF12.
        Try
            '全ての画面を閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            'エラーメッセージを表示する
            Framework.UI.UIUtil.ShowErrorMessage("摘要一覧表出力画面：SF12KeyDown処理でエラーが発生しました。", _
                           ex, _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error, _
                           False)

        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)にフォーカスが移った時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Enter
        Try
            ' WinForms fires Leave on the old control before Enter on the new one, so moving
            ' between the two editors ends with SF2/SF3 enabled.
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)にフォーカスが移った時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)からフォーカスが移る時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Leave
        Try
            ' Disabling SF2/SF3 on leave keeps the scroll keys out of use while a non-editor
            ' control has focus.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からフォーカスが移る時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)が確定した時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromKamokuCode.Validated
        Try
            ' The name lookup runs only after an edit; resetting Modified stops the next
            ' validation from repeating the lookup when nothing changed.
            If Me.uclFromKamokuCode.Modified = False Then
                Return
            End If
            Me.uclFromKamokuCode.Modified = False
            ' Refreshes the display-only name from the code just entered.
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)が確定した時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)からキー押下によってフォーカスが外れる時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKamokuCode.KeyExit
        Try
            ' When the editor exits with ExitKeys value 3 while the from code is blank, the to
            ' code and its name are also blanked. This leaves the range fully empty, which
            ' IsValidForm accepts.
            If e.Key = CType(3, GrapeCity.Win.Input.ExitKeys) AndAlso Me.uclFromKamokuCode.DBValue Is DBNull.Value Then
                Me.uclToKamokuCode.DBValue = DBNull.Value
                Me.txtToKamokuName.Clear()

                ' Error marks from an earlier failed F9 check are removed because the cleared
                ' range is now consistent.
                Me.uclFromKamokuCode.ClearError()
                Me.uclToKamokuCode.ClearError()

                ' Starting the search at the to editor and moving forward skips that editor, since
                ' it was just cleared.
                Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(自)でガイドが選択された時処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromKamokuCode_GuideSelected(SelectData As DataSet) Handles uclFromKamokuCode.GuideSelected
        Try
            ' A guide pick fills the name immediately and moves focus to the control after the
            ' from editor, so the user goes straight on to the to code.
            Me.txtFromKamokuName.Text = Me.uclFromKamokuCode.GetKamokuname()
            Me.SelectNextControl(Me.uclFromKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(自)でガイドが選択された時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)にフォーカスが移った時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Enter
        Try
            ' Same key setup as for the from editor, so both editors can page their guides with
            ' SF2/SF3.
            uclFunction.SF2KeyText = SF2Text
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = SF3Text
            uclFunction.SF3Enabled = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)にフォーカスが移った時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)からフォーカスが移る時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Leave
        Try
            ' Mirrors the from editor's Leave handler and hides the scroll keys again.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からフォーカスが移る時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)が確定した時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToKamokuCode.Validated
        Try
            ' Same Modified guard as the from editor; the flag is reset so the name is looked up
            ' once per edit.
            If Me.uclToKamokuCode.Modified = False Then
                Return
            End If
            Me.uclToKamokuCode.Modified = False
            Me.txtToKamokuName.Text = Me.uclToKamokuCode.GetKamokuname()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)が確定した時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)からキー押下によってフォーカスが外れる時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKamokuCode.KeyExit
        Try
            ' Exiting the to editor blank with ExitKeys value 3 copies the from code and name into
            ' it, e.g. from "100" to blank becomes a single-code range "100" to "100".
            If e.Key = CType(3, GrapeCity.Win.Input.ExitKeys) AndAlso Me.uclToKamokuCode.DBValue Is DBNull.Value Then
                Me.uclToKamokuCode.DBValue = Me.uclFromKamokuCode.DBValue
                Me.txtToKamokuName.DBValue = Me.txtFromKamokuName.DBValue

                ' After the copy both sides agree, so any error marks left by IsValidForm are
                ' cleared.
                Me.uclFromKamokuCode.ClearError()
                Me.uclToKamokuCode.ClearError()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード(至)でガイドが選択された時処理
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToKamokuCode_GuideSelected(SelectData As DataSet) Handles uclToKamokuCode.GuideSelected
        Try
            ' As with the from editor, the name is filled and focus moves forward once a guide row
            ' is chosen.
            Me.txtToKamokuName.Text = Me.uclToKamokuCode.GetKamokuname()
            Me.SelectNextControl(Me.uclToKamokuCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("科目コード(至)でガイドが選択された時に例外が発生しました。", _
                            ex, _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error, _
                            False)
        End Try
    End Sub
#End Region

#Region "ヘルパー関数定義"
    ''' <summary>
    ''' フォーム内のチェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean

        ' Errors from a previous attempt are cleared first, so only the side failing this time is
        ' marked.
        uclFromKamokuCode.ClearError()
        uclToKamokuCode.ClearError()
        ' 科目コード（自）より科目コード（至）が小なりのエラー
        If uclFromKamokuCode.DBValue Is DBNull.Value AndAlso uclToKamokuCode.DBValue IsNot DBNull.Value Then
            uclFromKamokuCode.SetError()
            UIUtil.ShowMessage(UserContext, _
                "Zai_Err_KamokuCode", _
                "", "", "", "", "", "")
            uclFromKamokuCode.Focus()
            Return False
        ElseIf uclToKamokuCode.DBValue Is DBNull.Value AndAlso uclFromKamokuCode.DBValue IsNot DBNull.Value Then
            uclToKamokuCode.SetError()
            UIUtil.ShowMessage(UserContext, _
                "Zai_Err_KamokuCode", _
                "", "", "", "", "", "")
            uclToKamokuCode.Focus()
            Return False

        ElseIf uclToKamokuCode.Text < uclFromKamokuCode.Text Then
            ' A reversed range marks and focuses the to editor and reports it with its own
            ' message.
            uclToKamokuCode.SetError()
            UIUtil.ShowMessage(UserContext, _
                "Zai_Err_JiOver", _
                "", "", "", "", "", "")
            uclToKamokuCode.Focus()
            Return False
        End If

        ' Reached when both codes are blank, or both are filled and the to text is not less than
        ' the from text.
        Return True
    End Function

#End Region


End Class
