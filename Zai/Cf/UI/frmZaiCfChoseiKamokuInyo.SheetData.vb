' Written for this build: the layout of shtKamokuList is the designer's .resx entry "shtKamokuList.Data", which the
' ElTabelle stand-in can't read; with its one column Load's SetSheet found no combo in the kind and use columns and
' stopped ("Specified cast is not valid."), leaving no row. This gives it the seven columns the control's code names
' (ShikibetsuKamokuKbnColum 0 .. RenbanColum 6), as its sibling frmZaiCfKamokuInput.SheetData.vb gives the CF account
' settings: the kind (勘定 / 合計, KbnNameID 38) and the use (KbnNameID 24) are combos whose items comboBoxListCreate
' fills, the account and sub-account codes text cells (OpenGuide sets their length), each followed by its name; the
' setting's serial number (Renban) is the control's own key, not shown.
Partial Public Class frmZaiCfChoseiKamokuInyo

    ''' <summary>科目一覧シートを7列(識別・引用列はコンボ、連番列は表示しない)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtKamokuList.MaxColumns = RenbanColum + 1
        Dim captions() As String = {"識別", "科目コード", "科目名", "補助コード", "補助科目名", "引用"}
        Dim widths() As Integer = {50, 70, 130, 70, 100, 75}
        For column As Integer = ShikibetsuKamokuKbnColum To InyoKbnColum
            Me.shtKamokuList.ColumnHeaders(column, 0).Caption = captions(column)
            Me.shtKamokuList.Columns(column).Width = widths(column)
        Next
        Me.shtKamokuList.Columns(RenbanColum).Hidden = True
        Me.shtKamokuList.Columns(ShikibetsuKamokuKbnColum).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        Me.shtKamokuList.Columns(InyoKbnColum).Editor = New GrapeCity.Win.ElTabelle.Editors.ComboBoxEditor()
        MyBase.OnLoad(e)
    End Sub

End Class
