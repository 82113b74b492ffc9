' Deletes journal data for the erase screen by handing the user context and the screen's result
' data to a new ZaiSpShiwakeEraseResultDac. The class keeps no state and adds no checks of its
' own.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sp.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 仕訳データ消去
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.0.1")> _
Public Class ZaiSpShiwakeEraseBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 仕訳データ消去処理
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="dataResult">ZaiSpShiwakeEraseResultData</param>
    ''' <remarks></remarks>
    Public Sub SetData(ByVal userContext As UserContextData,
                              ByVal dataResult As ZaiSpShiwakeEraseResultData)
        Dim dac As New ZaiSpShiwakeEraseResultDac
        dac.DeleteData(userContext, dataResult)
    End Sub

End Class
