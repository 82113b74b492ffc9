' Reads the client's ChoseiKamoku rows from ZaiCFChoseiKamokuDac, keyed by the office ID and the
' client NaibuID from the user context. The two methods are identical except that one calls
' SelectInfo and the other SelectInfo2; each casts the result to ZaiCFChoseiKamokuData.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' 調整科目ロジッククラス
''' </summary>
Public Class ZaiFwChoseiKamokuLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' 調整科目の取得
    ''' </summary>
    ''' <param name="UserContext">UserDC</param>
    ''' <returns>ZaiCFChoseiKamokuData</returns>
    Public Function GetChoseiKamoku(ByVal UserContext As UserContextData) As ZaiCFChoseiKamokuData
        Dim dac As New ZaiCFChoseiKamokuDac
        Dim DS As ZaiCFChoseiKamokuData = DirectCast(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFChoseiKamokuData)

        Return DS
    End Function

    ''' <summary>
    ''' 調整科目の取得
    ''' </summary>
    ''' <param name="UserContext">UserDC</param>
    ''' <returns>ZaiCFChoseiKamokuData</returns>
    Public Function GetChoseiKamoku2(ByVal UserContext As UserContextData) As ZaiCFChoseiKamokuData
        Dim dac As New ZaiCFChoseiKamokuDac
        ' Same keys and trailing arguments as GetChoseiKamoku; only the DAC method differs, so the
        ' two can return different row sets for the same client.
        Dim DS As ZaiCFChoseiKamokuData = DirectCast(dac.SelectInfo2(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiCFChoseiKamokuData)

        Return DS
    End Function

End Class
