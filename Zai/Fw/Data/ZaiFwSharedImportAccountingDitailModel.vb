''' <summary>
''' 仕訳明細データ
''' </summary>
Public Class ZaiFwSharedImportAccountingDitailModel
	Implements IDisposable

#Region "プロパティ"

       ''' <summary>
       ''' 明細番号
       ''' </summary>
	Public Property DetailNo As Integer

       ''' <summary>
       ''' 明細順
       ''' </summary>
       Public Property SortNo As Integer

	''' <summary>
	''' 取引日
	''' </summary>
	Public Property TradeDate As Date

	''' <summary>
	''' 明細種別
	''' </summary>
	Public Property DetailType As String

	''' <summary>
	''' 金額
	''' </summary>
	Public Property Amount As Decimal

	''' <summary>
	''' 税率
	''' </summary>
	Public Property TaxRate As String

	''' <summary>
	''' 税額
	''' </summary>
	Public Property TaxAmount As Decimal

	''' <summary>
	''' 取引内容
	''' </summary>
	Public Property Contents As String

       ''' <summary>
       ''' 抽出位置
       ''' </summary>
	Public Property Position As New ZaiFwSharedImportStoragePosition

#End Region

#Region "デストラクタ"

	''' <summary>
	''' TaxRate is a string while Amount and TaxAmount are Decimal; nothing here computes or
	''' checks TaxAmount against them. Position starts as a new instance, so it is not Nothing
	''' on a fresh detail.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing, and Position is not disposed here.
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
