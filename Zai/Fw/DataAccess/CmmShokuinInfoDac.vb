' Reads every staff record of one office from M_CmmShokuinInfo, ordered by ShokuinNumber.
' SelectInfo builds the query and gives GetShzShokuinInfo to the base class's ExecSelect as the
' factory for the DataSet it works with. It picks the overload with or without the caller's
' connection and transaction.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Text

''' <summary>
''' Derives directly from the framework DacBase and passes DataVersion on to ExecSelect on either
''' connection path.
''' </summary>
Public Class CmmShokuinInfoDac
    Inherits Framework.DataAccess.DacBase

    ''' <summary>
    ''' M_CmmShokuinInfoテーブルから情報取得
    ''' </summary>
    Public Function SelectInfo(ByVal JimushoID As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        ' The catch rethrows with a bare Throw, which keeps the original stack trace, so
        ' exceptions reach the caller unchanged.
        Try
            Dim sqlText As String = String.Empty
            Dim param As New Framework.DataAccess.DacBase.ParameterCollection
            Dim sql As New StringBuilder

            sql.Append("SELECT ")
            sql.Append("	JimushoID, ")
            sql.Append("	ShokuinNumber, ")
            sql.Append("	UserID, ")
            sql.Append("	ZeirishiKbn, ")
            sql.Append("	ShokuinName, ")
            sql.Append("	BirthDay, ")
            sql.Append("	Seibetsu, ")
            sql.Append("	ZipCode, ")
            sql.Append("	Address, ")
            sql.Append("	Tel, ")
            sql.Append("	KeitaiTel, ")
            sql.Append("	MailAddress, ")
            sql.Append("	SaiyoDate, ")
            sql.Append("	TaishokuDate, ")
            sql.Append("	Tekiyo, ")
            sql.Append("	RowVersion, ")
            sql.Append("	LastUpdateUserID, ")
            sql.Append("	LastUpdateTime ")
            sql.Append(" FROM ")
            sql.Append("	M_CmmShokuinInfo ")
            sql.Append(" WHERE JimushoID = @JimushoID ")
            sql.Append(" ORDER BY   ShokuinNumber ")

            sqlText = sql.ToString
            param.Add("@JimushoID", JimushoID)
            ' When con is Nothing, trans is not used and the overload without a connection runs.
            If (con Is Nothing) Then
                Return Me.ExecSelect(sqlText, param, AddressOf Me.GetShzShokuinInfo, DataVersion)
            Else
                Return Me.ExecSelect(con, trans, sqlText, param, AddressOf Me.GetShzShokuinInfo, DataVersion)
            End If
        Catch ex As Exception
            Throw
        End Try
    End Function

    Private Function GetShzShokuinInfo() As DataSet
        Try
            ' Each call creates a new CmmShokuinInfoData instance, which must be a DataSet type
            ' since it is returned as DataSet, so separate SelectInfo calls never share one set.
            Dim data As New CmmShokuinInfoData()
            Return data

        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
