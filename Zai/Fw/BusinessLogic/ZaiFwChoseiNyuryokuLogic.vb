' Reads the client's ChoseiInputKbnName rows from ZaiCFChoseiInputKbnNameDac, keyed by the office
' ID and the client NaibuID, and returns them as a typed data set.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 調整入力区分の取得
''' </summary>
Public Class ZaiFwChoseiNyuryokuLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 調整区分の取得
    ''' </summary>
    ''' <param name="UserContext">UserDC</param>
    ''' <returns>ZaiCFChoseiInputKbnNameData</returns>
    Public Function GetChoseiKubun(ByVal UserContext As UserContextData) As ZaiCFChoseiInputKbnNameData
        Dim dac As New ZaiCFChoseiInputKbnNameDac
        ' DirectCast throws if the DAC returns any type other than ZaiCFChoseiInputKbnNameData.
        Dim DS As ZaiCFChoseiInputKbnNameData = DirectCast(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFChoseiInputKbnNameData)

        Return DS
    End Function

End Class
