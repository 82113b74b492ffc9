''' <summary>
''' Wraps a list of ZaiFwRegistratedNumberModel results with a return code and a return message;
''' Dispose clears the list reference once.
''' </summary>
Public Class ZaiFwRegistratedNumberResultModel
    Implements IDisposable

    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            ' Only the reference is dropped; the ZaiFwRegistratedNumberModel items in the list are
            ' not disposed here.
            Me.RegistratedNumbers = Nothing
        End If
        Me.disposedValue = True
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


    ''' <summary>
    ''' 登録番号一覧（検索結果が複数あることもある）
    ''' </summary>
    Public Property RegistratedNumbers() As List(Of ZaiFwRegistratedNumberModel)

    ''' <summary>
    ''' nullを返した時点でのエラーコード
    ''' </summary>
    Public Property ReturnCode() As String

    ''' <summary>
    ''' nullを返した時点でのエラーメッセージ
    ''' </summary>
    Public Property ReturnMessage() As String

End Class
