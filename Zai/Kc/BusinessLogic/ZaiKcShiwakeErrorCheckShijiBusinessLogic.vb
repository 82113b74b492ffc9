' Reads and replaces the journal error check settings for the current context through
' ZaiShiwakeErrCheckDac. GetData returns the stored rows. DeleteInsert deletes the existing rows
' for the context's JimushoID and Komonsaki.NaibuID and inserts the supplied dataset inside one
' transaction, so either both steps take effect or neither does.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiKcShiwakeErrorCheckShijiBusinessLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "GetData"
    ''' <summary>
    ''' データ取得
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Function GetData(ByVal userContext As UserContextData) As Fw.Data.ZaiShiwakeErrCheckData

        Dim dac As New Fw.DataAccess.ZaiShiwakeErrCheckDac

        Return dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)


    End Function

    ''' <summary>
    ''' データ登録・更新
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="Value">訂正対象チェック項目一覧設定データ</param>
    ''' <returns>結果コード</returns>
    ''' <remarks></remarks>
    Public Function DeleteInsert(ByVal userContext As UserContextData, ByVal Value As Fw.Data.ZaiShiwakeErrCheckData) As Integer
        Dim sqlCon As System.Data.SqlClient.SqlConnection = Nothing
        Dim sqlTran As System.Data.SqlClient.SqlTransaction = Nothing
        Dim result As Integer = 0

        Try
            sqlCon = Framework.DataAccess.Connection.Create("Pap05DB")
            sqlCon.Open()
            ' Both DAC calls receive this connection and transaction, so the delete and the insert
            ' commit or roll back together.
            sqlTran = sqlCon.BeginTransaction()

            Dim dac As New Fw.DataAccess.ZaiShiwakeErrCheckDac
            result = dac.DeleteInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, sqlCon, sqlTran, userContext.SubSystemVersion)
            ' result is overwritten here, so the returned code is InsertInfo's and DeleteInfo's
            ' value is discarded.
            result = dac.InsertInfo(Value, sqlCon, sqlTran, userContext.SubSystemVersion, "")

            sqlTran.Commit()

        Catch ex As Exception
            ' sqlTran is still Nothing if Create, Open or BeginTransaction threw, and then there
            ' is nothing to roll back. Throw rethrows the original exception and keeps its stack
            ' trace.
            If sqlTran IsNot Nothing Then
                sqlTran.Rollback()
            End If
            Throw
        Finally
            ' Runs on both success and failure, so the connection is closed either way.
            If sqlCon IsNot Nothing Then
                sqlCon.Close()
                sqlCon.Dispose()
            End If
        End Try

        ' Reached only after a successful commit, since every failure is rethrown.
        Return result

    End Function
#End Region

End Class
