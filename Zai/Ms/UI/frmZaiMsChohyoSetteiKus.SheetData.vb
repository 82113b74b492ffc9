Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the layout of shtUchiwakeshoName is the designer's .resx entry "shtUchiwakeshoName.Data",
' which the ElTabelle stand-in can't read. This gives the plainest layout the screen's own code reads: its three
' columns (SheetColumn): the statement's name (0), whether it is made (1, a check box of CheckBoxOn/CheckBoxOff, whose
' change enables the row's button) and the setting button (2, whose press opens the statement's settings), headed with
' the words of SheetColumn's comments.
Partial Public Class frmZaiMsChohyoSetteiKus

    ''' <summary>内訳書名称シートを3列(名称・作成区分・設定ボタン)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtUchiwakeshoName.MaxColumns = 3
        Me.shtUchiwakeshoName.Columns(0).Caption = "名称"
        Me.shtUchiwakeshoName.Columns(0).Width = 270
        Me.shtUchiwakeshoName.Columns(1).Caption = "作成区分"
        Me.shtUchiwakeshoName.Columns(1).Editor = New CheckBoxEditor() With {.TrueValue = CheckBoxOn, .FalseValue = CheckBoxOff}
        Me.shtUchiwakeshoName.Columns(1).Width = 80
        Me.shtUchiwakeshoName.Columns(2).Caption = "設定"
        Me.shtUchiwakeshoName.Columns(2).Editor = New ButtonEditor() With {.Caption = "設定"}
        Me.shtUchiwakeshoName.Columns(2).Width = 60
        MyBase.OnLoad(e)
    End Sub

End Class
