' Deletes, counts and reads sub-account rows of M_ZaiHojoKamoku for Fw2, on top of the inherited
' sub-account data access class. Each method builds parameterized SQL and runs it through the
' inherited ExecDelete, ExecScalar or ExecSelect, using the caller's connection and transaction
' when con is given. The two selects pass a private factory by AddressOf that supplies the typed,
' case-sensitive DataSet for the rows. One select produces the sub-account listing with its tax,
' rate and billing labels, and the other looks up a name by sub-account code.
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library


''' <summary>
''' [財務会計]補助科目データアクセスクラス(Fw2)
''' </summary>
Public Class ZaiFw2HojoKamokuDac
  Inherits Zai.Fw.DataAccess.ZaiHojoKamokuDac

  ''' <summary>
  ''' Deletes the sub-accounts of every account row in kanjoKamoku.M_ZaiKanjoKamoku, one DELETE per
  ''' row, and returns the summed counts. For example, two accounts with 3 and 0 sub-accounts return
  ''' 3, and an empty table issues no statement and returns 0.
  ''' </summary>
  Public Function DeleteInfoFw2KamokuNaibuID(ByVal jimushoID As String _
                                             , ByVal naibuID As Integer _
                                             , ByVal kanjoKamoku As ZaiKanjoKamokuData _
                                             , Optional ByVal con As SqlConnection = Nothing _
                                             , Optional ByVal trans As SqlTransaction = Nothing _
                                             , Optional ByVal DataVersion As Integer = 0) As Integer

    Dim exeStr As String
    ' パラメータ追加

    Dim parameterCollection As New DacBase.ParameterCollection
    ' The three parameters are created once without values and reused, and each loop pass
    ' overwrites their values before executing.
    parameterCollection.Add("@JimushoID")
    parameterCollection.Add("@NaibuID")
    parameterCollection.Add("@KamokuNaibuID")

    Dim retValue As Integer = 0
    Dim kamokuNaibuID As Integer

    ' The office and internal ID passed in are applied on every pass, whatever IDs the account
    ' rows carry; only KamokuNaibuID is taken from the row.
    For countID As Integer = 0 To kanjoKamoku.M_ZaiKanjoKamoku.Count - 1
      kamokuNaibuID = kanjoKamoku.M_ZaiKanjoKamoku(countID).KamokuNaibuID
      parameterCollection.Items("@JimushoID").Value = jimushoID
      parameterCollection.Items("@NaibuID").Value = naibuID
      parameterCollection.Items("@KamokuNaibuID").Value = kamokuNaibuID

      '接続がないもしくはトランザクションがない場合
      If con Is Nothing Then

        'SQL文
        exeStr = "DELETE FROM M_ZaiHojoKamoku " & _
                 "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KamokuNaibuID = @KamokuNaibuID"

        ' Both branches run the same SQL and differ only in which ExecDelete overload they call;
        ' neither passes a data version.
        retValue = retValue + ExecDelete(exeStr, parameterCollection)

      Else

        'SQL文
        exeStr = "DELETE FROM M_ZaiHojoKamoku " & _
                 "WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KamokuNaibuID = @KamokuNaibuID"

        retValue = retValue + ExecDelete(con, trans, exeStr, parameterCollection)

      End If

    Next

    Return retValue

  End Function

#Region "取得クエリー"

  ''' <summary>
  ''' 解除された補助科目に紐付く収支計算、家事関連費明細の件数を取得する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <returns>件数</returns>
  Public Function SelectInfoFw2HojoKamoku(ByVal jimushoID As String _
                                      , ByVal naibuID As Integer _
                                      , ByVal kamokuNaibuID As Integer _
                                      , Optional ByVal con As SqlConnection = Nothing _
                                      , Optional ByVal trans As SqlTransaction = Nothing _
                                      , Optional ByVal dataVersion As Integer = 0) As Integer

    Dim exeStr As String
    ' パラメータ追加
    Dim parameterCollection As New DacBase.ParameterCollection


    'SQL文取得
    Dim sql As StringBuilder = New StringBuilder()
    ' Counts the sub-account rows of one account. The inner join to M_ZaiKanjoKamoku keeps them
    ' only when that account has HojoShiyoKbn = 1, so an account without sub-account use, or with
    ' no sub-accounts, yields 0.
    sql.Append("SELECT COUNT(*) ")
    sql.Append("FROM M_ZaiHojoKamoku Hojo ")
    sql.Append("INNER JOIN M_ZaiKanjoKamoku Kanjo ON ")
    sql.Append("Hojo.JimushoID = Kanjo.JimushoID ")
    sql.Append("AND ")
    sql.Append("Hojo.NaibuID = Kanjo.NaibuID ")
    sql.Append("AND ")
    sql.Append("Hojo.KamokuNaibuID = Kanjo.KamokuNaibuID ")
    sql.Append("WHERE Hojo.JimushoID = @JimushoID ")
    sql.Append("AND ")
    sql.Append("Hojo.NaibuID = @NaibuID ")
    sql.Append("AND ")
    sql.Append("Hojo.KamokuNaibuID = @KamokuNaibuID ")
    sql.Append("AND ")
    sql.Append("Kanjo.HojoShiyoKbn = 1 ")

    ' パラメータセット
    parameterCollection.Add("@JimushoID", jimushoID)
    parameterCollection.Add("@NaibuID", naibuID)
    parameterCollection.Add("@KamokuNaibuID", kamokuNaibuID)

    '接続がないもしくはトランザクションがない場合
    If con Is Nothing Then

      'SQL文
      exeStr = sql.ToString

      'パラメータSET
      '1件フェッチ
      Return CInt(ExecScalar(exeStr, parameterCollection, dataVersion))

    Else

      'SQL文
      exeStr = sql.ToString

      'パラメータSET
      '1件フェッチ
      Return CInt(ExecScalar(con, trans, exeStr, parameterCollection, dataVersion))

    End If

  End Function

#End Region

#Region "抽出結果データ取得クエリー"
  ''' <summary>
  ''' [財務会計]補助科目出力テーブル結合(Fw2)
  ''' 補助科目、内訳出力を行う。
  ''' </summary>
  ''' <param name="userContext">ユーザコンテキスト</param>
  ''' <param name="kamokuCodeFrom">勘定科目コード（From）。コード検索がされていない場合、Blank</param>
  ''' <param name="kamokuCodeTo">勘定科目コード（To）。コード検索がされていない場合、「zzz」</param>
  ''' <returns>データセット</returns>
  Public Function SelectInfoFw2HojoKamokuOutputJoin(ByVal userContext As UserContextData, ByVal kamokuCodeFrom As String _
                                                    , ByVal kamokuCodeTo As String _
                                                    , Optional ByVal con As SqlConnection = Nothing _
                                                    , Optional ByVal trans As SqlTransaction = Nothing _
                                                    , Optional ByVal DataVersion As Integer = 0) As DataSet
    ' Returns one row per sub-account with codes, names, display name, reading and five tax and
    ' billing labels worked out in the SELECT list. Every join but the sub-account one is outer,
    ' so a missing label row leaves that column NULL instead of dropping the sub-account.
    Dim exeStr As String

    Dim sql As New StringBuilder()
    sql.Append("SELECT ")
    sql.Append("M_ZaiKanjoKamoku.KamokuCode As KamokuCode, ")
    sql.Append("M_ZaiHojoKamoku.HojoCode As HojoCode, ")
    sql.Append("M_ZaiKanjoKamoku.KamokuName As KamokuName, ")
    sql.Append("M_ZaiHojoKamoku.HojoName As HojoName, ")
    ' Strips both half-width and full-width spaces, so a display name "AB C" comes back as "ABC".
    sql.Append("REPLACE(REPLACE(M_ZaiHojoKamoku.HyojiName,' ',''),'　','') As HyojiName, ")
    sql.Append("M_ZaiHojoKamoku.Furigana As Furigana, ")
    ' The tax-class label appears only when the account's own KazeiKbn is 99 and the client is not
    ' KazeiKbn '0' with MenzeiShohizeiCalcKbn 0; it then shows the sub-account's KazeiKbn. An
    ' account KazeiKbn 99 under client KazeiKbn '1' shows the sub-account value, while account
    ' KazeiKbn 10 gives NULL. The inner CASE has no ELSE, so it also yields NULL when its test
    ' fails.
    sql.Append("CASE WHEN M_ZaiKanjoKamoku.KazeiKbn <> 99 OR (M_CmmKomonsakiInfo.KazeiKbn = '0' AND M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 0) THEN NULL ELSE ")
    sql.Append("  CASE WHEN M_CmmKomonsakiInfo.KazeiKbn <> '0' OR M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 1 THEN M_ZaiHojoKamoku.KazeiKbn END END AS KazeiKbnName, ")
    sql.Append("CASE WHEN M_ZaiKanjoKamoku.KazeiKbn <> 99 OR (M_CmmKomonsakiInfo.KazeiKbn = '0' AND M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 0) THEN NULL ELSE ")
    sql.Append("  CASE WHEN M_CmmKomonsakiInfo.KazeiKbn <> '0' OR M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 1 THEN ")
    sql.Append("CASE M_ZaiKazeiKbn.KazeiYukoKbn ")
    sql.Append(" WHEN 0 THEN null ")
    ' Inside the same gate, the rate label follows the sub-account tax class's KazeiYukoKbn. A
    ' value of 0 gives NULL, and 1 gives the fixed label from the second format argument when
    ' ZeirituKbn is '*' or the M_ZaiZeiritsu rate name otherwise. Any other value, or no matching
    ' M_ZaiKazeiKbn row, gives NULL.
    sql.Append(String.Format(" WHEN 1 THEN CASE WHEN M_ZaiHojoKamoku.ZeirituKbn = '{0}' THEN '{1}' ELSE M_ZaiZeiritsu.ZeiritsuName END ", "*", "自動設定"))
    sql.Append("END END END As ZeirituKbnName, ")

    sql.Append("  CASE WHEN M_ZaiKanjoKamoku.KazeiKbn <> 99 OR (M_CmmKomonsakiInfo.KazeiKbn = '0' AND M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 0) THEN NULL ELSE ")
    sql.Append("  CASE WHEN M_CmmKomonsakiInfo.KazeiKbn <> '0' OR M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 1 THEN ")
    sql.Append("CASE M_ZaiKazeiKbn.KazeiYukoKbn ")
    sql.Append(" WHEN 0 THEN null ")
    ' The rate-change and input-class labels follow the same gate and KazeiYukoKbn rule, reading
    ' their text from the two M_ZaiKbnNameInfo aliases.
    sql.Append(" WHEN 1 THEN M_ZaiKbnNameInfo1.KbnNameItemName2 ")
    sql.Append("END END END As ZeiritsuHenkoKbnName, ")

    sql.Append("  CASE WHEN M_ZaiKanjoKamoku.KazeiKbn <> 99 OR (M_CmmKomonsakiInfo.KazeiKbn = '0' AND M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 0) THEN NULL ELSE ")
    sql.Append("  CASE WHEN M_CmmKomonsakiInfo.KazeiKbn <> '0' OR M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 1 THEN ")
    sql.Append("CASE M_ZaiKazeiKbn.KazeiYukoKbn ")
    sql.Append(" WHEN 0 THEN null ")
    sql.Append(" WHEN 1 THEN M_ZaiKbnNameInfo2.KbnNameItemName1 ")
    sql.Append("END END END As InputKbnName, ")

    ' The billing label is tested in order. It is NULL for a client with KazeiKbn '0' and
    ' MenzeiShohizeiCalcKbn 0, NULL for a 99-class account whose M00 SeikyuYukoKbn is 0 or missing
    ' and whose YosoKbn starts with a listed prefix, and NULL when M00 SeikyuYukoKbn is 0.
    ' Otherwise it is the M06 name, or the M07 name if M06 found none. A NULL M00 SeikyuYukoKbn
    ' does not satisfy the third test and reaches the ELSE.
    sql.Append("  CASE WHEN M_CmmKomonsakiInfo.KazeiKbn = '0' AND M_ZaiBasicInfo.MenzeiShohizeiCalcKbn = 0 THEN NULL ")
    sql.Append("       WHEN M_ZaiKanjoKamoku.KazeiKbn = 99 AND ISNULL(M_ZaiKazeiKbn.SeikyuYukoKbn,0) = 0 AND (LEFT(M_ZaiKanjoKamoku.YosoKbn,7) IN('3111111','3111131') OR LEFT(M_ZaiKanjoKamoku.YosoKbn,6)='311114' OR LEFT(M_ZaiKanjoKamoku.YosoKbn,5)='31121' OR LEFT(M_ZaiKanjoKamoku.YosoKbn,4)='3121' OR LEFT(M_ZaiKanjoKamoku.YosoKbn,2)='33') THEN NULL ")
    sql.Append("       WHEN M00.SeikyuYukoKbn = 0 THEN NULL ")
    sql.Append("       ELSE COALESCE(M06.MasterHyojiName, M07.MasterHyojiName) END AS SeikyuKbnName ")
    sql.Append("FROM ")
    sql.Append("M_ZaiKanjoKamoku ")
    ''摘要区分名(消費税課税区分)
    sql.Append("LEFT OUTER JOIN M_ZaiKazeiKbn AS M00 ON ")
    ' M00 matches the tax class on the account's KazeiKbn and feeds only the billing label. The
    ' later M_ZaiKazeiKbn join matches on the sub-account's KazeiKbn and drives the other tax
    ' labels.
    sql.Append(" M00.JimushoID = M_ZaiKanjoKamoku.JimushoID  AND ") ''勘定科目マスタ.事務所ID = 消費税情報.事務所ID
    sql.Append(" M00.NaibuID = M_ZaiKanjoKamoku.NaibuID AND ") ''勘定科目マスタ.内部ID = 消費税情報.内部ID
    sql.Append(" M00.KazeiKbn  = M_ZaiKanjoKamoku.KazeiKbn ") ''勘定科目マスタ.課税区分 = 消費税情報.課税区分
    ''補助科目Dataが必要
    sql.Append("INNER JOIN M_ZaiHojoKamoku ON ")
    ' This is the only inner join, so an account without sub-account rows produces no output.
    sql.Append(" M_ZaiKanjoKamoku.JimushoID = M_ZaiHojoKamoku.JimushoID AND ") ''勘定科目マスタ.事務所ID = 補助科目マスタ.事務所ID
    sql.Append(" M_ZaiKanjoKamoku.NaibuID = M_ZaiHojoKamoku.NaibuID AND ") ''勘定科目マスタ.内部ID = 補助科目マスタ.内部ID
    sql.Append(" M_ZaiKanjoKamoku.KamokuNaibuID = M_ZaiHojoKamoku.KamokuNaibuID ") ''勘定科目マスタ.勘定科目内部ID = 補助科目マスタ.勘定科目内部ID
    ''消費税情報(課税区分)
    sql.Append("LEFT OUTER JOIN M_ZaiKazeiKbn ON ")
    sql.Append(" M_ZaiHojoKamoku.JimushoID = M_ZaiKazeiKbn.JimushoID AND ") ''補助科目マスタ.事務所ID = 消費税情報.事務所ID
    sql.Append(" M_ZaiHojoKamoku.NaibuID = M_ZaiKazeiKbn.NaibuID AND ") ''補助科目マスタ.内部ID = 消費税情報.内部ID
    sql.Append(" M_ZaiHojoKamoku.KazeiKbn = M_ZaiKazeiKbn.KazeiKbn ") ''補助科目マスタ.課税区分
    ''消費税情報(税率)
    sql.Append("LEFT OUTER JOIN M_ZaiZeiritsu ON ") ''消費税情報(税率)
    ' The rate row must have a validity period containing @ToJigyoNendo. If no period contains
    ' that date, the rate name stays NULL.
    sql.Append(" M_ZaiZeiritsu.JimushoID = M_ZaiKanjoKamoku.JimushoID AND ") '  » 消費税情報（税率）.事務所ID = 勘定科目マスタ.事務所ID 
    sql.Append(" M_ZaiZeiritsu.ZeiritsuKbn = M_ZaiHojoKamoku.ZeirituKbn AND ") '  » 消費税情報（税率）.消費税率区分　(補助科目マスタ.消費税率区分)
    sql.Append(" M_ZaiZeiritsu.ZeiritsuTekiyoKikanFrom <= @ToJigyoNendo AND ") '  » 消費税情報（税率）.適用期間（から） ＜＝　変わった時
    sql.Append(" M_ZaiZeiritsu.ZeiritsuTekiyoKikanTo >= @ToJigyoNendo ") '  » 消費税情報（税率）.適用期間（まで） ≧　変わった時
    ''区分名称マスタ(消費税税率変更区分)
    sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo As M_ZaiKbnNameInfo1 ON ") ''区分名称マスタ
    sql.Append(" M_ZaiHojoKamoku.JimushoID = M_ZaiKbnNameInfo1.JimushoID AND ") ''補助科目マスタ.事務所ID = 区分名称情報.事務所ID
    sql.Append(" M_ZaiKbnNameInfo1.KbnNameID = '2' AND ") ''区分名称ID=’消費税率変更区分’
    sql.Append(" M_ZaiKbnNameInfo1.KbnNameItemID = M_ZaiHojoKamoku.ZeiritsuHenkoKbn ") ''区分名称項目ID = 補助科目マスタ.消費税率変更区分

    ''区分名称マスタ（補助科目）
    sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo As M_ZaiKbnNameInfo2 ON ") ''区分名称マスタ
    sql.Append(" M_ZaiHojoKamoku.JimushoID = M_ZaiKbnNameInfo2.JimushoID AND ") ''補助科目マスタ.事務所ID = 区分名称情報.事務所ID
    sql.Append(" M_ZaiKbnNameInfo2.KbnNameID = '1' AND ") ''区分名称ID=’補助科目’
    sql.Append(" M_ZaiKbnNameInfo2.KbnNameItemID = M_ZaiHojoKamoku.InputKbn ") ''区分名称項目ID = 補助科目マスタ.入力区分

    sql.Append("LEFT OUTER JOIN M_ZaiSeikyuKbnInfo As M06 ON ")
    ' M06 takes the billing class row valid at @ToJigyoNendo and M07 the one valid at
    ' @FromJigyoNendo. Each accepts a FromDate to ToDate range that contains the date, or a
    ' UseOutSide value on or before it.
    sql.Append(" M_ZaiHojoKamoku.JimushoID = M06.JimushoID AND ")
    sql.Append(" M06.SeikyuKbn = M_ZaiHojoKamoku.SeikyuKbn AND ")
    sql.Append(" (@ToJigyoNendo BETWEEN M06.FromDate AND M06.ToDate OR M06.UseOutSide <= @ToJigyoNendo) ")
    sql.Append("LEFT OUTER JOIN M_ZaiSeikyuKbnInfo As M07 ON ")
    sql.Append(" M_ZaiHojoKamoku.JimushoID = M07.JimushoID AND ")
    sql.Append(" M07.SeikyuKbn = M_ZaiHojoKamoku.SeikyuKbn AND ")
    sql.Append(" (@FromJigyoNendo BETWEEN M07.FromDate AND M07.ToDate OR M07.UseOutSide <= @FromJigyoNendo) ")

    ' [税区分]の条件に会わせてJOIN
    sql.Append("LEFT OUTER JOIN M_CmmKomonsakiInfo ON ")
    ' Client and basic info are joined by office and internal ID only to feed the tax gate in the
    ' CASE expressions.
    sql.Append("   M_ZaiHojoKamoku.JimushoID = M_CmmKomonsakiInfo.JimushoID AND ")
    sql.Append("   M_ZaiHojoKamoku.NaibuID = M_CmmKomonsakiInfo.NaibuID ")
    sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo ON ")
    sql.Append("   M_ZaiHojoKamoku.JimushoID = M_ZaiBasicInfo.JimushoID AND ")
    sql.Append("   M_ZaiHojoKamoku.NaibuID = M_ZaiBasicInfo.NaibuID ")

    ''SQLのWHERE句
    sql.Append("WHERE ")

    ' Lists only in-use accounts with sub-accounts enabled. A sub-account with HojoNaibuID 0
    ' appears only when the account's SpaceHojoShiyoKbn is 1, while every non-zero HojoNaibuID
    ' passes.
    sql.Append("M_ZaiHojoKamoku.JimushoID = @JimushoID AND ") ''補助科目マスタ.事務所ID = @事務所ID
    sql.Append("M_ZaiHojoKamoku.NaibuID = @NaibuID AND ") ''補助科目マスタ.内部ID = @内部ID
    sql.Append("M_ZaiKanjoKamoku.ShiyoKbn = '1' AND ") ''勘定科目マスタ.使用区分＝’1’(使用)
    sql.Append("M_ZaiKanjoKamoku.HojoShiyoKbn = 1 AND") '2010/3/15 印字対象科目に条件追加 課題No.844
    sql.Append("((M_ZaiKanjoKamoku.SpaceHojoShiyoKbn = 1 AND M_ZaiHojoKamoku.HojoNaibuID = 0) OR ")
    sql.Append("(M_ZaiHojoKamoku.HojoNaibuID <> 0))")

    'コード検索あれば追加
    If Not (kamokuCodeFrom.Equals(String.Empty)) Then
      ' The range is added only when kamokuCodeFrom is non-empty and compares KamokuCodeChar as
      ' text. With From "100" and To "zzz", "100" and "2A" match but "099" does not.
      sql.Append("AND M_ZaiKanjoKamoku.KamokuCodeChar BETWEEN @KamokuCodeFrom AND @KamokuCodeTo ")
    End If

    'SQLのOrder by句
    sql.Append("ORDER BY ")
    sql.Append("M_ZaiKanjoKamoku.KamokuCodeChar ASC, ")
    sql.Append("M_ZaiHojoKamoku.HojoCode ASC ")

    Dim parameterCollection As New DacBase.ParameterCollection
    ' パラメータセット
    parameterCollection.Add("@JimushoID", userContext.JimushoID)
    parameterCollection.Add("@NaibuID", userContext.Komonsaki.NaibuID)
    parameterCollection.Add("@FromJigyoNendo", userContext.Komonsaki.FromJigyoNendo)
    ' @ToJigyoNendo is the date that ZaiFwCommonLogic.GetZeiritsuValidDate returns for
    ' KiKbn.KEIJO, and it drives both the rate period and M06. @FromJigyoNendo drives M07.
    parameterCollection.Add("@ToJigyoNendo", ZaiFwCommonLogic.GetZeiritsuValidDate(userContext, ZaiFwConst.KiKbn.KEIJO))

    ' Both code parameters are always added, even when the range clause is left out.
    parameterCollection.Add("@KamokuCodeFrom", kamokuCodeFrom)
    parameterCollection.Add("@KamokuCodeTo", kamokuCodeTo)

    '接続がないもしくはトランザクションがない場合
    If con Is Nothing Then

      'SQL文
      exeStr = sql.ToString

      'パラメータSET
      'SELECT実行
      Return ExecSelect(exeStr, parameterCollection, AddressOf GetCHojoKamokuOutputData, DataVersion)

    Else

      'SQL文
      exeStr = sql.ToString

      'パラメータSET
      'SELECT実行
      Return ExecSelect(con, trans, exeStr, parameterCollection, AddressOf GetCHojoKamokuOutputData, DataVersion)

    End If

  End Function


  ''' <summary>
  ''' 補助科目出力結果テーブル作成用データセットを返す
  ''' </summary>
  ''' <returns>データセット</returns>
  Private Function GetCHojoKamokuOutputData() As DataSet

    ' Supplies the empty typed CZaiHojoKamokuOutputData that ExecSelect uses as the result
    ' container for the listing, with case-sensitive comparisons inside it.
    Dim dt As New Zai.Fw2.Data.CZaiHojoKamokuOutputData
    dt.CaseSensitive = True

    Return dt

  End Function

#End Region

  ''' <summary>
  ''' Returns the sub-account rows of one account whose HojoCode exactly equals hojoCode, with
  ''' office and internal ID taken from the user context. Both branches run the same SQL.
  ''' </summary>
  Public Function SelectInfoFW2HojoKamokuName(ByVal userContext As Ixvorio.Framework.Data.UserContextData _
                                      , ByVal kamokuNaibuID As Integer _
                                      , ByVal hojoCode As String _
                                      , Optional ByVal con As SqlConnection = Nothing _
                                      , Optional ByVal trans As SqlTransaction = Nothing _
                                      , Optional ByVal dataVersion As Integer = 0) As DataSet

    Dim exeStr As String

    ' パラメータ追加
    Dim parameterCollection As New DacBase.ParameterCollection
    parameterCollection.Add("@JimushoID", userContext.JimushoID)
    parameterCollection.Add("@NaibuID", userContext.Komonsaki.NaibuID)
    parameterCollection.Add("@KamokuNaibuID", kamokuNaibuID)
    ' The query pairs HojoCode = @HojoCode with equal DATALENGTH because SQL Server's = ignores
    ' trailing spaces. A search for 'A' passes = against a stored 'A ' but differs in length, so
    ' that row is not returned.
    parameterCollection.Add("@HojoCode", hojoCode)

    '接続がないもしくはトランザクションがない場合
    If con Is Nothing Then

      'SQL文
      exeStr = "SELECT JimushoID, NaibuID, KamokuNaibuID, HojoNaibuID, HyojiName FROM M_ZaiHojoKamoku WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND KamokuNaibuID = @KamokuNaibuID AND HojoCode = @HojoCode AND DATALENGTH(HojoCode) = DATALENGTH(@HojoCode) "

      'パラメータSET
      'データセット取得
      Return ExecSelect(exeStr, parameterCollection, AddressOf GetHojoKamokuData, dataVersion)

    Else

      'SQL文
      exeStr = "SELECT JimushoID, NaibuID, KamokuNaibuID, HojoNaibuID, HyojiName FROM M_ZaiHojoKamoku WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND KamokuNaibuID = @KamokuNaibuID AND HojoCode = @HojoCode AND DATALENGTH(HojoCode) = DATALENGTH(@HojoCode) "

      'パラメータSET
      'データセット取得
      Return ExecSelect(con, trans, exeStr, parameterCollection, AddressOf GetHojoKamokuData, dataVersion)

    End If

  End Function

  ''' <summary>
  ''' Supplies the empty typed ZaiHojoKamokuData for the name lookup, with case-sensitive
  ''' comparisons inside the DataSet.
  ''' </summary>
  Private Function GetHojoKamokuData() As DataSet

    Dim tmpData As New ZaiHojoKamokuData
    tmpData.CaseSensitive = True

    Return tmpData
  End Function


End Class
