''' <summary>
''' One page of an accounting book. Its header items each pair a string with an image position,
''' Details holds the rows, and the integer IDs and search name are plain values set by other code.
''' </summary>
Public Class ZaiFwFintechAnalysisAccountingBookPage
    Public Property BookName As ZaiFwFintechAnalysisStringItem                 ' 帳簿名
    Public Property BookCode As ZaiFwFintechAnalysisStringItem                 ' 帳簿コード
    Public Property BookAssistanceName As ZaiFwFintechAnalysisStringItem                 ' 補助科目名
    Public Property BookAssistanceCode As ZaiFwFintechAnalysisStringItem                 ' 補助科目コード
    Public Property Details As List(Of ZaiFwFintechAnalysisAccountingBookDetail) ' 明細
    Public Property ChoboKamokuID As Integer
    Public Property ChoboHojoID As Integer
    ''' <summary>
    ''' Starts at -1 rather than 0, so code can tell an unassigned value from a real zero.
    ''' </summary>
    Public Property JiMappingRenban As Integer = -1
    Public Property SearchChoboHojoName As String

End Class
