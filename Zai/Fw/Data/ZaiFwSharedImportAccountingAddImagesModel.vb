''' <summary>
''' Parameters for adding images to an accounting import. Disposal releases nothing, and the
''' date fields default to DateTime.MinValue until set.
''' </summary>
Public Class ZaiFwSharedImportAccountingAddImagesModel
    Implements IDisposable

    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    ''' <summary>
    ''' Empty because there is nothing to free. Only the flag changes.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then

        End If
        ' This is set on every call, so repeated calls are harmless.
        Me.disposedValue = True
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' サービス区分
    ''' </summary>
    Public Property [ServiceType]() As String
    ''' <summary>
    ''' Essam会員企業ID
    ''' </summary>
    Public Property [JalnorexID]() As String
    ''' <summary>
    ''' グループID
    ''' </summary>
    Public Property [GroupID]() As String
    ''' <summary>
    ''' 年度FROM
    ''' </summary>
    Public Property [BusinessYearFrom]() As DateTime
    ''' <summary>
    ''' 年度To
    ''' </summary>
    Public Property [BusinessYearTo]() As DateTime
    ''' <summary>
    ''' 伝票日付
    ''' </summary>
    Public Property [SlipDate]() As DateTime
    ''' <summary>
    ''' ファイル名
    ''' </summary>
    Public Property [FileName]() As String
    ''' <summary>
    ''' キー
    ''' </summary>
    Public Property [ImageKey]() As String
    ''' <summary>
    ''' 保存モード
    ''' </summary>
    Public Property SaveMode() As Boolean

End Class
