''' <summary>
''' フォルダーを選ぶ画面(InitialFolder から開き、Folder に選んだフォルダー)
''' </summary>
Public Class ZaiFwOpenFolderDialog
    Implements IDisposable

    ''' <summary>
    ''' InitialFolder and Folder both read this one dialog's SelectedPath, so a folder chosen in
    ''' ShowDialog replaces the initial one.
    ''' </summary>
    Private ReadOnly m_Dialog As New FolderBrowserDialog()

    ''' <summary>最初に開くフォルダー</summary>
    Public Property InitialFolder As String
        Get
            Return m_Dialog.SelectedPath
        End Get
        Set(value As String)
            ' Nothing becomes an empty string before it reaches SelectedPath.
            m_Dialog.SelectedPath = If(value, String.Empty)
        End Set
    End Property

    ''' <summary>選んだフォルダー</summary>
    Public ReadOnly Property Folder As String
        Get
            Return m_Dialog.SelectedPath
        End Get
    End Property

    Public Function ShowDialog(ByVal owner As IWin32Window) As DialogResult
        Return m_Dialog.ShowDialog(owner)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the wrapper disposes the one dialog it holds.
        m_Dialog.Dispose()
    End Sub

End Class
