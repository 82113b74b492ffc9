' Handles copying, deleting and restoring selected journal entries shown in the entry grid, and
' sets up menus and the grid when the form is first shown or refreshed. Every handler exits at
' once when JishoInyoKbn is True. The copy and delete handlers turn a grid row into a position in
' ShiwakeDataView from the vertical scrollbar value and the displayed row count, so InitForm must
' assign that view before they run. Grid redraw is switched off around bulk changes and rebinding,
' then switched back on.
Imports System.Collections.Generic
Imports System.Drawing
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase

#Region " Fields "

#End Region

#Region " Methods "

    ''' <summary>
    ''' 仕訳コピーイベントの実装
    ''' </summary>
    ''' <param name="isShiwakeListSelect">一覧が選択されているか</param>
    Private Sub frmZaiSwZaimu2Input_ShiwakeStackerDuplicateEvent(ByVal isShiwakeListSelect As Boolean) Handles Me.ShiwakeStackerDuplicateEvent

        ' Entries to copy come from one of two places: the grid's multi-row selection when the
        ' list menu raised the event, or the entry open in the input area otherwise.
        Try

            '自動仕訳の場合は処理しない
            If Me.JishoInyoKbn = True Then
                Exit Sub
            End If

            'データ格納リスト
            Dim datalist As New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            'シリアルデータリスト
            Dim sirializedDatalist As New List(Of Integer)
            ' A list whose selection is empty exits without a message, while an empty result from
            ' the input-area path reaches the "not selected" message further down.
            If isShiwakeListSelect = True Then
                '一覧選択メニューから押された場合

                '複数行選択
                Dim selections() As MRange = DirectCast(dgdShiwakeDenpyo, MultiRowSheet).GetSelectionRanges()

                '選択されていない場合は処理しない
                If selections.Length = 0 Then
                    Exit Sub
                End If

                For Each selection As MRange In selections

                    ' The grid shows the newest entries at its bottom, so each row maps back from
                    ' the scrollbar value. With value 20 and 10 displayed rows, row 3 maps to 20 -
                    ' (10 - 3) = 13. A negative index is a blank row above the first entry and is
                    ' skipped.
                    For rowIndex As Integer = selection.TopMRow To selection.BottomMRow

                        '実際に表示されている仕訳のインデックスを取得
                        Dim dataIndex As Integer = vsbDenpyoIchiran.Value - (GetDispRowCount() - rowIndex)

                        'データが存在するか？
                        If dataIndex >= 0 Then

                            '仕訳情報取得
                            Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = _
                                    DirectCast(Me.ShiwakeDataView.Item(dataIndex).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

                            ' Selection ranges can overlap, so the serial number list keeps each
                            ' entry from being added twice. It is also the list later handed to
                            ' the guide.
                            If (sirializedDatalist.Contains(row.SerialNumber) = False) Then
                                'すでに追加対象として登録されているデータか確認する
                                '追加対象のデータでない場合、データを追加する
                                datalist.Add(row)
                                sirializedDatalist.Add(row.SerialNumber)
                            End If
                        End If
                    Next

                Next
            Else

                '仕訳入力中からコピーを押された場合

                'カーソルが仕訳を選択していて、削除・異動済みでない場合
                If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Disabled = False AndAlso _
                            Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add = False AndAlso _
                            Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Insert = False AndAlso _
                            Me.CurrentShiwakeDenpyo Is Nothing = False Then
                    ' The open entry is copied only when the input area is not Disabled, Add or
                    ' Insert and CurrentShiwakeDenpyo is set, so a new entry being typed is never
                    ' stacked.
                    datalist.Add(Me.CurrentShiwakeDenpyo)
                    sirializedDatalist.Add(Me.CurrentShiwakeDenpyo.SerialNumber)
                End If

            End If

            '選択データが存在する場合
            If datalist.Count <> 0 Then

                ' A True result from the stacker ends the handler here, with no guide, rebind or
                ' message. Only a False result continues.
                If Fw.UI.ZaiFwUIUtil.ShiwakeStaker.SetStackShiwake(Me.UserContext, datalist) = True Then
                    Exit Sub
                End If

                '登録に成功したらフォーカスを移動
                If isShiwakeListSelect = True Then
                    SelectFirstInputControl()

                    ' The guide, the entry index and the control name are remembered here,
                    ' apparently so they can be restored when the user comes back from the
                    ' stacker. The guide is overwritten only when the current guide is not a
                    ' stacker guide or is not an instant display, so an earlier remembered guide
                    ' survives a repeated copy.
                    If GetGuideDispKbn(ActiveControl) = True Then
                        '起動元から戻った時、ガイドなしにするかどうかの判断要素を取得
                        If TypeOf MyBase.CurrentImplantGuide Is Fw.UI.ZaiFwImplantGuideShiwakeStacker = False OrElse MyBase.ShiwakeStackerGuide.isInstantDisplay = False Then
                            ' "仕訳コピー" から呼ばれたとき、"複数行選択＆Switch Window" なら戻った時ガイドを表示する。
                            ' "複数行選択＆ショートカットキー" ( CapsLock + Ctrl + [下] でコピー、
                            ' CaspLock + Ctrl + [上] ボタンでペースト ) 操作から戻った時はガイドを表示する。
                            StackerBeforeImplantGuide = If(MyBase.UseImplantGuideArea, MyBase.CurrentImplantGuide, Nothing)
                        End If
                        ' These two values are set only when GetGuideDispKbn is True for the
                        ' active control. Otherwise they keep whatever they held before.
                        StackerBeforeIndex = CurrentDenpyoIndex
                        StackerBeforeControl = ActiveControl.Name
                    Else
                        ' When the active control has no guide, clearing the remembered guide
                        ' means nothing is restored on return.
                        StackerBeforeImplantGuide = Nothing
                    End If
                Else
                    'ただし、ガイドを表示していない時（ガイドを消す時）も表示時のガイドを記憶しておく。
                    ' "複数行選択" から呼ばれた時は、複数行選択されていても、複数行選択状態でないとき押されたコピーとして、(表示しているガイドを開く) 処理にする。
                    If TypeOf MyBase.CurrentImplantGuide Is Fw.UI.ZaiFwImplantGuideShiwakeStacker = False _
                            OrElse MyBase.ShiwakeStackerGuide.isInstantDisplay = False Then
                        ' From the input area the position is always remembered, whatever
                        ' GetGuideDispKbn returns.
                        StackerBeforeImplantGuide = If(MyBase.UseImplantGuideArea, MyBase.CurrentImplantGuide, Nothing)
                    End If
                    StackerBeforeIndex = CurrentDenpyoIndex
                    StackerBeforeControl = ActiveControl.Name
                End If

                ' Redraw is off while the guide is shown and the grid is rebound, and is turned
                ' back on only after ReBindShiwakeDenpyo.
                MyBase.SetSheetRedraw(False)

                '連続入力ガイドを表示
                MyBase.UseImplantGuideArea = True
                ' The guide receives the same list instance filled above, holding the serial
                ' numbers of every copied entry.
                MyBase.ShiwakeStackerGuide.AddSerialNumber = sirializedDatalist

                ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.ShiwakeStacker, Nothing)
                ' The stacker guide's own context menu is cleared right after it is shown.
                DirectCast(MyBase.ShiwakeStackerGuide, Control).ContextMenuStrip = Nothing

                ReBindShiwakeDenpyo(True)

                MyBase.SetSheetRedraw(True)

                ShowInfoPanel("≪仕訳をコピーしました≫", 5, True, False)

            Else

                '登録なしの場合フォーカスをTopに移動
                ShowInfoPanel("≪仕訳が選択されていません≫", 5, False, True)
                ' When nothing was collected the stacker is never called and focus goes back to
                ' the first input control.
                SelectFirstInputControl()

            End If
        Catch ex As Exception
            ' Any exception is shown in an error dialog and not rethrown, so the event source
            ' never sees it.
            UIUtil.ShowErrorMessage("仕訳コピー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 選択仕訳削除・削除戻し処理
    ''' </summary>
    ''' <param name="isUndo"> 削除戻しの場合はTrue</param>
    Private Sub frmZaiSwZaimu2Input_ShiwakeDeleteEvent(ByVal isUndo As Boolean) Handles Me.ShiwakeDelete
        ' Deletes or restores every selected grid entry in one batch. Entries are collected with
        ' the same row-to-view mapping as the copy handler, the user confirms once with the count,
        ' and the grid is then rebound and the input area redisplayed at the current index.
        Try

            '自動仕訳の場合は処理しない
            If Me.JishoInyoKbn = True Then
                Exit Sub
            End If

            '選択された仕訳を取得
            Dim selectedDenpyoRowsList As New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

            '複数行選択
            Dim selections() As MRange = DirectCast(dgdShiwakeDenpyo, MultiRowSheet).GetSelectionRanges()

            '選択されていない場合は処理しない
            If selections.Length = 0 Then
                Exit Sub
            End If

            ' This flag separates "rows were selected but locked" from "nothing usable was
            ' selected" when choosing the final message.
            Dim existsUnDeletableRow As Boolean = False

            For Each selection As MRange In selections

                For rowIndex As Integer = selection.TopMRow To selection.BottomMRow

                    '実際に表示されている仕訳のインデックスを取得
                    Dim dataIndex As Integer = vsbDenpyoIchiran.Value - (GetDispRowCount() - rowIndex)

                    'データが存在するか？
                    If dataIndex >= 0 Then

                        '仕訳情報取得
                        Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = _
                                DirectCast(Me.ShiwakeDataView.Item(dataIndex).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

                        ' Deletion takes only entries not yet deleted and restore takes only
                        ' deleted ones. A row in the wrong state is skipped quietly and does not
                        ' set the flag.
                        If row.DeleteKbn = isUndo Then

                            '会計期間の最終日付以外かつ、確定済みの月の場合は取り込まない
                            Dim isKakuteiGappi As Boolean = TsukisuCalcGW.IsKakuteiGappiDBLess(MyBase.UserContext, _
                                CInt(Me.KiKbn), row.DenpyoMonth, row.DenpyoDay, Me.ShiwakeInputStartMonth, MyBase.ShiwakeKakuteiTsukiData)
                            ' The period number adds 13 when KiKbn is not Tanki. For example, a
                            ' GetTsukisu result of 4 becomes 17, which is the value checked for
                            ' other users and locks.
                            Dim tsukisu As Integer = Me.GetTsukisu(row.DenpyoDate.Month, row.DenpyoDate.Day) + If(Me.KiKbn = ZaiFwConst.KiKbn.Tanki, 0, 13)
                            ' A row is excluded if its date falls in a confirmed month, if its
                            ' period is in use by another user, or if GetChangeUnFixLock reports a
                            ' lock.
                            If isKakuteiGappi OrElse Me.GetUseOtherUserFlg(tsukisu) OrElse Me.GetChangeUnFixLock(tsukisu) Then
                                '他のユーザが使用中の場合は編集不可。それ以外は先頭の仕訳入力欄をfocus、ステータスに表示。
                                existsUnDeletableRow = True
                                Continue For
                            End If

                            ' Rows are compared by reference, so overlapping selection ranges add
                            ' each row only once.
                            If selectedDenpyoRowsList.Contains(row) = False Then
                                selectedDenpyoRowsList.Add(row)
                            End If

                        End If

                    End If

                Next

            Next

            '削除するデータが存在する場合、確認メッセージを表示
            If selectedDenpyoRowsList.Count <> 0 Then

                ' The confirmation text is formatted with the number of entries, and any answer
                ' other than Yes ends the handler. The Finally block still restores redraw.
                If isUndo = False Then
                    '削除処理の場合は削除メッセージを表示

                    If _
                    Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowConfirmMessage(String.Format(My.Resources.frmZaiSwShiwakeInputBase_ShiwakeSelectDelete, selectedDenpyoRowsList.Count), MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) _
                        <> DialogResult.Yes Then

                        '削除を中止
                        Exit Sub
                    End If

                Else
                    '削除戻し処理の場合は削除戻しメッセージを表示

                    If _
                    Jalnorex.Ixvorio.Framework.UI.UIUtil.ShowConfirmMessage(String.Format(My.Resources.frmZaiSwShiwakeInputBase_ShiwakeSelectDeleteUndo, selectedDenpyoRowsList.Count), MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) _
                        <> DialogResult.Yes Then

                        '削除戻しを中止
                        Exit Sub
                    End If

                End If

                '操作中にupdateが発生するのでredraw=falseが必要 -> 最後にtrueを忘れず記述すること
                DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).Redraw = False

                '選択仕訳を削除する
                For Each selectedRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In selectedDenpyoRowsList

                    ' Each row is deleted or restored on its own, and the table's changes are
                    ' accepted after every row instead of once at the end.
                    If isUndo = False Then
                        '削除処理の場合
                        DeleteShiwakeDenpyo(selectedRow)
                    Else
                        '削除戻し処理の場合
                        RecoveryShiwakeDenpyo(selectedRow)
                    End If
                    Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

                Next

                'redraw=trueを設定
                DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).Redraw = True

                ' Only deletion with deleted entries hidden shrinks the view, so the scrollbar
                ' moves back by the number removed. A value of 30 with 5 deleted becomes 25, and a
                ' value of 3 with 5 deleted is clamped to 0.
                If isUndo = False AndAlso _
                    Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = False Then

                    'スクロールバーの場所が全ての削除対象の仕訳よりも後の場合スクロール量を変更する
                    If Me.vsbDenpyoIchiran.Value >= selectedDenpyoRowsList.Count Then
                        Me.vsbDenpyoIchiran.Value -= selectedDenpyoRowsList.Count
                    Else
                        Me.vsbDenpyoIchiran.Value = 0
                    End If

                End If

                ' The grid is rebound after the scroll adjustment so the list and the input area
                ' reflect the new contents.
                ReBindShiwakeDenpyo(False)
                ShowInputAreaByIndex(Me.CurrentDenpyoIndex, False, False, False)

                If isUndo = False Then
                    ShowInfoPanel(String.Format("≪仕訳を{0}枚削除しました≫", selectedDenpyoRowsList.Count), 5, False, False)
                Else
                    ShowInfoPanel(String.Format("≪削除仕訳を{0}枚戻しました≫", selectedDenpyoRowsList.Count), 5, False, False)
                End If

                '処理終了後は一番上の仕訳入力欄にフォーカスと戻す
                SelectFirstInputControl()
            Else
                'データが存在しない
                If existsUnDeletableRow Then
                    ' The message tells the user that the selected rows were found but all were
                    ' excluded by a confirmed month, another user or a lock.
                    If isUndo = False Then
                        ShowInfoPanel("≪削除はおこなえません≫", 5, False, True)
                    Else
                        ShowInfoPanel("≪削除戻しはおこなえません≫", 5, False, True)
                    End If
                    '処理終了後は一番上の仕訳入力欄にフォーカスと戻す
                    SelectFirstInputControl()
                Else
                    '選択されていないため仕訳入力欄に書き込みを行わない
                    ShowInfoPanel("≪仕訳が選択されていません≫", 5, False, True)
                    SelectFirstInputControl()
                End If
            End If
        Catch ex As Exception
            ' Exceptions are shown rather than rethrown. The Finally block also runs on each early
            ' Exit Sub, so the grid is never left with redraw off.
            UIUtil.ShowErrorMessage("選択仕訳削除・削除戻し処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '操作中にupdateが発生するのでredraw=falseが必要 -> finallyでtrueを設定する
            DirectCast(dgdShiwakeDenpyo, MultiRowSheet).Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' メニュー項目の初期化
    ''' </summary>
    Private Sub InitMenuItem()

        '入力欄入力不可
        MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuSwZaimu2Input", False)

        ' When neither MainInputKbn nor SubInputKbn is set, the display, check, registration,
        ' count and report menus are disabled.
        If Me.MainInputKbn = False AndAlso _
            Me.SubInputKbn = False Then
            '非表示にする
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuTorokuTeisei", False)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuShiwakeMaisu", False)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuChohyoSelect", False)
        End If

        ' Tax-related menu items are set here as well as on every refresh.
        SetShiwakeMenuShohizei()

        ' The function list menu item is hidden without the option licence, or when the OS major
        ' version is below 6.
        If Not HasOptionLicenceVer27 OrElse Environment.OSVersion.Version.Major < 6 Then
            Dim mnuSwKinoList As MenuItem
            mnuSwKinoList = MyBase.mnuZaiShiwakeMenu.FindShiwakeMenuItem("mnuSwKinoListMenu")
            ' Finding the item may return Nothing, and then nothing is hidden.
            If mnuSwKinoList IsNot Nothing Then
                mnuSwKinoList.Visible = False
            End If
        End If

        ' The invoice transitional-measure menu is disabled unless the first basic-info row has
        ' UseKeikasochiKimatsu set.
        If MyBase.BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu = False Then
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuInvoiceKeikasochi", False)
        End If

    End Sub

    ''' <summary>
    ''' メニューの消費税に関する項目の無効制御をする
    ''' </summary>
    Private Sub SetShiwakeMenuShohizei()
        ' The variable holds the negation of IsMenzei for the tax setting in force at the month
        ' selector's date, so the three tax menus below are enabled only when that setting is not
        ' IsMenzei.
        Dim isMenzei As Boolean = Not Me.ShohizeiSetting.GetShohizeiSetting(GetGetsujiSelectorToDate).IsMenzei

        '消費税チェック項目(消費税エラーチェック)
        MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuKcShohizeiErrorCheck", isMenzei)
        MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuKcShohizeiUchiwakeCheck", isMenzei)
        'マスターメンテナンス 事業区分対照
        MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuMsKazeiKubunSortSettei", isMenzei)

    End Sub

#Region "初期表示処理"

    ''' <summary>
    ''' 初期表示処理
    ''' </summary>
    Private Sub InitForm()

        ' Display and check menus need an input flag and at least one month selected in the month
        ' selector.
        If _
        (Me.MainInputKbn = True OrElse _
        Me.SubInputKbn = True) AndAlso _
        0 < MyBase.GetsujiSelector1.GetSelectedCount Then
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", True)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", True)
        Else
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
        End If

        '操作中にupdateが発生するのでredraw=falseが必要 -> 最後にtrueを忘れず記述すること
        DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).Redraw = False

        '初期データをクリア
        DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).DataSource = Nothing

        '仕訳テンプレート初期化
        Me.InitShiwakeDenpyoTemplate()

        If MyBase.IsOptionLicence("VerR07") Then
            '仕訳入力欄と仕訳一覧を操作するためのコンテキストメニューを追加する
            MyBase.SetShiwakeListMenu(Me.dgdShiwakeDenpyo)
            MyBase.AddAllControlContextMenu(pnlInputArea)
        End If

        '操作中にupdateが発生するのでredraw=falseが必要 -> 最後にtrueを忘れず記述すること
        DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).Redraw = True

        ' Redraw is turned back on before PanelSizeSetting, then off again for data binding.
        PanelSizeSetting()

        '操作中にupdateが発生するのでredraw=falseが必要 -> 最後にtrueを忘れず記述すること
        DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).Redraw = False

        ' The view must be assigned before filtering and rebinding, because it is the view the
        ' copy and delete handlers index into.
        Me.ShiwakeDataView = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.DefaultView

        '仕訳状況を更新
        '補助科目一覧選択時にDataBindingMode=Tableに変更する
        DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).DataBindingMode = DataBindingMode.Table
        '仕訳表示情報の絞込みを行う
        FilterShiwakeDataView()
        ReBindShiwakeDenpyo(False)
        ' Scrolling to the maximum shows the newest entries at the bottom of the grid.
        ScrollDenpyo(Me.vsbDenpyoIchiran.Maximum)

        '操作中にupdateが発生するのでredraw=falseが必要 -> 最後にtrueを忘れず記述すること
        DirectCast(Me.dgdShiwakeDenpyo, MultiRowSheet).Redraw = True

        InitInputArea()
        '連続入力ガイド
        MyBase.ReAssignmentGuide()

        ' With no months selected, or with the input area Disabled, focus goes to the month
        ' selector instead of the entry area.
        If 0 < MyBase.GetsujiSelector1.GetSelectedCount Then
            If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Disabled Then
                '最後の仕訳の前月選択の場合
                MyBase.GetsujiSelector1.Select()
            Else
                ' For the case that IsSelectedNoKakuteiTsuki reports, the grid scrolls fully down.
                ' Otherwise it stops one short of the maximum.
                If IsSelectedNoKakuteiTsuki() Then
                    ScrollDenpyo(Me.vsbDenpyoIchiran.Maximum)
                Else
                    ScrollDenpyo(Me.vsbDenpyoIchiran.Maximum - 1)
                End If
                SelectFirstInputControl()
            End If
        Else
            MyBase.GetsujiSelector1.Select()
        End If

        'ファンクションキーの設定を行う
        InitFunctionKey()

        ' The balance guide is set up only when the form is already visible.
        If Me.Visible = True Then
            Me.InitZandakaGuide(Me.IsAddedBunsan)
        End If
    End Sub

    ''' <summary>
    ''' 再表示処理
    ''' </summary>
    Private Sub RefreshForm()

        ' Repeats InitForm's menu rule because the month selection may have changed since the last
        ' display.
        If _
        (Me.MainInputKbn = True OrElse _
        Me.SubInputKbn = True) AndAlso _
        0 < MyBase.GetsujiSelector1.GetSelectedCount Then
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", True)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", True)
        Else
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
            MyBase.mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
        End If

        ' Tax menus are rechecked because the selector date used for the tax setting may have
        ' moved.
        SetShiwakeMenuShohizei()

        '仕訳異動読込
        InitJishoInyo()
        '仕訳表示情報の絞込みを行う
        FilterShiwakeDataView()

        ' Unlike InitForm, the data view is not reassigned and the template is not rebuilt. Only
        ' the data is reloaded and refiltered before the input area is reset.
        InitInputArea()

        '表示情報をクリアでない時
        If 0 < MyBase.GetsujiSelector1.GetSelectedCount Then
            ' Function keys are set only on the branches that focus the month selector, whereas
            ' InitForm always sets them.
            If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Disabled Then
                '最後の仕訳の前月選択の場合
                MyBase.GetsujiSelector1.Select()
                'ファンクションキーの設定を行う
                InitFunctionKey()
            Else
                ' Uses the same scroll rule as InitForm: fully down for the case
                ' IsSelectedNoKakuteiTsuki reports, otherwise one short of the maximum.
                If IsSelectedNoKakuteiTsuki() Then
                    ScrollDenpyo(Me.vsbDenpyoIchiran.Maximum)
                Else
                    ScrollDenpyo(Me.vsbDenpyoIchiran.Maximum - 1)
                End If
                SelectFirstInputControl()
            End If
        Else
            ' With no months selected, focus returns to the month selector.
            MyBase.GetsujiSelector1.Select()
            'ファンクションキーの設定を行う
            InitFunctionKey()
        End If
    End Sub
#End Region

#End Region

End Class
