' Written for this build: the layout of shtUketoritegata is the designer's .resx entry "shtUketoritegata.Data", which
' the ElTabelle stand-in can't read. This gives the columns of SheetColumn, two rows a sub-account: code, name, the bank
' guide's code, the paying bank's name over its branch's on the record's second row, headed in the words of the code's
' comments, its bank guide and the workbook the statement prints to (070 ZaiMsKakuchoHojoOutputEdit).
Partial Public Class frmZaiMsKusUketoriTegata

    ''' <summary>受取手形シートの4列に見出しと幅を付け、コード・名称・案内を2行に結合して始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtUketoritegata, {"コード", "科目・補助科目名", "案内", "支払銀行名・支店名"}, {60, 160, 50, 270}, {0, 1, 2})
        MyBase.OnLoad(e)
    End Sub

End Class
