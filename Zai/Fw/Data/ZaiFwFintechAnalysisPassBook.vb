''' <summary>
''' Analysed bank passbook. Account header items each carry their image position, and the
''' transaction rows are kept in Details.
''' </summary>
Public Class ZaiFwFintechAnalysisPassBook
    Public Property BankName As ZaiFwFintechAnalysisStringItem                 ' 金融機関名
    Public Property DepositType As ZaiFwFintechAnalysisStringItem               ' 預金種別
    Public Property AccountNumber As ZaiFwFintechAnalysisStringItem             ' 口座番号
    Public Property AccountHolder As ZaiFwFintechAnalysisStringItem             ' 口座名義
    ''' <summary>
    ''' This is Nothing until assigned, so check it before iterating.
    ''' </summary>
    Public Property Details As List(Of ZaiFwFintechAnalysisPassBookdetail)      ' 明細
End Class
