' Collects the settings for an indirect-cost allocation report and, on F9, turns them into a
' report request. The settings are a from/to output-month range, a current- or next-period choice,
' a from/to indirect-cost code range, a closing-entry option, an amount unit and an amount type.
' Focus entering or leaving the month and code editors switches the SF2/SF3 guide keys on or off,
' and SetGuideFunction uses those keys to page the active editor's guide list. Choosing the period
' re-targets both month editors through their KiKbn property. F9 runs form validation,
' IsValidInputData and the closing-entry check before it calls the report gateway, then hands the
' result to the print engine or shows a no-data message.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway

Partial Public Class frmZaiPjHaifugakuOutput

#Region "  画面ロード   "

    ''' <summary>
    ''' 画面ロード
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' The designer-generated controls and their Handles wiring only exist after
        ' InitializeComponent, so any setup added here has to come after that call.
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region "出力月にフォーカスが移った時の動作"

    '************************************************************************************************
    '* 機能      : 出力月にフォーカスが移った時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 出力月にフォーカスが移ると従来通りのファンクションを設定する
    '* 
    '************************************************************************************************
    Private Sub uclOutputMonth_Enter(
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclFromOutputMonth.Enter, uclToOutputMonth.Enter

        Try
            ' Turns SF2/SF3 on for both month editors, because their guide lists can be paged; the
            ' matching Leave handler turns the keys off again.
            SetEnableFunction(True)

        Catch ex As Exception
            ' Each handler in this form catches every exception and shows it in a message box
            ' without rethrowing, so a failure in one event leaves the form open and usable.
            UIUtil.ShowErrorMessage("出力月にフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "出力月からフォーカスが外れる時の動作"

    '************************************************************************************************
    '* 機能      : 出力月からフォーカスが外れる時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 出力月からフォーカスが外れるとファンクションをクリアする
    '* 
    '************************************************************************************************
    Private Sub uclOutputMonth_Leave(
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclFromOutputMonth.Leave, uclToOutputMonth.Leave

        Try
            SetEnableFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "出力月で案内を選択した時の動作"

    '************************************************************************************************
    '* 機能      : 出力月で案内を選択した時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 出力月で案内を選択するとカーソルを次へ移動する
    '* 
    '************************************************************************************************
    Private Sub uclOutputMonth_GuideSelected(
        ByVal selectData As System.Data.DataSet) _
        Handles uclFromOutputMonth.GuideSelected, uclToOutputMonth.GuideSelected

        Try
            ' Moves focus forward from the editor that showed the guide, counting only tab stops,
            ' searching nested containers and wrapping past the last control.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月でガイドを選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "出力区分が切り替わった時の動作"

    '************************************************************************************************
    '* 機能      : 出力区分が切り替わった時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 出力区分が切り替わると、期区分が汎用コントロールの入力制限により制御される
    '* 
    '************************************************************************************************
    Private Sub optOutputKbn_CheckedChanged(
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged

        Try
            Dim radioButton As JalnorexRadioButton = CType(sender, JalnorexRadioButton)

            ' CheckedChanged fires on the button being cleared as well as on the one being set;
            ' leaving on the cleared one means KiKbn is set once per switch, by the newly checked
            ' button.
            If radioButton.Checked = False Then Exit Sub

            ' Both month editors always get the same KiKbn, so the from and to months are read
            ' against the same period.
            If radioButton Is optOutputKbn0 Then
                uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
                uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.TOUKI
            Else
                uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI
                uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.YOKUKI
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分が切り替わった時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "出力月（至）からフォーカスが外れる時の動作"

    ''' <summary>
    ''' 出力月（至）からフォーカスが外れる時の動作を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント状態オブジェクト</param>
    ''' <remarks>
    ''' ユーザー操作:
    ''' １．出力月（至）からフォーカスが外れる時の動作が行われます
    ''' </remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                ' Pressing Enter on an empty "to" month copies the "from" month, so a single month
                ' needs one entry; for example, from = month 4 and to left blank gives a range of
                ' 4 to 4.
                If uclToOutputMonth.Value Is Nothing Then
                    uclToOutputMonth.Value = uclFromOutputMonth.Value
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "間接費コードにフォーカスが移った時の動作"

    '************************************************************************************************
    '* 機能      : 間接費コードにフォーカスが移った時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 間接費コードにフォーカスが移ると従来通りのファンクションを設定する
    '* 
    '************************************************************************************************
    Private Sub uclKansetsuhiCode_Enter(
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclFromKansetsuhiCode.Enter, uclToKansetsuhiCode.Enter

        Try
            SetEnableFunction(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費コードにフォーカスが移った時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "間接費コードからフォーカスが外れる時の動作"

    '************************************************************************************************
    '* 機能      : 間接費コードからフォーカスが外れる時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 間接費コードからフォーカスが外れるとファンクションをクリアする
    '* 
    '************************************************************************************************
    Private Sub uclKansetsuhiCode_Leave(
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclFromKansetsuhiCode.Leave, uclToKansetsuhiCode.Leave

        Try
            SetEnableFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費コードからフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "間接費コードの値が確定した時の動作"

    '************************************************************************************************
    '* 機能      : 間接費コードの値が確定した時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 間接費コードの値が確定すると間接費名称を設定する
    '* 
    '************************************************************************************************
    Private Sub uclKansetsuhiCode_Validated(
        ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles uclFromKansetsuhiCode.Validated, uclToKansetsuhiCode.Validated

        Try
            ' Both code editors share this handler, so sender decides which name box is filled.
            Dim uclKansetsuhiCode As ZaiFwBumonIDTextEditor = CType(sender, ZaiFwBumonIDTextEditor)

            ' Modified is cleared before the lookup so that the name is fetched only once per
            ' change; later validations without a new edit leave the name box as it is.
            If uclKansetsuhiCode.Modified = True Then
                uclKansetsuhiCode.Modified = False

                If uclKansetsuhiCode Is uclFromKansetsuhiCode Then
                    txtFromKansetsuhiName.Text = uclKansetsuhiCode.GetBumonName()
                Else
                    txtToKansetsuhiName.Text = uclKansetsuhiCode.GetBumonName()
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費コードの値が確定した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "間接費コードで案内を選択した時の動作"

    '************************************************************************************************
    '* 機能      : 間接費コードで案内を選択した時の動作を行う
    '* 
    '* 返り値    : なし
    '* 
    '* 機能説明  : 間接費コードで案内を選択するとカーソルを次へ移動する
    '* 
    '************************************************************************************************
    Private Sub uclKansetsuhiCode_GuideSelected(
       ByVal selectData As System.Data.DataSet) _
       Handles uclFromKansetsuhiCode.GuideSelected, uclToKansetsuhiCode.GuideSelected

        Try
            ' GuideSelected passes no sender, so the editor is taken from ActiveControl; this
            ' relies on the editor that showed the guide still having focus.
            Dim uclKansetsuhiCode As ZaiFwBumonIDTextEditor = CType(ActiveControl, ZaiFwBumonIDTextEditor)
            ' Sets Modified so that the Validated handler, raised when SelectNextControl moves
            ' focus away, fills in the name for the code picked from the guide.
            uclKansetsuhiCode.Modified = True

            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費コードでガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "間接費コード(自)からキー押下でフォーカスが外れる時の動作"

    ''' <summary>
    ''' 間接費コード(自)からキー押下でフォーカスが外れる時の動作を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント状態オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclFromKansetsuhiCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromKansetsuhiCode.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '【間接費範囲（自）】が空白ならば、【間接費範囲（至）】に何も表示しない
                '（【間接費範囲（至）】はクリアされる仕様）
                If uclFromKansetsuhiCode.DBValue Is DBNull.Value Then
                    uclToKansetsuhiCode.DBValue = Nothing
                    Me.txtToKansetsuhiName.Text = String.Empty

                    ' Starts the search from the "to" editor, so focus skips past the cleared "to"
                    ' field instead of landing in it.
                    Me.SelectNextControl(uclToKansetsuhiCode, True, True, True, True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費コード(自)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 間接費コード（至）からキー押下でフォーカスが外れる時の動作を行う
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント状態オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub uclToKansetsuhiCode_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToKansetsuhiCode.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Enter Then
                '【間接費範囲（至）】が空白ならば、【間接費範囲（自）】の間接費コードを
                '【間接費範囲（至）】に自動設定する
                If uclToKansetsuhiCode.DBValue Is DBNull.Value Then
                    uclToKansetsuhiCode.DBValue = uclFromKansetsuhiCode.DBValue
                    ' The name is copied together with the code so that the "to" name box matches
                    ' the copied code without another lookup.
                    txtToKansetsuhiName.DBValue = txtFromKansetsuhiName.DBValue
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("間接費コード（至）からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " F9:出力開始が押下された時の動作 "

    ''' <summary>
    ''' F9:出力開始が押下された時の動作を行う
    ''' </summary>
    ''' <remarks>
    ''' ユーザー操作:
    ''' １．F9:出力開始をクリックする
    ''' 
    ''' システム処理:
    ''' ２．つぎのメソッドを呼び出し、帳票化用データを作成する
    '''     ・取得メソッド「間接費配賦計算書取得」
    ''' </remarks>
    Private Sub frmZaiPjHaifugakuOutput_F9KeyDown() Handles Me.F9KeyDown

        ' Declared outside the Try so that the Finally block can reach it.
        Dim haifugakuInputData As ZaiPjHaifugakuOutputResultData = Nothing

        Try
            'バリデート指示があった場合
            If Me.Validate = False Then
                ' Validate raises validation on the focused control first, so a code typed just
                ' before F9 gets its name lookup and any control-level error before the range
                ' checks run.
                Exit Sub
            End If

            '入力チェック
            If IsValidInputData() = False Then
                Exit Sub
            End If

            ' 事業年度範囲の決算仕訳有無をチェックする
            If IsProjectCalcErr(uclToOutputMonth.GetTsukisu(), CStr(IIf(optOutputKbn1.Checked, "0", "1")), True) Then
                Exit Sub
            End If

            'プログレスバーの表示
            Me.ShowProgress()

            ' Every field is read from the controls at the moment F9 is pressed, after the checks
            ' above have passed.
            Dim frmInputData As ZaiPjHaifugakuInputData = New ZaiPjHaifugakuInputData

            '期区分
            If optOutputKbn0.Checked = True Then
                ' "1" marks the current period and "0" the next period, the reverse of the button
                ' order, matching the value given to IsProjectCalcErr.
                frmInputData.KiKbn = "1"
            Else
                frmInputData.KiKbn = "0"
            End If
            '期月数(自)
            frmInputData.FromTsukisu = uclFromOutputMonth.GetTsukisu
            '期月数(至)
            frmInputData.ToTsukisu = uclToOutputMonth.GetTsukisu
            '決算仕訳
            If optKessanShiwake0.Checked = True Then
                '"0" : 含む
                frmInputData.KessanShiwake = True
            Else
                '"1" : 含まない
                frmInputData.KessanShiwake = False
            End If
            '金額単位
            If optKingakuTanni0.Checked = True Then
                '"0" : 円
                frmInputData.KingakuTanni = "0"
            Else
                '"1" : 千円
                frmInputData.KingakuTanni = "1"
            End If
            '出力金額
            If optOutputKingaku0.Checked = True Then
                '"1" : 発生
                frmInputData.ShutsuKingaku = "1"
            Else
                '"2" : 累計
                frmInputData.ShutsuKingaku = "2"
            End If

            '間接費範囲（自）
            frmInputData.FromKansetsuhiCode = uclFromKansetsuhiCode.Text
            '間接費範囲（至）
            frmInputData.ToKansetsuhiCode = uclToKansetsuhiCode.Text

            ' The gateway builds the report data from the user context and the collected settings;
            ' an exception here skips to the Catch, and the Finally still closes the progress bar.
            Dim gw As New ZaiPjHaifugakuOutputCreateLogicGW
            haifugakuInputData = gw.CreateReportData(Me.UserContext, frmInputData)

            '検索中プログレスバーを閉じる
            Me.CloseProgress()

            '出力データが0件(空のデータセットの場合)、警告メッセージボックスを表示
            If haifugakuInputData.OutputDataFlg Then
                '印刷指示情報クラスのインスタンスを生成
                Dim printShijiDataInfo As New PrintShijiDataInfo
                '印刷指示情報に、データセット名とレイアウトXML名を設定(サイズを持たないクラスは印刷ステージのプロパティへ)
                printShijiDataInfo.Add("ZaiPjHaifugakuOutputEdit" _
                                       , Nothing _
                                       , haifugakuInputData)
                ' The settings object is registered under the report name
                ' "ZaiPjHaifugakuOutputEdit" with no size information, and printing is then
                ' started from that print request.
                Me.ReportStartCallingAuto(printShijiDataInfo)
            Else
                ' Shown when OutputDataFlg is False; no report is started in that case.
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '検索中プログレスバーを閉じる
            Me.CloseProgress()
            ' Runs on every exit path, including the early returns before the progress bar was
            ' shown.
            If haifugakuInputData IsNot Nothing Then
                haifugakuInputData = Nothing
            End If
        End Try

    End Sub

#End Region

#Region " F12:終了が押下された時の動作 "

    ''' <summary>
    ''' F12:終了が押下された時の動作を行う
    ''' </summary>
    ''' <remarks>
    ''' ユーザー操作:
    ''' １．F12:終了をクリックする
    ''' 
    ''' システム処理:
    ''' ２．画面を閉じる
    ''' </remarks>
    Private Sub frmZaiPjHaifugakuOutput_F12KeyDown() Handles Me.F12KeyDown

        Try
            ' Closes only this form; SF12 below closes every form through the controller.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " SF2:案内前進が押下された時の動作 "

    ''' <summary>
    ''' SF2:案内前進が押下された時の動作を行う
    ''' </summary>
    ''' <remarks>
    ''' ユーザー操作:
    ''' １．SF2:案内前進をクリックする
    ''' 
    ''' システム処理:
    ''' ２．アクティブコントロールの案内を前へスクロールする
    ''' </remarks>
    Private Sub frmZaiPjHaifugakuOutput_SF2KeyDown() Handles Me.SF2KeyDown

        Try
            SetGuideFunction(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " SF3:案内後退が押下された時の動作 "

    ''' <summary>
    ''' SF3:案内後退が押下された時の動作を行う
    ''' </summary>
    ''' <remarks>
    ''' ユーザー操作:
    ''' １．SF3:案内後退をクリックする
    ''' 
    ''' システム処理:
    ''' ２．アクティブコントロールの案内を後ろへスクロールする
    ''' </remarks>
    Private Sub frmZaiPjHaifugakuOutput_SF3KeyDown() Handles Me.SF3KeyDown

        Try
            SetGuideFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region " SF12:全終了が押下された時の動作 "

    ''' <summary>
    ''' SF12:全終了が押下された時の動作を行う
    ''' </summary>
    ''' <remarks>
    ''' ユーザー操作:
    ''' １．SF12:全終了をクリックする
    ''' 
    ''' システム処理:
    ''' ２．モジュールまで全終了する
    ''' </remarks>
    Private Sub frmZaiPjHaifugakuOutput_SF12KeyDown() Handles Me.SF12KeyDown

        Try
            ' Delegates to the shared FormController to close all open forms, not just this one.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "  ファンクションのEnable設定   "

    ''' <summary>
    ''' ファンクションのEnable設定
    ''' </summary>
    ''' <param name="isEnabled">自身の設定値</param>
    ''' <remarks></remarks>
    Private Sub SetEnableFunction(ByVal isEnabled As Boolean)

        '親のフォームのファンクションをSF2・3のEnable設定をする（汎用部品から呼出）
        Me.uclFunction.SF2Enabled = isEnabled
        ' SF2/SF3 are enabled and labelled together, so a key never shows a caption while disabled
        ' or works with a blank caption.
        Me.uclFunction.SF3Enabled = isEnabled
        '親のフォームのファンクションを設定する
        If isEnabled Then
            Me.uclFunction.SF2KeyText = "案内前進"
            Me.uclFunction.SF3KeyText = "案内後退"
        Else
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF3KeyText = String.Empty
        End If

    End Sub

    '''-------------------------------------------------------------------
    ''' <summary>
    '''   案内のスクロール方向を切り替える処理を行います。</summary>
    ''' <param name="isZenshin">フォーカスが前進する時は True　／　後退する時は False</param>
    '''-------------------------------------------------------------------
    Private Sub SetGuideFunction(ByVal isZenshin As Boolean)

        ' Only the code editor and the month editor support guide paging; with any other control
        ' active the key press does nothing.
        If TypeOf Me.ActiveControl Is ZaiFwBumonIDTextEditor Then
            CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(isZenshin)
        ElseIf TypeOf Me.ActiveControl Is ZaiFwTsukiAppointTextEditor Then
            CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(isZenshin)
        End If

    End Sub

#End Region

#Region "入力チェック"

    ''' <summary>
    ''' 入力した値が範囲に含まれるかをチェックする
    ''' </summary>
    ''' <returns>範囲に含まれている場合、True。それ以外の場合、False。</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function IsValidInputData() As Boolean

        '期区分の決定
        Dim selectedKiKbn As ZaiFwConst.KiKbn
        ' If neither period button is checked, selectedKiKbn keeps the enum's default value and
        ' that value is passed to the fiscal-year checks.
        If (optOutputKbn0.Checked = True) Then
            selectedKiKbn = ZaiFwConst.KiKbn.TOUKI
        ElseIf (optOutputKbn1.Checked = True) Then
            selectedKiKbn = ZaiFwConst.KiKbn.YOKUKI
        End If

        '月数計算インスタンス生成
        Dim logic As ZaiFwTsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW

        '【出力月（自）】の入力チェック
        '入力値がNull(処理期間の範囲外)の場合エラー
        '処理期間範囲外でのエラーはコントロールでは制御出来ないため。
        If uclFromOutputMonth.DBValue Is DBNull.Value Then
            ' The checks run in a fixed order and stop at the first failure, so a single F9 press
            ' reports at most one error, on the control that is shown with the error and given
            ' focus.
            SetError(uclFromOutputMonth, "Zai_Err_TsukiHanni")
            Return False
        End If

        '事業年度が登録されているかチェック。
        If Not logic.HasTsukiInputCheck(Me.UserContext _
                                       , NullReplace.NInt(selectedKiKbn) _
                                       , NullReplace.NInt(uclFromOutputMonth.DBValue)) Then
            SetError(uclFromOutputMonth, "Zai_Err_JigyonendoHanni")
            Return False
        End If

        '【出力月（至）】の入力チェック
        '入力値がNull(処理期間の範囲外)の場合エラー
        '処理期間範囲外でのエラーはコントロールでは制御出来ないため。
        If uclToOutputMonth.DBValue Is DBNull.Value Then
            SetError(uclToOutputMonth, "Zai_Err_TsukiHanni")
            Return False
        End If

        '事業年度が登録されているかチェック。
        If Not logic.HasTsukiInputCheck(Me.UserContext _
                                       , NullReplace.NInt(selectedKiKbn) _
                                       , NullReplace.NInt(uclToOutputMonth.DBValue)) Then
            SetError(uclToOutputMonth, "Zai_Err_JigyonendoHanni")
            Return False
        End If

        '【出力月（自）】以降になっているかをチェック
        If uclToOutputMonth.GetTsukisu() < uclFromOutputMonth.GetTsukisu() Then
            SetError(uclToOutputMonth, "Zai_Err_JiOver")
            Return False
        End If

        '間接費(自)が空白の場合、間接費(至)に値が入力されている場合に入力不正
        If uclFromKansetsuhiCode.Text.Equals(String.Empty) AndAlso _
            (Not uclToKansetsuhiCode.Text.Equals(String.Empty)) Then
            SetError(uclFromKansetsuhiCode, "Zai_Err_KansetsuhiCode")
            Return False
        End If

        '間接費(至)が空白の場合、間接費(自)に値が入力されている場合に入力不正
        If (Not uclFromKansetsuhiCode.Text.Equals(String.Empty)) AndAlso _
            uclToKansetsuhiCode.Text.Equals(String.Empty) Then
            SetError(uclToKansetsuhiCode, "Zai_Err_KansetsuhiCode")
            Return False
        End If

        'コード値の設定時に間接費(自)が間接費(至)より大きい場合、
        '汎用の無限ループエラー(Zai_Err_Jikan)が返されるため共通メッセージに替える。
        If String.Compare(uclFromKansetsuhiCode.Text, uclToKansetsuhiCode.Text) > 0 Then
            SetError(uclToKansetsuhiCode, "Zai_Err_JiOver")
            Return False
        End If

        ' Reached only after every month and code check has passed.
        Return True

    End Function

    ''' <summary>
    ''' エラー表示処理
    ''' </summary>
    ''' <param name="targetControl">設定するコントロール</param>
    ''' <param name="errMessageID">エラーメッセージID</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetError(ByVal targetControl As Control, ByVal errMessageID As String)

        '間接費コードの場合
        If TypeOf targetControl Is ZaiFwBumonIDTextEditor Then

            ' Callers pass only code editors or month editors; any other control falls into the
            ' Else branch, where the cast to the month editor would throw.
            Dim targetUcl As ZaiFwBumonIDTextEditor = CType(targetControl, ZaiFwBumonIDTextEditor)

            'エラー設定
            targetUcl.SetError()
            'エラーメッセージ
            UIUtil.ShowMessage(Me.UserContext, errMessageID, "", "", "", "", "", "")
            'フォーカス設定
            targetUcl.Focus()
        Else
            '適用月の場合
            Dim targetUcl As ZaiFwTsukiAppointTextEditor = CType(targetControl, ZaiFwTsukiAppointTextEditor)

            'エラー設定
            targetUcl.SetError()
            'エラーメッセージ
            UIUtil.ShowMessage(Me.UserContext, errMessageID, "", "", "", "", "", "")
            'フォーカス設定
            targetUcl.Focus()
        End If

    End Sub

#End Region

End Class
