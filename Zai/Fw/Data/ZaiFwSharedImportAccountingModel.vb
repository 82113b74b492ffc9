''' <summary>
''' 仕訳データ
''' </summary>
Public Class ZaiFwSharedImportAccountingModel
	Implements IDisposable

#Region "プロパティ"

       ''' <summary>
       ''' ファイルID
       ''' </summary>
	Public Property FileID As String

       ''' <summary>
       ''' ファイル名
       ''' </summary>
	Public Property FileName As String

	''' <summary>
	''' ファイルの最終書き込み時刻
	''' </summary>
	Public Property LastWriteTime As Date

       ''' <summary>
       ''' イメージキー
       ''' </summary>
	Public Property ImageKey As String

       ''' <summary>
       ''' 取引日
       ''' </summary>
	Public Property TradeDate As New ZaiFwSharedImportStorageDateItem

       ''' <summary>
       ''' データ区分
       ''' </summary>
	Public Property DataClass As String

       ''' <summary>
       ''' 区分
       ''' </summary>
	Public Property Payment As String

       ''' <summary>
       ''' 取引先
       ''' </summary>
	Public Property TradeName As New ZaiFwSharedImportStorageStringItem

       ''' <summary>
       ''' 電話番号
       ''' </summary>
       Public Property TradeTel As New ZaiFwSharedImportStorageStringItem

       ''' <summary>
       ''' インボイス番号があるか？
       ''' </summary>
	Public Property HasInvoiceNo As Boolean

	''' <summary>
	''' インボイス番号
	''' </summary>
	Public Property InvoiceNo As New ZaiFwSharedImportStorageStringItem

       ''' <summary>
       ''' 請求書発行事業者名
       ''' </summary>
	Public Property InvoiceName As String

       ''' <summary>
       ''' インボイス登録ステータス
       ''' </summary>
	Public Property InvoiceStatus As String

       ''' <summary>
       ''' インボイス登録日
       ''' </summary>
	Public Property InvoiceRegistrationDate As String

       ''' <summary>
       ''' インボイス登録抹消日
       ''' </summary>
	Public Property InvoiceDisposalDate As String

       ''' <summary>
       ''' インボイス失効日
       ''' </summary>
	Public Property InvoiceExpireDate As String

       ''' <summary>
       ''' 取引金額
       ''' </summary>
	Public Property Amount As New ZaiFwSharedImportStorageDecimalItem

       ''' <summary>
       ''' 備考
       ''' </summary>
	Public Property Memo As String

       ''' <summary>
       ''' 自動解析？
       ''' </summary>
	Public Property IsAutoAnalysis As Boolean

       ''' <summary>
       ''' 仕訳明細
       ''' </summary>
	Public Property Details As New List(Of ZaiFwSharedImportAccountingDitailModel)

#End Region

#Region "デストラクタ"

	''' <summary>
	''' TradeDate, TradeName, TradeTel, InvoiceNo, Amount and Details start as new instances, so
	''' they are not Nothing on a fresh entry, but Amount's own Position still starts as
	''' Nothing. The invoice registration, disposal and expiry dates are strings, so no date
	''' format is checked here.
	''' </summary>
	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing. The child items and the entries in Details are not disposed
		' here, so the owner must dispose them.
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
