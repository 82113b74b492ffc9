   ''' <summary>
   ''' 仕訳インポート結果データモデル
   ''' </summary>
Public Class ZaiFwSharedImportResultAccountingDataModel
	Implements IDisposable

#Region "プロパティ"
       ''' <summary>
       ''' 仕訳データ
       ''' </summary>
       Public Property Accountings As New List(Of ZaiFwSharedImportAccountingModel)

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
		' Later calls do nothing, and the entries in Accountings are not disposed here, so
		' their owner must dispose them.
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
		' Keeps a finalizer in a derived class from running once Dispose has been called.
		GC.SuppressFinalize(Me)

	End Sub

#End Region

End Class
