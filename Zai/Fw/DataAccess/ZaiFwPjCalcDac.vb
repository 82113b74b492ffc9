' Recalculates project totals through a stored procedure and runs read-only SQL checks that
' compare project balances with allocation records, returning typed datasets or a flag. Each
' public method binds the client key as @JimushoID and @NaibuID, taken either from the caller's
' UserContextData or from explicit arguments. It then picks a DacBase overload: with no connection
' the base class runs the command on its own, otherwise the command runs on the supplied
' connection and transaction. The two dataset checks hand ExecSelect a private factory that
' creates the typed dataset with case-sensitive string comparison. Apart from the constants, no
' state is kept between calls.
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Text

''' <summary>
''' プロジェクト再集計処理
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwPjCalcDac
    Inherits DacBase

    Private Const Kessantsuki As Integer = -1
    Private Const YokukiNotCalc As Integer = -1
    Private Const CalcModePj = 1

    ''' <summary>
    ''' プロジェクト再集計処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ProjectCalc(ByVal userContext As UserContextData,
                                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                Optional ByVal dataVersion As Integer = 0) As Integer
        ' Parameter names must match those declared by UP_ZaiFw2ZandakaCalc. All six month values
        ' come from the constants above, so a caller cannot narrow the range it recomputes.
        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@TokiCalcStartTsukisu", Kessantsuki)
        param.Add("@TokiCalcEndTsukisu", Kessantsuki)
        param.Add("@YokukiCalcStartTsukisu", YokukiNotCalc)
        param.Add("@YokukiCalcEndTsukisu", YokukiNotCalc)
        param.Add("@TokiBumonStartTsukisu", Kessantsuki)
        param.Add("@YokukiBumonStartTsukisu", YokukiNotCalc)
        param.Add("@HojinKojinKbn", userContext.Komonsaki.Kubun)
        param.Add("@UpdateUserID", userContext.User.UserID)
        param.Add("@ModeFlg", CalcModePj)

        ' Without a connection the base class runs the procedure itself. Otherwise the call uses
        ' the caller's connection and transaction, so the recalculation can share the caller's
        ' transaction.
        If con Is Nothing Then
            MyBase.ExecUpdate(System.Data.CommandType.StoredProcedure, "UP_ZaiFw2ZandakaCalc",
                              param, dataVersion)
        Else
            MyBase.ExecUpdate(con, trans, System.Data.CommandType.StoredProcedure, "UP_ZaiFw2ZandakaCalc",
                              param, dataVersion)

        End If

    End Function

    ''' <summary>
    ''' 配賦額差額チェック処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckHaifugakuSagaku(ByVal userContext As UserContextData,
                                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                Optional ByVal dataVersion As Integer = 0) As CZaiCheckHaifugakuSagakuData
        ' The result is empty when every KyotsuhiBumon '6' department agrees with its allocations.
        ' Otherwise it is one row holding the smallest mismatching BumonCode and OtherCount, the
        ' number of further mismatching departments. Example: mismatches in A01, B02 and C03 give
        ' BumonCode A01 and OtherCount 2.
        Dim sql As New StringBuilder
        sql.Append("select min(BumonCode) as BumonCode,count(*)-1 OtherCount ") '一個目の行(M_CmmZaiKomonsakiBumonInfo優先)は除外
        sql.Append(" from ( ")
        sql.Append("  select BumonCode ")
        sql.Append("  from ( ")
        ' Sums balance movements per department, account, KiKbn and Tsukisu for departments
        ' flagged KyotsuhiBumon '6'; max only lets BumonCode be selected beside the grouping keys.
        ' With KariKashiKbn '0' both sums are Karikata minus Kashikata, and with '1' both are
        ' Kashikata minus Karikata.
        sql.Append("   select max(t1.BumonCode) as BumonCode, ")
        sql.Append("     t0.BumonNaibuID,t0.KamokuNaibuID,t0.KiKbn,t0.Tsukisu , ")
        sql.Append("     sum(case t2.KariKashiKbn when '0' then t0.KarikataHasseiGakuKessanNashi-t0.KashikataHasseiGakuKessanNashi ")
        sql.Append("              else t0.KashikataHasseiGakuKessanNashi-t0.KarikataHasseiGakuKessanNashi end)  as HaifuNashi, ")
        sql.Append("     sum(case t2.KariKashiKbn when '1' then t0.KashikataHasseiGaku-t0.KarikataHasseiGaku ")
        sql.Append("              else t0.KarikataHasseiGaku-t0.KashikataHasseiGaku end) as Haifu ")
        sql.Append("  from M_ZaiProjectKamokuZandaka as t0 ")
        sql.Append("  inner join M_CmmZaiKomonsakiBumonInfo as t1 on ")
        sql.Append("   t1.JimushoID=t0.JimushoID and t1.NaibuID=t0.NaibuID and ")
        sql.Append("   t1.BumonNaibuID=t0.BumonNaibuID and t1.KyotsuhiBumon='6' ")
        sql.Append("  left outer join M_ZaiKanjoKamoku as t2 on ")
        sql.Append("   t2.JimushoID=t0.JimushoID and t2.NaibuID=t0.NaibuID and ")
        sql.Append("   t2.kamokunaibuID=t0.kamokunaibuID ")
        sql.Append("  where t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and t0.Tsukisu <> 0 ")
        sql.Append("  group by t0.BumonNaibuID,t0.KamokuNaibuID,t0.KiKbn,t0.Tsukisu  ")
        sql.Append(" ) as m0 ")
        ' Allocation totals are keyed the same way, with KansetsuhiNaibuID standing in for the
        ' department. The left join lets a balance with no allocation row be compared against 0.
        sql.Append(" left outer join ( ")
        sql.Append("  select KansetsuhiNaibuID,KamokuNaibuID,KiKbn,Tsukisu, ")
        sql.Append("    sum(HaifuHasseiGakuKessanNashi) as HaifuNashi, ")
        sql.Append("    sum(HaifuHasseiGaku) as Haifu ")
        sql.Append("  from M_ZaiProjectHaifuHassei ")
        sql.Append("  where JimushoID=@JimushoID and NaibuID=@NaibuID and Tsukisu <> 0 ")
        sql.Append("  group by KansetsuhiNaibuID,KamokuNaibuID,KiKbn,Tsukisu ")
        sql.Append(" ) as m1 on ")
        sql.Append("  m0.BumonNaibuID=m1.KansetsuhiNaibuID and m1.KamokuNaibuID=m0.KamokuNaibuID and ")
        sql.Append("  m0.KiKbn=m1.KiKbn and m0.Tsukisu=m1.Tsukisu ")
        ' A key counts as mismatched when either the KessanNashi sum or the full sum differs; e.g.
        ' a balance of 300 with no allocation row compares 300 against 0 and is kept. Grouping by
        ' BumonCode then leaves one row per mismatching department.
        sql.Append(" where m0.HaifuNashi<>isnull(m1.HaifuNashi,0) or m0.Haifu<>isnull(m1.Haifu,0) ")
        sql.Append(" group by BumonCode ")
        sql.Append(") tt ")
        ' The outer aggregate has no GROUP BY and so always produces one row; HAVING drops that
        ' row when nothing mismatched, giving an empty result instead of a zero count.
        sql.Append("having count(*)<>0")
        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        If con Is Nothing Then
            Return ExecSelect(sql.ToString, param, AddressOf CreateCheckHaifugakuSagakuDataSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, AddressOf CreateCheckHaifugakuSagakuDataSet, dataVersion)
        End If
    End Function
    ''' <summary>
    ''' Handed to ExecSelect through AddressOf, so each call builds a new typed dataset. Its
    ''' C_ZaiCheckHaifugakuSagaku table compares strings case-sensitively, which affects later
    ''' Select, filter and sort on BumonCode.
    ''' </summary>
    Private Function CreateCheckHaifugakuSagakuDataSet() As System.Data.DataSet
        Dim ds As New CZaiCheckHaifugakuSagakuData
        ds.C_ZaiCheckHaifugakuSagaku.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 間接費チェック処理
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CheckKansetsuhi(ByVal userContext As UserContextData,
                                Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing,
                                Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing,
                                Optional ByVal dataVersion As Integer = 0) As CZaiCheckKansetsuhiData
        ' Builds one batch that fills two table variables and several scalar variables, then
        ' returns a single union of three row kinds told apart by CheckKbn. '1' lists journal
        ' lines on flagged accounts in KyotsuhiBumon '6' departments. '0' lists department periods
        ' whose balances disagree with allocations. '2' is at most one row comparing the project
        ' total with the MiseiKoji account balance. Amount columns outside '2' are 0 so that all
        ' parts share one shape.
        Dim sql As New StringBuilder
        ' Suppresses row-count messages from the inserts and assignments, so the final union is
        ' the batch's only output.
        sql.Append("set nocount on;")
        sql.Append("declare @TsukisuTable	table ( ")
        sql.Append("	KiKbn				int,")
        sql.Append("	Tsukisu				int,")
        sql.Append("	Tsuki				int,")
        sql.Append("	DateFrom			datetime,")
        sql.Append("	DateTo				datetime,")
        sql.Append("	SortNo				int,")
        sql.Append("	YukoKbn				int,")
        sql.Append("	ShiwakeInputUmu		int,")
        sql.Append("	KessanUmu           bit ")
        sql.Append("	primary key (")
        sql.Append("		DateFrom,DateTo,KessanUmu,Tsukisu")
        sql.Append("	)")
        sql.Append(");")
        sql.Append("declare @CheckKamoku	table (")
        sql.Append("	KamokuNaibuID		int,")
        sql.Append("	KamokuCodeChar		char(4),")
        sql.Append("	Hyojiname			varchar(16)")
        sql.Append("	primary key (")
        sql.Append("		KamokuNaibuID")
        sql.Append("	)")
        sql.Append(");")
        sql.Append("declare @RangeSeizogenkaYosoKbn varchar(14),")
        sql.Append("        @MiseiKojiNaibuID		int,")
        sql.Append("        @MiseiKojiCode			char(4),")
        sql.Append("        @MiseiKojiName			varchar(16),")
        sql.Append("        @ShiwakeInputDate		datetime,")
        sql.Append("        @ShiwakeInputTsukisu	int;")
        ' select * plus one computed column fills the table by position, so UF_ZaiFwGetTsukiInfo
        ' must return the first eight columns in declared order. KessanUmu is 1 only for Tsukisu
        ' 13. The primary key makes a duplicate DateFrom, DateTo, KessanUmu, Tsukisu combination
        ' fail the insert.
        sql.Append("insert @TsukisuTable ")
        sql.Append("	select  *,case Tsukisu when 13 then 1 else 0 end ")
        sql.Append("    from    UF_ZaiFwGetTsukiInfo(@JimushoID,@NaibuID,'1');")
        ' Collects accounts whose YosoKbn starts with the YosoKbn of any listed
        ' M_ZaiYosoShikibetsu entry; the CheckKbn '1' rows search for these accounts.
        sql.Append("insert into @CheckKamoku ")
        sql.Append("	select	KamokuNaibuId,KamokuCodeChar,HyojiName ")
        sql.Append("	from	M_ZaikanjoKamoku as t0 ")
        sql.Append("	where	JimushoID=@JimushoID and Naibuid=@NaibuID and ")
        sql.Append("			exists(	select * from M_ZaiYosoShikibetsu as t1 ")
        sql.Append("					where	t1.JimushoID=@JimushoID and t1.KamokuKbn=0 and ")
        sql.Append("							t1.YosoShikibetsuID in(	'MiseiKojiShisyutsukin','KanseiKojiMishunyukin','KankeiKanseiKojiMishunyukin',")
        sql.Append("													'MiseiKojiUkeirekin','RangeKanseiKojiMishunyukin','RangeKanseiKojiMishunyukin',")
        sql.Append("													'RangeKanseiKojiMishunyukin','RangeKanseiKojiMishunyukin',")
        sql.Append("                                                    'RangeUriage','RangeSeizoGenkaMatsubi') and ")
        sql.Append("                            t0.YosoKbn like t1.YosoKbn+'%');")
        ' Stored with a trailing % so it can serve as a LIKE prefix. If no RangeSeizogenka entry
        ' exists it stays NULL, and the later LIKE then matches no account.
        sql.Append("select	@RangeSeizogenkaYosoKbn=YosoKbn + '%' ")
        sql.Append("from    M_ZaiYosoShikibetsu ")
        sql.Append("where	JimushoID=@JimushoID and KamokuKbn='0' and ")
        sql.Append("		YosoShikibetsuID='RangeSeizogenka';")
        ' The inner subquery must return at most one YosoKbn, or the batch fails. If no account
        ' matches, the three variables stay NULL and the '2' row shows a NULL code and name.
        sql.Append("select 	@MiseiKojiNaibuID=KamokuNaibuID,@MiseiKojiCode=KamokuCodeChar,@MiseiKojiName=HyojiName ")
        sql.Append("from	M_ZaiKanjoKamoku ")
        sql.Append("where	JimushoID=@JimushoID and NaibuID=@NaibuID and ")
        sql.Append("		YosoKbn=(select YosoKbn from M_ZaiYosoShikibetsu ")
        sql.Append("                 where	JimushoID=@JimushoID and KamokuKbn='0' and ")
        sql.Append("                        YosoShikibetsuID='MiseiKojiShisyutsukin');")
        ' Earliest DateFrom among KiKbn 1 rows with YukoKbn 1. Below, it decides how a project
        ' completion date that falls in no period is treated.
        sql.Append("select	@ShiwakeInputDate=min(DateFrom) ")
        sql.Append("from	@TsukisuTable ")
        sql.Append("where   KiKbn = 1 And YukoKbn = 1;")
        ' Takes the Tsukisu of the KiKbn 1 row whose Tsuki equals ShiwakeInputKaishiTsuki and
        ' subtracts one; e.g. a match at Tsukisu 4 gives 3, and no match gives 1-1=0. This value
        ' bounds the periods summed in the '2' check.
        sql.Append("select	@ShiwakeInputTsukisu=isnull(t1.Tsukisu,1) - 1 ")
        sql.Append("from	M_ZaiBasicInfo as t0 ")
        sql.Append("left outer join @TsukisuTable as t1 on ")
        sql.Append("    t1.Tsuki=t0.ShiwakeInputKaishiTsuki And t1.KiKbn=1 ")
        sql.Append("where	t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID;")

        ' For CheckKbn '1' rows, the outer distinct merges entries reached through both the Kari
        ' branch and the Kashi branch for the same department, period and account.
        sql.Append("select	distinct ")
        sql.Append("		'1' as CheckKbn,")
        sql.Append("		t10.BumonCode,t10.BumonName,")
        sql.Append("		t10.KiKbn,t10.Tsuki,")
        sql.Append("		t10.KamokuCodeChar,t10.HyojiName,")
        sql.Append("		0 as MiseikojiKishuZandaka,0 as ProjectSummryZandaka,")
        sql.Append("		t10.SortKey1,t10.SortKey2 ")
        sql.Append("from (")
        sql.Append("	select	distinct")
        sql.Append("			t2.BumonCode,t2.BumonName,")
        sql.Append("			t4.KbnNameItemName1 as KiKbn,")
        ' KessanKbn '2' forces Tsuki and SortKey2 to 13; any other voucher takes the month of the
        ' period that contains its Denpyodate.
        sql.Append("			case t0.KessanKbn when '2' then 13 else t3.Tsuki end as Tsuki,")
        sql.Append("			t1.KamokuCodeChar,t1.HyojiName,")
        sql.Append("			t3.KiKbn as Sortkey1,")
        sql.Append("			case t0.KessanKbn when '2' then 13 else t3.Tsukisu end as SortKey2")
        sql.Append("	from M_ZaiShiwakeDenpyo as t0 with(nolock) ")
        sql.Append("	inner join @CheckKamoku as t1 on ")
        sql.Append("		t1.KamokunaibuID=t0.KariKamokuNaibuID ")
        sql.Append("	inner join M_CmmZaiKomonsakiBumonInfo as t2 with(nolock) on ")
        sql.Append("		t2.JimushoID=t0.JimushoID and t2.NaibuID=@NaibuID and ")
        sql.Append("		t2.BumonNaibuID=t0.KariBumonNaibuID and t2.KyotsuhiBumon='6' ")
        ' KessanUmu=0 keeps the Tsukisu 13 row out of the date match. The left joins keep a
        ' voucher whose date lies in no period, with NULL period columns.
        sql.Append("	left outer join @TsukisuTable as t3 on ")
        sql.Append("		t0.Denpyodate Between t3.DateFrom and t3.DateTo and t3.KessanUmu=0 ")
        sql.Append("	left outer join M_ZaiKbnNameInfo as t4 with(nolock) on ")
        sql.Append("		t4.JimushoID=t0.JimushoID and t4.KbnNameID=60 and t4.KbnnameItemID=t3.KiKbn ")
        sql.Append("	where	t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and t0.DeleteKbn=0 ")
        ' Same selection as above, but matched on the Kashi account and the Kashi department.
        sql.Append("	union all ")
        sql.Append("	select	distinct ")
        sql.Append("			t2.BumonCode,t2.BumonName,")
        sql.Append("			t4.KbnNameItemName1 as KiKbn,")
        sql.Append("			case t0.KessanKbn when '2' then 13 else t3.Tsuki end as Tsuki,")
        sql.Append("			t1.KamokuCodeChar,t1.HyojiName,")
        sql.Append("			t3.KiKbn as Sortkey1,")
        sql.Append("			case t0.KessanKbn when '2' then 13 else t3.Tsukisu end as SortKey2 ")
        sql.Append("	from M_ZaiShiwakeDenpyo as t0 with(nolock) ")
        sql.Append("	inner join @CheckKamoku as t1 on ")
        sql.Append("		t1.KamokunaibuID=t0.KashiKamokuNaibuID ")
        sql.Append("	inner join M_CmmZaiKomonsakiBumonInfo as t2 with(nolock) on ")
        sql.Append("		t2.JimushoID=t0.JimushoID and t2.NaibuID=@NaibuID and ")
        sql.Append("		t2.BumonNaibuID=t0.KashiBumonNaibuID and t2.KyotsuhiBumon='6' ")
        sql.Append("	left outer join @TsukisuTable as t3 on ")
        sql.Append("		t0.Denpyodate Between t3.DateFrom and t3.DateTo and t3.KessanUmu=0 ")
        sql.Append("	left outer join M_ZaiKbnNameInfo as t4 with(nolock) on ")
        sql.Append("		t4.JimushoID=t0.JimushoID and t4.KbnNameID=60 and t4.KbnnameItemID=t3.KiKbn ")
        sql.Append("	where	t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and t0.DeleteKbn=0 ")
        sql.Append(") as t10 ")

        ' CheckKbn '0' rows repeat the balance-versus-allocation comparison of
        ' CheckHaifugakuSagaku. Here each mismatching department, KiKbn and Tsukisu is kept
        ' separately, and the account columns are blank.
        sql.Append("union all ")
        sql.Append("select	'0' as CheckKbn,")
        sql.Append("		t23.BumonCode,t23.BumonName,")
        sql.Append("		t22.KbnNameItemName1 as KiKbn,t21.Tsuki,")
        sql.Append("		'' as KamokuCodeChar,'' as HyojiName,")
        sql.Append("		0 as MiseikojiKishuZandaka,0 as ProjectSummryZandaka,")
        sql.Append("		t20.KiKbn as Sortkey1,t20.Tsukisu as SortKey2 ")
        sql.Append("from ( ")
        sql.Append("	select	t10.BumonNaibuID,t10.KiKbn,t10.Tsukisu ")
        sql.Append("	from ( ")
        sql.Append("		select	t0.BumonNaibuID,t0.KamokuNaibuID,t0.KiKbn,t0.Tsukisu,")
        sql.Append("				sum(case t2.KariKashiKbn when '0' then t0.KarikataHasseiGakuKessanNashi-t0.KashikataHasseiGakuKessanNashi ")
        sql.Append("					else t0.KashikataHasseiGakuKessanNashi-t0.KarikataHasseiGakuKessanNashi end)  as HaifuNashi,")
        sql.Append("				sum(case t2.KariKashiKbn when '1' then t0.KashikataHasseiGaku-t0.KarikataHasseiGaku ")
        sql.Append("					else t0.KarikataHasseiGaku-t0.KashikataHasseiGaku end) as Haifu ")
        sql.Append("		from M_ZaiProjectKamokuZandaka as t0 with(nolock) ")
        sql.Append("		inner join M_CmmZaiKomonsakiBumonInfo as t1 with(nolock) on ")
        sql.Append("			t1.JimushoID=t0.JimushoID and t1.NaibuID=t0.NaibuID and ")
        sql.Append("			t1.BumonNaibuID=t0.BumonNaibuID and t1.KyotsuhiBumon='6' ")
        sql.Append("		left outer join M_ZaiKanjoKamoku as t2 with(nolock) on ")
        sql.Append("			t2.JimushoID=t0.JimushoID and t2.NaibuID=t0.NaibuID and ")
        sql.Append("			t2.kamokunaibuID=t0.kamokunaibuID ")
        sql.Append("		where	t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and t0.Tsukisu <> 0 ")
        sql.Append("		group by t0.BumonNaibuID,t0.KamokuNaibuID,t0.KiKbn,t0.Tsukisu ")
        sql.Append("	) as t10 ")
        sql.Append("	left outer join ( ")
        sql.Append("		select	KansetsuhiNaibuID,KamokuNaibuID,KiKbn,Tsukisu,")
        sql.Append("				sum(HaifuHasseiGakuKessanNashi) as HaifuNashi,")
        sql.Append("				sum(HaifuHasseiGaku) as Haifu ")
        sql.Append("		from	M_ZaiProjectHaifuHassei with(nolock) ")
        sql.Append("		where	JimushoID=@JimushoID and NaibuID=@NaibuID and Tsukisu <> 0 ")
        sql.Append("		group by KansetsuhiNaibuID,KamokuNaibuID,KiKbn,Tsukisu ")
        sql.Append("	) as t11 on ")
        sql.Append("		t10.BumonNaibuID=t11.KansetsuhiNaibuID and t11.KamokuNaibuID=t10.KamokuNaibuID and ")
        sql.Append("		t10.KiKbn=t11.KiKbn and t10.Tsukisu=t11.Tsukisu ")
        sql.Append("	where t10.HaifuNashi<>isnull(t11.HaifuNashi,0) or t10.Haifu<>isnull(t11.Haifu,0) ")
        sql.Append("	group by t10.BumonNaibuID,t10.KiKbn,t10.Tsukisu ")
        sql.Append(") as t20 ")
        ' These joins only add display values; a period or department missing from them leaves
        ' NULL columns rather than dropping the row.
        sql.Append("left outer join @TsukisuTable as t21 on ")
        sql.Append("	t21.KiKbn=t20.KiKbn and t21.Tsukisu=t20.Tsukisu ")
        sql.Append("left outer join M_ZaiKbnNameInfo as t22 with(nolock) on ")
        sql.Append("	t22.JimushoID=@JimushoID and t22.KbnNameID=60 and t22.KbnnameItemID=t20.KiKbn ")
        sql.Append("left outer join M_CmmZaiKomonsakiBumonInfo as t23 with(nolock) on ")
        sql.Append("	t23.JimushoID=@JimushoID and t23.NaibuID=@NaibuID and ")
        sql.Append("	t23.BumonNaibuID=t20.BumonNaibuID and t23.KyotsuhiBumon='6' ")

        ' For CheckKbn '2', t20 is an aggregate without GROUP BY and so always yields one row.
        ' When nothing contributes, its sum is NULL, the final WHERE is unknown and no '2' row is
        ' returned.
        sql.Append("union all ")
        sql.Append("select	'2' as CheckKbn,'' as BumonCode,'' as BumonName,")
        sql.Append("        '' as KiKbn,0 as Tsuki,")
        sql.Append("        @MiseiKojiCode as KamokuCodeChar,@MiseiKojiName as HyojiName,")
        sql.Append("        isnull(t21.Zandaka, 0) as MiseikojiKishuZandaka,t20.ProjectSummryZandaka,")
        sql.Append("		0 as Sortkey1,0 as SortKey2 ")
        sql.Append("from (")
        ' Each balance is signed by KariKashiKbn ('0' gives Karikata minus Kashikata, anything
        ' else the reverse) and the allocation amount is added. Both are negated when
        ' TotalSeifuKbn is 'M'. Example: Karikata 500, Kashikata 200 and allocation 50 give 350,
        ' or -350 under 'M'.
        sql.Append("    select	sum(case t11.KariKashiKbn when '0' ")
        sql.Append("    		    			then isnull(t21.KarikataHasseiGaku, 0)  - isnull(t21.KashikataHasseiGaku, 0) ")
        sql.Append("    			    		else isnull(t21.KashikataHasseiGaku, 0) - isnull(t21.KarikataHasseiGaku, 0) end * ")
        sql.Append("    				   case t11.TotalSeifuKbn when 'M' then -1 else 1 end + ")
        sql.Append("    			isnull(t22.HaifuHasseiGaku, 0) * case t11.TotalSeifuKbn when 'M' then -1 else 1 end) as ProjectSummryZandaka ")
        sql.Append("    from (")
        sql.Append("        select	t0.JimushoID,t0.NaibuID,t0.BumonNaibuID,")
        ' A completion date in no ordinary period gives 0 if it lies before @ShiwakeInputDate and
        ' 99 otherwise; a NULL KanseiDate also gives 99. Otherwise the value is 13 when
        ' KanseiDateKessanKbn is 1, Tsukisu for KiKbn '1', Tsukisu+13 for KiKbn '0' (5 becomes
        ' 18), and 0 for anything else.
        sql.Append("                case when t1.Tsukisu is null then ")
        sql.Append("				    case when @ShiwakeInputDate>t0.KanseiDate then 0 else 99 end ")
        sql.Append("                else ")
        sql.Append("                    case when t0.KanseiDateKessanKbn=1 then 13 ")
        sql.Append("                         when t1.KiKbn='1' then t1.Tsukisu ")
        sql.Append("                         when t1.KiKbn='0' then t1.Tsukisu+13 ")
        sql.Append("                         else 0 end end as KanseiTsukisu ")
        sql.Append("		from M_ZaiProjectInfo as t0 with(nolock) ")
        sql.Append("		left outer join @TsukisuTable as t1 on ")
        sql.Append("			t1.Tsukisu<>13 and t0.KanseiDate between t1.DateFrom and t1.DateTo ")
        sql.Append("		where	t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and t0.FurikaeKbn=1 ")
        sql.Append("	) as t10 ")
        ' Pairs each selected project with every account matching the RangeSeizogenka prefix, so a
        ' project contributes one row per such account and period.
        sql.Append("	left outer join M_ZaiKanjoKamoku as t11 with(nolock) on ")
        sql.Append("		t11.JimushoID=t10.JimushoID and t11.NaibuID=t10.NaibuID and ")
        sql.Append("		t11.YosoKbn like @RangeSeizogenkaYosoKbn ")
        ' The periods counted are the KiKbn '1' months up to @ShiwakeInputTsukisu plus a synthetic
        ' Tsukisu 0 row. With @ShiwakeInputTsukisu 0, only Tsukisu 0 balances are summed.
        sql.Append("	left outer join ( ")
        sql.Append("	        select KiKbn,Tsukisu from @TsukisuTable where KiKbn='1' union all ")
        sql.Append("		    select '1' as KiKbn,0 as Tsukisu ) as t12 on ")
        sql.Append("	    t12.Tsukisu<=@ShiwakeInputTsukisu ")
        sql.Append("	left outer join M_ZaiProjectKamokuZandaka as t21 with(nolock) on ")
        sql.Append("		t21.JimushoID=t10.JimushoID and t21.NaibuID=t10.NaibuID and  ")
        sql.Append("	    t21.BumonNaibuID=t10.BumonNaibuID and t21.KamokuNaibuID=t11.KamokuNaibuID and  ")
        sql.Append("		t21.KiKbn=t12.KiKbn and t21.Tsukisu=t12.Tsukisu ")
        ' Allocation amounts are summed in advance per department, account and period, so each
        ' balance key joins at most one allocation row.
        sql.Append("	left outer join ( ")
        sql.Append("	    	select	t220.JimushoID,t220.NaibuID,t220.BumonNaibuID,t220.KamokuNaibuID,")
        sql.Append("	    	        t220.KiKbn,t220.Tsukisu,sum(t220.HaifuHasseiGaku) as HaifuHasseiGaku ")
        sql.Append("	    	from    M_ZaiProjectHaifuHassei as t220 ")
        sql.Append("			where	t220.JimushoID=@JimushoID and t220.NaibuID=@NaibuID and ")
        sql.Append("					t220.KiKbn='1' and t220.Tsukisu<=@ShiwakeInputTsukisu ")
        sql.Append("			group by t220.JimushoID,t220.NaibuID,t220.BumonNaibuID,t220.KamokuNaibuID,t220.KiKbn,t220.Tsukisu )as t22 on ")
        sql.Append("	    t22.JimushoID=t10.JimushoID and t22.NaibuID=t10.NaibuID and  ")
        sql.Append("	    t22.BumonNaibuID=t10.BumonNaibuID and t22.KamokuNaibuID=t11.KamokuNaibuID and  ")
        sql.Append("	    t22.KiKbn=t12.KiKbn and t22.Tsukisu=t12.Tsukisu ")
        ' Drops projects whose KanseiTsukisu came out as 0 above; this filter is the only use of
        ' KanseiTsukisu.
        sql.Append("    where   t10.KanseiTsukisu>0 ")
        sql.Append(") as t20 ")
        ' Compares against the Zandaka of the MiseiKoji account at @ShiwakeInputTsukisu. A missing
        ' balance counts as 0 both in the comparison and in MiseikojiKishuZandaka.
        sql.Append("left outer join dbo.UF_ZaiFwGetKamokuZandakaInfoSeiki(@JimushoID,@NaibuID,'1','1') as t21 on ")
        sql.Append("	t21.KamokuKbn='0' and t21.KamokuNaibuID=@MiseiKojiNaibuID and ")
        sql.Append("	t21.Tsukisu=@ShiwakeInputTsukisu ")
        sql.Append("where   t20.ProjectSummryZandaka<>isnull(t21.Zandaka, 0) ")

        ' Sorting the whole union puts CheckKbn '0' rows first, then '1', then '2'. Within a
        ' department, higher Sortkey1 values come first and months ascend.
        sql.Append("order by CheckKbn,BumonCode,Sortkey1 desc,Sortkey2;")
        Dim param As New ParameterCollection
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        If con Is Nothing Then
            Return ExecSelect(sql.ToString, param, AddressOf CreateCheckKansetsuhiDataSet, dataVersion)
        Else
            Return ExecSelect(con, trans, sql.ToString, param, AddressOf CreateCheckKansetsuhiDataSet, dataVersion)
        End If
    End Function
    ''' <summary>
    ''' Same factory pattern as CreateCheckHaifugakuSagakuDataSet, here for the C_ZaiCheckKansetsuhi
    ''' table.
    ''' </summary>
    Private Function CreateCheckKansetsuhiDataSet() As System.Data.DataSet
        Dim ds As New CZaiCheckKansetsuhiData
        ds.C_ZaiCheckKansetsuhi.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' プロジェクト計上科目設定に消費税相当額登録レコードがあるかを返す
    ''' </summary>
    ''' <param name="JimushoID"></param>
    ''' <param name="NaibuID"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="DataVersion"></param>
    ''' <returns></returns>
    ''' <remarks>20140414PG1参照する項目を消費税計算区分から消費税計算方法区分に修正</remarks>
    Public Function GetPjKazeiShohizeiKeisanCheck(ByVal JimushoID As String, _
                                 ByVal NaibuID As Integer, _
                                 Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                 Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                 Optional ByVal DataVersion As Integer = 0) As Boolean
        Dim sql As New StringBuilder
        ' Yields 0 in three cases: the client row referenced by ZennenNaibuID has no Zai entry
        ' with SubSystemUseFlg 1, its M_ZaiBasicInfo has ProjectKanriShiyoKbn 0, or that basic
        ' info is missing. For a missing row the =0 test is unknown, so the next WHEN catches it.
        sql.Append("SELECT	CASE WHEN t12.NaibuID IS NULL THEN 0 ")
        sql.Append("             WHEN t11.ProjectKanriShiyoKbn=0 THEN 0 ")
        sql.Append("             WHEN t11.NaibuID IS NULL THEN 0 ")
        sql.Append("             ELSE ")
        ' Yields 1 only when neither the current client nor the ZennenNaibuID client has KazeiKbn
        ' '0' together with MenzeiShohizeiCalcKbn '0', and the ZennenNaibuID basic info has
        ' DirectDebitKbn '0'. With KazeiKbn '0' and no current M_ZaiBasicInfo row, the NOT(...) is
        ' unknown and the result is 0; KazeiKbn '1' makes it true either way.
        sql.Append("                  CASE WHEN NOT (t00.KazeiKbn='0' AND t01.MenzeiShohizeiCalcKbn='0') AND ")
        sql.Append("                            NOT (t10.KazeiKbn='0' AND t11.MenzeiShohizeiCalcKbn='0') AND ")
        sql.Append("                            t11.DirectDebitKbn='0' THEN 1 ")
        sql.Append("                  ELSE 0 END	")
        sql.Append("        END AS isExecutable ")
        sql.Append("FROM	M_CmmKomonsakiinfo AS t00 ")
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo AS t01 ON ")
        sql.Append("    t01.JimushoID=t00.JimushoID AND t01.NaibuID=t00.NaibuID ")
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiinfo AS t10 ON ")
        sql.Append("    t10.JimushoID=t00.JimushoID AND t10.NaibuID=t00.ZennenNaibuID ")
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo AS t11 ON ")
        sql.Append("    t11.JimushoID = t10.JimushoID AND t11.NaibuID = t10.NaibuID ")
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiShoriKbn AS t12 ON ")
        sql.Append("    t12.JimushoID=t00.JimushoID AND t12.NaibuID=t00.ZennenNaibuID AND ")
        sql.Append("    t12.SubSystemID='Zai' AND t12.SubSystemUseFlg=1 ")
        sql.Append("WHERE	t00.JimushoID=@JimushoID AND t00.NaibuID=@NaibuID;")

        Dim param As New Framework.DataAccess.DacBase.ParameterCollection
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

        Dim Ret As Boolean

        ' NBool converts the 0 or 1 from isExecutable into the Boolean result.
        If con Is Nothing Then
            Ret = NBool(MyBase.ExecScalar(sql.ToString, param, DataVersion))
        Else
            Ret = NBool(MyBase.ExecScalar(con, trans, sql.ToString, param, DataVersion))
        End If
        Return Ret
    End Function
End Class
