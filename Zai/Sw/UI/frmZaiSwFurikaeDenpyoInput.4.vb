' Handles the form-level events of the compound (furikae) journal voucher input screen: releasing
' references on dispose, paging the voucher list's vertical scrollbar by keyboard or mouse wheel,
' rebinding on resize, menu commands that replace this screen with another, month-selector changes
' and previous-voucher navigation. The menu handlers for trial balance, journal and ledger share
' one sequence: ValidateFurikaeDenpyo, then WriteDB, then CloseShiwakeStackerGuide, then a holder
' filled with the period and fiscal-term values, stored in ShiwakeInputBaseDataHolder, then
' ProtectGuideState, fresh aggregate holders, and finally FormController.Instance.OpenReplace. The
' master-maintenance menus skip validation and the write, and instead record "bef" values before
' leaving. Month selection runs through SelectChanging, then SelectedIndexChanged or MouseUp, and
' beforeKiKbn carries the fiscal-term value between them.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwSchema
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

    ''' <summary>
    ''' 画面を閉じた時に呼ばれます.
    ''' </summary> 
    Private Sub frmZaiSwFurikaeDenpyoInput_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Cleanup runs only when isClosedEnd is True; in every other case the Disposed event
        ' leaves all fields untouched.
        If Me.isClosedEnd = False Then
            Return
        End If

        ' The owner, progress, balance-guide, holder and label references are all cleared here, so
        ' nothing this form still points to outlives its disposal through these fields.
        Me.myOwnerForm = Nothing

        Me.myProgress = Nothing

        Me.m_zandakaPopupData = Nothing
        Me.m_zandakaGuide = Nothing
        Me.jigyoNendoData = Nothing
        Me.m_holderInputSettei = Nothing

        Me.m_holderKinoSelect = Nothing
        Me.m_holderMotochoNikkichoCommon = Nothing
        Me.m_holderKamokuInput = Nothing
        Me.m_holderHojoInput = Nothing
        Me.m_holderTekiyoInput = Nothing
        Me.m_holderShiwakeListZaimu2 = Nothing

        Me.beforeInputKbn = Nothing

        Me.lblTekiyoDisp = Nothing

        '----- 複合仕訳用(start) -----
        Me.m_FurikaeKey = Nothing
        Me.m_FurikaeKeyView = Nothing
        Me.m_furikaeData = Nothing
        Me.shokuchiKamokuData = Nothing
        '----- 複合仕訳用(end) -----

    End Sub

    ''' <summary>
    ''' 画面でキーを押下した時に呼ばれます.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Any key pressed with Ctrl is left unhandled, so Ctrl+PageDown and Ctrl+PageUp never
            ' reach the paging logic below.
            If e.Control Then
                Return
            End If

            Select Case e.KeyCode
                Case Keys.PageDown
                    ' PageDown押下時に指定行分下方向に対してスクロールする

                    Dim rowCount As Integer = Me.GetDispRowCount()
                    ' The list scrolls by one row less than the visible row count, so the last
                    ' visible row stays on screen as the new first row. Example: Value 10 with 5
                    ' visible rows gives 14. With 1 or fewer visible rows nothing scrolls.
                    If rowCount > 1 Then
                        Dim scrollNewValue As Integer = Me.vsbDenpyoIchiran.Value + (rowCount - 1)

                        ' The target is clamped to the scrollbar Maximum. Example: Value 18, 5
                        ' visible rows, Maximum 20 gives 22, which is set to 20.
                        If scrollNewValue <= Me.vsbDenpyoIchiran.Maximum Then
                            Me.vsbDenpyoIchiran.Value = scrollNewValue
                        Else
                            Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Maximum
                        End If
                    End If
                    ' The key is marked handled even when no scrolling happened, so PageDown never
                    ' reaches another handler.
                    e.Handled = True

                Case Keys.PageUp
                    ' PageUp押下時に指定行分上方向に対してスクロールする

                    Dim rowCount As Integer = Me.GetDispRowCount()
                    If rowCount > 1 Then
                        Dim scrollNewValue As Integer = Me.vsbDenpyoIchiran.Value - (rowCount - 1)
                        ' The lower clamp here is the literal 0 rather than the scrollbar Minimum.
                        ' Example: Value 3 with 5 visible rows gives -1, which is set to 0.
                        If scrollNewValue > 0 Then
                            Me.vsbDenpyoIchiran.Value = scrollNewValue
                        Else
                            Me.vsbDenpyoIchiran.Value = 0
                        End If
                    End If

                    e.Handled = True
            End Select

        Catch ex As Exception
            ' Exceptions are shown to the user and not rethrown, so a failure here never closes
            ' the form.
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' フォームのVisibleプロパティが変更された場合に実行されます.
    ''' </summary>
    Private Sub frmZaiSwFurikaeDenpyoInput_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Try
            '残高ガイド
            If (Not Me.m_zandakaGuide Is Nothing) Then
                ' The balance guide follows the form's visibility and hides with it. It is skipped
                ' if the guide was never created.
                Me.m_zandakaGuide.ZandakaGuideVisible = Me.Visible
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面の表示/非表示が切り替わった時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try
    End Sub

    ''' <summary>
    ''' 画面のサイズが変更された場合に実行されます。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータを格納している EventArgs オブジェクト</param>
    Private Sub frmZaiSwFurikaeDenpyoInput_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Try
            '　破棄中でない時　
            If Me.Disposing = False Then

                ' The voucher list is rebound at the new size, but only while the form is not
                ' disposing, so teardown never triggers a rebind.
                Me.ReBindShiwakeDenpyo(False)
            End If


        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面のサイズが変更された時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' MouseWheelイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>
    ''' マウスポインターを伝票一覧上に置いてスクロールした場合は、設定行数分をスクロールの単位とする。
    ''' </remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            ' マウスホイール制御対象をActiveFormに限定する
            If Not Form.ActiveForm Is Me Then
                ' Only the active form reacts to the wheel, which keeps other open screens from
                ' scrolling this list.
                Return
            End If

            ' 以下の何れかの条件を満たしている場合は以降の処理を行わない
            ' ・仕訳帳ページ内の「証憑イメージ表示ボタン」押下によってイメージ表示がされている場合

            '　仕訳帳ページ内の「証憑イメージ表示ボタン」押下によってイメージ表示がされている場合　
            If Me.MainInputKbn And Me.pnlImage.Visible And UIUtil.IsMouseOnControl(pnlImage) Then
                ' The wheel is ignored while the main-input voucher image panel is shown and the
                ' pointer is over it.
                Return
            End If
            ' Without the "VerR07" option licence this handler does nothing further for any
            ' pointer position.
            If Not Me.IsOptionLicence("VerR07") Then
                Return
            End If

            '----- 伝票一覧場合(start) -----
            If UIUtil.IsMouseOnControl(Me.dgdDenpyoList) Then
                ' システム設定のスクロール行数が取得出来なかった場合は、
                ' 一覧上に表示されている行数分をスクロールの単位とする
                Dim stepValue As Integer = System.Windows.Forms.SystemInformation.MouseWheelScrollLines
                ' When the system scroll-lines setting is below 1, the step becomes the visible
                ' row span instead. Example: rows 20 to 34 on screen give a step of 14.
                If stepValue < 1 Then
                    stepValue = Me.dgdDenpyoList.BottomRight.MRow - Me.dgdDenpyoList.TopLeft.MRow
                    ' The step never drops below 1, even if the grid reports a single visible row.
                    If stepValue < 1 Then
                        stepValue = 1
                    End If
                End If
                ' A positive Delta scrolls up and any other Delta scrolls down. The size of Delta
                ' is not used, so each event moves exactly one step.
                If e.Delta > 0 Then
                    ' The value is clamped at the scrollbar Minimum. Example: Value 2 with step 3
                    ' and Minimum 0 gives 0.
                    If Me.vsbDenpyoIchiran.Value - stepValue < Me.vsbDenpyoIchiran.Minimum Then
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Minimum
                    Else
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value - stepValue
                    End If
                Else
                    ' The value is clamped at the scrollbar Maximum. Example: Value 19 with step 3
                    ' and Maximum 20 gives 20.
                    If Me.vsbDenpyoIchiran.Value + stepValue > Me.vsbDenpyoIchiran.Maximum Then
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Maximum
                    Else
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value + stepValue
                    End If
                End If

                ' The scrollbar is repainted immediately after its value is set directly.
                Me.vsbDenpyoIchiran.Refresh()
            Else
                ' Outside the voucher list, an embedded guide scrolls only if one exists and the
                ' pointer is over it. The first PageScroll argument is True for a downward wheel
                ' and False for an upward one.
                If Not Me.CurrentImplantGuide Is Nothing Then
                    If UIUtil.IsMouseOnControl(Me.CurrentImplantGuide) Then
                        If e.Delta > 0 Then
                            Me.CurrentImplantGuide.PageScroll(False, True)
                        Else
                            Me.CurrentImplantGuide.PageScroll(True, True)
                        End If
                    End If
                End If
            End If
            '----- 伝票一覧場合(end) -----

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニュー.試算表（勘定集計）クリック時の処理を行います。
    ''' </summary>
    ''' <remarks>メニュー.試算表（勘定集計）クリック時の処理を行います。</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuKcGokeiZandaka1ItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuKcGokeiZandaka1ItemClick
        Try
            ' If validation fails, navigation stops here and nothing is written to the database.
            If Not Me.ValidateFurikaeDenpyo(False) Then
                Return
            End If
            '----- 複合仕訳仕訳(end) -----
            'DBに書込
            Me.WriteDB(False)

            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()


            ' The closing-period flag: monthly mode with end month 13 gives "1", any other end
            ' month in monthly mode gives "0", and non-monthly mode always gives "1". Example:
            ' monthly with ToTsukiEx 12 gives "0".
            Dim kessanKbn As String
            Dim getsujiFlag As Boolean = GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringGetsuji)

            If getsujiFlag Then
                If Me.ToTsukiEx = 13 Then
                    kessanKbn = "1"
                Else
                    kessanKbn = "0"
                End If

            Else
                kessanKbn = "1"
            End If


            'Holder
            Dim _holder As New ZaiSwShisanhyoKanjoShukeiHolder

            ' A fresh common holder replaces the form's previous one, and a new BasicCheck holder
            ' is created for it at the same time.
            Me.m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder

            'データ変更ありの場合
            ' 基本情報をセット
            Me.holderBasicCheck = New ZaiFwBasicCheckHolder

            Me.m_holderMotochoNikkichoCommon.KiKbn = Me.KiKbnEx 'オンラインで使用
            Me.m_holderMotochoNikkichoCommon.YukoFromTsuki = Me.YukoFromTsuki   '1:4月～12月　2:1月～3月
            Me.m_holderMotochoNikkichoCommon.YukoToTsuki = Me.YukoToTsuki '1:4月～12月　2:1月～3月
            Me.m_holderMotochoNikkichoCommon.BasicCheck = Me.holderBasicCheck
            ' 呼び出し元IDをセット
            Me.m_holderMotochoNikkichoCommon.CurrentFormName = "frmZaiSwShisanhyoKanjoShukei"
            ' IsKcMode, IsModified and ModifiedSerialNumber start cleared, so the trial balance
            ' screen opens with no modification pending.
            Me.m_holderMotochoNikkichoCommon.IsKcMode = False
            Me.m_holderMotochoNikkichoCommon.IsModified = False
            Me.m_holderMotochoNikkichoCommon.ModifiedSerialNumber = Nothing

            ' Here the fiscal-term and valid-month values are set on the common holder, whereas
            ' the journal and ledger handlers set KiKbn on their own holder.
            _holder.CommonData = Me.m_holderMotochoNikkichoCommon
            ' 期間1,期間2をセット
            _holder.FromTsuki = Me.FromTsukiEx  ' 画面左上の月選択プルダウンの開始月  ※勘定集計は期間指定ﾎﾞﾀﾝを持たない
            _holder.ToTsuki = Me.ToTsukiEx   ' 画面左上の月選択プルダウンの終了月  ※勘定集計は期間指定ﾎﾞﾀﾝを持たない
            _holder.KessanKbn = kessanKbn

            ' The destination holder travels inside ShiwakeInputBaseDataHolder, which is the
            ' object passed to OpenReplace.
            Me.ShiwakeInputBaseDataHolder.DataHolder = _holder

            'ガイド保存領域更新
            Me.ProtectGuideState()

            '共通データホルダー初期化
            Me.m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            ' The daily and multi-month aggregation holders are reset before any of the report
            ' screens opens.
            Me.m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            '試算表（勘定集計）画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(Zai.Sw.UI.frmZaiSwShisanhyoKanjoShukei).Name, Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「試算表（勘定集計）画面」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニュー.日記帳クリック時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' メニューバーから日記帳画面へ移る場合は異動年月フィルタは考慮なしで畳み込まない。
    ''' </remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuSwNikkichoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwNikkichoInputItemClick
        Try
            ' Same order as the trial balance path: validation comes first, and the write happens
            ' only on success.
            If Not Me.ValidateFurikaeDenpyo(False) Then
                Return
            End If
            '----- 複合仕訳仕訳(end) -----
            'DBに書込
            Me.WriteDB(False)

            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()
            ' No closing-period flag is computed for the journal, unlike the trial balance path.
            Dim holder As New ZaiSwNikkichoHyojiShijiHolder
            'データ変更ありの場合

            ' 基本情報をセット
            Me.m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder
            Me.holderBasicCheck = New ZaiFwBasicCheckHolder
            ' CommonData must be assigned before the lines below, because they write
            ' YukoFromTsuki, YukoToTsuki and BasicCheck through holder.CommonData.
            holder.CommonData = Me.m_holderMotochoNikkichoCommon

            holder.CommonData.YukoFromTsuki = Me.YukoFromTsuki   '1:4月～12月　2:1月～3月
            holder.CommonData.YukoToTsuki = Me.YukoToTsuki  '1:4月～12月　2:1月～3月
            holder.CommonData.BasicCheck = Me.holderBasicCheck
            ' 呼び出し元IDをセット
            holder.CurrentFormName = "frmZaiSwNikkichoHyojiShiji"
            ' KiKbn, CurrentFormName, IsModified and ModifiedSerialNumber go on the journal holder
            ' itself, while only IsKcMode goes on CommonData.
            holder.KiKbn = Me.KiKbnEx  'オンラインで使用
            ' 期間1,期間2をセット
            holder.FromTsuki = Me.FromTsukiEx
            holder.ToTsuki = Me.ToTsukiEx

            holder.CommonData.IsKcMode = False
            holder.IsModified = False
            holder.ModifiedSerialNumber = Nothing
            ' ProtectGuideState runs after the holder is stored and before the screen is replaced.
            Me.ShiwakeInputBaseDataHolder.DataHolder = holder

            'ガイド保存領域更新
            Me.ProtectGuideState()

            '共通データホルダー初期化
            Me.m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            Me.m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            '日記帳画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(Zai.Sw.UI.frmZaiSwNikkichoHyojiShiji).Name, Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「日記帳画面」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' メニュー.元帳クリック時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' メニューバーから元帳画面へ移る場合は異動年月フィルタは考慮なしで畳み込まない。
    ''' </remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuSwMotochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwMotochoInputItemClick
        Try
            ' The ledger path mirrors the journal path and differs only in holder type,
            ' CurrentFormName and target form.
            If Not Me.ValidateFurikaeDenpyo(False) Then
                Return
            End If
            '----- 複合仕訳仕訳(end) -----
            'DBに書込
            Me.WriteDB(False)

            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()
            Dim holder As New ZaiSwMotochoHyojiShijiHolder
            'データ変更ありの場合

            ' 基本情報をセット
            Me.m_holderMotochoNikkichoCommon = New ZaiSwMotochoNikkichoCommonHolder
            Me.holderBasicCheck = New ZaiFwBasicCheckHolder
            ' As in the journal path, CommonData has to be attached before its members are set
            ' through holder.CommonData.
            holder.CommonData = Me.m_holderMotochoNikkichoCommon

            holder.CommonData.YukoFromTsuki = Me.YukoFromTsuki  '1:4月～12月　2:1月～3月
            holder.CommonData.YukoToTsuki = Me.YukoToTsuki  '1:4月～12月　2:1月～3月
            holder.CommonData.BasicCheck = Me.holderBasicCheck
            ' 呼び出し元IDをセット

            holder.CurrentFormName = "frmZaiSwMotochoHyojiShiji"
            holder.KiKbn = Me.KiKbnEx  'オンラインで使用
            ' 期間1,期間2をセット
            holder.FromTsuki = Me.FromTsukiEx
            holder.ToTsuki = Me.ToTsukiEx

            holder.CommonData.IsKcMode = False
            holder.IsModified = False
            holder.ModifiedSerialNumber = Nothing
            ' The holder is stored in ShiwakeInputBaseDataHolder before ProtectGuideState and
            ' OpenReplace run.
            Me.ShiwakeInputBaseDataHolder.DataHolder = holder

            'ガイド保存領域更新
            Me.ProtectGuideState()

            '共通データホルダー初期化
            Me.m_holderHibetsushukei = New ZaiSwHibetsushukeiHolder
            Me.m_holderRengetsuShukei = New ZaiSwKamokubetsuRengetsuShukeiHolder

            '元帳画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(Zai.Sw.UI.frmZaiSwMotochoHyojiShiji).Name, Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「元帳画面」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニュー.科目クリック時の処理を行います。
    ''' </summary>
    ''' <remarks>メニュー.科目クリック時の処理を行います。</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuMsKanjoKamokuInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsKanjoKamokuInputItemClick
        Try
            ' 科目、補助科目を置き換える時、科目残高ポップアップの更新チェックデータを更新する必要があるので必ず最新にしてから移動
            Me.befZandakaPopupUpdateCheckData = Me.GetZandakaPopupUpdateCheckData(True)

            ' ガイドの更新
            Me.UpdateKamokuGuideDispKbn()

            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()

            ' A new holder is created for each visit, with HasUpdateData starting False.
            m_holderKamokuInput = New ZaiMsKanjoInputHolder
            'データ変更があった事を通知するフラグ
            m_holderKamokuInput.HasUpdateData = False

            '勘定科目画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(Zai.Ms.UI.frmZaiMsKanjoKamokuInput).Name, Me, m_holderKamokuInput)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「勘定科目」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' メニュー.補助科目クリック時の処理を行います。
    ''' </summary>
    ''' <remarks>メニュー.補助科目クリック時の処理を行います。</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuMsHojoKamokuInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsHojoKamokuInputItemClick
        Try
            ' 科目、補助科目を置き換える時、科目残高ポップアップの更新チェックデータを更新する必要があるので必ず最新にしてから移動
            Me.befZandakaPopupUpdateCheckData = Me.GetZandakaPopupUpdateCheckData(False)

            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()

            m_holderHojoInput = New ZaiMsHojoInputHolder
            'データ変更があった事を通知するフラグ
            m_holderHojoInput.HasUpdateData = False

            '事前に選択していた科目内部ID
            If Me.ActiveControl Is Me.uclKariHojoCode Then
                ' The account's internal ID is passed only when focus is in the debit or credit
                ' sub-account code box, and the paired account code box supplies it. From any
                ' other control KamokuNaibuID is not set.
                m_holderHojoInput.KamokuNaibuID = Me.uclKariKamokuCode.GetKamokuNaibuID()
            ElseIf Me.ActiveControl Is Me.uclKashiHojoCode Then
                m_holderHojoInput.KamokuNaibuID = Me.uclKashiKamokuCode.GetKamokuNaibuID()
            End If


            '補助科目画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(Zai.Ms.UI.frmZaiMsHojoKamokuInput).Name, Me, m_holderHojoInput)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「補助科目」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' メニュー.摘要クリック時の処理を行います。
    ''' </summary>
    ''' <remarks>メニュー.摘要クリック時の処理を行います。</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuMsTekiyoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsTekiyoInputItemClick
        Try
            ' Usage counts for the associative and key summary guides are updated only in main
            ' input mode, before the summary master screen opens.
            If MainInputKbn Then
                '摘要マスタ追加の場合、一旦ユーザー使用件数を更新する
                Me.UpdateRensoTekiyoGuideUserCount()
                Me.UpdateKeyTekiyoGuideUserCount()
            End If

            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()

            Me.m_holderTekiyoInput = New ZaiMsTekiyoInputHolder

            '摘要画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(Zai.Ms.UI.frmZaiMsTekiyoInput).Name, Me, Me.m_holderTekiyoInput)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「摘要」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニュー.消費税課税区分ガイド表示位置クリック時の処理を行います。
    ''' </summary>
    ''' <remarks>メニュー.消費税課税区分ガイド表示位置クリック時の処理を行います。</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuMsKazeiKubunSortSetteiItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsKazeiKubunSortSetteiItemClick
        ' No holder is passed to this screen, so nothing is handed to or returned from it through
        ' a holder.
        Try
            'ガイドを閉じる
            Me.CloseShiwakeStackerGuide()

            '消費税課税区分ガイド表示位置設定画面をサブ画面として開く
            FormController.Instance.OpenReplace(GetType(Zai.Ms.UI.frmZaiMsKazeiKubunSortSettei).Name(), Me, Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「消費税課税区分ガイド表示位置」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニュー.確認マーククリック時の処理を行います。
    ''' </summary>
    ''' <remarks>メニュー.確認マーククリック時の処理を行います。</remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuMsKakuninMarkInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuMsKakuninMarkInputItemClick
        ' The current check-mark selection index is saved in befKakuninMark before the check-mark
        ' master screen replaces this form.
        Try

            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()
            '確認マーク選択項目を記憶
            befKakuninMark = Me.uclKakuninMark.SelectedIndex

            '確認マーク画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(Zai.Ms.UI.frmZaiMsKakuninMarkInput).Name, Me, Nothing)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「確認マーク」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' メニュー.単一伝票入力（財務Ⅱ形式）クリック時の処理を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuSwZaimu2InputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwZaimu2InputItemClick
        Try
            If Not Me.ValidateFurikaeDenpyo(False) Then
                Return
            End If
            ' Switching input style validates first but does not call WriteDB itself. The
            ' fiscal-year data goes to CommonShiwakeInputChangeStyle.
            CommonShiwakeInputChangeStyle(InputChangeStyle.frmZaiSwZaimu2Input, False, Me.jigyoNendoData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「単一伝票入力（財務Ⅱ形式）」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)

        End Try

    End Sub

    ''' <summary>
    ''' メニュー.帳簿入力（出納帳形式）クリック時の処理を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuSwSuitochoInputItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwSuitochoInputItemClick
        Try
            ' This is the same validate-then-switch sequence as the single-voucher style,
            ' targeting the cash-book style instead.
            If Not Me.ValidateFurikaeDenpyo(False) Then
                Return
            End If
            '帳簿入力（出納帳形式）画面へ切り替え
            CommonShiwakeInputChangeStyle(InputChangeStyle.frmZaiSwSuitochoInput, False, Me.jigyoNendoData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「帳簿入力（出納帳形式）」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
    ''' <summary>
    ''' メニュー.入力項目設定クリック時の処理を行います.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuInputItemSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuInputItemSelectItemClick
        Try
            'ガイドを閉じる
            CloseShiwakeStackerGuide()

            ' The settings screen receives the current input settings, input mode, taxation
            ' category and basic info through one new holder.
            m_holderInputSettei = New ZaiSwZaimu2InputSetteiHolder
            m_holderInputSettei.ZaiInputSettei = Me.InputSetteiData
            'データ変更があった事を通知するフラグ
            m_holderInputSettei.HasUpdateData = False
            m_holderInputSettei.MainInputKbn = Me.MainInputKbn
            ' This reads row 0 of M_CmmKomonsakiInfo, so at least one row is required. If there is
            ' none, the exception is reported by the Catch below.
            m_holderInputSettei.KazeiKbn = Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn
            m_holderInputSettei.ZaiBasicInfo = Me.BasicInfoData

            '入力項目設定画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(frmZaiSwFurikaeDenpyoInputSettei).Name, Me, m_holderInputSettei)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「入力項目設定」クリック時に例外が発生しました", _
                                   ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' メニュー.機能選択クリック時の処理を行います.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_mnuSwKinoSelectItemClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.mnuSwKinoSelectItemClick

        Try
            '仕訳スタッカガイドを閉じる
            Me.CloseShiwakeStackerGuide()

            ' A snapshot of the row setting, sort number, deleted-voucher display, balance display
            ' and its position and font is saved in the bef fields before the function-selection
            ' screen opens.
            Me.befShiwaRowKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn

            ' ソート
            Me.befShiwakeSortNumber = Me.ShiwakeSortNumber

            Me.befDelDenpyoDispKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn

            ' 残高強制非表示の場合は、変更前の表示区分として強制非表示を設定する
            Dim befZandakaDispKbnData As Boolean
            ' The saved display flag is True only when the setting is on and the balance guide
            ' exists and is visible. Example: setting on but guide hidden gives False, and setting
            ' off gives False.
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn Then
                If Me.m_zandakaGuide Is Nothing OrElse Not Me.m_zandakaGuide.ZandakaGuideVisible Then
                    befZandakaDispKbnData = False
                Else
                    befZandakaDispKbnData = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn
                End If
            Else
                befZandakaDispKbnData = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn
            End If
            Me.befZandakaDispKbn = befZandakaDispKbnData

            '残高位置,残高表示組込み位置,残高の最適フォント
            Me.befZandakaDispPosition = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispPosition
            Me.befZandakaDispEmbedPosition = Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispEmbedPosition
            ' The optimum-font flag is True whenever ZandakaKamokuNaibuID5 differs from 1.
            Me.befZandakaDispOptimumFont = (Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID5 <> 1)

            m_holderKinoSelect = New ZaiSwKinoSelectHolder
            ' The input window kind passed to function selection is fixed at 2.
            m_holderKinoSelect.InputWindowKbn = 2 '入力画面区分(2)

            m_holderKinoSelect.CmmKomonsakiInfo = Me.KomonsakiInfoData
            m_holderKinoSelect.ZaiBasicInfo = Me.BasicInfoData
            m_holderKinoSelect.ZandakaPopupData = Me.ZandakaPopupData

            'データ変更があった事を通知するフラグ
            m_holderKinoSelect.HasUpdateData = False

            ' 前回入力モードの維持
            m_holderKinoSelect.FormExpansionType = Me.FormExpansionType

            '機能選択画面生成(FormNameを引数)
            FormController.Instance.OpenReplace(GetType(frmZaiSwKinoSelect).Name, Me, m_holderKinoSelect)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("メニューバー「機能選択」クリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#Region "月次選択"
    ''' <summary>
    ''' 月次切替時に実行されます.
    ''' 画面の変更チェックを行い,月次が変更された事を通知します.
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="getujiKbn">月次</param>
    ''' <param name="buttonState">ボタン状態</param>
    ''' <param name="e">イベントデータを格納している CancelEventArgs オブジェクト</param>
    Private Sub GetsujiSelector1_SelectChanging(ByVal sender As Object, ByVal getujiKbn As Integer, ByVal buttonState As ZaiFwGetsujiSelector.ButtonState, ByVal e As System.ComponentModel.CancelEventArgs) Handles GetsujiSelector1.SelectChanging
        Try
            ' isGetsujiChanging is True only while this handler runs; Finally resets it on every
            ' exit, including return and exception.
            Me.isGetsujiChanging = True
            ' The requested month kind and button state are recorded before validation, so they
            ' are saved even when the change is then cancelled.
            Me.befGetsujiKbn = getujiKbn
            Me.befButtonState = buttonState

            ' 検証
            If Me.ValidateFurikaeDenpyo(False) Then '検証OK
                ' 複合仕訳キー更新（年度の変更により支払人コードが変わる場合に複合仕訳キーを更新する為）
                Me.UpdateFurikaeKey(False)
                ' 計上日チェック
                Me.ValidDate = GetGetsujiSelectorToDate()
                ' After a successful validation, ValidDate is reset to the selector's new end
                ' date.
                Return
            Else
                ' Cancelling keeps the previous month selection whenever the voucher fails
                ' validation.
                e.Cancel = True '月次切換え キャンセル
            End If

            Return
        Catch ex As Exception
            UIUtil.ShowErrorMessage("月次切替時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            Me.isGetsujiChanging = False
        End Try
    End Sub

    ''' <summary>
    ''' 月次区分が切り替わった時に実行されます.
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータを格納している EventArgs オブジェクト</param>
    Private Sub GetsujiSelector1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetsujiSelector1.SelectedIndexChanged
        Try
            ' Only in yearly mode is the current fiscal-term value remembered; MouseUp compares
            ' against it.
            If GetsujiSelectorComboSelectItem.Equals(ShoritsukiKbnStringNenji) Then
                Me.beforeKiKbn = Me.KiKbnEx
            End If
            'フォーム再描画
            Me.RefreshForm(True, True, True, 0, True)

            '残高ガイド初期化
            Me.InitZandakaGuide(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("月次区分切替後に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 処理対象（月次切替）</summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータを格納している EventArgs オブジェクト</param>
    Private Sub GetsujiSelector1_MouseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetsujiSelector1.MouseUp
        Try
            ' 最終更新
            If Me.beforeKiKbn = Fw.Data.ZaiFwConst.KiKbn.Kessan AndAlso Me.KiKbnEx = Fw.Data.ZaiFwConst.KiKbn.Kaikei Then
                Me.WriteDB(False)
            End If

            ' beforeKiKbn is updated after the comparison, so the next MouseUp compares against
            ' this selection.
            Me.beforeKiKbn = Me.KiKbnEx

            Me.RefreshForm(True, True, True, 0, True)

            ' 計上日チェック
            Me.ValidDate = GetGetsujiSelectorToDate()

            ' Tax-rate data is refreshed after ValidDate, and before the balance guide is
            ' reinitialized.
            Me.UpdateZeiritsuData()

            '残高ガイド初期化
            Me.InitZandakaGuide(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("処理対象月次切替後に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

#Region "伝票切り替え"
    ''' <summary>
    ''' 前伝票へボタンクリック時に発生するイベントです。
    ''' </summary>
    ''' <param name="sender">イベント発生元</param>
    ''' <param name="e">イベントデータを格納している EventArgs オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub btnPrevDenpyo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrevDenpyo.Click
        Try
            '現在のコントロールでエラーが発生している場合は実行しない
            If Me.IsError(Me.ActiveControl) Then
                ' If the active control is in an error state, the voucher is not switched and
                ' focus stays on the faulty field.
                Return
            End If

            '複合仕訳キー切替処理（伝票区分が複合仕訳の場合に実行）
            Me.ChangeFurikaeKey(sender)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("前伝票へボタンクリック時に例外が発生しました。", _
                                    ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region
End Class
