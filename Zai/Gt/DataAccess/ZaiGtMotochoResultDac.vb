' Fetches the rows for the account and sub-account journal report, and a list of account IDs used
' in journal entries over a date range. SelectInfoGtMotocho turns a ZaiGtMotochoData filter and
' two integer switches into named parameters for the stored procedure UP_ZaiGtGetMotochoData.
' GetKamokuIndexGenkaHassei builds a SQL batch instead. That batch returns each KamokuNaibuID used
' on either side of the entries whose YosoKbn starts with the prefix set up for 'RangeSeizogenka'.
' GetKessanKbnValues expands its comma-separated KessanKbn condition into one parameter per value.
' Both methods run through ExecSelect from ZaiDacBase with a private factory for the DataSet, and
' the class keeps no fields, so calls do not affect each other.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>科目別補助科目別仕訳帳用データアクセスオブジェクトです。</summary>
Public Class ZaiGtMotochoResultDac
    Inherits ZaiDacBase

    ''' <summary>科目別補助科目別仕訳帳の情報を取得します。</summary>
    ''' <param name="userContext"></param>
    ''' <param name="syoriKbn">集計方法</param>
    ''' <param name="outputKbn">集計方法 区分 </param>
    ''' <param name="zaiGtMotocho"></param>
    ''' <param name="con">接続オブジェクト</param>
    ''' <param name="trans">トランザクションオブジェクト</param>
    ''' <param name="DataVersion">ブランチナンバー</param>
    ''' <param name="orderByFlg">並べ替えフラグ</param>
    ''' <returns>科目別補助科目別仕訳帳の値を設定したプロパティを含んだオブジェクト</returns>
    Public Function SelectInfoGtMotocho(ByVal userContext As Framework.Data.UserContextData, ByVal syoriKbn As Integer, ByVal outputKbn As Integer, ByVal zaiGtMotocho As Gt.Data.ZaiGtMotochoData, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, _
                               Optional ByVal DataVersion As Integer = 0, Optional ByVal orderByFlg As Boolean = False) As DataSet

        'ストアドプロシージャ名を設定
        Dim strSql As New StringBuilder
        ' EXECUTE passes these arguments by position, so the order of placeholders in this string
        ' must match the parameter order of UP_ZaiGtGetMotochoData. Each name also needs a cmd.Add
        ' with the same name below, or the batch fails on an undeclared variable. The numbered
        ' placeholders use two digits (@JiShiteiKamoku01), while the properties bound to them use
        ' one (JiShiteiKamoku1).
        strSql.Append("EXECUTE [dbo].[UP_ZaiGtGetMotochoData] @JimushoID ,@NaibuID ,@FromTsuki ,@ToTsuki ,@syoriKbn ,@outputKbn ,")
        strSql.Append("@KessanShiwakeKbn ,@KiKbn ,@JiKamokuCodeFrom ,@JiKamokuCodeTo ,@JiHojoCodeFrom ,@JiHojoCodeTo ,")
        strSql.Append("@JiBumonCodeFrom ,@JiBumonCodeTo ,@OutPutKamoku ,")
        strSql.Append("@JiShiteiKamoku01 ,@JiShiteiHojo01 ,@JiShiteiKamoku02 ,@JiShiteiHojo02 ,@JiShiteiKamoku03 ,@JiShiteiHojo03 ,")
        strSql.Append("@JiShiteiKamoku04 ,@JiShiteiHojo04 ,@JiShiteiKamoku05 ,@JiShiteiHojo05 ,@JiShiteiKamoku06 ,@JiShiteiHojo06 ,")
        strSql.Append("@JiShiteiKamoku07 ,@JiShiteiHojo07 ,@JiShiteiKamoku08 ,@JiShiteiHojo08 ,@JiShiteiKamoku09 ,@JiShiteiHojo09 ,")
        strSql.Append("@JiShiteiKamoku10 ,@JiShiteiHojo10 ,")
        strSql.Append("@ColorInputKbn ,@ColorZeiritsuKbn ,@ColorKazeiKbnFrom ,@ColorKazeiKbnTo ,@ColorSeikyuKbn, @DisableGokeiTenki")

        ' ===== 2015.09.28 PARAM DB OBJECT ENCODING UPD START ===== '
        '**** 20110622 nullの場合、空白に変換 START ****'
        If IsNothing(zaiGtMotocho.JiHojoCodeFrom) Then
            ' Only these string filters are normalised. JiKamokuCodeFrom/To, OutPutKamoku, the
            ' JiShiteiKamoku values, ColorKazeiKbnFrom/To and DisableGokeiTenki are bound as they
            ' stand.
            zaiGtMotocho.JiHojoCodeFrom = ""
        End If
        If IsNothing(zaiGtMotocho.JiHojoCodeTo) Then
            zaiGtMotocho.JiHojoCodeTo = ""
        End If
        If IsNothing(zaiGtMotocho.JiBumonCodeFrom) Then
            zaiGtMotocho.JiBumonCodeFrom = ""
        End If
        If IsNothing(zaiGtMotocho.JiBumonCodeTo) Then
            zaiGtMotocho.JiBumonCodeTo = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo1) Then
            zaiGtMotocho.JiShiteiHojo1 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo2) Then
            zaiGtMotocho.JiShiteiHojo2 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo3) Then
            zaiGtMotocho.JiShiteiHojo3 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo4) Then
            zaiGtMotocho.JiShiteiHojo4 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo5) Then
            zaiGtMotocho.JiShiteiHojo5 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo6) Then
            zaiGtMotocho.JiShiteiHojo6 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo7) Then
            zaiGtMotocho.JiShiteiHojo7 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo8) Then
            zaiGtMotocho.JiShiteiHojo8 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo9) Then
            zaiGtMotocho.JiShiteiHojo9 = ""
        End If
        If IsNothing(zaiGtMotocho.JiShiteiHojo10) Then
            zaiGtMotocho.JiShiteiHojo10 = ""
        End If
        If IsNothing(zaiGtMotocho.ColorInputKbn) Then
            zaiGtMotocho.ColorInputKbn = ""
        End If
        If IsNothing(zaiGtMotocho.ColorZeiritsuKbn) Then
            zaiGtMotocho.ColorZeiritsuKbn = ""

        End If
        If IsNothing(zaiGtMotocho.ColorSeikyuKbn) Then
            zaiGtMotocho.ColorSeikyuKbn = ""

        End If
        '**** 20110622 nullの場合、空白に変換 END ****'
        ' ===== 2015.09.28 PARAM DB OBJECT ENCODING UPD END ===== '

        'パラメータコレクションを初期化
        Dim cmd As New ParameterCollection
        ' The office and customer IDs come from userContext, not from zaiGtMotocho. A userContext
        ' whose Komonsaki is Nothing throws NullReferenceException here. syoriKbn and outputKbn
        ' are passed through unchanged from the arguments.
        cmd.Add("@JimushoID", userContext.JimushoID)
        cmd.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        cmd.Add("@FromTsuki", zaiGtMotocho.TsukiFrom)
        cmd.Add("@ToTsuki", zaiGtMotocho.TsukiTo)
        cmd.Add("@syoriKbn", syoriKbn)
        cmd.Add("@outputKbn", outputKbn)
        cmd.Add("@KessanShiwakeKbn", zaiGtMotocho.KessanShiwakeKbn)
        cmd.Add("@KiKbn", zaiGtMotocho.KiKbn)
        cmd.Add("@JiKamokuCodeFrom", zaiGtMotocho.JiKamokuCodeFrom)
        cmd.Add("@JiKamokuCodeTo", zaiGtMotocho.JiKamokuCodeTo)
        cmd.Add("@JiHojoCodeFrom", zaiGtMotocho.JiHojoCodeFrom)
        cmd.Add("@JiHojoCodeTo", zaiGtMotocho.JiHojoCodeTo)
        cmd.Add("@JiBumonCodeFrom", zaiGtMotocho.JiBumonCodeFrom)
        cmd.Add("@JiBumonCodeTo", zaiGtMotocho.JiBumonCodeTo)
        cmd.Add("@OutPutKamoku", zaiGtMotocho.OutPutKamoku)
        cmd.Add("@JiShiteiKamoku01", zaiGtMotocho.JiShiteiKamoku1)
        cmd.Add("@JiShiteiHojo01", zaiGtMotocho.JiShiteiHojo1)
        cmd.Add("@JiShiteiKamoku02", zaiGtMotocho.JiShiteiKamoku2)
        cmd.Add("@JiShiteiHojo02", zaiGtMotocho.JiShiteiHojo2)
        cmd.Add("@JiShiteiKamoku03", zaiGtMotocho.JiShiteiKamoku3)
        cmd.Add("@JiShiteiHojo03", zaiGtMotocho.JiShiteiHojo3)
        cmd.Add("@JiShiteiKamoku04", zaiGtMotocho.JiShiteiKamoku4)
        cmd.Add("@JiShiteiHojo04", zaiGtMotocho.JiShiteiHojo4)
        cmd.Add("@JiShiteiKamoku05", zaiGtMotocho.JiShiteiKamoku5)
        cmd.Add("@JiShiteiHojo05", zaiGtMotocho.JiShiteiHojo5)
        cmd.Add("@JiShiteiKamoku06", zaiGtMotocho.JiShiteiKamoku6)
        cmd.Add("@JiShiteiHojo06", zaiGtMotocho.JiShiteiHojo6)
        cmd.Add("@JiShiteiKamoku07", zaiGtMotocho.JiShiteiKamoku7)
        cmd.Add("@JiShiteiHojo07", zaiGtMotocho.JiShiteiHojo7)
        cmd.Add("@JiShiteiKamoku08", zaiGtMotocho.JiShiteiKamoku8)
        cmd.Add("@JiShiteiHojo08", zaiGtMotocho.JiShiteiHojo8)
        cmd.Add("@JiShiteiKamoku09", zaiGtMotocho.JiShiteiKamoku9)
        cmd.Add("@JiShiteiHojo09", zaiGtMotocho.JiShiteiHojo9)
        cmd.Add("@JiShiteiKamoku10", zaiGtMotocho.JiShiteiKamoku10)
        cmd.Add("@JiShiteiHojo10", zaiGtMotocho.JiShiteiHojo10)
        cmd.Add("@ColorInputKbn", zaiGtMotocho.ColorInputKbn)
        cmd.Add("@ColorZeiritsuKbn", zaiGtMotocho.ColorZeiritsuKbn)
        cmd.Add("@ColorKazeiKbnFrom", zaiGtMotocho.ColorKazeiKbnFrom)
        cmd.Add("@ColorKazeiKbnTo", zaiGtMotocho.ColorKazeiKbnTo)
        cmd.Add("@ColorSeikyuKbn", zaiGtMotocho.ColorSeikyuKbn)
        cmd.Add("@DisableGokeiTenki", zaiGtMotocho.DisableGokeiTenki)

        'データセットコマンドを行う
        If con Is Nothing Then
            ' With no connection, the overload without one is used. Otherwise the call runs on the
            ' caller's connection and trans, which may still be Nothing. GetCZaiMotochoData is
            ' handed over as the DataSet factory, and DataVersion is forwarded as given.
            Return ExecSelect(strSql.ToString, cmd, AddressOf GetCZaiMotochoData, DataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, cmd, AddressOf GetCZaiMotochoData, DataVersion)
        End If

    End Function

    ' ===== 2017.05.30 FR9/GrpB/HKB-2700903 科目別補助科目別仕訳帳・期間指定表示、条件計式 属性による変更(表示されない)対応 START ===== '
    ''' <summary>取得したレコードを格納するデータセットを返します（現金出納帳）</summary>
    ''' <returns>キーワードデータセット</returns>
    ''' <remarks></remarks>
    Private Function GetCZaiMotochoData() As DataSet
        'データセットの作成
        Dim data As New CZaiMotochoResultData
        ' 大文字、小文字が正しく取り込めないので変更して取り込む
        data.CaseSensitive = True
        ' The typed CZaiMotochoResultData goes back as a plain DataSet. With CaseSensitive set,
        ' ADO.NET string comparisons in Select, sorting, filtering and constraints on this DataSet
        ' distinguish upper and lower case.
        Return data

    End Function
    ' ===== 2017.05.30 FR9/GrpB/HKB-2700903 科目別補助科目別仕訳帳・期間指定表示、条件計式 属性による変更(表示されない)対応 END ===== '

    Function GetKamokuIndexGenkaHassei(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal fromDate As Date, ByVal toDate As Date, ByVal kessanKbnConditions As String, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet

        '決算区分の条件をパラメータに変換
        Dim kessanKbnValues As List(Of String) = GetKessanKbnValues(kessanKbnConditions)
        ' Each condition value gets its own parameter name. For "'0','1'" the values are 0 and 1,
        ' which gives @KessanKbn0 and @KessanKbn1, joined as "@KessanKbn0,@KessanKbn1" for both IN
        ' lists. The values themselves are bound as parameters and never written into the SQL
        ' text.
        Dim kessanKbnParams As New List(Of String)
        For i As Integer = 0 To kessanKbnValues.Count - 1
            kessanKbnParams.Add("@KessanKbn" & i.ToString())
        Next
        Dim kessanKbnList As String = String.Join(",", kessanKbnParams)

        'ストアドプロシージャ名を設定
        Dim strSql As New StringBuilder
        ' Moves the end date to 3 ms before the next midnight, so the inclusive BETWEEN below
        ' covers the whole toDate day. A toDate at 00:00 becomes 23:59:59.997 of the same day, the
        ' last instant a SQL Server datetime holds before midnight.
        strSql.Append("SET @Todate=DATEADD(millisecond, -3, DATEADD(day, 1, @Todate));")
        strSql.Append("DECLARE @RangeSeizogenkaYosoKbn VARCHAR(14);")
        ' Reads the YosoKbn of this office's RangeSeizogenka entry with KamokuKbn '0' (looked up
        ' by JimushoID only, not NaibuID) and appends '%' to make a prefix pattern. A YosoKbn of
        ' "AB" matches "AB", "AB1" and so on, and the variable keeps at most 14 characters. If no
        ' row matches, the variable stays NULL, LIKE NULL is never true, and the batch returns no
        ' rows.
        strSql.Append("SELECT @RangeSeizogenkaYosoKbn=YosoKbn + '%' ")
        ' 2016.01.08 BTS取込 振興業務 GTのみ プロダクト向
        'HLGA-1909535 GIVプロチケット【対応バージョン】:Ver.4.0.3.1 START
        strSql.Append("FROM M_ZaiYosoShikibetsu ")
        strSql.Append("WHERE JimushoID=@JimushoID AND KamokuKbn='0' and ")
        strSql.Append("YosoShikibetsuID='RangeSeizogenka';")
        'HLGA-1909535 GIVプロチケット【対応バージョン】:Ver.4.0.3.1 E N D
        strSql.Append("SELECT DISTINCT KamokuNaibuID FROM (")
        ' The KariKamokuNaibuID and KashiKamokuNaibuID sides are collected by two subqueries that
        ' differ only in that column. UNION ALL keeps duplicates, and the outer DISTINCT then
        ' drops an ID that appears on both sides, so each KamokuNaibuID comes back once.
        strSql.Append("  SELECT DISTINCT KariKamokuNaibuID AS KamokuNaibuID ")
        strSql.Append("  FROM M_ZaiShiwakeDenpyo AS t0 ")
        ' Joins each entry to its account on office, NaibuID and account ID, so that the YosoKbn
        ' filter applies to the account on this side of the entry.
        strSql.Append("  LEFT OUTER JOIN M_ZaiKanjoKamoku AS t1 ON ")
        strSql.Append("    t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND ")
        strSql.Append("    t1.KamokuNaibuID=t0.KariKamokuNaibuID ")
        strSql.Append("  WHERE t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        strSql.Append("    t0.DenpyoDate BETWEEN @FromDate AND @ToDate AND ")
        ' Only rows with DeleteKbn 0 and a KessanKbn in the generated list count. Both halves must
        ' keep the same filters, or one side would count rows the other skips.
        strSql.Append("    t0.DeleteKbn=0 AND ")
        strSql.AppendFormat("    t0.KessanKbn IN({0}) AND ", kessanKbnList)
        strSql.Append("    t1.YosoKbn LIKE @RangeSeizogenkaYosoKbn ")
        strSql.Append("UNION ALL ")
        strSql.Append("  SELECT DISTINCT KashiKamokuNaibuID AS KamokuNaibuID ")
        strSql.Append("  FROM M_ZaiShiwakeDenpyo AS t0 ")
        strSql.Append("  LEFT OUTER JOIN M_ZaiKanjoKamoku AS t1 ON ")
        strSql.Append("    t1.JimushoID=t0.JimushoID AND t1.NaibuID=t0.NaibuID AND ")
        strSql.Append("    t1.KamokuNaibuID=t0.KashiKamokuNaibuID ")
        strSql.Append("  WHERE t0.JimushoID=@JimushoID AND t0.NaibuID=@NaibuID AND ")
        strSql.Append("    t0.DenpyoDate BETWEEN @FromDate AND @ToDate AND ")
        strSql.Append("    t0.DeleteKbn=0 AND ")
        strSql.AppendFormat("    t0.KessanKbn IN({0}) AND ", kessanKbnList)
        strSql.Append("    t1.YosoKbn LIKE @RangeSeizogenkaYosoKbn ")
        strSql.Append(") AS t;")

        'パラメータコレクションを初期化
        Dim cmd As New ParameterCollection
        ' @FromDate is bound as given, while the batch moves @ToDate to the end of its day. A time
        ' part on fromDate therefore still excludes entries earlier that day.
        cmd.Add("@JimushoID", jimushoID)
        cmd.Add("@NaibuID", naibuID)
        cmd.Add("@FromDate", fromDate)
        cmd.Add("@ToDate", toDate)
        ' Binds each value to the name generated for it in the same order, so @KessanKbn0 gets the
        ' first value of the condition string.
        For i As Integer = 0 To kessanKbnValues.Count - 1
            cmd.Add(kessanKbnParams(i), kessanKbnValues(i))
        Next

        If con Is Nothing Then
            ' Uses the same connection choice as SelectInfoGtMotocho, with
            ' GetKamokuIndexGenkaHasseiData as the DataSet factory.
            Return ExecSelect(strSql.ToString, cmd, AddressOf GetKamokuIndexGenkaHasseiData, DataVersion)
        Else
            Return ExecSelect(con, trans, strSql.ToString, cmd, AddressOf GetKamokuIndexGenkaHasseiData, DataVersion)
        End If
    End Function

    ''' <summary>カンマ区切りの決算区分条件を個々の値に分割します。</summary>
    Private Shared Function GetKessanKbnValues(ByVal kessanKbnConditions As String) As List(Of String)
        ' Splits on commas, trims blanks and then single quotes, and drops empty items. For
        ' example, " '0', '1' ,," yields "0" and "1", and Nothing yields an empty list. Quotes are
        ' stripped only at the ends, so a quote inside a value is kept.
        Dim values As New List(Of String)
        If kessanKbnConditions Is Nothing Then
            Return values
        End If
        For Each item As String In kessanKbnConditions.Split(","c)
            Dim value As String = item.Trim().Trim("'"c)
            If value.Length > 0 Then
                values.Add(value)
            End If
        Next
        Return values
    End Function

    ''' <summary>
    ''' Builds a DataSet with one table named "Table", the name DataAdapter.Fill gives the first
    ''' result set by default. The batch returns one result set with the single KamokuNaibuID
    ''' column, and CaseSensitive is set as in GetCZaiMotochoData.
    ''' </summary>
    Private Function GetKamokuIndexGenkaHasseiData() As System.Data.DataSet
        Dim data As New DataSet
        Dim table As DataTable
        table = data.Tables.Add()
        table.TableName = "Table"
        data.CaseSensitive = True

        Return data
    End Function
End Class
