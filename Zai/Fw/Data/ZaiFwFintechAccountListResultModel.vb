''' <summary>
''' Result of an account-list request: the accounts, plus a return code and message.
''' </summary>
Public Class ZaiFwFintechAccountListResultModel
    Public Property Accounts As List(Of ZaiFwFintechAccount)
    Public Property ReturnCode As String
    Public Property ReturnMessage As String
End Class
