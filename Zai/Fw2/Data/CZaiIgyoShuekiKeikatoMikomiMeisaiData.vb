Partial Class CZaiIgyoShuekiKeikatoMikomiMeisaiData
    Partial Class C_ZaiIgyoShuekiKeikatoMikomiMeisaiDataTable

    End Class

End Class
