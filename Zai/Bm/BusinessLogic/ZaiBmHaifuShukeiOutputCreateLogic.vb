' Builds the data set for the allocation summary report in two reads. The first read gets the
' department rows selected by the report kind outPutChouhyouKbn. The second gets the office's
' output style settings for the client's subsystem version. Both are placed in one
' ZaiBmHaifuShukeiOutputResultData that the caller renders.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw


<ClassVersion("1.0.0")> _
Public Class ZaiBmHaifuShukeiOutputCreateLogic
    Inherits BusinessLogicBase

    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal outPutChouhyouKbn As Integer) As ZaiBmHaifuShukeiOutputResultData
        Dim OutputResultDs As New ZaiBmHaifuShukeiOutputResultData
        '出力対象部門データの読取
        Dim HaifuShukeiOutputDs As System.Data.DataSet
        Dim haifuShukeiDac As New Fw2.DataAccess.ZaiFw2BumonHaifuShukeiDac
        HaifuShukeiOutputDs = haifuShukeiDac.SelectInfoFw2BmHaifuShukeiOutputJoin(userContext, outPutChouhyouKbn, Nothing, Nothing, 0)

        OutputResultDs.HaifuShukeiOutputDs = HaifuShukeiOutputDs
        ' OutputDataFlg tells the caller whether any summary row exists. An empty read still
        ' continues to fetch the style data.
        If OutputResultDs.HaifuShukeiOutputDs.C_ZaiBumonHaifuShukeiOutput.Count = 0 Then
            OutputResultDs.OutputDataFlg = False
        Else
            OutputResultDs.OutputDataFlg = True
        End If

        '出力形態
        Dim outputStyleDac As Fw.DataAccess.ZaiOutputStyleDac = New Fw.DataAccess.ZaiOutputStyleDac
        ' The same variable is reused for the style read, because the summary rows are already
        ' held in OutputResultDs.
        HaifuShukeiOutputDs = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)
        OutputResultDs.OutputStyleDs = HaifuShukeiOutputDs
        HaifuShukeiOutputDs.Dispose()

        Return OutputResultDs
    End Function
End Class
