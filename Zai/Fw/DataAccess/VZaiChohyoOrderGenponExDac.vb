' Reads rows of the V_ZaiChohyoOrderGenponEx view and returns them as a case-sensitive
' VZaiChohyoOrderGenponExData. The interface overload of SelectInfo filters by office alone. The
' three-argument overload filters by office, KamokuTaikeiNaibuID and ChohyoNumber. Both pass their
' SQL, parameters and a delegate to GetVZaiChohyoOrderGenponExSet to ExecSelect in ZaiDacBase, and
' con decides which ExecSelect form is used. The write methods exist only to complete
' ZaiDacInterface and do no database work.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Read access to the view V_ZaiChohyoOrderGenponEx. Insert, update and delete return 0 and change
''' nothing.
''' </summary>
Public Class VZaiChohyoOrderGenponExDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " 公開プロパティ "
    ''' <summary>
    ''' Matches the class name that GetVZaiChohyoOrderGenponExSet instantiates; rename both
    ''' together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
        Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "VZaiChohyoOrderGenponExData"
        End Get

    End Property
#End Region


#Region " 公開メソッド "
#Region "SELECTメソッド"

    ''' <summary>
    ''' NaibuID is taken only to satisfy ZaiDacInterface. The query filters and sorts by JimushoID
    ''' alone, so every row of the office is returned.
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

        ' The trailing space on every fragment keeps keywords and names apart once the strings are
        ' concatenated.
        sqlstr &= "SELECT * "
        sqlstr &= "FROM V_ZaiChohyoOrderGenponEx "
        sqlstr &= "where JimushoID = @JimushoID "
        ' Because the WHERE clause fixes JimushoID, every row shares this sort key, so the rows
        ' come back in no order set here. For example, SelectInfo("A01", 5) and SelectInfo("A01",
        ' 9) return the same rows.
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID"

        Params.Add("@JimushoID", JimushoID)

        ' A Nothing con picks the ExecSelect form without connection arguments. Otherwise the
        ' caller's con and trans go through unchanged.
        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetVZaiChohyoOrderGenponExSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetVZaiChohyoOrderGenponExSet) _
                    , DataVersion)
        End If

    End Function
    ''' <summary>
    ''' This overload keys on KamokuTaikeiNaibuID, not NaibuID. The second argument must be that ID.
    ''' </summary>
    Public Function SelectInfo _
        (ByVal JimushoID As String, _
        ByVal KamokuTaikeiNaibuID As Integer, _
        ByVal ChohyoNumber As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        ' SelectInfo("A01", 7, 3) lands here, since 3 cannot convert to SqlConnection. It matches
        ' rows whose KamokuTaikeiNaibuID is 7, so passing a NaibuID by mistake filters on the
        ' wrong column without raising an error.
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM V_ZaiChohyoOrderGenponEx "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID "
        sqlstr &= "AND "
        sqlstr &= "ChohyoNumber = @ChohyoNumber "
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "KamokuTaikeiNaibuID, "
        sqlstr &= "ChohyoNumber"

        Params.Add("@JimushoID", JimushoID)
        ' The parameter name must match the @KamokuTaikeiNaibuID placeholder in sqlstr character
        ' for character.
        Params.Add("@KamokuTaikeiNaibuID", KamokuTaikeiNaibuID)
        Params.Add("@ChohyoNumber", ChohyoNumber)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetVZaiChohyoOrderGenponExSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetVZaiChohyoOrderGenponExSet) _
                    , DataVersion)
        End If

    End Function
#End Region


    ''' <summary>
    ''' Passed to ExecSelect as a GetDataSet delegate. Each call creates a new typed DataSet, so
    ''' results from different queries never share an instance.
    ''' </summary>
    Private Function GetVZaiChohyoOrderGenponExSet() As DataSet

        Dim ds As New VZaiChohyoOrderGenponExData
        ' Makes string comparisons within the returned DataSet case-sensitive.
        ds.CaseSensitive = True
        Return ds

    End Function


    ''' <summary>
    ''' Returns 0 and ignores ds, as do UpdateInfo and DeleteInfo below.
    ''' </summary>
    Public Overrides Function InsertInfo _
       (ByVal ds As DataSet _
           , Optional ByVal con As SqlConnection = Nothing _
           , Optional ByVal trans As SqlTransaction = Nothing _
           , Optional ByVal DataVersion As Integer = 0 _
           , Optional ByVal UserID As String = "") As Integer _
        Implements ZaiDacInterface.InsertInfo

        Return 0

    End Function

    ''' <summary>
    ''' Returns 0 whatever ds contains; con, trans and UserID are not used.
    ''' </summary>
    Public Overrides Function UpdateInfo _
        (ByVal ds As DataSet _
        , Optional ByVal con As SqlConnection = Nothing _
        , Optional ByVal trans As SqlTransaction = Nothing _
        , Optional ByVal DataVersion As Integer = 0 _
        , Optional ByVal UserID As String = "") As Integer _
            Implements ZaiDacInterface.UpdateInfo

        Return 0

    End Function

    ''' <summary>
    ''' Not Overrides, unlike the two methods above, so it implements ZaiDacInterface.DeleteInfo
    ''' directly. It returns 0 for any JimushoID and NaibuID.
    ''' </summary>
    Public Function DeleteInfo _
        (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
         Optional ByVal trans As SqlTransaction = Nothing, _
         Optional ByVal DataVersion As Integer = 0) As Integer _
             Implements ZaiDacInterface.DeleteInfo

        Return 0

    End Function


#End Region

End Class
