' Reads journal data tied to one JimushoID, NaibuID and importType, where importType is always
' compared with the extension column AnalysisPositionX. GetShiwakeDenpyo returns rows from the
' view V_ZaiShiwakeDenpyoInput that have an extension row with that value. GetShiwakeExtension
' returns those extension rows themselves. Both functions bind the same three parameters and
' choose between the ExecSelect overload with or without the caller's connection and transaction.
' Each passes its own private factory, which creates a case-sensitive typed DataSet.
Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient

Public Class ZaiFtSharedImportDac
    Inherits ZaiDacBase


    Public Function GetShiwakeDenpyo(
        JimushoID As String,
        NaibuID As Integer,
        importType As Integer,
        Optional con As SqlClient.SqlConnection = Nothing,
        Optional trans As SqlClient.SqlTransaction = Nothing,
        Optional DataVersion As Integer = 0) As DataSet

        Dim whereClause As New StringBuilder()
        Dim params As New DacBase.ParameterCollection()

        whereClause.Append("SELECT t0.* FROM V_ZaiShiwakeDenpyoInput AS t0 ")
        whereClause.Append("INNER JOIN M_ZaiShiwakeDenpyoExtension AS t1 ON ")
        whereClause.Append("      t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND ")
        ' The inner join on SerialNumber keeps only view rows that have an extension row for this
        ' importType.
        whereClause.Append("      t1.SerialNumber=t0.SerialNumber AND t1.AnalysisPositionX=@ImportType ")
        whereClause.Append("WHERE t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID;")

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@ImportType", importType)

        If con Is Nothing Then
            ' The query runs without a caller connection.
            Return ExecSelect(whereClause.ToString(), params, AddressOf GetVShiwakeDenpyoData, DataVersion)
        Else
            ' The caller's con and trans are passed through; trans may be Nothing.
            Return ExecSelect(con, trans, whereClause.ToString(), params, AddressOf GetVShiwakeDenpyoData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' This creates a VZaiShiwakeDenpyoData with CaseSensitive on and is passed to ExecSelect by
    ''' AddressOf.
    ''' </summary>
    Private Function GetVShiwakeDenpyoData() As DataSet
        Dim data As New VZaiShiwakeDenpyoData()
        data.CaseSensitive = True
        Return data
    End Function

    ''' <summary>
    ''' Get the transaction extension info
    ''' </summary>
    Public Function GetShiwakeExtension(
                JimushoID As String,
                NaibuID As Integer,
                importType As Integer,
                Optional con As SqlClient.SqlConnection = Nothing,
                Optional trans As SqlClient.SqlTransaction = Nothing,
                Optional DataVersion As Integer = 0) As DataSet

        ' This uses the same AnalysisPositionX filter as the join in GetShiwakeDenpyo, so its rows
        ' line up with that result by JimushoID, NaibuID and SerialNumber.
        Dim whereClause As String = "SELECT * FROM M_ZaiShiwakeDenpyoExtension WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID AND AnalysisPositionX=@ImportType;"
        Dim params As New DacBase.ParameterCollection()
        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@ImportType", importType)

        ' As in GetShiwakeDenpyo, the ExecSelect overload depends on whether a connection was
        ' given.
        If con Is Nothing Then
            Return ExecSelect(whereClause, params, AddressOf GetZaiShiwakeDenpyoExtensionData, DataVersion)
        Else
            Return ExecSelect(con, trans, whereClause, params, AddressOf GetZaiShiwakeDenpyoExtensionData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' This supplies a case-sensitive ZaiShiwakeDenpyoExtensionData for GetShiwakeExtension.
    ''' </summary>
    Private Function GetZaiShiwakeDenpyoExtensionData() As DataSet
        Dim data As New ZaiShiwakeDenpyoExtensionData()
        data.CaseSensitive = True
        Return data
    End Function

End Class
