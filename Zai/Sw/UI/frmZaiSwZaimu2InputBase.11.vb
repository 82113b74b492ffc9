' Moves one journal entry between a stored voucher row and the form's input area, in both
' directions. ShowInputAreaShiwakeDenpyo fills the controls from a voucher row, and
' GetInputAreaTannitsuDenpyo reads them back into a single-entry row. Both map month 13 to closing
' class "2". Both handle the debit and credit accounts before their sub-accounts, and both touch
' departments and tax classes only when those features are in use. Display rebuilds the tax amount
' from the stored per-side tax fields. Read-back takes the per-side amounts from class fields set
' elsewhere, then decides whether the tax amount is stored as overwritten.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Attribute


Partial Public Class frmZaiSwZaimu2InputBase
    Inherits frmZaiSwShiwakeInputBase

    'サイレント登録で使用する
    '未反映消費税額

    ''' <summary>
    ''' 入力エリアに仕訳伝票の内容を設定
    ''' </summary>
    ''' <param name="rowShiwake">仕訳伝票データTableのRowオブジェクト</param>
    ''' <remarks></remarks>
    Protected Sub ShowInputAreaShiwakeDenpyo(ByVal rowShiwake As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow)
        ' Clears error marks and tax tab-stop state first, so nothing from the entry shown before
        ' carries over to this one.
        Me.ClearErrorInputArea(True)

        Me.ClearShohizeiTabStopKbn()

        If rowShiwake.DeleteKbn Then
            txtDeleteKbn.Text = "削"
        Else
            txtDeleteKbn.Text = String.Empty
        End If

        '決算が1か2の場合
        If rowShiwake.KessanKbn = "1" OrElse rowShiwake.KessanKbn = "2" Then
            ' Closing classes "1" and "2" show the same mark; only "2" also changes the month
            ' shown below.
            txtKessanKbn.Text = "決"
        Else
            txtKessanKbn.Text = String.Empty
        End If

        txtDenpyoNumber.DBValue = rowShiwake.NDenpyoNumber

        '月日
        If rowShiwake.KessanKbn = "2" Then
            ' Month 13 stands for closing class "2", and GetInputAreaTannitsuDenpyo turns 13 back
            ' into "2". The day still comes from the real DenpyoDate.
            txtDenpyoDateMonth.DBValue = 13
        Else
            txtDenpyoDateMonth.DBValue = rowShiwake.DenpyoDate.Month
        End If
        txtDenpyoDateDay.DBValue = rowShiwake.DenpyoDate.Day

        ' ValidDate keeps the real voucher date even when the month box shows 13.
        ValidDate = rowShiwake.DenpyoDate

        chkNaibuTorihikiKbn.Checked = rowShiwake.NaibuTorihikiKbn

        '勘定科目を選択して、リンク情報を更新
        uclKariKamokuCode.SetNaibuIDDBValue(rowShiwake.NKariKamokuNaibuID)
        ' Each account is set and its links refreshed before its sub-account is handled, because
        ' the sub-account blocks below test Enabled after these refreshes.
        Me.RefleshLinkByKariKamoku(False)
        uclKashiKamokuCode.SetNaibuIDDBValue(rowShiwake.NKashiKamokuNaibuID)
        Me.RefleshLinkByKashiKamoku(False)

        '表示・非表示をGUIコントロール動作で行えなかったため
        '各自画面カスタマイズ時に修正するとして対応

        '借方補助科目をセット
        If uclKariHojoCode.Enabled Then
            ' The stored sub-account ID is shown only if the control is enabled after the account
            ' refresh; otherwise it is not put on screen.
            uclKariHojoCode.SetNaibuIDDBValue(rowShiwake.NKariHojoNaibuID)
            Me.RefleshLinkByKariHojo(False, True)
        End If

        '貸方補助科目をセット
        If uclKashiHojoCode.Enabled Then
            uclKashiHojoCode.SetNaibuIDDBValue(rowShiwake.NKashiHojoNaibuID)
            Me.RefleshLinkByKashiHojo(False, True)
        End If

        '部門選択あり時
        If Me.IsUseBumon OrElse Me.IsUseProject Then
            ' Department IDs are shown when either departments or projects are in use; otherwise
            ' the controls keep their current values.
            uclKariBumonCode.SetNaibuIDDBValue(rowShiwake.NKariBumonNaibuID)
            uclKashiBumonCode.SetNaibuIDDBValue(rowShiwake.NKashiBumonNaibuID)
        End If

        '消費税機能利用ありの時
        If IsUseShohizei(Nothing) Then
            ' Tax classes are copied only when consumption tax is used; with it off the tax
            ' controls keep whatever they already held.
            uclKariInputKbn.DBValue = rowShiwake.NKariInputKbn
            uclKariZeiritsuKbn.DBValue = rowShiwake.NKariZeiritsuKbn
            uclKariKazeiKbn.DBValue = rowShiwake.NKariKazeiKbn
            uclKariSeikyuKbn.DBValue = rowShiwake.NKariSeikyuKbn
            uclKashiInputKbn.DBValue = rowShiwake.NKashiInputKbn
            uclKashiZeiritsuKbn.DBValue = rowShiwake.NKashiZeiritsuKbn
            uclKashiKazeiKbn.DBValue = rowShiwake.NKashiKazeiKbn
            uclKashiSeikyuKbn.DBValue = rowShiwake.NKashiSeikyuKbn
        End If

        '消費税額を再計算
        Dim shohizeigaku As Decimal = 0
        Dim kariSeikyuKbnData As ZaiFwSeikyuKbnData =
            GetSeikyuKbnData(rowShiwake.KariSeikyuKbn)
        ' GetSeikyuKbnData can return Nothing, so an empty object is put in its place so the
        ' ControlKbn tests below don't fail on a missing billing class.
        If kariSeikyuKbnData Is Nothing Then
            kariSeikyuKbnData = New ZaiFwSeikyuKbnData
        End If
        Dim kashiSeikyuKbnData As ZaiFwSeikyuKbnData =
            GetSeikyuKbnData(rowShiwake.KashiSeikyuKbn)
        If kashiSeikyuKbnData Is Nothing Then
            kashiSeikyuKbnData = New ZaiFwSeikyuKbnData
        End If
        '雑損失のコード = 1つしかないという前提の処理
        '一部科目に対応した請求区分では、
        '貸借区分が表示されている側ではなく、コードの方が圧倒的に高額な仮払or仮受消費税となるため
        'コードが2の方の貸借区分で仮払仮受を計算する
        If kariSeikyuKbnData.ControlKbn = "2" Then
            ' A debit billing class with ControlKbn "2" wins first, then a credit one; only if
            ' neither side has it does the input class decide which side's tax is used.
            shohizeigaku = rowShiwake.KariKariBaraiShohizei + rowShiwake.KariKariUkeShohizei
        ElseIf kashiSeikyuKbnData.ControlKbn = "2" Then
            shohizeigaku = rowShiwake.KashiKariBaraiShohizei + rowShiwake.KashiKariUkeShohizei
        Else
            ' Example: debit input class "0" and credit "1", with no ControlKbn "2" on either
            ' side, gives the credit KariBarai plus KariUke sum as the tax amount.
            If rowShiwake.KariInputKbn <> "0" Then
                shohizeigaku = rowShiwake.KariKariBaraiShohizei + rowShiwake.KariKariUkeShohizei
            Else
                shohizeigaku = rowShiwake.KashiKariBaraiShohizei + rowShiwake.KashiKariUkeShohizei
            End If
        End If

        '金額
        '雑損失請求区分選択中の場合
        If CheckSeikyuKbnControlKbn(SeikyuControlKbn.Zatsusonshi) Then
            ' For input class "1", the stored Kingaku is tax-exclusive: 1000 with tax 100 shows
            ' gross 1100 and net 1000. Otherwise Kingaku is the gross amount: 1100 with tax 100
            ' shows gross 1100 and net 1000.
            If rowShiwake.KariInputKbn = "1" OrElse rowShiwake.KashiInputKbn = "1" Then
                '行内消費税入力区分が外税の場合
                txtKingaku.DBValue = rowShiwake.Kingaku + shohizeigaku
                txtZeinukiKingaku.DBValue = rowShiwake.Kingaku
            Else
                '行内消費税入力区分が空白か内税の場合
                txtKingaku.DBValue = rowShiwake.NKingaku
                txtZeinukiKingaku.DBValue = rowShiwake.Kingaku - shohizeigaku
            End If
        Else
            ' Without that billing class only the gross box is filled, taken straight from the
            ' stored amount.
            txtKingaku.DBValue = rowShiwake.NKingaku
        End If

        ' Input class "1" on either side takes precedence over "2" on the other side; "0" or empty
        ' on both sides leaves the tax kind blank.
        If rowShiwake.KariInputKbn = "1" OrElse rowShiwake.KashiInputKbn = "1" Then
            '行内消費税入力区分が外税の場合
            txtShohizeiKbn.DBValue = "外"
        ElseIf rowShiwake.KariInputKbn = "2" OrElse rowShiwake.KashiInputKbn = "2" Then
            '行内消費税入力区分が内税の場合
            txtShohizeiKbn.DBValue = "内"
        Else
            '行内消費税入力区分が空白の場合
            txtShohizeiKbn.DBValue = String.Empty
        End If
        txtShohizeigaku.DBValue = shohizeigaku

        ' Restores the stored overwrite flag; GetInputAreaTannitsuDenpyo reads it back only
        ' together with UseOverWrite and a writable box.
        txtShohizeigaku.IsOverWrite = rowShiwake.IsZeigakuOverWrite

        KingakuAreaControl(True)
        uclTekiyo.DBValue = rowShiwake.NTekiyo
        '一度フリガナをクリアする
        uclTekiyo.ClearFurigana()

        txtKakuchoTekiyo.DBValue = rowShiwake.NTokureiName

        SetAdditionalInfoControl(0, lblAdditionalInfoInput)

        '確認マークID設定
        uclKakuninMark.SetKakuninMarkNaibuID(rowShiwake.KakuninMarkNaibuID)
    End Sub

    ''' <summary>
    ''' 入力エリアの内容を単一仕訳情報TableのRowオブジェクトへ設定
    ''' </summary>
    ''' <param name="rowTannitsu">単一仕訳情報データTableのRowオブジェクト</param>
    ''' <remarks></remarks>
    Protected Function GetInputAreaTannitsuDenpyo(
        ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) _
        As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow

        ' Example: month 3 with the closing mark shown gives class "1"; month 13 always gives "2",
        ' whatever the mark; anything else gives "0" with a null name.
        If txtDenpyoDateMonth.CalculateValue = 13 Then
            rowTannitsu.KessanKbn = "2"
            rowTannitsu.KessanKbnName = "決"
        ElseIf txtDenpyoDateMonth.CalculateValue <> 13 AndAlso
               txtKessanKbn.Text = "決" Then
            rowTannitsu.KessanKbn = "1"
            rowTannitsu.KessanKbnName = "決"
        Else
            rowTannitsu.KessanKbn = "0"
            rowTannitsu.SetKessanKbnNameNull()
        End If

        rowTannitsu.NDenpyoNumber = txtDenpyoNumber.DBValue

        ' The year and DenpyoDate come from GetDenpyoDateNenGappi, but the month and day are
        ' copied from the boxes, so DenpyoMonth can be 13 while DenpyoDate holds a real date.
        Dim denpyoDate As Date = Me.GetDenpyoDateNenGappi
        '伝票年
        rowTannitsu.DenpyoYear = denpyoDate.Year
        '伝票月
        rowTannitsu.NDenpyoMonth = txtDenpyoDateMonth.DBValue
        '伝票日
        rowTannitsu.NDenpyoDay = txtDenpyoDateDay.DBValue
        '伝票日付
        rowTannitsu.DenpyoDate = denpyoDate

        ' The closing month always counts as period 13; other months take their period from
        ' GetTsukisu on the voucher date.
        If rowTannitsu.DenpyoMonth = 13 Then
            rowTannitsu.Tsukisu = 13
        Else
            rowTannitsu.Tsukisu = Me.GetTsukisu(rowTannitsu.DenpyoDate)
        End If
        rowTannitsu.NNaibuTorihikiKbn = chkNaibuTorihikiKbn.Checked
        rowTannitsu.NKariKamokuNaibuID = uclKariKamokuCode.GetNaibuIDDBValue
        rowTannitsu.NKariKamokuCode = uclKariKamokuCode.DBValue
        rowTannitsu.NKariKamokuName = txtKariKamokuHyojiName.Text

        '補助科目利用区分が利用有の場合()
        Dim kamokuData As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
        kamokuData = uclKariKamokuCode.GetSelectRow
        ' Sub-account values are written only when the selected account uses sub-accounts.
        ' Otherwise the ID becomes 0 and the code and name null, so values left in the sub-account
        ' controls are not saved.
        If (kamokuData IsNot Nothing AndAlso kamokuData.HojoShiyoKbn) Then
            rowTannitsu.KariHojoNaibuID = NullReplace.NInt(uclKariHojoCode.GetNaibuIDDBValue)
            rowTannitsu.NKariHojoCode = uclKariHojoCode.DBValue
            rowTannitsu.NKariHojoName = txtKariHojoHyojiName.Text
        Else
            rowTannitsu.KariHojoNaibuID = 0
            rowTannitsu.NKariHojoCode = DBNull.Value
            rowTannitsu.NKariHojoName = DBNull.Value
        End If
        rowTannitsu.NKashiKamokuNaibuID = uclKashiKamokuCode.GetNaibuIDDBValue
        rowTannitsu.NKashiKamokuCode = uclKashiKamokuCode.DBValue
        rowTannitsu.NKashiKamokuName = txtKashiKamokuHyojiName.Text
        kamokuData = uclKashiKamokuCode.GetSelectRow
        If (kamokuData IsNot Nothing AndAlso kamokuData.HojoShiyoKbn) Then
            rowTannitsu.KashiHojoNaibuID = NullReplace.NInt(uclKashiHojoCode.GetNaibuIDDBValue)
            rowTannitsu.NKashiHojoCode = uclKashiHojoCode.DBValue
            rowTannitsu.NKashiHojoName = txtKashiHojoHyojiName.Text
        Else
            rowTannitsu.KashiHojoNaibuID = 0
            rowTannitsu.NKashiHojoCode = DBNull.Value
            rowTannitsu.NKashiHojoName = DBNull.Value
        End If

        '部門選択あり時
        If Me.IsUseBumon OrElse Me.IsUseProject Then
            ' With neither departments nor projects in use, the row's department fields are left
            ' as they came in.
            rowTannitsu.NKariBumonNaibuID = uclKariBumonCode.GetNaibuIDDBValue
            rowTannitsu.NKariBumonCode = uclKariBumonCode.DBValue
            rowTannitsu.NKashiBumonNaibuID = uclKashiBumonCode.GetNaibuIDDBValue
            rowTannitsu.NKashiBumonCode = uclKashiBumonCode.DBValue
        End If

        '消費税機能利用ありの時
        If IsUseShohizei(Nothing) Then
            rowTannitsu.NKariInputKbn = uclKariInputKbn.DBValue
            rowTannitsu.NKariInputKbnName = uclKariInputKbn.GetInputKbnName
            rowTannitsu.NKariZeiritsuKbn = uclKariZeiritsuKbn.DBValue
            ' A null or "0" tax-rate class stores a null name instead of the control's display
            ' text.
            If uclKariZeiritsuKbn.DBValue Is DBNull.Value OrElse uclKariZeiritsuKbn.DBValue.ToString = "0" Then
                rowTannitsu.SetKariZeiritsuKbnNameNull()
            Else
                rowTannitsu.NKariZeiritsuKbnName = uclKariZeiritsuKbn.DisplayText
            End If
            rowTannitsu.NKariKazeiKbn = uclKariKazeiKbn.DBValue
            rowTannitsu.NKariKazeiKbnName = uclKariKazeiKbn.GetKazeiKbnName
            rowTannitsu.NKariSeikyuKbn = uclKariSeikyuKbn.DBValue
            ' Each billing class is stored three ways: its DB value, its code and its display
            ' name.
            rowTannitsu.NKariSeikyuKbnCode = uclKariSeikyuKbn.Code
            rowTannitsu.NKariSeikyuKbnName = uclKariSeikyuKbn.GetSeikyuKbnName
            rowTannitsu.NKashiInputKbn = uclKashiInputKbn.DBValue
            rowTannitsu.NKashiInputKbnName = uclKashiInputKbn.GetInputKbnName
            rowTannitsu.NKashiZeiritsuKbn = uclKashiZeiritsuKbn.DBValue
            If uclKashiZeiritsuKbn.DBValue Is DBNull.Value OrElse uclKashiZeiritsuKbn.DBValue.ToString = "0" Then
                rowTannitsu.SetKashiZeiritsuKbnNameNull()
            Else
                rowTannitsu.NKashiZeiritsuKbnName = uclKashiZeiritsuKbn.DisplayText
            End If
            rowTannitsu.NKashiKazeiKbn = uclKashiKazeiKbn.DBValue
            rowTannitsu.NKashiKazeiKbnName = uclKashiKazeiKbn.GetKazeiKbnName
            rowTannitsu.NKashiSeikyuKbn = uclKashiSeikyuKbn.DBValue
            rowTannitsu.NKashiSeikyuKbnCode = uclKashiSeikyuKbn.Code
            rowTannitsu.NKashiSeikyuKbnName = uclKashiSeikyuKbn.GetSeikyuKbnName
        Else
            ' With consumption tax off, both sides take the default tax classes. The billing
            ' class code and name come from the first SeikyuKbnData entry whose SeikyuKbn
            ' matches. When none matches, the code is null and the name is empty.
            Dim shohizeiKbnRow As Zai.Fw2.Data.ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData
            Dim seikyuKbnRow As ZaiFwSeikyuKbnData

            '初期表示の消費税区分を貸方と借方毎に読み込む
            shohizeiKbnRow =
                CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)
            ' The defaults are read once in KariKashi mode and copied side by side. They give the
            ' row input classes even when tax is off, and the amount logic below relies on them.
            rowTannitsu.KariKazeiKbn = shohizeiKbnRow.KariKazeiKbn
            rowTannitsu.KariSeikyuKbn = shohizeiKbnRow.KariSeikyuKbn
            rowTannitsu.KariInputKbn = shohizeiKbnRow.KariInputKbn
            rowTannitsu.KariZeiritsuKbn = shohizeiKbnRow.KariZeiritsuKbn
            seikyuKbnRow =
                (From item In SeikyuKbnData
                 Where item.SeikyuKbn = shohizeiKbnRow.KariSeikyuKbn).FirstOrDefault
            If seikyuKbnRow IsNot Nothing Then
                rowTannitsu.KariSeikyuKbnCode = seikyuKbnRow.Code
                rowTannitsu.KariSeikyuKbnName = seikyuKbnRow.HyojiName
            Else
                rowTannitsu.SetKariSeikyuKbnCodeNull()
                rowTannitsu.KariSeikyuKbnName = String.Empty
            End If
            rowTannitsu.KashiKazeiKbn = shohizeiKbnRow.KashiKazeiKbn
            rowTannitsu.KashiSeikyuKbn = shohizeiKbnRow.KashiSeikyuKbn
            rowTannitsu.KashiInputKbn = shohizeiKbnRow.KashiInputKbn
            rowTannitsu.KashiZeiritsuKbn = shohizeiKbnRow.KashiZeiritsuKbn
            seikyuKbnRow =
                (From item In SeikyuKbnData
                 Where item.SeikyuKbn = shohizeiKbnRow.KashiSeikyuKbn).FirstOrDefault
            If seikyuKbnRow IsNot Nothing Then
                rowTannitsu.KashiSeikyuKbnCode = seikyuKbnRow.Code
                rowTannitsu.KashiSeikyuKbnName = seikyuKbnRow.HyojiName
            Else
                rowTannitsu.SetKashiSeikyuKbnCodeNull()
                rowTannitsu.KashiSeikyuKbnName = String.Empty
            End If
        End If

        ' The tax kind and tax amount are saved exactly as displayed.
        rowTannitsu.NShohizeiTorihikiKbn = txtShohizeiKbn.DBValue
        rowTannitsu.NShohizeiKingaku = txtShohizeigaku.DBValue

        ' This mirrors the display step. When the net box is visible and either side is input
        ' class "1", the net amount is saved: gross 1100 and net 1000 store Kingaku 1000, and
        ' display later adds the tax back.
        Dim kingakuSetZeinukiKingakuData As Boolean
        kingakuSetZeinukiKingakuData =
            rowTannitsu.KariInputKbn = "1" OrElse
            rowTannitsu.KashiInputKbn = "1"
        If txtZeinukiKingaku.Visible AndAlso
           kingakuSetZeinukiKingakuData Then
            '内税金額表示時かつ、行内消費税入力区分が外税の場合
            rowTannitsu.NKingaku = txtZeinukiKingaku.DBValue
        Else
            rowTannitsu.NKingaku = txtKingaku.DBValue
        End If

        rowTannitsu.NTekiyo = uclTekiyo.DBValue
        rowTannitsu.NTokureiName = txtKakuchoTekiyo.DBValue

        '付箋の設定
        rowTannitsu.NFusenTitle = uclFusen.ClipNoteTitleText
        rowTannitsu.NFusenText = uclFusen.ClipNoteText
        ' Sticky-note colours map to "0" to "3" with the delete flag false. No note clears the
        ' colour and sets the delete flag. Any other colour type leaves both fields unchanged.
        Select Case uclFusen.ClipNoteColorType
            Case ZaiFwConst.ClipNoteColorType.NoneNote
                rowTannitsu.SetFusenColorKbnNull()
                rowTannitsu.FusenDeleteKbn = True
            Case ZaiFwConst.ClipNoteColorType.StandardClipNote
                rowTannitsu.FusenColorKbn = "0"
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.GreenClipNote
                rowTannitsu.FusenColorKbn = "1"
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.VioletClipNote
                rowTannitsu.FusenColorKbn = "2"
                rowTannitsu.FusenDeleteKbn = False
            Case ZaiFwConst.ClipNoteColorType.RedClipNote
                rowTannitsu.FusenColorKbn = "3"
                rowTannitsu.FusenDeleteKbn = False
        End Select

        '確認マーク設定
        If uclKakuninMark.GetKakuninMarkNaibuID.Equals(-1) Then
            ' An ID of -1 from the mark control means no mark is chosen, so both the ID and the
            ' name are stored as null.
            rowTannitsu.SetKakuninMarkNaibuIDNull()
            rowTannitsu.SetKakuninMarkNameNull()
        Else
            rowTannitsu.NKakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID
            rowTannitsu.NKakuninMarkName = uclKakuninMark.DBValue
        End If

        ' These per-side amounts come from class fields this method never sets, so they must be up
        ' to date before it is called.
        rowTannitsu.KariHasseigaku = kariHasseigaku
        rowTannitsu.KariKariUkeShohizei = kariKariUkeShohizei
        rowTannitsu.KariKariBaraiShohizei = kariKariBaraiShohizei
        rowTannitsu.KashiHasseigaku = kashiHasseigaku
        rowTannitsu.KashiKariUkeShohizei = kashiKariUkeShohizei
        rowTannitsu.KashiKariBaraiShohizei = kashiKariBaraiShohizei

        '税抜計上区分
        If Me.CurrentInputAreaMode = InputAreaMode.Add OrElse
           Me.CurrentInputAreaMode = InputAreaMode.Insert OrElse
           CurrentShiwakeDenpyo Is Nothing Then
            '新規登録・挿入の場合は初期値

            '税抜計上区分(税抜き計上区分は、登録モードでなければ表示されないためこの箇所の処理のみ)
            rowTannitsu.IsZeigakuDenpyoOmit = _
                BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn
        Else
            '修正の場合
            rowTannitsu.NIsZeigakuDenpyoOmit = CurrentShiwakeDenpyo.NIsZeigakuDenpyoOmit
        End If

        '仮）消費税額計（税抜または控除対象外）
        rowTannitsu.IsZeigakuOverWrite =
            txtShohizeigaku.UseOverWrite AndAlso
            txtShohizeigaku.IsOverWrite AndAlso
            Not txtShohizeigaku.ReadOnly

        ' IsZeigakuDenpyoOmit is set just above, from the basic settings for add or insert (or
        ' when no voucher is current) and from the current voucher otherwise. This check then
        ' needs it to be true and the overwrite flag still false.
        If Not rowTannitsu.IsZeigakuOverWrite AndAlso
           rowTannitsu.IsZeigakuDenpyoOmit Then
            '外税の場合
            If (rowTannitsu.KariInputKbn = "1" OrElse
                rowTannitsu.KashiInputKbn = "1") Then
                ' The overwrite flag is forced on only when the amount is nonzero, all four stored
                ' tax fields are zero, and neither side's tax class is in KazeiKbnKamotsuList. A
                ' zero tax result is then kept rather than recalculated when the entry is edited.
                If rowTannitsu.Kingaku <> 0 AndAlso
                    rowTannitsu.KariKariUkeShohizei = 0 AndAlso
                    rowTannitsu.KariKariBaraiShohizei = 0 AndAlso
                    rowTannitsu.KashiKariUkeShohizei = 0 AndAlso
                    rowTannitsu.KashiKariBaraiShohizei = 0 AndAlso
                    Not Me.KazeiKbnKamotsuList.Contains(rowTannitsu.KariKazeiKbn) AndAlso
                    Not Me.KazeiKbnKamotsuList.Contains(rowTannitsu.KashiKazeiKbn) Then
                    '条件に当てはまる場合、
                    '仮）消費税額を上書き扱いとする 2015/04/22
                    'ex）入力した税抜き金額が9990円で消費税の額が0円の時
                    '   10000円が登録される可能性があり、修正時に計算の結果が
                    '   消費税の額≠0円と計算された場合、金額が次のユーザーが
                    '   一旦修正が必要になるため、計算の結果が0円の場合、
                    '   0円が登録されるように係る処理
                    rowTannitsu.IsZeigakuOverWrite = True
                End If
            End If
        End If

        ' The row passed in is changed in place, and the same instance is returned.
        Return rowTannitsu
    End Function
End Class
