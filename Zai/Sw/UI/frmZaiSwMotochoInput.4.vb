' Handles the mouse wheel and the function keys F5, F6, F8, F9, F11 and SF4 for a form that shows
' voucher rows in a grid beside an input area. The wheel handler scrolls the list through a
' separate vertical scrollbar, or pages an input guide. F5 deletes the current voucher, rebinds
' the list and picks another voucher to show. F8 and F9 step through vouchers, or step a
' continuous search while one is running. F11 builds report data from only the rows visible in the
' filtered view. The handlers share CurrentDenpyoIndex, ShiwakeDataView and the
' CZaiMotochoResultData table, so any change that rebinds the view must reset the index before the
' input area is shown again.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI

Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI.ServiceGateway

Partial Public Class frmZaiSwMotochoInput
    Inherits Jalnorex.Ixvorio.Zai.Sw.UI.frmZaiSwZaimu2InputBase

#Region "フォームイベント処理"
    ''' <summary>
    ''' フォームのマウスホイールイベント
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント発生情報</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoInput_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            ' The wheel is ignored unless this form is the active form, so wheel messages that
            ' reach it while another window has focus do nothing.
            If (Form.ActiveForm IsNot Me) Then
                Return
            End If

            '画像イメージパネルを表示中でマウスホイールイベントが画像イメージパネル上でイベント発生時は処理対象外
            If pnlImage.Visible AndAlso UIUtil.IsMouseOnControl(Me.pnlImage) Then
                Return
            End If
            ' Over the list grid, scrolling is done by moving vsbDenpyoIchiran by hand rather than
            ' by the grid itself. The Return afterwards keeps the guide paging below from also
            ' running.
            If UIUtil.IsMouseOnControl(Me.dgdMotochoList) Then
                Dim scroll As Integer = SystemInformation.MouseWheelScrollLines
                ' A scroll-lines setting of zero or less falls back to the number of visible grid
                ' rows. For example, TopLeft.MRow 10 and BottomRight.MRow 24 give 14 lines. The
                ' floor of 1 keeps a one-row grid scrolling.
                If scroll < 1 Then
                    '画面上の表示行数とする
                    scroll = Me.dgdMotochoList.BottomRight.MRow - Me.dgdMotochoList.TopLeft.MRow
                    If scroll < 1 Then
                        scroll = 1
                    End If
                End If

                '手動でスクロール処理を行う。
                If e.Delta > 0 Then
                    '↑へスクロール
                    If Me.vsbDenpyoIchiran.Value - scroll < Me.vsbDenpyoIchiran.Minimum Then
                        ' Value is clamped at Minimum rather than set below it. For example, Value
                        ' 2, scroll 3 and Minimum 0 give 2 - 3 = -1, which is less than 0, so
                        ' Value becomes 0.
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Minimum
                    Else
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value - scroll
                    End If
                Else
                    '↓へスクロール
                    If Me.vsbDenpyoIchiran.Value + scroll > Me.vsbDenpyoIchiran.Maximum Then
                        ' The same clamp applies at the other end. For example, Value 98, scroll 3
                        ' and Maximum 100 give 101, so Value is set to 100.
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Maximum
                    Else
                        Me.vsbDenpyoIchiran.Value = Me.vsbDenpyoIchiran.Value + scroll
                    End If
                End If
                ' Refresh redraws the scrollbar at once after Value has been changed in code.
                Me.vsbDenpyoIchiran.Refresh()
                Return
            End If
            ' Guide paging needs all three conditions: the "VerR07" option licence, an existing
            ' CurrentImplantGuide, and the pointer over that guide. A positive Delta (wheel up)
            ' passes False as the first PageScroll argument, and wheel down passes True.
            If IsOptionLicence("VerR07") AndAlso
                Not Me.CurrentImplantGuide Is Nothing AndAlso
                UIUtil.IsMouseOnControl(Me.CurrentImplantGuide) Then
                If e.Delta > 0 Then
                    'ガイド上でホイールを上へ操作
                    Me.CurrentImplantGuide.PageScroll(False, True)
                Else
                    'ガイド上でホイールを下へ操作
                    Me.CurrentImplantGuide.PageScroll(True, True)
                End If
            End If
        Catch ex As Exception
            ' Any failure while scrolling is reported in a message box and not rethrown, so the
            ' form stays open.
            UIUtil.ShowErrorMessage("仕訳伝票一覧スクロール時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>ファンクションキー押下時のイベントハンドラ(F5)</summary>
    ''' <remarks>仕訳削除機能</remarks>
    Private Sub frmZaiSwMotochoInput_F5KeyDown() Handles Me.F5KeyDown
        Try
            ' The key event can still arrive while the F5 button is disabled, so the enabled state
            ' is checked first.
            If uclBaseFunction.F5Enabled = False Then
                Return
            End If

            '伝票入力エリア、伝票一覧のデータの整合性チェック
            CheckShiwakeListAndInputArea()

            ' The three guards below all run before the confirmation prompt, so the user is never
            ' asked to confirm a delete that would then be refused. Each guard returns early when
            ' it is true.
            Dim blnResult As Boolean

            '確定月以前のため削除できないことを通知するメッセージを出力
            blnResult = TsukisuCalcGW.IsKakuteiGappiDBLess(UserContext, KiKbn, CurrentShiwakeDenpyo.DenpyoMonth, CurrentShiwakeDenpyo.DenpyoDay, ShiwakeInputStartMonth, ShiwakeKakuteiTsukiData)
            If blnResult Then
                Return
            End If

            '他ユーザー入力中は削除できないことを通知するメッセージを出力
            If Me.GetUseOtherUserFlg(-1) Then
                Return
            End If

            '月次ロック中の月は更新できないことを通知するメッセージを出力
            If Me.GetFixLockNoneGetsujiSelector(CurrentShiwakeDenpyo.DenpyoMonth, CurrentShiwakeDenpyo.DenpyoDay) Then
                Return
            End If

            ' Only a Yes answer proceeds. Any other answer leaves the data and the display
            ' unchanged.
            If UIUtil.ShowMessage(UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = Windows.Forms.DialogResult.Yes Then
                '最初に表示する伝票のインデックス
                Dim fisrtIndex As Integer

                '次に表示する伝票のインデックス
                Dim nextIndex As Integer

                '削除前の伝票のインデックスを覚えておく
                Dim oldIndex As Integer = CurrentDenpyoIndex

                '削除前の伝票件数を覚えておく
                Dim oldShiwakeCount As Integer = Me.CZaiMotochoResultData.C_ZaiMotochoResult.Where(Function(row) ShiwakeDataView.Cast(Of DataRowView)().Any(Function(view) view.Row Is row)).Count

                '削除対象伝票の抽出
                Dim pQuery = New CZaiTannitsuInfoData

                '現在の伝票を取り込む
                pQuery.C_ZaiTannitsuInfo.ImportRow(CurrentShiwakeDenpyo)

                ' The current row is copied into pQuery with ImportRow before the delete. That
                ' copy, not the deleted row, is what UpdateShiwakeDenpyo receives next.
                Me.DeleteShiwakeDenpyo()

                Me.UpdateShiwakeDenpyo(pQuery, True)
                ' pQuery is needed only for the update call, so it is disposed as soon as that
                ' call returns.
                pQuery.Dispose()
                pQuery = Nothing

                ' Rebinding must come after the update so that the result table and
                ' ShiwakeDataView reflect the deletion before the counts and indexes below are
                ' read.
                ReBindShiwakeDenpyo(True) '仕訳リストを再表示


                '削除の結果、仕訳表から表示すべき伝票が無くなった場合
                Dim noDenpyo As Boolean = Not Me.CZaiMotochoResultData.C_ZaiMotochoResult.Any
                ' This branch is taken only when the result table holds no rows at all, not merely
                ' when the filtered view is empty.
                If noDenpyo Then
                    'FromToを指定していても削除完了時点では項目よる絞り込みは行わない
                    ReBindShiwakeDenpyo(False)
                    InitInputArea()
                    ClearFunction(FunctionType.SF6Key)
                    ' The grid is disabled only when it has no rows, so that an empty grid cannot
                    ' take focus or clicks.
                    If Me.dgdMotochoList.MaxMRows = 0 Then
                        Me.dgdMotochoList.Enabled = False
                    End If
                    ShowInfoPanel("≪表示可能な仕訳がありません≫", 5, False, True)
                Else
                    '仕訳表に表示する伝票が1件以上ある場合
                    '絞込必要かフラグは初期化
                    Dim isClearFilter As Boolean = False
                    '仕訳表に表示できる伝票がない場合
                    If Not noDenpyo AndAlso ShiwakeDataView.Count = 0 Then
                        '絞込初期化必要を指定
                        isClearFilter = True

                        '絞込項目のクリア
                        Me.pnlFilter.ClearAllFilter()

                        '抽出ボタンの背景を通常ボタンに戻す
                        btnFilter.Appearance.ForeColor = Nothing
                    End If

                    '後に表示する伝票を探す
                    fisrtIndex = Me.GetNextShiwakeIndex(oldIndex - 1, True)

                    ' The next voucher is found in two steps. The first search starts at the
                    ' position just before the deleted one with True. If that returns -1, a second
                    ' search starts past the old visible block with False. For example, oldIndex 5
                    ' and oldShiwakeCount 12 search from 4 first, then from 17.
                    If fisrtIndex = -1 Then
                        nextIndex = Me.GetNextShiwakeIndex(oldIndex + oldShiwakeCount, False)
                    Else
                        nextIndex = fisrtIndex
                    End If

                    '現在表示伝票のインデックスを設定
                    Me.CurrentDenpyoIndex = nextIndex

                    ' The input area is redrawn from the new CurrentDenpyoIndex, which must be set
                    ' first because ShowInputAreaByIndex reads it by index.
                    ShowInputAreaByIndex(Me.CurrentDenpyoIndex, False, True, False)

                    '必要であれば絞込初期化メッセージ発行
                    If isClearFilter Then
                        ' The notice is shown after the input area is redrawn, so it appears over
                        ' the voucher that is now displayed.
                        ShowInfoPanel("≪表示仕訳がないため絞込解除≫", 5, False, True)
                    End If
                End If
            End If
        Catch ex As Exception
            ' Failures anywhere in the delete sequence, including the update and rebind, end here
            ' and are reported without closing the form.
            UIUtil.ShowErrorMessage("F5:削除が押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>ファンクションキー押下時のイベントハンドラ(F6)</summary>
    ''' <remarks>前画面へ戻る</remarks>
    Private Sub frmZaiSwMotochoInput_F6KeyDown() Handles Me.F6KeyDown
        Try
            ' F6 only clicks btnBack, so the back behaviour lives in that button's click handler
            ' and runs the same way from the key or the mouse.
            If uclBaseFunction.F6Enabled = False Then
                Return
            End If

            '戻るボタンをクリックする
            Me.btnBack.PerformClick()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:戻るを実行するときに例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>ファンクションキー押下時のイベントハンドラ(F8)</summary>
    ''' <remarks>前の伝票に移動</remarks>
    Private Sub frmZaiSwMotochoInput_F8KeyDown() Handles Me.F8KeyDown
        Try
            If uclBaseFunction.F8Enabled = False Then
                Return
            End If

            '連続検索中の場合は対象の連番を変更し自身をコール
            If IsRenzokuSearch Then
                ' During a continuous search, the grid highlight is kept on and the search steps
                ' backward with False instead of moving by one voucher.
                If Not Me.dgdMotochoList.KeepHighlighted Then
                    Me.dgdMotochoList.KeepHighlighted = True
                End If
                RenzokuSearchNext(False)
                Return
            End If

            '焦点が入力ガイドにある場合、先頭の入力コントロールにフォーカスを持ってくる
            If Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse Me.ActiveControl.GetType Is GetType(ZaiFwImplantGuideShiwakeStacker) Then
                ' The type check is an exact match through GetType, so subclasses of the two guide
                ' types do not move focus. Focus moves to the first input before the row moves.
                Me.SelectFirstInputControl()
            End If

            ' MoveDenpyo.One with False moves one voucher back; F9 passes True to move forward.
            MoveShiwakeDenpyoRow(MoveDenpyo.One, False)

            ' After the move, the SF7 caption is cleared when focus is on any of these input
            ' editors or on the amount and tax text boxes.
            If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwKamokuIDTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwHojoIDTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwBumonIDTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwInputKbnTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwZeiRitsuKbnTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwKazeiKbnTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwSeikyuKbnTextEditor OrElse
                Me.ActiveControl Is txtKingaku OrElse
                Me.ActiveControl Is txtShohizeigaku Then

                SetFunction(FunctionType.SF7Key, "")
            End If

            If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
                ' SF9 is cleared only when focus is on the Tekiyo editor.
                SetFunction(FunctionType.SF9Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:前の伝票が押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>ファンクションキー押下時のイベントハンドラ(F9)</summary>
    ''' <remarks>次の伝票に移動</remarks>
    Private Sub frmZaiSwMotochoInput_F9KeyDown() Handles Me.F9KeyDown
        Try
            If uclBaseFunction.F9Enabled = False Then
                Return
            End If

            '連続検索中の場合は対象の連番を変更し自身をコール
            If IsRenzokuSearch Then
                If Not Me.dgdMotochoList.KeepHighlighted Then
                    Me.dgdMotochoList.KeepHighlighted = True
                End If
                ' F9 mirrors F8 but steps the continuous search forward with True.
                RenzokuSearchNext(True)
                Return
            End If

            '焦点が入力ガイドにある場合、先頭の入力コントロールにフォーカスを持ってくる
            If Me.ActiveControl.GetType() Is GetType(ZaiFwImplantGuideTannitsuJisho) OrElse Me.ActiveControl.GetType() Is GetType(ZaiFwImplantGuideShiwakeStacker) Then
                Me.SelectFirstInputControl()
            End If

            ' The guide-focus check above must run before this move, so the first input control
            ' holds focus when the new voucher is loaded.
            MoveShiwakeDenpyoRow(MoveDenpyo.One, True)

            '入力項目の場合はSF7を消去する
            If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwKamokuIDTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwHojoIDTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwBumonIDTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwInputKbnTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwZeiRitsuKbnTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwKazeiKbnTextEditor OrElse
                TypeOf Me.ActiveControl Is ZaiFwSwSeikyuKbnTextEditor OrElse
                Me.ActiveControl Is txtKingaku OrElse
                Me.ActiveControl Is txtShohizeigaku Then

                SetFunction(FunctionType.SF7Key, "")
            End If

            If TypeOf Me.ActiveControl Is ZaiFwSwTekiyoTextEditor Then
                ' As in F8, only the Tekiyo editor also clears SF9.
                SetFunction(FunctionType.SF9Key, "")
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:次の伝票が押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>ファンクションキー押下時のイベントハンドラ(F11)</summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwMotochoInput_F11KeyDown() Handles Me.F11KeyDown
        Try
            '連続検索中の場合は検索処理を呼ぶ
            If IsRenzokuSearch Then
                ' While a continuous search is running, F11 calls the search instead of printing,
                ' and no progress window is opened.
                CallRenzokuSearchShiji()
                Return
            End If

            ShowProgress("処理中.....", String.Format("ただいま処理中です。{0}しばらくお待ちください。", vbCrLf))

            Dim logicData As New ZaiGtMotochoLogicData
            '処理区分
            logicData.SyoriKbn = If(MyDataHolder.MotochoData Is Nothing, 1, MyDataHolder.ShoriKubun)
            logicData.KiKbn = KiKbn

            ' The CType throws if DataHolder is of another type. That exception is caught below
            ' and reported.
            With CType(Me.DataHolder, ZaiFwShiwakeInputBaseDataHolder)
                '勘定科目(元帳パラメータ)
                logicData.ZaiKanjoKamoku = .KanjoKamoku

                '補助科目(元帳パラメータ)
                logicData.ZaiHojoKamoku = .HojoKamoku

                '顧問先部門情報
                logicData.CmmZaiKomonsakiBumonInfo = .KomonsakiBumonInfo

            End With

            '*** 元帳ロジックパラメータをセットする
            logicData.MotoRuikeiKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoRuikeiKbn         '累計・集計の別
            ' Every style value is read from Item(0), so M_ZaiOutputStyle must hold at least one
            ' row. An empty table throws and is caught below.
            logicData.MotoFukugoKanjoKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoFukugoKanjoKbn     '複合仕訳の相手科目展開する・しないの別
            logicData.MotoFurikaeMeisaiKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoFurikaeMeisaiKbn    '振替出力・明細出力の別
            logicData.MotoTorihikiNashiKamokuKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoTorihikiNashiKamokuKbn '取引なしの科目のみ出力する・しないの別
            logicData.MotoTorihikiNashiHojoKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoTorihikiNashiHojoKbn    '取引なしの補助のみ出力する・しないの別
            logicData.MotoChangePageMonthlyKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoChangePageMonthlyKbn    '月別で頁を変える・変えないの別
            logicData.MotoPageRenbanKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoPageRenbanKbn          '頁を連番とする・しないの別
            logicData.MotoBumonCodeKbn = m_outputStyleData.M_ZaiOutputStyle.Item(0).MotoBumonCodeKbn
            Dim logicResultData = New CZaiMotochoResultData
            ' Only result rows that are also present in ShiwakeDataView are copied, matched by
            ' reference. The report therefore follows the current filter, and copying into a new
            ' dataset leaves the shared table untouched.
            For Each resultRow In CZaiMotochoResultData.C_ZaiMotochoResult.Where(Function(row) ShiwakeDataView.Cast(Of DataRowView)().Any(Function(view) view.Row Is row))
                logicResultData.C_ZaiMotochoResult.ImportRow(resultRow)
            Next
            '帳表作成
            Dim outputResult = (New ZaiGtMotochoOutputCreateLogicGW).CreateMotochoInputReportData(Me.UserContext, logicData, If(MyDataHolder.MotochoData Is Nothing, Nothing, MyDataHolder.MotochoData.Clone), MyDataHolder.SearchMotochoLogicData, logicResultData, Me.KomonsakiInfoData, Me.BasicInfoData, m_outputStyleData)

            'レポート出力クラスの生成
            Dim outputList As New OutputInfoCollection

            '処理区分判定
            Select Case logicData.SyoriKbn
                ' Case 1 passes the creation result to the report as it is.
                Case 1
                    outputList.add(Me.userContext, "ZaiGtMotochoOutputEdit", 1, ReportSyurui.ExcelPrint, False, Nothing, outputResult)
                ' Case 2 repackages the same header and detail data into the auxiliary-ledger
                ' shape. The total part is marked as having no output data.
                Case 2
                    Dim gtResult As New ZaiGtHojoMotochoOutputResultData
                    gtResult.OutputDataFlg = outputResult.OutputDataFlg
                    gtResult.OutputStyleDs = outputResult.OutputStyleDs
                    gtResult.HojoMotochoMeisaiResultDs = New ZaiGtHojoMotochoMeisaiResultData() With {
                        .HojoMotochoHeaderDs = outputResult.MotochoHeaderDs,
                        .HojoMotochoMeisaiDs = outputResult.MotochoMeisaiDs,
                        .OutputDataFlg = outputResult.OutputDataFlg
                    }
                    gtResult.HojoMotochoGokeiResultDs = New ZaiGtHojoMotochoGokeiResultData() With {.OutputDataFlg = False}
                    gtResult.AnMatchUmuFlg = outputResult.AnMatchUmuFlg
                    gtResult.BumonKanriShiyoKbn = outputResult.BumonKanriShiyoKbn
                    gtResult.ProjectKanriShiyoKbn = outputResult.ProjectKanriShiyoKbn
                    outputList.add(Me.userContext, "ZaiGtHojoMotochoOutputEditControl", 1, ReportSyurui.ExcelPrint, False, Nothing, gtResult)
                ' Case 3 copies the header and detail data into the department result. A SyoriKbn
                ' other than 1, 2 or 3 adds no output entry.
                Case 3
                    Dim bmResult As New ZaiBmMotochoOutputResultData
                    bmResult.OutputDataFlg = outputResult.OutputDataFlg
                    bmResult.OutputStyleDs = outputResult.OutputStyleDs
                    bmResult.BumonMotochoHeaderDs = outputResult.MotochoHeaderDs
                    bmResult.BumonMotochoMeisaiDs = outputResult.MotochoMeisaiDs
                    bmResult.AnMatchUmuFlg = outputResult.AnMatchUmuFlg
                    outputList.add(Me.userContext, "ZaiBmMotochoOutputEdit", 1, ReportSyurui.ExcelPrint, False, Nothing, bmResult)
            End Select

            ' The progress window is closed before the report controller opens, so the two do not
            ' overlap. The Finally block closes it again on every path, including failures.
            CloseProgress()

            Dim multiFlg As Boolean
            '多言語か否か
            multiFlg = ZaiFwUIUtil.GetOriginalFontUse(Me.UserContext)
            '印刷処理
            With New Framework.Report.Engine.ReportController(Me)
                ' When the multilingual font is in use, the PDF button is hidden and
                ' IsOriginalFont is switched on.
                .PDFButtonVisible = Not multiFlg
                .TreeViewVisible = True
                'シングルスレッドで印刷中 プリントダイアログのキャンセル有効化
                .isSingleThreadPrintCancel = True
                '手動で進捗件数を変える
                .isManualProgressPageUp = True
                .IsOriginalFont = multiFlg
                ' ReportStart receives the list built above, which holds one entry for SyoriKbn 1,
                ' 2 or 3.
                .ReportStart(UserContext, Framework.Report.Engine.OutputSyurui.Zaimu, Framework.Report.Engine.PrintSyurui.ReportPrint, False, outputList, False, False)

            End With

            'ワークの解放
            outputResult = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F11:プレビュー＆印刷時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' CloseProgress runs on every path, so the progress window is closed even when report
            ' creation throws.
            CloseProgress()
        End Try
    End Sub

    ''' <summary>ファンクションキー押下時のイベントハンドラ(SF4)</summary>
    ''' <remarks>関連仕訳表示機能</remarks>
    Private Sub frmZaiSwMotochoInput_SF4KeyDown() Handles Me.SF4KeyDown
        Try
            ' As with the other keys, a disabled SF4 ignores the key event.
            If uclBaseFunction.SF4Enabled = False Then
                Return
            End If

            '伝票入力エリア、伝票一覧のデータの整合性チェック
            CheckShiwakeListAndInputArea()

            'データの整合性が正しかった場合、現在の行を取得

            Dim dataRow As CZaiMotochoResultData.C_ZaiMotochoResultRow = CType(Me.ShiwakeDataView.Item(Me.CurrentDenpyoIndex).Row, CZaiMotochoResultData.C_ZaiMotochoResultRow)

            ' The data row is read from ShiwakeDataView at CurrentDenpyoIndex after the
            ' consistency check. An out-of-range index throws into the Catch block. The Using
            ' block disposes the dialog on every path.
            Using frm As New frmZaiSwRelateShiwakeShiji
                ' The dialog flag is True when the counterpart account's internal ID equals
                ' FukugoKamokuNaibuID or ShokutiKamokuNaibuID, and False otherwise.
                If dataRow.AiteKamokuNaibuID = FukugoKamokuNaibuID OrElse dataRow.AiteKamokuNaibuID = ShokutiKamokuNaibuID Then
                    frm.IsShokuchiFukugoKamoku = True
                Else
                    frm.IsShokuchiFukugoKamoku = False
                End If
                ' Only an OK result shows the chosen journal. Cancelling leaves the form
                ' unchanged.
                If FormController.Instance.ShowDialog(frm, Me, Nothing) = DialogResult.OK Then
                    '指定された仕訳表を表示する
                    ShowOutSideShiwake(frm.SelectValue)
                End If
            End Using
        Catch ex As Exception
            ' Failures while opening the dialog or showing the chosen journal are reported without
            ' closing the form.
            UIUtil.ShowErrorMessage("SF4:関連仕訳表示 が押下されたときに例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
