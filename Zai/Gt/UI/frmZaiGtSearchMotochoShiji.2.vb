' Provides a dialog for entering paired from/to search conditions: month, day, slip number,
' counterpart account and sub-account, department, amount and tax category. Load fetches the
' result data and the early consumption-tax data through service gateways, fixes the target date,
' builds the tax setting, and only then runs SetCmbTokurei, InitControl and SetValueToForm in that
' order. While the user types, KeyExit handlers copy an empty "to" value from its "from" value,
' clear the "to" value and skip ahead when "from" is empty, and Leave handlers enable or disable
' the "to" controls. Closing validates the form and copies its values out through GetValueFromForm
' unless the dialog was cancelled.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiGtSearchMotochoShiji
    Inherits FormBase

#Region "コントロール"
#End Region

#Region "フィールド"
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' データホルダ
    ''' </summary>
    Private ReadOnly Property SearchMotochoShijiHolder() As ZaiGtSearchMotochoShijiHolder
        Get
            ' CType throws InvalidCastException if the framework's DataHolder is some other type.
            ' Load reads KiKbn from this holder to derive the default target date.
            Return CType(MyBase.DataHolder, ZaiGtSearchMotochoShijiHolder)
        End Get
    End Property

    ''' <summary>
    ''' Reads row 0 of the result data, so it is only usable after Load has assigned m_ResultData.
    ''' If that table is empty, the index throws.
    ''' </summary>
    Private ReadOnly Property KomonsakiInfoRow() As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        Get
            Return Me.m_ResultData.KomonsakiInfo.M_CmmKomonsakiInfo(0)
        End Get
    End Property

    ''' <summary>
    ''' Row 0 of the basic settings; IsUseBumon and IsUseProject both read their flags from it. It
    ''' depends on m_ResultData in the same way as KomonsakiInfoRow.
    ''' </summary>
    Private ReadOnly Property BasicInfoRow() As ZaiBasicInfoData.M_ZaiBasicInfoRow
        Get
            Return Me.m_ResultData.BasicInfo.M_ZaiBasicInfo(0)
        End Get
    End Property

    ''' <summary>
    ''' 部門管理使用区分 True:使用する False:使用しない
    ''' </summary>
    Private ReadOnly Property IsUseBumon() As Boolean
        Get
            ' Decides whether an empty from-account sends focus to the from-department or straight
            ' on to the from-amount.
            Return Me.BasicInfoRow.BumonKanriShiyoKbn
        End Get
    End Property

    ''' <summary>
    ''' PJ管理使用区分 True:使用する False:使用しない
    ''' </summary>
    Private ReadOnly Property IsUseProject() As Boolean
        Get
            Return Me.BasicInfoRow.ProjectKanriShiyoKbn
        End Get
    End Property

    ''' <summary>
    ''' 対象年月日を取得または設定します。
    ''' </summary>
    Public Property TargetDate As Date
        Get
            ' Date.MinValue means "not set". A value a caller assigns before the form loads is
            ' kept, and otherwise Load replaces it with a derived date.
            Return _TargetDate
        End Get
        Set
            _TargetDate = Value
        End Set
    End Property
#End Region

#Region "イベント定義"

#Region "フォーム"
    ''' <summary>
    ''' The order matters: m_ResultData must exist before the row properties are read, and
    ''' shohizeiSetting must exist before txtFromSearchKingaku_KeyExit tests IsMenzei. Any exception
    ''' stops the remaining steps, so later initialisation is skipped and only the error message is
    ''' shown.
    ''' </summary>
    Private Sub frmZaiGtSearchMotochoShiji_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Dim businessLogic As New ServiceGateway.ZaiGtSearchMotochoShijiBusinessLogicGW()
            m_ResultData = businessLogic.GetData(Me.UserContext)

            'データ取得(課税）
            Dim cmmKomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData = (
            New Fw.UI.ServiceGateway.ZaiFwKomonsakiEarlyShohizeiInfoLogicGW().GetKomonsakiEarlyShohizeiInfoData(Me.UserContext))

            '日付未設定なら月初ではなく決算期に従う消費税率の為に処理の対象とする和暦年のみで取得し対象年月日を設定する
            If _TargetDate.Equals(Date.MinValue) Then
                ' Only a target date the caller left unset is replaced, using the holder's KiKbn.
                ' The resulting date then selects the consumption-tax setting built on the next
                ' statement.
                _TargetDate = Fw.UI.ZaiFwUIUtil.GetZeiritsuValidDate(Me.UserContext, SearchMotochoShijiHolder.KiKbn)
            End If
            '消費税設定情報の取得
            Me.shohizeiSetting = (New ZaiShohizeiSetting(m_ResultData.KomonsakiInfo, m_ResultData.BasicInfo, cmmKomonsakiEarlyShohizeiInfoData)).GetShohizeiSetting(_TargetDate)
            ' Runs after the tax setting is ready, followed by control initialisation and then
            ' loading the holder's values into the controls.
            SetCmbTokurei()
            InitControl()
            SetValueToForm()


        Catch ex As Exception
            ' The form is not closed here, so it stays open with whatever initialisation completed
            ' before the exception.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' A Cancel result skips both validation and GetValueFromForm, so the holder keeps its previous
    ''' values. Any other result must pass IsValidForm before values are read back.
    ''' </summary>
    Private Sub frmZaiGtSearchMotochoShiji_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            'キャンセルされた場合チェックを行わない
            If Me.DialogResult = DialogResult.Cancel Then
                Return
            End If

            '画面のチェック
            If Not IsValidForm() Then
                ' Setting e.Cancel keeps the dialog open so the user can correct the input.
                e.Cancel = True
                Return
            End If

            '画面(View)から値を取得します。
            Me.GetValueFromForm()
        Catch ex As Exception
            ' e.Cancel is not set on this path, so an exception from validation or
            ' GetValueFromForm still lets the form close.
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F2 scrolls the account editor's page forward (True) and Shift+F3 backward (False). The
    ''' ActiveControl check guarantees the DirectCast only ever sees one of the two account editors,
    ''' because other focused controls are of different types.
    ''' </summary>
    Private Sub frmZaiGtSearchMotochoShiji_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
                If ActiveControl Is Me.uclFromSearchKamokuHojoCode OrElse ActiveControl Is Me.uclToSearchKamokuHojoCode Then
                    DirectCast(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(True)
                End If
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
                If ActiveControl Is Me.uclFromSearchKamokuHojoCode OrElse ActiveControl Is Me.uclToSearchKamokuHojoCode Then
                    DirectCast(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーが押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "月(至)"
    ''' <summary>
    ''' Only a forward exit (ExitKeys.Next) fills the empty to-month with the from-month, making a
    ''' one-month range. For example, from 4 with to left blank becomes 4 to 4. Other exit keys
    ''' leave the to-month empty.
    ''' </summary>
    Private Sub txtToSearchMonth_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToSearchMonth.KeyExit
        Try
            '月(至)が空なら月(自)と同じ値を設定する
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next _
                AndAlso Me.txtToSearchMonth.Value Is Nothing Then

                Me.txtToSearchMonth.DBValue = Me.txtFromSearchMonth.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "日(至)"
    ''' <summary>
    ''' Same rule as the to-month: an empty to-day takes the from-day's value on a forward exit
    ''' only.
    ''' </summary>
    Private Sub txtToSearchDay_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToSearchDay.KeyExit
        Try
            '月(至)と同じ処理
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next _
                AndAlso Me.txtToSearchDay.Value Is Nothing Then

                Me.txtToSearchDay.DBValue = Me.txtFromSearchDay.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' An empty from-slip number clears the to-slip number and jumps focus to the from-account, so
    ''' the to-slip field is skipped entirely.
    ''' </summary>
    Private Sub txtFromSearchDenpyoNumber_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromSearchDenpyoNumber.KeyExit

        Try

            '空の場合は5.に制御をわたす
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.txtFromSearchDenpyoNumber.Value Is Nothing Then
                '5.伝票番号(至)をブランクに設定し、相手科目(自)に制御をうつす
                Me.txtToSearchDenpyoNumber.Clear()
                Me.uclFromSearchKamokuHojoCode.Focus()
                Return
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' An empty to-slip number takes the from value, giving a single-slip range such as 120 to 120.
    ''' </summary>
    Private Sub txtToSearchDenpyoNumber_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToSearchDenpyoNumber.KeyExit

        Try

            'ブランクの場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.txtToSearchDenpyoNumber.Value Is Nothing Then
                '1.伝票番号(自)の値をセットする。
                Me.txtToSearchDenpyoNumber.DBValue = Me.txtFromSearchDenpyoNumber.DBValue
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "相手科目(自)"
    ''' <summary>
    ''' A kamoku internal ID of -1 means the from-account is empty. Both internal IDs of the
    ''' to-account are then reset to -1. Focus skips the to-account and goes to the from-department
    ''' when department management is used, or otherwise straight to the from-amount.
    ''' </summary>
    Private Sub uclFromSearchKamokuHojoCode_KamokuKeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromSearchKamokuHojoCode.KamokuKeyExit

        Try
            '空の場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.uclFromSearchKamokuHojoCode.GetKamokuNaibuID = -1 Then
                '相手科目(至).相手科目内部IDに-1、相手補助内部IDに-1を設定したのち次の項目に制御をわたす
                Me.uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
                Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)

                If Me.IsUseBumon Then
                    Me.uclFromSearchBumonCode.Focus()
                Else
                    Me.txtFromSearchKingaku.Focus()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The test here is a sub-account internal ID of 0, not the -1 account test used in the KeyExit
    ''' handler. A disabled to-account has its IDs reset to -1, and if it still holds focus, focus
    ''' moves forward out of it. On re-enabling, focus advances from the from-account only when its
    ''' account ID is not -1.
    ''' </summary>
    Private Sub uclFromSearchKamokuHojoCode_Leave(sender As Object, e As EventArgs) Handles uclFromSearchKamokuHojoCode.Leave
        Try
            '相手科目(自)がブランクの場合
            If Me.uclFromSearchKamokuHojoCode.GetHojoNaibuID = 0 Then
                '相手科目(至)を使用不可にする
                If Me.uclToSearchKamokuHojoCode.Enabled Then
                    Me.uclToSearchKamokuHojoCode.Enabled = False
                    'データを消去 
                    Me.uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
                    Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
                    If Me.ActiveControl Is Me.uclToSearchKamokuHojoCode Then
                        Me.SelectNextControl(Me.uclToSearchKamokuHojoCode, True, True, True, True)
                    End If
                End If
            Else
                '相手科目(至)を使用可能にする
                If Not Me.uclToSearchKamokuHojoCode.Enabled Then
                    Me.uclToSearchKamokuHojoCode.Enabled = True
                    If Not Me.uclFromSearchKamokuHojoCode.GetKamokuNaibuID = -1 Then
                        Me.SelectNextControl(Me.uclFromSearchKamokuHojoCode, True, True, True, True)
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "相手科目(至)"
    ''' <summary>
    ''' An empty to-account on a forward exit copies both the account and sub-account internal IDs
    ''' from the from-account, so the range covers one account.
    ''' </summary>
    Private Sub uclToSearchKamokuHojoCode_KamokuKeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToSearchKamokuHojoCode.KamokuKeyExit
        Try
            '空の場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.uclToSearchKamokuHojoCode.GetKamokuNaibuID = -1 Then
                '相手科目(自)の値を設定する。
                Me.uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(Me.uclFromSearchKamokuHojoCode.GetKamokuNaibuIDDBValue)
                Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(Me.uclFromSearchKamokuHojoCode.GetHojoNaibuIDDBValue)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手科目(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' The sub-account is filled only when the to-account code equals the from-account code. For
    ''' example, from 111 with sub-account 2 and to 111 with a blank sub-account gives to
    ''' sub-account 2. If the to-account were 112, its sub-account would stay blank.
    ''' </summary>
    Private Sub uclToSearchKamokuHojoCode_HojoKeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToSearchKamokuHojoCode.HojoKeyExit
        Try
            '補助コード(至)が空で、科目(至)が科目(自)と同じ場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next _
                AndAlso Me.uclToSearchKamokuHojoCode.HojoCode.Equals(String.Empty) _
                AndAlso Me.uclToSearchKamokuHojoCode.KamokuCode = Me.uclFromSearchKamokuHojoCode.KamokuCode Then

                '相手補助(至)に相手補助(自)を設定
                Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(Me.uclFromSearchKamokuHojoCode.GetHojoNaibuIDDBValue)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手補助(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shared by both account editors: after a guide pick, focus moves forward from whichever
    ''' control is active.
    ''' </summary>
    Private Sub uclSearchKamokuHojoCode_GuideSelected() Handles uclFromSearchKamokuHojoCode.GuideSelected, uclToSearchKamokuHojoCode.GuideSelected
        Try
            Me.SelectNextControl(ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイドで項目を選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "相手部門(自)"
    ''' <summary>
    ''' DBNull marks an empty from-department. The to-department is blanked and focus goes to the
    ''' from-amount, skipping the to-department.
    ''' </summary>
    Private Sub uclFromSearchBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromSearchBumonCode.KeyExit

        Try
            '空であるかをチェックする
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.uclFromSearchBumonCode.DBValue Is DBNull.Value Then
                '相手部門(至)をブランクに設定したのち金額(自)に制御をわたす
                Me.uclToSearchBumonCode.DBValue = DBNull.Value
                Me.txtFromSearchKingaku.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手部門(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Same enable/disable rule as the account pair, keyed on a department internal ID of 0. The
    ''' disabled to-department has its ID reset to -1.
    ''' </summary>
    Private Sub uclFromSearchBumonCode_Leave(sender As Object, e As EventArgs) Handles uclFromSearchBumonCode.Leave
        Try
            If Me.uclFromSearchBumonCode.GetBumonNaibuID = 0 Then
                'コード(自)にブランクを設定した場合、
                'a)コード(至)を選択不可とする。
                'b)コード(至)にブランクを設定する。
                'c)コード(至)にフォーカスがある場合、コード(自)に次のフォーカスを移す。
                If Me.uclToSearchBumonCode.Enabled Then
                    Me.uclToSearchBumonCode.Enabled = False
                    Me.uclToSearchBumonCode.SetNaibuIDDBValue(-1)

                    If Me.ActiveControl Is Me.uclToSearchBumonCode Then
                        Me.SelectNextControl(Me.uclToSearchBumonCode, True, True, True, True)
                    End If
                End If
            Else
                'a)コード(至)を選択可能とする。
                'b)コード(自)にフォーカスがある場合、
                If Not Me.uclToSearchBumonCode.Enabled Then
                    Me.uclToSearchBumonCode.Enabled = True
                    ' BeginInvoke queues the focus move on the message loop, so it runs after this
                    ' Leave handler and the focus change already under way have finished, not in
                    ' the middle of them.
                    If Not Me.uclFromSearchBumonCode.GetBumonNaibuID = -1 Then
                        '非同期で処理を実行
                        Me.BeginInvoke(New System.Windows.Forms.MethodInvoker(
                                Sub() Me.SelectNextControl(Me.uclFromSearchBumonCode, True, True, True, True)))
                    End If
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手部門(自)からフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "相手部門(至)"
    ''' <summary>
    ''' The copy uses the from-department's internal ID rather than its DBValue, so the to-editor
    ''' resolves the same department from that ID.
    ''' </summary>
    Private Sub uclToSearchBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToSearchBumonCode.KeyExit

        Try
            '空であるかをチェックする
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.uclToSearchBumonCode.DBValue Is DBNull.Value Then
                '相手部門(至)に相手部門(自)の内部IDの値を設定する
                Me.uclToSearchBumonCode.SetNaibuIDDBValue(Me.uclFromSearchBumonCode.GetBumonNaibuID)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手部門(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the form-level handler, this one is attached directly to the department editors, so
    ''' sender is always one of them and the cast needs no ActiveControl check.
    ''' </summary>
    Private Sub uclSearchBumonCode_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles uclToSearchBumonCode.KeyDown, uclFromSearchBumonCode.KeyDown

        Try
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
                DirectCast(sender, ZaiFwBumonIDTextEditor).PageScroll(True)
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
                DirectCast(sender, ZaiFwBumonIDTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("相手部門でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' Shared by both department editors: after a guide selection, focus advances from the active
    ''' control.
    ''' </summary>
    Private Sub uclSearchBumonCode_GuideSelected(SelectData As System.Data.DataSet) Handles uclToSearchBumonCode.GuideSelected, uclFromSearchBumonCode.GuideSelected
        Try
            Me.SelectNextControl(ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイドで項目を選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "金額(自)"
    ''' <summary>
    ''' An empty from-amount blanks the to-amount and skips it. Unless the setting is tax-exempt,
    ''' focus goes to whichever input-category option is checked. Select Case True picks the first
    ''' checked button in order 0 to 3, and if none is checked, focus stays where it is. A
    ''' tax-exempt setting skips the tax category and goes to the confirmation mark. This relies on
    ''' shohizeiSetting having been set during Load.
    ''' </summary>
    Private Sub txtFromSearchKingaku_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFromSearchKingaku.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.txtFromSearchKingaku.DBValue Is DBNull.Value Then
                '金額(至)は空にする
                Me.txtToSearchKingaku.DBValue = DBNull.Value

                '免税の場合は課税区分をスキップ
                If Me.shohizeiSetting.IsMenzei = False Then
                    '入力区分にキー遷移
                    Select Case True
                        Case Me.optSearchInputKbn0.Checked
                            Me.optSearchInputKbn0.Focus()

                        Case Me.optSearchInputKbn1.Checked
                            Me.optSearchInputKbn1.Focus()

                        Case Me.optSearchInputKbn2.Checked
                            Me.optSearchInputKbn2.Focus()

                        Case Me.optSearchInputKbn3.Checked
                            Me.optSearchInputKbn3.Focus()
                    End Select
                Else
                    '免税 
                    'キー遷移「4.承認マーク」
                    Me.uclSearchKakuninMarkName.Focus()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "金額(至)"
    ''' <summary>
    ''' An empty to-amount on a forward exit copies the from-amount. For example, from 5000 with to
    ''' left blank becomes 5000 to 5000.
    ''' </summary>
    Private Sub txtToSearchKingaku_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtToSearchKingaku.KeyExit

        Try
            '空である場合、
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.txtToSearchKingaku.DBValue Is DBNull.Value Then
                '金額(自)の値を設定する。
                Me.txtToSearchKingaku.DBValue = Me.txtFromSearchKingaku.DBValue
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "課税区分(自)"
    ''' <summary>
    ''' An empty from-tax-category blanks the to-category and moves focus to uclSeikyuKbn, skipping
    ''' the to-category.
    ''' </summary>
    Private Sub uclFromSearchKazeiKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromSearchKazeiKbn.KeyExit
        Try
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next AndAlso Me.uclFromSearchKazeiKbn.DBValue Is DBNull.Value Then
                '課税(至)はブランクに設定する。
                Me.uclToSearchKazeiKbn.DBValue = DBNull.Value

                'キー遷移「5.請求区分」
                Me.uclSeikyuKbn.Focus()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "課税区分(至)"
    ''' <summary>
    ''' An empty to-tax-category takes the same DBValue as the from-category.
    ''' </summary>
    Private Sub uclToSearchKazeiKbn_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToSearchKazeiKbn.KeyExit
        Try
            '空の場合
            If e.Key = GrapeCity.Win.Input.ExitKeys.Next _
                AndAlso Me.uclToSearchKazeiKbn.DBValue Is DBNull.Value Then

                '課税(自)と同じ内容を設定する。
                Me.uclToSearchKazeiKbn.DBValue = Me.uclFromSearchKazeiKbn.DBValue
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F2 pages forward and Shift+F3 pages backward in whichever tax-category editor raised
    ''' the event.
    ''' </summary>
    Private Sub uclSearchKazeiKbn_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles uclToSearchKazeiKbn.KeyDown, uclFromSearchKazeiKbn.KeyDown
        Try
            If e.Shift AndAlso e.KeyCode = Keys.F2 Then
                DirectCast(sender, ZaiFwKazeiKbnTextEditor).PageScroll(True)
            ElseIf e.Shift AndAlso e.KeyCode = Keys.F3 Then
                DirectCast(sender, ZaiFwKazeiKbnTextEditor).PageScroll(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' After a tax-category guide selection, focus moves to the next control after the active one.
    ''' </summary>
    Private Sub uclSearchKazeiKbn_GuideSelected(SelectData As System.Data.DataSet) Handles uclToSearchKazeiKbn.GuideSelected, uclFromSearchKazeiKbn.GuideSelected
        Try
            Me.SelectNextControl(ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分ガイドで項目を選択した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "OKボタン"
    ''' <summary>
    ''' Close raises Closing, where validation runs. If IsValidForm fails, the close is cancelled
    ''' and the dialog stays open even though DialogResult is already OK.
    ''' </summary>
    Private Sub btnOK_Click(sender As Object, e As System.EventArgs) Handles btnOK.Click
        Try

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("OKボタンがクリックされた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "キャンセルボタン"

    ''' <summary>
    ''' With DialogResult set to Cancel, the Closing handler returns early, so neither validation
    ''' nor GetValueFromForm runs.
    ''' </summary>
    Private Sub btnCancel_Click(sender As Object, e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("キャンセルボタンがクリックされた時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region


End Class
