' Written for this build: the templates of dgdHojoKamoku and dgdKanjoKamoku are the designer's .resx entries
' "dgdHojoKamoku.Data" and "dgdKanjoKamoku.Data", which the ElTabelle stand-in can't read. This gives each sheet the
' plainest template the screen's own code reads: one row of two cells. The sub-account sheet shows the chosen
' sub-accounts' code (cell 0, which F10 matches against them) and name (cell 1), as Load writes them; the account
' sheet takes the account code typed or picked in the guide (cell 0, read by F10 and the checks) and shows its name
' (cell 1, written by CellValueChanged). The headers are the words of the code's comments.
Partial Public Class frmZaiMsHojoIkkatsuInput

    ''' <summary>補助科目シートと使用勘定科目一覧シートのテンプレートを1行2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions As String()() = {New String() {"補助コード", "補助名称"}, New String() {"科目コード", "科目名称"}}
        Dim sheets As GrapeCity.Win.ElTabelle.MultiRowSheet() = {Me.dgdHojoKamoku, Me.dgdKanjoKamoku}
        For i As Integer = 0 To sheets.Length - 1
            sheets(i).Template.Cells.MaxColumns = 2
            sheets(i).ColumnHeaders(0).Caption = captions(i)(0)
            sheets(i).ColumnHeaders(1).Caption = captions(i)(1)
            sheets(i).SetColumnWidth(0, 75)
            sheets(i).SetColumnWidth(1, 130)
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
