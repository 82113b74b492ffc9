Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdKoteihiHiritsuInfo is the designer's .resx entry
' "dgdKoteihiHiritsuInfo.Data", which frmZaiKbKoteihiHiritsuInput.resx doesn't hold. This gives the plainest
' template the screen's own code reads and writes: one row of the seven cells its column constants name
' (KamokuCodeColum to YonkiMaeColum: the account's code and name, then the ratio of the current term and of the
' four terms before it), headed with the words of their comments; the code and name are shown only, the ratios
' are whole percentages (DataSave reads them with CInt).
Partial Public Class frmZaiKbKoteihiHiritsuInput

    ''' <summary>固定費比率一覧のテンプレートを1行7列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        Dim headers As String() = {"コード", "科目名", "当期", "前期", "前々期", "3期前", "4期前"}
        Dim widths As Integer() = {50, 180, 70, 70, 70, 70, 70}
        For column As Integer = 0 To headers.Length - 1
            layout.ColumnHeaders(column, 0).Value = headers(column)
            layout.Cells.SetColumnWidth(column, widths(column))
            If column < TokiColum Then
                layout.Cells(column, 0).Lock = True
            Else
                layout.Cells(column, 0).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("##0", "", "", "-", "", "0", "")}
            End If
        Next
        Me.dgdKoteihiHiritsuInfo.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
