' Builds ZaiMsRensoTekiyoGenponOutputResultData for one KamokuTaikeiNaibuID and a kamoku code
' range. The caller's display number and name are copied in, rows come from
' ZaiFw2TekiyoRensoGenponDac.SelectInfo, and OutputDataFlg is set from the row count.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("1.0.1")> _
Public Class ZaiMsRensoTekiyoGenponOutputCreateLogic
    Inherits BusinessLogicBase

    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal kamokuTaikeiDisplayNumber As Integer, _
                                     ByVal kamokuTaikeiName As String, _
                                     ByVal kamokuTaikeiNaibuID As Integer, _
                                     ByVal kamokuCodeFrom As String, _
                                     ByVal kamokuCodeTo As String _
                                     ) _
        As ZaiMsRensoTekiyoGenponOutputResultData    ' 印刷データを作成するメソッドを実装

        ' Despite its name, dac holds the result object that is returned, not a data access
        ' object.
        Dim dac As New ZaiMsRensoTekiyoGenponOutputResultData
        Dim dataAccess As New ZaiFw2TekiyoRensoGenponDac()
        Dim outputDs As CZaiRensoTekiyoOutputData

        dac.KamokuTaikeiDisplayNumber = kamokuTaikeiDisplayNumber
        dac.KamokuTaikeiName = kamokuTaikeiName

        ' kamokuCodeFrom and kamokuCodeTo are passed on unchecked, so any range validation has to
        ' happen before this call or inside SelectInfo.
        outputDs = dataAccess.SelectInfo(userContext, _
                                      kamokuTaikeiNaibuID, _
                                      kamokuCodeFrom, _
                                      kamokuCodeTo)

        dac.RensoTekiyoOutputDs = outputDs

        ' Any row at all sets the flag True. Zero rows set it False, and the empty set stays
        ' attached either way.
        If 0 < dac.RensoTekiyoOutputDs.C_ZaiRensoTekiyoOutput.Rows.Count Then
            dac.OutputDataFlg = True
        Else
            dac.OutputDataFlg = False
        End If
        Return dac

    End Function

End Class
