' Builds Kessansho data that sets two periods' balances side by side. execute picks both kikbn
' values from HikakuKessanTaishoNendo. It then runs the same base-class pipeline once for the toki
' balances and once for the zenki balances: load, offset, merge into output positions, ProcSosai
' and ProcMeisaiDelete. ProcHikakuKessansho joins the two merged tables row by row, computes
' differences, period ratios and composition ratios, and replaces the per-statement datasets of
' the result. CreateKyakuchuData and CreateSeigyoData then add footnote rows and the control rows
' that list the sections to print; they must run after those datasets exist.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

''' <summary>
''' Reuses the pipeline of ZaiKsCreateChukanKessanBusinessLogic and overrides execute, the form
''' number and the From period hooks, so that a second set of balances sits beside the first in
''' every output row.
''' </summary>
Public Class ZaiKsCreateChukanHikakuBusinessLogic
    Inherits ZaiKsCreateChukanKessanBusinessLogic

    ''' <summary>
    ''' Passes the user context and instruction data straight to the base class; execute later reads
    ''' both through the inherited userContext and shijiData members.
    ''' </summary>
    Sub New(ByVal userContext As UserContextData, ByVal shijiData As ZaiKsKessanshoShijiData)
        MyBase.New(userContext, shijiData)
    End Sub

    ''' <summary>
    ''' Returns one ZaiKsKessanshoResultData holding both periods. The toki and zenki halves run the
    ''' same sequence: load, footnote amounts, ProcKamokuZanSosai, ReCalcGokeiZandaka, Shihanki
    ''' hook, MishiteiKamokuCheck, MergeOutputPositionZandaka, ProcSosai, ProcMeisaiDelete. Keep the
    ''' two halves in step when changing one, because ProcHikakuKessansho pairs their rows by Renban
    ''' and InyoKamokuNaibuID.
    ''' </summary>
    Public Overrides Function execute() As ZaiKsKessanshoResultData
        Dim zaiFw2BasicInfoDac As New ZaiFw2BasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData
        ' Basic info is fetched for the office and client in the user context and cast to
        ' ZaiBasicInfoData. It is attached to the result below and read again by
        ' ProcHikakuKessansho (GyoshuKbn) and CreateSeigyoData before Dispose at the end.
        basicInfoData = DirectCast(zaiFw2BasicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Dim retKessanshoDs As ZaiKsKessanshoResultData
        ' GetTaJohoShutoku, from the base class, builds the result dataset that every later step
        ' reads and fills, including the OutputStyleDs and KessanshoDs used below.
        retKessanshoDs = Me.GetTaJohoShutoku(userContext, shijiData, True, basicInfoData)
        retKessanshoDs.ZaiBasicInfoData = basicInfoData

        'PH07追加（ST）
        '帳票番号の取得
        retKessanshoDs.ChohyoNumber = GetChohyoNumber(retKessanshoDs)
        'PH07追加（ED）

        'P3一部変更_05292（ST）
        '集計期間を設定する。
        Dim taishoNendo As String
        ' HikakuKessanTaishoNendo picks the pair of periods: "0" sets toki to Toki and zenki to
        ' Sanninme, and any other value sets toki to Sanninme and zenki to Zenki. GetFromTsukisu
        ' repeats the toki half of this mapping on its own, so both places must change together.
        taishoNendo = retKessanshoDs.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanTaishoNendo
        Dim kikbn As ZaiKsConst.kikbn
        If taishoNendo.Equals("0") = True Then
            '決算年（期中）
            kikbn = ZaiKsConst.kikbn.Toki
        Else
            '決算年（３年目）
            kikbn = ZaiKsConst.kikbn.Sanninme
        End If
        ' The From values come from this class's overrides and the To values from the base class;
        ' ToTsukisu is the month count used throughout the toki pass below.
        retKessanshoDs.FromNendo = GetfromNendo(retKessanshoDs, kikbn)
        retKessanshoDs.FromTsukisu = GetFromTsukisu(retKessanshoDs)
        retKessanshoDs.ToNendo = GetToNendo(retKessanshoDs, kikbn)
        retKessanshoDs.ToTsukisu = GetToTsukisu(retKessanshoDs)
        'P3一部変更_05292（ED）

        Dim zaiFw2ZandakaLogic As New ZaiFw2ZandakaLogic
        Dim tokiKamokuZandakaData As CZaiKamokuZandakaData
        Dim tokiGokeiKamokuZandakaExData As CZaiGokeiKamokuZandakaExData
        ' The per-account balances and the totals are both loaded for the same kikbn, so the later
        ' recalculation of totals works on matching data.
        tokiKamokuZandakaData = zaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, kikbn, Nothing, Nothing, 0)
        tokiGokeiKamokuZandakaExData = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfoEx(userContext, kikbn, 2)


        ' Footnote amounts are only computed when notes are not on a separate sheet. A slot whose
        ' Kbn flag is already True keeps its stored value. They are read from the raw balances,
        ' before ProcKamokuZanSosai offsets them.
        If retKessanshoDs.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then
            '正副表区分,用途区分
            If retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku1Kbn = False Then
                ' ''set 脚注勘定金額（当期）１ １
                retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku1 = Me.GetKyakuchuKingaku1(retKessanshoDs, tokiKamokuZandakaData)
            End If

            '正副表区分,用途区分
            If retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku2Kbn = False Then
                ''set 脚注勘定金額（当期）２ １
                retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoKingaku2 = Me.GetKyakuchuKingaku2(retKessanshoDs, tokiKamokuZandakaData)
            End If
        End If


        '残高を相殺する。
        tokiKamokuZandakaData = Me.ProcKamokuZanSosai(retKessanshoDs.ToTsukisu, tokiKamokuZandakaData)

        'ｸｴﾘｰから取得した合計残高を再計算する。
        tokiGokeiKamokuZandakaExData = Me.ReCalcGokeiZandaka(retKessanshoDs.ToTsukisu, tokiKamokuZandakaData, tokiGokeiKamokuZandakaExData)

        '処払期用の処理（税率改正関連）
        Me.ShihankiShori(retKessanshoDs, tokiKamokuZandakaData, tokiGokeiKamokuZandakaExData)

        '帳票設定に伴うマージ
        Dim chokyuOrderData As VZaiChohyoOrderExData
        ' The order data is fetched once and reused by the zenki pass, so both periods are placed
        ' into the same output positions.
        chokyuOrderData = Me.GetChohyouOrderData(retKessanshoDs)

        Dim ResultMishiteiKamokuDataSet As CZaiChohyoMishiteiKamokuListData
        ' Unassigned accounts found for toki are kept here and combined with the zenki list near
        ' the end.
        ResultMishiteiKamokuDataSet = Me.MishiteiKamokuCheck(userContext, retKessanshoDs.ToTsukisu, True, chokyuOrderData, tokiKamokuZandakaData, retKessanshoDs.OutputStyleDs)

        Dim tokiKessanData As CZaiKessanshoZandakaData
        ' Produces the toki table whose rows carry the Renban, HyoKbn and InyoKamokuNaibuID keys
        ' that ProcHikakuKessansho later joins and groups on.
        tokiKessanData = Me.MergeOutputPositionZandaka(userContext, retKessanshoDs.ToTsukisu, chokyuOrderData, tokiKamokuZandakaData, tokiGokeiKamokuZandakaExData)

        '前年の残高データの相殺処理を行う
        tokiKessanData = Me.ProcSosai(userContext, tokiKessanData, retKessanshoDs.OutputStyleDs, YosoKanri.YosoSikibetsuDs)
        ' Detail deletion runs on the table returned by ProcSosai, so it sees the offset balances.
        tokiKessanData = Me.ProcMeisaiDelete(userContext, True, tokiKessanData, retKessanshoDs.OutputStyleDs, basicInfoData, YosoKanri.YosoSikibetsuDs)

        Dim zenkiKamokuZandakaData As CZaiKamokuZandakaData
        Dim zenkiGokeiKamokuZandakaExData As CZaiGokeiKamokuZandakaExData
        'P3一部変更_05292（ST）
        Dim zenkiKikbn As ZaiKsConst.kikbn
        ' Mirrors the mapping above: a toki of Toki pairs with a zenki of Sanninme, and a toki of
        ' Sanninme pairs with a zenki of Zenki.
        If taishoNendo.Equals("0") = True Then
            '決算年（３年目）
            zenkiKikbn = ZaiKsConst.kikbn.Sanninme
        Else
            '決算年（前年度）
            zenkiKikbn = ZaiKsConst.kikbn.Zenki
        End If
        ' Zenki balances are loaded afresh with the same arguments as toki except kikbn, not
        ' derived from the toki data.
        zenkiKamokuZandakaData = zaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, zenkiKikbn, Nothing, Nothing, 0)
        zenkiGokeiKamokuZandakaExData = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfoEx(userContext, zenkiKikbn, 2)
        'P3一部変更_05292（ED）

        If retKessanshoDs.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then
            '正副表区分,用途区分
            If retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoZenkiKingaku1Kbn = False Then
                ' ''set 脚注勘定金額（前期）１
                retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoZenkiKingaku1 = Me.GetKyakuchuKingaku1(retKessanshoDs, zenkiKamokuZandakaData)
            End If

            '正副表区分,用途区分
            If retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoZenkiKingaku2Kbn = False Then
                ''Set 脚注勘定金額（前期）２
                retKessanshoDs.KessanshoDs.M_ZaiKessansho(0).KyakuchuKanjoZenkiKingaku2 = Me.GetKyakuchuKingaku2(retKessanshoDs, zenkiKamokuZandakaData)
            End If
        End If

        '残高を相殺する。
        Dim zenkiNoTsukisu As Integer
        ' The zenki month count comes from GetZenkiNoTsukisu rather than ToTsukisu. It drives
        ' offsetting, total recalculation, the unassigned-account check and the merge of this
        ' pass.
        zenkiNoTsukisu = Me.GetZenkiNoTsukisu(retKessanshoDs)
        zenkiKamokuZandakaData = Me.ProcKamokuZanSosai(zenkiNoTsukisu, zenkiKamokuZandakaData)

        'ｸｴﾘｰから取得した合計残高を再計算する。
        zenkiGokeiKamokuZandakaExData = Me.ReCalcGokeiZandaka(zenkiNoTsukisu, zenkiKamokuZandakaData, zenkiGokeiKamokuZandakaExData)


        '処払期用の処理（税率改正関連）
        Me.ZenkiShihankiShori(retKessanshoDs, zenkiKamokuZandakaData, zenkiGokeiKamokuZandakaExData)

        '帳票設定に伴うマージ
        Dim retMishiteiKamokuDataSet As CZaiChohyoMishiteiKamokuListData
        ' Kept in a second variable so the toki list is not overwritten; both lists are combined
        ' below.
        retMishiteiKamokuDataSet = Me.MishiteiKamokuCheck(userContext, zenkiNoTsukisu, True, chokyuOrderData, zenkiKamokuZandakaData, retKessanshoDs.OutputStyleDs)

        Dim zenkiKessanData As CZaiKessanshoZandakaData
        zenkiKessanData = Me.MergeOutputPositionZandaka(userContext, zenkiNoTsukisu, chokyuOrderData, zenkiKamokuZandakaData, zenkiGokeiKamokuZandakaExData)

        '前年の残高データの相殺処理を行う
        zenkiKessanData = Me.ProcSosai(userContext, zenkiKessanData, retKessanshoDs.OutputStyleDs, YosoKanri.YosoSikibetsuDs)

        ' Same detail deletion as the toki pass, so both tables are trimmed alike before they are
        ' paired.
        zenkiKessanData = Me.ProcMeisaiDelete(userContext, True, zenkiKessanData, retKessanshoDs.OutputStyleDs, basicInfoData, YosoKanri.YosoSikibetsuDs)

        ' The checks need both merged tables. They run before ProcHikakuKessansho, which writes
        ' TokiZandaka and ZenkiZandaka into the toki rows.
        retKessanshoDs = Me.CheckError(retKessanshoDs, tokiKessanData, zenkiKessanData)
        ' Pairs the periods and replaces the per-statement datasets of the result.
        ' CreateSeigyoData checks those datasets for rows, so this call must come before it.
        retKessanshoDs = Me.ProcHikakuKessansho(userContext, retKessanshoDs, tokiKessanData, zenkiKessanData)

        '脚注情報データセットの生成
        retKessanshoDs = Me.CreateKyakuchuData(retKessanshoDs)

        '決算書制御情報データセット生成
        retKessanshoDs = Me.CreateSeigyoData(retKessanshoDs)

        '未定科目一覧をセット(P3対応)
        retKessanshoDs.MishiteiKamokuListDs = New CZaiChohyoMishiteiKamokuListData
        ' Union on DataRow compares references, so rows from the two lists are never treated as
        ' equal here. Duplicates are removed instead by ToTable(True, ...) below, which keeps
        ' distinct KamokuNaibuID, KamokuCodeChar and KamokuHyojiName combinations. An account that
        ' is unassigned in both periods therefore appears once, ordered by KamokuCodeChar.
        Dim tmpMk As System.Collections.Generic.IEnumerable(Of CZaiChohyoMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuListRow) = ((From row In ResultMishiteiKamokuDataSet.C_ZaiChohyoMishiteiKamokuList Select row).Union((From row In retMishiteiKamokuDataSet.C_ZaiChohyoMishiteiKamokuList Select row))).OrderBy(Function(x) x.KamokuCodeChar)
        ' CopyToDataTable throws on an empty sequence, so the merge is skipped when neither period
        ' has unassigned accounts.
        If tmpMk.Count > 0 Then
            retKessanshoDs.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Merge(tmpMk.CopyToDataTable.DefaultView.ToTable(True, "KamokuNaibuID", "KamokuCodeChar", "KamokuHyojiName"))
        End If

        ' An empty control table means no section is output, and OutputDataUmuFlag tells the
        ' caller so.
        If retKessanshoDs.ControlDataDs.C_ZaiKessanshoControl.Count <= 0 Then
            retKessanshoDs.OutputDataUmuFlag = False
        End If

        basicInfoData.Dispose()

        '決算書データセット
        Return retKessanshoDs

    End Function

    ''' <summary>
    ''' Fixed value for this class; execute stores it in ChohyoNumber.
    ''' </summary>
    Protected Overrides Function GetChohyoNumber(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer
        Return 9
    End Function

    ''' <summary>
    ''' Formats the start date of the kikbn's business year as era, year, month and day, each number
    ''' space-padded to two characters. For era year 5, month 4 and day 1, the numeric parts read "
    ''' 5", " 4" and " 1" between the era and the 年/月/日 markers.
    ''' </summary>
    Protected Overrides Function GetfromNendo(ByVal kessanshoDs As ZaiKsKessanshoResultData, ByVal kikbn As ZaiKsConst.kikbn) As String
        Dim fromJigyoNendo As Date
        fromJigyoNendo = Me.GetFromJigyoNendo(kikbn)

        Dim dateUtil As New DateUtil
        Dim nengoal As JapaneseEra
        nengoal = dateUtil.ToJapaneseEra(fromJigyoNendo)
        Dim wareki As String
        wareki = String.Format("{0}{1}年{2}月{3}日", nengoal.Era, nengoal.Year.ToString.PadLeft(2, " "c), nengoal.Month.ToString.PadLeft(2, " "c), nengoal.Day.ToString.PadLeft(2, " "c))
        Return wareki
    End Function

    ''' <summary>
    ''' Scans the business years from TsukisuKanri and returns FromJigyoNendo of the first one whose
    ''' KiKbn equals the kikbn as an integer. When none matches, the loop ends and the default Date
    ''' value is returned.
    ''' </summary>
    Private Function GetFromJigyoNendo(ByVal kikbn As ZaiKsConst.kikbn) As Date

        Dim zaiFw6JigyoNendoDataList() As ZaiFw6JigyoNendoData

        zaiFw6JigyoNendoDataList = TsukisuKanri.GetJigyoNendo(Me.userContext)
        Dim zaiFw6JigyoNendoData As ZaiFw6JigyoNendoData
        For Each zaiFw6JigyoNendoData In zaiFw6JigyoNendoDataList
            If zaiFw6JigyoNendoData.KiKbn = NullReplace.NInt(kikbn) Then
                Return zaiFw6JigyoNendoData.FromJigyoNendo
            End If
        Next

    End Function

    ''' <summary>
    ''' Recomputes the toki kikbn from HikakuKessanTaishoNendo the same way execute does. It then
    ''' turns the start date of that business year into a month count through TsukisuKanri.
    ''' </summary>
    Protected Overrides Function GetFromTsukisu(ByVal kessanshoDs As ZaiKsKessanshoResultData) As Integer

        Dim taishoNendo As String
        taishoNendo = kessanshoDs.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanTaishoNendo

        Dim kikbn As ZaiKsConst.kikbn
        If taishoNendo.Equals("0") = True Then
            '決算年（期中）
            kikbn = ZaiKsConst.kikbn.Toki
        Else
            '決算年（３年目）
            kikbn = ZaiKsConst.kikbn.Sanninme
        End If

        Dim fromJigyoNengeTso As Date
        fromJigyoNengeTso = Me.GetFromJigyoNendo(kikbn)

        Dim tsukisu As Integer
        tsukisu = TsukisuKanri.ConvertNengetsuToTsukisu(Me.userContext, fromJigyoNengeTso)
        Return tsukisu

    End Function

    '比較決算書データセットを生成する。'修正
    Private Function ProcHikakuKessansho(ByVal userContext As UserContextData _
        , ByVal zaiKessanshoResultData As ZaiKsKessanshoResultData _
        , ByVal zaiKessanshoTokiZandakaData As CZaiKessanshoZandakaData _
        , ByVal zaiKessanshoZenkiZandakaData As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData

        ' First pass: each toki row gets TokiZandaka from its own Zandaka. Its ZenkiZandaka comes
        ' from the first zenki row with the same Renban and InyoKamokuNaibuID, or is 0 when there
        ' is none. Only toki rows are walked, so a zenki row without a toki partner is not carried
        ' into the output.
        Dim zaiKessanshoTokiZandakaRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        For Each zaiKessanshoTokiZandakaRow In zaiKessanshoTokiZandakaData.C_ZaiKessanshoZandaka

            Dim selectKey As New System.Text.StringBuilder("Renban = ")
            selectKey.Append(zaiKessanshoTokiZandakaRow.Renban)
            selectKey.Append(" AND InyoKamokuNaibuID = ")
            selectKey.Append(zaiKessanshoTokiZandakaRow.InyoKamokuNaibuID)

            Dim zaiKessanshoZenkiZandakaRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
            zaiKessanshoZenkiZandakaRows = DirectCast(zaiKessanshoZenkiZandakaData.C_ZaiKessanshoZandaka.Select(selectKey.ToString), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())

            zaiKessanshoTokiZandakaRow.TokiZandaka = zaiKessanshoTokiZandakaRow.Zandaka
            If zaiKessanshoZenkiZandakaRows.Length > 0 Then

                zaiKessanshoTokiZandakaRow.ZenkiZandaka = zaiKessanshoZenkiZandakaRows(0).Zandaka

            Else
                zaiKessanshoTokiZandakaRow.ZenkiZandaka = 0
            End If

        Next

        Dim zaiKessanshoHikakuData As New CZaiKessanshoZandakaData

        Dim zaiKessanshoRenbanRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        ' Second pass walks the toki rows sorted by HyoKbn, Renban and CodeChar. The output keeps
        ' that order, and among rows that share a Renban and HyoKbn, the lowest CodeChar is placed
        ' first.
        zaiKessanshoRenbanRows = DirectCast(zaiKessanshoTokiZandakaData.C_ZaiKessanshoZandaka.Select("", "HyoKbn, Renban, CodeChar"), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        For Each zaiKessanshoRenbanRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoRenbanRows

            ' A row is dropped only when Zandaka, TokiZandaka and ZenkiZandaka are all 0 and
            ' ZeroOutputKbn is "0"; any other ZeroOutputKbn keeps zero rows.
            If zaiKessanshoRenbanRow.Zandaka <> 0 OrElse zaiKessanshoRenbanRow.TokiZandaka <> 0 OrElse zaiKessanshoRenbanRow.ZenkiZandaka <> 0 _
                OrElse zaiKessanshoRenbanRow.ZeroOutputKbn.Equals("0") = False Then
                '上記以外

            Else
                '下記の場合処理対象外データとする
                ' 残高値が0
                ' 期中残高値が0
                ' 前期残高値が0
                ' ゼロ出力区分が出力しない
                Continue For
            End If

            Dim searchKey As New System.Text.StringBuilder("")
            searchKey.Append("Renban = ")
            searchKey.Append(zaiKessanshoRenbanRow.Renban)
            searchKey.Append(" AND HyoKbn = ")
            searchKey.Append(zaiKessanshoRenbanRow.HyoKbn)

            Dim zaiKessanShoSearchRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
            ' Finds rows already placed in the output with the same Renban and HyoKbn. Such rows
            ' form one line unless the output is Excel or HikakuKessanYoshiShuruiKbn is "1".
            zaiKessanShoSearchRows = DirectCast(zaiKessanshoHikakuData.C_ZaiKessanshoZandaka.Select(searchKey.ToString), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())

            If zaiKessanShoSearchRows.Length = 0 Then
                '検索していない場合
            Else

                ' When a match exists, Excel output still adds a separate row. Otherwise
                ' HikakuKessanYoshiShuruiKbn "1" adds a separate row, and any other value jumps to
                ' hozon without adding; the fold there applies only when that value is "0".
                If zaiKessanshoResultData.KessanshoShiji.ExcelOutputKbn = True Then
                    'Excel出力の場合は追加する
                ElseIf zaiKessanshoResultData.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanYoshiShuruiKbn.Equals("1") = False Then
                    GoTo hozon
                End If

            End If

            Dim zaiKessanshoHikakuRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
            zaiKessanshoHikakuRow = zaiKessanshoHikakuData.C_ZaiKessanshoZandaka.NewC_ZaiKessanshoZandakaRow


            ' ItemArray copies every column value, so the new row starts as a full copy of the
            ' source row before the null-clearing and KasenKbnL settings below.
            zaiKessanshoHikakuRow.ItemArray = zaiKessanshoRenbanRow.ItemArray

            ' The toki and zenki amount cells are cleared to DBNull when KingakuOutputKbn is
            ' False, when TokushuLineKbn is 2 or 3, or when ZeroOutputKbn is "1" and both period
            ' amounts are 0. Null cells later skip the sign flip, the difference and ratio step,
            ' and the scaling to thousands.
            If zaiKessanshoRenbanRow.KingakuOutputKbn = False OrElse _
                zaiKessanshoRenbanRow.TokushuLineKbn = 2 _
                OrElse zaiKessanshoRenbanRow.TokushuLineKbn = 3 _
                OrElse (zaiKessanshoRenbanRow.ZeroOutputKbn.Equals("1") AndAlso _
                        zaiKessanshoRenbanRow.TokiZandaka = 0 AndAlso _
                        zaiKessanshoRenbanRow.ZenkiZandaka = 0) Then
                zaiKessanshoHikakuRow.NTokiZandaka = DBNull.Value
                zaiKessanshoHikakuRow.NZenkiZandaka = DBNull.Value
            End If

            'Ks対応
            ''Set 過年度遡及会計処理の影響額科目を設定
            If zaiKessanshoRenbanRow.KasenKbn = "2" Then
                ' KasenKbn "2" is copied into KasenKbnL on the new row itself.
                zaiKessanshoHikakuRow.KasenKbnL = zaiKessanshoRenbanRow.KasenKbn
            End If

            ''Set 過年度遡及会計処理の影響額を算定の科目を設定
            If zaiKessanshoRenbanRow.KasenKbn = "1" OrElse zaiKessanshoRenbanRow.KasenKbn = "2" Then
                Dim additionalKamokuRow() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
                ' The search runs against zaiKessanshoHikakuData before this row is added to it;
                ' the first row returned gets KasenKbnL "1".
                additionalKamokuRow = Me.GetKensakuRow(zaiKessanshoHikakuData, zaiKessanshoRenbanRow.HyoKbn, zaiKessanshoRenbanRow.Renban)

                If additionalKamokuRow.Length > 0 Then
                    additionalKamokuRow(0).KasenKbnL = "1"
                End If
            End If

            zaiKessanshoHikakuData.C_ZaiKessanshoZandaka.AddC_ZaiKessanshoZandakaRow(zaiKessanshoHikakuRow)
hozon:
            ' Folding applies only when exactly one earlier row shares the key, the source row
            ' shows amounts, the output is not Excel and HikakuKessanYoshiShuruiKbn is "0". When
            ' no match existed, the length is 0 and the row just added is left alone.
            If zaiKessanShoSearchRows.Length = 1 _
                AndAlso zaiKessanshoRenbanRow.KingakuOutputKbn = True _
                AndAlso zaiKessanshoResultData.KessanshoShiji.ExcelOutputKbn = False _
                AndAlso zaiKessanshoResultData.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanYoshiShuruiKbn.Equals("0") Then

                ' If the earlier row is all zero and this row carries a toki or zenki amount, the
                ' earlier row is overwritten with every value of this row. Otherwise the three
                ' amounts are added. Example as Toki/Zenki/Zandaka: an earlier 100/80/100 plus
                ' 50/20/50 gives 150/100/150, while an earlier 0/0/0 plus 50/0/50 becomes a copy
                ' of this row.
                If zaiKessanShoSearchRows(0).Zandaka = 0 AndAlso _
                        zaiKessanShoSearchRows(0).TokiZandaka = 0 AndAlso _
                        zaiKessanShoSearchRows(0).ZenkiZandaka = 0 AndAlso _
                        (zaiKessanshoRenbanRow.TokiZandaka <> 0 OrElse _
                                zaiKessanshoRenbanRow.ZenkiZandaka <> 0) Then

                    zaiKessanShoSearchRows(0).ItemArray = zaiKessanshoRenbanRow.ItemArray

                Else
                    zaiKessanShoSearchRows(0).TokiZandaka += zaiKessanshoRenbanRow.TokiZandaka
                    zaiKessanShoSearchRows(0).ZenkiZandaka += zaiKessanshoRenbanRow.ZenkiZandaka
                    zaiKessanShoSearchRows(0).Zandaka += zaiKessanshoRenbanRow.Zandaka
                End If

            End If

        Next

        ''Set 自己資本比率を計算用として算出・格納する
        Dim shisanYosoKbn As String = ""
        Dim uriageYosoKbn As String = ""
        ' Composition-ratio denominators are looked up by YosoKbn among rows with InyoKamokuKbn 1.
        ' B rows use Shisan. P rows use JunUriageKei or JunUriage depending on GyoshuKbn, or
        ' TokiSeizoGenka for HyoKbn 6 when the style flag allows it.
        shisanYosoKbn = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.Shisan.ToString, "1")

        If zaiKessanshoResultData.ZaiBasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") = True Then
            uriageYosoKbn = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.JunUriageKei.ToString, "1")

        Else
            uriageYosoKbn = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.JunUriage.ToString, "1")
        End If

        Dim sagakuYososhikibetsuId As String
        sagakuYososhikibetsuId = YosoKanri.GetYosoKbn(ZaiKsYosoShikibetsuBusinessLogic.YosoShikibetsuId.TokiSeizoGenka.ToString, "1")

        Dim curhizogenka As Decimal = 0
        Dim zenkihizogenka As Decimal = 0

        Dim prvsyueki As Decimal = 0
        Dim zenkisyueki As Decimal = 0

        Dim sagaku As Decimal = 0
        Dim zenkisagaku As Decimal = 0
        Dim shisanRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        ' Only the first matching row is used, and its sign is reversed when SeifuKbn is M. The
        ' loop below flips M rows the same way, so numerator and denominator share one sign basis.
        ' No match leaves both values at 0, which CalcKoseihi shows as a padded 0. These values
        ' are read before the scaling to thousands, so ratios use full amounts.
        shisanRows = DirectCast(zaiKessanshoHikakuData.C_ZaiKessanshoZandaka.Select(String.Format("InyoKamokuKbn = {0} AND YosoKbn = {1}", CStr(1), shisanYosoKbn)), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        If shisanRows.Length <> 0 Then
            curhizogenka = shisanRows(0).TokiZandaka * If(shisanRows(0).SeifuKbn = ZaiKsConst.SeiFuKbn.M.ToString, -1, 1)
            zenkihizogenka = shisanRows(0).ZenkiZandaka * If(shisanRows(0).SeifuKbn = ZaiKsConst.SeiFuKbn.M.ToString, -1, 1)
        Else
            curhizogenka = 0
            zenkihizogenka = 0
        End If

        Dim uriageRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        uriageRows = DirectCast(zaiKessanshoHikakuData.C_ZaiKessanshoZandaka.Select(String.Format("InyoKamokuKbn = {0} AND YosoKbn = {1}", CStr(1), uriageYosoKbn)), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        If uriageRows.Length <> 0 Then
            prvsyueki = uriageRows(0).TokiZandaka * If(uriageRows(0).SeifuKbn = ZaiKsConst.SeiFuKbn.M.ToString, -1, 1)
            zenkisyueki = uriageRows(0).ZenkiZandaka * If(uriageRows(0).SeifuKbn = ZaiKsConst.SeiFuKbn.M.ToString, -1, 1)
        Else
            prvsyueki = 0
            zenkisyueki = 0
        End If

        Dim sagakuRows() As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow
        sagakuRows = DirectCast(zaiKessanshoHikakuData.C_ZaiKessanshoZandaka.Select(String.Format("InyoKamokuKbn = {0} AND YosoKbn = {1}", CStr(1), sagakuYososhikibetsuId)), CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow())
        If sagakuRows.Length <> 0 Then
            sagaku = sagakuRows(0).TokiZandaka * If(sagakuRows(0).SeifuKbn = ZaiKsConst.SeiFuKbn.M.ToString, -1, 1)
            zenkisagaku = sagakuRows(0).ZenkiZandaka * If(sagakuRows(0).SeifuKbn = ZaiKsConst.SeiFuKbn.M.ToString, -1, 1)
        Else
            sagaku = 0
            zenkisagaku = 0
        End If

        Dim sargakuKousei As Boolean = False
        ' HikakuKessanSeizoGenkaKoseihiBunbo "1" makes HyoKbn 6 P rows divide by the
        ' TokiSeizoGenka amount instead of the uriage amount.
        If zaiKessanshoResultData.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanSeizoGenkaKoseihiBunbo.Equals("1") Then
            sargakuKousei = True
        End If

        ' Per-row finishing pass. The order of its steps matters: sign flip, then the difference
        ' and ratios on full amounts, then the name choice, which may flip signs again, then
        ' scaling to thousands.
        For Each zaiKessanshoHikakuRow As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaRow In zaiKessanshoHikakuData.C_ZaiKessanshoZandaka

            '正副表区分が副の場合
            If zaiKessanshoHikakuRow.SeifuKbn.Equals(ZaiKsConst.SeiFuKbn.M.ToString) Then
                ' M rows are negated in all three amounts; null cells are skipped because typed
                ' getters throw on DBNull.
                If Not zaiKessanshoHikakuRow.IsZandakaNull Then
                    zaiKessanshoHikakuRow.Zandaka *= -1   '芋算記号の逆をかける
                End If

                If Not zaiKessanshoHikakuRow.IsTokiZandakaNull Then
                    zaiKessanshoHikakuRow.TokiZandaka *= -1   '芋算記号の逆をかける
                End If

                If Not zaiKessanshoHikakuRow.IsZenkiZandakaNull Then
                    zaiKessanshoHikakuRow.ZenkiZandaka *= -1
                End If

            End If

            ' The difference and ratios need both period amounts. Rows whose amounts were cleared
            ' to DBNull keep the difference and ratio values copied from the source row.
            If Not (zaiKessanshoHikakuRow.IsTokiZandakaNull OrElse zaiKessanshoHikakuRow.IsZenkiZandakaNull) Then
                ' The difference is toki minus zenki after the sign flip; for example, 150 and 120
                ' give 30.
                zaiKessanshoHikakuRow.ZenkihiZogenkaku = zaiKessanshoHikakuRow.TokiZandaka - zaiKessanshoHikakuRow.ZenkiZandaka

                Dim okiBuai As Decimal = 0
                '算出の仕方を変更 要望12586

                If zaiKessanshoHikakuRow.ZenkiZandaka = 0 Then
                    ' A zero zenki amount shows 0 right-aligned in five characters, since no ratio
                    ' can be taken.
                    zaiKessanshoHikakuRow.ZenkiHi = "0".PadLeft(5)
                End If

                If zaiKessanshoHikakuRow.ZenkiZandaka <> 0 Then
                    ' The ratio is toki over zenki as a percentage, passed to
                    ' Math.RoundDownAfterPoint with one decimal; 150 over 120 gives 125.0.
                    okiBuai = Math.RoundDownAfterPoint(zaiKessanshoHikakuRow.TokiZandaka / zaiKessanshoHikakuRow.ZenkiZandaka * 100, 1)
                End If

                ' Positive ratios above 9999.9 are capped at "9999.9", and other positive ratios
                ' are formatted ##0.0, so 125.0 shows "125.0". A negative ratio, from opposite
                ' signs such as -30 against 100, shows "-----". A ratio of exactly 0 with a
                ' non-zero zenki leaves ZenkiHi as copied from the source row.
                If okiBuai > 0 Then
                    If CDbl(okiBuai) > CDbl(9999.9) Then
                        zaiKessanshoHikakuRow.ZenkiHi = "9999.9"
                    Else
                        zaiKessanshoHikakuRow.ZenkiHi = Format(okiBuai, "##0.0")
                    End If

                ElseIf okiBuai < 0 Then

                    zaiKessanshoHikakuRow.ZenkiHi = "-----"

                End If

                '構成比（期中・前期）の算出
                If zaiKessanshoHikakuRow.BSPLKbn = "B" Then
                    ''(Set)構成比（期中）
                    zaiKessanshoHikakuRow.TokiKoseihi = Me.CalcKoseihi(curhizogenka, zaiKessanshoHikakuRow.TokiZandaka)
                    ''(Set)構成比（前期）
                    zaiKessanshoHikakuRow.ZenkiKoseihi = Me.CalcKoseihi(zenkihizogenka, zaiKessanshoHikakuRow.ZenkiZandaka)
                ElseIf zaiKessanshoHikakuRow.BSPLKbn = "P" Then

                    ' B rows divide by the Shisan amount. P rows divide by the TokiSeizoGenka
                    ' amount only when the style flag is set and HyoKbn is 6, and by the uriage
                    ' amount otherwise.
                    If sargakuKousei = True AndAlso zaiKessanshoHikakuRow.HyoKbn = 6 Then
                        ''(Set)構成比（期中）
                        zaiKessanshoHikakuRow.TokiKoseihi = Me.CalcKoseihi(sagaku, zaiKessanshoHikakuRow.TokiZandaka)
                        ''(Set)構成比（前期）
                        zaiKessanshoHikakuRow.ZenkiKoseihi = Me.CalcKoseihi(zenkisagaku, zaiKessanshoHikakuRow.ZenkiZandaka)
                    Else
                        ''(Set)構成比（期中）
                        zaiKessanshoHikakuRow.TokiKoseihi = Me.CalcKoseihi(prvsyueki, zaiKessanshoHikakuRow.TokiZandaka)
                        ''(Set)構成比（前期）
                        zaiKessanshoHikakuRow.ZenkiKoseihi = Me.CalcKoseihi(zenkisyueki, zaiKessanshoHikakuRow.ZenkiZandaka)
                    End If


                End If

            End If


            ' Only lines with TokushuLineKbn 0 or 2 get NameL from Name here; other lines keep
            ' NameL as copied.
            If zaiKessanshoHikakuRow.TokushuLineKbn = 0 OrElse zaiKessanshoHikakuRow.TokushuLineKbn = 2 Then
                zaiKessanshoHikakuRow.NameL = zaiKessanshoHikakuRow.Name

                ' NameKbn "1" lines choose between ShiteiNameP and ShiteiNameM by sign. The choice
                ' is made in the folded layout (not Excel, HikakuKessanYoshiShuruiKbn "0"), or
                ' when the Renban/HyoKbn search finds a single row.
                If zaiKessanshoHikakuRow.NameKbn.Equals("1") Then
                    Dim searchKey As New System.Text.StringBuilder("")
                    searchKey.Append("Renban = ")
                    searchKey.Append(zaiKessanshoHikakuRow.Renban)
                    searchKey.Append(" AND HyoKbn = ")
                    searchKey.Append(zaiKessanshoHikakuRow.HyoKbn)

                    Dim zaiKessanShoSearchRows() As DataRow = New DataRow() {}
                    If zaiKessanshoResultData.KessanshoShiji.ExcelOutputKbn = True _
                        OrElse (zaiKessanshoResultData.KessanshoShiji.ExcelOutputKbn = False AndAlso zaiKessanshoResultData.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanYoshiShuruiKbn.Equals("1")) Then
                        ' The search result includes the current row itself, so a Length of 1
                        ' means no other output row shares its key.
                        zaiKessanShoSearchRows = zaiKessanshoHikakuData.C_ZaiKessanshoZandaka.Select(searchKey.ToString)
                    End If

                    If (zaiKessanshoResultData.KessanshoShiji.ExcelOutputKbn = False _
                        AndAlso zaiKessanshoResultData.OutputStyleDs.M_ZaiOutputStyle(0).HikakuKessanYoshiShuruiKbn.Equals("0")) _
                        OrElse zaiKessanShoSearchRows.Length = 1 Then

                        ' When both periods are negative, ShiteiNameM is used; if the M name
                        ' differs from the P name, both amounts are negated so they print
                        ' positive. The difference and ratios were stored earlier and keep the
                        ' pre-flip sign. Any other sign combination uses ShiteiNameP.
                        If zaiKessanshoHikakuRow.TokiZandaka < 0 AndAlso zaiKessanshoHikakuRow.ZenkiZandaka < 0 Then

                            zaiKessanshoHikakuRow.NameL = zaiKessanshoHikakuRow.ShiteiNameM

                            If zaiKessanshoHikakuRow.ShiteiNameP.Trim.Equals(zaiKessanshoHikakuRow.ShiteiNameM.Trim) = False Then
                                zaiKessanshoHikakuRow.TokiZandaka *= -1
                                zaiKessanshoHikakuRow.ZenkiZandaka *= -1
                            End If

                        Else

                            zaiKessanshoHikakuRow.NameL = zaiKessanshoHikakuRow.ShiteiNameP
                        End If
                    End If

                End If

            End If

            ' KingakuTanni 1 scales toki, zenki and the difference to thousands with no decimals,
            ' so 1,234,000 becomes 1,234. Zandaka itself is not scaled.
            If zaiKessanshoResultData.KessanshoShiji.KingakuTanni = 1 Then

                If Not zaiKessanshoHikakuRow.IsTokiZandakaNull Then
                    zaiKessanshoHikakuRow.TokiZandaka = Math.RoundDownAfterPoint(zaiKessanshoHikakuRow.TokiZandaka / 1000, 0)
                End If

                If Not zaiKessanshoHikakuRow.IsZenkiZandakaNull Then
                    zaiKessanshoHikakuRow.ZenkiZandaka = Math.RoundDownAfterPoint(zaiKessanshoHikakuRow.ZenkiZandaka / 1000, 0)
                End If

                If Not zaiKessanshoHikakuRow.IsZenkihiZogenkakuNull Then
                    zaiKessanshoHikakuRow.ZenkihiZogenkaku = Math.RoundDownAfterPoint(zaiKessanshoHikakuRow.ZenkihiZogenkaku / 1000, 0)
                End If

            End If

        Next


        Dim zaiKessanshoHikakuTanaoroshiUchiwakeKaData As CZaiKessanshoZandakaData
        ' Splits the finished table into per-statement datasets with base-class builders; only
        ' FusaiJunshisan is given an explicit HyoKbn, Renban sort here.
        zaiKessanshoHikakuTanaoroshiUchiwakeKaData = Me.ExecuteTanaoroshiUchiwakeKa(zaiKessanshoHikakuData)

        Dim zaiKessanshoHikakuShisanData As CZaiKessanshoZandakaData
        zaiKessanshoHikakuShisanData = Me.CreateShisanDs(zaiKessanshoHikakuData)

        Dim zaiKessanshoHikakuFusaiJunshisanData As CZaiKessanshoZandakaData
        zaiKessanshoHikakuFusaiJunshisanData = Me.CreateFusaiJunshisanDs(zaiKessanshoHikakuData, "HyoKbn, Renban")

        Dim zaiKessanshoHikakuSonekiData As CZaiKessanshoZandakaData
        zaiKessanshoHikakuSonekiData = Me.CreateSonekiDs(zaiKessanshoHikakuData)

        Dim zaiKessanshoHikakuHankanhiData As CZaiKessanshoZandakaData
        zaiKessanshoHikakuHankanhiData = Me.CreateHankanhiDs(zaiKessanshoHikakuData)

        Dim zaiKessanshoHikakuSeizogenkaData As CZaiKessanshoZandakaData
        zaiKessanshoHikakuSeizogenkaData = Me.CreateSeizogenkaDs(zaiKessanshoHikakuData)

        ' These replace the result's per-statement datasets, which CreateSeigyoData then checks
        ' for rows.
        zaiKessanshoResultData.ShisanDs = zaiKessanshoHikakuShisanData
        zaiKessanshoResultData.FusaiJunshisanDs = zaiKessanshoHikakuFusaiJunshisanData
        zaiKessanshoResultData.SonekiDs = zaiKessanshoHikakuSonekiData
        zaiKessanshoResultData.HankanhiDs = zaiKessanshoHikakuHankanhiData
        zaiKessanshoResultData.TanaoroshiDs = zaiKessanshoHikakuTanaoroshiUchiwakeKaData
        zaiKessanshoResultData.SeizogenkaDs = zaiKessanshoHikakuSeizogenkaData

        Return zaiKessanshoResultData


    End Function

    ''' <summary>
    ''' Turns the footnote slots of the first KessanshoDs row into rows of C_ZaiKessanshoKyakuchu,
    ''' appending them to the existing table or to a new dataset. Nothing is added when notes go to
    ''' a separate sheet.
    ''' </summary>
    Private Function CreateKyakuchuData(ByVal kessanData As ZaiKsKessanshoResultData) As ZaiKsKessanshoResultData
        If kessanData.OutputStyleDs.M_ZaiOutputStyle(0).KessanChukiBesshiKbn = False Then


            If kessanData.ZaiKessanshoKyakuchuDs Is Nothing Then
                Dim zaiKessanshoKyakuchuData As New CZaiKessanshoKyakuchuData
                kessanData.ZaiKessanshoKyakuchuDs = zaiKessanshoKyakuchuData
            End If

            Dim row As ZaiKessanshoData.M_ZaiKessanshoRow = kessanData.KessanshoDs.M_ZaiKessansho(0)

            ' The name, toki and zenki lists each keep a slot when either of its amounts is
            ' non-zero. They therefore have the same length, and index ix refers to the same slot
            ' in all three. The note list comes from CreateChuigakiArrayList and may have a
            ' different length.
            Dim chuigakiArr As ArrayList = Me.CreateChuigakiArrayList(row)
            Dim kamokumeiArr As ArrayList = Me.CreateZenKamokuNameArrayList(row)

            Dim tokiKingakuArr As ArrayList = Me.CreateTokiKingakuArrayList(row)
            Dim zenkiKingakuArr As ArrayList = Me.CreateZenkiKingakuArrayList(row)


            Dim kyakuchuDt As CZaiKessanshoKyakuchuData.C_ZaiKessanshoKyakuchuDataTable = kessanData.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu
            ' The row count is the largest of the list lengths, so extra notes get rows of their
            ' own.
            Dim yusenCount As Integer = 0
            If tokiKingakuArr.Count > zenkiKingakuArr.Count Then
                yusenCount = tokiKingakuArr.Count
            Else
                yusenCount = zenkiKingakuArr.Count
            End If

            If yusenCount < chuigakiArr.Count Then
                yusenCount = chuigakiArr.Count
            End If

            For ix As Integer = 0 To yusenCount - 1
                Dim zaiKessanshoKyakuchuRow As CZaiKessanshoKyakuchuData.C_ZaiKessanshoKyakuchuRow = kessanData.ZaiKessanshoKyakuchuDs.C_ZaiKessanshoKyakuchu.NewC_ZaiKessanshoKyakuchuRow

                ' Example: slots 1 and 3 have amounts and there are three notes. Three rows are
                ' made: the first two carry the names and amounts of slots 1 and 3, and the third
                ' has an empty name, null amounts and only the third note.
                If ix <= tokiKingakuArr.Count - 1 Or _
                   ix <= zenkiKingakuArr.Count - 1 Then
                    If kamokumeiArr.Item(ix) Is Nothing Then
                        zaiKessanshoKyakuchuRow.KyakuchuKanjoName = ""
                    Else
                        zaiKessanshoKyakuchuRow.KyakuchuKanjoName = NullReplace.NStr(kamokumeiArr.Item(ix))
                    End If

                Else
                    zaiKessanshoKyakuchuRow.KyakuchuKanjoName = ""
                End If


                If ix <= tokiKingakuArr.Count - 1 Then
                    ' KingakuTanni 1 scales the footnote amount to thousands the same way as the
                    ' statement rows.
                    If kessanData.KessanshoShiji.KingakuTanni = 1 Then
                        zaiKessanshoKyakuchuRow.KyakuchuKanjoToukiKingaku = Math.RoundDownAfterPoint(NullReplace.NDec(tokiKingakuArr.Item(ix)) / 1000, 0)
                    Else
                        zaiKessanshoKyakuchuRow.KyakuchuKanjoToukiKingaku = NullReplace.NDec(tokiKingakuArr.Item(ix))
                    End If
                Else
                    ' Positions past the end of the amount list get DBNull rather than 0, so they
                    ' can be told apart from a real zero.
                    zaiKessanshoKyakuchuRow.NKyakuchuKanjoToukiKingaku = DBNull.Value
                End If

                If ix <= zenkiKingakuArr.Count - 1 Then
                    If kessanData.KessanshoShiji.KingakuTanni = 1 Then
                        zaiKessanshoKyakuchuRow.KyakuchuKanjoZenkiKingaku = Math.RoundDownAfterPoint(NullReplace.NDec(zenkiKingakuArr.Item(ix)) / 1000, 0)
                    Else
                        zaiKessanshoKyakuchuRow.KyakuchuKanjoZenkiKingaku = NullReplace.NDec(zenkiKingakuArr.Item(ix))
                    End If
                Else
                    zaiKessanshoKyakuchuRow.NKyakuchuKanjoZenkiKingaku = DBNull.Value
                End If

                ' When there are fewer notes than rows, KyakuchuChui is left unset.
                If ix <= chuigakiArr.Count - 1 Then
                    zaiKessanshoKyakuchuRow.KyakuchuChui = NullReplace.NStr(chuigakiArr.Item(ix))
                End If

                kyakuchuDt.AddC_ZaiKessanshoKyakuchuRow(zaiKessanshoKyakuchuRow)
            Next

        End If
        Return kessanData
    End Function

    ''' <summary>
    ''' Returns Bunshi over Bunbo as percentage text to one decimal. A zero Bunbo gives 0 padded to
    ''' five characters, and results at or beyond ±9999.9 are capped. A rounded ratio of exactly 0
    ''' gives an empty string; any other value is formatted ####0.0 and right-set to width 7 by
    ''' Strings.RSetFormat. Example: 250 over 1000 gives 25.0.
    ''' </summary>
    Private Function CalcKoseihi(ByVal Bunbo As Decimal, ByVal Bunshi As Decimal) As String

        If Bunbo = 0 Then
            Return "0".PadLeft(5)
        End If

        Dim koseihi As Decimal = 0
        koseihi = Math.RoundDownAfterPoint(Bunshi / Bunbo * 100, 1)

        If CDbl(koseihi) >= CDbl(9999.9) Then
            Return "9999.9"
        ElseIf CDbl(koseihi) <= CDbl(-9999.9) Then
            Return "-9999.9"
        End If

        If koseihi = 0 Then
            Return ""
        Else
            Return Strings.RSetFormat(CType(koseihi, Decimal), "####0.0", 7, True)
        End If

    End Function

    ''' <summary>
    ''' Collects, in slot order, the zenki amount of each of the four slots whose toki or zenki
    ''' amount is non-zero. The inclusion test matches CreateTokiKingakuArrayList and
    ''' CreateZenKamokuNameArrayList, so the three lists stay aligned.
    ''' </summary>
    Protected Function CreateZenkiKingakuArrayList(ByVal row As ZaiKessanshoData.M_ZaiKessanshoRow) As ArrayList
        Dim zenkiKingakuArr As New ArrayList
        If row.KyakuchuKanjoKingaku1 <> 0 Or row.KyakuchuKanjoZenkiKingaku1 <> 0 Then
            zenkiKingakuArr.Add(row.KyakuchuKanjoZenkiKingaku1)
        End If

        If row.KyakuchuKanjoKingaku2 <> 0 Or row.KyakuchuKanjoZenkiKingaku2 <> 0 Then
            zenkiKingakuArr.Add(row.KyakuchuKanjoZenkiKingaku2)
        End If

        If row.KyakuchuKanjoKingaku3 <> 0 Or row.KyakuchuKanjoZenkiKingaku3 <> 0 Then
            zenkiKingakuArr.Add(row.KyakuchuKanjoZenkiKingaku3)
        End If

        If row.KyakuchuKanjoKingaku4 <> 0 Or row.KyakuchuKanjoZenkiKingaku4 <> 0 Then
            zenkiKingakuArr.Add(row.KyakuchuKanjoZenkiKingaku4)
        End If

        Return zenkiKingakuArr
    End Function

    ''' <summary>
    ''' Uses the same slot test as the zenki list but takes the toki amount; a slot with toki 0 and
    ''' zenki 500 is still included, as 0.
    ''' </summary>
    Protected Function CreateTokiKingakuArrayList(ByVal row As ZaiKessanshoData.M_ZaiKessanshoRow) As ArrayList
        Dim tokiKingakuArr As New ArrayList
        If row.KyakuchuKanjoKingaku1 <> 0 Or row.KyakuchuKanjoZenkiKingaku1 <> 0 Then
            tokiKingakuArr.Add(row.KyakuchuKanjoKingaku1)
        End If

        If row.KyakuchuKanjoKingaku2 <> 0 Or row.KyakuchuKanjoZenkiKingaku2 <> 0 Then
            tokiKingakuArr.Add(row.KyakuchuKanjoKingaku2)
        End If

        If row.KyakuchuKanjoKingaku3 <> 0 Or row.KyakuchuKanjoZenkiKingaku3 <> 0 Then
            tokiKingakuArr.Add(row.KyakuchuKanjoKingaku3)
        End If

        If row.KyakuchuKanjoKingaku4 <> 0 Or row.KyakuchuKanjoZenkiKingaku4 <> 0 Then
            tokiKingakuArr.Add(row.KyakuchuKanjoKingaku4)
        End If

        Return tokiKingakuArr
    End Function

    ''' <summary>
    ''' Appends control rows whose SyoriKbn codes mark sections to print, in a fixed order. Each
    ''' section is gated by its shiji flag and, for most, by its dataset having rows; those datasets
    ''' are set by ProcHikakuKessansho.
    ''' </summary>
    Private Function CreateSeigyoData(ByVal kessanData As ZaiKsKessanshoResultData) As ZaiKsKessanshoResultData
        If kessanData.ControlDataDs Is Nothing Then
            Dim zaiKessanshoControlData As New CZaiKessanshoControlData
            kessanData.ControlDataDs = zaiKessanshoControlData
        End If
        Dim zaiKessanshoControlDt As CZaiKessanshoControlData.C_ZaiKessanshoControlDataTable = kessanData.ControlDataDs.C_ZaiKessanshoControl
        Dim zaiKessanshoControlRow As CZaiKessanshoControlData.C_ZaiKessanshoControlRow = Nothing

        Dim zaiOutputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = kessanData.OutputStyleDs.M_ZaiOutputStyle(0)
        Dim shijiData As ZaiKsKessanshoShijiData = kessanData.KessanshoShiji

        If shijiData.HyoshiOutputKbn = True Then

            ' Row 0 is added before row 10 only for OutputShurui 1 with KessanHyoshiHyodaiPosKbn
            ' "1"; row 10 is added whenever HyoshiOutputKbn is set.
            If shijiData.OutputShurui = 1 AndAlso zaiOutputStyleRow.KessanHyoshiHyodaiPosKbn.Equals("1") Then
                zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
                zaiKessanshoControlRow.SyoriKbn = 0
                zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
            End If

            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 10
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If

        If shijiData.ShisanOutputKbn = True Then

            If kessanData.ShisanDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
                zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
                zaiKessanshoControlRow.SyoriKbn = 13
                zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
            End If

        End If

        If shijiData.FusaiJunshisanOutputKbn = True AndAlso kessanData.FusaiJunshisanDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then

            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 14
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If

        If shijiData.PlOutputKbn = True AndAlso kessanData.SonekiDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then

            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 23
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If

        If shijiData.HanbaihiOutputKbn = True AndAlso kessanData.HankanhiDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then

            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 33
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If

        ' The 43 row is gated by HanbaihiOutputKbn, the same flag as the 33 row, together with
        ' rows in TanaoroshiDs.
        If shijiData.HanbaihiOutputKbn = True AndAlso kessanData.TanaoroshiDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 43
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If

        If shijiData.SeizoOutputKbn = True AndAlso kessanData.SeizogenkaDs.C_ZaiKessanshoZandaka.Rows.Count > 0 Then
            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 53
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If

        If shijiData.KabunushiOutputKbn = True Then

            ' When KabunushiShihontoKeisanshoMakeKbn is not "1", KessanOutPutTypeKbn decides the
            ' row. "0" gives 61, "2" gives 62 only if ZaiKessanshoKabuTateHokokuDs has rows, "1"
            ' gives 63, and any other value adds nothing. When it is "1", row 66 is added instead.
            If kessanData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn <> "1" Then

                Select Case zaiOutputStyleRow.KessanOutPutTypeKbn
                    Case "0"
                        zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
                        zaiKessanshoControlRow.SyoriKbn = 61
                        zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
                    Case "2"
                        If kessanData.ZaiKessanshoKabuTateHokokuDs.C_ZaiKessanshoKabuTateHokoku.Rows.Count > 0 Then
                            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
                            zaiKessanshoControlRow.SyoriKbn = 62
                            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
                        End If
                    Case "1"
                        zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
                        zaiKessanshoControlRow.SyoriKbn = 63
                        zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
                End Select
            End If

            If kessanData.ZaiBasicInfoData.M_ZaiBasicInfo(0).KabunushiShihontoKeisanshoMakeKbn = "1" Then
                zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
                zaiKessanshoControlRow.SyoriKbn = 66
                zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
            End If
        End If

        If shijiData.ChukiOutputKbn = True AndAlso kessanData.ZaiKessanshoChukiDs.C_ZaiKessanshoChuki.Rows.Count > 0 Then
            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 70
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If

        ' Row 80 needs only its flag, with no dataset check.
        If shijiData.YakuinOutputKbn = True Then
            zaiKessanshoControlRow = kessanData.ControlDataDs.C_ZaiKessanshoControl.NewC_ZaiKessanshoControlRow
            zaiKessanshoControlRow.SyoriKbn = 80
            zaiKessanshoControlDt.AddC_ZaiKessanshoControlRow(zaiKessanshoControlRow)
        End If


        Return kessanData
    End Function


    ''' <summary>
    ''' Runs the three YosoKanri checks in order, each taking and returning the result data; the
    ''' third check sees only the toki table.
    ''' </summary>
    Private Function CheckError(ByVal kessandata As ZaiKsKessanshoResultData _
                                , ByVal tokiZandaka As CZaiKessanshoZandakaData _
                                , ByVal zenkiZandaka As CZaiKessanshoZandakaData) As ZaiKsKessanshoResultData

        kessandata = YosoKanri.CheckHonshitenKanjoZandak(kessandata, tokiZandaka, zenkiZandaka)
        kessandata = YosoKanri.CheckBalanceError(kessandata, tokiZandaka, zenkiZandaka)
        kessandata = YosoKanri.CheckTokiJunsoneki(kessandata, tokiZandaka)

        Return kessandata
    End Function

    Protected Function CreateZenKamokuNameArrayList(ByVal row As ZaiKessanshoData.M_ZaiKessanshoRow) As ArrayList
        Dim kamokuArr As New ArrayList
        If row.KyakuchuKanjoKingaku1 <> 0 Or row.KyakuchuKanjoZenkiKingaku1 <> 0 Then
            kamokuArr.Add(row.KyakuchuKanjoName1)
        End If

        If row.KyakuchuKanjoKingaku2 <> 0 Or row.KyakuchuKanjoZenkiKingaku2 <> 0 Then
            kamokuArr.Add(row.KyakuchuKanjoName2)
        End If

        If row.KyakuchuKanjoKingaku3 <> 0 Or row.KyakuchuKanjoZenkiKingaku3 <> 0 Then
            kamokuArr.Add(row.KyakuchuKanjoName3)
        End If

        If row.KyakuchuKanjoKingaku4 <> 0 Or row.KyakuchuKanjoZenkiKingaku4 <> 0 Then
            kamokuArr.Add(row.KyakuchuKanjoName4)
        End If

        Return kamokuArr
    End Function

    '' <summary>
    '' 前期月数 ( 前期取得方式)
    '' </summary>
    Protected Overridable Function GetZenkiNoTsukisu(ByVal kessanData As ZaiKsKessanshoResultData) As Integer

        ' ZenkiOutputKingaku 0 fixes the zenki month count at 13; otherwise the instructed
        ' OutputTsukisu is used. The method is Overridable, so subclasses can choose another
        ' count.
        If kessanData.KessanshoShiji.ZenkiOutputKingaku = 0 Then
            Return 13
        Else
            Return kessanData.KessanshoShiji.OutputTsukisu
        End If

    End Function

    ''' <summary>
    ''' Empty hook that execute calls in the zenki pass, where the toki pass calls ShihankiShori.
    ''' Overriding it lets a subclass work on the zenki balances and totals before
    ''' MishiteiKamokuCheck and the merge.
    ''' </summary>
    Protected Overridable Sub ZenkiShihankiShori(ByVal kessanData As ZaiKsKessanshoResultData _
                                                           , ByVal kamokuzandaka As CZaiKamokuZandakaData _
                                                           , ByVal gokeiZandaka As CZaiGokeiKamokuZandakaExData)

    End Sub

End Class
