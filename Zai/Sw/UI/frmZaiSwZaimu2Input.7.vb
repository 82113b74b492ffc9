' This partial form keeps a balance-guide window in step with data entry, creates new single-entry
' rows, handles the confirm action in add and edit modes, and rebuilds the entry-list grid. The
' guide state lives in two fields. InitZandakaGuide creates or deletes the m_zandakaGuide window
' and fills m_zandakaPopupData through the balance gateway. ReCalcZandaPopup recomputes that same
' data from a before/after row pair. Both push the result to the window through
' ReBindZandakaGuide. The confirm handlers add or update entries, then move the list through
' ScrollDenpyo, and ReBindShiwakeDenpyo redraws the grid window that ends just before
' CurrentDenpyoIndex.
#Region "Imports"

Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

#End Region

Partial Public Class frmZaiSwZaimu2Input
    Inherits frmZaiSwZaimu2InputBase

#Region "Field"

#End Region

#Region "Method"

    ''' <summary>
    ''' 残高ガイドの初期化処理
    ''' </summary>
    ''' <param name="isShiwakeReCalc"></param>
    ''' <remarks>
    ''' </remarks>
    Private Sub InitZandakaGuide(Optional ByVal isShiwakeReCalc As Boolean = True)

        ' The guide is kept only while main or sub input mode is on; otherwise control falls
        ' through to the teardown at the end of the method.
        If Me.MainInputKbn OrElse Me.SubInputKbn = True Then
            ' Both conditions are required: ZandakaDispKbn on the first basic-info row, and a
            ' popup master table that is not empty. If either fails, any open guide is deleted and
            ' the field is reset.
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn AndAlso Me.ZandakaPopupData.M_ZaiZandakaPopup.Rows.Count <> 0 Then

                Dim isCreate As Boolean = False
                ' An existing window is reused. isCreate records that this call made the window,
                ' so DisplayGuide runs only once per window.
                If m_zandakaGuide Is Nothing Then
                    isCreate = True
                    m_zandakaGuide = New frmZaiFwZandakaGuide
                End If
                ' ParentForm is assigned on every call, including when the window is reused.
                m_zandakaGuide.ParentForm = Me

                Dim zandakaGW As New ServiceGateway.ZaiSwZandakaPopupLogicGW
                Dim shoriTsukiFrom As Integer
                'ADD START 2018/12/12 和暦の月数を補正
                If 13 < ToTsukisu Then
                    ' ToTsukisu is folded down by 13 when above 13. For example, 15 gives 2 and 14
                    ' gives 1, while 13 and below pass through unchanged.
                    shoriTsukiFrom = ToTsukisu - 13
                Else
                    shoriTsukiFrom = ToTsukisu
                End If
                'ADD E N D 2018/12/12
                If isShiwakeReCalc Then

                    '2018/03/20-----------Modify From------------------------
                    Me.m_zandakaPopupData = zandakaGW.GetZandakaInfo(Me.UserContext, Me.GetGetsujiSelectorToDate(), Me.ShiwakeInterfaceData.TannitsuInfoDs, Me.BasicInfoData, Me.KomonsakiInfoData, Me.KomonsakiEarlyShohizeiInfo, Me.ZandakaPopupData, Me.KanjoKamoku, Me.HojoKamoku, CType(Me.KiKbn, ZaiFwConst.KiKbn), shoriTsukiFrom, Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID)
                    '2018/03/20-----------Modify To--------------------------

                Else
                    ' Without recalculation, the data comes from GetZandakaInfoNotCalc. That call
                    ' is not given the single-entry dataset, the selector date, the company tax
                    ' info or the tax IDs that the recalculating branch above receives.
                    Me.m_zandakaPopupData = zandakaGW.GetZandakaInfoNotCalc(Me.UserContext, shoriTsukiFrom, Me.KiKbn, Me.BasicInfoData, Me.ZandakaPopupData, Me.KanjoKamoku, Me.HojoKamoku)
                End If

                ' The new data is pushed to the window before the first DisplayGuide, so a newly
                ' created guide opens with current values.
                Me.ReBindZandakaGuide()

                If isCreate Then
                    ' Only a window created in this call is displayed; a reused window is just
                    ' updated by ReBindZandakaGuide.
                    m_zandakaGuide.DisplayGuide()
                End If

                ' Returning here skips the teardown below, which runs only when a gating condition
                ' failed.
                Return
            End If
        End If

        ' Teardown path. The window is deleted if present and the field is cleared, so the next
        ' qualifying call builds a fresh window.
        If m_zandakaGuide IsNot Nothing Then
            m_zandakaGuide.DeleteGuide()
        End If
        m_zandakaGuide = Nothing

    End Sub

    ''' <summary>
    ''' 残高ポップアップの再計算
    ''' </summary>
    ''' <param name="beforeTannitsuRow">更新前単一行</param>
    ''' <param name="afterTannitsuRow">更新後単一行</param>
    ''' <remarks>
    ''' </remarks>
    Private Sub ReCalcZandaPopup(ByVal beforeTannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal afterTannitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow)

        ' The gating matches InitZandakaGuide except that the popup row count is not checked. When
        ' it fails, m_zandakaPopupData is left as it was.
        If Me.MainInputKbn = False AndAlso Me.SubInputKbn = False Then
            Return
        Else
            If Me.BasicInfoData.M_ZaiBasicInfo(0).ZandakaDispKbn = False Then
                Return
            End If
        End If

        ' calcData carries the pre-update and post-update rows together with the tax-separation
        ' inputs drawn from the form's current datasets.
        Dim calcData As New Data.ZaiSwZandakaCalcData

        calcData.ZeigakuShiwakeBunriData = New Fw2.Data.ZaiFw2ZeigakuShiwakeBunriInputData

        ' CShiwakeDs is set to Nothing on purpose and ShoriKbn is fixed at 1 for this
        ' recalculation.
        calcData.ZeigakuShiwakeBunriData.CShiwakeDs = Nothing
        calcData.ZeigakuShiwakeBunriData.CmmKomonsakiDs = Me.KomonsakiInfoData
        calcData.ZeigakuShiwakeBunriData.KazeiKbnDs = Me.KazeiKbnData
        calcData.ZeigakuShiwakeBunriData.ZaiBasicInfoDs = Me.BasicInfoData
        calcData.ZeigakuShiwakeBunriData.ZaiZeiritsuDs = Me.ZeiritsuData
        calcData.ZeigakuShiwakeBunriData.ShoriKbn = 1

        calcData.TannitsuBeforeDataRow = beforeTannitsuRow
        calcData.TannitsuAfterDataRow = afterTannitsuRow

        Dim zandakaPopupLogicGW As New ServiceGateway.ZaiSwZandakaPopupLogicGW
        ' The gateway receives the data last stored in m_zandakaPopupData, which InitZandakaGuide
        ' fills. Its result replaces the field and is then pushed to the guide.
        Me.m_zandakaPopupData = zandakaPopupLogicGW.ZandakaCalc(Me.UserContext, Me.m_zandakaPopupData, calcData, Me.KanjoKamoku, Me.KomonsakiEarlyShohizeiInfo, Me.KariukeShohizeiNaibuID, Me.KaribaraiShohizeiNaibuID)

        '残高ガイドの再描画
        Me.ReBindZandakaGuide()

    End Sub

    ''' <summary>
    ''' 残高ガイドの再描画処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub ReBindZandakaGuide()

        ' When no guide window exists, nothing is pushed; the field still keeps the latest data.
        If Not Me.m_zandakaGuide Is Nothing Then
            Me.m_zandakaGuide.zandakaPopupData = Me.m_zandakaPopupData
            Me.m_zandakaGuide.UpdateGuide()
        End If

    End Sub

    ''' <summary>
    ''' 新規単一行の取得(フォーカスを表す単一行がないとき用)
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Function NewTannitsuDenpyoRow() As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' Passing Nothing selects the defaults branch of the overload, which is used when no
        ' focused row exists.
        Return NewTannitsuDenpyoRow(currentShiwake:=Nothing)

    End Function

    ''' <summary>
    ''' 新規単一行の取得(フォーカスを表す単一行があるとき用)
    ''' </summary>
    ''' <param name="currentShiwake">現在のフォーカスを表す単一行</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Function NewTannitsuDenpyoRow(ByVal currentShiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow) As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        Dim newShiwakeRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
        ' NewC_ZaiTannitsuInfoRow builds a row with the table's schema but does not add it to the
        ' table; this method never adds it either.
        newShiwakeRow = Me.ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow
        ' The UI management ID is one above the current maximum. For example, a maximum of 7 gives
        ' 8.
        newShiwakeRow.TanitsuUIKanriID = Me.GetMaxTannitsuUIKanriID + 1

        newShiwakeRow.JimushoID = Me.UserContext.JimushoID
        newShiwakeRow.NaibuID = Me.UserContext.Komonsaki.NaibuID

        ' With a focused row, the new row inherits its closing kbn, date parts, voucher number and
        ' internal-transaction kbn, so it continues the same voucher.
        If currentShiwake IsNot Nothing Then
            '2018/04/25 検討資料6)問題No69 対応----------Modify From------------------------
            newShiwakeRow.KessanKbn = currentShiwake.KessanKbn
            newShiwakeRow.KessanKbnName = currentShiwake.KessanKbnName
            '2018/04/25 検討資料6)問題No69 対応----------Modify To------------------------

            newShiwakeRow.DenpyoDate = currentShiwake.DenpyoDate
            newShiwakeRow.DenpyoMonth = currentShiwake.DenpyoMonth
            newShiwakeRow.DenpyoDay = currentShiwake.DenpyoDay
            newShiwakeRow.DenpyoNumber = currentShiwake.DenpyoNumber

            newShiwakeRow.NaibuTorihikiKbn = currentShiwake.NaibuTorihikiKbn

        Else
            ' Without a focused row, KessanKbn follows the month selector. The closing-month item
            ' gives "1". The monthly item gives "2" only when FromTsuki and ToTsuki are both 13.
            ' Any other case leaves the field unset.
            If Me.GetsujiSelector1.ComboSelectItem.Equals(Me.ShoritsukiKbnStringGetsujiKessan) = True Then
                newShiwakeRow.KessanKbn = "1"
                newShiwakeRow.KessanKbnName = "決"
            Else
                If Me.GetsujiSelector1.ComboSelectItem.Equals(Me.ShoritsukiKbnStringGetsuji) = True Then
                    Select Case Me.FromTsuki
                        Case 13
                            If Me.ToTsuki.Equals(13) Then
                                newShiwakeRow.KessanKbn = "2"
                                newShiwakeRow.KessanKbnName = "決"

                            End If

                    End Select
                End If
            End If

            ' A voucher number is assigned through CallDenpyoNumbering(0) only when
            ' TanitsuDenpyoNumberInputSettei is "1"; otherwise the number stays unset.
            If Me.InputSetteiData.M_ZaiInputSettei(0).TanitsuDenpyoNumberInputSettei = "1" Then
                newShiwakeRow.DenpyoNumber = Me.CallDenpyoNumbering(0)
            End If

        End If

        Return newShiwakeRow

    End Function

    ''' <summary>
    ''' 連続入力モードの場合の確定時の処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Sub AddAffirmation()

        'AD Start 2019/09/09 資31693 消費税額の赤黒処理(XX)

        '消費税額を計算する(表示されている消費税額を計算するため)
        '2022/01/05 引数の不具合を修正 -------- Start
        Me.CalcShohizeigaku(True)
        '2022/01/05 -------- End

        'AD End 2019/09/09

        If Me.IsValidInputDenpyo = False Then
            ' Validation runs after CalcShohizeigaku(True), so it checks the recomputed tax
            ' amount. On failure, nothing is added.
            Return
        End If

        ' The automatic tax-entry path runs only when ZeiGakuShiwakeAutoKbn is on and the input
        ' area is in Add mode. Every other case takes the plain add at the bottom.
        If Me.ZeiGakuShiwakeAutoKbn AndAlso Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add Then

            Dim bunriCheckKbn As Integer

            ' bunriCheckKbn becomes 1 when either the debit or the credit input kbn DBValue is
            ' "2". CBool then turns 0 into False and 1 into True.
            If Not Me.uclKariInputKbn.DBValue.Equals("2") AndAlso Not Me.uclKashiInputKbn.DBValue.Equals("2") Then
                bunriCheckKbn = 0
            Else
                bunriCheckKbn = 1
            End If

            Dim bunriCheck As Boolean = CBool(bunriCheckKbn)
            Dim bunriData As Fw2.Data.ZaiFw2ZeigakuShiwakeBunriOutputData

            ' The first row of the returned dataset reflects the current input. When BunriKbn is
            ' set, a second row exists at index 1, which is used further down.
            bunriData = Me.CallZeigakuShiwakeBunri(False, Nothing)

            Dim shiwakeRow As Fw.Data.ZaiShiwakeDenpyoData.M_ZaiShiwakeDenpyoRow
            shiwakeRow = bunriData.CShiwakeDs.M_ZaiShiwakeDenpyo(0)
            If bunriData.BunriKbn Then
                ' When the entry is split, the input area is reloaded from row 0 before the tax is
                ' recalculated.
                Me.ShowInputAreaShiwakeDenpyo(shiwakeRow)
                'AD Start 2019/09/12 資31693 消費税額の赤黒処理(XX)
                '消費税額を計算する(仕訳が増えるため)
                '2022/01/05 引数の不具合を修正 -------- Start
                Me.CalcShohizeigaku(True)
                '2022/01/05 -------- End
                'AD End 2019/09/12
            End If

            ' The tax kbn text is "外" for debit "0" with credit "1", and for debit "1" with credit
            ' "0" or "1". Any other pair, for example debit "1" with credit "2", takes HanteiKbn
            ' from the result.
            If shiwakeRow.KariInputKbn = "0" AndAlso shiwakeRow.KashiInputKbn = "1" Then
                Me.txtShohizeiKbn.Text = "外"
            ElseIf shiwakeRow.KariInputKbn = "1" AndAlso (shiwakeRow.KashiInputKbn = "0" OrElse shiwakeRow.KashiInputKbn = "1") Then
                Me.txtShohizeiKbn.Text = "外"
            Else
                Me.txtShohizeiKbn.Text = bunriData.HanteiKbn
            End If

            'メッセージを出して、入力していない場合に確定しない
            Dim isSeikyuControlCheck As Boolean = Me.CheckSeikyuKbnControlKbn(Fw.UI.frmZaiFwShiwakeInputBase.SeikyuControlKbn.KariKashiOrRed)
            ' The entry is added here only when ZeinukiOmitZeiShiwakeKbn is off and the seikyu
            ' control check returned False. Otherwise the else branch decides.
            If Not Me.BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn AndAlso Not isSeikyuControlCheck Then
                Me.AddInputDenpyo()
                ' The scrollbar maximum is reset to the new view count so that ScrollDenpyo can
                ' reach the added entry.
                DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Maximum = Me.ShiwakeDataView.Count
                ' The inserted jisho row copies NJishoID from the table's current first row. Index
                ' 0 is read before the insert, so that table must already hold a row.
                If bunriData.BunriKbn AndAlso Me.ShiwakeJishoMeisai IsNot Nothing Then

                    ' 自書ＤＳの先頭に戻る行を追加する
                    Dim jihoRow As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow
                    jihoRow = Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow
                    jihoRow.NJimushoID = Me.UserContext.JimushoID
                    jihoRow.NNaibuID = Me.UserContext.Komonsaki.NaibuID
                    jihoRow.NJishoID = Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai(0).NJishoID
                    Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.InsertAt(jihoRow, 0)

                End If

                ' The flag is set before scrolling to the end of the view, which is now Count
                ' after the add.
                Me.isAddAffirmation = True
                Me.ScrollDenpyo(Me.ShiwakeDataView.Count)
                If bunriData.BunriKbn Then
                    ' The split's second row takes the voucher number shown in txtDenpyoNumber and
                    ' is loaded into the input area, with the amount field selected next.
                    bunriData.CShiwakeDs.M_ZaiShiwakeDenpyo(1).NDenpyoNumber = Me.txtDenpyoNumber.DBValue
                    Me.ShowInputAreaShiwakeDenpyo(bunriData.CShiwakeDs.M_ZaiShiwakeDenpyo(1))
                    Me.txtKingaku.Select()
                Else
                    MyBase.SelectFirstInputControl()
                End If
            Else
                '税抜処理中の場合はフォーカス位置変更のメッセージ表示を抑止する 2014/01/17
                If Not bunriCheck OrElse isSeikyuControlCheck Then
                    ' The entry is added when bunriCheck is False or the seikyu check is True.
                    ' Otherwise nothing is added, and focus goes to the amount if either kazei kbn
                    ' is in KazeiKbnKamotsuList, or else to the tax amount.
                    Me.AddInputDenpyo()
                    DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Maximum = Me.ShiwakeDataView.Count
                    Me.isAddAffirmation = True
                    Me.ScrollDenpyo(Me.ShiwakeDataView.Count)
                    MyBase.SelectFirstInputControl()
                ElseIf Me.KazeiKbnKamotsuList.Contains(bunriData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KariKazeiKbn) OrElse Me.KazeiKbnKamotsuList.Contains(bunriData.CShiwakeDs.M_ZaiShiwakeDenpyo(0).KashiKazeiKbn) Then
                    Me.txtKingaku.Focus()
                Else
                    Me.txtShohizeigaku.Focus()
                End If
            End If
            'BEGIN 2008/08/06
            Me.SetSeikyuKbnBackColor(Me.uclKariSeikyuKbn, "")
            ' Both seikyu kbn back colors are reset on every branch of the auto path, before
            ' KingakuAreaControl(False) runs.
            Me.SetSeikyuKbnBackColor(Me.uclKashiSeikyuKbn, "")
            'END 2008/08/06
            Me.KingakuAreaControl(False)

        Else
            ' The index is captured before AddInputDenpyo changes the view, and the list then
            ' scrolls to the row after it.
            Dim CurrentIndex As Integer = Me.CurrentDenpyoIndex

            Me.AddInputDenpyo()
            DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Maximum = Me.ShiwakeDataView.Count
            Me.isAddAffirmation = True
            Me.ScrollDenpyo(CurrentIndex + 1)

            '2020/01/30 - (S) --連続入力の場合は、１項目目へフォーカスを移動する資10455
            MyBase.SelectFirstInputControl()
            '2020/01/30 - (E)

        End If

    End Sub

    ''' <summary>
    ''' 確定時処理
    ''' </summary>
    ''' <param name="isForward"></param>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Sub EditAffirmation(Optional ByVal isForward As Boolean = True)

        Dim scrollIndex As Integer
        ' The index is taken before any update, so the forward step below can compare against the
        ' row that sat at this position beforehand.
        scrollIndex = CurrentDenpyoIndex

        '消費税額を計算する(表示されている消費税額を計算するため) 
        Me.CalcShohizeigaku(True)
        'AD End 2019/09/06

        '入力チェック
        If Me.CurrentInputAreaMode <> frmZaiSwShiwakeInputBase.InputAreaMode.Reference AndAlso Me.IsValidInputDenpyo() = False Then
            ' Validation is skipped in Reference mode, so confirming there only moves through the
            ' list.
            Return
        End If

        Dim updatedDenpyoSerialNumber As Integer = 0

        ' An update happens only for a modified state in Edit mode, and ModifiedFunsenOnly passes
        ' True. The edited row's serial number is recorded, so a non-zero value means an update
        ' took place.
        Dim modifiedState As frmZaiSwShiwakeInputBase.ModifiedStateType = Me.IsInputAreaModifiedState()
        Select Case modifiedState
            Case frmZaiSwShiwakeInputBase.ModifiedStateType.Modified, frmZaiSwShiwakeInputBase.ModifiedStateType.ModifiedFunsenOnly
                If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Edit Then
                    If Me.CurrentShiwakeDenpyo IsNot Nothing Then
                        updatedDenpyoSerialNumber = Me.CurrentShiwakeDenpyo.SerialNumber
                    End If
                    Me.UpdateInputDenpyo(modifiedState = frmZaiSwShiwakeInputBase.ModifiedStateType.ModifiedFunsenOnly)

                End If
        End Select

        ' Going forward, if the updated row's serial number differs from the row now at
        ' scrollIndex, the list scrolls to the current scrollbar value without adding 1. Otherwise
        ' it advances by 1; for example, no update (serial 0) with value 4 scrolls to 5.
        If isForward Then
            '''''''''''''''''''''''
            '次を表示する場合
            '''''''''''''''''''''''
            If updatedDenpyoSerialNumber <> 0 AndAlso Me.ShiwakeDataView.Count > scrollIndex AndAlso _
                updatedDenpyoSerialNumber <> DirectCast(Me.m_shiwakeDataView(scrollIndex).Row, CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow).SerialNumber Then
                Me.ScrollDenpyo(DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Value)
            Else
                Me.ScrollDenpyo(DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Value + 1)
            End If

        Else
            '''''''''''''''''''''''
            '前を表示する場合
            '''''''''''''''''''''''
            If DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Value > 0 Then
                ' Going back stops at 0 because the scrollbar value must be positive.
                Me.ScrollDenpyo(DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Value - 1)
            End If
        End If

        If Me.CurrentInputAreaMode = frmZaiSwShiwakeInputBase.InputAreaMode.Add AndAlso Me.FixKomokuKbn Then
            ' After ReleaseFixKomoku, FixKomokuKbn is read again below. If the release cleared it,
            ' the first input control is selected.
            MyBase.ReleaseFixKomoku()
        End If

        If Me.FixKomokuKbn = False Then
            MyBase.SelectFirstInputControl()
        ElseIf Me.FixKomokuKbn Then
            ' In fixed-item mode, focus returns to the fixed target control and the F5Key, SF5Key
            ' and SF8Key functions are cleared.
            Me.FixKomokuTargetControl.Focus()
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.F5Key)
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.SF5Key)
            Me.ClearFunction(frmZaiSwShiwakeInputBase.FunctionType.SF8Key)

        End If

    End Sub

    ''' <summary>
    ''' 仕訳と訂正仕訳の再描画
    ''' </summary>
    ''' <param name="isFixPos">
    ''' 仕訳と訂正仕訳の位置固定フラグ
    ''' True  : 現在の位置を固定する
    ''' False : CurrentDenpyoIndexを基準に再描画する
    ''' </param>
    ''' <remarks>
    ''' </remarks>
    Protected Overrides Sub ReBindShiwakeDenpyo(Optional ByVal isFixPos As Boolean = False)

        ' When rebinding is disabled, the grid is left untouched, including its view mode and
        ' redraw state.
        If Me.IsReBindEnable = False Then
            Return
        End If

        '2022/01/10 -------- Start

        'NOTE: 2022/01/10
        ' Me.dgdShiwakeDenpyo.MultiRowSheetControllerを書き換える際に、
        ' RowTemplateのValue等が消えるので一旦Me.dgdShiwakeDenpyo.ViewModeを変更する
        ' Main()で再度取得している様子
        Me.dgdShiwakeDenpyo.ViewMode = CType(4, Global.GrapeCity.Win.ElTabelle.MViewMode)

        '2022/01/10 -------- End

        Me.dgdShiwakeDenpyo.KeepHighlighted = False

        ' The current Redraw state is saved and painting is suspended while the grid is rebuilt.
        ' It is restored at the end only if it was on.
        Dim isNowRedraw As Boolean
        isNowRedraw = Me.dgdShiwakeDenpyo.Redraw

        If isNowRedraw Then
            Me.dgdShiwakeDenpyo.Redraw = False
        End If


        Dim dispRowCount As Integer
        dispRowCount = Me.GetDispRowCount

        ' The grid is cleared and bound to a fresh dataset. That dataset has no primary key and
        ' allows a null TanitsuUIKanriID, so blank padding rows can be added.
        Me.dgdShiwakeDenpyo.Controller.ClearData()

        Dim ds As New CZaiTannitsuInfoData
        ds.C_ZaiTannitsuInfo.PrimaryKey = Nothing

        ds.C_ZaiTannitsuInfo.Columns("TanitsuUIKanriID").AllowDBNull = True

        Dim additionalinfo As frmZaiSwShiwakeInputBase.AdditionalInfoResult
        'ADD START 2018/12/17 和暦の月数を補正
        Dim tsuki As Integer

        '  DS中の項目変数 ---------------------
        '青色申告(一括記入)を抑止する月の月数を示すリスト
        Dim freezeAoiroIkkatuKinyu As List(Of Integer)

        If Me.ShiwakeDataView IsNot Nothing AndAlso Me.ShiwakeDataView.Count > 0 Then

            DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Maximum = Me.ShiwakeDataView.Count
            ' CurrentDenpyoIndex is clamped to the view count because rows up to index-1 are
            ' imported below.
            If Me.CurrentDenpyoIndex > Me.ShiwakeDataView.Count Then
                Me.CurrentDenpyoIndex = Me.ShiwakeDataView.Count
            End If

            Dim shiwakeStartIndex As Integer
            ' The grid shows the dispRowCount rows that end just before CurrentDenpyoIndex. With
            ' index 3 and 5 display rows, start is -2, so 2 blank rows come first, then rows 0 to
            ' 2. With index 10, rows 5 to 9 are shown.
            shiwakeStartIndex = Me.CurrentDenpyoIndex - dispRowCount
            If shiwakeStartIndex < 0 Then
                For ix As Integer = 0 To shiwakeStartIndex * -1 - 1
                    ds.C_ZaiTannitsuInfo.Rows.Add(ds.C_ZaiTannitsuInfo.NewC_ZaiTannitsuInfoRow)
                Next

                shiwakeStartIndex = 0
            End If

            For i As Integer = shiwakeStartIndex To Me.CurrentDenpyoIndex - 1

                ds.C_ZaiTannitsuInfo.ImportRow(Me.ShiwakeDataView(i).Row)

            Next

            ' InitCell runs after binding so that cell setup applies to the new rows.
            Me.dgdShiwakeDenpyo.DataSource = ds.C_ZaiTannitsuInfo

            Me.dgdShiwakeDenpyo.Controller.InitCell()

            Dim shohizeikazeiAreaHanteiKbn As Boolean
            ' The ShiwakeRowKbn "1" test is evaluated once and gates the Key1 handling for each
            ' row.
            shohizeikazeiAreaHanteiKbn = Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1")

            '青色申告(一括記入)を抑止する月の月数を示すリスト
            freezeAoiroIkkatuKinyu = New List(Of Integer)

            '  抑止対象月の月数を格納する ------------------------------------------------------------------------------------
            For tsukisu As Integer = 1 To 16
                ' Months 1 to 16 are checked, and the locked ones are collected for the Key1
                ' decision below.
                If Me.GetChangeUnFixLock(tsukisu) = True Then
                    freezeAoiroIkkatuKinyu.Add(tsukisu)
                End If
            Next

            ' Grid row i is read against ds row i, so padding rows are processed too.
            For i As Integer = 0 To Me.dgdShiwakeDenpyo.MaxMRows - 1

                ' Rows whose first cell shows "削" get a red background on that cell.
                If "削".Equals(Me.dgdShiwakeDenpyo(i, 0, 0).Text) Then

                    Me.dgdShiwakeDenpyo.Controller.SetCellBackColor(New Global.GrapeCity.Win.ElTabelle.MPosition(i, 0, 0), System.Drawing.Color.Red)

                End If

                ' The additional info is found by serial number. ShiwakeRowKbn "0" writes the type
                ' as an integer into Key3_3, while "1" draws it at position (i,19,2).
                additionalinfo = Me.GetAdditionalInfoType(ds.C_ZaiTannitsuInfo.Item(i).SerialNumber)
                If additionalinfo.InfoType <> frmZaiSwShiwakeInputBase.AdditionalInfoType.None Then

                    '伝票行区分 = 0 : 従来の６行目に表示する 
                    If Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("0") Then
                        Me.dgdShiwakeDenpyo(i, "Key3_3").Value = CInt(additionalinfo.InfoType)

                        '伝票行区分 = 1 : 税込控除対象外消費税額行に表示する 
                    ElseIf Me.BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1") Then
                        Me.SetShiwakeListAdditionalInfo(Me.dgdShiwakeDenpyo, New Global.GrapeCity.Win.ElTabelle.MPosition(i, 19, 2), additionalinfo)

                    End If
                End If

                '......................................
                ' 閏月処理の操作とそれに応じた色づけ
                ' 計算クラスで閏月数値を計算するので、ここでは閏月数値変換はしない
                '......................................

                'MOD START 2018/12/17
                tsuki = ds.C_ZaiTannitsuInfo(i).Tsukisu + If(Me.KiKbn <> 1, 13, 0)
                'MOD END 2018/12/17

                '青色申告(一括記入)の処理
                '仕訳行区分が1行の場合
                If shohizeikazeiAreaHanteiKbn AndAlso ds.C_ZaiTannitsuInfo(i).Tsukisu > 0 Then

                    '月の状況が"他で処理中"でない かつ 行削除されていない かつ 確定月でない かつ
                    'freezeAoiroIkkatuKinyu リストに月数がない場合
                    If Not (Me.GetUseOtherUserFlg(tsuki) OrElse ds.C_ZaiTannitsuInfo(i).DeleteKbn OrElse TsukisuCalcGW.IsKakuteiGappiDBLess2(Me.UserContext, Me.KiKbn, ds.C_ZaiTannitsuInfo(i).Tsukisu, Me.ShiwakeKakuteiTsukiData)) AndAlso _
                        Not freezeAoiroIkkatuKinyu.Contains(tsuki) Then

                        ' tsuki adds 13 to Tsukisu when KiKbn is not 1; for example, Tsukisu 4
                        ' gives 17, but 4 when KiKbn is 1. The other-user check and the freeze
                        ' list use tsuki, while IsKakuteiGappiDBLess2 gets the raw Tsukisu.
                        Me.dgdShiwakeDenpyo(i, "Key1").Value = String.Empty

                    Else
                        ' Key1 becomes "1" when the month is in use elsewhere, the row is deleted,
                        ' the month is confirmed, or tsuki is in the freeze list. This applies
                        ' only to rows with Tsukisu above 0 when ShiwakeRowKbn is "1".
                        Me.dgdShiwakeDenpyo(i, "Key1").Value = "1"

                    End If

                End If

                '伝票日付にて消費税行表示制御
                Dim baseDate As DateTime
                ' A row without a date is tested with DateTime.MinValue.
                If Not ds.C_ZaiTannitsuInfo(i).IsDenpyoDateNull Then
                    baseDate = ds.C_ZaiTannitsuInfo(i).DenpyoDate
                Else
                    baseDate = DateTime.MinValue
                End If

                ' When consumption tax does not apply on that date, every tax-related cell is
                ' blanked: Key12 to Key15, Key21 to Key24, Key26, Key27 and Key29.
                If Not Me.IsUseShohizei(baseDate) Then
                    Me.dgdShiwakeDenpyo(i, "Key12").Value = Nothing
                    Me.dgdShiwakeDenpyo(i, "Key13").Value = Nothing
                    Me.dgdShiwakeDenpyo(i, "Key14").Value = Nothing
                    Me.dgdShiwakeDenpyo(i, "Key15").Value = Nothing

                    Me.dgdShiwakeDenpyo(i, "Key21").Value = Nothing
                    Me.dgdShiwakeDenpyo(i, "Key22").Value = Nothing
                    Me.dgdShiwakeDenpyo(i, "Key23").Value = Nothing
                    Me.dgdShiwakeDenpyo(i, "Key24").Value = Nothing

                    Me.dgdShiwakeDenpyo(i, "Key26").Value = Nothing

                    Me.dgdShiwakeDenpyo(i, "Key27").Value = Nothing
                    Me.dgdShiwakeDenpyo(i, "Key29").Value = Nothing
                Else
                    Dim seikyuKbnValue As Integer

                    ' Otherwise each side is trimmed. The input kbn is cleared when it shows
                    ' InputKbnZeigaiText, the seikyu kbn is cleared when it is 0, and Key15 or
                    ' Key24 is cleared when GetSeikyuKbn returns "2".
                    If Me.InputKbnZeigaiText.Equals(Me.dgdShiwakeDenpyo(i, "Key12").Text) Then
                        Me.dgdShiwakeDenpyo(i, "Key12").Value = Nothing
                    End If
                    ' The local value is kept after the cell is blanked, so the Key15 check still
                    ' uses the 0 that was read.
                    seikyuKbnValue = NullReplace.NInt(Me.dgdShiwakeDenpyo(i, "Key14").Value)
                    If seikyuKbnValue = 0 Then
                        Me.dgdShiwakeDenpyo(i, "Key14").Value = Nothing
                    End If
                    If "2".Equals(Me.GetSeikyuKbn(seikyuKbnValue)) Then
                        Me.dgdShiwakeDenpyo(i, "Key15").Value = Nothing
                    End If
                    If Me.InputKbnZeigaiText.Equals(Me.dgdShiwakeDenpyo(i, "Key21").Text) Then
                        Me.dgdShiwakeDenpyo(i, "Key21").Value = Nothing
                    End If
                    seikyuKbnValue = NullReplace.NInt(Me.dgdShiwakeDenpyo(i, "Key23").Value)
                    If seikyuKbnValue = 0 Then
                        Me.dgdShiwakeDenpyo(i, "Key23").Value = Nothing
                    End If
                    If "2".Equals(Me.GetSeikyuKbn(seikyuKbnValue)) Then
                        Me.dgdShiwakeDenpyo(i, "Key24").Value = Nothing
                    End If

                    '2013/08 請求区分未実施対応 --- start
                    '-- 入力エリアの位置に応じて伝票行の背景色を変化させる(カラー設定が入力エリアを同色にのとき)
                    If Not ds.C_ZaiTannitsuInfo(i).IsDenpyoDateNull AndAlso Me.ShiwakeInputBaseDataHolder.ShiwakeColor = "0" Then

                        '-- 請求区分Controlを取得する
                        Dim seikyuDataList As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
                        ' The seikyu kbn list is fetched once per dated grid row, and only when
                        ' ShiwakeColor is "0".
                        seikyuDataList = seikyuKbnLogicGW.GetSeikyuKbn(Me.UserContext, ds.C_ZaiTannitsuInfo(i).DenpyoDate, Me.BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide, Me.BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

                        '-- 借方について背景色変更
                        Dim karikataSeikyuKbnData As ZaiFwSeikyuKbnData
                        ' The first entry matching the debit seikyu kbn sets the Key15 color by
                        ' ControlKbn "1", "2" or "3". If no entry matches or another kbn is found,
                        ' the color stays at the default Color value from Nothing.
                        karikataSeikyuKbnData = seikyuDataList.FirstOrDefault(Function(data)
                                                                                  Return data.SeikyuKbn = ds.C_ZaiTannitsuInfo(i).KariSeikyuKbn
                                                                              End Function)
                        Dim karikataBackColor As System.Drawing.Color = Nothing
                        If karikataSeikyuKbnData IsNot Nothing Then
                            If karikataSeikyuKbnData.ControlKbn = "1" Then
                                karikataBackColor = System.Drawing.Color.FromArgb(&HFFFFFF00)
                            ElseIf karikataSeikyuKbnData.ControlKbn = "2" Then
                                karikataBackColor = System.Drawing.Color.FromArgb(&HFFFF8C00)
                            ElseIf karikataSeikyuKbnData.ControlKbn = "3" Then
                                karikataBackColor = System.Drawing.Color.FromArgb(&HFF9ACD32)
                            End If
                        End If

                        Me.dgdShiwakeDenpyo(i, "Key15").BackColor = karikataBackColor

                        '-- 貸方について背景色変更
                        Dim kasikataSeikyuKbnData As ZaiFwSeikyuKbnData
                        ' The same lookup on the credit seikyu kbn sets the color of Key24.
                        kasikataSeikyuKbnData = seikyuDataList.FirstOrDefault(Function(data)
                                                                                  Return data.SeikyuKbn = ds.C_ZaiTannitsuInfo(i).KashiSeikyuKbn
                                                                              End Function)
                        Dim kasikataBackColor As System.Drawing.Color = Nothing
                        If kasikataSeikyuKbnData IsNot Nothing Then
                            If kasikataSeikyuKbnData.ControlKbn = "1" Then
                                kasikataBackColor = System.Drawing.Color.FromArgb(&HFFFFFF00)
                            ElseIf kasikataSeikyuKbnData.ControlKbn = "2" Then
                                kasikataBackColor = System.Drawing.Color.FromArgb(&HFFFF8C00)
                            ElseIf kasikataSeikyuKbnData.ControlKbn = "3" Then
                                kasikataBackColor = System.Drawing.Color.FromArgb(&HFF9ACD32)
                            End If
                        End If

                        Me.dgdShiwakeDenpyo(i, "Key24").BackColor = kasikataBackColor

                    End If
                    '2013/08 請求区分未実施対応 --- end

                End If

            Next
        Else
            ' With an empty view, the scrollbar is zeroed and the grid is bound to the empty
            ' dataset with dispRowCount rows.
            DirectCast(Me.vsbDenpyoIchiran, Infragistics.Win.UltraWinScrollBar.UltraScrollBar).Maximum = 0
            Me.dgdShiwakeDenpyo.DataSource = ds.C_ZaiTannitsuInfo
            Me.dgdShiwakeDenpyo.MaxMRows = dispRowCount

            Me.dgdShiwakeDenpyo.Controller.InitCell()
        End If

        If isFixPos Then
            ' TopLeft moves to CurrentDenpyoIndex only when a full page still fits below it. For
            ' example, with 20 rows and 5 display rows, indexes up to 15 qualify.
            If Me.dgdShiwakeDenpyo.MaxMRows > 0 AndAlso dispRowCount > 0 AndAlso Me.CurrentDenpyoIndex <= Me.dgdShiwakeDenpyo.MaxMRows - dispRowCount Then
                Me.dgdShiwakeDenpyo.TopLeft = New Global.GrapeCity.Win.ElTabelle.MPosition(Me.CurrentDenpyoIndex, 0, 0)
            End If
        End If

        If isNowRedraw Then
            ' Painting is restored here only if it was on on entry.
            Me.dgdShiwakeDenpyo.Redraw = True
        End If

    End Sub

#End Region

End Class
