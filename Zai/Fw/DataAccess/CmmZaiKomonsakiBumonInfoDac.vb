' Reads and writes rows of table M_CmmZaiKomonsakiBumonInfo for one JimushoID/NaibuID pair, with
' each narrower select or delete adding one more column to match. Every select and delete builds
' parameterised SQL text, then takes the same branch. With no connection given, it calls the
' ZaiDacBase helper that takes none. Otherwise it hands over the caller's connection and
' transaction. Selects pass GetCmmZaiKomonsakiBumonInfoSet as the factory for the typed DataSet
' that receives the rows, and DataVersion is passed through untouched. Inserts and updates are
' left wholly to ZaiDacBase, inserts through its bulk-copy path.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class CmmZaiKomonsakiBumonInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " 公開プロパティ "
    ''' <summary>
    ''' Names the typed DataSet class CmmZaiKomonsakiBumonInfoData, the same class
    ''' GetCmmZaiKomonsakiBumonInfoSet instantiates, so the two must be kept in step if either is
    ''' renamed.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
        Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "CmmZaiKomonsakiBumonInfoData"
        End Get

    End Property
#End Region


#Region " 公開メソッド "
#Region "SELECTメソッド"

    ''' <summary>
    ''' Interface select returning every row for a JimushoID and NaibuID pair. trans is used only on
    ''' the branch where con is supplied, so a transaction passed without a connection takes no part
    ''' in the call.
    ''' </summary>
    Public Function SelectInfo _
        (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet _
            Implements ZaiDacInterface.SelectInfo

        ' Each name given to Params.Add must match an @ placeholder in sqlstr exactly, since the
        ' text and the parameters are built separately and only meet when the statement runs.
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' Nothing means the caller manages no connection, so the base overload without con and
        ' trans is used. Otherwise the same statement, parameters and factory go to the overload
        ' that receives con and trans.
        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                    , DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Overload narrowing the pair to one department by BumonNaibuID. It is not part of
    ''' ZaiDacInterface, so code holding only the interface cannot reach it. Because the third
    ''' parameter is Integer, a call with three arguments of that kind resolves here rather than to
    ''' the two-key version.
    ''' </summary>
    Public Function SelectInfo _
        (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        ByVal BumonNaibuID As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "AND "
        sqlstr &= "BumonNaibuID = @BumonNaibuID "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID, "
        sqlstr &= "BumonNaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@BumonNaibuID", BumonNaibuID)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                    , DataVersion)
        End If

    End Function
#End Region

#Region "部門コードSELECTメソッド"

    ''' <summary>
    ''' Looks up departments by BumonCode with an exact string match inside the pair. Whether zero,
    ''' one or several rows share the code, all of them are returned.
    ''' </summary>
    Public Function SelectInfoFwIdx1 _
        (ByVal JimushoID As String, _
 ByVal NaibuID As Integer, _
 ByVal BumonCode As String, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "AND "
        sqlstr &= "BumonCode = @BumonCode "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID, "
        sqlstr &= "BumonCode"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@BumonCode", BumonCode)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                    , DataVersion)
        End If

    End Function
#End Region


#Region "フリガナSELECTメソッド"

    ''' <summary>
    ''' Furigana is compared with =, so only rows whose reading equals the argument in full are
    ''' found. A partial reading gives no rows.
    ''' </summary>
    Public Function SelectInfoFwIdx2 _
        (ByVal JimushoID As String, _
 ByVal NaibuID As Integer, _
        ByVal Furigana As String, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "AND "
        sqlstr &= "Furigana = @Furigana "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID, "
        sqlstr &= "Furigana"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@Furigana", Furigana)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                    , DataVersion)
        End If

    End Function
#End Region


#Region "部門階層SELECTメソッド"

    ''' <summary>
    ''' Returns the direct children of one department, meaning the rows whose ParentBumonNaibuID
    ''' equals the given ID. Deeper descendants are not included; reaching them would take further
    ''' calls with each child's BumonNaibuID.
    ''' </summary>
    Public Function SelectInfoFwIdx3 _
        (ByVal JimushoID As String, _
ByVal NaibuID As Integer, _
 ByVal ParentBumonNaibuID As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "AND "
        sqlstr &= "ParentBumonNaibuID = @ParentBumonNaibuID "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID, "
        sqlstr &= "ParentBumonNaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@ParentBumonNaibuID", ParentBumonNaibuID)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                    , DataVersion)
        End If

    End Function
#End Region


#Region "部門階層レベルSELECTメソッド"

    ''' <summary>
    ''' BumonLevel is taken as a String, so callers pass the level in text form. Every department at
    ''' that level within the pair comes back.
    ''' </summary>
    Public Function SelectInfoFwIdx4 _
        (ByVal JimushoID As String, _
 ByVal NaibuID As Integer, _
        ByVal BumonLevel As String, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "AND "
        sqlstr &= "BumonLevel = @BumonLevel "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID, "
        sqlstr &= "BumonLevel"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@BumonLevel", BumonLevel)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                    , DataVersion)
        End If

    End Function
#End Region


#Region "共通費配賦部門SELECTメソッド"

    ''' <summary>
    ''' Filters on KyotsuhiBumon by exact string match within the pair. As with the other index
    ''' selects, the result may hold many rows.
    ''' </summary>
    Public Function SelectInfoFwIdx5 _
        (ByVal JimushoID As String, _
 ByVal NaibuID As Integer, _
        ByVal KyotsuhiBumon As String, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        sqlstr &= "AND "
        sqlstr &= "KyotsuhiBumon = @KyotsuhiBumon "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID, "
        sqlstr &= "KyotsuhiBumon"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@KyotsuhiBumon", KyotsuhiBumon)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetCmmZaiKomonsakiBumonInfoSet) _
                    , DataVersion)
        End If

    End Function
#End Region


    ''' <summary>
    ''' Factory handed to ExecSelect as a GetDataSet delegate. Each call makes a new instance, so
    ''' results of separate queries never share a DataSet. CaseSensitive = True makes string
    ''' comparisons inside the DataSet, such as Select filters, sorting and unique constraints,
    ''' distinguish upper and lower case.
    ''' </summary>
    Private Function GetCmmZaiKomonsakiBumonInfoSet() As DataSet

        Dim ds As New CmmZaiKomonsakiBumonInfoData
        ds.CaseSensitive = True
        Return ds

    End Function


    ''' <summary>
    ''' Routes every insert to the base bulk-copy path. All rows to be added must already be in ds,
    ''' and the Integer returned is whatever InsertInfoBulkCopy reports.
    ''' </summary>
    Public Overrides Function InsertInfo _
       (ByVal ds As DataSet _
           , Optional ByVal con As SqlConnection = Nothing _
           , Optional ByVal trans As SqlTransaction = Nothing _
           , Optional ByVal DataVersion As Integer = 0 _
           , Optional ByVal UserID As String = "") As Integer _
               Implements ZaiDacInterface.InsertInfo

        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' Adds nothing to the base update; it satisfies ZaiDacInterface.UpdateInfo with the ZaiDacBase
    ''' behaviour and passes its result back unchanged.
    ''' </summary>
    Public Overrides Function UpdateInfo _
        (ByVal ds As DataSet _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        , Optional ByVal UserID As String = "") As Integer _
            Implements ZaiDacInterface.UpdateInfo

        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)

    End Function

    ''' <summary>
    ''' Removes every row of the JimushoID/NaibuID pair, so all departments go at once, with no
    ''' per-row check beforehand. The Integer returned comes straight from ExecDelete.
    ''' </summary>
    Public Function DeleteInfo _
   (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
     Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0) As Integer _
         Implements ZaiDacInterface.DeleteInfo

        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "DELETE FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "WHERE (JimushoID = @JimushoID) "
        sqlstr &= "AND "
        sqlstr &= "(NaibuID = @NaibuID)"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return ExecDelete(sqlstr _
                            , Params _
                            , DataVersion)
        Else
            Return ExecDelete(con, trans _
                            , sqlstr _
                            , Params _
                            , DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Deletes a single department by BumonNaibuID. Rows whose ParentBumonNaibuID points at it are
    ''' left in place, because the statement matches only on the three key columns.
    ''' </summary>
    Public Function DeleteInfo _
    (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        ByVal BumonNaibuID As Integer, _
     Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Integer = 0) As Integer

        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "DELETE FROM M_CmmZaiKomonsakiBumonInfo "
        sqlstr &= "WHERE (JimushoID = @JimushoID) "
        sqlstr &= "AND "
        sqlstr &= "(NaibuID = @NaibuID)"
        sqlstr &= "AND "
        sqlstr &= "(BumonNaibuID = @BumonNaibuID)"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)
        Params.Add("@BumonNaibuID", BumonNaibuID)

        If con Is Nothing Then
            Return ExecDelete(sqlstr _
                            , Params _
                            , DataVersion)
        Else
            Return ExecDelete(con, trans _
                            , sqlstr _
                            , Params _
                            , DataVersion)
        End If

    End Function


#End Region

End Class
