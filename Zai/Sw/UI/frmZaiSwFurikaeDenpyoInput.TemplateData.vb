Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdDenpyoList (the voucher's lines above the input area) is the designer's
' .resx entry "dgdDenpyoList.Data", which frmZaiSwFurikaeDenpyoInput.resx doesn't hold. This gives the plainest template
' the screen's own code reads and writes: three rows per line and the 23 columns its code addresses by position (the
' line's MeisaiID in (0,0), ReBindShiwakeDenpyo .21.vb; the debit side columns 1 to 11 and the credit side 12 to 22 with
' their descriptions from column 8 and 12, four columns each, MouseMoveTekiyoLabel .24.vb; the amounts' number cells
' (1,0) and (21,0) and the tax amounts' (2,2) and (22,2), the sticky-note combos (9,2) and (13,2) and the fintech marks
' (10,2) and (14,2), InitShiwakeDenpyoTemplate .12.vb), with the cells it names (Key4/Key21 the sides' first cells,
' Key13/Key17 the descriptions, Key15_1/Key19_1 the additional information marks, Key9-Key12 and Key26-Key29 the
' sides' input kind, tax rate, tax category and billing kind, Key2/Key3 and Key31/Key32 the sides' tax transaction
' kind and tax amount: the cells it empties where no consumption tax applies) bound to the columns of
' C_ZaiFurikaeInfo they show (the description's last column the confirmation mark, as in the input area), debit left
' and credit right as a transfer voucher, headed with the words of the input area below (借方, 貸方, 金額, 消費税額,
' 税率, 課区, 請求, 摘要, 付箋, 確ﾏｰｸ; 付加 as frmZaiSwZaimu2Input's piece) and of the form's comment on the line's
' ID (明細).
Partial Public Class frmZaiSwFurikaeDenpyoInput

    ''' <summary>振替伝票一覧のテンプレートを3行23列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        ' column: header, width, then the data field of rows 0, 1 and 2 (a key name in front of "=")
        Dim columns As String()() = {
            New String() {"明細", "32", "MeisaiID", "", ""},
            New String() {"金額", "64", "KariKingaku", "", ""},
            New String() {"消費税額", "52", "Key2=KariShohizeiTorihikiKbn", "", "Key3=KariShohizeiKingaku"},
            New String() {"借方", "32", "Key4=KariKamokuCode", "KariHojoCode", "KariBumonCode"},
            New String() {"科目名", "64", "KariKamokuName", "KariHojoName", "Key9=KariInputKbnName"},
            New String() {"税率", "28", "", "", "Key10=KariZeiritsuKbnName"},
            New String() {"課区", "28", "", "", "Key11=KariKazeiKbn"},
            New String() {"請求", "28", "", "", "Key12=KariSeikyuKbn"},
            New String() {"摘要", "72", "Key13=KariTekiyo", "", ""},
            New String() {"付箋", "28", "", "", "KariFusenColorKbn"},
            New String() {"付加", "28", "", "", "Key15_1="},
            New String() {"確ﾏｰｸ", "36", "", "", "KariKakuninMarkName"},
            New String() {"摘要", "72", "Key17=KashiTekiyo", "", ""},
            New String() {"付箋", "28", "", "", "KashiFusenColorKbn"},
            New String() {"付加", "28", "", "", "Key19_1="},
            New String() {"確ﾏｰｸ", "36", "", "", "KashiKakuninMarkName"},
            New String() {"貸方", "32", "Key21=KashiKamokuCode", "KashiHojoCode", "KashiBumonCode"},
            New String() {"科目名", "64", "KashiKamokuName", "KashiHojoName", "Key26=KashiInputKbnName"},
            New String() {"税率", "28", "", "", "Key27=KashiZeiritsuKbnName"},
            New String() {"課区", "28", "", "", "Key28=KashiKazeiKbn"},
            New String() {"請求", "28", "", "", "Key29=KashiSeikyuKbn"},
            New String() {"金額", "64", "KashiKingaku", "", ""},
            New String() {"消費税額", "52", "Key31=KashiShohizeiTorihikiKbn", "", "Key32=KashiShohizeiKingaku"}}
        Jalnorex.Ixvorio.Framework.UI.TemplateColumns.LayOut(layout, columns)
        layout.RowHeaders(0, 0).Value = Nothing
        layout.RowHeaders(0, 2).Value = Nothing
        Dim amount As New NumberFormat("#,##0", "", "", "-", "", "", "")
        For Each cell As Integer() In {New Integer() {1, 0}, New Integer() {2, 2}, New Integer() {21, 0}, New Integer() {22, 2}}
            layout.Cells(cell(0), cell(1)).Editor = New NumberEditor() With {.DisplayFormat = amount}
        Next
        Me.dgdDenpyoList.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
