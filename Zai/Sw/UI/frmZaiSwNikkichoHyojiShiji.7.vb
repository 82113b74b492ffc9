' Copies the search conditions a user sets on this display-instruction form into a
' ZaiFw2SearchJyokenData object, field by field, overwriting what it held before. It reads
' controls together with form state (myDataHolder, isAiteKamoku, parentFormID, BasicInfoData,
' KomonsakiInfoData), so that state must be loaded before the call. Dates are turned into years
' through a service gateway. When isAiteKamoku is set, the credit-side account is looked up from
' the internal IDs in myDataHolder instead of being read from the controls. Several groups fall
' back to fixed defaults or to the first combo item, depending on tax and department settings and
' on which form opened this one.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits frmZaiFw2HyojiShijiBase

#Region " キー定義 "

#End Region

#Region " メンバー変数 "

#End Region

#Region " 検索条件への値格納処理関連定数 "

#End Region

#Region " 検索条件への値格納処理 "

    ''' <summary>
    ''' 検索条件への値格納処理
    ''' </summary>
    ''' <param name="searchJyokenData">検索条件データ</param>
    Private Sub SetSearchJyokenData(ByVal searchJyokenData As ZaiFw2SearchJyokenData)

        ' Three gateways are created on every call, but only the account and sub-account gateways
        ' are used, and only in the isAiteKamoku branch.
        Dim tukisu As New Fw.UI.ServiceGateway.ZaiFwTsukisuCalcLogicGW
        Dim kanjoK As New Fw.UI.ServiceGateway.ZaiFwKanjoKamokuLogicGW
        Dim hojoK As New Fw.UI.ServiceGateway.ZaiFwHojoKamokuLogicGW

        '日付指定処理
        Dim strDateTmp1 As Date = tukisu.ConvertGappiToNengetsu(Me.UserContext, myDataHolder.KiKbn, txtFromDenpyoMonth.Value, txtFromDenpyoDay.Value)

        ' Both ends of the range are converted with the same period division (myDataHolder.KiKbn),
        ' so the stored year comes from the month and day the user typed plus the period, not from
        ' a year field.
        Dim strDateTmp2 As Date = tukisu.ConvertGappiToNengetsu(Me.UserContext, myDataHolder.KiKbn, txtToDenpyoMonth.Value, txtToDenpyoDay.Value)

        searchJyokenData.DenpyoDateYearFrom = strDateTmp1.Year

        ' When the typed month equals KessanTsuki, that value is stored as is instead of the
        ' converted date's month. The year and day still come from the converted date.
        If CInt(txtFromDenpyoMonth.Value) = KessanTsuki Then
            searchJyokenData.DenpyoDateMonthFrom = KessanTsuki
        Else
            searchJyokenData.DenpyoDateMonthFrom = strDateTmp1.Month
        End If
        searchJyokenData.DenpyoDateDayFrom = strDateTmp1.Day

        searchJyokenData.DenpyoDateYearTo = strDateTmp2.Year

        ' Same rule as the From side: a KessanTsuki month stays as typed rather than taken from
        ' the converted date.
        If CInt(txtToDenpyoMonth.Value) = KessanTsuki Then
            searchJyokenData.DenpyoDateMonthTo = KessanTsuki
        Else
            searchJyokenData.DenpyoDateMonthTo = strDateTmp2.Month
        End If
        searchJyokenData.DenpyoDateDayTo = strDateTmp2.Day

        '相手科目ボタンによる起動
        If Not isAiteKamoku Then

            '科目情報のSearchJyokenDataへの格納(借方)
            searchJyokenData.KariKamokuCodeFrom = uclKariKamokuHojoFrom.KamokuCode
            ' The account code and sub-account code are always read as a pair from the same
            ' control, so From and To stay consistent.
            searchJyokenData.KariHojoCodeFrom = uclKariKamokuHojoFrom.HojoCode
            '科目補助Toコントロールのnullチェック
            If Not uclKariKamokuHojoTo.Enabled Then

                ' A disabled To control collapses the range to the single From account and
                ' sub-account. Ranges are never left open on that side.
                searchJyokenData.KariKamokuCodeTo = searchJyokenData.KariKamokuCodeFrom
                searchJyokenData.KariHojoCodeTo = searchJyokenData.KariHojoCodeFrom
            Else
                searchJyokenData.KariKamokuCodeTo = uclKariKamokuHojoTo.KamokuCode
                searchJyokenData.KariHojoCodeTo = uclKariKamokuHojoTo.HojoCode
            End If
            '科目情報のSearchJyokenDataへの格納(借方)

            '借方論理区分ラジオボタン処理(借方の場合)
            If optKariRonriKbn0.Checked Then
                ' Only the first radio yields "0". Every other state of the pair, including none
                ' checked, yields "1".
                searchJyokenData.KariRonriKbn = CStr(0)
            Else
                searchJyokenData.KariRonriKbn = CStr(1)
            End If

            '科目情報のSearchJyokenDataへの格納(貸方)
            searchJyokenData.KashiKamokuCodeFrom = uclKashiKamokuHojoFrom.KamokuCode
            searchJyokenData.KashiHojoCodeFrom = uclKashiKamokuHojoFrom.HojoCode
            '科目補助Toコントロールのnullチェック
            If Not uclKashiKamokuHojoTo.Enabled Then

                searchJyokenData.KashiKamokuCodeTo = searchJyokenData.KashiKamokuCodeFrom
                searchJyokenData.KashiHojoCodeTo = searchJyokenData.KashiHojoCodeFrom
            Else
                searchJyokenData.KashiKamokuCodeTo = uclKashiKamokuHojoTo.KamokuCode
                searchJyokenData.KashiHojoCodeTo = uclKashiKamokuHojoTo.HojoCode
            End If
        Else
            ' These locals hold the credit account used for both ends of the credit range below.
            Dim kamokuCode As Integer
            Dim hojoCode As String

            'データホルダーの「勘定科目内部ID」から「勘定科目コード」を取得する。
            If myDataHolder.ChoboKamokuNaibuID = -1 Then
                kamokuCode = -1
                hojoCode = String.Empty
            Else
                Dim kanjoKamokuData As Zai.Fw.Data.ZaiKanjoKamokuData = kanjoK.GetKamokuDataByNaibuID(Me.UserContext,
                                                                                                       myDataHolder.ChoboKamokuNaibuID)
                If kanjoKamokuData Is Nothing Then
                    kamokuCode = -1
                    hojoCode = String.Empty
                Else
                    ' Only the first row of the returned table is used. The sub-account lookup
                    ' needs both this account's internal ID and the holder's ChoboHojoNaibuID.
                    kamokuCode = kanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuCode
                    Dim hojoKamokuData As Zai.Fw.Data.ZaiHojoKamokuData = hojoK.GetHojoKamokuDataByNaibuID(Me.UserContext,
                                                                                                            kanjoKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID,
                                                                                                            myDataHolder.ChoboHojoNaibuID)
                    If hojoKamokuData Is Nothing Then
                        hojoCode = String.Empty
                    Else
                        hojoCode = hojoKamokuData.M_ZaiHojoKamoku(0).HojoCode
                    End If
                End If

            End If

            ' The debit side is still taken from the controls exactly as in the normal branch.
            ' Only the credit side is replaced.
            searchJyokenData.KariKamokuCodeFrom = uclKariKamokuHojoFrom.KamokuCode
            searchJyokenData.KariHojoCodeFrom = uclKariKamokuHojoFrom.HojoCode

            '科目補助Toコントロールのnullチェック
            If Not uclKariKamokuHojoTo.Enabled Then

                searchJyokenData.KariKamokuCodeTo = searchJyokenData.KariKamokuCodeFrom
                searchJyokenData.KariHojoCodeTo = searchJyokenData.KariHojoCodeFrom

            Else
                searchJyokenData.KariKamokuCodeTo = uclKariKamokuHojoTo.KamokuCode
                searchJyokenData.KariHojoCodeTo = uclKariKamokuHojoTo.HojoCode

            End If

            '借方論理区分ラジオボタン処理(借方の場合)
            searchJyokenData.KariRonriKbn = CStr(1)

            ' Credit From and To are both set to the resolved account, so the search is pinned to
            ' one credit account. KariRonriKbn was forced to "1" just above.
            searchJyokenData.KashiKamokuCodeFrom = kamokuCode
            searchJyokenData.KashiHojoCodeFrom = hojoCode

            searchJyokenData.KashiKamokuCodeTo = kamokuCode
            searchJyokenData.KashiHojoCodeTo = hojoCode

            ' SearchJyokenKbn is set only in this branch. Otherwise it keeps whatever value the
            ' object already had.
            searchJyokenData.SearchJyokenKbn = True

        End If
        '相手科目ボタンによる起動
        '借方論理区分ラジオボタン処理(貸方の場合)

        '決算整理仕訳区分ラジオボタン処理
        If optKessanShiwakeKbn0.Checked Then
            ' A three-way choice: any state other than the first two radios checked yields "2".
            searchJyokenData.KessanShiwakeKbn = CStr(0)
        ElseIf optKessanShiwakeKbn1.Checked Then
            searchJyokenData.KessanShiwakeKbn = CStr(1)
        Else
            searchJyokenData.KessanShiwakeKbn = CStr(2)
        End If

        '伝票番号処理
        searchJyokenData.DenpyoNumberFrom = NullReplace.NInt(txtDenpyoNumberFrom.DBValue)
        ' Slip numbers go through NullReplace.NInt on the DB value rather than the displayed text.
        searchJyokenData.DenpyoNumberTo = NullReplace.NInt(txtDenpyoNumberTo.DBValue)

        '金額
        searchJyokenData.KingakuFrom = txtKingakuFrom.Value
        ' Amounts are copied straight from the controls without conversion.
        searchJyokenData.KingakuTo = txtKingakuTo.Value

        '摘要１～３の処理
        searchJyokenData.Tekiyo1 = NullReplace.NStr(Me.txtTekiyo1.Text)
        searchJyokenData.Tekiyo2 = NullReplace.NStr(Me.txtTekiyo2.Text)
        ' The three description texts are stored separately. TekiyoRonriKbn below records the
        ' logic that combines them.
        searchJyokenData.Tekiyo3 = NullReplace.NStr(Me.txtTekiyo3.Text)

        '摘要論理区分
        If optTekiyoRonriKbn0.Checked Then
            searchJyokenData.TekiyoRonriKbn = CStr(0)
        Else
            searchJyokenData.TekiyoRonriKbn = CStr(1)
        End If

        ' The debit/credit combo for department is honoured only when department or project
        ' management is enabled. Otherwise its first item is used.
        If BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse
           BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then

            ' When the parent form is frmZaiSwSuitochoInput, the first combo item is forced even
            ' if management is enabled.
            If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                '部門(借/貸)繰り返し
                searchJyokenData.BumonKariKashiKbn =
                    CStr(cboBumonKariKashiKbn.SelectedItem.Value)
            Else
                '部門(借/貸)デフォルト値設定（借方）
                searchJyokenData.BumonKariKashiKbn =
                    CStr(cboBumonKariKashiKbn.Items(0).Value)
            End If
        Else
            '部門(借/貸)デフォルト値設定（借方）
            searchJyokenData.BumonKariKashiKbn =
                CStr(cboBumonKariKashiKbn.Items(0).Value)
        End If

        '部門処理
        searchJyokenData.BumonCodeFrom = NullReplace.NStr(Me.uclBumonCodeFrom.DBValue)
        ' As with accounts, a disabled To department collapses the range to the From value.
        If Not uclBumonCodeTo.Enabled Then

            searchJyokenData.BumonCodeTo = searchJyokenData.BumonCodeFrom
        Else
            searchJyokenData.BumonCodeTo = NullReplace.NStr(Me.uclBumonCodeTo.DBValue)
        End If

        ' The tax-related combos are read only if the client's KazeiKbn is not "0" or
        ' MenzeiShohizeiCalcKbn is set. Otherwise the debit/credit flags are hard-coded "0" and
        ' the match flags take each combo's first item.
        If Not KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") OrElse
           BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then
            ' Only the debit/credit combos depend on the parent form. The match combos below are
            ' read from their selection in both cases.
            If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                '入力(借方/貸方)繰り返し
                searchJyokenData.InputKariKashiKbn =
                    CStr(cboInputKariKashiKbn.SelectedItem.Value)
                '税率(借方/貸方)繰り返し
                searchJyokenData.ZeiritsuKariKashiKbn =
                    CStr(cboZeiritsuKariKashiKbn.SelectedItem.Value)
                '課税(借方/貸方)繰り返し
                searchJyokenData.KazeiKariKashiKbn =
                    CStr(cboKazeiKariKashiKbn.SelectedItem.Value)
                '請求(借方/貸方)繰り返し
                searchJyokenData.SeikyuKariKashiKbn =
                    CStr(cboSeikyuKariKashiKbn.SelectedItem.Value)
            Else
                '入力(借方/貸方)デフォルト値設定（借方）
                searchJyokenData.InputKariKashiKbn =
                    CStr(cboInputKariKashiKbn.Items(0).Value)
                '税率(借方/貸方)デフォルト値設定（借方）
                searchJyokenData.ZeiritsuKariKashiKbn =
                    CStr(cboZeiritsuKariKashiKbn.Items(0).Value)
                '課税(借方/貸方)デフォルト値設定（借方）
                searchJyokenData.KazeiKariKashiKbn =
                    CStr(cboKazeiKariKashiKbn.Items(0).Value)
                '請求(借方/貸方)デフォルト値設定（借方）
                searchJyokenData.SeikyuKariKashiKbn =
                    CStr(cboSeikyuKariKashiKbn.Items(0).Value)
            End If
            '入力(一致/不一致)繰り返し
            searchJyokenData.InputMatchKbn =
                CStr(cboInputMatchKbn.SelectedItem.Value)
            '税率(一致/不一致)繰り返し
            searchJyokenData.ZeiritsuMatchKbn =
                CStr(cboZeiritsuMatchKbn.SelectedItem.Value)
            '課税(一致/不一致)繰り返し
            searchJyokenData.KazeiMatchKbn =
                CStr(cboKazeiMatchKbn.SelectedItem.Value)
            '請求(一致/不一致)繰り返し
            searchJyokenData.SeikyuMatchKbn =
                CStr(cboSeikyuMatchKbn.SelectedItem.Value)
        Else
            '入力(借方/貸方)デフォルト値設定（借方）
            searchJyokenData.InputKariKashiKbn = "0"
            '税率(借方/貸方)デフォルト値設定（借方）
            searchJyokenData.ZeiritsuKariKashiKbn = "0"
            '課税(借方/貸方)デフォルト値設定（借方）
            searchJyokenData.KazeiKariKashiKbn = "0"
            '請求(借方/貸方)デフォルト値設定（借方）
            searchJyokenData.SeikyuKariKashiKbn = "0"
            '入力(一致/不一致)デフォルト値設定（一致）
            searchJyokenData.InputMatchKbn =
                CStr(cboInputMatchKbn.Items(0).Value)
            '税率(一致/不一致)デフォルト値設定（一致）
            searchJyokenData.ZeiritsuMatchKbn =
                CStr(cboZeiritsuMatchKbn.Items(0).Value)
            '課税(一致/不一致)デフォルト値設定（一致）
            searchJyokenData.KazeiMatchKbn =
                CStr(cboKazeiMatchKbn.Items(0).Value)
            '請求(一致/不一致)デフォルト値設定（一致）
            searchJyokenData.SeikyuMatchKbn =
                CStr(cboSeikyuMatchKbn.Items(0).Value)
        End If

        '入力区分
        If optInputKbnNull.Checked Then
            ' If none of the four radios is checked, InputKbn is left unchanged.
            searchJyokenData.InputKbn = String.Empty
        ElseIf optInputKbn0.Checked Then
            searchJyokenData.InputKbn = CStr(0)
        ElseIf optInputKbn1.Checked Then
            searchJyokenData.InputKbn = CStr(1)
        ElseIf optInputKbn2.Checked Then
            searchJyokenData.InputKbn = CStr(2)
        End If

        '税率区分
        If uclZeiritsuKbn.DBValue Is DBNull.Value Then
            ' A DBNull selection is stored as an empty string. Otherwise the selected item's value
            ' is used, not DBValue.
            searchJyokenData.ZeiritsuKbn = String.Empty
        Else
            searchJyokenData.ZeiritsuKbn =
                CStr(uclZeiritsuKbn.SelectedItem.Value)
        End If

        '課税区分From
        If uclKazeiKbnFrom.DBValue Is DBNull.Value Then
            ' -1 marks "no tax category" for both ends. Each end is checked independently, so one
            ' bound can be set without the other.
            searchJyokenData.KazeiKbnFrom = -1
        Else
            searchJyokenData.KazeiKbnFrom =
                CInt(uclKazeiKbnFrom.DBValue)
        End If

        '課税区分To
        If uclKazeiKbnTo.DBValue Is DBNull.Value Then
            searchJyokenData.KazeiKbnTo = -1
        Else
            searchJyokenData.KazeiKbnTo =
                CInt(uclKazeiKbnTo.DBValue)
        End If
        '請求区分
        searchJyokenData.SeikyuKbn = cmbSeikyuKbn.GetSeikyuKbn()


        'ZeikomiSanmanKbnコントロール関連↓

        If optSearchZeikomiKbn4.Checked = True Then
            ' The mapping runs in reverse: Kbn4→1, Kbn3→2, Kbn2→3, Kbn1→4. If none is checked, the
            ' value is 0. For example, checking optSearchZeikomiKbn2 stores 3.
            searchJyokenData.ZeikomiSanmanKbn = 1
        ElseIf optSearchZeikomiKbn3.Checked = True Then
            searchJyokenData.ZeikomiSanmanKbn = 2
        ElseIf optSearchZeikomiKbn2.Checked = True Then
            searchJyokenData.ZeikomiSanmanKbn = 3
        ElseIf optSearchZeikomiKbn1.Checked = True Then
            searchJyokenData.ZeikomiSanmanKbn = 4
        Else
            searchJyokenData.ZeikomiSanmanKbn = 0
        End If

        '特例機能
        Dim tokureiName() As String
        ' Index 0 means no special function is selected and stores an empty name.
        If cmbTokurei.SelectedIndex = 0 Then
            searchJyokenData.TokureiName = String.Empty
        Else
            ' The item text is split at the first colon into at most two parts. For example,
            ' "ab:cd:e" becomes "ab" and "cd:e".
            tokureiName = Me.cmbTokurei.SelectedItem.Content.ToString().Split(New Char() {":"c}, 2)

            Select Case tokureiName(0)
                ' A prefix of one space or "*" is stored itself. Any other prefix stores the text
                ' after the first colon, for example "cd:e".
                Case Space(1), "*"

                    searchJyokenData.TokureiName = tokureiName(0)
                Case Else
                    searchJyokenData.TokureiName = tokureiName(1)
            End Select
        End If

        If uclKakuninMark.DBValue Is DBNull.Value Then
            ' 0 stands for no confirmation mark. Otherwise the internal ID comes from the control,
            ' not from DBValue.
            searchJyokenData.KakuninMarkNaibuID = 0
        Else
            searchJyokenData.KakuninMarkNaibuID = uclKakuninMark.GetKakuninMarkNaibuID()
        End If

        'ファイリング付箋の色
        If uclNarrowFusen.ColorType = Fw.Data.ZaiFwConst.ClipNoteColorType.NoColor Then
            ' NoColor is stored as an empty string. Any other colour is stored as its enum integer
            ' written as text.
            searchJyokenData.FusenColorKbn = String.Empty
        Else
            searchJyokenData.FusenColorKbn = CInt(uclNarrowFusen.ColorType).ToString()
        End If

        'ファイリング付箋の入力内容
        searchJyokenData.FusenText = uclNarrowFusen.InputText

        '内部取引区分ラジオボタン処理
        '   "0"：内部取引(含む)  "1":内部取引(含まない)   "2":内部取引(のみ)
        If optNaibuTorihikiKbn0.Checked Then
            searchJyokenData.NaibuTorihikiKbn = CStr(0)
        ElseIf optNaibuTorihikiKbn1.Checked Then
            searchJyokenData.NaibuTorihikiKbn = CStr(1)
        Else
            searchJyokenData.NaibuTorihikiKbn = CStr(2)
        End If

        '削除区分ラジオボタン処理
        '   "0"：全て  "1":削除データ以外   "2":削除データのみ
        If optDeleteKbn0.Checked Then
            ' Same three-way pattern as above: none of the first two checked gives "2".
            searchJyokenData.DeleteKbn = CStr(0)
        ElseIf optDeleteKbn1.Checked Then
            searchJyokenData.DeleteKbn = CStr(1)
        Else
            searchJyokenData.DeleteKbn = CStr(2)
        End If

        ' The combo's selected value is converted with CInt, so it must be numeric.
        searchJyokenData.ImportShiwake =
            CInt(cboImportShiwake.SelectedItem.Value)

        ' "0" only when the first sort radio is checked. Anything else gives "1".
        If optSortNumberKbn0.Checked Then
            searchJyokenData.SortNumberKbn = CStr(0)
        Else
            searchJyokenData.SortNumberKbn = CStr(1)
        End If
    End Sub
#End Region


End Class
