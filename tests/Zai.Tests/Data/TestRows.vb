Namespace Data

    ''' <summary>
    ''' Test plumbing: a new row of a typed table with every column set to a plain value of its type,
    ''' so the rows the rules read carry no DBNull they don't mean to.
    ''' </summary>
    Friend Module TestRows

        Public Function Filled(Of TRow As DataRow)(ByVal table As DataTable) As TRow
            Dim row As DataRow = table.NewRow()
            For Each col As DataColumn In table.Columns
                If col.AutoIncrement OrElse col.Expression <> "" Then Continue For
                Dim t As Type = col.DataType
                If t Is GetType(String) Then
                    row(col) = String.Empty
                ElseIf t Is GetType(Boolean) Then
                    row(col) = False
                ElseIf t Is GetType(Date) Then
                    row(col) = New Date(2026, 4, 1)
                ElseIf t.IsValueType Then
                    row(col) = Convert.ChangeType(0, t)
                End If
            Next
            Return DirectCast(row, TRow)
        End Function

    End Module

End Namespace
