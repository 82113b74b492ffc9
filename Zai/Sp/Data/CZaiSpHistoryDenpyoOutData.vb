Option Strict Off
Option Explicit On

Partial Class CZaiSpHistoryDenpyoOutData
    Partial Class C_ZaiSpHistoryDenpyoOutDataTable

    End Class

End Class
