Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: what the designer's sheet data of shtSearchPattern (the .resx entry
' "shtSearchPattern.Data", which the ElTabelle stand-in can't read) gave the pattern list, as far as the
' screen's code names it: PatternMax + 1 rows (SetPlace fills and blanks rows 0 to PatternMax) of three
' columns, the run check box (0, its change is CellNotify ChangeCheckBox), the pattern name (1, a read-only text
' editor: the name is set through the setting, and the row insert casts the cell's editor to a TextEditor) and the
' setting button (2, CellNotify ButtonClick opens the pattern's setting).
Partial Public Class frmZaiKcShiwakeErrorCheckShiji

    ''' <summary>検索パターン一覧を3列(実行チェック・パターン名・設定ボタン)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtSearchPattern.MaxColumns = 3
        Me.shtSearchPattern.MaxRows = PatternMax + 1
        Me.shtSearchPattern.Columns(0).Caption = "実行"
        Me.shtSearchPattern.Columns(1).Caption = "検索パターン名"
        Me.shtSearchPattern.Columns(2).Caption = "設定"
        Me.shtSearchPattern.Columns(1).Width = 240
        Me.shtSearchPattern.Columns(0).Editor = New CheckBoxEditor()
        Me.shtSearchPattern.Columns(1).Editor = New TextEditor() With {.ReadOnly = True}
        Me.shtSearchPattern.Columns(2).Editor = New ButtonEditor() With {.Caption = "設定"}
        MyBase.OnLoad(e)
    End Sub

End Class
