' Lets the user maintain a list of accounting-data export instructions. Each grid row shows one
' instruction's title and the names of its data, closing-entry and detail/total categories, and
' the row's 1-based position is that instruction's SortNumber. On load the form takes an exclusion
' lock, fetches the instruction, detail and category-name tables through the service gateway, and
' fills the grid. On closing it saves through the same gateway only when isChanged is set, then
' releases the lock. Row add, insert, delete and copy keys edit the grid and keep SortNumber, and
' the detail rows keyed by SerialNumber, in step with it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports GrapeCity.Win.ElTabelle
Imports System.ComponentModel

''' --------------------------------------------------------------------------------
''' <summary>
'''     会計データ抽出指示登録･訂正(表題設定)のクラスです。
''' </summary>
''' <remarks>
''' </remarks>
''' --------------------------------------------------------------------------------
<Global.Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersionAttribute("11.0.1")> _
Partial Public Class frmZaiSpKaikeiDataHyodaiInput
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region " 列挙体 "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     表題設定列のインデックスを指定します。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Enum HyodaiColumn As Integer
        ''' <summary>表題列</summary>
        Hyodai
        ''' <summary>データ区分列</summary>
        DataKbn
        ''' <summary>決算仕訳区分列</summary>
        KessanShiwakeKbn
        ''' <summary>明細合計区分列</summary>
        MeisaiGokeiKbn
        ''' <summary>設定ボタン列</summary>
        SetteiButton
    End Enum

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     区分名称IDを指定します。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Enum KbnNameId As Integer
        ''' <summary>データ区分ID</summary>
        DataKbn = 70
        ''' <summary>決算仕訳区分ID</summary>
        KessanShiwakeKbn = 71
        ''' <summary>明細合計区分ID</summary>
        MeisaiGokeiKbn = 72
    End Enum

#End Region

#Region " 定数・変数 "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     シートに表示する最小行数
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Const DefaultMinRow As Integer = 20

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     行削除要否
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Const ZaiConDelete As String = "Zai_Con_Delete"

    ''' <summary>表題設定入力情報（抽出指示情報以外）</summary>
    Private hyodaiInputData As ZaiSpKaikeiDataHyodaiInputResultData

    ''' <summary>詳細設定画面用データホルダ</summary>
    Private shosaiInputHolder As ZaiSpKaikeiDataShosaiInputHolder

    ''' <summary>変更フラグ(True : 変更有り,  False : 変更無し)</summary>
    Private isChanged As Boolean

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     排他解除制御用パラメータ
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private exclusionKey As Framework.Data.ExclusionResultData.ExclusionParameters

#End Region

#Region " コンストラクタ "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     インスタンスを初期化します。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

#End Region

#Region " フォーム初期化処理 "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームを初期化します。
    ''' </summary>
    ''' <param name="sender">イベントを発生させるControl</param>
    ''' <param name="e">イベントのデータ<see cref="System.EventArgs">EventArgs</see>
    '''     が格納されています。</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiSpKaikeiDataHyodaiInput_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' The lock is registered before any data is read, so a form that cannot get it closes
        ' without loading anything. Any exception later in loading, including inside
        ' SetDataToForm, is reported and also closes the form.
        Try
            '------------------------------------------------
            '排他制御
            '------------------------------------------------
            Me.exclusionKey = New Framework.Data.ExclusionResultData.ExclusionParameters
            ' A fresh GUID for each form instance identifies this lock registration, and the same
            ' key object is passed to ExclusionRelease in the Closing handler.
            exclusionKey.ExclusionGuid = System.Guid.NewGuid.ToString()             'ガイド
            exclusionKey.JimushoID = Me.UserContext.JimushoID                       '事務所ID
            ' When IsKomonsakiUser is set, the lock carries the user ID, the client's internal ID,
            ' both fiscal-year ranges and the subsystem ID, and the user ID is appended to ZaiH so
            ' each such user gets a distinct function ID. Other users lock with only the office ID
            ' and the plain ZaiH.
            If Me.UserContext.User.IsKomonsakiUser Then
                exclusionKey.UserID = Me.UserContext.User.UserID                        'ログインユーザ
                exclusionKey.NaibuID = Me.UserContext.Komonsaki.NaibuID                 '内部ID
                exclusionKey.FromNendo = Me.UserContext.Komonsaki.FromBasicJigyoNendo   'FROM基本事業年度
                exclusionKey.ToNendo = Me.UserContext.Komonsaki.ToBasicJigyoNendo       'TO基本事業年度
                exclusionKey.SystemFromNendo = Me.UserContext.Komonsaki.FromJigyoNendo  'FROM事業年度
                exclusionKey.SystemToNendo = Me.UserContext.Komonsaki.ToJigyoNendo      'TO事業年度
                exclusionKey.SubSystemID = Me.UserContext.SubSystemID                   'サブシステムID
                exclusionKey.DetailesFuncID = "ZaiH" + Me.UserContext.User.UserID    '画面機能ID
            Else
                exclusionKey.DetailesFuncID = "ZaiH"
            End If
            ' The registration is made at the Ids exclusion level, and its CheckResult decides
            ' whether the form may continue.
            Dim flgKey As Framework.Data.ExclusionResultData = New Framework.UI.ExclusionController().ExclusionRegister(Me.UserContext, exclusionKey, Framework.Data.ExclusionResultData.ExclusionLevel.Ids, False)
            If Not flgKey.CheckResult Then
                'エラーメッセージを表示する。
                Framework.UI.UIUtil.ShowMessage(Me.UserContext, "Zai_Err_KaikeiDataExclusion", "", "", "", "", "", "")
                ' The form is minimized and hidden before CloseMe so it does not appear to the
                ' user. Return skips all data loading, so hyodaiInputData stays unset.
                Me.WindowState = FormWindowState.Minimized
                'フォームを閉じる
                Me.Hide()
                CloseMe()
                Return
            End If

            ' isChanged is cleared before any data exists. Only data-changing actions set it back
            ' to True, and it alone decides whether closing saves anything.
            Me.isChanged = False

            '詳細設定画面用DataHolderの生成
            Me.shosaiInputHolder = New ZaiSpKaikeiDataShosaiInputHolder

            ' 表題設定データを取得する
            Dim syori As New ServiceGateway.ZaiSpKaikeiDataHyodaiInputBusinessLogicGW()
            ' The result holds the instruction table, its detail table and the category-name table
            ' read by GetKbnName. Every later edit works on this in-memory object until
            ' UpdateShijiData sends it back through SetData.
            Me.hyodaiInputData = syori.GetData(Me.UserContext)
            syori = Nothing

            'フォーカス移動を無効にする
            Me.dgdKaikeiDataHyodai.Controller.IsMoveOnTab = False
            ' With the grid's own Tab and Enter moves turned off, the KeyDown handler and
            ' ProcessDialogKey decide every keyboard move of the cursor.
            Me.dgdKaikeiDataHyodai.Controller.IsFocusMoveOnEnter = False

            'シートを初期化する
            Me.dgdKaikeiDataHyodai.Controller.InitCell()

            'データをフォームにセット
            SetDataToForm()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("会計データ抽出指示登録・訂正（表題設定）画面の初期処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
            Call CloseMe()
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     フォームを終了します。
    ''' </summary>
    ''' <param name="sender">イベントを発生させるControl</param>
    ''' <param name="e">イベントのデータ<see cref="System.EventArgs">EventArgs</see>
    '''     が格納されています。</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub frmZaiSpKaikeiDataHyodaiInput_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        ' Closing never cancels. UpdateShijiData saves only when isChanged is True, and a save
        ' error is just reported. The Finally releases the lock with the key built in Load whether
        ' or not the save worked.
        Try
            ' 変更を確定
            UpdateShijiData()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面終了中にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '------------------------------------------------
            '排他解除
            '------------------------------------------------
            Call (New Framework.UI.ExclusionController).ExclusionRelease(Me.UserContext, Me.exclusionKey, True)
        End Try
    End Sub

#End Region

#Region " 抽出指示明細シートイベント "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     抽出指示シートのセルの値が変更された場合の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させるControl</param>
    ''' <param name="e">イベントのデータが格納されています。</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub dgdKaikeiDataHyodai_CellNotify(ByVal sender As Object, ByVal e As MCellNotifyEventArgs) Handles dgdKaikeiDataHyodai.CellNotify
        Try
            ' Only button clicks are acted on; other cell notifications are ignored.
            If e.Name = CellNotifyEvents.ButtonClick Then
                ' MRow is zero-based while sort numbers start at 1, so a click on the third grid
                ' row (MRow 2) opens the instruction with sort number 3.
                Me.SetteiButtonClick(e.Position.MRow + 1)
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("設定ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub


    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     シートでキーが押された場合の処理を行います。
    ''' </summary>
    ''' <param name="sender">イベントを発生させるControl</param>
    ''' <param name="e">イベントのデータが格納されています。</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub dgdKaikeiDataHyodai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdKaikeiDataHyodai.KeyDown
        Dim activePos As MPosition
        Dim col As Integer
        Dim mrow As Integer
        Try
            activePos = Me.dgdKaikeiDataHyodai.ActivePosition
            col = activePos.Column
            mrow = activePos.MRow
            ' Keyboard movement is limited to the Settei column. There, Enter acts like clicking
            ' the button, and Tab and Shift+Tab step one row down or up. At either end of the
            ' grid, Tab or Shift+Tab moves focus to the confirm button.
            If (col = HyodaiColumn.SetteiButton) Then
                If (e.KeyCode = Keys.Enter) Then
                    'Enterキーが押下された場合、設定ボタンの処理を行う
                    Me.SetteiButtonClick(mrow + 1)
                    e.Handled = True
                ElseIf (e.KeyCode = Keys.Tab) AndAlso Not e.Shift Then
                    '最終行の場合は確認ボタンへ移動
                    '最終行よりも上にある行ならば、次行の設定列へ移動
                    If (mrow = Me.dgdKaikeiDataHyodai.MaxMRows - 1) Then
                        ' Tab on the last zero-based row (MaxMRows - 1, e.g. row 19 of 20) leaves
                        ' the grid for the confirm button instead of stepping down.
                        Me.btnBaseAffirmation.Focus()
                    Else
                        ' The column stays SetteiButton, so Tab walks down the Settei buttons only
                        ' and never enters the text columns.
                        Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(mrow + 1, HyodaiColumn.SetteiButton, 0)
                    End If
                    e.Handled = True

                ElseIf (e.KeyCode = Keys.Tab) AndAlso e.Shift Then
                    'Shift+TABキーが押下された場合
                    '1行目の場合は確認ボタンへ移動
                    If (mrow = 0) Then
                        ' Shift+Tab on row 0 goes to the confirm button. ProcessDialogKey then
                        ' sends Tab from the button back to row 0 and Shift+Tab to the last row,
                        ' so focus cycles between the grid and the button.
                        Me.btnBaseAffirmation.Focus()
                    Else
                        Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(mrow - 1, HyodaiColumn.SetteiButton, 0)
                    End If
                    e.Handled = True
                End If

            Else
                '設定ボタン以外のセルにいる場合は、TAB遷移を行わない
                If (e.KeyCode = Keys.Tab) Then
                    ' Marking Tab handled keeps it from moving the cursor out of a cell that is
                    ' not in the Settei column.
                    e.Handled = True
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("抽出指示シートでキーが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " 子画面関係 "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     子フォームが閉じられた場合の処理を行います。
    ''' </summary>
    ''' <param name="childFormName">閉じられた子フォームのクラス名 </param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Public Overrides Sub ChildFormClosed(ByVal childFormName As String)
        Try
            ' 抽出指示が変更されている場合
            If (Me.shosaiInputHolder.IsExportShijiEdit) Then
                ' The child form edited the copies made in SetteiButtonClick. Only when it sets
                ' IsExportShijiEdit are both tables replaced wholesale by fresh copies of the
                ' holder's tables, so a child closed without edits leaves this form's data
                ' untouched.
                Me.hyodaiInputData.ZaiKaikeiDataExportShiji = CType(Me.shosaiInputHolder.ZaiKaikeiDataExportShiji.Copy(), ZaiKaikeiDataExportShijiData)
                Me.hyodaiInputData.ZaiKaikeiDataExportShijiShosai = CType(Me.shosaiInputHolder.ZaiKaikeiDataExportShijiShosai.Copy(), ZaiKaikeiDataExportShijiShosaiData)
                ' Clearing the flag stops a later ChildFormClosed call from copying the same data
                ' back again.
                Me.shosaiInputHolder.IsExportShijiEdit = False
                ' The edited row is then redrawn from the instruction with the holder's
                ' SelectSerialNumber at grid row SelectSortNumber - 1. That serial number must
                ' exist in the replaced table, because SetShijiDataToMRow uses its first match
                ' without a check.
                Me.isChanged = True

                ' 変更した行を再表示する
                Me.SetShijiDataToMRow(Me.shosaiInputHolder.SelectSerialNumber, Me.shosaiInputHolder.SelectSortNumber)
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("会計データ抽出指示登録・訂正（詳細設定）画面が閉じられた場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " コンテキストメニュー "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F6：行追加押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F6KeyDown() Handles uclBaseFunction.F6KeyDown
        Try
            Dim i As Integer

            '未入力行があればその行にカーソルを移す
            For i = 0 To (Me.dgdKaikeiDataHyodai.MaxMRows - 1)
                ' A row counts as unused only when all four text columns are blank after trimming.
                ' The first such row from the top gets the cursor and no line is added, so F6 adds
                ' a line only when no blank row remains.
                If String.Empty.Equals(Trim(Me.dgdKaikeiDataHyodai.Item(i, HyodaiColumn.Hyodai, 0).Text)) AndAlso _
                    String.Empty.Equals(Trim(Me.dgdKaikeiDataHyodai.Item(i, HyodaiColumn.DataKbn, 0).Text)) AndAlso _
                    String.Empty.Equals(Trim(Me.dgdKaikeiDataHyodai.Item(i, HyodaiColumn.KessanShiwakeKbn, 0).Text)) AndAlso _
                    String.Empty.Equals(Trim(Me.dgdKaikeiDataHyodai.Item(i, HyodaiColumn.MeisaiGokeiKbn, 0).Text)) Then
                    Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(i, HyodaiColumn.SetteiButton, 0)
                    Return
                End If
            Next

            ' 行追加
            Me.dgdKaikeiDataHyodai.Redraw = False
            ' AddLine appends at the bottom, after every existing row, so no sort numbers shift.
            ' isChanged is not set because no instruction data exists for the new line.
            Me.dgdKaikeiDataHyodai.Controller.AddLine()
            Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(Me.dgdKaikeiDataHyodai.MaxMRows - 1, HyodaiColumn.SetteiButton, 0)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F6キー(行追加)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            ' Redraw is restored on every path, including the early Return above, where it was
            ' never turned off.
            Me.dgdKaikeiDataHyodai.Redraw = True
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F7：行挿入押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F7KeyDown() Handles uclBaseFunction.F7KeyDown
        Try
            ' カーソルがある行数を取得する
            Dim currentRow As Integer = Me.dgdKaikeiDataHyodai.ActivePosition.MRow

            Me.dgdKaikeiDataHyodai.Redraw = False
            ' 行挿入
            Me.dgdKaikeiDataHyodai.Controller.InsertLine(currentRow)
            ' The blank line now occupies grid row currentRow, so every instruction from sort
            ' number currentRow + 1 upward is pushed down by one. Example: inserting at MRow 2
            ' shifts sort numbers 3, 4, 5 to 4, 5, 6, leaving 3 for the blank line. isChanged is
            ' not set here.
            ChangeSortNumber(currentRow + 1, 0)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F7キー(行挿入)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.dgdKaikeiDataHyodai.Redraw = True
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F8：行削除押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F8KeyDown() Handles uclBaseFunction.F8KeyDown
        Try
            ' カーソルがある行数を取得する
            Dim activeMPos As MPosition = Me.dgdKaikeiDataHyodai.ActivePosition
            Dim currentRow As Integer = activeMPos.MRow

            ' 行削除要否メッセージを表示する。
            If Framework.UI.UIUtil.ShowMessage(Me.UserContext, ZaiConDelete, "", "", "", "", "", "") = DialogResult.Yes Then
                ' Nothing changes unless the user answers Yes to the delete confirmation.
                Me.dgdKaikeiDataHyodai.Redraw = False

                ' 行削除
                Me.dgdKaikeiDataHyodai.Controller.DeleteLine(currentRow)

                ' 抽出指示データを削除する
                DeleteShijiData(currentRow + 1)
                ' Order matters: the instruction at currentRow + 1 and its details are removed
                ' first, then every later sort number drops by one. Example: deleting MRow 2
                ' removes sort 3 and renumbers 4, 5 to 3, 4. Renumbering first would turn sort 4
                ' into 3 and delete that instruction instead.
                ChangeSortNumber(currentRow + 1, 1)

                ' 20行未満になる場合は１行追加する。
                If (Me.dgdKaikeiDataHyodai.MaxMRows < DefaultMinRow) Then
                    ' Keeps at least DefaultMinRow lines: a 20-line grid shrinks to 19 on delete
                    ' and gets one blank line back at the bottom.
                    Me.dgdKaikeiDataHyodai.Controller.AddLine()
                End If

                ' カーソルが最終行にある場合は、設定列にカーソルを置く。
                If (currentRow = Me.dgdKaikeiDataHyodai.MaxMRows - 1) Then
                    ' When the deleted row was the last one, the cursor is put back on the Settei
                    ' column of the row that is now last.
                    Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(currentRow, HyodaiColumn.SetteiButton, 0)
                End If
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F8キー(行削除)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.dgdKaikeiDataHyodai.Redraw = True
        End Try
    End Sub

#End Region

#Region " ファンクションバーイベント"
    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F10：確認へ押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F10KeyDown() Handles uclBaseFunction.F10KeyDown
        Try
            ' F10 only moves focus; closing and saving happen when the confirm button is clicked.
            btnBaseAffirmation.Focus()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F10キー(確認へ)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     F12：終了押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_F12KeyDown() Handles uclBaseFunction.F12KeyDown
        Try
            ' Close raises the Closing handler, which saves pending changes and releases the lock.
            Me.Close()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("F12キー(終了)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     SF6：明細前進押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF6KeyDown() Handles uclBaseFunction.SF6KeyDown
        Try
            ' True scrolls forward one page; SF7 passes False to scroll back.
            Me.dgdKaikeiDataHyodai.Controller.PageScroll(True)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF6キー(明細前進)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     SF7：明細後退押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF7KeyDown() Handles uclBaseFunction.SF7KeyDown
        Try
            Me.dgdKaikeiDataHyodai.Controller.PageScroll(False)
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF7キー(明細後退)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     SF8：行複写押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF8KeyDown() Handles uclBaseFunction.SF8KeyDown
        Try
            ' カーソルがある行数を取得する
            Dim activeMPos As MPosition = Me.dgdKaikeiDataHyodai.ActivePosition
            Dim currentRow As Integer = activeMPos.MRow

            ' 先頭行を選択していた場合、処理を中止する
            If (currentRow = 0) Then
                ' The first row has no row above it to copy from, so SF8 does nothing there.
                Exit Sub
            End If
            ' targetRow is the zero-based row above the cursor. Example: SF8 on MRow 5 copies grid
            ' row 4 over row 5 and deletes any instruction with sort 6 and its details. It then
            ' copies the instruction with sort 5 into a new one with sort 6 and a new serial
            ' number, and moves the cursor to MRow 6.
            Dim targetRow As Integer = currentRow - 1

            Me.dgdKaikeiDataHyodai.Redraw = False

            ' 行複写する
            Me.dgdKaikeiDataHyodai.Controller.CopyLine(targetRow, currentRow)

            ' 最終行にカーソルがある場合は１行追加する
            If (currentRow = Me.dgdKaikeiDataHyodai.MaxMRows - 1) Then
                ' A blank line is added under the copied row when it was the last one, so the
                ' cursor can move to currentRow + 1 afterwards.
                Me.dgdKaikeiDataHyodai.Controller.AddLine()
            End If

            ' 対象行の抽出指示データを削除する
            Me.DeleteShijiData(currentRow + 1)

            ' 抽出指示データをコピーする
            Me.CopyShijiData(targetRow + 1, currentRow + 1)

            ' カーソルを複写した行の次に移動する。
            Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(currentRow + 1, HyodaiColumn.SetteiButton, 0)
            ' isChanged is set unconditionally, even when neither the delete nor the copy found an
            ' instruction.
            isChanged = True
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF8キー(行複写)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            Me.dgdKaikeiDataHyodai.Redraw = True
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     SF12：全終了押下時の処理を行います。
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub uclBaseFunction_SF12KeyDown() Handles uclBaseFunction.SF12KeyDown
        Try
            FormController.Instance.AllClose()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("SF12キー(全終了)が押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

#Region " ボタンクリック "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     確認ボタンが押された場合、画面を閉じます。
    ''' </summary>
    ''' <param name="sender">イベントを発生させたコントロール</param>
    ''' <param name="e">イベントデータ</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            Me.Close()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押された場合の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region " キー処理 "

    ''' --------------------------------------------------------------------------------
    '''  <summary>
    '''     画面のキー処理を行います。
    '''  </summary>
    '''  <param name="keyData">キー</param>
    '''  <returns>
    '''     処理した場合：True
    '''     処理しない場合：False
    '''  </returns>
    '''  <remarks>
    '''  </remarks>
    '''  --------------------------------------------------------------------------------
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        Try
            ' Only while the confirm button has focus are Tab, Shift+Tab and Shift+Enter
            ' redirected into the grid; any other key on the button goes to the base class.
            If Me.ActiveControl.Name.Equals(Me.btnBaseAffirmation.Name) Then
                ' 確認ボタンにフォーカスがある場合
                Select Case keyData
                    Case (Keys.Tab)
                        '確認ボタンでTABキーが押下された場合、シートのカーソルを先頭行の[設定]列に移す
                        Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(0, HyodaiColumn.SetteiButton, 0)
                        Me.dgdKaikeiDataHyodai.Focus()
                        Return True
                    ' Tab Or Shift is the combined key data for Shift+Tab, which enters the grid
                    ' from the bottom.
                    Case (Keys.Tab Or Keys.Shift)
                        '確認ボタンでShift+TABキーが押下された場合、シートのカーソルを最終行の[設定]列に移す
                        Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(Me.dgdKaikeiDataHyodai.MaxMRows - 1, HyodaiColumn.SetteiButton, 0)
                        Me.dgdKaikeiDataHyodai.Focus()
                        Return True
                    ' Shift+Enter on the button is treated exactly like Shift+Tab and lands on the
                    ' last row's Settei column.
                    Case (Keys.Enter Or Keys.Shift)
                        '確認ボタンでShift+Enterキーが押下された場合、シートのカーソルを最終行の[設定]列に移す
                        Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(Me.dgdKaikeiDataHyodai.MaxMRows - 1, HyodaiColumn.SetteiButton, 0)
                        Me.dgdKaikeiDataHyodai.Focus()
                        Return True
                    Case Else
                        Return MyBase.ProcessDialogKey(keyData)
                End Select
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("キー処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try

        ' Reached when another control has focus or after an error message. Returning True reports
        ' the key as handled, so base dialog-key processing does not run for it.
        Return True
    End Function

#End Region

#Region " private "

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     データをフォームにセットする
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub SetDataToForm()
        Try
            Me.dgdKaikeiDataHyodai.Redraw = False
            ' Setting MaxMRows to 0 empties the grid before it is refilled from hyodaiInputData.
            Me.dgdKaikeiDataHyodai.MaxMRows = 0

            Dim mrow As Integer = 0

            ' Rows are placed in the table's own row order, not sorted by SortNumber: the k-th
            ' table row goes to MRow k.
            For Each shijirow As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow In Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji
                Me.dgdKaikeiDataHyodai.Controller.AddLine()

                SetShijiRowToMRow(shijirow, mrow)

                mrow = mrow + 1
            Next

            ' 行がDefaultMinRow(20)未満の場合は
            ' 20行になるまで行を追加する
            If Me.dgdKaikeiDataHyodai.MaxMRows < DefaultMinRow Then
                ' Pads the grid up to DefaultMinRow; the literal upper bound 19 is DefaultMinRow -
                ' 1. With 7 instructions the loop runs for 7 through 19 and adds 13 lines, giving
                ' 20. With 20 or more instructions nothing is added.
                For i As Integer = Me.dgdKaikeiDataHyodai.MaxMRows To 19
                    Me.dgdKaikeiDataHyodai.Controller.AddLine()
                Next
            End If

            ' 最初の行の[設定]列にカーソルを置く
            Me.dgdKaikeiDataHyodai.Focus()
            ' Focus is set first, then the cursor is placed on row 0's Settei column, the only
            ' column where keyboard navigation moves between rows.
            Me.dgdKaikeiDataHyodai.ActivePosition = New MPosition(0, HyodaiColumn.SetteiButton, 0)
        Finally
            ' Redraw is switched back on even if filling fails; the exception still reaches Load's
            ' handler.
            Me.dgdKaikeiDataHyodai.Redraw = True
        End Try
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' 指定された抽出指示データをSheet上の指定された行に設定する
    ''' </summary>
    ''' <param name="serialNo">シリアルNo</param>
    ''' <param name="sortNo">ソートNo</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub SetShijiDataToMRow(ByVal serialNo As Integer, ByVal sortNo As Integer)

        '行番号
        Dim mrow As Integer = sortNo - 1

        ' 抽出指示取得
        Dim targetRowData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow() = CType(Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Select(String.Format("SerialNumber = {0}", serialNo)), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow())

        ' 抽出指示設定
        SetShijiRowToMRow(targetRowData(0), mrow)
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     指定された抽出指示データをSheet上の指定された行に設定する
    ''' </summary>
    ''' <param name="targetRowData">設定する抽出指示データ</param>
    ''' <param name="sortNo">設定する行No</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub SetShijiRowToMRow(ByVal targetRowData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow, ByVal sortNo As Integer)

        '行番号
        Dim mrow As Integer = sortNo

        ' The parameter named sortNo is used as the zero-based grid row. The title is written as
        ' stored, while the three category columns show names from GetKbnName, which gives an
        ' empty string for a code with no name.
        With Me.dgdKaikeiDataHyodai
            ' 表題列へセット
            .SetDBValue(New MPosition(mrow, HyodaiColumn.Hyodai, 0), targetRowData.Hyodai, False, False, "オーバーフローが発生しました。")

            ' データ区分列区分へセット
            Dim dataKbnText As String = Me.GetKbnName(KbnNameId.DataKbn, targetRowData.DataKbn)
            .SetDBValue(New MPosition(mrow, HyodaiColumn.DataKbn, 0), dataKbnText, False, False, "オーバーフローが発生しました。")

            '決算仕訳区分列区分へセット
            Dim kessanShiwakeKbnText As String = Me.GetKbnName(KbnNameId.KessanShiwakeKbn, Convert.ToInt32(targetRowData.KessanShiwakeKbn))
            ' KessanShiwakeKbn is converted with Convert.ToInt32 before the lookup, so the filter
            ' compares its integer form as text.
            .SetDBValue(New MPosition(mrow, HyodaiColumn.KessanShiwakeKbn, 0), kessanShiwakeKbnText, False, False, "オーバーフローが発生しました。")

            '明細合計区分区分へセット
            Dim meisaiGokeiKbnText As String = Me.GetKbnName(KbnNameId.MeisaiGokeiKbn, targetRowData.MeisaiGokeiKbn)
            .SetDBValue(New MPosition(mrow, HyodaiColumn.MeisaiGokeiKbn, 0), meisaiGokeiKbnText, False, False, "オーバーフローが発生しました。")

        End With
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     設定ボタンをクリックした行の処理を実行する
    ''' </summary>
    ''' <param name="sortNo">クリックされた行No</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub SetteiButtonClick(ByVal sortNo As Integer)

        ' 設定対象のシリアル番号を保持
        Me.shosaiInputHolder.SelectSerialNumber = Me.GetSerialNumberBySortNumber(sortNo)
        ' SelectSerialNumber, set just above, is 0 when the clicked row has no instruction yet.
        ' The sort number is kept as well so ChildFormClosed can redraw the same grid row.
        Me.shosaiInputHolder.SelectSortNumber = sortNo
        ' The holder receives copies of both tables, not the live ones, so edits made through it
        ' reach this form only through the copy-back in ChildFormClosed.
        Me.shosaiInputHolder.ZaiKaikeiDataExportShiji = CType(Me.hyodaiInputData.ZaiKaikeiDataExportShiji.Copy, ZaiKaikeiDataExportShijiData)
        Me.shosaiInputHolder.ZaiKaikeiDataExportShijiShosai = CType(Me.hyodaiInputData.ZaiKaikeiDataExportShijiShosai.Copy, ZaiKaikeiDataExportShijiShosaiData)
        ' The flag starts cleared so ChildFormClosed copies data back only if the child form sets
        ' it.
        Me.shosaiInputHolder.IsExportShijiEdit = False

        ' The detail form is opened with this form and the holder passed in; the holder is the
        ' object ChildFormClosed later reads for the edited tables and the selected serial and
        ' sort numbers.
        FormController.Instance.OpenReplace("frmZaiSpKaikeiDataShosaiInput", CType(Me, FormBase), CType(Me.shosaiInputHolder, Framework.UI.DataHolder))

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     区分IDと区分項目IDに一致する区分名称を返却する
    ''' </summary>
    ''' <param name="kbnNameID">区分ID</param>
    ''' <param name="kbnNameItemID">区分項目ID</param>
    ''' <returns>区分名称</returns>
    ''' --------------------------------------------------------------------------------
    Private Function GetKbnName(ByVal kbnNameID As String, ByVal kbnNameItemID As String) As String

        Dim kbnName As String = String.Empty
        Dim selectRows As ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow()
        ' Both IDs are quoted in the filter and compared as text. For example, KbnNameId.DataKbn
        ' with code 1 gives KbnNameID = '70' AND KbnNameItemID = '1'.
        Dim selectString As String = String.Format("KbnNameID = '{0}' AND KbnNameItemID = '{1}'", kbnNameID, kbnNameItemID)
        selectRows = CType(Me.hyodaiInputData.KbnNameInfoData.M_ZaiKbnNameInfo.Select(selectString), ZaiKbnNameInfoData.M_ZaiKbnNameInfoRow())
        ' 取得できた場合
        If (0 < selectRows.Length) Then
            ' When several rows match, the first one's KbnNameItemName1 is used; with no match the
            ' empty string set above is returned.
            kbnName = selectRows(0).KbnNameItemName1
        End If

        Return kbnName
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     指定された抽出指示をコピーする
    ''' </summary>
    ''' <param name="sourceSortNo">コピー元となる行のソートNumber</param>
    ''' <param name="copySortNo">コピーされた新しい抽出指示の行のソートNumber</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub CopyShijiData(ByVal sourceSortNo As Integer, ByVal copySortNo As Integer)

        Dim shijiRowData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow
        Dim newSerialNumber As Integer
        Dim targetData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiDataTable = Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji
        ' The source is looked up by SortNumber, so a blank source row finds nothing and only the
        ' AcceptChanges at the end runs.
        Dim shijiDatas As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow() = CType(targetData.Select(String.Format("SortNumber = {0}", sourceSortNo)), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow())

        ' コピー元のデータが取得できた場合
        If (0 < shijiDatas.Length) Then
            ' シリアル番号を新規取得する
            newSerialNumber = Me.GetNewSerialNumber()

            ' コピー元データから新規データを生成して設定
            shijiRowData = targetData.NewM_ZaiKaikeiDataExportShijiRow()
            shijiRowData.JimushoID = shijiDatas(0).JimushoID
            ' The copy gets a new serial number, one above the current maximum, so its detail rows
            ' are kept apart from the source's.
            shijiRowData.SerialNumber = newSerialNumber
            ' SortNumber is the target row's 1-based position, matching where the grid copy was
            ' placed.
            shijiRowData.SortNumber = copySortNo
            shijiRowData.Hyodai = shijiDatas(0).Hyodai
            shijiRowData.DataKbn = shijiDatas(0).DataKbn
            shijiRowData.KessanShiwakeKbn = shijiDatas(0).KessanShiwakeKbn
            shijiRowData.MeisaiGokeiKbn = shijiDatas(0).MeisaiGokeiKbn

            ' The From/To code fields and the output file name field are carried over unchanged
            ' from the source.
            shijiRowData.NKamokuCodeFrom = shijiDatas(0).NKamokuCodeFrom
            shijiRowData.NHojoCodeFrom = shijiDatas(0).NHojoCodeFrom
            shijiRowData.NKamokuCodeTo = shijiDatas(0).NKamokuCodeTo
            shijiRowData.NHojoCodeTo = shijiDatas(0).NHojoCodeTo
            shijiRowData.NOutputFileName = shijiDatas(0).NOutputFileName

            ' The new instruction is added first; CopyShijiShosaiData then duplicates each detail
            ' row of the source serial under the new serial.
            targetData.AddM_ZaiKaikeiDataExportShijiRow(shijiRowData)

            ' コピー元の詳細データを複製する
            Me.CopyShijiShosaiData(shijiDatas(0).SerialNumber, newSerialNumber)
        End If

        ' AcceptChanges commits the added row in the table, leaving it marked unchanged.
        targetData.AcceptChanges()
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     指定された詳細設定をコピーする
    ''' </summary>
    ''' <param name="sourceSerialNo">コピー元となる行のシリアルNumber</param>
    ''' <param name="copySerialNo">コピーされた新しい抽出指示詳細の行のシリアルNumber</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub CopyShijiShosaiData(ByVal sourceSerialNo As Integer, ByVal copySerialNo As Integer)

        Dim shijiShosaiRowData As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow
        Dim targetData As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiDataTable = Me.hyodaiInputData.ZaiKaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai
        ' Matches are collected before the loop, so detail rows added under the new serial are not
        ' visited again.
        Dim targetShosaiDatas As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow() = CType(targetData.Select(String.Format("SerialNumber = {0}", sourceSerialNo)), ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow())

        For Each rowData As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In targetShosaiDatas

            ' コピー元データから新規データを生成して設定
            shijiShosaiRowData = targetData.NewM_ZaiKaikeiDataExportShijiShosaiRow()
            shijiShosaiRowData.JimushoID = rowData.JimushoID
            shijiShosaiRowData.SerialNumber = copySerialNo
            ' Only SerialNumber changes: ShosaiSerialNumber and SortNumber are kept, so the copied
            ' details keep the source's numbering and order.
            shijiShosaiRowData.ShosaiSerialNumber = rowData.ShosaiSerialNumber
            shijiShosaiRowData.SortNumber = rowData.SortNumber
            shijiShosaiRowData.KomokuName = rowData.KomokuName
            shijiShosaiRowData.NBumonCode = rowData.NBumonCode
            shijiShosaiRowData.NDataType = rowData.NDataType
            shijiShosaiRowData.NNendoKbn = rowData.NNendoKbn
            shijiShosaiRowData.NTsukisuKbn = rowData.NTsukisuKbn
            shijiShosaiRowData.NZengetsuKbn = rowData.NZengetsuKbn

            targetData.AddM_ZaiKaikeiDataExportShijiShosaiRow(shijiShosaiRowData)

            ' Each added detail row is committed before the next one is created.
            targetData.AcceptChanges()
        Next
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     抽出指示を削除する
    ''' </summary>
    ''' <param name="delSortNo">削除対象となる抽出指示の行のソートNumber</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub DeleteShijiData(ByVal delSortNo As Integer)
        Dim delSerialNumber As Integer
        ' With no instruction at this sort number (a blank row), nothing is deleted and isChanged
        ' is left as it was.
        Dim targetShijiData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow() = _
            CType(Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Select(String.Format("SortNumber = {0}", delSortNo)), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow())

        ' 削除対象のデータが取得できた場合
        If (0 < targetShijiData.Length) Then
            ' 抽出指示詳細情報を削除する
            delSerialNumber = targetShijiData(0).SerialNumber
            ' The serial number was read before Delete because a deleted row's values can no
            ' longer be read normally. Its detail rows are removed first.
            Me.DeleteShijiShosaiData(delSerialNumber)

            ' 抽出指示を削除
            targetShijiData(0).Delete()
            ' 変更フラグを更新
            isChanged = True
            ' AcceptChanges after Delete removes the row from the table at once, so later Select
            ' calls and ChangeSortNumber's Rows.Count no longer see it.
            Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.AcceptChanges()
        End If

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     シリアルNo.に一致する抽出指示詳細を削除する
    ''' </summary>
    ''' <param name="delSerialNo">削除対象となる抽出指示の行のSerialNumber</param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub DeleteShijiShosaiData(ByVal delSerialNo As Integer)

        Dim targetShijiData As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow() = _
            CType(Me.hyodaiInputData.ZaiKaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.Select(String.Format("SerialNumber = {0}", delSerialNo)), ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow())

        ' Each detail row with this serial number is deleted; when there are none, nothing
        ' happens.
        For Each shosaiData As ZaiKaikeiDataExportShijiShosaiData.M_ZaiKaikeiDataExportShijiShosaiRow In targetShijiData

            shosaiData.Delete()
            ' Each AcceptChanges removes the just-deleted row. The loop walks the array taken
            ' beforehand, so removals from the table do not disturb it.
            Me.hyodaiInputData.ZaiKaikeiDataExportShijiShosai.M_ZaiKaikeiDataExportShijiShosai.AcceptChanges()
        Next

    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     抽出指示のソートNumberの設定を行います
    ''' </summary>
    ''' <param name="startNo">この行番号以降のSortNumberの変更を行う</param>
    ''' <param name="changeMode">モード  0:行挿入    1：行削除 </param>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub ChangeSortNumber(ByVal startNo As Integer, ByVal changeMode As Integer)

        ' 抽出指示データ件数を取得
        Dim shijiMaxRow As Integer = Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Rows.Count
        ' Mode 0 (insert) adds one and any other value (delete) subtracts one from each SortNumber
        ' at or above startNo; lower rows are untouched. The count is taken once, which holds
        ' because no rows are added or removed here.
        For i As Integer = 0 To shijiMaxRow - 1
            Dim shijiRowData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow = Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Item(i)

            'startNo行目以降のSortNumberの行を調べる
            If startNo <= shijiRowData.SortNumber Then
                If (changeMode = 0) Then
                    ' 行挿入の場合、SortNumberに+1する
                    shijiRowData.SortNumber = shijiRowData.SortNumber + 1
                Else
                    ' 行削除の場合、SortNumberに-1する
                    shijiRowData.SortNumber = shijiRowData.SortNumber - 1
                End If
                ' Each renumbered row is committed immediately.
                Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.AcceptChanges()
            End If
        Next i
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     シリアルNumberの最大値に+1した値を返します
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Function GetNewSerialNumber() As Integer

        Dim newSerialNumber As Integer = 0
        ' 現在設定されているシリアル番号の最大値を取得
        Dim max As Object = Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Compute("MAX(SerialNumber)", Nothing)

        ' nullの場合
        If (IsNothing(max) OrElse IsDBNull(max)) Then
            ' On an empty table MAX yields DBNull, so the first serial number is 1.
            newSerialNumber = 1
        Else
            newSerialNumber = CInt(max)
            ' Example: serials 3 and 7 give 8. Numbers freed by deletions below the maximum are
            ' not reused.
            newSerialNumber = newSerialNumber + 1
        End If

        Return newSerialNumber
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     ソートNo.に一致する抽出指示データからシリアルNo.を返します
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Function GetSerialNumberBySortNumber(ByVal targetSortNo As Integer) As Integer
        Dim serialNumber As Integer = 0
        Dim targetShijiData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow() = _
            CType(Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Select(String.Format("SortNumber = {0}", targetSortNo)), _
                  ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow())

        If (0 < targetShijiData.Length) Then
            '対象のデータが存在する場合、シリアル番号を返します。
            serialNumber = targetShijiData(0).SerialNumber
        Else
            ' 0 means there is no instruction at this sort number; SetteiButtonClick passes it on
            ' for a blank row.
            serialNumber = 0
        End If

        Return serialNumber
    End Function

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    '''     変更を確定する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' --------------------------------------------------------------------------------
    Private Sub UpdateShijiData()

        Dim mrow As Integer = 0

        ' 変更されていない場合は終了
        If Not Me.isChanged Then
            ' Nothing is saved unless an action set isChanged. F6 and F7 on their own do not set
            ' it.
            Exit Sub
        End If

        ' データを設定する
        Me.UpdateSortNumber()

        ' データを更新する
        Dim syori As New ServiceGateway.ZaiSpKaikeiDataHyodaiInputBusinessLogicGW()
        ' UpdateSortNumber has already renumbered the instructions without gaps, and the whole
        ' hyodaiInputData object, including details and category names, is passed to SetData.
        syori.SetData(Me.UserContext, hyodaiInputData)
        syori = Nothing
    End Sub

    ''' --------------------------------------------------------------------------------
    ''' <summary>
    ''' SortNumberを設定する
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Private Sub UpdateSortNumber()
        Dim index As Integer = 0

        ' An empty filter selects every row, ordered by SortNumber ascending.
        Dim data As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow() = _
            CType(Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.Select(String.Empty, "SortNumber"), ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow())

        For Each shijiData As ZaiKaikeiDataExportShijiData.M_ZaiKaikeiDataExportShijiRow In data
            index = index + 1
            ' Renumbers from 1 without gaps while keeping the current order. Example: sort numbers
            ' 2, 5, 9, with blank grid rows between them, become 1, 2, 3.
            shijiData.SortNumber = index

            ' Each renumbered row is committed as soon as it is changed.
            Me.hyodaiInputData.ZaiKaikeiDataExportShiji.M_ZaiKaikeiDataExportShiji.AcceptChanges()
        Next
    End Sub

#End Region

End Class
