   ''' <summary>
   ''' 仕訳データ取得用モデル
   ''' </summary>
Public Class ZaiFwSharedImportAccountingDataModel
	Implements IDisposable

#Region "プロパティ"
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
	''' 期間開始日
	''' </summary>
	Public Property FromDate As Date

	''' <summary>
	''' 期間終了
	''' </summary>
	Public Property ToDate As Date

       ''' <summary>
       ''' 自動解析データを含む？
       ''' </summary>
	Public Property IncludeAutoAnalysis As Boolean

#End Region

#Region "デストラクタ"

	''' <summary>
	''' FromDate and ToDate default to Date.MinValue, midnight on 1 January of year 1, when not
	''' set, so callers must set both.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing; this request holds only values, so nothing is freed.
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
