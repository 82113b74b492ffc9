' Reads report layout rows for one JimushoID and NaibuID pair and returns them as a DataSet. The
' rows come either from the V_ZaiChohyoOrderEx view or from M_ZaiChohyoOrder joined to the tables
' its rows reference. Each public method builds its SQL text, binds named parameters and calls the
' inherited ExecSelect. It uses the overload without a connection when con is Nothing and the
' con/trans overload otherwise. A private factory delegate passed to ExecSelect supplies the
' DataSet type: the first method uses CZaiKanjoKamokuOutputData and every other method uses
' VZaiChohyoOrderExData, both with CaseSensitive set. The queries share one row convention, GyoKbn
' 0 for an account row and 2 for a total row, and most filter and sort on HyoKbn and the row
' sequence number.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' Declares no fields of its own, so each call is independent of earlier calls. All database work
''' goes through the ExecSelect overloads inherited from VZaiChohyoOrderExDac.
''' </summary>
Public Class ZaiFw2VChohyoOrderExDac
    Inherits VZaiChohyoOrderExDac

    ''' <summary>
    ''' 財予実管理システムFw2 勘定科目出力処理(帳票Noは0固定)
    ''' </summary>
    ''' <param name="jimushoID">事務所ID</param>
    ''' <param name="naibuID">内部ID</param>
    ''' <param name="mishiyoKamokuKbn">0:未使用科目を除く、0以外:未使用科目を"含む"</param>
    ''' <returns>DataSet</returns>
    ''' <remarks></remarks>
    Public Function SelectInfoFw2VChohyoOrderEx(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal fromJigyoNendo As Date, ByVal toJigyoNendo As Date, ByVal mishiyoKamokuKbn As Integer,
        Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

        ' SQL文の生成
        Dim sql As New StringBuilder
        ' SELECT
        sql.Append("SELECT V01.HyoKbn , V01.GyoRenban , V01.GyoKbn ,")
        ' Each name column chooses between an account-side alias (M01, M011, M012…) and its
        ' total-side twin (M01G, M011G, M012G…) by GyoKbn. Any GyoKbn other than 0 reads the total
        ' side, so adding a column means adding both joins and keeping the pair in step.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M01.KbnNameItemName1 ELSE M01G.KbnNameItemName1 END as ShiyoKbnName, ")
        ' Only account rows expose a code here; total rows get NULL even though the view may carry
        ' other code values for them.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN V01.KamokuCode ELSE NULL END as KamokuCode, ")
        ' KamokuNameLv8 down to KamokuNameLv2 spread a total row's name into the single column
        ' matching its GokeiLevelKbn and leave the others NULL. For example, a total row with
        ' GokeiLevelKbn = 3 puts GokeiName in KamokuNameLv3 only, and every other level column is
        ' NULL.
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 8 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv8, ")
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 7 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv7, ")
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 6 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv6, ")
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 5 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv5, ")
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 4 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv4, ")
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 3 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv3, ")
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 2 THEN V01.GokeiName ELSE NULL END ELSE NULL END as KamokuNameLv2, ")
        ' Level 1 breaks the pattern of the other levels. A total row fills it only when
        ' GokeiLevelKbn is 1, but every non-total row, account rows included, falls into the outer
        ' ELSE and gets KamokuName here. As a result, account names always sit in the first level
        ' column.
        sql.Append("CASE WHEN V01.GyoKbn = 2 THEN CASE WHEN V01.GokeiLevelKbn = 1 THEN V01.GokeiName ELSE NULL END ELSE V01.KamokuName END  as KamokuNameLv1, ")
        ' One column carries the level for both row kinds: account rows report KamokuTotalLevelKbn
        ' and total rows report GokeiLevelKbn.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN V01.KamokuTotalLevelKbn ELSE V01.GokeiLevelKbn END as TotalLevelKbn, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN REPLACE(REPLACE(V01.KamokuHyojiName,' ',''),'　','') ELSE REPLACE(REPLACE(V01.GokeiHyojiName,' ',''),'　','') END as HyojiName, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN V01.KamokuFurigana ELSE NULL END as Furigana, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M011.KbnNameItemName2 ELSE M011G.KbnNameItemName2 END as KariKashiKbnName, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M012.KbnNameItemName2 ELSE M012G.KbnNameItemName2 END as BSPLKbnName, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M013.KbnNameItemName1 ELSE M013G.KbnNameItemName1 END as TotalSeifuKbnName, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M03.YosoName ELSE M03G.YosoName END as YosoKbnName , ")
        ' M05 joins only when InyoKamokuKbn is 0 and KiKbn is '1', so this ratio is NULL for any
        ' other row even when the outer CASE lets account rows through.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M05.KoteihiHiritsu ELSE NULL END as KoteiHiritsuName, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M014.KbnNameItemName1 ELSE NULL END as HojoShiyoKbnName, ")
        ' The M021 name is shown only when KamokuSpaceHojoShiyoKbn is exactly '1'. Any other value
        ' yields NULL even if M021 found a matching name row.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN V01.KamokuSpaceHojoShiyoKbn ='1' THEN M021.KbnNameItemName1 ELSE NULL END ELSE NULL END as SpaceHojoShiyoKbnName, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN M015.KbnNameItemName1 ELSE NULL END as GokeiTenkiKbnName, ")
        '●変更●2013/02/13 ADD BEGIN
        sql.AppendFormat("CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN M19.KazeiKbn = '0' AND M20.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE CASE WHEN M19.KazeiKbn <> '0' OR M20.MenzeiShohizeiCalcKbn = '1' THEN V01.KamokuKazeiKbn ELSE NULL END END END as KazeiKbn, ")
        ' This column and its neighbours (KazeiKbn above, ZeiritsuHenkoKbnName and InputKbnName
        ' below) share one gate. They return NULL when M19.KazeiKbn is '0' and
        ' MenzeiShohizeiCalcKbn is 0, the value when M19.KazeiKbn is not '0' or
        ' MenzeiShohizeiCalcKbn is '1', and NULL otherwise. Traced: KazeiKbn '0' with calc 1 shows
        ' the value, while KazeiKbn '0' with calc 2 gives NULL. AppendFormat fills the
        ' placeholders, so a rate code of '*' shows the fixed label and any other code shows
        ' M04.ZeiritsuName.
        sql.AppendFormat("CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN M19.KazeiKbn = '0' AND M20.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE CASE WHEN M19.KazeiKbn <> '0' OR M20.MenzeiShohizeiCalcKbn = '1' THEN CASE WHEN V01.KamokuZeirituKbn = '{0}' THEN '{1}' ELSE M04.ZeiritsuName END ELSE NULL END END END as ZeirituKbnName, ", "*", "自動設定")
        ' M016 and M017 join only when M02.KazeiYukoKbn is 1, so these names come out NULL for tax
        ' classes that are not valid, even when the gate above passes.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN M19.KazeiKbn = '0' AND M20.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE CASE WHEN M19.KazeiKbn <> '0' OR M20.MenzeiShohizeiCalcKbn = '1' THEN M016.KbnNameItemName2 ELSE NULL END END END as ZeiritsuHenkoKbnName, ")
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN CASE WHEN M19.KazeiKbn = '0' AND M20.MenzeiShohizeiCalcKbn = 0 THEN NULL ELSE CASE WHEN M19.KazeiKbn <> '0' OR M20.MenzeiShohizeiCalcKbn = '1' THEN M017.KbnNameItemName1 ELSE NULL END END END as InputKbnName, ")
        ' The WHEN branches below are tested in order and the first match wins. An account caught
        ' by the exemption gate is therefore NULL even when SeiKyuYukoKbn is 1. Next, tax class 99
        ' combined with a matching KamokuYosoKbn prefix gives NULL; for example, '3121005' matches
        ' LEFT(…,4) = '3121'. Only after both checks does SeiKyuYukoKbn decide.
        sql.Append("CASE WHEN V01.GyoKbn = 0 THEN    ")
        ' 免税で課税区分が非課税以外の場合は集計除外にする
        sql.Append("CASE WHEN M19.KazeiKbn = '0' AND M20.MenzeiShohizeiCalcKbn = 0 THEN NULL ")
        ' 課税区分が非課税かつ、一部予定額のコード先頭が以下の場合、最後を1入れると以下の通りなので、全てに入る場合とする
        ' 3111111-貸付金元金償還金　3111131-預り金
        ' 311114-NHK受信料等　31121-保険料　3121-給与　33-法定福利費等
        sql.Append("         WHEN V01.KamokuKazeiKbn = 99 AND (LEFT(V01.KamokuYosoKbn,7) IN('3111111','3111131') OR LEFT(V01.KamokuYosoKbn,6)='311114' OR LEFT(V01.KamokuYosoKbn,5)='31121' OR LEFT(V01.KamokuYosoKbn,4)='3121' OR LEFT(V01.KamokuYosoKbn,2)='33') THEN NULL ")
        '会計年度任用職員NPO用制御
        sql.Append("         WHEN M02.SeiKyuYukoKbn = 1 THEN COALESCE(M018.MasterHyojiName, M022.MasterHyojiName) ELSE NULL END ")
        ' Total rows (GyoKbn not 0) reach this ELSE and never receive a SeikyuKbnName.
        sql.Append("   ELSE NULL END AS SeikyuKbnName ")
        '●変更●2013/02/13 ADD END
        ' FROM区
        sql.Append(" From V_ZaiChohyoOrderEx AS V01 ")
        ' 勘定科目の使用区分
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M01 ON  V01.JimushoID = M01.JimushoID AND M01.KbnNameID = 53 AND M01.KbnNameItemID = V01.KamokuShiyoKbn ")
        ' Every name lookup is a LEFT OUTER JOIN, so a row whose code has no entry keeps its place
        ' with a NULL name. KbnNameID fixes which name list is searched, and the account and total
        ' aliases use the same list.
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M01G ON  V01.JimushoID = M01G.JimushoID AND M01G.KbnNameID = 53 AND M01G.KbnNameItemID = V01.GokeiShiyoKbn  ")
        ' 科目の借方貸方区分
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M011 ON V01.JimushoID = M011.JimushoID AND M011.KbnNameID = 5 AND M011.KbnNameItemID = V01.KamokuKariKashiKbn ")
        ' Both aliases look in name list 5; only the source code column differs
        ' (KamokuKariKashiKbn versus GokeiKariKashiKbn).
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M011G ON V01.JimushoID = M011G.JimushoID AND M011G.KbnNameID = 5 AND M011G.KbnNameItemID = V01.GokeiKariKashiKbn ")
        ' 科目のBSPL区分
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M012 ON V01.JimushoID = M012.JimushoID AND M012.KbnNameID = 54 AND M012.KbnNameItemID = V01.KamokuBSPLKbn ")
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M012G ON V01.JimushoID = M012G.JimushoID AND M012G.KbnNameID = 54 AND M012G.KbnNameItemID = V01.GokeiBSPLKbn ")
        ' 科目の合計政府区分
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M013 ON V01.JimushoID = M013.JimushoID AND M013.KbnNameID = 55 AND M013.KbnNameItemID = V01.KamokuTotalSeifuKbn ")
        ' The total side keys on GokeiSeifuKbn while the account side keys on KamokuTotalSeifuKbn;
        ' both use name list 55.
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M013G ON V01.JimushoID = M013G.JimushoID AND M013G.KbnNameID = 55 AND M013G.KbnNameItemID = V01.GokeiSeifuKbn ")
        ' 科目の補助使用区分 NULLの場合 INNER JOINできない
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M014 ON V01.JimushoID = M014.JimushoID AND M014.KbnNameID = 56 AND M014.KbnNameItemID = V01.KamokuHojoShiyoKbn ")
        ' 科目の合計欄転記区分
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M015 ON V01.JimushoID = M015.JimushoID AND M015.KbnNameID = 57 AND M015.KbnNameItemID = V01.KamokuGokeiTenkiKbn ")
        '●追加●2013/03/05 ADD BEGIN
        ' 科目のスペース使用区分
        sql.Append("LEFT OUTER JOIN M_ZaiKbnNameInfo AS M021 ON V01.JimushoID = M021.JimushoID AND M021.KbnNameID = 85 AND M021.KbnNameItemID = V01.KamokuSpaceHojoShiyoKbn ")
        '●追加● 2013/03/05 ADD END
        ' 要素
        sql.Append("LEFT OUTER JOIN M_ZaiYoso AS M03 ON V01.JimushoID = M03.JimushoID AND V01.NaibuID = M03.NaibuID AND V01.KamokuYosoKbn = M03.YosoKbn ")
        ' Unlike the name lookups, which match on JimushoID only, the M_ZaiYoso joins also match
        ' NaibuID, so element names are specific to the selected NaibuID.
        sql.Append(" LEFT OUTER JOIN M_ZaiYoso AS M03G ON V01.JimushoID = M03G.JimushoID AND V01.NaibuID = M03G.NaibuID AND V01.GokeiYosoKbn = M03G.YosoKbn")
        ' 経常経費時点別科目の要素に対する現在の経常経費内訳科目の割合
        sql.Append(" LEFT OUTER JOIN M_ZaiKoteihiHiritsu AS M05 ON V01.InyoKamokuKbn = 0 AND V01.JimushoID = M05.JimushoID AND V01.NaibuID = M05.NaibuID AND V01.InyoKamokuNaibuID = M05.KamokuNaibuID AND M05.KiKbn = '1' ")
        ' 科目の現在の課税区分に対する年度実績集計対象区分
        sql.Append(" LEFT OUTER JOIN M_ZaiKazeiKbn as M02 ON V01.JimushoID = M02.JimushoID AND V01.NaibuID = M02.NaibuID AND M02.KazeiKbn = V01.KamokuKazeiKbn ")
        '会社または事業所の現在の課税区分に対する有効区分と 科目の現在の課税区分に対する年度実績集計対象区分
        ' 科目の課税区分〜(コード、課税開始年度)のキーでマスタ取得（現在の課税区分に対する有効区分が有効である場合）
        sql.Append(" LEFT OUTER JOIN M_ZaiZeiritsu as M04 ON V01.JimushoID = M04.JimushoID AND M04.ZeiritsuKbn = V01.KamokuZeirituKbn AND M02.KazeiYukoKbn = 1 AND ")
        '●変更● (②)2014/03/24(15主担0004) MOD BEGIN
        sql.Append(" M04.ZeiritsuTekiyoKikanFrom <= @ToJigyoNendo AND M04.ZeiritsuTekiyoKikanTo >= @ToJigyoNendo ")
        '●変更●(②)2014/03/24(15主担0004) MOD END

        ' 科目の課税区分変更区分
        sql.Append(" LEFT OUTER JOIN M_ZaiKbnNameInfo AS M016 ON V01.JimushoID = M016.JimushoID AND M02.KazeiYukoKbn = 1 AND M016.KbnNameID = 2 AND M016.KbnNameItemID = V01.KamokuZeiritsuHenkoKbn ")
        ' 科目の入力区分
        sql.Append(" LEFT OUTER JOIN M_ZaiKbnNameInfo AS M017 ON V01.JimushoID = M017.JimushoID AND M02.KazeiYukoKbn = 1 AND M017.KbnNameID = 1 AND M017.KbnNameItemID = V01.KamokuInputKbn ")
        '●追加●2013/02/13 ADD BEGIN
        ' 科目の請求区分
        sql.Append(" LEFT OUTER JOIN M_ZaiSeikyuKbnInfo AS M018 ON V01.JimushoID = M018.JimushoID AND M018.SeikyuKbn = V01.KamokuSeikyuKbn ")
        '●変更●(②)2013/11/06(15主担0004) MOD BEGIN
        sql.Append(" AND (@ToJigyoNendo BETWEEN M018.FromDate AND M018.ToDate OR M018.UseOutSide <= @ToJigyoNendo) ")
        '●変更●(②)2013/11/06(15主担0004) MOD END

        '会計年度任用職員NPO用制御
        sql.Append("LEFT OUTER JOIN M_ZaiSeikyuKbnInfo AS M022 ON V01.JimushoID = M022.JimushoID AND M022.SeikyuKbn = V01.KamokuSeikyuKbn ")
        ' M022 tests the period start @FromJigyoNendo, whereas M018 tests @ToJigyoNendo. Because
        ' SeikyuKbnName uses COALESCE(M018, M022), the M022 name appears only when M018 supplied
        ' no name. Every row meeting the date test joins, so several matches repeat the output
        ' row.
        sql.Append("AND (@FromJigyoNendo BETWEEN M022.FromDate AND M022.ToDate OR M022.UseOutSide <= @FromJigyoNendo) ")

        '●追加●（２）　2013/02/13 ADD BEGIN
        ' 財予実管理システム 内部関連項目の拡張
        '　（１）(1)会社・事業所マスタ
        sql.Append("LEFT OUTER JOIN M_CmmKomonsakiInfo AS M19 ON V01.JimushoID = M19.JimushoID AND V01.NaibuID = M19.NaibuID ")
        '　（２）(1)基本情報マスタ
        sql.Append("LEFT OUTER JOIN M_ZaiBasicInfo AS M20 ON V01.JimushoID = M20.JimushoID AND V01.NaibuID = M20.NaibuID ")
        '●追加●（２）　2013/02/13 ADD END
        ' WHERE区
        sql.Append("WHERE V01.JimushoID = @JimushoID AND V01.NaibuID = @NaibuID AND ChohyoNumber = 0")

        ' 未使用科目を含まない -- もともとChohyoNumber = 0に紐づくのは ヘッダ-項目とポイズン行を除いたデータ
        If mishiyoKamokuKbn.Equals(0) Then
            ' With mishiyoKamokuKbn = 0, only rows whose usage code is 1 survive. For example, an
            ' account row with KamokuShiyoKbn = 2 is dropped.
            sql.Append(" AND ((V01.GyoKbn = 0 AND V01.KamokuShiyoKbn = 1) OR (V01.GyoKbn = 2 AND V01.GokeiShiyoKbn = 1))")
        Else
            ' Any non-zero flag keeps rows with any non-NULL usage code, so the same
            ' KamokuShiyoKbn = 2 row is returned. Rows whose GyoKbn is neither 0 nor 2 are
            ' excluded in both branches.
            sql.Append(" AND ((V01.GyoKbn = 0 AND V01.KamokuShiyoKbn IS NOT NULL) OR (V01.GyoKbn = 2 AND V01.GokeiShiyoKbn IS NOT NULL))")
        End If

        ' ORDER区 科目の振順
        sql.Append(" ORDER BY V01.HyoKbn,GyoRenban")

        ' @FromJigyoNendo is read only by the M022 join; @ToJigyoNendo is read by the M04 and M018
        ' joins. The dates therefore affect the name columns but do not filter rows.
        Dim params As New FrameWork.DataAccess.DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@FromJigyoNendo", fromJigyoNendo)
        params.Add("@ToJigyoNendo", toJigyoNendo)
        params.Add("@NaibuID", naibuID)
        Dim ds As DataSet
        ' With no connection, the single-call overload is used. Otherwise con and trans (trans may
        ' be Nothing) are handed on unchanged to the overload that takes them.
        If con Is Nothing Then
            ds = ExecSelect(sql.ToString, params, AddressOf GetZaiKanjoKamokuOutputData, DataVersion)
        Else
            ds = ExecSelect(con, trans, sql.ToString, params, AddressOf GetZaiKanjoKamokuOutputData, DataVersion)
        End If

        ' Returns whatever ExecSelect produced, built on the CZaiKanjoKamokuOutputData instance
        ' from the factory below.
        Return ds

    End Function

    ''' <summary>
    ''' 帳票出力処理-表形式
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2013.01.10	新規作成
    ''' </history>
    Private Function GetZaiKanjoKamokuOutputData() As DataSet
        ' Only the account output query uses this type; the other methods return raw view-shaped
        ' columns and use VZaiChohyoOrderExData instead.
        Dim ds As New CZaiKanjoKamokuOutputData

        ' Makes string comparisons inside the DataSet (Select, filters, sorts and unique
        ' constraints) case-sensitive.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' Reads the layout rows of report chohyoNumber straight from M_ZaiChohyoOrder rather than the
    ''' view. No usage-code filter is applied, so unused accounts are returned too. hyoKbnFlg = True
    ''' selects HyoKbn 3 to 4, and False selects HyoKbn 5 and above.
    ''' </summary>
    Public Function SelectInfoFw2VChohyoOrderExYosanIchiran(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal chohyoNumber As Integer, ByVal hyoKbnFlg As Boolean, _
                                             Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        Dim sql As New StringBuilder
        sql.Append("SELECT m01.JimushoID , m01.NaibuID , m01.ChohyoNumber , m01.HyoKbn , m01.Renban as GyoRenban , m01.UchiwakeNumber , m01.NameKbn , m01.ShiteiNameH , REPLACE(REPLACE(m01.ShiteiHyojiNameH ,' ',''),'　','') as ShiteiHyojiNameH , m01.ShiteiNameP , m01.ShiteiHyojiNameP , m01.ShiteiNameM , m01.ShiteiHyojiNameM , m01.SeifuKbn , m01.NameKakkoKbn , m01.KingakuKakkoKbn , m01.KasenKbn , m01.HasseiHyogenKbn , m01.ZeroOutputKbn , m01.CodeOutputKbn , m01.KingakuOutputKbn , m01.HaichiKbn , ")
        ' Derives GyoKbn to match the view's convention: reference kind '0' becomes '0' (account),
        ' '1' becomes '2' (total), and any other value becomes NULL.
        sql.Append("CASE m02.InyoKamokuKbn WHEN '0' THEN '0' WHEN '1' THEN '2' END AS GyoKbn , m02.InyoKamokuKbn , m02.InyoKamokuNaibuID , m03.UchiwakeHyodai , m03.OutputKbn , ")
        sql.Append("m04.ShiyoKbn as KamokuShiyoKbn , m04.KamokuCode as KamokuCode, m04.KamokuCodeChar as KamokuCodeChar, m04.KamokuName as KamokuName , REPLACE(REPLACE(m04.HyojiName ,' ',''),'　','') as KamokuHyojiName , m04.Furigana as KamokuFurigana , m04.KubunHenkoKbn as KamokuKubunHenkoKbn , m04.YosoKbn as KamokuYosoKbn , m04.KariKashiKbn as KamokuKariKashiKbn , m04.BSPLKbn as KamokuBSPLKbn , m04.TotalHyoKbn as KamokuTotalHyoKbn , m04.TotalGyoKbn as KamokuTotalGyoKbn , m04.TotalLevelKbn as KamokuTotalLevelKbn , m04.TotalSeifuKbn as KamokuTotalSeifuKbn , m04.ShukeisakiNaibuID as KamokuShukeisakiNaibuID , ")
        sql.Append("m04.KazeiKbn as KamokuKazeiKbn , m04.ZeirituKbn as KamokuZeirituKbn , m04.ZeiritsuHenkoKbn as KamokuZeiritsuHenkoKbn , m04.InputKbn as KamokuInputKbn , m04.SeikyuKbn as KamokuSeikyuKbn , m04.GokeiTenkiKbn as KamokuGokeiTenkiKbn , m04.HojoShiyoKbn as KamokuHojoShiyoKbn , m04.HojoNameTenkiKbn as KamokuHojoNameTenkiKbn , m04.GuideDispKbn as KamokuGuideDispKbn , m04.ShuyoChangeKbn as KamokuShuyoChangeKbn , ")
        sql.Append("m05.ShiyoKbn as GokeiShiyoKbn , m05.GokeiCode as GokeiCode, m05.GokeiCodeChar as GokeiCodeChar, m05.GokeiName as GokeiName , REPLACE(REPLACE(m05.HyojiName ,' ',''),'　','') as GokeiHyojiName , m05.YosoKbn as GokeiYosoKbn , m05.KariKashiKbn as GokeiKariKashiKbn , m05.BSPLKbn as GokeiBSPLKbn , m05.HyoKbn as GokeiHyoKbn , m05.GyoKbn as GokeiGyoKbn , m05.LevelKbn as GokeiLevelKbn , m05.SeifuKbn as GokeiSeifuKbn , m05.ShukeisakiNaibuID as GokeiShukeisakiNaibuID  ")
        sql.Append("FROM M_ZaiChohyoOrder AS m01 ")

        ' m03 is a LEFT OUTER JOIN, so rows without a breakdown keep NULL UchiwakeHyodai and
        ' OutputKbn.
        sql.Append("LEFT OUTER JOIN M_ZaiGokeiUchiwake AS m03 ON m01.JimushoID = m03.JimushoID and m01.NaibuID = m03.NaibuID and m01.ChohyoNumber = m03.ChohyoNumber And m01.UchiwakeNumber = m03.UchiwakeNumber ")
        ' 費目一覧表INNER JOIN　M_ZaiChohyoInyoKamoku
        ' M_ZaiChohyoInyoKamoku	科目要素
        ' ※【↑この表は抽出データに関わるのでINNER JOIN で問題ない】
        sql.Append("Inner Join M_ZaiChohyoInyoKamoku AS m02 ON m01.JimushoID = m02.JimushoID and m01.NaibuID = m02.NaibuID and m01.ChohyoNumber = m02.ChohyoNumber and m01.HyoKbn = m02.HyoKbn and m01.Renban = m02.GyoRenban ")
        ' 帳票INNER JOIN　科目要素	M_ZaiChohyoInyoKamoku
        ' M_ZaiKanjoKamoku	勘定科目マスタ
        sql.Append("LEFT OUTER JOIN M_ZaiKanjoKamoku AS m04 ON m02.JimushoID = m04.JimushoID and m02.NaibuID = m04.NaibuID and m02.InyoKamokuNaibuID = m04.KamokuNaibuID and m02.InyoKamokuKbn = '0' ")
        ' Level科目マスタ	M_ZaiGokeiKamoku
        sql.Append("LEFT OUTER JOIN M_ZaiGokeiKamoku AS m05 ON m02.JimushoID = m05.JimushoID and m02.NaibuID = m05.NaibuID and m02.InyoKamokuNaibuID = m05.GokeiNaibuID and m02.InyoKamokuKbn = '1' ")
        ' m04 joins only for InyoKamokuKbn '0' and m05 only for '1', so each row carries account
        ' columns or total columns, never both. The INNER JOIN to m02 drops layout rows that
        ' reference nothing. The trailing AND relies on one of the two branches below to finish
        ' the WHERE clause.
        sql.Append("Where m01.JimushoID = @JimushoID and m01.NaibuID = @NaibuID and m01.ChohyoNumber = @ChohyoNumber AND ")

        If hyoKbnFlg.Equals(True) Then
            ' Sorting by Renban first interleaves the two tables; for example, HyoKbn 4 Renban 1
            ' precedes HyoKbn 3 Renban 2. The code columns then order several references within
            ' one Renban.
            sql.Append("3 <= m01.HyoKbn AND m01.HyoKbn <= 4 ORDER BY m01.Renban ,m04.KamokuCodeChar , m05.GokeiCodeChar")
        Else
            ' Each HyoKbn from 5 upward comes out as its own block in Renban order.
            sql.Append("5 <= m01.HyoKbn ORDER BY m01.HyoKbn , m01.Renban ")
        End If

        Dim params As New FrameWork.DataAccess.DacBase.ParameterCollection()
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' Each parameter here has a placeholder in the SQL above; any new @ placeholder needs a
        ' matching Add.
        params.Add("@ChohyoNumber", chohyoNumber)
        Dim ds As DataSet
        If con Is Nothing Then
            ' Five public methods besides this one pass the same factory, so they all return the
            ' same DataSet type.
            ds = ExecSelect(sql.ToString(), params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        Else

            ds = ExecSelect(con, trans, sql.ToString(), params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        End If

        Return ds
    End Function

    ''' <summary>
    ''' 帳票出力処理-表データ抽出処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2012.11.02	差分プレビュー用データ抽出
    ''' </history>
    Private Function GetVZaiChohyoOrderExData() As DataSet

        ' Changing this DataSet type affects every method that passes GetVZaiChohyoOrderExData.
        Dim ds As New VZaiChohyoOrderExData
        ' Makes string comparisons inside the DataSet case-sensitive, as in the other factory.
        ds.CaseSensitive = True
        Return ds

    End Function

    ''' <summary>
    ''' 財予実管理システムFw2 予算管理マスター表　別冊
    ''' 帳票一覧
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2020.01.10	新規作成
    ''' </history>
    Public Function SelectInfoFw2VChohyoOrderExYosanKanri(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal SonnekiOutputKbn As Boolean, ByVal SeizoOutputKbn As Boolean, ByVal ChohyoNumber As Integer,
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' SQL文の生成
        Dim sql As New StringBuilder

        ' SELECT

        sql.Append("SELECT JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, GyoKbn, InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode, KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn, KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn, KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuKazeiKbn, KamokuZeirituKbn, KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn, GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn, GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID ")
        ' Reads the view without joins, so the columns are exactly those the view exposes.
        sql.Append("FROM  V_ZaiChohyoOrderEx ")
        ' HyoKbn 1 and 2 are always excluded, and only rows whose usage code is 1 remain, so
        ' unused accounts never appear in this result.
        sql.Append("WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND ChohyoNumber = @ChohyoNumber AND HyoKbn NOT IN (1, 2) AND ((GyoKbn=0 AND KamokuShiyoKbn = 1) OR (GyoKbn=2 AND GokeiShiyoKbn =1)) ")

        ' A False SonnekiOutputKbn removes HyoKbn 3 and 4. For example, True with SeizoOutputKbn
        ' False leaves HyoKbn 3, 4 and anything above 5.
        If Not SonnekiOutputKbn Then
            sql.Append("AND HyoKbn NOT IN (3, 4) ")
        End If

        ' A False SeizoOutputKbn removes HyoKbn 5 only; HyoKbn values above 5 are never excluded
        ' by either flag.
        If Not SeizoOutputKbn Then
            sql.Append("AND HyoKbn NOT IN (5) ")
        End If


        ' No ORDER BY is appended to this query, so the database decides row order.
        Dim params As New FrameWork.DataAccess.DacBase.ParameterCollection
        params.Add("@ChohyoNumber", ChohyoNumber)
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        Dim ds As DataSet
        If con Is Nothing Then
            ' Uses the same overload choice as the other methods: no connection uses the
            ' single-call overload, otherwise con and trans are passed through.
            ds = ExecSelect(sql.ToString, params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        Else
            ds = ExecSelect(con, trans, sql.ToString, params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        End If

        Return ds

    End Function

    ''' <summary>
    ''' 財予実管理システムFw2 予算管理マスター表　別冊
    ''' 帳票フォーマット
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2020.01.15	新規作成
    ''' </history>
    Public Function SelectInfoFw2VChohyoOrderExYosanKanriForm(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal chohyoNumber As Integer, ByVal sonnekiOutputKbn As Boolean, ByVal seizoOutputKbn As Boolean,
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' SQL文の生成
        Dim sql As New StringBuilder

        ' SELECT

        sql.Append("SELECT  JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH, ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn, KingakuOutputKbn, HaichiKbn, GyoKbn, InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode, KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn, KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn, KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuKazeiKbn, KamokuZeirituKbn, KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn, GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn, GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID ")
        ' Reads the same view columns as the previous method but keeps every HyoKbn, including 1
        ' and 2.
        sql.Append("FROM V_ZaiChohyoOrderEx ")
        ' Only rows whose usage code is 1 pass, the same usage rule as the previous method.
        sql.Append("WHERE JimushoID = @jimushoID AND NaibuID = @naibuID AND ChohyoNumber = @ChohyoNumber AND ((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR (GyoKbn = 2 AND GokeiShiyoKbn =1)) ")

        ' Here the same-named flags map to different tables than in the previous method. A False
        ' sonnekiOutputKbn removes HyoKbn 1 rather than 3 and 4.
        If Not sonnekiOutputKbn Then
            sql.Append("AND HyoKbn <> 1 ")
        End If

        ' A False seizoOutputKbn removes HyoKbn 2; with both flags False, HyoKbn 3 and above
        ' remain.
        If Not seizoOutputKbn Then
            sql.Append("AND HyoKbn <> 2 ")
        End If


        ' No ORDER BY is appended, so row order is left to the database.
        Dim params As New FrameWork.DataAccess.DacBase.ParameterCollection
        params.Add("@ChohyoNumber", chohyoNumber)
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        Dim ds As DataSet
        If con Is Nothing Then
            ds = ExecSelect(sql.ToString, params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        Else
            ds = ExecSelect(con, trans, sql.ToString, params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        End If

        Return ds

    End Function

    ''' <summary>
    ''' 財予実管理システムFw2 予算管理マスター表　別冊
    ''' 月別一覧表
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2020.01.15	新規作成
    ''' </history>
    Public Function SelectInfoFw2VChohyoOrderExRengetsuIchiran(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal chohyoNumber As Integer,
                                            Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal dataVersion As Integer = 0) As DataSet

        ' SQL文の生成
        Dim sql As New StringBuilder

        ' SELECT

        sql.Append("SELECT m01.JimushoID , m01.NaibuID , m01.ChohyoNumber , m01.HyoKbn , m01.Renban as GyoRenban , m01.UchiwakeNumber , m01.NameKbn , m01.ShiteiNameH , REPLACE(REPLACE(m01.ShiteiHyojiNameH ,' ',''),'　','') as ShiteiHyojiNameH , m01.ShiteiNameP , m01.ShiteiHyojiNameP , m01.ShiteiNameM , m01.ShiteiHyojiNameM , m01.SeifuKbn , m01.NameKakkoKbn , m01.KingakuKakkoKbn , m01.KasenKbn , m01.HasseiHyogenKbn , m01.ZeroOutputKbn , m01.CodeOutputKbn , m01.KingakuOutputKbn , m01.HaichiKbn , ")
        ' Derives GyoKbn from the reference kind exactly as in the other table-based queries: '0'
        ' becomes '0', '1' becomes '2', anything else becomes NULL.
        sql.Append("CASE m02.InyoKamokuKbn WHEN '0' THEN '0' WHEN '1' THEN '2' END AS GyoKbn , m02.InyoKamokuKbn , m02.InyoKamokuNaibuID , m03.UchiwakeHyodai , m03.OutputKbn , ")
        sql.Append("m04.ShiyoKbn as KamokuShiyoKbn, m04.KamokuCode as KamokuCode, m04.KamokuCodeChar as KamokuCodeChar, m04.KamokuName as KamokuName , REPLACE(REPLACE(m04.HyojiName ,' ',''),'　','') as KamokuHyojiName , m04.Furigana as KamokuFurigana , m04.KubunHenkoKbn as KamokuKubunHenkoKbn , m04.YosoKbn as KamokuYosoKbn , m04.KariKashiKbn as KamokuKariKashiKbn , m04.BSPLKbn as KamokuBSPLKbn , m04.TotalHyoKbn as KamokuTotalHyoKbn , m04.TotalGyoKbn as KamokuTotalGyoKbn , m04.TotalLevelKbn as KamokuTotalLevelKbn , m04.TotalSeifuKbn as KamokuTotalSeifuKbn , m04.ShukeisakiNaibuID as KamokuShukeisakiNaibuID , ")
        sql.Append("m04.KazeiKbn as KamokuKazeiKbn , m04.ZeirituKbn as KamokuZeirituKbn , m04.ZeiritsuHenkoKbn as KamokuZeiritsuHenkoKbn , m04.InputKbn as KamokuInputKbn , m04.SeikyuKbn as KamokuSeikyuKbn , m04.GokeiTenkiKbn as KamokuGokeiTenkiKbn , m04.HojoShiyoKbn as KamokuHojoShiyoKbn , m04.HojoNameTenkiKbn as KamokuHojoNameTenkiKbn , m04.GuideDispKbn as KamokuGuideDispKbn , m04.ShuyoChangeKbn as KamokuShuyoChangeKbn , ")
        sql.Append("m05.ShiyoKbn as GokeiShiyoKbn , m05.GokeiCode as GokeiCode, m05.GokeiCodeChar as GokeiCodeChar, m05.GokeiName as GokeiName , REPLACE(REPLACE(m05.HyojiName ,' ',''),'　','') as GokeiHyojiName , m05.YosoKbn as GokeiYosoKbn , m05.KariKashiKbn as GokeiKariKashiKbn , m05.BSPLKbn as GokeiBSPLKbn , m05.HyoKbn as GokeiHyoKbn , m05.GyoKbn as GokeiGyoKbn , m05.LevelKbn as GokeiLevelKbn , m05.SeifuKbn as GokeiSeifuKbn , m05.ShukeisakiNaibuID as GokeiShukeisakiNaibuID  ")
        sql.Append("FROM M_ZaiChohyoOrder AS m01 ")

        sql.Append("LEFT OUTER JOIN M_ZaiGokeiUchiwake AS m03 ON m01.JimushoID = m03.JimushoID and m01.NaibuID = m03.NaibuID and m01.ChohyoNumber = m03.ChohyoNumber And m01.UchiwakeNumber = m03.UchiwakeNumber ")
        ' The INNER JOIN keeps only layout rows that reference an account or total; m04 and m05
        ' below each join for only one reference kind.
        sql.Append("Inner Join M_ZaiChohyoInyoKamoku AS m02 ON m01.JimushoID = m02.JimushoID and m01.NaibuID = m02.NaibuID and m01.ChohyoNumber = m02.ChohyoNumber and m01.HyoKbn = m02.HyoKbn and m01.Renban = m02.GyoRenban ")
        sql.Append("LEFT OUTER JOIN M_ZaiKanjoKamoku AS m04 ON m02.JimushoID = m04.JimushoID and m02.NaibuID = m04.NaibuID and m02.InyoKamokuNaibuID = m04.KamokuNaibuID and m02.InyoKamokuKbn = '0' ")
        sql.Append("LEFT OUTER JOIN M_ZaiGokeiKamoku AS m05 ON m02.JimushoID = m05.JimushoID and m02.NaibuID = m05.NaibuID and m02.InyoKamokuNaibuID = m05.GokeiNaibuID and m02.InyoKamokuKbn = '1' ")
        ' Only HyoKbn 1 and 2 are read, and there is no usage-code filter, so unused accounts are
        ' included.
        sql.Append("Where m01.JimushoID = @JimushoID and m01.NaibuID = @NaibuID and m01.ChohyoNumber = @ChohyoNumber AND (m01.HyoKbn = 1 OR m01.HyoKbn = 2) ")
        ' Sorting by Renban before anything else interleaves HyoKbn 1 and 2 rows that share nearby
        ' sequence numbers.
        sql.Append("ORDER BY m01.Renban , m04.KamokuCodeChar , m05.GokeiCodeChar")

        Dim params As New FrameWork.DataAccess.DacBase.ParameterCollection()
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        ' The report number comes from the caller here, while the last two methods fix it in the
        ' SQL text.
        params.Add("@ChohyoNumber", chohyoNumber)
        Dim ds As DataSet
        If con Is Nothing Then
            ds = ExecSelect(sql.ToString(), params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        Else
            ds = ExecSelect(con, trans, sql.ToString(), params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        End If

        ' Returns the ExecSelect result built on VZaiChohyoOrderExData.
        Return ds
    End Function

    ''' <summary>
    ''' 収支状況計算書FW2_予決算見込書用（入り繰り）
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2013.12.04	覚書①子スピナーへの繰り入れ調整新規作成
    ''' 2018.06.13	２０１８年度改修（複数年度）
    ''' </history>
    Public Function SelectInfoFw2NikiHikakuSonneki(ByVal jimushoID As String, ByVal naibuID As Integer,
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                          Optional ByVal dataVersion As Integer = 0) As DataSet

        ' パラメータの生成
        Dim params As New FrameWork.DataAccess.DacBase.ParameterCollection
        ' Only two parameters are bound because the report number 1 is written directly into both
        ' halves of the SQL.
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        Dim ds As DataSet
        ' データ取得処理の実行
        If con Is Nothing Then
            ' The first UNION ALL branch tags HyoKbn 3 and 4 rows with FLAG 1, and the second tags
            ' HyoKbn 5 rows with FLAG 2. Sorting on FLAG first puts every 3/4 row ahead of every 5
            ' row regardless of GyoRenban. The outer SELECT omits FLAG, so the caller never sees
            ' it. Both branches keep only rows whose usage code is 1.
            ds = MyBase.ExecSelect("SELECT " _
                        & "S.JimushoID, S.NaibuID, S.ChohyoNumber, S.HyoKbn, S.GyoRenban, S.UchiwakeNumber, S.NameKbn, S.ShiteiNameH" _
                        & "      , S.ShiteiHyojiNameH, S.ShiteiNameP, S.ShiteiHyojiNameP, S.ShiteiNameM, S.ShiteiHyojiNameM, S.SeifuKbn" _
                        & "      , S.NameKakkoKbn, S.KingakuKakkoKbn, S.KasenKbn, S.HasseiHyogenKbn, S.ZeroOutputKbn, S.CodeOutputKbn" _
                        & "      , S.KingakuOutputKbn, S.HaichiKbn, S.TokushuLineKbn, S.TitleNumberingKbn, S.NameOutPutPos, S.GyoKbn" _
                        & "      , S.InyoKamokuKbn, S.InyoKamokuNaibuID, S.UchiwakeHyodai, S.OutputKbn, S.KamokuShiyoKbn, S.KamokuCode" _
                        & "      , S.KamokuCodeChar, S.KamokuName, S.KamokuHyojiName, S.KamokuFurigana, S.KamokuKubunHenkoKbn, S.KamokuYosoKbn" _
                        & "      , S.KamokuKariKashiKbn, S.KamokuBSPLKbn, S.KamokuTotalHyoKbn, S.KamokuTotalGyoKbn, S.KamokuTotalLevelKbn" _
                        & "      , S.KamokuTotalSeifuKbn, S.KamokuShukeisakiNaibuID, S.KamokuBumonShiyoKbn, S.KamokuKazeiKbn, S.KamokuZeirituKbn" _
                        & "      , S.KamokuZeiritsuHenkoKbn, S.KamokuInputKbn, S.KamokuSeikyuKbn, S.KamokuGokeiTenkiKbn, S.KamokuHojoShiyoKbn" _
                        & "      , S.KamokuSpaceHojoShiyoKbn, S.KamokuHojoNameTenkiKbn, S.KamokuGuideDispKbn, S.KamokuShuyoChangeKbn, S.GokeiShiyoKbn" _
                        & "      , S.GokeiCode, S.GokeiCodeChar, S.GokeiName, S.GokeiHyojiName, S.GokeiYosoKbn, S.GokeiKariKashiKbn, S.GokeiBSPLKbn" _
                        & "      , S.GokeiHyoKbn, S.GokeiGyoKbn, S.GokeiLevelKbn, S.GokeiSeifuKbn, S.GokeiShukeisakiNaibuID, S.GokeiBumonShiyoKbn " _
                        & " FROM " _
                        & "    (SELECT JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH" _
                        & "          , ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn" _
                        & "          , NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn" _
                        & "          , KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, GyoKbn" _
                        & "          , InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode" _
                        & "          , KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn" _
                        & "          , KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn" _
                        & "          , KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuBumonShiyoKbn, KamokuKazeiKbn, KamokuZeirituKbn" _
                        & "          , KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn" _
                        & "          , KamokuSpaceHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn" _
                        & "          , GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn" _
                        & "          , GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID, GokeiBumonShiyoKbn, 1 AS FLAG " _
                        & "      FROM V_ZaiChohyoOrderEx " _
                        & "      WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ChohyoNumber = 1 AND HyoKbn IN (3, 4) " _
                        & "       AND ((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR (GyoKbn = 2 AND GokeiShiyoKbn = 1)) " _
                        & "    UNION ALL " _
                        & "    SELECT JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH" _
                        & "          , ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn" _
                        & "          , NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn" _
                        & "          , KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, GyoKbn" _
                        & "          , InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode" _
                        & "          , KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn" _
                        & "          , KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn" _
                        & "          , KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuBumonShiyoKbn, KamokuKazeiKbn, KamokuZeirituKbn" _
                        & "          , KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn" _
                        & "          , KamokuSpaceHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn" _
                        & "          , GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn" _
                        & "          , GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID, GokeiBumonShiyoKbn, 2 AS FLAG " _
                        & "      FROM V_ZaiChohyoOrderEx " _
                        & "      WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ChohyoNumber = 1 AND HyoKbn = 5 " _
                        & "       AND ((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR (GyoKbn = 2 AND GokeiShiyoKbn = 1))) AS S " _
                        & " ORDER BY S.FLAG, S.GyoRenban, S.KamokuCodeChar, S.GokeiCodeChar ", params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        Else
            ' The SQL text is repeated verbatim from the branch above. An edit must be copied to
            ' both, or results will differ depending on whether a connection was passed.
            ds = MyBase.ExecSelect(con, trans, "SELECT " _
                        & "S.JimushoID, S.NaibuID, S.ChohyoNumber, S.HyoKbn, S.GyoRenban, S.UchiwakeNumber, S.NameKbn, S.ShiteiNameH" _
                        & "      , S.ShiteiHyojiNameH, S.ShiteiNameP, S.ShiteiHyojiNameP, S.ShiteiNameM, S.ShiteiHyojiNameM, S.SeifuKbn" _
                        & "      , S.NameKakkoKbn, S.KingakuKakkoKbn, S.KasenKbn, S.HasseiHyogenKbn, S.ZeroOutputKbn, S.CodeOutputKbn" _
                        & "      , S.KingakuOutputKbn, S.HaichiKbn, S.TokushuLineKbn, S.TitleNumberingKbn, S.NameOutPutPos, S.GyoKbn" _
                        & "      , S.InyoKamokuKbn, S.InyoKamokuNaibuID, S.UchiwakeHyodai, S.OutputKbn, S.KamokuShiyoKbn, S.KamokuCode" _
                        & "      , S.KamokuCodeChar, S.KamokuName, S.KamokuHyojiName, S.KamokuFurigana, S.KamokuKubunHenkoKbn, S.KamokuYosoKbn" _
                        & "      , S.KamokuKariKashiKbn, S.KamokuBSPLKbn, S.KamokuTotalHyoKbn, S.KamokuTotalGyoKbn, S.KamokuTotalLevelKbn" _
                        & "      , S.KamokuTotalSeifuKbn, S.KamokuShukeisakiNaibuID, S.KamokuBumonShiyoKbn, S.KamokuKazeiKbn, S.KamokuZeirituKbn" _
                        & "      , S.KamokuZeiritsuHenkoKbn, S.KamokuInputKbn, S.KamokuSeikyuKbn, S.KamokuGokeiTenkiKbn, S.KamokuHojoShiyoKbn" _
                        & "      , S.KamokuSpaceHojoShiyoKbn, S.KamokuHojoNameTenkiKbn, S.KamokuGuideDispKbn, S.KamokuShuyoChangeKbn, S.GokeiShiyoKbn" _
                        & "      , S.GokeiCode, S.GokeiCodeChar, S.GokeiName, S.GokeiHyojiName, S.GokeiYosoKbn, S.GokeiKariKashiKbn, S.GokeiBSPLKbn" _
                        & "      , S.GokeiHyoKbn, S.GokeiGyoKbn, S.GokeiLevelKbn, S.GokeiSeifuKbn, S.GokeiShukeisakiNaibuID, S.GokeiBumonShiyoKbn " _
                        & " FROM " _
                        & "    (SELECT JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH" _
                        & "          , ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn" _
                        & "          , NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn" _
                        & "          , KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, GyoKbn" _
                        & "          , InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode" _
                        & "          , KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn" _
                        & "          , KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn" _
                        & "          , KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuBumonShiyoKbn, KamokuKazeiKbn, KamokuZeirituKbn" _
                        & "          , KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn" _
                        & "          , KamokuSpaceHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn" _
                        & "          , GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn" _
                        & "          , GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID, GokeiBumonShiyoKbn, 1 AS FLAG " _
                        & "      FROM V_ZaiChohyoOrderEx " _
                        & "      WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ChohyoNumber = 1 AND HyoKbn IN (3, 4) " _
                        & "       AND ((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR (GyoKbn = 2 AND GokeiShiyoKbn = 1)) " _
                        & "    UNION ALL " _
                        & "    SELECT JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, UchiwakeNumber, NameKbn, ShiteiNameH" _
                        & "          , ShiteiHyojiNameH, ShiteiNameP, ShiteiHyojiNameP, ShiteiNameM, ShiteiHyojiNameM, SeifuKbn" _
                        & "          , NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn, CodeOutputKbn" _
                        & "          , KingakuOutputKbn, HaichiKbn, TokushuLineKbn, TitleNumberingKbn, NameOutPutPos, GyoKbn" _
                        & "          , InyoKamokuKbn, InyoKamokuNaibuID, UchiwakeHyodai, OutputKbn, KamokuShiyoKbn, KamokuCode" _
                        & "          , KamokuCodeChar, KamokuName, KamokuHyojiName, KamokuFurigana, KamokuKubunHenkoKbn, KamokuYosoKbn" _
                        & "          , KamokuKariKashiKbn, KamokuBSPLKbn, KamokuTotalHyoKbn, KamokuTotalGyoKbn, KamokuTotalLevelKbn" _
                        & "          , KamokuTotalSeifuKbn, KamokuShukeisakiNaibuID, KamokuBumonShiyoKbn, KamokuKazeiKbn, KamokuZeirituKbn" _
                        & "          , KamokuZeiritsuHenkoKbn, KamokuInputKbn, KamokuSeikyuKbn, KamokuGokeiTenkiKbn, KamokuHojoShiyoKbn" _
                        & "          , KamokuSpaceHojoShiyoKbn, KamokuHojoNameTenkiKbn, KamokuGuideDispKbn, KamokuShuyoChangeKbn, GokeiShiyoKbn" _
                        & "          , GokeiCode, GokeiCodeChar, GokeiName, GokeiHyojiName, GokeiYosoKbn, GokeiKariKashiKbn, GokeiBSPLKbn" _
                        & "          , GokeiHyoKbn, GokeiGyoKbn, GokeiLevelKbn, GokeiSeifuKbn, GokeiShukeisakiNaibuID, GokeiBumonShiyoKbn, 2 AS FLAG " _
                        & "      FROM V_ZaiChohyoOrderEx " _
                        & "      WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ChohyoNumber = 1 AND HyoKbn = 5 " _
                        & "       AND ((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR (GyoKbn = 2 AND GokeiShiyoKbn = 1))) AS S " _
                        & " ORDER BY S.FLAG, S.GyoRenban, S.KamokuCodeChar, S.GokeiCodeChar ", params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        End If

        ' Returns the ExecSelect result from whichever branch ran.
        Return ds
    End Function

    ''' <summary>
    ''' 帳票出力処理-表データ抽出処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' 2012.11.02	差分預〜プレビュー用データ抽出
    ''' 2013.01.16	未使用表示出力
    ''' </history>
    Public Function SelectInfoFw2VChohyoOrderExGenkaiRieki(ByVal jimushoID As String, ByVal naibuID As Integer,
                                          Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing,
                                          Optional ByVal dataVersion As Integer = 0) As DataSet

        ' Reads report number 12 (fixed in the SQL) from the tables across all HyoKbn values, with
        ' no usage-code filter. Compared with the other table-based queries, it adds
        ' TokushuLineKbn, TitleNumberingKbn and NameOutPutPos.
        Dim sql As New StringBuilder
        sql.Append("SELECT m01.JimushoID , m01.NaibuID , m01.ChohyoNumber , m01.HyoKbn , m01.Renban as GyoRenban , m01.UchiwakeNumber , m01.NameKbn , m01.ShiteiNameH , ")
        sql.Append("REPLACE(REPLACE(m01.ShiteiHyojiNameH ,' ',''),'　','') as ShiteiHyojiNameH , m01.ShiteiNameP , m01.ShiteiHyojiNameP , m01.ShiteiNameM , ")
        sql.Append("m01.ShiteiHyojiNameM , m01.SeifuKbn , m01.NameKakkoKbn , m01.KingakuKakkoKbn , m01.KasenKbn , m01.HasseiHyogenKbn , ")
        sql.Append("m01.ZeroOutputKbn , m01.CodeOutputKbn , m01.KingakuOutputKbn , m01.HaichiKbn , m01.TokushuLineKbn , m01.TitleNumberingKbn , ")
        sql.Append("m01.NameOutPutPos , ")
        ' Uses the same GyoKbn derivation: '0' becomes '0', '1' becomes '2', other reference kinds
        ' become NULL.
        sql.Append("CASE m02.InyoKamokuKbn WHEN '0' THEN '0' WHEN '1' THEN '2' END AS GyoKbn , m02.InyoKamokuKbn , m02.InyoKamokuNaibuID , ")
        sql.Append("m03.UchiwakeHyodai , m03.OutputKbn , ")
        sql.Append("m04.ShiyoKbn as KamokuShiyoKbn, m04.KamokuCode as KamokuCode, m04.KamokuCodeChar as KamokuCodeChar, m04.KamokuName as KamokuName , ")
        sql.Append("REPLACE(REPLACE(m04.HyojiName ,' ',''),'　','') as KamokuHyojiName , m04.Furigana as KamokuFurigana , m04.KubunHenkoKbn as KamokuKubunHenkoKbn , ")
        sql.Append("m04.YosoKbn as KamokuYosoKbn , m04.KariKashiKbn as KamokuKariKashiKbn , m04.BSPLKbn as KamokuBSPLKbn , m04.TotalHyoKbn as KamokuTotalHyoKbn , ")
        sql.Append("m04.TotalGyoKbn as KamokuTotalGyoKbn , m04.TotalLevelKbn as KamokuTotalLevelKbn , m04.TotalSeifuKbn as KamokuTotalSeifuKbn , ")
        sql.Append("m04.ShukeisakiNaibuID as KamokuShukeisakiNaibuID , m04.KazeiKbn as KamokuKazeiKbn , m04.ZeirituKbn as KamokuZeirituKbn , ")
        sql.Append("m04.ZeiritsuHenkoKbn as KamokuZeiritsuHenkoKbn , m04.InputKbn as KamokuInputKbn , m04.SeikyuKbn as KamokuSeikyuKbn , ")
        sql.Append("m04.GokeiTenkiKbn as KamokuGokeiTenkiKbn , m04.HojoShiyoKbn as KamokuHojoShiyoKbn , m04.HojoNameTenkiKbn as KamokuHojoNameTenkiKbn , ")
        sql.Append("m04.GuideDispKbn as KamokuGuideDispKbn , m04.ShuyoChangeKbn as KamokuShuyoChangeKbn , ")
        sql.Append("m05.ShiyoKbn as GokeiShiyoKbn , m05.GokeiCode as GokeiCode, m05.GokeiCodeChar as GokeiCodeChar, m05.GokeiName as GokeiName , ")
        sql.Append("REPLACE(REPLACE(m05.HyojiName ,' ',''),'　','') as GokeiHyojiName , m05.YosoKbn as GokeiYosoKbn , m05.KariKashiKbn as GokeiKariKashiKbn , ")
        sql.Append("m05.BSPLKbn as GokeiBSPLKbn , m05.HyoKbn as GokeiHyoKbn , m05.GyoKbn as GokeiGyoKbn , m05.LevelKbn as GokeiLevelKbn , ")
        sql.Append("m05.SeifuKbn as GokeiSeifuKbn , m05.ShukeisakiNaibuID as GokeiShukeisakiNaibuID  ")
        sql.Append("FROM M_ZaiChohyoOrder AS m01 ")

        sql.Append("LEFT OUTER JOIN M_ZaiGokeiUchiwake AS m03 ON m01.JimushoID = m03.JimushoID AND m01.NaibuID = m03.NaibuID AND m01.ChohyoNumber = m03.ChohyoNumber AND m01.UchiwakeNumber = m03.UchiwakeNumber ")
        ' The INNER JOIN removes layout rows that have no referenced account or total.
        sql.Append("INNER JOIN M_ZaiChohyoInyoKamoku AS m02 ON m01.JimushoID = m02.JimushoID AND m01.NaibuID = m02.NaibuID AND m01.ChohyoNumber = m02.ChohyoNumber AND m01.HyoKbn = m02.HyoKbn AND m01.Renban = m02.GyoRenban ")
        sql.Append("LEFT OUTER JOIN M_ZaiKanjoKamoku AS m04 ON m02.JimushoID = m04.JimushoID AND m02.NaibuID = m04.NaibuID AND m02.InyoKamokuNaibuID = m04.KamokuNaibuID AND m02.InyoKamokuKbn = '0' ")
        sql.Append("LEFT OUTER JOIN M_ZaiGokeiKamoku AS m05 ON m02.JimushoID = m05.JimushoID AND m02.NaibuID = m05.NaibuID AND m02.InyoKamokuNaibuID = m05.GokeiNaibuID AND m02.InyoKamokuKbn = '1' ")
        ' The report number is a literal rather than a parameter, so this method always reads
        ' report 12 whatever its callers need.
        sql.Append("Where m01.JimushoID = @JimushoID AND m01.NaibuID = @NaibuID AND m01.ChohyoNumber = 12 ")
        ' Total rows have a NULL KamokuCodeChar, and SQL Server sorts NULL first in ascending
        ' order. Within one Renban, total rows therefore precede account rows, and GokeiCodeChar
        ' does not break ties here.
        sql.Append("ORDER BY m01.Renban , m04.KamokuCodeChar")

        ' Only two parameters are needed because the report number is fixed in the SQL.
        Dim params As New FrameWork.DataAccess.DacBase.ParameterCollection
        params.Add("@JimushoID", jimushoID)
        params.Add("@NaibuID", naibuID)
        Dim ds As DataSet
        ' データ取得処理の実行
        If con Is Nothing Then
            ds = ExecSelect(sql.ToString, params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        Else
            ds = ExecSelect(con, trans, sql.ToString, params, AddressOf GetVZaiChohyoOrderExData, dataVersion)
        End If

        ' Returns the ExecSelect result built on VZaiChohyoOrderExData, like the other layout
        ' queries.
        Return ds
    End Function

End Class
