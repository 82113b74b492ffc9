Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' ユーザー情報
    ''' </summary>
    <Serializable()>
    Public Class UserInfoResultData
        Inherits ResultData

        ''' <summary>ユーザーID</summary>
        Public Property UserID As String = String.Empty
        ''' <summary>ユーザー名</summary>
        Public Property UserName As String = String.Empty
        ''' <summary>ユーザー名の略称</summary>
        Public Property UserNameRyakusyo As String = String.Empty

    End Class

End Namespace
