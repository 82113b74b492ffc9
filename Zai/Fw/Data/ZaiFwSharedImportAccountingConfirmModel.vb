''' <summary>
''' Request to confirm one file's journal entry. DetailNos starts as Nothing, unlike the list
''' properties in other models, so callers must set it before adding numbers.
''' </summary>
Public Class ZaiFwSharedImportAccountingConfirmModel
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
       ''' ファイルID
       ''' </summary>
       Public Property FileID As String

	''' <summary>
	''' 伝票枚数
	''' </summary>
	Public Property BillingCount As Integer

	''' <summary>
	''' 明細番号
	''' </summary>
	Public Property DetailNos As List(Of Integer)

	''' <summary>
	''' Fintechイメージキー
	''' </summary>
	Public Property FintechImageKey As String
#End Region

#Region "デストラクタ"

	Private disposedValue As Boolean ' 重複する呼び出しを検出するには

	' IDisposable
	Protected Overridable Sub Dispose(disposing As Boolean)
		' Repeat calls do nothing, and DetailNos is not cleared.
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
