' Shows the cash-flow items of the M_ZaiCFKamoku table as a tree, and lets the user edit each
' item's kind and the item it totals into. GetTreeData flattens the table, in DisplayOrder, into
' key, text, kind and parent rows, and SetNode builds the tree from them. SetControllInfo fills
' the text boxes and both combos from the selected node's row. The two combo handlers write
' changes back to that row and its earlier siblings. Almost every step narrows the shared
' DefaultView.RowFilter, reads or writes rows and then clears it, so the view's filter and its
' DisplayOrder sort are state that every method here relies on.
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio

Partial Public Class frmZaiCfKamokuInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwTreeFormBase

#Region "Field"

#End Region

#Region " イベントハンドラ "

    ''' <summary>
    ''' 見出し明細区分コンボボックス変更時処理
    ''' </summary>
    Private Sub cboMidashiMeisaiKbn_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMidashiMeisaiKbn.SelectedIndexChanged
        Try
            ' Set while SetControllInfo loads this combo and while the Else branch below reverts
            ' it, so those changes made by code skip the rest of this handler.
            If Me.midashiChangeStopFlg Then
                Exit Sub
            End If
            Me.SetSF6SF7Key()
            ' Sheet painting stays off during the edits; it is turned back on at the two normal
            ' exits below, but not when an exception reaches the Catch.
            Me.shtKamokuList.Redraw = False
            Dim selectRow As ZaiCFKamokuData.M_ZaiCFKamokuRow
            ' SetNode uses each row's CFKamokuNaibuID as the node key, so this filter gives the
            ' selected item's row.
            Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & Me.treBase.SelectedNodes(0).Key
            selectRow = DirectCast(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Row, ZaiCFKamokuData.M_ZaiCFKamokuRow)

            Dim selectTablekeyID As Integer = selectRow.CFKamokuNaibuID
            Dim selectDisplayOrder As Integer = selectRow.DisplayOrder
            Dim selectMidashiID As String = NullReplace.NStr(selectRow.MidashiCFKamokuNaibuID)
            Dim selectShukeisakiId As Integer = selectRow.ShukeisakiCFKamokuNaibuID
            Dim nextMidashiID As Integer
            If Me.cboMidashiMeisaiKbn.Text.Equals(midashiMeisaiMeisai) Then
                selectRow.MidashiMeisaiKbn = "0"
                '自ノードの集計先に表示順が大きい先頭の見出しを設定
                Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
                ' Finds the heading that will receive totals: the earliest row after the item that
                ' is either a total (kind 1) under the same heading or a kind 4 row. "Earliest"
                ' relies on the ascending DisplayOrder sort that GetTreeData and SetControllInfo
                ' leave on the view. If no such row exists, DefaultView(0) throws and the Catch
                ' reports it.
                Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "(DisplayOrder > " & selectDisplayOrder & ") AND ((MidashiCFKamokuNaibuID = " _
                                                                    & selectMidashiID & " AND MidashiMeisaiKbn = 1 ) OR MidashiMeisaiKbn = 4)"
                nextMidashiID = NullReplace.NInt(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("CFKamokuNaibuID"))
                Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
                ' A detail item can no longer receive totals, so earlier siblings that totalled
                ' into it are moved to that heading. Example: item 20 sits at DisplayOrder 12
                ' under heading 5, and the next total is 24. Rows under 5 placed before order 12
                ' with destination 20 then get destination 24.
                Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "MidashiCFKamokuNaibuID = " & selectMidashiID _
                                                                & " AND ShukeisakiCFKamokuNaibuID = " & selectTablekeyID _
                                                                & " AND DisplayOrder < " & selectDisplayOrder
                ' Each assignment moves the row out of the filtered view, so index 0 moves on to
                ' the next match and the loop ends when no matches remain.
                Do While Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Count > 0
                    Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("ShukeisakiCFKamokuNaibuID") = nextMidashiID
                Loop
                Me.treBase.SelectedNodes(0).LeftImages.Clear()
                ' Image 0 marks a detail item and image 3 a total, the same choice SetNode makes
                ' from the kind column.
                Me.treBase.SelectedNodes(0).LeftImages.Add(Me.imgIconList.Images(0))
                Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
                ' 勘定科目一覧に行が無い場合は空行を1行追加
                If Me.shtKamokuList.MaxRows = 0 Then
                    Me.AddKamokuList()
                    Me.shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.NextRow)
                End If
                Me.SetSheetSetting()
            ElseIf Me.cboMidashiMeisaiKbn.Text = Me.midashiMeisaiShukei Then
                Dim e1 As DialogResult
                ' Turning the item into a total deletes its rows in cfKamokuInyoSetteiInfoData, so
                ' the user is asked first. Any answer other than Yes reverts the combo.
                e1 = UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDeleteInyoSettei", "", "", "", "", "", "")
                If e1 = DialogResult.Yes Then
                    selectRow.MidashiMeisaiKbn = "1"
                    Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
                    ' This reverses the detail case: earlier siblings under the same heading that
                    ' shared this item's destination now total into this item. Example: item 20
                    ' with destination 24 takes over the rows before it under that heading that
                    ' pointed at 24.
                    Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "MidashiCFKamokuNaibuID = " & selectMidashiID _
                                                               & " AND ShukeisakiCFKamokuNaibuID = " & selectShukeisakiId _
                                                               & " AND DisplayOrder < " & selectDisplayOrder
                    Do While Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Count > 0
                        Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("ShukeisakiCFKamokuNaibuID") = selectTablekeyID
                    Loop
                    Me.treBase.SelectedNodes(0).LeftImages.Clear()
                    Me.treBase.SelectedNodes(0).LeftImages.Add(Me.imgIconList.Images(3))
                    Dim deleteRows As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow()
                    Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
                    ' The array returned by Select is a snapshot, so deleting its rows in the loop
                    ' does not shift the indexes being walked.
                    deleteRows = DirectCast(Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Select("CFKamokuNaibuID = " + Me.treBase.SelectedNodes(0).Key), CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow())
                    Dim i As Integer
                    For i = 0 To deleteRows.Length - 1
                        deleteRows(i).Delete()
                    Next
                    ' A total item has no account rows, so the sheet is emptied.
                    Me.shtKamokuList.MaxRows = 0
                Else
                    ' Setting index 0 under the stop flag keeps this handler from running again
                    ' for the revert.
                    Me.midashiChangeStopFlg = True
                    Me.cboMidashiMeisaiKbn.SelectedIndex = 0
                    Me.midashiChangeStopFlg = False
                    Me.shtKamokuList.Redraw = True
                    Exit Sub
                End If
            End If
            ' SetControlEnabled gets the same "0" or "1" code that was written to MidashiMeisaiKbn
            ' above.
            If Me.cboMidashiMeisaiKbn.Text.Equals(Me.midashiMeisaiMeisai) Then
                Me.SetControlEnabled("0")
            ElseIf Me.cboMidashiMeisaiKbn.Text.Equals(Me.midashiMeisaiShukei) Then
                Me.SetControlEnabled("1")
            End If
            Me.shtKamokuList.Redraw = True
        Catch ex As Exception
            UIUtil.ShowErrorMessage("見出し明細区分コンボボックス変更時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' 集計先CF科目コンボボックス変更時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub cboShukeisakiCfKamoku_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboShukeisakiCfKamoku.SelectedIndexChanged
        Try
            ' The destination's node key comes from GetShukeisakiCfKamokuNodeKey over the whole
            ' tree. An empty key clears the selected row's destination to DBNull; any other key is
            ' stored as an integer. The filter is cleared at the end so other methods see every
            ' row.
            Dim ShukeisakiCfKamokuNodeKey As String = Me.GetShukeisakiCfKamokuNodeKey(treBase.Nodes)
            Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & Me.treBase.SelectedNodes(0).Key
            If ShukeisakiCfKamokuNodeKey.Equals(String.Empty) Then
                Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("ShukeisakiCFKamokuNaibuID") = DBNull.Value
            Else
                Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("ShukeisakiCFKamokuNaibuID") = NullReplace.NInt(ShukeisakiCfKamokuNodeKey)
            End If
            Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
        Catch ex As Exception
            UIUtil.ShowErrorMessage("集計先CF科目コンボボックス変更時処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' ふりがな補完_ResultString
    ''' </summary>
    Private Sub furigana_ResultString(ByVal sender As Object, ByVal e As GrapeCity.Win.ElTabelle.ResultStringEventArgs) Handles furigana.ResultString

        ' When IsValueChange reports a change, the active sheet cell is emptied. The reading
        ' result goes on to the guide search only while the guide is shown.
        If Me.IsValueChange() Then
            Me.shtKamokuList.ActiveCell.Text = String.Empty
        End If

        If Me.guiKamokuGuide.IsShowGuide Then
            Me.guiKamokuGuide.SearchGuide(e.ReadString)
        End If

    End Sub

    ''' <summary>
    ''' Leave 確認ボタン
    ''' </summary>
    Private Sub btnBaseAffirmation_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Leave
        ' kakuninFlag and shukeisakiFlag change only here and in the two handlers below. A sheet
        ' click clears kakuninFlag again, and leaving the destination combo sets shukeisakiFlag.
        kakuninFlag = True
        shukeisakiFlag = False
    End Sub

    Private Sub shtKamokuList_Click(sender As Object, e As EventArgs) Handles shtKamokuList.Click
        kakuninFlag = False
    End Sub

    Private Sub cboShukeisakiCfKamoku_Leave(sender As Object, e As EventArgs) Handles cboShukeisakiCfKamoku.Leave
        shukeisakiFlag = True
    End Sub

#Region "Method"

    ''' <summary>
    ''' 前の表示ノードを選択する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetPrevVisibleNode()
        ' At the first visible node the selection wraps around: the last root is expanded, and the
        ' walk along NextVisibleNode stops at the last visible node of the whole tree.
        If Me.treBase.ActiveNode.PrevVisibleNode Is Nothing Then
            Me.treBase.Nodes(Me.treBase.Nodes.Count - 1).Expanded = True
            Me.treBase.ActiveNode = Me.treBase.Nodes(Me.treBase.Nodes.Count - 1)

            While Me.treBase.ActiveNode.NextVisibleNode IsNot Nothing
                Me.treBase.ActiveNode = Me.treBase.ActiveNode.NextVisibleNode
            End While
        Else
            ' Expanding a previous root first makes its children visible. The PrevVisibleNode read
            ' on the next line is then that root's last child rather than the root itself.
            If Me.treBase.ActiveNode.PrevVisibleNode.Parent Is Nothing Then
                Me.treBase.ActiveNode.PrevVisibleNode.Expanded = True
            End If

            Me.treBase.ActiveNode = Me.treBase.SelectedNodes(0).PrevVisibleNode
        End If
        Me.treBase.Focus()
        Me.treBase.ActiveNode.Selected = True
        ' A node scrolled out of view is brought to the top, or for a child its root is, so the
        ' child shows just below.
        If Not Me.treBase.ActiveNode.IsInView Then
            If Me.treBase.ActiveNode.Parent Is Nothing Then
                Me.treBase.TopNode = Me.treBase.ActiveNode
            Else
                Me.treBase.TopNode = Me.treBase.ActiveNode.Parent
            End If
        End If
    End Sub

    ''' <summary>
    ''' 次の表示ノードを選択する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNextVisibleNode()
        ' A root is expanded before moving, so its first child becomes the next visible node.
        ' There is no wrap-around here; NodeMoveControl closes the form rather than calling this
        ' on the last node.
        If Me.treBase.ActiveNode.Parent Is Nothing Then
            Me.treBase.ActiveNode.Expanded = True
        End If
        Me.treBase.ActiveNode = Me.treBase.SelectedNodes(0).NextVisibleNode
        Me.treBase.Focus()
        Me.treBase.ActiveNode.Selected = True
        If Not Me.treBase.ActiveNode.IsInView Then
            If Me.treBase.ActiveNode.Parent Is Nothing Then
                Me.treBase.TopNode = Me.treBase.ActiveNode
            Else
                Me.treBase.TopNode = Me.treBase.ActiveNode.Parent
            End If
        End If
    End Sub

    ''' <summary>
    ''' ツリービューにノード情報をセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetNode()
        ' A child finds its parent with GetNodeByKey, so the parent's row must come earlier in
        ' GetTreeData's DisplayOrder sequence. This holds as long as a heading's DisplayOrder is
        ' lower than its children's.
        Me.treBase.Nodes.Clear()
        Dim dtTreeData As DataTable
        dtTreeData = Me.GetTreeData
        For i As Integer = 0 To dtTreeData.Rows.Count - 1
            If dtTreeData.Rows(i).Item(Me.ParentNodeKeyColumn) Is Nothing Or dtTreeData.Rows(i).Item(Me.ParentNodeKeyColumn) Is DBNull.Value Then
                Me.treBase.Nodes.Add(CStr(dtTreeData.Rows(i).Item(Me.NodeKeyColumn)), CStr(dtTreeData.Rows(i).Item(Me.NodeTextColumn)))
                ' Roots show image 1 when collapsed and image 2 when expanded. Children get image
                ' 0 for kind 0 and image 3 for kind 1; other kinds get no left image.
                Me.treBase.NodeLevelOverrides(0).NodeAppearance.Image = Me.imgIconList.Images(1)
                Me.treBase.NodeLevelOverrides(0).ExpandedNodeAppearance.Image = Me.imgIconList.Images(2)
            Else
                Dim node As Infragistics.Win.UltraWinTree.UltraTreeNode = Me.treBase.GetNodeByKey(CStr(dtTreeData.Rows(i).Item(Me.ParentNodeKeyColumn)))
                Dim childnode As Infragistics.Win.UltraWinTree.UltraTreeNode
                childnode = node.Nodes.Add(CStr(dtTreeData.Rows(i).Item(Me.NodeKeyColumn)), CStr(dtTreeData.Rows(i).Item(Me.NodeTextColumn)))

                '追加 ↓↓↓
                If CType(dtTreeData.Rows(i).Item(Me.MeisaiKbnColumn), Integer) = 0 Then
                    childnode.LeftImages.Add(Me.imgIconList.Images(0))
                ElseIf CType(dtTreeData.Rows(i).Item(Me.MeisaiKbnColumn), Integer) = 1 Then
                    childnode.LeftImages.Add(Me.imgIconList.Images(3))
                End If
                '追加 ↑↑↑
            End If
        Next
        Me.treBase.ExpandAll()
        Me.treBase.ActiveNode.Selected = True
    End Sub

    ''' <summary>
    ''' ツリービューのデータを取得する
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetTreeData() As DataTable

        ' The columns are added in the same order as the values passed to Rows.Add below: key,
        ' display text, kind, parent key.
        Dim treeData As New DataTable
        treeData.Columns.Add(Me.NodeKeyColumn)
        treeData.Columns.Add(Me.NodeTextColumn)

        '追加 ↓↓↓
        treeData.Columns.Add(Me.MeisaiKbnColumn)
        treeData.Columns.Add(Me.ParentNodeKeyColumn)
        '追加 ↑↑↑

        Dim key As Integer = 0        'ノードキー
        Dim MeisaiKbn As String = ""  '見出明細区分
        Dim dispM As String = ""      'ノード表示
        Dim syuukei As String = ""    '集計CF科目内部ID

        '表示順でソートする
        cfKamokuData.M_ZaiCFKamoku.DefaultView.Sort = "DisplayOrder Asc"

        Dim drM As ZaiCFKamokuData.M_ZaiCFKamokuRow = Nothing

        ' The ascending DisplayOrder sort stays on the shared view after this method, so later
        ' DefaultView(0) lookups elsewhere see rows in display order.
        For i As Integer = 0 To cfKamokuData.M_ZaiCFKamoku.DefaultView.Count - 1
            drM = DirectCast(cfKamokuData.M_ZaiCFKamoku.DefaultView(i).Row, ZaiCFKamokuData.M_ZaiCFKamokuRow)

            key = drM.CFKamokuNaibuID

            ' CheckZeroCode's result is written back into the data row itself, not only into the
            ' node text.
            drM.CFKamokuCode = Me.CheckZeroCode(drM.CFKamokuCode)
            ' The node text is the code, four spaces and the name, the same format SetControllInfo
            ' uses for destination combo entries.
            dispM = drM.CFKamokuCode & "    " & drM.CFKamokuName

            '見出明細区分
            MeisaiKbn = drM.MidashiMeisaiKbn

            '集計CF科目内部ID
            syuukei = NullReplace.NStr(drM.MidashiCFKamokuNaibuID)

            '見出明細区分が2,3,4の場合は親ノードなし
            If MeisaiKbn = "2" OrElse MeisaiKbn = "3" OrElse MeisaiKbn = "4" Then
                syuukei = Nothing
            End If

            ' Rows of kind 2, 3 and 4 become roots; kinds 0 and 1 go under their
            ' MidashiCFKamokuNaibuID. Rows.Add stores a Nothing parent as DBNull, which is what
            ' SetNode tests for. Example: ID 15 of kind "0" with heading 10 becomes a child of
            ' node 10, while a kind "4" row is a root whatever its heading.
            treeData.Rows.Add(key, dispM, MeisaiKbn, syuukei)
            key = 0
            dispM = ""        '表示ノード名
            MeisaiKbn = Nothing  '見出明細区分
            syuukei = Nothing  '集計科目
        Next i

        Return treeData
    End Function

    ''' <summary>
    ''' ノード移動制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub NodeMoveControl()
        '子ノードが存在する場合
        If Me.treBase.Nodes(Me.treBase.GetNodeCount(False) - 1).Nodes.Count <> 0 Then
            '末端ノードの場合
            If Me.treBase.ActiveNode.Key = Me.treBase.Nodes(Me.treBase.GetNodeCount(False) - 1).Nodes(Me.treBase.Nodes(Me.treBase.Nodes.Count - 1).Nodes.Count - 1).Key Then
                ' Reaching the end of the tree closes the form. The end is the last root's last
                ' child when that root has children, and the last root itself otherwise; anywhere
                ' else the selection moves down one node.
                Me.Close()
            Else
                Me.SetNextVisibleNode()
            End If
        Else
            If Me.treBase.ActiveNode.Key = Me.treBase.Nodes(Me.treBase.GetNodeCount(False) - 1).Key Then
                Me.Close()
            Else
                Me.SetNextVisibleNode()
            End If
        End If

    End Sub

    ''' <summary>
    ''' 制御情報設定処理
    ''' </summary>
    Private Sub SetControllInfo()

        ' shukeisakiRowCount becomes the table's total row count. rowShukeiCount becomes the
        ' number of rows of kind 2, 3 or 4, which GetTreeData makes roots.
        Dim kamokuRowCount As Integer
        Dim shukeisakiRowCount As Integer

        Dim nodeKey As String = Me.treBase.SelectedNodes(0).Key
        Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & nodeKey
        ' The values needed later are copied out of the selected row before its filter is cleared.
        Dim tmpRow As ZaiCFKamokuData.M_ZaiCFKamokuRow = DirectCast(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Row, ZaiCFKamokuData.M_ZaiCFKamokuRow)

        Me.txtCashFlowKamokuCode.Text = Me.CheckZeroCode(tmpRow.CFKamokuCode)
        Me.txtCashFlowKamokuName.Text = tmpRow.CFKamokuName

        Dim tmpMeisaiKbn As String = tmpRow.MidashiMeisaiKbn
        Dim tmpShukeisaki As String = NullReplace.NStr(tmpRow.ShukeisakiCFKamokuNaibuID)
        Dim tmpDisplayOrder As Integer = tmpRow.DisplayOrder
        'Node情報を解放
        Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty

        '見出し明細区分コンボボックスの設定
        ' The kind shown for the item is the item's own, not a change the user makes, so the change handler
        ' (which re-points totals, adds a first row or asks to delete the settings) stays out of it.
        Me.midashiChangeStopFlg = True
        'データロード
        If tmpMeisaiKbn = "0" Or tmpMeisaiKbn = "1" Then
            Me.cboMidashiMeisaiKbn.Items.Clear()
            ' Kind names come from KbnNameID 22. An item of kind 0 or 1 may switch between those
            ' two; any other kind gets its own name as the only entry, and the combo is locked.
            Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = "KbnNameID = 22  AND (KbnNameItemID = 0  OR KbnNameItemID = 1 )"
            Dim KaikeiKikanCnt As Integer = Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.Count
            Dim KabnName As String
            For i As Integer = 0 To KaikeiKikanCnt - 1
                KabnName = NullReplace.NStr(Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView(i)("KbnNameItemName1"))
                Me.cboMidashiMeisaiKbn.Items.Add(KabnName)
            Next
            '初期値設定
            If tmpMeisaiKbn = "0" Then
                Me.cboMidashiMeisaiKbn.Text = Me.midashiMeisaiMeisai
            ElseIf tmpMeisaiKbn = "1" Then
                Me.cboMidashiMeisaiKbn.Text = Me.midashiMeisaiShukei
            End If
            Me.cboMidashiMeisaiKbn.Enabled = True
            Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = String.Empty
        Else
            '明細以外の場合
            Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = "KbnNameID = 22  AND KbnNameItemID = " & tmpMeisaiKbn
            Me.cboMidashiMeisaiKbn.Items.Clear()
            Me.cboMidashiMeisaiKbn.Items.Add(Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView(0)("KbnNameItemName1"))
            Me.cboMidashiMeisaiKbn.Text = NullReplace.NStr(Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView(0)("KbnNameItemName1"))
            Me.cboMidashiMeisaiKbn.Enabled = False
            Me.kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = String.Empty
        End If
        Me.midashiChangeStopFlg = False

        '集計先CF科目内部ID
        Me.SetSF6SF7Key()
        ' Destination candidates are later rows of kind 1 or 4, in ascending DisplayOrder. Only
        ' those that GetParentNodeKey gives the same parent key as the selected node are added.
        Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = " DisplayOrder > " & tmpDisplayOrder & " AND (MidashiMeisaiKbn = 1 OR MidashiMeisaiKbn = 4)"
        Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Sort = "DisplayOrder ASC"

        kamokuRowCount = Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Count
        'コンボボックスの再設定
        Me.cboShukeisakiCfKamoku.Items.Clear()
        Dim nowParentNodeKey As String
        Dim tmpCFKamoku As String
        nowParentNodeKey = Me.GetParentNodeKey(Me.treBase.SelectedNodes(0).Key)
        For i As Integer = 0 To kamokuRowCount - 1
            '同じ親キーを持つ要素を抽出する
            If nowParentNodeKey = Me.GetParentNodeKey(NullReplace.NStr(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(i)("CFKamokuNaibuID"))) Then
                tmpCFKamoku = CStr(NullReplace.NStr(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(i)("CFKamokuCode"))) & "    " & CStr(NullReplace.NStr(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(i)("CFKamokuName")))
                Me.cboShukeisakiCfKamoku.Items.Add(tmpCFKamoku)
            End If
        Next

        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
        shukeisakiRowCount = cfKamokuData.M_ZaiCFKamoku.Count

        '親ノードより末端にある要素を取得
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "MidashiMeisaiKbn <> 0 AND MidashiMeisaiKbn <> 1"
        Dim rowShukeiCount As Integer = cfKamokuData.M_ZaiCFKamoku.DefaultView.Count
        cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty

        Dim parentMaxOrder As Integer = 0
        If treBase.SelectedNodes(0).Parent IsNot Nothing Then
            ' This index path leads back to the selected node itself, so parentMaxOrder is the
            ' selected child's own DisplayOrder. For a root it stays 0.
            cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & treBase.Nodes(treBase.SelectedNodes(0).Parent.Index).Nodes(treBase.SelectedNodes(0).Index).Key
            parentMaxOrder = NullReplace.NInt(cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("DisplayOrder"))
        End If

        ' OrElse binds more loosely than And, so the destination is blanked for kind 2, or for a
        ' root whose index is the root count minus one. Example: with 5 rows of kind 2 to 4, the
        ' root at index 4 gets no destination.
        If tmpMeisaiKbn = "2" OrElse treBase.SelectedNodes(0).Parent Is Nothing And treBase.SelectedNodes(0).Index = rowShukeiCount - 1 Then
            Me.cboShukeisakiCfKamoku.Text = String.Empty
        ElseIf parentMaxOrder = shukeisakiRowCount Then
            Me.cboShukeisakiCfKamoku.Text = String.Empty
        ElseIf Not tmpShukeisaki.Equals(String.Empty) Then
            ' Otherwise the stored destination is shown by its code and name, or left blank if its
            ' row is missing. For a total for which GetParentUmu returns True, or for a kind 4
            ' row, the entry is added first, because the candidate list built above may not
            ' contain it.
            Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " + tmpShukeisaki
            If Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Count > 0 Then
                Dim newKamokuName As String = NullReplace.NStr(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("CFKamokuCode")) & "    " & NullReplace.NStr(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0)("CFKamokuName"))
                ' 集計の場合、集計先があったら単に追加する(前回区分も加味して)
                If (tmpMeisaiKbn = "1" And Me.GetParentUmu(Me.treBase.SelectedNodes(0).Key)) OrElse _
                     tmpMeisaiKbn = "4" Then
                    Me.cboShukeisakiCfKamoku.Items.Add(newKamokuName)
                End If
                Me.cboShukeisakiCfKamoku.Text = newKamokuName
            Else
                Me.cboShukeisakiCfKamoku.Text = String.Empty
            End If
            cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty
        End If

        ' The stored kind code is passed as it is, so "2" to "4" can reach SetControlEnabled here
        ' as well.
        SetControlEnabled(tmpMeisaiKbn)
    End Sub

#End Region

End Class
