   ''' <summary>
   ''' CLOUDKEEPER用のロック解除する仕訳データ用モデル
   ''' </summary>
Public Class ZaiFwSharedImportAccountingUnLockModel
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
	''' 顧問コード
	''' </summary>
	Public Property GroupID As String

	''' <summary>
	''' 企業ID
	''' </summary>
	Public Property CorpGroupID As String

	''' <summary>
	''' ファイルID
	''' </summary>
	Public Property FileIDs As New List(Of String)

#Region "デストラクタ"

	''' <summary>
	''' FileIDs starts as an empty list, so callers can add to it at once; Dispose leaves it
	''' untouched.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing, and no property is cleared.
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
