Imports GrapeCity.Win.ElTabelle

' Written for this build: the template of dgdShiwakeErrorList (13-55 仕訳データ取込's list of the lines it refused) is the
' designer's .resx entry "dgdShiwakeErrorList.Data", which frmZaiSpShiwakeDataErrorList.resx doesn't hold (without it
' the list bound every column of the data under its raw name, KanriID, ErrorKbn, ErrorDescription ...). This gives the
' plainest template the screen's code reads and writes: two rows per line and the eleven columns its constants name
' (ColumnIndexErrorDescription .. ColumnIndexKingaku), each cell bound to the column of C_ZaiImportShiwakeDenpyo that
' ReDrawShiwakeDataErrorList writes into it (the account with its department over the sub-account, the tax words'
' upper line over the lower), headed with the words of the printed list (ZaiSpShiwakeDataErrorOutputEdit) and of the
' journal list beside it (frmZaiSpShiwakeList.TemplateData.vb).
Partial Public Class frmZaiSpShiwakeDataErrorList

    ''' <summary>エラー仕訳一覧のテンプレートを2行11列で始めます</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        Dim layout As New Template()
        ' column: header, width, then the data field of rows 0 and 1
        Dim columns As String()() = {
            New String() {"エラー内容", "180", "ErrorDescription", ""},
            New String() {"行番号", "44", "GyoNumber", ""},
            New String() {"伝票No.", "56", "DenpyoNumber", ""},
            New String() {"年月日", "72", "DenpyoDate", ""},
            New String() {"借方科目", "50", "KariKamokuCode", "KariHojoCode"},
            New String() {"科目名・補助名", "120", "KariKamokuNameAndBumonCode", "KariHojoName"},
            New String() {"消費税区分等", "84", "KariShohizeiKbnNameJodan", "KariShohizeiKbnNameGedan"},
            New String() {"貸方科目", "50", "KashiKamokuCode", "KashiHojoCode"},
            New String() {"科目名・補助名", "120", "KashiKamokuNameAndBumonCode", "KashiHojoName"},
            New String() {"消費税区分等", "84", "KashiShohizeiKbnNameJodan", "KashiShohizeiKbnNameGedan"},
            New String() {"金額", "80", "Kingaku", ""}}
        For c As Integer = 0 To columns.Length - 1
            layout.ColumnHeaders(c, 0).Value = columns(c)(0)
            layout.Cells.SetColumnWidth(c, CInt(columns(c)(1)))
            For r As Integer = 0 To 1
                layout.Cells(c, r).DataField = columns(c)(2 + r)
            Next
        Next
        ' a line's two rows in the row header, whose heights GetDispRowCount adds up
        layout.RowHeaders(0, 1).Value = Nothing
        Me.dgdShiwakeErrorList.Template = layout
        MyBase.OnLoad(e)
    End Sub

End Class
