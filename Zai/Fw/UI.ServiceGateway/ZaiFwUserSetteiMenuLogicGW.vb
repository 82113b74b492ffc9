' Wraps each user-setting menu operation as one call to the inherited Invoke, which takes the user
' context, an operation name string and, for inserts, a ZaiUserSetteiMenuData set, and then casts
' the returned object to the declared type. The methods come in pairs, a plain one and a "User"
' one, and each pair has its own operation names.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' [Hoat動作] ユーザー設定メニュークラスGW 
''' </summary>
''' <remarks></remarks>
<ClassVersion("11.0.0")> _
Public Class ZaiFwUserSetteiMenuLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase


    ''' <summary>
    ''' ユーザー設定メニュー一覧取得
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetUserSetteiMenuData(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As ZaiUserSetteiMenuData
        ' The returned object must be a ZaiUserSetteiMenuData, or the cast throws.
        Return CType(Me.Invoke(UserContext, "GetUserSetteiMenuData"), ZaiUserSetteiMenuData)
    End Function

    ''' <summary>
    ''' ユーザー設定メニューの選択状態を削除
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteUserSetteiMenuData(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Integer
        ' DirectCast only unboxes, so the returned object must be a boxed Integer; any other
        ' numeric type throws instead of being converted.
        Return DirectCast(Me.Invoke(UserContext, "DeleteUserSetteiMenuData"), Integer)
    End Function

    Public Function InsertUserSetteiMenuData(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal Value As ZaiUserSetteiMenuData) As Integer
        ' The data set goes to Invoke unchanged, as the only argument after the operation name.
        Return DirectCast(Me.Invoke(UserContext, "InsertUserSetteiMenuData", Value), Integer)
    End Function

    Public Function GetUserSetteiMenuDataUser(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As ZaiUserSetteiMenuData
        Return CType(Me.Invoke(UserContext, "GetUserSetteiMenuDataUser"), ZaiUserSetteiMenuData)
    End Function

    Public Function DeleteUserSetteiMenuDataUser(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As Integer
        Return DirectCast(Me.Invoke(UserContext, "DeleteUserSetteiMenuDataUser"), Integer)
    End Function

    Public Function InsertUserSetteiMenuDataUser(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData _
                                              , ByVal ds As ZaiUserSetteiMenuData) As Integer
        ' Works like InsertUserSetteiMenuData but sends the "InsertUserSetteiMenuDataUser"
        ' operation name.
        Return DirectCast(Me.Invoke(UserContext, "InsertUserSetteiMenuDataUser", ds), Integer)
    End Function

End Class
