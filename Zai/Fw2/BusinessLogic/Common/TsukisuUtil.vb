' Month counting for a fiscal period, as ZaiTransferLogic.GetZure uses it (written from its
' caller; no file of the project holds it).
Friend NotInheritable Class TsukisuUtil

    Private Sub New()
    End Sub

    ''' <summary>
    ''' 期間（開始日～終了日、両端を含む）に含まれる満了した月数を返す（端数切り捨て）。
    ''' 例：2024/04/01～2025/03/31 は 12、2024/04/01～2024/12/31 は 9。
    ''' </summary>
    Public Shared Function TsukisuCalcDown(ByVal fromDate As Date, ByVal toDate As Date) As Integer
        Dim endDate As Date = toDate.Date.AddDays(1)
        Dim tsukisu As Integer = (endDate.Year - fromDate.Year) * 12 + endDate.Month - fromDate.Month
        If fromDate.Date.AddMonths(tsukisu) > endDate Then
            tsukisu -= 1
        End If
        Return tsukisu
    End Function

End Class
