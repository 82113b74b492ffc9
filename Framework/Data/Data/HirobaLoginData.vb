Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' 外部サービス（ひろば）へのログイン設定
    ''' </summary>
    <Serializable()>
    Public Class HirobaLoginData
        Inherits ResultData

        ''' <summary>ログインID（未設定は空文字）</summary>
        Public Property HirobaUserID As String = String.Empty
        ''' <summary>パスワード</summary>
        Public Property HirobaPassword As String = String.Empty

    End Class

End Namespace
