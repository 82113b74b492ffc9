Partial Public Class ZaiFwSharedImportAccountingDitailModel

	''' <summary>
	''' 仕訳内の明細行番号
	''' </summary>
	Public Property LineNum As Integer

End Class
