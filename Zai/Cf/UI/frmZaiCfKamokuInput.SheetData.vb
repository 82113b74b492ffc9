' Written for this build: what the designer's sheet data of shtKamokuList (the .resx entry
' "shtKamokuList.Data", which the ElTabelle stand-in can't read) gave the list, as far as the screen's
' code names it: eight columns (KamokuColumn 0 .. RenbanColumn 7), of which the kind (0), add/subtract
' (5) and print (6) cells are combos (Load casts row 0's editors of these three to ComboBoxEditor and
' the others to TextEditor, frmZaiCfKamokuInput.2.vb:62-68); the account and its breakdown ("科目、構成内訳科目",
' .6.vb) with their names; the setting's serial number (7) is the screen's own key, not shown.
Partial Public Class frmZaiCfKamokuInput

    ''' <summary>科目一覧シートを8列(種別・加減・印字列はコンボ、連番列は表示しない)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKamokuList.MaxColumns = RenbanColumn + 1
        Dim captions() As String = {"識別", "科目コード", "科目名", "内訳コード", "内訳科目名", "加減", "引用"}
        Dim widths() As Integer = {60, 80, 180, 80, 180, 60, 90}
        For column As Integer = KamokuColumn To InyoColumn
            Me.shtKamokuList.ColumnHeaders(column, 0).Caption = captions(column)
            Me.shtKamokuList.Columns(column).Width = widths(column)
        Next
        Me.shtKamokuList.Columns(RenbanColumn).Hidden = True
        Me.shtKamokuList.Columns(KamokuColumn).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.shtKamokuList.Columns(KagenColumn).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.shtKamokuList.Columns(InyoColumn).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        MyBase.OnLoad(e)
    End Sub

End Class
