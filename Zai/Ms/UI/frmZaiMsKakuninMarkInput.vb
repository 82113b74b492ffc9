' Loads up to ten confirmation mark names from the business-logic gateway into ten text boxes,
' lets the user edit them, and saves them whenever the form closes. When the parent form is the
' menu, Load first takes a lock with SetExclusion; otherwise the SF12 key is blanked and disabled.
' Closing rejects duplicate non-blank names, copies the box values into the loaded rows, saves
' them, may record a master update in multi-user mode, and then releases the lock. The two flags
' carry lock state from Load to Closing, so the lock is released at most once and a failed load
' skips the save.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class frmZaiMsKakuninMarkInput
    Inherits frmZaiFwFormBase

#Region "内部変数"

    ''' <summary>
    ''' 確認マーク
    ''' </summary>
    ''' <remarks></remarks>
    Private kakuninMark As ZaiMsKakuninMarkInputResultData

    ''' <summary>
    ''' 排他制御を行っていればtrue
    ''' </summary>
    Private hasExclusion As Boolean = False

    ''' <summary>
    ''' 排他エラーが発生すればTrue
    ''' </summary>
    Private hasErrorExclusion As Boolean = False

#End Region

#Region "フォーム交流"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub

#End Region

#Region "Loadイベント"
    ''' <summary>
    ''' 確認マーク登録・訂正画面のLoadイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKakuninMarkInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' The parent form's ID is compared with the menu form's type name, so only a screen
            ' whose parent is the menu takes the lock.
            Dim formId As String = FormController.Instance.FindParentForm(Me).FormID
            If GetType(frmZaiFwMenu).Name.Equals(formId) Then

                ' If the lock is refused, the form closes before any data is fetched, and
                ' hasExclusion stays False, so nothing is released later.
                If Not SetExclusion() Then

                    '処理終了
                    hasErrorExclusion = True
                    CloseMe()
                    Exit Sub

                End If
                hasExclusion = True

            Else
                ' When the parent is another screen, SF12 is hidden and disabled, so
                ' FormController.AllClose cannot be reached from here.
                uclBaseFunction.SF12KeyText = String.Empty
                uclBaseFunction.SF12Enabled = False
            End If

            Dim mark As New ServiceGateway.ZaiMsKakuninMarkInputBusinessLogicGW
            kakuninMark = mark.GetData(Me.UserContext)

            ' Rows are matched to boxes by position. Rows past the tenth are not shown, and boxes
            ' past the row count keep their designer values. For example, three rows fill boxes 1
            ' to 3 and leave boxes 4 to 10 untouched.
            If kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark.Count > 0 Then
                For i As Integer = 0 To kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark.Count - 1
                    Select Case i
                        Case 0
                            ' The stored name goes through Strings.RemoveSpace before it is shown,
                            ' so the user sees it without its spaces.
                            txtKakuninMarkName1.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 1
                            txtKakuninMarkName2.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 2
                            txtKakuninMarkName3.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 3
                            txtKakuninMarkName4.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 4
                            txtKakuninMarkName5.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 5
                            txtKakuninMarkName6.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 6
                            txtKakuninMarkName7.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 7
                            txtKakuninMarkName8.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 8
                            txtKakuninMarkName9.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                        Case 9
                            txtKakuninMarkName10.DBValue = Strings.RemoveSpace(kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).KakuninMarkName)
                    End Select
                Next
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マーク登録・訂正画面のLoad処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Without the marks there is nothing to save, so the lock is released and the screen
            ' closes without going through the save in Closing.
            If hasExclusion Then
                hasExclusion = False
                ReleaseExclusion()
            End If
            hasErrorExclusion = True
            CloseMe()
        End Try

    End Sub
#End Region

#Region "Closing処理"
    ''' <summary>
    ''' 確認マーク登録・訂正画面のClosing処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKakuninMarkInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Dim mark As ServiceGateway.ZaiMsKakuninMarkInputBusinessLogicGW

        Try
            ' The lock was never taken, or was already released, on this path, so nothing is saved
            ' or released.
            If hasErrorExclusion Then
                Exit Sub
            End If

            ' The duplicate check runs before anything is written. A duplicate cancels the close
            ' and keeps the lock, so the user can correct the name and close again.
            If DaburiCheck() Then
                e.Cancel = True
                Exit Sub
            End If

            '========================================================
            'データを保存　３−１−３
            '========================================================
            'データ取得
            GetData()
            '処理
            mark = New ServiceGateway.ZaiMsKakuninMarkInputBusinessLogicGW
            ' Only NKakuninMarkName is refreshed before this save, and only for rows that were
            ' loaded. A failed save keeps the form open, so the edits can be saved again.
            e.Cancel = True
            mark.SetData(Me.UserContext, kakuninMark)
            e.Cancel = False

            'マルチユーザー対応かどうか確認
            If ZaiFwUIUtil.IsMultiUserEnable Then
                Dim logigGW As New ZaiFwCommonLogicGW
                ' In multi-user mode, a master update of kind ZAI_UPDMST_MS is recorded after a
                ' successful save. Because this runs after SetData has returned, a failed save
                ' never records the update.
                logigGW.SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.ZAI_UPDMST_MS, _
                                      "", "", Nothing, Nothing)
            End If

            ' The lock is released only after the save and the master update have both succeeded.
            If hasExclusion Then
                hasExclusion = False
                ReleaseExclusion()
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認マーク登録・訂正画面のClosing処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            ' Unless a failed save keeps the form open, the close goes ahead, so a lock this screen
            ' still holds is released here.
            If hasExclusion AndAlso Not e.Cancel Then
                hasExclusion = False
                ReleaseExclusion()
            End If
        Finally
            mark = Nothing
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' 確認ボタンがクリックされた時のイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        ' Closing the form runs Closing, which checks for duplicates and saves, so this button is
        ' the save path.
        Try

            '確認ボタンは画面を閉じることを行えばいい
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンがクリックされた時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#Region "F10キーイベント"
    ''' <summary>
    ''' F10キー イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            ' F10 only moves focus to the confirm button. Saving still needs the button itself or
            ' another close.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "F12キーイベント"
    ''' <summary>
    ''' F12キー イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            ' F12 closes the form through the same Closing handler, so it saves as well and can be
            ' stopped by a duplicate name.
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "SF12キーイベント"
    ''' <summary>
    ''' SF12キー イベント
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try

            ' This key is reachable only when the parent form is the menu, because Load disables
            ' SF12 in every other case.
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage(" SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "処理部"

    ''' <summary>
    ''' The loop runs only up to the loaded row count, and each box's DBValue is copied unchanged.
    ''' With three rows, anything typed into boxes 4 to 10 is not saved, and rows past the tenth
    ''' keep their old NKakuninMarkName.
    ''' </summary>
    Private Sub GetData()

        For i As Integer = 0 To kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark.Count - 1
            Select Case i
                Case 0
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName1.DBValue
                Case 1
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName2.DBValue
                Case 2
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName3.DBValue
                Case 3
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName4.DBValue
                Case 4
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName5.DBValue
                Case 5
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName6.DBValue
                Case 6
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName7.DBValue
                Case 7
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName8.DBValue
                Case 8
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName9.DBValue
                Case 9
                    kakuninMark.ZaiKakuninMarkData.M_ZaiKakuninMark(i).NKakuninMarkName = txtKakuninMarkName10.DBValue
            End Select
        Next

    End Sub

    ''' <summary>
    ''' This reads each box's Text, not its DBValue, and passes it through Strings.RemoveSpace, so
    ''' two names that differ only by spaces count as duplicates. It returns True after flagging the
    ''' first duplicate found.
    ''' </summary>
    Private Function DaburiCheck() As Boolean

        Dim mark(9) As String
        Dim hasDaburi As Boolean = False

        For i As Integer = 0 To 9
            Select Case i
                Case 0
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName1.Text)
                Case 1
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName2.Text)
                Case 2
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName3.Text)
                Case 3
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName4.Text)
                Case 4
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName5.Text)
                Case 5
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName6.Text)
                Case 6
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName7.Text)
                Case 7
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName8.Text)
                Case 8
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName9.Text)
                Case 9
                    mark(i) = Strings.RemoveSpace(txtKakuninMarkName10.Text)
            End Select
        Next

        ' Each box is compared only with the boxes after it, so the outer loop stops at index 8. A
        ' blank box is never used as the first of a pair, and a later box matches only a non-blank
        ' one, so blanks are never reported as duplicates.
        For i As Integer = 0 To 8
            If mark(i) <> "" Then
                For j As Integer = i + 1 To 9
                    If mark(i) = mark(j) Then
                        hasDaburi = True
                        ' The later box of the pair, j, gets the focus and the error mark. For
                        ' example, if boxes 2 and 5 both hold "A", then i=1 and j=4, so
                        ' txtKakuninMarkName5 is marked.
                        Select Case j
                            Case 0
                                txtKakuninMarkName1.Focus()
                                txtKakuninMarkName1.SetError()
                            Case 1
                                txtKakuninMarkName2.Focus()
                                txtKakuninMarkName2.SetError()
                            Case 2
                                txtKakuninMarkName3.Focus()
                                txtKakuninMarkName3.SetError()
                            Case 3
                                txtKakuninMarkName4.Focus()
                                txtKakuninMarkName4.SetError()
                            Case 4
                                txtKakuninMarkName5.Focus()
                                txtKakuninMarkName5.SetError()
                            Case 5
                                txtKakuninMarkName6.Focus()
                                txtKakuninMarkName6.SetError()
                            Case 6
                                txtKakuninMarkName7.Focus()
                                txtKakuninMarkName7.SetError()
                            Case 7
                                txtKakuninMarkName8.Focus()
                                txtKakuninMarkName8.SetError()
                            Case 8
                                txtKakuninMarkName9.Focus()
                                txtKakuninMarkName9.SetError()
                            Case 9
                                txtKakuninMarkName10.Focus()
                                txtKakuninMarkName10.SetError()
                        End Select
                    End If
                    ' The scan stops at the first match, so only one box is marked even when
                    ' several names repeat.
                    If hasDaburi Then
                        Exit For
                    End If
                Next
            End If
            If hasDaburi Then
                Exit For
            End If
        Next

        If hasDaburi Then
            ' The duplicate message is shown once, after the scan, and only the marked box shows
            ' which entry to correct.
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_DuplicationKakuninMark", "", "", "", "", "", "")
        End If

        Return hasDaburi

    End Function

#End Region

End Class
