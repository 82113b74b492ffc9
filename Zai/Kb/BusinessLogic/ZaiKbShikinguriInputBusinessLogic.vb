' Delegates both reading and writing of the input data to a data access object: GetData passes the
' caller's condition object to its select and returns that result, and SetData passes the data to
' its write. No state is shared between calls.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

''' <summary>資金繰り入力 BL</summary>
<ClassVersion("1.0.0")>
Public Class ZaiKbShikinguriInputBusinessLogic : Inherits BusinessLogicBase

    ''' <summary>資金繰り入力 BL </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' 資金繰り入力データを取得する
    ''' </summary>
    ''' <param name="userContext">コンテキストデータ</param>
    ''' <param name="dataResult">IN:検索条件</param>
    ''' <returns>OUT:検索結果</returns>
    Public Function GetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbShikinguriInputResultData) As ZaiKbShikinguriInputResultData

        ' A new data access object is created on each call, so this business logic object holds no
        ' connection or cache.
        Dim dac As New ZaiKbShikinguriInputResultDac
        ' The condition object goes straight to SelectData; the caller gets back whatever object
        ' SelectData returns.
        Return dac.SelectData(userContext, dataResult)

    End Function

    ''' <summary>
    ''' 資金繰り入力データを更新する
    ''' </summary>
    ''' <param name="userContext">コンテキストデータ</param>
    ''' <param name="dataResult">IN:更新対象データ</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbShikinguriInputResultData)

        Dim dac As New ZaiKbShikinguriInputResultDac
        ' SetData returns nothing, so the caller learns the outcome of the write only from what
        ' WriteData does itself.
        dac.WriteData(userContext, dataResult)

    End Sub

End Class
