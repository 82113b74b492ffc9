' Backs a tree-plus-grid input form: the node selected in treBase decides which rows of
' cfKamokuInyoSetteiInfoData are shown in shtKamokuList and which controls and F6–F8 function keys
' are usable. SetGridData filters and sorts the table's DefaultView by the selected node key,
' writes each row into sheet columns 0 to 7, and then swaps in the shared copy* editors. The
' selected node key is also the filter in NewLineSettei, which appends a data row with the next
' serial number. The three Set...Function methods are alternative function-key layouts for a child
' node, a grid selection, or nothing selected. InsertOfNode places a new node beside the selected
' one, and OpenGuide/kamokuListLeaveCell open and close the lookup guides that fill sheet cells.
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.[Global]
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.Com
Imports Jalnorex.Ixvorio.Framework.Data.Util
Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors
Imports GrapeCity.Win.Input.Editors.DateTime
Imports System.Data.SqlClient


Partial Public Class frmZaiCfKamokuInput
       Inherits frmZaiFwTreeFormBase


#Region "定数"
#End Region

#Region "メンバ変数"
       'ガイドを立ち上げる

       'コピー格納

#End Region

#Region "SETコントロールの使用可不能設定"
       ''' <summary>
       ''' Any MidashiMeisaiKbn outside "0" to "4" matches no case and leaves all three controls as
       ''' they were. Only "0" and "3" enable the grid, and only "0" and "1" can enable the two
       ''' combos.
       ''' </summary>
       Private Sub SetControlEnabled(ByVal MidashiMeisaiKbn As String)
           Select Case MidashiMeisaiKbn
               Case "0"
                   '勘定科目
                   Me.cboMidashiMeisaiKbn.Enabled = True
                   Me.cboShukeisakiCfKamoku.Enabled = True
                   Me.shtKamokuList.Enabled = True
               Case "1"
                   '見出し
                   '選択しているノードのキーから親ノードが子ノード有りの場合以下改造
                   If GetParentUmu(Me.treBase.SelectedNodes(0).Key) = True Then
                       ' For "1", the combos are locked when GetParentUmu reports true for the
                       ' selected node's key. The grid is disabled in both branches.
                       Me.cboMidashiMeisaiKbn.Enabled = False
                       Me.cboShukeisakiCfKamoku.Enabled = False
                   Else
                       Me.cboMidashiMeisaiKbn.Enabled = True
                       Me.cboShukeisakiCfKamoku.Enabled = True
                   End If
                   Me.shtKamokuList.Enabled = False
               Case "2"
                   Me.cboMidashiMeisaiKbn.Enabled = False
                   Me.cboShukeisakiCfKamoku.Enabled = False
                   Me.shtKamokuList.Enabled = False
               Case "3"
                   '調整項目
                   Me.cboMidashiMeisaiKbn.Enabled = False
                   Me.cboShukeisakiCfKamoku.Enabled = False
                   Me.shtKamokuList.Enabled = True
               Case "4"
                   '合計項目
                   Me.cboMidashiMeisaiKbn.Enabled = False
                   Me.cboShukeisakiCfKamoku.Enabled = False
                   Me.shtKamokuList.Enabled = False
           End Select
       End Sub
#End Region

#Region "グリッドにデータを表示"
       ''' <summary>
       ''' Writes the rows of C_ZaiCfKamokuInyoSetteiInfo that belong to the selected node into the
       ''' sheet. Column 0 is the kind mark, 1 and 2 are the first code and name, 3 and 4 the second
       ''' code and name, 5 is plus/minus, 6 the Inyo kind and 7 the serial number.
       ''' </summary>
       Private Sub SetGridData()

           With cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo
               Dim cfKamokuInyoSetteiInfoRow As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow

               ' The key is concatenated straight into the filter expression, so it must be a
               ' numeric string. The filter stays on the shared DefaultView after this method
               ' returns.
               .DefaultView.RowFilter = "CFKamokuNaibuID = " + Me.treBase.SelectedNodes(0).Key

               ' Called with True here and with False after the loop, so whatever it switches is
               ' in effect only while the rows are read into the sheet.
               SetZeroFomatGokeiCode(True)

               ' Sorting before sizing makes view row i map to sheet row i. The kinds sort as
               ' strings, so "1" rows come before "2" and "3".
               .DefaultView.Sort = "ShikibetsuKamokuKbn ASC, KamokuCode1 ASC, KamokuCode2 ASC"
               ' An empty view gives a sheet with zero rows, which the branch below handles.
               shtKamokuList.MaxRows = .DefaultView.Count

               ' With no rows, the selected key is looked up in M_ZaiCFKamoku and only the first
               ' matching row's MidashiMeisaiKbn is checked.
               If shtKamokuList.MaxRows = 0 Then
                   '配列にBindingSourceの情報をセットする
                   Dim rows() As ZaiCFKamokuData.M_ZaiCFKamokuRow
                   rows = DirectCast(Me.cfKamokuData.M_ZaiCFKamoku.Select("CFKamokuNaibuID = " + Me.treBase.SelectedNodes(0).Key), _
                                       ZaiCFKamokuData.M_ZaiCFKamokuRow())
                   ' Only kinds "0" and "3" get a starting row through AddKamokuList. Other kinds
                   ' keep an empty sheet.
                   If rows(0).MidashiMeisaiKbn.Equals("0") Then
                       '勘定科目を選択している場合
                       shtKamokuList.Controller.InitCell()
                       AddKamokuList()

                   ElseIf rows(0).MidashiMeisaiKbn.Equals("3") Then
                       '調整証明を選択している場合
                       shtKamokuList.Controller.InitCell()
                       AddKamokuList()
                   End If
               End If

               ' For each row, byte-based length limits are set on the column 1 and column 3
               ' editors by kind. Kind "1" allows 4 and 3 bytes, kind "2" allows 4 bytes for
               ' column 1 only, and kind "3" allows 2 and 4 bytes.
               For i As Integer = 0 To .DefaultView.Count - 1
                   cfKamokuInyoSetteiInfoRow = DirectCast(.DefaultView(i).Row, CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow)

                   '科目、構成内訳科目の入力タイプ用変数
                   Dim kamokuCodeEditor As TextEditor = Nothing
                   kamokuCodeEditor = DirectCast(shtKamokuList(1, i).Editor, TextEditor)

                   Dim hojoCodeEditor As TextEditor = Nothing
                   hojoCodeEditor = DirectCast(shtKamokuList(3, i).Editor, TextEditor)

                   Select Case cfKamokuInyoSetteiInfoRow.ShikibetsuKamokuKbn
                       Case "1"
                           '勘定科目マーク
                           shtKamokuList(0, i).Text = Me.kanjoKamokuMark
                           kamokuCodeEditor = DirectCast(shtKamokuList(1, i).Editor, TextEditor)
                           kamokuCodeEditor.LengthAsByte = True
                           kamokuCodeEditor.MaxLength = 4
                           shtKamokuList(1, i).Editor = kamokuCodeEditor

                           hojoCodeEditor = DirectCast(shtKamokuList(3, i).Editor, TextEditor)
                           hojoCodeEditor.LengthAsByte = True
                           hojoCodeEditor.MaxLength = 3
                           shtKamokuList(3, i).Editor = hojoCodeEditor
                       Case "2"
                           '合計カテゴリマーク
                           shtKamokuList(0, i).Text = Me.gokeiKamokuMark

                           kamokuCodeEditor = DirectCast(shtKamokuList(1, i).Editor, TextEditor)
                           kamokuCodeEditor.LengthAsByte = True
                           kamokuCodeEditor.MaxLength = 4
                           shtKamokuList(1, i).Editor = kamokuCodeEditor
                       Case "3"
                           '調整カテゴリマーク
                           shtKamokuList(0, i).Text = Me.choseiKamokuMark
                           kamokuCodeEditor.LengthAsByte = True
                           kamokuCodeEditor.MaxLength = 2
                           shtKamokuList(1, i).Editor = kamokuCodeEditor

                           hojoCodeEditor = DirectCast(shtKamokuList(3, i).Editor, TextEditor)
                           hojoCodeEditor.LengthAsByte = True
                           hojoCodeEditor.MaxLength = 4
                           shtKamokuList(3, i).Editor = hojoCodeEditor
                       Case Else
                   End Select

                   '１科目コード
                   shtKamokuList(1, i).Text = ClearZeroFomatGokeiCode(cfKamokuInyoSetteiInfoRow.KamokuCode1, cfKamokuInyoSetteiInfoRow.ShikibetsuKamokuKbn)
                   '１科目名称
                   shtKamokuList(2, i).Text = cfKamokuInyoSetteiInfoRow.KamokuName1

                   '補助科目指定「全補助科目（***）の場合、セルに直接表示
                   If cfKamokuInyoSetteiInfoRow.HojoShiyoKbn = True And cfKamokuInyoSetteiInfoRow.NHojoKamokuNaibuID Is Nothing Then
                       '２科目コード
                       shtKamokuList(3, i).Text = "***"
                       '２科目名称
                       shtKamokuList(4, i).Text = "全補助指定"
                   Else
                       '２科目コード
                       shtKamokuList(3, i).Text = cfKamokuInyoSetteiInfoRow.KamokuCode2
                       '２科目名称
                       shtKamokuList(4, i).Text = cfKamokuInyoSetteiInfoRow.KamokuName2

                   End If

                   '加減算
                   '範囲制限併設

                   If cfKamokuInyoSetteiInfoRow.KagenKbn.Equals("0") Then
                       shtKamokuList(5, i).Text = Me.kagenPlus
                   ElseIf cfKamokuInyoSetteiInfoRow.KagenKbn.Equals("1") Then
                       shtKamokuList(5, i).Text = Me.kagenMinus
                   End If

                   '仮付加区分
                   Select Case cfKamokuInyoSetteiInfoRow.InyoKbn
                       Case "0"
                           shtKamokuList(6, i).Editor = copyInyoComboBox
                           shtKamokuList(6, i).Text = Me.inyoKbnZoGenSagaku
                       Case "1"
                           shtKamokuList(6, i).Editor = copyInyoComboBox
                           shtKamokuList(6, i).Text = Me.inyoKbnKarikataHassei
                       Case "2"
                           shtKamokuList(6, i).Editor = copyInyoComboBox
                           shtKamokuList(6, i).Text = Me.inyoKbnKashikataHasse
                       Case "3"
                           shtKamokuList(6, i).Editor = copyInyoComboBox
                           shtKamokuList(6, i).Text = Me.inyoKbnKishuZan
                       Case "4"
                           shtKamokuList(6, i).Editor = copyInyoComboBox
                           shtKamokuList(6, i).Text = Me.inyoKbnKimathuZan
                       Case Else
                           If cfKamokuInyoSetteiInfoRow.ShikibetsuKamokuKbn.Equals("1") OrElse cfKamokuInyoSetteiInfoRow.ShikibetsuKamokuKbn.Equals("2") Then
                               shtKamokuList(6, i).Editor = copyInyoComboBox
                               shtKamokuList(6, i).Text = Me.inyoKbnZoGenSagaku
                           Else
                               shtKamokuList(6, i).Editor = copyInyoComboBoxClear
                           End If
                   End Select

                   ' NStr writes the serial number as text, so each sheet row carries the Renban
                   ' of the data row it came from.
                   shtKamokuList(7, i).Text = NStr(cfKamokuInyoSetteiInfoRow.Renban)

                   '識別
                   shtKamokuList(0, i).Editor = copyShikibetuComboBox
                   '１科目コード
                   shtKamokuList(1, i).Editor = copyKamokuCodeEditor
                   '１科目名称
                   shtKamokuList(2, i).Editor = copyKamokuNameEditor
                   '２科目コード
                   shtKamokuList(3, i).Editor = copyHojoCodeEditor
                   '２科目名称
                   shtKamokuList(4, i).Editor = copyHojoNameEditor
                   '加減算
                   shtKamokuList(5, i).Editor = copyKagenComboBox
                   '仮付加区分
                   If cfKamokuInyoSetteiInfoRow.ShikibetsuKamokuKbn.Equals("3") Then
                       shtKamokuList(6, i).Editor = copyInyoComboBoxClear
                       cfKamokuInyoSetteiInfoRow.NInyoKbn = DBNull.Value

                       shtKamokuList(6, i).Editor = copyInyoComboBoxClear
                       shtKamokuList(6, i).Text = String.Empty
                   Else
                       shtKamokuList(6, i).Editor = copyInyoComboBox
                   End If

                   '１科目名称色
                   shtKamokuList(2, i).BackColor = copyKamokuNameColor
                   '２科目名称色
                   shtKamokuList(4, i).BackColor = copyHojoNameColor

                   '行高さ
                   shtKamokuList.Rows.SetAllRowsHeight(copyRowHeight)

               Next
           End With

           SetZeroFomatGokeiCode(False)

           ' After all rows are written, SetSheetSetting re-applies per-row settings through
           ' SetRow on every row, and then the row-move key action is set.
           shtKamokuList.Controller.InitCell()
           'ソースコードを追加
           '64オーバーの問題
           SetSheetSetting()
           'キーアクション(列移動10    行移動16)
           shtKamokuList.KeyAction(KeyAction.RowMove)

       End Sub

#End Region


#Region "SETノードセレクト　子ノード処理"
       ''' <summary>
       ''' Child-node layout: F6 is off and F7 inserts an item. F8 delete is offered only when
       ''' GetParentUmu is false for the selected key, matching the combo locking in
       ''' SetControlEnabled case "1".
       ''' </summary>
       Private Sub SetChildNodeSelectFunction()
           Me.uclBaseFunction.F6KeyText = String.Empty
           Me.uclBaseFunction.F6Enabled = False

           Me.uclBaseFunction.F7KeyText = ItemInsert
           Me.uclBaseFunction.F7Enabled = True

           '上の列のノードを取得し、それの子ノードの有無を確認する
           If GetParentUmu(Me.treBase.SelectedNodes(0).Key) = True Then
               '子ノードを持っているなに子ノードを選択している場合
               Me.uclBaseFunction.F8KeyText = String.Empty
               Me.uclBaseFunction.F8Enabled = False
           Else
               '上記に該当せずな場合
               Me.uclBaseFunction.F8KeyText = ItemDelete
               Me.uclBaseFunction.F8Enabled = True
           End If
       End Sub


#End Region

#Region "SETグリッドセレクト"
       ''' <summary>
       ''' Grid layout: row add, insert and delete on F6, F7 and F8, all enabled together.
       ''' </summary>
       Private Sub SetGridSelectFunction()
           Me.uclBaseFunction.F6KeyText = RowAdd
           Me.uclBaseFunction.F7KeyText = RowInsert
           Me.uclBaseFunction.F8KeyText = RowDelete

           Me.uclBaseFunction.F6Enabled = True
           Me.uclBaseFunction.F7Enabled = True
           Me.uclBaseFunction.F8Enabled = True
       End Sub
#End Region

#Region "SET全て未選択"
       ''' <summary>
       ''' Clears the text and disables all three keys when neither a node nor the grid is selected.
       ''' </summary>
       Private Sub SetEnableFalseFunction()
           Me.uclBaseFunction.F6KeyText = String.Empty
           Me.uclBaseFunction.F7KeyText = String.Empty
           Me.uclBaseFunction.F8KeyText = String.Empty

           Me.uclBaseFunction.F6Enabled = False
           Me.uclBaseFunction.F7Enabled = False
           Me.uclBaseFunction.F8Enabled = False

       End Sub
#End Region


#Region "メニューバーの改行"
       ''' <summary>メニューバーの改行設定</summary>
       ''' <returns>CF勘定科目内訳科目行連番</returns>
       ''' <remarks>
       ''' 使用可能な多階層取引先の行入力用
       ''' </remarks>
       Private Function NewLineSettei() As Integer
           '現在のシートの行数をカウント
           Dim SheetCount As Integer = Me.shtKamokuList.Rows.Count
           ' MaxRows is set to the sheet's current row count before the new data row is built. The
           ' function itself adds nothing to the sheet.
           Me.shtKamokuList.MaxRows = SheetCount

           Dim cfKamokuInyoSetteiInfoRow As CZaiCfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfoRow
           Dim selectKey As String = Me.treBase.SelectedNodes(0).Key
           Dim renbanMax As Integer = 0
           Dim dataMax As Integer
           Dim initMax As Integer
           '子ノードの配列に何か値が格納されている
           'まずはキーがひっかかった時のMaxをとる
           dataMax = Me.GetMaxID(Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo, "Renban", "CFKamokuNaibuID = " + selectKey)
           initMax = Me.GetMaxID(Me.cfKamokuInyoSetteiInfoMaxRenbanData.M_ZaiCFKamokuInyoSettei, "Renban", "CFKamokuNaibuID = " + selectKey)
           ' The larger of the two maximums is used, so the new number is above every number in
           ' either table. For example, a working max of 5 and a stored max of 7 give a new Renban
           ' of 8.
           If dataMax > initMax Then
               renbanMax = dataMax
           Else
               renbanMax = initMax
           End If

           ' The new row defaults to kind "1", plus (from "0") and the ZoGenSagaku Inyo kind, with
           ' its codes, names and sub-account fields null.
           cfKamokuInyoSetteiInfoRow = Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.NewC_ZaiCfKamokuInyoSetteiInfoRow

           cfKamokuInyoSetteiInfoRow.CFKamokuNaibuID = CInt(selectKey)

           cfKamokuInyoSetteiInfoRow.Renban = renbanMax + 1
           '識別コード
           cfKamokuInyoSetteiInfoRow.ShikibetsuKamokuKbn = "1"
           'NUll設定
           cfKamokuInyoSetteiInfoRow.NChoseiInputKbn = DBNull.Value
           cfKamokuInyoSetteiInfoRow.NShikibetsuKamokuNaibuID = DBNull.Value
           'kamokuCodeだけNull処理
           cfKamokuInyoSetteiInfoRow.NHojoKamokuNaibuID = DBNull.Value
           '加減算区分
           cfKamokuInyoSetteiInfoRow.KagenKbn = ConvertKagenToKagenKbn("0")
           '仮付加区分
           cfKamokuInyoSetteiInfoRow.InyoKbn = ConvertInyoKbnNameToInyoKbn(Me.inyoKbnZoGenSagaku)

           cfKamokuInyoSetteiInfoRow.NKamokuCode1 = DBNull.Value
           cfKamokuInyoSetteiInfoRow.NKamokuName1 = DBNull.Value
           cfKamokuInyoSetteiInfoRow.NHojoShiyoKbn = DBNull.Value
           cfKamokuInyoSetteiInfoRow.NKamokuCode2 = DBNull.Value
           cfKamokuInyoSetteiInfoRow.NKamokuName2 = DBNull.Value

           ' The row is added to the table, and the same serial number written to it is returned
           ' to the caller.
           Me.cfKamokuInyoSetteiInfoData.C_ZaiCfKamokuInyoSetteiInfo.AddC_ZaiCfKamokuInyoSetteiInfoRow(cfKamokuInyoSetteiInfoRow)

           Return renbanMax + 1
       End Function
#End Region

#Region "シートのセル設定"
       ''' <summary>
       ''' Runs SetRow for sheet rows 0 to Count-1. An empty sheet makes no calls.
       ''' </summary>
       Private Sub SetSheetSetting()
           Dim iMax As Integer = Me.shtKamokuList.Rows.Count
           For i As Integer = 0 To iMax - 1
               SetRow(i)
           Next
       End Sub
#End Region

#Region "ツリー中段挿入処理"
       ''' <summary>オーバーフロー対応　ツリー部中段挿入</summary>
       ''' <param name="addRow"></param>
       ''' <remarks></remarks>
       Private Sub InsertOfNode(ByVal addRow As ZaiCFKamokuData.M_ZaiCFKamokuRow)

           '挿入するノードのデータ
           Dim newNodeData As New DataTable
           ' A one-row DataTable holds the key, text, detail kind and parent key of the new node,
           ' and the insert below reads only from it.
           newNodeData.Columns.Add(NodeKeyColumn)
           newNodeData.Columns.Add(NodeTextColumn)
           newNodeData.Columns.Add(MeisaiKbnColumn)
           newNodeData.Columns.Add(ParentNodeKeyColumn)

           '挿入するノードのデータを設定
           Dim glNewNodeKey As Integer = 0
           Dim glNewNodeText As String = String.Empty
           Dim glNewNodeMeisaiKbn As String = String.Empty
           Dim glNewNodeParentKey As String = String.Empty

           glNewNodeKey = addRow.CFKamokuNaibuID
           ' Node text is the code, four spaces and the name, so code "110" with name X gives "110
           ' X". With no code, eight spaces stand in front of the name.
           If addRow.CFKamokuCode.Equals(String.Empty) Then
               glNewNodeText = "        " & addRow.CFKamokuName
           Else
               glNewNodeText = addRow.CFKamokuCode & "    " & addRow.CFKamokuName
           End If
           glNewNodeMeisaiKbn = String.Empty
           glNewNodeMeisaiKbn = addRow.MidashiMeisaiKbn
           ' The parent key comes from MidashiCFKamokuNaibuID through NStr and is used below to
           ' find the parent node by key.
           glNewNodeParentKey = NStr(addRow.MidashiCFKamokuNaibuID)

           newNodeData.Rows.Add(glNewNodeKey, glNewNodeText, glNewNodeMeisaiKbn, glNewNodeParentKey)

           ' The glNewNode locals are reset once copied; the later steps read only the table row.
           glNewNodeKey = 0
           glNewNodeText = String.Empty
           glNewNodeMeisaiKbn = String.Empty
           glNewNodeParentKey = String.Empty

           '追加しようとしているノードの親ノードが取得する
           Dim parentNodes As Infragistics.Win.UltraWinTree.UltraTreeNode = Me.treBase.GetNodeByKey(CType(newNodeData.Rows(0).Item(ParentNodeKeyColumn), String))

           '指定インデックスの場所に挿入する
           Dim rtnNode As Infragistics.Win.UltraWinTree.UltraTreeNode = parentNodes.Nodes.Insert(Me.treBase.SelectedNodes(0).Index, CType(newNodeData.Rows(0).Item(NodeKeyColumn), String), CType(newNodeData.Rows(0).Item(NodeTextColumn), String))

           ' The node has just been inserted into the parent's child list at the index the
           ' selected node holds in its own list, so it lands before that node when both share the
           ' parent. Kind 0 gets image 0, kind 1 gets image 3, and other kinds get no image. CInt
           ' throws if the kind is not numeric.
           If CInt(newNodeData.Rows(0).Item(MeisaiKbnColumn)) = 0 Then
               rtnNode.LeftImages.Add((imgIconList.Images(0)))
           ElseIf CInt(newNodeData.Rows(0).Item(MeisaiKbnColumn)) = 1 Then
               rtnNode.LeftImages.Add((imgIconList.Images(3)))
           End If
           ' All nodes are expanded after the insert.
           Me.treBase.ExpandAll()

       End Sub
#End Region

#Region "リーブセル"
       ''' <summary>使用勘定科目一覧シート内でセルからフォーカスが抜ける時の処理を行う</summary>
       Private Sub kamokuListLeaveCell()
           ' All five guides are closed whichever cell is left. A failure is shown as a message
           ' box rather than rethrown.
           Try
               Me.guiKamokuGuide.DeleteGuide()
               Me.guiHojoGuide.DeleteGuide()
               Me.guiGokeiGuide.DeleteGuide()
               Me.guiChoseiInputGuide.DeleteGuide()
               Me.guiChoseiKamokuGuide.DeleteGuide()
           Catch ex As Exception
               UIUtil.ShowErrorMessage("使用勘定科目一覧シート内でセルからフォーカスが抜ける時の処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
           End Try
       End Sub
#End Region

#Region "ガイドを開く"
       ''' <summary>ガイドを開く</summary>
       ''' <param name="columnNumber">列座標</param>
       ''' <param name="rowNumber">行座標</param>
       Private Sub OpenGuide(ByVal columnNumber As Integer, ByVal rowNumber As Integer)
           ' The flag is set for every call, including columns and marks for which no guide is
           ' shown.
           Me.isGuideOpen = True

           ' In column 1, the mark in column 0 picks the guide: kanjo rows get the account guide,
           ' gokei rows the total guide and chosei rows the chosei input guide. Rows with any
           ' other mark open nothing.
           If columnNumber = 1 Then
               'ガイドの表示
               If Me.shtKamokuList(0, rowNumber).Text.Equals(Me.kanjoKamokuMark) Then '勘定科目
                   ' For kanjo rows, the IME mode follows FwkInputSetting.KamokuInitIMEMode, and
                   ' the sheet's Ime is kept in furigana. The other two marks disable the IME and
                   ' clear furigana.
                   If FwkInputSetting.Instance.KamokuInitIMEMode = True Then
                       Me.shtKamokuList.ActiveCell.ImeMode = ImeMode.KatakanaHalf
                   Else
                       Me.shtKamokuList.ActiveCell.ImeMode = ImeMode.Off
                   End If
                   Me.furigana = Me.shtKamokuList.Ime

                   Me.guiKamokuGuide.TargetWorkSheetPosition = Me.shtKamokuList.ActivePosition
                   Me.guiKamokuGuide.DisplayGuide()
               ElseIf Me.shtKamokuList(0, rowNumber).Text.Equals(Me.gokeiKamokuMark) Then '勘定科目合計
                   Me.shtKamokuList.ActiveCell.ImeMode = ImeMode.Disable
                   Me.furigana = Nothing
                   Me.guiGokeiGuide.TargetWorkSheetPosition = Me.shtKamokuList.ActivePosition
                   Me.guiGokeiGuide.DisplayGuide()

               ElseIf Me.shtKamokuList(0, rowNumber).Text.Equals(Me.choseiKamokuMark) Then    '勘定科目調整項目
                   Me.shtKamokuList.ActiveCell.ImeMode = ImeMode.Disable
                   Me.furigana = Nothing
                   Me.guiChoseiInputGuide.TargetWorkSheetPosition = Me.shtKamokuList.ActivePosition
                   Me.guiChoseiInputGuide.DisplayGuide()
               End If

           ElseIf columnNumber = 3 Then
               '補助科目設定があるのは勘定科目だけ
               If Me.shtKamokuList(0, rowNumber).Text.Equals(Me.kanjoKamokuMark) Then
                   Me.shtKamokuList.ActiveCell.ImeMode = ImeMode.Disable
                   '検索条件補正
                   Dim naibuId As Integer = guiKamokuGuide.GetKamokuNaibuID(NInt(GetNumericCode(Me.shtKamokuList(1, rowNumber).Text)))
                   guiHojoGuide.KamokuNaibuID = naibuId
                   '表示位置指定
                   Me.guiHojoGuide.TargetWorkSheetPosition = Me.shtKamokuList.ActivePosition
                   Me.guiHojoGuide.DisplayGuide()
               ElseIf Me.shtKamokuList(0, rowNumber).Text.Equals(Me.choseiKamokuMark) Then
                   Me.shtKamokuList.ActiveCell.ImeMode = ImeMode.Disable
                   '検索条件補正
                   Dim inputKbn As String = Me.shtKamokuList(1, rowNumber).Text

                   ' For chosei rows, the raw column 1 text is passed unchanged as ChoseiInputKbn
                   ' before the chosei guide opens.
                   Me.guiChoseiKamokuGuide.ChoseiInputKbn = inputKbn
                   '表示位置指定
                   Me.guiChoseiKamokuGuide.TargetWorkSheetPosition = Me.shtKamokuList.ActivePosition
                   Me.guiChoseiKamokuGuide.DisplayGuide()
               End If
           End If
       End Sub
#End Region

   End Class
