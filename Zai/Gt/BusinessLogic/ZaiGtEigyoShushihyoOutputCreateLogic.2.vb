Imports Jalnorex.Ixvorio.Framework.BusinessLogic

Partial Public Class ZaiGtEigyoShushihyoOutputCreateLogic
    Inherits BusinessLogicBase

#Region " 営業収支報告書出力用の作成 "

    ''' <summary>営業収支報告書出力用の作成</summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="eigyoShushihyonaibuInput">営業収支報告書作成処理の入力条件</param>
    ''' <returns>営業収支報告書作成処理の出力結果</returns>
    ''' <remarks>
    ''' </remarks>
    Private Function CreateEigyoShushihyoReportData(ByVal usercontext As Framework.Data.UserContextData, ByVal eigyoShushihyonaibuInput As Data.ZaiGtEigyoShushihyoNaibuInputData) As Data.ZaiGtEigyoShushihyoNaibuResultData

        ' One DateUtil instance serves every Japanese-era conversion in the method: the
        ' fiscal-year start and end, the output end date and each month column label. Each is
        ' converted with ToJapaneseEra and then split into its Era, Year, Month and Day parts.
        Dim dateUtil As New Framework.Library.DateUtil

        '営業収支報告書ヘッダーのデータセットを作る
        Dim J_EigyoShushihyoHeader As New Zai.Fw2.Data.CZaiEigyoShushihyoHeaderData
        ' Exactly one header row is built. It is attached to its table further down, but fields
        ' such as Fusen are still written after that through the same row object.
        Dim J_EigyoShushihyoHeaderRow As Zai.Fw2.Data.CZaiEigyoShushihyoHeaderData.C_ZaiEigyoShushihyoHeaderRow = J_EigyoShushihyoHeader.C_ZaiEigyoShushihyoHeader.NewC_ZaiEigyoShushihyoHeaderRow()
        J_EigyoShushihyoHeaderRow.KomonsakiName = usercontext.Komonsaki.Name             '法人名

        ' i and j serve as counters for most loops in the method. In the month loops j is also
        ' recomputed as i + 1, turning a zero-based column offset into a one-based HasseiGaku
        ' suffix, so neither holds a meaningful value between sections.
        Dim i As Integer
        Dim j As Integer
        Dim StartDate As Date                                                               '事業期間の開始日
        '事業年度データ作成
        For i = 0 To eigyoShushihyonaibuInput.JigyoNendoData.Length - 1
            ' Only the first fiscal-year entry whose KiKbn equals the requested KiKbn is used,
            ' because of the Exit For. If none matches, or the array is empty, all From and To
            ' period fields of the header stay unset.
            If eigyoShushihyonaibuInput.JigyoNendoData(i).KiKbn = eigyoShushihyonaibuInput.KiKbn Then
                '事業年度をセット  '{0}年{1}月{2}日～{3}年{4}月{5}日
                Dim jpFromJigyoNendo As Framework.Library.JapaneseEra = dateUtil.ToJapaneseEra(eigyoShushihyonaibuInput.JigyoNendoData(i).FromJigyoNendo)             '開始日を和暦に
                J_EigyoShushihyoHeaderRow.FromJigyoNendoEra = jpFromJigyoNendo.Era
                J_EigyoShushihyoHeaderRow.FromJigyoNendoYear = jpFromJigyoNendo.Year
                J_EigyoShushihyoHeaderRow.FromJigyoNendoMonth = jpFromJigyoNendo.Month
                J_EigyoShushihyoHeaderRow.FromJigyoNendoDay = jpFromJigyoNendo.Day
                Dim jpToJigyoNendo As Framework.Library.JapaneseEra = dateUtil.ToJapaneseEra(eigyoShushihyonaibuInput.JigyoNendoData(i).ToJigyoNendo)               '終了日を和暦に
                J_EigyoShushihyoHeaderRow.ToJigyoNendoEra = jpToJigyoNendo.Era
                J_EigyoShushihyoHeaderRow.ToJigyoNendoYear = jpToJigyoNendo.Year
                J_EigyoShushihyoHeaderRow.ToJigyoNendoMonth = jpToJigyoNendo.Month
                J_EigyoShushihyoHeaderRow.ToJigyoNendoDay = jpToJigyoNendo.Day
                Exit For
            End If
        Next

        '出力「以上」の年月日の取得   {0}年{1}月
        Dim DrTsukisu() As DataRow = eigyoShushihyonaibuInput.TsukisuDs.C_ZaiTsukisu.Select(String.Format("KiKbn = {0}  AND YukoKbn = 1  AND Tsuki = {1}", eigyoShushihyonaibuInput.KiKbn, eigyoShushihyonaibuInput.OutputMonthFrom))
        ' The filter above finds the valid (YukoKbn = 1) month row of the requested KiKbn whose
        ' Tsuki equals OutputMonthFrom; both numbers are formatted straight into the
        ' DataTable.Select expression. Only the first match is read, so a second row with the same
        ' Tsuki is ignored. Its Tsukisu becomes StartMonth, which later bounds the period sum of
        ' the 24-row table.
        Dim StartMonth As Integer                                                           '開始月
        If Not DrTsukisu Is Nothing AndAlso DrTsukisu.Length <> 0 Then
            Dim r As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow = DrTsukisu(0)
            ' When no valid row matches OutputMonthFrom, StartMonth stays 0 and StartDate keeps its
            ' default. Both values feed the sticky-note count.
            StartMonth = r.Tsukisu
            StartDate = r.KikanFrom
        End If

        ' The same array variable is reused for the end lookup, this time matching Tsuki to
        ' OutputMonthTo.
        DrTsukisu = Nothing
        DrTsukisu = eigyoShushihyonaibuInput.TsukisuDs.C_ZaiTsukisu.Select(String.Format("KiKbn = {0}  AND YukoKbn = 1  AND Tsuki = {1}", eigyoShushihyonaibuInput.KiKbn, eigyoShushihyonaibuInput.OutputMonthTo))

        ' EndMonth stays 0 when no valid row matches OutputMonthTo. With 0, the month-column
        ' filter below (Tsukisu <= 0) matches nothing, so StartMonth2 and EndMonth2 also stay 0
        ' and none of the window-guarded month loops writes anything.
        Dim EndMonth As Integer                                     '終了月
        Dim EndDate As Date                                         '終了年月日
        If Not DrTsukisu Is Nothing AndAlso DrTsukisu.Length <> 0 Then
            Dim r As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow = DrTsukisu(0)
            ' The output year and month come from the end of the OutputMonthTo row's period
            ' (KikanTo), not from the fiscal-year end.
            Dim jpEndDate As Framework.Library.JapaneseEra = dateUtil.ToJapaneseEra(r.KikanTo)             '終了日を和暦に
            J_EigyoShushihyoHeaderRow.OutputEra = jpEndDate.Era
            J_EigyoShushihyoHeaderRow.OutputNen = jpEndDate.Year
            J_EigyoShushihyoHeaderRow.OutputTsuki = jpEndDate.Month
            '月数
            If r.Tsukisu = 13 Then
                ' A Tsukisu of 13 prints the fixed label 決算 instead of a count; any other value
                ' prints as the number followed by ヶ, so 6 becomes 6ヶ. EndMonth can therefore be
                ' 13, which is why the later cumulative loops that read only monthly columns cap
                ' it at 12.
                J_EigyoShushihyoHeaderRow.OutputTsukisu = "決算"
            Else
                J_EigyoShushihyoHeaderRow.OutputTsukisu = r.Tsukisu.ToString & "ヶ"
            End If

            EndMonth = r.Tsukisu
            EndDate = r.KikanTo
        End If

        '単位の表示
        If eigyoShushihyonaibuInput.KingakuTanni = 0 Then
            ' Only KingakuTanni values 0 and 1 set a unit label, and any other value leaves Tanni
            ' unset. The value 1 also triggers the divide-by-1000 step near the end of the method.
            J_EigyoShushihyoHeaderRow.Tanni = "円"
        ElseIf eigyoShushihyonaibuInput.KingakuTanni = 1 Then
            J_EigyoShushihyoHeaderRow.Tanni = "千円"
        End If

        '各月
        Dim KaishiB As Boolean = False
        ' StartMonth2 and EndMonth2 are the first and last Tsukisu from 1 to 12 that have a valid
        ' row and do not exceed EndMonth; unlike StartMonth, they do not depend on
        ' OutputMonthFrom. They form the month window used by most monthly column loops below:
        ' column offset i is written only when StartMonth2 - 1 <= i <= EndMonth2 - 1.
        Dim StartMonth2 As Integer
        Dim EndMonth2 As Integer
        ' Each pass looks for the row with Tsukisu = j. Because j stops at 12, EndMonth2 never
        ' exceeds 12, even when EndMonth is 13. For example, with valid rows for Tsukisu 1 to 13
        ' and EndMonth 6, StartMonth2 = 1 and EndMonth2 = 6, and the header columns for months 7
        ' to 12 get DBNull.
        For j = 1 To 12          '1～12月まで
            'スタート月～終了月までの年月を取得し、HEADERにセット
            Dim Drtsukisu2() As DataRow = eigyoShushihyonaibuInput.TsukisuDs.C_ZaiTsukisu.Select(String.Format("Kikbn = {0}  AND Tsukisu = {1} AND Tsukisu <= {2}  AND YukoKbn = 1 ", eigyoShushihyonaibuInput.KiKbn, j, EndMonth))
            If Not Drtsukisu2 Is Nothing AndAlso Drtsukisu2.Length <> 0 Then
                Dim r As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow = Drtsukisu2(0)
                If Not KaishiB Then
                    StartMonth2 = r.Tsukisu
                    KaishiB = True
                End If
                EndMonth2 = r.Tsukisu
                ' The label for month j is taken from the end of that month's period (KikanTo).
                ' The column names are built from j, so the header table must have Era1 to Era12,
                ' Nen1 to Nen12 and Tsuki1 to Tsuki12.
                Dim jpStartDate As Framework.Library.JapaneseEra = dateUtil.ToJapaneseEra(r.KikanTo)            '開始日を和暦に
                J_EigyoShushihyoHeaderRow.Item(String.Format("Era{0}", j)) = jpStartDate.Era
                J_EigyoShushihyoHeaderRow.Item(String.Format("Nen{0}", j)) = jpStartDate.Year
                J_EigyoShushihyoHeaderRow.Item(String.Format("Tsuki{0}", j)) = jpStartDate.Month
            Else
                J_EigyoShushihyoHeaderRow.Item(String.Format("Era{0}", j)) = DBNull.Value
                J_EigyoShushihyoHeaderRow.Item(String.Format("Nen{0}", j)) = DBNull.Value
                J_EigyoShushihyoHeaderRow.Item(String.Format("Tsuki{0}", j)) = DBNull.Value
            End If
        Next

        '出力期間(月度) の取得
        J_EigyoShushihyoHeaderRow.KikanTsukiFrom = eigyoShushihyonaibuInput.OutputMonthFrom
        ' The requested month range is copied into the header unchanged, so KikanTsukiTo can be
        ' 13.
        J_EigyoShushihyoHeaderRow.KikanTsukiTo = eigyoShushihyonaibuInput.OutputMonthTo
        ' Only the first office row is read, and the office table must hold at least one row.
        J_EigyoShushihyoHeaderRow.JimushoName = eigyoShushihyonaibuInput.JimushoInfoDs.M_CmmJimushoInfo(0).JimushoName

        ' The header row is attached here, before the sticky-note check, so the header table holds
        ' this single row when the method returns.
        J_EigyoShushihyoHeader.C_ZaiEigyoShushihyoHeader.AddC_ZaiEigyoShushihyoHeaderRow(J_EigyoShushihyoHeaderRow)

        '付箋伝票がひとつでも付箋を持っているか
        Dim FusenshiKbn As Integer = 0
        ' Only the first output-style row is consulted, both here and in the zero-line blanking
        ' step later.
        If eigyoShushihyonaibuInput.OutputStyleDs.M_ZaiOutputStyle(0).FusenCheckKbn = True Then
            Dim colorKbn As Integer = eigyoShushihyonaibuInput.OutputStyleDs.M_ZaiOutputStyle(0).ColorKbn
            Dim kessanShiwakeKbn As Integer = eigyoShushihyonaibuInput.KessanShiwakeKbn
            ' The count spans StartDate to EndDate and StartMonth to EndMonth, filtered by the
            ' output-style color and closing-entry kind.
            Dim FusenCount As Integer = New Zai.Fw2.DataAccess.ZaiFw2ShiwakeDenpyoDac().GetFusenDenpyoCount(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, StartDate, EndDate, colorKbn, kessanShiwakeKbn, StartMonth, EndMonth, Nothing, Nothing, 0)
            ' Any nonzero count writes 付箋あり and sets FusenshiKbn to 1. A zero count writes an
            ' empty string and keeps FusenshiKbn at 0.
            If FusenCount <> 0 Then
                J_EigyoShushihyoHeaderRow.Fusen = "付箋あり"
                FusenshiKbn = 1
            Else
                J_EigyoShushihyoHeaderRow.Fusen = ""
                FusenshiKbn = 0
            End If
        End If

        '営業収支報告書明細のデータセットを作る（収入）
        Dim SelectDs As DataRow() = eigyoShushihyonaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka.Select("HyoKbn = 1 AND 1 <= GyoRenban  AND GyoRenban <= 44", "GyoRenban")
        Dim J_EigyoShushihyoMeisai As New Zai.Fw2.Data.CZaiEigyoShushihyoMeisaiData
        Dim J_EigyoShushihyoMeisaiRow As Zai.Fw2.Data.CZaiEigyoShushihyoMeisaiData.C_ZaiEigyoShushihyoMeisaiRow

        ' All 44 lines are created first, numbered 1 to 44, so that a source row with GyoRenban n
        ' can be reached at position n - 1. Lines that have no source row still exist for the
        ' subtotal steps below, which write to fixed positions.
        For i = 1 To 44
            J_EigyoShushihyoMeisaiRow = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai.NewC_ZaiEigyoShushihyoMeisaiRow()
            J_EigyoShushihyoMeisaiRow.GyoRenban = i
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai.AddC_ZaiEigyoShushihyoMeisaiRow(J_EigyoShushihyoMeisaiRow)
        Next

        '税区分を合算マイナスがついている場合は反対
        For Each row As Zai.Fw2.Data.CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow In SelectDs
            ' Two source rows with the same GyoRenban write to the same line, and the later one
            ' overwrites the earlier values.
            J_EigyoShushihyoMeisaiRow = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(row.GyoRenban - 1)
            J_EigyoShushihyoMeisaiRow.Name = row.KamokuName
            '合算区分
            If row.GassanKbn = False Then
                ' GassanKbn is shown as * when set and as an empty string otherwise.
                J_EigyoShushihyoMeisaiRow.GassanKbn = ""
            Else
                J_EigyoShushihyoMeisaiRow.GassanKbn = "*"
            End If

            ' Month j goes to column index i + 3, so month 1 lands in column 3 and month 12 in
            ' column 14. Months outside StartMonth2 to EndMonth2 are written as 0, and SeifuKbn M
            ' flips the sign. For example, with StartMonth2 = 4, EndMonth2 = 6, SeifuKbn M and
            ' HasseiGaku5 = 300, column 7 becomes -300 while columns 3 to 5 and 9 to 14 become 0.
            For i = 0 To 11
                j = i + 1
                If StartMonth2 - 1 <= i AndAlso i <= EndMonth2 - 1 Then
                    If row.SeifuKbn.Equals("M") Then     'マイナスならば
                        J_EigyoShushihyoMeisaiRow.Item(i + 3) = Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & j.ToString)) * -1
                    Else
                        J_EigyoShushihyoMeisaiRow.Item(i + 3) = Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & j.ToString))
                    End If
                Else
                    J_EigyoShushihyoMeisaiRow.Item(i + 3) = 0
                End If
            Next

            '累計
            Dim kei As Decimal = 0                  'stringから10進数へ変換
            ' The cumulative amount always starts at month 1, whatever the output start month. The
            ' opening balance KishuZandaka is added after the sign flip, so it is never negated.
            Dim KishuZandaka As Decimal = row.KishuZandaka
            Dim lastMonth As Integer

            ' An EndMonth of 13 is capped at 12, so HasseiGaku13 stays out of the running total
            ' and appears only in the closing-adjustment column. For example, with EndMonth 3,
            ' HasseiGaku1 to HasseiGaku3 of 100, 50 and 0, SeifuKbn M and KishuZandaka 30, kei
            ' becomes -150 and RuikeiGaku -120.
            If EndMonth = 13 Then
                lastMonth = 12
            Else
                lastMonth = EndMonth
            End If
            For i = 1 To lastMonth
                kei += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & i.ToString))
            Next
            If row.SeifuKbn.Equals("M") Then     'マイナスならば
                kei = kei * -1
            End If

            J_EigyoShushihyoMeisaiRow.RuikeiGaku = kei + KishuZandaka      '発生額+期首残高

            '決算修正額
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                ' The closing adjustment is HasseiGaku13 under the same SeifuKbn sign rule. It is
                ' filled only when the output range ends at 13 and is 0 otherwise.
                If row.SeifuKbn.Equals("M") Then     'マイナスならば
                    J_EigyoShushihyoMeisaiRow.KessanShuseiGaku = Framework.Library.NullReplace.NDec(row.HasseiGaku13) * -1
                Else
                    J_EigyoShushihyoMeisaiRow.KessanShuseiGaku = Framework.Library.NullReplace.NDec(row.HasseiGaku13)
                End If
            Else
                J_EigyoShushihyoMeisaiRow.KessanShuseiGaku = 0
            End If


            '修正後剰余金計算書較 出力区分(月度)が13（決算）と等しい場合は下記項目を算出する
            Dim ShuseigoJoyokin As Decimal = 0
            ' The post-adjustment amount sums all thirteen HasseiGaku columns, flips the sign for
            ' M and adds KishuZandaka. For any other OutputMonthTo this column is set to DBNull
            ' rather than 0.
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                For i = 1 To 13
                    ShuseigoJoyokin += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & i.ToString))
                Next
                If row.SeifuKbn.Equals("M") Then     'マイナスならば
                    ShuseigoJoyokin = ShuseigoJoyokin * -1
                End If

                J_EigyoShushihyoMeisaiRow.ShuseigoSonnekiKeisanSho = ShuseigoJoyokin + KishuZandaka      '発生額+期首残高
            Else
                J_EigyoShushihyoMeisaiRow.SetShuseigoSonnekiKeisanShoNull()
            End If
        Next

        '引当金・繰延資産（収入）の項目
        SelectDs = eigyoShushihyonaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka.Select("HyoKbn = 1 AND 45 <= GyoRenban AND GyoRenban <= 51", "GyoRenban")
        ' The seven source rows with GyoRenban 45 to 51 feed a separate table that has no monthly
        ' columns. Its seventh line (position 6) later has its three total columns overwritten by
        ' a computed balance.
        Dim J_HikiatekinMeisai As New Zai.Fw2.Data.CZaiHikiatekinMeisaiData
        Dim J_HikiatekinMeisaiRow As Zai.Fw2.Data.CZaiHikiatekinMeisaiData.C_ZaiHikiatekinMeisaiRow

        '列の件数分ループ
        For i = 1 To 7
            ' The lines are numbered 1 to 7, and a source row with GyoRenban n is written at
            ' position n - 45, so GyoRenban 45 maps to position 0 and 51 to position 6.
            J_HikiatekinMeisaiRow = J_HikiatekinMeisai.C_ZaiHikiatekinMeisai.NewC_ZaiHikiatekinMeisaiRow()
            J_HikiatekinMeisaiRow.GyoRenban = i
            J_HikiatekinMeisai.C_ZaiHikiatekinMeisai.AddC_ZaiHikiatekinMeisaiRow(J_HikiatekinMeisaiRow)
        Next

        '行の件数分ループ
        For Each row As Zai.Fw2.Data.CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow In SelectDs

            J_HikiatekinMeisaiRow = J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(row.GyoRenban - 45)

            '合算区分
            If row.GassanKbn = False Then
                J_HikiatekinMeisaiRow.GassanKbn = ""
            Else
                J_HikiatekinMeisaiRow.GassanKbn = "*"
            End If

            J_HikiatekinMeisaiRow.Name = row.KamokuName

            '開始月が〜終了月までループ
            Dim KishuZandaka As Decimal = row.KishuZandaka
            ' The cumulative, closing-adjustment and post-adjustment columns follow the same rules
            ' as the 44-line table. The cumulative column covers months 1 to min(EndMonth, 12);
            ' the closing adjustment uses HasseiGaku13 only when the range ends at 13; the
            ' post-adjustment column sums all thirteen months plus KishuZandaka only then; M flips
            ' the sign in each case.
            Dim kei As Decimal = 0                      'stringから10進数へ変換
            Dim lastMonth As Integer

            If EndMonth = 13 Then
                lastMonth = 12
            Else
                lastMonth = EndMonth
            End If

            For i = 1 To lastMonth
                kei += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & i.ToString))
            Next
            If row.SeifuKbn.Equals("M") Then     'マイナスならば
                kei = kei * -1
            End If

            J_HikiatekinMeisaiRow.RuikeiGaku = kei + KishuZandaka      '発生額+期首残高

            '決算修正額
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                If row.SeifuKbn.Equals("M") Then     'マイナスならば
                    J_HikiatekinMeisaiRow.KessanShuseiGaku = Framework.Library.NullReplace.NDec(row.HasseiGaku13) * -1
                Else
                    J_HikiatekinMeisaiRow.KessanShuseiGaku = Framework.Library.NullReplace.NDec(row.HasseiGaku13)
                End If
            Else
                J_HikiatekinMeisaiRow.KessanShuseiGaku = 0
            End If


            '修正後剰余金計算書較項目
            Dim ShuseigoJoyokin As Decimal = 0
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                For i = 1 To 13
                    ShuseigoJoyokin += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & i.ToString))
                Next
                If row.SeifuKbn.Equals("M") Then     'マイナスならば
                    ShuseigoJoyokin = ShuseigoJoyokin * -1
                End If

                J_HikiatekinMeisaiRow.ShuseigoSonekiKeisanSho = ShuseigoJoyokin + KishuZandaka      '発生額+期首残高
            Else
                J_HikiatekinMeisaiRow.SetShuseigoSonekiKeisanShoNull()
            End If

        Next

        '営業収支報告書明細のデータセットを作る（費用）
        SelectDs = eigyoShushihyonaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka.Select("HyoKbn = 2 AND 1<= GyoRenban AND GyoRenban <= 24", "GyoRenban")
        ' The 24-line table is built from source rows of HyoKbn 2 with GyoRenban 1 to 24, placed
        ' at position GyoRenban - 1, and carries only a period amount (HasseiGaku) and a
        ' cumulative amount (Ruikei).
        Dim J_SeizoGenkaMeisai As New Zai.Fw2.Data.CZaiSeizoGenkaMeisaiData
        Dim J_SeizoGenkaMeisaiRow As Zai.Fw2.Data.CZaiSeizoGenkaMeisaiData.C_ZaiSeizoGenkaMeisaiRow

        '列の件数分ループ
        For i = 1 To 24
            J_SeizoGenkaMeisaiRow = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai.NewC_ZaiSeizoGenkaMeisaiRow()
            J_SeizoGenkaMeisaiRow.GyoRenban = i
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai.AddC_ZaiSeizoGenkaMeisaiRow(J_SeizoGenkaMeisaiRow)
        Next
        '行の件数分ループ
        For Each row As Zai.Fw2.Data.CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow In SelectDs
            J_SeizoGenkaMeisaiRow = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(row.GyoRenban - 1)

            '合算区分
            If row.GassanKbn = False Then
                J_SeizoGenkaMeisaiRow.GassanKbn = ""
            Else
                J_SeizoGenkaMeisaiRow.GassanKbn = "*"
            End If
            J_SeizoGenkaMeisaiRow.Name = row.KamokuName

            '開始月が〜終了月までループ
            Dim Hassei As Decimal = 0                      'stringから10進数へ変換
            ' The period amount uses StartMonth and EndMonth from the OutputMonthFrom and
            ' OutputMonthTo lookups, not the StartMonth2 to EndMonth2 window. The loop runs to
            ' offset 12, so HasseiGaku13 is included when EndMonth is 13. For example, StartMonth
            ' 4 and EndMonth 6 add HasseiGaku4, 5 and 6, while a StartMonth of 0 gives a lower
            ' bound of -1 that lets month 1 in.
            For i = 0 To 12
                j = i + 1
                If StartMonth - 1 <= i AndAlso i <= EndMonth - 1 Then
                    Hassei += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & j.ToString))
                End If
            Next

            If row.SeifuKbn.Equals("M") Then     'マイナスならば
                J_SeizoGenkaMeisaiRow.HasseiGaku = Hassei * -1
            Else
                J_SeizoGenkaMeisaiRow.HasseiGaku = Hassei
            End If

            Dim KishuZandaka As Decimal = row.KishuZandaka
            Dim kei As Decimal = 0                      'stringから10進数へ変換
            ' Here the cumulative sum runs from 1 to EndMonth without the cap at 12, so an
            ' EndMonth of 13 includes HasseiGaku13.
            For i = 1 To EndMonth
                kei += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & i.ToString))
            Next
            If row.SeifuKbn.Equals("M") Then     'マイナスならば
                kei = kei * -1
            End If
            J_SeizoGenkaMeisaiRow.Ruikei = kei + KishuZandaka      '発生額+期首残高
        Next

        'MitsumoriHyoSum3(2)
        J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(2).HasseiGaku = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(0).HasseiGaku + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(1).HasseiGaku             '発生額(MitsumoriHyoSum1+1)
        ' Position 2 becomes the sum of positions 0 and 1, replacing whatever a source row with
        ' GyoRenban 3 wrote there, and its name is then cleared. This step must run before
        ' position 4, which reads position 2.
        J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(2).Ruikei = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(0).Ruikei + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(1).Ruikei                     '累計(MitsumoriHyoSum1+1)
        J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(2).SetNameNull()

        'MitsumoriHyoSum4
        SelectDs = eigyoShushihyonaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka.Select("HyoKbn = 2 AND GyoRenban = 4", "GyoRenban")
        ' Position 4 combines positions 2 and 3: position 3 is added when the source row with
        ' GyoRenban 4 has SeifuKbn P and subtracted when it has M. A nonzero Length counts as True
        ' here. If no such row exists, or its SeifuKbn is neither P nor M, position 4 keeps what
        ' the row loop wrote.
        If SelectDs.Length AndAlso SelectDs(0).Item("SeifuKbn").Equals("P") Then       'SeifuKbn = "P" のときの処理
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(4).HasseiGaku = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(2).HasseiGaku + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(3).HasseiGaku
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(4).Ruikei = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(2).Ruikei + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(3).Ruikei
        ElseIf SelectDs.Length AndAlso SelectDs(0).Item("SeifuKbn").Equals("M") Then   'SeifuKbn = "M" のときの処理
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(4).HasseiGaku = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(2).HasseiGaku - J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(3).HasseiGaku
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(4).Ruikei = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(2).Ruikei - J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(3).Ruikei
        End If

        'MitsumoriHyoSum5
        For i = 6 To 17
            ' Position 18 accumulates positions 6 to 17 with +=, so the sum lands on top of
            ' whatever the source row with GyoRenban 19 already put there.
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(18).HasseiGaku += J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(i).HasseiGaku             '発生額(SUM)
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(18).Ruikei += J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(i).Ruikei                     '累計(SUM)
        Next

        'MitsumoriHyoSum6
        J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(19).HasseiGaku = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(4).HasseiGaku + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(5).HasseiGaku + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(18).HasseiGaku      '発生額(SUM)
        ' Position 19 adds positions 4, 5 and 18, so the position 4 and position 18 steps must
        ' already be done. Position 21 then adds positions 19 and 20.
        J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(19).Ruikei = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(4).Ruikei + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(5).Ruikei + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(18).Ruikei                     '累計(SUM)

        'MitsumoriHyoSum7
        J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(21).HasseiGaku = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(19).HasseiGaku + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(20).HasseiGaku           '発生額(SUM)
        J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(21).Ruikei = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(19).Ruikei + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(20).Ruikei                   '累計(SUM)

        'MitsumoriHyoSum8
        SelectDs = eigyoShushihyonaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka.Select("HyoKbn = 2 AND GyoRenban = 23", "GyoRenban")
        ' Position 23 repeats the P/M rule used for position 4, this time using the source row
        ' with GyoRenban 23 to decide whether position 22 is added to or subtracted from position
        ' 21.
        If SelectDs.Length AndAlso SelectDs(0).Item("SeifuKbn").Equals("P") Then
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(23).HasseiGaku = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(21).HasseiGaku + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(22).HasseiGaku
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(23).Ruikei = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(21).Ruikei + J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(22).Ruikei
        ElseIf SelectDs.Length AndAlso SelectDs(0).Item("SeifuKbn").Equals("M") Then
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(23).HasseiGaku = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(21).HasseiGaku - J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(22).HasseiGaku
            J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(23).Ruikei = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(21).Ruikei - J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(22).Ruikei
        End If

        '=========== MitsumoriHyoSum1+2 ===========
        For i = 0 To 11
            ' From here on the 44-line table receives its derived lines. Position 2 becomes
            ' position 0 plus position 1 in all twelve month columns (indices 3 to 14), not only
            ' those inside the month window, and likewise in the three total columns.
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).Item(i + 3) = Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(0).Item(i + 3)) + _
                                                                              Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(1).Item(i + 3))

        Next
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).RuikeiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(0).RuikeiGaku + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(1).RuikeiGaku                 '累計額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).KessanShuseiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(0).KessanShuseiGaku + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(1).KessanShuseiGaku     '決算修正額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).ShuseigoSonnekiKeisanSho = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(0).ShuseigoSonnekiKeisanSho + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(1).ShuseigoSonnekiKeisanSho

        '営業収支報告書明細ヘッダーのデータセットを作る(前年度からの繰越金)
        Dim SelectZen() As DataRow = eigyoShushihyonaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka.Select("HyoKbn = 1 AND 1 <= GyoRenban AND GyoRenban <= 44", "GyoRenban")
        ' The twelve monthly totals start at 0, so months outside the window, and an empty
        ' selection from EigyoShushihyoZandakaZenDs, leave zeros in position 3.
        Dim J_KimatsuZandakaTotal(11) As Decimal
        Dim KimatsuZandakaTotal As Decimal = 0
        Dim KimatsuZandakaTotal14 As Decimal = 0
        Dim KimatsuZandakaTotal24 As Decimal = 0
        Dim Kikan As Integer
        ' From EigyoShushihyoZandakaZenDs only the first two selected rows are read, which are the
        ' two lowest GyoRenban of HyoKbn 1 in that data set. Position 3 of the current table
        ' receives their sums.
        If Not SelectZen Is Nothing AndAlso SelectZen.Length <> 0 Then
            '月毎ループ
            For i = 0 To 11
                j = i + 1
                If StartMonth2 - 1 <= i AndAlso i <= EndMonth2 - 1 Then
                    J_KimatsuZandakaTotal(i) = Framework.Library.NullReplace.NDec(SelectZen(0).Item("HasseiGaku" & j.ToString)) + _
                                               Framework.Library.NullReplace.NDec(SelectZen(1).Item("HasseiGaku" & j.ToString))
                End If
            Next

            '累計額
            If EndMonth = 13 Then
                Kikan = 12
            Else
                Kikan = EndMonth
            End If
            ' The cumulative column reads the balance column Zandaka{Kikan} instead of summing
            ' HasseiGaku, where Kikan is EndMonth capped at 12, so EndMonth 13 reads Zandaka12.
            ' The closing-adjustment and post-adjustment columns read HasseiGaku13 and Zandaka13
            ' and are 0 unless OutputMonthTo is 13.
            KimatsuZandakaTotal = Framework.Library.NullReplace.NDec(SelectZen(0).Item("Zandaka" & Kikan.ToString)) + _
                                  Framework.Library.NullReplace.NDec(SelectZen(1).Item("Zandaka" & Kikan.ToString))

            '決算修正額
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                KimatsuZandakaTotal14 = Framework.Library.NullReplace.NDec(SelectZen(0).Item("HasseiGaku13")) + _
                                        Framework.Library.NullReplace.NDec(SelectZen(1).Item("HasseiGaku13"))
            Else
                KimatsuZandakaTotal14 = 0
            End If

            '修正後剰余金計算書較
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                KimatsuZandakaTotal24 = Framework.Library.NullReplace.NDec(SelectZen(0).Item("Zandaka13")) + _
                                        Framework.Library.NullReplace.NDec(SelectZen(1).Item("Zandaka13"))
            Else
                KimatsuZandakaTotal24 = 0
            End If
        End If

        For i = 0 To 11
            ' Unlike most derived lines, position 3 has all twelve month columns written, with
            ' zeros outside the window.
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).Item(i + 3) = J_KimatsuZandakaTotal(i)              '発生額
        Next
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).RuikeiGaku = KimatsuZandakaTotal                    '累計額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).KessanShuseiGaku = KimatsuZandakaTotal14             'MitsumoriHyoSum1
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).ShuseigoSonnekiKeisanSho = KimatsuZandakaTotal24     '修正後剰余金計算書較

        '=========== MitsumoriHyoSum2 ===========
        '除算結果
        '月毎ループ
        For i = 0 To 11
            ' Position 4 is position 2 times 100 divided by position 3, passed to RoundDown with 2
            ' digits, and is 0 whenever the divisor is 0. For example, 1,000 over 3,000 gives
            ' 100,000 / 3,000 = 33.333..., which is what RoundDown receives.
            If Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).Item(i + 3)) <> 0 Then
                J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).Item(i + 3) = Framework.Library.Math.RoundDown((Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).Item(i + 3)) * 100) / Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).Item(i + 3)), 2)
            Else
                J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).Item(i + 3) = 0
            End If
        Next

        '累計額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).RuikeiGaku <> 0 Then
            ' The three total columns use the same percentage formula, each guarded separately
            ' against a zero divisor.
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).RuikeiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).RuikeiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).RuikeiGaku, 2)
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).RuikeiGaku = 0
        End If

        '決算修正額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).KessanShuseiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).KessanShuseiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).KessanShuseiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).KessanShuseiGaku, 2)
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).KessanShuseiGaku = 0
        End If

        '修正後剰余金計算書較の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).ShuseigoSonnekiKeisanSho <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).ShuseigoSonnekiKeisanSho = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).ShuseigoSonnekiKeisanSho * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(3).ShuseigoSonnekiKeisanSho, 2)
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(4).ShuseigoSonnekiKeisanSho = 0
        End If

        '=========== MitsumoriHyoSum5 ===========
        '月毎ループ
        For i = 0 To 11
            ' Position 7 is the sum of positions 2, 5 and 6 over all twelve month columns and the
            ' three total columns; positions 5 and 6 come straight from source rows. Position 7 is
            ' the divisor of every later percentage line, so it must be final before positions 16,
            ' 38, 40 and 43 are computed.
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(i + 3) = Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).Item(i + 3)) + _
                                                                              Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(5).Item(i + 3)) + _
                                                                              Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(6).Item(i + 3))
        Next

        '「累計額、決算修正額、修正後剰余金計算書較」の計算
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).RuikeiGaku + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(5).RuikeiGaku + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(6).RuikeiGaku                 '累計額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).KessanShuseiGaku + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(5).KessanShuseiGaku + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(6).KessanShuseiGaku     '決算修正額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(2).ShuseigoSonnekiKeisanSho + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(5).ShuseigoSonnekiKeisanSho + J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(6).ShuseigoSonnekiKeisanSho

        '選択行の一覧より合計(全件)
        SelectDs = eigyoShushihyonaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka.Select("HyoKbn = 2 AND 1<= GyoRenban AND GyoRenban <= 24", "GyoRenban")
        Dim Zandaka_Total(11) As Decimal
        Dim kei_No5 As Decimal = 0                  'stringから10進数へ変換
        Dim KessanShuseiGaku_No5 As Decimal = 0
        Dim SyuseigoJoyoKin_No5 As Decimal = 0
        Dim KishuZandaka_Total_No11 As Decimal = 0
        Dim KishuZandaka2_No11 As Decimal = 0
        Dim KessanShuseiGaku2_No11 As Decimal = 0
        Dim KishuZandaka_Total_No5 As Decimal
        For Each row As Zai.Fw2.Data.CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow In SelectDs
            '月毎ループ

            For i = 0 To 11
                j = i + 1
                If StartMonth2 - 1 <= i AndAlso i <= EndMonth2 - 1 Then
                    If row.SeifuKbn.Equals("M") Then     'マイナスならば
                        KishuZandaka_Total_No11 = Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & j.ToString)) * -1
                    Else
                        KishuZandaka_Total_No11 = Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & j.ToString))
                    End If

                    If row.GyoRenban = 4 OrElse row.GyoRenban = 23 Then
                        If row.SeifuKbn.Equals("P") Then
                            Zandaka_Total(i) += KishuZandaka_Total_No11
                        ElseIf row.SeifuKbn.Equals("M") Then
                            Zandaka_Total(i) -= KishuZandaka_Total_No11
                        End If
                    Else
                        Zandaka_Total(i) += KishuZandaka_Total_No11
                    End If
                End If
            Next

            '累計額
            KishuZandaka_Total_No5 = row.KishuZandaka           '期首残高
            Dim lastMonth As Integer
            If EndMonth = 13 Then
                lastMonth = 12
            Else
                lastMonth = EndMonth
            End If
            Dim kei2_No11 As Decimal = 0                'stringから10進数へ変換
            For i = 1 To lastMonth
                kei2_No11 += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & i.ToString))
            Next
            If row.SeifuKbn.Equals("M") Then     'マイナスならば
                kei2_No11 = kei2_No11 * -1
            End If
            KishuZandaka2_No11 = kei2_No11 + KishuZandaka_Total_No5

            If row.GyoRenban = 4 OrElse row.GyoRenban = 23 Then
                If row.SeifuKbn.Equals("P") Then
                    kei_No5 += KishuZandaka2_No11
                ElseIf row.SeifuKbn.Equals("M") Then
                    kei_No5 -= KishuZandaka2_No11
                End If
            Else
                kei_No5 += KishuZandaka2_No11
            End If

            '決算修正額
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                If row.SeifuKbn.Equals("M") Then     'マイナスならば
                    KessanShuseiGaku2_No11 = Framework.Library.NullReplace.NDec(row.HasseiGaku13) * -1
                Else
                    KessanShuseiGaku2_No11 = Framework.Library.NullReplace.NDec(row.HasseiGaku13)
                End If

                If row.GyoRenban = 4 OrElse row.GyoRenban = 23 Then
                    If row.SeifuKbn.Equals("P") Then
                        KessanShuseiGaku_No5 += KessanShuseiGaku2_No11
                    ElseIf row.SeifuKbn.Equals("M") Then
                        KessanShuseiGaku_No5 -= KessanShuseiGaku2_No11
                    End If
                Else
                    KessanShuseiGaku_No5 += KessanShuseiGaku2_No11
                End If
            End If

            '修正後剰余金計算書較
            If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
                ' When OutputMonthTo is 13, each row adds the signed sum of all thirteen months
                ' plus its KishuZandaka to the post-adjustment total under the same rule. For
                ' other values these accumulators stay 0 and are not used.
                Dim SyuseigoJoyoKin2_No11 As Decimal = 0
                For i = 1 To 13
                    SyuseigoJoyoKin2_No11 += Framework.Library.NullReplace.NDec(row.Item("HasseiGaku" & i.ToString))
                Next
                If row.SeifuKbn.Equals("M") Then     'マイナスならば
                    SyuseigoJoyoKin2_No11 = SyuseigoJoyoKin2_No11 * -1
                End If
                If row.GyoRenban = 4 OrElse row.GyoRenban = 23 Then
                    If row.SeifuKbn.Equals("P") Then
                        SyuseigoJoyoKin_No5 += (SyuseigoJoyoKin2_No11 + KishuZandaka_Total_No5)
                    ElseIf row.SeifuKbn.Equals("M") Then
                        SyuseigoJoyoKin_No5 -= (SyuseigoJoyoKin2_No11 + KishuZandaka_Total_No5)
                    End If
                Else
                    SyuseigoJoyoKin_No5 += (SyuseigoJoyoKin2_No11 + KishuZandaka_Total_No5)
                End If
            End If

        Next

        '月毎ループ
        For i = 0 To EndMonth - 1
            ' The loop runs to EndMonth - 1, which is 12 when EndMonth is 13, but the window test
            ' keeps offset 12 out because EndMonth2 is at most 12, so Zandaka_Total is never
            ' indexed past 11. Month columns outside the window are not written here.
            If StartMonth2 - 1 <= i AndAlso i <= EndMonth2 - 1 Then
                J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(11).Item(i + 3) = Zandaka_Total(i)                        '発生額
            End If
        Next

        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(11).RuikeiGaku = kei_No5                                           '累計額
        ' For any OutputMonthTo other than 13, the closing adjustment of position 11 is 0 and its
        ' post-adjustment column is DBNull.
        If eigyoShushihyonaibuInput.OutputMonthTo = 13 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(11).KessanShuseiGaku = KessanShuseiGaku_No5                    '決算修正額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(11).ShuseigoSonnekiKeisanSho = SyuseigoJoyoKin_No5            '修正後剰余金計算書較
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(11).KessanShuseiGaku = 0                                       '決算修正額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(11).SetShuseigoSonnekiKeisanShoNull()                                  '修正後剰余金計算書較
        End If

        '=========== MitsumoriHyoSum1 ===========
        Dim i_T As Integer = 8
        ' Position 12 accumulates positions 8 to 11 with +=, on top of whatever its own source row
        ' wrote. The loop body runs for i_T = 8, 9, 10 and 11, so position 11 must already be
        ' final.
        Do
            '月毎ループ
            For j = 0 To EndMonth - 1
                If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(12).Item(j + 3) = Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(12).Item(j + 3)) + _
                                                                                       Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T).Item(j + 3))

                End If
            Next

            '累計額、決算修正額、修正後剰余金計算書較の加算

            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(12).RuikeiGaku += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T).RuikeiGaku                           '累計額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(12).KessanShuseiGaku += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T).KessanShuseiGaku           '決算修正額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(12).ShuseigoSonnekiKeisanSho += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T).ShuseigoSonnekiKeisanSho   '修正後剰余金計算書較

            i_T += 1

        Loop While i_T <= 11

        '=========== MitsumoriHyoSum2 ===========
        Dim i_T2 As Integer = 12

        ' Position 14 likewise accumulates positions 12 and 13 with +=, so it depends on the
        ' finished position 12.
        Do
            '月毎ループ

            For j = 0 To EndMonth - 1
                If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).Item(j + 3) = Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).Item(j + 3)) + _
                                                                                       Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T2).Item(j + 3))

                End If
            Next

            '累計額、決算修正額、修正後剰余金計算書較の加算

            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).RuikeiGaku += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T2).RuikeiGaku                           '累計額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).KessanShuseiGaku += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T2).KessanShuseiGaku           '決算修正額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).ShuseigoSonnekiKeisanSho += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T2).ShuseigoSonnekiKeisanSho   '修正後剰余金計算書較

            i_T2 += 1

        Loop While i_T2 <= 13

        '月毎ループ
        For j = 0 To EndMonth - 1
            ' Position 15 is position 7 minus position 14, month by month inside the window and in
            ' the three total columns.
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).Item(j + 3) = Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)) - _
                                                                                       Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).Item(j + 3))     '発生額
            End If
        Next

        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).RuikeiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).RuikeiGaku                           '累計額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).KessanShuseiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).KessanShuseiGaku           '決算修正額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).ShuseigoSonnekiKeisanSho = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(14).ShuseigoSonnekiKeisanSho   '修正後剰余金計算書較

        '=========== MitsumoriHyoSum3 ===========
        '月毎ループ
        For j = 0 To EndMonth - 1
            ' Position 16 is position 15 as a percentage of position 7, with the same zero-divisor
            ' rule as position 4. Month columns outside the window are left as created.
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                '除算結果
                If Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)) <> 0 Then
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).Item(j + 3) = Framework.Library.Math.RoundDown((Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).Item(j + 3)) * 100) / _
                                                                                        Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)), 2)       '発生額
                Else
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).Item(j + 3) = 0
                End If
            End If
        Next

        '累計額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).RuikeiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).RuikeiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku, 2)          '累計額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).RuikeiGaku = 0
        End If

        '決算修正額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).KessanShuseiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).KessanShuseiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku, 2) '決算修正額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).KessanShuseiGaku = 0
        End If

        '修正後剰余金計算書較の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).ShuseigoSonnekiKeisanSho = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).ShuseigoSonnekiKeisanSho * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho, 2)  '修正後剰余金計算書較
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(16).ShuseigoSonnekiKeisanSho = 0
        End If

        '=========== MitsumoriHyoSum6 ===========
        'ヘッダーのデータセットを作る(MitsumoriHyoSum6)
        '選択行の一覧より合計(全件)
        Dim KonkaiSagakuKei_Total_No18(11) As Decimal

        '月毎ループ
        Dim i_T3 As Integer = 17
        ' Position 37 gathers the month sums of positions 17 to 36 in a separate array and writes
        ' them with =, so inside the window its own source monthly values are replaced. Its three
        ' total columns, by contrast, are added with += onto its source values.
        Do
            For j = 0 To EndMonth - 1
                If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                    KonkaiSagakuKei_Total_No18(j) += Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T3).Item(j + 3))
                End If
            Next
            '累計額、決算修正額、修正後剰余金計算書較の加算
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).RuikeiGaku += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T3).RuikeiGaku                           '累計額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).KessanShuseiGaku += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T3).KessanShuseiGaku           '決算修正額
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).ShuseigoSonnekiKeisanSho += J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(i_T3).ShuseigoSonnekiKeisanSho   '修正後剰余金計算書較

            i_T3 += 1
        Loop While i_T3 <= 36

        '月毎ループ
        For j = 0 To EndMonth - 1
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).Item(j + 3) = KonkaiSagakuKei_Total_No18(j)                        '発生額
            End If
        Next

        '/* ---- MitsumoriHyoSum25 -------------------------------------------- */
        '（今期計/期首保有有価証券計）×１００
        '月毎ループ
        For j = 0 To EndMonth - 1
            ' Position 38 is position 37 as a percentage of position 7, and 0 when position 7 is
            ' 0.
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                '　除算結果
                If Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)) <> 0 Then
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).Item(j + 3) = Framework.Library.Math.RoundDown((Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).Item(j + 3)) * 100) / Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)), 2)             '発生額
                Else
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).Item(j + 3) = 0             '発生額
                End If
            End If
        Next

        '累計額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).RuikeiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).RuikeiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku, 2)              '累計額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).RuikeiGaku = 0              '累計額
        End If

        '決算修正額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).KessanShuseiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).KessanShuseiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku, 2)  '決算修正額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).KessanShuseiGaku = 0              '決算修正額
        End If

        '修正後剰余金計算書較の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).ShuseigoSonnekiKeisanSho = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).ShuseigoSonnekiKeisanSho * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho, 2)   '修正後剰余金計算書較
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(38).ShuseigoSonnekiKeisanSho = 0              '修正後剰余金計算書較
        End If

        '=========== MitsumoriHyoSum7 ===========
        '月毎ループ
        For j = 0 To EndMonth - 1
            ' Position 39 is position 15 minus position 37, and position 40 then expresses it as a
            ' percentage of position 7.
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).Item(j + 3) = Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).Item(j + 3)) - Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).Item(j + 3))       '発生額
            End If
        Next
        'MitsumoriHyoSum7 
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).RuikeiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).RuikeiGaku - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).RuikeiGaku                      '累計額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).KessanShuseiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).KessanShuseiGaku - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).KessanShuseiGaku      '決算修正額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).ShuseigoSonnekiKeisanSho = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(15).ShuseigoSonnekiKeisanSho - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(37).ShuseigoSonnekiKeisanSho   '修正後剰余金計算書較
        '=========== MitsumoriHyoSum8 ===========
        '月毎ループ
        For j = 0 To EndMonth - 1
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                '除算結果
                If Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)) <> 0 Then
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).Item(j + 3) = Framework.Library.Math.RoundDown((Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).Item(j + 3)) * 100) / _
                                                                                        Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)), 2)       '発生額
                Else
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).Item(j + 3) = 0
                End If
            End If
        Next

        '累計額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).RuikeiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).RuikeiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku, 2)          '累計額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).RuikeiGaku = 0              '累計額
        End If

        '決算修正額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).KessanShuseiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).KessanShuseiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku, 2)  '決算修正額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).KessanShuseiGaku = 0              '決算修正額
        End If

        '修正後剰余金計算書較の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).ShuseigoSonnekiKeisanSho = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).ShuseigoSonnekiKeisanSho * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho, 2)  '修正後剰余金計算書較
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(40).ShuseigoSonnekiKeisanSho = 0              '修正後剰余金計算書較
        End If

        '=========== MitsumoriHyoSum9 ===========
        '月毎ループ
        For j = 0 To EndMonth - 1
            ' Position 42 is position 39 minus position 41, where position 41 comes only from its
            ' source row. Position 43 is position 42 as a percentage of position 7.
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).Item(j + 3) = Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).Item(j + 3)) - Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(41).Item(j + 3))       '発生額
            End If
        Next
        'MitsumoriHyoSum9 
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).RuikeiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).RuikeiGaku - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(41).RuikeiGaku                      '累計額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).KessanShuseiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).KessanShuseiGaku - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(41).KessanShuseiGaku      '決算修正額
        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).ShuseigoSonnekiKeisanSho = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(39).ShuseigoSonnekiKeisanSho - J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(41).ShuseigoSonnekiKeisanSho     '修正後剰余金計算書較

        '=========== MitsumoriHyoSum10 ===========
        '月毎ループ
        For j = 0 To EndMonth - 1
            If StartMonth2 - 1 <= j AndAlso j <= EndMonth2 - 1 Then
                '除算結果
                If Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)) <> 0 Then
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).Item(j + 3) = Framework.Library.Math.RoundDown((Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).Item(j + 3)) * 100) / _
                                                                                        Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).Item(j + 3)), 2)       '発生額
                Else
                    J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).Item(j + 3) = 0
                End If
            End If
        Next

        '累計額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).RuikeiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).RuikeiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).RuikeiGaku, 2)          '累計額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).RuikeiGaku = 0              '累計額
        End If

        '決算修正額の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).KessanShuseiGaku = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).KessanShuseiGaku * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).KessanShuseiGaku, 2)  '決算修正額
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).KessanShuseiGaku = 0              '決算修正額
        End If

        '修正後剰余金計算書較の計算
        If J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho <> 0 Then
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).ShuseigoSonnekiKeisanSho = Framework.Library.Math.RoundDown((J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).ShuseigoSonnekiKeisanSho * 100) / J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(7).ShuseigoSonnekiKeisanSho, 2)  '修正後剰余金計算書較
        Else
            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(43).ShuseigoSonnekiKeisanSho = 0              '修正後剰余金計算書較
        End If

        '=========== 引当金・繰延資産(その他) 累計額、決算修正額、修正後剰余金計算書較 ===========
        J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).RuikeiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).RuikeiGaku               '累計額
        ' Starting from position 42 of the 44-line table, position 6 of the seven-line table adds
        ' positions 0 to 2 and subtracts positions 3 to 5. For example, 1,000 at position 42, 100
        ' + 200 + 300 in positions 0 to 2 and 50 + 50 + 0 in positions 3 to 5 give 1,500.
        For i = 0 To 2
            J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).RuikeiGaku += J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(i).RuikeiGaku                  '累計額
        Next

        For i = 3 To 5
            J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).RuikeiGaku -= J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(i).RuikeiGaku                  '累計額
        Next

        ' The closing-adjustment and post-adjustment columns of position 6 follow the same
        ' pattern: start from position 42, add positions 0 to 2, subtract positions 3 to 5.
        J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).KessanShuseiGaku = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).KessanShuseiGaku   '決算修正額
        For i = 0 To 2
            J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).KessanShuseiGaku += J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(i).KessanShuseiGaku        '決算修正額
        Next

        For i = 3 To 5
            J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).KessanShuseiGaku -= J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(i).KessanShuseiGaku        '決算修正額
        Next

        J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).ShuseigoSonekiKeisanSho = J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(42).ShuseigoSonnekiKeisanSho '修正後剰余金計算書較
        For i = 0 To 2
            J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).ShuseigoSonekiKeisanSho += J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(i).ShuseigoSonekiKeisanSho  '修正後剰余金計算書較
        Next
        For i = 3 To 5
            J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).ShuseigoSonekiKeisanSho -= J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(i).ShuseigoSonekiKeisanSho  '修正後剰余金計算書較
        Next

        '単位が「千円」のときは金額などを千円にする
        If eigyoShushihyonaibuInput.KingakuTanni = 1 Then
            ' The thousand-yen conversion runs only after every subtotal and percentage, so the
            ' ratios are computed on yen values. Positions 4, 16, 38, 40 and 43 hold percentages
            ' and are skipped. Every other amount is divided by 1000 and passed to RoundDown with
            ' 0 digits; for example, 1,234,567 yen becomes the quotient 1,234.567 before
            ' RoundDown.
            For No As Integer = 0 To 43
                Select Case No
                    Case 4, 16, 38, 40, 43
                    Case Else
                        '月毎ループ
                        For i = 0 To 11
                            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).Item(i + 3) = Framework.Library.Math.RoundDown(Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).Item(i + 3)) / 1000, 0)
                        Next
                        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).RuikeiGaku = Framework.Library.Math.RoundDown(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).RuikeiGaku / 1000, 0)
                        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).KessanShuseiGaku = Framework.Library.Math.RoundDown(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).KessanShuseiGaku / 1000, 0)
                        J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).ShuseigoSonnekiKeisanSho = Framework.Library.Math.RoundDown(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(No).ShuseigoSonnekiKeisanSho / 1000, 0)
                End Select
            Next

            ' All seven lines of the second table, including the computed position 6, and all 24
            ' lines of the third table are converted the same way.
            For No As Integer = 0 To 6
                J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(No).RuikeiGaku = Framework.Library.Math.RoundDown(J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(No).RuikeiGaku / 1000, 0)
                J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(No).KessanShuseiGaku = Framework.Library.Math.RoundDown(J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(No).KessanShuseiGaku / 1000, 0)
                J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(No).ShuseigoSonekiKeisanSho = Framework.Library.Math.RoundDown(J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(No).ShuseigoSonekiKeisanSho / 1000, 0)
            Next

            For No As Integer = 0 To 23
                J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(No).HasseiGaku = Framework.Library.Math.RoundDown(J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(No).HasseiGaku / 1000, 0)
                J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(No).Ruikei = Framework.Library.Math.RoundDown(J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(No).Ruikei / 1000, 0)
            Next
        End If

        '残高のない項目を印刷しない場合
        If Not eigyoShushihyonaibuInput.OutputStyleDs.M_ZaiOutputStyle(0).ShisanhyoZandakaNashiKamokuKbn Then
            ' Blanking runs only when the output style's ShisanhyoZandakaNashiKamokuKbn is False.
            ' It comes after the thousand-yen conversion, so it tests the converted values.
            Dim ZandakaFlg As Boolean = False
            ' A line of the 44-line table counts as empty only when all twelve month columns,
            ' RuikeiGaku, KessanShuseiGaku and the post-adjustment column are 0; percentage lines
            ' are never blanked. Blanking clears Name, RuikeiGaku and the post-adjustment column,
            ' while the month columns and KessanShuseiGaku keep their zeros.
            For j = 0 To 43
                ZandakaFlg = False
                Select Case j
                    Case 4, 16, 38, 40, 43

                    Case Else
                        '月毎
                        For i = 0 To 11
                            If 0 <> Framework.Library.NullReplace.NDec(J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(j).Item(i + 3)) Then
                                ZandakaFlg = True
                                Exit For
                            End If
                        Next
                        If Not ZandakaFlg AndAlso J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(j).RuikeiGaku <> 0 Then
                            ZandakaFlg = True
                        End If
                        If Not ZandakaFlg AndAlso J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(j).KessanShuseiGaku <> 0 Then
                            ZandakaFlg = True
                        End If
                        If Not ZandakaFlg AndAlso J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(j).ShuseigoSonnekiKeisanSho <> 0 Then
                            ZandakaFlg = True
                        End If
                        If ZandakaFlg = False Then
                            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(j).SetNameNull()
                            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(j).SetRuikeiGakuNull()
                            J_EigyoShushihyoMeisai.C_ZaiEigyoShushihyoMeisai(j).SetShuseigoSonnekiKeisanShoNull()
                        End If
                End Select
            Next

            '引当金・繰延資産（その他）犯すフラグが全部falseならNameをDBNl、RuikeiGakuをDBNUll
            For j = 0 To 6
                '最後に累計額、決算修正額、修正後剰余金計算書較が同じ金額で0だったらNameとかも消す
                If 0 = J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(j).RuikeiGaku AndAlso _
                   0 = J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(j).KessanShuseiGaku AndAlso _
                   0 = J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(j).ShuseigoSonekiKeisanSho Then
                    ' In the seven-line table a line is blanked when its three total columns are
                    ' all 0, which clears its Name, RuikeiGaku and post-adjustment column.
                    J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(j).SetNameNull()
                    J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(j).SetRuikeiGakuNull()
                    J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(j).SetShuseigoSonekiKeisanShoNull()
                End If
            Next

            '●[MitsumorihyoSum3]以外のデータ
            For j = 0 To 23
                '最後に発生額と累計が同じ金額で0だったらNameとかも消す
                If 0 = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(j).HasseiGaku AndAlso _
                   0 = J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(j).Ruikei Then
                    ' In the 24-line table a line is blanked when both HasseiGaku and Ruikei are
                    ' 0, and only its Name and Ruikei are cleared.
                    J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(j).SetNameNull()
                    J_SeizoGenkaMeisai.C_ZaiSeizoGenkaMeisai(j).SetRuikeiNull()
                End If
            Next
        End If

        '営業収支報告書出力Class にて必要なデータを作ってから戻す
        Dim EigyoShushihyoNaibuResultData As New Data.ZaiGtEigyoShushihyoNaibuResultData

        '出力データがあるかどうかを返す
        If J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).RuikeiGaku = 0 AndAlso J_HikiatekinMeisai.C_ZaiHikiatekinMeisai(6).ShuseigoSonekiKeisanSho = 0 Then
            ' OutputDataFlg is False only when position 6 of the seven-line table has both
            ' RuikeiGaku and the post-adjustment column equal to 0; the other tables do not affect
            ' it.
            EigyoShushihyoNaibuResultData.OutputDataFlg = False
        Else
            EigyoShushihyoNaibuResultData.OutputDataFlg = True
        End If

        ' The result carries the header and the three built tables, the input output-style data
        ' set unchanged, and FusenshiKbn from the sticky-note check.
        EigyoShushihyoNaibuResultData.EigyoShushihyoHeaderDs = J_EigyoShushihyoHeader
        EigyoShushihyoNaibuResultData.EigyoShushihyoMeisaiDs = J_EigyoShushihyoMeisai
        EigyoShushihyoNaibuResultData.HikiateMeisaiDs = J_HikiatekinMeisai
        EigyoShushihyoNaibuResultData.SeizoGenkaMeisaiDs = J_SeizoGenkaMeisai
        EigyoShushihyoNaibuResultData.OutputStyleDs = eigyoShushihyonaibuInput.OutputStyleDs            '2010/3/1 追加

        EigyoShushihyoNaibuResultData.FusenshiKbn = FusenshiKbn

        Return EigyoShushihyoNaibuResultData

    End Function

#End Region

End Class
