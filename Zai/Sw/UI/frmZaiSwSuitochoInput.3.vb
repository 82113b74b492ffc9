' This partial form class wires the menu bar and screen events of an input screen to the shared
' routines it inherits from frmZaiSwShiwakeInputBase. Each menu handler closes the stacker guide,
' fills a holder field where one is used, and calls FormController.Instance.OpenReplace to hand
' this form over to another screen; the two style handlers call CommonShiwakeInputChangeStyle
' instead. The slip list (dgdShiwakeDenpyo) and its scroll bar (vsbDenpyoIchiran) share state: the
' Redraw flag is a guard for ValueChanged, isItemHelpMode is set on hover and leave and read on
' CellClick, and KeepHighlighted is cleared by CellClick and set again by MouseDown. The month
' selector passes beforeKiKbn from SelectedIndexChanged to MouseUp. uclKamokuCode follows a
' Validating then Validated order that is keyed on its Modified flag.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.Query
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "コントロール"

#End Region

#Region "変数宣言"

#End Region

#Region "メニューバー"
    ''' <summary>
    ''' 勘定科目入力メニューアイテムをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuMsKanjoKamokuInputItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuMsKanjoKamokuInputItemClick
        ' Every handler in this file wraps its body in Try and reports failures through
        ' UIUtil.ShowErrorMessage with an OK button and error icon, so an exception does not
        ' escape the event.
        Try
            'カーソルのある位置からガイドを開いていた場合、ガイドの表示位置を更新する
            UpdateKamokuGuideDispKbn()
            '摘要スタッカーを閉じる
            CloseShiwakeStackerGuide()

            'メニューを閉じると画面の基になっているDBが更新されているので、
            '戻った時に再表示されるようにしておく
            m_holderKamokuInput = New ZaiMsKanjoInputHolder
            ' A fresh holder is created on every click, so a result left in the field from an
            ' earlier visit to the account screen cannot be read as this visit's result.
            m_holderKamokuInput.HasUpdateData = False

            ' The holder is a reference object kept in m_holderKamokuInput, so whatever the opened
            ' screen writes into it stays reachable through that field after this call.
            FormController.Instance.OpenReplace("frmZaiMsKanjoKamokuInput", Me, m_holderKamokuInput)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「勘定科目」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 補助科目入力メニューアイテムをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuMsHojoKamokuInputItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuMsHojoKamokuInputItemClick
        Try
            '摘要スタッカーを閉じる
            CloseShiwakeStackerGuide()

            'メニューを閉じると画面の基になっているDBが更新されているので、
            '戻った時に再表示されるようにしておく
            m_holderHojoInput = New ZaiMsHojoInputHolder
            ' HasUpdateData starts False on the new holder, so only the opened screen can turn it
            ' on.
            m_holderHojoInput.HasUpdateData = False

            ' KamokuNaibuID is filled only when focus is on one of the two sub-account code
            ' controls. For example, with focus in an amount field neither branch matches, and the
            ' holder keeps its default ID.
            If Me.ActiveControl Is uclHojoCode Then
                '補助科目入力の場合、フォーカスのある位置の勘定科目を取得する
                m_holderHojoInput.KamokuNaibuID = uclKamokuCode.GetKamokuNaibuID()

            ElseIf Me.ActiveControl Is uclAitekataHojoCode Then
                '相手方補助科目入力の場合、フォーカスのある位置の勘定科目を取得する
                m_holderHojoInput.KamokuNaibuID = uclAitekataKamokuCode.GetKamokuNaibuID()

            End If

            FormController.Instance.OpenReplace("frmZaiMsHojoKamokuInput", Me, m_holderHojoInput)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「補助科目」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 摘要入力メニューアイテムをクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuMsTekiyoInputItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuMsTekiyoInputItemClick
        Try
            ' The guide user counts are refreshed only in main input mode, but the stacker guide
            ' is closed and the tekiyo screen is opened in both modes.
            If MainInputKbn Then
                ' メイン入力であれば、連想摘要ガイドとキー摘要ガイド表示用ユーザー件数を更新する
                UpdateRensoTekiyoGuideUserCount()
                UpdateKeyTekiyoGuideUserCount()
            End If
            CloseShiwakeStackerGuide()
            ' This holder gets no HasUpdateData assignment here, unlike the account and
            ' sub-account holders above.
            m_holderTekiyoInput = New ZaiMsTekiyoInputHolder
            FormController.Instance.OpenReplace("frmZaiMsTekiyoInput", Me, m_holderTekiyoInput)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「摘要」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 消費税課税区分ソート設定メニューアイテムをクリック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuMsKazeiKubunSortSetteiItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuMsKazeiKubunSortSetteiItemClick
        Try
            '摘要スタッカーを閉じる
            CloseShiwakeStackerGuide()

            '消費税課税区分ソート設定画面を開く
            FormController.Instance.OpenReplace("frmZaiMsKazeiKubunSortSettei", Me, Nothing)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「消費税課税区分ガイド表示位置」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 確認マーク入力メニューアイテムをクリック
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuMsKakuninMarkInputItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuMsKakuninMarkInputItemClick
        ' Before the confirmation-mark screen replaces this form, the current uclKakuninMark index
        ' is stored in befKakuninMark. This keeps the selection from before the visit available to
        ' other code.
        Try
            '摘要スタッカーを閉じる
            CloseShiwakeStackerGuide()

            ' 変更前の保持
            befKakuninMark = uclKakuninMark.SelectedIndex

            ' 確認マーク登録画面を開く
            FormController.Instance.OpenReplace("frmZaiMsKakuninMarkInput", Me, Nothing)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「確認マーク」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 単一伝票入力(財務Ⅱ形式)クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuSwZaimu2InputItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuSwZaimu2InputItemClick
        Try
            ' The two style handlers differ only in the InputChangeStyle value. The False argument
            ' and jigyoNendoData are passed the same way by both.
            CommonShiwakeInputChangeStyle( _
                InputChangeStyle.frmZaiSwZaimu2Input, _
                False, _
                jigyoNendoData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「単一伝票入力（財務Ⅱ形式）」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 複合伝票入力(振替伝票形式)クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuSwFukugoInputItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuSwFukugoInputItemClick
        Try
            ' Same call as the single-slip handler, with the compound (transfer slip) style as the
            ' target.
            CommonShiwakeInputChangeStyle( _
                InputChangeStyle.frmZaiSwFurikaeDenpyoInput, _
                False, _
                jigyoNendoData)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「複合伝票入力（振替伝票形式）」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 入力項目選択クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuInputItemSelectItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuInputItemSelectItemClick
        Try
            '摘要スタッカーを閉じる
            CloseShiwakeStackerGuide()

            ' A new settings holder is built on each click so that an earlier visit's holder is
            ' not reused.
            m_holderInputSettei = New ZaiSwZaimu2InputSetteiHolder
            ' The current InputSetteiData object is given to the settings screen through the
            ' holder instead of a copy being built here.
            m_holderInputSettei.ZaiInputSettei = InputSetteiData

            '入力設定画面を開く
            FormController.Instance.OpenReplace("frmZaiSwSuitochoInputSettei", Me, m_holderInputSettei)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「入力項目選択」クリック時に例外が発生しました", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 機能選択クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_mnuSwKinoSelectItemClick( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles Me.mnuSwKinoSelectItemClick
        Try
            '摘要スタッカーを閉じる
            CloseShiwakeStackerGuide()

            '機能選択に渡す値を退避（メニューから戻ってくるときにDB値と変わっているため）
            befShiwaRowKbn = BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn
            ' Both values come from row 0 of M_ZaiBasicInfo. If that table had no rows, this read
            ' would throw and end in the Catch below before the screen opens.
            befShiwakeSortNumber = BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber

            '機能選択に必要な情報を渡す
            m_holderKinoSelect = New ZaiSwKinoSelectHolder

            ' The holder carries the form's own KomonsakiInfoData, BasicInfoData and
            ' ZandakaPopupData objects together with FormExpansionType. InputWindowKbn is set to
            ' the fixed value 1 here.
            m_holderKinoSelect.InputWindowKbn = 1
            m_holderKinoSelect.CmmKomonsakiInfo = KomonsakiInfoData
            m_holderKinoSelect.ZaiBasicInfo = BasicInfoData
            m_holderKinoSelect.ZandakaPopupData = ZandakaPopupData
            '初期化時に値を入れておかないとホルダーの挙動でエラーになる
            m_holderKinoSelect.HasUpdateData = False
            ' HasUpdateData is set before this line, as the comment above requires, so the holder
            ' is fully initialised before OpenReplace.
            m_holderKinoSelect.FormExpansionType = FormExpansionType

            '機能選択画面を開く
            FormController.Instance.OpenReplace("frmZaiSwKinoSelect", Me, m_holderKinoSelect)
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "メニューバー「機能選択」クリック時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "イベントハンドル"

    ''' <summary>
    ''' スプリッターを動かした時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub splBaseImplantGuide_SplitterMoved( _
    ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.SplitterEventArgs) _
    Handles splBaseImplantGuide.SplitterMoved

        ' While Redraw is False, vsbDenpyoIchiran_ValueChanged returns at once. As a result, a
        ' scroll-bar change raised during ReBindShiwakeDenpyo(True) does not start a second
        ' rebind.
        Try

            ' 伝票一覧の再描画を止める
            Me.dgdShiwakeDenpyo.Redraw = False

            '開いているインプラントガイドモードの行まで選択して終了する
            ReBindShiwakeDenpyo(True)

            '伝票一覧の再描画を再開
            Me.dgdShiwakeDenpyo.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                       "スプリッターを動かした時に例外が発生しました。", _
                       ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧スクロール時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub vsbDenpyoIchiran_ValueChanged( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles vsbDenpyoIchiran.ValueChanged

        ' The guards run in order: design mode, list resize in progress, then list redraw
        ' suspended. Any one of them skips the whole refresh, including the focus move and the
        ' function-key setup.
        Try

            'デザインモードで起動された場合は処理しない
            If DesignMode Then
                Return
            End If
            '仕訳伝票一覧のリサイズ中は処理を抜ける
            If m_mRowSheetSizeChanged Then
                Return
            End If

            ' 仕訳伝票一覧の再描画中はスクロールバーの移動を無視する
            If Not Me.dgdShiwakeDenpyo.Redraw Then
                ' This is the check that lets the splitter and resize handlers turn Redraw off and
                ' rebind without this handler running again.
                Return
            End If

            ' When isAddAffirmation is True, the focus move and InitJishoInyo are skipped for this
            ' one change only.
            If Not isAddAffirmation Then

                '勘定科目にフォーカスがあった時にスライダーがスクロールされた場合、
                'フォーカスを消費税課税区分か金額に移す
                If Me.ActiveControl IsNot Nothing Then

                    ' The check compares exact types with Is on GetType, so a class derived from
                    ' either guide type does not match and keeps its focus.
                    If (Me.ActiveControl.GetType() Is GetType(ZaiFwImplantGuideTannitsuJisho)) OrElse _
                        (Me.ActiveControl.GetType() Is GetType(ZaiFwImplantGuideShiwakeStacker)) Then

                        'フォーカスを消費税課税区分か金額に移す
                        SelectFirstInputControl()
                    End If
                End If

                '時の仮受仮払の文字表示
                InitJishoInyo()
            End If
            ' Clearing the flag here makes it a one-shot setting. The call below passes the scroll
            ' value plus one, so a bar value of 0 shows input area index 1.
            isAddAffirmation = False

            '内部的に現在のアクティブインデックスを再設定し、入力エリアを最新化する
            ShowInputAreaByIndex( _
                CType(sender, Framework.UI.JalnorexScrollBar).Value + 1, _
                False, _
                True, _
                False)

            ' 仕訳伝票一覧へ時読込を行なう
            ReBindShiwakeDenpyo(False)

            'ファンクション設定
            SetFunctionSF5Key(sender)

            ' This runs after SetFunctionSF5Key, so when focus is in the tekiyo text editor, SF9
            ' ends up with blank text.
            If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
                SetFunction(FunctionType.SF9Key, "")
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                        "仕訳伝票一覧スクロール時に例外が発生しました。", _
                        ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧のスクロールバー変更時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub vsbDenpyoIchiran_Scroll( _
    ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.ScrollEventArgs) _
    Handles vsbDenpyoIchiran.Scroll

        Try

            ' The visible row count is read once and used as the page size for both directions
            ' below.
            Dim rowCount As Integer = GetDispRowCount()

            'LargeDecrementの場合スクロールバーを上方向に行数分(仕訳伝票一覧の表示行数分)移動
            If e.Type = ScrollEventType.LargeDecrement Then

                ' For a page-up, a value that would fall below Minimum is clamped. For example,
                ' with Value 5, 20 rows and Minimum 0, the result 5-20 = -15 is below 0, so
                ' NewValue becomes 0. With Value 30 it becomes 10.
                Dim scrollBar As JalnorexScrollBar = CType(sender, JalnorexScrollBar)

                'スクロールバーの現在の値 - 行数 < スクロールバーの最小値 の場合
                If scrollBar.Value - rowCount < scrollBar.Minimum Then

                    'スクロールバーの値が最小値以下にはならないようにする
                    e.NewValue = scrollBar.Minimum

                Else

                    'スクロールバーをスクロール
                    e.NewValue = scrollBar.Value - rowCount

                End If

            ElseIf e.Type = ScrollEventType.LargeIncrement Then

                ' For a page-down, a value that would pass Maximum is clamped. For example, with
                ' Value 90, 20 rows and Maximum 100, 110 is too large, so NewValue becomes 100.
                ' Small steps and thumb drags fall through both branches unchanged.
                Dim scrollBar As JalnorexScrollBar = CType(sender, JalnorexScrollBar)

                'スクロールバーの現在の値 + 行数 > スクロールバーの最大値 の場合
                If scrollBar.Value + rowCount > scrollBar.Maximum Then

                    'スクロールバーの値が最大値以上にはならないようにする
                    e.NewValue = scrollBar.Maximum

                Else

                    'スクロールバーをスクロール
                    e.NewValue = scrollBar.Value + rowCount

                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                       "仕訳伝票一覧のスクロールバー変更時の処理で例外が発生しました。", _
                       ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧をクリックした時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_CellClick( _
    ByVal sender As System.Object, _
    ByVal e As GrapeCity.Win.ElTabelle.MClickEventArgs) _
    Handles dgdShiwakeDenpyo.CellClick

        Try

            '処理しない時
            If isItemHelpMode Then
                ' isItemHelpMode is set only on hover and cleared on leave, so this check sees the
                ' help state as it was when the pointer last hovered over the list.
                Return
            End If
            ' 複数の行が選択されており、一部が非表示の状態でShiftキーによる選択状態の変更が行われた場合
            ' 変更された範囲に非表示の行が含まれていても、選択された行の先頭がスクロールされる心配はない
            ' ※非表示の行を開かせない事を優先する
            If (ModifierKeys And Keys.Shift) = Keys.Shift OrElse (ModifierKeys And Keys.Control) = Keys.Control Then
                ' Clicks with Shift or Ctrl held only change the selection. They do not scroll the
                ' list, and they leave focus where it was.
                Return
            End If

            ' The bar value minus the rows below the clicked row gives the target. For example,
            ' Value 50, 20 visible rows and MRow 5 give 50-(20-5) = 35. Value 10, 20 rows and MRow
            ' 3 give -7.
            Dim scrollCount As Integer = vsbDenpyoIchiran.Value - (GetDispRowCount() _
                                         - dgdShiwakeDenpyo.ActivePosition.MRow)

            ' A negative result means the click is past the available slips, so the highlight is
            ' dropped instead of scrolling. Focus moves to the first input control in both cases.
            If 0 <= scrollCount Then
                ' ScrollDenpyo receives the computed value; in the example above that is 35.
                ScrollDenpyo(scrollCount)
            Else
                ' クリックした行が仕訳伝票一覧を超える場合、選択を解除する
                dgdShiwakeDenpyo.KeepHighlighted = False
            End If

            'フォーカスを消費税課税区分か金額に移す
            SelectFirstInputControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                                "仕訳伝票一覧をクリックした時に例外が発生しました。", _
                                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧をクリックした時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_MouseDown( _
    ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles dgdShiwakeDenpyo.MouseDown
        ' CellClick turns KeepHighlighted off when the clicked row lies beyond the list. This
        ' handler sets it back on at the next mouse press, so the work below runs once per such
        ' reset.
        Try

            ' 伝票一覧の行が常に選択表示されるようにするための対応
            If Not dgdShiwakeDenpyo.KeepHighlighted Then

                '伝票一覧の表示モードを設定する
                Me.dgdShiwakeDenpyo.ViewMode = CType(3, GrapeCity.Win.ElTabelle.MViewMode)

                '伝票一覧の再描画を止める
                Me.dgdShiwakeDenpyo.Redraw = False

                Dim targetRange As GrapeCity.Win.ElTabelle.MRange = New GrapeCity.Win.ElTabelle.MRange()
                ' The active position moves only when the press lands in the cell area. A press on
                ' a header or any other area leaves the current position as it is.
                If Me.dgdShiwakeDenpyo.HitTest(e.Location, targetRange) = GrapeCity.Win.ElTabelle.SheetArea.Cells Then

                    Me.dgdShiwakeDenpyo.ActivePosition = targetRange.TopLeftPosition
                End If

                ' KeepHighlighted is set True even when the hit test missed the cells, so later
                ' presses skip this block until something clears it again.
                dgdShiwakeDenpyo.KeepHighlighted = True

                '伝票一覧の再描画を再開
                Me.dgdShiwakeDenpyo.Redraw = True
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "仕訳伝票一覧をクリックした時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 仕訳伝票一覧にマウスが当たった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_MouseHover( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles dgdShiwakeDenpyo.MouseHover
        Try

            ' The flag copies HelpController.Instance.IsItemHelp at the moment of hovering. A
            ' help-mode change made while the pointer stays on the list is picked up only at the
            ' next hover.
            If HelpController.Instance.IsItemHelp Then
                isItemHelpMode = True
            Else
                isItemHelpMode = False
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "仕訳伝票一覧にマウスが当たった時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳伝票一覧からマウスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdShiwakeDenpyo_MouseLeave( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles dgdShiwakeDenpyo.MouseLeave
        Try

            ' Leaving the list always turns the flag off, so a click that follows re-entry depends
            ' on a fresh hover.
            isItemHelpMode = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "仕訳伝票一覧からマウスが外れる時に例外が発生しました。", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
    ''' <summary>
    ''' 仕訳伝票一覧スクロール時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_MouseWheel( _
    ByVal sender As System.Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Me.MouseWheel
        Try

            '最前面に来ている時に処理(子画面も含む)
            If ActiveForm IsNot Me Then
                ' ActiveForm is the shared Form property, so the wheel is ignored whenever any
                ' other form, including a child dialog, is active.
                Return
            End If

            '自由インプラントガイドが開かれている時に一覧のスクロール処理が行われるのではなく
            '自由インプラントガイドのページスクロール処理が行われるように修正（Zaiproject no.3045）
            If Me.pnlImage.Visible = True Then
                ' When the image panel is visible and under the pointer, the handler returns, so
                ' the wheel scrolls the panel and not the slip list.
                If UIUtil.IsMouseOnControl(Me.pnlImage) Then
                    Return
                End If
            End If

            ' 「VerR07」のライセンスがない場合は処理しない
            If Not Me.IsOptionLicence("VerR07") Then
                ' Without the VerR07 option licence, the handler does nothing: neither the list
                ' nor an implant guide is scrolled by the wheel.
                Return
            End If

            ' Over the slip list, only Ctrl together with the wheel scrolls it. Over anything
            ' else, the wheel may page the current implant guide instead.
            If UIUtil.IsMouseOnControl(dgdShiwakeDenpyo) Then      ' 仕訳伝票一覧にマウスがある場合

                ' マウスホイールで一覧をスクロールする処理は、仕訳伝票一覧に入るかどうかに関係なく
                ' [CTRL]キーが押されていない場合、一覧をスクロールする動作は行わない
                ' 自由インプラントガイドの処理はWindowsの標準処理が最適と考えられるため

                ' ※[CTRL]+マウスホイール回転で仕訳伝票一覧に入らない値でスクロールになる

                ' ※	[CTRL]+矢印キーで仕訳伝票一覧に入るようになった

                ' ※	課題no.2969の対応で、画面サイズ応じて一覧の行数が変わるようになった
                If (Control.ModifierKeys And Keys.Control) <> Keys.Control Then

                    Return
                End If

                ' 1画面スクロール分の行数を算出
                Dim scrollLines As Integer

                ' [CTRL]キーが押されている場合
                '[CTRL]＋矢印キーと同じスクロール量

                ' ※ズーム表示時に例外落ちしていた問題の修正
                scrollLines = SystemInformation.MouseWheelScrollLines

                ' MouseWheelScrollLines can be 0, or -1 when the system is set to scroll a page at
                ' a time. The visible span is used then, for example BottomRight.MRow 29 minus
                ' TopLeft.MRow 10 gives 19.
                If scrollLines < 1 Then
                    scrollLines = dgdShiwakeDenpyo.BottomRight.MRow - dgdShiwakeDenpyo.TopLeft.MRow

                    ' A list showing a single row gives a span of 0, so the step is forced to at
                    ' least 1.
                    If scrollLines < 1 Then
                        scrollLines = 1
                    End If
                End If

                ' Only the sign of Delta is used, so an event carrying several notches moves by
                ' the same scrollLines as a single notch.
                If e.Delta > 0 Then       ' 上に回転の場合(画面は下にスクロールする)

                    ' The bar is clamped at Minimum. For example, Value 2 with a step of 3 sets
                    ' Value to Minimum instead of -1.
                    If vsbDenpyoIchiran.Value - scrollLines < vsbDenpyoIchiran.Minimum Then
                        vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Minimum

                    Else
                        vsbDenpyoIchiran.Value = _
                        vsbDenpyoIchiran.Value - scrollLines

                    End If

                Else              ' 下に回転の場合(画面は上にスクロールする)

                    ' The bar is clamped at Maximum. For example, Value 98 with a step of 3 and
                    ' Maximum 100 sets 100.
                    If vsbDenpyoIchiran.Value + scrollLines > vsbDenpyoIchiran.Maximum Then
                        vsbDenpyoIchiran.Value = vsbDenpyoIchiran.Maximum

                    Else
                        vsbDenpyoIchiran.Value = _
                        vsbDenpyoIchiran.Value + scrollLines

                    End If

                End If

                ' Value is assigned directly, so the clamping is done in this handler rather than
                ' in vsbDenpyoIchiran_Scroll. A Ctrl+wheel step uses scrollLines, not the page
                ' size from GetDispRowCount.
                vsbDenpyoIchiran.Refresh()

            Else
                ' ※マウスホイールの位置がインプラントガイドとの境界部である場合にGurdラインでScrollが掛かっていた問題の対応
                If CurrentImplantGuide IsNot Nothing Then

                    ' Guide paging happens only when the pointer is inside CurrentImplantGuide
                    ' itself, not on its border with the list.
                    If UIUtil.IsMouseOnControl(CurrentImplantGuide) Then

                        If e.Delta > 0 Then       ' 上に回転の場合(画面は下にスライドする)
                            ' The first PageScroll argument changes with the wheel direction,
                            ' False for an upward turn and True for a downward one. The second
                            ' argument is True in both cases.
                            CurrentImplantGuide.PageScroll(False, True)
                        Else              ' 下に回転の場合(画面は上にスライドする)

                            CurrentImplantGuide.PageScroll(True, True)
                        End If
                    End If
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                        "仕訳伝票一覧スクロール時に例外が発生しました。", _
                        ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面のサイズが変更された時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwSuitochoInput_SizeChanged( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles Me.SizeChanged

        ' The resize handler brackets ReBindShiwakeDenpyo(True) with Redraw off and on, just as
        ' the splitter handler does, so ValueChanged stays idle during the rebind.
        Try

            'フォームが破棄中はサイズ変更した時の処理を行わない
            If Me.Disposing Then
                ' Nothing is rebound while the form is being disposed.
                Exit Sub
            End If

            ' 仕訳伝票一覧の再描画を止める
            Me.dgdShiwakeDenpyo.Redraw = False

            '開いているインプラントガイドモードの行まで選択して終了する
            ReBindShiwakeDenpyo(True)

            '伝票一覧の再描画を再開
            Me.dgdShiwakeDenpyo.Redraw = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                       "画面のサイズが変更された時に例外が発生しました。", _
                       ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 月次区分切り替えコンボボックス値が変わった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GetsujiSelector1_SelectedIndexChanged( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles GetsujiSelector1.SelectedIndexChanged

        Try

            ' beforeKiKbn is captured only when the yearly item is picked.
            ' GetsujiSelector1_MouseUp compares that saved value with KiKbn afterwards.
            If GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringNenji) Then
                '処理対象月次プロパティは月次なのか進月なのかわからないので、
                '非表示コンボボックスの内容を年次に変える（Zaiproject no.1658 ２〜５年分参照修正）
                '現在の値を変更する前に保持
                beforeKiKbn = KiKbn
            End If

            ' The form is refreshed on every selection change, whichever item was picked.
            RefreshForm()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                        "月次区分切替時に例外が発生しました。", _
                        ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 処理対象月次切り替えコンボボックス値が変わった時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub GetsujiSelector1_MouseUp( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles GetsujiSelector1.MouseUp

        ' WriteDB(False) runs only on a switch from yearly to the Gessho period type. beforeKiKbn
        ' is then overwritten, so the same switch does not write twice.
        Try

            '起歴期区分が年次から月次に変更の時
            If beforeKiKbn = ZaiFwConst.KiKbn.Nenji AndAlso KiKbn = ZaiFwConst.KiKbn.Gessho Then
                '摘要データ(M_ZaiShiwake)を自動的に更新する
                WriteDB(False)
            End If

            '起歴期区分を退避
            beforeKiKbn = KiKbn

            ' ValidDate is set from the selector on every mouse-up. A result of 1 January 1900
            ' skips both checks and goes straight to RefreshForm.
            ValidDate = GetGetsujiSelectorToDate()
            If ValidDate.Equals(New Date(1900, 1, 1)) Then
                'ここでは何もしない

            Else
                '勘定科目にエラーがあればここでは抜ける
                If uclKamokuCode.IsError Then
                    ' An account code in error, or the check below returning True, ends the
                    ' handler without calling RefreshForm.
                    Return
                End If

                'プロジェクト未精子科目区分が「直に帰属」か「備考対応」
                If CheckProjectMiseikojiKamoku() = True Then
                    Return
                End If

            End If

            ' フォームリフレッシュ
            RefreshForm()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                        "処理対象月次切替時に例外が発生しました。", _
                        ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 帳簿科目にフォーカスする時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Enter( _
    ByVal sender As Object, _
    ByVal e As EventArgs) Handles uclKamokuCode.Enter

        ' The flag is cleared on every entry, including an entry by mouse click.
        Try

            '帳簿科目がクリックされた場合もEnterイベントが実行されるが、
            'ガイドを保護する必要はないので
            '科目が変更するフラグをセットを解除
            isChangeChoboKamoku = False

            ' The guide area is switched before the account guide is shown, so DisplayGuide works
            ' on the updated area.
            ChangeImplantGuideArea(True)

            ' 勘定科目ガイドの表示区分がFalseの場合はガイドを表示する。
            If BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideDispKbn = False Then
                ' The account guide opens on entry only when KanjoGuideDispKbn is False.
                ' StackerBeforeImplantGuide is cleared only in that same case.
                DisplayGuide(ZaiFwConst.ImplantGuideNumber.Kanjo, uclKamokuCode, True)
                StackerBeforeImplantGuide = Nothing
            End If

            'ファンクション設定
            SetFunction(FunctionType.F2Key, "")
            ' F2 and F3 are given blank text, and F6 is cleared entirely, each time the account
            ' code gains focus.
            SetFunction(FunctionType.F3Key, "")
            ClearFunction(FunctionType.F6Key)

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿科目にフォーカスする時に例外が発生しました", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 帳簿科目を検証する時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Validating( _
    ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs) Handles uclKamokuCode.Validating

        Try

            ' Validating and Validated both key on Modified, and Validated resets it. This handler
            ' must therefore see the flag before Validated clears it.
            If Not uclKamokuCode.Modified Then
                Return
            End If

            ' An emptied code is accepted without an error mark, and focus is allowed to leave.
            If uclKamokuCode.Text.Equals(String.Empty) Then
                '科目コードがクリアされた時は検証を行わない
                Return
            End If

            ' 帳簿科目チェック
            Dim kamokuNaibuID As Integer = uclKamokuCode.GetKamokuNaibuID()
            ' Zaiproject no.2153 2012/04/10 UPDATE BEGIN
            '「処理対象月次」による帳簿科目チェック
            If -1 = kamokuNaibuID OrElse Not Me.ValidChoboKamoku() Then
                ' Zaiproject no.2153 2012/04/10 UPDATE END
                ' エラーの場合
                uclKamokuCode.SetError()
                '科目コードに変更があればエラーメッセージ表示文字をセットする
                ReserveShowMessage("Zai_Err_KamokuCode", uclKamokuCode)
                ' An ID of -1, or a code that fails ValidChoboKamoku, marks the control, queues
                ' the message and selects the text.
                uclKamokuCode.SelectAll()
                ' Cancelling keeps focus in the control, so Validated does not run. Modified stays
                ' True and the code is checked again on the next attempt to leave.
                e.Cancel = True
                Return
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿科目を検証する時に例外が発生しました", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 帳簿科目を検証した後の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclKamokuCode_Validated( _
    ByVal sender As Object, _
    ByVal e As EventArgs) Handles uclKamokuCode.Validated

        Try

            ' Modified is False here whenever the code was not edited, or after an earlier pass
            ' has already handled it.
            If Not uclKamokuCode.Modified Then
                Return
            End If

            ' The flag is reset first, so the steps below run once per edit, even when the check
            ' below returns early.
            uclKamokuCode.Modified = False

            'インプラントガイドのリンクにふくまれるコントロールを更新
            RefleshLinkByChoboKamoku()

            '精子科目区分によっては処理を抜ける
            If CheckProjectMiseikojiKamoku() = True Then
                ' This return skips ChangeChoboKamoku and ReSetKingakuLabel. The link refresh
                ' above and the Modified reset have already been applied.
                Exit Sub
            End If

            ' ChangeChoboKamoku runs before ReSetKingakuLabel, so the amount labels are rebuilt
            ' after the account change.
            ChangeChoboKamoku()

            '件数単価の表示切替
            '画面上の金額項目の表示を更新する
            ReSetKingakuLabel()

        Catch ex As Exception
            UIUtil.ShowErrorMessage( _
                "帳簿科目を検証した後で例外が発生しました", _
                ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

#End Region

End Class
