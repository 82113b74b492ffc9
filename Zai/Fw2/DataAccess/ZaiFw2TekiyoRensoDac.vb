' Builds and runs read and delete SQL over the M_ZaiTekiyoRenso table for one client, keyed by
' JimushoID plus NaibuID. SelectInfoRensoTekiyoOutput assembles one SELECT that joins the account,
' tax, tax-rate, input-kind and billing-kind masters. The client's M07 and M08 settings decide
' whether the tax and billing columns are blanked. The rows come back in the typed DataSet made by
' GetCZaiRensoTekiyoOutputData. DeleteInfoFw2KamokuNaibuID removes rows one account internal ID at
' a time and returns the summed count. Both methods use the caller's connection and transaction
' when one is passed, and otherwise the base overload without them.
Imports System.Text

Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' ZaiFw2TekiyoRensoDacクラス
''' </summary>
Public Class ZaiFw2TekiyoRensoDac
    Inherits Zai.Fw.DataAccess.ZaiTekiyoRensoDac
#Region "データセット生成関数"
    ''' <summary>
    ''' 連想適用マスタ出力リストアイテムデータセットを生成するメソッド
    ''' </summary>
    Private Function GetCZaiRensoTekiyoOutputData() As DataSet

        Dim dsData As New Zai.Fw2.Data.CZaiRensoTekiyoOutputData
        ' Factory handed to ExecSelect by AddressOf, so each query fills a new instance of the
        ' typed output DataSet; CaseSensitive = True makes string comparisons inside the DataSet,
        ' such as Select filters, distinguish case.
        dsData.CaseSensitive = True
        Return dsData

    End Function
#End Region

#Region "SelectInfo"
    ''' <summary>
    ''' 連想適用マスタ出力処理対象情報を取得するメソッド
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <returns>連想適用マスタ出力リスト用データセット</returns>
    Public Function SelectInfoRensoTekiyoOutput(ByVal userContext As Framework.Data.UserContextData, Optional ByVal kamokuCodeFrom As String = "", Optional ByVal kamokuCodeTo As String = "", Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        ' 2600 is only the StringBuilder's starting capacity; it grows if the SQL becomes longer.
        Dim sql As New StringBuilder(2600)

        sql.Append("SELECT ")
        sql.Append("  M02.KamokuCode AS KamokuCode, ")
        sql.Append("  M02.HyojiName AS HyojiName, ")
        sql.Append("  M01.RensoTekiyoNumber AS RensoTekiyoNumber, ")
        sql.Append("  M01.Tekiyo AS Tekiyo, ")
        sql.Append("  M01.Furigana AS Furigana, ")
        'M07課税区分が0かつM08の免税・消費税印字区分が未設定の場合表示しない
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        ' When the first CASE does not give NULL, the inner CASE still gives NULL unless
        ' M07.KazeiKbn is not '0' or M08.MenzeiShohizeiCalcKbn is 1; for example M07 '0' with M08
        ' 1 shows M01.KazeiKbn, while M07 '0' with M08 2, or a missing M07 or M08 row from the
        ' outer joins, gives NULL.
        sql.Append("  CASE WHEN M07.KazeiKbn <> '0' OR M08.MenzeiShohizeiCalcKbn = 1 THEN M01.KazeiKbn END END AS KazeiKbn, ")
        'M07課税区分が0かつM08の免税・消費税印字区分が未設定の場合表示しない
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        ' The tax-rate column adds two more gates on top of the same client-level check: the entry
        ' must have a KazeiKbn and its M03 tax kind must have KazeiYukoKbn 1, otherwise NULL.
        sql.Append("  CASE WHEN M07.KazeiKbn <> '0' OR M08.MenzeiShohizeiCalcKbn = 1 THEN ")
        sql.Append("  CASE WHEN M01.KazeiKbn IS NULL THEN NULL ELSE ")
        'm3.KazeiYukoKbn=1の場合の追加
        sql.Append("  CASE WHEN M03.KazeiYukoKbn = 1 ")
        'Added for disp 自動設定 instead set of MasterHyojiName(master_tableinfo)
        sql.Append("       THEN CASE M01.ZeiRituKbn ")
        ' AppendFormat fills {0} with "*" and {1} with the display label, so a ZeiRituKbn of *
        ' shows the label instead of a name looked up in M04; any other value shows the M04 rate
        ' name, which is NULL when no rate row matches the target date.
        sql.AppendFormat("            WHEN '{0}' THEN '{1}' ", "*", "自動設定")
        sql.Append("            ELSE M04.ZeiritsuName ")
        sql.Append("            END ")

        sql.Append("  ELSE NULL END END END END AS ZeiRituKbn, ")

        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M07.KazeiKbn <> '0' OR M08.MenzeiShohizeiCalcKbn = 1 THEN ")
        sql.Append("  CASE WHEN M01.KazeiKbn IS NULL THEN NULL ELSE ")
        ' InputKbnName passes the same gates as ZeiRituKbn and takes its name from the M05 row of
        ' KbnNameID 1 that matches M01.InputKbn.
        sql.Append("  CASE WHEN M03.KazeiYukoKbn = 1 THEN M05.KbnNameItemName1 ELSE NULL END END END END AS InputKbnName,")
        ' The WHEN branches are tested in order: first the client-level blanking, then a missing
        ' billing kind, then an entry whose M03 tax kind has SeiKyuYukoKbn 0; an entry with no
        ' KazeiKbn skips the third test.
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ")
        sql.Append("       WHEN M01.SeikyuKbn IS NULL THEN NULL ")   '適用連想に請求区分の設定が無い場合は出力しない
        sql.Append("       WHEN M01.KazeiKbn IS NOT NULL AND M03.SeiKyuYukoKbn = 0 THEN NULL ")
        '1090対応
        sql.Append("  ELSE COALESCE(M06.MasterHyojiName, M09.MasterHyojiName) ")
        sql.Append("  END AS SeikyuKbnName ")

        sql.Append("FROM ")
        sql.Append("  M_ZaiTekiyoRenso AS M01 ")
        ' The inner join drops entries whose account row is missing, so they never reach the
        ' output.
        sql.Append("INNER JOIN M_ZaiKanjoKamoku AS M02 ON ")
        sql.Append("   M01.JimushoID = M02.JimushoID AND ")
        sql.Append("   M01.NaibuID = M02.NaibuID AND ")
        sql.Append("   M01.KamokuNaibuID = M02.KamokuNaibuID ")
        'm1.kazeikbnに所属する課税有効区分を表示対象とする
        sql.Append("LEFT OUTER JOIN M_ZaiKazeiKbn M03 ON ")
        sql.Append("   M01.JimushoID = M03.JimushoID AND ")
        sql.Append("   M01.NaibuID = M03.NaibuID AND ")
        sql.Append("   M01.KazeiKbn = M03.KazeiKbn ")
        sql.Append("LEFT OUTER JOIN M_ZaiZeiritsu AS M04 ON ")
        sql.Append("   M01.JimushoID = M04.JimushoID AND ")
        sql.Append("   M01.ZeirituKbn = M04.ZeiritsuKbn AND ")
        ' Only a tax-rate row whose period from ZeiritsuTekiyoKikanFrom to ZeiritsuTekiyoKikanTo
        ' includes @TargetDate, with both ends included, can match.
        sql.Append("   M04.ZeiritsuTekiyoKikanFrom <= @TargetDate AND ")
        sql.Append("   @TargetDate <= M04.ZeiritsuTekiyoKikanTo ")

        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo M05 ON ")
        sql.Append("   M01.JimushoID = M05.JimushoID AND ")
        sql.Append("   M05.KbnNameID = '1' AND ")
        sql.Append("   M01.InputKbn = M05.KbnNameItemID ")

        sql.Append("LEFT OUTER JOIN dbo.M_ZaiSeikyuKbnInfo AS M06 ON ")
        sql.Append("   M06.JimushoID = M01.JimushoID AND ")
        sql.Append("   M06.SeikyuKbn = M01.SeikyuKbn AND ")
        ' A billing-kind row matches if @TargetDate lies within its FromDate to ToDate range or if
        ' its UseOutSide is on or before @TargetDate.
        sql.Append("   (@TargetDate BETWEEN M06.FromDate AND M06.ToDate OR M06.UseOutSide <= @TargetDate) ")
        '1090対応
        sql.Append("LEFT OUTER JOIN dbo.M_ZaiSeikyuKbnInfo AS M09 ON ")
        sql.Append("   M09.JimushoID = M01.JimushoID AND ")
        sql.Append("   M09.SeikyuKbn = M01.SeikyuKbn AND ")
        sql.Append("   (@FromDate BETWEEN M09.FromDate AND M09.ToDate OR M09.UseOutSide <= @FromDate) ")

        ' M07 and M08 are joined on the client keys alone and supply the flags tested by every
        ' CASE above.
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiInfo M07 ON ")
        sql.Append("   M01.JimushoID = M07.JimushoID AND ")
        sql.Append("   M01.NaibuID = M07.NaibuID ")
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo M08 ON ")
        sql.Append("   M01.JimushoID = M08.JimushoID AND ")
        sql.Append("   M01.NaibuID = M08.NaibuID ")

        sql.Append("WHERE ")
        sql.Append("  M01.JimushoID = @JimushoID AND  ")
        sql.Append("  M01.NaibuID = @NaibuID AND ")
        ' Entries without a RensoTekiyoNumber are excluded, which also keeps the second sort key
        ' non-null.
        sql.Append("  M01.RensoTekiyoNumber IS NOT NULL ")

        ' kamokuCodeFrom must not be Nothing, since Equals is called on it. When either bound is
        ' non-empty, both comparisons are appended and each bound is compared as given against
        ' KamokuCodeChar. Both branches keep only accounts in use (ShiyoKbn '1').
        If kamokuCodeFrom.Equals(String.Empty) AndAlso kamokuCodeTo.Equals(String.Empty) Then
            '科目コードFrom～科目コードTo以外が未指定の場合（設定なしは空白として検索）、使用区分＝使用
            sql.Append("   AND M02.ShiyoKbn = '1'")
        Else
            '科目コードFromを指定した場合、科目コードが科目コードFrom以上の科目
            '科目コードToを指定した場合、科目コードが科目コードTo以下の科目 AND 使用区分＝使用　を検索
            sql.Append("   AND @kamokuCodeFrom <= M02.KamokuCodeChar ")
            sql.Append("   AND M02.KamokuCodeChar <= @kamokuCodeTo ")
            sql.Append("   AND M02.ShiyoKbn = '1'")
        End If

        ' Sorting by the character form of the account code gives string order, so '10' sorts
        ' before '9'.
        sql.Append("ORDER BY M02.KamokuCodeChar, M01.RensoTekiyoNumber")

        Dim params As New Framework.DataAccess.DacBase.ParameterCollection
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        params.Add("@FromDate", userContext.Komonsaki.FromJigyoNendo)
        ' @TargetDate comes from GetZeiritsuValidDate for KiKbn.Toki and drives the tax-rate and
        ' M06 billing-kind lookups; @FromDate drives only the M09 fallback.
        params.Add("@TargetDate", Zai.Fw.BusinessLogic.ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, Zai.Fw.Data.ZaiFwConst.KiKbn.Toki))
        ' The code-range parameters are always added, even when the SQL built above does not
        ' reference them.
        params.Add("@kamokuCodeFrom", kamokuCodeFrom)
        params.Add("@kamokuCodeTo", kamokuCodeTo)

        ' With no connection passed, the overload without connection and transaction runs the
        ' query; otherwise it runs on the caller's con and trans, so trans must belong to con.
        If con Is Nothing Then
            Return Me.ExecSelect(sql.ToString, params, AddressOf GetCZaiRensoTekiyoOutputData, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql.ToString, params, AddressOf GetCZaiRensoTekiyoOutputData, DataVersion)
        End If

    End Function
#End Region

#Region "DeleteInfoFw2KamokuNaibuID"
    ''' <summary>
    ''' 適用連想マスタから対象データの物理削除を行う
    ''' </summary>
    ''' <param name="updateKamokuNaibuID">削除対象の内部ID一覧が格納された配列</param>
    ''' <param name="con">SqlConnectionオブジェクト</param>
    ''' <param name="trans">SqlTransactionオブジェクト</param>
    ''' <returns>削除件数</returns>
    ''' <remarks>科目マスタ削除処理で利用</remarks>
    Public Function DeleteInfoFw2KamokuNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal updateKamokuNaibuID As ArrayList, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

        Dim SQL As String
        Dim cnt As Integer
        Dim i As Integer
        Dim keyKamokuNaibuID As Integer
        Dim paramList As New Framework.DataAccess.DacBase.ParameterCollection

        ' One parameterised DELETE is reused for every ID; only the parameter values change
        ' between iterations.
        SQL = "DELETE FROM M_ZaiTekiyoRenso " & _
              "WHERE JimushoID = @JimushoID " & _
              "AND NaibuID = @NaibuID " & _
              "AND KamokuNaibuID = @KamokuNaibuID"

        ' The parameters are registered by name once here and given their values inside the loop.
        paramList.Add("@JimushoID")
        paramList.Add("@NaibuID")
        paramList.Add("@KamokuNaibuID")
        cnt = 0

        ' An empty list runs no DELETE and returns 0. Each ID is deleted by its own call and the
        ' returned counts are summed, so an ID with no rows adds 0, and a repeated ID adds 0 the
        ' second time.
        For i = 0 To updateKamokuNaibuID.Count - 1

            ' Each item must convert to Integer; otherwise CType throws, the remaining IDs are not
            ' deleted, and earlier IDs stay deleted unless the caller's transaction is rolled
            ' back.
            keyKamokuNaibuID = CType(updateKamokuNaibuID.Item(i), Integer)

            paramList.Items("@JimushoID").Value = jimushoID
            paramList.Items("@NaibuID").Value = naibuID
            paramList.Items("@KamokuNaibuID").Value = keyKamokuNaibuID

            If con Is Nothing Then
                cnt += MyBase.ExecDelete(SQL, paramList)
            Else
                cnt += MyBase.ExecDelete(con, trans, SQL, paramList)
            End If

        Next

        DeleteInfoFw2KamokuNaibuID = cnt

    End Function
#End Region

End Class
