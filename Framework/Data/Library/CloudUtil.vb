' Maps a path the program uses to its place in the cloud folder named by the CloudFolder setting,
' and copies the file into a local cache path when needed. CloudPath is the single mapping step
' shared by the existence check and both download overloads. The one-argument download picks a
' cache path in the system temp folder and hands off to the two-argument overload.
Imports System.IO

Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>
    ''' クラウド環境のファイル操作。ファイルはクラウドの保存場所(設定 CloudFolder、区分 InstallInfo)に置かれ、
    ''' 使うときに手元の一時フォルダーへ取り寄せます。設定がなければ保存場所は元のパスそのものです。
    ''' </summary>
    Public Class CloudUtil

        ''' <summary>クラウドの保存場所にファイルがあるか</summary>
        ''' <param name="filePath">プログラムの見るファイルのパス</param>
        Public Function CloudFileExists(ByVal filePath As String) As Boolean
            Return File.Exists(CloudPath(filePath))
        End Function

        ''' <summary>クラウドの保存場所のファイルを一時フォルダーへ取り寄せ、そのパスを返します</summary>
        ''' <param name="filePath">プログラムの見るファイルのパス</param>
        Public Function FileDownload(ByVal filePath As String) As String
            Return FileDownload(filePath, Path.Combine(Path.GetTempPath(), Path.GetFileName(filePath)))
        End Function

        ''' <summary>クラウドの保存場所のファイルを指定の手元のパス(キャッシュ)へ取り寄せ、そのパスを返します</summary>
        ''' <param name="filePath">プログラムの見るファイルのパス</param>
        ''' <param name="localPath">取り寄せ先のパス</param>
        Public Function FileDownload(ByVal filePath As String, ByVal localPath As String) As String
            Dim source As String = CloudPath(filePath)
            ' Full paths are compared ignoring case. When no cloud folder is set and the target is
            ' the source itself, no copy is attempted, because File.Copy onto the same file would
            ' throw.
            If Not String.Equals(Path.GetFullPath(source), Path.GetFullPath(localPath), StringComparison.OrdinalIgnoreCase) Then
                File.Copy(source, localPath, True)
            End If
            Return localPath
        End Function

        Private Shared Function CloudPath(ByVal filePath As String) As String
            Dim folder As String = RegUtil.GetSettingString("CloudFolder", "InstallInfo")
            If folder = String.Empty Then Return filePath
            ' Only the file name is kept, so with folder X the path D:\Data\a.mdb maps to X\a.mdb.
            Return Path.Combine(folder, Path.GetFileName(filePath))
        End Function

    End Class

End Namespace
