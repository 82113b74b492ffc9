''' <summary>
''' Describes one fintech account: its identifiers, names, group, sort order, status text, Integer
''' active flag and last-modified time.
''' </summary>
Public Class ZaiFwFintechAccount
    Public Property AccountID As String
    Public Property AccountName As String
    Public Property FinancialName As String
    Public Property AccountGroup As String
    Public Property Sort As Integer
    Public Property Status As String
    Public Property Active As Integer
    Public Property Modified As DateTime
End Class
