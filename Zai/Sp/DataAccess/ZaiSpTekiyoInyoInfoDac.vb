' Reads a source client's tekiyo renso, shiwake jisho and hojo kamoku master rows, and runs two
' checks on that source data. Each Select method filters by office (JimushoID) and a client
' NaibuID. It either lets ExecSelect open its own access, or reuses the connection and transaction
' the caller passes. The private factory functions supply the empty DataSet each query's result is
' cast back to. InyoDataZeiritsuCheck and GetInvoiceKeikasochiUse each send one multi-statement
' SQL batch and return flag or count rows. Both test source rows against tax-rate or SeikyuKbn
' periods at a target date derived from the client's fiscal year end.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' Every query here takes the office from the caller's context or argument and the client ID as a
''' parameter, so only rows of that office and client are read or counted.
''' </summary>
Public Class ZaiSpTekiyoInyoInfoDac
    Inherits ZaiDacBase

    ''' <summary>
    ''' 摘要連想情報Dataset取得
    ''' </summary>
    Private Function GetTekiyoRensoData() As DataSet
        ' A new empty typed DataSet is built on each call of this factory, so separate queries do
        ' not share tables.
        Dim ds As New ZaiTekiyoRensoData()
        ' Maskテンプレートプロパティを使用するために大文字小文字を識別するように設定
        ds.M_ZaiTekiyoRenso.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' 仕訳辞書Dataset取得
    ''' </summary>
    Private Function GetShiwakeJishoData() As DataSet
        Dim ds As New ZaiShiwakeJishoData()
        ' Maskテンプレートプロパティを使用するために大文字小文字を識別できるように設定
        ds.M_ZaiShiwakeJisho.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' 補助科目Dataset取得
    ''' </summary>
    Private Function GetHojoKamokuData() As DataSet
        Dim ds As New ZaiHojoKamokuData()
        ' Maskテンプレートプロパティを使用するために大文字小文字を識別できるように設定
        ds.M_ZaiHojoKamoku.CaseSensitive = True

        Return ds
    End Function

    ''' <summary>
    ''' 摘要情報 依拠データ.税率情報チェック用 Dataset取得
    ''' </summary>
    Private Function GetInyodataZeiritsuCheck() As DataSet
        ' No columns are declared; the single table is left for the five flag columns that the
        ' check batch selects.
        Dim ds As New DataSet()
        ds.Tables.Add(New DataTable())
        Return ds
    End Function

    ''' <summary>
    ''' 摘要連想の摘要情報を取得します
    ''' </summary>
    Public Function SelectTekiyoRensoInfo(ByVal userContext As UserContextData, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As ZaiTekiyoRensoData
        ' パラメータの設定
        Dim param As New ParameterCollection()
        ' The office comes from the logged-in context while the client is the argument, so the
        ' caller chooses whose rows are read (GetData passes the source client).
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", naibuID)

        ' Rows come ordered by KamokuNaibuID, then RensoTekiyoNumber, so rows of the same account
        ' sit together in the returned table.
        Dim sql As String = _
              " SELECT * " _
            & " FROM " _
            & " 	M_ZaiTekiyoRenso " _
            & " WHERE " _
            & " 	JimushoID = @JimushoID AND " _
            & " 	NaibuID = @NaibuID " _
            & " ORDER BY " _
            & " 	KamokuNaibuID, " _
            & " 	RensoTekiyoNumber "

        ' With no connection only the SQL goes to the base class; with one, the read runs on that
        ' connection and the passed transaction, which may itself be Nothing.
        If IsNothing(con) Then
            Return DirectCast(MyBase.ExecSelect(sql, param, AddressOf GetTekiyoRensoData, userContext.SubSystemVersion), ZaiTekiyoRensoData)
        Else
            Return DirectCast(MyBase.ExecSelect(con, trans, sql, param, AddressOf GetTekiyoRensoData, userContext.SubSystemVersion), ZaiTekiyoRensoData)
        End If
    End Function

    ''' <summary>
    ''' 仕訳辞書の情報を取得します
    ''' </summary>
    Public Function SelectShiwakeJishoInfo(ByVal userContext As UserContextData, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As ZaiShiwakeJishoData
        ' パラメータの設定
        Dim param As New ParameterCollection()
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", naibuID)

        ' Ordered by EntryStyleKbn, then JishoID.
        Dim sql As String = _
              " SELECT * " _
            & " FROM " _
            & " 	M_ZaiShiwakeJisho " _
            & " 	WHERE " _
            & " 	JimushoID = @JimushoID AND " _
            & " 	NaibuID = @NaibuID " _
            & " ORDER BY " _
            & " 	EntryStyleKbn, " _
            & " 	JishoID "

        If IsNothing(con) Then
            Return DirectCast(MyBase.ExecSelect(sql, param, AddressOf GetShiwakeJishoData, userContext.SubSystemVersion), ZaiShiwakeJishoData)
        Else
            Return DirectCast(MyBase.ExecSelect(con, trans, sql, param, AddressOf GetShiwakeJishoData, userContext.SubSystemVersion), ZaiShiwakeJishoData)
        End If
    End Function

    ''' <summary>
    ''' 補助科目の情報を取得します
    ''' </summary>
    Public Function SelectHojoKamokuInfo(ByVal userContext As UserContextData, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As ZaiHojoKamokuData
        ' パラメータの設定
        Dim param As New ParameterCollection()
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", naibuID)

        ' Ordered by KamokuNaibuID, then HojoNaibuID; GetData calls this once for the source
        ' client and once for the current client.
        Dim sql As String = _
              " SELECT * " _
            & " FROM " _
            & " 	M_ZaiHojoKamoku " _
            & " WHERE " _
            & " 	JimushoID = @JimushoID AND " _
            & " 	NaibuID = @NaibuID " _
            & " 	ORDER BY " _
            & " 	KamokuNaibuID, " _
            & " 	HojoNaibuID "

        ' Same connection choice as the other Select methods: Nothing means a standalone read.
        If IsNothing(con) Then
            Return DirectCast(MyBase.ExecSelect(sql, param, AddressOf GetHojoKamokuData, userContext.SubSystemVersion), ZaiHojoKamokuData)
        Else
            Return DirectCast(MyBase.ExecSelect(con, trans, sql, param, AddressOf GetHojoKamokuData, userContext.SubSystemVersion), ZaiHojoKamokuData)
        End If
    End Function

    ''' <summary>
    ''' 摘要情報用、依拠データ税率チェックデータの取得
    ''' </summary>
    ''' <param name="inyoNaibuID">依拠元内部ID</param>
    ''' <param name="rensoKbn">摘要連想対象区分</param>
    ''' <param name="keyKbn">KEY摘要対象区分</param>
    ''' <param name="codeKbn">コード摘要連想対象区分</param>
    ''' <param name="jishoKbn">仕訳辞書対象区分</param>
    ''' <param name="hojoKbn">補助科目対象区分</param>
    Public Function InyoDataZeiritsuCheck(ByVal userContext As UserContextData, ByVal inyoNaibuID As Integer, ByVal rensoKbn As Boolean, ByVal keyKbn As Boolean, ByVal codeKbn As Boolean, ByVal jishoKbn As Boolean, ByVal hojoKbn As Boolean, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing) As DataSet

        ' @NaibuID is the current client and @InyoNaibuID the source being checked; only the hojo
        ' check uses both.
        Dim param As New ParameterCollection()
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@InyoNaibuID", inyoNaibuID)
        ' データコピーの対象は摘要情報の翌月以降になります
        param.Add("@TargetDate", DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 3, DateAdd(DateInterval.Day, 1, userContext.Komonsaki.ToJigyoNendo))))

        ' それぞれの件数を取得し、１件でもある場合にエラーとする
        Dim commandText As New System.Text.StringBuilder()
        ' All five counters start at 0, so a check whose flag is False leaves its column at 0 and
        ' never reports an error.
        commandText.Append("declare @renso int,@key int,@code int,@jisho int,@hojo int;")
        commandText.Append("select @renso=0,@key=0,@code=0,@jisho=0,@hojo=0;")
        ' 指定の対象日付での有効な消費税率区分を取得
        commandText.Append("declare @ZeiritsuData table (")
        ' DISTINCT keeps repeated rates from breaking the primary key. Japanese_BIN makes every
        ' match against ZeiRituKbn a binary comparison, so case or width variants of a code do not
        ' match.
        commandText.Append("ZeiritsuKbn char(1) collate Japanese_BIN primary key);")
        commandText.Append("insert into @ZeiritsuData ")
        commandText.Append("select distinct Zeiritsukbn from M_ZaiZeiritsu ")
        commandText.Append("where JimushoID=@JimushoID and ")
        ' A rate is valid when the target date lies inside its From–To range, ends included. If no
        ' rate is valid, the table is empty and every row not exempted below is counted.
        commandText.Append("@TargetDate between ZeiritsuTekiyoKikanFrom and ZeiritsuTekiyoKikanTo;")
        ' Renso, key and code checks share one shape and differ only in table and counter.
        If rensoKbn Then
            ' 摘要連想の消費税率区分がnullまたは*ではなく、M_ZaiZeiritsuの当該にない場合は0件処理
            commandText.Append("select @renso=count(*) from M_ZaiTekiyoRenso as t0 ")
            commandText.Append("where t0.JimushoID=@JimushoID and t0.Naibuid=@InyoNaibuID and t0.ZeiRituKbn is not null and t0.Zeiritukbn<>'*' and ")
            commandText.Append("not exists(select * from @ZeiritsuData as t1 where t1.ZeiritsuKbn=t0.ZeiRituKbn);")
        End If
        If keyKbn Then
            ' Key摘要の消費税率区分がnullまたは*ではなく、M_ZaiZeiritsuの当該にない場合は0件処理
            commandText.Append("select @key=count(*) from M_ZaiTekiyoKeyMeisai as t0 ")
            commandText.Append("where t0.JimushoID=@JimushoID and t0.Naibuid=@InyoNaibuID and t0.ZeiRituKbn is not null and t0.Zeiritukbn<>'*' and ")
            commandText.Append("not exists(select * from @ZeiritsuData as t1 where t1.ZeiritsuKbn=t0.ZeiRituKbn);")
        End If
        If codeKbn Then
            'コード摘要の消費税率区分がnullまたは*ではなく、M_ZaiZeiritsuの当該にない場合は0件処理
            commandText.Append("select @code=count(*) from M_ZaiTekiyoCode as t0 ")
            commandText.Append("where t0.JimushoID=@JimushoID and t0.Naibuid=@InyoNaibuID and t0.ZeiRituKbn is not null and t0.Zeiritukbn<>'*' and ")
            commandText.Append("not exists(select * from @ZeiritsuData as t1 where t1.ZeiritsuKbn=t0.ZeiRituKbn);")
        End If
        If jishoKbn Then
            ' 仕訳辞書明細の消費税率区分がM_ZaiZeiritsuの当該にない場合は0件処理
            commandText.Append("select @jisho=count(*) from M_ZaiShiwakeJishoMeisai as t0 ")
            ' Unlike the other checks, there is no null or '*' exemption. A line counts when
            ' either its Kari or its Kashi rate is missing from the valid set. A null rate never
            ' equals a table row, so such a line is counted too.
            commandText.Append("where t0.JimushoID=@JimushoID and t0.Naibuid=@InyoNaibuID and (")
            commandText.Append("not exists(select * from @ZeiritsuData as t1 where t1.ZeiritsuKbn=t0.KariZeiritsuKbn) or ")
            commandText.Append("not exists(select * from @ZeiritsuData as t2 where t2.ZeiritsuKbn=t0.KashiZeiritsuKbn));")
        End If
        If hojoKbn Then
            ' 補助科目の消費税率区分がnullまたは*ではなく、M_ZaiZeiritsuの当該にない場合は0件処理
            commandText.Append("select @hojo=count(*) from M_ZaiHojoKamoku as t0 ")
            commandText.Append("where t0.JimushoID=@JimushoID and t0.Naibuid=@InyoNaibuID and t0.ZeiRituKbn is not null and t0.Zeiritukbn<>'*' and ")
            ' A source hojo row with an invalid rate is still ignored when the current client
            ' (@NaibuID) already has the same KamokuNaibuID and HojoCode, so only rows the current
            ' client lacks are counted.
            commandText.Append("not exists(select * from @ZeiritsuData as t1 where t1.ZeiritsuKbn=t0.ZeiRituKbn) and ")
            commandText.Append("not exists(select * from M_ZaiHojoKamoku as t2 ")
            commandText.Append("where t2.JimushoID=t0.JimushoID and t2.NaibuID=@NaibuID and t2.KamokuNaibuID=t0.KamokuNaibuID and t2.HojoCode=t0.HojoCode);")
        End If

        ' Counts collapse into one row of 0/1 flags; for example, 3 bad renso rows give
        ' isRensoTekiyoError 1, and a skipped check gives 0.
        commandText.Append("select case @renso when 0 then 0 else 1 end isRensoTekiyoError, ")
        commandText.Append("case @key when 0 then 0 else 1 end isKeyTekiyoError, ")
        commandText.Append("case @code when 0 then 0 else 1 end isCodeTekiyoError, ")
        commandText.Append("case @jisho when 0 then 0 else 1 end isShiwakeJishoError, ")
        commandText.Append("case @hojo when 0 then 0 else 1 end isHojoError;")

        If (con Is Nothing) Then
            Return MyBase.ExecSelect(commandText.ToString(), param, AddressOf GetInyodataZeiritsuCheck, userContext.SubSystemVersion)
        Else
            Return MyBase.ExecSelect(con, trans, commandText.ToString(), param, AddressOf GetInyodataZeiritsuCheck, userContext.SubSystemVersion)
        End If

    End Function


    ''' <summary>
    ''' 依拠元の課税売上にて指定された店所にて使用されている経過措置Noを取得します。
    ''' </summary>
    ''' <param name="jimushoID"></param>
    ''' <param name="naibuID"></param>
    ''' <param name="isUseOutSide">適用期間外の使用をチェックする場合はTrue</param>
    ''' <param name="con"></param>
    ''' <param name="trans"></param>
    ''' <param name="dataVersion"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetInvoiceKeikasochiUse(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal isUseOutSide As Boolean, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As List(Of Integer)
        ' The office comes as an argument and the target date is computed in SQL, so no
        ' UserContextData is needed here.
        Dim param As New ParameterCollection()
        param.Add("@JimushoID", jimushoID)
        param.Add("@NaibuID", naibuID)

        Dim commandtextList As New List(Of String)()
        Dim commandtext As New System.Text.StringBuilder()

        ' common
        Dim target As String = _
            "declare @TargetDate datetime;" _
            & "select @TargetDate=dateadd(day, -1, dateadd(month, 3, dateadd(day, 1, ToJigyoNendo))) " _
            & "from M_CmmKomonsakiShoriKbn " _
            & "where JimushoID=@JimushoID and NaibuID=@NaibuID and SubSystemID='Zai';"

        ' These four tables all carry SeikyuKbn, so one template serves them; emptying the builder
        ' each pass stops earlier queries from piling up in it.
        For Each tableName As String In {"M_ZaiTekiyoRenso", "M_ZaiTekiyoKeyMeisai", "M_ZaiTekiyoCode", "M_ZaiHojoKamoku"}
            commandtext.Length = 0

            commandtext.AppendFormat("select count(*) as cnt from {0} as t0 ", tableName)
            ' The join matches a SeikyuKbn row whose From–To range holds the target date or whose
            ' UseOutSide is on or before it. The WHERE test on t1 then drops unmatched rows, so
            ' only matched rows count.
            commandtext.Append("left outer join M_ZaiSeikyuKbnInfo as t1 on ")
            commandtext.Append("t1.JimushoID=t0.JimushoID and t1.SeikyuKbn=t0.SeikyuKbn and ")
            commandtext.Append("(@TargetDate between t1.FromDate and t1.ToDate or @TargetDate>=t1.UseOutSide)")
            commandtext.Append("where t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and ")
            ' With isUseOutSide True, rows whose match has UseOutSide on or before the target date
            ' are counted; otherwise rows matched with ControlKbn '3' are counted.
            If isUseOutSide Then
                commandtext.Append("t1.UseOutSide<=@TargetDate ")
            Else
                commandtext.Append("t1.ControlKbn='3' ")
            End If

            commandtextList.Add(commandtext.ToString())
        Next

        ' ZaiShiwakeJishoMeisaiのみ
        commandtext.Length = 0

        ' Journal lines carry two codes, KariSeikyuKbn and KashiSeikyuKbn. Each gets its own join,
        ' and a line counts once when either side matches.
        commandtext.Append("select count(*) as cnt from M_ZaiShiwakeJishoMeisai as t0 ")
        commandtext.Append("left outer join M_ZaiSeikyuKbnInfo as t1 on ")
        commandtext.Append("t1.JimushoID=t0.JimushoID and t1.SeikyuKbn=t0.KariSeikyuKbn and ")
        commandtext.Append("(@TargetDate between t1.FromDate and t1.ToDate or @TargetDate>=t1.UseOutSide)")
        commandtext.Append("left outer join M_ZaiSeikyuKbnInfo as t2 on ")
        commandtext.Append("t2.JimushoID=t0.JimushoID and t2.SeikyuKbn=t0.KashiSeikyuKbn and ")
        commandtext.Append("(@TargetDate between t2.FromDate and t2.ToDate or @TargetDate>=t2.UseOutSide)")
        commandtext.Append("where t0.JimushoID=@JimushoID and t0.NaibuID=@NaibuID and ")
        If isUseOutSide Then
            commandtext.Append("(t1.UseOutSide<=@TargetDate or t2.UseOutSide<=@TargetDate) ")
        Else
            commandtext.Append("(t1.ControlKbn='3' or t2.ControlKbn='3') ") ' 適用期間内/適用期間外以外のチェック
        End If

        commandtextList.Add(commandtext.ToString())

        If con Is Nothing Then
            ' The date prefix comes first, then the five SELECTs joined by UNION ALL in the order
            ' renso, key meisai, code, hojo, shiwake jisho meisai. Each row yields one Integer in
            ' the list.
            Return MyBase.ExecSelect(CommandType.Text, target + String.Join(" union all ", commandtextList.ToArray()), _
                                     param, AddressOf GetCountRowConverter, 0) _
                .Cast(Of Integer)().ToList()
        Else
            Return MyBase.ExecSelect(con, trans, CommandType.Text, target + String.Join(" union all ", commandtextList.ToArray()), _
                                     param, AddressOf GetCountRowConverter, 0) _
                .Cast(Of Integer)().ToList()
        End If
    End Function

    ''' <summary>
    ''' Takes column 0 of each row, the cnt value, as a boxed Object that Cast(Of Integer) unboxes
    ''' in the caller.
    ''' </summary>
    Private Function GetCountRowConverter(ByVal reader As SqlDataReader) As Object
        Return reader(0)
    End Function

End Class
