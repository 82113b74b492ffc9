''' <summary>
''' Result of unlocking journal entries; it holds only the return code and message.
''' </summary>
Public Class ZaiFwSharedImportResultAccountingUnLockModel
	Implements IDisposable

#Region "プロパティ"
       ''' <summary>
       ''' 返却コード
       ''' </summary>
	Public Property ReturnCode As String

	''' <summary>
	''' 返却メッセージ
	''' </summary>
	Public Property ReturnMessage As String

#End Region

#Region "デストラクタ"

	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing, as this class holds nothing to free.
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
