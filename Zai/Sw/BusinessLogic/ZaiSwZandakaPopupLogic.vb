' Builds the current-balance popup for a client's accounts. Each configured account or sub-account
' gets its codes, a display name and a balance that starts from the figure ZaiFw2ZandakaLogic
' returns. GetZandakaInfo then adds every matching, undeleted journal row from the journal table
' it is passed. GetZandakaInfoNotCalc stops at the returned figure. ZandakaCalc later updates a
' copy of an already built popup set after one journal line is edited: it reverses the old line's
' effect and applies the new one. Both GetZandakaInfo and ZandakaCalc split a journal row into
' side and tax amounts through GetTannitsuZandaka and apply them with SetZandakaPopupRecord, so
' balances from the first build and from later edits follow the same arithmetic.
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports System.Text
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 残高検索ロジック
''' </summary>
Public Class ZaiSwZandakaPopupLogic
    Inherits BusinessLogicBase

#Region "Constant"

    ''' <summary>
    ''' Compared with the account master's ShiyoKbn in both builders; a ShiyoKbn equal to "0"
    ''' removes that account's popup row from the result.
    ''' </summary>
    Private Const KariKashiKubunKarikata As String = "0"
    Private Const KariKashiKubunKashikata As String = "1"

    ''' <summary>補助内部ID指定なし</summary>
    Const HojoNaibuIDShiteiNashi As Integer = 0

    ''' <summary>部門内部ID指定なし</summary>
    Const BumonNaibuIDShiteiNashi As Integer = 0

    ''' <summary>処理区分 0:勘定科目</summary>
    Const ShoriKbnGetKanjyoKamokuFlag As Integer = 0

    ''' <summary>処理区分 1:補助科目</summary>
    Const ShoriKbnGetHojoKamokuFlag As Integer = 1

    ''' <summary>決算指定を行うフラグ値：行う</summary>
    Const KessanShiteiKessanAri As Boolean = True

    ''' <summary>期首残高</summary>
    Const KishuZandaka As Integer = 0
    ''' <summary>決算月</summary>
    Const KessanTsuki As Integer = 13


#End Region

#Region "Function"

    ''' <summary>
    ''' 残金速報用の残高データを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetZandakaInfo(
        ByVal usercontext As UserContextData,
        ByVal hanniDateAfter As DateTime,
        ByVal zaiShiwakeDenpyoData As CZaiTannitsuInfoData,
        ByVal zaiBasicInfoData As ZaiBasicInfoData,
        ByVal cmmKomonsakiData As CmmKomonsakiInfoData,
        ByVal cmmkomonsakiEarlyShohizei As CmmKomonsakiEarlyShohizeiInfoData,
        ByVal zandakaPopupDs As ZaiZandakaPopupData,
        ByVal kanjyoKamokuDs As ZaiKanjoKamokuData,
        ByVal hojoKamokuDs As ZaiHojoKamokuData,
        ByVal kiKbn As Integer,
        ByVal toTsukisu As Integer,
        ByVal kariukeShohizeiNaibuID As Integer,
        ByVal karibaraiShohizeiNaibuID As Integer
        ) As CZaiZandakaPopupData

        ' Copies the configured rows, fills each from the account and sub-account masters, and
        ' takes a base balance for the derived month count. It then adds the effect of journal
        ' rows up to hanniDateAfter. Rows whose account is not in the master, or whose ShiyoKbn is
        ' "0", are dropped before returning. Reading index 0 of the basic-info table assumes it
        ' holds at least one row.
        Dim nowTsukiSu As Integer
        Dim basicRow As ZaiBasicInfoData.M_ZaiBasicInfoRow = zaiBasicInfoData.M_ZaiBasicInfo(0)

        ' The result set is built fresh and the input popup table is only read; rows are copied in
        ' Renban order, so display order follows Renban.
        Dim zandakapopupInfo As New CZaiZandakaPopupData
        '新しい土台データに現残高ポップアップデータを追加
        For Each zandakapopupRecord As ZaiZandakaPopupData.M_ZaiZandakaPopupRow In zandakaPopupDs.M_ZaiZandakaPopup.Select("", "Renban")
            Dim rowCZaiZandakaPopup As CZaiZandakaPopupData.C_ZaiZandakaPopupRow
            rowCZaiZandakaPopup = zandakapopupInfo.C_ZaiZandakaPopup.NewC_ZaiZandakaPopupRow()
            rowCZaiZandakaPopup.KamokuNaibuID = zandakapopupRecord.ZandakaKamokuNaibuID
            rowCZaiZandakaPopup.NHojoNaibuID = zandakapopupRecord.NZandakaHojoKamokuNaibuID
            zandakapopupInfo.C_ZaiZandakaPopup.AddC_ZaiZandakaPopupRow(rowCZaiZandakaPopup)
        Next

        'ポップアップデータが存在しない場合は抜ける
        If zandakapopupInfo.C_ZaiZandakaPopup.Count = 0 Then
            ' With no configured rows, the empty set is returned before any month,
            ' request-category or balance lookup is made.
            Return zandakapopupInfo
        End If

        '月数の取得
        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic

        ''再設計前　モデルC ZaiKessanShoriRow.KessanTsuki -1  月数マスタの1つ前が基本情報の決算月のデータがとれていた
        ''再設計後  基本情報の決算月が月数マスタの月と同じになるため、その前の月数（この月の前の月数）を取得するためBasicYear-１を取得している
        Dim intTsukisu As CZaiTsukisuData = tsukisuLogic.GetTsukiInfoDBLess(usercontext, kiKbn, basicRow.ShiwakeInputKaishiTsuki)
        ' Month count for the base balance. For kiKbn 1 it is the month before the first
        ' journal-input month. For kiKbn 0 it is KishuZandaka (0). Any other kiKbn leaves the
        ' Integer default of 0.
        Dim kiTsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow()
        If kiKbn = 1 Then

            kiTsukisuRow = CType(intTsukisu.C_ZaiTsukisu.Select(String.Format("Tsuki = {0}", basicRow.ShiwakeInputKaishiTsuki)), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' Example: if the input start month maps to Tsukisu 4, the base month becomes 3. If it
            ' maps to Tsukisu 1, the result is 0 and no second lookup is made. Index 0 expects the
            ' month table to have a row for the start month.
            nowTsukiSu = kiTsukisuRow(0).Tsukisu - 1
            If nowTsukiSu <> 0 Then
                kiTsukisuRow = CType(intTsukisu.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0}", nowTsukiSu)), CZaiTsukisuData.C_ZaiTsukisuRow())
                ' A previous month flagged not valid (YukoKbn False) falls back to 0, the same
                ' month count used for kiKbn 0.
                If kiTsukisuRow(0).YukoKbn = False Then
                    nowTsukiSu = 0
                End If
            End If

        ElseIf kiKbn = 0 Then
            nowTsukiSu = KishuZandaka
        End If

        '期首残高
        Dim aryZandakaKanjoWk As New ZaiFw2AppointZandakaData
        ' One request object serves every popup row. KiKbn, Tsukisu, department and the settlement
        ' flag stay fixed, while HojoNaibuID, ProcessKbn and KanjyoNaibuID are overwritten for
        ' each row before each call.
        aryZandakaKanjoWk.KiKbn = kiKbn
        aryZandakaKanjoWk.Tsukisu = nowTsukiSu
        aryZandakaKanjoWk.BumonNaibuID = BumonNaibuIDShiteiNashi
        aryZandakaKanjoWk.BalanceAppoint = KessanShiteiKessanAri

        ' Holds the per-row journal filter; it is cleared at the top of each iteration so filters
        ' from earlier rows do not pile up.
        Dim sbWhere As New System.Text.StringBuilder

        '会計業務ロジックにて補助科目選択を行うため
        'インスタンス生成（コンストラクタで保持するインスタンス変数も初期化）
        Dim zanLogic As New ZaiFw2ZandakaLogic
        ' 非表示処理(行削除用)
        Dim deleteRowArray As New ArrayList
        ' Tax settings are looked up by journal date inside GetTannitsuZandaka, so one instance
        ' serves all journal rows.
        Dim shohizeiInfo As New ZaiShohizeiSetting(cmmKomonsakiData, zaiBasicInfoData, cmmkomonsakiEarlyShohizei)
        ' Collects the request-category codes whose ControlKbn is "2". These widen the tax-account
        ' filter below and change the tax split in GetTannitsuZandaka. An empty list simply leaves
        ' those clauses and cases out.
        Dim seikyukbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = (New ZaiFwSeikyuKbnLogic).GetSeikyuKbn(usercontext, ZaiFwCommonLogic.GetZeiritsuValidDate(usercontext, ZaiFwConst.KiKbn.Year), True, True)
        Dim keikasochiSeikyuKbnList As List(Of String) = New List(Of String)
        For Each sData As ZaiFwSeikyuKbnData In seikyukbnList.Where(Function(x) x.ControlKbn = "2")
            keikasochiSeikyuKbnList.Add(sData.SeikyuKbn)
        Next

        '現残高ポップアップデータを1行ずつ取得
        For Each zandakapopupRow As CZaiZandakaPopupData.C_ZaiZandakaPopupRow In zandakapopupInfo.C_ZaiZandakaPopup
            '現残高ポップアップに表示する勘定科目、補助科目の取得
            sbWhere.Length = 0

            'マスタから勘定科目情報を取得します
            Dim kanjyoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kanjyoKamokuDs.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(usercontext.JimushoID,
                                                                                                                                               usercontext.Komonsaki.NaibuID,
                                                                                                                                               zandakapopupRow.KamokuNaibuID)
            '勘定科目マスタから取得できない場合、又は勘定科目マスタから取得した使用区分が「0:使用しない」の場合
            If IsNothing(kanjyoRow) OrElse kanjyoRow.ShiyoKbn = KariKashiKubunKarikata Then
                '勘定科目マスタから取得できない場合、使用区分が「0:使用しない」場合は当行は削除する
                deleteRowArray.Add(zandakapopupRow)
                ' Rows to drop are only recorded here. Removing them inside this For Each would
                ' change the table being enumerated.
                Continue For
            End If

            '勘定科目情報をデータにセット
            zandakapopupRow.KamokuCode = kanjyoRow.KamokuCode
            ' SetZandakaPopupRecord compares this value with "0" and "1" to decide whether a debit
            ' or a credit raises this row's balance.
            zandakapopupRow.KariKashiKbn = kanjyoRow.KariKashiKbn
            zandakapopupRow.HojoShiyoKbn = kanjyoRow.HojoShiyoKbn

            '勘定科目マスタから抽出した使用する補助科目区分が「1:使用する」の場合
            If kanjyoRow.HojoShiyoKbn = True AndAlso Not zandakapopupRow.IsHojoNaibuIDNull Then
                ' A found sub-account sets ProcessKbn 1, so the base balance is taken at
                ' sub-account level. An unknown sub-account turns the row into an account-level
                ' row by clearing HojoNaibuID, which also makes the journal filter below use the
                ' account-only form.
                Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = hojoKamokuDs.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(usercontext.JimushoID,
                                                                                                                                                   usercontext.Komonsaki.NaibuID,
                                                                                                                                                   zandakapopupRow.KamokuNaibuID,
                                                                                                                                                   zandakapopupRow.HojoNaibuID)
                If IsNothing(hojoRow) = True Then
                    '勘定科目内部IDと補助科目内部IDで補助科目マスタデータが取得できない場合

                    '補助科目コードを空として設定              
                    zandakapopupRow.HojoCode = String.Empty
                    '補助科目内部IDをNULLとして設定              
                    zandakapopupRow.SetHojoNaibuIDNull()
                    '勘定科目名を設定
                    zandakapopupRow.KamokuName = kanjyoRow.HyojiName

                    '期首残高を取得するロジック引数の設定
                    '補助科目内部IDをNULLとして設定
                    aryZandakaKanjoWk.HojoNaibuID = HojoNaibuIDShiteiNashi
                    '処理区分を勘定科目データを取得するようセット
                    aryZandakaKanjoWk.ProcessKbn = ShoriKbnGetKanjyoKamokuFlag

                Else
                    '勘定科目内部IDと補助科目内部IDで補助科目マスタが取得できる場合

                    '補助科目コードをデータにセット              
                    zandakapopupRow.HojoCode = hojoRow.HojoCode
                    '勘定科目名ではなく、補助科目名を設定
                    zandakapopupRow.KamokuName = hojoRow.HyojiName

                    '期首残高を取得するロジック引数の設定
                    '補助科目内部IDをデータにセット
                    aryZandakaKanjoWk.HojoNaibuID = zandakapopupRow.HojoNaibuID
                    '処理区分を補助科目データを読み込むようセット
                    aryZandakaKanjoWk.ProcessKbn = ShoriKbnGetHojoKamokuFlag

                End If
            Else
                '勘定科目マスタ.使用する補助科目が「0:使用しない」の場合

                ''補助科目コードを空として設定              
                zandakapopupRow.HojoCode = String.Empty
                '補助科目内部IDをNULLとして設定              
                zandakapopupRow.SetHojoNaibuIDNull()
                '勘定科目名を設定
                zandakapopupRow.KamokuName = kanjyoRow.HyojiName

                '期首残高を取得するロジック引数の設定
                '補助科目内部IDをNULLとして設定
                aryZandakaKanjoWk.HojoNaibuID = HojoNaibuIDShiteiNashi
                '処理区分を勘定科目データを取得するようセット
                aryZandakaKanjoWk.ProcessKbn = ShoriKbnGetKanjyoKamokuFlag

            End If

            '期首残高の取得
            aryZandakaKanjoWk.KanjyoNaibuID = zandakapopupRow.KamokuNaibuID
            ' Base balance for this row's account, or its sub-account when ProcessKbn is 1.
            ' Journal amounts found below are added on top of it.
            Dim aryKishuZandakaKanjoTmp As ZaiFw2AppointZandakaResultData = zanLogic.GetZandakaInfo(usercontext, aryZandakaKanjoWk)

            'ポップアップデータに表示残高データをセット
            zandakapopupRow.DispZandaka = aryKishuZandakaKanjoTmp.AppointmentZandaka

            ' For the two consumption-tax accounts the filter also takes rows that only carry tax:
            ' input kbn 2, tax slip omitted, or a transitional request category.
            ' SetZandakaPopupRecord applies such rows' tax amounts to these accounts even when
            ' neither side names them.
            If ((zandakapopupRow.KamokuNaibuID = kariukeShohizeiNaibuID OrElse
                 zandakapopupRow.KamokuNaibuID = karibaraiShohizeiNaibuID) AndAlso zandakapopupRow.HojoNaibuID = 0) Then
                ' Example with two collected codes p and q: the extra clause reads "or
                ' KariSeikyuKbn IN('p','q') or KashiSeikyuKbn IN('p','q')". With no codes the
                ' clause is an empty string.
                sbWhere.AppendFormat("(KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0} OR KariInputKbn = 2 OR KashiInputKbn = 2 or IsZeigakuDenpyoOmit=1 {1}) AND DeleteKbn = False", zandakapopupRow.KamokuNaibuID, If(keikasochiSeikyuKbnList.Count = 0, String.Empty, String.Format("or KariSeikyuKbn IN({0}) or KashiSeikyuKbn IN({0})", String.Join(",", keikasochiSeikyuKbnList.ConvertAll(Function(x) String.Format("'{0}'", x)).ToArray()))))
            ElseIf zandakapopupRow.IsHojoNaibuIDNull Then
                ' Account-level row: any undeleted journal line touching the account on either
                ' side counts.
                sbWhere.AppendFormat("(KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0}) AND DeleteKbn = False", zandakapopupRow.KamokuNaibuID)
            Else
                ' Sub-account row: a side counts only when both its account and its sub-account
                ' match, so other sub-accounts of the same account are excluded.
                sbWhere.AppendFormat("((KariKamokuNaibuID = {0} and KariHojoNaibuID = {1}) OR (KashiKamokuNaibuID = {0} and KashiHojoNaibuID = {1})) AND DeleteKbn = False", zandakapopupRow.KamokuNaibuID, zandakapopupRow.HojoNaibuID)
            End If

            ' kiKbn 1 takes all dates up to hanniDateAfter. Unless toTsukisu is the settlement
            ' month 13, it also keeps only KessanKbn '0' or '1'. kiKbn 0 takes dates after the
            ' client's ToJigyoNendo up to and including hanniDateAfter.
            If kiKbn = 1 Then
                sbWhere.AppendFormat(" AND DenpyoDate <= '{0}'", hanniDateAfter.ToString("yyyy/MM/dd"))
                If toTsukisu <> KessanTsuki Then
                    sbWhere.Append(" AND (KessanKbn = '0' OR KessanKbn = '1')")
                End If
            ElseIf kiKbn = 0 Then
                sbWhere.AppendFormat(" AND '{0}' < DenpyoDate AND DenpyoDate <= '{1}' ", usercontext.Komonsaki.ToJigyoNendo.ToString("yyyy/MM/dd"), hanniDateAfter.ToString("yyyy/MM/dd"))
            End If

            ' Each matching journal row is split into side and tax amounts and added (isAdd True)
            ' to this popup row only. ZandakaCalc later reverses the same split with isAdd False
            ' when the row is edited.
            For Each dRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In zaiShiwakeDenpyoData.C_ZaiTannitsuInfo.Select(sbWhere.ToString())
                Dim calcResult As ZandakaPopupCalcResult
                calcResult = GetTannitsuZandaka(dRow, shohizeiInfo, keikasochiSeikyuKbnList)

                SetZandakaPopupRecord(True, calcResult, zandakapopupRow, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)
            Next
        Next


        ' Deferred removal of the rows marked above, done after enumeration has finished.
        For Each rowDel As CZaiZandakaPopupData.C_ZaiZandakaPopupRow In deleteRowArray
            zandakapopupInfo.C_ZaiZandakaPopup.RemoveC_ZaiZandakaPopupRow(rowDel)
        Next
        ' Marks the remaining rows Unchanged, so later edits made by ZandakaCalc on a copy start
        ' from a settled row state.
        zandakapopupInfo.C_ZaiZandakaPopup.AcceptChanges()

        Return zandakapopupInfo

    End Function

    ''' <summary>
    ''' 残金速報用の残高データを取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>即時取得</remarks>
    Public Function GetZandakaInfoNotCalc(
        ByVal usercontext As UserContextData,
        ByVal toTsukisu As Integer,
        ByVal kiKbn As Integer,
        ByVal basicInfoDs As ZaiBasicInfoData,
        ByVal zandakaPopupDs As ZaiZandakaPopupData,
        ByVal kanjyoKamokuDs As ZaiKanjoKamokuData,
        ByVal hojoKmaokuDs As ZaiHojoKamokuData
        ) As CZaiZandakaPopupData

        ' Builds rows and reads the masters the same way as GetZandakaInfo. The displayed balance,
        ' however, is only the figure ZaiFw2ZandakaLogic returns for toTsukisu; no journal rows
        ' are added.
        Dim basicRow As ZaiBasicInfoData.M_ZaiBasicInfoRow = basicInfoDs.M_ZaiBasicInfo(0)
        Dim zandakapopupInfo As New CZaiZandakaPopupData

        For Each zandakapopupRecord As ZaiZandakaPopupData.M_ZaiZandakaPopupRow In zandakaPopupDs.M_ZaiZandakaPopup.Select("", "Renban")

            Dim rowCZaiZandakaPopup As CZaiZandakaPopupData.C_ZaiZandakaPopupRow
            rowCZaiZandakaPopup = zandakapopupInfo.C_ZaiZandakaPopup.NewC_ZaiZandakaPopupRow()
            rowCZaiZandakaPopup.KamokuNaibuID = zandakapopupRecord.ZandakaKamokuNaibuID
            rowCZaiZandakaPopup.NHojoNaibuID = zandakapopupRecord.NZandakaHojoKamokuNaibuID
            zandakapopupInfo.C_ZaiZandakaPopup.AddC_ZaiZandakaPopupRow(rowCZaiZandakaPopup)
        Next

        'ポップアップデータが存在しない場合は抜ける
        If zandakapopupInfo.C_ZaiZandakaPopup.Rows.Count = 0 Then
            Return zandakapopupInfo
        End If

        '期首残高
        Dim aryZandakaKanjoWk As New ZaiFw2AppointZandakaData
        aryZandakaKanjoWk.KiKbn = kiKbn
        ' Uses the caller's toTsukisu as given, instead of deriving the previous valid month as
        ' GetZandakaInfo does.
        aryZandakaKanjoWk.Tsukisu = toTsukisu
        aryZandakaKanjoWk.BumonNaibuID = BumonNaibuIDShiteiNashi
        aryZandakaKanjoWk.BalanceAppoint = KessanShiteiKessanAri


        '会計業務ロジックにて補助科目選択を行うため
        'インスタンス生成（コンストラクタで保持するインスタンス変数も初期化）
        Dim zanLogic As New ZaiFw2ZandakaLogic
        ' 非表示処理(行削除用)
        Dim deleteRowArray As New ArrayList

        '現残高ポップアップデータを1行ずつ取得
        For Each zandakapopupRow As CZaiZandakaPopupData.C_ZaiZandakaPopupRow In zandakapopupInfo.C_ZaiZandakaPopup
            '現残高ポップアップに表示する勘定科目、補助科目の取得

            'マスタから勘定科目情報を取得します
            Dim kanjyoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kanjyoKamokuDs.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(usercontext.JimushoID,
                                                                                                                                               usercontext.Komonsaki.NaibuID,
                                                                                                                                               zandakapopupRow.KamokuNaibuID)
            '勘定科目マスタから取得できない場合、又は勘定科目マスタから取得した使用区分が「0:使用しない」の場合
            If IsNothing(kanjyoRow) OrElse kanjyoRow.ShiyoKbn = KariKashiKubunKarikata Then
                '勘定科目マスタから取得できない場合、使用区分が「0:使用しない」場合は当行は削除する
                deleteRowArray.Add(zandakapopupRow)
                ' Same deferred deletion as in GetZandakaInfo: the row is removed after the loop.
                Continue For
            End If
            '勘定科目情報をデータにセット
            zandakapopupRow.KamokuCode = kanjyoRow.KamokuCode
            zandakapopupRow.KariKashiKbn = kanjyoRow.KariKashiKbn
            zandakapopupRow.HojoShiyoKbn = kanjyoRow.HojoShiyoKbn

            '勘定科目マスタから抽出した使用する補助科目区分が「1:使用する」の場合
            If kanjyoRow.HojoShiyoKbn = True AndAlso Not zandakapopupRow.IsHojoNaibuIDNull Then
                ' An unknown sub-account turns the row into an account-level row and balance, as
                ' in GetZandakaInfo.
                Dim hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = hojoKmaokuDs.M_ZaiHojoKamoku.FindByJimushoIDNaibuIDKamokuNaibuIDHojoNaibuID(usercontext.JimushoID,
                                                                                                                                                  usercontext.Komonsaki.NaibuID,
                                                                                                                                                  zandakapopupRow.KamokuNaibuID,
                                                                                                                                                  zandakapopupRow.HojoNaibuID)
                If IsNothing(hojoRow) = True Then
                    '勘定科目内部IDと補助科目内部IDで補助科目マスタデータが取得できない場合

                    '補助科目コードを空として設定              
                    zandakapopupRow.HojoCode = String.Empty
                    '補助科目内部IDをNULLとして設定              
                    zandakapopupRow.SetHojoNaibuIDNull()
                    '勘定科目名を設定
                    zandakapopupRow.KamokuName = kanjyoRow.HyojiName

                    '期首残高を取得するロジック引数の設定
                    '補助科目内部IDをNULLとして設定
                    aryZandakaKanjoWk.HojoNaibuID = HojoNaibuIDShiteiNashi
                    '処理区分を勘定科目データを取得するようセット
                    aryZandakaKanjoWk.ProcessKbn = ShoriKbnGetKanjyoKamokuFlag

                Else
                    '勘定科目内部IDと補助科目内部IDで補助科目マスタが取得できる場合

                    '補助科目コードをデータにセット              
                    zandakapopupRow.HojoCode = hojoRow.HojoCode
                    '勘定科目名ではなく、補助科目名を設定
                    zandakapopupRow.KamokuName = hojoRow.HyojiName

                    '期首残高を取得するロジック引数の設定
                    '補助科目内部IDをデータにセット
                    aryZandakaKanjoWk.HojoNaibuID = zandakapopupRow.HojoNaibuID
                    '処理区分を補助科目データを読み込むようセット
                    aryZandakaKanjoWk.ProcessKbn = ShoriKbnGetHojoKamokuFlag

                End If
            Else
                '勘定科目マスタ.使用する補助科目が「0:使用しない」の場合

                ''補助科目コードを空として設定              
                zandakapopupRow.HojoCode = String.Empty
                '補助科目内部IDをNULLとして設定              
                zandakapopupRow.SetHojoNaibuIDNull()
                '勘定科目名を設定
                zandakapopupRow.KamokuName = kanjyoRow.HyojiName

                '期首残高を取得するロジック引数の設定
                '補助科目内部IDをNULLとして設定
                aryZandakaKanjoWk.HojoNaibuID = HojoNaibuIDShiteiNashi
                '処理区分を勘定科目データを取得するようセット
                aryZandakaKanjoWk.ProcessKbn = ShoriKbnGetKanjyoKamokuFlag

            End If

            '期首残高の取得
            aryZandakaKanjoWk.KanjyoNaibuID = zandakapopupRow.KamokuNaibuID
            ' This figure is the row's final displayed balance; no journal pass follows.
            Dim aryKishuZandakaKanjoTmp As ZaiFw2AppointZandakaResultData = zanLogic.GetZandakaInfo(usercontext, aryZandakaKanjoWk)

            'ポップアップデータに表示残高データをセット
            zandakapopupRow.DispZandaka = aryKishuZandakaKanjoTmp.AppointmentZandaka
        Next

        For Each rowDel As CZaiZandakaPopupData.C_ZaiZandakaPopupRow In deleteRowArray
            zandakapopupInfo.C_ZaiZandakaPopup.RemoveC_ZaiZandakaPopupRow(rowDel)
        Next
        ' Settles row states after the deferred removals.
        zandakapopupInfo.C_ZaiZandakaPopup.AcceptChanges()

        Return zandakapopupInfo
    End Function

    ''' <summary>
    ''' 単一仕訳金額に紐づく現残高ポップアップの再計算を行います
    ''' </summary>
    ''' <param name="usercontext"></param>
    ''' <param name="zandakaDs"></param>
    ''' <param name="zandakaCalcData"></param>
    ''' <param name="kanjoKamokuDs"></param>
    ''' <param name="komonsakiEarlyShohizeiData"></param>
    ''' <returns></returns>
    Public Function ZandakaCalc(ByVal usercontext As UserContextData,
                                ByVal zandakaDs As CZaiZandakaPopupData,
                                ByVal zandakaCalcData As ZaiSwZandakaCalcData,
                                ByVal kanjoKamokuDs As ZaiKanjoKamokuData,
                                ByVal komonsakiEarlyShohizeiData As CmmKomonsakiEarlyShohizeiInfoData,
                                ByVal kariukeShohizeiNaibuID As Integer,
                                ByVal karibaraiShohizeiNaibuID As Integer) As CZaiZandakaPopupData

        ' Returns Nothing when there is no popup set. The after row is read without a null check,
        ' so the calc data must carry one. The before row may be Nothing, as for a newly added
        ' journal line.
        If zandakaDs Is Nothing Then
            Return Nothing
        End If

        ' Works on a copy so the caller's set is left unchanged. The copy is returned even when
        ' nothing is recalculated.
        Dim resultDataset As CZaiZandakaPopupData = zandakaDs.Copy

        Dim afterTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim beforeTannitsuInfoRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        beforeTannitsuInfoRow = zandakaCalcData.TannitsuBeforeDataRow
        afterTannitsuInfoRow = zandakaCalcData.TannitsuAfterDataRow

        'CZaiZandakaPopup.KamokuNaibuIDが、
        '単一仕訳金額の変更前後の内部ID（借り方貸し方合わせて最大4つ）に合致する行数を取得する
        Dim sb As New StringBuilder

        If Not beforeTannitsuInfoRow Is Nothing Then
            ' The trailing "OR " is completed by the after-row clause appended next, so these two
            ' appends must stay in this order.
            sb.AppendFormat("KamokuNaibuID = {0} OR KamokuNaibuID = {1} OR ", beforeTannitsuInfoRow.KariKamokuNaibuID, beforeTannitsuInfoRow.KashiKamokuNaibuID)
        End If

        sb.AppendFormat("KamokuNaibuID = {0} OR KamokuNaibuID = {1} OR KamokuNaibuID = {2} OR KamokuNaibuID = {3}", afterTannitsuInfoRow.KariKamokuNaibuID, afterTannitsuInfoRow.KashiKamokuNaibuID, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)
        ' Counts popup rows on any account the edit can touch: the old and new debit and credit
        ' accounts and both tax accounts. Zero means no displayed balance can change, and the copy
        ' is returned unchanged.
        Dim koshinMotoCount As Integer = NullReplace.NInt(resultDataset.C_ZaiZandakaPopup.Compute("Count(KamokuNaibuID)", sb.ToString))

        ' Tax settings come from the calc data, so the split matches the client's settings for the
        ' journal date.
        Dim zeigakuShiwakeBunriData As ZaiShohizeiSetting = New ZaiShohizeiSetting(zandakaCalcData.ZeigakuShiwakeBunriData.CmmKomonsakiDs, zandakaCalcData.ZeigakuShiwakeBunriData.ZaiBasicInfoDs, komonsakiEarlyShohizeiData)

        ' Same transitional request-category collection as GetZandakaInfo, so the reversal here
        ' subtracts exactly what the build added.
        Dim seikyukbnList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = (New ZaiFwSeikyuKbnLogic).GetSeikyuKbn(usercontext, ZaiFwCommonLogic.GetZeiritsuValidDate(usercontext, ZaiFwConst.KiKbn.Year), True, True)
        Dim keikasochiSeikyuKbnList As List(Of String) = New List(Of String)
        For Each sData As ZaiFwSeikyuKbnData In seikyukbnList.Where(Function(x) x.ControlKbn = "2")
            keikasochiSeikyuKbnList.Add(sData.SeikyuKbn)
        Next

        If koshinMotoCount > 0 Then
            If Not beforeTannitsuInfoRow Is Nothing Then
                If Not beforeTannitsuInfoRow.DeleteKbn Then
                    ' Undo the old line's effect by subtracting its amounts (isAdd False). Skipped
                    ' when the old line was already flagged deleted, because such lines are
                    ' excluded by the DeleteKbn filter during the build and by the after-row check
                    ' here.
                    Dim calcResult As ZandakaPopupCalcResult = GetTannitsuZandaka(beforeTannitsuInfoRow, zeigakuShiwakeBunriData, keikasochiSeikyuKbnList)
                    Call ProcZandakaCalc(False, calcResult, resultDataset, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)
                End If
            End If

            ' Apply the new line's effect; a deleted new line leaves only the subtraction.
            ' Example: on a debit-normal account, an old debit of 100 and a new debit of 150 end
            ' with the balance 50 higher.
            If Not afterTannitsuInfoRow.DeleteKbn Then
                Dim calcResult As ZandakaPopupCalcResult
                calcResult = GetTannitsuZandaka(afterTannitsuInfoRow, zeigakuShiwakeBunriData, keikasochiSeikyuKbnList)
                Call ProcZandakaCalc(True, calcResult, resultDataset, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)
            End If
        End If


        Return resultDataset
    End Function

    ''' <summary>現残高ポップアップデータエンティティのセットを行います。</summary>
    ''' <param name="isAdd">値加算時はTrue、減算時はFalse</param>
    ''' <param name="calcData">単一仕訳金額から算出する科目情報</param>
    ''' <param name="zandakaRow">現残高ポップアップデータエンティティ</param>
    ''' <param name="kariukeShohizeiNaibuID">消費税勘定の預り内部ID</param>
    ''' <param name="karibaraiShohizeiNaibuID">消費税勘定の支払内部ID</param>
    Private Sub SetZandakaPopupRecord(ByVal isAdd As Boolean,
                                      ByVal calcData As ZandakaPopupCalcResult,
                                      ByRef zandakaRow As CZaiZandakaPopupData.C_ZaiZandakaPopupRow,
                                      ByVal kariukeShohizeiNaibuID As Integer,
                                      ByVal karibaraiShohizeiNaibuID As Integer)

        '値加算時は1、減算時は-1を設定
        Dim Addition As Decimal = If(isAdd, 1, -1)
        ' Addition lets the same arithmetic serve as both add and undo: with isAdd False, every
        ' change below has its sign flipped. An account-level row (HojoNaibuID null) takes every
        ' amount for its account. A sub-account row takes only amounts with a matching
        ' sub-account.
        Dim existsHojo As Boolean = Not zandakaRow.IsHojoNaibuIDNull

        ' Debit side: on a row with KariKashiKbn "0", a debit raises the balance; on any other row
        ' it lowers it. Example: KariHasseigaku 1,000 with isAdd False on a "0" row lowers
        ' DispZandaka by 1,000.
        If zandakaRow.KamokuNaibuID = calcData.KariKamokuNaibuID Then
            If Not existsHojo OrElse (existsHojo AndAlso zandakaRow.HojoNaibuID = calcData.KariHojoNaibuID) Then
                If "0".Equals(zandakaRow.KariKashiKbn) Then
                    zandakaRow.DispZandaka += (calcData.KariHasseigaku * Addition)
                Else
                    zandakaRow.DispZandaka -= (calcData.KariHasseigaku * Addition)
                End If
            End If
        End If

        ' The credit side mirrors this, with "1" as the raising case. When one account sits on
        ' both sides, both blocks run; for example, a debit of 100 and a credit of 100 on a "0"
        ' row net to no change.
        If zandakaRow.KamokuNaibuID = calcData.KashiKamokuNaibuID Then
            If Not existsHojo OrElse (existsHojo AndAlso zandakaRow.HojoNaibuID = calcData.KashiHojoNaibuID) Then
                If "1".Equals(zandakaRow.KariKashiKbn) Then
                    zandakaRow.DispZandaka += (calcData.KashiHasseigaku * Addition)
                Else
                    zandakaRow.DispZandaka -= (calcData.KashiHasseigaku * Addition)
                End If
            End If
        End If

        ' Received-tax account: the balance moves by the net of debit-side and credit-side
        ' received tax, signed by the row's normal side. The sub-account is compared with the
        ' debit-side one. Example: debit-side 0 and credit-side 80 on a "1" row adds 80.
        If zandakaRow.KamokuNaibuID = kariukeShohizeiNaibuID Then
            If Not existsHojo OrElse (existsHojo AndAlso zandakaRow.HojoNaibuID = calcData.KariHojoNaibuID) Then
                If "0".Equals(zandakaRow.KariKashiKbn) Then
                    zandakaRow.DispZandaka += ((calcData.KariKariukeShohizei - calcData.KashiKariukeShohizei) * Addition)
                Else
                    zandakaRow.DispZandaka += ((calcData.KashiKariukeShohizei - calcData.KariKariukeShohizei) * Addition)
                End If
            End If
        End If

        ' The paid-tax account follows the same rule, using the paid-tax amounts.
        If zandakaRow.KamokuNaibuID = karibaraiShohizeiNaibuID Then
            If Not existsHojo OrElse (existsHojo AndAlso zandakaRow.HojoNaibuID = calcData.KariHojoNaibuID) Then
                If "0".Equals(zandakaRow.KariKashiKbn) Then
                    zandakaRow.DispZandaka += ((calcData.KariKaribaraiShohizei - calcData.KashiKaribaraiShohizei) * Addition)
                Else
                    zandakaRow.DispZandaka += ((calcData.KashiKaribaraiShohizei - calcData.KariKaribaraiShohizei) * Addition)
                End If
            End If
        End If

    End Sub

    ''' <summary>現残高ポップアップに表示する残高の加減算を行います。</summary>
    ''' <param name="isAdd">値加算時はTrue、減算時はFalse</param>
    ''' <param name="calcData">単一仕訳金額から算出する科目情報</param>
    ''' <param name="zandakaPopupDs">現残高ポップアップデータセット</param>
    ''' <param name="kariukeShohizeiNaibuID">消費税勘定の預り内部ID</param>
    ''' <param name="karibaraiShohizeiNaibuID">消費税勘定の支払内部ID</param>
    Private Sub ProcZandakaCalc(ByVal isAdd As Boolean,
                                ByVal calcData As ZandakaPopupCalcResult,
                                ByRef zandakaPopupDs As CZaiZandakaPopupData,
                                ByVal kariukeShohizeiNaibuID As Integer,
                                ByVal karibaraiShohizeiNaibuID As Integer)

        ' Distinct stops an ID that appears twice, such as one account on both sides or a side
        ' account equal to a tax account, from sending the same rows through SetZandakaPopupRecord
        ' twice. That would double the change, since that method already checks all four IDs for
        ' each row.
        For Each naibuID As Integer In New Integer() {calcData.KariKamokuNaibuID,
                                                      calcData.KashiKamokuNaibuID,
                                                      kariukeShohizeiNaibuID,
                                                      karibaraiShohizeiNaibuID}.Distinct

            ' Every popup row on the account is visited, sub-account rows included;
            ' SetZandakaPopupRecord filters by sub-account itself.
            For Each zandakaRow As CZaiZandakaPopupData.C_ZaiZandakaPopupRow In zandakaPopupDs.C_ZaiZandakaPopup.Where(Function(x) x.KamokuNaibuID = naibuID)

                Call SetZandakaPopupRecord(isAdd, calcData, zandakaRow, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID)

            Next

        Next

    End Sub

    ''' <summary>
    ''' Turns one journal row into the amounts SetZandakaPopupRecord applies: per-side account and
    ''' sub-account IDs, the side amount that moves each account, and per-side received and paid tax
    ''' that move the tax accounts. Fields not set here stay 0.
    ''' </summary>
    Private Function GetTannitsuZandaka(ByVal row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, shohizeiInfo As ZaiShohizeiSetting, ByVal keikasochiSeikyuKbn As List(Of String)) As ZandakaPopupCalcResult
        Dim result As New ZandakaPopupCalcResult

        result.KariKamokuNaibuID = row.KariKamokuNaibuID
        result.KariHojoNaibuID = row.KariHojoNaibuID
        result.KashiKamokuNaibuID = row.KashiKamokuNaibuID
        result.KashiHojoNaibuID = row.KashiHojoNaibuID

        ' The tax treatment used below is the one in force on the journal's DenpyoDate.
        Dim sItem As ZaiShohizeiSetting.ShohizeiInfo = shohizeiInfo.GetShohizeiSetting(row.DenpyoDate)

        ' The row counts as transitional when either side's request category is in the ControlKbn
        ' "2" list.
        Dim keikasochi As Boolean = False
        If keikasochiSeikyuKbn.Contains(row.KariSeikyuKbn) OrElse keikasochiSeikyuKbn.Contains(row.KashiSeikyuKbn) Then
            keikasochi = True
        End If

        ' Tax-exempt setting: both sides take the full Kingaku, and all tax fields stay 0, so the
        ' tax accounts do not move.
        If sItem.IsMenzei Then
            result.KariHasseigaku = row.Kingaku
            result.KashiHasseigaku = row.Kingaku
        Else
            ' DirectDebitKbn "1": each side amount gets any tax that GetKobetsuAddZeigaku folds
            ' in. A side's own tax is reported separately when that side is input "2", or when
            ' either side is "1" and the row omits the tax slip or is transitional.
            If sItem.DirectDebitKbn = "1" Then

                Dim zeigakuNyuryokuNashi As Boolean = False

                If row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1" Then
                    zeigakuNyuryokuNashi = True
                End If

                result.KariHasseigaku = row.KariHasseigaku + GetKobetsuAddZeigaku(row, True, keikasochiSeikyuKbn)
                If row.KariInputKbn = "2" OrElse (zeigakuNyuryokuNashi AndAlso (row.IsZeigakuDenpyoOmit OrElse keikasochi)) Then
                    ' The result is new, so += here gives the same value as assignment.
                    result.KariKariukeShohizei += row.KariKariUkeShohizei
                    result.KariKaribaraiShohizei += row.KariKariBaraiShohizei
                End If
                result.KashiHasseigaku = row.KashiHasseigaku + GetKobetsuAddZeigaku(row, False, keikasochiSeikyuKbn)
                If row.KashiInputKbn = "2" OrElse (zeigakuNyuryokuNashi AndAlso (row.IsZeigakuDenpyoOmit OrElse keikasochi)) Then
                    result.KashiKariukeShohizei = row.KashiKariUkeShohizei
                    result.KashiKaribaraiShohizei = row.KashiKariBaraiShohizei
                End If

            Else
                ' Other tax settings: each side amount gets GetNenIkkatsuAddZeigaku's addition. A
                ' side's own tax reaches the tax accounts only when that side is input "1" and the
                ' row omits the tax slip or is transitional.
                result.KariHasseigaku = row.KariHasseigaku + GetNenIkkatsuAddZeigaku(row, True, keikasochiSeikyuKbn)
                If row.KariInputKbn = "1" Then
                    If row.IsZeigakuDenpyoOmit OrElse keikasochi Then
                        result.KariKariukeShohizei = row.KariKariUkeShohizei
                        result.KariKaribaraiShohizei = row.KariKariBaraiShohizei
                    End If
                End If

                result.KashiHasseigaku = row.KashiHasseigaku + GetNenIkkatsuAddZeigaku(row, False, keikasochiSeikyuKbn)
                If row.KashiInputKbn = "1" Then
                    If row.IsZeigakuDenpyoOmit OrElse keikasochi Then
                        result.KashiKariukeShohizei = row.KashiKariUkeShohizei
                        result.KashiKaribaraiShohizei = row.KashiKariBaraiShohizei
                    End If
                End If
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' Returns tax to fold into one side's amount. Nonzero only when some side is input "1" and the
    ''' row omits the tax slip or is transitional. In that case a side that is neither "1" nor
    ''' transitional takes the opposite side's received plus paid tax. Example: credit side "1",
    ''' slip omitted, paid tax 80 and received tax 0 on the credit side: the debit side gets 80, the
    ''' credit side 0.
    ''' </summary>
    Private Function GetKobetsuAddZeigaku(ByVal row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow,
                                          ByVal isKarikata As Boolean,
                                          ByVal keikasochiSeikyuKbn As List(Of String)) As Decimal
        If row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1" Then
            If row.IsZeigakuDenpyoOmit OrElse keikasochiSeikyuKbn.Contains(row.KariSeikyuKbn) OrElse keikasochiSeikyuKbn.Contains(row.KashiSeikyuKbn) Then
                If isKarikata Then
                    If row.KariInputKbn = "1" OrElse keikasochiSeikyuKbn.Contains(row.KariSeikyuKbn) Then
                        Return 0
                    Else
                        Return row.KashiKariBaraiShohizei + row.KashiKariUkeShohizei
                    End If
                Else
                    If row.KashiInputKbn = "1" OrElse keikasochiSeikyuKbn.Contains(row.KashiSeikyuKbn) Then
                        Return 0
                    Else
                        Return row.KariKariBaraiShohizei + row.KariKariUkeShohizei
                    End If
                End If
            End If
        End If

        Return 0
    End Function

    ''' <summary>
    ''' Follows the GetKobetsuAddZeigaku rule when either side is input "1". If the inner condition
    ''' fails, control falls out of the If blocks and the Decimal default 0 is returned. When
    ''' neither side is "1", each side gets its own received plus paid tax, which keeps that tax
    ''' inside the side amount.
    ''' </summary>
    Private Function GetNenIkkatsuAddZeigaku(ByVal row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal isKarikata As Boolean, ByVal keikasochiSeikyuKbn As List(Of String)) As Decimal
        If row.KariInputKbn = "1" OrElse row.KashiInputKbn = "1" Then
            If row.IsZeigakuDenpyoOmit OrElse keikasochiSeikyuKbn.Contains(row.KariSeikyuKbn) OrElse keikasochiSeikyuKbn.Contains(row.KashiSeikyuKbn) Then
                If isKarikata Then
                    If row.KariInputKbn = "1" OrElse keikasochiSeikyuKbn.Contains(row.KariSeikyuKbn) Then
                        Return 0
                    Else
                        Return row.KashiKariBaraiShohizei + row.KashiKariUkeShohizei
                    End If
                Else
                    If row.KashiInputKbn = "1" OrElse keikasochiSeikyuKbn.Contains(row.KashiSeikyuKbn) Then
                        Return 0
                    Else
                        Return row.KariKariBaraiShohizei + row.KariKariUkeShohizei
                    End If
                End If
            End If
        Else
            If isKarikata Then
                Return row.KariKariBaraiShohizei + row.KariKariUkeShohizei
            Else
                Return row.KashiKariBaraiShohizei + row.KashiKariUkeShohizei
            End If
        End If
    End Function

    ''' <summary>
    ''' Value holder passed from GetTannitsuZandaka to SetZandakaPopupRecord. Every amount starts at
    ''' 0, so a tax field that is never assigned has no effect on any balance.
    ''' </summary>
    Private Class ZandakaPopupCalcResult
        Public KariKamokuNaibuID As Integer = 0
        Public KariHojoNaibuID As Integer = 0
        Public KariHasseigaku As Decimal = 0

        Public KashiKamokuNaibuID As Integer = 0
        Public KashiHojoNaibuID As Integer = 0
        Public KashiHasseigaku As Decimal = 0

        ''' <summary>
        ''' Tax is kept per side so that SetZandakaPopupRecord can net debit-side against
        ''' credit-side tax for each tax account.
        ''' </summary>
        Public KariKariukeShohizei As Decimal = 0
        Public KariKaribaraiShohizei As Decimal = 0
        Public KashiKariukeShohizei As Decimal = 0
        Public KashiKaribaraiShohizei As Decimal = 0
    End Class

#End Region

End Class
