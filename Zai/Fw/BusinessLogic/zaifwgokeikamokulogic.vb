' Reads the 合計科目 master and 予想識別 data through data-access classes, with each method creating its
' own Dac for a single query. Every query is keyed by the user context's JimushoID, and the 合計科目
' queries also use Komonsaki.NaibuID.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 合計科目ロジッククラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.0.0")> _
    Public Class ZaiFwGokeiKamokuLogic : Inherits BusinessLogicBase

#Region " その他メソッド "

    ''' <summary>
    ''' 合計科目の取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns>DataSet</returns>
    ''' <remarks>
    ''' <br>    Note      : 合計科目を取得する</br>
    ''' </remarks>
    Public Function GetGokeiKamoku(ByVal UserContext As UserContextData) As ZaiGokeiKamokuData
        Dim dac As New ZaiGokeiKamokuDac

        Return dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
    End Function

    ''' <summary>
    ''' 合計科目データの取得（予想識別ID指定）
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <param name="YosoShikibetsuID"></param>
    ''' <returns>DataSet</returns>
    ''' <remarks>
    ''' <br>    Note      : 予想識別ID指定の合計科目データを取得する</br>
    ''' </remarks>
    Public Function GetGokeiKamokuDataByYosoShikibetsuID(ByVal userContext As UserContextData, ByVal yosoShikibetsuID As String) As ZaiGokeiKamokuData

        Dim dac As New ZaiGokeiKamokuDac
        Dim gokeiKamokuData As ZaiGokeiKamokuData

        ' CType converts the query result. An empty table is turned into Nothing below, so callers
        ' test for Nothing, whereas GetGokeiKamoku returns whatever SelectInfo gives, empty or
        ' not.
        gokeiKamokuData = CType(dac.SelectInfoByYosoShikibetsuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, yosoShikibetsuID, Nothing, Nothing, 0), ZaiGokeiKamokuData)

        If gokeiKamokuData.M_ZaiGokeiKamoku.Rows.Count = 0 Then
            Return Nothing
        End If

        Return gokeiKamokuData

    End Function

    ''' <summary>
    ''' 予想識別データの取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテクスト情報</param>
    ''' <param name="YosoShikibetsuID">予想識別ID</param>
    ''' <returns>DataSet</returns>
    ''' <remarks>
    ''' <br>    Note      : 予想識別（合計）を取得する</br>
    ''' </remarks>
    Public Function GetYosoShikibetsuData(ByVal UserContext As UserContextData, ByVal YosoShikibetsuID As String) As ZaiYosoShikibetsuData
        Dim dac As New ZaiYosoShikibetsuDac

        ' Only JimushoID and the given ID are passed, not the client's NaibuID, and the result is
        ' returned without an empty check.
        Return dac.SelectInfoByGokei(UserContext.JimushoID, YosoShikibetsuID, Nothing, Nothing, 0)
    End Function

#End Region

End Class
