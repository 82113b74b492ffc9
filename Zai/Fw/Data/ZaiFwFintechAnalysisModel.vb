''' <summary>
''' Input for analysing one image: the group, client-group, user and industry identifiers, a file
''' name and the image bytes. Dispose sets Image to Nothing on its first call only, dropping this
''' object's reference to the array, and then marks the object disposed.
''' </summary>
Public Class ZaiFwFintechAnalysisModel
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    Private disposedValue As Boolean     ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Me.Image = Nothing
        End If
        Me.disposedValue = True
    End Sub

    '会計帳票サポートのグループID
    Public Property GroupID As String
    '会計帳票サポートの顧問先ID
    Public Property KomonsakiGroupID As String
    '会計帳票サポートのユーザID
    Public Property UserID As String
    '会計帳票サポートの業種コード
    Public Property IndustryCD As String
    'ファイル名
    Public Property FileName As String
    'イメージデータ
    Public Property Image As Byte()
End Class
