''' <summary>
''' 交換箪笥抽出位置モデル
''' </summary>
Public Class ZaiFwSharedImportStoragePosition
	Implements IDisposable

       ''' <summary>
       ''' 抽出ページ
       ''' </summary>
	Public Property Page As Integer

       ''' <summary>
       ''' 単位
       ''' </summary>
	Public Property Unit As String

       ''' <summary>
       ''' 抽出位置
       ''' </summary>
	Public Property Rect As System.Drawing.Rectangle

#Region "デストラクタ"

	''' <summary>
	''' Rect is a System.Drawing.Rectangle, so its coordinates are whole numbers; Page is 0 if
	''' never set, and Unit is free text that nothing here checks.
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
