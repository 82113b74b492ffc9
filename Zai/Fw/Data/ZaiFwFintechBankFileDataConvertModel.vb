''' <summary>
''' Input for converting an imported bank file. It holds group, user and industry identifiers, a
''' From/To date range, the raw file bytes and an integer flag. Disposing only clears the byte array
''' reference, and it does so once. The other properties keep their values afterwards.
''' </summary>
Public Class ZaiFwFintechBankFileDataConvertModel : Implements IDisposable

    Public Property GroupID As String
    Public Property KomonsakiGroupID As String
    Public Property UserID As String
    Public Property IndustryCD As String                   ' 業種CD

    Public Property FromJigyoNendo As DateTime
    Public Property ToJigyoNendo As DateTime

    ''' <summary>
    ''' Set to Nothing on Dispose, so read the bytes before disposing the model.
    ''' </summary>
    Public Property ImportData As Byte()                    ' インポートファイル

    ''' <summary>
    ''' An Integer rather than a Boolean. The comment's 0/1 meaning is not enforced, so any other
    ''' value is accepted.
    ''' </summary>
    Public Property IsCredit As Integer                        '借入中かどうか(0:no 1: yes)

#Region "Dispose IDisposable Support"

    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' Dropping the reference lets the byte array be collected once no other code holds
                ' it.
                Me.ImportData = Nothing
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
