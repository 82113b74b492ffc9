' Manages a per-report account assignment screen: each tab of mstHyoKbnName shows a sheet whose
' rows hold account codes in columns 4 to CellEnd, next to an account list, shtKamoku, that is
' colored and filtered by usage. InitKamokuSheet fills shtKamoku and kamokuRowHash from the
' account master. SetKamokuSheetColor and CheckMishiteiKamoku read that hash together with
' kamokuList, which SetKamokuList keeps in step with each sheet row. IsCheckBeforeUpdate validates
' the active cell, NaibuUpdate stages the edited cell as rows marked by KousinKbn (1 to add, 2 to
' delete, 3 set after a delete), and UpdateTable sends the pending rows through the business
' gateway. Keyboard and paging handlers move focus between controls and scroll the list by pages
' of visible rows.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports GrapeCity.Win.ElTabelle

Partial Public Class frmZaiSpChohyobetsuSettei
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' Per-account display info stored in kamokuRowHash under KamokuCode; as a Structure, each hash
    ''' entry is a boxed copy, so later changes to the loop variable that filled it do not reach
    ''' earlier entries.
    ''' </summary>
    Private Structure KamokuInfo
        ''' <summary>
        ''' True when at least one row of M_ZaiChohyoMishiyoKamokuCheckInfo shares the account's
        ''' YosoKbn; such accounts are painted gray and are never reported as unassigned.
        ''' </summary>
        Public ShiyoFukaKbn As Boolean
        ''' <summary>
        ''' Sheet row of the account in shtKamoku, fixed by the KamokuCodeChar sort in
        ''' InitKamokuSheet.
        ''' </summary>
        Public RowIndex As Integer

    End Structure

    ''' <summary>
    ''' UpdateTable
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateTable()
        '更新
        'インスタンス生成
        'INSERT
        Dim insertZaiChohyoInyoKamoku As New ZaiChohyoInyoKamokuData
        'インスタンス生成
        'DELETE
        Dim deleteZaiChohyoInyoKamoku As New ZaiChohyoInyoKamokuData

        'テーブルのデータを取得
        Dim zaiChohyoInyoKamokuTBLList As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow()
        ' Only rows of this report whose KousinKbn is not 0 are pending; they are ordered by
        ' HyoKbn and then GyoRenban, so each tab's lines are handled in order.
        Dim sqlWhere As New System.Text.StringBuilder
        sqlWhere.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
        sqlWhere.AppendFormat(" AND KousinKbn <> {0}", "0")
        zaiChohyoInyoKamokuTBLList = GetChohyoInyoKamoku(sqlWhere.ToString(), "HyoKbn ASC, GyoRenban ASC")

        '取得行数が0件の場合処理しない
        If zaiChohyoInyoKamokuTBLList.Length = 0 Then
            ' With no pending rows, nothing is sent to the gateway.
            Return
        End If

        Dim idx As Integer = 0

        '1行ずつ更新SQLを実行
        For idx = idx To zaiChohyoInyoKamokuTBLList.Length - 1 Step 1

            '更新区分
            Select Case NullReplace.NInt(zaiChohyoInyoKamokuTBLList(idx)("KousinKbn"))

                ' KousinKbn 1 is a staged addition: a copy goes into the insert dataset, and the
                ' working row is reset to 0 so it is no longer pending. Rows with any other value,
                ' including 3, match no case and are skipped.
                Case 1
                    'インスタンス生成
                    Dim insertZaiChohyoInyoKamokuTBList As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = insertZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.NewM_ZaiChohyoInyoKamokuRow
                    SetZaiChohyoInyoKamokuData(zaiChohyoInyoKamokuTBLList(idx), insertZaiChohyoInyoKamokuTBList)
                    insertZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.AddM_ZaiChohyoInyoKamokuRow(insertZaiChohyoInyoKamokuTBList)

                    zaiChohyoInyoKamokuTBLList(idx)("KousinKbn") = "0"

                ' KousinKbn 2 is a staged deletion: a copy goes into the delete dataset, and the
                ' working row then either becomes a placeholder or is removed.
                Case 2

                    Dim deleteZaiChohyoInyoKamokuTBList As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow = deleteZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.NewM_ZaiChohyoInyoKamokuRow
                    '項目代入
                    SetZaiChohyoInyoKamokuData(zaiChohyoInyoKamokuTBLList(idx), deleteZaiChohyoInyoKamokuTBList)

                    deleteZaiChohyoInyoKamoku.M_ZaiChohyoInyoKamoku.AddM_ZaiChohyoInyoKamokuRow(deleteZaiChohyoInyoKamokuTBList)

                    ''Zaiko ST追加機能 調表別表示
                    '' 'DELETE実行する場合、同一HyoKbn/GyoRenbanで内部結合データ（KousinKbn3）が存在するか確認し、
                    '' '存在しない場合はKousinKbn=3で追加する

                    sqlWhere.Remove(0, sqlWhere.Length)
                    ' The same builder is cleared and reused to look for an existing KousinKbn 3
                    ' row at the same HyoKbn and GyoRenban.
                    sqlWhere.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
                    sqlWhere.AppendFormat(" AND HyoKbn = {0}", deleteZaiChohyoInyoKamokuTBList("HyoKbn"))
                    sqlWhere.AppendFormat(" AND GyoRenban = {0}", deleteZaiChohyoInyoKamokuTBList("GyoRenban"))
                    sqlWhere.AppendFormat(" AND KousinKbn = {0}", 3)
                    Dim zaiChohyoInyoKamokuRow As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow()
                    zaiChohyoInyoKamokuRow = GetChohyoInyoKamoku(sqlWhere.ToString(), "GyoRenban ASC")
                    ' With no such row, this row is kept as the line's placeholder: both internal
                    ' IDs 0, no account code, ShiyoKbn 1 and KousinKbn 3. When one already exists,
                    ' this row is deleted instead, so a line does not get a second placeholder.
                    If zaiChohyoInyoKamokuRow.Length = 0 Then
                        '='0件の場合' 行KousinKbn=3で追加する
                        zaiChohyoInyoKamokuTBLList(idx)("InyoKamokuKbn") = 0
                        zaiChohyoInyoKamokuTBLList(idx)("InyoKamokuNaibuID") = 0
                        zaiChohyoInyoKamokuTBLList(idx)("KamokuCode") = DBNull.Value
                        zaiChohyoInyoKamokuTBLList(idx)("ShiyoKbn") = "1"
                        zaiChohyoInyoKamokuTBLList(idx)("KousinKbn") = 3
                    Else
                        '=1件の場合'行データ削除
                        zaiChohyoInyoKamokuTBLList(idx).Delete()
                    End If

            End Select
        Next

        ' Both datasets are attached to the shared getChohyobetsuSetteiResultData before SetData,
        ' so deletions and insertions go to the gateway in one call along with whatever that
        ' object already holds.
        getChohyobetsuSetteiResultData.DeleteZaiChohyoInyoKamoku = deleteZaiChohyoInyoKamoku   '削除
        getChohyobetsuSetteiResultData.InsertZaiChohyoInyoKamoku = insertZaiChohyoInyoKamoku   '追加

        '処理実行
        Dim setChohyobetsuSetteiBusinessLogicGW As New ZaiSpChohyobetsuSetteiBusinessLogicGW
        setChohyobetsuSetteiBusinessLogicGW.SetData(UserContext, getChohyobetsuSetteiResultData)
        setChohyobetsuSetteiBusinessLogicGW = Nothing
    End Sub

    ''' <summary>
    ''' 更新前チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsCheckBeforeUpdate(Optional ByVal isSheetValueChange As Boolean = False) As Boolean

        ' Shows a message and returns False at the first failed check. The code checks run only
        ' when the active cell holds a value, and the unassigned-account confirmation runs only
        ' when isSheetValueChange is False.
        Dim kamokuCode As Integer
        Dim kamokuTBLList As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        Dim idx As Integer
        If CType(CType(Me.SelectSheet(), Sheet).ActiveCell.Value, Object) IsNot Nothing Then
            kamokuCode = NullReplace.NInt(CType(Me.SelectSheet(), Sheet).ActiveCell.Value)

            '勘定科目マスタ読込
            kamokuTBLList = GetKanjoKamokuTBL(kamokuCode)
            '勘定科目マスタ存在チェック
            If kamokuTBLList.Length.Equals(0) Then
                ' An unknown code also moves the active position back to the edited cell at
                ' columnPoint, rowPoint; the tab index is hyoKbn - 1 because hyoKbn counts from 1.
                UIUtil.ShowMessage(UserContext, ZaiErrKamokuCode, "", "", "", "", "", "")
                CType(Me.SelectSheet(), Sheet).ActivePosition = New Position(columnPoint, rowPoint)
                mstHyoKbnName.Tabs(hyoKbn - 1).Selected = True
                Me.SelectSheet().Focus()
                Return False
            End If

            '勘定科目マスタ使用可能チェック
            '使用する科目チェック時
            If optUnuseKamoku0Kbn AndAlso "0".Equals(kamokuTBLList(0).ShiyoKbn) Then

                ' An account whose ShiyoKbn is "0" is rejected only while optUnuseKamoku0Kbn is
                ' set; otherwise it is accepted.
                UIUtil.ShowMessage(UserContext, ZaiErrKamokuCode, "", "", "", "", "", "")
                mstHyoKbnName.Tabs(hyoKbn - 1).Selected = True
                Me.SelectSheet().Focus()
                Return False
            End If

            '入力前(処理内)科目ユニークチェック
            For idx = 4 To CellEnd

                '自列の入力チェックは無視する
                '(入力前後で同じ科目コードを入力される場合があるため)
                If idx = columnPoint Then
                    Continue For
                End If

                ' Example: the row holds 101 in column 4 and 205 in column 5; entering 205 in
                ' column 6 matches column 5 and is rejected.
                If kamokuCode.Equals(NullReplace.NInt(CType(Me.SelectSheet(), Sheet).Item(idx, rowPoint).Value)) Then
                    '科目重複メッセージ表示
                    UIUtil.ShowMessage(UserContext, ZaiErrDuplicationKanjoCode, "", "", "", "", "", "")

                    mstHyoKbnName.Tabs(hyoKbn - 1).Selected = True
                    Me.SelectSheet().Focus()

                    Return False
                End If
            Next

        End If
        ' A plain cell change skips the whole-report check; a full update also asks about accounts
        ' that are placed nowhere.
        If Not isSheetValueChange Then
            Dim checkMishiteiData As CZaiChohyoMishiteiKamokuListData = CheckMishiteiKamoku()

            '未指定科目数チェック
            If checkMishiteiData.C_ZaiChohyoMishiteiKamokuList.Rows.Count > 0 Then

                Dim hyojiName As New System.Text.StringBuilder
                ' Each unassigned account becomes a line "code:name" ending in CRLF, sorted by
                ' KamokuCodeChar, and the text fills the KamokuList parameter of the confirmation.
                For Each row As CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow In checkMishiteiData.C_ZaiChohyoMishiteiKamokuList.Select("", "KamokuCodeChar asc")
                    hyojiName.AppendFormat("{0}:{1}{2}", row.KamokuCodeChar, row.KamokuHyojiName, vbCrLf)
                Next

                'KamokuListに未指定コード表示名をHyojimojiに設定し、出力確認メッセージ表示
                If UIUtil.ShowMessage(UserContext _
                    , "Zai_Con_NotOutputKamoku2", _
                      "KamokuList", hyojiName.ToString, "", "", "", "") = Windows.Forms.DialogResult.No Then
                    ' Answering No cancels the update; any other answer falls through to True.
                    Return False
                End If
            End If
        End If
        Return True

    End Function

    ''' <summary>
    ''' NaibuUpdate
    ''' </summary>
    ''' <param name="kamokuCode"></param>
    ''' <remarks></remarks>
    Private Sub NaibuUpdate(ByVal kamokuCode As Integer)

        'インスタンス生成
        Dim kamokuTBLList As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow() = GetKanjoKamokuTBL(kamokuCode)

        'インスタンス生成
        Dim zaiChohyoInyoKamokuTBL As ZaiChohyoInyoKamokuData.M_ZaiChohyoInyoKamokuRow()
        ' Targets the cell at rowPoint, columnPoint of tab hyoKbn: the text from GetGyoRenban is
        ' followed directly by rowPoint and GetColumnRenban by columnPoint. Only rows in state 0
        ' or 1 are read, so pending deletions and placeholders are ignored.
        Dim tempSqlWhere As New System.Text.StringBuilder

        '条件設定
        tempSqlWhere.AppendFormat("ChohyoNumber = {0}", Me.ChohyoNumber)
        tempSqlWhere.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
        tempSqlWhere.Append(GetGyoRenban())
        tempSqlWhere.Append(rowPoint)
        tempSqlWhere.Append(GetColumnRenban())
        tempSqlWhere.Append(columnPoint)
        tempSqlWhere.AppendFormat(" AND KousinKbn IN ({0},{1})", "0", "1")
        '表内容データセット読み込み
        zaiChohyoInyoKamokuTBL = GetChohyoInyoKamoku(tempSqlWhere.ToString(), "KamokuCode ASC")
        Dim maxKamokuCodeRow As Integer = kamokuTBLList.Length
        '勘定科目マスタ　且つ　表内容が0件の場合処理なし
        If maxKamokuCodeRow.Equals(0) AndAlso zaiChohyoInyoKamokuTBL.Length.Equals(0) Then
            ' An unknown code with no staged row leaves nothing to change.
            Return
        End If

        '件数0の場合
        If zaiChohyoInyoKamokuTBL.Length = 0 Then
            ' An empty cell with no row needs nothing; a nonzero code adds a new internal row
            ' built from the first master row.
            If kamokuCode <> 0 Then
                '新規追加
                SetNaibuZaiChohyoInyoKamokuData(kamokuTBLList(0), kamokuCode, GetGyoRenban())
            End If
            Return
        Else

            ' Only the first row by KamokuCode is examined, and only when its InyoKamokuKbn is
            ' "0"; other kinds are left untouched.
            If zaiChohyoInyoKamokuTBL(0).InyoKamokuKbn.Equals("0") Then
                '内部固定項目の場合
                If kamokuCode.Equals(0) AndAlso zaiChohyoInyoKamokuTBL(0)("KamokuCode") IsNot Nothing Then
                    ' A row still in state 1 has never been written, so it is simply removed; any
                    ' other row goes to DeleteNaibuData.
                    If NullReplace.NInt(zaiChohyoInyoKamokuTBL(0)("KousinKbn")) = 1 Then
                        zaiChohyoInyoKamokuTBL(0).Delete()
                        DeleteShiyoKbnChange(GetGyoRenban(), rowPoint)
                    Else
                        DeleteNaibuData(rowPoint, columnPoint, zaiChohyoInyoKamokuTBL(0))
                    End If
                    ' If column 4 of the row is empty after clearing, columns 0 to 2 of that row
                    ' are cleared as well.
                    If CType(Me.SelectSheet(), Sheet).Item(4, rowPoint).Value Is Nothing Then

                        CType(Me.SelectSheet(), Sheet).Item(0, rowPoint).Value = Nothing
                        CType(Me.SelectSheet(), Sheet).Item(2, rowPoint).Value = Nothing
                        CType(Me.SelectSheet(), Sheet).Item(1, rowPoint).Value = Nothing

                    End If
                ElseIf kamokuCode <> NullReplace.NInt(zaiChohyoInyoKamokuTBL(0)("KamokuCode")) Then
                    ' A different code replaces the old row, which is removed or passed to
                    ' DeleteNaibuData as above; a new internal row is then added for the new code.
                    If NullReplace.NInt(zaiChohyoInyoKamokuTBL(0)("KousinKbn")) = 1 Then
                        zaiChohyoInyoKamokuTBL(0).Delete()
                    Else
                        '内部IDはTBL更新時に値セット
                        DeleteNaibuData(rowPoint, columnPoint, zaiChohyoInyoKamokuTBL(0))
                    End If

                    SetNaibuZaiChohyoInyoKamokuData(kamokuTBLList(0), kamokuCode, GetGyoRenban())

                Else
                    ' The same code as before needs no change.
                    Return
                End If
            Else
                Return
            End If
        End If

    End Sub


    ''' <summary>
    ''' Custom focus order among the tab strip, the active sheet, the list box, the delete buttons
    ''' and the option buttons. Branches that move focus themselves do not call the base, so the
    ''' default Tab move does not happen as well; Exit Function returns False.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        '行リストビューについてフォーカスエリアの切り替え

        If mstHyoKbnName.Name.Equals(Me.ActiveControl.Name) _
            AndAlso (keyData = System.Windows.Forms.Keys.Tab OrElse _
                     keyData = System.Windows.Forms.Keys.Enter) Then


            ' With rows present, focus goes to column 3 of the first row; with none, straight to
            ' the list box.
            If 0 < CType(Me.SelectSheet(), Sheet).Rows.Count Then
                Me.SelectSheet().ActivePosition = New Position(3, 0)
                Me.SelectSheet().Focus()
            Else
                lstInyoKamoku.Focus()
            End If

            Exit Function
        End If

        '行リストビューについてフォーカスエリアの切り替え
        If mstHyoKbnName.Name.Equals(Me.ActiveControl.Name) AndAlso _
            (keyData = Keys.Shift + Keys.Tab OrElse _
        keyData = Keys.Shift + Keys.Control + Keys.Tab) Then

            '「使用するコントロールを切り替え」にチェックがある場合
            If optUnuseKamoku0.Checked Then
                ' Going backward from the tab strip lands on whichever option button is checked.
                optUnuseKamoku0.Focus()
            Else
                '「使用しないコントロールを切り替え」にチェックがある場合
                optUnuseKamoku1.Focus()
            End If
            Exit Function
        End If

        '科目リストボックスからシフトタブ入力時
        If lstInyoKamoku.Name.Equals(Me.ActiveControl.Name) AndAlso keyData = (Keys.Shift + Keys.Tab) Then

            ' Shift+Tab from the list box goes to the last sheet row: to column CellEnd when that
            ' row's column 4 cell is enabled, otherwise to column 3. With no rows it goes back to
            ' the tab strip.
            If 0 < CType(Me.SelectSheet(), Sheet).Rows.Count Then

                '科目入力欄がロックされていなければ、表内容最終行の科目入力欄にカーソルを移動
                If CType(Me.SelectSheet(), Sheet).Item(4, CType(Me.SelectSheet(), Sheet).Rows.Count - 1).Enabled Then
                    Me.SelectSheet().ActivePosition = New Position(CellEnd, CType(Me.SelectSheet(), Sheet).Rows.Count - 1)
                    Me.SelectSheet().Focus()
                Else
                    'ロックされていれば、表内容最終行先頭セルにカーソルを移動
                    Me.SelectSheet().ActivePosition = New Position(3, CType(Me.SelectSheet(), Sheet).Rows.Count - 1)
                    Me.SelectSheet().Focus()
                End If
            Else
                Me.mstHyoKbnName.Focus()
                Return True
            End If
        ElseIf btnDelete.Name.Equals(Me.ActiveControl.Name) Then
            'リターン入力時
            If keyData = Keys.Return OrElse keyData = Keys.Tab Then
                ' Return or Tab moves forward and Shift+Tab moves back along btnDelete,
                ' btnAllDelete and btnBaseAffirmation; on either delete button, every key ends
                ' with False without the base being called.
                btnAllDelete.Focus()

            ElseIf keyData = Keys.Shift + Keys.Control + Keys.Tab OrElse keyData = Keys.Shift + Keys.Tab Then
                Me.lstInyoKamoku.Focus()

            End If

        ElseIf btnAllDelete.Name.Equals(Me.ActiveControl.Name) Then

            If keyData = Keys.Return OrElse keyData = Keys.Tab Then
                btnBaseAffirmation.Focus()
            ElseIf keyData = Keys.Shift + Keys.Control + Keys.Tab OrElse keyData = Keys.Shift + Keys.Tab Then
                Me.btnDelete.Focus()

            End If

        ElseIf btnBaseAffirmation.Name.Equals(Me.ActiveControl.Name) Then
            ' From btnBaseAffirmation, Tab wraps around to the checked option button; other keys
            ' get the default handling.
            If keyData = Keys.Tab Then
                '「使用するコントロールを切り替え」にチェックがある場合
                If optUnuseKamoku0.Checked Then
                    optUnuseKamoku0.Focus()
                Else
                    '「使用しないコントロールを切り替え」にチェックがある場合
                    optUnuseKamoku1.Focus()
                End If

                Return True
            End If

            Return MyBase.ProcessDialogKey(keyData)


        Else

            Return MyBase.ProcessDialogKey(keyData)

        End If

    End Function

    ''' <summary>
    ''' InitKamokuをテーブルに登録する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitKamokuSheet()

        '表一覧・科目一覧の情報
        kamokuRowHash = New Hashtable

        ' Builds one shtKamoku row per master account and rebuilds kamokuRowHash; this must run
        ' before SetKamokuSheetColor and CheckMishiteiKamoku, which read the hash.
        Dim kamokuCount As Integer
        kamokuCount = zaiKanjoKamokuTBL.M_ZaiKanjoKamoku.Rows.Count

        If kamokuCount > 0 Then

            ' The sheet starts with one row, so count - 1 rows are inserted after it; for 25
            ' accounts, 24 rows go in at index 1 and MaxRows becomes 25. With zero accounts, the
            ' sheet is left as it is and the hash stays empty.
            shtKamoku.InsertRow(1, (kamokuCount - 1), False)
            shtKamoku.MaxRows = kamokuCount
            '行リストビューの行数が 勘定科目マスタから取得した件数分追加する
            shtKamoku.Controller.InitCell()
            ' Inserted rows take the height of the first row.
            shtKamoku.Rows.SetAllRowsHeight(shtKamoku.Rows(0).Height)

            'Sort する
            Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
            ' Rows are displayed in KamokuCodeChar order, and RowIndex records that position.
            kamokuRow = zaiKanjoKamokuTBL.M_ZaiKanjoKamoku.Select("", "KamokuCodeChar ASC")

            '' 科目一覧・表一覧に値をセットする
            Dim idx As Integer = 0
            Dim rowInfo As KamokuInfo

            For idx = 0 To kamokuCount - 1 Step 1
                Dim Row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = CType(kamokuRow(idx), ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow)
                ' Column 0 holds the code, 1 the name and 2 the ShiyoKbn; SetKamokuRowVisible
                ' reads column 2.
                shtKamoku.Item(0, idx).Value = Row.KamokuCode

                shtKamoku.Item(1, idx).Value = Row.KamokuName


                shtKamoku.Item(2, idx).Value = Row.ShiyoKbn
                '科目一覧・表一覧に表示できる科目を表示
                rowInfo.RowIndex = idx
                '  件数0の場合False、以外はTrue
                If NullReplace.NInt(mishiteiKamokuData.M_ZaiChohyoMishiyoKamokuCheckInfo.Compute("count(YosoKbn)", String.Format("YosoKbn='{0}'", Row.YosoKbn))) = 0 Then
                    rowInfo.ShiyoFukaKbn = False
                Else
                    rowInfo.ShiyoFukaKbn = True
                End If
                ' Hashtable.Add throws if the same KamokuCode appears twice.
                kamokuRowHash.Add(Row.KamokuCode, rowInfo)
            Next

        End If

    End Sub

    ''' <summary>
    ''' 科目一覧シートの色のセットをする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKamokuSheetColor()

        ' Colors by priority: gray for unusable accounts, then sky blue when the code appears in
        ' kamokuList on any tab and row, otherwise the default color. RowIndex from the hash links
        ' each master row to its sheet row.
        Dim tmpRows As DataRow()
        Dim kamokuData As KamokuInfo
        For Each row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In zaiKanjoKamokuTBL.M_ZaiKanjoKamoku.Rows
            tmpRows = kamokuList.Select(String.Format("KamokuCode={0}", row.KamokuCode))
            kamokuData = CType(kamokuRowHash(row.KamokuCode), KamokuInfo)
            If kamokuData.ShiyoFukaKbn Then
                '印字不可科目色
                shtKamoku.Rows(kamokuData.RowIndex).BackColor = System.Drawing.Color.DarkGray

            ElseIf tmpRows.Length <> 0 Then
                '印字科目色
                shtKamoku.Rows(kamokuData.RowIndex).BackColor = System.Drawing.Color.SkyBlue

            Else
                '設定色
                shtKamoku.Rows(kamokuData.RowIndex).BackColor = Nothing
            End If
        Next

        shtKamoku.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' 科目一覧の非表示行をセット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKamokuRowVisible()

        ' With optUnuseKamoku0 checked, only rows whose column 2 holds "1" stay visible; otherwise
        ' every row is shown. PageScroll counts only visible rows.
        Dim ShiyoFukaFlg As Boolean = optUnuseKamoku0.Checked

        Dim cnt2 As Integer = shtKamoku.MaxRows
        Dim ri As Integer = 0

        For ri = 0 To cnt2 - 1

            '使用不可科目チェック時
            If ShiyoFukaFlg AndAlso NullReplace.NStr(shtKamoku.Item(2, ri).Value) <> "1" Then
                shtKamoku.Rows(ri).Hidden = True

            Else
                shtKamoku.Rows(ri).Hidden = False
            End If

        Next

    End Sub

    ''' <summary>
    ''' 指定行の科目を科目リストに設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetKamokuList(ByVal rowindex As Integer)

        ' Replaces this tab and row's kamokuList entries with its nonzero codes in columns 4 to
        ' CellEnd; deleted rows drop out of later Select calls. Example: codes 101, 0 and 205 give
        ' two entries.
        Dim deleteRows As DataRow() = kamokuList.Select(String.Format("HyoKbn={0} AND Row={1}", hyoKbn, rowindex))
        For i As Integer = 0 To deleteRows.Length - 1
            deleteRows(i).Delete()
        Next

        For cnt3 As Integer = 4 To CellEnd
            If NullReplace.NInt(CType(Me.SelectSheet(), Sheet).Item(cnt3, rowindex).Value) <> 0 Then
                Dim addRow As DataRow = kamokuList.NewRow
                addRow("HyoKbn") = hyoKbn
                addRow("Row") = rowindex
                addRow("KamokuCode") = CType(Me.SelectSheet(), Sheet).Item(cnt3, rowindex).Value
                kamokuList.Rows.Add(addRow)
            End If
        Next

    End Sub

    ''' <summary>
    ''' 未使用科目検索メッセージ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckMishiteiKamoku() As CZaiChohyoMishiteiKamokuListData
        ' Lists accounts that are usable and placed in no row of any tab; an empty result means
        ' every such account is placed.
        Dim zaiMishiOutputList As New CZaiChohyoMishiteiKamokuListData
        Dim checkShiyoKbn0 As Boolean = optUnuseKamoku0.Checked
        Dim rowInfo As KamokuInfo

        '勘定科目リスト（勘定科目コード）
        For Each row As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In zaiKanjoKamokuTBL.M_ZaiKanjoKamoku.Rows
            '勘定科目リストにレコードが存在する場合
            Dim tmpRow As DataRow() = kamokuList.Select(String.Format("KamokuCode={0}", row.KamokuCode))
            rowInfo = CType(kamokuRowHash(row.KamokuCode), KamokuInfo)

            '科目一覧・表一覧に表示できる科目を表示
            If Not rowInfo.ShiyoFukaKbn AndAlso tmpRow.Length = 0 Then
                ' This reduces to: the option is unchecked, or ShiyoKbn is "1".
                If Not checkShiyoKbn0 OrElse (checkShiyoKbn0 AndAlso row.ShiyoKbn = "1") Then
                    Dim mishiteiKamokuInfo As CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow = zaiMishiOutputList.C_ZaiChohyoMishiteiKamokuList.NewC_ZaiChohyoMishiteiKamokuListRow
                    mishiteiKamokuInfo.KamokuCodeChar = row.KamokuCodeChar
                    mishiteiKamokuInfo.KamokuHyojiName = row.KamokuName
                    mishiteiKamokuInfo.KamokuNaibuID = row.KamokuNaibuID
                    zaiMishiOutputList.C_ZaiChohyoMishiteiKamokuList.AddC_ZaiChohyoMishiteiKamokuListRow(mishiteiKamokuInfo)
                End If
            End If
        Next
        Return zaiMishiOutputList

    End Function


    ''' <summary>
    ''' Scrolls by one page of visible rows. Redraw is switched off only if it was on and is
    ''' restored only in that case, so a caller that already turned it off keeps it off.
    ''' </summary>
    Private Sub PageScroll(ByVal sheetObj As JalnorexSheetEx, ByVal isFoward As Boolean)
        Dim firstRow As Integer
        Dim lastRow As Integer
        Dim maxRows As Integer
        Dim allFalse As Integer
        Dim scrollDown As Integer
        Dim firstColumn As Integer
        Dim getCell As Sheet
        Dim reflushOff As Boolean = False
        '行リストビューREDRAW をFalse
        If sheetObj.Redraw = True Then
            sheetObj.Redraw = False
            reflushOff = True
        End If

        firstRow = CType(sheetObj, Sheet).TopLeft.Row
        firstColumn = CType(sheetObj, Sheet).TopLeft.Column
        lastRow = CType(sheetObj, Sheet).BottomRight.Row
        maxRows = CType(sheetObj, Sheet).MaxRows

        allFalse = 0
        '表示されている行数を求める
        For rowIndex As Integer = firstRow To lastRow Step 1
            getCell = shtKamoku
            If getCell.Rows(rowIndex).Hidden = False Then
                allFalse = allFalse + 1
            End If
        Next
        scrollDown = 0

        If isFoward Then

            ' Forward example: top 0, bottom 9, all visible gives allFalse 10. With maxRows 50, 19
            ' is not above 50, so the new top is 10. With maxRows 15, RowPageUp walks back 10
            ' visible rows from 15 and returns 5, showing the last page.
            If lastRow + allFalse > maxRows Then
                ' When there are more visible rows than maxRows, the top goes to 0.
                If maxRows - allFalse < 0 Then
                    scrollDown = 0
                Else
                    scrollDown = RowPageUp(shtKamoku, maxRows, allFalse)
                End If
            Else
                scrollDown = lastRow + 1
            End If

        Else

            ' Backward: the new top lies allFalse visible rows above the current top; with top 20,
            ' allFalse 10 and no hidden rows, it is 10.
            scrollDown = RowPageUp(shtKamoku, firstRow, allFalse)

        End If
        sheetObj.TopLeft = New Position(firstColumn, scrollDown)
        If reflushOff = True Then
            sheetObj.Redraw = True
        End If

    End Sub


    ''' <summary>
    ''' Pageの次の表示される行数を計算するメソッド
    ''' </summary>
    ''' <param name="sheetObj"></param>
    ''' <param name="nowRow"></param>
    ''' <param name="pageRows"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function RowPageUp(ByVal sheetObj As JalnorexSheetEx, ByVal nowRow As Integer, ByVal pageRows As Integer) As Integer
        ' Steps back from nowRow one row at a time, counting only non-hidden rows, and stops after
        ' pageRows of them or at row 0. Example: from 20 with pageRows 10 and rows 15 to 17
        ' hidden, it counts 19, 18 and 14 down to 7, and returns 7. A pageRows of 0 returns nowRow
        ' unchanged.
        Dim count As Integer = 0
        While count <= pageRows - 1
            nowRow = nowRow - 1
            If nowRow < 0 Then
                nowRow = 0
                Exit While
            End If
            If CType(sheetObj, Sheet).Rows(nowRow).Hidden = False Then
                count = count + 1
            End If
        End While
        Return nowRow
    End Function

#Region "設計時配置項目"

    '印字科目一覧

    '削除ボタン 

    '全削除ボタン

    '使用しない科目ラジオボタン

    '使用する科目ラジオボタン

    '表区分選択タブ

    '科目一覧

#End Region


End Class
