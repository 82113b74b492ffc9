' Reads and writes the cash-book input settings for the given user context by passing each call
' straight to a new data-access object, with no state kept between calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>出納帳入力設定BL</summary>
Public Class ZaiSwSuitochoInputSetteiBusinessLogic : Inherits BusinessLogicBase

    ''' <summary>
    ''' 出納帳入力設定を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータをセットする</param>
    ''' <returns>出納帳入力設定データが返る</returns>
    Public Function GetData(userContext As UserContextData) As ZaiSwSuitochoInputSetteiResultData

        ' 出納帳入力設定DACを呼び出し、出納帳入力設定データを取得する
        Dim dac As New ZaiSwSuitochoInputSetteiResultDac()
        ' Because each call builds its own data-access object, this class keeps no state, and
        ' GetData and SetData can be called in any order.
        Return dac.SelectData(userContext)
    End Function

    ''' <summary>
    ''' 出納帳入力設定を設定する
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータをセットする</param>
    ''' <param name="dataResult">出納帳入力設定データをセットする</param>
    Public Sub SetData(userContext As UserContextData, dataResult As ZaiSwSuitochoInputSetteiResultData)

        ' 出納帳入力設定DACを呼び出し、出納帳入力設定データを更新する
        Dim dac As New ZaiSwSuitochoInputSetteiResultDac()
        ' The dataResult value is passed on without any checking or change in this class.
        dac.WriteData(userContext, dataResult)
    End Sub

End Class
