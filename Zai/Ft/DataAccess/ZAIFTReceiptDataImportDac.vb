' Looks up ShiwakeDenpyo rows for one JimushoID and NaibuID whose DenpyoDate is in a
' caller-supplied comma-separated list and whose KariKamokuNaibuID or KashiKamokuNaibuID equals a
' given KamokuNaibuID, keeping only rows that have an extension row with ImageType '1'. The public
' function turns each date into its own numbered SQL parameter, builds the statement and passes it
' to ExecSelect. The private factory supplies the case-sensitive typed DataSet for the result.
Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Data.SqlClient

Public Class ZaiFtReceiptDataImportDac
    Inherits ZaiDacBase


    ''' <summary>
    ''' Get ShiwakeDenpyo Duplicate Check
    ''' </summary>
    Public Function GetDepositDuplicateCheckShiwake(
        JimushoID As String,
        NaibuID As Integer,
        DenpyoDates As String,
        KamokuNaibuID As Integer,
        Optional con As SqlClient.SqlConnection = Nothing,
        Optional trans As SqlClient.SqlTransaction = Nothing,
        Optional DataVersion As Integer = 0) As DataSet

        Dim whereClause As New StringBuilder()
        Dim params As New DacBase.ParameterCollection()

        Dim dateParamNames As New List(Of String)()
        ' A Nothing list adds no date parameters at all.
        If DenpyoDates IsNot Nothing Then
            For Each item As String In DenpyoDates.Split(","c)
                ' Whitespace is trimmed first and then single quotes, so both a b and 'a', 'b'
                ' give the values a and b. Empty items, as from ",,", are skipped.
                Dim dateValue As String = item.Trim().Trim("'"c)
                If dateValue.Length > 0 Then
                    ' Names come from the running count, so they stay contiguous even after
                    ' skipped items: "'a',,'b'" gives @DenpyoDate0=a and @DenpyoDate1=b.
                    Dim paramName As String = "@DenpyoDate" & dateParamNames.Count.ToString()
                    dateParamNames.Add(paramName)
                    params.Add(paramName, dateValue)
                End If
            Next
        End If

        whereClause.Append("SELECT t0.* FROM M_ZaiShiwakeDenpyo AS t0 ")
        whereClause.Append("INNER JOIN M_ZaiShiwakeDenpyoExtension AS t1 ON ")
        whereClause.Append("      t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND ")
        whereClause.Append("      t1.SerialNumber=t0.SerialNumber AND t1.ImageType='1' ")
        whereClause.Append("WHERE t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        ' The IN list holds only the generated parameter names, never the date text. The second IN
        ' matches when the account sits on either side of the entry.
        whereClause.AppendFormat("      t0.DenpyoDate IN({0}) AND @KamokuNaibuID in(t0.KariKamokuNaibuID,t0.KashiKamokuNaibuID);", String.Join(",", dateParamNames))

        params.Add("@JimushoID", JimushoID)
        params.Add("@NaibuID", NaibuID)
        params.Add("@KamokuNaibuID", KamokuNaibuID)

        ' Without a connection, the overload that takes none is used. Otherwise con and trans go
        ' to ExecSelect together, and trans may still be Nothing.
        If con Is Nothing Then
            Return ExecSelect(whereClause.ToString(), params, AddressOf GetShiwakeDenpyoData, DataVersion)
        Else
            Return ExecSelect(con, trans, whereClause.ToString(), params, AddressOf GetShiwakeDenpyoData, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' This is handed by AddressOf to ExecSelect in both branches.
    ''' </summary>
    Private Function GetShiwakeDenpyoData() As DataSet
        Dim data As New ZaiShiwakeDenpyoData()
        data.CaseSensitive = True
        Return data
    End Function

End Class
