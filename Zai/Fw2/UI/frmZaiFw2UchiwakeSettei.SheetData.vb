' Written for this build: the layout of shtUchiwakeSettei is the designer's .resx entry "shtUchiwakeSettei.Data", which
' the ElTabelle stand-in can't read (two narrow unheaded columns). This gives the plainest layout the dialog's own code
' reads and writes: the Designer's ten rows of two columns (MaxColumns 2, MaxRows 10), one row per breakdown 1 to 10: its
' name (0, which Load writes for rows 6 to 9 by the account system) and its output (1, where GetGokeiUchiwake puts each
' row's list of choices and the stored one, and SetGokeiUchiwake reads the chosen one), headed 出力設定 as the note under
' the dialog names it; the two fit the 386-pixel sheet.
Partial Class frmZaiFw2UchiwakeSettei

    ''' <summary>内訳設定シートを内訳・出力設定の2列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtUchiwakeSettei.Columns(0).Caption = "内訳"
        Me.shtUchiwakeSettei.Columns(0).Lock = True
        Me.shtUchiwakeSettei.Columns(0).Width = 200
        Me.shtUchiwakeSettei.Columns(1).Caption = "出力設定"
        Me.shtUchiwakeSettei.Columns(1).Width = 166
        MyBase.OnLoad(e)
    End Sub

End Class
