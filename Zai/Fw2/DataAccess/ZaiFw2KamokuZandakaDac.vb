' Reads, deletes and counts rows of M_ZaiKamokuZandaka. The select and delete take JimushoID and
' NaibuID from the UserContextData and also filter on KiKbn, while the count takes its keys as
' arguments and ignores KiKbn. Each method builds parameterised SQL and calls the inherited
' ExecSelect, ExecDelete or ExecScalar, using the overload with a connection and transaction only
' when the caller passes a connection, so several calls can run in one caller-owned transaction.
' Select results are built by the private factory, which returns a case-sensitive
' ZaiKamokuZandakaData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library

<ClassVersionAttribute("1.8.0")> _
Public Class ZaiFw2KamokuZandakaDac
    Inherits ZaiKamokuZandakaDac

    ''' <summary>
    ''' 科目残高情報を取得する
    ''' </summary>
    ''' <param name="userContext">UserContextData</param>
    Public Function SelectInfoFw2Kikbn(ByVal userContext As UserContextData, ByVal kiKbn As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        ' Returns the rows of the user's JimushoID and Komonsaki.NaibuID whose KiKbn equals kiKbn;
        ' kiKbn = 1, for example, returns only the KiKbn 1 rows, and no rows when none exist.
        Dim sb As New System.Text.StringBuilder
        ' The list names 59 columns: the three IDs, KiKbn and KishuZandaka, thirteen numbered
        ' Karikata/Kashikata pairs with the KessanNashi suffix, the same thirteen pairs without
        ' it, and the two last-update columns.
        sb.Append("SELECT JimushoID, NaibuID, KamokuNaibuID, KiKbn, KishuZandaka, ")
        sb.Append("KarikataHasseiGaku1KessanNashi, KashikataHasseiGaku1KessanNashi, ")
        sb.Append("KarikataHasseiGaku2KessanNashi, KashikataHasseiGaku2KessanNashi, ")
        sb.Append("KarikataHasseiGaku3KessanNashi, KashikataHasseiGaku3KessanNashi, ")
        sb.Append("KarikataHasseiGaku4KessanNashi, KashikataHasseiGaku4KessanNashi, ")
        sb.Append("KarikataHasseiGaku5KessanNashi, KashikataHasseiGaku5KessanNashi, ")
        sb.Append("KarikataHasseiGaku6KessanNashi, KashikataHasseiGaku6KessanNashi, ")
        sb.Append("KarikataHasseiGaku7KessanNashi, KashikataHasseiGaku7KessanNashi, ")
        sb.Append("KarikataHasseiGaku8KessanNashi, KashikataHasseiGaku8KessanNashi, ")
        sb.Append("KarikataHasseiGaku9KessanNashi, KashikataHasseiGaku9KessanNashi, ")
        sb.Append("KarikataHasseiGaku10KessanNashi, KashikataHasseiGaku10KessanNashi, ")
        sb.Append("KarikataHasseiGaku11KessanNashi, KashikataHasseiGaku11KessanNashi, ")
        sb.Append("KarikataHasseiGaku12KessanNashi, KashikataHasseiGaku12KessanNashi, ")
        sb.Append("KarikataHasseiGaku13KessanNashi, KashikataHasseiGaku13KessanNashi, ")
        sb.Append("KarikataHasseiGaku1, KashikataHasseiGaku1, ")
        sb.Append("KarikataHasseiGaku2, KashikataHasseiGaku2, ")
        sb.Append("KarikataHasseiGaku3, KashikataHasseiGaku3, ")
        sb.Append("KarikataHasseiGaku4, KashikataHasseiGaku4, ")
        sb.Append("KarikataHasseiGaku5, KashikataHasseiGaku5, ")
        sb.Append("KarikataHasseiGaku6, KashikataHasseiGaku6, ")
        sb.Append("KarikataHasseiGaku7, KashikataHasseiGaku7, ")
        sb.Append("KarikataHasseiGaku8, KashikataHasseiGaku8, ")
        sb.Append("KarikataHasseiGaku9, KashikataHasseiGaku9, ")
        sb.Append("KarikataHasseiGaku10, KashikataHasseiGaku10, ")
        sb.Append("KarikataHasseiGaku11, KashikataHasseiGaku11, ")
        sb.Append("KarikataHasseiGaku12, KashikataHasseiGaku12, ")
        sb.Append("KarikataHasseiGaku13, KashikataHasseiGaku13, ")
        sb.Append("LastUpdateUserID, LastUpdateTime ")
        sb.Append("FROM  M_ZaiKamokuZandaka ")
        ' Each fragment ends in a space so the joined SQL stays valid, and the parameter names
        ' here must match the ones added below.
        sb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) AND (KiKbn = @KiKbn)")

        Dim sql As String = sb.ToString
        Dim param As ParameterCollection = New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@KiKbn", kiKbn)


        ' Without a connection the connection-less overload is used; otherwise the caller's
        ' connection and transaction are passed on, and GetZaiFw2KamokuZandakaInfo supplies the
        ' result container in both cases.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, New GetDataSet(AddressOf GetZaiFw2KamokuZandakaInfo), DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, New GetDataSet(AddressOf GetZaiFw2KamokuZandakaInfo), DataVersion)
        End If

    End Function

    ''' <summary>
    ''' Deletes every row of the user's JimushoID and Komonsaki.NaibuID with the given KiKbn and
    ''' returns the value ExecDelete reports, choosing the connection the same way the select does.
    ''' </summary>
    Public Function DeleteInfoFw2Kikbn(ByVal userContext As UserContextData, ByVal kikbn As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim sb As New System.Text.StringBuilder
        sb.Append("DELETE ")
        sb.Append("FROM  M_ZaiKamokuZandaka ")
        sb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) AND (Kikbn = @Kikbn)")

        Dim sql As String = sb.ToString
        Dim param As ParameterCollection = New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@Kikbn", kikbn)
        If con Is Nothing Then
            Return Me.ExecDelete(sql, param, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function


    ''' <summary>
    ''' Factory for select results: a fresh typed ZaiKamokuZandakaData with CaseSensitive set, so
    ''' string comparisons in its tables' Select and filter expressions tell upper and lower case
    ''' apart.
    ''' </summary>
    Private Function GetZaiFw2KamokuZandakaInfo() As System.Data.DataSet
        Dim ds As New ZaiKamokuZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function

#Region "Select数を取得する"

    ''' <summary>
    ''' 「科目残高情報(Fw2)」数
    ''' </summary>
    ''' <param name="jimushoID">事務所コード</param>
    ''' <param name="naibuID">内部コード</param>
    ''' <param name="kamokuNaibuID">科目内部コード</param>
    ''' <param name="con">SqlConnection</param>
    ''' <param name="trans">SqlTransaction</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>件数</returns>
    Public Function SelectInfoFw2KamokuZandaka(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal kamokuNaibuID As Integer, _
         Optional ByVal con As SqlConnection = Nothing, _
          Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer

        Dim param As New ParameterCollection()
        Dim sql As New System.Text.StringBuilder()

        ' The count has no KiKbn filter. If rows with KiKbn 0, 1 and 2 exist for the same three
        ' keys, the result is 3. When nothing matches, COUNT(*) still returns a single 0.
        sql.Append("SELECT COUNT(*) ")
        sql.Append("FROM M_ZaiKamokuZandaka ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND ")
        ' The trailing space after the last condition has no effect on the statement.
        sql.Append("KamokuNaibuID = @KamokuNaibuID ")

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@KamokuNaibuID", kamokuNaibuID)

        ' The scalar count becomes the Integer result, and it runs through the caller's connection
        ' and transaction when they are given.
        If (con Is Nothing) Then
            Return Me.ExecScalar(sql.ToString, param, dataVersion)
        Else
            Return Me.ExecScalar(con, trans, sql.ToString, param, dataVersion)
        End If

    End Function


#End Region

End Class
