' Written for this build: what the designer's sheet data of the equity statement page (the .resx entries
' "shtKessanshoKabunushi.Data" and "shtToukiHendouSagaku.Data", which no .resx holds) gave it, as far as the page's
' code names it: 23 rows (RowLast 22; rows 1 and 21 the read-only ones, row 21 the totals SumCell writes), 18 columns:
' the line names (0 for rows 0, 1, 21, 22, else 1), the amounts A-P (2-17, named by the constants Sihonkin to
' JunShisanGokei; the totals D, I, K, N, P SumCell computes), with four header rows (the code renames (2, 0) and
' (12, 1) for layout "2", and reads and writes each column's name in row 3, F6 those of the two reserves 7 and 8).
' The difference sheet is one row under the same columns, with the scroll bars of its book (none).
Partial Public Class frmZaiKsKabunushiShihon

    ''' <summary>株主資本等変動計算書シートを23行18列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim names() As String = {"", "", "資本金", "資本準備金", "その他資本剰余金", "資本剰余金合計", "利益準備金", "積立金1", "積立金2",
                                 "繰越利益剰余金", "利益剰余金合計", "自己株式", "", "その他有価証券評価差額金", "繰延ヘッジ損益",
                                 "評価・換算差額等合計", "新株予約権", "純資産合計"}
        shtKessanshoKabunushi.MaxRows = RowLast + 1
        shtKessanshoKabunushi.MaxColumns = names.Length
        shtKessanshoKabunushi.ColumnHeaders.MaxRows = 4
        shtToukiHendouSagaku.MaxRows = 1
        shtToukiHendouSagaku.MaxColumns = names.Length
        shtToukiHendouSagaku.ColumnHeaders.Visible = False
        shtToukiHendouSagaku.ScrollBars = dgdToukiHendouSagaku.ScrollBars
        shtKessanshoKabunushi.ColumnHeaders(AColumn, 0).Caption = "株主資本"
        shtKessanshoKabunushi.ColumnHeaders(LColumn, 0).Caption = "評価・換算差額等"
        shtKessanshoKabunushi.ColumnHeaders(BColumn, 1).Caption = "資本剰余金"
        shtKessanshoKabunushi.ColumnHeaders(EColumn, 1).Caption = "利益剰余金"
        shtKessanshoKabunushi.ColumnHeaders(KColumn, 1).Caption = "株主資本合計"
        shtKessanshoKabunushi.ColumnHeaders(FColumn, 2).Caption = "その他利益剰余金"
        For column As Integer = 0 To names.Length - 1
            shtKessanshoKabunushi.ColumnHeaders(column, 3).Caption = names(column)
            Dim width As Integer = If(column = 0, 90, If(column = LineItemName, 190, 100))
            shtKessanshoKabunushi.Columns(column).Width = width
            shtToukiHendouSagaku.Columns(column).Width = width
            shtToukiHendouSagaku.Columns(column).Lock = True
        Next
        For Each column As Integer In {DColumn, IColumn, KColumn, NColumn, PColumn}
            shtKessanshoKabunushi.Columns(column).Lock = True
        Next
        shtKessanshoKabunushi.Rows(RowReadOnly1).Lock = True
        shtKessanshoKabunushi.Rows(RowReadOnly2).Lock = True
        MyBase.OnLoad(e)
    End Sub

End Class
