' Written for this build: the layout of shtShisanhyo is the designer's .resx entry "shtShisanhyo.Data", which the
' ElTabelle stand-in can't read. This gives the eight columns SetData binds (with DataShowHeadings off, so the
' headings are the sheet's own): the account code (0), the opening bracket (1), the account's display name (2), the
' closing bracket (3), and the four amounts, the balance of the month before (4), the month's debits (5) and credits
' (6) and the month's balance (7), number cells with thousands separators, headed as the trial balance prints them.
' The screen only shows the figures (it saves none), so its cells are locked.
Imports GrapeCity.Win.ElTabelle.Editors

Partial Public Class frmZaiSwShisanhyoKanjoShukei

    ''' <summary>試算表（勘定集計）シートを8列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim captions() As String = {"コード", "", "科目名", "", "前月残高", "借方発生", "貸方発生", "当月残高"}
        Dim widths() As Integer = {60, 14, 220, 14, 110, 110, 110, 110}
        Me.shtShisanhyo.MaxColumns = captions.Length
        For i As Integer = 0 To captions.Length - 1
            Me.shtShisanhyo.Columns(i).Caption = captions(i)
            Me.shtShisanhyo.Columns(i).Width = widths(i)
            Me.shtShisanhyo.Columns(i).Lock = True
            If i >= 4 Then
                Me.shtShisanhyo.Columns(i).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
            End If
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
