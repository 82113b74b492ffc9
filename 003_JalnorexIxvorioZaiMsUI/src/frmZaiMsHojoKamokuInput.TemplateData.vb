' Written for this build: the template of dgdHojoKamoku is the designer's .resx entry
' "dgdHojoKamoku.Data", which the ElTabelle stand-in can't read. This gives the plainest template the
' screen's own code reads: one row of the ten cells HojoColumn names (SetHojoKamoku and DataSave read
' and write cells 0-9 of each line by index; SetCboList gives cells 5-9 their combos). Without it the
' sheet shows no cell to type a sub-account into.
Partial Public Class frmZaiMsHojoKamokuInput

    ''' <summary>補助科目一覧のテンプレートを1行10列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.dgdHojoKamoku.Template.Cells.MaxColumns = HojoColumn.TokureiName + 1
        MyBase.OnLoad(e)
    End Sub

End Class
