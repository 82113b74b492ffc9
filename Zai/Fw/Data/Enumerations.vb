''' <summary>
''' Kinds read by the report editors (063 ZaiGtMotochoOutputEdit).
''' </summary>
Public NotInheritable Class Enumerations

    Private Sub New()
    End Sub

    ''' <summary>
    ''' The Syubetsu of a ledger line that carries the counter-party invoice's added name
    ''' (JiInvoceAddName). No ledger logic writes such a line yet (they write 1, 71, 80, 81), so the
    ''' value is one none of them uses: 90.
    ''' </summary>
    Public Enum JiInvoceDenpyoSyubetsuKbnType As Integer
        BankeiyakuInvoice = 90
    End Enum

End Class
