' Reads and writes T_ZaiTodayInvoiceInfo, and every select fills a new case-sensitive
' ZaiTodayInvoiceInfoData made by GetZaiTodayInvoiceSet. Select and delete pick the base overload
' by whether con is passed. Without it the base call runs on its own. With it the statement joins
' the caller's connection and transaction. Inserts go through the base bulk copy and updates
' through the base UpdateInfo. SelectUseData relates today's rows to the invoice numbers of
' M_CmmTorihikisaki for one JimushoID and NaibuID, and Marge hands a dataset to CmmTorihikisakiDac
' for merging.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient

''' <summary>
''' 本日取込書類DAC
''' </summary>
''' <remarks></remarks>
Public Class ZaiTodayInvoiceInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Names the typed dataset class this DAC fills. It matches the class GetZaiTodayInvoiceSet
    ''' creates, so the two must be kept in step when either is renamed.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiTodayInvoiceInfoData"
        End Get
    End Property

    ''' <summary>
    ''' 本日取込書類情報取得
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="Trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) _
                                         As DataSet Implements ZaiDacInterface.SelectInfo

        ' ps stays empty because this query text has no placeholders.
        Dim ps As New ParameterCollection

        Dim commandtext As String
        ' Rows come back grouped by RegistratedNumber ascending, with the newest UpdateDate first
        ' within one number, so the first row seen for each number is its latest. For example, two
        ' rows of T100 updated on different days list the later one first.
        commandtext = "SELECT * FROM T_ZaiTodayInvoiceInfo Order By RegistratedNumber ASC, UpdateDate DESC"

        If (con Is Nothing) Then
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiTodayInvoiceSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiTodayInvoiceSet), DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 本日取込書類データセット取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiTodayInvoiceSet() As DataSet
        Dim dsSet = New ZaiTodayInvoiceInfoData()
        ' CaseSensitive = True makes string comparisons inside the dataset, such as Select
        ' filters, key lookups and unique constraints, treat 'T1' and 't1' as different values.
        dsSet.CaseSensitive = True

        Return dsSet
    End Function

    ''' <summary>
    ''' 本日取込書類情報登録
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Writes ds through the base bulk-copy insert, passing the connection, transaction,
        ' version and user straight through. The result is the count that call reports.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 本日取込書類コード情報更新
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Updating is left wholly to the base UpdateInfo with the same arguments.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 本日取込書類情報削除
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) _
                                         As Integer _
                                         Implements ZaiDacInterface.DeleteInfo
        Dim ps As New ParameterCollection

        Dim commandtext As String
        commandtext = "DELETE FROM T_ZaiTodayInvoiceInfo "

        If (con Is Nothing) Then
            Return MyBase.ExecDelete(commandtext, ps, DataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, commandtext, ps, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 本日取込書類マージ
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Marge(ByVal userContext As UserContextData, ByVal ds As ZaiTodayInvoiceInfoData) _
                                 As Integer
        '取引先情報に対して照会用番号でマージ
        Return New CmmTorihikisakiDac().ExecMarge(ds, userContext.JimushoID, userContext.Komonsaki.NaibuID, String.Empty, False, True, Nothing, Nothing, 0, userContext.User.UserID)
    End Function

    ''' <summary>
    ''' 本日取込書類情報取得(登録番号で使用されている取引先IDの情報も取得する)
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">排他処理時のコネクション</param>
    ''' <param name="Trans">排他処理時のトランザクション</param>
    ''' <param name="DataVersion">排他処理時のデータバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectUseData(ByVal JimushoID As String, _
                                         ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet

        ' Builds a four-statement batch run in order on one session. It copies the distinct
        ' M_CmmTorihikisaki invoice numbers of the JimushoID and NaibuID into #Torihikisaki,
        ' adding a leading 'T' where missing, so '1234' and 'T1234' both become 'T1234' and
        ' collapse to one row. It then returns today's T_ZaiTodayInvoiceInfo rows whose
        ' RegistratedNumber equals one of them, counts the numbers with no such row today, and
        ' drops the temp table. A NULL InvoiceNumber stays NULL under the default null
        ' concatenation setting, so it neither joins nor counts.
        Dim commandtext As String = String.Empty
        ' 指定した項目を使用する情報を該当連番で取得
        commandtext &= "SELECT" & vbTab & _
                       "DISTINCT" & _
                       " CASE LEFT(InvoiceNumber, 1)" & _
                       " WHEN 'T' THEN ''" & _
                       " ELSE 'T'" & _
                       " END +" & _
                       " InvoiceNumber AS SerchNumber" & _
                       " INTO #Torihikisaki " & _
                       "FROM" & _
                       " M_CmmTorihikisaki" & _
                       " WHERE" & _
                       " JimushoID = @JimushoID" & _
                       " AND" & _
                       " NaibuID = @NaibuID" & _
                       ";"

        ' 本日取込データ取得
        commandtext &= "SELECT * FROM T_ZaiTodayInvoiceInfo AS t0" & _
                       " INNER JOIN #Torihikisaki AS t1" & _
                       " ON t1.SerchNumber = t0.RegistratedNumber" & _
                       " WHERE t0.LastUpdateTime >= CONVERT(DATE, GETDATE())" & _
                       " Order By t0.RegistratedNumber ASC, t0.UpdateDate DESC;"
        ' 存在しない件数取得
        commandtext &= "SELECT COUNT(*)" & _
                       " FROM" & _
                       " #Torihikisaki AS t0" & _
                       " WHERE" & _
                       " t0.SerchNumber IS NOT NULL AND" & _
                       " NOT EXISTS(SELECT *" & _
                       " FROM" & _
                       " T_ZaiTodayInvoiceInfo AS t1" & _
                       " WHERE" & _
                       " t0.SerchNumber = t1.RegistratedNumber" & _
                       " AND" & _
                       " t1.LastUpdateTime >= CONVERT(DATE, GETDATE()))" & _
                       ";"
        ' ワークテーブル削除
        commandtext &= "DROP TABLE #Torihikisaki;"

        ' CONVERT(DATE, GETDATE()) is midnight at the start of the server's current day. So at
        ' 15:00, a row with LastUpdateTime 00:10 today counts as today's and one from 23:50
        ' yesterday does not.
        Dim ps As New ParameterCollection

        ' Only the first statement reads these two parameters; the later statements work from
        ' #Torihikisaki.
        ps.Add("@JimushoID", JimushoID)
        ps.Add("@NaibuID", NaibuID)

        ' With a caller connection, the whole batch, temp table included, lives in that
        ' connection's session. The closing DROP matters because SELECT INTO fails when
        ' #Torihikisaki already exists, so a second call on the same session would fail without
        ' it.
        If con Is Nothing Then
            Return MyBase.ExecSelect(commandtext, ps, New GetDataSet(AddressOf GetZaiTodayInvoiceSet), DataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandtext, ps, New GetDataSet(AddressOf GetZaiTodayInvoiceSet), DataVersion)
        End If
    End Function

End Class
