' Lets the user reorder the consumption-tax category rows in a grid and choose four display
' settings with paired radio buttons, then stores both through the business-logic gateway. On load
' it takes a shared lock when opened from the menu form. It then fetches the data, sorts the
' categories by SortNumber and fills the grid. It copies the first basic-info row into
' exclusionRow, which later holds the current radio state. The up/down buttons and F2/F3 go
' through MoveControls, which swaps grid rows and array elements in step and sets isChanged. Radio
' changes set isShowChanged, and either flag makes F9 or closing call SaveScreenData.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports GrapeCity.Win.ElTabelle

Public Class frmZaiMsKazeiKubunSortSettei

#Region "クラス定数定義"
    ''' <summary>
    ''' Direction passed to MoveControls: Plus moves the selected row up because its partner row is
    ''' rw - Plus, and Minus moves it down.
    ''' </summary>
    Private Const Plus As Integer = 1                   '加算
    Private Const Minus As Integer = -1                 '減算
#End Region

#Region "クラス変数定義"
    ''' <summary>
    ''' Filled once on load; its ZaiFwKazeiKbnData array stays in grid-row order, and its first
    ''' M_ZaiBasicInfo row holds the settings as loaded or as last saved.
    ''' </summary>
    Private resultData As ZaiMsKazeiKubunResultData     '画面表示データ
    ''' <summary>
    ''' Set by MoveControls; sends the category array on save and is cleared after the F9 dialog.
    ''' </summary>
    Private isChanged As Boolean = False                '画面データ組み替え済フラグ
    ''' <summary>
    ''' Set by any radio change after load; cleared together with isChanged after the F9 dialog.
    ''' </summary>
    Private isShowChanged As Boolean = False            '表示区分切り替え済フラグ
    ''' <summary>
    ''' True only when opened from the menu and SetExclusion succeeded; Closing releases the lock
    ''' once and clears this flag.
    ''' </summary>
    Private isExclusion As Boolean = False              '排他済みフラグ
    ''' <summary>
    ''' Radio CheckedChanged events fire while Load sets the options, so they are ignored until this
    ''' is True.
    ''' </summary>
    Private isLoad As Boolean = False                   '画面を読み込み済みかどうか
    ''' <summary>
    ''' Detached row with the basic-info schema; SaveDisplaySettings overwrites its four fields with
    ''' the current radio state whenever colours are set or data is saved.
    ''' </summary>
    Private exclusionRow As ZaiBasicInfoData.M_ZaiBasicInfoRow  '排他開始時の行データ
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' 画面が表示された時の処理
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            ' The parent's FormID is compared with the menu form's type name to decide whether
            ' this screen locks and whether SF12 stays usable.
            Dim parentID As String = FormController.Instance.FindParentForm(Me).FormID      '呼び元画面ID

            '呼び元がメニュー画面なら,排他処理を行う
            If parentID.Equals(GetType(Fw.UI.frmZaiFwMenu).Name) Then

                ' If the lock cannot be taken, the form closes before any data is fetched.
                If SetExclusion() = False Then
                    CloseMe()
                    Exit Sub
                End If

                '排他した場合,フラグを立てる
                isExclusion = True

            Else
                'メニューからの呼び出しでない場合,[SF12：一括閉]非表示
                uclBaseFunction.SF12Enabled = False
                ' Clearing the key text as well as disabling it hides SF12 when the caller is
                ' another form.
                uclBaseFunction.SF12KeyText = String.Empty

            End If

            '============================================================================
            '画面表示に必要なデータを一括で取得する。
            '============================================================================
            '課税区分ソートガイドマスターデータ取得
            Dim logic As New ServiceGateway.ZaiMsKazeiKubunBusinessLogicGW()
            ' Load reads M_ZaiBasicInfo(0) below, so the returned data must contain at least one
            ' basic-info row.
            resultData = logic.GetData(UserContext)

            '消費税課税区分データを数字の小さい順にソート
            Dim i, j As Integer
            ' Exchange sort: each later element smaller than position i is swapped into i. For
            ' SortNumbers 3,1,2 the passes give 1,3,2 then 1,2,3. With 0 or 1 element the outer
            ' loop does not run, and equal SortNumbers can change their fetched order.
            For i = 0 To resultData.ZaiFwKazeiKbnData.Length - 2
                For j = i + 1 To resultData.ZaiFwKazeiKbnData.Length - 1
                    '数値が小さい要素を先頭に移動する
                    If resultData.ZaiFwKazeiKbnData(j).SortNumber < resultData.ZaiFwKazeiKbnData(i).SortNumber Then
                        Dim element As ZaiFwKazeiKbnData = resultData.ZaiFwKazeiKbnData(j)
                        resultData.ZaiFwKazeiKbnData(j) = resultData.ZaiFwKazeiKbnData(i)
                        resultData.ZaiFwKazeiKbnData(i) = element
                    End If
                Next
            Next

            '消費税課税区分データ表示
            dgdKazeiKbn.Redraw = False
            ' One grid row per array element, so grid row n and array index n describe the same
            ' category; MoveControls keeps this true.
            dgdKazeiKbn.MaxMRows() = resultData.ZaiFwKazeiKbnData.Length
            dgdKazeiKbn.Controller().InitCell()
            dgdKazeiKbn.Controller().IsCellMoveOnTab = True
            dgdKazeiKbn.Controller().IsMoveOnTab = True
            'データセット
            Dim cellno As Integer
            For cellno = 0 To resultData.ZaiFwKazeiKbnData.Length - 1
                With dgdKazeiKbn

                    ' Column 0 holds KazeiKbn, which SetKazeiKbnBackColor reads back as an
                    ' integer; column 1 shows the name.
                    .SetDBValue(New MPosition(cellno, 0, 0), resultData.ZaiFwKazeiKbnData(cellno).KazeiKbn, False, False, "オーバーフローが発生しました。")
                    .SetDBValue(New MPosition(cellno, 1, 0), resultData.ZaiFwKazeiKbnData(cellno).Name, False, False, "オーバーフローが発生しました。")

                End With
            Next
            dgdKazeiKbn.Redraw = True

            ' A stored value of 1 checks the "0" option of each pair; SaveDisplaySettings writes
            ' the same mapping back.
            optUseKazeiKbnExport0.Checked = (resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID1 = 1)
            optUseKazeiKbnTaxCargo0.Checked = (resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID2 = 1)
            optUseKazeiKbnReverseCharge0.Checked = (resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID3 = 1)
            optUseKazeiKbnInventory0.Checked = (resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID4 = 1)

            'オプションライセンス情報取得
            If ZaiFwUIUtil.GetCmmOptionLicense(UserContext, "VerR05") <> FwkConst.OptionLicenceKbn.Full Then
                ' Without a Full license the settings are still shown but cannot be changed.
                gpbUseKazeiKbnExport.Enabled = False
                gpbUseKazeiKbnTaxCargo.Enabled = False
                gpbUseKazeiKbnReverseCharge.Enabled = False
                gpbUseKazeiKbnInventory.Enabled = False
            End If

            exclusionRow = resultData.ZaiBasicInfo.M_ZaiBasicInfo.NewM_ZaiBasicInfoRow()
            ' Copies all column values from the loaded row, so later writes to exclusionRow leave
            ' resultData untouched.
            exclusionRow.ItemArray = resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ItemArray

            ' Colours are set once here, because the radio events raised above were ignored while
            ' isLoad was False.
            SetKazeiKbnBackColor()

            isLoad = True

        Catch ex As Exception
            ' After an error isLoad stays False, so later radio changes are neither coloured nor
            ' marked for saving.
            UIUtil.ShowErrorMessage("消費税課税区分ガイド表示設定画面を起動する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 画面が閉じられようとしている時のイベント
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        Try
            ' The inner Finally releases the lock even when the save throws; the outer Catch then
            ' reports that error.
            Try
                '画面データが変更されていれば,更新処理を行う
                If isChanged OrElse isShowChanged Then
                    SaveScreenData()
                End If
            Finally
                '排他済みフラグが,立っていたら,共通排他を解放する
                If isExclusion Then
                    ReleaseExclusion()
                    isExclusion = False
                End If
            End Try

        Catch ex As Exception
            UIUtil.ShowErrorMessage("消費税課税区分ガイド表示設定画面を閉じる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub
#End Region

#Region "ファンクション、ボタンイベント"
    ''' <summary>
    ''' [↑]ボタンが押された場合の処理
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Try
            ' Plus moves the selected grid row one place up.
            MoveControls(Plus)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("「↑」ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [↓]ボタン押下時の処理
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Try
            ' Minus moves the selected grid row one place down.
            MoveControls(Minus)


        Catch ex As Exception
            UIUtil.ShowErrorMessage("「↓」ボタン押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [上移動]が押された場合の処理
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_F2KeyDown() Handles uclBaseFunction.F2KeyDown

        Try
            MoveControls(Plus)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' [下移動]が押された場合の処理
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_F3KeyDown() Handles uclBaseFunction.F3KeyDown

        Try
            MoveControls(Minus)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' [出力指示]が押された場合の処理
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        Try
            '表示設定の変更があった場合は保存する
            If isChanged OrElse isShowChanged Then
                ' Stored data is updated before the output form opens; if the save throws, the
                ' dialog is not shown and the flags stay set.
                SaveScreenData()
            End If
            Using form As New frmZaiMsKazeiKubunOutput()
                ' The output form gets the same SF12 availability as this screen.
                form.IsEnabledAllClose = isExclusion
                FormController.Instance.ShowDialog(form, Me, Nothing)
            End Using

            ' Pending changes were saved above, so the flags restart from a clean state.
            isChanged = False
            isShowChanged = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F9キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [確認へ]が押された場合の処理
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        Try
            ' Only moves focus; the confirm button's Click is what closes the form.
            btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' F12押下時の処理
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try
            CloseMe()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12押下時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' [ページスクロール]が押された場合の処理
    ''' </summary>
    Private Sub frmKktInTempZaisan_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try
            dgdKazeiKbn.Controller.PageScroll(True)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' [ページスクロール]が押された場合の処理
    ''' </summary>
    Private Sub frmKktInTempSaimu_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            dgdKazeiKbn.Controller.PageScroll(False)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' [一括閉]が押された場合の処理
    ''' </summary>
    Private Sub frmZaiMsKazeiKubunSortSettei_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every form through the controller; this handler's key is disabled when the
            ' form was not opened from the menu.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12キーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' [確認]が押された場合の処理
    ''' </summary>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            CloseMe()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region "Enter通過制御"
    ''' <summary>
    ''' [↑]でShift+Enterを押すと,確認ボタンにフォーカスを移す
    ''' </summary>
    Private Sub btnUp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnUp.KeyDown
        If e.KeyCode = Keys.Enter AndAlso e.Shift Then
            ' Setting column 1 first and then column 0 leaves the grid's active cell on the last
            ' row's first column before focus moves back one control.
            dgdKazeiKbn.ActivePosition() = New MPosition(dgdKazeiKbn.MaxMRows() - 1, 1, 0)
            dgdKazeiKbn.ActivePosition() = New MPosition(dgdKazeiKbn.MaxMRows() - 1, 0, 0)
            SelectNextControl(btnUp, False, True, True, True)
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' 特殊キー処理
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Try
            '確認ボタンでTabをクリックしたらシートにフォーカスを設定
            If ActiveControl.Name = btnBaseAffirmation.Name AndAlso keyData = Keys.Tab Then
                SelectNextControl(btnBaseAffirmation, True, True, True, True)
                Return True
            End If
            '課税仕入/棚卸資産調整ラジオボタンでEnter,Tabをクリックしたらシートにフォーカスを設定
            If ActiveControl.Name = optUseKazeiKbnInventory0.Name OrElse ActiveControl.Name = optUseKazeiKbnInventory1.Name Then
                If keyData = Keys.Enter OrElse keyData = Keys.Tab Then
                    ' Puts the grid's active cell on the first row, first column before focus
                    ' moves forward from the inventory radio pair.
                    dgdKazeiKbn.ActivePosition() = New MPosition(0, 1, 0)
                    dgdKazeiKbn.ActivePosition() = New MPosition(0, 0, 0)
                    SelectNextControl(ActiveControl, True, True, True, True)
                    Return True
                End If
            End If
            '上移動ボタンでShift+Enterをクリックしたら確認ボタンにフォーカスを設定
            If ActiveControl.Name = btnUp.Name AndAlso keyData = (Keys.Back Or Keys.Shift Or Keys.LButton) Then
                dgdKazeiKbn.ActivePosition() = New MPosition(dgdKazeiKbn.MaxMRows() - 1, 1, 0)
                dgdKazeiKbn.ActivePosition() = New MPosition(dgdKazeiKbn.MaxMRows() - 1, 0, 0)
                SelectNextControl(ActiveControl, False, True, True, True)
                Return True
            End If
            ' Any other key gets the default dialog handling.
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            ' After an error the function falls through and returns False, so the key counts as
            ' not handled.
            UIUtil.ShowErrorMessage("特殊キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Function
#End Region

#Region "処理群"

    ''' <summary>
    ''' 表示区分が切り替わった場合のイベント
    ''' </summary>
    Private Sub optUseKazeiKbnInventory0_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optUseKazeiKbnExport0.CheckedChanged, optUseKazeiKbnTaxCargo0.CheckedChanged, optUseKazeiKbnReverseCharge0.CheckedChanged, optUseKazeiKbnInventory0.CheckedChanged, optUseKazeiKbnExport1.CheckedChanged, optUseKazeiKbnTaxCargo1.CheckedChanged, optUseKazeiKbnReverseCharge1.CheckedChanged, optUseKazeiKbnInventory1.CheckedChanged

        Try

            '読み込みが終わっていなければ何もしない
            If Not isLoad Then
                ' Skips events raised while Load sets the radio buttons.
                Exit Sub
            End If

            '表示区分に併せて,背景色を切り替える
            SetKazeiKbnBackColor()

            ' Set even when the user returns to the loaded choice; SaveScreenData then finds no
            ' difference and sends no basic info.
            isShowChanged = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("表示区分切り替え時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub


    ''' <summary>
    ''' 上下移動時の処理
    ''' </summary>
    ''' <param name="shori">移動方向</param>
    Private Sub MoveControls(ByVal shori As Integer)

        '選択行位置を取得
        Dim rw As Integer = dgdKazeiKbn.ActivePosition.MRow

        '上/下と押され,その位置にデータがあるかをチェックする
        If shori = Plus Then
            ' The top row cannot move up.
            If rw = 0 Then
                Exit Sub
            End If
        Else
            ' The bottom row cannot move down.
            If rw = dgdKazeiKbn.MaxMRows - 1 Then
                Exit Sub
            End If
        End If

        '1行末尾に追加されて,データが他の行に問題を生じないように非表示にする
        dgdKazeiKbn.Redraw = False


        ' Moving up puts a blank row directly below the selected row, appending it when the
        ' selected row is last.
        If shori = Plus Then
            If rw = dgdKazeiKbn.MaxMRows() - 1 Then
                dgdKazeiKbn.Controller.AddLine()
            Else
                dgdKazeiKbn.Controller.InsertLine(rw + 1)
            End If
            '位置を移動して,フォーカスを設定する
        Else
            ' Moving down inserts a blank row at rw, pushing the selected row to rw+1, and rw
            ' follows it.
            dgdKazeiKbn.Controller.InsertLine(rw)
            dgdKazeiKbn.ActivePosition() = New MPosition(rw + 1, 0, 0)
            rw = dgdKazeiKbn.ActivePosition.MRow
        End If

        ' Up from row 3: blank at 4, row 2 copied to 4, row 2 removed, so the order becomes
        ' 0,1,3,2. Down from row 3: blank at 3, rw=4, row 5 copied to 3, row 5 removed, so the row
        ' below now comes first.
        Dim maeRange As New MRange(rw - shori, 0, 0, rw - shori, 1, 0)
        Dim atoPnt As New MPosition(rw + shori, 0, 0)
        dgdKazeiKbn.Copy(maeRange, atoPnt)

        '移動元の行を無効化する
        dgdKazeiKbn.RemoveMRow(rw - shori, False)
        ' Keeps the active cell on the moved row, which has shifted up one place.
        If shori = Plus Then
            dgdKazeiKbn.ActivePosition() = New MPosition(rw - 1, 0, 0)
        End If
        ' Recoloured because rows changed places.
        SetKazeiKbnBackColor()
        dgdKazeiKbn.Redraw = True

        If shori = Plus Then
            ' For both directions rw is now the moved row's new index and rw+shori its old one.
            rw = dgdKazeiKbn.ActivePosition.MRow
        End If

        '画面データも1行ポジションを上または下に移動する
        Dim tmpKazeiKbn As New ZaiFwKazeiKbnData    '仮でソート番号入れ替え用
        '仮領域にソート番号を移す
        tmpKazeiKbn.SortNumber = resultData.ZaiFwKazeiKbnData(rw).SortNumber
        '移動元のソート番号に移動先のソート番号を入れる
        resultData.ZaiFwKazeiKbnData(rw).SortNumber = resultData.ZaiFwKazeiKbnData(rw + shori).SortNumber
        '移動先のソート番号に仮領域のソート番号を入れる
        resultData.ZaiFwKazeiKbnData(rw + shori).SortNumber = tmpKazeiKbn.SortNumber

        '画面データの入れ替え
        tmpKazeiKbn = resultData.ZaiFwKazeiKbnData(rw)
        ' Sort numbers were swapped first and then the elements, so each index keeps its
        ' SortNumber. With A(5) at 2 and B(7) at 3, the result is B(5) at 2 and A(7) at 3.
        resultData.ZaiFwKazeiKbnData(rw) = resultData.ZaiFwKazeiKbnData(rw + shori)
        resultData.ZaiFwKazeiKbnData(rw + shori) = tmpKazeiKbn

        '画面データが変更された場合,変更フラグを立てる
        isChanged = True

    End Sub

    ''' <summary>
    ''' 表示設定を保存する処理
    ''' </summary>
    Private Sub SaveScreenData()

        ' Each part left Nothing is not stored.
        Dim updateData As New ZaiMsKazeiKubunResultData
        '最初に表示された基本情報と比べて値が同じならnullをセット
        exclusionRow = SaveDisplaySettings(exclusionRow)
        If resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID1 = exclusionRow.ZandakaKamokuNaibuID1 AndAlso _
            resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID2 = exclusionRow.ZandakaKamokuNaibuID2 AndAlso _
            resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID3 = exclusionRow.ZandakaKamokuNaibuID3 AndAlso _
            resultData.ZaiBasicInfo.M_ZaiBasicInfo(0).ZandakaKamokuNaibuID4 = exclusionRow.ZandakaKamokuNaibuID4 Then
            ' Settings are unchanged, so no basic info is sent.
            updateData.ZaiBasicInfo = Nothing
        Else
            ' Writing the screen state into row 0 makes later saves compare against what was just
            ' stored.
            SaveDisplaySettings(resultData.ZaiBasicInfo.M_ZaiBasicInfo(0))
            updateData.ZaiBasicInfo = resultData.ZaiBasicInfo
        End If

        ' The category array is sent only after a row move.
        updateData.ZaiFwKazeiKbnData = If(isChanged, resultData.ZaiFwKazeiKbnData, Nothing)
        ' When neither part changed, no call is made.
        If updateData.ZaiBasicInfo IsNot Nothing OrElse updateData.ZaiFwKazeiKbnData IsNot Nothing Then
            '更新処理
            Dim logic As New ServiceGateway.ZaiMsKazeiKubunBusinessLogicGW()
            logic.SetData(UserContext, updateData)

            If ZaiFwUIUtil.IsMultiUserEnable Then
                ' The basic-info update notice is sent only when basic info was stored.
                If updateData.ZaiBasicInfo IsNot Nothing Then
                    Dim commonLogicGW As New Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                    commonLogicGW.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.ZaiBasicInfo, String.Empty, String.Empty, Nothing, Nothing)
                End If

                Dim commonLogicGW2 As New Fw.UI.ServiceGateway.ZaiFwCommonLogicGW
                ' This notice is sent whenever anything was stored, even when only the settings
                ' changed.
                commonLogicGW2.SetMasterUpdate(UserContext, ZaiFwConst.UpdateMaster.ZaiFwKazeiKbn, String.Empty, String.Empty, Nothing, Nothing)
            End If
        End If

        ' Only clears this method's own references to the shared data.
        updateData.ZaiBasicInfo = Nothing
        updateData.ZaiFwKazeiKbnData = Nothing
        updateData = Nothing

    End Sub

    ''' <summary>
    ''' 画面設定に合わせて背景色を切り替える
    ''' </summary>
    Private Sub SetKazeiKbnBackColor()
        ' This call also overwrites exclusionRow's four fields with the current radio state.
        Dim dispLits As List(Of Integer) = ZaiFwUIUtil.GetKazeiKbnExclusionList(SaveDisplaySettings(exclusionRow))
        For i As Integer = 0 To dgdKazeiKbn.MRows.Count() - 1
            ' Column 0 is read as the category code; rows whose code is in the returned list get
            ' both cells grey, and the others white.
            If dispLits.Contains(CInt(dgdKazeiKbn(i, 0, 0).Value)) Then
                dgdKazeiKbn.Controller.SetCellBackColor(New MPosition(i, 0, 0), Color.Gray)
                dgdKazeiKbn.Controller.SetCellBackColor(New MPosition(i, 1, 0), Color.Gray)
            Else
                dgdKazeiKbn.Controller.SetCellBackColor(New MPosition(i, 0, 0), Color.White)
                dgdKazeiKbn.Controller.SetCellBackColor(New MPosition(i, 1, 0), Color.White)
            End If
        Next
    End Sub

    ''' <summary>
    ''' 表示設定を行に保存して返す
    ''' </summary>
    ''' <returns>設定を登録した行</returns>
    Private Function SaveDisplaySettings(ByVal row As ZaiBasicInfoData.M_ZaiBasicInfoRow) As ZaiBasicInfoData.M_ZaiBasicInfoRow
        ' Checked "0" option gives 1, otherwise 0; the row passed in is changed in place and
        ' returned.
        row.ZandakaKamokuNaibuID1 = If(optUseKazeiKbnExport0.Checked, 1, 0)
        row.ZandakaKamokuNaibuID2 = If(optUseKazeiKbnTaxCargo0.Checked, 1, 0)
        row.ZandakaKamokuNaibuID3 = If(optUseKazeiKbnReverseCharge0.Checked, 1, 0)
        row.ZandakaKamokuNaibuID4 = If(optUseKazeiKbnInventory0.Checked, 1, 0)
        Return row
    End Function

#End Region

End Class
