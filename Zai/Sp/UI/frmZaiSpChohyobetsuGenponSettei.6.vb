' Manages a report setup screen where account codes are placed in the cells of a grid for each
' table, with a second sheet, shtKamoku, listing every account. IsCheckBeforeUpdate validates a
' cell edit, NaibuUpdate applies it to the layout rows, and SetKamokuList tracks the result in
' kamokuList. Each layout row's KousinKbn holds its pending state: UpdateTable queues 1 as an
' insert and 2 as a delete, treats 0 as settled, and passes both sets to the business-logic
' gateway. InitKamokuSheet must run before SetKamokuSheetColor and CheckMishiteiKamoku, because
' both read the kamokuRowHash it builds. ProcessDialogKey sets the focus order, and PageScroll
' with RowPageUp pages shtKamoku counting only visible rows.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiSpChohyobetsuGenponSettei
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "定数"
#End Region

#Region "フィールド"

#End Region

    ''' <summary>
    ''' リストBOXの印字項目のテーブルを更新
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateTable()

        ' Rows queued for insert and rows queued for delete are copied into these two separate
        ' datasets, which become the result data's insert and delete sets at the end.
        Dim chnageDeleteData = New ZaiChohyoInyoKamokuGenponData
        Dim changeInsertData = New ZaiChohyoInyoKamokuGenponData
        Dim ChohyoInyoKamokuGenpon() As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow
        Dim deleteCondition As New System.Text.StringBuilder()
        Dim newrow As DataRow
        Dim deleterow As DataRow

        '更新条件要素(帳票コード)
        deleteCondition.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
        '更新条件要素(更新区分は'0'以外)
        deleteCondition.AppendFormat(" AND KousinKbn <> {0}", "0")

        ' Pending rows come back ordered by table and row sequence, so the queued changes follow
        ' grid order; rows with KousinKbn 0 are settled and excluded.
        ChohyoInyoKamokuGenpon = Me.GetChohyoInyoKamoku(deleteCondition.ToString, "HyoKbn ASC, GyoRenban ASC")

        ' With nothing pending, the method returns before the gateway call, so nothing is saved.
        If ChohyoInyoKamokuGenpon.Length = 0 Then
            Exit Sub
        End If

        For intCnt As Integer = 0 To ChohyoInyoKamokuGenpon.Length - 1
            ' KousinKbn 1 rows are queued for insert and then reset to 0, 2 rows are queued for
            ' delete, and any other value, such as 3, is left untouched.
            Select Case NInt(ChohyoInyoKamokuGenpon(intCnt).Item("KousinKbn"))
                Case 1
                    newrow = changeInsertData.M_ZaiChohyoInyoKamokuGenpon.NewM_ZaiChohyoInyoKamokuGenponRow()
                    SetZaiChohyoInyoKamokuGenponData(ChohyoInyoKamokuGenpon(intCnt), newrow)
                    changeInsertData.M_ZaiChohyoInyoKamokuGenpon.AddM_ZaiChohyoInyoKamokuGenponRow(newrow)
                    ' Setting the value to "0" marks the row settled, so later filters on
                    ' KousinKbn <> 0 skip it.
                    ChohyoInyoKamokuGenpon(intCnt)("KousinKbn") = "0"
                Case 2
                    deleterow = chnageDeleteData.M_ZaiChohyoInyoKamokuGenpon.NewM_ZaiChohyoInyoKamokuGenponRow()
                    SetZaiChohyoInyoKamokuGenponData(ChohyoInyoKamokuGenpon(intCnt), deleterow)
                    chnageDeleteData.M_ZaiChohyoInyoKamokuGenpon.AddM_ZaiChohyoInyoKamokuGenponRow(deleterow)
                    ' The builder is cleared and reused, because the first query has already run
                    ' and its text is no longer needed.
                    deleteCondition.Remove(0, deleteCondition.Length)
                    '更新条件要素(帳票コード)
                    deleteCondition.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
                    '更新条件要素(表区分)
                    deleteCondition.AppendFormat(" AND HyoKbn = {0}", deleterow("HyoKbn"))
                    '更新条件要素(行連番)
                    deleteCondition.AppendFormat(" AND GyoRenban = {0}", deleterow("GyoRenban"))
                    ' Looks for a row with KousinKbn 3 at the same table and row sequence as the
                    ' deleted row.
                    deleteCondition.AppendFormat(" AND KousinKbn = {0}", 3)
                    '挿入データで行列が同じものがあるかどうか
                    Dim dataList As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow() = Me.GetChohyoInyoKamoku(deleteCondition.ToString, "GyoRenban ASC")
                    ' If there is none, the deleted row stays as an empty entry (no account,
                    ' ShiyoKbn "1", KousinKbn 3) so the row position is kept; otherwise a
                    ' KousinKbn 3 row already holds that position and this row is removed.
                    If dataList.Length = 0 Then
                        ChohyoInyoKamokuGenpon(intCnt)("InyoKamokuKbn") = 0
                        ChohyoInyoKamokuGenpon(intCnt)("InyoKamokuNaibuID") = 0
                        ChohyoInyoKamokuGenpon(intCnt)("KamokuCode") = Convert.DBNull
                        ChohyoInyoKamokuGenpon(intCnt)("ShiyoKbn") = "1"
                        ChohyoInyoKamokuGenpon(intCnt)("KousinKbn") = 3
                    Else
                        ChohyoInyoKamokuGenpon(intCnt).Delete()
                    End If
            End Select

        Next
        ' Both sets are handed over even when one is empty; for example, if only deletions were
        ' pending, changeInsertData has no rows.
        m_ChohyobetsuGenponSetteiResultData.DeleteZaiChohyoInyoKamokuGenpon = chnageDeleteData
        m_ChohyobetsuGenponSetteiResultData.InsertZaiChohyoInyoKamokuGenpon = changeInsertData
        Dim Gw As New ZaiSpChohyobetsuGenponSetteiBusinessLogicGW()
        Gw.SetData(UserContext, m_ChohyobetsuGenponSetteiResultData)

        Gw = Nothing

    End Sub

    ''' <summary>
    ''' Returns False and puts focus back on the grid in three cases: the active cell's code is not
    ''' in the account master, the code is barred by optUnuseKamoku0Kbn, or the code is already on
    ''' the same row. When isSheetValueChange is False, it also asks the user to confirm leaving
    ''' unassigned accounts out and returns False on No.
    ''' </summary>
    Private Function IsCheckBeforeUpdate(Optional isSheetValueChange As Boolean = False) As Boolean

        ' Only the cell checks need a value; an empty active cell goes straight to the
        ' unassigned-account prompt.
        If Not SelectSheet().ActiveCell.Value Is Nothing Then
            Dim cellKamokuCode As Integer = NInt(SelectSheet().ActiveCell.Value)
            Dim Genpon() As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow = GetKanjoKamokuGenpon(cellKamokuCode)
            If Genpon.Length.Equals(0) Then
                UIUtil.ShowMessage(UserContext, ZaiErrKamokuCode)
                ' The tab index is hyoKbn - 1 because tabs count from 0 while hyoKbn counts from
                ' 1.
                SelectSheet().ActivePosition = New GrapeCity.Win.ElTabelle.Position(columnPoint, rowPoint)
                mstHyoKbnName.Tabs(hyoKbn - 1).Selected = True
                SelectSheet.Focus()
                Return False
            End If

            ' When optUnuseKamoku0Kbn is set, an account whose ShiyoKbn is "0" is rejected.
            If optUnuseKamoku0Kbn AndAlso ("0").Equals(Genpon(0).ShiyoKbn) Then
                UIUtil.ShowMessage(UserContext, ZaiErrKamokuCode)
                mstHyoKbnName.Tabs(hyoKbn - 1).Selected = True
                SelectSheet.Focus()
                Return False
            End If

            'セルのチェック
            For intCnt As Integer = 4 To CellEnd
                ' Columns 4 through CellEnd hold the row's account codes, and the edited column is
                ' skipped so the code is not compared with itself; for example, entering 110 in
                ' column 5 fails if column 7 already holds 110.
                If intCnt <> columnPoint Then
                    If cellKamokuCode.Equals(NInt(SelectSheet()(intCnt, rowPoint).Value)) Then
                        UIUtil.ShowMessage(UserContext, ZaiErrDuplicationKanjoCode)
                        mstHyoKbnName.Tabs(hyoKbn - 1).Selected = True
                        SelectSheet.Focus()
                        Return False
                    End If
                End If
            Next
        End If

        ' Passing True skips the unassigned-account prompt, leaving only the cell checks.
        If Not isSheetValueChange Then
            '未使用科目様式の出力を行うかの確認メッセージを出力 #172
            Dim mishiteiKamokuData = CheckMishiteiKamoku()
            If mishiteiKamokuData.C_ZaiChohyoMishiteiKamokuList.Rows.Count > 0 Then
                Dim infoMessage As New System.Text.StringBuilder
                ' Lists each unassigned account as "code:name" on its own line, sorted by code
                ' text, and passes the text as the KamokuList value of the message.
                For Each MishiteiKanjoKamokuDr As CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow In mishiteiKamokuData.C_ZaiChohyoMishiteiKamokuList.Select("", "KamokuCodeChar asc")
                    infoMessage.AppendFormat("{0}:{1}{2}", MishiteiKanjoKamokuDr.KamokuCodeChar, MishiteiKanjoKamokuDr.KamokuHyojiName, vbCrLf)
                Next
                Dim messageResult As DialogResult = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_NotOutputKamoku2", "KamokuList", infoMessage.ToString())
                If messageResult = Windows.Forms.DialogResult.No Then
                    Return False
                End If
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Applies a code entered at (columnPoint, rowPoint) of the current table to the layout rows: a
    ''' new code into an empty cell inserts, code 0 removes, and a different code replaces.
    ''' </summary>
    Private Sub NaibuUpdate(kamokuCode As Integer)
        '以下、内部処理用初期処理
        '------------------------------------------------------------------------------------------------

        Dim genpon() As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow = GetKanjoKamokuGenpon(kamokuCode)

        Dim selectConditions As New System.Text.StringBuilder()
        selectConditions.AppendFormat("ChohyoNumber = {0}", ChohyoNumber)
        selectConditions.AppendFormat(" AND HyoKbn = {0}", hyoKbn)
        ' The strings from GetGyoRenban and GetColumnRenban are followed directly by rowPoint and
        ' columnPoint, so each string must end where its value belongs.
        selectConditions.Append(Me.GetGyoRenban())
        selectConditions.Append(rowPoint)
        selectConditions.Append(Me.GetColumnRenban())
        selectConditions.Append(columnPoint)
        ' Only settled (0) or pending-insert (1) rows count as the cell's current entry; pending
        ' deletes and empty entries are ignored.
        selectConditions.AppendFormat(" AND KousinKbn IN ({0},{1})", "0", "1")

        Dim DataList As ZaiChohyoInyoKamokuGenponData.M_ZaiChohyoInyoKamokuGenponRow() = Me.GetChohyoInyoKamoku(selectConditions.ToString, "KamokuCode ASC")
        '所得した科目ﾃﾞｰﾀ件数
        Dim genponCount As Integer = genpon.Length
        ' An unknown code entered into a cell with no current entry leaves nothing to add or
        ' remove.
        If genponCount.Equals(0) Then
            If DataList.Length.Equals(0) Then
                Exit Sub
            End If
        End If
        ' A cell with no current entry gets here only when the account master returned a row, so
        ' genpon(0) exists for the insert, and only a nonzero code is inserted.
        If DataList.Length = 0 Then
            If Not kamokuCode = 0 Then
                'insert
                SetNaibuZaiChohyoInyoKamokuGenponData(genpon(0), kamokuCode, Me.GetGyoRenban())
            End If
        Else
            '【再】下記科目表も吸収
            If DataList(0).InyoKamokuKbn.Equals("0") Then
                ' On clearing the cell, a pending insert (KousinKbn 1) has not been sent yet, so
                ' deleting the row is enough; a settled row goes through DeleteNaibuData instead.
                If kamokuCode.Equals(0) AndAlso Not DataList(0)("KamokuCode") Is Nothing Then
                    'Nothing挿入かつ科目コードが設定されている場合
                    If NInt(DataList(0)("KousinKbn")) = 1 Then
                        DataList(0).Delete()
                        Me.DeleteShiyoKbnChange(Me.GetGyoRenban, rowPoint)
                    Else
                        Me.DeleteNaibuData(rowPoint, columnPoint, DataList(0))
                    End If
                    '選択した科目がこの行の最後の科目の場合
                    If SelectSheet()(4, rowPoint).Value Is Nothing Then
                        ' When column 4, the first account column, is empty, the row's columns 0
                        ' to 2 are cleared as well.
                        SelectSheet()(0, rowPoint).Value = Nothing
                        SelectSheet()(2, rowPoint).Value = Nothing
                        SelectSheet()(1, rowPoint).Value = Nothing
                    End If

                ElseIf Not kamokuCode = NInt(DataList(0)("KamokuCode")) Then
                    'update
                    If NInt(DataList(0)("KousinKbn")) = 1 Then
                        ' A changed code removes the old entry the same way clearing does, then
                        ' adds the new code from genpon(0).
                        DataList(0).Delete()
                    Else
                        Me.DeleteNaibuData(rowPoint, columnPoint, DataList(0))
                    End If
                    SetNaibuZaiChohyoInyoKamokuGenponData(genpon(0), kamokuCode, Me.GetGyoRenban())
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the Tab and Enter focus order among the table tabs, grid, list and buttons. Branches
    ''' that move focus themselves end by Exit Function or by falling out of the If, which returns
    ''' False without calling the base. Keys on btnDelete or btnAllDelete never reach the base
    ''' handler; only Tab on btnBaseAffirmation returns True.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(keyData As Keys) As Boolean


        If mstHyoKbnName.Name.Equals(Me.ActiveControl.Name) Then
            If Keys.Tab = keyData OrElse Keys.Enter = keyData Then
                If 0 < SelectSheet().Rows.Count Then
                    ' Moving forward from the tabs lands on column 3 of the first grid row, or on
                    ' the list when the grid has no rows.
                    SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, 0)
                    SelectSheet.Focus()
                Else
                    lstInyoKamoku.Focus()
                End If
                Exit Function
            End If
        End If

        If mstHyoKbnName.Name.Equals(Me.ActiveControl.Name) Then
            If keyData = (Keys.Shift Or Keys.Tab) OrElse keyData = (Keys.Shift Or Keys.Enter) Then
                If optUnuseKamoku0.Checked = True Then
                    optUnuseKamoku0.Focus()
                Else
                    optUnuseKamoku1.Focus()
                End If
                Exit Function
            End If
        End If

        If lstInyoKamoku.Name.Equals(Me.ActiveControl.Name) AndAlso keyData = (Keys.Shift Or Keys.Tab) AndAlso 0 < SelectSheet().Rows.Count Then
            ' Moving backward from the list goes to the last row's final code column when column 4
            ' on that row is enabled, and otherwise to column 3.
            If SelectSheet()(4, SelectSheet().Rows.Count - 1).Enabled = True Then
                SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(CellEnd, SelectSheet.Rows.Count - 1)
                SelectSheet.Focus()
            Else
                SelectSheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, SelectSheet.Rows.Count - 1)
                SelectSheet.Focus()
            End If
        Else
            If btnDelete.Name.Equals(Me.ActiveControl.Name) Then
                If keyData = Keys.Enter OrElse keyData = Keys.Tab Then
                    btnAllDelete.Focus()
                ElseIf keyData = (Keys.Shift Or Keys.Enter) OrElse keyData = (Keys.Shift Or Keys.Tab) Then
                    lstInyoKamoku.Focus()
                End If

            ElseIf btnAllDelete.Name.Equals(Me.ActiveControl.Name) Then
                If keyData = Keys.Enter OrElse keyData = Keys.Tab Then
                    btnBaseAffirmation.Focus()
                ElseIf keyData = (Keys.Shift Or Keys.Enter) OrElse keyData = (Keys.Shift Or Keys.Tab) Then
                    btnDelete.Focus()
                End If

            Else
                If btnBaseAffirmation.Name.Equals(Me.ActiveControl.Name) Then
                    ' Tab from btnBaseAffirmation wraps back to whichever unused-account option is
                    ' checked; other keys get base handling.
                    If keyData = Keys.Tab Then
                        If optUnuseKamoku0.Checked = True Then
                            optUnuseKamoku0.Focus()
                        Else
                            optUnuseKamoku1.Focus()
                        End If
                        Return True
                    Else
                        Return MyBase.ProcessDialogKey(keyData)
                    End If
                Else
                    Return MyBase.ProcessDialogKey(keyData)
                End If
            End If
        End If
    End Function

    ''' <summary>
    ''' Fills shtKamoku with one row per account, sorted by code text, and rebuilds kamokuRowHash,
    ''' which maps each KamokuCode to its sheet row and its barred flag.
    ''' </summary>
    Private Sub InitKamokuSheet()
        kamokuRowHash = New Hashtable

        Dim rowMax As Integer = KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Rows.Count
        ' With no accounts, kamokuRowHash stays empty and the sheet is left as it is.
        If rowMax <= 0 Then
            Exit Sub
        End If
        ' Inserting rowMax - 1 rows at index 1 and setting MaxRows to rowMax gives one row per
        ' account; for example, 30 accounts means 29 rows are inserted.
        shtKamoku.InsertRow(1, rowMax - 1, False)
        shtKamoku.MaxRows = rowMax

        shtKamoku.Controller.InitCell()
        shtKamoku.Rows.SetAllRowsHeight(shtKamoku.Rows(0).Height)

        Dim kamokuDrs As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow() = DirectCast(KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Select("", "KamokuCodeChar ASC"), ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow())

        For rowIdx As Integer = 0 To rowMax - 1
            Dim kamokuDr As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow
            kamokuDr = kamokuDrs(rowIdx)

            shtKamoku(0, rowIdx).Value = kamokuDr.KamokuCode
            shtKamoku(1, rowIdx).Value = kamokuDr.KamokuName
            shtKamoku(2, rowIdx).Value = kamokuDr.ShiyoKbn

            Dim data As New KamokuInfo
            data.RowIndex = rowIdx
            ' An account is barred (ShiyoFukaKbn True) when any check-info row has the same
            ' YosoKbn; a count of 0 means the account is usable.
            If NInt(mishiteiKamokuData.M_ZaiChohyoMishiyoKamokuCheckInfo.Compute("count(YosoKbn)", String.Format("YosoKbn='{0}'", kamokuDr.YosoKbn))).Equals(0) Then
                data.ShiyoFukaKbn = False
            Else
                data.ShiyoFukaKbn = True
            End If
            ' Hashtable.Add throws on a repeated key, so each KamokuCode must appear only once in
            ' the account master.
            kamokuRowHash.Add(kamokuDr.KamokuCode, data)

        Next


    End Sub

    ''' <summary>
    ''' Colors each account row: dark gray when barred, sky blue when the account appears anywhere
    ''' in kamokuList (any table or row), and the default color otherwise. Depends on kamokuRowHash
    ''' from InitKamokuSheet.
    ''' </summary>
    Private Sub SetKamokuSheetColor()

        For Each kamoku As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow In KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Rows
            Dim kamokuDrs As DataRow()
            kamokuDrs = kamokuList.Select(String.Format("KamokuCode={0}", kamoku.KamokuCode))
            Dim kamokuInfo As KamokuInfo = DirectCast(kamokuRowHash(kamoku.KamokuCode), KamokuInfo)
            Dim rowIndex As Integer = kamokuInfo.RowIndex

            If kamokuInfo.ShiyoFukaKbn Then
                shtKamoku.Rows(rowIndex).BackColor = Color.DarkGray
            Else
                If 0 < kamokuDrs.Length Then
                    shtKamoku.Rows(rowIndex).BackColor = Color.SkyBlue
                Else
                    shtKamoku.Rows(rowIndex).BackColor = Color.Empty
                End If
            End If
        Next
        shtKamoku.Controller.InitCell()
    End Sub

    ''' <summary>
    ''' With optUnuseKamoku0 checked, hides every account whose ShiyoKbn in column 2 is not "1";
    ''' otherwise shows all rows. CheckMishiteiKamoku uses the same ShiyoKbn "1" rule, so its prompt
    ''' lists only accounts this sheet shows.
    ''' </summary>
    Private Sub SetKamokuRowVisible()
        Dim checkFlag As Boolean = optUnuseKamoku0.Checked

        Dim rowidx As Integer = 0
        For rowidx = 0 To shtKamoku.MaxRows - 1
            If checkFlag AndAlso NStr(shtKamoku(2, rowidx).Value) <> "1" Then
                shtKamoku.Rows(rowidx).Hidden = True
            Else
                shtKamoku.Rows(rowidx).Hidden = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the kamokuList entries for one grid row of the current table: old entries are
    ''' deleted, then one entry is added for each code column from 4 to CellEnd.
    ''' </summary>
    Private Sub SetKamokuList(rowindex As Integer)
        Dim drs() As DataRow = kamokuList.Select(String.Format("HyoKbn={0} AND Row={1}", hyoKbn, rowindex))
        For Each dr As DataRow In drs
            dr.Delete()
        Next

        Dim col As Integer
        For col = 4 To CellEnd

            ' This is read as (NInt(value) = Nothing) = False, meaning the converted code is not
            ' 0, so a cell that converts to 0 gets no entry; the raw cell value is stored, not the
            ' converted number.
            If NInt(SelectSheet()(col, rowindex).Value) = Nothing = False Then
                Dim newDr As DataRow = kamokuList.NewRow()
                newDr("HyoKbn") = hyoKbn
                newDr("Row") = rowindex
                newDr("KamokuCode") = SelectSheet()(col, rowindex).Value
                kamokuList.Rows.Add(newDr)

            End If

        Next

    End Sub
    ''' <summary>
    ''' Collects accounts that are not barred and not in kamokuList; with optUnuseKamoku0 checked,
    ''' only those whose ShiyoKbn is "1". Example: with A placed, B unplaced with ShiyoKbn "0", and
    ''' C unplaced with "1", unchecked gives B and C, and checked gives C.
    ''' </summary>
    Private Function CheckMishiteiKamoku() As CZaiChohyoMishiteiKamokuListData
        Dim MishiteiKanjoKamokuListData = New CZaiChohyoMishiteiKamokuListData()

        Dim unUseFlg As Boolean = optUnuseKamoku0.Checked()
        For Each kamokuDr As ZaiKanjoKamokuGenponData.M_ZaiKanjoKamokuGenponRow In KanjoKamokuGenponData.M_ZaiKanjoKamokuGenpon.Rows
            Dim drs As DataRow()
            drs = kamokuList.Select(String.Format("KamokuCode={0}", kamokuDr.KamokuCode))
            Dim kamokuInfo As KamokuInfo = DirectCast(kamokuRowHash(kamokuDr.KamokuCode), KamokuInfo)
            If Not kamokuInfo.ShiyoFukaKbn AndAlso drs.Length = 0 Then
                If Not unUseFlg OrElse (unUseFlg AndAlso kamokuDr.ShiyoKbn = "1") Then
                    Dim row = MishiteiKanjoKamokuListData.C_ZaiChohyoMishiteiKamokuList.NewC_ZaiChohyoMishiteiKamokuListRow()
                    row.KamokuCodeChar = kamokuDr.KamokuCodeChar
                    row.KamokuHyojiName = kamokuDr.KamokuName
                    row.KamokuNaibuID = kamokuDr.KamokuNaibuID
                    MishiteiKanjoKamokuListData.C_ZaiChohyoMishiteiKamokuList.AddC_ZaiChohyoMishiteiKamokuListRow(row)
                End If
            End If
        Next

        Return MishiteiKanjoKamokuListData
    End Function
    ''' <summary>
    ''' Pages the sheet by one screen of visible rows, keeping the left column. Redraw is turned off
    ''' during the move and turned back on only if it was on before. Visible rows are counted in
    ''' shtKamoku across the current top-to-bottom range.
    ''' </summary>
    Private Sub PageScroll(sheetObj As Framework.UI.JalnorexSheetEx, isFoward As Boolean)
        Dim sheetRedraw As Boolean = sheetObj.Redraw
        Dim fromRow As Integer, toRow As Integer, topCol As Integer, maxRow As Integer
        Dim gridPageRows As Integer = 0
        Dim prevPageFromPos As Integer = 0
        If sheetRedraw = True Then
            sheetObj.Redraw = False
        End If
        fromRow = sheetObj.TopLeft.Row
        topCol = sheetObj.TopLeft.Column
        toRow = sheetObj.BottomRight.Row
        maxRow = sheetObj.MaxRows

        For rowNo As Integer = fromRow To toRow
            If Not shtKamoku.Rows(rowNo).Hidden Then
                gridPageRows = gridPageRows + 1
            End If
        Next
        If isFoward Then    '下スクロール
            ' Example: rows 10 to 19 are shown and all visible, so a page is 10 rows; with 100
            ' rows, forward moves the top to 20. If the bottom row is 95, then 95 + 10 exceeds
            ' 100, so RowPageUp from 100 sets the top to 90 and shows the last page.
            If toRow + gridPageRows > maxRow Then
                ' When the sheet holds fewer rows than one page, the top goes to row 0.
                If maxRow - gridPageRows < 0 Then
                    prevPageFromPos = 0
                Else
                    prevPageFromPos = RowPageUp(shtKamoku, maxRow, gridPageRows)
                End If
            Else
                prevPageFromPos = toRow + 1
            End If
        Else '上スクロール
            ' Moving backward shifts the top up past as many visible rows as are shown now; from
            ' top row 10 with 10 visible rows, the top becomes 0.
            prevPageFromPos = RowPageUp(shtKamoku, fromRow, gridPageRows)
        End If

        sheetObj.TopLeft = New GrapeCity.Win.ElTabelle.Position(topCol, prevPageFromPos)

        If sheetRedraw = True Then
            sheetObj.Redraw = sheetRedraw
        End If

    End Sub
    ''' <summary>
    ''' Steps upward from nowRow, skipping hidden rows, until pageRows visible rows are passed, and
    ''' returns the row reached; it stops at 0 if the top is hit first. With pageRows 0, nowRow is
    ''' returned unchanged.
    ''' </summary>
    Private Function RowPageUp(sheetObj As Framework.UI.JalnorexSheetEx, nowRow As Integer, pageRows As Integer) As Integer
        Dim loopCnt As Integer = 0

        While loopCnt <= pageRows - 1
            nowRow = nowRow - 1
            If nowRow < 0 Then
                nowRow = 0
                Exit While
            Else
                If sheetObj.Rows(nowRow).Hidden Then
                    Continue While
                Else
                    loopCnt = loopCnt + 1
                End If
            End If
        End While
        Return nowRow
    End Function

    ''' <summary>
    ''' Entry stored in kamokuRowHash for each account: its shtKamoku row and whether it is barred
    ''' from use.
    ''' </summary>
    Private Structure KamokuInfo
        Public ShiyoFukaKbn As Boolean
        Public RowIndex As Integer
    End Structure

End Class
