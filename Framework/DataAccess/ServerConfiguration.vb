' Holds database server settings as one shared instance created by the shared field initializer;
' CommandTimeout returns 0 for every connection string name.
Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' データベースサーバーの設定
    ''' </summary>
    Public NotInheritable Class ServerConfiguration

        Private Shared ReadOnly m_Instance As New ServerConfiguration()

        ''' <summary>
        ''' The private constructor keeps m_Instance the only instance.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>唯一のインスタンス</summary>
        Public Shared ReadOnly Property Instance() As ServerConfiguration
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>接続文字列名のコマンドタイムアウト秒（0 は無制限）</summary>
        Public Function CommandTimeout(ByVal name As String) As Integer
            Return 0
        End Function

    End Class

End Namespace
