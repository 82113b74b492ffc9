' Reads, deletes and counts rows of M_ZaiHojoZandaka, and every query filters on JimushoID,
' NaibuID and KiKbn. The select and delete take JimushoID and NaibuID from the UserContextData,
' while the count takes them as plain arguments along with KamokuNaibuID and HojoNaibuID. Each
' method builds parameterised SQL and hands it to the inherited ExecSelect, ExecDelete or
' ExecScalar. The overload that takes a connection and transaction is used only when the caller
' passes a connection, so several calls can share one caller-owned transaction. Select results are
' built by the private factory, which returns a case-sensitive ZaiHojoZandakaData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>ZaiFw2HojoZandaka</summary>
<ClassVersionAttribute("1.0.0")> _
Public Class ZaiFw2HojoZandakaDac
    Inherits ZaiHojoZandakaDac

    ''' <summary>
    ''' Returns the rows for the user's JimushoID and Komonsaki.NaibuID whose KiKbn equals Kikubun.
    ''' For example, Kikubun = 0 yields only the KiKbn 0 rows of that pair, and no rows when none
    ''' exist.
    ''' </summary>
    Public Function SelectInfoFw2Kikbn(ByVal userContext As UserContextData, ByVal Kikubun As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet
        Dim sb As New System.Text.StringBuilder
        ' The list names 60 columns: the four IDs, KiKbn and KishuZandaka, then thirteen numbered
        ' Karikata/Kashikata pairs with the KessanNashi suffix, the same thirteen pairs without
        ' it, and the two last-update columns.
        sb.Append("SELECT JimushoID, NaibuID, KamokuNaibuID, ")
        sb.Append("HojoNaibuID, KiKbn, KishuZandaka, ")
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
        sb.Append("FROM  M_ZaiHojoZandaka ")
        ' Each fragment ends in a space so the joined SQL stays valid, and the three parameter
        ' names here must match the names added to the collection below.
        sb.Append("WHERE (JimushoID = @JimushoID) AND (NaibuID = @NaibuID) AND (KiKbn = @Kikubun)")

        Dim sql As String = sb.ToString
        Dim param As ParameterCollection = New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@Kikubun", Kikubun)
        ' With no connection the connection-less overload runs the statement; otherwise the
        ' caller's connection and transaction are passed through together.
        If con Is Nothing Then
            ' The GetDataSet delegate makes the base use GetZaiFw2HojoZandakaInfo to create the
            ' result container rather than a plain DataSet.
            Return Me.ExecSelect(sql, param, New GetDataSet(AddressOf GetZaiFw2HojoZandakaInfo), DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, New GetDataSet(AddressOf GetZaiFw2HojoZandakaInfo), DataVersion)
        End If
    End Function
    ''' <summary>
    ''' Deletes every row of the user's JimushoID and Komonsaki.NaibuID with the given KiKbn and
    ''' returns the value ExecDelete reports. It chooses the connection the same way the select
    ''' does.
    ''' </summary>
    Public Function DeleteInfoFw2Kikbn(ByVal userContext As UserContextData, ByVal kikbn As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim sb As New System.Text.StringBuilder
        sb.Append("DELETE ")
        sb.Append("FROM  M_ZaiHojoZandaka ")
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
    ''' Factory for select results: a fresh typed ZaiHojoZandakaData with CaseSensitive set, so
    ''' string comparisons in its tables' Select and filter expressions tell upper and lower case
    ''' apart.
    ''' </summary>
    Private Function GetZaiFw2HojoZandakaInfo() As System.Data.DataSet
        Dim ds As New ZaiHojoZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 補助残高情報より、(KiKbn = 1 OR KiKbn = 0)
    ''' </summary>
    Public Function SelectInfoFw2ChkHojo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal kamokuNaibuID As Integer, _
         ByVal hojoNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, _
          Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer

        ' Unlike the select and delete, all keys come from the arguments, so no UserContextData is
        ' needed.
        Dim param As New ParameterCollection()
        Dim sql As New System.Text.StringBuilder()

        sql.Append("SELECT Count(*) ")
        sql.Append("FROM M_ZaiHojoZandaka ")
        sql.Append("WHERE JimushoID = @JimushoID ")
        sql.Append("AND ")
        sql.Append("NaibuID = @NaibuID ")
        sql.Append("AND ")
        sql.Append("KamokuNaibuID = @KamokuNaibuID ")
        sql.Append("AND ")
        sql.Append("HojoNaibuID = @HojoNaibuID ")
        sql.Append("AND ")
        ' Only KiKbn 0 and 1 are counted. With rows for KiKbn 0, 1 and 2 under the same four keys
        ' the result is 2, and COUNT(*) still yields 0 rather than no row when nothing matches.
        sql.Append("(KiKbn = 1 OR KiKbn = 0)")

        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)
        param.Add("@KamokuNaibuID", kamokuNaibuID)
        param.Add("@HojoNaibuID", hojoNaibuID)

        ' The scalar count is returned as the Integer result, through the caller's connection and
        ' transaction when given.
        If (con Is Nothing) Then
            Return Me.ExecScalar(sql.ToString, param, dataVersion)
        Else
            Return Me.ExecScalar(con, trans, sql.ToString, param, dataVersion)
        End If

    End Function

End Class
