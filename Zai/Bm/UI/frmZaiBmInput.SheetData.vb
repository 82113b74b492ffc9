' Written for this build: what the designer's sheet data of shtBumonInfo (the .resx entry "shtBumonInfo.Data",
' which the ElTabelle stand-in can't read) gave the sheet, as far as the screen's code names it: nineteen
' columns, the level (SheetColumn.Level 0, "「階層」" in the screen's own label), the code (1), the name's
' columns 2-17 (a level-L name starts at column 10 - L, GetColumnIndexBumonName, and SetParam(0, 2, 8, 8)
' merges it up to column 17) and the reading (Furigana 18). The screen sets the rows.
Partial Public Class frmZaiBmInput

    ''' <summary>部門シートを19列(階層・コード・部門名16列・フリガナ)で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtBumonInfo.MaxColumns = SheetColumn.Furigana + 1
        Me.shtBumonInfo.Columns(SheetColumn.Level).Caption = "階層"
        Me.shtBumonInfo.Columns(SheetColumn.Level).Width = 40
        Me.shtBumonInfo.Columns(SheetColumn.Code).Caption = "コード"
        Me.shtBumonInfo.Columns(SheetColumn.Code).Width = 56
        ' A level's indent is one narrow column; a level-0 name fills column 10, over which every name is merged.
        For column As Integer = SheetColumn.Code + 1 To SheetColumn.Furigana - 1
            Me.shtBumonInfo.Columns(column).Width = If(column < SheetColumn.Name, 16, If(column = SheetColumn.Name, 150, 0))
        Next
        Me.shtBumonInfo.Columns(SheetColumn.Name).Caption = "部門名"
        Me.shtBumonInfo.Columns(SheetColumn.Furigana).Caption = "フリガナ"
        Me.shtBumonInfo.Columns(SheetColumn.Furigana).Width = 110
        MyBase.OnLoad(e)
    End Sub

End Class
