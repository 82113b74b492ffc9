' Two thin business-logic classes read and write fixed-cost ratio result data: one handles the
' regular result type and the other the Genpon result type. Each method creates a fresh
' data-access object on every call and passes the user context and data to it unchanged. No state
' is kept between calls.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

''' <summary>
''' 財務情報・固定費率のビジネスロジックを定義します。
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiKbKoteihiHiritsuBusinessLogic
    Inherits BusinessLogicBase

#Region " Public Methods "
    ''' <summary>
    ''' 財務情報・固定費率データを取得します。
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuResultData) As ZaiKbKoteihiHiritsuResultData
        ' The caller receives whatever SelectData returns, not the dataResult instance that was
        ' passed in. A new data-access object per call means nothing is cached here.
        Dim dac As New ZaiKbKoteihiHiritsuResultDac
        Return dac.SelectData(userContext, dataResult)
    End Function

    ''' <summary>
    ''' 財務情報・固定費率データを登録します。
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuResultData)
        Dim dac As New ZaiKbKoteihiHiritsuResultDac
        dac.WriteData(userContext, dataResult)
    End Sub
#End Region

End Class

''' <summary>
''' 財務情報・固定費率データのビジネスロジックを定義します。
''' </summary>
<ClassVersion("1.0.0")> _
Public Class ZaiKbKoteihiHiritsuGenponBusinessLogic
    Inherits BusinessLogicBase

#Region " Public Methods "
    ''' <summary>
    ''' 財務情報・固定費率データを取得します。
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuGenponResultData) As ZaiKbKoteihiHiritsuGenponResultData
        ' This is the same pass-through as the class above, but bound to the Genpon result type
        ' and its own data-access class.
        Dim dac As New ZaiKbKoteihiHiritsuGenponResultDac
        Return dac.SelectData(userContext, dataResult)
    End Function

    ''' <summary>
    ''' 財務情報・固定費率データを登録します。
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal dataResult As ZaiKbKoteihiHiritsuGenponResultData)
        Dim dac As New ZaiKbKoteihiHiritsuGenponResultDac
        dac.WriteData(userContext, dataResult)
    End Sub
#End Region


End Class
