''' <summary>
''' Holds a user ID, a history flag and a list of 登録番号 strings; Dispose drops the list reference.
''' </summary>
Public Class ZaiFwGetRegistratedNumberModel
    Implements IDisposable

    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    Protected Overridable Sub Dispose(disposing As Boolean)
        ' The guard runs the clearing only on the first call; the disposing argument is not read,
        ' so every path clears the list the same way.
        If Not Me.disposedValue Then
            Me.RegistratedNumbers = Nothing
        End If
        Me.disposedValue = True
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub


    ''' <summary>
    ''' ユーザーID
    ''' </summary>
    Public Property UserID() As String

    ''' <summary>
    ''' 履歴取得フラグ
    ''' </summary>
    Public Property GetHistory() As Boolean

    ''' <summary>
    ''' 登録番号一覧
    ''' </summary>
    Public Property RegistratedNumbers() As List(Of String)

End Class
