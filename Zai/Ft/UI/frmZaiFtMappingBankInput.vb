#Region " モジュール概要説明 "

'==============================================
'   モジュール名等  :ZaiFtMappingBankInput.vb
'                       frmZaiFtMappingBankInput
'   構成        :科目マッピング設定処理
'   機能概要    :科目マッピング設定を行う
'   備考        :
'==============================================

#End Region

#Region " インポート定義 "

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ft.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

#End Region

''' <summary>
''' Edits, one category at a time, the list of bank mapping rows (genre, place name and condition,
''' account, sub-account and department codes, description and condition) shown as multi-row records
''' in dgdKamokuMapping. All rows for every category sit in the single dataset mappingBankData,
''' loaded once in InitControl. SetData draws the selected category's rows from it, and GetData
''' writes the sheet back into it, replacing that category's rows. A category switch runs
''' ErrorCheck, then GetData under the old ID, then SetGenreItems and SetData for the new one;
''' closing runs ErrorCheck and GetData, then saves the whole dataset. Cells are addressed by
''' CellName through GetIndex, and the account, sub-account and department guides open when their
''' cells are entered and are checked when they are left.
''' </summary>
Public Class frmZaiFtMappingBankInput
    Inherits frmZaiFwFormBase

#Region " 列挙定義 "

#End Region

#Region " 定数定義 "
#End Region

#Region " メンバー定義 "

    ''' <summary> 表示用データ保持 </summary>
    Private genreListResult As ZaiFwFintechGenreListResultModel

    ''' <summary>銀行マッピングData</summary>
    Private bankMappingData As ZaiFtMappingBankData

    '基本情報Data
    Private basicInfo As ZaiBasicInfoData

    ''' <summary>科目マッピングData</summary>
    Private mappingBankData As ZaiFintechMappingBankData

    ''' <summary>
    ''' Read from the first basic-info row in InitControl. When True, an account whose BumonShiyoKbn
    ''' is set gets enabled department cells (SetKamoku, SetData), and the department guide offers
    ''' the Hassei and Kyotsuhi kinds (SetBumonGuide).
    ''' </summary>
    Private isBumonUsing As Boolean

    ''' <summary>
    ''' Project counterpart of isBumonUsing. It is paired with the account's ProjectShiyoKbn in
    ''' SetKamoku and SetData, and it drives the IsProject and IsKansetsuhi flags in SetBumonGuide.
    ''' </summary>
    Private isProjectUsing As Boolean

    ''' <summary>ジャンル入力欄有効フラグ</summary>
    Private isGenreEnabled As Boolean

    ''' <summary>選択されているカテゴリID</summary>
    Private currentCategoryID As String = String.Empty

    ''' <summary>現在のセル位置保持</summary>
    Private beforeCell As GrapeCity.Win.ElTabelle.MPosition = Nothing

    ''' <summary>現在のセル値保持</summary>
    Private beforeText As String = String.Empty

    ''' <summary>フリガナ変換用ハンドラー</summary>
    Private WithEvents Furigana As New GrapeCity.Win.ElTabelle.ImeHandler

    ''' <summary>
    ''' Set to True only as the last step of a load that succeeded. FormClosing returns before
    ''' checking or saving while it is False, and the Catch there cancels the close only when it is
    ''' True, so a form closed on a failed load neither saves nor stays open.
    ''' </summary>
    Private isFormLoadComplete As Boolean = False

    '2016-01-07 追加
    Private fintechUILogic As New ZaiFwFintechUILogic

#End Region

#Region " 内部クラス定義 "

#End Region

#Region " メソッド定義 "

#Region " コンストラクタ・デストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region " ワークシートのセル座標を取得するメソッド "

    ''' <summary>
    ''' Address of one cell inside a record's template: Column is the template column and Row is the
    ''' sub-row within the record. A sheet cell is this pair plus the record (MRow) index.
    ''' </summary>
    Private Class CellPosition

        Public Sub New(ByVal columnIndex As Integer, ByVal rowIndex As Integer)
            Me.Column = columnIndex
            Me.Row = rowIndex
        End Sub

        Public Property Column As Integer = -1

        Public Property Row As Integer = -1

    End Class

    ''' <summary>
    ''' Logical names for the eleven cells of a record. All code reaches cells through these names
    ''' via GetIndex, GetMCell and GetMPosition, so the layout changes in one place only.
    ''' </summary>
    Private Enum CellName
        GenreID
        PlaceName
        PlaceConditions
        KamokuCode
        KamokuName
        HojoCode
        HojoName
        BumonCode
        BumonName
        Tekiyo
        TekiyoConditions
    End Enum

    ''' <summary>
    ''' Built on the first GetIndex call and never rebuilt. ClearMRowError reads its Values
    ''' directly, so it relies on an earlier GetIndex call; InitControl makes one through
    ''' SetGenreItems.
    ''' </summary>
    Private indexDictionary As Dictionary(Of CellName, CellPosition)

    ''' <summary>
    ''' 指定された列
    ''' </summary>
    ''' <param name="cName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetIndex(ByVal cName As CellName) As CellPosition

        ' Lazy build: the first caller of any cell lookup fills the table, and later calls only
        ' read it.
        If indexDictionary Is Nothing Then

            indexDictionary = New Dictionary(Of CellName, CellPosition)

            ' Template layout as (column, sub-row). Column 2 stacks the account, sub-account and
            ' department codes in sub-rows 0, 1 and 2, and column 3 holds their names beside them.
            ' Column 1 has the place name at sub-row 0 and its condition at sub-row 2, and column
            ' 4 does the same for the description. For example, the department name of record 5 is
            ' sheet cell (5, 3, 2).
            With indexDictionary
                .Add(CellName.GenreID, New CellPosition(0, 0))
                .Add(CellName.PlaceName, New CellPosition(1, 0))
                .Add(CellName.PlaceConditions, New CellPosition(1, 2))
                .Add(CellName.KamokuCode, New CellPosition(2, 0))
                .Add(CellName.KamokuName, New CellPosition(3, 0))
                .Add(CellName.HojoCode, New CellPosition(2, 1))
                .Add(CellName.HojoName, New CellPosition(3, 1))
                .Add(CellName.BumonCode, New CellPosition(2, 2))
                .Add(CellName.BumonName, New CellPosition(3, 2))
                .Add(CellName.Tekiyo, New CellPosition(4, 0))
                .Add(CellName.TekiyoConditions, New CellPosition(4, 2))
            End With

        End If

        ' Every enum member is added above, so Nothing comes back only for a value outside the
        ' enum. GetMCell and GetMPosition pass that Nothing on.
        If indexDictionary.ContainsKey(cName) Then
            Return indexDictionary(cName)
        End If
        Return Nothing

    End Function

    ''' <summary>
    ''' The sheet indexer takes (record, column, sub-row) in that order, so the record index goes
    ''' first and the template pair follows.
    ''' </summary>
    Private Function GetMCell(ByVal cName As CellName, ByVal mrowIndex As Integer) As GrapeCity.Win.ElTabelle.MCell

        Dim spos As CellPosition = GetIndex(cName)
        If spos IsNot Nothing Then
            Return Me.dgdKamokuMapping(mrowIndex, spos.Column, spos.Row)
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Returns a new position value rather than a live cell. Callers compare it with ActivePosition
    ''' through Equals, or assign it to ActivePosition to move the cursor.
    ''' </summary>
    Private Function GetMPosition(ByVal cName As CellName, ByVal mrowIndex As Integer) As GrapeCity.Win.ElTabelle.MPosition

        Dim spos As CellPosition = GetIndex(cName)
        If spos IsNot Nothing Then
            Return New GrapeCity.Win.ElTabelle.MPosition(mrowIndex, spos.Column, spos.Row)
        Else
            Return Nothing
        End If

    End Function

#End Region

#Region " 画面制御 "

    ''' <summary>
    ''' フォームロードイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>フォームロードイベント</remarks>
    Private Sub frmZaiFtMappingBankInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Startup runs in a fixed order: lock, progress display, login check, control and data
        ' load, function keys, first draw. Each failure path minimizes, hides and closes the form,
        ' and Finally closes the progress display on every path, including the early Exit Sub
        ' returns.
        Try

            ' When SetExclusion fails, startup stops before anything is fetched or shown.
            If Me.SetExclusion() = False Then
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            '********************************************
            ' 進捗表示
            '********************************************
            ShowProgress()

            'IDとパスワードを取得できない場合はエラーをだして画面を閉じる
            If CheckJalnorexID() = True Then
                ' The progress display is closed before the message box appears. The Finally block
                ' calls CloseProgress again on the way out.
                Me.CloseProgress()
                Call UIUtil.ShowMessage(Me.UserContext, "Zai_Err_JalnorexIDPasswordSetting", "", "", "", "", "", "")
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            ' コントロール初期化
            If Me.InitControl = False Then
                Me.WindowState = FormWindowState.Minimized
                Me.Hide()
                Me.CloseMe()
                Exit Sub
            End If

            ' ファンクション初期化
            InitFunction()

            '画面にデータを設定する
            Me.SetData()

            ' The category and closing handlers are attached only after the first SetData. Setting
            ' SelectedIndex = 0 in InitControl therefore does not start a category switch. A load
            ' that fails before this point also never runs the validate-and-save logic in
            ' FormClosing.
            AddHandler cboCategory.SelectedIndexChanged, AddressOf cboCategory_SelectedIndexChanged
            AddHandler Me.FormClosing, AddressOf frmZaiFtMappingBankInput_FormClosing

            ' From here on, FormClosing validates and saves.
            Me.isFormLoadComplete = True

        Catch expKeiyakuSitei As System.Net.WebException
            ' Connection failures get a server-specific message, and every other WebException
            ' status gets the general internet message. Both then close the form like the other
            ' failure paths.
            If expKeiyakuSitei.Status = System.Net.WebExceptionStatus.ConnectFailure Then
                UIUtil.ShowErrorMessage("スマート・インプット処理用サーバに接続できませんでした。", expKeiyakuSitei, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Else
                UIUtil.ShowErrorMessage("インターネットに接続できませんでした。" & vbCrLf & "インターネット設定を確認した後に再度おこなってください。", expKeiyakuSitei, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            End If
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()

        Catch ex As Exception
            ' Any other startup error, including one from InitControl or SetData, ends the form
            ' with a generic message.
            UIUtil.ShowErrorMessage("画面起動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            Me.WindowState = FormWindowState.Minimized
            Me.Hide()
            Me.CloseMe()
        Finally
            '********************************************
            ' 進捗非表示
            '********************************************
            CloseProgress()
        End Try
    End Sub

    ''' <summary>
    ''' フォームクロージングイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>フォームクロージングイベント</remarks>
    Private Sub frmZaiFtMappingBankInput_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' Guides are closed before the guard, so they close even when the load never completed.
        Try
            ' ガイドを閉じる
            Me.AllGuideClose()
            ' When loading did not complete, the form closes without checking or saving.
            If Not Me.isFormLoadComplete Then Exit Sub
            ' エラーチェック
            If Me.ErrorCheck = False Then
                ' A failed check cancels the close. The user stays on the form with the cursor
                ' placed on the offending cell by ErrorCheck.
                e.Cancel = True
                Exit Sub
            End If
            ' 画面データの取得
            Call Me.GetData()
            ' GetData above ran with no category argument, so it replaced the rows of the category
            ' now selected in the combo before this save.
            Dim bl As New ZaiFtFintechBusinessLogicGW
            ' The whole dataset is saved, including the categories kept from earlier switches. If
            ' an exception occurs, the message is shown and the close is cancelled.
            bl.SetMappingBankData(Me.UserContext, mappingBankData)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了中にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
            ' A save or check exception keeps the form open, but only after a completed load.
            ' Otherwise the close goes ahead.
            If Me.isFormLoadComplete Then e.Cancel = True
        End Try
    End Sub

    ''' <summary>
    ''' フォームクロージドイベント
    ''' </summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>ファームクロージドイベント</remarks>
    Private Sub frmZaiFtMappingBankInput_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Wired through Handles, so it also runs after a failed load and releases the lock taken
        ' by SetExclusion.
        Try
            ' 排他の解除
            Me.ReleaseExclusion()

            ' Drops the field only; the instance that InitControl created locally is not held
            ' after that method returns.
            fintechUILogic = Nothing
        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面終了時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' フォームがクロースした後に発生するイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiFtMappingBankInput_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Releases the reference to the sheet's IME handler when the form is disposed. Any
        ' exception here is ignored.
        Try
            Me.Furigana = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>カテゴリコンボボックスの選択されているインデックスの変更イベント</summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントオブジェクト</param>
    ''' <remarks>カテゴリコンボボックスの選択されているインデックスの変更イベント</remarks>
    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' While this handler runs, it is detached from the combo. Reselecting the old category at
        ' 348 therefore does not re-enter it, and Finally re-attaches it on every path, early
        ' returns included.
        Try

            RemoveHandler cboCategory.SelectedIndexChanged, AddressOf cboCategory_SelectedIndexChanged

            ' 選択されたカテゴリIDが変わらない場合イベント処理は行わない
            If NStr(CType(cboCategory.SelectedItem, GrapeCity.Win.Input.ComboItem).Value) = currentCategoryID Then
                ' Selecting the category that is already shown changes nothing, so the sheet is
                ' neither checked nor reloaded.
                Exit Sub
            End If

            ' カテゴリ切替前に現在の画面入力をチェックする
            If Me.ErrorCheck = False Then
                ' カテゴリ切替前のチェックでエラーが起きた場合、チェックをしていたカテゴリのIDの選択
                Dim matchItems As GrapeCity.Win.Input.MatchedComboItemCollection = cboCategory.FindString(currentCategoryID, GrapeCity.Win.Input.TargetMember.Value)
                ' FindString matches on Value (the category ID), so the combo returns to the
                ' category whose rows are still on the sheet. The combo and sheet then agree and
                ' the user can correct the error.
                If matchItems.Count > 0 Then
                    cboCategory.SelectedItem = matchItems(0)
                End If
                Exit Sub
            End If

            ' カテゴリ切替前に現在の画面入力を仮保存する
            GetData(currentCategoryID)

            '選択されたカテゴリを保持
            currentCategoryID = NStr(CType(cboCategory.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)

            '入力画面にジャンルコンボボックスをセットする
            SetGenreItems(currentCategoryID)

            '仮保存しているデータを設定する
            SetData()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("カテゴリの変更時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally

            AddHandler cboCategory.SelectedIndexChanged, AddressOf cboCategory_SelectedIndexChanged

        End Try
    End Sub

#End Region

#Region " ファンクションキー制御 "

    ''' <summary>
    ''' F2:上へ実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F2KeyDown() Handles uclBaseFunction.F2KeyDown
        Try

            ' 上へ有効の場合
            If Me.uclBaseFunction.F2Enabled = False Then
                Exit Sub
            End If

            ' The active record is moved up one place by inserting a blank line above it, copying
            ' it there and deleting the old line. Example with selectRow = 3: InsertLine(2) pushes
            ' the record to 4, CopyLine(4, 2) copies it back into 2, SetKamoku(2) resets the
            ' sub-account and department cells for the copy, DeleteLine(4) drops the old line, and
            ' the former record 2 ends up at 3.
            Dim selectRow As Integer = Me.dgdKamokuMapping.ActiveMRowIndex

            ' The first record cannot move up.
            If selectRow = 0 Then
                Exit Sub
            End If

            ' エラーチェック
            If Me.ErrorCheckGuide(Me.dgdKamokuMapping.ActiveMRowIndex) = False Then
                Exit Sub
            End If

            ' The order matters: the insert shifts the source down by one, which is why CopyLine
            ' reads from selectRow + 1.
            Me.dgdKamokuMapping.Controller.InsertLine(selectRow - 1)
            Me.dgdKamokuMapping.Controller.CopyLine(selectRow + 1, selectRow - 1)
            SetKamoku(selectRow - 1)

            ' 一時退避していた行を削除
            Me.dgdKamokuMapping.Controller.DeleteLine(selectRow + 1)

            ' アクティブ位置の変更
            Me.dgdKamokuMapping.ActiveMRowIndex = selectRow - 1
        Catch ex As Exception
            UIUtil.ShowErrorMessage("F2:上へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F3:下へ実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F3KeyDown() Handles uclBaseFunction.F3KeyDown
        Try

            ' 下へボタンが有効の場合
            If Me.uclBaseFunction.F3Enabled = False Then
                Exit Sub
            End If

            Dim selectRow As Integer = Me.dgdKamokuMapping.ActiveMRowIndex

            ' The last record cannot move down.
            If selectRow = Me.dgdKamokuMapping.MaxMRows - 1 Then
                Exit Sub
            End If

            ' エラーチェック
            If Me.ErrorCheckGuide(Me.dgdKamokuMapping.ActiveMRowIndex) = False Then
                Exit Sub
            End If

            ' The copy goes two lines below the record, because deleting the original afterwards
            ' moves it up by one. Example with selectRow = 3 and 6 records: InsertLine(5),
            ' CopyLine(3, 5), DeleteLine(3), and the copy lands at 4. When selectRow + 2 reaches
            ' MaxMRows, as with selectRow = 4 of 6, there is no line at that index to insert
            ' before, so one is appended.
            If selectRow + 2 >= Me.dgdKamokuMapping.MaxMRows Then
                Me.dgdKamokuMapping.Controller.AddLine()
            Else
                Me.dgdKamokuMapping.Controller.InsertLine(selectRow + 2)
            End If

            Me.dgdKamokuMapping.Controller.CopyLine(selectRow, selectRow + 2)
            ' SetKamoku on the copy enables or disables its sub-account and department cells to
            ' match the copied account code.
            SetKamoku(selectRow + 2)
            ' 下の行にコピーしたらもとの行を削除
            Me.dgdKamokuMapping.Controller.DeleteLine(selectRow)

            ' After the delete, the moved record sits at selectRow + 1.
            Me.dgdKamokuMapping.ActiveMRowIndex = selectRow + 1

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F3:下へ実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F4:ガイド表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F4KeyDown() Handles uclBaseFunction.F4KeyDown
        Try
            'ガイドが表示可能でない場合は処理を終了して制御を返す
            If Me.uclBaseFunction.F4Enabled = False Then
                Exit Sub
            End If

            ' Each DispGuide call acts only when the active cell is that guide's code cell, so at
            ' most one guide opens. The False argument opens it even when the cell already holds a
            ' code.
            If Me.DispGuide(Me.guiKamoku, CellName.KamokuCode, False) = True Then
                Exit Sub
            End If

            If Me.DispGuide(Me.guiHojo, CellName.HojoCode, False) = True Then
                Exit Sub
            End If

            If Me.DispGuide(Me.guiBumon, CellName.BumonCode, False) = True Then
                Exit Sub
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F4:ガイド表示実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F6:行追加実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            ' 行追加が有効の場合
            If Me.uclBaseFunction.F6Enabled = False Then
                Exit Sub
            End If

            ' エラーチェック
            If Me.ErrorCheckGuide(Me.dgdKamokuMapping.ActiveMRowIndex) = False Then
                Exit Sub
            End If

            ' The first blank record is reused before a new one is added, so F6 never stacks a
            ' second empty record.
            Dim emptyRow As Integer = Me.GetEmptyRowIndex()

            ' 空行がある場合
            If emptyRow <> -1 Then
                ' GetNextPosition picks the genre cell when the genre list is in use and the place
                ' name cell otherwise.
                Me.dgdKamokuMapping.ActivePosition = GetNextPosition(emptyRow)
                Exit Sub
            End If

            ' The new record is appended at the end, and the cursor goes to its first input cell.
            AddEmptyMRow()
            Me.dgdKamokuMapping.ActivePosition = GetNextPosition(Me.dgdKamokuMapping.MaxMRows - 1)
            ' Marking the sheet as changed makes ErrorCheck look for and remove empty records.
            Me.dgdKamokuMapping.Modified = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F6:行追加実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F7:行挿入実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            ' 行挿入が有効の場合
            If Me.uclBaseFunction.F7Enabled = False Then
                Exit Sub
            End If

            ' The active index is taken before the cursor is moved, so the blank record goes in at
            ' the position the user was on.
            Dim activeMRowIndex As Integer = Me.dgdKamokuMapping.ActiveMRowIndex

            ' エラーチェック
            If Me.ErrorCheckGuide(activeMRowIndex) = False Then
                Exit Sub
            End If

            ' Redraw stays off while the cursor is parked on record 0 and the line is inserted.
            ' Example: with record 2 active, a blank record becomes 2, the old record 2 becomes 3,
            ' and the cursor lands on the new blank record.
            Me.dgdKamokuMapping.Redraw = False
            Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartOfData)

            Me.dgdKamokuMapping.ActivePosition = Me.GetNextPosition(0)
            AddEmptyMRow(activeMRowIndex)
            Me.dgdKamokuMapping.ActivePosition = Me.GetNextPosition(activeMRowIndex)

            Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.EndOfData)

            Me.dgdKamokuMapping.Modified = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F7:行挿入実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Redraw is turned back on in Finally, so a failure in the insert does not leave the
            ' sheet frozen.
            Me.dgdKamokuMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' F8:行削除実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' 行削除が有効の場合
            If Me.uclBaseFunction.F8Enabled = False Then
                Exit Sub
            End If

            ' With no records there is nothing to delete.
            If Me.dgdKamokuMapping.MaxMRows = 0 Then
                Exit Sub
            End If

            ' 「削除しますか?」メッセージの表示
            If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_Delete", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' Open guides are closed before the record they point at disappears.
            Me.AllGuideClose()

            ' The sheet always keeps one record: a lone record is cleared and reset instead of
            ' deleted. With two or more records, the active one is deleted and the cursor goes to
            ' the record that moves into its index.
            Select Case Me.dgdKamokuMapping.MaxMRows
                Case 1
                    Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartOfData)
                    ' Error marks are cleared on every cell of the record before InitMRow resets
                    ' its values.
                    ClearMRowError(0)
                    Me.InitMRow(0)
                    Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartOfData)
                    Me.dgdKamokuMapping.ActivePosition = Me.GetNextPosition(0)
                Case Is >= 2
                    Me.dgdKamokuMapping.Controller.DeleteLine(Me.dgdKamokuMapping.ActiveMRowIndex)
                    Me.dgdKamokuMapping.ActivePosition = Me.GetNextPosition(Me.dgdKamokuMapping.ActiveMRowIndex)
            End Select

            ' Either way counts as a change, so ErrorCheck runs its empty-record handling.
            Me.dgdKamokuMapping.Modified = True

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F8:行削除実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F10:確認実行時に呼び出す処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        ' Nothing is saved here: after the check passes, focus only moves to the category combo.
        ' Saving happens in FormClosing.
        Try
            ' ガイドを閉じる
            Me.AllGuideClose()

            ' エラーが起きていれば処理を終了して制御を返す
            If Me.ErrorCheck() = False Then Exit Sub

            '確認処理に進む
            Me.cboCategory.Focus()
            Me.ActiveControl = Me.cboCategory


        Catch ex As Exception
            UIUtil.ShowErrorMessage("F10:確認実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' F12:終了実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try

            ' Close raises FormClosing, which checks, gathers and saves before the form goes.
            Me.Close()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("F12:終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF2:案内前進処理が呼び出すファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF2KeyDown() Handles uclBaseFunction.SF2KeyDown
        Try
            ' Each visible guide is paged forward. Only one is normally open, because each opening
            ' path closes or replaces the others.
            If Me.uclBaseFunction.SF2Enabled = False Then
                Exit Sub
            End If

            If Me.guiKamoku.IsShowGuide Then
                Me.guiKamoku.PageScroll(True)
            End If

            If Me.guiHojo.IsShowGuide Then
                Me.guiHojo.PageScroll(True)
            End If

            If Me.guiBumon.IsShowGuide Then
                Me.guiBumon.PageScroll(True)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF2:案内前進処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' SF3:案内後退処理が呼び出すファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF3KeyDown() Handles uclBaseFunction.SF3KeyDown
        ' Backward counterpart of SF2.
        Try
            If Me.uclBaseFunction.SF3Enabled = False Then
                Exit Sub
            End If
            If Me.guiKamoku.IsShowGuide Then
                Me.guiKamoku.PageScroll(False)
            End If

            If Me.guiHojo.IsShowGuide Then
                Me.guiHojo.PageScroll(False)
            End If

            If Me.guiBumon.IsShowGuide Then
                Me.guiBumon.PageScroll(False)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF3:案内後退処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF6:明細前進実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        ' Pages the sheet forward when the sheet has the function keys enabled.
        Try
            ' 明細前進が有効の場合
            If Me.uclBaseFunction.SF6Enabled = False Then
                Exit Sub
            End If

            Me.dgdKamokuMapping.Controller.PageScroll(True)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF6:明細前進実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF7:明細後退実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        ' Pages the sheet backward.
        Try
            ' 明細後退が有効の場合
            If Me.uclBaseFunction.SF7Enabled = False Then
                Exit Sub
            End If

            Me.dgdKamokuMapping.Controller.PageScroll(False)

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF7:明細後退実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' SF12:全終了実行時に呼ばれるファンクション
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        ' The application-wide close; each open form runs its own closing logic, so this form
        ' saves through FormClosing too.
        Try
            ' 全終了
            FormController.Instance.AllClose()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("SF12:全終了実行時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " シート制御 "

    ''' <summary>
    ''' シートにフォーカスが移った時に呼ばれるシートのイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdKamokuMapping_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdKamokuMapping.Enter
        ' Entering the sheet turns on the record-editing keys and then treats the active cell as
        ' just entered, which may open a guide.
        Try
            ' シート制御時のファンクション制御
            Me.SetFunctionSheet(True)

            Me.ProcEnteredCell()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートにフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートからフォーカスアウト時に呼ばれるシートのイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdKamokuMapping_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgdKamokuMapping.Leave
        Try
            ' Leaving the sheet closes any guide and fills code names without the code check
            ' (False), so a bad code is not reported merely by moving focus away. ErrorCheck
            ' catches it later.
            Me.ProcLeaveCell(False)

            ' シート制御時のファンクション無効化処理
            Me.InitFunction()

        Catch ex As Exception
            UIUtil.ShowErrorMessage("シートからフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on each cell change inside the sheet and decides whether a guide opens for the new
    ''' cell.
    ''' </summary>
    Private Sub dgdKamokuMapping_EnteredCell(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdKamokuMapping.EnteredCell
        Try
            ProcEnteredCell()
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルのフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Receives the reading the IME produced for the typed text. In the account code cell, a
    ''' numeric reading is treated as a code; elsewhere, a reading becomes the search text of
    ''' whichever guide is open.
    ''' </summary>
    Private Sub Furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles Furigana.ResultString
        Try
            Me.dgdKamokuMapping.Redraw = False

            Dim currentPosition As GrapeCity.Win.ElTabelle.MPosition = dgdKamokuMapping.ActivePosition

            ' 科目コードのセル位置を取得
            Dim kPosition As CellPosition = GetIndex(CellName.KamokuCode)
            ' 補助科目コードのセル位置を取得
            Dim hPosition As CellPosition = GetIndex(CellName.HojoCode)
            ' 部門コードのセル位置を取得
            Dim bPosition As CellPosition = GetIndex(CellName.BumonCode)

            ' Example in the account cell: a reading of "101" that matches an account fills the
            ' account and its name and restarts editing. A reading with no match clears the cell
            ' and, when the guide is open, searches it for "101".
            If currentPosition.Column = kPosition.Column AndAlso currentPosition.Row = kPosition.Row Then

                If IsNumeric(e.ReadString) Then

                    Dim naibuID As Integer = guiKamoku.GetKamokuNaibuID(NInt(e.ReadString))

                    If naibuID <> -1 Then
                        Me.SetKamoku(currentPosition.MRow, Me.guiKamoku.GetSelectRow(naibuID))
                        Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.BeginEdit)
                    Else
                        Me.dgdKamokuMapping.ActiveCell.Text = String.Empty
                        If Me.guiKamoku.IsShowGuide() Then
                            Me.guiKamoku.SearchGuide(e.ReadString)
                        End If
                    End If

                Else

                    ' A non-numeric reading is used only as a guide search. With no guide open,
                    ' the cell text is left as typed.
                    If Me.guiKamoku.IsShowGuide() Then
                        Me.dgdKamokuMapping.ActiveCell.Text = String.Empty
                        Me.guiKamoku.SearchGuide(e.ReadString)
                    End If

                End If

            ElseIf currentPosition.Column = hPosition.Column AndAlso currentPosition.Row = hPosition.Row Then
                ' Sub-account and department cells are handled the same way, but only while their
                ' guide is open, and without any direct code lookup.
                If Me.guiHojo.IsShowGuide() Then
                    Me.dgdKamokuMapping.ActiveCell.Text = String.Empty
                    Me.guiHojo.SearchGuide(e.ReadString)
                End If

            ElseIf currentPosition.Column = bPosition.Column AndAlso currentPosition.Row = bPosition.Row Then
                If Me.guiBumon.IsShowGuide() Then
                    Me.dgdKamokuMapping.ActiveCell.Text = String.Empty
                    Me.guiBumon.SearchGuide(e.ReadString)
                End If
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("フリガナ取得時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            ' Redraw is turned back on in Finally so the sheet repaints even if a lookup fails.
            Me.dgdKamokuMapping.Redraw = True
        End Try
    End Sub

    Private Sub dgdKamokuMapping_LeaveCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveCellEventArgs) Handles dgdKamokuMapping.LeaveCell
        Try
            e.Cancel = Me.ProcLeaveCell(True)

            ' ガイドが表示されていない場合 
            If Not e.Cancel Then
                Me.SetFunctionGuide(False)
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("セルからフォーカス移動時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Only TextChanged is handled. The handler is detached while it runs, because it may write the
    ''' cell text back, and Finally re-attaches it.
    ''' </summary>
    Private Sub dgdKamokuMapping_CellNotify(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MCellNotifyEventArgs) Handles dgdKamokuMapping.CellNotify
        Select Case e.Name
            Case GrapeCity.Win.ElTabelle.CellNotifyEvents.TextChanged
                Try

                    RemoveHandler dgdKamokuMapping.CellNotify, AddressOf dgdKamokuMapping_CellNotify

                    ' Case pos.Column and Case ppos.Column pick the column first, then the sub-row
                    ' test picks the place name or description cell. Typing in either cell clears
                    ' the error mark on its condition cell.
                    Dim pos As CellPosition = GetIndex(CellName.PlaceName)                  '場所名称のセル位置を取得
                    Dim ppos As CellPosition = GetIndex(CellName.Tekiyo)                '摘要のセル位置を取得

                    Select Case e.Position.Column
                        Case pos.Column
                            If e.Position.Row = pos.Row Then
                                Me.ClearCellError(e.Position.MRow, CellName.PlaceConditions)
                            End If
                        Case ppos.Column
                            If e.Position.Row = ppos.Row Then
                                Me.ClearCellError(e.Position.MRow, CellName.TekiyoConditions)

                                ' The reference text is taken anew only when editing moves to a
                                ' different description cell. Within one cell, beforeText is the
                                ' last text that passed the limits.
                                If beforeCell.Equals(e.Position) = False Then
                                    beforeCell = e.Position
                                    beforeText = Me.dgdKamokuMapping(e.Position.MRow, ppos.Column, ppos.Row).Text
                                End If

                                '入力チェック
                                Dim strEdit As String = Me.dgdKamokuMapping.ActiveCell.Text
                                ' CRLF is normalised to LF before splitting, so each line break
                                ' counts once.
                                Dim strLine() As String = strEdit.Replace(ControlChars.CrLf, ControlChars.Lf).Split(ControlChars.Lf)
                                Dim textEditor As GrapeCity.Win.ElTabelle.Editors.TextEditor = CType(dgdKamokuMapping.ActiveCell.Editor, GrapeCity.Win.ElTabelle.Editors.TextEditor)
                                ' The cursor is stepped back by the number of characters the edit
                                ' added. Example: beforeText "abc" (3), new text "abcde" (5) with
                                ' the cursor at 5 gives position 3, the spot where typing began.
                                Dim position As Integer = textEditor.CursorPosition - (strEdit.Length - beforeText.Length)
                                ' Three or more lines are refused outright. Two lines are refused
                                ' if either exceeds 36 Shift-JIS bytes, i.e. 18 full-width or 36
                                ' half-width characters. A single line is not length-checked here.
                                Select Case strLine.Length
                                    Case Is >= 3
                                        Me.dgdKamokuMapping.ActiveCell.Text = beforeText
                                        textEditor.CursorPosition = position
                                        Exit Sub
                                    Case 2
                                        ' Shift-JIS byte counts are used so that full-width
                                        ' characters count double. Example: a line of 19
                                        ' full-width characters is 38 bytes and is refused.
                                        Dim sjisEncoding As Encoding = Encoding.GetEncoding("Shift-jis")
                                        Dim cellLen As Double = 18 * 2 '18全角の文字数
                                        If sjisEncoding.GetByteCount(strLine(0)) > cellLen OrElse _
                                            sjisEncoding.GetByteCount(strLine(1)) > cellLen Then
                                            Me.dgdKamokuMapping.ActiveCell.Text = beforeText
                                            textEditor.CursorPosition = position
                                            Exit Sub
                                        End If
                                End Select
                                ' Accepted text becomes the new reference for the next change.
                                beforeText = Me.dgdKamokuMapping.ActiveCell.Text
                            End If
                    End Select

                Catch ex As Exception
                    UIUtil.ShowErrorMessage("セルの値を変更時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
                Finally
                    AddHandler dgdKamokuMapping.CellNotify, AddressOf dgdKamokuMapping_CellNotify
                End Try
        End Select
    End Sub

#End Region

#Region " キー制御 "

    ''' <summary>シートに対するキー押下時の処理</summary>
    ''' <param name="sender">イベントを起こしたコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks>シートに対するキー押下時の処理</remarks>
    Private Sub dgdKamokuMapping_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdKamokuMapping.KeyDown
        ' The sheet's own Enter and Tab moves are turned off in InitControl, so this handler moves
        ' the cursor itself. It first settles the code cell being left, then steps to the next or
        ' previous cell.
        Try
            Dim currentPosition As GrapeCity.Win.ElTabelle.MPosition = dgdKamokuMapping.ActivePosition

            ' 科目コードのセル位置を取得
            Dim kPosition As CellPosition = GetIndex(CellName.KamokuCode)
            ' 補助科目コードのセル位置を取得
            Dim hPosition As CellPosition = GetIndex(CellName.HojoCode)
            ' 部門コードのセル位置を取得
            Dim bPosition As CellPosition = GetIndex(CellName.BumonCode)

            Dim placePosition As CellPosition = GetIndex(CellName.PlaceName)                  '場所名称のセル位置を取得
            Dim tekiyoPosition As CellPosition = GetIndex(CellName.Tekiyo)                '摘要のセル位置を取得

            Select Case e.KeyCode
                ' In a code cell with its guide open, Shift closes the guide and discards its
                ' selection, while plain Enter or Tab writes the guide's highlighted code into the
                ' cell. The name is then looked up from the cell text either way.
                Case Keys.Enter, Keys.Tab

                    ' アクティブセルが科目コードの場合
                    If currentPosition.Column = kPosition.Column AndAlso currentPosition.Row = kPosition.Row Then
                        If Me.guiKamoku.IsShowGuide Then
                            If e.Shift Then
                                Me.guiKamoku.DeleteGuide()
                            Else
                                Me.DeleteGuideAndSetData(Me.guiKamoku)
                            End If
                            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
                        End If
                        ' A code with no match gives naibuID -1. SetKamoku then gets whatever
                        ' GetSelectRow returns for -1, and the account name and dependent cells
                        ' follow it.
                        Dim naibuID As Integer = guiKamoku.GetKamokuNaibuID(NInt(Me.dgdKamokuMapping.ActiveCell.Text))
                        Me.SetKamoku(currentPosition.MRow, Me.guiKamoku.GetSelectRow(naibuID))

                    ElseIf currentPosition.Column = hPosition.Column AndAlso currentPosition.Row = hPosition.Row Then
                        If Me.guiHojo.IsShowGuide Then
                            If e.Shift Then
                                Me.guiHojo.DeleteGuide()
                            Else
                                Me.DeleteGuideAndSetData(Me.guiHojo)
                            End If
                            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
                        End If
                        ' The sub-account lookup uses the account last set on guiHojo, and an
                        ' empty code goes through the placeholder in GetHojoNaibuID.
                        Dim naibuID As Integer = GetHojoNaibuID(NStr(Me.dgdKamokuMapping.ActiveCell.Text))
                        Me.GetMCell(CellName.HojoName, currentPosition.MRow).Text = Me.guiHojo.GetHojoName(naibuID)

                    ElseIf currentPosition.Column = bPosition.Column AndAlso currentPosition.Row = bPosition.Row Then
                        If Me.guiBumon.IsShowGuide Then
                            If e.Shift Then
                                Me.guiBumon.DeleteGuide()
                            Else
                                Me.DeleteGuideAndSetData(Me.guiBumon)
                            End If
                            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
                        End If
                        ' The department name is resolved the same way from the department guide.
                        Dim naibuID As Integer = Me.guiBumon.GetBumonNaibuID(NStr(Me.dgdKamokuMapping.ActiveCell.Text))
                        Me.GetMCell(CellName.BumonName, currentPosition.MRow).Text = Me.guiBumon.GetBumonName(naibuID)

                    ElseIf (currentPosition.Column = placePosition.Column AndAlso currentPosition.Row = placePosition.Row) _
                        OrElse (currentPosition.Column = tekiyoPosition.Column AndAlso currentPosition.Row = tekiyoPosition.Row) Then

                        ' Ctrl+Enter in the place name or description cell returns early with
                        ' e.Handled still False, so no cursor move is made and the key is left to
                        ' the sheet.
                        If e.KeyCode = Keys.Enter AndAlso e.Control Then
                            Exit Sub
                        End If

                    Else

                        ' In other cells, an open combo drop-down takes the key (handled here, no
                        ' cursor move).
                        If Me.dgdKamokuMapping.Controller.IsComboDropDown Then
                            Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartOfData)
                            e.Handled = True
                            Exit Sub
                        End If

                    End If

                    ' Shift moves backward inside the sheet unless the cursor is on the first
                    ' input cell of record 0 (genre when enabled, otherwise place name). From
                    ' there, focus goes to the previous control on the form.
                    If e.Shift Then
                        'ジャンルコンボボックスが利用状態となっており、
                        'アクティブセルが1行目のジャンルコンボボックスではない場合
                        'もしくは
                        'ジャンルコンボボックスが利用状態でなく、
                        'アクティブセルが1行目の場所名称ではない場合
                        If (Me.isGenreEnabled AndAlso Not currentPosition.Equals(Me.GetMPosition(CellName.GenreID, 0))) OrElse (Not Me.isGenreEnabled AndAlso Not currentPosition.Equals(Me.GetMPosition(CellName.PlaceName, 0))) Then
                            Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.PrevColumn)
                        Else
                            Me.SelectNextControl(Me.dgdKamokuMapping, False, True, True, True)
                        End If
                    Else
                        'アクティブセルが最終行の摘要コンボボックスの場合
                        If currentPosition.Equals(Me.GetMPosition(CellName.TekiyoConditions, Me.dgdKamokuMapping.MaxMRows - 1)) Then
                            Me.SelectNextControl(Me.dgdKamokuMapping, True, True, True, True)
                        Else
                            Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.NextColumn)
                        End If
                    End If

                    ' The key is consumed so the sheet does not move the cursor a second time.
                    e.Handled = True

                Case Keys.F4
                    ' F4 without exactly Shift held is swallowed in non-combo cells. Combo editors
                    ' still receive it.
                    If Control.ModifierKeys <> (Keys.Shift) Then
                        If Not TypeOf Me.dgdKamokuMapping.ActiveCell.Editor Is GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor Then
                            e.Handled = True
                        End If
                    End If

                Case Keys.ProcessKey
                    ' When the IME is composing in the account cell, that cell's IME is switched
                    ' to half-width katakana unless it is already katakana or Off.
                    If currentPosition.Column = kPosition.Column AndAlso currentPosition.Row = kPosition.Row Then
                        If Me.dgdKamokuMapping.ActiveCell.ImeMode <> ImeMode.KatakanaHalf AndAlso Me.dgdKamokuMapping.ActiveCell.ImeMode <> ImeMode.Off Then
                            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.KatakanaHalf
                        End If
                    End If
            End Select

        Catch ex As Exception
            UIUtil.ShowErrorMessage("画面でキーを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>各コントロールのキー押下時のキーコードを返す</summary>
    ''' <param name="keyData">コントロールが処理できる値が含まれる Keys 値の列挙体</param>
    ''' <returns>コントロールのキーコード</returns>
    ''' <remarks>各コントロールのキー押下時のキーコードを返す</remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Keys are intercepted here before normal dialog handling, so focus can move between the
        ' sheet and the surrounding controls. Any key not matched falls through to the base
        ' implementation.
        Select Case True
            Case Me.ActiveControl Is Me.btnBaseAffirmation
                ' Shift+Enter or Shift+Tab on the confirm button goes back into the sheet at the
                ' last record's description condition, the mirror of leaving forward from there.
                If keyData = (Keys.Shift + Keys.Enter) OrElse _
                       keyData = (Keys.Shift + Keys.Tab) Then
                    'シートの最終行摘要Condition列にフォーカスを移し抜ける
                    Me.dgdKamokuMapping.ActivePosition = Me.GetMPosition(CellName.TekiyoConditions, Me.dgdKamokuMapping.MaxMRows - 1)
                    Me.dgdKamokuMapping.Select()
                    Return True
                End If

            Case Me.ActiveControl Is Me.cboCategory
                ' Tab from the category combo enters the sheet at the first input cell of record
                ' 0.
                If keyData = Keys.Tab Then
                    Me.dgdKamokuMapping.ActivePosition = Me.GetNextPosition(0)
                    Me.dgdKamokuMapping.Select()
                    Return True
                End If

        End Select
        Return (MyBase.ProcessDialogKey(keyData))
    End Function

    ''' <summary>
    ''' Shift+Tab out of the combo only presets the sheet's active cell to record 0's first input
    ''' cell. Where focus goes is left to the combo's own exit handling.
    ''' </summary>
    Private Sub cboCategory_KeyExit(ByVal sender As Object, ByVal e As GrapeCity.Win.Input.KeyExitEventArgs) Handles cboCategory.KeyExit
        Select Case e.Key
            Case GrapeCity.Win.Input.ExitKeys.Shift_Tab
                Me.dgdKamokuMapping.ActivePosition = Me.GetNextPosition(0)
        End Select
    End Sub

#End Region

#Region " ガイド制御 "

    ''' <summary>
    ''' Runs when the user closes the account guide. AllGuideClose detaches this handler, so guides
    ''' closed by code skip it. On an OK close, the first column of the first selected row is taken
    ''' as the account code.
    ''' </summary>
    Private Sub guiKamoku_GuideClose(ByVal selectData As System.Data.DataSet, ByVal isOKClose As Boolean) Handles guiKamoku.GuideClose
        Try
            Me.dgdKamokuMapping.Focus()
            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable

            If isOKClose Then
                ' The code is converted to an integer before being written, and the same number is
                ' used to look up the account for SetKamoku.
                Dim kamokuCode As Integer = NInt(selectData.Tables(0).Rows(0)(0))
                '入力セルに科目コードをセット
                Me.dgdKamokuMapping.ActiveCell.Text = CStr(kamokuCode)

                SetKamoku(Me.dgdKamokuMapping.ActiveMRowIndex, Me.guiKamoku.GetSelectRow(Me.guiKamoku.GetKamokuNaibuID(kamokuCode)))
                Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.BeginEdit)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("勘定科目ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' On an OK close, columns 0 and 1 of the first selected row are written as the sub-account
    ''' code and name, and editing restarts in the code cell.
    ''' </summary>
    Private Sub guiHojo_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiHojo.GuideClose
        Try
            Me.dgdKamokuMapping.Focus()
            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable

            If IsOKClose Then
                Me.dgdKamokuMapping.ActiveCell.Text = NStr(SelectData.Tables(0).Rows(0)(0))
                Me.GetMCell(CellName.HojoName, Me.dgdKamokuMapping.ActiveMRowIndex).Text = NStr(SelectData.Tables(0).Rows(0)(1))
                Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.BeginEdit)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("補助科目ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the sub-account guide: code from column 0 and name from column 1 of the first
    ''' selected row.
    ''' </summary>
    Private Sub guiBumon_GuideClose(ByVal SelectData As System.Data.DataSet, ByVal IsOKClose As Boolean) Handles guiBumon.GuideClose
        Try
            Me.dgdKamokuMapping.Focus()
            Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable

            If IsOKClose Then
                Me.dgdKamokuMapping.ActiveCell.Text = NStr(SelectData.Tables(0).Rows(0)(0))
                Me.GetMCell(CellName.BumonName, Me.dgdKamokuMapping.ActiveMRowIndex).Text = NStr(SelectData.Tables(0).Rows(0)(1))
                Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.BeginEdit)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("部門ガイド終了時に行う処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " マウスホイール制御 "

    ''' <summary>シートに対するマウスホイール回転時の処理</summary>
    ''' <param name="sender">イベントを起こしたコントロール</param>
    ''' <param name="e">発生したイベント</param>
    ''' <remarks>シートに対するマウスホイール回転時の処理</remarks>
    Private Sub dgdKamokuMapping_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdKamokuMapping.MouseWheel
        ' The wheel scrolls the sheet unless the cursor is on the genre, place condition or
        ' description condition cell. In those three cells the wheel is left alone, apart from the
        ' base handling.
        Try
            Dim currentPosition As GrapeCity.Win.ElTabelle.MPosition = dgdKamokuMapping.ActivePosition

            Dim genrePosition As CellPosition = GetIndex(CellName.GenreID)
            Dim placePosition As CellPosition = GetIndex(CellName.PlaceConditions)
            Dim tekiyoPosition As CellPosition = GetIndex(CellName.TekiyoConditions)

            If (currentPosition.Column <> genrePosition.Column OrElse currentPosition.Row <> genrePosition.Row) AndAlso _
                (currentPosition.Column <> placePosition.Column OrElse currentPosition.Row <> placePosition.Row) AndAlso _
                (currentPosition.Column <> tekiyoPosition.Column OrElse currentPosition.Row <> tekiyoPosition.Row) Then

                UIUtil.MouseWheelScroll(sender, e.Delta)
            End If

        Catch ex As Exception
            UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " ボタンコントロール "

    ''' <summary>確認ボタンを押下した際に呼ばれるイベント</summary>
    ''' <param name="sender">イベントを発生させるコントロール</param>
    ''' <param name="e">イベントの引数</param>
    ''' <remarks>確認ボタンを押下した際に呼ばれるイベント</remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        ' Same as F10: it only checks the sheet and moves focus to the category combo. It does not
        ' save.
        Try
            ' エラーチェック
            If Me.ErrorCheck() = False Then Exit Sub

            Me.cboCategory.Focus()
            Me.ActiveControl = Me.cboCategory

        Catch ex As Exception
            UIUtil.ShowErrorMessage("確認ボタンを押下した時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

#Region " データ制御 "
    ''' <summary>
    ''' IDを元にアカウントを取得できるか確認する
    ''' </summary>
    ''' <returns>True:異常発生</returns>
    Private Function CheckJalnorexID() As Boolean
        ' True means failure, which is the reverse of most checks here: any ReturnCode other than
        ' "00" makes Load show the ID/password message and close. A thrown exception goes to
        ' Load's Catch blocks instead.
        Dim fintechResult As ZaiFwFintechResultModel = fintechUILogic.GetLogin(Me.UserContext)

        If fintechResult.ReturnCode <> "00" Then
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' コントロール初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Function InitControl() As Boolean

        ' Each step returns False at its first failure, and Load then closes the form. A local
        ' logic instance is used here, not the fintechUILogic field.
        Dim logic As New ZaiFwFintechUILogic
        Dim fintechInfoResult As ZaiFwFintechInfoResultModel = logic.GetFintechInfo(Me.UserContext)

        ' The fintech information must pass the bank check before the lists are fetched.
        If ZaiFtUiUtil.CheckReturnCode(Me.UserContext, ZaiFtUiUtil.CheckType.Bank, fintechInfoResult) Then
            Return False
        End If

        ' カテゴリのリストを取得
        Dim categoryListResult As ZaiFwFintechCategoryListResultModel = logic.GetCategoryList(Me.UserContext)
        If ZaiFtUiUtil.CheckReturnCode(Me.UserContext, categoryListResult.ReturnCode, categoryListResult.ReturnMessage) Then
            Return False
        End If

        ' カテゴリのリストを収入・支出、表示順で並び替え
        Dim categories As IEnumerable(Of ZaiFwFintechCategory) = categoryListResult.Categories.OrderByDescending(Function(x) x.Mode).ThenBy(Function(y) y.Sort)
        ' カテゴリコンボボックスにカテゴリをセット
        For Each element As ZaiFwFintechCategory In categories
            ' Categories with Active = -1 are left out. Each item is labelled "[収入]" when Mode is
            ' "income" and "[支出]" for any other Mode, and its Value holds the category ID used
            ' everywhere as currentCategoryID.
            If element.Active <> -1 Then
                Dim item As New GrapeCity.Win.Input.ComboItem
                item.Content = $"[{If(element.Mode = "income", "収入", "支出")}]{element.CategoryName}"
                item.Value = element.CategoryID
                cboCategory.Items.Add(item)
            End If
        Next

        ' カテゴリコンボボックスにアイテムがひとつもない場合は初期処理を中断
        If cboCategory.Items.Count = 0 Then
            Return False
        End If

        ' カテゴリコンボボックスのインデックスを0にする
        cboCategory.SelectedIndex = 0

        ' 選択されているカテゴリのIDを保持する
        currentCategoryID = NStr(CType(cboCategory.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)

        ' ジャンルリストを取得
        genreListResult = logic.GetGenreList(Me.UserContext)
        ' The genre list is kept in the genreListResult field and sorted once, in place, by Sort.
        ' Every later SetGenreItems call therefore lists genres in that order.
        If ZaiFtUiUtil.CheckReturnCode(Me.UserContext, genreListResult.ReturnCode, genreListResult.ReturnMessage) Then
            Return False
        End If
        ' ジャンルを表示順で並び替える
        genreListResult.Genres.Sort(Function(x, y) x.Sort.CompareTo(y.Sort))
        ' ジャンルコンボボックスにジャンルをセット
        SetGenreItems(currentCategoryID)

        'キー項目のIMEモードを設定
        SetKamokuIMEMode()

        'データ入力可能色をセット
        Me.dgdKamokuMapping.DisabledBackColor = System.Drawing.SystemColors.Control

        'シートコントローラー制御
        Me.dgdKamokuMapping.Controller.IsFocusMoveOnEnter = False   'Enter押下時に次セル移動しない
        ' With the sheet's own Enter and Tab moves turned off, dgdKamokuMapping_KeyDown does all
        ' cursor movement.
        Me.dgdKamokuMapping.Controller.IsMoveOnTab = False          'Tab押下時に次セル移動しない
        Me.dgdKamokuMapping.Controller.InitCell()

        ' Binding the handler to the sheet's IME makes Furigana_ResultString fire for text typed
        ' into the sheet.
        Me.Furigana = Me.dgdKamokuMapping.Ime

        ' ProcEnteredCell removes this F4 shortcut when a cell is entered, so it is in force only
        ' until the first cell entry.
        Me.dgdKamokuMapping.Shortcuts.Add(Keys.F4, New Integer() {-1})

        ' 各種ガイドの初期設定
        guiKamoku.InitializeGuide()
        ' All three guides are set up before SetData, which resolves stored internal IDs to codes
        ' through them.
        guiHojo.InitializeGuide()
        guiBumon.InitializeGuide()

        ' One fetch returns the mapping rows for every category plus the basic information. Later
        ' category switches work only against this in-memory copy until the close saves it.
        Dim bLogic As New ZaiFtFintechBusinessLogicGW
        bankMappingData = bLogic.GetMappingBankData(Me.UserContext)
        basicInfo = bankMappingData.BasicInfoData
        mappingBankData = bankMappingData.FintechMappingBankData
        ' Only the first basic-info row is read for the department and project switches.
        With basicInfo.M_ZaiBasicInfo(0)
            Me.isBumonUsing = .BumonKanriShiyoKbn
            Me.isProjectUsing = .ProjectKanriShiyoKbn
        End With

        ' 「確認」 ボタンの、エンターキーでのクリックを禁止する
        Me.btnBaseAffirmation.ExecuteEnterClick = False
        ' 「確認」 ボタンから、Shift+エンターキーでの移動を禁止する
        Me.btnBaseAffirmation.MoveShiftEnter = False

        ' The confirm button's Enter click and Shift+Enter move are turned off above.
        ' ProcessDialogKey handles Shift+Enter from that button instead.
        Return True

    End Function

    ''' <summary>
    ''' 可能ジャンルリストからカテゴリID一致しているジャンルをシートのジャンル入力セルに設定する
    ''' </summary>
    ''' <param name="categoryID">カテゴリID</param>
    ''' <remarks></remarks>
    Private Sub SetGenreItems(ByVal categoryID As String)

        'アクティブシートのテンプレート情報を取得
        Dim template As GrapeCity.Win.ElTabelle.Template = Me.dgdKamokuMapping.Template

        'ジャンル入力セルのセル座標取得
        Dim kpos As CellPosition = GetIndex(CellName.GenreID)

        'テンプレートからジャンルセルのテンプレートを取得
        Dim tCel As GrapeCity.Win.ElTabelle.TCell = template.Cells(kpos.Column, kpos.Row)
        ' The editor belongs to the template cell, so its item list is shared by the genre cell of
        ' every record. Assigning the template back at the end applies the change to the sheet.
        Dim genreCmb As GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor = CType(tCel.Editor, GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor)

        genreCmb.Items.Clear()

        'カテゴリIDが一致するジャンルをコンボボックスにセット
        For Each gr As ZaiFwFintechGenre In genreListResult.Genres.FindAll(Function(x) x.CategoryID = categoryID)
            ' Genres marked Active = -1 are skipped, like inactive categories in InitControl.
            If gr.Active <> -1 Then
                Dim item As New GrapeCity.Win.ElTabelle.Editors.ComboItem
                item.Content = gr.GenreName
                item.Value = gr.GenreID

                'コンボボックスアイテムをセット
                genreCmb.Items.Add(item)
            End If
        Next

        'アクティブシートのジャンルセルのエディタセット
        tCel.Editor = genreCmb
        'アクティブシートのジャンルセルのデータ有効・無効フラグを設定
        tCel.Enabled = If(genreCmb.Items.Count = 0, False, True)
        'ジャンル入力欄有効フラグ更新
        Me.isGenreEnabled = tCel.Enabled

        'アクティブシートのテンプレート情報を更新
        Me.dgdKamokuMapping.Template = template

    End Sub

#End Region

#Region " ファンクションキー有効・無効制御 "

    ''' <summary>
    ''' シート制御時のファンクション制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitFunction()
        ' シート制御時のファンクション無効化処理
        Me.SetFunctionSheet(False)
        ' ガイド制御時のファンクション無効化処理
        Me.SetFunctionGuide(False)
    End Sub

    ''' <summary>
    ''' シート制御時のファンクション制御
    ''' </summary>
    ''' <param name="isSet">True:有効,False:無効</param>
    ''' <remarks></remarks>
    Private Sub SetFunctionSheet(ByVal isSet As Boolean)
        ' Turns the record-editing keys (move up and down, add, insert, delete, page) on with
        ' labels, or off with empty labels. Each key handler checks its Enabled flag before
        ' acting.
        Dim func As Framework.UI.JalnorexFunctionControl = Me.uclBaseFunction
        If isSet Then
            func.F2KeyText = "上へ"
            func.F2Enabled = True
            func.F3KeyText = "下へ"
            func.F3Enabled = True
            func.F6KeyText = "行追加"
            func.F6Enabled = True
            func.F7KeyText = "行挿入"
            func.F7Enabled = True
            func.F8KeyText = "行削除"
            func.F8Enabled = True
            func.SF6KeyText = "明細前進"
            func.SF6Enabled = True
            func.SF7KeyText = "明細後退"
            func.SF7Enabled = True
        Else
            func.F2KeyText = ""
            func.F2Enabled = False
            func.F3KeyText = ""
            func.F3Enabled = False
            func.F6KeyText = ""
            func.F6Enabled = False
            func.F7KeyText = ""
            func.F7Enabled = False
            func.F8KeyText = ""
            func.F8Enabled = False
            func.SF6KeyText = ""
            func.SF6Enabled = False
            func.SF7KeyText = ""
            func.SF7Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ガイド制御時のファンクション制御
    ''' </summary>
    ''' <param name="isSet">True:有効,False:無効</param>
    ''' <remarks></remarks>
    Private Sub SetFunctionGuide(ByVal isSet As Boolean)
        ' Turns the guide keys (show guide, page the guide) on or off. DispGuide turns them on
        ' when a code cell is entered, and LeaveCell turns them off again unless leaving is
        ' cancelled.
        Dim func As Framework.UI.JalnorexFunctionControl = Me.uclBaseFunction
        If isSet Then
            func.F4KeyText = "ガイド" & vbCrLf & "表示"
            func.F4Enabled = True
            func.SF2KeyText = "案内前進"
            func.SF2Enabled = True
            func.SF3KeyText = "案内後退"
            func.SF3Enabled = True
        Else
            func.F4KeyText = ""
            func.F4Enabled = False
            func.SF2KeyText = ""
            func.SF2Enabled = False
            func.SF3KeyText = ""
            func.SF3Enabled = False
        End If
    End Sub
#End Region

#Region " 入力セル制御 "

    ''' <summary>
    ''' The template default turns the IME off for every account code cell. DispGuide switches it to
    ''' the configured mode when the account guide opens.
    ''' </summary>
    Private Sub SetKamokuIMEMode()
        Dim template As GrapeCity.Win.ElTabelle.Template = Me.dgdKamokuMapping.Template

        '科目コードのセル座標取得
        Dim kpos As CellPosition = GetIndex(CellName.KamokuCode)
        '科目コードのセルのIMEモードを変更する
        template.Cells(kpos.Column, kpos.Row).ImeMode = ImeMode.Disable

        'アクティブシートのテンプレート情報を更新
        Me.dgdKamokuMapping.Template = template
    End Sub

    ''' <summary>
    ''' The user setting KamokuInitIMEMode chooses half-width katakana, for reading-based search, or
    ''' IME off.
    ''' </summary>
    Private Function GetKamokuIMEMode() As ImeMode
        If Framework.UI.FwkInputSetting.Instance().KamokuInitIMEMode Then
            Return ImeMode.KatakanaHalf
        Else
            Return ImeMode.Off
        End If
    End Function

    ''' <summary>
    ''' 行内の科目に関連するセルの値を設定する
    ''' </summary>
    ''' <param name="mrowIndex">行番号</param>
    ''' <remarks></remarks>
    Private Sub SetKamoku(ByVal mrowIndex As Integer)
        ' Looks up the account from the code text in the record's account cell and hands the found
        ' row, or whatever GetSelectRow gives for an unknown code, to the overload below.
        Dim naibuID As Integer = Me.guiKamoku.GetKamokuNaibuID(NInt(Me.GetMCell(CellName.KamokuCode, mrowIndex).Text))
        Me.SetKamoku(mrowIndex, Me.guiKamoku.GetSelectRow(naibuID))
    End Sub

    ''' <summary>
    ''' 行内の科目に関連するセルの値を設定する
    ''' </summary>
    ''' <param name="mrowIndex">行番号</param>
    ''' <param name="row">科目</param>
    ''' <remarks></remarks>
    Private Sub SetKamoku(ByVal mrowIndex As Integer, ByVal row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
        ' raw records whether this call switched redraw off. Finally turns it back on only in that
        ' case, so calls made from SetData, which already has redraw off, leave it off.
        Dim raw As Boolean = False
        Try
            If Me.dgdKamokuMapping.Redraw Then
                Me.dgdKamokuMapping.Redraw = False
                raw = True
            End If

            ' Passing Nothing empties the account name and takes the Else branches below, which
            ' clear and disable the sub-account and department cells.
            Me.GetMCell(CellName.KamokuName, mrowIndex).Text = If(row IsNot Nothing, row.HyojiName, String.Empty)

            ' For an account that uses sub-accounts, the cells are enabled and the existing
            ' sub-account code is kept. Its name is re-resolved after SetHojoGuide has pointed the
            ' sub-account guide at this record's account.
            If row IsNot Nothing AndAlso row.HojoShiyoKbn Then
                Me.GetMCell(CellName.HojoCode, mrowIndex).Enabled = True
                Me.GetMCell(CellName.HojoName, mrowIndex).Enabled = True
                Me.SetHojoGuide(mrowIndex)
                Me.GetMCell(CellName.HojoName, mrowIndex).Text = Me.guiHojo.GetHojoName(Me.GetHojoNaibuID(NStr(Me.GetMCell(CellName.HojoCode, mrowIndex).Text)))
            Else
                With Me.GetMCell(CellName.HojoCode, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With
                With Me.GetMCell(CellName.HojoName, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With
            End If

            ' Department cells open when either switch pair holds. Example: departments unused but
            ' projects used, with the account's ProjectShiyoKbn set, enables them. Existing
            ' department text is kept in that case and cleared otherwise.
            If row IsNot Nothing AndAlso ((Me.isBumonUsing AndAlso row.BumonShiyoKbn) OrElse (Me.isProjectUsing AndAlso row.ProjectShiyoKbn)) Then
                Me.GetMCell(CellName.BumonCode, mrowIndex).Enabled = True
                Me.GetMCell(CellName.BumonName, mrowIndex).Enabled = True
                Me.SetBumonGuide(mrowIndex)
            Else
                With Me.GetMCell(CellName.BumonCode, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With
                With Me.GetMCell(CellName.BumonName, mrowIndex)
                    .Text = String.Empty
                    .Enabled = False
                End With
            End If
        Finally
            If raw Then
                Me.dgdKamokuMapping.Redraw = True
            End If
        End Try
    End Sub


#End Region

#Region " データ設定 "

    ''' <summary>画面にデータを設定する</summary>
    ''' <remarks>画面にデータを設定する</remarks>
    Private Sub SetData()

        Try
            ' Setting MaxMRows to 0 empties the sheet. The selected category's rows are then
            ' redrawn from mappingBankData, ordered by Renban.
            Me.dgdKamokuMapping.Redraw = False
            'シートの行数を０にする
            Me.dgdKamokuMapping.MaxMRows = 0

            ' 選択されカテゴリID
            Dim ctid As String = NStr(CType(Me.cboCategory.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)
            Dim mappingBankRows As EnumerableRowCollection(Of ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow)
            mappingBankRows = From o As ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow _
                        In Me.mappingBankData.M_ZaiFintechMappingBank _
                        Where o.CategoryID = ctid Order By o.Renban

            ' A category with no stored rows still gets one blank record, so the sheet is never
            ' empty.
            If mappingBankRows.Count = 0 Then
                Me.AddEmptyMRow()
            Else

                ' The sheet is sized to the row count before the loop, and each stored row fills
                ' the record with the same index.
                Me.dgdKamokuMapping.MaxMRows = mappingBankRows.Count

                Me.dgdKamokuMapping.Controller.InitSheet()

                Dim gPosition As CellPosition = Me.GetIndex(CellName.GenreID)
                Dim placePosition As CellPosition = Me.GetIndex(CellName.PlaceConditions)
                Dim tekiyoPosition As CellPosition = Me.GetIndex(CellName.TekiyoConditions)

                For cnt As Integer = 0 To mappingBankRows.Count - 1

                    Dim rowData As ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow = mappingBankRows(cnt)
                    '-------------------------------------------------
                    ' ジャンル
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, cnt, gPosition.Column, gPosition.Row, rowData.NGenreID)

                    ' 場所名称
                    Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.PlaceName, cnt), rowData.NPlaceName)

                    ' 場所条件
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, cnt, placePosition.Column, placePosition.Row, rowData.NPlaceConditions)

                    ' 科目コード
                    Dim kamokuData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.guiKamoku.GetSelectRow(If(IsDBNull(rowData.NKamokuNaibuID), -1, rowData.KamokuNaibuID))
                    If kamokuData IsNot Nothing Then
                        Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.KamokuCode, cnt), kamokuData.NKamokuCode)
                    Else
                        Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.KamokuCode, cnt), DBNull.Value)
                    End If
                    ' 科目
                    Me.SetKamoku(cnt, kamokuData)

                    ' 補助科目コード
                    If kamokuData IsNot Nothing Then
                        ' The sub-account is filled only when the account uses sub-accounts. The
                        ' cells were already enabled or cleared by SetKamoku above, so here only
                        ' the code and name are written, or blanked when the stored ID has no
                        ' match.
                        If kamokuData.HojoShiyoKbn Then
                            Dim hojoData As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Me.guiHojo.GetSelectRow(If(IsDBNull(rowData.NHojoNaibuID), -1, rowData.HojoNaibuID))
                            If hojoData IsNot Nothing Then
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.HojoCode, cnt), hojoData.HojoCode)
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.HojoName, cnt), hojoData.HyojiName)
                            Else
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.HojoCode, cnt), String.Empty)
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.HojoName, cnt), String.Empty)
                            End If
                        End If

                        ' 部門コード
                        If kamokuData IsNot Nothing AndAlso ((Me.isBumonUsing AndAlso kamokuData.BumonShiyoKbn) OrElse (Me.isProjectUsing AndAlso kamokuData.ProjectShiyoKbn)) Then
                            Dim bumon As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Me.guiBumon.GetSelectRow(If(IsDBNull(rowData.NBumonNaibuID), -1, rowData.BumonNaibuID))
                            If bumon IsNot Nothing Then
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.BumonCode, cnt), bumon.BumonCode)
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.BumonName, cnt), bumon.BumonName)
                            Else
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.BumonCode, cnt), String.Empty)
                                Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.BumonName, cnt), String.Empty)
                            End If
                        End If
                    End If

                    ' 摘要
                    Me.dgdKamokuMapping.Controller.SetDBValue(Me.GetMPosition(CellName.Tekiyo, cnt), rowData.NTekiyo)

                    ' 摘要条件
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, cnt, tekiyoPosition.Column, tekiyoPosition.Row, rowData.NTekiyoConditions)

                Next

            End If

            ' A freshly drawn sheet counts as unchanged, so ErrorCheck skips its empty-record
            ' prompt until the user edits something.
            Me.dgdKamokuMapping.Modified = False

        Finally
            Me.dgdKamokuMapping.Redraw = True
        End Try

    End Sub

    ''' <summary>科目マッピングデータ行作成</summary>
    ''' <remarks>科目マッピングデータ行作成</remarks>
    Private Sub GetData()
        ' With no argument, the category now selected in the combo is used.
        GetData(String.Empty)
    End Sub

    ''' <summary>
    ''' The category switch passes the old ID explicitly, because by then the combo already shows
    ''' the new category.
    ''' </summary>
    Private Sub GetData(ByVal categoryID As String)

        '選択されているカテゴリIDを取得する
        If categoryID = String.Empty Then
            categoryID = NStr(CType(Me.cboCategory.SelectedItem, GrapeCity.Win.Input.ComboItem).Value)
        End If

        '同じカテゴリIDを持つデータ行は削除する
        With mappingBankData
            ' Deleting and then calling AcceptChanges takes this category's old rows out of the
            ' table, so the rows added below replace them rather than sitting beside them.
            ' AcceptChanges also resets the row state of every row left in the table.
            Dim deleteRows = From bankMap As ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow _
                                In .M_ZaiFintechMappingBank _
                                Where bankMap.CategoryID = categoryID
            For Each row As ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow In deleteRows
                row.Delete()
            Next
            .M_ZaiFintechMappingBank.AcceptChanges()
        End With

        '部門フラグを立てる
        Me.guiBumon.IsProject = True
        Me.guiBumon.IsKansetsuhi = True

        ' Renban runs from 1 over non-empty records only. Example: records 0, 1 (empty) and 2 are
        ' saved with Renban 1 and 2.
        Dim rId As Integer = 1
        For i As Integer = 0 To Me.dgdKamokuMapping.MaxMRows - 1

            ' Empty records, as defined by IsEmptyRow, are not stored.
            If Me.IsEmptyRow(i) Then Continue For
            Dim rowData As ZaiFintechMappingBankData.M_ZaiFintechMappingBankRow = mappingBankData.M_ZaiFintechMappingBank.NewM_ZaiFintechMappingBankRow

            ' 事務所ID
            rowData.JimushoID = Me.UserContext.JimushoID
            ' 内部ID
            rowData.NaibuID = Me.UserContext.Komonsaki.NaibuID
            ' カテゴリID
            rowData.CategoryID = categoryID
            ' 連番　
            rowData.Renban = rId
            ' ジャンル
            rowData.NGenreID = UIUtil.GetCellValue(Me.GetMCell(CellName.GenreID, i))
            ' 場所名称
            rowData.NPlaceName = Me.dgdKamokuMapping.Controller.GetDBValue(Me.GetMPosition(CellName.PlaceName, i))
            ' 場所条件
            If Me.GetCellValueForJudgmentEmpty(CellName.PlaceName, i) = String.Empty Then
                rowData.NPlaceConditions = "0"
            Else
                rowData.NPlaceConditions = UIUtil.GetCellValue(Me.GetMCell(CellName.PlaceConditions, i))
            End If
            ' 科目内部ID
            Dim kamokuNaibuID As Integer = Me.guiKamoku.GetKamokuNaibuID(NInt(Me.GetMCell(CellName.KamokuCode, i).Text))
            ' Code lookups that find nothing return -1, which is stored as DBNull.
            rowData.NKamokuNaibuID = IIf(kamokuNaibuID = -1, DBNull.Value, kamokuNaibuID)
            ' 補助科目内部ID
            Me.guiHojo.KamokuNaibuID = kamokuNaibuID
            Dim hojoNaibuID As Integer = Me.GetHojoNaibuID(NStr(Me.GetMCell(CellName.HojoCode, i).Text))
            rowData.NHojoNaibuID = IIf(hojoNaibuID = -1, DBNull.Value, hojoNaibuID)
            ' 部門内部ID
            Dim bumon() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = CType(Me.guiBumon.GuideData.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}'", NStr(Me.GetMCell(CellName.BumonCode, i).Text).Replace("'", "''"))), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
            rowData.NBumonNaibuID = If(bumon.Length = 0, DBNull.Value, CObj(bumon(0).NBumonNaibuID))
            ' 摘要
            rowData.NTekiyo = Me.dgdKamokuMapping.Controller.GetDBValue(Me.GetMPosition(CellName.Tekiyo, i))

            If Me.GetCellValueForJudgmentEmpty(CellName.Tekiyo, i) = String.Empty Then
                rowData.NTekiyoConditions = "0"
            Else
                rowData.NTekiyoConditions = UIUtil.GetCellValue(Me.GetMCell(CellName.TekiyoConditions, i))
            End If
            ' 最終更新者ユーザーID
            rowData.LastUpdateUserID = Me.UserContext.User.UserID

            ' データセットに行を追加
            Me.mappingBankData.M_ZaiFintechMappingBank.AddM_ZaiFintechMappingBankRow(rowData)
            ' The counter advances only for stored records, so Renban has no gaps.
            rId += 1
        Next

    End Sub

#End Region

#Region " エラーチェック制御 "

    ''' <summary>シートの入力チェックを行う</summary>
    ''' <returns>チェック結果</returns>
    ''' <remarks>シートの入力チェックを行う</remarks>
    Private Function ErrorCheck() As Boolean

        Try
            ' Redraw stays off during the whole check and is restored in Finally on every return.
            ' The check runs in order: settle the account cell, validate the focused control,
            ' remove empty records, clear old marks, check codes record by record, then check
            ' conditions.
            Me.dgdKamokuMapping.Redraw = False

            Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartOfData)

            Dim currentPosition As GrapeCity.Win.ElTabelle.MPosition = Me.dgdKamokuMapping.ActivePosition
            ' 科目コードのセル位置を取得
            Dim kPosition As CellPosition = GetIndex(CellName.KamokuCode)
            ' When the cursor is on an account code, the dependent cells are refreshed first, so
            ' the checks below see the right enabled state.
            If currentPosition.Column = kPosition.Column AndAlso currentPosition.Row = kPosition.Row Then
                Me.SetKamoku(currentPosition.MRow)
            End If

            ' The focused control's own validation runs first, and a failure there ends the check.
            If Me.Validate() = False Then
                'フォーカスのある場所がエラーの場合
                Return False
            End If

            ' Empty records are looked for only after an edit. The user is asked before they are
            ' removed. Answering No puts the cursor on the first empty record and fails the check;
            ' any other answer deletes them all.
            If Me.dgdKamokuMapping.Modified Then
                Dim emptyRow As Integer = Me.GetEmptyRowIndex()
                If emptyRow <> -1 Then
                    ' 消去してもいい？
                    If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDelChoseiShosai", "", "", "", "", "", "") = Windows.Forms.DialogResult.No Then
                        Me.dgdKamokuMapping.ActivePosition = GetNextPosition(emptyRow)
                        Me.dgdKamokuMapping.Select()
                        Return False
                    End If
                End If
                Me.DeleteEmptyRow()
            End If

            ' エラー表示クリア
            For i As Integer = 0 To Me.dgdKamokuMapping.MaxMRows - 1
                If Me.dgdKamokuMapping.Controller.IsCellError(Me.GetMPosition(CellName.KamokuCode, i)) Then
                    Me.dgdKamokuMapping.Controller.ClearCellError(Me.GetMPosition(CellName.KamokuCode, i))
                End If
                If Me.dgdKamokuMapping.Controller.IsCellError(Me.GetMPosition(CellName.HojoCode, i)) Then
                    Me.dgdKamokuMapping.Controller.ClearCellError(Me.GetMPosition(CellName.HojoCode, i))
                End If
                If Me.dgdKamokuMapping.Controller.IsCellError(Me.GetMPosition(CellName.BumonCode, i)) Then
                    Me.dgdKamokuMapping.Controller.ClearCellError(Me.GetMPosition(CellName.BumonCode, i))
                End If
                If Me.dgdKamokuMapping.Controller.IsCellError(Me.GetMPosition(CellName.PlaceConditions, i)) Then
                    Me.dgdKamokuMapping.Controller.ClearCellError(Me.GetMPosition(CellName.PlaceConditions, i))
                End If
                If Me.dgdKamokuMapping.Controller.IsCellError(Me.GetMPosition(CellName.TekiyoConditions, i)) Then
                    Me.dgdKamokuMapping.Controller.ClearCellError(Me.GetMPosition(CellName.TekiyoConditions, i))
                End If
            Next

            ' Records are checked top-down, and the first record with an unknown code stops the
            ' check with its guide opened by ErrorCheckGuide.
            For i As Integer = 0 To Me.dgdKamokuMapping.MaxMRows - 1
                If Me.ErrorCheckGuide(i) = False Then
                    Me.dgdKamokuMapping.Select()
                    Return False
                End If
            Next

            ' A place name or description with text needs its condition chosen. Within each record
            ' the place is checked first, and the first gap found is marked, reported and
            ' returned.
            For i As Integer = 0 To Me.dgdKamokuMapping.MaxMRows - 1
                If Me.GetCellValueForJudgmentEmpty(CellName.PlaceName, i) <> String.Empty AndAlso Me.GetMCell(CellName.PlaceConditions, i).Text = String.Empty Then
                    Me.SetCellError(CellName.PlaceConditions, i)
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_PlaceNameConditionsNoSet", "", "", "", "", "", "")
                    Me.dgdKamokuMapping.Select()
                    Return False
                End If
                If Me.GetCellValueForJudgmentEmpty(CellName.Tekiyo, i) <> String.Empty AndAlso Me.GetMCell(CellName.TekiyoConditions, i).Text = String.Empty Then
                    Me.SetCellError(CellName.TekiyoConditions, i)
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Err_TekiyoConditionsNoSet", "", "", "", "", "", "")
                    Me.dgdKamokuMapping.Select()
                    Return False
                End If
            Next

            Return True

        Finally
            ' エラーチェック終了後、画面表示を元に戻す
            Me.dgdKamokuMapping.Redraw = True
        End Try

    End Function

    ''' <summary>
    ''' Runs the code checks for one record in a fixed order: account, then sub-account, then
    ''' department. Open guides are closed first, and between the account and the other two,
    ''' SetHojoGuide and SetBumonGuide point those guides at the record's account, so their codes
    ''' are judged against that account.
    ''' </summary>
    Private Function ErrorCheckGuide(ByVal mrowIndex As Integer) As Boolean
        ' 初期化
        Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartOfData)

        ' 他のガイドを閉じる
        Me.AllGuideClose()

        ' 科目
        If Me.ErrorCheckGuide(CellName.KamokuCode, mrowIndex) = False Then
            Return False
        End If

        Me.SetHojoGuide(mrowIndex)
        Me.SetBumonGuide(mrowIndex)

        ' 補助科目
        If Me.ErrorCheckGuide(CellName.HojoCode, mrowIndex) = False Then
            Return False
        End If

        ' 部門
        If Me.ErrorCheckGuide(CellName.BumonCode, mrowIndex) = False Then
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' ガイドのエラーチェック
    ''' </summary>
    ''' <param name="cName">チェックするセルの名前</param>
    ''' <param name="mrowIndex">行番号</param>
    ''' <returns>True:エラーなし,False:エラー</returns>
    ''' <remarks></remarks>
    Private Function ErrorCheckGuide(ByVal cName As CellName, ByVal mrowIndex As Integer) As Boolean
        ' An empty cell always passes. An unknown code marks the cell, which also moves the cursor
        ' there, clears the matching name, shows the message, opens the guide even if the cell has
        ' text, and returns False.
        Dim mCell As GrapeCity.Win.ElTabelle.MCell = Me.GetMCell(cName, mrowIndex)

        Select Case cName
            Case CellName.KamokuCode
                If mCell.Text <> String.Empty Then
                    If Me.guiKamoku.GetKamokuNaibuID(NInt(mCell.Text)) = -1 Then
                        Me.SetCellError(cName, mrowIndex)
                        '科目名をクリア
                        Me.SetKamoku(mrowIndex, Nothing)
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
                        If Not Me.guiKamoku.IsShowGuide Then
                            Me.DispGuide(Me.guiKamoku, CellName.KamokuCode, False)
                        End If
                        Return False
                    End If
                End If

            Case CellName.HojoCode
                If mCell.Text <> String.Empty Then
                    If Me.GetHojoNaibuID(NStr(mCell.Text)) = -1 Then
                        Me.SetCellError(cName, mrowIndex)
                        '補助科目名をクリア
                        Me.GetMCell(CellName.HojoName, mrowIndex).Text = String.Empty
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode", "", "", "", "", "", "")
                        If Not Me.guiHojo.IsShowGuide Then
                            Me.DispGuide(Me.guiHojo, CellName.HojoCode, False)
                        End If
                        Return False
                    End If
                End If

            Case CellName.BumonCode
                If mCell.Text <> String.Empty Then
                    If Me.guiBumon.GetBumonNaibuID(NStr(mCell.Text)) = -1 Then
                        Me.SetCellError(cName, mrowIndex)
                        '部門名をクリア
                        Me.GetMCell(CellName.BumonName, mrowIndex).Text = String.Empty
                        UIUtil.ShowMessage(Me.UserContext, "Zai_Err_BumonProjectCode", "", "", "", "", "", "")
                        If Not Me.guiBumon.IsShowGuide Then
                            Me.DispGuide(Me.guiBumon, CellName.BumonCode, False)
                        End If
                        Return False
                    End If
                End If

        End Select

        Return True
    End Function

    ''' <summary>
    ''' セルのエラー設定
    ''' </summary>
    ''' <param name="cName">セルの名前</param>
    ''' <param name="mrowIndex">行番号</param>
    ''' <remarks></remarks>
    Private Sub SetCellError(ByVal cName As CellName, ByVal mrowIndex As Integer)
        ' Marking a cell also moves the cursor to it, so every error leaves the cursor on the cell
        ' concerned.
        Dim pos As GrapeCity.Win.ElTabelle.MPosition = Me.GetMPosition(cName, mrowIndex)
        Me.dgdKamokuMapping.Controller.SetCellError(pos)
        Me.dgdKamokuMapping.ActivePosition = pos
    End Sub

#End Region

#Region " 行操作制御 "

    ''' <summary>
    ''' Appends at the end, since MaxMRows is one past the last index.
    ''' </summary>
    Private Sub AddEmptyMRow()
        AddEmptyMRow(Me.dgdKamokuMapping.MaxMRows)
    End Sub

    ''' <summary>
    ''' 空行追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddEmptyMRow(ByVal InsertIndex As Integer)
        ' An index at or past the end appends a line and is then pointed at the new last record.
        ' Example: with 3 records and index 3, AddLine makes 4 records and index 3 is initialised.
        ' A smaller index inserts in place.
        If Me.dgdKamokuMapping.MaxMRows <= InsertIndex Then
            Me.dgdKamokuMapping.Controller.AddLine()
            InsertIndex = Me.dgdKamokuMapping.MaxMRows - 1
        Else
            Me.dgdKamokuMapping.Controller.InsertLine(InsertIndex)
        End If
        Me.InitMRow(InsertIndex)
    End Sub

    Private Sub InitMRow(ByVal mRowIndex As Integer)
        'コントロールはクリアするがデータは消さない値で行をクリアする
        Me.dgdKamokuMapping.MRows(mRowIndex).Clear(GrapeCity.Win.ElTabelle.DataTransferMode.BeforeChange)
        'ジャンルコンボボックスの最初のアイテムをデフォルトに設定
        Dim gmc As GrapeCity.Win.ElTabelle.MCell = Me.GetMCell(CellName.GenreID, mRowIndex)
        ' The genre cell is enabled only when SetGenreItems gave its editor at least one item, so
        ' Items(0) exists whenever it is read here. New records default to the first genre.
        If gmc.Enabled Then
            gmc.Text = NStr(CType(CType(gmc.Editor, GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor).Items(0), GrapeCity.Win.ElTabelle.Editors.ComboItem).Content)
        End If
        ' Starting with no account leaves the record's sub-account and department cells empty and
        ' disabled.
        Me.SetKamoku(mRowIndex, Nothing)
    End Sub

    ''' <summary>
    ''' Only place name, the three codes and the description decide emptiness. A record holding just
    ''' a genre or conditions still counts as empty and is dropped by GetData and DeleteEmptyRow.
    ''' </summary>
    Private Function IsEmptyRow(ByVal mrow As Integer) As Boolean

        If Me.GetCellValueForJudgmentEmpty(CellName.PlaceName, mrow) = String.Empty _
            AndAlso Me.GetCellValueForJudgmentEmpty(CellName.KamokuCode, mrow) = String.Empty _
            AndAlso Me.GetCellValueForJudgmentEmpty(CellName.HojoCode, mrow) = String.Empty _
            AndAlso Me.GetCellValueForJudgmentEmpty(CellName.BumonCode, mrow) = String.Empty _
            AndAlso Me.GetCellValueForJudgmentEmpty(CellName.Tekiyo, mrow) = String.Empty _
            Then
            Return True
        End If

        Return False

    End Function

    Private Function GetCellValueForJudgmentEmpty(ByVal cName As CellName, ByVal mrow As Integer) As String
        ' After RemoveSpace, CR and LF are also stripped, so a cell left with only line breaks
        ' counts as empty.
        Return RemoveSpace(Me.GetMCell(cName, mrow).Text).Replace(ControlChars.Cr, "").Replace(ControlChars.Lf, "")
    End Function

    ''' <summary>
    ''' Index of the first empty record, or -1 when there is none.
    ''' </summary>
    Private Function GetEmptyRowIndex() As Integer
        For i As Integer = 0 To Me.dgdKamokuMapping.MaxMRows - 1
            If Me.IsEmptyRow(i) Then
                Return i
            End If
        Next
        Return -1
    End Function

    Private Sub DeleteEmptyRow()
        Try
            Me.dgdKamokuMapping.Redraw = False

            ' Deleting from the bottom up keeps the indices of records not yet visited from
            ' shifting.
            For i As Integer = Me.dgdKamokuMapping.MaxMRows - 1 To 0 Step -1
                If Me.IsEmptyRow(i) Then
                    Me.dgdKamokuMapping.Controller.DeleteLine(i)
                End If
            Next

            ' 全ての行の削除ができてしまう為、空行が必ず１行は存在するようにしている
            If Me.dgdKamokuMapping.MaxMRows = 0 Then
                Me.AddEmptyMRow()
                ' The blank record put back here does not count as an edit.
                Me.dgdKamokuMapping.Modified = False
            End If
        Finally
            Me.dgdKamokuMapping.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' The first input cell of a record: the genre cell when the genre list is in use, otherwise
    ''' the place name cell.
    ''' </summary>
    Private Function GetNextPosition(ByVal mrowIndex As Integer) As GrapeCity.Win.ElTabelle.MPosition

        'ジャンルまたは場所名称のセル位置を取得
        If Me.isGenreEnabled Then
            Return Me.GetMPosition(CellName.GenreID, mrowIndex)
        Else
            Return Me.GetMPosition(CellName.PlaceName, mrowIndex)
        End If


    End Function

#End Region

#Region " セル操作制御 "

    ''' <summary>
    ''' Each DispGuide is tried in turn, and Select Case True stops at the first one whose code cell
    ''' is active. With isJudgementValue True, a cell that already holds text only gets the guide
    ''' keys turned on, and no guide opens.
    ''' </summary>
    Private Sub ProcEnteredCell()

        ' ガイド呼び出しショートカットキーを外す
        Me.dgdKamokuMapping.Shortcuts.Remove(Keys.F4)

        '----------------------------------
        'この下に続くカラムのフォーカスが移ったときの処理
        '----------------------------------
        'ガイドが起動しているかチェックする
        Select Case True
            Case Me.DispGuide(Me.guiKamoku, CellName.KamokuCode)

            Case Me.DispGuide(Me.guiHojo, CellName.HojoCode)

            Case Me.DispGuide(Me.guiBumon, CellName.BumonCode)

            Case Else
                ' 何もしない
        End Select
    End Sub

    ''' <summary>
    ''' True means the move out of the cell should be cancelled. Only the code cells can return
    ''' True, and only when isErrorCheck is set. Leaving a code cell closes its guide and refreshes
    ''' the dependent name. Leaving the place name or description syncs its condition.
    ''' </summary>
    Private Function ProcLeaveCell(ByVal isErrorCheck As Boolean) As Boolean

        ' The active position is read after this key action.
        Me.dgdKamokuMapping.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.StartOfData)
        Dim currentPosition As GrapeCity.Win.ElTabelle.MPosition = Me.dgdKamokuMapping.ActivePosition

        '科目コードのセル位置を取得
        Dim kPosition As CellPosition = GetIndex(CellName.KamokuCode)
        '補助科目コードのセル位置を取得
        Dim hPosition As CellPosition = GetIndex(CellName.HojoCode)
        '部門コードのセル位置を取得
        Dim bPosition As CellPosition = GetIndex(CellName.BumonCode)

        '場所名称のセル位置を取得
        Dim placePosition As CellPosition = GetIndex(CellName.PlaceName)
        Dim placeConditionsPosition As CellPosition = GetIndex(CellName.PlaceConditions)

        '摘要のセル位置を取得
        Dim tekiyoPosition As CellPosition = GetIndex(CellName.Tekiyo)
        Dim tekiyoConditionsPosition As CellPosition = GetIndex(CellName.TekiyoConditions)

        If currentPosition.Column = kPosition.Column AndAlso currentPosition.Row = kPosition.Row Then
            '科目コードのガイドを終了処理をする
            If Me.guiKamoku.IsShowGuide Then
                Me.guiKamoku.DeleteGuide()
                Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
            End If
            ' With the check on, an unknown account code keeps the cursor in the cell. Otherwise
            ' SetKamoku refreshes the name and dependent cells from whatever was typed.
            If isErrorCheck Then
                If Me.ErrorCheckGuide(CellName.KamokuCode, currentPosition.MRow) = False Then
                    Return True
                End If
            End If
            Me.SetKamoku(currentPosition.MRow)

        ElseIf currentPosition.Column = hPosition.Column AndAlso currentPosition.Row = hPosition.Row Then
            '補助科目ガイドを終了処理をする
            If Me.guiHojo.IsShowGuide Then
                Me.guiHojo.DeleteGuide()
                Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
            End If
            ' Same as the account branch: a failed check cancels the move, and otherwise the
            ' sub-account name is filled from the code.
            If isErrorCheck Then
                If Me.ErrorCheckGuide(CellName.HojoCode, currentPosition.MRow) = False Then
                    Return True
                End If
            End If
            Dim naibuID As Integer = Me.GetHojoNaibuID(NStr(Me.GetMCell(CellName.HojoCode, currentPosition.MRow).Text))
            Me.GetMCell(CellName.HojoName, currentPosition.MRow).Text = Me.guiHojo.GetHojoName(naibuID)

        ElseIf currentPosition.Column = bPosition.Column AndAlso currentPosition.Row = bPosition.Row Then
            '部門ガイドを終了処理をする
            If Me.guiBumon.IsShowGuide Then
                Me.guiBumon.DeleteGuide()
                Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Disable
            End If
            ' Same as the account branch for departments: a failed check cancels the move, and
            ' otherwise the department name is filled from the code.
            If isErrorCheck Then
                If Me.ErrorCheckGuide(CellName.BumonCode, currentPosition.MRow) = False Then
                    Return True
                End If
            End If
            Dim naibuID As Integer = Me.guiBumon.GetBumonNaibuID(NStr(Me.GetMCell(CellName.BumonCode, currentPosition.MRow).Text))
            Me.GetMCell(CellName.BumonName, currentPosition.MRow).Text = Me.guiBumon.GetBumonName(naibuID)

        ElseIf currentPosition.Column = placePosition.Column AndAlso currentPosition.Row = placePosition.Row Then

            ' The condition follows the place name: blank text resets a non-zero condition to 0,
            ' and text entered while the condition is 0 sets it to 1. Example: typing a name into
            ' a fresh record moves its condition from 0 to 1.
            If Me.dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                If NInt(UIUtil.GetCellValue(Me.GetMCell(CellName.PlaceConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) <> 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, placeConditionsPosition.Column, placeConditionsPosition.Row, 0)
                End If
            Else
                If NInt(UIUtil.GetCellValue(Me.GetMCell(CellName.PlaceConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) = 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, placeConditionsPosition.Column, placeConditionsPosition.Row, 1)
                End If
            End If

        ElseIf currentPosition.Column = tekiyoPosition.Column AndAlso currentPosition.Row = tekiyoPosition.Row Then

            ' The description condition follows the same rule as the place condition.
            If Me.dgdKamokuMapping.ActiveCell.Text.Trim = String.Empty Then
                If NInt(UIUtil.GetCellValue(Me.GetMCell(CellName.TekiyoConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) <> 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, tekiyoConditionsPosition.Column, tekiyoConditionsPosition.Row, 0)
                End If
            Else
                If NInt(UIUtil.GetCellValue(Me.GetMCell(CellName.TekiyoConditions, Me.dgdKamokuMapping.ActiveMRowIndex))) = 0 Then
                    UIUtil.SetSheetValue(Me.dgdKamokuMapping, Me.dgdKamokuMapping.ActiveMRowIndex, tekiyoConditionsPosition.Column, tekiyoConditionsPosition.Row, 1)
                End If
            End If

        End If

        ' All other cells, and code cells that passed or were not checked, let the move go ahead.
        Return False
    End Function

    ''' <summary>
    ''' 指定された行のすべてセルのエラー表示をクリアする
    ''' </summary>
    ''' <param name="mrowIndex">行番号</param>
    ''' <remarks></remarks>
    Private Sub ClearMRowError(ByVal mrowIndex As Integer)
        ' Clears the error mark on every cell position of the record, whether or not it is set.
        For Each spos As CellPosition In indexDictionary.Values
            Me.dgdKamokuMapping.Controller.ClearCellError(New GrapeCity.Win.ElTabelle.MPosition(mrowIndex, spos.Column, spos.Row))
        Next
    End Sub

    ''' <summary>
    ''' Clears one cell's error mark only when one is set.
    ''' </summary>
    Private Sub ClearCellError(ByVal mrowIndex As Integer, ByVal cName As CellName)
        Dim pos As GrapeCity.Win.ElTabelle.MPosition = Me.GetMPosition(cName, mrowIndex)
        If Me.dgdKamokuMapping.Controller.IsCellError(pos) Then
            Me.dgdKamokuMapping.Controller.ClearCellError(pos)
        End If
    End Sub

    ''' <summary>
    ''' Default form used on cell entry: a cell that already has text gets the guide keys but no
    ''' guide.
    ''' </summary>
    Private Function DispGuide(ByVal guide As Framework.UI.JalnorexGuide2, ByVal cName As CellName) As Boolean
        Return DispGuide(guide, cName, True)
    End Function

    ''' <summary>
    ''' アクティブ位置がガイドの呼び出し位置かを判断しガイドを表示する
    ''' </summary>
    ''' <param name="guide">ガイドオブジェクト</param>
    ''' <param name="cName">セルの名前</param>
    ''' <returns>True:ガイドを表示した,False:ガイドを表示していない</returns>
    ''' <remarks></remarks>
    Private Function DispGuide(ByVal guide As Framework.UI.JalnorexGuide2, ByVal cName As CellName, ByVal isJudgementValue As Boolean) As Boolean
        ' Returns True when the active cell is this guide's code cell, whether or not a guide was
        ' actually opened, and False otherwise. Callers use that to stop trying the other guides.
        Dim currentPosition As GrapeCity.Win.ElTabelle.MPosition = Me.dgdKamokuMapping.ActivePosition
        Dim ePosition As CellPosition = GetIndex(cName)
        If currentPosition.Column = ePosition.Column AndAlso currentPosition.Row = ePosition.Row Then
            Me.SetFunctionGuide(True)
            ' The sub-account guide is pointed at the record's account before anything else, even
            ' when no guide will open.
            If TypeOf guide Is frmZaiFwHojoKamokuGuide Then
                Me.SetHojoGuide(currentPosition.MRow)
            End If
            If isJudgementValue Then
                If Me.dgdKamokuMapping.ActiveCell.Text <> String.Empty Then
                    Return True
                End If
            End If
            ' ターゲット座標を必ず上書きする
            guide.TargetMRowSheetPosition = currentPosition
            ' Before opening, each guide gets its own IME mode and record context: the configured
            ' mode for accounts, IME off and the record's account for sub-accounts, IME off and
            ' the usage flags for departments. Any other guide type is opened with no data.
            Select Case True
                Case TypeOf guide Is frmZaiFwKamokuGuide
                    Me.dgdKamokuMapping.ActiveCell.ImeMode = GetKamokuIMEMode()
                    Me.guiKamoku.DisplayGuide()
                Case TypeOf guide Is frmZaiFwHojoKamokuGuide
                    Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Off
                    Me.SetHojoGuide(currentPosition.MRow)
                    Me.guiHojo.DisplayGuide()
                Case TypeOf guide Is frmZaiFwBumonGuide
                    Me.dgdKamokuMapping.ActiveCell.ImeMode = ImeMode.Off
                    Me.SetBumonGuide(currentPosition.MRow)
                    Me.guiBumon.DisplayGuide()
                Case Else
                    guide.DisplayGuide(Nothing)
            End Select
            Return True
        End If
        Return False
    End Function

    Private Sub SetHojoGuide(ByVal mrowIndex As Integer)
        ' A code with no match gives -1 as the account for the sub-account guide.
        guiHojo.KamokuNaibuID = guiKamoku.GetKamokuNaibuID(NInt(Me.GetMCell(CellName.KamokuCode, mrowIndex).Text))
    End Sub

    ' 科目から部門ガイドを表示かどうか設定する
    Private Sub SetBumonGuide(ByVal mrowIndex As Integer)
        ' The department flags come from both switch pairs: Hassei and Kyotsuhi follow department
        ' use, IsProject and Kansetsuhi follow project use. Example: departments used, projects
        ' not, and the account uses departments gives True, True, False, False. An unknown account
        ' code sets all four to False.
        Dim kamokuNaibuID As Integer = Me.guiKamoku.GetKamokuNaibuID(NInt(Me.GetMCell(CellName.KamokuCode, mrowIndex).Text))
        Dim kamoku As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Me.guiKamoku.GetSelectRow(kamokuNaibuID)
        If Me.isBumonUsing AndAlso kamoku IsNot Nothing AndAlso kamoku.BumonShiyoKbn Then
            Me.guiBumon.IsHasseiBumon = True
            Me.guiBumon.IsKyotsuhiBumon = True
        Else
            Me.guiBumon.IsHasseiBumon = False
            Me.guiBumon.IsKyotsuhiBumon = False
        End If

        If Me.isProjectUsing AndAlso kamoku IsNot Nothing AndAlso kamoku.ProjectShiyoKbn Then
            Me.guiBumon.IsProject = True
            Me.guiBumon.IsKansetsuhi = True
        Else
            Me.guiBumon.IsProject = False
            Me.guiBumon.IsKansetsuhi = False
        End If
    End Sub

    ''' <summary>
    ''' An empty code is swapped for a fixed placeholder string before the lookup.
    ''' </summary>
    Private Function GetHojoNaibuID(ByVal hojoCode As String) As Integer
        Return Me.guiHojo.GetHojoNaibuID(If(hojoCode = String.Empty, "未入力補助コード", hojoCode))
    End Function

#End Region

#Region " ガイド制御 "

    ''' <summary>
    ''' すべてのガイドを閉じる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AllGuideClose()
        '科目ガイドを終了処理をする
        If Me.guiKamoku.IsShowGuide Then
            ' The GuideClose handler is detached while the guide is closed by code, so the close
            ' does not refocus the sheet or write a selection into the cell. Finally re-attaches
            ' it even if DeleteGuide throws. The other two guides follow the same pattern.
            Try
                RemoveHandler Me.guiKamoku.GuideClose, AddressOf Me.guiKamoku_GuideClose
                Me.guiKamoku.DeleteGuide()
            Finally
                AddHandler Me.guiKamoku.GuideClose, AddressOf Me.guiKamoku_GuideClose
            End Try
        End If

        '補助科目ガイドを終了処理をする
        If Me.guiHojo.IsShowGuide Then
            Try
                RemoveHandler Me.guiHojo.GuideClose, AddressOf Me.guiHojo_GuideClose
                Me.guiHojo.DeleteGuide()
            Finally
                AddHandler Me.guiHojo.GuideClose, AddressOf Me.guiHojo_GuideClose
            End Try
        End If

        '部門ガイドを終了処理をする
        If Me.guiBumon.IsShowGuide Then
            Try
                RemoveHandler Me.guiBumon.GuideClose, AddressOf Me.guiBumon_GuideClose
                Me.guiBumon.DeleteGuide()
            Finally
                AddHandler Me.guiBumon.GuideClose, AddressOf Me.guiBumon_GuideClose
            End Try
        End If

    End Sub

    ''' <summary>
    ''' ガイドを閉じる際にデータを設定する
    ''' </summary>
    ''' <param name="guide"></param>
    ''' <remarks></remarks>
    Private Sub DeleteGuideAndSetData(ByVal guide As Framework.UI.JalnorexGuide2)
        ' The dataset DeleteGuide returns holds the highlighted entry, and its "Code" column from
        ' the first row is written to the active cell. When no dataset comes back, the cell keeps
        ' its text.
        Dim gd As DataSet = guide.DeleteGuide()
        If gd IsNot Nothing Then
            Me.dgdKamokuMapping.ActiveCell.Text = NStr(gd.Tables(0)(0)("Code"))
        End If
    End Sub

#End Region

#End Region

End Class
