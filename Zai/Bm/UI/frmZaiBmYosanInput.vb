' Lets the user enter and correct budgets for each account of one department, as an annual amount
' and twelve monthly amounts per account, for the selected term category. On load, the whole
' budget set is fetched once into ResultData. Choosing a department or term reloads the sheet
' through GetBumonYosanData and SetDataShtBumonYosan, and each cell edit is recalculated for its
' row in shtBumonYosan_ValueChanged through the budget calculation gateway. Before the department
' or term changes, before the screen closes, and before the import (F7) and output (F9) dialogs
' open, WriteDB copies the sheet's monthly amounts into ResultData and sends it to the server.
' isLoaded keeps the guarded handlers idle until loading finishes, and isSheetReCalcRunning stops
' the code's own cell writes from re-entering the recalculation.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>画面： 部門別予算登録・訂正（操作画面）</summary>
Partial Public Class frmZaiBmYosanInput
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' Columns of shtBumonYosan, in order. The twelve monthly columns are contiguous, so sheet
    ''' column c maps to the data field "YosanGaku{c - YosanGaku1 + 1}": column 3 is YosanGaku1 and
    ''' column 14 is YosanGaku12. KamokuCode must stay 0 because several lookups read column 0
    ''' directly.
    ''' </summary>
    Private Enum YosanColumn
        KamokuCode = 0          '科目コード
        HyojiName               '表示名
        NenYosanGaku            '年間予算額         
        YosanGaku1              '月予算額１
        YosanGaku2              '月予算額２
        YosanGaku3              '月予算額３
        YosanGaku4              '月予算額４
        YosanGaku5              '月予算額５
        YosanGaku6              '月予算額６
        YosanGaku7              '月予算額７
        YosanGaku8              '月予算額８
        YosanGaku9              '月予算額９
        YosanGaku10             '月予算額１０
        YosanGaku11             '月予算額１１
        YosanGaku12             '月予算額１２
    End Enum

    '部門別予算入力データホルダー
    Private m_ZaiBmYosanInputResultData As ZaiBmYosanInputResultData
    '現在選択されている部門情報
    Private currentBumonInfo As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing
    '画面ロード制御
    Private isLoaded As Boolean
    '再計算制御
    Private isSheetReCalcRunning As Boolean
    '期区分
    Private kiKbn As ZaiFwConst.KiKbn = ZaiFwConst.KiKbn.forthcomingTerm

    ''' <summary>
    ''' Holds the data set fetched at load. It supplies the combo item names and the account master
    ''' used to turn account codes into internal IDs. WriteDB edits its BumonYosanData rows in place
    ''' and sends the whole object back.
    ''' </summary>
    Friend Property ResultData() As ZaiBmYosanInputResultData
        Get
            Return m_ZaiBmYosanInputResultData
        End Get
        Set(ByVal value As ZaiBmYosanInputResultData)
            m_ZaiBmYosanInputResultData = value
        End Set
    End Property

    ''' <summary>全体初期処理</summary>
    ''' <remarks>初期データ取得と初期画面編集</remarks>
    Private Sub frmZaiBmYosanInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The order matters. ResultData must be filled before the combo is built and before any
        ' account lookup. The sheet starts with zero rows and the department-dependent controls
        ' are disabled until a department code is validated. If any step throws, a message is
        ' shown and isLoaded stays False, so the handlers that check it remain inactive.
        Try
            Dim bmYosanInputDB As ZaiBmYosanInputBusinessLogicGW    '部門予算入力用
            Try
                '部門別の予算情報を取得
                bmYosanInputDB = New ZaiBmYosanInputBusinessLogicGW
                Me.ResultData = bmYosanInputDB.GetData(UserContext)
            Finally
                bmYosanInputDB = Nothing
            End Try

            '入力区分コンボボックスにデータセット
            SetListComboBoxKikbn()

            '部門別予算ヘッダー設定
            SetHeaderShtBumonYosan()

            '科目のスプレッド初期処理
            InitializeShtBumonYosan()

            '各コントロール無効化
            SetControlEnable(False)

            '案内前進・案内後退ボタンの無効化
            SetEnableFanction(False)

            ' In past-data mode, the sheet stays read-only for the life of the screen, and
            ' SetControlEnable also keeps F7 and SF9 off.
            If Me.IsPastNoEdit = True Then
                shtBumonYosan.EditType = GrapeCity.Win.ElTabelle.EditType.NotEditable
                shtBumonYosan.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If

            ' Set last, so that events raised by the setup above skip their work.
            isLoaded = True

        Catch ex As Exception
            Call ShowErrorMessage("部門別予算登録・訂正を読込む時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>画面クローズ時</summary>
    ''' <remarks>部門別予算を更新する</remarks>
    Private Sub frmZaiBmYosanInput_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Saves the displayed department's sheet before the form closes. Closing is cancelled when
        ' the department code is in error or saving throws, so the user stays on the screen. Combo
        ' index 0 is saved as term code "1" and any other index as "0", the same mapping F7, F9
        ' and a department change use.
        Try
            '入力された値をデータセットに書き込み
            '入力区分のデフォルト値は1:当期にする
            If uclBumonCode.IsError = False Then
                If Not String.Empty.Equals(uclBumonCode.Text) Then
                    Dim bumonNaibuID As Integer = uclBumonCode.GetBumonNaibuID
                    ' Only a positive internal ID is written. An empty code, or an ID of 0 or
                    ' less, closes without saving.
                    If bumonNaibuID <> 0 AndAlso 0 < bumonNaibuID Then
                        Dim strKiKbn As String
                        If cboKiKbn.SelectedIndex = 0 Then
                            strKiKbn = "1"
                        Else
                            strKiKbn = "0"
                        End If
                        WriteDB(bumonNaibuID, strKiKbn)
                    End If
                End If
            Else
                e.Cancel = True
            End If

        Catch ex As Exception
            e.Cancel = True
            Call ShowErrorMessage("部門別予算登録・訂正を終了する時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#Region " ファンクション処理 "
    ''' <summary>実績引用処理</summary>
    ''' <remarks>実績引用画面を呼び出す</remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        ' Validate returns False when a control fails validation, and then nothing happens. The
        ' sheet is saved first because on OK the dialog's data replaces every row of the sheet.
        Try
            If Me.Validate Then
                Dim strKiKbn As String
                If cboKiKbn.SelectedIndex = 0 Then
                    strKiKbn = "1"
                Else
                    strKiKbn = "0"
                End If
                WriteDB(uclBumonCode.GetBumonNaibuID, strKiKbn)
                '部門別予算実績引用画面呼出し
                Using frmBmKamokuInyo As New frmZaiBmYosanInyo
                    '実績引用画面へ渡す値を設定
                    If kiKbn.Equals(ZaiFwConst.KiKbn.allTerm) Then
                        frmBmKamokuInyo.KiKbn = ZaiFwConst.KiKbn.allTerm
                    ElseIf kiKbn.Equals(ZaiFwConst.KiKbn.forthcomingTerm) Then
                        frmBmKamokuInyo.KiKbn = ZaiFwConst.KiKbn.forthcomingTerm
                    End If
                    frmBmKamokuInyo.BumonCode = uclBumonCode.Text
                    frmBmKamokuInyo.BumonName = lblBumonName.Text

                    If FormController.Instance.ShowDialog(frmBmKamokuInyo, Me) = System.Windows.Forms.DialogResult.OK Then
                        Dim bumonKamokuYosanData As Ms.Data.CZaiBumonKamokuYosanData = frmBmKamokuInyo.BumonKamokuYosanData
                        ' The imported amounts only reach storage on the next WriteDB: a
                        ' department change, a term change, F7, F9 or closing.
                        SetDataShtBumonYosan(bumonKamokuYosanData)
                        shtBumonYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, 0)
                        shtBumonYosan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Enter)
                    End If
                End Using
            End If

        Catch ex As Exception
            Call ShowErrorMessage("部門別予算実績引用画面呼出し処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>出力指示処理</summary>
    ''' <remarks>部門別予算一覧表出力画面を呼び出す</remarks>
    Private Sub uclBaseFunction_F9KeyDown() Handles uclBaseFunction.F9KeyDown
        ' Saves the sheet first. The output dialog receives only the term category and department
        ' code, not the sheet's values.
        Try
            If Me.Validate Then
                Dim strKiKbn As String
                If cboKiKbn.SelectedIndex = 0 Then
                    strKiKbn = "1"
                Else
                    strKiKbn = "0"
                End If
                WriteDB(uclBumonCode.GetBumonNaibuID, strKiKbn)

                '部門別予算一覧表出力画面呼出し
                Using frmBmKamokuOutput As New frmZaiBmYosanOutput
                    '一覧表出力画面へ渡す値を設定
                    If kiKbn.Equals(ZaiFwConst.KiKbn.allTerm) Then
                        frmBmKamokuOutput.KiKbn = ZaiFwConst.KiKbn.allTerm
                    ElseIf kiKbn.Equals(ZaiFwConst.KiKbn.forthcomingTerm) Then
                        frmBmKamokuOutput.KiKbn = ZaiFwConst.KiKbn.forthcomingTerm
                    End If
                    frmBmKamokuOutput.BumonCode = uclBumonCode.Text
                    ' The dialog result is ignored, and the sheet is left as it was.
                    FormController.Instance.ShowDialog(frmBmKamokuOutput, Me)

                End Using
            End If
        Catch ex As Exception
            Call ShowErrorMessage("部門別予算一覧表出力画面呼出し処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>確認へ処理</summary>
    ''' <remarks>確認ボタンにフォーカスを移動させる</remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            If Me.Validate Then
                ' Focus moves only when every control validates.
                btnBaseAffirmation.Focus()
            End If

        Catch ex As Exception
            Call ShowErrorMessage("確認ボタンにフォーカス移動処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>科目コードへ処理</summary>
    ''' <remarks>科目コード欄にフォーカスを移動する</remarks>
    Private Sub uclBaseFunction_F11KeyDown() Handles uclBaseFunction.F11KeyDown
        Try
            If Me.Validate Then
                uclAtamaDashiKamoku.Focus()
            End If
        Catch ex As Exception
            Call ShowErrorMessage("科目コード欄へのフォーカス移動処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>終了処理</summary>
    ''' <remarks>自身の画面を閉じる</remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            'Closeメソッドの代わり
            Me.CloseMe()
        Catch ex As Exception
            Call ShowErrorMessage("画面終了処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>案内前進処理</summary>
    ''' <remarks>ポップアップガイドを前進でスクロールする</remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' Both guide controls are scrolled. SF2 and SF3 are enabled only while one of them has
            ' focus; see the Enter and Leave handlers.
            uclBumonCode.PageScroll(True)
            uclAtamaDashiKamoku.PageScroll(True)
        Catch ex As Exception
            Call ShowErrorMessage("ポップアップガイド前進スクロール処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>案内後退処理</summary>
    ''' <remarks>ポップアップガイドを後退でスクロールする</remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        Try
            uclBumonCode.PageScroll(False)
            uclAtamaDashiKamoku.PageScroll(False)
        Catch ex As Exception
            Call ShowErrorMessage("ポップアップガイド後退スクロール処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>明細前進処理</summary>
    ''' <remarks>スプレッドを前進でスクロールする</remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            shtBumonYosan.Controller.PageScroll(True)
        Catch ex As Exception
            Call ShowErrorMessage("明細行前進処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>明細後退処理</summary>
    ''' <remarks>スプレッドを後退でスクロールする</remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            shtBumonYosan.Controller.PageScroll(False)
        Catch ex As Exception
            Call ShowErrorMessage("明細行後退処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>一括クリア処理</summary>
    ''' <remarks>スプレッドをクリアする</remarks>
    Private Sub uclBaseFunction_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown
        Try
            If System.Windows.Forms.DialogResult.Yes = ShowMessage(UserContext, "Zai_Con_Clear") Then
                ' The flag suppresses per-cell recalculation while the range is cleared. Only the
                ' annual and monthly columns of all rows are cleared; codes and names stay. On the
                ' next WriteDB, stored rows with no monthly amount are deleted.
                isSheetReCalcRunning = True
                shtBumonYosan.Redraw = False
                shtBumonYosan.Clear(New GrapeCity.Win.ElTabelle.Range(YosanColumn.NenYosanGaku, 0, YosanColumn.YosanGaku12, shtBumonYosan.MaxRows - 1))
                shtBumonYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, 0)
                shtBumonYosan.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.Enter)
                shtBumonYosan.Redraw = True
                isSheetReCalcRunning = False
            End If

        Catch ex As Exception
            Call ShowErrorMessage("一括クリア処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>全画面終了時処理</summary>
    ''' <remarks>メニュー画面以外の全ての画面を閉じる</remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            Call ShowErrorMessage("全画面終了時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " 科目開始コード操作 "

    ''' <summary>頭出し科目コードにフォーカスが当たった時の処理</summary>
    ''' <remarks>案内前進・案内後退ボタンを有効にする</remarks>
    Private Sub uclAtamaDashiKamoku_Enter(sender As Object, e As EventArgs) Handles uclAtamaDashiKamoku.Enter
        ' Pairs with the Leave handler so that SF2 and SF3 are live only while this field has
        ' focus.
        Try
            '案内前進・案内後退ボタンの有効化
            SetEnableFanction(True)

        Catch ex As Exception
            Call ShowErrorMessage("案内前進・案内後退ボタンの有効化処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>頭出し科目コードにフォーカスが離れる時の処理</summary>
    ''' <remarks>案内前進・案内後退ボタンを無効にする</remarks>
    Private Sub uclAtamaDashiKamoku_Leave(sender As Object, e As EventArgs) Handles uclAtamaDashiKamoku.Leave
        Try
            '案内前進・案内後退ボタンの無効化
            SetEnableFanction(False)

        Catch ex As Exception
            Call ShowErrorMessage("案内前進・案内後退ボタンの無効化処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>科目コードを選択時の処理</summary>
    ''' <remarks>該当する科目コードにスクロール</remarks>
    Private Sub uclAtamaDashiKamoku_GuideSelected(selectData As System.Data.DataSet) Handles uclAtamaDashiKamoku.GuideSelected
        Try
            ' Both selecting from the guide and leaving the field jump to the account; see
            ' SearchAtamaDashiKamokuCode.
            SearchAtamaDashiKamokuCode()

        Catch ex As Exception
            Call ShowErrorMessage("科目コードを選択時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


    ''' <summary>頭出し科目コードでフォーカスが離れる時の処理</summary>
    ''' <remarks>該当する科目コードにスクロール</remarks>
    Private Sub uclAtamaDashiKamoku_Validated(sender As Object, e As EventArgs) Handles uclAtamaDashiKamoku.Validated
        Try
            ' The search clears the field, so when a guide selection has already jumped, this
            ' second call finds an empty field and does nothing.
            SearchAtamaDashiKamokuCode()

        Catch ex As Exception
            Call ShowErrorMessage("頭出し科目コードでフォーカスが離れる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub


#End Region

#Region " HeaderButton操作(OK/Cancel) "

    ''' <summary>OK処理（確認ボタンのクリック）</summary>
    ''' <remarks>自身の画面を閉じる</remarks>
    Private Sub btnBaseAffirmation_Click(sender As Object, e As EventArgs) Handles btnBaseAffirmation.Click
        '部門別一覧表入力を閉じる
        'Closeメソッドの代わり
        Me.CloseMe()
    End Sub

#End Region

#Region " ラジオボタン操作 "
    ''' <summary>横移動操作処理</summary>
    ''' <remarks>横移動に設定を行う</remarks>
    Private Sub optCursorIdoSettei0_CheckedChanged(sender As Object, e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        ' Ignored until loading ends; afterwards it sets which way the Enter key moves the cursor
        ' in the sheet.
        If isLoaded Then
            If optCursorIdoSettei0.Checked = True Then
                shtBumonYosan.EnterMoveDirection = JalnorexSheetEx.Direction.Horizontal
            End If
        End If
    End Sub

    ''' <summary>縦移動操作処理</summary>
    ''' <remarks>縦移動に設定を行う</remarks>
    Private Sub optCursorIdoSettei1_CheckedChanged(sender As Object, e As EventArgs) Handles optCursorIdoSettei0.CheckedChanged
        If isLoaded Then
            If optCursorIdoSettei1.Checked = True Then
                shtBumonYosan.EnterMoveDirection = JalnorexSheetEx.Direction.Vertical
            End If
        End If
    End Sub

#End Region

#Region " 入力区分コンボボックス操作 "
    ''' <summary>入力区分変更処理</summary>
    ''' <remarks>スプレッドと予算額に変更前の入力区分の値を書き込み後、選択された入力区分の値に置き換える</remarks>
    Private Sub cboKiKbn_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboKiKbn.SelectedIndexChanged
        ' The combo already shows the new choice, but the sheet still holds the previous term's
        ' amounts, so those are saved first and then the sheet is reloaded. The combo is enabled
        ' only by SetControlEnable(True), which happens only after a department that allows entry
        ' is selected, so currentBumonInfo is set when this runs.
        Try
            If isLoaded Then
                shtBumonYosan.Redraw = False '描画を停止

                'スプレッド上の入力区分を変更
                If cboKiKbn.SelectedIndex = 0 Then
                    kiKbn = ZaiFwConst.KiKbn.allTerm
                Else
                    kiKbn = ZaiFwConst.KiKbn.forthcomingTerm
                End If

                '選択前のデータをデータベースに反映させる
                Dim strKBN As String
                ' The mapping is inverted because it describes the previous selection. A new index
                ' 0 means the old index was 1, which is saved as "0"; a new index 1 means the old
                ' index was 0, saved as "1".
                If cboKiKbn.SelectedIndex = 0 Then
                    strKBN = "0"
                Else
                    strKBN = "1"
                End If
                WriteDB(uclBumonCode.GetBumonNaibuID, strKBN)

                '予算額に変更後の入力区分の値を書き込む
                If cboKiKbn.SelectedIndex = 0 Then
                    ' Sets kiKbn for the new selection: index 0 is forthcomingTerm and any other
                    ' index is allTerm. The header and data calls below both read this field.
                    kiKbn = ZaiFwConst.KiKbn.forthcomingTerm
                Else
                    kiKbn = ZaiFwConst.KiKbn.allTerm
                End If

                '部門別予算ヘッダー設定
                SetHeaderShtBumonYosan()

                'スプレッド再セット
                ShowCurrentBumonYosanData()

                shtBumonYosan.Redraw = True '描画を再開
            End If
        Catch ex As Exception
            Call ShowErrorMessage("入力区分変更時の処理でエラーが発生しました", ex)
        End Try
    End Sub

#End Region

#Region " 部門コード操作 "
    ''' <summary>部門コードにフォーカスが当たった時の処理</summary>
    ''' <remarks>案内前進・案内後退ボタンを有効にする</remarks>
    Private Sub uclBumonCode_Enter(sender As Object, e As EventArgs) Handles uclBumonCode.Enter
        Try
            '案内前進・案内後退ボタンの有効化
            SetEnableFanction(True)

        Catch ex As Exception
            Call ShowErrorMessage("部門コードにフォーカスが当たった時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>部門コードにフォーカスが離れる時の処理</summary>
    ''' <remarks>案内前進・案内後退ボタンを無効にする</remarks>
    Private Sub uclBumonCode_Leave(sender As Object, e As EventArgs) Handles uclBumonCode.Leave
        Try
            '案内前進・案内後退ボタンの無効化
            SetEnableFanction(False)

        Catch ex As Exception
            Call ShowErrorMessage("案内前進・案内後退ボタンの無効化処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>部門コード変更時の処理</summary>
    Private Sub uclBumonCode_Validated(sender As Object, e As EventArgs) Handles uclBumonCode.Validated
        ' The previous department is saved under currentBumonInfo's ID, not under the code now
        ' typed. The new code then has three outcomes. Empty resets the screen. A valid code loads
        ' that department. A code in error changes nothing, so currentBumonInfo and the sheet
        ' still belong to the previous department.
        Try
            shtBumonYosan.Redraw = False

            '変更前の部門がある場合は保存処理を行う
            If currentBumonInfo IsNot Nothing Then
                Dim strKiKbn As String
                If cboKiKbn.SelectedIndex = 0 Then
                    strKiKbn = "1"
                Else
                    strKiKbn = "0"
                End If
                WriteDB(currentBumonInfo.BumonNaibuID, strKiKbn)
            End If
            ' An empty code leaves the sheet with zero rows and disables the term and entry
            ' controls.
            If String.Empty.Equals(uclBumonCode.Text) Then
                InitializeShtBumonYosan()
                SetControlEnable(False)
                lblBumonName.Text = String.Empty
                currentBumonInfo = Nothing
            ElseIf Not uclBumonCode.IsError Then
                currentBumonInfo = uclBumonCode.GetSelectRow()
                lblBumonName.Text = currentBumonInfo.BumonName
                Dim isYosanCreateEnabled As Boolean = False
                ' Entry is allowed only when KyotsuhiBumon is not 2 and BumonLevel is not 0. For
                ' example, KyotsuhiBumon 1 with BumonLevel 2 enables entry, while BumonLevel 0
                ' disables it. The department's data is loaded and shown either way.
                If Not 2.Equals(currentBumonInfo.KyotsuhiBumon) Then
                    If Not 0.Equals(currentBumonInfo.BumonLevel) Then
                        isYosanCreateEnabled = True
                    End If
                End If
                SetControlEnable(isYosanCreateEnabled)

                ShowCurrentBumonYosanData()
            End If

            shtBumonYosan.Redraw = True

        Catch ex As Exception
            Call ShowErrorMessage("部門コード変更時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>部門コードでキー押下でフォーカスが離れる時の処理</summary>
    ''' <remarks>空値の場合：OKボタンにフォーカスを移動する</remarks>
    Private Sub uclBumonCode_KeyExit(sender As Object, e As GrapeCity.Win.Input.KeyExitEventArgs) Handles uclBumonCode.KeyExit
        Try
            ' Enter or Tab on an empty code skips straight to the OK button.
            If GrapeCity.Win.Input.ExitKeys.Enter.Equals(e.Key) OrElse GrapeCity.Win.Input.ExitKeys.Tab.Equals(e.Key) Then
                If String.Empty.Equals(uclBumonCode.Text) Then
                    btnBaseAffirmation.Focus()
                End If
            End If

        Catch ex As Exception
            Call ShowErrorMessage("部門コードでキー押下でフォーカスが離れる時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>部門ガイド選択時の処理</summary>
    ''' <remarks>入力区分にフォーカスを遷移する</remarks>
    Private Sub uclBumonCode_GuideSelected(selectData As DataSet) Handles uclBumonCode.GuideSelected
        Try
            ' The combo may still be disabled because this department has not been validated yet.
            ' Moving focus to the OK button first makes the code control leave and validate, which
            ' runs SetControlEnable, so the second Focus can reach the combo when the department
            ' allows entry.
            cboKiKbn.Focus()
            If Not cboKiKbn.Enabled Then
                btnBaseAffirmation.Focus()
                cboKiKbn.Focus()
            End If

        Catch ex As Exception
            Call ShowErrorMessage("部門ガイド選択時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

#End Region

#Region " スプレッド操作 "
    ''' <summary>明細を変更した時の処理</summary>
    ''' <remarks>集計処理を行う</remarks>
    Private Sub shtBumonYosan_ValueChanged(sender As Object, e As GrapeCity.Win.ElTabelle.ValueChangedEventArgs) Handles shtBumonYosan.ValueChanged
        Try
            ' The current Redraw state is saved so that drawing stays off when another handler
            ' turned it off, for example the Delete key handler.
            Dim isRedraw As Boolean = shtBumonYosan.Redraw

            ' Skipped while code is writing cells, including the write-back below; otherwise each
            ' SetDBValue would re-enter this handler.
            If isLoaded AndAlso isSheetReCalcRunning = False Then
                Dim row As Integer
                Dim col As Integer
                row = e.Range.Position.Row
                col = e.Range.Position.Column

                Dim kamokuRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                ' The account code in column 0 is mapped to a master row. If no row matches,
                ' kamokuRow is Nothing, the access below throws, and the Catch reports the error.
                kamokuRow = FindKamokuRowByKamokuCode(shtBumonYosan(0, row).Text)

                ' A one-row request data set carrying only the department and account IDs plus the
                ' amounts for this sheet row.
                Dim yosanData As New ZaiMsGetsugakuYosanData
                Dim daYosanGaku As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow
                daYosanGaku = yosanData.BumonKamokuYosanDs.C_ZaiBumonKamokuYosan.NewC_ZaiBumonKamokuYosanRow
                daYosanGaku.NBumonNaibuID = currentBumonInfo.NBumonNaibuID
                daYosanGaku.NKamokuNaibuID = kamokuRow.NKamokuNaibuID
                yosanData.BumonKamokuYosanDs.C_ZaiBumonKamokuYosan.AddC_ZaiBumonKamokuYosanRow(daYosanGaku)

                Dim calcYosan As ZaiMsYosanCalcLogicGW

                ' When the annual amount is edited and left blank, the whole row is cleared
                ' without a server call. Otherwise the annual amount is sent to
                ' NenkanToTsukigakuCalc with the current kiKbn, and the returned data set replaces
                ' yosanData.
                If col = YosanColumn.NenYosanGaku Then
                    If String.Empty.Equals(shtBumonYosan(YosanColumn.NenYosanGaku, row).Text) Then
                        daYosanGaku.NNenYosanGaku = DBNull.Value
                        For i As Integer = YosanColumn.YosanGaku1 To YosanColumn.YosanGaku12
                            daYosanGaku(String.Format("YosanGaku{0}", i - YosanColumn.YosanGaku1 + 1)) = DBNull.Value
                        Next
                    Else
                        daYosanGaku.NNenYosanGaku = shtBumonYosan.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, row))
                        Try
                            calcYosan = New ZaiMsYosanCalcLogicGW()
                            yosanData = calcYosan.NenkanToTsukigakuCalc(UserContext, kiKbn, 0, yosanData)
                        Finally
                            calcYosan = Nothing
                        End Try
                    End If
                Else
                    'NenYosanGakuをNullのまま月予算の集計処理を行うとエラーが発生する為
                    'NenYosanGakuを更新する前に月予算の集計処理を行う
                    For i As Integer = YosanColumn.YosanGaku1 To YosanColumn.YosanGaku12
                        ' All twelve monthly cells are copied, not only the edited one, and
                        ' TsukigakuToNenkanGoukeiCalc returns a data set that replaces yosanData.
                        daYosanGaku(String.Format("YosanGaku{0}", i - YosanColumn.YosanGaku1 + 1)) = shtBumonYosan.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(i, row))
                    Next


                    Try
                        calcYosan = New ZaiMsYosanCalcLogicGW()
                        yosanData = calcYosan.TsukigakuToNenkanGoukeiCalc(UserContext, 0, yosanData)
                    Finally
                        calcYosan = Nothing
                    End Try
                End If

                '画面の再描画の制御（画面のチラツキを抑えるため）
                If isRedraw Then
                    shtBumonYosan.Redraw = False
                End If
                ' Set before the write-back so that the writes below are not recalculated again.
                isSheetReCalcRunning = True


                ' Reads the first row of the returned data set. A null annual amount blanks the
                ' whole row. Otherwise an annual amount of 0 shows as blank, and each monthly
                ' amount passes through CutDecimal and shows as blank when the result is 0.
                With yosanData.BumonKamokuYosanDs.C_ZaiBumonKamokuYosan(0)
                    If .NNenYosanGaku Is DBNull.Value Then
                        shtBumonYosan(YosanColumn.NenYosanGaku, row).Text = String.Empty
                        For i As Integer = YosanColumn.YosanGaku1 To YosanColumn.YosanGaku12
                            shtBumonYosan(i, row).Text = String.Empty
                        Next
                    Else
                        If 0 = NullReplace.NDec(.NNenYosanGaku) Then
                            shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, row), Nothing)
                        Else
                            shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, row), .NNenYosanGaku)
                        End If
                        Dim yosanData_0 As Decimal

                        For i As Integer = YosanColumn.YosanGaku1 To YosanColumn.YosanGaku12
                            yosanData_0 = DecimalUtil.CutDecimal(NullReplace.NDec(yosanData.BumonKamokuYosanDs.C_ZaiBumonKamokuYosan(0)(String.Format("YosanGaku{0}", i - YosanColumn.YosanGaku1 + 1))))
                            If 0 = yosanData_0 Then
                                shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(i, row), Nothing)
                            Else
                                shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(i, row), yosanData_0)
                            End If
                        Next
                    End If
                End With

                yosanData.Dispose()


                isSheetReCalcRunning = False
                '画面の再描画を開始する
                If isRedraw Then
                    shtBumonYosan.Redraw = True
                End If


            End If

        Catch ex As Exception
            Call ShowErrorMessage("明細を変更した時の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>Deleteキーが押された時の処理</summary>
    ''' <remarks>部門予算スプレッドの再描画を停止する</remarks>
    Private Sub shtBumonYosan_KeyDown(sender As Object, e As KeyEventArgs) Handles shtBumonYosan.KeyDown
        ' Drawing is paused while Delete is held and resumed in KeyUp. ValueChanged keeps it off
        ' meanwhile, because it restores only a Redraw state it found on.
        If e.KeyData = Keys.Delete Then
            shtBumonYosan.Redraw = False
        End If
    End Sub

    ''' <summary>部門予算スプレッドのキーが離された時に発生するイベント</summary>
    ''' <remarks>部門予算スプレッドの再描画を開始する</remarks>
    Private Sub shtBumonYosan_KeyUp(sender As Object, e As KeyEventArgs) Handles shtBumonYosan.KeyUp
        If e.KeyData = Keys.Delete Then
            shtBumonYosan.Redraw = True
        End If
    End Sub

#End Region

#Region " 内部処理 "

    ''' <summary>部門予算入力スプレッドの初期化処理</summary>
    ''' <param name="maxRows">スプレッドの行数</param>
    ''' <remarks>部門予算入力の共通の初期処理を行う</remarks>
    Private Sub InitializeShtBumonYosan(Optional ByVal maxRows As Integer = 0)
        ' With the default of 0 rows, the sheet is emptied; this form does that at load and when
        ' the department code is cleared. The code and name columns are locked and cannot be
        ' activated, so the cursor moves only among the amount columns.
        With shtBumonYosan
            .MaxRows = maxRows
            .Controller.InitSheet()
            .Controller.IsMoveOnTab = True          'タブでセル移動
            .Controller.IsCellMoveOnTab = True   'タブでセル内移動
            '科目コード列、表示名列は編集不可
            .Columns(YosanColumn.KamokuCode).Lock = True
            .Columns(YosanColumn.KamokuCode).CanActivate = False
            .Columns(YosanColumn.HyojiName).Lock = True
            .Columns(YosanColumn.HyojiName).CanActivate = False
            .DisabledBackColor = System.Drawing.SystemColors.Control
            .Rows.SetAllRowsHeight(20)          '一行の高さ20に統一
        End With
    End Sub

    ''' <summary>コンボボックスリスト設定</summary>
    Private Sub SetListComboBoxKikbn()
        Try
            Dim list_kikbn As New ArrayList
            ' The items are NKbnNameItemName1 in table order. The rest of the form treats index 0
            ' as term code "1" (forthcomingTerm) and any other index as "0" (allTerm), so it
            ' depends on the order of these rows.
            For i As Integer = 0 To ResultData.KbnNameInfoData.M_ZaiKbnNameInfo.Count - 1
                list_kikbn.Add(ResultData.KbnNameInfoData.M_ZaiKbnNameInfo(i).NKbnNameItemName1)
            Next
            cboKiKbn.DataSource = list_kikbn
            cboKiKbn.SelectedIndex = 0 'デフォルト値は1:当期
        Catch ex As Exception
            Call ShowErrorMessage("コンボボックスリスト設定の処理でエラーが発生しました。", ex)
        End Try
    End Sub

    ''' <summary>部門別予算ヘッダー設定</summary>
    Private Sub SetHeaderShtBumonYosan()

        ' Fetches month information for the current kiKbn field and expects at least twelve rows.
        ' Row i drives sheet column YosanGaku1 + i. There is no Catch here, so a failure goes to
        ' the caller's handler.
        Dim tsukiInfo As Zai.Fw.Data.CZaiTsukisuData
        Dim calcLogic As ZaiFwTsukisuCalcLogicGW

        Try
            calcLogic = New ZaiFwTsukisuCalcLogicGW

            tsukiInfo = calcLogic.GetTsukiInfo(UserContext, kiKbn)
        Finally
            calcLogic = Nothing
        End Try

        Dim row As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow

        For i As Integer = 0 To 11
            row = tsukiInfo.C_ZaiTsukisu(i)
            ' A valid month is enabled and captioned, for example Tsuki 4 gives "4月". An invalid
            ' month is disabled, has a blank caption, and draws its text in the background colour
            ' so any value in it is not visible.
            shtBumonYosan.Columns(i + YosanColumn.YosanGaku1).Enabled = row.YukoKbn
            shtBumonYosan.Columns(i + YosanColumn.YosanGaku1).CanActivate = row.YukoKbn
            If row.YukoKbn Then
                shtBumonYosan.ColumnHeaders(i + YosanColumn.YosanGaku1, 0).Caption = row.Tsuki & "月"
            Else
                shtBumonYosan.ColumnHeaders(i + YosanColumn.YosanGaku1, 0).Caption = String.Empty
                shtBumonYosan.Columns(i + YosanColumn.YosanGaku1).DisabledBackColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
                shtBumonYosan.Columns(i + YosanColumn.YosanGaku1).DisabledForeColor = System.Drawing.Color.FromKnownColor(System.Drawing.KnownColor.Control)
            End If
        Next
    End Sub

    ''' <summary>案内前進・案内後退の無効化</summary>
    ''' <param name="isEnabled">False：無効  True：有効</param>
    Private Sub SetEnableFanction(ByVal isEnabled As Boolean)
        ' Enables or disables both guide scroll keys together, and blanks their labels while they
        ' are off.
        uclBaseFunction.SF2Enabled = isEnabled
        uclBaseFunction.SF3Enabled = isEnabled
        If isEnabled Then
            uclBaseFunction.SF2KeyText = "案内前進"
            uclBaseFunction.SF3KeyText = "案内後退"
        Else
            uclBaseFunction.SF2KeyText = String.Empty
            uclBaseFunction.SF3KeyText = String.Empty
        End If
    End Sub

    ''' <summary>コントロール(入力区分・開始科目コード・カーソル移動設定・実績引用・一括クリア)　の使用可不可を設定</summary>
    ''' <param name="isEnabled">True：使用可 False:使用不可</param>
    Private Sub SetControlEnable(ByVal isEnabled As Boolean)
        cboKiKbn.Enabled = isEnabled
        uclAtamaDashiKamoku.Enabled = isEnabled
        ' Past-data mode keeps the import and clear keys off regardless of isEnabled. The term
        ' combo, start-account field and cursor-direction panel still follow isEnabled.
        If Me.IsPastNoEdit = True Then
            uclBaseFunction.F7Enabled = False
            uclBaseFunction.SF9Enabled = False
        Else
            uclBaseFunction.F7Enabled = isEnabled
            uclBaseFunction.SF9Enabled = isEnabled
        End If
        pnlCursorIdoSettei.Enabled = isEnabled

        If isEnabled = True AndAlso Me.IsPastNoEdit = False Then
            uclBaseFunction.F7KeyText = "実績引用"
            uclBaseFunction.SF9KeyText = "一括ｸﾘｱ"

        Else
            uclBaseFunction.F7KeyText = String.Empty
            uclBaseFunction.SF9KeyText = String.Empty
        End If
    End Sub

    ''' <summary>現在部門によって部門予算データを取得してスプレッドに表示する</summary>
    Private Sub ShowCurrentBumonYosanData()
        ' Depends on currentBumonInfo being set and on kiKbn already holding the term to show.
        Dim bumonKamokuYosanData As Ms.Data.CZaiBumonKamokuYosanData
        bumonKamokuYosanData = GetBumonYosanData()
        SetDataShtBumonYosan(bumonKamokuYosanData)
    End Sub


    ''' <summary>指定部門の部門別科目予算データを取得する</summary>
    ''' <returns>部門別科目予算データ</returns>
    Private Function GetBumonYosanData() As Ms.Data.CZaiBumonKamokuYosanData
        Dim dbYosanLogic As ZaiMsYosanLogicGW
        Try
            dbYosanLogic = New ZaiMsYosanLogicGW
            ' Requests a single department ID for the kiKbn field's term, so callers must update
            ' kiKbn before reloading.
            GetBumonYosanData = dbYosanLogic.GetBumonYosanInfo(UserContext, New Integer() {currentBumonInfo.BumonNaibuID}, kiKbn)
        Finally
            dbYosanLogic = Nothing
        End Try
    End Function

    ''' <summary>部門別科目予算データをスプレッドに設定</summary>
    ''' <param name="bumonKamokuYosanData">部門別科目予算データ</param>
    Private Sub SetDataShtBumonYosan(ByVal bumonKamokuYosanData As Ms.Data.CZaiBumonKamokuYosanData)
        ' The flag stops these writes from triggering recalculation. At the end, Redraw is
        ' switched back on whatever its earlier state was. The sheet gets exactly one row per data
        ' row, so an empty result leaves zero rows.
        shtBumonYosan.Redraw = False '再描画停止
        isSheetReCalcRunning = True

        InitializeShtBumonYosan(bumonKamokuYosanData.C_ZaiBumonKamokuYosan.Count)
        'データがある場合のみスプレッドに書き込み
        If bumonKamokuYosanData.C_ZaiBumonKamokuYosan.Count > 0 Then
            With shtBumonYosan
                .Clear(New GrapeCity.Win.ElTabelle.Range(YosanColumn.NenYosanGaku, 0, YosanColumn.YosanGaku12, shtBumonYosan.MaxRows - 1))

                Dim row As Ms.Data.CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow
                For rowIndex As Integer = 0 To bumonKamokuYosanData.C_ZaiBumonKamokuYosan.Count - 1
                    row = bumonKamokuYosanData.C_ZaiBumonKamokuYosan(rowIndex)
                    '科目コード、表示名を設定
                    shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.KamokuCode, rowIndex), row.NKamokuCode)
                    shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.HyojiName, rowIndex), row.NHyojiName)

                    '年間予算額を設定
                    If 0 = row.NenYosanGaku Then
                        'データ存在有でも値0の場合は空白で表示
                        shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, rowIndex), DBNull.Value)
                    Else
                        shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, rowIndex), row.NNenYosanGaku)
                    End If

                    Dim yosanData_0 As Decimal
                    '各月の予算額を設定
                    For index As Integer = YosanColumn.YosanGaku1 To YosanColumn.YosanGaku12
                        ' A monthly value that converts to 0 shows as blank, the same rule
                        ' ValueChanged uses.
                        yosanData_0 = NullReplace.NDec(row.Item(String.Format("YosanGaku{0}", index - YosanColumn.YosanGaku1 + 1)))
                        'データ存在有でも値0の場合は空白で表示
                        If 0 = yosanData_0 Then
                            shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(index, rowIndex), DBNull.Value)
                        Else
                            shtBumonYosan.Controller.SetDBValue(New GrapeCity.Win.ElTabelle.Position(index, rowIndex), row.Item(String.Format("YosanGaku{0}", index - YosanColumn.YosanGaku1 + 1)))
                        End If
                    Next
                Next
            End With
        End If

        isSheetReCalcRunning = False
        shtBumonYosan.Redraw = True
    End Sub

    ''' <summary>部門別科目予算データ更新処理</summary>
    ''' <param name="bumonNaibuID">部門ID</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <remarks>追加・更新・削除の判断を行う</remarks>
    Private Sub WriteDB(ByVal bumonNaibuID As Integer, ByVal kiKbn As String)
        ' The kiKbn parameter is the string term code "1" or "0" and hides the field of the same
        ' name. For each sheet row, the stored row is looked up by office ID, client internal ID,
        ' department, account and term. If any monthly cell is nonzero, the row is added when
        ' missing and all twelve months are overwritten; otherwise an existing row is deleted. For
        ' example, a row with only month 5 = 1000 is kept and saved, and a row with every month
        ' blank is removed. The annual cell is not copied.
        Dim yosan As ZaiBumonYosanData.M_ZaiBumonYosanRow
        For rowindex As Integer = 0 To shtBumonYosan.Rows.Count - 1
            '該当科目の予算額があり、一つでもデータセットに存在していれば追加ｏｒ更新
            '科目コードから科目内部ＩＤを求める
            Dim kamokuRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            kamokuRow = FindKamokuRowByKamokuCode(shtBumonYosan(0, rowindex).Text)
            '示す科目の自分のデータを取得
            yosan = ResultData.BumonYosanData.M_ZaiBumonYosan.FindByJimushoIDNaibuIDBumonNaibuIDKamokuNaibuIDKiKbn(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, bumonNaibuID, kamokuRow.KamokuNaibuID, kiKbn)

            If IsIncludeKingaku(rowindex) = True Then
                If yosan Is Nothing Then
                    '金額が含まれていて部門別予算データが存在しない場合新規行を追加
                    yosan = ResultData.BumonYosanData.M_ZaiBumonYosan.NewM_ZaiBumonYosanRow
                    yosan.JimushoID = UserContext.JimushoID
                    yosan.NaibuID = UserContext.Komonsaki.NaibuID
                    yosan.BumonNaibuID = bumonNaibuID
                    yosan.NKamokuNaibuID = kamokuRow.NKamokuNaibuID
                    yosan.KiKbn = kiKbn
                    ResultData.BumonYosanData.M_ZaiBumonYosan.AddM_ZaiBumonYosanRow(yosan)
                End If
                For i As Integer = YosanColumn.YosanGaku1 To YosanColumn.YosanGaku12
                    yosan(String.Format("YosanGaku{0}", i - YosanColumn.YosanGaku1 + 1)) = NullReplace.NDec(shtBumonYosan(i, rowindex).Value)
                Next
            Else
                '金額が含まれていない場合で部門別予算データが存在する場合は行を削除する
                If yosan IsNot Nothing Then
                    ' Marks the row as deleted; AcceptChanges below removes it from the table.
                    yosan.Delete()
                End If
            End If
            kamokuRow = Nothing
        Next
        Dim KamokuYosanbusinessLogic As New ZaiBmYosanInputBusinessLogicGW
        ' The whole ResultData is sent, even when the sheet has zero rows. AcceptChanges then
        ' clears the added, modified and deleted states, so the next WriteDB starts from the saved
        ' state.
        KamokuYosanbusinessLogic.SetData(UserContext, ResultData)
        ResultData.BumonYosanData.AcceptChanges()
    End Sub

    ''' <summary>科目マスター行を科目コードから検索</summary>
    ''' <param name="kamokuCode">科目コード</param>
    ''' <returns>科目マスター行</returns>
    Private Function FindKamokuRowByKamokuCode(ByVal kamokuCode As String) As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        ' The code is inserted unquoted into the DataTable.Select filter; for example, code 510
        ' gives "KamokuCode = 510". The first matching row is returned, or Nothing when there is
        ' no match.
        FindKamokuRowByKamokuCode = Nothing

        Dim results As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = _
            DirectCast( _
            ResultData.KanjoKamokuData.M_ZaiKanjoKamoku.Select(String.Format("KamokuCode = {0}", kamokuCode)), _
            Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() _
            )

        If 0 < results.Length Then
            FindKamokuRowByKamokuCode = results(0)
        End If
    End Function

    ''' <summary>指定行に金額が含まれているかチェック</summary>
    ''' <param name="rowIndex">行インデックス</param>
    ''' <returns>True：含まれている  False：含まれていない</returns>
    Private Function IsIncludeKingaku(ByVal rowIndex As Integer) As Boolean
        ' Looks only at the twelve monthly cells and stops at the first one that is neither DBNull
        ' nor 0. The annual column is ignored, so a row with an annual amount but blank months
        ' counts as empty.
        Dim result As Boolean = False
        Dim cellValue As Object
        For index As Integer = YosanColumn.YosanGaku1 To YosanColumn.YosanGaku12
            cellValue = shtBumonYosan.Controller.GetDBValue(New GrapeCity.Win.ElTabelle.Position(index, rowIndex))
            If cellValue IsNot DBNull.Value AndAlso NullReplace.NDec(cellValue) <> 0 Then
                result = True
                Exit For
            End If
        Next
        Return result
    End Function

    ''' <summary>科目コードから該当セルの行インデックスを見つけ移動</summary>
    Private Sub SearchAtamaDashiKamokuCode()
        ' The start code must exactly equal the text in column 0. If no row matches, rowIndex
        ' stays 0 and the cursor goes to the first row. The active column is kept, the target row
        ' is scrolled to the top, focus goes to the sheet, and the field is cleared so the same
        ' code can be entered again.
        If shtBumonYosan.MaxRows > 0 Then
            If Not String.Empty.Equals(uclAtamaDashiKamoku.Text) Then
                Dim rowIndex As Integer
                With shtBumonYosan
                    Dim activePosition As GrapeCity.Win.ElTabelle.Position = .ActivePosition
                    Dim columnIndex As Integer = activePosition.Column

                    For index As Integer = 0 To .MaxRows - 1
                        If uclAtamaDashiKamoku.Text.Equals(shtBumonYosan(YosanColumn.KamokuCode, index).Text) Then
                            rowIndex = index
                            Exit For
                        End If
                    Next

                    .ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnIndex, rowIndex)
                    shtBumonYosan.ScrollTopLeft(New GrapeCity.Win.ElTabelle.Position(columnIndex, rowIndex))
                    .Focus()
                End With
                uclAtamaDashiKamoku.Text = String.Empty
            End If
        End If
    End Sub

    ''' <summary>特殊キー押下された時の処理</summary>
    ''' <param name="keyData">押されたキー</param>
    ''' <returns>True：情報通知用コントロールが処理を行う  False：情報通知用コントロールは何も処理しない</returns>
    ''' <remarks>各キーに応じたコマンドの処理を行う</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Returning True consumes the key. From either cursor-direction option, Tab or Enter goes
        ' to the first row's annual cell, or to the OK button when the sheet has no rows.
        Dim result As Boolean
        Try
            If Me.ActiveControl.Name.Equals(optCursorIdoSettei0.Name) OrElse Me.ActiveControl.Name.Equals(optCursorIdoSettei1.Name) Then
                If keyData.Equals(Keys.Tab) OrElse keyData.Equals(Keys.Return) Then
                    If 0 < shtBumonYosan.MaxRows Then
                        shtBumonYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(YosanColumn.NenYosanGaku, 0)
                        shtBumonYosan.Focus()
                    Else
                        Me.btnBaseAffirmation.Focus()
                    End If
                    Return True
                End If
            End If
            If Me.ActiveControl.Name.Equals(btnBaseAffirmation.Name) Then
                ' Backward movement from the OK button goes to the department code when it is
                ' empty, to the checked cursor-direction option when the sheet has no rows, and
                ' otherwise to the last row.
                If keyData.Equals(Keys.Shift Or Keys.Tab) OrElse _
                    keyData.Equals(Keys.Shift Or Keys.Return) Then
                    If String.Empty.Equals(uclBumonCode.Text) Then
                        uclBumonCode.Focus()
                    ElseIf shtBumonYosan.MaxRows.Equals(0) Then
                        If optCursorIdoSettei0.Checked Then
                            optCursorIdoSettei0.Focus()
                        Else
                            optCursorIdoSettei1.Focus()
                        End If
                    Else
                        shtBumonYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(shtBumonYosan.MaxColumns - 1, shtBumonYosan.MaxRows - 1)
                        Dim activeColumn As Integer
                        ' Scans from the December-side column downward to the last enabled month,
                        ' because SetHeaderShtBumonYosan disables months that are not valid for
                        ' the term.
                        For activeColumn = YosanColumn.YosanGaku12 To YosanColumn.YosanGaku1 Step -1
                            If shtBumonYosan.Columns(activeColumn).Enabled Then
                                Exit For
                            End If
                        Next
                        shtBumonYosan.ActivePosition = New GrapeCity.Win.ElTabelle.Position(activeColumn, shtBumonYosan.MaxRows - 1)
                        shtBumonYosan.Focus()
                    End If

                    Return True
                End If
            End If

            ' Every other key goes to the base form's handling.
            result = MyBase.ProcessDialogKey(keyData)
        Catch ex As Exception
            Call ShowErrorMessage("特殊キーが押下された時の処理でエラーが発生しました。", ex)
        End Try
        ' If anything above throws, result stays False and the base handling is skipped for that
        ' key.
        Return result
    End Function
#End Region

End Class
