' Handles the function-key and form-level events of an entry input screen built on
' frmZaiSwShiwakeInputBase. The handlers delete or restore the current entry, move through rows by
' scrolling vsbDenpyoIchiran, open a dialog for registering a Tekiyo, copy entries into the
' stacker guide, open the dictionary panel or a replacement form, toggle fixed-copy and guide
' states, and close all forms. Most handlers return early when the matching uclBaseFunction
' enabled flag is False. The handlers share CurrentShiwakeDenpyo, CurrentDenpyoIndex,
' ShiwakeDataView and the scrollbar position, so row-moving code depends on view index and
' scrollbar value staying in step. Every handler catches its own exceptions and reports them
' through UIUtil.ShowErrorMessage instead of passing them on.
#Region "コントロール"
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Bm.Data.Bm03ShainGW

Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data.Ms01KamokuGW
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.FwSwShiwakeGW
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Hj.UI

Imports GrapeCity.Win.ElTabelle
Imports Infragistics.Win

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "定数・変数"

    'EnterによるTab移動が行われたかを判定するフラグ
#End Region

#Region "F5キー(仕訳行削除)"
    ''' <summary>
    ''' F5キー(仕訳行削除)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_F5KeyDown() Handles Me.F5KeyDown
        Try
            If Not Me.uclBaseFunction.F5Enabled Then
                Exit Sub
            End If

            ' With no current entry there is nothing to delete or restore, so the key press is
            ' ignored.
            If Me.CurrentShiwakeDenpyo Is Nothing Then
                Exit Sub
            End If

            Dim kakuteiFlg As Boolean
            ' The result comes from the entry's DenpyoMonth and DenpyoDay together with KiKbn,
            ' ShiwakeInputStartMonth and the already-loaded ShiwakeKakuteiTsukiData; a True result
            ' ends the handler with no message.
            kakuteiFlg = TsukisuCalcGW.IsKakuteiGappiDBLess(Me.UserContext, Me.KiKbn, _
                    Me.CurrentShiwakeDenpyo.DenpyoMonth, Me.CurrentShiwakeDenpyo.DenpyoDay, _
                    ShiwakeInputStartMonth, Me.ShiwakeKakuteiTsukiData)

            If kakuteiFlg Then
                Exit Sub
            End If
            ' GetUseOtherUserFlg(-1) and GetChangeUnFixLock(0) act as further vetoes; a True from
            ' either ends the handler silently, before redraw is suspended.
            If GetUseOtherUserFlg(-1) Then
                Exit Sub
            End If
            If GetChangeUnFixLock(0) Then
                Exit Sub
            End If

            ' Redraw is turned off before the view is reordered, and the Finally block turns it
            ' back on for every exit path, including the early returns above and any exception.
            Me.dgdShiwakeDenpyo.Redraw = False

            '証憑イメージ表示状態はExecDelete自然体内でSetImageIndexByinputKbnメソッドが呼ばれる際に更新されてしまう
            'そのため、ここでフラグを保持しておく(後でサムネイルを表示する必要がある)
            Dim showImg As Boolean = Not IsShownReceiptImage

            ' DeleteKbn chooses the branch: a live entry is marked deleted and a deleted entry is
            ' restored. Each path first asks for confirmation and does nothing unless the answer
            ' is Yes.
            If Not Me.CurrentShiwakeDenpyo.DeleteKbn Then
                '削除処理（仕訳を削除状態に設定（SystemKbn = 2）する処理）
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                    ' The index is captured before DeleteShiwakeDenpyo and ReSetShiwakeDataView
                    ' re-sort the view, and ShowInputAreaByIndex then redisplays that same
                    ' position.
                    Dim noReplaceLastRow As Integer = Me.CurrentDenpyoIndex

                    DeleteShiwakeDenpyo(Nothing)
                    'dataviewの並び替えを行う
                    ReSetShiwakeDataView()

                    '削除を表示しない かつ 予告表示の場合
                    If Not BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
                        ' When DelDenpyoDispKbn is False, showImg is forced to True whatever image
                        ' state was captured earlier.
                        showImg = True
                    End If

                    ShowInputAreaByIndex(noReplaceLastRow, False, showImg, False)

                End If
            ElseIf Me.CurrentShiwakeDenpyo.DeleteKbn Then
                '削除取消
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_DeleteDenpyoBack", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                    Dim noReplaceLastRow As Integer = Me.CurrentDenpyoIndex

                    '選択仕訳を削除取消状態に設定（SystemKbn = 0）する処理
                    RecoveryShiwakeDenpyo(Nothing)
                    'dataviewの並び替えを行う
                    ReSetShiwakeDataView()

                    ' The restore path passes showImg unchanged, so the image is requested only if
                    ' IsShownReceiptImage was False before the restore.
                    ShowInputAreaByIndex(noReplaceLastRow, False, showImg, False)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5:削除が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '後処理
            Me.dgdShiwakeDenpyo.Redraw = True
        End Try
    End Sub
#End Region

#Region "F6キー(仕訳行挿入)"
    ''' <summary>
    ''' F6キー(仕訳行挿入)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' After this check the handler scrolls to the scrollbar Maximum to show the last row.
            ' It releases fixed items if FixKomokuKbn is set, and only then moves focus to the
            ' first input control.
            If Not Me.uclBaseFunction.F6Enabled Then
                Exit Sub
            End If

            '一番最後の仕訳行を表示する
            Me.ScrollDenpyo(Me.vsbDenpyoIchiran.Maximum)

            '項目固定解除
            If Me.FixKomokuKbn Then
                'ステータスバーの表示を解除
                Me.ReleaseFixKomoku()
            End If

            '仕訳行挿入処理
            SelectFirstInputControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:追加が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F7キー"
    ''' <summary>
    ''' Opens frmZaiSwTekiyoInput as a modal dialog seeded from the current input values, then
    ''' reloads whichever embedded Tekiyo guide the dialog reports as updated.
    ''' </summary>
    Private Sub frmZaiSwSuitochoInput_F7KeyDown() Handles Me.F7KeyDown
        Try
            If Not Me.uclBaseFunction.F7Enabled Then
                Exit Sub
            End If

            ' The Using block disposes the dialog once this block ends. TekiyoEntrySaki is 1 when
            ' KeyTekiyoGuide is the current guide, 2 for CodeTekiyoGuide, and 0 otherwise.
            Using frmSwTekiyoInput As New frmZaiSwTekiyoInput
                '摘要埋込ガイドのものであるか判定
                If MyBase.CurrentImplantGuide Is Me.KeyTekiyoGuide Then
                    '埋込ガイドからの呼び出し（キー摘要）
                    frmSwTekiyoInput.TekiyoEntrySaki = 1
                    ' KeyTekiyoKey is copied only when the key guide has a selected header row;
                    ' otherwise it is left unset here.
                    If Not Me.KeyTekiyoGuide.GetSelectRow_Header Is Nothing Then
                        '埋込ガイドで選択されている摘要を取得する
                        frmSwTekiyoInput.KeyTekiyoKey = _
                            Me.KeyTekiyoGuide.GetSelectRow_Header().KeyTekiyoKey
                    End If
                ElseIf MyBase.CurrentImplantGuide Is Me.CodeTekiyoGuide Then
                    '埋込ガイドからの呼び出し（コード摘要）
                    frmSwTekiyoInput.TekiyoEntrySaki = 2
                Else
                    '埋込ガイドからの呼び出しでない場合
                    frmSwTekiyoInput.TekiyoEntrySaki = 0
                End If

                ' InputWindowKbn is fixed at 1. Only the first account slot is filled, from
                ' uclAitekataKamokuCode, and the second is set to -1.
                frmSwTekiyoInput.InputWindowKbn = 1
                '相手方科目を設定する
                frmSwTekiyoInput.KamokuNaibuID1 = Me.uclAitekataKamokuCode.GetKamokuNaibuID
                frmSwTekiyoInput.KamokuNaibuID2 = -1

                '摘要（全角最大60字)
                frmSwTekiyoInput.Tekiyo = Me.uclTekiyo.Text


                '振仮名を取得後、改行コードがあれば排除する
                Dim strTekiyoFuri As String = Me.uclTekiyo.GetFurigana()
                ' Line breaks are removed before the cut so they are not counted within the 10
                ' units that Strings.MidB(…, 1, 10) keeps.
                strTekiyoFuri = strTekiyoFuri.Replace(Environment.NewLine, String.Empty)

                '振仮名（半角10字）
                strTekiyoFuri = Strings.MidB(strTekiyoFuri, 1, 10)
                frmSwTekiyoInput.Furigana = strTekiyoFuri

                frmSwTekiyoInput.KariukeShohizeiNaibuID = _
                    Me.KariukeShohizeiNaibuID
                frmSwTekiyoInput.KaribaraiShohizeiNaibuID = _
                    Me.KaribaraiShohizeiNaibuID

                ' Only an OK result triggers a refresh. The guide matching UpdatetekiyoType is
                ' reloaded with GetDBtoGuideData, and any other value refreshes no guide.
                If FormController.Instance.ShowDialog(frmSwTekiyoInput, Me, Nothing) = Windows.Forms.DialogResult.OK Then
                    Select Case frmSwTekiyoInput.UpdatetekiyoType
                        Case frmZaiSwTekiyoInput.TekiyoKbn.Renso
                            Me.RensoTekiyoGuide.GetDBtoGuideData()
                        Case frmZaiSwTekiyoInput.TekiyoKbn.Key
                            Me.KeyTekiyoGuide.GetDBtoGuideData()
                        Case frmZaiSwTekiyoInput.TekiyoKbn.Code
                            Me.CodeTekiyoGuide.GetDBtoGuideData()
                        Case Else

                    End Select

                End If

            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:仕訳入力時摘要登録が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F8キー"
    Private Sub frmZaiSwSuitochoInput_F8KeyDown() Handles Me.F8KeyDown
        Try
            If Not Me.uclBaseFunction.F8Enabled Then
                Exit Sub
            End If

            '連続検索中の場合は連続検索実行処理の呼び出し
            If IsRenzokuSearch Then
                ' During a continuous search F8 passes False and F9 passes True to
                ' RenzokuSearchNext, and neither key then moves rows.
                RenzokuSearchNext(False)
                Exit Sub
            End If

            '入力モードを仕訳入力に
            If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then
                ' When focus is in the dictionary or stacker guide, focus goes back to the first
                ' input control before the row changes.
                SelectFirstInputControl()
            End If
            '１つ前の仕訳を表示
            If 1 < Me.CurrentDenpyoIndex Then
                ' Moving back happens only while CurrentDenpyoIndex is above 1. For example, index
                ' 3 scrolls to Value − 1, while index 1 or 0 leaves the scrollbar alone and shows
                ' the first-entry notice.
                Me.ScrollDenpyo(Me.vsbDenpyoIchiran.Value - 1)
            Else
                '先頭の仕訳が表示されている時はメッセージを表示する
                ShowInfoPanel("≪先頭の仕訳です≫", 5, False, True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8押下時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region "F9キー"
    Private Sub frmZaiSwSuitochoInput_F9KeyDown() Handles Me.F9KeyDown
        Try
            If Not Me.uclBaseFunction.F9Enabled Then
                Exit Sub
            End If

            '連続検索中の場合は連続検索実行処理の呼び出し
            If IsRenzokuSearch Then
                RenzokuSearchNext(True)
                Exit Sub
            End If

            '入力モードを仕訳入力に
            If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then
                SelectFirstInputControl()
            End If

            '１つ後の仕訳を表示
            If Me.CurrentDenpyoIndex < Me.ShiwakeDataView.Count - 1 Then
                ' Forward movement stops at the last view index. With 10 rows, index 8 scrolls one
                ' step, while index 9 does nothing and, unlike F8, shows no message.
                Me.ScrollDenpyo(Me.vsbDenpyoIchiran.Value + 1)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9押下時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "F10キー"
    ''' <summary>
    ''' F10(登録)キー押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub uclBaseFunction_F10KeyDown()
        Try
            ' F10 goes through the confirm button's Click path with PerformClick, so the key and
            ' the button run the same handler.
            Me.btnBaseAffirmation.PerformClick()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    'プログラム名    ： frmZaiSwSuitochoInput
    'プログラム名称  ： 証憑イメージ表示
    '機能            ： 証憑イメージが存在する場合、設定されているイメージを表示する
    '引数            ：[sender]              ：イベント発生元
    '引数            ：[e    ]               ：イベント
    '+++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub frmZaiSwSuitochoInput_ShowReciptImageEvent(sender As Object, e As System.EventArgs) Handles Me.ShowReciptImageEvent
        Try
            ' The image is shown only for a current entry whose additional-info type reports
            ' IsEvidenceImage. Every other case, including having no current entry, falls through
            ' to the beep.
            If Not CurrentShiwakeDenpyo Is Nothing Then
                '行追加時は保存前行なので証票イメージがない
                If GetAdditionalInfoType(CurrentShiwakeDenpyo.SerialNumber).IsEvidenceImage Then
                    ShowReciptImage(CurrentShiwakeDenpyo.SerialNumber, lblAdditionalInfoInput, False)
                    Return
                End If
            End If
            UIUtil.JalnorexBeep()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("証憑イメージ表示時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "決算区分変更"
    ''' <summary>
    ''' 決算区分変更時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_KessanKbnChangeEvent() Handles Me.KessanKbnChangeEvent
        Try

            Me.KessanKbnChange()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("決算区分変更時の処理で例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region


#Region "仕訳列をスタッカーに追加する"
    ''' <summary>
    ''' 仕訳列をスタッカーに追加する
    ''' </summary>
    ''' <param name="isShiwakeListSelect"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_ShiwakeStackerDuplicateEvent(ByVal isShiwakeListSelect As Boolean) Handles Me.ShiwakeStackerDuplicateEvent
        Try

            ' While JishoInyoKbn is set, copying to the stacker is ignored.
            If JishoInyoKbn Then
                Exit Sub
            End If

            Dim objListTannitsuInfo As New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            ' The two lists grow in step: each single-entry row added is paired with its
            ' SerialNumber, and that number list also serves as the duplicate check.
            Dim objListChoboInfo As New List(Of Integer)

            '一覧で選択されている場合、選択仕訳を追加
            If isShiwakeListSelect Then
                Dim arrRange As GrapeCity.Win.ElTabelle.MRange() = _
                    Me.dgdShiwakeDenpyo.GetSelectionRanges

                ' An empty grid selection ends the handler without any notice.
                If arrRange.Length = 0 Then
                    Exit Sub
                End If

                Dim rg As GrapeCity.Win.ElTabelle.MRange
                '選択範囲の各行の仕訳を追加する
                For Each rg In arrRange
                    Dim i As Integer
                    For i = rg.TopMRow To rg.BottomMRow

                        ' Grid rows are mapped to view indices from the scrollbar: Value + 1 −
                        ' (GetDispRowCount − row). For example, Value 20 with 10 displayed rows
                        ' gives index 20 for grid row 9 and 11 for row 0.
                        Dim index As Integer = Me.vsbDenpyoIchiran.Value + 1 - (Me.GetDispRowCount() - i)
                        ' Negative indices are skipped. Rows whose SerialNumber is already listed,
                        ' or whose ChoboUIKanriID is -1, are not added, so overlapping ranges
                        ' yield each entry once.
                        If 0 <= index Then
                            '仕訳データを取得
                            Dim choboRow As CZaiChoboInfoData.C_ZaiChoboInfoRow = DirectCast(Me.ShiwakeDataView.Item(index).Row, CZaiChoboInfoData.C_ZaiChoboInfoRow)

                            '重複している仕訳か判定
                            'BMUIDがNewの場合、貼り付けられない
                            If (objListChoboInfo.Contains(choboRow.SerialNumber) = False) AndAlso choboRow.ChoboUIKanriID <> -1 Then
                                '単一仕訳データを仕訳スタッカーに追加
                                objListTannitsuInfo.Add(Me.FindTannitsuDenpyo(choboRow.ChoboUIKanriID))
                                objListChoboInfo.Add(choboRow.SerialNumber)
                            End If


                        End If

                    Next
                Next

            ElseIf CurrentInputAreaMode <> InputAreaMode.Disabled _
                AndAlso CurrentInputAreaMode <> InputAreaMode.Add _
                AndAlso CurrentInputAreaMode <> InputAreaMode.Insert _
                AndAlso Not CurrentShiwakeDenpyo Is Nothing Then
                '現在選択されている行をコピー
                objListTannitsuInfo.Add(Me.FindTannitsuDenpyo(CurrentShiwakeDenpyo.ChoboUIKanriID))
                ' Without a list selection only the current entry is copied, and only outside the
                ' Disabled, Add and Insert modes. In those modes nothing is copied and the
                ' not-selected notice appears.
                objListChoboInfo.Add(CurrentShiwakeDenpyo.SerialNumber)
            End If
            '仕訳列がある場合
            If objListTannitsuInfo.Count <> 0 Then
                ' A True return from SetStackShiwake ends the handler before any guide, focus or
                ' redraw change.
                If ZaiFwUIUtil.ShiwakeStaker.SetStackShiwake(Me.UserContext, objListTannitsuInfo) Then
                    Exit Sub
                End If
                ' The guide, index and control active before the stacker opens are recorded. With
                ' a list selection, focus first moves to the input area, and if that control is
                ' not in guide mode only the guide is cleared to Nothing.
                If isShiwakeListSelect Then
                    '入力エリアにフォーカスを移す
                    SelectFirstInputControl()

                    '起動前のガイドと入力コントロールを保持する
                    If GetGuideDispKbn(Me.ActiveControl) Then
                        ' The recorded guide is not overwritten while the stacker guide itself is
                        ' current in instant-display mode, so repeated copies keep the guide from
                        ' before the first copy.
                        If Not (TypeOf MyBase.CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker AndAlso MyBase.ShiwakeStackerGuide.isInstantDisplay = True) Then
                            Me.StackerBeforeImplantGuide = If(MyBase.UseImplantGuideArea, MyBase.CurrentImplantGuide, Nothing)
                        End If
                        'スタッカーからのコピーの場合は再表示でガイドの位置が変わってしまうので、元の行情報を保持する
                        Me.StackerBeforeIndex = Me.CurrentDenpyoIndex
                        Me.StackerBeforeControl = Me.ActiveControl.Name
                    Else
                        Me.StackerBeforeImplantGuide = Nothing

                    End If
                Else
                    If Not (TypeOf MyBase.CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker AndAlso MyBase.ShiwakeStackerGuide.isInstantDisplay = True) Then
                        Me.StackerBeforeImplantGuide = If(MyBase.UseImplantGuideArea, MyBase.CurrentImplantGuide, Nothing)
                    End If
                    'スタッカーからのコピーの場合は再表示でガイドの位置が変わってしまうので、元の行情報を保持する
                    Me.StackerBeforeIndex = Me.CurrentDenpyoIndex
                    Me.StackerBeforeControl = Me.ActiveControl.Name
                End If
                'シートの再描画を抑止する
                SetSheetRedraw(False)

                'スタッカーのガイドを表示する
                MyBase.UseImplantGuideArea = True
                ' The copied serial numbers are handed to the stacker guide before
                ' ShowImplantGuide opens it. The grid is rebound while sheet redraw is suppressed.
                Me.ShiwakeStackerGuide.AddSerialNumber = objListChoboInfo
                ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.ShiwakeStaker, Nothing)

                'スタッカーガイドのコンテキストメニューは使用しない
                Me.ShiwakeStackerGuide.ContextMenuStrip = Nothing

                'フィルタ再設定
                ReBindShiwakeDenpyo(True)

                '再描画する
                SetSheetRedraw(True)

                ShowInfoPanel("≪仕訳をコピーしました≫", 5, True, False)
            Else
                ' When no entry was gathered, a notice is shown and focus returns to the first
                ' input control.
                ShowInfoPanel("≪仕訳が選択されていません≫", 5, False, True)
                SelectFirstInputControl()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳コピー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF2キー(辞書呼出)"
    ''' <summary>
    ''' SF2キー(辞書呼出)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            If Not Me.uclBaseFunction.SF2Enabled Then
                Exit Sub
            End If

            '辞書引用入力中は引用を中止するか確認する
            If JishoInyoKbn Then
                ' While quoting from the dictionary, SF2 only asks whether to abandon it and, on
                ' Yes, redisplays the current index; the dictionary panel is not opened in that
                ' case.
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_InyoSkip", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                    ShowInputAreaByIndex(CurrentDenpyoIndex, False, True, True)
                End If
            Else
                'エラー状態の時は汎用フィールドの入力結果を破棄
                If ActiveControl Is uclShiwakeStackerEditor AndAlso uclShiwakeStackerEditor.IsError Then
                    ' The stacker editor's text is discarded only when that editor holds focus and
                    ' reports IsError.
                    uclShiwakeStackerEditor.Text = String.Empty
                End If
                Me.CloseInfoPanel()
                ' The dictionary panel replaces the stacker panel. Focus is called only if Select
                ' actually made uclShiwakeJisho the active control.
                Me.pnlShiwakeJisho.Visible = True
                Me.pnlShiwakeStacker.Visible = False
                Me.uclShiwakeJisho.Select()
                If Me.ActiveControl Is Me.uclShiwakeJisho Then
                    Me.uclShiwakeJisho.Focus()
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:辞書呼出が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF3キー(辞書登録)"
    ''' <summary>
    ''' SF3キー(辞書登録)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_SF3KeyDown() Handles Me.SF3KeyDown
        ' noReplace keeps the previous DataHolder so the Finally block can put it back whether
        ' OpenReplace returns or throws. If an exception comes before the swap, it stays Nothing
        ' and nothing is restored.
        Dim noReplace As Object = Nothing

        Try
            CloseShiwakeStackerGuide()

            'DBからデータの取得
            Me.holderShiwakeListZaimu2 = New Ms.UI.ZaiMsShiwakeListZaimu2Holder
            Dim zaiChoboDenpyo As New Fw.Data.CZaiTannitsuInfoData
            Me.holderShiwakeListZaimu2.TransitionKbn = True

            ' Filtering is done on a copy of the table, so setting RowFilter leaves the original
            ' table's DefaultView untouched.
            Dim tannitsuView As DataView = DirectCast(Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo, DataTable).Copy.DefaultView
            '月のしぼりこみを行う(削除仕訳の除外フィルターもここで反映)
            Dim filter As System.Text.StringBuilder = CreateFilter()
            ' CreateFilter's conditions are extended with the account. With a subsidiary selected
            ' (not -1), a row matches when either side carries both, e.g. account 5 with
            ' subsidiary 12 gives (Kari 5 and 12) OR (Kashi 5 and 12); otherwise the account on
            ' either side is enough.
            If Me.uclHojoCode.GetHojoNaibuID() <> -1 Then
                filter.Append(String.Format(" AND ((KariKamokuNaibuID = {0} AND KariHojoNaibuID = {1}) OR (KashiKamokuNaibuID = {0} AND KashiHojoNaibuID = {1}))", Me.uclKamokuCode.GetKamokuNaibuID, Me.uclHojoCode.GetHojoNaibuID))
            Else
                filter.Append(String.Format(" AND (KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0})", Me.uclKamokuCode.GetKamokuNaibuID))
            End If
            ' DeleteKbn = False is appended regardless of what CreateFilter already contains.
            filter.Append(" AND DeleteKbn = False")
            tannitsuView.RowFilter = filter.ToString

            ' ImportRow copies each filtered row into the new dataset, so the holder gets its own
            ' rows rather than the form's.
            For i As Integer = 0 To tannitsuView.Count - 1
                zaiChoboDenpyo.C_ZaiTannitsuInfo.ImportRow(tannitsuView(i).Row)
            Next

            '辞書登録用に設定
            Me.holderShiwakeListZaimu2.DispShiwakeDenpyo = zaiChoboDenpyo
            Me.holderShiwakeListZaimu2.IsModified = False 'フラグはFalseで初期化

            noReplace = Me.ShiwakeInputBaseDataHolder.DataHolder
            ' The holder is swapped in only for the OpenReplace call. ProtectGuideState runs
            ' before the form is replaced.
            Me.ShiwakeInputBaseDataHolder.DataHolder = Me.holderShiwakeListZaimu2

            Me.ProtectGuideState()
            FormController.Instance.OpenReplace("frmZaiMsShiwakeListZaimu2", Me, Me.ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:辞書登録が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            If Not noReplace Is Nothing Then
                Me.ShiwakeInputBaseDataHolder.DataHolder = noReplace
            End If

        End Try
    End Sub
#End Region

#Region "SF4キー"
    Private Sub frmZaiSwSuitochoInput_SF4KeyDown() Handles Me.SF4KeyDown
        Try
            If Not Me.uclBaseFunction.SF4Enabled Then
                Exit Sub
            End If
            Call ShowKinoListMenu()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF4:機能一覧メニューが押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF5キー"
    Private Sub frmZaiSwSuitochoInput_SF5KeyDown() Handles Me.SF5KeyDown
        Try
            If Not Me.uclBaseFunction.SF5Enabled Then
                Exit Sub
            End If

            ' The active control's fixed setting toggles between "1" and "0", and the SF5 label
            ' switches to match.
            If GetInputSettei(Me.ActiveControl).Equals("1") Then
                SetInputSettei(Me.ActiveControl, "0")
                '固定マークの解除
                SetFunction(FunctionType.SF5Key, SF5KeyDispFixCopy)

            Else
                'コントロールの固定を行う場合
                SetInputSettei(Me.ActiveControl, "1")

                '固定マークの設定
                SetFunction(FunctionType.SF5Key, SF5KeyDispRelease)

                '固定時は前値をコピーする
                isForwardTabMove = True
                ' Both forward-move flags are set True before the copy call. uclTekiyo uses
                ' ExecKoteiCopySkip, and every other control uses ExecKoteiCopy.
                isForwardTabMoveByEnter = True
                If Me.ActiveControl Is Me.uclTekiyo Then
                    ExecKoteiCopySkip(Me.ActiveControl)
                Else
                    ExecKoteiCopy(Me.ActiveControl)
                End If
            End If
            '固定区分の更新を有効
            IsUpdateInputSettei = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF5:固定コピーが押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF7キー"
    Private Sub frmZaiSwSuitochoInput_SF7KeyDown() Handles Me.SF7KeyDown
        Try
            If Not Me.uclBaseFunction.SF7Enabled Then
                Exit Sub
            End If

            'すでに案内モードの場合は処理を終了する
            If GetGuideDispKbn(Me.ActiveControl) Then
                Exit Sub
            End If

            Me.GuideOpensOnce()

            'アクティブコントロールの案内区分を設定する
            SetGuideDispKbn(Me.ActiveControl, False)

            '再描画
            '※全体のデータを再描画
            ReBindShiwakeDenpyo(True)

            'ファンクション表示を初期化する
            SetFunction(FunctionType.F2Key, "")
            ' F2 and F3 are cleared for every control; SF9 only when the active control is the
            ' Tekiyo editor.
            SetFunction(FunctionType.F3Key, "")

            If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
                SetFunction(FunctionType.SF9Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:案内表示を実行する時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF8キー(挿入)"
    ''' <summary>
    ''' SF8キー(挿入)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_SF8KeyDown() Handles Me.SF8KeyDown
        ' Unlike most keys, this handler does not check SF8Enabled. It redisplays the current
        ' index with the second argument True and then focuses the first input control.
        Try

            '仕訳行挿入処理
            Me.ShowInputAreaByIndex(CurrentDenpyoIndex, True, True, False)

            SelectFirstInputControl()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF8:挿入が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF9キー 摘要名称を一行進める"
    Private Sub frmZaiSwSuitochoInput_SF9KeyDown() Handles Me.SF9KeyDown
        Try
            If Not Me.uclBaseFunction.SF9Enabled Then
                Exit Sub
            End If

            '一時的にガイド中の場合は、案内区分をFalseに
            Dim flg As Boolean = True
            ' flg remembers the original guide flag so it can be put back after DrawNextGuide. For
            ' example, False is switched to True, the next line is drawn, and the flag is set back
            ' to False.
            If GetGuideDispKbn(Me.ActiveControl) = False Then
                flg = False
                SetGuideDispKbn(Me.ActiveControl, True)
            End If

            '摘要を一行進める
            Me.uclTekiyo.DrawNextGuide()

            '案内状態に戻す
            SetGuideDispKbn(Me.ActiveControl, flg)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF9:摘要切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF10キー"
    Private Sub frmZaiSwSuitochoInput_SF10KeyDown() Handles Me.SF10KeyDown
        Try
            If Not Me.uclBaseFunction.SF10Enabled Then
                Exit Sub
            End If

            ' Flips ZeiGakuShiwakeAutoKbn on the first basic-info row held in memory and marks it
            ' for update; SetSF10LabelVisible then refreshes the label.
            Me.BasicInfoData.M_ZaiBasicInfo(0).ZeiGakuShiwakeAutoKbn = _
                Not Me.BasicInfoData.M_ZaiBasicInfo(0).ZeiGakuShiwakeAutoKbn
            '税額自動発生区分の更新を有効に
            IsUpdateZeigakuShiwakeAutoKbn = True

            SetSF10LabelVisible()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF10:税額自動発生区分が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF12キー"
    ''' <summary>
    ''' SF12キー(全終了)押下時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            If Not Me.uclBaseFunction.SF12Enabled Then
                Exit Sub
            End If

            ' Once SF12 is enabled, FormController.Instance.AllClose handles the close with no
            ' confirmation asked here.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region
End Class
#End Region
