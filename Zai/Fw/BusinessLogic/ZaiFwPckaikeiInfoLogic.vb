' Looks up the accounting package ID and package name for the current office through
' CmmPckaikeiInfoDac. Each function creates its own data-access object and returns the lookup
' result unchanged.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' パッケージ会計設定ロジック
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwPckaikeiInfoLogic
    Inherits BusinessLogicBase

#Region "パッケージID取得"
    ''' <summary>
    ''' パッケージID取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>パッケージID</returns>
    ''' <remarks></remarks>
    Public Function GetPckaikeiPackageID(ByVal UserContext As UserContextData) As Integer
        Dim Dac As New CmmPckaikeiInfoDac
        ' The ID is keyed by the office JimushoID and the client NaibuID from the user context.
        ' The remaining three arguments are passed as Nothing, Nothing and 0.
        Return Dac.GetPckaikeiPackageID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

    End Function
#End Region
#Region "パッケージ名称取得"
    ''' <summary>
    ''' パッケージ名称取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns>パッケージ名称</returns>
    ''' <remarks></remarks>
    Public Function GetPckaikeiPackageName(ByVal UserContext As UserContextData, ByVal PackageID As Integer) As String
        Dim Dac As New CmmPckaikeiInfoDac
        ' The name is keyed by JimushoID and the caller's PackageID, so the client NaibuID is not
        ' used here. The value returned by GetPckaikeiPackageID can be passed in as PackageID.
        Return Dac.GetPckaikeiPackageName(UserContext.JimushoID, PackageID, Nothing, Nothing, 0)

    End Function
#End Region
End Class
