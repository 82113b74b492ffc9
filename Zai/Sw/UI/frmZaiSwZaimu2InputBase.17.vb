' Builds a single-voucher row from the first journal-dictionary detail row and manages the
' consumption-tax controls on the debit and credit sides. ConvertJishoMeisaiToTannitsuRow reads
' ShiwakeJishoMeisai, which InitJishoInyo disposes and sets to Nothing, so a conversion must come
' before that reset or after the data is loaded again. GetNextShohizei asks IsShohizeiTabStop
' about each later tax field and records its answer in the shared tabStopShohizeiKbn.
' SetShohizeiKbn writes the default kinds first and then refreshes the tab stops, the amount area
' and the tax amount. With Option Strict Off, Object DBValues are assigned to typed row properties
' through late conversion.
Option Strict Off

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Zai
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Constant
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Data.Zai

Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

#Region "宣言"

#Region "プロパティ"


#End Region

#End Region

#Region "デザイナ制御項目"
#End Region

#Region "画面データ設定"
    ''' <summary>
    ''' 画面入力データ、仕訳入力データから単一伝票形式に変換する
    ''' </summary>
    ''' <param name="inputAreaNumber">入力領域番号</param>
    ''' <param name="currentRow">単一伝票テーブルから既に存在するレコード（修正時）</param>
    ''' <param name="isInyoSkip">行間の空白行利用時対応</param>
    Protected Function ConvertJishoMeisaiToTannitsuRow(ByVal inputAreaNumber As Integer _
                                                           , Optional ByVal currentRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = Nothing _
                                                           , Optional ByVal isInyoSkip As Boolean = False) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        ' Row that is filled and returned; NewTannitsuDenpyoRow creates it, using currentRow when
        ' an existing record is being edited.
        Dim denpyoId As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim dt As Date
        Dim modifiedCells As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow = Nothing
        Dim seikyuKbnDt As Date? = Nothing
        Dim preDenpyo As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        '引数の単一伝票データ(行)を新規作成
        denpyoId = NewTannitsuDenpyoRow(currentRow)

        ' Only the first detail row is read, and indexing an empty table throws, so the dictionary
        ' must hold at least one row before this is called.
        modifiedCells = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0)

        With denpyoId
            '削除区分
            .DeleteKbn = False

            '前伝票取得
            preDenpyo = PreShiwakeDenpyo

            'デフォルト日付取得
            If txtDenpyoDateMonth.DBValue IsNot DBNull.Value AndAlso _
                txtDenpyoDateDay.DBValue IsNot DBNull.Value AndAlso _
                CheckDenpyoDate() = DenpyoDateErr.Success Then

                ' Date precedence: the screen month and day when both are set and CheckDenpyoDate
                ' succeeds; otherwise the previous voucher's date; otherwise a date derived from
                ' the start month.
                .NDenpyoMonth = txtDenpyoDateMonth.DBValue
                .NDenpyoDay = txtDenpyoDateDay.DBValue
                ' Month 13 gives closing kind "2"; "決" typed for an ordinary month gives "1";
                ' anything else gives "0" with an empty name. For example, month 13, day 31 yields
                ' "2" and "決".
                If .DenpyoMonth = 13 Then
                    '決算伝票
                    .KessanKbn = "2"
                    .KessanKbnName = "決"
                ElseIf txtKessanKbn.Text = "決" Then
                    '決算伝票
                    .KessanKbn = "1"
                    .KessanKbnName = "決"
                Else
                    .KessanKbn = "0"
                    .KessanKbnName = String.Empty
                End If
            ElseIf preDenpyo IsNot Nothing Then
                ' Copies the previous voucher's date. Its closing kind is inherited too, except
                ' that month 13 always forces "2".
                .NDenpyoMonth = preDenpyo.NDenpyoMonth
                .NDenpyoDay = preDenpyo.NDenpyoDay
                If .DenpyoMonth = 13 Then
                    '決算伝票
                    .KessanKbn = "2"
                    .KessanKbnName = "決"
                Else
                    .KessanKbn = preDenpyo.KessanKbn
                    .KessanKbnName = preDenpyo.KessanKbnName
                End If
            Else
                ' Used when there is no screen date and no previous voucher. A FromTsuki of 13
                ' keeps month 13 instead of dt's calendar month, but the day still comes from dt.
                dt = TsukisuCalcGW.GetTsukiFromDateDBLess(UserContext, KiKbn, FromTsuki, ShiwakeInputStartMonth)
                If FromTsuki = 13 Then
                    .NDenpyoMonth = 13
                Else
                    .NDenpyoMonth = dt.Month
                End If
                .NDenpyoDay = dt.Day
            End If
            'デフォルト日付から伝票日付へ（NULL可）
            ValidDate = TsukisuCalcGW.ConvertGappiToNengetsuDBLess(UserContext, KiKbn, .DenpyoMonth, .DenpyoDay, ShiwakeInputStartMonth)
            ' ValidDate is also left on the form, holding the calendar date converted from the
            ' row's month and day.
            .DenpyoDate = ValidDate

            '月単位を利用した時の入金消込処理
            UpdateSeikyuKbnData(seikyuKbnDt)


            '内部取引区分の初期値設定
            If preDenpyo IsNot Nothing Then
                ' The internal-transaction flag comes from the previous voucher, or is False when
                ' there is none. Stacker mode overrides it at the end of this method.
                .NNaibuTorihikiKbn = preDenpyo.NNaibuTorihikiKbn
            Else
                .NNaibuTorihikiKbn = False
            End If

            '仕訳登録番号
            If inputAreaNumber <> 0 Then
                'リクエストパラメータに登録番号がある
                If Not JishoDenpyoNumberNumbering Then

                    ' The offset is 0 when the detail table has exactly JishoInyoMaxRecodCount
                    ' rows or isInyoSkip is set, and 1 otherwise.
                    Dim seikyuInputAreaCnt As Integer = If((ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count = JishoInyoMaxRecodCount OrElse isInyoSkip), 0, 1)

                    ' Numbers wrap at 999999. For example, 500 with offset 1 gives 501, while
                    ' 999999 with offset 1 would be 1000000 and becomes 1.
                    .NDenpyoNumber = If(inputAreaNumber + seikyuInputAreaCnt > 999999, 1, inputAreaNumber + seikyuInputAreaCnt)
                Else
                    ' With JishoDenpyoNumberNumbering set, the given area number is used
                    ' unchanged.
                    .NDenpyoNumber = inputAreaNumber
                End If
            ElseIf Not JishoDenpyoNumberNumbering Then
                '自動採番時
                .NDenpyoNumber = CallDenpyoNumbering(0)
            Else

                ' The current voucher's number is kept if there is one. Otherwise the previous
                ' non-deleted voucher's number plus one is used, with 999999 wrapping to 1, and 1
                ' when neither voucher exists.
                Dim preShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyoNoDelete

                If CurrentShiwakeDenpyo IsNot Nothing Then
                    '入力領域番号を仕訳入力データに設定
                    .NDenpyoNumber = CurrentShiwakeDenpyo.DenpyoNumber
                ElseIf preShiwake IsNot Nothing Then
                    If preShiwake.DenpyoNumber = 999999 Then
                        .NDenpyoNumber = 1
                    Else
                        .NDenpyoNumber = preShiwake.DenpyoNumber + 1
                    End If
                Else
                    '新規伝票処理

                    .NDenpyoNumber = 1
                End If
            End If
            '借方勘定科目
            .NKariKamokuNaibuID = modifiedCells.NKariKamokuNaibuID
            ' Debit account, sub-account, department and tax kinds are copied from the detail row
            ' as they are.
            .NKariKamokuCode = modifiedCells.NKariKamokuCode
            .NKariKamokuName = modifiedCells.NKariKamokuName
            .NKariHojoNaibuID = modifiedCells.NKariHojoNaibuID
            .NKariHojoCode = modifiedCells.NKariHojoCode
            .NKariHojoName = modifiedCells.NKariHojoName
            .NKariBumonNaibuID = modifiedCells.NKariBumonNaibuID
            .NKariBumonCode = modifiedCells.NKariBumonCode
            .NKariInputKbn = modifiedCells.NKariInputKbn
            .NKariZeiritsuKbn = modifiedCells.NKariZeiritsuKbn
            .NKariKazeiKbn = modifiedCells.NKariKazeiKbn

            '借方請求区分
            If modifiedCells.IsKariSeikyuKbnNull Then
                ' A null request kind on the detail is derived from the debit taxation kind.
                ' Otherwise JishoSeikyuKbnCheckToSet, with True meaning debit, decides what goes
                ' into the row.
                .NKariSeikyuKbn = GetSeikyuKbn(.NKariKazeiKbn)
            Else
                JishoSeikyuKbnCheckToSet(True, denpyoId, modifiedCells.KariSeikyuKbn)
            End If

            '貸方勘定科目
            .NKashiKamokuNaibuID = modifiedCells.NKashiKamokuNaibuID
            .NKashiKamokuCode = modifiedCells.NKashiKamokuCode
            .NKashiKamokuName = modifiedCells.NKashiKamokuName
            .NKashiHojoNaibuID = modifiedCells.NKashiHojoNaibuID
            .NKashiHojoCode = modifiedCells.NKashiHojoCode
            .NKashiHojoName = modifiedCells.NKashiHojoName
            .NKashiBumonNaibuID = modifiedCells.NKashiBumonNaibuID
            .NKashiBumonCode = modifiedCells.NKashiBumonCode
            .NKashiInputKbn = modifiedCells.NKashiInputKbn
            .NKashiZeiritsuKbn = modifiedCells.NKashiZeiritsuKbn
            .NKashiKazeiKbn = modifiedCells.NKashiKazeiKbn

            '貸方請求区分
            If modifiedCells.IsKashiSeikyuKbnNull Then
                ' Credit mirror of the debit rule, with False passed for the credit side.
                .NKashiSeikyuKbn = GetSeikyuKbn(.NKashiKazeiKbn)
            Else
                JishoSeikyuKbnCheckToSet(False, denpyoId, modifiedCells.KashiSeikyuKbn)
            End If

            '金額
            .NKingaku = modifiedCells.NKingaku
            '消費税額
            .NShohizeiKingaku = modifiedCells.NShohizeiKingaku
            '摘要
            .NTekiyo = modifiedCells.NTekiyo
            '特例名
            .NTokureiName = modifiedCells.NTokureiName
            '税額上書き区分
            .NIsZeigakuOverWrite = modifiedCells.NIsZeigakuOverWrite


            '消費税額分離処理
            If .IsShohizeiKingakuNull Then
                ' Runs only when the copied tax amount is null. When the service reports BunriKbn,
                ' the tax amount is read from index 1 of the returned voucher table, so that table
                ' must then have at least two rows.
                Dim shiwakeDs As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(True, denpyoId)
                If shiwakeDs.BunriKbn Then
                    .NShohizeiTorihikiKbn = shiwakeDs.HanteiKbn
                    .NShohizeiKingaku = shiwakeDs.CShiwakeDs.M_ZaiShiwakeDenpyo(1).Kingaku
                End If
            End If

            '税額伝票発生省略区分 
            .NIsZeigakuDenpyoOmit = modifiedCells.NIsZeigakuDenpyoOmit

            '入力領域設定区分（仕訳入力と金額入力）
            .NInputStyleKbn = "0"

            'スタッカー仕訳の内部取引区分の初期設定
            If (IsJishoShiwakeStackerMode) Then
                ' In stacker mode the detail's internal-transaction flag replaces the one
                ' inherited from the previous voucher.
                .NNaibuTorihikiKbn = modifiedCells.NNaibuTorihikiKbn
            End If
        End With

        '戻り値
        Return denpyoId
    End Function

    ''' <summary>
    ''' 更新する区分をリセット
    ''' </summary>
    Protected Sub InitJishoInyo()

        ' The disposal and function-key reset happen only while JishoInyoKbn is set, so a second
        ' call skips them. After this, ShiwakeJishoMeisai is Nothing until it is loaded again.
        If JishoInyoKbn Then

            JishoInyoKbn = False

            If ShiwakeJishoMeisai IsNot Nothing Then
                ShiwakeJishoMeisai.Dispose()
                ShiwakeJishoMeisai = Nothing
            End If

            InitFunctionKey()
        End If

        ' Runs on every call: clears the dictionary selector, shows its panel only when
        ' IsUseShiwakeJisho is true, and always hides the stacker panel.
        uclShiwakeJisho.DBValue = DBNull.Value

        If IsUseShiwakeJisho() Then
            pnlShiwakeJisho.Visible = True
        Else
            pnlShiwakeJisho.Visible = False
        End If

        pnlShiwakeStacker.Visible = False

    End Sub

    ''' <summary>入力区分変更時の消費税区分初期値設定</summary>
    ''' <param name="sender">呼び出し元</param>
    Private Sub SetShohizeiKbnDefaultSettei(ByVal sender As Object)

        ' Acts only when the input kind moves from "1" or "2" to "0". It then resets that side's
        ' rate kind to "0", taxation kind to 0 and request kind to "2", and passes the changed
        ' side's taxation kind first when updating the tekiyo.
        If "1".Equals(beforeInputKbn) OrElse "2".Equals(beforeInputKbn) Then
            If "0".Equals(CType(sender, ZaiFwSwInputKbnTextEditor).DBValue) Then
                ' Any sender other than the debit input-kind editor is treated as the credit side.
                ' The cast above throws if the sender is not a ZaiFwSwInputKbnTextEditor.
                If sender Is uclKariInputKbn Then
                    uclKariZeiritsuKbn.DBValue = "0"
                    uclKariKazeiKbn.DBValue = 0
                    uclKariSeikyuKbn.DBValue = "2"
                    AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKariKazeiKbn.DBValue), NInt(uclKashiKazeiKbn.DBValue))

                Else
                    uclKashiZeiritsuKbn.DBValue = "0"
                    uclKashiKazeiKbn.DBValue = 0
                    uclKashiSeikyuKbn.DBValue = "2"

                    AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKashiKazeiKbn.DBValue), NInt(uclKariKazeiKbn.DBValue))
                End If
            End If
        End If
    End Sub

    ''' <summary>消費税関連項目をタブ移動可能にするか判定する</summary>
    ''' <param name="sender">msgやleaveを呼び出したコントロール</param>
    ''' <param name="isInputSettei">true:入力設定チェック false:それ以外の場合（msgやleaveなど）</param>
    ''' <returns>true:移動可能 false:移動不可</returns>
    Private Function IsShohizeiTabStop(ByVal sender As Object, Optional ByVal isInputSettei As Boolean = False) As Boolean
        Dim isAvailableShow As Boolean = False
        Dim seikyuKbn As Object
        Dim kazeiKbn As Integer

        ' Despite its name, seikyuKbn holds the side's input-kind value. The four debit controls
        ' select the debit side, and every other sender selects the credit side.
        If sender Is uclKariInputKbn OrElse
            sender Is uclKariZeiritsuKbn OrElse
            sender Is uclKariKazeiKbn OrElse
            sender Is uclKariSeikyuKbn Then

            seikyuKbn = uclKariInputKbn.DBValue
            kazeiKbn = NInt(uclKariKazeiKbn.DBValue)
        Else
            seikyuKbn = uclKashiInputKbn.DBValue
            kazeiKbn = NInt(uclKashiKazeiKbn.DBValue)
        End If

        ' For msg or leave checks in edit mode, a non-null input kind makes the field reachable at
        ' once, and the later rules are skipped.
        If Not isInputSettei Then
            If Me.CurrentInputAreaMode = InputAreaMode.Edit Then
                If seikyuKbn IsNot DBNull.Value Then
                    isAvailableShow = True
                    Return isAvailableShow
                End If
            End If
        End If

        Dim tabStopUse As Boolean = False

        ' Remembered tab-stop flags exist only for the rate and taxation controls. For input-kind
        ' and request-kind senders, tabStopUse stays False.
        If sender Is uclKariKazeiKbn Then
            tabStopUse = tabStopKariKazeiKbn
        ElseIf sender Is uclKariZeiritsuKbn Then
            tabStopUse = tabStopKariZeiritsuKbn
        ElseIf sender Is uclKashiKazeiKbn Then
            tabStopUse = tabStopKashiKazeiKbn
        ElseIf sender Is uclKashiZeiritsuKbn Then
            tabStopUse = tabStopKashiZeiritsuKbn
        End If

        ' A field is blocked only when its input setting is "2", no tab stop is remembered and the
        ' move is forward, so backward moves pass this test.
        If GetInputSettei(sender).Equals("2") AndAlso Not tabStopUse AndAlso isForwardTabMove Then
            isAvailableShow = False
        Else
            isAvailableShow = True
        End If

        '請求区分のタブ移動に制御をかけるか
        If (Not isInputSettei) AndAlso (isForwardTabMove) Then

            ' Overrides the earlier result for request-kind controls on forward msg or leave
            ' checks. If GetSeikyuKbn of the side's taxation kind is "2", the field is skipped;
            ' otherwise it is reachable.
            If sender Is uclKariSeikyuKbn OrElse sender Is uclKashiSeikyuKbn Then

                If ("2".Equals(GetSeikyuKbn(kazeiKbn))) Then
                    isAvailableShow = False
                Else
                    isAvailableShow = True
                End If

            End If

        End If


        Return isAvailableShow
    End Function

    ''' <summary> 次の消費税コントロール取得 </summary>
    ''' <param name="Sender">msgやleaveを呼び出したコントロール</param>
    ''' <returns>次のコントロール</returns>
    Private Function GetNextShohizei(ByVal Sender As Object) As System.Windows.Forms.Control
        ' Walks the chain input kind, rate, taxation, request kind on one side. It returns the
        ' control just before the first later field that IsShohizeiTabStop accepts and sets
        ' tabStopShohizeiKbn True. If none is accepted, it returns that side's request-kind
        ' control with the flag False.
        Dim kariKbn As Boolean = False
        Dim isSenderInputKbn As Boolean = True

        If Sender Is uclKariInputKbn OrElse
            Sender Is uclKariZeiritsuKbn OrElse
            Sender Is uclKariKazeiKbn Then
            ' Only these three debit controls choose the debit chain; every other sender goes
            ' through the credit chain.
            kariKbn = True
        End If

        ' isSenderInputKbn is passed as isInputSettei. It is False only for a sender that is not
        ' an input-kind editor while in edit mode, and that enables the edit-mode shortcut and the
        ' request-kind check.
        If Not TypeOf Sender Is ZaiFwSwInputKbnTextEditor AndAlso
            CurrentInputAreaMode = InputAreaMode.Edit Then
            isSenderInputKbn = False
        End If

        If kariKbn Then
            If Sender Is uclKariInputKbn Then
                ' For example, from the debit input kind, if the rate kind is reachable this
                ' returns uclKariInputKbn itself.
                If IsShohizeiTabStop(uclKariZeiritsuKbn, isSenderInputKbn) Then
                    tabStopShohizeiKbn = True
                    Return uclKariInputKbn
                End If
            End If

            If Sender Is uclKariInputKbn OrElse _
                Sender Is uclKariZeiritsuKbn Then
                If IsShohizeiTabStop(uclKariKazeiKbn, isSenderInputKbn) Then
                    tabStopShohizeiKbn = True
                    Return uclKariZeiritsuKbn
                End If
            End If

            If Sender Is uclKariInputKbn OrElse _
                Sender Is uclKariZeiritsuKbn OrElse _
                Sender Is uclKariKazeiKbn Then
                If IsShohizeiTabStop(uclKariSeikyuKbn, isSenderInputKbn) Then
                    tabStopShohizeiKbn = True
                    ' For example, from the debit rate with taxation blocked but request kind
                    ' reachable, uclKariKazeiKbn is returned.
                    Return uclKariKazeiKbn
                End If
            End If
            tabStopShohizeiKbn = False
            Return uclKariSeikyuKbn
        Else

            If Sender Is uclKashiInputKbn Then
                If IsShohizeiTabStop(uclKashiZeiritsuKbn, isSenderInputKbn) Then
                    tabStopShohizeiKbn = True
                    Return uclKashiInputKbn
                End If
            End If

            If Sender Is uclKashiInputKbn OrElse _
                Sender Is uclKashiZeiritsuKbn Then
                If IsShohizeiTabStop(uclKashiKazeiKbn, isSenderInputKbn) Then
                    tabStopShohizeiKbn = True
                    Return uclKashiZeiritsuKbn
                End If
            End If

            If Sender Is uclKashiInputKbn OrElse _
                Sender Is uclKashiZeiritsuKbn OrElse _
                Sender Is uclKashiKazeiKbn Then
                If IsShohizeiTabStop(uclKashiSeikyuKbn, isSenderInputKbn) Then
                    tabStopShohizeiKbn = True
                    Return uclKashiKazeiKbn
                End If
            End If
            tabStopShohizeiKbn = False
            Return uclKashiSeikyuKbn
        End If

    End Function

    ''' <summary>借方・貸方の消費税区分設定</summary>
    ''' <param name="kariKashiKbn">true:貸方  false:借方</param>
    Private Sub SetShohizeiKbn(ByVal kariKashiKbn As Boolean, ByVal updateKbn As CodeUpdateKbn)

        ' Nothing changes unless consumption tax is in use. A False argument selects debit, and
        ' True selects credit.
        If IsUseShohizei(Nothing) Then

            If Not kariKashiKbn Then

                SetKariDefultShohizeiKbn(updateKbn)

                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKariKazeiKbn.DBValue), NInt(uclKashiKazeiKbn.DBValue))

            Else

                SetKashiDefultShohizeiKbn(updateKbn)

                AddTokuteiKazeiShiireToTokiyo(uclTekiyo, NInt(uclKashiKazeiKbn.DBValue), NInt(uclKariKazeiKbn.DBValue))

            End If

            'タブストップ項目の設定をする
            SetShohizeiTabStopKbn()

            'エリアコントロール設定
            KingakuAreaControl(True)

            '消費税額設定
            CalcShohizeigaku(False)

        End If

    End Sub

    ''' <summary>借方補助のコピー</summary>
    ''' <param name="copyMode">コピーモード中</param>
    ''' <returns>true:その他 false:コピー失敗(validatingが発生したため)</returns>
    Private Function CopyKariHojo(ByVal copyMode As Boolean) As Boolean
        ' Copies the previous voucher's debit sub-account code when that voucher's account uses
        ' sub-accounts; otherwise it sets internal ID 0.
        Dim result As Boolean = True
        Dim copyBefore As Object = uclKariHojoCode.DBValue
        Dim selectRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

        If selectRow IsNot Nothing Then
            kamokuRow = KamokuGuide.GetSelectRow(selectRow.KariKamokuNaibuID)
        End If

        ' With no previous voucher, kamokuRow stays Nothing and the ID-0 branch is taken.
        If kamokuRow IsNot Nothing AndAlso kamokuRow.HojoShiyoKbn Then
            uclKariHojoCode.DBValue = selectRow.NKariHojoCode
        Else
            uclKariHojoCode.SetNaibuIDDBValue(0)
        End If

        ' A sub-account ID of -1 is handled here. In copy mode the prior value is restored and
        ' True is returned. Otherwise, blank text is cleared; non-blank text is marked modified,
        ' validated through the handler and focused, and False is returned.
        If uclKariHojoCode.GetHojoNaibuID = -1 Then

            If copyMode Then
                uclKariHojoCode.DBValue = copyBefore
            Else
                If String.Empty.Equals(uclKariHojoCode.Text.TrimEnd) Then
                    uclKariHojoCode.DBValue = DBNull.Value
                Else
                    uclKariHojoCode.Modified = True
                    uclKariHojoCode_Validating(uclKariHojoCode, New ComponentModel.CancelEventArgs)
                    uclKariHojoCode.Focus()
                    result = False
                End If
            End If
        End If

        Return result
    End Function


    ''' <summary>貸方補助のコピー</summary>
    ''' <param name="copyMode">コピーモード中</param>
    ''' <returns>true:その他 false:コピー失敗(validatingが発生したため)</returns>
    Private Function CopyKashiHojo(ByVal copyMode As Boolean) As Boolean
        ' Credit mirror of CopyKariHojo, resolving the account from the previous voucher's
        ' KashiKamokuNaibuID.
        Dim result As Boolean = True
        Dim copyBefore As Object = uclKashiHojoCode.DBValue
        Dim selectRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = PreShiwakeDenpyo
        Dim kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing

        If selectRow IsNot Nothing Then
            kamokuRow = KamokuGuide.GetSelectRow(selectRow.KashiKamokuNaibuID)
        End If

        If kamokuRow IsNot Nothing AndAlso kamokuRow.HojoShiyoKbn Then
            uclKashiHojoCode.DBValue = selectRow.NKashiHojoCode
        Else
            uclKashiHojoCode.SetNaibuIDDBValue(0)
        End If

        ' Same -1 handling as the debit side: restore in copy mode, clear when blank, otherwise
        ' validate, focus and return False.
        If uclKashiHojoCode.GetHojoNaibuID = -1 Then

            If copyMode Then
                uclKashiHojoCode.DBValue = copyBefore
            Else
                If String.Empty.Equals(uclKashiHojoCode.Text.TrimEnd) Then
                    uclKashiHojoCode.DBValue = DBNull.Value
                Else
                    uclKashiHojoCode.Modified = True
                    uclKashiHojoCode_Validating(uclKashiHojoCode, New ComponentModel.CancelEventArgs)
                    uclKashiHojoCode.Focus()
                    result = False
                End If
            End If
        End If

        Return result
    End Function
    ''' <summary>
    ''' 他者使用区分の取得
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>他者使用区分</returns>
    Protected Overloads Function GetUseOtherUserFlg(Optional ByVal tsukisu As Integer = -1) As Boolean
        ' The default of -1 means the month and day are taken from the date controls'
        ' CalculateValue and passed to the two-argument overload. Any other month count goes to
        ' GetUseOtherUser.
        If tsukisu = -1 Then
            Return GetUseOtherUserFlg(Convert.ToInt32(txtDenpyoDateMonth.CalculateValue), Convert.ToInt32(txtDenpyoDateDay.CalculateValue))
        Else
            Return GetUseOtherUser(tsukisu)
        End If
    End Function

    Public Overrides Sub ControlDataRefresh()
        ' Only the confirmation-mark control is reloaded from its guide data.
        uclKakuninMark.GetDBtoGuideData()
    End Sub

    ''' <summary>
    ''' 未確定解除権限の取得
    ''' </summary>
    Protected Overridable Function GetChangeUnFixLock(Optional ByVal tsukisu As Integer = 0) As Boolean

    End Function

#End Region

End Class
