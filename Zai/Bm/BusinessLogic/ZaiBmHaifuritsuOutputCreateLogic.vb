' Builds the allocation rate report for the department code range fromBumonCode to toBumonCode. It
' reads the joined rate rows through ZaiFw2BumonHaifuritsuDac and records whether any were found.
' It then reads the office's output style settings and returns both in one
' ZaiBmHaifuritsuOutputResultData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw

<ClassVersion("1.0.0")> _
Public Class ZaiBmHaifuritsuOutputCreateLogic
    Inherits BusinessLogicBase

''' <summary>
''' 帳票処理
''' </summary>
Public Function CreateReportData(ByVal userContext As UserContextData, ByVal fromBumonCode As String, ByVal toBumonCode As String) As ZaiBmHaifuritsuOutputResultData
Dim result As New ZaiBmHaifuritsuOutputResultData()

'------------------------------------------------------
        Dim bumonHaifuritsuDac = New Fw2.DataAccess.ZaiFw2BumonHaifuritsuDac()
        Dim tmpHaifuritsuOutput As Fw2.Data.CZaiBumonHaifuritsuOutputData = bumonHaifuritsuDac.SelectInfoFw2BumonHaifuritsuOutputJoin(userContext, fromBumonCode, toBumonCode, Nothing, Nothing, 0)


        result.HaifuritsuOutputDs = tmpHaifuritsuOutput

' With no rate rows, OutputDataFlg is False, but the style data is still read so the caller always
' receives a complete result.
If result.HaifuritsuOutputDs.C_ZaiBumonHaifuritsuOutput.Count = 0 Then
result.OutputDataFlg = False
Else
result.OutputDataFlg = True
End If

        '------------------------------------------------------
        '出力形態
        Dim OutputStyle As Fw.Data.ZaiOutputStyleData
        Dim OutputStyleDac = New Fw.DataAccess.ZaiOutputStyleDac()
        OutputStyle = OutputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        result.OutputStyleDs = OutputStyle
        Return result
    End Function
End Class
