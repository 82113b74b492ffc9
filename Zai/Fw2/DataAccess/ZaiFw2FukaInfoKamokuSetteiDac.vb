' Returns the M_ZaiFukaInfoKamokuSettei rows of one JimushoID and NaibuID whose matching
' M_ZaiFukaInfoShiyo row has MakeKbn = 1, in a case-sensitive ZaiFukaInfoKamokuSetteiData.
' SelectInfoFw2MakeOnly builds the two parameters and passes the SQL, together with the private
' factory, to the base ExecSelect. It uses the caller's connection and transaction when one is
' given.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.3.0")> _
Public Class ZaiFw2FukaInfoKamokuSetteiDac
    Inherits ZaiFukaInfoKamokuSetteiDac


    Public Function SelectInfoFw2MakeOnly(ByVal jimushoID As String,
                                         ByVal naibuID As Integer,
                                         Optional ByVal con As SqlConnection = Nothing,
                                         Optional ByVal trans As SqlTransaction = Nothing,
                                         Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim colParam As New DacBase.ParameterCollection
        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        If con Is Nothing Then
            ' The inner join matches on all four key columns, so a setting row with no usage row,
            ' or whose usage row has another MakeKbn, is left out. Only K's columns are selected,
            ' so the result keeps the settings table's shape.
            Return ExecSelect("SELECT K.JimushoID " &
                           "     , K.NaibuID " &
                           "     , K.ChohyoKbn " &
                           "     , K.ChohyoID " &
                           "     , K.KamokuNaibuID " &
                           "     , K.RowVersion " &
                           "     , K.LastUpdateUserID " &
                           "     , K.LastUpdateTime  " &
                           " FROM M_ZaiFukaInfoKamokuSettei AS K " &
                           " INNER JOIN M_ZaiFukaInfoShiyo AS S " &
                           "   ON K.JimushoID = S.JimushoID " &
                           "   AND K.NaibuID = S.NaibuID " &
                           "   AND K.ChohyoKbn = S.ChohyoKbn " &
                           "   AND K.ChohyoID = S.ChohyoID " &
                           " WHERE K.JimushoID = @JimushoID " &
                           "   AND K.NaibuID = @NaibuID " &
                           "   AND S.MakeKbn = 1 ",
                                                                       colParam, AddressOf GetFukaInfoKamokuSetteiData, dataVersion)

        Else
            ' Same SQL as the connectionless branch, run on the caller's connection and
            ' transaction; any edit to the query text must be made in both branches.
            Return ExecSelect(con, trans, "SELECT K.JimushoID " &
                           "     , K.NaibuID " &
                           "     , K.ChohyoKbn " &
                           "     , K.ChohyoID " &
                           "     , K.KamokuNaibuID " &
                           "     , K.RowVersion " &
                           "     , K.LastUpdateUserID " &
                           "     , K.LastUpdateTime  " &
                           " FROM M_ZaiFukaInfoKamokuSettei AS K " &
                           " INNER JOIN M_ZaiFukaInfoShiyo AS S " &
                           "   ON K.JimushoID = S.JimushoID " &
                           "   AND K.NaibuID = S.NaibuID " &
                           "   AND K.ChohyoKbn = S.ChohyoKbn " &
                           "   AND K.ChohyoID = S.ChohyoID " &
                           " WHERE K.JimushoID = @JimushoID " &
                           "   AND K.NaibuID = @NaibuID " &
                           "   AND S.MakeKbn = 1 ",
                                           colParam, AddressOf GetFukaInfoKamokuSetteiData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Supplies the typed DataSet handed to ExecSelect as the factory.
    ''' </summary>
    Private Function GetFukaInfoKamokuSetteiData() As DataSet
        Dim dataSet As New ZaiFukaInfoKamokuSetteiData
        ' CaseSensitive makes string comparisons in the returned DataSet, such as Select filters,
        ' distinguish upper and lower case.
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

End Class
