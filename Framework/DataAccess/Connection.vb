' Creates SqlConnection objects from named connection strings in the application configuration.
' The class holds no state, and the caller opens and disposes each connection it gets back.
Imports System.Configuration
Imports System.Data.SqlClient

Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' データベース接続の生成
    ''' </summary>
    Public NotInheritable Class Connection

        Public Sub New()
        End Sub

        ''' <summary>
        ''' 構成ファイルの接続文字列（connectionStrings の name）から未オープンの接続を作る
        ''' </summary>
        ''' <param name="name">接続文字列名（例 "Pap05DB"）</param>
        Public Shared Function Create(ByVal name As String) As SqlConnection
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(name)
            If setting Is Nothing Then
                ' A missing name fails here with a configuration error, not later when the
                ' connection is opened.
                Throw New ConfigurationErrorsException(String.Format("接続文字列 '{0}' が構成ファイルにありません。", name))
            End If
            Return New SqlConnection(setting.ConnectionString)
        End Function

    End Class

End Namespace
