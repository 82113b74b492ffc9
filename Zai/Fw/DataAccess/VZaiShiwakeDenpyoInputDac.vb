' Reads journal-voucher rows from the V_ZaiShiwakeDenpyoInput view, and a separate name-match
' result from a SQL script embedded in the assembly. Every read builds parameterized SQL and
' passes it to the base ExecSelect together with a delegate that creates the empty typed DataSet.
' The connection-taking ExecSelect overload is used only when the caller supplies a connection.
' The three SelectInfo overloads differ only in the row filter: office and internal ID, or those
' plus one serial number, or those plus a list of serial numbers. Insert, update and delete all
' throw, so through this class the view can only be read.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Dacクラスです。
''' </summary>
''' <remarks>
''' </remarks>
Public Class VZaiShiwakeDenpyoInputDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region "定数"
#End Region

#Region "プロパティ"
    ''' <summary>
    ''' TypeDataSetId.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string matches the class name of the DataSet created by GetVZaiShiwakeDenpyoSet,
            ' not the CZaiNameMatchSuitochoData used by GetNameMatchSuitocho.
            Return "VZaiShiwakeDenpyoData"
        End Get
    End Property
#End Region

#Region "SELECT"
    ''' <summary>
    ''' 仕訳伝票を取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim parameters As New DacBase.ParameterCollection
        ' This overload is the ZaiDacInterface.SelectInfo implementation, so callers holding only
        ' the interface reach this one; it returns every view row for the given office and
        ' internal ID.
        Dim sql As String = ""

        ' Each fragment ends in a space so the concatenated keywords stay apart. Both ORDER BY
        ' columns are fixed by the WHERE clause, so the order among the returned rows is left to
        ' the server.
        sql += "SELECT * FROM V_ZaiShiwakeDenpyoInput "
        sql += "WHERE JimushoID = @JimushoID AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY JimushoID, NaibuID"

        ' Values travel as bound parameters and are never spliced into the SQL text, so quotes or
        ' other characters in jimushoID do not alter the statement.
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)

        ' With no connection, the overload without con and trans is called, and a trans passed on
        ' its own is not used. With a connection, trans is forwarded as given, even when it is
        ' Nothing.
        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳伝票を取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="serialNumber">シリアル番号</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal serialNumber As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim parameters As New DacBase.ParameterCollection
        ' Overload resolution picks this method when the third argument is an Integer and the list
        ' overload when it is a String; for example SelectInfo(id, 5, 12) returns only rows with
        ' NaibuID 5 and SerialNumber 12.
        Dim sql As String = ""

        ' All three keys must match, so this narrows the two-key query to the rows of a single
        ' serial number.
        sql += "SELECT * FROM V_ZaiShiwakeDenpyoInput "
        sql += "WHERE JimushoID = @JimushoID  AND "
        sql += "NaibuID = @NaibuID AND "
        sql += "SerialNumber = @SerialNumber "
        sql += "ORDER BY JimushoID, NaibuID, SerialNumber"

        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        parameters.Add("@SerialNumber", serialNumber)

        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), dataVersion)
        End If

    End Function

    ''' <summary>
    ''' 仕訳伝票を取得します。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="serialNumbers">シリアル番号[カンマ区切]</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    Public Function SelectInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               ByVal serialNumbers As String, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet

        '''-------------------------------------------------------------------------------------
        ''' SQLの定義
        '''-------------------------------------------------------------------------------------
        Dim sql As StringBuilder = New StringBuilder
        ' The SQL runs as one batch of three statements: declare a table variable, fill it from
        ' the split list, then select the view rows whose SerialNumber appears in it.
        Dim parameters As DacBase.ParameterCollection = New DacBase.ParameterCollection

        ' The table variable has a single INT column. For INSERT ... SELECT * to succeed, the
        ' function's result must have exactly one column, and each value it returns must convert
        ' to INT; otherwise the batch fails at the INSERT.
        sql.Append("DECLARE @SerialNumber TABLE (SerialNumber INT);")
        sql.Append("INSERT @SerialNumber ")
        sql.Append("    SELECT * FROM dbo.UF_FwkSplitText(@SerialNumbers);")
        sql.Append("SELECT  t0.* FROM V_ZaiShiwakeDenpyoInput AS t0 ")
        sql.Append("WHERE   t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        ' EXISTS returns each view row at most once, however often its serial number appears in
        ' the list. For a list that yields 1, 1 and 3, the rows with SerialNumber 1 and 3 come
        ' back once each, where a join would return the rows for 1 twice.
        sql.Append("        EXISTS (SELECT * FROM @SerialNumber AS t1 WHERE t1.SerialNumber=t0.SerialNumber) ")
        sql.Append("ORDER BY t0.JimushoID, t0.NaibuID, t0.SerialNumber;")
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        ' If serialNumbers is Nothing, an empty string is bound instead, so the parameter always
        ' carries a string value.
        parameters.Add("@SerialNumbers", If(serialNumbers, ""))

        If con Is Nothing Then
            Return MyBase.ExecSelect(sql.ToString(), parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql.ToString(), parameters, New DacBase.GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), dataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセットを返します。
    ''' </summary>
    ''' <returns>データセット</returns>
    Private Function GetVZaiShiwakeDenpyoSet() As System.Data.DataSet

        ' Invoked through the GetDataSet delegate; each call creates a new instance, so separate
        ' queries never share result tables.
        Dim ds As VZaiShiwakeDenpyoData = New VZaiShiwakeDenpyoData()
        ds.CaseSensitive = True  ''データセットは大文字小文字を区別します。

        Return ds

    End Function
#End Region

#Region "INSERT"
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal dataVersion As Integer = 0, _
                                         Optional ByVal userID As String = "") As Integer Implements ZaiDacInterface.InsertInfo

        ' Throws before ds or the connection is touched, so a call through ZaiDacInterface can
        ' never write anything to the view.
        Throw New Exception("Viewに対してInsertは対応していません。")

    End Function
#End Region

#Region "UPDATE"
    ''' <summary>
    ''' Updateです。
    ''' </summary>
    ''' <param name="ds">データセット</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>更新件数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal dataVersion As Integer = 0, _
                                         Optional ByVal userID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Like InsertInfo, this throws without using any argument.
        Throw New Exception("Viewに対してUpdateは対応していません。")

    End Function
#End Region

#Region "DELETE"
    ''' <summary>
    ''' Deleteです。
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <remarks></remarks>
    Public Function DeleteInfo(ByVal jimushoID As String, _
                               ByVal naibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        ' Throws regardless of the IDs passed, so no row is ever removed through this class.
        Throw New Exception("Viewに対してDeleteは対応していません。")

    End Function
#End Region

#Region "その他"
    ''' <summary>
    '''  諸口消込一覧の名称マッチング結果取得DataTableを生成します
    ''' </summary>
    ''' <param name="jimushoID">[in]事務所ID</param>
    ''' <param name="naibuID">[in]内部ID</param>
    ''' <param name="zennenNaibuID">[in]前年内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット</returns>
    ''' <remarks>名称マッチング完了消込対象データのみを取得</remarks>
    ''' <history>
    ''' 2013/05/27 テーブル設計書_V1.4.2_20130520 項番20
    ''' </history>
    Public Function GetNameMatchSuitocho(ByVal jimushoID As String, _
                                         ByVal naibuID As Integer, _
                                         ByVal zennenNaibuID As Integer, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal dataVersion As Integer = 0) As System.Data.DataSet
        ' SQL読込
        Dim sql As System.IO.StreamReader
        ' The script is read from the embedded resource GetSuitochoVectorData.sql. The Type
        ' overload of GetManifestResourceStream scopes that name by the namespace of Me.GetType,
        ' so the resource must be embedded under that namespace.
        Dim Assm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim Stream As System.IO.Stream = Assm.GetManifestResourceStream(Me.GetType, "GetSuitochoVectorData.sql")
        ' If the resource is not found, Stream is Nothing and the StreamReader constructor throws
        ' ArgumentNullException before the Try block, so there is no reader left to close. The
        ' script is decoded as Shift-JIS, so it must be saved in that encoding.
        sql = New System.IO.StreamReader(Stream, System.Text.Encoding.GetEncoding("shift-jis"))

        ' パラメータ設定
        Dim parameter As DacBase.ParameterCollection
        parameter = New DacBase.ParameterCollection
        ' These three are the only parameters bound for the script; the previous-year internal ID
        ' is passed alongside the current one.
        parameter.Add("@JimushoID", jimushoID)
        parameter.Add("@NaibuID", naibuID)
        parameter.Add("@ZennenNaibuID", zennenNaibuID)

        ' SQL実行
        Try
            ' ReadToEnd runs in only one branch, so the script text is read once per call. The
            ' Finally block closes the reader, and with it the resource stream, even when
            ' ExecSelect throws.
            If con Is Nothing Then
                Return MyBase.ExecSelect(sql.ReadToEnd(), parameter, _
                                         New DacBase.GetDataSet(AddressOf GetNameMatchSuitochoDataSet), dataVersion)
            Else
                Return MyBase.ExecSelect(con, trans, sql.ReadToEnd(), parameter, _
                                         New DacBase.GetDataSet(AddressOf GetNameMatchSuitochoDataSet), dataVersion)
            End If
        Finally
            sql.Close()
        End Try
    End Function

    ''' <summary>
    ''' 諸口消込一覧の名称マッチング結果取得用のデータセットを返します
    ''' </summary>
    ''' <returns>データセット</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2013/05/27 テーブル設計書_V1.4.2_20130520 項番20
    ''' </history>
    Private Function GetNameMatchSuitochoDataSet() As DataSet
        ' Results go into CZaiNameMatchSuitochoData rather than VZaiShiwakeDenpyoData, so the
        ' columns the script selects must fit that class's schema.
        Dim ds As New CZaiNameMatchSuitochoData
        ds.CaseSensitive = True  ''データセットは大文字小文字を区別します。
        Return ds
    End Function
#End Region

End Class
