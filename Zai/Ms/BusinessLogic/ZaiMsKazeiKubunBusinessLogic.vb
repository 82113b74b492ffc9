' GetData gathers the client info, the basic info and the kazei kbn settings from the Fw logic
' classes. It then asks ZaiFwShohizeiKbnLogic.GetKazeiKbnList for the selectable list, using the
' client's JigyobunruiKbn and KazeiKbn, and returns the basic info and the list together. SetData
' hands the edited result to ZaiMsKazeiKubunResultDac.UpdateData.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess

Public Class ZaiMsKazeiKubunBusinessLogic
    Inherits BusinessLogicBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsKazeiKubunResultData

        Dim resultData As New ZaiMsKazeiKubunResultData()
        Dim basicinfo As ZaiBasicInfoData
        Dim infoLogic As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwKomonsakiInfoLogic
        ' Only the first client-info row is read later, so at least one row must come back or
        ' building the list fails.
        Dim komonsakiInfo As CmmKomonsakiInfoData = infoLogic.GetKomonsakiInfoData(userContext)

        basicinfo = (New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwBasicInfoLogic()).GetBasicInfoData(userContext)
        resultData.ZaiBasicInfo = basicinfo

        ' 課税区分の取得
        Dim zaiFwKazeiKbnData As ZaiKazeiKbnData
        Dim zaiFwKazeiKbnLogic As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwKazeiKbnLogic
        zaiFwKazeiKbnData = zaiFwKazeiKbnLogic.GetKazeiKbn(userContext)

        ' リスト作成
        Dim resultDataSet() As ZaiFwKazeiKbnData

        '科目設定変更入力から認識、処理をコピー******ここから
        Dim ZaiFwShohizeiKbnLogic As New Jalnorex.Ixvorio.Zai.Fw.BusinessLogic.ZaiFwShohizeiKbnLogic()
        ' The fixed arguments "0", KiKbn.Second and a new ZaiFwInvalidKazeiKbnUseSettingData match
        ' those in ZaiMsKazeiKubunOutputCreateLogic, so the screen list and the printed list are
        ' built alike. Change both together.
        resultDataSet = ZaiFwShohizeiKbnLogic.GetKazeiKbnList(userContext, _
                                              zaiFwKazeiKbnData, _
                                              komonsakiInfo.M_CmmKomonsakiInfo(0).JigyobunruiKbn, _
                                              komonsakiInfo.M_CmmKomonsakiInfo(0).KazeiKbn, _
                                              "0", _
                                              ZaiFwConst.KiKbn.Second, _
                                              New ZaiFwInvalidKazeiKbnUseSettingData())


        '科目設定変更入力から認識、処理をコピー******ここまで

        resultData.ZaiFwKazeiKbnData = resultDataSet

        Return resultData
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, _
                                    ByVal resultData As ZaiMsKazeiKubunResultData)

        Dim dac As New ZaiMsKazeiKubunResultDac
        ' 値のセットのみの処理なので、pkey情報のセットは必要なし

        dac.UpdateData(userContext, resultData)

    End Sub

End Class
