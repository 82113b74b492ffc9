' Edit screen for the detailed settings of a data-export instruction. On load it fetches screen
' data through a service gateway, then takes working copies of the instruction and detail objects
' from the caller's data holder and fills the title box, file-name box and detail grid. While the
' screen is open, the text boxes, the settings dialog, the row-move buttons and the grid handlers
' change only these working copies and the form-level code/category settings. On closing, a
' non-empty title is validated and the copies are written back to the holder. With an empty title
' the holder is left as it was. The isCompletedFormLoad flag guards Closing, and the
' isSheetControl flag gates the grid LeaveCell logic.
Imports System.ComponentModel
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 会計データ抽出指示登録・訂正(詳細設定)
''' </summary>
Partial Public Class frmZaiSpKaikeiDataShosaiInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"

#End Region

#Region "変数"

#End Region

#Region "コントロール"

#End Region

#Region "画面ロード前後制御"

    ''' <summary>
    ''' フォームがロードされたときに発生します
    ''' </summary>
    Private Sub frmZaiSpKaikeiDataShosaiInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cleared first and set True only as the last step, so a load that fails partway leaves it
        ' False and the Closing handler returns without validating or writing anything back.
        Try
            Me.isCompletedFormLoad = False

            Me.txtHyodaiName.Text = String.Empty
            Me.txtFileNameShitei.Text = String.Empty

            ' Six function keys (SF2, SF3, F6, F7, F8, SF8) get empty captions and are disabled
            ' for the whole life of this screen.
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF2Enabled = False
            Me.uclBaseFunction.SF3KeyText = String.Empty
            Me.uclBaseFunction.SF3Enabled = False
            Me.uclBaseFunction.F6KeyText = String.Empty
            Me.uclBaseFunction.F6Enabled = False
            Me.uclBaseFunction.F7KeyText = String.Empty
            Me.uclBaseFunction.F7Enabled = False
            Me.uclBaseFunction.F8KeyText = String.Empty
            Me.uclBaseFunction.F8Enabled = False
            Me.uclBaseFunction.SF8KeyText = String.Empty
            Me.uclBaseFunction.SF8Enabled = False

            ' Screen data comes from the business-logic gateway under the current user context.
            ' The cast fails into the Catch below if the gateway returns another type.
            Me.shosaiInputData = CType(New ZaiSpKaikeiDataShosaiInputBusinessLogicGW().GetData(Me.UserContext), ZaiSpKaikeiDataShosaiInputResultData)

            ' The holder handed in by the caller must be this screen's holder type; otherwise the
            ' cast throws and the form shows the error and closes.
            Me.MyDataHolder = CType(Me.DataHolder, ZaiSpKaikeiDataShosaiInputHolder)

            ' Edits go to these objects, not to the holder's. Closing assigns them back only after
            ' validation passes, so an abandoned edit leaves the holder's data as it was.
            Me.kaikeiDataExportShiji = DirectCast(Me.MyDataHolder.ZaiKaikeiDataExportShiji.Copy(), ZaiKaikeiDataExportShijiData)
            Me.kaikeiDataExportShijiShosai = DirectCast(Me.MyDataHolder.ZaiKaikeiDataExportShijiShosai.Copy(), ZaiKaikeiDataExportShijiShosaiData)

            ' Starts each load with a fresh settings holder. Only the settings dialog
            ' (btnDataKbnSettei_Click) changes it afterwards.
            Me.codeKubunSettei = New ZaiSpCodeKbnSetteiHolder

            Me.SetPopupGuideAll()

            ' Grid keyboard behaviour: Tab moves between cells rather than out of the grid, and
            ' Enter does not move focus.
            Me.dgdKaikeiDataShosai.Controller.IsSubstituteTextEditor = True
            Me.dgdKaikeiDataShosai.Controller.IsMoveOnTab = False
            Me.dgdKaikeiDataShosai.Controller.IsCellMoveOnTab = True
            Me.dgdKaikeiDataShosai.Controller.IsFocusMoveOnEnter = False
            Me.dgdKaikeiDataShosai.DisabledBackColor = System.Drawing.SystemColors.Control

            ' Cells are initialised before SetDataToForm writes the loaded data into the grid.
            Me.dgdKaikeiDataShosai.Controller.InitCell()

            Me.SetDataToForm()

            ' LeaveCell trimming and jump logic stays off until isSheetControl is set True again.
            Me.isSheetControl = False

            Me.isCompletedFormLoad = True

        Catch ex As Exception

            UIUtil.ShowErrorMessage("会計データ抽出指示登録・訂正（詳細設定）画面の初期処理でエラーが発生しました。", ex)

            Me.CloseMe()

        End Try

    End Sub

    ''' <summary>
    ''' フォームが閉じられるときに発生します
    ''' </summary>
    Private Sub frmZaiSpKaikeiDataShosaiInput_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            ' Closing during or after a failed load skips all checks and lets the form close.
            If Me.isCompletedFormLoad = False Then
                Return
            End If

            ' Validate runs the pending Validated handlers (trimming, defaulting the file name)
            ' before the checks below read the boxes. If it returns False, the handler returns
            ' without setting e.Cancel.
            If Me.Validate = False Then
                Return
            End If

            ' Error marks from an earlier close attempt are cleared so only the current check's
            ' errors remain.
            Me.txtHyodaiName.ClearError()
            Me.txtFileNameShitei.ClearError()

            Me.ClearSheetError()

            Me.RemoveSpace()
            If Me.txtHyodaiName.Text.Equals(String.Empty) = False Then

                ' Invalid input cancels the close. Nothing is written to the holder and the form
                ' stays open for correction.
                If Me.IsValidInputData() = False Then
                    e.Cancel = True
                    Return
                End If

                Me.UpdateShijiData()

                ' The working copies replace the holder's objects, and IsExportShijiEdit records
                ' that an edit was confirmed.
                Me.MyDataHolder.ZaiKaikeiDataExportShiji = Me.kaikeiDataExportShiji
                Me.MyDataHolder.ZaiKaikeiDataExportShijiShosai = Me.kaikeiDataExportShijiShosai
                Me.MyDataHolder.IsExportShijiEdit = True
            Else
                ' With an empty title the user is asked via MsgHyodaiName. Yes cancels the close
                ' and puts focus on the title; any other answer closes without touching the
                ' holder.
                Dim result As System.Windows.Forms.DialogResult = UIUtil.ShowMessage(UserContext, MsgHyodaiName, "", "", "", "", "", "")

                If result = Windows.Forms.DialogResult.Yes Then
                    e.Cancel = True
                    Me.txtHyodaiName.Focus()
                    Return
                End If
            End If

        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("画面終了中にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try
    End Sub

#End Region

#Region "上部テキスト[業務表題(名称)]でのValidated処理"
    ''' <summary>
    ''' [業務表題(名称)]でのValidated処理
    ''' </summary>
    Private Sub txtHyodaiName_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHyodaiName.Validated
        Try
            ' RTrim removes trailing spaces only; leading spaces are kept.
            Me.txtHyodaiName.Text = RTrim(Me.txtHyodaiName.Text)

            ' The file name defaults to the title only while it is empty. For example, the title
            ' "売上  " becomes "売上" and fills an empty file-name box; a file name already typed is
            ' kept.
            If Me.txtFileNameShitei.Text.Equals(String.Empty) Then
                Me.txtFileNameShitei.Text = Me.txtHyodaiName.Text
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("表題(名称)が確定した時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "データ区分設定ボタンクリック処理"
    ''' <summary>
    ''' データ区分設定ボタンクリック処理
    ''' </summary>
    Private Sub btnDataKbnSettei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDataKbnSettei.Click
        Try
            ' The dialog works on a separate holder, so cancelling it cannot alter the current
            ' settings.
            Dim settingHolder As New ZaiSpCodeKbnSetteiHolder

            settingHolder.DataKbn = Me.codeKubunSettei.DataKbn
            settingHolder.KessanShiwakeKbn = Me.codeKubunSettei.KessanShiwakeKbn
            settingHolder.MeisaiGokeiKbn = Me.codeKubunSettei.MeisaiGokeiKbn
            settingHolder.KamokuCodeFrom = Me.codeKubunSettei.KamokuCodeFrom
            settingHolder.HojoCodeFrom = Me.codeKubunSettei.HojoCodeFrom
            settingHolder.KamokuCodeTo = Me.codeKubunSettei.KamokuCodeTo
            settingHolder.HojoCodeTo = Me.codeKubunSettei.HojoCodeTo

            Using kubunSettei As New frmZaiSpCodeKbnSettei
                Dim cFormResult As DialogResult = FormController.Instance.ShowDialog(kubunSettei, Me, settingHolder)

                ' Only OK copies all seven values back. Any other result discards the dialog's
                ' changes.
                If cFormResult = Windows.Forms.DialogResult.OK Then

                    Me.codeKubunSettei.DataKbn = settingHolder.DataKbn
                    Me.codeKubunSettei.KessanShiwakeKbn = settingHolder.KessanShiwakeKbn
                    Me.codeKubunSettei.MeisaiGokeiKbn = settingHolder.MeisaiGokeiKbn
                    Me.codeKubunSettei.KamokuCodeFrom = settingHolder.KamokuCodeFrom
                    Me.codeKubunSettei.HojoCodeFrom = settingHolder.HojoCodeFrom
                    Me.codeKubunSettei.KamokuCodeTo = settingHolder.KamokuCodeTo
                    Me.codeKubunSettei.HojoCodeTo = settingHolder.HojoCodeTo

                    ' Each label's display name is looked up by GetKubunName with its own category
                    ' code and the newly chosen value.
                    Me.lblDataKbnName.Text = Me.GetKubunName("70", Me.codeKubunSettei.DataKbn)
                    Me.lblKessanShiwakeName.Text = Me.GetKubunName("71", Me.codeKubunSettei.KessanShiwakeKbn)
                    Me.lblMeisaiGokeiName.Text = Me.GetKubunName("72", Me.codeKubunSettei.MeisaiGokeiKbn)

                    ' Sheet errors are cleared because they were raised against the previous
                    ' settings.
                    Me.ClearSheetError()

                End If

            End Using

        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("設定ボタンが押された場合の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        Finally

        End Try
    End Sub
#End Region

#Region "ファイル名指定でのValidated処理"
    ''' <summary>
    ''' ファイル名指定でのValidated処理
    ''' </summary>
    Private Sub txtFileNameShitei_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFileNameShitei.Validated
        Try
            Me.txtFileNameShitei.Text = RTrim(Me.txtFileNameShitei.Text)

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ファイル名指定が確定した時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "ファイル名指定でのキー押下処理"
    ''' <summary>
    ''' ファイル名指定でのキー押下処理
    ''' </summary>
    Private Sub txtFileNameShitei_KeyExit(ByVal sender As System.Object _
                                    , ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtFileNameShitei.KeyExit
        Try
            ' Tabbing out of the file-name box lands on the grid's first row and first column. The
            ' position is reassigned only when it is not already (0, 0).
            If e.Key = GrapeCity.Win.Input.ExitKeys.Tab Then
                Dim iposRow As Integer = Me.dgdKaikeiDataShosai.ActivePosition.MRow
                Dim iPosCol As Integer = Me.dgdKaikeiDataShosai.ActivePosition.Column
                If iposRow <> 0 OrElse iPosCol <> 0 Then
                    Me.dgdKaikeiDataShosai.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
                End If
            End If

        Catch ex As Exception

            UIUtil.ShowErrorMessage("ファイル名指定からキー押下でフォーカスが外れる時にエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "上部「↑」ボタンのクリック処理"
    ''' <summary>
    ''' 「↑」ボタンクリック処理
    ''' </summary>
    Private Sub btnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTop.Click
        Try
            ' The argument picks the direction for MoveMRow: 1 here for the up button, 2 in
            ' btnBottom_Click for down.
            Me.MoveMRow(1)
        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("「↑」ボタンが押された場合の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "上部「↓」ボタンのクリック処理"
    ''' <summary>
    ''' 「↓」ボタンクリック処理
    ''' </summary>
    Private Sub btnBottom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBottom.Click
        Try
            Me.MoveMRow(2)
        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("「↓」ボタンが押された場合の処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

#Region "[抽出指示詳細一覧シート]のEnteredCell処理"
    ''' <summary>
    ''' [抽出指示詳細一覧]シートのEnteredCell処理
    ''' </summary>
    Private Sub dgdKaikeiDataShosai_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKaikeiDataShosai.EnteredCell
        Try
            ' Entering a cell shows the guide; LeaveCell removes it with DeleteGuideContorol, so
            ' only one cell's guide is visible at a time.
            Me.DisplayGuideContorol()

            Dim itemCell As Integer = Me.dgdKaikeiDataShosai.ActivePosition.Column
            Select Case itemCell
                ' On entry, IME is disabled for columns 2, 4, 6 and 8. Other columns keep whatever
                ' IME mode they already have.
                Case 2, 4, 6, 8
                    Me.dgdKaikeiDataShosai.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Disable

            End Select

        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("[抽出指示詳細一覧シート]のEnteredCell処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try

    End Sub
#End Region

#Region "[抽出指示詳細一覧シート]のLeaveCell処理"
    ''' <summary>
    ''' [抽出指示詳細一覧シート]のLeaveCell処理
    ''' </summary>
    Private Sub dgdKaikeiDataShosai_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdKaikeiDataShosai.LeaveCell
        Try
            Me.DeleteGuideContorol(False)

            ' All trimming and jump handling below runs only while isSheetControl is True; load
            ' leaves it False.
            If Me.isSheetControl Then
                Dim sheetCol As Integer = Me.dgdKaikeiDataShosai.ActivePosition.Column
                Dim sheetRow As Integer = Me.dgdKaikeiDataShosai.ActivePosition.MRow

                Select Case sheetCol
                    Case 0, 1
                        ' Columns 0 and 1 lose trailing spaces when left, like the text boxes
                        ' above.
                        Me.dgdKaikeiDataShosai(sheetRow, sheetCol, 0).Text = RTrim(Me.dgdKaikeiDataShosai(sheetRow, sheetCol, 0).Text)

                    Case 2

                        ' Only an Excheck move is redirected; any other move keeps the grid's
                        ' default target.
                        If e.MoveStatus <> GrapeCity.Win.ElTabelle.MoveStatus.Excheck Then
                            Exit Sub
                        End If

                        ' From column 2, go to column 4 of the same row if it is enabled.
                        ' Otherwise go to column 0 of the next row, or leave the grid on the last
                        ' row. For example, with MaxMRows = 5, leaving row 4 while column 4 is
                        ' disabled gives 4 < 4 = False, so focus passes to the next control.
                        If Me.dgdKaikeiDataShosai(sheetRow, 4, 0).Enabled Then
                            e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(sheetRow, 4, 0)
                        Else
                            If sheetRow < (Me.dgdKaikeiDataShosai.MaxMRows - 1) Then
                                e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(sheetRow + 1, 0, 0)
                            Else
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            End If
                        End If

                    ' Same rule as column 2, with column 8 as the paired cell.
                    Case 6

                        If e.MoveStatus <> GrapeCity.Win.ElTabelle.MoveStatus.Excheck Then
                            Exit Sub
                        End If

                        If Me.dgdKaikeiDataShosai(sheetRow, 8, 0).Enabled Then
                            e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(sheetRow, 8, 0)
                        Else
                            If sheetRow < (Me.dgdKaikeiDataShosai.MaxMRows - 1) Then
                                e.NewPosition = New GrapeCity.Win.ElTabelle.MPosition(sheetRow + 1, 0, 0)
                            Else
                                Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                            End If
                        End If

                    Case 8

                        ' Column 8 is the last stop in a row. Only an Excheck move on the last row
                        ' leaves the grid; other rows keep the default movement.
                        If sheetRow = (Me.dgdKaikeiDataShosai.MaxMRows - 1) AndAlso _
                            e.MoveStatus = GrapeCity.Win.ElTabelle.MoveStatus.Excheck Then
                            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
                        End If

                End Select

            End If

        Catch ex As System.Exception

            UIUtil.ShowErrorMessage("[抽出指示詳細一覧シート]のLeaveCell処理でエラーが発生しました。", ex, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Hand, False)

        End Try
    End Sub
#End Region

End Class
