' Moves the open dropdown list's selection one item down or up, echoing the chosen code into the
' active grid cell, and copies a closed guide's chosen code and name into a rule row. The key
' handlers do nothing while the dropdown form is hidden.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

' 科目マッピング設定(ﾌｧｲﾙ・銀行用): ドロップダウンリストのキー操作、ガイド確定の科目行への反映、
' ドロップダウンの１行の最大文字数(DropdownShow の引数)
Partial Public Class frmZaiFtMappingBankFileInput

    ''' <summary>ドロップダウンリスト１行の最大文字数</summary>
    Private Enum DataNo
        No6 = 6
        No7 = 7
        No8 = 8
    End Enum

    ''' <summary>
    ''' 開いているドロップダウンリストで次の項目を選択し、その「:」の前をセルに表示します。
    ''' </summary>
    Private Sub DropDownListboxKeysDown()
        If Not DropDownListFrom.Visible Then Return
        If DropDownListbox.SelectedIndex < DropDownListbox.Items.Count - 1 Then
            DropDownListbox.SelectedIndex += 1
            ' Only the text before the first colon is shown, so "101:Cash" puts "101". An item
            ' without a colon shows whole.
            dgdKamokuMapping.ActiveCell.Text = DropDownListbox.SelectedItem.ToString.Split(":"c)(0)
        End If
    End Sub

    ''' <summary>
    ''' 開いているドロップダウンリストで前の項目を選択し、その「:」の前をセルに表示します。
    ''' </summary>
    Private Sub DropDownListboxKeysUp()
        If Not DropDownListFrom.Visible Then Return
        If DropDownListbox.SelectedIndex > 0 Then
            DropDownListbox.SelectedIndex -= 1
            dgdKamokuMapping.ActiveCell.Text = DropDownListbox.SelectedItem.ToString.Split(":"c)(0)
        End If
    End Sub

    ''' <summary>
    ''' ガイドを閉じ、選んだ行のコード(と名称)を指定行のセルに設定します。選択が無ければ何もしません。
    ''' </summary>
    Private Sub DeleteGuideAndSetData(ByVal guide As JalnorexGuide2, ByVal mrowIndex As Integer, ByVal codeCell As CellName, ByVal nameCell As CellName)
        Dim ds As DataSet = guide.DeleteGuide()
        If ds Is Nothing Then Return
        Dim table As DataTable = ds.Tables(0)
        ' Only the first row is read, so a returned table needs at least one row.
        GetMCell(codeCell, mrowIndex).Text = NullReplace.NStr(table(0)("Code"))
        ' Without a Name column the name cell keeps its old text.
        If table.Columns.Contains("Name") Then
            GetMCell(nameCell, mrowIndex).Text = NullReplace.NStr(table(0)("Name"))
        End If
    End Sub

End Class
