' Extends a typed DataSet with a linear search of the mapping table for the first live row with a
' given Renban, and gives rows N-named null checks that defer to the existing HojoNaibuID and
' BumonNaibuID null checks.
Partial Public Class ZaiSharedImportMappingData
    Public Const TypeDataSetId As String = "ZaiSharedImportMappingData"

    Partial Public Class M_ZaiSharedImportMappingDataTable
        ''' <summary>The first row with this Renban (Nothing if none).</summary>
        Public Function FindByRenban(ByVal renban As Integer) As M_ZaiSharedImportMappingRow
            For Each row As M_ZaiSharedImportMappingRow In Me.Rows
                ' Deleted rows are skipped because reading Renban from a deleted row throws; with
                ' duplicate Renban values, the earliest row in Rows order wins.
                If row.RowState <> DataRowState.Deleted AndAlso row.Renban = renban Then Return row
            Next
            Return Nothing
        End Function
    End Class

    Partial Public Class M_ZaiSharedImportMappingRow
        ''' <summary>NHojoNaibuID is DBNull.</summary>
        Public Function IsNHojoNaibuIDNull() As Boolean
            ' The answer comes from the HojoNaibuID column's null state; there is no separate
            ' check.
            Return Me.IsHojoNaibuIDNull()
        End Function

        ''' <summary>NBumonNaibuID is DBNull.</summary>
        Public Function IsNBumonNaibuIDNull() As Boolean
            Return Me.IsBumonNaibuIDNull()
        End Function
    End Class
End Class
