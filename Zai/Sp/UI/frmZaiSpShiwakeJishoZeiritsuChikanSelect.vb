' Lets the user pick journal-dictionary rows whose tax rate is to be replaced and, optionally,
' enter a new amount for each, then saves the choice. Load takes the master exclusion lock and
' asks for the from-rate, the to-rate and the amount flag in a dialog. It then fetches the rows
' and binds them to the grid, whose rows match the data-table rows index for index. Check toggles
' (F2, F3, CellNotify) all go through SetAfterKingaku, which styles the amount cell. F10 checks
' the selection and the zero and negative amount rules before saving, and Closing releases the
' lock that Load took.
Imports System.ComponentModel
Imports System.Windows.Forms
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports GrapeCity.Win.ElTabelle


''' <summary>
''' 仕訳辞書 税率変更対象選択画面（F0123)
''' </summary>
Public Class frmZaiSpShiwakeJishoZeiritsuChikanSelect
    Inherits frmZaiFwFormBase


#Region "定数"

    ''' <summary>
    ''' 通常入力時の背景色
    ''' </summary>
    Private ReadOnly Property NotOverWriteBackColor As Color
        Get
            ' SetShiwakeJisho and SetAfterKingaku apply this to the amount cell of unchecked rows,
            ' and to every row when amounts are not being changed.
            Return Color.FromArgb(220, 210, 255)
        End Get
    End Property

    ''' <summary>
    ''' 上書き入力時の背景色
    ''' </summary>
    Private ReadOnly Property OverWriteBackColor As Color
        Get
            ' SetAfterKingaku applies this to the amount cell when a row becomes checked, marking
            ' it as editable for the new amount.
            Return Color.FromArgb(216, 228, 187)
        End Get
    End Property

#End Region

#Region "列挙体"

    ''' <summary>
    ''' データ列タイプ
    ''' </summary>
    Private Enum ColIndex
        ''' <summary>チェック列</summary>
        Check = 0
        ''' <summary>明細ID列</summary>
        MeisaiID = 1
        ''' <summary>変換後金額列</summary>
        AfterKingaku = 9
    End Enum

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' 税率変更対象選択画面（変換前）情報を保持するプロパティ
    ''' </summary>
    Private Property FromZeiritsuData As ZaiFwZeiritsuListData

    ''' <summary>
    ''' 税率変更対象選択画面（変換後）情報を保持するプロパティ
    ''' </summary>
    Private Property ToZeiritsuData As ZaiFwZeiritsuListData

    ''' <summary>
    ''' 金額更新対象かを保持するプロパティ
    ''' </summary>
    Private Property IsKingakuChange As Boolean
        Get
            Return m_IsKingakuChange
        End Get
        Set(ByVal value As Boolean)
            m_IsKingakuChange = value
        End Set
    End Property
    'フィールド
    Private m_IsKingakuChange As Boolean

    ''' <summary>
    ''' 初期表示取得データ（SPデータ）を保持するプロパティ
    ''' </summary>
    Private Property ResultData As ZaiSpShiwakeJishoZeiritsuChikanSelectResultData
        Get
            Return m_ResultData
        End Get
        Set(ByVal value As ZaiSpShiwakeJishoZeiritsuChikanSelectResultData)
            m_ResultData = value
        End Set
    End Property
    'フィールド
    Private m_ResultData As ZaiSpShiwakeJishoZeiritsuChikanSelectResultData

    ''' <summary>
    ''' 初期表示取得データ（仕訳辞書データセット）を保持するプロパティ
    ''' </summary>
    Private Property ChikanData As CZaiShiwakeJishoZeiritsuChikanData
        Get
            ' Reads through m_ChikanResultData, so it is usable only after Load has assigned
            ' ChikanResultData; before that the getter dereferences Nothing.
            Return m_ChikanResultData.ShiwakeJishoZeiritsuChikanDs
        End Get
        Set(ByVal value As CZaiShiwakeJishoZeiritsuChikanData)
            m_ChikanResultData.ShiwakeJishoZeiritsuChikanDs = value
        End Set
    End Property

    ''' <summary>
    ''' 初期表示取得データを保持するプロパティ
    ''' </summary>
    Private Property ChikanResultData As ZaiFw2ShiwakeJishoZeiritsuChikanData
        Get
            Return m_ChikanResultData
        End Get
        Set(ByVal value As ZaiFw2ShiwakeJishoZeiritsuChikanData)
            m_ChikanResultData = value
        End Set
    End Property
    'フィールド
    Private m_ChikanResultData As ZaiFw2ShiwakeJishoZeiritsuChikanData

    ''' <summary>
    ''' 仕訳金額入力制御ゼロ入力区分
    ''' </summary>
    Private ReadOnly Property ShiwakeKingakuZeroInputKbn As Boolean
        Get
            ' Depends on m_ShiwakeKingakuInputControlData, which is set in Load and cleared to
            ' Nothing in Closing, so it is valid only while the form is loaded. When False, a
            ' checked row may not keep a zero amount.
            Return m_ShiwakeKingakuInputControlData.ShiwakeKingakuZeroInputKbn
        End Get
    End Property

    ''' <summary>
    ''' 仕訳金額入力制御金額マイナス入力区分
    ''' </summary>
    Private ReadOnly Property ShiwakeKingakuMinusInputKbn As Boolean
        Get
            ' When False, F10 and LeaveCell reject a negative amount on a checked row.
            Return m_ShiwakeKingakuInputControlData.ShiwakeKingakuMinusInputKbn
        End Get
    End Property

#End Region

#Region "フィールド"
    ''' <summary>「排他エラーが発生したか」を表すフラグ</summary>
    Private isExclusionError As Boolean = False
    ''' <summary>エラーが発生した場所を保持する</summary>
    Private errorPos As MPosition = New MPosition()
    ''' <summary>仕訳辞書金額入力制御情報</summary>
    Private m_ShiwakeKingakuInputControlData As ZaiFwShiwakeKingakuInputControlData
    ''' <summary>金額にマイナスが入力された旨のエラーメッセージが表示された場合のフラグ</summary>
    Private isErrorKingakuMinusInputFlg As Boolean = False
#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub
#End Region

#Region "フォームイベント"
    ''' <summary>
    ''' Load時に呼ばれる処理
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub frmZaiSpShiwakeJishoZeiritsuChikanSelect_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Declared outside the Try so that Finally can dispose the dialog on every path, including
        ' the early Return.
        Dim frm As frmZaiSpShiwakeJishoZeiritsuChikanShiji = Nothing
        Try
            ' If the exclusion cannot be taken, the flag stops Closing from releasing a lock this
            ' form never held.
            If Not MyBase.SetExclusion Then
                isExclusionError = True
                Me.CloseMe()
                Return
            End If

            ' The dialog supplies the from-rate, the to-rate and whether amounts are to be
            ' recalculated; any result other than OK closes this form without loading data.
            frm = New frmZaiSpShiwakeJishoZeiritsuChikanShiji
            If FormController.Instance.ShowDialog(frm, Me, Nothing) = System.Windows.Forms.DialogResult.OK Then
                FromZeiritsuData = frm.FromZeiritsuData
                ToZeiritsuData = frm.ToZeiritsuData
                IsKingakuChange = frm.IsKingakuChange

                ' Trailing percent signs are trimmed so that only the rate figure is shown; the
                ' same label text is later passed into the F2 confirmation message.
                Me.lblFromZeiritsuValue.Text = FromZeiritsuData.ZeiritsuName.TrimEnd("%"c)
                Me.lblToZeiritsuValue.Text = ToZeiritsuData.ZeiritsuName.TrimEnd("%"c)

                '対象データを取得
                ResultData = (New ZaiSpShiwakeJishoZeiritsuChikanSelectBusinessLogicGW).GetData(Me.UserContext)
                ' These flags govern zero and negative amount handling in F10 and LeaveCell, so
                ' they must be loaded before the grid can be edited.
                m_ShiwakeKingakuInputControlData = (New ZaiFwSystemInfoLogicGW).GetShiwakeKingakuInputControlData(Me.UserContext)

                '仕訳辞書データ取得
                ChikanResultData = (New ZaiSpShiwakeJishoZeiritsuChikanLogicGW).GetShiwakeJishoZeiritsuChikanData(Me.UserContext, _
                   FromZeiritsuData.ZeiritsuKbn, FromZeiritsuData.Zeiritsu, ToZeiritsuData.Zeiritsu, ToZeiritsuData.IsReducedTax, ResultData.CmmKomonsakiInfo.M_CmmKomonsakiInfo(0).ShohizeigakuHasuShori, Me.IsKingakuChange)

                '取得結果の件数が0件だった場合
                If ChikanData.C_ZaiShiwakeJishoZeiritsuChikan.Count = 0 Then
                    ' With no matching rows there is nothing to select, so the user is told and
                    ' the form closes without binding the grid.
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeJishoDataNothing")
                    '画面を閉じる
                    MyBase.CloseMe()
                Else

                    '仕訳辞書を表示
                    SetShiwakeJisho()
                End If
            Else
                '画面を閉じる
                MyBase.CloseMe()
            End If
        Catch ex As Exception
            ' The error is shown but the form is not closed, so it may remain open with an empty
            ' or partly set-up grid.
            UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex)
        Finally
            ' Runs on every exit path, so the selection dialog is always disposed once it has been
            ' created.
            If Not frm Is Nothing Then
                frm.Dispose()
                frm = Nothing
            End If
        End Try
    End Sub

    ''' <summary>
    ''' クローズ時に呼ばれる処理
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub frmZaiSpShiwakeJishoZeiritsuChikanSelect_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles MyBase.Closing
        ' Also runs when Load closes the form early, so every step here must tolerate data that
        ' was never loaded.
        Try
            ' Release is skipped only when Load failed to take the exclusion; on the cancel and
            ' zero-row paths the lock was taken and is released here.
            If Not isExclusionError Then
                MyBase.ReleaseExclusion()
            End If

            ' ResultData is assigned only after the dialog returns OK, so it is Nothing on the
            ' cancel and exclusion-failure paths.
            If Not ResultData Is Nothing Then
                ResultData.Dispose()
            End If

            m_ShiwakeKingakuInputControlData = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時に例外が発生しました", ex)
        End Try
    End Sub
#End Region

#Region "F値イベント"
    ''' <summary>
    ''' F2:全て選択実行時　イベント
    ''' </summary>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        ' Checks only rows whose debit or credit tax-rate category equals the chosen from-rate;
        ' rows already checked are left alone by SetAfterKingaku.
        Try
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_ShiwakeJishoAllSelect", "FromZeiritsu", lblFromZeiritsuValue.Text) = Windows.Forms.DialogResult.Yes Then
                ' Redraw is turned off for the whole batch and is restored in Finally, even when
                ' Exit Sub leaves early.
                dgdShiwakeJisho.Redraw = False
                ' Grid row i is read from data row i, which relies on the grid being bound to this
                ' same table by SetShiwakeJisho.
                For loopMRow As Integer = 0 To dgdShiwakeJisho.MaxMRows - 1
                    If ChikanData.C_ZaiShiwakeJishoZeiritsuChikan(loopMRow).KariZeiritsuKbn.Equals(FromZeiritsuData.ZeiritsuKbn) _
                      OrElse ChikanData.C_ZaiShiwakeJishoZeiritsuChikan(loopMRow).KashiZeiritsuKbn.Equals(FromZeiritsuData.ZeiritsuKbn) Then
                        SetAfterKingaku(loopMRow, True)
                    End If
                Next

                ' If the user is sitting in an amount cell whose text evaluates to zero, a literal
                ' 0 is written back through SetDBValue and the method exits, skipping the
                ' CurrentCellBottom step below.
                If Me.ActiveControl Is dgdShiwakeJisho Then
                    Dim posData As MPosition = dgdShiwakeJisho.ActivePosition
                    If posData.Column = ColIndex.AfterKingaku AndAlso Not dgdShiwakeJisho.ActiveCell.Text.Equals(String.Empty) Then
                        If NullReplace.NDec(dgdShiwakeJisho.ActiveCell.Text) = 0 Then
                            dgdShiwakeJisho.SetDBValue(dgdShiwakeJisho.ActivePosition, New Decimal(0), False, False, "オーバーフローが発生しました。")
                            Exit Sub
                        End If
                    End If
                End If

                ' The same key action F10 uses when the amount cell needs no zero write, applied
                ' here after the batch change.
                dgdShiwakeJisho.KeyAction(MKeyAction.CurrentCellBottom)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2:全て選択実行時に例外が発生しました。", ex)
        Finally
            dgdShiwakeJisho.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' F3:全て外す実行時　イベント
    ''' </summary>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try
            ' Unlike F2, this ignores tax-rate categories and unchecks every grid row; rows
            ' already unchecked return early inside SetAfterKingaku.
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_SelectClear") = Windows.Forms.DialogResult.Yes Then
                dgdShiwakeJisho.Redraw = False
                For loopMRow As Integer = 0 To dgdShiwakeJisho.MaxMRows - 1
                    SetAfterKingaku(loopMRow, False)
                Next
                dgdShiwakeJisho.KeyAction(MKeyAction.CurrentCellBottom)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3:全て外す実行時に例外が発生しました。", ex)
        Finally
            dgdShiwakeJisho.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' F6:明細前進実行時　イベント
    ''' </summary>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        ' PageScroll turns Redraw off without a Finally, so if it throws, the Catch below has to
        ' turn Redraw back on.
        Try
            PageScroll(True)
        Catch ex As Exception
            dgdShiwakeJisho.Redraw = True
            UIUtil.ShowErrorMessage("F6:明細前進実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F7:明細後退実行時　イベント
    ''' </summary>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        ' Same as F6 but scrolls backward; Redraw is restored here on failure for the same reason.
        Try
            PageScroll(False)
        Catch ex As Exception
            dgdShiwakeJisho.Redraw = True
            UIUtil.ShowErrorMessage("F7:明細後退実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' F10:開始押下時　イベント
    ''' </summary>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' The order matters: the active cell is committed and UpdateData runs before any data row
        ' is read, so the checks below see the user's latest edits.
        Try
            'エラーが発生している場合、選択解除
            If Me.dgdShiwakeJisho.Controller.IsCellError(Me.dgdShiwakeJisho.ActivePosition) Then Me.dgdShiwakeJisho.Controller.ClearCellError(Me.dgdShiwakeJisho.ActivePosition) : SetNegativeColor(Me.dgdShiwakeJisho.ActivePosition, Color.Red)
            '仕訳金額セルが選択されていた場合ラインが引かれないため、更新を行う
            If Me.ActiveControl Is dgdShiwakeJisho AndAlso _
                dgdShiwakeJisho.ActivePosition.Column = ColIndex.AfterKingaku AndAlso _
                Not dgdShiwakeJisho.ActiveCell.Text.Equals(String.Empty) AndAlso _
                NullReplace.NDec(dgdShiwakeJisho.ActiveCell.Text) = 0 Then
                ' A zero amount in the active cell is written back as 0; in every other case
                ' CurrentCellBottom is used instead.
                dgdShiwakeJisho.SetDBValue(dgdShiwakeJisho.ActivePosition, New Decimal(0), False, False, "オーバーフローが発生しました。")
            Else
                dgdShiwakeJisho.KeyAction(MKeyAction.CurrentCellBottom)
            End If
            ' Pushes grid values into ChikanData; the IsCheck and AfterKingaku scans below read
            ' the data rows, not the cells.
            dgdShiwakeJisho.UpdateData()
            ' Stops at the first checked row; if none is checked, nothing is saved and the form
            ' stays open.
            Dim checkBlnUmu As Boolean = False
            For loopMRow As Integer = 0 To ChikanData.C_ZaiShiwakeJishoZeiritsuChikan.Count - 1
                If ChikanData.C_ZaiShiwakeJishoZeiritsuChikan(loopMRow).IsCheck Then
                    checkBlnUmu = True
                    Exit For
                End If
            Next
            If Not checkBlnUmu Then
                '選択された行が無ければメッセージを表示し終了
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_NoneSelectShiwakeJisho")
                Return
            End If
            '金額が更新対象の場合
            If IsKingakuChange Then
                '金額マイナスエラーの場合
                If Not Me.ShiwakeKingakuMinusInputKbn Then
                    ' Holds the index of the first checked row with a negative amount, or -1 if
                    ' there is none. For example, if row 1 is checked with -500, iBlnUmu becomes 1
                    ' and the loop stops there.
                    Dim iBlnUmu As Integer = -1
                    For loopMRow As Integer = 0 To ChikanData.C_ZaiShiwakeJishoZeiritsuChikan.Count - 1
                        If ChikanData.C_ZaiShiwakeJishoZeiritsuChikan(loopMRow).IsCheck AndAlso ChikanData.C_ZaiShiwakeJishoZeiritsuChikan(loopMRow).AfterKingaku < 0 Then
                            iBlnUmu = loopMRow
                            Exit For
                        End If
                    Next
                    If iBlnUmu <> -1 Then
                        ' The amount cell sits on sub-row 1 of its multi-row, the same position
                        ' SetAfterKingaku uses.
                        Dim pos As New MPosition(iBlnUmu, ColIndex.AfterKingaku, 1)
                        Me.dgdShiwakeJisho.Controller.SetCellError(pos)	'エラーが発生したよう設定する
                        Me.SetNegativeColor(pos, Color.White)	'エラーが発生したよう設定する
                        UIUtil.ShowMessage(Me.UserContext, ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(Me.UserContext))
                        ' Setting ActivePosition on the next line fires LeaveCell; this flag makes
                        ' LeaveCell skip its own negative check so the message is not shown twice.
                        ' Finally resets it.
                        Me.isErrorKingakuMinusInputFlg = True
                        dgdShiwakeJisho.ActivePosition = pos
                        Exit Sub
                    End If
                End If

                '金額ゼロエラーの場合
                If Not Me.ShiwakeKingakuZeroInputKbn Then
                    ' Selects checked rows whose AfterKingaku is 0. Their NAfterKingaku is set to
                    ' DBNull.Value before saving, since zero input is not allowed here.
                    Dim zeroKingakuRows() As CZaiShiwakeJishoZeiritsuChikanData.C_ZaiShiwakeJishoZeiritsuChikanRow = CType(ChikanData.C_ZaiShiwakeJishoZeiritsuChikan.Select("IsCheck = 1 AND AfterKingaku = 0"), CZaiShiwakeJishoZeiritsuChikanData.C_ZaiShiwakeJishoZeiritsuChikanRow())
                    For Each row As CZaiShiwakeJishoZeiritsuChikanData.C_ZaiShiwakeJishoZeiritsuChikanRow In zeroKingakuRows
                        row.NAfterKingaku = DBNull.Value
                    Next row
                End If
            End If

            'F10:開始を行うかを問い合わせ
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_SyoriStart") = System.Windows.Forms.DialogResult.Yes Then
                ' The inner Finally closes the progress display even when saving throws. The
                ' exception then reaches the outer Catch, so no completion message is shown and
                ' the form stays open.
                Try
                    MyBase.ShowProgress()
                    '仕訳辞書税率変更対象選択データの登録処理を行う
                    Call (New ZaiSpShiwakeJishoZeiritsuChikanLogicGW).SetShiwakeJishoZeiritsuChikan(Me.UserContext, Me.ChikanResultData, Me.FromZeiritsuData.ZeiritsuKbn, Me.ToZeiritsuData.ZeiritsuKbn, Me.IsKingakuChange)
                    'マスタ更新排他情報制御ロジックを呼ぶ
                    If (ZaiFwUIUtil.IsMultiUserEnable) Then
                        ' The master-update notice is sent only when multi-user operation is
                        ' enabled, and only after the save call has returned without error.
                        Call (New ZaiFwCommonLogicGW).SetMasterUpdate(Me.UserContext, ZaiFwConst.UpdateMaster.ShiwakeJishoZeiritsuChikan, "", "", Nothing, Nothing)
                    End If
                Finally
                    MyBase.CloseProgress()
                End Try
                '正常終了 メッセージ表示
                UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_ShoriEnd")
                ' Closing through Close runs the Closing handler, which releases the exclusion
                ' lock.
                Me.Close()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:開始実行時に例外が発生しました。", ex)
        Finally
            ' Reset on every exit, including the early Exit Sub after a negative-amount error, so
            ' later LeaveCell checks run normally again.
            isErrorKingakuMinusInputFlg = False
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了実行時　イベント
    ''' </summary>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Goes through the Closing handler, so the exclusion lock is released as it is for
            ' F10.
            Me.Close()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了実行時　イベント
    ''' </summary>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            ' Closes every form the controller manages, not only this one.
            FormController.Instance.AllClose()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "シートイベント"
    ''' <summary>
    ''' セル編集開始時　イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub dgdShiwakeJisho_EnterEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MEnterEditEventArgs) Handles dgdShiwakeJisho.EnterEdit
        Try
            ' Editing is allowed only in the check column, or in the amount column of a checked
            ' row. Otherwise the cursor jumps to column 0 of the same multi-row, keeping the
            ' current sub-row.
            If Not dgdShiwakeJisho.ActivePosition.Column = ColIndex.Check Then
                If Not (dgdShiwakeJisho.ActivePosition.Column = ColIndex.AfterKingaku AndAlso CBool(dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition.MRow, ColIndex.Check, 1).Value) = True) Then
                    dgdShiwakeJisho.ActivePosition = New MPosition(dgdShiwakeJisho.ActivePosition.MRow, 0, dgdShiwakeJisho.ActivePosition.Row)
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セル編集時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' セル移動時　イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub dgdShiwakeJisho_EnteredCell(ByVal sender As Object, ByVal e As EventArgs) Handles dgdShiwakeJisho.EnteredCell
        Try
            '対象列のみ
            If dgdShiwakeJisho.ActivePosition.Column = ColIndex.AfterKingaku Then
                ' An error cell gets the error background if it lacks it. The error state is set
                ' by SetCellError in F10 and in LeaveCell.
                If dgdShiwakeJisho.Controller.IsCellError(dgdShiwakeJisho.ActivePosition) Then
                    '背景色が異なる場合
                    If dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition).BackColor <> Color.FromArgb(255, 255, 48, 48) Then
                        'エラーの背景色に変更
                        dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition).BackColor = Color.FromArgb(255, 255, 48, 48)
                    End If
                Else
                    ' A White negative colour is this form's marker for an error; once the cell is
                    ' no longer in error, it is returned to Red.
                    Dim editor As Editors.NumberEditor = CType(dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition).Editor, Editors.NumberEditor)
                    If editor.NegativeColor = Color.White Then
                        SetNegativeColor(dgdShiwakeJisho.ActivePosition, Color.Red)
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セル編集開始時に例外が発生しました。", ex)
        End Try

    End Sub

    ''' <summary>
    ''' シートでキーを押下した時　イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub dgdShiwakeJisho_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdShiwakeJisho.KeyDown
        Try
            ' Enter and Tab are handled here in full, because SetShiwakeJisho switches off the
            ' grid's own Enter and Tab movement; e.Handled is set at the end of this branch.
            If e.KeyCode = Keys.Enter OrElse e.KeyCode = Keys.Tab Then
                If Not e.Shift Then
                    Dim pos As MPosition = dgdShiwakeJisho.ActivePosition
                    ' Moving forward from the last multi-row wraps to the first row's check cell.
                    ' This applies from the amount cell, or from the check cell when no amount
                    ' cell is reachable, that is when amounts are not changed or the last row is
                    ' unchecked.
                    If pos.MRow = dgdShiwakeJisho.MaxMRows - 1 AndAlso _
                        (dgdShiwakeJisho.ActivePosition.Column = ColIndex.AfterKingaku OrElse _
                        (dgdShiwakeJisho.ActivePosition.Column = ColIndex.Check AndAlso _
                        (Me.IsKingakuChange = False OrElse (Me.IsKingakuChange = True AndAlso CBool(dgdShiwakeJisho(dgdShiwakeJisho.MaxMRows - 1, ColIndex.Check, 1).Value) = False)))) Then
                        dgdShiwakeJisho.ActivePosition = New MPosition(0, 0, 1)
                    ElseIf Not CBool(dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition.MRow, ColIndex.Check, 1).Value) Then
                        dgdShiwakeJisho.KeyAction(MKeyAction.CellCtrlDown)
                    Else
                        dgdShiwakeJisho.KeyAction(MKeyAction.MoveRight)
                    End If

                Else
                    ' Shift from the first row's check cell wraps to the last row, landing on its
                    ' amount cell only when amounts are changed and that row is checked.
                    If dgdShiwakeJisho.ActivePosition.MRow = 0 AndAlso dgdShiwakeJisho.ActivePosition.Column = 0 Then
                        If Me.IsKingakuChange = True AndAlso CBool(dgdShiwakeJisho(dgdShiwakeJisho.MaxMRows - 1, ColIndex.Check, 1).Value) = True Then
                            dgdShiwakeJisho.ActivePosition = New MPosition(dgdShiwakeJisho.MaxMRows - 1, ColIndex.AfterKingaku, 1)
                        Else
                            dgdShiwakeJisho.ActivePosition = New MPosition(dgdShiwakeJisho.MaxMRows - 1, 0, 1)
                        End If
                    ElseIf dgdShiwakeJisho.ActivePosition.Column = 0 AndAlso _
                        CBool(dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition.MRow - 1, ColIndex.Check, 1).Value) = False Then
                        ' Going back from a check cell skips the previous row's amount cell when
                        ' that row is unchecked. On multi-row 0 this branch is reached only when
                        ' the column is not 0, and AndAlso then stops MRow - 1 from being read.
                        dgdShiwakeJisho.KeyAction(MKeyAction.CellCtrlUp)
                    Else
                        dgdShiwakeJisho.KeyAction(MKeyAction.MoveLeft)
                    End If
                End If

                e.Handled = True

            ElseIf e.KeyCode = Keys.Right Then
                ' Right arrow from the check cell reaches the amount cell only when amounts are
                ' changed and the row is checked. In every case the key is consumed, so it never
                ' moves anywhere else.
                If dgdShiwakeJisho.ActivePosition.Column = 0 Then
                    If Me.IsKingakuChange Then
                        If CBool(dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition.MRow, ColIndex.Check, 1).Value) Then
                            Dim pos As New MPosition(dgdShiwakeJisho.ActivePosition.MRow, ColIndex.AfterKingaku, dgdShiwakeJisho.ActivePosition.Row)
                            dgdShiwakeJisho.ActivePosition = pos
                        End If
                    End If
                    e.Handled = True

                ElseIf dgdShiwakeJisho.ActivePosition.Column = ColIndex.AfterKingaku Then
                    'コントロールキーが押されている場合イベントを抑止
                    If e.Control Then
                        ' Ctrl+Right is swallowed in the amount cell, so it cannot jump out of the
                        ' cell.
                        e.Handled = True

                        'セル内の右端にいる場合はセル移動させない
                    Else
                        Dim ce As Editors.NumberEditor
                        ce = CType(dgdShiwakeJisho.ActiveCell.Editor, Editors.NumberEditor)
                        ' Right arrow is consumed only when the caret or selection already reaches
                        ' the end of the text. For example, with text "1,000" (length 5) and
                        ' SelectionStart 5, SelectionLength 0, 5 >= 5 holds, so the cell is kept.
                        If (ce.SelectionStart + ce.SelectionLength) >= dgdShiwakeJisho.ActiveCell.Text.Length Then
                            e.Handled = True
                        End If
                    End If
                End If


            ElseIf e.KeyCode = Keys.End AndAlso Not e.Shift AndAlso Not e.Control AndAlso Not e.Alt Then
                ' A plain End key is consumed in the amount cell; End with Shift, Ctrl or Alt
                ' passes through.
                If dgdShiwakeJisho.ActivePosition.Column = ColIndex.AfterKingaku Then
                    e.Handled = True
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' シートのセルイベント発生時　イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub dgdShiwakeJisho_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdShiwakeJisho.CellNotify
        Try
            ' The active cell's new value, read as Boolean, is applied to every selected
            ' multi-row, so toggling one check box in a multi-row selection toggles them all.
            If e.Name = GrapeCity.Win.ElTabelle.CellNotifyEvents.CellValueChanged Then
                Dim boolValue As Boolean = NullReplace.NBool(dgdShiwakeJisho.ActiveCell.Value)

                ' Ranges may overlap, so duplicates are dropped. For example, ranges covering rows
                ' 2–4 and 3–6 yield 2, 3, 4, 5, 6, which are then sorted ascending.
                Dim ranges As MRange() = dgdShiwakeJisho.GetSelectionRanges()
                Dim selectRowList As New ArrayList()

                '複数選択された行数分データを作成する
                For Each range As MRange In ranges
                    For mRow As Integer = range.TopLeftPosition.MRow To range.BottomRightPosition.MRow
                        If Not selectRowList.Contains(mRow) Then
                            selectRowList.Add(mRow)
                        End If
                    Next
                Next

                'mrow 昇順にする
                selectRowList.Sort()

                Try
                    dgdShiwakeJisho.Redraw = False

                    ' The active row is not skipped by SetAfterKingaku's early exit, even though
                    ' the grid already holds its new value.
                    For Each mRow As Integer In selectRowList
                        SetAfterKingaku(mRow, boolValue)
                    Next

                    dgdShiwakeJisho.KeyAction(MKeyAction.CurrentCellBottom)
                Finally
                    dgdShiwakeJisho.Redraw = True
                End Try

                selectRowList = Nothing
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルイベント発生時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' セルからフォーカスが外れた時　イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub dgdShiwakeJisho_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdShiwakeJisho.LeaveCell
        Try
            ' LeaveCell checks and normalises the amount cell as the user leaves it.
            If dgdShiwakeJisho.ActivePosition.Column = ColIndex.AfterKingaku Then
                ' Set by F10 while it moves focus to an erroring cell; skipping here avoids a
                ' second message for the same cell.
                If isErrorKingakuMinusInputFlg Then
                    Exit Sub
                End If

                ' The bound value is read rather than the cell text, so an emptied cell is tested
                ' as whatever GetDBValue returns, not as a parsed string.
                Dim dbValue As Object = dgdShiwakeJisho.GetDBValue(dgdShiwakeJisho.ActivePosition)

                ' A negative amount on a checked row is rejected when negatives are not allowed.
                ' The cell is marked as an error, and e.Cancel keeps focus there.
                If NullReplace.NBool(dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition.MRow, ColIndex.Check, 1).Value) AndAlso _
                    Not Me.ShiwakeKingakuMinusInputKbn AndAlso _
                    NullReplace.NDec(dbValue) < 0 Then
                    dgdShiwakeJisho.Controller.SetCellError(dgdShiwakeJisho.ActivePosition)	'エラーが発生したよう設定する
                    Me.SetNegativeColor(dgdShiwakeJisho.ActivePosition, Color.White)	'エラーが発生したよう設定する
                    UIUtil.ShowMessage(MyBase.UserContext, ZaiFwUIUtil.GetDenpyoKingakuMinusErrorID(Me.UserContext))
                    e.Cancel = True
                    Exit Sub

                ElseIf Not Me.ShiwakeKingakuZeroInputKbn AndAlso Not dbValue Is Nothing AndAlso NullReplace.NDec(dbValue) = 0 Then
                    ' When zero is not allowed, a zero amount is cleared to DBNull.Value instead
                    ' of being kept.
                    dgdShiwakeJisho.SetDBValue(dgdShiwakeJisho.ActivePosition, DBNull.Value, False, False, "オーバーフローが発生しました。")
                End If

                ' Clears the White error marker left from an earlier error once the cell is no
                ' longer in error.
                If Not dgdShiwakeJisho.Controller.IsCellError(dgdShiwakeJisho.ActivePosition) Then
                    Dim editor As Editors.NumberEditor = CType(dgdShiwakeJisho(dgdShiwakeJisho.ActivePosition).Editor, Editors.NumberEditor)
                    If editor.NegativeColor = Color.White Then
                        SetNegativeColor(dgdShiwakeJisho.ActivePosition, Color.Red)
                    End If
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルからフォーカス移動時に例外が発生しました。", ex)
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイール回転時　イベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントデータを格納しているクラスオブジェクト</param>
    Private Sub dgdShiwakeJisho_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdShiwakeJisho.MouseWheel
        Try
            ' Scrolling is delegated so that the wheel moves the list in the shared way, not by
            ' the grid's own default.
            UIUtil.MouseWheelScroll(sender, e.Delta)
        Catch ex As Exception
            UIUtil.ShowErrorMessage("一覧のマウスホイールの処理でエラーが発生しました。", ex)
        End Try
    End Sub
#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' 仕訳辞書データを一覧に表示する
    ''' </summary>
    Private Sub SetShiwakeJisho()
        Try
            ' Redraw stays off while the grid is bound and styled row by row, and Finally turns it
            ' back on even if a step throws.
            dgdShiwakeJisho.Redraw = False

            ' Binding here is what gives the one-to-one match between grid multi-rows and data
            ' rows that the rest of the form relies on.
            dgdShiwakeJisho.DataSource = ChikanData.C_ZaiShiwakeJishoZeiritsuChikan

            dgdShiwakeJisho.KeyAction(MKeyAction.CurrentCellBottom)

            ' When amounts are not changed, the amount column is hidden by giving it zero width,
            ' and the vertical split line is hidden to match.
            If Not Me.IsKingakuChange Then
                dgdShiwakeJisho.ColumnHeaders.SetColumnWidth(ColIndex.AfterKingaku, 0)
                dgdShiwakeJisho.ColumnHeaders.HideSplitLine = DirectionMode.Vertical
            End If

            ' Sub-row 1's height from the template row headers is used below as the height for
            ' sub-row 0 of some rows.
            Dim rowHeight As Integer = dgdShiwakeJisho.Template.RowHeaders.GetRowHeight(1)

            For loopMRow As Integer = 0 To ChikanData.C_ZaiShiwakeJishoZeiritsuChikan.Count - 1
                ' Only rows with MeisaiID 1 get sub-row 0 resized to that height; all other rows
                ' keep the template's height.
                If ChikanData.C_ZaiShiwakeJishoZeiritsuChikan(loopMRow).MeisaiID = 1 Then
                    Me.dgdShiwakeJisho.GetMRow(loopMRow).SetRowHeight(0, rowHeight)
                End If

                ' With initFlg True only the background is set, and the check value already in the
                ' data is not written back to the grid.
                SetAfterKingaku(loopMRow, ChikanData.C_ZaiShiwakeJishoZeiritsuChikan(loopMRow).IsCheck, True)
            Next

            ' The grid's built-in Enter and Tab movement is turned off because the KeyDown handler
            ' does all of that navigation itself.
            dgdShiwakeJisho.Controller.IsFocusMoveOnEnter = False
            dgdShiwakeJisho.Controller.IsMoveOnTab = False
            dgdShiwakeJisho.Controller.InitCell()
        Finally
            dgdShiwakeJisho.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 仕訳辞書の金額セルの更新処理
    ''' </summary>
    ''' <param name="mRow">対象行</param>
    ''' <param name="checked">チェック有無</param>
    ''' <param name="initFlg">初期表示時フラグ</param>
    Private Sub SetAfterKingaku(ByVal mRow As Integer, ByVal checked As Boolean, Optional ByVal initFlg As Boolean = False)
        ' The amount cell sits on sub-row 1 of each multi-row.
        Dim dataPos As New MPosition(mRow, ColIndex.AfterKingaku, 1)

        ' On first display, rows that are unchecked, and every row when amounts are not changed,
        ' get the non-overwrite colour; other rows are left as they are.
        If initFlg Then
            If Not Me.IsKingakuChange OrElse Not checked Then
                dgdShiwakeJisho(dataPos).BackColor = Me.NotOverWriteBackColor
            End If
        Else
            ' Does nothing when the row is already in the wanted state, except for the active
            ' check cell, which the grid may already hold. This lets F2 and
            ' CellNotify pass rows that need no change.
            If CBool(dgdShiwakeJisho(mRow, ColIndex.Check, 1).Value) = checked AndAlso _
                Not (dgdShiwakeJisho.ActivePosition.MRow = mRow AndAlso dgdShiwakeJisho.ActivePosition.Column = ColIndex.Check) Then Exit Sub

            ' The grid cell is written here; the data row's IsCheck is brought up to date by
            ' UpdateData in F10.
            dgdShiwakeJisho(mRow, ColIndex.Check, 1).Value = checked

            ' The editor is taken from the template's amount cell, reformatted, and then assigned
            ' to this cell, so each call starts from the template editor.
            Dim editor As Editors.NumberEditor = CType(dgdShiwakeJisho.Template.Cells(dataPos.Column, dataPos.Row).Editor, Editors.NumberEditor)

            If Not checked Then
                dgdShiwakeJisho.Controller.SetCellBackColor(dataPos, NotOverWriteBackColor)
                ' The unchecked format and the checked format differ in their last digit
                ' placeholder and in one argument; both use "-" as the negative sign.
                editor.DisplayFormat = New Editors.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
                dgdShiwakeJisho(dataPos).Editor = editor

            Else
                dgdShiwakeJisho.Controller.SetCellBackColor(dataPos, OverWriteBackColor)
                editor.DisplayFormat = New Editors.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
                dgdShiwakeJisho(dataPos).Editor = editor
            End If

            ' Toggling a row clears any error left on its amount cell and returns the negative
            ' colour from the White marker to Red.
            If dgdShiwakeJisho.Controller.IsCellError(dataPos) Then
                dgdShiwakeJisho.Controller.ClearCellError(dataPos)
                SetNegativeColor(dataPos, Color.Red)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 次のページ（明細スクロール）へ移動
    ''' </summary>
    ''' <param name="IsFoward">前進する場合True</param>
    Private Sub PageScroll(ByVal IsFoward As Boolean)
        ' Scrolls the grid by about one screen of multi-rows, using the visible top-left and
        ' bottom-right positions to measure how much is shown.
        Dim sheetTopLeft As MPosition = dgdShiwakeJisho.TopLeft
        Dim sheetBottomRight As MPosition = dgdShiwakeJisho.BottomRight

        ' When only one cell is visible, there is no span to scroll by, so nothing happens.
        If sheetTopLeft.MRow = sheetBottomRight.MRow AndAlso sheetTopLeft.Row = sheetBottomRight.Row Then
            Exit Sub
        End If

        dgdShiwakeJisho.Redraw = False
        If IsFoward Then
            ' Scrolls forward unless the last multi-row's sub-row 2 is already showing; sub-row 2
            ' is treated here as the final sub-row of a multi-row.
            If sheetBottomRight.MRow < dgdShiwakeJisho.MaxMRows - 1 OrElse sheetBottomRight.Row <> 2 Then
                ' The current bottom multi-row becomes the new top, so a record cut off at the
                ' bottom is shown in full at the top.
                Dim newBottom As Integer = sheetBottomRight.MRow

                ' If the visible area holds only one multi-row, the bottom would equal the top, so
                ' the new top moves one step further to make progress.
                If newBottom = sheetTopLeft.MRow AndAlso sheetBottomRight.MRow < dgdShiwakeJisho.MaxMRows - 1 Then
                    newBottom += 1
                End If

                ' Clamps so that a full span still fits. For example, with MaxMRows 20, top 10 and
                ' bottom 17, the span is 7; 17 + 7 = 24 is over 19, so newBottom becomes 19 - 7 =
                ' 12.
                If newBottom + (sheetBottomRight.MRow - sheetTopLeft.MRow) > dgdShiwakeJisho.MaxMRows - 1 Then
                    newBottom = (dgdShiwakeJisho.MaxMRows - 1) - (sheetBottomRight.MRow - sheetTopLeft.MRow)
                End If

                dgdShiwakeJisho.TopLeft = New MPosition(newBottom, 0, 0)
                ' If the grid placed the top above the requested multi-row, the request is stepped
                ' back by one and set again.
                If newBottom > dgdShiwakeJisho.TopLeft.MRow Then
                    newBottom = newBottom - 1
                    dgdShiwakeJisho.TopLeft = New MPosition(newBottom, 0, 0)
                End If
                ' When the last multi-row is visible but its sub-row 2 is not, the top is shifted
                ' down by sub-rows. For example, with TopLeft.Row 1 and BottomRight.Row 0, gap is
                ' 3; that is over 2, so gap becomes 0 and the top moves to the next multi-row.
                If dgdShiwakeJisho.BottomRight.MRow >= (dgdShiwakeJisho.MaxMRows - 1) Then
                    If dgdShiwakeJisho.BottomRight.Row <> 2 Then
                        Dim gap As Integer = dgdShiwakeJisho.TopLeft.Row + (2 - dgdShiwakeJisho.BottomRight.Row)
                        If gap > 2 Then
                            gap = gap - 3
                            newBottom = newBottom + 1
                        End If
                        dgdShiwakeJisho.TopLeft = New MPosition(newBottom, 0, gap)
                    End If
                End If
            End If
        Else
            ' Backward scrolling is skipped when the view already shows multi-row 0 at sub-row 0.
            If Not (sheetBottomRight.MRow = 0 AndAlso sheetTopLeft.Row = 0) Then
                ' Steps back by one visible span. For example, with top 10 and bottom 17, newTop
                ' is 3.
                Dim newTop As Integer = sheetTopLeft.MRow - (sheetBottomRight.MRow - sheetTopLeft.MRow)

                ' With a span of 0, newTop would equal the current top, so it is moved back by one
                ' unless it is already at 0.
                If newTop = sheetTopLeft.MRow AndAlso newTop > 0 Then
                    newTop -= 1
                End If

                If newTop <= 0 Then
                    newTop = 0
                End If

                ' The current column is kept, and the top always starts at sub-row 0 when
                ' scrolling backward.
                dgdShiwakeJisho.TopLeft = New MPosition(newTop, sheetTopLeft.Column, 0)
            End If
        End If
        dgdShiwakeJisho.Redraw = True
    End Sub

    ''' <summary>
    ''' セルの文字色を設定するメソッド
    ''' </summary>
    ''' <param name="mPos">セル位置</param>
    ''' <param name="color">色</param>
    Private Sub SetNegativeColor(ByVal mPos As MPosition, ByVal color As System.Drawing.Color)
        '金額項目のみ設定
        If mPos.Column = ColIndex.AfterKingaku Then
            ' The cell's own editor replaces the new instance. It is changed and then assigned
            ' back so the cell takes the new negative colour; White is used as an error marker
            ' alongside SetCellError, and Red is the normal colour.
            Dim editor As New Editors.NumberEditor()
            editor = CType(dgdShiwakeJisho(mPos).Editor, Editors.NumberEditor)
            editor.NegativeColor = color
            dgdShiwakeJisho(mPos).Editor = editor
        End If
    End Sub
#End Region

End Class
