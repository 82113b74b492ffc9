' Extends the shared journal-entry base form with slip-date validation, slip-list filtering and
' grid binding for the month selection, and locking of all but one input item. Date validation
' sets the closing mark and the working date, may assign a new slip number when the month count
' changes, and settles the counterpart billing class before refreshing the tax and amount areas.
' Changing the ledger item rebuilds the data view, which FilterShiwakeDataView narrows through
' CreateFilter. ReBindShiwakeDenpyo then copies the window of rows ending at CurrentDenpyoIndex
' into the grid. SetUpFixKomoku and ReleaseFixKomoku must be called as a pair, sharing
' FixKomokuTargetControl.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.ユーザ管理.UI
Imports Jalnorex.Ixvorio.決算処理システム.ディビジョン
Imports Jalnorex.Ixvorio.Zai.ディビジョン
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.評価替システム.UI
Imports Jalnorex.Ixvorio.Framework.Exceptions
Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Foundation.Report
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Foundation.UI

Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region "フィールド・プロパティ"

#End Region

#Region "Validatedイベント・サブルーチン"

    ''' <summary>
    ''' Both flags default to True; callers pass False to skip numbering or to keep the closing mark
    ''' as it is.
    ''' </summary>
    Private Sub ValidatedDenpyoDate(Optional ByVal isAutoSaiban As Boolean = True,
                                    Optional ByVal isValidatedDate As Boolean = True)

        ' The counterpart billing class is read on entry, before anything below runs, so the
        ' Remarks check further down compares against the selection as it stood when validation
        ' began.
        Dim selectSeikyuKbnData As ZaiFwSeikyuKbnData = uclAitekataSeikyuKbn.GetSeikyuKbnData

        If isValidatedDate Then
            ' The closing mark is set for month 13, for the month-closing selector mode, or when
            ' an existing slip (not Insert mode) already has KessanKbn "1" or "2"; any other case
            ' clears it.
            If 13 = txtDenpyoDateMonth.CalculateValue OrElse
                GetsujiSelector1.ComboSelectItem.Equals(frmZaiSwShiwakeInputBase.ShoritsukiKbnStringGetsujiKessan) OrElse
                (CurrentInputAreaMode <> InputAreaMode.Insert AndAlso
                    Not IsNothing(CurrentShiwakeDenpyo) AndAlso
                    (CurrentShiwakeDenpyo.KessanKbn = "1" OrElse CurrentShiwakeDenpyo.KessanKbn = "2")) Then
                txtKessanKbn.Text = "決"
            Else
                txtKessanKbn.Text = String.Empty
            End If
        End If

        Dim dateErrCode As DenpyoDateErr
        dateErrCode = CheckDenpyoDate()
        Dim ValidDate As DateTime
        ' An invalid date falls back to the selector's To date, and a 1900/1/1 result from that
        ' falls back further to the client's fiscal year, so ValidDate is always set before the
        ' base form uses it.
        If dateErrCode = frmZaiSwShiwakeInputBase.DenpyoDateErr.InValid Then
            ValidDate = GetGetsujiSelectorToDate()

            If ValidDate = New DateTime(1900, 1, 1) Then
                ValidDate = UserContext.Komonsaki.ToJigyoNendo
            End If
        Else
            ValidDate = GetDenpyoDateNenGappi()
        End If

        Me.ValidDate = ValidDate

        ' Numbering runs only when the input setting is "1", the mode is Add or Insert, numbering
        ' was requested and the date is not invalid.
        If InputSetteiRow.SuitochoDenpyoNumberInputSettei = "1" Then
            ''伝票番号の自動採番
            If CurrentInputAreaMode = InputAreaMode.Add OrElse CurrentInputAreaMode = InputAreaMode.Insert Then
                If isAutoSaiban AndAlso dateErrCode <> frmZaiSwShiwakeInputBase.DenpyoDateErr.InValid Then

                    '変更後の月数を取得する
                    Dim curTsukisu As Integer = GetTsukisu(txtDenpyoDateMonth.CalculateValue, txtDenpyoDateDay.CalculateValue)
                    '変更前の月数を取得する
                    Dim preTsukisu As Integer = 0
                    ' For the first slip, preTsukisu stays 0 unless FromTsuki equals ToTsuki, so a
                    ' multi-month selection forces a new number whenever curTsukisu is not 0.
                    If IsNothing(PreShiwakeDenpyoNoDelete) Then
                        '1件目の場合、From月とTo月が同じなら変更後の月数とする
                        If FromTsuki = ToTsuki Then
                            ' Example: with From = To = 5 and a slip dated in month 5, both counts
                            ' match and the number is kept.
                            preTsukisu = curTsukisu '同じ月数　--> 番号振り直し無し
                        End If
                    Else
                        '2件目以降の場合、変更前伝票の月数を取得する
                        preTsukisu = GetTsukisu(PreShiwakeDenpyoNoDelete.DenpyoMonth, PreShiwakeDenpyoNoDelete.DenpyoDay)
                    End If

                    '月数が同じなら、採番を処理しない
                    If preTsukisu = curTsukisu Then
                        '何もしない
                    Else

                        ' Month 13 is passed through unchanged; any other date is converted to a
                        ' month index counted from ShiwakeInputStartMonth before the number is
                        ' requested.
                        Dim targetDate As Integer
                        If 13 = txtDenpyoDateMonth.CalculateValue Then
                            targetDate = 13
                        Else
                            targetDate = TsukisuCalcGW.ConvertNengetsuToTsukiDBLess(UserContext, ValidDate, ShiwakeInputStartMonth)
                        End If
                        ' Example: the previous slip's count was 4 and the new date gives 5, so a
                        ' fresh number for the new month replaces the one shown.
                        Dim num As Integer = CallDenpyoNumbering(targetDate)
                        txtDenpyoNumber.CalculateValue = num
                    End If
                End If
            End If
        End If

        '最後に選択された相手方勘定科目区分の取得に失敗した
        '場合は、相手方勘定科目区分マスタのデフォルト（優先順位最上位）を使用する
        If uclAitekataSeikyuKbn.DBValue Is DBNull.Value Then
            ' With no stored class, SeikyuKbnCheckToSet resolves it from the input, tax-rate and
            ' taxation controls, and the background colour is reset only when it reports a change.
            If SeikyuKbnCheckToSet(
                uclAitekataInputKbn,
                uclAitekataZeiritsuKbn,
                uclAitekataKazeiKbn,
                uclAitekataSeikyuKbn,
                selectSeikyuKbnData) Then

                SetSeikyuKbnBackColor("")

            End If
        Else
            ' When the stored code is found but its Remarks differ from the data read on entry,
            ' the code is written back and the colour reset; a missing match on either side leaves
            ' it alone.
            Dim validSeikyuKbnData As ZaiFwSeikyuKbnData = SeikyuKbnData.FirstOrDefault(Function(d) d.SeikyuKbn = uclAitekataSeikyuKbn.DBValue)
            If Not selectSeikyuKbnData Is Nothing AndAlso Not validSeikyuKbnData Is Nothing AndAlso validSeikyuKbnData.Remarks <> selectSeikyuKbnData.Remarks Then
                uclAitekataSeikyuKbn.DBValue = validSeikyuKbnData.SeikyuKbn
                SetSeikyuKbnBackColor("")
            End If
        End If


        ' The tax area and amount area are refreshed last because both depend on the date and
        ' billing class settled above.
        SetShohizeiInputArea()

        KingakuAreaControl(True)

    End Sub

#End Region

#Region "ナビゲータメソッド"

    ''' <summary>
    ''' Returns True as soon as a selected month among the 16 shown is in a state other than the
    ''' five listed; False when nothing is selected or every selected month is in one of those
    ''' states.
    ''' </summary>
    Private Function IsSelectedNoKakuteiTsuki() As Boolean
        ''フィルターボタンで決定済み以外の選択があれば True
        For intIndex As Integer = 1 To 16     '表示中の16ヶ月についてループ
            ' The five states below have empty branches, so those months are skipped and the loop
            ' continues.
            If Me(intIndex) = True Then
                Select Case GetsujiButtonDecisionState(intIndex)
                    Case Fw.UI.ZaiFwGetsujiSelector.TsukiState.Lock
                    Case Fw.UI.ZaiFwGetsujiSelector.TsukiState.ZenKessan
                    Case Fw.UI.ZaiFwGetsujiSelector.TsukiState.KessantiKariIkuseiZumi
                    Case Fw.UI.ZaiFwGetsujiSelector.TsukiState.KessantiIkuseiZumi
                    Case Fw.UI.ZaiFwGetsujiSelector.TsukiState.ZenjigyonendoKessantsuki
                    Case Else
                        Return True
                End Select
            End If
        Next
        Return False
    End Function

#End Region

#Region "アクティブコントロール関係・サブルーチン"

    ''' <summary>
    ''' Undoes SetUpFixKomoku: the stored target was never disabled there, so every other panel
    ''' control is re-enabled and the stored reference cleared before the input area is reset.
    ''' </summary>
    Protected Overrides Sub ReleaseFixKomoku()
        For Each ctrl As Control In pnlInputArea.Controls
            If ctrl IsNot FixKomokuTargetControl Then
                ctrl.Enabled = True
            End If
        Next
        FixKomokuTargetControl = Nothing

        ReSetInputArea(True)

        If Not IsNothing(CurrentShiwakeDenpyo) Then SetAdditionalInfoControl(CurrentShiwakeDenpyo.SerialNumber, lblAdditionalInfoInput)
        RefleshLinkByAitekataKamoku(False)

        SetActiveControlBackColor()

        If Me.ActiveControl IsNot txtDenpyoNumber Then
            ' The SF5 caption follows the active control's input setting, showing release when it
            ' is "1" and fix-copy otherwise; when the slip number box has focus the key is left
            ' untouched.
            If GetInputSettei(Me.ActiveControl).Equals("1") Then
                SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF5Key, frmZaiSwShiwakeInputBase.SF5KeyDispRelease)
            Else
                SetFunction(frmZaiSwShiwakeInputBase.FunctionType.SF5Key, frmZaiSwShiwakeInputBase.SF5KeyDispFixCopy)
            End If
        End If

        ' With no open month selected, F5 and SF8 are cleared; otherwise SF8 is offered only for
        ' sort number "0", and F5 (recovery label for a deleted slip) only outside Add and Insert
        ' modes.
        If Not IsSelectedNoKakuteiTsuki() Then
            ClearFunction(FunctionType.F5Key)
            ClearFunction(FunctionType.SF8Key)
        Else
            If ShiwakeSortNumber.Equals("0") Then
                SetFunction(FunctionType.SF8Key, "")
            Else
                ClearFunction(FunctionType.SF8Key)
            End If

            If Not (CurrentInputAreaMode = InputAreaMode.Add OrElse
                CurrentInputAreaMode = InputAreaMode.Insert) Then
                If Not IsNothing(CurrentShiwakeDenpyo) AndAlso CurrentShiwakeDenpyo.DeleteKbn Then
                    SetFunction(FunctionType.F5Key, F5KeyDispRecovery)
                Else
                    SetFunction(FunctionType.F5Key, "")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Disables every panel control except the target and records it in FixKomokuTargetControl,
    ''' which ReleaseFixKomoku relies on to restore the panel.
    ''' </summary>
    Protected Overrides Sub SetUpFixKomoku(ByVal targetCtrl As Control)
        For Each ctrl As Control In pnlInputArea.Controls
            If ctrl IsNot targetCtrl Then
                'targetCtrl以外を使用不可とする
                ctrl.Enabled = False
            End If
        Next
        ' The in-house transaction box and checkbox take the form colour or the system control
        ' colour so their look matches the disabled panel.
        If isFormColorChange Then
            linNaibuTorihikiKbnBox.BackColor = formBackColor
            chkNaibuTorihikiKbn.BackColor = formBackColor
        Else
            linNaibuTorihikiKbnBox.BackColor = SystemColors.Control
            chkNaibuTorihikiKbn.BackColor = SystemColors.Control
        End If
        FixKomokuTargetControl = targetCtrl
        SetActiveControlBackColor()
        ' F5, SF5 and SF8 are cleared while an item is fixed; ReleaseFixKomoku sets them again.
        ClearFunction(FunctionType.F5Key)
        ClearFunction(FunctionType.SF5Key)
        ClearFunction(FunctionType.SF8Key)
    End Sub

#End Region

#Region "イメージ関連サブルーチン"

    Protected Overrides Sub ChangeImplantGuideArea(ByVal isVisible As Boolean)
        ' Nothing happens when the flag is unchanged; otherwise the grid is rebuilt with redraw
        ' suspended, keeping its current scroll position.
        If Not UseImplantGuideArea.Equals(isVisible) Then
            SetSheetRedraw(False)
            UseImplantGuideArea = isVisible
            ReBindShiwakeDenpyo(True)
            SetSheetRedraw(True)
        End If
    End Sub

#End Region

#Region "DB表示関係サブルーチン"

    ''' <summary>
    ''' 表示行数を取得する
    ''' </summary>
    ''' <returns>表示行数</returns>
    ''' <remarks></remarks>
    Private Function GetDispRowCount() As Integer
        ' Integer division drops a partly visible row: a height of 305 with MRowHeight 30 gives 10
        ' rows.
        Return (dgdShiwakeDenpyo.Size.Height \ MRowHeight)
    End Function

#End Region

#Region "起動方法用処理サブルーチン"

    ''' <summary>
    ''' Reloads the slip list for the current month selection and ledger item, choosing between an
    ''' empty list and a populated one.
    ''' </summary>
    Private Sub ChangeChoboKamoku()
        InitJishoInyo()

        ' With no month selected or no ledger item input, continuous search is disabled, the list
        ' emptied and focus moved to the month selector.
        If 0 = GetsujiSelector1.GetSelectedCount OrElse Not IsChoboKamokuInput() Then
            mnuZaiShiwakeMenu.MenuEnabled("mnuSwRenzokuSearch", False)
            ShiwakeDataView = Nothing
            ReBindShiwakeDenpyo(False)
            InitInputArea()

            If 0 = GetsujiSelector1.GetSelectedCount Then
                GetsujiSelector1.Select()
                If Me.ActiveControl Is Me.GetsujiSelector1 Then
                    Me.GetsujiSelector1.Focus()
                End If
            End If

            InitFunctionKey()
        Else
            mnuZaiShiwakeMenu.MenuEnabled("mnuSwRenzokuSearch", True)
            ReSetShiwakeDataView()
            InitInputArea()

            ' A rebuilt view can still leave the input area disabled, in which case the list is
            ' emptied again.
            If CurrentInputAreaMode = InputAreaMode.Disabled Then
                ShiwakeDataView = Nothing
                ReBindShiwakeDenpyo(False)
            Else
                SelectFirstInputControl()
                ' When an open month is selected the list scrolls to the last position, otherwise
                ' one position earlier.
                If IsSelectedNoKakuteiTsuki() Then
                    ScrollDenpyo(vsbDenpyoIchiran.Maximum)
                Else
                    ScrollDenpyo(vsbDenpyoIchiran.Maximum - 1)
                End If

                ' The first input control is selected again after scrolling, and
                ' isChangeChoboKamoku records that the ledger item change has completed.
                SelectFirstInputControl()
                isChangeChoboKamoku = True

            End If

            InitFunctionKey()
        End If

    End Sub

#End Region

#Region "起動用データ取得呼出し関数"

    Private Sub FilterShiwakeDataView()
        ' Rows with ChoboUIKanriID -1 pass whatever the date and closing filter says; the current
        ' position then moves to the end of the filtered rows.
        If ShiwakeDataView Is Nothing Then Exit Sub
        Dim sb As Text.StringBuilder = CreateFilter()
        ShiwakeDataView.RowFilter = "ChoboUIKanriID = -1 OR ( " & sb.ToString & " )"
        CurrentDenpyoIndex = ShiwakeDataView.Count()
        vsbDenpyoIchiran.Maximum = ShiwakeDataView.Count - 1
    End Sub

    ''' <summary>
    ''' Builds a RowFilter for dates from 00:00:00 on the selector's From date through 23:59:59 on
    ''' its To date, then adds a KessanKbn clause chosen by the selector mode and month 13.
    ''' </summary>
    Private Function CreateFilter() As Text.StringBuilder
        Dim sb As New Text.StringBuilder(
           String.Format(
              "'{0}' <= DenpyoDate AND DenpyoDate <= '{1}'",
              GetGetsujiSelectorFromDate().ToString("yyyy/MM/dd 00:00:00"),
              GetGetsujiSelectorToDate().ToString("yyyy/MM/dd 23:59:59")
           )
        )
        ' Example: in monthly mode without month 13 selected, only KessanKbn '0' or '1' pass; with
        ' month 13 as both From and To, only '2' passes; otherwise all three pass.
        If GetsujiSelector1.ComboSelectItem.Equals(frmZaiSwShiwakeInputBase.ShoritsukiKbnStringGetsuji) Then
            If Not GetsujiSelector1.Button13SelectState Then
                sb.Append(" AND (KessanKbn = '0' OR KessanKbn = '1')")
            Else
                If FromTsuki.Equals(13) AndAlso ToTsuki.Equals(13) Then
                    sb.Append(" AND KessanKbn = '2'")
                Else
                    sb.Append(" AND (KessanKbn = '0' OR KessanKbn = '1' OR KessanKbn = '2')")
                End If
            End If
        ElseIf GetsujiSelector1.ComboSelectItem.Equals(frmZaiSwShiwakeInputBase.ShoritsukiKbnStringGetsujiKessan) Then
            If Not GetsujiSelector1.Button13SelectState Then
                sb.Append(" AND KessanKbn = '1'")
            Else
                If FromTsuki.Equals(13) AndAlso ToTsuki.Equals(13) Then
                    sb.Append(" AND KessanKbn = '2'")
                Else
                    sb.Append(" AND (KessanKbn = '1' OR KessanKbn = '2')")
                End If
            End If
        ElseIf GetsujiSelector1.ComboSelectItem.Equals(frmZaiSwShiwakeInputBase.ShoritsukiKbnStringNenji) Then
            If FromTsuki.Equals(13) AndAlso ToTsuki.Equals(13) Then
                sb.Append(" AND KessanKbn = '2'")
            Else
                sb.Append(" AND (KessanKbn = '0' OR KessanKbn = '1' OR KessanKbn = '2')")
            End If
        End If

        Return sb
    End Function

#End Region

#Region "SpreadDB再表示サブルーチン"

    ''' <summary>
    ''' Rebinds the grid with the rows ending at CurrentDenpyoIndex, padded with blank rows at the
    ''' top, then sets per-row marks, colours and amounts.
    ''' </summary>
    Protected Overrides Sub ReBindShiwakeDenpyo(Optional ByVal isFixPos As Boolean = False)
        If Not IsReBindEnable Then Exit Sub
        dgdShiwakeDenpyo.ViewMode = CType(4, GrapeCity.Win.ElTabelle.MViewMode) 'マルチ行ビュー・モードに指定する
        dgdShiwakeDenpyo.KeepHighlighted = False

        Dim CurrentCount As Integer
        ' Redraw is turned back on at the end only if it was on at entry, so a caller that
        ' suspended drawing keeps control of it.
        Dim isSheetRedraw As Boolean = dgdShiwakeDenpyo.Redraw
        If isSheetRedraw Then
            dgdShiwakeDenpyo.Redraw = False
        End If

        CurrentCount = GetDispRowCount() '現在の表示行数を求める

        'データの再描画
        dgdShiwakeDenpyo.Controller.ClearData()
        Dim ds As New CZaiChoboInfoData

        ''prevent unexpected change of Primarykey
        ds.C_ZaiChoboInfo.PrimaryKey = Nothing
        ' Blank padding rows carry no ChoboUIKanriID, so the column must accept null.
        ds.C_ZaiChoboInfo.Columns("ChoboUIKanriID").AllowDBNull = True

        If ShiwakeDataView Is Nothing OrElse ShiwakeDataView.Count = 0 Then
            vsbDenpyoIchiran.Maximum = 0

            dgdShiwakeDenpyo.DataSource = ds.C_ZaiChoboInfo
            dgdShiwakeDenpyo.MaxMRows = CurrentCount
            dgdShiwakeDenpyo.Controller.InitCell()
        Else
            vsbDenpyoIchiran.Maximum = ShiwakeDataView.Count - 1
            ' Example: with 10 display rows and CurrentDenpyoIndex 4, startRowIndex is -6, so six
            ' blank rows are added and rows 0 to 3 imported; with index 25 of 30, rows 15 to 24
            ' are imported.
            If CurrentDenpyoIndex > ShiwakeDataView.Count Then
                CurrentDenpyoIndex = ShiwakeDataView.Count
            End If
            Dim startRowIndex As Integer = CurrentDenpyoIndex - CurrentCount
            '表示行数に満たない分は空行を先頭に追加する
            If startRowIndex < 0 Then
                For loopIndex As Integer = 0 To startRowIndex * -1 - 1
                    ds.C_ZaiChoboInfo.Rows.Add(ds.C_ZaiChoboInfo.NewC_ZaiChoboInfoRow)
                Next
                startRowIndex = 0
            End If

            For index As Integer = startRowIndex To CurrentDenpyoIndex - 1
                ds.C_ZaiChoboInfo.ImportRow(ShiwakeDataView.Item(index).Row)
            Next
            dgdShiwakeDenpyo.DataSource = ds.C_ZaiChoboInfo
            dgdShiwakeDenpyo.Controller.InitCell()

            Dim IsShiwakeRowKbn As Boolean =
                BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1")
            Dim choboUchiwakeTsukisu As List(Of Integer) = New List(Of Integer)
            ' Months 1 to 16 whose unfixed lock has changed are gathered so each row's month can
            ' be checked against them below.
            For intIndex As Integer = 1 To 16
                If GetChangeUnFixLock(intIndex) Then
                    choboUchiwakeTsukisu.Add(intIndex)
                End If
            Next
            For intRow As Integer = 0 To dgdShiwakeDenpyo.MaxMRows - 1
                ' Rows whose first cell shows the delete mark get a red background.
                If "削".Equals(dgdShiwakeDenpyo(intRow, 0, 0).Text) Then
                    dgdShiwakeDenpyo.Controller.SetCellBackColor(New GrapeCity.Win.ElTabelle.MPosition(intRow, 0, 0), Color.Red)
                End If

                ' Additional-info marks go to column Key3_3 for row layout "0", or are drawn at
                ' cell (row, 12, 2) for layout "1".
                Dim r As frmZaiSwShiwakeInputBase.AdditionalInfoResult = GetAdditionalInfoType(ds.C_ZaiChoboInfo(intRow).SerialNumber)
                If r.InfoType <> frmZaiSwShiwakeInputBase.AdditionalInfoType.None Then
                    If BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("0") Then
                        dgdShiwakeDenpyo(intRow, "Key3_3").Value = CInt(r.InfoType)
                    ElseIf BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn.Equals("1") Then
                        SetShiwakeListAdditionalInfo(dgdShiwakeDenpyo, New GrapeCity.Win.ElTabelle.MPosition(intRow, 12, 2), r)
                    End If
                End If

                ' Outside the monthly period type the row's month is shifted by 13, so month 3
                ' becomes 16 before the lock and other-user checks.
                Dim tsuki As Integer = ds.C_ZaiChoboInfo(intRow).Tsukisu + If(KiKbn = Fw.Data.ZaiFwConst.KiKbn.Tsuki, 0, 13)
                ' Key1 is set to "1" when the month is used by another user, the slip is deleted,
                ' the date is confirmed, or the month is in the changed-lock list; only layout "1"
                ' rows with a month above 0 are touched.
                If IsShiwakeRowKbn AndAlso ds.C_ZaiChoboInfo(intRow).Tsukisu > 0 Then
                    If GetUseOtherUserFlg(tsuki) _
                        OrElse ds.C_ZaiChoboInfo(intRow).DeleteKbn _
                        OrElse TsukisuCalcGW.IsKakuteiGappiDBLess2(UserContext, KiKbn, ds.C_ZaiChoboInfo(intRow).Tsukisu, ShiwakeKakuteiTsukiData) _
                        OrElse choboUchiwakeTsukisu.Contains(tsuki) Then
                        dgdShiwakeDenpyo(intRow, "Key1").Value = "1"
                    Else
                        dgdShiwakeDenpyo(intRow, "Key1").Value = String.Empty
                    End If

                End If

                ' A null slip date is checked as DateTime.MinValue; when consumption tax does not
                ' apply, all tax columns are blanked.
                If IsUseShohizei(If(Not ds.C_ZaiChoboInfo(intRow).IsDenpyoDateNull, ds.C_ZaiChoboInfo(intRow).DenpyoDate, DateTime.MinValue)) = False Then
                    dgdShiwakeDenpyo(intRow, "Key12").Value = Nothing
                    dgdShiwakeDenpyo(intRow, "Key13").Value = Nothing
                    dgdShiwakeDenpyo(intRow, "Key14").Value = Nothing
                    dgdShiwakeDenpyo(intRow, "Key15").Value = Nothing
                    dgdShiwakeDenpyo(intRow, "Key17").Value = Nothing
                Else
                    ' Tax-exempt input class text, a zero billing class, and a billing class whose
                    ' class code is "2" are each shown blank rather than as a value.
                    If (InputKbnZeigaiText.Equals(dgdShiwakeDenpyo(intRow, "Key12").Text)) Then
                        dgdShiwakeDenpyo(intRow, "Key12").Value = Nothing
                    End If

                    Dim objSeikyuKbn As Integer = NullReplace.NInt(dgdShiwakeDenpyo(intRow, "Key14").Value)
                    If objSeikyuKbn = 0 Then
                        dgdShiwakeDenpyo(intRow, "Key14").Value = Nothing
                    End If

                    If "2".Equals(GetSeikyuKbn(objSeikyuKbn)) Then
                        dgdShiwakeDenpyo(intRow, "Key15").Value = Nothing
                    End If

                    ' Background colouring only runs for dated rows when the colour setting is
                    ' "0", using the billing class list valid on the slip's date.
                    If Not ds.C_ZaiChoboInfo(intRow).IsDenpyoDateNull AndAlso
                        ShiwakeInputBaseDataHolder.ShiwakeColor = "0" Then

                        Dim seikyuKbnLgData As ReadOnlyCollection(Of ZaiFwSeikyuKbnData) = seikyuKbnLogicGW.GetSeikyuKbn(UserContext,
                                ds.C_ZaiChoboInfo(intRow).DenpyoDate,
                                BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiOutSide,
                                BasicInfoData.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)

                        Dim sdt As ZaiFwSeikyuKbnData = seikyuKbnLgData.FirstOrDefault(Function(d) d.SeikyuKbn = ds.C_ZaiChoboInfo(intRow).AiteSeikyuKbn)
                        ' Each ControlKbn of "1", "2" or "3" gets its own colour; a class not
                        ' found or any other ControlKbn leaves the default colour.
                        Dim cellBackColor As Color = Nothing
                        If Not sdt Is Nothing Then
                            '入金、出金カラムの背景色を設定
                            If "1" = sdt.ControlKbn Then
                                cellBackColor = Color.FromArgb(255, Color.FromArgb(16776960))
                            ElseIf "2" = sdt.ControlKbn Then
                                cellBackColor = Color.FromArgb(255, Color.FromArgb(16747520))
                            ElseIf "3" = sdt.ControlKbn Then
                                cellBackColor = Color.FromArgb(255, Color.FromArgb(10145074))
                            End If
                        End If
                        dgdShiwakeDenpyo(intRow, "Key15").BackColor = cellBackColor

                        ' Example: a counterpart input class "1" row with deposit 10000 and tax
                        ' 1000 shows 11000 when the tax slip is omitted or ControlKbn is "2"; a
                        ' null amount is left as bound.
                        If ds.C_ZaiChoboInfo(intRow).AiteInputKbn = "1" AndAlso ((ds.C_ZaiChoboInfo(intRow).IsZeigakuDenpyoOmit OrElse (Not sdt Is Nothing AndAlso "2" = sdt.ControlKbn))) Then
                            '入金、出金時、消費税金額を含めて表示
                            If Not ds.C_ZaiChoboInfo(intRow).IsNyukinKingakuNull Then
                                dgdShiwakeDenpyo(intRow, "Key20").Value =
                                   ds.C_ZaiChoboInfo(intRow).NyukinKingaku +
                                   ds.C_ZaiChoboInfo(intRow).ShohizeiKingaku
                            End If

                            If Not ds.C_ZaiChoboInfo(intRow).IsShukkinKingakuNull Then
                                dgdShiwakeDenpyo(intRow, "Key21").Value =
                                   ds.C_ZaiChoboInfo(intRow).ShukkinKingaku +
                                   ds.C_ZaiChoboInfo(intRow).ShohizeiKingaku
                            End If

                        End If

                    End If
                End If
            Next

        End If

        If isFixPos Then
            ' Scrolls the top row to CurrentDenpyoIndex - 1 only while that still leaves a full
            ' page below: with 10 rows shown and 10 bound, only index 1 qualifies, giving top row
            ' 0.
            If 0 < dgdShiwakeDenpyo.MaxMRows AndAlso
                0 < CurrentCount AndAlso
                0 < CurrentDenpyoIndex AndAlso
                CurrentDenpyoIndex - 1 <= dgdShiwakeDenpyo.MaxMRows - CurrentCount Then
                dgdShiwakeDenpyo.TopLeft = New GrapeCity.Win.ElTabelle.MPosition(CurrentDenpyoIndex - 1, 0, 0)
            End If
        End If

        If isSheetRedraw Then
            dgdShiwakeDenpyo.Redraw = True
        End If
    End Sub

#End Region


End Class
