' Written for this build: the layout of shtKariukekin is the designer's .resx entry "shtKariukekin.Data", which the
' ElTabelle stand-in can't read. This gives the columns of SheetColumn, a row a sub-account: code, name, the other
' party's address and the relation, headed in the words of the workbook the statement prints to (070
' ZaiMsKakuchoHojoOutputEdit).
Partial Public Class frmZaiMsKusKariukekin

    ''' <summary>仮受金シートの4列に見出しと幅を付けて始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtKariukekin, {"コード", "科目・補助科目名", "相手先所在地", "関係"}, {60, 160, 270, 120})
        MyBase.OnLoad(e)
    End Sub

End Class
