' Lets the user enter budget amounts per account for one project. A project code is validated,
' that project's account rows are loaded into the shtProjectYosan grid, and edits to the amount
' column are saved back through ZaiPjYosanBusinessLogicGW. Saving happens in WriteDB, which runs
' before the project changes, before the output screen opens and when the form closes, but only
' when isUpdate records an edit since the last save. currentProjectInfo must hold the loaded
' project before anything can be written. isLoad keeps the grid's change event from treating
' loaded values as edits. A signed total is recomputed after every load and edit, and a cost
' recalculation is requested on close once any amount was edited.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway

Public Class frmZaiPjYosanInput

    '-- 列定数
    Private Enum YosanColumn
        ''' <summary>
        ''' Members are used as column indexes of shtProjectYosan, so their order must match the
        ''' sheet's column layout. Yosangaku is the only column InitializeShtProjectYosan leaves
        ''' unlocked and activatable.
        ''' </summary>
        KamokuCode      '科目コード
        HyojiName       '表示名
        Yosangaku       '予算金額
        ''' <summary>
        ''' Hidden column. WriteDB reads it back as GokeiNaibuID for each saved row.
        ''' </summary>
        KamokuNaibuID   '科目内部ID    
        ''' <summary>
        ''' Hidden column. SetYosanTotal subtracts a row's amount when this holds "M" and adds it
        ''' otherwise.
        ''' </summary>
        SeifuKbn        '正負区分
    End Enum

#Region "メンバー変数"
    '表示中のプロジェクト情報
    Private currentProjectInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing
    '読込フラグ
    Private isLoad As Boolean = False
    '更新フラグ
    Private isUpdate As Boolean = False
    '原価更新フラグ
    Private isGenkaCalc As Boolean = False

#End Region

#Region "画面ロード"

    ''' <summary>
    '''画面ロード時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjYosanInput_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        ' The sheet starts with zero rows, and the account field stays disabled until a valid
        ' project code is validated.
        Try
            '画面の初期化
            Me.InitializeShtProjectYosan()
            Me.uclAtamaDashiKamoku.Enabled = False
            Me.SetEnableFanction(False)
            ' When IsPastNoEdit is set, the whole sheet becomes read-only, so ValueChanged cannot
            ' mark edits and WriteDB has nothing to save.
            If Me.IsPastNoEdit Then
                Me.shtProjectYosan.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
            End If


            Me.uclAtamaDashiKamoku.IsGenkaKamokuOnlyFlg = True
        Catch ex As Exception
            ShowErrorMessage("プロジェクト予算額登録・訂正を読込む時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "画面クロージング"
    ''' <summary>
    ''' 画面クロージング時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiPjYosanInput_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' The close is cancelled while the project code field reports an error, so no save or
        ' recalculation runs on invalid input.
        Try
            '業務ロジックを判定する
            If Me.uclProjectCode.IsError = True Then
                e.Cancel = True
                Return
            End If

            ' Saves pending edits for the current project first. WriteDB returns at once when no
            ' project is loaded.
            WriteDB()

            ' isGenkaCalc is set by any amount edit and is never reset in this form. Once an edit
            ' has happened, the recalculation request is sent on close even if that edit was later
            ' reverted.
            If Me.isGenkaCalc Then
                Dim bizLogic As New ZaiFwPjGenkaCalcLogicGW()
                bizLogic.SetProjectCalcKbn(Me.UserContext)
            End If

        Catch ex As Exception
            ' Any failure while saving or recalculating keeps the form open instead of closing it
            ' with unsaved data.
            e.Cancel = True
            ShowErrorMessage("プロジェクト予算額登録・訂正を終了する時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#Region "FunctionKeyDown系"

    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        Try

            ' Validate must succeed so that the focused field's validation, including a
            ' project-code change handled in uclProjectCode_Validated, completes before saving.
            If Not Me.Validate Then
                Exit Sub
            End If

            ' Edits are written before the output dialog opens for the project code shown in the
            ' field.
            WriteDB()

            'プロジェクト予算額一覧表出力画面呼出し
            Using frmPjZaiYosanOutput As New frmZaiPjYosanOutput
                frmPjZaiYosanOutput.ProjectCode = Me.uclProjectCode.Text
                FormController.Instance.ShowDialog(frmPjZaiYosanOutput, Me, Nothing)
            End Using

        Catch ex As Exception
            ShowErrorMessage("プロジェクト予算額一覧表出力画面呼出し処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    '''確認ボタンにフォーカスを移動する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            ShowErrorMessage("確認ボタンにフォーカス移動処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目コード欄にフォーカスを移動する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        Try
            Me.uclAtamaDashiKamoku.Focus()
        Catch ex As Exception
            ShowErrorMessage("科目コード欄にフォーカス移動処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 画面終了処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            Me.CloseMe()
        Catch ex As Exception
            ShowErrorMessage("画面終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' ポップアップガイド前進スクロール処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        Try
            ' Both guide fields are scrolled. SF2 is enabled only while one of them has focus (see
            ' SetEnableFanction).
            Me.uclProjectCode.PageScroll(True)
            Me.uclAtamaDashiKamoku.PageScroll(True)
        Catch ex As Exception
            ShowErrorMessage("ポップアップガイド前進スクロール処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ポップアップガイド後退スクロール処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try
            Me.uclProjectCode.PageScroll(False)
            Me.uclAtamaDashiKamoku.PageScroll(False)
        Catch ex As Exception
            ShowErrorMessage("ポップアップガイド後退スクロール処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 明細行前進処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        Try
            Me.shtProjectYosan.Controller.PageScroll(True)
        Catch ex As Exception
            ShowErrorMessage("明細行前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
    ''' <summary>
    ''' 明細行後退処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try
            Me.shtProjectYosan.Controller.PageScroll(False)
        Catch ex As Exception
            ShowErrorMessage("明細行後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 全画面終了時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            ShowErrorMessage("全画面終了時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region


#Region "頭出しコード"

    ''' <summary>
    ''' 頭出し科目コードにフォーカスが当たった時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_Enter(sender As Object, e As System.EventArgs) Handles uclAtamaDashiKamoku.Enter

        ' While this field has focus, the SF2/SF3 guide-scroll keys become usable.
        Try
            'ボタンを有効化する
            Me.SetEnableFanction(True)
        Catch ex As Exception
            ShowErrorMessage("案内前進・案内後退ボタンの有効化処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 頭出し科目コードにフォーカスが離れる時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_Leave(sender As Object, e As System.EventArgs) Handles uclAtamaDashiKamoku.Leave

        Try
            'ボタンを無効化する
            Me.SetEnableFanction(False)
        Catch ex As Exception
            ShowErrorMessage("案内前進・案内後退ボタンの無効化処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 科目コードを選択時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_GuideSelected(selectData As System.Data.DataSet) Handles uclAtamaDashiKamoku.GuideSelected
        Try
            ' After a guide pick, focus moves to the sheet. Leaving the field raises Validated,
            ' which runs SearchAtamaDashiKamokuCode to jump to the chosen row.
            Me.shtProjectYosan.Select()
        Catch ex As Exception
            ShowErrorMessage("科目コードを選択時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 頭出し科目コードでフォーカスが離れる時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclAtamaDashiKamoku_Validated(sender As Object, e As System.EventArgs) Handles uclAtamaDashiKamoku.Validated


        Try
            SearchAtamaDashiKamokuCode()
        Catch ex As Exception
            ShowErrorMessage("頭出し科目コードでフォーカスが離れる時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


#End Region

#Region "status control"

    ''' <summary>
    ''' 確認ボタン押下でフォームクローズ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        Me.CloseMe()
    End Sub


#End Region

#Region "プロジェクトコード Control"

    ''' <summary>
    ''' プロジェクトコードにフォーカスが当たった時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Enter(sender As Object, e As System.EventArgs) Handles uclProjectCode.Enter

        Try
            'ボタンを有効化する
            Me.SetEnableFanction(True)
        Catch ex As Exception
            ShowErrorMessage("プロジェクトコードにフォーカスが当たった時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 案内前進・案内後退ボタンを無効化する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Leave(sender As Object, e As System.EventArgs) Handles uclProjectCode.Leave

        Try
            'ボタンを無効化する
            Me.SetEnableFanction(False)
        Catch ex As Exception
            ShowErrorMessage("案内前進・案内後退ボタンの無効化処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' プロジェクトコード変更時の処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_Validated(sender As Object, e As System.EventArgs) Handles uclProjectCode.Validated

        Try
            ' Redraw is suspended for the whole reload and restored in Finally, even on early
            ' Return or error.
            Me.shtProjectYosan.Redraw = False
            ' Saving comes before anything else because currentProjectInfo still refers to the
            ' previous project. Edits made to it are written before the grid is replaced.
            Me.WriteDB()

            ' An empty code unloads the project: empty grid, no name, no total. Setting
            ' currentProjectInfo to Nothing makes later WriteDB calls do nothing.
            If String.Empty.Equals(Me.uclProjectCode.Text) Then
                Me.InitializeShtProjectYosan()
                Me.uclAtamaDashiKamoku.Enabled = False
                Me.lblProjectName.Text = String.Empty
                Me.currentProjectInfo = Nothing
                Me.txtYosanTotal.Value = DBNull.Value
                Return
            End If

            ' On an invalid code the previous project's grid and currentProjectInfo stay as they
            ' were.
            If Me.uclProjectCode.IsError = True Then
                Return

            End If
            ' The selected guide row becomes the loaded project and supplies the department fields
            ' that WriteDB copies into every saved row.
            Me.currentProjectInfo = Me.uclProjectCode.GetSelectRow
            Me.lblProjectName.Text = Me.currentProjectInfo.BumonName
            Me.uclAtamaDashiKamoku.Enabled = True

            Me.uclAtamaDashiKamoku.Focus()

            ' Load comes before the total, because SetYosanTotal sums what is now in the grid.
            Me.ShowCurrentProjectYosanData()
            Me.SetYosanTotal()

        Catch ex As Exception
            ShowErrorMessage("プロジェクトコード変更時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.shtProjectYosan.Redraw = True
        End Try
    End Sub
#End Region

#Region "プロジェクトコード レベル入力KeyExit　イベント"

    ''' <summary>
    ''' プロジェクトコード レベル入力KeyExit　イベント
    ''' </summary>
    ''' <param name="sender">フォーム</param>
    ''' <param name="e">イベント</param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclProjectCode.KeyExit

        Try
            ' Left or Escape leave for the confirm button only when no code is entered. Up or
            ' BackTab always go there.
            If e.Key = GrapeCity.Win.Input.ExitKeys.Left OrElse _
               e.Key = GrapeCity.Win.Input.ExitKeys.Escape Then
                If String.Empty.Equals(Me.uclProjectCode.Text) Then
                    Me.btnBaseAffirmation.Focus()
                End If
            ElseIf e.Key = GrapeCity.Win.Input.ExitKeys.Up Or _
                   e.Key = GrapeCity.Win.Input.ExitKeys.BackTab Then
                Me.btnBaseAffirmation.Focus()
            End If
        Catch ex As Exception
            ShowErrorMessage("プロジェクトコード欄のキー押下処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "プロジェクトコード 案内イベント"
    ''' <summary>
    ''' プロジェクトコード 案内イベント実行後の画面コントロール制御
    ''' </summary>
    ''' <param name="selectData"></param>
    ''' <remarks></remarks>
    Private Sub uclProjectCode_GuideSelected(selectData As System.Data.DataSet) Handles uclProjectCode.GuideSelected
        ' If the account field is still disabled, moving focus to the confirm button first makes
        ' the project code field validate. Its Validated handler enables the account field, so the
        ' second Focus call can land there.
        Me.uclAtamaDashiKamoku.Focus()
        If Me.uclAtamaDashiKamoku.Enabled = False Then
            Me.btnBaseAffirmation.Focus()
            Me.uclAtamaDashiKamoku.Focus()
        End If
    End Sub

#End Region


#Region "shtProjectYosan_ValueChanged"

    ''' <summary>
    ''' sheet変更イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub shtProjectYosan_ValueChanged(sender As Object, e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtProjectYosan.ValueChanged

        ' Values written by SetDataShtProjectYosan during a load also raise this event. The guard
        ' keeps them from being counted as user edits.
        If isLoad Then
            Return
        End If

        'クリア対応
        If shtProjectYosan.ActiveCell.Text = "0" Then
            shtProjectYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, shtProjectYosan.ActivePosition.Row), Nothing)
        End If
        Me.SetYosanTotal()
        ' Both flags are set for every real edit: isUpdate asks WriteDB to save, and isGenkaCalc
        ' asks for the recalculation on close.
        Me.isUpdate = True
        Me.isGenkaCalc = True
    End Sub
#End Region

#Region "txtYosanTotal KeyExitイベント"

    Private Sub txtYosanTotal_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles txtYosanTotal.KeyExit

        ' Moving back from the total goes to the last row's amount cell, or to the project code
        ' when no project is entered.
        If e.Key = GrapeCity.Win.Input.ExitKeys.Up Or e.Key = GrapeCity.Win.Input.ExitKeys.BackTab Then

            If String.Empty.Equals(Me.uclProjectCode.Text) Then
                Me.uclProjectCode.Focus()
            Else
                Me.shtProjectYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, Me.shtProjectYosan.MaxRows - 1)
                Me.shtProjectYosan.Focus()
            End If
        End If
    End Sub

#End Region


#Region "ProcessDialogKey"

    ''' <summary>
    ''' 特殊キーが押下された時
    ''' </summary>
    ''' <param name="keyData">押下されたキーコード</param>
    ''' <returns>キーの処理結果</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(keyData As System.Windows.Forms.Keys) As Boolean

        Try
            ' Only handled while the confirm button has focus. LButton+Back is the Tab key code,
            ' and LButton+MButton+Back is the Enter key code, so these are Shift+Tab and
            ' Shift+Enter. Both move back the same way txtYosanTotal_KeyExit does.
            If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
                If keyData.Equals(Keys.LButton + Keys.Back + Keys.Shift) Or _
                   keyData.Equals(Keys.LButton + Keys.MButton + Keys.Back + Keys.Shift) Then
                    If String.Empty.Equals(Me.uclProjectCode.Text) Then
                        Me.uclProjectCode.Focus()
                    Else
                        Me.shtProjectYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, Me.shtProjectYosan.MaxRows - 1)
                        Me.shtProjectYosan.Focus()
                    End If
                    Return True
                End If
            End If
            ' Every other key goes through the base form's normal dialog key processing.
            Return MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function
#End Region


#Region "初期化"
    ''' <summary>
    ''' shtProjectYosan の初期化処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitializeShtProjectYosan(Optional ByVal maxRows As Integer = 0)
        With Me.shtProjectYosan
            ' The default of 0 empties the grid. SetDataShtProjectYosan passes the row count of
            ' the loaded data instead.
            .MaxRows = maxRows
            ' Cells are reinitialised on every call, so the lock, activation and width settings
            ' below are applied again each time.
            .Controller.InitCell()
            .Controller.IsMoveOnTab = True
            .Controller.IsCellMoveOnTab = True
            .Columns(YosanColumn.KamokuCode).Lock = True
            .Columns(YosanColumn.KamokuCode).CanActivate = False
            .Columns(YosanColumn.HyojiName).Lock = True
            .Columns(YosanColumn.HyojiName).CanActivate = False

            ' Width 0 hides the id and sign columns while keeping their values readable by WriteDB
            ' and SetYosanTotal.
            .Columns(YosanColumn.KamokuNaibuID).Width = 0
            .Columns(YosanColumn.SeifuKbn).Width = 0

            .Columns(YosanColumn.KamokuNaibuID).Lock = True
            .Columns(YosanColumn.KamokuNaibuID).CanActivate = False
            .Columns(YosanColumn.SeifuKbn).Lock = True
            .Columns(YosanColumn.SeifuKbn).CanActivate = False

            '背景色設定
            .DisabledBackColor = System.Drawing.SystemColors.Control

            '高さ調整
            .Rows.SetAllRowsHeight(20)
        End With
    End Sub

#End Region

#Region "共通処理"

    ''' <summary>
    ''' 頭出し科目コードへ移動する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SearchAtamaDashiKamokuCode()
        Dim activeIndex As Integer
        ' Does nothing while no rows are loaded.
        If 0 < Me.shtProjectYosan.MaxRows Then

            Dim searchEndIndex As Integer

            If Not String.Empty.Equals(Me.uclAtamaDashiKamoku.Text) Then

                '検索処理
                For searchEndIndex = 0 To Me.shtProjectYosan.MaxRows - 1
                    If Me.uclAtamaDashiKamoku.Text.Equals(Me.shtProjectYosan(YosanColumn.KamokuCode, searchEndIndex).Text) Then
                        activeIndex = searchEndIndex
                        Exit For
                    End If
                Next searchEndIndex

                'フォーカス移動
                With Me.shtProjectYosan
                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, activeIndex)
                    ' Scrolls so the chosen row's amount cell sits at the top-left of the visible
                    ' area, not just somewhere on screen.
                    Zai.Fw2.UI.ZaiFw2GridUtility.ScrollTopLeft(Me.shtProjectYosan, New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, activeIndex))
                    .Focus()
                End With
                ' The field is emptied after each jump, so the next entry starts fresh.
                Me.uclAtamaDashiKamoku.Text = String.Empty
            ElseIf Me.ActiveControl.Name = Me.shtProjectYosan.Name Then
                Me.shtProjectYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 案内前進・案内後退ボタンの有効/無効制御
    ''' </summary>
    ''' <param name="isEnabled"></param>
    ''' <remarks></remarks>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        ' The same flag drives both key states and their captions, so a disabled key also shows no
        ' caption.
        Me.uclBaseFunction.SF2Enabled = isEnabled
        Me.uclBaseFunction.SF3Enabled = isEnabled
        If isEnabled Then
            Me.uclBaseFunction.SF2KeyText = "案内前進"
            Me.uclBaseFunction.SF3KeyText = "案内後退"
        Else
            Me.uclBaseFunction.SF2KeyText = String.Empty
            Me.uclBaseFunction.SF3KeyText = String.Empty
        End If
    End Sub

#End Region

#Region "顕示処理"


    ''' <summary>
    ''' 表示中のプロジェクトの予算額を表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowCurrentProjectYosanData()

        '表示データ取得
        Dim projectYosanData As CZaiProjectYosanData = Me.GetProjectYosanData()
        '表示設定
        Me.SetDataShtProjectYosan(projectYosanData)

    End Sub

#End Region

#Region "Get/Set処理"
    ''' <summary>
    ''' 選択しているプロジェクトの予算額を取得する
    ''' </summary>
    ''' <remarks></remarks>
    Private Function GetProjectYosanData() As CZaiProjectYosanData

        Dim bizLogic As New ZaiPjYosanBusinessLogicGW()

        ' The current project code text is passed for both code arguments, so the result covers
        ' that one project.
        Return bizLogic.SelectData(Me.UserContext, False, Me.uclProjectCode.Text, Me.uclProjectCode.Text)

    End Function

    ''' <summary>
    ''' 科目一覧を表示する
    ''' </summary>
    ''' <param name="ProjectKamokuYosanData">取得データ</param>
    ''' <remarks></remarks>
    Private Sub SetDataShtProjectYosan(ByVal ProjectKamokuYosanData As CZaiProjectYosanData)

        Dim projectKamokuYosanRow As CZaiProjectYosanData.C_ZaiProjectYosanRow
        ' isLoad stays True while cells are filled, so ValueChanged ignores these writes and
        ' isUpdate is not set by a load.
        Me.isLoad = True
        Me.shtProjectYosan.Redraw = False

        '表示前に一度初期化
        Me.InitializeShtProjectYosan(ProjectKamokuYosanData.C_ZaiProjectYosan.Count)

        If 0 < ProjectKamokuYosanData.C_ZaiProjectYosan.Count Then
            '画面表示用に申請によって取得される集合体科目一覧を展開
            For reccnt As Integer = 0 To ProjectKamokuYosanData.C_ZaiProjectYosan.Count - 1
                projectKamokuYosanRow = ProjectKamokuYosanData.C_ZaiProjectYosan(reccnt)
                '設定
                Me.shtProjectYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.KamokuCode, reccnt), projectKamokuYosanRow.NGokeiCode)
                Me.shtProjectYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.HyojiName, reccnt), projectKamokuYosanRow.NHyojiName)
                ' A zero stored amount is shown as an empty cell, so an empty cell and zero mean
                ' the same thing throughout the form.
                If projectKamokuYosanRow.YosanGaku = 0 Then
                    Me.shtProjectYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, reccnt), Nothing)
                Else
                    Me.shtProjectYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.Yosangaku, reccnt), projectKamokuYosanRow.NYosanGaku)
                End If
                Me.shtProjectYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.KamokuNaibuID, reccnt), projectKamokuYosanRow.GokeiNaibuID)
                Me.shtProjectYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.SeifuKbn, reccnt), projectKamokuYosanRow.SeifuKbn)

            Next reccnt


        End If
        '再描画
        Me.shtProjectYosan.Redraw = True
        Me.isLoad = False

    End Sub

#End Region

#Region "WriteDB"
    Private Sub WriteDB()

        Dim biz As ZaiPjYosanBusinessLogicGW
        Dim projectKamokuYosanRow As CZaiProjectYosanData.C_ZaiProjectYosanRow

        If Me.currentProjectInfo Is Nothing Then
            Return
        End If

        ' Commits any cell still being edited first. That edit can raise ValueChanged and set
        ' isUpdate, so it must run before the flag is checked, or the last typed value would be
        ' lost.
        Me.shtProjectYosan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.FinishEditing)

        ' With no edit since the last load or save, nothing is sent.
        If Me.isUpdate Then

            Dim projectKamokuYosanData As CZaiProjectYosanData = New CZaiProjectYosanData()
            '画面の全レコード分を格納
            For reccnt As Integer = 0 To Me.shtProjectYosan.Rows.Count - 1

                If 0 <> NullReplace.NDec(Me.shtProjectYosan(YosanColumn.Yosangaku, reccnt).Text) Then

                    projectKamokuYosanRow = projectKamokuYosanData.C_ZaiProjectYosan.NewC_ZaiProjectYosanRow
                    ' Office and client ids come from the user context. The department fields come
                    ' from the loaded project, so a row never mixes data from two projects.
                    projectKamokuYosanRow.JimushoID = Me.UserContext.JimushoID
                    projectKamokuYosanRow.NaibuID = Me.UserContext.Komonsaki.NaibuID
                    projectKamokuYosanRow.BumonNaibuID = Me.currentProjectInfo.BumonNaibuID
                    projectKamokuYosanRow.BumonCode = Me.currentProjectInfo.BumonCode
                    projectKamokuYosanRow.BumonName = Me.currentProjectInfo.BumonName
                    projectKamokuYosanRow.GokeiNaibuID = NullReplace.NInt(Me.shtProjectYosan(YosanColumn.KamokuNaibuID, reccnt).Text)
                    projectKamokuYosanRow.YosanGaku = NullReplace.NDec(Me.shtProjectYosan(YosanColumn.Yosangaku, reccnt).Text)
                    projectKamokuYosanData.C_ZaiProjectYosan.AddC_ZaiProjectYosanRow(projectKamokuYosanRow)
                End If
            Next reccnt

            biz = New ZaiPjYosanBusinessLogicGW()

            ' The department id is passed separately from the rows. A grid with every amount
            ' cleared still sends an empty data set for this department.
            biz.WriteData(Me.UserContext, projectKamokuYosanData, Me.currentProjectInfo.BumonNaibuID)
            ' Cleared only after WriteData returns. If it throws, the flag stays set and the next
            ' WriteDB call tries again.
            Me.isUpdate = False
        End If

    End Sub


#End Region

#Region "SetYosanTotal"
    Private Sub SetYosanTotal()

        Dim kingaku As Decimal = 0D

        ' Rows whose sign column is "M" are subtracted, and all others are added. Empty cells are
        ' read through NDec. For example, rows of 1000 (plain), 300 ("M") and empty give 1000 -
        ' 300 = 700.
        For cnt As Integer = 0 To Me.shtProjectYosan.Rows.Count - 1
            If Me.shtProjectYosan(YosanColumn.SeifuKbn, cnt).Text = "M" Then
                kingaku -= NullReplace.NDec(Me.shtProjectYosan(YosanColumn.Yosangaku, cnt).Text)
            Else
                kingaku += NullReplace.NDec(Me.shtProjectYosan(YosanColumn.Yosangaku, cnt).Text)
            End If

        Next cnt

        ' The sum goes through CutDecimal with the limits 9999999999999 and -9999999999999 before
        ' it is shown.
        Me.txtYosanTotal.Value = DecimalUtil.CutDecimal(kingaku, 9999999999999D, -9999999999999D)
    End Sub

#End Region

End Class
