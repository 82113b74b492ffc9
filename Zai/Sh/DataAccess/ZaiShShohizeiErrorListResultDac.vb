Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' 消費税選択期間・開始月終了月押下時処理結果データアクセスクラス
''' </summary>
''' <remarks>消費税選択期間・開始月終了月押下時処理結果テーブルにアクセスする</remarks>
<ClassVersion("1.0.0")> _
Public Class ZaiShShohizeiErrorListResultDac : Inherits ZaiDacBase

#Region " DAC共通 "

    ''' <summary>
    ''' 消費税選択期間・開始月終了月押下時処理結果情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト情報</param>
    ''' <returns>消費税選択期間・開始月終了月押下時処理結果データセット</returns>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiShShohizeiErrorListResultData
        Dim _zaiKbnNameInfo1Dataset As DataSet
        Dim _zaiKbnNameInfo1Dac As ZaiKbnNameInfoDac
        _zaiKbnNameInfo1Dac = New ZaiKbnNameInfoDac
        ' The two Nothing arguments are passed as is. If the read throws, SelectData exits before
        ' the result object is created.
        _zaiKbnNameInfo1Dataset = _zaiKbnNameInfo1Dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        Dim _shzShohizeiErrorListResultDat As New ZaiShShohizeiErrorListResultData
        ' Only KbnNameInfo is assigned here. Any other member of the result keeps whatever value
        ' its constructor gives it.
        _shzShohizeiErrorListResultDat.KbnNameInfo = _zaiKbnNameInfo1Dataset

        Return _shzShohizeiErrorListResultDat

    End Function

#End Region

End Class
