' Provides small UI-side helpers that do not depend on each other. RunFile hands a file to the
' shell so that its associated program opens it, and it can block until that program exits.
' Application2Files is a single shared instance that reads a path's last write time straight from
' the local file system. RichTextConverter and LanguageData turn RTF into plain text and pair a
' message ID with its MessageCatalog text.
Namespace Jalnorex.Ixvorio.Framework.UI

    ''' <summary>
    ''' ファイルを開くプログラムの起動と、保存先の種類の判定
    ''' </summary>
    Public NotInheritable Class ProcessUtil

        Private Sub New()
        End Sub

        ''' <summary>ファイルをその種類に関連付けられたプログラムで開きます(wait なら閉じるまで待ちます)</summary>
        Public Shared Sub RunFile(ByVal fileName As String, ByVal owner As Form, ByVal wait As Boolean)
            ' UseShellExecute = True lets the shell pick the associated program. Process.Start can
            ' return Nothing when no new process is started, so the result is checked before
            ' waiting, and Using accepts Nothing.
            Using p As Process = Process.Start(New ProcessStartInfo(fileName) With {.UseShellExecute = True})
                ' Waiting blocks the calling thread, so with wait = True the UI stops responding
                ' until the opened program closes.
                If wait AndAlso p IsNot Nothing Then p.WaitForExit()
            End Using
        End Sub

        ''' <summary>
        ''' パスがクラウドの保存領域(WebDAV で接続したドライブ)のものか。
        ''' この導入形態(ローカル)にはクラウドの保存領域がないので常に False です。
        ''' </summary>
        Public Shared Function IsWebDAVSmartStorage(ByVal path As String) As Boolean
            Return False
        End Function

    End Class

    ''' <summary>
    ''' クラウドの保存領域にあるファイルの一覧(名前と更新日時)
    ''' </summary>
    Public NotInheritable Class Application2Files

        ''' <summary>保存領域のファイル一つ</summary>
        Public Class Application2File
            Public Property FullName As String
            Public Property TimeStamp As Date
        End Class

        ''' <summary>
        ''' Created once, when the class is first used, and shared by every caller through Instance.
        ''' </summary>
        Private Shared ReadOnly m_Instance As New Application2Files()

        Private Sub New()
        End Sub

        Public Shared ReadOnly Property Instance As Application2Files
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>パスのファイル(更新日時はファイルの最終書き込み日時。ファイルがなければ Date.MinValue)</summary>
        Public Function GetApplication2FileByName(ByVal path As String) As Application2File
            ' Builds a new object on each call, so TimeStamp reflects the disk at call time and is
            ' not cached.
            Return New Application2File() With {
                .FullName = path,
                .TimeStamp = If(IO.File.Exists(path), IO.File.GetLastWriteTime(path), Date.MinValue)}
        End Function

    End Class

    ''' <summary>リッチテキスト(RTF)の変換</summary>
    Public NotInheritable Class RichTextConverter

        Private Sub New()
        End Sub

        ''' <summary>RTF の文字だけを返します(RTF でない文字はそのまま、Nothing は空文字)</summary>
        Public Shared Function RTFtoText(ByVal rtf As String) As String
            If String.IsNullOrEmpty(rtf) Then Return String.Empty
            ' Leading whitespace is allowed, but the test is ordinal, so text starting "{\RTF" is
            ' returned unchanged. For example, "  {\rtf1 Hello}" goes on to be parsed.
            If Not rtf.TrimStart().StartsWith("{\rtf", StringComparison.Ordinal) Then Return rtf
            Using box As New RichTextBox()
                box.Rtf = rtf
                Return box.Text
            End Using
        End Function

    End Class

    ''' <summary>メッセージの文言(メッセージ登録から)</summary>
    Public NotInheritable Class LanguageData

        Private Sub New()
        End Sub

        ''' <summary>メッセージID と、その文言(登録がなければ空文字)の組: (0) ID、(1) 文言</summary>
        Public Shared Function GetMessageText(ByVal messageID As String) As String()
            ' A Nothing or empty ID gives {Nothing, ""}, because GetText returns Nothing for such
            ' IDs.
            Return New String() {messageID, If(MessageCatalog.GetText(messageID), String.Empty)}
        End Function

    End Class

End Namespace
