' Loads and saves the original per-report settings, which belong to a chart of accounts rather
' than to one client. SelectData gathers six independent reads into one result object. SetData
' writes back only the quoted-account changes, which the caller has already split into delete and
' insert sets. Both methods turn database failures into Pap05DBException, and SetData runs its
' delete and insert in one transaction on its own Pap05DB connection.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' 帳票別設定(原本)のデータアクセスクラス
''' </summary>
Public Class ZaiSpChohyobetsuGenponSetteiResultDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 帳票別設定(原本)データ取得: the sections, lines and quoted accounts of one report for
    ''' the chart of accounts, with its accounts, total accounts and the chart itself.
    ''' </summary>
    Public Function SelectData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer, ByVal chohyoNumber As Integer) As ZaiSpChohyobetsuGenponSetteiResultData
        Dim result As New ZaiSpChohyobetsuGenponSetteiResultData
        ' The office ID and version are read before the Try, so a Nothing userContext raises
        ' NullReferenceException without the wrapping.
        Dim jimushoID As String = userContext.JimushoID
        Dim version As Integer = userContext.SubSystemVersion

        Try
            ' No connection or transaction is passed to any read. DirectCast needs the exact typed
            ' DataSet, so a mismatch throws and is wrapped below. Only the table kinds are keyed
            ' by report number alone; the order and quoted-account reads also take the chart.
            result.ZaiChohyoHyoKbn = DirectCast(New ZaiFw2ChohyoHyoKbnDac().SelectInfoFw2ByJimushoIDChohyoNumber(jimushoID, chohyoNumber, Nothing, Nothing, version), ZaiChohyoHyoKbnData)
            result.ZaiChohyoOrderGenpon = DirectCast(New ZaiFw2ChohyoOrderGenponDac().SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuIDChohyoNumber(jimushoID, kamokuTaikeiNaibuID, chohyoNumber, Nothing, Nothing, version), ZaiChohyoOrderGenponData)
            result.ZaiChohyoInyoKamokuGenpon = DirectCast(New ZaiFw2ChohyoInyoKamokuGenponDac().SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuIDChohyoNumber(jimushoID, kamokuTaikeiNaibuID, chohyoNumber, Nothing, Nothing, version), ZaiChohyoInyoKamokuGenponData)
            ' Accounts and total accounts are read for the whole chart, not only for this report.
            result.ZaiKanjoKamokuGenpon = DirectCast(New ZaiFw2KanjoKamokuGenponDac().SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuID(jimushoID, kamokuTaikeiNaibuID, Nothing, Nothing, version), ZaiKanjoKamokuGenponData)
            result.ZaiGokeiKamokuGenpon = DirectCast(New ZaiFw2GokeiKamokuGenponDac().SelectInfoFw2ByJimushoIDKamokuTaikeiNaibuID(jimushoID, kamokuTaikeiNaibuID, Nothing, Nothing, version), ZaiGokeiKamokuGenponData)
            result.ZaiKamokuTaikei = DirectCast(New ZaiKamokuTaikeiDac().SelectInfo2(jimushoID, kamokuTaikeiNaibuID, Nothing, Nothing, version), ZaiKamokuTaikeiData)
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        End Try

        Return result
    End Function

    ''' <summary>
    ''' 帳票別設定(原本)データ登録: in one transaction, deletes the quoted accounts of
    ''' DeleteZaiChohyoInyoKamokuGenpon and inserts those of InsertZaiChohyoInyoKamokuGenpon.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiSpChohyobetsuGenponSetteiResultData)
        Dim con As System.Data.SqlClient.SqlConnection = Nothing
        Dim tran As System.Data.SqlClient.SqlTransaction = Nothing

        Try
            ' If creating, opening or beginning fails, the inner Try is never entered, so nothing
            ' is rolled back, and the outer Finally disposes only what exists.
            con = Connection.Create("Pap05DB")
            con.Open()
            tran = con.BeginTransaction()

            Try
                ' A Nothing or empty delete set skips the delete, and the same holds for the
                ' insert set below. With both empty, an empty transaction is still committed.
                If resultData.DeleteZaiChohyoInyoKamokuGenpon IsNot Nothing AndAlso resultData.DeleteZaiChohyoInyoKamokuGenpon.M_ZaiChohyoInyoKamokuGenpon.Count > 0 Then
                    Dim deleteDac As New ZaiFw2ChohyoInyoKamokuGenponDac
                    deleteDac.DeleteInfoFw2Data(resultData.DeleteZaiChohyoInyoKamokuGenpon, con, tran, userContext.SubSystemVersion)
                End If

                If resultData.InsertZaiChohyoInyoKamokuGenpon IsNot Nothing AndAlso resultData.InsertZaiChohyoInyoKamokuGenpon.M_ZaiChohyoInyoKamokuGenpon.Count > 0 Then
                    Dim insertDac As New ZaiChohyoInyoKamokuGenponDac
                    insertDac.InsertInfo(resultData.InsertZaiChohyoInyoKamokuGenpon, con, tran, userContext.SubSystemVersion, userContext.User.UserID)
                End If

                ' Commit runs only after both steps succeed. On any failure, the Catch rolls both
                ' steps back and rethrows, and the inner Finally closes the connection.
                tran.Commit()
            Catch ex As Exception
                tran.Rollback()
                Throw
            Finally
                con.Close()
            End Try
        Catch ex As Exception
            Throw New Pap05DBException("データベースアクセス時にエラーが発生しました。", ex)
        Finally
            If tran IsNot Nothing Then
                tran.Dispose()
            End If
            If con IsNot Nothing Then
                con.Dispose()
            End If
        End Try
    End Sub

End Class
