' Written for this build: the layout of shtKaikakekin is the designer's .resx entry "shtKaikakekin.Data", which the
' ElTabelle stand-in can't read. This gives the columns of SheetColumn, a row a sub-account: code, name, the other
' party's address and the summary, headed in the words of the workbook the statement prints to (070
' ZaiMsKakuchoHojoOutputEdit).
Partial Public Class frmZaiMsKusKaikakekin

    ''' <summary>買掛金シートの4列に見出しと幅を付けて始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtKaikakekin, {"コード", "科目・補助科目名", "相手先所在地", "摘要"}, {60, 160, 200, 200})
        MyBase.OnLoad(e)
    End Sub

End Class
