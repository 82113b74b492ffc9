' Requests report output data in one call. The date parts and two Boolean output flags are passed
' to Invoke under the name CreateReportData, and the reply is cast to
' ZaiKsChushoKaikeiOutputResultData.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway


Public Class ZaiKsChushoKaikeiYoryoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 中小会計の要領帳票出力データの作成
    ''' </summary>
    ''' <param name="era">年号</param>
    ''' <param name="year">年</param>
    ''' <param name="month">月</param>
    ''' <param name="day">日</param>
    Public Function CreateReportData(userContext As UserContextData,
                                     era As String,
                                     year As Integer,
                                     month As Integer,
                                     day As Integer,
                                     checkListOutKbn As Boolean,
                                     douishoOutKbn As Boolean) As ZaiKsChushoKaikeiOutputResultData
        ' Invoke receives the arguments by position, in declaration order: era, year, month, day,
        ' checkListOutKbn, douishoOutKbn. Reordering the parameters changes what each slot
        ' carries. Nothing is checked here, so a month of 13 or a day of 0 is passed on unchanged.
        Return CType(Me.Invoke(
                            userContext,
                            "CreateReportData",
                            era,
                            year,
                            month,
                            day,
                            checkListOutKbn,
                            douishoOutKbn),
                     ZaiKsChushoKaikeiOutputResultData)
    End Function

End Class
