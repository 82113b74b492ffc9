''' <summary>
''' 交換箪笥数字モデル
''' </summary>
Public Class ZaiFwSharedImportStorageDecimalItem
	Implements IDisposable

	''' <summary>
	''' 値
	''' </summary>
	Public Property Value As Decimal

       ''' <summary>
       ''' 抽出位置
       ''' </summary>
	Public Property Position As ZaiFwSharedImportStoragePosition

#Region "デストラクタ"

	''' <summary>
	''' Position starts as Nothing here, unlike the date and string items, so read it only after
	''' a caller sets it.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing.
		If Not Me.disposedValue Then
			If disposing Then
			End If
		End If
		Me.disposedValue = True
	End Sub

	' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
	Public Sub Dispose() Implements IDisposable.Dispose
		' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
		Dispose(True)
		GC.SuppressFinalize(Me)

	End Sub

#End Region

End Class
