' Reads and updates client master rows in M_CmmKomonsakiInfo, on top of the inherited
' CmmKomonsakiInfoDac. The two select methods build SQL that joins the master to a linking table
' or to basic-info rows, and also to M_CmmKomonsakiShoriKbn. They pass that SQL, a parameter
' collection and the private GetCmmKomonsakiInfoData factory to the inherited ExecSelect, which
' fills the typed dataset the factory returns. UpdateInfoFw2Shimebi writes the closing month and
' day through ExecUpdate. When con is Nothing, each public method uses the ExecSelect or
' ExecUpdate overload that takes no connection arguments, so trans reaches the database call only
' when con is given; otherwise it uses the overload taking con and trans, and dataVersion is
' forwarded unchanged either way.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

<ClassVersion("10.2.0")> _
Public Class CmmFw2KomonsakiInfoDac
	Inherits CmmKomonsakiInfoDac

#Region "顧問先情報マスタテーブルデータを取得する"

	''' <summary>
	''' 本支店合併の顧問先情報マスタテーブルデータを取得する
	''' </summary>
	''' <param name="jimushoID">[in]事務所ID</param>
	''' <param name="subSystemID">[in]サブシステムID</param>
	''' <param name="naibuID">[in]内部ID</param>
	''' <param name="con">[in]SQLコネクション</param>
	''' <param name="trans">[in]SQLトランザクション</param>
	''' <param name="dataVersion">[in]データバージョン</param>
	''' <returns>データセット</returns>
	''' <remarks></remarks>
	Public Function SelectInfoFw2HonshitenGappeiJoin(ByVal jimushoID As String, _
													 ByVal naibuID As Integer, _
													 ByVal subSystemID As String, _
													 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
													 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
													 Optional ByVal dataVersion As Integer = 0) As DataSet

		' These names must match the placeholders in the SQL below. @NaibuID appears twice, once
		' in the join to B and once in the WHERE clause, so one value drives both.
		Dim params As New DacBase.ParameterCollection
		params.Add("@JimushoID", jimushoID)
		params.Add("@NaibuID", naibuID)
		params.Add("@SubSystemID", subSystemID)

		'本支店合併
		If con Is Nothing Then
			' B links the given NaibuID to each merged client through
			' HonshitenGappeiKomonsakiNaibuID, and A supplies the master row of each linked
			' client. C keeps only linked clients that have a row for @SubSystemID and supplies
			' the FromJigyoNendo and ToJigyoNendo columns. For example, link rows 10→11 and 10→12
			' return the master rows for 11 and 12 in KomonsakiID order, provided both have a C
			' row for the sub system; with no link rows the result is empty.
			Return Me.ExecSelect( _
				  "SELECT A.JimushoID, A.NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, ZennenNaibuID, GroupID, HyojiName, KomonsakiNameFurigana, Kensakukey, C.FromJigyoNendo, C.ToJigyoNendo, Yago, YagoFurigana, ZipCode, Address1, Address2, AddressFurigana1, AddressFurigana2, Tel1, Tel2, Fax, DaihyoshaName, DaihyoshaNameFurigana, DaihyoshaZipCode, DaihyoshaAddress1, DaihyoshaAddress2, DaihyoshaAddressFurigana1, DaihyoshaAddressFurigana2, DaihyoshaTel, DaihyoshaKeitaiTel, JigyoShumoku, HomePageAddress, MailAddress, KanyoZeirishi, KanyoZeirishiTel, TantoshaID1, TantoshaName1, TantoshaID2, TantoshaName2, TantoshaID3, TantoshaName3, KanyoStartDate, KanyoEndDate, SetsuritsuDate, Kisu, FromKazeiKikan, ToKazeiKikan, ShimebiMonth, ShimebiDay, JigyoTsukisu, Shihonkin, ShihonTsumitatekin, HakkoKabusu, HakkozumiKabusu, Todofuken, ShikuchosonName, ShikuchosonCode, TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, SeiriCode, TodofukenZeiJimushoCode, TodofukenZeiJimushoName, ShikuchosonYakubaCode, ShikuchosonYakubaName, AoiroShinkokuKbn, ChushoKigyoKbn, KazeiKbn, ShohizeiShoriHoho, ShirekojoAnbunKbn, ShohizeigakuHasuShori, JigyobunruiKbn, JigyoKbn1, JigyoName1, JigyoKbn2, JigyoName2, JigyoKbn3, JigyoName3, JigyoKbn4, JigyoName4, JigyoKbn5, JigyoName5, ItemName1, ItemNaiyo1, ItemName2, ItemNaiyo2, ItemName3, ItemNaiyo3, ItemName4, ItemNaiyo4, ItemName5, ItemNaiyo5, ItemName6, ItemNaiyo6, NewYearsDayAddress1, NewYearsDayAddress2, ShinkokushoShuruiKbn, AoiroSpecialKojoKbn, Birthday, Seibetsu, SetainushiName, Tsudukigara, KanyuGroupName, ShinkokushoSofuKbn, Zeirishiho30Jo, Zeirishiho33Jo2, ShikibetsuNumber, RiyoshaID, JigyoKbn6, JigyoName6, A.RowVersion, A.LastUpdateUserID, A.LastUpdateTime" _
				& "   FROM M_CmmKomonsakiInfo A" _
				& "   INNER JOIN M_ZaiHonshitenGappeiKomonsaki B" _
				& "     ON (B.JimushoID = A.JimushoID AND B.NaibuID = @NaibuID AND B.HonshitenGappeiKomonsakiNaibuID = A.NaibuID)" _
				& "   INNER JOIN M_CmmKomonsakiShoriKbn C " _
				& "     ON (B.JimushoID = C.JimushoID AND B.HonshitenGappeiKomonsakiNaibuID = C.NaibuID AND C.SubSystemID = @SubSystemID)" _
				& " WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID" _
				& " ORDER BY KomonsakiID ASC" _
				, params, AddressOf GetCmmKomonsakiInfoData, dataVersion)
		Else
			' This is the same statement as the branch above, run on the caller's connection and
			' transaction. Edit the column list, joins and ordering in both branches, or the two
			' paths return differently shaped data.
			Return Me.ExecSelect(con, trans, _
				  "SELECT A.JimushoID, A.NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, ZennenNaibuID, GroupID, HyojiName, KomonsakiNameFurigana, Kensakukey, C.FromJigyoNendo, C.ToJigyoNendo, Yago, YagoFurigana, ZipCode, Address1, Address2, AddressFurigana1, AddressFurigana2, Tel1, Tel2, Fax, DaihyoshaName, DaihyoshaNameFurigana, DaihyoshaZipCode, DaihyoshaAddress1, DaihyoshaAddress2, DaihyoshaAddressFurigana1, DaihyoshaAddressFurigana2, DaihyoshaTel, DaihyoshaKeitaiTel, JigyoShumoku, HomePageAddress, MailAddress, KanyoZeirishi, KanyoZeirishiTel, TantoshaID1, TantoshaName1, TantoshaID2, TantoshaName2, TantoshaID3, TantoshaName3, KanyoStartDate, KanyoEndDate, SetsuritsuDate, Kisu, FromKazeiKikan, ToKazeiKikan, ShimebiMonth, ShimebiDay, JigyoTsukisu, Shihonkin, ShihonTsumitatekin, HakkoKabusu, HakkozumiKabusu, Todofuken, ShikuchosonName, ShikuchosonCode, TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, SeiriCode, TodofukenZeiJimushoCode, TodofukenZeiJimushoName, ShikuchosonYakubaCode, ShikuchosonYakubaName, AoiroShinkokuKbn, ChushoKigyoKbn, KazeiKbn, ShohizeiShoriHoho, ShirekojoAnbunKbn, ShohizeigakuHasuShori, JigyobunruiKbn, JigyoKbn1, JigyoName1, JigyoKbn2, JigyoName2, JigyoKbn3, JigyoName3, JigyoKbn4, JigyoName4, JigyoKbn5, JigyoName5, ItemName1, ItemNaiyo1, ItemName2, ItemNaiyo2, ItemName3, ItemNaiyo3, ItemName4, ItemNaiyo4, ItemName5, ItemNaiyo5, ItemName6, ItemNaiyo6, NewYearsDayAddress1, NewYearsDayAddress2, ShinkokushoShuruiKbn, AoiroSpecialKojoKbn, Birthday, Seibetsu, SetainushiName, Tsudukigara, KanyuGroupName, ShinkokushoSofuKbn, Zeirishiho30Jo, Zeirishiho33Jo2, ShikibetsuNumber, RiyoshaID, JigyoKbn6, JigyoName6, A.RowVersion, A.LastUpdateUserID, A.LastUpdateTime" _
				& "   FROM M_CmmKomonsakiInfo A" _
				& "   INNER JOIN M_ZaiHonshitenGappeiKomonsaki B" _
				& "     ON (B.JimushoID = A.JimushoID AND B.NaibuID = @NaibuID AND B.HonshitenGappeiKomonsakiNaibuID = A.NaibuID)" _
				& "   INNER JOIN M_CmmKomonsakiShoriKbn C " _
				& "     ON (B.JimushoID = C.JimushoID AND B.HonshitenGappeiKomonsakiNaibuID = C.NaibuID AND C.SubSystemID = @SubSystemID)" _
				& " WHERE B.JimushoID = @JimushoID AND B.NaibuID = @NaibuID" _
				& " ORDER BY KomonsakiID ASC" _
				, params, AddressOf GetCmmKomonsakiInfoData, dataVersion)
		End If

	End Function

	''' <summary>
	''' 顧問先選択用顧問先情報マスタの取得
	''' </summary>
	''' <param name="userContext">[in]ユーザコンテキスト</param>
	''' <param name="kamokuTaikeiID">[in]科目体系ID</param>
	''' <param name="bumonKanriShiyoKbn">[in]部門管理使用区分</param>
	''' <param name="projectKanriShiyoKbn">[in]プロジェクト管理使用区分</param>
	''' <param name="komonsakiNaibuID">[in]除外する内部IDの配列</param>
	''' <param name="con">[in]SQLコネクション</param>
	''' <param name="trans">[in]SQLトランザクション</param>
	''' <param name="dataVersion">[in]データバージョン</param>
	''' <returns>取得したデータセット</returns>
	''' <remarks></remarks>
	Public Function SelectInfoFw2KomonsakiSelectJoin(ByVal userContext As UserContextData, _
													 ByVal kamokuTaikeiID As Integer, _
													 ByVal bumonKanriShiyoKbn As Boolean, _
													 ByVal projectKanriShiyoKbn As Boolean, _
													 ByVal komonsakiNaibuID() As Integer, _
													 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
													 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
													 Optional ByVal dataVersion As Integer = 0) As DataSet

		' Declared here but created only after the SQL text is built; the parameters do not depend
		' on which FROM clause is chosen.
		Dim params As DacBase.ParameterCollection
		Dim sqlFrom As String

		' With the flag True, basic-info rows must also match @BumonKanriShiyoKbn; with it False
		' that condition is left out, so clients match whatever their department setting. The
		' project flag is compared exactly in both forms. Both forms also keep only C rows marked
		' in use ('1') whose fiscal-year range lies inside the current client's range: with a
		' range of 5 to 7, a C row of 5 to 6 matches and one of 4 to 6 does not.
		If bumonKanriShiyoKbn = True Then
			'部門管理を使用する場合は、部門管理使用区分を条件に入れてください
			sqlFrom = "   FROM M_CmmKomonsakiInfo A" _
					& "   INNER JOIN M_ZaiBasicInfo B " _
					& "     ON (B.JimushoID = A.JimushoID AND B.NaibuID = A.NaibuID AND " _
					& "         B.KamokuTaikeiID = @KamokuTaikeiID AND B.BumonKanriShiyoKbn = @BumonKanriShiyoKbn AND " _
					& "         B.ProjectKanriShiyoKbn = @ProjectKanriShiyoKbn)" _
					& "   INNER JOIN M_CmmKomonsakiShoriKbn C " _
					& "     ON (C.JimushoID = A.JimushoID AND C.NaibuID = A.NaibuID AND C.SubSystemID = @SubSystemID AND " _
					& "         @FromJigyoNendo <= C.FromJigyoNendo AND C.ToJigyoNendo <= @ToJigyoNendo AND SubSystemUseFlg = '1') "
		Else
			' Same joins as above minus the BumonKanriShiyoKbn condition. The trailing space on
			' both strings separates them from the WHERE text appended later; without it the
			' statement would not parse.
			sqlFrom = "   FROM M_CmmKomonsakiInfo A" _
					& "   INNER JOIN M_ZaiBasicInfo B " _
					& "     ON (B.JimushoID = A.JimushoID AND B.NaibuID = A.NaibuID AND " _
					& "         B.KamokuTaikeiID = @KamokuTaikeiID AND " _
					& "         B.ProjectKanriShiyoKbn = @ProjectKanriShiyoKbn)" _
					& "   INNER JOIN M_CmmKomonsakiShoriKbn C " _
					& "     ON (C.JimushoID = A.JimushoID AND C.NaibuID = A.NaibuID AND C.SubSystemID = @SubSystemID AND " _
					& "         @FromJigyoNendo <= C.FromJigyoNendo AND C.ToJigyoNendo <= @ToJigyoNendo AND SubSystemUseFlg = '1') "
		End If

		' Limits results to the current office and drops the client the user is working on, whose
		' NaibuID comes from userContext.
		Dim sqlWhere As New StringBuilder
		sqlWhere.Append("WHERE A.JimushoID = @JimushoID AND A.NaibuID <> @NaibuID")
		' A Nothing or empty array skips the NOT IN clause entirely, so an empty NOT IN() list is
		' never written.
		If komonsakiNaibuID IsNot Nothing AndAlso komonsakiNaibuID.Length > 0 Then
			sqlWhere.Append(" AND A.NaibuID NOT IN(")
			' The IDs are written into the SQL as integer text rather than as parameters, so the
			' statement text changes with the array.
			For ii As Integer = 0 To komonsakiNaibuID.Length - 1
				sqlWhere.Append(komonsakiNaibuID(ii).ToString())
				' The last element closes the list and every other element is followed by a comma:
				' {3, 8} yields " AND A.NaibuID NOT IN(3, 8)". A duplicate ID is simply written
				' twice.
				If ii = komonsakiNaibuID.Length - 1 Then
					sqlWhere.Append(")")
				Else
					sqlWhere.Append(", ")
				End If
			Next
		End If

		'パラメータの設定
		params = New DacBase.ParameterCollection
		' Every value except the three flag and ID arguments comes from userContext, so
		' userContext and userContext.Komonsaki must not be Nothing. The fiscal-year bounds are
		' the current client's own range.
		params.Add("@KamokuTaikeiID", kamokuTaikeiID)
		params.Add("@BumonKanriShiyoKbn", bumonKanriShiyoKbn)
		params.Add("@ProjectKanriShiyoKbn", projectKanriShiyoKbn)
		params.Add("@JimushoID", userContext.JimushoID)
		params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
		params.Add("@SubSystemID", userContext.SubSystemID)
		params.Add("@FromJigyoNendo", userContext.Komonsaki.FromJigyoNendo)
		params.Add("@ToJigyoNendo", userContext.Komonsaki.ToJigyoNendo)
		params.Add("@ShimebiDay", userContext.Komonsaki.ShimebiDay)

		If con Is Nothing Then
			' The statement is the shared column list, then the chosen FROM clause, then the WHERE
			' text, sorted by KomonsakiID. Its column list is identical to the merged-branch
			' query, so both fill the same typed dataset.
			Return Me.ExecSelect( _
				  "SELECT A.JimushoID, A.NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, ZennenNaibuID, GroupID, HyojiName, KomonsakiNameFurigana, Kensakukey, C.FromJigyoNendo, C.ToJigyoNendo, Yago, YagoFurigana, ZipCode, Address1, Address2, AddressFurigana1, AddressFurigana2, Tel1, Tel2, Fax, DaihyoshaName, DaihyoshaNameFurigana, DaihyoshaZipCode, DaihyoshaAddress1, DaihyoshaAddress2, DaihyoshaAddressFurigana1, DaihyoshaAddressFurigana2, DaihyoshaTel, DaihyoshaKeitaiTel, JigyoShumoku, HomePageAddress, MailAddress, KanyoZeirishi, KanyoZeirishiTel, TantoshaID1, TantoshaName1, TantoshaID2, TantoshaName2, TantoshaID3, TantoshaName3, KanyoStartDate, KanyoEndDate, SetsuritsuDate, Kisu, FromKazeiKikan, ToKazeiKikan, ShimebiMonth, ShimebiDay, JigyoTsukisu, Shihonkin, ShihonTsumitatekin, HakkoKabusu, HakkozumiKabusu, Todofuken, ShikuchosonName, ShikuchosonCode, TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, SeiriCode, TodofukenZeiJimushoCode, TodofukenZeiJimushoName, ShikuchosonYakubaCode, ShikuchosonYakubaName, AoiroShinkokuKbn, ChushoKigyoKbn, KazeiKbn, ShohizeiShoriHoho, ShirekojoAnbunKbn, ShohizeigakuHasuShori, JigyobunruiKbn, JigyoKbn1, JigyoName1, JigyoKbn2, JigyoName2, JigyoKbn3, JigyoName3, JigyoKbn4, JigyoName4, JigyoKbn5, JigyoName5, ItemName1, ItemNaiyo1, ItemName2, ItemNaiyo2, ItemName3, ItemNaiyo3, ItemName4, ItemNaiyo4, ItemName5, ItemNaiyo5, ItemName6, ItemNaiyo6, NewYearsDayAddress1, NewYearsDayAddress2, ShinkokushoShuruiKbn, AoiroSpecialKojoKbn, Birthday, Seibetsu, SetainushiName, Tsudukigara, KanyuGroupName, ShinkokushoSofuKbn, Zeirishiho30Jo, Zeirishiho33Jo2, ShikibetsuNumber, RiyoshaID, JigyoKbn6, JigyoName6, A.RowVersion, A.LastUpdateUserID, A.LastUpdateTime" _
				& sqlFrom _
				& sqlWhere.ToString() _
				& " ORDER BY KomonsakiID ASC " _
				, params, AddressOf GetCmmKomonsakiInfoData, dataVersion)
		Else
			' Variant of the query above that runs on the caller's connection and transaction;
			' keep both branches identical.
			Return Me.ExecSelect(con, trans, _
				  "SELECT A.JimushoID, A.NaibuID, KomonsakiID, KomonsakiName, HojinKojinKbn, FukushaKbn, ShuseishinkokuKbn, FukusuJigyoKbn, ParentKbn, ParentNaibuID, ZennenNaibuID, GroupID, HyojiName, KomonsakiNameFurigana, Kensakukey, C.FromJigyoNendo, C.ToJigyoNendo, Yago, YagoFurigana, ZipCode, Address1, Address2, AddressFurigana1, AddressFurigana2, Tel1, Tel2, Fax, DaihyoshaName, DaihyoshaNameFurigana, DaihyoshaZipCode, DaihyoshaAddress1, DaihyoshaAddress2, DaihyoshaAddressFurigana1, DaihyoshaAddressFurigana2, DaihyoshaTel, DaihyoshaKeitaiTel, JigyoShumoku, HomePageAddress, MailAddress, KanyoZeirishi, KanyoZeirishiTel, TantoshaID1, TantoshaName1, TantoshaID2, TantoshaName2, TantoshaID3, TantoshaName3, KanyoStartDate, KanyoEndDate, SetsuritsuDate, Kisu, FromKazeiKikan, ToKazeiKikan, ShimebiMonth, ShimebiDay, JigyoTsukisu, Shihonkin, ShihonTsumitatekin, HakkoKabusu, HakkozumiKabusu, Todofuken, ShikuchosonName, ShikuchosonCode, TeishutsusakiZeimushoCode, TeishutsusakiZeimushoName, SeiriCode, TodofukenZeiJimushoCode, TodofukenZeiJimushoName, ShikuchosonYakubaCode, ShikuchosonYakubaName, AoiroShinkokuKbn, ChushoKigyoKbn, KazeiKbn, ShohizeiShoriHoho, ShirekojoAnbunKbn, ShohizeigakuHasuShori, JigyobunruiKbn, JigyoKbn1, JigyoName1, JigyoKbn2, JigyoName2, JigyoKbn3, JigyoName3, JigyoKbn4, JigyoName4, JigyoKbn5, JigyoName5, ItemName1, ItemNaiyo1, ItemName2, ItemNaiyo2, ItemName3, ItemNaiyo3, ItemName4, ItemNaiyo4, ItemName5, ItemNaiyo5, ItemName6, ItemNaiyo6, NewYearsDayAddress1, NewYearsDayAddress2, ShinkokushoShuruiKbn, AoiroSpecialKojoKbn, Birthday, Seibetsu, SetainushiName, Tsudukigara, KanyuGroupName, ShinkokushoSofuKbn, Zeirishiho30Jo, Zeirishiho33Jo2, ShikibetsuNumber, RiyoshaID, JigyoKbn6, JigyoName6, A.RowVersion, A.LastUpdateUserID, A.LastUpdateTime" _
				& sqlFrom _
				& sqlWhere.ToString() _
				& " ORDER BY KomonsakiID ASC " _
				, params, AddressOf GetCmmKomonsakiInfoData, dataVersion)
		End If

	End Function

#End Region

#Region "内部データセット取得"

	''' <summary>
	''' CmmKomonsakiInfoDataオブジェクトを生成します
	''' </summary>
	''' <returns>CmmKomonsakiInfoDataオブジェクト</returns>
	''' <remarks></remarks>
	Private Function GetCmmKomonsakiInfoData() As DataSet

		' Handed to ExecSelect as a factory delegate, so each call gets a new, unshared
		' CmmKomonsakiInfoData. CaseSensitive True makes string comparisons inside the dataset,
		' such as Select filters, case-sensitive.
		Dim ds As New CmmKomonsakiInfoData()
		ds.CaseSensitive = True
		Return ds

	End Function

#End Region

#Region "Framework2対応版 顧問先情報マスタテーブルを更新する"

	''' <summary>
	''' 締日を更新する
	''' </summary>
	''' <param name="userContext">[in]ユーザコンテキスト</param>
	''' <param name="shimebiMonth">[in]更新後の締日（月）</param>
	''' <param name="shimebiDay">[in]更新後の締日（日）</param>
	''' <param name="con">[in]SQLコネクション</param>
	''' <param name="trans">[in]SQLトランザクション</param>
	''' <param name="dataVersion">[in]データバージョン</param>
	''' <returns>登録件数</returns>
	''' <remarks></remarks>
	Public Function UpdateInfoFw2Shimebi(ByVal userContext As UserContextData, _
										 ByVal shimebiMonth As Integer, _
										 ByVal shimebiDay As Integer, _
										 Optional ByVal con As SqlClient.SqlConnection = Nothing, _
										 Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
										 Optional ByVal dataVersion As Integer = 0) As Integer

		' Updates the single client identified by userContext's JimushoID and Komonsaki.NaibuID.
		' The WHERE clause compares only these keys, not RowVersion. Month and day are written as
		' given, with no range check here. The audit columns take the user ID from
		' userContext.User and the local time from Date.Now, read once before the statement runs.
		Dim params As New DacBase.ParameterCollection
		params.Add("@JimushoID", userContext.JimushoID)
		params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
		params.Add("@ShimebiMonth", shimebiMonth)
		params.Add("@ShimebiDay", shimebiDay)
		params.Add("@LastUpdateUserID", userContext.User.UserID)
		params.Add("@LastUpdateTime", Date.Now)

		' Without con, the ExecUpdate overload without connection arguments is used and trans is
		' not passed; with con, both con and trans go to ExecUpdate.
		If con Is Nothing Then
			Return Me.ExecUpdate("" _
								 & "UPDATE M_CmmKomonsakiInfo SET " _
								 & "ShimebiMonth=@ShimebiMonth, " _
								 & "ShimebiDay=@ShimebiDay, " _
								 & "LastUpdateUserID=@LastUpdateUserID, " _
								 & "LastUpdateTime=@LastUpdateTime " _
								 & "WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID " _
								 , params, dataVersion)
		Else
			Return Me.ExecUpdate(con, trans, "" _
								 & "UPDATE M_CmmKomonsakiInfo SET " _
								 & "ShimebiMonth=@ShimebiMonth, " _
								 & "ShimebiDay=@ShimebiDay, " _
								 & "LastUpdateUserID=@LastUpdateUserID, " _
								 & "LastUpdateTime=@LastUpdateTime " _
								 & "WHERE JimushoID=@JimushoID AND NaibuID=@NaibuID " _
								 , params, dataVersion)
		End If
	End Function

#End Region
End Class
