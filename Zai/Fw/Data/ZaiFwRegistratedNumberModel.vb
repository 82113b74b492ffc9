''' <summary>
''' One registration record. Its dates are kept as unparsed strings, and all fields are Nothing
''' until set. ReturnCode and ReturnMessage carry the error state reported when no record was
''' returned.
''' </summary>
Public Class ZaiFwRegistratedNumberModel
    Implements IDisposable

    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    Protected Overridable Sub Dispose(disposing As Boolean)
        ' There are no resources to release, so disposing only marks the object.
        If Not Me.disposedValue Then

        End If
        ' After the first call, further calls change nothing.
        Me.disposedValue = True
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' 登録番号
    ''' </summary>
    Public Property RegistratedNumber() As String
    ''' <summary>
    ''' 処理区分
    ''' </summary>
    Public Property Process() As String
    ''' <summary>
    ''' 訂正区分
    ''' </summary>
    Public Property Correct() As String
    ''' <summary>
    ''' 種別
    ''' </summary>
    Public Property Kind() As String
    ''' <summary>
    ''' 国内外区分
    ''' </summary>
    Public Property Country() As String
    ''' <summary>
    ''' 登録年月日
    ''' </summary>
    Public Property RegistrationDate() As String
    ''' <summary>
    ''' 更新年月日
    ''' </summary>
    Public Property UpdateDate() As String
    ''' <summary>
    ''' 取消年月日
    ''' </summary>
    Public Property DisposalDate() As String
    ''' <summary>
    ''' 失効年月日
    ''' </summary>
    Public Property ExpireDate() As String
    ''' <summary>
    ''' 所在地
    ''' </summary>
    Public Property Address() As String
    ''' <summary>
    ''' フリガナ
    ''' </summary>
    Public Property Kana() As String
    ''' <summary>
    ''' 名称
    ''' </summary>
    Public Property Name() As String
    ''' <summary>
    ''' 国内所在地
    ''' </summary>
    Public Property AddressInside() As String
    ''' <summary>
    ''' 屋号
    ''' </summary>
    Public Property TradeName() As String
    ''' <summary>
    ''' 通称・旧姓
    ''' </summary>
    Public Property PopularNamePreviousName() As String

    ''' <summary>
    ''' nullを返した時点でのエラーコード
    ''' </summary>
    Public Property ReturnCode() As String

    ''' <summary>
    ''' nullを返した時点でのエラーメッセージ
    ''' </summary>
    Public Property ReturnMessage() As String

End Class
