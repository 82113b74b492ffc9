Partial Public Class CZaiTannitsuInfoData

    ''' <summary>
    ''' Key of a single-entry row that stays the same when the row is read again: its journal serial
    ''' number and its child number (the pair the ledger screens match reloaded rows on).
    ''' </summary>
    Public Shared Function GetCompositeKey(ByVal row As C_ZaiTannitsuInfoRow) As String
        Return row.SerialNumber.ToString() & "_" & row.ChildDataNumber.ToString()
    End Function

End Class
