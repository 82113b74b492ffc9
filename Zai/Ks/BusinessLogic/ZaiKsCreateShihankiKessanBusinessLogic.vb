' Builds the Shihanki variant of the interim statement by overriding how the base class finds the
' report's period and recalculates balances. The start and end month counts come from the
' instruction's Shihanki output fields, and TsukisuKanri turns them into dates that are rendered
' as Japanese-era strings for the title. ShihankiShori then recalculates the account and total
' balances through ReCalcShihanki over the same month range.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic


Partial Public Class ZaiKsCreateShihankiKessanBusinessLogic
    Inherits ZaiKsCreateChukanKessanBusinessLogic
    Public Sub New(ByVal userContext As UserContextData, ByVal shijiData As ZaiKsKessanshoShijiData)
        MyBase.New(userContext, shijiData)
    End Sub
    Protected Overrides Function GetfromNendo(ByVal kessanshoDs As ZaiKsKessanshoResultData, ByVal kikbn As ZaiKsConst.kikbn) As String
        Dim fromDate As Date

        ' The start date is derived from the instruction's FromShihankiOutputTsukisuu rather than
        ' the base class's own start month, with the period division passed as an integer.
        fromDate = TsukisuKanri.ConvertTsukisuFromDate(UserContext, kessanshoDs.KessanshoShiji.FromShihankiOutputTsukisuu, CInt(kikbn))

        Dim era As JapaneseEra
        Dim dateUtil As New DateUtil

        era = dateUtil.ToJapaneseEra(fromDate)
        ' Year, month and day are space-padded to two characters so titles line up, e.g. year 5,
        ' month 4, day 1 gives era then " 5年 4月 1日".
        Dim fromNendoStr As String = String.Format("{0}{1}年{2}月{3}日", era.Era,
                                                 era.Year.ToString().PadLeft(2, " "c),
                                                 era.Month.ToString().PadLeft(2, " "c),
                                                 era.Day.ToString().PadLeft(2, " "c))
        Return fromNendoStr
    End Function
#Region "タイトル算出"

    Protected Overrides Function GetFromTsukisu(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
        Dim fromTsukisu As Integer

        fromTsukisu = kessanshoDs.KessanshoShiji.FromShihankiOutputTsukisuu

        Return fromTsukisu
    End Function
    Protected Overrides Function GetToNendo(ByVal kessanshoDs As ZaiKsKessanshoResultData, ByVal kikbn As Integer) As String
        Dim toDate As Date

        ' The end-side counterpart of GetfromNendo, with identical formatting, but taking the
        ' period division already as an integer.
        toDate = TsukisuKanri.ConvertTsukisuToDate(UserContext, kessanshoDs.KessanshoShiji.ToShihankiOutputTsukisuu, kikbn)

        Dim era As JapaneseEra
        Dim dateUtil As New DateUtil

        era = dateUtil.ToJapaneseEra(toDate)
        Dim toNendoStr As String = String.Format("{0}{1}年{2}月{3}日", era.Era,
                                                 era.Year.ToString().PadLeft(2, " "c),
                                                 era.Month.ToString().PadLeft(2, " "c),
                                                 era.Day.ToString().PadLeft(2, " "c))
        Return toNendoStr
    End Function
    Protected Overrides Function GetToTsukisu(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
        Dim toTsukisu As Integer

        toTsukisu = kessanshoDs.KessanshoShiji.ToShihankiOutputTsukisuu

        Return toTsukisu
    End Function

#End Region
#Region "残高算出処理"
    Protected Overrides Sub ShihankiShori(ByVal kessanData As ZaiKsKessanshoResultData, ByVal kamokuzandaka As CZaiKamokuZandakaData, ByVal gokeiZandaka As CZaiGokeiKamokuZandakaExData)
        Dim targetTsukisu As Integer = kessanData.ToTsukisu
        ' Recalculation starts one month before the range, e.g. FromTsukisu 4 gives 3, so the
        ' opening balance is the one that month carries forward.
        Dim beforeTsukisu As Integer = kessanData.FromTsukisu - 1

        ' ReCalcShihanki returns both recalculated sets together in one ZaiKsShihankiZandakaData.
        Dim amount As ZaiKsShihankiZandakaData = ReCalcShihanki(UserContext, beforeTsukisu, targetTsukisu, kamokuzandaka, gokeiZandaka)

        kamokuzandaka = amount.KamokuZandakaDs
        gokeiZandaka = amount.TotalKamokuZandakaDs
    End Sub
#End Region
End Class
