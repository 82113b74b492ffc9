' Stand-in written for this project: the consumption-tax filing program's common checks (消費税申告, ShzDacCommon in
' Shz.DataAccess{version}.dll), which no part holds. 028 asks it whether the taxable sales of the period pass 500
' million yen (課税売上高5億円超), which decides whether the purchases' tax may be deducted in full.

''' <summary>消費税申告プログラムの共通判定の代役</summary>
Public Class ShzDacCommon

    ''' <summary>
    ''' 課税売上高（課税売上 komoku1 ＋ komoku2 ＋ 免税売上）が5億円を超えるか：課税期間（中間申告は中間申告の期間）が
    ''' 12か月に満たないときは年換算（× 12 ÷ 月数）して判定する
    ''' </summary>
    Public Function Check5OkuOver(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal shinkokushoKbn As Object,
                                  ByVal fromChukanShinkokuKikan As Object, ByVal toChukanShinkokuKikan As Object,
                                  ByVal fromKazeiKikan As Object, ByVal toKazeiKikan As Object,
                                  ByVal komoku1Kingaku As Object, ByVal komoku2Kingaku As Object, ByVal menzeiUriage As Object) As Boolean
        Dim uriage As Decimal = Dec(komoku1Kingaku) + Dec(komoku2Kingaku) + Dec(menzeiUriage)
        Dim fromDate As Object = If(IsDate(fromChukanShinkokuKikan) AndAlso IsDate(toChukanShinkokuKikan), fromChukanShinkokuKikan, fromKazeiKikan)
        Dim toDate As Object = If(IsDate(fromChukanShinkokuKikan) AndAlso IsDate(toChukanShinkokuKikan), toChukanShinkokuKikan, toKazeiKikan)
        If IsDate(fromDate) AndAlso IsDate(toDate) Then
            Dim months As Long = DateDiff(DateInterval.Month, CDate(fromDate), CDate(toDate)) + 1
            If 0 < months AndAlso months < 12 Then uriage = uriage * 12D / months
        End If
        Return 500000000D < uriage
    End Function

    Private Shared Function Dec(ByVal value As Object) As Decimal
        If value Is Nothing OrElse IsDBNull(value) Then Return 0D
        Return Convert.ToDecimal(value)
    End Function

End Class
