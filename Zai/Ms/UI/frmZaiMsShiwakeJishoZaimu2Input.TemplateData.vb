Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeJishoMeisai (the dictionary's line list above the input area) is the
' designer's .resx entry "dgdShiwakeJishoMeisai.Data", which frmZaiMsShiwakeJishoZaimu2Input.resx doesn't hold. This
' gives the plainest template the screen's own code reads: three rows a line and the 13 columns InitForm (.12.vb)
' borders (0-1 | debit 2-6 | credit 7-10 and the amount 11 | the summary 12), the amount (11,0) and tax (11,2) number
' cells it recolours, the row-2 cells ReBindShiwakeDenpyo (.16.vb) reads and empties (the sides' input kind (2,2)/(7,2)
' it compares with 外税, tax rate (3,2)/(8,2), tax category (4,2)/(9,2) it passes to GetSeikyuKbn, its name (5,2)/(10,2)),
' the keys it names (Key19/Key20 the hidden cells, Key21/Key22 the sides' billing codes, Key23 the invoice number),
' bound to the columns of V_ZaiShiwakeJishoMeisai they show, and headed with the words of its comments.
Partial Public Class frmZaiMsShiwakeJishoZaimu2Input

    ''' <summary>仕訳辞書明細一覧のテンプレートを3行13列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        layout.Cells.MaxRows = 3
        ' column: header, width, then the data field of rows 0, 1 and 2 (a key name in front of "=")
        Dim columns As String()() = {
            New String() {"", "0", "Key19=", "", ""},
            New String() {"", "0", "Key20=", "", ""},
            New String() {"借方", "44", "KariKamokuCode", "KariHojoCode", "KariInputKbnName1"},
            New String() {"科目名", "90", "KariKamokuName", "KariHojoName", "KariZeiritsuName"},
            New String() {"部門", "44", "KariBumonCode", "", "KariKazeiKbn"},
            New String() {"課税区分", "70", "KariBumonName", "", "KariKazeiKbnName1"},
            New String() {"請求", "36", "", "", "Key21=KariSeikyuKbnCode"},
            New String() {"貸方", "44", "KashiKamokuCode", "KashiHojoCode", "KashiInputKbnName1"},
            New String() {"科目名", "90", "KashiKamokuName", "KashiHojoName", "KashiZeiritsuName"},
            New String() {"部門", "44", "KashiBumonCode", "", "KashiKazeiKbn"},
            New String() {"課税区分", "70", "KashiBumonName", "Key22=KashiSeikyuKbnCode", "KashiKazeiKbnName1"},
            New String() {"金額", "90", "Kingaku", "", "ShohizeiKingaku"},
            New String() {"摘要", "200", "Tekiyo", "Key23=InvoiceNumber", ""}}
        Jalnorex.Ixvorio.Framework.UI.TemplateColumns.LayOut(layout, columns)
        ' GetDispRowCount counts a line's height over the row headers' three rows.
        layout.RowHeaders(0, 2).Value = Nothing
        Dim amount As New NumberFormat("#,##0", "", "", "-", "", "", "")
        layout.Cells(11, 0).Editor = New NumberEditor() With {.DisplayFormat = amount}
        layout.Cells(11, 2).Editor = New NumberEditor() With {.DisplayFormat = amount}
        Me.dgdShiwakeJishoMeisai.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
