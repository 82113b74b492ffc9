' Builds the print result for a genpon listing of one KamokuTaikeiNaibuID. Rows come from
' ZaiFw2VChohyoOrderGenponExDac, filtered by office, that ID and mishiyoKamokuKbn. The display
' number and name given by the caller are copied onto the result unchanged.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiMsKanjoKamokuGenponOutputCreateLogic
    Inherits BusinessLogicBase

    Public Function CreatereportData(ByVal userContext As UserContextData, _
                                           ByVal mishiyoKamokuKbn As Integer, _
                                           ByVal kamokuTaikeiDisplayNumber As Integer, _
                                           ByVal kamokuTaikeiName As String, _
                                           ByVal kamokuTaikeiNaibuID As Integer) _
                                                                    As ZaiMsKanjoKamokuGenponOutputResultData
        ' 印刷用データ取得
        Dim result As New ZaiMsKanjoKamokuGenponOutputResultData
        Dim dac As New ZaiFw2VChohyoOrderGenponExDac()
        Dim outputData As CZaiKanjoKamokuOutputData
        outputData = dac.SelectInfoFw2VChohyoOrderGenponEx(userContext.JimushoID, _
                                                  kamokuTaikeiNaibuID, mishiyoKamokuKbn)
        ' When no rows come back, OutputDataFlg is False and KanjoKamokuOutputDs is never
        ' assigned, so callers should test the flag before reading the data set.
        If outputData.C_ZaiKanjoKamokuOutput.Count = 0 Then
            result.OutputDataFlg = False
        Else
            result.OutputDataFlg = True
            result.KanjoKamokuOutputDs = outputData
        End If
        ' ChohyoNumber is fixed at 0, and the display fields are set outside the branch, so they
        ' are filled even when there is nothing to print.
        result.ChohyoNumber = 0
        result.KamokuTaikeiDisplayNumber = kamokuTaikeiDisplayNumber
        result.KamokuTaikeiName = kamokuTaikeiName

        Return result
    End Function

End Class
