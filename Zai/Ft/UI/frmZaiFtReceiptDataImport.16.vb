' Holds exclusive locks on files by keeping each one open with no sharing, in a dictionary keyed
' by full lowercased path and guarded by a SyncLock on that dictionary. LockFile opens the file
' and stores the stream, Unlock closes and removes one entry, and UnlockAll closes every stored
' stream and empties the dictionary.
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' 領収書・請求書等のデータ取込画面
''' </summary>
Partial Public Class frmZaiFtReceiptDataImport
    Inherits frmZaiFwFormBase
    Implements IMessageFilter

#Region " <<FileLockManager>>"
    ''' <summary>
    ''' ファイルロック制御クラス
    ''' </summary>
    Public Class FileLockManager
        ' ファイルをロックした終了時に全てのファイルをアンロックする場合に、
        ' アンロックされていないファイルの一覧を随時保持するために使用
        Private _lockedFiles As Dictionary(Of String, FileStream)

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        Public Sub New()
            Me._lockedFiles = New Dictionary(Of String, FileStream)
        End Sub

        ''' <summary>
        ''' ファイルロック
        ''' </summary>
        ''' <param name="filePath">ロックするファイルパス</param>
        ''' <returns>TRUE:ロック成功</returns>
        Public Function LockFile(ByVal filePath As String) As Boolean
            ' Normalizing makes different spellings share one key, so "C:\Data\..\Data\A.PDF"
            ' becomes "c:\data\a.pdf".
            Dim correctFilePath As String = Path.GetFullPath(filePath).ToLower()

            SyncLock Me._lockedFiles
                ' ロック済みファイルの場合
                If Me._lockedFiles.ContainsKey(correctFilePath) Then
                    ' A repeated request for an already held path succeeds without opening a
                    ' second stream, so one Unlock releases it.
                    Return True
                End If

                Try
                    ' FileShare.None makes this open fail while any other handle is open on the
                    ' file, which lands in the IOException branch; a missing file also throws an
                    ' IOException subtype and yields False.
                    Dim stream As New FileStream(correctFilePath, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
                    ' The stream stays open to keep the lock and is closed only by Unlock or
                    ' UnlockAll.
                    Me._lockedFiles.Add(correctFilePath, stream)
                    Return True
                Catch ex As IOException
                    ' 既にロックされたファイルである場合にIOExceptionが発生する
                    Return False
                End Try
            End SyncLock
        End Function

        ''' <summary>
        ''' ファイルアンロック
        ''' </summary>
        ''' <param name="filePath">アンロックするファイルパス</param>
        Public Sub Unlock(ByVal filePath As String)
            Dim correctFilePath As String = Path.GetFullPath(filePath).ToLower()

            SyncLock Me._lockedFiles
                ' Paths that were never locked are ignored.
                If Me._lockedFiles.ContainsKey(correctFilePath) Then
                    Me._lockedFiles(correctFilePath).Close()
                    Me._lockedFiles(correctFilePath).Dispose()
                    Me._lockedFiles.Remove(correctFilePath)
                End If
            End SyncLock
        End Sub

        ''' <summary>
        ''' 全てのファイルをアンロックする
        ''' </summary>
        Public Sub UnlockAll()
            Try
                SyncLock Me._lockedFiles
                    ' 全てのロック済みファイルをクローズ
                    For Each stream As FileStream In Me._lockedFiles.Values
                        stream.Close()
                        stream.Dispose()
                    Next

                    ' 全て解放したことになるためリストをクリア
                    Me._lockedFiles.Clear()
                End SyncLock
            Catch ex As Exception
                ' Errors while releasing are logged and not rethrown to the caller.
                Logger.Instance.WriteLine(LogLevel.Error, ex.ToString())
            End Try
        End Sub
    End Class
#End Region

End Class
