' Turns the screen's ledger search controls into search data and keeps saved search patterns in
' the in-memory M_ZaiMotoChoSearchPattern table. SetSearchMotochoLogicData reads dates, account
' and sub codes, department, amounts, tax, special-account, confirmation-mark, sticky-note and
' journal-import settings into a new ZaiGtSearchMotochoLogicData. SaveData writes the same
' controls, plus the color settings held in m_ShiwakeInputBaseDataHolder, into the pattern row
' keyed by office ID, client internal ID and the serial number stored as the pattern combo item's
' Value; it adds a row when none matches and then sets isDataModified. SetSearchPatternNameItems
' rebuilds that combo from the table with a blank first item. DeleteSearchPatternNameItem removes
' the selected row, rebuilds the combo, reloads the color settings and calls SetColorShiji.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwMotochoHyojiShiji
    Inherits frmZaiFwFormBase

    ''' <summary>
    ''' モデルデータセット
    ''' </summary>
    ''' <returns>ZaiGtSearchMotochoLogicData</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Function SetSearchMotochoLogicData() As ZaiGtSearchMotochoLogicData

        Dim data As New ZaiGtSearchMotochoLogicData

        ' The gateway converts between the month/day typed on screen and calendar dates, and
        ' between dates and the period's month number.
        Dim dateGw As New ZaiFwTsukisuCalcLogicGW

        data.KiKbn = myDataHolder.KiKbn

        ' Both dates are converted once and reused twice: for the month range below and for
        ' DenpyoDateFrom/DenpyoDateTo.
        Dim dtmFrom As Date = dateGw.ConvertGappiToNengetsu(Me.UserContext, myDataHolder.KiKbn, txtFromSearchMonth.Value, txtFromSearchDay.Value)
        Dim dtmTo As Date = dateGw.ConvertGappiToNengetsu(Me.UserContext, myDataHolder.KiKbn, txtToSearchMonth.Value, txtToSearchDay.Value)


        ' When the typed month equals KessanTsuki, that value is stored as the month as is. Any
        ' other month is derived from the converted date through ConvertNengetsuToTsuki. Both ends
        ' follow the same rule.
        If Me.KessanTsuki = NullReplace.NInt(txtFromSearchMonth.Value) Then
            data.TsukiFrom = Me.KessanTsuki
        Else
            data.TsukiFrom = dateGw.ConvertNengetsuToTsuki(Me.UserContext, dtmFrom)
        End If
        If Me.KessanTsuki = NullReplace.NInt(txtToSearchMonth.Value) Then
            data.TsukiTo = Me.KessanTsuki
        Else
            data.TsukiTo = dateGw.ConvertNengetsuToTsuki(Me.UserContext, dtmTo)
        End If

        ' If neither option is checked, KessanShiwakeKbn keeps the default of the new data object.
        If optKessanShiwakeKbn0.Checked = True Then
            data.KessanShiwakeKbn = 0
        ElseIf optKessanShiwakeKbn1.Checked = True Then
            data.KessanShiwakeKbn = 1
        End If

        data.JiKamokuCode = uclKamokuHojoCode.KamokuCode
        data.JiHojoCode = uclKamokuHojoCode.HojoCode
        data.JiBumonCode = uclBumonCode.Text

        data.DenpyoDateFrom = dtmFrom
        data.DenpyoDateTo = dtmTo
        data.DenpyoNumberFrom = NullReplace.NInt(txtFromSearchDenpyoNumber.Value)
        data.DenpyoNumberTo = NullReplace.NInt(txtToSearchDenpyoNumber.Value)

        ' A negative internal ID from the counter-account control stores account code 0 in place
        ' of the control's KamokuCode. The sub code is still copied as it stands.
        If uclFromSearchKamokuHojoCode.GetKamokuNaibuID < 0 Then
            data.AiteKamokuCodeFrom = 0
        Else
            data.AiteKamokuCodeFrom = uclFromSearchKamokuHojoCode.KamokuCode
        End If
        data.AiteHojoCodeFrom = uclFromSearchKamokuHojoCode.HojoCode

        '相手勘定科目補助（至）が非活性の場合は相手勘定科目補助（自）を設定する
        If uclToSearchKamokuHojoCode.Enabled = False Then
            ' Copying the from values gives a one-account range, so from 100 also yields to 100.
            data.AiteKamokuCodeTo = data.AiteKamokuCodeFrom
            data.AiteHojoCodeTo = data.AiteHojoCodeFrom
        Else
            ' When enabled, the to side follows the same rule: a negative internal ID gives code
            ' 0.
            If uclToSearchKamokuHojoCode.GetKamokuNaibuID < 0 Then
                data.AiteKamokuCodeTo = 0
            Else
                data.AiteKamokuCodeTo = uclToSearchKamokuHojoCode.KamokuCode
            End If
            data.AiteHojoCodeTo = uclToSearchKamokuHojoCode.HojoCode
        End If

        ' Debit/credit is 0, 1 or 2 from the three options. With none checked, the field keeps its
        ' default.
        If optSearchKariKashiKbn0.Checked = True Then
            data.AiteKariKashiKbn = 0
        ElseIf optSearchKariKashiKbn1.Checked = True Then
            data.AiteKariKashiKbn = 1
        ElseIf optSearchKariKashiKbn2.Checked = True Then
            data.AiteKariKashiKbn = 2
        End If

        data.AiteBumonCodeFrom = uclFromSearchBumonCode.Text

        ' A disabled to-department collapses the range onto the from department, as with the
        ' account range.
        If uclToSearchBumonCode.Enabled = False Then
            data.AiteBumonCodeTo = data.AiteBumonCodeFrom
        Else
            data.AiteBumonCodeTo = uclToSearchBumonCode.Text
        End If

        ' Amounts are passed on without conversion, so empty controls pass on whatever Value they
        ' hold.
        data.KingakuFrom = txtFromSearchKingaku.Value
        data.KingakuTo = txtToSearchKingaku.Value


        ' The input classification is sent as a string: empty for the null option, otherwise "0",
        ' "1" or "2". SaveData stores it as an integer instead.
        If optSearchInputKbnNull.Checked Then
            data.InputKbn = String.Empty
        ElseIf optSearchInputKbn0.Checked Then
            data.InputKbn = "0"
        ElseIf optSearchInputKbn1.Checked Then
            data.InputKbn = "1"
        ElseIf optSearchInputKbn2.Checked Then
            data.InputKbn = "2"
        End If

        ' No tax-rate selection gives an empty string. Otherwise the selected item's value is
        ' converted with NullReplace.NStr.
        If uclSearchZeiritsuKbn.DBValue Is DBNull.Value Then
            data.ZeiritsuKbn = String.Empty
        Else
            data.ZeiritsuKbn = NullReplace.NStr(uclSearchZeiritsuKbn.SelectedItem.Value)
        End If

        ' An empty taxation class on either end is sent as -1, not null.
        If uclFromSearchKazeiKbn.DBValue Is DBNull.Value Then
            data.KazeiKbnFrom = -1
        Else
            data.KazeiKbnFrom = uclFromSearchKazeiKbn.DBValue
        End If
        If uclToSearchKazeiKbn.DBValue Is DBNull.Value Then
            data.KazeiKbnTo = -1
        Else
            data.KazeiKbnTo = uclToSearchKazeiKbn.DBValue
        End If

        data.SeikyuKbn = cmbSeikyuKbn.GetSeikyuKbn

        ' The option numbers map in reverse: option 4 gives 1, 3 gives 2, 2 gives 3 and 1 gives 4.
        ' With none checked the value is 0.
        If optSearchZeikomiKbn4.Checked = True Then
            data.ZeikomiSanmanKbn = 1
        ElseIf optSearchZeikomiKbn3.Checked = True Then
            data.ZeikomiSanmanKbn = 2
        ElseIf optSearchZeikomiKbn2.Checked = True Then
            data.ZeikomiSanmanKbn = 3
        ElseIf optSearchZeikomiKbn1.Checked = True Then
            data.ZeikomiSanmanKbn = 4
        Else
            data.ZeikomiSanmanKbn = 0
        End If


        ' 特例科目の場合、"空白"または"*"場合は名称だけを取得する
        If cmbTokurei.SelectedIndex = 0 Then
            ' Index 0 is the combo's first entry and means no special-account condition.
            data.TokureiName = String.Empty
        Else
            ' The item text is split at the first colon into at most two parts. For "A:Cash",
            ' TokureiName becomes "Cash". When the part before the colon is a single space or "*",
            ' that part itself is stored, so "*:xyz" gives "*".
            Dim strSearchString As String = cmbTokurei.SelectedItem.Content.ToString
            Dim strSearchStrings() As String = strSearchString.Split(New Char() {CChar(":")}, 2)
            Select Case strSearchStrings(0)
                Case Space(1), "*"
                    data.TokureiName = strSearchStrings(0)
                Case Else
                    data.TokureiName = strSearchStrings(1)
            End Select
        End If


        ' No confirmation mark gives internal ID 0.
        If uclSearchKakuninMarkName.DBValue Is DBNull.Value Then
            data.KakuninMarkNaibuID = 0
        Else
            data.KakuninMarkNaibuID = uclSearchKakuninMarkName.GetKakuninMarkNaibuID
        End If


        ' Color None becomes an empty string. Any other color becomes its enum integer as text,
        ' for example a member with value 2 gives "2".
        Select Case uclNarrowFusen.ColorType
            Case ZaiFwConst.ClipNoteColorType.None
                data.FusenColorKbn = String.Empty
            Case Else
                data.FusenColorKbn = CInt(uclNarrowFusen.ColorType).ToString
        End Select
        data.FusenText = uclNarrowFusen.InputText

        If optSearchNaibuTorihikiKbn0.Checked = True Then
            data.NaibuTorihikiKbn = 0
        ElseIf optSearchNaibuTorihikiKbn1.Checked = True Then
            data.NaibuTorihikiKbn = 1
        ElseIf optSearchNaibuTorihikiKbn2.Checked = True Then
            data.NaibuTorihikiKbn = 2
        End If

        ' The journal-import value is taken from the selected combo item without conversion.
        data.ImportShiwake = cboImportShiwake.SelectedItem.Value
        ' Only the first summary/opening-balance slot comes from the screen. Slots 2 to 10 are
        ' reset to empty and 0 on every call.
        data.Tekiyo1 = txtSearchTekiyo.Text
        data.KaishiZandaka1 = NullReplace.NDec(txtSearchKaishiZandaka.Value)
        data.Tekiyo2 = String.Empty
        data.KaishiZandaka2 = 0
        data.Tekiyo3 = String.Empty
        data.KaishiZandaka3 = 0
        data.Tekiyo4 = String.Empty
        data.KaishiZandaka4 = 0
        data.Tekiyo5 = String.Empty
        data.KaishiZandaka5 = 0
        data.Tekiyo6 = String.Empty
        data.KaishiZandaka6 = 0
        data.Tekiyo7 = String.Empty
        data.KaishiZandaka7 = 0
        data.Tekiyo8 = String.Empty
        data.KaishiZandaka8 = 0
        data.Tekiyo9 = String.Empty
        data.KaishiZandaka9 = 0
        data.Tekiyo10 = String.Empty
        data.KaishiZandaka10 = 0

        Return data

    End Function

    ''' <summary>
    ''' 現在の検索条件を検索パターンテーブルに保存します。
    ''' 検索パターンテーブルのデータが変更された場合は、検索条件改廃区分に１を設定します。
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SaveData()

        ' Records whether the row was created here, so it is added to the table only after all its
        ' columns are filled.
        Dim isNewData As Boolean = False

        ' The key's serial number is the selected combo item's Value. The blank first item carries
        ' 0, so no existing row is found for it and a new pattern is made.
        Dim seachPatternRow As ZaiMotoChoSearchPatternData.M_ZaiMotoChoSearchPatternRow = _
            MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.FindByJimushoIDNaibuIDSerialNumber( _
            UserContext.JimushoID, UserContext.Komonsaki.NaibuID, cboSearchPatternName.SelectedItem.Value)

        ' Only used when a new row is created.
        Dim seialNumber As Integer

        'データが無かった場合は新規追加
        If seachPatternRow Is Nothing Then

            'フラグを新規データにする
            isNewData = True

            'データテーブルに追加する行を作成する
            seachPatternRow = MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.NewM_ZaiMotoChoSearchPatternRow

            '事務所ID
            seachPatternRow.JimushoID = UserContext.JimushoID

            'コンポーネント初期状態情報.内部ID
            seachPatternRow.NaibuID = UserContext.Komonsaki.NaibuID

            ' The new serial number is one more than the larger of the table's current maximum
            ' SerialNumber and maxSerialNumber. Table maximum 5 with maxSerialNumber 7 gives 8.
            ' Table maximum 7 with maxSerialNumber 7 also gives 8, because the comparison uses <=.
            seialNumber = NullReplace.NInt(MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.Compute("MAX(SerialNumber)", String.Empty))

            If maxSerialNumber <= seialNumber Then

                seachPatternRow.SerialNumber = seialNumber + 1

            Else

                seachPatternRow.SerialNumber = maxSerialNumber + 1
            End If

        End If

        '検索パターン名
        seachPatternRow.SearchPatternName = cboSearchPatternName.DisplayText

        '科目内部ID
        seachPatternRow.NKamokuNaibuID = uclKamokuHojoCode.GetKamokuNaibuIDDBValue

        '補助内部ID
        seachPatternRow.NHojoNaibuID = uclKamokuHojoCode.GetHojoNaibuIDDBValue

        '部門内部ID－（自）
        seachPatternRow.BumonNaibuID = uclBumonCode.GetBumonNaibuID

        '決算仕訳区分
        If optKessanShiwakeKbn0.Checked = True Then
            ' Saved whatever the ledger function class is. If neither option is checked, an
            ' existing row keeps its previous value.
            seachPatternRow.KessanShiwakeKbn = 0
        ElseIf optKessanShiwakeKbn1.Checked = True Then
            seachPatternRow.KessanShiwakeKbn = 1
        End If

        ' With function class 0, every search condition column is set to null, and the radio-based
        ' columns to 0, so the pattern carries no search filter. The Else branch stores the
        ' screen's values instead.
        If optMotoChoKinoKbn0.Checked = True Then
            '元帳機能区分
            seachPatternRow.MotoChoKinoKbn = 0

            '検索月－（自）
            seachPatternRow.SetSearchMonthFromNull()
            '検索日－（自）
            seachPatternRow.SetSearchDayFromNull()
            '検索月－（至）
            seachPatternRow.SetSearchMonthToNull()
            '検索日－（至）
            seachPatternRow.SetSearchDayToNull()
            '検索伝票番号－（自）
            seachPatternRow.SetSearchDenpyoNumberFromNull()
            '検索伝票番号－（至）
            seachPatternRow.SetSearchDenpyoNumberToNull()
            '検索科目内部ID－（自）
            seachPatternRow.SetSearchKamokuNaibuIDFromNull()
            '検索補助内部ID－（自）
            seachPatternRow.SetSearchHojoNaibuIDFromNull()
            '検索科目内部ID－（至）
            seachPatternRow.SetSearchKamokuNaibuIDToNull()
            '検索補助内部ID－（至）
            seachPatternRow.SetSearchHojoNaibuIDToNull()
            '検索貸借区分
            seachPatternRow.SearchKariKashiKbn = 0
            '検索部門内部ID－（自）
            seachPatternRow.SetSearchBumonNaibuIDFromNull()
            '検索部門内部ID－（至）
            seachPatternRow.SetSearchBumonNaibuIDToNull()
            '検索金額－（自）
            seachPatternRow.SetSearchKingakuFromNull()
            '検索金額－（至）
            seachPatternRow.SetSearchKingakuToNull()
            '検索摘要（正規表現を含む）
            seachPatternRow.SetSearchTekiyoNull()
            '検索入力区分
            seachPatternRow.SetSearchInputKbnNull()
            '検索税率区分
            seachPatternRow.SetSearchZeiritsuKbnNull()
            '検索課税方式区分－（自）
            seachPatternRow.SetSearchKazeiKbnFromNull()
            '検索課税方式区分－（至）
            seachPatternRow.SetSearchKazeiKbnToNull()
            '検索請求書区分
            seachPatternRow.SetSearchSeikyuKbnNull()
            '検索税込経理方式
            seachPatternRow.SearchZeikomiSanmanKbn = 0
            '検索特例科目
            seachPatternRow.SetTokureiNameNull()
            '検索確認マーク名
            seachPatternRow.SetSearchKakuninMarkNaibuIDNull()
            '検索付箋色
            seachPatternRow.SetSearchFusenColorKbnNull()
            '検索付箋文字列
            seachPatternRow.SetSearchFusenTextNull()
            '検索内部取引区分
            seachPatternRow.SearchNaibuTorihikiKbn = 0
            '仕訳取込
            seachPatternRow.ImportShiwake = 0
            '検索開始残高
            seachPatternRow.SetSearchKaishiZandakaNull()
        Else
            '元帳機能区分
            seachPatternRow.MotoChoKinoKbn = NullReplace.NStr(1)

            '検索月－（自）
            seachPatternRow.NSearchMonthFrom = txtFromSearchMonth.DBValue
            '検索日－（自）
            seachPatternRow.NSearchDayFrom = txtFromSearchDay.DBValue
            '検索月－（至）
            seachPatternRow.NSearchMonthTo = txtToSearchMonth.DBValue
            '検索日－（至）
            seachPatternRow.NSearchDayTo = txtToSearchDay.DBValue
            '検索伝票番号－（自）
            seachPatternRow.NSearchDenpyoNumberFrom = txtFromSearchDenpyoNumber.DBValue
            '検索伝票番号－（至）
            seachPatternRow.NSearchDenpyoNumberTo = txtToSearchDenpyoNumber.DBValue
            '検索科目内部ID－（自）
            seachPatternRow.NSearchKamokuNaibuIDFrom = uclFromSearchKamokuHojoCode.GetKamokuNaibuIDDBValue
            '検索補助内部ID－（自）
            seachPatternRow.NSearchHojoNaibuIDFrom = uclFromSearchKamokuHojoCode.GetHojoNaibuIDDBValue
            '検索科目内部ID－（至）
            '相手勘定科目補助（至）が非活性の場合は相手勘定科目補助（自）を設定する
            If uclToSearchKamokuHojoCode.Enabled = False Then
                ' Same collapse rule as SetSearchMotochoLogicData. The to IDs are copied from the
                ' row's from IDs, which were just written, so the order of these assignments
                ' matters.
                seachPatternRow.NSearchKamokuNaibuIDTo = seachPatternRow.NSearchKamokuNaibuIDFrom
                seachPatternRow.NSearchHojoNaibuIDTo = seachPatternRow.NSearchHojoNaibuIDFrom
            Else
                ' Internal IDs are stored as DB values here, while the search data uses codes.
                seachPatternRow.NSearchKamokuNaibuIDTo = uclToSearchKamokuHojoCode.GetKamokuNaibuIDDBValue
                '検索補助内部ID－（至）
                seachPatternRow.NSearchHojoNaibuIDTo = uclToSearchKamokuHojoCode.GetHojoNaibuIDDBValue
            End If

            '検索貸借区分
            If optSearchKariKashiKbn0.Checked = True Then
                ' Same 0/1/2 mapping as the search data. With none checked, the stored value is
                ' left unchanged.
                seachPatternRow.SearchKariKashiKbn = 0
            ElseIf optSearchKariKashiKbn1.Checked = True Then
                seachPatternRow.SearchKariKashiKbn = 1
            ElseIf optSearchKariKashiKbn2.Checked = True Then
                seachPatternRow.SearchKariKashiKbn = 2
            End If
            '検索部門内部ID－（自）
            seachPatternRow.SearchBumonNaibuIDFrom = uclFromSearchBumonCode.GetBumonNaibuID
            '検索部門内部ID－（至）
            If uclToSearchBumonCode.Enabled = False Then
                ' A disabled to-department reuses the from department's internal ID, just stored
                ' above.
                seachPatternRow.SearchBumonNaibuIDTo = seachPatternRow.SearchBumonNaibuIDFrom
            Else
                seachPatternRow.SearchBumonNaibuIDTo = uclToSearchBumonCode.GetBumonNaibuID
            End If
            '検索金額－（自）
            seachPatternRow.NSearchKingakuFrom = txtFromSearchKingaku.DBValue
            '検索金額－（至）
            seachPatternRow.NSearchKingakuTo = txtToSearchKingaku.DBValue
            '検索摘要（正規表現を含む）
            seachPatternRow.SearchTekiyo = txtSearchTekiyo.Text

            'インボイス対応（入力区分）
            '免税事業者から適格請求書発行事業者への転嫁措置を設定している、または登録済みの場合、入力区分抜きで表示するため消費税表示事業者とする
            If Not KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") _
                OrElse BasicInfoData.M_ZaiBasicInfo.Item(0).MenzeiShohizeiCalcKbn = True Then

                '検索入力区分
                If optSearchInputKbnNull.Checked Then
                    ' The null option clears the column. The other options store integers 0 to 2,
                    ' where the search data uses strings.
                    seachPatternRow.SetSearchInputKbnNull()
                ElseIf optSearchInputKbn0.Checked Then
                    seachPatternRow.SearchInputKbn = 0
                ElseIf optSearchInputKbn1.Checked Then
                    seachPatternRow.SearchInputKbn = 1
                ElseIf optSearchInputKbn2.Checked Then
                    seachPatternRow.SearchInputKbn = 2
                End If

                '検索税率区分
                If uclSearchZeiritsuKbn.DBValue Is DBNull.Value Then
                    ' The tax rate is stored from the selected item only when the control's
                    ' DBValue is not DBNull.
                    seachPatternRow.SetSearchZeiritsuKbnNull()
                Else
                    seachPatternRow.NSearchZeiritsuKbn = uclSearchZeiritsuKbn.SelectedItem.Value
                End If

                '検索課税方式区分（自）－（至）
                seachPatternRow.NSearchKazeiKbnFrom = uclFromSearchKazeiKbn.DBValue
                ' Both taxation-class DBValues are stored directly, DBNull included.
                ' SetSearchMotochoLogicData turns DBNull into -1 instead.
                seachPatternRow.NSearchKazeiKbnTo = uclToSearchKazeiKbn.DBValue

                '検索請求書区分
                seachPatternRow.SearchSeikyuKbn = cmbSeikyuKbn.GetSeikyuKbn()

            Else

                ' When the invoice condition is false, all five invoice-related columns are
                ' nulled, whatever the screen shows.
                seachPatternRow.SetSearchInputKbnNull()                             '検索入力区分
                seachPatternRow.SetSearchZeiritsuKbnNull()                          '検索税率区分
                seachPatternRow.SetSearchKazeiKbnFromNull()                         '検索課税方式区分-（自）
                seachPatternRow.SetSearchKazeiKbnToNull()                           '検索課税方式区分-（至）
                seachPatternRow.SetSearchSeikyuKbnNull()                            '検索請求書区分
            End If

            '検索税込経理方式
            If optSearchZeikomiKbn4.Checked = True Then
                ' Same reversed mapping as in SetSearchMotochoLogicData: option 4 gives 1 and
                ' option 1 gives 4. Keep the two in step.
                seachPatternRow.SearchZeikomiSanmanKbn = 1
            ElseIf optSearchZeikomiKbn3.Checked = True Then
                seachPatternRow.SearchZeikomiSanmanKbn = 2
            ElseIf optSearchZeikomiKbn2.Checked = True Then
                seachPatternRow.SearchZeikomiSanmanKbn = 3
            ElseIf optSearchZeikomiKbn1.Checked = True Then
                seachPatternRow.SearchZeikomiSanmanKbn = 4
            Else
                seachPatternRow.SearchZeikomiSanmanKbn = 0
            End If

            '検索特例科目
            ' "空白"または"*"場合は名称だけを取得する
            If cmbTokurei.SelectedIndex = 0 Then
                ' Same colon-split rule as SetSearchMotochoLogicData. Index 0 stores an empty
                ' string here, not null.
                seachPatternRow.TokureiName = String.Empty
            Else
                Dim strSearchString As String = cmbTokurei.SelectedItem.Content.ToString
                Dim strSearchStrings() As String = strSearchString.Split(New Char() {CChar(":")}, 2)
                Select Case strSearchStrings(0)
                    Case Space(1), "*"
                        seachPatternRow.TokureiName = strSearchStrings(0)
                    Case Else
                        seachPatternRow.TokureiName = strSearchStrings(1)
                End Select
            End If

            '検索確認マーク名
            If uclSearchKakuninMarkName.DBValue Is DBNull.Value Then
                ' An empty confirmation mark is stored as null, while the search data uses 0.
                seachPatternRow.SetSearchKakuninMarkNaibuIDNull()
            Else
                seachPatternRow.SearchKakuninMarkNaibuID = uclSearchKakuninMarkName.GetKakuninMarkNaibuID
            End If

            '検索付箋色
            Select Case uclNarrowFusen.ColorType
                ' Color None is stored as null. Other colors are stored as their enum integer in
                ' text.
                Case ZaiFwConst.ClipNoteColorType.None
                    seachPatternRow.SetSearchFusenColorKbnNull()
                Case Else
                    seachPatternRow.SearchFusenColorKbn = CInt(uclNarrowFusen.ColorType).ToString
            End Select

            '検索付箋文字列
            seachPatternRow.SearchFusenText = uclNarrowFusen.InputText

            '検索内部取引区分
            If optSearchNaibuTorihikiKbn0.Checked = True Then
                ' Unchecked options leave the previous value in an existing row.
                seachPatternRow.SearchNaibuTorihikiKbn = 0
            ElseIf optSearchNaibuTorihikiKbn1.Checked = True Then
                seachPatternRow.SearchNaibuTorihikiKbn = 1
            ElseIf optSearchNaibuTorihikiKbn2.Checked = True Then
                seachPatternRow.SearchNaibuTorihikiKbn = 2
            End If

            '検索開始残高
            seachPatternRow.NSearchKaishiZandaka = txtSearchKaishiZandaka.DBValue

            ' 仕訳取込
            seachPatternRow.ImportShiwake = CInt(cboImportShiwake.SelectedItem.Value)
        End If

        '専用ワーク
        Dim settingData As ZaiFwColorSearchShijiData = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData

        '元帳入力区分
        If String.IsNullOrEmpty(settingData.ColorInputKbn.Trim) Then
            ' The color settings below are saved in both function-class branches. Blank strings,
            ' judged after Trim, become null columns.
            seachPatternRow.SetMotoChoInputKbnNull()
        Else
            seachPatternRow.MotoChoInputKbn = settingData.ColorInputKbn
        End If
        '元帳税率区分
        If String.IsNullOrEmpty(settingData.ColorZeiritsuKbn.Trim) Then
            seachPatternRow.SetMotoChoZeiritsuKbnNull()
        Else
            seachPatternRow.NMotoChoZeiritsuKbn = settingData.ColorZeiritsuKbn
        End If
        '元帳課税方式区分（自）
        If settingData.ColorKazeiKbnFrom = -1 Then ' 免税事業者の時は初期値は-1
            ' A class of -1 on either end is stored as null, not as -1.
            seachPatternRow.SetMotoChoKazeiKbnFromNull()
        Else
            seachPatternRow.NMotoChoKazeiKbnFrom = settingData.ColorKazeiKbnFrom
        End If
        '元帳課税方式区分（至）
        If settingData.ColorKazeiKbnTo = -1 Then ' 免税事業者の時は初期値は-1
            seachPatternRow.SetMotoChoKazeiKbnToNull()
        Else
            seachPatternRow.NMotoChoKazeiKbnTo = settingData.ColorKazeiKbnTo
        End If
        '元帳請求書区分
        If String.IsNullOrEmpty(settingData.ColorSeikyuKbn.Trim) Then
            seachPatternRow.SetMotoChoSeikyuKbnNull()
        Else
            seachPatternRow.MotoChoSeikyuKbn = settingData.ColorSeikyuKbn
        End If
        '元帳背景色（赤）
        seachPatternRow.MotoChoBackColorRed = settingData.BackColorRed
        '元帳背景色（緑）
        seachPatternRow.MotoChoBackColorGreen = settingData.BackColorGreen
        '元帳背景色（青）
        seachPatternRow.MotoChoBackColorBlue = settingData.BackColorBlue
        '元帳軽減税率背景色表示区分
        seachPatternRow.MotoChoKeigenZeiColorDisplayKbn = settingData.KeigenZeiColorDisplayKbn
        '元帳軽減税率背景色（赤）
        seachPatternRow.MotoChoKeigenZeiBackColorRed = settingData.KeigenZeiBackColorRed
        '元帳軽減税率背景色（緑）
        seachPatternRow.MotoChoKeigenZeiBackColorGreen = settingData.KeigenZeiBackColorGreen
        '元帳軽減税率背景色（青）
        seachPatternRow.MotoChoKeigenZeiBackColorBlue = settingData.KeigenZeiBackColorBlue

        '単体開放と共通開放を判定するため参照をクリア
        settingData = Nothing


        '追加の場合は行をテーブルに追加
        If isNewData Then
            ' Existing rows were edited in place. Only a newly created row needs adding to the
            ' table.
            MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.AddM_ZaiMotoChoSearchPatternRow(seachPatternRow)
        End If

        '変更フラグを立てる
        isDataModified = True

    End Sub

    ''' <summary>
    ''' 検索パターン名設定
    ''' 検索パターンテーブルの中身から
    ''' コンボボックスのアイテムを設定します。
    ''' </summary>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetSearchPatternNameItems()

        'クリア
        cboSearchPatternName.Items.Clear()

        '先頭に空白を設定
        cboSearchPatternName.Items.Add(New ComboItem(String.Empty))
        ' Value 0 is what SaveData and DeleteSearchPatternNameItem pass as the serial number when
        ' the blank item is selected.
        cboSearchPatternName.Items(0).Value = 0

        'テーブルからコンボボックスに設定する
        For i As Integer = 0 To MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.Count - 1

            ' Because the blank item sits at index 0, table row i becomes combo item i + 1. Its
            ' Value holds the row's SerialNumber for later lookups.
            cboSearchPatternName.Items.Add( _
                New ComboItem(MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern(i).SearchPatternName))
            cboSearchPatternName.Items(i + 1).Value = MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern(i).SerialNumber

        Next


    End Sub

    ''' <summary>
    ''' 検索パターン名削除
    ''' 検索パターンテーブルの行を削除します。
    ''' </summary>
    ''' <remarks>panel 1  削除ボタンクリック</remarks>
    ''' <history>
    ''' </history>
    Private Sub DeleteSearchPatternNameItem()

        'SELECT
        Dim seachPatternRow As ZaiMotoChoSearchPatternData.M_ZaiMotoChoSearchPatternRow = _
            MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.FindByJimushoIDNaibuIDSerialNumber( _
            UserContext.JimushoID, UserContext.Komonsaki.NaibuID, cboSearchPatternName.SelectedItem.Value)

        ' When no row matches, for example with the blank item selected, nothing is removed and
        ' the flag is not set. The combo is still rebuilt and the colors reset.
        If Not seachPatternRow Is Nothing Then
            '削除
            MotoChoSearchPatternData.M_ZaiMotoChoSearchPattern.RemoveM_ZaiMotoChoSearchPatternRow(seachPatternRow)
            '変更フラグを立てる
            isDataModified = True
        End If

        'テーブルの中身からコンボに項目を設定
        SetSearchPatternNameItems()

        '先頭行を選択
        cboSearchPatternName.SelectedIndex = 0

        '色々な設定を基に戻す
        Dim gw As ZaiFwColorDisplaySettingLogicGW = New ZaiFwColorDisplaySettingLogicGW
        ' The color settings are reloaded through the gateway into the shared holder before
        ' SetColorShiji, so the display uses the reloaded data. SaveData reads from that same
        ' holder.
        m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData = gw.GetData(Me.UserContext)

        '色表示指示
        SetColorShiji()

    End Sub

End Class
