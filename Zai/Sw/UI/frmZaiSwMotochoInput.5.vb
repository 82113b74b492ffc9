' Handles the function keys, splitter, stacker-copy and filter events of the ledger input form,
' and loads the data those handlers work on. The ledger rows live in
' CZaiMotochoResultData.C_ZaiMotochoResult and are shown through ShiwakeDataView, while the full
' journal rows sit in ShiwakeInterfaceData.TannitsuInfoDs. SF5 first checks the confirmed months
' and saves pending input, then opens the bulk replace dialog. On OK it rewrites the matching
' TannitsuInfoDs rows, reloads the ledger rows, flags the replaced serials so they pass the
' filter, and rebinds the grid. The filter handler clears those flags again, so a replacement only
' bypasses the filter until the next filter is set.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.UI
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Infragistics.Win.Misc

Partial Public Class frmZaiSwMotochoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "定数"
    ''' <summary>
    ''' Compared with each view row's Syubetsu when a filter is set, to pick the first row of this
    ''' kind when the previous serial number is no longer visible.
    ''' </summary>
    Private Const ShubetsuMeisai As Integer = 10 '種別（明細）
#End Region

#Region "メンバー変数"
#End Region

#Region "元帳関連のイベントの処理"

#Region "SF5:一括置換"
    ''' <summary>
    ''' SF5:一括置換
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoInput_SF5KeyDown() Handles Me.SF5KeyDown
        ' Both are declared outside the Try so the Finally block can close the progress dialog and
        ' dispose the month data on every exit path, including the early Exit Sub branches.
        Dim progressDialog As JalnorexProgressDialog = Nothing
        Dim TsukisuData As CZaiTsukisuData = Nothing
        Try
            'フォーカス移動
            If Not uclBaseFunction.SF5Enabled Then
                Exit Sub
            End If

            ' Runs before any month check, so the list and input area are validated before the
            ' replacement is even considered.
            CheckShiwakeListAndInputArea()

            TsukisuData = TsukisuCalcGW.GetTsukiInfoDBLess(UserContext, 1,
                                                      ShiwakeInputStartMonth)

            Dim columnNameFormat As String
            Dim kiKbnValue As String
            Dim kakuteiTsukiEndCount As Integer

            ' A Kessan period checks months 1 to 3 in the KakuteiTsukiKbnYoku columns with KiKbn
            ' '0'. Any other period checks months 1 to 13 in the KakuteiTsukiKbn columns with
            ' KiKbn '1'. An advisor (Komonsaki) user reads the Komonsaki-prefixed column of the
            ' same name.
            If MyDataHolder.KiKbn = ZaiFwConst.KiKbn.Kessan Then
                kiKbnValue = "0"
                kakuteiTsukiEndCount = 3
                If UserContext.User.IsKomonsakiUser Then
                    columnNameFormat = "KomonsakiKakuteiTsukiKbnYoku{0}"
                Else
                    columnNameFormat = "KakuteiTsukiKbnYoku{0}"
                End If
            Else
                kiKbnValue = "1"
                kakuteiTsukiEndCount = 13
                If UserContext.User.IsKomonsakiUser Then
                    columnNameFormat = "KomonsakiKakuteiTsukiKbn{0}"
                Else
                    columnNameFormat = "KakuteiTsukiKbn{0}"
                End If
            End If

            Dim currentKakuteitsuki As Integer
            For i As Integer = 1 To kakuteiTsukiEndCount
                currentKakuteitsuki = i
                ' Only row 0 of the confirmed-month table is read; for example, a normal period
                ' with i = 5 reads column KakuteiTsukiKbn5, and a false or null value skips that
                ' month.
                If NullReplace.NBool(ShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsuki(0)(String.Format(columnNameFormat, currentKakuteitsuki))) Then
                    ' Builds a filter such as "KiKbn='0' and Tsukisu=2 and ShiwakeInputUmu=1", so
                    ' only months that allow journal input are tested further.
                    Dim result = DirectCast(TsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn='{0}' and Tsukisu={1} and ShiwakeInputUmu=1", kiKbnValue, currentKakuteitsuki)), CZaiTsukisuData.C_ZaiTsukisuRow())
                    If result.Length > 0 Then
                        ' For month 13, replacement is refused if any loaded ledger row has a
                        ' Zeiritsu other than -1. For other months, it is refused if any row has
                        ' ShiwakeInputUmu 0. Both tests scan every loaded result row.
                        If result(0).Tsukisu = 13 Then
                            If CZaiMotochoResultData.C_ZaiMotochoResult.Any(Function(c) c.Zeiritsu <> -1) Then
                                UIUtil.ShowMessage(UserContext, "Zai_Err_ChikanKakuteitsukiExists", "", "", "", "", "", "")
                                Exit Sub
                            End If
                        Else
                            If CZaiMotochoResultData.C_ZaiMotochoResult.Any(Function(c) _
                                                                                               c.ShiwakeInputUmu = 0) Then
                                UIUtil.ShowMessage(UserContext, "Zai_Err_ChikanKakuteitsukiExists", "", "", "", "", "", "")
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next

            ' Saving and closing the stacker guide happen before the dialog opens, so they take
            ' effect even when the dialog is cancelled.
            WriteDB()
            CloseShiwakeStackerGuide()
            Using form As New frmZaiSpIkkatsuChikan()
                ' The dialog gets its years from the computed period dates, but its month fields
                ' take FromTsuki and ToTsuki exactly as stored in the data holder.
                Dim fromDate As DateTime = TsukisuCalcGW.GetTsukiFromDateDBLess(UserContext, KiKbn,
                                                                                MyDataHolder.FromTsuki,
                                                                                ShiwakeInputStartMonth)
                Dim toDate As DateTime = TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, KiKbn,
                                                                            MyDataHolder.ToTsuki,
                                                                            ShiwakeInputStartMonth)
                Dim chikanInfo As CZaiShiwakeSearchKekkaInfoData

                chikanInfo = ConvertTannitsuInfoToShiwakeInfo(True)
                form.KiKbn = KiKbn
                form.DenpyoDateYearFrom = fromDate.Year
                form.DenpyoDateMonthFrom = MyDataHolder.FromTsuki
                form.DenpyoDateYearTo = toDate.Year
                form.DenpyoDateMonthTo = MyDataHolder.ToTsuki
                form.ChikanInfo = chikanInfo

                ' Everything below runs only when the dialog returns OK; a cancel just leaves the
                ' Using block.
                If FormController.Instance.ShowDialog(form, Me, Nothing) = DialogResult.OK Then
                    progressDialog = New JalnorexProgressDialog
                    progressDialog.Title = "処理中....."
                    progressDialog.Message = "データ再取得中です。" & vbCrLf & "しばらくお待ちください。"
                    progressDialog.TextVisible = True
                    progressDialog.UseWaitMessage = True
                    progressDialog.Maximum = 100
                    progressDialog.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
                    progressDialog.Show(Me)
                    ' DoEvents lets the progress dialog paint before the long reload starts.
                    Application.DoEvents()

                    ' The filter concatenates to "ShiwakeInputUmu = True". If no month row
                    ' matches, Compute returns DBNull and CDate throws, which ends in the Catch
                    ' message.
                    Dim min As DateTime = CDate(TsukisuData.C_ZaiTsukisu.Compute("MIN(KikanFrom)", "ShiwakeInputUmu = " & True))
                    Dim max As DateTime = CDate(TsukisuData.C_ZaiTsukisu.Compute("MAX(KikanTo)", "ShiwakeInputUmu = " & True))
                    ' The dialog's serial number list is copied into a typed Integer array, so
                    ' every element must be an Integer or the cast fails.
                    Dim list As Integer() =
                        DirectCast(form.SerialNumberList.ToArray(GetType(Integer)), Integer())

                    Dim sw As New ZaiSwSuitochoInputLogicGW
                    Dim shiwakedata As CZaiTannitsuInfoData = sw.GetShiwakeListBySerialNumber(Me.UserContext, min,
                                                                                              max, 0,
                                                                                              BasicInfoData, list)

                    ' Auto-numbering and the primary key of the fetched table are switched off
                    ' before its TanitsuUIKanriID values are overwritten with those of the rows
                    ' already in memory.
                    shiwakedata.C_ZaiTannitsuInfo.TanitsuUIKanriIDColumn.AutoIncrement = False
                    shiwakedata.C_ZaiTannitsuInfo.PrimaryKey = Nothing

                    For Each item As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In shiwakedata.C_ZaiTannitsuInfo.Rows
                        Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = item
                        ' Fetched rows are matched to in-memory rows by SerialNumber plus
                        ' ChildDataNumber. If a fetched row has no match, target is Nothing, the
                        ' next line throws, and control goes to the Catch.
                        Dim target As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.FirstOrDefault(Function(x) x.SerialNumber = row.SerialNumber AndAlso x.ChildDataNumber = row.ChildDataNumber)
                        item.TanitsuUIKanriID = target.TanitsuUIKanriID
                        ' Keeps the in-memory UI id, then copies every column value by position
                        ' into the existing row. Both rows are of the same typed table.
                        target.ItemArray = item.ItemArray
                    Next
                    ' Marks the copied values as unchanged, so the refreshed rows do not count as
                    ' pending edits.
                    ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.AcceptChanges()

                    '基データの再取得
                    Dim dstmp As CZaiMotochoResultData
                    ' SearchType 0 reloads through gwMotochoLogic and 1 through the search
                    ' gateway. Any other value leaves dstmp Nothing, so the cleared table stays
                    ' empty and the no-data branch below runs.
                    If MyDataHolder.SearchType = 0 Then
                        dstmp = gwMotochoLogic.GetMotochoList(UserContext, MyDataHolder.ShoriKubun, 1, 0, MyDataHolder.MotochoData)
                    ElseIf MyDataHolder.SearchType = 1 Then
                        dstmp = New ZaiGtSearchMotochoLogicGW().GetMotochoList(UserContext, 1, 0,
                                                                               MyDataHolder.SearchMotochoLogicData)
                    End If
                    ' The table is cleared and refilled with Merge rather than replaced, so
                    ' bindings to the existing table object keep working.
                    CZaiMotochoResultData.C_ZaiMotochoResult.Clear()
                    If dstmp IsNot Nothing Then
                        CZaiMotochoResultData.C_ZaiMotochoResult.Merge(dstmp.C_ZaiMotochoResult)
                        For Each windowSerialNumber As Integer In list
                            Dim curSerialNumber As Integer = windowSerialNumber
                            For Each s In CZaiMotochoResultData.C_ZaiMotochoResult.
                                                     Where(Function(w) w.SerialNumber = curSerialNumber)
                                'フィルタリングをスルーした仕訳を表示するためのフラグ
                                s.IsFilterEdit = True
                            Next
                        Next
                    End If

                    '色設定をリセット
                    Dim colorData = ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData
                    ' The rebuilt rows lose their colour flags, so they are recomputed from the
                    ' colour search settings stored in the data holder.
                    ReSetMotochoColorFlg(colorData.ColorInputKbn,
                                         colorData.ColorZeiritsuKbn,
                                         colorData.ColorKazeiKbnFrom,
                                         colorData.ColorKazeiKbnTo,
                                         colorData.ColorSeikyuKbn)

                    'フィルターでチェックしているのに、空で帰ってきた時
                    Dim bolFirstZai As Boolean = Not CZaiMotochoResultData.C_ZaiMotochoResult.Any
                    ' Set when rows came back but the active filter hides every one of them.
                    Dim bolNothingFiterZai As Boolean = False
                    'シリアルナンバーを加える
                    For Each serialNumber As Integer In form.SerialNumberList
                        Dim sn As Integer = serialNumber
                        ' Serials are added only once, so replacing the same entry twice keeps a
                        ' single entry in modifiedSerialNumber.
                        If modifiedSerialNumber.Contains(sn) = False Then
                            modifiedSerialNumber.Add(sn)
                        End If
                    Next
                    ' The modified state and a fresh array snapshot are stored only when the
                    ' dialog actually returned serial numbers.
                    If form.SerialNumberList.Count > 0 Then
                        MyDataHolder.IsModified = True
                        MyDataHolder.ModifiedSerialNumber = modifiedSerialNumber.ToArray()
                    End If
                    If bolFirstZai Then
                        ' 2010/11/11 Add Start ------------------------------
                        ReBindShiwakeDenpyo()
                        '追加処理の実行
                        InitInputArea()
                        ' With nothing to show, SF6 is cleared, the grid is disabled if it has no
                        ' rows, and the filters are reset before the no-data message is shown.
                        ClearFunction(FunctionType.SF6Key)
                        If dgdMotochoList.MaxMRows = 0 Then
                            dgdMotochoList.Enabled = False
                        End If
                        pnlFilter.ClearAllFilter()
                        btnFilter.Appearance.ForeColor = Color.Black
                        ShowInfoPanel(
                            LanguageData.GetMessageText("Zai_Info_SearchNoData")(1), 5, False, True)
                        Exit Sub
                        ' 2010/11/11 Add End   ------------------------------
                    ElseIf bolFirstZai = False AndAlso ShiwakeDataView.Count = 0 Then
                        ' Clearing the filter here lets the rebinding below show all reloaded
                        ' rows; the message is shown only after the input area has been placed.
                        bolNothingFiterZai = True
                        pnlFilter.ClearAllFilter()
                        btnFilter.Appearance.ForeColor = Color.Black
                    End If

                    ReBindShiwakeDenpyo()
                    ' Places the input area on the first entry found by searching from index -1.
                    ShowInputAreaByIndex(GetNextShiwakeIndex(-1, True), False, True)
                    If bolNothingFiterZai Then
                        ShowInfoPanel(LanguageData.GetMessageText("Zai_Info_SearchNoFiterData")(1), 5, False, True)
                    End If
                End If
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF5:一括置換を実行するときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Runs on success, on cancel, on the early exits and after exceptions, so the progress
            ' dialog never stays open.
            If progressDialog IsNot Nothing Then
                progressDialog.Close()
                progressDialog.Dispose()
            End If
            If TsukisuData IsNot Nothing Then
                TsukisuData.Dispose()
            End If
        End Try
    End Sub
#End Region

#Region "SF11:前へ挿入"
    ''' <summary>
    ''' SF11：前へ挿入
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoInput_SF11KeyDown() Handles Me.SF11KeyDown
        Try
            'フォーカス移動
            If Not uclBaseFunction.SF11Enabled Then
                Exit Sub
            End If

            CheckShiwakeListAndInputArea()
            '前へ挿入を押下されたとき、入力エリア表示
            isInsertPositionAfter = False
            ShowInputAreaByIndex(CurrentDenpyoIndex, True)

            If Me.FixKomokuKbn = True Then
                ' A fixed item setting is released before focus moves to the first input control.
                ReleaseFixKomoku()
            End If
            SelectFirstInputControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF11:前へ挿入が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "SF12:後へ挿入"
    ''' <summary>
    ''' SF12：後へ挿入
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoInput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            'フォーカス移動
            If Not uclBaseFunction.SF12Enabled Then
                Exit Sub
            End If

            CheckShiwakeListAndInputArea()
            '後へ挿入を押下されたとき、入力エリア表示
            'ダミーを指定の後に挿入したかどうかのフラグをセット
            isInsertPositionAfter = True
            ShowInputAreaByIndex(CurrentDenpyoIndex, True)

            If Me.FixKomokuKbn = True Then
                ReleaseFixKomoku()
            End If
            SelectFirstInputControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:後へ挿入が押下された時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "スプリッター移動"
    ''' <summary>
    ''' スプリッターを動かした時に発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub splBaseImplantGuide_SplitterMoved(sender As Object, e As SplitterEventArgs) Handles _
        splBaseImplantGuide.SplitterMoved
        Try
            ' Redraw is suspended while the rows are rebound to the new splitter layout, so the
            ' grid is repainted once.
            dgdMotochoList.Redraw = False
            ReBindShiwakeDenpyo()
            dgdMotochoList.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("スプリッターを動かした時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#End Region

#Region "コンポーネント"

#End Region

#Region "継承元から移植"

#Region "PUBLIC:仕訳スタッカー複写のイベント処理"
    '2010/06/03 Ⅰ.(4)　追加
    ''' <summary>
    ''' 仕訳スタッカー複写のイベント処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoInput_ShiwakeStackerDuplicateEvent() Handles Me.ShiwakeStackerDuplicateEvent
        Try
            ' While JishoInyoKbn is set, the copy is ignored.
            If JishoInyoKbn Then
                'キー自動入力が入らない状態にする。
                Exit Sub
            End If

            ' Copying needs a current entry and a mode other than Disabled, Insert or Add;
            ' otherwise only an info message is shown.
            If CurrentShiwakeDenpyo IsNot Nothing _
                AndAlso CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Disabled _
                AndAlso CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Insert _
                AndAlso CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Add Then
                'モードチェック条件追加：追加（※既に入力されているデータをただ単に複写するだけなのでなぜチェックしているのか不明）

                'スタッカーに仕訳を追加
                Dim isError As Boolean = ZaiFwUIUtil.ShiwakeStaker.SetStackShiwake(
                    UserContext,
                    New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) From {CurrentShiwakeDenpyo})
                ' A failed stack call leaves the guide, index and control state untouched.
                If isError = True Then
                    Exit Sub
                End If
                '進化型：ガイドを上書きした場合、即時表示の時のみ
                If TypeOf CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker AndAlso ShiwakeStackerGuide.isInstantDisplay Then
                    'プレ仕訳登録後表示しているものから変わらないかもしれないが、とりえあず処理は設置
                Else
                    StackerBeforeImplantGuide = If(UseImplantGuideArea, CurrentImplantGuide, Nothing)
                End If
                ' The current index and the name of the focused control are recorded alongside the
                ' saved guide.
                StackerBeforeIndex = CurrentDenpyoIndex
                StackerBeforeControl = ActiveControl.Name

                SetSheetRedraw(False)
                UseImplantGuideArea = True
                ' Only the current entry's serial number is handed to the stacker guide before it
                ' is shown and the rows are rebound.
                ShiwakeStackerGuide.AddSerialNumber = New List(Of Integer) From {
                    CurrentShiwakeDenpyo.SerialNumber
                }
                ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.ShiwakeStacker, Nothing)
                ReBindShiwakeDenpyo(True)

                Me.SetSheetRedraw(True)

                ShowInfoPanel("≪仕訳をコピーしました≫", 5, True, False)
            Else
                ShowInfoPanel(LanguageData.GetMessageText("Zai_Info_ShiwakeSelectStopCopy")(1), 5, False, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳コピー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "PUBLIC:フィルター設定"
    Private Overloads Sub pnlFilter_FilterSet(currentSerialNumber As Integer) Handles pnlFilter.FilterSet
        Try
            SetSheetRedraw(False)
            'フィルター表示を初期化
            For Each zaim In CZaiMotochoResultData.C_ZaiMotochoResult.
                                     Where(Function(w) w.IsIsFilterEditNull = False AndAlso w.IsFilterEdit = True)
                zaim.IsFilterEdit = False
            Next

            'フィルタリングのタイミングで自動更新がされる
            UseImplantGuideArea = False

            Dim newIndex As Integer = -1
            ' First tries to stay on the entry with the given serial number. A value of 0 or below
            ' skips this search.
            If currentSerialNumber > 0 Then
                For i As Integer = 0 To ShiwakeDataView.Count - 1
                    Dim dr As CZaiMotochoResultData.C_ZaiMotochoResultRow =
                            DirectCast(ShiwakeDataView(i).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)
                    If dr.SerialNumber = currentSerialNumber Then
                        newIndex = i
                        Exit For
                    End If
                Next
            End If
            ' Falls back to the first row whose Syubetsu is 10. For example, with view rows of
            ' Syubetsu 20, 10, 10, index 1 is chosen.
            If newIndex = -1 Then
                For i As Integer = 0 To ShiwakeDataView.Count - 1
                    Dim dr As CZaiMotochoResultData.C_ZaiMotochoResultRow =
                            DirectCast(ShiwakeDataView(i).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)
                    If dr.Syubetsu = ShubetsuMeisai Then
                        newIndex = i
                        Exit For
                    End If
                Next
                ' With no such row, the handler returns without rebinding, and the Finally still
                ' restores redraw.
                If newIndex = -1 Then
                    Exit Sub
                End If
            End If
            ReBindShiwakeDenpyo(True)

            ' The index is stored before the input area is shown and the view scrolled to it.
            CurrentDenpyoIndex = newIndex
            ShowInputAreaByIndex(newIndex)
            ScrollDenpyo(newIndex)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳フィルター設定時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Redraw is restored on every path, including the early return and exceptions.
            SetSheetRedraw(True)
        End Try
    End Sub
#End Region

#Region "フィルター クリア　押下時の処理"
    Private Sub btnFilterClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilterClear.Click
        Try
            ' Clears all filter conditions held by the filter panel.
            pnlFilter.ClearAllFilter()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳フィルタークリア時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "フィルター 押下時の処理"
    Private Sub btnFilter_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        Try
            FilterPanelControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳フィルター表示の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' 必要なデータをデータベースから取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetDataFromDataBase()
        '年度情報の取得・設定
        jigyoNendoData = TsukisuCalcGW.GetJigyoNendoDBLess(UserContext, ShiwakeInputStartMonth)
    End Sub

    ''' <summary>
    ''' Builds a new interface data object on every call, with display style 0 and no ledger
    ''' dataset, then fills its journal rows and the output style data.
    ''' </summary>
    Private Sub GetDataFromLogic()

        '入力者情報データの初期化
        '売掛管理情報
        ShiwakeInterfaceData = New ZaiSwShiwakeInterfaceData
        ' Display style 0 is set on the new object before its journal rows are filled.
        ShiwakeInterfaceData.Hyojikeishiki = 0
        ShiwakeInterfaceData.ChoboInfoDs = Nothing
        ' Reuses the journal rows already held by the base data holder. Only when none exist are
        ' they fetched for the FromTsuki to ToTsuki period, with no serial number list, unlike the
        ' SF5 reload.
        If ShiwakeInputBaseDataHolder.TannitsuInfoDs Is Nothing Then
            '入力者情報　単一情報の取得・設定
            Dim tmpFromDate As DateTime = TsukisuCalcGW.GetTsukiFromDateDBLess(UserContext, KiKbn,
                                                                               FromTsuki,
                                                                               ShiwakeInputStartMonth)
            Dim tmpToDate As DateTime = TsukisuCalcGW.GetTsukiToDateDBLess(UserContext, KiKbn,
                                                                           ToTsuki,
                                                                           ShiwakeInputStartMonth)
            '初期データ表示時モードは表示のためモード終行
            ShiwakeInterfaceData.TannitsuInfoDs = New ZaiSwSuitochoInputLogicGW().GetShiwakeListBySerialNumber(UserContext(),
                                                                                                 tmpFromDate,
                                                                                                 tmpToDate, 0,
                                                                                                 BasicInfoData,
                                                                                                 Nothing)
        Else
            '入力者情報　単一情報の取得・設定
            ShiwakeInterfaceData.TannitsuInfoDs = ShiwakeInputBaseDataHolder.TannitsuInfoDs
        End If
        '出力名称は年度管理で扱うようなので、年度区分を問わない
        m_outputStyleData = New ZaiFw2OutputStyleLogicGW().GetData(UserContext)
    End Sub
#End Region
End Class
