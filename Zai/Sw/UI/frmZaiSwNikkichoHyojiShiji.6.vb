' Builds the journal search instruction for this form and hands it to the journal input form. The
' confirm handler validates the input, runs an entry search, and turns the From/To month and day
' into period numbers. When multi-user editing is on, it also claims the monthly selector rows. It
' then fills a new ZaiSwNikkichoInputHolder inside m_ShiwakeInputBaseDataHolder and replaces this
' form with frmZaiSwNikkichoInput. Changing the search pattern combo either restores the dates of
' myDataHolder's period or, through SetData, copies a saved pattern row into every filter control
' and into the shared colour instruction.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.AttributeKbn
Imports Jalnorex.Ixvorio.Framework.UI.UIAttribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports System.Windows.Forms.Form
Imports Infragistics.Win.Misc.UltraDropDownButton
Imports GrapeCity.Win.Input

Partial Public Class frmZaiSwNikkichoHyojiShiji
    Inherits frmZaiFw2HyojiShijiBase

#Region "イベント"

    ''' <summary>
    ''' 確認クリック時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBaseAffirmation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBaseAffirmation.Click
        Try
            Dim zaiFw2ShiwakeSearchLogicGW As New ZaiFw2DenpyoSearchLogicGW
            Dim searchJoken As New ZaiFw2SearchJyokenData
            Dim zaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW

            ' The progress display opened here is closed by the Finally block on every exit,
            ' including the early Returns after validation and after the selector update.
            ShowProgress()

            ' 入力内容チェック
            If (Not IsValidNikkichoHyojiShiji()) Then
                Return
            End If

            ' 検索条件入力
            SetSearchJyokenData(searchJoken)

            '日記帳検索
            Dim nikkichoSearchKekkaInfoData As CZaiShiwakeSearchKekkaInfoData
            ' The search runs before any month conversion or selector claim, so a search that
            ' matches nothing leaves the monthly selectors untouched.
            nikkichoSearchKekkaInfoData = zaiFw2ShiwakeSearchLogicGW.ShiwakeSearch(UserContext, searchJoken, False)
            ' A Nothing result and a result with zero rows are handled the same way: the progress
            ' display is closed, a no-match message is shown, and the form stays open.
            If ((nikkichoSearchKekkaInfoData Is Nothing) OrElse (nikkichoSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfo.Count = 0)) Then
                CloseProgress()
                UIUtil.ShowMessage(UserContext, "Zai_Err_UnmatchDenpyoSearch", "", "", "", "", "", "")
                Return
            End If

            '日記帳検索期間の開始
            Dim iFromTsuki As Integer
            Dim iFromTsukisu As Integer
            ' When the month box holds the KessanTsuki value, the date conversion is skipped and
            ' both the month and the month count take that value directly. The other branch
            ' converts the month and day through the period kind.
            If (CType(txtFromDenpyoMonth.Value, Integer) = KessanTsuki) Then
                iFromTsuki = KessanTsuki
                iFromTsukisu = KessanTsuki
            Else
                Dim FromNengetsu As Date
                ' The month and day are first turned into a date using the period kind (KiKbn).
                ' That date is then turned into a month and a month count, and the month count
                ' drives the selector loop below.
                FromNengetsu = zaiFwTsukisuCalcLogicGW.ConvertGappiToNengetsu(UserContext,
                                                                             CType(myDataHolder.KiKbn, Integer), CType(txtFromDenpyoMonth.Value, Integer), CType(txtFromDenpyoDay.Value, Integer))
                iFromTsuki = zaiFwTsukisuCalcLogicGW.ConvertNengetsuToTsuki(UserContext, FromNengetsu)
                iFromTsukisu = zaiFwTsukisuCalcLogicGW.ConvertNengetsuToTsukisu(UserContext, FromNengetsu)
            End If
            '日記帳検索期間の終了
            Dim iToTsuki As Integer
            Dim iToTsukisu As Integer
            ' This is the same rule as the From side: a KessanTsuki month bypasses conversion.
            ' Otherwise the To month and day are resolved through the same three calls.
            If (CType(txtToDenpyoMonth.Value, Integer) = KessanTsuki) Then
                iToTsuki = KessanTsuki
                iToTsukisu = KessanTsuki
            Else
                Dim ToNengetsu As Date
                ToNengetsu = zaiFwTsukisuCalcLogicGW.ConvertGappiToNengetsu(UserContext,
                                                                           CType(myDataHolder.KiKbn, Integer), CType(txtToDenpyoMonth.Value, Integer), CType(txtToDenpyoDay.Value, Integer))
                iToTsuki = zaiFwTsukisuCalcLogicGW.ConvertNengetsuToTsuki(UserContext, ToNengetsu)
                iToTsukisu = zaiFwTsukisuCalcLogicGW.ConvertNengetsuToTsukisu(UserContext, ToNengetsu)
            End If
            '月次排他チェック

            ' 複数ユーザー編集の場合、月次セレクター情報を更新する。
            If (ZaiFwUIUtil.IsMultiUserEnable) Then
                Dim csList As New List(Of Integer)
                ' The selector state is refreshed before the loop, so the UsedOtherUser checks
                ' below read current data.
                m_ShiwakeInputBaseDataHolder.GetsujiSelecterUpdate()

                ' The loop covers both ends of the range. If the From count is larger than the To
                ' count, it does not run and an empty list is sent.
                For i As Integer = iFromTsukisu To iToTsukisu
                    Dim tuki As Integer = i
                    If (myDataHolder.KiKbn = ZaiFwConst.KiKbn.Toshi) Then
                        ' For the Toshi period kind, each month count is shifted by KessanTsuki
                        ' before the check and before it is added. For example, i = 2 is looked up
                        ' and stored as 2 + KessanTsuki.
                        tuki = i + KessanTsuki
                    End If
                    ' Only months not already in use by another user are collected for the update.
                    ' Months held by others are skipped silently rather than reported here.
                    If (Not m_ShiwakeInputBaseDataHolder.OtherUserUpdateData.UsedOtherUser(tuki)) Then
                        csList.Add(CInt(tuki))
                    End If
                Next
                Dim zaiFwCommonLogicGW As New ZaiFwCommonLogicGW
                ' A return value of 1 from the selector update stops the transition: an
                ' occupied-month message is shown and this form stays open.
                If (zaiFwCommonLogicGW.UpdateGetsujiSelecterData(UserContext, csList) = 1) Then
                    UIUtil.ShowMessage(UserContext, "Zai_Err_OccupyShiwakeTsukiFirst", "", "", "", "", "", "")
                    Return
                End If
            End If

            ' A fresh holder is created on every confirm, so nothing from an earlier confirm
            ' carries over. SeletedDenpyoID starts at 0 and the search result is attached as it
            ' is.
            nikkichoInputHolder = New ZaiSwNikkichoInputHolder()
            nikkichoInputHolder.CommonData = myDataHolder.CommonData
            nikkichoInputHolder.CurrentFormName = NameOf(frmZaiSwNikkichoInput)

            nikkichoInputHolder.FromTsuki = iFromTsuki
            nikkichoInputHolder.ToTsuki = iToTsuki
            nikkichoInputHolder.IsGetsujiKessanOnly = optKessanShiwakeKbn2.Checked
            nikkichoInputHolder.GokeiKamokuNaibuID = uclDisdlayKamokuCode.GetKamokuNaibuID
            nikkichoInputHolder.GokeiKamokuCode = NullReplace.NInt(uclDisdlayKamokuCode.DBValue)
            nikkichoInputHolder.GokeiKamokuHyojiName = NullReplace.NStr(uclDisdlayKamokuCode.GetKamokuname())
            nikkichoInputHolder.SeletedDenpyoID = 0
            nikkichoInputHolder.ShiwakeSearchKekkaInfoData = nikkichoSearchKekkaInfoData
            ' The sort option becomes the text "0" when optSortNumberKbn0 is checked and "1"
            ' otherwise.
            nikkichoInputHolder.SortNumberKbn = CStr(If(optSortNumberKbn0.Checked, 0, 1))
            ' The input holder travels inside m_ShiwakeInputBaseDataHolder, which is the object
            ' passed to the next form below.
            m_ShiwakeInputBaseDataHolder.DataHolder = nikkichoInputHolder
            txtFromDenpyoMonth.Focus()

            CloseProgress()
            ' OpenReplace receives this form and the shared holder. Everything the input form
            ' needs must already be set on the holder at this point.
            FormController.Instance.OpenReplace(NameOf(frmZaiSwNikkichoInput), Me, m_ShiwakeInputBaseDataHolder)

        Catch ex As Exception
            ' Any exception raised during search, conversion or opening is shown as a message. The
            ' Finally block still closes the progress display.
            UIUtil.ShowErrorMessage("確認ボタン押下時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        Finally
            CloseProgress()
        End Try
    End Sub
    ''' <summary>
    ''' 検索パターン変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboSearchPatternName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSearchPatternName.SelectedIndexChanged
        Try
            Dim zaiFwTsukisuCalcLogicGW As New ZaiFwTsukisuCalcLogicGW
            ' While isChagePattern is False, a selection change applies nothing and only sets the
            ' flag to True. From then on, every change clears the filters and reapplies a pattern.
            If isChagePattern = True Then
                ' The filters are cleared first, so any field that SetData leaves unset falls back
                ' to its cleared value.
                ClearSearchFilter()
                Select Case cboSearchPatternName.SelectedIndex
                    ' Index 0 does not load a saved row. It fills the month and day boxes from the
                    ' FromTsuki and ToTsuki period in myDataHolder.
                    Case 0
                        Dim fromdate As Date = zaiFwTsukisuCalcLogicGW.GetTsukiFromDate(UserContext, CType(myDataHolder.KiKbn, Integer), myDataHolder.FromTsuki)
                        Dim todate As Date = zaiFwTsukisuCalcLogicGW.GetTsukiToDate(UserContext, CType(myDataHolder.KiKbn, Integer), myDataHolder.ToTsuki)
                        ' If the period is the KessanTsuki value, that value itself is shown as
                        ' the month instead of the calendar month. The day still comes from the
                        ' computed date.
                        If (myDataHolder.FromTsuki = KessanTsuki) Then
                            txtFromDenpyoMonth.Value = KessanTsuki
                        Else
                            txtFromDenpyoMonth.Value = fromdate.Month
                        End If
                        txtFromDenpyoDay.Value = fromdate.Day
                        If (myDataHolder.ToTsuki = KessanTsuki) Then
                            txtToDenpyoMonth.Value = KessanTsuki
                        Else
                            txtToDenpyoMonth.Value = todate.Month
                        End If
                        txtToDenpyoDay.Value = todate.Day
                    Case Else
                        ' Any other index loads the saved pattern that matches the selected item's
                        ' value.
                        SetData()
                End Select
            Else
                If isChagePattern = False Then
                    isChagePattern = True
                End If
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("検索パターン切替時に例外が発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub
#End Region   'イベント

#Region "画面/初期化"

    ''' <summary>
    ''' 仕訳メニュー初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub InitShiwakeMenu()

        ' The menu items are built first. The steps below disable entries by fixed positions, so
        ' they depend on the item order that InitMenuItem creates.
        uclShiwakeMenu.InitMenuItem(Me.UserContext)

        '印刷
        Me.uclShiwakeMenu.MenuItems(2).Enabled = False
        '名称設定
        Me.uclShiwakeMenu.MenuItems(3).Enabled = False
        'オプション設定
        Me.uclShiwakeMenu.MenuItems(4).Enabled = False
        'バージョン情報
        Me.uclShiwakeMenu.MenuItems(6).Enabled = False
        '終了
        Me.uclShiwakeMenu.MenuItems(7).Enabled = False

        '編集
        '新規入力
        Me.uclShiwakeMenu.MenuItems(0).MenuItems(1).Enabled = False
        '削除
        Me.uclShiwakeMenu.MenuItems(0).MenuItems(3).Enabled = False
        '複写
        Me.uclShiwakeMenu.MenuItems(0).MenuItems(4).Enabled = False
        '貼付
        Me.uclShiwakeMenu.MenuItems(0).MenuItems(5).Enabled = False

        '表示
        '勘定科目一覧
        Me.uclShiwakeMenu.MenuItems(1).MenuItems(0).Enabled = False
        '補助科目一覧
        Me.uclShiwakeMenu.MenuItems(1).MenuItems(1).Enabled = False
        '消費税一覧
        Me.uclShiwakeMenu.MenuItems(1).MenuItems(2).Enabled = False
        'インボイス経過措置活用
        Dim mnuInvoiceKeikasochi As System.Windows.Forms.MenuItem = uclShiwakeMenu.FindShiwakeMenuItem("mnuInvoiceKeikasochi")
        ' Items looked up by name are changed only when they are found, so a menu without this
        ' entry is left as it is.
        If (mnuInvoiceKeikasochi IsNot Nothing) Then
            mnuInvoiceKeikasochi.Enabled = False
        End If

        ' The launch menu is hidden when the version 27 option licence flag is off, or when the OS
        ' major version is below 6.
        If ((Not HasOptionLicenceVer27) OrElse (System.Environment.OSVersion.Version.Major < 6)) Then

            '起動
            Dim mnuSwKinoListMenu As System.Windows.Forms.MenuItem = Me.uclShiwakeMenu.FindShiwakeMenuItem("mnuSwKinoListMenu")
            If mnuSwKinoListMenu IsNot Nothing Then
                mnuSwKinoListMenu.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' パターン表示
    ''' </summary>
    ''' <remarks></remarks>
    Private Overloads Sub SetData()
        ' The pattern row is found by office ID, client internal ID and the serial number held in
        ' the selected combo item's Value.
        Dim sp As ZaiNikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPatternRow =
                    NikkiChoRenzokuSearchPatternData.M_ZaiNikkiChoRenzokuSearchPattern.FindByJimushoIDNaibuIDSerialNumber(
                UserContext.JimushoID,
                UserContext.Komonsaki.NaibuID,
                CInt(CType(cboSearchPatternName.SelectedItem, ListItemBase).Value))
        ' If no row matches, the controls keep the cleared state that the caller set before this
        ' call.
        If sp Is Nothing Then
            Return
        End If
        '借方科目補助コード（From）
        uclKariKamokuHojoFrom.SetKamokuNaibuIDDBValue(sp.KariKamokuNaibuIDFrom)
        uclKariKamokuHojoFrom.SetHojoNaibuIDDBValue(sp.NKariHojoNaibuIDFrom)
        '借方科目補助コード（To）
        If uclKariKamokuHojoFrom.GetKamokuNaibuID <> -1 AndAlso uclKariKamokuHojoFrom.GetHojoNaibuID = 0 Then
            uclKariKamokuHojoTo.Enabled = False
            uclKariKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
            uclKariKamokuHojoTo.SetHojoNaibuIDDBValue(-1)
        Else
            uclKariKamokuHojoTo.Enabled = True
            uclKariKamokuHojoTo.SetKamokuNaibuIDDBValue(sp.KariKamokuNaibuIDTo)
            uclKariKamokuHojoTo.SetHojoNaibuIDDBValue(sp.KariHojoNaibuIDTo)
        End If


        ' When the parent form is frmZaiSwSuitochoInput, the debit/credit logic and all
        ' credit-side account fields are skipped and keep their cleared values.
        If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
            '科目金額貸借区分
            If sp.KariRonriKbn.Equals("0") Then
                optKariRonriKbn0.Checked = True
            ElseIf sp.KariRonriKbn.Equals("1") Then
                optKariRonriKbn1.Checked = True
            End If

            '貸方科目補助コード（From）
            uclKashiKamokuHojoFrom.SetKamokuNaibuIDDBValue(sp.KashiKamokuNaibuIDFrom)
            uclKashiKamokuHojoFrom.SetHojoNaibuIDDBValue(sp.NKashiHojoNaibuIDFrom)
            '貸方科目補助コード（To）
            If uclKashiKamokuHojoFrom.GetKamokuNaibuID <> -1 AndAlso uclKashiKamokuHojoFrom.GetHojoNaibuID = 0 Then
                uclKashiKamokuHojoTo.Enabled = False
                uclKashiKamokuHojoTo.SetKamokuNaibuIDDBValue(-1)
                uclKashiKamokuHojoTo.SetHojoNaibuIDDBValue(-1)
            Else
                uclKashiKamokuHojoTo.Enabled = True
                uclKashiKamokuHojoTo.SetKamokuNaibuIDDBValue(sp.KashiKamokuNaibuIDTo)
                uclKashiKamokuHojoTo.SetHojoNaibuIDDBValue(sp.KashiHojoNaibuIDTo)
            End If
        End If
        If sp.KessanShiwakeKbn.Equals("0") Then
            optKessanShiwakeKbn0.Checked = True
        ElseIf sp.KessanShiwakeKbn.Equals("1") Then
            optKessanShiwakeKbn1.Checked = True
        ElseIf sp.KessanShiwakeKbn.Equals("2") Then
            optKessanShiwakeKbn2.Checked = True
        End If
        '伝票番号 (From)
        txtDenpyoNumberFrom.DBValue = sp.NDenpyoNumberFrom
        '伝票番号 (To)
        txtDenpyoNumberTo.DBValue = sp.NDenpyoNumberTo

        '金 額 (From)
        txtKingakuFrom.DBValue = sp.NKingakuFrom
        '金 額 (To)
        txtKingakuTo.DBValue = sp.NKingakuTo

        '摘要(上6文字)
        Me.txtTekiyo1.Text = sp.Tekiyo1
        '摘要(下10文字)
        Me.txtTekiyo2.Text = sp.Tekiyo2
        '摘要(任意15文字)
        Me.txtTekiyo3.Text = sp.Tekiyo3
        '摘要条件区分
        If sp.TekiyoRonriKbn.Equals("0") Then
            optTekiyoRonriKbn0.Checked = True
        ElseIf sp.TekiyoRonriKbn.Equals("1") Then
            optTekiyoRonriKbn1.Checked = True
        End If
        ' The department/project filters are applied only when the basic info enables department
        ' or project management.
        If Me.BasicInfoData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn OrElse Me.BasicInfoData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                cboBumonKariKashiKbn.SelectedIndex = cboBumonKariKashiKbn.FindObject(sp.BumonKariKashiKbn, -1, TargetMember.Value)
            End If
            '部門コード(FROM)
            uclBumonCodeFrom.SetNaibuIDDBValue(sp.BumonNaibuIDFrom)
            '部門コード(TO)
            If uclBumonCodeFrom.GetBumonNaibuID = 0 Then
                uclBumonCodeTo.Enabled = False
                uclBumonCodeTo.SetNaibuIDDBValue(-1)
            Else
                uclBumonCodeTo.Enabled = True
                uclBumonCodeTo.SetNaibuIDDBValue(sp.BumonNaibuIDTo)
            End If

        End If

        ' The tax filters are restored only when the client's KazeiKbn is not "0" or the
        ' tax-exempt consumption tax calculation flag is set.
        If Not Me.KomonsakiInfoData.M_CmmKomonsakiInfo(0).KazeiKbn.Equals("0") OrElse Me.BasicInfoData.M_ZaiBasicInfo(0).MenzeiShohizeiCalcKbn Then

            If Not parentFormID.Equals(GetType(frmZaiSwSuitochoInput).Name) Then
                '入力 貸借区分
                cboInputKariKashiKbn.SelectedIndex = cboInputKariKashiKbn.FindObject(sp.InputKariKashiKbn, -1, TargetMember.Value)
                '税率 貸借区分
                cboZeiritsuKariKashiKbn.SelectedIndex = cboZeiritsuKariKashiKbn.FindObject(sp.ZeiritsuKariKashiKbn, -1, TargetMember.Value)
                '課税 貸借区分
                cboKazeiKariKashiKbn.SelectedIndex = cboKazeiKariKashiKbn.FindObject(sp.KazeiKariKashiKbn, -1, TargetMember.Value)
                '請求 貸借区分
                cboSeikyuKariKashiKbn.SelectedIndex = cboSeikyuKariKashiKbn.FindObject(sp.SeikyuKariKashiKbn, -1, TargetMember.Value)
            End If

            '入力 一致区分
            cboInputMatchKbn.SelectedIndex = cboInputMatchKbn.FindObject(sp.InputMatchKbn, -1, TargetMember.Value)
            '入力区分
            If sp.IsInputKbnNull Then
                optInputKbnNull.Checked = True
            ElseIf sp.InputKbn.Equals("0") Then
                optInputKbn0.Checked = True
            ElseIf sp.InputKbn.Equals("1") Then
                optInputKbn1.Checked = True
            ElseIf sp.InputKbn.Equals("2") Then
                optInputKbn2.Checked = True
            End If
            '税率 一致区分
            cboZeiritsuMatchKbn.SelectedIndex = cboZeiritsuMatchKbn.FindObject(sp.NZeiritsuMatchKbn, -1, TargetMember.Value)
            ' A null tax rate in the pattern clears the combo to DBNull. Otherwise the combo
            ' selection is updated to the stored rate by the shared utility.
            If sp.IsZeiritsuKbnNull Then
                uclZeiritsuKbn.DBValue = DBNull.Value
            Else
                ZaiFwUIUtil.UpdateZeiritsuComboSelect(uclZeiritsuKbn, sp.ZeiritsuKbn)
            End If
            '課税 一致区分
            cboKazeiMatchKbn.SelectedIndex = cboKazeiMatchKbn.FindObject(sp.NKazeiMatchKbn, -1, TargetMember.Value)
            '課税区分From
            uclKazeiKbnFrom.DBValue = sp.NKazeiKbnFrom
            '課税区分To
            uclKazeiKbnTo.DBValue = sp.NKazeiKbnTo
            '請求 一致区分
            cboSeikyuMatchKbn.SelectedIndex = cboSeikyuMatchKbn.FindObject(sp.NSeikyuMatchKbn, -1, TargetMember.Value)
            '請求区分
            cmbSeikyuKbn.TargetDate = ZaiFwUIUtil.GetZeiritsuValidDate(UserContext, ZaiFwConst.KiKbn.Toshi)
            cmbSeikyuKbn.SelectedIndex = cmbSeikyuKbn.FindObject(sp.SeikyuKbn, -1, TargetMember.Value)
            '内課税・外課税・非課税区分
            Select Case sp.ZeikomiSanmanKbn
                Case 1
                    optSearchZeikomiKbn4.Checked = True
                Case 2
                    optSearchZeikomiKbn3.Checked = True
                Case 3
                    optSearchZeikomiKbn2.Checked = True
                Case 4
                    optSearchZeikomiKbn1.Checked = True
                Case Else
                    optSearchZeikomiKbn0.Checked = True
            End Select
            ' An empty special-case name, or a disabled special-case group, selects the first
            ' item.
            If sp.TokureiName = String.Empty OrElse gpbTokurei.Enabled = False Then
                cmbTokurei.SelectedIndex = 0
            Else
                Select Case sp.TokureiName
                    Case Space(1), "*"
                        ' A single space or "*" is matched against the item text directly.
                        cmbTokurei.SelectedIndex = cmbTokurei.FindString(sp.TokureiName, -1, TargetMember.Text)
                    Case Else
                        cmbTokurei.SelectedIndex = 0 '2014/12/9 コンボボックスの初期化を追加
                        ' For any other name, the first item whose text contains the name is
                        ' chosen. If none contains it, the selection stays at 0.
                        For index As Integer = 0 To cmbTokurei.Items.Count - 1
                            If cmbTokurei.Items(index).ToString.LastIndexOf(sp.TokureiName) <> -1 Then
                                cmbTokurei.SelectedIndex = index
                                Exit For
                            End If
                        Next
                End Select
            End If

        End If
        ' A null check mark ID clears the control. Otherwise the mark is set by its internal ID.
        If (sp.IsKakuninMarkNaibuIDNull()) Then
            ''2014/10/09 確認マーク追加
            '確認マーク
            uclKakuninMark.DBValue = DBNull.Value
        Else
            uclKakuninMark.SetKakuninMarkNaibuID(sp.KakuninMarkNaibuID)
        End If
        '付箋マーク
        If sp.IsFusenColorKbnNull Then
            uclNarrowFusen.ColorType = ZaiFwConst.ClipNoteColorType.NoneColor
        Else
            ' The stored colour value is cast straight to ClipNoteColorType. A null value means no
            ' colour.
            uclNarrowFusen.ColorType = CType(sp.FusenColorKbn, ZaiFwConst.ClipNoteColorType)
        End If

        'テキスト(未入力)
        uclNarrowFusen.InputText = sp.FusenText
        '内部取引区分
        If sp.NaibuTorihikiKbn.Equals("0") Then
            optNaibuTorihikiKbn0.Checked = True
        ElseIf sp.NaibuTorihikiKbn.Equals("1") Then
            optNaibuTorihikiKbn1.Checked = True
        ElseIf sp.NaibuTorihikiKbn.Equals("2") Then
            optNaibuTorihikiKbn2.Checked = True
        End If
        '削除伝票表示区分
        If Me.BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn Then
            If sp.DeleteKbn.Equals("0") Then
                optDeleteKbn0.Checked = True
            ElseIf sp.DeleteKbn.Equals("1") Then
                optDeleteKbn1.Checked = True
            ElseIf sp.DeleteKbn.Equals("2") Then
                optDeleteKbn2.Checked = True
            End If
        End If

        ''2015/02/16 引込科目追加
        Dim impoViews As MatchedComboItemCollection = cboImportShiwake.FindObject(sp.ImportShiwake, TargetMember.Value)
        ' The import selection changes only when exactly one item matches. No match or several
        ' matches leave the current selection.
        If ((Not impoViews Is Nothing) AndAlso (impoViews.Count = 1)) Then
            cboImportShiwake.SelectedItem = impoViews(0)
        End If

        If sp.SortNumberKbn.Equals("0") Then
            optSortNumberKbn0.Checked = True
        ElseIf sp.SortNumberKbn.Equals("1") Then
            optSortNumberKbn1.Checked = True
        End If

        uclDisdlayKamokuCode.SetNaibuIDDBValue(sp.DisdlayKamokuNaibuID)
        ' The display-name label is filled from the account just set, so it must follow
        ' SetNaibuIDDBValue.
        Me.lblHyojiName.Text = uclDisdlayKamokuCode.GetKamokuname

        ' z is the colour instruction object held inside the shared holder. Writing to it here
        ' changes what the shared holder carries.
        Dim z As ZaiFwColorSearchShijiData = m_ShiwakeInputBaseDataHolder.ColorSearchShijiData.ColorSearchShijiData

        z.ColorInputKbn = sp.ColorInputKbn
        z.ColorZeiritsuKbn = sp.ColorZeiritsuKbn
        ' A null From or To tax kind is stored as -1. The colour, request and RGB values are
        ' copied without null handling.
        If sp.IsColorKazeiKbnFromNull() Then
            z.ColorKazeiKbnFrom = -1
        Else
            z.ColorKazeiKbnFrom = sp.ColorKazeiKbnFrom
        End If
        If sp.IsColorKazeiKbnToNull() Then
            z.ColorKazeiKbnTo = -1
        Else
            z.ColorKazeiKbnTo = sp.ColorKazeiKbnTo
        End If
        z.ColorSeikyuKbn = sp.ColorSeikyuKbn
        z.BackColorRed = sp.ColorBackColorRed
        z.BackColorGreen = sp.ColorBackColorGreen
        z.BackColorBlue = sp.ColorBackColorBlue
        ''2016/06/28　軽減税率対応 追加-------------------------------------
        z.KeigenZeiColorDisplayKbn = sp.KeigenZeiColorDisplayKbn
        z.KeigenZeiBackColorRed = sp.KeigenZeiBackColorRed
        z.KeigenZeiBackColorGreen = sp.KeigenZeiBackColorGreen
        z.KeigenZeiBackColorBlue = sp.KeigenZeiBackColorBlue
        '---------------------------------------------------------------------

        SetColorShiji()
    End Sub
#End Region   '画面/初期化
End Class
