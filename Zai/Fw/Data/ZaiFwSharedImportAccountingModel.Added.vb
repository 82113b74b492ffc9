Partial Public Class ZaiFwSharedImportAccountingModel

	''' <summary>
	''' 仕訳のキー (C_ZaiShiwakeListInputControlUse.UniqueKey と同じ値)
	''' </summary>
	Public Property UniqueKey As String

	''' <summary>
	''' 請求書番号, 請求先コード (入金消込の照合に使う)
	''' </summary>
	Public Property SeikyuNo As String
	Public Property SeikyuSakiCd As String

End Class
