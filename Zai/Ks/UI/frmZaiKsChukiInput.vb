' Edits the notes of a financial statement as a two-level tree of large items and small items.
' Both levels live in two typed data tables taken from the parent input form's result data, and
' control values are written straight back into the rows of the selected node. The node key drives
' everything: Init resolves the large-item row, and SetShokoumokuColon resolves the small-item row
' before the other Set methods lay out the name fields, note editor, range panel, print check box
' and function-key captions. Function keys insert, append, delete or restore items in the tables,
' then ResetNode commits the changes and has the parent rebuild its tree. PageBeforeSelect copies
' edits back and validates before the page is left, unless a deletion or full reset has just set
' the deletion flag. Every change to the note's rich text is normalised by CnvartRtf, which strips
' many formatting groups and forces one font and one font size.
Partial Public Class frmZaiKsChukiInput

#Region "定数宣言"

    ''' <summary>大項目の決算区分</summary>
    Private Const DaiKomoku As String = "D"

    ''' <summary>大項目の初期名</summary>
    Private Const InitDaiKomokuName As String = "新しい大項目"

    ''' <summary>小項目の初期名</summary>
    Private Const InitShoKomokuName As String = "新しい小項目"

    ''' <summary>小項目最大byte数</summary>
    Private Const ShoKomokuMaxByte As Integer = 8000

    ''' <summary>コントロール追加時の位置調整</summary>
    Private Const AddControlLeft As Integer = 366
    ''' <summary>
    ''' Pixel offsets for the range panel created in SetRangai: it sits 366 from the left and 12
    ''' below the bottom edge of the note editor, so an editor with Top 100 and Height 200 puts the
    ''' panel at Top 312.
    ''' </summary>
    Private Const AddControlTop As Integer = 12

    ''' <summary>分類名</summary>
    Private Const Waribikitegata As String = "1"
    ''' <summary>
    ''' These values are compared with a small item's RangaiKbn in SetRangai: 1, 2 and 3 pick range
    ''' layouts 1, 2 and 3, and any other value, including the 0 given to newly inserted items,
    ''' hides the range panel.
    ''' </summary>
    Private Const Toritatefuno As String = "2"
    Private Const Yukeikoteishisan As String = "3"

    ''' <summary>再描画するコントロール名称</summary>
    Private Const FunctionControlName As String = "uclBaseFunction"

    ''' <summary>メッセージ（表示用）</summary>
    Private Const MessageZaiConBackDefaultAll As String = "Zai_Con_BackDefaultAll" ' 設定した会計区分中計算書の注記をすべてデフォルト値に戻します。よろしいですか？
    ''' <summary>
    ''' Message keys passed to UIUtil.ShowMessage; the confirmation keys are tested for a Yes
    ''' result, while the error keys are shown by the validation methods just before they report an
    ''' error.
    ''' </summary>
    Private Const MessageZaiConDelete As String = "Zai_Con_Delete" ' 削除します。よろしいですか？
    Private Const MessageZaiErrInputDaiKoumokuName As String = "Zai_Err_InputDaiKoumokuName" ' 大項目名称を入力してください
    Private Const MessageZaiErrDuplicationDaiKoumokuName As String = "Zai_Err_DuplicationDaiKoumokuName" ' 同じ名前を持つ大項目が存在します
    Private Const MessageZaiErrInputShoKoumokuName As String = "Zai_Err_InputShoKoumokuName" ' 小項目名称を入力してください
    Private Const MessageZaiErrDuplicationShoKoumokuName As String = "Zai_Err_DuplicationShoKoumokuName" ' 同じ名前を持つ小項目が存在します
    Private Const MessageZaiErrCharactersLimitOver As String = "Zai_Err_CharactersLimitOver" ' 全角4000文字を超えています
    Private Const MessageZaiConChukiDelete As String = "Zai_Con_ChukiDelete" ' 設定した会計区分の計算書に対する注記をすべて削除します。よろしいでしょうか？

#End Region

#Region "変数宣言"

    ' ノード背景色（通常）
    Private NormalColor As Color = System.Drawing.SystemColors.Window

    ' ノード背景色（読み取り専用）
    Private ReadOnlyColor As Color = System.Drawing.Color.FromArgb(220, 210, 255)

    ' リッチテキストフォントタグ
    Private Const rtfTagFontSize As String = "\fs22"
#End Region

#Region "フィールド宣言"

    ' フォーム
    Private m_ParentForm As frmZaiKsInput
    ''' <summary>
    ''' Taken from the parent form in Init and passed to every service gateway and message call; its
    ''' JimushoID and Komonsaki.NaibuID decide which rows a full reset removes and recreates.
    ''' </summary>
    Private m_ParentUserContext As Framework.Data.UserContextData

    ''' <summary>
    ''' Key of the selected tree node, read in Init: element 0 is the large-item ID and element 1 is
    ''' either the marker D for a large-item node or the small-item ID. Nearly every method branches
    ''' on element 1 without a null check, so they require Init to have run first.
    ''' </summary>
    Private m_NodeKey() As String

    ' データテーブル
    Private m_ZaiKessanshoChukiDaiDT As Zai.Fw.Data.ZaiKessanshoChukiDaiData
    ''' <summary>
    ''' Both tables come from the parent's result data in Init, are edited in place and are handed
    ''' back by GetData. Their DefaultView is used by many methods that set a RowFilter and clear it
    ''' again, so code added between those steps must leave the filter empty or later lookups see
    ''' only part of the table.
    ''' </summary>
    Private m_ZaiKessanshoChukiShoDT As Zai.Fw.Data.ZaiKessanshoChukiShoData
    ''' <summary>
    ''' Row of the selected large item, or of the parent of the selected small item, found in Init
    ''' by DaiKomokuID; a DaiKomokuID of 0 switches the name input to the combo box throughout.
    ''' </summary>
    Private m_ZaiKessanshoChukiDaiRowData As Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow
    ''' <summary>
    ''' Row of the selected small item, set by SetShokoumokuColon only on a small-item node; on a
    ''' large-item node it keeps whatever row was set earlier, so code must test the node key before
    ''' relying on it.
    ''' </summary>
    Private m_ZaiKessanshoChukiShoRowData As Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow
    ''' <summary>
    ''' Range panel created on first use by SetRangai and then reused; only its layout type and
    ''' amounts change from node to node.
    ''' </summary>
    Private m_RangaiCtl As frmZaiRangaiControl
    ''' <summary>
    ''' Set after a full reset or a deletion so that PageBeforeSelect skips its write-back and
    ''' validation and the editor's LostFocus leaves the function keys alone; Init clears it once a
    ''' node is shown again.
    ''' </summary>
    Private m_NodeDeleteFlg As Boolean = False

#End Region


#Region "foncition key"

    ''' <summary>
    ''' F5：下線ボタン
    ''' </summary>
    ''' <remarks>下線ボタン押下アクション</remarks>
    Private Sub frmZaiKsChukiInput_F5KeyDown() Handles Me.F5KeyDown

        ' Applies a new font built from the editor's base font, not from the selection's current
        ' font, with the underline bit added, so any other font difference in the selection is
        ' replaced by the base font.
        Try
            ' 下線処理
            rtfChukiContent.SelectionFont() = New Font(rtfChukiContent.Font, rtfChukiContent.Font.Style Or FontStyle.Underline)

        Catch ex As Exception
            ' Any failure is reported in an error message box rather than leaving the key handler.
            Framework.UI.UIUtil.ShowErrorMessage("下線ボタン押下時の処理でエラーが発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F6：下線消去ボタン
    ''' </summary>
    ''' <remarks>下線消去ボタン押下アクション</remarks>
    Private Sub frmZaiKsChukiInput_F6KeyDown() Handles Me.F6KeyDown

        ' Clears only the underline bit of the base font style with And Not, so bold or italic set
        ' on the editor's base font survive while the selection again takes the base font.
        Try
            ' 下線処理
            rtfChukiContent.SelectionFont() = New Font(rtfChukiContent.Font, _
                                                           rtfChukiContent.Font.Style And Not FontStyle.Underline)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("下線削除ボタン押下時の処理でエラーが発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F7：項目挿入ボタン
    ''' </summary>
    ''' <remarks>項目挿入ボタン押下アクション</remarks>
    Private Sub frmZaiKsChukiInput_F7KeyDown() Handles Me.F7KeyDown

        ' Inserts a new item just before the selected one. Validation runs first, and any failure
        ' returns without changing the tables.
        Try

            Dim retNodeKey(1) As String

            ' On a large-item node the new large item also gets a first small item; because SF7
            ' removes a large item together with its last small item, a large item is never left
            ' without a child.
            If m_NodeKey(1).Equals(DaiKomoku) Then

                '大項目エラーチェック処理
                If DaiKomokuErrCheck() Then
                    Return
                End If

                ' 大項目の重複チェック
                If DaiKomokuOverlapErrCheck(0) Then
                    Return
                End If

                ' The overlap check above refuses the insert while any large item still has the
                ' default name, since the new row would get that same name. The new item takes the
                ' selected item's DisplayOrder, so it appears before it.
                Dim daiKomokuID As Integer = InsertDaiKomoku(m_ZaiKessanshoChukiDaiRowData.DisplayOrder)
                ' The child is created with DisplayOrder 0 and ShoKomokuID 1, because the new
                ' large item has no small items yet for GetColMaxData to find.
                Dim shoKomokuID As Integer = InsertShoKomoku(0, daiKomokuID)

                ' ノードキー設定
                retNodeKey(0) = daiKomokuID
                ' Both IDs are stored in the String key array by implicit conversion, and
                ' ResetNode passes that key to the parent's SetNode.
                retNodeKey(1) = shoKomokuID

            Else
                '小項目エラーチェック処理
                If ShoKomokuErrCheck() Then
                    Return
                End If

                ' 小項目の重複チェック
                If ShoKomokuOverlapErrCheck(0) Then
                    Return
                End If

                ' m_NodeKey(0) is a String converted implicitly to the Integer parameter. With
                ' orders 1, 2, 3 and the second item selected, the new item gets 2 and the old
                ' ones move to 3 and 4.
                Dim shoKomokuID As Integer = InsertShoKomoku(m_ZaiKessanshoChukiShoRowData.DisplayOrder, m_NodeKey(0))

                ' ノードキー設定
                retNodeKey(0) = m_NodeKey(0)
                retNodeKey(1) = shoKomokuID

            End If

            ' ノード再表示
            ResetNode(retNodeKey)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("項目挿入ボタン押下時の処理でエラーが発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' F8：項目追加ボタン
    ''' </summary>
    ''' <remarks>項目追加ボタン押下アクション</remarks>
    Private Sub frmZaiKsChukiInput_F8KeyDown() Handles Me.F8KeyDown

        ' Appends an item after the last one: a large item goes one past the largest DisplayOrder
        ' in the table, and a small item one past the largest within the selected large item.
        Try

            Dim retNodeKey(1) As String

            If m_NodeKey(1).Equals(DaiKomoku) Then

                '大項目重複チェック処理・大項目エラーチェック処理
                If DaiKomokuOverlapErrCheck(0) OrElse DaiKomokuErrCheck() Then
                    Return
                End If

                ' 最大表示順の取得
                Dim maxOrder As Integer
                ' Unlike F7, the overlap check here runs first, and OrElse skips the name
                ' validation when it already fails, so only one error message is shown.
                Dim sortDaiKomokuDT As DataView = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.DefaultView
                ' GetColMaxData returns Nothing on an empty view, which converts to 0 here, so the
                ' first item gets DisplayOrder 1; with orders 1 to 4 present the new item gets 5.
                maxOrder = GetColMaxData(sortDaiKomokuDT, m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.Columns("DisplayOrder"))

                ' 大項目の追加
                Dim daiKomokuID As Integer = InsertDaiKomoku(maxOrder + 1)

                '小項目の追加
                Dim shoKomokuID As Integer = InsertShoKomoku(0, daiKomokuID)

                ' ノードキー設定
                retNodeKey(0) = daiKomokuID
                retNodeKey(1) = shoKomokuID

            Else

                '小項目重複チェック処理・小項目エラーチェック処理
                If ShoKomokuOverlapErrCheck(0) OrElse ShoKomokuErrCheck() Then
                    Return
                End If

                ' 小項目最大表示順の取得
                Dim maxOrder As Integer
                Dim sortShoKomokuDT As DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView
                ' Restricting the view to the selected large item makes the maximum local to its
                ' children; the filter is cleared right after so later users of the DefaultView
                ' see every row.
                sortShoKomokuDT.RowFilter = "DaiKomokuID = " & CInt(m_NodeKey(0))
                maxOrder = GetColMaxData(sortShoKomokuDT, m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.Columns("DisplayOrder"))
                sortShoKomokuDT.RowFilter = ""

                ' 小項目の追加
                Dim shoKomokuID As Integer = InsertShoKomoku(maxOrder + 1, m_NodeKey(0))

                ' ノードキー設定
                retNodeKey(0) = m_NodeKey(0)
                retNodeKey(1) = shoKomokuID

            End If

            ' ノード再表示
            ResetNode(retNodeKey)

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("項目追加ボタン押下時の処理でエラーが発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' SF5：初期値ボタン
    ''' </summary>
    ''' <remarks>初期値ボタン押下アクション</remarks>
    Private Sub frmZaiKsChukiInput_SF5KeyDown() Handles Me.SF5KeyDown

        ' Restores the selected small item from the template data returned by the business-logic
        ' gateway, after the user confirms in a dialog that shows the template's name and note.
        Try

            Dim logicGw As New ServiceGateway.ZaiKsChukiInputBusinessLogicGW
            Dim baseData As Zai.Fw.Data.ZaiKessanshoChukiShoGenponData = logicGw.GetZaiKessanshoChukiShoGenponData(m_ParentUserContext)

            Dim sortZaiKessanshoChukiShoGenponDT As DataView = baseData.M_ZaiKessanshoChukiShoGenpon.DefaultView
            sortZaiKessanshoChukiShoGenponDT.RowFilter = "DaiKomokuID = " & m_NodeKey(0) & " AND ShoKomokuID = " & m_NodeKey(1)

            ' Exactly one template row must match both IDs; items added by the user have no
            ' template row, so nothing is restored for them, and SetFunctionText only enables SF5
            ' when ItemKbn is 0.
            If sortZaiKessanshoChukiShoGenponDT.Count = 1 Then

                ' Current edits are written to the row before the dialog opens, so they are kept
                ' if the user cancels.
                m_ZaiKessanshoChukiShoRowData.ShoKomokuName = txtShokoumokuColumn.Text
                m_ZaiKessanshoChukiShoRowData.ChukiNaiyo = rtfChukiContent.Rtf
                m_ZaiKessanshoChukiShoRowData.OutputKbn = chkChukiPrint.Checked

                ' Holds the template small-item row whose values are shown in the dialog and
                ' copied on OK.
                Dim checkCopyDaiKomoku As Zai.Fw.Data.ZaiKessanshoChukiShoGenponData.M_ZaiKessanshoChukiShoGenponRow = _
                    CType(sortZaiKessanshoChukiShoGenponDT(0).Row, Zai.Fw.Data.ZaiKessanshoChukiShoGenponData.M_ZaiKessanshoChukiShoGenponRow)

                '初期値により更新された注記データを表示・データに反映
                Using frm As New frmZaiKsShokiKakunin
                    frm.ShokoumokuName = checkCopyDaiKomoku.ShoKomokuName
                    frm.ChukiNaiyo = checkCopyDaiKomoku.ChukiNaiyo
                    ' The dialog is shown modally over the parent input form through the
                    ' framework's form controller.
                    Dim dr As DialogResult = Framework.UI.FormController.Instance.ShowDialog(frm, m_ParentForm)
                    If dr = Windows.Forms.DialogResult.OK Then

                        ' Only these five fields are copied; RangaiKbn, DisplayOrder and the IDs
                        ' keep their current values.
                        m_ZaiKessanshoChukiShoRowData.ItemKbn = checkCopyDaiKomoku.ItemKbn
                        m_ZaiKessanshoChukiShoRowData.ShoKomokuName = checkCopyDaiKomoku.ShoKomokuName
                        m_ZaiKessanshoChukiShoRowData.OutputKbn = checkCopyDaiKomoku.OutputKbn
                        m_ZaiKessanshoChukiShoRowData.OutputKbnControlKbn = checkCopyDaiKomoku.OutputKbnControlKbn
                        m_ZaiKessanshoChukiShoRowData.ChukiNaiyo = checkCopyDaiKomoku.ChukiNaiyo

                    End If
                End Using

            End If

            ' 初期表示メソッド
            SetDaikoumokuColon() ' 大項目名称取得
            ' Same refresh sequence as Init but without reloading the large-item row.
            ' SetShokoumokuColon re-reads the small-item row so restored values reach the
            ' controls, and it must run before SetRangai, SetOutputKbn and SetFunctionText, which
            ' read that row.
            SetShokoumokuColon() ' 小項目名称取得
            SetRangai()
            SetOutputKbn() ' 出力指示取得
            SetFunctionText() ' FucntionControlの表示

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("初期値ボタン押下時の処理でエラーが発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' SF6：全初期化ボタン
    ''' </summary>
    ''' <remarks>全初期化ボタン押下アクション</remarks>
    Private Sub frmZaiKsChukiInput_SF6KeyDown() Handles Me.SF6KeyDown

        ' Returns every note to its template values after confirmation. When the tables hold items
        ' absent from the template, a second question chooses between rebuilding from the
        ' template, which drops those items, and updating only rows that match the template, which
        ' keeps them; with no such items the rebuild is used directly.
        Try

            If Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiConBackDefaultAll) = Windows.Forms.DialogResult.Yes Then

                Dim logicGw As New ServiceGateway.ZaiKsChukiInputBusinessLogicGW

                Dim resetFlg As Boolean = False
                Dim deleteFlg As Boolean = False

                ' GetZaiKessanshoChukiCount is True when any large or small item has no template
                ' row.
                If GetZaiKessanshoChukiCount() = True Then
                    resetFlg = True
                Else
                    deleteFlg = True
                End If

                '処理１を行う場合
                If resetFlg = True Then
                    ' Answering No here leaves deleteFlg False and selects the in-place update
                    ' further down.
                    If Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiConChukiDelete) = System.Windows.Forms.DialogResult.Yes Then
                        deleteFlg = True
                    End If
                End If


                If deleteFlg = True Then

                    '処理２を行う場合
                    Dim baseDaikoumokuData() As Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow
                    ' The name of large item 0 is saved before the rows are removed so the rebuilt
                    ' row keeps it; indexing element 0 throws if no such row exists, and the Catch
                    ' reports it.
                    baseDaikoumokuData = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.Select(String.Format("JimushoID = '{0}' AND NaibuID = {1} AND DaiKomokuID = 0", m_ParentUserContext.JimushoID, m_ParentUserContext.Komonsaki.NaibuID))

                    Dim DaikoumokuName As String = baseDaikoumokuData(0).DaiKomokuName

                    '単体の大項目データを削除
                    Dim deleteDaiKomokuData() As DataRow
                    ' Rows are removed outright rather than marked deleted, so they leave the
                    ' table at once; the filter covers only the current JimushoID and NaibuID.
                    deleteDaiKomokuData = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.Select(String.Format("JimushoID = '{0}' AND NaibuID = {1}", m_ParentUserContext.JimushoID, m_ParentUserContext.Komonsaki.NaibuID))
                    For Each DeleteData As Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow In deleteDaiKomokuData
                        m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.RemoveM_ZaiKessanshoChukiDaiRow(DeleteData)
                    Next

                    '単体の小項目データを削除
                    Dim deleteShoKomokuData() As DataRow
                    deleteShoKomokuData = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.Select(String.Format("JimushoID = '{0}' AND NaibuID = {1}", m_ParentUserContext.JimushoID, m_ParentUserContext.Komonsaki.NaibuID))
                    For Each DeleteData As Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow In deleteShoKomokuData
                        m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.RemoveM_ZaiKessanshoChukiShoRow(DeleteData)
                    Next

                    '単体の大項目データの内容を初期値に戻す
                    Dim daiKomokuInitData As Zai.Fw.Data.ZaiKessanshoChukiDaiGenponData = logicGw.GetZaiKessanshoChukiDaiGenponData(m_ParentUserContext)
                    ' Each template large item becomes a new row under the current JimushoID and
                    ' NaibuID, copying its ID, flags and DisplayOrder.
                    For i As Integer = 0 To daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon.Count - 1

                        Dim daiKomokuData As Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow _
                        = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.NewM_ZaiKessanshoChukiDaiRow
                        With daiKomokuData
                            .JimushoID = m_ParentUserContext.JimushoID
                            .NaibuID = m_ParentUserContext.Komonsaki.NaibuID
                            .DaiKomokuID = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).DaiKomokuID
                            .ItemKbn = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).ItemKbn

                            ' Only large item 0 takes the saved name; every other row takes the
                            ' template name.
                            If daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).DaiKomokuID = 0 Then
                                .DaiKomokuName = DaikoumokuName
                            Else
                                .DaiKomokuName = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).DaiKomokuName
                            End If

                            .DaiKomokuInputKbn = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).DaiKomokuInputKbn
                            .OutputKbn = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).OutputKbn
                            .OutputKbnControlKbn = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).OutputKbnControlKbn
                            .DisplayOrder = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon(i).DisplayOrder
                        End With
                        '追加
                        m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.AddM_ZaiKessanshoChukiDaiRow(daiKomokuData)
                    Next

                    '単体の小項目データの内容を初期値に戻す
                    Dim shoKomokuInitData As Zai.Fw.Data.ZaiKessanshoChukiShoGenponData = logicGw.GetZaiKessanshoChukiShoGenponData(m_ParentUserContext)

                    ' Small items are rebuilt the same way, copying every template field including
                    ' RangaiKbn and the note.
                    For i As Integer = 0 To shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon.Count - 1

                        Dim shoKomokuData As Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow _
                        = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.NewM_ZaiKessanshoChukiShoRow()
                        With shoKomokuData
                            .JimushoID = m_ParentUserContext.JimushoID
                            .NaibuID = m_ParentUserContext.Komonsaki.NaibuID
                            .DaiKomokuID = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).DaiKomokuID
                            .ShoKomokuID = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).ShoKomokuID
                            .ItemKbn = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).ItemKbn
                            .ShoKomokuName = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).ShoKomokuName
                            .OutputKbn = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).OutputKbn
                            .OutputKbnControlKbn = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).OutputKbnControlKbn
                            .ChukiNaiyo = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).ChukiNaiyo
                            .RangaiKbn = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).RangaiKbn
                            .DisplayOrder = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon(i).DisplayOrder
                        End With
                        '追加
                        m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.AddM_ZaiKessanshoChukiShoRow(shoKomokuData)
                    Next

                Else

                    ' In-place path: rows present in both the tables and the template get their
                    ' template values, user-added rows stay untouched, and DisplayOrder is never
                    ' changed.
                    Dim daiKomokuInitData As Zai.Fw.Data.ZaiKessanshoChukiDaiGenponData = logicGw.GetZaiKessanshoChukiDaiGenponData(m_ParentUserContext)

                    ' 大項目のデータを抽出
                    Dim BackDaiKomokuData As Zai.Fw.Data.ZaiKessanshoChukiDaiGenponData.M_ZaiKessanshoChukiDaiGenponRow() _
                        = DirectCast(daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon.Select("DaiKomokuID <> 0"), Zai.Fw.Data.ZaiKessanshoChukiDaiGenponData.M_ZaiKessanshoChukiDaiGenponRow())

                    ' 項目の存在する行を更新
                    Dim sortZaiKessanshoChukiDaiData As DataView = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.DefaultView
                    ' Template rows with DaiKomokuID 0 are excluded by the Select above, so large
                    ' item 0 keeps its current name.
                    For Each backDaiKomoku As Zai.Fw.Data.ZaiKessanshoChukiDaiGenponData.M_ZaiKessanshoChukiDaiGenponRow In BackDaiKomokuData

                        'フィルタを設定
                        sortZaiKessanshoChukiDaiData.RowFilter = String.Format("DaiKomokuID = {0}", backDaiKomoku.DaiKomokuID)

                        ' A row is updated only when exactly one current row has that ID; a
                        ' template item that is no longer in the tables is not recreated here.
                        If sortZaiKessanshoChukiDaiData.Count = 1 Then

                            ' 大項目データの更新
                            Dim updateDaiKomoku As Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow _
                                         = CType(sortZaiKessanshoChukiDaiData(0).Row, Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow)

                            updateDaiKomoku.ItemKbn = backDaiKomoku.ItemKbn
                            updateDaiKomoku.DaiKomokuName = backDaiKomoku.DaiKomokuName
                            updateDaiKomoku.DaiKomokuInputKbn = backDaiKomoku.DaiKomokuInputKbn
                            updateDaiKomoku.OutputKbn = backDaiKomoku.OutputKbn
                            updateDaiKomoku.OutputKbnControlKbn = backDaiKomoku.OutputKbnControlKbn

                        End If

                        ' The filter is cleared on every pass so the DefaultView is unfiltered
                        ' once the loop ends.
                        sortZaiKessanshoChukiDaiData.RowFilter = ""
                    Next

                    Dim shoKomokuInitData As Zai.Fw.Data.ZaiKessanshoChukiShoGenponData = logicGw.GetZaiKessanshoChukiShoGenponData(m_ParentUserContext)
                    Dim sortZaiKessanshoChukiShoData As DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView

                    ' 項目の存在する行を更新
                    For Each shoKomoku As Zai.Fw.Data.ZaiKessanshoChukiShoGenponData.M_ZaiKessanshoChukiShoGenponRow In shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon

                        'フィルタを設定
                        sortZaiKessanshoChukiShoData.RowFilter = String.Format("DaiKomokuID = {0} AND ShoKomokuID = {1}", _
                                                                                    shoKomoku.DaiKomokuID, shoKomoku.ShoKomokuID)

                        ' Small items are matched on both IDs; RangaiKbn and DisplayOrder are not
                        ' touched.
                        If sortZaiKessanshoChukiShoData.Count = 1 Then
                            ' 小項目データの更新
                            Dim updateShoKomoku As Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow _
                                        = CType(sortZaiKessanshoChukiShoData(0).Row, Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow)

                            updateShoKomoku.ItemKbn = shoKomoku.ItemKbn
                            updateShoKomoku.ShoKomokuName = shoKomoku.ShoKomokuName
                            updateShoKomoku.OutputKbn = shoKomoku.OutputKbn
                            updateShoKomoku.OutputKbnControlKbn = shoKomoku.OutputKbnControlKbn
                            updateShoKomoku.ChukiNaiyo = shoKomoku.ChukiNaiyo

                        End If

                        sortZaiKessanshoChukiShoData.RowFilter = ""
                    Next

                End If

                ' Set before the tree is rebuilt so the page change that follows does not copy the
                ' controls, which still show pre-reset values, back over the restored rows.
                m_NodeDeleteFlg = True

                ' ツリーのノードを再表示
                ResetNode(Nothing)

                ' ResetNode(Nothing) commits the changes and rebuilds the tree with no key, and
                ' MoveNext then leaves this page; Init clears the flag the next time this page is
                ' shown.
                MoveNext()

            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("全初期化ボタン押下時の処理でエラーが発生しました", ex)
        End Try

    End Sub

    ''' <summary>
    ''' SF7：項目削除ボタン
    ''' </summary>
    ''' <remarks>項目削除ボタン押下アクション</remarks>
    Private Sub frmZaiKsChukiInput_SF7KeyDown() Handles Me.SF7KeyDown

        ' Deletes the selected item after confirmation; deleting the only small item of a large
        ' item removes the large item too, so no large item is left without a small item.
        Try

            If Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiConDelete) = Windows.Forms.DialogResult.Yes Then
                ' 削除前に現在選択中のスコープにフォーカスを与える
                Dim retNodeKey(1) As String

                m_ParentForm.SetActiveNode(m_NodeKey)

                If m_NodeKey(1).Equals(DaiKomoku) Then
                    ' 大項目ノードの場合
                    DeleteDaiKomoku(m_NodeKey(0))

                Else
                    ' 小項目ノードの場合
                    Dim Count As Integer
                    ' The parent's children are counted through a temporary filter, cleared at
                    ' once for the other users of the view.
                    Dim sortShoKomokuDT As DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView
                    sortShoKomokuDT.RowFilter = "DaiKomokuID = " & CInt(m_NodeKey(0))
                    Count = sortShoKomokuDT.Count
                    sortShoKomokuDT.RowFilter = ""

                    If Count = 1 Then
                        '大項目自体を削除
                        DeleteDaiKomoku(m_NodeKey(0))
                    Else
                        '小項目を削除
                        '削除は大項目のIDと小項目のID
                        DeleteShoKomoku(m_NodeKey(0), m_NodeKey(1))
                    End If

                End If
                ' Set before MovePrevious so PageBeforeSelect does not write the deleted item's
                ' controls back, and the LostFocus handler does not read the deleted row.
                m_NodeDeleteFlg = True

                ' 前のノードに戻る
                MovePrevious()

                ' A key with a single element leads to a rebuild with no key and clears the
                ' parent's active node; otherwise the tree is rebuilt with m_NodeKey.
                retNodeKey = m_ParentForm.GetSelectedNodesKeyName

                If retNodeKey.Length = 1 Then
                    ResetNode(Nothing)
                    m_ParentForm.SetActiveNode(Nothing)
                Else
                    ' ノードの再表示
                    ResetNode(m_NodeKey)
                End If

            End If

        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("項目削除ボタン押下時の処理でエラーが発生しました", ex)
        End Try

    End Sub

#End Region

#Region "TreePageBase2メソッド"

    ''' <summary>
    ''' 画面表示
    ''' </summary>
    Protected Overloads Overrides Sub PageAfterSelect()

        ' Runs when this page becomes the selected page; Init reloads every row reference and
        ' control for the newly selected node.
        Init()

    End Sub

    ''' <summary>
    ''' ページの変更時に呼ばれる処理
    ''' </summary>
    ''' <returns>ページの移動に対して中止する場合True</returns>

    Protected Overloads Overrides Function PageBeforeSelect() As Boolean

        ' Returns True to keep the current page. Control values are copied into the rows before
        ' validation, so even when the move is cancelled the rows already hold the input that
        ' failed.
        Dim hasError As Boolean = False

        '初期値ボタン等によるノード削除後に呼ばれた時は、
        '入力チェックとデータセットを行わない
        If m_NodeDeleteFlg = True Then
            Return hasError
        End If

        ' エラー時にエラーマークがでるコントロールのエラーをクリアする
        txtDaikoumokuColumn.ClearError()
        cboDaikoumokuColumn.ClearError()
        txtShokoumokuColumn.ClearError()

        If m_NodeKey(1).Equals(DaiKomoku) Then

            ' Large item 0 is edited in the combo box and every other large item in the text box,
            ' matching the layout chosen by SetDaikoumokuColon.
            If m_ZaiKessanshoChukiDaiRowData.DaiKomokuID = 0 Then
                m_ZaiKessanshoChukiDaiRowData.DaiKomokuName = cboDaikoumokuColumn.Text
                m_ParentForm.SetNodoText(m_NodeKey, cboDaikoumokuColumn.Text)
            Else
                m_ZaiKessanshoChukiDaiRowData.DaiKomokuName = txtDaikoumokuColumn.Text
                m_ParentForm.SetNodoText(m_NodeKey, txtDaikoumokuColumn.Text)
            End If

            m_ZaiKessanshoChukiDaiRowData.OutputKbn = chkChukiPrint.Checked

            ' 大項目エラーチェック処理
            If DaiKomokuErrCheck() Then

                hasError = True
            End If
        Else
            ' The note is saved as RTF, so formatting such as underlines stays with the row.
            m_ZaiKessanshoChukiShoRowData.ShoKomokuName = txtShokoumokuColumn.Text
            m_ZaiKessanshoChukiShoRowData.ChukiNaiyo = rtfChukiContent.Rtf
            m_ZaiKessanshoChukiShoRowData.OutputKbn = chkChukiPrint.Checked

            ' 小項目エラーチェック処理
            If ShoKomokuErrCheck() Then

                hasError = True
            End If

            ' The tree caption is updated even when validation fails.
            m_ParentForm.SetNodoText(m_NodeKey, txtShokoumokuColumn.Text)
        End If

        Return hasError

    End Function

#End Region

#Region "Private Methods"
    ''' <summary>
    ''' 初期処理
    ''' </summary>

    Private Sub Init()

        ' 親フォームの取得
        m_ParentForm = CType(ParentForm, frmZaiKsInput)
        m_ParentUserContext = m_ParentForm.UserContext

        'データ
        m_ZaiKessanshoChukiDaiDT = m_ParentForm.ResultData.ZaiKessanshoChukiDaiData
        ' The tables are fetched again each time the page is shown; GetData later assigns them
        ' back to the result data.
        m_ZaiKessanshoChukiShoDT = m_ParentForm.ResultData.ZaiKessanshoChukiShoData

        'ツリーのノードキーを保持
        m_NodeKey = m_ParentForm.GetSelectedNodesKeyName()

        '大項目のRowデータを保持
        Dim sortDaiKomokuData As DataView = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.DefaultView
        ' Filtered on the node's large-item ID with row 0 taken; with no match indexing row 0
        ' throws, so the node key must name an existing large item.
        sortDaiKomokuData.RowFilter = "DaiKomokuID = " & m_NodeKey(0)
        m_ZaiKessanshoChukiDaiRowData = CType(sortDaiKomokuData(0).Row, Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow)
        sortDaiKomokuData.RowFilter = ""

        ' Order matters: SetShokoumokuColon loads the small-item row that SetRangai, SetOutputKbn
        ' and SetFunctionText read.
        SetDaikoumokuColon() ' 大項目名称取得
        SetShokoumokuColon() ' 小項目名称取得
        SetRangai() ' 範囲コントロールの表示
        SetOutputKbn() ' 出力指示取得
        SetFunctionText() ' FucntionControlの表示

        ' Cleared last, after all controls are filled, so the suppression set by deletion or reset
        ' ends once the new node is shown.
        m_NodeDeleteFlg = False

    End Sub

    ''' <summary>
    ''' 大項目欄の表示属性を設定
    ''' </summary>
    Private Sub SetDaikoumokuColon()

        ' Chooses the large-item name control: large item 0 uses the combo box, other large items
        ' the text box, read-only with no tab stop when DaiKomokuInputKbn is False, and small-item
        ' nodes show their parent's name in a read-only text box.
        If m_NodeKey(1).Equals(DaiKomoku) Then   '大項目だったら

            If m_ZaiKessanshoChukiDaiRowData.DaiKomokuID = 0 Then

                txtDaikoumokuColumn.Visible = False
                cboDaikoumokuColumn.Visible = True

            Else

                txtDaikoumokuColumn.Visible = True
                cboDaikoumokuColumn.Visible = False


                '入力可能フラグで背景色を変更
                If m_ZaiKessanshoChukiDaiRowData.DaiKomokuInputKbn = False Then
                    SetDaiKomokuReadOnly(True)
                    '入力不能のフラグの場合、フォーカスもっていかない様にする

                    txtDaikoumokuColumn.TabStop = False
                Else
                    SetDaiKomokuReadOnly(False)
                    txtDaikoumokuColumn.TabStop = True
                End If

            End If

        Else '大項目でない場合

            txtDaikoumokuColumn.Visible = True
            cboDaikoumokuColumn.Visible = False
            ' 大項目名･大項目の小項目はテキストのコントロールを非活性
            SetDaiKomokuReadOnly(True)
        End If

        If m_ZaiKessanshoChukiDaiRowData.DaiKomokuID = 0 Then
            cboDaikoumokuColumn.Text = m_ZaiKessanshoChukiDaiRowData.DaiKomokuName
        Else
            txtDaikoumokuColumn.Text = m_ZaiKessanshoChukiDaiRowData.DaiKomokuName
        End If

    End Sub


    ''' <summary>
    ''' 大項目欄の入力可能制御
    ''' </summary>
    ''' <param name="setValue">True:入力不可能、False:入力可能</param>
    ''' <remarks></remarks>
    Private Sub SetDaiKomokuReadOnly(ByVal setValue As Boolean)
        ' True gives the text box the ReadOnlyColor background and makes it read-only, False
        ' restores NormalColor and editing; TabStop is set separately by the caller.
        If setValue = True Then
            txtDaikoumokuColumn.BackColor = ReadOnlyColor
            txtDaikoumokuColumn.ReadOnly = True
        Else
            txtDaikoumokuColumn.BackColor = NormalColor
            txtDaikoumokuColumn.ReadOnly = False
        End If
    End Sub

    ''' <summary>
    ''' 小項目欄の表示属性を設定
    ''' </summary>
    Private Sub SetShokoumokuColon()

        ' On a large-item node the small-item name and note controls are disabled and emptied, and
        ' m_ZaiKessanshoChukiShoRowData is left as it was.
        If m_NodeKey(1).Equals(DaiKomoku) Then

            '大項目の場合はコントロールを使用不能
            txtShokoumokuColumn.Enabled = False

            rtfChukiContent.Enabled = False

            txtShokoumokuColumn.Text = ""
            rtfChukiContent.Text = ""

        Else

            txtShokoumokuColumn.Enabled = True

            rtfChukiContent.Enabled = True

            Dim sortShokomokuData As DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView
            ' Filtered on both IDs with row 0 taken, which throws if the node key names no
            ' existing small item; the filter is cleared straight after.
            sortShokomokuData.RowFilter = "DaiKomokuID = " & m_NodeKey(0) & " AND ShoKomokuID = " & m_NodeKey(1)
            m_ZaiKessanshoChukiShoRowData = CType(sortShokomokuData(0).Row, Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow)
            sortShokomokuData.RowFilter = ""

            txtShokoumokuColumn.Text = m_ZaiKessanshoChukiShoRowData.ShoKomokuName

            ' Focus goes to the small-item name box so typing starts there.
            txtShokoumokuColumn.Select()

            ' Assigning Rtf throws when the stored note is not valid RTF, and the note is then
            ' shown as plain text instead. Either assignment raises TextChanged, so the loaded
            ' note is normalised by CnvartRtf at once.
            Try
                rtfChukiContent.Rtf = m_ZaiKessanshoChukiShoRowData.ChukiNaiyo
            Catch ex As Exception
                rtfChukiContent.Text = m_ZaiKessanshoChukiShoRowData.ChukiNaiyo
            End Try

        End If

    End Sub

    ''' <summary>
    ''' 出力指示の表示属性を設定
    ''' </summary>
    Private Sub SetOutputKbn()
        'ボタンの表示を行う
        If m_NodeKey(1).Equals(DaiKomoku) Then
            ' Visibility comes from OutputKbnControlKbn and the check state from OutputKbn;
            ' setting Checked raises CheckedChanged when the state changes, which writes the same
            ' value back to the row and the tree check mark.
            chkChukiPrint.Visible = m_ZaiKessanshoChukiDaiRowData.OutputKbnControlKbn
            chkChukiPrint.Checked = m_ZaiKessanshoChukiDaiRowData.OutputKbn

        Else
            chkChukiPrint.Visible = m_ZaiKessanshoChukiShoRowData.OutputKbnControlKbn
            chkChukiPrint.Checked = m_ZaiKessanshoChukiShoRowData.OutputKbn
        End If
    End Sub

    ''' <summary>
    ''' 範囲コントロールの表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetRangai()

        ' The panel is created and added to the page only on the first call; Bottom and Left
        ' anchoring keeps its distance from the page's bottom and left edges on resize.
        If m_RangaiCtl Is Nothing Then
            m_RangaiCtl = New frmZaiRangaiControl
            m_RangaiCtl.Left = AddControlLeft
            m_RangaiCtl.Top = rtfChukiContent.Top + rtfChukiContent.Height + AddControlTop
            m_RangaiCtl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.Controls.Add(m_RangaiCtl)
        End If
        m_RangaiCtl.TabStop = False
        '大項目選択中は範囲ボタンを非表示と設定する
        If m_NodeKey(1).Equals(DaiKomoku) Then   '大項目だったら

            '範囲コントロールは非表示
            m_RangaiCtl.RangaiType = 0
            m_RangaiCtl.SetFormat()
        Else
            '範囲区分
            Select Case m_ZaiKessanshoChukiShoRowData.RangaiKbn
                ' RangaiKbn is compared as a string, so only the exact values 1, 2 and 3 select a
                ' layout.
                Case Waribikitegata
                    '範囲種別１（保証債務額と割引手形、裏書譲渡手形）
                    SetHoshoSaimuData()

                Case Toritatefuno
                    '範囲種別２
                    SetTorikomiData()

                Case Yukeikoteishisan
                    '範囲種別３（有形固定資産）
                    SetYukeiKoteiShisan()

                Case Else
                    '範囲コントロールは非表示
                    m_RangaiCtl.RangaiType = 0
                    m_RangaiCtl.SetFormat()

            End Select
        End If
    End Sub

    ''' <summary>
    ''' 範囲区分１での範囲コントロール表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetHoshoSaimuData()

        ' RangaiType is set and SetFormat called before the amounts are filled, so the panel is
        ' laid out for this layout first; each amount is the summed balance of all accounts linked
        ' to one element ID.
        m_RangaiCtl.RangaiType = 1
        m_RangaiCtl.SetFormat()
        m_RangaiCtl.Kingaku1Text = GetAppointZandaka("HoshoSaimu")
        m_RangaiCtl.Kingaku2Text = GetAppointZandaka("WaribikiTegata")
        m_RangaiCtl.Kingaku3Text = GetAppointZandaka("UragakiTegata")

    End Sub

    ''' <summary>
    ''' 範囲区分２での範囲コントロール表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetTorikomiData()

        ' Layout 2 shows two amounts, each a sum of balances for the same month count.
        m_RangaiCtl.RangaiType = 2
        m_RangaiCtl.SetFormat()

        '表示月数の取得
        Dim TsukisuLogic As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        ' The month count is looked up here for the YosoKbn sums; GetAppointZandaka repeats the
        ' same lookup internally for its own calls.
        Dim InputHolderTsuki As Integer = GetInputHolderTsuki()
        Dim rangaiTsukisu As Integer
        Dim TsukiData As Fw.Data.CZaiTsukisuData = TsukisuLogic.GetTsukiInfo(m_ParentUserContext)
        Dim TsukiSortView As DataView = TsukiData.C_ZaiTsukisu.DefaultView
        ' Exactly one month row for the input month and the KessanKi period class gives the month
        ' count; otherwise 0 is used, which also happens when GetInputHolderTsuki returns -1 and
        ' no row has that month.
        TsukiSortView.RowFilter = "Tsuki = " & InputHolderTsuki & " AND KiKbn = " & Fw.Data.ZaiFwConst.KiKbn.KessanKi
        rangaiTsukisu = 0
        If TsukiSortView.Count = 1 Then
            rangaiTsukisu = CType(TsukiSortView(0).Row, Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
        End If

        ' 流動資産
        Dim rangeRyudoShisan As Decimal
        rangeRyudoShisan = 0
        ' Amount 1 adds the balances of RangeRyudoShisan accounts whose YosoKbn ends in 5 and
        ' those ending in 6 to two further element IDs; for example 300, 200, 50 and 0 give 550.
        rangeRyudoShisan = GetAppointZandakaYoso("RangeRyudoShisan", "5", rangaiTsukisu)
        rangeRyudoShisan += GetAppointZandakaYoso("RangeRyudoShisan", "6", rangaiTsukisu)
        rangeRyudoShisan += GetAppointZandaka("KashidaoreRyudoShisan")
        rangeRyudoShisan += GetAppointZandaka("ChoshufunoRyudoShisan")

        ' 固定資産
        Dim rangeKoteiShisan As Decimal
        rangeKoteiShisan = 0
        ' Amount 2 uses only YosoKbn ending in 6 for RangeKoteiShisan, plus one further element
        ' ID.
        rangeKoteiShisan = GetAppointZandakaYoso("RangeKoteiShisan", "6", rangaiTsukisu)
        rangeKoteiShisan += GetAppointZandaka("KashidaoreKoteiShisan")

        ' The Decimal amounts are assigned to the panel's text properties by implicit conversion.
        m_RangaiCtl.Kingaku1Text = rangeRyudoShisan
        m_RangaiCtl.Kingaku2Text = rangeKoteiShisan

    End Sub

    ''' <summary>
    ''' 範囲区分３での範囲コントロール表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetYukeiKoteiShisan()

        ' Layout 3 shows three amounts for RangeYukeiKoteiShisan split by YosoKbn ending in 1, 2
        ' and 3, the second and third each adding one further element ID.
        m_RangaiCtl.RangaiType = 3
        m_RangaiCtl.SetFormat()

        '表示月数の取得
        Dim TsukisuLogic As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim InputHolderTsuki As Integer = GetInputHolderTsuki()
        Dim rangaiTsukisu As Integer
        Dim TsukiData As Fw.Data.CZaiTsukisuData = TsukisuLogic.GetTsukiInfo(m_ParentUserContext)
        Dim TsukiSortView As DataView = TsukiData.C_ZaiTsukisu.DefaultView
        ' Same month-count lookup as SetTorikomiData, except that the KiKbn value passes through
        ' NullReplace.NInt before going into the filter.
        TsukiSortView.RowFilter = "Tsuki = " & InputHolderTsuki & " AND KiKbn = " & Framework.Library.NullReplace.NInt(Fw.Data.ZaiFwConst.KiKbn.KessanKi)
        rangaiTsukisu = 0
        If TsukiSortView.Count = 1 Then
            rangaiTsukisu = CType(TsukiSortView(0).Row, Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
        End If

        ' 有形固定資産合計
        m_RangaiCtl.Kingaku1Text = GetAppointZandakaYoso("RangeYukeiKoteiShisan", "1", rangaiTsukisu)
        Dim genkaShokyakuRuikei As Decimal
        genkaShokyakuRuikei = 0
        genkaShokyakuRuikei = GetAppointZandakaYoso("RangeYukeiKoteiShisan", "2", rangaiTsukisu)
        genkaShokyakuRuikei += GetAppointZandaka("IkkatsuGenkaShokyakuRuikei")
        m_RangaiCtl.Kingaku2Text = genkaShokyakuRuikei

        Dim gensonSonshitsuRuikei As Decimal
        gensonSonshitsuRuikei = 0
        gensonSonshitsuRuikei = GetAppointZandakaYoso("RangeYukeiKoteiShisan", "3", rangaiTsukisu)
        gensonSonshitsuRuikei += GetAppointZandaka("IkkatsuGensonsonshitsuRuikei")
        m_RangaiCtl.Kingaku3Text = gensonSonshitsuRuikei

    End Sub

    Private Function GetInputHolderTsuki() As Integer
        ' Month used for balance lookups: FromOutputMonth for the KessanKai and ChukanKikan
        ' settlement classes, ToOutputMonth for Rinjikai, and -1 for any other class.
        Dim InputHolderTsuki As Integer = -1
        If m_ParentForm.InputHolder.KessanKbn = Fw.Data.ZaiFwConst.KessanKbn.KessanKai Or m_ParentForm.InputHolder.KessanKbn = Fw.Data.ZaiFwConst.KessanKbn.ChukanKikan Then
            InputHolderTsuki = m_ParentForm.InputHolder.FromOutputMonth
        ElseIf m_ParentForm.InputHolder.KessanKbn = Fw.Data.ZaiFwConst.KessanKbn.Rinjikai Then
            InputHolderTsuki = m_ParentForm.InputHolder.ToOutputMonth
        End If
        Return InputHolderTsuki
    End Function

    Private Function GetAppointZandaka(ByVal yosoShikibetsuID As String) As Decimal

        ' Sums the balance of every account linked to one element ID, one service call per
        ' account; two accounts with 100 and 250 return 350, and an ID with no account data
        ' returns 0.
        Dim kanjyouLogic As New Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW
        Dim TsukisuLogic As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW

        Dim returnVal As Decimal = 0
        ' Nothing from the gateway skips the month lookup and the service calls entirely.
        Dim kamokuData As Fw.Data.ZaiKanjoKamokuData = kanjyouLogic.GetKamokuDataByYosoShikibetsuID(m_ParentUserContext, yosoShikibetsuID)
        If kamokuData IsNot Nothing Then

            '表示月数の取得
            Dim InputHolderTsuki As Integer = GetInputHolderTsuki()
            Dim rangaiTsukisu As Integer
            Dim TsukiData As Fw.Data.CZaiTsukisuData = TsukisuLogic.GetTsukiInfo(m_ParentUserContext)
            Dim TsukiSortView As DataView = TsukiData.C_ZaiTsukisu.DefaultView
            TsukiSortView.RowFilter = "Tsuki = " & InputHolderTsuki & " AND KiKbn = " & Framework.Library.NullReplace.NInt(Fw.Data.ZaiFwConst.KiKbn.KessanKi)
            rangaiTsukisu = 0
            If TsukiSortView.Count = 1 Then
                rangaiTsukisu = CType(TsukiSortView(0).Row, Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
            End If

            ' 期末残高の合計
            For i As Integer = 0 To kamokuData.M_ZaiKanjoKamoku.Count - 1

                ' Each request asks for the KessanKi period class with ProcessKbn0, the computed
                ' month count and BalanceAppoint set, for one account's internal ID.
                Dim setKey As New Fw2.Data.ZaiFw2AppointZandakaData()

                With setKey

                    .ProcessKbn = Fw.Data.ZaiFwConst.ProcessKbn.ProcessKbn0

                    .Tsukisu = rangaiTsukisu

                    .KiKbn = Fw.Data.ZaiFwConst.KiKbn.KessanKi

                    .KanjyoNaibuID = kamokuData.M_ZaiKanjoKamoku(i).KamokuNaibuID

                    .BalanceAppoint = True

                End With

                ' A new gateway object is created for each account.
                Dim zandakaLogic As New Fw2.UI.ServiceGateway.ZaiFw2ZandakaLogicGW
                Dim hosyoZandaka As Decimal = zandakaLogic.GetZandakaInfo(m_ParentUserContext, setKey).AppointmentZandaka

                returnVal += hosyoZandaka

            Next
        End If
        Return returnVal
    End Function

    Private Function GetAppointZandakaYoso(ByVal yosoShikibetsuID As String, ByVal yosoKbn As String, ByVal tsukisu As Integer) As Decimal

        ' Like GetAppointZandaka, but limited to accounts whose YosoKbn ends with yosoKbn and
        ' using the month count passed in by the caller.
        Dim kanjyouLogic As New Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW
        Dim returnVal As Decimal = 0
        Dim kamokuData As Fw.Data.ZaiKanjoKamokuData = kanjyouLogic.GetKamokuDataByYosoShikibetsuID(m_ParentUserContext, yosoShikibetsuID)
        If kamokuData IsNot Nothing Then

            Dim dv As DataView
            dv = kamokuData.M_ZaiKanjoKamoku.DefaultView
            ' A LIKE pattern with only a leading wildcard matches the end of the string, so 5
            ' matches 5 and 15 but not 51.
            dv.RowFilter = "YosoKbn LIKE '%" & yosoKbn & "'"

            ' 残高の合計
            For i As Integer = 0 To dv.Count - 1

                Dim setKey As New Zai.Fw2.Data.ZaiFw2AppointZandakaData()

                With setKey

                    .ProcessKbn = Zai.Fw.Data.ZaiFwConst.ProcessKbn.ProcessKbn0

                    .Tsukisu = tsukisu

                    .KiKbn = Fw.Data.ZaiFwConst.KiKbn.KessanKi

                    .KanjyoNaibuID = CType(dv(i).Row, Zai.Fw.Data.ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow).KamokuNaibuID

                    .BalanceAppoint = True

                End With

                Dim zandakaLogic As New Zai.Fw2.UI.ServiceGateway.ZaiFw2ZandakaLogicGW
                Dim hosyoZandaka As Decimal = zandakaLogic.GetZandakaInfo(m_ParentUserContext, setKey).AppointmentZandaka
                returnVal += hosyoZandaka
            Next
        End If
        Return returnVal

    End Function

    ''' <summary>
    ''' 大項目の追加
    ''' </summary>
    ''' <param name="valueOrder">表示順</param>
    ''' <returns>新規大項目ID</returns>
    ''' <remarks></remarks>
    Private Function InsertDaiKomoku(ByVal valueOrder As Integer) As Integer


        ' Creates a large item with the next free ID, default name and flags at the given
        ' DisplayOrder, shifts every existing row at or after that order by one, and returns the
        ' new ID.
        Dim addRow As Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow _
                    = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.NewM_ZaiKessanshoChukiDaiRow

        With m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai

            addRow.JimushoID = m_ParentUserContext.JimushoID
            addRow.NaibuID = m_ParentUserContext.Komonsaki.NaibuID
            ' New ID is the largest DaiKomokuID plus 1, or 1 on an empty table because
            ' CInt(Nothing) is 0; an ID is not reused while a larger one exists.
            addRow.DaiKomokuID = CInt(GetColMaxData(m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.DefaultView, _
                                                        m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.Columns("DaiKomokuID"))) + 1
            addRow.ItemKbn = "1" ' デフォルト"1:任意項目"をセット

            addRow.DaiKomokuName = InitDaiKomokuName
            addRow.ItemKbn = "1"
            ' New large items are editable, not printed, and have the print check box hidden
            ' through OutputKbnControlKbn False.
            addRow.DaiKomokuInputKbn = True
            addRow.OutputKbn = False
            addRow.OutputKbnControlKbn = False
            addRow.DisplayOrder = valueOrder

            Dim i As Integer
            ' The shift runs over all rows before the new row is added, so only the new row holds
            ' valueOrder; with orders 1, 2, 3 and valueOrder 2 the old rows become 1, 3, 4.
            For i = 0 To .Rows.Count - 1
                If valueOrder <= CType(.Rows(i), Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow).DisplayOrder Then
                    CType(.Rows(i), Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow).DisplayOrder = _
                        CType(.Rows(i), Zai.Fw.Data.ZaiKessanshoChukiDaiData.M_ZaiKessanshoChukiDaiRow).DisplayOrder + 1
                End If

            Next
            .AddM_ZaiKessanshoChukiDaiRow(addRow)

        End With
        Return addRow.DaiKomokuID

    End Function

    ''' <summary>
    ''' 小項目の追加
    ''' </summary>
    ''' <param name="valueOrder">表示順</param>
    ''' <param name="daiKomokuID">大項目ID</param>
    ''' <returns>新規小項目ID</returns>
    ''' <remarks></remarks>
    Private Function InsertShoKomoku(ByVal valueOrder As Integer, ByVal daiKomokuID As Integer) As Integer

        ' Creates a small item under daiKomokuID with the next free ID within that parent, shifts
        ' that parent's children at or after valueOrder, and returns the new ID.
        Dim newRow As Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow _
                = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.NewM_ZaiKessanshoChukiShoRow

        With m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho

            Dim sortDAiKomokuID As DataView = .DefaultView
            ' The filter stays set while the ID is computed and the siblings shifted, and is
            ' cleared only after the row is added.
            sortDAiKomokuID.RowFilter = "DaiKomokuID = " & daiKomokuID

            newRow.JimushoID = m_ParentUserContext.JimushoID
            newRow.NaibuID = m_ParentUserContext.Komonsaki.NaibuID
            newRow.DaiKomokuID = daiKomokuID
            ' Largest ShoKomokuID within the parent plus 1, so IDs are unique only per large item
            ' and rows are always addressed by both IDs; a parent with no children gives 1.
            newRow.ShoKomokuID = CInt(GetColMaxData(sortDAiKomokuID, m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.Columns("ShoKomokuID"))) + 1
            newRow.ItemKbn = "1" ' デフォルト"1:任意項目"をセット

            newRow.ShoKomokuName = InitShoKomokuName
            ' New small items are printed by default, show the print check box, start with an
            ' empty note, and get RangaiKbn 0, which hides the range panel.
            newRow.OutputKbn = True
            newRow.OutputKbnControlKbn = True
            newRow.ChukiNaiyo = ""
            newRow.RangaiKbn = "0"
            newRow.DisplayOrder = valueOrder

            For i As Integer = 0 To sortDAiKomokuID.Count - 1
                With CType(sortDAiKomokuID(i).Row, Zai.Fw.Data.ZaiKessanshoChukiShoData.M_ZaiKessanshoChukiShoRow)
                    If valueOrder <= .DisplayOrder Then
                        .DisplayOrder = CType(.DisplayOrder, Integer) + 1
                    End If
                End With
            Next

            .AddM_ZaiKessanshoChukiShoRow(newRow)
            sortDAiKomokuID.RowFilter = ""
        End With

        Return newRow.ShoKomokuID
    End Function

    ''' <summary>
    ''' 大項目の削除
    ''' </summary>
    ''' <param name="daiKomokuID">大項目ID</param>
    ''' <remarks></remarks>
    Private Sub DeleteDaiKomoku(ByVal daiKomokuID As Integer)
        ' Deletes the large item's small items first and then the large item. Delete only marks a
        ' row deleted and the default view hides deleted rows, so removing Item(0) repeatedly
        ' empties the filtered view; the rows leave the table when ResetNode accepts the changes.
        Dim sortDaiKomokuDT As DataView = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.DefaultView
        Dim sortShoKomokuDT As DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView

        sortShoKomokuDT.RowFilter = "DaiKomokuID = " & daiKomokuID

        While 0 < sortShoKomokuDT.Count
            sortShoKomokuDT.Item(0).Delete()
        End While
        sortShoKomokuDT.RowFilter = ""

        sortDaiKomokuDT.RowFilter = "DaiKomokuID = " & daiKomokuID

        While 0 < sortDaiKomokuDT.Count
            sortDaiKomokuDT.Item(0).Delete()
        End While
        sortDaiKomokuDT.RowFilter = ""

    End Sub

    ''' <summary>
    ''' 小項目の削除
    ''' </summary>
    ''' <param name="daiKomokuID">大項目ID</param>
    ''' <param name="shoKomokuID">小項目ID</param>
    ''' <remarks></remarks>
    Private Sub DeleteShoKomoku(ByVal daiKomokuID As Integer, ByVal shoKomokuID As Integer)

        ' Same mark-and-shrink loop as DeleteDaiKomoku, for rows matching both IDs.
        Dim sortShoKomokuID As DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView
        sortShoKomokuID.RowFilter = "DaiKomokuID = " & daiKomokuID & _
                                    "And ShoKomokuID = " & shoKomokuID

        While 0 < sortShoKomokuID.Count
            sortShoKomokuID.Item(0).Delete()
        End While
        sortShoKomokuID.RowFilter = ""

    End Sub

    ''' <summary>
    ''' 項目MAX取得処理
    ''' </summary>
    ''' <param name="vw">対象データビュー</param>
    ''' <param name="col">対象データカラム</param>
    ''' <returns>対象のカラムデータの中の最大データ　ない場合Null</returns>
    ''' <remarks></remarks>
    Private Function GetColMaxData(ByVal vw As DataView, ByVal col As DataColumn) As Object

        ' Sorts the view descending on the column, reads the first row and restores the caller's
        ' sort; the RowFilter still applies, so a filtered view gives the maximum within the
        ' filter. An empty view returns Nothing, which callers convert to 0.
        Dim retData As Object = Nothing
        Dim sortInit As String = vw.Sort
        vw.Sort = col.ColumnName & " " & "DESC"

        If 0 < vw.Count Then
            retData = vw(0).Item(col.ColumnName)
        End If

        vw.Sort = sortInit
        Return retData
    End Function

    ''' <summary>
    ''' フォームのデータセットメソッド
    ''' </summary>
    ''' <remarks>フォームデータセットを要求された場合に呼ばれる</remarks>
    Friend Sub GetData()

        ' Called when the parent needs the data. The editor's RTF is saved first because otherwise
        ' only PageBeforeSelect and SF5 copy it into the row.
        Dim dt As New Zai.Ks.Data.ZaiKsInputResultData

        dt = m_ParentForm.ResultData

        If m_NodeKey(1).Equals(DaiKomoku) = False Then
            m_ZaiKessanshoChukiShoRowData.ChukiNaiyo = rtfChukiContent.Rtf
        End If

        ' The local tables are assigned back to the parent's result data.
        dt.ZaiKessanshoChukiDaiData = m_ZaiKessanshoChukiDaiDT
        dt.ZaiKessanshoChukiShoData = m_ZaiKessanshoChukiShoDT

    End Sub

    ''' <summary>
    ''' 印刷指示セット処理
    ''' </summary>
    ''' <param name="checkFlg">セットするフラグ</param>
    ''' <remarks></remarks>
    Friend Sub SetPrintCheck(ByVal checkFlg As Boolean)
        ' Setting Checked raises CheckedChanged when the state changes, which stores the flag in
        ' the current row and updates the tree check mark.
        chkChukiPrint.Checked = checkFlg
    End Sub

    ''' <summary>
    ''' 大項目のエラーチェック処理
    ''' </summary>
    ''' <returns>エラーがある場合True</returns>
    ''' <remarks></remarks>
    Private Function DaiKomokuErrCheck() As Boolean

        ' Empty input is an error, and so is any pair of large items with equal names anywhere in
        ' the table; both checks can fire and show two messages, and on error the active name
        ' control is marked and focused.
        Dim inputName As String
        Dim errFlg As Boolean = False

        If m_ZaiKessanshoChukiDaiRowData.DaiKomokuID = 0 Then
            inputName = cboDaikoumokuColumn.Text
        Else
            inputName = txtDaikoumokuColumn.Text
        End If

        '未入力チェック
        If inputName.Equals("") Then
            Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiErrInputDaiKoumokuName)
            errFlg = True
        End If

        '名称の重複チェック
        Dim sortDaiKomokuData As DataView = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.DefaultView
        ' Compares the stored names of all row pairs, not the input text; the current row's name
        ' is kept in step by the TextChanged handler and PageBeforeSelect. Comparison is exact and
        ' case-sensitive, and the first duplicate ends both loops.
        For i As Integer = 0 To sortDaiKomokuData.Count - 1
            For j As Integer = i + 1 To sortDaiKomokuData.Count - 1
                If CStr(sortDaiKomokuData(i)("DaiKomokuName")).Equals(CStr(sortDaiKomokuData(j)("DaiKomokuName"))) Then
                    Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiErrDuplicationDaiKoumokuName)
                    errFlg = True
                    Exit For
                End If
            Next
            If errFlg Then
                Exit For
            End If
        Next

        If errFlg Then
            If m_ZaiKessanshoChukiDaiRowData.DaiKomokuID = 0 Then
                cboDaikoumokuColumn.SetError()
                cboDaikoumokuColumn.Focus()
            Else
                txtDaikoumokuColumn.SetError()
                txtDaikoumokuColumn.Focus()
            End If
        End If

        Return errFlg

    End Function

    ''' <summary>
    ''' 小項目のエラーチェック処理
    ''' </summary>
    ''' <returns>エラーがある場合True</returns>
    ''' <remarks></remarks>
    Private Function ShoKomokuErrCheck() As Boolean

        ' Checks for an empty name, duplicate names among the selected large item's children and
        ' the note size, each with its own message; any of them makes the result True.
        Dim errFlg As Boolean = False

        '未入力チェック
        If txtShokoumokuColumn.Text.Equals("") Then
            Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiErrInputShoKoumokuName)
            txtShokoumokuColumn.SetError()
            txtShokoumokuColumn.Focus()
            errFlg = True
        End If

        '名称の重複チェック
        Dim sortShoKomokuData As DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView
        ' Duplicates are searched only among children of the same large item, so equal names under
        ' different large items are accepted.
        sortShoKomokuData.RowFilter = "DaiKomokuID = " & m_NodeKey(0)
        For i As Integer = 0 To sortShoKomokuData.Count - 1
            For j As Integer = i + 1 To sortShoKomokuData.Count - 1
                If CStr(sortShoKomokuData(i)("ShoKomokuName")).Equals(CStr(sortShoKomokuData(j)("ShoKomokuName"))) Then
                    Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiErrDuplicationShoKoumokuName)
                    txtShokoumokuColumn.Focus()
                    errFlg = True
                    Exit For
                End If
            Next
            If errFlg Then
                Exit For
            End If
        Next
        sortShoKomokuData.RowFilter = ""

        '注記内容のバイト数チェック
        If ByteCheck(errFlg) Then
            ' ByteCheck measures the editor's RTF, markup included, not the visible text.
            Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiErrCharactersLimitOver)
            rtfChukiContent.Focus()
            errFlg = True
        End If

        Return errFlg

    End Function


    ''' <summary>
    ''' 大項目の重複チェック処理
    ''' </summary>
    ''' <param name="checkOption">0:挿入処理・追加処理　1:別の項目を選択しときの処理</param>
    ''' <remarks></remarks>
    Private Function DaiKomokuOverlapErrCheck(ByVal checkOption As Integer) As Boolean

        ' Counts large items that still have the default new-item name. Option 0, used before
        ' insert and add, fails when one already exists; option 1, used when leaving the name box,
        ' fails only when two or more exist. Any other option leaves the threshold at -1, so the
        ' check always fails.
        Dim errFlg As Boolean = False '重複エラーがあった際に使用するフラグ

        Dim validCondition As Integer = -1 'データが存在する判定

        Select Case checkOption
            Case 0
                validCondition = 0
            Case 1
                validCondition = 1
        End Select

        'データの存在チェック
        Dim sortDaiKomokuData As System.Data.DataView = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.DefaultView
        ' The default name is placed between single quotes in the filter expression.
        sortDaiKomokuData.RowFilter = "DaiKomokuName = '" & InitDaiKomokuName & "'"

        If validCondition < sortDaiKomokuData.Count Then
            'データが存在しているエラークラスを渡す
            'エラーメッセージで返す
            Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiErrDuplicationDaiKoumokuName)
            errFlg = True
        End If
        sortDaiKomokuData.RowFilter = ""

        Return errFlg

    End Function

    ''' <summary>
    ''' 小項目の重複チェック処理
    ''' </summary>
    ''' <param name="CheckOption">0:挿入処理・追加処理　1:別の項目を選択しときの処理</param>
    ''' <remarks></remarks>
    Private Function ShoKomokuOverlapErrCheck(ByVal CheckOption As Integer) As Boolean

        ' Same threshold rule as DaiKomokuOverlapErrCheck, counting only children of the selected
        ' large item that still have the default small-item name.
        Dim errFlg As Boolean = False '重複エラーがあった際に使用するフラグ

        Dim validCondition As Integer = -1 'データが存在する判定

        Select Case CheckOption
            Case 0
                validCondition = 0
            Case 1
                validCondition = 1
        End Select

        'データの存在チェック
        Dim sortShoKoumokuData As System.Data.DataView = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.DefaultView
        sortShoKoumokuData.RowFilter = "DaiKomokuID = " & m_NodeKey(0) & " AND ShoKomokuName = '" & InitShoKomokuName & "'"

        If validCondition < sortShoKoumokuData.Count Then
            'データが存在しているエラークラスを渡す
            'エラーメッセージで返す
            Framework.UI.UIUtil.ShowMessage(m_ParentUserContext, MessageZaiErrDuplicationShoKoumokuName)
            errFlg = True
        End If

        sortShoKoumokuData.RowFilter = ""

        Return errFlg

    End Function

#End Region

#Region "Event"

    ''' <summary>
    ''' 確定時処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub btnAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAffirmation.Click
        Try
            ' On the last node the whole parent input form closes; otherwise the page moves to the
            ' next node.
            If IsLastNode = True Then
                m_ParentForm.Close()
            Else
                ' 次ページへ移動
                MoveNext()
            End If
        Catch ex As Exception
            Framework.UI.UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理でエラーが発生しました。", ex)
        End Try
    End Sub

    'rtfChukiContentにフォーカスがある時、下線追加等のボタンをアクティブにする
    Private Sub rtfChukiContent_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtfChukiContent.GotFocus
        ' Underline keys are offered only while the note editor has focus.
        SetFunctionText(True)
    End Sub

    'rtfChukiContentにフォーカスがない時、下線追加等のボタンを低アクティブにする
    Private Sub rtfChukiContent_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtfChukiContent.LostFocus

        'ノード削除時は実行しない
        If m_NodeDeleteFlg = False Then
            ' Skipped while the deletion flag is set, because SetFunctionText reads the current
            ' item's row, which may have just been deleted.
            SetFunctionText(False)
        End If

    End Sub

    ''' <summary>
    ''' チェックボックスの変更時に呼ばれる
    ''' </summary>
    ''' <param name="sender">イベント発生オブジェクト</param>
    ''' <param name="e">イベント発生オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub chkChukiPrint_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkChukiPrint.CheckedChanged

        ' Ignored until Init has set the node key.
        If m_NodeKey IsNot Nothing Then

            If m_NodeKey(1).Equals(DaiKomoku) Then
                m_ZaiKessanshoChukiDaiRowData.OutputKbn = chkChukiPrint.Checked
                m_ParentForm.SetNodoCheck(m_NodeKey, chkChukiPrint.Checked)
            Else
                m_ZaiKessanshoChukiShoRowData.OutputKbn = chkChukiPrint.Checked
                m_ParentForm.SetNodoCheck(m_NodeKey, chkChukiPrint.Checked)
            End If
        End If

    End Sub

    '大項目を入力中に入力中の文字をツリーにも反映する
    Private Sub txtDaikoumokuColumn_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtDaikoumokuColumn.TextChanged, cboDaikoumokuColumn.TextChanged

        'ツリーに反映するのは大項目の時のみ
        If m_NodeKey(1).Equals(DaiKomoku) Then

            ' Handles both the text box and the combo box; the row name and tree caption follow
            ' each keystroke, so the duplicate checks see the current name.
            If m_ZaiKessanshoChukiDaiRowData.DaiKomokuID = 0 Then
                m_ZaiKessanshoChukiDaiRowData.DaiKomokuName = cboDaikoumokuColumn.Text
                m_ParentForm.SetNodoText(m_NodeKey, cboDaikoumokuColumn.Text)
            Else
                m_ZaiKessanshoChukiDaiRowData.DaiKomokuName = txtDaikoumokuColumn.Text
                m_ParentForm.SetNodoText(m_NodeKey, txtDaikoumokuColumn.Text)
            End If

        End If

    End Sub

    '小項目を入力中に入力中の文字をツリーにも反映する
    Private Sub txtShokoumokuColumn_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtShokoumokuColumn.TextChanged
        If Not m_NodeKey(1).Equals(DaiKomoku) Then

            ' Keeps the small item's row name and tree caption in step with each keystroke.
            m_ZaiKessanshoChukiShoRowData.ShoKomokuName = txtShokoumokuColumn.Text

            m_ParentForm.SetNodoText(m_NodeKey, txtShokoumokuColumn.Text)

        End If
    End Sub

    '大項目からフォーカスが離れる時に入力チェック処理を行う
    Private Sub txtDaikoumokuColumn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtDaikoumokuColumn.Leave
        ' 大項目の重複チェック処理
        If m_NodeKey(1).Equals(DaiKomoku) Then

            ' Option 1 allows one item with the default name, the one being edited, and returns
            ' focus to the box when a second exists.
            If DaiKomokuOverlapErrCheck(1) Then

                'フォーカスを合わせる
                txtDaikoumokuColumn.Focus()
            End If

        End If

    End Sub

    '小項目からフォーカスが離れる時に入力チェック処理を行う
    Private Sub txtShokoumokuColumn_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles txtShokoumokuColumn.Leave
        ' 小項目の重複チェック処理
        If Not m_NodeKey(1).Equals(DaiKomoku) Then

            If ShoKomokuOverlapErrCheck(1) Then
                'フォーカスを合わせる
                txtShokoumokuColumn.Focus()
            End If
        End If

    End Sub

    '注記内容のRTFを整形する
    Private Sub rtfChukiContent_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rtfChukiContent.TextChanged

        'NO.29200
        Dim cursorSelectStart As Integer = rtfChukiContent.SelectionStart 'カーソルの位置
        ' Normalises the note whenever its text changes and keeps the caret near where it was.
        ' Assigning the normalised RTF raises this event again, but the nested pass reassigns only
        ' if normalisation would change the RTF once more.
        Dim beforeText As String = rtfChukiContent.Text ' rtf.文字列Text origin
        Dim beforeRtf As String = rtfChukiContent.Rtf ' rtfの中のデータ origin
        Dim cnvartRtf As String = Me.CnvartRtf(rtfChukiContent.Rtf) 'rtf 編集後

        If Not beforeRtf.Equals(cnvartRtf) Then
            rtfChukiContent.Rtf = cnvartRtf

            '編集後の文字数－編集前の文字数の位置にカーソルを移動
            Dim setCursoeIndex As Integer = cursorSelectStart + (rtfChukiContent.Text.Length - beforeText.Length) 'カーソルセット位置

            '編集前と編集後のカーソル位置を計算
            If Not setCursoeIndex = cursorSelectStart And 0 <= setCursoeIndex Then
                ' The caret moves by the change in visible text length; at position 10 with two
                ' characters removed it goes to 8.
                rtfChukiContent.SelectionStart = setCursoeIndex
            ElseIf Not beforeText.Equals(rtfChukiContent.Text) Then
                If 0 <= setCursoeIndex - 1 Then
                    ' Reached when the length is unchanged but the text differs, or when the
                    ' computed position is negative; only the first case moves the caret, one
                    ' position back.
                    rtfChukiContent.SelectionStart = setCursoeIndex - 1
                End If
            Else
                ' Unchanged text: the caret goes back to its saved position after the Rtf
                ' assignment.
                rtfChukiContent.SelectionStart = setCursoeIndex
            End If
        End If

    End Sub
#End Region

#Region "Other Methods"

    ''' <summary>
    ''' ファンクションコントロールの内容を設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFunctionText(Optional ByVal rtfSwitch As Boolean = False)

        ' Finds the parent's control named uclBaseFunction and sets each function key's caption
        ' and enabled state from the node kind, the item's ItemKbn and whether the editor has
        ' focus; a disabled key gets an empty caption.
        Dim mdiForm As frmZaiKsInput = CType(ParentForm, frmZaiKsInput)

        For Each ctl As Control In mdiForm.Controls

            If ctl.Name.Equals(FunctionControlName) Then

                Dim uclFunction As Framework.UI.JalnorexFunctionControl = CType(ctl, Framework.UI.JalnorexFunctionControl)

                ' SF5 - SF7
                If m_NodeKey(1).Equals(DaiKomoku) Then

                    ' F5～F6押下不可
                    uclFunction.F5KeyText = ""
                    uclFunction.F6KeyText = ""
                    uclFunction.SF5KeyText = ""

                    uclFunction.F5Enabled = False   '下線
                    uclFunction.F6Enabled = False   '下線消去
                    uclFunction.SF5Enabled = False  '初期値

                    ' 入力区分が任意項目のとき、SF7実行可
                    If m_ZaiKessanshoChukiDaiRowData.ItemKbn.Equals("1") Then
                        ' Only items with ItemKbn 1, the value the insert methods give every new
                        ' item, offer item deletion.
                        uclFunction.SF7KeyText = "項目削除"
                        uclFunction.SF7Enabled = True   '項目削除
                        ' 上記以外の時、SF7押下不可
                    Else
                        uclFunction.SF7KeyText = ""
                        uclFunction.SF7Enabled = False   '項目削除
                    End If

                Else

                    '下線部分の制御
                    If rtfSwitch Then
                        uclFunction.F5KeyText = "下線"
                        uclFunction.F6KeyText = "下線消去"
                        uclFunction.F5Enabled = True    '下線
                        uclFunction.F6Enabled = True    '下線消去
                    Else
                        uclFunction.F5KeyText = ""
                        uclFunction.F6KeyText = ""
                        uclFunction.F5Enabled = False    '下線
                        uclFunction.F6Enabled = False    '下線消去
                    End If


                    ' 入力区分が初期値のとき、SF5実行可
                    If m_ZaiKessanshoChukiShoRowData.ItemKbn.Equals("0") Then
                        ' SF5 restores from the template, so it is offered only for ItemKbn 0.
                        uclFunction.SF5KeyText = "初期値"
                        uclFunction.SF5Enabled = True   '初期値
                        ' 上記以外の時、SF5押下不可
                    Else
                        uclFunction.SF5KeyText = ""
                        uclFunction.SF5Enabled = False   '初期値
                    End If


                    ' 入力区分が任意項目のとき、SF7実行可
                    If m_ZaiKessanshoChukiShoRowData.ItemKbn.Equals("1") Then
                        uclFunction.SF7KeyText = "項目削除"
                        uclFunction.SF7Enabled = True   '項目削除
                        ' 上記以外の時、SF7押下不可
                    Else
                        uclFunction.SF7KeyText = ""
                        uclFunction.SF7Enabled = False   '項目削除
                    End If

                End If

                ' Insert, add, print and reset keys are enabled on every node.
                uclFunction.F7KeyText = "項目挿入"
                uclFunction.F8KeyText = "項目追加"
                uclFunction.F9KeyText = "出力指示"
                uclFunction.SF6KeyText = "全初期化"
                uclFunction.F7Enabled = True    '項目挿入
                uclFunction.F8Enabled = True    '項目追加
                uclFunction.F9Enabled = True    '出力指示
                uclFunction.SF6Enabled = True   '全初期化

            End If

        Next

    End Sub


    ''' <summary>
    ''' 入力バイト数の取得
    ''' </summary>
    ''' <param name="stTarget">入力された文字列</param>
    ''' <returns>文字列のバイト数</returns>
    ''' <remarks></remarks>
    Private Function GetByte( _
        ByVal stTarget As String) As Integer

        ' Counts bytes in Shift_JIS, where full-width characters take two bytes and ASCII
        ' characters one; Nothing counts as 0.
        If (stTarget IsNot Nothing) Then
            '整数を返す
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)

        End If

        Return 0

    End Function

    ''' <summary>
    ''' サーバーにデータを渡してデータを再取得
    ''' </summary>
    ''' <param name="NodeKey">設定しておいた方がいいノードキー</param>
    ''' <remarks></remarks>
    Private Sub ResetNode(ByVal NodeKey() As String)
        ' AcceptChanges commits additions and edits, removes rows marked deleted and sets every
        ' row state to Unchanged; the parent's SetNode then rebuilds the tree with NodeKey, which
        ' may be Nothing.
        m_ZaiKessanshoChukiDaiDT.AcceptChanges()
        m_ZaiKessanshoChukiShoDT.AcceptChanges()
        m_ParentForm.SetNode(NodeKey)
    End Sub

    ''' <summary>
    ''' 注記内容のRTFから不要なタグを取り除く
    ''' </summary>
    ''' <param name="rtf">変換前のRTF</param>
    ''' <returns>変換後のRTF</returns>
    ''' <remarks></remarks>
    Private Function CnvartRtf(ByVal rtf As String) As String

        ' Strips colour tables, pictures, table markup, colour references, embedded objects,
        ' strike, sub- and superscript, bold and italic, replaces the font table with one fixed
        ' entry f0, and sets every font size to rtfTagFontSize. Longer control words go before
        ' their prefixes, such as \b0 before \b, because removing \b first would leave a stray 0
        ' in the text.
        Dim fontTblIndex As Integer
        Dim retRtf As String = rtf

        ' cutIndex 1 also removes the closing brace, so a whole {\colortbl ...} group disappears.
        retRtf = DeleteRtfTag(retRtf, "{\colortbl", "}", 1)
        retRtf = DeleteRtfTag(retRtf, "{\pict", "}", 1)
        ' Table rows are cut from \trowd up to the next \intbl; the remaining \row, \cell and
        ' \intbl words are removed on their own below.
        retRtf = DeleteRtfTag(retRtf, "\trowd", "\intbl", 0)
        retRtf = DeleteRtfTag(retRtf, "\row", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\cell", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\intbl", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\cf0", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\cf1", "", 0)

        'フォントテーブルの位置を保持
        fontTblIndex = retRtf.IndexOf("\fonttbl")
        ' Everything from \fonttbl up to, but not including, \viewkind is removed, together with
        ' any groups between them.
        retRtf = DeleteRtfTag(retRtf, "\fonttbl", "\viewkind", 0)
        ' Embedded objects are removed up to and including their {\result}} terminator, the extra
        ' cut length being that terminator's length.
        retRtf = DeleteRtfTag(retRtf, "{\object", "{\result}}", "{\result}}".Length)
        retRtf = DeleteRtfTag(retRtf, "\strike0", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\strike", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\sub", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\super", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\nosupersub", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\b0", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\b", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\i0", "", 0)
        retRtf = DeleteRtfTag(retRtf, "\i", "", 0)

        'フォントテーブルを設定し直す
        retRtf = retRtf.Insert(fontTblIndex, "\fonttbl{\f0\fnil\fcharset128 \'82\'6c\'82\'72 \'96\'be\'92\'a9;}}" & vbCrLf)

        'フォントサイズを統一
        retRtf = ReplaceFs(retRtf)

        ' The result has one font entry and a single font size; the TextChanged handler compares
        ' it with the editor's RTF to decide whether to reassign.
        Return retRtf

    End Function

    ''' <summary>
    ''' RTFからタグを削除
    ''' </summary>
    ''' <param name="rtf">対象のRTF</param>
    ''' <param name="startString">削除開始文字列</param>
    ''' <param name="endString">削除終了文字列</param>
    ''' <param name="cutIndex">終了文字列からの追加削除文字数</param>
    ''' <returns>削除後のRTF</returns>
    ''' <remarks></remarks>
    Private Function DeleteRtfTag(ByVal rtf As String, ByVal startString As String, Optional ByVal endString As String = "", Optional ByVal cutIndex As Integer = 0) As String

        ' Repeatedly removes the first occurrence of startString until none remains. With no
        ' endString only the tag itself goes; otherwise the text from the tag to endString plus
        ' cutIndex characters is removed, and the loop stops when no endString follows a start
        ' tag, leaving that occurrence.
        Dim endIndex As Integer
        Dim retRtf As String = rtf
        Dim startIndex As Integer = 0
        endIndex = 0

        While startIndex <> -1
            startIndex = retRtf.IndexOf(startString)
            If startIndex <> -1 Then
                If endString.Length = 0 Then
                    retRtf = retRtf.Remove(startIndex, startString.Length)
                Else
                    endIndex = retRtf.IndexOf(endString, startIndex)
                    If endIndex <> -1 Then
                        ' Length is endIndex - startIndex + cutIndex: with start 10, end 25 and
                        ' cutIndex 1, the sixteen characters from 10 through 25 are removed.
                        retRtf = retRtf.Remove(startIndex, endIndex - startIndex + cutIndex)
                    Else
                        startIndex = -1
                    End If
                End If
            End If
        End While

        Return retRtf

    End Function

    ''' <summary>
    ''' RTFのフォントサイズタグを置き換える
    ''' </summary>
    ''' <param name="rtf">対象のRTF</param>
    ''' <returns>置換後のRTF</returns>
    ''' <remarks></remarks>
    Private Function ReplaceFs(ByVal rtf As String) As String

        ' Walks every \fs occurrence after the first character, measures the control word up to
        ' the next backslash or space, and replaces every copy of that exact word with
        ' rtfTagFontSize; \fs18 followed by a space becomes \fs22.
        Dim retRtf As String = rtf
        Dim fsIndex As Integer = 0

        While fsIndex <> -1
            ' Searching from fsIndex + 1 moves past the current hit, so an \fs22 written by the
            ' replacement is found again but replaced by itself.
            fsIndex = retRtf.IndexOf("\fs", fsIndex + 1)
            If fsIndex <> -1 Then
                Dim tagLength As Integer = 1
                Dim isEnd As Boolean = False
                While Not isEnd
                    Dim nextChar As String = retRtf.Substring(fsIndex + tagLength, 1)
                    If Not nextChar.Equals("\") And Not nextChar.Equals(" ") Then
                        tagLength += 1
                    Else
                        isEnd = True
                    End If
                End While
                ' A preceding backslash marks an escaped backslash in the text, not a control
                ' word, so that occurrence is left alone.
                If Not retRtf.Substring(fsIndex - 1, 1).Equals("\") Then
                    retRtf = retRtf.Replace(retRtf.Substring(fsIndex, tagLength), rtfTagFontSize)
                End If
            End If
        End While

        Return retRtf

    End Function

    ''' <summary>
    ''' 注記内容のバイト数チェック
    ''' </summary>
    ''' <param name="ErrFlg">エラーフラグ</param>
    ''' <returns>最大バイト数を超えている場合True</returns>
    ''' <remarks></remarks>
    Friend Function ByteCheck(ByVal ErrFlg As Boolean) As Boolean

        ' True when the editor's RTF exceeds ShoKomokuMaxByte, 8000 Shift_JIS bytes; markup counts
        ' too, so an RTF string of 8001 bytes fails even when its visible text is short.
        If ShoKomokuMaxByte < GetByte(rtfChukiContent.Rtf) Then
            ErrFlg = True
            Return ErrFlg
        End If

        Return False

    End Function

    ''' <summary>
    ''' 初期値に存在しない注記データの有無を取得
    ''' </summary>
    ''' <returns>初期値に存在しないデータがある場合True</returns>
    ''' <remarks></remarks>
    Private Function GetZaiKessanshoChukiCount() As Boolean

        ' Returns True at the first large item whose JimushoID and DaiKomokuID, or small item
        ' whose JimushoID and both IDs, have no row in the template data. The current rows are
        ' read without a JimushoID or NaibuID filter.
        Dim selectDaiRows() As DataRow
        Dim daiKomokuID As Integer
        Dim logicGw As New ServiceGateway.ZaiKsChukiInputBusinessLogicGW
        Dim selectShoRows() As DataRow
        Dim shoKomokuID As Integer

        '大項目のチェック
        Dim daiKomokuInitData As Zai.Fw.Data.ZaiKessanshoChukiDaiGenponData = logicGw.GetZaiKessanshoChukiDaiGenponData(m_ParentUserContext)
        For i As Integer = 0 To m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai.Count - 1
            daiKomokuID = m_ZaiKessanshoChukiDaiDT.M_ZaiKessanshoChukiDai(i).DaiKomokuID
            selectDaiRows = daiKomokuInitData.M_ZaiKessanshoChukiDaiGenpon.Select(String.Format("JimushoID ='{0}' AND DaiKomokuID ={1}", m_ParentUserContext.JimushoID, daiKomokuID))
            If selectDaiRows Is Nothing OrElse selectDaiRows.Length = 0 Then
                Return True
            End If
        Next

        '小項目のチェック
        Dim shoKomokuInitData As Zai.Fw.Data.ZaiKessanshoChukiShoGenponData = logicGw.GetZaiKessanshoChukiShoGenponData(m_ParentUserContext)
        For i As Integer = 0 To m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho.Count - 1
            daiKomokuID = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho(i).DaiKomokuID
            shoKomokuID = m_ZaiKessanshoChukiShoDT.M_ZaiKessanshoChukiSho(i).ShoKomokuID
            selectShoRows = shoKomokuInitData.M_ZaiKessanshoChukiShoGenpon.Select(String.Format("JimushoID ='{0}' AND DaiKomokuID ={1} AND ShoKomokuID = {2}", m_ParentUserContext.JimushoID, daiKomokuID, shoKomokuID))
            If selectShoRows Is Nothing OrElse selectShoRows.Length = 0 Then
                Return True
            End If
        Next

        ' Reached only when every large and small item matches a template row, so SF6 rebuilds
        ' without a second question.
        Return False

    End Function

#End Region

End Class
