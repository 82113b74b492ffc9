' Two thin business-logic classes pass the caller's UserContextData straight to data-access
' objects, then return or write their results. The first class serves review-information input. It
' reads client, filing, staff and saved review data, and it saves the review dataset. It also
' reads client sales results and checks whether T_ShzJigyoKazei2005 holds records. The second
' class reads and writes the target-period data for the selected office. Each method creates its
' own data-access object per call, so calls share no state and need no particular order.
Option Explicit On
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Common2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Public Class ZaiShKentouInputBusinessLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>検討情報入力用　顧問先データを取得します。</summary>
    ''' <param name="userContext">認証情報</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>検討情報入力用　顧問先データを取得します。</remarks>
    Public Function GetKomonsakiData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData
        ' Throw with no argument rethrows the caught exception unchanged, keeping its stack trace,
        ' so this Try block hands every failure to the caller; the same pattern repeats in each
        ' method of this class.
        Try
            Dim dac As New ZaiShKentouInputDac
            Return dac.SelectData(userContext)
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>検討情報入力用　届出書データを取得します。</summary>
    ''' <param name="userContext">認証情報</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>検討情報入力用　届出書データを取得します。</remarks>
    Public Function GetTodokedeshoData(ByVal userContext As UserContextData, _
                                       ByVal toJigyoNendo As Date, _
                                       ByVal todokedeName1 As String, _
                                       ByVal todokedeName2 As String) As ZaiShKentouInputResultData
        Try
            Dim dac As New ZaiShKentouInputDac
            ' This uses the SelectData overload that takes the fiscal-year date and two filing
            ' names, all passed through unchanged, unlike the single-argument call in
            ' GetKomonsakiData.
            Return dac.SelectData(userContext, toJigyoNendo, todokedeName1, todokedeName2)
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>検討情報入力用　職員マスターデータを取得します。</summary>
    ''' <param name="userContext">認証情報</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>検討情報入力用　職員マスターデータを取得します。</remarks>
    Public Function GetShokuinData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData
        Try
            Dim dac As New ZaiShKentouInputDac
            Return dac.SelectShokuinData(userContext)
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>検討情報入力用　検討情報（保存されたもの）データを取得します。</summary>
    ''' <param name="userContext">認証情報</param>
    ''' <returns>処理結果</returns>
    ''' <remarks>検討情報入力用　検討情報（保存されたもの）データを取得します。</remarks>
    Public Function GetKentoInfoData(ByVal userContext As UserContextData) As ZaiShKentouInputResultData
        Try
            Dim dac As New ZaiShKentouInputDac
            Return dac.SelectKentoInfoData(userContext)
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>検討情報更新</summary>
    ''' <param name="userContext">認証情報</param>
    ''' <param name="data">検討情報データセット</param>
    ''' <remarks>検討情報をデータセットから更新します。</remarks>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal data As ZaiShKentouInputResultData)
        Try
            Dim dac As New ZaiShKentouInputDac
            ' The whole dataset goes to DeleteInsertData in one call, so which rows are removed or
            ' written is decided there, not here.
            dac.DeleteInsertData(userContext, data)
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>顧問先営業成績取得</summary>
    ''' <param name="userContext">認証情報</param>
    ''' <remarks>顧問先営業成績データを取得します。</remarks>
    Public Function GetKomonsakiEigyoSeisekiData(ByVal userContext As UserContextData) As CmmKomonsakiEigyoSeisekiData
        Try
            Dim dac1 As New CmmKomonsakiEigyoSeisekiDac
            ' An empty typed dataset is created so the DAC result can be merged into it and
            ' returned as CmmKomonsakiEigyoSeisekiData.
            Dim ret As New CmmKomonsakiEigyoSeisekiData

            ' The office ID and the client's internal ID select the rows; userContext.Komonsaki
            ' must be set, or reading NaibuID throws a NullReferenceException before any query
            ' runs.
            ret.Merge(dac1.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID))
            Return ret
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>T_ShzJigyoKazei2005テーブルにレコードがあるか判定します。</summary>
    ''' <param name="userContext">認証情報</param>
    Public Function IsShzJigyoKazeiRecordAri(ByVal userContext As UserContextData) As Boolean
        Try
            Dim dac As New Fwk_DatalistDac
            ' Any count above zero gives True; a count of 0 gives False, as would any negative
            ' value.
            If dac.GetRecordCount("T_ShzJigyoKazei2005", userContext) > 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class

<ClassVersionAttribute("1.0.0")> _
Public Class ZaiShKikanShiteiBusinessLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>選択事務所対象期間　データ取得</summary>
    ''' <param name="userContext">担当者情報</param>
    ''' <returns>選択事務所対象期間</returns>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiShKikanShiteiResultData

        ' Unlike the class above, these methods have no Try block, so exceptions from the DAC
        ' reach the caller directly.
        Dim cls As New ZaiShKikanShiteiResultDac
        Return cls.SelectData(userContext)

    End Function

    ''' <summary>選択事務所対象期間　データ編集</summary>
    ''' <param name="userContext">担当者情報</param>
    ''' <param name="dataResult">書込データ</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiShKikanShiteiResultData)

        Dim cls As New ZaiShKikanShiteiResultDac
        ' dataResult is written through WriteData with the same user context that GetData reads
        ' with, so a read, edit and write round trip targets the same office.
        cls.WriteData(userContext, dataResult)

    End Sub
End Class
