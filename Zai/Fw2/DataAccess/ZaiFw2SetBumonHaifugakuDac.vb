' Runs the stored procedure UP_ZaiFw2SetBumonHaifugaku for the user context's JimushoID and
' Komonsaki.NaibuID, with the given kiKbn, tsuki and kessanUmuKbn. All data changes happen inside
' that procedure; this class only binds the parameters and picks the execution path.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports System.Data.SqlClient

''' <summary>
''' 部門配賦額データアクセスクラス
''' </summary>
<Framework.Library.Attribute.ClassVersionAttribute("1.3.0")> Public Class ZaiFw2SetBumonHaifugakuDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacBase
    ''' <summary>
    ''' 部門配賦額データ設定処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    Public Sub SetBumonHaifugaku(ByVal userContext As Framework.Data.UserContextData, _
                                 ByVal kiKbn As Integer, _
                                 ByVal tsuki As Integer, _
                                 ByVal kessanUmuKbn As String, _
                                 Optional ByVal con As SqlConnection = Nothing, _
                                 Optional ByVal trans As SqlTransaction = Nothing, _
                                 Optional ByVal dataVersion As Integer = 0)

        ' The procedure receives six parameters, including the acting user's ID from userContext.
        ' Their names must match the procedure's declared parameters, because a stored procedure
        ' call binds them by name.
        Dim params As New ParameterCollection
        '------------------------------------
        'パラメータ設定
        '------------------------------------
        'Key情報
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        'ユーザー入力
        params.Add("@KiKbn", kiKbn)
        params.Add("@Tsuki", tsuki)
        params.Add("@KessanUmuKbn", kessanUmuKbn)
        'その他
        params.Add("@UserID", userContext.User.UserID)

        '------------------------------------
        'ストアドプロシージャ実行(INSERT処理)
        '------------------------------------
        If (con Is Nothing) Then
            ' A null con uses the ExecUpdate overload that takes no connection. Otherwise the
            ' procedure runs on the caller's connection and transaction, inside the caller's unit
            ' of work.
            ExecUpdate(System.Data.CommandType.StoredProcedure, "UP_ZaiFw2SetBumonHaifugaku", params, dataVersion)
        Else
            ExecUpdate(con, trans, System.Data.CommandType.StoredProcedure, "UP_ZaiFw2SetBumonHaifugaku", params, dataVersion)
        End If

    End Sub

End Class
