' Runs the journal input form on top of its shared input base form: the load and close lifecycle,
' colour theming, and a slip list grid that is scrolled by a separate vertical scroll bar. Load
' hides the form, attaches the scroll handler, applies the optional colour scheme, configures the
' grid, loads database data, sets the lock state, loads logic data and initializes the screen,
' then shows the form again in its Finally block. The scroll bar's Value is the index of the first
' list entry shown, and the PageUp/PageDown, wheel, click and splitter handlers all work through
' that offset and ReBindShiwakeDenpyo. Closing calls WriteDB unless the close is silent and
' decides through isCloseAt whether to call FormController.CloseAt. Closed disposes the cached
' data and detaches the handler that Load attached.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
''' <summary>
''' 日記帳入力
''' </summary>
Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "Members"

#End Region

#Region "Properties"

    ''' <summary>
    ''' 軽減税率対応追加項目　税率(減)マスタ
    ''' </summary>
    Public ReadOnly Property KeigenZeiritsuData() As List(Of ZaiZeiritsuData.M_ZaiZeiritsuRow)
        Get
            ' Returns Nothing without caching while the base tax-rate data is absent, so a later
            ' call can still build the list once ZeiritsuData is available.
            If ZeiritsuData Is Nothing Then
                Return Nothing
            End If
            ' The filtered list is built once and cached, keeping only rows for which
            ' IsKeigenZeiritsuRow returns True; later changes to ZeiritsuData are not seen until
            ' the cache is reset to Nothing, which the Closed handler does.
            If m_KeigenZeiritsuData Is Nothing Then
                m_KeigenZeiritsuData = ZeiritsuData.M_ZaiZeiritsu.Where(New Func(Of ZaiZeiritsuData.M_ZaiZeiritsuRow, Boolean)(AddressOf IsKeigenZeiritsuRow)).ToList()
            End If
            Return m_KeigenZeiritsuData
        End Get
    End Property

    ''' <summary>
    ''' 仕訳一覧のデータソース
    ''' </summary>
    Protected Overrides Property ShiwakeDataView() As DataView
        Get
            ' The backing DataView is disposed and set to Nothing in the Closed handler, so the
            ' base form must not use it after close.
            Return m_shiwakeDataView
        End Get
        Set(ByVal value As DataView)
            m_shiwakeDataView = value
        End Set
    End Property

    ''' <summary>
    ''' 仕訳一覧（基底フォームで使用） 
    ''' </summary>
    Protected Overrides ReadOnly Property dgdShiwakeList() As Framework.UI.JalnorexMultiRowSheetEx
        Get
            ' Points the base form's generic list logic at this form's journal grid.
            Return dgdNikkiChoList
        End Get
    End Property
    ''' <summary>
    ''' 単一仕訳情報
    ''' </summary>
    Protected Overrides Property TannitsuShiwakeData() As CZaiTannitsuInfoData
        Get
            ' The single-entry data is stored on ShiwakeInterfaceData rather than in a field of
            ' this form, so the getter and setter both read and write that object.
            Return ShiwakeInterfaceData.TannitsuInfoDs
        End Get
        Set(ByVal value As CZaiTannitsuInfoData)
            ShiwakeInterfaceData.TannitsuInfoDs = value
        End Set
    End Property
#End Region

#Region "Methods"

    ''' <summary>
    ''' 日記帳入力Loadイベント
    ''' </summary>
    ''' <hitory>
    ''' 初期処理
    ''' </hitory>
    Private Sub frmZaiSwNikkichoInput_Load(
            ByVal sender As Object,
            ByVal e As System.EventArgs) _
            Handles MyBase.Load
        'フォーム初期化処理

        Try
            'デザインモード時の処理中断
            If DesignMode = True Then
                ' Returning inside Try still runs Finally, so even in design mode isMainLoaded is
                ' set and the form is made visible.
                Return
            End If

            'フォーム非表示
            Visible = False

            ' Attached by hand rather than with Handles so that Closed can detach it; from here
            ' on, any real change of Value, including the reset to 0 below, reaches
            ' ReBindShiwakeDenpyo unless that handler bails out.
            AddHandler vsbDenpyoIchiran.ValueChanged, AddressOf Me.vsbDenpyoIchiran_ValueChanged

            'BaseDataHolderのIsDataDisposeプロパティを反転
            IsDataDispose = False

            '他ユーザー更新データの問い合わせにてエラーとなった場合、本画面を閉じる
            If ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError = True Then
                ' The form is closed and loading stops, but Finally still sets isMainLoaded and
                ' Visible.
                CloseMe()
                Return
            End If

            'フォームの色切替フラグを確認
            If Me.isFormColorChange = True Then
                'フォームの色を取得
                Me.BackColor = Me.formBackColor
                ' The base panels are given the form colour one by one, because the control loops
                ' below only reach direct children of the form and of the panels they name.
                Me.pnlBaseUserArea.BackColor = Me.formBackColor
                Me.pnlBaseList.BackColor = Me.formBackColor
                Me.pnlBaseImplantGuide.BackColor = Me.formBackColor
                Me.pnlFilter.BackColor = Me.formBackColor

                '入力エリアのコントロール（非選択）を変更
                For Each inputArea As Object In Me.pnlInputArea.Controls
                    ' The consumption tax amount box is skipped, so it keeps its own colours while
                    ' the rest of the input area is recoloured.
                    If inputArea IsNot Me.txtShohizeigaku Then
                        Me.ctrlChangeColor(inputArea)
                    End If
                Next

                ' Direct children of the form, pnlBaseInput and pnlBaseUserArea are recoloured in
                ' turn; controls nested deeper are set explicitly further down.
                For Each control As Object In Me.Controls
                    Me.ctrlChangeColor(control)
                Next

                For Each control As Object In Me.pnlBaseInput.Controls
                    Me.ctrlChangeColor(control)
                Next

                For Each control As Object In Me.pnlBaseUserArea.Controls
                    Me.ctrlChangeColor(control)
                Next

                Me.lblAdditionalInfoInput.Appearance.BackColorDisabled = formDisabledBackColor

                ' Only when ShiwakeColor is exactly "2" is the additional-info label given white
                ' text.
                If ShiwakeInputBaseDataHolder.ShiwakeColor.Equals("2") = True Then
                    Me.lblAdditionalInfoInput.Appearance.ForeColor = System.Drawing.Color.White
                End If

                uclDenpyoDate.BackColor = Me.formBackColor
                lblMonthFrom.Appearance.BackColor = Me.formBackColor
                lblDenpyoMonthFrom.Appearance.BackColor = Me.formBackColor
                lblMonthFromTo.Appearance.BackColor = Me.formBackColor
                lblDenpyoMonthTo.Appearance.BackColor = Me.formBackColor
                lblMonthTo.Appearance.BackColor = Me.formBackColor
                lblDisdlayKamoku.Appearance.BackColor = Me.formBackColor
                lblDisdlayKamokuCode.Appearance.BackColor = Me.formBackColor
                lblDisdlayKamokuCodeColon.Appearance.BackColor = Me.formBackColor
                lblHyojiName.Appearance.BackColor = Me.formBackColor

                uclDisplayMaisu.BackColor = Me.formBackColor
                lblDisplayMaisu.Appearance.BackColor = Me.formBackColor
                lblMai.Appearance.BackColor = Me.formBackColor

                uclKariKei.BackColor = Me.formBackColor
                lblKariKei.Appearance.BackColor = Me.formBackColor
                uclKashiKei.BackColor = Me.formBackColor
                lblKashiKei.Appearance.BackColor = Me.formBackColor
                uclGokei.BackColor = Me.formBackColor
                lblGokei.Appearance.BackColor = Me.formBackColor
                uclDenpyoGokei.BackColor = Me.formBackColor
                lblDenpyoGokei.Appearance.BackColor = Me.formBackColor


                ' Each guide panel gets the same form palette, so guides match the recoloured
                ' form.
                Me.KamokuGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.HojoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.BumonGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.ShohizeiGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.RensoTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.KeyTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.CodeTekiyoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.TorihikisakiGuide.ChangeColor(FormBackColor, formForeColor, formSingleBorderColor, LabelBackColor)
                Me.TannitsuJishoGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)
                Me.ShiwakeStackerGuide.ChangeColor(formBackColor, formForeColor, formSingleBorderColor, formLabelBackColor)

                Me.uclShoriSettei.ForeColor = formForeColor
                Me.uclShoriSettei.BackColor = formBackColor
                Me.uclShiwakeJishoLabel.BackColor = formBackColor
                Me.uclShiwakeJishoLabel.ForeColor = formForeColor
                Me.uclShiwakeJishoLabelNumber.BackColor = formBackColor
                Me.uclShiwakeJishoLabelNumber.ForeColor = formForeColor
                Me.ctrlChangeColor(Me.uclShiwakeJisho)
                Me.ctrlChangeColor(Me.uclShiwakeJisho.lblSelectDenpyoNumber)
                Me.uclShiwakeJisho.lblSelectDenpyoNumber.Appearance.BackColor = formBackColor
                Me.lblSelectDenpyoNumber.BackColor = formBackColor
                Me.lblSelectDenpyoNumber.ForeColor = formForeColor
                Me.lblShiwakeStackerNumber.BackColor = formBackColor
                Me.lblShiwakeStackerNumber.ForeColor = formForeColor
                Me.ctrlChangeColor(Me.uclShiwakeStackerEditor)
                Me.ctrlChangeColor(Me.uclShiwakeStackerEditor.lblSelectDenpyoNumber)
                Me.uclShiwakeStackerEditor.lblSelectDenpyoNumber.Appearance.BackColor = formBackColor

                Me.lblZeiGakuShiwakeAutoKbn.Appearance.BackColor = formBackColor
                Me.lblZeiGakuShiwakeAutoKbn.Appearance.ForeColor = formForeColor
                Me.lblZeikomiZeinukiChangeKbn.Appearance.BackColor = formBackColor
                Me.lblZeikomiZeinukiChangeKbn.Appearance.ForeColor = formForeColor

                Me.lblRenzokuSearch.Appearance.BackColor = formBackColor
                Me.lblRenzokuSearch.Appearance.ForeColor = formForeColor

                Me.txtKessanKbn.Appearance.BackColor = formBackColor
                Me.txtKessanKbn.Appearance.BackColorDisabled = formBackColor

                Me.lblInfo.Appearance.ForeColor = formForeColor

                ' Alternating row colour, the row colour pattern and reverse colouring are cleared
                ' so that the grid rows show the form colours instead of the grid's own scheme.
                dgdNikkiChoList.AlterLineColor = False

                dgdNikkiChoList.SingleBorderColor = formSingleBorderColor
                dgdNikkiChoList.MRowColorPattern = New Drawing.Color() {}
                dgdNikkiChoList.GrayAreaColor = formBackColor
                dgdNikkiChoList.FocusForeColor = formForeColor
                dgdNikkiChoList.FocusBackColor = formBackColor
                dgdNikkiChoList.UseReverseColor = False
                dgdNikkiChoList.ActiveBorder = New GrapeCity.Win.ElTabelle.BorderLine(formShiwakeActiveBorderColor, CType(13, GrapeCity.Win.ElTabelle.BorderLineStyle))
                Me.uclInputBaseFixGuide.ContentBackColor = Me.formBackColor
                Me.uclInputBaseFixGuide.ContentBorderColor = Me.formSingleBorderColor
                Me.uclInputBaseFixGuide.ForeColor = Me.formForeColor
            End If

            '連続継承ガイドが日付項目上書き時に「日付項目」へ進まないよう除外フォームに追加
            uclInputBaseFixGuide.FixGuideExclusionControlNames.Add("dgdNikkiChoList")
            ' The grid stays hidden until the data is loaded and InitForm has run.
            dgdNikkiChoList.Visible = False

            ' InitCell runs before the movement settings below are applied to the controller.
            dgdNikkiChoList.Controller.InitCell()

            ' タブとエンターの動作設定
            dgdNikkiChoList.EnterMoveDirection = Framework.UI.JalnorexMultiRowSheetEx.Direction.Down
            ' Tab moves between cells as well as between controls, and Enter moves down.
            dgdNikkiChoList.Controller.IsMoveOnTab = True
            dgdNikkiChoList.Controller.IsCellMoveOnTab = True

            'タコシートヘッダー部の行の高さを取得
            For iCnt As Integer = 0 To dgdNikkiChoList.Template.RowHeaders.MaxRows - 1
                ' Adds the height of column 0 of each row-header row onto MRowHeight without
                ' resetting it first; for example, three header rows of 20 pixels add 60.
                MRowHeight += dgdNikkiChoList.Template.RowHeaders(0, iCnt).Size.Height
            Next iCnt

            'プログレスバー初期化
            ProgressValue(40)

            'DBからデータを取得する
            GetDataFromDataBase()
            ' Progress goes 40, 50, 60, 100 across the load steps, then the bar is closed.
            Me.ProgressValue(50)

            '起動時ロック状態設定処理
            SetStartupLockState(KiKbn, FromTsuki, ToTsuki)

            'ロジックからデータを取得
            GetDataFromLogic()
            Me.ProgressValue(60)

            'スライド用ポップアップ表示非表示設定
            ChangeImplantGuideArea(False)

            SetSF10LabelVisible()

            ProgressValue(100)
            'プログレスバークローズ
            ProgressClose()

            'Z_DBDATE再取得対策(RestoreData)を使用するフォームのみセット
            IsReBindEnable = True

            '一覧の初期化
            vsbDenpyoIchiran.Value = 0

            '画面初期表示処理を行う
            InitForm()

            If MyDataHolder.ModifiedSerialNumber IsNot Nothing Then
                ' Copies the data holder's modified serial numbers into this form's list only when
                ' the holder has some; the list is set to Nothing on Closed.
                modifiedSerialNumber.AddRange(MyDataHolder.ModifiedSerialNumber)
            End If

            ' The filter panel is set up last, after InitForm.
            Me.FilterPanelControl()

        Catch ex As Exception
            ' Any exception during load shows a message and closes the form; Finally still runs
            ' afterwards.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        Finally
            ' Set even after a failed load, so code checking this flag cannot tell a failed load
            ' from a successful one.
            isMainLoaded = True
            'フォーム表示
            Visible = True
        End Try
    End Sub

    ''' <summary>
    ''' 日記帳入力Closeイベント
    ''' </summary>
    Private Sub frmZaiSwNikkichoInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            '他ユーザー更新データの問い合わせにてエラーとなった場合、下記の処理を抜かす
            If ShiwakeInputBaseDataHolder.OtherUserUpdateData.IsQueryNotificationError = True Then
                ' When the notification query failed, nothing below runs: no write, no CloseAt and
                ' no release of the guide.
                Return
            End If

            ' e.Cancel is cleared here, and the guide instance below is released only while it is
            ' still False.
            e.Cancel = False

            ' Type names of the forms passed to FormController.CloseAt together with this form.
            Dim openingForms As String() = { _
                    GetType(frmZaiSwZaimu2Input).Name _
                    , GetType(frmZaiSwSuitochoInput).Name _
                    , GetType(frmZaiSwFurikaeDenpyoInput).Name _
                    , GetType(frmZaiFwMenu).Name}

            Dim isAutoChangeForm As Boolean = False
            If Not Me.IsSilentClose Then
                ' WriteDB(False) runs on every normal close; a silent close skips both the write
                ' and the change of the current form name.
                WriteDB(False)

                If MyDataHolder.IsKcMode = False Then
                    ' Outside KC mode, the data holder's current form name is switched to the
                    ' journal display instruction form.
                    MyDataHolder.CurrentFormName = "frmZaiSwNikkichoHyojiShiji"
                    isAutoChangeForm = True
                End If

            End If

            ' The Back button clears isCloseAt before calling Close, so a Back close skips CloseAt
            ' and only resets the flag to True for the next close.
            If isCloseAt = True Then
                FormController.Instance.CloseAt(Me, openingForms, False)
            Else
                isCloseAt = True
            End If

            If e.Cancel = False Then
                ' Releases the form's implant guide instance as the last step of closing.
                ReleaseImplantGuideInstance()
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' 日記帳入力Closedイベント
    ''' </summary>
    Private Sub frmZaiSwNikkichoInput_Closed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed
        '閉じる動作はインスタンスもきちんと削除する

        '仕訳検索情報 開放
        If m_ShiwakeSearchKekkaInfoData IsNot Nothing Then
            ' Each data object is disposed if present and then set to Nothing, so running this
            ' handler a second time does not dispose anything twice.
            m_ShiwakeSearchKekkaInfoData.Dispose()
        End If
        m_ShiwakeSearchKekkaInfoData = Nothing

        '出力形式アイテムマスタ一覧データ開放
        If m_outputStyleData IsNot Nothing Then
            m_outputStyleData.Dispose()
        End If
        m_outputStyleData = Nothing

        '仕訳データ開放
        If m_shiwakeDataView IsNot Nothing Then
            m_shiwakeDataView.Dispose()
        End If
        m_shiwakeDataView = Nothing
        '軽減税率対応追加項目　税率(減)マスタ
        m_KeigenZeiritsuData = Nothing
        modifiedSerialNumber = Nothing

        backupDataHolder = Nothing

        ' Detaches the handler that Load attached with AddHandler.
        RemoveHandler vsbDenpyoIchiran.ValueChanged, AddressOf Me.vsbDenpyoIchiran_ValueChanged

    End Sub


    ''' <summary>
    ''' 仕訳連続検索項目選択
    ''' </summary>
    Private Sub frmZaiSwNikkichoInput_mnuSwRenzokuSearchItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwRenzokuSearchItemClick
        Try
            '仕訳連続検索処理
            CallRenzokuSearchShiji()
        Catch ex As Exception
            ' Errors from the continuous search are shown in a message and do not close the form.
            UIUtil.ShowErrorMessage("仕訳連続検索処理時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Back button: clears isCloseAt and then closes the form through the normal Closing path.
    ''' </summary>
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        Try
            '戻るボタン押下
            isCloseAt = False
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("戻るボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 日記帳訂正画面でキーを押下した時。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">キーイベントオブジェクト</param>
    Private Sub frmZaiSwNikkichoInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Keys pressed with Ctrl are ignored here and left to other handlers.
            If Not e.Control Then
                'Page Down
                Select Case e.KeyCode
                    Case Keys.PageDown
                        ' Moves down by one fewer than the visible row count, so one row stays in
                        ' view; for example Value 10 with 8 visible rows gives 17, clamped to
                        ' Maximum.
                        Dim nTmp As Integer = vsbDenpyoIchiran.Value + (Me.GetDispRowCount() - 1)
                        If nTmp <= vsbDenpyoIchiran.Maximum Then
                            vsbDenpyoIchiran.Value = nTmp
                        Else
                            vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Maximum
                        End If
                        vsbDenpyoIchiran.Refresh()
                        ' Marking the key handled stops the grid from also paging on its own.
                        e.Handled = True
                    Case Keys.PageUp
                        ' Moves up the same distance; for example Value 10 with 8 visible rows
                        ' gives 3, and any result of 0 or less becomes 0.
                        Dim nTmp As Integer = vsbDenpyoIchiran.Value - (Me.GetDispRowCount() - 1)
                        If nTmp > 0 Then
                            vsbDenpyoIchiran.Value = nTmp
                        Else
                            vsbDenpyoIchiran.Value = 0
                        End If
                        vsbDenpyoIchiran.Refresh()
                        e.Handled = True
                    Case Else
                End Select
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日記帳訂正画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧をクリックした時
    ''' </summary>
    Private Sub dgdNikkiChoList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdNikkiChoList.Click
        Try
            ' While item help mode is on (set by MouseHover), a click does nothing and does not
            ' change focus.
            If isItemHelpMode = True Then
                Return
            End If

            ' A negative MRow means no grid row is active; otherwise the entry index is the scroll
            ' offset plus the visible row, for example Value 20 and MRow 3 give entry 23.
            If 0 <= dgdNikkiChoList.ActivePosition.MRow Then
                '仕訳入力中の場合
                '仕訳入力解除
                StopShiwakeInyo()
                '一覧クリック処理
                ShowInputAreaByIndex(vsbDenpyoIchiran.Value + dgdNikkiChoList.ActivePosition.MRow, False, True, False)
                dgdNikkiChoList.KeepHighlighted = True
            End If
            '先頭項目フォーカス
            Me.SelectFirstInputControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧をクリックした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 仕訳伝票一覧にマウスが当たった時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生元からの戻り値</param>
    Private Sub dgdNikkiChoList_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdNikkiChoList.MouseHover
        Try
            ' isItemHelpMode mirrors the global item-help state at the moment the mouse hovers
            ' over the grid.
            If HelpController.Instance.IsItemHelp = True Then
                'SF10HELPのとき
                isItemHelpMode = True
            Else
                isItemHelpMode = False
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧にマウスが当たった時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧からマウスが外れる時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生元からの戻り値</param>
    Private Sub dgdNikkiChoList_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdNikkiChoList.MouseLeave
        Try
            ' Leaving the grid always clears item help mode and then checks that the list and the
            ' input area agree.
            isItemHelpMode = False
            CheckShiwakeListAndInputArea()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧からマウスが外れる時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' タコシート一覧のスクロールを動かす時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生元からの戻り値</param>
    Private Sub vsbDenpyoIchiran_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'サイズ変更の時は処理を行わない
            If m_mRowSheetSizeChanged Then
                Return
            End If
            '再描画無しの時は処理を行わない
            If Me.dgdNikkiChoList.Redraw = False Then
                Return
            End If

            'タコシート再表示
            ReBindShiwakeDenpyo(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' ホイールを回した時.
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生元からの戻り値</param>
    Private Sub frmZaiSwNikkichoInput_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel

        Try
            ' Wheel input is handled only while this form is the active form.
            If Form.ActiveForm IsNot Me Then
                Return
            End If

            ' Over a visible image panel the wheel is left to the panel, and the list does not
            ' scroll.
            If pnlImage.Visible AndAlso UIUtil.IsMouseOnControl(pnlImage) Then
                Return

            ElseIf UIUtil.IsMouseOnControl(dgdNikkiChoList) Then
                ' Uses the system wheel line setting; values below 1, such as the page-at-a-time
                ' setting, fall back to the number of visible rows, and at least 1.
                Dim scrollLine As Integer = Windows.Forms.SystemInformation.MouseWheelScrollLines
                If scrollLine < 1 Then
                    scrollLine = dgdNikkiChoList.BottomRight.MRow - dgdNikkiChoList.TopLeft.MRow
                    If scrollLine < 1 Then
                        scrollLine = 1
                    End If
                End If
                ' A positive delta is wheel up and moves the offset back; for example Value 2 with
                ' 3 lines stops at Minimum instead of going to -1.
                If 0 < e.Delta Then
                    If vsbDenpyoIchiran.Value - scrollLine < vsbDenpyoIchiran.Minimum Then
                        vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Minimum
                    Else
                        vsbDenpyoIchiran.Value -= scrollLine
                    End If
                Else
                    ' Wheel down moves the offset forward and stops at Maximum.
                    If vsbDenpyoIchiran.Value + scrollLine > vsbDenpyoIchiran.Maximum Then
                        vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Maximum
                    Else
                        vsbDenpyoIchiran.Value += scrollLine
                    End If
                End If
                vsbDenpyoIchiran.Refresh()
            ElseIf IsOptionLicence("VerR07") AndAlso CurrentImplantGuide IsNot Nothing AndAlso UIUtil.IsMouseOnControl(CurrentImplantGuide) Then
                If 0 < e.Delta Then
                    CurrentImplantGuide.PageScroll(False, True)
                Else
                    CurrentImplantGuide.PageScroll(True, True)
                End If

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' スプリッターを動かした時
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベント発生元からの戻り値</param>
    Private Sub splBaseImplantGuide_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles splBaseImplantGuide.SplitterMoved

        Try

            'タコシート再表示を行うためにまず一時的に再描画をOFF
            dgdNikkiChoList.Redraw = False

            ReBindShiwakeDenpyo(False)

            '再描画ON
            dgdNikkiChoList.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("スプリッターを動かした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

End Class
