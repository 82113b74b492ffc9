' Handles the confirm button of a journal-entry verification form, plus the period radio buttons
' and the verification-month control's focus events. In new-entry mode (Mode True) a click
' validates the input and builds a new M_ZaiShiwakeDenpyo row from the input controls. It then
' runs tax separation, appends the row with a history record, reloads the list and points
' denpyoPos at its last row. In edit mode a pending change (isUpDateFlg) is written from the Pre
' controls back into rowShiwakeDenpyo(denpyoPos) with a further history record, and the display
' then advances one entry. Both paths record the month count in updateTsukisu, raise isMerge for a
' new count and may lower calcTsuki, so these fields, rowShiwakeDenpyo and denpyoPos are state
' shared with the rest of the form.
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.ObjectHandling
Imports Jalnorex.Ixvorio.Framework.Library.String
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class frmZaiSwVerify
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "基本情報"
    ''' <summary>
    ''' 科目[FocusOut]→基本情報確認イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBaseAffirmation.Click
        ' The whole handler sits in one Try, so any exception is shown through
        ' UIUtil.ShowErrorMessage. Changes already made to rows, history or flags before the
        ' failure are not rolled back.
        Try
            ' Nothing happens until a verification month is chosen, because its value decides
            ' KessanKbn, the hinmokuDt month count and the calcTsuki update further down.
            If CType(Me.uclVerifyTsuki.Value, System.Object) Is Nothing Then
                Return
            End If

            ' The edit branch resets isUpDateFlg to False, so its value is captured here first.
            ' This lets the calcTsuki block at the end tell whether an edit was actually saved.
            Dim beforeIsUpDateFlg As Boolean = False

            '入力変更フラグを一時的に保持
            If Mode = False Then
                ' Only read in edit mode; in new mode beforeIsUpDateFlg stays False and the Mode
                ' test alone drives the calcTsuki block.
                beforeIsUpDateFlg = isUpDateFlg
            End If

            '新規入力モードなら
            If Mode = True Then

                '必須チェック
                If IsAllErrorCheck() = True Then Exit Sub

                '内部IDを再採番
                Dim serialNum As Integer
                Dim hinmokuDt As Integer
                Dim sortNumDt As Integer

                ' New rows get negative serial numbers below every negative one already in either
                ' dataset: minima of -3 and -5 give -6. Both tables are checked so a row held only
                ' in allShiwakeData cannot collide.
                serialNum = Math.Min(Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(shiwakeDenpyoData.M_ZaiShiwakeDenpyo.Compute("MIN(SerialNumber)", "SerialNumber<0")), _
                                     Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(allShiwakeData.M_ZaiShiwakeDenpyo.Compute("MIN(SerialNumber)", "SerialNumber<0"))) - 1

                Dim kiKbn As Integer
                ' The mapping is inverted relative to the button index: optKiKbn0 gives kiKbn 1
                ' and anything else gives 0, matching the KiKbn values in the business-year data.
                If Me.optKiKbn0.Checked = True Then
                    kiKbn = 1
                Else
                    kiKbn = 0 '1:当期・0:前期
                End If


                ' The business-year list comes from tsukisuCalcLogicGW for the current UserContext
                ' and may be Nothing, which the loop below tolerates.
                Dim jigyoNendo() As ZaiFw6JigyoNendoData = Me.tsukisuCalcLogicGW.GetJigyoNendo(Me.UserContext)

                Dim reiwaJigyoNendo As ZaiFw6JigyoNendoData = Nothing

                If Not jigyoNendo Is Nothing Then
                    ' The first entry whose KiKbn matches is used; with no match reiwaJigyoNendo
                    ' stays Nothing and rowShiwakeDenpyo is not reselected.
                    For i As Integer = 0 To jigyoNendo.Length - 1
                        If kiKbn = jigyoNendo(i).KiKbn Then
                            reiwaJigyoNendo = jigyoNendo(i)
                            Exit For
                        End If
                    Next
                End If

                Dim strNendo As String
                Dim endNendo As String
                If Not reiwaJigyoNendo Is Nothing Then
                    ' The dates become quoted yyyy/MM/dd literals so they can be compared with the
                    ' DenpyoDate column inside a DataTable.Select filter string.
                    strNendo = "'" + reiwaJigyoNendo.FromJigyoNendo.ToString("yyyy/MM/dd") + "'"
                    endNendo = "'" + reiwaJigyoNendo.ToJigyoNendo.ToString("yyyy/MM/dd") + "'"

                    ' Rows are sorted by InputSortNumber descending, so element 0 holds the
                    ' highest input order within the selected business year.
                    Me.rowShiwakeDenpyo = CType(Me.shiwakeDenpyoData.M_ZaiShiwakeDenpyo.Select(strNendo + " <= DenpyoDate AND DenpyoDate <= " + endNendo, "InputSortNumber DESC"), ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow())
                End If

                '入力順位
                sortNumDt = 1
                ' The new entry goes after the last one: a highest InputSortNumber of 12 gives 13,
                ' and an empty selection keeps 1.
                If rowShiwakeDenpyo.Length <> 0 Then
                    sortNumDt = Me.rowShiwakeDenpyo(0).InputSortNumber + 1
                End If

                '伝票日付
                Dim denpyoDate As Date = GappiToNengetsu(System.Convert.ToInt32(txtDenpyoDateMonth.CalculateValue), _
                                                        System.Convert.ToInt32(txtDenpyoDateDay.CalculateValue))

                'Rowオブジェクト生成
                Dim newRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = Me.shiwakeDenpyoData.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow

                '事務所ID
                newRow.JimushoID = Me.UserContext.JimushoID

                '内部ID
                newRow.NaibuID = Me.UserContext.Komonsaki.NaibuID

                '通番
                newRow.SerialNumber = serialNum

                '入力順位
                newRow.InputSortNumber = sortNumDt

                '削除区分
                newRow.DeleteKbn = False

                '決算区分
                If Jalnorex.Ixvorio.Framework.Library.NullReplace.NInt(Me.uclVerifyTsuki.Value) = Me.KessanTsuki Then
                    ' The closing month takes priority: when the verification month equals
                    ' KessanTsuki the code is "2" whatever optTsukijiKbn shows; otherwise
                    ' optTsukijiKbn0 gives "0" and the other button "1".
                    newRow.KessanKbn = "2"
                ElseIf Me.optTsukijiKbn0.Checked Then
                    newRow.KessanKbn = "0"
                Else
                    newRow.KessanKbn = "1"
                End If

                '伝票番号
                newRow.NDenpyoNumber = Me.txtDenpyoNumber.DBValue

                '伝票日付
                newRow.DenpyoDate = denpyoDate

                '内部取引区分
                newRow.NaibuTorihikiKbn = False

                '入力方式区分
                newRow.InputStyleKbn = "0"

                '伝票モード区分
                newRow.ModeKbn = "0"

                '仮科目
                Dim kariKamokuNaibuID As Integer
                ' GetKamokuNaibuID returns -1 when nothing is chosen; the kamoku column is then
                ' set to DB null.
                kariKamokuNaibuID = Me.txtKariKamokuCode.GetKamokuNaibuID()
                If kariKamokuNaibuID.Equals(-1) Then
                    newRow.SetKariKamokuNaibuIDNull()
                Else
                    newRow.KariKamokuNaibuID = kariKamokuNaibuID
                End If

                '仮補助
                Dim kariHojoNaibuID As Integer
                ' Unlike kamoku and bumon, an unchosen hojo (-1) is stored as 0, not as DB null.
                kariHojoNaibuID = Me.txtKariHojoCode.GetHojoNaibuID()
                If kariHojoNaibuID.Equals(-1) Then
                    newRow.KariHojoNaibuID = 0
                Else
                    newRow.KariHojoNaibuID = kariHojoNaibuID
                End If

                '仮部門
                Dim kariBumonNaibuID As Integer
                ' An unchosen bumon (-1) is stored as DB null, like kamoku.
                kariBumonNaibuID = Me.txtKariBumonCode.GetBumonNaibuID()
                If kariBumonNaibuID.Equals(-1) Then
                    newRow.SetKariBumonNaibuIDNull()
                Else
                    newRow.KariBumonNaibuID = kariBumonNaibuID
                End If

                '貸科目
                Dim kashiKamokuNaibuID As Integer
                ' The Kashi side repeats the Kari rules: -1 kamoku becomes DB null.
                kashiKamokuNaibuID = Me.txtKashiKamokuCode.GetKamokuNaibuID()
                If kashiKamokuNaibuID.Equals(-1) Then
                    newRow.SetKashiKamokuNaibuIDNull()
                Else
                    newRow.KashiKamokuNaibuID = kashiKamokuNaibuID
                End If

                '貸補助
                Dim kashiHojoNaibuID As Integer
                ' As on the Kari side, -1 hojo is stored as 0.
                kashiHojoNaibuID = Me.txtKashiHojoCode.GetHojoNaibuID()
                If kashiHojoNaibuID.Equals(-1) Then
                    newRow.KashiHojoNaibuID = 0
                Else
                    newRow.KashiHojoNaibuID = kashiHojoNaibuID
                End If

                '貸部門
                Dim kashiBumonNaibuID As Integer
                ' As on the Kari side, -1 bumon becomes DB null.
                kashiBumonNaibuID = Me.txtKashiBumonCode.GetBumonNaibuID()
                If kashiBumonNaibuID.Equals(-1) Then
                    newRow.SetKashiBumonNaibuIDNull()
                Else
                    newRow.KashiBumonNaibuID = kashiBumonNaibuID
                End If

                ' When IsUseShohizei accepts the entry date, the tax classes typed on both sides
                ' are stored, with seikyu codes mapped by GetSeikyuKbnWithCode. Otherwise every
                ' class comes from CallShohizeiKbnDefault in KariKashi mode.
                If Me.IsUseShohizei(denpyoDate) Then
                    newRow.NKariInputKbn = Me.txtKariInputKbn.DBValue
                    newRow.NKariZeiritsuKbn = Me.txtKariZeiritsuKbn.DBValue
                    newRow.NKariKazeiKbn = Me.txtKariKazeiKbn.DBValue
                    newRow.NKariSeikyuKbn = Me.GetSeikyuKbnWithCode(Me.txtKariSeikyuKbn.DBValue)
                    newRow.NKashiInputKbn = Me.txtKashiInputKbn.DBValue
                    newRow.NKashiZeiritsuKbn = Me.txtKashiZeiritsuKbn.DBValue
                    newRow.NKashiKazeiKbn = Me.txtKashiKazeiKbn.DBValue
                    newRow.NKashiSeikyuKbn = Me.GetSeikyuKbnWithCode(Me.txtKashiSeikyuKbn.DBValue)
                Else
                    ' The default path writes the non-N typed properties for input, rate and
                    ' taxation classes, but the N properties for both seikyu classes.
                    Dim shohizeiKbnOut As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)
                    newRow.KariInputKbn = shohizeiKbnOut.KariInputKbn
                    newRow.KariZeiritsuKbn = shohizeiKbnOut.KariZeiritsuKbn
                    newRow.KariKazeiKbn = shohizeiKbnOut.KariKazeiKbn
                    newRow.NKariSeikyuKbn = shohizeiKbnOut.KariSeikyuKbn
                    newRow.KashiInputKbn = shohizeiKbnOut.KashiInputKbn
                    newRow.KashiZeiritsuKbn = shohizeiKbnOut.KashiZeiritsuKbn
                    newRow.KashiKazeiKbn = shohizeiKbnOut.KashiKazeiKbn
                    newRow.NKashiSeikyuKbn = shohizeiKbnOut.KashiSeikyuKbn
                End If

                '金額
                newRow.NKingaku = Me.txtKingaku.DBValue

                '摘要
                newRow.NTekiyo = Me.txtTekiyo.DBValue

                '自由摘要名
                newRow.NTokureiName = Me.txtKakuchoTekiyo.DBValue

                '税不込経理時の使用伝票科目区分制御利用の為設定
                newRow.IsZeigakuDenpyoOmit = basicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn

                ' An override counts only when the tax-amount control permits overwriting, the
                ' user has overwritten it and the control is editable.
                newRow.IsZeigakuOverWrite = txtShohizeigaku.UseOverWrite AndAlso txtShohizeigaku.IsOverWrite AndAlso txtShohizeigaku.ReadOnly = False

                ' Tax separation gets the row and the typed tax amount, or zero when the field
                ' holds DBNull. It runs before the row is added, so it sees the amount from
                ' txtKingaku.
                Dim shohizeiOut As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(newRow, If(Me.txtShohizeigaku.DBValue IsNot System.DBNull.Value, Me.txtShohizeigaku.CalculateValue, Decimal.Zero))
                With shohizeiOut

                    ' Only the first row of the returned dataset is read. Its Hasseigaku and the
                    ' two tax columns replace the new row's values, and each side's Kingaku is
                    ' cleared to null.
                    Dim tempNewRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = CType(.CShiwakeDs.M_ZaiShiwakeDenpyo(0), ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow)

                    newRow.SetKariKingakuNull()
                    newRow.KariHasseigaku = tempNewRow.KariHasseigaku
                    newRow.KariKariUkeShohizei = tempNewRow.KariKariUkeShohizei
                    newRow.KariKariBaraiShohizei = tempNewRow.KariKariBaraiShohizei

                    newRow.SetKashiKingakuNull()
                    newRow.KashiHasseigaku = tempNewRow.KashiHasseigaku
                    newRow.KashiKariUkeShohizei = tempNewRow.KashiKariUkeShohizei
                    newRow.KashiKariBaraiShohizei = tempNewRow.KashiKariBaraiShohizei

                End With
                '税込経理かつ、仮の消費税区分=1(個別)の場合、税込金額を表示するフィールドからデータを取得する
                If txtZeinukiKingaku.Visible = True Then
                    ' After separation, when the tax-exclusive amount field is visible and either
                    ' side's InputKbn is "1", NKingaku is replaced with that field's value. The
                    ' tax figures were already computed from txtKingaku.
                    If newRow.KariInputKbn = "1" OrElse newRow.KashiInputKbn = "1" Then
                        newRow.NKingaku = txtZeinukiKingaku.DBValue
                    End If
                End If

                '上書き対象の消費税額を調整
                AdjustZeigakuOverWrite(newRow)

                '行を追加
                Me.shiwakeDenpyoData.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(newRow)

                '履歴データ追加([入力])
                Me.SetZaiHistory(newRow, 1, "0")

                '該当月用確認用月数
                hinmokuDt = Me.uclVerifyTsuki.GetTsukisu + If(Me.uclVerifyTsuki.KiKbn = ZaiFwConst.KiKbn.Kitsuki, Me.KessanTsuki, 0)

                '月次更新可否チェック用に確認用月数をコレクションに追加する
                If Not updateTsukisu.Contains(hinmokuDt) Then
                    ' updateTsukisu holds each month count once, and isMerge is raised only when a
                    ' count not seen before is added.
                    updateTsukisu.Add(hinmokuDt)

                    'マージが必要かどうか
                    isMerge = True
                End If

                '画面表示全件検索
                Call SelectShiwake()

                '前伝票の表示
                Me.lblDenpyoMaisu.Text = Me.rowShiwakeDenpyo.Length.ToString

                'Partial
                Me.ResetInputAreaShohizeigakuOverWrite()

                '入力領域のクリア
                Me.ClearInputDenpyo()

                '伝票表示位置の再設定
                Me.denpyoPos = Me.rowShiwakeDenpyo.Length - 1
                ' denpyoPos is set to the last index before SetMaeDenpyo shows the entry at that
                ' position.
                Call Me.SetMaeDenpyo()

            Else
                '変更入力モードなら
                If isUpDateFlg Then
                    '必須チェック
                    If IsAllPreErrorCheck() = True Then Exit Sub

                    '該当行のモードを設定
                    Dim modeCount As Integer = 1
                    '該当履歴データを抽出(連番の降順）
                    Dim historyRows As ZaiHistoryData.M_ZaiHistoryRow() = CType(Me.historyData.M_ZaiHistory.Select(String.Format("SerialNumber={0}", Me.rowShiwakeDenpyo(Me.denpyoPos).SerialNumber), "Renban DESC"), ZaiHistoryData.M_ZaiHistoryRow())
                    '該当履歴レコードがある場合は最終連番をインクリメント
                    If historyRows.Length <> 0 Then
                        ' History sequence numbers continue per serial number: a highest Renban of
                        ' 2 gives 3, and no history gives 1.
                        modeCount = historyRows(0).Renban + 1
                    End If

                    'データへのセットを行と分けたのは後々履歴処理を行ごとにいれこむため

                    'Controlの値を該当行に代入
                    '伝票番号
                    Me.rowShiwakeDenpyo(Me.denpyoPos).NDenpyoNumber = Me.txtPreDenpyoNumber.DBValue

                    '伝票日付
                    Dim denpyoDate As Date
                    ' The date is rebuilt from the Pre month and day controls and is written to
                    ' the row only when it differs from the stored DenpyoDate.
                    denpyoDate = GappiToNengetsu(System.Convert.ToInt32(txtPreDenpyoDateMonth.CalculateValue), _
                                                            System.Convert.ToInt32(txtPreDenpyoDateDay.CalculateValue))

                    If denpyoDate <> rowShiwakeDenpyo(Me.denpyoPos).DenpyoDate Then
                        Me.rowShiwakeDenpyo(Me.denpyoPos).DenpyoDate = denpyoDate
                    End If

                    '仮科目
                    If Me.uclPreKariKamokuCode.GetKamokuNaibuID() = -1 Then
                        ' In edit mode a missing kamoku (-1) is written as DBNull.Value through
                        ' the N property.
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariKamokuNaibuID = System.DBNull.Value
                    Else
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariKamokuNaibuID = Me.uclPreKariKamokuCode.GetKamokuNaibuID()
                    End If

                    '仮補助
                    If Me.uclPreKariHojoCode.Text.TrimEnd.Equals(String.Empty) OrElse Me.uclPreKariHojoCode.GetHojoNaibuID() = -1 Then
                        ' A blank hojo text or an unresolved code both store 0 and clear the text,
                        ' so the control and the row agree.
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariHojoNaibuID = 0
                        Me.uclPreKariHojoCode.Text = String.Empty
                    Else
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariHojoNaibuID = Me.uclPreKariHojoCode.GetHojoNaibuID()
                    End If

                    '仮部門
                    If basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso _
                        uclPreKariKamokuCode.GetSelectRow.BumonShiyoKbn OrElse _
                        basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso _
                        uclPreKariKamokuCode.GetSelectRow.ProjectShiyoKbn Then

                        ' AndAlso binds tighter than OrElse, so bumon is kept when bumon
                        ' management is on and the kamoku uses bumon, or project management is on
                        ' and the kamoku uses projects. Otherwise it is nulled and the text
                        ' cleared.
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariBumonNaibuID = Me.uclPreKariBumonCode.GetBumonNaibuID()
                    Else
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariBumonNaibuID = System.DBNull.Value
                        Me.uclPreKariBumonCode.Text = String.Empty
                    End If

                    '貸科目
                    If Me.uclPreKashiKamokuCode.GetKamokuNaibuID() = -1 Then
                        ' The Kashi side follows the Kari rules: -1 kamoku becomes DBNull.Value.
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiKamokuNaibuID = System.DBNull.Value
                    Else
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiKamokuNaibuID = Me.uclPreKashiKamokuCode.GetKamokuNaibuID()
                    End If

                    '貸補助
                    If Me.uclPreKashiHojoCode.Text.TrimEnd.Equals(String.Empty) OrElse Me.uclPreKashiHojoCode.GetHojoNaibuID() = -1 Then
                        ' Blank or unresolved Kashi hojo stores 0 and clears the control text.
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiHojoNaibuID = 0
                        Me.uclPreKashiHojoCode.Text = String.Empty
                    Else
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiHojoNaibuID = Me.uclPreKashiHojoCode.GetHojoNaibuID()
                    End If

                    '貸部門
                    If basicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn AndAlso _
                        uclPreKashiKamokuCode.GetSelectRow.BumonShiyoKbn OrElse _
                        basicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn AndAlso _
                        uclPreKashiKamokuCode.GetSelectRow.ProjectShiyoKbn Then

                        ' The same bumon/project test as on the Kari side, applied to the Kashi
                        ' kamoku's selected row.
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiBumonNaibuID = Me.uclPreKashiBumonCode.GetBumonNaibuID()
                    Else
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiBumonNaibuID = System.DBNull.Value
                        Me.uclPreKashiBumonCode.Text = String.Empty
                    End If

                    ' The same choice as in new mode, but typed values come from the Pre controls
                    ' and every assignment goes through the N properties.
                    If Me.IsUseShohizei(denpyoDate) = True Then
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariInputKbn = Me.txtPreKariInputKbn.DBValue
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariZeiritsuKbn = Me.txtPreKariZeiritsuKbn.DBValue
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariKazeiKbn = Me.txtPreKariKazeiKbn.DBValue
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariSeikyuKbn = Me.GetSeikyuKbnWithCode(Me.txtPreKariSeikyuKbn.DBValue)
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiInputKbn = Me.txtPreKashiInputKbn.DBValue
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiZeiritsuKbn = Me.txtPreKashiZeiritsuKbn.DBValue
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiKazeiKbn = Me.txtPreKashiKazeiKbn.DBValue
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiSeikyuKbn = Me.GetSeikyuKbnWithCode(Me.txtPreKashiSeikyuKbn.DBValue)
                    Else
                        Dim shohizeiKbnOut As ZaiFw2ShiwakeShohizeiKbnDefaultSetteiOutputData = CallShohizeiKbnDefault(ShohizeiKbnDefaultMode.KariKashi)
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariInputKbn = shohizeiKbnOut.KariInputKbn
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariZeiritsuKbn = shohizeiKbnOut.KariZeiritsuKbn
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariKazeiKbn = shohizeiKbnOut.KariKazeiKbn
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKariSeikyuKbn = shohizeiKbnOut.KariSeikyuKbn
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiInputKbn = shohizeiKbnOut.KashiInputKbn
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiZeiritsuKbn = shohizeiKbnOut.KashiZeiritsuKbn
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiKazeiKbn = shohizeiKbnOut.KashiKazeiKbn
                        Me.rowShiwakeDenpyo(Me.denpyoPos).NKashiSeikyuKbn = shohizeiKbnOut.KashiSeikyuKbn
                    End If

                    '金額
                    Me.rowShiwakeDenpyo(Me.denpyoPos).NKingaku = Me.txtPreKingaku.DBValue

                    '摘要
                    Me.rowShiwakeDenpyo(Me.denpyoPos).NTekiyo = Me.txtPreTekiyo.DBValue

                    '自由摘要名
                    Me.rowShiwakeDenpyo(Me.denpyoPos).NTokureiName = Me.txtPreKakuchoTekiyo.DBValue

                    ' Same override condition as in new mode, read from the Pre tax-amount
                    ' control.
                    Me.rowShiwakeDenpyo(Me.denpyoPos).IsZeigakuOverWrite = txtPreShohizeigaku.UseOverWrite AndAlso txtPreShohizeigaku.IsOverWrite AndAlso txtPreShohizeigaku.ReadOnly = False

                    ' Separation runs on the stored row after its columns were updated, using the
                    ' Pre tax amount or zero for DBNull.
                    Dim shohizeiOut As ZaiFw2ZeigakuShiwakeBunriOutputData = CallZeigakuShiwakeBunri(rowShiwakeDenpyo(Me.denpyoPos), If(Me.txtPreShohizeigaku.DBValue IsNot System.DBNull.Value, Me.txtPreShohizeigaku.CalculateValue, Decimal.Zero))

                    With shohizeiOut

                        ' As in new mode, only the first returned row supplies Hasseigaku and the
                        ' tax columns, and both Kingaku columns are nulled.
                        Dim tempNewRow As ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow = CType(.CShiwakeDs.M_ZaiShiwakeDenpyo(0), ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow)

                        Me.rowShiwakeDenpyo(Me.denpyoPos).SetKariKingakuNull()
                        Me.rowShiwakeDenpyo(Me.denpyoPos).KariHasseigaku = tempNewRow.KariHasseigaku
                        Me.rowShiwakeDenpyo(Me.denpyoPos).KariKariUkeShohizei = tempNewRow.KariKariUkeShohizei
                        Me.rowShiwakeDenpyo(Me.denpyoPos).KariKariBaraiShohizei = tempNewRow.KariKariBaraiShohizei

                        Me.rowShiwakeDenpyo(Me.denpyoPos).SetKashiKingakuNull()
                        Me.rowShiwakeDenpyo(Me.denpyoPos).KashiHasseigaku = tempNewRow.KashiHasseigaku
                        Me.rowShiwakeDenpyo(Me.denpyoPos).KashiKariUkeShohizei = tempNewRow.KashiKariUkeShohizei
                        Me.rowShiwakeDenpyo(Me.denpyoPos).KashiKariBaraiShohizei = tempNewRow.KashiKariBaraiShohizei

                    End With
                    '税込経理かつ、仮の消費税区分=1(個別)の場合、税込金額を表示するフィールドからデータを取得する
                    If txtPreZeinukiKingaku.Visible = True Then
                        ' Done after separation, as in new mode, with the Pre tax-exclusive field
                        ' as the source.
                        If Me.rowShiwakeDenpyo(Me.denpyoPos).KariInputKbn = "1" OrElse Me.rowShiwakeDenpyo(Me.denpyoPos).KashiInputKbn = "1" Then
                            Me.rowShiwakeDenpyo(Me.denpyoPos).NKingaku = Me.txtPreZeinukiKingaku.DBValue
                        End If
                    End If

                    '上書き対象の消費税額を調整
                    AdjustZeigakuOverWrite(Me.rowShiwakeDenpyo(Me.denpyoPos))

                    '履歴データを追加
                    Call Me.SetZaiHistory(Me.rowShiwakeDenpyo(Me.denpyoPos), modeCount, "1")

                    '該当月用確認用月数
                    Dim hinmokuDt As Integer = Me.uclVerifyTsuki.GetTsukisu + If(Me.uclVerifyTsuki.KiKbn = ZaiFwConst.KiKbn.Kitsuki, Me.KessanTsuki, 0)

                    '月次更新可否チェック用に確認用月数をコレクションに追加する
                    If Not updateTsukisu.Contains(hinmokuDt) Then
                        ' As in new mode, the month count is recorded once and isMerge raised when
                        ' it is new. The flag reset that follows stops a second click from saving
                        ' again; after that the display advances unless denpyoPos is already the
                        ' last index, which shows Zai_Err_LastDenpyo.
                        updateTsukisu.Add(hinmokuDt)

                        'マージが必要かどうか
                        isMerge = True
                    End If

                    '処理が終わったらフラグを戻す
                    isUpDateFlg = False
                End If

                '入力領域のクリア
                Me.ClearInputDenpyo()

                '伝票表示位置が最終伝票なら
                If Me.rowShiwakeDenpyo.Length - 1 <= Me.denpyoPos Then
                    '最新伝票に進めないメッセージ
                    Call Me.ShowMessage("Zai_Err_LastDenpyo")
                Else
                    '伝票位置を進める
                    Me.denpyoPos = Me.denpyoPos + 1
                    '前伝票表示設定
                    Call Me.SetMaeDenpyo()
                End If

            End If

            'マスタモードの場合は最小月次を保持
            If Me.Mode = True OrElse beforeIsUpDateFlg = True Then

                ' calcTsuki only moves down: if it is 6 and the month is 4 it becomes 4. This runs
                ' in new mode or when an edit was pending before the click.
                If Not Me.uclVerifyTsuki.Value Is Nothing AndAlso CType(Me.uclVerifyTsuki.Value, Integer) < Me.calcTsuki Then
                    Me.calcTsuki = CType(Me.uclVerifyTsuki.Value, Integer)
                    '当/前を保持
                    If Me.optKiKbn0.Checked Then
                        ' calsTsukiToki records the period of the month just stored in calcTsuki:
                        ' True for optKiKbn0, False otherwise.
                        Me.calsTsukiToki = True
                    Else
                        Me.calsTsukiToki = False
                    End If
                End If
            End If

            '新規入力モードなら
            If Me.Mode = True Then
                '伝票番号コントロールへフォーカス設定
                Me.txtDenpyoNumber.Focus()
            Else
                '入力領域先頭に自動でフォーカス
                Me.InputAreaFirstFocus()
            End If


        Catch outException As Exception
            ' The error is only reported; no retry or state restore follows.
            UIUtil.ShowErrorMessage("確認ボタンが押されたときの処理で例外が発生しました。", outException, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub


    ''' <summary>
    ''' 科目[FocusOut]→基本情報確認期区分チェンジイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optKiKbn1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optKiKbn0.CheckedChanged, optKiKbn1.CheckedChanged
        ' Both period buttons route here and it can run once per button when the choice switches,
        ' so it reads each button's Checked state rather than the sender. If neither is checked,
        ' no KiKbn changes.
        Try
            '当選択されていたら
            If Me.optKiKbn0.Checked Then
                '確認用月数の期区分を当にする
                Me.uclVerifyTsuki.KiKbn = ZaiFwConst.KiKbn.Toki
                '仮消費税認識区分
                Me.txtKariKazeiKbn.KiKbn = ZaiFwConst.KiKbn.Toki
                '貸消費税認識区分
                Me.txtKashiKazeiKbn.KiKbn = ZaiFwConst.KiKbn.Toki
            ElseIf Me.optKiKbn1.Checked Then
                '前選択されていたら
                '確認用月数の期区分を前にする
                Me.uclVerifyTsuki.KiKbn = ZaiFwConst.KiKbn.Kitsuki
                '仮消費税認識区分
                Me.txtKariKazeiKbn.KiKbn = ZaiFwConst.KiKbn.Kitsuki
                '貸消費税認識区分
                Me.txtKashiKazeiKbn.KiKbn = ZaiFwConst.KiKbn.Kitsuki
            End If

            ' Called after the KiKbn values are updated, and also when neither button is checked.
            Me.SetNyuryokuHuka()
        Catch outException As Exception
            UIUtil.ShowErrorMessage("期区分が変更された時の処理で例外が発生しました。", outException, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 月次区分[TabKey]→基本情報当／前チェンジイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub optTsukijiKbn0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles optTsukijiKbn0.CheckedChanged, optTsukijiKbn1.CheckedChanged
        Try
            ' The empty Then branch means that with no month chosen the handler goes straight to
            ' the focus step below.
            If CType(Me.uclVerifyTsuki.Value, System.Object) Is Nothing Then
            Else
                ' If the month resolves (not -1), has a selected row and SelectVerifyTsuki returns
                ' True, the handler exits without moving focus.
                If Not Me.uclVerifyTsuki.GetTsukisu.Equals(-1) _
                     AndAlso Not CType(Me.uclVerifyTsuki.GetSelectRow(), System.Object) Is Nothing _
                     AndAlso Me.SelectVerifyTsuki() = True Then
                    Exit Sub
                End If
            End If
            ' In every other case focus goes to whichever tsukiji button is now checked.
            If Me.optTsukijiKbn0.Checked Then
                Me.optTsukijiKbn0.Focus()
            Else
                Me.optTsukijiKbn1.Focus()
            End If

        Catch outException As Exception
            UIUtil.ShowErrorMessage("月次区分が変更された時の処理で例外が発生しました。", outException, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try

    End Sub

    ''' <summary>
    ''' 科目[FocusOut]→基本情報確認月数にフォーカスが移った時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclVerifyTsuki_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles uclVerifyTsuki.Enter
        Try
            ' Paired with the Leave handler: the guide scroll function is on only while the
            ' verification-month control has focus.
            Me.SetGuideScrollFunction(True)
        Catch outException As Exception
            UIUtil.ShowErrorMessage("科目項目にフォーカスが移った時に例外が発生しました。", outException, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' 科目[FocusOut]→基本情報確認月数からフォーカスが外れる時の処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub uclVerifyTsuki_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles uclVerifyTsuki.Leave
        Try
            ' Turns the guide scroll function back off when focus leaves, matching the Enter
            ' handler.
            Me.SetGuideScrollFunction(False)
        Catch outException As Exception
            UIUtil.ShowErrorMessage("科目項目からフォーカスが外れる時に例外が発生しました。", outException, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

#End Region

End Class
