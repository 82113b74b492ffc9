''' <summary>
''' Holds image byte arrays keyed by integer, a second dictionary for cut images, and a return code
''' and message. Dispose clears both dictionaries and sets them to Nothing.
''' </summary>
Public Class ZaiFwSharedImportResultAccountingImagesModel
	Implements IDisposable

	''' <summary>
	''' イメージデータ
	''' </summary>
	Public Property images As Dictionary(Of Integer, Byte())

	''' <summary>
	''' Same shape as images. Dispose clears it separately, so either dictionary may be Nothing on
	''' its own.
	''' </summary>
	Public Property cutImages As Dictionary(Of Integer, Byte())

       ''' <summary>
       ''' 返却コード
       ''' </summary>
	Public Property ReturnCode As String

       ''' <summary>
       ''' 返却メッセージ
       ''' </summary>
	Public Property ReturnMessage As String

#Region "デストラクタ"

	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Only the first call clears anything; later calls only set the flag again.
		If Not Me.disposedValue Then

			' A dictionary that was never assigned is Nothing and is skipped.
			If Me.images IsNot Nothing Then
				For Each image In Me.images.Values
					image = Nothing
				Next
				Me.images.Clear()
				Me.images = Nothing
			End If

			If Me.cutImages IsNot Nothing Then
				For Each image In Me.cutImages.Values
					image = Nothing
				Next
				Me.cutImages.Clear()
				Me.cutImages = Nothing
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
