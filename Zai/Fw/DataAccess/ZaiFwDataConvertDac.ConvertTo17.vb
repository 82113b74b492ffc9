' Runs the embedded ZaiFwConvertTo17.sql script as one text command, with the office ID bound to
' @JimushoID, either on a new connection or on the caller's connection and transaction.
Imports Jalnorex.Ixvorio.Framework.DataAccess

Partial Public Class ZaiFwDataConvertDac

    ''' <summary>
    ''' Ver17 変換（埋め込みスクリプト ZaiFwConvertTo17.sql を実行する）
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    Public Sub ConvertTo17(ByVal JimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0)

        'パラメータ
        Dim parameters As New ParameterCollection()
        parameters.Add("@JimushoID", JimushoID)

        Dim executingAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' The resource name is scoped by the namespace of the runtime type of Me.
        Dim strmRes As IO.Stream = executingAssembly.GetManifestResourceStream(Me.GetType(), "ZaiFwConvertTo17.sql")
        ' The script is decoded as Shift_JIS, so it must be saved in that encoding.
        Dim sr As New IO.StreamReader(strmRes, System.Text.Encoding.GetEncoding("shift-jis"))
        '登録処理実行
        If con Is Nothing Then
            Me.ExecUpdate(CommandType.Text, sr.ReadToEnd(), parameters, DataVersion)
        Else
            ' Passing trans lets the conversion commit or roll back with the caller's work.
            Me.ExecUpdate(con, trans, CommandType.Text, sr.ReadToEnd(), parameters, DataVersion)
        End If

        sr.Close()
        strmRes.Close()
    End Sub

End Class
