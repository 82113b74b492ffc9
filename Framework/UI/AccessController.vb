' Answers environment and permission questions for the UI from one shared instance. The
' environment answers are fixed: isCloud and isRemote return False, so GetRemoteKbn returns "0"
' and the cloud test in CanUse never refuses. Subsystem use is decided by a file in the
' application folder, and the user checks read the user context.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 利用環境(クラウド・リモート)とサブシステムの利用可否を返します。
    ''' このインストールはローカル環境(クラウド・リモートでない)で、他製品のサブシステムはありません。
    ''' </summary>
    Public NotInheritable Class AccessController

        ''' <summary>
        ''' Created once when the class is initialized; the private constructor leaves Instance as
        ''' the only way to reach it.
        ''' </summary>
        Private Shared ReadOnly m_Instance As New AccessController()

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As AccessController
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>クラウド環境か</summary>
        Public Function isCloud() As Boolean
            Return False
        End Function

        ''' <summary>リモート環境か</summary>
        Public Function isRemote() As Boolean
            Return False
        End Function

        ''' <summary>リモート区分("1" = リモート)</summary>
        Public Function GetRemoteKbn(ByVal userContext As UserContextData) As String
            Return If(isRemote(), "1", "0")
        End Function

        ''' <summary>財務システム区分(メニューの種類)を返します</summary>
        Public Function isZaimu(ByVal userContext As UserContextData) As FwkConst.ZaiSystemKbn
            Return FwkConst.ZaiSystemKbn.Zaimu
        End Function

        ''' <summary>顧問先がサブシステム(Koj・Shz など他製品)を利用しているか</summary>
        Public Function UseSubSystem(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As Boolean
            ' 他製品のサブシステムはこのインストールにありません
            Dim fileName As String = System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, subSystemID & ".UI.dll")
            ' Returns True when a file named from the ID plus .UI.dll sits in the application base
            ' folder; for the ID Koj that is Koj.UI.dll.
            Return System.IO.File.Exists(fileName)
        End Function

        ''' <summary>顧問先が顧問先ユーザーを使用しているか</summary>
        Public Function IsKomonsakiUseKomonsakiUser(ByVal userContext As UserContextData, ByVal komonsakiID As String) As Boolean
            ' A missing context or user counts as not a client user.
            Return userContext IsNot Nothing AndAlso userContext.User IsNot Nothing AndAlso userContext.User.IsKomonsakiUser
        End Function

        ''' <summary>メニューボタンをユーザーが使用できるか</summary>
        Public Function CanUse(ByVal userContext As UserContextData, ByVal button As JalnorexMenuButton) As Boolean
            If Not button.IsCloudEnabled AndAlso isCloud() Then Return False
            ' A button refuses only client users, and only when its UseKomonsakiUser is False; a
            ' missing context or user passes.
            If Not button.UseKomonsakiUser AndAlso userContext IsNot Nothing AndAlso userContext.User IsNot Nothing AndAlso userContext.User.IsKomonsakiUser Then Return False
            Return True
        End Function

    End Class

End Namespace
