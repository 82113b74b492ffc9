' Builds and runs one SQL batch that lists, for each department with KyotsuhiBumon '6' in the
' context's office, every month in the requested range paired with each matching department whose
' KyotsuhiBumon is '5'. Each row carries the stored allocation rate, base amount and a remainder
' marker. The batch first computes a start date, then joins month info, rate rows and each
' target's completion month, and drops months after that completion month.
' SelectKansetsuhiHaifusakiProjectInfo assembles text and parameters, passes
' CreateKansetsuhiHaifusakiProjectInfoDataSet to ExecSelect as the factory, and casts the result
' to the typed dataset.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' ZaiPjHaifugakuResultDac
''' </summary>
<ClassVersion("1.7.2")> _
Public Class ZaiPjHaifugakuResultDac
    Inherits DacBase


#Region " プロジェクト別繰り入れ額・繰り出し額一覧 "

    ''' <summary>
    ''' プロジェクト別繰り入れ額・繰り出し額一覧に必要なプロジェクトの情報を取得する
    ''' </summary>
    ''' <param name="userContext">[IN]UserContext</param>
    ''' <param name="kiKbn">[IN]期区分</param>
    ''' <param name="bumonKanriShiyoKbn">[IN]部門管理使用区分</param>
    ''' <param name="kessanShiwake">[IN]決算仕訳区分</param>
    ''' <param name="fromTsukisu">[IN]開始月数</param>
    ''' <param name="toTsukisu">[IN]終了月数</param>
    ''' <param name="fromKansetsuhiCode">[IN]開始間接費コード</param>
    ''' <param name="toKansetsuhiCode">[IN]終端間接費コード</param>
    ''' <param name="con">[IN]SQLコネクション（省略可）</param>
    ''' <param name="trans">[IN]SQLトランザクション（省略可）</param>
    ''' <param name="dataVersion">[IN]データバージョン（省略可）</param>
    ''' <returns>[OUT]プロジェクト別繰り入れ額・繰り出し額一覧に必要なプロジェクトの情報</returns>
    Public Function SelectKansetsuhiHaifusakiProjectInfo(userContext As UserContextData,
                                                         kiKbn As String,
                                                         bumonKanriShiyoKbn As Boolean,
                                                         kessanShiwake As Boolean,
                                                         fromTsukisu As Integer,
                                                         toTsukisu As Integer,
                                                         fromKansetsuhiCode As String,
                                                         toKansetsuhiCode As String,
                                                         Optional con As SqlClient.SqlConnection = Nothing,
                                                         Optional trans As SqlClient.SqlTransaction = Nothing,
                                                         Optional ByVal dataVersion As Integer = 0) As CZaiKansetsuhiHaifusakiProjectInfoData

        ' The builder receives only literal fragments; every caller-supplied value travels through
        ' param.
        Dim sqlポリュート As New StringBuilder
        Dim param As New ParameterCollection

        'プロジェクト別繰り入れ額・繰り出し額一覧表用に間接費配賦先プロジェクト情報取得するクエリを定義する
        sqlポリュート.Append(vbTab & "declare @ShiwakeInputDate datetime;")
        ' @ShiwakeInputDate becomes the earliest KikanFrom among valid months (YukoKbn=1) of the
        ' requested period division; it is compared with each project's KanseiDate in the
        ' completion subquery below.
        sqlポリュート.Append(vbTab & "select" & vbTab & "@ShiwakeInputDate=min(KikanFrom) ")
        sqlポリュート.Append(vbTab & "from" & vbTab & "dbo.UF_ZaiFwGetTsukiInfo(@JimushoID,@NaibuID,'1') ")
        sqlポリュート.Append(vbTab & "where" & vbTab & "KiKbn=@KiKbn and YukoKbn=1;")
        sqlポリュート.Append("    SELECT")
        sqlポリュート.Append("        KansetsuBumon.ParentBumonNaibuID AS ShukeiBumonNaibuID")
        sqlポリュート.Append("        ,KansetsuBumon.BumonNaibuID AS KansetsuhiNaibuID")
        ' Because the project join is a LEFT JOIN, a department with no matching '5' department
        ' still yields rows, with ProjectNaibuID 0 and null project code and name.
        sqlポリュート.Append("        ,ISNULL(ProjectBumon.BumonNaibuID, 0) AS ProjectNaibuID")
        sqlポリュート.Append("        ,TsukiInfo.Tsukisu AS Tsukisu")
        sqlポリュート.Append("        ,ShukeiBumon.BumonCode AS ShukeiBumonCode")
        sqlポリュート.Append("        ,ShukeiBumon.BumonName AS ShukeiBumonName")
        sqlポリュート.Append("        ,KansetsuBumon.BumonCode AS KansetsuhiCode")
        sqlポリュート.Append("        ,KansetsuBumon.BumonName AS KansetsuhiName")
        sqlポリュート.Append("        ,Kbn.KbnNameItemName1 AS KansetsuhiHaifuKijunName")
        sqlポリュート.Append("        ,ProjectBumon.BumonCode AS ProjectCode")
        sqlポリュート.Append("        ,ProjectBumon.BumonName AS ProjectName")
        ' When @KessanShiwake is 0 the KessanNashi rate column is read, otherwise HaifuRitsu; a
        ' missing rate row gives 0 instead of null.
        sqlポリュート.Append("        ,isnull(CASE")
        sqlポリュート.Append("            WHEN @KessanShiwake = 0 THEN")
        sqlポリュート.Append("                HaifuRitsu.HaifuRitsuKessanNashi ELSE HaifuRitsu.HaifuRitsu")
        sqlポリュート.Append("         END,0) AS HaifuRitsu")
        sqlポリュート.Append("        ,CASE")
        sqlポリュート.Append("            WHEN @KessanShiwake = 0 THEN")
        ' HasuFutan is '*' when the chosen flag is non-zero and '' when it is zero or null, e.g.
        ' HasuFutan=1 with @KessanShiwake=1 gives '*'.
        sqlポリュート.Append("                CASE WHEN isnull(HaifuRitsu.HasuFutanKessanNashi,0) = 0 THEN '' ELSE '*' END")
        sqlポリュート.Append("            ELSE")
        sqlポリュート.Append("                CASE WHEN isnull(HaifuRitsu.HasuFutan,0) = 0 THEN '' ELSE '*' END END")
        sqlポリュート.Append("         AS HasuFutan")
        ' Renban is returned as 0 on every row.
        sqlポリュート.Append("         ,0 AS Renban")
        ' Base amount follows the same @KessanShiwake switch as the rate, with 0 for a missing
        ' row.
        sqlポリュート.Append("        ,isnull(CASE")
        sqlポリュート.Append("            WHEN @KessanShiwake = 0 THEN")
        sqlポリュート.Append("                HaifuRitsu.HaifuKijunGakuKessanNashi ELSE HaifuRitsu.HaifuKijunGaku")
        sqlポリュート.Append("         END,0) AS HaifuKijunGaku")
        sqlポリュート.Append("    FROM")
        sqlポリュート.Append("        M_CmmZaiKomonsakiBumonInfo AS KansetsuBumon")
        sqlポリュート.Append("    LEFT JOIN")
        sqlポリュート.Append("        M_ZaiKbnNameInfo AS Kbn")
        sqlポリュート.Append("        ON KansetsuBumon.JimushoID = Kbn.JimushoID")
        ' Looks up the display name of the department's ProjectHaifuKijunCode in the name list
        ' with KbnNameID 92; no match leaves the name null.
        sqlポリュート.Append("        AND Kbn.KbnNameID = 92")
        sqlポリュート.Append("        AND KansetsuBumon.ProjectHaifuKijunCode = Kbn.KbnNameItemID")
        sqlポリュート.Append("    LEFT JOIN")
        sqlポリュート.Append("        M_CmmZaiKomonsakiBumonInfo AS ShukeiBumon")
        sqlポリュート.Append("        ON KansetsuBumon.JimushoID = ShukeiBumon.JimushoID")
        sqlポリュート.Append("        AND KansetsuBumon.NaibuID = ShukeiBumon.NaibuID")
        sqlポリュート.Append("        AND KansetsuBumon.ParentBumonNaibuID = ShukeiBumon.BumonNaibuID")
        ' The parent department is joined only when @BumonKanriShiyoKbn is 1, so with it off
        ' ShukeiBumonCode and ShukeiBumonName are null on every row.
        sqlポリュート.Append("        AND @BumonKanriShiyoKbn = 1")
        sqlポリュート.Append("    LEFT JOIN")
        sqlポリュート.Append("        M_CmmZaiKomonsakiBumonInfo AS ProjectBumon")
        sqlポリュート.Append("        ON KansetsuBumon.JimushoID = ProjectBumon.JimushoID")
        sqlポリュート.Append("        AND KansetsuBumon.NaibuID = ProjectBumon.NaibuID")
        sqlポリュート.Append("        AND ProjectBumon.KyotsuhiBumon = '5'")
        ' With department management on and a non-zero parent, only '5' departments under the same
        ' parent match, e.g. parent 10 pairs only with projects whose ParentBumonNaibuID is 10;
        ' otherwise every '5' department of the office matches.
        sqlポリュート.Append("        AND 1 = CASE")
        sqlポリュート.Append("                    WHEN @BumonKanriShiyoKbn = 1 AND KansetsuBumon.ParentBumonNaibuID <> 0 THEN")
        sqlポリュート.Append("                        CASE WHEN KansetsuBumon.ParentBumonNaibuID = ProjectBumon.ParentBumonNaibuID THEN 1 ELSE 0 END")
        sqlポリュート.Append("            ELSE 1 END")
        sqlポリュート.Append("    LEFT JOIN")
        sqlポリュート.Append("        (SELECT")
        ' The month subquery selects @JimushoID and @NaibuID as constant columns so it can be
        ' joined on them, which repeats each department row once per month in the range.
        sqlポリュート.Append("            @JimushoID AS JimushoID, @NaibuID AS NaibuID, Kikbn, Tsukisu")
        sqlポリュート.Append("         FROM")
        sqlポリュート.Append("            UF_ZaiFwGetTsukiInfo(@JimushoID, @NaibuID, 1)")
        sqlポリュート.Append("         WHERE")
        sqlポリュート.Append("            Kikbn= @KiKbn AND Tsukisu BETWEEN @FromTsukisu AND @ToTsukisu")
        sqlポリュート.Append("        ) AS TsukiInfo")
        sqlポリュート.Append("        ON KansetsuBumon.JimushoID = TsukiInfo.JimushoID")
        sqlポリュート.Append("        AND KansetsuBumon.NaibuID = TsukiInfo.NaibuID")
        sqlポリュート.Append("    LEFT JOIN")
        ' Rates are matched on indirect department, project department, period division and month
        ' count, so each row gets the rate of its own month; the LEFT JOIN keeps rows without a
        ' rate.
        sqlポリュート.Append("        M_ZaiProjectHaifuRitsu AS HaifuRitsu")
        sqlポリュート.Append("        ON KansetsuBumon.JimushoID = HaifuRitsu.JimushoID")
        sqlポリュート.Append("        AND KansetsuBumon.NaibuID = HaifuRitsu.NaibuID")
        sqlポリュート.Append("        AND KansetsuBumon.BumonNaibuID = HaifuRitsu.KansetsuhiNaibuID")
        sqlポリュート.Append("        AND ProjectBumon.BumonNaibuID = HaifuRitsu.BumonNaibuID")
        sqlポリュート.Append("        AND TsukiInfo.Kikbn = HaifuRitsu.Kikbn")
        sqlポリュート.Append("        AND TsukiInfo.Tsukisu = HaifuRitsu.Tsukisu")
        sqlポリュート.Append("    LEFT OUTER JOIN (")
        sqlポリュート.Append("        select" & vbTab & "t10.BumonNaibuID,")
        ' If the completion date falls in no month of the period (month 13 excluded),
        ' KanseiTsukisu is 0 when @ShiwakeInputDate is later than that date, else 99; a null
        ' KanseiDate also ends up 99.
        sqlポリュート.Append("                case when t11.Tsukisu is null then " & vbTab)
        sqlポリュート.Append("            " & vbTab & vbTab & "case when @ShiwakeInputDate>t10.KanseiDate then 0 else 99 end ")
        sqlポリュート.Append("        " & vbTab & "    " & vbTab & "else ")
        ' When the completion date falls in a month, KanseiDateKessanKbn=1 with @KiKbn '1' gives
        ' 13; otherwise the matched month count is used, e.g. @KiKbn '1' and completion in month 4
        ' gives 4.
        sqlポリュート.Append("                    case when t10.KanseiDateKessanKbn=1 and @KiKbn='1' then 13 ")
        sqlポリュート.Append("                         when @KiKbn='1' and t11.KiKbn='1' then t11.Tsukisu ")
        sqlポリュート.Append("        " & vbTab & vbTab & vbTab & vbTab & " when @KiKbn='1' and t11.KiKbn='0' then t11.Tsukisu+13 ")
        sqlポリュート.Append("                         when @KiKbn='0' and t11.KiKbn='1' then 0 ")
        sqlポリュート.Append("        " & vbTab & vbTab & vbTab & vbTab & " when @KiKbn='0' and t11.KiKbn='0' then t11.Tsukisu ")
        sqlポリュート.Append("                         else 0 end end  as KanseiTsukisu ")
        sqlポリュート.Append("        from" & vbTab & "M_ZaiProjectInfo as t10 ")
        sqlポリュート.Append("        left outer join dbo.UF_ZaiFwGetTsukiInfo(@JimushoID,@NaibuID,1) as t11 on ")
        ' Month 13 is excluded from this lookup, so a completion date is matched only to regular
        ' months.
        sqlポリュート.Append("            t11.Tsukisu<>13 and t11.KiKbn=@KiKbn and t10.KanseiDate between t11.KikanFrom and t11.KikanTo ")
        sqlポリュート.Append("        where" & vbTab & " t10.JimushoID=@JimushoID and t10.NaibuID=@NaibuID ")
        sqlポリュート.Append("        ) as KanseiInfo ")
        sqlポリュート.Append("        on KanseiInfo.BumonNaibuID = ProjectBumon.BumonNaibuID ")
        sqlポリュート.Append("    WHERE")
        sqlポリュート.Append("        KansetsuBumon.JimushoID = @JimushoID")
        sqlポリュート.Append("        AND KansetsuBumon.NaibuID = @NaibuID")
        ' Only departments with KyotsuhiBumon '6' are listed as the source side.
        sqlポリュート.Append("        AND KansetsuBumon.KyotsuhiBumon = '6'")
        sqlポリュート.Append("        AND 1 = CASE")
        ' An empty @FromKansetsuhiCode turns off the code filter; otherwise codes between the two
        ' bounds, inclusive and compared as strings, are kept.
        sqlポリュート.Append("                WHEN @FromKansetsuhiCode <> '' THEN")
        sqlポリュート.Append("                    CASE WHEN KansetsuBumon.BumonCode BETWEEN @FromKansetsuhiCode AND @ToKansetsuhiCode THEN 1 ELSE 0 END")
        sqlポリュート.Append("            ELSE 1 END")
        ' These repeat the subquery filter; since TsukiInfo is LEFT JOINed, they also remove
        ' departments that received no month row.
        sqlポリュート.Append("        AND TsukiInfo.KiKbn = @KiKbn")
        sqlポリュート.Append("        AND TsukiInfo.Tsukisu BETWEEN @FromTsukisu AND @ToTsukisu")
        ' Months after the target's completion month are dropped, with a missing completion row
        ' treated as 99, e.g. KanseiTsukisu 4 keeps months up to 4 and 0 keeps none above 0.
        sqlポリュート.Append("        AND TsukiInfo.Tsukisu<=isnull(KanseiInfo.KanseiTsukisu,99) ")
        sqlポリュート.Append("    ORDER BY")
        sqlポリュート.Append("        TsukiInfo.Tsukisu ASC")
        ' Within each month, rows having a parent department come first, then the order follows
        ' parent, source and project codes.
        sqlポリュート.Append("        ,CASE WHEN ShukeiBumon.BumonCode IS NULL THEN 0 ELSE 1 END DESC")
        sqlポリュート.Append("        ,ShukeiBumon.BumonCode ASC")
        sqlポリュート.Append("        ,KansetsuBumon.BumonCode ASC")
        sqlポリュート.Append("        ,ProjectBumon.BumonCode ASC")

        'パラメーター定義
        param.Add("@JimushoID", userContext.JimushoID)
        param.Add("@NaibuID", userContext.Komonsaki.NaibuID)
        param.Add("@KiKbn", kiKbn)
        ' Both Boolean flags are sent as parameters and compared with 1 or 0 inside the SQL.
        param.Add("@BumonKanriShiyoKbn", bumonKanriShiyoKbn)
        param.Add("@KessanShiwake", kessanShiwake)
        param.Add("@FromTsukisu", fromTsukisu)
        param.Add("@ToTsukisu", toTsukisu)
        ' Both code bounds are always sent, even when the filter is turned off by an empty start
        ' code.
        param.Add("@FromKansetsuhiCode", fromKansetsuhiCode)
        param.Add("@ToKansetsuhiCode", toKansetsuhiCode)

        ' Without a connection ExecSelect uses its own; otherwise the caller's connection and
        ' transaction are used.
        If con Is Nothing Then
            Return DirectCast(Me.ExecSelect(sqlポリュート.ToString, param, AddressOf Me.CreateKansetsuhiHaifusakiProjectInfoDataSet, dataVersion), CZaiKansetsuhiHaifusakiProjectInfoData)
        Else
            Return DirectCast(Me.ExecSelect(con, trans, sqlポリュート.ToString, param, AddressOf Me.CreateKansetsuhiHaifusakiProjectInfoDataSet, dataVersion), CZaiKansetsuhiHaifusakiProjectInfoData)
        End If

    End Function

    ''' <summary>
    ''' 間接費配賦先プロジェクト情報データの返却用データセットを生成する
    ''' </summary>
    ''' <returns>間接費配賦先プロジェクト情報データの返却用データセット</returns>
    Private Function CreateKansetsuhiHaifusakiProjectInfoDataSet() As DataSet
        ' Passed by address to ExecSelect as the factory; each call creates a fresh typed dataset.
        Dim retData As New CZaiKansetsuhiHaifusakiProjectInfoData

        ' CaseSensitive makes Select filters and sorts on this table distinguish upper and lower
        ' case.
        CType(retData.C_ZaiKansetsuhiHaifusakiProjectInfo, DataTable).CaseSensitive = True

        Return retData
    End Function

#End Region

End Class
