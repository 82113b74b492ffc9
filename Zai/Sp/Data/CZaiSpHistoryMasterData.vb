Partial Public Class CZaiSpHistoryMasterData

	Partial Class C_ZaiSpHistoryMasterDataTable

	End Class

End Class
