' Deletes or restores the journal vouchers behind the selected rows of the multi-row sheet, and
' sets up the form: menu states, focus, guides and the sheet's row template. The delete handler
' maps each selected sheet row to a ShiwakeDataView index and resolves it to a single voucher row.
' It drops vouchers whose date is fixed, in use by another user or locked, then confirms, applies
' DeleteShiwakeDenpyo or RecoveryShiwakeDenpyo, rebuilds the view and rebinds the sheet. InitForm
' clears the data source and builds the template through InitShiwakeDenpyoTemplate, then switches
' to manual binding before rebinding. RefreshForm repeats the menu rules when the form becomes
' active and reopens the guide for the focused code box. InitShiwakeDenpyoTemplate edits a clone
' of the current template and loads it back through a memory stream, then stores the summed row
' height in MRowHeight.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Bcl.JbcSpread
Imports GrapeCity.Win.ElTabelle.Editors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinScrollBar
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinTree
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

    '列幅の設定

#Region "仕訳行削除・削除戻しイベント(つなぎ仕訳対応)"

    ''' <summary>
    ''' 仕訳行削除・削除戻しイベント
    ''' </summary>
    ''' <remarks>つなぎ仕訳対応</remarks>
    Private Sub frmZaiSwSuitochoInput_ShiwakeDeleteEvent(ByVal isUndo As Boolean) Handles Me.ShiwakeDelete


        ' Redraw is switched off partway through; the Finally block switches it back on, so an
        ' exception or an early Exit Sub cannot leave the sheet frozen.
        Try

            '自動入力かどうか
            If JishoInyoKbn Then
                ' Under automatic entry the event does nothing and shows no message.
                Return
            End If

            '削除対象のデータリスト
            Dim deleteDataList As New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

            '選択行を格納
            Dim selectRanges() As MRange = CType(dgdShiwakeDenpyo, MultiRowSheet).GetSelectionRanges

            '選択されている行数
            If selectRanges.Length = 0 Then
                ' With no selection ranges the handler returns silently, before any message or
                ' redraw change.
                Return
            End If

            ' Set when at least one eligible voucher was rejected because its date is fixed or
            ' locked. It only affects the outcome when no voucher at all could be collected.
            Dim errorKbn As Boolean = False
            '選択行を処理
            For Each sr As MRange In selectRanges
                ' A range can span several sheet rows, and every row in it is tried, top to
                ' bottom.
                For row As Integer = sr.TopMRow To sr.BottomMRow

                    ' Converts a visible sheet row into a view index: scroll value + 1 −
                    ' (displayed rows − row). Example: Value 10, GetDispRowCount 5, row 4 gives 11
                    ' − 1 = 10, and row 0 gives 11 − 5 = 6. A negative result means the row has no
                    ' data behind it, and the next check skips it.
                    Dim index As Integer = (vsbDenpyoIchiran.Value + 1) - (GetDispRowCount() - row)

                    If 0 <= index Then

                        '単項の取得
                        Dim tannitsuData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = _
                            FindTannitsuDenpyo(CType(ShiwakeDataView(index).Row, Sw.Data.CZaiChoboInfoData.C_ZaiChoboInfoRow).ChoboUIKanriID)

                        ' Vouchers not found, or with TanitsuUIKanriID −1, are skipped without
                        ' setting errorKbn.
                        If tannitsuData IsNot Nothing Then
                            ' DeleteKbn must equal isUndo. A delete therefore only picks vouchers
                            ' not yet marked deleted, and an undo only picks vouchers already
                            ' marked deleted.
                            If tannitsuData.TanitsuUIKanriID <> -1 AndAlso tannitsuData.DeleteKbn = isUndo Then

                                'チェック用

                                Dim kakuteisumi As Boolean = TsukisuCalcGW.IsKakuteiGappiDBLess(Me.UserContext, CType(KiKbn, Integer), tannitsuData.DenpyoMonth, tannitsuData.DenpyoDay, ShiwakeInputStartMonth, ShiwakeKakuteiTsukiData)
                                ' Period month count used for the use and lock checks. GetTsukisu
                                ' gives the month count for the date, and 13 is added unless KiKbn
                                ' is Kari. Example: a date that gives 4 becomes 17 outside Kari.
                                Dim hirakiTsukisu As Integer = GetTsukisu(tannitsuData.DenpyoDate.Month, tannitsuData.DenpyoDate.Day) + If(KiKbn = Zai.Fw.Data.ZaiFwConst.KiKbn.Kari, 0, 13)
                                ' Any one of three conditions rejects the voucher: its date is
                                ' already fixed, another user is using that month, or the month is
                                ' locked against changes. Continue For moves on to the next row of
                                ' the same range.
                                If kakuteisumi = True OrElse GetUseOtherUserFlg(hirakiTsukisu) OrElse GetChangeUnFixLock(hirakiTsukisu) Then
                                    errorKbn = True
                                    Continue For
                                Else
                                    ' Several selected rows can resolve to the same voucher. The
                                    ' Contains check keeps each voucher once, so the count in the
                                    ' confirmation and result messages is a count of vouchers.
                                    If Not deleteDataList.Contains(tannitsuData) Then
                                        deleteDataList.Add(tannitsuData)
                                    End If

                                End If
                            End If
                        End If

                    End If
                Next row

            Next sr

            ' The action runs if at least one voucher passed the checks. Rejected vouchers in a
            ' mixed selection are then left out without any message.
            If deleteDataList.Count <> 0 Then

                '削除確認
                If isUndo = False Then

                    ' Any answer other than Yes leaves everything unchanged. The same holds for
                    ' the undo confirmation below.
                    If UIUtil.ShowConfirmMessage(String.Format(My.Resources.Resources.frmZaiSwShiwakeInputBase_ShiwakeSelectDelete, deleteDataList.Count), MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) <> DialogResult.Yes Then
                        Exit Sub
                    End If
                Else
                    If UIUtil.ShowConfirmMessage(String.Format(My.Resources.Resources.frmZaiSwShiwakeInputBase_ShiwakeSelectDeleteUndo, deleteDataList.Count), MessageBoxButtons.YesNo, MessageBoxIcon.Question, False) <> DialogResult.Yes Then
                        Exit Sub
                    End If
                End If

                ' Redraw stays off while the vouchers are changed one by one and the view is
                ' rebuilt.
                CType(dgdShiwakeDenpyo, MultiRowSheet).Redraw = False

                '削除処理
                For Each tannitsuData As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In deleteDataList
                    If isUndo = False Then

                        '単項の削除
                        DeleteShiwakeDenpyo(tannitsuData)

                    Else
                        '単項の復活
                        RecoveryShiwakeDenpyo(tannitsuData)

                    End If
                    ' AcceptChanges runs after each deletion or recovery, so every change is
                    ' committed to the single-voucher table before the next voucher is processed.
                    ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()
                Next

                ' The current index is captured here because ReSetShiwakeDataView rebuilds the
                ' view the index refers to.
                Dim beforeIndex As Integer = CurrentDenpyoIndex

                '仕訳を一旦削除しているので、一覧の位置を調整する
                If isUndo = False Then
                    ' When deleted vouchers are not displayed, they vanish from the list. The
                    ' scroll position and the saved index both move back by the number deleted.
                    ' The scroll value is clamped at 0 (Value 3 with 5 deleted gives 0), but
                    ' beforeIndex is only decremented.
                    If BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = False Then
                        If vsbDenpyoIchiran.Value >= deleteDataList.Count Then
                            vsbDenpyoIchiran.Value -= deleteDataList.Count
                        Else
                            vsbDenpyoIchiran.Value = 0
                        End If
                        beforeIndex -= deleteDataList.Count
                    End If
                End If

                '仕訳データビューの再設定
                ReSetShiwakeDataView()

                'データ挿入後再設定されたShiwakeDataViewのcount分ずらす
                CurrentDenpyoIndex = beforeIndex
                ' Rebinds only after CurrentDenpyoIndex has been restored, so the sheet reflects
                ' the adjusted position.
                ReBindShiwakeDenpyo(False)

                ' Redraw is restored here for the normal path; the Finally block repeats it for
                ' every path.
                CType(dgdShiwakeDenpyo, MultiRowSheet).Redraw = True

                '伝票入力エリア表示
                ShowInputAreaByIndex(CurrentDenpyoIndex, False, False, False)

                If isUndo = False Then
                    ' Reports how many vouchers were deleted or restored.
                    ShowInfoPanel(String.Format("≪仕訳を{0}枚削除しました≫", deleteDataList.Count), 5, False, False)
                Else
                    ShowInfoPanel(String.Format("≪削除仕訳を{0}枚戻しました≫", deleteDataList.Count), 5, False, False)
                End If

                'カーソル遷移
                '伝票入力エリア表示の後で行わないとフォーカス取得時に余計なセル移動をする場合あり
                Me.SelectFirstInputControl()

            Else
                ' With nothing collected, errorKbn separates a selection of vouchers that were all
                ' rejected from a selection with no eligible voucher.
                If errorKbn = True Then
                    If isUndo = False Then
                        Me.ShowInfoPanel("≪削除はおこなえません≫", 5, False, True)
                    Else
                        Me.ShowInfoPanel("≪削除戻しはおこなえません≫", 5, False, True)
                    End If

                    '入力が出来ない要素を選択している場合、左下に表示されている、
                    '最初の入力項目を選択する
                    Me.SelectFirstInputControl()

                Else
                    Me.ShowInfoPanel("≪仕訳が選択されていません≫", 5, False, True)

                    '入力が出来ない要素を選択している場合、左下に表示されている、
                    '最初の入力項目を選択する
                    Me.SelectFirstInputControl()

                End If

            End If

        Catch ex As Exception
            ' The exception is shown in an error dialog and not rethrown; the Finally block then
            ' restores redraw.
            UIUtil.ShowErrorMessage("選択仕訳削除・削除戻し処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            CType(dgdShiwakeDenpyo, MultiRowSheet).Redraw = True
        End Try

    End Sub

#End Region
    '-----------------------------------------------------------------------------
    '   入力画面用メソッド
    '-----------------------------------------------------------------------------
#Region "仕訳初期処理"
    ''' <summary>
    ''' フォームを初期化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitForm()

        ' Display and accounting-check menus are enabled only in main or sub input mode with at
        ' least one month selected. Continuous search also requires chobo/kamoku input. The
        ' disabled branches never touch mnuSwRenzokuSearch.
        If MainInputKbn = True OrElse SubInputKbn = True Then
            If GetsujiSelector1.GetSelectedCount > 0 Then
                mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", True)
                '連続検索は帳簿と科目の仕訳入力時のみ有効
                If IsChoboKamokuInput() = True Then
                    mnuZaiShiwakeMenu.MenuEnabled("mnuSwRenzokuSearch", True)
                Else
                    mnuZaiShiwakeMenu.MenuEnabled("mnuSwRenzokuSearch", False)
                End If
                mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", True)
            Else
                mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
                mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
            End If
        Else
            mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
        End If

        '初期化
        CurrentDenpyoIndex = 1

        'スプレッドを更新されないようにする
        CType(dgdShiwakeDenpyo, MultiRowSheet).Redraw = False
        'データソースを解除
        CType(dgdShiwakeDenpyo, MultiRowSheet).DataSource = Nothing

        '『仕訳行のテンプレート初期化』のサブルーチン
        InitShiwakeDenpyoTemplate()

        'メニュー追加（R07）
        If IsOptionLicence("VerR07") = True Then
            ' The journal list menu and context menus are added only when the VerR07 option
            ' licence is present.
            SetShiwakeListMenu(dgdShiwakeDenpyo)

            'コンテキットメニューの追加
            Call AddAllControlContextMenu(pnlInputArea)
        End If

        CType(dgdShiwakeDenpyo, MultiRowSheet).Redraw = True
        '画面のリサイズ処理
        Call PanelSizeSetting()
        ''---------------------------------------------------------
        'スプレッドを設定

        CType(dgdShiwakeDenpyo, MultiRowSheet).Redraw = False
        ' Manual binding must be set before ReBindShiwakeDenpyo, which then fills the sheet
        ' itself.
        CType(dgdShiwakeDenpyo, MultiRowSheet).DataBindingMode = DataBindingMode.ManualBinding
        '仕訳行のデータをスプレッドにバインドし直す
        ReBindShiwakeDenpyo(False)

        ' シート再描画開始
        CType(dgdShiwakeDenpyo, MultiRowSheet).Redraw = True

        'GuideControlList の再設定
        ReAssignmentGuide()

        ' When ChoboKamokuNaibuId is not −1, ChangeChoboKamoku handles guide defaults, data
        ' loading and display. Otherwise the input area is initialised here, focus goes to the
        ' account code if any month is selected and to the month selector if not, and function
        ' keys are set. InitFunctionKey runs only in that second branch.
        If ChoboKamokuNaibuId.Equals(-1) = False Then

            'ガイド初期値設定・データ取得・ガイド内容表示
            ChangeChoboKamoku()

        Else
            'データ取得処理
            Call InitInputArea()

            If 0 < GetsujiSelector1.GetSelectedCount Then
                Me.uclKamokuCode.Select()
            Else
                Me.GetsujiSelector1.Select()
            End If

            Call InitFunctionKey()

        End If

    End Sub


#End Region

#Region "仕訳随時動的処理"
    ''' <summary>
    ''' アクティブになった時の処理
    ''' </summary>
    ''' <remarks>
    ''' ガイドをアクティブになる時も更新する
    ''' </remarks>
    Private Sub RefreshForm()

        ' The same menu rules as in InitForm, repeated on each activation; the two blocks must be
        ' kept in step.
        If MainInputKbn = True OrElse SubInputKbn = True Then
            If GetsujiSelector1.GetSelectedCount > 0 Then
                mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", True)
                '連続検索は帳簿と科目の仕訳入力時のみ有効
                If IsChoboKamokuInput() = True Then
                    mnuZaiShiwakeMenu.MenuEnabled("mnuSwRenzokuSearch", True)
                Else
                    mnuZaiShiwakeMenu.MenuEnabled("mnuSwRenzokuSearch", False)
                End If
                mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", True)
            Else
                mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
                mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
            End If
        Else
            mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
        End If


        '自動消費税処理
        Call SetShiwakeMenuShohizei()

        ' 数字入力モードを変更する
        Call InitJishoInyo()

        If ChoboKamokuNaibuId.Equals(-1) = False Then
            'ガイド初期値設定・データ取得・ガイド内容表示
            ChangeChoboKamoku()
            ' Focus moves to the account code only when the input area is disabled, months are
            ' selected and the month selector currently holds focus. Focus is called only if
            ' Select actually made the code box active.
            If Me.CurrentInputAreaMode = InputAreaMode.Disabled AndAlso GetsujiSelector1.GetSelectedCount <> 0 Then

                If Me.ActiveControl Is GetsujiSelector1 Then
                    Me.uclKamokuCode.Select()
                    If Me.ActiveControl Is Me.uclKamokuCode Then
                        Me.uclKamokuCode.Focus()
                    End If

                End If
            End If
        Else

            ' Without a chobo/kamoku ID the input area is reinitialised on every activation.
            InitInputArea()

            If 0 < GetsujiSelector1.GetSelectedCount Then
                Me.uclKamokuCode.Select()
                If Me.ActiveControl Is Me.uclKamokuCode Then
                    Me.uclKamokuCode.Focus()
                End If
            Else
                Me.GetsujiSelector1.Focus()
            End If

        End If

        'ガイドが開いていれば再表示しない
        If (CurrentImplantGuide Is Nothing) OrElse (CurrentImplantGuide.Visible = False) Then
            'ガイドを出す
            '現在のアクティブコントロールを記憶
            Dim guideControl As Control = Nothing
            ' guideNo only matters when guideControl is set below.
            Dim guideNo As ZaiFwConst.ImplantGuideNumber

            'ガイド画面さきの初期化
            StackerBeforeImplantGuide = Nothing

            ' Only the account, sub-account and department code boxes reopen a guide. Any other
            ' active control leaves the guide closed.
            If Me.ActiveControl Is Me.uclKamokuCode Then
                guideControl = Me.uclKamokuCode
                guideNo = ZaiFwConst.ImplantGuideNumber.KamokuCode

            ElseIf Me.ActiveControl Is Me.uclHojoCode Then
                guideControl = Me.uclHojoCode
                guideNo = ZaiFwConst.ImplantGuideNumber.HojoCode

            ElseIf Me.ActiveControl Is Me.uclBumonCode Then
                guideControl = Me.uclBumonCode
                guideNo = ZaiFwConst.ImplantGuideNumber.BumonCode

            End If

            If guideControl IsNot Nothing Then

                'ガイドエリアを表示
                ChangeImplantGuideArea(True)

                'ガイド表示
                DisplayGuide(guideNo, guideControl, True)

                '設定されているキーにより選択項目変更
                SetFunction(FunctionType.F2Key, "")
                ' F2 and F3 are reset with empty text after the guide is shown.
                SetFunction(FunctionType.F3Key, "")

            End If
        End If

    End Sub
#End Region

#Region "メニュー初期処理"

    '----------------------------
    'メニューの初期処理
    ''----------------------------
    Private Sub InitMenuItem()


        'メニュー「出納帳入力」を無効にする
        Me.mnuZaiShiwakeMenu.MenuEnabled("mnuSwSuitochoInput", False)

        ' Outside main and sub input modes, display, check, registration, voucher count and report
        ' menus are all disabled.
        If MainInputKbn = False AndAlso SubInputKbn = False Then
            mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuTorokuTeisei", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuShiwakeMaisu", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuChohyoSelect", False)
        End If

        ' 消費税の設定メニュー
        Call Me.SetShiwakeMenuShohizei()

        ' The function list menu is hidden when the Ver27 licence is missing or the OS major
        ' version is below 6.
        If (HasOptionLicenceVer27 = False OrElse Environment.OSVersion.Version.Major < 6) Then
            Dim mnuItem As System.Windows.Forms.MenuItem = Me.mnuZaiShiwakeMenu.FindShiwakeMenuItem("mnuSwKinoListMenu")
            If mnuItem IsNot Nothing Then
                mnuItem.Visible = False
            End If
        End If

        '経過措置期末を使用しない場合、メニューを無効にする
        If BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu = False Then
            ' The transitional year-end invoice menu is disabled when the basic info does not use
            ' the transitional year-end.
            mnuZaiShiwakeMenu.MenuEnabled("mnuInvoiceKeikasochi", False)
        End If

    End Sub

#End Region

#Region "消費税の設定メニュー"
    ''' <summary>
    ''' 消費税の設定メニュー
    ''' </summary>
    ''' <remarks>セグメントの為、追加</remarks>
    Private Sub SetShiwakeMenuShohizei()
        ' Tax-exempt status is read from the consumption tax setting at the month selector's date.
        ' The three tax check and sort menus are disabled when exempt and enabled otherwise.
        Dim isMenzei As Boolean = ShohizeiSetting.GetShohizeiSetting(GetGetsujiSelectorToDate).IsMenzei

        mnuZaiShiwakeMenu.MenuEnabled("mnuKcShohizeiErrorCheck", Not isMenzei)
        mnuZaiShiwakeMenu.MenuEnabled("mnuKcShohizeiUchiwakeCheck", Not isMenzei)
        mnuZaiShiwakeMenu.MenuEnabled("mnuMsKazeiKubunSortSettei", Not isMenzei)
    End Sub

#End Region

#Region "仕訳伝票一覧のテンプレート初期化"

    '----------------------------
    '仕訳伝票一覧のテンプレートを初期化する
    ''----------------------------
    Private Sub InitShiwakeDenpyoTemplate()

        ' テンプレート初期化（フレーム）
        Dim denpyoTemplate As Template
        Dim myEditor As SuperiorComboEditor
        Dim iconItem As ComboItem

        ' The live template is cloned so edits stay off the sheet until the finished template is
        ' loaded at the end.
        denpyoTemplate = CType(CType(dgdShiwakeDenpyo, MultiRowSheet).Template.Clone, Template)
        myEditor = New SuperiorComboEditor
        myEditor.Editable = False
        myEditor.DropDownItemsStyle = DropDownItemsStyle.ScrollingBar
        myEditor.TextBoxStyle = TextBoxStyle.Flat
        myEditor.ShowDropDown = Editors.Visibility.Always
        ' ドロップダウンのアイコン幅設定
        myEditor.ImageWidth = 40
        ' One combo item per image, with value and content set to the image's index as a string. A
        ' cell value of "0", "1" and so on therefore shows the image at that index.
        For i As Integer = 0 To ClipNoteImageList.Images.Count - 1
            iconItem = New ComboItem
            iconItem.Value = i.ToString()
            iconItem.Content = i.ToString()
            iconItem.Image = ClipNoteImageList.Images(i)
            myEditor.Items.Add(iconItem)
        Next

        Dim template_Height As Integer = dgdShiwakeDenpyo.GetMRow(0).GetRowHeight(0)

        '備考欄のクリップノートのセルのエディタ
        denpyoTemplate.Cells(13, 2).Editor = myEditor
        '明細欄のクリップノートのセルのエディタ
        myEditor.ImageWidth = 30
        denpyoTemplate.Cells(2, 1).Editor = myEditor

        ' 初期の科目行設定
        If BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("0") Then
            '0(データ行)の場合、１行目は不走行移動単位。元の不動行日付は保持し、データプロパティを移動
            denpyoTemplate.Cells.SetRowHeight(2, 0)
            ' Row kind "0" hides row 2 with a zero height, binds cell (0,1) to KessanKbnName as
            ' plain text and puts a fintech icon combo in cell (3,1). Column 1 gets zero width and
            ' columns 2 and 3 get their widths. Row kinds other than "0" or "1" keep the cloned
            ' layout.
            denpyoTemplate.Cells(0, 1).DataField = "KessanKbnName"
            denpyoTemplate.Cells(0, 1).Editor = New TextEditor()

            myEditor = New SuperiorComboEditor
            myEditor.Editable = False
            myEditor.DropDownItemsStyle = DropDownItemsStyle.ScrollingBar
            myEditor.TextBoxStyle = TextBoxStyle.Flat
            myEditor.ShowDropDown = Editors.Visibility.Always
            ' ドロップダウンのアイコン幅設定
            myEditor.ImageWidth = 15
            For i As Integer = 0 To FintechImageList.Images.Count - 1
                iconItem = New ComboItem
                iconItem.Value = i.ToString()
                iconItem.Content = i.ToString()
                iconItem.Image = FintechImageList.Images(i)
                myEditor.Items.Add(iconItem)
            Next
            denpyoTemplate.Cells(3, 1).Editor = myEditor

            denpyoTemplate.Cells.SetColumnWidth(1, 0)
            denpyoTemplate.Cells.SetColumnWidth(2, column2Width)
            denpyoTemplate.Cells.SetColumnWidth(3, column3Width)

        ElseIf BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1") Then
            ' 合計欄の設定
            denpyoTemplate.Cells.SetRowHeight(2, denpyoTemplate.Cells.GetRowHeight(1))
            ' データプロパティ初期化
            denpyoTemplate.Cells(0, 1).DataField = String.Empty

            ' セルタイプ設定（ロック）
            myEditor = New SuperiorComboEditor
            ' Row kind "1" gives row 2 the height of row 1 and unbinds cell (0,1), which becomes a
            ' read-only lock icon combo. Column 1 gets its width and columns 2 and 3 are hidden.
            myEditor.Editable = False
            myEditor.DropDownItemsStyle = DropDownItemsStyle.ScrollingBar
            myEditor.TextBoxStyle = TextBoxStyle.Flat
            myEditor.ShowDropDown = Editors.Visibility.Always
            ' ドロップダウンのアイコン幅設定
            myEditor.ImageWidth = 17
            ' The only item has value "1" and shows the first lock image; no other cell value has
            ' a matching item.
            iconItem = New ComboItem
            iconItem.Value = "1"
            iconItem.Content = "1"
            iconItem.Image = LockImageList.Images(0)
            myEditor.Items.Add(iconItem)
            denpyoTemplate.Cells(0, 1).Editor = myEditor
            denpyoTemplate.Cells.SetColumnWidth(1, column1Width)
            denpyoTemplate.Cells.SetColumnWidth(2, 0)
            denpyoTemplate.Cells.SetColumnWidth(3, 0)
        End If

        '画面全体の色変更
        If Me.isFormColorChange Then
            denpyoTemplate.Cells.BackColor = Me.formBackColor
            denpyoTemplate.Cells.ForeColor = Me.formForeColor

            ' With custom form colours, a thin border in the form border colour surrounds every
            ' cell. The dotted top borders that follow separate the date, account, amount, code,
            ' pattern, note, detail and description groups.
            denpyoTemplate.Cells.SetBorder(New TRange(0, 0, dgdShiwakeDenpyo.MaxColumns - 1, 2), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Thin), Borders.All)

            '日付セルの上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(1, 0, 1, 2), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)

            '科目項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(2, 0, 2, 0), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)
            '金額の項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(2, 1, 2, 1), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)
            'コード入力項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(4, 0, 4, 1), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)
            '適用項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(4, 2, 4, 2), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)
            '適用項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(6, 0, 6, 2), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)
            '仕訳パターン・自動仕訳パターン項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(11, 0, 11, 1), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)

            '備考項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(11, 2, 11, 2), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)

            '明細項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(15, 0, 15, 2), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)

            '摘要の項目の上罫線
            denpyoTemplate.Cells.SetBorder(New TRange(17, 0, 17, 2), New BorderLine(Me.formSingleBorderColor, BorderLineStyle.Dotted), Borders.Top)

            denpyoTemplate.Cells.EdgeLine = New GridLine(GridLineStyle.ThinIRM, Me.formSingleBorderColor)


            Dim numEditor As NumberEditor
            ' Rows 15 to 17 of column 0 take number editors. Negative amounts there are drawn in
            ' the form foreground colour instead of the editor's own negative colour.
            For i As Integer = 15 To 17
                numEditor = CType(denpyoTemplate.Cells(i, 0).Editor, NumberEditor)
                numEditor.NegativeColor = Me.formForeColor
                denpyoTemplate.Cells(i, 0).Editor = numEditor
            Next

            ' With journal colour setting "2", cell (12,2) gets white text.
            If ShiwakeInputBaseDataHolder.ShiwakeColor.Equals("2") Then
                denpyoTemplate.Cells(12, 2).ForeColor = Color.White
            End If


        End If

        'フォント変更
        If ShiwakeInputBaseDataHolder.FormExpansionType <> 0 Then
            Dim cellFont As Font
            cellFont = denpyoTemplate.Cells(11, 2).Font
            ' With an expanded form, cell (11,2) uses the same font family two points smaller. The
            ' cell's original size must exceed 2 points for this to work.
            denpyoTemplate.Cells(11, 2).Font = New Font(cellFont.Name, cellFont.Size - 2.0F)
        End If


        Dim templateMemoryStream As MemoryStream = New MemoryStream()

        ' The edited template is saved to a memory stream and the sheet loads its template from
        ' that stream, which replaces the live template.
        TemplateFileProcessor.Save(templateMemoryStream, denpyoTemplate)
        dgdShiwakeDenpyo.LoadTemplate(templateMemoryStream)

        '画面の仕訳データの行数
        MRowHeight = 0
        ' MRowHeight becomes the sum of the template's row-header heights, the pixel height of one
        ' voucher in the sheet.
        For i As Integer = 0 To dgdShiwakeDenpyo.Template.RowHeaders.MaxRows - 1
            MRowHeight = MRowHeight + dgdShiwakeDenpyo.Template.RowHeaders(0, i).Size.Height()
        Next

    End Sub

#End Region

End Class
