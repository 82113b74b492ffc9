' Moves the general ledger search conditions between SearchMotochoShijiHolder and the form's
' controls, and sets which controls can be used. InitControl sets Enabled flags from IsUseBumon,
' IsUseProject, shohizeiSetting.IsMenzei and _TargetDate. SetValueToForm loads the holder into the
' controls and GetValueFromForm writes them back, using the same code mappings in reverse.
' SetValueToForm reads the Enabled state of gpbTokurei and uclFromSearchBumonCode, so what it
' shows depends on InitControl running first. GetValueFromForm reads the To controls' Enabled
' state, which SetValueToForm sets, to decide whether a range collapses to its From value.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI

Partial Public Class frmZaiGtSearchMotochoShiji
    Inherits FormBase

#Region "変数"
#End Region

#Region "内部処理"

#Region "初期化"

    ''' <summary>
    ''' コントロールの初期化を行う
    ''' </summary>
    Private Sub InitControl()

        ' The valid date for the tax-rate list comes from the holder's KiKbn, so a different KiKbn
        ' can give the combo a different date.
        uclSearchZeiritsuKbn.ValidDate = Fw.UI.ZaiFwUIUtil.GetZeiritsuValidDate(MyBase.UserContext, Me.SearchMotochoShijiHolder.KiKbn)

        ' 課税区分コンポーネントの設定
        Me.uclFromSearchKazeiKbn.KazeiType = Me.KomonsakiInfoRow.KazeiKbn
        ' The From and To controls get the same KazeiType, JigyoBunnruiType and KiKbn, so both
        ' ends of the range are set up alike; changing one side alone would make them differ.
        Me.uclFromSearchKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoRow.JigyobunruiKbn
        Me.uclFromSearchKazeiKbn.KiKbn = Me.SearchMotochoShijiHolder.KiKbn
        Me.uclToSearchKazeiKbn.KazeiType = Me.KomonsakiInfoRow.KazeiKbn
        Me.uclToSearchKazeiKbn.JigyoBunnruiType = Me.KomonsakiInfoRow.JigyobunruiKbn
        Me.uclToSearchKazeiKbn.KiKbn = Me.SearchMotochoShijiHolder.KiKbn

        '部門入力なしか、プロジェクト使用なしの場合、コントロールを使用させない
        If IsUseBumon = False AndAlso IsUseProject = False Then
            ' With both flags False, all four controls are disabled. SetValueToForm later copies
            ' uclFromSearchBumonCode.Enabled onto the To control, so the To side stays off as
            ' well.
            Me.uclSearchBumonCode.Enabled = False
            Me.lblFromToSearchBumonCode.Enabled = False
            Me.uclFromSearchBumonCode.Enabled = False
            Me.uclToSearchBumonCode.Enabled = False
        Else
            Me.uclSearchBumonCode.Enabled = True
            Me.lblFromToSearchBumonCode.Enabled = True
            Me.uclFromSearchBumonCode.Enabled = True
            Me.uclToSearchBumonCode.Enabled = True
            ' IsUseBumon drives IsHasseiBumon and IsKyotsuhiBumon, and IsUseProject drives
            ' IsProject and IsKansetsuhi. For example, IsUseBumon True and IsUseProject False sets
            ' the first two True and the last two False on both controls.
            Me.uclFromSearchBumonCode.IsHasseiBumon = Me.IsUseBumon
            Me.uclFromSearchBumonCode.IsKyotsuhiBumon = Me.IsUseBumon
            Me.uclFromSearchBumonCode.IsProject = Me.IsUseProject
            Me.uclFromSearchBumonCode.IsKansetsuhi = Me.IsUseProject
            Me.uclToSearchBumonCode.IsHasseiBumon = Me.IsUseBumon
            Me.uclToSearchBumonCode.IsKyotsuhiBumon = Me.IsUseBumon
            Me.uclToSearchBumonCode.IsProject = Me.IsUseProject
            Me.uclToSearchBumonCode.IsKansetsuhi = Me.IsUseProject
        End If

        ' For a menzei business, every tax-related search control is disabled, including
        ' gpbTokurei. SetValueToForm then forces cmbTokurei to index 0.
        If shohizeiSetting.IsMenzei = True Then '免税事業者の場合、各種項目の入力を不可とする

            uclSearchInputKbn.Enabled = False
            pnlSearchInputKbn.Enabled = False

            optSearchInputKbn0.Enabled = False
            optSearchInputKbn1.Enabled = False
            optSearchInputKbn2.Enabled = False
            optSearchInputKbn3.Enabled = False

            uclSearchZeiritsu.Enabled = False
            uclSearchZeiritsuKbn.Enabled = False

            uclSearchKazeiKbn.Enabled = False
            uclFromSearchKazeiKbn.Enabled = False
            lblFromToSearchKazeiKbn.Enabled = False
            uclToSearchKazeiKbn.Enabled = False

            uclSearchSeikyuKbn.Enabled = False
            uclSeikyuKbn.Enabled = False

            uclSearchZeikomiSanmanKbn.Enabled = False
            pnlSearchZeikomiSanmanKbn.Enabled = False
            optSearchZeikomiKbn0.Enabled = False
            optSearchZeikomiKbn1.Enabled = False

            optSearchZeikomiKbn2.Enabled = False
            optSearchZeikomiKbn3.Enabled = False
            optSearchZeikomiKbn4.Enabled = False

            Me.gpbTokurei.Enabled = False

        Else
            ' Non-menzei case: all tax-related controls are enabled again, except gpbTokurei,
            ' which is handled only by the date check below.
            uclSearchInputKbn.Enabled = True
            pnlSearchInputKbn.Enabled = True

            optSearchInputKbn0.Enabled = True
            optSearchInputKbn1.Enabled = True
            optSearchInputKbn2.Enabled = True
            optSearchInputKbn3.Enabled = True

            uclSearchZeiritsu.Enabled = True
            uclSearchZeiritsuKbn.Enabled = True

            uclSearchKazeiKbn.Enabled = True
            uclFromSearchKazeiKbn.Enabled = True
            lblFromToSearchKazeiKbn.Enabled = True
            uclToSearchKazeiKbn.Enabled = True

            uclSearchSeikyuKbn.Enabled = True
            uclSeikyuKbn.Enabled = True

            uclSearchZeikomiSanmanKbn.Enabled = True
            pnlSearchZeikomiSanmanKbn.Enabled = True
            optSearchZeikomiKbn0.Enabled = True
            optSearchZeikomiKbn1.Enabled = True

            optSearchZeikomiKbn2.Enabled = True
            optSearchZeikomiKbn3.Enabled = True
            optSearchZeikomiKbn4.Enabled = True

            ' gpbTokurei is only ever set False here and never True. When _TargetDate is on or
            ' after the literal cutoff, the group keeps whatever Enabled state it already had.
            If _TargetDate < #10/1/2023# Then
                Me.gpbTokurei.Enabled = False

            End If
        End If

    End Sub

#End Region

#Region "画面←FormData"

    ''' <summary>
    ''' Copies every condition from SearchMotochoShijiHolder into the controls. It also sets the To
    ''' kamoku/hojo and To bumon controls' Enabled state, which GetValueFromForm later relies on.
    ''' </summary>
    Private Sub SetValueToForm()

        Me.txtFromSearchMonth.DBValue = Me.SearchMotochoShijiHolder.MonthFrom
        Me.txtFromSearchDay.DBValue = Me.SearchMotochoShijiHolder.DayFrom
        Me.txtToSearchMonth.DBValue = Me.SearchMotochoShijiHolder.MonthTo
        Me.txtToSearchDay.DBValue = Me.SearchMotochoShijiHolder.DayTo

        Me.txtFromSearchDenpyoNumber.DBValue = Me.SearchMotochoShijiHolder.DenpyoNumberFrom
        Me.txtToSearchDenpyoNumber.DBValue = Me.SearchMotochoShijiHolder.DenpyoNumberTo

        Me.uclFromSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(Me.SearchMotochoShijiHolder.KamokuNaibuIDFrom)
        Me.uclFromSearchKamokuHojoCode.SetHojoNaibuIDDBValue(Me.SearchMotochoShijiHolder.HojoNaibuIDFrom)

        ' A kamoku chosen with no hojo (HojoNaibuIDFrom = 0) disables the To side and clears it
        ' with -1. For example, KamokuNaibuIDFrom = 5 and HojoNaibuIDFrom = 0 disables To, and
        ' GetValueFromForm then stores 5 and 0 as the To values too.
        If Me.SearchMotochoShijiHolder.KamokuNaibuIDFrom <> 0 AndAlso Me.SearchMotochoShijiHolder.HojoNaibuIDFrom = 0 Then
            Me.uclToSearchKamokuHojoCode.Enabled = False
            Me.uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(-1)
            Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(-1)
        Else
            ' Otherwise the To control is enabled and loaded from the holder's To IDs.
            Me.uclToSearchKamokuHojoCode.Enabled = True
            Me.uclToSearchKamokuHojoCode.SetKamokuNaibuIDDBValue(Me.SearchMotochoShijiHolder.KamokuNaibuIDTo)
            Me.uclToSearchKamokuHojoCode.SetHojoNaibuIDDBValue(Me.SearchMotochoShijiHolder.HojoNaibuIDTo)

        End If

        ' Values "0" to "2" check the radio with the same suffix. Any other value leaves all three
        ' radios as they were.
        Select Case Me.SearchMotochoShijiHolder.KariKashiKbn
            Case "0"
                Me.optSearchKariKashiKbn0.Checked = True
            Case "1"
                Me.optSearchKariKashiKbn1.Checked = True
            Case "2"
                Me.optSearchKariKashiKbn2.Checked = True
        End Select

        Me.uclFromSearchBumonCode.SetNaibuIDDBValue(Me.SearchMotochoShijiHolder.BumonNaibuIDFrom)

        ' BumonNaibuIDFrom = 0 disables and clears the To side. Otherwise To follows the From
        ' control's Enabled state, which InitControl set from the bumon/project flags.
        If Me.SearchMotochoShijiHolder.BumonNaibuIDFrom = 0 Then
            Me.uclToSearchBumonCode.Enabled = False
            Me.uclToSearchBumonCode.SetNaibuIDDBValue(-1)
        Else
            Me.uclToSearchBumonCode.SetNaibuIDDBValue(Me.SearchMotochoShijiHolder.BumonNaibuIDTo)

            If uclFromSearchBumonCode.Enabled = False Then
                uclToSearchBumonCode.Enabled = False
            Else
                uclToSearchBumonCode.Enabled = True
            End If

        End If

        Me.txtFromSearchKingaku.Value = Me.SearchMotochoShijiHolder.KingakuFrom
        Me.txtToSearchKingaku.Value = Me.SearchMotochoShijiHolder.KingakuTo

        ' The mapping is shifted by one: "" checks optSearchInputKbn0, and "0" to "2" check
        ' options 1 to 3. For example, "1" checks optSearchInputKbn2. GetValueFromForm reverses
        ' this.
        Select Case Me.SearchMotochoShijiHolder.InputKbn
            Case ""
                Me.optSearchInputKbn0.Checked = True
            Case "0"
                Me.optSearchInputKbn1.Checked = True
            Case "1"
                Me.optSearchInputKbn2.Checked = True
            Case "2"
                Me.optSearchInputKbn3.Checked = True
        End Select

        ' The holder's ZeiritsuKbn is looked up in the combo's items, and the index FindObject
        ' returns becomes the selection.
        Me.uclSearchZeiritsuKbn.SelectedIndex = Me.uclSearchZeiritsuKbn.FindObject(Me.SearchMotochoShijiHolder.ZeiritsuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))

        ' -1 is the holder's marker for no kazei value and is shown as DBNull. GetValueFromForm
        ' turns DBNull back into -1.
        If Me.SearchMotochoShijiHolder.KazeiKbnFrom = -1 Then
            Me.uclFromSearchKazeiKbn.DBValue = DBNull.Value
        Else
            Me.uclFromSearchKazeiKbn.DBValue = Me.SearchMotochoShijiHolder.KazeiKbnFrom
        End If

        If Me.SearchMotochoShijiHolder.KazeiKbnTo = -1 Then
            Me.uclToSearchKazeiKbn.DBValue = DBNull.Value
        Else
            Me.uclToSearchKazeiKbn.DBValue = Me.SearchMotochoShijiHolder.KazeiKbnTo
        End If

        ' TargetDate is assigned before the SeikyuKbn lookup below, so the lookup runs with the
        ' control already holding _TargetDate.
        Me.uclSeikyuKbn.TargetDate = Me._TargetDate

        Me.uclSeikyuKbn.SelectedIndex = Me.uclSeikyuKbn.FindObject(Me.SearchMotochoShijiHolder.SeikyuKbn, -1, CType(2, GrapeCity.Win.Input.TargetMember))

        ' The mapping is reversed: 1 checks optSearchZeikomiKbn4, 2 checks Kbn3, 3 checks Kbn2 and
        ' 4 checks Kbn1. 0 or any other value checks Kbn0. For example, 2 checks
        ' optSearchZeikomiKbn3.
        Select Case Me.SearchMotochoShijiHolder.ZeikomiSanmanKbn
            Case 1
                Me.optSearchZeikomiKbn4.Checked = True
            Case 2
                Me.optSearchZeikomiKbn3.Checked = True
            Case 3
                Me.optSearchZeikomiKbn2.Checked = True
            Case 4
                Me.optSearchZeikomiKbn1.Checked = True
            Case Else
                Me.optSearchZeikomiKbn0.Checked = True
        End Select

        ' An empty TokureiName, or a group disabled by InitControl, selects item 0, which
        ' GetValueFromForm reads back as an empty name.
        If Me.SearchMotochoShijiHolder.TokureiName = String.Empty OrElse Me.gpbTokurei.Enabled = False Then
            '何もしない
            Me.cmbTokurei.SelectedIndex = 0

        Else
            Select Case Me.SearchMotochoShijiHolder.TokureiName
                ' GetValueFromForm stores the prefix itself for " " and "*" items, so the prefix
                ' is searched with FindString here.
                Case Space(1), "*" '一番前に半角スペースが有る
                    Me.cmbTokurei.SelectedIndex = Me.cmbTokurei.FindString(Me.SearchMotochoShijiHolder.TokureiName, -1, CType(0, GrapeCity.Win.Input.TargetMember))

                ' Any other name selects the first item whose text contains it anywhere, or stays
                ' at 0 if none does. For example, "B" matches "1:B", but so would an earlier item
                ' whose text happens to contain "B".
                Case Else
                    Me.cmbTokurei.SelectedIndex = 0

                    ' コンボボックスを検索
                    For i As Integer = 0 To cmbTokurei.Items.Count - 1
                        If Me.cmbTokurei.Items.Item(i).ToString.LastIndexOf(Me.SearchMotochoShijiHolder.TokureiName) <> -1 Then

                            Me.cmbTokurei.SelectedIndex = i

                            Exit For
                        End If
                    Next
            End Select

        End If

        ' Kakunin mark and fusen settings pass straight through with no mapping.
        Me.uclSearchKakuninMarkName.SetKakuninMarkNaibuID(Me.SearchMotochoShijiHolder.KakuninMarkNaibuID)

        Me.uclNarrowFusen.ColorType = Me.SearchMotochoShijiHolder.FusenColorKbn
        Me.uclNarrowFusen.InputText = Me.SearchMotochoShijiHolder.FusenText

        ' Uses the same "0" to "2" mapping as KariKashiKbn; an unknown value leaves the radios as
        ' they were.
        Select Case Me.SearchMotochoShijiHolder.NaibuTorihikiKbn
            Case "0"
                Me.optSearchNaibuTorihikiKbn0.Checked = True
            Case "1"
                Me.optSearchNaibuTorihikiKbn1.Checked = True
            Case "2"
                Me.optSearchNaibuTorihikiKbn2.Checked = True
        End Select

    End Sub

#End Region

#Region "FormData←画面"

    ''' <summary>
    ''' Writes every control back into SearchMotochoShijiHolder, the reverse of SetValueToForm.
    ''' Where a To control is disabled, its range collapses to the From value.
    ''' </summary>
    Private Sub GetValueFromForm()

        Me.SearchMotochoShijiHolder.MonthFrom = NullReplace.NInt(Me.txtFromSearchMonth.DBValue)
        Me.SearchMotochoShijiHolder.DayFrom = NullReplace.NInt(Me.txtFromSearchDay.DBValue)
        Me.SearchMotochoShijiHolder.MonthTo = NullReplace.NInt(Me.txtToSearchMonth.DBValue)
        Me.SearchMotochoShijiHolder.DayTo = NullReplace.NInt(Me.txtToSearchDay.DBValue)

        Me.SearchMotochoShijiHolder.DenpyoNumberFrom = NullReplace.NInt(Me.txtFromSearchDenpyoNumber.DBValue)
        Me.SearchMotochoShijiHolder.DenpyoNumberTo = NullReplace.NInt(Me.txtToSearchDenpyoNumber.DBValue)

        ' The From side stores both the internal IDs and the displayed codes, and the To side
        ' mirrors this.
        Me.SearchMotochoShijiHolder.KamokuNaibuIDFrom = Me.uclFromSearchKamokuHojoCode.GetKamokuNaibuID()
        Me.SearchMotochoShijiHolder.HojoNaibuIDFrom = Me.uclFromSearchKamokuHojoCode.GetHojoNaibuID()
        Me.SearchMotochoShijiHolder.KamokuCodeFrom = uclFromSearchKamokuHojoCode.KamokuCode
        Me.SearchMotochoShijiHolder.HojoCodeFrom = uclFromSearchKamokuHojoCode.HojoCode

        'To項目が無効の場合、From項目をセットする
        If Me.uclToSearchKamokuHojoCode.Enabled = False Then
            ' A disabled To side means only a kamoku was chosen. Copying From makes From and To
            ' equal, so the search covers that single kamoku.
            Me.SearchMotochoShijiHolder.KamokuNaibuIDTo = Me.SearchMotochoShijiHolder.KamokuNaibuIDFrom
            Me.SearchMotochoShijiHolder.HojoNaibuIDTo = Me.SearchMotochoShijiHolder.HojoNaibuIDFrom
            Me.SearchMotochoShijiHolder.KamokuCodeTo = Me.SearchMotochoShijiHolder.KamokuCodeFrom
            Me.SearchMotochoShijiHolder.HojoCodeTo = Me.SearchMotochoShijiHolder.HojoCodeFrom
        Else
            Me.SearchMotochoShijiHolder.KamokuNaibuIDTo = Me.uclToSearchKamokuHojoCode.GetKamokuNaibuID()
            Me.SearchMotochoShijiHolder.HojoNaibuIDTo = Me.uclToSearchKamokuHojoCode.GetHojoNaibuID()
            Me.SearchMotochoShijiHolder.KamokuCodeTo = uclToSearchKamokuHojoCode.KamokuCode
            Me.SearchMotochoShijiHolder.HojoCodeTo = uclToSearchKamokuHojoCode.HojoCode
        End If

        ' Select Case True takes the first checked radio. If none is checked, the holder keeps its
        ' earlier KariKashiKbn.
        Select Case True
            Case Me.optSearchKariKashiKbn0.Checked
                Me.SearchMotochoShijiHolder.KariKashiKbn = "0"
            Case Me.optSearchKariKashiKbn1.Checked
                Me.SearchMotochoShijiHolder.KariKashiKbn = "1"
            Case Me.optSearchKariKashiKbn2.Checked
                Me.SearchMotochoShijiHolder.KariKashiKbn = "2"
        End Select

        ' The bumon From value stores both the internal ID and the control's Text as the code.
        Me.SearchMotochoShijiHolder.BumonNaibuIDFrom = Me.uclFromSearchBumonCode.GetBumonNaibuID()

        Me.SearchMotochoShijiHolder.BumonCodeFrom = Me.uclFromSearchBumonCode.Text

        'To項目が無効の場合、From項目をセットする
        If Me.uclToSearchBumonCode.Enabled = False Then
            ' As with kamoku, a disabled To bumon collapses the range to the From bumon.
            Me.SearchMotochoShijiHolder.BumonNaibuIDTo = Me.SearchMotochoShijiHolder.BumonNaibuIDFrom
            Me.SearchMotochoShijiHolder.BumonCodeTo = Me.SearchMotochoShijiHolder.BumonCodeFrom
        Else
            Me.SearchMotochoShijiHolder.BumonNaibuIDTo = Me.uclToSearchBumonCode.GetBumonNaibuID()
            Me.SearchMotochoShijiHolder.BumonCodeTo = Me.uclToSearchBumonCode.Text
        End If


        Me.SearchMotochoShijiHolder.KingakuFrom = Me.txtFromSearchKingaku.Value
        Me.SearchMotochoShijiHolder.KingakuTo = Me.txtToSearchKingaku.Value

        ' Reverses the shifted InputKbn mapping: optSearchInputKbn0 gives "", and options 1 to 3
        ' give "0" to "2".
        Select Case True
            Case Me.optSearchInputKbn0.Checked
                Me.SearchMotochoShijiHolder.InputKbn = ""
            Case Me.optSearchInputKbn1.Checked
                Me.SearchMotochoShijiHolder.InputKbn = "0"
            Case Me.optSearchInputKbn2.Checked
                Me.SearchMotochoShijiHolder.InputKbn = "1"
            Case Me.optSearchInputKbn3.Checked
                Me.SearchMotochoShijiHolder.InputKbn = "2"
        End Select

        ' With no tax-rate entry selected, GetZeiRitsuList returns Nothing and the holder gets an
        ' empty ZeiritsuKbn.
        Dim zeiritsuData As Fw.Data.ZaiFwZeiritsuListData = uclSearchZeiritsuKbn.GetZeiRitsuList()
        If zeiritsuData Is Nothing Then
            Me.SearchMotochoShijiHolder.ZeiritsuKbn = String.Empty
        Else
            Me.SearchMotochoShijiHolder.ZeiritsuKbn = zeiritsuData.ZeiritsuKbn
        End If

        ' DBNull becomes the -1 marker that SetValueToForm turns back into DBNull.
        If Me.uclFromSearchKazeiKbn.DBValue Is DBNull.Value Then
            Me.SearchMotochoShijiHolder.KazeiKbnFrom = -1
        Else
            Me.SearchMotochoShijiHolder.KazeiKbnFrom = NullReplace.NInt(Me.uclFromSearchKazeiKbn.DBValue)
        End If

        If Me.uclToSearchKazeiKbn.DBValue Is DBNull.Value Then
            Me.SearchMotochoShijiHolder.KazeiKbnTo = -1
        Else
            Me.SearchMotochoShijiHolder.KazeiKbnTo = NullReplace.NInt(Me.uclToSearchKazeiKbn.DBValue)
        End If

        Me.SearchMotochoShijiHolder.SeikyuKbn = Me.uclSeikyuKbn.GetSeikyuKbn()

        ' Reverses the ZeikomiSanmanKbn mapping: Kbn4 gives 1 and Kbn1 gives 4. Anything else
        ' gives 0, so a holder value outside 0 to 4 comes back as 0 after a round trip.
        If Me.optSearchZeikomiKbn4.Checked Then
            Me.SearchMotochoShijiHolder.ZeikomiSanmanKbn = 1
        ElseIf Me.optSearchZeikomiKbn3.Checked Then
            Me.SearchMotochoShijiHolder.ZeikomiSanmanKbn = 2
        ElseIf Me.optSearchZeikomiKbn2.Checked Then
            Me.SearchMotochoShijiHolder.ZeikomiSanmanKbn = 3
        ElseIf Me.optSearchZeikomiKbn1.Checked Then
            Me.SearchMotochoShijiHolder.ZeikomiSanmanKbn = 4
        Else
            Me.SearchMotochoShijiHolder.ZeikomiSanmanKbn = 0
        End If

        ' Item 0 means no tokurei filter and is stored as an empty name.
        If Me.cmbTokurei.SelectedIndex = 0 Then
            '何もしない
            Me.SearchMotochoShijiHolder.TokureiName = String.Empty

        Else
            ' Every item except index 0 must have the form "prefix:name". The name after the first
            ' colon is kept whole. For example, "*:A" stores "*", and "1:B" stores "B".
            Dim tokureiParts As String() = Me.cmbTokurei.SelectedItem.Content.ToString().Split(New Char() {":"c}, 2)

            ' A stored prefix is found again by FindString in SetValueToForm, and a stored name by
            ' its substring search over the items.
            Select Case tokureiParts(0)
                Case Space(1), "*"

                    Me.SearchMotochoShijiHolder.TokureiName = tokureiParts(0)
                Case Else

                    Me.SearchMotochoShijiHolder.TokureiName = tokureiParts(1)

            End Select

        End If

        ' Kakunin mark and fusen values are read back unchanged, matching SetValueToForm.
        Me.SearchMotochoShijiHolder.KakuninMarkNaibuID = Me.uclSearchKakuninMarkName.GetKakuninMarkNaibuID()

        Me.SearchMotochoShijiHolder.FusenColorKbn = Me.uclNarrowFusen.ColorType
        Me.SearchMotochoShijiHolder.FusenText = Me.uclNarrowFusen.InputText

        ' Same first-checked rule as KariKashiKbn; with no radio checked, NaibuTorihikiKbn is left
        ' as it was.
        Select Case True
            Case Me.optSearchNaibuTorihikiKbn0.Checked
                Me.SearchMotochoShijiHolder.NaibuTorihikiKbn = "0"
            Case Me.optSearchNaibuTorihikiKbn1.Checked
                Me.SearchMotochoShijiHolder.NaibuTorihikiKbn = "1"
            Case Me.optSearchNaibuTorihikiKbn2.Checked
                Me.SearchMotochoShijiHolder.NaibuTorihikiKbn = "2"
        End Select

    End Sub

#End Region

#End Region

#Region "内部情報"
#End Region

End Class
