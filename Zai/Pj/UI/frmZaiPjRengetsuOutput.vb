' Collects the settings for a monthly project cost report and hands them to a report pipeline. On
' load, the report list is fetched and only the first of eight project-code editors is enabled.
' Each code entered in editors 1 to 7 enables and focuses the next editor, so the list fills from
' left to right. Focus events on the month, range and list editors switch the SF2/SF3 keys on and
' off, and those keys page the active editor's guide. F9 runs Validate, then IsValidForm, then a
' month-count check. It then builds a ZaiPjGenkaRengetsuInputData from the radio buttons and
' editors, asks a gateway for report data, and starts the report only if that data exists.
Option Infer Off
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports GrapeCity.Win.Input
''' <summary>
''' プロジェクト原価連月表出力画面
''' </summary>
''' <remarks></remarks>
''' <histiry>
'''   No.      Ver    Date       Contents
'''  BTS-320   1.5    2012/11/02 【Zai_Pj】DBヌル,範囲指定に所属ｺｰﾄﾞ(自)がブランクの場合にｴﾗｰのバグ対応
'''  BTS-357   1.8    2013/02/14 【Zai_Pj】所属ガイドのF11終了の位置を統一
''' </histiry>
Partial Public Class frmZaiPjRengetsuOutput

#Region "定数・変数定義"
    'BTS-320 Ver.1.5 Mod Start
    ''' <summary>無効な内部ID</summary>
    Private Const InvalidNaibuId As Integer = -1
    'BTS-320 Ver.1.5 Mod End
#End Region
#Region "プロパティ"
    ''' <summary>
    ''' コントロール配列
    ''' ※項目名(uclProjectCode1～8)の数値を取得する。
    ''' </summary>
    ''' <param name="i"></param>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Default Friend ReadOnly Property UclProjectCode(ByVal i As Integer) As ZaiFwBumonIDTextEditor
        Get
            ' Maps 1 to 8 onto the eight designer editors so that loops can index them. Any other
            ' value returns Nothing, so callers that use the result must stay within 1 to 8, as
            ' every loop in this class does.
            Select Case i
                Case 1
                    Return Me.uclProjectCode1
                Case 2
                    Return Me.uclProjectCode2
                Case 3
                    Return Me.uclProjectCode3
                Case 4
                    Return Me.uclProjectCode4
                Case 5
                    Return Me.uclProjectCode5
                Case 6
                    Return Me.uclProjectCode6
                Case 7
                    Return Me.uclProjectCode7
                Case 8
                    Return Me.uclProjectCode8
                Case Else
                    ' Out-of-range indexes end here. SetuclProjectCode checks for index 8 before
                    ' asking for index + 1, so UclProjectCode(9) is never requested.
                    Return Nothing
            End Select

        End Get
    End Property
    ''' <summary>
    ''' コントロール配列
    ''' ※項目名(txtProjectName1～8)の数値を取得する。
    ''' </summary>
    ''' <param name="i"></param>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property TxtProjectName(ByVal i As Integer) As JalnorexTextEditor
        Get
            ' Uses the same 1 to 8 mapping for the name text boxes beside each project-code
            ' editor. SetuclProjectCode writes the name it looks up through this property.
            Select Case i
                Case 1
                    Return Me.txtProjectName1
                Case 2
                    Return Me.txtProjectName2
                Case 3
                    Return Me.txtProjectName3
                Case 4
                    Return Me.txtProjectName4
                Case 5
                    Return Me.txtProjectName5
                Case 6
                    Return Me.txtProjectName6
                Case 7
                    Return Me.txtProjectName7
                Case 8
                    Return Me.txtProjectName8
                Case Else
                    Return Nothing
            End Select

        End Get
    End Property

#End Region

#Region "イベント"

    ''' <summary>
    ''' Loadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiPjRengetsuOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try
            ' レポート一覧を取得
            Dim ReportIDArray As String() = New String() {"PjRengetsu"}
            ' Passes GetReportList the single report ID this form outputs, before the editors are
            ' prepared.
            GetReportList(ReportIDArray)
            'プロジェクトコード１を活性にする
            Me.UclProjectCode(1).Enabled = True
            'プロジェクトコード２～８はクリアして非活性にする
            For i As Integer = 2 To 8
                ' Editors 2 to 8 are emptied before they are disabled, so they hold no value until
                ' the chain in SetuclProjectCode unlocks them one at a time.
                Me.UclProjectCode(i).DBValue = System.DBNull.Value
                Me.UclProjectCode(i).Enabled = False
            Next
        Catch ex As Exception
            ' Load failures are shown as an error message and are not passed on.
            UIUtil.ShowErrorMessage("画面を読み込む時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月Enterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Enter
        Try
            ' Entering the month editor turns on SF2/SF3 so its guide can be paged. The matching
            ' Leave handler turns them off again, so the keys follow focus.
            SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月Leaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromOutputMonth.Leave
        Try
            ' Clears the SF2/SF3 captions and disables both keys when focus leaves the month
            ' editor.
            SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力月GuideSelectedイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromOutputMonth_GuideSelected(SelectData As System.Data.DataSet) Handles uclFromOutputMonth.GuideSelected
        Try
            ' 次のコントロールフォーカスセット
            Me.SelectNextControl(CType(Me.uclFromOutputMonth, System.Windows.Forms.Control), True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力月でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' 出力するプロジェクトCheckedChangedイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optOutputProject_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOutputProject0.CheckedChanged, optOutputProject1.CheckedChanged, optOutputProject2.CheckedChanged
        Try
            ' CheckedChanged fires both for the button being cleared and for the one being set.
            ' Returning early for the unchecked sender means the body runs once per switch, for
            ' the newly chosen option.
            If Not CType(sender, JalnorexRadioButton).Checked Then
                Exit Sub
            End If
            ' エラースタイル解除
            Me.uclFromProjectCode.ClearError()
            ' Error styles left by an earlier failed F9 are removed from the range editors and all
            ' eight list editors, because the option that produced them may no longer apply.
            Me.uclToProjectCode.ClearError()
            For i As Integer = 1 To 8
                Me.UclProjectCode(i).ClearError()
            Next i

            ' Select Case True takes the first checked option. Range mode enables only the range
            ' group, list mode enables only the list group, and all mode enables neither. Input is
            ' therefore possible only in the group that F9 reads for that mode.
            Select Case True
                Case Me.optOutputProject0.Checked
                    ' (全て)が選択された場合
                    Me.gpbProjectHanni.Enabled = False
                    Me.gpbShiteiProject.Enabled = False

                Case Me.optOutputProject1.Checked
                    ' (範囲指定)が選択された場合
                    Me.gpbProjectHanni.Enabled = True
                    Me.gpbShiteiProject.Enabled = False

                Case Me.optOutputProject2.Checked
                    ' (プロジェクト指定)が選択された場合
                    Me.gpbProjectHanni.Enabled = False
                    Me.gpbShiteiProject.Enabled = True

            End Select
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力区分を切り替えた時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' プロジェクトコード(自)Enterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Enter
        Try
            SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(自)Leaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Leave
        Try
            SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Modified works as a one-shot flag. It is reset here so the name is looked up once per
    ''' change, and a Validated without an edit leaves the current name alone.
    ''' </summary>
    Private Sub uclFromProjectCode_Validated(sender As Object, e As System.EventArgs) Handles uclFromProjectCode.Validated
        Try
            'プロジェクトコード(自)の値が変わっていなければ処理を終了する。
            If Not Me.uclFromProjectCode.Modified Then
                Exit Sub
            End If
            'プロジェクトコード(自)変更フラグを解除する。
            Me.uclFromProjectCode.Modified = False
            ' Refreshes the name beside the range start from the editor's own lookup.
            txtFromProjectName.Text = uclFromProjectCode.GetBumonName()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)の値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' プロジェクトコード(自)KeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_KeyExit(ByVal sender As System.Object, ByVal e As KeyExitEventArgs) Handles uclFromProjectCode.KeyExit


        Try
            ' Only the Next exit key is handled; other exit keys pass through with no action.
            If e.Key = ExitKeys.Next Then
                ' When the start editor's GetBumonNaibuID returns InvalidNaibuId (-1), the end
                ' code and end name are blanked and focus goes straight to the end editor. The
                ' start and end are then both empty, which IsValidProjectRange accepts.
                If uclFromProjectCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then

                    uclToProjectCode.DBValue = DBNull.Value
                    txtToProjectName.DBValue = DBNull.Value

                    ' Nextキーが押下された時、プロジェクトコード(至)へフォーカスをセットする
                    Me.uclToProjectCode.Focus()
                    Return
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' プロジェクトコード(自)GuideSelectedイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromProjectCode.GuideSelected

        Try
            ' A guide pick fills the name directly instead of waiting for Validated and its
            ' Modified check.
            txtFromProjectName.Text = uclFromProjectCode.GetBumonName()
            ' 次のコントロールフォーカスセット
            Me.SelectNextControl(CType(Me.uclFromProjectCode, Control), True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)Enterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Enter
        Try
            ' The range end editor switches SF2/SF3 on entry in the same way as the other
            ' guide-capable editors.
            SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)にフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)Leaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Leave
        Try
            SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)からフォーカスが外れる時に例外が発生しました。", ex)
        End Try
    End Sub

    Private Sub uclToProjectCode_Validated(sender As Object, e As System.EventArgs) Handles uclToProjectCode.Validated
        Try
            'プロジェクトコード(至)の値が変わっていなければ処理を終了する。
            If Not Me.uclToProjectCode.Modified Then
                Exit Sub
            End If
            'プロジェクトコード(至)変更フラグを解除する。
            Me.uclToProjectCode.Modified = False
            ' Refreshes the name beside the range end once per change, using the same one-shot
            ' Modified pattern as the start editor.
            Me.txtToProjectName.Text = Me.uclToProjectCode.GetBumonName()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("プロジェクトコード(至)の値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)KeyExitイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_KeyExit(ByVal sender As System.Object, ByVal e As KeyExitEventArgs) Handles uclToProjectCode.KeyExit

        Try
            If e.Key = ExitKeys.Next Then
                ' If the end editor returns InvalidNaibuId when Next is pressed, the start code
                ' and start name are copied into it. Pressing Next through an empty end field
                ' therefore gives a one-code range; for example, start "A1" becomes end "A1".
                If uclToProjectCode.GetBumonNaibuID.Equals(InvalidNaibuId) Then
                    '至に値が存在しない(全てクリア)場合、
                    'プロジェクトコード（自）から値（コードと名称）をコピーする
                    uclToProjectCode.DBValue = uclFromProjectCode.DBValue
                    txtToProjectName.DBValue = txtFromProjectName.DBValue

                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)からキー押下によってフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' プロジェクトコード(至)GuideSelectedイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToProjectCode.GuideSelected

        Try
            ' Fills the end name directly from the guide pick, then moves focus on in the same way
            ' as the start editor.
            txtToProjectName.Text = uclToProjectCode.GetBumonName()
            ' 次のコントロールフォーカスセット
            Me.SelectNextControl(CType(Me.uclToProjectCode, Control), True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)でガイドが選択された時に例外が発生しました。", ex)
        End Try
    End Sub


    ''' <summary>
    ''' プロジェクトコード１～８のEnterイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclProjectCode1.Enter, uclProjectCode2.Enter, uclProjectCode3.Enter, uclProjectCode4.Enter, uclProjectCode5.Enter, uclProjectCode6.Enter, uclProjectCode7.Enter, uclProjectCode8.Enter
        Try
            ' One Enter handler serves all eight list editors and enables SF2/SF3 for whichever of
            ' them has focus.
            SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードにフォーカスが移った時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード１～８のLeaveイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclProjectCode1.Leave, uclProjectCode2.Leave, uclProjectCode3.Leave, uclProjectCode4.Leave, uclProjectCode5.Leave, uclProjectCode6.Leave, uclProjectCode7.Leave, uclProjectCode8.Leave
        Try
            ' One Leave handler serves all eight list editors and disables SF2/SF3 again.
            SetEnableFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードからフォーカスが外れる時に例外が発生しました。", ex)
        End Try

    End Sub

    Private Sub uclProjectCode_Validated(sender As Object, e As System.EventArgs) Handles uclProjectCode1.Validated, uclProjectCode2.Validated, uclProjectCode3.Validated, uclProjectCode4.Validated, uclProjectCode5.Validated, uclProjectCode6.Validated, uclProjectCode7.Validated, uclProjectCode8.Validated
        Try
            ' One handler serves all eight editors, so the sender is cast to find the editor that
            ' changed.
            Dim projectCodeEditor As ZaiFwBumonIDTextEditor = CType(sender, ZaiFwBumonIDTextEditor)
            'プロジェクトコードの値が変わっていなければ処理を終了する。
            If Not projectCodeEditor.Modified Then
                Exit Sub
            End If
            'プロジェクトコード変更フラグを解除する。
            projectCodeEditor.Modified = False
            ' SetuclProjectCode fills the matching name and may unlock the next editor.
            SetuclProjectCode(projectCodeEditor)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("プロジェクトコードの値が確定した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' プロジェクトコード１～８のGuideSelectedイベント
    ''' </summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclProjectCode1.GuideSelected, uclProjectCode2.GuideSelected, uclProjectCode3.GuideSelected, uclProjectCode4.GuideSelected, uclProjectCode5.GuideSelected, uclProjectCode6.GuideSelected, uclProjectCode7.GuideSelected, uclProjectCode8.GuideSelected
        Try
            ' GuideSelected passes no sender, so the editor is taken from ActiveControl. This
            ' relies on the guide having been opened from the focused list editor; any other
            ' active control makes CType throw, and the Catch below reports it.
            Dim zaiFwBumonIDTextEditor As ZaiFwBumonIDTextEditor = CType(Me.ActiveControl, ZaiFwBumonIDTextEditor)
            ' Runs the same name fill and next-editor unlock as Validated before focus moves on.
            SetuclProjectCode(zaiFwBumonIDTextEditor)
            ' 次のコントロールフォーカスセット
            Me.SelectNextControl(CType(zaiFwBumonIDTextEditor, Control), True, True, True, True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコードをガイドから選択した時の処理で例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F9キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjRengetsuOutput_F9KeyDown() Handles Me.F9KeyDown
        Try
            '入力エラーチェック
            If Not Me.Validate Then
                Exit Sub
            End If
            '各項目の入力エラーをチェックする
            If Not Me.IsValidForm() Then
                ' IsValidForm shows its own message and sets focus, so F9 simply stops here.
                Exit Sub
            End If

            '② 出力月(自)の月数が計算出来るかチェックする
            If IsProjectCalcErr(Me.uclFromOutputMonth.GetTsukisu(), "1", True) Then
                Exit Sub
            End If

            ' Progress is closed both after the gateway call and in Finally, so every exit after
            ' this point closes it, including the no-data return and exceptions.
            Me.ShowProgress()

            'データセット
            'プロジェクト原価連月表(Zai_Pj_F_GenkaRengetsu)情報の取得
            Dim Data As New ZaiPjGenkaRengetsuInputData
            ' 出力月
            Data.FromTsuki = NullReplace.NInt(uclFromOutputMonth.Value)
            ' 決算仕訳
            If Me.optKessanShiwake0.Checked Then
                ' Option 0 of the closing-entry pair sends 1 and the other option sends 0. The
                ' amount-unit pair below is the reverse: option 0 sends 0.
                Data.KessanShiwake = 1
            Else
                Data.KessanShiwake = 0
            End If
            ' 金額単位
            If Me.optKingakuTanni0.Checked Then
                Data.KingakuTanni = 0
            Else
                Data.KingakuTanni = 1
            End If

            ' 出力するプロジェクト(0:全て,1:範囲指定,2:プロジェクト指定)
            If Me.optOutputProject0.Checked Then
                ' Only the fields for the chosen mode are filled. Range mode sends the two range
                ' texts, list mode sends the texts of all eight editors (including disabled, empty
                ' ones), and all mode sends neither.
                Data.OutPutProjectKbn = 0
            ElseIf Me.optOutputProject1.Checked Then
                Data.OutPutProjectKbn = 1
                Data.FromProject = Me.uclFromProjectCode.Text
                Data.ToProject = Me.uclToProjectCode.Text
            ElseIf Me.optOutputProject2.Checked Then
                Data.OutPutProjectKbn = 2
                Data.ShiteiProject1 = Me.UclProjectCode(1).Text
                Data.ShiteiProject2 = Me.UclProjectCode(2).Text
                Data.ShiteiProject3 = Me.UclProjectCode(3).Text
                Data.ShiteiProject4 = Me.UclProjectCode(4).Text
                Data.ShiteiProject5 = Me.UclProjectCode(5).Text
                Data.ShiteiProject6 = Me.UclProjectCode(6).Text
                Data.ShiteiProject7 = Me.UclProjectCode(7).Text
                Data.ShiteiProject8 = Me.UclProjectCode(8).Text
            End If

            ' The object created here is replaced by the result returned from the gateway.
            Dim OutputResult As New ZaiPjGenkaRengetsuOutputResultData
            'データ取得
            OutputResult = New ZaiPjGenkaRengetsuOutputCreateLogicGW() _
            .CreateReportData(Me.UserContext, Data)

            ' Progress closes before any message box, so the message is not hidden behind the
            ' progress display.
            Me.CloseProgress()

            ' 出力対象の該当データが存在しない
            If OutputResult.OutputDataFlg = False Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData")
                Exit Sub

            End If


            'レポートの起動設定
            Dim PrintData As New PrintShijiDataInfo
            ' The result is queued under the edit key, with Nothing as the second argument.
            ' ReportStartCallingAuto then starts output from this print data.
            PrintData.Add("ZaiPjGenkaRengetsuOutputEdit", Nothing, OutputResult)
            'レポート起動
            ReportStartCallingAuto(PrintData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9:出力開始を押下した時に例外が発生しました。", ex)
        Finally
            ' Runs on every path after the checks, including the early Exit Sub paths before
            ' progress is shown.
            CloseProgress()
        End Try
    End Sub
    ''' <summary>
    ''' F12キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjRengetsuOutput_Load_F12KeyDown() Handles Me.F12KeyDown
        Try
            ' F12 closes only this form.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了を押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF2キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjRengetsuOutput_SF2KeyDown() Handles Me.SF2KeyDown
        Try
            ' SF2 pages the active editor's guide forward and SF3 pages it backward; both go
            ' through SetGuideFanction.
            SetGuideFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF3キー押下時
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjRengetsuOutput_SF3KeyDown() Handles Me.SF3KeyDown
        Try
            SetGuideFanction(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退が押下された時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12キー押下時(全て閉じる)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiGtMotochoOutput_SF12KeyDown() Handles Me.SF12KeyDown
        Try
            'すべて閉じる
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了が押下された時に例外が発生しました。", ex)
        End Try

    End Sub
#End Region

#Region "メソッド"

    ''' <summary>
    ''' プロジェクトコードコントロールのインデックス値を返す
    ''' </summary>
    ''' <param name="uclProject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IndexOfProjecCode(ByVal uclProject As ZaiFwBumonIDTextEditor) As Integer

        ' Gets the editor number from its control name by removing the "uclProjectCode" prefix;
        ' for example, "uclProjectCode3" gives 3. A name without a numeric suffix would make
        ' Integer.Parse throw.
        Return Integer.Parse(uclProject.Name.Substring("uclProjectCode".Length))

    End Function

    ''' <summary>
    ''' チェック処理
    ''' 各項目のチェックをする
    ''' </summary>
    ''' <remarks></remarks>
    Private Function IsValidForm() As Boolean
        '項目クリア
        Me.uclFromOutputMonth.ClearError()
        ' All error marks are cleared first so that only the failure found in this pass is
        ' highlighted.
        Me.uclFromProjectCode.ClearError()
        Me.uclToProjectCode.ClearError()
        'プロジェクトコードコントロールエラー解除
        For i As Integer = 1 To 8
            UclProjectCode(i).ClearError()
        Next

        '出力月範囲チェック
        If Not IsValidOutputMonth() Then
            ' The checks run in a fixed order and stop at the first failure, so the user sees one
            ' message and focus lands on one field.
            Return False
        End If

        ' All mode needs no project checks; only range mode and list mode add one.
        If Me.optOutputProject1.Checked Then
            'プロジェクトコード範囲チェック
            If Not Me.IsValidProjectRange() Then
                Return False
            End If
        ElseIf Me.optOutputProject2.Checked Then
            'プロジェクトコード指定チェック
            If Not Me.IsValidProjectShitei() Then
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' 出力月範囲の必須チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidOutputMonth() As Boolean
        ' GetTsukisu returning -1 marks the month as unusable. The editor is flagged, a message is
        ' shown, and focus returns to it.
        If Me.uclFromOutputMonth.GetTsukisu() = -1 Then
            Me.uclFromOutputMonth.SetError()
            '動作不備
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TsukiHanni")

            Me.uclFromOutputMonth.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' プロジェクトコード範囲チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidProjectRange() As Boolean

        ' プロジェクトコード(自)チェック
        If Me.uclFromProjectCode.DBValue Is DBNull.Value AndAlso Me.uclToProjectCode.DBValue IsNot DBNull.Value Then
            ' Exactly one empty side is rejected. An empty start with a filled end flags the
            ' start, and a filled start with an empty end flags the end. Two empty sides pass both
            ' checks.
            Me.uclFromProjectCode.SetError()
            '動作不備
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ProjectCode")
            Me.uclFromProjectCode.Focus()
            Return False
        End If

        ' プロジェクトコード(至)チェック
        If Me.uclFromProjectCode.DBValue IsNot DBNull.Value AndAlso Me.uclToProjectCode.DBValue Is DBNull.Value Then
            Me.uclToProjectCode.SetError()
            '動作不備
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ProjectCode")

            Me.uclToProjectCode.Focus()
            Return False
        End If

        ' プロジェクトコードの大小チェック
        If String.Compare(Me.uclFromProjectCode.Text, Me.uclToProjectCode.Text) > 0 Then
            ' Codes are compared as strings, character by character, so "A10" sorts before "A9".
            ' Equal texts compare as 0 and pass, and only a start greater than the end is flagged
            ' on the end editor.
            Me.uclToProjectCode.SetError()
            '動作不備
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver")

            Me.uclToProjectCode.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' プロジェクトコード指定チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidProjectShitei() As Boolean

        ' 重複チェック
        If Not Me.IsValidDuplicate() Then
            ' Duplicates are checked before presence, and any duplicate stops the list check at
            ' once.
            Return False
        End If

        ' プロジェクトコード１～８の入力チェック
        Dim exists As Boolean = False
        For i As Integer = 1 To 8
            ' At least one enabled editor must hold a value. Disabled editors are ignored, and a
            ' failure is always reported on editor 1.
            If Me.UclProjectCode(i).Enabled = True AndAlso Not Me.UclProjectCode(i).DBValue Is DBNull.Value Then
                exists = True
                Exit For
            End If
        Next i
        If exists = False Then
            Me.UclProjectCode(1).SetError()
            '動作不備
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ProjectCode")

            ' Focus returns to editor 1 because it is the only list editor that is always enabled.
            Me.UclProjectCode(1).Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' 重複チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValidDuplicate() As Boolean
        ' ArrayList.Contains matches entries with Equals on the DBValue objects. The first repeat
        ' in the order 1 to 8 is the one flagged; for example, equal codes in editors 2 and 5 flag
        ' editor 5.
        Dim uclProjectCodeList As New ArrayList
        For i As Integer = 1 To 8
            ' Disabled or empty editors are skipped, so empty entries are never counted as
            ' duplicates of each other.
            If Me.UclProjectCode(i).Enabled = True AndAlso Me.UclProjectCode(i).DBValue IsNot DBNull.Value Then
                If Not uclProjectCodeList.Contains(Me.UclProjectCode(i).DBValue) Then
                    ' 重複なし
                    uclProjectCodeList.Add(Me.UclProjectCode(i).DBValue)
                Else
                    ' 重複あり
                    Me.UclProjectCode(i).SetError()
                    '動作不備
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationCode")

                    Me.UclProjectCode(i).Focus()
                    Return False
                End If
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' SF2.SF3を有効にする(入力ー＞一覧)
    ''' フォーカスセット時当メソッドをコールすれば
    ''' SF2、SF3機能が使える
    ''' </summary>
    ''' <param name="isEnabled">Enable?</param>
    ''' <remarks></remarks>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        ' SF2 and SF3 are always switched together, and their captions are set to the guide labels
        ' or emptied to match.
        Me.uclFunction.SF2Enabled = isEnabled
        Me.uclFunction.SF3Enabled = isEnabled

        If isEnabled Then
            Me.uclFunction.SF2KeyText = "案内前進"
            Me.uclFunction.SF3KeyText = "案内後退"

        Else
            Me.uclFunction.SF2KeyText = String.Empty
            Me.uclFunction.SF3KeyText = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' SF2,SF3制御メソッド
    ''' </summary>
    ''' <param name="isZenshin"></param>
    ''' <remarks></remarks>
    Private Sub SetGuideFanction(ByVal isZenshin As Boolean)
        ' Only the two editor types that offer PageScroll are handled. With any other active
        ' control, SF2/SF3 do nothing.
        If TypeOf (CType(Me.ActiveControl, Control)) Is ZaiFwBumonIDTextEditor Then
            '項目が部門コード、部門内部IDの場合
            CType(Me.ActiveControl, ZaiFwBumonIDTextEditor).PageScroll(isZenshin)

        ElseIf TypeOf (CType(Me.ActiveControl, Control)) Is ZaiFwTsukiAppointTextEditor Then
            '項目が月の場合
            CType(Me.ActiveControl, ZaiFwTsukiAppointTextEditor).PageScroll(isZenshin)

        End If

    End Sub

    ''' <summary>
    ''' プロジェクトコードコントロール設定処理
    ''' </summary>
    ''' <param name="ProjectCode"></param>
    ''' <remarks></remarks>
    Private Sub SetuclProjectCode(ByVal ProjectCode As ZaiFwBumonIDTextEditor)

        'プロジェクトコードを項目名から取得する。
        Dim index As Integer = IndexOfProjecCode(ProjectCode)

        '部門名を設定する。
        TxtProjectName(index).Text = UclProjectCode(index).GetBumonName()

        ' The name is set for the edited editor even when it returns InvalidNaibuId. Only a valid
        ' code in editors 1 to 7 unlocks the next editor, and only if that editor is still
        ' disabled, so re-editing an earlier entry never pulls focus forward. For example,
        ' confirming editor 3 while editor 4 is disabled enables editor 4 and focuses it.
        If Not ProjectCode.GetBumonNaibuID().Equals(InvalidNaibuId) Then
            '部門が指定された場合、プロジェクトコードの次のプロジェクトコードを入力可能にする。

            If Not index.Equals(8) Then
                'プロジェクトコード８以外が確定された場合

                If Not UclProjectCode(index + 1).Enabled Then
                    '次のプロジェクトコードが入力不可だった場合、
                    '次のプロジェクトコードを入力可にし、フォーカスをセットする。
                    UclProjectCode(index + 1).Enabled = True
                    ' Focus moves to the editor that was just unlocked, so the user continues down
                    ' the list without tabbing.
                    UclProjectCode(index + 1).Focus()

                End If
            End If
        End If
    End Sub

#End Region
End Class
