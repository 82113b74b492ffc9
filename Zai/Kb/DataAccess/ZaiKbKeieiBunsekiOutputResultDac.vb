' Fills one result object with two lookups for the current client, the output style settings and
' the basic information, each read through its own data access object keyed on the user's
' JimushoID and the client's NaibuID.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data

<ClassVersionAttribute("1.0.1")> _
Public Class ZaiKbKeieiBunsekiOutputResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' データの取得
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectData(ByVal userContext As UserContextData) As ZaiKbKeieiBunsekiOutputResultData
        Dim result As New ZaiKbKeieiBunsekiOutputResultData

        ' 出力スタイル
        Dim paramDac As New ZaiOutputStyleDac
        result.ZaiOutputStyle = paramDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, userContext.SubSystemVersion)

        ' 基本情報
        Dim baseDac As New ZaiBasicInfoDac
        ' Unlike the output style lookup above, the last argument here is a literal 0 rather than
        ' the session's SubSystemVersion.
        result.BasicInfoData = baseDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Return result
    End Function

End Class
