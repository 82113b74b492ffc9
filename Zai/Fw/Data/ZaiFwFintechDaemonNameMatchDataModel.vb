''' <summary>
''' 名寄せマッチング用リクエストモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechDaemonNameMatchDataModel : Implements IDisposable
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

    End Sub
    'Dispose状態
    Private disposedValue As Boolean
    ''' <summary>
    ''' Holds no managed resources, so disposing only sets the flag; the flag is set whether
    ''' disposing is True or False, so later calls have no further effect.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        ' Called after Dispose(True) so a finalizer would not repeat the cleanup.
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' 顧問先ＩＤ
    ''' </summary>
    ''' <returns></returns>
    Public Property KomonsakiID As String

    ''' <summary>
    ''' 科目リスト
    ''' </summary>
    ''' <returns></returns>

    Public Property KamokuList As List(Of ZaiFwFintechDaemonNameMatchKamokuDetail)

End Class
