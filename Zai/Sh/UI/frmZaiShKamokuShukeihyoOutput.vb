' Collects an output period and a closing-entry choice, checks the input, and produces the
' consumption-tax per-account summary report in one or two layouts. F9 drives the whole path in
' this order: Validate, IsValidForm, the server consumption-tax error check, GetErrDenpyo (which
' may show an error-list dialog), the output-style lookup, the summary data fetch, server-side
' report data creation, two blocking checks, and finally queuing the report copies. No fields are
' kept; every value is read again from the controls through the read-only properties. The term
' radio buttons push KiKbn into both month editors, and focus on either editor enables SF2/SF3,
' which page that editor's guide.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway

''' <summary>
''' Print-instruction form for the consumption-tax per-account summary; all of its state lives in
''' the designer controls and is read on demand by the properties below.
''' </summary>
Public Class frmZaiShKamokuShukeihyoOutput
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.frmZaiFwPrintShijiBase

#Region "定数定義"

    ''=========================================================================
    ''' <summary>
    ''' 出力区分プロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''=========================================================================
    Private ReadOnly Property KiKbn() As ZaiFwConst.KiKbn
        Get
            ' The term is taken from the two radio buttons; if neither is checked the result is
            ' Nothing, which for an enum property means its default (zero) member.
            If optOutputKbn0.Checked Then
                Return ZaiFwConst.KiKbn.Touki
            ElseIf optOutputKbn1.Checked Then
                Return ZaiFwConst.KiKbn.Yokuki
            Else
                Return Nothing
            End If
        End Get
    End Property

    Private ReadOnly Property FromTsuki() As Integer
        Get
            ' The from-month value sent to the server checks and queries comes from the editor's
            ' DBValue via NullReplace.NInt, not from the month-count value used for ordering.
            Return NullReplace.NInt(uclFromOutputMonth.DBValue)
        End Get
    End Property
    Private ReadOnly Property ToTsuki() As Integer
        Get
            ' The to-month value sent to the server, read the same way as FromTsuki.
            Return NullReplace.NInt(uclToOutputMonth.DBValue)
        End Get
    End Property

    ''=========================================================================
    ''' <summary>
    ''' 出力月From-Toプロパティ
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''=========================================================================
    Private ReadOnly Property FromTsukisu() As Integer
        Get
            ' The month count from the editor's GetTsukisu is used only to compare the order of
            ' the two months in IsValidForm, never sent to the server.
            Return uclFromOutputMonth.GetTsukisu()
        End Get
    End Property
    Private ReadOnly Property ToTsukisu() As Integer
        Get
            ' The to-side month count, compared against FromTsukisu so that a range running
            ' backwards is rejected.
            Return uclToOutputMonth.GetTsukisu()
        End Get
    End Property

#End Region

#Region "イベント"

#Region "画面項目"

    ''=========================================================================
    ''' <summary>
    ''' 出力区分ラジオボタン変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''=========================================================================
    Private Sub optOutputKbn_CheckedChanged(ByVal sender As Object, e As EventArgs) Handles optOutputKbn0.CheckedChanged, optOutputKbn1.CheckedChanged
        Try
            ' Switching terms raises CheckedChanged on both buttons (one unchecking, one
            ' checking), so only the newly checked one pushes the term; both editors must get the
            ' same KiKbn, because their values are checked against it in IsValidForm.
            If DirectCast(sender, JalnorexRadioButton).Checked Then
                uclFromOutputMonth.KiKbn = KiKbn
                uclToOutputMonth.KiKbn = KiKbn
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' 出力月(自)フォーカスを得た時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''=========================================================================
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' SF2/SF3 are enabled only while a month editor has focus; the matching Leave handler
            ' turns them off again, so guide scrolling is offered only where GuideScroll can act.
            Me.SetGuideFunctionKeyEnabled(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' 出力月(自)フォーカスを失った時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''=========================================================================
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclFromOutputMonth.Leave
        Try
            Me.SetGuideFunctionKeyEnabled(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' 出力月(自)に関して勘定日付ガイドで選択した時のイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''=========================================================================
    Private Sub uclFromOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' After a guide pick, focus moves to the next tab stop (forward, tab stops only,
            ' nested controls, wrapping), so the picked month is committed by leaving the editor.
            Me.SelectNextControl(uclFromOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub
    ''=========================================================================
    ''' <summary>
    ''' 出力月(至)フォーカスを得た時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''=========================================================================
    Private Sub uclToOutputMonth_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Enter
        Try
            Me.SetGuideFunctionKeyEnabled(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' 出力月(至)フォーカスを失った時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''=========================================================================
    Private Sub uclToOutputMonth_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclToOutputMonth.Leave
        Try
            Me.SetGuideFunctionKeyEnabled(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub
    ''=========================================================================
    ''' <summary>
    ''' 出力月(至)でキーが押された時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''=========================================================================
    Private Sub uclToOutputMonth_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToOutputMonth.KeyExit
        Try
            '未入力の状態でTabキーが押下されたら、出力月(至)は出力月(自)と同じ月が設定される
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab AndAlso uclToOutputMonth.Value Is Nothing Then
                ' Only an empty to-month is filled on Tab, so a value the user typed is never
                ' overwritten; a one-month range needs just the from-month.
                uclToOutputMonth.Value = uclFromOutputMonth.Value
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)からキー押下でフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' 出力月(至)に関して勘定日付ガイドで選択した時のイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''=========================================================================
    Private Sub uclToOutputMonth_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToOutputMonth.GuideSelected
        Try
            ' Same forward focus move as the from-month guide, leaving the to-month after a pick.
            Me.SelectNextControl(uclToOutputMonth, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#Region "ファンクションキー"

    ''=========================================================================
    ''' <summary>
    ''' F6押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub frmZaiShKamokuShukeihyoOutput_F6KeyDown() Handles Me.F6KeyDown
        Try
            '出力様式
            Using inputForm As New frmZaiFw2PrintStyleInput
                ' The output-style dialog is shown modally over this form, and the Using block
                ' disposes it once it returns; F9 reads the stored output style again on each run.
                FormController.Instance.ShowDialog(DirectCast(inputForm, FormBase), DirectCast(Me, FormBase))
            End Using
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:出力様式を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' F9押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub frmZaiShKamokuShukeihyoOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            Dim OutputFlg1 As Boolean
            Dim OutputFlg2 As Boolean

            ' Validate runs first so pending edits in the focused control are committed before
            ' IsValidForm reads the editors.
            If Not Validate() Then
                Exit Sub
            End If

            If Not IsValidForm() Then
                Exit Sub
            End If

            ' The progress indicator shown here is closed in Finally, so every early Exit Sub and
            ' every exception still removes it.
            ShowProgress()

            '消費税エラーチェック
            Dim oShohizeiCalcLogicGW As New Jalnorex.Ixvorio.Zai.Sh.UI.ServiceGateway.ZaiShShohizeiCalcLogicGW
            ' The error check uses the same term and month range as the later summary fetch, so
            ' the excluded slip list matches the data being summarised.
            Dim cErrorListData As CZaiShohizeiErrorListOutputMeisaiData = _
                    oShohizeiCalcLogicGW.CheckShohizeiError(UserContext, KiKbn, FromTsuki, ToTsuki, False)
            Dim nErrList() As Integer = GetErrDenpyo(cErrorListData)
            ' GetErrDenpyo returns Nothing only after the user cancels the error list, and in that
            ' case it has already set DialogResult to Cancel, so the form closes; an empty array
            ' means no flagged rows and processing continues.
            If nErrList Is Nothing OrElse Me.DialogResult = DialogResult.Cancel Then
                Me.Close()
                Exit Sub
            End If

            'データ取得
            Dim isKessanShiwake As Boolean
            ' If neither closing-entry option is checked, isKessanShiwake keeps its default of
            ' False.
            If optKessanShiwake0.Checked Then
                isKessanShiwake = True
            ElseIf optKessanShiwake1.Checked Then
                isKessanShiwake = False
            End If
            Dim ShKamokuShukeiHojoMeisaiOutputKbn As String = "0"
            Dim GWOutputStyle As New ZaiFw2OutputStyleLogicGW
            Dim oData As ZaiOutputStyleData
            oData = GWOutputStyle.GetData(UserContext)
            ' The initial "0" is always replaced by the first output-style row; if that table has
            ' no rows, the index throws and the Catch below reports it.
            ShKamokuShukeiHojoMeisaiOutputKbn = oData.M_ZaiOutputStyle(0).ShKamokuShukeiHojoMeisaiOutputKbn

            ' nErrList carries the distinct slip serial numbers accepted in the error-list dialog,
            ' passed on together with the period and the output-style setting.
            Dim datShKamokuShukeiMeisai As CZaiShKamokuShukeiMeisaiData = _
                    oShohizeiCalcLogicGW.GetShohizeiKamokuShukei(UserContext, _
                                                                KiKbn, _
                                                                FromTsuki, _
                                                                ToTsuki, _
                                                                False, _
                                                                isKessanShiwake, _
                                                                ShKamokuShukeiHojoMeisaiOutputKbn, _
                                                                nErrList)
            'Server処理
            Dim crdata As ZaiShKamokuShukeiResultData = _
                    (New ZaiShKamokuShukeihyoOutputCreateLogicGW).CreateReportData( _
                                                    UserContext, KiKbn, FromTsuki, ToTsuki, datShKamokuShukeiMeisai)

            '処理終了
            Dim nums As Integer = 0
            ' The copy counts for the two layouts are read from the print-sheet list by row (0 for
            ' the first layout, 1 for the second), and OutputDataFlg at the same indexes says
            ' whether each layout has data.
            Dim nums1 As Integer = ReportListSheet(0, ColumnShurui.Print)
            Dim nums2 As Integer = ReportListSheet(1, ColumnShurui.Print)
            OutputFlg1 = crdata.OutputDataFlg(0)
            OutputFlg2 = crdata.OutputDataFlg(1)

            '#7246 (0001基) 帳票出力を実行する時に帳票出力時の「部数」機能の追加
            CloseProgress()

            ' #19669 【資産】消費税科目別集計表の検証用パターンリスト（0001基）
            ' 消費税科目別集計表が未設定の科目を送信する機能追加
            Dim strNotSetting As String = ""
            ' Every summary row with a null HyoKbn is listed with its code and its display name,
            ' stripped of half- and full-width spaces, one per CRLF line; any such row blocks
            ' output entirely, ahead of the no-data check.
            For Each Meisai As CZaiShKamokuShukeiMeisaiData.C_ZaiShKamokuShukeiMeisaiRow In datShKamokuShukeiMeisai.C_ZaiShKamokuShukeiMeisai.Rows
                If Meisai.IsHyoKbnNull Then
                    strNotSetting &= "　・" & Meisai.KamokuCode & " : " & Meisai.HyojiName.Replace(" ", "").Replace("　", "") & Chr(13) & Chr(10)
                End If
            Next
            If Not strNotSetting = "" Then
                Dim ErrMsg As String = "詳細出力設定に設定されていない科目があります。【詳細出力設定登録・訂正】画面の「帳表No：01 汎用」の設定を確認してください。" & Chr(13) & Chr(10) & Chr(13) & Chr(10)
                ErrMsg &= "○設定されていない科目" & Chr(13) & Chr(10)
                UIUtil.ShowErrorMessage(ErrMsg & strNotSetting)
                Exit Sub
            End If

            '帳表レスポンスデータにおいて、帳票出力データが存在しない場合はエラーメッセージを表示する
            If Not OutputFlg1 AndAlso Not OutputFlg2 Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_OutputNoData")
                Exit Sub
            End If

            ' The loop runs up to the larger copy count; with nums1 = 2, nums2 = 1 and both flags
            ' set, nums is 2 and the queue becomes layout 1, layout 2, layout 1.
            If nums1 < nums2 Then
                nums = nums2
            Else
                nums = nums1
            End If

            Dim outputInfos As New OutputInfoCollection
            ' Copies are interleaved per pass rather than grouped by layout; when both counts are
            ' 0 the loop does not run and an empty collection is passed on.
            For column As Integer = 1 To nums
                If OutputFlg1 = True Then
                    If nums1 >= column Then
                        ' Each add queues a single copy of the first layout and shares the same
                        ' crdata, so repeated copies print identical content.
                        outputInfos.add(UserContext, "ZaiShKamokuShukeihyoOutputEdit", 1, ReportSyurui.Sh, True, Nothing, crdata)
                    End If
                End If
                If OutputFlg2 = True Then
                    If nums2 >= column Then
                        ' The second layout uses the same shared crdata, added only while its own
                        ' copy count still covers this pass.
                        outputInfos.add(UserContext, "ZaiShKamokuShukeihyoZeiritsuOutputEdit", 1, ReportSyurui.Sh, True, Nothing, crdata)
                    End If
                End If
            Next

            ' All queued copies are handed over in one call, after every check has passed.
            ReportStartCalling(outputInfos)
            crdata = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        Finally
            CloseProgress()
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' F12押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub frmZaiShKamokuShukeihyoOutput_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' Closes only this form; SF12 closes all forms through FormController.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' SF2押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub frmZaiShKamokuShukeihyoOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' SF2 pages the focused month editor's guide forward, SF3 backward; both go through
            ' GuideScroll.
            Me.GuideScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' SF3押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub frmZaiShKamokuShukeihyoOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            Me.GuideScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' SF12押下時のイベント
    ''' </summary>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub frmZaiShKamokuShukeihyoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            '全終了
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

#End Region

#End Region

#Region "プライベートメソッド"

    ''=========================================================================
    ''' <summary>
    ''' 有効なデータが入力されているかチェックする
    ''' </summary>
    ''' <returns>True:正常 / False:エラー</returns>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Function IsValidForm() As Boolean

        ' The checks stop at the first failure, which marks the failing editor, shows a message,
        ' moves focus to it and returns False; they run in this order: from-month filled,
        ' from-month valid for the term, to-month filled, to-month valid, and the range not
        ' reversed.
        Dim TsukisuCalc As ZaiFwTsukisuCalcLogicGW

        Try
            ' Error marks left by a previous failed run are cleared first, so only the current
            ' failure is shown.
            uclFromOutputMonth.ClearError()
            uclToOutputMonth.ClearError()

            TsukisuCalc = New ZaiFwTsukisuCalcLogicGW

            '未入力の状態では処理が終了する
            If uclFromOutputMonth.Value Is Nothing Then
                uclFromOutputMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclFromOutputMonth.Focus()
                Return False
            End If

            'チェック処理用の科目月度取引存在チェックを行う
            If Not TsukisuCalc.HasShiwakeTsukiInputCheck(UserContext, KiKbn, FromTsuki) Then
                uclFromOutputMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclFromOutputMonth.Focus()
                Return False
            End If

            '未入力の状態では処理が終了する
            If uclToOutputMonth.Value Is Nothing Then
                uclToOutputMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclToOutputMonth.Focus()
                Return False
            End If

            'チェック処理用の科目月度取引存在チェックを行う
            If Not TsukisuCalc.HasShiwakeTsukiInputCheck(UserContext, KiKbn, ToTsuki) Then
                uclToOutputMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_TsukiHanni")
                uclToOutputMonth.Focus()
                Return False
            End If

            '期間の逆方向は処理が終了する
            If ToTsukisu < FromTsukisu Then
                uclToOutputMonth.SetError()
                UIUtil.ShowMessage(UserContext, "Zai_Err_JiOver")
                uclToOutputMonth.Focus()
                Return False
            End If

            Return True
        Finally
            ' Finally only releases the local gateway reference; the True or False result is not
            ' changed by it.
            TsukisuCalc = Nothing
        End Try

    End Function

    ''=========================================================================
    ''' <summary>
    ''' 消費税エラーから処理対象データを取得する
    ''' </summary>
    ''' <param name="cErrorListData">消費税自動処理クラス</param>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Function GetErrDenpyo(ByVal cErrorListData As CZaiShohizeiErrorListOutputMeisaiData) As Integer()
        ' Only rows whose GyoKbn equals the numeric value of ChgGyoKbn.SiireLoadBill are
        ' considered; if there are none, no dialog appears and an empty array is returned.
        Dim list As New ArrayList()
        Dim a_DataRow() As CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow = _
        DirectCast(cErrorListData.C_ZaiShohizeiErrorListOutputMeisai.Select(String.Format("GyoKbn = {0}", CInt(ZaiFwConst.ChgGyoKbn.SiireLoadBill))), CZaiShohizeiErrorListOutputMeisaiData.C_ZaiShohizeiErrorListOutputMeisaiRow())
        If 0 < a_DataRow.Length Then

            Using cZaiShShohizeiErrorList As New frmZaiShShohizeiErrorList
                ' The dialog receives the full error data set, not only the filtered rows.
                cZaiShShohizeiErrorList.ShohizeiErrorListOutputMeisai = cErrorListData

                '消費税自動処理の前画面となるためキャッシュによる表示をガード
                CloseProgress()
                ' Only an OK result collects the slip numbers; the indicator closed just before is
                ' shown again so the rest of F9 keeps it visible.
                If FormController.Instance.ShowDialog(DirectCast(cZaiShShohizeiErrorList, FormBase), DirectCast(Me, FormBase)) = Windows.Forms.DialogResult.OK Then
                    ShowProgress()
                    Dim nowRowIdx As Integer
                    For nowRowIdx = 0 To a_DataRow.Length - 1
                        ' Duplicates are skipped by searching a fresh Int32 array copy of the list
                        ' on each row; for example, serials 10, 10, 12 yield {10, 12}.
                        If Array.IndexOf(DirectCast(list.ToArray(GetType(Int32)), Int32()), a_DataRow(nowRowIdx).ShiwakeSerialNumber) = -1 Then
                            list.Add(a_DataRow(nowRowIdx).ShiwakeSerialNumber)
                        End If
                    Next
                Else
                    '画面を閉じるフラグを設定する
                    Me.DialogResult = Windows.Forms.DialogResult.Cancel
                    ' Returning Nothing here is the cancel signal checked by F9; the Using block
                    ' still disposes the dialog.
                    Return Nothing
                End If
            End Using
        End If

        ' The list holds only ShiwakeSerialNumber values and is converted to an Int32 array, empty
        ' when no rows matched.
        Return DirectCast(list.ToArray(GetType(Int32)), Int32())
    End Function

    ''=========================================================================
    ''' <summary>
    ''' ガイド用ファンクションキーが有効/無効にセットされます。
    ''' </summary>
    ''' <param name="isEnabled">有効/無効区分</param>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub SetGuideFunctionKeyEnabled(ByVal isEnabled As Boolean)
        ' Enabling and labelling are done together, so SF2/SF3 never show a label while disabled
        ' or act while unlabelled.
        uclFunction.SF2Enabled = isEnabled
        uclFunction.SF3Enabled = isEnabled

        If isEnabled = True Then
            uclFunction.SF2KeyText = "案内前進"
            uclFunction.SF3KeyText = "案内後退"
        Else
            ' When disabled, the key labels are blanked rather than left at their guide text.
            uclFunction.SF2KeyText = String.Empty
            uclFunction.SF3KeyText = String.Empty
        End If
    End Sub

    ''=========================================================================
    ''' <summary>
    ''' ガイドスクロールを行う
    ''' </summary>
    ''' <param name="isForward"></param>
    ''' <remarks></remarks>
    ''=========================================================================
    Private Sub GuideScroll(ByVal isForward As Boolean)
        ' Scrolling acts only when the focused control is a month appoint editor; in any other
        ' case the key press does nothing.
        If TypeOf ActiveControl Is Zai.Fw.UI.ZaiFwTsukiAppointTextEditor Then
            CType(ActiveControl, Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).PageScroll(isForward)
        End If
    End Sub

#End Region

End Class
