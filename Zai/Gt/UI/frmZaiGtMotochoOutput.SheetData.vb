Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the layout of the 検索元帳 sheet shtTekiyo is the designer's .resx entry "shtTekiyo.Data",
' which the ElTabelle stand-in can't read (one narrow unheaded column of one row). This gives it what F9 reads
' (frmZaiGtMotochoOutput.4.vb: Tekiyo1-10 from (0, 0)-(0, 9), KaishiZandaka1-10 from (1, 0)-(1, 9)) and
' SetKaishiZandaka writes (the account's opening balance in (1, 0)): ten rows of two columns, the summary to search
' for and its opening balance, a number cell, headed as the ledger display's search items (摘要, 開始残高).
Partial Public Class frmZaiGtMotochoOutput

    ''' <summary>摘要・開始残高の2列10行で摘要シートを始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtTekiyo.MaxRows = 10
        Me.shtTekiyo.MaxColumns = 2
        Me.shtTekiyo.Columns(0).Caption = "摘要"
        Me.shtTekiyo.Columns(0).Width = 300
        Me.shtTekiyo.Columns(1).Caption = "開始残高"
        Me.shtTekiyo.Columns(1).Width = 136
        Me.shtTekiyo.Columns(1).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
        MyBase.OnLoad(e)
    End Sub

End Class
