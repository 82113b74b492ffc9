' Lets the user choose a term (current or next), a month range, an optional range of slip numbers
' and slip search conditions, then builds and prints a transfer-slip report. On load, and again
' after the output-style dialog closes, a service gateway fills m_ResultData; InitForm reads its
' first output-style row to set the style label and to decide whether slip-number selection is
' allowed. Radio-button and month-editor events keep the embedded slip search control's term and
' default months in step with the two month editors. F9 validates the screen, may ask for
' confirmation when the service's CheckMixFukugoShokuchiFurikaeDenpyo check returns True, and
' gathers every condition into one ZaiSwFurikaeDenpyoInputData. It then requests the report data
' and passes it to ReportStartCallingAuto. Enter and Leave handlers switch the SF2/SF3 guide keys
' on and off, and those keys page the guide of whichever month or search control has focus.
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine

''' <summary> 振替伝票出力 </summary>
''' <remarks></remarks>
Public Class frmZaiSwFurikaeDenpyoOutput
    Inherits frmZaiFwPrintShijiBase

#Region " 定数定義 "

    ''' <summary> 出力の方法: 同一日付を１枚に出力（複数伝票） </summary>
    Private Const FurikaeOutputKbnDojitsu As String = "0"
    ''' <summary> 出力の方法: 伝票番号毎に１枚に出力（複合伝票） </summary>
    Private Const FurikaeOutputKbnDenpyoMai As String = "1"
    ''' <summary> 出力の方法: 自動（複数伝票＆複合伝票） </summary>
    Private Const FurikaeOutputKbnAuto As String = "2"

    ''' <summary> 出力の方法: 同一日付を１枚に出力（複数伝票）の文字列 </summary>
    Private Const FurikaeOutputKbnDojitsuString As String = "同一日付を１枚に出力（複数伝票）"
    ''' <summary> 出力の方法: 伝票番号毎に１枚に出力（複合伝票）の文字列 </summary>
    Private Const FurikaeOutputKbnDenpyoMaiString As String = "伝票番号毎に１枚に出力（複合伝票）"
    ''' <summary> 出力の方法: 自動（複数伝票＆複合伝票）の文字列 </summary>
    Private Const FurikaeOutputKbnAutoString As String = "自動（複数伝票＆複合伝票）"

#End Region

#Region " メンバー変数定義 "

    ''' <summary> ResultData </summary>
    ''' <remarks></remarks>
    Private m_ResultData As ZaiSwFurikaeDenpyoOutputResultData

#End Region

#Region " プロパティ定義 "

#Region " 出力様式 "

    ''' <summary>出力様式の行を取得する</summary>
    ''' <value> M_ZaiOutputStyleRow</value>
    ''' <returns> M_ZaiOutputStyleRow</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property OutputStyleRow() As ZaiOutputStyleData.M_ZaiOutputStyleRow
        Get
            ' Reads only row 0, so GetData must already have run and returned at least one
            ' output-style row. InitForm depends on this property, so the Load handler and F6 must
            ' assign m_ResultData before they call InitForm.
            Return m_ResultData.ZaiOutputStyle.M_ZaiOutputStyle(0)
        End Get
    End Property

#End Region

#Region " 出力期 "

    ''' <summary> 出力期を取得する </summary>
    ''' <value> ZaiFwConst.KiKbnの値</value>
    ''' <returns> ZaiFwConst.KiKbn型</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' The term radio buttons map directly to the enum: optOutputKbn0 gives Toki and
            ' optOutputKbn1 gives Yokii. The month editors, the search-control calls and the
            ' month-format checks all read the term through this property.
            If optOutputKbn0.Checked = True Then
                Return ZaiFwConst.KiKbn.Toki
            ElseIf optOutputKbn1.Checked = True Then
                Return ZaiFwConst.KiKbn.Yokii
            End If

            ' Returning Nothing from an enum-typed property yields the enum's zero value. That is
            ' the result here when neither term button is checked.
            Return Nothing
        End Get
    End Property

#End Region

#Region " 自月 "

    ''' <summary> 自月を取得する </summary>
    ''' <value> 自月</value>
    ''' <returns> Integer型</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' This is the raw month value the user entered, converted through NullReplace.NInt.
            ' The search control's default months and the term-date lookups use this value. Range
            ' comparisons and the report input use FromTsukisu, which asks the control for its
            ' month count instead.
            Return NullReplace.NInt(uclFromOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary> 自月を取得する </summary>
    ''' <value> 自月の月数</value>
    ''' <returns> Integer型</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            '共通関数(GetTsukisu)を呼び出す
            Return uclFromOutputMonth.GetTsukisu()
        End Get
    End Property

#End Region

#Region " 至月 "

    ''' <summary> 至月を取得する </summary>
    ''' <value> 至月</value>
    ''' <returns> Integer型</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ToTsuki() As Integer
        Get
            ' This is the raw to-month, read the same way as FromTsuki. F9 checks it against 13 to
            ' choose the codes passed to the mixed-slip check.
            Return NullReplace.NInt(uclToOutputMonth.DBValue)
        End Get
    End Property

    ''' <summary> 至月を取得する </summary>
    ''' <value> 至月の月数</value>
    ''' <returns> Integer型</returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            '共通関数(GetTsukisu)を呼び出す
            Return uclToOutputMonth.GetTsukisu()
        End Get
    End Property

#End Region

#End Region

#Region " イベントハンドラ "

    ''' <summary> フォームのロードイベント </summary>
    ''' <param name="sender">ロードイベント発生時に入力されたsenderを表します。</param>
    ''' <param name="e">ロードイベント発生時に入力されたEventArgsを表します。</param>
    ''' <remarks>ウィンドウを開いた時の処理です。</remarks>
    Private Sub frmZaiSwFurikaeDenpyoOutput_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' m_ResultData has to be filled before InitForm, because InitForm reads OutputStyleRow. If
        ' GetData throws, InitForm is skipped, the error message is shown and m_ResultData stays
        ' Nothing.
        Try
            'ServiceGatewayをnewする
            Dim svcSwFurikaeDenpyoOutput As New ZaiSwFurikaeDenpyoOutputBusinessLogicGW
            'GetData()を呼ぶ
            m_ResultData = svcSwFurikaeDenpyoOutput.GetData(UserContext)

            '初期表示
            InitForm()

        Catch ex As Exception
            ' Exceptions are shown to the user rather than rethrown, so the form can stay open
            ' with no initial display applied.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region " 出力期のチェック変更イベント "

    ''' <summary> 出力期のチェック変更イベント </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        ' CheckedChanged fires both for the button being cleared and for the button being set.
        ' Returning early for the cleared sender makes the synchronisation below run once per
        ' switch.
        Try

            'チェックがある場合以外は実行しない
            If Not CType(sender, JalnorexRadioButton).Checked Then
                Return
            End If

            '当期の場合
            If optOutputKbn0.Checked = True Then
                ' The from-month editor, the to-month editor and the slip search control all
                ' receive the same term value. This keeps their month interpretation and guides on
                ' one period.
                uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Toki
                uclDenpyoSearch.KiKbn = ZaiFwConst.KiKbn.Toki
                '翌期の場合
            ElseIf optOutputKbn1.Checked = True Then
                uclFromOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokii
                uclToOutputMonth.KiKbn = ZaiFwConst.KiKbn.Yokii
                uclDenpyoSearch.KiKbn = ZaiFwConst.KiKbn.Yokii
            End If
        Catch ex As Exception
            ' The error is reported, but no control's term is rolled back. Any controls updated
            ' before the failure keep their new term.
            UIUtil.ShowErrorMessage("出力区分を切り替える時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 出力月(自)の確定イベント "

    ''' <summary> 出力月(自)の確定イベント </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント データ</param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles uclFromOutputMonth.Validated
        ' Validated runs every time focus leaves the editor. The Modified flag limits the push to
        ' real edits or guide selections. The flag is cleared before the push, so later focus
        ' changes without an edit do nothing.
        Try
            '値が変わっていない場合は何もせず終了
            If Not uclFromOutputMonth.Modified Then
                Return
            End If
            '編集フラグのクリア
            uclFromOutputMonth.Modified = False

            '伝票検索コントロールのデフォルト月(自月)に値をセットする
            uclDenpyoSearch.SetDefaultFromMonth(KiKbn, FromTsuki)

        Catch ex As Exception
            ' If SetDefaultFromMonth throws, Modified has already been cleared. Leaving the editor
            ' again will not retry the push unless the value is edited again.
            UIUtil.ShowErrorMessage("出力月(自)の値が確定された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 出力月(自)のガイド選択後イベント "

    ''' <summary> 出力月(自)のガイド選択後イベント </summary>
    ''' <param name="SelectData">ガイド選択時に値を設定されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
    Handles uclFromOutputMonth.GuideSelected
        ' A guide selection changes the value without typing, so Modified is set by hand.
        ' SelectNextControl then moves focus away, which raises Validated, and that handler pushes
        ' the selected month to the search control.
        Try
            '編集フラグを立てる
            Me.uclFromOutputMonth.Modified = True
            'フォーカスの移動
            Me.SelectNextControl(Me.uclFromOutputMonth, True, True, True, True)

        Catch ex As Exception
            ' An exception here can leave Modified set with focus still on the editor. The next
            ' Validated would then push the month.
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 出力月(至)の確定イベント "

    ''' <summary> 出力月(至)の確定イベント </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント データ</param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles uclToOutputMonth.Validated
        ' Mirrors the from-month handler. An edited to-month becomes the search control's default
        ' to-month for the current KiKbn, and the flag is cleared before the push.
        Try
            '値が変わっていない場合は何もせず終了
            If Not uclToOutputMonth.Modified Then
                Return
            End If
            '編集フラグのクリア
            uclToOutputMonth.Modified = False

            '伝票検索コントロールのデフォルト月(至月)に値をセットする
            uclDenpyoSearch.SetDefaultToMonth(KiKbn, ToTsuki)

        Catch ex As Exception
            ' As with the from-month, the cleared flag means a failed push is not repeated on the
            ' next focus change.
            UIUtil.ShowErrorMessage("出力月(至)の値が確定された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 出力月(至)でのKeyExit時 "

    ''' <summary> 出力月(至)でのKeyExit時 </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント データ</param>
    ''' <remarks>出力月(至)で何も入力されていない状態でキー押下しフォーカスが外れる場合に自月の値をセットする</remarks>
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles uclToOutputMonth.KeyExit
        ' Only Tab is handled, so other exit keys leave an empty to-month empty. When the to-month
        ' is empty, Tab copies the from-month into it, for example from 4 with an empty to gives a
        ' 4 to 4 range. The search control's default to-month is then set again directly from the
        ' copied value instead of through the Validated handler.
        Try

            '押されたキーがタブキー以外の場合は処理終了
            If e.Key <> GrapeCity.Win.Input.ExitKeys.Tab Then
                ' Returning here means the copy below never happens for arrow, Enter or other exit
                ' keys.
                Return
            End If

            '出力月(至)に値が設定されていない場合
            If uclToOutputMonth.Value Is Nothing Then
                '出力月(自)の値をセット
                uclToOutputMonth.Value = uclFromOutputMonth.Value
                'デフォルトの月(至月)に再度値をセットする
                uclDenpyoSearch.SetDefaultToMonth(KiKbn, ToTsuki)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 出力月(至)のガイド選択後イベント "

    ''' <summary> 出力月(至)のガイド選択後イベント </summary>
    ''' <param name="SelectData">ガイド選択時に値を設定されたデータ</param>
    ''' <remarks></remarks>
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) _
    Handles uclToOutputMonth.GuideSelected
        ' Same pattern as the from-month guide. The flag plus the focus move lets
        ' uclToOutputMonth_Validated forward the chosen month to the search control.
        Try
            '編集フラグを立てる
            Me.uclToOutputMonth.Modified = True
            'フォーカスの移動
            Me.SelectNextControl(Me.uclToOutputMonth, True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 出力月(自)・(至)のEnter・Leaveイベント "

    ''' <summary> ZaiFwTsukiAppointTextEditorのEnterイベント </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwTsukiAppointTextEditorEnter(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles uclFromOutputMonth.Enter, uclToOutputMonth.Enter
        'ガイドファンクションを有効にする
        SetEnabledGuideFunction(True)
    End Sub

    ''' <summary> ZaiFwTsukiAppointTextEditorのLeaveイベント </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ZaiFwTsukiAppointTextEditorLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles uclFromOutputMonth.Leave, uclToOutputMonth.Leave
        'ガイドファンクションを無効にする
        SetEnabledGuideFunction(False)
    End Sub

#End Region

#Region " 出力振替伝票指定のチェック変更イベント "

    ''' <summary> 出力振替伝票指定のチェック変更イベント </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optFurikaeDenpyoShitei_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles optFurikaeDenpyoShitei0.CheckedChanged, optFurikaeDenpyoShitei1.CheckedChanged
        ' The early return on an unchecked sender keeps the panel toggle from running twice per
        ' switch.
        Try

            'チェックがある場合以外は実行しない
            If Not CType(sender, JalnorexRadioButton).Checked Then
                Exit Sub
            End If

            ' Option 0 disables the slip-number panel and any other choice enables it. IsValidForm
            ' checks the numbers only when option 1 is checked, but F9 copies any numbers still
            ' present in the fields into the input data whatever the option.
            If optFurikaeDenpyoShitei0.Checked = True Then

                '伝票番号項目を非活性
                Me.pnlDenpyoNumber.Enabled = False

            Else

                '伝票番号項目を活性
                Me.pnlDenpyoNumber.Enabled = True

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力振替伝票設定を切り替えた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 伝票番号(自)・(至)のKeyExitイベント "

    ''' <summary> 伝票番号(自)のKeyExitイベント </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント データ</param>
    ''' <remarks>伝票番号(自)で何も入力されていない状態でキー押下しフォーカスが外れる場合の処理</remarks>
    Private Sub txtFromDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles txtFromDenpyoNumber.KeyExit
        ' Tab out of an empty from-number clears the to-number and sends focus straight to the
        ' search control, skipping the to field. An empty start therefore never leaves a stale end
        ' value behind.
        Try

            '押されたキーがタブキー以外の場合は処理終了
            If e.Key <> GrapeCity.Win.Input.ExitKeys.Tab Then
                Return
            End If

            '未入力の場合、伝票番号(至)をクリアしてフォーカス移動
            If Me.txtFromDenpyoNumber.Value Is Nothing Then

                ' The cast to GrapeCity.Win.Input.Number gives access to that type's Clear method
                ' on the to-number field.
                CType(Me.txtToDenpyoNumber, GrapeCity.Win.Input.Number).Clear()

                '伝票検索にフォーカス移動
                Me.uclDenpyoSearch.Focus()

            End If

        Catch ex As Exception
            ' The from-number is left as it was on failure; only the message is shown.
            UIUtil.ShowErrorMessage("伝票番号(自)からキー押下でフォーカスが外れる時の処理", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary> 伝票番号(至)のKeyExitイベント </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベント データ</param>
    ''' <remarks>伝票番号(至)で何も入力されていない状態でキー押下しフォーカスが外れる場合の処理</remarks>
    Private Sub txtToDenpyoNumber_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) _
    Handles txtToDenpyoNumber.KeyExit
        ' Tab out of an empty to-number copies the from-number's DBValue, turning one entered
        ' number into a single-slip range, for example 120 to 120. If the from-number is also
        ' empty, the copied value is empty too.
        Try

            '押されたキーがタブキー以外の場合は処理終了
            If e.Key <> GrapeCity.Win.Input.ExitKeys.Tab Then
                Return
            End If

            '未入力の場合は自の値を設定
            If Me.txtToDenpyoNumber.Value Is Nothing Then

                ' DBValue is copied rather than Value, so the field receives the from field's
                ' database-side value.
                Me.txtToDenpyoNumber.DBValue = Me.txtFromDenpyoNumber.DBValue

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(至)からキー押下でフォーカスが外れる時の処理", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 画面操作キーイベント "

#Region " F6キー押下イベント "

    ''' <summary>F6:出力様式を表示します。 </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoOutput_F6KeyDown() Handles Me.F6KeyDown
        ' The output-style dialog is modal. After it closes, the data is fetched again and
        ' InitForm is re-applied, because the style row may have changed. That row decides the
        ' label and whether slip-number selection is enabled. The Using block disposes the dialog
        ' even if the refetch fails.
        Try
            'frmZaiFw2PrintStyleInputを生成する
            Using frm As New frmZaiFw2PrintStyleInput
                'ダイアログ表示関数でfrmZaiFw2PrintStyleInputを表示する
                FormController.Instance.ShowDialog(frm, Me, Nothing)

                'ServiceGatewayをnewする
                Dim svcSwFurikaeDenpyoOutput As New ZaiSwFurikaeDenpyoOutputBusinessLogicGW
                'GetData()でm_ResultDataを再検索する
                m_ResultData = svcSwFurikaeDenpyoOutput.GetData(UserContext)

                '表示を初期値に
                InitForm()
            End Using
        Catch ex As Exception
            ' If the refetch fails, m_ResultData keeps its earlier contents and the screen keeps
            ' its previous initial display.
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しまし。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " F9キー押下イベント "

    ''' <summary>F9:出力開始を行ないます。 </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoOutput_F9KeyDown() Handles Me.F9KeyDown
        ' report is declared outside the Try so the Finally block can drop the reference on every
        ' exit path, including the early Exit Sub returns.
        Dim report As ZaiSwFurikaeReportOutputResultData = Nothing
        Try
            '画⾯（F9:出力開始）押下時に表⽰されている画⾯項⽬全てのチェックを⾏なう
            If Me.Validate() = False Then
                Exit Sub
            End If
            '「処理中」のプログレスバーの表示処理
            ShowProgress()

            'Input Check
            If IsValidForm() = False Then
                ' IsValidForm closes the progress display itself on each failure path before it
                ' shows a message. The Finally block also calls CloseProgress when this exit is
                ' taken.
                Exit Sub
            End If

            'プログレスバーを閉じる
            CloseProgress()


            '伝票検索コントロールの期間指定妥当性チェック
            If uclDenpyoSearch.HasErrorData(Me.KiKbn, Me.FromTsuki, Me.ToTsuki) = True Then
                'エラー
                Exit Sub
            End If

            ' These three values are declared outside the style check, so when the check is
            ' skipped the service still receives an empty code list and IDs of 0.
            Dim secondCondition As New ArrayList
            Dim denpyoKamokuNaibuID As Integer
            Dim shokuchiKamokuNaibuID As Integer

            ' The mixed-slip check runs only when the style's FurikaeOutputKbn is not "0" and
            ' FurikaeFukugokanjoKbn is False. It reads the same row 0 that OutputStyleRow returns.
            If Not m_ResultData.ZaiOutputStyle.M_ZaiOutputStyle(0).FurikaeOutputKbn.Equals(FurikaeOutputKbnDojitsu) AndAlso Not m_ResultData.ZaiOutputStyle.M_ZaiOutputStyle(0).FurikaeFukugokanjoKbn Then

                ' The raw from-month and to-month are turned into dates for the chosen term
                ' through the month-calculation gateway. These dates bound the mixed-slip check.
                Dim tsukiFrom As Date = (New ZaiFwTsukisuCalcLogicGW).GetTsukiFromDate(Me.UserContext, Me.KiKbn, Me.FromTsuki)
                Dim tsukiTo As Date = (New ZaiFwTsukisuCalcLogicGW).GetTsukiToDate(Me.UserContext, Me.KiKbn, Me.ToTsuki)

                Dim denpyoKanjoKamokuData As ZaiKanjoKamokuData = Nothing
                Dim shokuchiKanjoKamokuData As ZaiKanjoKamokuData = Nothing
                Dim isExistMixFukugoShokuchiFurikaeDenpyo As Boolean

                ' The code list depends on the to-month, the from-month and the closing-journal
                ' radio buttons. Traces: to 12 with option 0 gives "0","1"; to 12 with option 1
                ' gives "0"; to 13, from 4, option 0 gives "0","1","2"; to 13, from 4, option 1
                ' gives "0","2". If neither radio button is checked and the to-month is not 13,
                ' the list stays empty.
                If Me.ToTsuki <> 13 Then
                    If Me.optKessanShiwake0.Checked Then
                        secondCondition.Add("0")
                        secondCondition.Add("1")
                    ElseIf Me.optKessanShiwake1.Checked Then
                        secondCondition.Add("0")
                    End If
                Else
                    ' With the to-month at 13, the from-month decides the branch. Only a
                    ' from-month other than 13 lets the radio buttons add "0" and "1".
                    If Me.FromTsuki <> 13 Then
                        If Me.optKessanShiwake0.Checked Then

                            secondCondition.Add("0")
                            secondCondition.Add("1")
                            secondCondition.Add("2")

                        ElseIf Me.optKessanShiwake1.Checked Then

                            secondCondition.Add("0")
                            secondCondition.Add("2")

                        End If
                    Else
                        ' Both months are 13 here, so only "2" is added, whatever the
                        ' closing-journal radio buttons say.
                        secondCondition.Add("2")
                    End If
                End If

                '複合勘定科目マスタは変動勘定科目区分　[変動勘定科目区分＝”複合勘定科目”] で１件取得する
                '勘定科目マスタから複合勘定を取得
                denpyoKanjoKamokuData = (New ZaiFwKanjoKamokuLogicGW).GetKamokuDataByYosoShikibetsuID(Me.UserContext, _
                                                               "FukugoKanjo")
                '勘定科目マスタから職地勘定を取得
                shokuchiKanjoKamokuData = (New ZaiFwKanjoKamokuLogicGW).GetKamokuDataByYosoShikibetsuID(Me.UserContext, _
                                                               "ShokuchiKanjo")

                ' The IDs are taken from row 0 of each account lookup, and only when both lookups
                ' return data. If either lookup returns Nothing, both IDs stay 0 and 0 is sent to
                ' the check and later to the report input.
                If denpyoKanjoKamokuData IsNot Nothing AndAlso shokuchiKanjoKamokuData IsNot Nothing Then
                    denpyoKamokuNaibuID = denpyoKanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
                    shokuchiKamokuNaibuID = shokuchiKanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID
                End If

                ' ToArray(GetType(String)) builds a typed array from the ArrayList, and CType then
                ' exposes it as String() for the gateway call.
                isExistMixFukugoShokuchiFurikaeDenpyo = (New ZaiSwFurikaeDenpyoOutputBusinessLogicGW).CheckMixFukugoShokuchiFurikaeDenpyo( _
                                                         Me.UserContext, tsukiFrom, tsukiTo, CType(secondCondition.ToArray(GetType(String)), String()), _
                                                         denpyoKamokuNaibuID, shokuchiKamokuNaibuID)

                If isExistMixFukugoShokuchiFurikaeDenpyo Then
                    ' Only a Yes answer continues. Any other answer ends the output before the
                    ' progress display is shown again.
                    If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_OutputMixHukugoShokuchi", "", "", "", "", "", "") <> Windows.Forms.DialogResult.Yes Then
                        Exit Sub
                    End If
                End If

            End If

            '「処理中」のプログレスバーの表示処理
            ShowProgress()

            '処理中にユーザー操作を無効とする
            Me.TreeViewVisible = True

            ' The report receives a numeric term flag: the current term gives 1 and the next term
            ' gives 0. If neither button is checked, outputKbn stays 0 and outputKiKbn keeps the
            ' enum's zero value. The enum value goes to the search control, while the number goes
            ' into paramData.KiKbn.
            Dim outputKbn As Integer
            Dim outputKiKbn As ZaiFwConst.KiKbn

            If Me.optOutputKbn0.Checked Then
                outputKbn = 1
                outputKiKbn = ZaiFwConst.KiKbn.Toki
            ElseIf Me.optOutputKbn1.Checked Then
                outputKbn = 0
                outputKiKbn = ZaiFwConst.KiKbn.Yokii
            End If

            ' The search conditions are read for the chosen term using the editors' Value, not
            ' DBValue. Each value is converted with NullReplace.NInt.
            Dim ZaiSearchJyokenData As ZaiSlipSearchData = uclDenpyoSearch.GetSearchData(outputKiKbn, NullReplace.NInt(Me.uclFromOutputMonth.Value), NullReplace.NInt(Me.uclToOutputMonth.Value))
            ' The slip search data is converted into the Fw2 search structure. KessanShiwakeKbn is
            ' then assigned on it below, after the conversion.
            Dim fw2SearchJyokenData As New ZaiFw2SearchJyokenData

            ' ZaiSlipSearchData を ZaiFw2SearchJyokenDataに コンバートする
            fw2SearchJyokenData.ConvertSlipSearchData(ZaiSearchJyokenData)

            ' OutTsukiFrom and OutTsukiTo receive month counts from GetTsukisu, not the raw
            ' months, so the report side works with the same counts that IsValidOutputMonth
            ' compared.
            Dim paramData As New ZaiSwFurikaeDenpyoInputData
            paramData.KiKbn = outputKbn
            paramData.OutTsukiFrom = Me.uclFromOutputMonth.GetTsukisu
            paramData.OutTsukiTo = Me.uclToOutputMonth.GetTsukisu

            '決算仕訳
            If Me.optKessanShiwake0.Checked Then
                ' The closing-journal choice is recorded twice: as the string code on the search
                ' conditions and as the integer on paramData. With no radio button checked,
                ' neither is set.
                fw2SearchJyokenData.KessanShiwakeKbn = "0"
                paramData.KessanShiwake = 0
            ElseIf Me.optKessanShiwake1.Checked Then
                fw2SearchJyokenData.KessanShiwakeKbn = "1"
                paramData.KessanShiwake = 1
            End If

            '　出力振替伝票指定
            If optFurikaeDenpyoShitei0.Checked Then
                ' The slip-number option is passed as 0 or 1. When InitForm forces option 0 for
                ' the automatic style, 0 is what the report receives.
                paramData.OutFuriDenShitei = 0
            ElseIf optFurikaeDenpyoShitei1.Checked Then
                paramData.OutFuriDenShitei = 1
            End If

            '  伝票番号
            If Me.txtFromDenpyoNumber.Value IsNot Nothing Then
                ' Each slip-number bound is copied only when its field has a value, converted with
                ' CType to Integer. An empty field leaves that paramData bound at its default.
                paramData.OutFuriDenFrom = CType(txtFromDenpyoNumber.Value, Integer)
            End If
            If Me.txtToDenpyoNumber.Value IsNot Nothing Then
                paramData.OutFuriDenTo = CType(txtToDenpyoNumber.Value, Integer)
            End If

            'ConditionZaiFwSearch's value
            paramData.SearchJyoken = fw2SearchJyokenData

            '復号科目データの内部ID
            paramData.FukugoKamokuNaibuID = denpyoKamokuNaibuID

            '職地科目データの内部ID
            paramData.ShokuchiKamokuNaibuID = shokuchiKamokuNaibuID

            'ServiceGatewayをnewする
            Dim svcSwFurikaeDenpyoOutput As New ZaiSwFurikaeDenpyoOutputCreateLogicGW
            'CreateReportData()を呼ぶ
            report = svcSwFurikaeDenpyoOutput.CreateReportData(UserContext, paramData)

            'プログレスバーを閉じる
            CloseProgress()

            'メッセージ[Zai_Con_OutputNoData]にて操作を行い、結果で処理を振り分ける
            If report.OutputDataFlg OrElse (Not report.OutputDataFlg AndAlso _
                    UIUtil.ShowMessage(UserContext, "Zai_Con_OutputNoData", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes) Then
                '印刷指示情報編集ロジック呼出
                Dim printShijiInfo As New PrintShijiDataInfo
                '印刷指示情報追加
                printShijiInfo.Add("ZaiSwFurikaeDenpyoOutputEdit", Nothing, report)
                'リストレポート起動(PrintShijiDataInfo)
                ReportStartCallingAuto(printShijiInfo)
            End If

        Catch ex As Exception
            ' Exceptions from validation, the service calls or the report launch are caught here.
            ' The Finally block then closes any progress display still open and releases the
            ' report reference, so the form stays usable after a failure.
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            'プログレスバーが閉じられていなかったらここで閉じる
            CloseProgress()
            'レポーティングデータをDisposeする
            report = Nothing
        End Try
    End Sub

#End Region

#Region " F12キー押下イベント "

    ''' <summary>F12:終了します。 </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoOutput_F12KeyDown() Handles Me.F12KeyDown
        ' Only this form is closed. SF12 below asks FormController to close every form.
        Try
            '画⾯を閉じる
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " SF2キー押下イベント "

    ''' <summary>SF2:案内前進を行ないます </summary>
    ''' <remarks></remarks>
    Private Sub MySF2KeyDown() Handles MyBase.SF2KeyDown
        ' SF2 acts only while uclFunction.SF2Enabled is True. SetEnabledGuideFunction turns it on
        ' while focus is inside a month editor or the search control.
        Try
            '画⾯（F2:案内前進）押下時に、未表⽰のファンクションの場合(ファンクションの表⽰制御-表⽰区分が、⾮表⽰)には、処理⾃体を⾏なわない
            If Me.uclFunction.SF2Enabled = False Then
                Exit Sub
            End If

            ' The focused control decides which guide pages forward. If focus is on any other
            ' control, the key does nothing.
            If Me.ActiveControl Is uclFromOutputMonth Then
                '案内前進処理
                Me.uclFromOutputMonth.PageScroll(True)
                Return
            ElseIf Me.ActiveControl Is uclToOutputMonth Then
                '案内前進処理
                Me.uclToOutputMonth.PageScroll(True)
                Return
            ElseIf Me.ActiveControl Is uclDenpyoSearch Then
                '案内前進処理
                Me.uclDenpyoSearch.PageScroll(True)
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " SF3キー押下イベント "

    ''' <summary>SF3:案内後退を行ないます </summary>
    ''' <remarks></remarks>
    Private Sub MySF3KeyDown() Handles MyBase.SF3KeyDown
        ' Mirrors SF2, with the same enable check, but pages the focused guide backward.
        Try
            '画⾯（F3:案内後退）押下時に、未表⽰のファンクションの場合(ファンクションの表⽰制御-表⽰区分が、⾮表⽰)には、処理⾃体を⾏なわない
            If Me.uclFunction.SF3Enabled = False Then
                Exit Sub
            End If

            ' フォーカス位置によって、操作キー押下を行ないます
            If Me.ActiveControl Is uclFromOutputMonth Then
                '案内後退処理
                Me.uclFromOutputMonth.PageScroll(False)
                Return
            ElseIf Me.ActiveControl Is uclToOutputMonth Then
                '案内後退処理
                Me.uclToOutputMonth.PageScroll(False)
                Return
            ElseIf Me.ActiveControl Is uclDenpyoSearch Then
                '案内後退処理
                Me.uclDenpyoSearch.PageScroll(False)
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " SF12キー押下イベント "

    ''' <summary> SF12:全終了します。 </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        ' Closing through FormController.Instance.AllClose ends every open form, not just this
        ' one.
        Try
            '全ての画面を閉じる
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#End Region

#End Region

#Region " 検索コントロールEnter・Leaveイベント "

    ''' <summary> 検索コントロールEnter</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="hasGuide">ガイド有の場合true</param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchEnter(ByVal sender As Object, ByVal e As System.EventArgs, ByVal hasGuide As Boolean) _
    Handles uclDenpyoSearch.ChildEnter
        'ガイドファンクション有効
        SetEnabledGuideFunction(True)
    End Sub

    ''' <summary> 検索コントロールLeave</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <param name="hasGuide">ガイド有の場合true</param>
    ''' <remarks></remarks>
    Private Sub ZaiFwSlipSearchLeave(ByVal sender As Object, ByVal e As System.EventArgs, ByVal hasGuide As Boolean) _
    Handles uclDenpyoSearch.ChildLeave
        'ガイドファンクション無効
        SetEnabledGuideFunction(False)
    End Sub

#End Region

#Region " メソッド定義 "

#Region " Input Check "

    ''' <summary> Check whether form is valid or not. </summary>
    ''' <returns>入力エラーが有った場合false</returns>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean
        'エラーをクリア
        uclFromOutputMonth.ClearError()
        uclToOutputMonth.ClearError()

        ' All four error highlights are cleared first, so a field flagged on an earlier F9 does
        ' not stay marked once its value is fixed.
        txtFromDenpyoNumber.ClearError()
        txtToDenpyoNumber.ClearError()

        'Check Ahead of Time
        If Me.IsValidOutputMonth() = False Then
            ' Months are checked before slip numbers, and the first failure ends the check with
            ' focus on the faulty field.
            Return False
        End If

        '伝票番号指定チェック
        If optFurikaeDenpyoShitei1.Checked Then
            ' Both an empty value and 0 count as missing. When both numbers are missing, the from
            ' field is flagged. When only one is missing, the next two checks flag that field.
            ' Every case uses the Zai_Err_DenpyoNumberZero message.
            If txtFromDenpyoNumber.Value Is Nothing OrElse NullReplace.NInt(txtFromDenpyoNumber.Value) = 0 Then

                If txtToDenpyoNumber.Value Is Nothing OrElse NullReplace.NInt(txtToDenpyoNumber.Value) = 0 Then

                    Me.txtFromDenpyoNumber.SetError()
                    CloseProgress()
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
                    Me.txtFromDenpyoNumber.Focus()

                    Return False
                End If
            End If

            '伝票番号(自)
            If txtFromDenpyoNumber.Value Is Nothing OrElse NullReplace.NInt(txtFromDenpyoNumber.Value) = 0 Then
                Me.txtFromDenpyoNumber.SetError()
                CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
                Me.txtFromDenpyoNumber.Focus()

                Return False
            End If

            '伝票番号(至)
            If txtToDenpyoNumber.Value Is Nothing OrElse NullReplace.NInt(txtToDenpyoNumber.Value) = 0 Then
                Me.txtToDenpyoNumber.SetError()
                CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
                Me.txtToDenpyoNumber.Focus()

                Return False

            End If

            '伝票番号指定の相関チェック
            If NullReplace.NInt(txtToDenpyoNumber.Value) < NullReplace.NInt(txtFromDenpyoNumber.Value) Then
                ' Equal numbers pass as a single-slip range. A to-number below the from-number
                ' fails, for example from 50 to 30 flags the to field with Zai_Err_JiOver.
                Me.txtToDenpyoNumber.SetError()
                CloseProgress()
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
                Me.txtToDenpyoNumber.Focus()

                Return False
            End If
        End If

        ' True is reached either when option 1 is not checked or when all slip-number checks pass.
        ' With option 0 the numbers are not checked at all.
        Return True
    End Function

    ''' <summary> 出力月のInput Check </summary>
    ''' <returns>入力エラーが有った場合false</returns>
    ''' <remarks></remarks>
    Private Function IsValidOutputMonth() As Boolean

        ' One month-calculation gateway instance serves both month-format checks below, each
        ' called with the current term as an Integer.
        Dim tsukisuCalc As New ZaiFwTsukisuCalcLogicGW
        '出力月(自)のチェック
        '出力月(自)が範囲外の場合、エラー
        If uclFromOutputMonth.GetTsukisu() = -1 Then
            'テキストにエラー色を設定
            uclFromOutputMonth.SetError()
            'プログレスバーを閉じる
            CloseProgress()

            ' Each failure path closes the progress display before its message, then returns focus
            ' to the faulty editor.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            'フォーカスをセット
            uclFromOutputMonth.Focus()

            ' A from-month outside the range stops here, before the format check, which would
            ' otherwise receive the out-of-range value.
            Return False

        End If

        '月フォーマットチェック（出力月(自)）
        If Not tsukisuCalc.HasShiwakeTsukiInputCheck(Me.UserContext, CInt(Me.KiKbn), CType(uclFromOutputMonth.Value, Integer)) Then
            'テキストにエラー色を設定
            uclFromOutputMonth.SetError()
            'プログレスバーを閉じる
            CloseProgress()
            'メッセージを上げる
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            'フォーカスをセット
            uclFromOutputMonth.Focus()
            'false返却
            Return False
        End If

        '出力月(至)のチェック
        '出力月(至)が範囲外の場合、エラー
        If uclToOutputMonth.GetTsukisu() = -1 Then
            'テキストにエラー色を設定
            uclToOutputMonth.SetError()
            'プログレスバーを閉じる
            CloseProgress()

            ' The to-month goes through the same two steps as the from-month: the range test by
            ' month count, then the format check through HasShiwakeTsukiInputCheck.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            'フォーカスをセット
            uclToOutputMonth.Focus()

            ' Returning here means the range comparison below only ever compares two month counts
            ' that are both in range.
            Return False

        End If

        '月フォーマットチェック（出力月(至)）
        If Not tsukisuCalc.HasShiwakeTsukiInputCheck(Me.UserContext, CInt(Me.KiKbn), CType(uclToOutputMonth.Value, Integer)) Then
            'テキストにエラー色を設定
            uclToOutputMonth.SetError()
            'プログレスバーを閉じる
            CloseProgress()
            'メッセージを上げる
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")
            'フォーカスをセット
            uclToOutputMonth.Focus()
            'false返却
            Return False
        End If

        '月指定の相関チェック
        If Not uclToOutputMonth.GetTsukisu >= uclFromOutputMonth.GetTsukisu Then
            'テキストにエラー色を設定
            uclToOutputMonth.SetError()
            'プログレスバーを閉じる
            CloseProgress()
            'メッセージを上げる
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            'フォーカスをセット
            uclToOutputMonth.Focus()
            'false返却
            Return False
        End If

        ' The final comparison uses month counts, not raw months. For example, from count 3 and to
        ' count 2 fails with Zai_Err_JiOver, while equal counts pass.
        Return True

    End Function

#End Region

#Region " 画面初期表示 "

    ''' <summary> 初期表示 </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        '出力振替伝票指定を非活性（出力様式で自動が選択されている場合)
        If OutputStyleRow.FurikaeOutputKbn.Equals(FurikaeOutputKbnAuto) Then
            'ラジオボタン切替
            optFurikaeDenpyoShitei0.Checked = True
            '出力振替伝票指定使用不可
            gpbFurikaeDenpyoShitei.Enabled = False
        Else
            ' For the automatic style, option 0 is forced and the whole group is disabled. Setting
            ' Checked raises optFurikaeDenpyoShitei_CheckedChanged when the value changes, which
            ' disables the number panel. Other styles re-enable the group, which matters after F6
            ' switches away from the automatic style.
            gpbFurikaeDenpyoShitei.Enabled = True
        End If

        ' The label shows the style's FurikaeOutputKbn as text. A code outside the three known
        ' values leaves the label text unchanged.
        Select Case OutputStyleRow.FurikaeOutputKbn

            '出力様式でF4が押下されている場合 
            Case FurikaeOutputKbnDojitsu

                ' The label text comes from the constants paired with each code, so changing a
                ' style code means changing its matching text constant too.
                lblFurikaeOutputKbn.Text = FurikaeOutputKbnDojitsuString

                '出力様式でF5が押下されている場合 
            Case FurikaeOutputKbnDenpyoMai

                lblFurikaeOutputKbn.Text = FurikaeOutputKbnDenpyoMaiString

                '出力様式でF6が押下されている場合 
            Case FurikaeOutputKbnAuto

                lblFurikaeOutputKbn.Text = FurikaeOutputKbnAutoString

        End Select

    End Sub

#End Region

#Region " 検索コントロールのガイドファンクション有効/無効 "

    ''' <summary> ガイドファンクションを有効にするメソッド</summary>
    ''' <param name="isEnabled">有効時true</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)
        ' Both the key captions and the enabled flags are set together. Clearing them hides the
        ' captions and makes the SF2/SF3 handlers return at once. The Enter and Leave handlers of
        ' the month editors and the search control call this method in pairs.
        If isEnabled Then
            'SF2・SF3を有効にする
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF3KeyText = "案内後退"
        Else
            uclFunction.SF2KeyText = ""
            uclFunction.SF3KeyText = ""
        End If
        ' The enabled flags are written last, on both branches, so the flags that the SF2/SF3
        ' handlers check always match the captions just set.
        uclFunction.SF2Enabled = isEnabled
        uclFunction.SF3Enabled = isEnabled
    End Sub

#End Region

#End Region

End Class
