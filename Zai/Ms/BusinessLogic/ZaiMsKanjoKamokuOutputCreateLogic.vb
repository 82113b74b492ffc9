''' <summary>
''' Builds ZaiMsKanjoKamokuOutputResultData for printing the current client's listing. Rows are read
''' from ZaiFw2VChohyoOrderExDac, filtered by office, client, FromJigyoNendo, mishiyoKamokuKbn and
''' the date that ZaiFwCommonLogic.GetZeiritsuValidDate returns for KiKbn.Shimai. OutputDataFlg
''' records whether any row came back, and KanjoKamokuOutputDs is assigned only when one did. The
''' client's output style set is then loaded and attached whatever the row count, and ChohyoNumber
''' is fixed at 0.
''' </summary>
Public Class ZaiMsKanjoKamokuOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    Public Function CreatereportData(ByVal userContext As Framework.Data.UserContextData, _
                                           ByVal mishiyoKamokuKbn As Integer) As Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKanjoKamokuOutputResultData
        ' 印刷データを作成するメソッドを実装

        '印刷用データ取得
        Dim result As New Zai.Ms.Data.ZaiMsKanjoKamokuOutputResultData
        Dim dataAccess As New Zai.Fw2.DataAccess.ZaiFw2VChohyoOrderExDac
        Dim outputData As Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiKanjoKamokuOutputData
        outputData = dataAccess.SelectInfoFw2VChohyoOrderEx(
          userContext.JimushoID, _
          userContext.Komonsaki.NaibuID, _
          userContext.Komonsaki.FromJigyoNendo, _
          Zai.Fw.BusinessLogic.ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, Zai.Fw.Data.ZaiFwConst.KiKbn.Shimai), _
          mishiyoKamokuKbn)
        If outputData.C_ZaiKanjoKamokuOutput.Count = 0 Then
            result.OutputDataFlg = False
        Else
            result.OutputDataFlg = True
            result.KanjoKamokuOutputDs = outputData
        End If

        '出力形態を取得
        Dim vZaiOutputStyleData As Fw.Data.ZaiOutputStyleData
        Dim zaiOutputStyleDac As New Fw.DataAccess.ZaiOutputStyleDac
        vZaiOutputStyleData = zaiOutputStyleDac.SelectInfo(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID)
        result.OutputStyleDs = vZaiOutputStyleData
        result.ChohyoNumber = 0
        Return result

    End Function

End Class
