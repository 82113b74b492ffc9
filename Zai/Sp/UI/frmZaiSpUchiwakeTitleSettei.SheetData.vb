' Written for this build: the layout of shtUchiwakeTitleSettei is the designer's .resx entry "shtUchiwakeTitleSettei.Data",
' which the ElTabelle stand-in can't read (one narrow unheaded column). This gives the plainest layout the screen's own code
' reads and writes: the Designer's one column of nine rows (MaxColumns 1, MaxRows 9), where Load sets and Closing reads each
' breakdown's title (UchiwakeHyodai of rows 1 to 9), headed 内訳表題 as the code names it, as wide as the 322-pixel sheet.
Partial Public Class frmZaiSpUchiwakeTitleSettei

    ''' <summary>内訳表題シートを1列(内訳表題)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtUchiwakeTitleSettei.Columns(0).Caption = "内訳表題"
        Me.shtUchiwakeTitleSettei.Columns(0).Width = 300
        MyBase.OnLoad(e)
    End Sub

End Class
