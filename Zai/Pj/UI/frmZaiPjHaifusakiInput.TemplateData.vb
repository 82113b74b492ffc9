' Written for this build: the pieces of the designer's templates of dgdKansetsuhi and dgdHaifusakiProject (the
' .resx entries "dgdKansetsuhi.Data" / "dgdHaifusakiProject.Data", which the ElTabelle stand-in can't read) that
' the screen's code relies on. dgdKansetsuhi: one row of the seven cells of ListColKansetsuhi, which Initialize
' binds (code, name, furigana, allocation basis, parent code and name, internal ID); the allocation-basis cell
' (template cell 3,0) is a combo, whose items Initialize fills from the KbnName rows
' (frmZaiPjHaifusakiInput.vb:809-816).
' dgdHaifusakiProject: one row of the two cells Initialize binds, the project's code and name.
Partial Public Class frmZaiPjHaifusakiInput

    ''' <summary>間接費一覧(7列)と配賦先プロジェクト一覧(2列)のテンプレートを始めてから読み込みます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        With Me.dgdKansetsuhi.Template
            .Cells.MaxColumns = ListColKansetsuhi.BumonNaibuID + 1
            .Cells(ListColKansetsuhi.Haifukijun, 0).Editor = New GrapeCity.Win.ElTabelle.Editors.SuperiorComboEditor()
            .ColumnHeaders(ListColKansetsuhi.Code, 0).Text = "部門コード"
            .ColumnHeaders(ListColKansetsuhi.Name, 0).Text = "部門名"
            .ColumnHeaders(ListColKansetsuhi.Furigana, 0).Text = "フリガナ"
            .ColumnHeaders(ListColKansetsuhi.Haifukijun, 0).Text = "配賦基準"
            .ColumnHeaders(ListColKansetsuhi.ParentCode, 0).Text = "上位部門コード"
            .ColumnHeaders(ListColKansetsuhi.ParentName, 0).Text = "上位部門名"
        End With
        With Me.dgdHaifusakiProject.Template
            .Cells.MaxColumns = 2
            .ColumnHeaders(0, 0).Text = "部門コード"
            .ColumnHeaders(1, 0).Text = "部門名"
        End With
        MyBase.OnLoad(e)
    End Sub

End Class
