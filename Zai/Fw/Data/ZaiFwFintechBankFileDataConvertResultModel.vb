''' <summary>
''' Output of a bank file conversion: a return code and message, a data type number and name, a
''' warning text and the converted common rows. Disposing empties and then drops the row list once.
''' The scalar results stay readable afterwards.
''' </summary>
Public Class ZaiFwFintechBankFileDataConvertResultModel : Implements IDisposable
    Public Property ReturnCode As String
    Public Property ReturnMessage As String
    Public Property DataType As Integer
    Public Property DataTypeName As String
    Public Property WarningMessage As String
    Public Property CommonData As List(Of ZaiFwFintechBankFileDataConvertResultCommonDetail)

#Region "Dispose IDisposable Support"

    Private disposedValue As Boolean ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' The null check lets Dispose run safely when no rows were ever assigned.
                If Me.CommonData IsNot Nothing Then
                    ' Clear empties the list object itself. Any other code holding the same list
                    ' reference will also see it become empty.
                    Me.CommonData.Clear()
                End If
                Me.CommonData = Nothing
            End If
        End If
        ' Set after the first call, so later Dispose calls skip the clearing.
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
