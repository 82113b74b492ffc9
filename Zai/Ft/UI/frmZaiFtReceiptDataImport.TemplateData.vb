Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

' Written for this build: the template of dgdDataList is the designer's .resx entry "dgdDataList.Data", which no
' .resx here holds. This gives the plainest template the screen's own code reads: one row of the list of images,
' the restore state in column 0 (shown only after a restore, .15.vb), the Japanese and Western date in columns 1 and
' 2 (switched by the date mode, .4.vb), the kind, name, amount or count and its unit, registration number and file
' in columns 3 to 8, the columns from 9 on not shown (.4.vb): the list's other columns, bound by name.
Partial Public Class frmZaiFtReceiptDataImport

    ''' <summary>画像一覧のテンプレートを1行で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        Dim keys As String() = {"Status", "TradeDateWareki", "TradeDate", "DataTypeName", "TradeName", "AmauntOrCount", "Unit", "InvoiceNumber", "FileName"}
        Dim headers As String() = {"復元状態", "取引日", "取引日", "種類", "取引先", "金額・枚数", "", "登録番号", "ファイル名"}
        Dim widths As Integer() = {0, 90, 0, 90, 160, 80, 25, 110, 160}
        Dim column As Integer = 0
        For Each key As String In keys.Concat(New CZaiSharedImportDataListData().C_ZaiSharedImportDataList.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).Where(Function(n) Not keys.Contains(n)))
            layout.Cells.SetKey(key, column, 0)
            layout.Cells(column, 0).Lock = True
            layout.ColumnHeaders(column, 0).Value = If(column < headers.Length, headers(column), "")
            layout.Cells.SetColumnWidth(column, If(column < widths.Length, widths(column), 0))
            column += 1
        Next
        Me.dgdDataList.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
