Imports GrapeCity.Win.ElTabelle.Editors

' Written for this build: the templates of shtKazeiList and shtGokeiList are the designer's .resx entries
' "shtKazeiList.Data" / "shtGokeiList.Data" of the sales and the purchase breakdown, which the ElTabelle stand-in
' can't read. Both lists take the columns of the breakdown's KeisanMeisaiColumnIndex (the totals list writes the
' same columns): the name, code and rate as text, the amounts from TopActiveMeisaiColumnIndex to Columns.Count - 3
' as number cells (Load clones their editors), the account kind and internal ID hidden. The headings are the
' words of each column's comment; the tax-excluded and tax-included pairs have two header rows, whose words the code
' names (it sets the tax-included pair's lower ones again from the data); these columns are the wider ones. Both lists
' are read-only: the code reads no figure back, and a double click or Space on a figure drills down to its vouchers.
Partial Public Class frmZaiKcShohizeiKeisanUchiwakehyoUserControlBase

    ''' <summary>Gives both lists the breakdown's columns and headings (upper and lower header row)</summary>
    Protected Sub LayOutSheets(ByVal upper() As String, ByVal lower() As String)
        For Each sheet As JalnorexSheetEx In {shtKazeiList, shtGokeiList}
            sheet.MaxColumns = upper.Length
            sheet.EditType = GrapeCity.Win.ElTabelle.EditType.ReadOnly
            For i As Integer = 0 To upper.Length - 1
                sheet.ColumnHeaders(i, 0).Caption = upper(i)
                If lower(i) IsNot Nothing Then sheet.ColumnHeaders(i, 1).Caption = lower(i)
                sheet.Columns(i).Width = If(i = 0 OrElse (upper(i) <> "" AndAlso lower(i) IsNot Nothing), 130, If(i < TopActiveMeisaiColumnIndex, 50, 72))
                If i >= TopActiveMeisaiColumnIndex AndAlso i <= upper.Length - 3 Then
                    sheet.Columns(i).Editor = New NumberEditor() With {.DisplayFormat = New NumberFormat("#,##0", "", "", "-", "", "0", "")}
                End If
            Next
            sheet.Columns(upper.Length - 2).Hidden = True
            sheet.Columns(upper.Length - 1).Hidden = True
        Next
    End Sub

End Class
