Partial Class CZaiShohizeiUchiwakeInfoData
    Partial Class C_ZaiShohizeiUchiwakeInfoDataTable

    End Class

End Class
