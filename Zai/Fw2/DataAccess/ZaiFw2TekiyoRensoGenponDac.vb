' Reads and deletes rows of M_ZaiTekiyoRensoGenpon, keyed by JimushoID and KamokuTaikeiNaibuID
' rather than by a client NaibuID. SelectInfo sends one T-SQL batch that first derives two
' billing-kind dates from M_ZaiSeikyuKbnInfo. It then selects entries with their account, tax,
' tax-rate, input-kind and billing-kind names, cast to the typed output DataSet.
' SelectInfoFw2TekiyoRensoGenpon returns the raw rows through a select built by the base class.
' DeleteInfoFw2TekiyoRensoGenpon removes rows one account internal ID at a time. Each method uses
' the caller's connection and transaction when given, and otherwise the overload without them.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' ZaiFw2TekiyoRensoGenponDacクラス
''' </summary>
Public Class ZaiFw2TekiyoRensoGenponDac
    Inherits Zai.Fw.DataAccess.ZaiTekiyoRensoGenponDac

#Region "データセット生成関数"
    ''' <summary>
    ''' 連想適用マスタ出力リストアイテムデータセットを生成するメソッド
    ''' </summary>
    Private Function GetCZaiRensoTekiyoOutputData() As DataSet

        Dim dsData As New Zai.Fw2.Data.CZaiRensoTekiyoOutputData
        ' Same factory pattern as the client-level output: a new case-sensitive typed output
        ' DataSet per query, passed to ExecSelect by AddressOf.
        dsData.CaseSensitive = True
        Return dsData

    End Function
#End Region

#Region "SelectInfo"
    ''' <summary>
    ''' SelectInfoサブルーチン
    ''' </summary>
    ''' <param name="con">コネクションオブジェクトを指定</param>
    ''' <param name="trans">トランザクションオブジェクトを指定</param>
    Public Function SelectInfo(ByVal userContext As Framework.Data.UserContextData, ByVal kamokuTaikeiNaibuID As Integer, Optional ByVal kamokuCodeFrom As String = "", Optional ByVal kamokuCodeTo As String = "", Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Zai.Fw2.Data.CZaiRensoTekiyoOutputData
        ' The SQL below is one format string, with {0} becoming "*" and {1} the display label, so
        ' any literal brace added to it must be doubled. ZeiRituKbn and InputKbnName are filled
        ' only for an entry with a KazeiKbn whose tKazei row has KazeiYukoKbn 1, and a ZeiRituKbn
        ' of * shows the label. tZei keeps, per ZeiritsuKbn, the row with the latest
        ' ZeiritsuTekiyoKikanTo, so the rate name is the most recent one, not one valid at a given
        ' date.
        Dim sql As New StringBuilder(2600)

        ' The batch first sets @SeikyuKbnFromDate to the earliest and @SeikyuKbnTargetDate to the
        ' latest FromDate among rows with ControlKbn '2' or '3'; with no such rows both stay NULL
        ' and neither billing-kind join matches. SeikyuKbnName is NULL when both tax kinds have
        ' SeikyuYukoKbn 0 and YosoKbn starts with a listed prefix ('3121005' matches on '3121'),
        ' when SeikyuKbn is missing, or when a set KazeiKbn has SeikyuYukoKbn 0. Otherwise it is
        ' the name at the target date, else the name at the from date.
        sql.AppendFormat("DECLARE @SeikyuKbnTargetDate DATETIME, @SeikyuKbnFromDate DATETIME;" &
                         "SELECT @SeikyuKbnFromDate=MIN(FromDate), @SeikyuKbnTargetDate=MAX(FromDate) " &
                         "FROM M_ZaiSeikyuKbnInfo WHERE ControlKbn IN('2','3');" &
                         "SELECT [tKamoku].[KamokuCode] " &
                         "    , REPLACE([tKamoku].[HyojiName], ' ', '') AS [HyojiName] " &
                         "    , [tRenso].[RensoTekiyoNumber] " &
                         "    , [tRenso].[Tekiyo] " &
                         "    , [tRenso].[Furigana] " &
                         "    , [tRenso].[KazeiKbn] " &
                         "    , CASE " &
                         "      WHEN ([tRenso].[KazeiKbn] IS NOT NULL AND [tKazei].[KazeiYukoKbn] = 1) THEN " &
                         "            CASE " &
                         "           WHEN [tRenso].[ZeirituKbn] = '{0}' THEN '{1}' " &
                         "           ELSE [tZei].[ZeiritsuName] " &
                         "           END" & vbTab & vbTab & "ELSE NULL" & vbTab & "   END AS [ZeiRituKbn] " &
                         "    , CASE" & vbTab & vbTab & "WHEN ([tRenso].[KazeiKbn] IS NOT NULL AND [tKazei].[KazeiYukoKbn] = 1) THEN [tNyuryokuKubun].[KbnNameItemName1]" & vbTab & vbTab & "ELSE NULL" & vbTab & "   END AS [InputKbnName] " &
                         "    , CASE " &
                         "      WHEN  [tKazei].[SeikyuYukoKbn]=0 AND [KKazei].[SeikyuYukoKbn]=0 AND (LEFT([tKamoku].[YosoKbn],7) IN('3111111','3111131') OR LEFT([tKamoku].[YosoKbn],6)='311114' OR LEFT([tKamoku].[YosoKbn],5)='31121' OR LEFT([tKamoku].[YosoKbn],4)='3121' OR LEFT([tKamoku].[YosoKbn],2)='33') THEN NULL " & vbTab & vbTab & "WHEN  [tRenso].[SeikyuKbn] IS NULL THEN NULL " & vbTab & vbTab & "WHEN  [tRenso].[KazeiKbn] IS NOT NULL AND [tKazei].[SeikyuYukoKbn]= 0 THEN NULL " & vbTab & vbTab & "ELSE  COALESCE([tSeikyuKubun].[MasterHyojiName], [SKF].[MasterHyojiName]) " & vbTab & "   END AS [SeikyuKbnName]  " &
                         "FROM [M_ZaiTekiyoRensoGenpon] AS [tRenso]  " &
                         "LEFT JOIN [M_ZaiKanjoKamokuGenpon] AS [tKamoku]" & vbTab & "ON ([tRenso].[JimushoID] = [tKamoku].[JimushoID]   AND [tRenso].[KamokuTaikeiNaibuID] = [tKamoku].[KamokuTaikeiNaibuID]   AND [tRenso].[KamokuNaibuID] = [tKamoku].[KamokuNaibuID])  " &
                         "LEFT JOIN [M_ZaiKazeiKbnGenpon] AS [KKazei]" & vbTab & "ON ([tKamoku].[JimushoID] = [KKazei].[JimushoID]   AND [tKamoku].[KazeiKbn] = [KKazei].[KazeiKbn])  " &
                         "LEFT JOIN [M_ZaiKazeiKbnGenpon] AS [tKazei]" & vbTab & "ON ([tRenso].[JimushoID] = [tKazei].[JimushoID] " &
                         "  AND [tRenso].[KazeiKbn] = [tKazei].[KazeiKbn])  " &
                         "LEFT OUTER JOIN ( " &
                         "      SELECT [JimushoID],[ZeiritsuKbn],[ZeiritsuName]" & vbTab & vbTab & " " &
                         "FROM [M_ZaiZeiritsu] AS [tMatch]" & vbTab & vbTab & "WHERE [ZeiritsuTekiyoKikanTo] = (" & vbTab & vbTab & vbTab & " " &
                         " SELECT MAX([ZeiritsuTekiyoKikanTo]) " & vbTab & vbTab & vbTab & vbTab & "FROM [M_ZaiZeiritsu]  AS [tMaxToDate]" & vbTab & vbTab & vbTab & "   WHERE [tMaxToDate].[ZeiritsuKbn] = [tMatch].[ZeiritsuKbn])" & vbTab & "   ) AS [tZei]   " &
                         " ON ([tRenso].[JimushoID] = [tZei].[JimushoID]   AND [tRenso].[ZeiRituKbn] = [tZei].[ZeiritsuKbn])  " &
                         "LEFT OUTER JOIN (" & vbTab & "   SELECT [JimushoID], [KbnNameItemID], [KbnNameItemName1]" & vbTab & "     FROM [M_ZaiKbnNameInfo]" & vbTab & "    WHERE [KbnNameID] = 1" & vbTab & "   ) AS [tNyuryokuKubun]   " &
                         " ON ([tRenso].[JimushoID] = [tNyuryokuKubun].[JimushoID]   AND [tRenso].[InputKbn] = [tNyuryokuKubun].[KbnNameItemID])  " &
                         "LEFT OUTER JOIN [M_ZaiSeikyuKbnInfo] AS [tSeikyuKubun]   " &
                         " ON [tSeikyuKubun].[JimushoID]=[tRenso].[JimushoID] AND" & vbTab & "    [tSeikyuKubun].[SeikyuKbn] = [tRenso].[SeikyuKbn] AND" & vbTab & "    (@SeikyuKbnTargetDate BETWEEN [tSeikyuKubun].[FromDate] AND [tSeikyuKubun].[ToDate] OR [tSeikyuKubun].[UseOutSide] <= @SeikyuKbnTargetDate)  " &
                         "LEFT OUTER JOIN [M_ZaiSeikyuKbnInfo] AS [SKF]   " &
                         " ON [SKF].[JimushoID]=[tRenso].[JimushoID] AND" & vbTab & "    [SKF].[SeikyuKbn] = [tRenso].[SeikyuKbn] AND" & vbTab & "    (@SeikyuKbnFromDate BETWEEN [SKF].[FromDate] AND [SKF].[ToDate] OR [SKF].[UseOutSide] <= @SeikyuKbnFromDate) " &
                         "WHERE [tRenso].[JimushoID] = @jimushoID  " &
                         " AND [tRenso].[KamokuTaikeiNaibuID] = @kamokuTaikeiNaibuID", "*", "自動設定")

        ' The accounts are left-joined, but filtering on tKamoku.ShiyoKbn drops entries without an
        ' account row as well as unused accounts. String.Empty.Equals does not throw on Nothing,
        ' so a Nothing bound falls into the range branch.
        If String.Empty.Equals(kamokuCodeFrom) AndAlso String.Empty.Equals(kamokuCodeTo) Then
            '科目コードFrom～科目コードTo以外が未指定の場合（設定なしは空白として検索）、使用区分＝使用
            sql.Append("   AND[tKamoku].[ShiyoKbn] = '1'")
        Else
            '科目コードFromを指定した場合、科目コードが科目コードFrom以上の科目
            '科目コードToを指定した場合、科目コードが科目コードTo以下の科目 AND 使用区分＝使用　を検索
            sql.Append("   AND @kamokuCodeFrom <= [tKamoku].[KamokuCodeChar]")
            sql.Append("   AND [tKamoku].[KamokuCodeChar] <= @kamokuCodeTo")
            sql.Append("   AND [tKamoku].[ShiyoKbn] = '1'")
        End If

        ' The leading space keeps ORDER BY apart from the filter text; sorting is by the string
        ' form of the account code, then by entry number.
        sql.Append(" ORDER BY [tKamoku].[KamokuCodeChar], [tRenso].[RensoTekiyoNumber]")

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        ' Only these four parameters are sent; the two billing-kind dates are computed inside the
        ' batch, not taken from userContext.
        params.Add("@jimushoID", userContext.JimushoID)
        params.Add("@kamokuTaikeiNaibuID", kamokuTaikeiNaibuID)
        params.Add("@kamokuCodeFrom", kamokuCodeFrom)
        params.Add("@kamokuCodeTo", kamokuCodeTo)

        Dim result As DataSet
        ' Without a connection the overload without connection and transaction runs the batch;
        ' otherwise it runs on the caller's con and trans.
        If con Is Nothing Then
            result = MyBase.ExecSelect(sql.ToString, params, AddressOf GetCZaiRensoTekiyoOutputData, dataVersion)
        Else
            result = MyBase.ExecSelect(con, trans, sql.ToString, params, AddressOf GetCZaiRensoTekiyoOutputData, dataVersion)
        End If

        ' The cast relies on ExecSelect returning the DataSet built by
        ' GetCZaiRensoTekiyoOutputData; any other type would throw InvalidCastException here.
        Return CType(result, Zai.Fw2.Data.CZaiRensoTekiyoOutputData)
    End Function
#End Region

#Region "SelectInfoFw2TekiyoRensoGenpon"
    ''' <summary>
    ''' データセット生成関数
    ''' </summary>
    Private Function GetTekiyoRensoGenponData() As DataSet
        ' Factory for the raw rows: a new case-sensitive ZaiTekiyoRensoGenponData per query.
        Dim Data As New Zai.Fw.Data.ZaiTekiyoRensoGenponData
        Data.CaseSensitive = True
        Return Data
    End Function

    ''' <summary>
    ''' 原本適用連想マスタから対象データの選択を行う
    ''' </summary>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">SqlConnectionオブジェクト</param>
    ''' <param name="trans">SqlTransactionオブジェクト</param>
    ''' <returns>Selectしたデータ</returns>
    ''' <remarks>科目体系確定処理で利用</remarks>
    Public Function SelectInfoFw2TekiyoRensoGenpon(ByVal jimushoID As String, ByVal kamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet
        Dim sql As String
        Dim params As Framework.DataAccess.DacBase.ParameterCollection

        sql = String.Empty
        ' The column list comes from the base GetSelectSQL for ZaiTekiyoRensoGenponData; the WHERE
        ' and ORDER BY appended after it need their leading spaces to stay separate from that
        ' text.
        sql += MyBase.GetSelectSQL(New Zai.Fw.Data.ZaiTekiyoRensoGenponData, "")
        sql += " WHERE JimushoID = @JimushoID AND kamokuTaikeiNaibuID = @kamokuTaikeiNaibuID "
        ' Rows come back grouped by account internal ID, then ordered by entry number.
        sql += " ORDER BY KamokuNaibuID, RensoTekiyoNumber "

        params = New Framework.DataAccess.DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)

        If con Is Nothing Then
            Return MyBase.ExecSelect(sql, params, AddressOf GetTekiyoRensoGenponData, dataVersion)
        Else
            Return MyBase.ExecSelect(con, trans, sql, params, AddressOf GetTekiyoRensoGenponData, dataVersion)
        End If
    End Function
#End Region

#Region "DeleteInfoFw2TekiyoRensoGenpon"
    ''' <summary>
    ''' 原本適用連想マスタから対象データの物理削除を行う
    ''' </summary>
    ''' <param name="kamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="updateKamokuNaibuID">削除対象の科目内部ID一覧が格納された配列</param>
    ''' <param name="con">SqlConnectionオブジェクト</param>
    ''' <param name="trans">SqlTransactionオブジェクト</param>
    ''' <remarks>科目体系確定処理で利用</remarks>
    Public Sub DeleteInfoFw2TekiyoRensoGenpon(ByVal jimushoID As String, ByVal kamokuTaikeiNaibuID As Integer, ByVal updateKamokuNaibuID As ArrayList, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0)
        Dim SQL As String
        Dim cnt As Integer
        Dim i As Integer
        Dim paramList As Framework.DataAccess.DacBase.ParameterCollection

        ' One parameterised DELETE is reused for every ID; only the parameter values change per
        ' iteration.
        SQL = "DELETE FROM M_ZaiTekiyoRensoGenpon " & _
              "WHERE JimushoID = @JimushoID " & _
              "AND KamokuTaikeiNaibuID = @KamokuTaikeiNaibuID " & _
              "AND KamokuNaibuID = @KamokuNaibuID"

        paramList = New Framework.DataAccess.DacBase.ParameterCollection
        ' The collection is created with initial values, and every value is overwritten in the
        ' loop before each DELETE runs.
        paramList.Add("@JimushoID", jimushoID)
        paramList.Add("@KamokuTaikeiNaibuID", kamokuTaikeiNaibuID)
        paramList.Add("@KamokuNaibuID", updateKamokuNaibuID)

        cnt = 0
        ' An empty list runs no DELETE; each ID is deleted by its own call with dataVersion passed
        ' through.
        For i = 0 To updateKamokuNaibuID.Count - 1
            paramList.Items("@JimushoID").Value = jimushoID
            paramList.Items("@KamokuTaikeiNaibuID").Value = kamokuTaikeiNaibuID
            ' CInt throws if an item cannot be converted, leaving earlier IDs deleted unless the
            ' caller's transaction is rolled back.
            paramList.Items("@KamokuNaibuID").Value = CInt(updateKamokuNaibuID.Item(i))

            ' Without a connection each DELETE goes through the overload without connection and
            ' transaction; otherwise it uses the caller's con and trans.
            If con Is Nothing Then
                cnt += MyBase.ExecDelete(SQL, paramList, dataVersion)
            Else
                cnt += MyBase.ExecDelete(con, trans, SQL, paramList, dataVersion)
            End If
        Next
    End Sub
#End Region

End Class
