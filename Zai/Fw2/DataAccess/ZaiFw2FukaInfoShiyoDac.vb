' Returns the M_ZaiFukaInfoShiyo rows of one JimushoID and NaibuID that have MakeKbn = 1, in a
' case-sensitive ZaiFukaInfoShiyoData, adding this query to ZaiFukaInfoShiyoDac. The private
' factory is handed to the base ExecSelect together with the SQL and parameters.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.3.0")> _
Public Class ZaiFw2FukaInfoShiyoDac
    Inherits ZaiFukaInfoShiyoDac
    ''' <summary>
    ''' 付加情報使用テーブル取得
    ''' </summary>
    Public Function SelectInfoFw2MakeOnly(ByVal jimushoID As String,
                                         ByVal naibuID As Integer,
                                         Optional ByVal con As SqlConnection = Nothing,
                                         Optional ByVal trans As SqlTransaction = Nothing,
                                         Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim colParam As New DacBase.ParameterCollection
        colParam.Add("@JimushoID", jimushoID)
        colParam.Add("@NaibuID", naibuID)
        ' With no connection, the base's connectionless ExecSelect runs the query. Otherwise the
        ' same SQL runs on the caller's connection and transaction, so both copies of the text
        ' must be kept identical.
        If con Is Nothing Then
            ' MakeKbn is fixed to 1 in the SQL text rather than passed as a parameter. Because
            ' MakeKbn is still selected, every returned row carries the value 1.
            Return ExecSelect("SELECT JimushoID " &
                           "     , NaibuID " &
                           "     , ChohyoKbn " &
                           "     , ChohyoID " &
                           "     , MakeKbn " &
                           "     , RowVersion " &
                           "     , LastUpdateUserID " &
                           "     , LastUpdateTime  " &
                           " FROM M_ZaiFukaInfoShiyo " &
                           " WHERE JimushoID = @JimushoID " &
                           "   AND NaibuID = @NaibuID " &
                           "   AND MakeKbn = 1 ",
                                                                       colParam, AddressOf GetFukaInfoShiyoData, dataVersion)
        Else
            Return ExecSelect(con, trans, "SELECT JimushoID " &
                           "     , NaibuID " &
                           "     , ChohyoKbn " &
                           "     , ChohyoID " &
                           "     , MakeKbn " &
                           "     , RowVersion " &
                           "     , LastUpdateUserID " &
                           "     , LastUpdateTime  " &
                           " FROM M_ZaiFukaInfoShiyo " &
                           " WHERE JimushoID = @JimushoID " &
                           "   AND NaibuID = @NaibuID " &
                           "   AND MakeKbn = 1 ",
                                           colParam, AddressOf GetFukaInfoShiyoData, dataVersion)
        End If
    End Function

    Private Function GetFukaInfoShiyoData() As DataSet
        Dim dataSet As New ZaiFukaInfoShiyoData
        ' CaseSensitive makes string comparisons in the returned DataSet distinguish upper and
        ' lower case.
        dataSet.CaseSensitive = True
        Return dataSet
    End Function

End Class
