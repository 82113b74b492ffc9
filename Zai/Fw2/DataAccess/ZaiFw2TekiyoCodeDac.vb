' Reads every tekiyo code row of the JimushoID and NaibuID in the user context and resolves its
' coded columns into display names through left-joined lookup tables. Tax-related columns are
' blanked when the client's KazeiKbn is '0' and MenzeiShohizeiCalcKbn is 0. Rate and billing names
' are chosen by date validity. Parameters come from the user context, and a private factory
' supplies the typed DataSet that ExecSelect fills, either on its own connection or on the
' caller's.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiFw2TekiyoCodeDac
    Inherits ZaiTekiyoCodeDac

    ''' <summary>
    ''' Passed to ExecSelect as a delegate, so each call gets a new CZaiCodeTekiyoOutputData for the
    ''' results.
    ''' </summary>
    Private Function GetCZaiCodeTekiyoOutputData() As DataSet
        Dim DS As CZaiCodeTekiyoOutputData

        DS = New CZaiCodeTekiyoOutputData

        Return DS
    End Function

    ''' <summary>
    ''' 単一摘要コード取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>検査データ</returns>
    Public Overloads Function SelectInfoCodeTekiyoOutput(ByVal userContext As UserContextData,
                            Optional ByVal con As SqlClient.SqlConnection = Nothing,
                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                            Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim parameters As DacBase.ParameterCollection

        Dim sql As New StringBuilder(2600)
        sql.Append("SELECT ")
        sql.Append("  M01.CodeTekiyoID AS CodeTekiyoID, ")
        sql.Append("  M01.Tekiyo AS Tekiyo, ")
        sql.Append("  M01.Furigana AS Furigana, ")
        ' Two nested CASEs gate each tax column. When both client conditions hold, the result is
        ' NULL; otherwise the value shows when KazeiKbn is not '0' or MenzeiShohizeiCalcKbn is 1.
        ' For example, KazeiKbn '0' with MenzeiShohizeiCalcKbn 1 shows the value. When both the
        ' M07 and M08 rows are missing, both tests are unknown and the column is NULL.
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M07.KazeiKbn <> '0' OR M08.MenzeiShohizeiCalcKbn = 1 THEN M02.KbnNameItemName1 END END AS KariKashiKbn, ")
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M07.KazeiKbn <> '0' OR M08.MenzeiShohizeiCalcKbn = 1 THEN M01.KazeiKbn END END AS KazeiKbn, ")
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M07.KazeiKbn <> '0' OR M08.MenzeiShohizeiCalcKbn = 1 THEN ")
        sql.Append("  CASE WHEN M01.KazeiKbn IS NULL THEN NULL ELSE ")
        sql.Append("  CASE WHEN M03.KazeiYukoKbn = 1 ")
        sql.Append("       THEN CASE M01.ZeiRituKbn ")
        ' The code '*' becomes a fixed label instead of a rate-table name. Any other code takes
        ' M04.ZeiritsuName, which is NULL when no rate row is valid on @TargetDate.
        sql.AppendFormat("            WHEN '{0}' THEN '{1}' ", "*", "自動設定")
        sql.Append("            ELSE M04.ZeiritsuName ")
        sql.Append("            END ")
        sql.Append("  ELSE NULL END END END END AS ZeiRituKbn, ")
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M07.KazeiKbn <> '0' OR M08.MenzeiShohizeiCalcKbn = 1 THEN ")
        sql.Append("  CASE WHEN M01.KazeiKbn IS NULL THEN NULL ELSE ")
        ' The rate name and the input name appear only when the code has a KazeiKbn and its M03
        ' row has KazeiYukoKbn 1.
        sql.Append("  CASE WHEN M03.KazeiYukoKbn = 1 THEN M05.KbnNameItemName1 ELSE NULL END END END END AS InputKbn,")
        ' SeikyuKbn is NULL when gated off, when the code has none, or when its tax category has
        ' SeiKyuYukoKbn 0. Otherwise the name valid on @TargetDate is used, falling back to the
        ' one valid on @FromDate.
        sql.Append("  CASE WHEN M07.KazeiKbn = '0' AND M08.MenzeiShohizeiCalcKbn = 0 THEN NULL  ")
        sql.Append("  WHEN M01.SeikyuKbn IS NULL THEN NULL ")
        sql.Append("  WHEN M01.KazeiKbn IS NOT NULL AND M03.SeiKyuYukoKbn = 0 THEN NULL ")
        sql.Append("  ELSE COALESCE(M06.MasterHyojiName, M09.MasterHyojiName) ")
        sql.Append("  END AS SeikyuKbn ")
        sql.Append("FROM ")
        sql.Append("  M_ZaiTekiyoCode AS M01 ")
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo M02 ON ")
        sql.Append("  M01.JimushoID = M02.JimushoID AND ")
        sql.Append("  M02.KbnNameID = '5' AND ")
        sql.Append("  M01.KariKashiKbn = M02.KbnNameItemID ")
        sql.Append("LEFT OUTER JOIN M_ZaiKazeiKbn M03 ON ")
        sql.Append("  M01.JimushoID = M03.JimushoID AND ")
        sql.Append("  M01.NaibuID = M03.NaibuID AND ")
        sql.Append("  M01.KazeiKbn = M03.KazeiKbn ")
        sql.Append("LEFT OUTER JOIN M_ZaiZeiritsu AS M04 ON ")
        sql.Append("  M01.JimushoID = M04.JimushoID AND ")
        sql.Append("  M01.ZeirituKbn = M04.ZeiritsuKbn AND ")
        ' Only a rate row whose validity period contains @TargetDate joins, so the displayed rate
        ' name follows that date.
        sql.Append("  M04.ZeiritsuTekiyoKikanFrom <= @TargetDate AND ")
        sql.Append("  @TargetDate <= M04.ZeiritsuTekiyoKikanTo ")
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo M05 ON ")
        sql.Append("  M01.JimushoID = M05.JimushoID AND ")
        sql.Append("  M05.KbnNameID = '1' AND ")
        sql.Append("  M01.InputKbn = M05.KbnNameItemID ")
        sql.Append("LEFT OUTER JOIN dbo.M_ZaiSeikyuKbnInfo AS M06 ON")
        sql.Append("  M06.JimushoID = M01.JimushoID AND ")
        sql.Append("  M06.SeikyuKbn=M01.SeikyuKbn AND ")
        sql.Append("  (@TargetDate BETWEEN M06.FromDate AND M06.ToDate OR M06.UseOutSide <= @TargetDate) ")
        sql.Append("LEFT OUTER JOIN dbo.M_ZaiSeikyuKbnInfo AS M09 ON")
        sql.Append("  M09.JimushoID = M01.JimushoID AND ")
        sql.Append("  M09.SeikyuKbn=M01.SeikyuKbn AND ")
        sql.Append("  (@FromDate BETWEEN M09.FromDate AND M09.ToDate OR M09.UseOutSide <= @FromDate) ")
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiInfo M07 ON ")
        sql.Append("   M01.JimushoID = M07.JimushoID AND ")
        sql.Append("   M01.NaibuID = M07.NaibuID ")
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo M08 ON ")
        sql.Append("   M01.JimushoID = M08.JimushoID AND ")
        sql.Append("   M01.NaibuID = M08.NaibuID ")
        sql.Append("WHERE ")
        sql.Append("  M01.JimushoID = @JimushoID AND ")
        sql.Append("  M01.NaibuID = @NaibuID ")
        sql.Append(" ORDER BY ")
        sql.Append(" M01.CodeTekiyoID")

        parameters = New DacBase.ParameterCollection
        parameters.Add("@JimushoID", userContext.JimushoID)
        parameters.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' @TargetDate comes from GetZeiritsuValidDate with KiKbn.Mishime, and @FromDate from the
        ' client's FromJigyoNendo. These two dates drive the rate and billing-name joins.
        parameters.Add("@TargetDate", ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.Mishime))
        parameters.Add("@FromDate", userContext.Komonsaki.FromJigyoNendo)

        ' With no connection, the overload without one is used; otherwise the query runs on the
        ' caller's connection and transaction.
        If con Is Nothing Then
            Return ExecSelect(sql.ToString, parameters, AddressOf GetCZaiCodeTekiyoOutputData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, parameters, AddressOf GetCZaiCodeTekiyoOutputData, DataVersion)
        End If

    End Function

End Class
