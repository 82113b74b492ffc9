''' <summary>
''' Carries one import file's raw bytes together with the ID of the user who sent it.
''' </summary>
Public Class ZaiFwSharedImportFileDataConvertModel
	Implements IDisposable

#Region "プロパティ"
       ''' <summary>
       ''' ユーザーID
       ''' </summary>
	Public Property UserID As String

       ''' <summary>
       ''' インポートデータ
       ''' </summary>
	Public Property ImportData As Byte()

#End Region

#Region "デストラクタ"

	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		If Not Me.disposedValue Then
			If disposing Then
				' Dropping the array lets the bytes be collected while this object still
				' lives; ImportData reads Nothing afterwards.
				Me.ImportData = Nothing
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
