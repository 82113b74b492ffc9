' Builds the daily balance table, one row per account, holding the previous-day balance, the day's
' debit and credit totals and the same-day balance. GetInitializeData loads the account list, the
' basic info and the internal IDs of the two consumption-tax accounts. It then normalises the
' saved date, creates zero-filled rows with SetNikkeihyoMeisai and calls DoProcZandaka for every
' row. DoProcZandaka can also be called on its own for a single row index. It fetches two voucher
' sets, one from the month start to the day before and one for the target day, plus the stored
' account balances, and passes them to SetZandakaData. SetZandakaData combines the month-end
' balance from GetZengetsuZandakaGaku with voucher sums from GetZandakaShukeiGaku. The same
' nikkeiHyoData object is changed in place and returned by each step.
Imports System.Data.SqlClient

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.Data


''' -----------------------------------------------------------------------------
''' Class	: Jalnorex.Ixvorio.Zai.Sw.BusinessLogic.ZaiSwNikkeiHyoBusinessLogic
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' 斯波 日計表出力ビジネスロジック
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class ZaiSwNikkeiHyoBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>仮受消費税を示す予想識別ID</summary>
    Private Const ShiyoYosoShikibetsuID_KariukeShohizei As String = "KariukeShohizei"
    ''' <summary>仮払消費税を示す予想識別ID</summary>
    Private Const ShiyoYosoShikibetsuID_KaribaraiShohizei As String = "KaribaraiShohizei"
    ''' <summary>処理対象行番号（初期表示時）</summary>
    Private Const ProcTargetRowAll As Integer = -1

    ''' <summary>月数区分指定月定数</summary>
    Private Const TsukisuKbnShiteiTsuki As Integer = 1
    ''' <summary>決算区分 あり：1 定数</summary>
    Private Const KessanKbnAri As Integer = 1
    ''' <summary>決算区分 なし：0</summary>
    Private Const KessanKbnNashi As Integer = 0
    ''' <summary>計算式表示用借方区分 借方 定数</summary>
    Private Const KarikashiKbnKarikata As String = "0"
    ''' <summary>計算式表示用借方区分 貸方 定数</summary>
    Private Const KarikashiKbnKashikata As Integer = 1

    ''' <summary>借方区分</summary>
    Private Const KarikataKbn As Integer = 0
    ''' <summary>貸方区分</summary>
    Private Const KashikataKbn As Integer = 1

    ''' <summary>合計表示符号区分がマイナスのときに計算を行う定数</summary>
    Private Const TotalSeifuKbnMinus As String = "M"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 初期表示用データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="nikkeiHyoData">日計表定義データ</param>
    ''' <returns>日計表出力データ</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Function GetInitializeData(ByVal userContext As UserContextData, _
                                ByVal nikkeiHyoData As ZaiSwNikkeiHyoData) _
                                    As ZaiSwNikkeiHyoData
        ' Expects nikkeiHyoData to arrive with SaveKiKbn, SaveDate, SaveTsuki and SaveKessanKbn
        ' set. It fills in the account data, the basic info and the two tax account IDs, may
        ' replace SaveDate and SaveTsuki, and returns the same object with computed rows.
        Dim kanjoKamokuSelectLogic As ZaiFwKanjoKamokuLogic
        Dim kamokuNikkeiData As ZaiKanjoKamokuData
        Dim kanjoKamokuNikkeiDac As ZaiSwKanjoKamokuNikkeiDac
        Dim basicInfoDac As ZaiBasicInfoDac
        Dim tsukisuLogic As ZaiFwTsukisuCalcLogic
        Dim shiwakeInputKaishiTsuki As Integer
        Dim inputFlag As Boolean
        Dim hassekiNengetsu As DateTime
        Dim kariukeKamoku As ZaiKanjoKamokuData


        '初期表示用のデータを取得する
        kanjoKamokuNikkeiDac = New ZaiSwKanjoKamokuNikkeiDac

        ' The report-specific account list is preferred. The general account list is also kept on
        ' nikkeiHyoData as KanjoKamokuData and serves as the fallback below.
        kamokuNikkeiData = kanjoKamokuNikkeiDac.GetKanjoKamokuNikkeiData(userContext)

        nikkeiHyoData.KanjoKamokuData = kanjoKamokuNikkeiDac.GetKanjoKamokuData(userContext)
        ' When the report-specific list is Nothing or has no rows, every account in
        ' KanjoKamokuData becomes a row instead.
        If kamokuNikkeiData Is Nothing OrElse kamokuNikkeiData.M_ZaiKanjoKamoku.Count = 0 Then
            kamokuNikkeiData = nikkeiHyoData.KanjoKamokuData
        End If

        kanjoKamokuNikkeiDac = Nothing


        '基本情報データ取得
        basicInfoDac = New ZaiBasicInfoDac()
        ' Row 0 of this basic info is read later for ShiwakeInputKaishiTsuki and DirectDebitKbn
        ' without a count check, so the query must return at least one row.
        nikkeiHyoData.BasicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, _
                                                              userContext.Komonsaki.NaibuID, _
                                                              Nothing, Nothing, 0)
        kanjoKamokuSelectLogic = New ZaiFwKanjoKamokuLogic()
        ' Row 0 of each lookup is read without a count check, so both tax accounts must exist. The
        ' stored KamokuNaibuID values are what GetZandakaShukeiGaku compares against when it
        ' chooses its tax-specific summing branch.
        kariukeKamoku = kanjoKamokuSelectLogic.GetKamokuDataByYosoShikibetsuID(userContext, ShiyoYosoShikibetsuID_KariukeShohizei)

        nikkeiHyoData.KariukeKamokuNaibuID = kariukeKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID
        ' The variable kariukeKamoku is reused here to hold the Karibarai lookup result.
        kariukeKamoku = kanjoKamokuSelectLogic.GetKamokuDataByYosoShikibetsuID(userContext, ShiyoYosoShikibetsuID_KaribaraiShohizei)

        nikkeiHyoData.KaribaraiKamokuNaibuID = kariukeKamoku.M_ZaiKanjoKamoku(0).KamokuNaibuID

        '仕訳入力開始月
        shiwakeInputKaishiTsuki = nikkeiHyoData.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

        '日付から年月を求める
        tsukisuLogic = New ZaiFwTsukisuCalcLogic()
        ' Checks whether the saved month and day can be entered for this period, given the month
        ' in which voucher entry starts.
        inputFlag = tsukisuLogic.HasShiwakeGappiInputCheckDBLess(userContext, nikkeiHyoData.SaveKiKbn, _
                                                                 nikkeiHyoData.SaveDate.Month, _
                                                                 nikkeiHyoData.SaveDate.Day, _
                                                                 shiwakeInputKaishiTsuki)
        ' If the saved date cannot be entered, both the date and the month fall back to the
        ' client's ToJigyoNendo. This must happen before the conversion below so that the
        ' conversion starts from an enterable date.
        If inputFlag = False Then
            nikkeiHyoData.SaveDate = userContext.Komonsaki.ToJigyoNendo
            nikkeiHyoData.SaveTsuki = userContext.Komonsaki.ToJigyoNendo.Month
        End If

        ' Turns the saved month and day, possibly reset above, into a full date for the period.
        ' SaveDate is overwritten with it, and DoProcZandaka converts SaveDate again starting from
        ' this value.
        hassekiNengetsu = tsukisuLogic.ConvertGappiToNengetsuDBLess(userContext, nikkeiHyoData.SaveKiKbn, _
                                                                    nikkeiHyoData.SaveDate.Month, _
                                                                    nikkeiHyoData.SaveDate.Day, _
                                                                    shiwakeInputKaishiTsuki)
        tsukisuLogic = Nothing

        nikkeiHyoData.SaveDate = hassekiNengetsu

        '日計表明細データ設定
        nikkeiHyoData.NikkeihyoOutputMeisaiData = New CZaiNikkeihyoOutputMeisaiData
        ' Rows are added in account order, so each row's index in the meisai table matches the
        ' account's position in kamokuNikkeiData. DoProcZandaka and SetZandakaData address rows by
        ' this index.
        nikkeiHyoData = SetNikkeihyoMeisai(nikkeiHyoData, kamokuNikkeiData)

        '残高データを取得
        nikkeiHyoData = DoProcZandaka(userContext, nikkeiHyoData, ProcTargetRowAll)

        Return nikkeiHyoData

    End Function



    ''' <summary>
    ''' Recomputes balances for one meisai row, or for every row when targetIndex is
    ''' ProcTargetRowAll (-1); any other value must be an existing row index. Vouchers and stored
    ''' balances are queried again on every call.
    ''' </summary>
    Public Function DoProcZandaka(ByVal userContext As UserContextData, _
        ByVal nikkeiHyoData As ZaiSwNikkeiHyoData, ByVal targetIndex As Integer) As ZaiSwNikkeiHyoData

        Dim shiwakeInputKaishiTsuki As Integer
        Dim directDebitKbn As Boolean
        Dim dacNikkeihyo As ZaiSwNikkeiHyoDac
        Dim prevShiwakeData As VZaiShiwakeDenpyoData
        Dim shiwakeData As VZaiShiwakeDenpyoData
        Dim kamokuZandakaData As CZaiKamokuZandakaData
        Dim hassekiNengetsuFrom As DateTime
        Dim zengetsuNengetsu As DateTime
        Dim befJigyoNendoToTsukisu As Integer
        Dim targetTsukiInfo As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim tusukiRows() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim tsukisuLogic As ZaiFwTsukisuCalcLogic
        Dim tsukiInfo As CZaiTsukisuData
        Dim kamokuZandakaLogic As ZaiFw2ZandakaLogic
        Dim targetRowIndex As Integer
        Dim row As Integer


        '仕訳入力開始月
        shiwakeInputKaishiTsuki = nikkeiHyoData.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki

        '口座振替時利息計算区分
        directDebitKbn = False
        ' Only the exact string "1" sets the flag. It is later passed as isKobetsuFurikae, which
        ' decides whether tax amounts are summed into the two tax accounts or into the account
        ' each voucher posts to.
        If nikkeiHyoData.BasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "1" Then
            directDebitKbn = True
        End If

        '日付から年月を求める
        tsukisuLogic = New ZaiFwTsukisuCalcLogic()
        ' This is the target date for the day's vouchers; the day before it closes the earlier
        ' voucher range.
        zengetsuNengetsu = tsukisuLogic.ConvertGappiToNengetsuDBLess(userContext, nikkeiHyoData.SaveKiKbn, _
                                                                     nikkeiHyoData.SaveDate.Month, _
                                                                     nikkeiHyoData.SaveDate.Day, _
                                                                     shiwakeInputKaishiTsuki)
        '更新する月数
        befJigyoNendoToTsukisu = tsukisuLogic.ConvertGappiToTsukisuDBLess(userContext, nikkeiHyoData.SaveKiKbn, _
                                                                 nikkeiHyoData.SaveTsuki, _
                                                                 nikkeiHyoData.SaveDate.Day, _
                                                                 shiwakeInputKaishiTsuki)
        '対象月の月数情報を取得
        tsukiInfo = tsukisuLogic.GetTsukiInfoDBLess(userContext, _
                                TsukisuKbnShiteiTsuki, shiwakeInputKaishiTsuki)
        tsukisuLogic = Nothing

        ' Picks the month rows for this period and month count. The filter string is built
        ' directly from the two integer values.
        tusukiRows = CType(tsukiInfo.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = {1}", _
                                                     nikkeiHyoData.SaveKiKbn, _
                                                     befJigyoNendoToTsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())

        ' When nothing matches, targetTsukiInfo stays Nothing and reading its KikanFrom below
        ' throws, so a matching month row is required.
        If 0 < tusukiRows.Length Then
            targetTsukiInfo = tusukiRows(0)
        End If

        ' Example: a target date on the 15th gives an earlier range ending on the 14th, so
        ' vouchers dated on the target day are counted only in shiwakeData.
        hassekiNengetsuFrom = zengetsuNengetsu.AddDays(-1)

        dacNikkeihyo = New ZaiSwNikkeiHyoDac
        ' Vouchers from the month's KikanFrom to the day before the target date. They are added to
        ' the prior month-end balance to give the previous-day balance.
        prevShiwakeData = dacNikkeihyo.GetShiwakeDenpyoData(userContext, _
                            targetTsukiInfo.KikanFrom, hassekiNengetsuFrom, _
                            nikkeiHyoData.SaveTsuki, nikkeiHyoData.SaveKessanKbn)

        '現在月までの仕訳伝票データを取得
        shiwakeData = dacNikkeihyo.GetShiwakeDenpyoData(userContext, _
                                                        zengetsuNengetsu, zengetsuNengetsu, nikkeiHyoData.SaveTsuki, _
                                                        nikkeiHyoData.SaveKessanKbn)

        dacNikkeihyo = Nothing

        '科目残高取得
        kamokuZandakaLogic = New ZaiFw2ZandakaLogic
        ' Stored balances for the accounts in this period, including the opening balance and the
        ' monthly balances that GetZengetsuZandakaGaku reads.
        kamokuZandakaData = kamokuZandakaLogic.GetKamokuZandakaInfo(userContext, _
                                                        nikkeiHyoData.SaveKiKbn, _
                                                        Nothing, Nothing, 0)
        kamokuZandakaLogic = Nothing

        ' For -1 every row from 0 to Count-1 is processed. An empty table gives an upper bound of
        ' -1, so the loop does not run and no row is touched.
        If targetIndex = ProcTargetRowAll Then
            targetRowIndex = nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.Count - 1

            For row = 0 To targetRowIndex
                ' Each call returns the same nikkeiHyoData, which is reassigned so the next row is
                ' filled on the updated object.
                nikkeiHyoData = SetZandakaData(userContext, nikkeiHyoData, row, befJigyoNendoToTsukisu, _
                               targetTsukiInfo, prevShiwakeData, shiwakeData, kamokuZandakaData, directDebitKbn)
            Next
        Else
            ' Single-row path: an index outside the table fails at the row lookup in
            ' SetZandakaData.
            nikkeiHyoData = SetZandakaData(userContext, nikkeiHyoData, targetIndex, befJigyoNendoToTsukisu, _
                                    targetTsukiInfo, prevShiwakeData, shiwakeData, kamokuZandakaData, directDebitKbn)
        End If

        Return nikkeiHyoData

    End Function

    ''' <summary>
    ''' Hands the whole nikkeiHyoData to ZaiSwNikkeiHyoDac.RegistKamokuInfoData; no amounts are
    ''' calculated here.
    ''' </summary>
    Public Sub RegistKamokuInfoData(ByVal userContext As UserContextData, _
                                    ByVal nikkeiHyoData As ZaiSwNikkeiHyoData)
        Dim dadNikkeihyo As ZaiSwNikkeiHyoDac

        dadNikkeihyo = New ZaiSwNikkeiHyoDac

        dadNikkeihyo.RegistKamokuInfoData(userContext, nikkeiHyoData)

    End Sub

    ''' <summary>
    ''' Appends one meisai row for each account row, in the given order. Each row copies the ID, the
    ''' code as text and HyojiName, and starts with all four amounts at zero. Existing rows are not
    ''' cleared, so the caller must supply a fresh table.
    ''' </summary>
    Private Function SetNikkeihyoMeisai(ByVal nikkeiHyoData As ZaiSwNikkeiHyoData, _
                        ByVal kanjoKamokuData As ZaiKanjoKamokuData) As ZaiSwNikkeiHyoData
        Dim nikkeiHyoRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow


        For Each kamokuRow In kanjoKamokuData.M_ZaiKanjoKamoku
            nikkeiHyoRow = nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.NewC_ZaiNikkeihyoOutputMeisaiRow

            nikkeiHyoRow.KamokuNaibuID = kamokuRow.KamokuNaibuID
            ' KamokuCode is stored as text. SetZandakaData skips any row where this text is empty.
            nikkeiHyoRow.KamokuCode = kamokuRow.KamokuCode.ToString
            nikkeiHyoRow.KamokuName = kamokuRow.HyojiName

            nikkeiHyoRow.ZenjitsuZandaka = Decimal.Zero
            nikkeiHyoRow.KariKingaku = Decimal.Zero
            nikkeiHyoRow.KashiKingaku = Decimal.Zero
            nikkeiHyoRow.TojitsuZandaka = Decimal.Zero

            nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.AddC_ZaiNikkeihyoOutputMeisaiRow(nikkeiHyoRow)

        Next

        Return nikkeiHyoData

    End Function

    ''' <summary>
    ''' Fills the four amounts of the row at targetIndex from the stored account balance and the two
    ''' voucher sets, then returns the same nikkeiHyoData.
    ''' </summary>
    Private Function SetZandakaData(ByVal userContext As UserContextData, _
                     ByVal nikkeiHyoData As ZaiSwNikkeiHyoData, _
                     ByVal targetIndex As Integer, _
                     ByVal targetTsukisu As Integer, _
                     ByVal tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow, _
                     ByVal prevShiwakeDenpyoData As VZaiShiwakeDenpyoData, _
                     ByVal shiwakeDenpyoData As VZaiShiwakeDenpyoData, _
                     ByVal kamokuZandakaData As CZaiKamokuZandakaData, _
                     ByVal isKobetsuFurikae As Boolean) As ZaiSwNikkeiHyoData

        Dim targetRow As CZaiNikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisaiRow
        Dim zandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim zenjitsuZandakaGaku As Decimal
        Dim tojitsuZandakaGaku As Decimal
        Dim kariKingaku As Decimal
        Dim kashiKingaku As Decimal
        Dim zandakaShukeiGaku() As Decimal


        '明細行データ取得
        targetRow = nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai(targetIndex)

        ' A row with an empty KamokuCode is returned unchanged and left at the zeros set earlier,
        ' and AcceptChanges is not called for it.
        If targetRow.KamokuCode.Equals(String.Empty) = True Then
            '表示しない場合
            Return nikkeiHyoData
        End If


        '科目残高データ抽出
        zandakaRows = CType(kamokuZandakaData.C_ZaiKamokuZandaka.Select( _
                         "KamokuNaibuID = " & targetRow.KamokuNaibuID), _
                         CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
        If 0 < zandakaRows.Length Then
            zandakaRow = zandakaRows(0)
            '対象科目の存在する伝票から金額情報を取得
            zenjitsuZandakaGaku = GetZenjitsuZandakaGaku(zandakaRow, targetTsukisu, _
                                                         nikkeiHyoData.SaveKessanKbn, _
                                                         prevShiwakeDenpyoData, _
                                                         nikkeiHyoData.KariukeKamokuNaibuID, _
                                                         nikkeiHyoData.KaribaraiKamokuNaibuID, _
                                                         isKobetsuFurikae)

            ' Index 0 of the result holds the debit total and index 1 the credit total for the
            ' target day's vouchers.
            zandakaShukeiGaku = GetZandakaShukeiGaku(zandakaRow.KamokuNaibuID, shiwakeDenpyoData, _
                                                     nikkeiHyoData.KariukeKamokuNaibuID, _
                                                     nikkeiHyoData.KaribaraiKamokuNaibuID, isKobetsuFurikae)
            kariKingaku = zandakaShukeiGaku(KarikataKbn)
            kashiKingaku = zandakaShukeiGaku(KashikataKbn)

            ' Debit-side accounts (KariKashiKbn "0") grow with debits; all others grow with
            ' credits. Example: previous-day balance 1000, debit 300 and credit 100 give 1200 on
            ' the debit side and 800 on the credit side.
            If zandakaRow.KariKashiKbn = KarikashiKbnKarikata Then
                tojitsuZandakaGaku = zenjitsuZandakaGaku + kariKingaku - kashiKingaku
            Else
                tojitsuZandakaGaku = zenjitsuZandakaGaku + kashiKingaku - kariKingaku
            End If

            'マイナス表示
            If zandakaRow.TotalSeifuKbn.Equals(TotalSeifuKbnMinus) Then
                ' For sign type "M", both balances are negated after the same-day balance is
                ' worked out, so 1200 is shown as -1200. The debit and credit totals keep their
                ' sign.
                zenjitsuZandakaGaku = zenjitsuZandakaGaku * -1
                tojitsuZandakaGaku = tojitsuZandakaGaku * -1
            End If

            targetRow.ZenjitsuZandaka = zenjitsuZandakaGaku
            targetRow.TojitsuZandaka = tojitsuZandakaGaku
            targetRow.KariKingaku = kariKingaku
            targetRow.KashiKingaku = kashiKingaku
        Else
            ' All four amounts are zeroed here even if the row held values from an earlier call,
            ' so recomputing a row without a balance row clears it.
            targetRow.ZenjitsuZandaka = Decimal.Zero
            targetRow.TojitsuZandaka = Decimal.Zero
            targetRow.KariKingaku = Decimal.Zero
            targetRow.KashiKingaku = Decimal.Zero
        End If

        '変更は確定してしまう
        nikkeiHyoData.NikkeihyoOutputMeisaiData.C_ZaiNikkeihyoOutputMeisai.AcceptChanges()

        Return nikkeiHyoData

    End Function

    ''' <summary>
    ''' 前日残高を金額データから抽出する
    ''' </summary>
    ''' <param name="zandakaRow">科目残高データ</param>
    ''' <param name="targetTsukisu">月数</param>
    ''' <param name="kessanKbn">印刷内容の決算区分</param>
    ''' <param name="prevShiwakeDenpyoData">前月までの仕訳伝票データ</param>
    ''' <param name="kariukeNaibuID">仮受消費税内部ID</param>
    ''' <param name="karibaraiNaibuID">仮払消費税内部ID</param>
    ''' <param name="isKobetsuFurikae">個別振替か</param>
    ''' <returns>前日残高</returns>
    ''' <remarks></remarks>
    Private Function GetZenjitsuZandakaGaku(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                            ByVal targetTsukisu As Integer, _
                                            ByVal kessanKbn As Integer, _
                                            ByVal prevShiwakeDenpyoData As VZaiShiwakeDenpyoData, _
                                            ByVal kariukeNaibuID As Integer, _
                                            ByVal karibaraiNaibuID As Integer, _
                                            ByVal isKobetsuFurikae As Boolean) As Decimal
        Dim zengetsuZandakaGaku As Decimal
        Dim prevShiwakeKingaku As Decimal
        Dim prevKariKingaku As Decimal
        Dim prevKashiKingaku As Decimal
        Dim prevShiwakeShukeiGaku() As Decimal


        '月の指定で前月の残高を合計する
        zengetsuZandakaGaku = GetZengetsuZandakaGaku(zandakaRow, targetTsukisu, kessanKbn)

        ' The earlier vouchers are summed with the same tax rules as the target-day totals, so
        ' both columns handle tax amounts the same way.
        prevShiwakeShukeiGaku = GetZandakaShukeiGaku(zandakaRow.KamokuNaibuID, prevShiwakeDenpyoData, _
                                                     kariukeNaibuID, karibaraiNaibuID, isKobetsuFurikae)
        prevKariKingaku = prevShiwakeShukeiGaku(KarikataKbn)
        prevKashiKingaku = prevShiwakeShukeiGaku(KashikataKbn)

        ' Same side rule as the same-day balance. Example: month-end 500, earlier debits 200 and
        ' credits 50 give 650 for a debit-side account and 350 for any other.
        If zandakaRow.KariKashiKbn.Equals(KarikashiKbnKarikata) = True Then
            prevShiwakeKingaku = zengetsuZandakaGaku + prevKariKingaku - prevKashiKingaku
        Else
            prevShiwakeKingaku = zengetsuZandakaGaku + prevKashiKingaku - prevKariKingaku
        End If

        Return prevShiwakeKingaku

    End Function

    ''' <summary>
    ''' 金額データの各月と0円の値をセットする
    ''' </summary>
    ''' <param name="zandakaRow">科目残高データ</param>
    ''' <param name="targetTsukisu">月数</param>
    ''' <param name="kessanKbn">印刷内容の決算区分</param>
    ''' <returns>前月残高</returns>
    ''' <remarks></remarks>
    Private Function GetZengetsuZandakaGaku(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                            ByVal targetTsukisu As Integer, _
                                            ByVal kessanKbn As Integer) As Decimal
        Dim zengetsuZandakaGaku As Decimal


        ' A month count of 1 means the period has no earlier month, so the opening balance
        ' KishuZandaka is used. Any other count reads the balance stored for the month before; for
        ' example, month count 4 reads the third monthly balance.
        If targetTsukisu = TsukisuKbnShiteiTsuki Then
            zengetsuZandakaGaku = zandakaRow.KishuZandaka
        Else
            zengetsuZandakaGaku = GetKamokuZandakaZandakaGaku(targetTsukisu - 1, kessanKbn, zandakaRow)
        End If

        Return zengetsuZandakaGaku

    End Function


    ''' <summary>
    ''' 科目の日計表表示金額を抽出する
    ''' </summary>
    ''' <param name="kamokuNaibuID">科目内部ID</param>
    ''' <param name="shiwakeDenpyoData">仕訳伝票データ</param>
    ''' <param name="kariukeNaibuID">仮受消費税内部ID</param>
    ''' <param name="karibaraiNaibuID">仮払消費税内部ID</param>
    ''' <param name="isKobetsuFurikae">個別振替か</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZandakaShukeiGaku(ByVal kamokuNaibuID As Integer, _
                                          ByVal shiwakeDenpyoData As VZaiShiwakeDenpyoData, _
                                          ByVal kariukeNaibuID As Integer, _
                                          ByVal karibaraiNaibuID As Integer, _
                                          ByVal isKobetsuFurikae As Boolean) As Decimal()
        ' The array has indexes 0 to 2. Only 0 (debit) and 1 (credit) are filled, and callers read
        ' only those two.
        Dim zandakaShukeiGaku(2) As Decimal
        Dim shiwakeDenpyoRow As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow
        Dim shiwakeDenpyoRows As VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow()
        Dim index As Integer


        zandakaShukeiGaku(KarikataKbn) = 0
        zandakaShukeiGaku(KashikataKbn) = 0

        ' For the Kariuke account every voucher is scanned, not only those posted to it. When
        ' isKobetsuFurikae is set, the Kariuke tax on each non-IsMenzei voucher's debit and credit
        ' sides is added here.
        If kamokuNaibuID = kariukeNaibuID Then
            For Each shiwakeDenpyoRow In shiwakeDenpyoData.V_ZaiShiwakeDenpyo
                ' IsMenzei vouchers add nothing to either tax account, not even when they post to
                ' it directly.
                If shiwakeDenpyoRow.IsMenzei = False Then
                    If isKobetsuFurikae = True Then
                        zandakaShukeiGaku(KarikataKbn) += shiwakeDenpyoRow.KariKariUkeShohizei
                        zandakaShukeiGaku(KashikataKbn) += shiwakeDenpyoRow.KashiKariUkeShohizei
                    End If
                    If shiwakeDenpyoRow.KariKamokuNaibuID = kamokuNaibuID Then
                        zandakaShukeiGaku(KarikataKbn) += shiwakeDenpyoRow.KariHasseigaku
                    End If
                    If shiwakeDenpyoRow.KashiKamokuNaibuID = kamokuNaibuID Then
                        zandakaShukeiGaku(KashikataKbn) += shiwakeDenpyoRow.KashiHasseigaku
                    End If
                End If
            Next
        ElseIf kamokuNaibuID = karibaraiNaibuID Then
            ' Same rules as the Kariuke branch, for the Karibarai account and its KariBarai tax
            ' columns.
            For Each shiwakeDenpyoRow In shiwakeDenpyoData.V_ZaiShiwakeDenpyo
                If shiwakeDenpyoRow.IsMenzei = False Then
                    If isKobetsuFurikae = True Then
                        zandakaShukeiGaku(KarikataKbn) += shiwakeDenpyoRow.KariKariBaraiShohizei
                        zandakaShukeiGaku(KashikataKbn) += shiwakeDenpyoRow.KashiKariBaraiShohizei
                    End If
                    If shiwakeDenpyoRow.KariKamokuNaibuID = kamokuNaibuID Then
                        zandakaShukeiGaku(KarikataKbn) += shiwakeDenpyoRow.KariHasseigaku
                    End If
                    If shiwakeDenpyoRow.KashiKamokuNaibuID = kamokuNaibuID Then
                        zandakaShukeiGaku(KashikataKbn) += shiwakeDenpyoRow.KashiHasseigaku
                    End If
                End If
            Next
        Else
            ' Other accounts scan only the vouchers that post to them on either side. A voucher
            ' with this account on both sides adds to both totals.
            shiwakeDenpyoRows = CType(shiwakeDenpyoData.V_ZaiShiwakeDenpyo.Select( _
                                            String.Format("KariKamokuNaibuID = {0} OR KashiKamokuNaibuID = {0} ", _
                                                           kamokuNaibuID)), VZaiShiwakeDenpyoData.V_ZaiShiwakeDenpyoRow())
            Dim targetRowIndex As Integer
            targetRowIndex = shiwakeDenpyoRows.Length - 1

            For index = 0 To targetRowIndex
                shiwakeDenpyoRow = shiwakeDenpyoRows(index)


                If (shiwakeDenpyoRow.IsMenzei = False) Then
                    If shiwakeDenpyoRow.KariKamokuNaibuID = kamokuNaibuID Then
                        ' Without isKobetsuFurikae, both tax amounts on the matching side are
                        ' added to the posted account. Example: 1000 with 100 of Karibarai tax on
                        ' the debit side adds 1100; with the flag set it adds 1000, and the 100 is
                        ' counted on the Karibarai account instead.
                        If isKobetsuFurikae = False Then
                            zandakaShukeiGaku(KarikataKbn) += (shiwakeDenpyoRow.KariHasseigaku + _
                                                               shiwakeDenpyoRow.KariKariUkeShohizei + _
                                                               shiwakeDenpyoRow.KariKariBaraiShohizei)
                        Else
                            zandakaShukeiGaku(KarikataKbn) += shiwakeDenpyoRow.KariHasseigaku
                        End If
                    End If

                    If shiwakeDenpyoRow.KashiKamokuNaibuID = kamokuNaibuID Then
                        If isKobetsuFurikae = False Then
                            zandakaShukeiGaku(KashikataKbn) += (shiwakeDenpyoRow.KashiHasseigaku + _
                                                               shiwakeDenpyoRow.KashiKariUkeShohizei + _
                                                               shiwakeDenpyoRow.KashiKariBaraiShohizei)

                        Else
                            zandakaShukeiGaku(KashikataKbn) += shiwakeDenpyoRow.KashiHasseigaku
                        End If
                    End If

                Else
                    ' For IsMenzei vouchers the plain Kingaku is added on each matching side, in
                    ' place of Hasseigaku plus tax.
                    If shiwakeDenpyoRow.KariKamokuNaibuID = kamokuNaibuID Then
                        zandakaShukeiGaku(KarikataKbn) += shiwakeDenpyoRow.Kingaku
                    End If

                    If shiwakeDenpyoRow.KashiKamokuNaibuID = kamokuNaibuID Then
                        zandakaShukeiGaku(KashikataKbn) += shiwakeDenpyoRow.Kingaku
                    End If
                End If
            Next
        End If

        Return zandakaShukeiGaku

    End Function

    ''' <summary>
    ''' 現在月の科目残高を返します
    ''' </summary>
    ''' <param name="targetNTsukisu">初月からN月目(含む)</param>
    ''' <param name="kessanKbn">月数区分</param>
    ''' <param name="kamokuZandakaRow">科目残高データの値</param>
    ''' <returns>現在の科目残高</returns>
    ''' <remarks></remarks>
    Private Function GetKamokuZandakaZandakaGaku(ByVal targetNTsukisu As Integer, _
                                                 ByVal kessanKbn As Integer, _
                                                 ByVal kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal
        Dim zandakaGaku As Decimal


        ' Maps month counts 1 to 12 to the matching Zandaka column. Any kessanKbn other than
        ' KessanKbnAri (1) reads the KessanNashi variant. A count outside 1 to 12 matches no case
        ' and returns 0; for example, month count 14 in GetZengetsuZandakaGaku asks for 13.
        Select Case targetNTsukisu
            Case 1
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka1
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka1KessanNashi
                End If
            Case 2
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka2
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka2KessanNashi
                End If
            Case 3
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka3
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka3KessanNashi
                End If
            Case 4
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka4
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka4KessanNashi
                End If
            Case 5
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka5
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka5KessanNashi
                End If
            Case 6
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka6
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka6KessanNashi
                End If
            Case 7
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka7
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka7KessanNashi
                End If
            Case 8
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka8
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka8KessanNashi
                End If
            Case 9
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka9
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka9KessanNashi
                End If
            Case 10
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka10
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka10KessanNashi
                End If
            Case 11
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka11
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka11KessanNashi
                End If
            Case 12
                If kessanKbn = KessanKbnAri Then
                    zandakaGaku = kamokuZandakaRow.Zandaka12
                Else
                    zandakaGaku = kamokuZandakaRow.Zandaka12KessanNashi
                End If
        End Select

        Return zandakaGaku

    End Function


End Class
