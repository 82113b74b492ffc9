' Runs two journal-voucher searches and returns each result in a case-sensitive typed DataSet.
' SelectInfoFw2ShiwakeSearchKekka takes its SQL text from the caller and only binds the filter
' values. SelectInfoOutputShiwakeDenpyoInfo builds its own SELECT over V_ZaiShiwakeDenpyoOutput,
' adding WHERE conditions that depend on its month, closing-entry, purchase and business-type
' arguments. Both give ExecSelect a private factory method that creates the empty DataSet to be
' filled. Both use the caller's connection and transaction when one is given, so the read can run
' inside the caller's open transaction.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

Public Class ZaiFw2VShiwakeDenpyoOutputBaseDac
    Inherits VZaiShiwakeDenpyoOutputDac

#Region "仕訳登録 検索"

    ''' <summary>
    ''' 仕訳検索結果画面 仕訳情報
    ''' </summary>
    ''' <param name="query">クエリ文字列</param>
    ''' <param name="denpyoNumberFrom">伝票番号From</param>
    ''' <param name="denpyoNumberTo">伝票番号To</param>
    ''' <param name="kingakuFrom">仕訳金額From</param>
    ''' <param name="kingakuTo">仕訳金額To</param>
    ''' <param name="tekiyo1">摘要1</param>
    ''' <param name="tekiyo2">摘要2</param>
    ''' <param name="tekiyo3">摘要3</param>
    ''' <param name="bumonCodeFrom">部門コードFrom</param>
    ''' <param name="bumonCodeTo">部門コードTo</param>
    ''' <param name="inputKbn">入力区分</param>
    ''' <param name="zeiritsuKbn">税率区分</param>
    ''' <param name="kazeiKbnFrom">課税区分From</param>
    ''' <param name="kazeiKbnTo">課税区分To</param>
    ''' <param name="seikyuKbn">売掛買掛区分</param>
    ''' <param name="kakuninMarkNaibuID">確認マーク</param>
    ''' <param name="fusenColorKbn">付箋色</param>
    ''' <param name="fusenText">付箋テキスト</param>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="con">トランザクションコネクション</param>
    ''' <param name="trans">SQLトランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns>データセット[DataSet]</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [作成者]Version 1.0.0
    ''' [作成日]2013/10/03
    ''' </history>
    '''-------------------------------------------------------------------------
    Public Function SelectInfoFw2ShiwakeSearchKekka(ByVal query As String, ByVal denpyoNumberFrom As Integer, ByVal denpyoNumberTo As Integer, ByVal kingakuFrom As Object, ByVal kingakuTo As Object, _
                                                      ByVal tekiyo1 As String, ByVal tekiyo2 As String, ByVal tekiyo3 As String, ByVal bumonCodeFrom As String, _
                                                      ByVal bumonCodeTo As String, ByVal inputKbn As String, ByVal zeiritsuKbn As String, ByVal kazeiKbnFrom As Integer, _
                                                      ByVal kazeiKbnTo As Integer, ByVal seikyuKbn As String, ByVal kakuninMarkNaibuID As Integer, ByVal fusenColorKbn As String, ByVal fusenText As String, _
                                                      ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                                      Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' All nineteen filter values are bound whatever the query text says, so the caller's query
        ' may refer to any of these names. Most values pass through the NullReplace helpers first,
        ' while the office ID and internal ID at the end are bound unchanged.
        Dim parameters As New ParameterCollection
        parameters.Add("@denpyoNumberFrom", NullReplace.NInt(denpyoNumberFrom))
        parameters.Add("@denpyoNumberTo", NullReplace.NInt(denpyoNumberTo))
        ' The amount bounds are typed Object so that an absent bound can be expressed. Nothing
        ' becomes DBNull.Value, which sends SQL NULL, and any other value is bound as given.
        parameters.Add("@kingakuFrom", If(kingakuFrom Is Nothing, DBNull.Value, kingakuFrom))
        parameters.Add("@kIngakuTo", If(kingakuTo Is Nothing, DBNull.Value, kingakuTo))
        parameters.Add("@tekiyo1", NullReplace.NStr(tekiyo1))
        parameters.Add("@tekiyo2", NullReplace.NStr(tekiyo2))
        parameters.Add("@tekiyo3", NullReplace.NStr(tekiyo3))
        parameters.Add("@bumonCodeFrom", NullReplace.NStr(bumonCodeFrom))
        parameters.Add("@bumonCodeTo", NullReplace.NStr(bumonCodeTo))
        parameters.Add("@inputKbn", NullReplace.NStr(inputKbn))
        parameters.Add("@zeiritsuKbn", NullReplace.NStr(zeiritsuKbn))
        parameters.Add("@kazeiKbnFrom", NullReplace.NInt(kazeiKbnFrom))
        parameters.Add("@kazeiKbnTo", NullReplace.NInt(kazeiKbnTo))
        parameters.Add("@seikyuKbn", NullReplace.NStr(seikyuKbn))
        parameters.Add("@kakuninMarkNaibuID", NullReplace.NInt(kakuninMarkNaibuID))
        parameters.Add("@fusenColorKbn", NullReplace.NStr(fusenColorKbn))
        parameters.Add("@fusenText", NullReplace.NStr(fusenText))
        parameters.Add("@jimushoID", jimushoID)
        parameters.Add("@naibuID", naibuID)

        ' Without a connection, the ExecSelect overload that takes none is used. With one, the
        ' caller's connection and transaction are passed, and the transaction may still be
        ' Nothing, so the select runs inside that transaction.
        If con Is Nothing Then
            Return ExecSelect(query, parameters, AddressOf GetCZaiShiwakeSearchKekkaInfoData, dataVersion)
        Else
            Return ExecSelect(con, trans, query, parameters, AddressOf GetCZaiShiwakeSearchKekkaInfoData, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Factory passed to ExecSelect. It returns a new, empty CZaiShiwakeSearchKekkaInfoData with
    ''' CaseSensitive set, so later string comparisons in its tables (Select filters, sorting,
    ''' unique constraints) tell upper and lower case apart.
    ''' </summary>
    Private Function GetCZaiShiwakeSearchKekkaInfoData() As DataSet
        Dim data As New Zai.Fw2.Data.CZaiShiwakeSearchKekkaInfoData
        data.CaseSensitive = True
        Return data
    End Function

#End Region

    ''' ----------------------------------------------------------------------------
    ''' <summary>
    ''' 仕訳伝票出力情報を検索する
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="tsukisuFrom">月数From</param>
    ''' <param name="tsukisuTo">月数To</param>
    ''' <param name="kikanFrom">期間From</param>
    ''' <param name="kikanTo">期間To</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="kazeiShiireDenpyo">課税仕入伝票</param>
    ''' <param name="jigyoType">事業区分</param>
    ''' <returns>データセット[DataSet]</returns>
    ''' <remarks>
    ''' </remarks>
    ''' <history>
    ''' [作成者]Version 1.0.0
    ''' [作成日]2013/10/24
    ''' </history>
    '''-------------------------------------------------------------------------
    Public Function SelectInfoOutputShiwakeDenpyoInfo(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal kikanFrom As Date, ByVal kikanTo As Date, ByVal kessanShiwakeKbn As Integer, ByVal kazeiShiireDenpyo As Integer, ByVal jigyoType As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet
        ' The SQL is built piece by piece. The fixed part keeps non-deleted rows of one office and
        ' internal ID whose DenpyoDate lies in the inclusive range KikanFrom to KikanTo, and the
        ' blocks below add further AND conditions as literal text.
        Dim query As New System.Text.StringBuilder
        query.Append(" SELECT * ")
        query.Append(" FROM ")
        query.Append(" V_ZaiShiwakeDenpyoOutput ")
        query.Append(" WHERE ")
        query.Append(" JimushoID = @JimushoID")
        query.Append(" AND NaibuID = @NaibuID ")
        query.Append(" AND DeleteKbn = 0")
        query.Append(" AND @KikanFrom <= DenpyoDate ")
        query.Append(" AND DenpyoDate <= @KikanTo ")

        ' Month bounds equal to 13 choose the KessanKbn filter. With neither bound 13,
        ' kessanShiwakeKbn 0 drops KessanKbn 2 and kessanShiwakeKbn 1 keeps only KessanKbn 0. With
        ' only tsukisuTo 13, kessanShiwakeKbn 1 drops KessanKbn 1. With both bounds 13, only
        ' KessanKbn 2 is kept, whatever kessanShiwakeKbn is. Any other combination adds nothing.
        ' Example: tsukisuFrom 4, tsukisuTo 12 and kessanShiwakeKbn 1 append " AND KessanKbn = 0
        ' ".
        If tsukisuFrom <> 13 AndAlso tsukisuTo <> 13 Then
            If kessanShiwakeKbn = 0 Then
                query.Append(" AND KessanKbn <> 2 ")
            ElseIf kessanShiwakeKbn = 1 Then
                query.Append(" AND KessanKbn = 0 ")
            End If
        ElseIf tsukisuFrom <> 13 AndAlso tsukisuTo = 13 Then
            If kessanShiwakeKbn = 1 Then
                query.Append(" AND KessanKbn <> 1 ")
            End If
        ElseIf tsukisuFrom = 13 AndAlso tsukisuTo = 13 Then

            query.Append(" AND KessanKbn = 2 ")
        End If

        ' With kazeiShiireDenpyo 1, a row qualifies when either its debit side or its credit side
        ' has SeikyuYukoKbn 1. Any other value leaves these columns unfiltered.
        If kazeiShiireDenpyo = 1 Then
            query.Append(" AND (KariSeikyuYukoKbn = 1 OR KashiSeikyuYukoKbn = 1) ")
        End If

        ' A jigyoType n from 0 to 6 keeps rows where the debit or credit KazeiKbn equals 10+n or
        ' 20+n; for jigyoType 3 that is 13 or 23 on either side. The outer parentheses keep the
        ' four ORs as one AND term. A jigyoType outside 0 to 6 adds no condition.
        If jigyoType = 0 Then
            query.Append(" AND (( KariKazeiKbn = 10 ")
            query.Append("  OR KariKazeiKbn = 20 )")
            query.Append(" OR ( KashiKazeiKbn = 10 ")
            query.Append("  OR KashiKazeiKbn = 20 ))")
        ElseIf jigyoType = 1 Then
            query.Append(" AND (( KariKazeiKbn = 11 ")
            query.Append("  OR KariKazeiKbn = 21 )")
            query.Append(" OR ( KashiKazeiKbn = 11 ")
            query.Append("  OR KashiKazeiKbn = 21 ))")
        ElseIf jigyoType = 2 Then
            query.Append(" AND (( KariKazeiKbn = 12 ")
            query.Append("  OR KariKazeiKbn = 22 )")
            query.Append(" OR ( KashiKazeiKbn = 12 ")
            query.Append("  OR KashiKazeiKbn = 22 ))")
        ElseIf jigyoType = 3 Then
            query.Append(" AND (( KariKazeiKbn = 13 ")
            query.Append("  OR KariKazeiKbn = 23 )")
            query.Append(" OR ( KashiKazeiKbn = 13 ")
            query.Append("  OR KashiKazeiKbn = 23 ))")
        ElseIf jigyoType = 4 Then
            query.Append(" AND (( KariKazeiKbn = 14 ")
            query.Append("  OR KariKazeiKbn = 24 )")
            query.Append(" OR ( KashiKazeiKbn = 14 ")
            query.Append("  OR KashiKazeiKbn = 24 ))")
        ElseIf jigyoType = 5 Then
            query.Append(" AND (( KariKazeiKbn = 15 ")
            query.Append("  OR KariKazeiKbn = 25 )")
            query.Append(" OR ( KashiKazeiKbn = 15 ")
            query.Append("  OR KashiKazeiKbn = 25 ))")
        ElseIf jigyoType = 6 Then
            query.Append(" AND (( KariKazeiKbn = 16 ")
            query.Append("  OR KariKazeiKbn = 26 )")
            query.Append(" OR ( KashiKazeiKbn = 16 ")
            query.Append("  OR KashiKazeiKbn = 26 ))")
        End If

        ' Rows come back in date order, and by voucher number within one date.
        query.Append(" ORDER BY ")
        query.Append(" DenpyoDate ASC, DenpyoNumber ASC ")
        ' Only the office, internal ID and date range are bound as parameters; every other
        ' condition was written into the text above from integer comparisons.
        Dim parameters As New ParameterCollection
        parameters.Add("@JimushoID", jimushoID)
        parameters.Add("@NaibuID", naibuID)
        parameters.Add("@KikanFrom", kikanFrom)
        parameters.Add("@KikanTo", kikanTo)
        If con Is Nothing Then
            Return ExecSelect(query.ToString, parameters, AddressOf GetCZaiOutputKamokuShiwakeDenpyoiInfo, dataVersion)
        Else
            Return ExecSelect(con, trans, query.ToString, parameters, AddressOf GetCZaiOutputKamokuShiwakeDenpyoiInfo, dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Factory for the output search. It returns an empty, case-sensitive VZaiShiwakeDenpyoData for
    ''' ExecSelect to fill.
    ''' </summary>
    Private Function GetCZaiOutputKamokuShiwakeDenpyoiInfo() As DataSet
        Dim data As New Zai.Fw.Data.VZaiShiwakeDenpyoData
        data.CaseSensitive = True
        Return data
    End Function

End Class
