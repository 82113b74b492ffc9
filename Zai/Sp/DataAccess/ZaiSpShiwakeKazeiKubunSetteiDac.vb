' Runs the stored procedure UP_ZaiSpSetShiwakeKazeiKubunDefault for a period class and a month
' range, either standalone or inside a caller's connection and transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 仕訳課税区分設定処理データアクセス層
''' </summary>
Public Class ZaiSpShiwakeKazeiKubunSetteiDac
    Inherits Fw.DataAccess.ZaiDacBase


    Public Sub KazeiKubunSettei(ByVal userContext As UserContextData, _
                                ByVal kiKbn As String, _
                                ByVal fromTsuki As Integer, _
                                ByVal toTsuki As Integer, _
                                ByVal isAlwaysCalc As Boolean, _
                                Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                Optional ByVal dataVersion As Integer = 0)

        '課税区分設定Ｓｐを実行する
        Dim params As New DacBase.ParameterCollection

        ' There are seven parameters: office and client IDs from the context, the period class,
        ' the From and To months, the updating user, and the IsAlwaysCalc flag.
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        params.Add("@KiKbn", kiKbn)
        params.Add("@FromTsuki", fromTsuki)
        params.Add("@ToTsuki", toTsuki)
        params.Add("@UpdateUserID", userContext.User.UserID)
        params.Add("@IsAlwaysCalc", isAlwaysCalc)

        ' Without a connection the base class runs the procedure on its own. Given one, the
        ' procedure runs on it, with trans passed as it is, even when Nothing.
        If con Is Nothing Then
            ExecUpdate(CommandType.StoredProcedure, _
                           "UP_ZaiSpSetShiwakeKazeiKubunDefault", params, dataVersion)
        Else
            ExecUpdate(con, trans, CommandType.StoredProcedure, _
                       "UP_ZaiSpSetShiwakeKazeiKubunDefault", params, dataVersion)
        End If

    End Sub

End Class
