' Written for this build: the layout of shtYochokin is the designer's .resx entry "shtYochokin.Data", which the ElTabelle
' stand-in can't read. This gives the plainest layout the control's own code reads: the seven columns of SheetColumn (code,
' name, the bank guide's code, the bank name over the branch name on the record's second row, kind, account number, summary),
' headed in the words of the code's comments and of the workbook the statement prints to (070 ZaiMsKakuchoHojoOutputEdit).
Partial Public Class frmZaiMsKusYochokin

    ''' <summary>預貯金シートの7列に見出しと幅を付けて始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        frmZaiMsKakuchoHojoInput.LayKusSheet(Me.shtYochokin, {"コード", "科目・補助科目名", "案内", "金融機関名・支店名", "種類", "口座番号", "摘要"}, {60, 160, 50, 200, 90, 120, 220},
                                             {0, 1, 2, 4, 5, 6}) ' a record's two rows are one cell in each column but the bank's
        MyBase.OnLoad(e)
    End Sub

End Class
