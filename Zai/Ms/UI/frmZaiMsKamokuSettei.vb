''' <summary>
''' 財務情報入力設定--科目設定クラス
''' </summary>
''' <remarks></remarks>
<Framework.Library.Attribute.ClassVersion("13.1.0")> _
Public Class frmZaiMsKamokuSettei
    Inherits Framework.UI.FormBase

#Region " 定数定義 "

    ''' <summary>
    ''' シート項目
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SheetColumn
        ''' <summary>
        ''' 勘定科目コード
        ''' </summary>
        ''' <remarks></remarks>
        KamokuCode = 0
        ''' <summary>
        ''' 表示名称
        ''' </summary>
        ''' <remarks></remarks>
        HyojiName = 1
    End Enum

    ''' <summary>
    ''' 処理区分
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum SyoriKbnKind
        ''' <summary>
        ''' 無し
        ''' </summary>
        ''' <remarks></remarks>
        Nashi
        ''' <summary>
        ''' 追加
        ''' </summary>
        ''' <remarks></remarks>
        Add
        ''' <summary>
        ''' 修正
        ''' </summary>
        ''' <remarks></remarks>
        Edit
        ''' <summary>
        ''' 削除
        ''' </summary>
        ''' <remarks></remarks>
        Delete
    End Enum

    ''' <summary>
    ''' リストの規定行数
    ''' </summary>
    ''' <remarks></remarks>
    Const ListDefaultRowCount As Integer = 16

    ''' <summary>
    ''' ソート条件（勘定科目コード）
    ''' </summary>
    ''' <remarks></remarks>
    Const SortKamokuCodeChar As String = "KamokuCodeChar"

#End Region

#Region "private変数"

    ''' <summary>
    ''' 財務情報入力設定科目設定処理結果データ
    ''' </summary>
    ''' <remarks></remarks>
    Private m_ZaiMsKamokuSetteiResult As Zai.Ms.Data.ZaiMsKamokuSetteiResultData

    ''' <summary>
    ''' 科目一覧ビュー
    ''' </summary>
    ''' <remarks></remarks>
    Private m_KanjoKamokuListView As DataView

    ''' <summary>
    ''' 内訳書科目一覧ビュー
    ''' </summary>
    ''' <remarks></remarks>
    Private m_UchiwakekamokuListView As DataView

    ''' <summary>
    ''' 処理区分
    ''' </summary>
    ''' <remarks></remarks>
    Private shoriKbn As SyoriKbnKind

    ''' <summary>
    ''' 変更前の科目コード
    ''' </summary>
    ''' <remarks></remarks>
    Private beforeKamokuCode As Integer

    ''' <summary>
    ''' コードに入って起こるセル内のエラーフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private isCellError As Boolean = False

    ''' <summary>
    ''' 諸費の内部ID（初期値はゼロ）
    ''' </summary>
    ''' <remarks></remarks>
    Private m_shokutiKamokuNaibuID As Integer = 0

    ''' <summary>
    ''' 諸費の科目コード（初期値はゼロー
    ''' </summary>
    ''' <remarks></remarks>
    Private m_shokutiKamokuCode As Integer = 0

#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#End Region

#Region " プロパティ "

    ''' <summary> 画面間の受渡データ　以下のプロパティより取得してください。 </summary>
    ''' <value> 財務情報入力設定（ホルダー）</value>
    ''' <remarks>財務情報設定ホルダー</remarks>
    Private ReadOnly Property MyDataHolder() As ZaiMsFukaJohoSetteiHolder
        Get
            ' Every read of the data shared with the calling screen goes through this cast of the
            ' base form's DataHolder: report kind, report ID, the settings table that is edited in
            ' place, the usage table and the IsUpdate flag. CType throws InvalidCastException if
            ' the holder is of any other type.
            Return CType(DataHolder, ZaiMsFukaJohoSetteiHolder)
        End Get
    End Property

    ''' <summary>
    ''' 財務情報入力設定科目設定処理結果データを取得します。
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private ReadOnly Property ZaiMsKamokuSetteiResult() As Zai.Ms.Data.ZaiMsKamokuSetteiResultData
        Get
            ' Assigned once in the Load handler from GetData; the two properties below dereference
            ' it, so they can only be used after that call has returned a result.
            Return Me.m_ZaiMsKamokuSetteiResult
        End Get
    End Property

    ''' <summary>
    ''' 財務勘定科目マスタを取得します。
    ''' </summary>
    ''' <value>財務勘定科目マスタです</value>
    ''' <remarks></remarks>
    Private ReadOnly Property ZaiKanjoKamoku() As Zai.Fw.Data.ZaiKanjoKamokuData
        Get
            ' Account master rows; SetKanjoKamokuList binds this table's DefaultView to the left
            ' grid, and LeaveEdit copies this table to look up a typed code and its display name.
            Return Me.ZaiMsKamokuSetteiResult.ZaiKanjoKamoku
        End Get
    End Property

    ''' <summary>
    ''' 財務情報入力設定（会計）科目設定初期値を取得します。
    ''' </summary>
    ''' <value>財務情報入力設定科目設定初期値です</value>
    ''' <remarks></remarks>
    Private ReadOnly Property CZaiFukaInfoKamokuSetteiInitial() As Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData
        Get
            ' Default settings that btnClear restores by deleting the current rows for this report
            ' and merging this data set into the holder.
            Return Me.ZaiMsKamokuSetteiResult.CZaiFukaInfoKamokuSetteiInitial
        End Get
    End Property

    ''' <summary>
    '''  科目一覧ビュー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property KanjoKamokuListView() As DataView
        Get
            ' Sorted on KamokuCodeChar, so Find with a code string returns a view index;
            ' SetBackColorKanjoKamokuList and btnTsuika use that index directly as the row of
            ' dgdKanjoKamokuList.
            Return Me.m_KanjoKamokuListView
        End Get
        Set(ByVal Value As DataView)
            Me.m_KanjoKamokuListView = Value
        End Set
    End Property

    ''' <summary>
    '''  内訳書科目一覧ビュー
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Property UchiwakekamokuListView() As DataView
        Get
            ' Nothing until the first SetUchiwakekamokuList call creates it from the holder's
            ' settings table; every Find on it searches the KamokuCodeChar sort key.
            Return Me.m_UchiwakekamokuListView
        End Get
        Set(ByVal Value As DataView)
            Me.m_UchiwakekamokuListView = Value
        End Set
    End Property

#End Region

#Region " フォーム イベント "

    ''' <summary>
    ''' 画面読込み時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKamokuSettei_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Order matters here: data is fetched, the account to exclude is read, both grids are
        ' bound, and only then is the highlight applied, because SetBackColorKanjoKamokuList
        ' dereferences both views.
        Try
            ' The report kind is passed as a string and the report ID as is; the result feeds the
            ' ZaiKanjoKamoku and CZaiFukaInfoKamokuSetteiInitial properties.
            Dim bizLogic As New ServiceGateway.ZaiMsKamokuSetteiBusinessLogicGW()
            ' データ取得
            m_ZaiMsKamokuSetteiResult = bizLogic.GetData(UserContext _
                                                         , MyDataHolder.ChohyoKbn.ToString _
                                                         , MyDataHolder.ChohyoID)

            ' 【諸費の科目コードを設定】
            Dim kanjoKamokuLogic As New Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW()
            ' 諸勘定の科目データを要素識別IDで取得し、設定する
            Dim sData As Zai.Fw.Data.ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(UserContext, "ShokuchiKanjo")
            ' Only the first returned row is used. If nothing comes back, both fields stay 0, so
            ' the left list's filter becomes "KamokuNaibuID <> 0" and LeaveEdit compares typed
            ' codes against 0, which already means an empty cell there.
            If sData IsNot Nothing AndAlso 0 < sData.M_ZaiKanjoKamoku.Rows.Count Then
                ' 内部コード
                m_shokutiKamokuNaibuID = sData.M_ZaiKanjoKamoku(0).KamokuNaibuID
                ' 科目コード
                m_shokutiKamokuCode = sData.M_ZaiKanjoKamoku(0).KamokuCode
            End If
            ' Only the local reference is cleared; the two values read from it are kept in the
            ' fields.
            kanjoKamokuLogic = Nothing

            ' 科目一覧と内訳書科目一覧の使用可を設定
            dgdKanjoKamokuList.Controller.InitCell()
            ' Tab and Enter movement inside the right grid is switched off in its controller so
            ' that the KeyDown handler and ProcessDialogKey decide where those keys go.
            dgdUchiwakekamokuList.Controller.IsMoveOnTab = False
            dgdUchiwakekamokuList.Controller.IsFocusMoveOnEnter = False
            dgdUchiwakekamokuList.Controller.InitCell()

            ' 初期値のシフトエンターによるフォーカス移動を無効にする
            btnClear.MoveShiftEnter = False

            '起動パラメータにより内容を変更
            lblUchiwakesho.Text = MyDataHolder.UchiwakeshoName

            ' リドローフラグオフ
            dgdKanjoKamokuList.Redraw = False
            ' SetKanjoKamokuList turns the left grid's Redraw back on before it returns, so only
            ' the right grid stays suppressed until the Finally block; the Finally block restores
            ' both even if a step throws.
            dgdUchiwakekamokuList.Redraw = False

            ' 科目一覧を設定します。
            SetKanjoKamokuList()

            ' 内訳書科目一覧を設定します。
            SetUchiwakekamokuList()

            ' 内訳書科目に含まれる科目の背景色を設定する
            SetBackColorKanjoKamokuList(True, "")

        Catch ex As Exception
            ' After an exception the form stays open with whatever part of the setup had
            ' completed.
            Framework.UI.UIUtil.ShowErrorMessage("画面読込時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' リドローフラグオン
            dgdKanjoKamokuList.Redraw = True
            dgdUchiwakekamokuList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 終了時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmZaiMsKamokuSettei_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing first refuses to close while the right grid holds an unresolved cell error, then
        ' clears out an empty setting, works out IsUpdate and sets DialogResult to OK.
        Try
            ' 変更区分
            Dim isUpdate As Boolean = MyDataHolder.IsUpdate

            ' フォーカスが内訳書科目一覧にある場合
            If Me.ActiveControl Is dgdUchiwakekamokuList Then

                ' フォーカスを変更
                btnEntry.Focus()

                ' 内訳書科目一覧のセル内のエラーの場合
                If Me.isCellError Then
                    ' 画面を閉じない
                    e.Cancel = True
                    ' The error flag is only consulted when the right grid was the active control;
                    ' focus is moved to btnEntry before it is read, and e.Cancel keeps the dialog
                    ' open.
                    Exit Sub
                End If

            End If

            ' 内訳書科目一覧が0件の場合
            If 0 = UchiwakekamokuListView.Count Then
                ' データ取得
                Dim M_ZaiFukaInfoShiyoRow As Zai.Fw.Data.ZaiFukaInfoShiyoData.M_ZaiFukaInfoShiyoRow _
                                            = MyDataHolder.ZaiFukaInfoShiyo.M_ZaiFukaInfoShiyo.FindByJimushoIDNaibuIDChohyoKbnChohyoID( _
                                               UserContext.JimushoID, UserContext.Komonsaki.NaibuID, MyDataHolder.ChohyoKbn.ToString, MyDataHolder.ChohyoID)

                ' When the right list shows no rows, every settings row for this report kind and
                ' ID is removed, including rows whose ShiyoKbn is not '1', since this Select has
                ' no ShiyoKbn term. For example, two hidden rows with ShiyoKbn '0' are removed
                ' too; MakeKbn is then set False and IsUpdate forced True.
                Dim C_ZaiFukaInfoKamokuSetteiRows() As Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow _
                                                        = CType(MyDataHolder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.Select( _
                                                           String.Format("ChohyoKbn = '{0}' AND ChohyoID = {1}", MyDataHolder.ChohyoKbn, MyDataHolder.ChohyoID)) _
                                                           , Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow())

                ' 内訳書科目一覧を削除
                For Each item As Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow In C_ZaiFukaInfoKamokuSetteiRows
                    MyDataHolder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.RemoveC_ZaiFukaInfoKamokuSetteiRow(item)
                Next

                ' 財務情報入力設定対象更新フラグをオフに更新
                M_ZaiFukaInfoShiyoRow.MakeKbn = False

                ' 変更区分オン
                isUpdate = True

            End If

            ' 出力区分が変更されている場合、変更区分をオンにする
            If Not isUpdate Then
                ' HasChanges picks up any add or remove made by the buttons or by LeaveEdit,
                ' because all of them edit the holder's table directly; it is only checked when no
                ' update was already detected.
                If MyDataHolder.ZaiFukaInfoKamokuSettei.HasChanges Then
                    isUpdate = True
                End If
            End If

            ' 画面の処理内容（変更フラグ）を保持します。
            MyDataHolder.IsUpdate = isUpdate

            ' 画面を閉じる処理
            Me.DialogResult = Windows.Forms.DialogResult.OK

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面終了時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 内訳書科目一覧がアクティブになった時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdUchiwakekamokuList_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgdUchiwakekamokuList.Enter
        ' While a cell error is pending, the edit mode is left as it is so that the rejected cell
        ' stays under correction.
        Try
            If isCellError Then
                Exit Sub
            End If

            ' Only the code column is editable; the name column is shown read-only and is filled
            ' from the account master by LeaveEdit.
            Dim beforeEditType As GrapeCity.Win.ElTabelle.EditType = dgdUchiwakekamokuList.EditType

            If dgdUchiwakekamokuList.ActivePosition.Column = SheetColumn.KamokuCode Then
                dgdUchiwakekamokuList.EditType = GrapeCity.Win.ElTabelle.EditType.Edit
                If beforeEditType = GrapeCity.Win.ElTabelle.EditType.Edit Then
                    ' An F2 key action is sent only when the grid was already in Edit mode before
                    ' entry.
                    dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.F2)
                End If

            ElseIf dgdUchiwakekamokuList.ActivePosition.Column = SheetColumn.HyojiName Then
                dgdUchiwakekamokuList.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("内訳書科目一覧にフォーカスが移動した時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 内訳書科目一覧のセルに移動する前に実行
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdUchiwakekamokuList_EnteringCell(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MEnteringCellEventArgs) Handles dgdUchiwakekamokuList.EnteringCell
        Try
            ' Applied to every cell move within the grid, so the edit rule set in the Enter
            ' handler also holds while the user moves between cells.
            If e.NewPosition.Column = SheetColumn.KamokuCode Then
                dgdUchiwakekamokuList.EditType = GrapeCity.Win.ElTabelle.EditType.Edit
            Else
                dgdUchiwakekamokuList.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("内訳書科目一覧のセルに移動する前の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 内訳書科目一覧でセルの編集が確定した時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdUchiwakekamokuList_LeaveEdit(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.MLeaveEditEventArgs) Handles dgdUchiwakekamokuList.LeaveEdit
        Try
            ' The handler turns an edit of a code cell into an add, change or delete on the
            ' holder's settings table, after checking for a duplicate, an unknown code and the
            ' excluded account.
            Dim beforePosition As GrapeCity.Win.ElTabelle.MPosition = dgdUchiwakekamokuList.ActivePosition

            Dim kamokuCode As Integer
            Dim deleteRowIndex As Integer
            Dim deleteRow As System.Data.DataRow

            Dim kanjoCodeCheckView As New DataView
            Dim hyojiNameCheckView As New DataView

            Dim kanjoKamokuRow As System.Data.DataRow
            Dim hyojiname As String
            Dim currentShoriKbn As SyoriKbnKind

            ' A move to a new position whose MoveStatus converts to -1 is ignored without
            ' validation.
            If Not beforePosition.Equals(e.NewPosition) AndAlso CInt(e.MoveStatus) = -1 Then
                Exit Sub
            End If

            ' 勘定科目の列の場合
            If beforePosition.Column = SheetColumn.KamokuCode Then

                ' Reset here so that KeyDown sees Nashi unless this edit completes and stores its
                ' kind at the end.
                shoriKbn = SyoriKbnKind.Nashi

                If Not isCellError Then
                    ' The code before editing is captured only when no error is pending. After a
                    ' rejection the first captured code is kept, so a retry is still compared with
                    ' the stored value and not with the rejected entry.
                    beforeKamokuCode = Framework.Library.NullReplace.NInt(dgdUchiwakekamokuList.GetDBValue(beforePosition))
                End If

                ' 科目コードセルのバリデートイベントを発生
                dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Validation)

                ' 科目コードの内容を取得
                kamokuCode = Framework.Library.NullReplace.NInt(dgdUchiwakekamokuList.GetDBValue(beforePosition))

                ' DBの科目コードと同じかどうか
                If beforeKamokuCode = 0 Then
                    ' Worked cases, with 0 standing for an empty cell: before 0 gives Add; before
                    ' 120 and now 0 gives Delete; before 120 and now 135 gives Edit.
                    currentShoriKbn = SyoriKbnKind.Add
                Else
                    If kamokuCode = 0 Then
                        currentShoriKbn = SyoriKbnKind.Delete
                    Else
                        currentShoriKbn = SyoriKbnKind.Edit
                    End If

                    ' deleteRow is assigned only on this branch, so it is only used for Edit and
                    ' Delete; the lookup uses the integer code's string form against the
                    ' KamokuCodeChar sort key.
                    deleteRowIndex = UchiwakekamokuListView.Find(beforeKamokuCode.ToString)
                    deleteRow = UchiwakekamokuListView.Item(deleteRowIndex).Row
                End If

                ' セル内のエラーフラグを戻しておく
                isCellError = False

                ' 処理区分が追加か変更の場合
                If currentShoriKbn = SyoriKbnKind.Add OrElse _
                   currentShoriKbn = SyoriKbnKind.Edit Then

                    ' 処理区分が追加でセルが空白の場合か
                    ' 処理区分が変更で変更前と科目コードが同じ場合は処理なし
                    If currentShoriKbn = SyoriKbnKind.Add AndAlso kamokuCode = 0 OrElse _
                       currentShoriKbn = SyoriKbnKind.Edit AndAlso beforeKamokuCode = kamokuCode Then
                        ' Two cases change nothing: an Add whose cell is still empty, and an Edit
                        ' that left the code as it was.
                        Exit Sub
                    End If

                    ' 重複科目の確認
                    kanjoCodeCheckView.Table = UchiwakekamokuListView.Table.Copy()
                    ' The filter runs on a copy so that the RowFilter of the bound view is not
                    ' disturbed. Example: the list already holds 120 and 120 is typed into an
                    ' empty row, so the count is 1 and the entry is rejected.
                    kanjoCodeCheckView.RowFilter = String.Format("ChohyoKbn = '{0}' AND ChohyoID = {1} AND KamokuCode = {2} AND ShiyoKbn = '1'", MyDataHolder.ChohyoKbn, MyDataHolder.ChohyoID, kamokuCode)
                    ' 重複していた場合
                    If 0 < kanjoCodeCheckView.Count Then
                        ' フォーカス移動
                        If Not Me.ActiveControl Is dgdUchiwakekamokuList Then
                            ' Each rejection follows the same steps: focus returns to the grid,
                            ' the cell is marked in error, a message is shown, isCellError is set
                            ' and the move is cancelled, which keeps the cursor on the cell for
                            ' correction.
                            dgdUchiwakekamokuList.Focus()
                        End If

                        ' 編集前の科目コードに戻してエラー表示
                        dgdUchiwakekamokuList.Controller.SetCellError(beforePosition)

                        ' 重複を表すメッセージ表示
                        Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_DuplicationKanjoCode")

                        ' フラグセット
                        isCellError = True

                        ' 移動中止
                        e.Cancel = True
                        Exit Sub
                    End If

                    ' 勘定科目一覧ビューを作成
                    hyojiNameCheckView.Table = KanjoKamokuListView.Table.Copy()
                    ' Table.Copy does not carry the RowFilter of KanjoKamokuListView, so this
                    ' search also sees the account that the left list hides, and the separate
                    ' check below is what rejects it.
                    hyojiNameCheckView.RowFilter = String.Format("KamokuCode = {0}", kamokuCode)

                    ' 該当する勘定科目が存在しない場合はエラー
                    If hyojiNameCheckView.Count = 0 Then
                        ' フォーカス移動
                        If Not Me.ActiveControl Is dgdUchiwakekamokuList Then
                            dgdUchiwakekamokuList.Focus()
                        End If

                        ' 編集前の科目コードに戻してエラー表示
                        dgdUchiwakekamokuList.Controller.SetCellError(beforePosition)

                        ' 科目コードエラーメッセージ表示
                        Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode")

                        ' フラグセット
                        isCellError = True

                        ' 移動中止
                        e.Cancel = True
                        ' The unknown-code branch ends here with the move cancelled; no settings
                        ' row has been changed yet.
                        Exit Sub
                    End If

                    '入力された科目コードが諸費の科目コードと一致した場合
                    If m_shokutiKamokuCode.Equals(kamokuCode) Then

                        ' フォーカス移動
                        If Not Me.ActiveControl Is dgdUchiwakekamokuList Then
                            dgdUchiwakekamokuList.Focus()
                        End If

                        ' 編集前の科目コードに戻してエラー表示
                        dgdUchiwakekamokuList.Controller.SetCellError(beforePosition)

                        ' 科目コードエラーメッセージ表示
                        Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode")

                        ' フラグセット
                        isCellError = True

                        ' 移動中止
                        e.Cancel = True
                        Exit Sub

                    End If

                    ' 勘定科目行に置き換え
                    kanjoKamokuRow = hyojiNameCheckView.Item(0).Row
                    ' 表示名称を取得
                    hyojiname = CType(kanjoKamokuRow, Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).HyojiName
                End If

                ' 再描画を抑止
                dgdKanjoKamokuList.Redraw = False
                ' The Finally block turns redraw back on for both grids, including when one of the
                ' early Exit Sub paths is taken.
                dgdUchiwakekamokuList.Redraw = False

                ' 処理区分で分岐
                Select Case currentShoriKbn
                    ' 追加
                    Case SyoriKbnKind.Add
                        ' The name is written straight into the cell without rebinding the list.
                        ' When the edited row is the last grid row, AddLine appends a blank row so
                        ' that another code can be entered.
                        AddCZaiFukaInfoKamokuSettei(False, kanjoKamokuRow)
                        dgdUchiwakekamokuList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(beforePosition.MRow, SheetColumn.HyojiName), hyojiname)

                        If beforePosition.MRow = dgdUchiwakekamokuList.MaxMRows - 1 Then
                            dgdUchiwakekamokuList.Controller.AddLine()
                        End If
                    ' A changed code is stored as a remove followed by an add, which also moves
                    ' the left-list highlight from the old account to the new one.
                    Case SyoriKbnKind.Edit
                        DeleteCZaiFukaInfoKamokuSettei(False, deleteRow)
                        AddCZaiFukaInfoKamokuSettei(False, kanjoKamokuRow)
                        dgdUchiwakekamokuList.SetDBValue(New GrapeCity.Win.ElTabelle.MPosition(beforePosition.MRow, SheetColumn.HyojiName), hyojiname)

                    ' Rebinding after a delete also resets beforeKamokuCode, isCellError and
                    ' shoriKbn and moves the cursor back to a valid row.
                    Case SyoriKbnKind.Delete
                        DeleteCZaiFukaInfoKamokuSettei(False, deleteRow)
                        SetUchiwakekamokuList()

                End Select

                ' KeyDown reads this value: after an Add on the last row, focus stays in the grid
                ' instead of moving to the next control.
                shoriKbn = currentShoriKbn
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("内訳書科目一覧でセルの編集が確定したときの処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' 再描画を有効にする
            dgdKanjoKamokuList.Redraw = True
            dgdUchiwakekamokuList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' マウスホイールのスクロール時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdUchiwakekamokuList_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles dgdUchiwakekamokuList.MouseWheel
        Try
            ' Each wheel event scrolls exactly one row whatever the size of Delta, and stops at
            ' the first and last rows.
            If e.Delta < 0 Then
                '下にスクロール
                '一番下の行の場合、無視
                If dgdUchiwakekamokuList.BottomRight.MRow = dgdUchiwakekamokuList.MaxMRows - 1 Then
                    Exit Sub
                Else
                    dgdUchiwakekamokuList.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(dgdUchiwakekamokuList.TopLeft.MRow + 1, 0)
                    Exit Sub
                End If
            Else
                '上にスクロール
                '一番上の行の場合、無視
                If dgdUchiwakekamokuList.TopLeft.MRow = 0 Then
                    Exit Sub
                Else
                    dgdUchiwakekamokuList.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(dgdUchiwakekamokuList.TopLeft.MRow - 1, 0)
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("マウスホイールのスクロール処理でエラーが発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 内訳書科目一覧上でキー押下された時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub dgdUchiwakekamokuList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgdUchiwakekamokuList.KeyDown
        Try
            ' Tab and Enter step through the rows of this grid; with Shift they step backwards.
            ' Other keys get the grid's default handling.
            If Not e.Shift Then

                If e.KeyCode = Windows.Forms.Keys.Tab OrElse e.KeyCode = Windows.Forms.Keys.Enter Then

                    ' Marking the key handled stops the grid and form from moving focus on their
                    ' own.
                    e.Handled = True

                    ' 最終行などで処理を終えた場合
                    If dgdUchiwakekamokuList.ActivePosition.MRow = dgdUchiwakekamokuList.MaxMRows - 1 Then

                        ' On the last row the edit is ended with Escape. With no error, focus
                        ' moves to the next control, unless the last edit was an Add, in which
                        ' case the cursor goes to column 0 of the last row.
                        dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Escape)

                        ' 入力エラーが無い場合は次の入力項目にポジション移動
                        If Not isCellError Then
                            If Not shoriKbn = SyoriKbnKind.Add Then

                                Me.SelectNextControl(dgdUchiwakekamokuList, True, True, True, True)
                            Else
                                dgdUchiwakekamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdUchiwakekamokuList.MaxMRows - 1, 0)
                            End If
                        End If

                    Else

                        ' 次行の状態に応じて処理を行う
                        If dgdUchiwakekamokuList.ActiveCell.Value Is Nothing Then
                            ' 空欄ならそのままポジション移動
                            dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Down)
                        Else
                            ' ゼロなら検証を実行
                            If Framework.Library.NullReplace.NDec(dgdUchiwakekamokuList.ActiveCell.Value) = 0 Then
                                dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Validation)
                            Else
                                dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Down)
                            End If
                        End If

                    End If
                End If

            Else

                If e.KeyCode = Windows.Forms.Keys.Tab OrElse e.KeyCode = Windows.Forms.Keys.Enter Then

                    e.Handled = True

                    ' On the top row, Shift+Tab or Shift+Enter ends the edit and, with no pending
                    ' error, moves focus to the previous control; on any other row it moves up one
                    ' row.
                    If dgdUchiwakekamokuList.ActivePosition.MRow = 0 Then
                        ' 最上行で処理を終えた場合

                        dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Escape)

                        ' 入力エラーが無い場合は、前の入力項目にポジション移動
                        If Not isCellError Then
                            Me.SelectNextControl(dgdUchiwakekamokuList, False, True, True, True)
                        End If
                    Else
                        ' それ以外の場合、上の行にポジション移動
                        dgdUchiwakekamokuList.KeyAction(GrapeCity.Win.ElTabelle.MKeyAction.Up)
                    End If
                End If
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("内訳書科目一覧上でキー押下された時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' 追加ボタンをクリックした時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnTsuika_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTsuika.Click
        Try


            ' Set once any account is added, so the list is rebound a single time after the loop
            ' rather than once per row.
            Dim isUpdate As Boolean = False

            ' 再描画を抑止
            dgdKanjoKamokuList.Redraw = False
            dgdUchiwakekamokuList.Redraw = False

            '選択範囲取得
            Dim selectRanges As GrapeCity.Win.ElTabelle.MRange() = dgdKanjoKamokuList.GetSelectionRanges()

            ' Every selected range of the left grid is walked top to bottom; row index i serves
            ' both as the grid row and as the index into KanjoKamokuListView.
            For Each range As GrapeCity.Win.ElTabelle.MRange In selectRanges

                For i As Integer = range.TopMRow To range.BottomMRow

                    ' 科目が入っていない行の場合は次の行へ移動
                    If dgdKanjoKamokuList.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, SheetColumn.KamokuCode)) Is System.DBNull.Value Then
                        ' Padding rows beyond the bound data have DBNull in the code cell and are
                        ' skipped.
                        Continue For
                    End If

                    ' 内訳書科目一覧から該当勘定科目を検索
                    Dim index As Integer = UchiwakekamokuListView.Find(KanjoKamokuListView.Item(i)(SortKamokuCodeChar))

                    ' ない場合は追加する
                    If index = -1 Then

                        ' 内訳書科目に選択された科目を追加する                            
                        AddCZaiFukaInfoKamokuSettei(False, KanjoKamokuListView.Item(i).Row)

                        ' フラグセット
                        If Not isUpdate Then
                            isUpdate = True
                        End If

                    End If

                Next i
            Next

            ' 内訳書科目があるかどうか
            If isUpdate Then
                ' 内訳書科目一覧設定
                SetUchiwakekamokuList()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("追加ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' 再描画を有効にする
            dgdKanjoKamokuList.Redraw = True
            dgdUchiwakekamokuList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 初期値ボタンをクリックした時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Try

            ' Anything other than Yes in the confirmation leaves the list untouched.
            If Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Con_BackDefaultAll") <> DialogResult.Yes Then
                Exit Sub
            End If

            ' 再描画を抑止
            dgdKanjoKamokuList.Redraw = False
            dgdUchiwakekamokuList.Redraw = False

            ' 新試料科目設定に初期値をマージする
            AddCZaiFukaInfoKamokuSettei(True)

            ' 内訳書科目一覧設定
            SetUchiwakekamokuList()

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("初期値ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' 再描画を有効にする
            dgdKanjoKamokuList.Redraw = True
            dgdUchiwakekamokuList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 削除ボタンをクリックした時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try

            Dim isUpdate As Boolean = False

            ' 再描画を抑止
            dgdKanjoKamokuList.Redraw = False
            dgdUchiwakekamokuList.Redraw = False

            '選択範囲取得
            Dim selectRanges As GrapeCity.Win.ElTabelle.MRange() = dgdUchiwakekamokuList.GetSelectionRanges()

            For Each range As GrapeCity.Win.ElTabelle.MRange In selectRanges

                ' Each range is walked from the bottom up, so removing a row from the bound view
                ' can only shift rows below it, which have already been handled.
                For i As Integer = range.BottomMRow To range.TopMRow Step -1

                    ' 科目コード
                    Dim kamokuCharCode As String = Framework.Library.NullReplace.NStr(dgdUchiwakekamokuList.GetDBValue(New GrapeCity.Win.ElTabelle.MPosition(i, SheetColumn.KamokuCode)))

                    ' 検索
                    Dim index As Integer = UchiwakekamokuListView.Find(kamokuCharCode)

                    ' 該当項目が見つからない場合は次の行へ
                    If index = -1 Then
                        ' Blank rows and codes not present in the view are skipped.
                        Continue For
                    End If

                    ' 内訳書科目一覧の該当項目を下の行から削除
                    Dim deleteRow As System.Data.DataRow = UchiwakekamokuListView.Item(index).Row
                    ' The helper clears the left-list highlight for this account before removing
                    ' the row from the holder's table.
                    DeleteCZaiFukaInfoKamokuSettei(False, deleteRow)

                    ' 更新フラグセット
                    If Not isUpdate Then
                        isUpdate = True
                    End If

                Next i
            Next

            ' 更新があった場合は表示を更新
            If isUpdate Then
                ' 内訳書科目一覧設定
                SetUchiwakekamokuList()
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("削除ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' 再描画を有効にする
            dgdKanjoKamokuList.Redraw = True
            dgdUchiwakekamokuList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 全削除ボタンをクリックした時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAllDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllDelete.Click
        Try
            ' Only Yes proceeds to the bulk delete.
            If Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Con_Delete") <> DialogResult.Yes Then
                Exit Sub
            End If

            ' 再描画を抑止
            dgdKanjoKamokuList.Redraw = False
            dgdUchiwakekamokuList.Redraw = False

            ' 新試料科目設定をすべて削除
            DeleteCZaiFukaInfoKamokuSettei(True)
            ' 内訳書科目一覧設定
            SetUchiwakekamokuList()
            ' ポジションを初期化
            dgdUchiwakekamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("全削除ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' 再描画を有効にする
            dgdKanjoKamokuList.Redraw = True
            dgdUchiwakekamokuList.Redraw = True
        End Try
    End Sub

    ''' <summary>
    ''' 登録ボタンをクリックした時に発生
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEntry.Click
        Try
            ' There is no save step here: every change was already applied to the holder's table
            ' when it was made.
            Me.CloseMe()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("登録ボタンクリック時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region " private関数 "

    ''' <summary>
    ''' 科目一覧を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKanjoKamokuList()
        ' 再描画を抑止
        dgdKanjoKamokuList.Redraw = False

        ' The left grid is cleared, then bound to the master table's DefaultView, with the
        ' excluded account filtered out and rows sorted on KamokuCodeChar so Find can locate them.
        dgdKanjoKamokuList.Controller.ClearData()

        KanjoKamokuListView = ZaiKanjoKamoku.M_ZaiKanjoKamoku.DefaultView

        ' 「諸費」は除外
        KanjoKamokuListView.RowFilter = String.Format("KamokuNaibuID <> {0}", m_shokutiKamokuNaibuID)

        ' 科目コードチャーラムでソート
        KanjoKamokuListView.Sort = SortKamokuCodeChar

        ' Sheet binding mode is set before the DataSource is assigned.
        dgdKanjoKamokuList.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.Sheet

        dgdKanjoKamokuList.DataSource = KanjoKamokuListView

        ' MAX行数が規定値より少ない場合、規定値に変更
        If dgdKanjoKamokuList.MaxMRows < ListDefaultRowCount Then
            ' A short master list is padded to 16 rows; the extra rows have no code and are
            ' skipped by btnTsuika.
            dgdKanjoKamokuList.MaxMRows = ListDefaultRowCount
        End If

        dgdKanjoKamokuList.Controller.InitCell()

        ' 再描画を有効にする
        dgdKanjoKamokuList.Redraw = True
    End Sub

    ''' <summary>
    ''' 内訳書科目一覧を設定します
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetUchiwakekamokuList()
        ' 一回目は初期化
        If UchiwakekamokuListView Is Nothing Then
            ' On the first call the view is built on the settings table's DefaultView, showing
            ' only this report ID with ShiyoKbn '1' and sorted on KamokuCodeChar; later calls
            ' reuse it as it is.
            UchiwakekamokuListView = MyDataHolder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.DefaultView
            UchiwakekamokuListView.RowFilter = String.Format("ChohyoID = {0} AND ShiyoKbn = '1'", MyDataHolder.ChohyoID)
            ' 科目コードチャーラムでソート
            UchiwakekamokuListView.Sort = SortKamokuCodeChar

            dgdUchiwakekamokuList.DataBindingMode = GrapeCity.Win.ElTabelle.DataBindingMode.Sheet
        End If

        ' クリア前に現在ポジションを保持．
        Dim beforePosition As New GrapeCity.Win.ElTabelle.MPosition

        ' The active position is saved before ClearData so that the cursor can be put back after
        ' rebinding.
        beforePosition = dgdUchiwakekamokuList.ActivePosition

        dgdUchiwakekamokuList.Controller.ClearData()

        If UchiwakekamokuListView.Count = 0 Then
            ' An empty view is unbound rather than bound, and the row count is then handled by the
            ' padding rule below.
            dgdUchiwakekamokuList.DataSource = Nothing
        Else
            dgdUchiwakekamokuList.DataSource = UchiwakekamokuListView
        End If

        ' MAX行数が規定値より少ない場合、規定値に変更
        If dgdUchiwakekamokuList.MaxMRows < ListDefaultRowCount Then
            ' Example: 3 bound rows become 16 grid rows, while 20 bound rows become 21, the extra
            ' row being the blank input line.
            dgdUchiwakekamokuList.MaxMRows = ListDefaultRowCount
        Else
            ' ソースをセット後、最後に空行を追加
            dgdUchiwakekamokuList.MaxMRows += 1
        End If

        ' Whatever state an edit in progress had is cleared here: beforeKamokuCode, isCellError
        ' and shoriKbn are all reset for the next edit.
        dgdUchiwakekamokuList.Controller.InitCell()

        ' 変更前科目コード初期化'
        beforeKamokuCode = 0
        ' エラーフラグをメンバにセットする前に初期化
        isCellError = False
        ' 処理区分をメンバにセットする前に初期化
        shoriKbn = SyoriKbnKind.Nashi

        ' カレントポジションを再設定
        If dgdUchiwakekamokuList.MaxMRows - 1 <= beforePosition.MRow Then
            ' The saved position is clamped. With 16 rows, a saved row of 20 becomes row 15,
            ' column 0, while a saved row of 4 is restored as it was, column included.
            dgdUchiwakekamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(dgdUchiwakekamokuList.MaxMRows - 1, 0)
        Else
            dgdUchiwakekamokuList.ActivePosition = beforePosition
        End If

    End Sub

    ''' <summary>
    ''' 科目一覧の背景色の設定/解除を行います。
    ''' </summary>
    ''' <param name="selectKbn">設定/解除を表すフラグ(True:設定)</param>
    ''' <param name="kamokuCodeChar">設定/解除を行う科目(空文字の場合は全ての科目)</param>
    ''' <remarks></remarks>
    Private Sub SetBackColorKanjoKamokuList(ByVal selectKbn As Boolean, Optional ByVal kamokuCodeChar As String = "")

        ' 設定/解除フラグにより色を設定します.
        Dim bColor As Color
        ' False sets Color.Empty, which removes the highlight; True uses a fixed highlight color.
        If Not selectKbn Then
            bColor = Color.Empty
        Else
            ' アクティブセルの背景色に設定します.
            bColor = Color.FromArgb(204, 255, 255)
        End If

        ' An empty code means every row in the right list is matched to its left-list row and
        ' colored. Otherwise only the one given code is handled, and a code not found in the left
        ' list is ignored.
        If kamokuCodeChar.Equals(String.Empty) Then
            '科目コード空白は全ての行
            For i As Integer = 0 To UchiwakekamokuListView.Count - 1

                ' The index returned by Find on the left view is used directly as the grid row, so
                ' both cells, code and name, of that account are colored.
                Dim kamokuIndex As Integer = KanjoKamokuListView.Find(UchiwakekamokuListView.Item(i)(SortKamokuCodeChar))
                If Not kamokuIndex = -1 Then
                    '背景色を設定します
                    dgdKanjoKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(kamokuIndex, SheetColumn.KamokuCode), bColor)
                    dgdKanjoKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(kamokuIndex, SheetColumn.HyojiName), bColor)
                End If

            Next
        Else

            ' With -1, meaning the code is not in the filtered left list, nothing is colored.
            Dim kamokuIndex As Integer = KanjoKamokuListView.Find(kamokuCodeChar)
            If Not kamokuIndex = -1 Then
                '背景色を設定します
                dgdKanjoKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(kamokuIndex, SheetColumn.KamokuCode), bColor)
                dgdKanjoKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(kamokuIndex, SheetColumn.HyojiName), bColor)
            End If

        End If

    End Sub

    ''' <summary>
    ''' 新試料科目設定にマージする科目を追加します。
    ''' </summary>
    ''' <param name="initKbn">初期化区分</param>
    ''' <param name="addRow">挿入したい科目データ( ※初期化区分がTrueの場合は不要)</param>
    ''' <remarks></remarks>
    Private Sub AddCZaiFukaInfoKamokuSettei(ByVal initKbn As Boolean, Optional ByVal addRow As System.Data.DataRow = Nothing)

        ' 初期化の場合
        If initKbn Then
            ' 全てを削除
            DeleteCZaiFukaInfoKamokuSettei(True)
            ' The current rows are removed first, so the merge brings in the initial rows for this
            ' report in their place.
            MyDataHolder.ZaiFukaInfoKamokuSettei.Merge(CZaiFukaInfoKamokuSetteiInitial)

            ' 内訳書科目に含まれる科目の背景色を設定する
            SetBackColorKanjoKamokuList(True)
        Else
            ' 科目設定の追加
            If Not addRow Is Nothing Then
                ' addRow must be an account master row, because CType throws otherwise. The new
                ' settings row copies the report kind and ID from the holder and the N-prefixed
                ' fields from that master row.
                Dim kanjoKamokuRow As Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = CType(addRow, Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                Dim cZaiFukaInfoKamokuSettei As Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow = MyDataHolder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.NewC_ZaiFukaInfoKamokuSetteiRow

                cZaiFukaInfoKamokuSettei.ChohyoKbn = MyDataHolder.ChohyoKbn.ToString()
                cZaiFukaInfoKamokuSettei.ChohyoID = MyDataHolder.ChohyoID
                cZaiFukaInfoKamokuSettei.NKamokuNaibuID = kanjoKamokuRow.NKamokuNaibuID
                cZaiFukaInfoKamokuSettei.NKamokuCode = kanjoKamokuRow.NKamokuCode
                cZaiFukaInfoKamokuSettei.NKamokuCodeChar = kanjoKamokuRow.NKamokuCodeChar
                cZaiFukaInfoKamokuSettei.NShiyoKbn = kanjoKamokuRow.NShiyoKbn
                cZaiFukaInfoKamokuSettei.NHyojiName = kanjoKamokuRow.NHyojiName

                ' After the row is added, only this account's left-list row is highlighted, using
                ' its KamokuCodeChar.
                MyDataHolder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.AddC_ZaiFukaInfoKamokuSetteiRow(cZaiFukaInfoKamokuSettei)
                ' 科目一覧の該当科目の背景色を設定する
                SetBackColorKanjoKamokuList(True, kanjoKamokuRow.KamokuCodeChar)
            End If
        End If
    End Sub

    ''' <summary>
    ''' 内訳書科目一覧を削除します。
    ''' </summary>
    ''' <param name="allKbn">処理区分(True:一括削除 False:単一行削除)</param>
    ''' <param name="deleteRow">単一削除の場合の削除対象行</param>
    ''' <remarks></remarks>
    Private Sub DeleteCZaiFukaInfoKamokuSettei(ByVal allKbn As Boolean, Optional ByVal deleteRow As System.Data.DataRow = Nothing)

        ' True removes every row for this report kind and ID and clears all highlighting; False
        ' removes the single deleteRow, and does nothing if it is Nothing.
        If allKbn Then
            ' 一括削除の場合
            SetBackColorKanjoKamokuList(False)
            ' The view's filter drops the ShiyoKbn condition while deleting and is restored
            ' afterwards. SetUchiwakekamokuList sets its own filter only on its first call.
            UchiwakekamokuListView.RowFilter = String.Format("ChohyoKbn = '{0}' AND ChohyoID = {1}", MyDataHolder.ChohyoKbn, MyDataHolder.ChohyoID)

            ' The loop runs from the end because each removal shrinks the view; a forward index
            ' would skip the row after each one removed.
            For i As Integer = UchiwakekamokuListView.Count - 1 To 0 Step -1
                Dim cZaiFukaInfoKamokuSettei As Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow = CType(UchiwakekamokuListView.Item(i).Row, Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow)
                MyDataHolder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.RemoveC_ZaiFukaInfoKamokuSetteiRow(cZaiFukaInfoKamokuSettei)
            Next
            UchiwakekamokuListView.RowFilter = String.Format("ChohyoID = {0} AND ShiyoKbn = '1'", MyDataHolder.ChohyoID)
        Else
            If Not deleteRow Is Nothing Then
                ' 単一削除科目が含まれている場合
                Dim cZaiFukaInfoKamokuSettei As Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow = CType(deleteRow, Zai.Ms.Data.CZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSetteiRow)

                ' 科目一覧の表示を元に戻す
                SetBackColorKanjoKamokuList(False, cZaiFukaInfoKamokuSettei.KamokuCodeChar)
                ' The highlight is cleared using this row's KamokuCodeChar, read before the row is
                ' removed from the table.
                MyDataHolder.ZaiFukaInfoKamokuSettei.C_ZaiFukaInfoKamokuSettei.RemoveC_ZaiFukaInfoKamokuSetteiRow(cZaiFukaInfoKamokuSettei)
            End If
        End If


    End Sub
#End Region

#Region " ProcessDialogKey "

    ''' <summary>
    ''' ダイアログキーを処理します。
    ''' 追加ボタンで Tab キー、初期値ボタンで Shift+Tab / Shift+Enter キーが押された場合は
    ''' 内訳書科目一覧にフォーカスを移動します。
    ''' </summary>
    ''' <param name="keyData">処理するキーを表す Keys 値です。</param>
    ''' <returns>キーが処理された場合は True、それ以外の場合は False。</returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Tab on btnTsuika jumps to the first cell of the right grid. Shift+Tab or Shift+Enter on
        ' btnClear jumps to its last row. Every other key gets the base form's handling.
        If Me.ActiveControl Is Me.btnTsuika Then

            If keyData = Keys.Tab Then
                ' 優先的に内訳書科目一覧に移動します.
                Me.dgdUchiwakekamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0)
                Me.dgdUchiwakekamokuList.Focus()
            Else

                Return MyBase.ProcessDialogKey(keyData)

            End If

        ElseIf Me.ActiveControl Is Me.btnClear Then

            ' keyData includes modifier bits, so Shift combinations are matched as exact values; a
            ' plain Tab on btnClear goes to the base handler.
            If keyData = (Keys.Tab Or Keys.Shift) OrElse _
            keyData = (Keys.Enter Or Keys.Shift) Then
                ' 優先的に内訳書科目一覧に移動します.
                Me.dgdUchiwakekamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.MPosition(Me.dgdUchiwakekamokuList.MaxMRows - 1, 0)
                Me.dgdUchiwakekamokuList.Focus()
            Else

                Return MyBase.ProcessDialogKey(keyData)

            End If

        Else

            Return MyBase.ProcessDialogKey(keyData)

        End If

        ' This is reached only from the two branches that moved focus into the right grid;
        ' returning True marks the key as handled.
        Return True

    End Function

#End Region

End Class
