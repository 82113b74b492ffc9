' Code in this part of the form saves, lists, deletes and resets search patterns for the journal
' display. SaveData copies the current filter controls and the colour search settings held in
' m_ShiwakeInputBaseDataHolder into a row of M_ZaiNikkiChoRenzokuSearchPattern. The row is keyed
' by office ID, client NaibuID and the serial number stored as the value of the item selected in
' cboSearchPatternName. SetSearchPatternNameItems rebuilds that combo from the table, and
' DeleteSearchPatternNameItem removes the selected row and then rebuilds it. Both SaveData and the
' delete path set isDataModified, and ClearSearchFilter puts every control back to the defaults
' that SaveData reads as empty or first-item values.
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits Fw2.UI.frmZaiFw2HyojiShijiBase



#Region "コントロール"

#End Region

#Region "保存処理"

    ''' <summary>
    ''' データ保存
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveData()
        ' The selected combo item's value is the pattern's serial number, so an existing pattern
        ' is found and edited in place. The blank first item has value 0, which finds no row
        ' unless a pattern with serial 0 exists, so saving with it creates a new pattern.
        Dim dataRow As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow
        Dim isNewRow As Boolean = False
        dataRow = NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.FindByJimushoIDNaibuIDSerialNumber(UserContext.JimushoID,
                                                                                          UserContext.Komonsaki.NaibuID,
                                                                                          NInt(cboSearchPatternName.SelectedItem.Value))

        ' A new row is filled in like an existing one but is only added to the table after every
        ' column is set.
        If dataRow Is Nothing Then
            isNewRow = True
            dataRow = NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.NewM_ZaiNikkiChoRenzokuSearchPatternRow
            dataRow.JimushoID = UserContext.JimushoID
            dataRow.NaibuID = UserContext.Komonsaki.NaibuID

            ' The new serial is one more than the larger of the maxSerialNumber field and the
            ' table's current maximum. For example, a field of 5 and a table maximum of 3 give 6,
            ' while a field of 3 and a table maximum of 3 give 4.
            Dim tempmaxSerialNumber = NInt(NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.Compute("MAX(SerialNumber)", String.Empty))
            If maxSerialNumber <= tempmaxSerialNumber Then
                dataRow.SerialNumber = tempmaxSerialNumber + 1
            Else
                dataRow.SerialNumber = maxSerialNumber + 1
            End If

        End If

        ' DisplayText is used, so the name typed into the combo is what gets stored, and an
        ' existing pattern is renamed to it.
        dataRow.SearchPatternName = cboSearchPatternName.DisplayText
        ' SetSearchPatternNameItems lists only rows whose SearchKbn is "0", so this value keeps
        ' the saved pattern visible in the combo.
        dataRow.SearchKbn = "0"

        '検索パターンにセット

        dataRow.NKariKamokuNaibuIDFrom = uclKariKamokuHojoFrom.GetKamokuNaibuIDDBValue
        dataRow.NKariHojoNaibuIDFrom = uclKariKamokuHojoFrom.GetHojoNaibuIDDBValue

        '科目は必ずセットする
        If Not uclKariKamokuHojoTo.Enabled Then
            ' When the "to" control is disabled, the range collapses to a single account and
            ' sub-account, so a one-account search is stored with equal from and to values.
            dataRow.NKariKamokuNaibuIDTo = dataRow.NKariKamokuNaibuIDFrom
            dataRow.NKariHojoNaibuIDTo = dataRow.NKariHojoNaibuIDFrom
        Else
            dataRow.NKariKamokuNaibuIDTo = uclKariKamokuHojoTo.GetKamokuNaibuIDDBValue
            dataRow.NKariHojoNaibuIDTo = uclKariKamokuHojoTo.GetHojoNaibuIDDBValue
        End If


        ' If neither option is checked, KariRonriKbn keeps its previous value, or its default on a
        ' new row. The same holds for the other option groups below that have no Else branch.
        If optKariRonriKbn0.Checked = True Then
            dataRow.KariRonriKbn = 0
        ElseIf optKariRonriKbn1.Checked = True Then
            dataRow.KariRonriKbn = 1
        End If

        ' The parent screen is identified by comparing parentFormID with the type name of
        ' frmZaiSwSuitochoInput. When the form is opened from that screen, the credit-side range
        ' is not saved and is nulled instead.
        If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
            dataRow.NKashiKamokuNaibuIDFrom = uclKashiKamokuHojoFrom.GetKamokuNaibuIDDBValue
            dataRow.NKashiHojoNaibuIDFrom = uclKashiKamokuHojoFrom.GetHojoNaibuIDDBValue

            '科目は必ずセットする
            If Not uclKashiKamokuHojoTo.Enabled Then
                dataRow.NKashiKamokuNaibuIDTo = dataRow.NKashiKamokuNaibuIDFrom
                dataRow.NKashiHojoNaibuIDTo = dataRow.NKashiHojoNaibuIDFrom
            Else
                '貸方の科目検索範囲から
                dataRow.NKashiKamokuNaibuIDTo = uclKashiKamokuHojoTo.GetKamokuNaibuIDDBValue
                dataRow.NKashiHojoNaibuIDTo = uclKashiKamokuHojoTo.GetHojoNaibuIDDBValue
            End If
        Else
            ' All four credit-side columns are cleared together, so no stale credit range from an
            ' earlier save survives on a pattern reused from that screen.
            dataRow.SetKashiKamokuNaibuIDFromNull()
            dataRow.SetKashiHojoNaibuIDFromNull()
            dataRow.SetKashiKamokuNaibuIDToNull()
            dataRow.SetKashiHojoNaibuIDToNull()
        End If

        If optKessanShiwakeKbn0.Checked = True Then
            dataRow.KessanShiwakeKbn = 0
        ElseIf optKessanShiwakeKbn1.Checked = True Then
            dataRow.KessanShiwakeKbn = 1
        ElseIf optKessanShiwakeKbn2.Checked = True Then
            dataRow.KessanShiwakeKbn = 2
        End If

        '伝票番号
        dataRow.NDenpyoNumberFrom = txtDenpyoNumberFrom.DBValue
        dataRow.NDenpyoNumberTo = txtDenpyoNumberTo.DBValue
        '金額
        dataRow.NKingakuFrom = txtKingakuFrom.DBValue
        dataRow.NKingakuTo = txtKingakuTo.DBValue
        '摘要
        dataRow.Tekiyo1 = txtTekiyo1.Text
        dataRow.Tekiyo2 = txtTekiyo2.Text
        dataRow.Tekiyo3 = txtTekiyo3.Text

        '摘要論理名称区分
        If optTekiyoRonriKbn0.Checked = True Then
            dataRow.TekiyoRonriKbn = 0
        ElseIf optTekiyoRonriKbn1.Checked = True Then
            dataRow.TekiyoRonriKbn = 1
        End If

        '部門管理 / プロジェクト管理ともに未使用時は要素を持たない。
        If MyBase.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse MyBase.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            '借方貸方区分
            If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                ' Outside frmZaiSwSuitochoInput the user's debit/credit choice for departments is
                ' kept. From that screen the first combo item is always stored.
                dataRow.BumonKariKashiKbn = cboBumonKariKashiKbn.SelectedItem.Value
            Else
                dataRow.BumonKariKashiKbn = cboBumonKariKashiKbn.Items(0).Value
            End If
            dataRow.BumonNaibuIDFrom = uclBumonCodeFrom.GetBumonNaibuID()

            '部門については必ずセットする
            If Not uclBumonCodeTo.Enabled Then
                ' Department "to" follows department "from" when its control is disabled,
                ' mirroring the account ranges above.
                dataRow.BumonNaibuIDTo = dataRow.BumonNaibuIDFrom
            Else
                dataRow.BumonNaibuIDTo = uclBumonCodeTo.GetBumonNaibuID()
            End If
        Else
            ' With neither department nor project management in use, the side is reset to the
            ' first item and both department IDs are nulled, so old department filters cannot
            ' carry over.
            dataRow.BumonKariKashiKbn = cboBumonKariKashiKbn.Items(0).Value
            dataRow.SetBumonNaibuIDFromNull()
            dataRow.SetBumonNaibuIDToNull()
        End If

        '課税区分が「0」且つ免税消費税計算区分が無効の時は要素を持たない。
        If (Not MyBase.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0")) OrElse
            MyBase.BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            '借方貸方区分
            If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                ' The four debit/credit side selectors for input, tax rate, taxation and invoice
                ' follow the same parent-screen rule as the department side.
                dataRow.InputKariKashiKbn = cboInputKariKashiKbn.SelectedItem.Value
                dataRow.ZeiritsuKariKashiKbn = cboZeiritsuKariKashiKbn.SelectedItem.Value
                dataRow.KazeiKariKashiKbn = cboKazeiKariKashiKbn.SelectedItem.Value
                dataRow.SeikyuKariKashiKbn = cboSeikyuKariKashiKbn.SelectedItem.Value
            Else
                dataRow.InputKariKashiKbn = cboInputKariKashiKbn.Items(0).Value
                dataRow.ZeiritsuKariKashiKbn = cboZeiritsuKariKashiKbn.Items(0).Value
                dataRow.KazeiKariKashiKbn = cboKazeiKariKashiKbn.Items(0).Value
                dataRow.SeikyuKariKashiKbn = cboSeikyuKariKashiKbn.Items(0).Value
            End If

            ' The match modes are taken from the user's selection whether or not the parent screen
            ' is frmZaiSwSuitochoInput; only the side selectors are forced to the first item
            ' there.
            dataRow.InputMatchKbn = cboInputMatchKbn.SelectedItem.Value
            If optInputKbnNull.Checked Then
                dataRow.SetInputKbnNull()
            ElseIf optInputKbn0.Checked Then
                dataRow.InputKbn = 0
            ElseIf optInputKbn1.Checked Then
                dataRow.InputKbn = 1
            ElseIf optInputKbn2.Checked Then
                dataRow.InputKbn = 2
            End If
            dataRow.ZeiritsuMatchKbn = cboZeiritsuMatchKbn.SelectedItem.Value

            '消費税で「0」を選択されていた場合　⇒　パラメータ保持の必要無し
            If uclZeiritsuKbn.DBValue Is DBNull.Value Then
                ' An empty tax-rate control is stored as null. Otherwise the selected item's value
                ' is stored, not the control's DBValue.
                dataRow.SetZeiritsuKbnNull()
            Else
                dataRow.NZeiritsuKbn = uclZeiritsuKbn.SelectedItem.Value
            End If

            dataRow.KazeiMatchKbn = cboKazeiMatchKbn.SelectedItem.Value

            '課税区分
            dataRow.NKazeiKbnFrom = uclKazeiKbnFrom.DBValue
            dataRow.NKazeiKbnTo = uclKazeiKbnTo.DBValue

            '請求書一致区分,請求書区分
            dataRow.SeikyuMatchKbn = cboSeikyuMatchKbn.SelectedItem.Value
            dataRow.SeikyuKbn = Me.cmbSeikyuKbn.GetSeikyuKbn

        Else
            ' When the client is not taxable and exempt tax calculation is off, every tax filter
            ' is reset to its first-item match and side values with null criteria. This matches
            ' what ClearSearchFilter puts on screen.
            dataRow.InputKariKashiKbn = cboInputKariKashiKbn.Items(0).Value
            dataRow.InputMatchKbn = cboInputMatchKbn.Items(0).Value
            dataRow.SetInputKbnNull()

            dataRow.ZeiritsuKariKashiKbn = cboZeiritsuKariKashiKbn.Items(0).Value
            dataRow.ZeiritsuMatchKbn = cboZeiritsuMatchKbn.Items(0).Value
            dataRow.SetZeiritsuKbnNull()

            dataRow.KazeiKariKashiKbn = cboKazeiKariKashiKbn.Items(0).Value
            dataRow.KazeiMatchKbn = cboKazeiMatchKbn.Items(0).Value
            dataRow.SetKazeiKbnFromNull()
            dataRow.SetKazeiKbnToNull()

            dataRow.SeikyuKariKashiKbn = cboSeikyuKariKashiKbn.Items(0).Value
            dataRow.SeikyuMatchKbn = cboSeikyuMatchKbn.Items(0).Value
            dataRow.SetSeikyuKbnNull()

        End If

        '全ての画面共通項目
        '三万円未満対象取引
        If optSearchZeikomiKbn4.Checked = True Then
            ' The option numbers run opposite to the stored codes: option 4 stores 1, 3 stores 2,
            ' 2 stores 3 and 1 stores 4. Any other state, including option 0, stores 0.
            dataRow.ZeikomiSanmanKbn = 1
        ElseIf optSearchZeikomiKbn3.Checked = True Then
            dataRow.ZeikomiSanmanKbn = 2
        ElseIf optSearchZeikomiKbn2.Checked = True Then
            dataRow.ZeikomiSanmanKbn = 3
        ElseIf optSearchZeikomiKbn1.Checked = True Then
            dataRow.ZeikomiSanmanKbn = 4
        Else
            dataRow.ZeikomiSanmanKbn = 0
        End If

        '特例種別名称
        If cmbTokurei.SelectedIndex = 0 Then
            ' Index 0 is the blank choice, so no special-case name is stored.
            dataRow.TokureiName = String.Empty
        Else
            Dim pKey() As String
            ' The item text is split on ':'. When the first part is a single space or "*", that
            ' part itself is stored. Otherwise the text after the first colon is stored whole,
            ' so "01:name:x" stores "name:x".
            pKey = cmbTokurei.SelectedItem.Content.ToString().Split(New Char() {CType(":", Char)}, 2)
            Select Case pKey(0)
                Case Space(1), "*"
                    dataRow.TokureiName = pKey(0)
                Case Else
                    dataRow.TokureiName = pKey(1)
            End Select
        End If

        '確認マーク
        If uclKakuninMark.DBValue Is DBNull.Value Then
            ' A cleared check-mark control is saved as null rather than as an ID.
            dataRow.SetKakuninMarkNaibuIDNull()
        Else
            dataRow.KakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID()
        End If

        '付箋疑似カラー
        If uclNarrowFusen.ColorType = 9 Then dataRow.SetFusenColorKbnNull() Else dataRow.FusenColorKbn = CInt(uclNarrowFusen.ColorType).ToString()

        '付箋テキスト
        dataRow.FusenText = uclNarrowFusen.InputText

        '内部取引区分
        If optNaibuTorihikiKbn0.Checked = True Then
            dataRow.NaibuTorihikiKbn = 0
        ElseIf optNaibuTorihikiKbn1.Checked = True Then
            dataRow.NaibuTorihikiKbn = 1
        ElseIf optNaibuTorihikiKbn2.Checked = True Then
            dataRow.NaibuTorihikiKbn = 2
        End If

        '削除区分
        If optDeleteKbn0.Checked = True Then
            dataRow.DeleteKbn = 0
        ElseIf optDeleteKbn1.Checked = True Then
            dataRow.DeleteKbn = 1
        ElseIf optDeleteKbn2.Checked Then
            dataRow.DeleteKbn = 2
        End If

        '取込元仕訳
        dataRow.ImportShiwake = CInt(cboImportShiwake.SelectedItem.Value)

        '科目番号順or摘要順
        If optSortNumberKbn0.Checked = True Then
            dataRow.SortNumberKbn = 0
        ElseIf optSortNumberKbn1.Checked Then
            dataRow.SortNumberKbn = 1
        End If

        '表示科目 
        dataRow.DisdlayKamokuNaibuID = uclDisdlayKamokuCode.GetKamokuNaibuID()


        '********************************************************************
        'カラー仕訳入力の背景色設定を保存
        Dim ColorSerch As Fw.Data.ZaiFwColorSearchShijiData = Me.m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData

        '入力区分 
        If String.IsNullOrEmpty(ColorSerch.ColorInputKbn.Trim) Then
            ' Blank or whitespace-only colour codes are saved as null, so Trim requires these
            ' strings to be non-null.
            dataRow.SetColorInputKbnNull()
        Else
            dataRow.ColorInputKbn = ColorSerch.ColorInputKbn
        End If

        '消費税率 
        If String.IsNullOrEmpty(ColorSerch.ColorZeiritsuKbn.Trim) Then
            dataRow.SetColorZeiritsuKbnNull()
        Else
            dataRow.NColorZeiritsuKbn = ColorSerch.ColorZeiritsuKbn
        End If

        '課税区分始 
        If ColorSerch.ColorKazeiKbnFrom = -1 Then
            ' A value of -1 in the colour settings means no taxation bound and is saved as null.
            dataRow.SetColorKazeiKbnFromNull()
        Else
            dataRow.NColorKazeiKbnFrom = ColorSerch.ColorKazeiKbnFrom
        End If

        '課税区分終
        If ColorSerch.ColorKazeiKbnTo = -1 Then
            dataRow.SetColorKazeiKbnToNull()
        Else
            dataRow.NColorKazeiKbnTo = ColorSerch.ColorKazeiKbnTo
        End If

        '請求書区分 
        If String.IsNullOrEmpty(ColorSerch.ColorSeikyuKbn.Trim) Then
            dataRow.SetColorSeikyuKbnNull()
        Else
            dataRow.ColorSeikyuKbn = ColorSerch.ColorSeikyuKbn
        End If


        ' The RGB components are copied unchanged from the held colour settings.
        dataRow.ColorBackColorRed = ColorSerch.BackColorRed
        dataRow.ColorBackColorGreen = ColorSerch.BackColorGreen
        dataRow.ColorBackColorBlue = ColorSerch.BackColorBlue

        '軽減税率色設定 
        dataRow.KeigenZeiColorDisplayKbn = ColorSerch.KeigenZeiColorDisplayKbn
        dataRow.KeigenZeiBackColorRed = ColorSerch.KeigenZeiBackColorRed
        dataRow.KeigenZeiBackColorGreen = ColorSerch.KeigenZeiBackColorGreen
        dataRow.KeigenZeiBackColorBlue = ColorSerch.KeigenZeiBackColorBlue

        ' Only the local reference is dropped; the colour settings object stays in
        ' m_ShiwakeInputBaseDataHolder.
        ColorSerch = Nothing
        '********************************************************************

        If isNewRow Then NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.AddM_ZaiNikkiChoRenzokuSearchPatternRow(dataRow)

        ' The flag marks the pattern table as changed. The combo list is not rebuilt here, so a
        ' newly added pattern appears only after SetSearchPatternNameItems runs.
        isDataModified = True
    End Sub

    ''' <summary>
    ''' 検索パターン名設定
    ''' </summary>
    Private Sub SetSearchPatternNameItems()
        ' Only rows with SearchKbn '0' are listed, which is the value SaveData writes.
        Dim serchpatternfinds As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow() =
                                    CType(NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.Select("SearchKbn = '0'"), Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow())

        cboSearchPatternName.Items.Clear()
        ' A blank first entry with value 0 gives the "no pattern" choice that ClearSearchFilter
        ' and the delete path select with index 0.
        cboSearchPatternName.Items.Add(New GrapeCity.Win.Input.ComboItem(String.Empty))
        cboSearchPatternName.Items(0).Value = 0
        For i As Integer = 0 To serchpatternfinds.Length - 1
            cboSearchPatternName.Items.Add(New GrapeCity.Win.Input.ComboItem(serchpatternfinds(i).SearchPatternName))
            ' Item i + 1 holds row i because the blank entry occupies index 0. Its value is the
            ' serial number, which SaveData and DeleteSearchPatternNameItem use as the lookup key.
            cboSearchPatternName.Items(i + 1).Value = serchpatternfinds(i).SerialNumber
        Next
    End Sub

    ''' <summary>
    ''' 検索条件名削除
    ''' </summary>
    Private Sub DeleteSearchPatternNameItem()
        '選択されている同名称を削除する。
        Dim searchRow As Fw.Data.ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow
        ' The lookup uses the same office, client and serial key as SaveData. When the blank item
        ' is selected, its value 0 normally matches no row, and nothing is removed.
        searchRow = NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.FindByJimushoIDNaibuIDSerialNumber(UserContext.JimushoID,
                                            UserContext.Komonsaki.NaibuID,
                                            CType(cboSearchPatternName.SelectedItem.Value, Integer))
        If Not searchRow Is Nothing Then
            ' The row is taken out of the typed table through its generated remove method, and the
            ' table is then marked as changed.
            NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.RemoveM_ZaiNikkiChoRenzokuSearchPatternRow(searchRow)
            isDataModified = True
        End If

        '検索パターン名再設定
        SetSearchPatternNameItems()
        ' The list is rebuilt whether or not a row was removed, and the blank entry is selected
        ' afterwards.
        cboSearchPatternName.SelectedIndex = 0

        'カラー仕訳色をクリアする
        Dim logicGW_ColorDisplay As New Fw.UI.ServiceGateway.ZaiFwColorDisplaySettingLogicGW
        ' The colour settings held for the screen are replaced with those the gateway returns for
        ' the current user context, and SetColorShiji is then called.
        m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData = logicGW_ColorDisplay.GetData(UserContext)
        SetColorShiji()

    End Sub

    ''' <summary>
    ''' 各コントロールクリア設定
    ''' </summary>
    Private Sub ClearSearchFilter()
        '相手科目モードの時、選択（借方科目）に置き換える
        If isAiteKamoku Then
            ' Counterpart-account mode is left first: the label is restored, the credit-side
            ' controls and the debit logic panel are re-enabled, and the flag is reset. This keeps
            ' SaveData from treating the "to" controls as disabled.
            uclKariKamokuHojo.Text = "借方科目"
            pnlKariRonriKbn.Enabled = True
            uclKashiKamokuHojo.Enabled = True
            uclKashiKamokuHojoFrom.Enabled = True
            uclKashiKamokuHojoTo.Enabled = True
            isAiteKamoku = False
        End If

        '借方科目
        uclKariKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)
        ' -1 is the value passed to clear the account and sub-account IDs in the range controls.
        uclKariKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)

        uclKariKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
        uclKariKamokuHojoTo.SetHojoNaibuIDDBValue(-1)

        ' Option 0 is the default in each option group, which SaveData stores as 0.
        optKariRonriKbn0.Checked = True

        '貸方科目
        uclKashiKamokuHojoFrom.SetKamokuNaibuIDDBValue(-1)
        uclKashiKamokuHojoFrom.SetHojoNaibuIDDBValue(-1)

        '貸方科目
        uclKashiKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
        uclKashiKamokuHojoTo.SetHojoNaibuIDDBValue(-1)

        '決算仕訳区分
        optKessanShiwakeKbn0.Checked = True
        '伝票番号
        txtDenpyoNumberFrom.Clear()
        '伝票番号
        txtDenpyoNumberTo.Clear()
        '金額
        txtKingakuFrom.Clear()
        '金額
        txtKingakuTo.Clear()
        '摘要
        txtTekiyo1.Clear()
        txtTekiyo2.Clear()
        txtTekiyo3.Clear()
        optTekiyoRonriKbn0.Checked = True

        '部門借方貸方区分
        cboBumonKariKashiKbn.SelectedIndex = 0

        '部門コード(ComboItem:部門)
        uclBumonCodeFrom.DBValue = DBNull.Value

        '部門コード(ComboItem:部門)
        uclBumonCodeTo.DBValue = DBNull.Value

        '借方貸方区分,入力区分,入力一致区分
        cboInputKariKashiKbn.SelectedIndex = 0
        ' Each combo goes back to index 0, which is also the item SaveData falls back to when
        ' those filters are not in use.
        cboInputMatchKbn.SelectedIndex = 0
        ' The null input-kind option makes SaveData store a null InputKbn.
        optInputKbnNull.Checked = True

        '借方貸方区分,消費税率(ComboItem:消費税率)
        cboZeiritsuKariKashiKbn.SelectedIndex = 0
        cboZeiritsuMatchKbn.SelectedIndex = 0
        ' DBNull in the tax-rate control makes SaveData store a null tax rate.
        uclZeiritsuKbn.DBValue = DBNull.Value

        '借方貸方区分,課税区分,一致区分
        cboKazeiKariKashiKbn.SelectedIndex = 0
        cboKazeiMatchKbn.SelectedIndex = 0
        uclKazeiKbnFrom.DBValue = DBNull.Value
        ' Both taxation bounds are cleared to DBNull, which SaveData copies through DBValue.
        uclKazeiKbnTo.DBValue = DBNull.Value

        '借方貸方区分,請求書一致区分
        cboSeikyuKariKashiKbn.SelectedIndex = 0
        cboSeikyuMatchKbn.SelectedIndex = 0
        cmbSeikyuKbn.SelectedIndex = 0

        ' Option 0 falls through to the Else branch in SaveData and is stored as 0. A sticky-note
        ' ColorType of 9, set below, is what SaveData saves as a null colour.
        optSearchZeikomiKbn0.Checked = True
        '確認マーク(IDコード)
        uclKakuninMark.DBValue = DBNull.Value

        '付箋(疑似カラー)
        uclNarrowFusen.ColorType = 9
        '付箋(テキスト)
        uclNarrowFusen.InputText = String.Empty

        '内部取引区分
        optNaibuTorihikiKbn0.Checked = True
        '削除区分
        optDeleteKbn0.Checked = True
        '取込元仕訳
        cboImportShiwake.SelectedIndex = 0


        '特例種別
        cmbTokurei.SelectedIndex = 0

        '科目番号順又は摘要順
        optSortNumberKbn0.Checked = True
        '表示科目
        uclDisdlayKamokuCode.SetNaibuIDDBValue(-1)
        '表示名（非表示）
        lblHyojiName.Text = String.Empty

    End Sub

#End Region


End Class
