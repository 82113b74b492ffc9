''' <summary>
''' 仕訳データ書込みロジックのDacクラスです。
''' </summary>
''' <remarks></remarks>
Public Class ZaiSwShiwakeDataWriteLogicDac
    Inherits Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiDacBase

#Region "処理中データの取り消し(異常終了後の復元)"

    ''' <summary>
    ''' 処理中データの取り消し(異常終了後の復元)
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="userID">削除を実行するユーザーID</param>
    ''' <param name="processKbn">削除を行う処理区分</param>
    ''' <returns>復元結果</returns>
    ''' <remarks></remarks>
    Public Function ShiwakeWriteKariDBToHonDB(ByVal userContext As Framework.Data.UserContextData, _
                                              ByVal userID As String, _
                                              ByVal processKbn As Integer, _
                                              Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                              Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                              Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Delegates the whole restore to ZaiBunsanControlDac.AbnormalEndRestore. It passes the
        ' user context, user ID, process class, optional connection, transaction and data version
        ' through unchanged, and returns that method's DataSet as is; this class adds no logic of
        ' its own.
        Dim obj As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBunsanControlDac
        Return obj.AbnormalEndRestore(userContext, userID, processKbn, con, trans, dataVersion)

    End Function

#End Region

End Class
