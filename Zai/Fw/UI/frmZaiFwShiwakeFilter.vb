''' <summary>
''' A modal dialog that lets the user choose which values of one column to keep, using a checked
''' list bound to the DataSet table, and turns that choice into a filter expression string in
''' Result. On load, SetPartialSearch decides whether a free-text panel, a single-number panel or
''' neither is shown, and saved checks and search values are restored. Typing into either search box
''' disables the list, so the typed value decides the filter instead. The filter button (or F10)
''' calls SetResult to build Result and the checked indexes, then asks
''' FilterController.GetTestFilterCount whether any rows would remain, and sets DialogResult OK only
''' if they would. The caller reads Result, ResultSelectedIndex, SearchText and SearchNumeric back
''' and passes them in again to restore the dialog's state next time.
''' </summary>
Public Class frmZaiFwShiwakeFilter
    Inherits Framework.UI.FormBase

    ''' <summary>
    ''' Backing field for UsePartialSearch; SetPartialSearch checks it first, so partial search wins
    ''' when both flags are True.
    ''' </summary>
    Private m_UsePartialSearch As Boolean = False
    ''' <summary>
    ''' Backing field for UseSingleValueSerch; it only has an effect when UsePartialSearch is False.
    ''' </summary>
    Private m_UseSingleValueSerch As Boolean = False

    ' QueryFilterに使用するDataTable
    <System.ComponentModel.Browsable(False)>
    Public Property DataSet() As DataTable
    ' フィルタを掛ける呼び出し元コントロールの名称
    <System.ComponentModel.Browsable(False)>
    Public Property OwnerControlName() As String
    ' QueryFilterを実行したいフィルタコントローラ(DialogResult = Okの場合は実行されない)
    <System.ComponentModel.Browsable(False)>
    Public Property FilterController() As ZaiFwShiwakeFilterPanel

    ' 検出条件対象の保持されたパラメータ
    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue("")>
    <System.ComponentModel.Description(" 対象データの中で実際に検索する値が設定された項目名を設定します。")>
    Public Property ValueColumnName() As String

    ' 説明項目を表示するか否か
    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue(False)>
    <System.ComponentModel.Description("説明列を表示するかを設定します。(勘定科目区分を指定した際に補助科目情報を表示する際に使用しています。)")>
    Public Property IsDescriptionMember() As Boolean = False
    ' 部分検索
    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue(False)>
    <System.ComponentModel.Description(" 指定した文字列の部分検索を使用するかを設定します。")>
    Public Property UsePartialSearch() As Boolean
        Get
            Return m_UsePartialSearch
        End Get
        Set(value As Boolean)
            m_UsePartialSearch = value
            ' Before the handle exists, the Load handler lays out the panels, so only a live form
            ' needs an immediate re-layout here.
            If Me.IsHandleCreated Then
                SetPartialSearch()
            End If
        End Set
    End Property

    ' 単一値によるフィルタ設定行を表示する
    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue(False)>
    <System.ComponentModel.Description(" 指定した値を入力してフィルタする機能を使用するかを設定します。")>
    Public Property UseSingleValueSerch() As Boolean
        Get
            Return m_UseSingleValueSerch
        End Get
        Set(value As Boolean)
            m_UseSingleValueSerch = value
            ' Both setters call the same method, because the two flags together pick one of three
            ' layouts: text panel, numeric panel or none.
            If Me.IsHandleCreated Then
                SetPartialSearch()
            End If
        End Set
    End Property

    ''' <summary>
    ''' 検索に使用する項目が文字列か否かを設定します。
    ''' True に設定した場合、空文字とヌルを区別して検索対象とします。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue(False)>
    <System.ComponentModel.Description("対象データで実際に検索する項目が文字列か否かを設定します。")>
    Public Property ColumnIsString() As Boolean = False

    ' 検索が仕訳日付によって制御されるか
    <System.ComponentModel.Category("Jalnorex")>
    <System.ComponentModel.DefaultValue(False)>
    <System.ComponentModel.Description("本項目が仕訳伝票の日付で決算区分で制御される項目かを設定します。")>
    Public Property IsDateOfShiwake() As Boolean = False
    ' 出力されたフィルタ
    <System.ComponentModel.Browsable(False)>
    Public Property Result() As String = String.Empty

    ''' <summary>
    ''' Indexes of the checked list items. Nothing means the next load checks every item; btnFilter
    ''' stores Nothing whenever SetResult returns no indexes, which happens in search mode or when
    ''' every item is checked.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property ResultSelectedIndex() As New List(Of Integer)


    ''' <summary>
    ''' The last text used for the LIKE search, restored into txtSearchText on load; SetResult
    ''' clears it when the checked list is used instead.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property SearchText() As String = String.Empty

    ''' <summary>
    ''' The last value used for the equality search; Nothing makes the load show the placeholder
    ''' label and leave the numeric box empty.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property SearchNumeric() As Decimal? = Nothing

    ' フィルタコントローラ内のコントローラを更新し、画面を閉じる
    Private Sub frmZaiFwShiwakeFilter_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' SetPartialSearch must run before the panel Visible checks further down, because those
        ' checks decide whether saved search values are restored.
        Try
            '-- カーソルを砂時計に変更
            Cursor = Cursors.WaitCursor

            ' 部分検索及び一致検索を行うか否かのチェック
            SetPartialSearch()

            ' 表示対象の項目（DisplayMember）
            shtSelectData.DataSource = DataSet
            ' The bound table must provide columns named DisPlayColumn and ValueColumn, and also
            ' DescriptionColumn when IsDescriptionMember is True.
            shtSelectData.DisplayMember = "DisPlayColumn"
            ' キーとする要素（ValueMember）
            shtSelectData.ValueMember = "ValueColumn"

            ' 説明行を使用するか否か( Trueでコード&名称の構成)
            If IsDescriptionMember Then
                ' Description mode uses a fixed 200-wide description column in a code-and-name
                ' layout instead of auto-fitting.
                shtSelectData.DescriptionAutoFit = False
                shtSelectData.DescriptionWidth = 200
                shtSelectData.DescriptionMember = "DescriptionColumn"
                shtSelectData.ListBoxStyle = GrapeCity.Win.Input.ListBoxStyle.CodeAndName
            End If

            ' Nothing means there is no saved selection, so every item starts checked; a new list
            ' is assigned so that btnFilter can later Clear and AddRange it.
            If ResultSelectedIndex Is Nothing Then
                ResultSelectedIndex = New List(Of Integer)
                ' 既選択データ一覧を作成
                For i As Integer = 0 To shtSelectData.Items.Count - 1
                    shtSelectData.Items(i).Checked = True
                Next
            Else
                ' Saved indexes are item positions, so they restore correctly only if DataSet
                ' lists the rows in the same order as when they were saved; an out-of-range index
                ' fails the indexer and ends in the catch below.
                For Each idx As Integer In ResultSelectedIndex
                    shtSelectData.Items(idx).Checked = True
                Next
            End If

            If pnlSearchText.Visible Then
                If SearchText <> String.Empty Then
                    txtSearchText.Text = SearchText
                Else
                    SetPlaceholder(txtSearchText, "ここに入力した文字で部分一致による絞込がおこなえます。")
                End If
            End If

            If pnlSearchNumeric.Visible Then
                If SearchNumeric.HasValue Then
                    ' A value here makes txtSearchNumeric_ValueChanged treat the box as filled and
                    ' disable the list, just as a typed value would.
                    txtSearchNumeric.DBValue = SearchNumeric
                    lblValuePlaceholder.Visible = False
                Else
                    txtSearchNumeric.DBValue = DBNull.Value
                    lblValuePlaceholder.Visible = True
                End If
            End If

            ' 反映ボタン押下時にResultsに文字列を返すので予め初期化しておく
            Result = String.Empty

        Catch ex As Exception
            ' After an error, the dialog stays open with whatever setup had completed before the
            ' exception.
            Framework.UI.UIUtil.ShowErrorMessage("画面ロード時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        Finally
            '-- カーソルを通常にセット
            Cursor = Cursors.Default
        End Try
    End Sub

    ' 画面のキーイベント
    Private Sub frmZaiFwShiwakeFilter_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Try
            ' Escape sets Cancel and then falls through the remaining key checks without matching
            ' any of them and without marking the key handled.
            If e.KeyCode = Keys.Escape Then
                ' ESCが押されたら、キャンセルとして終了
                DialogResult = DialogResult.Cancel
            End If

            If e.KeyCode = Keys.F10 Then
                ' フィルタボタン
                btnFilter.PerformClick()
                e.Handled = True
                Exit Sub
            End If

            If e.KeyCode = Keys.F12 Then
                ' 閉じるボタン
                btnClose.PerformClick()
                e.Handled = True
                Exit Sub
            End If

            ' F5 and F8 follow the Enabled state of their buttons, and AllSelect and AllClear also
            ' return early while the list is disabled.
            If e.KeyCode = Keys.F5 AndAlso btnAllSelect.Enabled Then
                ' 全てを選択
                AllSelect()
                e.Handled = True
                Exit Sub
            End If

            If e.KeyCode = Keys.F8 AndAlso btnAllClear.Enabled Then
                ' 全てを外す
                AllClear()
                e.Handled = True
                Exit Sub
            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("画面のキー押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#Region "各オブジェクトイベント"
    Private Sub btnAllSelect_Click(sender As Object, e As EventArgs) Handles btnAllSelect.Click
        Try
            AllSelect()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("全て選択ボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnAllClear_Click(sender As Object, e As EventArgs) Handles btnAllClear.Click
        Try
            AllClear()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("全て外すボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnFilter_Click(sender As Object, e As EventArgs) Handles btnFilter.Click
        Try
            ' The at-least-one rule only applies while the list is in use; when a search box has
            ' disabled the list, an empty check set is accepted.
            If shtSelectData.Enabled AndAlso shtSelectData.CheckedItems.Count = 0 Then
                Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_SelectOneMore", "", "", "", "", "", "")
                shtSelectData.Focus()
                Exit Sub
            End If

            ' SetResult has already updated Result, SearchText and SearchNumeric by this point,
            ' but ResultSelectedIndex is only replaced after the row-count test passes, so a
            ' rejected attempt keeps the previous checks.
            Dim selectIdx As List(Of Integer) = SetResult()
            ' An empty Result means no filtering and skips the test; otherwise FilterController
            ' counts the rows the expression would leave for OwnerControlName, and a count of zero
            ' keeps the dialog open.
            If Result <> String.Empty AndAlso FilterController.GetTestFilterCount(Result, OwnerControlName) = 0 Then
                Framework.UI.UIUtil.ShowMessage(UserContext, "Zai_Err_ShowNoData", "", "", "", "", "", "")
                ' Focus goes back to whichever input produced the filter: the visible search box
                ' when the list is disabled, otherwise the list.
                If shtSelectData.Enabled = False Then
                    If pnlSearchText.Visible Then
                        txtSearchText.SelectAll()
                        txtSearchText.Focus()
                        Exit Sub
                    Else
                        txtSearchNumeric.SelectAll()
                        txtSearchNumeric.Focus()
                        Exit Sub
                    End If
                End If
                shtSelectData.Focus()
                Exit Sub
            End If

            ' An empty index list, from search mode or from every item being checked, is stored as
            ' Nothing so the next load checks every item.
            If selectIdx.Count = 0 Then
                ResultSelectedIndex = Nothing
            Else
                ResultSelectedIndex.Clear()
                ResultSelectedIndex.AddRange(selectIdx)
            End If


            ' Setting DialogResult on a modal form closes it and returns OK to the caller, which
            ' then reads Result.
            DialogResult = DialogResult.OK

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("絞込ボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            ' DialogResult = Cancel によりフォーム自体が閉じる
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("閉じるボタン押下時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtSearchText_TextChanged(sender As Object, e As EventArgs) Handles txtSearchText.TextChanged
        Try
            ' A gray foreground marks the placeholder text written by SetPlaceholder, so it does
            ' not count as a search; any real text disables the list, so SetResult takes the LIKE
            ' branch.
            If txtSearchText.ForeColor <> Color.Gray AndAlso txtSearchText.Text <> String.Empty Then
                shtSelectData.Enabled = False
            Else
                shtSelectData.Enabled = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("部分検索入力時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtSearchNumeric_Enter(sender As Object, e As EventArgs) Handles txtSearchNumeric.Enter
        Try
            ' The placeholder label is hidden while the box has focus; txtSearchNumeric_Leave
            ' shows it again only if the value is still DBNull.
            lblValuePlaceholder.Visible = False
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("値検索入力フォーカス時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtSearchNumeric_ValueChanged(sender As Object, e As EventArgs) Handles txtSearchNumeric.ValueChanged
        Try
            ' DBNull is the empty state; any entered value, zero included, switches to
            ' single-value mode by disabling the list.
            If txtSearchNumeric.DBValue IsNot DBNull.Value Then
                shtSelectData.Enabled = False
            Else
                shtSelectData.Enabled = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("値検索入力時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub txtSearchNumeric_Leave(sender As Object, e As EventArgs) Handles txtSearchNumeric.Leave
        Try
            If txtSearchNumeric.DBValue Is DBNull.Value Then
                lblValuePlaceholder.Visible = True
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("値検索入力からフォーカスが外れる時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking the label hides it and moves focus into the numeric box, where the Enter handler
    ''' also keeps it hidden.
    ''' </summary>
    Private Sub lblValuePlaceholder_Click(sender As Object, e As EventArgs) Handles lblValuePlaceholder.Click
        Try
            lblValuePlaceholder.Visible = False
            txtSearchNumeric.Focus()
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("値検索入力クリック時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    Private Sub shtSelectData_ItemCheck(sender As Object, e As ItemCheckEventArgs) Handles shtSelectData.ItemCheck
        Try
            ' A click with exactly Shift or exactly Ctrl held is cancelled by restoring the
            ' current value; Shift+Ctrl together matches neither comparison, so that click still
            ' toggles the check.
            If Control.ModifierKeys = Keys.Shift OrElse Control.ModifierKeys = Keys.Control Then
                e.NewValue = e.CurrentValue
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("選択内容変更時の処理で例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub
#End Region

#Region "内部処理"

    ' 部分検索及び一致検索を行うか否かのチェック
    Private Sub SetPartialSearch()
        ' Precedence is partial text first, then single value; both panels share flpSearchPartial,
        ' so it is shown in either case.
        If UsePartialSearch Then
            flpSearchPartial.Visible = True
            pnlSearchText.Visible = True
            pnlSearchNumeric.Visible = False
        ElseIf UseSingleValueSerch Then
            flpSearchPartial.Visible = True
            pnlSearchNumeric.Visible = True
            pnlSearchText.Visible = False
        Else
            ' With neither flag set, the whole search area is hidden and only the checked list can
            ' build the filter.
            flpSearchPartial.Visible = False
            pnlSearchText.Visible = False
            pnlSearchNumeric.Visible = False
        End If
    End Sub

    Private Function IsValidData() As Boolean


    End Function

    ' 外部へ返すフィルタを作成する
    Private Function SetResult() As List(Of Integer)
        ' Builds Result from whichever input is active and returns the indexes of checked items;
        ' the list is empty in search mode and when every item is checked.
        Dim rtn As New List(Of Integer)
        ' A disabled list means a search box drives the filter, so the list's checks are ignored
        ' and Result becomes a LIKE or equality clause on ValueColumnName.
        If shtSelectData.Enabled = False Then
            If pnlSearchText.Visible Then
                ' 部分検索が行われていれば、それを外部に返す
                If txtSearchText.Text = String.Empty Then
                    Result = String.Empty
                    SearchText = String.Empty
                Else
                    ' For example, ValueColumnName CODE and text ab give CODE LIKE '%ab%', after
                    ' the text passes through EscapeQ.
                    Result = String.Format("{0} LIKE '%{1}%'", ValueColumnName, Framework.Library.Strings.EscapeQ(txtSearchText.Text, True))
                    SearchText = txtSearchText.Text
                End If
            End If
            If pnlSearchNumeric.Visible Then
                If txtSearchNumeric.DBValue Is DBNull.Value Then
                    Result = String.Empty
                    SearchNumeric = Nothing
                Else
                    ' For example, entering 100 with ValueColumnName CODE gives CODE=100; the same
                    ' converted decimal is kept in SearchNumeric for the next load.
                    Result = String.Format("{0}={1}", ValueColumnName, Framework.Library.NullReplace.NDec(txtSearchNumeric.DBValue))
                    SearchNumeric = Framework.Library.NullReplace.NDec(txtSearchNumeric.DBValue)
                End If
            End If
            Return rtn
        End If
        ' In list mode the saved search values are cleared, so the next load does not restore a
        ' search that was not used.
        SearchText = String.Empty
        SearchNumeric = Nothing
        ' All items checked means nothing is excluded, so Result is empty and no indexes are
        ' returned.
        Dim isSelectedAll As Boolean = (shtSelectData.CheckedItems.Count = shtSelectData.Items.Count)
        If isSelectedAll Then
            Result = String.Empty
            Return rtn
        End If

        '-- 選択アイテム数の半分以上が選択されていたらノットインで検索
        Dim isInItem As Boolean = True
        ' The shorter list is written out: with 10 items and 6 checked, 6 > 5 gives NOT IN over
        ' the 4 unchecked; with 7 items and 4 checked, 4 > 3.5 also gives NOT IN.
        If shtSelectData.CheckedItems.Count > shtSelectData.Items.Count / 2 Then isInItem = False

        Dim selectedIndexes As New List(Of String) '-- 検索(IN() or Not In())に使用するデータ格納用
        Dim isNULLContain As Boolean = False           '-- NULL検索フラグ
        Dim isSpaceContain As Boolean = False          '-- 空文字検索フラグ
        For i As Integer = 0 To shtSelectData.Items.Count - 1
            Dim sheetItem As GrapeCity.Win.Input.ListItem = shtSelectData.Items(i)
            ' Matching Checked against isInItem collects checked items in IN mode and unchecked
            ' items in NOT IN mode.
            If sheetItem.Checked = isInItem Then
                ' DBNull and empty values cannot go inside an IN list, so they only raise the null
                ' flag and become separate clauses below.
                If sheetItem.Value Is DBNull.Value OrElse sheetItem.Value = String.Empty Then
                    isNULLContain = True
                ElseIf ColumnIsString AndAlso sheetItem.Value.ToString().Replace("　", "").Trim() = String.Empty Then
                    isSpaceContain = True
                Else
                    selectedIndexes.Add("'" & Framework.Library.Strings.EscapeQ(sheetItem.Value, False) & "'")
                End If
            End If
            ' rtn records every checked index in both modes, independent of which items went into
            ' the IN list.
            If sheetItem.Checked Then
                rtn.Add(i)
            End If
        Next
        Dim nullSubFilter As New List(Of String)
        If ColumnIsString Then
            If isNULLContain AndAlso isSpaceContain Then
                If isInItem Then
                    ' When both null and blank values are involved, one combined clause covers
                    ' them, negated as a whole in NOT IN mode.
                    nullSubFilter.Add(String.Format("({0} IS NULL OR LEN({0})=0 OR ({0}='' AND LEN({0})<>0))", ValueColumnName))
                Else
                    nullSubFilter.Add(String.Format("NOT ({0} IS NULL OR LEN({0})=0 OR ({0}='' AND LEN({0})<>0))", ValueColumnName))
                End If

            Else
                ' With only one kind involved, only that clause is added, in its IN or NOT IN
                ' form.
                If isNULLContain Then nullSubFilter.Add(GetNullFilter(isInItem))
                If isSpaceContain Then nullSubFilter.Add(GetSpaceFilter(isInItem))
            End If

        Else
            If isNULLContain Then
                ' Non-string columns have no blank case, so only IS NULL or IS NOT NULL is used.
                nullSubFilter.Add(String.Format("({0} IS {1}NULL)", ValueColumnName, If(isInItem, "", "NOT ")))
            End If
        End If

        If isNULLContain OrElse isSpaceContain Then
            If selectedIndexes.Count = 0 Then
                ' When only null or blank values were involved, Result is just those clauses
                ' joined with OR.
                Result = "(" & String.Join(" OR ", nullSubFilter.ToArray) & ")"
                Return rtn
            End If
        End If

        If selectedIndexes.Count = 0 Then
            Result = String.Empty
        Else
            ' For example, IN mode with A and B checked gives CODE IN ('A','B'); NOT IN mode puts
            ' NOT before IN.
            Result = String.Format("{0} {1}IN ({2})", ValueColumnName, If(isInItem, "", "NOT "), String.Join(","c, selectedIndexes.ToArray))
            If isInItem Then ' inの場合
                If isNULLContain OrElse isSpaceContain Then       '-- NULL（空文字）を含む場合
                    ' In IN mode, the null clause is ORed with the list, for example ((CODE IS
                    ' NULL OR LEN(CODE)=0) OR CODE IN ('A')).
                    Result = "(" & String.Join(" OR ", nullSubFilter.ToArray) & " OR " & Result & ")"
                    Return rtn
                End If
            Else ' not inの場合
                If isNULLContain OrElse isSpaceContain Then ' nullを含む場合
                    ' This special case applies when exactly one of the null and blank kinds is
                    ' excluded; when both are excluded, the NOT IN result is left as built.
                    If isNULLContain <> isSpaceContain Then
                        If Not isNULLContain Then
                            ' Only blank values excluded: keep null rows, or rows that are neither
                            ' blank nor in the list.
                            Result = String.Format("({2} OR NOT({3} OR {0} IN ({1})))", ValueColumnName, String.Join(","c, selectedIndexes.ToArray), GetNullFilter(True), GetSpaceFilter(True))
                        End If
                        If Not isSpaceContain Then
                            ' Only null values excluded: the existing NOT IN clause is ANDed with
                            ' the negated null clause.
                            Result = "(" & GetNullFilter(False) & " AND " & Result & ")"
                        End If
                        Return rtn
                    End If
                End If
            End If
            ' In NOT IN mode, when no null or blank value was excluded, the null clause is ORed in
            ' so that those rows are still kept.
            If ColumnIsString Then
                If Not isInItem AndAlso Not isNULLContain AndAlso Not isSpaceContain Then
                    Result = "(" & GetNullFilter(True) & " OR " & Result & ")"
                End If
            End If
        End If
        Return rtn
    End Function

    ' NULLを検索する際の句を作成（NULLをヌル文字にする場合は、ColumnIsStringフラグの設定を検討する事）
    Private Function GetNullFilter(targetFlg As Boolean) As String
        ' targetFlg True gives the clause that matches null or zero-length values; False gives the
        ' form used to exclude them.
        If Not targetFlg Then
            Return String.Format("({0} NOT IS NULL AND LEN({0})<>0)", ValueColumnName)
        End If
        Return String.Format("({0} IS NULL OR LEN({0})=0)", ValueColumnName)
    End Function

    ' 空文字を検索する際の句を作成（NULLをヌル文字にする場合は、ColumnIsStringフラグの設定を検討する事）
    Private Function GetSpaceFilter(targetFlg As Boolean) As String
        ' targetFlg True matches non-empty values that compare equal to ''; with ColumnIsString
        ' set, SetResult uses this for values made only of spaces.
        If Not targetFlg Then
            Return String.Format("({0}<>' ' OR ({0} IS NULL OR LEN({0})=0))", ValueColumnName)
        End If
        Return String.Format("({0}='' AND LEN({0})<>0)", ValueColumnName)
    End Function

    ' 全て選択
    Private Sub AllSelect()
        ' 全選択操作がEnableの間のみ処理を実行
        If Not shtSelectData.Enabled Then Exit Sub
        ' Layout is suspended while every item is checked in one pass.
        shtSelectData.SuspendLayout()
        For Each sheetItem As GrapeCity.Win.Input.ListItem In shtSelectData.Items
            sheetItem.Checked = True
        Next
        shtSelectData.ResumeLayout()
    End Sub

    ' 全て外す
    Private Sub AllClear()
        ' 全て外すがEnableの間のみ処理を実行
        If Not shtSelectData.Enabled Then Exit Sub
        shtSelectData.SuspendLayout()
        For Each sheetItem As GrapeCity.Win.Input.ListItem In shtSelectData.Items
            sheetItem.Checked = False
        Next
        shtSelectData.ResumeLayout()
    End Sub

    ' テキストボックスのPlaceholder設定
    Private Sub SetPlaceholder(textBox As Framework.UI.JalnorexTextEditor, placeholder As String)
        ' The tab and line feed become part of the placeholder, and the Enter handler clears the
        ' box only when its text equals this exact string.
        placeholder &= vbTab & vbLf
        ' Gray is set before Text, so txtSearchText_TextChanged sees the gray color and keeps the
        ' list enabled.
        textBox.ForeColor = Color.Gray
        textBox.Text = placeholder

        ' Each call adds another pair of handlers; the Load handler makes this call at most once
        ' per load.
        AddHandler textBox.Enter, Sub(sender, e)
                                      If textBox.Text = placeholder Then
                                          textBox.Text = ""
                                          textBox.ForeColor = Color.Black
                                      End If
                                  End Sub

        AddHandler textBox.Leave, Sub(sender, e)
                                      ' Leaving the box empty restores the gray placeholder, and
                                      ' the resulting TextChanged re-enables the list.
                                      If String.IsNullOrEmpty(textBox.Text) Then
                                          textBox.ForeColor = Color.Gray
                                          textBox.Text = placeholder
                                      Else
                                          textBox.ForeColor = Color.Black
                                      End If
                                  End Sub

    End Sub

#End Region

End Class
