' Runs an editing screen for a grid of account rows, each with code, name, previous balance,
' debit, credit and balance. The grid is backed index for index by the detail table inside
' nikkeiHyoData. Codes typed into the grid are checked against the account master and against the
' other rows, then the business gateway computes balances for one row, or for all rows on recount,
' and the grid is redrawn from the data. Every function key and focus change first runs
' DoProcKamokuCodeChanged, and isNoLeaveCell stops that check from re-running while the code moves
' focus itself. isFromZaiMenu decides whether an exclusion lock is taken on load and released on
' close, and whether SF12 is offered.
Option Explicit On

Imports System.ComponentModel

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports GSP = GrapeCity.Win.ElTabelle


''' <summary>
''' 日計表作成処理画面クラスです。
''' </summary>
Partial Public Class frmZaiSwNikkeiHyo
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数定義"

    ''' <summary>
    ''' スクロール上
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ScrollUp As Boolean = True

    ''' <summary>
    ''' スクロール下
    ''' </summary>
    ''' <remarks></remarks>
    Private Const ScrollDown As Boolean = False

    ''' <summary>
    ''' 月日無効メッセージコード
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MessageZaiErrDate As String = "Zai_Err_Date"

    ''' <summary>
    ''' 月範囲エラーメッセージコード
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MessageZaiErrTsukiHanni As String = "Zai_Err_TsukiHanni"

    ''' <summary>
    ''' 削除確認メッセージコード
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MessageZaiConDelete As String = "Zai_Con_Delete"

    ''' <summary>
    ''' 科目コード不在メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MessageZaiErrKamokuCode As String = "Zai_Err_KamokuCode"

    ''' <summary>
    ''' 科目コード重複メッセージ
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MessageZaiErrDuplicationKanjoCode As String = "Zai_Err_DuplicationKanjoCode"

    ''' <summary>
    ''' 翌期
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KiKbnYokuki As Integer = 0

    ''' <summary>
    ''' 当期
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KiKbnToki As Integer = 1

    ''' <summary>
    ''' 決算ありモード
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KessanKbnAri As Integer = 1

    ''' <summary>
    ''' 決算なしモード
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KessanKbnNashi As Integer = 0

    ''' <summary>
    ''' 日計表表示最低行数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const MinRowCount As Integer = 20

    '日計表の列インデックス定数
    ''' <summary>科目コード表示列インデックス定数</summary>
    Private Const ColumNoKamokuCode As Integer = 0
    ''' <summary>科目名表示列インデックス定数</summary>
    Private Const ColumNoKamokuName As Integer = 1
    ''' <summary>前日残高表示列インデックス定数</summary>
    Private Const ColumNoZenjitsuZandaka As Integer = 2
    ''' <summary>借方表示列インデックス定数</summary>
    Private Const ColumNoKarikataGaku As Integer = 3
    ''' <summary>貸方表示列インデックス定数</summary>
    Private Const ColumNoKashikataGaku As Integer = 4
    ''' <summary>残高表示列インデックス定数</summary>
    Private Const ColumNoZandaka As Integer = 5

    '日計表明細の全行を対象とする定数
    ''' <summary>残高算出全行処理を表す定数</summary>
    Private Const ProcTargetRowAll As Integer = -1

    '科目コード入力チェック結果
    ''' <summary>科目コード入力チェック結果_OK</summary>
    Private Const IsOk As Integer = 0
    ''' <summary>科目コード入力チェック結果_科目コード不在</summary>
    Private Const IsNotExistsInKanjoKamoku As Integer = 1
    ''' <summary>科目コード入力チェック結果_科目コード重複</summary>
    Private Const IsExistsInNikkeiHyo As Integer = 2

    '金額表示の範囲
    ''' <summary>残高最大値</summary>
    Private Const ZandakaMax As Decimal = 9999999999999D
    ''' <summary>残高最小値</summary>
    Private Const ZandakaMin As Decimal = -9999999999999D
    ''' <summary>金額最大値</summary>
    Private Const KingakuMax As Decimal = 99999999999D
    ''' <summary>金額最小値</summary>
    Private Const KingakuMin As Decimal = -99999999999D

#End Region

#Region "変数定義"
    ''' <summary>日計表出力データ</summary>
    Private nikkeiHyoData As ZaiSwNikkeiHyoData

    ''' <summary>倉庫メニューからの起動フラグ</summary>
    ''' <remarks>倉庫メニューから起動時かどうか</remarks>
    Private isFromZaiMenu As Boolean

    ''' <summary>セル移動時に科目コードのチェックを行うかどうかのフラグ</summary>
    ''' <remarks>セル移動するかどうか</remarks>
    Private isNoLeaveCell As Boolean

    ''' <summary>日計表のIME入力ハンドラ</summary>
    Friend WithEvents furigana As New GrapeCity.Win.ElTabelle.ImeHandler

#End Region

#Region "フォーム処理・イベントハンドラ"
    ''' <summary>
    ''' 日計表作成処理フォームロード時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    '''<remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The parent form is looked up to decide where the screen was opened from; with no parent
        ' left, no exclusion lock is taken and isFromZaiMenu stays False.
        Try
            '親フォームの取得
            If FormController.Instance.FindParentForm(Me) Is Nothing Then
                'すでに親フォームがすべて閉じられている場合、倉庫メニューから起動されていない
                Me.isFromZaiMenu = False
            Else
                ' FindParentForm is called a second time here; the form ID is compared with the
                ' menu form's type name, so only that exact menu counts as launching from the
                ' menu.
                Dim parentFormID As String = FormController.Instance.FindParentForm(Me).FormID

                '親フォームが倉庫システムメニューの場合、倉庫メニューから起動された
                If parentFormID.Equals(GetType(frmZaiFwMenu).Name) Then

                    '排他制御の設定を行う
                    If Not SetExclusion() Then

                        'メニュー排他失敗の場合、画面を閉じる
                        CloseMe()
                        ' When the lock cannot be taken the form is closed before any data is
                        ' loaded, so nikkeiHyoData stays Nothing and the Closing handler skips
                        ' registration.
                        Exit Sub
                    End If
                    Me.isFromZaiMenu = True
                Else
                    Me.isFromZaiMenu = False
                End If
            End If

            ' Points the WithEvents field at the grid's own IME handler, so that the grid's
            ' ResultString events reach Furigana_ResultString.
            furigana = dgdNikkeiHyo.Ime

            '現在日時取得
            Dim nowDateTime As Date = Date.Now

            '日計表データのインスタンス生成
            Me.nikkeiHyoData = New ZaiSwNikkeiHyoData

            '保存用変数に初期値設定
            Me.nikkeiHyoData.SaveDate = nowDateTime
            ' These defaults (current date, current period, no closing entries, current month) are
            ' the request values that GetInitializeData receives, before any recount has been run.
            Me.nikkeiHyoData.SaveKiKbn = KiKbnToki
            Me.nikkeiHyoData.SaveKessanKbn = KessanKbnNashi
            Me.nikkeiHyoData.SaveTsuki = nowDateTime.Month

            '画面の初期データの取得
            Dim paramForm As New ZaiSwNikkeiHyoBusinessLogicGW
            ' The gateway returns the object that is used from here on, so the month and day boxes
            ' below are filled from the returned SaveDate rather than from nowDateTime.
            Me.nikkeiHyoData = paramForm.GetInitializeData(Me.UserContext, Me.nikkeiHyoData)
            paramForm = Nothing

            '月表示の設定
            Me.txtTsuki.Text = Me.nikkeiHyoData.SaveDate.Month.ToString

            '日表示の設定
            Me.txtDay.Text = Me.nikkeiHyoData.SaveDate.Day.ToString

            'テキストエディタの代替を有効にする
            Me.dgdNikkeiHyo.Controller.IsSubstituteTextEditor = True

            '確認ボタンのShift+Enterによる移動を無効にする
            Me.btnBaseAffirmation.MoveShiftEnter = False

            'グリッドへの表示
            Me.ShowNikkeiList()

            'ガイドの初期処理
            Me.guiKanjoKamoku.InitializeGuide()

            'SF12(全終了)の使用可否を設定する
            Me.SetEnabledSF12Function()

            '日計表入力モードのF6,F7,F8を無効にする
            Me.SetEnabledNikkeiHyoFunction(False)

            'ガイド入力モードのSF2,SF3を無効にする
            Me.SetEnabledGuideFunction(False)

            'Enterキーでのフォーカス移動を無効化
            dgdNikkeiHyo.Controller.IsFocusMoveOnEnter = False

            'タブでのセル移動を無効化
            Me.dgdNikkeiHyo.Controller.IsMoveOnTab = False

            'セル移動時の科目コードチェックを有効にする
            Me.isNoLeaveCell = True

        Catch ex As Exception
            ' Any load failure shows the message and closes the form; the lock is released only if
            ' it was actually taken, which is when isFromZaiMenu was set True.
            UIUtil.ShowErrorMessage("日計表作成画面：初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
            ' isFromZaiMenu is still False if the failure happened before the flag was set, so no
            ' release is attempted for a lock that was never taken.
            If Me.isFromZaiMenu Then ReleaseExclusion()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理フォームクローズ時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Before closing, any pending code edit in the grid is validated; a bad code cancels the
        ' close so the user can correct it instead of losing the row.
        Try

            '入力中の値を確定する
            Me.Validate()

            '日計表グリッドにフォーカスがある場合
            If Me.ActiveControl Is Me.dgdNikkeiHyo Then

                '科目コードが変更されていた場合の処理を行う
                Dim paramResult As Integer = Me.DoProcKamokuCodeChanged()

                ' A non-OK result means CheckKamokuCode already showed its message, so the form
                ' stays open and focus returns to the grid.
                If paramResult <> IsOk Then
                    'フォーカス移動中のセルチェックを抑止する
                    Me.isNoLeaveCell = False

                    ' Only the unknown-code case ends edit mode; for a duplicate code the cell is
                    ' left as it is.
                    If paramResult = IsNotExistsInKanjoKamoku Then
                        '科目コード不在の場合、日計表にフォーカスを移して編集モードを終了する
                        Me.dgdNikkeiHyo.Focus()
                        '編集モード終了
                        Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.EndDataEdit)
                    End If

                    '最終的に日計表にフォーカスを移す
                    Me.btnBaseAffirmation.Focus()
                    ' Focus is moved off the grid and back while isNoLeaveCell is False, so the
                    ' Leave and LeaveCell handlers fired by this bounce skip the code check.
                    Me.dgdNikkeiHyo.Focus()

                    'セルチェックを元に戻す
                    Me.isNoLeaveCell = True

                    '科目コードのチェックに失敗したため閉じない
                    e.Cancel = True

                    ' Exit Sub inside Try still runs Finally, but e.Cancel is True there, so the
                    ' exclusion lock stays held while the form stays open.
                    Exit Sub

                End If

            End If


            '終了時に日計表の科目情報を登録する
            If Not Me.nikkeiHyoData Is Nothing Then

                ' The account rows are sent to the gateway on every close that gets this far,
                ' whether it came from F12, the confirm button or SF12.
                Dim nikkeiHyoReg As ZaiSwNikkeiHyoBusinessLogicGW = New ZaiSwNikkeiHyoBusinessLogicGW
                nikkeiHyoReg.RegistKamokuInfoData(Me.UserContext, Me.nikkeiHyoData)
                nikkeiHyoReg = Nothing

            End If

        Catch ex As Exception
            ' On a failure while closing, the message is shown and CloseMe is called; Finally
            ' still releases the lock because e.Cancel was not set.
            UIUtil.ShowErrorMessage("日計表作成画面：終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        Finally

            '排他制御設定を行なっている場合
            If Me.isFromZaiMenu AndAlso Not e.Cancel Then
                '排他制御を解除する
                ReleaseExclusion()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面F6キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_F6KeyDown() Handles uclBaseFunction.F6KeyDown

        '入力中の値を確定する
        Me.Validate()

        ' Validate runs before the Try, so an exception thrown by it is not caught by this
        ' handler.
        Try

            ' The guide is closed first so that it does not stay attached to the old cell while
            ' the row is added and the active position changes.
            If Me.guiKanjoKamoku.IsShowGuide Then
                Me.guiKanjoKamoku.DeleteGuide()
            End If

            '科目コードが変更されていた場合の処理を行う
            Dim paramResult As Integer = Me.DoProcKamokuCodeChanged()

            ' The pending code is checked before a row is added; on failure nothing is added and
            ' focus goes back to the grid.
            If paramResult <> IsOk Then
                'フォーカス移動中のセルチェックを抑止する
                Me.isNoLeaveCell = False

                If paramResult = IsNotExistsInKanjoKamoku Then
                    '編集モード終了
                    Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.EndDataEdit)
                End If

                '最終的に日計表にフォーカスを移す
                Me.btnBaseAffirmation.Focus()
                Me.dgdNikkeiHyo.Focus()
                'セルチェックを元に戻す
                Me.isNoLeaveCell = True

                Exit Sub

            End If


            '最終行のインデックスを取得
            Dim rowCount As Integer
            ' rowCount is the last index, not the count; with 20 rows the loop below runs over
            ' indices 0 to 19.
            rowCount = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1

            '科目コードが未設定の行が存在する場合、その行をアクティブにして終了する
            Dim i As Integer
            Dim nikkeiHyoRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow
            For i = 0 To rowCount

                '日計表の行明細の取得
                nikkeiHyoRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(i)

                ' A blank row is reused in preference to adding one, so F6 only grows the table
                ' when every row already has a code.
                If nikkeiHyoRow.KamokuCode.Equals(String.Empty) Then

                    ' Moving the active cell fires LeaveCell, so the check is suppressed while the
                    ' code moves it.
                    Me.isNoLeaveCell = False
                    '該当行の位置をアクティブセルにする
                    Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(i, 0, 0)

                    ' The guide is shown at the reused blank row, just as it is on EnteredCell.
                    Me.DisplayKamokuGuide()

                    Me.isNoLeaveCell = True

                    Exit Sub
                End If

            Next

            '科目コードが未設定の行が存在しない場合、明細の一番下に行を追加する
            Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)
            ' With no blank row, dataIndex equals Count; for example, 20 filled rows give
            ' dataIndex 20, SetNikkeiHyoMeisaiRow appends a row at index 20, and MaxMRows becomes
            ' 21.
            Dim dataIndex As Integer = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count
            'データ部に空行追加
            Me.SetNikkeiHyoMeisaiRow(dataIndex)

            'グリッドの行数を明細件数に合わせる
            Me.dgdNikkeiHyo.MaxMRows = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count

            'シートグリッドに行の内容を設定する
            Me.ShowNikkeiRow(dataIndex)

            'セルを初期化する
            Me.btnBaseAffirmation.Focus()
            ' InitCell runs while focus is on the confirm button, and the grid is then refocused,
            ' which fires its Enter handler again.
            Me.dgdNikkeiHyo.Controller.InitCell()
            Me.dgdNikkeiHyo.Focus()

            Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)

            ' The check is suppressed so that moving to the new empty row does not re-check the
            ' row being left.
            Me.isNoLeaveCell = False
            Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(dataIndex, 0, 0)
            Me.isNoLeaveCell = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：F6KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面F7キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_F7KeyDown() Handles uclBaseFunction.F7KeyDown

        ' Inserts a blank row above the active row, first in the data table and then in the grid,
        ' so the two stay aligned index for index.
        Try

            '入力中の値を確定する
            Me.Validate()

            If Me.guiKanjoKamoku.IsShowGuide Then
                Me.guiKanjoKamoku.DeleteGuide()
            End If

            '科目コードが変更されていた場合の処理を行う
            Dim paramResult As Integer = Me.DoProcKamokuCodeChanged()

            If paramResult <> IsOk Then
                'フォーカス移動中のセルチェックを抑止する
                Me.isNoLeaveCell = False

                If paramResult = IsNotExistsInKanjoKamoku Then
                    '編集モード終了
                    Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.EndDataEdit)
                End If

                '最終的に日計表にフォーカスを移す
                Me.btnBaseAffirmation.Focus()
                Me.dgdNikkeiHyo.Focus()
                'セルチェックを元に戻す
                Me.isNoLeaveCell = True

                Exit Sub

            End If

            '選択されている行を取得
            Dim dataIndex As Integer = Me.dgdNikkeiHyo.ActivePosition.MRow

            '選択された行の位置に明細データを挿入する
            Me.InsertMeisaiData(dataIndex)

            'データの表示更新開始処理
            Me.dgdNikkeiHyo.Redraw = False

            ' isNoLeaveCell stays False from here until the end, because InsertLine and the
            ' refocus both move the active cell.
            Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)
            Me.isNoLeaveCell = False
            ' The grid line is inserted at the same index as the data row added by
            ' InsertMeisaiData.
            Me.dgdNikkeiHyo.Controller.InsertLine(dataIndex)

            ' MaxMRows is set from the data count; if InsertMeisaiData dropped a trailing blank
            ' row, this trims the grid back to the same size.
            Me.dgdNikkeiHyo.MaxMRows = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count

            'シートグリッドに行の内容を設定する
            Me.ShowNikkeiRow(dataIndex)

            'セルを初期化する
            Me.btnBaseAffirmation.Focus()
            Me.dgdNikkeiHyo.Controller.InitCell()
            Me.dgdNikkeiHyo.Focus()

            Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)

            'データの表示更新再開処理
            Me.dgdNikkeiHyo.Redraw = True

            Me.isNoLeaveCell = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：F7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面F8キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_F8KeyDown() Handles uclBaseFunction.F8KeyDown

        ' F8 deletes every selected grid row, after a confirmation, and then shows the guide on
        ' the new active row.
        Dim paramSelRange() As GSP.MRange

        Try

            '入力中の値を確定する
            Me.Validate()

            If Me.guiKanjoKamoku.IsShowGuide Then
                Me.guiKanjoKamoku.DeleteGuide()
            End If

            '選択されている行を取得
            paramSelRange = Me.dgdNikkeiHyo.GetSelectionRanges

            '選択行がない場合は何もしない
            If paramSelRange.Length = 0 Then
                ' With nothing selected there is nothing to delete, and no confirmation is shown.
                Exit Sub
            End If

            '削除確認
            If Not System.Windows.Forms.DialogResult.Yes = UIUtil.ShowMessage(Me.UserContext, MessageZaiConDelete, "", "", "", "", "", "") Then
                Exit Sub
            End If

            ' Deleting lines and setting the active position move the active cell, so the per-cell
            ' code check is suppressed during the delete.
            Me.isNoLeaveCell = False

            'グリッドの科目レコードのデータを削除
            Me.DeleteSelectedMeisaiData(paramSelRange)

            Me.isNoLeaveCell = True

            '科目ガイドの表示処理を行う
            Call Me.DisplayKamokuGuide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：F8KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面F9キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_F9KeyDown() Handles uclBaseFunction.F9KeyDown

        ' existZandakaData becomes True as soon as one row has a code; only then is the output
        ' dialog opened.
        Dim existZandakaData As Boolean = False

        Try

            '入力中の値を確定する
            Me.Validate()

            ' The code check runs only while the grid has focus; from other controls F9 goes
            ' straight to the data check.
            If Me.ActiveControl Is Me.dgdNikkeiHyo Then

                If Me.guiKanjoKamoku.IsShowGuide Then
                    Me.guiKanjoKamoku.DeleteGuide()
                End If

                '科目コードが変更されていた場合の処理を行う
                Dim paramResult As Integer = Me.DoProcKamokuCodeChanged()

                If paramResult <> IsOk Then
                    'フォーカス移動中のセルチェックを抑止する
                    Me.isNoLeaveCell = False

                    If paramResult = IsNotExistsInKanjoKamoku Then
                        '科目コード不在の場合、日計表にフォーカスを移して編集モードを終了する
                        Me.dgdNikkeiHyo.Focus()
                        '編集モード終了
                        Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.EndDataEdit)
                    End If

                    '最終的に日計表にフォーカスを移す
                    Me.btnBaseAffirmation.Focus()
                    Me.dgdNikkeiHyo.Focus()
                    'セルチェックを元に戻す
                    Me.isNoLeaveCell = True

                    Exit Sub

                End If

            End If

            '日計表明細を所有しているかチェック
            For Each nikkeiHyoRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow In Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai

                '科目コード入力があれば、データを所有している
                If Not nikkeiHyoRow.KamokuCode.Equals(String.Empty) Then

                    existZandakaData = True
                    Exit For
                End If
            Next

            ' With every row blank, F9 does nothing but show the guide again when the grid has
            ' focus.
            If Not existZandakaData Then

                'データを所有していない場合、F9ボタンの処理はなにもしない
                If Me.ActiveControl Is Me.dgdNikkeiHyo Then
                    '科目ガイドを表示する
                    Me.DisplayKamokuGuide()
                End If
                Exit Sub
            End If

            '日計表出力指示画面に渡すデータを作成する
            Dim outputParam As New ZaiSwNikkeiHyoOutputHolder
            ' SaveDate is the date from the last load or recount, not what is currently typed in
            ' the month and day boxes.
            outputParam.DenpyoDate = Me.nikkeiHyoData.SaveDate
            '科目コード未設定の行を除外した明細をセットする
            outputParam.NikkeiHyoOutputMeisai = Me.GetNikkeiHyoMeisaiRow

            '倉庫メニューからの起動フラグを渡す
            outputParam.IsFromZaiMenu = Me.isFromZaiMenu

            '日計表出力指示画面を表示する
            Using paramForm As New frmZaiSwNikkeiHyoOutput
                ' The output dialog is modal; the Using block disposes it once the dialog returns.
                FormController.Instance.ShowDialog(paramForm, Me, outputParam)
            End Using
            outputParam = Nothing

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：F9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面F10キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_F10KeyDown() Handles uclBaseFunction.F10KeyDown

        ' F10 validates any pending code in the grid and then moves focus to the confirm button.
        Try

            '入力中の値を確定する
            Me.Validate()

            If Me.ActiveControl Is Me.dgdNikkeiHyo Then

                '科目コードが変更されていた場合の処理を行う
                Dim paramResult As Integer = Me.DoProcKamokuCodeChanged()

                If paramResult <> IsOk Then
                    'フォーカス移動中のセルチェックを抑止する
                    Me.isNoLeaveCell = False

                    If paramResult = IsNotExistsInKanjoKamoku Then
                        '科目コード不在の場合、日計表にフォーカスを移して編集モードを終了する
                        Me.dgdNikkeiHyo.Focus()
                        '編集モード終了
                        Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.EndDataEdit)
                    End If

                    '最終的に日計表にフォーカスを移す
                    Me.btnBaseAffirmation.Focus()
                    Me.dgdNikkeiHyo.Focus()
                    'セルチェックを元に戻す
                    Me.isNoLeaveCell = True

                    Exit Sub

                End If

            End If

            '確認ボタンにフォーカスを移す
            Me.btnBaseAffirmation.Focus()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：F10KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    '''日計表作成処理画面F12キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_F12KeyDown() Handles uclBaseFunction.F12KeyDown

        Try

            ' Close raises the Closing handler, which validates the grid, saves and releases the
            ' lock.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：F12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    '''日計表作成処理画面SF2(SHIFT + F2)キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown

        ' SF2 and SF3 are enabled only while the guide is shown, as set by
        ' SetEnabledGuideFunction.
        Try

            '科目ガイドをスクロールする
            Me.guiKanjoKamoku.PageScroll(ScrollUp)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：SF2KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面SF3(SHIFT + F3)キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown

        Try

            '科目ガイドをスクロールする
            Me.guiKanjoKamoku.PageScroll(ScrollDown)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：SF3KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面SF6(SHIFT + F6)キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown

        ' SF6 and SF7 page-scroll the grid; both are also called from the form's PageDown and
        ' PageUp handling.
        Try

            '日計表一覧をスクロールする
            Me.dgdNikkeiHyo.Controller.PageScroll(ScrollUp)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：SF6KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面SF7(SHIFT + F7)キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown

        Try

            '日計表一覧をスクロールする
            Me.dgdNikkeiHyo.Controller.PageScroll(ScrollDown)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：SF7KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面SF9(SHIFT + F9)キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_SF9KeyDown() Handles uclBaseFunction.SF9KeyDown

        ' After confirmation every data row is removed, and ShowNikkeiList refills the table with
        ' 20 blank rows and redraws the grid.
        Try

            '一括削除確認メッセージを表示する
            If Not System.Windows.Forms.DialogResult.Yes = UIUtil.ShowMessage(Me.UserContext, MessageZaiConDelete, "", "", "", "", "", "") Then
                Exit Sub
            End If

            '日計表データの明細をクリアする
            Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Clear()

            '日計表一覧を表示し直す
            Me.ShowNikkeiList()


        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：SF9KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 日計表作成処理画面SF12(SHIFT + F12)キーダウン時の処理です
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown

        Try

            '倉庫システムの画面を全終了する
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：SF12KeyDown処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            CloseMe()
        End Try

    End Sub

    ''' <summary>
    ''' 再集計ボタンクリック時の処理です
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnReCalc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReCalc.Click

        ' Recount needs both a successful Validate and valid month and day input;
        ' CheckRecountCondition also stores the chosen date, period and closing flag in
        ' nikkeiHyoData.
        Try

            ' バリデーションに成功したら再計算を行う
            If Not Me.Validate() Then
                Exit Sub
            End If

            'すべての項目のチェックが済んでから再計算を行う
            If Not Me.CheckRecountCondition() Then
                Exit Sub
            End If


            '全行を対象として残高算出処理を行う
            Dim paramForm As ZaiSwNikkeiHyoBusinessLogicGW = New ZaiSwNikkeiHyoBusinessLogicGW
            ' ProcTargetRowAll (-1) makes the gateway compute every row, not a single index; the
            ' returned object replaces nikkeiHyoData.
            Me.nikkeiHyoData = paramForm.DoProcZandaka(Me.UserContext, Me.nikkeiHyoData, ProcTargetRowAll)
            paramForm = Nothing

            '日計表をクリアして表示し直す
            Me.ShowNikkeiList()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：再集計処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 確認ボタンクリック時の処理です
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click

        Try

            ' The confirm button only closes the form; checks and saving happen in the Closing
            ' handler.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：確認処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub
#End Region

#Region "部品イベント"
    ''' <summary>
    ''' 画面でのページキーダウン時の処理です
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub frmZaiSwNikkeiHyo_PageKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        Try

            ' When focus is outside the grid, PageDown (Keys.Next) goes to the SF6 handler and
            ' PageUp (Keys.Prior) goes to the SF7 handler.
            If Not Me.ActiveControl Is Me.dgdNikkeiHyo Then

                'PageDownキーの場合
                If e.KeyCode.Equals(Keys.Next) Then
                    '日計表一覧をスクロール
                    Call Me.frmZaiSwNikkeiHyo_SF6KeyDown()
                End If

                'PageUpキーの場合
                If e.KeyCode.Equals(Keys.Prior) Then
                    '日計表一覧をスクロール
                    Call Me.frmZaiSwNikkeiHyo_SF7KeyDown()
                End If

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：日計表一覧PageKeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 日計表一覧でのキーダウン時の処理です
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdNikkeiHyo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdNikkeiHyo.KeyDown

        ' Enter, Tab and the IME process key are handled here to move between rows and out of the
        ' grid, since the grid's own Enter and Tab movement is turned off on load.
        Dim guideData As System.Data.DataSet
        Dim activePosition As GSP.MPosition
        Dim rowIndex As Integer

        Try

            If e.KeyCode.Equals(Keys.Enter) Then

                'ガイドで選択されている値を取得
                guideData = Me.guiKanjoKamoku.DeleteGuide()

                ' DeleteGuide returns the guide's selection, or Nothing; when there is one, the
                ' first column of its first row is written into the active cell as the code.
                If Not guideData Is Nothing Then
                    Me.dgdNikkeiHyo.ActiveCell.Value = CType(guideData.Tables(0).Rows(0).Item(0), String)
                End If

                '現在の行を取得
                activePosition = Me.dgdNikkeiHyo.ActivePosition
                ' Only the row index matters here; every move goes to column 0 of the target row.
                rowIndex = activePosition.MRow

                'Shiftキーを押しながらのキーの場合
                If e.Shift Then

                    '選択行が一行目(インデックス=0)の場合
                    If rowIndex = 0 Then

                        '決算仕訳「含む」が選択されている場合、「含む」へ
                        If Me.optFukumu.Checked Then
                            ' Shift+Enter on row 0 leaves the grid to whichever closing-entries
                            ' option is checked, so focus goes back to the selected choice.
                            Me.optFukumu.Focus()
                            'キー入力を処理済みにする
                            e.Handled = True
                            Exit Sub
                        Else
                            '決算仕訳「含まない」が選択されている場合、「含まない」へ
                            Me.optFukumanai.Focus()
                            e.Handled = True

                            Exit Sub

                        End If

                    End If

                    '1行目でない場合、上の行へ移動
                    Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)
                    ' For example, Shift+Enter on row 5 activates row 4, column 0; the move fires
                    ' LeaveCell, which checks the code in row 5.
                    Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(rowIndex - 1, 0, 0)

                    'キー入力を処理済みにする
                    e.Handled = True

                    Exit Sub

                End If

                'Shiftが押されていない場合、選択行が最終行の場合
                If rowIndex = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1 Then

                    '確認ボタンへ移動
                    Me.btnBaseAffirmation.Focus()
                    ' Enter on the last data row goes to the confirm button, and the Leave handler
                    ' then checks the code.
                    e.Handled = True

                Else
                    '最終行でない場合、下の行へ移動
                    Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)
                    Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(rowIndex + 1, 0, 0)

                    'キー入力を処理済みにする
                    e.Handled = True

                End If
                Exit Sub

            End If

            ' Tab moves out of the grid only at the edges: Shift+Tab on row 0 goes to the recount
            ' button, Tab on the last row to the confirm button; otherwise the key is left to the
            ' grid.
            If e.KeyCode.Equals(Keys.Tab) Then

                activePosition = Me.dgdNikkeiHyo.ActivePosition
                rowIndex = activePosition.MRow

                'Shiftキーを押しながらの場合は一行目、押されていない場合は最終行で画面の項目へ移動する
                If e.Shift Then

                    If rowIndex = 0 Then

                        Me.btnReCalc.Focus()
                        'キー入力を処理済みにする
                        e.Handled = True
                        Exit Sub

                    End If
                Else

                    ' Unlike the Enter branch, a Tab inside the grid is not marked handled, so the
                    ' grid's default handling still applies.
                    If rowIndex = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1 Then
                        Me.btnBaseAffirmation.Focus()
                        'キー入力を処理済みにする
                        e.Handled = True
                    End If

                End If

            End If

            ' Keys.ProcessKey arrives while the IME is composing; in the code column, any mode
            ' other than half-width katakana or off is forced to half-width katakana.
            If e.KeyCode.Equals(Keys.ProcessKey) Then

                With Me.dgdNikkeiHyo
                    activePosition = .ActivePosition
                    If activePosition.Column = 0 Then
                        ' Both KatakanaHalf and Off are left alone, so the mode chosen in
                        ' DisplayKamokuGuide is kept.
                        If .ActiveCell.ImeMode <> System.Windows.Forms.ImeMode.KatakanaHalf AndAlso .ActiveCell.ImeMode <> System.Windows.Forms.ImeMode.Off Then
                            .ActiveCell.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
                            'キー入力を処理済みにする
                            e.Handled = True
                        End If
                    End If
                End With
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：日計表一覧KeyDownでエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' IME変換確定文字列取得時の処理です
    ''' ガイド表示中の場合、確定した読みで科目ガイドを検索する
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString

        ' While the guide is open, the reading confirmed by the IME is used as a guide search key
        ' and the cell text is cleared, so the kana does not remain in the code cell.
        If Me.guiKanjoKamoku.IsShowGuide Then
            dgdNikkeiHyo.ActiveCell.Text = String.Empty
            Me.guiKanjoKamoku.SearchGuide(e.ReadString)
        End If
    End Sub

    ''' <summary>
    ''' 日計表一覧Enterイベントです
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdNikkeiHyo_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdNikkeiHyo.Enter

        ' Entering the grid turns on row highlighting and F6 to F8, and opens the guide at the
        ' current cell.
        Try

            '選択行のハイライト表示を行う
            Me.dgdNikkeiHyo.KeepHighlighted = True

            '日計表入力モードのF6,F7,F8を有効にする
            Me.SetEnabledNikkeiHyoFunction(True)

            '科目ガイドの表示処理を行う
            Me.DisplayKamokuGuide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：日計表Enter処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 日計表一覧Leaveイベントです
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdNikkeiHyo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdNikkeiHyo.Leave

        ' Leaving the grid turns off F6 to F8 first, then checks the pending code unless the check
        ' is suppressed.
        Dim paramCheckReslt As Integer

        Try

            '日計表入力モードのF6,F7,F8を無効にする
            Me.SetEnabledNikkeiHyoFunction(False)

            ' isNoLeaveCell is False while the code itself moves focus, which keeps this check
            ' from running again during those moves.
            If isNoLeaveCell Then

                ' 科目コードのチェックを行う
                paramCheckReslt = Me.DoProcKamokuCodeChanged()
                If paramCheckReslt <> IsOk Then
                    'チェックNGの場合、日計表にフォーカスを戻す
                    Me.isNoLeaveCell = False

                    ' After a failed check the grid takes focus back, so the user cannot leave it
                    ' with an unknown or duplicate code.
                    Me.dgdNikkeiHyo.Focus()
                    If paramCheckReslt = IsNotExistsInKanjoKamoku Then
                        '編集モード終了
                        Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.EndDataEdit)
                    End If

                    ' The focus bounce through the confirm button makes the grid re-enter, so its
                    ' Enter handler turns F6 to F8 back on and shows the guide.
                    Me.btnBaseAffirmation.Focus()
                    Me.dgdNikkeiHyo.Focus()
                    Me.isNoLeaveCell = True

                    Exit Sub
                End If
            End If

            'チェックOKの場合、ガイドを閉じる
            If Me.guiKanjoKamoku.IsShowGuide Then
                Me.guiKanjoKamoku.DeleteGuide()
            End If

            '選択行のハイライト解除を行う
            Me.dgdNikkeiHyo.KeepHighlighted = False

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：日計表Leave処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 日計表一覧EnteredCellイベントです
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdNikkeiHyo_EnteredCell(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdNikkeiHyo.EnteredCell

        Try

            '科目ガイドの表示処理を行う
            Me.DisplayKamokuGuide()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：日計表EnteredCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 日計表一覧LeaveCellイベントです
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdNikkeiHyo_LeaveCell(ByVal sender As System.Object, ByVal e As GSP.MLeaveCellEventArgs) Handles dgdNikkeiHyo.LeaveCell

        ' Runs before the active cell changes; a failed code check cancels the move so the cell
        ' keeps focus.
        Dim paramCheckReslt As Integer
        Try

            If isNoLeaveCell Then

                ' 科目コードのチェックを行う
                paramCheckReslt = Me.DoProcKamokuCodeChanged()
                If paramCheckReslt <> IsOk Then

                    'チェックNGの場合、セル移動を取り消す
                    e.Cancel = True
                    ' Suppresses the checks that the focus bounce below would otherwise trigger in
                    ' Leave and LeaveCell.
                    Me.isNoLeaveCell = False

                    If paramCheckReslt = IsNotExistsInKanjoKamoku Then
                        '編集モード終了
                        Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.EndDataEdit)
                    End If

                    Me.btnBaseAffirmation.Focus()
                    Me.dgdNikkeiHyo.Focus()
                    Me.isNoLeaveCell = True

                    ' The guide is reopened if the failed check left it closed, so the user can
                    ' pick a valid code straight away.
                    If Not Me.guiKanjoKamoku.IsShowGuide Then
                        '科目ガイドの表示処理を行う
                        Me.guiKanjoKamoku.DisplayGuide()
                        Me.SetEnabledGuideFunction(True)
                    End If


                    Exit Sub
                End If
            End If

            'チェックOKの場合、ガイドを閉じる
            If Me.guiKanjoKamoku.IsShowGuide Then
                Me.guiKanjoKamoku.DeleteGuide()
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：日計表LeaveCell処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

    ''' <summary>
    ''' 日計表一覧マウスホイールイベントです
    ''' </summary>
    ''' <param name="sender">イベント発生元のオブジェクト</param>
    ''' <param name="e">イベント引数</param>
    ''' <remarks></remarks>
    Private Sub dgdNikkeiHyo_MouseWheel(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdNikkeiHyo.MouseWheel

        ' Each wheel event scrolls the grid by one row; a negative Delta scrolls toward later rows
        ' and a positive Delta toward row 0.
        Try
            'マウスホイールを手前に回した時は負
            If e.Delta < 0 Then
                '現在の画面上の最上行が全体の最終行と一致している場合、スクロール処理を行わない
                If Me.dgdNikkeiHyo.TopLeft.MRow.Equals(dgdNikkeiHyo.MaxMRows - 1) Then
                    Exit Sub
                End If
                ' Scrolling stops once the top visible row is the last row; for example, with
                ' MaxMRows 20, TopLeft never goes past row 19.
                Me.dgdNikkeiHyo.TopLeft = New GSP.MPosition(Me.dgdNikkeiHyo.TopLeft.MRow + 1, 0, 0)

            Else
                '現在の画面上の最上行が0と一致している場合、スクロール処理を行わない
                If Me.dgdNikkeiHyo.TopLeft.MRow.Equals(0) Then
                    Exit Sub
                End If
                Me.dgdNikkeiHyo.TopLeft = New GSP.MPosition(Me.dgdNikkeiHyo.TopLeft.MRow - 1, 0, 0)

            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' <summary>
    ''' 科目ガイド終了時の処理です
    ''' </summary>
    ''' <param name="selectData">ガイドデータセット</param>
    ''' <param name="isOKClose">OK終了か否か</param>
    ''' <remarks></remarks>
    Private Sub guiKanjoKamoku_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKanjoKamoku.GuideClose

        ' Runs when the guide closes; only an OK close writes the chosen code, but SF2 and SF3 are
        ' turned off in every case.
        Dim intRow As Integer

        Try

            If isOKClose Then
                '科目コードをセット
                Me.dgdNikkeiHyo.ActiveCell.Value = CType(selectData.Tables(0).Rows(0).Item(0), String)

                '現在の行を取得
                intRow = Me.dgdNikkeiHyo.ActivePosition.MRow

                ' On the last row, focus goes to the confirm button; otherwise ExitOnDown ends
                ' editing and moves down, which fires LeaveCell and checks the code.
                If intRow = Me.dgdNikkeiHyo.MaxMRows - 1 Then

                    '最終行の場合、確認ボタンへ移動
                    Me.btnBaseAffirmation.Focus()

                Else
                    '科目コードが入力された場合、下の行にカーソルを移す
                    Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.ExitOnDown)

                End If

            End If

            ' Turned off even on a cancelled close, because the guide is no longer shown.
            Me.SetEnabledGuideFunction(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("日計表作成画面：科目ガイド終了処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

    End Sub

#End Region

#Region "プライベートメソッド"
    ''' <summary>
    ''' ガイド連動ファンクションボタンの使用可否を設定します
    ''' </summary>
    ''' <param name="isEnabled">使用可能状態か否か</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledGuideFunction(ByVal isEnabled As Boolean)

        ' Enabling sets the SF2 and SF3 labels, and disabling clears them, so a disabled key shows
        ' no caption.
        If (isEnabled) Then
            '使用可能状態の場合

            'SF2ボタンキー文字設定
            Me.uclBaseFunction.SF2KeyText = "案内前進"
            'SF3ボタンキー文字設定
            Me.uclBaseFunction.SF3KeyText = "案内後退"
        Else
            '使用不可状態の場合

            'SF2ボタンキー文字設定を初期化
            Me.uclBaseFunction.SF2KeyText = String.Empty
            'SF3ボタンキー文字設定を初期化
            Me.uclBaseFunction.SF3KeyText = String.Empty

        End If

        'SF2ボタン使用可否設定
        Me.uclBaseFunction.SF2Enabled = isEnabled
        'SF3ボタン使用可否設定
        Me.uclBaseFunction.SF3Enabled = isEnabled

    End Sub


    ''' <summary>
    ''' F9ボタンの使用可否を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledF9Function()

        ' F9 is enabled only when at least one row has a code, which is the same test the F9
        ' handler makes before opening the output dialog.
        Dim existZandakaData As Boolean = False

        '日計表明細を所有しているかチェック
        For Each C_ZaiNikkeihyoOutputMeisai As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow In Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai

            '科目コード入力があれば、データを所有している
            If Not C_ZaiNikkeihyoOutputMeisai.KamokuCode.Equals(String.Empty) Then

                existZandakaData = True
                Exit For
            End If
        Next

        ' 科目データがある場合にボタン文字をセットする
        If existZandakaData Then

            Me.uclBaseFunction.F9KeyText = "出力指示"
        Else
            'データがない場合、ボタン文字列を消去する

            Me.uclBaseFunction.F9KeyText = String.Empty

        End If

        'データの有無に応じてF9(出力指示)の使用可否を設定
        Me.uclBaseFunction.F9Enabled = existZandakaData

    End Sub


    ''' <summary>
    ''' 日計表入力モードのF6,F7,F8の使用可否を設定します
    ''' </summary>
    ''' <param name="isEnabled">使用可能状態か否か</param>
    ''' <remarks></remarks>
    Private Sub SetEnabledNikkeiHyoFunction(ByVal isEnabled As Boolean)

        ' F6 to F8 act on grid rows, so they are enabled on the grid's Enter and disabled on its
        ' Leave.
        If (isEnabled) Then
            '使用可能状態の場合

            'F6ボタンキー文字設定
            Me.uclBaseFunction.F6KeyText = "行追加"
            'F7ボタンキー文字設定
            Me.uclBaseFunction.F7KeyText = "行挿入"
            'F8ボタンキー文字設定
            Me.uclBaseFunction.F8KeyText = "行削除"
        Else
            '使用不可状態の場合

            'F6ボタンキー文字設定を初期化
            Me.uclBaseFunction.F6KeyText = String.Empty
            'F7ボタンキー文字設定を初期化
            Me.uclBaseFunction.F7KeyText = String.Empty
            'F8ボタンキー文字設定を初期化
            Me.uclBaseFunction.F8KeyText = String.Empty

        End If

        'F6ボタン使用可否設定
        Me.uclBaseFunction.F6Enabled = isEnabled
        'F7ボタン使用可否設定
        Me.uclBaseFunction.F7Enabled = isEnabled
        'F8ボタン使用可否設定
        Me.uclBaseFunction.F8Enabled = isEnabled

    End Sub

    ''' <summary>
    ''' SF12ボタンの使用可否を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetEnabledSF12Function()

        '使用可否をメニューから呼ばれたかをベースに設定する
        Dim paramBool As Boolean = Me.isFromZaiMenu

        ' SF12 closes all screens, and it is offered only when the screen was opened from the
        ' menu.
        If paramBool Then

            'SF12ボタンキー文字設定
            Me.uclBaseFunction.SF12KeyText = "全終了"

        Else

            'SF12ボタンキー文字設定を初期化
            Me.uclBaseFunction.SF12KeyText = String.Empty

        End If

        ' The SF12 caption and enabled state are set once on load, from isFromZaiMenu.
        Me.uclBaseFunction.SF12Enabled = paramBool

    End Sub

    ''' <summary>
    ''' 科目コードの変更があった場合の処理を行います
    ''' </summary>
    ''' <returns>科目コード入力チェック結果</returns>
    ''' <remarks>日計表グリッドの科目コードのLeave時、ファンクションキーが押された時に行う</remarks>
    Private Function DoProcKamokuCodeChanged() As Integer

        ' Reads the code typed in the active row and either blanks that row or validates it and
        ' recomputes that row's balances; the result is IsOk or one of the CheckKamokuCode failure
        ' codes.
        Dim intIndex As Integer
        Dim inputCode As String

        'インデックス値を取得
        intIndex = Me.dgdNikkeiHyo.ActivePosition.MRow
        ' The grid cell is read, not the data row, so text still being edited is what gets
        ' checked; surrounding spaces are trimmed.
        inputCode = Me.dgdNikkeiHyo(intIndex, 0, 0).Text.Trim

        ' An empty code always succeeds: the row's ID, code, name and amounts are reset, so
        ' clearing a cell removes that account from the table.
        If inputCode.Equals(String.Empty) Then
            '科目コード未入力の場合、明細行を初期化する
            Me.SetNikkeiHyoMeisaiRow(intIndex)

            '再描画を止めて行を表示し直す
            Me.dgdNikkeiHyo.Redraw = False
            Me.ShowNikkeiRow(intIndex)
            Me.dgdNikkeiHyo.Redraw = True

        Else
            ' The code is compared as an integer, so CheckKamokuCode treats "012" and "12" as the
            ' same account.
            Dim paramReslt As Integer = CheckKamokuCode(intIndex, CInt(inputCode))
            If paramReslt <> IsOk Then
                Return paramReslt
            End If

            '残高算出処理を行う
            Dim paramForm As ZaiSwNikkeiHyoBusinessLogicGW = New ZaiSwNikkeiHyoBusinessLogicGW
            ' Only the active row's index is passed, so just that row's balances are computed; the
            ' returned object replaces nikkeiHyoData.
            nikkeiHyoData = paramForm.DoProcZandaka(Me.UserContext, Me.nikkeiHyoData, intIndex)
            paramForm = Nothing

            Me.dgdNikkeiHyo.Redraw = False
            'シートグリッドに行の内容を設定する
            Me.ShowNikkeiRow(intIndex)
            Me.dgdNikkeiHyo.Redraw = True
        End If
        Return IsOk
    End Function

    ''' <summary>
    ''' 日計表一覧を表示します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowNikkeiList()

        ' Pads the data to at least 20 rows, clears the grid, sets the row count to the data count
        ' and writes every row, then updates F9.
        Dim paramForm As DecimalUtil = New DecimalUtil

        Dim dataIndex As Integer

        'データ部に最低行分の空行追加
        Me.SetNikkeiHyoMeisaiBlankRow()

        '科目明細データのインデックス
        dataIndex = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1

        'データの表示更新開始処理
        Me.dgdNikkeiHyo.Redraw = False
        ' The grid is cleared and resized before any row is written, so no rows from an earlier,
        ' longer list remain.
        Me.dgdNikkeiHyo.Controller.ClearData()

        ' MaxMRows equals the data row count, which keeps each grid row index equal to its data
        ' index.
        Me.dgdNikkeiHyo.MaxMRows = dataIndex + 1

        'シートグリッドに行の内容を設定する
        Dim intI As Integer
        Dim resultRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow
        For intI = 0 To dataIndex

            '1行分の明細の取得
            resultRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(intI)


            ' Rows without a code show all six cells empty instead of zero amounts.
            If resultRow.KamokuCode.Equals(String.Empty) Then
                '科目コード未設定の行は空欄を表示する

                '科目コード
                Me.dgdNikkeiHyo.Item(intI, ColumNoKamokuCode, 0).Value = Nothing

                '科目名
                Me.dgdNikkeiHyo.Item(intI, ColumNoKamokuName, 0).Value = Nothing

                '前日残高
                Me.dgdNikkeiHyo.Item(intI, ColumNoZenjitsuZandaka, 0).Value = Nothing

                '借方額
                Me.dgdNikkeiHyo.Item(intI, ColumNoKarikataGaku, 0).Value = Nothing

                '貸方額
                Me.dgdNikkeiHyo.Item(intI, ColumNoKashikataGaku, 0).Value = Nothing

                '残高
                Me.dgdNikkeiHyo.Item(intI, ColumNoZandaka, 0).Value = Nothing
            Else

                '科目コード
                Me.dgdNikkeiHyo.Item(intI, ColumNoKamokuCode, 0).Value = resultRow.KamokuCode

                '科目名
                Me.dgdNikkeiHyo.Item(intI, ColumNoKamokuName, 0).Value = resultRow.KamokuName

                '前日残高
                Me.dgdNikkeiHyo.Item(intI, ColumNoZenjitsuZandaka, 0).Value = _
                    DecimalUtil.CutDecimal(resultRow.ZenjitsuZandaka, _
                    ZandakaMax, ZandakaMin)

                '借方額
                Me.dgdNikkeiHyo.Item(intI, ColumNoKarikataGaku, 0).Value = _
                DecimalUtil.CutDecimal(resultRow.KariKingaku, KingakuMax, KingakuMin)

                '貸方額
                Me.dgdNikkeiHyo.Item(intI, ColumNoKashikataGaku, 0).Value = _
                DecimalUtil.CutDecimal(resultRow.KashiKingaku, KingakuMax, KingakuMin)

                '残高
                Me.dgdNikkeiHyo.Item(intI, ColumNoZandaka, 0).Value = _
                DecimalUtil.CutDecimal(resultRow.TojitsuZandaka, _
                ZandakaMax, ZandakaMin)

            End If

        Next

        'セルを初期化する
        If Me.ActiveControl Is Me.dgdNikkeiHyo Then
            '日計表にフォーカスがある場合、一度フォーカスを外してから戻す
            Me.btnBaseAffirmation.Focus()
            ' When the grid has focus, InitCell runs while focus is away on the confirm button,
            ' and the grid is then refocused.
            Me.dgdNikkeiHyo.Controller.InitCell()
            Me.dgdNikkeiHyo.Focus()
        Else
            Me.dgdNikkeiHyo.Controller.InitCell()
        End If


        'データの表示更新再開処理
        Me.dgdNikkeiHyo.Redraw = True
        ' StartInput puts the grid back into input mode after the redraw.
        Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)

        'F9(出力指示)ボタンの制御を行う
        Me.SetEnabledF9Function()

        paramForm = Nothing

    End Sub

    ''' <summary>
    ''' 日計表一覧の単一行に対する表示を行います
    ''' </summary>
    ''' <param name="index">描画するデータレコードのインデックス</param>
    ''' <remarks></remarks>
    Private Sub ShowNikkeiRow(ByVal index As Integer)

        ' Redraws a single grid row from the data row at the same index and updates F9, since the
        ' row may have gained or lost its code.
        Dim paramForm As DecimalUtil = New DecimalUtil

        '1行分の明細の取得
        Dim resultRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(index)

        ' Same layout as ShowNikkeiList: blank rows show empty cells; amounts are passed with the
        ' display bounds, ZandakaMax/ZandakaMin for the two balances and KingakuMax/KingakuMin for
        ' debit and credit.
        If resultRow.KamokuCode.Equals(String.Empty) Then
            '科目コード未設定の行は空欄を表示する

            '科目コード
            Me.dgdNikkeiHyo.Item(index, ColumNoKamokuCode, 0).Value = Nothing

            '科目名
            Me.dgdNikkeiHyo.Item(index, ColumNoKamokuName, 0).Value = Nothing

            '前日残高
            Me.dgdNikkeiHyo.Item(index, ColumNoZenjitsuZandaka, 0).Value = Nothing

            '借方額
            Me.dgdNikkeiHyo.Item(index, ColumNoKarikataGaku, 0).Value = Nothing

            '貸方額
            Me.dgdNikkeiHyo.Item(index, ColumNoKashikataGaku, 0).Value = Nothing

            '残高
            Me.dgdNikkeiHyo.Item(index, ColumNoZandaka, 0).Value = Nothing
        Else

            '科目コード
            Me.dgdNikkeiHyo.Item(index, ColumNoKamokuCode, 0).Value = resultRow.KamokuCode

            '科目名
            Me.dgdNikkeiHyo.Item(index, ColumNoKamokuName, 0).Value = resultRow.KamokuName

            '前日残高
            Me.dgdNikkeiHyo.Item(index, ColumNoZenjitsuZandaka, 0).Value = _
            DecimalUtil.CutDecimal(resultRow.ZenjitsuZandaka, _
           ZandakaMax, ZandakaMin)

            '借方額
            Me.dgdNikkeiHyo.Item(index, ColumNoKarikataGaku, 0).Value = _
            DecimalUtil.CutDecimal(resultRow.KariKingaku, KingakuMax, KingakuMin)

            '貸方額
            Me.dgdNikkeiHyo.Item(index, ColumNoKashikataGaku, 0).Value = _
            DecimalUtil.CutDecimal(resultRow.KashiKingaku, KingakuMax, KingakuMin)

            '残高
            Me.dgdNikkeiHyo.Item(index, ColumNoZandaka, 0).Value = _
            DecimalUtil.CutDecimal(resultRow.TojitsuZandaka, _
            ZandakaMax, ZandakaMin)

        End If

        'F9(出力指示)ボタンの制御を行う
        Me.SetEnabledF9Function()

        paramForm = Nothing

    End Sub

    ''' <summary>
    ''' 科目コードの入力チェックを行います
    ''' </summary>
    ''' <param name="dataIndex">チェック対象データのインデックス</param>
    ''' <param name="inputKamokuCode">画面入力された科目コード</param>
    ''' <returns>チェック結果を表す値</returns>
    ''' <remarks></remarks>
    Private Function CheckKamokuCode(ByVal dataIndex As Integer, ByVal inputKamokuCode As Integer) As Integer

        ' Returns IsNotExistsInKanjoKamoku when the code is not in the account master,
        ' IsExistsInNikkeiHyo when another row already has it, and otherwise writes the master's
        ' data into the row and returns IsOk.
        Dim existsInKanjoKamoku As Boolean = False
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

        ' A linear search of the account master held in nikkeiHyoData, matching on the numeric
        ' code.
        For Each kamokuRow In Me.nikkeiHyoData.KanjoKamokuData.M_ZaiKanjoKamoku

            '勘定科目マスタに登録されている科目コードと一致した場合
            If kamokuRow.KamokuCode = inputKamokuCode Then
                existsInKanjoKamoku = True
                ' Exit For leaves kamokuRow on the matching master row, and that row supplies the
                ' ID, code text and name written into the row at the end.
                Exit For
            End If
        Next

        ' The active cell is marked as an error only while the message is shown, and the mark is
        ' cleared afterwards.
        If Not existsInKanjoKamoku Then
            '存在しない科目コードが入力されていた場合、エラーメッセージ
            Me.dgdNikkeiHyo.Controller.SetCellError(Me.dgdNikkeiHyo.ActivePosition)
            UIUtil.ShowMessage(Me.UserContext, MessageZaiErrKamokuCode, "", "", "", "", "", "")
            Me.dgdNikkeiHyo.Controller.ClearCellError(Me.dgdNikkeiHyo.ActivePosition)
            Return IsNotExistsInKanjoKamoku

        End If

        '入力された科目コードが既存の科目コードと重複しているかのフラグ
        Dim existsInNikkeiHyo As Boolean = False

        '日計表にすでに同じ科目コードが入力されていないかを判断する
        Dim intI As Integer
        ' The row being checked is skipped, so re-entering a row's own code is not reported as a
        ' duplicate.
        For intI = 0 To Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1

            'チェック対象の行自身は除外する
            If dataIndex <> intI Then

                Dim resultRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(intI)

                Dim intKamokuCode As Integer

                '科目コードが設定されていない行は除外
                If Not resultRow.KamokuCode.Equals(String.Empty) Then
                    ' Stored codes are converted to integers too; for example, a typed "0012" and
                    ' a stored "12" both give 12 and count as a duplicate.
                    intKamokuCode = CInt(resultRow.KamokuCode)

                    '入力された科目コードと一致した場合
                    If intKamokuCode = inputKamokuCode Then
                        existsInNikkeiHyo = True
                        Exit For
                    End If

                End If

            End If

        Next

        If existsInNikkeiHyo Then
            '科目コードが既に入力されていた場合、重複コードとしてエラーメッセージ
            Me.dgdNikkeiHyo.Controller.SetCellError(Me.dgdNikkeiHyo.ActivePosition)
            UIUtil.ShowMessage(Me.UserContext, MessageZaiErrDuplicationKanjoCode, "", "", "", "", "", "")
            Me.dgdNikkeiHyo.Controller.ClearCellError(Me.dgdNikkeiHyo.ActivePosition)
            Return IsExistsInNikkeiHyo

        End If

        '入力された科目の情報を明細行にセットする
        Me.SetNikkeiHyoMeisaiRow(dataIndex, kamokuRow.KamokuNaibuID, kamokuRow.KamokuCodeChar, kamokuRow.HyojiName)

        ' By this point the row holds the master's code text and name, with all amounts zeroed,
        ' until the caller computes its balances.
        Return IsOk

    End Function

    ''' <summary>
    ''' 日計表算出に使用する入力データに不備がないことのチェックを行い、
    ''' 保存用データへの値の格納を行います
    ''' </summary>
    ''' <returns>True:不備がない / False:不備があり再集計を行えない</returns>
    ''' <remarks></remarks>
    Private Function CheckRecountCondition() As Boolean

        'エラー表示をクリアする
        txtTsuki.ClearError()
        ' Errors from an earlier attempt are cleared first, so only the current problem is marked.
        txtDay.ClearError()

        '月の取得
        Dim stTsuki As String = txtTsuki.Text
        '日の取得
        Dim stDay As String = txtDay.Text

        '月に値がない場合、エラー
        If stTsuki.Equals(String.Empty) Then
            ' An empty month or day stops the recount, with the date message and focus on the
            ' empty box.
            txtTsuki.SetError()
            UIUtil.ShowMessage(Me.UserContext, MessageZaiErrDate, "", "", "", "", "", "")
            txtTsuki.Focus()

            Return False

        End If

        '日に値がない場合、エラー
        If stDay.Equals(String.Empty) Then
            txtDay.SetError()
            UIUtil.ShowMessage(Me.UserContext, MessageZaiErrDate, "", "", "", "", "", "")
            txtDay.Focus()

            Return False
        End If

        ' The option buttons choose which period the month and day belong to: KiKbnToki when
        ' optToki is checked, otherwise KiKbnYokuki.
        Dim soushinKiKbn As Integer

        '当期が選択されている場合
        If optToki.Checked Then

            soushinKiKbn = KiKbnToki

        Else

            '翌期が選択されている場合
            soushinKiKbn = KiKbnYokuki

        End If

        Dim intTsukiKaishi As Integer

        '仕訳入力開始月を取得
        intTsukiKaishi = nikkeiHyoData.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

        ' The period, the month, the day and the entry start month from the first basic-info row
        ' are turned into a full date by the gateway.
        Dim tsukisuCalc As Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW = _
        New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW()
        Dim resultDay As DateTime = _
        tsukisuCalc.ConvertGappiToNengetsuDBLess(Me.UserContext, soushinKiKbn, CInt(stTsuki), CInt(stDay), intTsukiKaishi)

        '日付が有効でない場合、エラーメッセージ
        If resultDay = Date.MinValue OrElse resultDay = Date.Parse("1900/01/01") Then
            ' A result of Date.MinValue or 1900/01/01 is treated as an invalid date; the error is
            ' always marked on the month box.
            txtTsuki.SetError()
            UIUtil.ShowMessage(Me.UserContext, MessageZaiErrDate, "", "", "", "", "", "")
            txtTsuki.Focus()

            Return False

        End If

        '仕訳入力開始月との前後の入力チェックを行う
        If Not tsukisuCalc.HasShiwakeGappiInputCheckDBLess(Me.UserContext, soushinKiKbn, CInt(stTsuki), CInt(stDay), intTsukiKaishi) Then
            ' Even a valid date is rejected if the gateway's range check against the entry start
            ' month fails.
            txtTsuki.SetError()
            UIUtil.ShowMessage(Me.UserContext, MessageZaiErrTsukiHanni, "", "", "", "", "", "")
            txtTsuki.Focus()

            Return False
        End If
        tsukisuCalc = Nothing

        '保存用データへの格納
        nikkeiHyoData.SaveDate = resultDay
        ' Values are stored only after every check passes, so a failed recount leaves the previous
        ' SaveDate, period and flags unchanged.
        nikkeiHyoData.SaveKiKbn = soushinKiKbn
        ' SaveTsuki is taken again from the month box text, the same text that was passed to the
        ' gateway above.
        nikkeiHyoData.SaveTsuki = CInt(txtTsuki.Text)

        '決算仕訳を含む場合、決算ありモード
        If Me.optFukumu.Checked Then

            Me.nikkeiHyoData.SaveKessanKbn = KessanKbnAri

        Else
            Me.nikkeiHyoData.SaveKessanKbn = KessanKbnNashi
        End If

        Return True

    End Function

    ''' <summary>
    ''' 行挿入に対応する，明細部の行をずらす処理を行う
    ''' </summary>
    ''' <param name="insertIndex">挿入位置のインデックス</param>
    ''' <remarks>テーブルの順序をずらすために新しいテーブルを作成する</remarks>
    Private Sub InsertMeisaiData(ByVal insertIndex As Integer)

        ' Rebuilds the detail table with a blank row placed before insertIndex, and then replaces
        ' the table in nikkeiHyoData with the new one.
        Dim intI As Integer

        '現在の最終行のインデックスを取得
        Dim paramCount As Integer

        paramCount = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1

        '新しいデータクラスのインスタンスを生成
        Dim newNikkeiHyoData As New CZaiNikkeihyoOutputMeisaiData

        ' Each old row is copied in order; when the loop reaches insertIndex, the new row is added
        ' first, so the old row at that index moves down by one.
        For intI = 0 To paramCount

            Dim resultRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(intI)

            If intI = insertIndex Then
                '挿入位置に新しい行を追加
                Dim newRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow = _
                newNikkeiHyoData.C_ZaiNikkeihyoOutputMeisai.NewC_ZaiNikkeihyoOutputMeisaiRow()
                '新しい行をデータテーブルに追加
                newNikkeiHyoData.C_ZaiNikkeihyoOutputMeisai.AddC_ZaiNikkeihyoOutputMeisaiRow(newRow)

            End If

            ' ImportRow copies the row's values and row state into the new table, so the original
            ' rows are not moved out of the old table.
            Dim inputRow As DataRow = DirectCast(resultRow, DataRow)
            newNikkeiHyoData.C_ZaiNikkeihyoOutputMeisai.ImportRow(inputRow)

        Next

        '新しいデータクラスに差し替える
        Me.nikkeiHyoData.NikkeihyoOutputMeisaiData = newNikkeiHyoData

        '挿入前が最低行数だった場合、最終行を削除する
        If paramCount + 1 = MinRowCount Then
            ' Keeps the 20-row minimum from growing when the last row is blank; for example, 20
            ' rows with an insert at 5 become 21, and the old row 19, now at index 20, is deleted
            ' if it has no code.
            Dim resultRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(paramCount + 1)

            '科目コードが未設定の場合、テーブルから該当行を削除する
            If resultRow.KamokuCode.Equals(String.Empty) Then
                ' Delete followed by AcceptChanges removes the row from the table, so Count drops
                ' back to 20.
                resultRow.Delete()

                Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.AcceptChanges()
            End If

        End If


    End Sub

    ''' <summary>
    ''' 日計表明細行情報をセットします
    ''' </summary>
    ''' <param name="dataIndex">データインデックス</param>
    ''' <param name="kamokuNaibuId">科目内部ID</param>
    ''' <param name="kamokuCode">科目コード</param>
    ''' <param name="kamokuName">科目名</param>
    ''' <remarks></remarks>
    Private Sub SetNikkeiHyoMeisaiRow(ByVal dataIndex As Integer, Optional ByVal kamokuNaibuId As Integer = 0, Optional ByVal kamokuCode As String = "", Optional ByVal kamokuName As String = "")

        ' Writes account data into the row at dataIndex; when dataIndex equals Count, a row is
        ' appended first, and when it is larger than Count, nothing is done.
        Dim intCount As Integer

        '現在の明細行数を取得
        intCount = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count

        Dim meisaiRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow
        ' For example, with 20 rows a dataIndex of 20 appends row 20, a dataIndex of 5 overwrites
        ' row 5, and a dataIndex of 21 is ignored.
        If intCount = dataIndex Then
            '行追加 レコード数がインデックスと一致

            '新しい行をデータテーブルに追加
            meisaiRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.NewC_ZaiNikkeihyoOutputMeisaiRow
            Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.AddC_ZaiNikkeihyoOutputMeisaiRow(meisaiRow)

        ElseIf intCount < dataIndex Then
            '行追加不可能 レコード数がインデックスより小さい
            Exit Sub
        End If

        ' An empty kamokuCode clears the ID and name as well, whatever was passed for them.
        meisaiRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(dataIndex)

        'データ行に入力された科目情報を格納する
        If kamokuCode.Equals(String.Empty) Then
            '科目コード未入力の場合、初期化する

            meisaiRow.KamokuNaibuID = 0
            meisaiRow.KamokuCode = String.Empty
            meisaiRow.KamokuName = String.Empty

        Else
            meisaiRow.KamokuNaibuID = kamokuNaibuId
            meisaiRow.KamokuCode = kamokuCode
            meisaiRow.KamokuName = kamokuName

        End If

        ' Amounts are always zeroed; the balances for a new code come only from the later
        ' DoProcZandaka call.
        meisaiRow.ZenjitsuZandaka = 0
        meisaiRow.KariKingaku = 0
        meisaiRow.KashiKingaku = 0
        meisaiRow.TojitsuZandaka = 0

        '変更を確定
        Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.AcceptChanges()

    End Sub

    ''' <summary>
    ''' 選択行に対応する明細行を削除する
    ''' </summary>
    ''' <param name="selRange">削除するレンジ</param>
    ''' <remarks></remarks>
    Private Sub DeleteSelectedMeisaiData(ByVal selRange() As GSP.MRange)
        'データの表示更新開始処理
        Me.dgdNikkeiHyo.Redraw = False

        ' Counts the rows covered by all selection ranges; for example, ranges 3 to 4 and 8 to 8
        ' give 2 + 1 = 3.
        Dim totalRowCount As Integer
        For intI As Integer = 0 To selRange.Length - 1
            totalRowCount += selRange(intI).BottomRightPosition.MRow - selRange(intI).TopLeftPosition.MRow + 1
        Next

        ' The array is sized to that total, and the loop below fills it with every selected row
        ' index.
        Dim selectedRows(totalRowCount - 1) As Integer

        Dim cnt As Integer = 0
        For intI As Integer = 0 To selRange.Length - 1
            Dim fromRow As Integer = selRange(intI).TopLeftPosition.MRow
            Dim toRow As Integer = selRange(intI).BottomRightPosition.MRow
            For j As Integer = fromRow To toRow
                selectedRows(cnt) = j
                cnt = cnt + 1
            Next
        Next

        '行番号の降順でソートする
        Dim temp As Integer
        ' The indexes are sorted from largest to smallest, so deleting a lower row never shifts
        ' the index of a row still to be deleted; for example, [3, 4, 8] becomes [8, 4, 3].
        For i As Integer = 0 To totalRowCount - 2
            For j As Integer = i + 1 To totalRowCount - 1
                If selectedRows(i) < selectedRows(j) Then
                    temp = selectedRows(i)
                    selectedRows(i) = selectedRows(j)
                    selectedRows(j) = temp
                End If
            Next
        Next

        ' Each row is removed from both the data table and the grid at the same index, which keeps
        ' them aligned.
        For i As Integer = 0 To selectedRows.Length - 1
            ' データテーブルから削除する
            Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Item(selectedRows(i)).Delete()
            ' シートグリッドから削除する
            Me.dgdNikkeiHyo.Controller.DeleteLine(selectedRows(i))
        Next

        ' 変更を確定
        Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.AcceptChanges()

        ' 明細が最低行数未満の場合の処理
        If Me.dgdNikkeiHyo.MaxMRows < MinRowCount Then

            'データ部に最低行分数の空行追加
            Me.SetNikkeiHyoMeisaiBlankRow()

            ' 追加された行を表示する
            Dim intI As Integer

            ' Rows from the old MaxMRows up to index 19 are the blank rows just added, and only
            ' they are redrawn.
            intI = Me.dgdNikkeiHyo.MaxMRows
            Me.dgdNikkeiHyo.MaxMRows = MinRowCount

            ' The loop runs to index 19, the last index of a 20-row grid, matching MinRowCount.
            For intI = intI To 19
                Me.ShowNikkeiRow(intI)
            Next

            'セルを初期化する
            Me.btnBaseAffirmation.Focus()
            Me.dgdNikkeiHyo.Controller.InitCell()
            Me.dgdNikkeiHyo.Focus()
        End If

        Me.dgdNikkeiHyo.KeyAction(GSP.MKeyAction.StartInput)

        ' After the descending sort, the last element is the smallest deleted index; for example,
        ' after deleting rows 20 and 21 from 22 rows, MaxMRows is 20, equal to 20, so row 19
        ' becomes active.
        Dim lastRowIndex As Integer = selectedRows.Length - 1
        '削除した最上位の行の位置をアクティブにする
        '最終行を超える場合は1つ上の行をアクティブにする
        If Me.dgdNikkeiHyo.MaxMRows.Equals(selectedRows(lastRowIndex)) Then
            Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(selectedRows(lastRowIndex) - 1, 0, 0)
        Else
            Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(selectedRows(lastRowIndex), 0, 0)
        End If

        ' データの表示更新再開処理
        Me.dgdNikkeiHyo.Redraw = True
    End Sub

    ''' <summary>
    ''' 日計表明細にブランク行をセットします
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNikkeiHyoMeisaiBlankRow()

        ' Appends blank rows until the table has 20 rows; for example, 13 rows gain indices 13 to
        ' 19, and a table of 20 or more rows gets none.
        Dim intCount As Integer
        Dim blankRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow

        ' 最低行数に満たない行数を追加
        intCount = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count
        Dim intI As Integer
        ' The upper bound 19 is the last index of a 20-row table, the same as MinRowCount.
        For intI = intCount To 19

            '新しい行をデータテーブルに追加
            blankRow = Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.NewC_ZaiNikkeihyoOutputMeisaiRow
            blankRow.KamokuNaibuID = 0
            blankRow.KamokuCode = String.Empty
            blankRow.KamokuName = String.Empty
            blankRow.ZenjitsuZandaka = 0
            blankRow.KariKingaku = 0
            blankRow.KashiKingaku = 0
            blankRow.TojitsuZandaka = 0

            Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.AddC_ZaiNikkeihyoOutputMeisaiRow(blankRow)

        Next

    End Sub

    ''' <summary>
    ''' 科目コードが設定された日計表明細を返します
    ''' </summary>
    ''' <returns>日計表出力明細データ</returns>
    ''' <remarks>科目コード未設定の行は除外する</remarks>
    Private Function GetNikkeiHyoMeisaiRow() As CZaiNikkeihyoOutputMeisaiData

        ' Builds a separate detail table holding only the rows that have a code, copied field by
        ' field, so the output dialog never gets the blank padding rows.
        Dim zanDataRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow
        Dim nikkeiHyoOutputData As New CZaiNikkeihyoOutputMeisaiData
        For Each resultRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow In Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai

            ' Rows keep their order; for example, codes on rows 0, 3 and 7 become rows 0, 1 and 2.
            If Not resultRow.KamokuCode.Equals(String.Empty) Then

                zanDataRow = nikkeiHyoOutputData.C_ZaiNikkeihyoOutputMeisai.NewC_ZaiNikkeihyoOutputMeisaiRow
                zanDataRow.KamokuNaibuID = resultRow.KamokuNaibuID
                zanDataRow.KamokuCode = resultRow.KamokuCode
                zanDataRow.KamokuName = resultRow.KamokuName
                zanDataRow.ZenjitsuZandaka = resultRow.ZenjitsuZandaka
                zanDataRow.KariKingaku = resultRow.KariKingaku
                zanDataRow.KashiKingaku = resultRow.KashiKingaku
                zanDataRow.TojitsuZandaka = resultRow.TojitsuZandaka

                nikkeiHyoOutputData.C_ZaiNikkeihyoOutputMeisai.AddC_ZaiNikkeihyoOutputMeisaiRow(zanDataRow)

            End If

        Next

        ' A new table is returned, so changes made by the output dialog do not reach the grid's
        ' rows.
        Return nikkeiHyoOutputData

    End Function

    ''' <summary>
    ''' 科目ガイドの表示処理を行います
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DisplayKamokuGuide()

        '科目ガイドがまだ表示されていない場合
        If Not Me.guiKanjoKamoku.IsShowGuide() Then

            '設定に応じて科目コード入力時のIMEモードを設定
            If FwkInputSetting.Instance().KamokuInitIMEMode Then
                ' The guide is opened only when it is not already shown, with the cell's IME mode
                ' taken from the input setting: half-width katakana or off.
                dgdNikkeiHyo.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
            Else
                dgdNikkeiHyo.ActiveCell.ImeMode = System.Windows.Forms.ImeMode.Off
            End If


            '現在のセル位置にガイドを表示する
            Me.guiKanjoKamoku.TargetMRowSheetPosition = Me.dgdNikkeiHyo.ActivePosition
            Me.guiKanjoKamoku.DisplayGuide()

            '科目ガイドの制御
            Me.SetEnabledGuideFunction(True)

        End If

    End Sub

    ''' <summary>
    ''' ダイアログキーの個別処理を行う
    ''' </summary>
    ''' <param name="keyData">キーデータ</param>
    ''' <returns>どのキーにも一致しない場合はシステム標準の処理を行う</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Handles focus moves between the grid and the surrounding controls that the grid's own
        ' key handler does not cover; every other key falls back to the default handling.
        Select Case keyData
            ' Keys.Enter Or Keys.Shift matches Shift+Enter; from the confirm button, Shift+Enter
            ' and Shift+Tab go back to the last data row, mirroring how Enter and Tab leave that
            ' row.
            Case Keys.Enter Or Keys.Shift, Keys.Tab Or Keys.Shift
                'Shift+Enter、Shift+Tabが押された時
                If Me.ActiveControl Is Me.btnBaseAffirmation Then

                    Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(Me.nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1, 0, 0)
                    Me.dgdNikkeiHyo.Focus()
                    Return True
                End If

            ' Enter on either closing-entries option goes to row 0 of the grid, the reverse of
            ' Shift+Enter on row 0.
            Case Keys.Enter
                'Enterが押された時
                If Me.ActiveControl Is optFukumu OrElse Me.ActiveControl Is optFukumanai Then

                    Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(0, 0, 0)
                    Me.dgdNikkeiHyo.Focus()
                    Return True
                End If

            ' Tab from the recount button goes to row 0 of the grid, the reverse of Shift+Tab on
            ' row 0.
            Case Keys.Tab
                'Tabが押された時
                If Me.ActiveControl Is Me.btnReCalc Then
                    Me.dgdNikkeiHyo.ActivePosition = New GSP.MPosition(0, 0, 0)
                    Me.dgdNikkeiHyo.Focus()
                    Return True
                End If

        End Select

        ' Keys that are not handled above, or that come from other controls, get the standard
        ' dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)

    End Function
#End Region

End Class
