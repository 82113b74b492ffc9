' Runs the voucher-input screen that copies the selected journal rows into the clip stacker,
' builds the voucher-list grid template, sets up menus and reloads data. InitForm builds the grid
' template and the key data first, then calls RefreshForm. RefreshShiwakeData saves the key of the
' current voucher, rebuilds and filters the keys, restores the index, and then also calls
' RefreshForm. RefreshForm enables menus, loads data and calls InitInputArea, which uses
' IsSelectedNoKakuteiTsuki to choose CurrentInputAreaMode. That mode then drives both the copy
' handler and RefreshForm's focus logic, so it must be set before either one reads it.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports GrapeCity.Win

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase


#Region "プロパティ・定数・変数"

#End Region

    ''' <summary>
    ''' 仕訳コピー完了後処理
    ''' </summary>
    ''' <param name="isShiwakeListSelect"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwFurikaeDenpyoInput_ShiwakeStackerDuplicateEvent(ByVal isShiwakeListSelect As Boolean) Handles Me.ShiwakeStackerDuplicateEvent
        ' Any exception in the copy flow is shown in an error dialog and is not passed back to
        ' whatever raised the event.
        Try
            'データ入力区分チェック
            If JishoInyoKbn = True Then
                ' While JishoInyoKbn is True the copy request is ignored completely: no info
                ' panel, no stacker change and no guide switch.
                Return
            End If

            ' Both lists are filled together, so entry i of SerialNumberList is always the serial
            ' number of entry i of tannitsuList; the serial list is later handed to the stacker
            ' guide.
            Dim tannitsuList As New System.Collections.Generic.List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)
            Dim SerialNumberList As New System.Collections.Generic.List(Of Integer)
            ' List-select mode collects every journal row referenced by any row of
            ' FurikaeData.C_ZaiFurikaeInfo, on both the debit (Kari) and the credit (Kashi) side.
            If isShiwakeListSelect = True Then
                '仕訳リストコピー(振替コピー)
                For i As Integer = 0 To FurikaeData.C_ZaiFurikaeInfo.Rows.Count - 1
                    Dim targetFurikaeKey As Integer
                    Dim targetShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
                    ' A furikae row may reference a debit row, a credit row or both; a null ID on
                    ' a side means nothing is taken from that side.
                    If FurikaeData.C_ZaiFurikaeInfo(i).IsKariTanitsuUIKanriIDNull = False Then
                        targetFurikaeKey = FurikaeData.C_ZaiFurikaeInfo(i).KariTanitsuUIKanriID
                        targetShiwake = GetShiwakeRowByKanriID(targetFurikaeKey)
                        ' Contains removes duplicates. For example, if row 0's Kari ID and row 1's
                        ' Kashi ID both resolve to the same row object, it is added once, and so
                        ' is its serial number.
                        If tannitsuList.Contains(targetShiwake) = False Then
                            tannitsuList.Add(targetShiwake)
                            SerialNumberList.Add(targetShiwake.SerialNumber)
                        End If
                    End If
                    ' The credit side follows the same null check and duplicate rule as the debit
                    ' side.
                    If FurikaeData.C_ZaiFurikaeInfo(i).IsKashiTanitsuUIKanriIDNull = False Then
                        targetFurikaeKey = FurikaeData.C_ZaiFurikaeInfo(i).KashiTanitsuUIKanriID
                        targetShiwake = GetShiwakeRowByKanriID(targetFurikaeKey)
                        If tannitsuList.Contains(targetShiwake) = False Then
                            tannitsuList.Add(targetShiwake)
                            SerialNumberList.Add(targetShiwake.SerialNumber)
                        End If
                    End If
                Next
            Else
                '仕訳単位コピー(仕訳帳からのコピー)
                Select Case CurrentInputAreaMode
                    ' In these three modes nothing is added, so the count check below reports that
                    ' no row is selected.
                    Case InputAreaMode.Disabled, InputAreaMode.Add, InputAreaMode.Insert
                        'do nothing 
                    Case Else
                        ' In any other mode only the single current row is copied, and only if one
                        ' is set.
                        If CurrentShiwakeRow Is Nothing = False Then
                            tannitsuList.Add(CurrentShiwakeRow)
                            SerialNumberList.Add(CurrentShiwakeRow.SerialNumber)
                        End If
                End Select
            End If
            '選択された仕訳がない場合、処理終了
            If tannitsuList.Count = 0 Then
                ' With an empty selection the user gets an info panel, focus goes back to the
                ' first input control, and the stacker and guide stay unchanged.
                ShowInfoPanel("≪仕訳が選択されていません≫", 5, False, True)
                SelectFirstInputControl()
                Return
            ElseIf ZaiFwUIUtil.ShiwakeStaker.SetStackShiwake(Me.UserContext, tannitsuList) = True Then
                Return
            End If

            '以下、ナビゲーターセット
            If Me.CurrentImplantGuide Is Nothing = False AndAlso TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker Then
                If ShiwakeStackerGuide.isInstantDisplay = True Then
                    'クリップナビゲータの即時表示から処理された場合
                Else
                    StackerBeforeImplantGuide = If(UseImplantGuideArea = True, CurrentImplantGuide, Nothing)
                End If
            Else
                StackerBeforeImplantGuide = If(UseImplantGuideArea = True, CurrentImplantGuide, Nothing)
            End If

            ' The index and the active control name are captured before the guide area is forced
            ' on and the list is rebound, so they describe the screen as it was before the copy.
            StackerBeforeIndex = CurrentDenpyoIndex
            StackerBeforeControl = Me.ActiveControl.Name
            ' Grid redraw is suspended across the guide switch and the rebind and turned back on
            ' after ReBindShiwakeDenpyo.
            Me.SetSheetRedraw(False)

            ' クリップショワーナビゲーター表示
            UseImplantGuideArea = True
            dgdDenpyoList.ColumnHeaders.Visible = False
            ' The collected serial numbers are given to the stacker guide before it is shown.
            ShiwakeStackerGuide.AddSerialNumber = SerialNumberList
            ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.ImplantGuideWindow_3_1, Nothing)

            ReBindShiwakeDenpyo(True)
            Me.SetSheetRedraw(True)

            ShowInfoPanel("≪仕訳をコピーしました≫", 5, True, False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳コピー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    'メニューの初期化
    Private Sub InitMenuItem()
        'メニューで使用できない項目
        mnuZaiShiwakeMenu.MenuEnabled("mnuSwRenzokuSearch", False)                      '連続検索の使用不可
        ' These two items are disabled on every call, whatever the input flags say.
        mnuZaiShiwakeMenu.MenuEnabled("mnuSwFukugoInput", False)                        '複合仕訳入力の使用不可

        ' When neither the main nor the sub input flag is set, the display and checker menus are
        ' turned off here; RefreshForm re-evaluates mnuDisplay and mnuKaikeiCheck on each refresh.
        If MainInputKbn = False AndAlso SubInputKbn = False Then
            mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)                             '表示メニューの使用不可
            mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)                         '会計チェッカーの使用不可(ver02r)
            mnuZaiShiwakeMenu.MenuEnabled("mnuTorokuTeisei", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuShiwakeMaisu", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuChohyoSelect", False)
        End If

        '消費税関係メニュー設定（「Ver26.0 32.非課税変更機能の導入」にて追加）
        SetShiwakeMenuShohizei()

        'オプションライセンスが無効の場合、メニューを使用させない　
        If HasOptionLicenceVer27 = False OrElse System.Environment.OSVersion.Version.Major < 6 Then
            ' The option menu is hidden, not just disabled, when the option-licence flag is False
            ' or the OS major version is below 6; a missing menu item is skipped.
            Dim optionMenu As MenuItem = mnuZaiShiwakeMenu.FindShiwakeMenuItem("mnuSwKinoListMenu")
            If optionMenu IsNot Nothing Then
                optionMenu.Visible = False
            End If
        End If

        '見積計上管理がオフの場合、見積計上のメニューを使用させない
        If BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu = False Then
            ' Reads the first row of M_ZaiBasicInfo, so the basic-info table must hold at least
            ' one row.
            mnuZaiShiwakeMenu.MenuEnabled("mnuInvoiceKeikasochi", False)                    'インボイス見積仮仕訳
        End If

    End Sub

    ''' <summary>
    ''' 消費税関係メニュー項目のボタンの使用可否を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetShiwakeMenuShohizei()

        ' useKojinMenzei is True when the tax setting for the selector's end date is not exempt
        ' (IsMenzei False), so the three items below are enabled only then. Because InitMenuItem
        ' and RefreshForm both call this, the state follows the current month selection.
        Dim useKojinMenzei As Boolean = Not ShohizeiSetting.GetShohizeiSetting(GetGetsujiSelectorToDate).IsMenzei

        '消費税誤り判定：個人免税の時使用不可
        mnuZaiShiwakeMenu.MenuEnabled("mnuKcShohizeiErrorCheck", useKojinMenzei)                    '消費税・地方消費税誤り判定
        '消費税内訳チェック：個人免税の時使用不可
        mnuZaiShiwakeMenu.MenuEnabled("mnuKcShohizeiUchiwakeCheck", useKojinMenzei)                 '消費税内訳チェック
        '課税区分順ソート設定：個人免税の時使用不可
        mnuZaiShiwakeMenu.MenuEnabled("mnuMsKazeiKubunSortSettei", useKojinMenzei)                  '課税区分順ソート設定
    End Sub

    'フォームの初期化
    Private Sub InitForm()
        '仕訳伝票タテンプレートの作成
        InitShiwakeDenpyoTemplate()

        'スタッカーのチェックボックス追加(「Ver28.0 08.クリップショワーＶ２」にて追加)
        If MyBase.IsOptionLicence("VerR07") = True Then
            ' The stacker context menus are added to the list and to the input panel only when the
            ' "VerR07" option licence is present.
            SetShiwakeListMenu(dgdDenpyoList)
            AddAllControlContextMenu(pnlInputArea)
        End If

        '入力エリアのサイズ初期化
        PanelSizeSetting()
        ' The template is built first, because it fixes MRowHeight, tekiyoCellX and
        ' tekiyoCellWidth before the panel and label setup.
        InitTekiyoLabel()

        ' The key data must exist before RefreshForm(True) filters FurikaeKeyView from it.
        CreateFurikaeKeyData()

        '移動後処理 
        ReAssignmentGuide()

        ' A full refresh: filter the keys, load data from index 0 and initialise the input area.
        RefreshForm(True)

        If Visible = True Then
            ' The balance guide is initialised only when the form is already visible.
            InitZandakaGuide(IsAddedBunsan)
        End If

        ' Numbering and number labels are hidden on both the dictionary editor and the stacker
        ' editor.
        uclShiwakeJisho.IsNumberingShow = False
        uclShiwakeJishoLabelNumber.Visible = False
        uclShiwakeStackerEditor.IsNumberingShow = False
        lblShiwakeStackerNumber.Visible = False

    End Sub

    '再読み込み共通部分
    Private Sub RefreshForm(ByVal filterKbn As Boolean, Optional ByVal dataKbn As Boolean = True, Optional ByVal changeKeyKbn As Boolean = True, Optional ByVal startIndex As Integer = 0, Optional ByVal initInputKbn As Boolean = True)
        '表示メニューの処理
        If MainInputKbn = True OrElse SubInputKbn = True Then
            ' mnuDisplay and mnuKaikeiCheck are enabled only when a main or sub input flag is set
            ' and at least one month is selected.
            If 0 < GetsujiSelector1.GetSelectedCount Then
                '月次が選択されている場合、メニュー使用可
                mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", True)
                mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", True)
            Else
                '月次が未選択の場合、メニュー使用不可
                mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
                mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
            End If
        Else
            mnuZaiShiwakeMenu.MenuEnabled("mnuDisplay", False)
            mnuZaiShiwakeMenu.MenuEnabled("mnuKaikeiCheck", False)
        End If

        '消費税関係メニュー設定（「Ver26.0 32.非課税変更機能の導入」にて追加）
        SetShiwakeMenuShohizei()

        '再取得
        If filterKbn = True Then
            'カレントキーの取得
            FilterFurikaeKeyView(False)
        End If
        ' With dataKbn False no data is fetched; only the current index is moved to startIndex.
        If dataKbn = True Then
            'UI用データ制御テーブル
            GetFurikaeData(changeKeyKbn, startIndex)
        Else
            SetCurrentDenpyoIndex(startIndex) ''仕訳入力処理  伝票がないときの再検索パターン。
        End If

        InitJishoInyo()

        InitButtonArea()

        ' InitInputArea sets CurrentInputAreaMode. When initInputKbn is False, the focus logic
        ' below uses the mode left from before.
        If initInputKbn = True Then
            InitInputArea()
        End If

        ' Redraw is off while the scroll bar is reset to 0 and the list is rebound, so the grid
        ' repaints once.
        dgdDenpyoList.Redraw = False
        ''スクロールバーの再設定
        vsbDenpyoIchiran.Value = 0
        '一覧セット
        ReBindShiwakeDenpyo()
        dgdDenpyoList.Redraw = True

        '再検索が設定されていないファンクションキーを初期化
        ClearFunction(FunctionType.F2Key)
        ' F2, F3, Shift+F7 and Shift+F9 are cleared on every refresh.
        ClearFunction(FunctionType.F3Key)
        ClearFunction(FunctionType.SF7Key)
        ClearFunction(FunctionType.SF9Key)

        'フォーカス制御/ファンクション設定
        If 0 < GetsujiSelector1.GetSelectedCount Then
            ' With months selected and the input area Disabled, focus goes to the month selector
            ' and the function keys are initialised. In any other mode the voucher at
            ' CurrentDenpyoIndex is shown and its first input gets focus.
            If CurrentInputAreaMode = InputAreaMode.Disabled Then
                '初期表示時
                GetsujiSelector1.Select()
                InitFunctionKey()
            Else
                ShowInputAreaByIndex(CurrentDenpyoIndex, False, True)
                SelectFirstInputControl()
            End If
        Else
            GetsujiSelector1.Select()
            InitFunctionKey()
        End If
    End Sub

    '再度タテデータ取得
    Private Sub RefreshShiwakeData(ByVal modifiedSerialNumber() As Integer)
        ' The progress display stays open until CloseProgress at the end.
        ShowProgress(True)

        '最終表示されている伝票情報を保持
        Dim tmpCurrentKeyData As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = (New CZaiFurikaeKeyData()).C_ZaiFurikaeKey.NewC_ZaiFurikaeKeyRow
        If CurrentFurikaeDenpyo Is Nothing = False Then
            tmpCurrentKeyData.ItemArray = CurrentFurikaeDenpyo.ItemArray
        End If
        GetFurikaeHeaderArea(tmpCurrentKeyData)

        '検索キーデータの再設定
        SortTannitsuData()
        CreateFurikaeKeyData()
        FilterFurikaeKeyView(False)

        ' If no voucher was current, the snapshot stays blank and the index lookup is skipped.
        If tmpCurrentKeyData.NDenpyoNumber Is DBNull.Value = False Then
            '再設定後の対象伝票インデックスを再設定
            ResetCurrentKeyIndex(tmpCurrentKeyData.DenpyoNumber, tmpCurrentKeyData.DenpyoDate, tmpCurrentKeyData.KessanKbn)
        End If

        'RefreshForm()　共通部分
        RefreshForm(False, True, True, -1)

        ' Unlike InitForm, this reinitialises the balance guide without checking Visible.
        InitZandakaGuide(False)

        '「Ver28.0 01.仕訳作成情報の取得」にて追加
        UpdateGetsujiSelecter()

        CloseProgress()
    End Sub

    '仕訳伝票テンプレートの作成
    Private Sub InitShiwakeDenpyoTemplate()

        ' All edits go to a clone of the grid's template; the grid itself changes only when the
        ' clone is saved to a stream and loaded back.
        Dim temp As GrapeCity.Win.ElTabelle.Template = dgdDenpyoList.Template.Clone
        Dim noteComboItem As GrapeCity.Win.ElTabelle.Editors.ComboItem
        Dim ImageStream As System.IO.MemoryStream


        '付箋項目コンボの設定出力
        Dim NoteEditor As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
        ' A read-only combo that shows only images, one item per image in ClipNoteImageList, using
        ' the index as its value. With 3 images the values are "0", "1" and "2".
        With NoteEditor
            .Editable = False
            .DropDownItemsStyle = ElTabelle.Editors.DropDownItemsStyle.LargeImage
            .TextBoxStyle = ElTabelle.Editors.TextBoxStyle.None
            .ShowDropDown = ElTabelle.Editors.Visibility.Always
            .ImageWidth = 30
        End With
        For i As Integer = 0 To Me.ClipNoteImageList.Images.Count - 1
            '付箋のみのアイテムを追加
            noteComboItem = New GrapeCity.Win.ElTabelle.Editors.ComboItem
            With noteComboItem
                .Value = i.ToString
                .Content = i.ToString
                .Image = Me.ClipNoteImageList.Images(i)
                NoteEditor.Items.Add(noteComboItem)
            End With
        Next
        ' One editor instance is shared by both note cells.
        temp.Cells(9, 2).Editor = NoteEditor
        temp.Cells(13, 2).Editor = NoteEditor

        '付箋メモ項目のセット
        If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("0") Then
            '０（行なし）の場合
            temp.Cells.SetRowHeight(2, 0)
        ElseIf Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1") Then
            '１（一行あり）の場合
            temp.Cells.SetRowHeight(2, temp.Cells.GetRowHeight(1)) '行の表示をありにする。
            '召喚項目
            Dim FintechEditor As New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor
            With FintechEditor
                .Editable = False
                .DropDownItemsStyle = ElTabelle.Editors.DropDownItemsStyle.LargeImage
                .TextBoxStyle = ElTabelle.Editors.TextBoxStyle.None
                .ShowDropDown = ElTabelle.Editors.Visibility.Always
                ' The same pattern as the note editor, with a narrower image width and the images
                ' from FintechImageList.
                .ImageWidth = 15
            End With
            For i As Integer = 0 To Me.FintechImageList.Images.Count - 1

                '召喚画像の追加
                noteComboItem = New GrapeCity.Win.ElTabelle.Editors.ComboItem
                With noteComboItem
                    .Value = i.ToString
                    .Content = i.ToString
                    .Image = Me.FintechImageList.Images(i)
                    FintechEditor.Items.Add(noteComboItem)
                End With

            Next
            temp.Cells(10, 2).Editor = FintechEditor
            temp.Cells(14, 2).Editor = FintechEditor
        End If
        'ContSubN,ContSubIns,ContSubAdd,ContMainN,ContMainIns,ContMainAddによる、独自の色テーマを設定している
        If isFormColorChange = True Then

            temp.Cells(0, 0).BackColor = formBackColor
            temp.Cells(0, 1).BackColor = formBackColor
            temp.Cells(0, 0).ForeColor = formForeColor
            temp.Cells(0, 1).ForeColor = formForeColor

            temp.Cells.BackColor = formBackColor
            temp.Cells.DisabledBackColor = formBackColor
            temp.Cells.ForeColor = formForeColor
            temp.Cells.DisabledForeColor = formForeColor
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(0, 0, dgdDenpyoList.MaxColumns - 1, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, 2), GrapeCity.Win.ElTabelle.Borders.All)

            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(1, 0, 1, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(1, 2, 1, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)

            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(3, 0, 3, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(8, 0, 8, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(8, 2, 8, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(KashikataStartColumn, 0, KashikataStartColumn, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(KashikataStartColumn, 2, KashikataStartColumn, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)

            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(16, 0, 16, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(21, 0, 21, 1), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(21, 2, 21, 2), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.Right)

            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(2, 2, 2, 2), New GrapeCity.Win.ElTabelle.BorderLine(Color.Black, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Right)
            temp.Cells.SetBorder(New GrapeCity.Win.ElTabelle.TRange(KashikataEndColumn, 2, KashikataEndColumn, 2), New GrapeCity.Win.ElTabelle.BorderLine(Color.Black, GrapeCity.Win.ElTabelle.BorderLineStyle.Thin), GrapeCity.Win.ElTabelle.Borders.Right)

            temp.Cells.EdgeLine = New GrapeCity.Win.ElTabelle.GridLine(ElTabelle.GridLineStyle.Thick, formSingleBorderColor)
            temp.ColumnHeaders.BackColor = LabelBackColor
            temp.ColumnHeaders.ForeColor = formForeColor
            temp.ColumnHeaders.SetBorder(New GrapeCity.Win.ElTabelle.TRange(0, 0, dgdDenpyoList.MaxColumns - 1, 0), New GrapeCity.Win.ElTabelle.BorderLine(formSingleBorderColor, GrapeCity.Win.ElTabelle.BorderLineStyle.Solid), GrapeCity.Win.ElTabelle.Borders.All)

            ' Each number editor is read, changed and written back so that negative amounts take
            ' the theme foreground colour.
            Dim tmpNumberEditor As ElTabelle.Editors.NumberEditor
            tmpNumberEditor = temp.Cells(1, 0).Editor
            tmpNumberEditor.NegativeColor = formForeColor
            temp.Cells(1, 0).Editor = tmpNumberEditor

            tmpNumberEditor = temp.Cells(2, 2).Editor
            tmpNumberEditor.NegativeColor = formForeColor
            temp.Cells(2, 2).Editor = tmpNumberEditor

            tmpNumberEditor = temp.Cells(21, 0).Editor
            tmpNumberEditor.NegativeColor = formForeColor
            temp.Cells(21, 0).Editor = tmpNumberEditor

            tmpNumberEditor = temp.Cells(KashikataEndColumn, 2).Editor
            tmpNumberEditor.NegativeColor = formForeColor
            temp.Cells(KashikataEndColumn, 2).Editor = tmpNumberEditor

            '製作したテンプレートをメモリストリームに保存、読込
        End If

        ' Saving to a memory stream and loading the stream back applies the edited template to
        ' dgdDenpyoList.
        ImageStream = New System.IO.MemoryStream
        GrapeCity.Win.ElTabelle.TemplateFileProcessor.Save(ImageStream, temp)
        dgdDenpyoList.LoadTemplate(ImageStream)

        '行の高さを保持しておく
        MRowHeight = 0
        For mr As Integer = 0 To dgdDenpyoList.Template.RowHeaders.MaxRows - 1
            MRowHeight += dgdDenpyoList.Template.RowHeaders(0, mr).Size.Height
        Next

        ' tekiyoCellX is the total width of columns 0–7, which is the x offset of column 8. With
        ' eight 30-pixel columns it is 240.
        tekiyoCellX = 0
        For col As Integer = 0 To 7
            tekiyoCellX += dgdDenpyoList.Template.ColumnHeaders(col, 0).Size.Width
        Next

        ' tekiyoCellWidth adds up the widths of columns 8 through KarikataEndColumn.
        tekiyoCellWidth = 0
        For col As Integer = 8 To KarikataEndColumn
            tekiyoCellWidth += dgdDenpyoList.Template.ColumnHeaders(col, 0).Size.Width
        Next

    End Sub

    ''' <summary>
    ''' 選択された期月に未確定月が含まれているかを返します。
    ''' </summary>
    ''' <returns>Boolean</returns>
    ''' <remarks></remarks>
    Private Function IsSelectedNoKakuteiTsuki() As Boolean

        Dim result As Boolean = False

        ' Checks months 1–16 through the form's default indexed property and stops at the first
        ' selected month whose state is none of the five excluded states. For example, a selected
        ' month in TsukiKakutei is skipped, and a selected month in any other state returns True.
        For i As Integer = 1 To 16
            ' 月が選択されている AndAlso 
            ' 月が確定ではない AndAlso 
            ' 月が項目固定確定ではない AndAlso 
            ' 月が手仕訳作成日ではない AndAlso 
            ' 月が領収書ではない AndAlso
            ' 月が見積計上ではない場合、下記が実行
            If Me(i) _
                AndAlso GetsujiButtonDecisionState(i) <> ZaiFwGetsujiSelector.TsukiState.TsukiKakutei _
                AndAlso GetsujiButtonDecisionState(i) <> ZaiFwGetsujiSelector.TsukiState.TsukiKomokuKoteiKakutei _
                AndAlso GetsujiButtonDecisionState(i) <> ZaiFwGetsujiSelector.TsukiState.TsukiTeshiwake _
                AndAlso GetsujiButtonDecisionState(i) <> ZaiFwGetsujiSelector.TsukiState.TsukiRyoshusho _
                AndAlso GetsujiButtonDecisionState(i) <> ZaiFwGetsujiSelector.TsukiState.TsukiMitsumori _
                Then

                result = True
                Exit For
            End If
        Next

        Return result

    End Function

    '入力エリアの制御を行う
    Private Sub InitInputArea()

        ' No month selected gives Disabled. Any selected month that is not finalised gives Add.
        ' Otherwise the mode is Reference when the key view has rows and Disabled when it has
        ' none. ReSetInputArea then applies the chosen mode.
        If GetsujiSelector1.GetSelectedCount = 0 Then
            'データがない場合、入力不能
            CurrentInputAreaMode = InputAreaMode.Disabled
        Else
            If IsSelectedNoKakuteiTsuki() Then
                '対象月に未確定月がある場合
                CurrentInputAreaMode = InputAreaMode.Add
            Else
                If 0 < FurikaeKeyView.Count Then
                    '対象期に表示データがある場合
                    CurrentInputAreaMode = InputAreaMode.Reference
                Else
                    'データが表示されない場合
                    CurrentInputAreaMode = InputAreaMode.Disabled
                End If
            End If
        End If

        ReSetInputArea()

    End Sub

End Class
