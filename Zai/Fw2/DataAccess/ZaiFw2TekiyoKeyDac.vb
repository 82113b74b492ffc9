' Provides two reads of tekiyo keys for the JimushoID and NaibuID in the user context. The first
' joins each key to its detail rows and resolves the detail rows' coded columns into display
' names, blanking tax columns under the same client conditions and date rules as the tekiyo code
' query. The second returns the bare key rows ordered by KeyTekiyoKey. Each read has a private
' factory that ExecSelect calls for a fresh, case-sensitive typed DataSet. Each runs either on its
' own connection or on the caller's connection and transaction.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiFw2TekiyoKeyDac
    Inherits ZaiTekiyoKeyDac

    ''' <summary>
    ''' CaseSensitive = True makes sorting, searching and filtering inside the returned DataSet
    ''' distinguish upper and lower case.
    ''' </summary>
    Private Function GetCZaiKeyTekiyoOutputData() As DataSet
        Dim kbnDS As CZaiKeyTekiyoOutputData

        kbnDS = New CZaiKeyTekiyoOutputData
        kbnDS.CaseSensitive = True

        Return kbnDS
    End Function

    ''' <summary>
    ''' 単一摘要キー取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>検査データ</returns>
    Public Overloads Function SelectInfoKeyTekiyoOutput(ByVal userContext As UserContextData,
                            Optional ByVal con As SqlClient.SqlConnection = Nothing,
                            Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                            Optional ByVal DataVersion As Integer = 0) As DataSet
        Dim parameters As DacBase.ParameterCollection

        Dim sql As New StringBuilder(2900)
        sql.Append("SELECT ")
        sql.Append("  M01.KeyTekiyoNaibuID AS KeyTekiyoNaibuID, ")
        sql.Append("  M01.KeyTekiyoKey AS KeyTekiyoKey, ")
        sql.Append("  M02.KeyTekiyoNumber AS KeyTekiyoNumber, ")
        sql.Append("  M02.Tekiyo AS Tekiyo, ")
        sql.Append("  M02.Furigana AS Furigana, ")
        ' Uses the same two-level gate as the tekiyo code query, but the client tests come from
        ' M08 and M09 and the shown values come from the detail row M02.
        sql.Append("  CASE WHEN M08.KazeiKbn = '0' AND M09.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M08.KazeiKbn <> '0' OR M09.MenzeiShohizeiCalcKbn = 1 THEN M03.KbnNameItemName1 END END AS KariKashiKbn, ")
        sql.Append("  CASE WHEN M08.KazeiKbn = '0' AND M09.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M08.KazeiKbn <> '0' OR M09.MenzeiShohizeiCalcKbn = 1 THEN M02.KazeiKbn END END AS KazeiKbn, ")
        sql.Append("  CASE WHEN M08.KazeiKbn = '0' AND M09.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M08.KazeiKbn <> '0' OR M09.MenzeiShohizeiCalcKbn = 1 THEN ")
        sql.Append("  CASE WHEN M02.KazeiKbn IS NULL THEN NULL ELSE ")
        sql.Append("  CASE WHEN M04.KazeiYukoKbn = 1 ")
        sql.Append("       THEN CASE M02.ZeiRituKbn ")
        sql.AppendFormat("            WHEN '{0}' THEN '{1}' ", "*", "自動設定")
        sql.Append("            ELSE M05.ZeiritsuName ")
        sql.Append("            END ")
        sql.Append("  ELSE NULL END END END END AS ZeiRituKbn, ")
        sql.Append("  CASE WHEN M08.KazeiKbn = '0' AND M09.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE ")
        sql.Append("  CASE WHEN M08.KazeiKbn <> '0' OR M09.MenzeiShohizeiCalcKbn = 1 THEN ")
        sql.Append("  CASE WHEN M02.KazeiKbn IS NULL THEN NULL ELSE ")
        ' Named InputKbnName here, and SeikyuKbnName below, so these columns differ from the code
        ' query's InputKbn and SeikyuKbn.
        sql.Append("  CASE WHEN M04.KazeiYukoKbn = 1 THEN M06.KbnNameItemName1 ELSE NULL END END END END AS InputKbnName, ")
        sql.Append("  CASE WHEN M08.KazeiKbn = '0' AND M09.MenzeiShohizeiCalcKbn = 0 THEN NULL  ")
        sql.Append("  WHEN M02.SeikyuKbn IS NULL THEN NULL ")
        ' A detail row whose tax category has SeiKyuYukoKbn 0 gets no billing name. With no
        ' matching M04 row the test is unknown, and the name lookup still runs.
        sql.Append("  WHEN M02.KazeiKbn IS NOT NULL AND M04.SeiKyuYukoKbn = 0 THEN NULL ")
        sql.Append("  ELSE COALESCE(M07.MasterHyojiName, M10.MasterHyojiName) ")
        sql.Append("  END AS SeikyuKbnName ")
        sql.Append("FROM ")
        sql.Append("  M_ZaiTekiyoKey AS M01 ")
        ' The inner join drops keys that have no detail row, and the WHERE clause also drops
        ' detail rows with no KeyTekiyoNumber, so only numbered detail lines come back.
        sql.Append("INNER JOIN M_ZaiTekiyoKeyMeisai AS M02 ON ")
        sql.Append("  M01.JimushoID = M02.JimushoID AND ")
        sql.Append("  M01.NaibuID = M02.NaibuID AND ")
        sql.Append("  M01.KeyTekiyoNaibuID = M02.KeyTekiyoNaibuID ")
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo M03 ON ")
        sql.Append("  M02.JimushoID = M03.JimushoID AND ")
        sql.Append("  M03.KbnNameID = '5' AND ")
        sql.Append("  M02.KariKashiKbn = M03.KbnNameItemID ")
        sql.Append("LEFT OUTER JOIN M_ZaiKazeiKbn M04 ON ")
        sql.Append("  M02.JimushoID = M04.JimushoID AND ")
        sql.Append("  M02.NaibuID = M04.NaibuID AND ")
        sql.Append("  M02.KazeiKbn = M04.KazeiKbn ")
        sql.Append("LEFT OUTER JOIN M_ZaiZeiritsu AS M05 ON ")
        sql.Append("  M02.JimushoID = M05.JimushoID AND ")
        sql.Append("  M02.ZeirituKbn = M05.ZeiritsuKbn AND ")
        ' Only rate rows valid on @TargetDate join.
        sql.Append("  M05.ZeiritsuTekiyoKikanFrom <= @TargetDate AND ")
        sql.Append("  @TargetDate <= M05.ZeiritsuTekiyoKikanTo ")
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo M06 ON ")
        sql.Append("  M02.JimushoID = M06.JimushoID AND ")
        sql.Append("  M06.KbnNameID = '1' AND ")
        sql.Append("  M02.InputKbn = M06.KbnNameItemID ")
        sql.Append("LEFT OUTER JOIN dbo.M_ZaiSeikyuKbnInfo AS M07 ON")
        sql.Append("  M07.JimushoID = M02.JimushoID AND ")
        sql.Append("  M07.SeikyuKbn=M02.SeikyuKbn AND ")
        sql.Append("  (@TargetDate BETWEEN M07.FromDate AND M07.ToDate OR M07.UseOutSide <= @TargetDate) ")
        sql.Append("LEFT OUTER JOIN dbo.M_ZaiSeikyuKbnInfo AS M10 ON")
        sql.Append("  M10.JimushoID = M02.JimushoID AND ")
        sql.Append("  M10.SeikyuKbn=M02.SeikyuKbn AND ")
        ' M10 supplies the billing name valid on @FromDate and is used only when M07 finds none
        ' for @TargetDate.
        sql.Append("  (@FromDate BETWEEN M10.FromDate AND M10.ToDate OR M10.UseOutSide <= @FromDate) ")
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiInfo M08 ON ")
        sql.Append("   M02.JimushoID = M08.JimushoID AND ")
        sql.Append("   M02.NaibuID = M08.NaibuID ")
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo M09 ON ")
        sql.Append("   M02.JimushoID = M09.JimushoID AND ")
        sql.Append("   M02.NaibuID = M09.NaibuID ")
        sql.Append("WHERE ")
        sql.Append("  M02.JimushoID = @JimushoID AND ")
        sql.Append("  M02.NaibuID = @NaibuID AND ")
        sql.Append("  M02.KeyTekiyoNumber IS NOT NULL ")
        sql.Append("ORDER BY ")
        ' Rows come grouped by key and, within a key, in KeyTekiyoNumber order.
        sql.Append("  M01.KeyTekiyoKey, M02.KeyTekiyoNumber")

        parameters = New DacBase.ParameterCollection
        parameters.Add("@JimushoID", userContext.JimushoID)
        parameters.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' Dates are built exactly as in the tekiyo code query, so both outputs resolve names
        ' against the same dates.
        parameters.Add("@TargetDate", ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.Mishime))
        parameters.Add("@FromDate", userContext.Komonsaki.FromJigyoNendo)

        If con Is Nothing Then
            Return ExecSelect(sql.ToString, parameters, AddressOf GetCZaiKeyTekiyoOutputData, DataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, parameters, AddressOf GetCZaiKeyTekiyoOutputData, DataVersion)
        End If

    End Function


    ''' <summary>
    ''' Factory for the plain key read; the M_ZaiTekiyoKey rows are loaded into a case-sensitive
    ''' ZaiTekiyoKeyData.
    ''' </summary>
    Private Function GetTekiyoKeyData() As DataSet
        Dim DS As ZaiTekiyoKeyData

        DS = New ZaiTekiyoKeyData
        DS.CaseSensitive = True

        Return DS
    End Function

    ''' <summary>
    ''' 単一摘要キー取得処理
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>検査データ</returns>
    Public Overloads Function SelectInfoFw2SortTekiyo(ByVal userContext As UserContextData, _
                                        Optional ByVal con As SqlClient.SqlConnection = Nothing, _
                                        Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                                        Optional ByVal DataVersion As Integer = 0) As DataSet

        Dim parameters As DacBase.ParameterCollection

        ' Only the office and client parameters are needed, since this read has no date-dependent
        ' joins.
        parameters = New DacBase.ParameterCollection
        parameters.Add("@JimushoID", userContext.JimushoID)
        parameters.Add("@NaibuID", userContext.Komonsaki.NaibuID)

        If con Is Nothing Then
            ' SELECT * returns every column of M_ZaiTekiyoKey for the pair, ordered by
            ' KeyTekiyoKey.
            Return ExecSelect("SELECT * FROM M_ZaiTekiyoKey WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID ORDER BY KeyTekiyoKey", parameters, AddressOf GetTekiyoKeyData, DataVersion)
        Else
            Return ExecSelect(con, trans, "SELECT * FROM M_ZaiTekiyoKey WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID ORDER BY KeyTekiyoKey", parameters, AddressOf GetTekiyoKeyData, DataVersion)
        End If

    End Function
End Class
