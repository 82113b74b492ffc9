' Written for this build: the layout of shtWarningList is the designer's .resx entry "shtWarningList.Data", which the
' ElTabelle stand-in can't read. InitData sets the rows and the seven columns itself and fills them by check kind: a
' heading row merged over all seven (the kind's words), then its rows under it, column 0 only the kind's colour; 1 to 6
' the department's code and name, the period, the month, the account's code and name (kinds 0 and 1), or the account's
' code and name, its opening balance (3 to 5 merged) and the projects' total (6) for kind 2. As the columns mean
' other things by kind and the heading rows say what each group is, the list has no column headers; this gives the
' columns widths that fit the sheet's 507 pixels, the amounts room for their 13 characters, and locks them, so the
' Protect that InitData sets leaves the list to be viewed only.
Partial Public Class frmZaiFwKansetsuhiWarningList

    ''' <summary>列幅(色の帯、部門コード/科目コード、部門名/科目名、期、月、科目コード、科目名/プロジェクトの合計開始残高)</summary>
    Private Shared ReadOnly WarningListWidths() As Integer = {16, 60, 150, 50, 30, 50, 130}

    ''' <summary>警告リストを見出しなしの7列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Me.shtWarningList.ColumnHeaders.Visible = False
        Me.shtWarningList.MaxColumns = WarningListWidths.Length
        For i As Integer = 0 To WarningListWidths.Length - 1
            Me.shtWarningList.Columns(i).Width = WarningListWidths(i)
            Me.shtWarningList.Columns(i).Lock = True
        Next
        MyBase.OnLoad(e)
    End Sub

End Class
