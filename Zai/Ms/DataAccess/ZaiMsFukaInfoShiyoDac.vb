' Reads and deletes the M_ZaiFukaInfoShiyo rows of one JimushoID and NaibuID whose ChohyoKbn is
' '1', on top of the inherited ZaiFukaInfoShiyoDac. Both methods use the same WHERE clause, so the
' delete removes exactly the rows the select returns. ZaiMsFukaJohoSetteiResultDac uses the select
' to fill the screen data and the delete to clear those rows before reinserting them in its own
' transaction. Each method takes an optional connection and transaction and picks the matching
' base overload.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("1.3.0")> _
Public Class ZaiMsFukaInfoShiyoDac
    Inherits ZaiFukaInfoShiyoDac

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' 科目別付加情報指定設定の該当データを取得する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">実行中のトランザクション</param>
    ''' <param name="dataVersion">指定するデータバージョン</param>
    ''' <returns>科目別付加情報指定設定データ</returns>
    ''' <remarks>帳票区分が"1"のデータを汎用帳票IDで昇順に取得する</remarks>
    Public Function SelectInfoMsChohyoKbn(ByVal jimushoID As String, _
                                        ByVal naibuID As Integer, _
                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal dataVersion As Integer = 0) As DataSet
        ' The parameter names must match the @JimushoID and @NaibuID placeholders in the SQL text
        ' below.
        Dim param As New ParameterCollection

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        ' With no connection, the base overload without connection and transaction is used. A
        ' passed trans must belong to con, as in DeleteInsertData, where the same pair also
        ' carries the later inserts.
        If con Is Nothing Then
            ' Rows come back sorted by ChohyoID. GetFukaInfoShiyoData is handed over as the method
            ' that builds the empty typed result dataset. The '1' literal is the same value as
            ' KbnUchiwakesho in ZaiMsFukaJohoSetteiResultDac.
            Return MyBase.ExecSelect("SELECT JimushoID      , NaibuID      , ChohyoKbn     , ChohyoID      , MakeKbn      , RowVersion      , LastUpdateUserID      , LastUpdateTime   FROM M_ZaiFukaInfoShiyo  WHERE JimushoID = @JimushoID    AND NaibuID = @NaibuID    AND ChohyoKbn = '1'  ORDER BY ChohyoID ", param, AddressOf GetFukaInfoShiyoData, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, "SELECT JimushoID      , NaibuID      , ChohyoKbn     , ChohyoID      , MakeKbn      , RowVersion      , LastUpdateUserID      , LastUpdateTime   FROM M_ZaiFukaInfoShiyo  WHERE JimushoID = @JimushoID    AND NaibuID = @NaibuID    AND ChohyoKbn = '1'  ORDER BY ChohyoID ", param, AddressOf GetFukaInfoShiyoData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' 科目別付加情報指定設定の該当データを削除する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">実行中のトランザクション</param>
    ''' <param name="dataVersion">指定するデータバージョン</param>
    ''' <returns>削除件数</returns>
    ''' <remarks>帳票区分が"1"のデータを削除する</remarks>
    Public Function DeleteInfoMsChohyoKbn(ByVal jimushoID As String, _
                                     ByVal naibuID As Integer, _
                                     Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                     Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                     Optional ByVal dataVersion As Integer = 0) As Integer
        Dim param As New ParameterCollection

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        If con Is Nothing Then
            ' Apart from ORDER BY, the WHERE text is identical to SelectInfoMsChohyoKbn's, so the
            ' select and the delete always cover the same rows.
            Return MyBase.ExecDelete("DELETE FROM M_ZaiFukaInfoShiyo  WHERE JimushoID = @JimushoID    AND NaibuID = @NaibuID    AND ChohyoKbn = '1' ", param, dataVersion)
        Else
            Return MyBase.ExecDelete(con, trans, "DELETE FROM M_ZaiFukaInfoShiyo  WHERE JimushoID = @JimushoID    AND NaibuID = @NaibuID    AND ChohyoKbn = '1' ", param, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Builds the typed ZaiFukaInfoShiyoData that receives the select result. CaseSensitive = True
    ''' makes string comparisons inside its tables, such as Find and Select on JimushoID, case
    ''' sensitive.
    ''' </summary>
    Private Function GetFukaInfoShiyoData() As DataSet
        Dim ds As New ZaiFukaInfoShiyoData
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
