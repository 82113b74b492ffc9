' Adds to the journal-entry input form the per-month startup lock states for multi-user use,
' saving the basic-info settings when main input closes, and keeping the account and sub-account
' editors in step. It also moves through the continuous-search results, shows and closes the info
' panel, and converts single-entry rows into rows for stacker mode. SetStartupLockState fills
' m_StartupLockState, and GetFixLockNoneGetsujiSelector reads it. RenzokuSearchNext walks
' RenzokuSearchNumberList using m_RenzokuSearchPosition. ShowInfoPanel sets
' isInfoCloseGuideControl, which CloseInfoPanel and CloseShiwakeStackerGuide later read and clear.
' MakeSiwakeStackerData calls ConvertTannitsuToShiwakeJishoRow once for each input row.
Imports System.Data.Common
Imports System.Security.Permissions
Imports Infragistics.Win.Misc
Imports Jalnorex.Ixvorio.Framework.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.UI.ServiceGateway

Partial Public Class frmZaiSwShiwakeInputBase
    Inherits frmZaiFwShiwakeInputBase

#Region "定数"

#End Region

#Region "コントロール"

    '追加 2023/08/09 高密度分割用 開始--------------------------------------
    '追加 2023/08/09 高密度分割用 終了--------------------------------------

#End Region

    ''' <summary>
    ''' Returns True only when the month count was recorded as unlocked. A month count that was
    ''' never recorded returns False, the same as a locked one.
    ''' </summary>
    Friend Function GetFixLockNoneGetsujiSelector(ByVal tsukisu As Integer) As Boolean
        If m_StartupLockState.ContainsKey(tsukisu) AndAlso
            m_StartupLockState(tsukisu) = ZaiFwUILockUtil.LockCheck.UnLock Then
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Records lock states for each month count in the range from fromTsuki to toTsuki. Nothing is
    ''' recorded when multi-user is off, or when the form is neither main nor sub input.
    ''' </summary>
    Friend Sub SetStartupLockState(ByVal kikbn As ZaiFwConst.KiKbn, ByVal fromTsuki As Integer, ByVal toTsuki As Integer)
        If ZaiFwUIUtil.IsMultiUserEnable = False Then
            Exit Sub
        End If

        If MainInputKbn = False AndAlso
           SubInputKbn = False Then
            Exit Sub
        End If

        '起動時ロックの再表示処理
        'キャッシュ情報より月でのロック状態を設定する
        Dim tmpAdd As Integer = If(kikbn = ZaiFwConst.KiKbn.Kessan, KessanTsuki, 0)
        ' Both ends are converted to month counts, and for the Kessan period KessanTsuki is added
        ' to each. For example, a converted value of 2 with a KessanTsuki of 12 becomes 14.
        Dim tmpStartTsukisu As Integer = TsukisuCalcGW.ConvertTsukiToTsukisuDBLess(UserContext, kikbn, fromTsuki, ShiwakeInputStartMonth) + tmpAdd
        Dim tmpEndTsukisu As Integer = TsukisuCalcGW.ConvertTsukiToTsukisuDBLess(UserContext, kikbn, toTsuki, ShiwakeInputStartMonth) + tmpAdd

        Dim i As Integer
        For i = tmpStartTsukisu To tmpEndTsukisu
            ' The finalized-month check uses the form's KiKbn, not the kikbn argument. Finalized
            ' months become UnLock. A month becomes Lock only when another user's selector row for
            ' it has both scroll positions above zero. Otherwise nothing is added, so
            ' GetFixLockNoneGetsujiSelector returns False for that month.
            If TsukisuCalcGW.IsKakuteiGappiDBLess2(UserContext, Me.KiKbn, i, ShiwakeKakuteiTsukiData) Then
                '確定月時はロックなし
                m_StartupLockState.Add(i, ZaiFwUILockUtil.LockCheck.UnLock)
            ElseIf ShiwakeInputBaseDataHolder.OtherUserUpdateData.GetsujiSelecterData.T_ZaiGetsujiSelecterInfo.FirstOrDefault(Function(rowGetsuji As ZaiGetsujiSelecterInfoData.T_ZaiGetsujiSelecterInfoRow) _
                       rowGetsuji.TsukiTsukisu = i AndAlso
                       rowGetsuji.ListScrollPositionX > 0 AndAlso
                       rowGetsuji.ListScrollPositionY > 0) IsNot Nothing Then
                m_StartupLockState.Add(i, ZaiFwUILockUtil.LockCheck.Lock)
            End If
        Next

    End Sub

    ''' <summary>月次単位で利用される子フォーム「閉じる」時の共通処理</summary>
    Friend Function ChildFormClosedCommonLogic() As Boolean
        ' Selector data is written before the lock state is reset and the guide is rebuilt.
        WriteGetsujiSelectorData()

        If ZaiFwUIUtil.IsMultiUserEnable Then
            GetsujiSelector1.SetInitLockState()
        End If

        ' 仕訳一覧にフォーカスが移った際にガイド一覧の更新が行われないため、Guideは更新しておく必要あり
        ReBuildGuide(True)

        ' Returns True whenever GetOtherUserUpdateData returns anything other than zero.
        Return GetOtherUserUpdateData() <> 0
    End Function

    ''' <summary>
    ''' メイン入力時の基本情報テーブルの処理区分と、自己部局仕訳区分の設定
    ''' </summary>
    ''' <param name="shiwakeInputStyleKbn"></param>
    ''' <remarks></remarks>
    Friend Sub WriteDBSetMainInputData(ByVal shiwakeInputStyleKbn As String)

        ' isUpdate starts from the pending tax auto flag, so a change to that flag alone is enough
        ' to trigger a basic-info write.
        Dim isUpdate As Boolean = IsUpdateZeigakuShiwakeAutoKbn 'ADD 2022/12/22 勘定奉行対応（残対応）

        '仕訳入力様式区分に変更要情報があれば更新対象とする
        If BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputStyleKbn <> shiwakeInputStyleKbn Then
            isUpdate = True
            BasicInfoData.M_ZaiBasicInfo(0).ShiwakeInputStyleKbn = shiwakeInputStyleKbn
        End If

        ' Maps the selected combo item: ShoritsukiKbnStringGetsuji becomes "0",
        ' ShoritsukiKbnStringGetsujiKessan becomes "1", and ShoritsukiKbnStringNenji becomes "2".
        ' Any other item leaves the value empty, and TsukijiKbn is not touched.
        Dim shoriKbnValue As String = String.Empty
        If GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsuji) = True Then
            shoriKbnValue = "0"
        ElseIf GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringGetsujiKessan) = True Then
            shoriKbnValue = "1"
        ElseIf GetsujiSelector1.ComboSelectItem.Equals(ShoritsukiKbnStringNenji) = True Then
            shoriKbnValue = "2"
        End If

        '月次区分に変更要情報があれば更新対象とする
        If shoriKbnValue <> String.Empty Then
            If BasicInfoData.M_ZaiBasicInfo(0).TsukijiKbn <> shoriKbnValue Then
                isUpdate = True
                BasicInfoData.M_ZaiBasicInfo(0).TsukijiKbn = shoriKbnValue
            End If
        End If

        '基本情報マスタに更新データがあればDBに反映する
        If isUpdate OrElse IsUpdateInputSettei Then
            ' Only the datasets that changed are passed; an unchanged one is sent to SetData as
            ' Nothing.
            Dim gw As New ZaiSwShiwakeInputBaseBusinessLogicGW
            gw.SetData(UserContext, If(IsUpdateInputSettei, InputSetteiData, Nothing), If(isUpdate, BasicInfoData, Nothing))
        End If

        ' Both flags are cleared whether or not a write happened, so the next call writes only if
        ' new changes appear.
        IsUpdateInputSettei = False
        IsUpdateZeigakuShiwakeAutoKbn = False 'ADD 2022/12/22 勘定奉行対応（残対応）

        ' The guide updates run on every call, even when nothing was written.
        UpdateKamokuGuideDispKbn()

        UpdateRensoTekiyoGuideUserCount()

        UpdateKeyTekiyoGuideUserCount()

    End Sub

    ''' <summary>
    ''' 起動時ロック解除
    ''' </summary>
    Friend Sub ReleaseMultiUserHandler()

        ' These three handlers are removed only under the same main-or-sub input condition. The
        ' guide stacker quote handler is removed in every case.
        If MainInputKbn OrElse SubInputKbn Then
            RemoveHandler ShiwakeInputBaseDataHolder.UpdateGetsujiSelectorOccupyState, AddressOf UpdateGetsujiSelectorOccupyState
            RemoveHandler ShiwakeInputBaseDataHolder.OtherUserShiwakeInsert, AddressOf OtherUserShiwakeInsert
            RemoveHandler ShiwakeInputBaseDataHolder.KakuteitsukiChange, AddressOf KakuteitsukiChange
        End If

        RemoveHandler ShiwakeInputBaseDataHolder.GuideShiwakeStackerQuote, AddressOf ZaiFwImplantGuideShiwakeStacker_GuideStackerQuote

    End Sub

    ''' <summary>
    ''' 深い階層の代入文を短い変数代入に変換(コード削減)
    ''' </summary>
    Friend Sub OtherUserReflectionInputDataKamokuHojo(ByVal kamokuCodeEdit As ZaiFwSwKamokuIDTextEditor,
                                                       ByVal kamokuNameEdit As JalnorexTextEditor,
                                                       ByVal hojoCodeEdit As ZaiFwSwHojoIDTextEditor,
                                                       ByVal hojoNameEdit As JalnorexTextEditor,
                                                       ByVal hojoNaibuID As Object)
        ' The account name follows the account code editor's selected row and is cleared when no
        ' row is selected.
        Dim selectedRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = kamokuCodeEdit.GetSelectRow
        If selectedRow Is Nothing Then
            kamokuNameEdit.Clear()
        Else
            kamokuNameEdit.Text = selectedRow.HyojiName
        End If

        ' When the account uses sub-accounts and the sub-account editor was disabled, the editor
        ' is enabled and its value cleared, so hojoNaibuID is ignored. If the editor was already
        ' enabled, hojoNaibuID is applied and the name looked up. For any other account, an
        ' enabled editor is disabled, given KamokuNaibuID -1 and cleared.
        If Not selectedRow Is Nothing AndAlso _
            selectedRow.HojoShiyoKbn = True Then
            If hojoCodeEdit.Enabled = False Then
                hojoCodeEdit.Enabled = True
                hojoCodeEdit.KamokuNaibuID = selectedRow.KamokuNaibuID
                hojoCodeEdit.SetNaibuIDDBValue(DBNull.Value)
                hojoNameEdit.DBValue = DBNull.Value
            Else
                hojoCodeEdit.SetNaibuIDDBValue(hojoNaibuID)
                Dim row As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = hojoCodeEdit.GetSelectRow
                If row Is Nothing Then
                    hojoNameEdit.DBValue = DBNull.Value
                Else
                    hojoNameEdit.Text = row.HyojiName
                End If
            End If
        Else
            If hojoCodeEdit.Enabled = True Then
                hojoCodeEdit.Enabled = False
                hojoCodeEdit.KamokuNaibuID = -1
                hojoCodeEdit.SetNaibuIDDBValue(DBNull.Value)
                hojoNameEdit.DBValue = DBNull.Value
            End If
        End If
    End Sub

    ''' <summary>
    ''' 連続検索指示の起動
    ''' </summary>
    Friend Overridable Sub CallRenzokuSearchShiji()
    End Sub

    ''' <summary>
    ''' 連続検索を一行ずつ移動
    ''' </summary>
    ''' <param name="isForward">前行への移動の場合false</param>
    ''' <remarks></remarks>
    Friend Sub RenzokuSearchNext(ByVal isForward As Boolean)
        ' A negative position means no continuous search is active.
        If m_RenzokuSearchPosition < 0 Then
            Return
        End If

        If RenzokuSearchNumberList.Length < 1 Then
            Return
        End If

        ' searchResult counts the candidates tried. Each pass moves one step in the chosen
        ' direction and wraps at the ends. For example, with 3 entries at position 2 moving
        ' forward, the position becomes 0 and the wrap message replaces the status text.
        Dim searchResult As Integer = 0
        Dim infoText As String = RenzokuSearchStatus
        Do
            If isForward Then
                If m_RenzokuSearchPosition = RenzokuSearchNumberList.Length - 1 Then
                    m_RenzokuSearchPosition = 0
                    infoText = "先頭検索行に移動"
                Else
                    m_RenzokuSearchPosition = m_RenzokuSearchPosition + 1
                End If
            Else
                If m_RenzokuSearchPosition = 0 Then
                    m_RenzokuSearchPosition = RenzokuSearchNumberList.Length - 1
                    infoText = "最終検索行に移動"
                Else
                    m_RenzokuSearchPosition = m_RenzokuSearchPosition - 1
                End If
            End If

            ' 先頭に戻ったとき、移れる値がない場合のチェック
            Dim row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow = (From shiwake As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow _
                                                                   In ShiwakeInterfaceData.TannitsuInfoDs.C_ZaiTannitsuInfo _
                                                                   Where shiwake.SerialNumber = RenzokuSearchNumberList(m_RenzokuSearchPosition)).FirstOrDefault()

            ' A candidate is accepted only if its row exists, is not deleted (unless deleted slips
            ' are shown), and its serial number appears in ShiwakeDataView.
            If row IsNot Nothing Then
                If row.DeleteKbn = False OrElse BasicInfoData.M_ZaiBasicInfo(0).DelDenpyoDispKbn = True Then
                    ' フィルタが読めていない
                    If ShiwakeDataView Is Nothing Then
                        ' With no view loaded, the candidate is accepted without checking it
                        ' against the filtered list.
                        Exit Do
                    End If

                    Dim resultFlg As Boolean = False
                    Dim p As Integer = 0
                    ' A linear scan of the current view compares each SerialNumber column value
                    ' with the candidate.
                    For p = 0 To ShiwakeDataView.Count - 1
                        Dim serialnumber As Integer = NullReplace.NInt(ShiwakeDataView(p).Item("SerialNumber"))
                        If serialnumber = row.SerialNumber Then
                            resultFlg = True
                            Exit For
                        End If
                    Next

                    If resultFlg Then
                        Exit Do
                    End If
                End If
            End If

            ' When every entry has been tried without a match, a message is shown, IsRenzokuSearch
            ' is turned off, and the method returns without moving the input area. For example, a
            ' list of 4 rows that are all deleted and hidden gives up after 4 tries.
            searchResult = searchResult + 1
            If searchResult = RenzokuSearchNumberList.Count Then
                UIUtil.ShowMessage(UserContext, "Zai_Err_UnmatchDenpyoSearch", "", "", "", "", "", "")
                IsRenzokuSearch = False
                Exit Sub
            End If

        Loop

        ' Shows the accepted serial number. The label then shows either the wrap message or the
        ' original status.
        ShowInputArea(RenzokuSearchNumberList(m_RenzokuSearchPosition))

        SetRenzokuSearchLabel(infoText)

    End Sub


    ''' <summary>
    ''' 連続検索指示
    ''' </summary>
    ''' <param name="ChoboKamokuNaibuID">連続検索時の科目内部ID</param>
    ''' <param name="ChoboHojoNaibuID">連続検索時の補助科目内部ID</param>
    ''' <remarks></remarks>
    Friend Sub ShowRenzokuSearchShiji(ByVal ChoboKamokuNaibuID As Integer, ByVal ChoboHojoNaibuID As Integer,
                                      Optional ByVal IndividualSortData As Dictionary(Of Integer, Integer) = Nothing)

        ' The dialog is not shown while JishoInyoKbn is True.
        If JishoInyoKbn = True Then
            Exit Sub
        End If

        ' Using disposes the dialog once ShowDialog returns. The dialog gets the form's period
        ' range, the journal data and the account IDs to search by.
        Using input As New frmZaiSwRenzokuSearchShiji()
            input.KiKbn = KiKbn
            input.FromTsuki = FromTsuki
            input.ToTsuki = ToTsuki
            input.ShiwakeDenpyo = ShiwakeInterfaceData
            input.ChoboKamokuNaibuID = ChoboKamokuNaibuID
            input.ChoboHojoNaibuID = ChoboHojoNaibuID

            '仕訳入力画面でのソートキー取得方法の刷新に伴い表示中一覧からソート順を取得
            input.SortKey = GetShiwakeSortKey()
            ' IndividualSortData may be Nothing, which is its default.
            input.IndividualSortData = IndividualSortData

            FormController.Instance.ShowDialog(input, Me, Me.ShiwakeInputBaseDataHolder)
        End Using

    End Sub


    ''' <summary>
    ''' ヒント欄にテキスト設定
    ''' </summary>
    ''' <param name="txt">設定するテキスト</param>
    ''' <remarks>※プロパティがOverridableではなく、Overridesできないため、ヒントを設定する場合はこのメソッドを利用すること</remarks>
    Private Sub SetRenzokuSearchLabel(ByVal txt As String)
        ' RenzokuSearchText acts as a format string whose {0} receives txt.
        lblRenzokuSearch.Text = String.Format(RenzokuSearchText, txt)

        '追加 2021/06/18 不具合No.1200 Start
        If Not txt.Equals(String.Empty) Then
            ' The flag is set only for non-empty text and is never reset here.
            isSetRenzokuSearchLabel = True
        End If
        '追加 2021/06/18 不具合No.1200 End
    End Sub

    ''' <summary>
    ''' At most one of the two labels is visible. Both are hidden when ZeiGakuShiwakeAutoKbn is off,
    ''' and ZeinukiOmitZeiShiwakeKbn picks which label shows otherwise.
    ''' </summary>
    Friend Sub SetSF10LabelVisible()
        ' 変更 2022/12/22 勘定奉行対応（残対応）Start

        If ZeiGakuShiwakeAutoKbn Then
            If BasicInfoData.M_ZaiBasicInfo(0).ZeinukiOmitZeiShiwakeKbn Then
                lblZeiGakuShiwakeAutoKbn.Visible = False
                lblZeikomiZeinukiChangeKbn.Visible = True
            Else
                lblZeiGakuShiwakeAutoKbn.Visible = True
                lblZeikomiZeinukiChangeKbn.Visible = False
            End If
        Else
            lblZeiGakuShiwakeAutoKbn.Visible = False
            lblZeikomiZeinukiChangeKbn.Visible = False
        End If

        ' 変更 2022/12/22 勘定奉行対応（残対応）End

    End Sub

    ''' <summary>
    ''' Returns True by default; derived forms may override it.
    ''' </summary>
    Protected Overridable Function IsUseShortcutGuide() As Boolean

        Return True

    End Function


#Region "追加 2023/08/09 高密度分割用 開始--------------------------------------"

    ''' <summary>
    ''' 仕訳入力内で使用する情報ペインを表示します
    ''' </summary>
    ''' <param name="text">表示するテキスト</param>
    ''' <param name="showTimerSpan">表示するための待ち時間を秒数で設定</param>
    ''' <param name="isCloseGuideControl">情報ペインを閉じた時にコントロールを切り替えるか否か</param>
    ''' <param name="isBeep">ビープ音を鳴らすかいなか</param>
    ''' <remarks></remarks>
    Protected Sub ShowInfoPanel(ByVal text As String, Optional ByVal showTimerSpan As Integer = -1, Optional ByVal isCloseGuideControl As Boolean = False, Optional ByVal isBeep As Boolean = False)

        ' The panel is brought to the front so it shows above the other controls.
        Me.lblInfo.Text = text
        Me.pnlInfo.Visible = True
        Me.pnlInfo.BringToFront()

        isInfoCloseGuideControl = isCloseGuideControl

        ' The interval is in milliseconds, so 3 seconds becomes 3000. With the default of -1 no
        ' timer starts, and the guide-switch flag is forced False even when the caller asked for
        ' it.
        If showTimerSpan <> -1 Then
            infoShowTimer.Interval = 1000 * showTimerSpan
            infoShowTimer.Start()
        Else
            isInfoCloseGuideControl = False
        End If

        If isBeep Then
            UIUtil.JalnorexBeep()
        End If

    End Sub

    ''' <summary>
    ''' 仕訳入力内で使用する情報ペインを閉じます
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub CloseInfoPanel()
        ' When the flag is set, the work is passed to CloseShiwakeStackerGuide, which clears it.
        ' Otherwise the saved guide reference is dropped, so it is never restored.
        infoShowTimer.Stop()
        Me.pnlInfo.Visible = False

        If isInfoCloseGuideControl Then
            CloseShiwakeStackerGuide()
        Else
            StackerBeforeImplantGuide = Nothing
        End If
    End Sub

    ''' <summary>
    ''' CursorUp/Down,Escape移動時のGuideを閉じて、元の画面に制御を戻します
    ''' </summary>
    ''' <remarks>情報ペインを閉じた際に実行</remarks>
    Friend Sub CloseShiwakeStackerGuide()
        ' Returns at once unless ShowInfoPanel asked for the guide to switch on close.
        If Not isInfoCloseGuideControl Then Exit Sub '追加 2023/08/15 不具合No.3349

        If Me.StackerBeforeImplantGuide IsNot Nothing OrElse Me.StackerBeforeImplantGuide Is Me.ShiwakeStackerGuide Then
            ' The saved guide is restored only if the same slip index and the same active control
            ' name are still current. After that the saved reference is cleared.
            If Me.StackerBeforeIndex = Me.CurrentDenpyoIndex AndAlso StackerBeforeControl = Me.ActiveControl.Name Then
                Me.CurrentImplantGuide = Me.StackerBeforeImplantGuide
                Me.CurrentImplantGuide.ShowGuide()
                Me.StackerBeforeImplantGuide = Nothing
            End If

        Else
            ' With no saved guide and the stacker guide shown instantly, the guide area is hidden
            ' through the overridable ChangeImplantGuideArea.
            If Me.StackerBeforeImplantGuide Is Nothing AndAlso Me.CurrentImplantGuide Is Me.ShiwakeStackerGuide AndAlso
               Me.ShiwakeStackerGuide.isInstantDisplay Then
                ' ペインを閉じる前に表示していたガイドが無いため、ガイドエリアを隠す
                ChangeImplantGuideArea(False) '追加 2023/08/15 不具合No.3349
            End If
        End If

        ' Cleared on every call that gets past the guard.
        isInfoCloseGuideControl = False

    End Sub

    ''' <summary>
    ''' 情報ペインで表示しているGuideをキャンセルします
    ''' </summary>
    ''' <remarks></remarks>
    Friend Sub CancelShiwakeStackerGuide()
        ' Once the reference is dropped, a later CloseShiwakeStackerGuide has nothing to restore.
        Me.StackerBeforeImplantGuide = Nothing
    End Sub

    ''' <summary>
    ''' Selectタイミング等の即時反映による画面制御の変更があった際にオーバーライド
    ''' </summary>
    Protected Overridable Sub ChangeImplantGuideArea(ByVal isVisible As Boolean)
    End Sub

    ''' <summary>
    ''' 仕訳自動生成機能にてStackerデータを生成
    ''' </summary>
    ''' <remarks></remarks>
    Protected Sub MakeSiwakeStackerData(ByVal shiwakeRows As List(Of CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow))

        ' Each call replaces the previous dataset and adds one row per input row, in list order.
        ' An empty list still turns stacker mode on, with a maximum count of zero.
        ShiwakeJishoMeisai = New VZaiShiwakeJishoMeisaiData()

        For Each row As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow In shiwakeRows
            Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.AddV_ZaiShiwakeJishoMeisaiRow(ConvertTannitsuToShiwakeJishoRow(row, Me.ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.NewV_ZaiShiwakeJishoMeisaiRow))
        Next

        JishoInyoMaxRecodCount = ShiwakeJishoMeisai.V_ZaiShiwakeJishoMeisai.Rows.Count

        IsJishoShiwakeStackerMode = True

    End Sub

    ''' <summary>
    ''' Fills the new row passed in and returns that same row, leaving the caller to add it to the
    ''' table. The office ID comes from the user ID and NaibuID from the client.
    ''' </summary>
    Protected Function ConvertTannitsuToShiwakeJishoRow(ByVal rowTannitsu As CZaiTannitsuInfoData.C_ZaiTannitsuInfoRow, ByVal rowShiwakeJisho As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow) As VZaiShiwakeJishoMeisaiData.V_ZaiShiwakeJishoMeisaiRow

        Dim kRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow = Nothing
        Dim hRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow = Nothing
        Dim bRows() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow = Nothing

        rowShiwakeJisho.JimushoID = UserContext.User.UserID
        rowShiwakeJisho.NaibuID = UserContext.Komonsaki.NaibuID

        '借方科目内部ID/コード/名称
        kRow = (From kanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow _
                 In KanjoKamoku.M_ZaiKanjoKamoku _
                Where kanjoRow.NaibuID = rowTannitsu.KariKamokuNaibuID _
               ).FirstOrDefault()

        ' The debit account is looked up by internal ID, and the first match is used. With no
        ' match, all three debit account fields are set to null.
        If Not kRow Is Nothing Then
            rowShiwakeJisho.NKariKamokuNaibuID = kRow.NKamokuNaibuID
            rowShiwakeJisho.NKariKamokuCode = kRow.NKamokuCode
            rowShiwakeJisho.NKariKamokuName = kRow.NHyojiName
        Else
            rowShiwakeJisho.SetKariKamokuNaibuIDNull()
            rowShiwakeJisho.SetKariKamokuCodeNull()
            rowShiwakeJisho.SetKariKamokuNameNull()
        End If

        '借方補助科目内部ID/コード/名称
        If Not kRow Is Nothing Then
            ' A sub-account is searched for only when the account was found, and it must match
            ' both the sub-account ID and the account's NKamokuNaibuID. Otherwise hRow stays
            ' Nothing and the fields become null.
            hRow = (From hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow _
                     In Me.HojoKamoku.M_ZaiHojoKamoku _
                    Where hojoRow.HojoNaibuID = rowTannitsu.KariHojoNaibuID _
                        AndAlso hojoRow.KamokuNaibuID = kRow.NKamokuNaibuID _
                    ).FirstOrDefault()
        End If
        If Not hRow Is Nothing Then
            rowShiwakeJisho.NKariHojoNaibuID = hRow.HojoNaibuID
            rowShiwakeJisho.NKariHojoCode = hRow.NHojoCode
            rowShiwakeJisho.NKariHojoName = hRow.NHyojiName
        Else
            rowShiwakeJisho.SetKariHojoNaibuIDNull()
            rowShiwakeJisho.SetKariHojoCodeNull()
            rowShiwakeJisho.SetKariHojoNameNull()
        End If

        '借方部門ID/コード
        bRows = Me.KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}'", rowTannitsu.KariBumonCode))
        If bRows IsNot Nothing AndAlso bRows.Length > 0 Then
            rowShiwakeJisho.NKariBumonNaibuID = bRows(0).NBumonNaibuID
            rowShiwakeJisho.NKariBumonCode = bRows(0).NBumonCode
        Else
            rowShiwakeJisho.SetKariBumonNaibuIDNull()
            rowShiwakeJisho.SetKariBumonCodeNull()
        End If

        '借方入力/税率/課税/税額計算
        rowShiwakeJisho.KariInputKbn = rowTannitsu.KariInputKbn
        ' The tax-related kinds are copied unchanged.
        rowShiwakeJisho.KariZeiritsuKbn = rowTannitsu.KariZeiritsuKbn
        rowShiwakeJisho.KariKazeiKbn = rowTannitsu.KariKazeiKbn
        rowShiwakeJisho.KariSeikyuKbn = rowTannitsu.KariSeikyuKbn

        ' Resetting hRow matters because it is reassigned only when the credit account is found.
        ' Without the reset, a missing credit account would copy the debit sub-account into the
        ' credit fields.
        kRow = Nothing
        hRow = Nothing
        bRows = Nothing

        '貸方科目内部ID/コード/名称
        kRow = (From kanjoRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow _
                 In KanjoKamoku.M_ZaiKanjoKamoku _
                Where kanjoRow.NaibuID = rowTannitsu.KashiKamokuNaibuID _
               ).FirstOrDefault()

        ' Credit fields follow the same lookup and null rules as the debit side.
        If Not kRow Is Nothing Then
            rowShiwakeJisho.NKashiKamokuNaibuID = kRow.NKamokuNaibuID
            rowShiwakeJisho.NKashiKamokuCode = kRow.NKamokuCode
            rowShiwakeJisho.NKashiKamokuName = kRow.NHyojiName
        Else
            rowShiwakeJisho.SetKashiKamokuNaibuIDNull()
            rowShiwakeJisho.SetKashiKamokuCodeNull()
            rowShiwakeJisho.SetKashiKamokuNameNull()
        End If

        '貸方補助科目内部ID/コード/名称
        If Not kRow Is Nothing Then
            hRow = (From hojoRow As ZaiHojoKamokuData.M_ZaiHojoKamokuRow _
                     In Me.HojoKamoku.M_ZaiHojoKamoku _
                    Where hojoRow.HojoNaibuID = rowTannitsu.KashiHojoNaibuID _
                        AndAlso hojoRow.KamokuNaibuID = kRow.NKamokuNaibuID _
                    ).FirstOrDefault()
        End If
        If Not hRow Is Nothing Then
            rowShiwakeJisho.NKashiHojoNaibuID = hRow.HojoNaibuID
            rowShiwakeJisho.NKashiHojoCode = hRow.NHojoCode
            rowShiwakeJisho.NKashiHojoName = hRow.NHyojiName
        Else
            rowShiwakeJisho.SetKashiHojoNaibuIDNull()
            rowShiwakeJisho.SetKashiHojoCodeNull()
            rowShiwakeJisho.SetKashiHojoNameNull()
        End If

        '貸方部門ID/コード
        bRows = Me.KomonsakiBumonInfo.M_CmmZaiKomonsakiBumonInfo.Select(String.Format("BumonCode='{0}'", rowTannitsu.KashiBumonCode))
        ' The credit department uses the first row matching its code, or nulls when none matches.
        If bRows IsNot Nothing AndAlso bRows.Length > 0 Then
            rowShiwakeJisho.NKashiBumonNaibuID = bRows(0).NBumonNaibuID
            rowShiwakeJisho.NKashiBumonCode = bRows(0).NBumonCode
        Else
            rowShiwakeJisho.SetKashiBumonNaibuIDNull()
            rowShiwakeJisho.SetKashiBumonCodeNull()
        End If

        '貸方入力/税率/課税/税額計算
        rowShiwakeJisho.KashiInputKbn = rowTannitsu.KashiInputKbn
        ' The credit tax kinds are copied unchanged.
        rowShiwakeJisho.KashiZeiritsuKbn = rowTannitsu.KashiZeiritsuKbn
        rowShiwakeJisho.KashiKazeiKbn = rowTannitsu.KashiKazeiKbn
        rowShiwakeJisho.KashiSeikyuKbn = rowTannitsu.KashiSeikyuKbn

        '金額
        rowShiwakeJisho.NKingaku = rowTannitsu.NKingaku

        '消費税額
        rowShiwakeJisho.NShohizeiKingaku = rowTannitsu.NShohizeiKingaku

        '摘要
        rowShiwakeJisho.Tekiyo = rowTannitsu.Tekiyo

        '特例名
        rowShiwakeJisho.NTokureiName = rowTannitsu.NTokureiName

        ' 追加 2021/01/22 不具合No.700 Start
        '税額上書き区分
        rowShiwakeJisho.NIsZeigakuOverWrite = rowTannitsu.NIsZeigakuOverWrite
        ' 追加 2021/01/22 不具合No.700 End

        ' 追加 2021/09/01 不具合No.1183 Start
        '決算区分
        rowShiwakeJisho.NKessanKbn = rowTannitsu.NKessanKbn
        ' 追加 2021/09/01 不具合No.1183 End

        '内部取引区分
        rowShiwakeJisho.NaibuTorihikiKbn = rowTannitsu.NaibuTorihikiKbn

        ' Amount, tax amount, summary, special-case name, override flag, closing kind and
        ' internal-transaction kind were all copied without conversion.
        Return rowShiwakeJisho

    End Function

#End Region


End Class
