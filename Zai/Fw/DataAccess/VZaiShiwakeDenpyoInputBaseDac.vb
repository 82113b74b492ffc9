' Reads rows of the view V_ZaiShiwakeDenpyoInputBase for one JimushoID/NaibuID pair, optionally
' narrowed to one SerialNumber or to a list of them. Each select builds parameterised SQL and
' supplies GetVZaiShiwakeDenpyoSet as the factory for the receiving typed DataSet. It then
' branches on whether the caller supplied a connection. The write members of ZaiDacInterface are
' present only to satisfy the interface, and each of them throws, so writes for this type cannot
' go through it.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text

Public Class VZaiShiwakeDenpyoInputBaseDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " 公開プロパティ "
    ''' <summary>
    ''' Reports VZaiShiwakeDenpyoData, the class GetVZaiShiwakeDenpyoSet builds, so the two names
    ''' must stay in step.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
        Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "VZaiShiwakeDenpyoData"
        End Get

    End Property
#End Region


#Region " 公開メソッド "
#Region "SELECTメソッド"

    ''' <summary>
    ''' Interface select returning every row of the view for the pair; trans is used only when con
    ''' is supplied.
    ''' </summary>
    Public Function SelectInfo _
        (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet _
            Implements ZaiDacInterface.SelectInfo
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM V_ZaiShiwakeDenpyoInputBase "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet) _
                    , DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Single-voucher overload. An Integer third argument binds here, while a String binds to the
    ''' list overload below.
    ''' </summary>
    Public Function SelectInfo _
        (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        ByVal SerialNumber As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM V_ZaiShiwakeDenpyoInputBase "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "AND "
        sqlstr &= "SerialNumber = @SerialNumber "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID, "
        sqlstr &= "SerialNumber"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@SerialNumber", SerialNumber)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet) _
                    , DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 伝票番号指定による抽出
    ''' </summary>
    Public Function SelectInfo(ByVal jimushoID As String, _
                                ByVal naibuID As Integer, _
                                ByVal serialNumbers As String, _
                                         Optional ByVal con As SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet

        ' One batch of three statements: declare a table variable, fill it from the split list,
        ' then select the matching rows. All three are sent in a single ExecSelect call, so the
        ' table variable exists only for that batch.
        Dim sqlstr As New StringBuilder
        Dim sqlparams As New ParameterCollection

        sqlstr.Append("DECLARE @SerialNumber TABLE (SerialNumber INT);")

        sqlstr.Append("INSERT @SerialNumber ")
        ' dbo.UF_FwkSplitText turns the single @SerialNumbers text into rows. Those rows land in
        ' an INT column, so each value it yields must convert to an integer.
        sqlstr.Append("    SELECT * FROM dbo.UF_FwkSplitText(@SerialNumbers);")

        sqlstr.Append("SELECT  t0.* FROM V_ZaiShiwakeDenpyoInputBase AS t0 ")
        sqlstr.Append("WHERE   t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        ' EXISTS only tests presence, so a serial number listed twice still yields its row once. A
        ' number with no matching row is simply absent from the result.
        sqlstr.Append("        EXISTS (SELECT * FROM @SerialNumber AS t1 WHERE t1.SerialNumber=t0.SerialNumber) ")
        sqlstr.Append("ORDER BY t0.JimushoID, t0.NaibuID, t0.SerialNumber;")

        sqlparams.Add("@JimushoID", jimushoID)
        sqlparams.Add("@NaibuID", naibuID)
        ' A Nothing list is sent as an empty string, so this parameter always carries text rather
        ' than a null.
        sqlparams.Add("@SerialNumbers", If(serialNumbers, ""))

        If con Is Nothing Then
            Return ExecSelect(sqlstr.ToString, sqlparams, New GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        Else
            Return ExecSelect(con, trans, sqlstr.ToString, sqlparams, New GetDataSet(AddressOf GetVZaiShiwakeDenpyoSet), DataVersion)
        End If

    End Function


#End Region


    ''' <summary>
    ''' Same factory pattern as the other data access class. It gives a new case-sensitive typed
    ''' DataSet for every query.
    ''' </summary>
    Private Function GetVZaiShiwakeDenpyoSet() As DataSet

        Dim ds As New VZaiShiwakeDenpyoData
        ds.CaseSensitive = True
        Return ds

    End Function


    Public Overrides Function InsertInfo _
       (ByVal ds As DataSet _
           , Optional ByVal con As SqlConnection = Nothing _
           , Optional ByVal trans As SqlTransaction = Nothing _
           , Optional ByVal DataVersion As Integer = 0 _
           , Optional ByVal UserID As String = "") As Integer _
        Implements ZaiDacInterface.InsertInfo

        ' Always throws, because the class reads a view. Update and Delete below reject the call
        ' in the same way rather than write.
        Throw New Exception("Viewに対してInsertは対応していません。")

    End Function

    Public Overrides Function UpdateInfo _
        (ByVal ds As DataSet _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        , Optional ByVal UserID As String = "") As Integer _
            Implements ZaiDacInterface.UpdateInfo

        Throw New Exception("Viewに対してUpdateは対応していません。")

    End Function

    ''' <summary>
    ''' Takes the same keys as the interface select but performs no delete; it throws before any SQL
    ''' is built.
    ''' </summary>
    Public Function DeleteInfo _
        (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As Integer _
             Implements ZaiDacInterface.DeleteInfo

        Throw New Exception("Viewに対してDeleteは対応していません。")

    End Function


#End Region

End Class
