''' <summary>
''' Carries the images to register for analysis, together with the group and user IDs, the file
''' name, the fiscal-year start and end, and the slip date. The images sit in a dictionary of byte
''' arrays keyed by Integer. Dispose sets Images to Nothing on its first call only, which drops this
''' object's reference without clearing the dictionary. It then marks the object disposed and does
''' not consult the disposing argument.
''' </summary>
Public Class ZaiFwFintechAnalysisAddImageModel
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    Private disposedValue As Boolean     ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            Me.Images = Nothing
        End If
        Me.disposedValue = True
    End Sub


#Region "コンストラクタ"

#End Region

#Region "プロパティ"

    '会計帳票サポートのグループID
    Public Property GroupID As String

    '会計帳票サポートのユーザID
    Public Property UserID As String

    ' ファイル名
    Public Property ImageFileName As String

    ' 会計年度自(DateTime)
    Public Property BusinessYearFrom As DateTime

    '会計年度至(DateTime)
    Public Property BusinessYearTo As DateTime

    '伝票日付(DateTime)
    Public Property SlipDate As DateTime

    ' イメージリスト
    Public Property Images As Dictionary(Of Integer, Byte())

#End Region

End Class
