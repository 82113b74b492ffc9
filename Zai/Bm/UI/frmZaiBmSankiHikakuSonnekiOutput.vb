' Collects a month range, a department code range and several report options on one screen, checks
' them, runs an allocation calculation and then builds and prints the three-period comparison P&L
' report. The load handler fetches the basic info record once into m_BasicInfoData, and the F9
' handler later reads it to decide whether a project processing check is needed. On F9 the flow
' is: Validate, then IsValidInputData (True means an error), an optional project check,
' GetInsatsuShijiData, CallSetBumonHaifugaku, and CreateReportData on the gateway. The result then
' goes either to a no-data message or to ReportStartCallingAuto. Focus handlers on the month and
' department editors turn the SF2/SF3 guide paging keys on and off, so those keys only work while
' one of those editors has focus.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports GrapeCity.Win.Input

''' <summary>
''' Besides the controls, the only state this form keeps is m_BasicInfoData. The load handler fills
''' it and the F9 handler reads it, so Load has to succeed before printing can use the project
''' management flag.
''' </summary>
Public Class frmZaiBmSankiHikakuSonnekiOutput

#Region " メンバー変数"
    ''' <summary>帳票の出力様式キー</summary>
    Private Const BmSankiHikakuSonneki As String = "BmSankiHikakuSonneki"

    ''' <summary>部門の内部ID未設定の場合の値</summary>
    Private Const InvalidNaibuId As Integer = -1

    ''' <summary>含む</summary>
    Private Const Fukumu As Integer = 1
    ''' <summary>含まない</summary>
    Private Const Fukumanai As Integer = 0

    ''' <summary>円</summary>
    Private Const Yen As Integer = 0
    ''' <summary>千円</summary>
    Private Const SenYen As Integer = 1

    ''' <summary>累計</summary>
    Private Const Ruikei As Integer = 0
    ''' <summary>発生</summary>
    Private Const Hassei As Integer = 1

    ''' <summary>配賦額：含む</summary>
    Private Const HaifugakuFukumu As Integer = 1
    ''' <summary>配賦額：含まない</summary>
    Private Const HaifugakuFukumanai As Integer = 0

    ''' <summary>部門範囲：部門</summary>
    Private Const BumonHanniBumon As Integer = 1
    ''' <summary>部門範囲：任意集計先</summary>
    Private Const BumonHanniNinniShukei As Integer = 2

    ''' <summary>出力データなしメッセージID</summary>
    Private Const ErrOutputNoData As String = "Zai_Err_OutputNoData"
    ''' <summary>月範囲エラーメッセージID</summary>
    Private Const ErrTsukiHanni As String = "Zai_Err_TsukiHanni"
    ''' <summary>自＞至エラーメッセージID</summary>
    Private Const ErrJiOver As String = "Zai_Err_JiOver"
    ''' <summary>部門コードエラーメッセージID</summary>
    Private Const ErrBumonCode As String = "Zai_Err_BumonCode"

    '配賦計算中のメッセージ用
    ''' <summary>配賦額処理中タイトル</summary>
    Private Const HaifugakuTitle As String = "処理中....."
    ''' <summary>配賦額処理中メッセージ</summary>
    Private Const HaifugakuMessage As String = "配賦計算処理中です。" & vbCrLf & "しばらくお待ちください。"

    ''' <summary>基本情報データ</summary>
    Private m_BasicInfoData As ZaiBasicInfoData
#End Region

#Region " フォームロード"
    ''' <summary>
    ''' ロード処理
    ''' </summary>
    Private Sub frmZaiBmSankiHikakuSonnekiOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Basic info is fetched once per form instance, not on every print. GetReportList is given
        ' a one-element array holding only this screen's output style key.
        Try
            '基本情報Data取得
            m_BasicInfoData = New ZaiFwBasicInfoLogicGW().GetBasicInfoData(UserContext)

            GetReportList(New String() {BmSankiHikakuSonneki})
        Catch ex As Exception
            ' The exception is caught and shown here, so the load event ends without rethrowing.
            ' In that case m_BasicInfoData may not have been assigned.
            UIUtil.ShowErrorMessage("画面をロードするときにエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region

#Region " フォーカス・バリデートイベント"

    ''' <summary>
    '''  フォーカスが移った時に発生するイベント
    ''' </summary>
    Private Sub uclFromOutputMonth_Enter(sender As Object, e As EventArgs) _
        Handles uclFromOutputMonth.Enter
        Try
            ' This pairs with the Leave handler's DisabledFunction_Guide call. As focus moves
            ' between editors, the guide keys are enabled on entry and disabled on exit, so
            ' SF2/SF3 act only on the editor that currently has focus.
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  フォーカスが外れる直前に発生するイベント
    ''' </summary>
    Private Sub uclFromOutputMonth_Leave(sender As Object, e As EventArgs) _
        Handles uclFromOutputMonth.Leave
        Try
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  ポップアップガイドを確定した時に発生するイベント
    ''' </summary>
    Private Sub uclFromOutputMonth_GuideSelected(SelectData As DataSet) _
        Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves forward in tab order, with nested controls and
            ' wrapping allowed. That raises this editor's Leave, which disables the guide keys
            ' again.
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（自）でポップアップガイドを選択した時に例外が発生しました", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  フォーカスが移った時に発生するイベント
    ''' </summary>
    Private Sub uclToOutputMonth_Enter(sender As Object, e As EventArgs) _
        Handles uclToOutputMonth.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカスが外れる直前に発生するイベント
    ''' </summary>
    Private Sub uclToOutputMonth_Leave(sender As Object, e As EventArgs) _
        Handles uclToOutputMonth.Leave
        Try
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' キー押下でフォーカスが外れる時に発生するイベント
    ''' </summary>
    Private Sub uclToOutputMonth_KeyExit(sender As Object, e As KeyExitEventArgs) _
        Handles uclToOutputMonth.KeyExit
        Try
            ' If the user presses Down while the To month is blank, the From month is copied in,
            ' so a one-month range needs only one key press. For example, if From holds a month
            ' and To is empty, To gets the same month and the range check in IsValidInputData
            ' passes because the two are equal.
            If e.Key = ExitKeys.Down AndAlso uclToOutputMonth.DBValue Is DBNull.Value Then
                uclToOutputMonth.DBValue = uclFromOutputMonth.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  ポップアップガイドを確定した時に発生するイベント
    ''' </summary>
    Private Sub uclToOutputMonth_GuideSelected(SelectData As DataSet) _
        Handles uclToOutputMonth.GuideSelected
        Try
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）でポップアップガイドを選択した時に例外が発生しました", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門範囲選択が切り替わった時に発生するイベント
    ''' </summary>
    Private Sub optBumonHanniSelect_CheckedChanged(sender As Object, e As EventArgs) _
        Handles optBumonHanniSelect0.CheckedChanged, optBumonHanniSelect1.CheckedChanged
        Try
            ' Both radio buttons share this handler, and CheckedChanged fires for the one being
            ' unchecked as well as for the one being checked. The unchecked call returns early so
            ' the editors are set up only once per switch.
            Dim rb As JalnorexRadioButton = DirectCast(sender, JalnorexRadioButton)
            If Not rb.Checked Then
                Return
            End If

            ' The From and To editors always get identical settings, so both search the same set
            ' of departments. Option 0 clears the level (InvalidNaibuId, -1) and limits the search
            ' to hassei departments. Option 1 switches both editors to NinniShukeisaki at level 1.
            ' GetInsatsuShijiData maps the same two buttons to BumonKbn 1 and 2.
            If rb.Name.Equals(optBumonHanniSelect0.Name) Then
                uclFromBumonCode.IsHasseiBumon = True                      '発生部門のみ
                uclFromBumonCode.IsKyotsuhiBumon = False                   '共通費部門は含まない
                uclFromBumonCode.IsNinniShukeisaki = False                 '任意集計先は含まない
                uclFromBumonCode.BumonLevel = InvalidNaibuId
                uclToBumonCode.IsHasseiBumon = True                        '発生部門のみ
                uclToBumonCode.IsKyotsuhiBumon = False                     '共通費部門は含まない
                uclToBumonCode.IsNinniShukeisaki = False                   '任意集計先は含まない
                uclToBumonCode.BumonLevel = InvalidNaibuId
            ElseIf rb.Name.Equals(optBumonHanniSelect1.Name) Then
                uclFromBumonCode.IsHasseiBumon = False                     '発生部門に限定しない
                uclFromBumonCode.IsKyotsuhiBumon = False                   '共通費部門は含まない
                uclFromBumonCode.IsNinniShukeisaki = True                  '任意集計先
                uclFromBumonCode.BumonLevel = 1
                uclToBumonCode.IsHasseiBumon = False                       '発生部門に限定しない
                uclToBumonCode.IsKyotsuhiBumon = False                     '共通費部門は含まない
                uclToBumonCode.IsNinniShukeisaki = True                    '任意集計先
                uclToBumonCode.BumonLevel = 1
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門範囲選択が切り替わった時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  フォーカスが移った時に発生するイベント
    ''' </summary>
    Private Sub uclFromBumonCode_Enter(sender As Object, e As EventArgs) _
        Handles uclFromBumonCode.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  確定後に発生するイベント
    ''' </summary>
    Private Sub uclFromBumonCode_Validated(sender As Object, e As EventArgs) _
        Handles uclFromBumonCode.Validated
        Try
            ' The department name is looked up again only when the code was edited. Resetting
            ' Modified stops the next Validated from repeating the lookup until the user changes
            ' the code again.
            If uclFromBumonCode.Modified Then
                txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
                uclFromBumonCode.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）が確定した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  キー押下でフォーカスが外れる時に発生するイベント
    ''' </summary>
    Private Sub uclFromBumonCode_KeyExit(sender As Object, e As KeyExitEventArgs) _
        Handles uclFromBumonCode.KeyExit
        Try
            ' Pressing Down on a blank From code also clears the To code and its name, then moves
            ' focus on. This leaves both ends blank, which passes validation, whereas a blank From
            ' with a filled To is rejected.
            If e.Key = ExitKeys.Down AndAlso uclFromBumonCode.Text.Equals(String.Empty) Then
                uclToBumonCode.DBValue = DBNull.Value
                txtToBumonName.Text = String.Empty
                Me.SelectNextControl(uclFromBumonCode, True, True, True, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からキー押下でフォーカスが外れる時に例外が発生しました", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  フォーカスが外れる直前に発生するイベント
    ''' </summary>
    Private Sub uclFromBumonCode_Leave(sender As Object, e As EventArgs) _
        Handles uclFromBumonCode.Leave
        Try
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ポップアップガイドを確定した時に発生するイベント
    ''' </summary>
    Private Sub uclFromBumonCode_GuideSelected(SelectData As DataSet) _
        Handles uclFromBumonCode.GuideSelected
        Try
            ' A guide pick fills the name right away from the chosen code, without waiting for
            ' Validated, and then moves focus to the next control.
            txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
            Me.SelectNextControl(uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（自）でポップアップガイドを選択した時に例外が発生しました", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォーカスが移った時に発生するイベント
    ''' </summary>
    Private Sub uclToBumonCode_Enter(sender As Object, e As EventArgs) _
        Handles uclToBumonCode.Enter
        Try
            EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）にフォーカスする時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確定後に発生するイベント
    ''' </summary>
    Private Sub uclToBumonCode_Validated(sender As Object, e As EventArgs) _
        Handles uclToBumonCode.Validated
        Try
            If uclToBumonCode.Modified Then
                txtToBumonName.Text = uclToBumonCode.GetBumonName()
                uclToBumonCode.Modified = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）が確定した後に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  キー押下でフォーカスが外れる時に発生するイベント
    ''' </summary>
    Private Sub uclToBumonCode_KeyExit(sender As Object, e As KeyExitEventArgs) _
        Handles uclToBumonCode.KeyExit
        Try
            If e.Key = ExitKeys.Down AndAlso uclToBumonCode.Text.Equals(String.Empty) Then
                ' Pressing Down on a blank To code copies the From code, giving a one-department
                ' range. The name is copied from the From name box instead of being looked up
                ' again.
                uclToBumonCode.DBValue = uclFromBumonCode.DBValue
                txtToBumonName.Text = txtFromBumonName.Text
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からキー押下でフォーカスが外れる時に例外が発生しました", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    '''  フォーカスが外れる直前に発生するイベント
    ''' </summary>
    Private Sub uclToBumonCode_Leave(sender As Object, e As EventArgs) _
        Handles uclToBumonCode.Leave
        Try
            DisabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）からフォーカスが外れる時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' ポップアップガイドを確定した時に発生するイベント
    ''' </summary>
    Private Sub uclToBumonCode_GuideSelected(SelectData As DataSet) _
        Handles uclToBumonCode.GuideSelected
        Try
            txtToBumonName.Text = uclToBumonCode.GetBumonName()
            Me.SelectNextControl(uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード（至）でポップアップガイドを選択した時に例外が発生しました", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " ファンクションキー押下処理(F6-F12, SF2-SF12)"

    ''' <summary>
    ''' F6キー押下処理
    ''' </summary>
    Private Sub frmZaiBmSankiHikakuSonnekiOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The modal style input form is disposed by Using as soon as ShowDialog returns.
            Using frm As New frmZaiFw2PrintStyleInput()
                '出力様式登録・訂正の呼び出し（モーダル）
                FormController.Instance.ShowDialog(frm, Me, Nothing)
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力様式登録・訂正画面の呼び出し処理でエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下処理
    ''' </summary>
    Private Sub frmZaiBmSankiHikakuSonnekiOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' Validate() first runs any pending control validation, so the Validated handlers
            ' refresh the names before the checks run. AndAlso skips IsValidInputData if Validate
            ' fails. IsValidInputData returns True on an error, hence the Not.
            If Validate() AndAlso Not IsValidInputData() Then
                'プロジェクト管理を使用する場合、出力月（至）に対し処理中チェックを行う
                If m_BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
                    ' The project flag comes from the first row of the basic info table. Only the
                    ' To month's count is checked here.
                    IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), "1", False)
                End If
                ' 配賦額の計算
                Me.Refresh()

                ' The same input data object drives both the allocation step and report creation,
                ' so both use the same option values.
                Dim inputdata As ZaiBmSankiHikakuSonnekiInputData = GetInsatsuShijiData()

                '配賦額計算
                CallSetBumonHaifugaku(inputdata.KessanShiwake.ToString())
                ' CallSetBumonHaifugaku has already closed its own titled progress box. This opens
                ' a second one for report creation.
                ShowProgress()
                Dim bmSankiHikakuSonnekiOutputResultData As ZaiBmSankiHikakuSonnekiOutputResultData = New ZaiBmSankiHikakuSonnekiOutputResultData

                '帳票編集データ作成処理
                Dim bmSankiHikakuSonnekiOutputCreateLogicGW As ZaiBmSankiHikakuSonnekiOutputCreateLogicGW = New ZaiBmSankiHikakuSonnekiOutputCreateLogicGW

                ' The report data is built through the gateway from UserContext and the input
                ' data. The object created on the previous line is replaced by this result.
                bmSankiHikakuSonnekiOutputResultData = bmSankiHikakuSonnekiOutputCreateLogicGW.CreateReportData(
                                                                UserContext,
                                                                inputdata)

                ' The progress box is closed before any message so the dialog is not covered by
                ' it. The Finally block closes it again, which also covers the exception path.
                CloseProgress()
                ' When OutputDataFlg is False, only the no-data message is shown and no report is
                ' started.
                If Not bmSankiHikakuSonnekiOutputResultData.OutputDataFlg Then
                    UIUtil.ShowMessage(UserContext, ErrOutputNoData, "", "", "", "", "", "")
                Else
                    'データあり

                    '出力帳票の設定クラス
                    Dim printShiji = New PrintShijiDataInfo()
                    'グリッド内容
                    printShiji.Add("ZaiBmSankiHikakuSonnekiOutputEditControl", Nothing, bmSankiHikakuSonnekiOutputResultData)

                    'イベント発行
                    ReportStartCallingAuto(printShiji)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex,
                                       MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' F12キー押下処理
    ''' </summary>
    Private Sub frmZaiBmSankiHikakuSonnekiOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' CloseMe closes only this form. SF12 uses FormController.AllClose to end everything.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了処理でエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下処理
    ''' </summary>
    Private Sub frmZaiBmSankiHikakuSonnekiOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            '前進ボタンを押した場合
            If Not uclFunction.SF2Enabled Then Return

            ' Only the two editor types handled here support guide paging, and any other active
            ' control is ignored. PageScroll(True) pages forward; the SF3 handler passes False to
            ' page backward.
            If TypeOf ActiveControl Is ZaiFwBumonIDTextEditor Then
                DirectCast(ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(True)
            ElseIf TypeOf ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下処理
    ''' </summary>
    Private Sub frmZaiBmSankiHikakuSonnekiOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            '後退ボタンを押した場合
            If Not uclFunction.SF3Enabled Then Return

            If TypeOf ActiveControl Is ZaiFwBumonIDTextEditor Then
                DirectCast(ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(False)
            ElseIf TypeOf ActiveControl Is ZaiFwTsukiAppointTextEditor Then
                DirectCast(ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下処理
    ''' </summary>
    Private Sub frmZaiBmSankiHikakuSonnekiOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了時の処理でエラーが発生しました。", ex,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " その他のイベント"

    ''' <summary>
    '''  ガイドボタンの有効化するメソッド
    ''' </summary>
    Private Sub EnabledFunction_Guide()
        ' If uclFunction is Nothing, nothing is done. Otherwise the caption and the enabled state
        ' are set together so the bar matches what the SF2/SF3 handlers will accept.
        If Not IsNothing(uclFunction) Then
            '案内を有効化する
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF2Enabled = True
            uclFunction.SF3KeyText = "案内後退"
            uclFunction.SF3Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' ガイドボタンの無効化するメソッド
    ''' </summary>
    Private Sub DisabledFunction_Guide()
        ' The captions are blanked and the keys disabled together, which is the state the SF2/SF3
        ' guards test.
        If Not IsNothing(uclFunction) Then
            '案内を無効化する
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF2Enabled = False
            uclFunction.SF3KeyText = String.Empty
            uclFunction.SF3Enabled = False
        End If
    End Sub

#End Region

#Region "入力チェック処理"

    ''' <summary>
    '''入力チェック処理(エラー入力=True,正常入力=False)
    ''' </summary>
    Private Function IsValidInputData() As Boolean
        '入力チェックエラー項目のエラー状態をクリア
        uclFromOutputMonth.ClearError()
        uclToOutputMonth.ClearError()
        uclFromBumonCode.ClearError()
        uclToBumonCode.ClearError()

        ' Error marks left from the previous F9 are cleared first. The checks then run in a fixed
        ' order; the first failure marks its control, shows a message, takes focus and returns
        ' True, so only one error is reported per press.
        If IsNothing(uclFromOutputMonth.Value) Then
            '出力月（自）がNULLの場合
            uclFromOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclFromOutputMonth.Focus()
            Return True
        ElseIf IsNothing(uclToOutputMonth.Value) Then
            '出力月（至）がNULLの場合
            uclToOutputMonth.SetError()
            UIUtil.ShowMessage(UserContext, ErrTsukiHanni, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        ElseIf uclToOutputMonth.GetTsukisu() < uclFromOutputMonth.GetTsukisu() Then
            '出力月（至）が出力月（自）より小さい場合
            uclToOutputMonth.SetError()
            ' Month counts are compared, and equal counts pass. For example, From count 5 and To
            ' count 3 gives 3 < 5, so To is flagged.
            UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
            uclToOutputMonth.Focus()
            Return True
        ElseIf uclFromBumonCode.Text.Equals(String.Empty) _
            AndAlso Not uclToBumonCode.Text.Equals(String.Empty) Then
            '部門コード（自）がブランクで、部門コード（至）がブランクでない場合
            uclFromBumonCode.SetError()
            ' A blank From with a filled To is rejected. The opposite case is caught further down,
            ' so by the final comparison both codes are either blank or filled.
            UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
            uclFromBumonCode.Focus()
            Return True
        End If

        ' A From code that is not blank must resolve to an internal department ID. GetBumonNaibuID
        ' returning InvalidNaibuId (-1) means no department matched the entered code.
        If Not uclFromBumonCode.Text.Equals(String.Empty) Then
            '部門コード（自）がブランクでない場合

            '部門コード（自）が内部部門IDを持たない場合
            If uclFromBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                '入力した部門コードに該当する部門データが見つかりませんでした。
                uclFromBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
                uclFromBumonCode.Focus()
                Return True
            End If
        End If

        ' A filled From with a blank To is flagged on the To editor, which is the control the user
        ' needs to fill.
        If Not uclFromBumonCode.Text.Equals(String.Empty) _
                AndAlso uclToBumonCode.Text.Equals(String.Empty) Then
            '部門コード（自）がブランクでなく、部門コード（至）がブランクの場合
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
            uclToBumonCode.Focus()
            Return True
        End If

        ' The To code gets the same lookup check as the From code, reporting the same error ID.
        If Not uclToBumonCode.Text.Equals(String.Empty) Then
            '部門コード（至）がブランクでない場合

            '部門コード（至）が内部部門IDを持たない場合
            If uclToBumonCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                '入力した部門コードに該当する部門データが見つかりませんでした。
                uclToBumonCode.SetError()
                UIUtil.ShowMessage(UserContext, ErrBumonCode, "", "", "", "", "", "")
                uclToBumonCode.Focus()
                Return True
            End If
        End If

        ' The text comparison uses String.Compare, so both blank gives 0 and passes. For example,
        ' From "200" with To "100" compares below zero and flags To.
        If String.Compare(uclToBumonCode.Text, uclFromBumonCode.Text) < 0 Then
            '部門コード（至）が部門コード（自）より小さい場合
            uclToBumonCode.SetError()
            UIUtil.ShowMessage(UserContext, ErrJiOver, "", "", "", "", "", "")
            uclToBumonCode.Focus()
            Return True
        End If

        ' False means every check passed and printing may go ahead.
        Return False
    End Function
#End Region

#Region "印刷指示データ設定メソッド"
    ''' <summary>
    ''' 印刷指示データの設定処理
    ''' </summary>
    ''' <returns>部門別三期比較損益計算書印刷指示Data</returns>
    Private Function GetInsatsuShijiData() As ZaiBmSankiHikakuSonnekiInputData
        ' No checks are done here. The caller runs IsValidInputData first, so the month values and
        ' codes are already known to be consistent.
        Dim inputdata As ZaiBmSankiHikakuSonnekiInputData = New ZaiBmSankiHikakuSonnekiInputData

        '月範囲(自)
        inputdata.TsukisuFrom = uclFromOutputMonth.GetTsukisu()

        '月範囲(至)
        inputdata.TsukisuTo = uclToOutputMonth.GetTsukisu()

        '決算仕訳
        If optKessanShiwake0.Checked Then
            ' Each option pair maps its first button to a constant, but the values do not follow
            ' button order. The unit's first button gives Yen (0), while the output category's
            ' first button gives Hassei (1) and its second gives Ruikei (0).
            inputdata.KessanShiwake = Fukumu
        Else
            inputdata.KessanShiwake = Fukumanai
        End If

        '金額単位
        If optKingakuTanni0.Checked Then
            '円選択時
            inputdata.Tanni = Yen
        Else
            '千円選択時
            inputdata.Tanni = SenYen
        End If

        '出力区分
        If optOutputKingaku0.Checked Then
            '発生
            inputdata.HasseiKbn = Hassei
        Else
            '累計
            inputdata.HasseiKbn = Ruikei
        End If

        ' The first button gives HaifugakuFukumu (1) and the other gives HaifugakuFukumanai (0).
        If optHaifugakuSettei0.Checked Then
            '配賦額設定：「含む」選択時
            inputdata.HaifuGakuSettei = HaifugakuFukumu
        Else
            '配賦額設定：「含まない」選択時
            inputdata.HaifuGakuSettei = HaifugakuFukumanai
        End If

        ' Option 0 maps to BumonHanniBumon (1) and option 1 to BumonHanniNinniShukei (2), matching
        ' the editor setup in optBumonHanniSelect_CheckedChanged.
        If optBumonHanniSelect0.Checked Then
            inputdata.BumonKbn = BumonHanniBumon
        ElseIf optBumonHanniSelect1.Checked Then
            inputdata.BumonKbn = BumonHanniNinniShukei
        End If

        '部門範囲(自)
        If Not uclFromBumonCode.Text.Trim.Equals(String.Empty) Then
            ' Trimming is used only for the blank test. A code with text is passed untrimmed,
            ' while a whitespace-only code becomes an empty string.
            inputdata.FromBumonCode = uclFromBumonCode.Text
        Else
            inputdata.FromBumonCode = String.Empty
        End If

        '部門範囲(至)
        If Not uclToBumonCode.Text.Trim.Equals(String.Empty) Then
            inputdata.ToBumonCode = uclToBumonCode.Text
        Else
            inputdata.ToBumonCode = String.Empty
        End If

        ' The returned object is built fresh on each call, so it carries no values from a previous
        ' print.
        Return inputdata
    End Function

    ''' <summary>
    ''' 配賦額の設定処理
    ''' </summary>
    ''' <param name="kessanUmuKbn">決算仕訳区分</param>
    Private Sub CallSetBumonHaifugaku(kessanUmuKbn As String)
        '「配賦計算中！！」メッセージ表示
        ShowProgress(HaifugakuTitle, HaifugakuMessage)

        '配賦額の計算
        Dim zaiFw2SetBumonHaifugakuLogicGW As New ZaiFw2SetBumonHaifugakuLogicGW
        ' The allocation runs on the raw To month value converted with CInt, not on GetTsukisu,
        ' together with the constant 1 and the settlement flag string. There is no Try here, so a
        ' failure goes up to the F9 handler, whose Finally closes the progress box.
        zaiFw2SetBumonHaifugakuLogicGW.SetBumonHaifugaku(
                                        UserContext,
                                        1,
                                        CInt(uclToOutputMonth.Value),
                                        kessanUmuKbn)
        ' This closes the allocation progress box before the F9 handler opens its own for report
        ' creation.
        CloseProgress()
    End Sub
#End Region


End Class
