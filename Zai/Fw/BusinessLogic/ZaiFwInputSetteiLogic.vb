' Reads the input settings of the office and client in the user context and returns them as
' ZaiInputSetteiData, with no caching and no change to the data.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' -----------------------------------------------------------------------------
''' <summary>
'''     財産Framework入力設定BI
''' </summary>
''' <remarks>財産Framework入力設定BIクラス
''' </remarks>
''' <history>
''' 	2010/05/17	新規作成
''' </history>
''' -----------------------------------------------------------------------------
''' 
<ClassVersion("1.8.0")>
Public Class ZaiFwInputSetteiLogic
    Inherits BusinessLogicBase

    Public Sub New()
        MyBase.New()
    End Sub

    Public Function SelectInputSetteiData(ByVal UserContext As UserContextData) As ZaiInputSetteiData
        Dim dac As New ZaiInputSetteiDac

        ' The data-access result is cast to ZaiInputSetteiData, so a result of another type throws
        ' InvalidCastException.
        Return CType(dac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID), ZaiInputSetteiData)
    End Function

End Class
