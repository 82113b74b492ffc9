   ''' <summary>
   ''' 解析ファイル選択取得用モデル
   ''' </summary>
Public Class ZaiFwSharedImportAccountingDataSelectModel
	Implements IDisposable

       ''' <summary>
       ''' サービス種別
       ''' </summary>
	Public Property ServiceType As String

       ''' <summary>
       ''' Essam社コード
       ''' </summary>
	Public Property JalnorexID As String

       ''' <summary>
       ''' 企業ID
       ''' </summary>
	Public Property CorpGroupID As String

#Region "デストラクタ"

	''' <summary>
	''' Unlike the other requests this one has no GroupID; the result lists groups in
	''' SelectGroups.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing, and the properties keep their values after Dispose.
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
