' Assembles the data for the customer-selection screen in three reads, each made without a caller
' connection. First it reads the current customer's basic info to learn its account-system ID and
' looks up that system's display name. It then lists the other customers using the same account
' system.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

<ClassVersion("1.7.0")>
Public Class ZaiSpTekiyoKomonsakiSelectResultDac
    Inherits DacBase

    ''' <summary>財務分析_Result</summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <remarks>顧問先情報を取得する際に科目体系IDをキーに取得できない</remarks>
    Public Function GetKomonsakiInfo(ByVal userContext As UserContextData) As ZaiSpTekiyoKomonsakiSelectResultData
        Dim resultData As New ZaiSpTekiyoKomonsakiSelectResultData()

        '科目体系IDの取得
        Dim basicInfoDs As Zai.Fw.Data.ZaiBasicInfoData
        Dim zaiBasicInfoDac As ZaiBasicInfoDac
        zaiBasicInfoDac = New Fw2.DataAccess.ZaiFw2BasicInfoDac
        basicInfoDs = CType(zaiBasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), Zai.Fw.Data.ZaiBasicInfoData)
        Dim kamokuTaikeiID As Integer
        ' Only the first basic-info row is read, so the current customer must have at least one
        ' row or the indexer throws.
        kamokuTaikeiID = basicInfoDs.M_ZaiBasicInfo(0).KamokuTaikeiID

        '体系名称の取得処理
        Dim kbnNameDac As New ZaiSpKbnNameInfoDac()
        resultData.KamokuTaikeiName = kbnNameDac.GetKamokuTaikeiName(userContext.JimushoID, userContext.Komonsaki.NaibuID, , , userContext.SubSystemVersion)

        '顧問先情報の取得
        Dim comKomonsakiInfoDac As New ZaiSpTekiyoKomonsakiSelectDac  '通常のものと異なる
        ' The current customer's ID is passed as the ID to exclude, so the returned list never
        ' contains the customer the user is working on.
        resultData.KomonsakiInfo = comKomonsakiInfoDac.SelectInfoSpKamokuTaikeiID(userContext.JimushoID, userContext.Komonsaki.KomonsakiID, kamokuTaikeiID)

        Return resultData
    End Function

End Class
