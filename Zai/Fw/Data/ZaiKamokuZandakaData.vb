Partial Public Class ZaiKamokuZandakaData

    Partial Public Class M_ZaiKamokuZandakaDataTable

        ''' <summary>
        ''' The row of an account and term (JimushoID, NaibuID, KamokuNaibuID, KiKbn), or Nothing.
        ''' The table sets no primary key, so rows with empty key columns can still be added.
        ''' </summary>
        Public Function FindByJimushoIDNaibuIDKamokuNaibuIDKiKbn(ByVal JimushoID As String, ByVal NaibuID As Integer, ByVal KamokuNaibuID As Integer, ByVal KiKbn As String) As M_ZaiKamokuZandakaRow
            For Each row As M_ZaiKamokuZandakaRow In Me.Rows
                If row.RowState <> Global.System.Data.DataRowState.Deleted AndAlso _
                    Object.Equals(row("JimushoID"), JimushoID) AndAlso _
                    Object.Equals(row("NaibuID"), NaibuID) AndAlso _
                    Object.Equals(row("KamokuNaibuID"), KamokuNaibuID) AndAlso _
                    Object.Equals(row("KiKbn"), KiKbn) Then
                    Return row
                End If
            Next
            Return Nothing
        End Function

    End Class

End Class
