Imports GrapeCity.Win.ElTabelle
Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the template of dgdShiwakeDenpyo (13-33 一括置換's preview) is the designer's .resx entry
' "dgdShiwakeDenpyo.Data", which frmZaiSpIkkatsuChikanList.resx doesn't hold (without it the list bound every column of
' the data under its raw name, TanitsuUIKanriID, JimushoID, NaibuID ...). This gives the plainest template the screen's
' code reads and writes: three rows per voucher and twenty columns, the sticky-note cell (19, 2) whose editor
' InitShiwakeDenpyoTemplate sets, and the cells it names by key (EnteringCell, CellNotify, CheckDifference,
' SetSelectedColor) bound to the columns of C_ZaiTannitsuInfo they show: the tick IsSelect at (0, 0), the only cell
' the list enters, a check box over ModeKbn ("1" ticked, "0" not, as btnBaseAffirmation_Click reads it), and beside it
' the voucher's settlement kind, number, month and day, each side's account, sub-account and department codes and
' names and its input kind, rate, tax class and billing kind, the amount over the tax kind and the tax, the summary
' over the special case, the serial number the code matches vouchers on (not shown). Headed with the words of the
' code's comments and of the journal list beside it (frmZaiSpShiwakeList.TemplateData.vb).
Partial Public Class frmZaiSpIkkatsuChikanList

    ''' <summary>置換後の伝票一覧のテンプレートを3行20列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        ' column: header, width, then the key=data field of rows 0, 1 and 2
        Dim columns As String()() = {
            New String() {"選択", "32", "IsSelect=ModeKbn", "KessanKbn=KessanKbn", ""},
            New String() {"伝票番号", "56", "DenpyoNumber=DenpyoNumber", "", ""},
            New String() {"月", "24", "Month=DenpyoMonth", "", ""},
            New String() {"日", "24", "Day=DenpyoDay", "", ""},
            New String() {"借方科目", "56", "KariKamokuCode=KariKamokuCode", "KariHojoCode=KariHojoCode", "KariBumonCode=KariBumonCode"},
            New String() {"科目名・補助名", "96", "KariKamokuName=KariKamokuName", "KariHojoName=KariHojoName", ""},
            New String() {"入力", "32", "KariInput=KariInputKbn", "", ""},
            New String() {"税率", "32", "KariZeiritsu=KariZeiritsuKbn", "", ""},
            New String() {"課税", "32", "KariKazei=KariKazeiKbn", "", ""},
            New String() {"請求", "32", "KariSeikyu=KariSeikyuKbn", "", ""},
            New String() {"貸方科目", "56", "KashiKamokuCode=KashiKamokuCode", "KashiHojoCode=KashiHojoCode", "KashiBumonCode=KashiBumonCode"},
            New String() {"科目名・補助名", "96", "KashiKamokuName=KashiKamokuName", "KashiHojoName=KashiHojoName", ""},
            New String() {"入力", "32", "KashiInput=KashiInputKbn", "", ""},
            New String() {"税率", "32", "KashiZeiritsu=KashiZeiritsuKbn", "", ""},
            New String() {"課税", "32", "KashiKazei=KashiKazeiKbn", "", ""},
            New String() {"請求", "32", "KashiSeikyu=KashiSeikyuKbn", "", ""},
            New String() {"金額", "80", "Kingaku=Kingaku", "ShohizeiTorihikiKbn=ShohizeiTorihikiKbn", "ShohizeiKingaku=ShohizeiKingaku"},
            New String() {"摘要", "180", "Tekiyo=Tekiyo", "", "TokureiName=TokureiName"},
            New String() {"通番", "0", "SerialNumber=SerialNumber", "", ""},
            New String() {"付箋", "40", "", "", "FusenColorKbn"}}
        Jalnorex.Ixvorio.Framework.UI.TemplateColumns.LayOut(layout, columns)
        ' a voucher's three rows in the row header, whose heights GetDispRowCount adds up
        layout.RowHeaders(0, 2).Value = Nothing
        layout.Cells(0, 0).Editor = New CheckBoxEditor() With {.TrueValue = "1", .FalseValue = "0"}
        Dim amount As New NumberFormat("#,##0", "", "", "-", "", "", "")
        layout.Cells(16, 0).Editor = New NumberEditor() With {.DisplayFormat = amount}
        layout.Cells(16, 2).Editor = New NumberEditor() With {.DisplayFormat = amount}
        Me.dgdShiwakeDenpyo.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
