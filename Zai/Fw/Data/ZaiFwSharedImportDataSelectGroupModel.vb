''' <summary>
''' 顧問データ
''' </summary>
Public Class ZaiFwSharedImportDataSelectGroupModel
	Implements IDisposable

#Region "プロパティ"

	''' <summary>
	''' 顧問コード
	''' </summary>
	Public Property GroupID As String

	''' <summary>
	''' 顧問区分
	''' </summary>
	Public Property GroupKbn As String

	''' <summary>
	''' 顧問名
	''' </summary>
	Public Property GroupName As String

	''' <summary>
	''' 顧問名フリガナ
	''' </summary>
	Public Property GroupNameRuby As String

	''' <summary>
	''' 企業区分
	''' </summary>
	Public Property EnterpriseKbn As String

	''' <summary>
	''' 決算月
	''' </summary>
	Public Property ClosingMonth As String

#End Region

#Region "デストラクタ"

	''' <summary>
	''' ClosingMonth, GroupKbn and EnterpriseKbn are plain strings; nothing here checks their
	''' values, such as a month in 1 to 12.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing, and all fields keep their values after Dispose.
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
