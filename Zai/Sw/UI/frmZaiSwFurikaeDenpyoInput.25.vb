' Manages the transfer voucher rows in FurikaeData.C_ZaiFurikaeInfo for the journal input form. It
' picks which row is current and what input type that row implies, writes each registered entry
' into a row, and keeps the debit, credit and difference totals on screen. UpdateFurikaeDenpyo
' finds or creates the row whose MeisaiID is CurrentDenpyoIndex + 1 and fills one or both sides.
' It then calls CalcRuikeiKingaku, which backs out the row's old amounts and adds the new ones
' through RuikeiKingakuOperator before SetRuikeiArea redraws the totals. Row positions and
' MeisaiID are kept in step, so an index and its ID differ by exactly 1. KariTotalKingaku and
' KashiTotalKingaku are running totals that this code only adjusts by adding signed amounts.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library.DecimalUtil
Imports Jalnorex.Ixvorio.Framework.Library.ConvertType
Imports Jalnorex.Ixvorio.Framework.Library.PrintAttribute
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Library.StringChanger

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "メンバ"



#End Region

#Region " 付替プロパティ "

    ''' <summary>同一起票日付内の現在対象としている伝票のインデックスの設定</summary>
    ''' <remarks></remarks>
    Private Sub SetCurrentDenpyoIndex(ByVal setIndex As Integer)
        ' -1 means a new voucher is about to be entered. With no rows the index stays at Count
        ' (0), which is past the end, so the input type falls back to PreInputType.
        If setIndex = -1 Then
            '新規伝票を入力しようとしている場合
            setIndex = FurikaeData.C_ZaiFurikaeInfo.Count
            If setIndex > 0 Then
                ' When rows exist and the date check passes, the index moves back onto an existing
                ' row. A compound credit block is chosen first and a compound debit block second,
                ' each only if its highest MeisaiID exceeds the highest single-entry one;
                ' otherwise the last single row is used. Example: a single row with ID 1 and
                ' compound credit rows with IDs 2 and 3 give index 2, the row with ID 3. If the
                ' date check fails, the index stays at Count.
                If Not IsSelectedNoKakuteiTsuki() OrElse IsKakuteiGappi(CInt(txtTsuki.CalculateValue), CInt(txtDay.CalculateValue)) Then
                    '複合伝票の最大の複合伝票ID取得
                    Dim MaxMeisaiIDFukugou As Integer = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", FilterFukugoKari))
                    Dim MaxMeisaiIDFukugouK As Integer = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", FilterFukugoKashi))
                    '単一伝票が存在すればその最大複合伝票IDを取得
                    Dim MaxMeisaiIDDotitsu As Integer = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", FilterTanitsu))
                    If MaxMeisaiIDFukugouK > 0 AndAlso MaxMeisaiIDFukugouK > MaxMeisaiIDDotitsu Then
                        setIndex = MaxMeisaiIDFukugouK - 1
                    ElseIf MaxMeisaiIDFukugou > 0 AndAlso MaxMeisaiIDFukugou > MaxMeisaiIDDotitsu Then
                        setIndex = MaxMeisaiIDFukugou - 1
                    ElseIf MaxMeisaiIDDotitsu > 0 Then
                        setIndex = MaxMeisaiIDDotitsu - 1
                    End If
                End If
            End If
        End If
        ' The row at this position decides the type. TanitsuFukugoKbn 0 means a single entry;
        ' otherwise a filled debit ID marks a compound debit line and an empty one a compound
        ' credit line. An index at or past Count means a fresh row, which keeps the previous input
        ' type.
        If setIndex < FurikaeData.C_ZaiFurikaeInfo.Count Then
            Dim CurrentTanitsuFukugoKbn As Integer = FurikaeData.C_ZaiFurikaeInfo(setIndex).TanitsuFukugoKbn
            If CurrentTanitsuFukugoKbn = 0 Then
                InputType = TorihikiType.Tanisu
            ElseIf Not FurikaeData.C_ZaiFurikaeInfo(setIndex).IsKariTanitsuUIKanriIDNull Then
                InputType = TorihikiType.FukugoKari
            Else
                InputType = TorihikiType.FukugoKashi
            End If
        Else
            InputType = PreInputType
        End If
        ' Set after InputType. UpdateFurikaeDenpyo later looks up the row whose MeisaiID is
        ' CurrentDenpyoIndex + 1.
        CurrentDenpyoIndex = setIndex
    End Sub
#End Region

#Region "付替伝票"

    ''' <summary>付替関連の初期化（前処理）</summary>
    ''' <remarks></remarks>
    Private Sub ResetCurrentKeyIndex(ByVal num As Integer, ByVal dt As Date, ByVal kessan As String)

        ' Linear search of FurikaeKeyView for the first key with the same number, date and
        ' settlement category. If nothing matches, CurrentKeyIndex keeps its previous value.
        Dim i As Integer = 0
        For i = 0 To FurikaeKeyView.Count - 1
            Dim drv As DataRowView = CType(FurikaeKeyView(i), DataRowView)
            Dim drFurikaeKey As CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow = _
                CType(drv.Row, CZaiFurikaeKeyData.C_ZaiFurikaeKeyRow)
            If drFurikaeKey.DenpyoNumber = num AndAlso _
                drFurikaeKey.DenpyoDate = dt AndAlso _
                drFurikaeKey.KessanKbn.Equals(kessan) Then
                CurrentKeyIndex = i
                Exit For
            End If
        Next
    End Sub
    ''' <summary>処理可能なフルキーIDリストの初期化</summary>
    ''' <remarks></remarks>
    Private Sub InitShoriKanriID()
        If shoriKanriID IsNot Nothing Then
            shoriKanriID = Nothing
        End If
        ' The list is rebuilt on every call, so it is left empty when no voucher is current.
        shoriKanriID = New ArrayList
        If CurrentFurikaeDenpyo IsNot Nothing Then
            Dim num As Integer = CurrentFurikaeDenpyo.DenpyoNumber
            Dim dt As Date = CurrentFurikaeDenpyo.DenpyoDate
            Dim kes As String = CurrentFurikaeDenpyo.KessanKbn
            ' The date is written as yyyy/MM/dd in the filter. Every single-entry row matching the
            ' voucher's number, date and settlement category contributes its TanitsuUIKanriID.
            Dim drTanitsuInfo() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = _
                CType(ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.Select(String.Format(FilterFurikaeKey, num, dt.ToString("yyyy/MM/dd"), kes)), _
                CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow())
            For Each drTanitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In drTanitsuInfo
                shoriKanriID.Add(drTanitsu.TanitsuUIKanriID)
            Next
        End If

    End Sub


    ''' <summary>付替伝票日付ヘッダーの設定</summary>
    ''' <remarks></remarks>
    Private Sub SetFurikaeHeader(ByVal num As Integer, ByVal tsuki As Integer, ByVal day As Integer, ByVal kessan As String)
        txtNo.DBValue = num
        ' Settlement category "2" forces month 13 whatever month was passed. Category "0" clears
        ' the settlement box, and any other value shows "決".
        If kessan.Equals("2") Then
            txtTsuki.DBValue = 13 '決算2の場合の方が優先
        Else
            txtTsuki.DBValue = tsuki
        End If

        txtDay.DBValue = day
        If kessan.Equals("0") Then
            txtKessan.DBValue = System.DBNull.Value
        Else
            txtKessan.DBValue = "決"
        End If

    End Sub

#End Region
#Region " 削除伝票画面制御 "
    ''' <summary>
    ''' 削除伝票ラベルの表示
    ''' </summary>
    Private Sub SetVisibleDeleteLabel()

        'If 付替伝票行の借方取引・貸方取引・単一複合区分がいずれも未入力または削除取引区分が「削」なら表示
        Me.lblDeleteDenpyoKbn.Visible = IsDeleteFurikaeDenpyo()

    End Sub

    ''' <summary>
    ''' 削除付替伝票の判定
    ''' </summary>
    ''' <returns>削除伝票ならTrue、そうでないならFalse</returns>
    Private Function IsDeleteFurikaeDenpyo() As Boolean

        ' Starts True, so the voucher counts as deleted unless some entered side is found not
        ' deleted.
        Dim returnFlg As Boolean = True

        '行の一つも存在しない場合は削除伝票では無い
        If FurikaeData.C_ZaiFurikaeInfo.Count = 0 Then
            returnFlg = False
            Exit Function
        End If

        ' A side whose TanitsuUIKanriID is null is ignored, so a row with both sides empty never
        ' makes the result False. The loop stops at the first entered side without its delete
        ' flag. Example: one row with only a deleted debit plus one fully empty row gives True.
        For Each CZaiFurikaeInfoRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In FurikaeData.C_ZaiFurikaeInfo.Rows

            'CheckPoint:付替伝票で複合伝票のレコードの場合、貸方、借方の何れかが削除の場合となるので、
            '一行に対して貸方、借方の削除取引区分のOR条件判定


            '借方取引が未入力なら次の判定へ
            If CZaiFurikaeInfoRow.IsKariTanitsuUIKanriIDNull = False Then
                '借方取引が削除なら次の判定へ
                If CZaiFurikaeInfoRow.KariDeleteKbn = False Then
                    '削除でない取引があればここで終了
                    returnFlg = False
                    Exit For
                End If
            End If

            '貸方取引が未入力なら次の行へ
            If CZaiFurikaeInfoRow.IsKashiTanitsuUIKanriIDNull = False Then
                '貸方取引が削除なら次の行へ
                If CZaiFurikaeInfoRow.KashiDeleteKbn = False Then
                    '削除でない取引があればここで終了
                    returnFlg = False
                    Exit For
                End If
            End If

        Next

        Return returnFlg

    End Function

#End Region

#Region " 累計関連 "

    ''' <summary>付替入力エリアの累計領域の設定</summary>
    ''' <remarks></remarks>
    Private Sub SetRuikeiArea()
        '累計金額設定
        txtKariRuikei.DBValue = CutDecimal(KariTotalKingaku, txtKariRuikei.MaxValue, txtKariRuikei.MinValue)  '借方累計金額
        ' Both totals, like the difference below, are passed through CutDecimal with the target
        ' box's own MaxValue and MinValue.
        txtKashiRuikei.DBValue = CutDecimal(KashiTotalKingaku, txtKashiRuikei.MaxValue, txtKashiRuikei.MinValue)  '貸方累計金額
        '対借残金額設定
        Dim taishaku As Decimal = KashiTotalKingaku - KariTotalKingaku
        ' The difference shown is never positive, because credit minus debit is negated when it is
        ' above zero. Example: debit 1,500 and credit 1,000 give -500, and debit 1,000 and credit
        ' 1,500 also give -500.
        If taishaku > 0 Then
            taishaku = taishaku * -1
        End If
        txtTaishakuSagaku.DBValue = CutDecimal(taishaku, txtTaishakuSagaku.MaxValue, txtTaishakuSagaku.MinValue)  '対借差額
    End Sub

    ''' <summary>
    ''' 行変更による表示中累計領域の再計算処理
    ''' </summary>
    ''' <prarm name="row">対象行オブジェクト</prarm>
    Private Sub CalcRuikeiKingaku(ByVal row As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow, _
        ByVal befRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow, _
        ByVal befDenpyDate As Date?)

        Dim denpyoDate As Date
        Dim isMenzei As Boolean
        Dim isBefMenzei As Boolean

        ' The new date comes from the month and day boxes, not from the registered entry. The
        ' tax-exempt check for the added amounts uses this date, while the old amounts use
        ' befDenpyDate.
        denpyoDate = GetDenpyoDateNenGappi(CInt(txtDenpyoDateMonth.CalculateValue), CInt(txtDenpyoDateDay.CalculateValue))
        ' Old amounts are backed out only when both the previous row and its date are given;
        ' otherwise the row is treated as new and only added. Example: a non-deleted debit of
        ' 1,000 edited to 1,200 subtracts 1,000 and then adds 1,200, a net +200 on the debit
        ' total.
        If befDenpyDate IsNot Nothing AndAlso befRow IsNot Nothing Then

            '変更前伝票日付から免税取引判定しておく
            isBefMenzei = ShohizeiSetting.GetShohizeiSetting(befDenpyDate).IsMenzei
            '変更後伝票日付から免税取引判定しておく
            isMenzei = ShohizeiSetting.GetShohizeiSetting(denpyoDate).IsMenzei

            ' A side that was not deleted is taken back out. A deleted side is taken back out only
            ' while the row keeps it deleted: the sign flip then cancels the flipped addition
            ' below. A side being restored is not, as it was not in the total.
            If Not befRow.KariDeleteKbn OrElse row.KariDeleteKbn Then
                'いったん該当行を削除扱いにして引いておく
                'CheckPoint:「KariDeleteKbn = False」はツール上で設定
                RuikeiKingakuOperator(befRow, True, False, isBefMenzei)
            End If
            ' The same rule is applied to the credit side, judged by its own delete flags.
            If Not befRow.KashiDeleteKbn OrElse row.KashiDeleteKbn Then
                'いったん該当行を削除扱いにして引いておく
                'CheckPoint:「KashiDeleteKbn = False」はツール上で設定
                RuikeiKingakuOperator(befRow, False, False, isBefMenzei)
            End If
        Else
            '免税取引判定
            isMenzei = ShohizeiSetting.GetShohizeiSetting(denpyoDate).IsMenzei
        End If
        '対象行を再計算用に足しておく
        'CheckPoint:付替は借方、貸方ともにAdd
        RuikeiKingakuOperator(row, True, True, isMenzei)
        ' Both sides are added whatever InputType is, since RuikeiKingakuOperator skips a side
        ' whose TanitsuUIKanriID is null.
        RuikeiKingakuOperator(row, False, True, isMenzei)
        SetRuikeiArea()
    End Sub

    ''' <summary>
    ''' 行金額の累計
    ''' </summary>
    Private Sub RuikeiKingakuOperator(ByVal row As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow, _
        ByVal isKarikata As Boolean, _
        ByVal isAdd As Boolean, _
        ByVal isMenzei As Boolean)


        If row IsNot Nothing Then

            ' The sign combines the direction with the side's delete flag, so adding a deleted
            ' side subtracts it and removing one adds it back. Example: isAdd False on a deleted
            ' debit of 300 gives sign +1 and raises the debit total by 300.
            Dim sign As Decimal = CType(If(isAdd, 1, -1), Decimal)

            If isKarikata Then
                sign = sign * CType(If(row.KariDeleteKbn, -1, 1), Decimal)
            Else
                sign = sign * CType(If(row.KashiDeleteKbn, -1, 1), Decimal)
            End If

            '貸方・借方フラグに応じて累計するか判定
            If isKarikata AndAlso row.IsKariTanitsuUIKanriIDNull Then
                Exit Sub
            ElseIf Not isKarikata AndAlso row.IsKashiTanitsuUIKanriIDNull Then
                Exit Sub
            End If

            If isKarikata Then
                '借方取引なら借方累計金額に加算
                Me.KariTotalKingaku = Me.KariTotalKingaku + row.KariKingaku * sign
            Else
                '貸方取引なら貸方累計金額に加算
                Me.KashiTotalKingaku = Me.KashiTotalKingaku + row.KashiKingaku * sign
            End If

            ' In a tax-exempt period only the base amount counts. Tax is also considered only when
            ' the side's input category is "1".
            If isMenzei Then Exit Sub

            ' 貸方・借方の制御区分が1で税額伝票省略がFalseの場合税額を計算する
            If isKarikata AndAlso row.KariInputKbn <> "1" Then
                Exit Sub
            ElseIf Not isKarikata AndAlso row.KashiInputKbn <> "1" Then
                Exit Sub
            End If

            '借方の税区分（デフォルト）
            Dim seikyuKbnK As ZaiFwSeikyuKbnData = If(SeikyuKbnData.Where(Function(d) d.SeikyuKbn = row.KariSeikyuKbn).FirstOrDefault, _
                    New ZaiFwSeikyuKbnData)
            ' A single entry's credit side follows its debit category, as SetKashiFurikae does. A
            ' credit line whose debit side is empty or another entry's follows its own.
            Dim seikyuKbnS As ZaiFwSeikyuKbnData = seikyuKbnK
            If Not isKarikata AndAlso (row.IsKariTanitsuUIKanriIDNull OrElse row.KariTanitsuUIKanriID <> row.KashiTanitsuUIKanriID) Then
                seikyuKbnS = If(SeikyuKbnData.Where(Function(d) d.SeikyuKbn = row.KashiSeikyuKbn).FirstOrDefault, New ZaiFwSeikyuKbnData)
            End If

            ' The empty branches fall through to the same-partner check below. Tax is added here
            ' only when the side does not omit the tax voucher and the control category is "2".
            ' The control category is looked up as seikyuKbnS above, and a
            ' default object stands in when no match is found.
            If isKarikata AndAlso row.KariIsZeigakuDenpyoOmit Then
            ElseIf Not isKarikata AndAlso row.KashiIsZeigakuDenpyoOmit Then
            ElseIf seikyuKbnS.ControlKbn <> "2" Then
            Else
                ' Each branch exits right after adding tax, so the same-entry block below cannot
                ' add it a second time.
                If isKarikata Then
                    Me.KariTotalKingaku = Me.KariTotalKingaku + row.KariShohizeiKingaku * sign
                    Exit Sub
                Else
                    Me.KashiTotalKingaku = Me.KashiTotalKingaku + row.KashiShohizeiKingaku * sign
                    Exit Sub
                End If
            End If
            '貸方と借方が同一取引先の場合
            If isKarikata AndAlso row.IsKashiTanitsuUIKanriIDNull Then
            ElseIf Not isKarikata AndAlso row.IsKariTanitsuUIKanriIDNull Then
            ElseIf row.IsKariTanitsuUIKanriIDNull OrElse _
                    row.IsKashiTanitsuUIKanriIDNull OrElse row.KariTanitsuUIKanriID <> row.KashiTanitsuUIKanriID Then
            Else
                ' Reached only when both sides belong to the same entry (equal, non-null IDs). Tax
                ' is added here when neither the debit category nor the credit category has
                ' control "2". Example: controls "1" and "3" add the side's tax, while a "2" on
                ' either side adds none here.
                Dim seikyuKbnD As ZaiFwSeikyuKbnData = If(SeikyuKbnData.Where(Function(d) d.SeikyuKbn = row.KashiSeikyuKbn).FirstOrDefault, _
                    New ZaiFwSeikyuKbnData)
                If seikyuKbnK.ControlKbn <> "2" AndAlso seikyuKbnD.ControlKbn <> "2" Then
                    If isKarikata Then
                        '借方累計金額に計算した消費税を加算
                        Me.KariTotalKingaku = Me.KariTotalKingaku + row.KariShohizeiKingaku * sign
                    Else
                        '貸方累計金額に計算した消費税を加算
                        Me.KashiTotalKingaku = Me.KashiTotalKingaku + row.KashiShohizeiKingaku * sign
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 登録された付替伝票データの処理
    ''' </summary>
    Private Sub UpdateFurikaeDenpyo(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal befRowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)


        ' befRow stays Nothing for a new row, which makes CalcRuikeiKingaku skip the back-out
        ' step.
        Dim befRow As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow = Nothing
        Dim row As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow
        Dim isMenzei As Boolean

        row = FurikaeData.C_ZaiFurikaeInfo.FindByMeisaiID(CurrentDenpyoIndex + 1)
        If row IsNot Nothing Then
            ' The old values are copied into a row from a fresh, separate table, so later writes
            ' to row leave this snapshot unchanged.
            befRow = New CZaiFurikaeInfoData().C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow
            befRow.ItemArray = row.ItemArray
        End If

        '消費税判定処理（画面両方とも呼び出す必要アリ）
        isMenzei = ShohizeiSetting.GetShohizeiSetting(rowTannitsu.DenpyoDate).IsMenzei

        ' A single entry keeps both sides in one row with TanitsuFukugoKbn 0.
        If InputType = TorihikiType.Tanisu Then

            If row Is Nothing Then
                '最後の行に新規伝票としてデータを登録
                row = FurikaeData.C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow
                ' MeisaiID is CurrentDenpyoIndex + 1, keeping it aligned with the row position
                ' that SetCurrentDenpyoIndex reads.
                row.MeisaiID = CurrentDenpyoIndex + 1       '付替データセットの各ID
                row.TanitsuFukugoKbn = 0                    '付替伝票一行を作る

                FurikaeData.C_ZaiFurikaeInfo.AddC_ZaiFurikaeInfoRow(row)
            End If

            'チェック処理は問題なしとみなして付替伝票データに登録
            SetKariFurikae(row, rowTannitsu, isMenzei)                   '借方フィールドセット
            SetKashiFurikae(row, rowTannitsu, isMenzei)                  '貸方フィールドセット

        Else
            If row Is Nothing Then
                '最後の行に新規伝票としてデータを登録
                row = FurikaeData.C_ZaiFurikaeInfo.NewC_ZaiFurikaeInfoRow
                row.TanitsuFukugoKbn = 1                    '付替複合伝票の枝行を作る

                Dim cnt As Integer
                cnt = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("COUNT(MeisaiID)", "TanitsuFukugoKbn = 1"))
                ' The first compound line takes CurrentDenpyoIndex + 1 and is appended at the end.
                If cnt = 0 Then
                    row.MeisaiID = CurrentDenpyoIndex + 1       '付替データセットの各ID
                    FurikaeData.C_ZaiFurikaeInfo.AddC_ZaiFurikaeInfoRow(row)
                Else
                    ' Later compound lines go directly after the highest MeisaiID among lines of
                    ' the same side, using the debit or credit filter.
                    Dim flt As String = FilterFukugoKari
                    If InputType = TorihikiType.FukugoKashi Then
                        flt = FilterFukugoKashi
                    End If
                    Dim maxMeisaiID As Integer = NInt(FurikaeData.C_ZaiFurikaeInfo.Compute("MAX(MeisaiID)", flt))
                    row.MeisaiID = maxMeisaiID + 1
                    Dim rowsOuter As New List(Of CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow)
                    ' Every row after that point moves up by one. Renumbering runs in descending
                    ' order so that no two rows ever share a MeisaiID, which serves as the key for
                    ' FindByMeisaiID. Example: with IDs 1 to 4 and the last debit line at 3, row 4
                    ' becomes 5 and the new row gets 4.
                    For Each r As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In FurikaeData.C_ZaiFurikaeInfo.Select(String.Format("{0} < MeisaiID", maxMeisaiID), "MeisaiID DESC")
                        rowsOuter.Add(r)
                    Next
                    If rowsOuter.Count > 0 Then
                        For Each r As CZaiFurikaeInfoData.C_ZaiFurikaeInfoRow In rowsOuter
                            r.MeisaiID = r.MeisaiID + 1
                        Next
                        ' InsertAt takes a zero-based position, so position maxMeisaiID lies just
                        ' after the row with that ID, keeping positions matched to IDs.
                        FurikaeData.C_ZaiFurikaeInfo.Rows.InsertAt(row, maxMeisaiID)
                    Else
                        FurikaeData.C_ZaiFurikaeInfo.AddC_ZaiFurikaeInfoRow(row)
                    End If
                End If
            End If
            'チェック処理は問題なしとみなして付替伝票データに登録
            If InputType = TorihikiType.FukugoKari Then
                SetKariFurikae(row, rowTannitsu, isMenzei)                 '借方フィールドセット
            ElseIf InputType = TorihikiType.FukugoKashi Then
                SetKashiFurikae(row, rowTannitsu, isMenzei)                '貸方フィールドセット
            End If
        End If

        ' When no previous entry row is passed, the new entry's date is used for both dates.
        CalcRuikeiKingaku(row, befRow, If(befRowTannitsu IsNot Nothing, befRowTannitsu.DenpyoDate, rowTannitsu.DenpyoDate))

    End Sub
#End Region


End Class
