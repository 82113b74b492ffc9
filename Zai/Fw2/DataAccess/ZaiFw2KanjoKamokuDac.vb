' Reads and deletes rows of the account master M_ZaiKanjoKamoku, and reads account and sub-account
' balances per department from M_ZaiBumonKamokuZandaka and M_ZaiBumonHojoKamokuZandaka. Each
' public method builds its SQL text and a DacBase.ParameterCollection. It then hands both to the
' inherited ExecSelect or ExecDelete, together with a delegate to one of the private factories
' that create a new, case-sensitive typed DataSet for the result. The balance queries take the
' office and client from UserContextData and the department and KiKbn from the caller. The master
' queries and DeleteInfo take their keys as plain arguments. No fields are kept between calls, so
' the methods can run in any order, and only the optional connection and transaction tie one call
' to another.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports System.Text

''' <summary>
''' Fw2 data access for the account master M_ZaiKanjoKamoku and its department balance tables,
''' built on Fw.DataAccess.ZaiKanjoKamokuDac, whose ExecSelect and ExecDelete overloads run
''' every statement here. Every public method takes an optional connection and transaction. When
''' con is Nothing the overload without them is called; otherwise con and trans are passed
''' through together.
''' </summary>
<ClassVersion("1.9.0")>
Public Class ZaiFw2KanjoKamokuDac
    Inherits Fw.DataAccess.ZaiKanjoKamokuDac

    ''' <summary>
    ''' 管理項目機能_勘定科目情報取得
    ''' 
    ''' [引数]　jimushoID:事務所ID、
    '''       　komonsakiNaibuID:顧問先内部ID、
    '''        　kamokuShiyoKbn:科目使用区分、
    '''        　bumonShiyoKubun:部門使用区分、
    '''        　con:SqlConnection中間に入れながら何度も使いたい場合必要、
    '''        　trans:SqlTransaction中間に入れながら何度も使いたい場合必要
    ''' 　[戻り値] Viewのデータ(All)
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="komonsakiNaibuID"></param>
    ''' <param name="kamokuShiyoKbn"></param>
    ''' <param name="bumonShiyoKubun"></param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    Public Overloads Function SelectInfo(jimushoID As String, komonsakiNaibuID As Integer, kamokuShiyoKbn As String, bumonShiyoKubun As Boolean,
                                Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As ZaiKanjoKamokuData
        ' Each Add below pairs an @ name with a value. The four names must match the placeholders
        ' in both SQL texts, or the server rejects the statement because a scalar variable is not
        ' declared.
        Dim exParams As New DacBase.ParameterCollection

        ' jimushoID is bound exactly as given. No trimming or case folding is done, so whether it
        ' matches JimushoID depends only on the column's collation.
        exParams.Add("@jimushoID", jimushoID)
        ' The parameter is named @komonsakiNaibuID, but the SQL compares it against the NaibuID
        ' column, the client key that every query in this class filters on.
        exParams.Add("@komonsakiNaibuID", komonsakiNaibuID)
        ' kamokuShiyoKbn is passed as a String here, whereas SelectInfoFw2ShiyoKbn binds the same
        ' ShiyoKbn column from an Integer argument.
        exParams.Add("@kamokuShiyoKbn", kamokuShiyoKbn)
        ' The filter is an equality test, so one call returns accounts for a single
        ' BumonShiyoKubun value. Listing accounts of both kinds needs two calls.
        exParams.Add("@bumonShiyoKubun", bumonShiyoKubun)

        ' ds holds whichever DataSet the chosen ExecSelect overload returns, so the single cast
        ' after the If serves both branches.
        Dim ds As DataSet
        ' A transaction passed without a connection is dropped. When con is Nothing, trans is
        ' never forwarded, and the query runs through the overload that takes neither.
        If con Is Nothing Then
            ' Every row matches exactly on all four keys, and bumonShiyoKubun is bound as a
            ' Boolean against BumonShiyoKbn. Rows are ordered by KamokuCodeChar, not by
            ' KamokuCode.
            ds = ExecSelect("SELECT *  FROM [M_ZaiKanjoKamoku] WHERE [JimushoID] = @jimushoID  " &
            " AND [NaibuID] = @komonsakiNaibuID  " &
            " AND [ShiyoKbn] = @kamokuShiyoKbn  " &
            " AND [BumonShiyoKbn] = @bumonShiyoKubun" &
            " ORDER BY [KamokuCodeChar]", exParams, New DacBase.GetDataSet(AddressOf GetZaiKanjoKamokuData), dataVersion)
        Else
            ' This is the same query as above. Keep the two texts identical, because which one
            ' runs depends only on whether con is Nothing.
            ds = ExecSelect(con, trans, "SELECT *  FROM [M_ZaiKanjoKamoku] WHERE [JimushoID] = @jimushoID  " &
            " AND [NaibuID] = @komonsakiNaibuID  " &
            " AND [ShiyoKbn] = @kamokuShiyoKbn  " &
            " AND [BumonShiyoKbn] = @bumonShiyoKubun" &
            " ORDER BY [KamokuCodeChar]", exParams, New DacBase.GetDataSet(AddressOf GetZaiKanjoKamokuData), dataVersion)
        End If
        ' The cast relies on the DataSet built by GetZaiKanjoKamokuData. Any other DataSet
        ' type here would raise InvalidCastException.
        Return CType(ds, ZaiKanjoKamokuData)
    End Function

    ''' <summary>
    ''' 空の勘定科目DataSetを取得します。
    ''' </summary>
    ''' <returns></returns>
    Private Function GetZaiKanjoKamokuData() As DataSet
        ' ZaiKanjoKamokuData is the typed DataSet that SelectInfo casts its result to, and that
        ' SelectInfoFw2ShiyoKbn returns typed as DataSet. Both obtain it through this factory.
        Dim ds As New ZaiKanjoKamokuData
        ' CaseSensitive makes string comparisons in this DataSet's Select, filters and
        ' constraints case-sensitive. A new instance is built on every call, so separate
        ' queries never share a DataSet.
        ds.CaseSensitive = True
        ' The instance goes back to whoever invoked the delegate, with no rows added here.
        Return ds
    End Function

    ''' <summary>
    ''' 勘定科目残高Dsを取得します。
    ''' </summary>
    ''' <returns></returns>
    Private Function GetCZaiKamokuZandakaInfo() As DataSet
        ' Builds a new Data.CZaiKamokuZandakaData on each call, following the same
        ' construct-then-set-CaseSensitive pattern as the other factories.
        Dim ds As New Data.CZaiKamokuZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 科目付従部門合計残高情報取得Fw2専用
    ''' 
    ''' [引数]　
    '''       　kiKbn:期区分、
    ''' 　[戻り値] Viewのデータ(All)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    <Obsolete("不要なメソッドのため削除。抽出している条件も仕様変更に対応していないので、このままで使用出来ません。", True)>
    Public Function SelectInfoFw2BumonKamokuZandakaJoin(userContext As UserContextData, kiKbn As Integer, zandakaBumonNaibuID As Integer,
                                                            Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        ' The Obsolete attribute is given True as its error flag, so any direct call to this
        ' method is a compile error. Its SQL nests a derived table, base, that LEFT JOINs each
        ' account to its balance row for @BumonNaibuID and @KiKbn. It then LEFT JOINs
        ' M_CmmZaiKomonsakiBumonInfo on base.BumonNaibuID to pick up BumonCode. Every Hassei,
        ' Zandaka and Haifu column in the output is a NULL literal. The outer WHERE keeps accounts
        ' with ShiyoKbn '1' and BSPLKbn 'P' and has no BumonShiyoKbn condition.
        Dim sql As String = "select @BumonNaibuID as BumonNaibuID,base.KamokuNaibuID,info.BumonCode,base.KamokuCode,base.HyojiName as KamokuHyojiName" &
",base.KariKashiKbn,base.TotalHyoKbn as HyoKbn,base.TotalLevelKbn as LevelKbn,base.TotalSeifuKbn as SeifuKbn" &
",base.ShukeisakiNaibuID,base.KarikataHasseiGaku1KessanNashi,base.KashikataHasseiGaku1KessanNashi" &
",null as HasseiGaku1KessanNashi,null as Zandaka1KessanNashi,null as HaifuRuikeiGaku1KessanNashi,null as HaifuHasseiGaku1KessanNashi" &
",base.KarikataHasseiGaku2KessanNashi,base.KashikataHasseiGaku2KessanNashi" &
",null as HasseiGaku2KessanNashi,null as Zandaka2KessanNashi,null as HaifuRuikeiGaku2KessanNashi,null as HaifuHasseiGaku2KessanNashi" &
",base.KarikataHasseiGaku3KessanNashi,base.KashikataHasseiGaku3KessanNashi" &
",null as HasseiGaku3KessanNashi,null as Zandaka3KessanNashi,null as HaifuRuikeiGaku3KessanNashi,null as HaifuHasseiGaku3KessanNashi" &
",base.KarikataHasseiGaku4KessanNashi,base.KashikataHasseiGaku4KessanNashi" &
",null as HasseiGaku4KessanNashi,null as Zandaka4KessanNashi,null as HaifuRuikeiGaku4KessanNashi,null as HaifuHasseiGaku4KessanNashi" &
",base.KarikataHasseiGaku5KessanNashi,base.KashikataHasseiGaku5KessanNashi" &
",null as HasseiGaku5KessanNashi,null as Zandaka5KessanNashi,null as HaifuRuikeiGaku5KessanNashi,null as HaifuHasseiGaku5KessanNashi" &
",base.KarikataHasseiGaku6KessanNashi,base.KashikataHasseiGaku6KessanNashi" &
",null as HasseiGaku6KessanNashi,null as Zandaka6KessanNashi,null as HaifuRuikeiGaku6KessanNashi,null as HaifuHasseiGaku6KessanNashi" &
",base.KarikataHasseiGaku7KessanNashi,base.KashikataHasseiGaku7KessanNashi" &
",null as HasseiGaku7KessanNashi,null as Zandaka7KessanNashi,null as HaifuRuikeiGaku7KessanNashi,null as HaifuHasseiGaku7KessanNashi" &
",base.KarikataHasseiGaku8KessanNashi,base.KashikataHasseiGaku8KessanNashi" &
",null as HasseiGaku8KessanNashi,null as Zandaka8KessanNashi,null as HaifuRuikeiGaku8KessanNashi,null as HaifuHasseiGaku8KessanNashi" &
",base.KarikataHasseiGaku9KessanNashi,base.KashikataHasseiGaku9KessanNashi" &
",null as HasseiGaku9KessanNashi,null as Zandaka9KessanNashi,null as HaifuRuikeiGaku9KessanNashi,null as HaifuHasseiGaku9KessanNashi" &
",base.KarikataHasseiGaku10KessanNashi,base.KashikataHasseiGaku10KessanNashi" &
",null as HasseiGaku10KessanNashi,null as Zandaka10KessanNashi,null as HaifuRuikeiGaku10KessanNashi,null as HaifuHasseiGaku10KessanNashi" &
",base.KarikataHasseiGaku11KessanNashi,base.KashikataHasseiGaku11KessanNashi" &
",null as HasseiGaku11KessanNashi,null as Zandaka11KessanNashi,null as HaifuRuikeiGaku11KessanNashi,null as HaifuHasseiGaku11KessanNashi" &
",base.KarikataHasseiGaku12KessanNashi,base.KashikataHasseiGaku12KessanNashi" &
",null as HasseiGaku12KessanNashi,null as Zandaka12KessanNashi,null as HaifuRuikeiGaku12KessanNashi,null as HaifuHasseiGaku12KessanNashi" &
",base.KarikataHasseiGaku13KessanNashi,base.KashikataHasseiGaku13KessanNashi" &
",null as HasseiGaku13KessanNashi,null as Zandaka13KessanNashi,null as HaifuRuikeiGaku13KessanNashi,null as HaifuHasseiGaku13KessanNashi" &
",base.KarikataHasseiGaku1,base.KashikataHasseiGaku1" &
",null as HasseiGaku1,null as Zandaka1,null as HaifuHasseiGaku1,null as HaifuRuikeiGaku1" &
",base.KarikataHasseiGaku2,base.KashikataHasseiGaku2" &
",null as HasseiGaku2,null as Zandaka2,null as HaifuHasseiGaku2,null as HaifuRuikeiGaku2" &
",base.KarikataHasseiGaku3,base.KashikataHasseiGaku3" &
",null as HasseiGaku3,null as Zandaka3,null as HaifuHasseiGaku3,null as HaifuRuikeiGaku3" &
",base.KarikataHasseiGaku4,base.KashikataHasseiGaku4" &
",null as HasseiGaku4,null as Zandaka4,null as HaifuHasseiGaku4,null as HaifuRuikeiGaku4" &
",base.KarikataHasseiGaku5,base.KashikataHasseiGaku5" &
",null as HasseiGaku5,null as Zandaka5,null as HaifuHasseiGaku5,null as HaifuRuikeiGaku5" &
",base.KarikataHasseiGaku6,base.KashikataHasseiGaku6" &
",null as HasseiGaku6,null as Zandaka6,null as HaifuHasseiGaku6,null as HaifuRuikeiGaku6" &
",base.KarikataHasseiGaku7,base.KashikataHasseiGaku7" &
",null as HasseiGaku7,null as Zandaka7,null as HaifuHasseiGaku7,null as HaifuRuikeiGaku7" &
",base.KarikataHasseiGaku8,base.KashikataHasseiGaku8" &
",null as HasseiGaku8,null as Zandaka8,null as HaifuHasseiGaku8,null as HaifuRuikeiGaku8" &
",base.KarikataHasseiGaku9,base.KashikataHasseiGaku9" &
",null as HasseiGaku9,null as Zandaka9,null as HaifuHasseiGaku9,null as HaifuRuikeiGaku9" &
",base.KarikataHasseiGaku10,base.KashikataHasseiGaku10" &
",null as HasseiGaku10,null as Zandaka10,null as HaifuHasseiGaku10,null as HaifuRuikeiGaku10" &
",base.KarikataHasseiGaku11,base.KashikataHasseiGaku11" &
",null as HasseiGaku11,null as Zandaka11,null as HaifuHasseiGaku11,null as HaifuRuikeiGaku11" &
",base.KarikataHasseiGaku12,base.KashikataHasseiGaku12" &
",null as HasseiGaku12,null as Zandaka12,null as HaifuHasseiGaku12,null as HaifuRuikeiGaku12" &
",base.KarikataHasseiGaku13,base.KashikataHasseiGaku13" &
",null as HasseiGaku13,null as Zandaka13,null as HaifuHasseiGaku13,null as HaifuRuikeiGaku13" &
" from(select ISNULL(bumon.BumonNaibuID,@BumonNaibuID) as BumonNaibuID,kamoku.JimushoID,kamoku.NaibuID,kamoku.ShiyoKbn,kamoku.BSPLKbn,kamoku.KamokuNaibuID,kamoku.KamokuCode,kamoku.HyojiName,kamoku.KariKashiKbn,kamoku.TotalHyoKbn,kamoku.TotalLevelKbn,kamoku.TotalSeifuKbn,kamoku.ShukeisakiNaibuID" &
    ",bumon.KarikataHasseiGaku1KessanNashi,bumon.KashikataHasseiGaku1KessanNashi" &
    ",null as HasseiGaku1KessanNashi,null as Zandaka1KessanNashi" &
    ",bumon.KarikataHasseiGaku2KessanNashi,bumon.KashikataHasseiGaku2KessanNashi" &
    ",null as HasseiGaku2KessanNashi,null as Zandaka2KessanNashi" &
    ",bumon.KarikataHasseiGaku3KessanNashi,bumon.KashikataHasseiGaku3KessanNashi" &
    ",null as HasseiGaku3KessanNashi,null as Zandaka3KessanNashi" &
    ",bumon.KarikataHasseiGaku4KessanNashi,bumon.KashikataHasseiGaku4KessanNashi" &
    ",null as HasseiGaku4KessanNashi,null as Zandaka4KessanNashi" &
    ",bumon.KarikataHasseiGaku5KessanNashi,bumon.KashikataHasseiGaku5KessanNashi" &
    ",null as HasseiGaku5KessanNashi,null as Zandaka5KessanNashi" &
    ",bumon.KarikataHasseiGaku6KessanNashi,bumon.KashikataHasseiGaku6KessanNashi" &
    ",null as HasseiGaku6KessanNashi,null as Zandaka6KessanNashi" &
    ",bumon.KarikataHasseiGaku7KessanNashi,bumon.KashikataHasseiGaku7KessanNashi" &
    ",null as HasseiGaku7KessanNashi,null as Zandaka7KessanNashi" &
    ",bumon.KarikataHasseiGaku8KessanNashi,bumon.KashikataHasseiGaku8KessanNashi" &
    ",null as HasseiGaku8KessanNashi,null as Zandaka8KessanNashi" &
    ",bumon.KarikataHasseiGaku9KessanNashi,bumon.KashikataHasseiGaku9KessanNashi" &
    ",null as HasseiGaku9KessanNashi,null as Zandaka9KessanNashi" &
    ",bumon.KarikataHasseiGaku10KessanNashi,bumon.KashikataHasseiGaku10KessanNashi" &
    ",null as HasseiGaku10KessanNashi,null as Zandaka10KessanNashi" &
    ",bumon.KarikataHasseiGaku11KessanNashi,bumon.KashikataHasseiGaku11KessanNashi" &
    ",null as HasseiGaku11KessanNashi,null as Zandaka11KessanNashi" &
    ",bumon.KarikataHasseiGaku12KessanNashi,bumon.KashikataHasseiGaku12KessanNashi" &
    ",null as HasseiGaku12KessanNashi,null as Zandaka12KessanNashi" &
    ",bumon.KarikataHasseiGaku13KessanNashi,bumon.KashikataHasseiGaku13KessanNashi" &
    ",null as HasseiGaku13KessanNashi,null as Zandaka13KessanNashi" &
    ",bumon.KarikataHasseiGaku1,bumon.KashikataHasseiGaku1" &
    ",null as HasseiGaku1,null as Zandaka1" &
    ",bumon.KarikataHasseiGaku2,bumon.KashikataHasseiGaku2" &
    ",null as HasseiGaku2,null as Zandaka2" &
    ",bumon.KarikataHasseiGaku3,bumon.KashikataHasseiGaku3" &
    ",null as HasseiGaku3,null as Zandaka3" &
    ",bumon.KarikataHasseiGaku4,bumon.KashikataHasseiGaku4" &
    ",null as HasseiGaku4,null as Zandaka4" &
    ",bumon.KarikataHasseiGaku5,bumon.KashikataHasseiGaku5" &
    ",null as HasseiGaku5,null as Zandaka5" &
    ",bumon.KarikataHasseiGaku6,bumon.KashikataHasseiGaku6" &
    ",null as HasseiGaku6,null as Zandaka6" &
    ",bumon.KarikataHasseiGaku7,bumon.KashikataHasseiGaku7" &
    ",null as HasseiGaku7,null as Zandaka7" &
    ",bumon.KarikataHasseiGaku8,bumon.KashikataHasseiGaku8" &
    ",null as HasseiGaku8,null as Zandaka8" &
    ",bumon.KarikataHasseiGaku9,bumon.KashikataHasseiGaku9" &
    ",null as HasseiGaku9,null as Zandaka9" &
    ",bumon.KarikataHasseiGaku10,bumon.KashikataHasseiGaku10" &
    ",null as HasseiGaku10,null as Zandaka10" &
    ",bumon.KarikataHasseiGaku11,bumon.KashikataHasseiGaku11" &
    ",null as HasseiGaku11,null as Zandaka11" &
    ",bumon.KarikataHasseiGaku12,bumon.KashikataHasseiGaku12" &
    ",null as HasseiGaku12,null as Zandaka12" &
    ",bumon.KarikataHasseiGaku13,bumon.KashikataHasseiGaku13" &
    ",null as HasseiGaku13,null as Zandaka13" &
    " from M_ZaiKanjoKamoku kamoku left outer join M_ZaiBumonKamokuZandaka bumon on bumon.JimushoID = kamoku.JimushoID and bumon.NaibuID = kamoku.NaibuID and bumon.KamokuNaibuID = kamoku.KamokuNaibuID and bumon.BumonNaibuID = @BumonNaibuID and bumon.KiKbn = @KiKbn) as base" &
    " left outer join M_CmmZaiKomonsakiBumonInfo info on info.JimushoID = base.JimushoID and info.NaibuID = base.NaibuID and info.BumonNaibuID = base.BumonNaibuID" &
    " where base.JimushoID = @JimushoID and base.NaibuID = @NaibuID and base.ShiyoKbn = '1' and base.BSPLKbn = 'P' "

        ' A new collection is built per call. The SQL reads these four values by their @ names in
        ' both the inner derived table and the outer query.
        Dim params As New DacBase.ParameterCollection
        ' kiKbn limits the joined balance rows to one KiKbn. A value with no balance rows still
        ' returns every matching account, with NULL raw figures, because nothing in this SQL wraps
        ' them in ISNULL.
        params.Add("@KiKbn", kiKbn)
        ' Office and client come from userContext rather than from arguments, so the query always
        ' covers the client held in that context.
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' zandakaBumonNaibuID is read three times: as the outer BumonNaibuID column, as the ISNULL
        ' fallback inside base, and in the join to the department balance table.
        params.Add("@BumonNaibuID", zandakaBumonNaibuID)


        ' Both branches use the GetCZaiBumonZandakaInfo factory, so this method returns the same
        ' DataSet type as SelectInfoFw2BumonKamokuZandakaJoin2.
        If con Is Nothing Then
            Return ExecSelect(sql, params, New DacBase.GetDataSet(AddressOf GetCZaiBumonZandakaInfo), DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, New DacBase.GetDataSet(AddressOf GetCZaiBumonZandakaInfo), DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 科目付従部門合計残高情報取得Fw2専用
    ''' 
    ''' [引数]　
    '''       　kiKbn:期区分、
    ''' 　[戻り値] Viewのデータ(All)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function SelectInfoFw2BumonKamokuZandakaJoin2(userContext As UserContextData, kiKbn As Integer, zandakaBumonNaibuID As Integer,
                                                        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        ' Returns one row per in-use, department-enabled account of the client in userContext,
        ' carrying its balances for zandakaBumonNaibuID and kiKbn. The inner query T derives
        ' signed period amounts from the debit and credit figures. The outer query adds the
        ' running totals because they are sums of those derived amounts, which do not exist
        ' until T has computed them.
        Dim cmd As StringBuilder = New StringBuilder
        ' The outer SELECT emits six columns per period: debit, credit, signed period amount,
        ' running total and the two allocation columns. It lists the thirteen KessanNashi periods
        ' first, then the thirteen settled periods. T supplies every column except the running
        ' totals, which are computed here.
        cmd.Append("SELECT")
        cmd.Append("    T.BumonNaibuID,")
        cmd.Append("    T.KamokuNaibuID,")
        cmd.Append("    T.BumonCode,")
        cmd.Append("    T.KamokuCode,")
        ' KamokuCodeChar is returned, but neither query level has an ORDER BY, so SQL Server
        ' guarantees no row order. A caller that needs rows in code order must sort them itself.
        cmd.Append("    T.KamokuCodeChar,")
        cmd.Append("    T.KamokuHyojiName,")
        cmd.Append("    T.KariKashiKbn,")
        ' HyoKbn, LevelKbn and SeifuKbn are the account's TotalHyoKbn, TotalLevelKbn and
        ' TotalSeifuKbn, renamed inside T. The result carries only the short names.
        cmd.Append("    T.HyoKbn,")
        cmd.Append("    T.LevelKbn,")
        cmd.Append("    T.SeifuKbn,")
        ' ShukeisakiNaibuID passes through unchanged. The query does not add any account's balance
        ' into the account it points to.
        cmd.Append("    T.ShukeisakiNaibuID,")
        ' 1月の行 
        cmd.Append("    T.KarikataHasseiGaku1KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku1KessanNashi,")
        ' This is the signed amount that T's CASE expression builds. It is the value the running
        ' totals add up, not the raw debit or credit.
        cmd.Append("    T.HasseiGaku1KessanNashi,")
        ' Period 1 has no earlier period to add, so its running total is just its own amount.
        ' Adding a period means adding one term to every later Zandaka expression, in this
        ' pre-settlement block and in the settled block below.
        cmd.Append("    HasseiGaku1KessanNashi AS Zandaka1KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku1KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku1KessanNashi,")
        ' 2月の行 
        cmd.Append("    T.KarikataHasseiGaku2KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku2KessanNashi,")
        cmd.Append("    T.HasseiGaku2KessanNashi,")
        ' Each ZandakaN is the running total of the signed period amounts HasseiGaku1 through
        ' HasseiGakuN taken from the derived table T. Example: period amounts 100, -30 and 50
        ' give Zandaka2KessanNashi 70 and Zandaka3KessanNashi 120. The inner query already
        ' turns every missing amount into 0, so these sums are never NULL. Without that
        ' ISNULL, a single NULL month would make every later running total NULL.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi) AS Zandaka2KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku2KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku2KessanNashi,")
        ' 3月の行 
        cmd.Append("    T.KarikataHasseiGaku3KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku3KessanNashi,")
        cmd.Append("    T.HasseiGaku3KessanNashi,")
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi) AS Zandaka3KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku3KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku3KessanNashi,")
        ' 4月の行 
        cmd.Append("    T.KarikataHasseiGaku4KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku4KessanNashi,")
        cmd.Append("    T.HasseiGaku4KessanNashi,")
        ' Example: period amounts 10, 20, -5 and 0 give Zandaka4KessanNashi 25. Changing the
        ' amount of one month changes every total from that month onward.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi) AS Zandaka4KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku4KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku4KessanNashi,")
        ' 5月の行 
        cmd.Append("    T.KarikataHasseiGaku5KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku5KessanNashi,")
        cmd.Append("    T.HasseiGaku5KessanNashi,")
        ' Each total lists all the earlier terms again instead of building on the previous Zandaka
        ' alias. The expressions therefore grow by one term per period, up to thirteen terms in
        ' the last one.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi) AS Zandaka5KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku5KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku5KessanNashi,")
        ' 6月の行 
        cmd.Append("    T.KarikataHasseiGaku6KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku6KessanNashi,")
        cmd.Append("    T.HasseiGaku6KessanNashi,")
        ' Example: six monthly amounts of 50 each give Zandaka6KessanNashi 300, while
        ' Zandaka3KessanNashi in the same row is 150.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi) AS Zandaka6KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku6KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku6KessanNashi,")
        ' 7月の行 
        cmd.Append("    T.KarikataHasseiGaku7KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku7KessanNashi,")
        cmd.Append("    T.HasseiGaku7KessanNashi,")
        ' Example: if only period 7 has an amount, 90, then Zandaka1KessanNashi through
        ' Zandaka6KessanNashi are 0, and Zandaka7KessanNashi through Zandaka13KessanNashi are all
        ' 90.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi + HasseiGaku7KessanNashi) AS Zandaka7KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku7KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku7KessanNashi,")
        ' 8月の行 
        cmd.Append("    T.KarikataHasseiGaku8KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku8KessanNashi,")
        cmd.Append("    T.HasseiGaku8KessanNashi,")
        ' Eight terms. The Nth total always lists periods 1 through N, with no period skipped or
        ' repeated.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi + HasseiGaku7KessanNashi + HasseiGaku8KessanNashi) AS Zandaka8KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku8KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku8KessanNashi,")
        ' 9月の行 
        cmd.Append("    T.KarikataHasseiGaku9KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku9KessanNashi,")
        cmd.Append("    T.HasseiGaku9KessanNashi,")
        ' Each term names an alias of T, not a balance-table column, so the KariKashiKbn sign rule
        ' has already been applied before the sum.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi + HasseiGaku7KessanNashi + HasseiGaku8KessanNashi + HasseiGaku9KessanNashi) AS Zandaka9KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku9KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku9KessanNashi,")
        ' 10月の行 
        cmd.Append("    T.KarikataHasseiGaku10KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku10KessanNashi,")
        cmd.Append("    T.HasseiGaku10KessanNashi,")
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi + HasseiGaku7KessanNashi + HasseiGaku8KessanNashi + HasseiGaku9KessanNashi + HasseiGaku10KessanNashi) AS Zandaka10KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku10KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku10KessanNashi,")
        ' 11月の行 
        cmd.Append("    T.KarikataHasseiGaku11KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku11KessanNashi,")
        cmd.Append("    T.HasseiGaku11KessanNashi,")
        ' Example: eleven monthly amounts of -10 give Zandaka11KessanNashi -110. Negative totals
        ' are returned as they are, with no sign flip or absolute value.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi + HasseiGaku7KessanNashi + HasseiGaku8KessanNashi + HasseiGaku9KessanNashi + HasseiGaku10KessanNashi + HasseiGaku11KessanNashi) AS Zandaka11KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku11KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku11KessanNashi,")
        ' 12月の行 
        cmd.Append("    T.KarikataHasseiGaku12KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku12KessanNashi,")
        cmd.Append("    T.HasseiGaku12KessanNashi,")
        ' Zandaka12KessanNashi sums twelve periods. A thirteenth period follows, so this is not
        ' the last total in the block.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi + HasseiGaku7KessanNashi + HasseiGaku8KessanNashi + HasseiGaku9KessanNashi + HasseiGaku10KessanNashi + HasseiGaku11KessanNashi + HasseiGaku12KessanNashi) AS Zandaka12KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku12KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku12KessanNashi,")
        ' 13月の行 
        cmd.Append("    T.KarikataHasseiGaku13KessanNashi,")
        cmd.Append("    T.KashikataHasseiGaku13KessanNashi,")
        cmd.Append("    T.HasseiGaku13KessanNashi,")
        ' Zandaka13KessanNashi sums all thirteen pre-settlement period amounts and is the largest
        ' expression in the block.
        cmd.Append("    (HasseiGaku1KessanNashi + HasseiGaku2KessanNashi + HasseiGaku3KessanNashi + HasseiGaku4KessanNashi + HasseiGaku5KessanNashi + HasseiGaku6KessanNashi + HasseiGaku7KessanNashi + HasseiGaku8KessanNashi + HasseiGaku9KessanNashi + HasseiGaku10KessanNashi + HasseiGaku11KessanNashi + HasseiGaku12KessanNashi + HasseiGaku13KessanNashi) AS Zandaka13KessanNashi,")
        cmd.Append("    T.HaifuHasseiGaku13KessanNashi,")
        cmd.Append("    T.HaifuRuikeiGaku13KessanNashi,")
        '本决算
        cmd.Append("    T.KarikataHasseiGaku1,")
        cmd.Append("    T.KashikataHasseiGaku1,")
        cmd.Append("    T.HasseiGaku1,")
        ' The running-total rule from the KessanNashi block applies here to the settled
        ' amounts: ZandakaN = HasseiGaku1 + ... + HasseiGakuN.
        cmd.Append("    HasseiGaku1 AS Zandaka1,")
        cmd.Append("    T.HaifuHasseiGaku1,")
        cmd.Append("    T.HaifuRuikeiGaku1,")
        cmd.Append("    T.KarikataHasseiGaku2,")
        cmd.Append("    T.KashikataHasseiGaku2,")
        cmd.Append("    T.HasseiGaku2,")
        ' Example: HasseiGaku1 40 and HasseiGaku2 -15 give Zandaka2 25.
        cmd.Append("    (HasseiGaku1 + HasseiGaku2) AS Zandaka2,")
        cmd.Append("    T.HaifuHasseiGaku2,")
        cmd.Append("    T.HaifuRuikeiGaku2,")
        cmd.Append("    T.KarikataHasseiGaku3,")
        cmd.Append("    T.KashikataHasseiGaku3,")
        cmd.Append("    T.HasseiGaku3,")
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3) AS Zandaka3,")
        cmd.Append("    T.HaifuHasseiGaku3,")
        cmd.Append("    T.HaifuRuikeiGaku3,")
        cmd.Append("    T.KarikataHasseiGaku4,")
        cmd.Append("    T.KashikataHasseiGaku4,")
        cmd.Append("    T.HasseiGaku4,")
        ' Four settled terms follow the same running-total rule. Nothing in either block mixes
        ' settled amounts with pre-settlement amounts.
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4) AS Zandaka4,")
        cmd.Append("    T.HaifuHasseiGaku4,")
        cmd.Append("    T.HaifuRuikeiGaku4,")
        cmd.Append("    T.KarikataHasseiGaku5,")
        cmd.Append("    T.KashikataHasseiGaku5,")
        cmd.Append("    T.HasseiGaku5,")
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5) AS Zandaka5,")
        cmd.Append("    T.HaifuHasseiGaku5,")
        cmd.Append("    T.HaifuRuikeiGaku5,")
        cmd.Append("    T.KarikataHasseiGaku6,")
        cmd.Append("    T.KashikataHasseiGaku6,")
        cmd.Append("    T.HasseiGaku6,")
        ' Example: settled amounts 100, 0, 0, 0, 0 and -100 give Zandaka6 0, even though two
        ' periods had movement.
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6) AS Zandaka6,")
        cmd.Append("    T.HaifuHasseiGaku6,")
        cmd.Append("    T.HaifuRuikeiGaku6,")
        cmd.Append("    T.KarikataHasseiGaku7,")
        cmd.Append("    T.KashikataHasseiGaku7,")
        cmd.Append("    T.HasseiGaku7,")
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6 + HasseiGaku7) AS Zandaka7,")
        cmd.Append("    T.HaifuHasseiGaku7,")
        cmd.Append("    T.HaifuRuikeiGaku7,")
        cmd.Append("    T.KarikataHasseiGaku8,")
        cmd.Append("    T.KashikataHasseiGaku8,")
        cmd.Append("    T.HasseiGaku8,")
        ' Example: eight settled amounts of 5 each give Zandaka8 40.
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6 + HasseiGaku7 + HasseiGaku8) AS Zandaka8,")
        cmd.Append("    T.HaifuHasseiGaku8,")
        cmd.Append("    T.HaifuRuikeiGaku8,")
        cmd.Append("    T.KarikataHasseiGaku9,")
        cmd.Append("    T.KashikataHasseiGaku9,")
        cmd.Append("    T.HasseiGaku9,")
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6 + HasseiGaku7 + HasseiGaku8 + HasseiGaku9) AS Zandaka9,")
        cmd.Append("    T.HaifuHasseiGaku9,")
        cmd.Append("    T.HaifuRuikeiGaku9,")
        cmd.Append("    T.KarikataHasseiGaku10,")
        cmd.Append("    T.KashikataHasseiGaku10,")
        cmd.Append("    T.HasseiGaku10,")
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6 + HasseiGaku7 + HasseiGaku8 + HasseiGaku9 + HasseiGaku10) AS Zandaka10,")
        cmd.Append("    T.HaifuHasseiGaku10,")
        cmd.Append("    T.HaifuRuikeiGaku10,")
        cmd.Append("    T.KarikataHasseiGaku11,")
        cmd.Append("    T.KashikataHasseiGaku11,")
        cmd.Append("    T.HasseiGaku11,")
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6 + HasseiGaku7 + HasseiGaku8 + HasseiGaku9 + HasseiGaku10 + HasseiGaku11) AS Zandaka11,")
        cmd.Append("    T.HaifuHasseiGaku11,")
        cmd.Append("    T.HaifuRuikeiGaku11,")
        cmd.Append("    T.KarikataHasseiGaku12,")
        cmd.Append("    T.KashikataHasseiGaku12,")
        cmd.Append("    T.HasseiGaku12,")
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6 + HasseiGaku7 + HasseiGaku8 + HasseiGaku9 + HasseiGaku10 + HasseiGaku11 + HasseiGaku12) AS Zandaka12,")
        cmd.Append("    T.HaifuHasseiGaku12,")
        cmd.Append("    T.HaifuRuikeiGaku12,")
        cmd.Append("    T.KarikataHasseiGaku13,")
        cmd.Append("    T.KashikataHasseiGaku13,")
        cmd.Append("    T.HasseiGaku13,")
        ' Zandaka13 is the total of all thirteen settled period amounts.
        cmd.Append("    (HasseiGaku1 + HasseiGaku2 + HasseiGaku3 + HasseiGaku4 + HasseiGaku5 + HasseiGaku6 + HasseiGaku7 + HasseiGaku8 + HasseiGaku9 + HasseiGaku10 + HasseiGaku11 + HasseiGaku12 + HasseiGaku13) AS Zandaka13,")
        cmd.Append("    T.HaifuHasseiGaku13,")
        ' The last outer column has no trailing comma, which keeps the following From valid. A
        ' column added after it needs a comma added here.
        cmd.Append("    T.HaifuRuikeiGaku13")
        ' Each fragment begins with spaces because Append joins text with no separator. Without
        ' them, keywords and names would run together into invalid SQL.
        cmd.Append(" From ")
        ' The inner SELECT produces one row per joined account with every amount made non-NULL. It
        ' is wrapped as T so that the outer SELECT can sum its derived period amounts by name.
        cmd.Append("    (SELECT")
        ' The department comes from the parameter, not from the balance row, so accounts with
        ' no balance row still carry the requested BumonNaibuID.
        cmd.Append("        @BumonNaibuID AS BumonNaibuID,")
        ' KamokuNaibuID comes from K, so it is set even for accounts that have no balance row.
        cmd.Append("        K.KamokuNaibuID,")
        ' This is a scalar subquery, so every row gets the same department code. The code is
        ' NULL when the client has no info row for that department, and SQL Server raises an
        ' error if more than one row matches.
        cmd.Append("        (SELECT BumonCode FROM M_CmmZaiKomonsakiBumonInfo")
        ' The subquery repeats the @JimushoID and @NaibuID filters, so the department code is
        ' looked up for the same client as the accounts.
        cmd.Append("                WHERE JimushoID = @JimushoID AND")
        cmd.Append("                      NaibuID = @NaibuID AND")
        cmd.Append("                      BumonNaibuID = @BumonNaibuID) AS BumonCode,")
        cmd.Append("        K.KamokuCode,")
        ' KamokuCodeChar is carried in T so that the outer SELECT can return it.
        cmd.Append("        K.KamokuCodeChar,")
        ' HyojiName is renamed KamokuHyojiName, the same alias the sub-account balance query uses
        ' for the account name.
        cmd.Append("        K.HyojiName AS KamokuHyojiName,")
        cmd.Append("        K.KariKashiKbn,")
        cmd.Append("        K.TotalHyoKbn AS HyoKbn,")
        cmd.Append("        K.TotalLevelKbn AS LevelKbn,")
        cmd.Append("        K.TotalSeifuKbn AS SeifuKbn,")
        cmd.Append("        K.ShukeisakiNaibuID,")
        ' 1月の行
        ' 試算表
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku1KessanNashi, 0) AS KarikataHasseiGaku1KessanNashi,")
        ' ISNULL makes a missing balance row read as 0 debit and 0 credit instead of NULL in
        ' the returned raw figures.
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku1KessanNashi, 0) AS KashikataHasseiGaku1KessanNashi,")
        ' The sign follows the account's normal side. With KariKashiKbn 0 the period amount is
        ' debit minus credit; with any other value it is credit minus debit. Example: debit
        ' 500 and credit 200 give 300 for KariKashiKbn 0 and -300 otherwise. The unqualified
        ' names here are the table columns, not the ISNULL aliases just above, because a
        ' SELECT list cannot read its own aliases. When the LEFT JOIN finds no balance row,
        ' both sides are NULL and ISNULL turns the difference into 0. If only one side is NULL
        ' the result is also 0, not the other side's amount.
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku1KessanNashi - KashikataHasseiGaku1KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku1KessanNashi - KarikataHasseiGaku1KessanNashi, 0)")
        ' The alias HasseiGaku1KessanNashi is the name the outer query returns as
        ' Zandaka1KessanNashi and adds into every later pre-settlement total.
        cmd.Append("        END AS HasseiGaku1KessanNashi,")
        ' The allocation columns are always NULL in this result. Only the debit, credit,
        ' period and running-total amounts are produced here.
        cmd.Append("        null AS HaifuHasseiGaku1KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku1KessanNashi,")
        ' 2月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku2KessanNashi, 0) AS KarikataHasseiGaku2KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku2KessanNashi, 0) AS KashikataHasseiGaku2KessanNashi,")
        ' The month 1 sign rule repeats here. A change to it must be made in all 26 CASE
        ' expressions, thirteen in this block and thirteen in the settled block.
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        ' Example for a KariKashiKbn other than 0: debit 0 and credit 800 give 800 through the
        ' ELSE branch.
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku2KessanNashi - KashikataHasseiGaku2KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku2KessanNashi - KarikataHasseiGaku2KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku2KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku2KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku2KessanNashi,")
        ' 3月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku3KessanNashi, 0) AS KarikataHasseiGaku3KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku3KessanNashi, 0) AS KashikataHasseiGaku3KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        ' Example with KariKashiKbn 0: debit 120 and credit 150 give -30, which the outer query
        ' adds into Zandaka3KessanNashi and every later total.
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku3KessanNashi - KashikataHasseiGaku3KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku3KessanNashi - KarikataHasseiGaku3KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku3KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku3KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku3KessanNashi,")
        ' 4月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku4KessanNashi, 0) AS KarikataHasseiGaku4KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku4KessanNashi, 0) AS KashikataHasseiGaku4KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        ' Example with KariKashiKbn 0: an existing balance row with debit 0 and credit 0 gives 0,
        ' the same result as a missing row, so the output cannot tell the two apart.
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku4KessanNashi - KashikataHasseiGaku4KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku4KessanNashi - KarikataHasseiGaku4KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku4KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku4KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku4KessanNashi,")
        ' 5月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku5KessanNashi, 0) AS KarikataHasseiGaku5KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku5KessanNashi, 0) AS KashikataHasseiGaku5KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku5KessanNashi - KashikataHasseiGaku5KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku5KessanNashi - KarikataHasseiGaku5KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku5KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku5KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku5KessanNashi,")
        ' 6月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku6KessanNashi, 0) AS KarikataHasseiGaku6KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku6KessanNashi, 0) AS KashikataHasseiGaku6KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku6KessanNashi - KashikataHasseiGaku6KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku6KessanNashi - KarikataHasseiGaku6KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku6KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku6KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku6KessanNashi,")
        ' 7月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku7KessanNashi, 0) AS KarikataHasseiGaku7KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku7KessanNashi, 0) AS KashikataHasseiGaku7KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku7KessanNashi - KashikataHasseiGaku7KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku7KessanNashi - KarikataHasseiGaku7KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku7KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku7KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku7KessanNashi,")
        ' 8月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku8KessanNashi, 0) AS KarikataHasseiGaku8KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku8KessanNashi, 0) AS KashikataHasseiGaku8KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku8KessanNashi - KashikataHasseiGaku8KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku8KessanNashi - KarikataHasseiGaku8KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku8KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku8KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku8KessanNashi,")
        ' 9月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku9KessanNashi, 0) AS KarikataHasseiGaku9KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku9KessanNashi, 0) AS KashikataHasseiGaku9KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku9KessanNashi - KashikataHasseiGaku9KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku9KessanNashi - KarikataHasseiGaku9KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku9KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku9KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku9KessanNashi,")
        ' 10月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku10KessanNashi, 0) AS KarikataHasseiGaku10KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku10KessanNashi, 0) AS KashikataHasseiGaku10KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku10KessanNashi - KashikataHasseiGaku10KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku10KessanNashi - KarikataHasseiGaku10KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku10KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku10KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku10KessanNashi,")
        ' 11月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku11KessanNashi, 0) AS KarikataHasseiGaku11KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku11KessanNashi, 0) AS KashikataHasseiGaku11KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku11KessanNashi - KashikataHasseiGaku11KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku11KessanNashi - KarikataHasseiGaku11KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku11KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku11KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku11KessanNashi,")
        ' 12月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku12KessanNashi, 0) AS KarikataHasseiGaku12KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku12KessanNashi, 0) AS KashikataHasseiGaku12KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku12KessanNashi - KashikataHasseiGaku12KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku12KessanNashi - KarikataHasseiGaku12KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku12KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku12KessanNashi,")
        cmd.Append("        null AS HaifuRuikeiGaku12KessanNashi,")
        ' 13月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku13KessanNashi, 0) AS KarikataHasseiGaku13KessanNashi,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku13KessanNashi, 0) AS KashikataHasseiGaku13KessanNashi,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku13KessanNashi - KashikataHasseiGaku13KessanNashi, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku13KessanNashi - KarikataHasseiGaku13KessanNashi, 0)")
        cmd.Append("        END AS HasseiGaku13KessanNashi,")
        cmd.Append("        null AS HaifuHasseiGaku13KessanNashi,")
        ' This column still ends with a comma because the settled block follows inside the same
        ' SELECT list.
        cmd.Append("        null AS HaifuRuikeiGaku13KessanNashi,")
        ' 1月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku1, 0) AS KarikataHasseiGaku1,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku1, 0) AS KashikataHasseiGaku1,")
        ' The settled amounts use the same sign rule and the same NULL-to-0 handling as the
        ' pre-settlement block above.
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        ' Example with KariKashiKbn 0: settled debit 1000 and credit 400 give HasseiGaku1 600,
        ' which the outer query also returns as Zandaka1.
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku1 - KashikataHasseiGaku1, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku1 - KarikataHasseiGaku1, 0)")
        cmd.Append("        END AS HasseiGaku1,")
        cmd.Append("        null AS HaifuHasseiGaku1,")
        cmd.Append("        null AS HaifuRuikeiGaku1,")
        '2月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku2, 0) AS KarikataHasseiGaku2,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku2, 0) AS KashikataHasseiGaku2,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        ' Example for a KariKashiKbn other than 0: settled debit 300 and credit 100 give -200.
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku2 - KashikataHasseiGaku2, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku2 - KarikataHasseiGaku2, 0)")
        cmd.Append("        END AS HasseiGaku2,")
        cmd.Append("        null AS HaifuHasseiGaku2,")
        cmd.Append("        null AS HaifuRuikeiGaku2,")
        '3月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku3, 0) AS KarikataHasseiGaku3,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku3, 0) AS KashikataHasseiGaku3,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku3 - KashikataHasseiGaku3, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku3 - KarikataHasseiGaku3, 0)")
        cmd.Append("        END AS HasseiGaku3,")
        cmd.Append("        null AS HaifuHasseiGaku3,")
        cmd.Append("        null AS HaifuRuikeiGaku3,")
        '4月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku4, 0) AS KarikataHasseiGaku4,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku4, 0) AS KashikataHasseiGaku4,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku4 - KashikataHasseiGaku4, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku4 - KarikataHasseiGaku4, 0)")
        cmd.Append("        END AS HasseiGaku4,")
        cmd.Append("        null AS HaifuHasseiGaku4,")
        cmd.Append("        null AS HaifuRuikeiGaku4,")
        '5月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku5, 0) AS KarikataHasseiGaku5,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku5, 0) AS KashikataHasseiGaku5,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku5 - KashikataHasseiGaku5, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku5 - KarikataHasseiGaku5, 0)")
        cmd.Append("        END AS HasseiGaku5,")
        cmd.Append("        null AS HaifuHasseiGaku5,")
        cmd.Append("        null AS HaifuRuikeiGaku5,")
        '6月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku6, 0) AS KarikataHasseiGaku6,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku6, 0) AS KashikataHasseiGaku6,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku6 - KashikataHasseiGaku6, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku6 - KarikataHasseiGaku6, 0)")
        cmd.Append("        END AS HasseiGaku6,")
        cmd.Append("        null AS HaifuHasseiGaku6,")
        cmd.Append("        null AS HaifuRuikeiGaku6,")
        '7月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku7, 0) AS KarikataHasseiGaku7,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku7, 0) AS KashikataHasseiGaku7,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku7 - KashikataHasseiGaku7, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku7 - KarikataHasseiGaku7, 0)")
        cmd.Append("        END AS HasseiGaku7,")
        cmd.Append("        null AS HaifuHasseiGaku7,")
        cmd.Append("        null AS HaifuRuikeiGaku7,")
        '8月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku8, 0) AS KarikataHasseiGaku8,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku8, 0) AS KashikataHasseiGaku8,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku8 - KashikataHasseiGaku8, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku8 - KarikataHasseiGaku8, 0)")
        cmd.Append("        END AS HasseiGaku8,")
        cmd.Append("        null AS HaifuHasseiGaku8,")
        cmd.Append("        null AS HaifuRuikeiGaku8,")
        '9月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku9, 0) AS KarikataHasseiGaku9,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku9, 0) AS KashikataHasseiGaku9,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku9 - KashikataHasseiGaku9, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku9 - KarikataHasseiGaku9, 0)")
        cmd.Append("        END AS HasseiGaku9,")
        cmd.Append("        null AS HaifuHasseiGaku9,")
        cmd.Append("        null AS HaifuRuikeiGaku9,")
        '10月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku10, 0) AS KarikataHasseiGaku10,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku10, 0) AS KashikataHasseiGaku10,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku10 - KashikataHasseiGaku10, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku10 - KarikataHasseiGaku10, 0)")
        cmd.Append("        END AS HasseiGaku10,")
        cmd.Append("        null AS HaifuHasseiGaku10,")
        cmd.Append("        null AS HaifuRuikeiGaku10,")
        '11月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku11, 0) AS KarikataHasseiGaku11,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku11, 0) AS KashikataHasseiGaku11,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku11 - KashikataHasseiGaku11, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku11 - KarikataHasseiGaku11, 0)")
        cmd.Append("        END AS HasseiGaku11,")
        cmd.Append("        null AS HaifuHasseiGaku11,")
        cmd.Append("        null AS HaifuRuikeiGaku11,")
        '12月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku12, 0) AS KarikataHasseiGaku12,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku12, 0) AS KashikataHasseiGaku12,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku12 - KashikataHasseiGaku12, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku12 - KarikataHasseiGaku12, 0)")
        cmd.Append("        END AS HasseiGaku12,")
        cmd.Append("        null AS HaifuHasseiGaku12,")
        cmd.Append("        null AS HaifuRuikeiGaku12,")
        '13月
        cmd.Append("        ISNULL(BKZ.KarikataHasseiGaku13, 0) AS KarikataHasseiGaku13,")
        cmd.Append("        ISNULL(BKZ.KashikataHasseiGaku13, 0) AS KashikataHasseiGaku13,")
        cmd.Append("        CASE WHEN K.KariKashiKbn = 0")
        cmd.Append("            THEN ISNULL(KarikataHasseiGaku13 - KashikataHasseiGaku13, 0)")
        cmd.Append("            ELSE ISNULL(KashikataHasseiGaku13 - KarikataHasseiGaku13, 0)")
        cmd.Append("        END AS HasseiGaku13,")
        cmd.Append("        null AS HaifuHasseiGaku13,")
        ' No trailing comma here, because this is the last column of T's SELECT list before FROM.
        cmd.Append("        null AS HaifuRuikeiGaku13")
        cmd.Append("    FROM")
        ' K drives the row set. Every result row starts from one account that passes the WHERE
        ' filter below.
        cmd.Append("        M_ZaiKanjoKamoku AS K")
        ' The department and period conditions are in the ON clause rather than WHERE. Because
        ' of this, every account that passes the WHERE filters is returned even when it has no
        ' balance row for this department and KiKbn, and its amounts then read as 0. Several
        ' balance rows for the same account, department and KiKbn would return that account
        ' once per row.
        cmd.Append("    LEFT OUTER JOIN M_ZaiBumonKamokuZandaka As BKZ ON")
        ' JimushoID, NaibuID and KamokuNaibuID match a balance row to this exact account of this
        ' client.
        cmd.Append("        BKZ.JimushoID = K.JimushoID AND")
        cmd.Append("        BKZ.NaibuID = K.NaibuID AND")
        cmd.Append("        BKZ.KamokuNaibuID = K.KamokuNaibuID AND")
        ' With @BumonNaibuID in the join condition, balance rows of other departments never join,
        ' so no department's amounts are mixed into another's.
        cmd.Append("        BKZ.BumonNaibuID = @BumonNaibuID AND")
        cmd.Append("        BKZ.KiKbn = @KiKbn")
        cmd.Append("    WHERE")
        ' The client filter applies to K. BKZ is tied to the same office and client through the
        ' JimushoID and NaibuID join conditions.
        cmd.Append("        K.JimushoID = @JimushoID AND")
        cmd.Append("        K.NaibuID = @NaibuID AND")
        ' Only accounts flagged both as in use and as department-enabled are listed.
        cmd.Append("        K.ShiyoKbn = 1 AND ")
        cmd.Append("        K.BumonShiyoKbn = 1")
        ' SQL Server requires an alias on a derived table, and the outer SELECT qualifies its
        ' pass-through columns with this T.
        cmd.Append("    ) AS T")

        ' A new collection per call holds the four values the SQL reads by name.
        Dim params As New DacBase.ParameterCollection
        ' kiKbn picks which balance rows BKZ joins. A value with no rows still returns every
        ' qualifying account, with all amounts and totals 0.
        params.Add("@Kikbn", kiKbn)
        ' Office and client come from userContext, so between calls with the same context only the
        ' department and KiKbn can change.
        params.Add("@JimushoID", userContext.JimushoID)
        ' @NaibuID is read both in the WHERE on K and in the BumonCode subquery, so both use the
        ' same client.
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' @BumonNaibuID is read in three places in the SQL: the output column, the BumonCode
        ' lookup and the join condition. One parameter serves all three.
        params.Add("@BumonNaibuID", zandakaBumonNaibuID)


        ' Both branches send the same cmd.ToString text and the same factory. Only the connection
        ' and transaction differ.
        If con Is Nothing Then
            Return ExecSelect(cmd.ToString, params, New DacBase.GetDataSet(AddressOf GetCZaiBumonZandakaInfo), DataVersion)
        Else
            Return ExecSelect(con, trans, cmd.ToString, params, New DacBase.GetDataSet(AddressOf GetCZaiBumonZandakaInfo), DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 科目付従部門合計残高情報Dsを取得します。
    ''' </summary>
    ''' <returns></returns>
    Private Function GetCZaiBumonZandakaInfo() As DataSet
        ' This is the result factory for SelectInfoFw2BumonKamokuZandakaJoin2. Each call
        ' returns a new case-sensitive CZaiBumonZandakaData.
        Dim ds As New Data.CZaiBumonZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function


    ''' <summary>
    ''' 補助科目付従部門合計残高情報取得Fw2専用
    ''' 
    ''' [引数]　
    '''       　kiKbn:期区分、
    ''' 　[戻り値] Viewのデータ(All)
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <returns></returns>
    Public Function SelectInfoFw2BumonHojoKamokuZandakaJoin(userContext As UserContextData, kiKbn As Integer, bumonNaibuID As Integer,
                                                        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        ' Returns one row per sub-account of each qualifying account of the client, with the
        ' raw debit and credit figures for bumonNaibuID and kiKbn.
        Dim cmd As StringBuilder = New StringBuilder
        ' ISNULL falls back to the requested department when no balance row joined, so every
        ' row carries a BumonNaibuID.
        cmd.Append("SELECT ISNULL(M_ZaiBumonHojoKamokuZandaka.BumonNaibuID,@BumonNaibuID) AS BumonNaibuID,")
        ' KamokuNaibuID comes from the account table and HojoNaibuID from the sub-account table,
        ' so each row names one account and at most one of its sub-accounts.
        cmd.Append("M_ZaiKanjoKamoku.KamokuNaibuID, M_ZaiHojoKamoku.HojoNaibuID,")
        ' KamokuCode and KamokuCodeChar are both returned. No ORDER BY follows, so the rows come
        ' back in no guaranteed order.
        cmd.Append("M_ZaiKanjoKamoku.KamokuCode,M_ZaiKanjoKamoku.KamokuCodeChar,")
        cmd.Append("M_ZaiHojoKamoku.HojoCode,M_ZaiKanjoKamoku.HyojiName AS KamokuHyojiName,")
        ' KariKashiKbn is returned, but unlike in the account-level query, nothing here uses it to
        ' sign an amount.
        cmd.Append("M_ZaiHojoKamoku.HyojiName AS HojoHyojiName,M_ZaiKanjoKamoku.KariKashiKbn,")
        '1月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku1KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku1KessanNashi,")
        ' The period amounts and running totals are constant 0 in this query. Only the raw
        ' debit and credit figures come from M_ZaiBumonHojoKamokuZandaka, and they stay NULL
        ' where no balance row matched.
        cmd.Append("0 AS HasseiGaku1KessanNashi,0 AS Zandaka1KessanNashi,")
        '2月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku2KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku2KessanNashi,")
        ' Every month has the same shape: two raw columns from the balance table, then two zero
        ' constants.
        cmd.Append("0 AS HasseiGaku2KessanNashi,0 AS Zandaka2KessanNashi,")
        '3月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku3KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku3KessanNashi,")
        cmd.Append("0 AS HasseiGaku3KessanNashi,0 AS Zandaka3KessanNashi,")
        '4月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku4KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku4KessanNashi,")
        cmd.Append("0 AS HasseiGaku4KessanNashi,0 AS Zandaka4KessanNashi,")
        '5月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku5KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku5KessanNashi,")
        cmd.Append("0 AS HasseiGaku5KessanNashi,0 AS Zandaka5KessanNashi,")
        '6月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku6KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku6KessanNashi,")
        cmd.Append("0 AS HasseiGaku6KessanNashi,0 AS Zandaka6KessanNashi,")
        '7月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku7KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku7KessanNashi,")
        cmd.Append("0 AS HasseiGaku7KessanNashi,0 AS Zandaka7KessanNashi,")
        '8月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku8KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku8KessanNashi,")
        cmd.Append("0 AS HasseiGaku8KessanNashi,0 AS Zandaka8KessanNashi,")
        '9月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku9KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku9KessanNashi,")
        cmd.Append("0 AS HasseiGaku9KessanNashi,0 AS Zandaka9KessanNashi,")
        '10月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku10KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku10KessanNashi,")
        cmd.Append("0 AS HasseiGaku10KessanNashi,0 AS Zandaka10KessanNashi,")
        '11月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku11KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku11KessanNashi,")
        cmd.Append("0 AS HasseiGaku11KessanNashi,0 AS Zandaka11KessanNashi,")
        '12月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku12KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku12KessanNashi,")
        cmd.Append("0 AS HasseiGaku12KessanNashi,0 AS Zandaka12KessanNashi,")
        '13月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku13KessanNashi,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku13KessanNashi,")
        ' The thirteenth KessanNashi period closes the pre-settlement block. The settled block
        ' that follows has the same layout.
        cmd.Append("0 AS HasseiGaku13KessanNashi,0 AS Zandaka13KessanNashi,")
        '1月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku1,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku1,")
        cmd.Append("0 AS HasseiGaku1,0 AS Zandaka1,")
        '2月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku2,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku2,")
        cmd.Append("0 AS HasseiGaku2,0 AS Zandaka2,")
        '3月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku3,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku3,")
        cmd.Append("0 AS HasseiGaku3,0 AS Zandaka3,")
        '4月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku4,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku4,")
        cmd.Append("0 AS HasseiGaku4,0 AS Zandaka4,")
        '5月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku5,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku5,")
        cmd.Append("0 AS HasseiGaku5,0 AS Zandaka5,")
        '6月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku6,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku6,")
        cmd.Append("0 AS HasseiGaku6,0 AS Zandaka6,")
        '7月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku7,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku7,")
        cmd.Append("0 AS HasseiGaku7,0 AS Zandaka7,")
        '8月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku8,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku8,")
        cmd.Append("0 AS HasseiGaku8,0 AS Zandaka8,")
        '9月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku9,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku9,")
        cmd.Append("0 AS HasseiGaku9,0 AS Zandaka9,")
        '10月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku10,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku10,")
        cmd.Append("0 AS HasseiGaku10,0 AS Zandaka10,")
        '11月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku11,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku11,")
        cmd.Append("0 AS HasseiGaku11,0 AS Zandaka11,")
        '12月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku12,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku12,")
        cmd.Append("0 AS HasseiGaku12,0 AS Zandaka12,")
        '13月
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KarikataHasseiGaku13,M_ZaiBumonHojoKamokuZandaka.KashikataHasseiGaku13,")
        ' The trailing space after Zandaka13 separates it from FROM, because the next fragment
        ' starts directly with the keyword.
        cmd.Append("0 AS HasseiGaku13,0 AS Zandaka13 ")
        ' The first LEFT JOIN keeps every qualifying account. An account with three sub-accounts
        ' produces three rows, one for each sub-account.
        cmd.Append("FROM M_ZaiKanjoKamoku LEFT OUTER JOIN M_ZaiHojoKamoku ON ")
        cmd.Append("M_ZaiKanjoKamoku.JimushoID = M_ZaiHojoKamoku.JimushoID AND ")
        cmd.Append("M_ZaiKanjoKamoku.NaibuID = M_ZaiHojoKamoku.NaibuID AND ")
        ' Sub-accounts are matched on office, client and account key, so sub-accounts of other
        ' clients or other accounts never join.
        cmd.Append("M_ZaiKanjoKamoku.KamokuNaibuID = M_ZaiHojoKamoku.KamokuNaibuID ")
        ' This join is keyed on the M_ZaiHojoKamoku columns. An account with no sub-account
        ' row therefore cannot match a balance row either, and it comes back once with a NULL
        ' HojoNaibuID and NULL amounts. The department and KiKbn conditions are in ON, so
        ' sub-accounts without a balance for that department still appear.
        cmd.Append("LEFT OUTER JOIN M_ZaiBumonHojoKamokuZandaka ON ")
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.JimushoID = M_ZaiHojoKamoku.JimushoID AND ")
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.NaibuID = M_ZaiHojoKamoku.NaibuID AND ")
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KamokuNaibuID = M_ZaiHojoKamoku.KamokuNaibuID AND ")
        ' HojoNaibuID ties each balance row to one sub-account. Without it, every balance row of
        ' the account would join to every sub-account and multiply the rows.
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.HojoNaibuID = M_ZaiHojoKamoku.HojoNaibuID AND ")
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.BumonNaibuID = @BumonNaibuID AND ")
        cmd.Append("M_ZaiBumonHojoKamokuZandaka.KiKbn = @Kikbn ")
        ' The WHERE clause filters only M_ZaiKanjoKamoku. Sub-account rows are limited through the
        ' join to the accounts that pass.
        cmd.Append("WHERE M_ZaiKanjoKamoku.JimushoID = @JimushoID AND M_ZaiKanjoKamoku.NaibuID = @NaibuID AND ")
        ' Restricted to accounts that are in use, department-enabled and sub-account-enabled.
        cmd.Append("M_ZaiKanjoKamoku.ShiyoKbn = '1' AND M_ZaiKanjoKamoku.BumonShiyoKbn = 1 AND ")
        cmd.Append("M_ZaiKanjoKamoku.HojoShiyoKbn = '1'")

        ' The text is built once, so both branches send the identical string.
        Dim sql As String = cmd.ToString

        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", userContext.JimushoID)
        params.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        ' bumonNaibuID feeds both the ISNULL fallback in the output and the department condition
        ' of the balance join.
        params.Add("@BumonNaibuID", bumonNaibuID)
        params.Add("@kikbn", kiKbn)


        ' Both branches use GetCZaiBumonHojoZandakaInfo, so the result has the sub-account balance
        ' DataSet type.
        If con Is Nothing Then
            Return ExecSelect(sql, params, New DacBase.GetDataSet(AddressOf GetCZaiBumonHojoZandakaInfo), DataVersion)
        Else
            Return ExecSelect(con, trans, sql, params, New DacBase.GetDataSet(AddressOf GetCZaiBumonHojoZandakaInfo), DataVersion)
        End If
    End Function
    ''' <summary>
    ''' 補助科目付従部門合計残高情報Dsを取得します。
    ''' </summary>
    ''' <returns></returns>
    Private Function GetCZaiBumonHojoZandakaInfo() As DataSet
        ' This is the result factory for the sub-account balance query. Each call returns a
        ' new case-sensitive CZaiBumonHojoZandakaData.
        Dim ds As New Data.CZaiBumonHojoZandakaData
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' Lists the client's accounts with the given ShiyoKbn that have a fixed-cost ratio row for
    ''' KiKbn 1, ordered by KamokuCodeChar. The INNER JOIN drops accounts without such a row. An
    ''' account with several ratio rows for KiKbn 1 appears once per row.
    ''' </summary>
    Public Function SelectInfoFw2ShiyoKbn(jimushoID As String, naibuID As Integer, shiyoKbn As Integer,
                                Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional dataVersion As Integer = 0) As DataSet
        ' A new collection is built per call. The query reads four named values, and one of them
        ' is fixed below rather than taken from an argument.
        Dim exParams As New DacBase.ParameterCollection

        exParams.Add("@JimushoID", jimushoID)
        ' naibuID filters M_ZaiKanjoKamoku in the WHERE clause. The ratio row is tied to the same
        ' client through the NaibuID equality in the join.
        exParams.Add("@NaibuID", naibuID)
        ' KiKbn is fixed to 1 here; callers cannot choose another value.
        exParams.Add("@kikbn", "1")
        ' shiyoKbn is an Integer here, while SelectInfo binds the same ShiyoKbn column from a
        ' String.
        exParams.Add("@ShiyoKbn", shiyoKbn)

        ' Both branches use GetZaiKanjoKamokuData, so the DataSet returned is built by that
        ' factory even though the signature declares plain DataSet.
        If con Is Nothing Then
            ' The result uses the account DataSet type, but this query supplies only seven of
            ' its columns.
            Return ExecSelect("SELECT Mkanjo.JimushoID, Mkanjo.NaibuID, Mkanjo.KamokuNaibuID, Mkanjo.ShiyoKbn," &
                              " Mkanjo.KamokuCode, MKanjo.KamokuCodeChar, Mkanjo.HyojiName" &
                              " FROM M_ZaiKoteihiHiritsu AS Mkotei INNER JOIN M_ZaiKanjoKamoku AS Mkanjo" &
                              " ON Mkotei.KamokuNaibuID = Mkanjo.KamokuNaibuID" &
                              " AND Mkotei.NaibuID = Mkanjo.NaibuID" &
                              " AND Mkotei.JimushoID = Mkanjo.JimushoID" &
                              " AND Mkotei.KiKbn = @kikbn" &
                              " WHERE Mkanjo.JimushoID = @jimushoID" &
                              " AND Mkanjo.NaibuID = @NaibuID" &
                              " AND Mkanjo.ShiyoKbn = @ShiyoKbn" &
                              " ORDER BY Mkanjo.KamokuCodeChar ", exParams, New DacBase.GetDataSet(AddressOf GetZaiKanjoKamokuData), dataVersion)
        Else

            ' This must stay identical to the SQL above. The two branches differ only in the
            ' connection and transaction passed.
            Return ExecSelect(con, trans, "SELECT Mkanjo.JimushoID, Mkanjo.NaibuID, Mkanjo.KamokuNaibuID, Mkanjo.ShiyoKbn," &
                              " Mkanjo.KamokuCode, MKanjo.KamokuCodeChar, Mkanjo.HyojiName" &
                              " FROM M_ZaiKoteihiHiritsu AS Mkotei INNER JOIN M_ZaiKanjoKamoku AS Mkanjo" &
                              " ON Mkotei.KamokuNaibuID = Mkanjo.KamokuNaibuID" &
                              " AND Mkotei.NaibuID = Mkanjo.NaibuID" &
                              " AND Mkotei.JimushoID = Mkanjo.JimushoID" &
                              " AND Mkotei.KiKbn = @kikbn" &
                              " WHERE Mkanjo.JimushoID = @jimushoID" &
                              " AND Mkanjo.NaibuID = @NaibuID" &
                              " AND Mkanjo.ShiyoKbn = @ShiyoKbn" &
                              " ORDER BY Mkanjo.KamokuCodeChar ", exParams, New DacBase.GetDataSet(AddressOf GetZaiKanjoKamokuData), dataVersion)
        End If
    End Function

    ''' <summary>
    ''' Deletes the listed accounts of one client in a single statement. The array must hold at
    ''' least one ID. An empty array produces "IN ()", which SQL Server rejects as a syntax
    ''' error. Passing Nothing throws NullReferenceException at the first Length read.
    ''' </summary>
    Public Function DeleteInfo(jimushoID As String, komonsakiNaibuID As Integer, kamokuNaibuIDList As String(),
                    Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As Integer
        ' One named parameter per ID keeps the values out of the SQL text. Example: three IDs
        ' produce "IN (@KamokuNaibuID0,@KamokuNaibuID1,@KamokuNaibuID2)".
        Dim idParamNames As New List(Of String)
        ' For an empty array, Length - 1 is -1, so the loop body does not run and no names are
        ' produced.
        For i As Integer = 0 To kamokuNaibuIDList.Length - 1
            ' The index suffix makes each name unique. For example, index 10 gives
            ' @KamokuNaibuID10.
            idParamNames.Add("@KamokuNaibuID" & i.ToString())
        Next
        ' JimushoID and NaibuID limit the delete to one client. An ID in the array that
        ' belongs to another client is not removed.
        Dim sql As String = String.Format("DELETE FROM M_ZaiKanjoKamoku WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KamokuNaibuID IN ({0})", String.Join(",", idParamNames))

        ' A new collection holds the two client keys first, followed by one entry per ID.
        Dim params As New DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        ' komonsakiNaibuID binds to @NaibuID, the name the WHERE clause uses for the client key.
        params.Add("@NaibuID", komonsakiNaibuID)
        ' Names and values are paired by index, so this loop must cover the same range as the
        ' one that built the names. SQL Server accepts at most 2100 parameters per request;
        ' after @JimushoID and @NaibuID that leaves room for 2098 IDs. A duplicate ID still
        ' removes its row only once, and an ID with no matching row is ignored.
        For i As Integer = 0 To kamokuNaibuIDList.Length - 1
            ' Each value is the String element exactly as given. The code does not check for
            ' Nothing or blank elements before binding them.
            params.Add(idParamNames(i), kamokuNaibuIDList(i))
        Next

        Dim cnt As Integer
        If con Is Nothing Then
            ' cnt is returned exactly as ExecDelete gives it. The code does not compare it with
            ' the number of IDs passed.
            cnt = ExecDelete(sql, params, dataVersion)
        Else
            cnt = ExecDelete(con, trans, sql, params, dataVersion)
        End If
        Return cnt
    End Function

End Class
