''' <summary>
''' 名寄せリクエストモデル 仕訳データ取得用
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechDaemonNameMatchJournalDataModel : Implements IDisposable
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

    End Sub
    'Dispose状態
    Private disposedValue As Boolean
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' No cleanup happens here: JournalList stays populated and the folder at VectorTempPath is
        ' not touched by Dispose.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' 顧問先コード
    ''' </summary>
    ''' <returns></returns>
    Public Property KomonsakiID As String
    ''' <summary>
    ''' 仕訳リスト
    ''' </summary>
    ''' <returns></returns>
    Public Property JournalList As List(Of ZaiFwFintechDaemonNameMatchJournalDetail)
    ''' <summary>
    ''' 仕訳テンポラリフォルダパス
    ''' </summary>
    ''' <returns></returns>
    Public Property VectorTempPath As String
End Class
