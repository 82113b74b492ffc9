' GetData and SetData pass the user context and result set straight to ZaiMsKanjoKamokuResultDac.
' GetKanjoKamokuGenponData finds a KamokuTaikeiNaibuID by comparing the first basic-info row with
' the ZaiKamokuTaikei rows loaded for the office and client. It then reads genpon data for that
' ID, or returns Nothing when no row fits.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Public Class ZaiMsKanjoKamokuBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>データ</returns>
    ''' <remarks></remarks>
    Function GetData(ByVal userContext As UserContextData) As ZaiMsKanjoKamokuResultData
        Dim dac As New ZaiMsKanjoKamokuResultDac
        Dim dataResult As ZaiMsKanjoKamokuResultData
        dataResult = dac.SelectData(userContext)
        Return dataResult
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsKanjoKamokuResultData)
        Dim dac As New ZaiMsKanjoKamokuResultDac
        dac.UpDateData(userContext, resultData)
    End Sub

    Public Function GetKanjoKamokuGenponData(ByVal userContext As Framework.Data.UserContextData, ByVal basicInfo As Zai.Fw.Data.ZaiBasicInfoData) As Zai.Fw.Data.ZaiKanjoKamokuGenponData
        ' -1 means no match yet, and it stays -1 unless one of the two passes below finds a row.
        Dim riyouZaimuSeidoTaikeiCode As Integer = -1
        Dim dataAccess As New ZaiKamokuTaikeiDac
        Dim datasetKamokuTaikei As ZaiKamokuTaikeiData
        Dim rowKamokuTaikei As ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow

        datasetKamokuTaikei = dataAccess.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        ' This first pass looks up the row keyed by the internal ID stored in basic info. The row
        ' may be missing, or it may no longer describe the same KamokuTaikei. M_ZaiBasicInfo must
        ' hold at least one row.
        rowKamokuTaikei = datasetKamokuTaikei.M_ZaiKamokuTaikei.FindByJimushoIDKamokuTaikeiNaibuID(userContext.JimushoID, basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiNaibuID)
        ' The stored internal ID is accepted only when ID, SubID and name all still agree with
        ' basic info; otherwise the code falls back to a scan.
        If Not rowKamokuTaikei Is Nothing _
         AndAlso rowKamokuTaikei.KamokuTaikeiID = basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID _
         AndAlso rowKamokuTaikei.KamokuTaikeiSubID = basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiSubID _
         AndAlso rowKamokuTaikei.KamokuTaikeiName = basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiName Then
            riyouZaimuSeidoTaikeiCode = rowKamokuTaikei.KamokuTaikeiNaibuID
        Else
            Dim kamokuTaikeiData As ZaiKamokuTaikeiData.M_ZaiKamokuTaikeiRow
            ' The fallback scans rows in ascending KamokuTaikeiNaibuID order and takes the first
            ' one whose ID and SubID match, ignoring the name. For example, if rows 3 and 7 both
            ' match, 3 wins.
            For Each kamokuTaikeiData In datasetKamokuTaikei.M_ZaiKamokuTaikei.Select("", "KamokuTaikeiNaibuID")
                If kamokuTaikeiData.KamokuTaikeiID = basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiID _
                 AndAlso kamokuTaikeiData.KamokuTaikeiSubID = basicInfo.M_ZaiBasicInfo(0).KamokuTaikeiSubID Then
                    riyouZaimuSeidoTaikeiCode = kamokuTaikeiData.KamokuTaikeiNaibuID
                    Exit For
                End If
            Next
        End If
        ' Neither pass matched, so there is no KamokuTaikei to read genpon data for.
        If riyouZaimuSeidoTaikeiCode = -1 Then
            Return Nothing
        End If
        Return New ZaiKanjoKamokuGenponDac().SelectInfoKamokuTaikeiNaibuID(userContext.JimushoID, riyouZaimuSeidoTaikeiCode)
    End Function

End Class
