Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeDenpyo (the voucher list above the input area) is the designer's
' .resx entry "dgdShiwakeDenpyo.Data", which frmZaiSwZaimu2Input.resx doesn't hold. This gives the plainest template
' the screen's own code reads and writes: three rows per voucher and the 21 columns its code addresses by position
' (InitShiwakeDenpyoTemplate .5.vb: the closing mark (0,1), the sticky-note combos (2,1) and (20,2), the fintech mark
' (3,1), the amounts (16,0) and (17,2), the summary (18,2), the additional information (19,2); ReBindShiwakeDenpyo
' .7.vb: "削" in (0,0)), with the cells it names (Key1 the lock mark, Key3_3 the additional information, Key12-Key15
' the debit side's input kind, tax category, billing kind and its name, Key21-Key24 the credit side's, Key26/Key29 the
' sides' rates, Key27 the tax amount: the cells it empties where no consumption tax applies) bound to the columns of
' C_ZaiTannitsuInfo they show, laid out as the input area below (voucher, debit, credit, amount, summary) and headed
' with its words (the marks' columns with the words of its comments: lock, sticky note, fintech link, additional
' information).
Partial Public Class frmZaiSwZaimu2Input

    ''' <summary>仕訳一覧のテンプレートを3行21列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        ' column: header, width, then the data field of rows 0, 1 and 2 (a key name in front of "=")
        Dim columns As String()() = {
            New String() {"削", "24", "DeleteKbnName", "KessanKbnName", ""},
            New String() {"鍵", "20", "Key1=", "", ""},
            New String() {"付箋", "32", "", "FusenColorKbn", ""},
            New String() {"連携", "32", "", "", ""},
            New String() {"No.", "44", "DenpyoNumber", "", ""},
            New String() {"月", "24", "DenpyoMonth", "", ""},
            New String() {"日", "24", "DenpyoDay", "", ""},
            New String() {"借方", "44", "KariKamokuCode", "KariHojoCode", "Key12=KariInputKbnName"},
            New String() {"科目名", "80", "KariKamokuName", "KariHojoName", "Key26=KariZeiritsuKbnName"},
            New String() {"課区", "56", "", "", "Key13=KariKazeiKbnName"},
            New String() {"請求", "32", "", "", "Key14=KariSeikyuKbn"},
            New String() {"名称", "44", "", "", "Key15=KariSeikyuKbnName"},
            New String() {"貸方", "44", "KashiKamokuCode", "KashiHojoCode", "Key21=KashiInputKbnName"},
            New String() {"科目名", "80", "KashiKamokuName", "KashiHojoName", "Key29=KashiZeiritsuKbnName"},
            New String() {"課区", "56", "", "", "Key22=KashiKazeiKbnName"},
            New String() {"請求", "32", "", "", "Key23=KashiSeikyuKbn"},
            New String() {"金額", "80", "Kingaku", "", "Key24=KashiSeikyuKbnName"},
            New String() {"消費税額", "72", "ShohizeiTorihikiKbn", "", "Key27=ShohizeiKingaku"},
            New String() {"摘要", "96", "", "", "Tekiyo"},
            New String() {"付加", "36", "Key3_3=", "", ""},
            New String() {"付箋", "32", "", "", "FusenColorKbn"}}
        Jalnorex.Ixvorio.Framework.UI.TemplateColumns.LayOut(layout, columns)
        layout.RowHeaders(0, 0).Value = Nothing
        layout.RowHeaders(0, 2).Value = Nothing
        Dim amount As New NumberFormat("#,##0", "", "", "-", "", "", "")
        layout.Cells(16, 0).Editor = New NumberEditor() With {.DisplayFormat = amount}
        layout.Cells(17, 2).Editor = New NumberEditor() With {.DisplayFormat = amount}
        Me.dgdShiwakeDenpyo.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
