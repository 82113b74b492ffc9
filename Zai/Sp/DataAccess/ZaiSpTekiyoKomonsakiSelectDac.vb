' Builds and runs a parameterised SQL query that lists the customers of one office that share a
' given account system, leaving out one customer ID. The public method assembles the SELECT and
' binds three parameters. It then hands the query to the inherited ExecSelect, either on its own
' or on a caller-supplied connection and transaction. ExecSelect fills the empty, case-sensitive
' typed dataset returned by the private factory method, and the result is cast back to
' CmmKomonsakiInfoData.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("10.2.0")>
Public Class ZaiSpTekiyoKomonsakiSelectDac
    Inherits Zai.Fw2.DataAccess.CmmFw2KomonsakiInfoDac

    ''' <summary>
    ''' 勘定科目体系ID指定での顧問先情報の取得
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="komonsakiID">顧問先ID</param>
    ''' <param name="kamokuTaikeiID">科目体系ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="dataVersion">データバージョン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoSpKamokuTaikeiID(ByVal jimushoID As String, _
                                    ByVal komonsakiID As String, _
                                    ByVal kamokuTaikeiID As Integer, _
                                            Optional ByVal con As SqlConnection = Nothing, _
                                            Optional ByVal trans As SqlTransaction = Nothing, _
                                            Optional ByVal dataVersion As Integer = 0) As CmmKomonsakiInfoData
        ' The column list must line up with the columns of the CmmKomonsakiInfoData dataset that
        ' ExecSelect fills, so adding or removing a column here means the typed dataset has to
        ' match.
        Dim sb As New StringBuilder
        sb.Append("SELECT ")
        sb.Append("    K.[JimushoID],K.[NaibuID],K.[KomonsakiID],K.[KomonsakiName],K.[HojinKojinKbn], ")
        sb.Append("    K.[FukushaKbn],K.[ShuseishinkokuKbn],K.[FukusuJigyoKbn],K.[ParentKbn],K.[ParentNaibuID], ")
        sb.Append("    K.[ZennenNaibuID],K.[GroupID],K.[HyojiName],K.[KomonsakiNameFurigana],K.[Kensakukey], ")
        sb.Append("    S.[FromJigyoNendo],S.[ToJigyoNendo],K.[Yago],K.[YagoFurigana],K.[ZipCode],K.[Address1], ")
        sb.Append("    K.[Address2],K.[AddressFurigana1],K.[AddressFurigana2],K.[Tel1],K.[Tel2],K.[Fax], ")
        sb.Append("    K.[DaihyoshaName],K.[DaihyoshaNameFurigana],K.[DaihyoshaZipCode],K.[DaihyoshaAddress1], ")
        sb.Append("    K.[DaihyoshaAddress2],K.[DaihyoshaAddressFurigana1],K.[DaihyoshaAddressFurigana2], ")
        sb.Append("    K.[DaihyoshaTel],K.[DaihyoshaKeitaiTel],K.[JigyoShumoku],K.[HomePageAddress], ")
        sb.Append("    K.[MailAddress],K.[KanyoZeirishi],K.[KanyoZeirishiTel],K.[TantoshaID1],K.[TantoshaName1], ")
        sb.Append("    K.[TantoshaID2],K.[TantoshaName2],K.[TantoshaID3],K.[TantoshaName3],K.[KanyoStartDate], ")
        sb.Append("    K.[KanyoEndDate],K.[SetsuritsuDate],K.[Kisu],K.[FromKazeiKikan],K.[ToKazeiKikan], ")
        sb.Append("    K.[ShimebiMonth],K.[ShimebiDay],K.[JigyoTsukisu],K.[Shihonkin],K.[ShihonTsumitatekin], ")
        sb.Append("    K.[HakkoKabusu],K.[HakkozumiKabusu],K.[Todofuken],K.[ShikuchosonName],K.[ShikuchosonCode], ")
        sb.Append("    K.[TeishutsusakiZeimushoCode],K.[TeishutsusakiZeimushoName],K.[SeiriCode], ")
        sb.Append("    K.[TodofukenZeiJimushoCode],K.[TodofukenZeiJimushoName],K.[ShikuchosonYakubaCode], ")
        sb.Append("    K.[ShikuchosonYakubaName],K.[AoiroShinkokuKbn],K.[ChushoKigyoKbn],K.[KazeiKbn], ")
        sb.Append("    K.[ShohizeiShoriHoho],K.[ShirekojoAnbunKbn],K.[ShohizeigakuHasuShori],K.[JigyobunruiKbn], ")
        sb.Append("    K.[JigyoKbn1],K.[JigyoName1],K.[JigyoKbn2],K.[JigyoName2],K.[JigyoKbn3],K.[JigyoName3], ")
        sb.Append("    K.[JigyoKbn4],K.[JigyoName4],K.[JigyoKbn5],K.[JigyoName5],K.[ItemName1],K.[ItemNaiyo1], ")
        sb.Append("    K.[ItemName2],K.[ItemNaiyo2],K.[ItemName3],K.[ItemNaiyo3],K.[ItemName4],K.[ItemNaiyo4], ")
        sb.Append("    K.[ItemName5],K.[ItemNaiyo5],K.[ItemName6],K.[ItemNaiyo6],K.[NewYearsDayAddress1], ")
        sb.Append("    K.[NewYearsDayAddress2],K.[ShinkokushoShuruiKbn],K.[AoiroSpecialKojoKbn],K.[Birthday], ")
        sb.Append("    K.[Seibetsu],K.[SetainushiName],K.[Tsudukigara],K.[KanyuGroupName],K.[ShinkokushoSofuKbn], ")
        sb.Append("    K.[Zeirishiho30Jo],K.[Zeirishiho33Jo2],K.[ShikibetsuNumber],K.[RiyoshaID],K.[JunzuruWariai], ")
        sb.Append("    K.[JigyoKbn6],K.[JigyoName6],K.[RowVersion],K.[LastUpdateUserID],K.[LastUpdateTime] ")
        sb.Append("FROM ")
        ' The three tables are tied together by the pair JimushoID plus NaibuID, so a customer
        ' appears once for each internal ID that has both a basic-info row and a matching
        ' processing-division row.
        sb.Append("    [dbo].[M_CmmKomonsakiInfo] as K ")
        sb.Append("JOIN ")
        sb.Append("    [dbo].[M_ZaiBasicInfo] as B ")
        sb.Append("ON ")
        sb.Append("    K.[JimushoID] = B.[JimushoID] AND K.[NaibuID] = B.[NaibuID] ")
        sb.Append("JOIN ")
        sb.Append("    [dbo].[M_CmmKomonsakiShoriKbn] as S ")
        sb.Append("ON ")
        ' Only processing-division rows for the 'Zai' subsystem join, so rows for other subsystems
        ' never widen or narrow the result.
        sb.Append("    B.[JimushoID] = S.[JimushoID] AND B.[NaibuID] = S.[NaibuID] AND S.[SubSystemID] = 'Zai' ")
        sb.Append("WHERE ")
        ' Example: with office "A01", customer "100" and account system 3, the query returns every
        ' other A01 customer whose basic info has KamokuTaikeiID 3 and whose Zai use flag is 1.
        sb.Append("    K.[JimushoID] = @JimushoID AND ")
        ' The caller's own customer ID is excluded by this inequality, so the list holds only
        ' other customers.
        sb.Append("    K.[KomonsakiID] <> @KomonsakiID AND ")
        sb.Append("    B.[KamokuTaikeiID] = @KamokuTaikeiID AND ")
        sb.Append("    S.[SubSystemUseFlg] = 1 ")
        ' Rows are grouped by customer ID in ascending order, and each customer's rows then run in
        ' descending order of the remaining keys.
        sb.Append("ORDER BY ")
        sb.Append("    K.[KomonsakiID], ")
        sb.Append("    K.[FromJigyoNendo] DESC, ")
        sb.Append("    K.[ToJigyoNendo] DESC, ")
        sb.Append("    K.[NaibuID] DESC ")

        ' The three parameter names must match the @ placeholders in the WHERE clause exactly,
        ' because values are bound by name rather than concatenated into the SQL.
        Dim param As New DacBase.ParameterCollection
        param.Add("@JimushoID", jimushoID)
        param.Add("@KomonsakiID", komonsakiID)
        param.Add("@KamokuTaikeiID", kamokuTaikeiID)

        ' When no connection is given, the overload without connection arguments is used. When one
        ' is given, the query runs on that connection and the supplied transaction, which may be
        ' Nothing.
        If con Is Nothing Then
            Return CType(Me.ExecSelect(sb.ToString, _
                                  param, _
                                  New DacBase.GetDataSet(AddressOf GetCmmKomonsakiInfoData), _
                                  0), CmmKomonsakiInfoData)
        Else
            Return CType(Me.ExecSelect(con, _
                                  trans, _
                                  sb.ToString, _
                                  param, _
                                  New DacBase.GetDataSet(AddressOf GetCmmKomonsakiInfoData), _
                                  0), CmmKomonsakiInfoData)
        End If
    End Function

    ''' <summary>
    ''' Passed as the GetDataSet delegate so that ExecSelect receives a fresh typed dataset to fill
    ''' on each call.
    ''' </summary>
    Private Function GetCmmKomonsakiInfoData() As DataSet
        Dim ds As New CmmKomonsakiInfoData()
        ' Setting CaseSensitive on the dataset makes string comparisons in its tables, such as
        ' Select filters and sorting, distinguish upper and lower case.
        ds.CaseSensitive = True
        Return ds
    End Function

End Class
