' Partial form code that moves department-by-account balance data between the on-screen sheets,
' the shared cKamokuZandakaData table, and the data sent to the business logic gateway. Most mode
' and selection changes (input style, period class, input unit) follow the same order: write the
' visible sheet back into cKamokuZandakaData, set isModified if the sheet differs, re-run
' SetDrawPattern, then redraw whichever grid is visible, or clear the sheet when there is no table
' or no rows. ChangeKikbn is the path that saves: when isModified is set it calls
' UpdateBumonKamokuZandaka. That method builds one M_ZaiBumonKamokuZandaka row per account with a
' nonzero tested amount, folds haifuKeisanSetTsukisu into the basic info and hands ResultData to
' the gateway. isModified, haifuKeisanSetTsukisu, beforeBumonNaibuID and the saved combo index and
' elapsed month are form state shared across these methods.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonZandakaData

Partial Public Class frmZaiBmZandakaInput
    Inherits Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwFormBase

#Region "新規作成部分"
#Region "メソッド"
    ''' <summary>
    ''' 部門別科目残高(月別,年間,累計)を更新します。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateBumonKamokuZandaka()
        ' The period class is read from the combo box at call time, so the combo must still show
        ' the period being saved; ChangeKikbn resets it to the previous index before calling here
        ' for this reason.
        Dim kikbn As Integer = DirectCast(cboKiKbn.SelectedItem.Value, Integer)
        ResultData.KiKbn = kikbn

        ' A beforeBumonNaibuID of -1 means no earlier department is held, so the department in the
        ' code control is used; otherwise the held ID is written to ResultData.
        If beforeBumonNaibuID.Equals(-1) Then
            ResultData.BumonNaibuID = Me.uclBumonCode.GetBumonNaibuID
        Else
            ResultData.BumonNaibuID = beforeBumonNaibuID
        End If

        Dim bumonKamokuZandakaData As ZaiBumonKamokuZandakaData
        Dim M_ZaiBumonKamokuZandakaRow As ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow
        ' A fresh data set is built on every call and filled only with rows that have amounts;
        ' nothing from an earlier call is carried over.
        bumonKamokuZandakaData = New ZaiBumonKamokuZandakaData

        '①部門別科目残高取得
        Dim logicGW As ZaiBmZandakaInputBusinessLogicGW

        ' The first and last amount columns are found by name, and every column lying between them
        ' in table order is scanned below. If either name is absent, its index stays 0.
        Dim startIndex As Integer = 0
        Dim endIndex As Integer = 0
        For startChk As Integer = 0 To Me.cKamokuZandakaData.C_ZaiBumonZandaka.Columns.Count - 1
            If Me.cKamokuZandakaData.C_ZaiBumonZandaka.Columns(startChk).ColumnName.Equals("KarikataHasseiGaku1KessanNashi") Then
                startIndex = startChk
            ElseIf Me.cKamokuZandakaData.C_ZaiBumonZandaka.Columns(startChk).ColumnName.Equals("HaifuRuikeiGaku13") Then
                endIndex = startChk
            End If
        Next

        'DTO→DTO
        For Each record As C_ZaiBumonZandakaRow In Me.cKamokuZandakaData.C_ZaiBumonZandaka

            Dim zandakaAru As Boolean = False
            ' 残高がある場合
            For column As Integer = startIndex To endIndex

                ' A column is skipped in this test when its name starts with Zandaka or
                ' HasseiGaku, or contains KessanNashi anywhere. For example,
                ' KarikataHasseiGaku1KessanNashi is skipped, while KarikataHasseiGaku1 starts with
                ' Karikata and is tested.
                If Not _
                    (Me.cKamokuZandakaData.C_ZaiBumonZandaka.Columns(column).ColumnName.IndexOf("Zandaka") = 0 OrElse Me.cKamokuZandakaData.C_ZaiBumonZandaka.Columns(column).ColumnName.IndexOf("HasseiGaku") = 0 OrElse Me.cKamokuZandakaData.C_ZaiBumonZandaka.Columns(column).ColumnName.IndexOf("KessanNashi") >= 0) Then

                    ' DBNull and zero both count as no balance; the first nonzero tested value
                    ' marks the account and stops the scan for that record.
                    If Not IsDBNull(record(column)) Then
                        If Not Framework.Library.NullReplace.NDec(record(column)) = 0 Then
                            zandakaAru = True
                            Exit For
                        End If
                    End If
                End If
            Next

            ' Accounts with no nonzero tested amount get no row at all, so they are left out of
            ' the data sent rather than stored as zeros.
            If zandakaAru = True Then
                ' The row key is the office and client from the user context, the department and
                ' account from the sheet record, and the period class read at the start.
                M_ZaiBumonKamokuZandakaRow = bumonKamokuZandakaData.M_ZaiBumonKamokuZandaka.NewM_ZaiBumonKamokuZandakaRow()

                'キー
                M_ZaiBumonKamokuZandakaRow.JimushoID = MyBase.UserContext.JimushoID
                M_ZaiBumonKamokuZandakaRow.NaibuID = MyBase.UserContext.Komonsaki.NaibuID
                M_ZaiBumonKamokuZandakaRow.NBumonNaibuID = record.NBumonNaibuID
                M_ZaiBumonKamokuZandakaRow.NKamokuNaibuID = record.NKamokuNaibuID
                M_ZaiBumonKamokuZandakaRow.NKiKbn = kikbn


                'データ
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku1KessanNashi = CutData(record.NKarikataHasseiGaku1KessanNashi)
                ' Each debit and credit amount for slots 1 to 13 passes through CutData before it
                ' is copied, first the KessanNashi set and then the plain set, in the same
                ' debit/credit pair order.
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku1KessanNashi = CutData(record.NKashikataHasseiGaku1KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku2KessanNashi = CutData(record.NKarikataHasseiGaku2KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku2KessanNashi = CutData(record.NKashikataHasseiGaku2KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku3KessanNashi = CutData(record.NKarikataHasseiGaku3KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku3KessanNashi = CutData(record.NKashikataHasseiGaku3KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku4KessanNashi = CutData(record.NKarikataHasseiGaku4KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku4KessanNashi = CutData(record.NKashikataHasseiGaku4KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku5KessanNashi = CutData(record.NKarikataHasseiGaku5KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku5KessanNashi = CutData(record.NKashikataHasseiGaku5KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku6KessanNashi = CutData(record.NKarikataHasseiGaku6KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku6KessanNashi = CutData(record.NKashikataHasseiGaku6KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku7KessanNashi = CutData(record.NKarikataHasseiGaku7KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku7KessanNashi = CutData(record.NKashikataHasseiGaku7KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku8KessanNashi = CutData(record.NKarikataHasseiGaku8KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku8KessanNashi = CutData(record.NKashikataHasseiGaku8KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku9KessanNashi = CutData(record.NKarikataHasseiGaku9KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku9KessanNashi = CutData(record.NKashikataHasseiGaku9KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku10KessanNashi = CutData(record.NKarikataHasseiGaku10KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku10KessanNashi = CutData(record.NKashikataHasseiGaku10KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku11KessanNashi = CutData(record.NKarikataHasseiGaku11KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku11KessanNashi = CutData(record.NKashikataHasseiGaku11KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku12KessanNashi = CutData(record.NKarikataHasseiGaku12KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku12KessanNashi = CutData(record.NKashikataHasseiGaku12KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku13KessanNashi = CutData(record.NKarikataHasseiGaku13KessanNashi)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku13KessanNashi = CutData(record.NKashikataHasseiGaku13KessanNashi)

                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku1 = CutData(record.NKarikataHasseiGaku1)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku1 = CutData(record.NKashikataHasseiGaku1)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku2 = CutData(record.NKarikataHasseiGaku2)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku2 = CutData(record.NKashikataHasseiGaku2)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku3 = CutData(record.NKarikataHasseiGaku3)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku3 = CutData(record.NKashikataHasseiGaku3)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku4 = CutData(record.NKarikataHasseiGaku4)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku4 = CutData(record.NKashikataHasseiGaku4)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku5 = CutData(record.NKarikataHasseiGaku5)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku5 = CutData(record.NKashikataHasseiGaku5)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku6 = CutData(record.NKarikataHasseiGaku6)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku6 = CutData(record.NKashikataHasseiGaku6)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku7 = CutData(record.NKarikataHasseiGaku7)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku7 = CutData(record.NKashikataHasseiGaku7)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku8 = CutData(record.NKarikataHasseiGaku8)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku8 = CutData(record.NKashikataHasseiGaku8)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku9 = CutData(record.NKarikataHasseiGaku9)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku9 = CutData(record.NKashikataHasseiGaku9)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku10 = CutData(record.NKarikataHasseiGaku10)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku10 = CutData(record.NKashikataHasseiGaku10)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku11 = CutData(record.NKarikataHasseiGaku11)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku11 = CutData(record.NKashikataHasseiGaku11)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku12 = CutData(record.NKarikataHasseiGaku12)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku12 = CutData(record.NKashikataHasseiGaku12)
                M_ZaiBumonKamokuZandakaRow.NKarikataHasseiGaku13 = CutData(record.NKarikataHasseiGaku13)
                M_ZaiBumonKamokuZandakaRow.NKashikataHasseiGaku13 = CutData(record.NKashikataHasseiGaku13)

                ' The row only joins the table here, after every key and amount field has been
                ' set.
                bumonKamokuZandakaData.M_ZaiBumonKamokuZandaka.AddM_ZaiBumonKamokuZandakaRow(M_ZaiBumonKamokuZandakaRow)
            End If

        Next

        ' The balance data is attached before the basic-info adjustment below; both travel to the
        ' gateway in the same ResultData.
        ResultData.BumonKamokuZandakaData = bumonKamokuZandakaData

        '配賦計算月基準の年次編集
        If haifuKeisanSetTsukisu <> -1 Then
            ' The month value acts as a running minimum, with 0 meaning not set. For example,
            ' stored 0 and set 3 gives 3; stored 5 and set 3 gives 3; stored 2 and set 3 leaves 2.
            If ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKbn = 0 Then
                ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKbn = haifuKeisanSetTsukisu
            Else
                If haifuKeisanSetTsukisu < ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKbn Then
                    ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKbn = haifuKeisanSetTsukisu
                End If
            End If
            ' The same minimum rule applies to the KessanNashi month, independently of the field
            ' above.
            If ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKessanNashiKbn = 0 Then
                ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKessanNashiKbn = haifuKeisanSetTsukisu
            Else
                If haifuKeisanSetTsukisu < ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKessanNashiKbn Then
                    ResultData.BasicInfoData.M_ZaiBasicInfo.Item(0).HaifuKeisanTokiKessanNashiKbn = haifuKeisanSetTsukisu
                End If
            End If
        End If

        logicGW = New ZaiBmZandakaInputBusinessLogicGW

        ' The user context and the whole ResultData (period class, department, balances and basic
        ' info) are passed in a single call.
        logicGW.SetData(MyBase.UserContext, ResultData)

        ' The value is reset to -1 so that the next save leaves the basic-info months alone unless
        ' haifuKeisanSetTsukisu is set again.
        haifuKeisanSetTsukisu = -1

    End Sub
    ''' <summary>
    ''' Sets which way Enter moves in the visible sheet: down when optCursorIdoSettei0 is checked,
    ''' right otherwise. Nothing changes while the cursor-setting panel is hidden, which
    ''' SetInputStyle hides in monthly mode.
    ''' </summary>
    Private Sub CursorIdoSettei()
        If pnlCursorIdoSettei.Visible = True Then
            If dgdBumonKamokuZandakaTsuki.Visible = True Then
                If optCursorIdoSettei0.Checked Then
                    shtBumonKamokuZandakaTsuki.EnterMoveDirection = JalnorexSheetEx.Direction.Down
                Else
                    shtBumonKamokuZandakaTsuki.EnterMoveDirection = JalnorexSheetEx.Direction.Right
                End If
            ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                If optCursorIdoSettei0.Checked Then
                    shtBumonKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.Down
                Else
                    shtBumonKamokuZandakaRengetsu.EnterMoveDirection = JalnorexSheetEx.Direction.Right
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switches between the monthly grid (True) and the cumulative grid (False). Edits in the grid
    ''' being hidden are first written back into cKamokuZandakaData, because the two grids cover
    ''' different input ranges and would otherwise lose them.
    ''' </summary>
    Private Sub SetInputStyle(ByVal isTsukiBetsu As Boolean)
        '月別、累計残高使用時、※入力範囲が変わるため一旦データの保持をする。
        If Not (Me.cKamokuZandakaData Is Nothing) Then
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then
                    WriteTsukiToCZaiBumonZandaka()

                    ' Because of the short-circuit, the compare only runs while isModified is
                    ' False. The flag only goes from False to True here and stays set until
                    ' ChangeKikbn saves and clears it.
                    If (Not isModified AndAlso IsModifiedTsuki()) Then
                        isModified = True
                    End If
                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                    WriteRengetsuToCZaiBumonZandakaData()

                    If (Not isModified AndAlso IsModifiedRengetsu()) Then
                        isModified = True
                    End If
                End If
            End If
        End If

        '月別
        dgdBumonKamokuZandakaTsuki.Visible = isTsukiBetsu
        ' Monthly mode checks optInputTanni1 but leaves the enabled state of the elapsed-month and
        ' input-unit controls as it was.
        If isTsukiBetsu = True Then
            optInputTanni1.Checked = isTsukiBetsu
        End If

        '累計
        dgdBumonKamokuZandakaRengetsu.Visible = Not isTsukiBetsu
        uclCursorIdoSettei.Visible = Not isTsukiBetsu
        pnlCursorIdoSettei.Visible = Not isTsukiBetsu

        '経過月
        If isTsukiBetsu = False Then
            ' Cumulative mode disables the elapsed-month input and its unit label, and enables the
            ' input-unit panel and both of its options.
            uclKeikaTsuki.Enabled = isTsukiBetsu
            lblKeikaTsukiTanni.Enabled = isTsukiBetsu
            pnlInputTanni.Enabled = Not (isTsukiBetsu)
            optInputTanni0.Enabled = Not (isTsukiBetsu)
            optInputTanni1.Enabled = Not (isTsukiBetsu)
        End If

        ' The draw pattern is applied after the visibility changes, since the redraw below picks
        ' its grid by Visible.
        SetDrawPattern()

        ' With no table, or a table with zero rows, the sheet is cleared instead of drawn.
        If Not Me.cKamokuZandakaData Is Nothing Then
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then
                    DrawKamokuZandakaTsuki()
                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                    DrawKamokuZandakaRengetsu()
                End If
            Else
                ClearSheet()
            End If
        Else
            ClearSheet()
        End If

    End Sub

    ''' <summary>
    ''' 期区分が変更されたとき、共通処理を実施します。共通処理には他の処理も含まれます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeKikbn()

        ' Reselecting the index already held in kiKbnSelectIndexTaihi is not treated as a change.
        If cboKiKbn.SelectedIndex = kiKbnSelectIndexTaihi Then Exit Sub
        ' Nothing is done while the cumulative sheet is disabled and the monthly sheet is hidden.
        If Not shtBumonKamokuZandakaRengetsu.Enabled AndAlso Not shtBumonKamokuZandakaTsuki.Visible Then Exit Sub

        ' The newly chosen index is kept, and the combo is put back on the previous index before
        ' anything is saved, because UpdateBumonKamokuZandaka reads the period class from the
        ' combo. If setting the index re-enters this method, the first guard returns at once.
        Dim kikbnIndex As Integer = cboKiKbn.SelectedIndex


        ''前期選択とした場合の残高データを取得する
        cboKiKbn.SelectedIndex = kiKbnSelectIndexTaihi

        If Not Me.cKamokuZandakaData Is Nothing Then
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then
                    WriteTsukiToCZaiBumonZandaka()

                    If (Not isModified AndAlso IsModifiedTsuki()) Then
                        isModified = True
                    End If

                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                    WriteRengetsuToCZaiBumonZandakaData()

                    If (Not isModified AndAlso IsModifiedRengetsu()) Then
                        isModified = True
                    End If

                End If
                ' Saving happens only when a change was detected, and the flag is cleared so the
                ' next period switch does not save the same data again.
                If isModified Then
                    UpdateBumonKamokuZandaka()
                    isModified = False
                End If
            End If
        End If

        '画面前期選択としておくための処理
        cboKiKbn.SelectedIndex = kikbnIndex

        ' The combo is back on the new index here. A period class value of 1 shows
        ' lblShiwakeInputKaishi, lblShiwakeInputKaishiTsuki and lblMonth; any other value hides
        ' them.
        If DirectCast(cboKiKbn.SelectedItem.Value, Integer).Equals(1) Then
            lblShiwakeInputKaishi.Visible = True
            lblShiwakeInputKaishiTsuki.Visible = True
            lblMonth.Visible = True
        Else
            lblShiwakeInputKaishi.Visible = False
            lblShiwakeInputKaishiTsuki.Visible = False
            lblMonth.Visible = False

        End If

        ' The order matters: DrawTsuki runs first, then data is requested for the new period class
        ' and the department in the code control, then the draw pattern is applied, and the grid
        ' is drawn last.
        DrawTsuki()

        GetBumonZandakaData(CType(cboKiKbn.SelectedItem.Value, Integer), Me.uclBumonCode.GetBumonNaibuID)
        SetDrawPattern()

        If Not Me.cKamokuZandakaData Is Nothing Then
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then
                    ' When the visible sheet has focus, focus is moved to uclAtamadashiKamoku for
                    ' the redraw and then returned, so the sheet is redrawn while it is not the
                    ' active control.
                    If ActiveControl.Name.Equals(shtBumonKamokuZandakaTsuki.Name) Then
                        Me.uclAtamadashiKamoku.Focus()
                        DrawKamokuZandakaTsuki()
                        Me.shtBumonKamokuZandakaTsuki.Focus()
                    Else
                        DrawKamokuZandakaTsuki()
                    End If
                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                    If ActiveControl.Name.Equals(shtBumonKamokuZandakaRengetsu.Name) Then
                        Me.uclAtamadashiKamoku.Focus()
                        DrawKamokuZandakaRengetsu()
                        Me.shtBumonKamokuZandakaRengetsu.Focus()
                    Else
                        DrawKamokuZandakaRengetsu()
                    End If
                End If
            Else
                ClearSheet()
            End If
        Else
            ClearSheet()
        End If

    End Sub

    ''' <summary>
    ''' 経過月が変更されたとき、共通処理を実施します。共通処理には他の処理も含まれます。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ChangeKeikaTsuki()

        ' Nothing is done when both the current and the saved elapsed month are Nothing after
        ' NStr, or when they are equal strings.
        If IsNothing(Framework.Library.NullReplace.NStr(uclKeikaTsuki.Value)) AndAlso _
           IsNothing(Framework.Library.NullReplace.NStr(keikaTsukiTaihi)) Then
            Exit Sub
        Else
            ' This empty branch lets a value that was just cleared, with a saved value present, go
            ' on to the redraw. Reaching the ElseIf means the current value is not Nothing, so
            ' Equals is called on a string.
            If IsNothing(Framework.Library.NullReplace.NStr(uclKeikaTsuki.Value)) AndAlso _
               Not IsNothing(Framework.Library.NullReplace.NStr(keikaTsukiTaihi)) Then

            ElseIf Framework.Library.NullReplace.NStr(uclKeikaTsuki.Value).Equals(Framework.Library.NullReplace.NStr(keikaTsukiTaihi)) Then
                Exit Sub
            End If
        End If

        ' Only the modification flag is updated here; unlike the other change handlers, the sheet
        ' is not written back into cKamokuZandakaData.
        If Not Me.cKamokuZandakaData Is Nothing Then
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then

                    If Not isModified AndAlso IsModifiedTsuki() Then
                        isModified = True
                    End If
                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then

                    If Not isModified AndAlso IsModifiedRengetsu() Then
                        isModified = True
                    End If
                End If
            End If
        End If


        ' The control is given the saved value and then the current one again, so it ends on the
        ' current value after passing through the previous one.
        Dim keikaTsukiNow As Object = uclKeikaTsuki.Value
        uclKeikaTsuki.Value = keikaTsukiTaihi
        uclKeikaTsuki.Value = keikaTsukiNow
        SetDrawPattern()

        If Not Me.cKamokuZandakaData Is Nothing Then
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then
                    If ActiveControl.Name.Equals(shtBumonKamokuZandakaTsuki.Name) Then
                        Me.uclAtamadashiKamoku.Focus()
                        DrawKamokuZandakaTsuki()
                        Me.shtBumonKamokuZandakaTsuki.Focus()
                    Else
                        DrawKamokuZandakaTsuki()
                    End If
                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                    If ActiveControl.Name.Equals(shtBumonKamokuZandakaRengetsu.Name) Then
                        Me.uclAtamadashiKamoku.Focus()
                        DrawKamokuZandakaRengetsu()
                        Me.shtBumonKamokuZandakaRengetsu.Focus()
                    Else
                        DrawKamokuZandakaRengetsu()
                    End If
                End If
            Else
                ClearSheet()
            End If
        Else
            ClearSheet()
        End If

    End Sub

    ''' <summary>
    ''' 入力単位「0:残高」が選択されたときの共通処理を行います。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetInputTanni0()

        '月別、累計残高使用時、※入力範囲が変わるため一旦データの保持をする。
        If Not (Me.cKamokuZandakaData Is Nothing) Then
            ' This uses the same write-back and flag step as SetInputStyle but leaves grid
            ' visibility alone; only the draw pattern and the grid contents change.
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then
                    WriteTsukiToCZaiBumonZandaka()

                    If (Not isModified AndAlso IsModifiedTsuki()) Then
                        isModified = True
                    End If

                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                    WriteRengetsuToCZaiBumonZandakaData()
                    If (Not isModified AndAlso IsModifiedRengetsu()) Then
                        isModified = True
                    End If
                End If
            End If
        End If

        ' The pattern is applied before the redraw so the visible grid is drawn for the newly
        ' selected input unit, or cleared when there are no rows.
        SetDrawPattern()

        If Not Me.cKamokuZandakaData Is Nothing Then
            If 0 < Me.cKamokuZandakaData.C_ZaiBumonZandaka.Count Then
                If dgdBumonKamokuZandakaTsuki.Visible = True Then
                    DrawKamokuZandakaTsuki()
                ElseIf dgdBumonKamokuZandakaRengetsu.Visible = True Then
                    DrawKamokuZandakaRengetsu()
                End If
            Else
                ClearSheet()
            End If
        Else
            ClearSheet()
        End If

    End Sub
#End Region
#End Region

End Class
