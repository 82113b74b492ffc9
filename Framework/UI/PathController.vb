' Keeps one PathInfoData per screen ID, help ID and control name in a single shared dictionary for
' the life of the process. It also wraps FolderBrowserDialog so a folder can be picked starting
' from a given path.
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' 画面ごとに覚えておくパス(フォルダー・画面の高さなど)。画面ID・ヘルプID・コントロール名の組ごとに一つで、
    ''' プログラムを動かしている間保持します。
    ''' </summary>
    Public NotInheritable Class PathController

        Private Shared ReadOnly m_Instance As New PathController()
        ''' <summary>
        ''' Keys are the three names joined by tabs, with Nothing taken as empty. Unlike
        ''' GuideController's store, case matters here, so "frm01" and "FRM01" are separate entries.
        ''' </summary>
        Private ReadOnly m_Paths As New Dictionary(Of String, PathInfoData)()

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As PathController
            Get
                Return m_Instance
            End Get
        End Property

        Private Shared Function KeyOf(ByVal formID As String, ByVal helpID As String, ByVal control As String) As String
            Return String.Join(ControlChars.Tab, If(formID, ""), If(helpID, ""), If(control, ""))
        End Function

        ''' <summary>覚えているパス(なければ Nothing)</summary>
        Public Function GetPathInfo(ByVal formID As String, ByVal helpID As String, ByVal control As String) As PathInfoData
            Dim info As PathInfoData = Nothing
            ' Only the lookup is locked; the stored object itself is handed back to the caller.
            SyncLock m_Paths
                m_Paths.TryGetValue(KeyOf(formID, helpID, control), info)
            End SyncLock
            Return info
        End Function

        ''' <summary>パスを覚えます(同じ画面ID・ヘルプID・コントロール名のものは置き換えます)</summary>
        Public Sub SetPathInfo(ByVal info As PathInfoData)
            If info Is Nothing Then Return
            SyncLock m_Paths
                ' The key is taken from the info's fields now, so a later change to those fields
                ' does not move the entry.
                m_Paths(KeyOf(info.FormID, info.HelpID, info.Control)) = info
            End SyncLock
        End Sub

    End Class

    ''' <summary>フォルダーを選ぶ画面(DirectoryPath に選んだフォルダー、最初は渡したフォルダー)</summary>
    Public Class JalnorexFolderDialog
        Implements IDisposable

        Private ReadOnly m_Dialog As New FolderBrowserDialog()

        Public Sub New(ByVal userContext As UserContextData, ByVal path As String)
            ' A Nothing path starts the dialog with an empty selection.
            m_Dialog.SelectedPath = If(path, String.Empty)
        End Sub

        Public ReadOnly Property DirectoryPath As String
            Get
                ' This starts as the path given to the constructor and changes when the user picks
                ' a folder and confirms.
                Return m_Dialog.SelectedPath
            End Get
        End Property

        Public Function ShowDialog(ByVal owner As IWin32Window) As DialogResult
            Return m_Dialog.ShowDialog(owner)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            m_Dialog.Dispose()
        End Sub

    End Class

End Namespace
