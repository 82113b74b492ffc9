' Reads project-total balance data for the current office and client from SQL Server table-valued
' functions, and writes one department's amounts back to M_ZaiProjectKamokuZandaka. Each of the
' three select methods builds a fixed column list over a dbo function, binds parameters taken from
' the user context and its arguments, and passes a factory delegate to the inherited ExecSelect so
' the rows land in a typed DataSet whose table is case-sensitive. WriteData takes the DataSet that
' SelectData returns and turns one department's rows into a single SQL batch. That batch stages
' the amounts in a table variable, then updates, inserts and deletes table rows. Every public
' method runs on a connection and transaction the caller supplies. When con is Nothing, the select
' methods call the ExecSelect overload that takes no connection, and WriteData opens, commits and
' disposes its own connection and transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports System.Text
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Pj.Data


'----------------------------------------------------------------------
' <summary>
' 財産整理プロジェクト計算関連のデータアクセス用クラス
' </summary>
' <remarks>
' </remarks>
'----------------------------------------------------------------------
Public Class ZaiPjZandakaResultDac
    Inherits DacBase

#Region "プロジェクト計_計算科目（クライアント処理用）情報の取得"
    '----------------------------------------------------------------------
    ' <summary>
    ' プロジェクト計_計算科目（クライアント処理用）情報の取得
    ' </summary>
    ' <param name="userContext">ユーザコンテキスト情報</param>
    ' <param name="kiKbn">期区分</param>
    ' <param name="gokeiKamokuKbn">合計科目区分</param>
    ' <param name="kessanShiwake">決算仕訳</param>
    ' <param name="haifuFlg">配賦科目累計使用</param>
    ' <param name="kansetsuhiMeisaiFlg">間接費明細使用フラグ</param>
    ' <param name="fromBumonCode">From部門コード</param>
    ' <param name="toBumonCode">To部門コード</param>
    ' <param name="dataVersion">データバージョンモード</param>
    ' <returns>プロジェクト計_計算科目（クライアント処理用）情報DataSet</returns>
    ' <remarks>
    ' </remarks>
    '----------------------------------------------------------------------
    Public Function SelectData(ByVal userContext As UserContextData, _
                               ByVal kiKbn As String, _
                               ByVal gokeiKamokuKbn As Boolean, _
                               ByVal kessanShiwake As Boolean, _
                               ByVal haifuFlg As Boolean, _
                               ByVal kansetsuhiMeisaiFlg As Boolean, _
                               ByVal fromBumonCode As String, _
                               ByVal toBumonCode As String, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) _
                                    As CZaiProjectGokeiZandakaData
        ' SQL生成
        Dim selectSQL As New StringBuilder
        ' The fixed columns are followed by thirteen numbered groups of six amounts each.
        ' WriteData reads KarikataHasseiGaku1..13 and KashikataHasseiGaku1..13 by building the
        ' column name from the loop index, so renaming or removing any of these numbered columns
        ' breaks WriteData at run time rather than at compile time.
        selectSQL.Append("SELECT ")
        selectSQL.Append("    JimushoID, ")
        selectSQL.Append("    NaibuID, ")
        selectSQL.Append("    BumonNaibuID, ")
        selectSQL.Append("    BumonCode, ")
        selectSQL.Append("    BumonName, ")
        selectSQL.Append("    KamokuKbn, ")
        selectSQL.Append("    GokeiNaibuID, ")
        selectSQL.Append("    GokeiCode, ")
        selectSQL.Append("    GokeiCodeChar, ")
        selectSQL.Append("    GokeiHyojiName, ")
        selectSQL.Append("    YosoKbn, ")
        selectSQL.Append("    KariKashiKbn, ")
        selectSQL.Append("    HyoKbn, ")
        selectSQL.Append("    LevelKbn, ")
        selectSQL.Append("    SeifuKbn, ")
        selectSQL.Append("    ShukeisakiNaibuID, ")
        selectSQL.Append("    KiKbn, ")
        ' WriteData uses KishuZandaka as the amount for month 0. It splits the value into a debit
        ' or credit side by its sign and the row's KariKashiKbn.
        selectSQL.Append("    KishuZandaka, ")
        selectSQL.Append("    HaifuKishuZandaka, ")
        selectSQL.Append("    KarikataHasseiGaku1, ")
        selectSQL.Append("    KashikataHasseiGaku1, ")
        selectSQL.Append("    HasseiGaku1, ")
        selectSQL.Append("    Zandaka1, ")
        selectSQL.Append("    HaifuHasseiGaku1, ")
        selectSQL.Append("    HaifuRuikeiGaku1, ")
        selectSQL.Append("    KarikataHasseiGaku2, ")
        selectSQL.Append("    KashikataHasseiGaku2, ")
        selectSQL.Append("    HasseiGaku2, ")
        selectSQL.Append("    Zandaka2, ")
        selectSQL.Append("    HaifuHasseiGaku2, ")
        selectSQL.Append("    HaifuRuikeiGaku2, ")
        selectSQL.Append("    KarikataHasseiGaku3, ")
        selectSQL.Append("    KashikataHasseiGaku3, ")
        selectSQL.Append("    HasseiGaku3, ")
        selectSQL.Append("    Zandaka3, ")
        selectSQL.Append("    HaifuHasseiGaku3, ")
        selectSQL.Append("    HaifuRuikeiGaku3, ")
        selectSQL.Append("    KarikataHasseiGaku4, ")
        selectSQL.Append("    KashikataHasseiGaku4, ")
        selectSQL.Append("    HasseiGaku4, ")
        selectSQL.Append("    Zandaka4, ")
        selectSQL.Append("    HaifuHasseiGaku4, ")
        selectSQL.Append("    HaifuRuikeiGaku4, ")
        selectSQL.Append("    KarikataHasseiGaku5, ")
        selectSQL.Append("    KashikataHasseiGaku5, ")
        selectSQL.Append("    HasseiGaku5, ")
        selectSQL.Append("    Zandaka5, ")
        selectSQL.Append("    HaifuHasseiGaku5, ")
        selectSQL.Append("    HaifuRuikeiGaku5, ")
        selectSQL.Append("    KarikataHasseiGaku6, ")
        selectSQL.Append("    KashikataHasseiGaku6, ")
        selectSQL.Append("    HasseiGaku6, ")
        selectSQL.Append("    Zandaka6, ")
        selectSQL.Append("    HaifuHasseiGaku6, ")
        selectSQL.Append("    HaifuRuikeiGaku6, ")
        selectSQL.Append("    KarikataHasseiGaku7, ")
        selectSQL.Append("    KashikataHasseiGaku7, ")
        selectSQL.Append("    HasseiGaku7, ")
        selectSQL.Append("    Zandaka7, ")
        selectSQL.Append("    HaifuHasseiGaku7, ")
        selectSQL.Append("    HaifuRuikeiGaku7, ")
        selectSQL.Append("    KarikataHasseiGaku8, ")
        selectSQL.Append("    KashikataHasseiGaku8, ")
        selectSQL.Append("    HasseiGaku8, ")
        selectSQL.Append("    Zandaka8, ")
        selectSQL.Append("    HaifuHasseiGaku8, ")
        selectSQL.Append("    HaifuRuikeiGaku8, ")
        selectSQL.Append("    KarikataHasseiGaku9, ")
        selectSQL.Append("    KashikataHasseiGaku9, ")
        selectSQL.Append("    HasseiGaku9, ")
        selectSQL.Append("    Zandaka9, ")
        selectSQL.Append("    HaifuHasseiGaku9, ")
        selectSQL.Append("    HaifuRuikeiGaku9, ")
        selectSQL.Append("    KarikataHasseiGaku10, ")
        selectSQL.Append("    KashikataHasseiGaku10, ")
        selectSQL.Append("    HasseiGaku10, ")
        selectSQL.Append("    Zandaka10, ")
        selectSQL.Append("    HaifuHasseiGaku10, ")
        selectSQL.Append("    HaifuRuikeiGaku10, ")
        selectSQL.Append("    KarikataHasseiGaku11, ")
        selectSQL.Append("    KashikataHasseiGaku11, ")
        selectSQL.Append("    HasseiGaku11, ")
        selectSQL.Append("    Zandaka11, ")
        selectSQL.Append("    HaifuHasseiGaku11, ")
        selectSQL.Append("    HaifuRuikeiGaku11, ")
        selectSQL.Append("    KarikataHasseiGaku12, ")
        selectSQL.Append("    KashikataHasseiGaku12, ")
        selectSQL.Append("    HasseiGaku12, ")
        selectSQL.Append("    Zandaka12, ")
        selectSQL.Append("    HaifuHasseiGaku12, ")
        selectSQL.Append("    HaifuRuikeiGaku12, ")
        selectSQL.Append("    KarikataHasseiGaku13, ")
        selectSQL.Append("    KashikataHasseiGaku13, ")
        selectSQL.Append("    HasseiGaku13, ")
        selectSQL.Append("    Zandaka13, ")
        selectSQL.Append("    HaifuHasseiGaku13, ")
        selectSQL.Append("    HaifuRuikeiGaku13, ")
        ' RowVersion, LastUpdateUserID and LastUpdateTime are returned with each row. Nothing in
        ' this class reads them back or checks RowVersion when writing.
        selectSQL.Append("    RowVersion, ")
        selectSQL.Append("    LastUpdateUserID, ")
        selectSQL.Append("    LastUpdateTime ")
        selectSQL.Append("FROM ")
        ' All nine values, including the department range, go straight to the function as
        ' arguments. Filtering happens inside the function, unlike SelectYosoZandakaData, which
        ' builds its own WHERE clause over the function result.
        selectSQL.Append("    dbo.UF_ZaiPjGetGokeiZandakaInfo(@JimushoID, ")
        selectSQL.Append("                                @NaibuID, ")
        selectSQL.Append("                                @KiKbn, ")
        selectSQL.Append("                                @GokeiKamokuKbn, ")
        selectSQL.Append("                                @KessanShiwake, ")
        selectSQL.Append("                                @HaifuFlg, ")
        selectSQL.Append("                                @KansetsuhiMeisaiFlg, ")
        selectSQL.Append("                                @FromBumonCode, ")
        selectSQL.Append("                                @ToBumonCode) ")
        ' Rows come back grouped by department, and within a department they are ordered by the
        ' character form of the total-account code.
        selectSQL.Append("ORDER BY ")
        selectSQL.Append("    BumonCode, GokeiCodeChar ")

        ' パラメータ設定
        Dim dalParam As New DacBase.ParameterCollection
        ' JimushoID and NaibuID come from userContext rather than from arguments. This scopes
        ' every query in this class to the office and the Komonsaki of the calling user.
        dalParam.Add("@JimushoID", userContext.JimushoID)                   ' 事務所ID
        dalParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)             ' 項目内部ID
        dalParam.Add("@KiKbn", kiKbn)                                       ' 期区分
        dalParam.Add("@GokeiKamokuKbn", gokeiKamokuKbn)                     ' 合計科目区分
        dalParam.Add("@KessanShiwake", kessanShiwake)                       ' 決算仕訳
        dalParam.Add("@HaifuFlg", haifuFlg)                                 ' 配賦科目累計使用
        dalParam.Add("@KansetsuhiMeisaiFlg", kansetsuhiMeisaiFlg)           ' 間接費明細使用フラグ
        ' Both range bounds are passed as given, with no empty-string check. How an empty or
        ' Nothing bound is treated is therefore decided by ParameterCollection and the SQL
        ' function.
        dalParam.Add("@FromBumonCode", fromBumonCode)                       ' From部門コード
        dalParam.Add("@ToBumonCode", toBumonCode)                           ' To部門コード

        ' Without a connection, the overload that takes none is used. Otherwise the caller's
        ' connection and transaction are used, and trans may be Nothing. The CType cast relies on
        ' ExecSelect returning the DataSet that the factory delegate created.
        If con Is Nothing Then
            Return CType(ExecSelect(selectSQL.ToString, dalParam, AddressOf CreateProjectGokeiZandakaDataSet, dataVersion), _
                         CZaiProjectGokeiZandakaData)
        Else
            Return CType(ExecSelect(con, trans, selectSQL.ToString, dalParam, AddressOf CreateProjectGokeiZandakaDataSet, dataVersion), _
                         CZaiProjectGokeiZandakaData)
        End If
    End Function

    '----------------------------------------------------------------------
    ' <summary>
    ' プロジェクト計_計算科目（クライアント処理用）情報DataSet生成
    ' </summary>
    ' <returns>プロジェクト計_計算科目（クライアント処理用）情報DataSet</returns>
    ' <remarks>
    ' </remarks>
    '----------------------------------------------------------------------
    Private Function CreateProjectGokeiZandakaDataSet() As DataSet
        ' This method is invoked only through the delegate handed to ExecSelect, which gives it an
        ' empty typed DataSet to fill. Setting CaseSensitive on the table makes string comparisons
        ' in DataTable.Select filters and sorts case-sensitive. That includes the Select call that
        ' WriteData runs on this same table.
        Dim DataSet As New CZaiProjectGokeiZandakaData

        ' DataTableの大文字/小文字の区別を有効にする
        DataSet.C_ZaiProjectGokeiZandaka.CaseSensitive = True

        Return DataSet
    End Function
#End Region

#Region "プロジェクト計_計算科目の情報の更新"

    ''' <summary>
    ''' Writes the amounts of one department, taken from a DataSet previously returned by
    ''' SelectData, into M_ZaiProjectKamokuZandaka. Only rows with KiKbn '1' are touched. Each total
    ''' account contributes up to fourteen month slots, 0 through 13. The whole change is sent as
    ''' one SQL batch. Any exception is rethrown after this method rolls back the transaction it
    ''' owns, if it owns one.
    ''' </summary>
    Public Sub WriteData( _
        ByVal userContext As UserContextData, _
        ByVal bumonNaibuID As Integer, _
        ByVal zaiProjectGokeiZandakaDS As CZaiProjectGokeiZandakaData, _
        Optional ByVal con As SqlConnection = Nothing, _
        Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal dataVersion As Integer = 0 _
        )

        ' True only when this method created the connection. It is the single switch that decides
        ' whether to commit, roll back and dispose here; a caller's connection and transaction are
        ' never finished by this method.
        Dim conIsMe As Boolean
        ' Holds either the transaction begun here or the caller's trans. It stays Nothing if Open
        ' or BeginTransaction throws, and it is Nothing when the caller passes a connection
        ' without a transaction.
        Dim transIsMe As SqlTransaction

        Try
            ' 引数のコネクションとトランザクションがNothingの場合、自らがコネクションとトランザクションを作る
            If con Is Nothing Then
                conIsMe = True

                ' The connection is created by name through Connection.Create. It is opened and
                ' given a transaction immediately, so the update, insert and delete in the batch
                ' commit or roll back together.
                con = Connection.Create("Pap05DB")
                con.Open()
                transIsMe = con.BeginTransaction

            Else
                ' With a caller-supplied connection, the batch runs in whatever transaction the
                ' caller passed, and the caller stays responsible for committing it.
                conIsMe = False
                transIsMe = trans
            End If

            '----------------------------------------------------------------------
            Dim tmpSQL As New StringBuilder
            Dim gokeiCodeSQLStr As StringBuilder
            Dim dalParam As DacBase.ParameterCollection
            '----------------------------------------------------------------------

            tmpSQL.Append("declare @dataTable table ( ")
            ' KamokuNaibuID receives the row's GokeiNaibuID. Tsukisu holds the month slot from 0
            ' to 13. Both amounts are declared with scale 0, so the staged values are whole
            ' numbers.
            tmpSQL.Append("  KamokuNaibuID   int,")
            tmpSQL.Append("  Tsukisu		    int,")
            tmpSQL.Append("  KariHassei	    decimal(19,0),")
            tmpSQL.Append("  KashiHassei	    decimal(19,0));")

            '----------------------------------------------------------------------
            '  SQL文 組み立て 
            ' 部門科目累計用データの迂回処理にて一度テーブル型変数に 
            ' 格納します。
            '----------------------------------------------------------------------
            gokeiCodeSQLStr = New StringBuilder
            ' The filter text is built by formatting the integer bumonNaibuID directly into it.
            ' Only rows for that department with KamokuKbn '0' and KiKbn '1' are kept, sorted by
            ' GokeiCodeChar. An empty result leaves the staging SQL empty.
            Dim gokeiCodeDr() As DataRow = _
                zaiProjectGokeiZandakaDS.C_ZaiProjectGokeiZandaka.Select( _
                    String.Format("BumonNaibuID={0} AND KamokuKbn='0' AND KiKbn='1'", _
                                  bumonNaibuID), _
                    "GokeiCodeChar ASC")

            Dim gokeiRow As CZaiProjectGokeiZandakaData.C_ZaiProjectGokeiZandakaRow

            ' Each selected row produces up to fourteen staged rows. A slot is staged only when at
            ' least one of its two amounts is nonzero.
            For i As Integer = 0 To gokeiCodeDr.Length - 1

                gokeiRow = gokeiCodeDr(i)

                ' Slot 0 stands for the carried-over balance taken from KishuZandaka. Slots 1 to
                ' 13 map to the numbered column groups that SelectData returns.
                For j As Integer = 0 To 13
                    Dim kariHassei As Decimal = 0
                    Dim kashiHassei As Decimal = 0

                    ' The opening balance is placed on one side only, as an absolute value. For
                    ' example, KariKashiKbn "0" with 200 gives kari 200, and "1" with -300 gives
                    ' kari 300. "0" with -500 gives kashi 500, and so does any KariKashiKbn other
                    ' than "0" or "1".
                    If j = 0 Then
                        ' 月数が 0 の時の取扱い（前期繰越残高）
                        If (gokeiRow.KariKashiKbn.Equals("0") AndAlso gokeiRow.KishuZandaka >= 0) OrElse _
                           (gokeiRow.KariKashiKbn.Equals("1") AndAlso gokeiRow.KishuZandaka < 0) Then
                            ' (貸借区分 = 借 and 繰越残高が 0 以上) or (貸借区分 = 貸 and 繰越残高が 0 未満) ⇒ 借方発生額へ
                            kariHassei = Math.Abs(gokeiRow.KishuZandaka)
                        Else
                            ' 上記以外 ⇒ 貸方発生額へ
                            kashiHassei = Math.Abs(gokeiRow.KishuZandaka)
                        End If
                    Else
                        ' The column name is built from the index, so j = 3 reads
                        ' KarikataHasseiGaku3 and KashikataHasseiGaku3. Both values pass through
                        ' NullReplace.NDec before they are compared with zero.
                        kariHassei = NullReplace.NDec(gokeiRow("KarikataHasseiGaku" & j))
                        kashiHassei = NullReplace.NDec(gokeiRow("KashikataHasseiGaku" & j))
                    End If

                    ' Slots whose debit and credit are both zero are not staged. Skipping a slot
                    ' here matters later: the delete at the end can then remove that slot's
                    ' existing table row, because the row has no match in @dataTable.
                    If kariHassei <> 0 OrElse kashiHassei <> 0 Then
                        ' "union all" is written only between select fragments, so the combined
                        ' text is a valid row source for the insert into @dataTable.
                        If gokeiCodeSQLStr.Length >= 1 Then
                            gokeiCodeSQLStr.Append("union all ")
                        End If
                        ' The values are formatted into the SQL text instead of being bound as
                        ' parameters. For example, GokeiNaibuID 101, month 4, debit 1500 and
                        ' credit 0 give "select 101,4,1500,0 ".
                        gokeiCodeSQLStr.AppendFormat( _
                              "select {0},{1},{2},{3} ", _
                              gokeiRow.GokeiNaibuID, j, kariHassei, kashiHassei)
                    End If
                Next

            Next

            ' When nothing was staged, the insert into the table variable is omitted and
            ' @dataTable stays empty. The update and insert then affect no rows. The delete still
            ' removes this department's month-0 rows, and its other-month rows whose two
            ' KessanNashi amounts are zero.
            If gokeiCodeSQLStr.Length >= 1 Then
                tmpSQL.Append("insert into @dataTable ")
                tmpSQL.Append(gokeiCodeSQLStr)
                tmpSQL.Append(";")
            End If

            ' 月数 = 0 の項目を自動更新として処理する
            tmpSQL.Append("update M_ZaiProjectKamokuZandaka set ")
            ' Every matched row gets the staged debit and credit. The KessanNashi columns are
            ' overwritten only for month 0; for months 1 to 13 they keep their stored values.
            tmpSQL.Append("  KarikataHasseiGaku=t0.KariHassei,kashikataHasseigaku = t0.KashiHassei,")
            tmpSQL.Append("  KarikataHasseiGakuKessanNashi =case t0.Tsukisu when 0 then t0.KariHassei ")
            tmpSQL.Append("      else [M_ZaiProjectKamokuZandaka].KarikataHasseiGakuKessanNashi  end,")
            tmpSQL.Append("  KashikataHasseiGakuKessanNashi=case t0.Tsukisu when 0 then t0.KashiHassei ")
            tmpSQL.Append("      else [M_ZaiProjectKamokuZandaka].KashikataHasseiGakuKessanNashi end,")
            tmpSQL.Append("  LastUpdateUserID=@LastUpdateUserID,LastUpdateTime=@LastUpdateTime ")
            tmpSQL.Append("from  @dataTable as t0 ")
            ' Rows are matched on office, client, department, total-account ID, KiKbn '1' and
            ' month. This is the same key that the insert's NOT EXISTS check and the delete use.
            tmpSQL.Append("where [M_ZaiProjectKamokuZandaka].JimushoID=@JimushoID and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].NaibuID=@NaibuID and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].BumonNaibuID=@BumonNaibuID and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].KamokuNaibuID=t0.KamokuNaibuID and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].KiKbn='1' and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].Tsukisu = t0.Tsukisu;")

            ' 月数＝0 かつ存在しないデータでデータの登録(新規データの登録)
            tmpSQL.Append("insert into M_ZaiProjectKamokuZandaka(")
            ' Adds staged rows that have no matching table row yet. For a new row the KessanNashi
            ' amounts equal the staged amounts only at month 0 and are 0 otherwise. For example, a
            ' new month-5 debit of 800 stores 800 in KarikataHasseiGaku and 0 in
            ' KarikataHasseiGakuKessanNashi.
            tmpSQL.Append("  JimushoID, NaibuID, bumonNaibuID, KamokuNaibuID, KiKbn, tsukisu,")
            tmpSQL.Append("  KarikataHasseiGakuKessanNashi,KashikataHasseiGakuKessanNashi,")
            tmpSQL.Append("  KarikataHasseiGaku,KashikataHasseiGaku,")
            tmpSQL.Append("  LastUpdateUserID,LastUpdateTime)")
            tmpSQL.Append("select @JimushoID,@NaibuID,@BumonNaibuID,t0.KamokuNaibuID,'1',t0.Tsukisu,")
            tmpSQL.Append("       case t0.Tsukisu when 0 then t0.KariHassei  else 0 end,")
            tmpSQL.Append("       case t0.Tsukisu when 0 then t0.KashiHassei else 0 end,")
            tmpSQL.Append("       t0.KariHassei,t0.KashiHassei,")
            tmpSQL.Append("       @LastUpdateUserID,@LastUpdateTime ")
            tmpSQL.Append("from	 @dataTable as t0 ")
            ' The existence test covers the same key as the update. Each staged slot therefore
            ' ends up either updated or inserted, never both.
            tmpSQL.Append("where not exists (select * from M_ZaiProjectKamokuZandaka as t1 ")
            tmpSQL.Append("                 where	t1.JimushoID=@JimushoID and t1.NaibuID=@NaibuID and ")
            tmpSQL.Append("                          t1.BumonNaibuID=@BumonNaibuID and t1.KamokuNaibuID=t0.KamokunaibuID and ")
            tmpSQL.Append("                          t1.KiKbn='1' and t1.Tsukisu=t0.Tsukisu);")

            '不要なデータを消す
            tmpSQL.Append("delete from M_ZaiProjectKamokuZandaka ")
            ' Deletes rows of this department and KiKbn '1' that have no staged counterpart. A
            ' month-0 row is always removed when it is unstaged. A row for months 1 to 13 is
            ' removed only when both of its KessanNashi amounts are zero, so unstaged rows that
            ' still carry KessanNashi amounts are kept.
            tmpSQL.Append("where	[M_ZaiProjectKamokuZandaka].JimushoID=@JimushoID and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].NaibuID=@NaibuID and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].BumonNaibuID=@BumonNaibuID and ")
            tmpSQL.Append("      [M_ZaiProjectKamokuZandaka].KiKbn='1' and ")
            tmpSQL.Append("      ([M_ZaiProjectKamokuZandaka].Tsukisu=0 or ")
            tmpSQL.Append("      ([M_ZaiProjectKamokuZandaka].Tsukisu<>0 and ")
            tmpSQL.Append("       [M_ZaiProjectKamokuZandaka].KarikataHasseiGakuKessanNashi=0 and ")
            tmpSQL.Append("       [M_ZaiProjectKamokuZandaka].KashikataHasseiGakuKessanNashi=0)) and ")
            ' The correlation checks only the account ID and the month, because the outer WHERE
            ' has already limited the candidates to the current office, client and department.
            tmpSQL.Append("      not exists (select * from @dataTable as t1 ")
            tmpSQL.Append("                  where	t1.KamokunaibuID=[M_ZaiProjectKamokuZandaka].KamokuNaibuID and ")
            tmpSQL.Append("                          t1.Tsukisu=[M_ZaiProjectKamokuZandaka].Tsukisu);")

            '----------------------------------------------------------------------
            ' パラメータ設定
            ' (パラメータを Add するとき，順番は関係ない)
            '----------------------------------------------------------------------
            dalParam = New DacBase.ParameterCollection

            ' The SQL text refers to parameters by name, so the order of these Add calls does not
            ' matter. The staged amounts do not appear here because they are embedded in the text.
            dalParam.Add("@JimushoID", userContext.JimushoID)
            dalParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)
            dalParam.Add("@BumonNaibuID", bumonNaibuID)
            dalParam.Add("@LastUpdateUserID", userContext.User.UserID)
            ' One timestamp is taken before execution and written to every updated and inserted
            ' row in the batch.
            dalParam.Add("@LastUpdateTime", DateTime.Now)

            ' The declare, insert, update, insert and delete are sent as one command. This is
            ' required because a table variable exists only for the batch that declares it, so the
            ' statements cannot be split into separate ExecUpdate calls.
            ExecUpdate(con, transIsMe, tmpSQL.ToString, dalParam, dataVersion)

            ' The commit happens only for a transaction this method began; a caller's transaction
            ' is left open for the caller.
            If conIsMe AndAlso transIsMe IsNot Nothing Then
                transIsMe.Commit()
            End If
        Catch ex As Exception
            ' Rollback happens only for a transaction owned here. If the failure came before
            ' BeginTransaction, transIsMe is still Nothing and nothing is rolled back.
            If conIsMe AndAlso transIsMe IsNot Nothing Then
                transIsMe.Rollback()
            End If

            ' A bare Throw rethrows the original exception with its stack trace intact, after the
            ' rollback.
            Throw
        Finally
            ' Disposal is limited to objects this method created. The caller's connection and
            ' transaction survive both success and failure.
            If conIsMe Then
                If transIsMe IsNot Nothing Then
                    transIsMe.Dispose()
                End If

                ' con is still Nothing here if Connection.Create itself threw, so it is checked
                ' before Dispose.
                If con IsNot Nothing Then
                    con.Dispose()
                End If
            End If
        End Try
    End Sub

#End Region

#Region "プロジェクト計 合計部門別予算残高情報の取得"
    '----------------------------------------------------------------------
    ' <summary>
    ' プロジェクト計 合計部門別予算残高情報の取得
    ' </summary>
    ' <param name="userContext">ユーザコンテキスト情報</param>
    ' <param name="kiKbn">期区分</param>
    ' <param name="kessanShiwake">決算仕訳</param>
    ' <param name="haifuFlg">配賦科目累計使用</param>
    ' <param name="keihiMeisaiFlg">経費明細使用フラグ</param>
    ' <param name="zenkiKanryoFlg">前期完了フラグ</param>
    ' <param name="sortNumber">ソート順番号</param>
    ' <param name="fromBumonCode"> 最下層部門コード（開始）</param>
    ' <param name="toBumonCode">最下層部門コード（終了）</param>
    ' <param name="fromParentBumonCode">上長部門コード（開始）</param>
    ' <param name="toParentBumonCode">上長部門コード（終了）</param>
    ' <param name="dataVersion">データバージョンモード</param>
    ' <returns>プロジェクト計 合計部門別予算残高情報DataSet</returns>
    ' <remarks>
    ' </remarks>
    '----------------------------------------------------------------------
    Public Function SelectYosoZandakaData(ByVal userContext As UserContextData, _
                              ByVal kiKbn As String, _
                              ByVal kessanShiwake As Boolean, _
                              ByVal haifuFlg As Boolean, _
                              ByVal keihiMeisaiFlg As Boolean, _
                              ByVal zenkiKanryoFlg As Boolean, _
                              ByVal sortNumber As String, _
                              ByVal fromBumonCode As String, _
                              ByVal toBumonCode As String, _
                              ByVal fromParentBumonCode As String, _
                              ByVal toParentBumonCode As String, _
                              Optional ByVal con As SqlConnection = Nothing, _
                              Optional ByVal trans As SqlTransaction = Nothing, _
                              Optional ByVal dataVersion As Integer = 0) _
                                    As CZaiProjectYosoZandakaData

        ' SQL生成
        Dim selectSQL As New StringBuilder
        ' Fourteen cost groups follow the department, parent-department and month columns. Each
        ' group has the same seven suffixes: ZengetsuZandaka, HasseiGaku, Zandaka, their three
        ' Haifu counterparts, and JikkoYosangaku.
        selectSQL.Append("SELECT ")
        selectSQL.Append("    BumonNaibuID, ")
        selectSQL.Append("    BumonCode, ")
        selectSQL.Append("    BumonName, ")
        selectSQL.Append("    ParentBumonNaibuID, ")
        selectSQL.Append("    ParentBumonCode, ")
        selectSQL.Append("    ParentBumonName, ")
        selectSQL.Append("    ParentBumonSortKbn, ")
        selectSQL.Append("    Tsukisu, ")
        selectSQL.Append("    KanseiTsukisu, ")
        selectSQL.Append("    KanseiKbn, ")
        selectSQL.Append("    MiseiKojiUkeireKinZengetsuZandaka, ")
        selectSQL.Append("    MiseiKojiUkeireKinHasseiGaku, ")
        selectSQL.Append("    MiseiKojiUkeireKinZandaka, ")
        selectSQL.Append("    ZairyohiZengetsuZandaka, ")
        selectSQL.Append("    ZairyohiHasseiGaku, ")
        selectSQL.Append("    ZairyohiZandaka, ")
        selectSQL.Append("    ZairyohiHaifuZengetsuZandaka, ")
        selectSQL.Append("    ZairyohiHaifuHasseiGaku, ")
        selectSQL.Append("    ZairyohiHaifuZandaka, ")
        selectSQL.Append("    ZairyohiJikkoYosangaku, ")
        selectSQL.Append("    RomuhiZengetsuZandaka, ")
        selectSQL.Append("    RomuhiHasseiGaku, ")
        selectSQL.Append("    RomuhiZandaka, ")
        selectSQL.Append("    RomuhiHaifuZengetsuZandaka, ")
        selectSQL.Append("    RomuhiHaifuHasseiGaku, ")
        selectSQL.Append("    RomuhiHaifuZandaka, ")
        selectSQL.Append("    RomuhiJikkoYosangaku, ")
        selectSQL.Append("    GaichuhiZengetsuZandaka, ")
        selectSQL.Append("    GaichuhiHasseiGaku, ")
        selectSQL.Append("    GaichuhiZandaka, ")
        selectSQL.Append("    GaichuhiHaifuZengetsuZandaka, ")
        selectSQL.Append("    GaichuhiHaifuHasseiGaku, ")
        selectSQL.Append("    GaichuhiHaifuZandaka, ")
        selectSQL.Append("    GaichuhiJikkoYosangaku, ")
        selectSQL.Append("    KeihiZengetsuZandaka, ")
        selectSQL.Append("    KeihiHasseiGaku, ")
        selectSQL.Append("    KeihiZandaka, ")
        selectSQL.Append("    KeihiHaifuZengetsuZandaka, ")
        selectSQL.Append("    KeihiHaifuHasseiGaku, ")
        selectSQL.Append("    KeihiHaifuZandaka, ")
        selectSQL.Append("    KeihiJikkoYosangaku, ")
        selectSQL.Append("    Keihi1ZengetsuZandaka, ")
        selectSQL.Append("    Keihi1HasseiGaku, ")
        selectSQL.Append("    Keihi1Zandaka, ")
        selectSQL.Append("    Keihi1HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi1HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi1HaifuZandaka, ")
        selectSQL.Append("    Keihi1JikkoYosangaku, ")
        selectSQL.Append("    Keihi2ZengetsuZandaka, ")
        selectSQL.Append("    Keihi2HasseiGaku, ")
        selectSQL.Append("    Keihi2Zandaka, ")
        selectSQL.Append("    Keihi2HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi2HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi2HaifuZandaka, ")
        selectSQL.Append("    Keihi2JikkoYosangaku, ")
        selectSQL.Append("    Keihi3ZengetsuZandaka, ")
        selectSQL.Append("    Keihi3HasseiGaku, ")
        selectSQL.Append("    Keihi3Zandaka, ")
        selectSQL.Append("    Keihi3HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi3HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi3HaifuZandaka, ")
        selectSQL.Append("    Keihi3JikkoYosangaku, ")
        selectSQL.Append("    Keihi4ZengetsuZandaka, ")
        selectSQL.Append("    Keihi4HasseiGaku, ")
        selectSQL.Append("    Keihi4Zandaka, ")
        selectSQL.Append("    Keihi4HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi4HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi4HaifuZandaka, ")
        selectSQL.Append("    Keihi4JikkoYosangaku, ")
        selectSQL.Append("    Keihi5ZengetsuZandaka, ")
        selectSQL.Append("    Keihi5HasseiGaku, ")
        selectSQL.Append("    Keihi5Zandaka, ")
        selectSQL.Append("    Keihi5HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi5HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi5HaifuZandaka, ")
        selectSQL.Append("    Keihi5JikkoYosangaku, ")
        selectSQL.Append("    Keihi6ZengetsuZandaka, ")
        selectSQL.Append("    Keihi6HasseiGaku, ")
        selectSQL.Append("    Keihi6Zandaka, ")
        selectSQL.Append("    Keihi6HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi6HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi6HaifuZandaka, ")
        selectSQL.Append("    Keihi6JikkoYosangaku, ")
        selectSQL.Append("    Keihi7ZengetsuZandaka, ")
        selectSQL.Append("    Keihi7HasseiGaku, ")
        selectSQL.Append("    Keihi7Zandaka, ")
        selectSQL.Append("    Keihi7HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi7HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi7HaifuZandaka, ")
        selectSQL.Append("    Keihi7JikkoYosangaku, ")
        selectSQL.Append("    Keihi8ZengetsuZandaka, ")
        selectSQL.Append("    Keihi8HasseiGaku, ")
        selectSQL.Append("    Keihi8Zandaka, ")
        selectSQL.Append("    Keihi8HaifuZengetsuZandaka, ")
        selectSQL.Append("    Keihi8HaifuHasseiGaku, ")
        selectSQL.Append("    Keihi8HaifuZandaka, ")
        selectSQL.Append("    Keihi8JikkoYosangaku ")
        selectSQL.Append("FROM ")
        ' The function receives no department range. Both ranges are applied afterwards by an
        ' optional WHERE clause over the function's result.
        selectSQL.Append("    dbo.UF_ZaiPjGetYosoZandakaData(@JimushoID, ")
        selectSQL.Append("    			               @NaibuID, ")
        selectSQL.Append("                			   @KiKbn, ")
        selectSQL.Append("                    		   @KessanShiwake, ")
        selectSQL.Append("                    		   @HaifuFlg, ")
        selectSQL.Append("                			   @KeihiMeisaiFlg, ")
        selectSQL.Append("                			   @ZenkiKanryoFlg) ")

        ' 部門コード From/To
        Dim bumonCodeFromToSQL As New StringBuilder
        ' In Visual Basic, a Nothing string compares equal to String.Empty, so both Nothing and ""
        ' skip this range. Whether the filter applies is decided by the lower bound alone.
        If fromBumonCode <> String.Empty Then
            bumonCodeFromToSQL.Append("BumonCode BETWEEN @FromBumonCode AND @ToBumonCode ")
        End If

        ' 上長部門コード From/To
        If fromParentBumonCode <> String.Empty Then
            ' AND is inserted only when the department range is already present, so a parent-only
            ' filter does not start with a dangling AND.
            If bumonCodeFromToSQL.Length <> 0 Then
                bumonCodeFromToSQL.Append(" AND ")
            End If
            bumonCodeFromToSQL.Append("ParentBumonCode BETWEEN @FromParentBumonCode AND @ToParentBumonCode ")
        End If

        '-------------------------------------------------
        '       WHERE句の結合
        '------------------------------------------------
        If bumonCodeFromToSQL.Length <> 0 Then
            ' WHERE is prefixed once, to the combined conditions. With neither range given, the
            ' query has no WHERE clause and returns every row the function yields.
            bumonCodeFromToSQL.Insert(0, "WHERE ")
            selectSQL.Append(bumonCodeFromToSQL.ToString)
        End If

        '----------------------------------------------------
        'ORDER BY句の生成
        '----------------------------------------------------
        Select Case sortNumber
            ' "0" and any unrecognised or Nothing value both sort by month and then department
            ' code. Only "1" adds KanseiKbn, ParentBumonSortKbn and ParentBumonCode ahead of the
            ' department code.
            Case "0"
                selectSQL.Append("ORDER BY Tsukisu ASC, BumonCode ASC ")
            Case "1"
                selectSQL.Append("ORDER BY Tsukisu ASC, KanseiKbn ASC, ParentBumonSortKbn ASC, ParentBumonCode ASC, BumonCode ASC ")
            Case Else
                ' 未指定の場合は部門コード順
                selectSQL.Append("ORDER BY Tsukisu ASC, BumonCode ASC ")
        End Select
        '----------------------------------------------------------------------
        ' パラメータ設定
        ' (パラメータを Add するとき，順番は関係ない)
        '----------------------------------------------------------------------
        Dim dalParam As New DacBase.ParameterCollection
        ' These seven parameters match the function arguments and are always added. The range
        ' parameters below are added only when their BETWEEN text was appended.
        dalParam.Add("@JimushoID", userContext.JimushoID)                   ' 事務所ID
        dalParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)             ' 項目内部ID
        dalParam.Add("@KiKbn", kiKbn)                                       ' 期区分
        dalParam.Add("@KessanShiwake", kessanShiwake)                       ' 決算仕訳
        dalParam.Add("@haifuFlg", haifuFlg)                                 ' 配賦科目累計使用
        dalParam.Add("@KeihiMeisaiFlg", keihiMeisaiFlg)                     ' 経費明細使用フラグ
        dalParam.Add("@ZenkiKanryoFlg", zenkiKanryoFlg)                     ' 前期完了フラグ
        ' This uses the same lower-bound test as the WHERE builder, so the parameters present
        ' always match the placeholders in the SQL. A Nothing upper bound becomes "". For example,
        ' from "100" with to Nothing gives BETWEEN '100' AND '', which matches no rows, so an
        ' upper bound has to be supplied.
        If fromBumonCode <> String.Empty Then
            dalParam.Add("@FromBumonCode", fromBumonCode)                   ' 最下層部門コード（開始）
            dalParam.Add("@ToBumonCode", If(toBumonCode, String.Empty))     ' 最下層部門コード（終了）
        End If
        ' The parent-department range follows the same rule as the department range: it is
        ' included only when its lower bound is non-empty, and a Nothing upper bound becomes "".
        If fromParentBumonCode <> String.Empty Then
            dalParam.Add("@FromParentBumonCode", fromParentBumonCode)             ' 上長部門コード（開始）
            dalParam.Add("@ToParentBumonCode", If(toParentBumonCode, String.Empty)) ' 上長部門コード（終了）
        End If

        ' The dispatch is the same as in SelectData: the overload without a connection, or the
        ' caller's connection with trans, which may be Nothing.
        If con Is Nothing Then
            Return CType(ExecSelect(selectSQL.ToString, dalParam, AddressOf CreateProjectYosoZandakaDataSet, dataVersion), _
                         CZaiProjectYosoZandakaData)
        Else
            Return CType(ExecSelect(con, trans, selectSQL.ToString, dalParam, AddressOf CreateProjectYosoZandakaDataSet, dataVersion), _
                         CZaiProjectYosoZandakaData)
        End If
    End Function

    '----------------------------------------------------------------------
    ' <summary>
    ' プロジェクト計 合計部門別予算残高情報DataSet生成
    ' </summary>
    ' <returns>プロジェクト計 合計部門別予算残高情報DataSet</returns>
    ' <remarks>
    ' </remarks>
    '----------------------------------------------------------------------
    Private Function CreateProjectYosoZandakaDataSet() As DataSet
        ' This method is invoked only through the delegate given to ExecSelect. CaseSensitive
        ' makes later Select filters and sorts on this table compare strings case-sensitively.
        Dim DataSet As New CZaiProjectYosoZandakaData

        ' DataTableの大文字/小文字の区別を有効にする
        DataSet.C_ZaiProjectYosoZandaka.CaseSensitive = True

        Return DataSet
    End Function
#End Region

#Region "プロジェクト計 合計科目別配賦発生実績情報の取得"
    '----------------------------------------------------------------------
    ' <summary>
    'プロジェクト計 合計科目別配賦発生実績情報の取得
    ' </summary>
    ' <param name="userContext">ユーザコンテキスト情報</param>
    ' <param name="kiKbn">期区分</param>
    ' <param name="gokeiKamokuKbn">合計科目区分</param>
    ' <param name="kessanShiwake">決算仕訳</param>
    ' <param name="fromKansetsuhiCode">間接費科目項目コード（開始）</param>
    ' <param name="toKansetsuhiCode">間接費科目項目コード（終了）</param>
    ' <param name="dataVersion">データバージョンモード</param>
    ' <returns>プロジェクト計 合計科目別配賦発生実績情報DataSet</returns>
    ' <remarks>
    ' </remarks>
    '----------------------------------------------------------------------
    Public Function SelectGokeiHaifuData(ByVal userContext As UserContextData, _
                               ByVal kiKbn As String, _
                               ByVal gokeiKamokuKbn As Boolean, _
                               ByVal kessanShiwake As Boolean, _
                               ByVal fromKansetsuhiCode As String, _
                               ByVal toKansetsuhiCode As String, _
                               Optional ByVal con As SqlConnection = Nothing, _
                               Optional ByVal trans As SqlTransaction = Nothing, _
                               Optional ByVal dataVersion As Integer = 0) _
                                    As CZaiProjectGokeiHaifuHasseiData

        ' SQL生成
        Dim selectSQL As New StringBuilder
        ' This returns only the Haifu amounts: the opening balance and
        ' HaifuHasseiGaku/HaifuRuikeiGaku for months 1 to 13, keyed by indirect-cost item,
        ' department and total account. The query has no ORDER BY, so the row order is not defined
        ' by this SQL.
        selectSQL.Append("SELECT ")
        selectSQL.Append("    KansetsuhiNaibuID, ")
        selectSQL.Append("    KansetsuhiCode, ")
        selectSQL.Append("    KansetsuhiName, ")
        selectSQL.Append("    BumonNaibuID, ")
        selectSQL.Append("    BumonCode, ")
        selectSQL.Append("    BumonName, ")
        selectSQL.Append("    KamokuKbn, ")
        selectSQL.Append("    GokeiNaibuID, ")
        selectSQL.Append("    GokeiCode, ")
        selectSQL.Append("    GokeiCodeChar, ")
        selectSQL.Append("    GokeiHyojiName, ")
        selectSQL.Append("    YosoKbn, ")
        selectSQL.Append("    KariKashiKbn, ")
        selectSQL.Append("    HyoKbn, ")
        selectSQL.Append("    LevelKbn, ")
        selectSQL.Append("    SeifuKbn, ")
        selectSQL.Append("    ShukeisakiNaibuID, ")
        selectSQL.Append("    KiKbn, ")
        selectSQL.Append("    HaifuKishuZandaka, ")
        selectSQL.Append("    HaifuHasseiGaku1, ")
        selectSQL.Append("    HaifuRuikeiGaku1, ")
        selectSQL.Append("    HaifuHasseiGaku2, ")
        selectSQL.Append("    HaifuRuikeiGaku2, ")
        selectSQL.Append("    HaifuHasseiGaku3, ")
        selectSQL.Append("    HaifuRuikeiGaku3, ")
        selectSQL.Append("    HaifuHasseiGaku4, ")
        selectSQL.Append("    HaifuRuikeiGaku4, ")
        selectSQL.Append("    HaifuHasseiGaku5, ")
        selectSQL.Append("    HaifuRuikeiGaku5, ")
        selectSQL.Append("    HaifuHasseiGaku6, ")
        selectSQL.Append("    HaifuRuikeiGaku6, ")
        selectSQL.Append("    HaifuHasseiGaku7, ")
        selectSQL.Append("    HaifuRuikeiGaku7, ")
        selectSQL.Append("    HaifuHasseiGaku8, ")
        selectSQL.Append("    HaifuRuikeiGaku8, ")
        selectSQL.Append("    HaifuHasseiGaku9, ")
        selectSQL.Append("    HaifuRuikeiGaku9, ")
        selectSQL.Append("    HaifuHasseiGaku10, ")
        selectSQL.Append("    HaifuRuikeiGaku10, ")
        selectSQL.Append("    HaifuHasseiGaku11, ")
        selectSQL.Append("    HaifuRuikeiGaku11, ")
        selectSQL.Append("    HaifuHasseiGaku12, ")
        selectSQL.Append("    HaifuRuikeiGaku12, ")
        selectSQL.Append("    HaifuHasseiGaku13, ")
        selectSQL.Append("    HaifuRuikeiGaku13 ")
        selectSQL.Append("FROM ")
        ' Both indirect-cost code bounds go straight to the function as arguments. No WHERE clause
        ' is built here, and no empty-bound check is made.
        selectSQL.Append("     dbo.UF_ZaiPjGetGokeiHaifugakuInfo(@JimushoID, ")
        selectSQL.Append("                                   @NaibuID, ")
        selectSQL.Append("                                   @KiKbn, ")
        selectSQL.Append("                                   @GokeiKamokuKbn, ")
        selectSQL.Append("                                   @KessanShiwake, ")
        selectSQL.Append("                                   @FromKansetsuhiCode, ")
        selectSQL.Append("                                   @ToKansetsuhiCode) ")
        ' パラメータ設定
        Dim dalParam As New DacBase.ParameterCollection
        ' All seven function arguments are always bound. The office and client again come from
        ' userContext.
        dalParam.Add("@JimushoID", userContext.JimushoID)                   ' 事務所ID
        dalParam.Add("@NaibuID", userContext.Komonsaki.NaibuID)             ' 項目内部ID
        dalParam.Add("@KiKbn", kiKbn)                                       ' 期区分
        dalParam.Add("@GokeiKamokuKbn", gokeiKamokuKbn)                     ' 合計科目区分
        dalParam.Add("@KessanShiwake", kessanShiwake)                       ' 決算仕訳
        dalParam.Add("@FromKansetsuhiCode", fromKansetsuhiCode)             ' 間接費科目項目コード（開始）
        dalParam.Add("@ToKansetsuhiCode", toKansetsuhiCode)                 ' 間接費科目項目コード（終了）

        ' The dispatch is the same as in the other select methods. The cast relies on ExecSelect
        ' returning the CZaiProjectGokeiHaifuHasseiData that the factory creates.
        If con Is Nothing Then
            Return CType(ExecSelect(selectSQL.ToString, dalParam, AddressOf CreateProjectGokeiHaifuHasseiDataSet, dataVersion), _
                         CZaiProjectGokeiHaifuHasseiData)
        Else
            Return CType(ExecSelect(con, trans, selectSQL.ToString, dalParam, AddressOf CreateProjectGokeiHaifuHasseiDataSet, dataVersion), _
                         CZaiProjectGokeiHaifuHasseiData)
        End If
    End Function

    '----------------------------------------------------------------------
    ' <summary>
    ' プロジェクト計 合計科目別配賦発生実績情報DataSet生成
    ' </summary>
    ' <returns>プロジェクト計 合計科目別配賦発生実績情報DataSet</returns>
    ' <remarks>
    ' </remarks>
    '----------------------------------------------------------------------
    Private Function CreateProjectGokeiHaifuHasseiDataSet() As DataSet
        ' This method is invoked only through the delegate given to ExecSelect. CaseSensitive
        ' makes later Select filters and sorts on C_ZaiProjectGokeiHaifuHassei compare strings
        ' case-sensitively.
        Dim DataSet As New CZaiProjectGokeiHaifuHasseiData

        ' DataTableの大文字/小文字の区別を有効にする
        DataSet.C_ZaiProjectGokeiHaifuHassei.CaseSensitive = True

        Return DataSet
    End Function
#End Region

End Class
