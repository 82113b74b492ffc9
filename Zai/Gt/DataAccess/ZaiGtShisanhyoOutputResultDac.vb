' Fetches the output style settings for the session's office and customer through
' ZaiOutputStyleDac and returns them as the OutputStyle of a new ZaiGtShisanhyoOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>試算表GT用データアクセスオブジェクトです。</summary>
<ClassVersion("1.0.0")> _
Public Class ZaiGtShisanhyoOutputResultDac
    Inherits ZaiDacBase

    ''' <summary>試算表GT用 複合データを取得します。</summary>
    ''' <returns>試算表GT印刷 複合データクラス</returns>
    ''' <remarks>COMシステムの複合データを取得します</remarks>
    Public Function SelectData(ByVal userContext As Framework.Data.UserContextData) As ZaiGtShisanhyoOutputResultData
        Dim outputStyleInfoDac As ZaiOutputStyleDac
        ' 戻り値の設定
        Dim zaiGtShisanhyoOutputData As New ZaiGtShisanhyoOutputResultData

        ' 印刷様式の情報を取得する
        outputStyleInfoDac = New ZaiOutputStyleDac
        ' The lookup is keyed by JimushoID and Komonsaki.NaibuID from userContext, with no
        ' connection or transaction and 0 as the last argument. A userContext whose Komonsaki is
        ' Nothing throws NullReferenceException here.
        zaiGtShisanhyoOutputData.OutputStyle = outputStyleInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return zaiGtShisanhyoOutputData
    End Function
End Class
