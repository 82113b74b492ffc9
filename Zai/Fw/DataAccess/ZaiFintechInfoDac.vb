' Loads, bulk-inserts, updates and deletes ZaiFintechInfoData rows for one office and NaibuID
' through ZaiDacBase. SelectInfo writes no SQL itself. Both the select and the delete text are
' produced by base helpers from a fresh empty typed dataset and the parameter collection, which is
' then bound to the generated statement. A connection, when given, is forwarded with its
' transaction to the base helpers; otherwise the connectionless overloads are used.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFintechInfoDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the name of the typed dataset class that GetFintechInfoSet
            ' creates.
            Return "ZaiFintechInfoData"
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

        ' These names must match what the generated select references, since the same collection
        ' is passed to GetSelectSQL and then bound.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            ' GetSelectSQL is called inside each branch, so the statement text is rebuilt on every
            ' call. The factory delegate supplies the dataset that gets filled.
            Return Me.ExecSelect(MyBase.GetSelectSQL(New ZaiFintechInfoData, params, ""), params, AddressOf GetFintechInfoSet, DataVersion)
        Else
            ' The caller's connection and transaction are forwarded, so the read sees that
            ' transaction's work.
            Return Me.ExecSelect(con, trans, MyBase.GetSelectSQL(New ZaiFintechInfoData, params, ""), params, AddressOf GetFintechInfoSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' データセット取得
    ''' </summary>
    Private Function GetFintechInfoSet() As DataSet

        Dim data As New ZaiFintechInfoData()
        ' Case-sensitive comparison governs later filters and constraints on the returned dataset.
        ' A new instance is created per call.
        data.CaseSensitive = True
        Return data

    End Function

    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
                                         Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0, _
                                         Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts use the base bulk-copy path, reachable through both ZaiDacBase references and
        ' the interface because this member overrides.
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
        ' Delete uses the same two keys as SelectInfo. The collection is handed to GetDeleteSQL
        ' for the text and then bound.
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)

        If con Is Nothing Then
            Return Me.ExecDelete(MyBase.GetDeleteSQL(New ZaiFintechInfoData(), params), params, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, MyBase.GetDeleteSQL(New ZaiFintechInfoData(), params), params, DataVersion)
        End If

    End Function

End Class
