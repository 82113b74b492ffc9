' Runs the user actions of this input form: copying the current entry onto the stacker, applying
' and clearing the list filter, deleting or restoring an entry, moving to the previous or next
' entry, and printing the search results. Each handler wraps its work in a Try block that reports
' any exception through UIUtil.ShowErrorMessage, so no exception leaves a handler. The handlers
' share form state: CurrentDenpyoIndex, CurrentShiwakeDenpyo, ShiwakeDataView and
' UseImplantGuideArea. Most follow the same order: suspend sheet redraw, change the data or filter
' state, call ReBindShiwakeDenpyo, show the input area at an index, then resume redraw. While a
' continuous search is active, F8, F9 and F11 act on the search instead of doing normal navigation
' or printing.
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway

Partial Public Class frmZaiSwNikkichoInput
    Inherits frmZaiSwZaimu2InputBase

#Region "プロパティ"


    '仕訳検索結果情報

    '出力スタイル情報

#End Region

    ''' <summary>
    ''' 伝票コピー
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkichoInput_ShiwakeSrackDuplicateEvent()

        Try
            ' When JishoInyoKbn is set, the copy is skipped silently, with no message.
            If JishoInyoKbn Then Return
            ' A copy needs a selected entry. If there is no current entry, or the input area is
            ' Disabled, in Add mode or in Insert mode, the user gets a message and nothing is
            ' stacked.
            If CurrentShiwakeDenpyo Is Nothing OrElse CurrentInputAreaMode = InputAreaMode.Disabled _
             OrElse CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
                ShowInfoPanel("≪仕訳が選択されていません≫", 5, False, True)
                Exit Sub
            End If

            '仕訳スタックャーに一件追加する
            If ZaiFwUIUtil.ShiwakeStaker.SetStackShiwake(UserContext, New List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) _
                                                                   From {CurrentShiwakeDenpyo}) Then
                ' If SetStackShiwake returns True, the handler stops here without showing the
                ' stacker guide or the "copied" message.
                Exit Sub
            ElseIf Not TypeOf CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker OrElse Not ShiwakeStackerGuide.isInstantDisplay Then
                '仕訳スタックのInstant表示でない時は移し変え前のコントロールと添え字覚えておく
                StackerBeforeImplantGuide = If(UseImplantGuideArea, CurrentImplantGuide, Nothing)
            End If

            ' The current index and the name of the focused control are stored in form fields
            ' before the stacker guide takes over the guide area.
            StackerBeforeIndex = CurrentDenpyoIndex
            StackerBeforeControl = Me.ActiveControl.Name
            ' Redraw stays off while the guide is shown and the list is rebound, and it is
            ' switched back on only after ReBindShiwakeDenpyo finishes.
            SetSheetRedraw(False)
            UseImplantGuideArea = True
            ' The guide gets a one-element list holding the serial number of the entry that was
            ' just copied.
            ShiwakeStackerGuide.AddSerialNumber = New List(Of Integer) From {CurrentShiwakeDenpyo.SerialNumber}
            ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.Stacker, Nothing)
            ReBindShiwakeDenpyo(True)
            SetSheetRedraw(True)
            ShowInfoPanel("≪仕訳をコピーしました≫", 5, True, False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳コピー処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

    ''' <summary>
    ''' フィルター設定時処理
    ''' </summary>
    ''' <param name="currentSerialNumber"></param>
    ''' <remarks></remarks>
    Private Sub pnlFilter_FilterSet(ByVal currentSerialNumber As Integer) Handles pnlFilter.FilterSet
        Try
            SetSheetRedraw(False)

            'フィルタ編集中フラグOFF
            For Each shiwakeRow As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow _
             In m_ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Where(Function(r) r.IsFilterEdit = True)
                ' Every row still flagged IsFilterEdit is reset, so no row keeps its editing mark
                ' once the filter is applied.
                shiwakeRow("IsFilterEdit") = False
            Next

            ' Applying a filter closes the guide area, so the input area gets the full space
            ' again.
            UseImplantGuideArea = False

            Dim i As Integer
            Dim currentDenpyoChangedIndex As Integer = -1
            ' A serial number is searched for only when it is positive; zero or a negative value
            ' skips the search and the first row is used.
            If currentSerialNumber > 0 Then
                '最終位置で見つかったインデックスをセット
                For i = 0 To ShiwakeDataView.Count - 1
                    ' The first row whose SerialNumber matches wins. For example, serial 120 at
                    ' view position 3 gives index 3; if the filter removed it, the index stays -1
                    ' and becomes 0 below.
                    If DirectCast(ShiwakeDataView(i).Row, _
                                  CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow).SerialNumber = currentSerialNumber Then
                        currentDenpyoChangedIndex = i
                        Exit For
                    End If
                Next
            End If
            If currentDenpyoChangedIndex = -1 Then currentDenpyoChangedIndex = 0
            ' The index was found in the view as it stood before this rebind, and it is then
            ' applied to the rebound list.
            ReBindShiwakeDenpyo(True)

            ' CurrentDenpyoIndex is set first, so the input area display and the scroll both use
            ' the same row.
            CurrentDenpyoIndex = currentDenpyoChangedIndex
            ShowInputAreaByIndex(currentDenpyoChangedIndex, False, True, False)
            ScrollDenpyo(currentDenpyoChangedIndex)
            SetSheetRedraw(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳フィルター設定時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub

    ''' <summary>
    ''' フィルタークリアボタン押下時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFilterClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilterClear.Click
        Try
            ' Clearing only delegates to the filter panel; any failure there is reported here.
            pnlFilter.ClearAllFilter()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳フィルタークリア時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' フィルター表示ボタン押下時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFilter.Click
        Try
            ' FilterPanelControl decides how the filter panel is shown.
            FilterPanelControl()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("仕訳フィルター表示の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' F5:削除ボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkichoInput_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' The hotkey follows the F5 button's enabled state, so a disabled F5 does nothing.
            If Not uclBaseFunction.F5Enabled Then Exit Sub
            ' This check runs before CurrentShiwakeDenpyo is read for its month and day.
            CheckShiwakeListAndInputArea()
            ' The handler stops only if both hold: IsKakuteiGappiDBLess returns False for the
            ' entry's month and day, and either GetUseOtherUserFlg(-1) or
            ' GetFixLockNoneGetsujiSelector returns True.
            If Not TsukisuCalcGW.IsKakuteiGappiDBLess(UserContext, KiKbn, CurrentShiwakeDenpyo.DenpyoMonth, CurrentShiwakeDenpyo.DenpyoDay,
                                                      ShiwakeInputStartMonth, ShiwakeKakuteiTsukiData) _
              AndAlso (GetUseOtherUserFlg(-1) OrElse GetFixLockNoneGetsujiSelector(CurrentShiwakeDenpyo.DenpyoMonth, CurrentShiwakeDenpyo.DenpyoDay)) _
              Then Exit Sub
            ' This value is taken before the dialog opens, and it is passed as the index-changed
            ' argument when the input area is shown again.
            Dim isEnableIndexChanged As Boolean = Not IsShownReceiptImage
            ' DeleteKbn decides the action. An entry not marked deleted is offered for deletion; a
            ' marked entry is offered for restoration.
            If Not CurrentShiwakeDenpyo.DeleteKbn Then
                '1.削除 
                Dim result As DialogResult = UIUtil.ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "")
                ' Only Yes proceeds. Any other answer leaves the entry and the list unchanged.
                If result = Windows.Forms.DialogResult.Yes Then
                    DeleteShiwakeDenpyo()
                    ' After the change, the list is rebound and the same CurrentDenpyoIndex is
                    ' shown again, so the view stays on the same position.
                    ReBindShiwakeDenpyo(False)
                    ShowInputAreaByIndex(CurrentDenpyoIndex, False, isEnableIndexChanged, False)
                End If
            ElseIf CurrentShiwakeDenpyo.DeleteKbn Then
                '2.復元
                Dim result As DialogResult = UIUtil.ShowMessage(UserContext, "Zai_Con_DeleteDenpyoBack", "", "", "", "", "", "")
                If result = Windows.Forms.DialogResult.Yes Then
                    RecoveryShiwakeDenpyo()
                    ' Restoration uses the same rebind and redisplay order as deletion.
                    ReBindShiwakeDenpyo(False)
                    ShowInputAreaByIndex(CurrentDenpyoIndex, False, isEnableIndexChanged, False)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F5:削除が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub
    ''' <summary>
    ''' F6:戻るボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkichoInput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' The hotkey follows the F6 button's enabled state.
            If Not uclBaseFunction.F6Enabled Then Exit Sub
            ' PerformClick runs the back button's own Click handler, so F6 and the button share
            ' one code path.
            btnBack.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:戻るを実行するときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
    ''' <summary>
    ''' F8:前の仕訳ボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkichoInput_F8KeyDown() Handles Me.F8KeyDown
        Try
            ' The hotkey follows the F8 button's enabled state.
            If Not uclBaseFunction.F8Enabled Then Exit Sub
            '連続検索中の場合の処理
            If IsRenzokuSearch Then
                '検索時解除していた選択行の色付けを復元
                If Not dgdNikkiChoList.KeepHighlighted Then dgdNikkiChoList.KeepHighlighted = True
                '前の検索結果に移動
                RenzokuSearchNext(False)
                ' In a continuous search, F8 moves to the previous search hit and skips the normal
                ' navigation below.
                Exit Sub
            End If
            ' Index 0 is the first entry. For example, with CurrentDenpyoIndex = 0 the "first
            ' entry" message is shown and nothing moves.
            If CurrentDenpyoIndex > 0 Then
                '移し変えガイドの時は先頭の入力コントロールを選択する
                If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse
                        Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then Me.SelectFirstInputControl()
                '自動入力停止
                StopShiwakeInyo()
                '1行前を表示
                ShowInputAreaByIndex(CurrentDenpyoIndex - 1, False, True, False)
                '検索時解除していた選択行の色付けを復元
                If Not dgdNikkiChoList.KeepHighlighted Then dgdNikkiChoList.KeepHighlighted = True
                ' ActiveControl is checked after ShowInputAreaByIndex, which may have moved the
                ' focus. The SF7 function is cleared unless the focus is on one of the listed code
                ' editors or on the amount or tax fields.
                If TypeOf ActiveControl IsNot ZaiFwSwTekiyoTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwKamokuIDTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwHojoIDTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwBumonIDTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwInputKbnTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwZeiRitsuKbnTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwKazeiKbnTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwSeikyuKbnTextEditor _
                 AndAlso ActiveControl IsNot txtKingaku _
                 AndAlso ActiveControl IsNot txtShohizeigaku _
                Then
                    SetFunction(FunctionType.SF7Key, "")
                End If
                ' When the focus is on the Tekiyo editor, the SF9 function is cleared as well.
                If TypeOf ActiveControl Is ZaiFwSwTekiyoTextEditor Then SetFunction(FunctionType.SF9Key, "")
            Else
                ShowInfoPanel("≪先頭の仕訳です≫", 5, False, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:前の伝票が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' F9:次の仕訳ボタン押下時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkichoInput_F9KeyDown() Handles Me.F9KeyDown
        Try
            ' The hotkey follows the F9 button's enabled state.
            If Not uclBaseFunction.F9Enabled Then Exit Sub
            '連続検索中の場合の処理
            If IsRenzokuSearch Then
                '検索時解除していた選択行の色付けを復元
                If Not dgdNikkiChoList.KeepHighlighted Then dgdNikkiChoList.KeepHighlighted = True
                '次の検索結果に移動
                RenzokuSearchNext(True)
                ' In a continuous search, F9 moves to the next search hit and skips the normal
                ' navigation below.
                Exit Sub
            End If
            ' The last valid index is Count - 1. For example, with 10 rows and CurrentDenpyoIndex
            ' = 9, the "last entry" message is shown.
            If CurrentDenpyoIndex < ShiwakeDataView.Count - 1 Then
                '移し変えガイドの時は先頭の入力コントロールを選択する
                If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse
                        Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then Me.SelectFirstInputControl()
                '自動入力停止
                StopShiwakeInyo()
                '1行先を表示
                ShowInputAreaByIndex(CurrentDenpyoIndex + 1, False, True, False)
                '検索時解除していた選択行の色付けを復元
                If Not dgdNikkiChoList.KeepHighlighted Then dgdNikkiChoList.KeepHighlighted = True
                ' This focus check is the same as in F8: SF7 is cleared unless the focus is on one
                ' of the listed editors or fields.
                If TypeOf ActiveControl IsNot ZaiFwSwTekiyoTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwKamokuIDTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwHojoIDTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwBumonIDTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwInputKbnTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwZeiRitsuKbnTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwKazeiKbnTextEditor _
                 AndAlso TypeOf ActiveControl IsNot ZaiFwSwSeikyuKbnTextEditor _
                 AndAlso ActiveControl IsNot txtKingaku _
                 AndAlso ActiveControl IsNot txtShohizeigaku _
                Then
                    SetFunction(FunctionType.SF7Key, "")
                End If
                If TypeOf ActiveControl Is ZaiFwSwTekiyoTextEditor Then SetFunction(FunctionType.SF9Key, "")
            Else
                ShowInfoPanel("≪最後の仕訳です≫", 5, False, True)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:次の伝票が押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try


    End Sub
    ''' <summary>
    ''' F11:印刷処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkichoInput_F11KeyDown() Handles Me.F11KeyDown
        Try
            '連続検索中の場合の処理
            If IsRenzokuSearch Then
                ' During a continuous search, F11 calls CallRenzokuSearchShiji and does not print.
                CallRenzokuSearchShiji()
                Exit Sub
            End If
            '印刷
            Dim outputInfoColl As New OutputInfoCollection
            Dim zaigtShiwakeNikkichoOutputResultData As ZaiGtShiwakeNikkichoOutputResultData
            ' The Using block disposes the progress dialog even if report creation throws.
            Using progress As New JalnorexProgressDialog
                progress.Title = "処理中....."
                progress.Message = String.Format("ただいま処理中です。{0}しばらくお待ちください。", ControlChars.NewLine)
                progress.TextVisible = True
                progress.UseWaitMessage = True
                progress.Maximum = 100
                progress.Value = 0
                progress.Style = Infragistics.Win.UltraWinProgressBar.ProgressBarStyle.Default
                progress.Show(Me)
                ' DoEvents lets the dialog paint before the long report creation blocks the UI
                ' thread.
                Application.DoEvents()


                'ORDER BY句の設定
                Dim outputView As New DataView(ShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo)
                ' Rows are sorted by KiKbn descending, then by GetShiwakeSortKey, then by
                ' IsZeinukiSeparation ascending. For example, the key "A" gives "KiKbn
                ' desc,A,IsZeinukiSeparation asc".
                outputView.Sort = "KiKbn desc," & GetShiwakeSortKey() & ",IsZeinukiSeparation asc"

                '描画処理固有の入力をするデータクラス
                Dim newShiwakeSearchKekkaInfoData As New CZaiShiwakeSearchKekkaInfoData
                ' DataView.ToTable builds a new table in the sorted order. Merging it into a fresh
                ' dataset gives the report a sorted set of rows that is separate from the form's
                ' bound table.
                newShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Merge(outputView.ToTable)

                'データセットを作成するロジッククラスの呼び出し
                zaigtShiwakeNikkichoOutputResultData = _
                    New ZaiGtShiwakeNikkichoOutputCreateLogicGW().CreateReportData(UserContext, KiKbn, 1, Nothing, _
                                                                       newShiwakeSearchKekkaInfoData, m_outputStyleData.Copy, False)
                newShiwakeSearchKekkaInfoData = Nothing
                ' The created report data is registered under the "ZaiGtShiwakeNikkichoOutputEdit"
                ' key as a single report.
                outputInfoColl.add(UserContext, "ZaiGtShiwakeNikkichoOutputEdit", 1, _
                       ReportSyurui.Only, False, Nothing, zaigtShiwakeNikkichoOutputResultData)

                ' The progress dialog is closed before the report viewer opens, and Activate then
                ' gives focus back to this form.
                progress.Close()
            End Using
            Me.Activate()
            Dim originalFontUse As Boolean = ZaiFwUIUtil.GetOriginalFontUse(UserContext)
            Dim reportController As New ReportController(Me)
            ' The PDF button is hidden when the original-font setting is on, and that same setting
            ' turns on IsOriginalFont.
            reportController.PDFButtonVisible = Not originalFontUse
            reportController.TreeViewVisible = False
            reportController.isSingleThreadPrintCancel = True
            reportController.isManualProgressPageUp = True
            '自社フォント使用をつける
            reportController.IsOriginalFont = originalFontUse
            ' The viewer is started only after all of its options are set.
            reportController.ReportStart(UserContext, OutputSyurui.Berth, PrintSyurui.Minashi, False, outputInfoColl, False, False)
            reportController = Nothing
            outputInfoColl = Nothing

        Catch ex As Exception
            ' The message names the action with the current F11 key caption, not a fixed text.
            UIUtil.ShowErrorMessage(String.Format("{0}時に例外が発生しました。", uclBaseFunction.F11KeyText), ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

End Class
