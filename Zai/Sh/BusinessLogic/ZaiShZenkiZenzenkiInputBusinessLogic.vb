' Reads and writes a ZaiShZenkiZenzenkiInputResultData record through
' ZaiShZenkiZenzenkiInputResultDac, passing the caller's user context through unchanged. The class
' keeps no state, and each method builds its own data access object, so reads and writes need no
' call order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' ZaiShZenkiZenzenkiInputBusinessLogic
''' </summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiShZenkiZenzenkiInputBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "SelectData"
    ''' <summary>
    ''' マスタデータを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <returns>データ設定行</returns>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Zai.Sh.Data.ZaiShZenkiZenzenkiInputResultData
        ' Data Get
        Dim dac As New Zai.Sh.DataAccess.ZaiShZenkiZenzenkiInputResultDac()
        ' The result from SelectData is returned as is, with no checks or changes.
        Return dac.SelectData(userContext)

    End Function
#End Region

#Region "SetData"
    ''' <summary>
    ''' マスタデータを設定する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="dataResult">呼び込み検索データ</param>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal dataResult As Zai.Sh.Data.ZaiShZenkiZenzenkiInputResultData)

        ' A fresh data access object is made here rather than shared with GetData, so nothing
        ' carries over from an earlier read.
        Dim dac As New Zai.Sh.DataAccess.ZaiShZenkiZenzenkiInputResultDac()
        ' dataResult goes to WriteData with no null or content check in this method.
        dac.WriteData(userContext, dataResult)

    End Sub

#End Region
End Class
