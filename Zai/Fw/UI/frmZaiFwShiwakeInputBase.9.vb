' Chooses which embedded guide appears in the form's guide panel, keeps it in step with the
' display and sort settings in row 0 of M_ZaiBasicInfo, and restores it after the guide controls
' are rebuilt. DisplayGuide is the central switch. GuideOpensOnce turns on the setting for the
' current guide and then calls DisplayGuide, while RenewGuideArea re-applies the settings to
' whatever m_CurrentImplantGuide already holds. ReBuildGuideData writes the state saved in
' backupGuideData back into the current guide. All exclusion routines share exParam, so
' SetSubinputExclusion changes the ID that later register, check and release calls use.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.ExclusionResultData
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Partial Public Class frmZaiFwShiwakeInputBase
    Inherits FormBase

#Region "変数宣言"
    ' 排他処理関連

#End Region

#Region "共通処理"
    'ガイドエリア更新
    Public Sub RenewGuideArea()

        ' Sort settings come from Me.BasicInfoData, while the show/hide flags further down come
        ' from m_ShiwakeInputBaseDataHolder.BasicInfo. Both read only row 0, so that table must
        ' hold at least one row. The Kamoku guide takes KanjoGuideSortNumber, and the RensoTekiyo,
        ' KeyTekiyo and Torihikisaki guides share TekiyoGuideSortNumber.
        m_ShiwakeInputBaseDataHolder.KamokuGuideControl.SortKbn = NullReplace.NInt(Me.BasicInfoData.M_ZaiBasicInfo(0).KanjoGuideSortNumber)
        m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl.SortKbn = NullReplace.NInt(Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideSortNumber)
        m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl.SortKbn = NullReplace.NInt(Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideSortNumber)
        m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl.SortKbn = NullReplace.NInt(Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoGuideSortNumber)

        ' One flag drives furigana search on four guides; CodeTekiyo receives it even though it
        ' gets no sort setting above.
        Dim isFuri As Boolean = NullReplace.NBool(Me.BasicInfoData.M_ZaiBasicInfo(0).TekiyoFuriganaSearchKbn)
        m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl.IsFuriganaSerch = isFuri
        m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl.IsFuriganaSerch = isFuri
        m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl.IsFuriganaSerch = isFuri
        m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl.IsFuriganaSerch = isFuri

        ' The settings above are applied even when no guide is current; only the show/hide step
        ' needs one.
        If m_CurrentImplantGuide Is Nothing Then Exit Sub

        Dim guideDispKbn As Boolean = False


        ' Picks the display flag that matches the current guide's type. Several guides share a
        ' flag: the four Tekiyo/Torihikisaki guides use TekiyoGuideDispKbn, and both Jisho guides
        ' use ShiwakeJishoKbn. A ShiwakeStacker guide matches no case, so guideDispKbn stays False
        ' and that guide is hidden.
        Select Case True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideKamoku
                'ガイド表示区分
                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).KanjoGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideHojoKamoku

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).HojoGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideBumon

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).BumonGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShohizei

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideKeyTekiyo

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideCodeTekiyo

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideTorihikisaki

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideTannitsuJisho

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideFurikaeJisho

                guideDispKbn = m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn
        End Select

        If guideDispKbn Then
            m_CurrentImplantGuide.ShowGuide()
        Else
            m_CurrentImplantGuide.HideGuide()
        End If
        ' Panel sizes are recalculated after every show or hide, so the layout follows the guide's
        ' new visibility.
        Me.PanelSizeSetting()
    End Sub
    'ガイドを一度開く
    Public Sub GuideOpensOnce()
        ' Both the guide and its target control are required, because DisplayGuide is handed that
        ' control and would otherwise take its Ctl-is-Nothing branch.
        If CurrentImplantGuide Is Nothing Then Exit Sub
        If CurrentImplantGuide.TargetControl Is Nothing Then Exit Sub

        Dim dispGuideNum As ZaiFwConst.ImplantGuideNumber

        ' Maps the current guide's type back to its ImplantGuideNumber and switches its display
        ' flag on, so the flag check in DisplayGuide gives isDisp = True. Because flags are
        ' shared, opening the KeyTekiyo guide this way also turns TekiyoGuideDispKbn on for
        ' RensoTekiyo, CodeTekiyo and Torihikisaki.
        Select Case True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideKamoku
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.Kamoku
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).KanjoGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideHojoKamoku
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.HojoKamoku
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).HojoGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideBumon
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.Bumon
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).BumonGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShohizei
                ' The variant is read from the ShohizeiGuide property: 0 Uchizei, 1
                ' SotozeiIriguchi, 2 SotozeiDeguchi, 3 Zeinuki. Any other value leaves
                ' dispGuideNum at the enum's default value.
                Select Case ShohizeiGuide.ShohizeiKbn
                    Case 0
                        dispGuideNum = ZaiFwConst.ImplantGuideNumber.ShohizeiUchizei
                    Case 1
                        dispGuideNum = ZaiFwConst.ImplantGuideNumber.ShohizeiSotozeiIriguchi
                    Case 2
                        dispGuideNum = ZaiFwConst.ImplantGuideNumber.ShohizeiSotozeiDeguchi
                    Case 3
                        dispGuideNum = ZaiFwConst.ImplantGuideNumber.ShohizeiZeinuki
                End Select
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.RensoTekiyo
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideKeyTekiyo
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.KeyTekiyo
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideCodeTekiyo
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.CodeTekiyo
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideTorihikisaki
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.Torihikisaki
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideTannitsuJisho
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.TannitsuJisho
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn = True
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideFurikaeJisho
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.FurikaeJisho
                m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn = True
            ' No flag is set here because DisplayGuide always shows the ShiwakeStacker guide.
            Case TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker
                dispGuideNum = ZaiFwConst.ImplantGuideNumber.ShiwakeStacker
        End Select

        ' DisplayGuide selects the same guide again. If that guide is already visible,
        ' isSameGuideVisible is True and InitializeAllGuide is skipped.
        DisplayGuide(dispGuideNum, CurrentImplantGuide.TargetControl)
    End Sub

    ''' <summary>
    ''' ガイド表示
    ''' </summary>
    Public Sub DisplayGuide(ByVal Number As ZaiFwConst.ImplantGuideNumber, ByVal Ctl As Control, Optional ByVal isForcedDisplay As Boolean = False)
        ' The need to resize is judged from the guide that is current before the switch below. If
        ' that guide was CodeTekiyo or Bumon, the sheet is resized after the new guide is shown,
        ' with redraw suspended around SheetSizeSetting.
        Dim isSheetResize As Boolean = False
        If TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideCodeTekiyo Or TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideBumon Then
            isSheetResize = True
        End If

        Dim isDisp, isShowGuide As Boolean
        ' isSameGuideVisible is True when the requested guide type is already current and visible.
        ' It stops InitializeAllGuide from resetting a guide that stays on screen.
        Dim isSameGuideVisible As Boolean = False
        isDisp = False

        ' Each case records the visibility test, reads the guide's flag into isDisp, then makes
        ' the matching holder control current. The four tax numbers share one control and differ
        ' only in the ShohizeiKbn value, 0 to 3, written into it.
        Select Case Number
            Case ZaiFwConst.ImplantGuideNumber.Kamoku
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideKamoku AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).KanjoGuideDispKbn Then
                    isDisp = True
                End If
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.KamokuGuideControl
            Case ZaiFwConst.ImplantGuideNumber.HojoKamoku
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideHojoKamoku AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).HojoGuideDispKbn Then
                    isDisp = True
                End If
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.HojoGuideControl
            Case ZaiFwConst.ImplantGuideNumber.Bumon
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideBumon AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).BumonGuideDispKbn Then
                    isDisp = True
                End If
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.BumonGuideControl
            Case ZaiFwConst.ImplantGuideNumber.ShohizeiUchizei
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShohizei AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn Then
                    isDisp = True
                End If
                m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl.ShohizeiKbn = 0
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl
            Case ZaiFwConst.ImplantGuideNumber.ShohizeiSotozeiIriguchi
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShohizei AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn Then
                    isDisp = True
                End If
                m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl.ShohizeiKbn = 1
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl
            Case ZaiFwConst.ImplantGuideNumber.ShohizeiSotozeiDeguchi
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShohizei AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn Then
                    isDisp = True
                End If
                m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl.ShohizeiKbn = 2
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl
            Case ZaiFwConst.ImplantGuideNumber.ShohizeiZeinuki
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShohizei AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShohizeiGuideDispKbn Then
                    isDisp = True
                End If
                m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl.ShohizeiKbn = 3
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.ShohizeiGuideControl
            Case ZaiFwConst.ImplantGuideNumber.RensoTekiyo
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideRensoTekiyo AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).TekiyoGuideDispKbn Then
                    isDisp = True
                ElseIf m_CurrentImplantGuide IsNot Nothing AndAlso m_CurrentImplantGuide.Visible Then
                    isDisp = True
                End If
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl
            Case ZaiFwConst.ImplantGuideNumber.KeyTekiyo
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideKeyTekiyo AndAlso m_CurrentImplantGuide.Visible
                ' KeyTekiyo, CodeTekiyo, Torihikisaki and ShiwakeStacker ignore the setting flags:
                ' each one always sets isDisp and switches the guide area on.
                If Not UseImplantGuideArea Then
                    UseImplantGuideArea = True
                End If
                isDisp = True
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.KeyTekiyoGuideControl
            Case ZaiFwConst.ImplantGuideNumber.CodeTekiyo
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideCodeTekiyo AndAlso m_CurrentImplantGuide.Visible
                If Not UseImplantGuideArea Then
                    UseImplantGuideArea = True
                End If
                isDisp = True
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.CodeTekiyoGuideControl
            Case ZaiFwConst.ImplantGuideNumber.Torihikisaki
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideTorihikisaki AndAlso m_CurrentImplantGuide.Visible
                If Not UseImplantGuideArea Then
                    UseImplantGuideArea = True
                End If
                isDisp = True
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.TorihikisakiGuideControl
            Case ZaiFwConst.ImplantGuideNumber.TannitsuJisho
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideTannitsuJisho AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn Then
                    isDisp = True
                End If
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.TannitsuJishoGuideControl
            Case ZaiFwConst.ImplantGuideNumber.FurikaeJisho
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideFurikaeJisho AndAlso m_CurrentImplantGuide.Visible
                If m_ShiwakeInputBaseDataHolder.BasicInfo.M_ZaiBasicInfo(0).ShiwakeJishoKbn Then
                    isDisp = True
                End If
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.FurikaeJishoGuideControl
            Case ZaiFwConst.ImplantGuideNumber.ShiwakeStacker
                isSameGuideVisible = TypeOf m_CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker AndAlso m_CurrentImplantGuide.Visible
                If Not UseImplantGuideArea Then
                    UseImplantGuideArea = True
                End If
                isDisp = True
                m_CurrentImplantGuide = m_ShiwakeInputBaseDataHolder.ShiwakeStackerGuideControl
        End Select

        ' isForcedDisplay can only turn display on, never off.
        If isForcedDisplay AndAlso Not isDisp Then
            isDisp = True
        End If

        ' With no control, the new guide is shown regardless of isDisp and without asking any
        ' control whether it wants a guide.
        If Ctl Is Nothing Then
            If Not pnlBaseImplantGuide.Visible Then
                pnlBaseImplantGuide.Visible = True
            End If
            m_CurrentImplantGuide.ShowGuide()
            If Not UseImplantGuideArea Then
                UseImplantGuideArea = True
            End If
            If isSheetResize Then
                SetSheetRedraw(False)
                SheetSizeSetting()
                SetSheetRedraw(True)
            End If
        Else
            ' Ctl must implement IZaiFwSwControlInterface, or CType throws InvalidCastException. A
            ' control whose IsShowGuide is False makes InitializeAllGuide receive False; otherwise
            ' it receives isDisp.
            isShowGuide = CType(Ctl, IZaiFwSwControlInterface).IsShowGuide
            If Not isSameGuideVisible Then
                If Not isShowGuide Then
                    InitializeAllGuide(isShowGuide)
                Else
                    InitializeAllGuide(isDisp)
                End If
            End If
            ' The target is set even when nothing is shown, so a later GuideOpensOnce call still
            ' finds it. Example: Number KeyTekiyo, Ctl with IsShowGuide True, previous guide
            ' Kamoku visible. This gives isSameGuideVisible False and isDisp True, then
            ' InitializeAllGuide(True), then the panel and guide are shown. isSheetResize is False
            ' because Kamoku was current.
            CurrentImplantGuide.TargetControl = Ctl
            If isShowGuide Then
                If isDisp Then
                    If Not pnlBaseImplantGuide.Visible Then
                        pnlBaseImplantGuide.Visible = True
                    End If
                    m_CurrentImplantGuide.ShowGuide()
                    If Not UseImplantGuideArea Then
                        UseImplantGuideArea = True
                    End If
                    If isSheetResize Then
                        SetSheetRedraw(False)
                        SheetSizeSetting()
                        SetSheetRedraw(True)
                    End If
                ElseIf Number = ZaiFwConst.ImplantGuideNumber.RensoTekiyo Then
                    m_ShiwakeInputBaseDataHolder.RensoTekiyoGuideControl.GuideSetting("")
                End If
            End If
        End If
    End Sub

#End Region

#Region "基底パネル"
#End Region

#Region "プログレスバー処理"

    ''' <summary>
    ''' Forwards the value unchanged to myProgress.
    ''' </summary>
    Public Sub ProgressValue(ByVal Value As Integer)
        myProgress.Value = Value
    End Sub

    ''' <summary>
    ''' Closes the same myProgress object that ProgressValue writes to.
    ''' </summary>
    Public Sub ProgressClose()
        myProgress.Close()
    End Sub
#End Region

#Region "排他処理"

    ''' <summary>
    ''' 排他登録
    ''' </summary>
    Public Function SetExclusion() As Boolean

        ' Each call builds a new ExclusionController and registers the lock for exParam at
        ' NaibuidExclusion level. On failure it shows the Exclusion_Err_Komonsaki message and
        ' returns the same CheckResult, so the caller can stop.
        Dim exController As New ExclusionController()

        Dim exResult As ExclusionResultData = exController.ExclusionRegister(Me.UserContext, exParam, ExclusionLevel.NaibuidExclusion, False)
        If Not exResult.CheckResult Then
            'メッセージ表示
            UIUtil.ShowMessage(Me.UserContext, "Exclusion_Err_Komonsaki", "", "", "", "", "", "")
        End If

        Return exResult.CheckResult
    End Function

    ''' <summary>
    ''' 排他有効チェック
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function IsValidExclusion() As Boolean

        Dim exController As New ExclusionController()

        ' The result is inverted: this returns True when ExclusionCheck reports CheckResult False,
        ' and False when it reports True.
        Dim exResult As ExclusionResultData = exController.ExclusionCheck(Me.UserContext, exParam, ExclusionLevel.NaibuidExclusion, False)

        Return (Not exResult.CheckResult)

    End Function

    ''' <summary>
    ''' 排他解除
    ''' </summary>
    Public Sub ReleaseExclusion()

        Dim exController As New ExclusionController()

        ' Releases with the same exParam used by SetExclusion, so any change to exParam between
        ' the two calls changes what is released.
        exController.ExclusionRelease(Me.UserContext, exParam, True)

    End Sub

    ''' <summary>
    ''' 個別入力排他ID設定
    ''' </summary>
    Public Sub SetSubinputExclusion()

        ' A LastIndexOf result of -1 means the user ID appears nowhere in DetailesFuncID. The ID
        ' is then appended once, and repeat calls leave the string unchanged. Example: "F01" with
        ' user "U7" becomes "F01U7"; a second call finds "U7" and does nothing. Call this before
        ' SetExclusion so the registered lock carries the user-specific ID.
        If exParam.DetailesFuncID.LastIndexOf(Me.UserContext.User.UserID) = -1 Then
            exParam.DetailesFuncID += Me.UserContext.User.UserID
        End If

    End Sub

#End Region

#Region "ガイドエリアの共通処理"
    ''' <summary>
    ''' Builds the guide controls with True; ReBuildGuide passes False to the same routine.
    ''' </summary>
    Private Sub InitImplantGuide()
        ReBuildGuideControl(True)
    End Sub

    ''' <summary>
    ''' ガイドの再構築
    ''' </summary>
    Public Sub ReBuildGuide(Optional isDataBuild As Boolean = True)
        ' Controls are rebuilt and panels resized before ReBuildGuideData restores state into
        ' them. Pass False to rebuild the layout without restoring the saved guide.
        Me.ReBuildGuideControl(False)
        Me.PanelSizeSetting()

        If isDataBuild Then
            ReBuildGuideData()
        End If

    End Sub

    Public Sub ReBuildGuideData()
        ' Restores from backupGuideData, which must already be filled. The current guide is
        ' restored only when the area was in use and a guide was saved. Its target control and
        ' BackupData are set before its ReBuildGuide call.
        Me.UseImplantGuideArea = backupGuideData.UseImplantGuideArea

        If backupGuideData.UseImplantGuideArea AndAlso backupGuideData.CurrentImplantGuide IsNot Nothing Then
            Me.CurrentImplantGuide = backupGuideData.CurrentImplantGuide
            Me.CurrentImplantGuide.TargetControl = backupGuideData.CurrentImplantGuideTargetControl
            Me.CurrentImplantGuide.BackupData = backupGuideData.CurrentImplantGuideBackUpData
            Me.CurrentImplantGuide.ReBuildGuide()
        End If

        ' The TannitsuJisho selection is reapplied unless that guide was just restored above while
        ' the area is in use. A saved kamoku ID of -1 means no selection and skips the call.
        If Not TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideTannitsuJisho OrElse Not backupGuideData.UseImplantGuideArea Then
            If Not backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataKamokuNaibuID.Equals(-1) Then
                Me.TannitsuJishoGuide.SelectJishoData(backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataKamokuNaibuID, backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataHojoNaibuID, backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataBumonNaibuID)
            End If
        End If

        ' The ShiwakeStacker guide follows the same rule and reads the same
        ' SuitochoTanitsuJishoBackupData IDs. Both guides therefore end up with the same kamoku,
        ' hojo and bumon selection.
        If Not TypeOf Me.CurrentImplantGuide Is ZaiFwImplantGuideShiwakeStacker OrElse Not backupGuideData.UseImplantGuideArea Then
            If Not backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataKamokuNaibuID.Equals(-1) Then
                Me.ShiwakeStackerGuide.SelectData(backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataKamokuNaibuID, backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataHojoNaibuID, backupGuideData.SuitochoTanitsuJishoBackupData.SelectJishoDataBumonNaibuID)
            End If
        End If


    End Sub


#End Region

End Class
