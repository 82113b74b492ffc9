' Lets the user pick a department code range, a fiscal period, a layout and an amount unit, then
' prints a department-level balance list. A calling screen may set BumonCode, OutputYearMonthKbn,
' OutputStyleKbn and KeikaMonth before the form loads. Load reads them: it fills the period combo
' from the fiscal years a gateway returns, picks the preselected period and chooses the
' single-month or consecutive-month layout. F9 checks the range and month, maps the combo index to
' a period value, and calls one of two gateways. It then passes the resulting dataset to the
' inherited report engine. While either department code field has focus, SF2/SF3 page both popup
' guides; leaving the field disables them.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

''' <summary>
''' 部門別残高一覧表出力
''' </summary>
''' <remarks></remarks>
Public Class frmZaiBmZandakaOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase


#Region " メンバー変数 "

    ''' <summary>当月</summary>
    Private Const Tangetsu As Int32 = 0
    ''' <summary>連月</summary>
    Private Const Rengetsu As Int32 = 1

    '期区分
    ''' <summary>期</summary>
    Private Const Toki As Int32 = 1
    ''' <summary>前期</summary>
    Private Const Zenki As Int32 = 2
    ''' <summary>前々期</summary>
    Private Const Zenzenki As Int32 = 3

    '期区分コンボボックスのインデックス
    ''' <summary>期</summary>
    Private Const CboIndexToki As Int32 = 0
    ''' <summary>前期</summary>
    Private Const CboIndexZenki As Int32 = 1
    ''' <summary>前々期</summary>
    Private Const CboIndexZenzenki As Int32 = 2

    ''' <summary>出力年月区分</summary>
    Private m_OutputYearMonthKbn As Int32
    ''' <summary>出力形式区分</summary>
    Private m_OutputStyleKbn As Int32
    ''' <summary>経過月</summary>
    Private m_KeikaMonth As Int32 = -1

#End Region '//メンバー変数

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

#Region " プロパティ "
    ''' <summary>出力年月区分</summary>
    Public Property OutputYearMonthKbn() As Int32
        Set(ByVal value As Int32)
            ' Only read by SetComboBox during Load: 1, 2 and 3 select combo index 0, 1 and 2, and
            ' any other value leaves the combo unselected, so set it before the form is shown.
            m_OutputYearMonthKbn = value
        End Set
        Get
            Return m_OutputYearMonthKbn
        End Get
    End Property

    ''' <summary>出力形式区分</summary>
    Public Property OutputStyleKbn() As Int32
        Set(ByVal value As Int32)
            ' Compared in Load with Tangetsu (0) and Rengetsu (1); any other value leaves both
            ' layout options as the designer set them.
            m_OutputStyleKbn = value
        End Set
        Get
            Return m_OutputStyleKbn
        End Get
    End Property

    ''' <summary>経過月</summary>
    Public Property KeikaMonth() As Int32
        Set(ByVal value As Int32)
            ' -1 means no month was passed in; any other value is copied into the month control
            ' during Load, but only when OutputStyleKbn is Tangetsu.
            m_KeikaMonth = value
        End Set
        Get
            Return m_KeikaMonth
        End Get
    End Property

    ''' <summary>部門コード</summary>
    ''' <remarks>部員別残高一覧表選択行からコールされた場合セットされる</remarks>
    Public Property BumonCode() As String
        Set(ByVal value As String)
            ' When this is not Nothing at Load, the same code goes into both the from and to
            ' fields, so the range starts as a single department.
            m_BumonCode = value
        End Set
        Get
            Return m_BumonCode
        End Get
    End Property

    ''' <summary>部門コード</summary>
    ''' <remarks>部員別残高一覧表選択行からコールされた場合セットされる</remarks>
    Private m_BumonCode As String = Nothing

#End Region
#Region "ファンクション設定"

    ''' <summary>
    ''' SF4ボタンなどの文字列設定
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        ' SF2/SF3 are on only while a department code field has focus (its Enter passes True, its
        ' Leave passes False); the key captions are blanked when disabled so the function bar
        ' shows nothing for them.
        With uclFunction
            .SF2Enabled = isEnabled
            .SF3Enabled = isEnabled
            If isEnabled Then
                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
            Else
                .SF2KeyText = String.Empty
                .SF3KeyText = String.Empty
            End If
        End With
    End Sub

#End Region

#Region "初期処理"

    ''' <summary>
    ''' 画面読込時のハンドラー
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントＡｒｇｓ</param>
    ''' <remarks></remarks>
    Private Sub frmZaiBmZandakaOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            '前画面から部門コードがセットされている場合はセットする
            If Not Me.BumonCode Is Nothing Then
                ' Both ends get the same code and the names are looked up here directly, because
                ' setting Text in code does not move focus, so the Validated handlers that
                ' normally fill the names do not run.
                uclFromBumonCode.Text = Me.BumonCode
                uclToBumonCode.Text = Me.BumonCode
                txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
                txtToBumonName.Text = uclToBumonCode.GetBumonName()
            End If
            '期コンボボックスセット
            SetComboBox()

            '月指定及び期間隔列挙チェック状態設定
            If OutputStyleKbn = Tangetsu Then
                '当月
                If KeikaMonth <> -1 Then
                    ' The month control's Value takes a string, so the month number is converted
                    ' with CStr; for example KeikaMonth 3 becomes "3".
                    uclMonthShitei.Value = CStr(KeikaMonth)
                End If
                ' Called directly because the single-month option may already be checked, and then
                ' no CheckedChanged event runs. In the Rengetsu branch, setting Checked raises
                ' CheckedChanged, which calls SetTsukisitei itself.
                SetTsukisitei()
            ElseIf OutputStyleKbn = Rengetsu Then
                '連月
                optOutputStyle1.Checked = True
            End If

            ' The form opens with guide paging off; it is turned on only when a department code
            ' field gets focus.
            SetEnableFanction(False)  'F,SAファンクション設定

            'タブインデックス設定
            Me.ReportListSheet.TabIndex = 13

        Catch ex As Exception
            ' Load errors are shown but not rethrown, so the form still opens, possibly with the
            ' period combo only partly filled.
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "印刷処理(F9)"

    ''' <summary>
    ''' F9キー押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmZandakaOutput_F9KeyDown() Handles Me.F9KeyDown

        Dim fromBumonCode As String  '開始部門コード
        Dim toBumonCode As String    '終了部門コード
        Dim tsukisu As Int32         '月数
        Dim kingakuTanni As Int32    '金額単位区分
        ' Stays 0 when the combo's SelectedIndex is not 0, 1 or 2 (for example -1 when nothing is
        ' selected), and 0 is then passed to the gateway.
        Dim oPeriodRenzokuKbn As Int32 '期間隔列挙区分

        Try

            'エラーチェック
            If Not (Me.Validate()) Then
                ' Form-level validation failed; this exits before the progress display is shown.
                Exit Sub
            End If

            ' Progress is shown before the range checks. Each error branch closes it before its
            ' message box, and the Finally block closes it again on every path after this point.
            Me.ShowProgress()

            ' Exactly one blank end is an error. Both blank passes every check below (CompareTo of
            ' two empty strings is 0), and the empty codes are then sent to the gateway as the
            ' range.
            If (String.Empty.Equals(uclFromBumonCode.Text.Trim()) = True) _
                And (String.Empty.Equals(uclToBumonCode.Text.Trim()) = False) Then

                Me.CloseProgress()

                uclFromBumonCode.SetError()
                ' Only an OK answer clears the error mark and refocuses. Any other answer leaves
                ' the mark set, and the handler ends anyway because the printing branch is an Else
                ' of this chain.
                If (DialogResult.OK.Equals(UIUtil.ShowMessage( _
                                            Me.UserContext _
                                            , "Zai_Err_BumonCode", "", "", "", "", "", ""))) Then

                    uclFromBumonCode.ClearError()
                    uclFromBumonCode.Focus()
                    Exit Sub
                End If

            ElseIf (String.Empty.Equals(uclFromBumonCode.Text.Trim()) = False) _
                And (String.Empty.Equals(uclToBumonCode.Text.Trim()) = True) Then

                Me.CloseProgress()

                uclToBumonCode.SetError()
                '部門コードに不備があった場合、エラー表示
                If (DialogResult.OK.Equals(UIUtil.ShowMessage( _
                                            Me.UserContext _
                                            , "Zai_Err_BumonCode", "", "", "", "", "", ""))) Then

                    uclToBumonCode.ClearError()
                    uclToBumonCode.Focus()
                    Exit Sub
                End If

            ElseIf uclToBumonCode.Text.CompareTo(uclFromBumonCode.Text) < 0 Then
                Me.CloseProgress()
                uclFromBumonCode.SetError()
                'エラー表示
                If (DialogResult.OK.Equals(UIUtil.ShowMessage( _
                                            Me.UserContext _
                                            , "Zai_Err_JiOver", "", "", "", "", "", ""))) Then
                    uclFromBumonCode.ClearError()
                    uclFromBumonCode.Focus()
                    Exit Sub
                End If

            ElseIf optOutputStyle0.Checked = True AndAlso uclMonthShitei.Value Is Nothing Then
                '月指定のチェック
                Me.CloseProgress()
                uclMonthShitei.SetError()
                'エラー表示
                If DialogResult.OK.Equals(UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni", "", "", "", "", "", "")) Then
                    uclMonthShitei.ClearError()
                    uclMonthShitei.Focus()
                    Exit Sub
                End If

            Else

                '出力年月
                '期間隔列挙区分格納
                If cboOutputMonthYear.SelectedIndex = CboIndexToki Then
                    ' Combo index 0, 1 and 2 maps to period value 1, 2 and 3. This relies on
                    ' SetComboBox adding the current period first, the previous one second and the
                    ' one before that third.
                    oPeriodRenzokuKbn = Toki
                ElseIf cboOutputMonthYear.SelectedIndex = CboIndexZenki Then
                    oPeriodRenzokuKbn = Zenki
                ElseIf cboOutputMonthYear.SelectedIndex = CboIndexZenzenki Then
                    oPeriodRenzokuKbn = Zenzenki
                End If
                ' Read for both layouts but passed only to the single-month gateway.
                tsukisu = uclMonthShitei.GetTsukisu()

                '金額単位区分格納
                If optKingakuTanni0.Checked = True Then
                    ' If neither amount-unit option is checked, kingakuTanni keeps its default 0,
                    ' the same as the first option.
                    kingakuTanni = 0
                ElseIf optKingakuTanni1.Checked = True Then
                    kingakuTanni = 1
                End If

                ' The raw texts are passed as entered, while the blank checks above trimmed them.
                fromBumonCode = uclFromBumonCode.Text
                toBumonCode = uclToBumonCode.Text

                If optOutputStyle0.Checked Then    '当月表の場合

                    ' The gateway builds the single-month report data from the period value, month
                    ' count, amount unit and code range for the current user context.
                    Dim ds As ZaiBmZandakaTangetsuOutputResultData = _
                            New ZaiBmZandakaTangetsuOutputCreateLogicGW().CreateReportData( _
                                            Me.UserContext, oPeriodRenzokuKbn, tsukisu, kingakuTanni, fromBumonCode, toBumonCode)

                    ' Closed here so that the no-data message below is not covered by the progress
                    ' display.
                    Me.CloseProgress()

                    ' OutputDataFlg False means nothing to print; the user sees the no-data
                    ' message and nothing is sent to the report engine.
                    If ds.OutputDataFlg = False Then
                        UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                        Return

                    Else
                        ' The dataset is registered under the single-month edit name and handed to
                        ' the inherited ReportStartCallingAuto, which starts the report output.
                        Dim infodat As PrintShijiDataInfo = New PrintShijiDataInfo
                        infodat.Add("ZaiBmZandakaTangetsuOutputEdit", Nothing, ds)
                        Me.ReportStartCallingAuto(infodat)
                    End If

                    ds = Nothing
                ElseIf optOutputStyle1.Checked Then    '連月表の場合

                    ' The consecutive-month gateway takes no month count, since this layout covers
                    ' the months of the period rather than one chosen month.
                    Dim ds As ZaiBmZandakaRengetsuOutputResultData = _
                            New ZaiBmZandakaRengetsuOutputCreateLogicGW().CreateReportData( _
                                            Me.UserContext, oPeriodRenzokuKbn, kingakuTanni, fromBumonCode, toBumonCode)

                    Me.CloseProgress()

                    ' Same no-data handling as the single-month branch.
                    If ds.OutputDataFlg = False Then
                        UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                        Return

                    Else
                        Dim infodat As PrintShijiDataInfo = New PrintShijiDataInfo
                        ' Registered under the consecutive-month edit name so the report engine
                        ' uses that layout for this dataset.
                        infodat.Add("ZaiBmZandakaRengetsuOutputEdit", Nothing, ds)
                        Me.ReportStartCallingAuto(infodat)
                    End If

                    ds = Nothing
                End If
            End If

        Catch ex As Exception
            ' Any failure in the gateway or report start ends here; the Finally block below still
            ' closes the progress display.
            UIUtil.ShowErrorMessage("印刷処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.CloseProgress()
        End Try
    End Sub


#End Region

#Region "終了(F12)"

    ''' <summary>
    ''' 終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmZandakaOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes this screen through the inherited CloseMe.
            Me.CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 前進(SF2) "
    ''' <summary>
    ''' ポップアップガイドの前進
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmZandakaOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' The handler checks the enabled flag itself, so SF2 does nothing unless a department
            ' code field has focus. Both guides are paged, not only the focused one.
            If uclFunction.SF2Enabled Then
                Me.uclFromBumonCode.PageScroll(True)    '前進
                Me.uclToBumonCode.PageScroll(True)    '前進
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " 後退(SF3) "

    ''' <summary>
    ''' ポップアップガイドの後退
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmZandakaOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            ' Same guard as SF2: paging back runs only while a department code field has focus.
            If uclFunction.SF3Enabled Then
                Me.uclFromBumonCode.PageScroll(False)    '後退
                Me.uclToBumonCode.PageScroll(False)    '後退
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 全終了(SF12) "

    ''' <summary>
    ''' システムの全終了
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiBmZandakaOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            ' Closes every form through the FormController singleton, not just this screen.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#Region " 出力形式ボタンチェック変更処理 "

    ''' <summary>
    ''' 月別出力形式ラジオボタンチェック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputStyle0_CheckedChanged( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles optOutputStyle0.CheckedChanged

        Try
            ' CheckedChanged fires both for the option that becomes checked and for the one that
            ' becomes unchecked, so one switch runs SetTsukisitei twice; each run reads the
            ' current checked state, so the result is the same.
            SetTsukisitei()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("月別出力形式ラジオボタンチェック変更時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 連月出力形式ラジオボタンチェック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputStyle1_CheckedChanged( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles optOutputStyle1.CheckedChanged

        Try
            SetTsukisitei()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("連月出力形式ラジオボタンチェック変更時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "(自)部門コード"

    ''' <summary>
    ''' 部門コードエンター時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Enter( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles uclFromBumonCode.Enter

        ' Entering the field turns on SF2/SF3 guide paging and shows their captions.
        Try
            '編集状態
            SetEnableFanction(True)  'F,SAファンクション設定
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コード編集状態の時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードフォーカス喪失時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Leave( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles uclFromBumonCode.Leave

        Try
            ' Paging is turned off as soon as focus leaves, before the name is cleared.
            SetEnableFanction(False)  'F,SAファンクション設定

            '部門コードが空白の時、部門名称もクリアする
            If (String.Empty.Equals(uclFromBumonCode.Text.Trim()) = True) Then
                ' Only a blank code clears the name; a filled code keeps its name until Validated
                ' looks it up again.
                txtFromBumonName.Text = String.Empty
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードのフォーカスが外れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードキー進退による情報クリア(表示項目が対象)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_KeyExit( _
    ByVal sender As Object _
    , ByVal e As GrapeCity.Win.Input.KeyExitEventArgs _
    ) Handles uclFromBumonCode.KeyExit

        Try
            ' Only the forward Enter key is handled; other exit keys leave both fields as they
            ' are.
            If (GrapeCity.Win.Input.ExitKeys.Enter.Equals(e.Key) = True) Then   '進キー

                '自部門が空白の時、
                If String.Empty.Equals(uclFromBumonCode.Text.Trim()) = True Then
                    '自部門が空白の時、他項目もクリア
                    uclFromBumonCode.Text = String.Empty
                    ' A blank from code clears the whole range, including the to code and its
                    ' name, so a half-empty range cannot remain.
                    txtFromBumonName.Text = String.Empty

                    ' The to field is skipped: focus goes straight to the report list.
                    uclToBumonCode.Text = String.Empty
                    txtToBumonName.Text = String.Empty
                    '一覧へフォーカス移動
                    Me.ReportListSheet.Focus()
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードからキーボードを使ったフォーカス移動が発生した時の処理エラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードバリデート時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromBumonCode_Validated( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles uclFromBumonCode.Validated

        Try
            '部門コードが空白でない時、その値に対する部門名称を設定
            If (String.Empty.Equals(uclFromBumonCode.Text.Trim()) = False) Then
                ' The name is looked up only for a non-blank code; a blank code's name is cleared
                ' in the Leave handler instead.
                txtFromBumonName.Text = uclFromBumonCode.GetBumonName()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードの値が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 部門コードガイド選択時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks>一覧へフォーカス移動</remarks>
    Private Sub uclFromBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromBumonCode.GuideSelected

        Try
            '一覧へフォーカス移動
            Me.SelectNextControl(uclFromBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(自)部門コードのガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "(至)部門コード"

    ''' <summary>
    ''' 部門コードエンター時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Enter( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles uclToBumonCode.Enter

        Try
            '編集状態
            SetEnableFanction(True)  'F,SAファンクション設定
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コード編集状態の時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 部門コードフォーカス喪失時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Leave( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles uclToBumonCode.Leave

        Try
            SetEnableFanction(False)  'F,SAファンクション設定

            '部門コードが空白の時、部門名称もクリアする
            If (String.Empty.Equals(uclToBumonCode.Text.Trim()) = True) Then
                ' Same rule as the from field: a blank code also blanks its displayed name.
                txtToBumonName.Text = String.Empty
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードのフォーカスが外れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 部門コードキー進退による情報クリア(表示項目が対象)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>至部門が空白の時、自部門の値をコピー</remarks>
    Private Sub uclToBumonCode_KeyExit( _
    ByVal sender As Object _
    , ByVal e As GrapeCity.Win.Input.KeyExitEventArgs _
    ) Handles uclToBumonCode.KeyExit

        Try
            If (GrapeCity.Win.Input.ExitKeys.Enter.Equals(e.Key) = True) Then   '進キー
                '至部門が空白の時、自部門の値をコピー
                If String.Empty.Equals(uclToBumonCode.Text.Trim()) = True Then
                    ' Copying the from code makes the range a single department. If the from code
                    ' is blank too, both stay blank.
                    uclToBumonCode.Text = uclFromBumonCode.Text
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードからキーボードを使ったフォーカス移動が発生した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 部門コードバリデート時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToBumonCode_Validated( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles uclToBumonCode.Validated

        Try
            '部門コードが空白でない時、その値に対する部門名称を設定
            If (String.Empty.Equals(uclToBumonCode.Text.Trim()) = False) Then
                ' The to field follows the same name lookup rule as the from field.
                txtToBumonName.Text = uclToBumonCode.GetBumonName()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードの値が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 部門コードガイド選択時
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks>一覧へフォーカス移動</remarks>
    Private Sub uclToBumonCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToBumonCode.GuideSelected

        Try
            '一覧へフォーカス移動
            Me.SelectNextControl(uclToBumonCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("(至)部門コードのガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "出力年月コンボボックス変更時処理"
    ''' <summary>
    ''' 期変更時処理
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントＡｒｇｓ</param>
    ''' <remarks></remarks>
    Private Sub cboOutputMonthYear_SelectedIndexChanged( _
    ByVal sender As Object _
    , ByVal e As System.EventArgs _
    ) Handles cboOutputMonthYear.SelectedIndexChanged
        Try
            ' Keeps the month control's period setting in step with the chosen period.
            Me.SetKikbn()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力年月のコンボボックス変更時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "プライベートメソッド"


    ''' <summary>
    ''' 出力年月コンボボックスセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetComboBox()
        Dim fwtsukisuLbc As ZaiFwTsukisuCalcLogicGW = Nothing
        Dim jigyoNendoAryData As ZaiFw6JigyoNendoData()
        Dim fromCalJapaneseEra As JapaneseEra
        Dim toCalJapnaeseEra As JapaneseEra
        Dim targetJigyoNendoName As String
        Dim dateUtil As DateUtil
        Dim ci As GrapeCity.Win.ElTabelle.Editors.ComboItem

        ' Exceptions are rethrown to Load's handler, which shows the error message.
        Try

            dateUtil = New DateUtil()
            fwtsukisuLbc = New ZaiFwTsukisuCalcLogicGW()

            '締分け別事業年度を取得
            jigyoNendoAryData = fwtsukisuLbc.GetJigyoNendo(Me.UserContext)

            '期、前期、前前期の対象事業年度をコンボボックスに設定
            For i As Int32 = (jigyoNendoAryData.Length - 1) To 0 Step -1

                ' Only entries whose KiKbn is 1, 2 or 3 are added. The loop runs from the last
                ' array entry to the first, so the combo order is the reverse of the array order.
                ' The code using index 0 as the current period therefore needs the current
                ' period's entry to be the last of these in the array.
                If Toki.Equals(jigyoNendoAryData(i).KiKbn) = True Or _
                    Zenki.Equals(jigyoNendoAryData(i).KiKbn) = True Or _
                    Zenzenki.Equals(jigyoNendoAryData(i).KiKbn) = True Then

                    ' Both ends of the fiscal year are turned into Japanese era parts to build the
                    ' display text.
                    fromCalJapaneseEra = dateUtil.ToJapaneseEra(jigyoNendoAryData(i).FromJigyoNendo)
                    toCalJapnaeseEra = dateUtil.ToJapaneseEra(jigyoNendoAryData(i).ToJigyoNendo)

                    ' The text is from-date "～" to-date, each as era name, year 年, month 月, day 日;
                    ' for example era year 5 April 1 to era year 6 March 31 gives
                    ' "<era>5年4月1日～<era>6年3月31日".
                    targetJigyoNendoName = String.Format("{0}{1}年{2}月{3}日～{4}{5}年{6}月{7}日", _
                                                            fromCalJapaneseEra.Era, _
                                                            fromCalJapaneseEra.Year, _
                                                            fromCalJapaneseEra.Month, _
                                                            fromCalJapaneseEra.Day, _
                                                            toCalJapnaeseEra.Era, _
                                                            toCalJapnaeseEra.Year, _
                                                            toCalJapnaeseEra.Month, _
                                                            toCalJapnaeseEra.Day)

                    ci = New GrapeCity.Win.ElTabelle.Editors.ComboItem()

                    ci.Value = jigyoNendoAryData(i).KiKbn
                    cboOutputMonthYear.Items.Add(targetJigyoNendoName)
                End If
            Next

            ' Setting SelectedIndex raises SelectedIndexChanged, which already runs SetKikbn. The
            ' explicit SetKikbn call below also covers the case where no index is chosen and the
            ' combo stays at -1.
            If 1 = OutputYearMonthKbn Then
                cboOutputMonthYear.SelectedIndex = 0
            ElseIf 2 = OutputYearMonthKbn Then
                cboOutputMonthYear.SelectedIndex = 1
            ElseIf 3 = OutputYearMonthKbn Then
                cboOutputMonthYear.SelectedIndex = 2
            End If
            '区分のセット処理
            SetKikbn()

        Catch ex As Exception
            ' Rethrown unchanged so Load's catch reports it.
            Throw
        Finally
            ' The gateway reference is released whether or not the fiscal years were read.
            fwtsukisuLbc = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' 月及び期間隔列挙選択チェックボックスON/OFF
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTsukisitei()

        ' Besides enabling or disabling the month control, this loads the report list for the
        ' chosen layout through the inherited GetReportList, keyed by the layout's member name.
        If optOutputStyle0.Checked = True Then
            uclMonthShitei.Enabled = True
            Dim ReportMenberName As String() = {"BmZandakaTangetsu"}
            GetReportList(ReportMenberName)
        ElseIf optOutputStyle1.Checked = True Then
            ' The consecutive-month layout ignores the month, so the control is disabled rather
            ' than cleared.
            uclMonthShitei.Enabled = False
            Dim ReportMenberName As String() = {"BmZandakaRengetsu"}
            GetReportList(ReportMenberName)
        End If
    End Sub

    ''' <summary>
    ''' 期の選択変更による区分のセットを行う
    ''' </summary>
    ''' <remarks>当期選択時は当期、前期、前前期選択時は「全月」を設定</remarks>
    Private Sub SetKikbn()

        ' Index 0 (current period) sets the month control to the current period; any other index,
        ' including -1 when nothing is selected, sets it to all months.
        If cboOutputMonthYear.SelectedIndex.Equals(CboIndexToki) Then
            uclMonthShitei.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Toki
        Else
            uclMonthShitei.KiKbn = Fw.Data.ZaiFwConst.KiKbn.Zentsuki
        End If

    End Sub


#End Region

End Class
