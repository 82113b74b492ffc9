' Written for this build: the layout of shtToukiHendouSagaku is the designer's .resx entry "shtToukiHendouSagaku.Data",
' which the ElTabelle stand-in can't read. This gives the columns of the table Load binds (menzeiShiireData, one row per
' tax rate and tax category), each by its DataField and headed by its field's words: the rate's name (Zeiritsu), the tax
' category (KazeiKbn), the debit and credit tax of the entries (Kari/KashiShohizeigaku), the part of each that is
' transferred (Kari/KashiFurikaegaku) and the debit less the credit of it (FurikaegakuTotal); the amounts number cells
' with thousands separators. ZeiritsuKbn is only the view's sort key. The dialog only shows the figures (its OK closes
' it), so its cells are locked.
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiSwInvoiceKeikasochi

    ''' <summary>経過措置 期末残高確認シートを7列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim fields() As String = {"Zeiritsu", "KazeiKbn", "KariShohizeigaku", "KashiShohizeigaku", "KariFurikaegaku", "KashiFurikaegaku", "FurikaegakuTotal"}
        Dim captions() As String = {"税率", "課税区分", "借方消費税額", "貸方消費税額", "借方振替額", "貸方振替額", "振替額合計"}
        Dim widths() As Integer = {80, 80, 110, 110, 110, 110, 110}
        Me.shtToukiHendouSagaku.MaxColumns = fields.Length
        For i As Integer = 0 To fields.Length - 1
            Me.shtToukiHendouSagaku.Columns(i).DataField = fields(i)
            Me.shtToukiHendouSagaku.Columns(i).Caption = captions(i)
            Me.shtToukiHendouSagaku.Columns(i).Width = widths(i)
            Me.shtToukiHendouSagaku.Columns(i).Lock = True
            If i >= 2 Then
                Me.shtToukiHendouSagaku.Columns(i).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
            End If
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
