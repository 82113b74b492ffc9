' Written for this build: the layout of shtYukashoken is the designer's .resx entry "shtYukashoken.Data", which the
' ElTabelle stand-in can't read. This gives the columns of SheetColumn, a row a sub-account: code, name, the kind (its
' drop-down the control's Load makes) and the summary, headed in the words of the workbook the statement prints to (070
' ZaiMsKakuchoHojoOutputEdit).
Partial Public Class frmZaiMsKusYukashoken

    ''' <summary>有価証券シートの4列に見出しと幅を付けて始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtYukashoken, {"コード", "科目・補助科目名", "区分", "摘要"}, {60, 160, 100, 170})
        MyBase.OnLoad(e)
    End Sub

End Class
