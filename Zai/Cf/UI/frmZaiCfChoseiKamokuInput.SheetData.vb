' Written for this build: what the designer's sheet data of shtChoseiKamokuList (the .resx entry
' "shtChoseiKamokuList.Data", which the ElTabelle stand-in can't read) gave the list, as far as the
' screen's code names it: five columns, code (0), name (1), category (2), remarks (3) and the hidden
' internal ID (4, "The hidden ID column"); the category cells are combos, whose items SetComboBox
' fills (it casts row 0's editor to a ComboBoxEditor, .vb:1797).
Partial Public Class frmZaiCfChoseiKamokuInput

    ''' <summary>科目一覧シートを5列(区分列はコンボ)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtChoseiKamokuList.MaxColumns = ColKamokuNaibuID + 1
        Dim captions() As String = {"コード", "調整科目", "区分", "備考"}
        Dim widths() As Integer = {60, 260, 200, 300}
        For column As Integer = 0 To ColBiko
            Me.shtChoseiKamokuList.ColumnHeaders(column, 0).Caption = captions(column)
            Me.shtChoseiKamokuList.Columns(column).Width = widths(column)
        Next
        Me.shtChoseiKamokuList.Columns(ColKamokuNaibuID).Hidden = True
        Me.shtChoseiKamokuList.Columns(ColKamokuKbn).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        MyBase.OnLoad(e)
    End Sub

End Class
