' Copies the current contents of the slip input area into the single-entry row passed in and
' returns that same row, so the caller's row is changed in place. The steps run in a fixed order.
' First a snapshot of the incoming row is taken. Then the settlement class, date and period,
' accounts, sub-accounts, departments, tax classes, amounts, memo, sticky note and confirmation
' mark are written from the controls. Tax amounts from CallZeigakuShiwakeBunri then decide the tax
' overwrite flag. Last, for the two compound input types, the fixed side of the entry is filled or
' restored, overriding what earlier steps wrote there.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.MainMenu
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Partial Public Class frmZaiSwFurikaeDenpyoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "基本動作関連"
    ''' <summary>現在の分割単一値から、新しい伝票用データセットを作成</summary>
    ''' <param name="rowTannitsu">分割単一値</param>
    ''' <returns>伝票用データセット</returns>
    Private Function GetInputAreaTannitsuDenpyo(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' Snapshot of the row as it stood before this method changed it. It stays Nothing in Add
        ' mode and for the Tanisu input type, and it is read only in the non-Add branches at the
        ' end.
        Dim CurrentItemRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        CurrentItemRow = Nothing

        If Me.CurrentInputAreaMode <> InputAreaMode.Add AndAlso InputType <> TorihikiType.Tanisu Then
            ' The snapshot lives in a fresh, separate table row, so later writes to rowTannitsu do
            ' not alter it.
            CurrentItemRow = New CZaiTannitsuInfoData().C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow
            ' Taken before any field is overwritten, so the restore steps for the compound types
            ' put back the stored values rather than values copied from the controls.
            CurrentItemRow.ItemArray = rowTannitsu.ItemArray
        End If

        ' The settlement class has three outcomes. Month 13 gives "2". Any other month with the
        ' settlement box showing "決" gives "1". Everything else gives "0" with a null name.
        If txtDenpyoDateMonth.CalculateValue = 13 Then
            '13月データの場合は、決算伝票
            '決算伝票であることは決算仕訳区分にて持つ
            rowTannitsu.KessanKbn = "2"
            rowTannitsu.KessanKbnName = "決"
        ElseIf txtDenpyoDateMonth.CalculateValue <> 13 AndAlso txtKessanKbn.Text = "決" Then
            rowTannitsu.KessanKbn = "1"
            rowTannitsu.KessanKbnName = "決"
        Else
            rowTannitsu.KessanKbn = "0"
            rowTannitsu.SetKessanKbnNameNull()
        End If

        'Filterは、月初修正仕訳を表示しないだけであって、データ自体は存在する
        rowTannitsu.NDenpyoNumber = txtDenpyoNumber.DBValue
        ' The year is derived from the full date built from month and day, while month and day are
        ' stored as the controls' DB values. For month 13 the date comes from
        ' GetDenpyoDateNenGappi, not from a calendar month.
        Dim DenpyoDate As Date = GetDenpyoDateNenGappi(txtDenpyoDateMonth.CalculateValue, txtDenpyoDateDay.CalculateValue)
        rowTannitsu.NDenpyoYear = DenpyoDate.Year
        rowTannitsu.NDenpyoMonth = txtDenpyoDateMonth.DBValue
        rowTannitsu.NDenpyoDay = txtDenpyoDateDay.DBValue
        rowTannitsu.NDenpyoDate = DenpyoDate

        '会計期間を考慮した月数
        If txtDenpyoDateMonth.CalculateValue = 13 Then
            ' Month 13 is pinned to period 13 rather than passed to GetTsukisu.
            rowTannitsu.NTsukisu = 13
        Else
            rowTannitsu.NTsukisu = GetTsukisu(txtDenpyoDateMonth.CalculateValue, txtDenpyoDateDay.CalculateValue)
        End If

        rowTannitsu.NNaibuTorihikiKbn = chkNaibuTorihikiKbn.Checked

        '借方
        If InputType = TorihikiType.FukugoKashi Then
            '複合仕訳の場合は、中断しているの科目データから取ってくる必要がある
            rowTannitsu.NKariKamokuNaibuID = ShokutiKamokuNaibuID
        Else
            ' For every input type except the compound debit case, the debit account ID comes from
            ' the account control. Code and name below are always taken from the controls, even in
            ' the compound case.
            rowTannitsu.NKariKamokuNaibuID = uclKariKamokuCode.GetNaibuIDDBValue
        End If
        rowTannitsu.NKariKamokuCode = uclKariKamokuCode.DBValue
        rowTannitsu.NKariKamokuName = txtKariKamokuHyojiName.Text

        Dim KariKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKariKamokuCode.GetSelectRow
        ' Sub-account values are copied only when an account row is selected and that row has
        ' HojoShiyoKbn set. Otherwise the sub-account is cleared to ID 0 with null code and name.
        If Not KariKamokuRow Is Nothing AndAlso KariKamokuRow.HojoShiyoKbn Then
            rowTannitsu.KariHojoNaibuID = NullReplace.NInt(uclKariHojoCode.GetNaibuIDDBValue)
            rowTannitsu.NKariHojoCode = uclKariHojoCode.DBValue
            rowTannitsu.NKariHojoName = txtKariHojoHyojiName.Text
        Else
            rowTannitsu.KariHojoNaibuID = 0
            rowTannitsu.NKariHojoCode = DBNull.Value
            rowTannitsu.NKariHojoName = DBNull.Value
        End If

        '貸方
        If InputType = TorihikiType.FukugoKari Then
            '複合仕訳の場合は、中断しているの科目データから取ってくる必要がある
            rowTannitsu.NKashiKamokuNaibuID = ShokutiKamokuNaibuID
        Else
            ' Mirrors the debit side: the credit account ID comes from the control unless the
            ' input type is the compound credit case.
            rowTannitsu.NKashiKamokuNaibuID = uclKashiKamokuCode.GetNaibuIDDBValue
        End If
        rowTannitsu.NKashiKamokuCode = uclKashiKamokuCode.DBValue
        rowTannitsu.NKashiKamokuName = txtKashiKamokuHyojiName.Text

        Dim KashiKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = uclKashiKamokuCode.GetSelectRow
        ' Same sub-account rule as the debit side: the values are copied only when a selected
        ' account uses sub-accounts, and cleared otherwise.
        If Not KashiKamokuRow Is Nothing AndAlso KashiKamokuRow.HojoShiyoKbn Then
            rowTannitsu.KashiHojoNaibuID = NullReplace.NInt(uclKashiHojoCode.GetNaibuIDDBValue)
            rowTannitsu.NKashiHojoCode = uclKashiHojoCode.DBValue
            rowTannitsu.NKashiHojoName = txtKashiHojoHyojiName.Text
        Else
            rowTannitsu.KashiHojoNaibuID = 0
            rowTannitsu.NKashiHojoCode = DBNull.Value
            rowTannitsu.NKashiHojoName = DBNull.Value
        End If

        ' When neither departments nor projects are in use, the department fields keep whatever
        ' values the incoming row already held.
        If IsUseBumon() OrElse IsUseProject() Then
            '部門使用またはプロジェクト使用の場合のみ
            rowTannitsu.NKariBumonNaibuID = uclKariBumonCode.GetNaibuIDDBValue
            rowTannitsu.NKariBumonCode = uclKariBumonCode.DBValue
            rowTannitsu.NKashiBumonNaibuID = uclKashiBumonCode.GetNaibuIDDBValue
            rowTannitsu.NKashiBumonCode = uclKashiBumonCode.DBValue
        End If

        ' Relies on DenpyoDate having been written above; moving this check earlier would test the
        ' row's previous date.
        If IsUseShohizei(rowTannitsu.DenpyoDate) Then
            ' In the compound debit case the debit tax classes are fixed codes and no display
            ' names are set. The same values are written again at the end in Add mode.
            If InputType = TorihikiType.FukugoKashi Then
                rowTannitsu.NKariInputKbn = "0"
                rowTannitsu.NKariZeiritsuKbn = "0"
                rowTannitsu.NKariKazeiKbn = "0"
                rowTannitsu.NKariSeikyuKbn = "2"
            Else
                ' Tax classes, codes and display names come straight from the debit-side controls.
                rowTannitsu.NKariInputKbn = uclKariInputKbn.DBValue
                rowTannitsu.NKariInputKbnName = uclKariInputKbn.GetInputKbnName
                rowTannitsu.NKariZeiritsuKbn = uclKariZeiritsuKbn.DBValue
                '警告メッセージロジック用税率区分はNullテキストを非表示文字と設計
                'DBValue == 0 時のみ
                If uclKariZeiritsuKbn.DBValue Is DBNull.Value OrElse uclKariZeiritsuKbn.DBValue.Equals("0") Then
                    rowTannitsu.SetKariZeiritsuKbnNameNull()
                Else
                    rowTannitsu.NKariZeiritsuKbnName = uclKariZeiritsuKbn.DisplayText
                End If
                rowTannitsu.NKariKazeiKbn = uclKariKazeiKbn.DBValue
                rowTannitsu.NKariKazeiKbnName = uclKariKazeiKbn.GetKazeiKbnName
                rowTannitsu.NKariSeikyuKbn = uclKariSeikyuKbn.DBValue
                rowTannitsu.NKariSeikyuKbnCode = uclKariSeikyuKbn.Code
                rowTannitsu.NKariSeikyuKbnName = uclKariSeikyuKbn.GetSeikyuKbnName
            End If

            ' Mirror of the debit rule: the compound credit case gets fixed credit tax codes.
            If InputType = TorihikiType.FukugoKari Then
                rowTannitsu.NKashiInputKbn = "0"
                rowTannitsu.NKashiZeiritsuKbn = "0"
                rowTannitsu.NKashiKazeiKbn = "0"
                rowTannitsu.NKashiSeikyuKbn = "2"
            Else
                ' Tax classes, codes and display names come straight from the credit-side
                ' controls.
                rowTannitsu.NKashiInputKbn = uclKashiInputKbn.DBValue
                rowTannitsu.NKashiInputKbnName = uclKashiInputKbn.GetInputKbnName
                rowTannitsu.NKashiZeiritsuKbn = uclKashiZeiritsuKbn.DBValue
                '警告メッセージロジック用税率区分はNullテキストを非表示文字と設計
                'DBValue == 0 時のみ
                If uclKashiZeiritsuKbn.DBValue Is DBNull.Value OrElse uclKashiZeiritsuKbn.DBValue.Equals("0") Then
                    rowTannitsu.SetKashiZeiritsuKbnNameNull()
                Else
                    rowTannitsu.NKashiZeiritsuKbnName = uclKashiZeiritsuKbn.DisplayText
                End If
                rowTannitsu.NKashiKazeiKbn = uclKashiKazeiKbn.DBValue
                rowTannitsu.NKashiKazeiKbnName = uclKashiKazeiKbn.GetKazeiKbnName
                rowTannitsu.NKashiSeikyuKbn = uclKashiSeikyuKbn.DBValue
                rowTannitsu.NKashiSeikyuKbnCode = uclKashiSeikyuKbn.Code
                rowTannitsu.NKashiSeikyuKbnName = uclKashiSeikyuKbn.GetSeikyuKbnName
            End If

        Else

            ' With consumption tax off for this date, both sides take their tax classes from the
            ' default settings, whatever the input type. Only code and name for the billing class
            ' are looked up afterwards.
            Dim ShohizeiDefaultData As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)
            rowTannitsu.KariKazeiKbn = ShohizeiDefaultData.KariKazeiKbn
            rowTannitsu.KariSeikyuKbn = ShohizeiDefaultData.KariSeikyuKbn
            rowTannitsu.KariInputKbn = ShohizeiDefaultData.KariInputKbn
            rowTannitsu.KariZeiritsuKbn = ShohizeiDefaultData.KariZeiritsuKbn

            rowTannitsu.KashiKazeiKbn = ShohizeiDefaultData.KashiKazeiKbn
            rowTannitsu.KashiSeikyuKbn = ShohizeiDefaultData.KashiSeikyuKbn
            rowTannitsu.KashiInputKbn = ShohizeiDefaultData.KashiInputKbn
            rowTannitsu.KashiZeiritsuKbn = ShohizeiDefaultData.KashiZeiritsuKbn

            ' The lookup matches classification "0" for the debit side, plus the debit transaction
            ' class and the billing class just set. The first match supplies the code and display
            ' name.
            Dim SeikyukbnKari As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.BunruiKbn = "0" AndAlso x.TorihikiNaibuID = rowTannitsu.KariTorihikiKbnNaibuID AndAlso x.NaibuID = rowTannitsu.KariSeikyuKbn)
            If Not SeikyukbnKari Is Nothing Then
                rowTannitsu.KariSeikyuKbnCode = SeikyukbnKari.Code
                rowTannitsu.KariSeikyuKbnName = SeikyukbnKari.HyojiName
            Else
                ' With no match the code becomes null but the name becomes an empty string rather
                ' than null.
                rowTannitsu.SetKariSeikyuKbnCodeNull()
                rowTannitsu.KariSeikyuKbnName = String.Empty
            End If
            ' Same lookup for the credit side, using classification "1" and the credit transaction
            ' class.
            Dim SeikyukbnKashi As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(x) x.BunruiKbn = "1" AndAlso x.TorihikiNaibuID = rowTannitsu.KashiTorihikiKbnNaibuID AndAlso x.NaibuID = rowTannitsu.KashiSeikyuKbn)
            If Not SeikyukbnKashi Is Nothing Then
                rowTannitsu.KashiSeikyuKbnCode = SeikyukbnKashi.Code
                rowTannitsu.KashiSeikyuKbnName = SeikyukbnKashi.HyojiName
            Else
                rowTannitsu.SetKashiSeikyuKbnCodeNull()
                rowTannitsu.KashiSeikyuKbnName = String.Empty
            End If
        End If

        '消費税区分、税額
        rowTannitsu.NShohizeiTorihikiKbn = txtShohizeiKbn.DBValue
        ' The tax class and tax amount are always taken from the form, whichever tax branch ran
        ' above.
        rowTannitsu.NShohizeiKingaku = txtShohizeigaku.DBValue

        '税抜金額は仕入/売上以外の非課税取引は表示しない。
        '仕入/売上以外の非課税取引は画面項目が非表示なので税込金額が自動セットされる。
        '仕入/売上以外の非課税取引は消費税額が自動計算されない為税抜金額を送出しない。
        '税抜金額使用フラグ
        Dim IsZeinukiUse As Boolean
        ' InputKbn was set in the tax block above, so this flag reflects either the controls or
        ' the defaults. Value "1" on either side turns it on.
        If rowTannitsu.KariInputKbn = "1" OrElse
                rowTannitsu.KashiInputKbn = "1" Then
            IsZeinukiUse = True
        Else
            IsZeinukiUse = False
        End If

        ' The tax-excluded amount is stored only when its field is visible and the flag is on. For
        ' example, a visible tax-excluded field with debit InputKbn "1" stores txtZeinukiKingaku.
        ' A hidden field stores txtKingaku even if the flag is on.
        If txtZeinukiKingaku.Visible AndAlso IsZeinukiUse Then
            '税込と税別の同時入力が可能な場合（消費税を使用する設定だが機能提供範囲仕入/売上対象以外は税抜が表示されない）
            rowTannitsu.NKingaku = txtZeinukiKingaku.DBValue
        Else
            rowTannitsu.NKingaku = txtKingaku.DBValue
        End If

        '摘要項目
        rowTannitsu.NTekiyo = uclTekiyo.DBValue
        ' Memo text and sticky-note title and body are copied as shown on the form.
        rowTannitsu.NTokureiName = txtKakuchoTekiyo.DBValue
        rowTannitsu.NFusenTitle = uclFusen.ClipNoteTitleText
        rowTannitsu.NFusenText = uclFusen.ClipNoteText
        ' Colours map to codes "0" to "3". NONE leaves the colour null and the note kept. DELETE
        ' leaves the colour null and sets the delete flag. Any other value leaves both fields as
        ' they were.
        Select Case uclFusen.ClipNoteColorType
            Case ZaiFwConst.ClipNoteColorType.YELLOW
                rowTannitsu.FusenColorKbn = "0"
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.RED
                rowTannitsu.FusenColorKbn = "1"
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.GREEN
                rowTannitsu.FusenColorKbn = "2"
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.BLUE
                rowTannitsu.FusenColorKbn = "3"
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.NONE
                rowTannitsu.SetFusenColorKbnNull()
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.DELETE
                rowTannitsu.SetFusenColorKbnNull()
                rowTannitsu.FusenDeleteKbn = True
        End Select

        '確認マーク
        If uclKakuninMark.GetKakuninMarkNaibuID = -1 Then
            '選択なしの原本内部IDが-1である
            rowTannitsu.SetKakuninMarkNaibuIDNull()
            rowTannitsu.SetKakuninMarkNameNull()
        Else
            '選択なし以外
            rowTannitsu.NKakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID
            ' The mark name is taken from the control's DBValue, alongside its internal ID.
            rowTannitsu.NKakuninMarkName = uclKakuninMark.DBValue
        End If

        '消費税額自動計算明細を0円にする
        If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse
           Me.CurrentInputAreaMode = InputAreaMode.Insert OrElse
           CurrentShiwakeRow Is Nothing Then
            '追加モード or  挿入モード or 行が選択されていない（追加モードと同じ表示）
            '表示情報からマスタに登録されている初期値を表示
            rowTannitsu.IsZeigakuDenpyoOmit = Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn
        Else
            '上記以外の場合は、選択されている明細行を参照
            rowTannitsu.NIsZeigakuDenpyoOmit = CurrentShiwakeRow.NIsZeigakuDenpyoOmit
        End If

        'ユーザの消費税額変更可能状態を取得
        '表示部の税額編集可能ユーザ権限を取得する方法がないためフォーム処理を利用
        Dim OutputDataKBS411 As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(False, Nothing)
        ' Only the first row of the returned table is read, so the call must return at least one
        ' slip row.
        Dim drKbs411 As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
        drKbs411 = OutputDataKBS411.CShiwakeDs.M_ZaiShiwakeDenpyo(0)

        ' These per-side amounts feed the zero-tax test below, which requires all four tax figures
        ' to be 0.
        rowTannitsu.KariHasseigaku = drKbs411.KariHasseigaku
        rowTannitsu.KariKariUkeShohizei = drKbs411.KariKariUkeShohizei
        rowTannitsu.KariKariBaraiShohizei = drKbs411.KariKariBaraiShohizei

        ' Credit-side counterparts of the amounts above.
        rowTannitsu.KashiHasseigaku = drKbs411.KashiHasseigaku
        rowTannitsu.KashiKariUkeShohizei = drKbs411.KashiKariUkeShohizei
        rowTannitsu.KashiKariBaraiShohizei = drKbs411.KashiKariBaraiShohizei


        '上書き情報をセット
        rowTannitsu.IsZeigakuOverWrite =
            txtShohizeigaku.UseOverWrite AndAlso
            txtShohizeigaku.IsOverWrite AndAlso
            txtShohizeigaku.ReadOnly = False '消費税の非表示や連動を優先

        ' The overwrite flag is forced on only when all of these hold: the flag starts off, the
        ' omit flag is set, either side has InputKbn "1", Kingaku is non-zero, all four tax
        ' amounts are 0, and neither KazeiKbn is in KazeiKbnKamotsuList. For example, Kingaku
        ' 10000 with every tax amount 0 and debit InputKbn "1" sets the flag to True.
        If rowTannitsu.IsZeigakuOverWrite = False Then
            '上書き変更が行われていない場合

            '消費税額自動計算明細を0円から、0円以外へ変更すると新値の消費税額が
            '消費税額手動変更明細となる事象への対処
            '消費税額自動計算明細の場合、消費税額は0円固定となる為、
            '消費税額自動計算明細かつ、上長者変更が必要でない場合に、
            '消費税額手動変更明細へ変更されるロジックがある。
            '税率区分、計算科目等非表示項目も消費税額自動計算明細と
            '同じ設定になる関係上行挿入時はデフォルトの消費税額自動計算明細と同じ
            '動作により消費税額手動変更に設定されてしまう。
            '上位ユーザの変更時は手動設定時消費税額の編集が可能なので
            '行挿入時は消費税額手動変更明細を選択していても消費税額自動計算明細に
            '戻されてしまうフォーム処理対応中の動作として上長者権限（有）の場合に
            '消費税額自動計算明細に設定される場合は変更対象外とする。

            If rowTannitsu.IsZeigakuDenpyoOmit = True Then
                '消費税額自動計算明細の場合
                If rowTannitsu.KariInputKbn = "1" OrElse
                    rowTannitsu.KashiInputKbn = "1" Then
                    '借方、貸方に課税の場合に消費税額手動変更明細を作成する

                    If rowTannitsu.Kingaku <> 0 AndAlso
                        rowTannitsu.KariKariUkeShohizei = 0 AndAlso
                        rowTannitsu.KariKariBaraiShohizei = 0 AndAlso
                        rowTannitsu.KashiKariUkeShohizei = 0 AndAlso
                        rowTannitsu.KashiKariBaraiShohizei = 0 AndAlso
                        Not KazeiKbnKamotsuList.Contains(rowTannitsu.KariKazeiKbn) AndAlso
                        Not KazeiKbnKamotsuList.Contains(rowTannitsu.KashiKazeiKbn) Then

                        '０からの消費税額自動計算明細を上書き
                        '上長者変更しない
                        rowTannitsu.IsZeigakuOverWrite = True

                    End If


                End If
            Else
                '消費税額手動変更明細の場合

                '変更なし
            End If
        End If

        '変更しない要素を設定
        If InputType = TorihikiType.FukugoKari Then
            '複合貸の場合
            If CurrentInputAreaMode = InputAreaMode.Add Then
                '追加の場合は貸方にあらかじめ存在する明細を設定
                rowTannitsu.NKashiKamokuNaibuID = ShokutiKamokuNaibuID
                ' This runs after every earlier step, so in Add mode the credit account, names and
                ' tax classes written from the controls are replaced by the fixed account row and
                ' fixed codes. Credit sub-account and department are not touched here.
                rowTannitsu.NKashiKamokuCode = ShokuchiKamokuRow.NKamokuCode
                rowTannitsu.NKashiKamokuName = ShokuchiKamokuRow.NHyojiName
                rowTannitsu.NKashiInputKbn = "0"
                rowTannitsu.NKashiZeiritsuKbn = "0"
                rowTannitsu.NKashiKazeiKbn = "0"
                rowTannitsu.NKashiSeikyuKbn = "2"
                ' The billing class code is stored as the integer 2, converted from the string
                ' "2".
                rowTannitsu.NKashiSeikyuKbnCode = CInt("2")
            Else
                '編集中は複合貸を変更しないのでキープ
                rowTannitsu.NKashiKamokuNaibuID = CurrentItemRow.NKashiKamokuNaibuID
                ' Every credit-side field is put back from the snapshot taken at the start,
                ' undoing the values copied from the controls. The fixed side therefore cannot
                ' change while a line is being edited.
                rowTannitsu.NKashiHojoNaibuID = CurrentItemRow.NKashiHojoNaibuID
                rowTannitsu.NKashiBumonNaibuID = CurrentItemRow.NKashiBumonNaibuID
                rowTannitsu.NKashiKamokuCode = CurrentItemRow.NKashiKamokuCode
                rowTannitsu.NKashiHojoCode = CurrentItemRow.NKashiHojoCode
                rowTannitsu.NKashiBumonCode = CurrentItemRow.NKashiBumonCode
                rowTannitsu.NKashiInputKbn = CurrentItemRow.NKashiInputKbn
                rowTannitsu.NKashiZeiritsuKbn = CurrentItemRow.NKashiZeiritsuKbn
                rowTannitsu.NKashiKazeiKbn = CurrentItemRow.NKashiKazeiKbn
                rowTannitsu.NKashiSeikyuKbn = CurrentItemRow.NKashiSeikyuKbn
                rowTannitsu.NKashiKamokuName = CurrentItemRow.NKashiKamokuName
                rowTannitsu.NKashiHojoName = CurrentItemRow.NKashiHojoName
                rowTannitsu.NKashiInputKbnName = CurrentItemRow.NKashiInputKbnName
                rowTannitsu.NKashiZeiritsuKbnName = CurrentItemRow.NKashiZeiritsuKbnName
                rowTannitsu.NKashiKazeiKbnName = CurrentItemRow.NKashiKazeiKbnName
                rowTannitsu.NKashiSeikyuKbnName = CurrentItemRow.NKashiSeikyuKbnName
                rowTannitsu.NKashiSeikyuKbnCode = CurrentItemRow.NKashiSeikyuKbnCode
            End If
        ElseIf InputType = TorihikiType.FukugoKashi Then
            '複合借の場合
            If CurrentInputAreaMode = InputAreaMode.Add Then
                '追加の場合は借方にあらかじめ存在する明細を設定
                rowTannitsu.NKariKamokuNaibuID = ShokutiKamokuNaibuID
                ' Mirror of the compound credit case for the debit side: in Add mode the debit
                ' side is overwritten with the fixed account row and fixed codes.
                rowTannitsu.NKariKamokuCode = ShokuchiKamokuRow.NKamokuCode
                rowTannitsu.NKariKamokuName = ShokuchiKamokuRow.NHyojiName
                rowTannitsu.NKariInputKbn = "0"
                rowTannitsu.NKariZeiritsuKbn = "0"
                rowTannitsu.NKariKazeiKbn = "0"
                rowTannitsu.NKariSeikyuKbn = "2"
                ' Stored as the integer 2, the same as the credit-side case.
                rowTannitsu.NKariSeikyuKbnCode = CInt("2")
            Else
                '編集中は複合借を変更しないのでキープ
                rowTannitsu.NKariKamokuNaibuID = CurrentItemRow.NKariKamokuNaibuID
                ' Every debit-side field is restored from the snapshot, so edits to the fixed
                ' debit side made through the controls are discarded.
                rowTannitsu.NKariHojoNaibuID = CurrentItemRow.NKariHojoNaibuID
                rowTannitsu.NKariBumonNaibuID = CurrentItemRow.NKariBumonNaibuID
                rowTannitsu.NKariKamokuCode = CurrentItemRow.NKariKamokuCode
                rowTannitsu.NKariHojoCode = CurrentItemRow.NKariHojoCode
                rowTannitsu.NKariBumonCode = CurrentItemRow.NKariBumonCode
                rowTannitsu.NKariInputKbn = CurrentItemRow.NKariInputKbn
                rowTannitsu.NKariZeiritsuKbn = CurrentItemRow.NKariZeiritsuKbn
                rowTannitsu.NKariKazeiKbn = CurrentItemRow.NKariKazeiKbn
                rowTannitsu.NKariSeikyuKbn = CurrentItemRow.NKariSeikyuKbn
                rowTannitsu.NKariKamokuName = CurrentItemRow.NKariKamokuName
                rowTannitsu.NKariHojoName = CurrentItemRow.NKariHojoName
                rowTannitsu.NKariInputKbnName = CurrentItemRow.NKariInputKbnName
                rowTannitsu.NKariZeiritsuKbnName = CurrentItemRow.NKariZeiritsuKbnName
                rowTannitsu.NKariKazeiKbnName = CurrentItemRow.NKariKazeiKbnName
                rowTannitsu.NKariSeikyuKbnName = CurrentItemRow.NKariSeikyuKbnName
                rowTannitsu.NKariSeikyuKbnCode = CurrentItemRow.NKariSeikyuKbnCode
            End If
        End If

        ' The returned row is the same instance that was passed in, not the snapshot.
        Return rowTannitsu
    End Function

#End Region

End Class
