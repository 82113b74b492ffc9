' Written for this build: the layout of shtKashitsukekin is the designer's .resx entry "shtKashitsukekin.Data", which
' the ElTabelle stand-in can't read. This gives the columns of SheetColumn, a row a sub-account: code, name, the
' relation and the address, headed in the words of the workbook the statement prints to (070
' ZaiMsKakuchoHojoOutputEdit).
Partial Public Class frmZaiMsKusKashitsukekin

    ''' <summary>貸付金シートの4列に見出しと幅を付けて始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtKashitsukekin, {"コード", "科目・補助科目名", "関係", "所在地"}, {60, 160, 140, 390})
        MyBase.OnLoad(e)
    End Sub

End Class
