' Reads the report-output settings for the current office and client through ZaiOutputStyleDac.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

Public Class ZaiFwEditBaseLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 帳票出力要不要情報取得
    ''' </summary>
    ''' <param name="UserContext"></param>
    ''' <returns>ZaiOutputStyleData</returns>
    ''' <remarks></remarks>
    Public Function GetOutputStyle(ByVal UserContext As UserContextData) As ZaiOutputStyleData
        ' Connection and transaction are Nothing, and the DAC result is returned as is, whether or
        ' not it has rows.
        Dim dac As New ZaiOutputStyleDac
        Return CType(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
    End Function

End Class
