' Reacts when a child screen opened from the cash-book journal input form closes, branching on the
' closed form's name inside one Try so any exception ends in an error dialog. For check, ledger
' and aggregate screens it snapshots the current input first, runs the shared close logic, then
' either jumps to a journal number modified there or reflects other users' changes and rebinds the
' journal grid. For account, sub-account, summary, tax, check-mark and settings masters it reloads
' the affected guides and restores what the user had selected. Function selection may replace the
' basic info, resort or reconvert the ledger data, and refresh or restyle the form. Unmatched
' names go to the base class.
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.Base.Util
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ms.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Shr.Data


Partial Public Class frmZaiSwSuitochoInput
    Inherits frmZaiSwShiwakeInputBase

#Region " 内部保持クラス "

#Region "マスタ系"
#End Region

#End Region

    ''' <summary>
    ''' 他のフォームが閉じられた時の処理
    ''' </summary>
    ''' <param name="ChildFormName">閉じられたフォーム名</param>
    ''' <remarks></remarks>
    Public Overrides Sub ChildFormClosed(ByVal ChildFormName As String)

        ' Any exception from the branches is caught at the end of this method and shown as an
        ' error dialog, so a failure while refreshing after a child screen does not propagate to
        ' the caller.
        Try

            ' Select Case runs only the first matching branch, so a form name listed in an earlier
            ' Case is handled there and never reaches a later Case with the same name.
            Select Case ChildFormName

                Case "frmZaiKcBasicCheck"
                    ' The snapshot is taken before ChildFormClosedCommonLogic, so
                    ' preReflectionInputData holds the selections as they were when the child
                    ' closed, before any reflection of other users' data changes the controls.
                    SaveInputBeforeOtherUserReflect()
                    ' The Boolean returned by the shared close logic is passed unchanged to both
                    ' other-user reflection calls below.
                    Dim result As Boolean = ChildFormClosedCommonLogic()
                    ' When the check screen reports a modification, its modified serial number
                    ' goes to RefreshShiwakeData and the method returns, skipping other-user
                    ' reflection and the grid rebind that follow.
                    If holderBasicCheck.IsModified = True Then
                        RefreshShiwakeData(holderBasicCheck.ModifiedSerialNumber)
                        Exit Sub
                    End If
                    OtherUserShiwakeReflect(result)
                    OtherUserDataReflect(result)
                    ' Painting of the journal grid is suspended for the rebind and turned back on
                    ' afterwards, so the grid is repainted once rather than while rows are
                    ' rebound.
                    dgdShiwakeDenpyo.Redraw = False
                    ReBindShiwakeDenpyo(False)
                    dgdShiwakeDenpyo.Redraw = True

                ' The ledger, journal-book and trial-balance aggregate screens share one holder
                ' object, so the branch also checks that the holder's CurrentFormName is the form
                ' that just closed before trusting its IsModified flag.
                Case GetType(frmZaiSwMotochoHyojiShiji).Name, GetType(frmZaiSwNikkichoHyojiShiji).Name, GetType(frmZaiSwShisanhyoKanjoShukei).Name
                    SaveInputBeforeOtherUserReflect()
                    Dim result_motocho As Boolean = ChildFormClosedCommonLogic()

                    ' 前画面で修正された仕訳番号があれば再表示
                    If m_holderMotochoNikkichoCommon.CurrentFormName = ChildFormName AndAlso _
                       m_holderMotochoNikkichoCommon.IsModified = True Then
                        RefreshShiwakeData(m_holderMotochoNikkichoCommon.ModifiedSerialNumber)
                        Exit Sub
                    End If

                    OtherUserShiwakeReflect(result_motocho)
                    OtherUserDataReflect(result_motocho)
                    dgdShiwakeDenpyo.Redraw = False
                    ReBindShiwakeDenpyo(False)
                    dgdShiwakeDenpyo.Redraw = True

                ' Same sequence as the basic-check branch: snapshot, shared logic, then either
                ' jump to the modified serial number and return, or reflect other users' changes
                ' and rebind the grid.
                Case "frmZaiKcHibetsushukei"
                    SaveInputBeforeOtherUserReflect()
                    Dim result_Hibetsu As Boolean = ChildFormClosedCommonLogic()
                    If m_holderHibetsushukei.IsModified = True Then
                        RefreshShiwakeData(m_holderHibetsushukei.ModifiedSerialNumber)
                        Exit Sub
                    End If
                    OtherUserShiwakeReflect(result_Hibetsu)
                    OtherUserDataReflect(result_Hibetsu)
                    dgdShiwakeDenpyo.Redraw = False
                    ReBindShiwakeDenpyo(False)
                    dgdShiwakeDenpyo.Redraw = True

                ' Same sequence, driven by the month-by-month aggregate holder's modification flag
                ' and serial number.
                Case "frmZaiKcKamokubetsuRengetsuShukei"
                    SaveInputBeforeOtherUserReflect()
                    Dim result_Rengetsu As Boolean = ChildFormClosedCommonLogic()
                    If m_holderRengetsuShukei.IsModified = True Then
                        RefreshShiwakeData(m_holderRengetsuShukei.ModifiedSerialNumber)
                        Exit Sub
                    End If

                    OtherUserShiwakeReflect(result_Rengetsu)
                    OtherUserDataReflect(result_Rengetsu)

                    dgdShiwakeDenpyo.Redraw = False
                    ReBindShiwakeDenpyo(False)
                    dgdShiwakeDenpyo.Redraw = True

                ' Same sequence, driven by the consumption-tax error list holder.
                Case "frmZaiKcShohizeiErrorList"
                    SaveInputBeforeOtherUserReflect()
                    Dim result_Syouhi As Boolean = ChildFormClosedCommonLogic()
                    If holderShohizeiErrorCheck.IsModified = True Then
                        RefreshShiwakeData(holderShohizeiErrorCheck.ModifiedSerialNumber)
                        Exit Sub
                    End If

                    OtherUserShiwakeReflect(result_Syouhi)
                    OtherUserDataReflect(result_Syouhi)

                    dgdShiwakeDenpyo.Redraw = False
                    ReBindShiwakeDenpyo(False)
                    dgdShiwakeDenpyo.Redraw = True

                ' Same sequence, driven by the journal error check holder.
                Case "frmZaiKcShiwakeErrorCheckShiji"
                    SaveInputBeforeOtherUserReflect()
                    Dim result_Shikiji As Boolean = ChildFormClosedCommonLogic()
                    If holderShiwakeErrorCheck.IsModified = True Then
                        RefreshShiwakeData(holderShiwakeErrorCheck.ModifiedSerialNumber)
                        Exit Sub
                    End If

                    OtherUserShiwakeReflect(result_Shikiji)
                    OtherUserDataReflect(result_Shikiji)

                    dgdShiwakeDenpyo.Redraw = False
                    ReBindShiwakeDenpyo(False)
                    dgdShiwakeDenpyo.Redraw = True

                ' After account master maintenance, nothing is refreshed unless the holder reports
                ' updated data. Guides and account bindings are reloaded from the database, then
                ' the four code controls are reset from the saved internal IDs.
                Case GetType(frmZaiMsKanjoKamokuInput).Name
                    If m_holderKamokuInput.HasUpdateData = True Then

                        ' 選択していた科目内部IDを退避する
                        Dim kariNaibuID As Integer
                        Dim kariHojoNaibuID As Integer
                        Dim kashiNaibuID As Integer
                        Dim kashiHojoNaibuID As Integer

                        ' 選択していた科目内部IDを退避する
                        kariNaibuID = uclKamokuCode.GetKamokuNaibuID()
                        kariHojoNaibuID = uclHojoCode.GetHojoNaibuID()
                        kashiNaibuID = uclAitekataKamokuCode.GetKamokuNaibuID()
                        kashiHojoNaibuID = uclAitekataHojoCode.GetHojoNaibuID()

                        ' ガイド情報再取得
                        KamokuGuide.GetDBtoGuideData()
                        HojoGuide.GetDBtoGuideData()

                        ReBindKamokuInfo()
                        ReBindKamokuInfoChobo()
                        ReBindHojoInfo()
                        ReBindHojoInfoChobo()

                        ' The ledger dataset is replaced only when both it and the view over it
                        ' exist. Nothing is rebuilt when no ledger has been loaded.
                        If ShiwakeInterfaceData.ChoboInfoDs IsNot Nothing Then
                            If ShiwakeDataView IsNot Nothing Then

                                ' フィルタを退避
                                Dim strFilter As String
                                ' The row filter belongs to the old DataView. It must be saved
                                ' here and put back on the new table's DefaultView below, or the
                                ' grid would show unfiltered rows.
                                strFilter = ShiwakeDataView.RowFilter

                                ' DB更新後の帳簿情報クラス取りなおし
                                Dim wkChoboInfoData As CZaiChoboInfoData
                                ' A copy of the dataset is made before the original is disposed,
                                ' and the copy becomes the new ChoboInfoDs. The order matters:
                                ' disposing first would leave nothing to copy.
                                wkChoboInfoData = CType(ShiwakeInterfaceData.ChoboInfoDs.Copy(), CZaiChoboInfoData)

                                ShiwakeInterfaceData.ChoboInfoDs.Dispose()
                                ShiwakeInterfaceData.ChoboInfoDs = Nothing

                                ShiwakeInterfaceData.ChoboInfoDs = wkChoboInfoData

                                ' テーブルを再設定
                                ShiwakeDataView = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.DefaultView
                                ShiwakeDataView.RowFilter = strFilter
                            End If
                        End If

                        ' 科目内部IDを元に再表示
                        uclKamokuCode.SetNaibuIDDBValue(kariNaibuID)
                        uclHojoCode.SetNaibuIDDBValue(kariHojoNaibuID)
                        uclAitekataKamokuCode.SetNaibuIDDBValue(kashiNaibuID)
                        uclAitekataHojoCode.SetNaibuIDDBValue(kashiHojoNaibuID)

                        ' 科目名称表示
                        Dim MsKanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow

                        ' Debit account display: with no row found, the account and its
                        ' sub-account are cleared and the sub-account control disabled. If the
                        ' account does not use sub-accounts (HojoShiyoKbn False), only the
                        ' sub-account side is cleared and disabled. Otherwise the sub-account
                        ' control is enabled and bound to this account's ID and name.
                        MsKanjoKamokuRow = uclKamokuCode.GetSelectRow()
                        If (MsKanjoKamokuRow IsNot Nothing) Then
                            txtKamokuHyojiName.Text = MsKanjoKamokuRow.HyojiName
                            If MsKanjoKamokuRow.HojoShiyoKbn = False Then
                                uclHojoCode.Enabled = False
                                uclHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                                uclHojoCode.DBValue = DBNull.Value
                                txtHojoHyojiName.DBValue = DBNull.Value
                            Else
                                uclHojoCode.Enabled = True
                                uclHojoCode.KamokuNaibuID = MsKanjoKamokuRow.KamokuNaibuID
                                uclHojoCode.KamokuName = MsKanjoKamokuRow.HyojiName
                            End If
                        Else
                            uclKamokuCode.DBValue = DBNull.Value
                            txtKamokuHyojiName.DBValue = DBNull.Value

                            uclHojoCode.Enabled = False
                            uclHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                            uclHojoCode.DBValue = DBNull.Value
                            txtHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' Same three-way rule as the debit side, applied to the credit
                        ' (counter-side) account and its sub-account controls.
                        MsKanjoKamokuRow = uclAitekataKamokuCode.GetSelectRow()
                        If (MsKanjoKamokuRow IsNot Nothing) Then
                            txtAitekataKamokuHyojiName.Text = MsKanjoKamokuRow.HyojiName
                            If MsKanjoKamokuRow.HojoShiyoKbn = False Then
                                uclAitekataHojoCode.Enabled = False
                                uclAitekataHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                                uclAitekataHojoCode.DBValue = DBNull.Value
                                txtAitekataHojoHyojiName.DBValue = DBNull.Value
                            Else
                                uclAitekataHojoCode.Enabled = True
                                uclAitekataHojoCode.KamokuNaibuID = MsKanjoKamokuRow.KamokuNaibuID
                                uclAitekataHojoCode.KamokuName = MsKanjoKamokuRow.HyojiName
                            End If
                        Else
                            uclAitekataKamokuCode.DBValue = DBNull.Value
                            txtAitekataKamokuHyojiName.DBValue = DBNull.Value

                            uclAitekataHojoCode.Enabled = False
                            uclAitekataHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                            uclAitekataHojoCode.DBValue = DBNull.Value
                            txtAitekataHojoHyojiName.DBValue = DBNull.Value

                        End If

                        ' 補助科目名称表示
                        Dim MsHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
                        ' Sub-account names are filled last, after the account rules above may
                        ' already have cleared a sub-account. A null row blanks the name field.
                        MsHojoKamokuRow = uclHojoCode.GetSelectRow()
                        If (MsHojoKamokuRow IsNot Nothing) Then
                            txtHojoHyojiName.Text = MsHojoKamokuRow.HyojiName
                        Else
                            txtHojoHyojiName.DBValue = DBNull.Value
                        End If

                        MsHojoKamokuRow = uclAitekataHojoCode.GetSelectRow()
                        If (MsHojoKamokuRow IsNot Nothing) Then
                            txtAitekataHojoHyojiName.Text = MsHojoKamokuRow.HyojiName
                        Else
                            txtAitekataHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' 単一仕訳情報の取得
                        TannitsuJishoGuide.GetDBtoGuideData()
                        ' 単一仕訳情報を項目毎に再設定
                        TannitsuJishoGuide.SelectJishoData(uclKamokuCode.GetKamokuNaibuID(), uclHojoCode.GetHojoNaibuID(), uclBumonCode.GetBumonNaibuID())

                        '仕訳ガイド更新処理（スタッカーガイド）
                        ShiwakeStackerGuide.SelectData(uclKamokuCode.GetKamokuNaibuID(), uclHojoCode.GetHojoNaibuID(), uclBumonCode.GetBumonNaibuID())

                        TannitsuJishoGuide.GuideDataSetting()
                        InitJishoInyo()
                        ReBindShiwakeDenpyo(False)
                    End If

                ' After sub-account maintenance, sub-account guides are reloaded only if the
                ' holder reports updated data. Both the internal ID and the raw DBValue are saved,
                ' because a typed code may not yet have resolved to an ID.
                Case GetType(frmZaiMsHojoKamokuInput).Name
                    If m_holderHojoInput.HasUpdateData = True Then

                        Dim kariHojoNaibuID As Integer
                        Dim kashiHojoNaibuID As Integer
                        Dim kariHojoDBValue As Object
                        Dim kashiHojoDBValue As Object

                        ' 選択していた科目内部IDを退避する
                        kariHojoNaibuID = uclHojoCode.GetHojoNaibuID()
                        kashiHojoNaibuID = uclAitekataHojoCode.GetHojoNaibuID()
                        kariHojoDBValue = uclHojoCode.DBValue
                        kashiHojoDBValue = uclAitekataHojoCode.DBValue

                        KamokuGuide.GetDBtoGuideData()
                        '画面に表示されている補助科目選択ガイドをDBから取り直す
                        HojoGuide.GetDBtoGuideData()
                        ReBindHojoInfo()
                        ReBindHojoInfoChobo()

                        ' Same ledger dataset swap as in the account branch: save the filter,
                        ' copy, dispose, replace, and reapply the filter to the new DefaultView.
                        If ShiwakeInterfaceData.ChoboInfoDs IsNot Nothing Then
                            If ShiwakeDataView IsNot Nothing Then

                                ' フィルタを退避
                                Dim strFilter As String
                                strFilter = ShiwakeDataView.RowFilter

                                ' DB更新後の帳簿情報クラス取りなおし
                                Dim wkChoboInfoData As CZaiChoboInfoData
                                wkChoboInfoData = CType(ShiwakeInterfaceData.ChoboInfoDs.Copy(), CZaiChoboInfoData)

                                ShiwakeInterfaceData.ChoboInfoDs.Dispose()
                                ShiwakeInterfaceData.ChoboInfoDs = Nothing

                                ShiwakeInterfaceData.ChoboInfoDs = wkChoboInfoData

                                ' テーブルを再設定
                                ShiwakeDataView = ShiwakeInterfaceData.ChoboInfoDs.C_ZaiChoboInfo.DefaultView
                                ShiwakeDataView.RowFilter = strFilter
                            End If

                        End If


                        ' If no ID was resolved before, the raw typed value is put back. When that
                        ' value now resolves, for example to a sub-account just registered in the
                        ' master, the control's error state is cleared. Otherwise the saved ID is
                        ' re-selected directly.
                        If kariHojoNaibuID = ZaiFwConst.NAIBUID_NULL Then
                            uclHojoCode.DBValue = kariHojoDBValue
                            If uclHojoCode.GetHojoNaibuID <> ZaiFwConst.NAIBUID_NULL Then
                                ' クリアを行う
                                uclHojoCode.ClearError()
                            End If
                        Else
                            uclHojoCode.SetNaibuIDDBValue(kariHojoNaibuID)
                        End If
                        If kashiHojoNaibuID = ZaiFwConst.NAIBUID_NULL Then
                            uclAitekataHojoCode.DBValue = kashiHojoDBValue
                            If uclAitekataHojoCode.GetHojoNaibuID <> ZaiFwConst.NAIBUID_NULL Then
                                ' クリアを行う
                                uclAitekataHojoCode.ClearError()
                            End If
                        Else
                            uclAitekataHojoCode.SetNaibuIDDBValue(kashiHojoNaibuID)
                        End If

                        ' Same debit-side rule as in the account branch, with one addition: if the
                        ' sub-account control has focus when it is about to be disabled, focus
                        ' first moves to the account code control.
                        Dim SuitouKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
                        SuitouKamokuRow = uclKamokuCode.GetSelectRow()
                        If SuitouKamokuRow IsNot Nothing Then

                            If SuitouKamokuRow.HojoShiyoKbn = False Then
                                If Me.ActiveControl Is uclHojoCode Then
                                    uclKamokuCode.Focus()
                                End If
                                uclHojoCode.Enabled = False
                                uclHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                                uclHojoCode.DBValue = DBNull.Value
                                txtHojoHyojiName.DBValue = DBNull.Value
                            Else
                                uclHojoCode.Enabled = True
                                uclHojoCode.KamokuNaibuID = SuitouKamokuRow.KamokuNaibuID
                                uclHojoCode.KamokuName = SuitouKamokuRow.HyojiName
                            End If
                        Else
                            uclHojoCode.Enabled = False
                            uclHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                            uclHojoCode.DBValue = DBNull.Value
                            txtHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' Credit-side equivalent: focus leaves the counter sub-account control
                        ' before that control is disabled.
                        SuitouKamokuRow = uclAitekataKamokuCode.GetSelectRow()
                        If SuitouKamokuRow IsNot Nothing Then

                            If SuitouKamokuRow.HojoShiyoKbn = False Then
                                If Me.ActiveControl Is uclAitekataHojoCode Then
                                    uclAitekataKamokuCode.Focus()
                                End If
                                uclAitekataHojoCode.Enabled = False
                                uclAitekataHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                                uclAitekataHojoCode.DBValue = DBNull.Value
                                txtAitekataHojoHyojiName.DBValue = DBNull.Value
                            Else
                                uclAitekataHojoCode.Enabled = True
                                uclAitekataHojoCode.KamokuNaibuID = SuitouKamokuRow.KamokuNaibuID
                                uclAitekataHojoCode.KamokuName = SuitouKamokuRow.HyojiName
                            End If
                        Else
                            uclAitekataHojoCode.Enabled = False
                            uclAitekataHojoCode.KamokuNaibuID = ZaiFwConst.NAIBUID_NULL
                            uclAitekataHojoCode.DBValue = DBNull.Value
                            txtAitekataHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' 補助科目名称表示
                        Dim MsHojoKamokuRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow
                        MsHojoKamokuRow = uclHojoCode.GetSelectRow()
                        If (MsHojoKamokuRow IsNot Nothing) Then
                            txtHojoHyojiName.Text = MsHojoKamokuRow.HyojiName
                        Else
                            txtHojoHyojiName.DBValue = DBNull.Value
                        End If

                        MsHojoKamokuRow = uclAitekataHojoCode.GetSelectRow()
                        If (MsHojoKamokuRow IsNot Nothing) Then
                            txtAitekataHojoHyojiName.Text = MsHojoKamokuRow.HyojiName
                        Else
                            txtAitekataHojoHyojiName.DBValue = DBNull.Value
                        End If

                        ' 単一仕訳情報の取得
                        TannitsuJishoGuide.GetDBtoGuideData()
                        ' 単一仕訳情報を項目毎に再設定
                        TannitsuJishoGuide.SelectJishoData(uclKamokuCode.GetKamokuNaibuID(), uclHojoCode.GetHojoNaibuID(), uclBumonCode.GetBumonNaibuID())

                        '仕訳ガイド更新処理（スタッカーガイド）
                        ShiwakeStackerGuide.SelectData(uclKamokuCode.GetKamokuNaibuID(), uclHojoCode.GetHojoNaibuID(), uclBumonCode.GetBumonNaibuID())

                        TannitsuJishoGuide.GuideDataSetting()
                        InitJishoInyo()
                        ReBindShiwakeDenpyo(False)
                    End If

                Case GetType(frmZaiMsTekiyoInput).Name
                    ' Each of the three summary guides is reloaded only when the summary master
                    ' holder flags that kind of change, so unaffected guides keep their current
                    ' data.
                    If m_holderTekiyoInput.isTekiyoRenso = True Then
                        RensoTekiyoGuide.GetDBtoGuideData()
                    End If
                    If m_holderTekiyoInput.isTekiyoKey = True Then
                        KeyTekiyoGuide.GetDBtoGuideData()
                    End If
                    If m_holderTekiyoInput.isTekiyoCode = True Then
                        CodeTekiyoGuide.GetDBtoGuideData()
                    End If

                Case GetType(frmZaiMsKazeiKubunSortSettei).Name
                    ' Closing the tax-category sort screen reloads the consumption tax guide
                    ' unconditionally.
                    ShohizeiGuide.GetDBtoGuideData()

                Case GetType(frmZaiMsKakuninMarkInput).Name

                    ' The check-mark list is rebuilt and rebound, then the previous selection
                    ' index is restored if it still exists. Example: with 5 items the last valid
                    ' index is 4, so a saved index of 4 is kept while 6 falls back to index 0.
                    RefrashKakuninMark()

                    uclKakuninMark.GetDBtoGuideData()
                    ReBindKakuninMark()
                    ReBindKakuninMarkChobo()

                    ' The bound is taken from the item count of the embedded combo, the first
                    ' child control of uclKakuninMark.
                    If befKakuninMark <= CType(CType(uclKakuninMark.Controls(0), GrapeCity.Win.Input.Combo).Items, GrapeCity.Win.Input.ListItemCollectionBase).Count - 1 Then
                        uclKakuninMark.SelectedIndex = befKakuninMark
                    Else
                        uclKakuninMark.SelectedIndex = 0
                    End If

                    ReBindShiwakeDenpyo(False)

                Case GetType(frmZaiSwSuitochoInputSettei).Name
                    ' Only when settings were saved does the form take the holder's input
                    ' settings, raise IsUpdateInputSettei, and run RefreshForm.
                    If m_holderInputSettei.HasUpdateData = True Then
                        ' 入力設定情報を更新した場合は、画面にて保持している情報も更新する
                        Me.InputSetteiData = m_holderInputSettei.ZaiInputSettei
                        ' 更新フラグをONにする
                        Me.IsUpdateInputSettei = True
                        RefreshForm()
                    End If

                Case GetType(frmZaiSwKinoSelect).Name
                    ' After function selection with saved changes, BasicInfoData is replaced.
                    ' bIsShiwakeStyleChange stays True only when the expansion type derived from
                    ' the new settings equals the current FormExpansionType. False means the
                    ' layout changed and the form is restyled at the end instead of refreshed.
                    If m_holderKinoSelect.HasUpdateData = True Then
                        'BasicInfoData更新
                        ' 入力設定情報を更新した場合は、画面にて保持している情報も更新する
                        Me.BasicInfoData = m_holderKinoSelect.ZaiBasicInfo
                        Dim bIsShiwakeStyleChange As Boolean = True

                        Dim beforeFormExpansionType As Integer = GetExpansionType()
                        If Me.FormExpansionType.Equals(beforeFormExpansionType) = False Then
                            bIsShiwakeStyleChange = False
                        End If

                        ' Guide-area and IME handling runs only when the layout is unchanged and
                        ' focus is not on the debit account code.
                        If bIsShiwakeStyleChange = True Then
                            If Not Me.ActiveControl Is Me.uclKamokuCode Then
                                If Not GetGuideDispKbn(Me.ActiveControl) Then
                                    '機能選択後にガイド表示なしでアクティブコントロールが借方科目コード以外の場合、ガイド表示エリアを閉じる
                                    Me.UseImplantGuideArea = False
                                Else
                                    ' When the guide is enabled and focus sits on the first input
                                    ' control, the guide area is switched off and then on again,
                                    ' which closes and reopens it.
                                    If Me.ActiveControl Is GetFirstTenyuryokuControl() Then
                                        Me.UseImplantGuideArea = False
                                        '機能選択後にガイド表示ありでアクティブコントロールが一行目の場合、ガイドを閉じて、開く
                                        Me.UseImplantGuideArea = True
                                    End If
                                End If

                                '初めて入力可能なコントロールが勘定科目コードの場合、メンテを外れた後に、IMEモードを再設定する
                                If TypeOf GetFirstTenyuryokuControl() Is ZaiFwSwKamokuIDTextEditor Then
                                    '機能選択を開く前にガイド表示なしの場合、メンテを外れた後にガイドのON・OFF制御を行わないため
                                    'IMEモードをDisableに設定する
                                    If Not GetGuideDispKbn(Me.ActiveControl) Then
                                        Me.ActiveControl.Controls(0).ImeMode = System.Windows.Forms.ImeMode.Disable
                                    Else
                                        Me.ActiveControl.Controls(0).ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
                                        ShowImplantGuide(ZaiFwConst.ImplantGuideNumber.DefaultGuide, Me.ActiveControl)
                                    End If

                                ElseIf TypeOf GetFirstTenyuryokuControl() Is ZaiFwSwTekiyoTextEditor Then
                                    If Not GetGuideDispKbn(Me.ActiveControl) Then
                                        Dim iKari As Integer
                                        Dim iKashi As Integer
                                        iKari = uclTekiyo.KamokuNaibuID_Kari
                                        iKashi = uclTekiyo.KamokuNaibuID_Kashi

                                        uclTekiyo.KamokuNaibuID_Kari = -1
                                        uclTekiyo.KamokuNaibuID_Kashi = -1
                                        RensoTekiyoGuide.InitializeGuide()
                                        RensoTekiyoGuide.GuideDataSetting()

                                        uclTekiyo.KamokuNaibuID_Kari = iKari
                                        uclTekiyo.KamokuNaibuID_Kashi = iKashi
                                    Else
                                        btnBaseAffirmation.Focus()
                                    End If
                                End If

                                Me.RenewGuideArea()
                            End If

                            '初期処理
                            If Not befShiwaRowKbn.Equals(BasicInfoData.M_ZaiBasicInfo(0).ShiwakeRowKbn) Then
                                InitShiwakeDenpyoTemplate()
                            End If
                        End If

                        '仕訳番号順が変更された場合
                        If Not befShiwakeSortNumber.Equals(BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber) Then
                            '単一仕訳を入れ替える
                            SortTannitsuData()

                            '帳簿を入れ替える
                            If ChoboKamokuNaibuId <> ZaiFwConst.NAIBUID_NULL Then
                                '単一＝＞帳簿の変換処理を呼び出して帳簿を入れ替える
                                Dim suitochoLogicGW As New ZaiSwSuitochoLogicGW
                                If (ShiwakeInterfaceData.ChoboInfoDs IsNot Nothing) Then
                                    ShiwakeInterfaceData.ChoboInfoDs.Dispose()
                                End If
                                ShiwakeInterfaceData.ChoboInfoDs = suitochoLogicGW.ConvertTannitsuToSuitocho(Me.UserContext, _
                                                                                                      ChoboKamokuNaibuId, _
                                                                                                      ChoboKamokuKariKashiKbn, _
                                                                                                      ChoboHojoNaibuId, _
                                                                                                      ChoboBumonNaibuId, _
                                                                                                      BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn, _
                                                                                                      BasicInfoData.M_ZaiBasicInfo(0).SuitouchoIchiranDispKbn, _
                                                                                                      BasicInfoData.M_ZaiBasicInfo(0).ShiwakeSortNumber, _
                                                                                                      ShiwakeInterfaceData.TannitsuInfoDs)
                                suitochoLogicGW = Nothing

                            End If
                        End If

                        ' With an unchanged layout the form is refreshed. If that leaves the grid
                        ' with zero rows, it is rebound once more so the template format is still
                        ' applied.
                        If bIsShiwakeStyleChange = True Then
                            RefreshForm()
                            '再取得の結果、データがなくなった場合、改めてテンプレートのフォーマットを設定する
                            If dgdShiwakeDenpyo.MaxMRows = 0 Then
                                ReBindShiwakeDenpyo(False)
                            End If
                        End If

                        ' With a changed layout, the holder's expansion type is set back to the
                        ' value computed before the change. CommonShiwakeInputChangeStyle is then
                        ' called to switch this screen to the new style.
                        If bIsShiwakeStyleChange = False Then
                            Me.ShiwakeInputBaseDataHolder.FormExpansionType = beforeFormExpansionType
                            '機能選択で表示形式が変わった場合
                            Me.CommonShiwakeInputChangeStyle(InputChangeStyle.frmZaiSwSuitochoInput, True, jigyoNendoData)
                        End If

                    End If

                ' The guides are rebuilt first. If the single-journal list screen changed data,
                ' the single-journal guide is reloaded and IsNotModified is set False before the
                ' guide data is rebuilt, so the rebuild uses the reloaded entries.
                Case GetType(frmZaiMsShiwakeJishoList).Name
                    ReBuildGuide()
                    If holderShiwakeJishoList.IsModified = True Then
                        '単一仕訳情報照会で情報が変更されている場合明示的に単一仕訳の更新を行う
                        TannitsuJishoGuide.GetDBtoGuideData()
                        TannitsuJishoGuide.IsNotModified = False
                    End If
                    ReBuildGuideData()

                ' Same guide rebuild rule, driven by the holder for the second journal list
                ' screen.
                Case GetType(frmZaiMsShiwakeListZaimu2).Name
                    ReBuildGuide()
                    If Me.holderShiwakeListZaimu2.IsModified = True Then
                        '単一仕訳情報照会で情報が変更されている場合明示的に単一仕訳の更新を行う
                        Me.TannitsuJishoGuide.GetDBtoGuideData()
                        Me.TannitsuJishoGuide.IsNotModified = False
                    End If
                    ReBuildGuideData()

                Case GetType(frmZaiSwShisanhyoKanjoShukei).Name
                    ReBuildGuide(True)
                Case Else
                    ' Form names not matched above are passed to the base class handler.
                    MyBase.ChildFormClosed(ChildFormName)
            End Select

        Catch ex As System.Exception
            ' The error is shown with an OK button and error icon. Execution then returns normally
            ' without rethrowing.
            UIUtil.ShowErrorMessage("呼び出し先画面終了時に例外が発生しました", ex, MessageBoxButtons.OK, MessageBoxIcon.Error, False)
        End Try
    End Sub

    ''' <summary>
    ''' Records the current debit and credit account, sub-account and department IDs and the
    ''' check-mark value into preReflectionInputData. When editing or viewing an existing slip, it
    ''' also records that slip's row version and UI management ID. Callers in ChildFormClosed run it
    ''' before the shared close logic.
    ''' </summary>
    Private Sub SaveInputBeforeOtherUserReflect()
        '入力中の情報を排他制御警告などで画面終了する際に反映するために保存する
        With preReflectionInputData
            'PKを保存
            .KariKamokuNaibuID = uclKamokuCode.GetNaibuIDDBValue
            .KariHojoNaibuID = uclHojoCode.GetNaibuIDDBValue
            .KariBumonNaibuID = uclBumonCode.GetBumonNaibuID
            .KashiKamokuNaibuID = uclAitekataKamokuCode.GetNaibuIDDBValue
            .KashiHojoNaibuID = uclAitekataHojoCode.GetNaibuIDDBValue
            .KashiBumonNaibuID = uclAitekataBumonCode.GetNaibuIDDBValue
            ' With no check mark selected, the string "0" is stored. Otherwise the Value of the
            ' selected list item is stored.
            .kakuninMarkValue = If(uclKakuninMark.SelectedItem Is Nothing, _
                    "0", _
                    DirectCast(uclKakuninMark.SelectedItem, GrapeCity.Win.Input.ListItemBase).Value)
            ' Row version and ID come from the single-journal row only in Edit or Reference mode
            ' with a current slip. New input or no selected slip gets a one-byte array and -1
            ' instead.
            If (CurrentInputAreaMode = InputAreaMode.Edit OrElse CurrentInputAreaMode = InputAreaMode.Reference) _
            AndAlso CurrentShiwakeDenpyo IsNot Nothing Then

                Dim tanitsuRow As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow
                ' The single-journal row is looked up by the current slip's ledger UI management
                ' ID, which links the ledger line back to its single-journal record.
                tanitsuRow = FindTannitsuDenpyo(CurrentShiwakeDenpyo.ChoboUIKanriID)

                ' A null row version is stored as the one-byte array. Otherwise the row's
                ' NRowVersion value is stored, together with the row's own UI management ID.
                preReflectionInputData.RowVersion = If(tanitsuRow.IsRowVersionNull(), CObj(New Byte() {0}), tanitsuRow.NRowVersion)
                preReflectionInputData.UIKanriID = tanitsuRow.TanitsuUIKanriID
            Else
                preReflectionInputData.RowVersion = New Byte() {0}
                preReflectionInputData.UIKanriID = -1
            End If
        End With

    End Sub

End Class
