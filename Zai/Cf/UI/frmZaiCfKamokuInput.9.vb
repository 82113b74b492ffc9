' Helper routines for an account-entry form that keep the list sheet shtKamokuList, the datasets
' cfKamokuData and cfKamokuInyoSetteiInfoData, and the tree treBase consistent while the user
' edits. Column 0 of each sheet row holds a mark (kanjoKamokuMark, gokeiKamokuMark or
' choseiKamokuMark) that decides which guide resolves the code typed in column 1 and the sub-code
' in column 3; the names in columns 2 and 4 are filled from that guide. AllLeaveCell and
' ErrorCheckNodeMove run the checks when a cell is left or another tree node is chosen, and both
' return True to mean the move must be stopped. Other routines strip empty rows from the sheet and
' the datasets, and switch total-account codes between zero-padded four-digit form and plain
' numbers.
Imports System.Linq
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.ServiceAgent
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceAgent
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Calculation
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.ServiceAgent
Partial Public Class frmZaiCfKamokuInput
    Inherits frmZaiFwTreeFormBase

#Region "メンバ"

#End Region


#Region "定数"
#End Region

#Region " 機能 "

    ''' <summary>
    ''' 一覧データの空行を削除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteEmptyRow()

        '科目データ
        For i As Integer = cfKamokuData.M_ZaiCFKamoku.Count To 1 Step -1
            ' The loop runs backwards because Delete on a newly added row removes it from the
            ' collection at once, which would shift later indexes in a forward loop. Rows already
            ' marked Deleted are skipped because reading their fields throws.
            If (cfKamokuData.M_ZaiCFKamoku.Item(i - 1).RowState = DataRowState.Deleted) Then
                Continue For
            End If

            ' Only a row whose CFKamokuCode is empty is removed; rows with any code are kept.
            If cfKamokuData.M_ZaiCFKamoku.Item(i - 1).CFKamokuCode.Equals(String.Empty) Then
                cfKamokuData.M_ZaiCFKamoku.Item(i - 1).Delete()
            End If
        Next

        '会計特性情報
        For i As Integer = cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Count To 1 Step -1
            ' The same reverse walk and Deleted-row skip are used for the second table.
            If (cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).RowState = DataRowState.Deleted) Then
                Continue For
            End If

            ' A row goes when KamokuCode1 is empty. When ShikibetsuKamokuKbn is "1", it also goes
            ' if HojoShiyoKbn is set and KamokuCode2 is empty. When the kind is "3", it goes
            ' whenever KamokuCode2 is empty. Rows of any other kind that have a KamokuCode1 stay.
            If cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).KamokuCode1.Equals(String.Empty) Then
                cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).Delete()
            ElseIf cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).ShikibetsuKamokuKbn.Equals("1") Then
                If cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).HojoShiyoKbn Then
                    If cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).KamokuCode2.Equals(String.Empty) Then
                        cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).Delete()
                    End If
                End If
            ElseIf (cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).ShikibetsuKamokuKbn.Equals("3")) Then
                If cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).KamokuCode2.Equals(String.Empty) Then
                    cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Item(i - 1).Delete()
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' 一覧データの空行を削除
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub DeleteEmptySheetRow()

        ' Empty lines are removed from the grid itself. The index only moves forward when nothing
        ' is deleted, because DeleteLine moves the following lines up into slot i. lastRow shrinks
        ' with each deletion so the loop stops at the new end.
        Dim i As Integer = 0
        Dim lastRow As Integer = shtKamokuList.MaxRows - 1
        Do While i <= lastRow
            If (shtKamokuList(1, i).Text.Equals(String.Empty)) Then
                shtKamokuList.Controller.DeleteLine(i)
                lastRow = lastRow - 1
            ElseIf (shtKamokuList(3, i).Enabled AndAlso shtKamokuList(3, i).Text.Equals(String.Empty)) Then
                shtKamokuList.Controller.DeleteLine(i)
                lastRow = lastRow - 1
            Else
                i = i + 1
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Keyキーチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CFErrerCheck(Optional ByVal ZeroCheckOnly As Boolean = False) As String
        ' Returns a message key, or an empty string when the code passes. Passing ZeroCheckOnly =
        ' True skips both checks and always returns empty.
        Dim rtnErrNo As String = String.Empty

        If txtCashFlowKamokuCode.Text.Equals(String.Empty) And Not ZeroCheckOnly Then
            rtnErrNo = "Zai_Err_InputBlank"
        ElseIf Not ZeroCheckOnly Then
            Dim kamokuRowCol As String = "CFKamokuCode"
            ' Single quotes are doubled so that the typed code can be placed inside the DataTable
            ' filter literal. For example, A'1 becomes CFKamokuCode = 'A''1'.
            Dim kamokuFilter As String = kamokuRowCol + " = '" + txtCashFlowKamokuCode.Text.Replace("'", "''") + "'"

            Dim kamokuTable As DataTable = cfKamokuData.M_ZaiCFKamoku
            Dim kamokuRows() As DataRow = kamokuTable.Select(kamokuFilter)
            ' The duplicate error is raised only when two or more rows in M_ZaiCFKamoku carry the
            ' typed code. A single match is accepted.
            If kamokuRows.Length > 1 Then
                rtnErrNo = "Zai_Err_CfDuplicationCfKamoku"
            End If
        End If

        Return rtnErrNo
    End Function

    ''' <summary>
    ''' 空行のチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckEmptyRow() As Boolean
        ' Scans for the first row that counts as empty. That is a row with an empty column 1, or a
        ' choseiKamokuMark row whose column 3 is enabled but blank.
        Dim emptyRowFlg As Boolean = False
        Dim retFlg As Boolean = False
        For row As Integer = 0 To shtKamokuList.MaxRows - 1
            If shtKamokuList(1, row).Text.Equals(String.Empty) Then
                emptyRowFlg = True
                Exit For
            ElseIf shtKamokuList(0, row).Text.Equals(choseiKamokuMark) Then
                If shtKamokuList(3, row).Enabled Then
                    If shtKamokuList(3, row).Text.Equals(String.Empty) Then
                        emptyRowFlg = True
                        Exit For
                    End If
                End If
            End If
        Next

        ' The confirmation is only asked when the sheet has more than one row, or has exactly one
        ' row and that row is marked choseiKamokuMark. A single row with any other mark never
        ' prompts.
        If shtKamokuList.MaxRows > 1 OrElse _
           (shtKamokuList.MaxRows = 1 AndAlso shtKamokuList(0, 0).Text.Equals(choseiKamokuMark)) Then
            If (emptyRowFlg) Then
                ' Returns True only when the user answers No, so the caller should treat True as
                ' "stop". With no empty row, or with a Yes answer, the result is False.
                If UIUtil.ShowMessage(Me.UserContext, "Zai_Con_CfDelChoseiShosai") = System.Windows.Forms.DialogResult.No Then
                    retFlg = True
                End If
            End If
        End If
        Return retFlg
    End Function

    ''' <summary>
    ''' 親科目関連ボタンの押下判定処理
    ''' </summary>
    ''' <param name="cfKamokuNaibuID">会計科目内部ID</param>
    ''' <returns>boolean</returns>
    ''' <remarks></remarks>
    Private Function GetParentUmu(ByVal cfKamokuNaibuID As String) As Boolean

        ' Returns True when a next visible node exists and its parent key differs from the parent
        ' key of the first selected node. The last visible node therefore gives False. The method
        ' expects at least one selected node.
        Dim retFlg As Boolean = False
        Dim key As String
        key = Me.GetParentNodeKey(Me.treBase.SelectedNodes(0).Key)
        Dim nextNode As Infragistics.Win.UltraWinTree.UltraTreeNode
        nextNode = Me.treBase.SelectedNodes(0).NextVisibleNode
        If Not nextNode Is Nothing Then
            If Not key.Equals(Me.GetParentNodeKey(nextNode.Key)) Then
                retFlg = True
            End If
        End If

        Return retFlg
    End Function

    ''' <summary>
    ''' 親科目が選択されているか確認するメソッド
    ''' </summary>
    ''' <param name="value">会計科目内部ID</param>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Private Function GetParentNodeKey(ByVal value As String) As String
        ' Returns the key of the node's parent, or an empty string for a top-level node whose
        ' Parent is Nothing.
        Dim retStr As String

        retStr = String.Empty
        Dim CFKamokuGrid As Infragistics.Win.UltraWinTree.UltraTreeNode = _
            Me.treBase.GetNodeByKey(value).Parent
        If Not CFKamokuGrid Is Nothing Then
            retStr = CFKamokuGrid.Key
        End If

        Return retStr
    End Function
    ''' <summary>
    ''' 集計先キャッシュフロー科目ノードKeyの取得.
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetShukeisakiCfKamokuNodeKey(ByVal value As Infragistics.Win.UltraWinTree.TreeNodesCollection) As String
        ' Searches depth first, in tree order, for the first node whose text equals the text of
        ' cboShukeisakiCfKamoku, and returns its key. Each node is compared before its children. A
        ' non-empty result from a subtree ends the loop, and the search gives an empty string when
        ' nothing matches or the collection is Nothing.
        Dim retStr As String = String.Empty

        If value IsNot Nothing Then
            For idx As Integer = 0 To value.Count - 1
                If cboShukeisakiCfKamoku.Text.Equals(value(idx).Text) Then
                    retStr = value(idx).Key
                    Exit For
                End If
                retStr = GetShukeisakiCfKamokuNodeKey(value(idx).Nodes)
                If Not retStr.Equals(String.Empty) Then
                    Exit For
                End If
            Next
        End If

        Return retStr
    End Function


    ''' <summary>
    ''' 見出し明細文字列セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetMidashiMeisaiString()
        ' The row filter on the shared DefaultView narrows it to the rows with KbnNameID 22 while
        ' reading. It is cleared at the end so that other readers of the same view see every row
        ' again.
        kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = "KbnNameID = 22 "

        Dim count As Integer = kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.Count
        Dim item As String
        Dim key As String
        Dim i As Integer
        For i = 0 To count - 1
            item = NullReplace.NStr(kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView(i).Item("KbnNameItemName1"))
            key = NullReplace.NStr(kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView(i).Item("KbnNameItemID"))
            ' Each KbnNameItemID from 0 to 4 fills one caption field, and those fields are later
            ' compared against cboMidashiMeisaiKbn.Text. Other IDs are ignored, and a missing ID
            ' leaves its field unchanged.
            If key = "0" Then
                midashiMeisaiMeisai = item
            ElseIf key = "1" Then
                midashiMeisaiShukei = item
            ElseIf key = "2" Then
                midashiMeisaiMidashiTitle = item
            ElseIf key = "3" Then
                midashiMeisaiMidashiInyo = item
            ElseIf key = "4" Then
                midashiMeisaiMidashiShukei = item
            End If
        Next

        kbnNameInfoData.M_ZaiKbnNameInfo.DefaultView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' 科目コード 0付加
    ''' </summary>
    ''' <param name="strKamokuCode"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckZeroCode(ByVal strKamokuCode As String) As String
        ' Left-pads the trimmed code with zeros to four characters, for example " 12" becomes
        ' "0012" and an empty string becomes "0000". Codes of four or more characters are returned
        ' trimmed but otherwise unchanged. Four passes are enough, since each pass adds at most
        ' one zero.
        Dim retStr As String = strKamokuCode.Trim()

        If (retStr.Length < 4) Then
            For i As Integer = 0 To 3
                If retStr.Length < 4 Then
                    retStr = "0" + retStr
                End If
            Next
        End If

        Return retStr
    End Function

    ''' <summary>
    ''' 行削除時　ガイドデータの削除
    ''' </summary>
    ''' <param name="col"></param>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function DeleteGuide(ByVal col As Integer, ByVal row As Integer) As DataSet
        ' The guide is chosen from the row mark in column 0 and from the column: column 1 or 3 for
        ' kanjoKamokuMark, column 1 only for gokeiKamokuMark, and column 1 or 3 for
        ' choseiKamokuMark. Any other combination returns Nothing.
        Dim ds As DataSet = Nothing
        Dim markStr As String = Me.shtKamokuList(0, row).Text
        If markStr = Me.kanjoKamokuMark Then
            If col = 1 Then
                ds = Me.guiKamokuGuide.DeleteGuide()
            ElseIf col = 3 Then
                ds = Me.guiHojoGuide.DeleteGuide()
            End If
        ElseIf markStr = Me.gokeiKamokuMark Then
            If col = 1 Then
                ds = Me.guiGokeiGuide.DeleteGuide()
            End If
        ElseIf markStr = Me.choseiKamokuMark Then
            If col = 1 Then
                ds = Me.guiChoseiInputGuide.DeleteGuide()
            ElseIf col = 3 Then
                ds = Me.guiChoseiKamokuGuide.DeleteGuide()
            End If
        End If
        Return ds
    End Function

    ''' <summary>
    ''' 全科目を受けとって補助科目の名称を返す
    ''' </summary>
    ''' <param name="col">列数</param>
    ''' <param name="row">行数</param>
    ''' <remarks></remarks>
    Private Sub setHojoName(ByVal col As Integer, ByVal row As Integer)
        Dim strHojoName As String = String.Empty

        ' An empty sub-code is turned into "***" with the caption 全補助指定, which stands for every
        ' sub-account.
        If (shtKamokuList(col, row).Text.Equals(String.Empty)) Then
            shtKamokuList(col, row).Text = "***"
            shtKamokuList(col + 1, row).Text = "全補助指定"
        Else
            shtKamokuList(col + 1, row).Text = strHojoName
            ' The name is looked up through guiHojoGuide, so its KamokuNaibuID should already be
            ' set for the row's account, as AllLeaveCell does before calling here.
            strHojoName = Me.guiHojoGuide.GetHojoName(Me.guiHojoGuide.GetHojoNaibuID(shtKamokuList(col, row).Text))

            Dim hojoKamokuCode As String = shtKamokuList(col, row).Text
            Dim countSpace As Integer = 0
            Dim spaceHojoName As String
            ' Counts spaces to find a code made only of blanks. For such a code, when the account
            ' guide allows a blank sub-account, the cell is normalised to exactly three spaces.
            For charPos As Integer = 0 To hojoKamokuCode.Length - 1
                If (hojoKamokuCode.ToCharArray()(charPos).Equals(" "c)) Then
                    countSpace = countSpace + 1
                End If
            Next
            If (countSpace = hojoKamokuCode.Length AndAlso Me.guiKamokuGuide.GetSpaceHojoShiyoKbn(Me.guiHojoGuide.GetHojoNaibuID(shtKamokuList(col, row).Text))) Then
                spaceHojoName = ""
                shtKamokuList(col, row).Text = "   "
            End If
            shtKamokuList(col + 1, row).Text = strHojoName
        End If

    End Sub

    ''' <summary>
    ''' 変更元、変更先共にキーが押された時にSF6/SF7にカラ文字列設定する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetSF6SF7Key()
        ' The SF6 and SF7 labels are shown only when the selected kind equals midashiMeisaiMeisai
        ' or midashiMeisaiMidashiInyo. Any other kind clears both labels.
        If cboMidashiMeisaiKbn.Text.Equals(Me.midashiMeisaiMeisai) _
            Or cboMidashiMeisaiKbn.Text.Equals(Me.midashiMeisaiMidashiInyo) Then
            uclBaseFunction.SF6KeyText = "明細前進"
            uclBaseFunction.SF7KeyText = "明細後退"
        Else
            uclBaseFunction.SF6KeyText = String.Empty
            uclBaseFunction.SF7KeyText = String.Empty
        End If
    End Sub

    ''' <summary>
    ''' 補助未入力チェック
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckHojoKamoku(ByVal row As Integer) As Boolean
        ' Returns True after showing a message and marking column 3 as an error. The account code
        ' in column 1 is turned into a number to find its internal ID. Nothing is checked when
        ' that account does not use sub-accounts.
        Dim retFlg As Boolean = False
        Dim kamokuNaibuID As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(Me.GetNumericCode(Me.shtKamokuList(1, row).Text)))
        Dim flg As Boolean = Me.guiKamokuGuide.GetHojoUseKbn(kamokuNaibuID)
        If flg Then
            ' The account ID is given to guiHojoGuide before the sub-code lookup that follows.
            Me.guiHojoGuide.KamokuNaibuID = kamokuNaibuID
            Dim hojoNaibuID As Integer = Me.guiHojoGuide.GetHojoNaibuID(Me.shtKamokuList(3, row).Text)
            '補助科目チェック
            If hojoNaibuID = -1 Then
                UIUtil.ShowMessage(Me.UserContext, "Zai_Err_HojoCode")
                Dim strPos As New GrapeCity.Win.ElTabelle.Position(3, row)
                shtKamokuList.Controller.SetCellError(strPos)

                retFlg = True
            ElseIf Me.shtKamokuList(3, row).Text.Equals("***") OrElse _
                   Me.shtKamokuList(3, row).Text.Equals(String.Empty) Then
                If CheckAllHojoKamoku(Me.shtKamokuList(1, row).Text, row, False) Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_CfAllHojoKamoku")
                    Dim strPos As New GrapeCity.Win.ElTabelle.Position(3, row)
                    shtKamokuList.Controller.SetCellError(strPos)

                    retFlg = True
                End If
            Else
                If CheckAllHojoKamoku(Me.shtKamokuList(1, row).Text, row, True) Then
                    UIUtil.ShowMessage(Me.UserContext, "Zai_Inf_CfHojoKamoku")
                    Dim strPos As New GrapeCity.Win.ElTabelle.Position(3, row)
                    shtKamokuList.Controller.SetCellError(strPos)

                    retFlg = True
                End If
            End If
        End If
        Return retFlg
    End Function

    ''' <summary>
    ''' 調整科目未入力チェック
    ''' </summary>
    ''' <param name="row"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckChoseiKamoku(ByVal row As Integer) As Boolean
        Dim retFlg As Boolean = False

        Dim choseiRow As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow
        choseiRow = Me.guiChoseiInputGuide.GetSelectRow(Me.shtKamokuList(1, row).Text)
        ' When column 1 matches no row, ChoseiInputKbn keeps whatever value it held before.
        If Not choseiRow Is Nothing Then
            Me.guiChoseiKamokuGuide.ChoseiInputKbn = choseiRow.ChoseiInputKbn
        End If

        ' The code is trimmed before lookup, and -1 means it is not found under the current
        ' ChoseiInputKbn. The error mark goes on the active column of the given row.
        Dim choseiKamokuNaibuID As Integer = Me.guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(shtKamokuList(3, row).Text.Trim())
        '調整科目チェック
        If choseiKamokuNaibuID = -1 Then
            UIUtil.ShowMessage(Me.UserContext, "Zai_Err_ChoseiKamokuCode")
            Dim strPos As New GrapeCity.Win.ElTabelle.Position(Me.shtKamokuList.ActivePosition.Column, row)
            shtKamokuList.Controller.SetCellError(strPos)

            retFlg = True
        End If

        Return retFlg
    End Function

    ''' <summary>
    ''' 値変更チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsValueChange() As Boolean
        ' Compares the stored text of the active cell with the value in the active cell. A Nothing
        ' value counts as an empty string, so the method returns True only when the two strings
        ' differ.
        Dim retFlg As Boolean
        Dim sheetData As String
        sheetData = shtKamokuList.Item(shtKamokuList.ActivePosition.Column, shtKamokuList.ActivePosition.Row).Text
        Dim activeCellData As String
        activeCellData = NullReplace.NStr(shtKamokuList.ActiveCell.Value)
        retFlg = sheetData.Equals(activeCellData)
        Return Not retFlg
    End Function

    ''' <summary>
    ''' 一覧隣の名称列セット
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetActiveNameColumn()
        ' Refreshes the name column beside the active cell. For column 1 the lookup depends on the
        ' row mark, and kanjo and gokei codes are first reduced to their numeric form. A row with
        ' any other mark is left alone, and only columns 1 and 3 are handled.
        Dim row As Integer = shtKamokuList.ActivePosition.Row
        Dim column As Integer = shtKamokuList.ActivePosition.Column
        Select Case column
            Case 1
                Dim mark As String = Me.shtKamokuList(0, row).Text
                If mark = kanjoKamokuMark Then
                    Dim kamokuCode As String = GetNumericCode(shtKamokuList(column, row).Text)
                    Dim kamokuNaibuID As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(kamokuCode))
                    Me.shtKamokuList(column + 1, row).Text = Me.guiKamokuGuide.GetKamokuName(kamokuNaibuID)
                ElseIf mark = gokeiKamokuMark Then
                    Dim gokeiCode As String = Me.GetNumericCode(Me.shtKamokuList(column, row).Text)
                    Dim gokeiNaibuID As Integer = Me.guiGokeiGuide.GetKamokuNaibuID(NullReplace.NInt(gokeiCode))
                    Me.shtKamokuList(column + 1, row).Text = Me.guiGokeiGuide.GetKamokuName(gokeiNaibuID)
                ElseIf mark = choseiKamokuMark Then
                    Dim choseiCode As String = Me.shtKamokuList(column, row).Text
                    Me.shtKamokuList(column + 1, row).Text = Me.guiChoseiInputGuide.GetChoseiKbnName(choseiCode)
                Else
                    Exit Select
                End If
            Case 3
                Dim mark As String = Me.shtKamokuList(0, row).Text
                If mark = choseiKamokuMark Then
                    Dim choseiKbn As String = Me.shtKamokuList(1, row).Text
                    Dim choseiCode As String = Me.shtKamokuList(column, row).Text
                    ' Both values are made non-null and have their quotes doubled so that they fit
                    ' the Select expression. Only the first matching row supplies the name, and
                    ' with no match the name cell keeps its old text.
                    Dim condition As String = String.Format("ChoseiInputKbn='{0}' AND ChoseiKamokuCode='{1}'", _
                                                         If(choseiKbn, String.Empty).Replace("'", "''"), _
                                                         If(choseiCode, String.Empty).Replace("'", "''"))
                    Dim rows() As ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow
                    rows = CType(Me.guiChoseiKamokuGuide.GuideData.M_ZaiCFChoseiKamoku.Select(condition), ZaiCFChoseiKamokuData.M_ZaiCFChoseiKamokuRow())
                    If rows.Length > 0 Then
                        Me.shtKamokuList(column + 1, row).Text = rows(0).ChoseiKamokuName
                    End If
                End If
        End Select

    End Sub

    ''' <summary>
    ''' 一覧のリーブセルイベント
    ''' </summary>
    ''' <param name="newCol"></param>
    ''' <param name="newRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function AllLeaveCell(ByVal newCol As Integer, ByVal newRow As Integer) As Boolean

        ' Returns True when leaving the cell must be cancelled. In that case an error was found
        ' and a guide has already been opened at the active position.
        Dim guideRetFlg As Boolean = False


        Dim rowNum As Integer
        Dim colNum As Integer
        Dim retFlg As Boolean = False

        rowNum = shtKamokuList.ActivePosition.Row
        colNum = shtKamokuList.ActivePosition.Column

        '上下キー操作で行移動前にチェック解除
        If rowNum > 0 AndAlso colNum > 0 Then
            shtKamokuList.Controller.ClearCellError(shtKamokuList.ActivePosition)
        End If

        ' KeyAction(16) is also called after each programmatic edit further down, before the
        ' values are checked.
        shtKamokuList.KeyAction(16)

        '科目がリーブしたら名称コードセット
        If Not Me.shtKamokuList(1, rowNum).Text.Equals(String.Empty) Then

            Dim kamokuName As String = String.Empty
            Select Case Me.shtKamokuList.ActivePosition.Column

                '科目入力セル
                Case 1
                    ' The numeric form of the code is written both to the grid cell and to the
                    ' active editing cell, so that the two agree and the following name lookup
                    ' uses the normalised code.
                    If Me.shtKamokuList(0, rowNum).Text.Equals(Me.kanjoKamokuMark) Then
                        Dim kamokuCode As String = Me.GetNumericCode(Me.shtKamokuList(colNum, rowNum).Text)
                        Me.shtKamokuList(colNum, rowNum).Text = kamokuCode
                        Me.shtKamokuList.ActiveCell.Text = kamokuCode
                        Dim kamokuNaibuID As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(kamokuCode))
                        kamokuName = Me.guiKamokuGuide.GetKamokuName(kamokuNaibuID)
                        Me.shtKamokuList(colNum + 1, rowNum).Text = kamokuName
                        ' Moving straight to column 3 of the same row skips the sub-account check,
                        ' since that cell is about to be edited.
                        If newCol = 3 AndAlso newRow = rowNum Then
                        Else
                            If Me.guiKamokuGuide.GetHojoUseKbn(kamokuNaibuID) Then
                                ' The guide is given the account first, because setHojoName and
                                ' CheckHojoKamoku both look the sub-code up through guiHojoGuide.
                                Me.guiHojoGuide.KamokuNaibuID = kamokuNaibuID
                                Me.setHojoName(3, rowNum)
                                Me.shtKamokuList.KeyAction(16)

                                Me.SetRow(rowNum)


                                guideRetFlg = Me.CheckHojoKamoku(rowNum)
                                If guideRetFlg Then
                                    If guideRetFlg Then
                                        ' On a sub-account error the focus is moved to column 3
                                        ' before kamokuListLeaveCell and OpenGuide run, so the
                                        ' guide opens for the sub-code cell.
                                        Me.shtKamokuList.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, rowNum)
                                    End If
                                    kamokuListLeaveCell()
                                    Me.OpenGuide(Me.shtKamokuList.ActivePosition.Column, Me.shtKamokuList.ActivePosition.Row)
                                    retFlg = True

                                    Return retFlg
                                End If
                            End If
                        End If

                    ElseIf Me.shtKamokuList(0, rowNum).Text.Equals(Me.gokeiKamokuMark) Then
                        Dim gokeiCode As String = Me.GetNumericCode(Me.shtKamokuList(colNum, rowNum).Text)
                        Me.shtKamokuList(colNum, rowNum).Text = gokeiCode
                        Me.shtKamokuList.ActiveCell.Text = gokeiCode
                        kamokuName = Me.guiGokeiGuide.GetKamokuName(Me.guiGokeiGuide.GetKamokuNaibuID(NullReplace.NInt(gokeiCode)))
                        Me.shtKamokuList(colNum + 1, rowNum).Text = kamokuName
                    ElseIf Me.shtKamokuList(0, rowNum).Text.Equals(Me.choseiKamokuMark) Then
                        Dim choseiCode As String = Me.shtKamokuList(colNum, rowNum).Text
                        kamokuName = Me.guiChoseiInputGuide.GetChoseiKbnName(choseiCode)
                        Me.shtKamokuList(colNum + 1, rowNum).Text = kamokuName

                        ' As with the kanjo rows, moving to column 3 of the same row postpones the
                        ' check. Otherwise the adjustment kind in column 1 is pushed into
                        ' guiChoseiKamokuGuide first.
                        If newCol = 3 AndAlso newRow = rowNum Then
                        Else
                            Me.guiChoseiKamokuGuide.ChoseiInputKbn = Me.shtKamokuList(colNum, rowNum).Text
                            ' OrElse means CheckChoseiKamoku runs, and may show its own message,
                            ' only when ErrorCheck found nothing.
                            If Me.ErrorCheck() OrElse Me.CheckChoseiKamoku(rowNum) Then
                                Me.OpenGuide(Me.shtKamokuList.ActivePosition.Column, Me.shtKamokuList.ActivePosition.Row)
                                retFlg = True

                                Return retFlg
                            End If
                        End If

                    End If
                    '補助科目入力セル
                Case 3

                    ' For kanjo rows the sub-code is normalised and named by setHojoName before
                    ' ErrorCheck runs. For chosei rows only the name column is refreshed.
                    If Me.shtKamokuList(0, rowNum).Text.Equals(Me.kanjoKamokuMark) Then
                        Me.setHojoName(colNum, rowNum)
                        Me.shtKamokuList.KeyAction(16)
                        If Me.ErrorCheck() Then
                            Me.OpenGuide(Me.shtKamokuList.ActivePosition.Column, Me.shtKamokuList.ActivePosition.Row)
                            retFlg = True

                            Return retFlg
                        End If
                    ElseIf Me.shtKamokuList(0, rowNum).Text.Equals(Me.choseiKamokuMark) Then
                        kamokuName = Me.guiChoseiKamokuGuide.GetChoseiKamokuName( _
                                                Me.guiChoseiKamokuGuide.GetChoseiKamokuNaibuID(Me.shtKamokuList(colNum, rowNum).Text()))
                        Me.shtKamokuList(colNum + 1, rowNum).Text = kamokuName
                    End If
            End Select

            ' A final ErrorCheck runs for every filled row, whatever column was left.
            If Me.ErrorCheck() Then
                Me.OpenGuide(Me.shtKamokuList.ActivePosition.Column, Me.shtKamokuList.ActivePosition.Row)
                retFlg = True

                Return retFlg
            End If
        Else
            ' A blank column 1 wipes the code and name cells of the row, columns 1 to 4, so no
            ' leftover sub-code or name remains.
            Me.shtKamokuList(1, rowNum).Text = String.Empty
            Me.shtKamokuList(2, rowNum).Text = String.Empty
            Me.shtKamokuList(3, rowNum).Text = String.Empty
            Me.shtKamokuList(4, rowNum).Text = String.Empty


        End If

        ' kamokuListLeaveCell is only reached here on paths that returned no error, since every
        ' error path has already returned.
        SetRow(rowNum)

        If Not retFlg Then
            kamokuListLeaveCell()
        End If

        Return retFlg

    End Function

    ''' <summary>
    ''' 一覧の空行見る
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetEmptyRowIndex() As Integer

        ' Returns the index of the first row whose column 1 is empty, or -1 when every row has a
        ' code or the sheet has no rows.
        Dim strValue As Integer = -1

        For row As Integer = 0 To shtKamokuList.MaxRows - 1
            If Me.shtKamokuList(1, row).Text.Equals(String.Empty) Then
                strValue = row
                Exit For
            End If
        Next
        Return strValue

    End Function

#End Region

#Region "移動用共通チェック処理"

    ''' <summary>        
    ''' キャッシュフロー科目マスタノード選択時のエラーチェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ErrorCheckNodeMove() As Boolean
        ' Returns True to stop the move to another tree node. Names and sub-accounts of the active
        ' row are refreshed first, so that the checks see the current values.
        Dim retFlg As Boolean = False

        Me.SetActiveNameColumn()

        Me.SetSheetHojoKamoku()
        Me.shtKamokuList.KeyAction(16)

        Dim actRow As Integer = Me.shtKamokuList.ActivePosition.Row


        'キャッシュフロー科目マスタコードチェック 
        If CFZeroErrerCheck() Then
            UIUtil.ShowMessage(Me.UserContext, ZaiErrTekiyoCodeNashi)
            'キャッシュフロー科目コードにエラー表示 
            Me.txtCashFlowKamokuCode.SetError()
            '戻り値true設定 
            retFlg = True

            Return retFlg
        End If
        'エラーチェック
        Dim bErrFlg As Boolean = ErrorCheck()
        'アクティブセルチェック


        If Not bErrFlg Then

            ' CheckActiveRowCheck runs only when ErrorCheck passed, and its result becomes the
            ' answer.
            retFlg = CheckActiveRowCheck()

        Else
            retFlg = True
        End If
        Return retFlg
    End Function

    ''' <summary>
    ''' 合計科目コードにゼロを付加、またはゼロを削除する
    ''' </summary>
    ''' <param name="zeroFomatFlg"></param>
    ''' <remarks></remarks>
    Private Sub SetZeroFomatGokeiCode(ByVal zeroFomatFlg As Boolean)
        ' Only rows with ShikibetsuKamokuKbn "2" are rewritten. True pads KamokuCode1 through an
        ' integer format, for example "12" to "0012", while values of five or more digits keep
        ' their length. False strips the padding again through ClearZeroFomatGokeiCode.
        Dim r As Zai.Cf.Data.CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow
        For Each r In Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo
            If r.ShikibetsuKamokuKbn.Equals("2") Then
                If zeroFomatFlg Then
                    r.KamokuCode1 = String.Format("{0:0000}", NullReplace.NInt(r.KamokuCode1))
                Else
                    r.KamokuCode1 = Me.ClearZeroFomatGokeiCode(r.KamokuCode1, r.ShikibetsuKamokuKbn)
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' ゼロ付加した科目コードからゼロを削除する
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="shikibetsuKamokuKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ClearZeroFomatGokeiCode(ByVal value As String, ByVal shikibetsuKamokuKbn As String) As String
        ' For kind "2", a non-empty code goes through an integer and back, so "0012" becomes "12"
        ' and "0000" becomes "0". An empty code stays empty. Codes of other kinds are returned
        ' unchanged.
        Dim retValue As String = String.Empty
        If shikibetsuKamokuKbn.Equals("2") Then
            If Not value.Equals(String.Empty) Then
                retValue = NullReplace.NStr(NullReplace.NInt(value))
            End If
        Else
            retValue = value
        End If
        Return retValue
    End Function

#End Region


#Region "\E"

    ''' <summary>
    ''' キャッシュフロー科目マスタコードゼロコードチェック
    ''' </summary>
    Private Function CFZeroErrerCheck() As Boolean
        ' Only the exact text "0000" counts. Values such as "0" or "000" give False, because no
        ' padding or trimming is applied here.
        Dim retFlg As Boolean = False
        If Me.txtCashFlowKamokuCode.Text.Equals("0000") Then
            retFlg = True
        End If

        Return retFlg
    End Function

#End Region

End Class
