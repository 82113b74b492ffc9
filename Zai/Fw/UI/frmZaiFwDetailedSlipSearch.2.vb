' Lets the user edit the detailed slip-search conditions held in the ZaiFwSlipSearch passed in
' through SlipSearch, with an optional TargetDate. On Load it reads basic info, komonsaki info and
' early shohizei info to build the shohizei setting for the target date. It then enables or
' disables the department and tax inputs and fills every control from the search object through
' OutputDisplayKomoku. The KeyExit and Leave handlers keep each From/To range pair consistent
' while the user moves through the fields. btnOK_Click checks the ranges in a fixed order, stops
' at the first error, and only then calls IntoProperty and closes with OK; Esc and Cancel close
' with Cancel.
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Util
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports GrapeCity.Win.Input

Partial Public Class frmZaiFwDetailedSlipSearch
    Inherits FormBase

#Region "依頼画面からデータを採るプロパティ郡"
    ''' <summary>
    ''' Conditions to show and edit; Load and OutputDisplayKomoku read its fields, so it must be
    ''' assigned before the form is shown.
    ''' </summary>
    Public Property SlipSearch() As ZaiFwSlipSearch
        Get
            Return m_SlipSearch
        End Get
        Set(ByVal value As ZaiFwSlipSearch)
            m_SlipSearch = value
        End Set
    End Property
    ''' <summary>
    ''' Date that drives the shohizei setting, the zeiritsu list, the seikyu list and the tokurei
    ''' group; if left at DateTime.MinValue, Load derives it from SlipSearch.KiKbn.
    ''' </summary>
    Public Property TargetDate() As DateTime
        Get
            Return _TargetDate
        End Get
        Set(ByVal value As DateTime)
            _TargetDate = value
        End Set
    End Property

#End Region

#Region "イベントからのメソッド"

    ''' <summary>
    ''' Load イベントからのメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFwDetailedSlipSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '基本情報データの取得
        Dim objBasicInfoData As New ZaiBasicInfoData()
        ' The New instance above is replaced by the gateway result, and only row 0 of
        ' M_ZaiBasicInfo is read below, so that table must hold at least one row.
        objBasicInfoData = ZaiBasicInfoGW.GetBasicInfoData(Me.UserContext)
        Dim BumonKanriShiyoKbn As Boolean = objBasicInfoData.M_ZaiBasicInfo.Item(0).BumonKanriShiyoKbn
        Dim ProjectKanriShiyoKbn As Boolean = objBasicInfoData.M_ZaiBasicInfo.Item(0).ProjectKanriShiyoKbn
        ' Department inputs are locked only when both flags are False; if either is True, the code
        ' controls stay enabled and gain the kinds tied to each True flag, e.g. Bumon True and
        ' Project False sets the Hassei/Kyotsuhi/Ninni kinds but not IsProject.
        If BumonKanriShiyoKbn = False And ProjectKanriShiyoKbn = False Then
            '部門情報の使用・未使用区分が未使用(False)の場合
            '部門の入力を許可しない
            cboBumonKariKashiKbn.Enabled = False
            uclBumonCodeFrom.Enabled = False
            uclBumonCodeTo.Enabled = False

        Else
            '部門情報の使用・未使用区分が使用(True)の場合
            '部門の入力を許可
            'コントロールのプロパティ変更
            If BumonKanriShiyoKbn = True Then
                ' The same kinds are set on both ends so that From and To accept the same codes.
                uclBumonCodeFrom.IsHasseiBumon = True
                uclBumonCodeFrom.IsKyotsuhiBumon = True
                uclBumonCodeFrom.IsNinniShukeisaki = True
                uclBumonCodeTo.IsHasseiBumon = True
                uclBumonCodeTo.IsKyotsuhiBumon = True
                uclBumonCodeTo.IsNinniShukeisaki = True
            End If
            ' Both blocks can apply together, adding the project kinds on top of the department
            ' kinds.
            If ProjectKanriShiyoKbn = True Then
                uclBumonCodeFrom.IsProject = True
                uclBumonCodeFrom.IsKansetsuhi = True
                uclBumonCodeTo.IsProject = True
                uclBumonCodeTo.IsKansetsuhi = True
            End If

        End If

        '校名情報データの取得
        Dim objKomonsakiInfoLogicGW As New ZaiFwKomonsakiInfoLogicGW()
        Dim objKomonsakiInfoData As New CmmKomonsakiInfoData()
        ' OutputDisplayKomoku fetches this same komonsaki data again for the kazei controls.
        objKomonsakiInfoData = objKomonsakiInfoLogicGW.GetKomonsakiInfoData(Me.UserContext)

        '校名早見税率データの取得
        Dim KomonsakiEarlyShohizeiInfoData As CmmKomonsakiEarlyShohizeiInfoData
        Dim objKomonsakiEarlyShohizeiInfoLogicGW As New ZaiFwKomonsakiEarlyShohizeiInfoLogicGW()
        KomonsakiEarlyShohizeiInfoData = objKomonsakiEarlyShohizeiInfoLogicGW.GetKomonsakiEarlyShohizeiInfoData(Me.UserContext)

        '有効日付の再設定
        If _TargetDate.Equals(Datetime.MinValue) Then
            ' Only runs when the caller left TargetDate unset; the value then also feeds
            ' uclZeiritsuKbn.ValidDate and uclSeikyuKbn.TargetDate inside OutputDisplayKomoku.
            _TargetDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, Me.m_SlipSearch.KiKbn)
        End If

        'セーティング
        shohizeiSetting = New ZaiShohizeiSetting(objKomonsakiInfoData, objBasicInfoData, KomonsakiEarlyShohizeiInfoData _
                                                 ).GetShohizeiSetting(_TargetDate)

        '特例コンボの値をセット
        SetCmbTokurei()
        '表示項目の代入
        OutputDisplayKomoku()
        '消費税セーティング=0（非課税）、かつ消費税を自動計算しない場合
        If shohizeiSetting.KazeiKbn = "0" AndAlso shohizeiSetting.MenzeiShohizeiCalcKbn = False Then
            '初期表示 & フォーカス変更制御
            '入力部門
            cboInputKariKashiKbn.Enabled = False
            ' This block runs after OutputDisplayKomoku, so the disabled tax controls still show
            ' the values loaded from the slip search.
            cboInputMatchKbn.Enabled = False
            '請求区分
            uclSeikyuKbn.Enabled = False
            '計上部門
            JalnorexPanel8.Enabled = False
            '請求部門
            JalnorexPanel9.Enabled = False
            'ここから制御
            '税率
            cboZeiritsuKariKashiKbn.Enabled = False
            cboZeiritsuMatchKbn.Enabled = False
            uclZeiritsuKbn.Enabled = False
            '課税区分
            cboKazeiKariKashiKbn.Enabled = False
            cboKazeiMatchKbn.Enabled = False
            uclKazeiKbnFrom.Enabled = False
            uclKazeiKbnTo.Enabled = False
            '消費税額
            cboSeikyuKariKashiKbn.Enabled = False
            cboSeikyuMatchKbn.Enabled = False
            gpbTokurei.Enabled = False
        End If

        'UI制御　2023.10.01以降
        '基本情報 UIのみの制御

        If _TargetDate < #10/1/2023# Then
            ' A target date earlier than the date literal locks the tokurei group whatever the tax
            ' setting is.
            gpbTokurei.Enabled = False
        End If

        '制御にかかっている場合は特例の空白を選択
        If gpbTokurei.Enabled = False Then
            ' OutputDisplayKomoku ran while the group may still have been enabled and could have
            ' picked a tokurei entry, so the blank entry is forced here whenever the group ended
            ' up disabled.
            cmbTokurei.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' KeyDown イベントからのメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiFwDetailedSlipSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Opens help for this form.
        If e.KeyCode = Keys.F1 Then '「F1：ヘルプ」ボタン押下
            HelpController.Instance.ShowFormHelp(Me)
        End If

        If e.KeyCode = Keys.Escape Then '「Esc：閉じる」ボタン押下
            ' Closes without running the checks or the IntoProperty call in btnOK_Click.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Return
        End If

    End Sub

    ''' <summary>
    ''' Leave イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoNumberFrom.Leave
        ' A number of 0 counts as no entry and is cleared, matching btnOK_Click, where 0 means the
        ' slip number was not entered.
        If txtDenpyoNumberFrom.CalculateValue = 0 Then
            txtDenpyoNumberFrom.Clear()
        End If
    End Sub

    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberFrom.KeyExit
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            ' Down on an empty start number leaves the whole range empty: the end is cleared, both
            ' error marks are removed, and focus skips past the end box to the amount start.
            If txtDenpyoNumberFrom.Value Is Nothing Then
                txtDenpyoNumberTo.Clear()
                txtDenpyoNumberFrom.ClearError()
                txtDenpyoNumberTo.ClearError()
                txtKingakuFrom.Focus()

                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leave イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberTo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDenpyoNumberTo.Leave
        If txtDenpyoNumberTo.CalculateValue = 0 Then
            txtDenpyoNumberTo.Clear()
        End If
    End Sub

    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtDenpyoNumberTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtDenpyoNumberTo.KeyExit
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            If txtDenpyoNumberTo.Value Is Nothing Then
                ' Down on an empty end copies the start, turning one number into a one-slip range,
                ' e.g. From 15 gives To 15.
                txtDenpyoNumberTo.Value = txtDenpyoNumberFrom.Value
                Return
            End If
        End If
    End Sub
    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingakuFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingakuFrom.KeyExit
        ' Same pattern as the slip number: an empty amount start clears the end and jumps to the
        ' first tekiyo box.
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            If txtKingakuFrom.Value Is Nothing Then
                txtKingakuTo.Clear()
                txtKingakuFrom.ClearError()
                txtKingakuTo.ClearError()
                txtTekiyo1.Focus()
                Return

            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub txtKingakuTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtKingakuTo.KeyExit
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            If txtKingakuTo.Value Is Nothing Then
                ' An empty amount end takes the start, e.g. From 5000 gives To 5000.
                txtKingakuTo.Value = txtKingakuFrom.Value
                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeFrom.KeyExit
        '入力部門_開始
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            ' Department codes are tested by their text, so an empty code clears the end and moves
            ' on to the input debit/credit combo.
            If uclBumonCodeFrom.Text = "" Then
                uclBumonCodeTo.Text = ""
                uclBumonCodeFrom.ClearError()
                uclBumonCodeTo.ClearError()
                cboInputKariKashiKbn.Focus()

                Return

            End If
        End If
    End Sub

    ''' <summary>
    ''' Leave イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclBumonCodeFrom.Leave
        ' An internal ID of 0 means no start department, so the end box is disabled and set to -1;
        ' if focus had already reached it, focus moves on to the next control.
        If uclBumonCodeFrom.GetBumonNaibuID = 0 Then
            If uclBumonCodeTo.Enabled = True Then
                uclBumonCodeTo.Enabled = False
                uclBumonCodeTo.SetNaibuIDDBValue(-1)
                If Me.ActiveControl Is uclBumonCodeTo Then
                    ' The arguments are forward, tab stops only, nested controls and wrap around.
                    Me.SelectNextControl(uclBumonCodeTo, _
                                             True, _
                                             True, _
                                             True, _
                                             True)
                End If
            Else
                'DO NOTHING
            End If
        Else
            ' A start department exists, so the end box is turned back on when it had been
            ' disabled.
            If uclBumonCodeTo.Enabled = False Then
                uclBumonCodeTo.Enabled = True

                ' Focus is moved only when the ID is not -1, and it is queued with BeginInvoke so
                ' that it runs after the current focus change has finished.
                If uclBumonCodeFrom.GetBumonNaibuID <> -1 Then
                    Me.BeginInvoke(New MethodInvoker(AddressOf uclBumonCodeToFocus))
                End If
            Else
                'DO NOTHING
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCodeTo.KeyExit
        '入力部門_終了
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            ' An empty end department takes the start code, making a one-department range.
            If uclBumonCodeTo.Text = "" Then
                uclBumonCodeTo.Text = uclBumonCodeFrom.Text
                Return

            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKazeiKbnFrom.KeyExit
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            ' Same pattern for kazei kbn: an empty start clears the end and jumps to the shohizei
            ' debit/credit combo.
            If uclKazeiKbnFrom.Value Is Nothing Then
                uclKazeiKbnTo.Value = Nothing
                uclKazeiKbnFrom.ClearError()
                uclKazeiKbnTo.ClearError()
                cboSeikyuKariKashiKbn.Focus()

                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyExit イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnTo_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclKazeiKbnTo.KeyExit
        If e.Key = GrapeCity.Win.Input.ExitKeys.Down Then
            If uclKazeiKbnTo.Value Is Nothing Then
                ' An empty kazei end copies the start value.
                uclKazeiKbnTo.Value = uclKazeiKbnFrom.Value
                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Click イベント 
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim Ret As Boolean

        ' Removes error marks left by an earlier failed OK, so only the field found now is marked.
        ClearErrorField(Me)

        Ret = True

        '照合時　必須チェック
        '伝票番号_開始（同じか）
        If txtDenpyoNumberFrom.CalculateValue = 0 And txtDenpyoNumberTo.CalculateValue <> 0 Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
            ' Both slip numbers must be given or neither; with 0 meaning empty, From 0 and To 10
            ' fails here on the start box.
            txtDenpyoNumberFrom.SetError()
            txtDenpyoNumberFrom.Focus()
            Return
        End If

        If txtDenpyoNumberFrom.CalculateValue <> 0 And txtDenpyoNumberTo.CalculateValue = 0 Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoNumberZero", "", "", "", "", "", "")
            ' From 10 and To 0 fails here on the end box with the same message.
            txtDenpyoNumberTo.SetError()
            txtDenpyoNumberTo.Focus()
            Return
        End If

        '入力された伝票番号_終了が入力された伝票番号_開始より小さい場合
        If txtDenpyoNumberFrom.CalculateValue > txtDenpyoNumberTo.CalculateValue Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            ' Both numbers are set at this point, or both are 0 and pass; From 20 and To 10 gives
            ' Zai_Err_JiOver.
            txtDenpyoNumberTo.SetError()
            txtDenpyoNumberTo.Focus()
            Return
        End If

        '金額_開始と金額_終了は入力必須　（電票金額から引継ぎ）
        If txtKingakuFrom.Value IsNot Nothing AndAlso txtKingakuTo.Value Is Nothing Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoKingaku", "", "", "", "", "", "")
            ' Amounts test Value for Nothing instead of 0, so an amount of 0 is a valid bound.
            txtKingakuTo.SetError()
            txtKingakuTo.Focus()

            Return
        End If
        If txtKingakuTo.Value IsNot Nothing AndAlso txtKingakuFrom.Value Is Nothing Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_DenpyoKingaku", "", "", "", "", "", "")
            ' An amount end without a start fails on the start box.
            txtKingakuFrom.SetError()
            txtKingakuFrom.Focus()
            Return
        End If

        '入力された金額_終了が入力された金額_開始より小さい場合
        If txtKingakuFrom.CalculateValue > txtKingakuTo.CalculateValue Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            ' Reversed amounts, e.g. From 9000 and To 1000, give Zai_Err_JiOver.
            txtKingakuTo.SetError()
            txtKingakuTo.Focus()
            Return
        End If

        '入力部門
        '開始入力と終了入力は入力必須
        If uclBumonCodeFrom.Text <> "" AndAlso uclBumonCodeTo.Enabled = True AndAlso uclBumonCodeTo.Text = "" Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
            ' The department checks apply only while the end box is enabled; with no start
            ' department the end is disabled and these checks are skipped.
            uclBumonCodeTo.SetError()
            uclBumonCodeTo.Focus()
            Return
        End If
        If uclBumonCodeTo.Text <> "" AndAlso uclBumonCodeTo.Enabled = True AndAlso uclBumonCodeFrom.Text = "" Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_BumonCode", "", "", "", "", "", "")
            ' An end department without a start fails on the start box.
            uclBumonCodeFrom.SetError()
            uclBumonCodeFrom.Focus()
            Return
        End If

        '開始入力が終了後の場合
        If uclBumonCodeFrom.Text.CompareTo(uclBumonCodeTo.Text) > 0 AndAlso uclBumonCodeTo.Enabled = True Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            ' Codes compare as text with String.CompareTo, so From "20" and To "100" fails because
            ' "2" sorts after "1", though 20 is less than 100.
            uclBumonCodeTo.SetError()
            uclBumonCodeTo.Focus()
            Return
        End If

        '課税区分　開始終了の片方のみの入力の場合
        If uclKazeiKbnFrom.Value IsNot Nothing AndAlso uclKazeiKbnTo.Value Is Nothing Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
            ' Kazei kbn needs both ends or neither, checked through Value.
            uclKazeiKbnTo.SetError()
            uclKazeiKbnTo.Focus()

            Return
        End If

        If uclKazeiKbnTo.Value IsNot Nothing AndAlso uclKazeiKbnFrom.Value Is Nothing Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_SyohizeiKazeiKbn", "", "", "", "", "", "")
            ' A kazei end without a start fails on the start box.
            uclKazeiKbnFrom.SetError()
            uclKazeiKbnFrom.Focus()
            Return
        End If

        '開始入力が終了後の場合
        If uclKazeiKbnFrom.CalculateValue > uclKazeiKbnTo.CalculateValue Then
            '入力に誤りがあります。
            UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver", "", "", "", "", "", "")
            ' Ends are compared by CalculateValue, so a start greater than the end fails.
            uclKazeiKbnTo.SetError()
            uclKazeiKbnTo.Focus()
            Return
        End If

        '終了押下前に値をセット
        Call IntoProperty()

        ' Reached only when no check above returned; the first failure shows its message, marks
        ' and focuses one field, and leaves the dialog open.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Clickイベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form with Cancel and does not call IntoProperty.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub
    ''' <summary>
    ''' GuideSelectイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeFrom_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclBumonCodeFrom.GuideSelected
        '部門ガイド画面から値が返ってきた場合
        Me.SelectNextControl(uclBumonCodeFrom, True, True, True, True)
    End Sub
    ''' <summary>
    ''' GuideSelectイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclBumonCodeTo_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclBumonCodeTo.GuideSelected
        '部門ガイド画面から値が返ってきた場合
        Me.SelectNextControl(uclBumonCodeTo, True, True, True, True)
    End Sub
    ''' <summary>
    ''' GuideSelectイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnFrom_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKazeiKbnFrom.GuideSelected
        '課税区分ガイド画面から値が返ってきた場合
        Me.SelectNextControl(uclKazeiKbnFrom, True, True, True, True)
    End Sub
    ''' <summary>
    ''' GuideSelectイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclKazeiKbnTo_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclKazeiKbnTo.GuideSelected
        '課税区分ガイド画面から値が返ってきた場合
        Me.SelectNextControl(uclKazeiKbnTo, True, True, True, True)
    End Sub
#End Region

#Region "privateメソッド"

    ''' <summary>
    ''' 戻された際に、詳細条件で指定した内容を表示するメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub OutputDisplayKomoku()
        ' 伝票番号
        txtDenpyoNumberFrom.CalculateValue = m_SlipSearch.DenpyoNumberFrom
        ' Both ends are loaded even when 0; the Leave handlers later treat 0 as empty.
        txtDenpyoNumberTo.CalculateValue = m_SlipSearch.DenpyoNumberTo
        ' 金額_開始
        txtKingakuFrom.Value = m_SlipSearch.KingakuFrom
        ' 金額_終了
        txtKingakuTo.Value = m_SlipSearch.KingakuTo
        ' 摘要1
        txtTekiyo1.Text = m_SlipSearch.Tekiyo1
        ' 摘要2
        txtTekiyo2.Text = m_SlipSearch.Tekiyo2
        ' 摘要3
        txtTekiyo3.Text = m_SlipSearch.Tekiyo3
        ' 摘要論理区分
        Select Case m_SlipSearch.TekiyoRonriKbn
            ' "1" selects And; any other value, including an empty one, selects Or.
            Case "1"
                optTekiyoRonriKbnAnd.Checked = True
            Case Else
                optTekiyoRonriKbnOr.Checked = True
        End Select
        ' 部門貸借区分
        cboBumonKariKashiKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.BumonKariKashiKbn)
        ' 入力部門（開始）
        uclBumonCodeFrom.SetNaibuIDDBValue(m_SlipSearch.BumonNaibuIDFrom)
        ' 入力部門（終了）
        If m_SlipSearch.BumonNaibuIDFrom = 0 Then
            ' No start department: the end box is locked and set to -1, the same state that
            ' uclBumonCodeFrom_Leave produces.
            uclBumonCodeTo.Enabled = False
            uclBumonCodeTo.SetNaibuIDDBValue(-1)
        Else
            uclBumonCodeTo.SetNaibuIDDBValue(m_SlipSearch.BumonNaibuIDTo)
            ' The end box follows the start's enabled state, which Load turns off when both
            ' management flags are False.
            If uclBumonCodeFrom.Enabled = False Then
                uclBumonCodeTo.Enabled = False
            Else
                uclBumonCodeTo.Enabled = True
            End If
        End If
        ' 入力貸借区分
        cboInputKariKashiKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.InputKariKashiKbn)
        ' 入力照合区分
        cboInputMatchKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.InputMatchKbn)
        ' 入力区分
        Select Case m_SlipSearch.InputKbn
            ' Codes "1" to "3" pick Zeigai, Zeinuki and Zeikomi; anything else picks the not-set
            ' option.
            Case "1"
                optInputKbnZeigai.Checked = True
            Case "2"
                optInputKbnZeinuki.Checked = True
            Case "3"
                optInputKbnZeikomi.Checked = True
            Case Else
                optInputKbnNonSetting.Checked = True
        End Select
        ' 税率貸借区分
        cboZeiritsuKariKashiKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.ZeiritsuKariKashiKbn)
        ' 税率照合区分
        cboZeiritsuMatchKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.ZeiritsuMatchKbn)
        ' 税率区分
        uclZeiritsuKbn.ValidDate = _TargetDate
        ' ValidDate is set first so that FindObject searches the rates valid on the target date; a
        ' code not found (-1) falls back to the first entry.
        Dim ZeiritsuKbnIndex As Integer = uclZeiritsuKbn.FindObject(m_SlipSearch.ZeiritsuKbn)

        If ZeiritsuKbnIndex = -1 Then
            uclZeiritsuKbn.SelectedIndex = 0
        Else
            uclZeiritsuKbn.SelectedIndex = ZeiritsuKbnIndex
        End If
        ' 課税区分貸借区分
        cboKazeiKariKashiKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.KazeiKariKashiKbn)
        ' 課税区分照合区分
        cboKazeiMatchKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.KazeiMatchKbn)

        '課税区分情報データの取得
        Dim objKomonsakiInfoLogicGW As New ZaiFwKomonsakiInfoLogicGW()
        Dim objKomonsakiInfoData As CmmKomonsakiInfoData
        ' Only row 0 of M_CmmKomonsakiInfo is read below, so the table must have at least one row.
        objKomonsakiInfoData = objKomonsakiInfoLogicGW.GetKomonsakiInfoData(Me.UserContext)

        ' 課税区分_開始
        If m_SlipSearch.KazeiKbnFrom = -1 Then
            ' A stored -1 means no kazei kbn and shows as an empty box, which the OK checks treat
            ' as not entered.
            uclKazeiKbnFrom.Value = Nothing
        Else
            uclKazeiKbnFrom.Value = m_SlipSearch.KazeiKbnFrom
        End If
        uclKazeiKbnFrom.GuideType = "0"
        ' The start guide is limited by the komonsaki KazeiKbn and JigyobunruiKbn and by the
        ' slip's KiKbn.
        uclKazeiKbnFrom.KazeiType = NullReplace.NStr(objKomonsakiInfoData.M_CmmKomonsakiInfo.Rows(0).Item("KazeiKbn"))
        uclKazeiKbnFrom.JigyoBunnruiType = NullReplace.NBool(objKomonsakiInfoData.M_CmmKomonsakiInfo.Rows(0).Item("JigyobunruiKbn"))
        uclKazeiKbnFrom.KiKbn = m_SlipSearch.KiKbn

        ' 課税区分_終了
        If m_SlipSearch.KazeiKbnTo = -1 Then
            uclKazeiKbnTo.Value = Nothing
        Else
            ' The end box gets the same guide limits as the start, so both ends offer the same
            ' choices.
            uclKazeiKbnTo.Value = m_SlipSearch.KazeiKbnTo
        End If
        uclKazeiKbnTo.GuideType = "0"
        uclKazeiKbnTo.KazeiType = NullReplace.NStr(objKomonsakiInfoData.M_CmmKomonsakiInfo.Rows(0).Item("KazeiKbn"))
        uclKazeiKbnTo.JigyoBunnruiType = NullReplace.NBool(objKomonsakiInfoData.M_CmmKomonsakiInfo.Rows(0).Item("JigyobunruiKbn"))
        uclKazeiKbnTo.KiKbn = m_SlipSearch.KiKbn

        ' 消費税額貸借区分
        cboSeikyuKariKashiKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.SeikyuKariKashiKbn)
        ' 消費税額照合区分
        cboSeikyuMatchKbn.SelectedIndex = NullReplace.NInt(m_SlipSearch.SeikyuMatchKbn)
        ' 請求区分
        uclSeikyuKbn.TargetDate = _TargetDate
        ' TargetDate is set first so that FindObject looks in the list for that date.
        uclSeikyuKbn.SelectedIndex = uclSeikyuKbn.FindObject(m_SlipSearch.SeikyuKbn)
        ' 請求書表示処理_３万円未満の免税特例
        Select Case m_SlipSearch.ZeikomiSanmanKbn
            ' The mapping is reversed: 1 picks option 4, 2 picks 3, 3 picks 2, 4 picks 1, and any
            ' other value picks option 0.
            Case 1
                optSearchZeikomiKbn4.Checked = True
            Case 2
                optSearchZeikomiKbn3.Checked = True
            Case 3
                optSearchZeikomiKbn2.Checked = True
            Case 4
                optSearchZeikomiKbn1.Checked = True
            Case Else
                optSearchZeikomiKbn0.Checked = True
        End Select


        '特例名称セット
        If m_SlipSearch.TokureiName = String.Empty OrElse gpbTokurei.Enabled = False Then
            '保持している値が空白もしくは制御にかかっている場合は空白を選択
            cmbTokurei.SelectedIndex = 0
        Else
            ' A blank name or a disabled group has already picked entry 0; a single space or "*"
            ' is matched by FindString, which matches the start of an item's text.
            Select Case m_SlipSearch.TokureiName
                Case Space(1), "*"
                    cmbTokurei.SelectedIndex = cmbTokurei.FindString(m_SlipSearch.TokureiName)
                Case Else
                    'コンボボックスから該当する文字列を検索
                    cmbTokurei.SelectedIndex = 0  '空白を選択
                    ' Any other name selects the first item whose text contains it anywhere, e.g.
                    ' "X" matches "1 X"; if no item contains it, entry 0 stays selected.
                    For i As Integer = 0 To cmbTokurei.Items.Count - 1
                        If cmbTokurei.Items(i).ToString.LastIndexOf(m_SlipSearch.TokureiName) <> -1 Then
                            cmbTokurei.SelectedIndex = i
                            Exit For
                        Else
                            'DO NOTHING
                        End If
                    Next
            End Select
        End If

        ' 確認マーク
        uclKakuninMark.SelectedIndex = NullReplace.NInt(m_SlipSearch.KakuninMarkIndex)
        ' 付箋
        Select Case m_SlipSearch.FusenColorKbn
            ' Any color not listed leaves the options as they were.
            Case ZaiFwConst.ClipNoteColorType.Blue
                uclNarrowFusen.optBlue.Checked = True
            Case ZaiFwConst.ClipNoteColorType.NotAppoint
                uclNarrowFusen.optShiteiNasi.Checked = True
            Case ZaiFwConst.ClipNoteColorType.Red
                uclNarrowFusen.optRed.Checked = True
            Case ZaiFwConst.ClipNoteColorType.White
                uclNarrowFusen.optWhite.Checked = True
            Case ZaiFwConst.ClipNoteColorType.Yellow
                uclNarrowFusen.optYellow.Checked = True
            Case ZaiFwConst.ClipNoteColorType.All
                uclNarrowFusen.optAll.Checked = True
            Case Else
        End Select

        ' The clip-note text is loaded whatever color was chosen.
        uclNarrowFusen.InputText = m_SlipSearch.FusenText
        ' 内部取引区分
        Select Case m_SlipSearch.NaibuTorihikiKbn
            ' "1" picks Nashi, "2" picks Only, and any other value picks Fukumu.
            Case "1"
                optNaibuTorihikiNashi.Checked = True
            Case "2"
                optNaibuTorihikiOnly.Checked = True
            Case Else
                optNaibuTorihikiFukumu.Checked = True
        End Select
        ' 削除済み
        Select Case m_SlipSearch.DeleteKbn
            ' Same mapping for deleted slips: "1" Nashi, "2" Only, otherwise Fukumu.
            Case "1"
                optDeleteKbnNashi.Checked = True
            Case "2"
                optDeleteKbnOnly.Checked = True
            Case Else
                optDeleteKbnFukumu.Checked = True
        End Select
    End Sub

#End Region

End Class
