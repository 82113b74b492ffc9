' Reads rows of the V_ZaiMotochoShiwakeDenpyo view for an office and NaibuID, optionally narrowed
' to one SerialNumber. The rows come back in a case-sensitive VZaiMotochoShiwakeDenpyoData. Each
' SelectInfo overload assembles its SQL and named parameters, then calls one of two ExecSelect
' forms from ZaiDacBase, picked by whether con is Nothing, with a delegate to
' GetVZaiMotochoShiwakeDenpyoSet. InsertInfo, UpdateInfo and DeleteInfo only complete
' ZaiDacInterface, returning 0 and leaving the database untouched. No fields are held, so no call
' order is required.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Read access to the view V_ZaiMotochoShiwakeDenpyo. Write calls return 0 and change nothing.
''' </summary>
Public Class VZaiMotochoShiwakeDenpyoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

#Region " 公開プロパティ "
    ''' <summary>
    ''' The returned string equals the name of the class GetVZaiMotochoShiwakeDenpyoSet creates;
    ''' changing one without the other splits them apart.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String _
        Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "VZaiMotochoShiwakeDenpyoData"
        End Get

    End Property
#End Region


#Region " 公開メソッド "
#Region "SELECTメソッド"

    ''' <summary>
    ''' Returns all view rows for one office and NaibuID.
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

        ' Fragments are concatenated with no separator, so each must end in a space, or text such
        ' as V_ZaiMotochoShiwakeDenpyowhere would be produced.
        sqlstr &= "SELECT * "
        sqlstr &= "FROM V_ZaiMotochoShiwakeDenpyo "
        sqlstr &= "where JimushoID = @JimushoID "
        sqlstr &= "AND "
        sqlstr &= "NaibuID = @NaibuID "
        ' All returned rows share the JimushoID and NaibuID fixed by the WHERE clause, so this
        ' ORDER BY leaves their order among themselves unset.
        sqlstr &= "ORDER BY "
        sqlstr &= "JimushoID, "
        sqlstr &= "NaibuID"

        Params.Add("@JimushoID", JimushoID)
        Params.Add("@NaibuID", NaibuID)

        ' Without con, the base class runs the query itself and trans is not passed on.
        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetVZaiMotochoShiwakeDenpyoSet) _
                                , DataVersion)
        Else
            ' con and trans are forwarded together; trans defaults to Nothing when the caller
            ' supplies only a connection.
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetVZaiMotochoShiwakeDenpyoSet) _
                    , DataVersion)
        End If

    End Function
    ''' <summary>
    ''' Narrows the result to one SerialNumber. Not part of ZaiDacInterface.
    ''' </summary>
    Public Function SelectInfo _
        (ByVal JimushoID As String, _
        ByVal NaibuID As Integer, _
        ByVal SerialNumber As Integer, _
                 Optional ByVal con As SqlConnection = Nothing, _
                 Optional ByVal trans As SqlTransaction = Nothing, _
                 Optional ByVal DataVersion As Integer = 0) As DataSet
        ' SelectInfo("A01", 5, 12) reaches this overload, because 12 cannot convert to the
        ' SqlConnection of the interface overload. It returns only rows with SerialNumber 12, and
        ' is unreachable through a ZaiDacInterface reference.
        Dim Params As New ParameterCollection
        Dim sqlstr As String = ""

        sqlstr &= "SELECT * "
        sqlstr &= "FROM V_ZaiMotochoShiwakeDenpyo "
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
        ' Each name added must match its @ placeholder in sqlstr; a mismatch leaves a placeholder
        ' without a value.
        Params.Add("@SerialNumber", SerialNumber)

        If con Is Nothing Then
            Return ExecSelect(sqlstr _
                                , Params _
                                , New GetDataSet(AddressOf GetVZaiMotochoShiwakeDenpyoSet) _
                                , DataVersion)
        Else
            Return ExecSelect(con, trans _
                    , sqlstr _
                    , Params _
                    , New GetDataSet(AddressOf GetVZaiMotochoShiwakeDenpyoSet) _
                    , DataVersion)
        End If

    End Function
#End Region


    ''' <summary>
    ''' The GetDataSet delegate points here, and every call builds a new
    ''' VZaiMotochoShiwakeDenpyoData, so no DataSet is shared between queries.
    ''' </summary>
    Private Function GetVZaiMotochoShiwakeDenpyoSet() As DataSet

        Dim ds As New VZaiMotochoShiwakeDenpyoData
        ' Makes string comparisons within the returned DataSet case-sensitive.
        ds.CaseSensitive = True
        Return ds

    End Function


    ''' <summary>
    ''' Returns 0 without touching the database, as do UpdateInfo and DeleteInfo below.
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
    ''' Returns 0 like InsertInfo; none of ds, con, trans, DataVersion or UserID is read.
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
    ''' Declared without Overrides, so it serves ZaiDacInterface.DeleteInfo directly, and it returns
    ''' 0 for every JimushoID and NaibuID.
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
