' Builds the kazei kubun print result from the same list that GetKazeiKbnList supplies to the
' input screen. The client info and kazei kbn settings are read, and the list is built from the
' client's first-row JigyobunruiKbn and KazeiKbn plus fixed arguments. OutputDataFlg reports
' whether the list has any entries.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 課税区分 印刷データ作成ロジック
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.1.0")>
Public Class ZaiMsKazeiKubunOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 印刷データを作成します。
    ''' </summary>
    ''' <param name="userContext">ユーザ情報</param>
    ''' <returns>課税区分 印刷データ</returns>
    ''' <remarks></remarks>
    Public Function CreatereportData(ByVal userContext As UserContextData) _
        As ZaiMsKazeiKubunOutputResultData

        Dim result As New ZaiMsKazeiKubunOutputResultData()

        'fw.businessLogic.ZaiFwKazeiKbnLogic.GetKazeiKbn()では印刷（処理コントロールである、ＰＧ不要）
        Dim zaiFwKazeiKbnData As ZaiKazeiKbnData
        Dim zaiFwKazeiKbnLogic As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwKazeiKbnLogic
        Dim resultData As New ZaiMsKazeiKubunResultData()

        Dim infoLogic As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwKomonsakiInfoLogic
        Dim komonsakiInfo As CmmKomonsakiInfoData = infoLogic.GetKomonsakiInfoData(userContext)
        zaiFwKazeiKbnData = zaiFwKazeiKbnLogic.GetKazeiKbn(userContext)

        Dim resultDataSet() As ZaiFwKazeiKbnData
        Dim ZaiFwShohizeiKbnLogic As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwShohizeiKbnLogic()
        ' These arguments match ZaiMsKazeiKubunBusinessLogic.GetData, so the printed list equals
        ' the one the screen shows as long as the stored settings have not changed between the two
        ' calls.
        resultDataSet = ZaiFwShohizeiKbnLogic.GetKazeiKbnList(userContext, _
                                              zaiFwKazeiKbnData, _
                                              komonsakiInfo.M_CmmKomonsakiInfo(0).JigyobunruiKbn, _
                                              komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn, _
                                              "0", _
                                              ZaiFwConst.KiKbn.Second, _
                                              New ZaiFwInvalidKazeiKbnUseSettingData())
        ' An empty array gives OutputDataFlg False and any entry gives True. Because Length is
        ' read directly, GetKazeiKbnList must return an array rather than Nothing.
        If resultDataSet.Length = Const_ZERO Then
            result.OutputDataFlg = False
        Else
            result.OutputDataFlg = True
        End If

        ' The list is attached even when it is empty, so KazeiKubunOutputDs is always assigned.
        result.KazeiKubunOutputDs = resultDataSet

        Return result
    End Function

End Class
