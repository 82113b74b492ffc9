' Builds the simplified-taxation consumption tax form data for the client in the user context.
' Five public variants differ only in which form tables they fill and which transfer methods they
' call. Each variant first loads the client, basic and zenzenki records through DACs. It then gets
' a working DataSet from GetShohizeiSubSystemData, adds rows to it, swaps in the caller's base
' table, sets the filing period and fills the form tables from the caller's aggregated results.
' The filled tables are merged into a fresh DataSet, sent through GetShohizeiSubSystemData with
' "KaniAll", and the tables that come back are copied into a new ZaiShKanniCalcData. The steps
' must stay in order, because later transfers read tables that earlier ones fill; a private helper
' also derives a consumption tax subsystem user context from the caller's.
Option Explicit On
Imports Jalnorex.Ixvorio.Zai

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    '課税売上の課税区分
    'サブシステムID
    'テーブル群
    'アセンブリ

#Region " 簡易課税１表計算 "
    ''' <summary>
    ''' 画面の「消費税シミュレーション集計」ボタン押下時に呼ばれる集計メソッドです。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">課税売上高，消費資産売上高，課税売上高5％対象の消費税額をとるために使用する。</param>
    ''' <param name="jigyoBunruiCalcKekkaInfoData">税込売上，消費税額をとるために使用する。</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="shohizeiBaseTable">消費税マスター（集計項目１のみを入れたもの）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Kanni8PerCalc(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfoData, ByVal shinkokushoKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal shohizeiBaseTable As DataTable) As ZaiShKanniCalcData
        Dim dataMaster As DataSet = Nothing
        Dim dsKekka As DataSet = Nothing
        ' The result object is created up front but only receives tables at the very end, so an
        ' exception at any earlier step leaves the caller with no result at all.
        Dim kanniCalcData As New ZaiShKanniCalcData

        Dim komonsakiJigyoBunryoKbnInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        ' The client record is read later through M_CmmKomonsakiInfo(0) and is also the first
        ' table merged into the set sent to KaniAll. A lookup that returns no row makes that index
        ' read fail.
        Dim cmmKomonsakiData As CmmKomonsakiInfoData = komonsakiJigyoBunryoKbnInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim basicInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        ' Only ShohizeiCalcMethodKbn is taken from the first row of this record, and every
        ' transfer below receives it. An empty result fails at that read.
        Dim basicInfoData As ZaiBasicInfoData = basicInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim shohizeiCalcMethodKbn As String

        'DACを新規作成しShinkokushoKbnキーでデータを取得する
        Dim zenzenkiDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenkiZenzenkiShohizeigakuDac
        ' The zenzenki record is looked up with the literal key "3", not with the shinkokushoKbn
        ' argument. It is only handed on to the shinkokusho transfer.
        Dim zenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData = zenzenkiDac.SelectInfo(jimushoID, komonsakiNaibuID, "3", Nothing, Nothing, 0)

        'DataSetインスタンス追加
        dataMaster = GetShohizeiSubSystemData(userContext, AssemblyNameBaseShzBL, "ShzZaimuLogic", "GetShzTableKani")

        '消費税マスターに消費税マスターの内容をマージ
        AddNewRowShohizeiKanniTables(userContext, dataMaster)
        ' The working base table is emptied before the caller's table is merged, so the caller's
        ' rows replace what the working set held rather than being added to it or matched against
        ' it. DataSet.Merge places rows by table name, so shohizeiBaseTable must be named
        ' TableNameShzBase to land in this table.
        dataMaster.Tables(TableNameShzBase).Clear()
        dataMaster.Merge(shohizeiBaseTable)

        'DataSetに申告期間と申告期間計算対象月数を設定する
        dataMaster = SetKazeiKikan(userContext, False, dataMaster, shinkokushoKbn, fromMonth, toMonth)
        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        TransferCalcData2Fuhyo5(dataMaster.Tables(TableNameShz8PerFuhyo5), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo)

        '消費税額計算方式区分を取得
        shohizeiCalcMethodKbn = basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn

        Dim fuhyoYoshikiKbn As String
        Dim jigyoBunryoukbn As Boolean
        ' The style code comes from the first base row after the caller's rows were merged and the
        ' period was set, so the caller's table must hold at least one row. NullReplace.NStr turns
        ' the raw item into the string passed to the shinkokusho transfer.
        fuhyoYoshikiKbn = NullReplace.NStr(dataMaster.Tables(TableNameShzBase).Rows(0).Item("FuhyoYoshikiKbn"))
        ' This Boolean comes from the first client row and is only passed to the shinkokusho
        ' transfer below.
        jigyoBunryoukbn = cmmKomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

        '事業別売上が１件もない場合は７処理をしない。
        If jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo.Rows.Count <> 0 Then
            ' When the business category rows are empty, the 5_2 table is not filled, yet it is
            ' still merged below in whatever state AddNewRowShohizeiKanniTables left it. Fuhyo5
            ' above and Fuhyo4 below are filled regardless.
            TransferCalcData2Fuhyo52(dataMaster.Tables(TableNameShz8perFuhyo5_2), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo, shohizeiCalcMethodKbn)
        End If

        TransferCalcData2Fuhyo4(dataMaster.Tables(TableNameShz8perFuhyo4), totalShohizeiDenpyoKekkaInfoData, shohizeiCalcMethodKbn, KazeiUriageKazeiKbn)
        ' The shinkokusho transfer takes the Fuhyo4 table as an input, so it must stay after the
        ' Fuhyo4 transfer. It also takes the totals, the business category rows, both flags read
        ' above, the filing type and the zenzenki record.
        TransferCalcData2ShinkokushoKanni(dataMaster.Tables(TableNameShz8perShinkokushoKanni), totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo, dataMaster.Tables(TableNameShz8perFuhyo4), shohizeiCalcMethodKbn, jigyoBunryoukbn, fuhyoYoshikiKbn, shinkokushoKbn, zenzenkiShohizeigakuData)

        '[DataSet]を取得
        Dim dsMerge As New DataSet()
        ' The client table goes first, then the base table and the four form tables. The form
        ' table names are read back from the returned set below, so each one must come back under
        ' the same name.
        dsMerge.Merge(cmmKomonsakiData.M_CmmKomonsakiInfo.Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShzBase).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz8PerFuhyo5).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz8perFuhyo5_2).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz8perFuhyo4).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz8perShinkokushoKanni).Copy())

        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        dsKekka = GetShohizeiSubSystemData(userContext, "Shz.DataAccess", "ShzCalcLogic", "KaniAll", dsMerge)
        ' In this variant, the base table in the result is taken from dataMaster, as it was sent.
        ' The form tables come from the set returned by KaniAll. Kanni10PerCalc and the later
        ' variants take the base table from the returned set instead.
        kanniCalcData.ShzBaseDs.Merge(dataMaster.Tables(TableNameShzBase).Copy())
        kanniCalcData.Shz8perFhyo5Ds.Merge(dsKekka.Tables(TableNameShz8PerFuhyo5).Copy())
        kanniCalcData.Shz8perFhyo52Ds.Merge(dsKekka.Tables(TableNameShz8perFuhyo5_2).Copy())
        kanniCalcData.Shz8perFhyo4Ds.Merge(dsKekka.Tables(TableNameShz8perFuhyo4).Copy())
        kanniCalcData.Shz8perShinkokushoKanniDs.Merge(dsKekka.Tables(TableNameShz8perShinkokushoKanni).Copy())

        'メモリを開放する
        dsMerge = Nothing
        ' Setting these locals to Nothing only drops references. The returned object keeps its own
        ' merged copies.
        dsKekka = Nothing
        dataMaster = Nothing
        zenzenkiShohizeigakuData = Nothing
        basicInfoData = Nothing
        cmmKomonsakiData = Nothing
        Return kanniCalcData
    End Function
#End Region

#Region " 簡易課税１表計算(6種) "
    ''' <summary>
    ''' 画面の「消費税シミュレーション集計」ボタン押下時に呼ばれる集計メソッドです。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">課税売上高，消費資産売上高，課税売上高5％対象の消費税額をとるために使用する。</param>
    ''' <param name="jigyoBunruiCalcKekkaInfoData">税込売上，消費税額をとるために使用する。</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="shohizeiBaseTable">消費税マスター（集計項目１のみを入れたもの）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Kanni6ShuCalc(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfo2Data, ByVal shinkokushoKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal shohizeiBaseTable As DataTable) As ZaiShKanniCalcData
        Dim dataMaster As DataSet = Nothing
        Dim dsKekka As DataSet = Nothing
        Dim kanniCalcData As New ZaiShKanniCalcData

        Dim komonsakiJigyoBunryoKbnInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim cmmKomonsakiData As CmmKomonsakiInfoData = komonsakiJigyoBunryoKbnInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim basicInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData = basicInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        Dim shohizeiCalcMethodKbn As String

        'DACを新規作成しShinkokushoKbnキーでデータを取得する
        Dim zenzenkiDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenkiZenzenkiShohizeigakuDac
        ' As in Kanni8PerCalc, the fixed key "3" is used here rather than the shinkokushoKbn
        ' argument.
        Dim zenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData = zenzenkiDac.SelectInfo(jimushoID, komonsakiNaibuID, "3", Nothing, Nothing, 0)

        'DataSetインスタンス追加
        dataMaster = GetShohizeiSubSystemData(userContext, AssemblyNameBaseShzBL, "ShzZaimuLogic", "GetShzTableKani")

        '消費税マスターに消費税マスターの内容をマージ
        AddNewRowShohizeiKanni6ShuTables(userContext, dataMaster)
        ' The same replace-then-merge rule holds: the caller's base table must carry the
        ' TableNameShzBase name and at least one row, because row 0 is read below.
        dataMaster.Tables(TableNameShzBase).Clear()
        dataMaster.Merge(shohizeiBaseTable)

        'DataSetに申告期間と申告期間計算対象月数を設定する
        dataMaster = SetKazeiKikan(userContext, False, dataMaster, shinkokushoKbn, fromMonth, toMonth)
        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        TransferCalcDataTo6ShuFuhyo5(dataMaster.Tables(TableNameShz6ShuFuhyo5), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2)

        '消費税額計算方式区分を取得
        shohizeiCalcMethodKbn = basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn

        Dim fuhyoYoshikiKbn As String
        Dim jigyoBunryoukbn As Boolean
        ' The style code is read from row 0 of the replaced base table. An empty caller table
        ' fails here.
        fuhyoYoshikiKbn = NullReplace.NStr(dataMaster.Tables(TableNameShzBase).Rows(0).Item("FuhyoYoshikiKbn"))
        jigyoBunryoukbn = cmmKomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn

        '事業別売上が１件もない場合は７処理をしない。
        If jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2.Rows.Count <> 0 Then
            ' The empty-row guard matches Kanni8PerCalc, but the rows come from
            ' C_ZaiJigyoBunruiCalcKekkaInfo2 and go into the 6Shu 5_2 table.
            TransferCalcDataTo6ShuFuhyo52(dataMaster.Tables(TableNameShz6ShuFuhyo5_2), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, shohizeiCalcMethodKbn)
        End If

        ' This variant fills the shared TableNameShz8perFuhyo4 table but passes
        ' KazeiUriageKazeiKbn6Shu as the sales category. The 6Shu shinkokusho transfer then reads
        ' that same table, so the two calls must stay in this order.
        TransferCalcData2Fuhyo4(dataMaster.Tables(TableNameShz8perFuhyo4), totalShohizeiDenpyoKekkaInfoData, shohizeiCalcMethodKbn, KazeiUriageKazeiKbn6Shu)
        TransferCalcDataTo6ShuShinkokushoKanni(dataMaster.Tables(TableNameShz6ShuShinkokushoKanni), totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, dataMaster.Tables(TableNameShz8perFuhyo4), shohizeiCalcMethodKbn, jigyoBunryoukbn, fuhyoYoshikiKbn, shinkokushoKbn, zenzenkiShohizeigakuData)

        '[DataSet]を取得
        Dim dsMerge As New DataSet()
        ' The merged set mirrors Kanni8PerCalc, with the 6Shu 5, 5_2 and shinkokusho tables and
        ' the shared 8per Fuhyo4 table. Each of these must come back from KaniAll under the same
        ' name.
        dsMerge.Merge(cmmKomonsakiData.M_CmmKomonsakiInfo.Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShzBase).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz6ShuFuhyo5).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz6ShuFuhyo5_2).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz8perFuhyo4).Copy())
        dsMerge.Merge(dataMaster.Tables(TableNameShz6ShuShinkokushoKanni).Copy())

        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        dsKekka = GetShohizeiSubSystemData(userContext, "Shz.DataAccess", "ShzCalcLogic", "KaniAll", dsMerge)
        ' As in Kanni8PerCalc, the base table is taken from dataMaster, and the four form tables
        ' are taken from the returned set.
        kanniCalcData.ShzBaseDs.Merge(dataMaster.Tables(TableNameShzBase).Copy())
        kanniCalcData.Shz6ShuFhyo5Ds.Merge(dsKekka.Tables(TableNameShz6ShuFuhyo5).Copy())
        kanniCalcData.Shz6ShuFhyo52Ds.Merge(dsKekka.Tables(TableNameShz6ShuFuhyo5_2).Copy())
        kanniCalcData.Shz8perFhyo4Ds.Merge(dsKekka.Tables(TableNameShz8perFuhyo4).Copy())
        kanniCalcData.Shz6ShuShinkokushoKanniDs.Merge(dsKekka.Tables(TableNameShz6ShuShinkokushoKanni).Copy())

        'メモリを開放する
        dsMerge = Nothing
        dsKekka = Nothing
        dataMaster = Nothing
        zenzenkiShohizeigakuData = Nothing
        basicInfoData = Nothing
        cmmKomonsakiData = Nothing
        Return kanniCalcData
    End Function
#End Region

#Region " 簡易課税：１０％ "
    ''' <summary>
    ''' 画面の「消費税シミュレーション集計」ボタン押下時に呼ばれる集計メソッドです。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">課税売上高，消費資産売上高，課税売上高5％対象の消費税額をとるために使用する。</param>
    ''' <param name="jigyoBunruiCalcKekkaInfoData">税込売上，消費税額をとるために使用する。</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="shohizeiBaseTable">消費税マスター（集計項目１のみを入れたもの）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function Kanni10PerCalc(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfo2Data, ByVal shinkokushoKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal shohizeiBaseTable As DataTable) As ZaiShKanniCalcData

        Dim dsKekka As DataSet = Nothing
        ' The result stays Nothing until the KaniAll call returns. It is built only from the
        ' returned set.
        Dim kanniCalcData As ZaiShKanniCalcData = Nothing

        Dim komonsakiJigyoBunryoKbnInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim cmmKomonsakiData As CmmKomonsakiInfoData = komonsakiJigyoBunryoKbnInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)
        Dim basicInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData = basicInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        '消費税額計算方式区分を取得
        Dim shohizeiCalcMethodKbn As String
        ' In this variant the calc method code is read before the working set exists. No style
        ' code is read from the base table.
        shohizeiCalcMethodKbn = basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn

        'DACを新規作成しShinkokushoKbnキーでデータを取得する
        Dim zenzenkiDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenkiZenzenkiShohizeigakuDac
        ' The zenzenki record uses the same fixed key "3" and is used only inside the guarded
        ' block below.
        Dim zenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData = zenzenkiDac.SelectInfo(jimushoID, komonsakiNaibuID, "3", Nothing, Nothing, 0)

        'DataSetインスタンス追加
        Dim dataMaster As DataSet = GetShohizeiSubSystemData(userContext, AssemblyNameBaseShzBL, "ShzZaimuLogic", "GetShzTableKani")

        '消費税マスターに消費税マスターの内容をマージ
        AddNewRowShohizeiKanni10PerTables(userContext, dataMaster)
        dataMaster.Tables(TableNameShzBase).Clear()
        ' The caller's base table replaces the working one, subject to the same naming rule as in
        ' the other variants.
        dataMaster.Merge(shohizeiBaseTable)

        'DataSetに申告期間と申告期間計算対象月数を設定する
        dataMaster = SetKazeiKikan(userContext, False, dataMaster, shinkokushoKbn, fromMonth, toMonth)
        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        '事業別売上が１件もない場合は７処理をしない。
        If jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2.Rows.Count <> 0 Then

            '10%計算
            TransferCalcDataTo10PerFuhyo5x2(dataMaster.Tables("T_Shz10PerFhyo5_2Kani"), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, shohizeiCalcMethodKbn)
            ' Both 5_x tables are filled from the same business category rows, using the same calc
            ' method code.
            TransferCalcDataTo10PerFuhyo5x1(dataMaster.Tables("T_Shz10PerFhyo5_1Kani"), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, shohizeiCalcMethodKbn)

            ' Here the 4_x transfers also sit inside the guard. With no business category rows, no
            ' form table is filled at all, whereas Kanni8PerCalc fills Fuhyo4 regardless.
            TransferCalcDataTo10PerFuhyo4x2(dataMaster.Tables("T_Shz10PerFhyo4_2Kani"), totalShohizeiDenpyoKekkaInfoData, shohizeiCalcMethodKbn)
            TransferCalcDataTo10PerFuhyo4x1(dataMaster.Tables("T_Shz10PerFhyo4_1Kani"), totalShohizeiDenpyoKekkaInfoData, shohizeiCalcMethodKbn)

            Dim jigyoBunryoukbn As Boolean
            jigyoBunryoukbn = cmmKomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            ' The 4_2 table filled above is passed in as an input, so this call must follow that
            ' transfer. Unlike the 8Per and 6Shu variants, no style code is passed.
            TransferCalcDataTo10PerShinkokushoKanni(dataMaster.Tables("T_Shz10PerShinkokushoKani"), totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, dataMaster.Tables("T_Shz10PerFhyo4_2Kani"), shohizeiCalcMethodKbn, jigyoBunryoukbn, shinkokushoKbn, zenzenkiShohizeigakuData)

        End If

        ' One name list drives both which working tables are merged and which returned tables are
        ' copied back. A new table must appear in Get10PerTableNames, exist in dataMaster and be
        ' resolvable by GetMatchDataSetProperty.
        Dim tableNames As String() = ZaiShKanniCalcData.Get10PerTableNames()


        Dim dsMerged As New DataSet
        ' KazeiKbn is overwritten on the loaded client row before its table is copied, so the set
        ' sent to KaniAll carries "1" whatever value was stored. The transfers above only read
        ' JigyobunruiKbn from that row.
        cmmKomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn = "1"      '課税区分を"1"にする。
        dsMerged.Merge(cmmKomonsakiData.M_CmmKomonsakiInfo.Copy)

        dsMerged.Merge(dataMaster.Tables(TableNameShzBase).Copy)
        Dim tableName As String
        For Each tableName In tableNames
            dsMerged.Merge(dataMaster.Tables(tableName).Copy)
        Next

        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        dsKekka = GetShohizeiSubSystemData(userContext, "Shz.DataAccess", "ShzCalcLogic", "KaniAll", dsMerged)

        ' The merged set is no longer needed once the call has returned its own DataSet.
        dsMerged = Nothing

        kanniCalcData = New ZaiShKanniCalcData
        ' The base table in the result comes from the returned set, not from dataMaster.
        kanniCalcData.ShzBaseDs.Merge(dsKekka.Tables(TableNameShzBase).Copy)
        Dim tableName2 As String
        For Each tableName2 In tableNames

            ' For each listed name, the matching ZaiShKanniCalcData DataSet receives a copy of the
            ' returned table. A name with no matching property, or one missing from dsKekka, fails
            ' here.
            kanniCalcData.GetMatchDataSetProperty(tableName2).Merge(dsKekka.Tables(tableName2).Copy)
        Next
        'メモリを開放する
        dsKekka = Nothing
        dataMaster = Nothing
        zenzenkiShohizeigakuData = Nothing
        basicInfoData = Nothing
        cmmKomonsakiData = Nothing
        Return kanniCalcData
    End Function
#End Region

#Region " 簡易課税(R030) "
    ''' <summary>
    ''' 画面の「消費税シミュレーション集計」ボタン押下時に呼ばれる集計メソッドです。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">課税売上高，消費資産売上高，課税売上高5％対象の消費税額をとるために使用する。</param>
    ''' <param name="jigyoBunruiCalcKekkaInfoData">税込売上，消費税額をとるために使用する。</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="shohizeiBaseTable">消費税マスター（集計項目１のみを入れたもの）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function KanniVR030Calc(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfo2Data, ByVal shinkokushoKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal shohizeiBaseTable As DataTable) As ZaiShKanniCalcData

        Dim dsKekka As DataSet = Nothing
        Dim kanniCalcData As ZaiShKanniCalcData = Nothing

        Dim komonsakiJigyoBunryoKbnInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim cmmKomonsakiData As CmmKomonsakiInfoData = komonsakiJigyoBunryoKbnInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)
        Dim basicInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData = basicInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        '消費税額計算方式区分を取得
        Dim shohizeiCalcMethodKbn As String
        ' The calc method code is read here, before the working set is built, and is passed to
        ' each 10Per transfer below.
        shohizeiCalcMethodKbn = basicInfoData.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn

        'DACを新規作成しShinkokushoKbnキーでデータを取得する
        Dim zenzenkiDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenkiZenzenkiShohizeigakuDac
        Dim zenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData = zenzenkiDac.SelectInfo(jimushoID, komonsakiNaibuID, "3", Nothing, Nothing, 0)

        'DataSetインスタンス追加
        Dim dataMaster As DataSet = GetShohizeiSubSystemData(userContext, AssemblyNameBaseShzBL, "ShzZaimuLogic", "GetShzTableKani")

        '消費税マスターに消費税マスターの内容をマージ
        AddNewRowShohizeiKanniVR030Tables(userContext, dataMaster)
        dataMaster.Tables(TableNameShzBase).Clear()
        ' The caller's base table replaces the working one before the period is set, as in the
        ' other variants.
        dataMaster.Merge(shohizeiBaseTable)

        'DataSetに申告期間と申告期間計算対象月数を設定する
        dataMaster = SetKazeiKikan(userContext, False, dataMaster, shinkokushoKbn, fromMonth, toMonth)
        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        '事業別売上が１件もない場合は７処理をしない。
        If jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2.Rows.Count <> 0 Then

            '10%計算
            TransferCalcDataTo10PerFuhyo5x2(dataMaster.Tables("T_Shz10PerFhyo5_2Kani"), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, shohizeiCalcMethodKbn)
            TransferCalcDataTo10PerFuhyo5x1(dataMaster.Tables("T_Shz10PerFhyo5_1Kani"), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, shohizeiCalcMethodKbn)

            TransferCalcDataTo10PerFuhyo4x2(dataMaster.Tables("T_Shz10PerFhyo4_2Kani"), totalShohizeiDenpyoKekkaInfoData, shohizeiCalcMethodKbn)
            TransferCalcDataTo10PerFuhyo4x1(dataMaster.Tables("T_Shz10PerFhyo4_1Kani"), totalShohizeiDenpyoKekkaInfoData, shohizeiCalcMethodKbn)

            Dim jigyoBunryoukbn As Boolean
            jigyoBunryoukbn = cmmKomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            ' This call follows the 4_2 transfer because it takes the filled 4_2 table as an
            ' input.
            TransferCalcDataTo10PerShinkokushoKanni(dataMaster.Tables("T_Shz10PerShinkokushoKani"), totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, dataMaster.Tables("T_Shz10PerFhyo4_2Kani"), shohizeiCalcMethodKbn, jigyoBunryoukbn, shinkokushoKbn, zenzenkiShohizeigakuData)

            '様式３（２）（８％適用分）と２(8%適用分)（VR030で使用）の相互転記
            TransferCalcDataToVR030Fuhyo5x3(dataMaster.Tables("T_ShzVR030Fhyo5_3Kani"), dataMaster.Tables("T_Shz10PerFhyo5_1Kani"), userContext.User.UserID)
            TransferCalcDataToVR030Fuhyo4x3(dataMaster.Tables("T_ShzVR030Fhyo4_3Kani"), dataMaster.Tables("T_Shz10PerFhyo4_1Kani"), userContext.User.UserID)

        End If

        ' The VR030 list also controls both the merge and the copy-back, so any VR030 table added
        ' above must appear in it.
        Dim tableNames As String() = ZaiShKanniCalcData.GetVR030TableNames()

        Dim dsMerged As New DataSet
        ' The same KazeiKbn override as in Kanni10PerCalc applies to the copy sent to KaniAll.
        cmmKomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn = "1"      '課税区分を"1"にする。
        dsMerged.Merge(cmmKomonsakiData.M_CmmKomonsakiInfo.Copy)

        dsMerged.Merge(dataMaster.Tables(TableNameShzBase).Copy)
        Dim tableName As String
        For Each tableName In tableNames
            dsMerged.Merge(dataMaster.Tables(tableName).Copy)
        Next

        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        dsKekka = GetShohizeiSubSystemData(userContext, "Shz.DataAccess", "ShzCalcLogic", "KaniAll", dsMerged)

        dsMerged = Nothing

        kanniCalcData = New ZaiShKanniCalcData
        kanniCalcData.ShzBaseDs.Merge(dsKekka.Tables(TableNameShzBase).Copy)
        Dim tableName2 As String
        For Each tableName2 In tableNames

            ' Each returned table is copied into the ZaiShKanniCalcData DataSet that matches its
            ' name.
            kanniCalcData.GetMatchDataSetProperty(tableName2).Merge(dsKekka.Tables(tableName2).Copy)
        Next
        'メモリを開放する
        dsKekka = Nothing
        dataMaster = Nothing
        zenzenkiShohizeigakuData = Nothing
        basicInfoData = Nothing
        cmmKomonsakiData = Nothing
        Return kanniCalcData
    End Function
#End Region

#Region " 簡易課税(R051) "
    ''' <summary>
    ''' 画面の「消費税シミュレーション集計」ボタン押下時に呼ばれる集計メソッドです。
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="totalShohizeiDenpyoKekkaInfoData">課税売上高，消費資産売上高，課税売上高5％対象の消費税額をとるために使用する。</param>
    ''' <param name="jigyoBunruiCalcKekkaInfoData">税込売上，消費税額をとるために使用する。</param>
    ''' <param name="shinkokushoKbn">申告書区分</param>
    ''' <param name="fromMonth">開始月</param>
    ''' <param name="toMonth">終了月</param>
    ''' <param name="shohizeiBaseTable">消費税マスター（集計項目１のみを入れたもの）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function KanniVR051Calc(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal jigyoBunruiCalcKekkaInfoData As CZaiJigyoBunruiCalcKekkaInfo2Data, ByVal zaiDivideJudgementData As CZaiDivideJudgementData, ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData, ByVal shinkokushoKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal shohizeiBaseTable As DataTable) As ZaiShKanniCalcData

        Dim dsKekka As DataSet = Nothing
        Dim kanniCalcData As ZaiShKanniCalcData = Nothing

        Dim komonsakiJigyoBunryoKbnInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.CmmKomonsakiInfoDac
        Dim jimushoID As String = userContext.JimushoID
        Dim komonsakiNaibuID As Integer = userContext.Komonsaki.NaibuID
        Dim cmmKomonsakiData As CmmKomonsakiInfoData = komonsakiJigyoBunryoKbnInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)
        Dim basicInfoDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiBasicInfoDac
        ' In this variant, ShohizeiCalcMethodKbn is never read from the basic record. The whole
        ' record is instead passed to the VR051 shinkokusho transfer.
        Dim basicInfoData As ZaiBasicInfoData = basicInfoDac.SelectInfo(jimushoID, komonsakiNaibuID, Nothing, Nothing, 0)

        'DACを新規作成しShinkokushoKbnキーでデータを取得する
        Dim zenzenkiDac As New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiZenkiZenzenkiShohizeigakuDac
        Dim zenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData = zenzenkiDac.SelectInfo(jimushoID, komonsakiNaibuID, "3", Nothing, Nothing, 0)

        'DataSetインスタンス追加
        Dim dataMaster As DataSet = GetShohizeiSubSystemData(userContext, AssemblyNameBaseShzBL, "ShzZaimuLogic", "GetShzTableKani")

        '消費税マスターに消費税マスターの内容をマージ
        AddNewRowShohizeiKanniVR051Tables(userContext, dataMaster)
        dataMaster.Tables(TableNameShzBase).Clear()
        ' The caller's base table replaces the working one under the same naming rule.
        dataMaster.Merge(shohizeiBaseTable)

        'DataSetに申告期間と申告期間計算対象月数を設定する
        dataMaster = SetKazeiKikan(userContext, False, dataMaster, shinkokushoKbn, fromMonth, toMonth)
        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        '事業別売上が１件もない場合は７処理をしない。
        If jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2.Rows.Count <> 0 Then

            '10%計算
            TransferCalcDataTo10PerFuhyo5x2VR051Yoshiki(dataMaster.Tables("T_Shz10PerFhyo5_2Kani"), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, zaiDivideVR051CalcData)
            ' The VR051 transfers take zaiDivideVR051CalcData where the 10Per ones take a calc
            ' method code. Both 5_x tables are still filled from the same business category rows.
            TransferCalcDataTo10PerFuhyo5x1VR051Yoshiki(dataMaster.Tables("T_Shz10PerFhyo5_1Kani"), jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, zaiDivideVR051CalcData)

            TransferCalcDataTo10PerFuhyo4x2VR051Yoshiki(dataMaster.Tables("T_Shz10PerFhyo4_2Kani"), totalShohizeiDenpyoKekkaInfoData, zaiDivideVR051CalcData)
            ' Both 4_x tables are filled from the totals and the VR051 divide data, only when
            ' business category rows exist.
            TransferCalcDataTo10PerFuhyo4x1VR051Yoshiki(dataMaster.Tables("T_Shz10PerFhyo4_1Kani"), totalShohizeiDenpyoKekkaInfoData, zaiDivideVR051CalcData)

            Dim jigyoBunryoukbn As Boolean
            jigyoBunryoukbn = cmmKomonsakiData.M_CmmKomonsakiInfo(0).JigyobunruiKbn
            ' The VR051 shinkokusho transfer also receives the user context, the basic record and
            ' both divide data objects. Unlike the 10Per and VR030 variants, it does not take the
            ' 4_2 table.
            TransferCalcDataToVR051ShinkokushoKanni(userContext, basicInfoData, dataMaster.Tables("T_ShzVR051ShinkokushoKani"), totalShohizeiDenpyoKekkaInfoData, jigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfo2, zaiDivideJudgementData, zaiDivideVR051CalcData, jigyoBunryoukbn, shinkokushoKbn, zenzenkiShohizeigakuData)

            '様式３（２）（８％適用分）と２(8%適用分)（VR030で使用）の相互転記
            TransferCalcDataToVR030Fuhyo5x3(dataMaster.Tables("T_ShzVR030Fhyo5_3Kani"), dataMaster.Tables("T_Shz10PerFhyo5_1Kani"), userContext.User.UserID)
            ' As in KanniVR030Calc, the VR030 transfers follow the 10Per 5_1 and 4_1 fills they
            ' read. The Fuhyo6 step after them receives the whole dataMaster rather than one
            ' table, and it comes after every other fill.
            TransferCalcDataToVR030Fuhyo4x3(dataMaster.Tables("T_ShzVR030Fhyo4_3Kani"), dataMaster.Tables("T_Shz10PerFhyo4_1Kani"), userContext.User.UserID)

            '経過措置対象課税資産の譲渡等取引名称等（様式６）
            TransferCalcDataToVR051Fuhyo6(dataMaster)

        End If

        ' The VR051 list decides which working tables are sent and which returned ones are copied
        ' back.
        Dim tableNames As String() = ZaiShKanniCalcData.GetVR051TableNames()

        Dim dsMerged As New DataSet
        ' The same KazeiKbn override to "1" is applied before the client table is copied.
        cmmKomonsakiData.M_CmmKomonsakiInfo(0).KazeiKbn = "1"      '課税区分を"1"にする。
        dsMerged.Merge(cmmKomonsakiData.M_CmmKomonsakiInfo.Copy)

        dsMerged.Merge(dataMaster.Tables(TableNameShzBase).Copy)
        Dim tableName As String
        For Each tableName In tableNames
            dsMerged.Merge(dataMaster.Tables(tableName).Copy)
        Next

        'BLロジックのTransferCalcDataToTableを使用してデータセット型へ転送を行う。
        dsKekka = GetShohizeiSubSystemData(userContext, "Shz.DataAccess", "ShzCalcLogic", "KaniAll", dsMerged)

        dsMerged = Nothing

        kanniCalcData = New ZaiShKanniCalcData
        kanniCalcData.ShzBaseDs.Merge(dsKekka.Tables(TableNameShzBase).Copy)
        Dim tableName2 As String
        For Each tableName2 In tableNames

            ' Each name in the VR051 list must resolve through GetMatchDataSetProperty and exist
            ' in the returned set.
            kanniCalcData.GetMatchDataSetProperty(tableName2).Merge(dsKekka.Tables(tableName2).Copy)
        Next
        'メモリを開放する
        dsKekka = Nothing
        dataMaster = Nothing
        zenzenkiShohizeigakuData = Nothing
        basicInfoData = Nothing
        cmmKomonsakiData = Nothing
        Return kanniCalcData
    End Function
#End Region

    ''' <summary>
    ''' ZaiのUserContextDataをShohizeiのそれに変換して返します。
    ''' </summary>
    ''' <param name="zaimuUserContext">Zaimuのユーザコンテキスト</param>
    ''' <returns>Shohizeiのユーザコンテキスト</returns>
    ''' <remarks></remarks>
    Private Function ConvertZamu2ShohizeiUserContext(ByVal zaimuUserContext As UserContextData) As UserContextData
        Dim komonsakiUtilLogic As FwkKomonsakiUtilLogic
        Dim shohizeiUserContext As UserContextData

        Try
            komonsakiUtilLogic = New FwkKomonsakiUtilLogic
            ' A context produced by Copy2NewUserContext is passed, together with the client's
            ' NaibuID and SubSystemIDShz, so the caller's own context object is not the one handed
            ' to GetSubSystemUserContext.
            shohizeiUserContext = komonsakiUtilLogic.GetSubSystemUserContext(komonsakiUtilLogic.Copy2NewUserContext(zaimuUserContext), _
                                                                             zaimuUserContext.Komonsaki.NaibuID, _
                                                                             SubSystemIDShz)
            'ユーザコンテキストの書き換え。
            shohizeiUserContext.OwnerSubSystemID = zaimuUserContext.SubSystemID
            ' The owner subsystem ID and version are set to the caller's, so the returned context
            ' carries the subsystem it was derived from.
            shohizeiUserContext.OwnerSubSystemVersion = zaimuUserContext.SubSystemVersion
        Finally
            ' The Finally block only clears the helper reference. An exception from either call
            ' still propagates, and nothing is returned.
            komonsakiUtilLogic = Nothing
        End Try

        Return shohizeiUserContext
    End Function

End Class
