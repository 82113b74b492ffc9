' Lets the user edit the criteria for a journal-entry search, and closes only after the search
' service confirms that matching data exists. On load the base initialisation runs, the tax
' controls get the period (KiKbn) and a valid date, and ShokiSettei copies the holder's
' SearchShiji into the controls. While the user types, the key-exit, validated and guide handlers
' fill in or clear the paired From/To fields. On confirmation IsValidPage checks each range and
' stores the converted dates in searchDateFrom and searchDateTo. SetSearchJyoken then rebuilds
' SearchShiji from the controls using those dates, and the existence check decides whether the
' form closes with ResultValue True; F12 closes it with ResultValue False.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GrapeCity.Win.Input

Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 仕訳検索指示
''' </summary>
''' <remarks></remarks>
Partial Public Class frmZaiSpShiwakeSearchShiji
    Inherits frmZaiFw2HyojiShijiBase

#Region "定数"

    ''' <summary>コンボボックスNullコード</summary>
    Private Const EmptyCode As Integer = -1
    ''' <summary>課税区分免税仮指定</summary>
    Private Const KazeiKbnMenzei As String = "0"
    ''' <summary>請求書種類区分不明</summary>
    Private Const SeikyuKbnFumei As String = "9"

#End Region

#Region "メンバ変数"

    ''' <summary>検索日付期間(自)</summary>
    Private searchDateFrom As Date
    ''' <summary>検索日付期間(至)</summary>
    Private searchDateTo As Date

#End Region

#Region "宣言"

    ''' <summary>データホルダー</summary>
    Public Shadows ReadOnly Property MyDataHolder() As ZaiSpShiwakeSearchShijiHolder
        Get
            ' Casts the base DataHolder on every access, so the caller must supply a
            ' ZaiSpShiwakeSearchShijiHolder; any other holder type makes CType throw. ShokiSettei
            ' reads its criteria from SearchShiji on this holder and SetSearchJyoken writes them
            ' back there, so the caller receives the edited criteria through the same object.
            Return CType(MyBase.DataHolder, ZaiSpShiwakeSearchShijiHolder)
        End Get
    End Property

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>コンストラクタ</remarks>
    Public Sub New()
        ' MyBase.New has to stay the first statement. InitializeComponent creates the designer
        ' controls that every handler and helper below refers to, so none of them can be touched
        ' before it returns.
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        'InitializeComponent() 呼び出しの後で、初期化を追加します。
    End Sub

#End Region

#Region "Form Events"

    ''' <summary>
    ''' Loadメソッド
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベントが発生した時の状態</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSpShiwakeSearchShiji_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A failure in any step is only reported through ShowErrorMessage, and the remaining steps
        ' are skipped. If an earlier step throws, ShokiSettei never runs and the controls keep
        ' their designer values.
        Try

            MyBase.LoadInit()

            'Data取得
            MyBase.TokureiData = (New ZaiFwInvoiceTokureiInfoLogicGW).GetInvoiceTokureiInfo(UserContext)
            'データの最新の有効日付を取得
            uclZeiritsuKbn.ValidDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, MyDataHolder.KiKbn)
            ' Both tax-class editors get the holder's KiKbn. ShokiSettei later writes the stored
            ' tax-class codes into them, and its cmbSeikyuKbn date conversion uses the same KiKbn,
            ' so all of them work against the same period.
            uclKazeiKbnFrom.KiKbn = MyDataHolder.KiKbn
            uclKazeiKbnTo.KiKbn = MyDataHolder.KiKbn

            'コンボボックス調整
            MyBase.SetCmbTokurei()
            'Dateが2023/10/01より前の場合は使用不能にする（LoadInitの中でCmbTokureiの選択項目の高さを調整している為falseにする前に使用しない）
            If uclZeiritsuKbn.ValidDate < #10/1/2023# Then
                ' When the rate control's valid date is earlier than the cutoff date in the
                ' condition, the whole tokurei group is disabled. ShokiSettei checks
                ' gpbTokurei.Enabled and then forces cmbTokurei to index 0, which SetSearchJyoken
                ' saves as an empty TokureiName, so this check must run before ShokiSettei.
                gpbTokurei.Enabled = False
            End If

            'TabOrder調整
            uclZeiritsuKbn.TabIndex = 28
            ' These two tab positions are assigned in code after LoadInit. They override any value
            ' given earlier to uclZeiritsuKbn and the confirm button.
            btnBaseAffirmation.TabIndex = 80

            '初期設定
            ShokiSettei()

        Catch ex As Exception
            ' Load errors are reported but not rethrown, so the form stays open in whatever state
            ' it had reached when the exception occurred.
            UIUtil.ShowErrorMessage("画面ロード時に例外が発生しました。", ex)
        End Try

    End Sub

#End Region

#Region "uclBaseFunction.F2～12KeyDown Methodes"

    ''' <summary>
    ''' Shift+F2 pages the guide list forward. It acts only while the key is enabled and the focused
    ''' control is one of the three guide editor types tested below; when any other control has
    ''' focus it does nothing.
    ''' </summary>
    Private Shadows Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            If uclBaseFunction.SF2Enabled Then
                If TypeOf (Me.ActiveControl) Is ZaiFwKamokuHojoIDTextEditor Then
                    CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(True)
                ElseIf TypeOf (Me.ActiveControl) Is ZaiFwBumonIDTextEditor Then
                    CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(True)
                ElseIf TypeOf (Me.ActiveControl) Is ZaiFwKazeiKbnTextEditor Then
                    CType(Me.ActiveControl, ZaiFwKazeiKbnTextEditor).PageScroll(True)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2：案内前進処理中に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Shift+F3 mirrors Shift+F2 with PageScroll(False) and pages the same three editor types
    ''' backwards.
    ''' </summary>
    Private Shadows Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            If uclBaseFunction.SF3Enabled Then
                If TypeOf (Me.ActiveControl) Is ZaiFwKamokuHojoIDTextEditor Then
                    CType(Me.ActiveControl, ZaiFwKamokuHojoIDTextEditor).PageScroll(False)
                ElseIf TypeOf (Me.ActiveControl) Is ZaiFwBumonIDTextEditor Then
                    CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(False)
                ElseIf TypeOf (Me.ActiveControl) Is ZaiFwKazeiKbnTextEditor Then
                    CType(Me.ActiveControl, ZaiFwKazeiKbnTextEditor).PageScroll(False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3：案内後進中に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ResultValue False lets the caller tell a cancel apart from a confirmed search. If an earlier
    ''' confirm attempt found no data, the criteria it wrote are still in SearchShiji when the form
    ''' closes here.
    ''' </summary>
    Private Shadows Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            MyDataHolder.ResultValue = False
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12：終了実行中に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "btnBaseAffirmation_Click Method"
    ''' <summary>
    ''' 確認ボタンクリック
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベントが発生した時の状態</param>
    ''' <remarks></remarks>
    Private Shadows Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' The order of steps matters here. IsValidPage must succeed before SetSearchJyoken runs,
        ' because IsValidPage fills searchDateFrom and searchDateTo, and SetSearchJyoken reads
        ' them for the stored year, month and day.
        Try
            ' The progress display opens before validation. Each failing check in IsValidPage
            ' closes it before showing its message, and the Finally block closes it again on every
            ' exit path.
            MyBase.ShowProgress()

            If Not IsValidPage() Then
                ' Exit Sub inside the Try still runs the Finally block, so the progress display is
                ' closed on this path as well.
                Exit Sub
            End If

            '検索条件をセット
            SetSearchJyoken()

            Dim blnExistence As Boolean
            Dim zaiFwDenpyoSearchLogicGW As New ZaiFw2DenpyoSearchLogicGW
            ' The existence check receives the SearchShiji that SetSearchJyoken has just rebuilt.
            ' It therefore tests exactly the criteria the caller will receive.
            blnExistence = zaiFwDenpyoSearchLogicGW.IsShiwakeSearchData(UserContext, _
                                                                        MyDataHolder.SearchShiji)

            ' The progress display is closed before the result is acted on, so the no-data message
            ' does not appear under it. The Finally block calls CloseProgress a second time
            ' afterwards.
            MyBase.CloseProgress()

            'データ有無チェック
            If blnExistence Then
                ' Only a positive existence check closes the form with ResultValue True. When no
                ' data is found the form stays open, but SearchShiji already holds the new
                ' criteria.
                MyDataHolder.ResultValue = True
                Me.Close()
            Else
                '検索するデータがありません
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_UnmatchDenpyoSearch")
            End If

        Catch ex As Exception
            ' Any exception, including one from the search service, is reported and the form stays
            ' open. ResultValue is left as it was.
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex)

        Finally
            MyBase.CloseProgress()
        End Try
    End Sub

#End Region

#Region "txt Validated"

    ''' <summary>
    ''' A month entry of exactly "0" is cleared so that it counts as blank. A blank month then fails
    ''' the required-month check in IsValidPage rather than being passed on as zero.
    ''' </summary>
    Private Sub txtFromDenpyoMonth_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromDenpyoMonth.Validated
        Try
            If "0".Equals(txtFromDenpyoMonth.Text) Then
                txtFromDenpyoMonth.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(自) 値確定後の処理時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A day entry of exactly "0" is cleared, so the required-day check in IsValidPage reports it
    ''' instead of CheckHiduke receiving a zero day.
    ''' </summary>
    Private Sub txtFromDenpyoDay_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFromDenpyoDay.Validated
        Try
            If "0".Equals(txtFromDenpyoDay.Text) Then
                txtFromDenpyoDay.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(自) 値確定後の処理時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The To month follows the same "0"-to-blank rule as the From month, and the blank is then
    ''' caught by the To required check.
    ''' </summary>
    Private Sub txtToDenpyoMonth_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToDenpyoMonth.Validated
        Try
            If "0".Equals(txtToDenpyoMonth.Text) Then
                txtToDenpyoMonth.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月(至) 値確定後の処理時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The To day follows the same "0"-to-blank rule, so a zero day never reaches the To
    ''' CheckHiduke call.
    ''' </summary>
    Private Sub txtToDenpyoDay_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToDenpyoDay.Validated
        Try
            If "0".Equals(txtToDenpyoDay.Text) Then
                txtToDenpyoDay.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日(至) 値確定後の処理時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A slip number of "0" is cleared to blank, which means no lower bound. If the To number is
    ''' still filled, IsValidPage then rejects the missing From number.
    ''' </summary>
    Private Sub txtDenpyoNumberFrom_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDenpyoNumberFrom.Validated
        Try
            If "0".Equals(txtDenpyoNumberFrom.Text) Then
                txtDenpyoNumberFrom.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(自) 値確定後の処理時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' A To slip number of "0" is cleared to blank. With a filled From number, IsValidPage then
    ''' reports the missing To number.
    ''' </summary>
    Private Sub txtDenpyoNumberTo_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDenpyoNumberTo.Validated
        Try
            If "0".Equals(txtDenpyoNumberTo.Text) Then
                txtDenpyoNumberTo.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(至) 値確定後の処理時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "txt KeyExit"
    ''' <summary>
    ''' Enter on an empty debit From account writes EmptyCode as the account and sub-account
    ''' internal-ID DB values of both debit controls, From and To. Focus then jumps straight to the
    ''' credit From field, passing over the debit To field and the debit logic options.
    ''' </summary>
    Private Sub uclKariKamokuHojoFrom_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoFrom.KamokuKeyExit
        Try
            ' Only the Enter key triggers this handler; leaving the field by any other key keeps
            ' the entries as typed.
            If ExitKeys.Enter.Equals(e.Key) Then
                If uclKariKamokuHojoFrom.KamokuCode = EmptyCode Then
                    uclKariKamokuHojoFrom.SetKamokuNaibuIDDBValue(EmptyCode)
                    uclKariKamokuHojoFrom.SetHojoNaibuIDDBValue(EmptyCode)
                    uclKariKamokuHojoTo.SetKamokuNaibuIDDBValue(EmptyCode)
                    uclKariKamokuHojoTo.SetHojoNaibuIDDBValue(EmptyCode)
                    uclKashiKamokuHojoFrom.Focus()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(自) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty debit To with a filled From copies the From account, and its sub-account
    ''' when that is not empty, giving a single-account range. For example, From 100 with
    ''' sub-account "2" and a blank To becomes To 100 with sub-account "2".
    ''' </summary>
    Private Sub uclKariKamokuHojoTo_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoTo.KamokuKeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If uclKariKamokuHojoTo.KamokuCode = EmptyCode AndAlso uclKariKamokuHojoFrom.KamokuCode <> EmptyCode Then
                    uclKariKamokuHojoTo.KamokuCode = uclKariKamokuHojoFrom.KamokuCode
                    If Not String.Empty.Equals(uclKariKamokuHojoFrom.HojoCode) Then
                        uclKariKamokuHojoTo.HojoCode = uclKariKamokuHojoFrom.HojoCode
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty To sub-account copies the From sub-account, but only when both ends name
    ''' the same account. For different accounts the To sub-account stays blank.
    ''' </summary>
    Private Sub uclKariKamokuHojoTo_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKariKamokuHojoTo.HojoKeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If String.Empty.Equals(uclKariKamokuHojoTo.HojoCode) AndAlso uclKariKamokuHojoFrom.KamokuCode = uclKariKamokuHojoTo.KamokuCode Then
                    uclKariKamokuHojoTo.HojoCode = uclKariKamokuHojoFrom.HojoCode
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至)(補助) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' When focus leaves the first debit logic option and no credit account is set on either end,
    ''' the debit accounts are copied into the credit fields as defaults. Each sub-account is copied
    ''' only when it is not empty. Once any credit account has been entered, nothing is copied.
    ''' </summary>
    Private Sub optKariRonriKbn0_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles optKariRonriKbn0.Leave
        Try
            ' Moving from this option to optKariRonriKbn1 does not trigger the copy; only leaving
            ' for some other control does.
            If Me.ActiveControl IsNot optKariRonriKbn1 Then
                If uclKashiKamokuHojoFrom.KamokuCode = EmptyCode AndAlso uclKashiKamokuHojoTo.KamokuCode = EmptyCode Then
                    If uclKariKamokuHojoFrom.KamokuCode <> EmptyCode Then
                        uclKashiKamokuHojoFrom.KamokuCode = uclKariKamokuHojoFrom.KamokuCode
                        If Not String.Empty.Equals(uclKariKamokuHojoFrom.HojoCode) Then
                            uclKashiKamokuHojoFrom.HojoCode = uclKariKamokuHojoFrom.HojoCode
                        End If
                    End If
                    ' Each end is copied on its own. A debit To account is copied to the credit To
                    ' even when the debit From is empty, and the reverse also holds.
                    If uclKariKamokuHojoTo.KamokuCode <> EmptyCode Then
                        uclKashiKamokuHojoTo.KamokuCode = uclKariKamokuHojoTo.KamokuCode
                        If Not String.Empty.Equals(uclKariKamokuHojoTo.HojoCode) Then
                            uclKashiKamokuHojoTo.HojoCode = uclKariKamokuHojoTo.HojoCode
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("借方科目(至) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the debit From handler, applied to the credit controls. After both credit bounds are
    ''' emptied, focus moves forward in tab order starting from pnlKessanShiwakeKbn, so the credit
    ''' To field is passed over.
    ''' </summary>
    Private Sub uclKashiKamokuHojoFrom_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoFrom.KamokuKeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If uclKashiKamokuHojoFrom.KamokuCode = EmptyCode Then
                    uclKashiKamokuHojoFrom.SetKamokuNaibuIDDBValue(EmptyCode)
                    uclKashiKamokuHojoFrom.SetHojoNaibuIDDBValue(EmptyCode)
                    uclKashiKamokuHojoTo.SetKamokuNaibuIDDBValue(EmptyCode)
                    uclKashiKamokuHojoTo.SetHojoNaibuIDDBValue(EmptyCode)
                    Me.SelectNextControl(pnlKessanShiwakeKbn, True, True, True, True)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(自) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the debit To handler. An empty credit To takes the credit From account, and also its
    ''' sub-account when that is not empty.
    ''' </summary>
    Private Sub uclKashiKamokuHojoTo_KamokuKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoTo.KamokuKeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If uclKashiKamokuHojoTo.KamokuCode = EmptyCode AndAlso uclKashiKamokuHojoFrom.KamokuCode <> EmptyCode Then
                    uclKashiKamokuHojoTo.KamokuCode = uclKashiKamokuHojoFrom.KamokuCode
                    If Not String.Empty.Equals(uclKashiKamokuHojoFrom.HojoCode) Then
                        uclKashiKamokuHojoTo.HojoCode = uclKashiKamokuHojoFrom.HojoCode
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the debit sub-account handler. The From sub-account is copied only when both credit
    ''' ends name the same account.
    ''' </summary>
    Private Sub uclKashiKamokuHojoTo_HojoKeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKashiKamokuHojoTo.HojoKeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If String.Empty.Equals(uclKashiKamokuHojoTo.HojoCode) AndAlso uclKashiKamokuHojoFrom.KamokuCode = uclKashiKamokuHojoTo.KamokuCode Then
                    uclKashiKamokuHojoTo.HojoCode = uclKashiKamokuHojoFrom.HojoCode
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("貸方科目(至)(補助) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty From slip number sets both ends to Nothing and moves focus on to the From
    ''' amount. This keeps the pair consistent with IsValidPage, which rejects a To number that has
    ''' no From number.
    ''' </summary>
    Private Sub txtDaenpyoNumberFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberFrom.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If txtDenpyoNumberFrom.Value Is Nothing Then
                    txtDenpyoNumberFrom.Value = Nothing
                    txtDenpyoNumberTo.Value = Nothing

                    txtKingakuFrom.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(自) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty To copies the From number, so a single entry becomes a one-number range.
    ''' For example, From 15 with a blank To becomes 15 to 15.
    ''' </summary>
    Private Sub txtDenpyoNumberTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberTo.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If txtDenpyoNumberTo.Value Is Nothing Then
                    txtDenpyoNumberTo.Value = txtDenpyoNumberFrom.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("伝票番号(至) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty From amount clears both amount bounds and moves on to the first
    ''' description field, so no lone To amount is left to fail the pairing check.
    ''' </summary>
    Private Sub txtKingakuFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingakuFrom.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If txtKingakuFrom.Value Is Nothing Then
                    txtKingakuFrom.Value = Nothing
                    txtKingakuTo.Value = Nothing

                    txtTekiyo1.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(自) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty To amount copies the From amount. For example, From 5000 with a blank To
    ''' becomes 5000 to 5000, which passes the decimal order check.
    ''' </summary>
    Private Sub txtKingakuTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingakuTo.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If txtKingakuTo.Value Is Nothing Then
                    txtKingakuTo.Value = txtKingakuFrom.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("金額(至) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "uclCode"
    ''' <summary>
    ''' Enter on an empty department From clears both department texts and jumps to
    ''' cboInputKariKashiKbn, passing over the To field.
    ''' </summary>
    Private Sub uclBumonCodeFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeFrom.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If String.Empty.Equals(uclBumonCodeFrom.Text) Then
                    uclBumonCodeFrom.Text = String.Empty
                    uclBumonCodeTo.Text = String.Empty

                    cboInputKariKashiKbn.Focus()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(自) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty department To copies the From text, so a single code becomes a one-code
    ''' range that passes the String.Compare order check in IsValidPage.
    ''' </summary>
    Private Sub uclBumonCodeTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeTo.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If String.Empty.Equals(uclBumonCodeTo.Text) Then
                    uclBumonCodeTo.Text = uclBumonCodeFrom.Text

                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門コード(至) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty tax-class From sets both bounds to Nothing and moves focus to
    ''' cboSeikyuKariKashiKbn, passing over the To field.
    ''' </summary>
    Private Sub uclKazeiKbnFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKazeiKbnFrom.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If uclKazeiKbnFrom.Value Is Nothing Then
                    uclKazeiKbnFrom.Value = Nothing
                    uclKazeiKbnTo.Value = Nothing

                    cboSeikyuKariKashiKbn.Focus()

                    Exit Sub
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(自) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' The copy gives a one-value range, which passes both the Nothing pairing check and the NInt
    ''' order check in IsValidPage.
    ''' </summary>
    Private Sub uclKazeiKbnTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKazeiKbnTo.KeyExit
        Try
            If ExitKeys.Enter.Equals(e.Key) Then
                If uclKazeiKbnTo.Value Is Nothing Then
                    '自の値をコピー
                    uclKazeiKbnTo.Value = uclKazeiKbnFrom.Value
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("課税区分(至) Enter押下時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "付箋紙 CheckedChanged"

    ''' <summary>
    ''' Choosing the cancel colour wipes the note text, so a cancelled colour never carries leftover
    ''' text. SetSearchJyoken saves FusenText whether or not a colour is chosen.
    ''' </summary>
    Private Sub uclNarrowFusen_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclNarrowFusen.CheckedChanged
        Try
            If ZaiFwConst.ClipNoteColorType.ColorCancel.Equals(uclNarrowFusen.ColorType) Then
                uclNarrowFusen.InputText = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("付箋紙色区分変更時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "Guide Event"

    ''' <summary>
    ''' ガイドフォーカス取得
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベントが発生した時の状態</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub guideParent_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariKamokuHojoFrom.Enter, _
                uclKariKamokuHojoTo.Enter, _
                uclKashiKamokuHojoFrom.Enter, _
                uclKashiKamokuHojoTo.Enter, _
                uclBumonCodeFrom.Enter, _
                uclBumonCodeTo.Enter, _
                uclKazeiKbnFrom.Enter, _
                uclKazeiKbnTo.Enter

        ' All eight code fields with a guide share this handler and its Leave partner.
        ' Function-key state is switched on when any of them gains focus and off when it loses
        ' focus, so a new guide field has to be added to both Handles lists.
        Try
            '共通メソッドにてファンクション制御を行う
            MyBase.EnabledFunction_Guide()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド表示項目フォーカス取得時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ガイドフォーカス喪失
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベントが発生した時の状態</param>
    ''' <remarks></remarks>
    Private Sub guideParent_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles uclKariKamokuHojoFrom.Leave, _
                uclKariKamokuHojoTo.Leave, _
                uclKashiKamokuHojoFrom.Leave, _
                uclKashiKamokuHojoTo.Leave, _
                uclBumonCodeFrom.Leave, _
                uclBumonCodeTo.Leave, _
                uclKazeiKbnFrom.Leave, _
                uclKazeiKbnTo.Leave

        ' Counterpart of EnabledFunction_Guide in the Enter handler; it runs for the same eight
        ' controls.
        Try

            '共通メソッドにてファンクション制御を行う
            MyBase.DisabledFunction_Guide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド表示項目フォーカス喪失時に例外が発生しました。", ex)

        End Try

    End Sub

    ''' <summary>
    ''' ガイド選択後、データが設定されたタイミングで呼ばれる
    ''' </summary>
    ''' <param name="selectData">ガイド（プレビュー）にて選択されたデータ</param>
    ''' <remarks></remarks>
    Private Sub Guide_GuideSelected(ByVal selectData As DataSet) _
        Handles uclBumonCodeFrom.GuideSelected, _
                uclBumonCodeTo.GuideSelected, _
                uclKazeiKbnFrom.GuideSelected, _
                uclKazeiKbnTo.GuideSelected

        Try
            ' After a guide pick on a department or tax-class field, focus moves to the next tab
            ' stop. SelectNextControl searches forward, stops only on tab stops, looks into nested
            ' containers and wraps around at the end.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド内データ選択時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' ガイド選択後、データが設定されたタイミングで呼ばれる
    ''' </summary>
    ''' <remarks></remarks>
    Private Shadows Sub uclKamokuHojoCodeGuide_GuideSelected() _
        Handles uclKariKamokuHojoFrom.GuideSelected, uclKariKamokuHojoTo.GuideSelected, _
                uclKashiKamokuHojoFrom.GuideSelected, uclKashiKamokuHojoTo.GuideSelected
        Try
            ' The account/sub-account controls raise a GuideSelected event with no parameters, so
            ' they need this separate handler. It advances focus in the same way as the handler
            ' above.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ガイド内データ選択時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "初期設定"

    ''' <summary>
    ''' 初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShokiSettei()
        '当期決算区分
        If MyDataHolder.KiKbn = 1 Then
            ' KiKbn 1 shows 当期 and 0 shows 翌期; any other value leaves the label's designer text
            ' unchanged.
            lblKiKbn.Text = "当期"
        ElseIf MyDataHolder.KiKbn = 0 Then
            lblKiKbn.Text = "翌期"
        End If

        '---絞込み1---
        '自
        txtFromDenpyoMonth.Value = MyDataHolder.SearchShiji.DenpyoDateMonthFrom
        ' The dates are restored from the stored month and day only. The year values that
        ' SetSearchJyoken saves are not read back here.
        txtFromDenpyoDay.Value = MyDataHolder.SearchShiji.DenpyoDateDayFrom
        '至
        txtToDenpyoMonth.Value = MyDataHolder.SearchShiji.DenpyoDateMonthTo
        txtToDenpyoDay.Value = MyDataHolder.SearchShiji.DenpyoDateDayTo
        '■借方科目(自)
        If MyDataHolder.SearchShiji.KariKamokuCodeFrom <> EmptyCode Then
            ' EmptyCode marks an unset account, so it is never written into the control. The
            ' sub-account is copied every time, even when it is empty.
            uclKariKamokuHojoFrom.KamokuCode = MyDataHolder.SearchShiji.KariKamokuCodeFrom
        End If
        uclKariKamokuHojoFrom.HojoCode = MyDataHolder.SearchShiji.KariHojoCodeFrom
        '■借方科目(至)
        If MyDataHolder.SearchShiji.KariKamokuCodeTo <> EmptyCode Then
            uclKariKamokuHojoTo.KamokuCode = MyDataHolder.SearchShiji.KariKamokuCodeTo
        End If
        uclKariKamokuHojoTo.HojoCode = MyDataHolder.SearchShiji.KariHojoCodeTo
        '■借方科目(選択)
        If "0".Equals(MyDataHolder.SearchShiji.KariRonriKbn) Then
            ' Any KariRonriKbn other than "0", including an empty one, selects the second option.
            ' SetSearchJyoken writes back only "0" or "1".
            optKariRonriKbn0.Checked = True
        Else
            optKariRonriKbn1.Checked = True
        End If
        '■貸方科目(自)
        If MyDataHolder.SearchShiji.KashiKamokuCodeFrom <> EmptyCode Then
            uclKashiKamokuHojoFrom.KamokuCode = MyDataHolder.SearchShiji.KashiKamokuCodeFrom
        End If
        uclKashiKamokuHojoFrom.HojoCode = MyDataHolder.SearchShiji.KashiHojoCodeFrom
        '■貸方科目(至)
        If MyDataHolder.SearchShiji.KashiKamokuCodeTo <> EmptyCode Then
            uclKashiKamokuHojoTo.KamokuCode = MyDataHolder.SearchShiji.KashiKamokuCodeTo
        End If
        uclKashiKamokuHojoTo.HojoCode = MyDataHolder.SearchShiji.KashiHojoCodeTo
        '■決算処理区分
        If "0".Equals(MyDataHolder.SearchShiji.KessanShiwakeKbn) Then
            ' "0" and "1" select their own options, and any other value selects the third option,
            ' which SetSearchJyoken saves as "2".
            optKessanShiwakeKbn0.Checked = True
        ElseIf "1".Equals(MyDataHolder.SearchShiji.KessanShiwakeKbn) Then
            optKessanShiwakeKbn1.Checked = True
        Else 'All
            optKessanShiwakeKbn2.Checked = True
        End If
        '■伝票番号(自)
        txtDenpyoNumberFrom.Value = MyDataHolder.SearchShiji.DenpyoNumberFrom
        '■伝票番号(至)
        txtDenpyoNumberTo.Value = MyDataHolder.SearchShiji.DenpyoNumberTo
        '■金額(自)
        txtKingakuFrom.Value = MyDataHolder.SearchShiji.KingakuFrom
        '■金額(至)
        txtKingakuTo.Value = MyDataHolder.SearchShiji.KingakuTo
        '■摘要(1)
        txtTekiyo1.Text = MyDataHolder.SearchShiji.Tekiyo1
        '■摘要(2)
        txtTekiyo2.Text = MyDataHolder.SearchShiji.Tekiyo2
        '■摘要(3)
        txtTekiyo3.Text = MyDataHolder.SearchShiji.Tekiyo3
        '■摘要(選択)
        If "0".Equals(MyDataHolder.SearchShiji.TekiyoRonriKbn) Then
            optTekiyoRonriKbn0.Checked = True
        Else
            optTekiyoRonriKbn1.Checked = True
        End If
        '■部門・プロジェクト貸借区分
        '■部門負担者名(自)
        '■部門負担者名(至)
        '部門管理またはプロジェクト管理の場合
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            ' Department criteria are restored only when department or project management is on.
            ' The stored code string is converted to an integer and used as the combo index, so
            ' "1" selects the second item. SetSearchJyoken saves the selected item's Value, so the
            ' round trip holds only while each value equals its position. A non-numeric code makes
            ' CType throw and aborts loading.
            cboBumonKariKashiKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.BumonKariKashiKbn, Integer)
            uclBumonCodeFrom.Text = MyDataHolder.SearchShiji.BumonCodeFrom
            uclBumonCodeTo.Text = MyDataHolder.SearchShiji.BumonCodeTo
        End If
        '■消費税（入力）貸借区分
        '■消費税（入力）一致区分
        '■消費税（入力）入力区分
        '■消費税（入力）率区分
        '■消費税（入力）率不一致区分
        '■消費税（入力）課税区分
        '■課税区分(自)
        '■課税区分(至)
        '■消費税（入力）課課不一致区分
        '■消費税（入力）請求書種類区分
        '■消費税（入力）請求書種類不一致区分
        If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals(KazeiKbnMenzei) = False OrElse BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = True Then
            ' The tax block is restored only when the client's KazeiKbn differs from
            ' KazeiKbnMenzei or MenzeiShohizeiCalcKbn is set. SetSearchJyoken tests the same
            ' condition, so when it is false all these criteria stay at their reset defaults.
            cboInputKariKashiKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.InputKariKashiKbn, Integer)

            ' Each of these combos follows the same code-as-index rule as cboBumonKariKashiKbn:
            ' the stored string is turned into an integer and used as the SelectedIndex.
            cboZeiritsuKariKashiKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.ZeiritsuKariKashiKbn, Integer)

            cboKazeiKariKashiKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.KazeiKariKashiKbn, Integer)

            cboSeikyuKariKashiKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.SeikyuKariKashiKbn, Integer)

            cboInputMatchKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.InputMatchKbn, Integer)

            cboZeiritsuMatchKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.ZeiritsuMatchKbn, Integer)

            cboKazeiMatchKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.KazeiMatchKbn, Integer)

            cboSeikyuMatchKbn.SelectedIndex = CType(MyDataHolder.SearchShiji.SeikyuMatchKbn, Integer)

            If String.Empty.Equals(MyDataHolder.SearchShiji.InputKbn) Then
                ' An empty InputKbn selects the Null option. A value outside "0" to "2" leaves all
                ' four options as they were.
                optInputKbnNull.Checked = True
            ElseIf "0".Equals(MyDataHolder.SearchShiji.InputKbn) Then
                optInputKbn0.Checked = True
            ElseIf "1".Equals(MyDataHolder.SearchShiji.InputKbn) Then
                optInputKbn1.Checked = True
            ElseIf "2".Equals(MyDataHolder.SearchShiji.InputKbn) Then
                optInputKbn2.Checked = True
            End If

            '仮払消費税類区分変換
            If String.Empty.Equals(MyDataHolder.SearchShiji.ZeiritsuKbn) = False Then
                ' The rate class is looked up by item value, and only when a value is stored. With
                ' an empty stored value the control keeps its current selection.
                uclZeiritsuKbn.SelectedIndex = uclZeiritsuKbn.FindObject(MyDataHolder.SearchShiji.ZeiritsuKbn, _
                                                                         EmptyCode, _
                                                                         GrapeCity.Win.Input.TargetMember.Value)
            End If
            '課税区分
            If MyDataHolder.SearchShiji.KazeiKbnFrom <> EmptyCode Then
                ' EmptyCode means an unset bound and is never written into the editor. This
                ' matches SetSearchJyoken, which overwrites its EmptyCode default only when the
                ' editor holds a value.
                uclKazeiKbnFrom.Value = MyDataHolder.SearchShiji.KazeiKbnFrom
            End If
            If MyDataHolder.SearchShiji.KazeiKbnTo <> EmptyCode Then
                uclKazeiKbnTo.Value = MyDataHolder.SearchShiji.KazeiKbnTo
            End If
            '■特例
            '適用開始日をセット
            cmbSeikyuKbn.TargetDate = (New ZaiFwTsukisuCalcLogicGW).ConvertGappiToNengetsu(UserContext, MyDataHolder.KiKbn, txtToDenpyoMonth.Value, txtToDenpyoDay.Value)
            ' The TargetDate just set is derived from the To month and day restored at the top of
            ' this method, so those assignments must stay earlier. The stored SeikyuKbn is then
            ' found by item value.
            cmbSeikyuKbn.SelectedIndex = cmbSeikyuKbn.FindObject(MyDataHolder.SearchShiji.SeikyuKbn, _
                                                                 EmptyCode, _
                                                                 GrapeCity.Win.Input.TargetMember.Value)
            '絞込み項目4各値にて選択
            Select Case MyDataHolder.SearchShiji.ZeikomiSanmanKbn
                ' The stored number maps to the options in reverse: 1 checks option 4, 2 option 3,
                ' 3 option 2 and 4 option 1, and any other value checks option 0. SetSearchJyoken
                ' applies the inverse, so a stored 2 restores option 3 and is saved back as 2.
                Case 1
                    Me.optSearchZeikomiKbn4.Checked = True
                Case 2
                    Me.optSearchZeikomiKbn3.Checked = True
                Case 3
                    Me.optSearchZeikomiKbn2.Checked = True
                Case 4
                    Me.optSearchZeikomiKbn1.Checked = True
                Case Else
                    Me.optSearchZeikomiKbn0.Checked = True
            End Select
            'コンボボックス初期表示調整
            If MyDataHolder.SearchShiji.TokureiName = String.Empty OrElse gpbTokurei.Enabled = False Then
                ' Index 0 stands for no tokurei filter. It is chosen when no name is stored or the
                ' group was disabled in Load, and SetSearchJyoken saves an empty name for it.
                cmbTokurei.SelectedIndex = 0
            Else
                Select Case MyDataHolder.SearchShiji.TokureiName
                    Case Space(1), "*"
                        ' A single space or "*" is matched with FindString against the item texts,
                        ' because SetSearchJyoken stores that first segment itself for such items.
                        cmbTokurei.SelectedIndex = cmbTokurei.FindString(MyDataHolder.SearchShiji.TokureiName)
                    Case Else
                        '初期化
                        cmbTokurei.SelectedIndex = 0
                        ' Any other name was saved as the text after the first colon. The first
                        ' item whose text contains that name anywhere, that is where LastIndexOf
                        ' is not -1, is selected, and index 0 remains when none matches. For
                        ' example, a saved "B" selects the first item containing "B".
                        For i As Integer = 0 To cmbTokurei.Items.Count - 1
                            If cmbTokurei.Items(i).ToString.LastIndexOf(MyDataHolder.SearchShiji.TokureiName) <> -1 Then
                                cmbTokurei.SelectedIndex = i
                                Exit For
                            End If
                        Next
                End Select
            End If

        End If

        '---絞込み2---
        '確認マーク
        If MyDataHolder.SearchShiji.KakuninMarkNaibuID <> 0 Then
            ' A non-zero KakuninMarkNaibuID is used directly as the list index. A value of 0 means
            ' no mark and keeps the current selection.
            uclKakuninMark.SelectedIndex = MyDataHolder.SearchShiji.KakuninMarkNaibuID
        End If
        '付箋紙
        If String.Empty.Equals(MyDataHolder.SearchShiji.FusenColorKbn) Then
            ' An empty colour code means no colour filter. Otherwise the stored text goes through
            ' NInt and is cast back to the colour type, the reverse of how SetSearchJyoken stores
            ' it.
            uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.ColorCancel
        Else
            uclNarrowFusen.ColorType = CType(NullReplace.NInt(MyDataHolder.SearchShiji.FusenColorKbn), ZaiFwConst.ClipNoteColorType)
        End If
        uclNarrowFusen.InputText = MyDataHolder.SearchShiji.FusenText
        '内部取引
        '内部取引区分
        If "0".Equals(MyDataHolder.SearchShiji.NaibuTorihikiKbn) Then
            ' "0" and "1" pick their own options, and any other value picks the third option,
            ' which SetSearchJyoken saves as "2".
            optNaibuTorihikiKbn0.Checked = True
        ElseIf "1".Equals(MyDataHolder.SearchShiji.NaibuTorihikiKbn) Then
            optNaibuTorihikiKbn1.Checked = True
        Else
            optNaibuTorihikiKbn2.Checked = True
        End If

        '---表示項目---
        '表示順
        If "0".Equals(MyDataHolder.SearchShiji.SortNumberKbn) Then
            ' "0" picks the first sort order and every other value picks the second.
            optSortNumberKbn0.Checked = True
        Else
            optSortNumberKbn1.Checked = True
        End If

    End Sub

#End Region

#Region "IsValidPage"

    ''' <summary>
    ''' ページ整合性チェック
    ''' </summary>
    ''' <returns>True:正常、False:エラー有り</returns>
    ''' <remarks></remarks>
    Private Function IsValidPage() As Boolean

        Dim tsukisuCalcLogicGW As ZaiFwTsukisuCalcLogicGW
        Dim dateStartDay As Date
        Dim dateEndDay As Date
        Try
            tsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
            'Shiwakeコンポーネントに移管
            dateStartDay = tsukisuCalcLogicGW.GetTsukiFromDate(UserContext, MyDataHolder.KiKbn, MyDataHolder.FromTsuki)
            dateEndDay = tsukisuCalcLogicGW.GetTsukiToDate(UserContext, MyDataHolder.KiKbn, MyDataHolder.ToTsuki)
        Finally
            tsukisuCalcLogicGW = Nothing
        End Try

        '---絞込み1---
        '伝票日付(自)
        '月　必須チェック
        If String.Empty.Equals(txtFromDenpyoMonth.DisplayText) Then
            ' Every failing check follows the same pattern: close the progress display, mark the
            ' field, show the message, clear the mark, focus the field and return False. Only the
            ' first failing check is reported.
            MyBase.CloseProgress()
            txtFromDenpyoMonth.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_Date")
            txtFromDenpyoMonth.ClearError()
            txtFromDenpyoMonth.Focus()
            Return False
        End If
        '日　必須チェック
        If String.Empty.Equals(txtFromDenpyoDay.DisplayText) Then
            MyBase.CloseProgress()
            txtFromDenpyoDay.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_Date")
            txtFromDenpyoDay.ClearError()
            txtFromDenpyoDay.Focus()
            Return False
        End If
        If Not String.Empty.Equals(txtFromDenpyoMonth.DisplayText) AndAlso Not String.Empty.Equals(txtFromDenpyoDay.DisplayText) Then
            '日付範囲重複チェック
            Dim iRet As Integer
            Dim errCheckLogicGW As ZaiSwShiwakeDenpyoErrCheckLogicGW
            Try
                ' The entered month and day are checked by CheckHiduke against the holder's month
                ' range and period, using the DisplayText values converted with NInt.
                errCheckLogicGW = New ZaiSwShiwakeDenpyoErrCheckLogicGW
                'Shiwakeコンポーネントに移管
                iRet = errCheckLogicGW.CheckHiduke(UserContext _
                                                   , MyDataHolder.FromTsuki _
                                                   , MyDataHolder.ToTsuki _
                                                   , MyDataHolder.KiKbn _
                                                   , NullReplace.NInt(txtFromDenpyoMonth.DisplayText) _
                                                   , NullReplace.NInt(txtFromDenpyoDay.DisplayText))
            Finally
                errCheckLogicGW = Nothing
            End Try
            ' The CheckHiduke result decides the outcome: 1 shows Zai_Err_SyoriTsukiHanni, 2 shows
            ' Zai_Err_Date, and any other value accepts the entry.
            If iRet = 1 Then
                MyBase.CloseProgress()
                txtFromDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_SyoriTsukiHanni")
                txtFromDenpyoDay.ClearError()
                txtFromDenpyoDay.Focus()
                Return False
            ElseIf iRet = 2 Then
                MyBase.CloseProgress()
                txtFromDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_Date")
                txtFromDenpyoDay.ClearError()
                txtFromDenpyoDay.Focus()
                Return False
            Else
                Try
                    tsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
                    ' The accepted month and day are converted to a calendar date for the holder's
                    ' KiKbn. The result is kept in searchDateFrom, which the order check below and
                    ' SetSearchJyoken both read.
                    searchDateFrom = tsukisuCalcLogicGW.ConvertGappiToNengetsu(UserContext, MyDataHolder.KiKbn, txtFromDenpyoMonth.Value, txtFromDenpyoDay.Value)
                Finally
                    tsukisuCalcLogicGW = Nothing
                End Try
            End If
        ElseIf String.Empty.Equals(txtFromDenpyoMonth.DisplayText) AndAlso String.Empty.Equals(txtFromDenpyoDay.DisplayText) Then
            searchDateFrom = dateStartDay
        End If
        '伝票日付(至)
        '月　必須チェック
        If String.Empty.Equals(txtToDenpyoMonth.DisplayText) Then
            MyBase.CloseProgress()
            txtToDenpyoMonth.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_Date")
            txtToDenpyoMonth.ClearError()
            txtToDenpyoMonth.Focus()
            Return False
        End If
        '日　必須チェック
        If String.Empty.Equals(txtToDenpyoDay.DisplayText) Then
            MyBase.CloseProgress()
            txtToDenpyoDay.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_Date")
            txtToDenpyoDay.ClearError()
            txtToDenpyoDay.Focus()
            Return False
        End If
        If Not String.Empty.Equals(txtToDenpyoMonth.DisplayText) AndAlso Not String.Empty.Equals(txtToDenpyoDay.DisplayText) Then
            '日付範囲重複チェック
            Dim iRet2 As Integer = (New ZaiSwShiwakeDenpyoErrCheckLogicGW).CheckHiduke(UserContext _
                                                                                        , MyDataHolder.FromTsuki _
                                                                                        , MyDataHolder.ToTsuki _
                                                                                        , MyDataHolder.KiKbn _
                                                                                        , NullReplace.NInt(txtToDenpyoMonth.DisplayText) _
                                                                                        , NullReplace.NInt(txtToDenpyoDay.DisplayText))
            ' The To date goes through the same CheckHiduke rules, with its errors reported on the
            ' To day field.
            If iRet2 = 1 Then
                MyBase.CloseProgress()
                txtToDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_SyoriTsukiHanni")
                txtToDenpyoDay.ClearError()
                txtToDenpyoDay.Focus()
                Return False
            ElseIf iRet2 = 2 Then
                MyBase.CloseProgress()
                txtToDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_Date")
                txtToDenpyoDay.ClearError()
                txtToDenpyoDay.Focus()
                Return False
            Else
                Try
                    tsukisuCalcLogicGW = New ZaiFwTsukisuCalcLogicGW
                    ' searchDateTo is filled in the same way and read by the order check below and
                    ' by SetSearchJyoken.
                    searchDateTo = tsukisuCalcLogicGW.ConvertGappiToNengetsu(UserContext, MyDataHolder.KiKbn, txtToDenpyoMonth.Value, txtToDenpyoDay.Value)
                Finally
                    tsukisuCalcLogicGW = Nothing
                End Try
            End If
        ElseIf String.Empty.Equals(txtToDenpyoMonth.DisplayText) AndAlso String.Empty.Equals(txtToDenpyoDay.DisplayText) Then
            searchDateTo = dateEndDay
        End If

        If Not String.Empty.Equals(txtFromDenpyoMonth.DisplayText) AndAlso Not String.Empty.Equals(txtToDenpyoMonth.DisplayText) Then
            ' Month 13 is handled on its own. A From month of 13 is accepted only with a To month
            ' of 13, so From 13 with To 3 fails with Zai_Err_JiOver before the dates are compared.
            If NullReplace.NInt(txtFromDenpyoMonth.DisplayText).Equals(13) Then
                If Not NullReplace.NInt(txtToDenpyoMonth.DisplayText).Equals(13) Then
                    MyBase.CloseProgress()
                    txtToDenpyoDay.SetError()
                    UIUtil.ShowMessage(UserContext, _
                                       "Zai_Err_JiOver", _
                                       , , , , , )
                    txtToDenpyoDay.ClearError()
                    txtToDenpyoDay.Focus()
                    Return False
                End If
            End If
            ' The converted dates must not run backwards; equal dates pass. This comparison also
            ' runs when both months are 13.
            If Date.Compare(searchDateTo, searchDateFrom) < 0 Then
                MyBase.CloseProgress()
                txtToDenpyoDay.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_JiOver", _
                                   , , , , , )
                txtToDenpyoDay.ClearError()
                txtToDenpyoDay.Focus()
                Return False
            End If
        End If
        '■借方科目(自)
        '科目・補助科目の必須チェック
        If uclKariKamokuHojoFrom.KamokuCode = EmptyCode Then
            ' A debit range must be given on both ends or on neither. A blank From with a set To
            ' flags From, a set From with a blank To flags To, and two blank ends pass.
            If uclKariKamokuHojoTo.KamokuCode <> EmptyCode Then
                MyBase.CloseProgress()
                uclKariKamokuHojoFrom.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_KamokuCode")
                uclKariKamokuHojoFrom.ClearError()
                uclKariKamokuHojoFrom.Focus()
                Return False
            End If
            '■借方科目(至)
            '科目・補助科目の必須チェック
        ElseIf uclKariKamokuHojoTo.KamokuCode = EmptyCode Then
            MyBase.CloseProgress()
            uclKariKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_KamokuCode")
            uclKariKamokuHojoTo.ClearError()
            uclKariKamokuHojoTo.Focus()
            Return False
        End If
        '科目範囲チェック
        If uclKariKamokuHojoTo.KamokuCode.ToString < uclKariKamokuHojoFrom.KamokuCode.ToString Then
            ' The account codes are compared as text, so their order is decided character by
            ' character from the left rather than by numeric size. Two EmptyCode values give equal
            ' texts and pass.
            MyBase.CloseProgress()
            uclKariKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            uclKariKamokuHojoTo.ClearError()
            uclKariKamokuHojoTo.Focus()
            Return False
        End If
        '補助科目範囲チェック
        If uclKariKamokuHojoFrom.KamokuCode = uclKariKamokuHojoTo.KamokuCode AndAlso uclKariKamokuHojoTo.HojoCode < uclKariKamokuHojoFrom.HojoCode Then
            ' The sub-account order is checked only within a single account; across different
            ' accounts any sub-accounts are allowed. The two sub-account strings are compared with
            ' the plain string operator.
            MyBase.CloseProgress()
            uclKariKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            uclKariKamokuHojoTo.ClearError()
            uclKariKamokuHojoTo.Focus()
            Return False
        End If

        '■貸方科目(自)
        '科目・補助科目の必須チェック
        If uclKashiKamokuHojoFrom.KamokuCode = EmptyCode Then
            ' The credit range repeats the debit pairing and order rules exactly, reporting on the
            ' credit controls.
            If uclKashiKamokuHojoTo.KamokuCode <> EmptyCode Then
                MyBase.CloseProgress()
                uclKashiKamokuHojoFrom.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_KamokuCode")
                uclKashiKamokuHojoFrom.ClearError()
                uclKashiKamokuHojoFrom.Focus()
                Return False
            End If
            '■貸方科目(至)
            '科目・補助科目の必須チェック
        ElseIf uclKashiKamokuHojoTo.KamokuCode = EmptyCode Then
            MyBase.CloseProgress()
            uclKashiKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_KamokuCode")
            uclKashiKamokuHojoTo.ClearError()
            uclKashiKamokuHojoTo.Focus()
            Return False
        End If
        '科目範囲チェック
        If uclKashiKamokuHojoTo.KamokuCode.ToString < uclKashiKamokuHojoFrom.KamokuCode.ToString Then
            MyBase.CloseProgress()
            uclKashiKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            uclKashiKamokuHojoTo.ClearError()
            uclKashiKamokuHojoTo.Focus()
            Return False
        End If
        '補助科目範囲チェック
        If uclKashiKamokuHojoFrom.KamokuCode = uclKashiKamokuHojoTo.KamokuCode AndAlso uclKashiKamokuHojoTo.HojoCode < uclKashiKamokuHojoFrom.HojoCode Then
            MyBase.CloseProgress()
            uclKashiKamokuHojoTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            uclKashiKamokuHojoTo.ClearError()
            uclKashiKamokuHojoTo.Focus()
            Return False
        End If

        '■伝票番号(自)
        '必須チェック
        If String.Empty.Equals(txtDenpyoNumberFrom.DisplayText) Then
            ' For slip numbers, blank is judged on DisplayText, while the order check below
            ' compares the numeric Values after NInt.
            If Not String.Empty.Equals(txtDenpyoNumberTo.DisplayText) Then
                MyBase.CloseProgress()
                txtDenpyoNumberFrom.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_DenpyoNumberZero")
                txtDenpyoNumberFrom.ClearError()
                txtDenpyoNumberFrom.Focus()
                Return False
            End If
            '■伝票番号(至)
            '必須チェック
        ElseIf String.Empty.Equals(txtDenpyoNumberTo.DisplayText) Then
            MyBase.CloseProgress()
            txtDenpyoNumberTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_DenpyoNumberZero")
            txtDenpyoNumberTo.ClearError()
            txtDenpyoNumberTo.Focus()
            Return False
        End If
        '範囲チェック
        If NullReplace.NInt(txtDenpyoNumberTo.Value) < NullReplace.NInt(txtDenpyoNumberFrom.Value) Then
            ' For example, From 20 with To 10 fails, and From 10 with To 10 passes.
            MyBase.CloseProgress()
            txtDenpyoNumberTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            txtDenpyoNumberTo.ClearError()
            txtDenpyoNumberTo.Focus()
            Return False
        End If
        '■金額(自)
        '必須チェック
        If String.Empty.Equals(txtKingakuFrom.DisplayText) Then
            ' Amounts follow the same pairing rule with their own message. Their order check
            ' compares the values as decimals through NDec.
            If Not String.Empty.Equals(txtKingakuTo.DisplayText) Then
                MyBase.CloseProgress()
                txtKingakuFrom.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_DenpyoKingaku")
                txtKingakuFrom.ClearError()
                txtKingakuFrom.Focus()
                Return False
            End If
            '■金額(至)
            '必須チェック
        ElseIf String.Empty.Equals(txtKingakuTo.DisplayText) Then
            MyBase.CloseProgress()
            txtKingakuTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_DenpyoKingaku")
            txtKingakuTo.ClearError()
            txtKingakuTo.Focus()
            Return False
        End If
        '範囲チェック
        If NullReplace.NDec(txtKingakuTo.Value) < NullReplace.NDec(txtKingakuFrom.Value) Then
            MyBase.CloseProgress()
            txtKingakuTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            txtKingakuTo.ClearError()
            txtKingakuTo.Focus()
            Return False
        End If

        '■部門・プロジェクト負担者(自)
        '必須チェック
        If String.Empty.Equals(uclBumonCodeFrom.Text) Then
            ' Department codes are paired on Text. The order check uses String.Compare on the two
            ' texts and runs whether or not the department fields were restored in ShokiSettei.
            If Not String.Empty.Equals(uclBumonCodeTo.Text) Then
                MyBase.CloseProgress()
                uclBumonCodeFrom.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_BumonProjectCode")
                uclBumonCodeFrom.ClearError()
                uclBumonCodeFrom.Focus()
                Return False
            End If
            '■部門・プロジェクト負担者(至)
            '必須チェック
        ElseIf String.Empty.Equals(uclBumonCodeTo.Text) Then
            MyBase.CloseProgress()
            uclBumonCodeTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_BumonProjectCode")
            uclBumonCodeTo.ClearError()
            uclBumonCodeTo.Focus()
            Return False
        End If
        '範囲チェック
        If String.Compare(uclBumonCodeTo.Text, uclBumonCodeFrom.Text) < 0 Then
            MyBase.CloseProgress()
            uclBumonCodeTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            uclBumonCodeTo.ClearError()
            uclBumonCodeTo.Focus()
            Return False
        End If

        '■課税区分(自)
        '必須チェック
        If uclKazeiKbnFrom.Value Is Nothing Then
            ' Tax classes treat Nothing as blank. After the pairing check, their values are
            ' compared as integers through NInt.
            If Not uclKazeiKbnTo.Value Is Nothing Then
                MyBase.CloseProgress()
                uclKazeiKbnFrom.SetError()
                UIUtil.ShowMessage(UserContext, _
                                   "Zai_Err_SyohizeiKazeiKbn")
                uclKazeiKbnFrom.ClearError()
                uclKazeiKbnFrom.Focus()
                Return False
            End If
            '■課税区分(至)
            '必須チェック
        ElseIf uclKazeiKbnTo.Value Is Nothing Then
            MyBase.CloseProgress()
            uclKazeiKbnTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_SyohizeiKazeiKbn")
            uclKazeiKbnTo.ClearError()
            uclKazeiKbnTo.Focus()
            Return False
        End If
        '範囲チェック
        If NullReplace.NInt(uclKazeiKbnTo.Value) < NullReplace.NInt(uclKazeiKbnFrom.Value) Then
            MyBase.CloseProgress()
            uclKazeiKbnTo.SetError()
            UIUtil.ShowMessage(UserContext, _
                               "Zai_Err_JiOver", _
                               , , , , , )
            uclKazeiKbnTo.ClearError()
            uclKazeiKbnTo.Focus()
            Return False
        End If

        ' Reaching this point means every check passed, and searchDateFrom and searchDateTo hold
        ' the converted dates.
        Return True

    End Function

#End Region

#Region "SetSearchJyoken"

    ''' <summary>
    ''' 各種コントロールの値を画面制御関連変数にセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSearchJyoken()
        '初期化
        '借方科目(自)
        MyDataHolder.SearchShiji.KariKamokuCodeFrom = EmptyCode
        '借方補助(自)
        MyDataHolder.SearchShiji.KariHojoCodeFrom = String.Empty
        '借方科目(至)
        MyDataHolder.SearchShiji.KariKamokuCodeTo = EmptyCode
        '借方補助(至)
        MyDataHolder.SearchShiji.KariHojoCodeTo = String.Empty
        '借方科目(選択)
        MyDataHolder.SearchShiji.KariRonriKbn = "0"
        '貸方科目(自)
        MyDataHolder.SearchShiji.KashiKamokuCodeFrom = EmptyCode
        '貸方補助(自)
        MyDataHolder.SearchShiji.KashiHojoCodeFrom = String.Empty
        '貸方科目(至)
        MyDataHolder.SearchShiji.KashiKamokuCodeTo = EmptyCode
        '貸方補助(至)
        MyDataHolder.SearchShiji.KashiHojoCodeTo = String.Empty

        '決算仕訳区分
        MyDataHolder.SearchShiji.KessanShiwakeKbn = "0"
        '伝票番号(自)
        MyDataHolder.SearchShiji.DenpyoNumberFrom = 0
        '伝票番号(至)
        MyDataHolder.SearchShiji.DenpyoNumberTo = 0
        '金額(自)
        MyDataHolder.SearchShiji.KingakuFrom = Nothing
        '金額(至)
        MyDataHolder.SearchShiji.KingakuTo = Nothing
        '摘要
        MyDataHolder.SearchShiji.Tekiyo1 = String.Empty
        ' Every criterion is reset first because many assignments below are conditional. Unset
        ' accounts, hidden department or tax sections, an empty confirmation mark and a cancelled
        ' note colour all leave these defaults in place instead of values from an earlier search.
        MyDataHolder.SearchShiji.Tekiyo2 = String.Empty
        MyDataHolder.SearchShiji.Tekiyo3 = String.Empty
        '摘要（選択）
        MyDataHolder.SearchShiji.TekiyoRonriKbn = "0"
        '部門・プロジェクト貸借区分
        MyDataHolder.SearchShiji.BumonKariKashiKbn = "0"
        '部門負担(自)
        MyDataHolder.SearchShiji.BumonCodeFrom = String.Empty
        '部門負担(至)
        MyDataHolder.SearchShiji.BumonCodeTo = String.Empty
        '消費税（入力）貸借区分
        MyDataHolder.SearchShiji.InputKariKashiKbn = "0"
        '消費税（入力）一致区分
        MyDataHolder.SearchShiji.InputMatchKbn = "0"
        '消費税（入力）入力区分
        MyDataHolder.SearchShiji.InputKbn = String.Empty
        '消費税（入力）率区分
        MyDataHolder.SearchShiji.ZeiritsuKariKashiKbn = "0"
        '消費税（入力）率不一致区分
        MyDataHolder.SearchShiji.ZeiritsuMatchKbn = "0"
        '消費税（入力）率区分
        MyDataHolder.SearchShiji.ZeiritsuKbn = String.Empty
        '消費税（入力）課税区分
        MyDataHolder.SearchShiji.KazeiKariKashiKbn = "0"
        '消費税（入力）課課不一致区分
        MyDataHolder.SearchShiji.KazeiMatchKbn = "0"
        '課税区分(自)
        MyDataHolder.SearchShiji.KazeiKbnFrom = EmptyCode
        '課税区分(至)
        MyDataHolder.SearchShiji.KazeiKbnTo = EmptyCode
        '消費税（入力）請求書種類区分
        MyDataHolder.SearchShiji.SeikyuKariKashiKbn = "0"
        '消費税（入力）請求書種類不一致区分
        MyDataHolder.SearchShiji.SeikyuMatchKbn = "0"
        '請求書種類区分
        MyDataHolder.SearchShiji.SeikyuKbn = String.Empty
        '絞込み項目4
        MyDataHolder.SearchShiji.ZeikomiSanmanKbn = 0

        '確認マーク
        MyDataHolder.SearchShiji.KakuninMarkNaibuID = 0
        '付箋紙
        MyDataHolder.SearchShiji.FusenColorKbn = String.Empty
        ' FusenText is reset here and later always overwritten from the note control.
        MyDataHolder.SearchShiji.FusenText = String.Empty
        '内部取引区分
        MyDataHolder.SearchShiji.NaibuTorihikiKbn = "0"

        '表示順
        MyDataHolder.SearchShiji.DeleteKbn = "0"
        ' DeleteKbn is reset to "0" and no control in this method sets it afterwards.
        MyDataHolder.SearchShiji.SortNumberKbn = "0"

        '特例名
        MyDataHolder.SearchShiji.TokureiName = String.Empty
        '---設定---
        '伝票日付年(自)
        MyDataHolder.SearchShiji.DenpyoDateYearFrom = searchDateFrom.Year
        '伝票日付月(自)
        If "13".Equals(txtFromDenpyoMonth.DisplayText) Then
            ' A month of 13 is stored as typed; other months come from the converted date. The
            ' year and day always come from searchDateFrom, which IsValidPage must have set, so a
            ' From month of 13 stores 13 rather than the converted month.
            MyDataHolder.SearchShiji.DenpyoDateMonthFrom = txtFromDenpyoMonth.Value
        Else
            MyDataHolder.SearchShiji.DenpyoDateMonthFrom = searchDateFrom.Month
        End If
        '伝票日付日(自)
        MyDataHolder.SearchShiji.DenpyoDateDayFrom = searchDateFrom.Day
        '伝票日付年(至)
        MyDataHolder.SearchShiji.DenpyoDateYearTo = searchDateTo.Year
        '伝票日付月(至)
        If "13".Equals(txtToDenpyoMonth.DisplayText) Then
            ' The To month follows the same rule: 13 is kept as typed, and otherwise the month of
            ' searchDateTo is stored.
            MyDataHolder.SearchShiji.DenpyoDateMonthTo = txtToDenpyoMonth.Value
        Else
            MyDataHolder.SearchShiji.DenpyoDateMonthTo = searchDateTo.Month
        End If
        '伝票日付日(至)
        MyDataHolder.SearchShiji.DenpyoDateDayTo = searchDateTo.Day
        '---絞込み1---
        '■借方科目(自)
        If uclKariKamokuHojoFrom.KamokuCode <> EmptyCode Then
            ' EmptyCode in a control is not copied, so an unset account keeps the EmptyCode
            ' default from the reset. Sub-accounts are copied as they are.
            MyDataHolder.SearchShiji.KariKamokuCodeFrom = uclKariKamokuHojoFrom.KamokuCode
        End If
        MyDataHolder.SearchShiji.KariHojoCodeFrom = uclKariKamokuHojoFrom.HojoCode
        '借方科目(至)
        If uclKariKamokuHojoTo.KamokuCode <> EmptyCode Then
            MyDataHolder.SearchShiji.KariKamokuCodeTo = uclKariKamokuHojoTo.KamokuCode
        End If
        MyDataHolder.SearchShiji.KariHojoCodeTo = uclKariKamokuHojoTo.HojoCode
        '■借方科目(選択)
        If optKariRonriKbn0.Checked Then
            ' The two logic options are saved as "0" or "1"; ShokiSettei treats any value other
            ' than "0" as the second option.
            MyDataHolder.SearchShiji.KariRonriKbn = "0"
        Else
            MyDataHolder.SearchShiji.KariRonriKbn = "1"
        End If

        '■貸方科目(自)
        If uclKashiKamokuHojoFrom.KamokuCode <> EmptyCode Then
            MyDataHolder.SearchShiji.KashiKamokuCodeFrom = uclKashiKamokuHojoFrom.KamokuCode
        End If
        MyDataHolder.SearchShiji.KashiHojoCodeFrom = uclKashiKamokuHojoFrom.HojoCode
        '■貸方科目(至)
        If uclKashiKamokuHojoTo.KamokuCode <> EmptyCode Then
            MyDataHolder.SearchShiji.KashiKamokuCodeTo = uclKashiKamokuHojoTo.KamokuCode
        End If
        MyDataHolder.SearchShiji.KashiHojoCodeTo = uclKashiKamokuHojoTo.HojoCode

        '■決算処理区分
        If optKessanShiwakeKbn0.Checked Then
            MyDataHolder.SearchShiji.KessanShiwakeKbn = "0"
        ElseIf optKessanShiwakeKbn1.Checked Then
            MyDataHolder.SearchShiji.KessanShiwakeKbn = "1"
        Else
            ' The third settlement option is saved as "2", which ShokiSettei maps back through its
            ' Else branch.
            MyDataHolder.SearchShiji.KessanShiwakeKbn = "2"
        End If

        '■伝票番号(自)
        MyDataHolder.SearchShiji.DenpyoNumberFrom = NullReplace.NInt(txtDenpyoNumberFrom.Value)
        '■伝票番号(至)
        MyDataHolder.SearchShiji.DenpyoNumberTo = NullReplace.NInt(txtDenpyoNumberTo.Value)
        '■金額(自)
        MyDataHolder.SearchShiji.KingakuFrom = txtKingakuFrom.Value
        '■金額(至)
        MyDataHolder.SearchShiji.KingakuTo = txtKingakuTo.Value
        '■摘要(1)
        MyDataHolder.SearchShiji.Tekiyo1 = txtTekiyo1.Text
        '■摘要(2)
        MyDataHolder.SearchShiji.Tekiyo2 = txtTekiyo2.Text
        '■摘要(3)
        MyDataHolder.SearchShiji.Tekiyo3 = txtTekiyo3.Text
        '■摘要(選択)
        If optTekiyoRonriKbn0.Checked Then
            MyDataHolder.SearchShiji.TekiyoRonriKbn = "0"
        Else
            MyDataHolder.SearchShiji.TekiyoRonriKbn = "1"
        End If
        '■部門・プロジェクト貸借区分
        '■部門負担者名(自)
        '■部門負担者名(至)
        '部門管理またはプロジェクト管理の場合
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            ' The selected item's Value is stored as text, and ShokiSettei reads this string back
            ' as a list index. SelectedItem is read directly, so the combo must have a selection
            ' whenever this branch runs.
            MyDataHolder.SearchShiji.BumonKariKashiKbn = CStr(cboBumonKariKashiKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.BumonCodeFrom = uclBumonCodeFrom.Text
            MyDataHolder.SearchShiji.BumonCodeTo = uclBumonCodeTo.Text
        End If
        '■消費税（入力）貸借区分
        '■消費税（入力）一致区分
        '■消費税（入力）入力区分
        '■消費税（入力）率区分
        '■消費税（入力）率不一致区分
        '■消費税（入力）課税区分
        '■課税区分(自)
        '■課税区分(至)
        '■消費税（入力）課課不一致区分
        '■消費税（入力）請求書種類区分
        '■消費税（入力）請求書種類不一致区分
        If KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals(KazeiKbnMenzei) = False OrElse BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn = True Then
            ' This is the same condition as in ShokiSettei; when it is false the tax criteria keep
            ' their reset defaults. Each combo's selected Value is saved as a string code, and
            ' each combo needs a selection.
            MyDataHolder.SearchShiji.InputKariKashiKbn = CStr(cboInputKariKashiKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.ZeiritsuKariKashiKbn = CStr(cboZeiritsuKariKashiKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.KazeiKariKashiKbn = CStr(cboKazeiKariKashiKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.SeikyuKariKashiKbn = CStr(cboSeikyuKariKashiKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.InputMatchKbn = CStr(cboInputMatchKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.ZeiritsuMatchKbn = CStr(cboZeiritsuMatchKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.KazeiMatchKbn = CStr(cboKazeiMatchKbn.SelectedItem.Value)
            MyDataHolder.SearchShiji.SeikyuMatchKbn = CStr(cboSeikyuMatchKbn.SelectedItem.Value)

            ' The Null option saves an empty InputKbn, which matches the empty-string check in
            ' ShokiSettei.
            If optInputKbnNull.Checked Then
                MyDataHolder.SearchShiji.InputKbn = String.Empty
            ElseIf optInputKbn0.Checked Then
                MyDataHolder.SearchShiji.InputKbn = "0"
            ElseIf optInputKbn1.Checked Then
                MyDataHolder.SearchShiji.InputKbn = "1"
            ElseIf optInputKbn2.Checked Then
                MyDataHolder.SearchShiji.InputKbn = "2"
            End If

            If String.Empty.Equals(uclZeiritsuKbn.Text) = False Then
                ' The rate class is saved only when the control shows text; otherwise ZeiritsuKbn
                ' stays empty from the reset.
                MyDataHolder.SearchShiji.ZeiritsuKbn = CStr(uclZeiritsuKbn.SelectedItem.Value)
            End If

            '課税区分
            If uclKazeiKbnFrom.Value IsNot Nothing Then
                ' Tax-class bounds are converted with NInt only when present, and absent bounds
                ' keep EmptyCode.
                MyDataHolder.SearchShiji.KazeiKbnFrom = NullReplace.NInt(uclKazeiKbnFrom.Value)
            End If
            If Not uclKazeiKbnTo.Value Is Nothing Then
                MyDataHolder.SearchShiji.KazeiKbnTo = NullReplace.NInt(uclKazeiKbnTo.Value)
            End If

            '請求書種類
            MyDataHolder.SearchShiji.SeikyuKbn = cmbSeikyuKbn.GetSeikyuKbn
            '絞込み項目4各値にてセット
            If optSearchZeikomiKbn4.Checked Then
                ' This is the inverse of the mapping in ShokiSettei: option 4 saves 1, option 3
                ' saves 2, option 2 saves 3 and option 1 saves 4.
                MyDataHolder.SearchShiji.ZeikomiSanmanKbn = 1
            ElseIf optSearchZeikomiKbn3.Checked Then
                MyDataHolder.SearchShiji.ZeikomiSanmanKbn = 2
            ElseIf optSearchZeikomiKbn2.Checked Then
                MyDataHolder.SearchShiji.ZeikomiSanmanKbn = 3
            ElseIf optSearchZeikomiKbn1.Checked Then
                MyDataHolder.SearchShiji.ZeikomiSanmanKbn = 4
            Else
                MyDataHolder.SearchShiji.ZeikomiSanmanKbn = 0
            End If
            '特例
            If cmbTokurei.SelectedIndex = 0 Then
                ' Index 0 saves no tokurei name, which is the state ShokiSettei restores to index
                ' 0.
                MyDataHolder.SearchShiji.TokureiName = String.Empty
            Else
                ' The item text is split at colons. If the first segment is a single space or "*",
                ' that segment is saved as it is. Otherwise the item must contain a colon, and the
                ' text after the first colon is saved whole, e.g. "A:B" saves "B" and "A:B:C" saves "B:C".
                Dim tokureiSplit() As String = cmbTokurei.SelectedItem.Content.ToString.Split(New Char() {":"c}, 2)
                Select Case tokureiSplit(0)
                    Case Space(1), "*"
                        MyDataHolder.SearchShiji.TokureiName = tokureiSplit(0)
                    Case Else
                        MyDataHolder.SearchShiji.TokureiName = tokureiSplit(1)
                End Select
            End If
        End If


        '---絞込み2---
        '■確認マーク
        If String.Empty.Equals(uclKakuninMark.Text) = False Then
            ' The confirmation mark ID is taken only when the control shows text. Otherwise it
            ' stays 0, which ShokiSettei treats as no mark.
            MyDataHolder.SearchShiji.KakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID()
        End If
        '■付箋紙
        If ZaiFwConst.ClipNoteColorType.ColorCancel.Equals(uclNarrowFusen.ColorType) = False Then
            ' The colour type is written to FusenColorKbn only when it is not the cancel value.
            ' Otherwise the reset empty string remains, and ShokiSettei reads that back as the
            ' cancel colour.
            MyDataHolder.SearchShiji.FusenColorKbn = uclNarrowFusen.ColorType
        End If
        ' The note text is saved even when no colour is chosen; the CheckedChanged handler has
        ' already emptied it if the cancel colour was picked.
        MyDataHolder.SearchShiji.FusenText = uclNarrowFusen.InputText
        '内部取引区分
        If optNaibuTorihikiKbn0.Checked Then
            ' The three internal-transaction options save "0", "1" or "2", and ShokiSettei maps
            ' these back to the same options.
            MyDataHolder.SearchShiji.NaibuTorihikiKbn = "0"
        ElseIf optNaibuTorihikiKbn1.Checked Then
            MyDataHolder.SearchShiji.NaibuTorihikiKbn = "1"
        Else
            MyDataHolder.SearchShiji.NaibuTorihikiKbn = "2"
        End If

        '表示順
        If optSortNumberKbn0.Checked Then
            ' The first sort option saves "0" and the other saves "1".
            MyDataHolder.SearchShiji.SortNumberKbn = "0"
        Else
            MyDataHolder.SearchShiji.SortNumberKbn = "1"
        End If
    End Sub

#End Region

End Class
