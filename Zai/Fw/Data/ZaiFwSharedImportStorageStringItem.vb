''' <summary>
''' 交換箪笥文字列型モデル
''' </summary>
Public Class ZaiFwSharedImportStorageStringItem
	Implements IDisposable

	''' <summary>
	''' 値
	''' </summary>
	Public Property Value As String

       ''' <summary>
       ''' 抽出位置
       ''' </summary>
	Public Property Position As New ZaiFwSharedImportStoragePosition

#Region "デストラクタ"

	''' <summary>
	''' Value starts as Nothing while Position starts as a new instance; Dispose does not
	''' dispose Position.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing, so disposing twice is allowed.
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
