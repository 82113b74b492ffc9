' Writes timestamped, level-tagged lines to Trace through one shared Logger. Every WriteLine and
' WriteTrace overload ends in the single-message WriteLine.
Namespace Jalnorex.Ixvorio.Framework.Library

    ''' <summary>ログの重要度</summary>
    Public Enum LogLevel
        Debug = 0
        Information = 1
        ''' <summary>
        ''' Info and ERROR_ share values with Information and Error, so either name gives the same
        ''' level. Which of the two names appears in the log text is left to enum formatting.
        ''' </summary>
        Info = 1
        Important = 2
        Warning = 3
        [Error] = 4
        ERROR_ = 4
        Fatal = 5
    End Enum

    ''' <summary>
    ''' アプリケーションログ。System.Diagnostics.Trace に書き出す
    ''' （出力先は構成ファイルの system.diagnostics で決める）。
    ''' </summary>
    Public NotInheritable Class Logger

        ''' <summary>
        ''' Created once when the class is first used; the private constructor keeps this the only
        ''' instance.
        ''' </summary>
        Private Shared ReadOnly m_Instance As New Logger()

        Private Sub New()
        End Sub

        ''' <summary>唯一のインスタンス</summary>
        Public Shared ReadOnly Property Instance As Logger
            Get
                Return m_Instance
            End Get
        End Property

        ''' <summary>1 行書き出す</summary>
        Public Sub WriteLine(ByVal level As LogLevel, ByVal message As String)
            ' The timestamp is local time to the millisecond, and the level is written by its enum
            ' name.
            Trace.WriteLine(String.Format("{0:yyyy/MM/dd HH:mm:ss.fff} [{1}] {2}", Now, level, message))
        End Sub

        ''' <summary>書式に値を入れて 1 行書き出す</summary>
        Public Sub WriteLine(ByVal level As LogLevel, ByVal format As String, ByVal ParamArray args() As Object)
            WriteLine(level, String.Format(format, args))
        End Sub

        ''' <summary>トレースを 1 行書き出す</summary>
        Public Sub WriteTrace(ByVal message As String)
            WriteLine(LogLevel.Debug, message)
        End Sub

        ''' <summary>書式に値を入れたトレースを重要度付きで 1 行書き出す</summary>
        Public Sub WriteTrace(ByVal level As LogLevel, ByVal format As String, ByVal args() As Object)
            ' args is not a ParamArray here, so callers pass an array. A placeholder without a
            ' matching value makes String.Format throw FormatException.
            WriteLine(level, format, args)
        End Sub

    End Class

End Namespace
