Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeDenpyo (the vouchers 01-36's journal search found) is the designer's
' .resx entry "dgdShiwakeDenpyo.Data", which frmZaiMsShiwakeListZaimu2.resx doesn't hold (without it the list showed
' no headings and no voucher). This gives the plainest template the screen's own code reads and writes: three rows per
' voucher and the columns ShiwakeColumn names (the tick (0,0) CellNotify reads, the settlement mark 1, number 2, month
' 3; the sides' input kind (6,2)/(11,2) ReBindShiwakeList compares with 税外, tax category (8,2)/(13,2) it reads as a
' code, billing category (9,2)/(14,2) it empties and colours; the note (19,2) InitShiwakeDenpyoTemplate gives its image
' list), the cells it names (Key12-Key15 and Key21-Key24 the sides' row-2 cells, Key26/Key27 the tax amount and the
' special-case name: the cells it empties without consumption tax; Key90/Key91 the sides' rate codes it checks, in the
' two hidden columns before the note), the day and the sides' codes and names between them, each bound to the column of
' C_ZaiTannitsuInfo it shows, and headed with the words of ShiwakeColumn's comments and of 01-36's line list.
Partial Public Class frmZaiMsShiwakeListZaimu2

    ''' <summary>登録仕訳選択一覧のテンプレートを3行20列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        ' column: header, width, then the data field of rows 0, 1 and 2 (a key name in front of "=")
        Dim columns As String()() = {
            New String() {"選択", "32", "SelectItem", "", ""},
            New String() {"決算区分", "52", "KessanKbnName", "", ""},
            New String() {"伝票番号", "52", "DenpyoNumber", "", ""},
            New String() {"月", "24", "DenpyoMonth", "", ""},
            New String() {"日", "24", "DenpyoDay", "", ""},
            New String() {"借方", "44", "KariKamokuCode", "KariHojoCode", "KariBumonCode"},
            New String() {"科目名", "80", "KariKamokuName", "KariHojoName", "Key12=KariInputKbnName"},
            New String() {"税率", "40", "", "", "Key13=KariZeiritsuKbnName"},
            New String() {"課税区分", "52", "", "", "Key14=KariKazeiKbn"},
            New String() {"請求", "36", "", "", "Key15=KariSeikyuKbnCode"},
            New String() {"貸方", "44", "KashiKamokuCode", "KashiHojoCode", "KashiBumonCode"},
            New String() {"科目名", "80", "KashiKamokuName", "KashiHojoName", "Key21=KashiInputKbnName"},
            New String() {"税率", "40", "", "", "Key22=KashiZeiritsuKbnName"},
            New String() {"課税区分", "52", "", "", "Key23=KashiKazeiKbn"},
            New String() {"請求", "36", "", "", "Key24=KashiSeikyuKbnCode"},
            New String() {"金額", "90", "Kingaku", "", "Key26=ShohizeiKingaku"},
            New String() {"摘要", "130", "Tekiyo", "", "Key27=TokureiName"},
            New String() {"", "0", "Key90=KariZeiritsuKbn", "", ""},
            New String() {"", "0", "Key91=KashiZeiritsuKbn", "", ""},
            New String() {"付箋", "40", "", "", "FusenColorKbn"}}
        Jalnorex.Ixvorio.Framework.UI.TemplateColumns.LayOut(layout, columns)
        ' GetDispRowCount counts a voucher's height over the row headers' three rows.
        layout.RowHeaders(0, 2).Value = Nothing
        layout.Cells(ShiwakeColumn.SelectCheck, 0).Editor = New CheckBoxEditor()
        Dim amount As New NumberFormat("#,##0", "", "", "-", "", "", "")
        layout.Cells(15, 0).Editor = New NumberEditor() With {.DisplayFormat = amount}
        layout.Cells(15, 2).Editor = New NumberEditor() With {.DisplayFormat = amount}
        Me.dgdShiwakeDenpyo.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
