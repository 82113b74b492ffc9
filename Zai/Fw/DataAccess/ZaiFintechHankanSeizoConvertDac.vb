' Reads, bulk-inserts, updates and deletes M_ZaiFintechHankanSeizoConvert rows for an office
' through the ZaiDacBase helpers, filling a typed ZaiFintechHankanSeizoConvertData dataset. Select
' and delete are keyed on JimushoID alone. Each member forwards the caller's connection and
' transaction to the base helpers when a connection is given, and otherwise uses their
' connectionless overloads.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFintechHankanSeizoConvertDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the name of the typed dataset class this class fills.
            Return "ZaiFintechHankanSeizoConvertData"
        End Get
    End Property

    ''' <summary>
    ''' 情報を取得する
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim params As New DacBase.ParameterCollection()

        Dim sql = ""
        ' Fragments end in spaces so the concatenated clauses stay separate. The WHERE clause
        ' holds only JimushoID, so every row of the office comes back in one dataset.
        sql &= "SELECT * "
        sql &= "FROM M_ZaiFintechHankanSeizoConvert "
        sql &= "where JimushoID = @JimushoID "

        params.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            ' The factory delegate supplies the empty typed dataset that the helper fills and
            ' returns.
            Return Me.ExecSelect(sql, params, AddressOf GetZaiFintechHankanSeizoConvertData, DataVersion)
        Else
            ' The caller's connection and transaction go through unchanged, so the read joins that
            ' transaction.
            Return Me.ExecSelect(con, trans, sql, params, AddressOf GetZaiFintechHankanSeizoConvertData, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    Private Function GetZaiFintechHankanSeizoConvertData() As DataSet

        Dim data As New ZaiFintechHankanSeizoConvertData()
        ' Case-sensitive comparison applies to later filters and constraints on this dataset, and
        ' each call builds a new instance.
        data.CaseSensitive = True
        Return data

    End Function

    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through bulk copy in the base class. Overrides keeps this path reachable from
        ' ZaiDacBase-typed references as well as through the interface.
        Return Me.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Arguments pass unchanged to the base update.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 削除
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Integer, _
                               Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                               Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim params As New DacBase.ParameterCollection
        ' Only @JimushoID goes into the collection that GetDeleteSQL receives and that is later
        ' bound, in line with SelectInfo reading by office alone.
        params.Add("@JimushoID", JimushoID)

        If con Is Nothing Then
            Return Me.ExecDelete(MyBase.GetDeleteSQL(New ZaiFintechHankanSeizoConvertData(), params), params, DataVersion)
        Else
            ' The delete runs on the caller's connection and transaction, so it commits or rolls
            ' back with the rest of that work.
            Return Me.ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiFintechHankanSeizoConvertData(), params), params, DataVersion)
        End If

    End Function

End Class
