' A print-instruction form that collects a from/to project code range and an amount unit choice,
' checks them, fetches report data through ZaiPjYosanOutputCreateLogicGW and passes it to the base
' class's report start. On Load, a preset ProjectCode fills both ends of the range and their name
' boxes. Enter and Leave on the two code fields switch the Shift+F2/Shift+F3 guide paging keys on
' and off through SetEnableFanction. GuideSelected sets Modified, and Validated then refreshes the
' name box. F9 runs the output, F12 closes this form and Shift+F12 closes every form through
' FormController.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.7.0")> _
Public Class frmZaiPjYosanOutput
    Inherits Fw.Report.frmZaiFwPrintShijiBase

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "プロパティ"
    ''' <summary>
    ''' Holds the code set by the caller before the form loads; if it is Nothing or empty, Load
    ''' leaves both range fields as they are.
    ''' </summary>
    Private m_ProjectCode As String

    ''' <summary>プロジェクトコードセットエリア</summary>
    Public Property ProjectCode() As String
        Get
            Return m_ProjectCode
        End Get
        Set(ByVal value As String)
            m_ProjectCode = value
        End Set
    End Property
#End Region
#Region "Private Event Handler"


    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiPjYosanOutput_Load(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Both range fields start without focus, so the guide paging keys begin disabled and
            ' blank; only an Enter on a code field turns them on.
            SetEnableFanction(False)

            ' Both ends get the same code, so the preset range covers exactly one project, and
            ' each name box is filled by its own control's GetBumonName lookup.
            If Not ProjectCode Is Nothing AndAlso ProjectCode <> String.Empty Then
                Me.uclFromProjectCode.Text = ProjectCode()
                Me.uclToProjectCode.Text = ProjectCode()
                Me.txtFromProjectName.Text = Me.uclFromProjectCode.GetBumonName
                Me.txtToProjectName.Text = Me.uclToProjectCode.GetBumonName
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面読み込み処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#Region "Output Logic"
    ''' <summary>
    ''' Ｆ９キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjYosanOutput_F9KeyDown() Handles MyBase.F9KeyDown
        Dim DataList As ZaiPjYosanOutputResultData = Nothing

        Try
            'コード範囲 未入力チェック
            If Not Me.Validate Then
                Exit Sub
            End If
            ' The range must have both ends filled or both empty; a filled To with an empty From
            ' flags From, and the next branch covers the reverse. Both empty passes every check,
            ' and CreateReportData receives two empty strings.
            If String.Empty.Equals(uclFromProjectCode.Text) And _
                Not (String.Empty.Equals(Me.uclToProjectCode.Text)) Then
                Me.uclFromProjectCode.SetError()
                ' Focus moves and the handler exits only on OK; any other result falls out of the
                ' If/ElseIf chain, so the Else branch with the output never runs either way.
                If DialogResult.OK = UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ProjectCode", "", "", "", "", "", "") Then
                    uclFromProjectCode.Focus()
                    Exit Sub
                End If
            ElseIf Not (String.Empty.Equals(uclFromProjectCode.Text)) And _
                    String.Empty.Equals(Me.uclToProjectCode.Text) Then
                Me.uclToProjectCode.SetError()
                If DialogResult.OK = UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ProjectCode", "", "", "", "", "", "") Then
                    uclToProjectCode.Focus()
                    Exit Sub
                End If
            ElseIf String.Compare(uclFromProjectCode.Text, uclToProjectCode.Text) > 0 Then
                '自＞至の場合
                Me.uclToProjectCode.SetError()
                If DialogResult.OK = UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JiOver", "", "", "", "", "", "") Then
                    uclToProjectCode.Focus()
                    Exit Sub
                End If
            Else
                ' The progress display is shown just before the gateway call and closed after it,
                ' and Finally closes it again so an exception in the call does not leave it open.
                ShowProgress()

                Dim kingaku As Integer 'ラジオボタンSelectedValue
                ' The amount unit goes to the gateway as 0 when optKingakuTanni0 is checked and as
                ' 1 for any other selection.
                If Me.optKingakuTanni0.Checked = True Then
                    kingaku = 0

                Else : kingaku = 1

                End If


                ' The gateway receives the user context, the unit flag and the raw From/To texts,
                ' in that order.
                DataList = New ZaiPjYosanOutputCreateLogicGW().CreateReportData(Me.UserContext, _
                                                                                kingaku, _
                                                                                uclFromProjectCode.Text, _
                                                                                uclToProjectCode.Text)

                CloseProgress()

                '検索データ件数のチェック
                If Not DataList.OutputDataFlg Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_OutputNoData", "", "", "", "", "", "")
                    Exit Sub
                End If

                ''印刷指示情報を作成する
                Dim printData As New PrintShijiDataInfo

                '印刷指示情報に出力データをセットする
                printData.Add("ZaiPjYosanOutputEdit", Nothing, DataList)

                '帳票出力処理を呼び出す
                Me.ReportStartCallingAuto(printData)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("出力処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' This runs on every exit path, including the validation exits taken before
            ' ShowProgress, so CloseProgress is called even when no progress was shown.
            CloseProgress()
            ' Setting the local to Nothing only drops this method's reference to the result.
            If DataList IsNot Nothing Then
                DataList = Nothing
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Ｆ12キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjYosanOutput_F12KeyDown() Handles MyBase.F12KeyDown
        Try
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Ｓ＋Ｆ２キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjYosanOutput_SF2KeyDown() Handles MyBase.SF2KeyDown
        Try
            ' Paging applies only to the code field that has focus; with focus anywhere else, the
            ' key does nothing.
            If Me.ActiveControl Is uclFromProjectCode Then
                Me.uclFromProjectCode.PageScroll(True)
            ElseIf Me.ActiveControl Is uclToProjectCode Then
                Me.uclToProjectCode.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try

    End Sub

    ''' <summary>
    ''' Ｓ＋Ｆ３キー押下処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjYosanOutput_SF3KeyDown() Handles MyBase.SF3KeyDown
        Try
            If Me.ActiveControl Is uclFromProjectCode Then
                ' False pages the guide backward, the reverse of the True used by the Shift+F2
                ' handler.
                Me.uclFromProjectCode.PageScroll(False)
            ElseIf Me.ActiveControl Is uclToProjectCode Then
                Me.uclToProjectCode.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("ポップアップガイドの後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Ｓ＋Ｆ１２キー押下処理
    ''' </summary>
    ''' <remarks>[項]フォーム終了</remarks>
    Private Sub frmZaiPjYosanOutput_SF12KeyDown() Handles MyBase.SF12KeyDown

        Try
            ' AllClose closes every form that FormController manages, not just this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("システム全終了の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>プロジェクトコード(自)ガイド選択後処理</summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclFromProjectCode.GuideSelected
        Try

            ' Setting Modified makes the Validated handler look up the name when SelectNextControl
            ' moves focus off the field; without it, a guide pick could leave a stale name.
            Me.uclFromProjectCode.Modified = True
            ' The arguments move focus forward to the next tab-stop control, searching nested
            ' controls and wrapping at the end.
            Me.SelectNextControl(Me.uclFromProjectCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)のガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>プロジェクトコード(自)編集状態時処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Enter
        Try

            Me.SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)編集状態時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub


    ''' <summary>プロジェクトコード(自)フォーカス外れ時処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclFromProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Leave
         Try
             ' On Leave the paging keys are disabled again, and an emptied code also clears its
             ' name, because Validated skips empty codes.
             Me.SetEnableFanction(False)
             If String.Empty.Equals(Me.uclFromProjectCode.Text) Then
                 'ガイド値が選択されていない時
                 Me.txtFromProjectName.Text = String.Empty
             End If
         Catch ex As Exception
             UIUtil.ShowErrorMessage("プロジェクトコード(自)のフォーカスが外れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
     ''' <summary>
     ''' Enter on an empty From clears both ends and both names, then moves focus to the control
     ''' after the To field, so the range is left fully empty.
     ''' </summary>
     Private Sub uclFromProjectCode_KeyExit(ByVal sender As System.Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclFromProjectCode.KeyExit
         Try
            'Enter以外なら終了
            If Not (GrapeCity.Win.Input.ExitKeys.Enter.Equals(e.Key)) Then
                Exit Sub
            End If

            'コードが入力されていない時
            If String.Empty.Equals(Me.uclFromProjectCode.Text) Then
                'ガイド値が選択されていない時
                Me.uclFromProjectCode.Text = String.Empty
                Me.txtFromProjectName.Text = String.Empty
                Me.uclToProjectCode.Text = String.Empty
                Me.txtToProjectName.Text = String.Empty

                Me.SelectNextControl(Me.uclToProjectCode, True, True, True, True)

            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(自)からキーボードを使ったフォーカス移動が発生した時の処理エラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
     ''' <summary>
     ''' The name lookup runs only when Modified is set, and Modified is reset afterward so a later
     ''' validation without a change skips the lookup.
     ''' </summary>
     Private Sub uclFromProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclFromProjectCode.Validated
         Try
             If Not Me.uclFromProjectCode.Modified Then
                 Exit Sub
             End If

             ' An empty code leaves the name as it is here; the Leave handler clears it.
             If Not String.Empty.Equals(Me.uclFromProjectCode.Text) Then
                 'ガイド値が選択されていない時
                 Me.txtFromProjectName.Text = Me.uclFromProjectCode.GetBumonName()
             End If
             Me.uclFromProjectCode.Modified = False
         Catch ex As Exception
             UIUtil.ShowErrorMessage("プロジェクトコード(自)の値が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
         End Try

    End Sub


    ''' <summary>プロジェクトコード(至)ガイド選択後処理</summary>
    ''' <param name="SelectData"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_GuideSelected(ByVal SelectData As System.Data.DataSet) Handles uclToProjectCode.GuideSelected
        Try
            Me.uclToProjectCode.Modified = True
            Me.SelectNextControl(Me.uclToProjectCode, True, True, True, True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)のガイドが選択された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>プロジェクトコード(至)編集状態時処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Enter
        Try
            Me.SetEnableFanction(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)編集状態の時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>プロジェクトコード(至)フォーカス外れ時処理</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclToProjectCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Leave
        Try
            Me.SetEnableFanction(False)
            If String.Empty.Equals(Me.uclToProjectCode.Text) Then
                'ガイド値が選択されていない時
                Me.txtToProjectName.Text = String.Empty
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)のフォーカスが外れた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Enter on an empty To copies the From code to make a one-project range. For example, From
    ''' "P100" gives To "P100" with its name looked up. If From is also empty, To stays empty and
    ''' GetBumonName is still called.
    ''' </summary>
    Private Sub uclToProjectCode_KeyExit(ByVal sender As System.Object, ByVal e As _
            GrapeCity.Win.Input.KeyExitEventArgs) Handles uclToProjectCode.KeyExit
        Try
            'Enter以外なら終了
            If Not (GrapeCity.Win.Input.ExitKeys.Enter.Equals(e.Key)) Then
                Exit Sub
            End If

            'コードが入力されていない時
            If String.Empty.Equals(Me.uclToProjectCode.Text) Then
                Me.uclToProjectCode.Text = Me.uclFromProjectCode.Text
                Me.txtToProjectName.Text = Me.uclToProjectCode.GetBumonName()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)からキーボードを使ったフォーカス移動が発生した時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same Modified rule as the From field: look up the name only after a change, then
    ''' reset the flag.
    ''' </summary>
    Private Sub uclToProjectCode_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles uclToProjectCode.Validated
        Try
            If Not Me.uclToProjectCode.Modified Then
                Exit Sub
            End If

            If Not String.Empty.Equals(Me.uclToProjectCode.Text) Then
                'ガイド値が選択されていない時
                Me.txtToProjectName.Text = Me.uclToProjectCode.GetBumonName()
            End If
            Me.uclToProjectCode.Modified = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("プロジェクトコード(至)の値が変更された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)

        End Try
    End Sub

    ''' <summary>
    ''' 機能ボタンのテキストとEnabledの設定
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        ' Shift+F2 and Shift+F3 are always enabled and labeled together; when disabled, their key
        ' labels are blanked so no paging action is shown.
        With Me.uclFunction
            .SF2Enabled = isEnabled
            .SF3Enabled = isEnabled

            If isEnabled Then
                .SF2KeyText = "案内前進"
                .SF3KeyText = "案内後退"
            Else
                .SF2KeyText = String.Empty
                .SF3KeyText = String.Empty
            End If
        End With
    End Sub

#End Region



#End Region

End Class
