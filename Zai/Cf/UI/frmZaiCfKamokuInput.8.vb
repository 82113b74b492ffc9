' Handles deleting cash flow kamoku and list rows, and checking rows, on the cash flow kamoku
' input form. The tree node Key is the CFKamokuNaibuID that selects rows in
' cfKamokuData.M_ZaiCFKamoku and in cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.
' shtKamokuList uses column 0 for the kind mark, 1 for the code, 2 for its name, 3 for the hojo or
' chosei code, 4 for its name, 6 for the inyo combo and 7 for the Renban. ErrorCheck branches on
' the active column and the row's mark, calls the guide lookups and then CheckOverlap, while
' SetRow sets which cells can be edited for each mark. Both delete methods finish by calling
' SetControllInfo and then SetSheetSetting so the screen matches the changed data.
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiCFKamokuData
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.common
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports GrapeCity.Win.BaseGrid
Imports Infragistics.Win.UltraWinTree

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Partial Public Class frmZaiCfKamokuInput
	Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwTreeFormBase


       ''' <summary>
       ''' 選択されているキャッシュフロー科目を削除する
       ''' </summary>
       ''' <remarks></remarks>
	Private Sub DeleteCFKamoku()
		' Needs at least one selected node, and its Key is put into filter strings without quotes,
		' so it must be a numeric CFKamokuNaibuID.
		Dim selectedNodesKey As String = treBase.SelectedNodes(0).Key

		' 削除対象の行を格納するDataRow配列(因数設定情報)
		Dim deleteCFKamokuInyoSetteiDataRow() As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow

		' DefaultView設定(削除するのは非表示行)
		Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & selectedNodesKey
		' DefaultView(0) fails if no row matches the key, so the selected node must always have a
		' row in M_ZaiCFKamoku.
		Dim _DeleteCFKamokuDataRow As M_ZaiCFKamokuRow = DirectCast(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Row, M_ZaiCFKamokuRow)


           ' Read now because the row's current values can no longer be read once it is deleted,
           ' and the later DisplayOrder shift needs this value.
           Dim deleteDisplayOrder As Integer = _DeleteCFKamokuDataRow.DisplayOrder

           'ここから↓仕様変更
           '【Bug18580】現金収支計算書の削除について
           If cboMidashiMeisaiKbn.Text.Equals(Me.midashiMeisaiShukei) Then

               '【Bug18692】現金収支計算書画面のキャッシュフロー科目の削除処理
               _DeleteCFKamokuDataRow.MidashiMeisaiKbn = "1"

               Dim selectShukeisakiCFKamokuNaibuID As Integer
               Dim selectDisplayOrder As Integer
               Dim selectMidashiCFKamokuNaibuID As String
               Dim newShukeisakiCFKamokuNaibuID As Integer

               ' The deleted row's own ID is the value that its child rows hold in
               ' ShukeisakiCFKamokuNaibuID, and the later filters use it to find those rows.
               selectShukeisakiCFKamokuNaibuID = _DeleteCFKamokuDataRow.CFKamokuNaibuID
               selectDisplayOrder = _DeleteCFKamokuDataRow.DisplayOrder
               selectMidashiCFKamokuNaibuID = NullReplace.NStr(_DeleteCFKamokuDataRow.MidashiCFKamokuNaibuID)
               newShukeisakiCFKamokuNaibuID = _DeleteCFKamokuDataRow.ShukeisakiCFKamokuNaibuID

               ' Looks for rows after the deleted one that are either kbn 1 under the same Midashi
               ' or kbn 4, leaving out the deleted row itself; the first row of that view becomes
               ' the new Shukeisaki target.
               Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "(DisplayOrder > " & selectDisplayOrder.ToString & ") AND ((MidashiCFKamokuNaibuID = " & selectMidashiCFKamokuNaibuID & " AND " & "MidashiMeisaiKbn = 1 ) OR " & "MidashiMeisaiKbn = 4) AND " & "NOT CFKamokuNaibuID = " & _DeleteCFKamokuDataRow.CFKamokuNaibuID.ToString
               ' -1 means no target was found, and the loop below then clears Shukeisaki to DBNull
               ' instead.
               Dim selectLastContain As Integer = -1

               If (Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Count > 0) Then
                   selectLastContain = NullReplace.NInt(Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Item("CFKamokuNaibuID"))

               End If
               Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = ""
               ' Picks rows under the same Midashi that precede the deleted row and still point at
               ' it as their Shukeisaki, which are the rows that must be re-pointed.
               Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "MidashiCFKamokuNaibuID = " + selectMidashiCFKamokuNaibuID + " AND " + "ShukeisakiCFKamokuNaibuID = " + selectShukeisakiCFKamokuNaibuID.ToString + " AND " + "DisplayOrder < " + selectDisplayOrder.ToString

               Dim viewStart As Integer = Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Count

               ' The loop ends only because each assignment sets Shukeisaki to a value other than
               ' the deleted ID, which drops row 0 out of this filter and shrinks Count by one on
               ' every pass.
               While (Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.Count > 0)
                   If selectLastContain = -1 Then
                       Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Item("ShukeisakiCFKamokuNaibuID") = System.DBNull.Value
                   Else
                       Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Item("ShukeisakiCFKamokuNaibuID") = selectLastContain
                   End If

               End While
           End If


           ' 削除する行より表示行が後ろにある行を取得
           Dim dataRows() As M_ZaiCFKamokuRow = DirectCast(Me.cfKamokuData.M_ZaiCFKamoku.Select("DisplayOrder > " & deleteDisplayOrder), M_ZaiCFKamokuRow())

           '各行のDisoplayOrderを -1 する
           Dim count As Integer
           ' Table.Select ignores the DefaultView filter, so every row after the deleted one
           ' closes the gap. For example, deleting DisplayOrder 5 turns 6 and 7 into 5 and 6, and
           ' the deleted row itself is not shifted.
           For count = 0 To dataRows.Length - 1
               dataRows(count).DisplayOrder -= 1
           Next

           ' 削除された行はDELか追加か判定する
           Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = "CFKamokuNaibuID = " & selectedNodesKey

           ' DataRow.Delete removes a row added since the last AcceptChanges outright and marks
           ' any other row as Deleted for the save; either way it leaves the default view.
           Me.cfKamokuData.M_ZaiCFKamoku.DefaultView(0).Delete()
		' 選択されているノードのキーで因数設定を検索
		deleteCFKamokuInyoSetteiDataRow = DirectCast(Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.Select("CFKamokuNaibuID = " & selectedNodesKey), CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow())

		' Removes every inyo setting row belonging to the deleted kamoku so that none of them is
		' left without its parent kamoku.
		For count = 0 To deleteCFKamokuInyoSetteiDataRow.Length - 1
			deleteCFKamokuInyoSetteiDataRow(count).Delete()
		Next

		' DefaultView解除
		Me.cfKamokuData.M_ZaiCFKamoku.DefaultView.RowFilter = String.Empty

		' 削除を行うノード 削除後選択状態にするためのindex所得
           Dim treeParentNodeIndex As Integer = Me.treBase.SelectedNodes(0).Parent.Index
           ' Kept before the text box change moves the selection. The later Remove indexes
           ' treBase.Nodes, the top-level collection, with the parent's Index, so this relies on
           ' the parent being a top-level node.
           Dim deleteNode As UltraTreeNode = Me.treBase.SelectedNodes(0)

           ' Bug20497 対応curNodeにフォーカスを与えないよう
           Me.stopTextChangedFlg = True

           ' Puts the key of the node just above the deleted one into the code box, so that node
           ' becomes current once the deleted node is gone; the flag is raised only for this
           ' assignment.
           Me.txtCashFlowKamokuCode.Text = Me.treBase.SelectedNodes(0).PrevVisibleNode.Key
           Me.stopTextChangedFlg = False


           '<!-- start V_04.01.01 -->
           errorFlg = False

           SetPrevVisibleNode()

           '<!-- ended V_04.01.01 -->

           Me.treBase.Nodes(treeParentNodeIndex).Nodes.Remove(deleteNode)
           '共通処理(コントロール情報)
           SetControllInfo()
           '共通処理(シート情報)
           SetSheetSetting()

	End Sub


       ' <summary>
       ' 選択されている科目のデータをリストから削除する
       ' </summary>
       ' <remarks></remarks>
	Private Sub DeleteKamokuList()
		' 選択されている行
		Dim activeRowIndex As Integer = Me.shtKamokuList.ActivePosition.Row
           ' Finds the setting row by the selected kamoku and the Renban held in column 7 of the
           ' active sheet row, and this must happen before DeleteLine removes that sheet row and
           ' its Renban.
           Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.DefaultView.RowFilter = "CFKamokuNaibuID = " & Me.treBase.SelectedNodes(0).Key & " AND " & _
           "Renban = " & NullReplace.NStr(Me.shtKamokuList(7, activeRowIndex).Text)

           ' Requires a matching setting row, because DefaultView(0) fails on an empty view.
           Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.DefaultView(0).Row.Delete()

           ' 選択されている行を削除
           Me.shtKamokuList.Controller.DeleteLine(Me.shtKamokuList.ActivePosition.Row)

           ' 行削除完了時処理
           SetControllInfo()

           ' 行が0行になった場合は再度行の追加を行う
           If Me.shtKamokuList.MaxRows = 0 Then
               ' 行の追加処理
               AddKamokuList()

               ' アクティブセルを科目名称セルに変更
               Me.shtKamokuList.KeyAction(GrapeCity.Win.ElTabelle.KeyAction.BeginningOfData)
           End If

           '共通処理(シート情報)   BUG20245 対応fix
           SetSheetSetting()

	End Sub


       ''' <summary>
       ''' 1行ごとの入力チェック
       ''' </summary>
       ''' <returns></returns>
       ''' <remarks></remarks>
	Private Function ErrorCheck() As Boolean
		' True means an error was found and the offending cell has been marked; False means the
		' row passed.
		Dim errFlg As Boolean = False


		Dim zaimuChoseiCode As String

		Dim isExistKamoku As Integer

		Dim isExistGokeiKamoku As Integer

		Dim isExistChoseiInputKbn As ZaiCFChoseiInputKbnNameData.M_ZaiCFChoseiInputKbnNameRow

		Dim selectGokeiKamoku As ZaiGokeiKamokuData = Nothing
		Dim selectHojoKamoku As ZaiHojoKamokuData = Nothing
		Dim selectChoseiInputKbn As ZaiCFChoseiInputKbnNameData = Nothing
		Dim selectChoseiKamoku As ZaiCFChoseiKamokuData = Nothing

		' 選択されているセルのRow,Column取得
           Dim actPos As GrapeCity.Win.ElTabelle.Position

		Dim rowIndex As Integer

		actPos = Me.shtKamokuList.ActivePosition
		rowIndex = actPos.Row

		' An empty sheet or no active row counts as no error.
		If Me.shtKamokuList.MaxRows = 0 OrElse rowIndex = -1 Then
			Return errFlg
		End If

		actPos = Me.shtKamokuList.ActivePosition

		' Column 1 checks that the code exists in the guide for the row's kind, and only when the
		' cell is not blank.
		If actPos.Column = 1 AndAlso Not String.Empty.Equals(Me.shtKamokuList(1, rowIndex).Text) Then
			If Me.shtKamokuList(0, rowIndex).Text.Equals(Me.kanjoKamokuMark) Then
				' The normalised code is written to the cell and to the active cell, so the editor
				' currently open shows the same value that gets checked.
				zaimuChoseiCode = Me.GetNumericCode(Me.shtKamokuList(1, rowIndex).Text)
				Me.shtKamokuList(1, rowIndex).Text = zaimuChoseiCode
				Me.shtKamokuList.ActiveCell.Text = zaimuChoseiCode

				' -1 from the guide means the code is not a known kamoku.
				isExistKamoku = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(zaimuChoseiCode))


				If isExistKamoku = -1 Then
					' 対象コード存在しない時エラー出力
					UIUtil.ShowMessage(UserContext, "Zai_Err_KamokuCode", "", "", "", "", "", "")
					' エラーが出たセルの設定
                       Dim invalidValueCellPos As New GrapeCity.Win.ElTabelle.Position(1, rowIndex)

					' エラーが出たセルを示す
					Me.shtKamokuList.Controller.SetCellError(invalidValueCellPos)

					' エラーフラグをtrue
					errFlg = True


				End If
			ElseIf Me.shtKamokuList(0, rowIndex).Text.Equals(Me.gokeiKamokuMark) Then
				zaimuChoseiCode = Me.GetNumericCode(Me.shtKamokuList(1, rowIndex).Text)
				Me.shtKamokuList(1, rowIndex).Text = zaimuChoseiCode
				Me.shtKamokuList.ActiveCell.Text = zaimuChoseiCode

				' The same check as for kanjo rows, but against the gokei guide.
				isExistGokeiKamoku = Me.guiGokeiGuide.GetKamokuNaibuID(NullReplace.NInt(zaimuChoseiCode))

				If isExistGokeiKamoku = -1 Then
					' 対象コード存在しない時エラー出力
					UIUtil.ShowMessage(UserContext, "Zai_Err_GokeiKamokuCode", "", "", "", "", "", "")
					' エラーが出たセルの設定
                       Dim invalidValueCellPos As New GrapeCity.Win.ElTabelle.Position(1, rowIndex)

					' エラーが出たセルを示す
					Me.shtKamokuList.Controller.SetCellError(invalidValueCellPos)

					' エラーフラグをtrue
					errFlg = True
				End If
			ElseIf Me.shtKamokuList(0, rowIndex).Text.Equals(Me.choseiKamokuMark) Then
				' Chosei codes are looked up by their raw text without numeric normalisation, and
				' Nothing means the code is not in the guide.
				isExistChoseiInputKbn = Me.guiChoseiInputGuide.GetSelectRow(Me.shtKamokuList(1, rowIndex).Text)

				' ガイドに存在しない入力区分コードの入力チェック
				If isExistChoseiInputKbn Is Nothing Then
					UIUtil.ShowMessage(UserContext, "Zai_Err_ChoseiInputKbn", "", "", "", "", "", "")
					' エラーが出たセルの設定
                       Dim invalidValueCellPos As New GrapeCity.Win.ElTabelle.Position(1, rowIndex)

					'エラーが出たセルを示す
					Me.shtKamokuList.Controller.SetCellError(invalidValueCellPos)

					' エラーフラグをtrue
					errFlg = True
				End If
			End If
		ElseIf Me.shtKamokuList.ActivePosition.Column = 3 Then
			' Column 3 checks the hojo or chosei code against the main code, but only on kanjo and
			' chosei rows whose code is not blank; gokei rows skip this.
			If Me.shtKamokuList(0, rowIndex).Text.Equals(Me.kanjoKamokuMark) And _
			  Not String.Empty.Equals(Me.shtKamokuList(1, rowIndex).Text) Then
				' 勘定科目によって入力区分と補助科目コードの関連チェック
				errFlg = Me.CheckHojoKamoku(rowIndex)

			ElseIf Me.shtKamokuList(0, rowIndex).Text.Equals(Me.choseiKamokuMark) _
				AndAlso Not Me.shtKamokuList(1, rowIndex).Text.Equals(String.Empty) Then
				' 調整科目によって入力区分と調整区分の関連チェック
				errFlg = Me.CheckChoseiKamoku(rowIndex)
			End If
		End If

		' The duplicate check runs only when the earlier checks passed, so the user sees one
		' message at a time.
		If Not errFlg Then
			If Me.shtKamokuList.ActivePosition.Column = 1 OrElse Me.shtKamokuList.ActivePosition.Column = 3 Then
				If Not String.Empty.Equals(Me.shtKamokuList(1, rowIndex).Text) AndAlso Me.CheckOverlap( _
				 Me.shtKamokuList(0, rowIndex).Text, Me.shtKamokuList(1, rowIndex).Text, _
				 Me.shtKamokuList(3, rowIndex).Text, rowIndex) Then
					UIUtil.ShowMessage(UserContext, "Zai_Err_CfDuplicationKamoku", "", "", "", "", "", "")
                       ' The error is marked on whichever of columns 1 or 3 is active, not always
                       ' on the code cell.
                       Dim invalidValueCellPos As New GrapeCity.Win.ElTabelle.Position(Me.shtKamokuList.ActivePosition.Column, rowIndex)
					Me.shtKamokuList.Controller.SetCellError(invalidValueCellPos)

					errFlg = True
				End If
			End If
		End If
		Return errFlg
	End Function


       ''' <summary>
       ''' 選択された 行を設定
       ''' </summary>
       ''' <param name="rowIndex">編集する行  rowIndex</param>
       ''' <remarks></remarks>
       Private Sub SetRow(ByVal rowIndex As Integer)
           ' A negative index, such as having no active row, leaves the sheet unchanged.
           If rowIndex < 0 Then
               Return
           End If

           ''設定タイプを求めて、それによりセルの属性を設定を行う
           Dim zaimuChoseiCodeCellTextEditor As TextEditor = Nothing
           Dim hojoKamokuCodeCellTextEditor As TextEditor = Nothing


           zaimuChoseiCodeCellTextEditor = DirectCast(Me.shtKamokuList(1, rowIndex).Editor, TextEditor)
           hojoKamokuCodeCellTextEditor = DirectCast(Me.shtKamokuList(3, rowIndex).Editor, TextEditor)

           ' For kanjo rows, the hojo cells are enabled only when the entered code's kamoku uses
           ' hojo; a blank code keeps the ID at -1 and the flag False, so the hojo cells are
           ' disabled.
           If Me.shtKamokuList(0, rowIndex).Text.Equals(Me.kanjoKamokuMark) Then
               Dim newKamokuNaibuID As Integer = -1
               Dim isExistHojoKamoku As Boolean = False

               If Not Me.shtKamokuList(1, rowIndex).Text.Equals(String.Empty) Then
                   newKamokuNaibuID = Me.guiKamokuGuide.GetKamokuNaibuID(NullReplace.NInt(Me.GetNumericCode(Me.shtKamokuList(1, rowIndex).Text)))
                   isExistHojoKamoku = Me.guiKamokuGuide.GetHojoUseKbn(newKamokuNaibuID)
               End If
               ' 追加行の主科目コードセルの設定
               Me.shtKamokuList(1, rowIndex).Enabled = True
               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(1, rowIndex), Color.White)


               '主科目名称
               Me.shtKamokuList(2, rowIndex).Enabled = True

               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), Me.copyKamokuNameColor)


               ' 追加行の補助科目コードセルの設定
               If isExistHojoKamoku Then
                   '補助コード
                   Me.shtKamokuList(3, rowIndex).Enabled = True
                   Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), Color.White)

                   Me.shtKamokuList(4, rowIndex).Enabled = True
                   Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), Me.copyHojoNameColor)

               Else
                   ' Clearing before disabling keeps a stale hojo code from staying in a cell that
                   ' can no longer be edited.
                   Me.shtKamokuList(3, rowIndex).Text = String.Empty
                   Me.shtKamokuList(4, rowIndex).Text = String.Empty


                   Me.shtKamokuList(3, rowIndex).Enabled = False
                   Me.shtKamokuList(4, rowIndex).Enabled = False

                   Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), System.Drawing.SystemColors.Control)

               End If

               ' Column 4 gets the hojo name colour in both branches, whether or not it is
               ' enabled.
               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), Me.copyHojoNameColor)


               '残高・因数区分
               Me.shtKamokuList(5, rowIndex).Enabled = True

               ' The inyo combo editor is swapped back in, since chosei rows replace it with the
               ' clearing editor.
               Me.shtKamokuList(6, rowIndex).Editor = Me.copyInyoComboBox
               Me.shtKamokuList(6, rowIndex).Enabled = True
               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(5, rowIndex), Color.White)
               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(6, rowIndex), Color.White)

               '主科目コードセルのプロパティ変更
			zaimuChoseiCodeCellTextEditor = DirectCast(Me.shtKamokuList(1, rowIndex).Editor, TextEditor)
			''<!-- start V_03 MODIFY -->
			zaimuChoseiCodeCellTextEditor.LengthAsByte = True
			' With LengthAsByte set, the limits count bytes: 4 for a kanjo code and 3 for its hojo
			' code.
			zaimuChoseiCodeCellTextEditor.MaxLength = 4
			Me.shtKamokuList(1, rowIndex).Editor = zaimuChoseiCodeCellTextEditor

			'補助科目コードセルのプロパティ変更
			''<!-- start V_03 MODIFY -->
			hojoKamokuCodeCellTextEditor = DirectCast(Me.shtKamokuList(3, rowIndex).Editor, TextEditor)
			hojoKamokuCodeCellTextEditor.LengthAsByte = True
			hojoKamokuCodeCellTextEditor.MaxLength = 3
			Me.shtKamokuList(3, rowIndex).Editor = hojoKamokuCodeCellTextEditor
			''<!-- end V_02_02 MODIFY -->
			''<!-- end V_03 MODIFY -->


		ElseIf Me.shtKamokuList(0, rowIndex).Text.Equals(Me.gokeiKamokuMark) Then
			'主科目コード
			Me.shtKamokuList(1, rowIndex).Enabled = True

			'主科目名称
			Me.shtKamokuList(2, rowIndex).Enabled = True

               ' Gokei rows have no hojo, so columns 3 and 4 are always cleared and disabled, and
               ' only the code, name, column 5 and the inyo combo stay editable.
               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(1, rowIndex), Color.White)

			Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), Me.copyKamokuNameColor)

			'補助科目コードセルの設定
			''<!-- start V_02_06 REGIONS -->
			''補助コード
			Me.shtKamokuList(3, rowIndex).Text = String.Empty
			Me.shtKamokuList(4, rowIndex).Text = String.Empty

			Me.shtKamokuList(3, rowIndex).Enabled = False
			Me.shtKamokuList(4, rowIndex).Enabled = False

               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), System.Drawing.SystemColors.Control)

               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), Me.copyHojoNameColor)

			''<!-- end V_02_06 REGIONS -->

			'残高・因数区分
			Me.shtKamokuList(5, rowIndex).Enabled = True

			Me.shtKamokuList(6, rowIndex).Editor = Me.copyInyoComboBox
			Me.shtKamokuList(6, rowIndex).Enabled = True

               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(6, rowIndex), Color.White)

			'主科目コードセルのプロパティ変更
               zaimuChoseiCodeCellTextEditor = DirectCast(Me.shtKamokuList(1, rowIndex).Editor, TextEditor)
               ''<!-- start V_03 MODIFY -->
               zaimuChoseiCodeCellTextEditor.LengthAsByte = True
               ' Only the code cell's limit is set for gokei rows, so the column 3 editor keeps
               ' whatever limit it had before.
               zaimuChoseiCodeCellTextEditor.MaxLength = 4
               Me.shtKamokuList(1, rowIndex).Editor = zaimuChoseiCodeCellTextEditor

		ElseIf Me.shtKamokuList(0, rowIndex).Text.Equals(Me.choseiKamokuMark) Then

               '主科目コード
               Me.shtKamokuList(1, rowIndex).Enabled = True

               ''主科目名称
               Me.shtKamokuList(2, rowIndex).Enabled = True

               ' Chosei rows enable both code pairs but disable the inyo column, clearing its text
               ' and editor so no inyo value remains.
               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(1, rowIndex), Color.White)

               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(2, rowIndex), Me.copyKamokuNameColor)


               ''補助科目コード
               Me.shtKamokuList(3, rowIndex).Enabled = True
               Me.shtKamokuList(4, rowIndex).Enabled = True


               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(3, rowIndex), Color.White)

               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(4, rowIndex), Me.copyHojoNameColor)


               '残高・因数区分
               Me.shtKamokuList(5, rowIndex).Enabled = True
               '2010/09/24 add start ---------------------------------------
               Me.shtKamokuList(6, rowIndex).Editor = Me.copyInyoComboBoxClear
               Me.shtKamokuList(6, rowIndex).Text = ""

               Me.shtKamokuList(6, rowIndex).Enabled = False
               Me.shtKamokuList.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.Position(6, rowIndex), SystemColors.Control)
               '2010/09/24 add end -----------------------------------------

               ''<!-- start V_03 MODIFY -->
               zaimuChoseiCodeCellTextEditor.LengthAsByte = True
               ' This reuses the editor read at the top of the method, giving chosei codes a limit
               ' of 2 bytes and their chosei detail codes a limit of 4.
               zaimuChoseiCodeCellTextEditor.MaxLength = 2
               Me.shtKamokuList(1, rowIndex).Editor = zaimuChoseiCodeCellTextEditor

               ''補助コードセルのプロパティ変更
               hojoKamokuCodeCellTextEditor = DirectCast(Me.shtKamokuList(3, rowIndex).Editor, TextEditor)
               hojoKamokuCodeCellTextEditor.LengthAsByte = True
               hojoKamokuCodeCellTextEditor.MaxLength = 4
               Me.shtKamokuList(3, rowIndex).Editor = hojoKamokuCodeCellTextEditor
               ''<!-- end V_03 MODIFY -->

		End If
	End Sub


	''<!-- start V_02_06 ADD -->
	''' <summary>
	''' 補助コード検索（勘定科目全部）
	''' </summary>
	''' <param name="kamokuCode"></param>
	''' <param name="rowIndex"></param>
	''' <returns>重複有り：True,重複無し：False</returns>
	''' <remarks></remarks>
	Private Function CheckAllHojoKamoku(ByVal kamokuCode As String, ByVal rowIndex As Integer, ByVal zenHojoFlg As Boolean) As Boolean
		' Returns True when another row has the same column 1 code and its column 3 equals "***"
		' exactly when zenHojoFlg is True; the kind mark in column 0 is not compared.
		Dim overlapFlg As Boolean = False
		Dim rowCount As Integer
		For rowCount = 0 To Me.shtKamokuList.MaxRows - 1
			If rowIndex <> rowCount Then
				If Me.shtKamokuList(1, rowCount).Text.Equals(kamokuCode) AndAlso Me.shtKamokuList(3, rowCount).Text.Equals("***") = zenHojoFlg Then
					overlapFlg = True
                       Exit For
                   End If
               End If
           Next
           Return overlapFlg
       End Function
       ''<!-- end V_02_06 ADD -->


       ''' <summary>
       ''' 重複チェック
       ''' </summary>
       ''' <param name="kamokuKbn"></param>
       ''' <param name="zaimuChoseiCodeColumn"></param>
       ''' <param name="hojoChoseiCodeColumn"></param>
       ''' <param name="rowIndex"></param>
       ''' <returns></returns>
       ''' <remarks> 登録時に重複データが存在するとき true を返す</remarks>
       Private Function CheckOverlap( _
       ByVal kamokuKbn As String _
       , ByVal zaimuChoseiCodeColumn As String _
       , ByVal hojoChoseiCodeColumn As String _
       , ByVal rowIndex As Integer _
       ) As Boolean

           ' Returns True when the row's code, together with its hojo or chosei code, would repeat
           ' or exhaust the codes already used by other rows of the same kind.
           Dim overlapFlg As Boolean = False

           ''比較するためもの変数 
           Dim code As String = String.Empty
           Dim rowCount As Integer


           Dim kanjoChoseiCode As String = String.Empty
           ''<!-- start V_05 ADD -->
           ''勘定科目のコードを数値として揃える
           If kamokuKbn.Equals(Me.kanjoKamokuMark) Then
               ' Kanjo codes go through NullReplace.NInt before the comparison, and the loop
               ' converts each other row the same way, so both sides are compared in one form.
               kanjoChoseiCode = NullReplace.NInt(zaimuChoseiCodeColumn.Trim())
           Else
               kanjoChoseiCode = zaimuChoseiCodeColumn  ' 合計科目、調整科目の場合
           End If
           ''<!-- end V_05 ADD -->
           Dim hojoList As ArrayList = New ArrayList  '同じコードを持つ科目の科目コードを格納すると同じコードを持つへのインデックス
           ' hojoList collects the distinct trimmed column 3 values of every other row with the
           ' same kind and code.
           Dim selectHojoCode As String = String.Empty  '同じコードの科目の科目コートコード1つ1つ

           '対象のコードを持つ科目を検索(重複科目があるか)
           For rowCount = 0 To Me.shtKamokuList.MaxRows - 1
               ' The row being checked is skipped, so it never counts as a duplicate of itself.
               If rowIndex <> rowCount Then
                   If Me.shtKamokuList(0, rowCount).Text.Equals(kamokuKbn) Then


                       If kamokuKbn.Equals(Me.kanjoKamokuMark) Then
                           '勘定科目のとき
                           code = NullReplace.NInt(Me.shtKamokuList(1, rowCount).Text.Trim)
                       Else
                           '合計科目、調整科目のとき
                           code = Me.shtKamokuList(1, rowCount).Text
                       End If
                       If code.Equals(kanjoChoseiCode) Then
                           ''補助科目コードの取得
                           selectHojoCode = Me.shtKamokuList(3, rowCount).Text.Trim
                           ''補助科目コードが存在する場合
                           If hojoList.IndexOf(selectHojoCode) = -1 Then
                               ''リストに存在しないとき
                               hojoList.Add(selectHojoCode)
                           End If
                       End If
                   End If
               End If
           Next

           ''勘定科目は「***」が登録されている可能性もある
           Select Case kamokuKbn
               Case Me.kanjoKamokuMark
                   ' CInt on the normalised code gives the guide's internal ID, which then decides
                   ' whether this kamoku uses hojo at all.
                   Dim kamokuNaibuID As Integer = Me.guiKamokuGuide.GetKamokuNaibuID(CInt(kanjoChoseiCode))
                   Dim isExistHojoKamoku As Boolean = Me.guiKamokuGuide.GetHojoUseKbn(kamokuNaibuID)

                   If Not isExistHojoKamoku Then

                       '補助コードが存在しない勘定科目の場合比較対象が存在する場合チェックOK
                       If hojoList.Count > 0 Then
                           overlapFlg = True
                       End If

                   Else

                       ' "***" in another row already covers every hojo of this kamoku, so any
                       ' further row with the same code is a duplicate.
                       If (hojoList.IndexOf("***") <> -1) Then
                           '存在するとき
                           overlapFlg = True

                       Else

                           Dim condition As String = String.Format("KamokuNaibuID={0}", kamokuNaibuID)
                           Dim bedSelectedCount As Integer
                           ' Counts the hojo master rows belonging to this kamoku, to compare with
                           ' how many distinct hojo codes other rows already use.
                           Dim KamokuNaibuIDByHojoKamoku As DataRow() = Me.guiHojoGuide.GuideData.M_ZaiHojoKamoku.Select(condition)

                           ' For example, with 3 hojo in the master and other rows using 001 and
                           ' 002, the counts 3 and 2 differ, so the current row's own hojo
                           ' decides: 002 is a duplicate and 003 is not. If the other rows used
                           ' all 3, it would be a duplicate at once.
                           bedSelectedCount = KamokuNaibuIDByHojoKamoku.Length

                           '勘定科目に紐づく補助科目数 = 重複している補助科目数の時エラー
                           If bedSelectedCount = hojoList.Count Then

                               overlapFlg = True

                           Else

                               ' A blank hojo on a kanjo row leaves the function early and returns
                               ' False, since it cannot be compared yet.
                               If hojoChoseiCodeColumn.Equals(String.Empty) AndAlso kamokuKbn.Equals(Me.kanjoKamokuMark) Then Exit Function

                               ' The current row is a duplicate when its trimmed hojo code already
                               ' appears in another row.
                               If (hojoList.IndexOf(hojoChoseiCodeColumn.Trim) <> -1) Then
                                   '存在する時
                                   overlapFlg = True
                               End If

                           End If

                       End If

                   End If

               ' Gokei kamoku have no sub-code, so any other row with the same code is a
               ' duplicate.
               Case Me.gokeiKamokuMark
                   '合計科目は比較対象が存在する場合チェックOK
                   If hojoList.Count > 0 Then
                       overlapFlg = True
                   End If

               Case Me.choseiKamokuMark
                   ' Chosei rows follow the same rule as kanjo rows with hojo: a duplicate when
                   ' the other rows already use as many distinct codes as the master holds for
                   ' this ChoseiInputKbn, or when this row's code is already among them.
                   If hojoList.Count > 0 Then
                       '調整科目の場合補助が「***」の場合もある
                       ''検索用の文字列の生成   
                       Dim condition As String = String.Format("ChoseiInputKbn={0}", kanjoChoseiCode)
                       'rowIndex行に紐づく調整科目の調整区分の数を格納する変数
                       Dim bedSelectedCount As Integer
                       'rowIndex行に紐づく調整科目を検索、数をbedSelectedCountに入れる
                       Dim choseiKamokuMeisaiByZaimuChoseiCode As DataRow() = _
                       Me.guiChoseiKamokuGuide.GuideData.M_ZaiCFChoseiKamoku.Select(condition)
                       ' The count comes from the chosei kamoku guide data filtered by the row's
                       ' code used as ChoseiInputKbn.
                       bedSelectedCount = choseiKamokuMeisaiByZaimuChoseiCode.Length

                       '調整科目の数 = 重複している調整コードの数の時エラー
                       If bedSelectedCount = hojoList.Count Then
                           overlapFlg = True
                       Else
                           '存在する時
                           If (hojoList.IndexOf(hojoChoseiCodeColumn.Trim) <> -1) Then
                               overlapFlg = True
                           End If
                       End If
                   End If

           End Select

           ' Stays False whenever no rule above matched, including for a kind mark that none of
           ' the cases handles.
           Return overlapFlg

       End Function


   End Class
