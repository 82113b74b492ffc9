' Keeps a use count per TorihikisakiID in M_ZaiTorihikisakiUseStatusInfo, keyed by JimushoID,
' NaibuID and TorihikisakiID. SelectInfo and DeleteInfo act on all rows of one JimushoID and
' NaibuID, and selects fill a case-sensitive ZaiTorihikisakiUseStatusInfoData from
' GetZaiTorihikisakiUseStatus. MargeUseCount opens its own connection and transaction and reads
' the current rows with SelectInfo inside it. It then adds the given increments in memory and
' passes the dataset to the base ExecMarge before committing. Inserts use the base bulk copy and
' updates the base UpdateInfo.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' 取引先使用状況情報
''' </summary>
''' <remarks></remarks>
Public Class ZaiTorihikisakiUseStatusInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface
    ''' <summary>
    ''' データセット名称を取得する
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiTorihikisakiUseStatusInfoData"
        End Get
    End Property

    ''' <summary>
    ''' 取得処理を行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "SELECT * "
        commandtext += "FROM M_ZaiTorihikisakiUseStatusInfo "
        commandtext += "where JimushoID = @JimushoID "
        commandtext += "AND "
        commandtext += "NaibuID = @NaibuID "
        commandtext += "ORDER BY "
        commandtext += "JimushoID, "
        commandtext += "NaibuID"

        ' Both values are bound as parameters rather than pasted into the SQL text.
        ps.Add("@JimushoID", JimushoID)
        ps.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiTorihikisakiUseStatus), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiTorihikisakiUseStatus), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' CaseSensitive also governs the FindBy lookup in MargeUseCount. A dictionary key 'a01'
    ''' therefore finds no stored 'A01' row and gets a new row of its own.
    ''' </summary>
    Private Function GetZaiTorihikisakiUseStatus() As DataSet
        Dim dsSet = New ZaiTorihikisakiUseStatusInfoData
        dsSet.CaseSensitive = True

        Return dsSet
    End Function


    ''' <summary>
    ''' 追加処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Writes ds through the base bulk-copy insert with the arguments passed straight through.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 更新処理を行います。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Left wholly to the base UpdateInfo.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 削除処理を行います。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim ps As New ParameterCollection

        Dim commandtext As String

        commandtext = ""

        commandtext += "DELETE FROM M_ZaiTorihikisakiUseStatusInfo "
        ' Removes every row of the JimushoID and NaibuID pair, whatever TorihikisakiID it holds.
        commandtext += "WHERE JimushoID = @JimushoID  And NaibuID = @NaibuID"

        ps.Add("@JimushoID", JimushoID)
        ps.Add("@NaibuID", NaibuID)

        If (con Is Nothing) Then
            Return MyBase.ExecDelete(commandtext, ps, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, commandtext, ps, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 取引先ID毎の使用回数を更新する
    ''' </summary>
    ''' <param name="UserContext">ユーザコンテキスト</param>
    ''' <param name="UseCountData">取引先ID毎の使用回数データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function MargeUseCount(ByVal UserContext As UserContextData, _
                                  ByVal UseCountData As Dictionary(Of String, Integer)) As Integer

        ' The connection comes from Connection.Create rather than from the caller, so the read and
        ' the merge share one transaction that this method alone begins and ends.
        Dim con As SqlConnection = Connection.Create("Pap05DB")
        Dim trans As SqlTransaction = Nothing
        Dim count As Integer = 0
        con.Open()
        Try
            ' BeginTransaction sits inside Try. If it throws, trans is still Nothing, so the Catch
            ' skips Rollback, the Finally disposes only the connection, and the exception
            ' propagates.
            trans = con.BeginTransaction()
            ' The select runs on the same connection and transaction, with SubSystemVersion as the
            ' data version. Using disposes the dataset once ExecMarge returns or throws.
            Using ds As ZaiTorihikisakiUseStatusInfoData = DirectCast(Me.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, con, trans, UserContext.SubSystemVersion), ZaiTorihikisakiUseStatusInfoData)
                Dim dr As ZaiTorihikisakiUseStatusInfoData.M_ZaiTorihikisakiUseStatusInfoRow
                ' Each entry adds its value to the stored count: a stored 3 plus 2 gives 5, an
                ' unknown ID starts at 0 and ends at 2, and a negative value lowers the count.
                ' With an empty dictionary no row changes, yet ExecMarge still runs on what was
                ' read.
                For Each item As KeyValuePair(Of String, Integer) In UseCountData
                    ' データ取得
                    dr = ds.M_ZaiTorihikisakiUseStatusInfo.FindByJimushoIDNaibuIDTorihikisakiID(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, item.Key)
                    ' データがない場合は作成
                    If dr Is Nothing Then
                        ' The new row is added to the table before the increment, so it carries
                        ' the total and is part of what ExecMarge receives.
                        dr = ds.M_ZaiTorihikisakiUseStatusInfo.NewM_ZaiTorihikisakiUseStatusInfoRow
                        dr.JimushoID = UserContext.JimushoID
                        dr.NaibuID = UserContext.Komonsaki.NaibuID
                        dr.TorihikisakiID = item.Key
                        dr.UseCount = 0
                        ds.M_ZaiTorihikisakiUseStatusInfo.AddM_ZaiTorihikisakiUseStatusInfoRow(dr)
                    End If
                    dr.UseCount += item.Value
                    ' Set on every touched row, whether new or existing.
                    dr.LastUpdateUserID = UserContext.User.UserID
                Next
                ' AcceptChanges marks every added or modified row Unchanged while keeping the new
                ' values as current, so ExecMarge receives the totals as plain current rows.
                ds.M_ZaiTorihikisakiUseStatusInfo.AcceptChanges()
                ' Runs on the same connection and transaction; its result becomes the return
                ' value.
                count = MyBase.ExecMarge(ds, UserContext.JimushoID, UserContext.Komonsaki.NaibuID, String.Empty, False, con, trans, UserContext.SubSystemVersion, UserContext.User.UserID)
            End Using

            trans.Commit()
        Catch ex As Exception
            ' On any failure the read and the merge are rolled back together. Throw then rethrows
            ' the original exception with its stack intact.
            If Not trans Is Nothing Then
                trans.Rollback()
            End If
            Throw
        Finally
            ' Runs on success and failure alike, so the transaction and connection are disposed
            ' either way once Try was entered.
            If Not trans Is Nothing Then
                trans.Dispose()
            End If
            If Not con Is Nothing Then
                con.Dispose()
            End If
            trans = Nothing
            con = Nothing
        End Try

        Return count
    End Function

End Class
