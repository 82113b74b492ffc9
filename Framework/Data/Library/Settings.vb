' Reads configuration from appSettings and derives the program's folder paths from it. RegUtil
' looks up a key by its section-qualified name and falls back to the bare name. PathInfo builds
' the help, layout and Dss folders under a root taken from those settings, and always ends them
' with a directory separator.
Imports System.Configuration
Imports System.IO

Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' 設定値の読み出し。プログラムの構成ファイルの appSettings から
    ''' "区分.名前"、なければ "名前" のキーで読む。
    ''' </summary>
    Public NotInheritable Class RegUtil

        Private Sub New()
        End Sub

        ''' <summary>設定値を返す（ないときは空文字）</summary>
        ''' <param name="name">設定名</param>
        ''' <param name="section">区分（省略可）</param>
        Public Shared Function GetSettingString(ByVal name As String, Optional ByVal section As String = Nothing) As String
            Dim value As String = Nothing
            ' With name CloudFolder and section InstallInfo, the key "InstallInfo.CloudFolder" is
            ' tried first, then "CloudFolder".
            If Not String.IsNullOrEmpty(section) Then value = ConfigurationManager.AppSettings(section & "." & name)
            ' Only a missing key falls back. A section key that is present but empty returns empty
            ' without reading the bare key.
            If value Is Nothing Then value = ConfigurationManager.AppSettings(name)
            Return If(value, String.Empty)
        End Function

    End Class

    ''' <summary>
    ''' プログラムが使うフォルダーの場所。設定 InstallPosition（なければプログラムのフォルダー）の下。
    ''' </summary>
    Public NotInheritable Class PathInfo

        Private Sub New()
        End Sub

        ''' <summary>ヘルプファイル（.chm）のフォルダー（末尾に区切りあり）</summary>
        ''' <param name="isServer">サーバー側のフォルダーなら True</param>
        Public Shared Function GetHelpChmPath(ByVal isServer As Boolean) As String
            Return WithSeparator(Path.Combine(RootPath(isServer), "Help"))
        End Function

        ''' <summary>帳票レイアウトファイルのフォルダー（末尾に区切りあり）</summary>
        ''' <param name="isServer">サーバー側のフォルダーなら True</param>
        ''' <param name="subSystemID">サブシステムID</param>
        ''' <param name="version">データバージョン</param>
        ''' <param name="withVersion">バージョンのフォルダーまで含めるなら True</param>
        Public Shared Function GetCrfFilePath(ByVal isServer As Boolean, ByVal subSystemID As String, ByVal version As Integer, ByVal withVersion As Boolean) As String
            ' A Nothing subsystem ID adds no folder level. For root C:\App, ID AB and version 3
            ' with withVersion set, the result is C:\App\Crf\AB\3\.
            Dim p As String = Path.Combine(Path.Combine(RootPath(isServer), "Crf"), If(subSystemID, String.Empty))
            If withVersion Then p = Path.Combine(p, version.ToString())
            Return WithSeparator(p)
        End Function

        ''' <summary>Dss サーバーのルートフォルダー（末尾に区切りあり）</summary>
        Public Shared Function GetDssServerRootPath() As String
            Return WithSeparator(Path.Combine(RootPath(True), "Dss"))
        End Function

        Private Shared Function RootPath(ByVal isServer As Boolean) As String
            Dim root As String = RegUtil.GetSettingString(If(isServer, "ServerPosition", "InstallPosition"), "InstallInfo")
            ' An empty setting falls back to the program's base folder, for server and client
            ' alike.
            If root = String.Empty Then root = AppDomain.CurrentDomain.BaseDirectory
            Return root
        End Function

        Private Shared Function WithSeparator(ByVal p As String) As String
            ' Appends the separator only when it is missing, so callers can concatenate a file
            ' name directly.
            If p.EndsWith(Path.DirectorySeparatorChar.ToString()) Then Return p
            Return p & Path.DirectorySeparatorChar
        End Function

    End Class

End Namespace
