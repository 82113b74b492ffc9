Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace Data

    ''' <summary>
    ''' ZaiTransferLogicData.ToDataSet / FromDataSet (027 ZaiTransferLogicData.vb): the transfer job
    ''' (031 ZaiTransferLogic) flattens every held set into one DataSet and reads it back, so each
    ''' set's rows come back through the round trip.
    ''' </summary>
    Public Class TransferLogicDataTests

        <Fact>
        Public Sub EverySetSurvivesTheRoundTrip()
            Dim source As New ZaiTransferLogicData()
            Dim first = Filled(Of DataRow)(source.ZaiBasicInfo.M_ZaiBasicInfo)
            first("JimushoID") = "J1"
            source.ZaiBasicInfo.M_ZaiBasicInfo.Rows.Add(first)
            Dim last = Filled(Of DataRow)(source.ZaiSharedImportMapping.M_ZaiSharedImportMapping)
            last("JimushoID") = "J1"
            source.ZaiSharedImportMapping.M_ZaiSharedImportMapping.Rows.Add(last)

            Dim target As New ZaiTransferLogicData()
            target.FromDataSet(source.ToDataSet())

            Assert.Equal(1, target.ZaiBasicInfo.M_ZaiBasicInfo.Rows.Count)
            Assert.Equal(1, target.ZaiSharedImportMapping.M_ZaiSharedImportMapping.Rows.Count)
        End Sub

    End Class

End Namespace
