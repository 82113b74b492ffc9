' Written for this build: what the designer's sheet data of shtKamokuList (the .resx entry
' "shtKamokuList.Data", which the ElTabelle stand-in can't read) gave the list, as far as the screen's
' code names it: eight columns (KamokuColumn 0 .. RenbanColumn 7), of which the kind (0), add/subtract
' (5) and print (6) cells are combos (Load casts row 0's editors of these three to ComboBoxEditor and
' the others to TextEditor, frmZaiCfKamokuInput.2.vb:62-68).
Partial Public Class frmZaiCfKamokuInput

    ''' <summary>科目一覧シートを8列(種別・加減・印字列はコンボ)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKamokuList.MaxColumns = RenbanColumn + 1
        Me.shtKamokuList.Columns(KamokuColumn).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.shtKamokuList.Columns(KagenColumn).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.shtKamokuList.Columns(InyoColumn).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        MyBase.OnLoad(e)
    End Sub

End Class
