''' <summary>
''' Top-level analysis result: the image type, a map of angles, one slot per document kind, and a
''' return code and message. Disposing drops the receipt, invoice, credit and passbook references
''' the first time. AccountingBook, Angles and the strings are left untouched.
''' </summary>
Public Class ZaiFwFintechAnalysisResultModel
    Implements IDisposable

    Private disposedValue As Boolean
    Public Property ImageType As String
    ''' <summary>
    ''' Maps an integer key to a Double angle and is Nothing until assigned.
    ''' </summary>
    Public Property Angles As Dictionary(Of Integer, Double)

    Public Property Receipt As ZaiFwFintechAnalysisInvoice
    Public Property Invoice As ZaiFwFintechAnalysisInvoice
    Public Property Credit As ZaiFwFintechAnalysisInvoice

    Public Property PassBook As ZaiFwFintechAnalysisPassBook
    Public Property AccountingBook As ZaiFwFintechAnalysisAccountingBook
    Public Property ReturnCode As String
    Public Property ReturnMessage As String
    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' This guard makes every Dispose call after the first do nothing.
        If Not Me.disposedValue Then
            If disposing Then
            End If
            ' These references are dropped whether disposing is True or False, because the
            ' assignments sit outside the disposing block.
            Me.Receipt = Nothing
            Me.Invoice = Nothing
            Me.Credit = Nothing
            Me.PassBook = Nothing
        End If
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを 'Dispose(disposing As Boolean)' メソッドに記述します
        Me.Dispose(disposing:=True)
        ' Tells the runtime not to run a finalizer for this object; the call is harmless when no
        ' finalizer is defined.
        GC.SuppressFinalize(Me)
    End Sub
End Class
