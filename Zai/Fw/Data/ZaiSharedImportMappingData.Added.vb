Partial Public Class ZaiSharedImportMappingData

    Partial Public Class M_ZaiSharedImportMappingRow

        ''' <summary>
        ''' Columns that number, order or stamp a mapping rule; they play no part when two rules are
        ''' compared.
        ''' </summary>
        Private Shared ReadOnly BookkeepingColumns As String() = {
            "Renban", "AiteRenban", "JiKamokuRenban", "PreferenceOrder", "Sort", "IsAutoRegist",
            "LastUseDate", "RowVersion", "LastUpdateUserID", "LastUpdateTime"}

        ''' <summary>
        ''' True when other holds the same rule as this row: every column but the numbering and
        ''' stamping ones is equal (two nulls are equal). The import screens reuse such a rule
        ''' instead of adding a duplicate.
        ''' </summary>
        Public Function EqualsCondition(ByVal other As M_ZaiSharedImportMappingRow) As Boolean
            If other Is Nothing Then Return False
            For Each col As DataColumn In Me.Table.Columns
                If Array.IndexOf(BookkeepingColumns, col.ColumnName) >= 0 Then Continue For
                If Not other.Table.Columns.Contains(col.ColumnName) Then Return False
                Dim a As Object = Me(col.ColumnName)
                Dim b As Object = other(col.ColumnName)
                Dim aNull As Boolean = a Is Nothing OrElse TypeOf a Is DBNull
                Dim bNull As Boolean = b Is Nothing OrElse TypeOf b Is DBNull
                If aNull OrElse bNull Then
                    If aNull <> bNull Then Return False
                ElseIf Not a.Equals(b) Then
                    Return False
                End If
            Next
            Return True
        End Function

        ''' <summary>
        ''' The same comparison as EqualsCondition, under the name the shared import screen uses.
        ''' </summary>
        Public Function CompareMapping(ByVal other As M_ZaiSharedImportMappingRow) As Boolean
            Return Me.EqualsCondition(other)
        End Function

    End Class

End Class
