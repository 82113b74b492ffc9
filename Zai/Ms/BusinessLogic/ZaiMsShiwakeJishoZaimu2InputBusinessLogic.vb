' Passes screen reads and writes straight through to ZaiMsShiwakeJishoZaimu2InputResultDac,
' creating a new data access object for each call. GetData and GetDataShiwakeJishoMeisai both read
' by the same user context and jishoID but through different select methods. SetData hands the
' edited result dataset to WriteData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 仕訳辞書入力「財務2」に係るビジネスロジック
''' </summary>
<ClassVersion("1.2.0")> _
Public Class ZaiMsShiwakeJishoZaimu2InputBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <returns>表示用データ</returns>
    Public Function GetData(ByVal userContext As UserContextData, ByVal jishoID As Integer) As ZaiMsShiwakeJishoZaimu2InputResultData
        Dim dataDac As New ZaiMsShiwakeJishoZaimu2InputResultDac
        ' jishoID is passed on without any check; how an unknown ID is handled is left to
        ' SelectData.
        Return dataDac.SelectData(userContext, jishoID)
    End Function

    ''' <summary>
    ''' データ取得（仕訳明細データ）
    ''' </summary>
    ''' <returns>表示用データ</returns>
    Public Function GetDataShiwakeJishoMeisai(ByVal userContext As UserContextData, ByVal jishoID As Integer) As ZaiMsShiwakeJishoZaimu2InputResultData
        Dim dataDac As New ZaiMsShiwakeJishoZaimu2InputResultDac
        ' The arguments are the same as in GetData; the two methods differ only in which select
        ' method of the data access object runs.
        Return dataDac.SelectDataShiwakeJishoMeisai(userContext, jishoID)
    End Function

    ''' <summary>
    ''' 更新処理 
    ''' </summary>
    ''' <param name="dataResult">入力データ</param>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiMsShiwakeJishoZaimu2InputResultData)
        Dim dataDac As New ZaiMsShiwakeJishoZaimu2InputResultDac
        Dim resultDs As ZaiMsShiwakeJishoZaimu2InputResultData = dataResult

        '更新処理
        dataDac.WriteData(userContext, resultDs)
    End Sub

End Class
